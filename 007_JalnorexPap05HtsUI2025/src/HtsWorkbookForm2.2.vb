Partial Public Class frmHtsWB12x13
    Inherits frmHtsTreePageBase3
End Class
