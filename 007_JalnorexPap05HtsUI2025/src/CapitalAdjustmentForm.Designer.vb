Partial Class frmHtsC06x05x02
    Inherits frmHtsTreePageBase

#Region "宣言部"
    Private jigyoYoshikiKbn As Integer = -1 '事業要式区分
    Private isPageAfterSelect As Boolean = False 'ページアフターセレクトチェック
    Private isSelectedIndexChanged As Boolean = False
#End Region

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

    Friend WithEvents grpKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine1 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine92 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblFrmTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine4 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine29 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine14 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine15 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine18 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine19 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine20 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine21 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblTani1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZenkiJikosisanHiritsu2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZenkiJikosisanHiritsu4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZenkiJikosisanHiritsu3 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine41 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine43 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine16 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine23 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblNum01 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine24 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine25 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine26 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine27 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine28 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine30 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine32 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine33 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine36 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine37 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine34 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine35 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine38 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents pnlFukaShihon As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents lblUchiUnder1Cho5 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtKoyoAnteiKojoKeisan As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblUchiUnder1Cho4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblUchiUnder5000Oku3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblUchiUnder5000Oku4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblUchiUnder5000Oku7 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblUchiUnder5000Oku6 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblUchiUnder5000Oku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblGengakuRiyu2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblGengakuRiyu1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtShihonKingakuSashihiki As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShihonKingakuKishu As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblNum02 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShihonKingaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShihonKingaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiKimatsu2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiKimatsu1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKishuGenzai As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiGensho As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiZoka As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSubTitle2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtUchiUnder5000Oku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblShihontouKeisan As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtKazeiHyojunShihonKingaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtUchiUnder1Cho As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblShihontouKingakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblUchiUnder1ChoNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiHyojunShihonKingaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblUchiUnder5000OkuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblUchiUnder100000000No As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtUchiUnder1000Oku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblSashihikiNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtSashihiki As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblUchiUnder100000000 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihiki2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihiki1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKojoGakuKeiNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShihontouKeisanNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKojoGakuKei1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTougaiJigyoNendoTsukisuuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTougaiJigyoNendoTsukisuu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtShihontouKeisan As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKojoGakuKei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblShihontouKingaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtShihontouKingaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
End Class
