' Stand-in for Microsoft SQL Server: loopback TDS over SQLite. The listener that the program and the tests start and stop.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

''' <summary>
''' A server on 127.0.0.1 that System.Data.SqlClient connects to as to SQL Server (TDS 7.4, no encryption) and
''' whose statements run on a SQLite database in the data folder.
''' </summary>
Public Class TdsServer
    Private _listener As TcpListener
    Private _acceptThread As Thread
    Private _database As StandInDatabase
    Private ReadOnly _sessions As New Dictionary(Of TdsSession, Thread)

    ''' <summary>The port listened on (the one picked by the system when Start was given 0).</summary>
    Public ReadOnly Property Port As Integer

    ''' <summary>
    ''' Opens (on first start: creates from the schema files) the database in dataFolder and starts listening.
    ''' Relative paths are taken from the program's folder; a schema file is also looked for in the folders above it.
    ''' </summary>
    Public Sub Start(port As Integer, dataFolder As String, schemaFiles As IEnumerable(Of String))
        Dim baseDir = AppDomain.CurrentDomain.BaseDirectory
        _database = New StandInDatabase(Path.Combine(baseDir, dataFolder), schemaFiles.Select(Function(f) FindFile(baseDir, f)).ToList())
        _listener = New TcpListener(IPAddress.Loopback, port)
        _listener.Start()
        _Port = CType(_listener.LocalEndpoint, IPEndPoint).Port
        _acceptThread = New Thread(AddressOf AcceptLoop) With {.IsBackground = True, .Name = "SqlServerStandIn"}
        _acceptThread.Start()
        Log.Write("listening on 127.0.0.1:" & _Port & ", database " & _database.FilePath)
    End Sub

    Private Shared Function FindFile(baseDir As String, file As String) As String
        If Path.IsPathRooted(file) Then Return file
        Dim dir = New DirectoryInfo(baseDir)
        While dir IsNot Nothing
            Dim candidate = Path.Combine(dir.FullName, file)
            If IO.File.Exists(candidate) Then Return candidate
            dir = dir.Parent
        End While
        Return Path.GetFullPath(file)
    End Function

    Private Sub AcceptLoop()
        Try
            Do
                Dim client = _listener.AcceptTcpClient()
                client.NoDelay = True
                Dim session As New TdsSession(client, _database)
                Dim t As New Thread(Sub()
                                        session.Run()
                                        SyncLock _sessions
                                            _sessions.Remove(session)
                                        End SyncLock
                                    End Sub) With {.IsBackground = True}
                SyncLock _sessions
                    _sessions.Add(session, t)
                End SyncLock
                t.Start()
            Loop
        Catch ex As SocketException
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    ''' <summary>Stops listening and closes the open connections (their open transactions roll back).</summary>
    Public Sub [Stop]()
        If _listener Is Nothing Then Return
        _listener.Stop()
        _acceptThread.Join()
        Dim open As List(Of KeyValuePair(Of TdsSession, Thread))
        SyncLock _sessions
            open = _sessions.ToList()
        End SyncLock
        For Each s In open
            s.Key.Close()
            s.Value.Join(5000)
        Next
        _listener = Nothing
        Log.Write("stopped")
    End Sub
End Class
