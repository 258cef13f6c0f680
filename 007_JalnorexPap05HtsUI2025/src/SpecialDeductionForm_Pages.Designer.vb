Partial Class SpecialDeductionForm
    Inherits frmHtsTreePageBase

End Class
