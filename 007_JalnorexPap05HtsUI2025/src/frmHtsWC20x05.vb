''' <summary>
''' Adds no logic; its controls, dataset ID and report class are set in InitializeComponent.
''' </summary>
Public Class frmHtsWC20x05

#Region "ページの基本処理"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

#End Region

End Class
