' Sets three base-class flags before the designer builds the form, and frees the designer's
' component container on disposal.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data

Partial Public Class frmHtsC06x05x03
    Inherits frmHtsTreePageBase

#Region "Constructor"
    Public Sub New()

        ' These are set before InitializeComponent, so they already hold during designer setup.
        scrollControlKbn = True
        isPageAfterSelect = False
        isCboSelectedIndexChanged = False

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub
#End Region

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when the designer added no components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
