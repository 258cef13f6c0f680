Partial Public Class SpecialDeductionForm
    Inherits frmHtsTreePageBase

End Class
