Partial Class frmHtsB07x01
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

End Class
