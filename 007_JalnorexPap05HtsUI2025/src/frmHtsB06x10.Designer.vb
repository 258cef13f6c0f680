<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmHtsB06x10
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    Private m_SF12KeyDown As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form は Dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pnlMain As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine9 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents grpKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine3 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblShikenKenkyuhi As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblYen1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine4 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents pnlLeft As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents lblTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKojoTaishoShikenKenkyuhi As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZogenShikenKenkyuhiNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblChushoKigyoKojoGendoGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeigakuKojoRateNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZogenShikenKenkyuhiRateNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHikakuShikenKenkyuhiNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKojoTaishoShikenKenkyuhiGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKojoTaishoTokubetsuShikenKenkyuhiGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokubetsuKenkyuhiIgaiNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShikenKenkyuhiNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblYen2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine32 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine46 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine47 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine48 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine49 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine50 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblKojoTaishoShikenKenkyuhiGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKojoTaishoTokubetsuShikenKenkyuhiGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokubetsuKenkyuhiIgai As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKojoTaishoTokubetsuShikenKenkyuhiGaku3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKojoTaishoTokubetsuShikenKenkyuhiGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZogenShikenKenkyuhiWariai As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKojoTaishoShikenKenkyuhiGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeigakuKojoWariai As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents pnlRight As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine15 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblSpecialShikenKenkyuhiZeigakuKojo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine7 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine29 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine26 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine27 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblSogakuTokiKojoGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine14 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine34 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblSogakuChokaKoseigakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSogakuKojoKanogakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokureiKasanRateNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeigakuKojoRateOver5PerNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKenkyuhiTokiZeigakuKijungakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiHojinzeigakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHeikinUriageKingakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShikenKenkyuhiRateNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeigakuKojoRate1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents linJalnorexLine5 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblZogenShikenKenkyuhiRate2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZogenShikenKenkyuhiRate1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZogenShikenKenkyuhi1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZogenShikenKenkyuhi2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHikakuShikenKenkyuhi1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHikakuShikenKenkyuhi2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZogenShikenKenkyuhiRate3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeigakuKojoRate10 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeigakuKojoRate9 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblChushoKigyoKojoGendoGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents linJalnorexLine21 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblShikenKenkyuhiRate2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShikenKenkyuhiRate1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShikenKenkyuhiRate3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHeikinUriageKingaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHeikinUriageKingaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeigakuKijunWariai As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtTokiHojinzeigaku As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblTokiHojinzeigaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiHojinzeigaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokureiKasanRate As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeigakuKojoRateOver5Per1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine10 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblSogakuTokiKojoGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSogakuTokiKojoGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSogakuChokaKoseigaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSogakuChokaKoseigaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine31 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblSogakuKojoKanogaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSogakuKojoKanogaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKenkyuhiTokiZeigakuKijungaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeigakuKojoRateOver5Per As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtZogenShikenKenkyuhi As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHikakuShikenKenkyuhi As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZogenShikenKenkyuhiRate As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtChushoKigyoKojoGendoGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZeigakuKojoRate As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSogakuTokiKojoGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSogakuChokaKoseigaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSogakuKojoKanogaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKenkyuhiTokiZeigakuKijungaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTokureiKasanRate As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShikenKenkyuhiRate As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHeikinUriageKingaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lnBottom As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblChushoKigyoKojoGendoGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents chkSetsuritsuJigyonendoKbn As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents lblKenkyuhiTokiZeigakuKijungaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblYen4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine5 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtZeigakuKojoRateResult As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblZeigakuKojoRateResultNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeigakuKojoRateResult3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeigakuKojoRateResult1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeigakuKojoRateResult2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeigakuKojoRateResult4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine11 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblZeigakuKojoRateOver10PerNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeigakuKojoRateOver10Per1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeigakuKojoRateOver10Per6 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeigakuKojoRateOver10Per2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeigakuKojoRateOver10Per5 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeigakuKojoRateOver10Per4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeigakuKojoRateOver10Per3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine18 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents linJalnorexLine17 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtZeigakuKojoRateOver10Per As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine19 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine21 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblYen5 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine1 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblKaishiJigyoNendo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine16 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblKaishiJigyoNendo1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKenkyuhiTokiZeigakuKijungaku3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSogakuKojoKanogaku3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
End Class
