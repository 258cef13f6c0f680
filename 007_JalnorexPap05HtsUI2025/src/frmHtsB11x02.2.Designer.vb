Partial Class frmHtsB11x02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

End Class
