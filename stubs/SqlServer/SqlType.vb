' Stand-in for Microsoft SQL Server: loopback TDS over SQLite. SQL Server types: from declared or stored values to TDS and back.
Imports System.Globalization
Imports System.Numerics

Friend Enum SqlKind
    Int
    BigInt
    SmallInt
    TinyInt
    Bit
    Float
    Real
    [Decimal]
    Money
    SmallMoney
    NVarChar
    VarChar
    DateTime
    [Date]
    VarBinary
    Guid
End Enum

''' <summary>A column's SQL Server type and how its values are written in TDS.</summary>
Friend Class SqlType
    Public Kind As SqlKind
    Public Precision As Byte = 18
    Public Scale As Byte
    ''' <summary>Characters (text) or bytes (binary); -1 is MAX.</summary>
    Public Length As Integer = -1

    ''' <summary>The collation of every text column and parameter: Japanese_CI_AS, code page 932.</summary>
    Public Shared ReadOnly Collation As Byte() = {&H11, &H4, &HD0, &H0, &H0}
    Public Shared ReadOnly DefaultEncoding As Encoding = Encoding.GetEncoding(932)

    Private Shared ReadOnly Day0 As New System.DateTime(1900, 1, 1)
    Private Shared ReadOnly StoredDate As New Text.RegularExpressions.Regex("^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d\.\d{3}$")

    Public Sub New(kind As SqlKind)
        Me.Kind = kind
    End Sub

    ''' <summary>The type of a column as SQLite keeps its declaration ("nvarchar(50)", "decimal(15, 2)"), or Nothing.</summary>
    Public Shared Function FromDeclared(declared As String) As SqlType
        If String.IsNullOrEmpty(declared) Then Return Nothing
        Dim s = declared.Trim().ToLowerInvariant()
        Dim name = s
        Dim args As String() = {}
        Dim p = s.IndexOf("("c)
        If p >= 0 Then
            name = s.Substring(0, p).Trim()
            args = s.Substring(p + 1).TrimEnd(")"c, " "c).Split(","c)
        End If
        Dim t As SqlType
        Select Case name
            Case "int", "integer" : t = New SqlType(SqlKind.Int)
            Case "bigint" : t = New SqlType(SqlKind.BigInt)
            Case "smallint" : t = New SqlType(SqlKind.SmallInt)
            Case "tinyint" : t = New SqlType(SqlKind.TinyInt)
            Case "bit" : t = New SqlType(SqlKind.Bit)
            Case "float" : t = New SqlType(SqlKind.Float)
            Case "real" : t = New SqlType(SqlKind.Real)
            Case "decimal", "numeric"
                t = New SqlType(SqlKind.Decimal)
                If args.Length > 0 Then t.Precision = CByte(args(0).Trim())
                If args.Length > 1 Then t.Scale = CByte(args(1).Trim())
            Case "money" : t = New SqlType(SqlKind.Money)
            Case "smallmoney" : t = New SqlType(SqlKind.SmallMoney)
            ' nchar and char are described as variable-length types, and ntext, text and xml as
            ' MAX types. SQL Server sends fixed-length types for nchar and char, and its own
            ' legacy or xml types for the others.
            Case "nvarchar", "nchar", "ntext", "xml" : t = New SqlType(SqlKind.NVarChar) With {.Length = LengthArg(args)}
            Case "varchar", "char", "text" : t = New SqlType(SqlKind.VarChar) With {.Length = LengthArg(args)}
            ' smalldatetime and datetime2 are described as 8-byte datetime with 1/300-second
            ' ticks. SQL Server uses a 4-byte form for smalldatetime and a separate type with
            ' fractional-second precision for datetime2.
            Case "datetime", "smalldatetime", "datetime2" : t = New SqlType(SqlKind.DateTime)
            Case "date" : t = New SqlType(SqlKind.Date)
            ' binary is described as varbinary and image as varbinary(max), where SQL Server sends
            ' fixed-length binary and its legacy image type.
            Case "varbinary", "binary", "image" : t = New SqlType(SqlKind.VarBinary) With {.Length = LengthArg(args)}
            ' timestamp and rowversion go out as varbinary(8), whereas SQL Server describes them
            ' as binary(8).
            Case "timestamp", "rowversion" : t = New SqlType(SqlKind.VarBinary) With {.Length = 8}
            Case "uniqueidentifier" : t = New SqlType(SqlKind.Guid)
            Case Else : Return Nothing
        End Select
        Return t
    End Function

    Private Shared Function LengthArg(args As String()) As Integer
        Dim n As Integer
        If args.Length > 0 AndAlso Integer.TryParse(args(0).Trim(), n) AndAlso n > 0 Then Return n
        Return -1
    End Function

    ''' <summary>The type of an expression column, from the values SQLite gave it (SQL Server's NULL literal is int).</summary>
    Public Shared Function Infer(values As IEnumerable(Of Object)) As SqlType
        ' An expression column is typed int whenever its rows are all NULL or no rows come back,
        ' whatever the expression is. SQL Server types an expression from its operands, whether or
        ' not any row is returned.
        Dim kind = SqlKind.Int
        Dim list = values.ToList()
        ' GETDATE() and other dates computed in SQL come as text in the stored date form.
        If list.Count > 0 AndAlso list.All(Function(v) TypeOf v Is String AndAlso StoredDate.IsMatch(CStr(v))) Then Return New SqlType(SqlKind.DateTime)
        For Each v In list
            If TypeOf v Is String Then Return New SqlType(SqlKind.NVarChar) With {.Length = 4000}
            If TypeOf v Is Byte() Then Return New SqlType(SqlKind.VarBinary) With {.Length = 8000}
            If TypeOf v Is Double Then
                kind = SqlKind.Float
            ElseIf TypeOf v Is Long AndAlso kind = SqlKind.Int AndAlso (CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue) Then
                kind = SqlKind.BigInt
            End If
        Next
        Return New SqlType(kind)
    End Function

    ''' <summary>True when a value of this type is sent as PLP (the MAX types).</summary>
    Public ReadOnly Property IsMax As Boolean
        Get
            Select Case Kind
                Case SqlKind.NVarChar : Return Length < 0 OrElse Length > 4000
                Case SqlKind.VarChar, SqlKind.VarBinary : Return Length < 0 OrElse Length > 8000
            End Select
            Return False
        End Get
    End Property

    Public Sub WriteTypeInfo(w As TdsWriter)
        Select Case Kind
            Case SqlKind.Int : w.Bytes(&H26, 4)
            Case SqlKind.BigInt : w.Bytes(&H26, 8)
            Case SqlKind.SmallInt : w.Bytes(&H26, 2)
            Case SqlKind.TinyInt : w.Bytes(&H26, 1)
            Case SqlKind.Bit : w.Bytes(&H68, 1)
            Case SqlKind.Float : w.Bytes(&H6D, 8)
            Case SqlKind.Real : w.Bytes(&H6D, 4)
            Case SqlKind.Decimal : w.Bytes(&H6A, 17, Precision, Scale)
            Case SqlKind.Money : w.Bytes(&H6E, 8)
            Case SqlKind.SmallMoney : w.Bytes(&H6E, 4)
            Case SqlKind.DateTime : w.Bytes(&H6F, 8)
            Case SqlKind.Date : w.Bytes(&H28)
            Case SqlKind.Guid : w.Bytes(&H24, 16)
            Case SqlKind.NVarChar
                w.Bytes(&HE7)
                w.U16(If(IsMax, &HFFFF, Length * 2))
                w.Bytes(Collation)
            Case SqlKind.VarChar
                w.Bytes(&HA7)
                w.U16(If(IsMax, &HFFFF, Length))
                w.Bytes(Collation)
            Case SqlKind.VarBinary
                w.Bytes(&HA5)
                w.U16(If(IsMax, &HFFFF, Length))
        End Select
    End Sub

    ''' <summary>Writes a non-null value (as SQLite returned it) in this type's TDS form.</summary>
    Public Sub WriteValue(w As TdsWriter, value As Object)
        Select Case Kind
            Case SqlKind.Int
                w.Bytes(4) : w.I32(Convert.ToInt32(value, CultureInfo.InvariantCulture))
            Case SqlKind.BigInt
                w.Bytes(8) : w.I64(Convert.ToInt64(value, CultureInfo.InvariantCulture))
            Case SqlKind.SmallInt
                w.Bytes(2) : w.U16(CUShort(Convert.ToInt16(value, CultureInfo.InvariantCulture) And &HFFFF))
            Case SqlKind.TinyInt
                w.Bytes(1, Convert.ToByte(value, CultureInfo.InvariantCulture))
            Case SqlKind.Bit
                w.Bytes(1, If(ToBoolean(value), CByte(1), CByte(0)))
            Case SqlKind.Float
                w.Bytes(8) : w.Raw(BitConverter.GetBytes(Convert.ToDouble(value, CultureInfo.InvariantCulture)))
            Case SqlKind.Real
                w.Bytes(4) : w.Raw(BitConverter.GetBytes(Convert.ToSingle(value, CultureInfo.InvariantCulture)))
            Case SqlKind.Decimal
                WriteDecimal(w, ToDecimal(value))
            Case SqlKind.Money, SqlKind.SmallMoney
                Dim units = CLng(Decimal.Round(ToDecimal(value) * 10000D))
                If Kind = SqlKind.SmallMoney Then
                    w.Bytes(4) : w.I32(CInt(units))
                Else
                    w.Bytes(8) : w.I32(CInt(units >> 32)) : w.Raw(BitConverter.GetBytes(CUInt(units And &HFFFFFFFFL)))
                End If
            Case SqlKind.DateTime
                Dim d = ToDateTime(value)
                Dim days = CInt((d.Date - Day0).TotalDays)
                Dim ticks = CLng(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3))
                If ticks >= 25920000L Then days += 1 : ticks = 0
                w.Bytes(8) : w.I32(days) : w.I32(CInt(ticks))
            Case SqlKind.Date
                Dim days = CInt((ToDateTime(value).Date - System.DateTime.MinValue).TotalDays)
                w.Bytes(3, CByte(days And &HFF), CByte((days >> 8) And &HFF), CByte((days >> 16) And &HFF))
            Case SqlKind.Guid
                Dim g = If(TypeOf value Is Byte(), New System.Guid(CType(value, Byte())), System.Guid.Parse(CStr(value)))
                w.Bytes(16) : w.Raw(g.ToByteArray())
            Case SqlKind.NVarChar
                WriteVar(w, Encoding.Unicode.GetBytes(ToText(value)))
            Case SqlKind.VarChar
                WriteVar(w, DefaultEncoding.GetBytes(ToText(value)))
            Case SqlKind.VarBinary
                WriteVar(w, If(TypeOf value Is Byte(), CType(value, Byte()), Encoding.UTF8.GetBytes(ToText(value))))
        End Select
    End Sub

    ''' <summary>Writes this type's NULL (ROW form; NBCROW leaves nulls out).</summary>
    Public Sub WriteNull(w As TdsWriter)
        Select Case Kind
            Case SqlKind.NVarChar, SqlKind.VarChar, SqlKind.VarBinary
                If IsMax Then w.I64(-1) Else w.U16(&HFFFF)
            Case Else
                w.Bytes(0)
        End Select
    End Sub

    Private Sub WriteVar(w As TdsWriter, data As Byte())
        If IsMax Then
            w.I64(data.Length)
            If data.Length > 0 Then w.I32(data.Length) : w.Raw(data)
            w.I32(0)
        Else
            w.U16(data.Length) : w.Raw(data)
        End If
    End Sub

    Private Sub WriteDecimal(w As TdsWriter, d As Decimal)
        d = Decimal.Round(d, Scale, MidpointRounding.AwayFromZero)
        Dim bits = Decimal.GetBits(d)
        Dim mantissa = New BigInteger(CUInt(bits(0))) + (New BigInteger(CUInt(bits(1))) << 32) + (New BigInteger(CUInt(bits(2))) << 64)
        Dim currentScale = (bits(3) >> 16) And &HFF
        mantissa *= BigInteger.Pow(10, Scale - currentScale)
        Dim raw = mantissa.ToByteArray()
        Dim data(15) As Byte
        Array.Copy(raw, data, Math.Min(raw.Length, 16))
        ' Every decimal value is written in the 17-byte form. SQL Server sends 5, 9, 13 or 17
        ' bytes, depending on the column's precision.
        w.Bytes(17, If(d < 0, CByte(0), CByte(1)))
        w.Raw(data)
    End Sub

    Private Shared Function ToBoolean(value As Object) As Boolean
        If TypeOf value Is String Then
            Dim s = CStr(value).Trim()
            Return s = "1" OrElse String.Equals(s, "true", StringComparison.OrdinalIgnoreCase)
        End If
        Return Convert.ToDouble(value, CultureInfo.InvariantCulture) <> 0
    End Function

    Private Shared Function ToDecimal(value As Object) As Decimal
        If TypeOf value Is String Then Return Decimal.Parse(CStr(value), NumberStyles.Float, CultureInfo.InvariantCulture)
        Return Convert.ToDecimal(value, CultureInfo.InvariantCulture)
    End Function

    Private Shared Function ToText(value As Object) As String
        If TypeOf value Is Double Then Return CDbl(value).ToString("R", CultureInfo.InvariantCulture)
        Return Convert.ToString(value, CultureInfo.InvariantCulture)
    End Function

    ''' <summary>A stored date (text in any of the usual forms) as a DateTime; fails as SQL Server's conversion error.</summary>
    Public Shared Function ToDateTime(value As Object) As System.DateTime
        If TypeOf value Is System.DateTime Then Return CDate(value)
        Dim s = Convert.ToString(value, CultureInfo.InvariantCulture).Trim()
        Dim d As System.DateTime
        If System.DateTime.TryParseExact(s, "yyyyMMdd", CultureInfo.InvariantCulture, DateTimeStyles.None, d) OrElse
           System.DateTime.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, d) Then Return d
        Throw New StandInSqlException(241, "Conversion failed when converting date and/or time from character string.")
    End Function

    ''' <summary>The stored form of dates: text that sorts and compares like the dates.</summary>
    Public Shared Function DateText(d As System.DateTime, dateOnly As Boolean) As String
        Return d.ToString(If(dateOnly, "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss.fff"), CultureInfo.InvariantCulture)
    End Function

End Class

''' <summary>An error that reaches the client with SQL Server's number and text.</summary>
Friend Class StandInSqlException
    Inherits Exception
    Public ReadOnly Number As Integer

    Public Sub New(number As Integer, message As String)
        MyBase.New(message)
        Me.Number = number
    End Sub
End Class
