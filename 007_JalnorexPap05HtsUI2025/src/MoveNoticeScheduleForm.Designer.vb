Partial Class frmHtsY06x04x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    Public Sub New()
        IsSettingData = False
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents grpKoteiGuide As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents pnlMain As Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine60 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Framework.UI.JalnorexLine
    Friend WithEvents pnlLeft As Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine18 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine17 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine14 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine16 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine15 As Framework.UI.JalnorexLine
    Friend WithEvents lblEdogawaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblKatsushikaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblAdachiku As Framework.UI.JalnorexLabel
    Friend WithEvents lblNerimaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblItabashiku As Framework.UI.JalnorexLabel
    Friend WithEvents lblArakawaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblKitaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblNakanoku As Framework.UI.JalnorexLabel
    Friend WithEvents lblSuginamiku As Framework.UI.JalnorexLabel
    Friend WithEvents lblShibuyaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblSetagayaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblOhtaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblMeguroku As Framework.UI.JalnorexLabel
    Friend WithEvents lblShinagawaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblSumidaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblTaitoku As Framework.UI.JalnorexLabel
    Friend WithEvents lblShinjukuku As Framework.UI.JalnorexLabel
    Friend WithEvents lblMinatoku As Framework.UI.JalnorexLabel
    Friend WithEvents lblChuohku As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine56 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine57 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine58 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine59 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine48 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine49 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine50 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine51 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine52 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine53 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine54 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine55 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine1 As Framework.UI.JalnorexLine
    Friend WithEvents RowNumberLabel22 As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel21 As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel20 As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel19 As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel18 As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel17 As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel16 As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel15 As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel14 As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel13 As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel12 As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel11 As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel10 As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel9 As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel8 As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel7 As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel6 As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel5 As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel4 As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel3 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine23 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine44 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine45 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine46 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine47 As Framework.UI.JalnorexLine
    Friend WithEvents lblTokubetsuAddress As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokubetsuMeisho As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine13 As Framework.UI.JalnorexLine
    Friend WithEvents lblTokubetsuTsukisu As Framework.UI.JalnorexLabel
    Friend WithEvents PersonCountLabel1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTsuki1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine6 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Framework.UI.JalnorexLine
    Friend WithEvents lblTokubetsukunai As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine11 As Framework.UI.JalnorexLine
    Friend WithEvents RowNumberLabel23 As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel2 As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokubetsuJugyoshaTotal As Framework.UI.JalnorexLabel
    Friend WithEvents lblJimushoAddress As Framework.UI.JalnorexLabel
    Friend WithEvents lblJugyoshaMeisai As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine20 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine19 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Framework.UI.JalnorexLine
    Friend WithEvents pnlRight As Framework.UI.JalnorexPanel
    Friend WithEvents lblIdoAddress As Framework.UI.JalnorexLabel
    Friend WithEvents lblIdoMeisho As Framework.UI.JalnorexLabel
    Friend WithEvents lblIdoYMD As Framework.UI.JalnorexLabel
End Class
