<Global.Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("11.4.1")> Partial Class frmHtsNofushoShichosonInput
    Inherits frmHtsTreePageBase2

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents grpKoteiGuide As Global.Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Global.Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine1 As Global.Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblGoukei As Global.Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine2 As Global.Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtNofuShichoHojinzei As Global.Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNofuShichoKintowari As Global.Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNofuShichoEntaikin As Global.Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNofuShichoKoumoku As Global.Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNofuShichoGokei As Global.Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents dgdShichoNoufu As Global.GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents lblTitle As Global.Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents pnlBase As Global.Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents lblNyuRyokuHuka As Global.Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents NofuBankNameGuide As Global.Jalnorex.Pap05.Framework.UI.JalnorexGuide
    Friend WithEvents shtNofushoShichoson As Global.Jalnorex.Pap05.Framework.UI.JalnorexSheetEx

    Private tblHtsCmmKomonsakiBank As New Global.Jalnorex.Pap05.Hts.Data2025.CmmKomonsakiBankData()
    Private tblHtsC20Meisai As New Global.Jalnorex.Pap05.Hts.Data2025.HtsC20MeisaiData()
    Private tblHtsChihoBasicInfo As New Global.Jalnorex.Pap05.Hts.Data2025.HtsChihoBasicInfoData()
    Private tblHtsBasicInfo As New Global.Jalnorex.Pap05.Hts.Data2025.HtsBasicInfoData()
    Private guiNofuBankNameObserver As HtsGuideObserver
End Class
