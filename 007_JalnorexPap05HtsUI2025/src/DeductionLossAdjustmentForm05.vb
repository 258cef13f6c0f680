Imports Jalnorex.Pap05.Framework.UI.JalnorexCommon
Imports Jalnorex.Pap05.Hts.Data2025.Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.Data2025.Jalnorex.Pap05.Hts.Data2025.BaseData
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Infragistics.Win
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsB07x03
    Inherits frmHtsTreePageBase

#Region "コントロール初期化(Designer)"
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim lblSaiseiKessonJogaiGaku3_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblSaiseiKessonJogaiGaku2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblSaiseiKessonJogaiGaku1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlHtsHojinDozokuRyuho = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.rdo2Minjisaisei = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.JalnorexLine16 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine59 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.pnl2Minjisaisei = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.txtSaiseiTokiKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtSaiseiShotokuSashihikiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtSaiseiKessonJogaiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblSaiseiKessonJogaiGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSaiseiKessonJogaiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSaiseiKessonJogaiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine35 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine32 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine29 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtSaiseiKessonGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblSaiseiShotokuSashihikiTotal2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSaiseiShotokuSashihikiTotal1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine31 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtSaiseiRiekiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblSaiseiRiekiTotalNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSaiseiRiekiTotal2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSaiseiRiekiTotal1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine38 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblSaiseiShisanHyokaSonGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSaiseiShisanHyokaEkiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblSaiseiSashihikiKessonGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSaiseiTokiKojoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSaiseiTokiKojoGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSaiseiSashihikiKessonGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSaiseiTokiKojoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtSaiseiKurikoshiKessonGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblSaiseiKessonGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSaiseiShisanHyokaEkiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSaiseiShisanHyokaSonGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtSaiseiShisanHyokaSonGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblSaiseiShisanHyokaSonGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtSaiseiShisanHyokaEkiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtSaiseiShizaiTeikyoOtherGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblSaiseiShizaiTeikyoOtherGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblSaiseiKurikoshiKessonGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSaiseiKurikoshiKessonGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSaimuMenjoRiekiUchiwake2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtSaiseiSashihikiKessonGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblSaiseiSashihikiKessonGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSaiseiShotokuSashihikiTotalNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSaiseiKessonGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSaiseiKessonGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine24 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblSaiseiShisanHyokaEkiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine26 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine27 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblSaiseiShizaiTeikyoOtherGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtSaiseiShizaiTeikyoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtSaiseiSaimuMenjoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine28 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblSaiseiShizaiTeikyoGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSaiseiShizaiTeikyoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine30 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblEn2_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSaiseiKurikoshiKessonGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblEn2_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSaiseiSaimuMenjoGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSaiseiSaimuMenjoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine36 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblSaiseiKessonJogaiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnl1Koseisonkin = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.txtKoseiKessonJogaiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKoseiKessonJogaiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoseiKessonJogaiGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoseiKessonJogaiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoseiKessonJogaiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine25 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine43 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtKoseiJunHyokaEkiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine34 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtKoseiRiekiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKoseiSashihikiKessonGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoseiTokiKojoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoseiTokiKojoGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoseiKessonGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoseiTokiKojoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine17 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtKoseiKurikoshiKessonGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKoseiKurikoshiKessonGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoseiRiekiTotalNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoseiShisanHyokaEkiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoseiShisanHyokaSonGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKoseiShisanHyokaSonGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKoseiShisanHyokaSonGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKoseiShisanHyokaEkiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKoseiShizaiTeikyoOtherGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKoseiKurikoshiKessonGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoseiKurikoshiKessonGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoseiRiekiTotal2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSaimuMenjoRiekiUchiwake = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKoseiSashihikiKessonGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKoseiTokiKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKoseiKessonGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKoseiJunHyokaEkiGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoseiJunHyokaEkiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoseiSashihikiKessonGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoseiSashihikiKessonGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoseiKessonGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoseiKessonGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine40 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKoseiShisanHyokaEkiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine22 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKoseiShizaiTeikyoOtherGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKoseiShizaiTeikyoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKoseiSaimuMenjoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKoseiRiekiTotal1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKoseiShizaiTeikyoGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKoseiShizaiTeikyoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblEn1_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoseiJunHyokaEkiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblEn1_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKoseiJunHyokaEkiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoseiSaimuMenjoGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine61 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKoseiSaimuMenjoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine20 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine60 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKoseiShizaiTeikyoOtherGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.rdo1Koseisonkin = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.lblPlate01 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlKojoMisaiKessonChosei = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.lblKessonJogaiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine44 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine46 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine47 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine48 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine52 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblJigyoNendoDate = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine39 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtSashihikiKojoMisaiKessonGakuTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKessonJogaiGakuTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtChoseimaeKojoMisaiKessonGakuTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKojoMisaiKessonChoseiKei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.dgdKojoMisaiKessonChosei = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtKojoMisaiKessonChosei = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx()
        Me.lblSashihikiKojoMisaiKessonGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKessonJogaiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblChoseimaeKojoMisaiKessonGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine45 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblSashihikiKojoMisaiKessonGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSashihikiKojoMisaiKessonGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKessonJogaiGaku5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKessonJogaiGaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKessonJogaiGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKessonJogaiGaku6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKessonJogaiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblChoseimaeKojoMisaiKessonGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKojoMisaiKessonChosei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.gpbKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.pnlHtsHojinDozokuRyuho.SuspendLayout()
        Me.pnl2Minjisaisei.SuspendLayout()
        CType(Me.txtSaiseiTokiKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSaiseiShotokuSashihikiTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSaiseiKessonJogaiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSaiseiKessonGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSaiseiRiekiTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSaiseiKurikoshiKessonGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSaiseiShisanHyokaSonGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSaiseiShisanHyokaEkiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSaiseiShizaiTeikyoOtherGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSaiseiSashihikiKessonGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSaiseiShizaiTeikyoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSaiseiSaimuMenjoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl1Koseisonkin.SuspendLayout()
        CType(Me.txtKoseiKessonJogaiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKoseiJunHyokaEkiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKoseiRiekiTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKoseiKurikoshiKessonGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKoseiShisanHyokaSonGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKoseiShisanHyokaEkiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKoseiShizaiTeikyoOtherGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKoseiSashihikiKessonGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKoseiTokiKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKoseiKessonGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKoseiShizaiTeikyoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKoseiSaimuMenjoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKojoMisaiKessonChosei.SuspendLayout()
        CType(Me.txtSashihikiKojoMisaiKessonGakuTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessonJogaiGakuTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChoseimaeKojoMisaiKessonGakuTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdKojoMisaiKessonChosei.SuspendLayout()
        CType(Me.shtKojoMisaiKessonChosei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 7
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(656, 32)
        Me.lblTitle.TabIndex = 3
        Me.lblTitle.Text = "別表七(三)　更生欠損金の損金算入及び民事再生等評価換えが行われる場合の再生等欠損金の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　　損金算入に関する明" &
            "細書"
        '
        'pnlHtsHojinDozokuRyuho
        '
        Me.pnlHtsHojinDozokuRyuho.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlHtsHojinDozokuRyuho.AutoScroll = True
        Me.pnlHtsHojinDozokuRyuho.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine15)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.rdo2Minjisaisei)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine16)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine59)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine2)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine3)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine1)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.pnl2Minjisaisei)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.pnl1Koseisonkin)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.rdo1Koseisonkin)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblPlate01)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.pnlKojoMisaiKessonChosei)
        Me.pnlHtsHojinDozokuRyuho.Location = New System.Drawing.Point(4, 48)
        Me.pnlHtsHojinDozokuRyuho.Name = "pnlHtsHojinDozokuRyuho"
        Me.pnlHtsHojinDozokuRyuho.Size = New System.Drawing.Size(817, 456)
        Me.pnlHtsHojinDozokuRyuho.TabIndex = 0
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine15.Location = New System.Drawing.Point(0, 789)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(797, 1)
        Me.JalnorexLine15.TabIndex = 18
        Me.JalnorexLine15.TabStop = False
        '
        'rdo2Minjisaisei
        '
        Me.rdo2Minjisaisei.Location = New System.Drawing.Point(104, 404)
        Me.rdo2Minjisaisei.Name = "rdo2Minjisaisei"
        Me.rdo2Minjisaisei.Size = New System.Drawing.Size(624, 24)
        Me.rdo2Minjisaisei.TabIndex = 2
        Me.rdo2Minjisaisei.Text = "民事再生等評価換えが行われる場合の再生等欠損金の損金算入に関する明細"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine16.Location = New System.Drawing.Point(0, 428)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(797, 1)
        Me.JalnorexLine16.TabIndex = 17
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine59.LineWidth = 2
        Me.JalnorexLine59.Location = New System.Drawing.Point(796, 3)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(2, 1333)
        Me.JalnorexLine59.TabIndex = 4
        Me.JalnorexLine59.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 3)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(2, 1332)
        Me.JalnorexLine2.TabIndex = 2
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine3.Location = New System.Drawing.Point(0, 398)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(797, 1)
        Me.JalnorexLine3.TabIndex = 1178
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 3)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(796, 2)
        Me.JalnorexLine1.TabIndex = 3
        Me.JalnorexLine1.TabStop = False
        '
        'pnl2Minjisaisei
        '
        Me.pnl2Minjisaisei.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnl2Minjisaisei.Controls.Add(Me.txtSaiseiTokiKojoGaku)
        Me.pnl2Minjisaisei.Controls.Add(Me.txtSaiseiShotokuSashihikiTotal)
        Me.pnl2Minjisaisei.Controls.Add(Me.txtSaiseiKessonJogaiGaku)
        Me.pnl2Minjisaisei.Controls.Add(Me.lblSaiseiKessonJogaiGaku3)
        Me.pnl2Minjisaisei.Controls.Add(Me.lblSaiseiKessonJogaiGaku2)
        Me.pnl2Minjisaisei.Controls.Add(Me.lblSaiseiKessonJogaiGaku1)
        Me.pnl2Minjisaisei.Controls.Add(Me.JalnorexLine35)
        Me.pnl2Minjisaisei.Controls.Add(Me.JalnorexLine32)
        Me.pnl2Minjisaisei.Controls.Add(Me.JalnorexLine29)
        Me.pnl2Minjisaisei.Controls.Add(Me.txtSaiseiKessonGaku)
        Me.pnl2Minjisaisei.Controls.Add(Me.lblSaiseiShotokuSashihikiTotal2)
        Me.pnl2Minjisaisei.Controls.Add(Me.lblSaiseiShotokuSashihikiTotal1)
        Me.pnl2Minjisaisei.Controls.Add(Me.JalnorexLine31)
        Me.pnl2Minjisaisei.Controls.Add(Me.txtSaiseiRiekiTotal)
        Me.pnl2Minjisaisei.Controls.Add(Me.lblSaiseiRiekiTotalNo)
        Me.pnl2Minjisaisei.Controls.Add(Me.lblSaiseiRiekiTotal2)
        Me.pnl2Minjisaisei.Controls.Add(Me.lblSaiseiRiekiTotal1)
        Me.pnl2Minjisaisei.Controls.Add(Me.JalnorexLine38)
        Me.pnl2Minjisaisei.Controls.Add(Me.lblSaiseiShisanHyokaSonGaku2)
        Me.pnl2Minjisaisei.Controls.Add(Me.lblSaiseiShisanHyokaEkiGaku2)
        Me.pnl2Minjisaisei.Controls.Add(Me.JalnorexLine10)
        Me.pnl2Minjisaisei.Controls.Add(Me.lblSaiseiSashihikiKessonGaku1)
        Me.pnl2Minjisaisei.Controls.Add(Me.lblSaiseiTokiKojoGaku2)
        Me.pnl2Minjisaisei.Controls.Add(Me.lblSaiseiTokiKojoGakuNo)
        Me.pnl2Minjisaisei.Controls.Add(Me.lblSaiseiSashihikiKessonGakuNo)
        Me.pnl2Minjisaisei.Controls.Add(Me.lblSaiseiTokiKojoGaku1)
        Me.pnl2Minjisaisei.Controls.Add(Me.txtSaiseiKurikoshiKessonGaku)
        Me.pnl2Minjisaisei.Controls.Add(Me.lblSaiseiKessonGakuNo)
        Me.pnl2Minjisaisei.Controls.Add(Me.lblSaiseiShisanHyokaEkiGaku1)
        Me.pnl2Minjisaisei.Controls.Add(Me.lblSaiseiShisanHyokaSonGaku1)
        Me.pnl2Minjisaisei.Controls.Add(Me.txtSaiseiShisanHyokaSonGaku)
        Me.pnl2Minjisaisei.Controls.Add(Me.lblSaiseiShisanHyokaSonGakuNo)
        Me.pnl2Minjisaisei.Controls.Add(Me.txtSaiseiShisanHyokaEkiGaku)
        Me.pnl2Minjisaisei.Controls.Add(Me.txtSaiseiShizaiTeikyoOtherGaku)
        Me.pnl2Minjisaisei.Controls.Add(Me.lblSaiseiShizaiTeikyoOtherGaku)
        Me.pnl2Minjisaisei.Controls.Add(Me.JalnorexLine21)
        Me.pnl2Minjisaisei.Controls.Add(Me.lblSaiseiKurikoshiKessonGaku2)
        Me.pnl2Minjisaisei.Controls.Add(Me.lblSaiseiKurikoshiKessonGaku1)
        Me.pnl2Minjisaisei.Controls.Add(Me.lblSaimuMenjoRiekiUchiwake2)
        Me.pnl2Minjisaisei.Controls.Add(Me.txtSaiseiSashihikiKessonGaku)
        Me.pnl2Minjisaisei.Controls.Add(Me.lblSaiseiSashihikiKessonGaku2)
        Me.pnl2Minjisaisei.Controls.Add(Me.lblSaiseiShotokuSashihikiTotalNo)
        Me.pnl2Minjisaisei.Controls.Add(Me.lblSaiseiKessonGaku2)
        Me.pnl2Minjisaisei.Controls.Add(Me.lblSaiseiKessonGaku1)
        Me.pnl2Minjisaisei.Controls.Add(Me.JalnorexLine24)
        Me.pnl2Minjisaisei.Controls.Add(Me.lblSaiseiShisanHyokaEkiGakuNo)
        Me.pnl2Minjisaisei.Controls.Add(Me.JalnorexLine26)
        Me.pnl2Minjisaisei.Controls.Add(Me.JalnorexLine27)
        Me.pnl2Minjisaisei.Controls.Add(Me.lblSaiseiShizaiTeikyoOtherGakuNo)
        Me.pnl2Minjisaisei.Controls.Add(Me.txtSaiseiShizaiTeikyoGaku)
        Me.pnl2Minjisaisei.Controls.Add(Me.txtSaiseiSaimuMenjoGaku)
        Me.pnl2Minjisaisei.Controls.Add(Me.JalnorexLine28)
        Me.pnl2Minjisaisei.Controls.Add(Me.lblSaiseiShizaiTeikyoGakuNo)
        Me.pnl2Minjisaisei.Controls.Add(Me.lblSaiseiShizaiTeikyoGaku)
        Me.pnl2Minjisaisei.Controls.Add(Me.JalnorexLine30)
        Me.pnl2Minjisaisei.Controls.Add(Me.lblEn2_2)
        Me.pnl2Minjisaisei.Controls.Add(Me.lblSaiseiKurikoshiKessonGakuNo)
        Me.pnl2Minjisaisei.Controls.Add(Me.lblEn2_1)
        Me.pnl2Minjisaisei.Controls.Add(Me.lblSaiseiSaimuMenjoGakuNo)
        Me.pnl2Minjisaisei.Controls.Add(Me.lblSaiseiSaimuMenjoGaku)
        Me.pnl2Minjisaisei.Controls.Add(Me.JalnorexLine36)
        Me.pnl2Minjisaisei.Controls.Add(Me.lblSaiseiKessonJogaiGakuNo)
        Me.pnl2Minjisaisei.Location = New System.Drawing.Point(-8, 428)
        Me.pnl2Minjisaisei.Name = "pnl2Minjisaisei"
        Me.pnl2Minjisaisei.Size = New System.Drawing.Size(806, 362)
        Me.pnl2Minjisaisei.TabIndex = 3
        '
        'txtSaiseiTokiKojoGaku
        '
        Me.txtSaiseiTokiKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSaiseiTokiKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSaiseiTokiKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSaiseiTokiKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSaiseiTokiKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSaiseiTokiKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSaiseiTokiKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtSaiseiTokiKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSaiseiTokiKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSaiseiTokiKojoGaku.Location = New System.Drawing.Point(664, 140)
        Me.txtSaiseiTokiKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSaiseiTokiKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSaiseiTokiKojoGaku.Name = "txtSaiseiTokiKojoGaku"
        Me.txtSaiseiTokiKojoGaku.ReadOnly = True
        Me.txtSaiseiTokiKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FollowingLose, GrapeCity.Win.Input.KeyActions.FollowingLose, GrapeCity.Win.Input.KeyActions.FollowingLose, GrapeCity.Win.Input.KeyActions.FollowingLose, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSaiseiTokiKojoGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtSaiseiTokiKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtSaiseiTokiKojoGaku.TabIndex = 1262
        Me.txtSaiseiTokiKojoGaku.TabStop = False
        Me.txtSaiseiTokiKojoGaku.Value = Nothing
        '
        'txtSaiseiShotokuSashihikiTotal
        '
        Me.txtSaiseiShotokuSashihikiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSaiseiShotokuSashihikiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSaiseiShotokuSashihikiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSaiseiShotokuSashihikiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSaiseiShotokuSashihikiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtSaiseiShotokuSashihikiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSaiseiShotokuSashihikiTotal.Location = New System.Drawing.Point(664, 80)
        Me.txtSaiseiShotokuSashihikiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSaiseiShotokuSashihikiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSaiseiShotokuSashihikiTotal.Name = "txtSaiseiShotokuSashihikiTotal"
        Me.txtSaiseiShotokuSashihikiTotal.ReadOnly = True
        Me.txtSaiseiShotokuSashihikiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FollowingLose, GrapeCity.Win.Input.KeyActions.FollowingLose, GrapeCity.Win.Input.KeyActions.FollowingLose, GrapeCity.Win.Input.KeyActions.FollowingLose, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSaiseiShotokuSashihikiTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtSaiseiShotokuSashihikiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtSaiseiShotokuSashihikiTotal.TabIndex = 6
        Me.txtSaiseiShotokuSashihikiTotal.Value = Nothing
        '
        'txtSaiseiKessonJogaiGaku
        '
        Me.txtSaiseiKessonJogaiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSaiseiKessonJogaiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSaiseiKessonJogaiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSaiseiKessonJogaiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSaiseiKessonJogaiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSaiseiKessonJogaiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSaiseiKessonJogaiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtSaiseiKessonJogaiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSaiseiKessonJogaiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSaiseiKessonJogaiGaku.Location = New System.Drawing.Point(664, 320)
        Me.txtSaiseiKessonJogaiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSaiseiKessonJogaiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSaiseiKessonJogaiGaku.Name = "txtSaiseiKessonJogaiGaku"
        Me.txtSaiseiKessonJogaiGaku.ReadOnly = True
        Me.txtSaiseiKessonJogaiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FollowingLose, GrapeCity.Win.Input.KeyActions.FollowingLose, GrapeCity.Win.Input.KeyActions.FollowingLose, GrapeCity.Win.Input.KeyActions.FollowingLose, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSaiseiKessonJogaiGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtSaiseiKessonJogaiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtSaiseiKessonJogaiGaku.TabIndex = 1259
        Me.txtSaiseiKessonJogaiGaku.TabStop = False
        Me.txtSaiseiKessonJogaiGaku.Value = Nothing
        '
        'lblSaiseiKessonJogaiGaku3
        '
        lblSaiseiKessonJogaiGaku3_Appearance.TextHAlignAsString = "Center"
        lblSaiseiKessonJogaiGaku3_Appearance.TextVAlignAsString = "Middle"
        Me.lblSaiseiKessonJogaiGaku3.Appearance = lblSaiseiKessonJogaiGaku3_Appearance
        Me.lblSaiseiKessonJogaiGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaiseiKessonJogaiGaku3.JustifyFull = True
        Me.lblSaiseiKessonJogaiGaku3.Location = New System.Drawing.Point(458, 340)
        Me.lblSaiseiKessonJogaiGaku3.Name = "lblSaiseiKessonJogaiGaku3"
        Me.lblSaiseiKessonJogaiGaku3.Size = New System.Drawing.Size(112, 16)
        Me.lblSaiseiKessonJogaiGaku3.TabIndex = 1257
        Me.lblSaiseiKessonJogaiGaku3.Text = "(マイナスの場合は0)"
        '
        'lblSaiseiKessonJogaiGaku2
        '
        lblSaiseiKessonJogaiGaku2_Appearance.TextHAlignAsString = "Center"
        lblSaiseiKessonJogaiGaku2_Appearance.TextVAlignAsString = "Middle"
        Me.lblSaiseiKessonJogaiGaku2.Appearance = lblSaiseiKessonJogaiGaku2_Appearance
        Me.lblSaiseiKessonJogaiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaiseiKessonJogaiGaku2.JustifyFull = True
        Me.lblSaiseiKessonJogaiGaku2.Location = New System.Drawing.Point(482, 324)
        Me.lblSaiseiKessonJogaiGaku2.Name = "lblSaiseiKessonJogaiGaku2"
        Me.lblSaiseiKessonJogaiGaku2.Size = New System.Drawing.Size(64, 16)
        Me.lblSaiseiKessonJogaiGaku2.TabIndex = 1256
        Me.lblSaiseiKessonJogaiGaku2.Text = "(21)-(23)"
        '
        'lblSaiseiKessonJogaiGaku1
        '
        lblSaiseiKessonJogaiGaku1_Appearance.TextVAlignAsString = "Middle"
        Me.lblSaiseiKessonJogaiGaku1.Appearance = lblSaiseiKessonJogaiGaku1_Appearance
        Me.lblSaiseiKessonJogaiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaiseiKessonJogaiGaku1.JustifyFull = True
        Me.lblSaiseiKessonJogaiGaku1.Location = New System.Drawing.Point(408, 306)
        Me.lblSaiseiKessonJogaiGaku1.Name = "lblSaiseiKessonJogaiGaku1"
        Me.lblSaiseiKessonJogaiGaku1.Size = New System.Drawing.Size(221, 15)
        Me.lblSaiseiKessonJogaiGaku1.TabIndex = 1255
        Me.lblSaiseiKessonJogaiGaku1.Text = "欠損金額からないものとする金額"
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine35.Location = New System.Drawing.Point(39, 0)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(1, 361)
        Me.JalnorexLine35.TabIndex = 1188
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine32.Location = New System.Drawing.Point(243, 0)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(1, 361)
        Me.JalnorexLine32.TabIndex = 1192
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine29.Location = New System.Drawing.Point(222, 0)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(1, 361)
        Me.JalnorexLine29.TabIndex = 1200
        Me.JalnorexLine29.TabStop = False
        '
        'txtSaiseiKessonGaku
        '
        Me.txtSaiseiKessonGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSaiseiKessonGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSaiseiKessonGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSaiseiKessonGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSaiseiKessonGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSaiseiKessonGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSaiseiKessonGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtSaiseiKessonGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSaiseiKessonGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSaiseiKessonGaku.Location = New System.Drawing.Point(664, 200)
        Me.txtSaiseiKessonGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSaiseiKessonGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSaiseiKessonGaku.Name = "txtSaiseiKessonGaku"
        Me.txtSaiseiKessonGaku.ReadOnly = True
        Me.txtSaiseiKessonGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FollowingLose, GrapeCity.Win.Input.KeyActions.FollowingLose, GrapeCity.Win.Input.KeyActions.FollowingLose, GrapeCity.Win.Input.KeyActions.FollowingLose, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSaiseiKessonGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtSaiseiKessonGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtSaiseiKessonGaku.TabIndex = 0
        Me.txtSaiseiKessonGaku.TabStop = False
        Me.txtSaiseiKessonGaku.Value = Nothing
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub
#End Region
End Class
