Option Strict Off
Option Explicit On

Partial Class HikakuKoyoshaForm
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

End Class
