Imports Jalnorex.Pap05.Hts.UI2025
Namespace Global.Jalnorex.Pap05.Hts.UI2025
<Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("11.4.1")> Partial Public Class frmHtsC06x09
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    ''' <summary>
    ''' In the Windows Forms designer pattern, this container collects the form's non-visual
    ''' components so they can be disposed together with the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field is Friend WithEvents. Assigning a new instance to one of these fields
    ''' moves its Handles-clause handlers to the new object and detaches them from the old one.
    ''' Friend access lets other types in the same assembly reach these controls directly.
    ''' </summary>
    Friend WithEvents grpKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    ''' <summary>
    ''' lblKoteiGuide is a JalnorexTransparentLabel, while lblFrmTitle below it is a JalnorexLabel.
    ''' Members that exist on only one of these label classes can be reached only through the field
    ''' of that type.
    ''' </summary>
    Friend WithEvents lblKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFrmTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' pnlChihoKessonKojyo is declared here only as a JalnorexPanel field. A field declaration does
    ''' not record which controls the panel contains, because that comes from where controls are
    ''' added to it.
    ''' </summary>
    Friend WithEvents pnlChihoKessonKojyo As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    ''' <summary>
    ''' The JalnorexLine suffixes follow no declaration order (16, 15, 13, 12, 11, 8, 2, 6, 4, 43,
    ''' 3, 92 and so on). A line's number says nothing about where it sits in this list, so code
    ''' must name the exact field it needs.
    ''' </summary>
    Friend WithEvents JalnorexLine16 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine15 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine43 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine92 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine17 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' lblYen3 is one of several yen labels, lblYen and lblYen1 to lblYen7, spread through this
    ''' list. As with the line fields, their suffixes do not follow declaration order.
    ''' </summary>
    Friend WithEvents lblYen3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTotal As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblToki As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine39 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' All five Toki and Total fields in this run are plain JalnorexNumericEditor. The per-row
    ''' TokiKojoGaku and KuriKingaku fields use JalnorexResultNumericEditor instead. Kesson and Kuri
    ''' each have both a Toki and a Total field here, while KojoKingaku appears only as Total.
    ''' </summary>
    Friend WithEvents txtKuriKingakuToki As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKojoKingakuTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKessonKingakuTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKuriKingakuTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKessonKingakuToki As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' The TokiKojoGaku fields for rows 01 to 10 use the result editor type. The KessonKingaku
    ''' fields for the same rows use the plain numeric editor type. Changing a field's type also
    ''' changes which editor class backs that column.
    ''' </summary>
    Friend WithEvents txtTokiKojoGaku09 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' Rows are declared out of order here: 09 and 08 first, then 03, then 07 down to 04, then 02
    ''' and 01. Row 10 is declared with the other row 10 fields near the end. Look up a row by its
    ''' exact field name, not by its position in this list.
    ''' </summary>
    Friend WithEvents txtTokiKojoGaku08 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKessonKingaku09 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKessonKingaku08 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTokiKojoGaku03 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtTokiKojoGaku07 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtTokiKojoGaku06 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtTokiKojoGaku05 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtTokiKojoGaku04 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKessonKingaku07 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKessonKingaku06 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKessonKingaku05 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKessonKingaku04 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKessonKingaku03 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTokiKojoGaku02 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtTokiKojoGaku01 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblYen As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblYen2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' txtKessonKingaku01 and txtKessonKingaku02 are separated by lblYen1 and JalnorexLine18, so
    ''' the KessonKingaku column is not declared as one contiguous block.
    ''' </summary>
    Friend WithEvents txtKessonKingaku01 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblYen1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine18 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtKessonKingaku02 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblBack As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Each row number NN has two date editors, suffixed 1 and 2. For example, txtJigyoNendo031 and
    ''' txtJigyoNendo032 both belong to row 03. Rows run from 01 to 10, and the declarations are not
    ''' in row order.
    ''' </summary>
    Friend WithEvents txtJigyoNendo011 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendo031 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendo022 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendo021 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendo012 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    ''' <summary>
    ''' Rows 09 down to 04 are declared here in descending order, with the second editor of each
    ''' pair before the first. Row 10's pair is declared later, in the row 10 block.
    ''' </summary>
    Friend WithEvents txtJigyoNendo092 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendo091 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendo082 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendo081 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendo072 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendo071 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendo062 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendo061 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendo052 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendo051 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendo042 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendo041 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    ''' <summary>
    ''' txtJigyoNendo032 is declared at the end of this run, apart from its partner txtJigyoNendo031
    ''' near the top.
    ''' </summary>
    Friend WithEvents txtJigyoNendo032 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents JalnorexLine20 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' This column is declared for rows 02 to 10 only. Row 10 is declared further down, and there
    ''' is no txtKuriKingaku01. Code that builds these names from a row number must not assume a row
    ''' 01 field exists.
    ''' </summary>
    Friend WithEvents txtKuriKingaku02 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' The KuriKingaku rows use JalnorexResultNumericEditor, the same type as TokiKojoGaku and not
    ''' the plain type used by KessonKingaku. Code shared across these columns must allow for the
    ''' editor type of each column.
    ''' </summary>
    Friend WithEvents txtKuriKingaku03 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKuriKingaku04 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKuriKingaku05 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKuriKingaku06 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKuriKingaku07 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKuriKingaku08 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKuriKingaku09 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' JalnorexLine14 through JalnorexLine41 in this run are declared in ascending order, unlike
    ''' the earlier line fields.
    ''' </summary>
    Friend WithEvents JalnorexLine14 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine29 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine33 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine34 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine35 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine36 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine38 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine40 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine41 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' lblYen6 and lblYen7 close this group. lblYen5 and lblYen4 are declared further down, among
    ''' the deduction-limit fields.
    ''' </summary>
    Friend WithEvents lblYen6 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblYen7 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This uses JalnorexDateTimeEditor, while the per-row year fields use JalnorexDateTimeEditor3.
    ''' Code written against one editor type does not automatically apply to the other.
    ''' </summary>
    Friend WithEvents txtSaigaiStopDate As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor
    ''' <summary>
    ''' txtTokiKessonGaku is a different control from txtKessonKingakuToki,
    ''' txtSaigaiKessonKingakuToki and txtAoiroKessonKingakuToki, despite the similar names. This
    ''' field and txtKessonKingakuToki are plain numeric editors, while the Saigai and Aoiro ones
    ''' are result editors.
    ''' </summary>
    Friend WithEvents txtTokiKessonGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine63 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine58 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine59 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine60 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine61 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine62 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine57 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine55 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' txtKojoMaeShotokuKingaku is a result editor. The four amount fields declared after it
    ''' (txtHokenKingaku, txtKurikoshiKojoSonshitsuGaku, txtSaigaiSonshitsuGaku and
    ''' txtSashihikiSaigaiSonshitsuGaku) are plain numeric editors.
    ''' </summary>
    Friend WithEvents txtKojoMaeShotokuKingaku As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents JalnorexLine1 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtHokenKingaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKurikoshiKojoSonshitsuGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSaigaiSonshitsuGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSashihikiSaigaiSonshitsuGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Each No label shares a name stem with an amount field, for example lblHokenKingakuNo with
    ''' txtHokenKingaku. Only the names link them, so renaming one field does not rename its
    ''' partner.
    ''' </summary>
    Friend WithEvents lblKurikoshiKojoSonshitsuGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiSaigaiSonshitsuGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHokenKingakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSaigaiSonshitsuGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiKessonNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Multi-part captions are split into numbered labels, such as lblHokenKingaku1 and 2 and
    ''' lblKurikoshiKojoSonshitsuGaku1 to 3. Each part is a separate JalnorexLabel, declared from
    ''' the highest suffix down.
    ''' </summary>
    Friend WithEvents lblHokenKingaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHokenKingaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKurikoshiKojoSonshitsuGaku3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKurikoshiKojoSonshitsuGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKurikoshiKojoSonshitsuGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSaigaiSonshitsuGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSaigaiSonshitsuGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiSaigaiSonshitsuGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiSaigaiSonshitsuGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiKesson As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSaigaiShurui As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSaigaiSonshitsuGakuKeisan As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblYokuKurikoshi2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKessonKingaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKessonKingaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoNendo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblYen5 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' txtShotokuKojoGendoGaku is followed by its No label and by three caption parts,
    ''' lblShotokuKojoGendoGaku3 down to 1.
    ''' </summary>
    Friend WithEvents txtShotokuKojoGendoGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblShotokuKojoGendoGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShotokuKojoGendoGaku3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShotokuKojoGendoGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShotokuKojoGendoGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblYen4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' lblKojoMaeShotokuKingaku parts 1, 2 and 4 are JalnorexLabel, while parts 3 and 5 are
    ''' JalnorexTransparentLabel. Code that handles all five parts alike must work with both label
    ''' classes.
    ''' </summary>
    Friend WithEvents lblKojoMaeShotokuKingakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKojoMaeShotokuKingaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKojoMaeShotokuKingaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiKojoGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiKojoGaku3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' txtKubunToki (a single-line JalnorexTextEditor) and txtSaigaiShuruiName (a
    ''' JalnorexMultiLineTextBox) are the only free-text fields in this list. Every other input is a
    ''' numeric, date, check, combo or radio control.
    ''' </summary>
    Friend WithEvents txtKubunToki As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtSaigaiShuruiName As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    ''' <summary>
    ''' These parts are declared in the order 5, 3, 4. The suffix, not the position, identifies each
    ''' caption part.
    ''' </summary>
    Friend WithEvents lblKojoMaeShotokuKingaku5 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKojoMaeShotokuKingaku3 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKojoMaeShotokuKingaku4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Each row from 01 to 10 has two check editors: chkSaigaiKingakuNN and chkKessonKingakuNN. The
    ''' two-digit suffix matches the row suffix of the amount and date fields.
    ''' </summary>
    Friend WithEvents chkSaigaiKingaku09 As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkSaigaiKingaku08 As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkSaigaiKingaku07 As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkSaigaiKingaku06 As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkSaigaiKingaku05 As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkSaigaiKingaku04 As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkSaigaiKingaku03 As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkSaigaiKingaku02 As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkSaigaiKingaku01 As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    ''' <summary>
    ''' chkKessonKingaku01 is declared next to chkSaigaiKingaku01, while KessonKingaku rows 09 down
    ''' to 02 come after two label fields. Row 10 of both check columns is in the row 10 block.
    ''' </summary>
    Friend WithEvents chkKessonKingaku01 As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents lblYokuKurikoshi1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiKojoGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents chkKessonKingaku09 As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkKessonKingaku08 As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkKessonKingaku07 As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkKessonKingaku06 As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkKessonKingaku05 As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkKessonKingaku04 As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkKessonKingaku03 As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkKessonKingaku02 As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents JalnorexLine7 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine19 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine21 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine22 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine23 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine24 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' lblSoTotal, lblDojo, lblSaigai and lblAoiro are interleaved with line fields. lblSaigai and
    ''' lblAoiro share stems with the Saigai and Aoiro Toki editors just below, and lblSoTotal
    ''' shares one with txtYokukiKurikoshiSoTotal.
    ''' </summary>
    Friend WithEvents lblSoTotal As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine25 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblDojo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine26 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblSaigai As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblAoiro As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' These two current-period fields use the result editor type. The two declared right after
    ''' them use the plain numeric editor type.
    ''' </summary>
    Friend WithEvents txtSaigaiKessonKingakuToki As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtAoiroKessonKingakuToki As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' txtSaigaiKuriKingakuToki and txtYokukiKurikoshiSoTotal are plain JalnorexNumericEditor
    ''' fields. Members that belong only to the result editor class of the two fields above cannot
    ''' be called through these two.
    ''' </summary>
    Friend WithEvents txtSaigaiKuriKingakuToki As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtYokukiKurikoshiSoTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine27 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' lblSaigaiStopDate2 is declared here, lblSaigaiStopDate is the last control field, and
    ''' txtSaigaiStopDate comes much earlier. The three share a stem but are independent fields.
    ''' </summary>
    Friend WithEvents lblSaigaiStopDate2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine28 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' This is a result combo editor. It sits alongside txtShotokuKojoGendoGaku, which is a plain
    ''' numeric editor for the same concept.
    ''' </summary>
    Friend WithEvents cboShotokuKojoGendoGaku As Jalnorex.Pap05.Framework.UI.JalnorexResultComboEditor
    ''' <summary>
    ''' The three radio buttons for this setting are declared right after their group box. Their
    ''' suffixes, 1 to 3, distinguish the choices.
    ''' </summary>
    Friend WithEvents gpbKessonkinSonkinSannyuKbn As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    ''' <summary>
    ''' The buttons are declared 3, 2, 1. The declarations do not bind any button to a stored value,
    ''' so the mapping from choice to code lives wherever the buttons are read or set.
    ''' </summary>
    Friend WithEvents optKessonkinSonkinSannyuKbn3 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessonkinSonkinSannyuKbn2 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessonkinSonkinSannyuKbn1 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    ''' <summary>
    ''' The row 10 fields are declared together here. lblFromTo10 has no counterpart for rows 01 to
    ''' 09.
    ''' </summary>
    Friend WithEvents txtKuriKingaku10 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents chkSaigaiKingaku10 As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkKessonKingaku10 As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents txtJigyoNendo102 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    ''' <summary>
    ''' Within row 10, as in the other rows, the second date editor is declared before the first.
    ''' </summary>
    Friend WithEvents txtJigyoNendo101 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents JalnorexLine30 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblFromTo10 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtTokiKojoGaku10 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKessonKingaku10 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' cboJigyoYoshikiKbn is a plain JalnorexComboEditor, not the result combo type used for
    ''' cboShotokuKojoGendoGaku, so members of one combo class may not exist on the other.
    ''' </summary>
    Friend WithEvents lblJigyoYoshikiKbn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents cboJigyoYoshikiKbn As Jalnorex.Pap05.Framework.UI.JalnorexComboEditor
    Friend WithEvents lblSaigaiStopDate As Jalnorex.Pap05.Framework.UI.JalnorexLabel

#Region "Declare"

    ''' <summary>
    ''' These codes are strings, not numbers. A stored value must be exactly "0" or "1" to match; a
    ''' padded value such as "00" or " 1" matches neither constant.
    ''' </summary>
    Private Const ShotokuKojoGendoWariaiKbn0 As String = "0"
    ''' <summary>
    ''' These constants are Private. Every partial file of frmHtsC06x09 can use them, but no other
    ''' type can. Being Const, their values are substituted at compile time wherever they are used.
    ''' </summary>
    Private Const ShotokuKojoGendoWariaiKbn1 As String = "1"

    ''' <summary>
    ''' These are three string codes. Code that branches on them should treat a value outside "0",
    ''' "1" and "2" as a separate case, since none of these constants would match it.
    ''' </summary>
    Private Const TokiKbn0 As String = "0"
    ''' <summary>
    ''' TokiKbn and ShotokuKojoGendoWariaiKbn share the codes "0" and "1". For example, a stored "1"
    ''' equals both TokiKbn1 and ShotokuKojoGendoWariaiKbn1, so only the field a value is read from
    ''' tells which setting it belongs to.
    ''' </summary>
    Private Const TokiKbn1 As String = "1"
    Private Const TokiKbn2 As String = "2"

#End Region


End Class
End Namespace
