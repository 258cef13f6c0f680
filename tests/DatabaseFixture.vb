Imports System.Configuration
Imports System.Data.SqlClient
Imports System.IO

''' <summary>
''' Starts the SQL Server stand-in once for the tests that share it, on the port of the program's connection
''' string, with a new database made from Database/Pap05DB.sql and its master data; stops it afterwards.
''' </summary>
Public Class DatabaseFixture
    Implements IDisposable

    Private ReadOnly _server As New SqlServerStandIn.TdsServer()
    Private ReadOnly _dataFolder As String = Path.Combine(Path.GetTempPath(), "hts-tests-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Dim dataSource As String = New SqlConnectionStringBuilder(ConfigurationManager.ConnectionStrings("Pap05DB").ConnectionString).DataSource
        _server.Start(CInt(dataSource.Split(","c)(1)), _dataFolder, {"Database/Pap05DB.sql", "Database/Pap05DB.MasterData.sql"})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _server.Stop()
        SqlConnection.ClearAllPools()
        Directory.Delete(_dataFolder, True)
    End Sub
End Class

<CollectionDefinition("Database")>
Public Class DatabaseCollection
    Implements ICollectionFixture(Of DatabaseFixture)
End Class
