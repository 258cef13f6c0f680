Partial Public Class frmHtsC06x09
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    Public Sub New()
        isPageAfterSelect = False
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
