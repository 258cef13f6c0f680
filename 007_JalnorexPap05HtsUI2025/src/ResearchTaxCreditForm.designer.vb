Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsB06x09
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.pnlMain = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine29 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lnBottom = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.pnlLeft = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.lblYen3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine18 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtZogenShikenKenkyuhiRateOver3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtZeigakuKojoRate = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtZogenShikenKenkyuhiRateOver2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.linJalnorexLine42 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.linJalnorexLine44 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine16 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblZeigakuKojoWariai2x1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine28 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine25 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblZeigakuKojoRate6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.linJalnorexLine17 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine27 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine23 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblZeigakuKojoSetsuRitsuJigyouNendo2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtZeigakuKojoRateOver10Per = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblYen2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine47 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine46 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblZeigakuKojoRate5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtZogenShikenKenkyuhiRate = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblZeigakuKojoRate4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhiRateOver3x8 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZeigakuKojoRate3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZeigakuKojoRate2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtHikakuShikenKenkyuhi = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblZogenShikenKenkyuhiRateOver3x2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZeigakuKojoRate1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.linJalnorexLine23 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.linJalnorexLine43 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblZogenShikenKenkyuhiRateOver3x3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZeigakuKojoRateOver10Per2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhiRateOver3x4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhiRateOver3x7 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhiRateOver3x5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhiRate1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhi1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhiRateOver3x6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhiRateOver3x1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhi2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHikakuShikenKenkyuhi1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZeigakuKojoRateOver10Per5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.linJalnorexLine38 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblHikakuShikenKenkyuhi2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZeigakuKojoRateOver10Per3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhiRateNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhiRateOver2x5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.linJalnorexLine36 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblZogenShikenKenkyuhiRateOver2x8 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHikakuShikenKenkyuhiNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhiRateOver2x6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhiRateOver2x7 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZeigakuKojoRateOver10Per4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhiRateOver2x1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhiNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZeigakuKojoRateOver10Per1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtZogenShikenKenkyuhi = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblZeigakuKojoSetsuRitsuJigyouNendo3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine48 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtZeigakuKojoGendogaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblZeigakuKojoGendogaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZeigakuKojoSetsuRitsuJigyouNendoNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZeigakuKojoGendogaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKojoTaishoShikenKenkyuhiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZeigakuKojoSetsuRitsuJigyouNendo1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKojoTaishoShikenKenkyuhiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKojoTaishoTokubetsuShikenKenkyuhiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtTokubetsuKenkyuhiIgai = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblKojoTaishoShikenKenkyuhiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokubetsuKenkyuhiIgai = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblShikenKenkyuhi = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblYen1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKojoTaishoTokubetsuShikenKenkyuhiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokubetsuKenkyuhiIgaiNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine49 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine50 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtShikenKenkyuhi = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblShikenKenkyuhiNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKojoTaishoShikenKenkyuhiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHeikinUriageKingaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtHeikinUriageKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblShikenKenkyuhiRate1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHeikinUriageKingakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHeikinUriageKingaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShikenKenkyuhiRate3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZeigakuKojoGendogakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblShikenKenkyuhiRate2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtShikenKenkyuhiRate = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblShikenKenkyuhiRateNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZeigakuKojoWariai = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhiRateOver2x2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZeigakuKojoRateOver10PerNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZeigakuKojoRateOver10Per6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZeigakuKojoRateNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhiRateOver3No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhiRateOver2No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhiRateOver2x3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhiRateOver2x4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZeigakuKojoWariai2x2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhiRate3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZeigakuKojoWariai2x3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKojoTaishoShikenKenkyuhi = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhiWariai = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhiRate2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.pnlRight = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.txtKenkyuhiTokiZeigakuKijungaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtZogenShikenKenkyuhiRateOver5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtZogenShikenKenkyuhiRateOver4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine26 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine22 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine31 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblTokureiKasanRateJigyoNendo1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.linJalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.linJalnorexLine18 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.linJalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblZogenShikenKenkyuhiRateOver5x7 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhiRateOver4x6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhiRateOver5x8 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhiRateOver4x7 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhiRateOver5x3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokureiKasanRate6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhiRateOver4x2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhiRateOver5x6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokureiKasanRate7 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhiRateOver4x5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhiRateOver5x4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokureiKasanRate2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhiRateOver4x3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokureiKasanRate5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhiRateOver4x4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokureiKasanRate3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokureiKasanRate4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokiHojinzeigakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine32 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKenkyuhiTokiZeigakuKijungaku2x4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKenkyuhiTokiZeigakuKijungaku2x3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKenkyuhiTokiZeigakuKijungaku2x2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhiRateOver5x2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine30 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine24 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine20 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblTokiZeigakuKijungaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtSogakuTokiKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblSogakuTokiKojoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKenkyuhiTokiZeigakuKijungaku2x1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSogakuTokiKojoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhiRateOver5x1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSogakuTokiKojoGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhiRateOver4x1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtTokureiKasanRate = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblTokureiKasanRate1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtSogakuChokaKoseigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSogakuKojoKanogaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblSogakuChokaKoseigaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSogakuChokaKoseigaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtTokiHojinzeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.lblTokiHojinzeigaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokiHojinzeigaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblYen5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblYen4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSogakuChokaKoseigakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine34 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblSogakuKojoKanogakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKenkyuhiTokiZeigakuKijungaku2No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhiRateOver5No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhiRateOver4No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokureiKasanRateNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSogakuKojoKanogaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSogakuKojoKanogaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSogakuKojoKanogaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZogenShikenKenkyuhiRateOver5x5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.pnlTokuteiZeigakuKojoKitei = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.lblChuiBun = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtTokuteiZeigakuKojoKiteiTekiyoKahi = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.lblTokuteiZeigakuKojoKiteiTekiyoKahi1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.grpKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.chkSetsuritsuJigyonendoKbn = New Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
        Me.chkVentureCompanyKbn = New Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
        Me.pnlMain.SuspendLayout()
        Me.pnlLeft.SuspendLayout()
        CType(Me.txtZogenShikenKenkyuhiRateOver3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeigakuKojoRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZogenShikenKenkyuhiRateOver2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeigakuKojoRateOver10Per, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZogenShikenKenkyuhiRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHikakuShikenKenkyuhi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZogenShikenKenkyuhi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeigakuKojoGendogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoTaishoShikenKenkyuhiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoTaishoTokubetsuShikenKenkyuhiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokubetsuKenkyuhiIgai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShikenKenkyuhi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeikinUriageKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShikenKenkyuhiRate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRight.SuspendLayout()
        CType(Me.txtKenkyuhiTokiZeigakuKijungaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZogenShikenKenkyuhiRateOver5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZogenShikenKenkyuhiRateOver4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSogakuTokiKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokureiKasanRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSogakuChokaKoseigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSogakuKojoKanogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiHojinzeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTokuteiZeigakuKojoKitei.SuspendLayout()
        CType(Me.txtTokuteiZeigakuKojoKiteiTekiyoKahi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKoteiGuide.SuspendLayout()
        CType(Me.chkSetsuritsuJigyonendoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkVentureCompanyKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.Location = New System.Drawing.Point(742, 544)
        Me.btnAffirmation.TabIndex = 2
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(644, 17)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "別表六(九)　一般試験研究費の額に係る法人税額の特別控除に関する明細書"
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.AutoScroll = True
        Me.pnlMain.Controls.Add(Me.JalnorexLine8)
        Me.pnlMain.Controls.Add(Me.JalnorexLine12)
        Me.pnlMain.Controls.Add(Me.JalnorexLine29)
        Me.pnlMain.Controls.Add(Me.lnBottom)
        Me.pnlMain.Controls.Add(Me.JalnorexLine9)
        Me.pnlMain.Controls.Add(Me.pnlLeft)
        Me.pnlMain.Controls.Add(Me.pnlRight)
        Me.pnlMain.Controls.Add(Me.pnlTokuteiZeigakuKojoKitei)
        Me.pnlMain.Location = New System.Drawing.Point(4, 72)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(854, 442)
        Me.pnlMain.TabIndex = 0
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine8.Location = New System.Drawing.Point(693, 0)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 1232)
        Me.JalnorexLine8.TabIndex = 2135
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine12.LineWidth = 2
        Me.JalnorexLine12.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(2, 1232)
        Me.JalnorexLine12.TabIndex = 0
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine29.LineWidth = 2
        Me.JalnorexLine29.Location = New System.Drawing.Point(834, 0)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(2, 1232)
        Me.JalnorexLine29.TabIndex = 0
        Me.JalnorexLine29.TabStop = False
        '
        'lnBottom
        '
        Me.lnBottom.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.lnBottom.LineWidth = 2
        Me.lnBottom.Location = New System.Drawing.Point(0, 1231)
        Me.lnBottom.Name = "lnBottom"
        Me.lnBottom.Size = New System.Drawing.Size(836, 2)
        Me.lnBottom.TabIndex = 2134
        Me.lnBottom.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine9.LineWidth = 2
        Me.JalnorexLine9.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(835, 2)
        Me.JalnorexLine9.TabIndex = 0
        Me.JalnorexLine9.TabStop = False
        '
        'pnlLeft
        '
        Me.pnlLeft.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlLeft.Controls.Add(Me.lblYen3)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine18)
        Me.pnlLeft.Controls.Add(Me.txtZogenShikenKenkyuhiRateOver3)
        Me.pnlLeft.Controls.Add(Me.txtZeigakuKojoRate)
        Me.pnlLeft.Controls.Add(Me.txtZogenShikenKenkyuhiRateOver2)
        Me.pnlLeft.Controls.Add(Me.linJalnorexLine42)
        Me.pnlLeft.Controls.Add(Me.linJalnorexLine44)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine14)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine16)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoWariai2x1)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine28)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine25)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoRate6)
        Me.pnlLeft.Controls.Add(Me.linJalnorexLine17)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine27)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine23)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoSetsuRitsuJigyouNendo2)
        Me.pnlLeft.Controls.Add(Me.txtZeigakuKojoRateOver10Per)
        Me.pnlLeft.Controls.Add(Me.lblYen2)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine1)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine47)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine5)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine46)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoRate5)
        Me.pnlLeft.Controls.Add(Me.txtZogenShikenKenkyuhiRate)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoRate4)
        Me.pnlLeft.Controls.Add(Me.lblZogenShikenKenkyuhiRateOver3x8)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoRate3)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoRate2)
        Me.pnlLeft.Controls.Add(Me.txtHikakuShikenKenkyuhi)
        Me.pnlLeft.Controls.Add(Me.lblZogenShikenKenkyuhiRateOver3x2)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoRate1)
        Me.pnlLeft.Controls.Add(Me.linJalnorexLine23)
        Me.pnlLeft.Controls.Add(Me.linJalnorexLine43)
        Me.pnlLeft.Controls.Add(Me.lblZogenShikenKenkyuhiRateOver3x3)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoRateOver10Per2)
        Me.pnlLeft.Controls.Add(Me.lblZogenShikenKenkyuhiRateOver3x4)
        Me.pnlLeft.Controls.Add(Me.lblZogenShikenKenkyuhiRateOver3x7)
        Me.pnlLeft.Controls.Add(Me.lblZogenShikenKenkyuhiRateOver3x5)
        Me.pnlLeft.Controls.Add(Me.lblZogenShikenKenkyuhiRate1)
        Me.pnlLeft.Controls.Add(Me.lblZogenShikenKenkyuhi1)
        Me.pnlLeft.Controls.Add(Me.lblZogenShikenKenkyuhiRateOver3x6)
        Me.pnlLeft.Controls.Add(Me.lblZogenShikenKenkyuhiRateOver3x1)
        Me.pnlLeft.Controls.Add(Me.lblZogenShikenKenkyuhi2)
        Me.pnlLeft.Controls.Add(Me.lblHikakuShikenKenkyuhi1)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoRateOver10Per5)
        Me.pnlLeft.Controls.Add(Me.linJalnorexLine38)
        Me.pnlLeft.Controls.Add(Me.lblHikakuShikenKenkyuhi2)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoRateOver10Per3)
        Me.pnlLeft.Controls.Add(Me.lblZogenShikenKenkyuhiRateNo)
        Me.pnlLeft.Controls.Add(Me.lblZogenShikenKenkyuhiRateOver2x5)
        Me.pnlLeft.Controls.Add(Me.linJalnorexLine36)
        Me.pnlLeft.Controls.Add(Me.lblZogenShikenKenkyuhiRateOver2x8)
        Me.pnlLeft.Controls.Add(Me.lblHikakuShikenKenkyuhiNo)
        Me.pnlLeft.Controls.Add(Me.lblZogenShikenKenkyuhiRateOver2x6)
        Me.pnlLeft.Controls.Add(Me.lblZogenShikenKenkyuhiRateOver2x7)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoRateOver10Per4)
        Me.pnlLeft.Controls.Add(Me.lblZogenShikenKenkyuhiRateOver2x1)
        Me.pnlLeft.Controls.Add(Me.lblZogenShikenKenkyuhiNo)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoRateOver10Per1)
        Me.pnlLeft.Controls.Add(Me.txtZogenShikenKenkyuhi)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoSetsuRitsuJigyouNendo3)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine48)
        Me.pnlLeft.Controls.Add(Me.txtZeigakuKojoGendogaku)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoGendogaku2)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoSetsuRitsuJigyouNendoNo)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoGendogaku1)
        Me.pnlLeft.Controls.Add(Me.lblKojoTaishoShikenKenkyuhiGaku2)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoSetsuRitsuJigyouNendo1)
        Me.pnlLeft.Controls.Add(Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku3)
        Me.pnlLeft.Controls.Add(Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku2)
        Me.pnlLeft.Controls.Add(Me.txtKojoTaishoShikenKenkyuhiGaku)
        Me.pnlLeft.Controls.Add(Me.txtKojoTaishoTokubetsuShikenKenkyuhiGaku)
        Me.pnlLeft.Controls.Add(Me.txtTokubetsuKenkyuhiIgai)
        Me.pnlLeft.Controls.Add(Me.lblKojoTaishoShikenKenkyuhiGaku1)
        Me.pnlLeft.Controls.Add(Me.lblKojoTaishoTokubetsuShikenKenkyuhiGaku1)
        Me.pnlLeft.Controls.Add(Me.lblTokubetsuKenkyuhiIgai)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine3)
        Me.pnlLeft.Controls.Add(Me.lblShikenKenkyuhi)
        Me.pnlLeft.Controls.Add(Me.lblYen1)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine4)
        Me.pnlLeft.Controls.Add(Me.lblKojoTaishoTokubetsuShikenKenkyuhiGakuNo)
        Me.pnlLeft.Controls.Add(Me.lblTokubetsuKenkyuhiIgaiNo)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine49)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine50)
        Me.pnlLeft.Controls.Add(Me.txtShikenKenkyuhi)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine6)
        Me.pnlLeft.Controls.Add(Me.lblShikenKenkyuhiNo)
        Me.pnlLeft.Controls.Add(Me.lblKojoTaishoShikenKenkyuhiGakuNo)
        Me.pnlLeft.Controls.Add(Me.lblHeikinUriageKingaku1)
        Me.pnlLeft.Controls.Add(Me.txtHeikinUriageKingaku)
        Me.pnlLeft.Controls.Add(Me.lblShikenKenkyuhiRate1)
        Me.pnlLeft.Controls.Add(Me.lblHeikinUriageKingakuNo)
        Me.pnlLeft.Controls.Add(Me.lblHeikinUriageKingaku2)
        Me.pnlLeft.Controls.Add(Me.lblShikenKenkyuhiRate3)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoGendogakuNo)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine11)
        Me.pnlLeft.Controls.Add(Me.lblShikenKenkyuhiRate2)
        Me.pnlLeft.Controls.Add(Me.txtShikenKenkyuhiRate)
        Me.pnlLeft.Controls.Add(Me.lblShikenKenkyuhiRateNo)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoWariai)
        Me.pnlLeft.Controls.Add(Me.lblZogenShikenKenkyuhiRateOver2x2)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoRateOver10PerNo)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoRateOver10Per6)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoRateNo)
        Me.pnlLeft.Controls.Add(Me.lblZogenShikenKenkyuhiRateOver3No)
        Me.pnlLeft.Controls.Add(Me.lblZogenShikenKenkyuhiRateOver2No)
        Me.pnlLeft.Controls.Add(Me.lblZogenShikenKenkyuhiRateOver2x3)
        Me.pnlLeft.Controls.Add(Me.lblZogenShikenKenkyuhiRateOver2x4)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoWariai2x2)
        Me.pnlLeft.Controls.Add(Me.lblZogenShikenKenkyuhiRate3)
        Me.pnlLeft.Controls.Add(Me.lblZeigakuKojoWariai2x3)
        Me.pnlLeft.Controls.Add(Me.lblKojoTaishoShikenKenkyuhi)
        Me.pnlLeft.Controls.Add(Me.lblZogenShikenKenkyuhiWariai)
        Me.pnlLeft.Controls.Add(Me.lblZogenShikenKenkyuhiRate2)
        Me.pnlLeft.Location = New System.Drawing.Point(0, 67)
        Me.pnlLeft.Name = "pnlLeft"
        Me.pnlLeft.Size = New System.Drawing.Size(418, 1166)
        Me.pnlLeft.TabIndex = 1
        '
        'lblYen3
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblYen3.Appearance = Appearance1
        Me.lblYen3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen3.Location = New System.Drawing.Point(400, 1096)
        Me.lblYen3.Name = "lblYen3"
        Me.lblYen3.Size = New System.Drawing.Size(12, 12)
        Me.lblYen3.TabIndex = 2335
        Me.lblYen3.Text = "円"
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine18.Location = New System.Drawing.Point(0, 1092)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(419, 1)
        Me.JalnorexLine18.TabIndex = 2334
        Me.JalnorexLine18.TabStop = False
        '
        'txtZogenShikenKenkyuhiRateOver3
        '
        Me.txtZogenShikenKenkyuhiRateOver3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZogenShikenKenkyuhiRateOver3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZogenShikenKenkyuhiRateOver3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtZogenShikenKenkyuhiRateOver3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZogenShikenKenkyuhiRateOver3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZogenShikenKenkyuhiRateOver3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZogenShikenKenkyuhiRateOver3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.000", "", "", "-", "", "", "")
        Me.txtZogenShikenKenkyuhiRateOver3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZogenShikenKenkyuhiRateOver3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZogenShikenKenkyuhiRateOver3.Format = New GrapeCity.Win.Input.NumberFormat("0.000", "", "", "-", "", "", "")
        Me.txtZogenShikenKenkyuhiRateOver3.Location = New System.Drawing.Point(317, 825)
        Me.txtZogenShikenKenkyuhiRateOver3.MaxValue = New Decimal(New Integer() {9999, 0, 0, 196608})
        Me.txtZogenShikenKenkyuhiRateOver3.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147287040})
        Me.txtZogenShikenKenkyuhiRateOver3.Name = "txtZogenShikenKenkyuhiRateOver3"
        Me.txtZogenShikenKenkyuhiRateOver3.ReadOnly = True
        Me.txtZogenShikenKenkyuhiRateOver3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZogenShikenKenkyuhiRateOver3.Size = New System.Drawing.Size(60, 20)
        Me.txtZogenShikenKenkyuhiRateOver3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZogenShikenKenkyuhiRateOver3.TabIndex = 2333
        Me.txtZogenShikenKenkyuhiRateOver3.TabStop = False
        Me.txtZogenShikenKenkyuhiRateOver3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtZogenShikenKenkyuhiRateOver3.Value = Nothing
        '
        'txtZeigakuKojoRate
        '
        Me.txtZeigakuKojoRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeigakuKojoRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigakuKojoRate.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtZeigakuKojoRate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZeigakuKojoRate.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeigakuKojoRate.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZeigakuKojoRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.000", "", "", "-", "", "", "")
        Me.txtZeigakuKojoRate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigakuKojoRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigakuKojoRate.Format = New GrapeCity.Win.Input.NumberFormat("0.000", "", "", "-", "", "", "")
        Me.txtZeigakuKojoRate.Location = New System.Drawing.Point(317, 1030)
        Me.txtZeigakuKojoRate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 196608})
        Me.txtZeigakuKojoRate.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147287040})
        Me.txtZeigakuKojoRate.Name = "txtZeigakuKojoRate"
        Me.txtZeigakuKojoRate.ReadOnly = True
        Me.txtZeigakuKojoRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeigakuKojoRate.Size = New System.Drawing.Size(60, 20)
        Me.txtZeigakuKojoRate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigakuKojoRate.TabIndex = 2332
        Me.txtZeigakuKojoRate.TabStop = False
        Me.txtZeigakuKojoRate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtZeigakuKojoRate.Value = Nothing
        '
        'txtZogenShikenKenkyuhiRateOver2
        '
        Me.txtZogenShikenKenkyuhiRateOver2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZogenShikenKenkyuhiRateOver2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZogenShikenKenkyuhiRateOver2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtZogenShikenKenkyuhiRateOver2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZogenShikenKenkyuhiRateOver2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZogenShikenKenkyuhiRateOver2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZogenShikenKenkyuhiRateOver2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.000", "", "", "-", "", "", "")
        Me.txtZogenShikenKenkyuhiRateOver2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZogenShikenKenkyuhiRateOver2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZogenShikenKenkyuhiRateOver2.Format = New GrapeCity.Win.Input.NumberFormat("0.000", "", "", "-", "", "", "")
        Me.txtZogenShikenKenkyuhiRateOver2.Location = New System.Drawing.Point(317, 725)
        Me.txtZogenShikenKenkyuhiRateOver2.MaxValue = New Decimal(New Integer() {9999, 0, 0, 196608})
        Me.txtZogenShikenKenkyuhiRateOver2.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147287040})
        Me.txtZogenShikenKenkyuhiRateOver2.Name = "txtZogenShikenKenkyuhiRateOver2"
        Me.txtZogenShikenKenkyuhiRateOver2.ReadOnly = True
        Me.txtZogenShikenKenkyuhiRateOver2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZogenShikenKenkyuhiRateOver2.Size = New System.Drawing.Size(60, 20)
        Me.txtZogenShikenKenkyuhiRateOver2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZogenShikenKenkyuhiRateOver2.TabIndex = 2331
        Me.txtZogenShikenKenkyuhiRateOver2.TabStop = False
        Me.txtZogenShikenKenkyuhiRateOver2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtZogenShikenKenkyuhiRateOver2.Value = Nothing
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
        Call Me.InitializeComponentPart6()
        Call Me.InitializeComponentPart7()
    End Sub
End Class
