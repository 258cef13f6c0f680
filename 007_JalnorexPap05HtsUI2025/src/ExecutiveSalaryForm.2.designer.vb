Partial Class frmHtsC06x05x03
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.gpbKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine22 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblShoukei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKasanGensan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMaru1TasuMaru2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKyuyoKagenzanGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtBiko = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox()
        Me.JalnorexLine23 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblYakuinShiyouninKakekin = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine25 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblTaishokuKyosaiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKakuteiKyufuKigyoNenkinGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMaru1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMaru2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMaru3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtTaishokuKyosaiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKakuteiKyufuKigyoNenkinGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKigyoNenkinGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKinroKyufuShintakuGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKinroKikinShintakuGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine30 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine31 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine33 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine34 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtKigyoNenkinGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKinroKyufuShintakuGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKinroKikinShintakuGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKakekin1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKakekin2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKakekin3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKinroKyufuShintakuGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKinroKikinShintakuGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoseiKikinFutanGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoseiKikinSogakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoseiKikinDaikoGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTekikakuTaishokuNennkinGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKoseiKikinSogaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKoseiKikinDaikoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKakuteiKyufuKigyoNenkinHaraiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTekikakuNenkinHaraiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokuteiTaishokuKyosaiHaraiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTekikakuNenkinRyuhoIkanGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKigyoNenkinKobetsuHaraiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMaru5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMaru6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKakuteiKyufuKigyoNenkinGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoseiKikinHaraiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoseiKikinHaraiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKakuteiKyufuKigyoNenkinHaraiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKakuteiKyufuKigyoNenkinHaraiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTekikakuNenkinHaraiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTekikakuNenkinHaraiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokuteiTaishokuKyosaiHaraiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokuteiTaishokuKyosaiHaraiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTekikakuNenkinRyuhoIkanGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTekikakuNenkinRyuhoIkanGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKigyoNenkinKobetsuHaraiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKigyoNenkinKobetsuHaraiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKigyoNenkinKakoSaimuHaraiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoseiKikinHaraiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine39 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblHaraiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSashihikiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine40 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine41 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblRodoHakenKingakuKeisan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKinroKyufuShintakuGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKinroKikinShintakuGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoseiKikinFutanGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoseiKikinFutanGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoseiKikinDaikoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoseiKikinSogaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoseiKikinSogaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoseiKikinFutanGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTekikakuTaishokuNennkinGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTekikakuTaishokuNennkinGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine43 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine44 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblRodoHakenUkeHoji = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblRodoHakenShitaHoji = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine46 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine47 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine48 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine51 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblMaru7 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMaru8 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMaru12 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMaru10 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMaru11 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHoshuKyuyoTotal1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHoshuKyuyoTotal2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblRodoHakenmotoShiharaiTotal1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblRodoHakenmotoShiharaiTotal2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblRodoHakenmotoShiharaiPercentGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblRodoHakensakiShiharaiPercentGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblRodoshaShiharaiTotal1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblRodoshaShiharaiTotal2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblRodoHakensakiShiharaiTotal2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblRodoHakensakiShiharaiTotal1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblRodoHakenmotoShiharaiPercentGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblRodoHakenmotoShiharaiPercentGaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblRodoHakenmotoShiharaiPercentGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblRodoHakensakiShiharaiPercentGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblRodoHakensakiShiharaiPercentGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblRodoHakensakiShiharaiPercentGaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtRodoHakensakiShiharaiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtRodoHakensakiShiharaiPercentGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtRodoHakenmotoShiharaiPercentGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKoseiKikinFutanGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKyuyoSubShokei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblMaru4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKakekinTotal = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKoseiKikinHaraiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKakuteiKyufuKigyoNenkinHaraiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTekikakuNenkinHaraiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTokuteiTaishokuKyosaiHaraiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTekikakuNenkinRyuhoIkanGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKigyoNenkinKobetsuHaraiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.NoteLabel1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKyuyoSubTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.NoteLabel3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtHaraiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.NoteLabel4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtSashihikiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.NoteLabel2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKakekinTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.NoteLabel5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.NoteLabel6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.NoteLabel7 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine50 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine52 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtRodoHakenmotoShiharaiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtRodoshaShiharaiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine45 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtHoshuKyuyoTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine26 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine24 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine29 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine28 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.dgdYakuinShiyoninKyuyo = New Jalnorex.Pap05.Framework.UI.JalnorexMultiRowSheetEx()
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine32 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKigyoNenkinKakoSaimuHaraiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKigyoNenkinKakoSaimuHaraiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine37 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine38 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtKigyoNenkinKakoSaimuHaraiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblMaru9 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine35 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.linHouShuKyuyo = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine27 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtTekikakuTaishokuNennkinGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine42 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLabel1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.pnlBase = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.txtKojinNenkinGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKojinNenkinGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKojinNenkinGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblJigyoYoshikiKbn = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.cboJigyoYoshikiKbn = New Jalnorex.Pap05.Framework.UI.JalnorexComboEditor()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        CType(Me.txtKyuyoKagenzanGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTaishokuKyosaiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKakuteiKyufuKigyoNenkinGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKigyoNenkinGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKinroKyufuShintakuGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKinroKikinShintakuGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKoseiKikinSogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKoseiKikinDaikoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRodoHakensakiShiharaiTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRodoHakensakiShiharaiPercentGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRodoHakenmotoShiharaiPercentGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKoseiKikinFutanGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoSubShokei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKoseiKikinHaraiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKakuteiKyufuKigyoNenkinHaraiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTekikakuNenkinHaraiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokuteiTaishokuKyosaiHaraiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTekikakuNenkinRyuhoIkanGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKigyoNenkinKobetsuHaraiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoSubTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHaraiTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSashihikiTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKakekinTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRodoHakenmotoShiharaiTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRodoshaShiharaiTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHoshuKyuyoTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgdYakuinShiyoninKyuyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKigyoNenkinKakoSaimuHaraiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTekikakuTaishokuNennkinGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBase.SuspendLayout()
        CType(Me.txtKojinNenkinGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboJigyoYoshikiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(368, 16)
        Me.lblTitle.TabIndex = 61
        Me.lblTitle.Text = "第六号様式別表五の三　報酬給与額に関する明細書"
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.lblKoteiGuide.TabIndex = 84
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        appearance55.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = appearance55
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 83
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 520)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(647, 1)
        Me.JalnorexLine1.TabIndex = 800
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine21.Location = New System.Drawing.Point(0, 568)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(647, 1)
        Me.JalnorexLine21.TabIndex = 801
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine22.Location = New System.Drawing.Point(0, 616)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(810, 1)
        Me.JalnorexLine22.TabIndex = 802
        Me.JalnorexLine22.TabStop = False
        '
        'lblShoukei
        '
        Appearance67.TextHAlignAsString = "Center"
        Appearance67.TextVAlignAsString = "Middle"
        Me.lblShoukei.Appearance = Appearance67
        Me.lblShoukei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShoukei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShoukei.JustifyFull = True
        Me.lblShoukei.Location = New System.Drawing.Point(200, 488)
        Me.lblShoukei.Name = "lblShoukei"
        Me.lblShoukei.Size = New System.Drawing.Size(48, 16)
        Me.lblShoukei.TabIndex = 803
        Me.lblShoukei.Text = "小計"
        '
        'lblKasanGensan
        '
        appearance58.TextHAlignAsString = "Center"
        appearance58.TextVAlignAsString = "Middle"
        Me.lblKasanGensan.Appearance = appearance58
        Me.lblKasanGensan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKasanGensan.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasanGensan.Location = New System.Drawing.Point(176, 536)
        Me.lblKasanGensan.Name = "lblKasanGensan"
        Me.lblKasanGensan.Size = New System.Drawing.Size(104, 16)
        Me.lblKasanGensan.TabIndex = 804
        Me.lblKasanGensan.Text = "加算又は減算"
        '
        'lblKei
        '
        Appearance68.TextHAlignAsString = "Center"
        Appearance68.TextVAlignAsString = "Middle"
        Me.lblKei.Appearance = Appearance68
        Me.lblKei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKei.JustifyFull = True
        Me.lblKei.Location = New System.Drawing.Point(216, 576)
        Me.lblKei.Name = "lblKei"
        Me.lblKei.Size = New System.Drawing.Size(16, 16)
        Me.lblKei.TabIndex = 805
        Me.lblKei.Text = "計"
        '
        'lblMaru1TasuMaru2
        '
        appearance65.TextHAlignAsString = "Center"
        appearance65.TextVAlignAsString = "Middle"
        Me.lblMaru1TasuMaru2.Appearance = appearance65
        Me.lblMaru1TasuMaru2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaru1TasuMaru2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaru1TasuMaru2.JustifyFull = True
        Me.lblMaru1TasuMaru2.Location = New System.Drawing.Point(192, 592)
        Me.lblMaru1TasuMaru2.Name = "lblMaru1TasuMaru2"
        Me.lblMaru1TasuMaru2.Size = New System.Drawing.Size(64, 16)
        Me.lblMaru1TasuMaru2.TabIndex = 806
        Me.lblMaru1TasuMaru2.Text = "（①＋②）"
        '
        'txtKyuyoKagenzanGaku
        '
        Me.txtKyuyoKagenzanGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyuyoKagenzanGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtKyuyoKagenzanGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKyuyoKagenzanGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoKagenzanGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoKagenzanGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKyuyoKagenzanGaku.Location = New System.Drawing.Point(500, 544)
        Me.txtKyuyoKagenzanGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKyuyoKagenzanGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKyuyoKagenzanGaku.Name = "txtKyuyoKagenzanGaku"
        Me.txtKyuyoKagenzanGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKyuyoKagenzanGaku.Size = New System.Drawing.Size(144, 21)
        Me.txtKyuyoKagenzanGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoKagenzanGaku.TabIndex = 2
        Me.txtKyuyoKagenzanGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtKyuyoKagenzanGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Far
        Me.txtKyuyoKagenzanGaku.Value = Nothing
        '
        'txtBiko
        '
        Me.txtBiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtBiko.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBiko.HighlightText = True
        Me.txtBiko.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtBiko.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Automatic
        Me.txtBiko.IsScaleChanging = False
        Me.txtBiko.Location = New System.Drawing.Point(661, 512)
        Me.txtBiko.MaxLength = 16
        Me.txtBiko.MaxRow = 3
        Me.txtBiko.Name = "txtBiko"
        Me.txtBiko.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtBiko.Size = New System.Drawing.Size(135, 56)
        Me.txtBiko.TabIndex = 3
        Me.txtBiko.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Info, 5000, False)
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine23.Location = New System.Drawing.Point(0, 670)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(810, 1)
        Me.JalnorexLine23.TabIndex = 811
        Me.JalnorexLine23.TabStop = False
        '
        'lblYakuinShiyouninKakekin
        '
        appearance59.TextHAlignAsString = "Center"
        appearance59.TextVAlignAsString = "Middle"
        Me.lblYakuinShiyouninKakekin.Appearance = appearance59
        Me.lblYakuinShiyouninKakekin.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYakuinShiyouninKakekin.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYakuinShiyouninKakekin.JustifyFull = True
        Me.lblYakuinShiyouninKakekin.Location = New System.Drawing.Point(184, 640)
        Me.lblYakuinShiyouninKakekin.Name = "lblYakuinShiyouninKakekin"
        Me.lblYakuinShiyouninKakekin.Size = New System.Drawing.Size(480, 16)
        Me.lblYakuinShiyouninKakekin.TabIndex = 812
        Me.lblYakuinShiyouninKakekin.Text = "役員又は使用人のために支出する掛金等"
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine25.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine25.Location = New System.Drawing.Point(0, 770)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(810, 1)
        Me.JalnorexLine25.TabIndex = 814
        Me.JalnorexLine25.TabStop = False
        '
        'lblTaishokuKyosaiGaku
        '
        appearance60.TextVAlignAsString = "Middle"
        Me.lblTaishokuKyosaiGaku.Appearance = appearance60
        Me.lblTaishokuKyosaiGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTaishokuKyosaiGaku.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTaishokuKyosaiGaku.Location = New System.Drawing.Point(6, 671)
        Me.lblTaishokuKyosaiGaku.Name = "lblTaishokuKyosaiGaku"
        Me.lblTaishokuKyosaiGaku.Size = New System.Drawing.Size(220, 49)
        Me.lblTaishokuKyosaiGaku.TabIndex = 817
        Me.lblTaishokuKyosaiGaku.Text = "退職金共済制度に基づく掛金"
        '
        'lblKakuteiKyufuKigyoNenkinGaku1
        '
        appearance61.TextVAlignAsString = "Bottom"
        Me.lblKakuteiKyufuKigyoNenkinGaku1.Appearance = appearance61
        Me.lblKakuteiKyufuKigyoNenkinGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakuteiKyufuKigyoNenkinGaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuteiKyufuKigyoNenkinGaku1.Location = New System.Drawing.Point(6, 721)
        Me.lblKakuteiKyufuKigyoNenkinGaku1.Name = "lblKakuteiKyufuKigyoNenkinGaku1"
        Me.lblKakuteiKyufuKigyoNenkinGaku1.Size = New System.Drawing.Size(220, 22)
        Me.lblKakuteiKyufuKigyoNenkinGaku1.TabIndex = 818
        Me.lblKakuteiKyufuKigyoNenkinGaku1.Text = "確定給付企業年金に係る規約に基づく"
        '
        'lblMaru1
        '
        appearance64.TextHAlignAsString = "Center"
        appearance64.TextVAlignAsString = "Middle"
        Me.lblMaru1.Appearance = appearance64
        Me.lblMaru1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaru1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaru1.JustifyFull = True
        Me.lblMaru1.Location = New System.Drawing.Point(475, 488)
        Me.lblMaru1.Name = "lblMaru1"
        Me.lblMaru1.Size = New System.Drawing.Size(16, 16)
        Me.lblMaru1.TabIndex = 819
        Me.lblMaru1.Text = "①"
        '
        'lblMaru2
        '
        appearance63.TextHAlignAsString = "Center"
        appearance63.TextVAlignAsString = "Middle"
        Me.lblMaru2.Appearance = appearance63
        Me.lblMaru2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaru2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaru2.JustifyFull = True
        Me.lblMaru2.Location = New System.Drawing.Point(475, 536)
        Me.lblMaru2.Name = "lblMaru2"
        Me.lblMaru2.Size = New System.Drawing.Size(16, 16)
        Me.lblMaru2.TabIndex = 820
        Me.lblMaru2.Text = "②"
        '
        'lblMaru3
        '
        appearance57.TextHAlignAsString = "Center"
        appearance57.TextVAlignAsString = "Middle"
        Me.lblMaru3.Appearance = appearance57
        Me.lblMaru3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaru3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaru3.JustifyFull = True
        Me.lblMaru3.Location = New System.Drawing.Point(475, 584)
        Me.lblMaru3.Name = "lblMaru3"
        Me.lblMaru3.Size = New System.Drawing.Size(16, 16)
        Me.lblMaru3.TabIndex = 821
        Me.lblMaru3.Text = "③"
        '
        'txtTaishokuKyosaiGaku
        '
        Me.txtTaishokuKyosaiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTaishokuKyosaiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtTaishokuKyosaiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTaishokuKyosaiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTaishokuKyosaiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTaishokuKyosaiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTaishokuKyosaiGaku.Location = New System.Drawing.Point(250, 697)
        Me.txtTaishokuKyosaiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTaishokuKyosaiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTaishokuKyosaiGaku.Name = "txtTaishokuKyosaiGaku"
        Me.txtTaishokuKyosaiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTaishokuKyosaiGaku.Size = New System.Drawing.Size(144, 21)
        Me.txtTaishokuKyosaiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTaishokuKyosaiGaku.TabIndex = 4
        Me.txtTaishokuKyosaiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtTaishokuKyosaiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Far
        Me.txtTaishokuKyosaiGaku.Value = Nothing
        '
        'txtKakuteiKyufuKigyoNenkinGaku
        '
        Me.txtKakuteiKyufuKigyoNenkinGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKakuteiKyufuKigyoNenkinGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtKakuteiKyufuKigyoNenkinGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKakuteiKyufuKigyoNenkinGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuteiKyufuKigyoNenkinGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKakuteiKyufuKigyoNenkinGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKakuteiKyufuKigyoNenkinGaku.Location = New System.Drawing.Point(250, 747)
        Me.txtKakuteiKyufuKigyoNenkinGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKakuteiKyufuKigyoNenkinGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKakuteiKyufuKigyoNenkinGaku.Name = "txtKakuteiKyufuKigyoNenkinGaku"
        Me.txtKakuteiKyufuKigyoNenkinGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKakuteiKyufuKigyoNenkinGaku.Size = New System.Drawing.Size(144, 21)
        Me.txtKakuteiKyufuKigyoNenkinGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuteiKyufuKigyoNenkinGaku.TabIndex = 5
        Me.txtKakuteiKyufuKigyoNenkinGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtKakuteiKyufuKigyoNenkinGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Far
        Me.txtKakuteiKyufuKigyoNenkinGaku.Value = Nothing
        '
        'lblKigyoNenkinGaku
        '
        appearance56.TextVAlignAsString = "Middle"
        Me.lblKigyoNenkinGaku.Appearance = appearance56
        Me.lblKigyoNenkinGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKigyoNenkinGaku.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKigyoNenkinGaku.Location = New System.Drawing.Point(6, 771)
        Me.lblKigyoNenkinGaku.Name = "lblKigyoNenkinGaku"
        Me.lblKigyoNenkinGaku.Size = New System.Drawing.Size(220, 49)
        Me.lblKigyoNenkinGaku.TabIndex = 824
        Me.lblKigyoNenkinGaku.Text = "企業型年金規約に基づく事業主掛金"
        '
        'lblKinroKyufuShintakuGaku1
        '
        appearance62.TextVAlignAsString = "Bottom"
        Me.lblKinroKyufuShintakuGaku1.Appearance = appearance62
        Me.lblKinroKyufuShintakuGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKinroKyufuShintakuGaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKinroKyufuShintakuGaku1.Location = New System.Drawing.Point(6, 871)
        Me.lblKinroKyufuShintakuGaku1.Name = "lblKinroKyufuShintakuGaku1"
        Me.lblKinroKyufuShintakuGaku1.Size = New System.Drawing.Size(220, 22)
        Me.lblKinroKyufuShintakuGaku1.TabIndex = 827
        Me.lblKinroKyufuShintakuGaku1.Text = "勤労者財産形成給付金契約に基づく"
        '
        'lblKinroKikinShintakuGaku1
        '
        appearance54.TextVAlignAsString = "Bottom"
        Me.lblKinroKikinShintakuGaku1.Appearance = appearance54
        Me.lblKinroKikinShintakuGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKinroKikinShintakuGaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKinroKikinShintakuGaku1.Location = New System.Drawing.Point(6, 921)
        Me.lblKinroKikinShintakuGaku1.Name = "lblKinroKikinShintakuGaku1"
        Me.lblKinroKikinShintakuGaku1.Size = New System.Drawing.Size(220, 22)
        Me.lblKinroKikinShintakuGaku1.TabIndex = 828
        Me.lblKinroKikinShintakuGaku1.Text = "勤労者財産形成基金契約に基づく"
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine30.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine30.Location = New System.Drawing.Point(0, 970)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(810, 1)
        Me.JalnorexLine30.TabIndex = 829
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
        Call Me.InitializeComponentPart6()
        Call Me.InitializeComponentPart7()
    End Sub
End Class
