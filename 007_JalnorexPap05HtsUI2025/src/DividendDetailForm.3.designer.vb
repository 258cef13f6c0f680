Imports Jalnorex.Pap05.Hts.UI2025
Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Class frmHtsB08x01
    Inherits frmHtsTreePageBase

    Friend WithEvents dgdHishihaiMeisai As Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents JalnorexLine3 As Framework.UI.JalnorexLine
    Friend WithEvents lblHishihaiMeisai As Framework.UI.JalnorexLabel
    Friend WithEvents pnlRishiGakuCalcMeisai As Framework.UI.JalnorexPanel
    Friend WithEvents txtRishiKojoGakuCalcKbn As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblShiharaiRishiTotal2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShiharaiRishiTotal1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblChokaSonkinSannyuGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblChokaSonkinSannyuGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFusaiSonkinSannyuGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFusaiSonkinSannyuGaku4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFusaiSonkinSannyuGaku3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFusaiSonkinSannyuGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents txtTokiShiharaiRishiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTokiShiharaiRishiGakuYen As Framework.UI.JalnorexLabel
    Friend WithEvents lblShiharaiRishiTotalNo As Framework.UI.JalnorexLabel
    Friend WithEvents txtShiharaiRishiTotal As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine12 As Framework.UI.JalnorexLine
    Friend WithEvents lblChokaSonkinSannyuGakuNo As Framework.UI.JalnorexLabel
    Friend WithEvents txtChokaSonkinSannyuGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblFusaiSonkinSannyuGakuNo As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiShiharaiRishiGakuNo As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine11 As Framework.UI.JalnorexLine
    Friend WithEvents lblRishiKojoGakuCalcKbnNo As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine10 As Framework.UI.JalnorexLine
    Friend WithEvents lblChokaSonkinSannyuGakuYen As Framework.UI.JalnorexLabel
    Friend WithEvents txtFusaiSonkinSannyuGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine5 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Framework.UI.JalnorexLine
    Friend WithEvents lblTokiShiharaiRishiGaku As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine8 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine14 As Framework.UI.JalnorexLine
    Friend WithEvents lblRishiKojoGakuCalc As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine15 As Framework.UI.JalnorexLine
    Friend WithEvents lblRishiGakuCalcMeisai As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine18 As Framework.UI.JalnorexLine
    Friend WithEvents btnHtsB06x01Inyo As Framework.UI.JalnorexButton
    Friend WithEvents JalnorexLine24 As Framework.UI.JalnorexLine
End Class
End Namespace
