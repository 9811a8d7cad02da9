''' <summary>
''' The host's part, in place of a report viewer: creates the named report class from src/ (which
''' fills itself), sets the given parameter values, prints each visible parameter's text, value and
''' available values, then the report as text.
''' </summary>
Module Program

    Function Main(args As String()) As Integer
        Dim reportType As Type = If(args.Length = 0, Nothing, GetType(ParameterDemo.CascadeDemo).Assembly.GetType("ParameterDemo." & args(0)))
        If reportType Is Nothing Then
            Console.Error.WriteLine("usage: dotnet run --project example -- <ReportClass> [Param=Value[,Value...] ...]")
            Return 2
        End If
        ' A failed fill is only written to trace output: show it.
        Trace.Listeners.Add(New ConsoleTraceListener(useErrorStream:=True))
        Dim report As Telerik.Reporting.Report = CType(Activator.CreateInstance(reportType), Telerik.Reporting.Report)

        For Each argument As String In args.Skip(1)
            Dim nameAndValue As String() = argument.Split("="c, 2)
            Dim parameter As Telerik.Reporting.ReportParameter = report.ReportParameters.Single(Function(p) p.Name = nameAndValue(0))
            parameter.Value = If(parameter.UI.MultiValue, CObj(nameAndValue(1).Split(","c).ToList()), nameAndValue(1))
        Next

        For Each parameter As Telerik.Reporting.ReportParameter In report.ReportParameters.Where(Function(p) p.UI.Visible)
            Dim value As String = If(TypeOf parameter.Value Is IEnumerable(Of String), String.Join(",", CType(parameter.Value, IEnumerable(Of String))), CStr(parameter.Value))
            Console.WriteLine(parameter.UI.Text & ": " & value)
            For Each available In report.GetAvailableValues(parameter)
                Console.WriteLine("    " & CStr(available.Value) & vbTab & CStr(available.Label))
            Next
        Next
        Console.WriteLine()
        Console.Write(report.ToText())
        Return 0
    End Function
End Module
