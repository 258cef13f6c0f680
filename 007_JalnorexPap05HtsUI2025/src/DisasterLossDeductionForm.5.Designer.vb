Partial Class DisasterLossDeductionForm
    Inherits frmHtsTreePageBase

End Class
