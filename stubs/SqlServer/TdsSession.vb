' Stand-in for Microsoft SQL Server: loopback TDS over SQLite. One client connection: prelogin, login and the requests.
Imports System.Globalization
Imports System.Net.Sockets
Imports System.Numerics

''' <summary>Serves one TCP connection of System.Data.SqlClient, request by request, until the client closes it.</summary>
Friend Class TdsSession
    ''' <summary>
    ''' Run reads one message at a time through TdsPacketStream and dispatches it by type. The
    ''' handlers write all their tokens into one TdsWriter, which goes out as a single reply. The
    ''' SqlSession made at login carries statements and transactions to the SQLite database until
    ''' the connection closes.
    ''' </summary>
    Private Const ProcExecuteSql As Integer = 10

    Private ReadOnly _client As TcpClient
    Private ReadOnly _packets As TdsPacketStream
    Private ReadOnly _database As StandInDatabase
    Private _sql As SqlSession

    Public Sub New(client As TcpClient, database As StandInDatabase)
        _client = client
        _database = database
        _packets = New TdsPacketStream(client.GetStream())
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte
                Dim status As Byte
                Dim message = _packets.ReadMessage(type, status)
                If message Is Nothing Then Exit Do
                Dim w As New TdsWriter
                If (status And TdsPacketStream.ResetConnection) <> 0 AndAlso _sql IsNot Nothing Then
                    _sql.Reset(w)
                    w.EnvChange(18, New Byte() {}, New Byte() {})
                End If
                Dim newPacketSize = 0
                Select Case type
                    Case TdsPacketStream.Prelogin : PreloginReply(w)
                    Case TdsPacketStream.Login7 : newPacketSize = Login(New TdsReader(message), w)
                    Case TdsPacketStream.SqlBatch : Batch(New TdsReader(message), w)
                    Case TdsPacketStream.Rpc : RpcCalls(New TdsReader(message), w)
                    Case TdsPacketStream.TransactionManager : TransactionRequest(New TdsReader(message), w)
                    Case TdsPacketStream.Attention : w.Done(&HFD, TdsWriter.DoneAttention, 0, 0)
                    Case Else
                        ' Message types without a case, bulk load among them, get error 4002 here,
                        ' though SQL Server serves them.
                        w.ErrorToken(4002, "The incoming tabular data stream (TDS) message type " & type & " is not supported by the stand-in.")
                        w.Done(&HFD, TdsWriter.DoneError, 0, 0)
                End Select
                _packets.WriteMessage(TdsPacketStream.TabularResult, w.ToArray())
                If newPacketSize > 0 Then _packets.PacketSize = newPacketSize
            Loop
        Catch ex As IOException
        Catch ex As SocketException
        Catch ex As ObjectDisposedException
        Catch ex As Exception
            Log.Write("connection ended by " & ex.ToString())
        Finally
            If _sql IsNot Nothing Then _sql.Dispose()
            _client.Close()
        End Try
    End Sub

    ''' <summary>Ends the connection from outside; Run then returns and closes its database connection.</summary>
    Public Sub Close()
        _client.Close()
    End Sub

    ''' <summary>PRELOGIN reply: version 11.0, encryption NOT_SUP (no TLS), no MARS.</summary>
    Private Sub PreloginReply(w As TdsWriter)
        Dim options = {New Byte() {0, &HB, 0, &H8, &H34, 0, 0}, New Byte() {1, 2}, New Byte() {2, 0}, New Byte() {4, 0}}
        Dim offset = options.Length * 5 + 1
        For Each o In options
            w.Bytes(o(0), CByte(offset >> 8), CByte(offset And &HFF), 0, CByte(o.Length - 1))
            offset += o.Length - 1
        Next
        w.Bytes(&HFF)
        For Each o In options
            w.Raw(o.Skip(1).ToArray())
        Next
    End Sub

    ''' <summary>LOGIN7: any user is let in to the one database. Returns the packet size the client asked for.</summary>
    Private Function Login(r As TdsReader, w As TdsWriter) As Integer
        r.Position = 8
        Dim packetSize = r.ReadInt()
        r.Position = 68
        Dim dbOffset = r.ReadUShort()
        Dim dbLength = r.ReadUShort()
        r.Position = dbOffset
        ' Any database name is echoed back as the current database, while SQL Server refuses a
        ' login to a database that does not exist.
        Dim database = If(dbLength > 0, r.ReadChars(dbLength), "master")
        _sql = New SqlSession(_database)
        If packetSize < 512 OrElse packetSize > 32767 Then packetSize = 4096

        w.EnvChange(1, database, "master")
        w.EnvChange(7, SqlType.Collation, New Byte() {})
        Const program As String = "Microsoft SQL Server"
        w.Bytes(&HAD)
        w.U16(1 + 4 + 1 + 2 * program.Length + 4)
        w.Bytes(1, &H74, 0, 0, 4)
        w.BVarChar(program)
        w.Bytes(11, 0, &H8, &H34)
        w.EnvChange(4, packetSize.ToString(CultureInfo.InvariantCulture), "4096")
        w.Done(&HFD, 0, 0, 0)
        Return packetSize
    End Function

    Private Sub Batch(r As TdsReader, w As TdsWriter)
        r.SkipAllHeaders()
        _sql.Run(r.ReadRest(), Nothing, w, False, False)
        If Not w.HasDone Then w.Done(&HFD, 0, 0, 0)
    End Sub

    ''' <summary>RPC requests (one or more, separated by &amp;HFF): sp_executesql with its typed parameters.</summary>
    Private Sub RpcCalls(r As TdsReader, w As TdsWriter)
        r.SkipAllHeaders()
        While Not r.AtEnd
            Dim nameLength = r.ReadUShort()
            Dim procId = 0
            Dim procName As String
            If nameLength = &HFFFF Then
                procId = r.ReadUShort()
                procName = "#" & procId
            Else
                procName = r.ReadChars(nameLength)
            End If
            r.ReadUShort()
            Dim values As New List(Of KeyValuePair(Of String, Object))
            While Not r.AtEnd AndAlso r.Peek() <> &HFF
                values.Add(ReadParameter(r))
            End While
            If Not r.AtEnd Then r.ReadByte()

            Dim ok As Boolean
            If procId = ProcExecuteSql OrElse String.Equals(procName, "sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                ' @stmt, @params (the declarations), then the parameters by name.
                Dim params As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                For Each p In values.Skip(2)
                    params(p.Key) = p.Value
                Next
                ok = _sql.Run(CStr(values(0).Value), params, w, True, False)
            Else
                ' Only sp_executesql runs; every other procedure, even one built into SQL Server,
                ' ends in error 2812 here.
                w.ErrorToken(2812, "Could not find stored procedure '" & procName & "'.")
                ok = False
            End If
            w.Bytes(&H79)
            w.I32(If(ok, 0, -6))
            w.Done(&HFE, If(ok, 0US, TdsWriter.DoneError), 0, 0)
        End While
    End Sub

    ''' <summary>
    ''' One RPC parameter: name, status, TYPE_INFO and value, turned into what SQLite binds
    ''' (Long, Double, String, Byte(), DBNull). Dates become their stored text form.
    ''' </summary>
    Private Shared Function ReadParameter(r As TdsReader) As KeyValuePair(Of String, Object)
        Dim name = r.ReadBVarChar()
        r.ReadByte()
        Dim type = r.ReadByte()
        Dim value As Object = DBNull.Value
        Select Case type
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24
                r.ReadByte()
                Dim length = r.ReadByte()
                If length > 0 Then
                    Dim b = r.ReadBytes(length)
                    Select Case type
                        Case &H26
                            value = If(length = 1, CLng(b(0)), If(length = 2, CLng(BitConverter.ToInt16(b, 0)),
                                    If(length = 4, CLng(BitConverter.ToInt32(b, 0)), BitConverter.ToInt64(b, 0))))
                        Case &H68 : value = If(b(0) <> 0, 1L, 0L)
                        Case &H6D : value = If(length = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
                        Case &H6E
                            Dim units = If(length = 4, CLng(BitConverter.ToInt32(b, 0)),
                                           (CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4))
                            value = BindDecimal(units / 10000D)
                        Case &H6F
                            Dim d = If(length = 4,
                                New Date(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2)),
                                New Date(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, 4) / 0.3)))
                            value = SqlType.DateText(d, False)
                        Case &H24 : value = New Guid(b).ToString().ToUpperInvariant()
                    End Select
                End If
            Case &H6A, &H6C
                r.ReadByte()
                r.ReadByte()
                Dim scale = r.ReadByte()
                Dim length = r.ReadByte()
                If length > 0 Then
                    Dim positive = r.ReadByte() = 1
                    Dim magnitude = r.ReadBytes(length - 1)
                    Dim unscaled = New BigInteger(magnitude.Concat(New Byte() {0}).ToArray())
                    Dim d = CDec(unscaled) / CDec(BigInteger.Pow(10, scale))
                    value = BindDecimal(If(positive, d, -d))
                End If
            Case &H28
                If r.ReadByte() > 0 Then value = SqlType.DateText(Date.MinValue.AddDays(ReadDays(r)), True)
            Case &H2A
                Dim scale = r.ReadByte()
                Dim length = r.ReadByte()
                If length > 0 Then
                    Dim time = ReadTime(r, length - 3, scale)
                    value = SqlType.DateText(Date.MinValue.AddDays(ReadDays(r)).Add(time), False)
                End If
            Case &H29
                Dim scale = r.ReadByte()
                Dim length = r.ReadByte()
                If length > 0 Then value = ReadTime(r, length, scale).ToString("hh\:mm\:ss\.fffffff", CultureInfo.InvariantCulture)
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD
                Dim maxLength = r.ReadUShort()
                Dim encoding As Encoding = Nothing
                If type = &HE7 OrElse type = &HEF Then
                    r.ReadBytes(5)
                    encoding = Encoding.Unicode
                ElseIf type = &HA7 OrElse type = &HAF Then
                    encoding = CollationEncoding(r.ReadBytes(5))
                End If
                Dim data As Byte()
                If maxLength = &HFFFF Then
                    data = r.ReadPlp()
                Else
                    Dim length = r.ReadUShort()
                    data = If(length = &HFFFF, Nothing, r.ReadBytes(length))
                End If
                If data IsNot Nothing Then value = If(encoding Is Nothing, CObj(data), encoding.GetString(data))
            Case &H63, &H23, &H22
                r.ReadInt()
                Dim encoding As Encoding = Nothing
                If type = &H63 Then r.ReadBytes(5) : encoding = Encoding.Unicode
                If type = &H23 Then encoding = CollationEncoding(r.ReadBytes(5))
                Dim length = r.ReadInt()
                If length >= 0 Then
                    Dim data = r.ReadBytes(length)
                    value = If(encoding Is Nothing, CObj(data), encoding.GetString(data))
                End If
            Case Else
                ' Types with no case here, such as datetimeoffset or table-valued parameters,
                ' throw out of Run, which logs them and drops the connection without a reply; SQL
                ' Server accepts them.
                Throw New InvalidDataException("RPC parameter type &H" & type.ToString("X2") & " is not supported by the stand-in.")
        End Select
        Return New KeyValuePair(Of String, Object)(name, value)
    End Function

    ''' <summary>Whole amounts bind as integers; others as REAL, which is what SQLite keeps for a decimal column anyway.</summary>
    Private Shared Function BindDecimal(d As Decimal) As Object
        If d = Decimal.Truncate(d) AndAlso d >= Long.MinValue AndAlso d <= Long.MaxValue Then Return CLng(d)
        Return CDbl(d)
    End Function

    Private Shared Function ReadDays(r As TdsReader) As Integer
        Dim b = r.ReadBytes(3)
        Return b(0) Or (CInt(b(1)) << 8) Or (CInt(b(2)) << 16)
    End Function

    Private Shared Function ReadTime(r As TdsReader, length As Integer, scale As Integer) As TimeSpan
        Dim b = r.ReadBytes(length)
        Dim units = 0L
        For k = length - 1 To 0 Step -1
            units = (units << 8) Or b(k)
        Next
        Return TimeSpan.FromTicks(units * CLng(Math.Pow(10, 7 - scale)))
    End Function

    Private Shared Function CollationEncoding(collation As Byte()) As Encoding
        Dim lcid = collation(0) Or (CInt(collation(1)) << 8) Or ((CInt(collation(2)) And &HF) << 16)
        Try
            Return Encoding.GetEncoding(New CultureInfo(lcid).TextInfo.ANSICodePage)
        Catch ex As Exception
            Return SqlType.DefaultEncoding
        End Try
    End Function

    ''' <summary>Transaction manager requests of SqlTransaction: begin, commit, rollback.</summary>
    Private Sub TransactionRequest(r As TdsReader, w As TdsWriter)
        r.SkipAllHeaders()
        Dim request = r.ReadUShort()
        Try
            Select Case request
                Case 5
                    ' The isolation level and transaction name sent with the request are read past
                    ' and not applied, unlike in SQL Server.
                    r.ReadByte()
                    r.ReadBVarChar()
                    _sql.BeginTransaction(w)
                Case 7, 8
                    r.ReadBVarChar()
                    Dim beginAnother = (r.ReadByte() And 1) <> 0
                    If request = 7 Then _sql.Commit(w) Else _sql.Rollback(w)
                    If beginAnother Then _sql.BeginTransaction(w)
                Case Else
                    ' Requests SQL Server serves, such as save points, answer error 4002 here.
                    Throw New StandInSqlException(4002, "Transaction manager request " & request & " is not supported by the stand-in.")
            End Select
            w.Done(&HFD, 0, 0, 0)
        Catch ex As Exception
            Dim number = If(TypeOf ex Is StandInSqlException, CType(ex, StandInSqlException).Number, 50000)
            w.ErrorToken(number, ex.Message)
            w.Done(&HFD, TdsWriter.DoneError, 0, 0)
        End Try
    End Sub
End Class
