''' <summary>
''' Vendor list bound to AdventureWorksDataSet and filtered by the multi-value StateSelect
''' parameter, which defaults to AZ. The page header is hidden on page one because the report header
''' repeats its captions there.
''' </summary>
Public Class MultiValueParameterUI
    Inherits Telerik.Reporting.Report
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents reportNameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents vendorCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents stateCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cityCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents addressCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents postalCodeCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    ''' <summary>
    ''' =NOW() is evaluated when the report renders, so every page footer shows the render time
    ''' rather than the time the report object was constructed.
    ''' </summary>
    Friend WithEvents currentTimeTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The expression concatenates page number and total page count, giving for example "2 of 5" on
    ''' the second of five pages.
    ''' </summary>
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    ''' <summary>
    ''' No Location is set, so the title sits at the section origin; its 0.79 in height ends just
    ''' above the report-header captions at 0.81 in.
    ''' </summary>
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' These captions share x offsets with the page header captions and detail fields (0.02, 1.31,
    ''' 2.60, 3.88, 5.17 in), so move all three together.
    ''' </summary>
    Friend WithEvents vendorCaptionTextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents stateCaptionTextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents cityCaptionTextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents addressCaptionTextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents postalCodeCaptionTextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents vendorDataTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Shows the raw Fields.State, so a padded value prints with its padding even though the filter
    ''' compares the trimmed value.
    ''' </summary>
    Friend WithEvents stateDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cityDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents addressDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents postalCodeDataTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Rows are matched on Trim(Fields.State), so a padded "AZ " still matches an entered "AZ".
    ''' </summary>
    Friend WithEvents AdventureWorksDataSet As ParameterDemo.AdventureWorksDataSet
    Friend WithEvents AdventureWorksDataSetTableAdapter1 As ParameterDemo.AdventureWorksDataSetTableAdapters.AdventureWorksDataSetTableAdapter
    Friend WithEvents AdventureWorksStates As ParameterDemo.AdventureWorksStates
    Friend WithEvents AdventureWorksStatesTableAdapter1 As ParameterDemo.AdventureWorksStatesTableAdapters.AdventureWorksStatesTableAdapter

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Runs after InitializeComponent, which creates the adapters. A failed fill only reaches
        ' trace output (by default the debug output), and the report still builds.
        Try
            ' Fill takes no state argument, so the table gets every row the adapter's query
            ' returns; narrowing to the StateSelect values happens later in the report's In
            ' filter.
            Me.AdventureWorksDataSetTableAdapter1.Fill(Me.AdventureWorksDataSet.AdventureWorksDataSetTable)
        Catch ex As Exception
            Trace.WriteLine(ex.Message)
        End Try
        Try
            ' ClearBeforeFill is True, so this call empties the table before loading it again;
            ' rows are replaced, not doubled.
            Me.AdventureWorksDataSetTableAdapter1.Fill(Me.AdventureWorksDataSet.AdventureWorksDataSetTable)
        Catch ex As Exception
            Trace.WriteLine(ex.Message)
        End Try
        ' Each fill has its own Try, so a failure in one does not skip the fills after it.
        Try
            Me.AdventureWorksStatesTableAdapter1.Fill(Me.AdventureWorksStates.AdventureWorksStatesTable)
        Catch ex As Exception
            Trace.WriteLine(ex.Message)
        End Try
    End Sub

#Region "Component Designer generated code"
    Private Sub InitializeComponent()
        Dim stateSelect As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.reportNameTextBox = New Telerik.Reporting.TextBox()
        Me.vendorCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.stateCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.cityCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.addressCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.postalCodeCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.currentTimeTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.vendorCaptionTextBox1 = New Telerik.Reporting.TextBox()
        Me.stateCaptionTextBox1 = New Telerik.Reporting.TextBox()
        Me.cityCaptionTextBox1 = New Telerik.Reporting.TextBox()
        Me.addressCaptionTextBox1 = New Telerik.Reporting.TextBox()
        Me.postalCodeCaptionTextBox1 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.vendorDataTextBox = New Telerik.Reporting.TextBox()
        Me.stateDataTextBox = New Telerik.Reporting.TextBox()
        Me.cityDataTextBox = New Telerik.Reporting.TextBox()
        Me.addressDataTextBox = New Telerik.Reporting.TextBox()
        Me.postalCodeDataTextBox = New Telerik.Reporting.TextBox()
        Me.AdventureWorksDataSet = New ParameterDemo.AdventureWorksDataSet()
        Me.AdventureWorksDataSetTableAdapter1 = New ParameterDemo.AdventureWorksDataSetTableAdapters.AdventureWorksDataSetTableAdapter()
        Me.AdventureWorksStates = New ParameterDemo.AdventureWorksStates()
        Me.AdventureWorksStatesTableAdapter1 = New ParameterDemo.AdventureWorksStatesTableAdapters.AdventureWorksStatesTableAdapter()
        CType(Me.AdventureWorksDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdventureWorksStates, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = New Telerik.Reporting.Drawing.Unit(0.4625000059604645R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.reportNameTextBox, Me.vendorCaptionTextBox, Me.stateCaptionTextBox, Me.cityCaptionTextBox, Me.addressCaptionTextBox, Me.postalCodeCaptionTextBox})
        Me.pageHeader.Name = "pageHeader"
        Me.pageHeader.PrintOnFirstPage = False
        '
        'reportNameTextBox
        '
        Me.reportNameTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.reportNameTextBox.Name = "reportNameTextBox"
        Me.reportNameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.416666507720947R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.reportNameTextBox.StyleName = "PageInfo"
        Me.reportNameTextBox.Value = "ParameterBasics"
        '
        'vendorCaptionTextBox
        '
        Me.vendorCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.24166667461395264R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.vendorCaptionTextBox.Name = "vendorCaptionTextBox"
        Me.vendorCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.2666666507720947R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.vendorCaptionTextBox.StyleName = "Caption"
        Me.vendorCaptionTextBox.Value = "Vendor"
        '
        'stateCaptionTextBox
        '
        Me.stateCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.3083332777023315R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.24166667461395264R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.stateCaptionTextBox.Name = "stateCaptionTextBox"
        Me.stateCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.2666666507720947R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.stateCaptionTextBox.StyleName = "Caption"
        Me.stateCaptionTextBox.Value = "State"
        '
        'cityCaptionTextBox
        '
        Me.cityCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.5958333015441895R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.24166667461395264R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.cityCaptionTextBox.Name = "cityCaptionTextBox"
        Me.cityCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.2666666507720947R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.cityCaptionTextBox.StyleName = "Caption"
        Me.cityCaptionTextBox.Value = "City"
        '
        'addressCaptionTextBox
        '
        Me.addressCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.883333206176758R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.24166667461395264R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.addressCaptionTextBox.Name = "addressCaptionTextBox"
        Me.addressCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.2666666507720947R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.addressCaptionTextBox.StyleName = "Caption"
        Me.addressCaptionTextBox.Value = "Address"
        '
        'postalCodeCaptionTextBox
        '
        Me.postalCodeCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.170833110809326R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.24166667461395264R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.postalCodeCaptionTextBox.Name = "postalCodeCaptionTextBox"
        Me.postalCodeCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.2666666507720947R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.postalCodeCaptionTextBox.StyleName = "Caption"
        Me.postalCodeCaptionTextBox.Value = "PostalCode"
        '
        'pageFooter
        '
        Me.pageFooter.Height = New Telerik.Reporting.Drawing.Unit(0.28125R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.pageFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.currentTimeTextBox, Me.pageInfoTextBox})
        Me.pageFooter.Name = "pageFooter"
        '
        'currentTimeTextBox
        '
        Me.currentTimeTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.currentTimeTextBox.Name = "currentTimeTextBox"
        Me.currentTimeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.1979167461395264R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.currentTimeTextBox.StyleName = "PageInfo"
        Me.currentTimeTextBox.Value = "=NOW()"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.2395832538604736R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.1979167461395264R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.StyleName = "PageInfo"
        Me.pageInfoTextBox.Value = "=PageNumber + ' of ' + PageCount"
        '
        'reportHeader
        '
        Me.reportHeader.Height = New Telerik.Reporting.Drawing.Unit(1.0291666984558105R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.vendorCaptionTextBox1, Me.stateCaptionTextBox1, Me.cityCaptionTextBox1, Me.addressCaptionTextBox1, Me.postalCodeCaptionTextBox1})
        Me.reportHeader.Name = "reportHeader"
        '
        'titleTextBox
        '
        Me.titleTextBox.Name = "titleTextBox"
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.458333492279053R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.7874999642372131R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.titleTextBox.StyleName = "Title"
        Me.titleTextBox.Value = "ParameterBasics"
        '
        'vendorCaptionTextBox1
        '
        Me.vendorCaptionTextBox1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.8083333373069763R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.vendorCaptionTextBox1.Name = "vendorCaptionTextBox1"
        Me.vendorCaptionTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.2666666507720947R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.vendorCaptionTextBox1.StyleName = "Caption"
        Me.vendorCaptionTextBox1.Value = "Vendor"
        '
        'stateCaptionTextBox1
        '
        Me.stateCaptionTextBox1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.3083332777023315R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.8083333373069763R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.stateCaptionTextBox1.Name = "stateCaptionTextBox1"
        Me.stateCaptionTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.2666666507720947R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.stateCaptionTextBox1.StyleName = "Caption"
        Me.stateCaptionTextBox1.Value = "State"
        '
        'cityCaptionTextBox1
        '
        Me.cityCaptionTextBox1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.5958333015441895R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.8083333373069763R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.cityCaptionTextBox1.Name = "cityCaptionTextBox1"
        Me.cityCaptionTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.2666666507720947R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.cityCaptionTextBox1.StyleName = "Caption"
        Me.cityCaptionTextBox1.Value = "City"
        '
        'addressCaptionTextBox1
        '
        Me.addressCaptionTextBox1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.883333206176758R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.8083333373069763R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.addressCaptionTextBox1.Name = "addressCaptionTextBox1"
        Me.addressCaptionTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.2666666507720947R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.addressCaptionTextBox1.StyleName = "Caption"
        Me.addressCaptionTextBox1.Value = "Address"
        '
        'postalCodeCaptionTextBox1
        '
        Me.postalCodeCaptionTextBox1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.170833110809326R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.8083333373069763R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.postalCodeCaptionTextBox1.Name = "postalCodeCaptionTextBox1"
        Me.postalCodeCaptionTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.2666666507720947R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.postalCodeCaptionTextBox1.StyleName = "Caption"
        Me.postalCodeCaptionTextBox1.Value = "PostalCode"
        '
        'detail
        '
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(0.28125R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.vendorDataTextBox, Me.stateDataTextBox, Me.cityDataTextBox, Me.addressDataTextBox, Me.postalCodeDataTextBox})
        Me.detail.Name = "detail"
        '
        'vendorDataTextBox
        '
        Me.vendorDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.vendorDataTextBox.Name = "vendorDataTextBox"
        Me.vendorDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.2666666507720947R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.vendorDataTextBox.StyleName = "Data"
        Me.vendorDataTextBox.Value = "=Fields.Vendor"
        '
        'stateDataTextBox
        '
        Me.stateDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.3083332777023315R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.stateDataTextBox.Name = "stateDataTextBox"
        Me.stateDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.2666666507720947R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.stateDataTextBox.StyleName = "Data"
        Me.stateDataTextBox.Value = "=Fields.State"
        '
        'cityDataTextBox
        '
        Me.cityDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.5958333015441895R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.cityDataTextBox.Name = "cityDataTextBox"
        Me.cityDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.2666666507720947R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.cityDataTextBox.StyleName = "Data"
        Me.cityDataTextBox.Value = "=Fields.City"
        '
        'addressDataTextBox
        '
        Me.addressDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.883333206176758R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.addressDataTextBox.Name = "addressDataTextBox"
        Me.addressDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.2666666507720947R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.addressDataTextBox.StyleName = "Data"
        Me.addressDataTextBox.Value = "=Fields.Address"
        '
        'postalCodeDataTextBox
        '
        Me.postalCodeDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.170833110809326R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.postalCodeDataTextBox.Name = "postalCodeDataTextBox"
        Me.postalCodeDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.2666666507720947R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.postalCodeDataTextBox.StyleName = "Data"
        Me.postalCodeDataTextBox.Value = "=Fields.PostalCode"
        '
        'AdventureWorksDataSet
        '
        Me.AdventureWorksDataSet.DataSetName = "AdventureWorksDataSet"
        Me.AdventureWorksDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AdventureWorksDataSetTableAdapter1
        '
        Me.AdventureWorksDataSetTableAdapter1.ClearBeforeFill = True
        '
        'AdventureWorksStates
        '
        Me.AdventureWorksStates.DataSetName = "AdventureWorksStates"
        Me.AdventureWorksStates.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AdventureWorksStatesTableAdapter1
        '
        Me.AdventureWorksStatesTableAdapter1.ClearBeforeFill = True
        '
        'MultiValueParameterUI
        '
        Me.DataSource = Me.AdventureWorksDataSet
        Me.Filters.AddRange(New Telerik.Reporting.Data.Filter() {New Telerik.Reporting.Data.Filter("=Trim(Fields.State)", Telerik.Reporting.Data.FilterOperator.In, "=Parameters.StateSelect")})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.detail})
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins.Bottom = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.Margins.Left = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.Margins.Right = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.Margins.Top = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Letter
        stateSelect.Name = "StateSelect"
        stateSelect.UI.MultiValue = True
        stateSelect.UI.Text = "Enter a two character state or province code"
        stateSelect.UI.Visible = True
        stateSelect.Value = "AZ"
        Me.ReportParameters.Add(stateSelect)
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
        styleRule1.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(201, Byte), Integer))
        styleRule1.Style.Color = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(28, Byte), Integer))
        styleRule1.Style.Font.Name = "Gill Sans MT"
        styleRule1.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(20.0R, Telerik.Reporting.Drawing.UnitType.Point)
        styleRule1.Style.Font.Style = System.Drawing.FontStyle.Regular
        styleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption")})
        styleRule2.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(201, Byte), Integer))
        styleRule2.Style.Color = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(28, Byte), Integer))
        styleRule2.Style.Font.Name = "Gill Sans MT"
        styleRule2.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        styleRule2.Style.Font.Style = System.Drawing.FontStyle.Regular
        styleRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        styleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data")})
        styleRule3.Style.Color = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(28, Byte), Integer))
        styleRule3.Style.Font.Name = "Gill Sans MT"
        styleRule3.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        styleRule3.Style.Font.Style = System.Drawing.FontStyle.Regular
        styleRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        styleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
        styleRule4.Style.Color = System.Drawing.Color.FromArgb(CType(CType(159, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(105, Byte), Integer))
        styleRule4.Style.Font.Name = "Gill Sans MT"
        styleRule4.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        styleRule4.Style.Font.Style = System.Drawing.FontStyle.Regular
        styleRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1, styleRule2, styleRule3, styleRule4})
        Me.Width = New Telerik.Reporting.Drawing.Unit(6.458333492279053R, Telerik.Reporting.Drawing.UnitType.Inch)
        CType(Me.AdventureWorksDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdventureWorksStates, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
#End Region
End Class
