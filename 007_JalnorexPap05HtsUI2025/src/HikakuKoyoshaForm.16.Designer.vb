Partial Public Class frmHtsB06x24f1
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

End Class
