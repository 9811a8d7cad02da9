''' <summary>Each report's constructor fills its DataSets from the database.</summary>
Public Class FillTests

    <Fact>
    Public Sub CascadeDemoFillsItsThreeTables()
        ' Rebuilds the database file from the SQL script before the report exists, because the
        ' report's constructor fills its tables at once.
        SampleDatabase.Create()
        Dim report As New CascadeDemo()

        ' Both sides go through Rows, which joins each row's values with | and sorts them
        ' ordinally, so only values count, not row order or column names.
        Assert.Equal(Rows(PlaceRows), Rows(report.DataSource))
        Assert.Equal(Rows("SELECT Name, CountryRegionCode FROM CountryRegion"),
                     Rows(Parameter(report, "CountryRegionParam").UI.AvailableValues.DataSource))
        Assert.Equal(Rows("SELECT StateProvinceCode, Name, CountryRegionCode FROM StateProvince"),
                     Rows(Parameter(report, "StateProvinceParam").UI.AvailableValues.DataSource))
    End Sub

    <Fact>
    Public Sub DataSourceMultiValueParameterFillsItsTwoTables()
        SampleDatabase.Create()
        Dim report As New DataSourceMultiValueParameter()

        Assert.Equal(Rows(VendorRows), Rows(report.DataSource))
        Assert.Equal(Rows("SELECT DISTINCT sp.StateProvinceCode" & VendorsJoin),
                     Rows(Parameter(report, "StateSelect").UI.AvailableValues.DataSource))
    End Sub

    <Theory>
    <InlineData(GetType(SingleParameterUI))>
    <InlineData(GetType(MultiValueParameterUI))>
    <InlineData(GetType(DataSourceMultiValueParameter))>
    <InlineData(GetType(CascadeDemo))>
    Public Sub WithoutADatabaseAReportStillBuildsWithEmptyTables(reportType As Type)
        ' Deletes the file, so every fill fails to open it; the test expects the constructor to
        ' finish anyway and the failure to reach trace output.
        SampleDatabase.Remove()
        Dim output As New StringWriter()
        Dim listener As New TextWriterTraceListener(output)
        Trace.Listeners.Add(listener)
        Dim report As Telerik.Reporting.Report
        ' Finally removes the listener even if construction throws, so later tests don't write
        ' into this StringWriter.
        Try
            report = CType(Activator.CreateInstance(reportType), Telerik.Reporting.Report)
        Finally
            Trace.Listeners.Remove(listener)
        End Try

        ' Parameters without a data source hold Nothing and are dropped; every remaining DataSet
        ' must have an empty first table.
        Dim dataSources As IEnumerable(Of Object) = report.ReportParameters.
            Select(Function(p) p.UI.AvailableValues.DataSource).Append(report.DataSource).Where(Function(d) d IsNot Nothing)
        Assert.All(dataSources, Sub(d) Assert.Empty(Rows(d)))
        ' The SQLite error text shows that a fill really tried the missing file and failed.
        Assert.Contains("unable to open database file", output.ToString())
    End Sub
End Class
