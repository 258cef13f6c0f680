Partial Public Class DeductionLimitForm2
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

End Class
