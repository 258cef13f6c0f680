Imports Jalnorex.Pap05.Framework.UI

Partial Class frmHtsC06Sono2_Old
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    Friend WithEvents txtKasoKeiriHojinZeiwariKojoGaku As JalnorexNumericEditor
    Friend WithEvents txtForeignHojinKojoGaku As JalnorexResultNumericEditor
    Friend WithEvents txtSozeiHojinZeiwariKojoGaku As JalnorexNumericEditor
    Friend WithEvents lblJigyoZeiTotal7 As JalnorexTransparentLabel
    Friend WithEvents txtD1ShotokuwariZeiTotal As JalnorexNumericEditor
    Friend WithEvents lblTotalChihohojin8 As JalnorexLabel
    Friend WithEvents lblTotalChihohojin7 As JalnorexLabel
    Friend WithEvents lblSashihiki2 As JalnorexTransparentLabel
    Friend WithEvents lblSashihiki3 As JalnorexLabel
    Friend WithEvents lblSashihiki4 As JalnorexTransparentLabel
    Friend WithEvents txtKakuteiToukiJigyoZeiGaku As JalnorexResultNumericEditor
    Friend WithEvents cboToDoFuKen As JalnorexComboEditor
    Friend WithEvents ZeimuJimushoGuide As JalnorexGuide
    Friend WithEvents guiEltaxTeishutsusaki As JalnorexGuide
End Class
