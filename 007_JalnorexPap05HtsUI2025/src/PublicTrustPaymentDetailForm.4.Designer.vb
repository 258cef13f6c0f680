Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsB14x02
    Inherits frmHtsTreePageBase

    Friend WithEvents lblKoekiSonkinFusannyuSashihikiTotalNo37 As JalnorexLabel
    Friend WithEvents JalnorexLine27 As JalnorexLine
    Friend WithEvents JalnorexLine28 As JalnorexLine
    Friend WithEvents JalnorexLine29 As JalnorexLine
    Friend WithEvents JalnorexLine67 As JalnorexLine
    Friend WithEvents txtKoekiSpecialGendoGakuNo32 As JalnorexLabel
    Friend WithEvents lblKoekiSpecialGendoGaku1 As JalnorexLabel
    Friend WithEvents lblKoekiYushiGakuNo33 As JalnorexLabel
    Friend WithEvents lblOtherSpecialSonkinSannyuGaku1 As JalnorexLabel
    Friend WithEvents lblOtherShihonTukiAmbunGakuSub1_1 As JalnorexLabel
    Friend WithEvents lblOtherShishutsumaeShotokuGakuSub1 As JalnorexLabel
    Friend WithEvents lblOtherSonkinSannyuGaku_1 As JalnorexLabel
    Friend WithEvents lblOtherSonkinSannyuGaku_2 As JalnorexLabel
    Friend WithEvents lblOtherSonkinSannyuGaku_3 As JalnorexLabel
    Friend WithEvents lbl14 As JalnorexLabel
    Friend WithEvents lbl15 As JalnorexLabel
    Friend WithEvents lbl16 As JalnorexLabel
    Friend WithEvents txtOtherShishutsumaeShotokuGakuSub As JalnorexNumericEditor
    Friend WithEvents txtOtherShihonTukiAmbunGakuSub1 As JalnorexNumericEditor
    Friend WithEvents txtOtherSpecialSonkinSannyuGaku As JalnorexNumericEditor
    Friend WithEvents JalnorexLine68 As JalnorexLine
    Friend WithEvents lblOtherShishutsumaeShotokuGakuSub6 As JalnorexLabel
    Friend WithEvents JalnorexLine69 As JalnorexLine
    Friend WithEvents lblOtherShihonTukiAmbunGakuSub1_3 As JalnorexLabel
    Friend WithEvents JalnorexLine71 As JalnorexLine
    Friend WithEvents lblOtherShishutsumaeShotokuGakuSub2 As JalnorexLabel
    Friend WithEvents lblKoekiSpecialGendoGaku2 As JalnorexLabel
    Friend WithEvents lblKoekiYushiGaku3 As JalnorexLabel
    Friend WithEvents lblKoekiSonkinSannyuLimitGaku3 As JalnorexLabel
    Friend WithEvents lblOtherShihonTukiAmbunGakuSub1_5 As JalnorexLabel
    Friend WithEvents lblOtherSpecialSonkinSannyuGaku4 As JalnorexLabel
    Friend WithEvents lblOtherSpecialSonkinSannyuGaku5 As JalnorexLabel
    Friend WithEvents lblOtherSpecialSonkinSannyuGaku3 As JalnorexLabel
    Friend WithEvents lblOtherSpecialSonkinSannyuGaku2 As JalnorexLabel
    Friend WithEvents txtKoekiSpecialGendoGaku As JalnorexNumericEditor
    Friend WithEvents txtKoekiYushiGaku As JalnorexNumericEditor
    Friend WithEvents txtKoekiSonkinSannyuLimitGaku As JalnorexNumericEditor
    Friend WithEvents lblKoekiYushiGaku4 As JalnorexLabel
    Friend WithEvents txtKoekiShishutsumaeShotokuPercentGaku As JalnorexResultNumericEditor
    Friend WithEvents JalnorexLine61 As JalnorexLine
    Friend WithEvents lblKoekiMinashiKifuGaku As JalnorexLabel
    Friend WithEvents lblKoekiMinashiKifuGakuNo26 As JalnorexLabel
    Friend WithEvents txtKoekiMinashiKifuGaku As JalnorexNumericEditor

    Friend WithEvents pnlKoeki As JalnorexPanel

    Friend WithEvents pnlKoekiNinteiTokuteiKbn As JalnorexPanel
    Friend WithEvents optGaito As JalnorexRadioButton
    Friend WithEvents optHiGaito As JalnorexRadioButton
    Friend WithEvents lblKoekiNinteiTokuteiKbn As JalnorexLabel
    Friend WithEvents lblKoekiKokugaiKifuGaku2 As JalnorexLabel
    Friend WithEvents lblKoekiSonkinFusannyuKokugaiKifuGaku1_1 As JalnorexLabel
    Friend WithEvents txtKoekiShotokuKariTotal As JalnorexResultNumericEditor
    Friend WithEvents txtOtherShotokuKariTotal As JalnorexResultNumericEditor
    Friend WithEvents txtOtherSonkinSannyuLimitGakuBumbo As JalnorexNumericEditor
    Friend WithEvents txtOtherShishutsumaeShotokuGakuSubBunshi As JalnorexNumericEditor
    Friend WithEvents txtOtherShihonTukiAmbunGakuSub1Bunshi As JalnorexNumericEditor
    Friend WithEvents txtOtherShishutsumaeShotokuPercentGakuBunshi As JalnorexResultNumericEditor
End Class
