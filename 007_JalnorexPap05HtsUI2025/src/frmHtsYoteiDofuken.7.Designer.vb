Partial Public Class frmHtsYoteiDofuken
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    Friend WithEvents lbl14Calc12 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lbl14Calc13 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine85 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine87 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine76 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine86 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine91 As Framework.UI.JalnorexLine
    Friend WithEvents txtKingaku02 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKingaku18 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKingaku19 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKingaku20 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKingaku21 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtChihoHouzinTokubetsu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtShotokuKingakuKazeihyoujun As Framework.UI.JalnorexNumericEditor
    Friend WithEvents pnlScroll As Framework.UI.JalnorexPanel
    Friend WithEvents txtEltaxTeishutsusaki As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtEltaxTeishutsusakiGuide As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblEltaxTeishutsusaki As Framework.UI.JalnorexLabel
    Friend WithEvents guiEltaxTeishutsusaki As Framework.UI.JalnorexGuide
    Friend WithEvents picEtaxMark As Framework.UI.JalnorexPictureBox
    Friend WithEvents txtHeadTel As Framework.UI.JalnorexTelEditor
    Friend WithEvents txtKanyoZeirishiTel As Framework.UI.JalnorexTelEditor
End Class
