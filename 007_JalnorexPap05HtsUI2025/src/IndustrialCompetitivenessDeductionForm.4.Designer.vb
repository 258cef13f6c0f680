Partial Public Class frmHtsB06x06f
    Inherits frmHtsTreePageBase

End Class
