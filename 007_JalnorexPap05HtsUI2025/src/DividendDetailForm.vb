' Holds the designer-side part of the frmHtsB08x01 page, which derives from frmHtsTreePageBase. It
' declares labels, panels, line separators, a multi-row sheet, one text editor, several numeric
' editors and one button as WithEvents fields, so handlers can bind to them through Handles
' clauses. Alongside the controls it keeps page state: a load flag, a function-key flag, sort
' strings on MeisaiID, a default row count of 10 and four Boolean DataColumns. The constructor
' must run InitializeComponent before any control field is used, and Dispose releases the
' component container before the base class cleans up.
Imports System.ComponentModel
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

<ClassVersionAttribute("11.4.1")> _
Partial Public Class frmHtsB08x01

    Inherits frmHtsTreePageBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents control field stays Nothing until it is assigned, so any code reading these
    ''' controls before the constructor has run InitializeComponent would fail with a
    ''' NullReferenceException.
    ''' </summary>
    Friend WithEvents lblTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblEn1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents gpbKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblEn2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents pnlHtsHojinUketoriHaitoEkiFusannyu As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine1 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine16 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine17 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine20 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine22 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine21 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine41 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine42 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine43 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblEkikinFusannyuGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblEkikinFusannyuGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' dgdHishihaiMeisai is the only multi-row sheet on the page, and lblHishihaiMeisai is declared
    ''' beside it.
    ''' </summary>
    Friend WithEvents dgdHishihaiMeisai As Jalnorex.Pap05.Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents JalnorexLine3 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblHishihaiMeisai As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents pnlRishiGakuCalcMeisai As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    ''' <summary>
    ''' txtRishiKojoGakuCalcKbn is the only JalnorexTextEditor here; the amount fields inside
    ''' pnlRishiGakuCalcMeisai use JalnorexNumericEditor instead.
    ''' </summary>
    Friend WithEvents txtRishiKojoGakuCalcKbn As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblShiharaiRishiTotal2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShiharaiRishiTotal1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblChokaSonkinSannyuGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblChokaSonkinSannyuGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblFusaiSonkinSannyuGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblFusaiSonkinSannyuGaku4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblFusaiSonkinSannyuGaku3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblFusaiSonkinSannyuGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Each numeric editor is declared next to its own numbered label and, for some, a Yen label;
    ''' these labels are separate controls, so moving or hiding an editor does not move them.
    ''' </summary>
    Friend WithEvents txtTokiShiharaiRishiGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTokiShiharaiRishiGakuYen As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShiharaiRishiTotalNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtShiharaiRishiTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine12 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblChokaSonkinSannyuGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtChokaSonkinSannyuGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblFusaiSonkinSannyuGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiShiharaiRishiGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine11 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblRishiKojoGakuCalcKbnNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine10 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblChokaSonkinSannyuGakuYen As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtFusaiSonkinSannyuGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine5 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblTokiShiharaiRishiGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine8 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine14 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblRishiKojoGakuCalc As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine15 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblRishiGakuCalcMeisai As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine18 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' btnHtsB06x01Inyo is the only button declared on this page.
    ''' </summary>
    Friend WithEvents btnHtsB06x01Inyo As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Friend WithEvents JalnorexLine24 As Jalnorex.Pap05.Framework.UI.JalnorexLine

#Region "フォーム変数定義"

    ''' <summary>
    ''' 初期処理済フラグ
    ''' </summary>
    ''' <remarks>
    ''' 初期表示時の再描画を抑制するため
    ''' </remarks>
    Private isLoaded As Boolean = False

    ''' <summary>
    ''' B06x01用デフォルト行数
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Const MeisaiDefaultCount As Integer = 10

    ''' <summary>
    ''' B06x01用ソート順指定文字列
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Const B06x01Sort As String = "MeisaiID Asc"

#End Region

#Region "メソッド"

    ''' <summary>
    ''' Sort holds the bare column name, while B06x01Sort adds the direction as "MeisaiID Asc"; both
    ''' refer to the same column, so a rename of MeisaiID has to change both strings.
    ''' </summary>
    Private Const Sort As String = "MeisaiID"

    ''' <summary>
    ''' Each of the four fields is a separate DataColumn instance with the same name and type.
    ''' ADO.NET lets a DataColumn belong to only one DataTable at a time, so four tables can each
    ''' get a SetInyoKbn flag column only because each has its own instance.
    ''' </summary>
    Private columnInyoSetKbnRenketsu As New DataColumn("SetInyoKbn", GetType(Boolean))
    Private columnInyoSetKbnKankei As New DataColumn("SetInyoKbn", GetType(Boolean))
    Private columnInyoSetKbnOther As New DataColumn("SetInyoKbn", GetType(Boolean))
    Private columnInyoSetKbnHishihai As New DataColumn("SetInyoKbn", GetType(Boolean))

    ''' <summary>
    ''' ファンクションキー機能追加
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private isFunctionShoriKbn As Boolean = False

#End Region

    ''' <summary>
    ''' InitializeComponent is the first step in the constructor, so the controls exist before any
    ''' later setup.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームはコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components can be Nothing when the designer has created no container. When disposing is
        ' False, Dispose is being called from finalization, so managed objects are left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base class Dispose is called on both paths, so it runs whatever the value of
        ' disposing and whether or not components was set.
        MyBase.Dispose(disposing)
    End Sub

End Class
