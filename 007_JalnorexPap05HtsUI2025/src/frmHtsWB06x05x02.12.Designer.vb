Partial Class frmHtsWB06x05x02
    Inherits frmHtsTreePageBase3

End Class
