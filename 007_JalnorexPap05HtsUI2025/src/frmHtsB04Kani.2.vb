' Part of the form's partial class: the constructor clears isFunctionShoriKbn before building the
' designer controls, and Dispose releases the designer components before the base class cleans up.
Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Common.Data2025
Imports Jalnorex.Pap05.Gsk.Data
Imports Jalnorex.Pap05.Common.UI
Imports Jalnorex.Pap05.Report.Engine
Imports Jalnorex.Pap05.Common.Data

Partial Public Class frmHtsB04Kani
    Inherits frmHtsTreePageBase

    Public Sub New()
        isFunctionShoriKbn = False

        ''フォームの設計に必要です。
        InitializeComponent()

    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call, and only if the
        ' designer created any.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base cleanup runs whether or not disposing is True.
        MyBase.Dispose(disposing)
    End Sub

End Class
