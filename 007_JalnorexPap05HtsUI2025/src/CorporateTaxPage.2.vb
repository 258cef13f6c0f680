Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsB05x02
    Inherits frmHtsTreePageBase

End Class
