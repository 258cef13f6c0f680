' Designer partial of a tree-page form that declares its label and numeric-editor controls, builds
' them in the constructor and frees the component container on disposal.
Imports Jalnorex.Pap05.Framework.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmHtsC06x06
    Inherits Hts.UI2025.frmHtsTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers bind to these controls with Handles clauses.
    ''' </summary>
    Friend WithEvents lblFusoku9Jo8KoKojogakuShunyuKingakuOnlyNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblFusoku9Jo8KoKojogakuShunyuKingakuOnly2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblFusoku9Jo8KoKojogakuShunyuKingakuOnly As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtFusoku9Jo24KoKojogaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose call and only when it was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed in every case, after the container.
        MyBase.Dispose(disposing)
    End Sub
End Class
