' Stand-in for Microsoft SQL Server: loopback TDS over SQLite. The server program: settings, start, stop on Ctrl+C.
Imports System.Configuration
Imports System.Threading

Module Program
    ''' <summary>
    ''' SqlServerStandIn.exe [port]. Settings (appSettings): Port (14330), DataFolder (data), SchemaFiles
    ''' (semicolon list, run through the translator when the database file does not exist yet).
    ''' </summary>
    Sub Main(args As String())
        Dim settings = ConfigurationManager.AppSettings
        Dim port = CInt(If(args.Length > 0, args(0), If(settings("Port"), "14330")))
        Dim dataFolder = If(settings("DataFolder"), "data")
        Dim schemaFiles = If(settings("SchemaFiles"), "Database/Pap05DB.sql;Database/Pap05DB.MasterData.sql").
            Split(";"c).Select(Function(f) f.Trim()).Where(Function(f) f.Length > 0)
        Dim server As New TdsServer
        server.Start(port, dataFolder, schemaFiles)
        Dim stopped As New ManualResetEvent(False)
        AddHandler Console.CancelKeyPress, Sub(sender, e)
                                               e.Cancel = True
                                               stopped.Set()
                                           End Sub
        stopped.WaitOne()
        server.Stop()
    End Sub
End Module
