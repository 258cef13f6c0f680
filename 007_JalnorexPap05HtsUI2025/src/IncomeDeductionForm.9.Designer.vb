Partial Class frmHtsB03x01f
    Inherits frmHtsTreePageBase

End Class
