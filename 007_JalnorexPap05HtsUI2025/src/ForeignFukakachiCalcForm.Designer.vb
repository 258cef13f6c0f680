Partial Class frmHtsC06x05x02x02
    Inherits frmHtsTreePageBase

    Public Sub New()
        isPageAfterSelect = False
        isCboSelectedIndexChanged = False
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents JalnorexLine1 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine14 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine15 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine16 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine17 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine18 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine19 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine21 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine23 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine24 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine25 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine26 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine27 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine28 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine29 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine20 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine30 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine31 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine32 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine33 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine34 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine35 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine36 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine37 As Framework.UI.JalnorexLine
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
    Friend WithEvents JalnorexLine48 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine49 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine50 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine51 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine52 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine53 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine54 As Framework.UI.JalnorexLine
    Friend WithEvents RegionalLoadPanel As Framework.UI.JalnorexPanel
    Friend WithEvents lblHikazeiNoujiJunTaishaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblHikazeiNoujiJunRisi As Framework.UI.JalnorexLabel
    Friend WithEvents lblHikazeiKoubutsuJunTaishaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblHikazeiKoubutsuJunRisi As Framework.UI.JalnorexLabel
    Friend WithEvents lblHikazeiRinJunTaishaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblHikazeiRinJunRisi As Framework.UI.JalnorexLabel
    Friend WithEvents lblHikazeiNoujiHoushu As Framework.UI.JalnorexLabel
    Friend WithEvents lblHikazeiKoubutsuHoushu As Framework.UI.JalnorexLabel
    Friend WithEvents lblHikazeiRinHoushu As Framework.UI.JalnorexLabel
    Friend WithEvents gpbGaiFukaKeisanHou As Framework.UI.JalnorexGroupBox
    Friend WithEvents grpKoteiGuide As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblGaiFukaJunTaishakuBetu2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblGaiFukaGoukei2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSouFukaGoukei2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSouFukaTan2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSouFukaJunTaishaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSouFukaJunRisi2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSouFukaHoushu2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJunTaishakuKei2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJunRisiKei2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHoushuKyuyoKei2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHikazeiJunTaishakuGoukei2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHikazeiJunRisiGoukei2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHikazeiHoushuGoukei2 As Framework.UI.JalnorexLabel
    Friend WithEvents ItemNumberLabel35 As Framework.UI.JalnorexLabel
    Friend WithEvents ItemNumberLabel34 As Framework.UI.JalnorexLabel
    Friend WithEvents ItemNumberLabel33 As Framework.UI.JalnorexLabel
    Friend WithEvents ItemNumberLabel28 As Framework.UI.JalnorexLabel
    Friend WithEvents ItemNumberLabel29 As Framework.UI.JalnorexLabel
    Friend WithEvents ItemNumberLabel30 As Framework.UI.JalnorexLabel
    Friend WithEvents ItemNumberLabel31 As Framework.UI.JalnorexLabel
    Friend WithEvents ItemNumberLabel32 As Framework.UI.JalnorexLabel
    Friend WithEvents ItemNumberLabel21 As Framework.UI.JalnorexLabel
    Friend WithEvents ItemNumberLabel22 As Framework.UI.JalnorexLabel
    Friend WithEvents ItemNumberLabel23 As Framework.UI.JalnorexLabel
    Friend WithEvents ItemNumberLabel24 As Framework.UI.JalnorexLabel
    Friend WithEvents ItemNumberLabel26 As Framework.UI.JalnorexLabel
    Friend WithEvents ItemNumberLabel20 As Framework.UI.JalnorexLabel
    Friend WithEvents ItemNumberLabel19 As Framework.UI.JalnorexLabel
    Friend WithEvents ItemNumberLabel18 As Framework.UI.JalnorexLabel
End Class
