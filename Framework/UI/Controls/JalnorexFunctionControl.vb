Imports System.Drawing
Imports System.Windows.Forms

Namespace Pap05.Framework.UI

    ''' <summary>
    ''' The function-key bar at the bottom of a screen: twelve buttons F1..F12 that show the texts of the plain
    ''' keys, or of the Shift keys while Shift is held. A click or the key itself raises FnKeyDown / SFnKeyDown
    ''' when that key is enabled and has a text.
    ''' </summary>
    Public Class JalnorexFunctionControl
        Inherits UserControl

        ''' <summary>
        ''' PerformKey raises this for plain F1, after FunctionKeyDown; each FnKeyDown below pairs
        ''' with the plain key of that number, so a screen handles F1 by subscribing here rather
        ''' than to the button.
        ''' </summary>
        Public Event F1KeyDown()
        Public Event F2KeyDown()
        Public Event F3KeyDown()
        Public Event F4KeyDown()
        Public Event F5KeyDown()
        Public Event F6KeyDown()
        Public Event F7KeyDown()
        Public Event F8KeyDown()
        Public Event F9KeyDown()
        Public Event F10KeyDown()
        Public Event F11KeyDown()
        Public Event F12KeyDown()
        ''' <summary>
        ''' The Shift counterparts: PerformKey raises SFnKeyDown instead of FnKeyDown when shift is
        ''' True, and checks the Shift texts and Enabled flags, never the plain ones.
        ''' </summary>
        Public Event SF1KeyDown()
        Public Event SF2KeyDown()
        Public Event SF3KeyDown()
        Public Event SF4KeyDown()
        Public Event SF5KeyDown()
        Public Event SF6KeyDown()
        Public Event SF7KeyDown()
        Public Event SF8KeyDown()
        Public Event SF9KeyDown()
        Public Event SF10KeyDown()
        Public Event SF11KeyDown()
        Public Event SF12KeyDown()

        ''' <summary>Raised for every key that fires, so that the form can pass it on as its own key event.</summary>
        Friend Event FunctionKeyDown(ByVal number As Integer, ByVal shift As Boolean)

        ''' <summary>
        ''' The state of one key in one set. An empty Text marks the key as unused: RefreshButtons
        ''' disables its button and PerformKey refuses it, whatever Enabled says. Enabled starts
        ''' True, so a key fires as soon as it gets a text.
        ''' </summary>
        Private Class KeyInfo
            Public Text As String = String.Empty
            Public Enabled As Boolean = True
            Public ToolTipText As String = String.Empty
        End Class

        ''' <summary>
        ''' Plain-key state, index 0 for F1 through 11 for F12; the constructor fills every slot,
        ''' and the setters below change fields in place, never the array.
        ''' </summary>
        Private ReadOnly m_Plain(11) As KeyInfo
        ''' <summary>
        ''' Shift-key state, indexed like m_Plain; it is kept apart so that F3 and Shift+F3 can
        ''' carry different texts, flags and events.
        ''' </summary>
        Private ReadOnly m_Shift(11) As KeyInfo
        ''' <summary>
        ''' The twelve buttons; button i stands for key number i+1 in both sets and shows the set
        ''' that m_ShiftShown chooses.
        ''' </summary>
        Private ReadOnly m_Buttons(11) As Button
        ''' <summary>
        ''' One tooltip component serves all buttons; RefreshButtons sets each button's tip again
        ''' whenever the bar is redrawn.
        ''' </summary>
        Private ReadOnly m_ToolTip As New ToolTip()
        ''' <summary>
        ''' True while the buttons show the Shift set. Only ShowShiftKeys changes it, and
        ''' Button_Click treats it as Shift being held, so a click on a bar that shows Shift texts
        ''' fires the Shift key.
        ''' </summary>
        Private m_ShiftShown As Boolean

        Public Sub New()
            ' Every slot of all three arrays is filled here; OnLayout skips its work while any
            ' button slot is still Nothing, as it is part way through this loop.
            For i As Integer = 0 To 11
                m_Plain(i) = New KeyInfo()
                m_Shift(i) = New KeyInfo()
                Dim btn As New Button()
                ' Tag carries the 1-based key number that Button_Click passes to PerformKey;
                ' button 0 has Tag 1 and button 11 has Tag 12.
                btn.Tag = i + 1
                ' Kept out of the tab order so that Tab moves through the screen's input fields
                ' and never stops on the bar; a key fires through a click or through PerformKey.
                btn.TabStop = False
                btn.FlatStyle = FlatStyle.Standard
                AddHandler btn.Click, AddressOf Button_Click
                m_Buttons(i) = btn
                Me.Controls.Add(btn)
            Next
            ' At this default width OnLayout makes each slot (1016 - 30) \ 12 = 82 pixels wide,
            ' with each button drawn 81 wide and 36 high.
            Me.Size = New Size(1016, 38)
            ' With every text still empty, this shows F1..F12, each over an empty second line, and
            ' every button disabled.
            RefreshButtons()
        End Sub

        ''' <summary>
        ''' Each text setter stores Nothing as an empty string, so the getter never returns Nothing,
        ''' and then redraws the bar, which changes button F1 only while the plain set is shown.
        ''' </summary>
        Public Property F1KeyText As String
            Get
                Return m_Plain(0).Text
            End Get
            Set(ByVal value As String)
                m_Plain(0).Text = If(value, String.Empty)
                RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' Clearing the flag disables button F1 and makes PerformKey(1, False) return False; the
        ''' text stays and is drawn greyed.
        ''' </summary>
        Public Property F1Enabled As Boolean
            Get
                Return m_Plain(0).Enabled
            End Get
            Set(ByVal value As Boolean)
                m_Plain(0).Enabled = value
                RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' The same pattern as F1KeyText for key F2 (slot 1); setting the text to an empty string
        ''' retires the key, which disables its button even with F2Enabled True.
        ''' </summary>
        Public Property F2KeyText As String
            Get
                Return m_Plain(1).Text
            End Get
            Set(ByVal value As String)
                m_Plain(1).Text = If(value, String.Empty)
                RefreshButtons()
            End Set
        End Property

        Public Property F2Enabled As Boolean
            Get
                Return m_Plain(1).Enabled
            End Get
            Set(ByVal value As Boolean)
                m_Plain(1).Enabled = value
                RefreshButtons()
            End Set
        End Property

        Public Property F3KeyText As String
            Get
                Return m_Plain(2).Text
            End Get
            Set(ByVal value As String)
                m_Plain(2).Text = If(value, String.Empty)
                RefreshButtons()
            End Set
        End Property

        Public Property F3Enabled As Boolean
            Get
                Return m_Plain(2).Enabled
            End Get
            Set(ByVal value As Boolean)
                m_Plain(2).Enabled = value
                RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' F4 (slot 3) is the last key of the first group of buttons; the next button starts one
        ''' gap further right.
        ''' </summary>
        Public Property F4KeyText As String
            Get
                Return m_Plain(3).Text
            End Get
            Set(ByVal value As String)
                m_Plain(3).Text = If(value, String.Empty)
                RefreshButtons()
            End Set
        End Property

        Public Property F4Enabled As Boolean
            Get
                Return m_Plain(3).Enabled
            End Get
            Set(ByVal value As Boolean)
                m_Plain(3).Enabled = value
                RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' F5 (slot 4) is the first key of the second group: at the default width its button starts
        ''' at 6 + 4 * 82 + 6 = 340.
        ''' </summary>
        Public Property F5KeyText As String
            Get
                Return m_Plain(4).Text
            End Get
            Set(ByVal value As String)
                m_Plain(4).Text = If(value, String.Empty)
                RefreshButtons()
            End Set
        End Property

        Public Property F5Enabled As Boolean
            Get
                Return m_Plain(4).Enabled
            End Get
            Set(ByVal value As Boolean)
                m_Plain(4).Enabled = value
                RefreshButtons()
            End Set
        End Property

        Public Property F6KeyText As String
            Get
                Return m_Plain(5).Text
            End Get
            Set(ByVal value As String)
                m_Plain(5).Text = If(value, String.Empty)
                RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' The Enabled flags of the plain and Shift sets are independent: F6Enabled False leaves
        ''' Shift+F6 usable when SF6 has a text.
        ''' </summary>
        Public Property F6Enabled As Boolean
            Get
                Return m_Plain(5).Enabled
            End Get
            Set(ByVal value As Boolean)
                m_Plain(5).Enabled = value
                RefreshButtons()
            End Set
        End Property

        Public Property F7KeyText As String
            Get
                Return m_Plain(6).Text
            End Get
            Set(ByVal value As String)
                m_Plain(6).Text = If(value, String.Empty)
                RefreshButtons()
            End Set
        End Property

        Public Property F7Enabled As Boolean
            Get
                Return m_Plain(6).Enabled
            End Get
            Set(ByVal value As Boolean)
                m_Plain(6).Enabled = value
                RefreshButtons()
            End Set
        End Property

        Public Property F8KeyText As String
            Get
                Return m_Plain(7).Text
            End Get
            Set(ByVal value As String)
                m_Plain(7).Text = If(value, String.Empty)
                RefreshButtons()
            End Set
        End Property

        Public Property F8Enabled As Boolean
            Get
                Return m_Plain(7).Enabled
            End Get
            Set(ByVal value As Boolean)
                m_Plain(7).Enabled = value
                RefreshButtons()
            End Set
        End Property

        Public Property F9KeyText As String
            Get
                Return m_Plain(8).Text
            End Get
            Set(ByVal value As String)
                ' A text that contains a line feed, such as "Print" & vbLf & "All", is drawn as
                ' "F9 Print" over "All"; a text without one goes on its own line below "F9".
                m_Plain(8).Text = If(value, String.Empty)
                RefreshButtons()
            End Set
        End Property

        Public Property F9Enabled As Boolean
            Get
                Return m_Plain(8).Enabled
            End Get
            Set(ByVal value As Boolean)
                m_Plain(8).Enabled = value
                RefreshButtons()
            End Set
        End Property

        Public Property F10KeyText As String
            Get
                Return m_Plain(9).Text
            End Get
            Set(ByVal value As String)
                m_Plain(9).Text = If(value, String.Empty)
                RefreshButtons()
            End Set
        End Property

        Public Property F10Enabled As Boolean
            Get
                Return m_Plain(9).Enabled
            End Get
            Set(ByVal value As Boolean)
                m_Plain(9).Enabled = value
                RefreshButtons()
            End Set
        End Property

        Public Property F11KeyText As String
            Get
                Return m_Plain(10).Text
            End Get
            Set(ByVal value As String)
                m_Plain(10).Text = If(value, String.Empty)
                RefreshButtons()
            End Set
        End Property

        Public Property F11Enabled As Boolean
            Get
                Return m_Plain(10).Enabled
            End Get
            Set(ByVal value As Boolean)
                m_Plain(10).Enabled = value
                RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' F12 (slot 11) is the last button; at the default width it spans 920 to 1001, leaving 15
        ''' pixels on the right.
        ''' </summary>
        Public Property F12KeyText As String
            Get
                Return m_Plain(11).Text
            End Get
            Set(ByVal value As String)
                m_Plain(11).Text = If(value, String.Empty)
                RefreshButtons()
            End Set
        End Property

        Public Property F12Enabled As Boolean
            Get
                Return m_Plain(11).Enabled
            End Get
            Set(ByVal value As Boolean)
                m_Plain(11).Enabled = value
                RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' Tooltips exist for the plain keys only; a Nothing tip is stored as empty, which leaves
        ''' the button with no tip when RefreshButtons calls SetToolTip.
        ''' </summary>
        Public Property F1ToolTipText As String
            Get
                Return m_Plain(0).ToolTipText
            End Get
            Set(ByVal value As String)
                m_Plain(0).ToolTipText = If(value, String.Empty)
                RefreshButtons()
            End Set
        End Property

        Public Property F2ToolTipText As String
            Get
                Return m_Plain(1).ToolTipText
            End Get
            Set(ByVal value As String)
                m_Plain(1).ToolTipText = If(value, String.Empty)
                RefreshButtons()
            End Set
        End Property

        Public Property F3ToolTipText As String
            Get
                Return m_Plain(2).ToolTipText
            End Get
            Set(ByVal value As String)
                m_Plain(2).ToolTipText = If(value, String.Empty)
                RefreshButtons()
            End Set
        End Property

        Public Property F4ToolTipText As String
            Get
                Return m_Plain(3).ToolTipText
            End Get
            Set(ByVal value As String)
                m_Plain(3).ToolTipText = If(value, String.Empty)
                RefreshButtons()
            End Set
        End Property

        Public Property F5ToolTipText As String
            Get
                Return m_Plain(4).ToolTipText
            End Get
            Set(ByVal value As String)
                m_Plain(4).ToolTipText = If(value, String.Empty)
                RefreshButtons()
            End Set
        End Property

        Public Property F6ToolTipText As String
            Get
                Return m_Plain(5).ToolTipText
            End Get
            Set(ByVal value As String)
                m_Plain(5).ToolTipText = If(value, String.Empty)
                RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' While the Shift set is shown, the tips come from m_Shift, whose ToolTipText no property
        ''' sets, so the buttons then have no tips; the plain tips return once Shift is released.
        ''' </summary>
        Public Property F7ToolTipText As String
            Get
                Return m_Plain(6).ToolTipText
            End Get
            Set(ByVal value As String)
                m_Plain(6).ToolTipText = If(value, String.Empty)
                RefreshButtons()
            End Set
        End Property

        Public Property F8ToolTipText As String
            Get
                Return m_Plain(7).ToolTipText
            End Get
            Set(ByVal value As String)
                m_Plain(7).ToolTipText = If(value, String.Empty)
                RefreshButtons()
            End Set
        End Property

        Public Property F9ToolTipText As String
            Get
                Return m_Plain(8).ToolTipText
            End Get
            Set(ByVal value As String)
                m_Plain(8).ToolTipText = If(value, String.Empty)
                RefreshButtons()
            End Set
        End Property

        Public Property F10ToolTipText As String
            Get
                Return m_Plain(9).ToolTipText
            End Get
            Set(ByVal value As String)
                m_Plain(9).ToolTipText = If(value, String.Empty)
                RefreshButtons()
            End Set
        End Property

        Public Property F11ToolTipText As String
            Get
                Return m_Plain(10).ToolTipText
            End Get
            Set(ByVal value As String)
                m_Plain(10).ToolTipText = If(value, String.Empty)
                RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' As for F1ToolTipText; this tip is attached to button 11 only while the plain set is
        ''' shown.
        ''' </summary>
        Public Property F12ToolTipText As String
            Get
                Return m_Plain(11).ToolTipText
            End Get
            Set(ByVal value As String)
                m_Plain(11).ToolTipText = If(value, String.Empty)
                RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' Shift texts appear on the buttons only while ShowShiftKeys(True) is in effect, but
        ''' PerformKey(1, True) checks this text whatever the bar shows.
        ''' </summary>
        Public Property SF1KeyText As String
            Get
                Return m_Shift(0).Text
            End Get
            Set(ByVal value As String)
                m_Shift(0).Text = If(value, String.Empty)
                RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' Gates Shift+F1 alone; a disabled SF1 that has a text is drawn greyed as "SF1" while the
        ''' Shift set is shown.
        ''' </summary>
        Public Property SF1Enabled As Boolean
            Get
                Return m_Shift(0).Enabled
            End Get
            Set(ByVal value As Boolean)
                m_Shift(0).Enabled = value
                RefreshButtons()
            End Set
        End Property

        Public Property SF2KeyText As String
            Get
                Return m_Shift(1).Text
            End Get
            Set(ByVal value As String)
                m_Shift(1).Text = If(value, String.Empty)
                RefreshButtons()
            End Set
        End Property

        Public Property SF2Enabled As Boolean
            Get
                Return m_Shift(1).Enabled
            End Get
            Set(ByVal value As Boolean)
                m_Shift(1).Enabled = value
                RefreshButtons()
            End Set
        End Property

        Public Property SF3KeyText As String
            Get
                Return m_Shift(2).Text
            End Get
            Set(ByVal value As String)
                m_Shift(2).Text = If(value, String.Empty)
                RefreshButtons()
            End Set
        End Property

        Public Property SF3Enabled As Boolean
            Get
                Return m_Shift(2).Enabled
            End Get
            Set(ByVal value As Boolean)
                m_Shift(2).Enabled = value
                RefreshButtons()
            End Set
        End Property

        Public Property SF4KeyText As String
            Get
                Return m_Shift(3).Text
            End Get
            Set(ByVal value As String)
                m_Shift(3).Text = If(value, String.Empty)
                RefreshButtons()
            End Set
        End Property

        Public Property SF4Enabled As Boolean
            Get
                Return m_Shift(3).Enabled
            End Get
            Set(ByVal value As Boolean)
                m_Shift(3).Enabled = value
                RefreshButtons()
            End Set
        End Property

        Public Property SF5KeyText As String
            Get
                Return m_Shift(4).Text
            End Get
            Set(ByVal value As String)
                m_Shift(4).Text = If(value, String.Empty)
                RefreshButtons()
            End Set
        End Property

        Public Property SF5Enabled As Boolean
            Get
                Return m_Shift(4).Enabled
            End Get
            Set(ByVal value As Boolean)
                m_Shift(4).Enabled = value
                RefreshButtons()
            End Set
        End Property

        Public Property SF6KeyText As String
            Get
                Return m_Shift(5).Text
            End Get
            Set(ByVal value As String)
                m_Shift(5).Text = If(value, String.Empty)
                RefreshButtons()
            End Set
        End Property

        Public Property SF6Enabled As Boolean
            Get
                Return m_Shift(5).Enabled
            End Get
            Set(ByVal value As Boolean)
                m_Shift(5).Enabled = value
                RefreshButtons()
            End Set
        End Property

        Public Property SF7KeyText As String
            Get
                Return m_Shift(6).Text
            End Get
            Set(ByVal value As String)
                m_Shift(6).Text = If(value, String.Empty)
                RefreshButtons()
            End Set
        End Property

        Public Property SF7Enabled As Boolean
            Get
                Return m_Shift(6).Enabled
            End Get
            Set(ByVal value As Boolean)
                m_Shift(6).Enabled = value
                RefreshButtons()
            End Set
        End Property

        Public Property SF8KeyText As String
            Get
                Return m_Shift(7).Text
            End Get
            Set(ByVal value As String)
                m_Shift(7).Text = If(value, String.Empty)
                RefreshButtons()
            End Set
        End Property

        Public Property SF8Enabled As Boolean
            Get
                Return m_Shift(7).Enabled
            End Get
            Set(ByVal value As Boolean)
                m_Shift(7).Enabled = value
                RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' SF9 (slot 8) shares button 9 with F9; which of the two the button shows and fires
        ''' depends only on m_ShiftShown and on the Shift state at the click.
        ''' </summary>
        Public Property SF9KeyText As String
            Get
                Return m_Shift(8).Text
            End Get
            Set(ByVal value As String)
                m_Shift(8).Text = If(value, String.Empty)
                RefreshButtons()
            End Set
        End Property

        Public Property SF9Enabled As Boolean
            Get
                Return m_Shift(8).Enabled
            End Get
            Set(ByVal value As Boolean)
                m_Shift(8).Enabled = value
                RefreshButtons()
            End Set
        End Property

        Public Property SF10KeyText As String
            Get
                Return m_Shift(9).Text
            End Get
            Set(ByVal value As String)
                m_Shift(9).Text = If(value, String.Empty)
                RefreshButtons()
            End Set
        End Property

        Public Property SF10Enabled As Boolean
            Get
                Return m_Shift(9).Enabled
            End Get
            Set(ByVal value As Boolean)
                m_Shift(9).Enabled = value
                RefreshButtons()
            End Set
        End Property

        Public Property SF11KeyText As String
            Get
                Return m_Shift(10).Text
            End Get
            Set(ByVal value As String)
                m_Shift(10).Text = If(value, String.Empty)
                RefreshButtons()
            End Set
        End Property

        Public Property SF11Enabled As Boolean
            Get
                Return m_Shift(10).Enabled
            End Get
            Set(ByVal value As Boolean)
                m_Shift(10).Enabled = value
                RefreshButtons()
            End Set
        End Property

        Public Property SF12KeyText As String
            Get
                Return m_Shift(11).Text
            End Get
            Set(ByVal value As String)
                m_Shift(11).Text = If(value, String.Empty)
                RefreshButtons()
            End Set
        End Property

        ''' <summary>
        ''' The last of the Shift flags; like every setter above, it redraws all twelve buttons, so
        ''' setting many keys in a row redraws the bar once per property.
        ''' </summary>
        Public Property SF12Enabled As Boolean
            Get
                Return m_Shift(11).Enabled
            End Get
            Set(ByVal value As Boolean)
                m_Shift(11).Enabled = value
                RefreshButtons()
            End Set
        End Property

        ''' <summary>Fires key F(number), or Shift+F(number): True when the key is enabled and has a text.</summary>
        Public Function PerformKey(ByVal number As Integer, ByVal shift As Boolean) As Boolean
            ' Numbers outside 1..12 fire nothing and return False, so the index below always falls
            ' in 0..11.
            If number < 1 OrElse number > 12 Then Return False
            ' The set is chosen by the shift argument, not by what the bar shows: PerformKey(3,
            ' True) checks Shift+F3 even while the plain texts are displayed.
            Dim info As KeyInfo = If(shift, m_Shift(number - 1), m_Plain(number - 1))
            ' Three gates, all needed: the key's own flag, a non-empty text and the whole bar
            ' being enabled. Example: F5 with the text "Search" and F5Enabled True on an enabled
            ' bar passes; the same key with an empty text returns False and raises nothing.
            If Not info.Enabled OrElse String.IsNullOrEmpty(info.Text) OrElse Not Me.Enabled Then Return False
            ' The general event is raised first, so the form's handler runs before any FnKeyDown
            ' subscriber.
            RaiseEvent FunctionKeyDown(number, shift)
            ' Exactly one of the twenty-four specific events follows, picked by number and shift.
            Select Case number
                Case 1 : If shift Then RaiseEvent SF1KeyDown() Else RaiseEvent F1KeyDown()
                Case 2 : If shift Then RaiseEvent SF2KeyDown() Else RaiseEvent F2KeyDown()
                Case 3 : If shift Then RaiseEvent SF3KeyDown() Else RaiseEvent F3KeyDown()
                Case 4 : If shift Then RaiseEvent SF4KeyDown() Else RaiseEvent F4KeyDown()
                Case 5 : If shift Then RaiseEvent SF5KeyDown() Else RaiseEvent F5KeyDown()
                Case 6 : If shift Then RaiseEvent SF6KeyDown() Else RaiseEvent F6KeyDown()
                Case 7 : If shift Then RaiseEvent SF7KeyDown() Else RaiseEvent F7KeyDown()
                Case 8 : If shift Then RaiseEvent SF8KeyDown() Else RaiseEvent F8KeyDown()
                Case 9 : If shift Then RaiseEvent SF9KeyDown() Else RaiseEvent F9KeyDown()
                Case 10 : If shift Then RaiseEvent SF10KeyDown() Else RaiseEvent F10KeyDown()
                Case 11 : If shift Then RaiseEvent SF11KeyDown() Else RaiseEvent F11KeyDown()
                Case 12 : If shift Then RaiseEvent SF12KeyDown() Else RaiseEvent F12KeyDown()
            End Select
            ' True means that both the general and the specific event were raised for this key.
            Return True
        End Function

        ''' <summary>Shows the Shift texts while Shift is held (the form calls this on its key events).</summary>
        Friend Sub ShowShiftKeys(ByVal shift As Boolean)
            ' A repeated call with the same state returns early, so calling this on every key
            ' event redraws the bar only when the Shift state actually changes.
            If m_ShiftShown = shift Then Return
            m_ShiftShown = shift
            RefreshButtons()
        End Sub

        Private Sub Button_Click(ByVal sender As Object, ByVal e As EventArgs)
            ' Shift counts as held when the bar already shows the Shift texts or when the Shift
            ' key is down at the click: with the plain set shown, a Shift+click on button 2 still
            ' fires Shift+F2. The Tag cast relies on the number the constructor stored.
            PerformKey(CInt(DirectCast(sender, Button).Tag), m_ShiftShown OrElse (Control.ModifierKeys And Keys.Shift) = Keys.Shift)
        End Sub

        Private Sub RefreshButtons()
            For i As Integer = 0 To 11
                ' The displayed set follows m_ShiftShown alone; the keyboard's Shift state is not
                ' read here.
                Dim info As KeyInfo = If(m_ShiftShown, m_Shift(i), m_Plain(i))
                ' Example: F5 with the text "Search" is shown as "F5" above "Search"; in the Shift
                ' set the prefix becomes "SF", as in "SF5".
                Dim btn As Button = m_Buttons(i)
                ' The designers set unused keys' texts to Nothing: an empty key.
                Dim text As String = If(info.Text, String.Empty)
                ' A two-line text shares its first line with the key's name.
                btn.Text = If(m_ShiftShown, "SF", "F") & (i + 1).ToString() & If(text.Contains(vbLf), " ", vbCrLf) & text
                ' A button is clickable only for an enabled key that has a text, matching two of
                ' PerformKey's gates; the bar's own Enabled state is left to the control itself.
                btn.Enabled = info.Enabled AndAlso text <> String.Empty
                ' The tip is set again on every redraw so that it follows the displayed set; the
                ' If guards against a Nothing tip, though the setters already store empty strings.
                m_ToolTip.SetToolTip(btn, If(info.ToolTipText, String.Empty))
            Next
        End Sub

        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            MyBase.OnLayout(e)
            ' Layout may run from the constructor before all twelve buttons exist; until then
            ' there is nothing consistent to place.
            If m_Buttons.Contains(Nothing) Then Return
            ' Four groups of three keys, with a small gap between the groups.
            Dim gap As Integer = 6
            ' Thirty pixels are held back for the gaps and the rest is split twelve ways; the Max
            ' keeps a width of at least 1 on a very narrow bar.
            Dim width As Integer = Math.Max(1, (Me.ClientSize.Width - gap * 5) \ 12)
            For i As Integer = 0 To 11
                ' i \ 4 puts the buttons into three groups of four (F1-F4, F5-F8, F9-F12), each
                ' group shifted one gap further right; each button is drawn one pixel narrower
                ' than its slot, one pixel below the top and two pixels shorter than the bar.
                m_Buttons(i).SetBounds(gap + i * width + (i \ 4) * gap, 1, width - 1, Math.Max(1, Me.ClientSize.Height - 2))
            Next
        End Sub

    End Class

End Namespace
