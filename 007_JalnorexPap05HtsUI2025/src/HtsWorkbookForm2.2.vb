Partial Public Class HtsWorkbookForm2
    Inherits frmHtsTreePageBase3
End Class
