Partial Class HtsB16x08Form
    Inherits frmHtsTreePageBase

End Class
