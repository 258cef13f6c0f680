' Declares a tree-page form, derived from frmHtsTreePageBase, whose fields hold its controls:
' group boxes, the radio buttons optYenExchangeRateKbn0 and optYenExchangeRateKbn1, a grid
' workbook with a sheet, numeric editors for foreign corporate tax amounts with their labels, and
' three guide controls. Constants fix the grid at 5 rows by default and 8 columns, and mark column
' index 1 as the exchange-rate column. Private fields keep form state. Scroll positions start at
' -1, and the combo-box-open and function-key flags start False. The form also keeps a default era
' string and the exchange-rate cell state, which starts as CellState.Unset.
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Framework.Library.Attribute

''' <summary>
''' 海外展開対応支援税制（地域再生計画・地方拠点強化税制）※地域再生計画
''' </summary><br/>
''' <remarks>
''' </remarks><br/>
<ClassVersion("10.1.2")>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmHtsB06x04
    Inherits frmHtsTreePageBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base class is still disposed even if disposing the component
        ' container throws.
        Try
            ' When disposing is False the call comes from finalization, so managed components are
            ' not touched. The Nothing check covers a form that never created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base form releases its own resources last, after this form's components.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers that use Handles clauses attach to these controls. Each field stays
    ''' Nothing until the constructor builds the controls.
    ''' </summary>
    Friend WithEvents gpbKoteiGuide As JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As JalnorexTransparentLabel
    Friend WithEvents lblFrmTitle As JalnorexLabel
    Friend WithEvents gpbYenExchangeRateKbn As JalnorexGroupBox
    Friend WithEvents optYenExchangeRateKbn1 As JalnorexRadioButton
    Friend WithEvents optYenExchangeRateKbn0 As JalnorexRadioButton
    Friend WithEvents pnlMain As JalnorexPanel
    Friend WithEvents JalnorexLine1 As JalnorexLine
    Friend WithEvents JalnorexLine2 As JalnorexLine
    Friend WithEvents JalnorexLine3 As JalnorexLine
    ''' <summary>
    ''' The grid is a GrapeCity ElTabelle WorkBook, declared next to the JalnorexSheetEx field
    ''' shtMeisai.
    ''' </summary>
    Friend WithEvents dgdMeisai As WorkBook
    Friend WithEvents shtMeisai As JalnorexSheetEx
    Friend WithEvents pnlFooter As JalnorexPanel
    Friend WithEvents txtGengakuMinashiKojoForeignHojinZeigaku As JalnorexNumericEditor
    Friend WithEvents lblYen4 As JalnorexLabel
    Friend WithEvents lblGengakuMinashiKojoForeignHojinZeigaku4 As JalnorexLabel
    Friend WithEvents lblGengakuMinashiKojoForeignHojinZeigaku3 As JalnorexLabel
    Friend WithEvents lblGengakuMinashiKojoForeignHojinZeigaku1 As JalnorexLabel
    Friend WithEvents txtGengakuNofuKojoForeignHojinZeigaku As JalnorexNumericEditor
    Friend WithEvents lblYen3 As JalnorexLabel
    Friend WithEvents lblGengakuNofuKojoForeignHojinZeigaku4 As JalnorexLabel
    Friend WithEvents lblGengakuNofuKojoForeignHojinZeigaku3 As JalnorexLabel
    Friend WithEvents lblGengakuNofuKojoForeignHojinZeigaku1 As JalnorexLabel
    Friend WithEvents JalnorexLine10 As JalnorexLine
    ''' <summary>
    ''' This field and txtNofuKojoForeignHojinZeigaku use JalnorexResultNumericEditor. The two
    ''' Gengaku amount fields use the plain JalnorexNumericEditor.
    ''' </summary>
    Friend WithEvents txtMinashiKojoForeignHojinZeigaku As JalnorexResultNumericEditor
    Friend WithEvents lblYen2 As JalnorexLabel
    Friend WithEvents lblMinashiKojoForeignHojinZeigaku4 As JalnorexLabel
    Friend WithEvents lblMinashiKojoForeignHojinZeigaku3 As JalnorexLabel
    Friend WithEvents lblMinashiKojoForeignHojinZeigaku1 As JalnorexLabel
    Friend WithEvents lblNofuKojoForeignHojinZeigaku3 As JalnorexLabel
    Friend WithEvents lblNofuKojoForeignHojinZeigaku1 As JalnorexLabel
    Friend WithEvents lblYen1 As JalnorexLabel
    Friend WithEvents JalnorexLine9 As JalnorexLine
    Friend WithEvents txtNofuKojoForeignHojinZeigaku As JalnorexResultNumericEditor
    Friend WithEvents lblNofuKojoForeignHojinZeigaku4 As JalnorexLabel
    Friend WithEvents JalnorexLine7 As JalnorexLine
    Friend WithEvents JalnorexLine6 As JalnorexLine
    Friend WithEvents JalnorexLine5 As JalnorexLine
    Friend WithEvents JalnorexLine8 As JalnorexLine
    Friend WithEvents JalnorexLine11 As JalnorexLine
    Friend WithEvents JalnorexLine13 As JalnorexLine
    Friend WithEvents JalnorexLine12 As JalnorexLine
    Friend WithEvents JalnorexLine4 As JalnorexLine
    ''' <summary>
    ''' Each of these three guides has a matching HtsGuideObserver field declared below.
    ''' </summary>
    Friend WithEvents guiShotokuShurui As JalnorexGuide
    Friend WithEvents guiZeishumoku As JalnorexGuide
    Friend WithEvents guiTsukaTani As JalnorexGuide

    '明細の設定行数
#Region "定数"
    '' <summary>
    '' 明細の設定行数
    '' </summary>
    Private Const DefaultMeisaiCount As Integer = 5


    '明細の列数
    '' <summary>
    '' 明細の列数
    '' </summary>
    Private Const MeisaiColumnCount As Integer = 8

    ' 為替の区分番号列
    ''' <summary>
    ''' 為替の区分番号列のインデックス
    ''' </summary>
    Private Const YenExchangeRateTargetColumnIndex As Integer = 1

#End Region

#Region "メンバー変数"

    ''' <summary>
    ''' The three observers, one for each guide, start as Nothing because they are declared without
    ''' an initializer.
    ''' </summary>
    Private m_guiShotokuShuruiObserver As HtsGuideObserver '所得金額_所得の種類Guide用のObserver
    Private m_guiZeishumokuObserver As HtsGuideObserver '控除税額_税目Guide用のObserver
    Private m_guiTsukaTaniObserver As HtsGuideObserver '控除税額_通貨単位Guide用のObserver

    'F4,F7の処理区分
    ''' <summary>
    ''' F4,F7の処理区分
    ''' </summary>
    Private m_IsFunctionShoriKbn As Boolean = False

    'コンボボックスを開いてるの区分
    ''' <summary>
    ''' コンボボックスを開いてるの区分
    ''' </summary>
    Private m_IsComboBoxOpenKbn As Boolean = False

    '画面項目のスクロール中値(スクロールバー変更後の画面スクロール量)
    ''' <summary>
    ''' 画面項目のスクロール中値(スクロールバー変更後の画面スクロール量)
    ''' </summary>
    Private m_ScrollMidValue As Integer = -1

    '画面項目のスクロール最大値(スクロールバー変更後の画面スクロール量)
    ''' <summary>
    ''' 画面項目のスクロール最大値(スクロールバー変更後の画面スクロール量)
    ''' </summary>
    Private m_ScrollMaxValue As Integer = -1

    '既定元号
    ''' <summary>
    ''' 既定元号
    ''' </summary>
    Private m_DefaultEra As String

    '為替レートの区分のセルの状態
    ''' <summary>
    ''' 為替レートの区分のセルの状態
    ''' </summary>
    Private m_YenExchangeRateKbnCellState As CellState = CellState.Unset
#End Region

#Region "フォーム"

    ''' <summary>
    ''' The constructor builds the controls through InitializeComponent. Until it runs, every
    ''' WithEvents control field is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

#End Region

#Region "フォームイベント"
#End Region

#Region "ボタンイベント"
#End Region

#Region "画面項目イベント"

#End Region

End Class
