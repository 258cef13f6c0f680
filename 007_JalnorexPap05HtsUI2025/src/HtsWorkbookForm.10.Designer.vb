Partial Public Class frmHtsWB09x02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase3

End Class
