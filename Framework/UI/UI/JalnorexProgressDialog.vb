Imports System.Drawing
Imports System.Windows.Forms

Namespace Pap05.Framework.UI

    ''' <summary>
    ''' A small window shown during long work: its title, its message and a bar. With UseWaitMessage (or UseTimer) the bar
    ''' only moves to show that work goes on; otherwise it shows Value of Maximum, as a figure too when TextVisible.
    ''' </summary>
    Public Class JalnorexProgressDialog
        Inherits Form

        Private ReadOnly lblMessage As New Label()
        Private ReadOnly lblPercent As New Label()
        Private ReadOnly barProgress As New ProgressBar()
        Private m_UseWaitMessage As Boolean
        Private m_UseTimer As Boolean

        Public Sub New()
            Me.FormBorderStyle = FormBorderStyle.FixedDialog
            Me.ControlBox = False
            Me.ShowInTaskbar = False
            Me.StartPosition = FormStartPosition.CenterScreen
            Me.ClientSize = New Size(360, 110)
            lblMessage.SetBounds(12, 10, 336, 56)
            barProgress.SetBounds(12, 74, 290, 20)
            lblPercent.SetBounds(306, 74, 48, 20)
            lblPercent.TextAlign = ContentAlignment.MiddleRight
            lblPercent.Visible = False
            Me.Controls.AddRange(New Control() {lblMessage, barProgress, lblPercent})
        End Sub

        Public Property Title As String
            Get
                Return Me.Text
            End Get
            Set(ByVal value As String)
                Me.Text = value
            End Set
        End Property

        Public Property Message As String
            Get
                Return lblMessage.Text
            End Get
            Set(ByVal value As String)
                lblMessage.Text = value
            End Set
        End Property

        ''' <summary>The work has no measure: the bar only shows that it goes on.</summary>
        Public Property UseWaitMessage As Boolean
            Get
                Return m_UseWaitMessage
            End Get
            Set(ByVal value As Boolean)
                m_UseWaitMessage = value
                ShowStyle()
            End Set
        End Property

        ''' <summary>The bar moves by itself.</summary>
        Public Property UseTimer As Boolean
            Get
                Return m_UseTimer
            End Get
            Set(ByVal value As Boolean)
                m_UseTimer = value
                ShowStyle()
            End Set
        End Property

        ''' <summary>The bar's look (a continuous bar).</summary>
        Public Property Style As Infragistics.Win.UltraWinProgressBar.ProgressBarStyle

        ''' <summary>The share done shows as a figure beside the bar.</summary>
        Public Property TextVisible As Boolean
            Get
                Return lblPercent.Visible
            End Get
            Set(ByVal value As Boolean)
                lblPercent.Visible = value
            End Set
        End Property

        Public Property Maximum As Integer
            Get
                Return barProgress.Maximum
            End Get
            Set(ByVal value As Integer)
                barProgress.Maximum = System.Math.Max(1, value)
                ShowValue()
            End Set
        End Property

        Public Property Value As Integer
            Get
                Return barProgress.Value
            End Get
            Set(ByVal value As Integer)
                barProgress.Value = System.Math.Max(barProgress.Minimum, System.Math.Min(barProgress.Maximum, value))
                ShowValue()
            End Set
        End Property

        Private Sub ShowStyle()
            barProgress.Style = If(m_UseWaitMessage OrElse m_UseTimer, ProgressBarStyle.Marquee, ProgressBarStyle.Continuous)
        End Sub

        Private Sub ShowValue()
            lblPercent.Text = String.Format("{0}%", barProgress.Value * 100 \ barProgress.Maximum)
            Me.Refresh()
        End Sub

        Protected Overrides Sub OnShown(ByVal e As EventArgs)
            MyBase.OnShown(e)
            ' The work runs on the UI thread after Show: paint once before it starts.
            Me.Refresh()
        End Sub

    End Class

End Namespace
