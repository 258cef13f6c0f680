Partial Public Class frmHtsB10x08
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '''<summary>
    ''' デザイナー サポートに必要なメソッドです。このメソッドの内容を
    ''' コード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlMain = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.pnlNogyo = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.JalnorexLine30 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine22 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblNogyoTokuKojoGakuCalc = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.JalnorexLine67 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine66 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblNogyoJotoGenkaGakuCalc = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine57 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtNogyoTokuKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblNogyoTokuKojoGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNogyoTokuKojoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNogyoTokuKojoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtNogyoKojoGenkaGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblNogyoKojoGenkaGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNogyoKojoGenkaGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNogyoKojoGenkaGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYen6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtNogyoKojoShuekiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblNogyoKojoShuekiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNogyoKojoShuekiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtNogyoJotoGenkaTotalGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblNogyoJotoGenkaTotalGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNogyoJotoGenkaTotalGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNogyoJotoGenkaTotalGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtNogyoJotoKeihiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblNogyoJotoKeihiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNogyoJotoKeihiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYen5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtNogyoJotoGenkaGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblNogyoJotoGenkaGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNogyoJotoGenkaGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine29 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine28 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine27 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine26 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine25 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine24 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine23 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine31 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine32 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblNogyoTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlTokuteiKikin = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.JalnorexLine56 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine55 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine59 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine62 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.dgdTokuteiKikin = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtTokuteiKikin = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx()
        Me.lblTokuteiKikinTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlShaho = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.lblShahoSonkinLimitGaku2_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShahoSonkinGakuCalc2 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.JalnorexLine65 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine64 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblShahoSonkinGakuCalc1 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine52 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblShahoSonkinLimitGakuCalc = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtSonkinKeihiTotalGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblSonkinKeihiTotalGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSonkinKeihiTotalGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSonkinKeihiTotalGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtSonkinKeihi4000OverGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblSonkinKeihi4000OverGaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSonkinKeihi4000OverGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSonkinKeihi4000OverGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.linSonkinKeihi4000OverGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblSonkinKeihi4000OverGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtSonkinKeihi3000OverGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblSonkinKeihi3000OverGaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSonkinKeihi3000OverGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.linSonkinKeihi3000OverGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblSonkinKeihi3000OverGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSonkinKeihi3000OverGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtSonkinKeihi2500OverGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblSonkinKeihi2500OverGaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSonkinKeihi2500OverGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSonkinKeihi2500OverGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.linSonkinKeihi2500OverGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblSonkinKeihi2500OverGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYen4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtSonkinKeihi2500Gaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblSonkinKeihi2500Gaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSonkinKeihi2500Gaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSonkinKeihi2500Gaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.linSonkinKeihi2500Gaku = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblSonkinKeihi2500Gaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtSonkinShunyuTotalGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblSonkinShunyuTotalGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSonkinShunyuTotalGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSonkinShunyuTotalGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtSonkinShunyu4000OverGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblSonkinShunyu4000OverGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSonkinShunyu4000OverGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSonkinShunyu4000OverGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtSonkinShunyu3000OverGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblSonkinShunyu3000OverGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSonkinShunyu3000OverGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSonkinShunyu3000OverGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtSonkinShunyu2500OverGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblSonkinShunyu2500OverGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSonkinShunyu2500OverGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSonkinShunyu2500OverGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYen3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtSonkinShunyu2500Gaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblSonkinShunyu2500Gaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSonkinShunyu2500Gaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine20 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine17 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine16 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblSonkinKeihiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSonkinShunyuGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtShahoSonkinGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblShahoSonkinGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShahoSonkinGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShahoSonkinGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtShahoSonkinShahoKeihiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblShahoSonkinShahoKeihiGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShahoSonkinShahoKeihiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYen2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtShahoSonkinKeihiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblShahoSonkinKeihiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShahoSonkinKeihiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtShahoSonkinLimitGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblShahoSonkinLimitGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShahoSonkinLimitGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShahoSonkinLimitGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtShahoShinryoShahoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblShahoShinryoShahoGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShahoShinryoShahoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYen1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShahoShinryoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtShahoShinryoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblShahoShinryoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine18 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblShahoTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.pnlTokuteiMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.lblKei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokuteiGyosekiRendoKyuyogakuEn7 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokuteiGyosekiRendoKyuyogakuEn6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokuteiGyosekiRendoKyuyogakuEn5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokuteiGyosekiRendoKyuyogakuEn4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokuteiGyosekiRendoKyuyogakuEn3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine44 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine43 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine42 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine40 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblTokuteiGyosekiRendoKetteibi3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokuteiGyosekiRendoKetteibi2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokuteiGyosekiRendoKetteibi1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSonkinsannyugaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokuteiGyosekiRendoKyuyogaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSonkinsannyugaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokuteiGyosekiRendoYakuinSimei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokuteiGyosekiRendoYakuinSimei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine41 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine39 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine38 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine37 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblSonkinsannyugaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine36 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblTokuteiGyosekiRendoKyuyogaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokuteiGyosekiRendoKetteibi4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokuteiGyosekiRendoYakuinSimei3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine33 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine34 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine35 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblTokuteigyosekiTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine80 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.grpKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.pnlMain.SuspendLayout()
        Me.pnlNogyo.SuspendLayout()
        CType(Me.txtNogyoTokuKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKojoGenkaGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKojoShuekiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoJotoGenkaTotalGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoJotoKeihiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoJotoGenkaGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTokuteiKikin.SuspendLayout()
        Me.dgdTokuteiKikin.SuspendLayout()
        CType(Me.shtTokuteiKikin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlShaho.SuspendLayout()
        CType(Me.txtSonkinKeihiTotalGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonkinKeihi4000OverGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonkinKeihi3000OverGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonkinKeihi2500OverGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonkinKeihi2500Gaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonkinShunyuTotalGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonkinShunyu4000OverGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonkinShunyu3000OverGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonkinShunyu2500OverGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonkinShunyu2500Gaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShahoSonkinGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShahoSonkinShahoKeihiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShahoSonkinKeihiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShahoSonkinLimitGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShahoShinryoShahoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShahoShinryoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTokuteiMeisai.SuspendLayout()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKoteiGuide.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 21
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(464, 21)
        Me.lblTitle.TabIndex = 88
        Me.lblTitle.Text = "別表十(八)　社会保険診療報酬に係る損金算入等に関する明細書"
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.AutoScroll = True
        Me.pnlMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlMain.Controls.Add(Me.pnlNogyo)
        Me.pnlMain.Controls.Add(Me.pnlTokuteiKikin)
        Me.pnlMain.Controls.Add(Me.pnlShaho)
        Me.pnlMain.Controls.Add(Me.pnlTokuteiMeisai)
        Me.pnlMain.Location = New System.Drawing.Point(4, 31)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(832, 458)
        Me.pnlMain.TabIndex = 0
        '
        'pnlNogyo
        '
        Me.pnlNogyo.Controls.Add(Me.JalnorexLine30)
        Me.pnlNogyo.Controls.Add(Me.JalnorexLine22)
        Me.pnlNogyo.Controls.Add(Me.lblNogyoTokuKojoGakuCalc)
        Me.pnlNogyo.Controls.Add(Me.JalnorexLine67)
        Me.pnlNogyo.Controls.Add(Me.JalnorexLine66)
        Me.pnlNogyo.Controls.Add(Me.lblNogyoJotoGenkaGakuCalc)
        Me.pnlNogyo.Controls.Add(Me.JalnorexLine3)
        Me.pnlNogyo.Controls.Add(Me.JalnorexLine57)
        Me.pnlNogyo.Controls.Add(Me.txtNogyoTokuKojoGaku)
        Me.pnlNogyo.Controls.Add(Me.lblNogyoTokuKojoGaku3)
        Me.pnlNogyo.Controls.Add(Me.lblNogyoTokuKojoGaku2)
        Me.pnlNogyo.Controls.Add(Me.lblNogyoTokuKojoGaku1)
        Me.pnlNogyo.Controls.Add(Me.txtNogyoKojoGenkaGaku)
        Me.pnlNogyo.Controls.Add(Me.lblNogyoKojoGenkaGaku3)
        Me.pnlNogyo.Controls.Add(Me.lblNogyoKojoGenkaGaku2)
        Me.pnlNogyo.Controls.Add(Me.lblNogyoKojoGenkaGaku1)
        Me.pnlNogyo.Controls.Add(Me.lblYen6)
        Me.pnlNogyo.Controls.Add(Me.txtNogyoKojoShuekiGaku)
        Me.pnlNogyo.Controls.Add(Me.lblNogyoKojoShuekiGaku2)
        Me.pnlNogyo.Controls.Add(Me.lblNogyoKojoShuekiGaku1)
        Me.pnlNogyo.Controls.Add(Me.txtNogyoJotoGenkaTotalGaku)
        Me.pnlNogyo.Controls.Add(Me.lblNogyoJotoGenkaTotalGaku3)
        Me.pnlNogyo.Controls.Add(Me.lblNogyoJotoGenkaTotalGaku2)
        Me.pnlNogyo.Controls.Add(Me.lblNogyoJotoGenkaTotalGaku1)
        Me.pnlNogyo.Controls.Add(Me.txtNogyoJotoKeihiGaku)
        Me.pnlNogyo.Controls.Add(Me.lblNogyoJotoKeihiGaku2)
        Me.pnlNogyo.Controls.Add(Me.lblNogyoJotoKeihiGaku1)
        Me.pnlNogyo.Controls.Add(Me.lblYen5)
        Me.pnlNogyo.Controls.Add(Me.txtNogyoJotoGenkaGaku)
        Me.pnlNogyo.Controls.Add(Me.lblNogyoJotoGenkaGaku2)
        Me.pnlNogyo.Controls.Add(Me.lblNogyoJotoGenkaGaku1)
        Me.pnlNogyo.Controls.Add(Me.JalnorexLine29)
        Me.pnlNogyo.Controls.Add(Me.JalnorexLine28)
        Me.pnlNogyo.Controls.Add(Me.JalnorexLine27)
        Me.pnlNogyo.Controls.Add(Me.JalnorexLine26)
        Me.pnlNogyo.Controls.Add(Me.JalnorexLine25)
        Me.pnlNogyo.Controls.Add(Me.JalnorexLine24)
        Me.pnlNogyo.Controls.Add(Me.JalnorexLine23)
        Me.pnlNogyo.Controls.Add(Me.JalnorexLine31)
        Me.pnlNogyo.Controls.Add(Me.JalnorexLine32)
        Me.pnlNogyo.Controls.Add(Me.lblNogyoTitle)
        Me.pnlNogyo.Location = New System.Drawing.Point(0, 522)
        Me.pnlNogyo.Name = "pnlNogyo"
        Me.pnlNogyo.Size = New System.Drawing.Size(815, 188)
        Me.pnlNogyo.TabIndex = 6
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Border
        Me.JalnorexLine30.LineWidth = 2
        Me.JalnorexLine30.Location = New System.Drawing.Point(2, 186)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(811, 2)
        Me.JalnorexLine30.TabIndex = 1939
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Border
        Me.JalnorexLine22.LineWidth = 2
        Me.JalnorexLine22.Location = New System.Drawing.Point(0, 46)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(815, 2)
        Me.JalnorexLine22.TabIndex = 1923
        Me.JalnorexLine22.TabStop = False
        '
        'lblNogyoTokuKojoGakuCalc
        '
        Me.lblNogyoTokuKojoGakuCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoTokuKojoGakuCalc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNogyoTokuKojoGakuCalc.IsVertical = True
        Me.lblNogyoTokuKojoGakuCalc.Location = New System.Drawing.Point(408, 47)
        Me.lblNogyoTokuKojoGakuCalc.Name = "lblNogyoTokuKojoGakuCalc"
        Me.lblNogyoTokuKojoGakuCalc.Size = New System.Drawing.Size(23, 140)
        Me.lblNogyoTokuKojoGakuCalc.TabIndex = 2051
        Me.lblNogyoTokuKojoGakuCalc.TabStop = False
        Me.lblNogyoTokuKojoGakuCalc.Text = "特別控除額の計算"
        Me.lblNogyoTokuKojoGakuCalc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Border
        Me.JalnorexLine67.Location = New System.Drawing.Point(432, 140)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(382, 1)
        Me.JalnorexLine67.TabIndex = 2050
        Me.JalnorexLine67.TabStop = False
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Border
        Me.JalnorexLine66.Location = New System.Drawing.Point(432, 93)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(382, 1)
        Me.JalnorexLine66.TabIndex = 2049
        Me.JalnorexLine66.TabStop = False
        '
        'lblNogyoJotoGenkaGakuCalc
        '
        Me.lblNogyoJotoGenkaGakuCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoJotoGenkaGakuCalc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNogyoJotoGenkaGakuCalc.IsVertical = True
        Me.lblNogyoJotoGenkaGakuCalc.Location = New System.Drawing.Point(0, 47)
        Me.lblNogyoJotoGenkaGakuCalc.Name = "lblNogyoJotoGenkaGakuCalc"
        Me.lblNogyoJotoGenkaGakuCalc.Size = New System.Drawing.Size(23, 140)
        Me.lblNogyoJotoGenkaGakuCalc.TabIndex = 2048
        Me.lblNogyoJotoGenkaGakuCalc.TabStop = False
        Me.lblNogyoJotoGenkaGakuCalc.Text = "譲渡原価の額の計算"
        Me.lblNogyoJotoGenkaGakuCalc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Middle_Vertically
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(0, 46)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(2, 142)
        Me.JalnorexLine3.TabIndex = 2047
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine57.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Middle_Vertically
        Me.JalnorexLine57.LineWidth = 2
        Me.JalnorexLine57.Location = New System.Drawing.Point(813, 46)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(2, 142)
        Me.JalnorexLine57.TabIndex = 2046
        Me.JalnorexLine57.TabStop = False
        '
        'txtNogyoTokuKojoGaku
        '
        Me.txtNogyoTokuKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoTokuKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoTokuKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtNogyoTokuKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNogyoTokuKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoTokuKojoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtNogyoTokuKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoTokuKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoTokuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoTokuKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoTokuKojoGaku.Location = New System.Drawing.Point(674, 153)
        Me.txtNogyoTokuKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNogyoTokuKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNogyoTokuKojoGaku.Name = "txtNogyoTokuKojoGaku"
        Me.txtNogyoTokuKojoGaku.ReadOnly = True
        Me.txtNogyoTokuKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoTokuKojoGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtNogyoTokuKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoTokuKojoGaku.TabIndex = 0
        Me.txtNogyoTokuKojoGaku.TabStop = False
        Me.txtNogyoTokuKojoGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoTokuKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoTokuKojoGaku.Value = Nothing
        '
        'lblNogyoTokuKojoGaku3
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblNogyoTokuKojoGaku3.Appearance = Appearance1
        Me.lblNogyoTokuKojoGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoTokuKojoGaku3.Location = New System.Drawing.Point(647, 141)
        Me.lblNogyoTokuKojoGaku3.Name = "lblNogyoTokuKojoGaku3"
        Me.lblNogyoTokuKojoGaku3.Size = New System.Drawing.Size(22, 46)
        Me.lblNogyoTokuKojoGaku3.TabIndex = 2011
        Me.lblNogyoTokuKojoGaku3.Text = "22"
        '
        'lblNogyoTokuKojoGaku2
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Top"
        Me.lblNogyoTokuKojoGaku2.Appearance = Appearance2
        Me.lblNogyoTokuKojoGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoTokuKojoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoTokuKojoGaku2.JustifyPaddingLeft = 5
        Me.lblNogyoTokuKojoGaku2.JustifyPaddingRight = 5
        Me.lblNogyoTokuKojoGaku2.Location = New System.Drawing.Point(432, 164)
        Me.lblNogyoTokuKojoGaku2.Name = "lblNogyoTokuKojoGaku2"
        Me.lblNogyoTokuKojoGaku2.Size = New System.Drawing.Size(214, 23)
        Me.lblNogyoTokuKojoGaku2.TabIndex = 2010
        Me.lblNogyoTokuKojoGaku2.Text = "(20)－(21)"
        '
        'lblNogyoTokuKojoGaku1
        '
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Bottom"
        Me.lblNogyoTokuKojoGaku1.Appearance = Appearance31
        Me.lblNogyoTokuKojoGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoTokuKojoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoTokuKojoGaku1.JustifyFull = True
        Me.lblNogyoTokuKojoGaku1.JustifyPaddingLeft = 5
        Me.lblNogyoTokuKojoGaku1.JustifyPaddingRight = 5
        Me.lblNogyoTokuKojoGaku1.Location = New System.Drawing.Point(432, 141)
        Me.lblNogyoTokuKojoGaku1.Name = "lblNogyoTokuKojoGaku1"
        Me.lblNogyoTokuKojoGaku1.Size = New System.Drawing.Size(214, 23)
        Me.lblNogyoTokuKojoGaku1.TabIndex = 2009
        Me.lblNogyoTokuKojoGaku1.Text = "特別控除額"
        '
        'txtNogyoKojoGenkaGaku
        '
        Me.txtNogyoKojoGenkaGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKojoGenkaGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKojoGenkaGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtNogyoKojoGenkaGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNogyoKojoGenkaGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKojoGenkaGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtNogyoKojoGenkaGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKojoGenkaGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKojoGenkaGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKojoGenkaGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKojoGenkaGaku.Location = New System.Drawing.Point(674, 106)
        Me.txtNogyoKojoGenkaGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNogyoKojoGenkaGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNogyoKojoGenkaGaku.Name = "txtNogyoKojoGenkaGaku"
        Me.txtNogyoKojoGenkaGaku.ReadOnly = True
        Me.txtNogyoKojoGenkaGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKojoGenkaGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtNogyoKojoGenkaGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKojoGenkaGaku.TabIndex = 0
        Me.txtNogyoKojoGenkaGaku.TabStop = False
        Me.txtNogyoKojoGenkaGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKojoGenkaGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKojoGenkaGaku.Value = Nothing
        '
        'lblNogyoKojoGenkaGaku3
        '
        Appearance32.TextHAlignAsString = "Center"
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblNogyoKojoGenkaGaku3.Appearance = Appearance32
        Me.lblNogyoKojoGenkaGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKojoGenkaGaku3.Location = New System.Drawing.Point(647, 94)
        Me.lblNogyoKojoGenkaGaku3.Name = "lblNogyoKojoGenkaGaku3"
        Me.lblNogyoKojoGenkaGaku3.Size = New System.Drawing.Size(22, 46)
        Me.lblNogyoKojoGenkaGaku3.TabIndex = 2007
        Me.lblNogyoKojoGenkaGaku3.Text = "21"
        '
        'lblNogyoKojoGenkaGaku2
        '
        Appearance33.TextHAlignAsString = "Center"
        Appearance33.TextVAlignAsString = "Top"
        Me.lblNogyoKojoGenkaGaku2.Appearance = Appearance33
        Me.lblNogyoKojoGenkaGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKojoGenkaGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKojoGenkaGaku2.JustifyPaddingLeft = 5
        Me.lblNogyoKojoGenkaGaku2.JustifyPaddingRight = 5
        Me.lblNogyoKojoGenkaGaku2.Location = New System.Drawing.Point(432, 117)
        Me.lblNogyoKojoGenkaGaku2.Name = "lblNogyoKojoGenkaGaku2"
        Me.lblNogyoKojoGenkaGaku2.Size = New System.Drawing.Size(214, 23)
        Me.lblNogyoKojoGenkaGaku2.TabIndex = 2006
        Me.lblNogyoKojoGenkaGaku2.Text = "(19)"
        '
        'lblNogyoKojoGenkaGaku1
        '
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Bottom"
        Me.lblNogyoKojoGenkaGaku1.Appearance = Appearance34
        Me.lblNogyoKojoGenkaGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKojoGenkaGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKojoGenkaGaku1.JustifyFull = True
        Me.lblNogyoKojoGenkaGaku1.JustifyPaddingLeft = 5
        Me.lblNogyoKojoGenkaGaku1.JustifyPaddingRight = 5
        Me.lblNogyoKojoGenkaGaku1.Location = New System.Drawing.Point(432, 94)
        Me.lblNogyoKojoGenkaGaku1.Name = "lblNogyoKojoGenkaGaku1"
        Me.lblNogyoKojoGenkaGaku1.Size = New System.Drawing.Size(214, 23)
        Me.lblNogyoKojoGenkaGaku1.TabIndex = 2005
        Me.lblNogyoKojoGenkaGaku1.Text = "譲渡原価の額"
        '
        'lblYen6
        '
        Appearance35.TextHAlignAsString = "Center"
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblYen6.Appearance = Appearance35
        Me.lblYen6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen6.Location = New System.Drawing.Point(797, 48)
        Me.lblYen6.Name = "lblYen6"
        Me.lblYen6.Size = New System.Drawing.Size(18, 15)
        Me.lblYen6.TabIndex = 2004
        Me.lblYen6.Text = "円"
        '
        'txtNogyoKojoShuekiGaku
        '
        Me.txtNogyoKojoShuekiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKojoShuekiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtNogyoKojoShuekiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKojoShuekiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKojoShuekiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKojoShuekiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKojoShuekiGaku.Location = New System.Drawing.Point(674, 63)
        Me.txtNogyoKojoShuekiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNogyoKojoShuekiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNogyoKojoShuekiGaku.Name = "txtNogyoKojoShuekiGaku"
        Me.txtNogyoKojoShuekiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKojoShuekiGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtNogyoKojoShuekiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKojoShuekiGaku.TabIndex = 9
        Me.txtNogyoKojoShuekiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKojoShuekiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKojoShuekiGaku.Value = Nothing
        '
        'lblNogyoKojoShuekiGaku2
        '
        Appearance36.TextHAlignAsString = "Center"
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblNogyoKojoShuekiGaku2.Appearance = Appearance36
        Me.lblNogyoKojoShuekiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKojoShuekiGaku2.Location = New System.Drawing.Point(647, 47)
        Me.lblNogyoKojoShuekiGaku2.Name = "lblNogyoKojoShuekiGaku2"
        Me.lblNogyoKojoShuekiGaku2.Size = New System.Drawing.Size(22, 46)
        Me.lblNogyoKojoShuekiGaku2.TabIndex = 2002
        Me.lblNogyoKojoShuekiGaku2.Text = "20"
        '
        'lblNogyoKojoShuekiGaku1
        '
        Appearance37.TextHAlignAsString = "Center"
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblNogyoKojoShuekiGaku1.Appearance = Appearance37
        Me.lblNogyoKojoShuekiGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKojoShuekiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKojoShuekiGaku1.JustifyFull = True
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

End Class
