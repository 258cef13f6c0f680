''' <summary>
''' Data set and report class names are set in the designer file.
''' </summary>
Public Class frmHtsWB13x02
    Inherits frmHtsTreePageBase3

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

End Class
