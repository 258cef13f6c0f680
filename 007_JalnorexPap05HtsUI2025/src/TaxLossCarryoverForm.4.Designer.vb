Imports Jalnorex.Pap05.Framework.UI

Partial Class frmHtsB16x10
    Inherits frmHtsTreePageBase

End Class
