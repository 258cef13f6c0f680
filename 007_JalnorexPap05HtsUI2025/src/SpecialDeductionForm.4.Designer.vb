Imports Jalnorex.Pap05.Framework.UI

Partial Class frmHtsB06x06
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

End Class
