Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library

Partial Public Class frmHtsC06x02x05
    Inherits frmHtsTreePageBase

#Region "Form Designer"

    ''' <summary>
    ''' WithEvents lets Handles clauses in this partial class bind to these editors. Assigning a new
    ''' instance to one of these fields moves the bound handlers to the new control, so swap
    ''' controls by assigning the field.
    ''' </summary>
    Friend WithEvents txtTokiKojoGaku03 As JalnorexNumericEditor
    ''' <summary>
    ''' Each editor field holds Nothing until something assigns it a control, so any member access
    ''' before then throws NullReferenceException. Friend access lets any code in the same assembly,
    ''' not only this partial class, read or reassign these fields.
    ''' </summary>
    Friend WithEvents txtTokiKojoGaku04 As JalnorexNumericEditor
    Friend WithEvents txtKojoMisaiGaku01 As JalnorexNumericEditor
    Friend WithEvents txtKojoMisaiGaku09 As JalnorexNumericEditor
    Friend WithEvents txtKojoMisaiGaku08 As JalnorexNumericEditor
    Friend WithEvents txtKojoMisaiGaku05 As JalnorexNumericEditor
    Friend WithEvents txtKojoMisaiGaku06 As JalnorexNumericEditor
    Friend WithEvents txtKojoMisaiGaku07 As JalnorexNumericEditor
    Friend WithEvents txtKojoMisaiGaku02 As JalnorexNumericEditor
    Friend WithEvents txtKojoMisaiGaku03 As JalnorexNumericEditor
    Friend WithEvents txtKojoMisaiGaku04 As JalnorexNumericEditor
    ''' <summary>
    ''' The two-digit suffix, not the order of declaration, tells the editors of a family apart.
    ''' These are declared 01, then 09 down to 02, and the 10 member is declared further below.
    ''' </summary>
    Friend WithEvents CorporateTaxRefundDeduction01 As JalnorexNumericEditor
    Friend WithEvents CorporateTaxRefundDeduction09 As JalnorexNumericEditor
    Friend WithEvents CorporateTaxRefundDeduction08 As JalnorexNumericEditor
    Friend WithEvents CorporateTaxRefundDeduction07 As JalnorexNumericEditor
    Friend WithEvents CorporateTaxRefundDeduction06 As JalnorexNumericEditor
    Friend WithEvents CorporateTaxRefundDeduction05 As JalnorexNumericEditor
    Friend WithEvents CorporateTaxRefundDeduction04 As JalnorexNumericEditor
    Friend WithEvents CorporateTaxRefundDeduction03 As JalnorexNumericEditor
    Friend WithEvents CorporateTaxRefundDeduction02 As JalnorexNumericEditor
    Friend WithEvents txtTotalKiKojoGaku As JalnorexNumericEditor
    Friend WithEvents txtTokiYokukiKurikoshiGaku As JalnorexNumericEditor
    Friend WithEvents txtTotalYokukiKurikoshiGaku As JalnorexNumericEditor
    ''' <summary>
    ''' The order of these field declarations changes nothing at run time, so the 09, 08, 05, 06,
    ''' 07, 02, 03, 04 sequence can be rearranged freely.
    ''' </summary>
    Friend WithEvents txtYokukiKurikoshiGaku09 As JalnorexNumericEditor
    Friend WithEvents txtYokukiKurikoshiGaku08 As JalnorexNumericEditor
    Friend WithEvents txtYokukiKurikoshiGaku05 As JalnorexNumericEditor
    Friend WithEvents txtYokukiKurikoshiGaku06 As JalnorexNumericEditor
    Friend WithEvents txtYokukiKurikoshiGaku07 As JalnorexNumericEditor
    Friend WithEvents txtYokukiKurikoshiGaku02 As JalnorexNumericEditor
    Friend WithEvents txtYokukiKurikoshiGaku03 As JalnorexNumericEditor
    Friend WithEvents txtYokukiKurikoshiGaku04 As JalnorexNumericEditor
    Friend WithEvents txtTotalTokiKojoGaku As JalnorexNumericEditor
    Friend WithEvents txtTotalKojoMisaiGaku As JalnorexNumericEditor
    Friend WithEvents txtTokiKojoMisaiGaku As JalnorexNumericEditor
    ''' <summary>
    ''' Typed as JalnorexResultNumericEditor, unlike the other amount editors. Any member called on
    ''' it must exist on that type.
    ''' </summary>
    Friend WithEvents txtTokiKojoKampuHojinZei As JalnorexResultNumericEditor
    ''' <summary>
    ''' This editor is declared as JalnorexNumericEditor while txtTokiKojoKampuHojinZei above is a
    ''' JalnorexResultNumericEditor. Code that handles both through one variable needs a type the
    ''' two share.
    ''' </summary>
    Friend WithEvents txtTotalKojoKampuHojinZei As JalnorexNumericEditor
    ''' <summary>
    ''' Which controls each panel contains is decided wherever controls are added to it, not by
    ''' these declarations.
    ''' </summary>
    Friend WithEvents pnlMeisai As JalnorexPanel
    Friend WithEvents pnlHeader As JalnorexPanel
    ''' <summary>
    ''' The line and label fields are WithEvents too. The keyword only has an effect when some
    ''' Handles clause names the field, and otherwise the field acts as a plain reference.
    ''' </summary>
    Friend WithEvents JalnorexLine34 As JalnorexLine
    Friend WithEvents JalnorexLine29 As JalnorexLine
    Friend WithEvents JalnorexLine33 As JalnorexLine
    Friend WithEvents JalnorexLine20 As JalnorexLine
    Friend WithEvents YenLabel06 As JalnorexLabel
    Friend WithEvents YenLabel03 As JalnorexLabel
    Friend WithEvents YenLabel07 As JalnorexLabel
    Friend WithEvents YenLabel05 As JalnorexLabel
    Friend WithEvents YenLabel04 As JalnorexLabel
    Friend WithEvents JalnorexLine16 As JalnorexLine
    Friend WithEvents PriorPeriodDeductionAmount10 As JalnorexNumericEditor
    Friend WithEvents txtYokukiKurikoshiGaku10 As JalnorexNumericEditor
    Friend WithEvents txtTokiKojoGaku10 As JalnorexNumericEditor
    Friend WithEvents txtKojoMisaiGaku10 As JalnorexNumericEditor
    ''' <summary>
    ''' Both txtJigyoNendo fields are JalnorexDateTimeEditor3 rather than numeric editors, so
    ''' members used on the amount editors can't be assumed on them. 102 is declared before 101,
    ''' which has no effect.
    ''' </summary>
    Friend WithEvents txtJigyoNendo102 As JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendo101 As JalnorexDateTimeEditor3
    Friend WithEvents CorporateTaxRefundDeduction10 As JalnorexNumericEditor
    Friend WithEvents JalnorexLine30 As JalnorexLine
    ''' <summary>
    ''' The Global.-qualified names resolve to the same types as the short names imported at the
    ''' top, so either spelling declares the same control type.
    ''' </summary>
    Friend WithEvents JalnorexLine26 As Global.Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine19 As Global.Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' txtSubTotalYokukiKurikoshiGaku, txtTotalYokukiKurikoshiGaku and
    ''' txtTotalYokukiKurikoshiGakuDojo are three separate fields, and a Handles clause naming one
    ''' of them does not fire for the others.
    ''' </summary>
    Friend WithEvents txtSubTotalYokukiKurikoshiGaku As Global.Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblSubTotal As Global.Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblDojo As Global.Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHojinZeiDojo1 As Global.Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The lblHojinZeiDojo labels are declared 1, 3, 2. The digit is part of the field name and
    ''' says nothing about position.
    ''' </summary>
    Friend WithEvents lblHojinZeiDojo3 As Global.Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHojinZeiDojo2 As Global.Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine114 As Global.Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblDojoSoto As Global.Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The Dojo totals are plain JalnorexNumericEditor fields, the same type as the non-Dojo totals
    ''' above, so the same members apply to both.
    ''' </summary>
    Friend WithEvents txtTotalYokukiKurikoshiGakuDojo As Global.Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTotalKojoMisaiGakuDojo As Global.Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor

#End Region

End Class
