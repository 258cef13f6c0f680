' Declares the controls and working state for a tree-page form built on frmHtsTreePageBase, along
' with its constructor and disposal. The constructor builds the designer controls first, so every
' field below refers to a live control once New returns. The constants fix how many entries are
' shown at once and how many columns each entry uses, and they also size the KubunNumberSub array.
' Dispose releases the designer container before handing off to the base form.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Microsoft.Office.Interop.Excel

<ClassVersion("10.0.1")> _
Partial Public Class frmHtsB16x01
    Inherits frmHtsTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers declared with Handles clauses attach to these controls' events, and
    ''' Friend exposes them to the rest of the assembly.
    ''' </summary>
    Friend WithEvents gpdGaido As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents pnlScroll As Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine1 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' Each of the two WorkBooks is paired with a JalnorexSheetEx, and hsbGenkaShokyaku provides a
    ''' separate scroll bar.
    ''' </summary>
    Friend WithEvents dgdGenkaShokyakuGokei As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents lblBiko As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine4 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine2 As Framework.UI.JalnorexLine
    Friend WithEvents pnlBiko As Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine10 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Framework.UI.JalnorexLine
    Friend WithEvents txtBiko As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents guiShurui As Framework.UI.JalnorexGuide
    Friend WithEvents guiKouzou As Framework.UI.JalnorexGuide
    Friend WithEvents JalnorexLine8 As Framework.UI.JalnorexLine
    Friend WithEvents hsbGenkaShokyaku As Framework.UI.JalnorexScrollBar
    Friend WithEvents shtGenkaShokyakuGokei As Framework.UI.JalnorexSheetEx
    Friend WithEvents dgdGenkaShokyaku As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents shtGenkaShokyaku As Framework.UI.JalnorexSheetEx


#Region "定数宣言 ========================================="
    ''' <summary>
    ''' 最大表示数
    ''' </summary>
    Private Const MaxDisplayCount As Integer = 3

    ''' <summary>
    ''' 各明細カラム数
    ''' </summary>
    Private Const MeisaiColumnCount As Integer = 7

#End Region

#Region "プロパティ ======================================"

#End Region

#Region "変数宣言 ========================================="
    ''' <summary>
    ''' 種類ガイドオブザーバー
    ''' </summary>
    Private guiShuruiObserver As HtsGuideObserver

    ''' <summary>
    ''' 構造ガイドオブザーバー
    ''' </summary>
    Private guiKouzouObserver As HtsGuideObserver

    ''' <summary>
    ''' 単価・損料名称新規入力用 最大明細ID
    ''' </summary>
    Private m_MaxMeisaiID As Integer = -1

    ''' <summary>
    ''' データインデックス
    ''' </summary>
    Private dataIndex As Integer = 0

    ''' <summary>
    ''' 再描画時に変更が行われるEssamSheetExの数
    ''' </summary>
    Private redrawChangeCount As Integer = 0

    ''' <summary>
    ''' スクロール中かどうか
    ''' </summary>
    Private isScrollShoriKbn As Boolean = False

    ''' <summary>
    ''' コンボボックス選択中かどうか
    ''' </summary>
    Private isComboBoxOpenKbn As Boolean = False

    ''' <summary>
    ''' 読込・挿入・追加 仕掛中データ
    ''' </summary>
    Private tempB16x01MeisaiData As HtsB16x01MeisaiData
    Private tempMaxMeisaiID As Integer

    ''' <summary>
    ''' VB array bounds give the upper index, so MaxDisplayCount - 1 = 2 yields indices 0 to 2,
    ''' which is three slots matching MaxDisplayCount.
    ''' </summary>
    Private KubunNumberSub(MaxDisplayCount - 1) As Object
    ''' <summary>
    ''' 機能処理中かどうか
    ''' </summary>
    Private isFunctionShoriKbn As Boolean = False


    ''' <summary>
    ''' NowaitError時に保持しているスクロール値
    ''' </summary>
    Private errorScrollValue As Integer = -1

#End Region

    ''' <summary>
    ''' InitializeComponent must run before anything touches the control fields, since they stay
    ''' Nothing until it creates them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form は Dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is Nothing when the designer created no container-tracked components, and
        ' checking disposing keeps managed cleanup out of finalizer-driven calls.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in every case, whether or not components was disposed, so the base form's own
        ' cleanup is never skipped.
        MyBase.Dispose(disposing)
    End Sub

End Class
