Partial Class frmHtsC06x05x02x04
    Inherits frmHtsTreePageBase

    Friend WithEvents lblTokuteiKabuChoboKojoGakuEn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShisanChoboGakuEn2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShisanChoboGakuEn1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblMaru10 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblMaru9 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblMaru8 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblMaru7 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblMaru6 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblMaru5 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblMaru4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZenkiJigyoNendoMidashi As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblToukiJigyoNendoMidashi As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokuKogaishaMeisai As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZenkiJigyoNendo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblToukiJigyoNendo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents dgdZenkiMeisai As Jalnorex.Pap05.Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents dgdToukiMeisai As Jalnorex.Pap05.Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents pnlBase As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents lblTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine1 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtToukiJigyoNendoDateTo As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor
    Friend WithEvents txtToukiJigyoNendoDateFrom As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor
    Friend WithEvents txtZenkiJigyoNendoDateFrom As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtZenkiJigyoNendoDateTo As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
End Class
