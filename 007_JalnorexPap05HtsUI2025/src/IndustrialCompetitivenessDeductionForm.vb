' Windows Forms page on the tree page base that builds its designer controls when constructed and
' frees its designer components when disposed.
Imports Jalnorex.Pap05.Framework.UI
Partial Public Class frmHtsB06x06f
    Inherits frmHtsTreePageBase

    Public Sub New()

        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are freed only on explicit disposal, and only when the designer created a
        ' container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
