Partial Class IndustrialCompetitivenessDeductionForm
    Inherits frmHtsTreePageBase

End Class
