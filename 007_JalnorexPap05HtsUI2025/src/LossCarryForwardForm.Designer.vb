Partial Class frmHtsB11x01x02
    Inherits frmHtsTreePageBase

    Private resulttextgaku(1) As Framework.UI.UIUtil.TextState

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine1 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine19 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine20 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine21 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine23 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine24 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine25 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine26 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine27 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine28 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine29 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine30 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine32 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine33 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine34 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine35 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine38 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine39 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine40 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine41 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine42 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine43 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine44 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine45 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine46 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine47 As Framework.UI.JalnorexLine
    Friend WithEvents lblEn3 As Framework.UI.JalnorexLabel
    Friend WithEvents txtHoteiKuriireRitsu As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblEn2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKuriireGendogakuKeisan As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel6 As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel5 As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel4 As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel3 As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel2 As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblEn1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblEn4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKashidaoreJissekiRitsuKeisan As Framework.UI.JalnorexLabel
    Friend WithEvents lblZen3nennaiRenketsuNendoSonshitsugakuGokei2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblZen3nennaiRenketsuNendoSonshitsugakuGokei1 As Framework.UI.JalnorexLabel
    Friend WithEvents pnlHtsHojinKashidaoreSonSannyuIkkatsu As Framework.UI.JalnorexPanel
    Friend WithEvents pnlIkkatsuHyokaKinsenSaikenMeisai As Framework.UI.JalnorexPanel
    Friend WithEvents lblIkkatsuHyokaKinsenSaikenMeisai As Framework.UI.JalnorexLabel
    Friend WithEvents lblHoteiKuriireRitsu2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHisaikengakuKeisanMeisai As Framework.UI.JalnorexLabel
    Friend WithEvents lblKimatsuIkkatsuTotalTo120331No As Framework.UI.JalnorexLabel
    Friend WithEvents lblSaikenKojoTotalTo120331No As Framework.UI.JalnorexLabel
    Friend WithEvents lblSaikenKojoTotalNo As Framework.UI.JalnorexLabel
    Friend WithEvents lblSaikenKojoRateNo As Framework.UI.JalnorexLabel
    Friend WithEvents gpbKoteiGuide As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents pnlShoriSelect As Framework.UI.JalnorexPanel
    Friend WithEvents cboShoriKbn As Framework.UI.JalnorexComboEditor
    Friend WithEvents lblShoriKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblKakkoShita As Framework.UI.JalnorexLabel
    Friend WithEvents lblKakkoUe As Framework.UI.JalnorexLabel
    Friend WithEvents txtKuriireKashidaoreJissekiRitsu As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKuriireLimitGaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblSaikenKojoTotal1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBefore3YearsKashidaoreSonshitsuTotal1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSaikenKojoTotal2 As Framework.UI.JalnorexLabel
    Friend WithEvents txtSaikenKojoRate As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblSaikenKojoRate4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSaikenKojoRate3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSaikenKojoRate2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSaikenKojoRate1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtSaikenKojoTotal As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblSaikenKojoTotalTo1203312 As Framework.UI.JalnorexLabel
End Class
