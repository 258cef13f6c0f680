Partial Class DeductionLimitForm
    Inherits frmHtsTreePageBase

End Class
