' Declares the controls, state fields and string constants of the frmHtsC06 form page, which
' inherits from frmHtsTreePageBase. Most declarations are Friend WithEvents controls: ruled lines,
' numeric editors, text editors, labels, a group box and a panel. Event handlers anywhere in this
' partial class can bind to them with Handles clauses. The private fields hold the current
' selections and the guide-feature objects, and every partial declaration of the class can read
' and change them. Every classification constant is a String such as "0" or "102", not a number,
' so comparisons against them must be string comparisons.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports GrapeCity.Win.MultiRow
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports GrapeCity.Win.Input

<ClassVersionAttribute("11.4.2")>
Partial Public Class frmHtsC06
    Inherits frmHtsTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes these controls reachable from any code in the same assembly. WithEvents means
    ''' that assigning a new instance to a field detaches the Handles-bound handlers from the old
    ''' control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents grpKoteiGuide As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' The numbers in the JalnorexLine names are neither contiguous nor in order. In Windows Forms,
    ''' z-order comes from the order of Controls.Add and tab order comes from TabIndex, not from the
    ''' order of these declarations.
    ''' </summary>
    Friend WithEvents JalnorexLine1 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine92 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine16 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine18 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine15 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine22 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine23 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine21 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine24 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine27 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine29 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine30 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine31 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine32 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine35 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine20 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine39 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine41 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine42 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine43 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine44 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine45 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine46 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine47 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine49 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine50 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine51 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine52 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine53 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine54 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine55 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine56 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine57 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine58 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine59 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine60 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine61 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine73 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine74 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine75 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine78 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine79 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine84 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine80 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine85 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine86 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine87 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine88 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine95 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine96 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine104 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine105 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine106 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine107 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine109 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine110 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine113 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine115 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine118 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine119 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine120 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine121 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine122 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine123 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine124 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine125 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine129 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine140 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine141 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine150 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine152 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine153 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine154 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine168 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine173 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine174 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine175 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine176 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine177 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine178 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine179 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine181 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine180 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine182 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine183 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' JalnorexLabel is a different type from JalnorexTransparentLabel, which is used for
    ''' lblKoteiGuide and the Calc labels. Changing one kind into the other changes the field's
    ''' type, and every place that uses it must accept the new type.
    ''' </summary>
    Friend WithEvents lblHeadKeiriName As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The amount editors are not all one type. txtKingaku09, txtKingaku18, txtKingaku18a,
    ''' txtZeigaku25, txtZeigaku27 and txtHonjinZei08 are declared as JalnorexResultNumericEditor,
    ''' and the rest are JalnorexNumericEditor. Code that handles these editors as a single group
    ''' must allow for both types.
    ''' </summary>
    Friend WithEvents txtKingaku27 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku26 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku25 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku24 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku23 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku20 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku16 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku10 As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' This field sits among JalnorexNumericEditor fields but has a different type. If it is
    ''' switched to JalnorexNumericEditor, or the reverse, its initialization must switch type as
    ''' well.
    ''' </summary>
    Friend WithEvents txtKingaku09 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKingaku12 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku08 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku07 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku06 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku04 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku02 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZeigaku27 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtZeigaku25 As Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' This is the only editor whose name is built on TsukiSu rather than Kingaku or Zeigaku, but
    ''' its type is the same JalnorexNumericEditor as the plain amount fields.
    ''' </summary>
    Friend WithEvents txtTsukiSu17 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku18 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKingaku14 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHonjinZei08 As Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' Two separate editors share the number 01 and differ only by the a/b suffix. They are
    ''' independent fields, so a value set in one is not reflected in the other.
    ''' </summary>
    Friend WithEvents txtKingaku01b As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku01a As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' lblKingaku54Calc49 and the three lblKingaku37Calc labels further down are transparent labels
    ''' declared alongside the editors, not editors. They hold no numeric value of their own.
    ''' </summary>
    Friend WithEvents lblKingaku54Calc49 As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' txtZeirishiName, txtHeadHojin and the four txtKampuKinyu fields are
    ''' JalnorexResultTextEditor, the text counterpart of the result numeric editors.
    ''' lblZeirishiTel, by contrast, is a label.
    ''' </summary>
    Friend WithEvents txtZeirishiName As Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtHeadHojin As Framework.UI.JalnorexResultTextEditor
    ''' <summary>
    ''' JalnorexLine185, JalnorexLine186 and JalnorexLine8 are declared apart from the main block of
    ''' lines. They are the same type and behave the same way.
    ''' </summary>
    Friend WithEvents JalnorexLine185 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine186 As Framework.UI.JalnorexLine
    Friend WithEvents lblZeirishiTel As Framework.UI.JalnorexLabel
    Friend WithEvents txtKingaku18a As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblKingaku37Calc34 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKingaku37Calc35 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKingaku37Calc36 As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' These four text fields are declared together and share one type. Code that fills or clears
    ''' them as a set has to touch each field by name.
    ''' </summary>
    Friend WithEvents txtKampuKinyuShitenName As Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtKampuKinyuBankName As Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtKampuKinyuYokinName As Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtKampuKinyuKozaNumber As Framework.UI.JalnorexResultTextEditor
    Friend WithEvents JalnorexLine8 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' Both head capital fields are JalnorexNumericEditor, the same type as the plain amount
    ''' editors rather than the result type.
    ''' </summary>
    Friend WithEvents txtHeadKimatsuShihonKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHeadKimatsuKobetsuShihonKingaku As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' pnlKoban2New and lblKingaku02New are separate controls from txtKingaku02. Having both an 02
    ''' editor and an 02New label means the name suffix alone does not show which control a value
    ''' belongs to.
    ''' </summary>
    Friend WithEvents pnlKoban2New As Framework.UI.JalnorexPanel
    Friend WithEvents lblKingaku02New As Framework.UI.JalnorexLabel

#Region "フィールド"

    ''' <summary>
    ''' Private, but visible to every partial declaration of frmHtsC06. Its value persists for the
    ''' life of the form instance until some code assigns it again.
    ''' </summary>
    Private nowToDoFuKen As toDoFuKenType

    ''' <summary>
    ''' Same scope and lifetime as nowToDoFuKen. Each form instance keeps its own copy, so two open
    ''' instances do not share a selection.
    ''' </summary>
    Private nowjigyosyo As jigyosyoType

    ''' <summary>
    '''画面でフリガナの設定処理を行う際に使用されるフィールド。
    ''' </summary>
    Private tmpFurigana As String

    ''' <summary>
    '''ガイド機能で使用するフィールド。
    ''' </summary>
    Private guiTeishutsusakiObserver As HtsGuideObserver

    ''' <summary>
    '''ガイド機能で使用するフィールド。
    ''' </summary>
    Private selectedTeishutsusaki As teishutsusakiType

#End Region

#Region "定数値"

    ''' <summary>
    '''設定値「東京都」
    ''' </summary>
    Private Const Syuto As String = "東京都"

    ''' <summary>
    ''' Const String used as a guide title. Being Const, it cannot be assigned at run time, and
    ''' changing its text changes every place that uses it.
    ''' </summary>
    Private Const KomosakiBankGuideTitle As String = "提出先"

    ''' <summary>
    ''' 「-」文字
    ''' </summary>
    Private Const Haifun As Char = "-"c

    ''' <summary>
    ''' 確定区分.確定="0"
    ''' </summary>
    Private Const ShinkokuKbnKakutei As String = "0"

    ''' <summary>
    ''' 確定区分.修正="1"
    ''' </summary>
    Private Const ShinkokuKbnShusei As String = "1"

    ''' <summary>
    ''' 確定区分.中間="2"
    ''' </summary>
    Private Const ShinkokuKbnChukan As String = "2"


    ''' <summary>
    ''' 法人区分.普通法人="0"
    ''' </summary>
    Private Const HojinKbnHutsu As String = "0"

    ''' <summary>
    ''' 法人区分.公益="1"
    ''' </summary>
    Private Const HojinKbnKoeki As String = "1"

    ''' <summary>
    ''' 法人区分.共同="2"
    ''' </summary>
    Private Const HojinKbnKyodou As String = "2"

    ''' <summary>
    ''' 法人区分.特別="3"
    ''' </summary>
    Private Const HojinKbnTokubetsu As String = "3"

    ''' <summary>
    ''' 法人区分.医療="4"
    ''' </summary>
    Private Const HojinKbnIryo As String = "4"


    ''' <summary>
    ''' 清算区分.無="0"
    ''' </summary>
    Private Const SeisanKbnNashi As String = "0"

    ''' <summary>
    ''' 清算区分.解散="1"
    ''' </summary>
    Private Const SeisanKbnKaisan As String = "1"

    ''' <summary>
    ''' 清算区分.清算="2"
    ''' </summary>
    Private Const SeisanKbnSeisan As String = "2"


    ''' <summary>
    ''' 税目区分.Ｃ.法人税＝"102"
    ''' </summary>
    Private Const ZeimokuKbn As String = "102"

    ''' <summary>
    ''' 非中小法人
    ''' </summary>
    Private Const HiChushoHojin As String = "1"

    ''' <summary>
    ''' 「非中小法人等」文字
    ''' </summary>
    Private Const HiChushoHojinString As String = "非中小法人等"

    ''' <summary>
    ''' 「イに掲げる法人」文字
    ''' </summary>
    Private Const IniKakageruHojin As String = "イに掲げる法人"


#End Region

    ''' <summary>
    ''' Each Ime component is created by its field initializer, so every form instance gets three
    ''' separate instances before the constructor body runs. WithEvents with New lets handlers bind
    ''' to each one's events with Handles. The three are independent, so events raised by one never
    ''' fire the handlers bound to another.
    ''' </summary>
    Friend WithEvents HojinFurigana As New GrapeCity.Win.Input.Ime
    Friend WithEvents DaihyoFurigana As New GrapeCity.Win.Input.Ime
    Friend WithEvents KeiriSekininshaFurigana As New GrapeCity.Win.Input.Ime

End Class
