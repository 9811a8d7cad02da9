Partial Class CascadeDemo
    Inherits Telerik.Reporting.Report
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents reportNameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents countryRegionCodeCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents stateProvinceCodeCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cityCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    Friend WithEvents currentTimeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents countryRegionCodeCaptionTextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents stateProvinceCodeCaptionTextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents cityCaptionTextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents countryRegionCodeDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents stateProvinceCodeDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cityDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents RegionCascade As ParameterDemo.regionCascade
    Friend WithEvents RegionCascadeTableAdapter1 As ParameterDemo.regionCascadeTableAdapters.regionCascadeTableAdapter
    Friend WithEvents CountryRegions As ParameterDemo.countryRegions
    Friend WithEvents CountryRegionsTableAdapter1 As ParameterDemo.countryRegionsTableAdapters.countryRegionsTableAdapter
    Friend WithEvents StateProvinceCodes As ParameterDemo.StateProvinceCodes
    Friend WithEvents StateProvinceCodesTableAdapter1 As ParameterDemo.StateProvinceCodesTableAdapters.StateProvinceCodesTableAdapter
    Private Sub InitializeComponent()
        Dim CountryRegionParam As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter
        Dim StateProvinceParam As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule
        Dim StyleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule
        Dim StyleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule
        Dim StyleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection
        Me.reportNameTextBox = New Telerik.Reporting.TextBox
        Me.countryRegionCodeCaptionTextBox = New Telerik.Reporting.TextBox
        Me.stateProvinceCodeCaptionTextBox = New Telerik.Reporting.TextBox
        Me.cityCaptionTextBox = New Telerik.Reporting.TextBox
        Me.pageFooter = New Telerik.Reporting.PageFooterSection
        Me.currentTimeTextBox = New Telerik.Reporting.TextBox
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection
        Me.titleTextBox = New Telerik.Reporting.TextBox
        Me.countryRegionCodeCaptionTextBox1 = New Telerik.Reporting.TextBox
        Me.stateProvinceCodeCaptionTextBox1 = New Telerik.Reporting.TextBox
        Me.cityCaptionTextBox1 = New Telerik.Reporting.TextBox
        Me.detail = New Telerik.Reporting.DetailSection
        Me.countryRegionCodeDataTextBox = New Telerik.Reporting.TextBox
        Me.stateProvinceCodeDataTextBox = New Telerik.Reporting.TextBox
        Me.cityDataTextBox = New Telerik.Reporting.TextBox
        Me.RegionCascade = New ParameterDemo.regionCascade
        Me.RegionCascadeTableAdapter1 = New ParameterDemo.regionCascadeTableAdapters.regionCascadeTableAdapter
        Me.CountryRegions = New ParameterDemo.countryRegions
        Me.CountryRegionsTableAdapter1 = New ParameterDemo.countryRegionsTableAdapters.countryRegionsTableAdapter
        Me.StateProvinceCodes = New ParameterDemo.StateProvinceCodes
        Me.StateProvinceCodesTableAdapter1 = New ParameterDemo.StateProvinceCodesTableAdapters.StateProvinceCodesTableAdapter
        CType(Me.RegionCascade, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountryRegions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StateProvinceCodes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = New Telerik.Reporting.Drawing.Unit(0.4625000059604645, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.reportNameTextBox, Me.countryRegionCodeCaptionTextBox, Me.stateProvinceCodeCaptionTextBox, Me.cityCaptionTextBox})
        Me.pageHeader.Name = "pageHeader"
        Me.pageHeader.PrintOnFirstPage = False
        '
        'reportNameTextBox
        '
        Me.reportNameTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.02083333395421505, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.reportNameTextBox.Name = "reportNameTextBox"
        Me.reportNameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.416666507720947, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.reportNameTextBox.StyleName = "PageInfo"
        Me.reportNameTextBox.Value = "CascadeDemo"
        '
        'countryRegionCodeCaptionTextBox
        '
        Me.countryRegionCodeCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.02083333395421505, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.24166667461395264, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.countryRegionCodeCaptionTextBox.Name = "countryRegionCodeCaptionTextBox"
        Me.countryRegionCodeCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.125, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.countryRegionCodeCaptionTextBox.StyleName = "Caption"
        Me.countryRegionCodeCaptionTextBox.Value = "CountryRegionCode"
        '
        'stateProvinceCodeCaptionTextBox
        '
        Me.stateProvinceCodeCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.1666667461395264, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.24166667461395264, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.stateProvinceCodeCaptionTextBox.Name = "stateProvinceCodeCaptionTextBox"
        Me.stateProvinceCodeCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.125, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.stateProvinceCodeCaptionTextBox.StyleName = "Caption"
        Me.stateProvinceCodeCaptionTextBox.Value = "StateProvinceCode"
        '
        'cityCaptionTextBox
        '
        Me.cityCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(4.3125, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.24166667461395264, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.cityCaptionTextBox.Name = "cityCaptionTextBox"
        Me.cityCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.125, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.cityCaptionTextBox.StyleName = "Caption"
        Me.cityCaptionTextBox.Value = "City"
        '
        'pageFooter
        '
        Me.pageFooter.Height = New Telerik.Reporting.Drawing.Unit(0.28125, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.pageFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.currentTimeTextBox, Me.pageInfoTextBox})
        Me.pageFooter.Name = "pageFooter"
        '
        'currentTimeTextBox
        '
        Me.currentTimeTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.02083333395421505, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.currentTimeTextBox.Name = "currentTimeTextBox"
        Me.currentTimeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.1979167461395264, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.currentTimeTextBox.StyleName = "PageInfo"
        Me.currentTimeTextBox.Value = "=NOW()"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.2395832538604736, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.1979167461395264, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.StyleName = "PageInfo"
        Me.pageInfoTextBox.Value = "=PageNumber + ' of ' + PageCount"
        '
        'reportHeader
        '
        Me.reportHeader.Height = New Telerik.Reporting.Drawing.Unit(1.0291666984558105, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.countryRegionCodeCaptionTextBox1, Me.stateProvinceCodeCaptionTextBox1, Me.cityCaptionTextBox1})
        Me.reportHeader.Name = "reportHeader"
        '
        'titleTextBox
        '
        Me.titleTextBox.Name = "titleTextBox"
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.458333492279053, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.7874999642372131, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.titleTextBox.StyleName = "Title"
        Me.titleTextBox.Value = "CascadeDemo"
        '
        'countryRegionCodeCaptionTextBox1
        '
        Me.countryRegionCodeCaptionTextBox1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.02083333395421505, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.8083333373069763, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.countryRegionCodeCaptionTextBox1.Name = "countryRegionCodeCaptionTextBox1"
        Me.countryRegionCodeCaptionTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.125, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.countryRegionCodeCaptionTextBox1.StyleName = "Caption"
        Me.countryRegionCodeCaptionTextBox1.Value = "CountryRegionCode"
        '
        'stateProvinceCodeCaptionTextBox1
        '
        Me.stateProvinceCodeCaptionTextBox1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.1666667461395264, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.8083333373069763, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.stateProvinceCodeCaptionTextBox1.Name = "stateProvinceCodeCaptionTextBox1"
        Me.stateProvinceCodeCaptionTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.125, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.stateProvinceCodeCaptionTextBox1.StyleName = "Caption"
        Me.stateProvinceCodeCaptionTextBox1.Value = "StateProvinceCode"
        '
        'cityCaptionTextBox1
        '
        Me.cityCaptionTextBox1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(4.3125, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.8083333373069763, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.cityCaptionTextBox1.Name = "cityCaptionTextBox1"
        Me.cityCaptionTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.125, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.cityCaptionTextBox1.StyleName = "Caption"
        Me.cityCaptionTextBox1.Value = "City"
        '
        'detail
        '
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(0.28125, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.countryRegionCodeDataTextBox, Me.stateProvinceCodeDataTextBox, Me.cityDataTextBox})
        Me.detail.Name = "detail"
        '
        'countryRegionCodeDataTextBox
        '
        Me.countryRegionCodeDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.02083333395421505, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.countryRegionCodeDataTextBox.Name = "countryRegionCodeDataTextBox"
        Me.countryRegionCodeDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.125, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.countryRegionCodeDataTextBox.StyleName = "Data"
        Me.countryRegionCodeDataTextBox.Value = "=Fields.CountryRegionCode"
        '
        'stateProvinceCodeDataTextBox
        '
        Me.stateProvinceCodeDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.1666667461395264, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.stateProvinceCodeDataTextBox.Name = "stateProvinceCodeDataTextBox"
        Me.stateProvinceCodeDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.125, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.stateProvinceCodeDataTextBox.StyleName = "Data"
        Me.stateProvinceCodeDataTextBox.Value = "=Fields.StateProvinceCode"
        '
        'cityDataTextBox
        '
        Me.cityDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(4.3125, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.cityDataTextBox.Name = "cityDataTextBox"
        Me.cityDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.125, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.cityDataTextBox.StyleName = "Data"
        Me.cityDataTextBox.Value = "=Fields.City"
        '
        'RegionCascade
        '
        Me.RegionCascade.DataSetName = "regionCascade"
        Me.RegionCascade.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RegionCascadeTableAdapter1
        '
        Me.RegionCascadeTableAdapter1.ClearBeforeFill = True
        '
        'CountryRegions
        '
        Me.CountryRegions.DataSetName = "countryRegions"
        Me.CountryRegions.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CountryRegionsTableAdapter1
        '
        Me.CountryRegionsTableAdapter1.ClearBeforeFill = True
        '
        'StateProvinceCodes
        '
        Me.StateProvinceCodes.DataSetName = "StateProvinceCodes"
        Me.StateProvinceCodes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'StateProvinceCodesTableAdapter1
        '
        Me.StateProvinceCodesTableAdapter1.ClearBeforeFill = True
        '
        'CascadeDemo
        '
        Me.DataSource = Me.RegionCascade
        Me.Filters.AddRange(New Telerik.Reporting.Data.Filter() {New Telerik.Reporting.Data.Filter("Fields.CountryRegionCode", Telerik.Reporting.Data.FilterOperator.Equal, "=Parameters.CountryRegionParam"), New Telerik.Reporting.Data.Filter("Fields.StateProvinceCode", Telerik.Reporting.Data.FilterOperator.Equal, "=Parameters.StateProvinceParam")})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.detail})
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins.Bottom = New Telerik.Reporting.Drawing.Unit(1.0!, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.Margins.Left = New Telerik.Reporting.Drawing.Unit(1.0!, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.Margins.Right = New Telerik.Reporting.Drawing.Unit(1.0!, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.Margins.Top = New Telerik.Reporting.Drawing.Unit(1.0!, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Letter
        CountryRegionParam.Name = "CountryRegionParam"
        CountryRegionParam.UI.AvailableValues.DataSource = Me.CountryRegions
        CountryRegionParam.UI.AvailableValues.DisplayMember = "Name"
        CountryRegionParam.UI.AvailableValues.Sorting.AddRange(New Telerik.Reporting.Data.Sorting() {New Telerik.Reporting.Data.Sorting("Fields.Name", Telerik.Reporting.Data.SortDirection.Asc)})
        CountryRegionParam.UI.AvailableValues.ValueMember = "CountryRegionCode"
        CountryRegionParam.UI.Text = "Country/Region"
        CountryRegionParam.UI.Visible = True
        StateProvinceParam.Name = "StateProvinceParam"
        StateProvinceParam.UI.AvailableValues.DataSource = Me.StateProvinceCodes
        StateProvinceParam.UI.AvailableValues.DisplayMember = "Name"
        StateProvinceParam.UI.AvailableValues.Filters.AddRange(New Telerik.Reporting.Data.Filter() {New Telerik.Reporting.Data.Filter("Fields.CountryRegionCode", Telerik.Reporting.Data.FilterOperator.Equal, "=Parameters.CountryRegionParam")})
        StateProvinceParam.UI.AvailableValues.Sorting.AddRange(New Telerik.Reporting.Data.Sorting() {New Telerik.Reporting.Data.Sorting("Fields.Name", Telerik.Reporting.Data.SortDirection.Asc)})
        StateProvinceParam.UI.AvailableValues.ValueMember = "StateProvinceCode"
        StateProvinceParam.UI.Text = "State/Province"
        StateProvinceParam.UI.Visible = True
        Me.ReportParameters.Add(CountryRegionParam)
        Me.ReportParameters.Add(StateProvinceParam)
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
        StyleRule1.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(201, Byte), Integer))
        StyleRule1.Style.Color = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(28, Byte), Integer))
        StyleRule1.Style.Font.Name = "Gill Sans MT"
        StyleRule1.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(20.0!, Telerik.Reporting.Drawing.UnitType.Point)
        StyleRule1.Style.Font.Style = System.Drawing.FontStyle.Regular
        StyleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption")})
        StyleRule2.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(201, Byte), Integer))
        StyleRule2.Style.Color = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(28, Byte), Integer))
        StyleRule2.Style.Font.Name = "Gill Sans MT"
        StyleRule2.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0!, Telerik.Reporting.Drawing.UnitType.Point)
        StyleRule2.Style.Font.Style = System.Drawing.FontStyle.Regular
        StyleRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        StyleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data")})
        StyleRule3.Style.Color = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(28, Byte), Integer))
        StyleRule3.Style.Font.Name = "Gill Sans MT"
        StyleRule3.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0!, Telerik.Reporting.Drawing.UnitType.Point)
        StyleRule3.Style.Font.Style = System.Drawing.FontStyle.Regular
        StyleRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        StyleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
        StyleRule4.Style.Color = System.Drawing.Color.FromArgb(CType(CType(159, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(105, Byte), Integer))
        StyleRule4.Style.Font.Name = "Gill Sans MT"
        StyleRule4.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0!, Telerik.Reporting.Drawing.UnitType.Point)
        StyleRule4.Style.Font.Style = System.Drawing.FontStyle.Regular
        StyleRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1, StyleRule2, StyleRule3, StyleRule4})
        Me.Width = New Telerik.Reporting.Drawing.Unit(6.458333492279053, Telerik.Reporting.Drawing.UnitType.Inch)
        CType(Me.RegionCascade, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountryRegions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StateProvinceCodes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
