Partial Public Class frmHtsC06Sono2

    Inherits frmHtsTreePageBase

    Private guideResult As New Jalnorex.Pap05.Framework.Data.GuideResultData()
    Private selectedTodoufukenCode As String = ""
    Private isPageAfterSelect As Boolean = False
    Friend WithEvents HojinFurigana As New GrapeCity.Win.Input.Ime()
    Friend WithEvents DaihyoFurigana As New GrapeCity.Win.Input.Ime()
    Friend WithEvents KeiriSekininshaFurigana As New GrapeCity.Win.Input.Ime()

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents grpKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblFormTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKingaku42 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKingaku41 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKingaku02 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblToDoFuKenSerect As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblPlate3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblYokuChukanShinkoku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKokugaiKanrensha As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lbKaisaniDate As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKessanKakuteiDate As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHeadKimatsuKobetsuShihonKingaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKozaBango As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKanpuShiharai As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKanpuchukanNofuGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblChoshuYuyoZeiGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShotokuGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblMikomiNofuGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNofusubekiTokubetsuzeigaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNofusubekiTokubetsuzeigakuCalc3 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNofusubekiTokubetsuzeigaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNofusubekiTokubetsuzeigakuCalc4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNofusubekiTokubetsuzeigakuCalc5 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNofusubekiTokubetsuzeigakuCalc6 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNofusubekiTokubetsuzeigakuCalc7 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblSozeiJoyakuKoujogaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSozeiJoyakuKoujogaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblToukiChihohoujin As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblToukiChihohoujin2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiTokubetsuZeiGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKasoukeiriKojogaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKasoukeiriKojogaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShunyuwariKazei2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShunyuwariKazei1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKingaku65b As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKingaku65a As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShotokuwariKazei1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeigaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsu2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNofuJigyoZeiMikomiGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNofuJigyoZeiGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiJigyoZeiGaku3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoZeiTotal1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoZeiTotal2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblPct40 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblPct46 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine149 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine20 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine137 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine138 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblKojoChokaKasanGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents txtForeignShotokuKojoGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblForeignShotokuKojoGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblEltaxTeishutsusaki1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblEltaxTeishutsusaki2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHeadTel As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKintowariKakuteiKintowari As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKakuteiToukiHojinZeiwari As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblPlate1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine66 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine65 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine64 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine63 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine29 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine30 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine183 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine179 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine174 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblPlate2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine1 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine92 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblHeadAddress2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHeadAddress As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtHeadShinkokuKbn As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents JalnorexLine2 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtHeadJimusho As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblHeadShori1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHeadJimusho As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHeadKbn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHeadShinkokuKbn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine5 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblHeadTono As Jalnorex.Pap05.Framework.UI.JalnorexLabel
End Class
