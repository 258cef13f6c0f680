Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data

Partial Public Class frmHtsC06x05x03
    Inherits frmHtsTreePageBase

#Region "Constructor"
    ''' <summary>
    ''' These base-page flags are set before InitializeComponent, so any event handler fired while
    ''' the designer code creates controls and assigns values already sees them. Moving the
    ''' assignments below the call would let those early events run with whatever values the base
    ''' class left in place.
    ''' </summary>
    Public Sub New()

        scrollControlKbn = True
        isPageAfterSelect = False
        isCboSelectedIndexChanged = False

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub
#End Region

    ''' <summary>
    ''' disposing is True for an explicit Dispose call and False from the finalizer. Only the True
    ''' path may touch other managed objects, so the component container is released only then.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The check covers components being Nothing, in which case there is nothing extra to
        ' release.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' MyBase.Dispose runs on both paths so the base page always releases its own resources,
        ' and it runs last so the container is gone before the base tears down.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Declared WithEvents so handlers bound with Handles clauses follow the field. Assigning a new
    ''' control to one of these fields unhooks the handlers from the old control and hooks them to
    ''' the new one. Friend access lets other code in the assembly reach these controls directly. A
    ''' renamed field must also be renamed wherever this partial class or its Handles clauses refer
    ''' to it.
    ''' </summary>
    Friend WithEvents lblTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine71 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine72 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine73 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine74 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine75 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine76 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine77 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine78 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine79 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine80 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine81 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine82 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine83 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine84 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine85 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine86 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine87 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine88 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine89 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine90 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine91 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine92 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine93 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine94 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine95 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine96 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine97 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine98 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents gpbKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents JalnorexLine1 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine21 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine22 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblShoukei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKasanGensan As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblMaru1TasuMaru2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtKyuyoKagenzanGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtBiko As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents JalnorexLine23 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblYakuinShiyouninKakekin As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine25 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblTaishokuKyosaiGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKakuteiKyufuKigyoNenkinGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblMaru1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblMaru2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblMaru3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtTaishokuKyosaiGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKakuteiKyufuKigyoNenkinGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKigyoNenkinGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKinroKyufuShintakuGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKinroKikinShintakuGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine30 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine31 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine33 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine34 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtKigyoNenkinGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKinroKyufuShintakuGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKinroKikinShintakuGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKakekin1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKakekin2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKakekin3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKinroKyufuShintakuGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKinroKikinShintakuGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKoseiKikinFutanGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKoseiKikinSogakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKoseiKikinDaikoGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTekikakuTaishokuNennkinGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtKoseiKikinSogaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKoseiKikinDaikoGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKakuteiKyufuKigyoNenkinHaraiGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTekikakuNenkinHaraiGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokuteiTaishokuKyosaiHaraiGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel

End Class
