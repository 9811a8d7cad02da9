' Fills three report data tables through their table adapters during construction, each in its own
' Try so one failure doesn't stop the others.
Partial Public Class CascadeDemo
    Public Sub New()
        ' This call is required by the report designer.
        InitializeComponent()
        'Fill the report data
        Try
            RegionCascadeTableAdapter1.Fill(RegionCascade.regionCascadeTable)
        Catch ex As Exception
            ' Only the message is traced and the exception is swallowed, so construction
            ' continues.
            Trace.WriteLine(ex.Message)
        End Try
        Try
            CountryRegionsTableAdapter1.Fill(CountryRegions.countryRegionsTable)
        Catch ex As Exception
            Trace.WriteLine(ex.Message)
        End Try
        Try
            Me.StateProvinceCodesTableAdapter1.Fill(Me.StateProvinceCodes.StateProvinceCodesTable)
        Catch ex As Exception
            Trace.WriteLine(ex.Message)
        End Try
    End Sub
End Class
