Partial Class frmHtsB07x01
    Inherits frmHtsTreePageBase

End Class
