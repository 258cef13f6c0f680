Partial Class frmHtsB16x10
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

End Class
