Partial Class frmHtsSaigaiKampuSeikyu
    Inherits frmHtsTreePageBase

    Friend WithEvents lblPage2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblPage As Framework.UI.JalnorexLabel
    Friend WithEvents pnlBase As Framework.UI.JalnorexPanel
    Friend WithEvents pnlHtsSaigaiKampuSeikyu As Framework.UI.JalnorexPanel
    Friend WithEvents txtKurimodoshiSaigaiKessonKingaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents JalnorexLine3 As Framework.UI.JalnorexLine
    Friend WithEvents lblKampuKinyuBank3 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine70 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine72 As Framework.UI.JalnorexLine
    Friend WithEvents lblShotoku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKesson3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKesson2 As Framework.UI.JalnorexLabel
    Friend WithEvents txtShinkokushoDate As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents lblShinkokushoDate As Framework.UI.JalnorexLabel
    Friend WithEvents txtLimitDate As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents lblLimitDate As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine77 As Framework.UI.JalnorexLine
    Friend WithEvents txtKiKampuZeigaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTochiJotoZeigaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtLeaseTorimodoshiZeigaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKakuteiHojinZeigaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKasoKeiriKojoZeigaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKojoZeigaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShitoHitokuZeigaku As Framework.UI.JalnorexNumericEditor
End Class
