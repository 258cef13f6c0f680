Partial Public Class frmHtsC06
    Inherits frmHtsTreePageBase

End Class
