Partial Public Class frmHtsC06_Old
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    Friend WithEvents lblShotokuwari2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNofusubekiTokubetsuzeigaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKojoChokaKasanGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine142 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine139 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine33 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine158 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblKojoChokaKasanGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine143 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLabel2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblChohyoSakuseiAutoHandanKbn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents cboChohyoSakuseiAutoHandanKbn As Jalnorex.Pap05.Framework.UI.JalnorexComboEditor
    Friend WithEvents txtChohyoSakuseiKbn As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblToukiChihohoujin0 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents picEtaxMark As Jalnorex.Pap05.Framework.UI.JalnorexPictureBox
End Class
