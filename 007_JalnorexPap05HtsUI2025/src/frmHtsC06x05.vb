<Framework.Library.Attribute.ClassVersionAttribute("11.1.0")>
Partial Public Class frmHtsC06x05
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' All parts of this Partial class share these fields, and every part must agree on the base
    ''' class frmHtsTreePageBase.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets Handles clauses in any part of this partial class bind to these controls.
    ''' Assigning another instance to one of these fields moves those handlers to the new control,
    ''' and assigning Nothing detaches them. Friend makes each control reachable from anywhere in
    ''' this assembly, not only from this form.
    ''' </summary>
    Friend WithEvents grpKoteiGuide As Framework.UI.JalnorexGroupBox
    ''' <summary>
    ''' Nothing until some code assigns a control to it; reading a member before then throws
    ''' NullReferenceException, and no Handles-bound handler can run while the field stays Nothing.
    ''' </summary>
    Friend WithEvents lblKoteiGuide As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' lblFrmTitle is declared as JalnorexLabel while lblKoteiGuide above is
    ''' JalnorexTransparentLabel, so code written against one of these fields will not necessarily
    ''' compile against the other.
    ''' </summary>
    Friend WithEvents lblFrmTitle As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The digits in the JalnorexLine names belong to the identifier only. The fields are neither
    ''' contiguous nor declared in numeric order, and declaration order sets no position, z-order or
    ''' tab order on screen.
    ''' </summary>
    Friend WithEvents JalnorexLine8 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine33 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' If controls are placed inside this panel, their Location is measured from the panel's client
    ''' area, and moving or hiding the panel moves or hides them with it.
    ''' </summary>
    Friend WithEvents pnlFukaShihon As Framework.UI.JalnorexPanel
    ''' <summary>
    ''' lblNo1, lblNo3 and lblNo2 are declared out of numeric order. Fields are reached only by
    ''' name, so that order changes nothing.
    ''' </summary>
    Friend WithEvents lblNo1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo2 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Renaming any WithEvents field breaks every Handles clause and reference that still uses the
    ''' old name, at compile time, so a rename has to cover all parts of the partial class.
    ''' </summary>
    Friend WithEvents JalnorexLine23 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine24 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine25 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine26 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine27 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine28 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine29 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine30 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine31 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine32 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine34 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine35 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine37 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine38 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine40 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine42 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine44 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine45 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine46 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine36 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' A field name can be declared only once across all parts of the partial class. Adding a field
    ''' whose name is already used in another part is a compile error.
    ''' </summary>
    Friend WithEvents lbl30GaikokuJigyoShotoku1 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The suffix 2 is declared before 1 here. Nothing in these declarations pairs the two labels;
    ''' they are tied together only by their shared name stem.
    ''' </summary>
    Friend WithEvents lbl28GaikokuJigyoKimatsuJugyoinsu2 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl28GaikokuJigyoKimatsuJugyoinsu1 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This field and txt29KimatsuSoJyugyoinsu spell the stem with Jyu, while the number-28 fields
    ''' use Ju. These are different identifiers, so searches and Handles clauses must use each
    ''' spelling as it stands.
    ''' </summary>
    Friend WithEvents lbl29KimatsuSoJyugyoinsu As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Shares the 01 stem with txt01ShotokuKobetsuShotoku, declared further down as a
    ''' JalnorexResultNumericEditor. The declarations alone create no link between label and editor.
    ''' </summary>
    Friend WithEvents lbl01ShotokuKobetsuShotoku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKasan As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' lbl07Shokei, lbl15Shokei and lbl23Shokei differ only in their digits, so a typo in the
    ''' number reaches a different, still valid field instead of failing to compile.
    ''' </summary>
    Friend WithEvents lbl07Shokei As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Labels 1 and 2 share the 06 stem with txt06ItenShisanJodoRieki, a plain
    ''' JalnorexNumericEditor declared further down.
    ''' </summary>
    Friend WithEvents lbl06ItenShisanJodoRieki2 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl06ItenShisanJodoRieki1 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl03KaigaiToshiSonshitsuKuriire2 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl03KaigaiToshiSonshitsuKuriire1 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl02SonkinKobetsuKizokusonKingaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl02SonkinKobetsuKizokusonKingaku1 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' txtBiko is the only field here declared as JalnorexMultiLineTextBox, so members specific to
    ''' the numeric editors cannot be reached through it.
    ''' </summary>
    Friend WithEvents txtBiko As Framework.UI.JalnorexMultiLineTextBox
    ''' <summary>
    ''' This field, like txt01, txt17, txt26 and the subtotal fields, is declared as
    ''' JalnorexResultNumericEditor, while the plain entry fields use JalnorexNumericEditor. The
    ''' declared type fixes which members and events can be reached through the field. Changing it
    ''' affects every Handles clause and every call made through it.
    ''' </summary>
    Friend WithEvents txt25KurikoshiSonkinSaigaiSonkinTokiKojo As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txt06ItenShisanJodoRieki As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Its labels lbl12TokuteiMokutekiToshihojinSonkinSannyu1 and 2 are declared much lower. The
    ''' placement of declarations has no effect on how the controls relate.
    ''' </summary>
    Friend WithEvents txt12TokuteiMokutekiToshihojinSonkinSannyu As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txt14HitekikakugoItenshisanJodoSonshitsu As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' lbl18SaiKariKei2 and lbl16KariKei2 appear here, while their suffix-1 counterparts come much
    ''' later. Code that handles such pairs must find them by name, not by declaration position.
    ''' </summary>
    Friend WithEvents lbl18SaiKariKei2 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl16KariKei2 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The editors numbered 34 down to 28 are declared in descending order. Any tab or visual order
    ''' comes from property settings, not from this sequence.
    ''' </summary>
    Friend WithEvents txt34KobutsuShotoku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txt33KosanzeiKobutsuKakaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txt32SeisanhinShunyu As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txt31KobutsuSanteiShotoku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txt30GaikokuJigyoShotoku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txt29KimatsuSoJyugyoinsu As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txt28GaikokuJigyoKimatsuJugyoinsu As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lbl30Yen As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The lbl34 group mixes two declared types: suffixes 2 to 4 are JalnorexTransparentLabel, and
    ''' 1 and 5 are JalnorexLabel. Code treating the group as one set has to allow for both types.
    ''' </summary>
    Friend WithEvents lbl34KobutsuShotoku4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lbl34KobutsuShotoku3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lbl34KobutsuShotoku2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lbl34KobutsuShotoku5 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl34KobutsuShotoku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl33KosanzeiKobutsuKakaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl33KosanzeiKobutsuKakaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl32SeisanhinShunyu2 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl32SeisanhinShunyu1 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl31KobutsuSanteiShotoku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl31KobutsuSanteiShotoku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKobutsuSaikutsuJigyoShotoku As Framework.UI.JalnorexLabel
    Friend WithEvents lbl30GaikokuJigyoShotoku4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lbl30GaikokuJigyoShotoku3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lbl30GaikokuJigyoShotoku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblGaikokuJigyoKizokuShotoku As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' As with the lbl34 group, suffixes 2 to 4 here are JalnorexTransparentLabel and 1 and 5 are
    ''' JalnorexLabel.
    ''' </summary>
    Friend WithEvents lbl27ShotokuKingakuSashihikiKei2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lbl27ShotokuKingakuSashihikiKei3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lbl27ShotokuKingakuSashihikiKei4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lbl27ShotokuKingakuSashihikiKei1 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl26SaimuMenjoKessonTokiKojo2 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl26SaimuMenjoKessonTokiKojo1 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl25KurikoshiSonkinSaigaiSonkinTokiKojo2 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl25KurikoshiSonkinSaigaiSonkinTokiKojo1 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl24ShotokuKingakuSashihikiKei1 As Framework.UI.JalnorexLabel
    Friend WithEvents txt22NojiKumiaiHojinShotoku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txt19RingyoShotoku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lbl23Shokei As Framework.UI.JalnorexLabel
    Friend WithEvents lbl22NojiKumiaiHojinShotoku As Framework.UI.JalnorexLabel
    Friend WithEvents lbl21ShakaiHokenIryoShotoku As Framework.UI.JalnorexLabel
    Friend WithEvents lbl20KobutsuShotoku As Framework.UI.JalnorexLabel
    Friend WithEvents lbl19RingyoShotoku As Framework.UI.JalnorexLabel
    Friend WithEvents lblHikazeiShotoku As Framework.UI.JalnorexLabel
    Friend WithEvents lbl18SaiKariKei1 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl17GaikokuJigyoKizokuShotoku As Framework.UI.JalnorexLabel
    Friend WithEvents lbl16KariKei1 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl24ShotokuKingakuSashihikiKei2 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl27ShotokuKingakuSashihikiKei5 As Framework.UI.JalnorexLabel
    Friend WithEvents lblGenzan As Framework.UI.JalnorexLabel
    Friend WithEvents lbl14HitekikakugoItenshisanJodoSonshitsu2 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl14HitekikakugoItenshisanJodoSonshitsu1 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl13TokuteiShintakuRiekiSonkinSannyu2 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl13TokuteiShintakuRiekiSonkinSannyu1 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl12TokuteiMokutekiToshihojinSonkinSannyu2 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl12TokuteiMokutekiToshihojinSonkinSannyu1 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl15Shokei As Framework.UI.JalnorexLabel
    Friend WithEvents lblBiko As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Visual Basic identifiers are case-insensitive. Writing this name as
    ''' lbl23ShotokuKingakuSashihikiKei refers to this same field, and a new field differing from it
    ''' only in case would clash with it.
    ''' </summary>
    Friend WithEvents lbl23ShotokukingakuSashihikiKei As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' Because these result editors share one declared type, a single handler can list several of
    ''' them in one Handles clause, as long as its signature matches the event.
    ''' </summary>
    Friend WithEvents txt01ShotokuKobetsuShotoku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txt17GaikokuJigyoKizokuShotoku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents JalnorexLine39 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine48 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine49 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' These rows carry no number prefix. Each has a label of the same stem ending in No, declared
    ''' further down, and is paired with it by name only.
    ''' </summary>
    Friend WithEvents txtSaitoshiJumbiKinSonkinsannyu As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKukoSeibiJumbiKinSonkinsannyu As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' lblShotokuTotal1 and lblShotokuTotal2 are JalnorexLabel, while lblShotokuTotal3 to
    ''' lblShotokuTotal9 are JalnorexTransparentLabel. The group is split across declarations in no
    ''' numeric order.
    ''' </summary>
    Friend WithEvents lblShotokuTotal1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtShinKoshoTankoSpecialKojo As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblShotokuTotalNo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblSaitoshiJumbiKinSonkinsannyuNo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKukoSeibiJumbiKinSonkinsannyuNo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuNo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblShinKoshoTankoSpecialKojoNo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblShinKoshoTankoSpecialKojo1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShinKoshoTankoSpecialKojo2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKukoSeibiJumbiKinSonkinsannyu2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKukoSeibiJumbiKinSonkinsannyu1 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The row-number labels are split by type: lblNo23 to lblNo34 are JalnorexTransparentLabel,
    ''' and every lblNo field numbered 19 or lower is a JalnorexLabel.
    ''' </summary>
    Friend WithEvents lblNo34 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo33 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo32 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo31 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo30 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo29 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo28 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo27 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo26 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo25 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo24 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo23 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo19 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo18 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo16 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo17 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo13 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo14 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo15 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo12 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo10 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo7 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo6 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo8 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShotokuTotal8 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblShotokuTotal7 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblShotokuTotal6 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblShotokuTotal5 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblShotokuTotal4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblShotokuTotal3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblSaitoshiJumbiKinSonkinsannyu As Framework.UI.JalnorexLabel
    Friend WithEvents lblShotokuTotal2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShotokuTotal9 As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' This editor, lblChubuKukoSeibiJumbiKinSonkinsannyuNo and
    ''' lblChubuKukoSeibiJumbiKinSonkinsannyu1 share one stem. They are declared apart from the
    ''' other rows of the same kind, which has no effect on layout.
    ''' </summary>
    Friend WithEvents txtChubuKukoSeibiJumbiKinSonkinsannyu As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine50 As Framework.UI.JalnorexLine
    Friend WithEvents lblChubuKukoSeibiJumbiKinSonkinsannyuNo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblChubuKukoSeibiJumbiKinSonkinsannyu1 As Framework.UI.JalnorexLabel
    Friend WithEvents txt26SaimuMenjoKessonTokiKojo As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents JalnorexLine51 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' A new control field can go anywhere in this list. Declaring it only reserves the field; the
    ''' control appears only once code creates an instance, assigns it here and adds it to a
    ''' parent's Controls collection.
    ''' </summary>
    Friend WithEvents lblKasanBumpaiChoseiForeignGaku2 As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' Until it is first assigned, this field holds the default value of strJigyoYoshikiKbn. Code
    ''' that reads it earlier gets that default, not a chosen value.
    ''' </summary>
    Private nowJigyoYoshikiKbn As strJigyoYoshikiKbn

End Class
