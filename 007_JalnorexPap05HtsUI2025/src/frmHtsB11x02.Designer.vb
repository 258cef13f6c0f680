<Global.Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("1.4.0")> _
Partial Class frmHtsB11x02
    Inherits frmHtsTreePageBase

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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblFrmTitle As Framework.UI.JalnorexLabel
    Friend WithEvents cboCalcKijun As Framework.UI.JalnorexComboEditor
    Friend WithEvents lblPlate As Framework.UI.JalnorexLabel
    Friend WithEvents lblHempin As Framework.UI.JalnorexLabel
    Friend WithEvents lblHempinUriageDaka As Framework.UI.JalnorexLabel
    Friend WithEvents lblHempinUriageDakaNo As Framework.UI.JalnorexLabel
    Friend WithEvents txtHempinUriageDaka As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblHempinBaibaiTotal As Framework.UI.JalnorexLabel
    Friend WithEvents lblHempinBaibaiTotalNo As Framework.UI.JalnorexLabel
    Friend WithEvents txtHempinBaibaiTotal As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblHempinRitsu As Framework.UI.JalnorexLabel
    Friend WithEvents lblHempinRitsuNo As Framework.UI.JalnorexLabel
    Friend WithEvents txtHempinRitsu As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblBaibaiRieki As Framework.UI.JalnorexLabel
    Friend WithEvents lblBaibaiUriageDaka As Framework.UI.JalnorexLabel
    Friend WithEvents lblBaibaiUriageDakaNo As Framework.UI.JalnorexLabel
    Friend WithEvents txtBaibaiUriageDaka As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblBaibaiUriageGenka As Framework.UI.JalnorexLabel
    Friend WithEvents lblBaibaiUriageGenkaNo As Framework.UI.JalnorexLabel
    Friend WithEvents txtBaibaiUriageGenka As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblBaibaiSashihikiRieki As Framework.UI.JalnorexLabel
    Friend WithEvents lblBaibaiSashihikiRiekiNo As Framework.UI.JalnorexLabel
    Friend WithEvents txtBaibaiSashihikiRieki As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblBaibaiRiekiRitsu As Framework.UI.JalnorexLabel
    Friend WithEvents lblBaibaiRiekiRitsuNo As Framework.UI.JalnorexLabel
    Friend WithEvents txtBaibaiRiekiRitsu As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTokiKuriireGaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiKuriireGakuNo As Framework.UI.JalnorexLabel
    Friend WithEvents txtTokiKuriireGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKuriireLimit As Framework.UI.JalnorexLabel
    Friend WithEvents lblUrikakeKijun As Framework.UI.JalnorexLabel
    Friend WithEvents pnlUrikakeKijun As Framework.UI.JalnorexPanel
    Friend WithEvents lblKuriireLimitUrikakeKijunTotalNo As Framework.UI.JalnorexLabel
    Friend WithEvents lblKuriireLimitUrikakeKijunTotal As Framework.UI.JalnorexLabel
    Friend WithEvents txtKuriireLimitUrikakeKijunTotal As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKuriireLimitUrikakeKijunLimitGaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblKuriireLimitUrikakeKijunLimitGakuNote As Framework.UI.JalnorexLabel
    Friend WithEvents lblKuriireLimitUrikakeKijunLimitGakuNo As Framework.UI.JalnorexLabel
    Friend WithEvents txtKuriireLimitUrikakeKijunLimitGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblUriageKijun As Framework.UI.JalnorexLabel
    Friend WithEvents pnlUriageKijun As Framework.UI.JalnorexPanel
    Friend WithEvents lblKuriireLimitUriageKijunTotal As Framework.UI.JalnorexLabel
    Friend WithEvents lblKuriireLimitUriageKijunTotalNo As Framework.UI.JalnorexLabel
    Friend WithEvents txtKuriireLimitUriageKijunTotal As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKuriireLimitUriageKijunLimitGaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblKuriireLimitUriageKijunLimitGakuNote As Framework.UI.JalnorexLabel
    Friend WithEvents lblKuriireLimitUriageKijunLimitGakuNo As Framework.UI.JalnorexLabel
    Friend WithEvents txtKuriireLimitUriageKijunLimitGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKuriireLimitChokaGaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblKuriireLimitChokaGakuNote As Framework.UI.JalnorexLabel
    Friend WithEvents lblKuriireLimitChokaGakuNo As Framework.UI.JalnorexLabel
    Friend WithEvents txtKuriireLimitChokaGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents grpKoteiGuide As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine1 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine14 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine15 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine16 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine17 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine18 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine19 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine20 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine21 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine22 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine23 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine24 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine25 As Framework.UI.JalnorexLine
    Friend WithEvents lblEn1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblEn3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBaibaiRiekiRitsu3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBaibaiRiekiRitsu2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHempinRitsu3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHempinRitsu2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblEn2 As Framework.UI.JalnorexLabel
    Friend WithEvents pnlHojinHenpinChoseiSonSannyu1 As Framework.UI.JalnorexPanel
    Friend WithEvents lblKuriireLimitUrikakeKijunLimitGakuNoteBumbo As Framework.UI.JalnorexLabel
    Friend WithEvents linKuriireLimitUrikakeKijunLimitGakuNoteDivide As Framework.UI.JalnorexLine
    Friend WithEvents txtKuriireLimitUrikakeKijunLimitGakuNoteBunshi As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKuriireLimitUriageKijunLimitGakuNoteBunshi As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKuriireLimitUriageKijunLimitGakuNoteBumbo As Framework.UI.JalnorexLabel
    Friend WithEvents linKuriireLimitUriageKijunLimitGakuNoteDivide As Framework.UI.JalnorexLine
    Friend WithEvents pnlHojinHenpinChoseiSonSannyu2 As Framework.UI.JalnorexPanel
End Class
