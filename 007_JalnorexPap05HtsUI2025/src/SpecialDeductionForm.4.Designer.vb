Imports Jalnorex.Pap05.Framework.UI

Partial Class SpecialDeductionForm
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

End Class
