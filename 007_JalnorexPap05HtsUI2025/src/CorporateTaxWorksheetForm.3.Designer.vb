Partial Public Class CorporateTaxWorksheetForm
    Inherits frmHtsTreePageBase

End Class
