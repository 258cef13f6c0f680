Partial Class frmHtsWC07x03
    Inherits frmHtsTreePageBase3

End Class
