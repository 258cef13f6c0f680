Imports System.Windows.Forms

Namespace Pap05.Framework.UI

    ''' <summary>
    ''' Base of a sub system's menu: a screen with a status bar at its foot, under the function keys. Typing a
    ''' button's two-digit MenuNumber presses that button.
    ''' </summary>
    Public Class MenuBase
        Inherits FormBase

        Protected Friend WithEvents staMenu As JalnorexStatusBar

        ''' <summary>The digits typed so far towards a menu number.</summary>
        Private m_TypedNumber As String = String.Empty

        Public Sub New()
            MyBase.New()
            Me.staMenu = New JalnorexStatusBar()
            Me.staMenu.Name = "staMenu"
            Me.staMenu.Dock = DockStyle.Bottom
            Me.Controls.Add(Me.staMenu)
        End Sub

        ''' <summary>What the designer recorded for the program's update check.</summary>
        Public ReadOnly Property UpdateCheckInfos As New ArrayList()

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse Not Char.IsDigit(e.KeyChar) Then
                m_TypedNumber = String.Empty
                Return
            End If
            m_TypedNumber &= e.KeyChar
            If m_TypedNumber.Length < 2 Then Return
            Dim number As String = m_TypedNumber
            m_TypedNumber = String.Empty
            Dim button As JalnorexMenuButton = FindMenuButton(Me, number)
            If button IsNot Nothing Then
                e.Handled = True
                button.Focus()
                button.PerformClick()
            End If
        End Sub

        Private Shared Function FindMenuButton(ByVal parent As Control, ByVal number As String) As JalnorexMenuButton
            For Each c As Control In parent.Controls
                Dim button As JalnorexMenuButton = TryCast(c, JalnorexMenuButton)
                If button IsNot Nothing AndAlso button.MenuNumber = number AndAlso button.Enabled AndAlso button.Visible Then Return button
                Dim found As JalnorexMenuButton = FindMenuButton(c, number)
                If found IsNot Nothing Then Return found
            Next
            Return Nothing
        End Function

    End Class

End Namespace
