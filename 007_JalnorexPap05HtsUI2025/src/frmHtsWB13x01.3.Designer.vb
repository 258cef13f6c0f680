Partial Class frmHtsWB13x01
    Inherits frmHtsTreePageBase3

End Class
