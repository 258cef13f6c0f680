Imports System.Drawing
Imports System.Windows.Forms

Namespace Pap05.Framework.UI

    ''' <summary>
    ''' The header strip at the top of a screen: the sub system, the screen's title, the client (number,
    ''' name, kind) and its fiscal year, with the buttons for changing the client and for notifications.
    ''' </summary>
    Public Class JalnorexHeaderControl
        Inherits UserControl

        ''' <summary>
        ''' Each child control is created once, added to Controls in the constructor and positioned
        ''' only in OnLayout, so a new child needs both an Add there and a SetBounds call in
        ''' OnLayout.
        ''' </summary>
        Private ReadOnly lblSubSystem As New Label()
        Private ReadOnly lblTitle As New Label()
        Private ReadOnly lblKomon As New Label()
        Private ReadOnly lblNendo As New Label()
        Private ReadOnly picKanendo As New PictureBox()
        Private ReadOnly btnChangeKomon As New Button()
        Private ReadOnly btnTodokede As New Button()

        ''' <summary>
        ''' The setters store Nothing as String.Empty, so ShowKomon can join and compare these four
        ''' fields without null checks.
        ''' </summary>
        Private m_KomonNumber As String = String.Empty
        Private m_KomonName As String = String.Empty
        Private m_NendoFrom As String = String.Empty
        Private m_NendoTo As String = String.Empty
        Private m_IsDisplayKomonInfo As Boolean = True
        ''' <summary>
        ''' OnLayout reads these flags rather than the buttons' Visible, which in WinForms reads
        ''' False whenever the header itself is not shown, so the period label keeps its place while
        ''' the header is hidden.
        ''' </summary>
        Private m_ShowChangeKomon As Boolean
        Private m_ShowTodokede As Boolean

        Public Sub New()
            ' AutoSize is off so that the sizes OnLayout gives the labels hold whatever their text
            ' is; MiddleLeft centres the text in the full header height.
            For Each lbl As Label In New Label() {lblSubSystem, lblTitle, lblKomon, lblNendo}
                lbl.AutoSize = False
                lbl.TextAlign = ContentAlignment.MiddleLeft
                Me.Controls.Add(lbl)
            Next
            ' The bold font is built from the header's Font once, here, so changing Font
            ' afterwards does not restyle the title.
            lblTitle.Font = New Font(Me.Font, FontStyle.Bold)
            ' Zoom keeps the image's proportions inside the 40-pixel box OnLayout gives it.
            picKanendo.SizeMode = PictureBoxSizeMode.Zoom
            picKanendo.Visible = False
            Me.Controls.Add(picKanendo)
            ' The suite's launcher switches the client and shows notifications; this program has no launcher.
            btnChangeKomon.Text = "顧問先変更"
            ' The IsDisplayBtn properties only change Visible, so a shown button stays disabled
            ' unless Enabled is set elsewhere.
            btnChangeKomon.Enabled = False
            btnChangeKomon.Visible = False
            btnTodokede.Text = "届出"
            btnTodokede.Enabled = False
            btnTodokede.Visible = False
            Me.Controls.Add(btnChangeKomon)
            Me.Controls.Add(btnTodokede)
            ' OnLayout works out every child's bounds from the client size; at 1016 wide with no
            ' buttons shown, the period label starts at x 732.
            Me.Size = New Size(1016, 36)
        End Sub

        ''' <summary>
        ''' ActiveSubSystem and GyomuName read and write the same label, so whichever was set last
        ''' is shown by both.
        ''' </summary>
        Public Property ActiveSubSystem As String
            Get
                Return lblSubSystem.Text
            End Get
            Set(ByVal value As String)
                lblSubSystem.Text = value
            End Set
        End Property

        Public Property GyomuName As String
            Get
                Return lblSubSystem.Text
            End Get
            Set(ByVal value As String)
                lblSubSystem.Text = value
            End Set
        End Property

        Public Property FormTitle As String
            Get
                Return lblTitle.Text
            End Get
            Set(ByVal value As String)
                lblTitle.Text = value
            End Set
        End Property

        ''' <summary>
        ''' All four client and fiscal year setters rebuild both texts through ShowKomon, so they
        ''' may be set in any order.
        ''' </summary>
        Public Property KomonNumber As String
            Get
                Return m_KomonNumber
            End Get
            Set(ByVal value As String)
                m_KomonNumber = If(value, String.Empty)
                ShowKomon()
            End Set
        End Property

        Public Property KomonName As String
            Get
                Return m_KomonName
            End Get
            Set(ByVal value As String)
                m_KomonName = If(value, String.Empty)
                ShowKomon()
            End Set
        End Property

        ''' <summary>
        ''' Only stored; nothing in this control reads it or changes KubunColor from it.
        ''' </summary>
        Public Property KomonKubun As Integer

        Public Property NendoFrom As String
            Get
                Return m_NendoFrom
            End Get
            Set(ByVal value As String)
                m_NendoFrom = If(value, String.Empty)
                ShowKomon()
            End Set
        End Property

        Public Property NendoTo As String
            Get
                Return m_NendoTo
            End Get
            Set(ByVal value As String)
                m_NendoTo = If(value, String.Empty)
                ShowKomon()
            End Set
        End Property

        ''' <summary>
        ''' Hides the client and period labels only; OnLayout still gives them bounds, so showing
        ''' them again needs no new layout.
        ''' </summary>
        Public Property IsDisplayKomonInfo As Boolean
            Get
                Return m_IsDisplayKomonInfo
            End Get
            Set(ByVal value As Boolean)
                m_IsDisplayKomonInfo = value
                lblKomon.Visible = value
                lblNendo.Visible = value
            End Set
        End Property

        ''' <summary>A past fiscal year (Kanendo) shows KanendoImage.</summary>
        Public Property IsKanendo As Boolean
            Get
                Return picKanendo.Visible
            End Get
            Set(ByVal value As Boolean)
                picKanendo.Visible = value
            End Set
        End Property

        Public Property KanendoImage As Image
            Get
                Return picKanendo.Image
            End Get
            Set(ByVal value As Image)
                picKanendo.Image = value
            End Set
        End Property

        ''' <summary>
        ''' PerformLayout reruns OnLayout so the period label moves to the new right edge at once.
        ''' </summary>
        Public Property IsDisplayBtnChangeKomon As Boolean
            Get
                Return m_ShowChangeKomon
            End Get
            Set(ByVal value As Boolean)
                m_ShowChangeKomon = value
                btnChangeKomon.Visible = value
                PerformLayout()
            End Set
        End Property

        Public Property IsDisplayBtnTodokede As Boolean
            Get
                Return m_ShowTodokede
            End Get
            Set(ByVal value As Boolean)
                m_ShowTodokede = value
                btnTodokede.Visible = value
                PerformLayout()
            End Set
        End Property

        Public Property SubSystemColor As Color
            Get
                Return lblSubSystem.BackColor
            End Get
            Set(ByVal value As Color)
                lblSubSystem.BackColor = value
            End Set
        End Property

        Public Property KubunColor As Color
            Get
                Return lblKomon.BackColor
            End Get
            Set(ByVal value As Color)
                lblKomon.BackColor = value
            End Set
        End Property

        Public Property ColumnColor As Color
            Get
                Return lblNendo.BackColor
            End Get
            Set(ByVal value As Color)
                lblNendo.BackColor = value
            End Set
        End Property

        Private Sub ShowKomon()
            ' Trim drops the joining space when a part is empty: number "123" with an empty name
            ' gives "123", not "123 ".
            lblKomon.Text = (m_KomonNumber & " " & m_KomonName).Trim()
            ' With NendoFrom "A" and NendoTo empty the text is "A ～ "; only when both are empty is
            ' the label blank, so a lone tilde never shows.
            lblNendo.Text = If(m_NendoFrom = String.Empty AndAlso m_NendoTo = String.Empty, String.Empty, m_NendoFrom & " ～ " & m_NendoTo)
        End Sub

        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim h As Integer = Me.ClientSize.Height
            lblSubSystem.SetBounds(2, 0, 120, h)
            lblTitle.SetBounds(124, 0, 300, h)
            ' Math.Max keeps each height at least 1; in a header 3 pixels high, h - 4 would be -1.
            picKanendo.SetBounds(426, 2, 40, Math.Max(1, h - 4))
            btnTodokede.SetBounds(Me.ClientSize.Width - 60, 4, 56, Math.Max(1, h - 8))
            btnChangeKomon.SetBounds(Me.ClientSize.Width - 156, 4, 92, Math.Max(1, h - 8))
            ' The period ends where the shown buttons begin (labels lie above the buttons).
            Dim right As Integer = Me.ClientSize.Width
            If m_ShowTodokede Then right = btnTodokede.Left
            ' ChangeKomon is checked second because it lies further left, so with both buttons
            ' shown its Left (860 at width 1016) is the edge.
            If m_ShowChangeKomon Then right = btnChangeKomon.Left
            ' The period label is at least 190 wide and ends 2 pixels before the edge, but never
            ' starts right of 732: with no buttons, Min(732, 824) gives 732 and width 282; with
            ' both buttons, Min(732, 668) gives 668 and width 190.
            Dim nendoLeft As Integer = Math.Min(732, right - 2 - 190)
            lblNendo.SetBounds(nendoLeft, 0, Math.Max(1, right - 2 - nendoLeft), h)
            ' The client label fills from 470, just past the image box (426 + 40), to 2 pixels
            ' before the period label: 668 - 472 gives a width of 196 when both buttons are shown.
            lblKomon.SetBounds(470, 0, Math.Max(1, nendoLeft - 472), h)
        End Sub

    End Class

End Namespace
