Partial Class frmHtsC06x05x06x03
    Inherits Hts.UI2025.frmHtsTreePageBase

End Class
