' Stand-in for Microsoft SQL Server: loopback TDS over SQLite. The SQLite file that holds the database, and its connections.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports System.Threading
Imports Microsoft.Data.Sqlite

''' <summary>
''' The one database the stand-in serves: a SQLite file in the data folder, made on first start from the
''' schema and master-data scripts. Every connection gets the functions and the collation the translated SQL calls.
''' </summary>
Friend Class StandInDatabase
    Public Const FileName As String = "Pap05DB.db"

    Public ReadOnly FilePath As String
    Private ReadOnly _columnTypes As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly _resultTypes As New Dictionary(Of String, SqlType())
    Private Shared _rowVersion As Long = Date.UtcNow.Ticks

    Shared Sub New()
        SQLitePCL.raw.SetProvider(New SQLitePCL.SQLite3Provider_e_sqlite3())
    End Sub

    Public Sub New(dataFolder As String, schemaFiles As IEnumerable(Of String))
        Directory.CreateDirectory(dataFolder)
        FilePath = Path.Combine(dataFolder, FileName)
        If Not File.Exists(FilePath) Then Create(schemaFiles)
    End Sub

    Private Sub Create(schemaFiles As IEnumerable(Of String))
        Log.Write("creating " & FilePath)
        Using session As New SqlSession(Me)
            Using cmd = session.Connection.CreateCommand()
                cmd.CommandText = "PRAGMA journal_mode=WAL"
                cmd.ExecuteNonQuery()
            End Using
            For Each file In schemaFiles
                If Not IO.File.Exists(file) Then
                    Log.Write("schema file not found, skipped: " & file & " (delete " & FilePath & " to build the database again)")
                    Continue For
                End If
                Log.Write("running " & file)
                Dim w As New TdsWriter
                session.Run("BEGIN TRAN", Nothing, w, False, False)
                For Each batch In SplitGo(IO.File.ReadAllText(file))
                    session.Run(batch, Nothing, w, False, True)
                Next
                session.Run("COMMIT", Nothing, w, False, False)
            Next
        End Using
    End Sub

    ''' <summary>Scripts separate their batches by GO on a line of its own.</summary>
    Private Shared Function SplitGo(script As String) As IEnumerable(Of String)
        Return Regex.Split(script, "^\s*GO\s*;?\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
    End Function

    Public Function Open() As SqliteConnection
        Dim conn As New SqliteConnection(New SqliteConnectionStringBuilder With {
            .DataSource = FilePath, .Pooling = False, .DefaultTimeout = 30}.ToString())
        conn.Open()
        conn.CreateCollation("TSQL", Function(a As String, b As String) String.Compare(a.TrimEnd(" "c), b.TrimEnd(" "c), StringComparison.OrdinalIgnoreCase))
        conn.CreateFunction(Of Byte())("standin_rowversion", AddressOf NextRowVersion)
        conn.CreateFunction(Of Object, String, Object)("standin_datetime", AddressOf NormalizeDate, True)
        conn.CreateFunction(Of Object, Object)("LEN", AddressOf Len, True)
        conn.CreateFunction(Of String, Object, Object, Object)("DATEDIFF", AddressOf DateDiff, True)
        conn.CreateFunction(Of String, Object, Object, Object)("CONVERT", AddressOf ConvertStyled, True)
        Using cmd = conn.CreateCommand()
            cmd.CommandText = "PRAGMA synchronous=NORMAL"
            cmd.ExecuteNonQuery()
        End Using
        Return conn
    End Function

    ''' <summary>rowversion: 8 bytes, big-endian, rising over the whole database.</summary>
    Private Shared Function NextRowVersion() As Byte()
        Dim b = BitConverter.GetBytes(Interlocked.Increment(_rowVersion))
        Array.Reverse(b)
        Return b
    End Function

    ''' <summary>Dates are kept as text in one form (see SqlType.DateText), whatever form they were written in.</summary>
    Private Shared Function NormalizeDate(value As Object, kind As String) As Object
        If TypeOf value IsNot String Then Return value
        Return SqlType.DateText(SqlType.ToDateTime(value), kind = "date")
    End Function

    ''' <summary>T-SQL LEN: characters without trailing spaces.</summary>
    Private Shared Function Len(value As Object) As Object
        If value Is Nothing OrElse IsDBNull(value) Then Return DBNull.Value
        Return CLng(Convert.ToString(value, CultureInfo.InvariantCulture).TrimEnd(" "c).Length)
    End Function

    ''' <summary>T-SQL DATEDIFF: the number of unit boundaries crossed from a to b.</summary>
    Private Shared Function DateDiff(unit As String, a As Object, b As Object) As Object
        If a Is Nothing OrElse IsDBNull(a) OrElse b Is Nothing OrElse IsDBNull(b) Then Return DBNull.Value
        Dim x = SqlType.ToDateTime(a)
        Dim y = SqlType.ToDateTime(b)
        Select Case unit.ToLowerInvariant()
            Case "year", "yy", "yyyy" : Return CLng(y.Year - x.Year)
            Case "month", "mm", "m" : Return CLng((y.Year - x.Year) * 12 + y.Month - x.Month)
            Case "day", "dd", "d" : Return CLng((y.Date - x.Date).TotalDays)
            Case "hour", "hh" : Return CLng(Math.Floor((y - x.Date).TotalHours) - Math.Floor((x - x.Date).TotalHours))
            Case "minute", "mi", "n" : Return CLng(Math.Floor((y - x.Date).TotalMinutes) - Math.Floor((x - x.Date).TotalMinutes))
            Case "second", "ss", "s" : Return CLng(Math.Floor((y - x.Date).TotalSeconds) - Math.Floor((x - x.Date).TotalSeconds))
        End Select
        Throw New StandInSqlException(155, "'" & unit & "' is not a recognized datediff option.")
    End Function

    ''' <summary>CONVERT(type, value, style) for a date: the text of the style (111 yyyy/mm/dd, 112 yyyymmdd, 120, 121, 23, 108).</summary>
    Private Shared Function ConvertStyled(type As String, value As Object, style As Object) As Object
        If value Is Nothing OrElse IsDBNull(value) Then Return DBNull.Value
        Dim format As String = Nothing
        Select Case Convert.ToInt32(style, CultureInfo.InvariantCulture)
            Case 111 : format = "yyyy/MM/dd"
            Case 112 : format = "yyyyMMdd"
            Case 120 : format = "yyyy-MM-dd HH:mm:ss"
            Case 121 : format = "yyyy-MM-dd HH:mm:ss.fff"
            Case 23 : format = "yyyy-MM-dd"
            Case 108 : format = "HH:mm:ss"
        End Select
        If format Is Nothing OrElse TypeOf value IsNot String Then Return value
        Dim s = SqlType.ToDateTime(value).ToString(format, CultureInfo.InvariantCulture)
        Dim m = Regex.Match(type, "\((\d+)\)")
        If m.Success AndAlso s.Length > CInt(m.Groups(1).Value) Then s = s.Substring(0, CInt(m.Groups(1).Value))
        Return s
    End Function

    ''' <summary>
    ''' Triggers that do what SQL Server does by itself: keep dates in their one text form, and renew rowversion on update.
    ''' </summary>
    Public Sub InstallTriggers(conn As SqliteConnection, table As String)
        ForgetTypes()
        Dim sets As New List(Of String)
        Dim rowVersion As New List(Of String)
        For Each col In ColumnTypes(conn, table)
            Dim t = SqlType.FromDeclared(col.Value)
            Dim q = Quote(col.Key)
            If t Is Nothing Then Continue For
            If t.Kind = SqlKind.DateTime OrElse t.Kind = SqlKind.Date Then
                sets.Add(q & " = standin_datetime(" & q & ", '" & If(t.Kind = SqlKind.Date, "date", "datetime") & "')")
            ElseIf col.Value.StartsWith("timestamp", StringComparison.OrdinalIgnoreCase) OrElse col.Value.StartsWith("rowversion", StringComparison.OrdinalIgnoreCase) Then
                rowVersion.Add(q & " = standin_rowversion()")
            End If
        Next
        Dim qt = Quote(table)
        Using cmd = conn.CreateCommand()
            If sets.Count > 0 Then
                cmd.CommandText = "CREATE TRIGGER " & Quote("standin_ins_" & table) & " AFTER INSERT ON " & qt &
                    " BEGIN UPDATE " & qt & " SET " & String.Join(", ", sets) & " WHERE rowid = NEW.rowid; END"
                cmd.ExecuteNonQuery()
            End If
            sets.AddRange(rowVersion)
            If sets.Count > 0 Then
                cmd.CommandText = "CREATE TRIGGER " & Quote("standin_upd_" & table) & " AFTER UPDATE ON " & qt &
                    " BEGIN UPDATE " & qt & " SET " & String.Join(", ", sets) & " WHERE rowid = NEW.rowid; END"
                cmd.ExecuteNonQuery()
            End If
        End Using
    End Sub

    Private Shared Function Quote(name As String) As String
        Return """" & name.Replace("""", """""") & """"
    End Function

    ''' <summary>Declared types of a table's columns, as written in its CREATE TABLE.</summary>
    Private Function ColumnTypes(conn As SqliteConnection, table As String) As Dictionary(Of String, String)
        SyncLock _columnTypes
            Dim cols As Dictionary(Of String, String) = Nothing
            If _columnTypes.TryGetValue(table, cols) Then Return cols
            cols = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Using cmd = conn.CreateCommand()
                cmd.CommandText = "SELECT name, type FROM pragma_table_info(@t)"
                cmd.Parameters.AddWithValue("@t", table)
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        cols(r.GetString(0)) = r.GetString(1)
                    End While
                End Using
            End Using
            _columnTypes(table) = cols
            Return cols
        End SyncLock
    End Function

    ''' <summary>
    ''' The SQL Server types of a result's columns: the declared type where a column comes straight from a table,
    ''' Nothing for expressions (their type follows from the values). Kept per statement text.
    ''' </summary>
    Public Function ResultTypes(conn As SqliteConnection, reader As SqliteDataReader, sql As String) As SqlType()
        Dim types As SqlType() = Nothing
        SyncLock _resultTypes
            If _resultTypes.TryGetValue(sql, types) Then Return CType(types.Clone(), SqlType())
        End SyncLock
        types = New SqlType(reader.FieldCount - 1) {}
        Dim schema As DataTable
        Try
            schema = reader.GetSchemaTable()
        Catch ex As SqliteException
            ' No origins to be had: every column's type then follows from its values.
            Return types
        End Try
        For i = 0 To reader.FieldCount - 1
            Dim table = schema.Rows(i)("BaseTableName")
            Dim column = schema.Rows(i)("BaseColumnName")
            If IsDBNull(table) OrElse IsDBNull(column) Then Continue For
            Dim declared As String = Nothing
            If ColumnTypes(conn, CStr(table)).TryGetValue(CStr(column), declared) Then types(i) = SqlType.FromDeclared(declared)
        Next
        SyncLock _resultTypes
            If _resultTypes.Count > 5000 Then _resultTypes.Clear()
            _resultTypes(sql) = types
        End SyncLock
        Return CType(types.Clone(), SqlType())
    End Function

    ''' <summary>After CREATE, ALTER or DROP the cached column types may be stale.</summary>
    Public Sub ForgetTypes()
        SyncLock _columnTypes
            _columnTypes.Clear()
        End SyncLock
        SyncLock _resultTypes
            _resultTypes.Clear()
        End SyncLock
    End Sub
End Class

Friend Module Log
    Public Sub Write(message As String)
        Console.WriteLine(Date.Now.ToString("HH:mm:ss", CultureInfo.InvariantCulture) & " SqlServerStandIn: " & message)
    End Sub
End Module
