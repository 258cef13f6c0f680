' Stand-in for Microsoft SQL Server: loopback TDS over SQLite. TDS packets, and the tokens of the server's replies.
Imports System.Net.Sockets

''' <summary>Builds the tokens of one reply message (little-endian, as TDS wants).</summary>
Friend Class TdsWriter
    ''' <summary>
    ''' TdsWriter assembles the tokens of one reply, TdsReader takes a client message apart, and
    ''' TdsPacketStream splits and joins messages as packets on the socket. A session reads one
    ''' message, fills one fresh writer and sends it back as one reply.
    ''' </summary>
    Public Const DoneMore As UShort = &H1
    Public Const DoneError As UShort = &H2
    Public Const DoneCount As UShort = &H10
    Public Const DoneAttention As UShort = &H20

    Private ReadOnly _buffer As New MemoryStream
    Private _lastDoneStatus As Long = -1

    Public Sub Bytes(ParamArray data As Byte())
        _buffer.Write(data, 0, data.Length)
    End Sub

    Public Sub Raw(data As Byte())
        _buffer.Write(data, 0, data.Length)
    End Sub

    Public Sub U16(v As Integer)
        Bytes(CByte(v And &HFF), CByte((v >> 8) And &HFF))
    End Sub

    Public Sub I32(v As Integer)
        Raw(BitConverter.GetBytes(v))
    End Sub

    Public Sub I64(v As Long)
        Raw(BitConverter.GetBytes(v))
    End Sub

    ''' <summary>B_VARCHAR: a length byte in characters, then UCS-2.</summary>
    Public Sub BVarChar(s As String)
        Bytes(CByte(s.Length))
        Raw(Encoding.Unicode.GetBytes(s))
    End Sub

    Public Sub UsVarChar(s As String)
        U16(s.Length)
        Raw(Encoding.Unicode.GetBytes(s))
    End Sub

    Public Sub EnvChange(type As Byte, newValue As Byte(), oldValue As Byte())
        Bytes(&HE3)
        U16(3 + newValue.Length + oldValue.Length)
        Bytes(type, CByte(newValue.Length))
        Raw(newValue)
        Bytes(CByte(oldValue.Length))
        Raw(oldValue)
    End Sub

    ''' <summary>ENVCHANGE with text values (B_VARCHAR).</summary>
    Public Sub EnvChange(type As Byte, newValue As String, oldValue As String)
        Bytes(&HE3)
        U16(3 + 2 * (newValue.Length + oldValue.Length))
        Bytes(type)
        BVarChar(newValue)
        BVarChar(oldValue)
    End Sub

    ''' <summary>DONE (&amp;HFD), DONEPROC (&amp;HFE) or DONEINPROC (&amp;HFF); the DONE before it gets DONE_MORE.</summary>
    Public Sub Done(token As Byte, status As UShort, curCmd As Integer, count As Long)
        If _lastDoneStatus >= 0 Then
            Dim keep = _buffer.Position
            _buffer.Position = _lastDoneStatus
            Dim low = _buffer.ReadByte()
            _buffer.Position = _lastDoneStatus
            _buffer.WriteByte(CByte(low Or DoneMore))
            _buffer.Position = keep
        End If
        Bytes(token)
        _lastDoneStatus = _buffer.Position
        U16(status)
        U16(curCmd)
        I64(count)
    End Sub

    Public ReadOnly Property HasDone As Boolean
        Get
            Return _lastDoneStatus >= 0
        End Get
    End Property

    ''' <summary>ERROR token, severity 16: SqlClient throws it as SqlException with this number.</summary>
    Public Sub ErrorToken(number As Integer, text As String)
        Const server As String = "SqlServerStandIn"
        Bytes(&HAA)
        U16(4 + 1 + 1 + 2 + 2 * text.Length + 1 + 2 * server.Length + 1 + 4)
        I32(number)
        Bytes(1, 16)
        UsVarChar(text)
        BVarChar(server)
        BVarChar("")
        I32(1)
    End Sub

    Public Function ToArray() As Byte()
        Return _buffer.ToArray()
    End Function
End Class

''' <summary>Reads the fields of one client message.</summary>
Friend Class TdsReader
    Private ReadOnly _data As Byte()
    Public Position As Integer

    Public Sub New(data As Byte())
        _data = data
    End Sub

    Public ReadOnly Property AtEnd As Boolean
        Get
            Return Position >= _data.Length
        End Get
    End Property

    Public Function Peek() As Byte
        Return _data(Position)
    End Function

    Public Function ReadByte() As Byte
        Position += 1
        Return _data(Position - 1)
    End Function

    Public Function ReadBytes(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Array.Copy(_data, Position, b, 0, n)
        Position += n
        Return b
    End Function

    Public Function ReadUShort() As Integer
        Position += 2
        Return BitConverter.ToUInt16(_data, Position - 2)
    End Function

    Public Function ReadInt() As Integer
        Position += 4
        Return BitConverter.ToInt32(_data, Position - 4)
    End Function

    Public Function ReadLong() As Long
        Position += 8
        Return BitConverter.ToInt64(_data, Position - 8)
    End Function

    Public Function ReadChars(count As Integer) As String
        Position += 2 * count
        Return Encoding.Unicode.GetString(_data, Position - 2 * count, 2 * count)
    End Function

    Public Function ReadBVarChar() As String
        Return ReadChars(ReadByte())
    End Function

    ''' <summary>UCS-2 text from here to the end of the message (a SQL batch).</summary>
    Public Function ReadRest() As String
        Return ReadChars((_data.Length - Position) \ 2)
    End Function

    ''' <summary>ALL_HEADERS in front of batches, RPCs and transaction requests (transaction descriptor, ...).</summary>
    Public Sub SkipAllHeaders()
        Dim total = BitConverter.ToInt32(_data, Position)
        Position += total
    End Sub

    ''' <summary>A value in PLP chunks (the MAX types); Nothing for NULL.</summary>
    Public Function ReadPlp() As Byte()
        Dim total = ReadLong()
        If total = -1 Then Return Nothing
        Dim ms As New MemoryStream
        Do
            Dim chunk = ReadInt()
            If chunk = 0 Then Exit Do
            ms.Write(_data, Position, chunk)
            Position += chunk
        Loop
        Return ms.ToArray()
    End Function
End Class

''' <summary>Packets on the wire: an 8-byte header, messages split to the negotiated packet size.</summary>
Friend Class TdsPacketStream
    Public Const Prelogin As Byte = &H12
    Public Const Login7 As Byte = &H10
    Public Const SqlBatch As Byte = &H1
    Public Const Rpc As Byte = &H3
    Public Const Attention As Byte = &H6
    Public Const TransactionManager As Byte = &HE
    Public Const TabularResult As Byte = &H4
    Public Const ResetConnection As Byte = &H8

    Private ReadOnly _stream As Stream
    Public PacketSize As Integer = 4096

    Public Sub New(stream As Stream)
        _stream = stream
    End Sub

    ''' <summary>Reads one whole message; Nothing when the client has closed the connection.</summary>
    Public Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim payload As New MemoryStream
        Dim header(7) As Byte
        Dim first = True
        Do
            If Not ReadFully(header, 8) Then Return Nothing
            If first Then
                type = header(0)
                status = header(1)
                first = False
            End If
            Dim length = (CInt(header(2)) << 8) Or header(3)
            Dim body(length - 9) As Byte
            If Not ReadFully(body, length - 8) Then Return Nothing
            payload.Write(body, 0, body.Length)
            If (header(1) And 1) <> 0 Then Exit Do
        Loop
        Return payload.ToArray()
    End Function

    Private Function ReadFully(buffer As Byte(), count As Integer) As Boolean
        Dim got = 0
        While got < count
            Dim n = _stream.Read(buffer, got, count - got)
            If n <= 0 Then Return False
            got += n
        End While
        Return True
    End Function

    Public Sub WriteMessage(type As Byte, payload As Byte())
        Dim chunk = PacketSize - 8
        Dim offset = 0
        Dim packetId As Byte = 1
        Do
            Dim n = Math.Min(chunk, payload.Length - offset)
            Dim last = offset + n >= payload.Length
            Dim packet(n + 7) As Byte
            packet(0) = type
            packet(1) = If(last, CByte(1), CByte(0))
            packet(2) = CByte((n + 8) >> 8)
            packet(3) = CByte((n + 8) And &HFF)
            ' Every packet of every connection carries SPID 51 in its header, where SQL Server
            ' puts the session's own id.
            packet(5) = 51
            packet(6) = packetId
            Array.Copy(payload, offset, packet, 8, n)
            _stream.Write(packet, 0, packet.Length)
            offset += n
            packetId = CByte((packetId + 1) And &HFF)
            If last Then Exit Do
        Loop
        _stream.Flush()
    End Sub
End Class
