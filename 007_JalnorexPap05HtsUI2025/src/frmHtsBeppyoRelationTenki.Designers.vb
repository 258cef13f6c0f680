Partial Class frmHtsBeppyoRelationTenki
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsBasicTreePageBase

End Class
