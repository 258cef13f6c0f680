Partial Class DeductionSettingsForm
    Inherits Hts.UI2025.frmHtsTreePageBase

End Class
