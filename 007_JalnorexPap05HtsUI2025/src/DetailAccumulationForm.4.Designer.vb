Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Sheets
Imports GrapeCity.Win.ElTabelle.ToolStripMenu

Partial Class frmHtsB05x01
    Inherits frmHtsTreePageBase

    'メモ : 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim CustomToolTipInfo2 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsB05x01))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlHtsHojinTsumitate1 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.dgdRiekiTsumitateKeisanMeisaisho = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtRiekiTsumitateKeisanMeisaisho = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx()
        Me.pnlRiekiTsumitateKeisanMeisaisho2 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.lblMiBaraiTsusanZei3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMiBaraiTsusanZei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMiBaraiTsusanZei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMiBaraiTsusanKakutei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMiBaraiTsusanChukan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblMibaraiTsusanZeiNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblMinoHojinzei4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMinoHojinzei5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKurikoshiSoneki4Uchi = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKurikoshiSoneki3Uchi = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKurikoshiSoneki4Uchi = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKurikoshiSoneki3Uchi = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblMinoHojinzeitou5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMinoHojinzeitou4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine46 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtMinoShityosonKakutei = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtMinoShityosonChukan = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtMinoTodofukenKakutei = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtMinoTodofukenChukan = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtMinoHojinKakutei = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtMinoHojinChukan = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.lblMinoShityosonkakutei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMinoTodofukenKakutei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMinoHojinKakutei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMinoShityosonChukan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMinoTodofukenChukan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine53 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine52 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine51 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine50 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine49 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine27 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblMinoHojinzeitou2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine24 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine17 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblMinoHojinzei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMinoHojinzei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.RowNumberLabel31 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblRiekiSashihikiGokei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine30 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblMainasu8 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMainasu15 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMainasu9 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMainasu12 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMainasu11 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMainasu14 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMainasu10 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMainasu4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMainasu2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMainasu6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMainasu13 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMainasu7 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMainasu3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMainasu5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMainasu1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine29 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblMinoHojinzeitou3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMinoHojinzeitou1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMinoShityoson2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMinoShityoson1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.RowNumberLabel30 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.RowNumberLabel29 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.RowNumberLabel28 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMinoTodofuken1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMinoHojinzei3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine20 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.RowNumberLabel227 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNozeiJyuto = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.RowNumberLabel26 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKurikoshiSoneki = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine23 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine25 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine26 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine28 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtKurikoshiSoneki1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKurikoshiSoneki2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKurikoshiSoneki3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKurikoshiSoneki4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtNozeiJyuto1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNozeiJyuto2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNozeiJyuto3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNozeiJyuto4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblMinoTodofuken2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtMinoHojinzei1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtMinoHojinzei2 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtMinoHojinzei4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtMinoTodofuken1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtMinoTodofuken2 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtMinoTodofuken4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtMinoShityoson1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtMinoShityoson2 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtMinoShityoson4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtRiekiSashihikiGokei1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtRiekiSashihikiGokei2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtRiekiSashihikiGokei3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtRiekiSashihikiGokei4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblMinoHojinChukan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlShihonTsumitateKeisanMeisaisho = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.txtShihonShusshikin4 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine35 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblShihon4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShihon3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShihon2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShihon1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtShihonShusshikin3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtShihonShusshikin2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtShihonShusshikin1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine33 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblNo36 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine44 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine37 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblShihonShusshikin = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine48 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtShihonSashihikiGokei1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.RowNumberLabel35 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShihonSashihikiGokei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine45 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.RowNumberLabel34 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.RowNumberLabel33 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.RowNumberLabel32 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShihonJyunbikin = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSassihikiKishuShihonTsumitate2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSassihikiKishuShihonTsumitate1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKbn2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKishuShihonTsumitate2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKishuShihonTsumitate1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblEn6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblEn7 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiZogen2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblGen2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblEn8 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZou2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblEn9 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblsubTitle2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine31 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine34 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine36 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine38 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine39 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine40 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine41 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine42 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine43 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtShihonJyunbikin1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtShihonJyunbikin2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtShihonJyunbikin3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtShihonJyunbikin4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKbnSpaceName25 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtKbnSpace25Kin1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKbnSpace25Kin2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKbnSpace25Kin3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKbnSpace25Kin4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKbnSpaceName26 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtKbnSpace26Kin1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKbnSpace26Kin2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKbnSpace26Kin3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKbnSpace26Kin4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtShihonSashihikiGokei2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtShihonSashihikiGokei3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtShihonSashihikiGokei4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.pnlRiekiTsumitateKeisanMeisaisho1 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.txtRiekiJyunbikin1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtRiekiJyunbikin4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.RowNumberLabel1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.CaptionLabel1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtRiekiJyunbikin3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtRiekiJyunbikin2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine16 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblRiekiJyunbikin = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.CaptionLabel2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.CaptionLabel3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.CaptionLabel4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.CategoryLabel = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKishuRiekiTsumitate2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKishuRiekiTsumitate1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblRieki1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiZogen = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblRieki2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblGen1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblRieki3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZou1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSashihikiKishuRiekiTsumitate1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblsubTitle1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSashihikiKishuRiekiTsumitate3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSashihikiKishuRiekiTsumitate2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblRieki4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.gpbKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.guiKubun = New Jalnorex.Pap05.Framework.UI.JalnorexGuide(Me.components)
        Me.JalnorexPanel1 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.JalnorexLine54 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine65 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine55 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine56 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine57 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine58 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine59 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine60 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine61 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine62 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine63 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine64 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.btnReCalc = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.pnlHtsHojinTsumitate1.SuspendLayout()
        Me.dgdRiekiTsumitateKeisanMeisaisho.SuspendLayout()
        CType(Me.shtRiekiTsumitateKeisanMeisaisho, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRiekiTsumitateKeisanMeisaisho2.SuspendLayout()
        CType(Me.txtKurikoshiSoneki4Uchi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKurikoshiSoneki3Uchi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMinoShityosonKakutei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMinoShityosonChukan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMinoTodofukenKakutei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMinoTodofukenChukan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMinoHojinKakutei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMinoHojinChukan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKurikoshiSoneki1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKurikoshiSoneki2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKurikoshiSoneki3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKurikoshiSoneki4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNozeiJyuto1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNozeiJyuto2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNozeiJyuto3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNozeiJyuto4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMinoHojinzei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMinoHojinzei2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMinoHojinzei4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMinoTodofuken1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMinoTodofuken2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMinoTodofuken4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMinoShityoson1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMinoShityoson2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMinoShityoson4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiSashihikiGokei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiSashihikiGokei2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiSashihikiGokei3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiSashihikiGokei4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlShihonTsumitateKeisanMeisaisho.SuspendLayout()
        CType(Me.txtShihonShusshikin4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShihonShusshikin3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShihonShusshikin2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShihonShusshikin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShihonSashihikiGokei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShihonJyunbikin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShihonJyunbikin2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShihonJyunbikin3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShihonJyunbikin4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKbnSpaceName25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKbnSpace25Kin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKbnSpace25Kin2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKbnSpace25Kin3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKbnSpace25Kin4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKbnSpaceName26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKbnSpace26Kin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKbnSpace26Kin2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKbnSpace26Kin3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKbnSpace26Kin4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShihonSashihikiGokei2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShihonSashihikiGokei3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShihonSashihikiGokei4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRiekiTsumitateKeisanMeisaisho1.SuspendLayout()
        CType(Me.txtRiekiJyunbikin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiJyunbikin4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiJyunbikin3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiJyunbikin2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 2
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(520, MeisaiMaxNumber)
        Me.lblTitle.TabIndex = 3
        Me.lblTitle.Text = "別表五(一)　利益積立金額及び資本金等の額の計算に関する明細書"
        '
        'pnlHtsHojinTsumitate1
        '
        Me.pnlHtsHojinTsumitate1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlHtsHojinTsumitate1.AutoScroll = True
        Me.pnlHtsHojinTsumitate1.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.pnlHtsHojinTsumitate1.Controls.Add(Me.JalnorexLine2)
        Me.pnlHtsHojinTsumitate1.Controls.Add(Me.JalnorexLine3)
        Me.pnlHtsHojinTsumitate1.Controls.Add(Me.dgdRiekiTsumitateKeisanMeisaisho)
        Me.pnlHtsHojinTsumitate1.Controls.Add(Me.pnlRiekiTsumitateKeisanMeisaisho2)
        Me.pnlHtsHojinTsumitate1.Controls.Add(Me.pnlShihonTsumitateKeisanMeisaisho)
        Me.pnlHtsHojinTsumitate1.Controls.Add(Me.pnlRiekiTsumitateKeisanMeisaisho1)
        Me.pnlHtsHojinTsumitate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlHtsHojinTsumitate1.Location = New System.Drawing.Point(4, 159)
        Me.pnlHtsHojinTsumitate1.Name = "pnlHtsHojinTsumitate1"
        Me.pnlHtsHojinTsumitate1.Size = New System.Drawing.Size(837, 344)
        Me.pnlHtsHojinTsumitate1.TabIndex = 1
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LinesTypeVertical
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(1, 39)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(2, Scroll3rdValue)
        Me.JalnorexLine2.TabIndex = 1
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LinesTypeVertical
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(802, 41)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(2, 1017)
        Me.JalnorexLine3.TabIndex = 2
        Me.JalnorexLine3.TabStop = False
        '
        'dgdRiekiTsumitateKeisanMeisaisho
        '
        Me.dgdRiekiTsumitateKeisanMeisaisho.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdRiekiTsumitateKeisanMeisaisho.Controls.Add(Me.shtRiekiTsumitateKeisanMeisaisho)
        Me.dgdRiekiTsumitateKeisanMeisaisho.Location = New System.Drawing.Point(2, 41)
        Me.dgdRiekiTsumitateKeisanMeisaisho.Name = "dgdRiekiTsumitateKeisanMeisaisho"
        Me.dgdRiekiTsumitateKeisanMeisaisho.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdRiekiTsumitateKeisanMeisaisho.ShowTabs = False
        Me.dgdRiekiTsumitateKeisanMeisaisho.Size = New System.Drawing.Size(817, 320)
        Me.dgdRiekiTsumitateKeisanMeisaisho.TabFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdRiekiTsumitateKeisanMeisaisho.TabIndex = 1
        '
        'shtRiekiTsumitateKeisanMeisaisho
        '
        Me.shtRiekiTsumitateKeisanMeisaisho.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtRiekiTsumitateKeisanMeisaisho.CustomToolTipInfo = CustomToolTipInfo2
        Me.shtRiekiTsumitateKeisanMeisaisho.Data = CType(resources.GetObject("shtRiekiTsumitateKeisanMeisaisho.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtRiekiTsumitateKeisanMeisaisho.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.Text
        Me.shtRiekiTsumitateKeisanMeisaisho.HoldBackColor = System.Drawing.Color.Empty
        Me.shtRiekiTsumitateKeisanMeisaisho.HoldForeColor = System.Drawing.Color.Empty
        Me.shtRiekiTsumitateKeisanMeisaisho.Location = New System.Drawing.Point(0, 0)
        Me.shtRiekiTsumitateKeisanMeisaisho.Name = "shtRiekiTsumitateKeisanMeisaisho"
        Me.shtRiekiTsumitateKeisanMeisaisho.Size = New System.Drawing.Size(800, 320)
        Me.shtRiekiTsumitateKeisanMeisaisho.TabIndex = 0
        Me.shtRiekiTsumitateKeisanMeisaisho.TabStop = False
        Me.shtRiekiTsumitateKeisanMeisaisho.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'pnlRiekiTsumitateKeisanMeisaisho2
        '
        Me.pnlRiekiTsumitateKeisanMeisaisho2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMiBaraiTsusanZei3)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMiBaraiTsusanZei2)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMiBaraiTsusanZei1)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMiBaraiTsusanKakutei)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMiBaraiTsusanChukan)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.JalnorexLine10)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMibaraiTsusanZeiNo)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.JalnorexLine8)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMinoHojinzei4)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMinoHojinzei5)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblKurikoshiSoneki4Uchi)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblKurikoshiSoneki3Uchi)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.txtKurikoshiSoneki4Uchi)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.txtKurikoshiSoneki3Uchi)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMinoHojinzeitou5)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMinoHojinzeitou4)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.JalnorexLine11)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.JalnorexLine46)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.txtMinoShityosonKakutei)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.txtMinoShityosonChukan)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.txtMinoTodofukenKakutei)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.txtMinoTodofukenChukan)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.txtMinoHojinKakutei)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.txtMinoHojinChukan)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMinoShityosonkakutei)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMinoTodofukenKakutei)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMinoHojinKakutei)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMinoShityosonChukan)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMinoTodofukenChukan)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.JalnorexLine53)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.JalnorexLine52)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.JalnorexLine51)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.JalnorexLine50)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.JalnorexLine49)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.JalnorexLine27)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMinoHojinzeitou2)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.JalnorexLine24)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.JalnorexLine17)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMinoHojinzei1)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMinoHojinzei2)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.RowNumberLabel31)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblRiekiSashihikiGokei)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.JalnorexLine30)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMainasu8)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMainasu15)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMainasu9)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMainasu12)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMainasu11)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMainasu14)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMainasu10)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMainasu4)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMainasu2)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMainasu6)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMainasu13)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMainasu7)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMainasu3)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMainasu5)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMainasu1)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.JalnorexLine29)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMinoHojinzeitou3)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMinoHojinzeitou1)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMinoShityoson2)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMinoShityoson1)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.RowNumberLabel30)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.RowNumberLabel29)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.RowNumberLabel28)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMinoTodofuken1)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMinoHojinzei3)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.JalnorexLine20)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.RowNumberLabel227)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblNozeiJyuto)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.RowNumberLabel26)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblKurikoshiSoneki)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.JalnorexLine23)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.JalnorexLine25)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.JalnorexLine26)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.JalnorexLine28)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.txtKurikoshiSoneki1)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.txtKurikoshiSoneki2)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.txtKurikoshiSoneki3)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.txtKurikoshiSoneki4)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.JalnorexLine13)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.txtNozeiJyuto1)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.txtNozeiJyuto2)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.txtNozeiJyuto3)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.txtNozeiJyuto4)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMinoTodofuken2)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.txtMinoHojinzei1)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.txtMinoHojinzei2)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.txtMinoHojinzei4)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.txtMinoTodofuken1)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.txtMinoTodofuken2)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.txtMinoTodofuken4)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.txtMinoShityoson1)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.txtMinoShityoson2)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.txtMinoShityoson4)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.txtRiekiSashihikiGokei1)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.txtRiekiSashihikiGokei2)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.txtRiekiSashihikiGokei3)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.txtRiekiSashihikiGokei4)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Controls.Add(Me.lblMinoHojinChukan)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Location = New System.Drawing.Point(0, 360)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Name = "pnlRiekiTsumitateKeisanMeisaisho2"
        Me.pnlRiekiTsumitateKeisanMeisaisho2.Size = New System.Drawing.Size(804, 410)
        Me.pnlRiekiTsumitateKeisanMeisaisho2.TabIndex = 2
        '
        'lblMiBaraiTsusanZei3
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblMiBaraiTsusanZei3.Appearance = Appearance1
        Me.lblMiBaraiTsusanZei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMiBaraiTsusanZei3.JustifyFull = True
        Me.lblMiBaraiTsusanZei3.JustifyPaddingLeft = 15
        Me.lblMiBaraiTsusanZei3.JustifyPaddingRight = 15
        Me.lblMiBaraiTsusanZei3.Location = New System.Drawing.Point(47, 197)
        Me.lblMiBaraiTsusanZei3.Name = "lblMiBaraiTsusanZei3"
        Me.lblMiBaraiTsusanZei3.Size = New System.Drawing.Size(139, 17)
        Me.lblMiBaraiTsusanZei3.TabIndex = 658
        Me.lblMiBaraiTsusanZei3.Text = "部分の金額を除く。)"
        '
        'lblMiBaraiTsusanZei2
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblMiBaraiTsusanZei2.Appearance = Appearance2
        Me.lblMiBaraiTsusanZei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMiBaraiTsusanZei2.JustifyFull = True
        Me.lblMiBaraiTsusanZei2.JustifyPaddingLeft = 15
        Me.lblMiBaraiTsusanZei2.JustifyPaddingRight = 15
        Me.lblMiBaraiTsusanZei2.Location = New System.Drawing.Point(47, 182)
        Me.lblMiBaraiTsusanZei2.Name = "lblMiBaraiTsusanZei2"
        Me.lblMiBaraiTsusanZei2.Size = New System.Drawing.Size(139, 17)
        Me.lblMiBaraiTsusanZei2.TabIndex = 657
        Me.lblMiBaraiTsusanZei2.Text = "(附帯税の額に係る"
        '
        'lblMiBaraiTsusanZei1
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Bottom"
        Me.lblMiBaraiTsusanZei1.Appearance = Appearance3
        Me.lblMiBaraiTsusanZei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMiBaraiTsusanZei1.JustifyFull = True
        Me.lblMiBaraiTsusanZei1.JustifyPaddingLeft = 5
        Me.lblMiBaraiTsusanZei1.JustifyPaddingRight = 5
        Me.lblMiBaraiTsusanZei1.Location = New System.Drawing.Point(47, 160)
        Me.lblMiBaraiTsusanZei1.Name = "lblMiBaraiTsusanZei1"
        Me.lblMiBaraiTsusanZei1.Size = New System.Drawing.Size(139, 17)
        Me.lblMiBaraiTsusanZei1.TabIndex = 656
        Me.lblMiBaraiTsusanZei1.Text = "未払通算税効果額"
        '
        'lblMiBaraiTsusanKakutei
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblMiBaraiTsusanKakutei.Appearance = Appearance4
        Me.lblMiBaraiTsusanKakutei.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMiBaraiTsusanKakutei.JustifyFull = True
        Me.lblMiBaraiTsusanKakutei.Location = New System.Drawing.Point(506, 199)
        Me.lblMiBaraiTsusanKakutei.Name = "lblMiBaraiTsusanKakutei"
        Me.lblMiBaraiTsusanKakutei.Size = New System.Drawing.Size(25, 17)
        Me.lblMiBaraiTsusanKakutei.TabIndex = 655
        Me.lblMiBaraiTsusanKakutei.Text = "確定"
        '
        'lblMiBaraiTsusanChukan
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblMiBaraiTsusanChukan.Appearance = Appearance5
        Me.lblMiBaraiTsusanChukan.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMiBaraiTsusanChukan.JustifyFull = True
        Me.lblMiBaraiTsusanChukan.Location = New System.Drawing.Point(506, 161)
        Me.lblMiBaraiTsusanChukan.Name = "lblMiBaraiTsusanChukan"
        Me.lblMiBaraiTsusanChukan.Size = New System.Drawing.Size(25, 17)
        Me.lblMiBaraiTsusanChukan.TabIndex = 654
        Me.lblMiBaraiTsusanChukan.Text = "中間"
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LinesTypeHorizontal
        Me.JalnorexLine10.Location = New System.Drawing.Point(504, 187)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine10.TabIndex = 651
        Me.JalnorexLine10.TabStop = False
        '
        'lblMibaraiTsusanZeiNo
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblMibaraiTsusanZeiNo.Appearance = Appearance6
        Me.lblMibaraiTsusanZeiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMibaraiTsusanZeiNo.Location = New System.Drawing.Point(189, 169)
        Me.lblMibaraiTsusanZeiNo.Name = "lblMibaraiTsusanZeiNo"
        Me.lblMibaraiTsusanZeiNo.Size = New System.Drawing.Size(19, 36)
        Me.lblMibaraiTsusanZeiNo.TabIndex = 650
        Me.lblMibaraiTsusanZeiNo.Text = "28"
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LinesTypeHorizontal
        Me.JalnorexLine8.Location = New System.Drawing.Point(47, 148)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(756, 1)
        Me.JalnorexLine8.TabIndex = 649
        Me.JalnorexLine8.TabStop = False
        '
        'lblMinoHojinzei4
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblMinoHojinzei4.Appearance = Appearance7
        Me.lblMinoHojinzei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinoHojinzei4.JustifyFull = True
        Me.lblMinoHojinzei4.JustifyPaddingLeft = 5
        Me.lblMinoHojinzei4.JustifyPaddingRight = 5
        Me.lblMinoHojinzei4.Location = New System.Drawing.Point(47, 91)
        Me.lblMinoHojinzei4.Name = "lblMinoHojinzei4"
        Me.lblMinoHojinzei4.Size = New System.Drawing.Size(139, 17)
        Me.lblMinoHojinzei4.TabIndex = 648
        Me.lblMinoHojinzei4.Text = "未納法人税及び"
        '
        'lblMinoHojinzei5
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblMinoHojinzei5.Appearance = Appearance8
        Me.lblMinoHojinzei5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinoHojinzei5.JustifyFull = True
        Me.lblMinoHojinzei5.JustifyPaddingLeft = 5
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
    End Sub

End Class
