Partial Public Class IndustrialCompetitivenessDeductionForm
    Inherits frmHtsTreePageBase

End Class
