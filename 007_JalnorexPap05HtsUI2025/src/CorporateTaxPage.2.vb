Imports Jalnorex.Pap05.Framework.UI

Partial Public Class CorporateTaxPage
    Inherits frmHtsTreePageBase

End Class
