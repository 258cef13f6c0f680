Partial Public Class frmHtsB05x02
    Inherits frmHtsTreePageBase


End Class
