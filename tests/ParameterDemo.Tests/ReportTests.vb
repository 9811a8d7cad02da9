''' <summary>
''' Each report's job, run as a viewer runs it: the real report class, filled from the sample database,
''' with its parameters set, checked against what the sample holds.
''' </summary>
Public Class ReportTests

    Public Sub New()
        SampleDatabase.Create()
    End Sub

    ''' <summary>The sample's vendor rows in the given states.</summary>
    Private Shared Function VendorsIn(ParamArray states As String()) As List(Of String)
        Dim result As List(Of String) = Rows(VendorRows).Where(Function(row) states.Contains(row.Split("|"c)(1))).ToList()
        Assert.NotEmpty(result)
        Return result
    End Function

    ''' <summary>The report's rows as text, without the header line, in the form that SampleDatabase.Rows gives.</summary>
    Private Shared Function Listed(report As Telerik.Reporting.Report) As List(Of String)
        Dim lines As List(Of String) = report.ToText().Split(Environment.NewLine, StringSplitOptions.RemoveEmptyEntries).
            Skip(1).Select(Function(line) line.Replace(vbTab, "|")).ToList()
        lines.Sort(StringComparer.Ordinal)
        Return lines
    End Function

    ''' <summary>A parameter's available values as "value|label", in the order offered.</summary>
    Private Shared Function Offered(report As Telerik.Reporting.Report, parameter As Telerik.Reporting.ReportParameter) As List(Of String)
        Return report.GetAvailableValues(parameter).Select(Function(v) CStr(v.Value) & "|" & CStr(v.Label)).ToList()
    End Function

    ''' <summary>Sorted by the field after the first "|", as a list sorted by label is.</summary>
    Private Shared Function ByLabel(rows As IEnumerable(Of String)) As List(Of String)
        Return rows.OrderBy(Function(row) row.Split("|"c)(1), StringComparer.Ordinal).ToList()
    End Function

    <Fact>
    Public Sub SingleParameterUIListsTheVendorsOfTheTypedState()
        Dim report As New SingleParameterUI()
        Assert.Equal(VendorsIn("AZ"), Listed(report))

        Parameter(report, "StateSelect").Value = "WA"
        Assert.Equal(VendorsIn("WA"), Listed(report))
    End Sub

    <Fact>
    Public Sub MultiValueParameterUIListsTheVendorsOfEveryTypedState()
        Dim report As New MultiValueParameterUI()
        Assert.Equal(VendorsIn("AZ"), Listed(report))

        Parameter(report, "StateSelect").Value = New List(Of String) From {"CA", "HE"}
        Assert.Equal(VendorsIn("CA", "HE"), Listed(report))
    End Sub

    <Fact>
    Public Sub DataSourceMultiValueParameterOffersTheVendorsStatesAndListsThePickedOnes()
        Dim report As New DataSourceMultiValueParameter()
        Dim stateSelect As Telerik.Reporting.ReportParameter = Parameter(report, "StateSelect")

        Dim states As List(Of String) = Rows("SELECT DISTINCT sp.StateProvinceCode" & VendorsJoin)
        Assert.Equal(states.Select(Function(state) state & "|" & state), Offered(report, stateSelect))

        Dim picked As String() = {states.First(), states.Last()}
        stateSelect.Value = picked.ToList()
        Assert.Equal(VendorsIn(picked), Listed(report))
    End Sub

    <Fact>
    Public Sub CascadeDemoNarrowsTheStatesToTheChosenCountryAndListsTheChosenStatesCities()
        Dim report As New CascadeDemo()
        Dim countryParam As Telerik.Reporting.ReportParameter = Parameter(report, "CountryRegionParam")
        Dim stateParam As Telerik.Reporting.ReportParameter = Parameter(report, "StateProvinceParam")

        ' No country chosen: no states to choose from, and no rows.
        Assert.Empty(Offered(report, stateParam))
        Assert.Empty(Listed(report))
        Assert.Equal(ByLabel(Rows("SELECT CountryRegionCode, Name FROM CountryRegion")), Offered(report, countryParam))

        countryParam.Value = "US"
        Dim usStates As IEnumerable(Of String) = Rows("SELECT StateProvinceCode, Name, CountryRegionCode FROM StateProvince").
            Where(Function(row) row.EndsWith("|US")).Select(Function(row) row.Substring(0, row.Length - "|US".Length))
        Assert.Equal(ByLabel(usStates), Offered(report, stateParam))

        stateParam.Value = "AZ"
        Dim places As List(Of String) = Rows(PlaceRows).Where(Function(row) row.StartsWith("US|AZ|")).ToList()
        Assert.True(places.Select(Function(row) row.Split("|"c)(2)).Distinct().Count() > 1, "the sample's AZ has several cities")
        Assert.Equal(places, Listed(report))
    End Sub
End Class
