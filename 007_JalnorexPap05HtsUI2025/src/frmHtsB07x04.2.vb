Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Common2.UI


Partial Public Class frmHtsB07x04
    Inherits frmHtsTreePageBase
#Region "レイアウト定義"
#Region "レイアウト定義（結金等更正に響く欠損金等の控除限度計算表）"
#End Region
#End Region

End Class
