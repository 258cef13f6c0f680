Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsB04Kani
    Inherits frmHtsTreePageBase

    Friend WithEvents txtGaikokuHojinZei3 As JalnorexResultNumericEditor
    Friend WithEvents txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku As JalnorexResultNumericEditor
    Friend WithEvents txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku As JalnorexNumericEditor
    Friend WithEvents JalnorexLine21 As JalnorexLine
    Friend WithEvents lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku3 As JalnorexLabel
    Friend WithEvents lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku2 As JalnorexLabel
    Friend WithEvents lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku1 As JalnorexLabel
    Friend WithEvents lblChukanKurimodoshiKampuSaigaiKessonEkikinSogakuAsterisk As JalnorexLabel
    Friend WithEvents JalnorexLine24 As JalnorexLine
    Friend WithEvents txtForeignShotokuZeiSogaku1 As JalnorexNumericEditor
    Friend WithEvents lblGaikokuHojinZeiKojoSotogakuOther As JalnorexLabel
    Friend WithEvents lblForeignShotokuZeiSogaku1 As JalnorexLabel
    Friend WithEvents lblForeignShotokuZeiSogaku4 As JalnorexLabel
    Friend WithEvents JalnorexLine42 As JalnorexLine
    Friend WithEvents JalnorexLine50 As JalnorexLine
    Friend WithEvents txtForeignShotokuZeiShagaiKingaku As JalnorexNumericEditor
    Friend WithEvents lblForeignShotokuZeiSogaku11 As JalnorexLabel
    Friend WithEvents JalnorexLine98 As JalnorexLine
    Friend WithEvents lblKessonKinSashihikiTotalAsterisk As JalnorexLabel
    Friend WithEvents txtKessonKinSashihikiTotalShagaiKingaku As JalnorexNumericEditor
    Friend WithEvents txtKessonKinSashihikiTotalShagaiKingakuSotogaki As JalnorexNumericEditor
    Friend WithEvents txtKKessonKinSashihikiTotalRyuho As JalnorexNumericEditor
    Friend WithEvents txtKessonKinSashihikiTotalSogaku As JalnorexNumericEditor
    Friend WithEvents lblKessonKinSashihikiTotal1 As JalnorexLabel
    Friend WithEvents lblKessonKinSashihikiTotal2 As JalnorexLabel
    Friend WithEvents lblKessonKinSonkinSannyugaku3 As JalnorexLabel
    Friend WithEvents lblKessonKinSonkinSannyugaku1 As JalnorexLabel
    Friend WithEvents lblKessonKinSonkinSannyugaku2 As JalnorexLabel
    Friend WithEvents JalnorexLine103 As JalnorexLine
    Friend WithEvents lblTusanEkikinAsterisk As JalnorexLabel
    Friend WithEvents lblTusanEkikin3 As JalnorexLabel
    Friend WithEvents lblTusanEkikin2 As JalnorexLabel
    Friend WithEvents lblTusanEkikin1 As JalnorexLabel
    Friend WithEvents JalnorexLine101 As JalnorexLine
    Friend WithEvents lblTusanEkikin4 As JalnorexLine
    Friend WithEvents txtKessonKinSonkinSannyugakuShagaiKingaku As JalnorexNumericEditor
    Friend WithEvents JalnorexLabel20 As JalnorexLabel
    Friend WithEvents lblKessonKinSonkinSannyugakuAsterisk As JalnorexLabel
    Friend WithEvents txtKessonKinSonkinSannyugaku As JalnorexNumericEditor
    Friend WithEvents JalnorexLabel18 As JalnorexLabel
    Friend WithEvents lblKessonKinSonkinSannyugaku4 As JalnorexLine
    Friend WithEvents lblTsusanGensangaku1 As JalnorexLabel
    Friend WithEvents JalnorexLine106 As JalnorexLine
    Friend WithEvents JalnorexLine14 As JalnorexLine
    Friend WithEvents JalnorexLine105 As JalnorexLine
    Friend WithEvents lblTsusanKasangaku1 As JalnorexLabel
    Friend WithEvents lblTsusankasanAsterisk As JalnorexLabel
    Friend WithEvents lblTsusanKasangaku2 As JalnorexLabel
    Friend WithEvents lblTsusangensanAsterisk As JalnorexLabel
    Friend WithEvents lblTsusanGensangaku2 As JalnorexLabel
    Friend WithEvents lblTokiKojoGaku3 As JalnorexLabel
    Friend WithEvents JalnorexLine74 As JalnorexLine
    Friend WithEvents lblKumiaiSonshitsuGaku2 As JalnorexLabel
    Friend WithEvents txtSonkinSannyuKumiaiSonshitsugakuRyuho As JalnorexNumericEditor
    Friend WithEvents txtSonkinSannyuKumiaiSonshitsugakuSogaku As JalnorexNumericEditor
    Friend WithEvents lblKumiaiSonshitsuGaku3 As JalnorexLabel
    Friend WithEvents lblKumiaiSonshitsuGaku1 As JalnorexLabel
    Friend WithEvents JalnorexLine80 As JalnorexLine
    Friend WithEvents JalnorexLine81 As JalnorexLine
    Friend WithEvents btnReCalc As JalnorexButton
    Friend WithEvents lblKasanHojinZei1_1 As JalnorexLabel
End Class
