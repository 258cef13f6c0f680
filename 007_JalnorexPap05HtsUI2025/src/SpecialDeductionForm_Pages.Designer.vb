Partial Class frmHtsB06x06
    Inherits frmHtsTreePageBase

End Class
