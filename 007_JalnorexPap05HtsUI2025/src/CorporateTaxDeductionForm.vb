' Declares the controls and shared state of a tree-page form derived from frmHtsTreePageBase: an
' ElTabelle WorkBook detail grid, amount editors grouped with their caption labels, a guide, a
' free-text box and line controls. The constants below size that grid at eight columns with five
' detail rows added by default, and make row index 1 the row where focus movement starts. Two
' Boolean flags, IsKeyAction and isShiftTab, carry focus state from one event to the next. One
' stops a key-driven move from firing the focus handler a second time, and the other records
' whether the move goes backwards; both start as False.
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports Microsoft.Office.Interop

<ClassVersion("11.4.1")>
Partial Public Class frmHtsB06x15
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Container for non-visual components in the WinForms designer pattern; as a field it starts
    ''' as Nothing, so any code that walks or disposes it has to test for Nothing first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field here is declared WithEvents, so methods with a Handles clause on these
    ''' names bind to whatever instance the field holds: assigning a new control moves the handlers
    ''' to it, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents grpKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' The line controls are numbered out of sequence (1, 11, 92, 6 and so on), so their numbers
    ''' give no order to rely on; refer to each line by its full name.
    ''' </summary>
    Friend WithEvents JalnorexLine1 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine92 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine22 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine24 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine25 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine37 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine48 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine50 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblFrmTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents pnlHojinKikaiKojyo As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents lblHojinTokuKojo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHojinZenKurikoshi As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKuriShutokuGokei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKuriShutokuKei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblYokuKuriZeiKojoGendoChikaCalc As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The detail grid is an ElTabelle WorkBook, not a framework control. Its API comes from the
    ''' GrapeCity.Win.ElTabelle import, not from the Jalnorex UI types.
    ''' </summary>
    Friend WithEvents dgdMeisai As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents JalnorexLine2 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' Amount editors are declared beside labels that share their name stem with suffixes 1 and 2,
    ''' and for txtShutokuKojoLimit and txtShutokuToukiZeiKijunGaku also 3 and 4; keep the stems
    ''' identical when renaming so each editor stays traceable to its captions.
    ''' </summary>
    Friend WithEvents txtShutokuGakuTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblShutokuGakuTotal2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShutokuGakuTotal1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtShutokuKojoLimit As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblShutokuKojoLimit2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShutokuKojoLimit1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShutokuKojoLimit4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShutokuKojoLimit3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtShutokuToukiZeiKijunGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblShutokuToukiZeiKijunGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShutokuToukiZeiKijunGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Captions for txtShutokuToukiShotokuHojinZei, which is declared at the end of the control
    ''' list and not beside these labels.
    ''' </summary>
    Friend WithEvents lblShutokuToukiShotokuHojinZei2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShutokuToukiShotokuHojinZei1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShutokuToukiZeiKijunGaku3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShutokuToukiZeiKijunGaku4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The YokukiChoka editors follow a row-by-column naming scheme, with row stems Choka1, Choka2,
    ''' SubTotal, ToukiShutoku and Total and column stems ZenkiKurikoshi, ToukiKojo and
    ''' YokukiKurikoshi. Not every pair is declared: Choka1 has ZenkiKurikoshi and ToukiKojo only,
    ''' and Total has YokukiKurikoshi only, so code that builds names from the scheme must skip the
    ''' pairs that have no field.
    ''' </summary>
    Friend WithEvents txtYokukiChokaTotalYokukiKurikoshi As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtYokukiChokaToukiShutokuYokukiKurikoshi As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtYokukiChokaToukiShutokuToukiKojo As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtYokukiChokaToukiShutokuZenkiKurikoshi As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtYokukiChokaSubTotalYokukiKurikoshi As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtYokukiChokaSubTotalToukiKojo As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtYokukiChokaSubTotalZenkiKurikoshi As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtYokukiChoka2YokukiKurikoshi As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtYokukiChoka2ToukiKojo As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtYokukiChoka1ToukiKojo As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtYokukiChoka2ZenkiKurikoshi As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtYokukiChoka1ZenkiKurikoshi As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblYokukiChoka2YokukiKurikoshi1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblYokukiChoka1ToukiKojo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblYokukiChoka1JigyoNendo1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblYokukiChoka1ZenkiKurikoshi1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The stem here is spelled Spacial while txtShutokuToukiSpecialKojoGaku uses Special, so a
    ''' search on one spelling finds only one of the two editors.
    ''' </summary>
    Friend WithEvents txtHojinZeiSpacialKojoGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblHojinZeiSpacialKojoGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHojinZeiSpacialKojoGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZenkiLimitChokaGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZenkiLimitChokaGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtZenkiLimitChokaGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblZenkiKijunZanGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZenkiKijunZanGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtShutokuToukiSpecialKojoGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblShutokuToukiSpecialKojoGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShutokuToukiSpecialKojoGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblMachineGaiyo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The only free-text input declared here; every other editable value is a numeric editor or
    ''' the guide.
    ''' </summary>
    Friend WithEvents txtMachineGaiyo As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents lblYokukiChoka2YokukiKurikoshi2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The guide and its observer, guiShuruiObserver, live in separate fields, so code that
    ''' creates, replaces or clears this control should handle the observer field along with it.
    ''' </summary>
    Friend WithEvents guiShurui As Jalnorex.Pap05.Framework.UI.JalnorexGuide
    ''' <summary>
    ''' This is a JalnorexResultNumericEditor, while most amount fields here are
    ''' JalnorexNumericEditor. Code that treats all amount editors as one type must allow for this
    ''' one.
    ''' </summary>
    Friend WithEvents txtShutokuToukiShotokuHojinZei As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor

#Region "定数・変数定義"

    ''' <summary>シートの列数</summary>
    Private Const ColumnCount As Integer = 8

    ''' <summary>明細行をデフォルトで何行追加するか</summary>
    Private Const DefaultMeisaiCount As Integer = 5

    ''' <summary>フォーカス移動する開始行インデックス</summary>
    Private Const FirstFocusRowIndex As Integer = 1

    ''' <summary>機械装置分類ガイドのObserver(これを消すと機械装置分類ガイドは動かない。)</summary>
    Private guiShuruiObserver As HtsGuideObserver

    ''' <summary>Enter、右矢印でフォーカス移動する際にkeydownイベントで再度gotfocusイベントが発開しないように制御するフラグ</summary>
    Private IsKeyAction As Boolean

    ''' <summary>フォーカス移動が後方なのかを制御するフラグ</summary>
    Private isShiftTab As Boolean

#End Region

End Class
