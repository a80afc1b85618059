Imports System.Data.SqlClient
Imports System.IO

' Starts the SQL Server stand-in (stubs/SqlServer) in this process on a free loopback port, with a fresh data
' folder and the program's schema script; every database test uses it through the "db" collection.
Public Class SqlServerFixture
    Implements IDisposable

    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "res_sql_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly server As SqlServer.Server
    Public ReadOnly ConnectionString As String

    Public Sub New()
        Dim root = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        While Not Directory.Exists(Path.Combine(root.FullName, "001_RestauranteSQL"))
            root = root.Parent
        End While
        server = New SqlServer.Server(0, Folder, Path.Combine(root.FullName, "001_RestauranteSQL", "src", "Data", "res_data.sql"), "res_data")
        server.Start()
        ConnectionString = "Data Source=.\SQLEXPRESS," & server.Port & ";Initial Catalog=res_data;User ID=sa;Password=sa"
        ' The program's connection setting points at the stand-in, as the start would find it configured.
        RestauranteSQL.My.MySettings.Default.Item("ConnectionString") = ConnectionString
        RestauranteSQL.ModuleMain.ConPublic = New SqlConnection(ConnectionString)
    End Sub

    Public Function Open() As SqlConnection
        Dim con As New SqlConnection(ConnectionString)
        con.Open()
        Return con
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
        SqlConnection.ClearAllPools()
        Try
            Directory.Delete(Folder, True)
        Catch ex As IOException
        End Try
    End Sub
End Class

<CollectionDefinition("db")>
Public Class DbCollection
    Implements ICollectionFixture(Of SqlServerFixture)
End Class
