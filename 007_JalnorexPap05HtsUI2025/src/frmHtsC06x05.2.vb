' Form on the tree page base that builds its controls at construction and frees its designer
' components when disposed.
Partial Public Class frmHtsC06x05
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '----イベント処理中判定用変数(再帰呼び出し対策)
    Private isPageAfterSelect As Boolean = False            'PageAfterSelectイベント処理中フラグ
    Private iscboSelectedIndexChanged As Boolean = False    'cboSelectedIndexChangedイベント処理中フラグ

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Freed only on explicit disposal and only when a components container exists.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
