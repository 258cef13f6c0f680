' Declares part of a tree-page form derived from frmHtsTreePageBase: the fields for its labelled
' numeric and text controls, plus the constants that size, sort and page those rows. Detail rows
' are capped at 24, the grid has 7 columns and each line is 40 high. The page buttons scroll to 0,
' 460 or 940, so the first step is 460 and the second is 480, not two equal steps. They also use a
' base step of 141 and a scroll maximum of 1724. A single guide observer field is held alongside
' the controls.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.Data2025.Out
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Formula
Imports Jalnorex.Pap05.Common2.Data

<ClassVersion("1.8.0")> _
Partial Public Class frmHtsB05x01
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Holds the form's non-control components in the usual WinForms designer pattern, so they can
    ''' be disposed together with the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets any Handles clause in the class bind to these controls' events, and
    ''' assigning a new instance to the field moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents lblsubTitle1 As Framework.UI.JalnorexLabel
    Friend WithEvents CaptionLabel1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblRiekiJyunbikin As Framework.UI.JalnorexLabel
    Friend WithEvents CaptionLabel4 As Framework.UI.JalnorexLabel
    Friend WithEvents CaptionLabel3 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The numeric suffix marks a column within one row, and declaration order does not affect
    ''' layout, so 3, 2, 1 here is harmless.
    ''' </summary>
    Friend WithEvents txtRiekiJyunbikin3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents CaptionLabel2 As Framework.UI.JalnorexLabel
    Friend WithEvents txtRiekiJyunbikin2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiJyunbikin1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents RowNumberLabel1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiKishuRiekiTsumitate3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiKishuRiekiTsumitate2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiKishuRiekiTsumitate1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblRieki4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblRieki3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblRieki2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblRieki1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblGen1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiZogen As Framework.UI.JalnorexLabel
    Friend WithEvents lblKishuRiekiTsumitate2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKishuRiekiTsumitate1 As Framework.UI.JalnorexLabel
    Friend WithEvents CategoryLabel As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This row declares only suffixes 2, 3 and 4, so any code that builds control names from a row
    ''' prefix and a column number must not expect a 1 for txtShihonSashihikiGokei.
    ''' </summary>
    Friend WithEvents txtShihonSashihikiGokei3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShihonSashihikiGokei2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblShihonSashihikiGokei As Framework.UI.JalnorexLabel
    Friend WithEvents txtShihonSashihikiGokei4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents RowNumberLabel35 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Text editors mark the free-text rows, unlike the numeric editors used for amount cells, and
    ''' their suffixes 25 and 26 follow a separate sequence from the RowNumberLabel suffixes.
    ''' </summary>
    Friend WithEvents txtKbnSpaceName26 As Framework.UI.JalnorexTextEditor
    Friend WithEvents RowNumberLabel34 As Framework.UI.JalnorexLabel
    Friend WithEvents txtKbnSpaceName25 As Framework.UI.JalnorexTextEditor
    Friend WithEvents RowNumberLabel33 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShihonJyunbikin As Framework.UI.JalnorexLabel
    Friend WithEvents txtShihonJyunbikin4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShihonJyunbikin3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShihonJyunbikin2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShihonJyunbikin1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents RowNumberLabel32 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSassihikiKishuShihonTsumitate2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSassihikiKishuShihonTsumitate1 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This row has five editors, suffixes 1 to 5, which is the widest amount row declared here
    ''' besides the txtMino row.
    ''' </summary>
    Friend WithEvents txtRiekiSashihikiGokei1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiSashihikiGokei3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiSashihikiGokei2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiSashihikiGokei4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiSashihikiGokei5 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents RowNumberLabel31 As Framework.UI.JalnorexLabel
    Friend WithEvents lblRiekiSashihikiGokei As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel30 As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel29 As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel28 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The suffix 227 breaks the 26, 28, 29, 30 run, so anything that finds row labels by name has
    ''' to use this exact name rather than RowNumberLabel27.
    ''' </summary>
    Friend WithEvents RowNumberLabel227 As Framework.UI.JalnorexLabel
    Friend WithEvents RowNumberLabel26 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' In each txtMino row, suffixes 2 and 3 are JalnorexResultNumericEditor while 1, 4 and 5 are
    ''' JalnorexNumericEditor, so the editors in one row do not all share a field type.
    ''' </summary>
    Friend WithEvents txtMinoShityoson2 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtMinoShityoson5 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtMinoShityoson1 As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Four lblMainasu labels, 11 to 14, sit beside the five txtMino editors, so their count does
    ''' not match the editors one to one.
    ''' </summary>
    Friend WithEvents lblMainasu11 As Framework.UI.JalnorexLabel
    Friend WithEvents txtMinoShityoson4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblMainasu14 As Framework.UI.JalnorexLabel
    Friend WithEvents txtMinoShityoson3 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblMainasu13 As Framework.UI.JalnorexLabel
    Friend WithEvents lblMainasu12 As Framework.UI.JalnorexLabel

#Region "Member"

    ''' <summary>明細最大件数</summary>
    Private Const MeisaiMaxNumber As Integer = 24

    ''' <summary>明細Grid列数</summary>
    Private Const MeisaiColCount As Integer = 7

    ''' <summary>ソート順（金額）</summary>
    Private Const SortKingaku As Integer = 3

    ''' <summary>ソート順（２行目）</summary>
    Private Const Sort2Gyoume As Integer = 7

    ''' <summary>一行高さ</summary>
    Private Const LineHeight As Integer = 40

    ''' <summary>ページ送りボタン押下による移動量（1ページ目）</summary>
    Private Const Scroll1stValue As Integer = 0
    ''' <summary>ページ送りボタン押下による移動量（2ページ目）</summary>
    Private Const Scroll2ndValue As Integer = 460
    ''' <summary>ページ送りボタン押下による移動量（3ページ目）</summary>
    Private Const Scroll3rdValue As Integer = 940
    ''' <summary>ページ送りボタン押下による基本移動量</summary>
    Private Const ScrollBaseValue As Integer = 141
    ''' <summary>ページ送りボタンスクロールバー最大値</summary>
    Private Const ScrollMaxValue As Integer = 1724

    ''' <summary>被参照ガイドの Observer</summary>
    Private guiKubunObserver As HtsGuideObserver

#End Region

#Region "消さないよう印刷用のメンバー変数を作成               内部ロジック"
#End Region
End Class
