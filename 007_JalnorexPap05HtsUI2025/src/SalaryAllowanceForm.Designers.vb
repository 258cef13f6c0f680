Partial Class SalaryAllowanceForm
    Inherits frmHtsTreePageBase

End Class
