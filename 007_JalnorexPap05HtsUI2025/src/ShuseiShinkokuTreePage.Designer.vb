Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsB01Jiyo
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlMain = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.linMainLeft = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine59 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.linSub3Bottom = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.linMainRight = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.pnlSub1 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.txtTokureiOverBillionJigyoNendoTsukiRoundUp = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine41 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblTokureiOverBillion4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtChushoUnderGakuJigyoNendoTsukiRoundUp = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.linChushoUnderGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblChushoUnderGaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtOtherShotokuRate = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtTokureiOverBillionRate = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtChushoUnderRate = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine28 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine29 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtOtherShotokuGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblOtherShotokuGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblOtherShotokuGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNoOtherShotokuGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine32 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine31 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine30 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblNoOtherHojinZei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNoTokureiOverBillion = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokureiOverBillion3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblOtherHojinZei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokureiOverBillion2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokureiOverBillionGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblChushoUnderPercentGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblTokureiOverBillion1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtTokureiOverBillionGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtChushoUnderPercentGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtOtherHojinZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTokureiOverBillion = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtChushoUnderGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblChushoUnderGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblChushoUnderGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNoTokureiOverBillionGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNoChushoUnderPercentGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNoChushoUnderGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.linSub1Left = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.linSub1Right = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.linSub1Top = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.linSub1Bottom = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblChushoUnderGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.linMainTop = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblSub2Title = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSub1Title = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlSub2 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.txtChihoRyuhoHojinRateJiyo = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtChihoShotokuHojinRateJiyo = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.linSub2Bottom = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblNoChihoRyuhoHojinZeiJiyo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblChihoShotokuHojinZeiJiyo2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblChihoRyuhoHojinZeiJiyo2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblChihoRyuhoHojinZeiJiyo1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblChihoShotokuHojinZeiJiyo1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblChihoRyuhoHojinSotogakuJiyo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblChihoShotokuHojinSotogakuJiyo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtChihoRyuhoHojinSotogakuJiyo = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtChihoShotokuHojinSotogakuJiyo = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtChihoRyuhoHojinZeiJiyo = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtChihoShotokuHojinZeiJiyo = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblNoChihoRyuhoHojinSotogakuJiyo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNoChihoShotokuHojinSotogakuJiyo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNoChihoShotokuHojinZeiJiyo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.linSub2Left = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.linSub2Right = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.linSub2Top = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblSub3Title = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlSub4 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.JalnorexLine58 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtTochiJotoZei33 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine48 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine47 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblTochiJotoZei332 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTochiJotoZei331 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine46 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtTochiJotoZei322 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTochiJotoZei32 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblTochiJotoZei321 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine44 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine45 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine35 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblSub4Title = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine42 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblTochiJotoZei322 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine43 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblNoTochiJotoZei322 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTochiJotoZei3222 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTochiJotoZei3221 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNoTochiJotoZei32 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNoTochiJotoZei33 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlSub3 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.linSub3Right = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine22 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.pnlSub3x2 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.txtChihoShuseiNofuZeiJiyo = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine38 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine25 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblChihoHojinZeigakuNoKeisan = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.JalnorexLine26 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine37 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine36 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtChihoShuseiKampuJiyo = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtChihoShuseiChukanKampuJiyo = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtChihoShuseiKakuteiHojinZeiJiyo = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKonoShinkokuMae3 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblNoChihoShuseiNofuZeiJiyo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNoChihoShuseiKampuJiyo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNoChihoShuseiChukanKampuJiyo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNoChihoShuseiKakuteiHojinZeiJiyo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblChihoShuseiKampuJiyo2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblChihoShuseiChukanKampuJiyo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblChihoShuseiKakuteiHojinZeiJiyo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblChihoShuseiKampuJiyo1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblChihoShuseiNofuZeiJiyo2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblChihoShuseiNofuZeiJiyo1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSub3SotoGaki1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSub3SotoGaki2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtShuseiNofuZei = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtShuseiNofuZeiSoto = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine24 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine23 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtShuseiKampuGakuSoto = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtShuseiKampuGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtShuseiHojinZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblNoShuseiKampuGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblNoShuseiHojinZei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKonoShinkokuMae1 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblHojinZeigakuNoKeisan = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblNoShuseiNofuZei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShuseiNofuZei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShuseiNofuZei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShuseiKampuGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShuseiHojinZei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine18 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.linSub3Left = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.pnlSub5 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.JalnorexLine57 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtChihoKojoRemainderKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine49 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine50 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblChihoKojoRemainderKingaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblChihoKojoRemainderKingaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine51 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtChihoGaikokuKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtChihoGaikokuZeiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblChihoGaikokuZeiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine52 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine53 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine54 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine55 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblChihoGaikokuZeiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine56 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblNoChihoGaikokuKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblChihoGaikokuKojoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblChihoGaikokuKojoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNoChihoGaikokuZeiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNoChihoKojoRemainderKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSub5Title = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.gpbKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.btnReCalc = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.pnlMain.SuspendLayout()
        Me.pnlSub1.SuspendLayout()
        CType(Me.txtTokureiOverBillionJigyoNendoTsukiRoundUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChushoUnderGakuJigyoNendoTsukiRoundUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOtherShotokuRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokureiOverBillionRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChushoUnderRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOtherShotokuGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokureiOverBillionGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChushoUnderPercentGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOtherHojinZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokureiOverBillion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChushoUnderGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSub2.SuspendLayout()
        CType(Me.txtChihoRyuhoHojinRateJiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChihoShotokuHojinRateJiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChihoRyuhoHojinSotogakuJiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChihoShotokuHojinSotogakuJiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChihoRyuhoHojinZeiJiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChihoShotokuHojinZeiJiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSub4.SuspendLayout()
        CType(Me.txtTochiJotoZei33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTochiJotoZei322, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTochiJotoZei32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSub3.SuspendLayout()
        Me.pnlSub3x2.SuspendLayout()
        CType(Me.txtChihoShuseiNofuZeiJiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChihoShuseiKampuJiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChihoShuseiChukanKampuJiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChihoShuseiKakuteiHojinZeiJiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShuseiNofuZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShuseiNofuZeiSoto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShuseiKampuGakuSoto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShuseiKampuGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShuseiHojinZei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSub5.SuspendLayout()
        CType(Me.txtChihoKojoRemainderKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChihoGaikokuKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChihoGaikokuZeiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 2
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.AutoScroll = True
        Me.pnlMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlMain.Controls.Add(Me.linMainLeft)
        Me.pnlMain.Controls.Add(Me.JalnorexLine59)
        Me.pnlMain.Controls.Add(Me.linSub3Bottom)
        Me.pnlMain.Controls.Add(Me.linMainRight)
        Me.pnlMain.Controls.Add(Me.pnlSub1)
        Me.pnlMain.Controls.Add(Me.linMainTop)
        Me.pnlMain.Controls.Add(Me.lblSub2Title)
        Me.pnlMain.Controls.Add(Me.lblSub1Title)
        Me.pnlMain.Controls.Add(Me.pnlSub2)
        Me.pnlMain.Controls.Add(Me.lblSub3Title)
        Me.pnlMain.Controls.Add(Me.pnlSub4)
        Me.pnlMain.Controls.Add(Me.pnlSub3)
        Me.pnlMain.Controls.Add(Me.pnlSub5)
        Me.pnlMain.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlMain.Location = New System.Drawing.Point(5, 62)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(841, 452)
        Me.pnlMain.TabIndex = 1
        '
        'linMainLeft
        '
        Me.linMainLeft.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.linMainLeft.LineWidth = 2
        Me.linMainLeft.Location = New System.Drawing.Point(1, 0)
        Me.linMainLeft.Name = "linMainLeft"
        Me.linMainLeft.Size = New System.Drawing.Size(2, 917)
        Me.linMainLeft.TabIndex = 6
        Me.linMainLeft.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HORIZONAL
        Me.JalnorexLine59.LineWidth = 2
        Me.JalnorexLine59.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(820, 2)
        Me.JalnorexLine59.TabIndex = 1024
        Me.JalnorexLine59.TabStop = False
        '
        'linSub3Bottom
        '
        Me.linSub3Bottom.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.linSub3Bottom.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HORIZONAL
        Me.linSub3Bottom.LineWidth = 2
        Me.linSub3Bottom.Location = New System.Drawing.Point(1, 916)
        Me.linSub3Bottom.Name = "linSub3Bottom"
        Me.linSub3Bottom.Size = New System.Drawing.Size(823, 2)
        Me.linSub3Bottom.TabIndex = 470
        Me.linSub3Bottom.TabStop = False
        '
        'linMainRight
        '
        Me.linMainRight.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.linMainRight.LineWidth = 2
        Me.linMainRight.Location = New System.Drawing.Point(822, 0)
        Me.linMainRight.Name = "linMainRight"
        Me.linMainRight.Size = New System.Drawing.Size(2, 918)
        Me.linMainRight.TabIndex = 7
        Me.linMainRight.TabStop = False
        '
        'pnlSub1
        '
        Me.pnlSub1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlSub1.Controls.Add(Me.txtTokureiOverBillionJigyoNendoTsukiRoundUp)
        Me.pnlSub1.Controls.Add(Me.JalnorexLine41)
        Me.pnlSub1.Controls.Add(Me.lblTokureiOverBillion4)
        Me.pnlSub1.Controls.Add(Me.txtChushoUnderGakuJigyoNendoTsukiRoundUp)
        Me.pnlSub1.Controls.Add(Me.linChushoUnderGaku)
        Me.pnlSub1.Controls.Add(Me.lblChushoUnderGaku4)
        Me.pnlSub1.Controls.Add(Me.txtOtherShotokuRate)
        Me.pnlSub1.Controls.Add(Me.txtTokureiOverBillionRate)
        Me.pnlSub1.Controls.Add(Me.txtChushoUnderRate)
        Me.pnlSub1.Controls.Add(Me.JalnorexLine28)
        Me.pnlSub1.Controls.Add(Me.JalnorexLine29)
        Me.pnlSub1.Controls.Add(Me.txtOtherShotokuGaku)
        Me.pnlSub1.Controls.Add(Me.lblOtherShotokuGaku2)
        Me.pnlSub1.Controls.Add(Me.lblOtherShotokuGaku1)
        Me.pnlSub1.Controls.Add(Me.lblNoOtherShotokuGaku)
        Me.pnlSub1.Controls.Add(Me.JalnorexLine32)
        Me.pnlSub1.Controls.Add(Me.JalnorexLine31)
        Me.pnlSub1.Controls.Add(Me.JalnorexLine2)
        Me.pnlSub1.Controls.Add(Me.JalnorexLine30)
        Me.pnlSub1.Controls.Add(Me.lblNoOtherHojinZei)
        Me.pnlSub1.Controls.Add(Me.lblNoTokureiOverBillion)
        Me.pnlSub1.Controls.Add(Me.lblTokureiOverBillion3)
        Me.pnlSub1.Controls.Add(Me.lblOtherHojinZei1)
        Me.pnlSub1.Controls.Add(Me.lblTokureiOverBillion2)
        Me.pnlSub1.Controls.Add(Me.lblTokureiOverBillionGaku)
        Me.pnlSub1.Controls.Add(Me.lblChushoUnderPercentGaku)
        Me.pnlSub1.Controls.Add(Me.JalnorexLine10)
        Me.pnlSub1.Controls.Add(Me.lblTokureiOverBillion1)
        Me.pnlSub1.Controls.Add(Me.txtTokureiOverBillionGaku)
        Me.pnlSub1.Controls.Add(Me.txtChushoUnderPercentGaku)
        Me.pnlSub1.Controls.Add(Me.txtOtherHojinZei)
        Me.pnlSub1.Controls.Add(Me.txtTokureiOverBillion)
        Me.pnlSub1.Controls.Add(Me.txtChushoUnderGaku)
        Me.pnlSub1.Controls.Add(Me.lblChushoUnderGaku2)
        Me.pnlSub1.Controls.Add(Me.lblChushoUnderGaku1)
        Me.pnlSub1.Controls.Add(Me.lblNoTokureiOverBillionGaku)
        Me.pnlSub1.Controls.Add(Me.lblNoChushoUnderPercentGaku)
        Me.pnlSub1.Controls.Add(Me.lblNoChushoUnderGaku)
        Me.pnlSub1.Controls.Add(Me.linSub1Left)
        Me.pnlSub1.Controls.Add(Me.linSub1Right)
        Me.pnlSub1.Controls.Add(Me.linSub1Top)
        Me.pnlSub1.Controls.Add(Me.linSub1Bottom)
        Me.pnlSub1.Controls.Add(Me.lblChushoUnderGaku3)
        Me.pnlSub1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlSub1.Location = New System.Drawing.Point(1, 30)
        Me.pnlSub1.Name = "pnlSub1"
        Me.pnlSub1.Size = New System.Drawing.Size(822, 217)
        Me.pnlSub1.TabIndex = 2
        '
        'txtTokureiOverBillionJigyoNendoTsukiRoundUp
        '
        Me.txtTokureiOverBillionJigyoNendoTsukiRoundUp.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokureiOverBillionJigyoNendoTsukiRoundUp.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokureiOverBillionJigyoNendoTsukiRoundUp.ClearAction = GrapeCity.Win.Input.ClearAction.UndoText
        Me.txtTokureiOverBillionJigyoNendoTsukiRoundUp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokureiOverBillionJigyoNendoTsukiRoundUp.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokureiOverBillionJigyoNendoTsukiRoundUp.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokureiOverBillionJigyoNendoTsukiRoundUp.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtTokureiOverBillionJigyoNendoTsukiRoundUp.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtTokureiOverBillionJigyoNendoTsukiRoundUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokureiOverBillionJigyoNendoTsukiRoundUp.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtTokureiOverBillionJigyoNendoTsukiRoundUp.Location = New System.Drawing.Point(155, 115)
        Me.txtTokureiOverBillionJigyoNendoTsukiRoundUp.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtTokureiOverBillionJigyoNendoTsukiRoundUp.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokureiOverBillionJigyoNendoTsukiRoundUp.Name = "txtTokureiOverBillionJigyoNendoTsukiRoundUp"
        Me.txtTokureiOverBillionJigyoNendoTsukiRoundUp.ReadOnly = True
        Me.txtTokureiOverBillionJigyoNendoTsukiRoundUp.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokureiOverBillionJigyoNendoTsukiRoundUp.Size = New System.Drawing.Size(30, 16)
        Me.txtTokureiOverBillionJigyoNendoTsukiRoundUp.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtTokureiOverBillionJigyoNendoTsukiRoundUp.TabIndex = 2
        Me.txtTokureiOverBillionJigyoNendoTsukiRoundUp.TabStop = False
        Me.txtTokureiOverBillionJigyoNendoTsukiRoundUp.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtTokureiOverBillionJigyoNendoTsukiRoundUp.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokureiOverBillionJigyoNendoTsukiRoundUp.Value = Nothing
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HORIZONAL
        Me.JalnorexLine41.Location = New System.Drawing.Point(154, 133)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(32, 1)
        Me.JalnorexLine41.TabIndex = 1035
        Me.JalnorexLine41.TabStop = False
        '
        'lblTokureiOverBillion4
        '
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblTokureiOverBillion4.Appearance = appearance4
        Me.lblTokureiOverBillion4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiOverBillion4.Location = New System.Drawing.Point(161, 134)
        Me.lblTokureiOverBillion4.Name = "lblTokureiOverBillion4"
        Me.lblTokureiOverBillion4.Size = New System.Drawing.Size(19, 15)
        Me.lblTokureiOverBillion4.TabIndex = 1034
        Me.lblTokureiOverBillion4.Text = "12"
        '
        'txtChushoUnderGakuJigyoNendoTsukiRoundUp
        '
        Me.txtChushoUnderGakuJigyoNendoTsukiRoundUp.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoUnderGakuJigyoNendoTsukiRoundUp.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChushoUnderGakuJigyoNendoTsukiRoundUp.ClearAction = GrapeCity.Win.Input.ClearAction.UndoText
        Me.txtChushoUnderGakuJigyoNendoTsukiRoundUp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChushoUnderGakuJigyoNendoTsukiRoundUp.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoUnderGakuJigyoNendoTsukiRoundUp.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChushoUnderGakuJigyoNendoTsukiRoundUp.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtChushoUnderGakuJigyoNendoTsukiRoundUp.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoUnderGakuJigyoNendoTsukiRoundUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChushoUnderGakuJigyoNendoTsukiRoundUp.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtChushoUnderGakuJigyoNendoTsukiRoundUp.Location = New System.Drawing.Point(101, 33)
        Me.txtChushoUnderGakuJigyoNendoTsukiRoundUp.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtChushoUnderGakuJigyoNendoTsukiRoundUp.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChushoUnderGakuJigyoNendoTsukiRoundUp.Name = "txtChushoUnderGakuJigyoNendoTsukiRoundUp"
        Me.txtChushoUnderGakuJigyoNendoTsukiRoundUp.ReadOnly = True
        Me.txtChushoUnderGakuJigyoNendoTsukiRoundUp.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChushoUnderGakuJigyoNendoTsukiRoundUp.Size = New System.Drawing.Size(30, 16)
        Me.txtChushoUnderGakuJigyoNendoTsukiRoundUp.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoUnderGakuJigyoNendoTsukiRoundUp.TabIndex = 0
        Me.txtChushoUnderGakuJigyoNendoTsukiRoundUp.TabStop = False
        Me.txtChushoUnderGakuJigyoNendoTsukiRoundUp.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtChushoUnderGakuJigyoNendoTsukiRoundUp.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChushoUnderGakuJigyoNendoTsukiRoundUp.Value = Nothing
        '
        'linChushoUnderGaku
        '
        Me.linChushoUnderGaku.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HORIZONAL
        Me.linChushoUnderGaku.Location = New System.Drawing.Point(100, 51)
        Me.linChushoUnderGaku.Name = "linChushoUnderGaku"
        Me.linChushoUnderGaku.Size = New System.Drawing.Size(32, 1)
        Me.linChushoUnderGaku.TabIndex = 1031
        Me.linChushoUnderGaku.TabStop = False
        '
        'lblChushoUnderGaku4
        '
        appearance15.TextHAlignAsString = "Center"
        appearance15.TextVAlignAsString = "Middle"
        Me.lblChushoUnderGaku4.Appearance = appearance15
        Me.lblChushoUnderGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushoUnderGaku4.Location = New System.Drawing.Point(107, 52)
        Me.lblChushoUnderGaku4.Name = "lblChushoUnderGaku4"
        Me.lblChushoUnderGaku4.Size = New System.Drawing.Size(19, 15)
        Me.lblChushoUnderGaku4.TabIndex = 1030
        Me.lblChushoUnderGaku4.Text = "12"
        '
        'txtOtherShotokuRate
        '
        Me.txtOtherShotokuRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtOtherShotokuRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherShotokuRate.ClearAction = GrapeCity.Win.Input.ClearAction.UndoText
        Me.txtOtherShotokuRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0", "", "", "-", "", "", "")
        Me.txtOtherShotokuRate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherShotokuRate.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.txtOtherShotokuRate.Location = New System.Drawing.Point(484, 172)
        Me.txtOtherShotokuRate.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.txtOtherShotokuRate.MinValue = New Decimal(New Integer() {999, 0, 0, -2147418112})
        Me.txtOtherShotokuRate.Name = "txtOtherShotokuRate"
        Me.txtOtherShotokuRate.ReadOnly = True
        Me.txtOtherShotokuRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOtherShotokuRate.Size = New System.Drawing.Size(44, 19)
        Me.txtOtherShotokuRate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherShotokuRate.TabIndex = 9
        Me.txtOtherShotokuRate.Value = Nothing
        '
        'txtTokureiOverBillionRate
        '
        Me.txtTokureiOverBillionRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTokureiOverBillionRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokureiOverBillionRate.ClearAction = GrapeCity.Win.Input.ClearAction.UndoText
        Me.txtTokureiOverBillionRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0", "", "", "-", "", "", "")
        Me.txtTokureiOverBillionRate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtTokureiOverBillionRate.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.txtTokureiOverBillionRate.Location = New System.Drawing.Point(484, 104)
        Me.txtTokureiOverBillionRate.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.txtTokureiOverBillionRate.MinValue = New Decimal(New Integer() {999, 0, 0, -2147418112})
        Me.txtTokureiOverBillionRate.Name = "txtTokureiOverBillionRate"
        Me.txtTokureiOverBillionRate.ReadOnly = True
        Me.txtTokureiOverBillionRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokureiOverBillionRate.Size = New System.Drawing.Size(44, 19)
        Me.txtTokureiOverBillionRate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtTokureiOverBillionRate.TabIndex = 7
        Me.txtTokureiOverBillionRate.Value = Nothing
        '
        'txtChushoUnderRate
        '
        Me.txtChushoUnderRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChushoUnderRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChushoUnderRate.ClearAction = GrapeCity.Win.Input.ClearAction.UndoText
        Me.txtChushoUnderRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0", "", "", "-", "", "", "")
        Me.txtChushoUnderRate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoUnderRate.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.txtChushoUnderRate.Location = New System.Drawing.Point(484, 30)
        Me.txtChushoUnderRate.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.txtChushoUnderRate.MinValue = New Decimal(New Integer() {999, 0, 0, -2147418112})
        Me.txtChushoUnderRate.Name = "txtChushoUnderRate"
        Me.txtChushoUnderRate.ReadOnly = True
        Me.txtChushoUnderRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChushoUnderRate.Size = New System.Drawing.Size(44, 19)
        Me.txtChushoUnderRate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoUnderRate.TabIndex = 5
        Me.txtChushoUnderRate.Value = Nothing
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine28.Location = New System.Drawing.Point(243, 1)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(1, 217)
        Me.JalnorexLine28.TabIndex = 1016
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine29.Location = New System.Drawing.Point(262, 1)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(1, 217)
        Me.JalnorexLine29.TabIndex = 1017
        Me.JalnorexLine29.TabStop = False
        '
        'txtOtherShotokuGaku
        '
        Me.txtOtherShotokuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherShotokuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherShotokuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.UndoText
        Me.txtOtherShotokuGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherShotokuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherShotokuGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtOtherShotokuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtOtherShotokuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherShotokuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherShotokuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.InitializeComponentPart2()

        Me.InitializeComponentPart3()

        Me.InitializeComponentPart4()

        Me.InitializeComponentPart5()

        Me.InitializeComponentPart6()
    End Sub
End Class
