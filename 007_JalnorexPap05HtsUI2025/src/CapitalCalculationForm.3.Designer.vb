Partial Class frmHtsC06x05x02x03
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

End Class
