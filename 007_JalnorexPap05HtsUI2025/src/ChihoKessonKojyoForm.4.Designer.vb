Partial Class frmHtsC06x09
    Inherits frmHtsTreePageBase

    Friend WithEvents txtSaigaiKessonKingakuToki As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtAoiroKessonKingakuToki As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtSaigaiKuriKingakuToki As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtYokukiKurikoshiSoTotal As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine27 As Framework.UI.JalnorexLine
    Friend WithEvents lblSaigaiStopDate2 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine28 As Framework.UI.JalnorexLine
    Friend WithEvents cboShotokuKojoGendoGaku As Framework.UI.JalnorexResultComboEditor
    Friend WithEvents gpbKessonkinSonkinSannyuKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents optKessonkinSonkinSannyuKbn3 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessonkinSonkinSannyuKbn2 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessonkinSonkinSannyuKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents txtKuriKingaku10 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents chkSaigaiKingaku10 As Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkKessonKingaku10 As Framework.UI.JalnorexCheckEditor
    Friend WithEvents txtJigyoNendo102 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendo101 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents JalnorexLine30 As Framework.UI.JalnorexLine
    Friend WithEvents lblFromTo10 As Framework.UI.JalnorexLabel
    Friend WithEvents txtTokiKojoGaku10 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKessonKingaku10 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblJigyoYoshikiKbn As Framework.UI.JalnorexLabel
    Friend WithEvents cboJigyoYoshikiKbn As Framework.UI.JalnorexComboEditor
    Friend WithEvents lblSaigaiStopDate As Framework.UI.JalnorexLabel

End Class
