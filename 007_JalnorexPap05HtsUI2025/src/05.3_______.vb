Partial Public Class CorporateTaxPage
    Inherits frmHtsTreePageBase


End Class
