Partial Class frmHtsB16x08
    Inherits frmHtsTreePageBase

End Class
