Partial Class frmHtsB06x23
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.grpKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblFrmTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlMain = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.txtHojinTokiKojoLimit = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.cboHojinTokiKojoLimitBunshi = New Jalnorex.Pap05.Framework.UI.JalnorexComboEditor()
        Me.JalnorexLine41 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblHojinTokiKojoLimit9 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblHojinTokiTatemonoIgaiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinTokiTatemonoIgaiGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinTokiTatemonoIgaiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtHojinTokiTatemonoIgaiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblHojinTokiTatemonoIgaiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine39 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine36 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtHojinTokiTatemonoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblHojinTokiTatemonoGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtHojinZenkiSashihikiKijunzangaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine38 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblHojinTokiKojoLimit6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinTokiKojoLimit7 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinTokiKojoLimit5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtHojinTokuteiChushoKigyosha = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblHojinTokuteiChushoKigyosha = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinZenkiSpecialKojogaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinZenkiSpecialKojogaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinZenkiZeiChokaKoseigaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinZenkiZeiChokaKoseigaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinTokiZeiChokaKoseigaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinTokiZeiChokaKoseigaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinTokizeiKojoKanogaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinTokizeiKojoKanogaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtHojinZenkiSpecialKojogaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtHojinZenkiZeiChokaKoseigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtHojinTokiZeiChokaKoseigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtHojinTokizeiKojoKanogaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtYokuki2YokukiKurikoshigakuSoto = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtYokukiTokiYokukiKurikoshigakuSoto = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblYokukiSubTotalTokiKojoKanogaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSoto3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSoto2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine35 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine34 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine33 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine32 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine31 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine30 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine29 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine28 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine27 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblHojinZenkiSpecialKojogakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinZenkiZeiChokaKoseigakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine26 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine23 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine20 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblHojinTokiZeiChokaKoseigakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinTokizeiKojoKanogakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine18 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine17 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblYen2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYen1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine16 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtYokuki2JigyoNendoTo = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtYokuki2JigyoNendoFrom = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtYokuki1JigyoNendoTo = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtYokuki1JigyoNendoFrom = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtHojinTokiShotokuHojinzeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine25 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblHojinTokiKojoLimit3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinTokiKojoLimit4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine48 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblYen5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYen4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYen3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine45 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine40 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblSetsubiGaiyo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtSetsubiGaiyo = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox()
        Me.JalnorexLine62 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtYokukiTotalYokukiKurikoshigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtYokukiTokiYokukiKurikoshigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtYokukiTokiTokiKojoKanogaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblYokukiTokiTokiKojoKanogaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYokukiTokiZenkiKurikoshigaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtYokukiTokiZenkiKurikoshigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblYokukiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYokukiToki = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtYokukiSubTotaYokukiKurikoshigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtYokukiSubTotalTokiKojoKanogaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtYokukiSubTotalZenkiKurikoshigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblYokukiSubTotal = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtYokuki2YokukiKurikoshigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtYokuki2TokiKojoKanogaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtYokuki1TokiKojoKanogaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtYokuki2ZenkiKurikoshigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtYokuki1ZenkiKurikoshigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblYokukiYokukiKurikoshigakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYokukiTokiKojoKanogakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYokukiYokukiKurikoshigaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYokukiYokukiKurikoshigaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYokuki1TokiKojoKanogaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYokuki1JigyoNendo1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYokukiZenkiKurikoshigakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYokuki1ZenkiKurikoshigaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtHojinSpecialKojogaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblHojinSpecialKojogakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinZenkiTokikurikoshiKojoKanogakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinZenkiKurikoshiKojoLimitgakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinZenkiSashihikiKijunzangakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinTokiSpecialKojogakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinSpecialKojogaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinSpecialKojogaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtHojinZenkiTokikurikoshiKojoKanogaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblHojinZenkiTokikurikoshiKojoKanogaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinZenkiTokikurikoshiKojoKanogaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinZenkiKurikoshiKojoLimitgaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinZenkiKurikoshiKojoLimitgaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtHojinZenkiKurikoshiKojoLimitgaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine37 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblHojinZenkiSashihikiKijunzangaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinZenKurikoshi = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtHojinTokiSpecialKojogaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblHojinTokiSpecialKojogaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinTokiSpecialKojogaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinTokiKijungakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtHojinTokiKijungaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblHojinTokiKijungaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinTokiShotokuHojinzeigakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinTokiShotokuHojinzeigaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinTokiShotokuHojinzeigaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinTokiKojoLimitNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinTokiKojoLimit2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinTokiKojoLimit1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinShutokuHiyo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYokuKuriZeiKojoGendoChikaCalc = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtHojinTokiShutokugakuTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine24 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblHojinTokiShutokugakuTotal2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinTokiShutokugakuTotal1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinTokiShutokugakuTotalNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinTokuKojo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine22 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine92 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.dgdMeisai = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx()
        Me.JalnorexLine50 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblHojinTokuteiChushoKigyoshaNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinTokiTatemonoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinTokiKojoLimit8 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.guiShurui = New Jalnorex.Pap05.Framework.UI.JalnorexGuide(Me.components)
        Me.lblKuriGokei1824 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKoteiGuide.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        CType(Me.txtHojinTokiKojoLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboHojinTokiKojoLimitBunshi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinTokiTatemonoIgaiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinTokiTatemonoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinZenkiSashihikiKijunzangaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinTokuteiChushoKigyosha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinZenkiSpecialKojogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinZenkiZeiChokaKoseigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinTokiZeiChokaKoseigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinTokizeiKojoKanogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokuki2YokukiKurikoshigakuSoto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiTokiYokukiKurikoshigakuSoto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinTokiShotokuHojinzeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiTotalYokukiKurikoshigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiTokiYokukiKurikoshigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiTokiTokiKojoKanogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiTokiZenkiKurikoshigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiSubTotaYokukiKurikoshigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiSubTotalTokiKojoKanogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiSubTotalZenkiKurikoshigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokuki2YokukiKurikoshigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokuki2TokiKojoKanogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokuki1TokiKojoKanogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokuki2ZenkiKurikoshigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokuki1ZenkiKurikoshigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinSpecialKojogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinZenkiTokikurikoshiKojoKanogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinZenkiKurikoshiKojoLimitgaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinTokiSpecialKojogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinTokiKijungaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinTokiShutokugakuTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdMeisai.SuspendLayout()
        CType(Me.shtMeisai, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.Location = New System.Drawing.Point(754, 493)
        Me.btnAffirmation.TabIndex = 37
        '
        'grpKoteiGuide
        '
        Me.grpKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.grpKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.grpKoteiGuide.HeaderAppearance = Appearance1
        Me.grpKoteiGuide.Location = New System.Drawing.Point(8, 469)
        Me.grpKoteiGuide.Name = "grpKoteiGuide"
        Me.grpKoteiGuide.Size = New System.Drawing.Size(742, 74)
        Me.grpKoteiGuide.TabIndex = 2
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(742, 74)
        Me.lblKoteiGuide.TabIndex = 0
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFrmTitle
        '
        Me.lblFrmTitle.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFrmTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFrmTitle.Location = New System.Drawing.Point(8, 10)
        Me.lblFrmTitle.Name = "lblFrmTitle"
        Me.lblFrmTitle.Size = New System.Drawing.Size(677, 18)
        Me.lblFrmTitle.TabIndex = 0
        Me.lblFrmTitle.Text = "別表六(二十三)　中小企業者等が特定経営力向上設備等を取得した場合の法人税額の特別控除に関する明細書"
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.AutoScroll = True
        Me.pnlMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlMain.Controls.Add(Me.txtHojinTokiKojoLimit)
        Me.pnlMain.Controls.Add(Me.cboHojinTokiKojoLimitBunshi)
        Me.pnlMain.Controls.Add(Me.JalnorexLine41)
        Me.pnlMain.Controls.Add(Me.lblHojinTokiKojoLimit9)
        Me.pnlMain.Controls.Add(Me.JalnorexLine13)
        Me.pnlMain.Controls.Add(Me.lblHojinTokiTatemonoIgaiGaku2)
        Me.pnlMain.Controls.Add(Me.lblHojinTokiTatemonoIgaiGaku3)
        Me.pnlMain.Controls.Add(Me.lblHojinTokiTatemonoIgaiGaku1)
        Me.pnlMain.Controls.Add(Me.txtHojinTokiTatemonoIgaiGaku)
        Me.pnlMain.Controls.Add(Me.lblHojinTokiTatemonoIgaiGakuNo)
        Me.pnlMain.Controls.Add(Me.JalnorexLine39)
        Me.pnlMain.Controls.Add(Me.JalnorexLine36)
        Me.pnlMain.Controls.Add(Me.txtHojinTokiTatemonoGaku)
        Me.pnlMain.Controls.Add(Me.lblHojinTokiTatemonoGakuNo)
        Me.pnlMain.Controls.Add(Me.txtHojinZenkiSashihikiKijunzangaku)
        Me.pnlMain.Controls.Add(Me.JalnorexLine38)
        Me.pnlMain.Controls.Add(Me.JalnorexLine9)
        Me.pnlMain.Controls.Add(Me.lblHojinTokiKojoLimit6)
        Me.pnlMain.Controls.Add(Me.lblHojinTokiKojoLimit7)
        Me.pnlMain.Controls.Add(Me.lblHojinTokiKojoLimit5)
        Me.pnlMain.Controls.Add(Me.txtHojinTokuteiChushoKigyosha)
        Me.pnlMain.Controls.Add(Me.lblHojinTokuteiChushoKigyosha)
        Me.pnlMain.Controls.Add(Me.lblHojinZenkiSpecialKojogaku2)
        Me.pnlMain.Controls.Add(Me.lblHojinZenkiSpecialKojogaku1)
        Me.pnlMain.Controls.Add(Me.lblHojinZenkiZeiChokaKoseigaku2)
        Me.pnlMain.Controls.Add(Me.lblHojinZenkiZeiChokaKoseigaku1)
        Me.pnlMain.Controls.Add(Me.lblHojinTokiZeiChokaKoseigaku2)
        Me.pnlMain.Controls.Add(Me.lblHojinTokiZeiChokaKoseigaku1)
        Me.pnlMain.Controls.Add(Me.lblHojinTokizeiKojoKanogaku2)
        Me.pnlMain.Controls.Add(Me.lblHojinTokizeiKojoKanogaku1)
        Me.pnlMain.Controls.Add(Me.txtHojinZenkiSpecialKojogaku)
        Me.pnlMain.Controls.Add(Me.txtHojinZenkiZeiChokaKoseigaku)
        Me.pnlMain.Controls.Add(Me.txtHojinTokiZeiChokaKoseigaku)
        Me.pnlMain.Controls.Add(Me.txtHojinTokizeiKojoKanogaku)
        Me.pnlMain.Controls.Add(Me.txtYokuki2YokukiKurikoshigakuSoto)
        Me.pnlMain.Controls.Add(Me.txtYokukiTokiYokukiKurikoshigakuSoto)
        Me.pnlMain.Controls.Add(Me.lblYokukiSubTotalTokiKojoKanogaku)
        Me.pnlMain.Controls.Add(Me.lblSoto3)
        Me.pnlMain.Controls.Add(Me.lblSoto2)
        Me.pnlMain.Controls.Add(Me.JalnorexLine35)
        Me.pnlMain.Controls.Add(Me.JalnorexLine34)
        Me.pnlMain.Controls.Add(Me.JalnorexLine33)
        Me.pnlMain.Controls.Add(Me.JalnorexLine7)
        Me.pnlMain.Controls.Add(Me.JalnorexLine5)
        Me.pnlMain.Controls.Add(Me.JalnorexLine3)
        Me.pnlMain.Controls.Add(Me.JalnorexLine32)
        Me.pnlMain.Controls.Add(Me.JalnorexLine31)
        Me.pnlMain.Controls.Add(Me.JalnorexLine30)
        Me.pnlMain.Controls.Add(Me.JalnorexLine29)
        Me.pnlMain.Controls.Add(Me.JalnorexLine28)
        Me.pnlMain.Controls.Add(Me.JalnorexLine27)
        Me.pnlMain.Controls.Add(Me.lblHojinZenkiSpecialKojogakuNo)
        Me.pnlMain.Controls.Add(Me.lblHojinZenkiZeiChokaKoseigakuNo)
        Me.pnlMain.Controls.Add(Me.JalnorexLine26)
        Me.pnlMain.Controls.Add(Me.JalnorexLine23)
        Me.pnlMain.Controls.Add(Me.JalnorexLine21)
        Me.pnlMain.Controls.Add(Me.JalnorexLine20)
        Me.pnlMain.Controls.Add(Me.JalnorexLine19)
        Me.pnlMain.Controls.Add(Me.lblHojinTokiZeiChokaKoseigakuNo)
        Me.pnlMain.Controls.Add(Me.lblHojinTokizeiKojoKanogakuNo)
        Me.pnlMain.Controls.Add(Me.JalnorexLine18)
        Me.pnlMain.Controls.Add(Me.JalnorexLine17)
        Me.pnlMain.Controls.Add(Me.lblYen2)
        Me.pnlMain.Controls.Add(Me.lblYen1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine16)
        Me.pnlMain.Controls.Add(Me.JalnorexLine15)
        Me.pnlMain.Controls.Add(Me.JalnorexLine14)
        Me.pnlMain.Controls.Add(Me.JalnorexLine12)
        Me.pnlMain.Controls.Add(Me.JalnorexLine10)
        Me.pnlMain.Controls.Add(Me.JalnorexLine8)
        Me.pnlMain.Controls.Add(Me.JalnorexLine4)
        Me.pnlMain.Controls.Add(Me.txtYokuki2JigyoNendoTo)
        Me.pnlMain.Controls.Add(Me.txtYokuki2JigyoNendoFrom)
        Me.pnlMain.Controls.Add(Me.txtYokuki1JigyoNendoTo)
        Me.pnlMain.Controls.Add(Me.txtYokuki1JigyoNendoFrom)
        Me.pnlMain.Controls.Add(Me.txtHojinTokiShotokuHojinzeigaku)
        Me.pnlMain.Controls.Add(Me.JalnorexLine25)
        Me.pnlMain.Controls.Add(Me.JalnorexLine2)
        Me.pnlMain.Controls.Add(Me.lblHojinTokiKojoLimit3)
        Me.pnlMain.Controls.Add(Me.lblHojinTokiKojoLimit4)
        Me.pnlMain.Controls.Add(Me.JalnorexLine48)
        Me.pnlMain.Controls.Add(Me.lblYen5)
        Me.pnlMain.Controls.Add(Me.lblYen4)
        Me.pnlMain.Controls.Add(Me.lblYen3)
        Me.pnlMain.Controls.Add(Me.JalnorexLine45)
        Me.pnlMain.Controls.Add(Me.JalnorexLine40)
        Me.pnlMain.Controls.Add(Me.JalnorexLine1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine11)
        Me.pnlMain.Controls.Add(Me.lblSetsubiGaiyo)
        Me.pnlMain.Controls.Add(Me.txtSetsubiGaiyo)
        Me.pnlMain.Controls.Add(Me.JalnorexLine62)
        Me.pnlMain.Controls.Add(Me.txtYokukiTotalYokukiKurikoshigaku)
        Me.pnlMain.Controls.Add(Me.txtYokukiTokiYokukiKurikoshigaku)
        Me.pnlMain.Controls.Add(Me.txtYokukiTokiTokiKojoKanogaku)
        Me.pnlMain.Controls.Add(Me.lblYokukiTokiTokiKojoKanogaku)
        Me.pnlMain.Controls.Add(Me.lblYokukiTokiZenkiKurikoshigaku)
        Me.pnlMain.Controls.Add(Me.txtYokukiTokiZenkiKurikoshigaku)
        Me.pnlMain.Controls.Add(Me.lblYokukiTotal)
        Me.pnlMain.Controls.Add(Me.lblYokukiToki)
        Me.pnlMain.Controls.Add(Me.txtYokukiSubTotaYokukiKurikoshigaku)
        Me.pnlMain.Controls.Add(Me.txtYokukiSubTotalTokiKojoKanogaku)
        Me.pnlMain.Controls.Add(Me.txtYokukiSubTotalZenkiKurikoshigaku)
        Me.pnlMain.Controls.Add(Me.lblYokukiSubTotal)
        Me.pnlMain.Controls.Add(Me.txtYokuki2YokukiKurikoshigaku)
        Me.pnlMain.Controls.Add(Me.txtYokuki2TokiKojoKanogaku)
        Me.pnlMain.Controls.Add(Me.txtYokuki1TokiKojoKanogaku)
        Me.pnlMain.Controls.Add(Me.txtYokuki2ZenkiKurikoshigaku)
        Me.pnlMain.Controls.Add(Me.txtYokuki1ZenkiKurikoshigaku)
        Me.pnlMain.Controls.Add(Me.lblYokukiYokukiKurikoshigakuNo)
        Me.pnlMain.Controls.Add(Me.lblYokukiTokiKojoKanogakuNo)
        Me.pnlMain.Controls.Add(Me.lblYokukiYokukiKurikoshigaku2)
        Me.pnlMain.Controls.Add(Me.lblYokukiYokukiKurikoshigaku1)
        Me.pnlMain.Controls.Add(Me.lblYokuki1TokiKojoKanogaku)
        Me.pnlMain.Controls.Add(Me.lblYokuki1JigyoNendo1)
        Me.pnlMain.Controls.Add(Me.lblYokukiZenkiKurikoshigakuNo)
        Me.pnlMain.Controls.Add(Me.lblYokuki1ZenkiKurikoshigaku1)
        Me.pnlMain.Controls.Add(Me.txtHojinSpecialKojogaku)
        Me.pnlMain.Controls.Add(Me.lblHojinSpecialKojogakuNo)
        Me.pnlMain.Controls.Add(Me.lblHojinZenkiTokikurikoshiKojoKanogakuNo)
        Me.pnlMain.Controls.Add(Me.lblHojinZenkiKurikoshiKojoLimitgakuNo)
        Me.pnlMain.Controls.Add(Me.lblHojinZenkiSashihikiKijunzangakuNo)
        Me.pnlMain.Controls.Add(Me.lblHojinTokiSpecialKojogakuNo)
        Me.pnlMain.Controls.Add(Me.lblHojinSpecialKojogaku2)
        Me.pnlMain.Controls.Add(Me.lblHojinSpecialKojogaku1)
        Me.pnlMain.Controls.Add(Me.txtHojinZenkiTokikurikoshiKojoKanogaku)
        Me.pnlMain.Controls.Add(Me.lblHojinZenkiTokikurikoshiKojoKanogaku2)
        Me.pnlMain.Controls.Add(Me.lblHojinZenkiTokikurikoshiKojoKanogaku1)
        Me.pnlMain.Controls.Add(Me.lblHojinZenkiKurikoshiKojoLimitgaku2)
        Me.pnlMain.Controls.Add(Me.lblHojinZenkiKurikoshiKojoLimitgaku1)
        Me.pnlMain.Controls.Add(Me.txtHojinZenkiKurikoshiKojoLimitgaku)
        Me.pnlMain.Controls.Add(Me.JalnorexLine37)
        Me.pnlMain.Controls.Add(Me.lblHojinZenkiSashihikiKijunzangaku1)
        Me.pnlMain.Controls.Add(Me.lblHojinZenKurikoshi)
        Me.pnlMain.Controls.Add(Me.txtHojinTokiSpecialKojogaku)
        Me.pnlMain.Controls.Add(Me.lblHojinTokiSpecialKojogaku2)
        Me.pnlMain.Controls.Add(Me.lblHojinTokiSpecialKojogaku1)
        Me.pnlMain.Controls.Add(Me.lblHojinTokiKijungakuNo)
        Me.pnlMain.Controls.Add(Me.txtHojinTokiKijungaku)
        Me.pnlMain.Controls.Add(Me.lblHojinTokiKijungaku1)
        Me.pnlMain.Controls.Add(Me.lblHojinTokiShotokuHojinzeigakuNo)
        Me.pnlMain.Controls.Add(Me.lblHojinTokiShotokuHojinzeigaku2)
        Me.pnlMain.Controls.Add(Me.lblHojinTokiShotokuHojinzeigaku1)
        Me.pnlMain.Controls.Add(Me.lblHojinTokiKojoLimitNo)
        Me.pnlMain.Controls.Add(Me.lblHojinTokiKojoLimit2)
        Me.pnlMain.Controls.Add(Me.lblHojinTokiKojoLimit1)
        Me.pnlMain.Controls.Add(Me.lblHojinShutokuHiyo)
        Me.pnlMain.Controls.Add(Me.lblYokuKuriZeiKojoGendoChikaCalc)
        Me.pnlMain.Controls.Add(Me.txtHojinTokiShutokugakuTotal)
        Me.pnlMain.Controls.Add(Me.JalnorexLine24)
        Me.pnlMain.Controls.Add(Me.lblHojinTokiShutokugakuTotal2)
        Me.pnlMain.Controls.Add(Me.lblHojinTokiShutokugakuTotal1)
        Me.pnlMain.Controls.Add(Me.lblHojinTokiShutokugakuTotalNo)
        Me.pnlMain.Controls.Add(Me.lblHojinTokuKojo)
        Me.pnlMain.Controls.Add(Me.JalnorexLine22)
        Me.pnlMain.Controls.Add(Me.JalnorexLine6)
        Me.pnlMain.Controls.Add(Me.JalnorexLine92)
        Me.pnlMain.Controls.Add(Me.dgdMeisai)
        Me.pnlMain.Controls.Add(Me.JalnorexLine50)
        Me.pnlMain.Controls.Add(Me.lblHojinTokuteiChushoKigyoshaNo)
        Me.pnlMain.Controls.Add(Me.lblHojinTokiTatemonoGaku)
        Me.pnlMain.Controls.Add(Me.lblHojinTokiKojoLimit8)
        Me.pnlMain.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlMain.Location = New System.Drawing.Point(4, 32)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(843, 424)
        Me.pnlMain.TabIndex = 0
        Me.pnlMain.TabStop = True
        '
        'txtHojinTokiKojoLimit
        '
        Me.txtHojinTokiKojoLimit.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtHojinTokiKojoLimit.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinTokiKojoLimit.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtHojinTokiKojoLimit.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinTokiKojoLimit.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinTokiKojoLimit.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinTokiKojoLimit.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinTokiKojoLimit.Location = New System.Drawing.Point(303, 581)
        Me.txtHojinTokiKojoLimit.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinTokiKojoLimit.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinTokiKojoLimit.Name = "txtHojinTokiKojoLimit"
        Me.txtHojinTokiKojoLimit.ReadOnly = True
        Me.txtHojinTokiKojoLimit.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Control, GrapeCity.Win.Input.KeyActions.Control, GrapeCity.Win.Input.KeyActions.Control, GrapeCity.Win.Input.KeyActions.Control, GrapeCity.Win.Input.KeyActions.[Next], GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtHojinTokiKojoLimit.Size = New System.Drawing.Size(112, 20)
        Me.txtHojinTokiKojoLimit.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinTokiKojoLimit.TabIndex = 6
        Me.txtHojinTokiKojoLimit.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtHojinTokiKojoLimit.Value = Nothing
        '
        'cboHojinTokiKojoLimitBunshi
        '
        Me.cboHojinTokiKojoLimitBunshi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboHojinTokiKojoLimitBunshi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboHojinTokiKojoLimitBunshi.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "1", "", "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "2", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboHojinTokiKojoLimitBunshi.Location = New System.Drawing.Point(63, 584)
        Me.cboHojinTokiKojoLimitBunshi.MaxDropDownItems = 15
        Me.cboHojinTokiKojoLimitBunshi.Name = "cboHojinTokiKojoLimitBunshi"
        Me.cboHojinTokiKojoLimitBunshi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.[Next], GrapeCity.Win.Input.KeyActions.Previous})
        Me.cboHojinTokiKojoLimitBunshi.Size = New System.Drawing.Size(27, 20)
        Me.cboHojinTokiKojoLimitBunshi.TabIndex = 5
        Me.cboHojinTokiKojoLimitBunshi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.cboHojinTokiKojoLimitBunshi.Value = ""
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine41.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine41.Location = New System.Drawing.Point(66, 607)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(20, 1)
        Me.JalnorexLine41.TabIndex = 1902
        Me.JalnorexLine41.TabStop = False
        '
        'lblHojinTokiKojoLimit9
        '
        Me.lblHojinTokiKojoLimit9.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokiKojoLimit9.Location = New System.Drawing.Point(66, 610)
        Me.lblHojinTokiKojoLimit9.Name = "lblHojinTokiKojoLimit9"
        Me.lblHojinTokiKojoLimit9.Size = New System.Drawing.Size(28, 15)
        Me.lblHojinTokiKojoLimit9.TabIndex = 1903
        Me.lblHojinTokiKojoLimit9.Text = "100"
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine13.Location = New System.Drawing.Point(270, 354)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(1, 538)
        Me.JalnorexLine13.TabIndex = 259
        Me.JalnorexLine13.TabStop = False
        '
        'lblHojinTokiTatemonoIgaiGaku2
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblHojinTokiTatemonoIgaiGaku2.Appearance = Appearance2
        Me.lblHojinTokiTatemonoIgaiGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinTokiTatemonoIgaiGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinTokiTatemonoIgaiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokiTatemonoIgaiGaku2.JustifyFull = True
        Me.lblHojinTokiTatemonoIgaiGaku2.Location = New System.Drawing.Point(47, 473)
        Me.lblHojinTokiTatemonoIgaiGaku2.Name = "lblHojinTokiTatemonoIgaiGaku2"
        Me.lblHojinTokiTatemonoIgaiGaku2.Size = New System.Drawing.Size(208, 18)
        Me.lblHojinTokiTatemonoIgaiGaku2.TabIndex = 1901
        Me.lblHojinTokiTatemonoIgaiGaku2.Text = "附属設備以外の資産に係る額"
        '
        'lblHojinTokiTatemonoIgaiGaku3
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblHojinTokiTatemonoIgaiGaku3.Appearance = Appearance3
        Me.lblHojinTokiTatemonoIgaiGaku3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinTokiTatemonoIgaiGaku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinTokiTatemonoIgaiGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokiTatemonoIgaiGaku3.Location = New System.Drawing.Point(47, 493)
        Me.lblHojinTokiTatemonoIgaiGaku3.Name = "lblHojinTokiTatemonoIgaiGaku3"
        Me.lblHojinTokiTatemonoIgaiGaku3.Size = New System.Drawing.Size(208, 18)
        Me.lblHojinTokiTatemonoIgaiGaku3.TabIndex = 1896
        Me.lblHojinTokiTatemonoIgaiGaku3.Text = "(11)－(12)"
        '
        'lblHojinTokiTatemonoIgaiGaku1
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblHojinTokiTatemonoIgaiGaku1.Appearance = Appearance4
        Me.lblHojinTokiTatemonoIgaiGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinTokiTatemonoIgaiGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinTokiTatemonoIgaiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokiTatemonoIgaiGaku1.JustifyFull = True
        Me.lblHojinTokiTatemonoIgaiGaku1.Location = New System.Drawing.Point(47, 453)
        Me.lblHojinTokiTatemonoIgaiGaku1.Name = "lblHojinTokiTatemonoIgaiGaku1"
        Me.lblHojinTokiTatemonoIgaiGaku1.Size = New System.Drawing.Size(208, 18)
        Me.lblHojinTokiTatemonoIgaiGaku1.TabIndex = 1897
        Me.lblHojinTokiTatemonoIgaiGaku1.Text = "(11)のうち建物及びその"
        '
        'txtHojinTokiTatemonoIgaiGaku
        '
        Me.txtHojinTokiTatemonoIgaiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinTokiTatemonoIgaiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinTokiTatemonoIgaiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub

End Class
