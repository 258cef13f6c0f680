' Stand-in for Microsoft SQL Server: loopback TDS over SQLite. Splits T-SQL into statements and rewrites what SQLite lacks.
Imports System.Text.RegularExpressions

Friend Enum TokenKind
    Space
    Word
    Str
    Number
    Param
    Variable
    Symbol
End Enum

''' <summary>One lexical piece of T-SQL; whitespace and comments are kept as Space so text can be rebuilt.</summary>
Friend Class Token
    Public Kind As TokenKind
    Public Text As String

    Public Sub New(kind As TokenKind, text As String)
        Me.Kind = kind
        Me.Text = text
    End Sub

    ''' <summary>An identifier without its [brackets] or "quotes".</summary>
    Public ReadOnly Property Name As String
        Get
            If Kind = TokenKind.Word AndAlso Text.Length >= 2 AndAlso (Text(0) = "["c OrElse Text(0) = """"c) Then
                Return Text.Substring(1, Text.Length - 2)
            End If
            Return Text
        End Get
    End Property

    Public Function IsWord(ParamArray words As String()) As Boolean
        If Kind <> TokenKind.Word OrElse Text.Length = 0 OrElse Text(0) = "["c OrElse Text(0) = """"c Then Return False
        For Each w In words
            If String.Equals(Text, w, StringComparison.OrdinalIgnoreCase) Then Return True
        Next
        Return False
    End Function

    Public Function IsSymbol(s As String) As Boolean
        Return Kind = TokenKind.Symbol AndAlso Text = s
    End Function

    Public Overrides Function ToString() As String
        Return Text
    End Function
End Class

''' <summary>
''' Rule-based T-SQL to SQLite translation: only the constructs the suite's SQL and schema use.
''' </summary>
Friend Module TSqlTranslator

    ''' <summary>Type names SQL Server declares; written bare (not quoted) when they come in [brackets].</summary>
    Private ReadOnly TypeNames As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "int", "bigint", "smallint", "tinyint", "bit", "decimal", "numeric", "money", "smallmoney", "float", "real",
        "nvarchar", "nchar", "ntext", "varchar", "char", "text", "datetime", "smalldatetime", "datetime2", "date",
        "varbinary", "binary", "image", "timestamp", "rowversion", "uniqueidentifier"}

    Private ReadOnly CharTypes As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "nvarchar", "nchar", "ntext", "varchar", "char", "text"}

    ''' <summary>Words that begin a new statement when T-SQL leaves out the semicolon.</summary>
    Private ReadOnly StatementWords As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "SELECT", "INSERT", "UPDATE", "DELETE", "CREATE", "DROP", "ALTER", "TRUNCATE", "DECLARE", "SET", "PRINT",
        "USE", "EXEC", "EXECUTE", "IF", "ELSE", "BEGIN", "END", "COMMIT", "ROLLBACK", "SAVE"}

    Private Const SysObjects As String =
        "(SELECT name COLLATE NOCASE AS name, rowid AS object_id, CASE type WHEN 'table' THEN 'U' WHEN 'view' THEN 'V' WHEN 'index' THEN 'IX' ELSE 'TR' END AS type FROM sqlite_master)"

    Public Function Tokenize(sql As String) As List(Of Token)
        Dim list As New List(Of Token)
        Dim i = 0
        Dim n = sql.Length
        While i < n
            Dim c = sql(i)
            Dim start = i
            Dim kind As TokenKind
            If Char.IsWhiteSpace(c) Then
                While i < n AndAlso Char.IsWhiteSpace(sql(i)) : i += 1 : End While
                kind = TokenKind.Space
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                While i < n AndAlso sql(i) <> vbLf : i += 1 : End While
                kind = TokenKind.Space
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                Dim e = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If(e < 0, n, e + 2)
                kind = TokenKind.Space
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c) Then
                i = If(c = "'"c, i + 1, i + 2)
                While i < n
                    If sql(i) = "'"c Then
                        If i + 1 < n AndAlso sql(i + 1) = "'"c Then
                            i += 2
                            Continue While
                        End If
                        i += 1
                        Exit While
                    End If
                    i += 1
                End While
                kind = TokenKind.Str
            ElseIf c = "["c Then
                ' A bracketed name ends at the first ]. SQL Server reads ]] inside brackets as one
                ' literal ], but here that name is cut short and the rest becomes separate tokens.
                Dim e = sql.IndexOf("]"c, i)
                i = If(e < 0, n, e + 1)
                kind = TokenKind.Word
            ElseIf c = """"c Then
                ' A quoted name ends at the next double quote. SQL Server reads "" inside a quoted
                ' identifier as one literal quote, which this tokenizer does not.
                Dim e = sql.IndexOf(""""c, i + 1)
                i = If(e < 0, n, e + 1)
                kind = TokenKind.Word
            ElseIf c = "@"c Then
                i += 1
                If i < n AndAlso sql(i) = "@"c Then i += 1
                While i < n AndAlso IsWordChar(sql(i)) : i += 1 : End While
                kind = If(i - start > 1 AndAlso sql(start + 1) = "@"c, TokenKind.Variable, TokenKind.Param)
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                While i < n AndAlso (Char.IsDigit(sql(i)) OrElse sql(i) = "."c) : i += 1 : End While
                kind = TokenKind.Number
            ElseIf IsWordChar(c) Then
                While i < n AndAlso IsWordChar(sql(i)) : i += 1 : End While
                kind = TokenKind.Word
            Else
                i += 1
                If i < n AndAlso "<>!=|".IndexOf(c) >= 0 AndAlso "<>=|".IndexOf(sql(i)) >= 0 Then i += 1
                kind = TokenKind.Symbol
            End If
            list.Add(New Token(kind, sql.Substring(start, i - start)))
        End While
        Return list
    End Function

    Private Function IsWordChar(c As Char) As Boolean
        Return Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "#"c OrElse c = "$"c
    End Function

    ''' <summary>
    ''' Splits a batch into statements at semicolons and at words that begin a statement (T-SQL needs no
    ''' semicolons). IF conditions, BEGIN, END and ELSE of control flow come out as statements of their own.
    ''' </summary>
    Public Function SplitStatements(tokens As List(Of Token)) As List(Of List(Of Token))
        Dim result As New List(Of List(Of Token))
        Dim current As New List(Of Token)
        Dim depth = 0
        Dim caseDepth = 0
        Dim prev As Token = Nothing
        Dim selectSeen = False
        Dim setSeen = False
        For Each t In tokens
            If t.Kind = TokenKind.Space Then
                If current.Count > 0 Then current.Add(t)
                Continue For
            End If
            If t.IsSymbol(";") AndAlso depth = 0 Then
                Flush(result, current) : prev = Nothing : selectSeen = False : setSeen = False
                Continue For
            End If
            If t.IsSymbol("(") Then depth += 1
            If t.IsSymbol(")") Then depth -= 1
            If t.IsWord("CASE") Then caseDepth += 1
            Dim inCase = caseDepth > 0 AndAlso t.IsWord("END", "ELSE")
            If inCase AndAlso t.IsWord("END") Then caseDepth -= 1
            Dim startsNew = False
            If inCase Then
                ' END and ELSE of a CASE expression
            ElseIf depth = 0 AndAlso t.Kind = TokenKind.Word AndAlso StatementWords.Contains(t.Text) AndAlso current.Count > 0 Then
                Dim first = current(0)
                Select Case t.Text.ToUpperInvariant()
                    Case "END", "ELSE"
                        startsNew = True
                    Case "SELECT"
                        Dim continues = prev IsNot Nothing AndAlso prev.IsWord("UNION", "ALL", "EXCEPT", "INTERSECT", "AS")
                        If Not selectSeen AndAlso first.IsWord("INSERT", "WITH", "CREATE") Then continues = True
                        startsNew = Not continues
                    Case "SET"
                        startsNew = Not ((first.IsWord("UPDATE") AndAlso Not setSeen) OrElse first.IsWord("ALTER") OrElse
                                         (prev IsNot Nothing AndAlso prev.IsWord("DELETE", "UPDATE")))
                    Case "UPDATE", "DELETE"
                        startsNew = Not (prev IsNot Nothing AndAlso prev.IsWord("ON"))
                    Case Else
                        ' IF of CREATE TABLE IF NOT EXISTS and DROP TABLE IF EXISTS belongs to its statement.
                        startsNew = Not (t.IsWord("IF") AndAlso prev IsNot Nothing AndAlso prev.IsWord("TABLE", "INDEX", "VIEW"))
                End Select
            ElseIf current.Count > 0 AndAlso depth = 0 AndAlso current(0).IsWord("BEGIN", "END", "ELSE") Then
                ' BEGIN/END/ELSE of a block stand alone; BEGIN TRAN [name] is one statement.
                startsNew = Not (current(0).IsWord("BEGIN") AndAlso
                                 (t.IsWord("TRAN", "TRANSACTION") OrElse current.Any(Function(x) x.IsWord("TRAN", "TRANSACTION"))))
            End If
            If startsNew Then
                Flush(result, current) : selectSeen = False : setSeen = False
            End If
            If depth = 0 AndAlso t.IsWord("SELECT") Then selectSeen = True
            If depth = 0 AndAlso t.IsWord("SET") Then setSeen = True
            current.Add(t)
            prev = t
        Next
        Flush(result, current)
        Return result
    End Function

    Private Sub Flush(result As List(Of List(Of Token)), ByRef current As List(Of Token))
        While current.Count > 0 AndAlso current(current.Count - 1).Kind = TokenKind.Space
            current.RemoveAt(current.Count - 1)
        End While
        If current.Count > 0 Then result.Add(current)
        current = New List(Of Token)
    End Sub

    ''' <summary>The first n words of a statement, upper case, separated by one space.</summary>
    Public Function Head(stmt As List(Of Token), n As Integer) As String
        Return String.Join(" ", stmt.Where(Function(t) t.Kind <> TokenKind.Space).Take(n).Select(Function(t) t.Name.ToUpperInvariant()))
    End Function

    ''' <summary>Rewrites one statement into SQLite's dialect; paramNames fixes the case of @names to the ones given.</summary>
    Public Function Translate(stmt As List(Of Token), paramNames As IEnumerable(Of String)) As String
        Dim t = stmt.Select(Function(x) New Token(x.Kind, x.Text)).ToList()
        Dim isDdl = t(0).IsWord("CREATE", "ALTER")
        RemoveDboPrefix(t)
        RemoveTableHints(t)
        If isDdl Then TranslateDdl(t)
        If t(0).IsWord("INSERT") AndAlso Not t(NextSig(t, 0)).IsWord("INTO") Then t.Insert(1, New Token(TokenKind.Word, " INTO"))
        Dim i = 0
        While i < t.Count
            Dim tok = t(i)
            Dim nx = NextSig(t, i)
            Dim nextTok = If(nx < t.Count, t(nx), Nothing)
            Select Case tok.Kind
                Case TokenKind.Str
                    If tok.Text(0) <> "'"c Then tok.Text = tok.Text.Substring(1)
                Case TokenKind.Param
                    Dim given = paramNames.FirstOrDefault(Function(p) String.Equals(p, tok.Text, StringComparison.OrdinalIgnoreCase))
                    If given IsNot Nothing Then tok.Text = given
                Case TokenKind.Variable
                    If String.Equals(tok.Text, "@@IDENTITY", StringComparison.OrdinalIgnoreCase) Then
                        tok.Kind = TokenKind.Word
                        tok.Text = "last_insert_rowid()"
                    End If
                Case TokenKind.Symbol
                    ' + becomes concatenation only when a string literal stands next to it. SQL
                    ' Server chooses by operand type, so adding two character columns or variables
                    ' keeps + here, and SQLite evaluates that as numeric addition.
                    If tok.Text = "+" AndAlso (IsStringOperand(t, PrevSig(t, i)) OrElse IsStringOperand(t, nx)) Then tok.Text = "||"
                Case TokenKind.Word
                    If tok.Text(0) = "["c Then
                        tok.Text = If(TypeNames.Contains(tok.Name), tok.Name, """" & tok.Name.Replace("""", """""") & """")
                    End If
                    If nextTok IsNot Nothing AndAlso nextTok.IsSymbol("(") Then
                        TranslateFunction(t, i, nx)
                    ElseIf tok.IsWord("TOP") Then
                        TranslateTop(t, i)
                        Continue While
                    ElseIf tok.IsWord("sys") AndAlso nextTok IsNot Nothing AndAlso nextTok.IsSymbol(".") Then
                        Dim nn = NextSig(t, nx)
                        If nn < t.Count AndAlso t(nn).IsWord("objects", "tables") Then
                            t.RemoveRange(i + 1, nn - i)
                            tok.Text = SysObjects
                        End If
                    End If
            End Select
            i += 1
        End While
        Return String.Concat(t.Select(Function(x) x.Text))
    End Function

    ''' <summary>ISNULL, GETDATE, SCOPE_IDENTITY, CONVERT, CAST, DATEDIFF, type(MAX) at a word followed by "(" at open.</summary>
    Private Sub TranslateFunction(t As List(Of Token), i As Integer, open As Integer)
        Dim tok = t(i)
        Dim close = MatchParen(t, open)
        If tok.IsWord("ISNULL") Then
            ' SQL Server's ISNULL converts its result to the type of the first argument,
            ' truncating if needed. IFNULL does no such conversion, so a longer replacement value
            ' comes back whole.
            tok.Text = "IFNULL"
        ElseIf tok.IsWord("GETDATE") AndAlso close = NextSig(t, open) Then
            t.RemoveRange(i + 1, close - i)
            tok.Text = "strftime('%Y-%m-%d %H:%M:%f','now','localtime')"
        ElseIf tok.IsWord("SCOPE_IDENTITY") Then
            tok.Text = "last_insert_rowid"
        ElseIf tok.IsWord("DATEDIFF") Then
            ' The date part is a bare word in T-SQL; the registered DATEDIFF takes it as text.
            Dim unit = NextSig(t, open)
            If unit < t.Count AndAlso t(unit).Kind = TokenKind.Word Then t(unit) = New Token(TokenKind.Str, "'" & t(unit).Text & "'")
        ElseIf tok.IsWord("nvarchar", "varchar", "varbinary") Then
            Dim arg = NextSig(t, open)
            If arg < close AndAlso t(arg).IsWord("MAX") Then t(arg) = New Token(TokenKind.Number, "-1")
        ElseIf tok.IsWord("CAST") Then
            ' CAST(x AS DATETIME) would take SQLite's NUMERIC affinity and cut the date to its year.
            Dim asIndex = LastIndexOfWord(t, open, close, "AS")
            If asIndex >= 0 Then
                Dim ty = NextSig(t, asIndex)
                If t(ty).IsWord("datetime", "date", "smalldatetime", "datetime2") Then t(ty) = New Token(TokenKind.Word, "TEXT")
            End If
        ElseIf tok.IsWord("CONVERT") Then
            ' CONVERT(type, expr) becomes CAST(expr AS type); with a style, the registered CONVERT('type', expr, style).
            Dim comma1 = IndexOfSymbolAtDepth(t, open, close, ",")
            If comma1 < 0 Then Return
            Dim typeText = String.Concat(t.Skip(open + 1).Take(comma1 - open - 1).Select(Function(x) x.Text)).Trim()
            Dim comma2 = IndexOfSymbolAtDepth(t, comma1, close, ",")
            If comma2 < 0 Then
                Dim expr = t.Skip(comma1 + 1).Take(close - comma1 - 1).ToList()
                Dim rebuilt As New List(Of Token) From {New Token(TokenKind.Word, "CAST"), New Token(TokenKind.Symbol, "(")}
                rebuilt.AddRange(expr)
                rebuilt.AddRange(Tokenize(" AS " & typeText & ")"))
                t.RemoveRange(i, close - i + 1)
                t.InsertRange(i, rebuilt)
                ' The new CAST is visited next and gets its own rule.
                t.Insert(i, New Token(TokenKind.Space, ""))
            Else
                t.RemoveRange(open + 1, comma1 - open - 1)
                t.Insert(open + 1, New Token(TokenKind.Str, "'" & typeText.Replace("'", "''") & "'"))
            End If
        End If
    End Sub

    ''' <summary>SELECT TOP n / TOP (n): the count moves to a LIMIT at the end of that SELECT.</summary>
    Private Sub TranslateTop(t As List(Of Token), i As Integer)
        Dim countIndex = NextSig(t, i)
        Dim countText As String
        Dim lastIndex As Integer
        ' Only the count after TOP is moved. TOP n PERCENT leaves the word PERCENT in the
        ' statement and takes n rows, not n percent, and WITH TIES is not handled.
        If t(countIndex).IsSymbol("(") Then
            lastIndex = MatchParen(t, countIndex)
            countText = String.Concat(t.Skip(countIndex).Take(lastIndex - countIndex + 1).Select(Function(x) x.Text))
        Else
            lastIndex = countIndex
            countText = t(countIndex).Text
        End If
        t.RemoveRange(i, lastIndex - i + 1)
        Dim depth = 0
        Dim j = i
        While j < t.Count
            If t(j).IsSymbol("(") Then depth += 1
            If t(j).IsSymbol(")") Then
                If depth = 0 Then Exit While
                depth -= 1
            End If
            j += 1
        End While
        ' The LIMIT goes before the first unmatched ")" or at the end of the statement. It is not
        ' placed after ORDER BY specifically, and SQLite accepts LIMIT on UPDATE or DELETE only in
        ' builds that enable it, where SQL Server accepts TOP there.
        t.Insert(j, New Token(TokenKind.Word, " LIMIT " & countText & " "))
    End Sub

    ''' <summary>CREATE TABLE / INDEX and ALTER TABLE: drops storage options and gives text columns SQL Server's comparison.</summary>
    Private Sub TranslateDdl(t As List(Of Token))
        Dim i = 0
        While i < t.Count
            Dim tok = t(i)
            Dim nx = NextSig(t, i)
            If tok.IsWord("CLUSTERED", "NONCLUSTERED") Then
                t.RemoveAt(i)
                Continue While
            ElseIf tok.IsWord("ON", "TEXTIMAGE_ON") AndAlso nx < t.Count AndAlso String.Equals(t(nx).Name, "PRIMARY", StringComparison.OrdinalIgnoreCase) Then
                t.RemoveRange(i, nx - i + 1)
                Continue While
            ElseIf tok.Kind = TokenKind.Word AndAlso (String.Equals(tok.Name, "timestamp", StringComparison.OrdinalIgnoreCase) OrElse
                    String.Equals(tok.Name, "rowversion", StringComparison.OrdinalIgnoreCase)) AndAlso IsColumnType(t, i) Then
                ' SQL Server fills a rowversion itself; here a default does on insert and a trigger on update.
                t.Insert(i + 1, New Token(TokenKind.Word, " DEFAULT (standin_rowversion())"))
            ElseIf tok.IsWord("COLLATE") AndAlso nx < t.Count Then
                t(nx) = New Token(TokenKind.Word, "TSQL")
            ElseIf tok.Kind = TokenKind.Word AndAlso CharTypes.Contains(tok.Name) AndAlso IsColumnType(t, i) Then
                ' Text compares as on SQL Server: case-insensitive, trailing spaces ignored.
                Dim after = If(nx < t.Count AndAlso t(nx).IsSymbol("("), MatchParen(t, nx), i)
                Dim following = NextSig(t, after)
                If Not (following < t.Count AndAlso t(following).IsWord("COLLATE")) Then
                    t.Insert(after + 1, New Token(TokenKind.Word, " COLLATE TSQL"))
                End If
            End If
            i += 1
        End While
    End Sub

    ''' <summary>True where a type word stands as a column's type (after the column name in a definition list).</summary>
    Private Function IsColumnType(t As List(Of Token), i As Integer) As Boolean
        Dim p = PrevSig(t, i)
        If p < 0 OrElse t(p).Kind <> TokenKind.Word Then Return False
        Dim pp = PrevSig(t, p)
        Return pp >= 0 AndAlso (t(pp).IsSymbol("(") OrElse t(pp).IsSymbol(",") OrElse t(pp).IsWord("ADD", "COLUMN"))
    End Function

    Private Sub RemoveDboPrefix(t As List(Of Token))
        For i = t.Count - 1 To 0 Step -1
            ' Only the dbo schema prefix is dropped. Any other schema name stays and reaches
            ' SQLite as a database qualifier.
            If String.Equals(t(i).Name, "dbo", StringComparison.OrdinalIgnoreCase) AndAlso t(i).Kind = TokenKind.Word Then
                Dim nx = NextSig(t, i)
                If nx < t.Count AndAlso t(nx).IsSymbol(".") Then t.RemoveRange(i, nx - i + 1)
            End If
        Next
    End Sub

    ''' <summary>Table hints and index options, WITH (NOLOCK) or WITH (PAD_INDEX = OFF, ...), mean nothing to SQLite.</summary>
    Private Sub RemoveTableHints(t As List(Of Token))
        Dim i = 0
        While i < t.Count
            Dim nx = NextSig(t, i)
            If nx < t.Count AndAlso ((t(i).IsWord("WITH") AndAlso t(nx).IsSymbol("(")) OrElse (t(i).IsSymbol("(") AndAlso t(nx).IsWord("NOLOCK"))) Then
                Dim open = If(t(i).IsSymbol("("), i, nx)
                t.RemoveRange(i, MatchParen(t, open) - i + 1)
            Else
                i += 1
            End If
        End While
    End Sub

    Private Function IsStringOperand(t As List(Of Token), i As Integer) As Boolean
        Return i >= 0 AndAlso i < t.Count AndAlso t(i).Kind = TokenKind.Str
    End Function

    Friend Function NextSig(t As List(Of Token), i As Integer) As Integer
        Dim j = i + 1
        While j < t.Count AndAlso t(j).Kind = TokenKind.Space : j += 1 : End While
        Return j
    End Function

    Friend Function PrevSig(t As List(Of Token), i As Integer) As Integer
        Dim j = i - 1
        While j >= 0 AndAlso t(j).Kind = TokenKind.Space : j -= 1 : End While
        Return j
    End Function

    Friend Function MatchParen(t As List(Of Token), open As Integer) As Integer
        Dim depth = 0
        For j = open To t.Count - 1
            If t(j).IsSymbol("(") Then depth += 1
            If t(j).IsSymbol(")") Then
                depth -= 1
                If depth = 0 Then Return j
            End If
        Next
        Return t.Count - 1
    End Function

    Private Function IndexOfSymbolAtDepth(t As List(Of Token), from As Integer, upTo As Integer, symbol As String) As Integer
        Dim depth = 0
        For j = from + 1 To upTo - 1
            If t(j).IsSymbol("(") Then depth += 1
            If t(j).IsSymbol(")") Then depth -= 1
            If depth = 0 AndAlso t(j).IsSymbol(symbol) Then Return j
        Next
        Return -1
    End Function

    Private Function LastIndexOfWord(t As List(Of Token), from As Integer, upTo As Integer, word As String) As Integer
        Dim depth = 0
        Dim found = -1
        For j = from + 1 To upTo - 1
            If t(j).IsSymbol("(") Then depth += 1
            If t(j).IsSymbol(")") Then depth -= 1
            If depth = 0 AndAlso t(j).IsWord(word) Then found = j
        Next
        Return found
    End Function

    ''' <summary>The table named by CREATE TABLE, or Nothing.</summary>
    Public Function CreatedTable(stmt As List(Of Token)) As String
        Dim sig = stmt.Where(Function(x) x.Kind <> TokenKind.Space).ToList()
        If sig.Count < 3 OrElse Not sig(0).IsWord("CREATE") OrElse Not sig(1).IsWord("TABLE") Then Return Nothing
        Dim k = 2
        If sig(k).IsWord("IF") Then k += 3
        If k + 2 < sig.Count AndAlso sig(k + 1).IsSymbol(".") Then k += 2
        Return sig(k).Name
    End Function

    Private ReadOnly PlainName As New Regex("^[\p{L}_][\p{L}\p{N}_]*$")

    ''' <summary>SQL Server leaves an expression column without alias unnamed; SQLite names it by its text.</summary>
    Public Function ResultColumnName(name As String, fromTable As Boolean) As String
        If fromTable OrElse PlainName.IsMatch(name) Then Return name
        Return ""
    End Function

End Module
