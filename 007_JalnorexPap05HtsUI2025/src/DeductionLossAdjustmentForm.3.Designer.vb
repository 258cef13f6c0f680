Partial Class DeductionLossAdjustmentForm
    Inherits frmHtsTreePageBase

End Class
