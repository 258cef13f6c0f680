Partial Public Class frmHtsC06_Old
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    Friend WithEvents txtKingaku22 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku27 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku26 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku25 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku24 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku23 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku20 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku16 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku10 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku09 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKingaku12 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku08 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku07 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku06 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku04 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku02 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTsukiSu17 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku18 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKingaku14 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHonjinZei08 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKingaku01b As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku01a As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKingaku54Calc49 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents txtZeirishiName As Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtHeadAddress1 As Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtHeadAddress2 As Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtHeadHojin As Framework.UI.JalnorexResultTextEditor
    Friend WithEvents JalnorexLine185 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine186 As Framework.UI.JalnorexLine
    Friend WithEvents lblZeirishiTel As Framework.UI.JalnorexLabel
    Friend WithEvents txtKingaku18a As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblKingaku37Calc34 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKingaku37Calc35 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKingaku37Calc36 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents txtKampuKinyuShitenName As Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtKampuKinyuBankName As Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtKampuKinyuYokinName As Framework.UI.JalnorexResultTextEditor

End Class
