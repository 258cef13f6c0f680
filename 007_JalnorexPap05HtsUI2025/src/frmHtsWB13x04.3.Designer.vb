Partial Class frmHtsWB13x04
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase3

End Class
