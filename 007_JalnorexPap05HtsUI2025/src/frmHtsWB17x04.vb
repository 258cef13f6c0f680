' Designer side of a tree-page form: the constructor builds controls through InitializeComponent,
' and Dispose frees the components container before the base class cleans up.
Imports Jalnorex.Pap05.Framework.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsWB17x04
    Inherits frmHtsTreePageBase3

    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components may still be Nothing here, and it is only freed on an explicit dispose, not
        ' during finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
