' Stand-in for the GrapeCity input control library (GrapeCity.Win.Input): the text box base, the text box and the number box.

Namespace GrapeCity.Win.Input

    ''' <summary>
    ''' Base of the input boxes: a Windows Forms text box with alignment, shortcut keys (Enter / Shift+Enter move the focus),
    ''' the KeyExit event when the focus leaves by a key, colours while disabled, and a Modified flag set by typing.
    ''' </summary>
    Public Class EditBase
        Inherits TextBox
        Implements ISupportInitialize

        Private settingText As Boolean
        Private enabledBackColor As Color = Color.Empty
        Private tip As ToolTip
        Private _textHAlign As AlignHorizontal = AlignHorizontal.Left
        Private _tipInfo As TipInfo

        Public Event KeyExit As KeyExitEventHandler

        Public Property Shortcuts As New ShortcutCollection()
        Public Property ShortcutsEnabled As Boolean = True
        Public Property ShortcutsManager As Object
        Public Property TextVAlign As AlignVertical
        Public Property ControlEffect As ControlEffect
        Public Property ClearAction As ClearAction
        Public Property ImeSentenceMode As ImeSentenceMode
        Public Property EditMode As EditMode
        Public Property ScrollBarMode As ScrollBarMode
        Public Property TextMargins As Margins
        Public Property SingleBorderColor As Color
        Public Property FocusBackColor As Color = Color.Empty
        Public Property DisabledForeColor As Color = SystemColors.GrayText
        Public Property DisabledBackColor As Color = SystemColors.Control
        Public Property HighlightText As Boolean
        Public Property DropDown As New DropDown()
        Public Property Spin As New Spin()
        Public Property MaxLineCount As Integer
        Public Property AutoTab As Boolean
        Public Property AutoTabTransition As Boolean
        Public Property AutoHeight As Boolean
        Public Property AutoDropDown As Boolean

        ''' <summary>True once the user changed the text; callers reset it.</summary>
        Public Shadows Property Modified As Boolean

        Public Property TextHAlign As AlignHorizontal
            Get
                Return _textHAlign
            End Get
            Set(value As AlignHorizontal)
                _textHAlign = value
                Select Case value
                    Case AlignHorizontal.Right, AlignHorizontal.Far
                        TextAlign = HorizontalAlignment.Right
                    Case AlignHorizontal.Center
                        TextAlign = HorizontalAlignment.Center
                    Case Else
                        TextAlign = HorizontalAlignment.Left
                End Select
            End Set
        End Property

        Public Property TipInfo As TipInfo
            Get
                Return _tipInfo
            End Get
            Set(value As TipInfo)
                _tipInfo = value
                If value IsNot Nothing AndAlso value.Text <> "" Then
                    If tip Is Nothing Then tip = New ToolTip()
                    tip.ToolTipTitle = value.Title
                    tip.SetToolTip(Me, value.Text)
                End If
            End Set
        End Property

        ''' <summary>True while the designer sets the box up (between BeginInit and EndInit): it raises no change events then.</summary>
        Protected ReadOnly Property Initializing As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _Initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _Initializing = False
        End Sub

        ''' <summary>Sets the shown text without counting it as the user's change.</summary>
        Protected Sub SetTextSilently(value As String)
            settingText = True
            Try
                MyBase.Text = value
            Finally
                settingText = False
            End Try
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If Initializing Then Return
            If Not settingText Then Modified = True
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnEnter(e As EventArgs)
            MyBase.OnEnter(e)
            If FocusBackColor <> Color.Empty Then
                enabledBackColor = BackColor
                BackColor = FocusBackColor
            End If
            If HighlightText Then SelectAll()
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            If FocusBackColor <> Color.Empty AndAlso enabledBackColor <> Color.Empty Then BackColor = enabledBackColor
            MyBase.OnLeave(e)
        End Sub

        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            If Not Enabled Then
                enabledBackColor = BackColor
                BackColor = DisabledBackColor
            ElseIf enabledBackColor <> Color.Empty Then
                BackColor = enabledBackColor
            End If
            MyBase.OnEnabledChanged(e)
        End Sub

        Protected Overridable Sub OnKeyExit(e As KeyExitEventArgs)
            RaiseEvent KeyExit(Me, e)
        End Sub

        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
            Return DoShortcut(keyData) OrElse MyBase.ProcessCmdKey(msg, keyData)
        End Function

        ''' <summary>A key no command processing took (where the key loop skips it) still starts its shortcut.</summary>
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If Not e.Handled AndAlso DoShortcut(e.KeyData) Then
                e.Handled = True
                e.SuppressKeyPress = True
            End If
        End Sub

        ''' <summary>Starts the action of the key's shortcut; True when it did one.</summary>
        Private Function DoShortcut(keyData As Keys) As Boolean
            Dim action As KeyActions
            If Not ShortcutsEnabled OrElse Shortcuts Is Nothing OrElse Not Shortcuts.Find(keyData, action) Then Return False
            Dim key = If((keyData And Keys.Shift) = Keys.Shift, ExitKeys.ShiftEnter, ExitKeys.Enter)
            Select Case action
                Case KeyActions.NextControl
                    Return ExitByKey(key, True)
                Case KeyActions.PreviousControl
                    Return ExitByKey(key, False)
            End Select
            Return False
        End Function

        Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
            If keyData = Keys.Tab Then
                OnKeyExit(New KeyExitEventArgs(ExitKeys.Tab))
            ElseIf keyData = (Keys.Tab Or Keys.Shift) Then
                OnKeyExit(New KeyExitEventArgs(ExitKeys.ShiftTab))
            End If
            Return MyBase.ProcessDialogKey(keyData)
        End Function

        Private Function ExitByKey(key As ExitKeys, forward As Boolean) As Boolean
            OnKeyExit(New KeyExitEventArgs(key)) ' before the move, as Tab raises it (menu 22's guide reads the typed code on it)
            Dim container As Control = If(FindForm(), Parent)
            If container IsNot Nothing AndAlso ContainsFocus Then container.SelectNextControl(Me, forward, True, True, True) ' unless its handler moved on
            Return True
        End Function
    End Class

    ''' <summary>Text box.</summary>
    Public Class Edit
        Inherits EditBase

        Public Property MaxRow As Integer
        Public Property Format As String = ""

        Public Shadows Sub Clear()
            SetTextSilently("")
        End Sub
    End Class

    ''' <summary>
    ''' Number box: holds a Decimal (or no value), shows it in DisplayFormat, and while it has the focus takes a typed number
    ''' (digits, sign, decimal point as far as Format allows), read back into Value when the focus leaves, kept between MinValue and MaxValue.
    ''' </summary>
    Public Class Number
        Inherits EditBase

        Private _value As Decimal?
        Private _format As New NumberFormat("#########0", "", "", "-", "", "", "")
        Private _displayFormat As NumberDisplayFormat
        Private editing As Boolean

        Public Event ValueChanged As EventHandler

        Public Property MaxValue As Decimal = 999999999999D
        Public Property MinValue As Decimal = -999999999999D
        Public Property ValueSign As ValueSign
        Public Property NegativeColor As Color = Color.Empty
        Public Property UseNegativeColor As Boolean

        Public Sub New()
            TextHAlign = AlignHorizontal.Right
            ImeMode = ImeMode.Disable
        End Sub

        Public Property Format As NumberFormat
            Get
                Return _format
            End Get
            Set(value As NumberFormat)
                If value IsNot Nothing Then _format = value
                ShowValue()
            End Set
        End Property

        ''' <summary>Format shown while the box has no focus; at first a copy of Format.</summary>
        Public Property DisplayFormat As NumberDisplayFormat
            Get
                If _displayFormat Is Nothing Then
                    _displayFormat = New NumberDisplayFormat(_format.Digit, _format.PositivePrefix, _format.PositiveSuffix, _format.NegativePrefix, _format.NegativeSuffix, _format.Zero, _format.Null)
                End If
                Return _displayFormat
            End Get
            Set(value As NumberDisplayFormat)
                _displayFormat = value
                ShowValue()
            End Set
        End Property

        ''' <summary>The number (a Decimal), or Nothing when the box is empty; Nothing and DBNull.Value empty it.</summary>
        <Bindable(True)>
        Public Property Value As Object
            Get
                If editing Then CommitText()
                Return If(_value.HasValue, CObj(_value.Value), Nothing)
            End Get
            Set(value As Object)
                Dim v As Decimal? = Nothing
                If value IsNot Nothing AndAlso Not IsDBNull(value) Then v = Math.Max(MinValue, Math.Min(MaxValue, CDec(value)))
                Dim changed = Not Nullable.Equals(_value, v)
                _value = v
                ShowValue()
                If changed Then OnValueChanged(EventArgs.Empty)
            End Set
        End Property

        Protected Overridable Sub OnValueChanged(e As EventArgs)
            If Initializing Then Return
            RaiseEvent ValueChanged(Me, e)
        End Sub

        ''' <summary>The text shown; setting it sets Value to the number it reads (no value when empty).</summary>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(v As String)
                If _format Is Nothing Then
                    MyBase.Text = v
                    Return
                End If
                Dim t = If(v, "").Replace(",", "").Trim()
                Dim d As Decimal
                If t = "" Then
                    Value = Nothing
                ElseIf Decimal.TryParse(t, NumberStyles.Number, CultureInfo.InvariantCulture, d) Then
                    Value = d
                End If
            End Set
        End Property

        ''' <summary>Empties the box as ClearAction says: Zero sets 0, every other action leaves no value.</summary>
        Public Shadows Sub Clear()
            Value = If(ClearAction = ClearAction.Zero, CObj(0D), Nothing)
        End Sub

        Private Sub ShowValue()
            If editing Then
                SetTextSilently(EditText())
            Else
                Dim fmt As NumberFormat = If(_displayFormat, _format)
                SetTextSilently(fmt.Format(_value))
                If NegativeColor <> Color.Empty AndAlso _value.HasValue AndAlso _value.Value < 0D Then ForeColor = NegativeColor
            End If
        End Sub

        ''' <summary>The text to edit: the value without separators; empty for no value, and for 0 where Format shows nothing for 0.</summary>
        Private Function EditText() As String
            If Not _value.HasValue OrElse _value.Value = 0D AndAlso _format.Format(0D) = "" Then Return ""
            Return _value.Value.ToString("0." & New String("#"c, Math.Max(1, _format.DecimalDigits)), CultureInfo.InvariantCulture).TrimEnd("."c)
        End Function

        ''' <summary>Reads the typed text into Value; a text still as its value shows it leaves the value (0 shown as nothing stays 0).</summary>
        Private Sub CommitText()
            If MyBase.Text = EditText() Then Return
            Dim t = MyBase.Text.Replace(",", "").Trim()
            Dim v As Decimal
            Dim parsed As Decimal?
            If t = "" OrElse t = "-" Then
                parsed = Nothing
            ElseIf Decimal.TryParse(t, NumberStyles.Number, CultureInfo.InvariantCulture, v) Then
                parsed = Math.Round(Math.Max(MinValue, Math.Min(MaxValue, v)), _format.DecimalDigits, MidpointRounding.AwayFromZero)
            Else
                parsed = _value
            End If
            If Not Nullable.Equals(parsed, _value) Then
                _value = parsed
                OnValueChanged(EventArgs.Empty)
            End If
        End Sub

        Protected Overrides Sub OnEnter(e As EventArgs)
            If Not [ReadOnly] Then
                editing = True
                SetTextSilently(EditText())
            End If
            MyBase.OnEnter(e)
        End Sub

        ''' <summary>Made editable while it has the focus (a result box's F5), it takes typing from then on as if entered so.</summary>
        Protected Overrides Sub OnReadOnlyChanged(e As EventArgs)
            If Not [ReadOnly] AndAlso Focused AndAlso Not editing Then
                editing = True
                SetTextSilently(EditText())
            End If
            MyBase.OnReadOnlyChanged(e)
        End Sub

        Protected Overrides Sub OnValidating(e As CancelEventArgs)
            If editing Then
                CommitText()
                editing = False
                ShowValue()
            End If
            MyBase.OnValidating(e)
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            If editing Then
                CommitText()
                editing = False
                ShowValue()
            End If
            MyBase.OnLeave(e)
        End Sub

        ''' <summary>Takes digits, one minus sign in front (when MinValue is below zero) and one decimal point (when Format has decimals).</summary>
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse Char.IsControl(e.KeyChar) Then Return
            Dim c = e.KeyChar
            Dim t = MyBase.Text
            Dim ok As Boolean
            If Char.IsDigit(c) Then
                Dim intDigits = t.Replace("-", "").Split("."c)(0).Length
                ok = t.Contains(".") AndAlso SelectionStart > t.IndexOf("."c) OrElse intDigits - SelectionLength < Math.Max(1, _format.IntegerDigits)
            ElseIf c = "-"c Then
                ok = MinValue < 0D AndAlso SelectionStart = 0 AndAlso Not t.Contains("-")
            ElseIf c = "."c Then
                ok = _format.DecimalDigits > 0 AndAlso Not t.Contains(".")
            End If
            If Not ok Then e.Handled = True
        End Sub
    End Class

End Namespace
