Partial Class DeductionLimitForm2
    Inherits frmHtsTreePageBase


End Class
