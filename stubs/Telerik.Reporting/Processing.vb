' Stand-in for the part of a report viewer that these reports rely on: the lists of available values
' of their parameters, and the rows that pass their filters, as plain text. No layout, styles, pages
' or export formats; page header and footer are page furniture and are not printed.
Namespace Telerik.Reporting

    Partial Public Class Report

        ''' <summary>
        ''' The parameter's available values: the rows of UI.AvailableValues.DataSource's first table
        ''' that pass every AvailableValues filter with the current parameter values, in the order of
        ''' AvailableValues.Sorting, as (ValueMember, DisplayMember) pairs.
        ''' </summary>
        Public Function GetAvailableValues(parameter As ReportParameter) As List(Of (Value As Object, Label As Object))
            Dim available As ParameterAvailableValues = parameter.UI.AvailableValues
            Dim rows As IEnumerable(Of DataRow) = Me.Passing(available.DataSource, available.Filters)
            ' OrderBy is stable, so sorting by the last key first leaves the first key in charge.
            For Each sorting As Data.Sorting In Enumerable.Reverse(available.Sorting)
                Dim expression As String = sorting.Expression
                rows = rows.OrderBy(Function(row) Me.Evaluate(expression, row))
            Next
            Return rows.Select(Function(row) (row(available.ValueMember), row(available.DisplayMember))).ToList()
        End Function

        ''' <summary>
        ''' The report header's text box values on one line, then a line of the detail text boxes'
        ''' values for each row of DataSource's first table that passes every report filter; the
        ''' values on a line are tab-separated.
        ''' </summary>
        Public Function ToText() As String
            Dim text As New StringBuilder()
            For Each header As ReportHeaderSection In Me.Items.OfType(Of ReportHeaderSection)()
                text.AppendLine(Me.Line(header, Nothing))
            Next
            For Each row As DataRow In Me.Passing(Me.DataSource, Me.Filters)
                For Each detail As DetailSection In Me.Items.OfType(Of DetailSection)()
                    text.AppendLine(Me.Line(detail, row))
                Next
            Next
            Return text.ToString()
        End Function

        Private Function Line(section As SectionBase, row As DataRow) As String
            Return String.Join(vbTab, section.Items.OfType(Of TextBox)().Select(Function(box) Convert.ToString(Me.Evaluate(box.Value, row))))
        End Function

        ''' <summary>The rows of the data source's first table (a DataSet) that pass every filter.</summary>
        Private Function Passing(dataSource As Object, filters As List(Of Data.Filter)) As IEnumerable(Of DataRow)
            If dataSource Is Nothing Then
                Return Enumerable.Empty(Of DataRow)()
            End If
            Return CType(dataSource, DataSet).Tables(0).Rows.Cast(Of DataRow)().
                Where(Function(row) filters.All(Function(filter) Me.Passes(filter, row)))
        End Function

        ''' <summary>Equal compares two values; In looks for the left value in the right one, a list or a single value.</summary>
        Private Function Passes(filter As Data.Filter, row As DataRow) As Boolean
            Dim left As Object = Me.Evaluate(filter.Expression, row)
            Dim right As Object = Me.Evaluate(filter.Value, row)
            If filter.Operator = Data.FilterOperator.In AndAlso TypeOf right IsNot String AndAlso TypeOf right Is IEnumerable Then
                Return CType(right, IEnumerable).Cast(Of Object)().Contains(left)
            End If
            Return Object.Equals(left, right)
        End Function

        ''' <summary>
        ''' The expression forms that these reports use: Fields.X or =Fields.X, =Trim(Fields.X) and
        ''' =Parameters.X. Text without a leading = (and not Fields.X) is literal.
        ''' </summary>
        Private Function Evaluate(expression As String, row As DataRow) As Object
            If expression.StartsWith("=Trim(") AndAlso expression.EndsWith(")") Then
                Return Trim(Convert.ToString(Me.Evaluate(expression.Substring(6, expression.Length - 7), row)))
            End If
            Dim field As String = If(expression.StartsWith("="), expression.Substring(1), expression)
            If field.StartsWith("Fields.") Then
                Dim value As Object = row(field.Substring("Fields.".Length))
                Return If(TypeOf value Is DBNull, Nothing, value)
            End If
            If expression.StartsWith("=Parameters.") Then
                Dim name As String = expression.Substring("=Parameters.".Length)
                Return Me.ReportParameters.Single(Function(parameter) parameter.Name = name).Value
            End If
            If expression.StartsWith("=") Then
                Throw New NotSupportedException("Expression not supported by this stand-in: " & expression)
            End If
            Return expression
        End Function
    End Class

End Namespace
