Partial Class frmHtsC06Sono2
    Inherits frmHtsTreePageBase

    Friend WithEvents txtKakuteiToukiHojinZeiwariChukanGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKintowariKakuteiKintowariChukanGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKintowariKakuteiKintowariGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtToukiChihohoujin As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKakuteiToukiHojinZeiwariGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents picEtaxMark As Framework.UI.JalnorexPictureBox
    Friend WithEvents JalnorexLine80 As Framework.UI.JalnorexLine
    Friend WithEvents lblKojoChokaKasanGaku As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine214 As Framework.UI.JalnorexLine
    Friend WithEvents lblNo74 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine202 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine139 As Framework.UI.JalnorexLine
    Friend WithEvents lblKoteiGuide As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents txtD1Shotokuwari400UnderZeiRitsu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD1Shotokuwari800OverZeiRitsu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD1Shotokuwari800UnderZeiRitsu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD1ShotokuwariKeigenZeiRitsu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD3ShotokuwariZeiRitsu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD1ShihonZeiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD1FukakachiZeiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3FukakachiSogaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3FukakachiKazeiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3ShihonSogaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3ShihonKazeiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD1FukakachiSogaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD1FukakachiKazeiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD1ShihonSogaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD1ShihonKazeiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3ShunyuZeiRitsu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtShunyuwariZeiritsu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtShotokuwariZeiritsu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD1FukakachiZeiRitsu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD1ShihonZeiRitsu As Framework.UI.JalnorexResultNumericEditor
End Class
