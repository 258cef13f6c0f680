' Declares the controls of a form page derived from frmHtsTreePageBase and manages their lifetime.
' The controls include labels, lines, panels, a group box, numeric editors and a GrapeCity
' ElTabelle workbook with a sheet. The control fields have no initializers here, so they stay
' Nothing until the designer setup assigns them, and the constructor runs that setup first.
' Dispose releases the shared components container and then always passes control to the base
' class, even when releasing the container fails.
Imports Jalnorex.Pap05.Framework.Library

''' <summary>
''' B06形式_法人税確定申告書別表１２（１７)_寄附金額の損金算入に関する明細書
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.Jalnorex.Pap05.Framework.Library.Attribute.ClassVersion("11.4.0")> _
Partial Public Class frmHtsB06x03fx01
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets handlers in this class bind with Handles clauses. Assigning a new
    ''' control to any of these fields moves those handlers to the new instance. Friend scope lets
    ''' other code in the same assembly reach each control directly.
    ''' </summary>
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiRyuhoZenkiHaito1 As Framework.UI.JalnorexLabel
    Friend WithEvents gpbKoteiGuide As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblJigyoshoName As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine3 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine1 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Framework.UI.JalnorexLine
    Friend WithEvents lblKimatsuJugyoshaSu1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblAddress As Framework.UI.JalnorexLabel
    Friend WithEvents lbltxtKimatsuJugyoshaSu2 As Framework.UI.JalnorexLabel
    Friend WithEvents lbltxtKimatsuJugyoshaSu1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine5 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Framework.UI.JalnorexLine
    Friend WithEvents lblYen1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsu As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine8 As Framework.UI.JalnorexLine
    Friend WithEvents lblKojoGendogaku As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine9 As Framework.UI.JalnorexLine
    Friend WithEvents lblCol5 As Framework.UI.JalnorexLabel
    Friend WithEvents lblCol4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblCol3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblCol2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblCol1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine15 As Framework.UI.JalnorexLine
    Friend WithEvents lblKojoGendogakuShichosonZei As Framework.UI.JalnorexLabel
    Friend WithEvents lblKojoGendogakuDofukenZei As Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsuShichosonZei As Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsuDofukenZei As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine11 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Framework.UI.JalnorexLine
    Friend WithEvents pnlKojoGendogakuMeisaisho As Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine17 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' This is the GrapeCity ElTabelle grid control, and the sheet in the next field is declared
    ''' separately. The declarations do not tie the two together, so they are only linked where they
    ''' are assigned.
    ''' </summary>
    Friend WithEvents dgdKojoGendogakuMeisaisho As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents shtKojoGendogakuMeisaisho As Framework.UI.JalnorexSheetEx
    Friend WithEvents pnlKojoGendogakuMeisaiHeader As Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine58 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine56 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine61 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine62 As Framework.UI.JalnorexLine
    Friend WithEvents pnlKojoGendogakuMeisaiHooter As Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine19 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine14 As Framework.UI.JalnorexLine
    Friend WithEvents lblTotal As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine20 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine22 As Framework.UI.JalnorexLine
    Friend WithEvents txtTotalDofukenZei As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine7 As Framework.UI.JalnorexLine
    Friend WithEvents txtTotalShichosonZei As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine24 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine23 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine21 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine16 As Framework.UI.JalnorexLine
    Friend WithEvents lblYen3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblYen2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblPercent2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblPercent1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNin2 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine30 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine25 As Framework.UI.JalnorexLine
    Friend WithEvents lblNo2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo28 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine18 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine26 As Framework.UI.JalnorexLine
    Friend WithEvents lblNin1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine27 As Framework.UI.JalnorexLine
    Friend WithEvents txtKimatsuJugyoshaSu As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKimatsuJugyoshaSu2 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' These two use the result editor type, not the plain numeric editor used by the totals and
    ''' the count entry above. Code that handles all editors alike must allow for both classes.
    ''' </summary>
    Friend WithEvents txtTotalKimatsuJugyoshaSu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtHojinzeiKojoGendogaku As Framework.UI.JalnorexResultNumericEditor

    ''' <summary>
    ''' These are compile-time constants private to this class, including its other partial parts.
    ''' The values 25 and 3 are substituted at each use, so editing them here changes every place in
    ''' the class that reads them.
    ''' </summary>
    Private Const DefaultRowsCount As Integer = 25
    Private Const SheetStartKoban As Integer = 3

    ''' <summary>
    ''' InitializeComponent runs before anything else, so the designer setup is complete before the
    ''' caller receives the form.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' disposing is True only on an explicit Dispose call. On the finalizer path it is
            ' False, and managed objects such as components must not be touched then. The Nothing
            ' check covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This sits in Finally so the base form still frees its own resources even if
            ' releasing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
