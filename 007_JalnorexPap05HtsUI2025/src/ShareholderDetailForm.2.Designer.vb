Partial Class frmHtsB02
    Inherits Global.Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    Friend WithEvents txtDozokuShainHanteiRate As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTani3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblDozokuKaishaHanteiRate1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblDozokuKaishaHanteiRate2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJoi1JuniGiketsusu As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokuteiDozokuGiketsukenHanteiRate3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokuteiDozokuGiketsukenHanteiRate2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokuteiDozokuGiketsukenHanteiRate1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtTokuteiDozokuGiketsukenHanteiRate As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTani5 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl21ShainGokeiNinzu1 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl21ShainGokeiNinzu2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokuteiDozokuShainHanteiRate3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokuteiDozokuShainHanteiRate2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokuteiDozokuShainHanteiRate1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtTokuteiDozokuShainHanteiRate As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTokuteiDozokuKaishaHanteiRate1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokuteiDozokuKaishaHanteiRate2 As Framework.UI.JalnorexLabel
    Friend WithEvents txtJoi1JuniGiketsusu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKimatuGiketsuSosu1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKimatuGiketsuSosu2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShain3ninIkaGokeiNinzu As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txt21ShainGokeiNinzu As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDozokuKaishaHanteiRate As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTokuteiDozokuKaishaHanteiRate As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine33 As Framework.UI.JalnorexLine
    Friend WithEvents shtKabushikimMeisai As Framework.UI.JalnorexSheetEx
    Friend WithEvents guiTsudukigara As Framework.UI.JalnorexGuide
    Friend WithEvents linTokuteiDozokuShainHanteiRate As Framework.UI.JalnorexLine
    Friend WithEvents linTokuteiDozokuGiketsukenHanteiRate As Framework.UI.JalnorexLine
    Friend WithEvents lblKimatuGiketsuSosuUchi As Framework.UI.JalnorexLabel
    Friend WithEvents lblKimatsuKabushikiSuUchi As Framework.UI.JalnorexLabel
    Friend WithEvents txtKimatsuKabushikiSuUchi As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJoi3JuniGiketsusu As Framework.UI.JalnorexResultNumericEditor
End Class
