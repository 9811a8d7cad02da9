Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class StateProvinceCodes
    Inherits Global.System.Data.DataSet
    
    Private tableStateProvinceCodesTable As StateProvinceCodesTableDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StateProvinceCodesTable() As StateProvinceCodesTableDataTable
        Get
            Return Me.tableStateProvinceCodesTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "StateProvinceCodes"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.tableStateProvinceCodesTable = New StateProvinceCodesTableDataTable()
        MyBase.Tables.Add(Me.tableStateProvinceCodesTable)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class StateProvinceCodesTableDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnStateProvinceCode As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnCountryRegionCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "StateProvinceCodesTable"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnStateProvinceCode = New Global.System.Data.DataColumn("StateProvinceCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateProvinceCode)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnCountryRegionCode = New Global.System.Data.DataColumn("CountryRegionCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryRegionCode)
            Me.columnStateProvinceCode.AllowDBNull = false
            Me.columnStateProvinceCode.MaxLength = 3
            Me.columnName.AllowDBNull = false
            Me.columnName.MaxLength = 50
            Me.columnCountryRegionCode.AllowDBNull = false
            Me.columnCountryRegionCode.MaxLength = 3
        End Sub
    End Class
End Class
