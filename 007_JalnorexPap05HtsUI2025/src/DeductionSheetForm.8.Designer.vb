Partial Public Class frmHtsB04
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.grpKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblFrmTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine94 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.pnlHojinShotokuCalc = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblPatentJotoSpecialKojoMinus2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblPatentJotoSpecialKojoMinus1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtPatentJotoSpecialKojoSogaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtPatentJotoSpecialKojoShagaiKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblPatentJotoSpecialKojoAsterisk = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblPatentJotoSpecialKojo2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblPatentJotoSpecialKojo1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine111 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtSpecialKanjokuriireSonkinSannyugakuRyuho = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblTsusanKessonSonkin2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblToshoKessonKojoEkikinNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTsusanKessonSonkinNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine123 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblTsusanKasanGakuAsterisk = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTsusanKasanGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTsusanKasanGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKessonKinSonkinSannyugaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTsusanGensanGakuAsterisk = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTsusanGensanGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTsusanGensanGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine68 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKessonKinSashihikiTotalSogakuAstarisk = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKessonKinSashihikiTotalShagaiKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKessonKinSashihikiTotalRyuho = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKessonKinSashihikiTotalSogaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblKessonKinSashihikiTotalSogakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblToshoKessonKojoEkikinAsterisk = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTsusanKessonSonkinAsterisk = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKessonKinSonkinSannyugakuShagaiKingakuMinus = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKessonKinSonkinSannyugakuMinus = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKessonKinSonkinSannyugakuShagaiKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKessonKinSonkinSannyugaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblKessonKinSonkinSannyugakuAstrarisk = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKessonKinSonkinSannyugakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine120 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine119 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine118 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine117 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKessonKinSashihikiTotalSogaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblToshoKessonKojoEkikin = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTsusanKessonSonkin1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKessonKinSonkinSannyugaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtSpecialKanjokuriireSonkinSannyugakuShagaiKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblSpecialKanjokuriireSonkinSannyugakuSogakuAsterisk = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSpecialKanjokuriireSonkinSannyugakuSogaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSpecialKanjokuriireSonkinSannyugakuSogaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSpecialKanjokuriireSonkinSannyugakuSogaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSpecialKanjokuriireSonkinSannyugakuSogaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine50 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine73 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKifuFusannyugaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine22 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblOkinawaSpecialKokusaiSenryakuSonkinEkikin2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtForeignShotokuZeiShagaiKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblForeignShotokuZeiSogakuAsterisk = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblForeignShotokuZeiSogaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtForeignShotokuZeiSogaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblForeignShotokuZeiSogaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblForeignShotokuZeiSogaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine84 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtGaikokuHojinZei3 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.lblKasanHojinZei1_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKariTotal21 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKariTotal232 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKariTotal231 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyuMinus2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyuMinus1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKariTotal2Asterisk = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKariTotal22 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKariTotal21 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblKariTotal22 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtChokaRishiSonkinSannyu3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblChokaRishiSonkinSannyuMinus2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtChokaRishiSonkinSannyu1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblChokaRishiSonkinSannyuMinus1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChokaRishiSonkinSannyuAsterisk = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChokaRishiSonkinSannyu3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChokaRishiSonkinSannyu1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblKanrenshaShiharaiRishiSonkinFusannyuOther = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKanrenshaShiharaiRishiSonkinFusannyu3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKanrenshaShiharaiRishiSonkinFusannyu1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine125 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine124 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine66 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine88 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuMinus2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuMinus1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine78 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKojoShotokuZei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKojoShotokuZei3 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine65 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblOkinawaSpecialKokusaiSenryakuSonkinEkikinAsterisk = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblOkinawaSpecialKokusaiSenryakuSonkinEkikin4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine109 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtShotokuKessonGaku32 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txtShotokuKessonGaku31 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txtSashihikiKei32 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txtSashihikiKei31 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txtYakuinKyuyoFusannyugaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtZanyoZaisan2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtZanyoZaisan1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblMinus12 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblMinus11 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbltxtZanyoZaisan3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbltxtZanyoZaisan2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lbltxtZanyoZaisan1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKeiyakuHaito2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtGensanTekikakuGenbutsu3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblGensanTekikakuGenbutsuAsterisk = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtGensanTekikakuGenbutsu1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblGensanTekikakuGenbutsu2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblGensanTekikakuGenbutsu1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblGensanJuzoAsterisk = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtGensanJuzo3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtGensanJuzo1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblGensanJuzo2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblGensanJuzo1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine102 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine101 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine97 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine16 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine40 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine24 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtYakuinKyuyoFusannyugaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKasanFusannyugaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtGensanForeign3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtTaigaisenpaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtTaigaisenpaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblTaigaisenpakuAsterisk = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTaigaisenpaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTaigaisenpaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTaigaisenpaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtGensanForeign1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblGensanForeignAsterisk = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblGensanForeign1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblGensanKurimodoshiKanpuKin2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine81 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine77 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine39 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblYakuinKyuyoFusannyugakuOther = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine36 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblYakuinKyuyoFusannyugaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblYakuinKyuyoFusannyugaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine35 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine34 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine33 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtTokiRiekiKessonHaito = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblEn3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtGensanFusannyugaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKifuFusannyuGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblItenShisanJoto2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShiharaiHaito2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKumiaiSonshitsuGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblMinus10 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblMinus9 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblMinus8 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblMinus7 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblMinus4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblMinus3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine85 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.dgdGensan = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtGensan = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
        Me.dgdKasan = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtKasan = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
        Me.txtItenShisanJoto3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShiharaiHaito2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShotokuKessonGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSpecialKanjokuriireSonkinSannyugakuSogaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShotokuKessonGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtTokiKojoGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtTokiKojoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSashihikiKei2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSashihikiKei1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtItenShisanJoto1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShiharaiHaito1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKeiyakuHaito1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblTokiKojoGakuAsterisk = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShotokuKessonGakuAsterisk = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShotokuKessonGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShotokuKessonGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine83 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblTokiKojoGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokiKojoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine82 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblSashihikiKeiAsterisk = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSashihikiKei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSashihikiKei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblItenShisanJotoAsterisk = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblItenShisanJoto3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShiharaiHaito3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKeiyakuHaito3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine80 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblItenShisanJoto1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShiharaiHaito1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKeiyakuHaito1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSokeiAsterisk = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtSokei32 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSokei31 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSokei2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSokei1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine76 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblSokei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSokei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine75 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtNewKoshoTankohiKojo1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNewKoshoTankohiKojo2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblNewKoshoTankohiKojoAsterisk = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNewKoshoTankohiKojo3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNewKoshoTankohiKojo1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtGokei32 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtGokei31 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtGokei2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtGokei1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblGokeiAsterisk = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblGokei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblGokei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKumiaiSonshitsuGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKumiaiSonshitsuGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtGaikokuHojinZei1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKojoShotokuZei1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKifuFusannyuGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblGaikokuHojinZeiAsterisk = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKojoShotokuZeiOther = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKifuFusannyuGakuOther = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKumiaiSonshitsuGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblGaikokuHojinZei3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKojoShotokuZei5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKifuFusannyugaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine64 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine63 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKumiaiSonshitsuGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblGaikokuHojinZei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKariKeiAsterisk = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKariKei31 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKariKei32 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKariKei2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKariKei1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblKariKei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine62 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKariKei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtGensanKurimodoshiKanpuKin3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtGensanKagonoKanpuKin2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblGensanKurimodoshiKanpuKinAsterisk = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblGensanFusannyugakuAsterisk = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblGensanShokeiAsterisk = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtGensanShokei31 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtGensanShokei32 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtGensanShokei2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtGensanShokei1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtGensanJigyoZeigaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtGensanJigyoZeigaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtGensanKurimodoshiKanpuKin1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtGensanKagonoKanpuKin1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtGensanFusannyugaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblGensanShokei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine32 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblGensanJigyoZeigaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblGensanFusannyugaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblGensanForeign3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblGensanKagonoKanpuKin2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblGensanShokei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine38 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblGensanFusannyugaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblGensanKagonoKanpuKin1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblGensanKurimodoshiKanpuKin1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblGensanJigyoZeigaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblGensanNinyoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtGensanNinyoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblGensanNinyoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtGensanNinyoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine41 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKasanFutaiZeiOther = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKasanFusannyugakuOther = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKasanShokeiAsterisk = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKasanFusannyugaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKasanFutaiZei3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKasanShokei31 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKasanShokei32 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKasanShokyakuChokagaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKasanShokyakuChokagaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKasanShokei2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKasanShokei1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKasanShichosonZei1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKasanShichosonZei2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKasanFutaiZei1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKasanNozeiJutoKin1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKasanNozeiJutoKin2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblKasanShokei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine26 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKasanShichosonZei3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKasanNozeiJutoKin2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKasanFutaiZei3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKasanShokyakuChokagaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKasanFusannyugaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKasanShokei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine20 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKasanNozeiJutoKin1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKasanFutaiZei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKasanShokyakuChokagaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKasanFusannyugaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKasanShichosonZei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKasanHojinZei1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblKasanHojinZei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKasanHojinZei2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblTokiRiekiKessonOther = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokiRiekiKessonGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokiRiekiKessonGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokiRiekiKessonHaito = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtTokiRiekiKessonOther = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine18 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine17 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtTokiRiekiKessonGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtTokiRiekiKessonGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblEn1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblEn2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKasanFutaiZei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine25 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine44 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine43 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine49 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine52 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine51 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine54 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine45 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine53 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine46 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine56 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine47 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine48 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine57 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine60 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine59 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine61 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine91 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine90 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine71 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine70 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine37 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine103 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine104 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine105 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine106 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine107 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine86 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine110 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblGensan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKasan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine115 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine116 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine126 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine127 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogakuAsterisk = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine74 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine79 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine96 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine108 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine72 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine42 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine58 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblOkinawaSpecialKokusaiSenryakuSonkinEkikin1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine67 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine69 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine89 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine87 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine121 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine122 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine128 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine55 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine112 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine27 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine28 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine29 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKbnNum3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKbnNum2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKbnNum1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShagaiRyushutsu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblRyuho = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShobun = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKbn = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSogaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine30 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine31 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine92 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine93 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblNozeiJutoKin1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNozeiJutoKin2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine95 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine98 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine99 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine100 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtNozeiJutoKin = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine23 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.KasanItemGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGuide(Me.components)
        Me.GensanItemGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGuide(Me.components)
        Me.btnReCalc = New Jalnorex.Pap05.Framework.UI.JalnorexButton
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKoteiGuide.SuspendLayout()
        Me.pnlHojinShotokuCalc.SuspendLayout()
        CType(Me.txtPatentJotoSpecialKojoSogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPatentJotoSpecialKojoShagaiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialKanjokuriireSonkinSannyugakuRyuho, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessonKinSashihikiTotalShagaiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessonKinSashihikiTotalRyuho, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessonKinSashihikiTotalSogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessonKinSonkinSannyugakuShagaiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessonKinSonkinSannyugaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialKanjokuriireSonkinSannyugakuShagaiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtForeignShotokuZeiShagaiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtForeignShotokuZeiSogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGaikokuHojinZei3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariTotal232, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariTotal231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariTotal22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariTotal21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChokaRishiSonkinSannyu3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChokaRishiSonkinSannyu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKanrenshaShiharaiRishiSonkinFusannyu3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKanrenshaShiharaiRishiSonkinFusannyu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoShotokuZei3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuKessonGaku32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuKessonGaku31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSashihikiKei32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSashihikiKei31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYakuinKyuyoFusannyugaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZanyoZaisan2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZanyoZaisan1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKeiyakuHaito2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGensanTekikakuGenbutsu3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGensanTekikakuGenbutsu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGensanJuzo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGensanJuzo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYakuinKyuyoFusannyugaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasanFusannyugaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGensanForeign3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTaigaisenpaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTaigaisenpaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGensanForeign1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiRiekiKessonHaito, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGensanFusannyugaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKifuFusannyuGaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdGensan.SuspendLayout()
        CType(Me.shtGensan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdKasan.SuspendLayout()
        CType(Me.shtKasan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtItenShisanJoto3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiharaiHaito2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuKessonGaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialKanjokuriireSonkinSannyugakuSogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuKessonGaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiKojoGaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiKojoGaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSashihikiKei2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSashihikiKei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtItenShisanJoto1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiharaiHaito1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKeiyakuHaito1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSokei32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSokei31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSokei2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSokei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNewKoshoTankohiKojo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNewKoshoTankohiKojo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGokei32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGokei31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGokei2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGokei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKumiaiSonshitsuGaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKumiaiSonshitsuGaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGaikokuHojinZei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoShotokuZei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKifuFusannyuGaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariKei31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariKei32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariKei2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariKei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGensanKurimodoshiKanpuKin3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGensanKagonoKanpuKin2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGensanShokei31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGensanShokei32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGensanShokei2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGensanShokei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGensanJigyoZeigaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGensanJigyoZeigaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGensanKurimodoshiKanpuKin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGensanKagonoKanpuKin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGensanFusannyugaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGensanNinyoGaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGensanNinyoGaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasanFusannyugaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasanFutaiZei3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasanShokei31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasanShokei32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasanShokyakuChokagaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasanShokyakuChokagaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasanShokei2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasanShokei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasanShichosonZei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasanShichosonZei2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasanFutaiZei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasanNozeiJutoKin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasanNozeiJutoKin2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasanHojinZei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasanHojinZei2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiRiekiKessonOther, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiRiekiKessonGaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiRiekiKessonGaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNozeiJutoKin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'btnAffirmation
        Me.btnAffirmation.Location = New System.Drawing.Point(735, 544)
        Me.btnAffirmation.TabIndex = 37
        'grpKoteiGuide
        Me.grpKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.grpKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.grpKoteiGuide.HeaderAppearance = Appearance1
        Me.grpKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.grpKoteiGuide.Name = "grpKoteiGuide"
        Me.grpKoteiGuide.Size = New System.Drawing.Size(723, 74)
        Me.grpKoteiGuide.TabIndex = 0
        'lblKoteiGuide
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(723, 74)
        Me.lblKoteiGuide.TabIndex = 0
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        'lblFrmTitle
        Me.lblFrmTitle.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFrmTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblFrmTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFrmTitle.Name = "lblFrmTitle"
        Me.lblFrmTitle.Size = New System.Drawing.Size(320, 16)
        Me.lblFrmTitle.TabIndex = 6
        Me.lblFrmTitle.Text = "別表四　所得の金額の計算に関する明細書"
        'JalnorexLine94
        Me.JalnorexLine94.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine94.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine94.Name = "JalnorexLine94"
        Me.JalnorexLine94.Size = New System.Drawing.Size(0, 1)
        Me.JalnorexLine94.TabIndex = 0
        Me.JalnorexLine94.TabStop = False
        'pnlHojinShotokuCalc
        Me.pnlHojinShotokuCalc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlHojinShotokuCalc.AutoScroll = True
        Me.pnlHojinShotokuCalc.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlHojinShotokuCalc.Controls.Add(Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu2)
        Me.pnlHojinShotokuCalc.Controls.Add(Me.lblPatentJotoSpecialKojoMinus2)
        Me.pnlHojinShotokuCalc.Controls.Add(Me.lblPatentJotoSpecialKojoMinus1)
        Me.pnlHojinShotokuCalc.Controls.Add(Me.txtPatentJotoSpecialKojoSogaku)
        Me.pnlHojinShotokuCalc.Controls.Add(Me.txtPatentJotoSpecialKojoShagaiKingaku)
        Me.pnlHojinShotokuCalc.Controls.Add(Me.lblPatentJotoSpecialKojoAsterisk)
        Me.pnlHojinShotokuCalc.Controls.Add(Me.lblPatentJotoSpecialKojo2)
        Me.pnlHojinShotokuCalc.Controls.Add(Me.lblPatentJotoSpecialKojo1)
        Me.pnlHojinShotokuCalc.Controls.Add(Me.JalnorexLine111)
        Me.pnlHojinShotokuCalc.Controls.Add(Me.txtSpecialKanjokuriireSonkinSannyugakuRyuho)
        Me.pnlHojinShotokuCalc.Controls.Add(Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku)
        Me.pnlHojinShotokuCalc.Controls.Add(Me.lblTsusanKessonSonkin2)
        Me.pnlHojinShotokuCalc.Controls.Add(Me.lblToshoKessonKojoEkikinNo)
        Me.pnlHojinShotokuCalc.Controls.Add(Me.lblTsusanKessonSonkinNo)
        Me.pnlHojinShotokuCalc.Controls.Add(Me.JalnorexLine123)
        Me.pnlHojinShotokuCalc.Controls.Add(Me.lblTsusanKasanGakuAsterisk)
        Me.pnlHojinShotokuCalc.Controls.Add(Me.lblTsusanKasanGakuNo)
        Me.pnlHojinShotokuCalc.Controls.Add(Me.lblTsusanKasanGaku)
        Me.pnlHojinShotokuCalc.Controls.Add(Me.lblKessonKinSonkinSannyugaku2)
        Me.pnlHojinShotokuCalc.Controls.Add(Me.lblTsusanGensanGakuAsterisk)
        Me.pnlHojinShotokuCalc.Controls.Add(Me.lblTsusanGensanGakuNo)
        Me.pnlHojinShotokuCalc.Controls.Add(Me.lblTsusanGensanGaku)
        Me.pnlHojinShotokuCalc.Controls.Add(Me.JalnorexLine68)
        Me.pnlHojinShotokuCalc.Controls.Add(Me.lblKessonKinSashihikiTotalSogakuAstarisk)
        Me.pnlHojinShotokuCalc.Controls.Add(Me.txtKessonKinSashihikiTotalShagaiKingaku)
        Me.pnlHojinShotokuCalc.Controls.Add(Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki)
        Me.pnlHojinShotokuCalc.Controls.Add(Me.txtKessonKinSashihikiTotalRyuho)
        Me.pnlHojinShotokuCalc.Controls.Add(Me.txtKessonKinSashihikiTotalSogaku)
        Me.pnlHojinShotokuCalc.Controls.Add(Me.lblKessonKinSashihikiTotalSogakuNo)
        Me.pnlHojinShotokuCalc.Controls.Add(Me.lblToshoKessonKojoEkikinAsterisk)
        Me.pnlHojinShotokuCalc.Controls.Add(Me.lblTsusanKessonSonkinAsterisk)
        Me.pnlHojinShotokuCalc.Controls.Add(Me.lblKessonKinSonkinSannyugakuShagaiKingakuMinus)
        Me.pnlHojinShotokuCalc.Controls.Add(Me.lblKessonKinSonkinSannyugakuMinus)
        Me.pnlHojinShotokuCalc.Controls.Add(Me.txtKessonKinSonkinSannyugakuShagaiKingaku)
        Me.pnlHojinShotokuCalc.Controls.Add(Me.txtKessonKinSonkinSannyugaku)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
        Me.InitializeComponentPart12()
        Me.InitializeComponentPart13()
        Me.InitializeComponentPart14()
        Me.InitializeComponentPart15()
        Me.InitializeComponentPart16()
        Me.InitializeComponentPart17()
        Me.InitializeComponentPart18()
    End Sub

End Class
