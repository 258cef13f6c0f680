Partial Public Class frmHtsPreviewMenu
    Inherits frmHtsTreePageBase

End Class
