Imports Jalnorex.Pap05.Hts.UI2025
Imports Jalnorex.Pap05.Framework.UI

Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Public Class frmHtsC06Sono2
    Inherits frmHtsTreePageBase

    Friend WithEvents txtKintowariNofuKintowariGaku As JalnorexNumericEditor
    Friend WithEvents txtSashihikiDofukenminZei As JalnorexNumericEditor
    Friend WithEvents txtTokyoSpecialKazeiGaku As JalnorexNumericEditor
    Friend WithEvents txtTokyoSpecialKazeiZei As JalnorexNumericEditor
    Friend WithEvents txtTokyoshichosonKazeiGaku As JalnorexNumericEditor
    Friend WithEvents txtTokyoshichosonlKazeiZei As JalnorexNumericEditor
    Friend WithEvents txtMikomiNofuZei As JalnorexNumericEditor
    Friend WithEvents txtKintowariNenKintowariGaku As JalnorexResultNumericEditor
    Friend WithEvents lblNo01 As JalnorexTransparentLabel
    Friend WithEvents JalnorexLine173 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Framework.UI.JalnorexLine
    Friend WithEvents lblHeadHojinNumber As Framework.UI.JalnorexLabel
    Friend WithEvents txtHeadHojinNumber As Framework.UI.JalnorexTextEditor
    Friend WithEvents JalnorexLine24 As Framework.UI.JalnorexLine
    Friend WithEvents pnlKoban2New As Framework.UI.JalnorexPanel
    Friend WithEvents lblKazeiStandardSpecialKojoGaku As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine146 As Framework.UI.JalnorexLine
    Friend WithEvents txtHeadZeiJimusho As Framework.UI.JalnorexTextEditor
    Friend WithEvents JalnorexLine83 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine91 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine93 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine94 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine101 As Framework.UI.JalnorexLine
    Friend WithEvents lblCaseTokyo4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblCaseTokyo2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblCaseTokyo3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblCaseTokyo6 As Framework.UI.JalnorexLabel
    Friend WithEvents lblCaseTokyo5 As Framework.UI.JalnorexLabel
    Friend WithEvents txtNofuDofukenminZei As JalnorexResultNumericEditor
    Friend WithEvents txtEltaxTeishutsusaki As JalnorexTextEditor
    Friend WithEvents JalnorexLine13 As JalnorexLine
    Friend WithEvents txtEltaxTeishutsusakiGuide As JalnorexTextEditor
    Friend WithEvents lblKazeiHojinZeiCalc2 As JalnorexLabel
    Friend WithEvents lblShinkokuKisoDateMonth As JalnorexLabel
    Friend WithEvents lblShinkokuKisoDateDay As JalnorexLabel
    Friend WithEvents txtShinkokuKisoDateYear As JalnorexNumericEditor
    Friend WithEvents txtShinkokuKisoDateMonth As JalnorexNumericEditor
    Friend WithEvents txtShinkokuKisoDateDay As JalnorexNumericEditor
    Friend WithEvents lblShinkokuDateYear As JalnorexLabel
    Friend WithEvents lblShinkokuDateMonth As JalnorexLabel
    Friend WithEvents lblShinkokuDateDay As JalnorexLabel
    Friend WithEvents lblShinkokuKisoDate As JalnorexLabel
    Friend WithEvents lblShinkokuKisoKbn As JalnorexLabel
    Friend WithEvents txtShinkokuKisoKbn As JalnorexTextEditor
    Friend WithEvents txtHeadTel As JalnorexTelEditor
    Friend WithEvents JalnorexLine38 As JalnorexLine
    Friend WithEvents lblHeadSendDate As JalnorexLabel
    Friend WithEvents JalnorexLine40 As JalnorexLine
    Friend WithEvents JalnorexLine14 As JalnorexLine
    Friend WithEvents lblHeadSeiri As JalnorexLabel
    Friend WithEvents txtHeadSeiri As JalnorexTextEditor
    Friend WithEvents JalnorexLine3 As JalnorexLine
    Friend WithEvents txtHojinNumber As JalnorexTextEditor
    Friend WithEvents lblHojinNumber As JalnorexLabel
    Friend WithEvents txtTokuteiKifuKojoGaku As JalnorexNumericEditor
    Friend WithEvents lblTokuteiKifuKojoGaku As JalnorexLabel
    Friend WithEvents JalnorexLine154 As JalnorexLine
    Friend WithEvents JalnorexLine33 As JalnorexLine
    Friend WithEvents JalnorexLine10 As JalnorexLine
    Friend WithEvents JalnorexLine19 As JalnorexLine
    Friend WithEvents JalnorexLine76 As JalnorexLine
    Friend WithEvents JalnorexLine77 As JalnorexLine
    Friend WithEvents JalnorexLine127 As JalnorexLine
    Friend WithEvents JalnorexLine128 As JalnorexLine
    Friend WithEvents JalnorexLine7 As JalnorexLine
    Friend WithEvents JalnorexLine117 As JalnorexLine
    Friend WithEvents JalnorexLine90 As JalnorexLine
    Friend WithEvents JalnorexLine134 As JalnorexLine
    Friend WithEvents JalnorexLine135 As JalnorexLine
    Friend WithEvents JalnorexLine18 As JalnorexLine
    Friend WithEvents JalnorexLine96 As JalnorexLine
    Friend WithEvents JalnorexLine42 As JalnorexLine
    Friend WithEvents lblD3Shotokuwari As JalnorexLabel
End Class
End Namespace
