Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports GrapeCity.Win.MultiRow
Imports GrapeCity.Win.Input

Partial Class frmHtsKampuSeikyu
    Inherits frmHtsTreePageBase

    Friend WithEvents lblDaihyoshaName As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblDaihyoshaFrigana As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtNozeichiAddress2 As Pap05.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtNozeichiAddress1 As Pap05.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents btnNozeichiAddressFromZip As Pap05.Framework.UI.JalnorexButton
    Friend WithEvents txtNozeichiZip As Pap05.Framework.UI.JalnorexResultMaskedEdit
    Friend WithEvents lblNozeichiZip As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtHojinFurigana As Pap05.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents lblZeiho As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKingaku As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSeikyuGaku As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKubun As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtKampuJigyoNendoTo As Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtKampuJigyoNendoFrom As Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents lblKampuJigyoNendoTo As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKampuJigyoNendoFrom As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKampuJigyoNendo As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtKessonJigyoNendoTo As Pap05.Framework.UI.JalnorexDateTimeEditor
    Friend WithEvents txtKessonJigyoNendoFrom As Pap05.Framework.UI.JalnorexDateTimeEditor
    Friend WithEvents lblKessonJigyoNendoTo As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKessonJigyoNendoFrom As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKessonJigyoNendo As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKi As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblLimitDate As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtSashihikiHojinZeigaku As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKampuKingaku As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKiKampuZeigaku As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHojinZeigaku As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtLeaseTorimodoshiZeigaku As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTochiJotoZeigaku As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKakuteiHojinZeigaku As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKojoZeigaku As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShitoHitokuZeigaku As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSashihikiShotokuKingaku As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKiKurimodoshiKingaku As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShotokuKingaku As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKessonKingaku As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKampuKingaku As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKoban15 As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiHojinZeigaku As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKiKampuZeigaku As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHojinZeigaku As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblLeaseTorimodoshiZeigaku As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTochiJotoZeigaku As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShitoHitokuZeigaku As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKojoZeigaku As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKakuteiHojinZeigaku As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKoban14 As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKoban13 As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKoban12 As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKoban11 As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKoban10 As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKoban9 As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKoban8 As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKoban7 As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKoban6 As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiShotokuKingaku As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKiKurimodoshiKingaku As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShotokuKingaku As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKoban5 As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKoban4 As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKoban3 As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKoban2 As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKoban1 As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKurimodoshiKessonKingaku As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKessonKingaku As Pap05.Framework.UI.JalnorexLabel
End Class
