Partial Public Class frmHtsB10x08
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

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
    Friend WithEvents pnlMain As Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine5 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine18 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Framework.UI.JalnorexLine
    Friend WithEvents lblYen1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine11 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Framework.UI.JalnorexLine
    Friend WithEvents lblYen2 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine14 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine15 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine16 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine17 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine19 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine20 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine21 As Framework.UI.JalnorexLine
    Friend WithEvents lblYen3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblYen4 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine22 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine23 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine24 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine25 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine26 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine27 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine28 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine29 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine30 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine31 As Framework.UI.JalnorexLine
    Friend WithEvents lblYen5 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine32 As Framework.UI.JalnorexLine
    Friend WithEvents lblYen6 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine55 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine56 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine52 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine57 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine59 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine1 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine62 As Framework.UI.JalnorexLine
    Friend WithEvents lblShahoSonkinLimitGakuCalc As Framework.UI.JalnorexLabel
    Friend WithEvents txtSonkinKeihiTotalGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblSonkinKeihiTotalGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSonkinKeihiTotalGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtSonkinKeihi4000OverGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblSonkinKeihi4000OverGaku3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSonkinKeihi4000OverGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents linSonkinKeihi4000OverGaku As Framework.UI.JalnorexLine
    Friend WithEvents lblSonkinKeihi4000OverGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtSonkinKeihi3000OverGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblSonkinKeihi3000OverGaku3 As Framework.UI.JalnorexLabel
    Friend WithEvents linSonkinKeihi3000OverGaku As Framework.UI.JalnorexLine
    Friend WithEvents lblSonkinKeihi3000OverGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSonkinKeihi3000OverGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtSonkinKeihi2500OverGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblSonkinKeihi2500OverGaku3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSonkinKeihi2500OverGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents linSonkinKeihi2500OverGaku As Framework.UI.JalnorexLine
    Friend WithEvents lblSonkinKeihi2500OverGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtSonkinKeihi2500Gaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblSonkinKeihi2500Gaku3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSonkinKeihi2500Gaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents linSonkinKeihi2500Gaku As Framework.UI.JalnorexLine
    Friend WithEvents lblSonkinKeihi2500Gaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtSonkinShunyuTotalGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblSonkinShunyuTotalGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSonkinShunyuTotalGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtSonkinShunyu4000OverGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblSonkinShunyu4000OverGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSonkinShunyu4000OverGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtSonkinShunyu3000OverGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblSonkinShunyu3000OverGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSonkinShunyu3000OverGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtSonkinShunyu2500OverGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblSonkinShunyu2500OverGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSonkinShunyu2500OverGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtSonkinShunyu2500Gaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblSonkinKeihiGaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblSonkinShunyuGaku As Framework.UI.JalnorexLabel
    Friend WithEvents txtShahoSonkinGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblShahoSonkinGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShahoSonkinGaku1 As Framework.UI.JalnorexLabel
End Class
