' Stand-in for the GrapeCity input control library (GrapeCity.Win.Input): the format, button and item classes the designers build.

Namespace GrapeCity.Win.Input

    ''' <summary>Number pattern (.NET custom pattern such as "##,###,##0") with sign texts, the text of zero and of no value.</summary>
    <Serializable()>
    Public Class NumberFormat
        Public Property Digit As String
        Public Property PositivePrefix As String
        Public Property PositiveSuffix As String
        Public Property NegativePrefix As String
        Public Property NegativeSuffix As String
        Public Property Zero As String
        Public Property Null As String

        ''' <summary>The number pattern, as Digit.</summary>
        Public Property CustomFormat As String
            Get
                Return Digit
            End Get
            Set(value As String)
                Digit = value
            End Set
        End Property

        Public Property ZeroText As String
            Get
                Return Zero
            End Get
            Set(value As String)
                Zero = value
            End Set
        End Property

        Public Property NullText As String
            Get
                Return Null
            End Get
            Set(value As String)
                Null = value
            End Set
        End Property

        Public Function Clone() As NumberFormat
            Return DirectCast(MemberwiseClone(), NumberFormat)
        End Function

        Public Sub New(pattern As String, positivePrefix As String, positiveSuffix As String, negativePrefix As String,
                       negativeSuffix As String, zeroText As String, nullText As String)
            Me.Digit = If(pattern, "")
            Me.PositivePrefix = If(positivePrefix, "")
            Me.PositiveSuffix = If(positiveSuffix, "")
            Me.NegativePrefix = If(negativePrefix, "")
            Me.NegativeSuffix = If(negativeSuffix, "")
            Me.Zero = If(zeroText, "")
            Me.Null = If(nullText, "")
        End Sub

        ''' <summary>Number of decimals the pattern allows.</summary>
        Public ReadOnly Property DecimalDigits As Integer
            Get
                Dim p = Digit.IndexOf("."c)
                Return If(p < 0, 0, Digit.Length - p - 1)
            End Get
        End Property

        ''' <summary>Number of integer digits the pattern allows.</summary>
        Public ReadOnly Property IntegerDigits As Integer
            Get
                Dim p = Digit.IndexOf("."c)
                Dim intPart = If(p < 0, Digit, Digit.Substring(0, p))
                Return intPart.Count(Function(c) c = "#"c OrElse c = "0"c)
            End Get
        End Property

        Public Function Format(value As Decimal?) As String
            If Not value.HasValue Then Return Null
            Dim v = value.Value
            If v = 0D AndAlso Zero <> "" Then Return Zero
            Dim body = Math.Abs(v).ToString(If(Digit = "", "0", Digit), CultureInfo.InvariantCulture)
            If v < 0D Then Return NegativePrefix & body & NegativeSuffix
            Return PositivePrefix & body & PositiveSuffix
        End Function
    End Class

    Public Class NumberDisplayFormat
        Inherits NumberFormat
        Public Sub New(pattern As String, positivePrefix As String, positiveSuffix As String, negativePrefix As String,
                       negativeSuffix As String, zeroText As String, nullText As String)
            MyBase.New(pattern, positivePrefix, positiveSuffix, negativePrefix, negativeSuffix, zeroText, nullText)
        End Sub
    End Class

    ''' <summary>Date pattern in the Japanese era notation: g/gg/ggg era, e/ee era year, yyyy, M/MM, d/dd.</summary>
    Public Class DateFormat
        Public ReadOnly Property Pattern As String
        Public ReadOnly Property Null As String

        Public Sub New(pattern As String, text1 As String, text2 As String)
            Me.Pattern = If(pattern, "")
            Me.Null = If(text1, "")
        End Sub

        Public Function Format(value As Date?) As String
            If Not value.HasValue Then Return Null
            Return EraDate.Format(value.Value, Pattern)
        End Function
    End Class

    Public Class DateDisplayFormat
        Inherits DateFormat
        Public Sub New(pattern As String, text1 As String, text2 As String)
            MyBase.New(pattern, text1, text2)
        End Sub
    End Class

    ''' <summary>Japanese era dates on System.Globalization.JapaneseCalendar.</summary>
    Public NotInheritable Class EraDate
        Private Shared ReadOnly Calendar As New JapaneseCalendar()
        Private Shared ReadOnly Symbols As String() = {"", "M", "T", "S", "H", "R"}
        Private Shared ReadOnly Names As String() = {"", "明治", "大正", "昭和", "平成", "令和"}

        Private Sub New()
        End Sub

        Public Shared Function EraOf(d As Date) As Integer
            Return Calendar.GetEra(d)
        End Function

        Public Shared Function EraYearOf(d As Date) As Integer
            Return Calendar.GetYear(d)
        End Function

        Public Shared Function EraName(era As Integer) As String
            Return If(era > 0 AndAlso era < Names.Length, Names(era), "")
        End Function

        Public Shared Function Format(d As Date, pattern As String) As String
            Dim era = EraOf(d)
            Dim sb As New System.Text.StringBuilder()
            Dim i = 0
            While i < pattern.Length
                Dim c = pattern(i)
                Dim n = 1
                While i + n < pattern.Length AndAlso pattern(i + n) = c
                    n += 1
                End While
                Select Case c
                    Case "g"c
                        sb.Append(If(n = 1, Symbols(era), If(n = 2, EraName(era).Substring(0, 1), EraName(era))))
                    Case "e"c
                        sb.Append(EraYearOf(d).ToString(New String("0"c, n)))
                    Case "y"c
                        sb.Append(d.Year.ToString(New String("0"c, n)))
                    Case "M"c
                        sb.Append(d.Month.ToString(New String("0"c, n)))
                    Case "d"c
                        sb.Append(d.Day.ToString(New String("0"c, n)))
                    Case Else
                        sb.Append(c, n)
                End Select
                i += n
            End While
            Return sb.ToString()
        End Function

        ''' <summary>Reads "R6/4/1", "令和6年4月1日", "H31.4.30" or "2024/4/1"; Nothing when it is no date.</summary>
        Public Shared Function Parse(text As String) As Date?
            If String.IsNullOrWhiteSpace(text) Then Return Nothing
            Dim t = text.Trim()
            Dim era = 0
            For e = 1 To 5
                If t.StartsWith(Names(e)) Then
                    era = e : t = t.Substring(Names(e).Length)
                ElseIf t.StartsWith(Names(e).Substring(0, 1)) OrElse t.ToUpperInvariant().StartsWith(Symbols(e)) Then
                    era = e : t = t.Substring(1)
                End If
                If era > 0 Then Exit For
            Next
            Dim parts = System.Text.RegularExpressions.Regex.Matches(t, "\d+")
            If parts.Count < 3 Then Return Nothing
            Dim y = CInt(parts(0).Value), m = CInt(parts(1).Value), d = CInt(parts(2).Value)
            Try
                If era > 0 Then Return Calendar.ToDateTime(y, m, d, 0, 0, 0, 0, era)
                Return New Date(y, m, d)
            Catch ex As ArgumentOutOfRangeException
                Return Nothing
            End Try
        End Function
    End Class

    ''' <summary>A date value of the date box; converts to and from Date.</summary>
    Public Class DateTimeEx
        Public ReadOnly Property Value As Date

        Public Sub New(value As Date)
            Me.Value = value
        End Sub

        Public Shared Function ToDateTime(value As DateTimeEx) As Date
            Return value.Value
        End Function

        Public Shared Widening Operator CType(value As Date) As DateTimeEx
            Return New DateTimeEx(value)
        End Operator

        Public Shared Widening Operator CType(value As DateTimeEx) As Date
            Return value.Value
        End Operator

        Public Overrides Function ToString() As String
            Return Value.ToString()
        End Function
    End Class

    ''' <summary>Up/down buttons of a box: their step and whether they show.</summary>
    Public Class Spin
        Public Property Increment As Integer
        Public Property Visibility As Visibility
        Public Property ButtonPosition As ButtonPosition
        Public Property ButtonSize As Integer
        Public Property Enabled As Boolean
        Public Property SpinOnArrowKeys As Boolean

        Public Sub New()
        End Sub

        ''' <summary>Spin without a button of its own (the arrow keys step the value).</summary>
        Public Sub New(value1 As Integer, increment As Integer, flag1 As Boolean, flag2 As Boolean)
            Me.Increment = increment
        End Sub

        Public Sub New(value1 As Integer, increment As Integer, flag1 As Boolean, flag2 As Boolean, position As ButtonPosition,
                       flag3 As Boolean, visible As Visibility, style As FlatStyle)
            Me.Increment = increment
            Me.Visibility = visible
            Me.ButtonPosition = position
        End Sub
    End Class

    ''' <summary>Drop-down button of a box.</summary>
    Public Class DropDown
        Public Property ButtonPosition As ButtonPosition
        Public Property Visibility As Visibility
        Public Property ButtonSize As Integer

        Public Sub New()
        End Sub

        ''' <summary>Drop-down on that side whose button is not shown.</summary>
        Public Sub New(position As ButtonPosition, flag As Boolean)
            Me.ButtonPosition = position
        End Sub

        Public Sub New(position As ButtonPosition, flag As Boolean, visible As Visibility, style As FlatStyle)
            Me.ButtonPosition = position
            Me.Visibility = visible
        End Sub
    End Class

    ''' <summary>Keys (written as "Ctrl+Add", "Enter", "Shift+Enter") and the action each one starts.</summary>
    Public Class ShortcutCollection
        Private ReadOnly map As New Dictionary(Of Keys, KeyActions)

        Public Sub New()
        End Sub

        Public Sub New(keyNames As String(), actions As KeyActions())
            AddRange(keyNames, actions)
        End Sub

        ''' <summary>Keys written in one string, parted by "|".</summary>
        Public Sub New(keyNames As String, actions As KeyActions())
            AddRange(keyNames.Split("|"c), actions)
        End Sub

        Public Sub AddRange(keyNames As String(), actions As KeyActions())
            For i = 0 To Math.Min(keyNames.Length, actions.Length) - 1
                map(ParseKeys(keyNames(i))) = actions(i)
            Next
        End Sub

        Public Sub AddRange(other As ShortcutCollection)
            For Each kv In other.map
                map(kv.Key) = kv.Value
            Next
        End Sub

        Public Sub Add(other As ShortcutCollection)
            AddRange(other)
        End Sub

        Public Function Find(keyData As Keys, ByRef action As KeyActions) As Boolean
            Return map.TryGetValue(keyData, action)
        End Function

        Public Sub Remove(keyData As Keys)
            map.Remove(keyData)
        End Sub

        Private Shared Function ParseKeys(name As String) As Keys
            Dim result As Keys = Keys.None
            For Each part In name.Split("+"c)
                Select Case part.Trim().ToUpperInvariant()
                    Case "CTRL" : result = result Or Keys.Control
                    Case "SHIFT" : result = result Or Keys.Shift
                    Case "ALT" : result = result Or Keys.Alt
                    Case Else : result = result Or CType([Enum].Parse(GetType(Keys), part.Trim(), True), Keys)
                End Select
            Next
            Return result
        End Function
    End Class

    ''' <summary>Tip shown over a box: its text, fonts, colours, icon and time.</summary>
    Public Class TipInfo
        Public ReadOnly Property Text As String
        Public ReadOnly Property Title As String
        Public ReadOnly Property Duration As Integer

        ''' <summary>
        ''' Only the text, title and duration are kept here; the fonts, colours and icon passed in
        ''' are dropped, whereas the library's tip keeps them and uses them when it draws itself.
        ''' </summary>
        Public Sub New(text As String, font As Font, flag1 As Boolean, foreColor As Color, title As String, titleFont As Font,
                       flag2 As Boolean, titleForeColor As Color, backColor As Color, icon As IconType, duration As Integer, flag3 As Boolean)
            Me.Text = If(text, "")
            Me.Title = If(title, "")
            Me.Duration = duration
        End Sub
    End Class

    Public Class Margins
        Public ReadOnly Property Left As Integer
        Public ReadOnly Property Top As Integer
        Public ReadOnly Property Right As Integer
        Public ReadOnly Property Bottom As Integer

        Public Sub New(left As Integer, top As Integer, right As Integer, bottom As Integer)
            Me.Left = left : Me.Top = top : Me.Right = right : Me.Bottom = bottom
        End Sub
    End Class

    ''' <summary>Item of a list: the text shown and the value behind it.</summary>
    Public Class ListItemBase
        Public Property Text As String
        Public Property Value As Object

        Public Overrides Function ToString() As String
            Return If(Text, "")
        End Function
    End Class

    Public Class ComboItem
        Inherits ListItemBase

        Public Property Description As Object
        Public Property Enabled As Boolean = True
        ''' <summary>False keeps the item out of the user's choice (the combo takes back a pick of it).</summary>
        Public Property Visible As Boolean = True

        ''' <summary>The text shown, as Text.</summary>
        Public Property Content As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Only the text, description, value and the enabled and visible flags are kept; the image
        ''' index, image, colours and tag passed in are dropped, whereas the library's item keeps
        ''' each of them as a property of its own.
        ''' </summary>
        Public Sub New(imageIndex As Integer, image As Object, text As String, description As Object, value As Object,
                       Optional backColor As Color = Nothing, Optional enabled As Boolean = True, Optional foreColor As Color = Nothing,
                       Optional tag As Object = Nothing, Optional visible As Boolean = True)
            Me.Text = text
            Me.Description = description
            Me.Value = value
            Me.Enabled = enabled
            Me.Visible = visible
        End Sub

        Public Overrides Function Equals(obj As Object) As Boolean
            Dim other = TryCast(obj, ComboItem)
            If other Is Nothing Then Return False
            Return String.Equals(Text, other.Text) AndAlso Object.Equals(Value, other.Value)
        End Function

        Public Overrides Function GetHashCode() As Integer
            Return If(Text, "").GetHashCode()
        End Function
    End Class

    ''' <summary>Calendar that drops down from a date box.</summary>
    Public Class DropDownCalendar
        Public Property UseHeaderFormat As Boolean
        Public Property HeaderFormat As String
        Public Property Size As Size
        Public Property SelectedDate As DateTimeEx
        Public Property FocusDate As DateTimeEx
    End Class

    Public Class KeyExitEventArgs
        Inherits EventArgs
        Public ReadOnly Property Key As ExitKeys
        Public Sub New(key As ExitKeys)
            Me.Key = key
        End Sub
    End Class

    Public Delegate Sub KeyExitEventHandler(sender As Object, e As KeyExitEventArgs)

    Public Class ResultStringEventArgs
        Inherits EventArgs
        ''' <summary>The reading of the string just entered.</summary>
        Public ReadOnly Property ReadString As String
        Public Sub New(readString As String)
            Me.ReadString = readString
        End Sub
    End Class

    Public Delegate Sub ResultStringEventHandler(sender As Object, e As ResultStringEventArgs)

End Namespace
