' Declares the designer-held part of a form that derives from frmHtsTreePageBase: its control
' fields, a default row count, a guide-observer field and a Boolean flag, plus the constructor and
' the Dispose override. The constructor runs InitializeComponent first, and the control fields
' have no initial values, so they stay Nothing until that call assigns them; any setup added to
' the constructor belongs after it. The grid is held as an ElTabelle WorkBook together with a
' separate framework sheet field, alongside the numeric editors, labels, lines and panels.
' Disposal releases the components container only on an explicit dispose, and then always hands
' off to the base class.
Option Explicit On
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.UI.Attribute
Imports Jalnorex.Pap05.Framework.UI.Util
Imports Jalnorex.Pap05.Framework.UI.User
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Data.User
Imports Jalnorex.Pap05.Hts.Data2025.User
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025.User
Imports Jalnorex.Pap05.Gsk.Data
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Services
Imports GrapeCity.Win.MultiRow
Imports Jalnorex.Pap05.Framework.Report.Engine

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmHtsSaigaiSonshitsu
    Inherits frmHtsTreePageBase

    '''<summary>
    '''Required by the Windows Form Designer
    '''</summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field is WithEvents, so any Handles clause on it is attached when a control is
    ''' assigned and is detached from the old instance when the field is reassigned. Friend lets
    ''' other code in the same assembly reach these controls directly.
    ''' </summary>
    Friend WithEvents pnlSaigaiSonshitsuMeisaiFooter As Framework.UI.JalnorexPanel
    Friend WithEvents txtHokenKinOrSongaiBaishoKinTotal As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine15 As Framework.UI.JalnorexLine
    Friend WithEvents txtSonshitsuGakuTotal As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTokubetsuKanjoTotalGedan As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine7 As Framework.UI.JalnorexLine
    Friend WithEvents txtHigaiBoshiGakuTotal As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHigaiKaifukuHiyouGakuTotal As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHigaiKaifukuGakuTokubetsuKanjoJodan As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine6 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Framework.UI.JalnorexLine
    Friend WithEvents lblTokubetsuKanjo As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine3 As Framework.UI.JalnorexLine
    Friend WithEvents txtShisanMesshitsuGakuTotal As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTokubetsuKanjoTotal As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine21 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine27 As Framework.UI.JalnorexLine
    Friend WithEvents txtTokubetsuKanjoTotalJodan As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine12 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine19 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine14 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine24 As Framework.UI.JalnorexLine
    Friend WithEvents txtHigaiKaifukuGakuTokubetsuKanjoGedan As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine23 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine22 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine20 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine16 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine30 As Framework.UI.JalnorexLine
    Friend WithEvents pnlSaigaiSonshitsuMeisaiHeader As Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine2 As Framework.UI.JalnorexLine
    Friend WithEvents lblHokenKinOrSongaiBaishoKinGaku3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHokenKinOrSongaiBaishoKinGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHokenKinOrSongaiBaishoKinGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSonshitsuGakuTotal As Framework.UI.JalnorexLabel
    Friend WithEvents lblHigaiBoshiGaku5 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHigaiBoshiGaku4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHigaiBoshiGaku3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHigaiBoshiGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHigaiBoshiGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHigaiKaifukuHiyouGaku4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHigaiKaifukuHiyouGaku3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHigaiKaifukuHiyouGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHigaiKaifukuHiyouGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShisanMesshitsuGaku3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShisanMesshitsuGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSonshitsuGaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblSaigaiMaeChoboGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSaigaiMaeChoboGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine56 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine26 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine1 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine61 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine62 As Framework.UI.JalnorexLine
    Friend WithEvents lblShisanShurui As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine4 As Framework.UI.JalnorexLine
    Friend WithEvents lblShisanMesshitsuGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents pnlSaigaiSonshitsuMeisai As Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine13 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine17 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine18 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' The ElTabelle WorkBook control and the JalnorexSheetEx in the next field are held as two
    ''' separate references, so handlers can be written against either one.
    ''' </summary>
    Friend WithEvents dgdSaigaiSonshitsuMeisai As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents shtSaigaiSonshitsuMeisai As Framework.UI.JalnorexSheetEx
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents gpbKoteiGuide As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' The observer field declared further down is not WithEvents, so unlike this control it cannot
    ''' be the target of a Handles clause; any events it handles must be wired with AddHandler.
    ''' </summary>
    Friend WithEvents guiShurui As Framework.UI.JalnorexGuide
    Friend WithEvents JalnorexLine25 As Framework.UI.JalnorexLine

#Region "定数"

    ''' <summary>新規時のデフォルトの行数</summary>
    Private Const DefaultRowsCount As Integer = 4

#End Region

#Region "メンバー変数"

    ''' <summary>種類-観測者</summary>
    Private guiShuruiObserver As HtsGuideObserver

#End Region

#Region "プロパティ"
    ''' <summary>
    ''' Sits in the property region but is a private field, so only code inside this class can
    ''' change it. The explicit False matches the Boolean default, so the flag starts cleared on
    ''' every new form.
    ''' </summary>
    Private isFunctionShoriKbn As Boolean = False
#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' デフォルトコンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        InitializeComponent()
    End Sub

#End Region

    ''' <summary>
    ''' The debugger steps over this method and treats it as non-user code.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is False when the call comes from the finalizer, and managed objects such as
        ' the container must not be touched then. AndAlso also skips the call when no container
        ' was ever created.
        If disposing AndAlso Not components Is Nothing Then
            ' Disposing the container also disposes every component that was added to it.
            components.Dispose()
        End If
        ' Runs on both paths and runs last, so the base class releases its own resources after
        ' this form's container is gone; leaving it out would skip the base cleanup.
        MyBase.Dispose(disposing)
    End Sub

End Class
