Imports Jalnorex.Pap05.Framework.UI
Partial Public Class frmHtsB04

    Inherits frmHtsTreePageBase

#Region " PAGE CONTENT "
    Friend WithEvents lblOkinawaSpecialKokusaiSenryakuSonkinEkikin1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine84 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine108 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblChukanKurimodoshiKampuSaigaiKessonEkikinSogakuAsterisk As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtForeignShotokuZeiShagaiKingaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblForeignShotokuZeiSogakuAsterisk As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine42 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblForeignShotokuZeiSogaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtForeignShotokuZeiSogaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblForeignShotokuZeiSogaku4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblForeignShotokuZeiSogaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine14 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblKansaiChubuSaitoshiJumbiKinSonkinsannyu3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKansaiChubuSaitoshiJumbiKinSonkinsannyu2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblOkinawaSpecialKokusaiSenryakuSonkinEkikin2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine50 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblSpecialKanjokuriireSonkinSannyugakuSogaku3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSpecialKanjokuriireSonkinSannyugakuSogaku4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSpecialKanjokuriireSonkinSannyugakuSogaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSpecialKanjokuriireSonkinSannyugakuSogaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSpecialKanjokuriireSonkinSannyugakuSogakuAsterisk As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtSpecialKanjokuriireSonkinSannyugakuSogaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSpecialKanjokuriireSonkinSannyugakuShagaiKingaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKessonKinSashihikiTotalSogakuAstarisk As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtKessonKinSashihikiTotalShagaiKingaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKessonKinSashihikiTotalShagaiKingakuSotogaki As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKessonKinSashihikiTotalRyuho As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKessonKinSashihikiTotalSogaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKessonKinSashihikiTotalSogakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblToshoKessonKojoEkikinAsterisk As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTsusanKessonSonkinAsterisk As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKessonKinSonkinSannyugakuShagaiKingakuMinus As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKessonKinSonkinSannyugakuMinus As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtKessonKinSonkinSannyugakuShagaiKingaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKessonKinSonkinSannyugaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKessonKinSonkinSannyugakuAstrarisk As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKessonKinSonkinSannyugakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine121 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine120 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine119 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine118 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine117 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblKessonKinSashihikiTotalSogaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKessonKinSonkinSannyugaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine122 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine128 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblTsusanGensanGakuAsterisk As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTsusanGensanGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTsusanGensanGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine68 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblToshoKessonKojoEkikin As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTsusanKessonSonkin1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKessonKinSonkinSannyugaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine123 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblTsusanKasanGakuAsterisk As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTsusanKasanGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTsusanKasanGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblToshoKessonKojoEkikinNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTsusanKessonSonkinNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTsusanKessonSonkin2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
#End Region

End Class
