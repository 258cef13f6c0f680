Imports Jalnorex.Pap05.Framework.UI
Partial Public Class frmHtsB06x06
    Inherits frmHtsTreePageBase

End Class
