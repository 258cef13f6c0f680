Partial Public Class HtsWorkbookForm
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase3

End Class
