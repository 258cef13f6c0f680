Option Strict Off

Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmHtsC06x05x06x03
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field in this class is declared Friend WithEvents, so Visual Basic wraps it in
    ''' a property whose setter unhooks this class's Handles-clause handlers from the old control
    ''' and hooks them to the new one; replacing a control at run time therefore keeps its event
    ''' wiring, and assigning Nothing drops it.
    ''' </summary>
    Friend WithEvents txtKoyoAnteiKoyoAnteiKojogaku As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Friend scope lets any code in the same assembly read or replace these editors. A replacement
    ''' must be a JalnorexNumericEditor or a type derived from it; with Option Strict Off, a
    ''' late-bound value of another type still compiles but throws InvalidCastException when
    ''' assigned.
    ''' </summary>
    Friend WithEvents txtHoshuKyuyoGaku As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' The lblFukakachiKojogaku family mixes two label types: suffixes 3, 5, 6 and 7 are
    ''' JalnorexTransparentLabel and suffixes 1 and 2 are JalnorexLabel, so a loop or helper that
    ''' handles the whole family through one declared type would not fit every member.
    ''' </summary>
    Friend WithEvents lblFukakachiKojogaku6 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFukakachiKojogaku7 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFukakachiKojogaku5 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFukakachiKojogaku3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFukakachiKojogaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFukakachiKojogaku1 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The lblKoyoAnteiKojogakuChoseiRate family splits the same way, with 3 to 5 transparent and 1
    ''' and 2 plain; changing a field's declared type means the control assigned to it must be of
    ''' that type, or the assignment fails.
    ''' </summary>
    Friend WithEvents lblKoyoAnteiKojogakuChoseiRate5 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKoyoAnteiKojogakuChoseiRate4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKoyoAnteiKojogakuChoseiRate3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKoyoAnteiKojogakuChoseiRate2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKoyoAnteiKojogakuChoseiRate1 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' lblHikazeiKojogaku3 is declared apart from the rest of its family, which appears further
    ''' down with suffixes 2 and 4 to 13; where a field is declared has no bearing on where its
    ''' control is drawn or on its tab order.
    ''' </summary>
    Friend WithEvents lblHikazeiKojogaku3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHoshuKyuyoGakuYen As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' lblHikazeiShotokukazeiJigyogaku2 is a JalnorexLabel while its 3 and 4 are transparent
    ''' labels; the Shotokukazei and Shunyukazei families differ by one word and share types, so
    ''' mixing their fields up still compiles.
    ''' </summary>
    Friend WithEvents lblHikazeiShotokukazeiJigyogaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHikazeiShotokukazeiJigyogaku4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHikazeiShotokukazeiJigyogaku3 As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' The number in each JalnorexLineNN name is part of the identifier only; the language gives it
    ''' no order or grouping, and the numbers used here skip many values, so a new line field can
    ''' take any unused one.
    ''' </summary>
    Friend WithEvents JalnorexLine52 As Framework.UI.JalnorexLine
    Friend WithEvents lblHikazeiShunyukazeiJigyogaku4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHikazeiShunyukazeiJigyogaku3 As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' These No labels of the Shunyukazei rows are JalnorexTransparentLabel, unlike the No labels
    ''' of the KeizokuKoyosha block below, which are declared as JalnorexLabel.
    ''' </summary>
    Friend WithEvents lblHikazeiShunyukazeiJigyogakuNo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHikazeiShunyukazeiJyugyoshasuNo As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' The Jyugyoshasu spelling, with a y, is used for both the editor and its labels here and in
    ''' the GasKyokyugyo rows, so a text search for these fields must use it as written.
    ''' </summary>
    Friend WithEvents txtHikazeiShunyukazeiJyugyoshasu As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHikazeiShunyukazeiJigyogaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblHikazeiShunyukazeiJyugyoshasu2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHikazeiShunyukazeiJyugyoshasu1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHikazeiShunyukazeiJigyogaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHikazeiShunyukazeiJigyogaku1 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' txtHikazeiKojogaku is a JalnorexResultNumericEditor, a different type from the
    ''' JalnorexNumericEditor fields around it; code that casts these fields or tests them with
    ''' TypeOf must keep the two types apart.
    ''' </summary>
    Friend WithEvents txtHikazeiKojogaku As Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' pnlMiddle1 and pnlMiddle5 are the two JalnorexPanel fields declared here; which panel a
    ''' control sits on depends on which Controls collection it is added to, never on where its
    ''' field is declared.
    ''' </summary>
    Friend WithEvents pnlMiddle1 As Framework.UI.JalnorexPanel
    ''' <summary>
    ''' Every label of the KeizokuKoyoshaKyuyoShikyuZokaGaku rows, including the Yen, No and
    ''' numbered ones, is a plain JalnorexLabel; the families above switch to transparent labels
    ''' from suffix 3 on, so this block does not follow that split.
    ''' </summary>
    Friend WithEvents lblKeizokuKoyoshaKyuyoShikyuZokaGakuYen As Framework.UI.JalnorexLabel
    Friend WithEvents lblKeizokuKoyoshaKyuyoShikyuZokaGaku3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKeizokuKoyosha As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine23 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' txtKeizokuKoyoshaKyuyoShikyuZokaGaku and txtKeizokuKoyoshaKyuyoShikyuZokaRate differ only in
    ''' Gaku versus Rate and are of different editor types, so a mixed-up reference reaches an
    ''' editor of the other kind.
    ''' </summary>
    Friend WithEvents txtKeizokuKoyoshaKyuyoShikyuZokaGaku As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Hikakku and Hikaku are both used as spellings on this form, and they name different fields.
    ''' lblKeizokuKoyoshaHikakkuKyuyoGaku1 here is not lblKeizokuKoyoshaHikakuKyuyoGaku1, declared
    ''' further down. Do not merge or "correct" one into the other.
    ''' </summary>
    Friend WithEvents lblKeizokuKoyoshaHikakkuKyuyoGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKeizokuKoyoshaKyuyoShikyuZokaGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKeizokuKoyoshaHikakkuKyuyoGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKeizokuKoyoshaKyuyoShikyuZokaGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine10 As Framework.UI.JalnorexLine
    Friend WithEvents lblKeizokuKoyoshaKyuyoShikyuZokaGakuNo As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine9 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' txtKeizokuKoyoshaHikakkuKyuyoGaku is a JalnorexNumericEditor.
    ''' txtKeizokuKoyoshaHikakuKyuyoGaku, one letter different, is a separate
    ''' JalnorexResultNumericEditor. A typo between the two still compiles but points at the other
    ''' control.
    ''' </summary>
    Friend WithEvents txtKeizokuKoyoshaHikakkuKyuyoGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKeizokuKoyoshaKyuyoGakuYen As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The Hikakku No label here is a JalnorexLabel, whereas lblKeizokuKoyoshaHikakuKyuyoGakuNo
    ''' further down is a JalnorexTransparentLabel, one more difference between the two look-alike
    ''' families beyond their spelling.
    ''' </summary>
    Friend WithEvents lblKeizokuKoyoshaHikakkuKyuyoGakuNo As Framework.UI.JalnorexLabel
    Friend WithEvents lblKeizokuKoyoshaKyuyoGakuNo As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine13 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine1 As Framework.UI.JalnorexLine
    Friend WithEvents lblKeizokuKoyoshaKyuyoGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKeizokuKoyoshaKyuyoGaku1 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The ZokaRate labels 1 to 3 and their No label are all JalnorexLabel, matching the rest of
    ''' this block.
    ''' </summary>
    Friend WithEvents lblKeizokuKoyoshaKyuyoShikyuZokaRate3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKeizokuKoyoshaKyuyoShikyuZokaRate2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKeizokuKoyoshaKyuyoShikyuZokaRate1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKeizokuKoyoshaKyuyoShikyuZokaRateNo As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This result editor sits in the same block as the plain numeric editors
    ''' txtKeizokuKoyoshaKyuyoGaku and txtKeizokuKoyoshaHikakkuKyuyoGaku. Only the field type
    ''' distinguishes it.
    ''' </summary>
    Friend WithEvents txtKeizokuKoyoshaKyuyoShikyuZokaRate As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKeizokuKoyoshaKyuyoGaku As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' lblFukakachigaku, ending in a lower-case g, is a single label separate from the
    ''' lblFukakachiKojogaku family; Visual Basic names ignore case, so no new field may differ from
    ''' an existing one by case alone.
    ''' </summary>
    Friend WithEvents lblFukakachigaku As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine47 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine61 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' lblRodoshaHakenHoshuKyuyogakuTotalNo and lblRodoshaHakenHoshuKyuyogakuNo, declared further
    ''' down, are two separate fields of the same transparent-label type, told apart only by the
    ''' Total segment.
    ''' </summary>
    Friend WithEvents lblRodoshaHakenHoshuKyuyogakuTotalNo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblRodoshaHakenKojogakuNo As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' linMiddle2Right and linMiddle2Top break the JalnorexLineNN naming but have the same
    ''' JalnorexLine type; the compiler checks the Middle2 in their names against nothing.
    ''' </summary>
    Friend WithEvents linMiddle2Right As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine37 As Framework.UI.JalnorexLine
    Friend WithEvents linMiddle2Top As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine38 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' From and To date editors form pairs of JalnorexDateTimeEditor3: this pair,
    ''' TokuteiKikanJigyoNendo and ZenJigyoNendoJigyoNendo. They are declared in mixed order, which
    ''' has no effect, but each To must stay matched with its From.
    ''' </summary>
    Friend WithEvents txtHikakuJigyoNendoTo As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtHikakuJigyoNendoFrom As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents JalnorexLine45 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine59 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine60 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine67 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine68 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine69 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine72 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine74 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine76 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine79 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' lblHikakuKoyoshaKyuyoGakuYen is a JalnorexLabel, while the other HikakuKoyoshaKyuyoGaku
    ''' labels, suffixes 3 to 6 and No, are JalnorexTransparentLabel.
    ''' </summary>
    Friend WithEvents lblHikakuKoyoshaKyuyoGakuYen As Framework.UI.JalnorexLabel
    Friend WithEvents lblHikakuKyuyo As Framework.UI.JalnorexLabel
    Friend WithEvents pnlMiddle5 As Framework.UI.JalnorexPanel
    ''' <summary>
    ''' Tokutei, ZenJigyoNendo and Tekiyo prefix the same stems in several sets of three editors:
    ''' SashihikiGaku, KoyoAnteiJoseiGaku, KyuyoTashaShiharaiGaku, KoyoshaKyuyoShikyuGaku and
    ''' KeizokuKoyoshaHikakuKyuyoShikyuGaku. Some sets are declared out of prefix order, as with
    ''' KoyoshaKyuyoShikyuGaku, whose Tokutei editor comes last.
    ''' </summary>
    Friend WithEvents txtTokuteiSashihikiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZenJigyoNendoSashihikiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTekiyoSashihikiGaku As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' lblKeizokuKoyoshaKingaku1 and 2 are JalnorexLabel and lblKeizokuKoyoshaKingakuNo is a
    ''' JalnorexTransparentLabel, so this family's No label differs in type from the rest of it.
    ''' </summary>
    Friend WithEvents lblKeizokuKoyoshaKingaku2 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The lblSashihikiGaku family follows the common split: 1 and 2 are plain labels, 3 to 5 and
    ''' No are transparent labels.
    ''' </summary>
    Friend WithEvents lblSashihikiGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKoyoAnteiJoseiGaku As Framework.UI.JalnorexLabel
    Friend WithEvents txtTokuteiKoyoAnteiJoseiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZenJigyoNendoKoyoAnteiJoseiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTekiyoKoyoAnteiJoseiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine46 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine54 As Framework.UI.JalnorexLine
    Friend WithEvents txtZenJigyoNendoKoyoshaKyuyoShikyuGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTekiyoKoyoshaKyuyoShikyuGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine57 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine73 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' The one result editor among the otherwise plain numeric editors of pnlMiddle5.
    ''' </summary>
    Friend WithEvents txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku As Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' Both Tsukisu editors are plain JalnorexNumericEditor fields whose names differ only in
    ''' Bunshi versus Bunbo, so a swapped reference compiles and reads the other editor's value.
    ''' </summary>
    Friend WithEvents txtTokuteiKikanJigyoNendoTsukisuBunshi As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTokuteiKikanJigyoNendoTsukisuBunbo As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine75 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine77 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' lblTokuteiKikanJigyoNendoTsukisu1 and 2 are JalnorexLabel; suffix 3 and the No label are
    ''' JalnorexTransparentLabel.
    ''' </summary>
    Friend WithEvents lblTokuteiKikanJigyoNendoTsukisu2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokuteiKikanJigyoNendoTsukisu1 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Because all four date editors here are JalnorexDateTimeEditor3, code pointed at the wrong
    ''' From or To, or at the other pair, compiles without any warning.
    ''' </summary>
    Friend WithEvents txtTokuteiKikanJigyoNendoTo As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtZenJigyoNendoJigyoNendoTo As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtTokuteiKikanJigyoNendoFrom As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtZenJigyoNendoJigyoNendoFrom As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents JalnorexLine78 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine80 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine81 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine82 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine83 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine84 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine86 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine92 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine103 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine105 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' The Tokutei and Tekiyo KeizokuKoyoshaHikakuKyuyoShikyuGaku editors are plain numeric editors
    ''' while their ZenJigyoNendo counterpart is a result editor, so these three cannot be handled
    ''' through one declared type.
    ''' </summary>
    Friend WithEvents txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTokuteiKyuyoTashaShiharaiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine106 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine107 As Framework.UI.JalnorexLine
    Friend WithEvents txtTokuteiKoyoshaKyuyoShikyuGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZenJigyoNendoKyuyoTashaShiharaiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTekiyoKyuyoTashaShiharaiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine108 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' The lblKeizokuKoyoshaHikakuKyuyoShikyuGaku family is split after suffix 3: 1 to 3 are
    ''' JalnorexLabel, and 4 to 6 plus No are JalnorexTransparentLabel.
    ''' </summary>
    Friend WithEvents lblKeizokuKoyoshaHikakuKyuyoShikyuGaku3 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' lblTekiyoNendoNo and lblZenJigyoNendoNo are JalnorexLabel, while lblHikakuJigyoNendoNo at
    ''' the end of the fields is a JalnorexTransparentLabel.
    ''' </summary>
    Friend WithEvents lblTekiyoNendoNo As Framework.UI.JalnorexLabel
    Friend WithEvents lblZenJigyoNendoNo As Framework.UI.JalnorexLabel
    Friend WithEvents lblKeizokuKoyoshaShikyu As Framework.UI.JalnorexLabel
    Friend WithEvents lblKeizokuKoyoshaHikaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblTekiyoNendo As Framework.UI.JalnorexLabel
    Friend WithEvents lblZenJigyoNendo As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokuteiKoyoshaKyuyoShikyuGakuYen As Framework.UI.JalnorexLabel
    Friend WithEvents lblKeizokuKoyoshaKyuyoto As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoNendoRenketsu As Framework.UI.JalnorexLabel
    Friend WithEvents lblKeizokuKoyoshaKingaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKeizokuKoyoshaHikakuKyuyoShikyuGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTekiyoKoyoshaKyuyoShikyuGakuYen As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokuteiKikan As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokuteiKikanNo As Framework.UI.JalnorexLabel
    Friend WithEvents lblKoyoshaKyuyoShikyuGaku As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine109 As Framework.UI.JalnorexLine
    Friend WithEvents lblKeizokuKoyoshaHikakuKyuyoShikyuGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblZenJigyoNendoKoyoshaKyuyoShikyuGakuYen As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine110 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine111 As Framework.UI.JalnorexLine
    Friend WithEvents lblTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuYen As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The lblHikazeiGasKyokyugyo rows follow the common split: Gaku1, Gaku2 and both numbered
    ''' Jyugyoshasu labels are JalnorexLabel, while Gaku3, Gaku4 and the two No labels are
    ''' JalnorexTransparentLabel.
    ''' </summary>
    Friend WithEvents lblHikazeiGasKyokyugyoGakuNo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHikazeiGasKyokyugyoJyugyoshasuNo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHikazeiGasKyokyugyoJyugyoshasu2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHikazeiGasKyokyugyoJyugyoshasu1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHikazeiGasKyokyugyoGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHikazeiGasKyokyugyoGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine112 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' txtChoseiHikakuKoyoshaKyuyoGaku matches by name lblChoseiHikakuKoyoshaKyuyoGaku2, a
    ''' transparent label; lblChoseiKoyoshaKyuyoGaku2, without the Hikaku segment, is a separate
    ''' JalnorexLabel.
    ''' </summary>
    Friend WithEvents txtChoseiHikakuKoyoshaKyuyoGaku As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' txtKimatsuJughoinSu is spelled as shown; any reference to it must match that spelling.
    ''' </summary>
    Friend WithEvents txtKimatsuJughoinSu As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKeizokuKoyoshaKyuyoGaku3 As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' The Hikakku labels 3 and 4 here and the Hikaku labels 3 to 5 further down are all
    ''' JalnorexTransparentLabel, so mistaking one family for the other raises no compile error.
    ''' </summary>
    Friend WithEvents lblKeizokuKoyoshaHikakkuKyuyoGaku4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKeizokuKoyoshaHikakkuKyuyoGaku3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblChoseiKoyoshaKyuyoGaku2 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' lblKoyoshaHikakkuKyuyoGaku2 carries the Hikakku spelling but has no Keizoku prefix, unlike
    ''' the other Hikakku fields.
    ''' </summary>
    Friend WithEvents lblKoyoshaHikakkuKyuyoGaku2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblChoseiHikakuKoyoshaKyuyoGaku2 As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' The lblHikaku labels from here to lblHikakuKoyoshaKyuyoGaku3, No labels included, are all
    ''' JalnorexTransparentLabel.
    ''' </summary>
    Friend WithEvents lblHikakuKyuyoShiharaiKinGaku2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHikakuKokunaiKyuyoShikyuGakuNo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHikakuJigyoTsukisuNo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHikakuKoyoAnteiJoseiKingakuNo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHikakuKyuyoShiharaiKinGakuNo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHikakuKoyoshaKyuyoGakuNo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHikakuKoyoAnteiJoseiKingaku2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHikakuKoyoshaKyuyoGaku6 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHikakuKoyoshaKyuyoGaku5 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHikakuKoyoshaKyuyoGaku4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHikakuKoyoshaKyuyoGaku3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKeizokuKoyoshaHikakuKyuyoGaku5 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKeizokuKoyoshaHikakuKyuyoGaku4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKeizokuKoyoshaHikakuKyuyoGaku3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKeizokuKoyoshaHikakuKyuyoGakuNo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKeizokuKoyoshaHikakuKyuyoShikyuGakuNo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKoyoshaKyuyoShikyuGakuNo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblTokuteiKikanJigyoNendoTsukisuNo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblSashihikiGakuNo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKoyoAnteiJoseiGakuNo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKeizokuKoyoshaKingakuNo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblJigyoNendoRenketsuNo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblRodoshaHakenHoshuKyuyogakuNo As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' In the lblHikazeiKojogaku family, suffixes 2, 6 and 10 are JalnorexLabel and every other
    ''' suffix from 3 to 13 is JalnorexTransparentLabel, so the type does not follow the suffix
    ''' number.
    ''' </summary>
    Friend WithEvents lblHikazeiKojogaku6 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHikazeiKojogaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHikazeiKojogaku13 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHikazeiKojogaku12 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHikazeiKojogaku11 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHikazeiKojogaku9 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHikazeiKojogaku8 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHikazeiKojogaku7 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHikazeiKojogaku5 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHikazeiKojogaku4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHikazeiKojogaku10 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKeizokuKoyoshaHikakuKyuyoShikyuGaku4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKeizokuKoyoshaHikakuKyuyoShikyuGaku6 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKeizokuKoyoshaHikakuKyuyoShikyuGaku5 As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' This Tsukisu3 label and the lblSashihikiGaku 3 to 5 labels after it are the transparent
    ''' members of families whose lower numbers are plain labels.
    ''' </summary>
    Friend WithEvents lblTokuteiKikanJigyoNendoTsukisu3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblSashihikiGaku5 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblSashihikiGaku4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblSashihikiGaku3 As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' The lblRodoshaHakenKojogaku 3 and 4 labels are transparent, as are the RodoshaHaken No
    ''' labels declared above.
    ''' </summary>
    Friend WithEvents lblRodoshaHakenKojogaku4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblRodoshaHakenKojogaku3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHikazeiGasKyokyugyoGaku4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHikazeiGasKyokyugyoGaku3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine39 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' JalnorexLabel1 is the one label among these fields named after its type and a number rather
    ''' than with an lbl prefix; it is reached by that name like any other WithEvents field.
    ''' </summary>
    Friend WithEvents JalnorexLabel1 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' lblJigyoYoshikiKbn shares its stem with cboJigyoYoshikiKbn and with the nowJigyoYoshikiKbn
    ''' field below, whose type is strJigyoYoshikiKbn rather than a control type.
    ''' </summary>
    Friend WithEvents lblJigyoYoshikiKbn As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The only combo editor on the form.
    ''' </summary>
    Friend WithEvents cboJigyoYoshikiKbn As Framework.UI.JalnorexComboEditor
    ''' <summary>
    ''' lblKoyoshaKyuyoShikyuZokaRate1, 2 and No are JalnorexLabel, like the ZokaRate labels of the
    ''' KeizokuKoyosha block.
    ''' </summary>
    Friend WithEvents lblKoyoshaKyuyoShikyuZokaRate2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKoyoshaKyuyoShikyuZokaRate1 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This editor and txtKeizokuKoyoshaKyuyoShikyuZokaRate are both JalnorexResultNumericEditor;
    ''' their names differ only by the Keizoku prefix.
    ''' </summary>
    Friend WithEvents txtKoyoshaKyuyoShikyuZokaRate As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblKoyoshaKyuyoShikyuZokaRateNo As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' lblHikakuJigyoTsukisu4 and lblHikakuJigyoNendoNo are transparent labels, in line with the
    ''' other lblHikaku labels.
    ''' </summary>
    Friend WithEvents lblHikakuJigyoTsukisu4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblHikakuJigyoNendoNo As Framework.UI.JalnorexTransparentLabel

#Region "蛯呵ｄ"
    ''' <summary>
    ''' Starts False for each new instance of the form and changes only when assigned.
    ''' </summary>
    Private isHojinKojinRendoKbn As Boolean

    ''' <summary>
    ''' IsRendoCheck and isHojinKojinRendoKbn are two separate flags. Both start False.
    ''' </summary>
    Private IsRendoCheck As Boolean

    ''' <summary>
    ''' Holds the default value of strJigyoYoshikiKbn until first assigned, so reading it before
    ''' that returns the default, not a value chosen in cboJigyoYoshikiKbn.
    ''' </summary>
    Private nowJigyoYoshikiKbn As strJigyoYoshikiKbn

    ''' <summary>
    ''' Starts False for each new instance of the form.
    ''' </summary>
    Private isPageAfterSelect As Boolean

#End Region

End Class
