' Constructs a Telerik report, then fills two dataset tables from their table adapters in separate
' Try blocks, so one failed load doesn't block the other.
Partial Public Class DataSourceMultiValueParameter
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()

        Try
            Me.AdventureWorksDataSetTableAdapter1.Fill(Me.AdventureWorksDataSet.AdventureWorksDataSetTable)

        Catch ex As Exception
            ' The error is only written to trace output, and construction continues with this
            ' table left unfilled.
            Trace.WriteLine(ex.Message)
        End Try

        Try
            AdventureWorksStatesTableAdapter1.Fill(Me.AdventureWorksStates.AdventureWorksStatesTable)
        Catch ex As Exception
            Trace.WriteLine(ex.Message)
        End Try

    End Sub

End Class
