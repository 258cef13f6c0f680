Partial Class frmHtsC06Sono2_Old
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    Friend WithEvents txtKakuteiToukiHojinZeiwariChukanGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKintowariKakuteiKintowariChukanGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKintowariKakuteiKintowariGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtToukiChihohoujin As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKakuteiToukiHojinZeiwariGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents picEtaxMark As Framework.UI.JalnorexPictureBox
    Friend WithEvents JalnorexLine80 As Framework.UI.JalnorexLine
    Friend WithEvents lblKojoChokaKasanGaku As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine214 As Framework.UI.JalnorexLine
    Friend WithEvents ItemNumberLabel74 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine202 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine139 As Framework.UI.JalnorexLine
    Friend WithEvents lblKoteiGuide As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents txtD1Shotokuwari400UnderZeiRitsu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD1Shotokuwari800OverZeiRitsu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD1Shotokuwari800UnderZeiRitsu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD1ShotokuwariKeigenZeiRitsu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD3ShotokuwariZeiRitsu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD1ShihonZeiGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD1FukakachiZeiGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3FukakachiSogaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3FukakachiKazeiGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3ShihonSogaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3ShihonKazeiGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD1FukakachiSogaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD1FukakachiKazeiGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD1ShihonSogaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD1ShihonKazeiGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3ShunyuZeiRitsu As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtShunyuwariZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtShotokuwariZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD1FukakachiZeiRitsu As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD1ShihonZeiRitsu As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor

End Class
