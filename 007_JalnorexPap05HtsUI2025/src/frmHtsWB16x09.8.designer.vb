Partial Class frmHtsWB16x09
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase3

End Class
