' Holds the form's state fields, builds its designer controls in the constructor, and frees the
' designer container on disposal before the base class cleans up.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports GrapeCity.Win.Input

Partial Public Class frmHtsC06_Old
    Inherits frmHtsTreePageBase

    ' === 編 変数定義 ==========================================================================================
#Region "=== 変数定義 ==="


    Dim syuseiSinkoku As Boolean = False
    Dim guideResult As New GuideResultData

    ' 選択された県コード（特例判定の要素）
    Dim selectedTodoufukenCode As String = ""

    ' okボタンを押してからの処理の有無.
    Dim isPageAfterSelect As Boolean = False

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only explicit disposal frees components; finalizer calls skip this step, and a null
        ' container is ignored.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
