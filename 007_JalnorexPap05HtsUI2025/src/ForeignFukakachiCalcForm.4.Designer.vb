Partial Class frmHtsC06x05x02x02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    Friend WithEvents lblSanteiJunShiharaiRishiPercentGakuMaru2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblSanteiJunShiharaiRishiPercentGakuMaru1 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblSanteiJunShiharaiRishiPercentGakuMaru3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblSanteiHoshuKyuyoPercentGakuMaru2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblSanteiHoshuKyuyoPercentGakuMaru1 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lbl25Maru As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lbl26Maru As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents Lbl30Maru As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lbl21Maru As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lbl24Maru As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lbl23Maru As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lbl22Maru As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHikazeiJunShiharaiChinshakuTotalMaru As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHouJunChi24 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine22 As Framework.UI.JalnorexLine
    Friend WithEvents lblKeisanHoho As Framework.UI.JalnorexLabel
    Friend WithEvents txtKbnAnbun As Framework.UI.JalnorexTextEditor
    Friend WithEvents JalnorexLine55 As Framework.UI.JalnorexLine
    Friend WithEvents txtForeignKimatsuJugyosha As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKouHo1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKouHo2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKouHo3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNoujiKumiai5 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNoujiKumiai4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoYoshikiKbn As Framework.UI.JalnorexLabel
    Friend WithEvents cboJigyoYoshikiKbn As Framework.UI.JalnorexComboEditor
    Friend WithEvents lblNoujiKumiai3 As Framework.UI.JalnorexLabel
End Class
