Partial Class frmHtsC06
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    Friend WithEvents JalnorexLine6 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine28 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtKaisanShihonShihonJoyokinGassanGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKaisanShihonShihonJoyokinGassanGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShihonShihonJoyokinGassanGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShihonShihonJoyokinGassanGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtShihonShihonJoyokinGassanGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine25 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblKaisanShihonShihonJoyokinGassanGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine34 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine36 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtGaikeiKazeiKbn As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblGaikeiKazeiKbn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine37 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtHeadAddress2 As Jalnorex.Pap05.Framework.UI.JalnorexResultMultiLineTextBox
    Friend WithEvents txtHeadAddress1 As Jalnorex.Pap05.Framework.UI.JalnorexResultMultiLineTextBox
    Friend WithEvents txtHojinNozeichiAddress1 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents pnlShihonkin As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents lblShihonkinGaika1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShihonkinGaika2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine130 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine127 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine82 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine62 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine48 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine146 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblShihonJoyokinGaika1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShihonJoyokinGaika2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine147 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine145 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblShihonJumbikinGaika1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShihonJumbikinGaika2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine144 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine148 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblZenkiGaikeiKazeiKbn1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZenkiGaikeiKazeiKbn2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine149 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtZenkiGaikeiKazeiKbn As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents cboYokuChukan As Jalnorex.Pap05.Framework.UI.JalnorexResultComboEditor
    Friend WithEvents picEtaxMark As Jalnorex.Pap05.Framework.UI.JalnorexPictureBox
End Class
