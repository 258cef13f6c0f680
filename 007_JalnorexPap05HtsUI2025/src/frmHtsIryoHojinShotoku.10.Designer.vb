Partial Class frmHtsIryoHojinShotoku
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

#Region "コントロール"

    Friend WithEvents lblTitle1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents grpKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents pnlMain As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents pnlTop As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents txtSoShotokuKingaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine63 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine91 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblIryohokengyoShokuKingakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSoShotokuKingakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtSonotaShotokuKingaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblJigyoYoshikiKbn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents cboJigyoYoshikiKbn As Jalnorex.Pap05.Framework.UI.JalnorexComboEditor
    Friend WithEvents txtIryohokengyoShokuKingaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine10 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblShakaihokenShotokuKeisan2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShakaihokenShotokuKeisan1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine12 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblKazeishotokuKingakuKeisan2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeishotokuKingakuKeisan1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine13 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblKeisanKisoShunyuKingaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKeisanKisoShunyuKingaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShotokuKubun3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShotokuKubun2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShotokuKubun1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine15 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine14 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblSoShotokuKingaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine17 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine1 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtShakaihokenShotokuKingaku As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblIryohokengyoShokuKingaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTochiJoto As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSonotaShotokuKingaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblIryohokengyoSoShunyu3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblIryohokengyoSoShunyu2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblIryohokengyoSoShunyu1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShakaihokenIryoShunyu3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShakaihokenIryoShunyu2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShakaihokenIryoShunyu1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShakaihokenShotokuKingaku3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShakaihokenShotokuKingaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShakaihokenShotokuKingaku8 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShakaihokenShotokuKingaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine38 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblShakaihokenShotokuKingaku7 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShakaihokenShotokuKingaku6 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine37 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblShakaihokenShotokuKingaku5 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShakaihokenShotokuKingaku4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeihyojunShotokukingaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeihyojunShotokukingaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKurikoshikessonTokiKojogaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiShotokuKingaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiShotokuKingaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeihyojunShotokukingakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKurikoshikessonTokiKojogakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiShotokuKingakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShakaihokenShotokuKingakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblIryohokengyoSoShunyuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShakaihokenIryoShunyuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTochiJotoNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSonotaShotokuKingakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtKazeihyojunShotokukingaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTokiShotokuKingaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKurikoshikessonTokiKojogaku As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor

#End Region

End Class
