Imports Jalnorex.Pap05.Framework.UI
Partial Public Class SpecialDeductionForm
    Inherits frmHtsTreePageBase

End Class
