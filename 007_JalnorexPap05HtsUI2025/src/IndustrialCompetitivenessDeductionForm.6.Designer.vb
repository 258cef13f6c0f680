Option Explicit On

Partial Public Class frmHtsB06x06f
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.grpKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.pnlMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.JalnorexLine65 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.pnlFukkoSangyoKikaiShutoku = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.lblFukkoSangyoKikaiShutokuNo5 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblFukkoSangyoKikaiShutokuNo4 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblFukkoSangyoKikaiShutokuNo3 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblFukkoSangyoKikaiShutokuNo2 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblFukkoSangyoKikaiShutokuNo1 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblFukkoSangyoKikaiShutoku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblFukkoSangyoKikaiShutoku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblFukkoSangyoKikaiShutokuGokei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblFukkoSangyoKikaiShutokuGokei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo4 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom4 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.lblFukkoSangyoKikaiShutokuHakei4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo3 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom3 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.lblFukkoSangyoKikaiShutokuHakei3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo2 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom2 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.lblFukkoSangyoKikaiShutokuHakei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine114 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine113 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine112 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine110 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine123 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine122 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo1 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.lblFukkoSangyoKikaiShutokuHakei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom1 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.JalnorexLine121 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine119 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine118 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine109 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.pnlSangyoKyosoryokuTokutei = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo4 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom4 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.lblSangyoKyosoryokuTokuteiNo5 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblSangyoKyosoryokuTokuteiNo4 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblSangyoKyosoryokuTokuteiNo3 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblSangyoKyosoryokuTokuteiNo2 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblSangyoKyosoryokuTokuteiNo1 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblSangyoKyosoryokuTokutei3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSangyoKyosoryokuTokutei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine24 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblSangyoKyosoryokuTokutei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSangyoKyosoryokuTokuteiGokei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblSangyoKyosoryokuTokuteiGokei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblSangyoKyosoryokuTokuteiHakei4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo3 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom3 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.lblSangyoKyosoryokuTokuteiHakei3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo2 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom2 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.lblSangyoKyosoryokuTokuteiHakei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine35 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine36 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine37 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine38 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine39 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine40 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo1 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.lblSangyoKyosoryokuTokuteiHakei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom1 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.JalnorexLine42 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine45 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine46 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine47 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.pnlSangyoKyosoryokuHandotai = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.lblSangyoKyosoryokuHandotaiNo4 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblSangyoKyosoryokuHandotai3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSangyoKyosoryokuHandotai2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine23 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblSangyoKyosoryokuHandotaiNo2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSangyoKyosoryokuHandotaiNo3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSangyoKyosoryokuHandotaiNo1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSangyoKyosoryokuHandotai1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSangyoKyosoryokuHandotaiGokei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblSangyoKyosoryokuHandotaiGokei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo3 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom3 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.lblSangyoKyosoryokuHandotaiHakei3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo2 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom2 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.lblSangyoKyosoryokuHandotaiHakei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine25 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine26 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine27 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine29 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine30 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo1 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.lblSangyoKyosoryokuHandotaiHakei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom1 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.JalnorexLine31 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine32 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine33 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine34 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.pnlKyuyoUpSpecialKojogaku = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.txtKyuyoChokaKoseigakuZenkiKei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKyuyoUpKojoKanogakuZenkiKei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKyuyoUpKojoChokaKoseigaku10 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKyuyoUpKojoKanogaku10 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKyuyoUpKojoJigyonendoTo10 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor
        Me.txtKyuyoUpKojoJigyonendoFrom10 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor
        Me.txtKyuyoUpKojoChokaKoseigaku9 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKyuyoUpKojoKanogaku9 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKyuyoUpKojoJigyonendoTo9 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor
        Me.txtKyuyoUpKojoJigyonendoFrom9 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor
        Me.txtKyuyoUpKojoChokaKoseigaku8 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKyuyoUpKojoKanogaku8 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKyuyoUpKojoJigyonendoTo8 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor
        Me.txtKyuyoUpKojoJigyonendoFrom8 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor
        Me.txtKyuyoUpKojoChokaKoseigaku7 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKyuyoUpKojoKanogaku7 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKyuyoUpKojoJigyonendoTo7 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor
        Me.txtKyuyoUpKojoJigyonendoFrom7 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor
        Me.txtKyuyoUpKojoChokaKoseigaku6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKyuyoUpKojoKanogaku6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKyuyoUpKojoJigyonendoTo6 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor
        Me.txtKyuyoUpKojoJigyonendoFrom6 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor
        Me.txtKyuyoUpKojoChokaKoseigaku5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKyuyoUpKojoKanogaku5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKyuyoUpKojoJigyonendoTo5 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor
        Me.txtKyuyoUpKojoJigyonendoFrom5 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor
        Me.txtKyuyoUpKojoChokaKoseigaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKyuyoUpKojoKanogaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKyuyoUpKojoJigyonendoTo4 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor
        Me.txtKyuyoUpKojoJigyonendoFrom4 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor
        Me.txtKyuyoUpKojoChokaKoseigaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKyuyoUpKojoKanogaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKyuyoUpKojoJigyonendoTo3 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor
        Me.txtKyuyoUpKojoJigyonendoFrom3 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor
        Me.txtKyuyoUpKojoChokaKoseigaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKyuyoUpKojoKanogaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKyuyoUpKojoJigyonendoTo2 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor
        Me.txtKyuyoUpKojoJigyonendoFrom2 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor
        Me.SalaryIncreaseDeductibleAmount1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKyuyoUpKojoJigyonendoTo1 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor
        Me.txtKyuyoUpKojoJigyonendoFrom1 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor
        Me.SalaryIncreaseDeductionLabel10 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine53 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.SalaryIncreaseDeductionLabel9 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.SalaryIncreaseDeductionLabel8 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.SalaryIncreaseDeductionLabel7 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.SalaryIncreaseDeductionLabel6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine49 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine50 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine51 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine52 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKyuyoUpKojoHakei5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine22 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKyuyoKanogakuZenkiKeiNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.pnlKyuyoUpSpecialKojogakuTitle2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.pnlKyuyoUpSpecialKojogakuTitle1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKyuyoKanogakuZenkiKei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKyuyoKanogakuZenkiKei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKyuyoUpKojoHakei4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKyuyoUpKojoHakei3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKyuyoUpKojoHakei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKyuyoUpKojoHakei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine16 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine54 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblChushoTokuteiKeieiKojoGokei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtChushoKikaiShutokuChokaKoseigaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtChushoKikaiShutokuTokiKojoKanogaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblChushoKikaiShutoku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChushoTokuteiKeieiKojo2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblOkinawaKikaishutoku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChushoKikaiShutoku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine20 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblChushoTokuteiKeieiKojoNo1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChushoTokuteiKeieiKojoNo2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChushoTokuteiKeieiKojoNo3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo2 = New Jalnorex.Pap05.Framework.UI.JalnorexResultDateTimeEditor3
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom2 = New Jalnorex.Pap05.Framework.UI.JalnorexResultDateTimeEditor3
        Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txtChushoTokuteiKeieiKojoJigyonendoTo1 = New Jalnorex.Pap05.Framework.UI.JalnorexResultDateTimeEditor3
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom1 = New Jalnorex.Pap05.Framework.UI.JalnorexResultDateTimeEditor3
        Me.txtChushoTokuteiKeieiKojoChokaKoseigaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtChushoTokuteiKeieiKojoTokiChokaKoseigaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblChushoTokuteiKeieiKojoHakei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChushoTokuteiKeieiKojoHakei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChushoTokuteiKeieiKojoGokei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChushoTokuteiKeieiKojo1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblOkinawaKikaishutokuNo3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblOkinawaKikaishutokuNo4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblOkinawaKikaishutokuNo5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine101 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine99 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblOkinawaKikaishutokuHakei4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblOkinawaKikaishutokuHakei3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblOkinawaKikaishutokuHakei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblOkinawaKikaishutokuHakei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtOkinawaKikaishutokuJigyonendoTo1 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtOkinawaKikaishutokuJigyonendoTo2 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtOkinawaKikaishutokuJigyonendoTo3 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtOkinawaKikaishutokuJigyonendoTo4 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.lblOkinawaKikaishutoku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine72 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblOkinawaKikaishutokuGokei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblOkinawaKikaishutokuGokei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblOkinawaKikaishutokuNo2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblOkinawaKikaishutokuNo1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChushoKikaiShutokuNo3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChushoKikaiShutokuNo2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChushoKikaiShutokuNo1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtOkinawaKikaishutokuChokaKoseigaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtOkinawaKikaishutokuChokaKoseigaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtOkinawaKikaishutokuChokaKoseigaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtOkinawaKikaishutokuChokaKoseigaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine69 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine66 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtOkinawaKikaishutokuJigyonendoFrom4 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtOkinawaKikaishutokuJigyonendoFrom3 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtOkinawaKikaishutokuJigyonendoFrom2 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtOkinawaKikaishutokuJigyonendoFrom1 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.JalnorexLine48 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine43 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine44 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine41 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblYen2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblYen1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine18 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine28 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtChushoKikaiShutokuChokaKoseigakuZenkiKei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtChushoKikaiShutokuJigyonendoTo2 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor
        Me.txtChushoKikaiShutokuJigyonendoFrom2 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor
        Me.txtChushoKikaiShutokuJigyonendoTo1 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor
        Me.txtChushoKikaiShutokuJigyonendoFrom1 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor
        Me.txtChushoKikaiShutokuTokiKojoKanogaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblChushoKikaiShutokuHakei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChushoKikaiShutokuHakei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine56 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtChushoKikaiShutokuKojoKanogakuZenkiKei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblChushoKikaiShutokuGokei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChushoKikaiShutokuGokei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtChushoKikaiShutokuChokaKoseigaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine90 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine89 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine87 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblZenkiKurikoshiJigyonendo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZenkiKurikoshiTokiKojoKanogaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZenkiKurikoshiTokiKojoKanogaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZenkiKurikoshiChokaKoseigaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZenkiKurikoshiChokaKoseigaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine88 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine17 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.pnlHeader = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.lblGaitoGo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblZenkiKurikoshiChokaKoseigaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKoteiGuide.SuspendLayout()
        Me.pnlMeisai.SuspendLayout()
        Me.pnlFukkoSangyoKikaiShutoku.SuspendLayout()
        CType(Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSangyoKyosoryokuTokutei.SuspendLayout()
        CType(Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSangyoKyosoryokuTokuteiKojoKanogaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSangyoKyosoryokuTokuteiKojoKanogaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSangyoKyosoryokuTokuteiKojoKanogaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSangyoKyosoryokuTokuteiKojoKanogaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSangyoKyosoryokuHandotai.SuspendLayout()
        CType(Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSangyoKyosoryokuHandotaiKojoKanogaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSangyoKyosoryokuHandotaiKojoKanogaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSangyoKyosoryokuHandotaiKojoKanogaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKyuyoUpSpecialKojogaku.SuspendLayout()
        CType(Me.txtKyuyoChokaKoseigakuZenkiKei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoKanogakuZenkiKei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoChokaKoseigaku10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoKanogaku10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoJigyonendoTo10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoJigyonendoFrom10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoChokaKoseigaku9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoKanogaku9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoJigyonendoTo9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoJigyonendoFrom9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoChokaKoseigaku8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoKanogaku8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoJigyonendoTo8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoJigyonendoFrom8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoChokaKoseigaku7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoKanogaku7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoJigyonendoTo7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoJigyonendoFrom7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoChokaKoseigaku6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoKanogaku6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoJigyonendoTo6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoJigyonendoFrom6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoChokaKoseigaku5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoKanogaku5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoJigyonendoTo5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoJigyonendoFrom5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoChokaKoseigaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoKanogaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoJigyonendoTo4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoJigyonendoFrom4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoChokaKoseigaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoKanogaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoJigyonendoTo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoJigyonendoFrom3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoChokaKoseigaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoKanogaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoJigyonendoTo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoJigyonendoFrom2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalaryIncreaseDeductibleAmount1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoJigyonendoTo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuyoUpKojoJigyonendoFrom1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChushoKikaiShutokuChokaKoseigaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChushoKikaiShutokuTokiKojoKanogaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChushoTokuteiKeieiKojoChokaKoseigaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChushoTokuteiKeieiKojoTokiChokaKoseigaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOkinawaKikaishutokuChokaKoseigaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOkinawaKikaishutokuTokiKojoKanogaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOkinawaKikaishutokuChokaKoseigaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOkinawaKikaishutokuTokiKojoKanogaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOkinawaKikaishutokuChokaKoseigaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOkinawaKikaishutokuTokiKojoKanogaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOkinawaKikaishutokuChokaKoseigaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOkinawaKikaishutokuTokiKojoKanogaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChushoKikaiShutokuChokaKoseigakuZenkiKei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChushoKikaiShutokuJigyonendoTo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChushoKikaiShutokuJigyonendoFrom2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChushoKikaiShutokuJigyonendoTo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChushoKikaiShutokuJigyonendoFrom1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChushoKikaiShutokuTokiKojoKanogaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChushoKikaiShutokuKojoKanogakuZenkiKei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChushoKikaiShutokuChokaKoseigaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHeader.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.Location = New System.Drawing.Point(736, 540)
        Me.btnAffirmation.TabIndex = 79
        '
        'grpKoteiGuide
        '
        Me.grpKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.grpKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        appearance1.ForeColor = System.Drawing.Color.Blue
        Me.grpKoteiGuide.HeaderAppearance = appearance1
        Me.grpKoteiGuide.Location = New System.Drawing.Point(8, 516)
        Me.grpKoteiGuide.Name = "grpKoteiGuide"
        Me.grpKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.grpKoteiGuide.TabIndex = 0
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
        Me.lblKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.lblKoteiGuide.TabIndex = 0
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblTitle
        '
        Me.lblTitle.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(750, 16)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "別表六(六)付表　前期繰越分に係る当期税額控除可能額及び調整前法人税額超過構成額に関する明細書"
        '
        'pnlMeisai
        '
        Me.pnlMeisai.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlMeisai.AutoScroll = True
        Me.pnlMeisai.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine65)
        Me.pnlMeisai.Controls.Add(Me.pnlFukkoSangyoKikaiShutoku)
        Me.pnlMeisai.Controls.Add(Me.pnlSangyoKyosoryokuTokutei)
        Me.pnlMeisai.Controls.Add(Me.pnlSangyoKyosoryokuHandotai)
        Me.pnlMeisai.Controls.Add(Me.pnlKyuyoUpSpecialKojogaku)
        Me.pnlMeisai.Controls.Add(Me.lblChushoTokuteiKeieiKojoGokei2)
        Me.pnlMeisai.Controls.Add(Me.txtChushoKikaiShutokuChokaKoseigaku1)
        Me.pnlMeisai.Controls.Add(Me.txtChushoKikaiShutokuTokiKojoKanogaku1)
        Me.pnlMeisai.Controls.Add(Me.lblChushoKikaiShutoku1)
        Me.pnlMeisai.Controls.Add(Me.lblChushoTokuteiKeieiKojo2)
        Me.pnlMeisai.Controls.Add(Me.lblOkinawaKikaishutoku2)
        Me.pnlMeisai.Controls.Add(Me.lblChushoKikaiShutoku2)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine20)
        Me.pnlMeisai.Controls.Add(Me.lblChushoTokuteiKeieiKojoNo1)
        Me.pnlMeisai.Controls.Add(Me.lblChushoTokuteiKeieiKojoNo2)
        Me.pnlMeisai.Controls.Add(Me.lblChushoTokuteiKeieiKojoNo3)
        Me.pnlMeisai.Controls.Add(Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku2)
        Me.pnlMeisai.Controls.Add(Me.txtChushoTokuteiKeieiKojoJigyonendoTo2)
        Me.pnlMeisai.Controls.Add(Me.txtChushoTokuteiKeieiKojoJigyonendoFrom2)
        Me.pnlMeisai.Controls.Add(Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku1)
        Me.pnlMeisai.Controls.Add(Me.txtChushoTokuteiKeieiKojoJigyonendoTo1)
        Me.pnlMeisai.Controls.Add(Me.txtChushoTokuteiKeieiKojoJigyonendoFrom1)
        Me.pnlMeisai.Controls.Add(Me.txtChushoTokuteiKeieiKojoChokaKoseigaku1)
        Me.pnlMeisai.Controls.Add(Me.txtChushoTokuteiKeieiKojoTokiChokaKoseigaku2)
        Me.pnlMeisai.Controls.Add(Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei)
        Me.pnlMeisai.Controls.Add(Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei)
        Me.pnlMeisai.Controls.Add(Me.lblChushoTokuteiKeieiKojoHakei1)
        Me.pnlMeisai.Controls.Add(Me.lblChushoTokuteiKeieiKojoHakei2)
        Me.pnlMeisai.Controls.Add(Me.lblChushoTokuteiKeieiKojoGokei1)
        Me.pnlMeisai.Controls.Add(Me.lblChushoTokuteiKeieiKojo1)
        Me.pnlMeisai.Controls.Add(Me.lblOkinawaKikaishutokuNo3)
        Me.pnlMeisai.Controls.Add(Me.lblOkinawaKikaishutokuNo4)
        Me.pnlMeisai.Controls.Add(Me.lblOkinawaKikaishutokuNo5)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine101)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine99)
        Me.pnlMeisai.Controls.Add(Me.lblOkinawaKikaishutokuHakei4)
        Me.pnlMeisai.Controls.Add(Me.lblOkinawaKikaishutokuHakei3)
        Me.pnlMeisai.Controls.Add(Me.lblOkinawaKikaishutokuHakei2)
        Me.pnlMeisai.Controls.Add(Me.lblOkinawaKikaishutokuHakei1)
        Me.pnlMeisai.Controls.Add(Me.txtOkinawaKikaishutokuJigyonendoTo1)
        Me.pnlMeisai.Controls.Add(Me.txtOkinawaKikaishutokuJigyonendoTo2)
        Me.pnlMeisai.Controls.Add(Me.txtOkinawaKikaishutokuJigyonendoTo3)
        Me.pnlMeisai.Controls.Add(Me.txtOkinawaKikaishutokuJigyonendoTo4)
        Me.pnlMeisai.Controls.Add(Me.lblOkinawaKikaishutoku1)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine72)
        Me.pnlMeisai.Controls.Add(Me.lblOkinawaKikaishutokuGokei2)
        Me.pnlMeisai.Controls.Add(Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei)
        Me.pnlMeisai.Controls.Add(Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei)
        Me.pnlMeisai.Controls.Add(Me.lblOkinawaKikaishutokuGokei1)
        Me.pnlMeisai.Controls.Add(Me.lblOkinawaKikaishutokuNo2)
        Me.pnlMeisai.Controls.Add(Me.lblOkinawaKikaishutokuNo1)
        Me.pnlMeisai.Controls.Add(Me.lblChushoKikaiShutokuNo3)
        Me.pnlMeisai.Controls.Add(Me.lblChushoKikaiShutokuNo2)
        Me.pnlMeisai.Controls.Add(Me.lblChushoKikaiShutokuNo1)
        Me.pnlMeisai.Controls.Add(Me.txtOkinawaKikaishutokuChokaKoseigaku4)
        Me.pnlMeisai.Controls.Add(Me.txtOkinawaKikaishutokuTokiKojoKanogaku4)
        Me.pnlMeisai.Controls.Add(Me.txtOkinawaKikaishutokuChokaKoseigaku3)
        Me.pnlMeisai.Controls.Add(Me.txtOkinawaKikaishutokuTokiKojoKanogaku3)
        Me.pnlMeisai.Controls.Add(Me.txtOkinawaKikaishutokuChokaKoseigaku2)
        Me.pnlMeisai.Controls.Add(Me.txtOkinawaKikaishutokuTokiKojoKanogaku2)
        Me.pnlMeisai.Controls.Add(Me.txtOkinawaKikaishutokuChokaKoseigaku1)
        Me.pnlMeisai.Controls.Add(Me.txtOkinawaKikaishutokuTokiKojoKanogaku1)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine69)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine66)
        Me.pnlMeisai.Controls.Add(Me.txtOkinawaKikaishutokuJigyonendoFrom4)
        Me.pnlMeisai.Controls.Add(Me.txtOkinawaKikaishutokuJigyonendoFrom3)
        Me.pnlMeisai.Controls.Add(Me.txtOkinawaKikaishutokuJigyonendoFrom2)
        Me.pnlMeisai.Controls.Add(Me.txtOkinawaKikaishutokuJigyonendoFrom1)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine48)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine43)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine44)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine41)
        Me.pnlMeisai.Controls.Add(Me.lblYen2)
        Me.pnlMeisai.Controls.Add(Me.lblYen1)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine19)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine18)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine14)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine28)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine11)
        Me.pnlMeisai.Controls.Add(Me.txtChushoKikaiShutokuChokaKoseigakuZenkiKei)
        Me.pnlMeisai.Controls.Add(Me.txtChushoKikaiShutokuJigyonendoTo2)
        Me.pnlMeisai.Controls.Add(Me.txtChushoKikaiShutokuJigyonendoFrom2)
        Me.pnlMeisai.Controls.Add(Me.txtChushoKikaiShutokuJigyonendoTo1)
        Me.pnlMeisai.Controls.Add(Me.txtChushoKikaiShutokuJigyonendoFrom1)
        Me.pnlMeisai.Controls.Add(Me.txtChushoKikaiShutokuTokiKojoKanogaku2)
        Me.pnlMeisai.Controls.Add(Me.lblChushoKikaiShutokuHakei2)
        Me.pnlMeisai.Controls.Add(Me.lblChushoKikaiShutokuHakei1)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine56)
        Me.pnlMeisai.Controls.Add(Me.txtChushoKikaiShutokuKojoKanogakuZenkiKei)
        Me.pnlMeisai.Controls.Add(Me.lblChushoKikaiShutokuGokei2)
        Me.pnlMeisai.Controls.Add(Me.lblChushoKikaiShutokuGokei1)
        Me.pnlMeisai.Controls.Add(Me.txtChushoKikaiShutokuChokaKoseigaku2)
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

    End Sub

End Class
