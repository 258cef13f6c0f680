' Declares the designer-managed part of a tree-page form: its group box, labels, lines, panels, a
' multi-line text box, two guides, two ElTabelle workbooks and two sheets. It also holds an
' observer for each guide, two Boolean flags, a detail-sheet state list and two constants.
' Construction builds the controls, and Dispose releases the component container before handing
' off to the base form.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Pap05.Hts.UI2025.HtsCommonSheetOperator

<Attribute.ClassVersion("10.1.0")> _
Partial Public Class frmHtsB16x04
    Inherits frmHtsTreePageBase

#Region "フィールド"

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls; every control field except
    ''' JalnorexLine2 is Friend, so other code in the assembly can reach them.
    ''' </summary>
    Friend WithEvents gpdGaido As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents pnlScroll As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine1 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents dgdGenkaShokyaku As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents dgdGenkaShokyakuGokei As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents lblBiko As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine4 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine2 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents pnlBiko As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine10 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtBiko As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents guiShurui As Jalnorex.Pap05.Framework.UI.JalnorexGuide
    Friend WithEvents guiKouzou As Jalnorex.Pap05.Framework.UI.JalnorexGuide
    Friend WithEvents JalnorexLine8 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents shtGenkaShokyaku As Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
    Friend WithEvents shtGenkaShokyakuGokei As Jalnorex.Pap05.Framework.UI.JalnorexSheetEx

    ''' <summary>種類ガイドのオブザーバ</summary>
    Private guiShuruiObserver As HtsGuideObserver

    ''' <summary>構造ガイドのオブザーバ</summary>
    Private guiKouzouObserver As HtsGuideObserver


    ''' <summary>列変更可能か</summary>
    Dim IsInsertColumn As Boolean = False
    Dim isFunctionShoriKbn As Boolean = False


    ''' <summary>明細シートの状態を保持するキュー</summary>
    Private sheetMeisaiStateList As New ArrayList

#End Region

#Region "定数"
    Private Const HtsErrDate As String = "Hts_Err_Date"
    Private Const MeisaiColumnCount As Integer = 5
#End Region

    ''' <summary>
    ''' InitializeComponent runs here so the designer's controls exist once construction finishes.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Disposing is True only for an explicit Dispose call, and components can be Nothing, so
        ' both are checked before releasing the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so the base form's cleanup is never skipped.
        MyBase.Dispose(disposing)
    End Sub

End Class
