Imports Jalnorex.Pap05.Hts.UI2025
Imports Jalnorex.Pap05.Framework.UI
Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Class frmHtsC06x05x06x03
    Inherits frmHtsTreePageBase

    Friend WithEvents linMiddle2Right As JalnorexLine
    Friend WithEvents JalnorexLine37 As JalnorexLine
    Friend WithEvents linMiddle2Top As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine38 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtHikakuJigyoNendoTo As JalnorexDateTimeEditor3
    Friend WithEvents txtHikakuJigyoNendoFrom As JalnorexDateTimeEditor3
    Friend WithEvents JalnorexLine45 As JalnorexLine
    Friend WithEvents JalnorexLine59 As JalnorexLine
    Friend WithEvents JalnorexLine60 As JalnorexLine
    Friend WithEvents JalnorexLine67 As JalnorexLine
    Friend WithEvents JalnorexLine68 As JalnorexLine
    Friend WithEvents JalnorexLine69 As JalnorexLine
    Friend WithEvents JalnorexLine72 As JalnorexLine
    Friend WithEvents JalnorexLine74 As JalnorexLine
    Friend WithEvents JalnorexLine76 As JalnorexLine
    Friend WithEvents JalnorexLine79 As JalnorexLine
    Friend WithEvents lblHikakuKoyoshaKyuyoGakuYen As JalnorexLabel
    Friend WithEvents lblHikakuKyuyo As JalnorexLabel
    Friend WithEvents pnlMiddle5 As JalnorexPanel
    Friend WithEvents txtTokuteiSashihikiGaku As JalnorexNumericEditor
    Friend WithEvents txtZenJigyoNendoSashihikiGaku As JalnorexNumericEditor
    Friend WithEvents txtTekiyoSashihikiGaku As JalnorexNumericEditor
    Friend WithEvents lblKeizokuKoyoshaKingaku2 As JalnorexLabel
    Friend WithEvents lblSashihikiGaku2 As JalnorexLabel
    Friend WithEvents lblSashihikiGaku1 As JalnorexLabel
    Friend WithEvents lblKoyoAnteiJoseiGaku As JalnorexLabel
    Friend WithEvents txtTokuteiKoyoAnteiJoseiGaku As JalnorexNumericEditor
    Friend WithEvents txtZenJigyoNendoKoyoAnteiJoseiGaku As JalnorexNumericEditor
    Friend WithEvents txtTekiyoKoyoAnteiJoseiGaku As JalnorexNumericEditor
    Friend WithEvents JalnorexLine46 As JalnorexLine
    Friend WithEvents JalnorexLine54 As JalnorexLine
    Friend WithEvents txtZenJigyoNendoKoyoshaKyuyoShikyuGaku As JalnorexNumericEditor
    Friend WithEvents txtTekiyoKoyoshaKyuyoShikyuGaku As JalnorexNumericEditor
    Friend WithEvents JalnorexLine57 As JalnorexLine
    Friend WithEvents JalnorexLine73 As JalnorexLine
    Friend WithEvents txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku As JalnorexResultNumericEditor
    Friend WithEvents txtTokuteiKikanJigyoNendoTsukisuBunshi As JalnorexNumericEditor
    Friend WithEvents txtTokuteiKikanJigyoNendoTsukisuBunbo As JalnorexNumericEditor
    Friend WithEvents JalnorexLine75 As JalnorexLine
    Friend WithEvents JalnorexLine77 As JalnorexLine
    Friend WithEvents lblTokuteiKikanJigyoNendoTsukisu2 As JalnorexLabel
    Friend WithEvents lblTokuteiKikanJigyoNendoTsukisu1 As JalnorexLabel
    Friend WithEvents txtTokuteiKikanJigyoNendoTo As JalnorexDateTimeEditor3
    Friend WithEvents txtZenJigyoNendoJigyoNendoTo As JalnorexDateTimeEditor3
    Friend WithEvents txtTokuteiKikanJigyoNendoFrom As JalnorexDateTimeEditor3
    Friend WithEvents txtZenJigyoNendoJigyoNendoFrom As JalnorexDateTimeEditor3
    Friend WithEvents JalnorexLine78 As JalnorexLine
    Friend WithEvents JalnorexLine80 As JalnorexLine
    Friend WithEvents JalnorexLine81 As JalnorexLine
    Friend WithEvents JalnorexLine82 As JalnorexLine
    Friend WithEvents JalnorexLine83 As JalnorexLine
    Friend WithEvents JalnorexLine84 As JalnorexLine
    Friend WithEvents JalnorexLine86 As JalnorexLine
    Friend WithEvents JalnorexLine92 As JalnorexLine
    Friend WithEvents JalnorexLine103 As JalnorexLine
    Friend WithEvents JalnorexLine105 As JalnorexLine
    Friend WithEvents txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku As JalnorexNumericEditor
    Friend WithEvents txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku As JalnorexNumericEditor
    Friend WithEvents txtTokuteiKyuyoTashaShiharaiGaku As JalnorexNumericEditor
    Friend WithEvents JalnorexLine106 As JalnorexLine
    Friend WithEvents JalnorexLine107 As JalnorexLine

End Class
End Namespace
