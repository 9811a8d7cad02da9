Partial Public Class SingleParameterUI
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' InitializeComponent must run first because it creates the dataset and adapter that Fill
    ''' uses.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' A failed Fill is only written to trace output (by default the debug output), in every
        ' build, and the report still builds without its rows.
        Try
            'In this instance we will populate the reports dataset programmatically with a
            'call to the table adapter's Fill method.
            AdventureWorksDataSetTableAdapter1.Fill(Me.AdventureWorksDataSet.AdventureWorksDataSetTable)
        Catch ex As Exception
            'The most common issue for these type of reports is the connection string mismatch.
            System.Diagnostics.Trace.WriteLine(ex.Message)
        End Try
    End Sub
End Class
