Partial Class HikakuKoyoshaForm
    Inherits frmHtsTreePageBase

End Class
