Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms

Namespace Pap05.Framework.UI

    ''' <summary>
    ''' The quick-help strip of a menu: four buttons (Q1..Q4: features, flow, sample forms, Q&amp;A) that open the
    ''' help documents QuickHelp1..4.pdf of the help folder. IsResizeItems spreads the buttons over the width.
    ''' </summary>
    Public Class JalnorexQuickHelp
        Inherits UserControl

        ''' <summary>
        ''' The four buttons in Q1..Q4 order; each button's Tag is its index plus one, and that
        ''' number picks the help file it opens.
        ''' </summary>
        Private ReadOnly m_Buttons(3) As Button

        Public Sub New()
            For i As Integer = 0 To 3
                Dim btn As New Button With {.Tag = i + 1, .Size = New Size(140, 56)}
                AddHandler btn.Click, AddressOf Button_Click
                m_Buttons(i) = btn
                Me.Controls.Add(btn)
            Next
            ' Q4 starts disabled, and only Q4Enabled turns it on.
            m_Buttons(3).Enabled = False
        End Sub

        Public Property Q1Text As String
            Get
                Return m_Buttons(0).Text
            End Get
            Set(ByVal value As String)
                m_Buttons(0).Text = value
            End Set
        End Property

        Public Property Q2Text As String
            Get
                Return m_Buttons(1).Text
            End Get
            Set(ByVal value As String)
                m_Buttons(1).Text = value
            End Set
        End Property

        Public Property Q3Text As String
            Get
                Return m_Buttons(2).Text
            End Get
            Set(ByVal value As String)
                m_Buttons(2).Text = value
            End Set
        End Property

        Public Property Q4Text As String
            Get
                Return m_Buttons(3).Text
            End Get
            Set(ByVal value As String)
                m_Buttons(3).Text = value
            End Set
        End Property

        Public Property Q4Enabled As Boolean
            Get
                Return m_Buttons(3).Enabled
            End Get
            Set(ByVal value As Boolean)
                m_Buttons(3).Enabled = value
            End Set
        End Property

        Public Property IsResizeItems As Boolean

        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            MyBase.OnLayout(e)
            ' Controls.Add inside the constructor's loop can lay the control out while later slots
            ' are still Nothing, so nothing is placed until all four buttons exist.
            If m_Buttons.Contains(Nothing) Then Return
            Dim gap As Integer = 8
            ' With IsResizeItems the width is split into four buttons and five gaps (left edge,
            ' three between, right edge): a client width of 600 gives (600 - 40) \ 4 = 140.
            ' Math.Max keeps a narrow control from giving zero or negative sizes.
            Dim width As Integer = If(IsResizeItems, Math.Max(1, (Me.ClientSize.Width - gap * 5) \ 4), m_Buttons(0).Width)
            Dim height As Integer = If(IsResizeItems, Math.Max(1, Me.ClientSize.Height - gap * 2), m_Buttons(0).Height)
            For i As Integer = 0 To 3
                ' Buttons sit side by side at x = gap + i * (width + gap); with width 140 that is
                ' x = 8, 156, 304 and 452.
                m_Buttons(i).SetBounds(gap + i * (width + gap), gap, width, height)
            Next
        End Sub

        Private Sub Button_Click(ByVal sender As Object, ByVal e As EventArgs)
            ' The Tag (1 to 4) fills in the file name, so Q3 opens QuickHelp3.pdf under the help
            ' folder's path.
            Dim file As String = PathInfo.GetHelpChmPath() & String.Format("QuickHelp{0}.pdf", DirectCast(sender, Button).Tag)
            ' A missing document only shows a message naming its path; nothing is started.
            If Not System.IO.File.Exists(file) Then
                UIUtil.ShowInfomationMessage(String.Format("ヘルプ {0} がありません。", file))
                Return
            End If
            ' Process.Start opens the PDF with the viewer the system associates with it.
            Process.Start(file)
        End Sub

    End Class

End Namespace
