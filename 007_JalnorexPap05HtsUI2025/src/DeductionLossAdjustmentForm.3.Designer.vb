Partial Class frmHtsB07x03
    Inherits frmHtsTreePageBase

End Class
