Partial Class frmHtsB06x15
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    Friend WithEvents shtMeisai As Framework.UI.JalnorexSheetEx
    Friend WithEvents JalnorexLine19 As Framework.UI.JalnorexLine
    Friend WithEvents txtZenkiKijunZanGaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtYokukiChoka1ZenkiKurikoshiGedan As Framework.UI.JalnorexNumericEditor
End Class
