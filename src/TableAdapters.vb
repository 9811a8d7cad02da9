''' <summary>
''' What the five TableAdapters share: Fill opens the database that
''' My.Settings.AdventureWorksConnectionString names and loads the rows of the adapter's own SELECT.
''' </summary>
Public MustInherit Class AdventureWorksTableAdapter(Of TTable As Global.System.Data.DataTable)

    ''' <summary>
    ''' The only query Fill runs; each subclass passes its own to the constructor and it never
    ''' changes afterwards.
    ''' </summary>
    Private ReadOnly selectCommandText As String

    ''' <summary>
    ''' Protected: the class is MustInherit, so each adapter below calls this with its SELECT.
    ''' </summary>
    Protected Sub New(ByVal selectCommandText As String)
        Me.selectCommandText = selectCommandText
    End Sub

    ''' <summary>
    ''' False unless set, so Fill keeps the table's existing rows and Load appends or merges the new
    ''' ones; True empties the table first.
    ''' </summary>
    Public Property ClearBeforeFill As Boolean

    Public Sub Fill(ByVal dataTable As TTable)
        If Me.ClearBeforeFill Then
            dataTable.Clear()
        End If
        ' A fresh connection for every call, closed by Using even when Open or the query throws;
        ' with ClearBeforeFill set, a failure here leaves the table already emptied.
        Using connection As New Global.Microsoft.Data.Sqlite.SqliteConnection(My.Settings.AdventureWorksConnectionString)
            connection.Open()
            Using command As Global.Microsoft.Data.Sqlite.SqliteCommand = connection.CreateCommand()
                command.CommandText = Me.selectCommandText
                Using reader As Global.Microsoft.Data.Sqlite.SqliteDataReader = command.ExecuteReader()
                    ' DataTable.Load places reader columns by name and adds any column the table
                    ' lacks, so the SELECT's aliases decide where each value lands.
                    dataTable.Load(reader)
                End Using
            End Using
        End Using
    End Sub
End Class

Namespace AdventureWorksDataSetTableAdapters
    ''' <summary>Every vendor with its address and state code.</summary>
    Public Class AdventureWorksDataSetTableAdapter
        Inherits AdventureWorksTableAdapter(Of AdventureWorksDataSet.AdventureWorksDataSetTableDataTable)

        Public Sub New()
            ' Inner joins: a vendor whose address or state row is missing is left out. Aliases
            ' rename Name, StateProvinceCode and AddressLine1.
            MyBase.New("SELECT v.Name AS Vendor, sp.StateProvinceCode AS State, a.City, a.AddressLine1 AS Address, a.PostalCode " &
                       "FROM Vendor v JOIN Address a ON a.AddressID = v.AddressID " &
                       "JOIN StateProvince sp ON sp.StateProvinceID = a.StateProvinceID")
        End Sub
    End Class
End Namespace

Namespace AdventureWorksStatesTableAdapters
    ''' <summary>The distinct state codes of the vendors' addresses.</summary>
    Public Class AdventureWorksStatesTableAdapter
        Inherits AdventureWorksTableAdapter(Of AdventureWorksStates.AdventureWorksStatesTableDataTable)

        Public Sub New()
            ' DISTINCT lists each state once, however many vendors share it; with the vendor
            ' joins, only states that have a vendor appear.
            MyBase.New("SELECT DISTINCT sp.StateProvinceCode AS State " &
                       "FROM Vendor v JOIN Address a ON a.AddressID = v.AddressID " &
                       "JOIN StateProvince sp ON sp.StateProvinceID = a.StateProvinceID")
        End Sub
    End Class
End Namespace

Namespace regionCascadeTableAdapters
    ''' <summary>Every address's country code, state code and city.</summary>
    Public Class regionCascadeTableAdapter
        Inherits AdventureWorksTableAdapter(Of regionCascade.regionCascadeTableDataTable)

        Public Sub New()
            ' No vendor join and no DISTINCT, so there is one row per address, and a place with
            ' several addresses repeats.
            MyBase.New("SELECT sp.CountryRegionCode, sp.StateProvinceCode, a.City " &
                       "FROM Address a JOIN StateProvince sp ON sp.StateProvinceID = a.StateProvinceID")
        End Sub
    End Class
End Namespace

Namespace countryRegionsTableAdapters
    ''' <summary>The countries and regions.</summary>
    Public Class countryRegionsTableAdapter
        Inherits AdventureWorksTableAdapter(Of countryRegions.countryRegionsTableDataTable)

        Public Sub New()
            MyBase.New("SELECT Name, CountryRegionCode FROM CountryRegion")
        End Sub
    End Class
End Namespace

Namespace StateProvinceCodesTableAdapters
    ''' <summary>The states and provinces with their country.</summary>
    Public Class StateProvinceCodesTableAdapter
        Inherits AdventureWorksTableAdapter(Of StateProvinceCodes.StateProvinceCodesTableDataTable)

        Public Sub New()
            MyBase.New("SELECT StateProvinceCode, Name, CountryRegionCode FROM StateProvince")
        End Sub
    End Class
End Namespace
