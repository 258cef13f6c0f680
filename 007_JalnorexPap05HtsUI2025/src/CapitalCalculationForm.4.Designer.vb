Partial Class frmHtsC06x05x02x03
    Inherits frmHtsTreePageBase

End Class
