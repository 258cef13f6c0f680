Imports System.Windows.Forms

Namespace Pap05.Framework.UI

    ''' <summary>The status bar at the foot of a screen; StatusPanelLoad is the text of its panel.</summary>
    Public Class JalnorexStatusBar
        Inherits StatusStrip

        Private ReadOnly m_Panel As New ToolStripStatusLabel()

        Public Sub New()
            m_Panel.Spring = True
            m_Panel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.Items.Add(m_Panel)
            Me.SizingGrip = False
        End Sub

        Public Property StatusPanelLoad As String
            Get
                Return m_Panel.Text
            End Get
            Set(ByVal value As String)
                m_Panel.Text = value
            End Set
        End Property

    End Class

End Namespace
