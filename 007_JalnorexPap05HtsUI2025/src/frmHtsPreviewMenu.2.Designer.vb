Partial Class frmHtsPreviewMenu
    Inherits frmHtsTreePageBase

End Class
