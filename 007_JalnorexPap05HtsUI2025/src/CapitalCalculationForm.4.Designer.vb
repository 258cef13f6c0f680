Partial Class CapitalCalculationForm
    Inherits frmHtsTreePageBase

End Class
