Partial Class frmHtsB03x01
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

End Class
