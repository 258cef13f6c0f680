' Declares part of a tree-page form, derived from frmHtsTreePageBase, for a cost depreciation
' table (原価償却費表). The table is held in ElTabelle workbooks and sheets, with a horizontal scroll
' bar, two guide controls and a remarks box. Control fields are declared WithEvents so Handles
' clauses can bind to their events. The constructor builds the controls through
' InitializeComponent. Dispose releases the components container and then always hands off to the
' base form.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Gsk.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.Coor
Imports GrapeCity.Win.ElTabelle
Imports System.ComponentModel
Imports Jalnorex.Pap05.Gsk.UI.Coor
Imports Jalnorex.Pap05.Common.UI.Functions

Imports Jalnorex.Pap05.Media.Data
Imports Jalnorex.Pap05.Common.Data
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025.ServiceAdapters

<Global.Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("10.0.1")>
Partial Public Class frmHtsB16x02
    Inherits frmHtsTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents gpdGaido As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents pnlScroll As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine1 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' Both grids are ElTabelle WorkBook instances, while the sheet fields shtGenkaShokyaku and
    ''' shtGenkaShokyakuGokei below use the framework's JalnorexSheetEx type instead.
    ''' </summary>
    Friend WithEvents dgdGenkaShokyaku As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents dgdGenkaShokyakuGokei As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents pnlBiko As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents lblBiko As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtBiko As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents JalnorexLine10 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' guiShurui and KouzouGuide are both JalnorexGuide controls even though only the first uses
    ''' the gui prefix.
    ''' </summary>
    Friend WithEvents guiShurui As Jalnorex.Pap05.Framework.UI.JalnorexGuide
    Friend WithEvents KouzouGuide As Jalnorex.Pap05.Framework.UI.JalnorexGuide
    Friend WithEvents hsbGenkaShokyaku As Jalnorex.Pap05.Framework.UI.JalnorexScrollBar
    Friend WithEvents shtGenkaShokyakuGokei As Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
    Friend WithEvents shtGenkaShokyaku As Jalnorex.Pap05.Framework.UI.JalnorexSheetEx

#Region "定数定義"

    ''' <summary>
    ''' 原価償却費表の段組み件数
    ''' </summary>
    ''' <remarks></remarks>
    Private Const MaxDisplayCount As Integer = 3

    ''' <summary>
    ''' 原価償却費表の明細の列数定数 項目、科目、細目、数量、取得価額、特別控除額、計
    ''' </summary>
    ''' <remarks></remarks>
    Private Const MeisaiColumnCount As Integer = 7

    ''' <summary>
    ''' 列削除の確認メッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Private Const DeleteMessage As String = "列を削除します。"

#End Region

#Region "変数定義"

    ''' <summary>
    ''' One HtsGuideObserver per guide control, matching guiShurui and KouzouGuide by name; both
    ''' start as Nothing and the constructor does not assign them.
    ''' </summary>
    Private guiShuruiObserver As HtsGuideObserver
    Private guiKouzouObserver As HtsGuideObserver

    ''' <summary>
    ''' 共通イベントで機能処理の判定を行う時、入力チェックを通すための制御フラグ
    ''' </summary>

    Private isFunctionShoriKbn As Boolean = False

    ''' <summary> 段組み番号 </summary>
    Private dataIndex As Integer = 0

    ''' <summary>
    ''' ジャンプがHTS割戻計算書の為再描画がおこなわれた回数
    ''' </summary>
    Private redrawChaneCount As Integer = 0

    ''' <summary>
    ''' スクロール処理中フラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private isScrollShoriKbn As Boolean = False

    ''' <summary>
    ''' コンボボックスオープンフラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private isComboBoxOpenKbn As Boolean = False

    ''' <summary>
    ''' 明細行の最大ID
    ''' </summary>
    ''' <remarks></remarks>
    Private m_MaxMeisaiID As Integer = 0

    ''' <summary>
    ''' 加算処理で用いる一時データ格納用
    ''' </summary>
    ''' <remarks></remarks>
    Private tempB16x02MeisaiData As HtsB16x02MeisaiData

    ''' <summary>
    ''' 加算処理で用いる一時データ格納用
    ''' </summary>
    ''' <remarks></remarks>
    Private tempMaxMeisaiID As Integer

    ''' <summary>
    ''' 原価償却費表の明細を各段の種類毎の文字列を保持する
    ''' </summary>
    ''' <remarks></remarks>
    Private KubunNumberSub(MaxDisplayCount - 1) As Object

    ''' <summary>
    ''' スクロール設定エラー時の設定元データ退避用
    ''' </summary>
    ''' <remarks></remarks>
    Private errorScrollValue As Integer = -1

#End Region

    ''' <summary>
    ''' VB runs the field initializers after the base constructor and before this body, so the flags
    ''' start False, dataIndex and m_MaxMeisaiID start at 0, and errorScrollValue starts at -1.
    ''' KubunNumberSub is already sized from MaxDisplayCount: bound 3 - 1 = 2, giving three
    ''' elements.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose (disposing True), and only
        ' if a container exists. components is Nothing until something assigns it, so the null
        ' check prevents a NullReferenceException.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs whether disposing is True or False, so the base form's own cleanup is never
        ' skipped, even during finalization.
        MyBase.Dispose(disposing)
    End Sub

End Class
