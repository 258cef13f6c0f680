Imports Jalnorex.Pap05.Framework.UI

Partial Class frmHtsB06x03
    Inherits frmHtsTreePageBase

End Class
