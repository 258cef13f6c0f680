Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsB06x02x02
    Inherits frmHtsTreePageBase

#Region "リソースフィールド"
#End Region

End Class
