' Creates the form with isPageAfterSelect set to False before designer setup, and frees designer
' components only on explicit disposal.
Partial Public Class frmHtsC06x05x03x02
    Inherits frmHtsTreePageBase

#Region "コンストラクタ"

    ''' <summary>
    ''' デフォルトコンストラクタ
    ''' </summary>
    Public Sub New()

        ' Set before InitializeComponent, so the flag already reads False while the designer's
        ' controls are built.
        isPageAfterSelect = False

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#End Region

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Skipped during finalization, when disposing is False, or when the designer created no
        ' container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base cleanup runs in every case.
        MyBase.Dispose(disposing)
    End Sub

End Class
