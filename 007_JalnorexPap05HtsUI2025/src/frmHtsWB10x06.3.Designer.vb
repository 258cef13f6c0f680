Partial Class frmHtsWB10x06
    Inherits frmHtsTreePageBase3

End Class
