' Stand-in for the GrapeCity input control library (GrapeCity.Win.Input): the era date box, the mask box, the combo box and the IME reading component.

Namespace GrapeCity.Win.Input

    ''' <summary>
    ''' Date box: holds a date (or none) shown in the Japanese era (DisplayFormat, e.g. "ggg e年M月d日");
    ''' while focused it shows Format and reads what is typed: "R6/4/1", "令和6年4月1日" or "2024/4/1".
    ''' </summary>
    Public Class DateEdit
        Inherits EditBase

        Private _value As DateTimeEx
        Private _format As New DateFormat("ggg e年M月d日", "", "")
        Private _displayFormat As DateDisplayFormat
        Private editing As Boolean

        Public Event ValueChanged As EventHandler

        Public Property PromptChar As Char = "_"c
        Public ReadOnly Property DropDownCalendar As New DropDownCalendar()

        Public Property Format As DateFormat
            Get
                Return _format
            End Get
            Set(value As DateFormat)
                If value IsNot Nothing Then _format = value
                ShowValue()
            End Set
        End Property

        Public Property DisplayFormat As DateDisplayFormat
            Get
                Return _displayFormat
            End Get
            Set(value As DateDisplayFormat)
                _displayFormat = value
                ShowValue()
            End Set
        End Property

        <Bindable(True)>
        Public Property Value As DateTimeEx
            Get
                If editing Then CommitText()
                Return _value
            End Get
            Set(v As DateTimeEx)
                Dim changed = Not Object.Equals(DateOf(_value), DateOf(v))
                _value = v
                ShowValue()
                If changed AndAlso Not Initializing Then RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>The text shown; setting it sets Value to the date it reads (no value when empty).</summary>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(v As String)
                If _format Is Nothing Then
                    MyBase.Text = v
                    Return
                End If
                Dim parsed = EraDate.Parse(v)
                If parsed.HasValue Then
                    Value = New DateTimeEx(parsed.Value)
                ElseIf String.IsNullOrWhiteSpace(v) Then
                    Value = Nothing
                End If
            End Set
        End Property

        Private Shared Function DateOf(v As DateTimeEx) As Date?
            If v Is Nothing Then Return Nothing
            Return v.Value
        End Function

        Public Shadows Sub Clear()
            Value = Nothing
        End Sub

        Private Sub ShowValue()
            Dim fmt As DateFormat = If(editing OrElse _displayFormat Is Nothing, _format, _displayFormat)
            SetTextSilently(fmt.Format(DateOf(_value)))
        End Sub

        Private Sub CommitText()
            Dim parsed = EraDate.Parse(MyBase.Text)
            If MyBase.Text.Trim() <> "" AndAlso Not parsed.HasValue Then Return
            If Not Object.Equals(parsed, DateOf(_value)) Then
                _value = If(parsed.HasValue, New DateTimeEx(parsed.Value), Nothing)
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End If
        End Sub

        Protected Overrides Sub OnEnter(e As EventArgs)
            If Not [ReadOnly] Then
                editing = True
                ShowValue()
            End If
            MyBase.OnEnter(e)
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            If editing Then
                CommitText()
                editing = False
                ShowValue()
            End If
            MyBase.OnLeave(e)
        End Sub
    End Class

    ''' <summary>Mask pattern: \D is one digit, \D{n} n digits, \A one letter; anything else is a fixed character.</summary>
    Public Class MaskFormat
        Public ReadOnly Property Pattern As String
        ''' <summary>Per position: Nothing for a digit place, "A" for a letter place, else the fixed text.</summary>
        Friend ReadOnly Places As New List(Of String)

        Public Sub New(pattern As String, text1 As String, text2 As String)
            Me.Pattern = If(pattern, "")
            Dim m = System.Text.RegularExpressions.Regex.Matches(Me.Pattern, "\\([DA])(\{(\d+)\})?|\\(.)|(.)")
            For Each x As System.Text.RegularExpressions.Match In m
                If x.Groups(1).Success Then
                    Dim n = If(x.Groups(3).Success, CInt(x.Groups(3).Value), 1)
                    For i = 1 To n
                        Places.Add(If(x.Groups(1).Value = "D", Nothing, "A"))
                    Next
                Else
                    Places.Add(If(x.Groups(4).Success, x.Groups(4).Value, x.Groups(5).Value))
                End If
            Next
        End Sub

        Friend Function IsInput(i As Integer) As Boolean
            Return Places(i) Is Nothing OrElse Places(i) = "A"
        End Function
    End Class

    ''' <summary>Mask box: Value is the typed characters without the fixed ones; Text shows them with the fixed ones and PromptChar for the empty places.</summary>
    Public Class Mask
        Inherits EditBase

        Private _format As MaskFormat
        Private _value As String = ""

        Public Property PromptChar As Char = "_"c

        Public Property Format As MaskFormat
            Get
                Return _format
            End Get
            Set(v As MaskFormat)
                _format = v
                ShowValue()
            End Set
        End Property

        Public Property Value As String
            Get
                Return _value
            End Get
            Set(v As String)
                _value = If(v, "")
                ShowValue()
            End Set
        End Property

        Public Shadows Sub Clear()
            Value = ""
        End Sub

        Private Sub ShowValue()
            If _format Is Nothing Then
                SetTextSilently(_value)
                Return
            End If
            Dim sb As New System.Text.StringBuilder()
            Dim k = 0
            For i = 0 To _format.Places.Count - 1
                If _format.IsInput(i) Then
                    sb.Append(If(k < _value.Length, _value(k), PromptChar))
                    k += 1
                Else
                    sb.Append(_format.Places(i))
                End If
            Next
            SetTextSilently(sb.ToString())
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse _format Is Nothing OrElse [ReadOnly] Then Return
            e.Handled = True
            Dim inputs = Enumerable.Range(0, _format.Places.Count).Where(Function(i) _format.IsInput(i)).ToList()
            Dim pos = inputs.Where(Function(i) i < SelectionStart).Count()
            If e.KeyChar = ChrW(8) Then
                If pos > 0 AndAlso pos <= _value.Length Then
                    _value = _value.Remove(pos - 1, 1)
                    pos -= 1
                End If
            ElseIf Not Char.IsControl(e.KeyChar) AndAlso pos < inputs.Count Then
                Dim place = _format.Places(inputs(pos))
                If If(place Is Nothing, Char.IsDigit(e.KeyChar), Char.IsLetter(e.KeyChar)) Then
                    _value = If(pos < _value.Length, _value.Remove(pos, 1).Insert(pos, e.KeyChar), _value.PadRight(pos) & e.KeyChar)
                    pos += 1
                End If
            End If
            ShowValue()
            Modified = True
            SelectionStart = If(pos < inputs.Count, inputs(pos), MyBase.Text.Length)
        End Sub
    End Class

    ''' <summary>Combo box with ComboItem items; Value is the selected item's value.</summary>
    Partial Public Class Combo
        Inherits ComboBox
        Implements ISupportInitialize

        ''' <summary>True while the designer sets the list up (between BeginInit and EndInit): it raises no change events then.</summary>
        Protected ReadOnly Property Initializing As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _Initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _Initializing = False
        End Sub

        Protected Overrides Sub OnSelectedValueChanged(e As EventArgs)
            If Not Initializing Then MyBase.OnSelectedValueChanged(e)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If Not Initializing Then MyBase.OnTextChanged(e)
        End Sub

        Public Property Shortcuts As New ShortcutCollection()
        Public Property ShortcutsEnabled As Boolean = True
        Public Property ShortcutsManager As Object
        Public Property TextVAlign As AlignVertical
        Public Property TextHAlign As AlignHorizontal
        Public Property ControlEffect As ControlEffect
        Public Property HighlightText As HighlightText
        Public Property DropDown As New DropDown()
        Public Property Spin As New Spin()
        Public Property DescriptionAutoFit As Boolean
        Public Property AutoDropDown As Boolean
        Public Property Modified As Boolean

        Public Event KeyExit As KeyExitEventHandler

        ''' <summary>Enter and Shift+Enter that no command processing took still move the focus.</summary>
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If Not e.Handled AndAlso DoShortcut(e.KeyData) Then
                e.Handled = True
                e.SuppressKeyPress = True
            End If
        End Sub

        ''' <summary>The text of the selected item, as the screens set and test it (cboShurui.Value = "本社", cboChohyoOutput.Value.Equals("しない"));
        ''' setting it selects the item showing that text. The item's own value is SelectedItem.Value.</summary>
        Public Property Value As Object
            Get
                Dim item = TryCast(MyBase.SelectedItem, ListItemBase)
                If item IsNot Nothing Then Return item.Text
                Return If(SelectedIndex < 0, Nothing, SelectedValue)
            End Get
            Set(v As Object)
                For i = 0 To Items.Count - 1
                    If GetItemText(Items(i)) = CStr(v) Then
                        SelectedIndex = i
                        Return
                    End If
                Next
                SelectedIndex = -1
            End Set
        End Property

        ''' <summary>The text shown; empty text clears the selection, as the combo does (menu 03 blanks the prefecture of an
        ''' office without one so; the list box kept the item picked before).</summary>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(v As String)
                If String.IsNullOrEmpty(v) Then SelectedIndex = -1
                MyBase.Text = v
            End Set
        End Property

        ''' <summary>Index of the first item whose value is exactly the string: the screens look their stored codes up ("0", "1").</summary>
        Public Overloads Function FindStringExact(s As String) As Integer
            Return FindStringExact(s, -1, TargetMember.Value)
        End Function

        ''' <summary>Index of the item whose text (or, with TargetMember.Value, value) is exactly the string, searched after startIndex.</summary>
        Public Overloads Function FindStringExact(s As String, startIndex As Integer, target As TargetMember) As Integer
            For i = startIndex + 1 To Items.Count - 1
                Dim item = TryCast(Items(i), ListItemBase)
                Dim key = If(item Is Nothing, GetItemText(Items(i)), If(target = TargetMember.Value, CStr(item.Value), item.Text))
                If key = s Then Return i
            Next
            Return -1
        End Function

        Public Sub Clear()
            SelectedIndex = -1
        End Sub

        ''' <summary>A choice made in the focused list counts as the user's change (Modified); the pages' own settings of the index do not.</summary>
        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            If Initializing Then Return
            If ContainsFocus Then Modified = True
            MyBase.OnSelectedIndexChanged(e)
        End Sub

        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
            Return DoShortcut(keyData) OrElse MyBase.ProcessCmdKey(msg, keyData)
        End Function

        Private Function DoShortcut(keyData As Keys) As Boolean
            Dim action As KeyActions
            If DroppedDown OrElse Not ShortcutsEnabled OrElse Shortcuts Is Nothing OrElse Not Shortcuts.Find(keyData, action) OrElse
               (action <> KeyActions.NextControl AndAlso action <> KeyActions.PreviousControl) Then Return False
            Dim container As Control = If(FindForm(), Parent)
            If container IsNot Nothing Then container.SelectNextControl(Me, action = KeyActions.NextControl, True, True, True)
            RaiseEvent KeyExit(Me, New KeyExitEventArgs(If((keyData And Keys.Shift) = Keys.Shift, ExitKeys.ShiftEnter, ExitKeys.Enter)))
            Return True
        End Function
    End Class

    ''' <summary>
    ''' Gives the reading of what is entered into the boxes it watches (ResultString). Without an input method to ask,
    ''' the reading is the entered string itself, as typed in kana.
    ''' </summary>
    Public Class Ime
        Inherits Component

        Private ReadOnly watched As New Dictionary(Of Control, String)

        Public Event ResultString As ResultStringEventHandler

        Public Sub SetCausesImeEvent(target As Control, value As Boolean)
            If value AndAlso Not watched.ContainsKey(target) Then
                watched(target) = target.Text
                AddHandler target.TextChanged, AddressOf TargetTextChanged
            ElseIf Not value AndAlso watched.ContainsKey(target) Then
                watched.Remove(target)
                RemoveHandler target.TextChanged, AddressOf TargetTextChanged
            End If
        End Sub

        Private Sub TargetTextChanged(sender As Object, e As EventArgs)
            Dim c = DirectCast(sender, Control)
            Dim before = watched(c)
            Dim now = c.Text
            watched(c) = now
            If now.Length > before.Length AndAlso now.StartsWith(before) AndAlso c.Focused Then
                RaiseEvent ResultString(Me, New ResultStringEventArgs(now.Substring(before.Length)))
            End If
        End Sub
    End Class

End Namespace
