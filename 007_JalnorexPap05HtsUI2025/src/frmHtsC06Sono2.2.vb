Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.UI
Imports System.Data.OleDb
Imports Jalnorex.Pap05.Framework.Data.JalnorexDataAccess
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Gsk.Data
Imports Jalnorex.Pap05.Hts.Data
Imports GrapeCity.Win.MultiRow
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.Input.Forms
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway

Partial Public Class frmHtsC06Sono2
    Inherits frmHtsTreePageBase
    ''' <summary>
    ''' Each field here is Friend, so any code in the same assembly can reach it, and WithEvents, so
    ''' a Handles clause naming it attaches to whatever instance is assigned and detaches from the
    ''' one replaced.
    ''' </summary>
    Friend WithEvents lblTotalChihohojin5 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' lblTotalChihohojin3 and lblTotalChihohojin5 share a name pattern but are separate fields
    ''' with no declared link between them.
    ''' </summary>
    Friend WithEvents lblTotalChihohojin3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The numbers on the JalnorexLine fields do not follow declaration order, since 229 comes
    ''' before 199, and 82 after 200, so a suffix gives no position or sequence.
    ''' </summary>
    Friend WithEvents JalnorexLine196 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine197 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine198 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' The ItemNumberLabel fields are JalnorexTransparentLabel, unlike the JalnorexLabel fields, so
    ''' code that handles labels by declared type must take both types into account.
    ''' </summary>
    Friend WithEvents ItemNumberLabel66 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' This name spells houjin where the nearby label names spell hojin, so a text search needs
    ''' both spellings to find all related members.
    ''' </summary>
    Friend WithEvents txtTotalChihohoujin As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine229 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine199 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine200 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents ItemNumberLabel67 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents txtKasoukeiriKojogaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Of the three lblSashihikiTokubetsuZeiGaku fields, 2 and 4 are JalnorexTransparentLabel and 3
    ''' is JalnorexLabel, so the numbered series does not share one type.
    ''' </summary>
    Friend WithEvents lblSashihikiTokubetsuZeiGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblSashihikiTokubetsuZeiGaku3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiTokubetsuZeiGaku4 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' ItemNumberLabel68 to ItemNumberLabel73 are declared one after another in order, while 77
    ''' appears before 75 and 76 further down.
    ''' </summary>
    Friend WithEvents ItemNumberLabel68 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents ItemNumberLabel69 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents ItemNumberLabel70 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents ItemNumberLabel71 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents ItemNumberLabel72 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents ItemNumberLabel73 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' These six numeric editors share the JalnorexNumericEditor type, so a member that exists on
    ''' one exists on all six.
    ''' </summary>
    Friend WithEvents txtTokiChihohojinUp As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSozeiJoyakuKoujogaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNofusubekiTokubetsuzeigaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtMikomiNofuGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSashihiki As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSashihikiTokubetsuZeiGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblMikomiNofuGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' WithholdingLabel1 is the one field here whose name follows neither the lbl prefix nor the
    ''' ItemNumberLabel pattern, so a search by prefix misses it.
    ''' </summary>
    Friend WithEvents WithholdingLabel1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine82 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents ItemNumberLabel77 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' txtShotokuGaku is a plain JalnorexNumericEditor, like the editors above it and unlike the
    ''' Result editor types declared below.
    ''' </summary>
    Friend WithEvents txtShotokuGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine126 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine140 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtChoshuYuyoZeiGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents ItemNumberLabel75 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents ItemNumberLabel76 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' lblKanpuSeikyu is spelled with np, while the refund bank editors below are spelled Kampu
    ''' with mp and txtKanpuchukanNofuGaku again with np, so searches must cover both spellings.
    ''' </summary>
    Friend WithEvents lblKanpuSeikyu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine172 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' The refund bank fields and txtKanpuchukanNofuGaku use the Result editor types, while the
    ''' extension and return type fields use the plain text editor. Code that reaches them must
    ''' use members that exist on the declared type.
    ''' </summary>
    Friend WithEvents txtKampuKinyuBankName As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtKampuKinyuShitenName As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents lblBank As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShiten As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtKampuKinyuYokinName As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtKampuKinyuKozaNumber As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
    ''' <summary>
    ''' txtKanpuchukanNofuGaku is the one numeric field declared as JalnorexResultNumericEditor, so
    ''' code that loops over numeric editors by declared type does not reach it without a separate
    ''' case.
    ''' </summary>
    Friend WithEvents txtKanpuchukanNofuGaku As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblHojinKingaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' txtHeadKimatsuKobetsuShihonKingaku and txtHojinZei return to the plain JalnorexNumericEditor
    ''' type after the Result editors above.
    ''' </summary>
    Friend WithEvents txtHeadKimatsuKobetsuShihonKingaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHojinZei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' The two Encho labels put Encho after the tax name, while the two Encho editors below put it
    ''' first, so matching a label to an editor by name needs both word orders.
    ''' </summary>
    Friend WithEvents lblHojinZeiEncho As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoZeiEncho As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' txtKakuteiDate and txtZanyoZaisamBumpaiDate are JalnorexDateTimeEditor3. txtKaisaniDate,
    ''' txtCalcKikanFr and txtCalcKikanTo are JalnorexDateTimeEditor. Code that handles all the
    ''' date fields together must allow for the two types.
    ''' </summary>
    Friend WithEvents txtKakuteiDate As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtKaisaniDate As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor
    Friend WithEvents txtZanyoZaisamBumpaiDate As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents lblEnchoUmu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZanyoZaisamBumpaiDate1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' txtEnchoJigyoZei and txtEnchoHojinZei are declared in the opposite order to lblHojinZeiEncho
    ''' and lblJigyoZeiEncho, so declaration order does not pair editors with labels.
    ''' </summary>
    Friend WithEvents txtEnchoJigyoZei As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtEnchoHojinZei As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblHojinShinkokuShurui As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' txtHojinShinkokuShurui is a JalnorexTextEditor, the same type as the two Encho editors just
    ''' above it.
    ''' </summary>
    Friend WithEvents txtHojinShinkokuShurui As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblChukanShinkokuKikan As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' With Option Strict Off, a member call the declared type does not have still compiles as
    ''' a late-bound call and only fails at run time. Changing any of these field types needs a
    ''' check of every use.
    ''' </summary>
    Friend WithEvents txtCalcKikanFr As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor
    ''' <summary>
    ''' txtCalcKikanTo has the same type as txtCalcKikanFr, so code that compares or copies the two
    ''' can use the same members on both.
    ''' </summary>
    Friend WithEvents txtCalcKikanTo As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor
    ''' <summary>
    ''' JalnorexLine116 and JalnorexLine141 close the list and, like the other line fields, have
    ''' numbers that fall outside the order of their declarations.
    ''' </summary>
    Friend WithEvents JalnorexLine116 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine141 As Jalnorex.Pap05.Framework.UI.JalnorexLine
End Class
