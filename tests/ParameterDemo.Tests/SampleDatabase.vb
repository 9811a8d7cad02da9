' The reports read the database that their connection-string setting names, relative to the working
' folder, so the tests share one file there: they must not run side by side.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Builds the sample database from src/AdventureWorks.sql in the test's working folder, reads it back
''' for the tests' expectations, and finds a report's parameter by name.
''' </summary>
Friend Module SampleDatabase

    Private Const FileName As String = "AdventureWorks.db"

    Friend Const VendorsJoin As String = " FROM Vendor v JOIN Address a ON a.AddressID = v.AddressID " &
        "JOIN StateProvince sp ON sp.StateProvinceID = a.StateProvinceID"

    ''' <summary>Every vendor with its address, in the columns of AdventureWorksDataSetTable.</summary>
    Friend Const VendorRows As String = "SELECT v.Name, sp.StateProvinceCode, a.City, a.AddressLine1, a.PostalCode" & VendorsJoin

    ''' <summary>Every address's place, in the columns of regionCascadeTable.</summary>
    Friend Const PlaceRows As String = "SELECT sp.CountryRegionCode, sp.StateProvinceCode, a.City FROM Address a " &
        "JOIN StateProvince sp ON sp.StateProvinceID = a.StateProvinceID"

    Friend Sub Create()
        Remove()
        Using connection As New SqliteConnection("Data Source=" & FileName)
            connection.Open()
            Using command As SqliteCommand = connection.CreateCommand()
                command.CommandText = File.ReadAllText("AdventureWorks.sql")
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>Deletes the file; pooled connections would otherwise keep reading it.</summary>
    Friend Sub Remove()
        SqliteConnection.ClearAllPools()
        File.Delete(FileName)
    End Sub

    ''' <summary>The rows that the query returns, each as its values joined by "|", sorted.</summary>
    Friend Function Rows(sql As String) As List(Of String)
        Dim result As New List(Of String)
        Using connection As New SqliteConnection("Data Source=" & FileName & ";Mode=ReadOnly")
            connection.Open()
            Using command As SqliteCommand = connection.CreateCommand()
                command.CommandText = sql
                Using reader As SqliteDataReader = command.ExecuteReader()
                    While reader.Read()
                        result.Add(String.Join("|", Enumerable.Range(0, reader.FieldCount).Select(Function(i) reader.GetString(i))))
                    End While
                End Using
            End Using
        End Using
        result.Sort(StringComparer.Ordinal)
        Return result
    End Function

    ''' <summary>The rows of a DataSet's first table, in the form that Rows gives.</summary>
    Friend Function Rows(dataSource As Object) As List(Of String)
        Dim result As List(Of String) = CType(dataSource, DataSet).Tables(0).Rows.Cast(Of DataRow)().
            Select(Function(row) String.Join("|", row.ItemArray)).ToList()
        result.Sort(StringComparer.Ordinal)
        Return result
    End Function

    Friend Function Parameter(report As Telerik.Reporting.Report, name As String) As Telerik.Reporting.ReportParameter
        Return report.ReportParameters.Single(Function(p) p.Name = name)
    End Function
End Module
