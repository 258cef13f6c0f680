' Declares the designer-managed controls of a page form derived from frmHtsTreePageBase2: lines,
' panels, labels, result and plain text editors, nine radio buttons, two date editors and a phone
' editor. Each control is a Friend WithEvents field, so handlers in the partial class can bind to
' it with Handles clauses, and other code in the assembly can reach it. The constructor must run
' InitializeComponent before these fields are used, and Dispose releases the components container
' before handing off to the base class.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway.Communication
Imports GrapeCity.Win.MultiRow
Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Gsk.Data
Imports Jalnorex.Pap05.Common2.UI
Imports Jalnorex.Pap05.Common.UI

<ClassVersion("10.1.1")> _
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmHtsNofushoChihoHojinZeiInput
    Inherits frmHtsTreePageBase2

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

#Region "Windows フォーム デザイナーで生成されたコード"

    ''' <summary>
    ''' Every control field below is Nothing until it is assigned, and because it is WithEvents,
    ''' assigning a new instance moves any Handles-bound event handlers from the old instance to the
    ''' new one.
    ''' </summary>
    Friend WithEvents JalnorexLine4 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine29 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine30 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine31 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents pnlChihoNofusho2 As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents pnlChihoNofusho3 As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents lblKeisho As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblChihoNofushoName4 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblChihoNofushoName3 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblChihoNofushoAddress4 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblChihoNofushoAddress3 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents txtChihoNofushoZeimushoNumber As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
    ''' <summary>
    ''' Whether these nine buttons exclude one another depends on the container they are placed in,
    ''' since WinForms radio buttons are grouped by their parent control.
    ''' </summary>
    Friend WithEvents optKashoshinkoku As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optChukan As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKakutei As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optShusei As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKosei As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKettei As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSonota As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optFunofu As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optMushinkoku As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents txtChihoNofushoName As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtChihoNofushoAddress1 As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtChihoNofushoAddress2 As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
    ''' <summary>
    ''' The From and To dates both use JalnorexDateTimeEditor2. Any code comparing the two should
    ''' read both through the same editor API.
    ''' </summary>
    Friend WithEvents txtChihoNofushoFromNoki As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor2
    Friend WithEvents txtChihoNofushoToNoki As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor2
    Friend WithEvents lblZei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine32 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblChihoNofushoNofushoNumber As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine33 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtChihoNofushoNofushoNumber As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtChihoNofushoTel As Jalnorex.Pap05.Framework.UI.JalnorexTelEditor

#End Region

#Region " メンバー定数 "
#End Region

#Region "メンバー変数"
    ''' <summary>
    ''' Starts False for each new form. It is a single flag, not a counter, so nested code that sets
    ''' and clears it would also clear it for the outer caller.
    ''' </summary>
    Private isSettingData As Boolean = False

#End Region

#Region " コンストラクタ "
    ''' <summary>
    ''' InitializeComponent has to run first, because until then every control field above is
    ''' Nothing and any access to one would throw NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
#End Region

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes the base Dispose run even if disposing the container throws, so
        ' base-class resources are still released.
        Try
            ' Owned components are released only on an explicit Dispose (disposing True), not on
            ' the finalizer path. The IsNot Nothing check covers a container that was never
            ' assigned.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

#Region " 共通処理メソッド "
#End Region

End Class
