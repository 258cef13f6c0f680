''' <summary>
''' Windows form whose constructor runs only the designer's InitializeComponent setup and adds
''' nothing else.
''' </summary>
Public Class frmHtsWB13x03

    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()


        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

End Class
