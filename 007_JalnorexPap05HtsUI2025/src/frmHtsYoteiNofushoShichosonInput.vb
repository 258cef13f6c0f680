' Declares the controls and data objects of a partial form class derived from frmHtsTreePageBase2,
' builds the controls by calling InitializeComponent from the constructor, and disposes the
' component container on teardown.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

<ClassVersion("11.4.1")> _
Partial Public Class frmHtsYoteiNofushoShichosonInput
    Inherits frmHtsTreePageBase2

    ''' <summary>
    ''' Container whose contents are disposed together in Dispose; it may be Nothing, which Dispose
    ''' checks.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents grpKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine1 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblGoukei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine2 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtNofuShichoHojinzei As JalnorexNumericEditor
    Friend WithEvents txtNofuShichoKintowari As JalnorexNumericEditor
    Friend WithEvents txtNofuShichoEntaikin As JalnorexNumericEditor
    Friend WithEvents txtNofuShichoKoumoku As JalnorexNumericEditor
    Friend WithEvents txtNofuShichoGokei As JalnorexNumericEditor
    Friend WithEvents dgdShichoNoufu As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents lblTitle As JalnorexLabel
    Friend WithEvents pnlBase As JalnorexPanel
    Friend WithEvents lblNyuRyokuHuka As JalnorexLabel
    Friend WithEvents NofuBankNameGuide As JalnorexGuide
    Friend WithEvents shtYoteiNofushoShichoson As JalnorexSheetEx

    ''' <summary>
    ''' These data objects are created once per form instance, before the constructor body runs, so
    ''' they already exist when InitializeComponent is called.
    ''' </summary>
    Private tblHtsCmmKomonsakiBank As New CmmKomonsakiBankData
    Private tblHtsC20x03x As New HtsC20x03Data
    Private tblHtsChihoBasicInfo As New HtsChihoBasicInfoData
    ''' <summary>
    ''' Not assigned here, so it stays Nothing until other code sets it.
    ''' </summary>
    Private guiNofuBankNameObserver As HtsGuideObserver

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are disposed only on an explicit Dispose call (disposing True), never from
        ' finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Dispose runs on every path.
        MyBase.Dispose(disposing)
    End Sub

End Class
