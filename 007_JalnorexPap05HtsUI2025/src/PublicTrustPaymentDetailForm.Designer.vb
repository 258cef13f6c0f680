#Region "Imports句"

Imports System
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.ServiceGateway
Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Common2.UI
Imports Jalnorex.Pap05.Common2.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

#End Region

Partial Public Class frmHtsB14x02
    Inherits frmHtsTreePageBase

    Public Sub New()
        isFunctionShoriKbn = False
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

#Region "Windows フォーム デザイナーで必要です。"

    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine1 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Framework.UI.JalnorexLine
    Friend WithEvents CurrencyLabel1 As Framework.UI.JalnorexLabel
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
    Friend WithEvents JalnorexLine26 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine36 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine30 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine31 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine32 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine33 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine34 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine35 As Framework.UI.JalnorexLine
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
    Friend WithEvents JalnorexLine55 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine56 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine57 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine58 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine59 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine62 As Framework.UI.JalnorexLine
    Friend WithEvents gpbKoteiGuide As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblShisyutsuKifukingaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSonkinSannyuGendogakuKeisan2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShisyutsuKifukingaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSonkinSannyuGendogakuKeisan1 As Framework.UI.JalnorexLabel
    Friend WithEvents PublicInterestCorporationLabel As Framework.UI.JalnorexLabel
    Friend WithEvents lblKoekiHojinIgai As Framework.UI.JalnorexLabel
    Friend WithEvents CurrencyLabel2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblIgaiSonkinFusannyugaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblSonkinFusannyugaku As Framework.UI.JalnorexLabel
    Friend WithEvents dgdKifukinKoekiShintakuShisyutsukinMeisai As Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents Option20Button As Framework.UI.JalnorexRadioButton
    Friend WithEvents Option50Button As Framework.UI.JalnorexRadioButton
    Friend WithEvents MainPanel As Framework.UI.JalnorexPanel
    Friend WithEvents pnlShiteiKifukinMeisai As Framework.UI.JalnorexPanel
    Friend WithEvents lblShiteiKifukinMeisai As Framework.UI.JalnorexLabel
    Friend WithEvents CurrencyLabel3 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine63 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine64 As Framework.UI.JalnorexLine
#End Region

End Class
