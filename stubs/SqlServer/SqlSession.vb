' Stand-in for Microsoft SQL Server: loopback TDS over SQLite. Runs T-SQL batches of one client connection on SQLite.
Imports Microsoft.Data.Sqlite

''' <summary>
''' One client connection's SQLite connection and transaction state. Runs batches statement by statement
''' (IF / BEGIN...END / ELSE interpreted here) and writes the results as TDS tokens.
''' </summary>
Friend Class SqlSession
    Implements IDisposable

    Private Const CmdSelect As Integer = &HC1
    Private Const CmdInsert As Integer = &HC3
    Private Const CmdDelete As Integer = &HC4
    Private Const CmdUpdate As Integer = &HC5

    Public ReadOnly Connection As SqliteConnection
    Private ReadOnly _database As StandInDatabase
    Private Shared _lastTransactionId As Long
    Private _transactionId As Long
    Private _tranCount As Integer
    Private _noCount As Boolean

    Private _params As Dictionary(Of String, Object)
    Private _out As TdsWriter
    Private _doneToken As Byte

    Public Sub New(database As StandInDatabase)
        _database = database
        Connection = database.Open()
    End Sub

    ''' <summary>
    ''' Runs a batch. A failing statement writes an ERROR token and a DONE with the error flag; the batch stops
    ''' there unless continueOnError (scripts). Returns False when some statement failed.
    ''' </summary>
    Public Function Run(sql As String, params As Dictionary(Of String, Object), w As TdsWriter, inProc As Boolean, continueOnError As Boolean) As Boolean
        _params = If(params, New Dictionary(Of String, Object))
        _out = w
        _doneToken = If(inProc, CByte(&HFF), CByte(&HFD))
        Dim statements = TSqlTranslator.SplitStatements(TSqlTranslator.Tokenize(sql))
        Dim ok = True
        Dim i = 0
        While i < statements.Count
            Dim start = i
            Try
                RunUnit(statements, i, True)
            Catch ex As Exception
                ok = False
                WriteError(ex, String.Concat(statements(start).Select(Function(t) t.Text)))
                ' A failing statement ends the whole batch here unless continueOnError is set. SQL
                ' Server, by contrast, abandons only the failing statement for most
                ' statement-level errors, such as a duplicate key or a NULL in a NOT NULL column,
                ' and then runs the rest of the batch.
                If Not continueOnError Then Exit While
            End Try
        End While
        Return ok
    End Function

    ''' <summary>One statement, or an IF with its branches, or a BEGIN ... END block; run only when active.</summary>
    Private Sub RunUnit(statements As List(Of List(Of Token)), ByRef i As Integer, active As Boolean)
        If i >= statements.Count Then Throw New StandInSqlException(102, "Incorrect syntax near the end of the batch.")
        Dim s = statements(i)
        i += 1
        If s(0).IsWord("IF") Then
            Dim condition = active AndAlso Evaluate(s)
            RunUnit(statements, i, active AndAlso condition)
            If i < statements.Count AndAlso statements(i).Count = 1 AndAlso statements(i)(0).IsWord("ELSE") Then
                i += 1
                RunUnit(statements, i, active AndAlso Not condition)
            End If
        ElseIf s(0).IsWord("BEGIN") AndAlso s.Count = 1 Then
            While i < statements.Count AndAlso Not (statements(i).Count = 1 AndAlso statements(i)(0).IsWord("END"))
                RunUnit(statements, i, active)
            End While
            i += 1
        ElseIf active Then
            Execute(s)
        End If
    End Sub

    ''' <summary>The condition of IF, as SELECT CASE WHEN condition THEN 1 ELSE 0 END.</summary>
    Private Function Evaluate(ifStatement As List(Of Token)) As Boolean
        Dim tokens = TSqlTranslator.Tokenize("SELECT CASE WHEN ")
        tokens.AddRange(ifStatement.Skip(1))
        tokens.AddRange(TSqlTranslator.Tokenize(" THEN 1 ELSE 0 END"))
        Using cmd = NewCommand(TSqlTranslator.Translate(tokens, _params.Keys))
            Return Convert.ToInt64(cmd.ExecuteScalar()) = 1
        End Using
    End Function

    Private Sub Execute(s As List(Of Token))
        Dim head = TSqlTranslator.Head(s, 3)
        Dim words = head.Split(" "c)
        Select Case words(0)
            Case "BEGIN"
                BeginTransaction(_out)
            Case "COMMIT"
                Commit(_out)
            Case "ROLLBACK"
                Rollback(_out)
            Case "SET"
                ' Session options (ANSI_NULLS, QUOTED_IDENTIFIER, isolation level...) change nothing here but NOCOUNT.
                If words.Length > 2 AndAlso words(1) = "NOCOUNT" Then _noCount = words(2) = "ON"
            ' USE and PRINT are accepted and ignored, so the client gets no database change and no
            ' message. SQL Server reports an environment change for USE and sends an informational
            ' message for PRINT.
            Case "USE", "PRINT"
            Case "END", "ELSE", "DECLARE", "EXEC", "EXECUTE"
                ' Variables and procedure calls fail here with error 102, although SQL Server runs
                ' DECLARE, EXEC and EXECUTE.
                Throw New StandInSqlException(102, "Incorrect syntax near '" & words(0) & "' (not supported by the SQL Server stand-in).")
            Case Else
                If head.StartsWith("CREATE DATABASE") OrElse head.StartsWith("ALTER DATABASE") OrElse
                   (words(0) = "ALTER" AndAlso (s.Any(Function(t) t.IsWord("CONSTRAINT", "CHECK", "NOCHECK")) OrElse
                                                s.Where(Function(t) t.IsWord("ALTER")).Count() > 1)) Then
                    ' Constraints added afterwards and database options: SQLite can't alter them, SQL Server's checks are not repeated.
                    Log.Write("skipped: " & String.Concat(s.Select(Function(t) t.Text)))
                    Return
                End If
                RunStatement(s, words(0))
        End Select
    End Sub

    Private Sub RunStatement(s As List(Of Token), firstWord As String)
        Dim sql = TSqlTranslator.Translate(s, _params.Keys)
        Dim curCmd = 0
        Select Case firstWord
            Case "SELECT", "WITH" : curCmd = CmdSelect
            Case "INSERT" : curCmd = CmdInsert
            Case "UPDATE" : curCmd = CmdUpdate
            Case "DELETE" : curCmd = CmdDelete
        End Select
        Dim count As Long
        Using cmd = NewCommand(sql)
            Using reader = cmd.ExecuteReader()
                If reader.FieldCount > 0 Then
                    count = WriteResult(reader, sql)
                    curCmd = CmdSelect
                Else
                    count = Math.Max(reader.RecordsAffected, 0)
                End If
            End Using
        End Using
        If firstWord = "CREATE" OrElse firstWord = "ALTER" OrElse firstWord = "DROP" Then
            _database.ForgetTypes()
            Dim table = TSqlTranslator.CreatedTable(s)
            If table IsNot Nothing Then _database.InstallTriggers(Connection, table)
        End If
        Dim status = If(curCmd <> 0 AndAlso Not _noCount, TdsWriter.DoneCount, 0US)
        _out.Done(_doneToken, status, curCmd, count)
    End Sub

    Private Function NewCommand(sql As String) As SqliteCommand
        Dim cmd = Connection.CreateCommand()
        cmd.CommandText = sql
        For Each p In _params
            cmd.Parameters.AddWithValue(p.Key, If(p.Value, DBNull.Value))
        Next
        Return cmd
    End Function

    ''' <summary>COLMETADATA and the rows (ROW, or NBCROW where a row has nulls); returns the row count.</summary>
    Private Function WriteResult(reader As SqliteDataReader, sql As String) As Long
        Dim n = reader.FieldCount
        Dim types = _database.ResultTypes(Connection, reader, sql)
        Dim fromTable = types.Select(Function(t) t IsNot Nothing).ToArray()
        Dim rows As New List(Of Object())
        While reader.Read()
            Dim values(n - 1) As Object
            reader.GetValues(values)
            rows.Add(values)
        End While
        For c = 0 To n - 1
            Dim col = c
            If types(c) Is Nothing Then types(c) = SqlType.Infer(rows.Select(Function(r) r(col)).Where(Function(v) Not IsDBNull(v)))
            Dim t = types(c)
            If (t.Kind = SqlKind.NVarChar OrElse t.Kind = SqlKind.VarChar OrElse t.Kind = SqlKind.VarBinary) AndAlso Not t.IsMax AndAlso
               rows.Any(Function(r) LongerThan(r(col), If(t.Kind = SqlKind.NVarChar, 4000, 8000))) Then
                types(c) = New SqlType(t.Kind)
            End If
        Next
        ' Rows go to a buffer first, so a value that fails to convert leaves no half-written result behind.
        Dim w As New TdsWriter
        w.Bytes(&H81)
        w.U16(n)
        For c = 0 To n - 1
            w.I32(0)
            w.U16(&H9)
            types(c).WriteTypeInfo(w)
            w.BVarChar(TSqlTranslator.ResultColumnName(reader.GetName(c), fromTable(c)))
        Next
        For Each row In rows
            If row.Any(Function(v) IsDBNull(v)) Then
                w.Bytes(&HD2)
                Dim bitmap((n + 7) \ 8 - 1) As Byte
                For c = 0 To n - 1
                    If IsDBNull(row(c)) Then bitmap(c \ 8) = bitmap(c \ 8) Or CByte(1 << (c Mod 8))
                Next
                w.Raw(bitmap)
            Else
                w.Bytes(&HD1)
            End If
            For c = 0 To n - 1
                If Not IsDBNull(row(c)) Then types(c).WriteValue(w, row(c))
            Next
        Next
        _out.Raw(w.ToArray())
        Return rows.Count
    End Function

    Private Shared Function LongerThan(value As Object, limit As Integer) As Boolean
        If TypeOf value Is String Then Return CStr(value).Length > limit
        If TypeOf value Is Byte() Then Return CType(value, Byte()).Length > limit
        Return False
    End Function

#Region " Transactions "

    Public ReadOnly Property InTransaction As Boolean
        Get
            Return _tranCount > 0
        End Get
    End Property

    ''' <summary>BEGIN TRAN: the write lock is taken at once, so two writers wait for each other instead of failing midway.</summary>
    Public Sub BeginTransaction(w As TdsWriter)
        _tranCount += 1
        If _tranCount > 1 Then Return
        ' BEGIN TRAN in SQL Server takes no locks until data is touched. Here the whole database's
        ' write lock is held from this point, so every other session's writes wait until this
        ' transaction ends, even if it only reads.
        Exec("BEGIN IMMEDIATE")
        _transactionId = Threading.Interlocked.Increment(_lastTransactionId)
        w.EnvChange(8, BitConverter.GetBytes(_transactionId), New Byte() {})
    End Sub

    Public Sub Commit(w As TdsWriter)
        If _tranCount = 0 Then Throw New StandInSqlException(3902, "The COMMIT TRANSACTION request has no corresponding BEGIN TRANSACTION.")
        _tranCount -= 1
        If _tranCount > 0 Then Return
        Exec("COMMIT")
        w.EnvChange(9, New Byte() {}, BitConverter.GetBytes(_transactionId))
    End Sub

    Public Sub Rollback(w As TdsWriter)
        If _tranCount = 0 Then Throw New StandInSqlException(3903, "The ROLLBACK TRANSACTION request has no corresponding BEGIN TRANSACTION.")
        _tranCount = 0
        Exec("ROLLBACK")
        w.EnvChange(10, New Byte() {}, BitConverter.GetBytes(_transactionId))
    End Sub

    Private Sub Exec(sql As String)
        Using cmd = Connection.CreateCommand()
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>A pooled connection handed out again: no transaction and no options carried over.</summary>
    Public Sub Reset(w As TdsWriter)
        If InTransaction Then Rollback(w)
        _noCount = False
    End Sub

#End Region

    ''' <summary>ERROR token with SQL Server's number for what SQLite reported, then DONE with the error flag.</summary>
    Private Sub WriteError(ex As Exception, statement As String)
        ' Failures with no mapping below reach the client as number 50000, the number SQL Server
        ' uses for user-raised messages. It is not the number SQL Server would give for the same
        ' failure.
        Dim number = 50000
        Dim text = ex.Message
        Dim sx = TryCast(ex, SqliteException)
        If TypeOf ex Is StandInSqlException Then
            number = CType(ex, StandInSqlException).Number
        ElseIf sx IsNot Nothing Then
            Select Case sx.SqliteExtendedErrorCode
                Case 1555, 2067 : number = 2627 : text = "Violation of PRIMARY KEY or UNIQUE constraint. Cannot insert duplicate key. " & text
                Case 1299 : number = 515 : text = "Cannot insert the value NULL into a column that does not allow nulls. " & text
                Case 787, 275 : number = 547 : text = "The statement conflicted with a FOREIGN KEY or CHECK constraint. " & text
                Case 5, 6, 261, 262, 517 : number = 1222 : text = "Lock request time out period exceeded. " & text
                Case Else
                    If text.Contains("no such table") Then
                        number = 208 : text = "Invalid object name. " & text
                    ElseIf text.Contains("no such column") Then
                        number = 207 : text = "Invalid column name. " & text
                    ElseIf text.Contains("syntax error") Then
                        number = 102 : text = "Incorrect syntax. " & text
                    End If
            End Select
        ElseIf TypeOf ex Is InvalidCastException OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException Then
            number = 245 : text = "Conversion failed. " & text
        Else
            Log.Write(ex.ToString())
        End If
        Log.Write("error " & number & ": " & text & " in: " & statement)
        _out.ErrorToken(number, text)
        ' SQLite ends the transaction itself on some errors; the client hears of it as SQL Server would tell it.
        If InTransaction AndAlso SQLitePCL.raw.sqlite3_get_autocommit(Connection.Handle) <> 0 Then
            _tranCount = 0
            _out.EnvChange(10, New Byte() {}, BitConverter.GetBytes(_transactionId))
        End If
        _out.Done(_doneToken, TdsWriter.DoneError, 0, 0)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Connection.Dispose()
    End Sub
End Class
