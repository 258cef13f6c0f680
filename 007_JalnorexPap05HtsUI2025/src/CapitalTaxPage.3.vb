Partial Public Class CapitalTaxPage
    Inherits frmHtsTreePageBase

End Class
