' Holds the form's selection and reload state, plus three IME converter objects created with the
' form, and disposes designer components on teardown.
Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsC20
	Inherits frmHtsTreePageBase

    Private selectedTodoufukenCode As String = ""  ''副検索画面で選択都道府県コード
    Private isPageAfterSelect As Boolean = False  ''画面は更新処理後、画面の再読込状態のフラグ
    Friend WithEvents HojinFurigana As GrapeCity.Win.Input.Ime = New GrapeCity.Win.Input.Ime  ''法人名（フリガナ）変換フラグ
    Friend WithEvents DaihyoFurigana As GrapeCity.Win.Input.Ime = New GrapeCity.Win.Input.Ime  ''代表者名（フリガナ）変換フラグ
    Friend WithEvents KeiriSekininshaFurigana As GrapeCity.Win.Input.Ime = New GrapeCity.Win.Input.Ime  ''経理責任者名（フリガナ）変換フラグ

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit dispose, and only if the designer created a
        ' container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base class is always called, even during finalization.
        MyBase.Dispose(disposing)
    End Sub

End Class
