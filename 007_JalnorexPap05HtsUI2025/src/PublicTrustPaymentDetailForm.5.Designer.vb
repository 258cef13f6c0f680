Partial Public Class frmHtsB14x02
    Inherits frmHtsTreePageBase

    Friend WithEvents txtOtherSonkinSannyuGaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtOtherSonkinFusannyuGaku As Framework.UI.JalnorexResultNumericEditor

End Class
