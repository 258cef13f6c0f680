Partial Public Class frmHtsB06x03
    Inherits frmHtsTreePageBase

End Class
