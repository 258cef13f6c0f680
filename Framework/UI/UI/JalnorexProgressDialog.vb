Imports System.Drawing
Imports System.Windows.Forms

Namespace Pap05.Framework.UI

    ''' <summary>A small window shown during long work: its title, a moving bar and, with UseWaitMessage, its message.</summary>
    Public Class JalnorexProgressDialog
        Inherits Form

        Private ReadOnly lblMessage As New Label()
        Private ReadOnly barProgress As New ProgressBar()

        Public Sub New()
            Me.FormBorderStyle = FormBorderStyle.FixedDialog
            Me.ControlBox = False
            Me.ShowInTaskbar = False
            Me.StartPosition = FormStartPosition.CenterScreen
            Me.ClientSize = New Size(360, 110)
            lblMessage.SetBounds(12, 10, 336, 56)
            lblMessage.Visible = False
            barProgress.SetBounds(12, 74, 336, 20)
            barProgress.Style = ProgressBarStyle.Marquee
            Me.Controls.Add(lblMessage)
            Me.Controls.Add(barProgress)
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

        ''' <summary>Shows the message above the bar.</summary>
        Public Property UseWaitMessage As Boolean
            Get
                Return lblMessage.Visible
            End Get
            Set(ByVal value As Boolean)
                lblMessage.Visible = value
            End Set
        End Property

        Protected Overrides Sub OnShown(ByVal e As EventArgs)
            MyBase.OnShown(e)
            ' The work runs on the UI thread after Show: paint once before it starts.
            Me.Refresh()
        End Sub

    End Class

End Namespace
