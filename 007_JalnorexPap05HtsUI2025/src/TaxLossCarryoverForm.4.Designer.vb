Imports Jalnorex.Pap05.Framework.UI

Partial Class TaxLossCarryoverForm
    Inherits frmHtsTreePageBase

End Class
