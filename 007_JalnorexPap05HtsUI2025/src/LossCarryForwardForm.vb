' Declares the fields of a tree-page form derived from frmHtsTreePageBase: a private component
' container, Friend WithEvents labels and numeric editors, one multi-row sheet, a string code
' constant, a guide observer and five fixed vertical pixel offsets. The offsets rise strictly from
' 0 through 290, 729 and 1012 to 1221, so they give an ordered set of positions from top to
' bottom. Any other part of this partial class shares these fields, because every part compiles
' into the same class.
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Report.Engine

Imports Jalnorex.Pap05.Hts.Data2025

<ClassVersionAttribute("11.4.1")> _
Partial Public Class frmHtsB11x01x02
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Private IContainer for components the form owns; the controls below are Friend instead, so
    ''' any code in the same assembly can reach them directly.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Each Friend WithEvents field lets any method in this partial class attach handlers through a
    ''' Handles clause, and assigning a new control to the field moves those handlers onto that
    ''' control.
    ''' </summary>
    Friend WithEvents lblSaikenKojoTotalTo1203311 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Numeric editors are declared as JalnorexNumericEditor, separate from their JalnorexLabel
    ''' captions; a label and an editor that share a base name, like these two, differ only in
    ''' prefix and trailing digit.
    ''' </summary>
    Friend WithEvents txtSaikenKojoTotalTo120331 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKimatsuIkkatsuTotalTo1203313 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKimatsuIkkatsuTotalTo1203312 As Framework.UI.JalnorexLabel
    Friend WithEvents txtKuriireLimitChokaGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKuriireLimitChokaGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKuriireLimitChokaGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKuriireLimitGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKuriireLimitGaku1 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Four labels share this base name with suffixes 1 to 4, and the single editor with that base
    ''' name is declared after them.
    ''' </summary>
    Friend WithEvents lblKojogoKimatsuIkkatsuChoboTotal4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKojogoKimatsuIkkatsuChoboTotal3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKojogoKimatsuIkkatsuChoboTotal2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKojogoKimatsuIkkatsuChoboTotal1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtKojogoKimatsuIkkatsuChoboTotal As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblHoteiKuriireRitsu As Framework.UI.JalnorexLabel
    Friend WithEvents lblKuriireKashidaoreJissekiRitsu2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKuriireKashidaoreJissekiRitsu1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtKimatsuIkkatsuChoboTotal As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKimatsuIkkatsuChoboTotal3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKimatsuIkkatsuChoboTotal2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKimatsuIkkatsuChoboTotal1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblToukiKuriireGaku As Framework.UI.JalnorexLabel
    Friend WithEvents txtToukiKuriireGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKashidaoreJissekiRitsu As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Labels here are declared in descending suffix order (4 to 1), so declaration order does not
    ''' follow suffix order.
    ''' </summary>
    Friend WithEvents lblKashidaoreJissekiRitsu4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKashidaoreJissekiRitsu3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKashidaoreJissekiRitsu2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKashidaoreJissekiRitsu1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtBefore3YearsKashidaoreSonshitsuTsuki As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblBefore3YearsKashidaoreSonshitsuTsukiwari3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBefore3YearsKashidaoreSonshitsuTsukiwari1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtBefore3YearsJigyoNendo As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtBefore3YearsKashidaoreSonshitsuTsukiwari As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblBefore3YearsKashidaoreSonshitsuTsukiwari2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBefore3YearsKashidaoreSonshitsuTsukiwari4 As Framework.UI.JalnorexLabel
    Friend WithEvents txtBefore3YearsKashidaoreSonshitsuTotal As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblBefore3YearsKashidaoreSonshitsuTotal2 As Framework.UI.JalnorexLabel
    Friend WithEvents txtBefore3YearsKashidaoreSonshitsuNi As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblBefore3YearsKashidaoreSonshitsuRo1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtBefore3YearsKashidaoreSonshitsuRo As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtBefore3YearsKimatsuIkkatsuChoboNenwari As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblBefore3YearsKimatsuIkkatsuChoboNenwari1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBefore3YearsKimatsuIkkatsuChoboNenwari3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBefore3YearsKimatsuIkkatsuChoboNenwari2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBefore3YearsKimatsuIkkatsuChoboTotal2 As Framework.UI.JalnorexLabel
    Friend WithEvents txtBefore3YearsKimatsuIkkatsuChoboTotal As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblBefore3YearsKimatsuIkkatsuChoboTotal1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtKimatsuIkkatsuTotalTo120331 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblEn7 As Framework.UI.JalnorexLabel
    Friend WithEvents lblEn6 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This is the only grid-type control in the declarations; every other field above is a single
    ''' label or numeric editor.
    ''' </summary>
    Friend WithEvents dgdIkkatsuHyokaKinsenSaikenMeisai As Framework.UI.JalnorexMultiRowSheetEx

#Region "変数宣言"

    ''' <summary>
    ''' Held as the String "1", not a number, so any comparison against it is a text comparison.
    ''' </summary>
    Private Const HiChushoHojin As String = "1"

    ''' <summary>科目ガイドObserver </summary>
    Private guiKamokuObserver As HtsGuideObserver

    ''' <summary> 0ピクセル位置 </summary>
    Private Const ScrollTop As Integer = 0

    ''' <summary> 290ピクセル位置 </summary>
    Private Const Scroll2nd As Integer = 290

    ''' <summary> 729ピクセル位置 </summary>
    Private Const Scroll3rd As Integer = 729

    ''' <summary> 1012ピクセル位置 </summary>
    Private Const Scroll4th As Integer = 1012

    ''' <summary> 1221ピクセル位置 </summary>
    Private Const ScrollBottom As Integer = 1221

#End Region

End Class
