Partial Class frmHtsB10x08
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    Friend WithEvents lblTokuteiGyosekiRendoKetteibi1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSonkinsannyugaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokuteiGyosekiRendoKyuyogaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSonkinsannyugaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokuteiGyosekiRendoYakuinSimei2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokuteiGyosekiRendoYakuinSimei1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine41 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine39 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine38 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine37 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblSonkinsannyugaku3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine36 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblTokuteiGyosekiRendoKyuyogaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokuteiGyosekiRendoKetteibi4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokuteiGyosekiRendoYakuinSimei3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine44 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine43 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine42 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine40 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblTokuteiGyosekiRendoKyuyogakuEn7 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokuteiGyosekiRendoKyuyogakuEn6 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokuteiGyosekiRendoKyuyogakuEn5 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokuteiGyosekiRendoKyuyogakuEn4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine80 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents shtTokuteiKikin As Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
    Friend WithEvents lblKei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokuteiGyosekiRendoKyuyogakuEn3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShahoSonkinLimitGaku2_1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel

End Class
