Partial Class frmHtsB06x24f1
    Inherits frmHtsTreePageBase

End Class
