Partial Public Class DeductionLimitForm
    Inherits frmHtsTreePageBase

End Class
