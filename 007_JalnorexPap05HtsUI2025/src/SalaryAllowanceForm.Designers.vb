Partial Class frmHtsB06x24
    Inherits frmHtsTreePageBase

End Class
