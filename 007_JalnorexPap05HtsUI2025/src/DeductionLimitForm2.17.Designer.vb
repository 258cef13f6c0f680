Partial Class frmHtsC07x02x01
    Inherits frmHtsTreePageBase


End Class
