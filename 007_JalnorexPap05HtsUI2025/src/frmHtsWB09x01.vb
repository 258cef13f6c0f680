''' <summary>
''' InitializeComponent creates the thirteen amount editors and sets the data set and report names.
''' </summary>
Public Class frmHtsWB09x01
    Inherits frmHtsTreePageBase3

#Region "コンストラクタ"

    Public Sub New()

        ' この呼び出しは Windows フォーム デザイナーで必要です。
        InitializeComponent()

    End Sub

#End Region

End Class
