Imports GrapeCity.Win.Input

<Global.Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("11.4.2")> _
Partial Public Class frmHtsC20
    Inherits frmHtsTreePageBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each Friend WithEvents field below binds any Handles clause that names it. Assigning a new
    ''' control to one of these fields moves those handlers from the old instance to the new one,
    ''' and assigning Nothing detaches them. Either way the new control is not added to the form.
    ''' Friend access lets any code in the same assembly read or replace these fields. Renaming a
    ''' field means renaming every Handles clause that refers to it.
    ''' </summary>
    Friend WithEvents gpbKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    ''' <summary>
    ''' lblKoteiGuide is a JalnorexTransparentLabel rather than a JalnorexLabel, and it shares its
    ''' KoteiGuide suffix with gpbKoteiGuide, the JalnorexGroupBox declared just above. The only
    ''' other JalnorexTransparentLabel fields here are lblKazeiHyojunHojinzeigaku2_3 and
    ''' lblKazeiHyojunHojinzeigaku2_5. A text search for JalnorexLabel declarations does not list
    ''' these three, so code that picks out labels by type has to name this type on its own.
    ''' </summary>
    Friend WithEvents lblKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' The number in a JalnorexLineN name orders nothing. These declarations are not in numeric
    ''' order, and field declaration order does not set drawing or z-order, which come from how the
    ''' controls are added to their containers.
    ''' </summary>
    Friend WithEvents JalnorexLine114 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' JalnorexLine117, 118 and 119 come right after 114 and before 116. To find a JalnorexLineN
    ''' field by number, scan this whole run of line fields down to JalnorexLine66. The numbers do
    ''' not count down steadily, so a field may sit past the point where its number seems to have
    ''' gone by.
    ''' </summary>
    Friend WithEvents JalnorexLine117 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine118 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine119 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine116 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine113 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine112 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine111 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine109 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine110 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine108 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine107 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine106 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine105 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine104 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine103 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' JalnorexLine99 sits between JalnorexLine103 and JalnorexLine102 rather than after
    ''' JalnorexLine100.
    ''' </summary>
    Friend WithEvents JalnorexLine99 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine102 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine101 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine100 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine98 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine97 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine96 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine95 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine94 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine93 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine92 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine90 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine89 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' JalnorexLine82 is declared before 86, 85 and 84, and JalnorexLine81 follows them. A search
    ''' that stops at 84 misses 81 and 82.
    ''' </summary>
    Friend WithEvents JalnorexLine82 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine86 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine85 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine84 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine81 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine79 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine77 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine76 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine75 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine74 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' JalnorexLine71 comes before 73 and 72, so in this stretch the numbers are not simply
    ''' descending.
    ''' </summary>
    Friend WithEvents JalnorexLine71 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine73 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine72 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine69 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine68 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine67 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine65 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' From JalnorexLine62 to JalnorexLine52 the fields come in ascending groups of three (62–64,
    ''' 59–61, 56–58, 53–55, 50–52), and the groups themselves run downward.
    ''' </summary>
    Friend WithEvents JalnorexLine62 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine63 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine64 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine59 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine60 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine61 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine56 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine57 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine58 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine53 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine54 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine55 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine50 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine51 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine52 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine49 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine48 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine47 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine45 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' JalnorexLine25 is declared here between JalnorexLine45 and JalnorexLine44, far from
    ''' JalnorexLine24 and JalnorexLine26 further down.
    ''' </summary>
    Friend WithEvents JalnorexLine25 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine44 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine46 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' JalnorexLine41 to 43 and then 38 to 40 repeat the pattern of ascending groups of three, with
    ''' each group lower than the one before.
    ''' </summary>
    Friend WithEvents JalnorexLine41 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine42 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine43 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine38 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine39 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine40 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine37 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine33 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine32 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine30 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine29 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' lblNo1 is the first of three JalnorexLabel fields mixed into the line block; lblEn1 and
    ''' lblDojyoSotogaku1_3 follow a few declarations later. Code or a search that assumes this
    ''' block holds only JalnorexLine fields will meet these labels.
    ''' </summary>
    Friend WithEvents lblNo1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine28 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' lblEn1 pairs by name with lblEn2, which is declared much further down beside the
    ''' txtKazeiHyojunHojinzeigaku editors, not next to this field.
    ''' </summary>
    Friend WithEvents lblEn1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine26 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' lblDojyoSotogaku1_3 uses an underscore-separated two-part suffix, the same scheme as
    ''' txtKazeiHyojunHojinzeigaku1_3 and lblTitle_2.
    ''' </summary>
    Friend WithEvents lblDojyoSotogaku1_3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine36 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' The block ends in the order 24, 20, 19, 21, 22, 23, 27, 31 and then 66, so JalnorexLine27
    ''' and JalnorexLine31 are found here, not beside 26 or 30.
    ''' </summary>
    Friend WithEvents JalnorexLine24 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine20 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine19 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine21 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine22 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine23 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine27 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine31 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' JalnorexLine66 is the last line field, declared well away from JalnorexLine65 and
    ''' JalnorexLine67.
    ''' </summary>
    Friend WithEvents JalnorexLine66 As Jalnorex.Pap05.Framework.UI.JalnorexLine


    ''' <summary>
    ''' Only the Kbn editors reach suffix 4. The KintoWarigaku, Jugyoinsu, Getsusu and KuCode
    ''' editors stop at 3, so a loop that builds names by suffix finds no field for those bases at
    ''' 4.
    ''' </summary>
    Friend WithEvents txtKbn4 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    ''' <summary>
    ''' Row 3 has txtKintoWarigaku3 as a JalnorexResultNumericEditor, txtJugyoinsu3 and txtGetsusu3
    ''' as JalnorexNumericEditor, and txtKuCode3 and txtKbn3 as JalnorexTextEditor. Rows 1 and 2 use
    ''' the same type for each base name.
    ''' </summary>
    Friend WithEvents txtKintoWarigaku3 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtJugyoinsu3 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtGetsusu3 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKuCode3 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    ''' <summary>
    ''' txtKbn3 and txtKuCode3 are text editors, not numeric ones, so code that gathers numeric
    ''' editors by type leaves them out.
    ''' </summary>
    Friend WithEvents txtKbn3 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    ''' <summary>
    ''' Row 2 is declared as a block in the same order as row 3 (KintoWarigaku, Jugyoinsu, Getsusu,
    ''' KuCode, Kbn) with no labels between its fields.
    ''' </summary>
    Friend WithEvents txtKintoWarigaku2 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtJugyoinsu2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtGetsusu2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKuCode2 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKbn2 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    ''' <summary>
    ''' The three lblTyukanShinkokuKeisanKikan labels are declared from 3 down to 1. They are
    ''' JalnorexLabel fields apart from the row editors and do not share their base names.
    ''' </summary>
    Friend WithEvents lblTyukanShinkokuKeisanKikan3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTyukanShinkokuKeisanKikan2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTyukanShinkokuKeisanKikan1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' lblKintoWarigaku has no suffix and is a different field from lblKintoWarigaku1, which is
    ''' declared further down among the lblNofu labels. lblJugyoinsu, lblGetsusu, lblKuCode and
    ''' lblKbn likewise have no suffix.
    ''' </summary>
    Friend WithEvents lblKintoWarigaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Row 1 of the suffix-numbered row controls is declared here, apart from rows 2 to 8 above.
    ''' </summary>
    Friend WithEvents txtKintoWarigaku1 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblJugyoinsu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtJugyoinsu1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtGetsusu1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblGetsusu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtKuCode1 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblKuCode As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' txtKbn1 closes row 1. Unlike rows 2 and 3, the row 1 editors here are interleaved with the
    ''' unsuffixed labels (lblJugyoinsu, lblGetsusu, lblKuCode, lblKbn), so a block move or copy of
    ''' row 1 has to pick them out one by one.
    ''' </summary>
    Friend WithEvents txtKbn1 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblShiteiToshiShinkokuKeisan2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' lblGokei is a single label, while the Gokei editors declared next are three separate fields
    ''' with different base names.
    ''' </summary>
    Friend WithEvents lblGokei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' txtZeiritsuTekiyoJugyoinsu1/2 and txtTogaiShityosonJugyoinsu1/2, declared around here, pair
    ''' with txtMeisho1/2 and txtJimuJigyoShozaiti1/2 by the same digit. The three Gokei editors are
    ''' separate JalnorexNumericEditor fields, not result editors.
    ''' </summary>
    Friend WithEvents txtTogaiHojinAllJugyoinsuGokei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' txtTogaiShityosonJugyoinsuGokei and txtZeiritsuTekiyoJugyoinsuGokei each have numbered
    ''' editors of the same base (…1 and …2) in this file. txtTogaiHojinAllJugyoinsuGokei has only
    ''' the label lblTogaiHojinAllJugyoinsu beside it.
    ''' </summary>
    Friend WithEvents txtTogaiShityosonJugyoinsuGokei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZeiritsuTekiyoJugyoinsuGokei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' txtMeisho2, like txtMeisho1, is a JalnorexResultTextEditor, while the Kbn and KuCode text
    ''' fields are JalnorexTextEditor. A search on one of these two types misses the other.
    ''' </summary>
    Friend WithEvents txtMeisho2 As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtTogaiShityosonJugyoinsu2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZeiritsuTekiyoJugyoinsu2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblShozaiti As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisho As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtMeisho1 As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents lblTogaiShityosonJimushoJigyosho As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTogaiHojinAllJugyoinsu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' lblTogaiShityosonJugyoinsu1 and 2 share base name and digit with the editors
    ''' txtTogaiShityosonJugyoinsu1 and 2, but they are separate fields of another type, so renaming
    ''' one does not rename its partner.
    ''' </summary>
    Friend WithEvents lblTogaiShityosonJugyoinsu2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTogaiShityosonJugyoinsu1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtTogaiShityosonJugyoinsu1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblBunkatsuKijun As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' There are three lblZeiritsuTekiyoJugyoinsu labels (1 to 3) against two numbered
    ''' txtZeiritsuTekiyoJugyoinsu editors plus the Gokei editor, so label and editor digits do not
    ''' pair one-to-one past 2.
    ''' </summary>
    Friend WithEvents lblZeiritsuTekiyoJugyoinsu3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsuTekiyoJugyoinsu2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsuTekiyoJugyoinsu1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtZeiritsuTekiyoJugyoinsu1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' lblSashihiki2 comes before lblSashihiki1. Both are plain labels with no editor of the same
    ''' base name in this file.
    ''' </summary>
    Friend WithEvents lblSashihiki2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihiki1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblMikomiNofugaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNofuShityosonminzei2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' txtSanteiKikanGetsusu1 is a JalnorexNumericEditor, but txtSanteiKikanGetsusu2 and
    ''' txtSanteiKikanGetsusu3 are JalnorexResultNumericEditor. The three share a base name without
    ''' sharing a type.
    ''' </summary>
    Friend WithEvents txtSanteiKikanGetsusu3 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' The four lblSanteiKikanGetsusu labels (1 to 4) are declared in the order 2, 4, 3 and then 1,
    ''' against only three txtSanteiKikanGetsusu editors.
    ''' </summary>
    Friend WithEvents lblSanteiKikanGetsusu2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSanteiKikanGetsusu4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSanteiKikanGetsusu3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtSanteiKikanGetsusu2 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' lblmm2 and lblmm, declared with lblyy and lbldd further down, are separate fields. Changing
    ''' one does not touch the other.
    ''' </summary>
    Friend WithEvents lblmm2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtSanteiKikanGetsusu1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' lblNofuKintoWarigaku1 and 2 and lblNofuToukiKintoWarigaku are three separate labels
    ''' interleaved with lblKintoWarigaku1 and lblSanteiKikanGetsusu1.
    ''' </summary>
    Friend WithEvents lblNofuKintoWarigaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKintoWarigaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNofuKintoWarigaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNofuToukiKintoWarigaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSanteiKikanGetsusu1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This name is spelled Wrigaku, and txtSashihikiHojizeiWarigaku and its labels use Hojizei. A
    ''' search on the spelling used by the other Warigaku fields misses them.
    ''' </summary>
    Friend WithEvents txtSozeiHojinzeiWrigakuKojo As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' The label keeps the same Wrigaku spelling as its editor txtSozeiHojinzeiWrigakuKojo, so a
    ''' rename of either should keep the two names matched.
    ''' </summary>
    Friend WithEvents lblSozeiHojinzeiWrigakuKojo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNofuToukiHojinzeiWarigaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' lblSashihikiHojizeiWarigaku2 is declared before lblSashihikiHojizeiWarigaku1. Neither has an
    ''' editor of that base name in this file.
    ''' </summary>
    Friend WithEvents lblSashihikiHojizeiWarigaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiHojizeiWarigaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' lblKasoKeiriHojinzeiKojo and lblGaikokuHojinzeiKojo are labels only. No editor field in this
    ''' file shares their base names.
    ''' </summary>
    Friend WithEvents lblKasoKeiriHojinzeiKojo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblGaikokuHojinzeiKojo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The tax-base amount editors mix types. txtKazeiHyojunHojinzeigaku1_1, 1_3 and 2_1 are
    ''' JalnorexNumericEditor, while 2_3, CorpTaxStandardAmount1Editor and
    ''' CorpTaxStandardAmount2Editor are JalnorexResultNumericEditor. The last two follow a
    ''' different naming scheme, so search for both schemes when tracing these amounts.
    ''' </summary>
    Friend WithEvents txtKazeiHyojunHojinzeigaku1_3 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' lblEn2 is the partner by name of lblEn1, which sits in the line block above.
    ''' </summary>
    Friend WithEvents lblEn2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtKazeiHyojunHojinzeigaku2_3 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' The four lblKakko labels are scattered: Kakko4 and Kakko3 here among the
    ''' lblKazeiHyojunHojinzeigaku2 labels, and Kakko1 and Kakko2 later beside
    ''' CorpTaxStandardAmount1Editor.
    ''' </summary>
    Friend WithEvents lblKakko4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Of the lblKazeiHyojunHojinzeigaku2_N labels, 2_5 and 2_3 are JalnorexTransparentLabel, while
    ''' 2_4, 2_2 and 2_1 are JalnorexLabel. Type alternates within one numbered series.
    ''' </summary>
    Friend WithEvents lblKazeiHyojunHojinzeigaku2_5 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKazeiHyojunHojinzeigaku2_4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKakko3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiHyojunHojinzeigaku2_3 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKazeiHyojunHojinzeigaku2_2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtKazeiHyojunHojinzeigaku2_1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' CorpTaxStandardAmount2Editor is declared straight after txtKazeiHyojunHojinzeigaku2_1, and
    ''' CorpTaxStandardAmount1Editor comes after txtKazeiHyojunHojinzeigaku1_1 and lblTekiyo, so
    ''' each sits near the 1 or 2 series of the other naming scheme.
    ''' </summary>
    Friend WithEvents CorpTaxStandardAmount2Editor As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblKazeiHyojunHojinzeigaku2_1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtKazeiHyojunHojinzeigaku1_1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTekiyo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents CorpTaxStandardAmount1Editor As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblKakko1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKakko2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' lblNofuHojinzeiWarigaku2 precedes lblNofuHojinzeiWarigaku1. Both use the Hojinzei spelling,
    ''' not the Hojizei of lblSashihikiHojizeiWarigaku.
    ''' </summary>
    Friend WithEvents lblNofuHojinzeiWarigaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNofuHojinzeiWarigaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNofuShityosonminzei1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The lblYokukiTyukanShinkokuYohi and lblShinkokuKigenEntyoShobunUmu labels run in ascending
    ''' order, unlike most numbered groups in this class.
    ''' </summary>
    Friend WithEvents lblYokukiTyukanShinkokuYohi1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblYokukiTyukanShinkokuYohi2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShinkokuKigenEntyoShobunUmu1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShinkokuKigenEntyoShobunUmu2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShinkokuKigenEntyoShobunUmu3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblGinko As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShiten As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' lblShinkokuKiso4 and lblShinkokuKiso3 are declared here, and lblShinkokuKiso2 a few fields
    ''' later after lblTelNo1.
    ''' </summary>
    Friend WithEvents lblShinkokuKiso4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShinkokuKiso3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' lblyy, lblmm and lbldd are three separate labels declared together, just before
    ''' lblShinkokuNengappi.
    ''' </summary>
    Friend WithEvents lblyy As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblmm As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lbldd As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShinkokuNengappi As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKakuninIn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTsushinDateIn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHasshinNengetsu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' lblKeiriSekininshaName2 is declared before lblKeiriSekininshaName1.
    ''' </summary>
    Friend WithEvents lblKeiriSekininshaName2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKeiriSekininshaName1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTelNo1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShinkokuKiso2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle_2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' lblShoriKbn is a label whose name ends in Kbn, like lblKbn and the txtKbn editors, so a
    ''' search on Kbn returns it along with them.
    ''' </summary>
    Friend WithEvents lblShoriKbn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The five JalnorexPanel fields are declared in the order 4, KanyoZeirishi, 2, 1, 3. Declaring
    ''' a panel field does not decide which controls it holds. That comes from adding controls to
    ''' its Controls collection, so nesting cannot be read from this list.
    ''' </summary>
    Friend WithEvents pnlHtsC20_4 As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents pnlKanyoZeirishi As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents pnlHtsC20_2 As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents pnlHtsC20_1 As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents pnlHtsC20_3 As Jalnorex.Pap05.Framework.UI.JalnorexPanel

    ' ----- フィールド ----- '
    Private nowShikutyouson As nowShikutyousonCode

    ''' <summary>
    ''' 　法人税関連の共通処理をまとめているクラス。
    ''' </summary>
    ''' <remarks></remarks>
    Private HtsCommon As HtsCommon

    ''' <summary>
    ''' Starts as False until assigned, so any read before assignment sees False.
    ''' </summary>
    Private IsBeforeSeidoHenkouNendoKbn As Boolean

    ''' <summary>
    ''' Declared As String, while Haifun is a Char. A value compared with this constant must be a
    ''' String or be converted first.
    ''' </summary>
    Private Const LastName As String = "長"

    ''' <summary>ハイフン</summary>
    Private Const Haifun As Char = "-"c

    ''' <summary>清算区分_なし</summary>
    Private Const SeisanHojinKbnNashi As String = "0"

    ''' <summary>清算区分_解散</summary>
    Private Const SeisanHojinKbnKaisan As String = "1"

    ''' <summary>清算区分_清算</summary>
    Private Const SeisanHojinKbnSeisan As String = "2"

    ''' <summary>税目区分</summary>
    Private Const TaxCategoryCode As String = "504"

    ''' <summary>
    ''' Starts as Nothing, not an empty string. String.IsNullOrEmpty treats the two alike, but a
    ''' member call such as Length on it throws NullReferenceException until it is assigned.
    ''' </summary>
    Private TmpFurigana As String

    ''' <summary>pid_HTS_C20_TEISHUTSUSAKI_GUIDEのオブザーバ(提出先指定画面用)</summary>
    Private guiTeishutsusakiObserver As HtsGuideObserver

    ''' <summary>
    '''   自治体業務で選択された提出先_変換後種別
    ''' </summary>
    Private selectedTeishutsusaki As teishutsusakiType
End Class
