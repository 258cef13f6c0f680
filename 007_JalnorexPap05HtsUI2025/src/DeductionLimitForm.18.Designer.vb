Imports Jalnorex.Pap05.Framework.UI

Partial Class DeductionLimitForm
    Inherits frmHtsTreePageBase

End Class
