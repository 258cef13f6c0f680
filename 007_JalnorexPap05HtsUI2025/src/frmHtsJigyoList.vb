' Declares the controls of the frmHtsJigyoList page, a form derived from
' frmHtsNoufuListTreePageBase, and handles its construction and disposal. The constructor runs
' InitializeComponent before anything else. The WithEvents control fields declared here hold
' Nothing until they are assigned, so no code may reach them earlier. Disposal releases the
' components container only on an explicit Dispose call, and it always passes control on to the
' base class. Two Decimal constants give numeric values a range that is symmetric around zero.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Common2.UI
Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway
Imports Jalnorex.Pap05.Gsk.Data
Imports GrapeCity.Win.MultiRow
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.WorkBook

<ClassVersionAttribute("11.4.3")>
Partial Public Class frmHtsJigyoList
    Inherits frmHtsNoufuListTreePageBase

    ''' <summary>
    ''' Each control is declared WithEvents, so Handles clauses in the class can bind to its events.
    ''' Assigning a new instance to one of these fields moves those handlers from the old object to
    ''' the new one. Friend access lets other code in the same assembly reach the controls directly.
    ''' </summary>
    Friend WithEvents JalnorexLine1 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine18 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine19 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine20 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine21 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine22 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine23 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine24 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine25 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine26 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' Pap05 here resolves through the enclosing Jalnorex namespace, so these declarations name the
    ''' same types as the fully qualified ones above.
    ''' </summary>
    Friend WithEvents JalnorexLine28 As Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine29 As Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine27 As Pap05.Framework.UI.JalnorexLine
    Friend WithEvents gpbKoteiGuide As Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblTitle As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine51 As Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine52 As Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine53 As Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine58 As Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' Two panels share the JigyozeiTodofukenminzeiUtiwake base name, one with suffix 2 and one
    ''' with suffix 1, and so does the MultiRow sheet declared with them. If one is renamed, every
    ''' reference to it must be renamed too, because the WithEvents names are what Handles clauses
    ''' bind to.
    ''' </summary>
    Friend WithEvents pnlJigyozeiTodofukenminzeiUtiwake2 As Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents txtTodofukenMei As Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblKei As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTodofukenminzei As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtKintoWarigaku1 As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKintoWarigaku2 As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKintoWarigaku3 As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKintoWarigaku As Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Three editors use JalnorexResultNumericEditor: txtHojinzeiWarigaku6, txtJigyozei6 and
    ''' txtKintoWarigaku6, which is declared further down. The other numbered editors, including
    ''' txtKei6 and txtTodofukenminzei6, are JalnorexNumericEditor. Code that treats all the index-6
    ''' fields the same way must allow for both types.
    ''' </summary>
    Friend WithEvents txtHojinzeiWarigaku6 As Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtHojinzeiWarigaku1 As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHojinzeiWarigaku2 As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHojinzeiWarigaku3 As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblHojinzeiWarigaku As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtJigyozei6 As Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblJigyozei As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblUtiwake As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtJigyozei1 As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyozei2 As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyozei3 As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyozei4 As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyozei5 As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents pnlJigyozeiTodofukenminzeiUtiwake1 As Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents dgdJigyozeiTodofukenminzeiUtiwake As Pap05.Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents pnlMeisaiNo As Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents txtMeisaiNo As Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblMeisaiNo As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtTodofukenminzei5_2 As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTodofukenminzei5_1 As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTodofukenminzei4 As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTodofukenminzei3_2 As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTodofukenminzei3_1 As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTodofukenminzei1 As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTodofukenminzei2 As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKintoWarigaku6 As Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKei6 As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKei5_2 As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKei5_1 As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKei4 As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKei3_2 As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKei3_1 As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKei1 As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKei2 As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTodofukenminzei6 As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblGokei As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine30 As Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' The Gokei editors cover only indices 1, 2, 4 and 6, and there is no field for 3 or 5. Code
    ''' that addresses them by number must skip those two.
    ''' </summary>
    Friend WithEvents txtGokei1 As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine31 As Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine32 As Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtGokei2 As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine33 As Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine34 As Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtGokei4 As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine35 As Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine36 As Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtGokei6 As Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine37 As Pap05.Framework.UI.JalnorexLine
    Friend WithEvents pnlGokei As Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine38 As Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine39 As Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine40 As Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine41 As Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine42 As Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine43 As Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine44 As Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine45 As Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine46 As Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine47 As Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblTyukanNofugaku2 As Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNenzeigaku2 As Pap05.Framework.UI.JalnorexLabel

#Region "フォームの定数"

    '　最大、最小値
    Private Const MaxValue As Decimal = 99999999999D
    ''' <summary>
    ''' MinValue is exactly the negation of MaxValue, each with eleven nines, so the allowed range
    ''' is symmetric. For example, 100000000000 and -100000000000 both lie just outside it. The D
    ''' suffix makes both bounds Decimal literals, so they are held exactly with no floating-point
    ''' rounding.
    ''' </summary>
    Private Const MinValue As Decimal = -99999999999D

#End Region
#Region "メンバ変数"
    'メニューからも呼び出されることがあるための対応
    Private OverWriteCheckedChangedFlag As Boolean

#End Region

    ''' <summary>
    ''' InitializeComponent runs first because the WithEvents fields stay Nothing until they are
    ''' assigned. Any setup added to this constructor must come after that call, or it will hit a
    ''' null reference.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call; when called from a finalizer it is
        ' False, and managed objects such as components must be left alone. AndAlso
        ' short-circuits, so components is checked only when disposing is True, and a form with no
        ' registered components skips the call.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This call sits outside the If so that the base class can release its own resources on
        ' both the explicit path and the finalizer path. Without it, the base form's cleanup would
        ' never run.
        MyBase.Dispose(disposing)
    End Sub

End Class
