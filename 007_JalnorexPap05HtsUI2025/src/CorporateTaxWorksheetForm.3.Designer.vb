Partial Public Class frmHtsB03x01
    Inherits frmHtsTreePageBase

End Class
