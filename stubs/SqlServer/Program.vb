' Stands for Microsoft SQL Server (the SQLEXPRESS instance the programs connect to): a TDS listener on
' 127.0.0.1 that keeps each database in a SQLite file (<name>.mdf, as SQL Server names its data files) in a data folder.
' Usage: mono SqlServer.exe [port=1433] [dataFolder=data] [schema.sql] [database=res_data]
' The database named at the start is created from the schema script (T-SQL, batches split by GO lines)
' when its file doesn't exist yet; master always exists (empty).
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Public Module Program
    Public Function Main(args As String()) As Integer
        Dim a = Function(i As Integer, d As String) If(args.Length > i AndAlso args(i) <> "", args(i), d)
        Dim srv As New Server(CInt(a(0, "1433")), a(1, "data"), a(2, Nothing), a(3, "res_data"))
        srv.Start()
        Console.WriteLine("SqlServer stand-in listening on 127.0.0.1:" & srv.Port & ", data in " & srv.Folder)
        Thread.Sleep(Timeout.Infinite)
        Return 0
    End Function
End Module

Public Class Server
    Public Port As Integer, Folder, Script, Database As String
    Private listener As TcpListener

    Public Sub New(port As Integer, folder As String, script As String, database As String)
        Me.Port = port : Me.Folder = Path.GetFullPath(folder) : Me.Script = script : Me.Database = database
    End Sub

    ' Database names compare case-insensitively, as on SQL Server.
    Public Function DbFile(name As String) As String
        Dim f = Path.Combine(Folder, name & ".mdf")
        If File.Exists(f) OrElse Not Directory.Exists(Folder) Then Return f
        Return If(Directory.GetFiles(Folder, "*.mdf").FirstOrDefault(Function(x) String.Equals(Path.GetFileNameWithoutExtension(x), name, StringComparison.OrdinalIgnoreCase)), f)
    End Function

    ' A database this server holds: its file exists, or it is master.
    Public Function Holds(name As String) As Boolean
        Return File.Exists(DbFile(name)) OrElse String.Equals(name, "master", StringComparison.OrdinalIgnoreCase)
    End Function

    Public Sub Start()
        Directory.CreateDirectory(Folder)
        If Not File.Exists(DbFile(Database)) Then
            Using eng As New Engine(Me, Database)
                If Script IsNot Nothing Then
                    For Each batch In Regex.Split(File.ReadAllText(Script), "^\s*GO\s*;?\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
                        For Each r In eng.Execute(batch, Nothing)
                            If r.ErrMsg IsNot Nothing Then Console.Error.WriteLine("schema: " & r.ErrMsg & " in: " & batch.Trim())
                        Next
                    Next
                End If
            End Using
        End If
        listener = New TcpListener(IPAddress.Loopback, Port)
        listener.Start()
        Port = CType(listener.LocalEndpoint, IPEndPoint).Port
        Dim t As New Thread(AddressOf AcceptLoop) With {.IsBackground = True}
        t.Start()
    End Sub

    Public Sub [Stop]()
        listener.Stop()
    End Sub

    Private Sub AcceptLoop()
        Try
            Do
                Dim s As New Session(Me, listener.AcceptTcpClient())
                Dim t As New Thread(AddressOf s.Run) With {.IsBackground = True}
                t.Start()
            Loop
        Catch ex As SocketException
        Catch ex As ObjectDisposedException
        End Try
    End Sub
End Class
