Imports System.Windows.Forms

Namespace Pap05.Framework.UI

    ''' <summary>Base of a sub system's menu: a screen with a status bar at its foot, under the function keys.</summary>
    Public Class MenuBase
        Inherits FormBase

        Protected Friend WithEvents staMenu As JalnorexStatusBar

        Public Sub New()
            MyBase.New()
            Me.staMenu = New JalnorexStatusBar()
            Me.staMenu.Name = "staMenu"
            Me.staMenu.Dock = DockStyle.Bottom
            Me.Controls.Add(Me.staMenu)
            Me.uclBaseFunction.F12KeyText = "終了"
        End Sub

        ''' <summary>What the designer recorded for the program's update check.</summary>
        Public ReadOnly Property UpdateCheckInfos As New ArrayList()

    End Class

End Namespace
