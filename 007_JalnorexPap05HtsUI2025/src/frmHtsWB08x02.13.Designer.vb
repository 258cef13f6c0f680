Partial Public Class frmHtsWB08x02
    Inherits frmHtsTreePageBase3

End Class
