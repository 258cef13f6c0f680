Partial Class frmHtsKampuSeikyu
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance124 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblFormTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlBase = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine45 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine44 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine48 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine46 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblSeiriNumber = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.pnlHead = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.txtSeiriNumber = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.lblRenketsuSeiriNumber = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.pnlHtsKampuSeikyu = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.btnAddressSearch2 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnAddressSearch1 = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.txtTel = New Jalnorex.Pap05.Framework.UI.JalnorexTelEditor()
        Me.lblLeaseTorimodoshiZeigaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTel = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKampuKinyuBank3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKampuKinyuBank2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinZei4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinZei3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinZei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShotoku4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShotoku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShotoku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKesson3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKesson2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblChushaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblChushaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblChushaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblChushaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKampuKinyuYubinName = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.lblKampuKinyuYubinName = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKampuKinyuYuchoNumber = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.lblHyphen = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKampuKinyuYuchoSign = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.lblKampuKinyuYubinChokinNumber = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKampuYubinMadoguchi = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKampuYubinChokin = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine43 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.btnInyo = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.lblKampuKinyuYokinName = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKampuKinyuYokinName = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.JalnorexLine42 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKampuKinyuKozaNumber = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKampuKinyuKozaNumber = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.cboKampuKinyuShitenKbn = New Jalnorex.Pap05.Framework.UI.JalnorexComboEditor()
        Me.cboKampuKinyuBankKbn = New Jalnorex.Pap05.Framework.UI.JalnorexComboEditor()
        Me.txtKampuKinyuShitenName = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtKampuKinyuBankName = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.lblKampuKinyuYokin = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKampuKinyuBank1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtShinkokushoDate = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.lblShinkokushoDate = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtLimitDate = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.JalnorexLine41 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblLimitDate = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine40 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtSashihikiHojinZeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKampuKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKiKampuZeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtHojinZeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtLeaseTorimodoshiZeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTochiJotoZeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKakuteiHojinZeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKasoKeiriKojoZeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKojoZeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtShitoHitokuZeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtSashihikiShotokuKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKiKurimodoshiKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtShotokuKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKessonKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKampuKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine39 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKoban15 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSashihikiHojinZeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKiKampuZeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinZeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblLeaseTorimodoshiZeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTochiJotoZeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShitoHitokuZeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKojoZeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKasoKeiriKojoZeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKakuteiHojinZeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoban14 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoban13 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoban12 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoban11 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoban10 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoban9 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoban8 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoban7 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoban6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine38 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine34 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine35 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine36 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine37 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblHojinZei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine33 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine32 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine31 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine30 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblSashihikiShotokuKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKiKurimodoshiKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShotokuKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoban5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoban4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine29 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKoban3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine28 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblShotoku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine27 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKesson1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoban2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoban1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKurimodoshiKessonKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKessonKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine26 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine25 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine24 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine23 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSeikyuGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKubun = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine22 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtKampuJigyoNendoTo = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtKampuJigyoNendoFrom = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.lblKampuJigyoNendoTo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKampuJigyoNendoFrom = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine20 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKampuJigyoNendo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKessonJigyoNendoTo = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor()
        Me.txtKessonJigyoNendoFrom = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor()
        Me.lblKessonJigyoNendoTo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKessonJigyoNendoFrom = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine18 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine17 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKessonJigyoNendo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKi = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZeiho = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine16 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtJigyoShumokuName = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor()
        Me.lblJigyoShumokuName = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtDaihyoshaAddress2 = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor()
        Me.txtDaihyoshaAddress1 = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor()
        Me.btnDaihyoshaAddressFromZip = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.txtDaihyoshaZip = New Jalnorex.Pap05.Framework.UI.JalnorexResultMaskedEdit()
        Me.lblDaihyoshaZip = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblDaihyoshaAddress = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtDaihyoshaName = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor()
        Me.txtDaihyoshaFurigana = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor()
        Me.lblDaihyoshaName = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblDaihyoshaFrigana = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtNozeichiAddress2 = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor()
        Me.txtNozeichiAddress1 = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor()
        Me.btnNozeichiAddressFromZip = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.txtNozeichiZip = New Jalnorex.Pap05.Framework.UI.JalnorexResultMaskedEdit()
        Me.lblNozeichiZip = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtHojinName = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor()
        Me.txtHojinFurigana = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor()
        Me.txtZeimushoName = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor()
        Me.lblZeimushocho = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNozeichi = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinName = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinFurigana = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtKurimodoshiKessonKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.pnlZeirishi = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.txtJimushoName = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor()
        Me.JalnorexLine49 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine47 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblZeirishiName = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtZeirishiName = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor()
        Me.grpKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.pnlBase.SuspendLayout()
        Me.pnlHead.SuspendLayout()
        CType(Me.txtSeiriNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHtsKampuSeikyu.SuspendLayout()
        CType(Me.txtKampuKinyuYubinName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKampuKinyuYuchoNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKampuKinyuYuchoSign, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKampuKinyuYokinName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKampuKinyuKozaNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboKampuKinyuShitenKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboKampuKinyuBankKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKampuKinyuShitenName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKampuKinyuBankName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSashihikiHojinZeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKampuKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKiKampuZeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinZeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLeaseTorimodoshiZeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTochiJotoZeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKakuteiHojinZeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasoKeiriKojoZeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoZeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShitoHitokuZeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSashihikiShotokuKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKiKurimodoshiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessonKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessonJigyoNendoTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessonJigyoNendoFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoShumokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDaihyoshaAddress2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDaihyoshaAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDaihyoshaZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDaihyoshaName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDaihyoshaFurigana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNozeichiAddress2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNozeichiAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNozeichiZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinFurigana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeimushoName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKurimodoshiKessonKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlZeirishi.SuspendLayout()
        CType(Me.txtJimushoName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeirishiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKoteiGuide.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 39
        '
        'lblFormTitle
        '
        Me.lblFormTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFormTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFormTitle.Name = "lblFormTitle"
        Me.lblFormTitle.Size = New System.Drawing.Size(376, 24)
        Me.lblFormTitle.TabIndex = 88
        Me.lblFormTitle.Text = "欠損金の繰戻しによる還付請求書"
        '
        'pnlBase
        '
        Me.pnlBase.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlBase.AutoScroll = True
        Me.pnlBase.Controls.Add(Me.JalnorexLine8)
        Me.pnlBase.Controls.Add(Me.JalnorexLine45)
        Me.pnlBase.Controls.Add(Me.JalnorexLine44)
        Me.pnlBase.Controls.Add(Me.JalnorexLine48)
        Me.pnlBase.Controls.Add(Me.JalnorexLine46)
        Me.pnlBase.Controls.Add(Me.JalnorexLine5)
        Me.pnlBase.Controls.Add(Me.JalnorexLine4)
        Me.pnlBase.Controls.Add(Me.JalnorexLine3)
        Me.pnlBase.Controls.Add(Me.lblSeiriNumber)
        Me.pnlBase.Controls.Add(Me.JalnorexLine1)
        Me.pnlBase.Controls.Add(Me.pnlHead)
        Me.pnlBase.Controls.Add(Me.JalnorexLine7)
        Me.pnlBase.Controls.Add(Me.pnlHtsKampuSeikyu)
        Me.pnlBase.Controls.Add(Me.pnlZeirishi)
        Me.pnlBase.Location = New System.Drawing.Point(2, 32)
        Me.pnlBase.Name = "pnlBase"
        Me.pnlBase.Size = New System.Drawing.Size(827, 472)
        Me.pnlBase.TabIndex = 0
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine8.LineWidth = 2
        Me.JalnorexLine8.Location = New System.Drawing.Point(1, 63)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(2, 1074)
        Me.JalnorexLine8.TabIndex = 0
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine45.LineWidth = 2
        Me.JalnorexLine45.Location = New System.Drawing.Point(0, 1223)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(809, 2)
        Me.JalnorexLine45.TabIndex = 0
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine44.LineWidth = 2
        Me.JalnorexLine44.Location = New System.Drawing.Point(1, 1135)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(808, 2)
        Me.JalnorexLine44.TabIndex = 0
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine48.LineWidth = 2
        Me.JalnorexLine48.Location = New System.Drawing.Point(808, 1168)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(2, 57)
        Me.JalnorexLine48.TabIndex = 0
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine46.LineWidth = 2
        Me.JalnorexLine46.Location = New System.Drawing.Point(0, 1168)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(2, 56)
        Me.JalnorexLine46.TabIndex = 0
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine5.LineWidth = 2
        Me.JalnorexLine5.Location = New System.Drawing.Point(520, 0)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(2, 65)
        Me.JalnorexLine5.TabIndex = 0
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine4.LineWidth = 2
        Me.JalnorexLine4.Location = New System.Drawing.Point(808, 0)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(2, 1137)
        Me.JalnorexLine4.TabIndex = 0
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(2, 63)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(519, 2)
        Me.JalnorexLine3.TabIndex = 0
        Me.JalnorexLine3.TabStop = False
        '
        'lblSeiriNumber
        '
        Appearance124.TextHAlignAsString = "Left"
        Appearance124.TextVAlignAsString = "Middle"
        Me.lblSeiriNumber.Appearance = Appearance124
        Me.lblSeiriNumber.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSeiriNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiriNumber.JustifyFull = True
        Me.lblSeiriNumber.Location = New System.Drawing.Point(526, 4)
        Me.lblSeiriNumber.Name = "lblSeiriNumber"
        Me.lblSeiriNumber.Size = New System.Drawing.Size(130, 28)
        Me.lblSeiriNumber.TabIndex = 1
        Me.lblSeiriNumber.Text = "※整理番号"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(520, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(288, 2)
        Me.JalnorexLine1.TabIndex = 0
        Me.JalnorexLine1.TabStop = False
        '
        'pnlHead
        '
        Me.pnlHead.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlHead.Controls.Add(Me.txtSeiriNumber)
        Me.pnlHead.Controls.Add(Me.lblRenketsuSeiriNumber)
        Me.pnlHead.Controls.Add(Me.JalnorexLine2)
        Me.pnlHead.Controls.Add(Me.JalnorexLine6)
        Me.pnlHead.Location = New System.Drawing.Point(520, 0)
        Me.pnlHead.Name = "pnlHead"
        Me.pnlHead.Size = New System.Drawing.Size(288, 64)
        Me.pnlHead.TabIndex = 0
        '
        'txtSeiriNumber
        '
        Me.txtSeiriNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSeiriNumber.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSeiriNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSeiriNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtSeiriNumber.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtSeiriNumber.Location = New System.Drawing.Point(168, 8)
        Me.txtSeiriNumber.MaxLength = 8
        Me.txtSeiriNumber.Name = "txtSeiriNumber"
        Me.txtSeiriNumber.ReadOnly = True
        Me.txtSeiriNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSeiriNumber.Size = New System.Drawing.Size(91, 21)
        Me.txtSeiriNumber.TabIndex = 0
        Me.txtSeiriNumber.TabStop = False
        Me.txtSeiriNumber.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtSeiriNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblRenketsuSeiriNumber
        '
        Appearance21.TextHAlignAsString = "Left"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblRenketsuSeiriNumber.Appearance = Appearance21
        Me.lblRenketsuSeiriNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRenketsuSeiriNumber.JustifyFull = True
        Me.lblRenketsuSeiriNumber.Location = New System.Drawing.Point(5, 37)
        Me.lblRenketsuSeiriNumber.Name = "lblRenketsuSeiriNumber"
        Me.lblRenketsuSeiriNumber.Size = New System.Drawing.Size(131, 23)
        Me.lblRenketsuSeiriNumber.TabIndex = 0
        Me.lblRenketsuSeiriNumber.Text = "※連結グループ整理番号"
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 32)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(288, 1)
        Me.JalnorexLine2.TabIndex = 0
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine6.Location = New System.Drawing.Point(136, 0)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 64)
        Me.JalnorexLine6.TabIndex = 0
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine7.Location = New System.Drawing.Point(520, 64)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(288, 1)
        Me.JalnorexLine7.TabIndex = 0
        Me.JalnorexLine7.TabStop = False
        '
        'pnlHtsKampuSeikyu
        '
        Me.pnlHtsKampuSeikyu.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.btnAddressSearch2)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.btnAddressSearch1)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtTel)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblLeaseTorimodoshiZeigaku2)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblTel)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKampuKinyuBank3)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKampuKinyuBank2)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblHojinZei4)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblHojinZei3)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblHojinZei2)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblShotoku4)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblShotoku3)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblShotoku2)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKesson3)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKesson2)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblChushaku4)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblChushaku3)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblChushaku2)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblChushaku1)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtKampuKinyuYubinName)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKampuKinyuYubinName)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtKampuKinyuYuchoNumber)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblHyphen)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtKampuKinyuYuchoSign)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKampuKinyuYubinChokinNumber)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKampuYubinMadoguchi)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKampuYubinChokin)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine43)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.btnInyo)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKampuKinyuYokinName)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtKampuKinyuYokinName)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine42)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKampuKinyuKozaNumber)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtKampuKinyuKozaNumber)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.cboKampuKinyuShitenKbn)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.cboKampuKinyuBankKbn)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtKampuKinyuShitenName)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtKampuKinyuBankName)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKampuKinyuYokin)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKampuKinyuBank1)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtShinkokushoDate)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblShinkokushoDate)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtLimitDate)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine41)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblLimitDate)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine40)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtSashihikiHojinZeigaku)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtKampuKingaku)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtKiKampuZeigaku)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtHojinZeigaku)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtLeaseTorimodoshiZeigaku)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtTochiJotoZeigaku)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtKakuteiHojinZeigaku)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtKasoKeiriKojoZeigaku)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtKojoZeigaku)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtShitoHitokuZeigaku)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtSashihikiShotokuKingaku)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtKiKurimodoshiKingaku)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtShotokuKingaku)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtKessonKingaku)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKampuKingaku)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine39)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKoban15)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblSashihikiHojinZeigaku)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKiKampuZeigaku)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblHojinZeigaku)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblLeaseTorimodoshiZeigaku)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblTochiJotoZeigaku)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblShitoHitokuZeigaku)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKojoZeigaku)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKasoKeiriKojoZeigaku)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKakuteiHojinZeigaku)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKoban14)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKoban13)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKoban12)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKoban11)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKoban10)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKoban9)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKoban8)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKoban7)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKoban6)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine38)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine34)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine35)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine36)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine37)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblHojinZei1)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine33)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine32)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine31)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine30)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblSashihikiShotokuKingaku)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKiKurimodoshiKingaku)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblShotokuKingaku)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKoban5)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKoban4)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine29)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKoban3)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine28)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblShotoku1)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine27)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKesson1)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKoban2)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKoban1)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKurimodoshiKessonKingaku)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKessonKingaku)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine26)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine25)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine24)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine23)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKingaku)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblSeikyuGaku)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKubun)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine22)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine21)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtKampuJigyoNendoTo)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtKampuJigyoNendoFrom)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKampuJigyoNendoTo)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKampuJigyoNendoFrom)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine20)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKampuJigyoNendo)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtKessonJigyoNendoTo)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtKessonJigyoNendoFrom)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKessonJigyoNendoTo)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKessonJigyoNendoFrom)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine19)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine18)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine17)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKessonJigyoNendo)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblKi)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblZeiho)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine16)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtJigyoShumokuName)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblJigyoShumokuName)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine15)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtDaihyoshaAddress2)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtDaihyoshaAddress1)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.btnDaihyoshaAddressFromZip)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtDaihyoshaZip)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblDaihyoshaZip)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblDaihyoshaAddress)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtDaihyoshaName)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtDaihyoshaFurigana)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblDaihyoshaName)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblDaihyoshaFrigana)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtNozeichiAddress2)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtNozeichiAddress1)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.btnNozeichiAddressFromZip)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtNozeichiZip)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblNozeichiZip)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtHojinName)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtHojinFurigana)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtZeimushoName)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblZeimushocho)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblNozeichi)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblHojinName)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.lblHojinFurigana)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine14)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine13)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine12)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine11)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine10)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.JalnorexLine9)
        Me.pnlHtsKampuSeikyu.Controls.Add(Me.txtKurimodoshiKessonKingaku)
        Me.pnlHtsKampuSeikyu.Location = New System.Drawing.Point(0, 64)
        Me.pnlHtsKampuSeikyu.Name = "pnlHtsKampuSeikyu"
        Me.pnlHtsKampuSeikyu.Size = New System.Drawing.Size(808, 1072)
        Me.pnlHtsKampuSeikyu.TabIndex = 0
        '
        'btnAddressSearch2
        '
        Me.btnAddressSearch2.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnAddressSearch2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAddressSearch2.Location = New System.Drawing.Point(608, 204)
        Me.btnAddressSearch2.Name = "btnAddressSearch2"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
