Option Strict Off
Imports Jalnorex.Pap05.Framework.Library.Application
Imports Jalnorex.Pap05.Framework.Data.Base.DataClass
Imports Jalnorex.Pap05.Framework.UI.JalnorexUtilities
Imports Jalnorex.Pap05.Framework.UI.Utilities
Imports Jalnorex.Pap05.Framework.UI.Utilities.ExcelIFUtilities

Imports ComDefine = Jalnorex.Pap05.Hts.UI2025.HtsComDefine
Imports ReportUtil = Jalnorex.Pap05.Hts.UI2025.HtsReportUtilities
Imports Template4Col6Row = Jalnorex.Pap05.Hts.UI2025.Hts4Col6RowTemplate
Imports Template4Col7Row = Jalnorex.Pap05.Hts.UI2025.Hts4Col7RowTemplate
Imports Template4Col8Row = Jalnorex.Pap05.Hts.UI2025.Hts4Col8RowTemplate
Imports Template4Col9Row = Jalnorex.Pap05.Hts.UI2025.Hts4Col9RowTemplate
Imports Template5Col6Row = Jalnorex.Pap05.Hts.UI2025.Hts5Col6RowTemplate
Imports Template5Col7Row = Jalnorex.Pap05.Hts.UI2025.Hts5Col7RowTemplate
Imports Template5Col8Row = Jalnorex.Pap05.Hts.UI2025.Hts5Col8RowTemplate
Imports Template5Col9Row = Jalnorex.Pap05.Hts.UI2025.Hts5Col9RowTemplate
Imports Template5Col10Row = Jalnorex.Pap05.Hts.UI2025.Hts5Col10RowTemplate
Imports Template5Col11Row = Jalnorex.Pap05.Hts.UI2025.Hts5Col11RowTemplate
Imports Template5Col12Row = Jalnorex.Pap05.Hts.UI2025.Hts5Col12RowTemplate

Imports Template6Col6Row = Jalnorex.Pap05.Hts.UI2025.Hts6Col6RowTemplate
Imports Template6Col7Row = Jalnorex.Pap05.Hts.UI2025.Hts6Col7RowTemplate
Imports Template6Col8Row = Jalnorex.Pap05.Hts.UI2025.Hts6Col8RowTemplate
Imports Template6Col9Row = Jalnorex.Pap05.Hts.UI2025.Hts6Col9RowTemplate
Imports Template6Col10Row = Jalnorex.Pap05.Hts.UI2025.Hts6Col10RowTemplate
Imports Template6Col11Row = Jalnorex.Pap05.Hts.UI2025.Hts6Col11RowTemplate
Imports Template6Col12Row = Jalnorex.Pap05.Hts.UI2025.Hts6Col12RowTemplate

Imports Template7Col6Row = Jalnorex.Pap05.Hts.UI2025.Hts7Col6RowTemplate
Imports Template7Col7Row = Jalnorex.Pap05.Hts.UI2025.Hts7Col7RowTemplate
Imports Template7Col8Row = Jalnorex.Pap05.Hts.UI2025.Hts7Col8RowTemplate
Imports Template7Col9Row = Jalnorex.Pap05.Hts.UI2025.Hts7Col9RowTemplate
Imports Template7Col10Row = Jalnorex.Pap05.Hts.UI2025.Hts7Col10RowTemplate
Imports Template7Col11Row = Jalnorex.Pap05.Hts.UI2025.Hts7Col11RowTemplate
Imports Template7Col12Row = Jalnorex.Pap05.Hts.UI2025.Hts7Col12RowTemplate

Imports Template8Col6Row = Jalnorex.Pap05.Hts.UI2025.Hts8Col6RowTemplate
Imports Template8Col7Row = Jalnorex.Pap05.Hts.UI2025.Hts8Col7RowTemplate
Imports Template8Col8Row = Jalnorex.Pap05.Hts.UI2025.Hts8Col8RowTemplate
Imports Template8Col9Row = Jalnorex.Pap05.Hts.UI2025.Hts8Col9RowTemplate
Imports Template8Col10Row = Jalnorex.Pap05.Hts.UI2025.Hts8Col10RowTemplate
Imports Template8Col11Row = Jalnorex.Pap05.Hts.UI2025.Hts8Col11RowTemplate
Imports Template8Col12Row = Jalnorex.Pap05.Hts.UI2025.Hts8Col12RowTemplate

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmHtsC06x05x06x03_Old
    Inherits frmHtsTreePageBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because the class is marked DesignerGenerated, the Windows Forms designer maintains these
    ''' declarations, and hand edits here may be overwritten when the form is next saved in the
    ''' designer. WithEvents turns each field into a property, so any handler attached with a
    ''' Handles clause follows the object the field holds: assigning a new control detaches the
    ''' handlers from the old one and attaches them to the new one. Friend access lets other code in
    ''' the same assembly reach each control directly.
    ''' </summary>
    Friend WithEvents lblHikazeiKojogaku2 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The numeric suffixes in this group do not follow declaration order (13, 12, 11, 9, 8 and so
    ''' on), so a declaration's position here says nothing about which control it is.
    ''' </summary>
    Friend WithEvents lblHikazeiKojogaku13 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHikazeiKojogaku12 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHikazeiKojogaku11 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHikazeiKojogaku9 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHikazeiKojogaku8 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHikazeiKojogaku7 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHikazeiKojogaku5 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHikazeiKojogaku4 As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' This field and lblHikazeiKojogaku2 are JalnorexLabel, while the other lblHikazeiKojogaku
    ''' fields are JalnorexTransparentLabel, so code that handles the whole group in one way has to
    ''' allow for both types.
    ''' </summary>
    Friend WithEvents lblHikazeiKojogaku10 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' With Option Strict Off, assigning an object of another control type to one of these typed
    ''' fields still compiles through implicit narrowing and fails only at run time with an
    ''' InvalidCastException. A change to a declared type here must therefore match every place the
    ''' field is assigned.
    ''' </summary>
    Friend WithEvents lblKeizokuKoyoshaHikakuKyuyoShikyuGaku4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKeizokuKoyoshaHikakuKyuyoShikyuGaku6 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKeizokuKoyoshaHikakuKyuyoShikyuGaku5 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblTokuteiKikanJigyoNendoTsukisu3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblSashihikiGaku5 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblSashihikiGaku4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblSashihikiGaku3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblRodoshaHakenKojogaku4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblRodoshaHakenKojogaku3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHikazeiGasKyokyugyoGaku4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHikazeiGasKyokyugyoGaku3 As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' These two fields are named by type and counter, unlike the others, so their names say
    ''' nothing of their role. Renaming any WithEvents field here also breaks every Handles clause
    ''' that names it, because Handles binds to the field name at compile time.
    ''' </summary>
    Friend WithEvents JalnorexLine39 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLabel1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoYoshikiKbn As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This is the only combo editor on the page, and lblJigyoYoshikiKbn is declared just before
    ''' it.
    ''' </summary>
    Friend WithEvents cboJigyoYoshikiKbn As Framework.UI.JalnorexComboEditor

#Region "フィールド"
    ''' <summary>
    ''' 法人・個人・連結区分
    ''' </summary>
    Private isHojinKojinRendoKbn As Boolean

    ''' <summary>
    ''' Like every Boolean field, this starts as False. It stays False until code in the class
    ''' assigns it.
    ''' </summary>
    Private IsRendoCheck As Boolean
#End Region

#Region "Type定義"

    ''' <summary>
    ''' Until it is assigned, this field holds the default value of strJigyoYoshikiKbn. Code that
    ''' reads it before the first assignment sees that default rather than a selected value.
    ''' </summary>
    Private nowJigyoYoshikiKbn As strJigyoYoshikiKbn
    ''' <summary>
    ''' This starts as False, so any check of it before the first assignment takes the False branch.
    ''' </summary>
    Private isPageAfterSelect As Boolean
#End Region

End Class
