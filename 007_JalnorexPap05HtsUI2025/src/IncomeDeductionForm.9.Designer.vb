Partial Class IncomeDeductionForm
    Inherits frmHtsTreePageBase

End Class
