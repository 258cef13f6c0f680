' Partial form class whose constructor builds the designer layout and holds starting paging and
' sort flags, and whose Dispose releases designer components before base cleanup.
Partial Public Class frmHtsB05x01
    Inherits frmHtsTreePageBase

    Public Sub New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '<AddsJalnorex> 初期化処理をこのブロック内に追加してください。
        '</AddsJalnorex>

    End Sub

    '<AddsJalnorex> メンバー変数・定数やロジックを追加・宣言する場合は、この部分内に追加してください。
    Private IsSortMeisai As Boolean = False
    Private MeisaiTopRow As Integer = 0
    Private MeisaiTop As Integer = 0
    Private MeisaiEnd As Integer = 7
    Private MeisaiPage As Integer = 1
    Private isFunctionShoriKbn As Boolean = False
    '</AddsJalnorex>

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when the designer registered none, so the check avoids a null
        ' call.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths so the base form always finishes its own cleanup.
        MyBase.Dispose(disposing)
    End Sub

End Class
