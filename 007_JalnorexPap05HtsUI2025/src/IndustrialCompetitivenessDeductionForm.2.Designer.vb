Partial Class frmHtsB06x06f
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

End Class
