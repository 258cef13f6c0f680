Partial Class TaxLossCarryoverForm
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

End Class
