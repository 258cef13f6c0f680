Imports Jalnorex.Pap05.Framework.UI

<Global.Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("11.4.2")> _
Partial Public Class frmHtsC06_Old
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

#Region "コントロール"

    ''' <summary>
    ''' Every control field is Friend WithEvents. Assigning a new instance to a field moves any
    ''' Handles-bound event handlers from the old control to the new one, and setting it to Nothing
    ''' leaves them unbound.
    ''' </summary>
    Friend WithEvents grpKoteiGuide As JalnorexGroupBox
    ''' <summary>
    ''' lblKoteiGuide shares the Kotei name with grpKoteiGuide above, but it is a separate field of
    ''' a different type, JalnorexTransparentLabel rather than JalnorexGroupBox.
    ''' </summary>
    Friend WithEvents lblKoteiGuide As JalnorexTransparentLabel
    ''' <summary>
    ''' The numeric suffixes on the JalnorexLine fields follow no order here: 13 and 18 come before
    ''' 3 and 9, and numbers such as 1, 2 and 4 have no field. Look a line up by its full name
    ''' rather than by a computed index.
    ''' </summary>
    Friend WithEvents JalnorexLine13 As JalnorexLine
    Friend WithEvents JalnorexLine18 As JalnorexLine
    Friend WithEvents JalnorexLine3 As JalnorexLine
    Friend WithEvents JalnorexLine9 As JalnorexLine
    Friend WithEvents JalnorexLine24 As JalnorexLine
    Friend WithEvents JalnorexLine29 As JalnorexLine
    Friend WithEvents JalnorexLine30 As JalnorexLine
    Friend WithEvents JalnorexLine6 As JalnorexLine
    Friend WithEvents JalnorexLine20 As JalnorexLine
    Friend WithEvents JalnorexLine39 As JalnorexLine
    Friend WithEvents JalnorexLine41 As JalnorexLine
    Friend WithEvents JalnorexLine42 As JalnorexLine
    Friend WithEvents JalnorexLine43 As JalnorexLine
    Friend WithEvents JalnorexLine44 As JalnorexLine
    Friend WithEvents JalnorexLine45 As JalnorexLine
    Friend WithEvents JalnorexLine46 As JalnorexLine
    Friend WithEvents JalnorexLine47 As JalnorexLine
    Friend WithEvents JalnorexLine49 As JalnorexLine
    Friend WithEvents JalnorexLine50 As JalnorexLine
    Friend WithEvents JalnorexLine51 As JalnorexLine
    Friend WithEvents JalnorexLine52 As JalnorexLine
    Friend WithEvents JalnorexLine53 As JalnorexLine
    Friend WithEvents JalnorexLine54 As JalnorexLine
    Friend WithEvents JalnorexLine55 As JalnorexLine
    Friend WithEvents JalnorexLine56 As JalnorexLine
    Friend WithEvents JalnorexLine57 As JalnorexLine
    Friend WithEvents JalnorexLine58 As JalnorexLine
    Friend WithEvents JalnorexLine59 As JalnorexLine
    Friend WithEvents JalnorexLine60 As JalnorexLine
    Friend WithEvents JalnorexLine61 As JalnorexLine
    ''' <summary>
    ''' The run jumps from 61 to 73, and a little further on 84 is declared before 80. The order of
    ''' declaration does not follow the number, and field order has no effect on the fields
    ''' themselves, so a new line can be added anywhere in the list.
    ''' </summary>
    Friend WithEvents JalnorexLine73 As JalnorexLine
    Friend WithEvents JalnorexLine74 As JalnorexLine
    Friend WithEvents JalnorexLine75 As JalnorexLine
    Friend WithEvents JalnorexLine78 As JalnorexLine
    Friend WithEvents JalnorexLine79 As JalnorexLine
    Friend WithEvents JalnorexLine84 As JalnorexLine
    Friend WithEvents JalnorexLine80 As JalnorexLine
    Friend WithEvents JalnorexLine85 As JalnorexLine
    Friend WithEvents JalnorexLine86 As JalnorexLine
    Friend WithEvents JalnorexLine87 As JalnorexLine
    Friend WithEvents JalnorexLine88 As JalnorexLine
    Friend WithEvents JalnorexLine95 As JalnorexLine
    Friend WithEvents JalnorexLine96 As JalnorexLine
    Friend WithEvents JalnorexLine104 As JalnorexLine
    Friend WithEvents JalnorexLine105 As JalnorexLine
    Friend WithEvents JalnorexLine106 As JalnorexLine
    Friend WithEvents JalnorexLine107 As JalnorexLine
    Friend WithEvents JalnorexLine109 As JalnorexLine
    Friend WithEvents JalnorexLine110 As JalnorexLine
    Friend WithEvents JalnorexLine113 As JalnorexLine
    Friend WithEvents JalnorexLine115 As JalnorexLine
    Friend WithEvents JalnorexLine118 As JalnorexLine
    Friend WithEvents JalnorexLine119 As JalnorexLine
    Friend WithEvents JalnorexLine120 As JalnorexLine
    Friend WithEvents JalnorexLine121 As JalnorexLine
    Friend WithEvents JalnorexLine122 As JalnorexLine
    Friend WithEvents JalnorexLine123 As JalnorexLine
    Friend WithEvents JalnorexLine124 As JalnorexLine
    Friend WithEvents JalnorexLine125 As JalnorexLine
    Friend WithEvents JalnorexLine129 As JalnorexLine
    ''' <summary>
    ''' The last three lines, 154, 173 and 181, are far apart, so the highest suffix says nothing
    ''' about how many lines exist. This list holds 63 JalnorexLine fields.
    ''' </summary>
    Friend WithEvents JalnorexLine154 As JalnorexLine
    Friend WithEvents JalnorexLine173 As JalnorexLine
    Friend WithEvents JalnorexLine181 As JalnorexLine
    ''' <summary>
    ''' The lblNo labels run from 12 down to 01 and skip 11. A loop that builds names such as
    ''' "lblNo" plus a two-digit number from 1 to 12 would reach one number with no matching field.
    ''' </summary>
    Friend WithEvents lblNo12 As JalnorexTransparentLabel
    Friend WithEvents lblNo10 As JalnorexTransparentLabel
    Friend WithEvents lblNo09 As JalnorexTransparentLabel
    Friend WithEvents lblNo08 As JalnorexTransparentLabel
    Friend WithEvents lblNo07 As JalnorexTransparentLabel
    Friend WithEvents lblNo06 As JalnorexTransparentLabel
    Friend WithEvents lblNo05 As JalnorexTransparentLabel
    Friend WithEvents lblNo04 As JalnorexTransparentLabel
    Friend WithEvents lblNo03 As JalnorexTransparentLabel
    Friend WithEvents lblNo02 As JalnorexTransparentLabel
    Friend WithEvents lblNo01 As JalnorexTransparentLabel
    ''' <summary>
    ''' These five heading labels are JalnorexLabel, while the lblNo labels above are
    ''' JalnorexTransparentLabel. Changing a field's type can change which members its uses can
    ''' reach.
    ''' </summary>
    Friend WithEvents lblShotokuZei As JalnorexLabel
    Friend WithEvents lblZeigaku As JalnorexLabel
    Friend WithEvents lblZeiritsu As JalnorexLabel
    Friend WithEvents lblKazeiHyojun As JalnorexLabel
    Friend WithEvents lblTekiyo As JalnorexLabel
    ''' <summary>
    ''' The amount labels run down from 49 to 33 with no field for 47, and are later followed by 59,
    ''' 54, 53, 52, 50 and 51. Neither a label's position in the list nor the number range shows
    ''' which amounts have a label.
    ''' </summary>
    Friend WithEvents lblKingaku49 As JalnorexLabel
    Friend WithEvents lblKingaku48 As JalnorexLabel
    Friend WithEvents lblKingaku46 As JalnorexLabel
    ''' <summary>
    ''' Each numbered calculation label is a separate field even though the labels form one group.
    ''' Changing the layout of the calculation row means handling each field by name.
    ''' </summary>
    Friend WithEvents lblKingaku45Calc44b As JalnorexTransparentLabel
    ''' <summary>
    ''' The b labels end in 38 while the matching a label ends in 37, so the two sets do not mirror
    ''' each other. Turning an a name into a b name by swapping the last letter would miss the 37a
    ''' and 38b pair.
    ''' </summary>
    Friend WithEvents lblKingaku45Calc42b As JalnorexTransparentLabel
    Friend WithEvents lblKingaku45Calc40b As JalnorexTransparentLabel
    Friend WithEvents lblKingaku45Calc38b As JalnorexTransparentLabel
    Friend WithEvents lblKingaku45Calc44a As JalnorexTransparentLabel
    Friend WithEvents lblKingaku45Calc42a As JalnorexTransparentLabel
    Friend WithEvents lblKingaku45Calc40a As JalnorexTransparentLabel
    Friend WithEvents lblKingaku45Calc37a As JalnorexTransparentLabel
    ''' <summary>
    ''' lblKingaku45 itself is a JalnorexLabel, whereas each Calc label listed just above is a
    ''' JalnorexTransparentLabel, so the total and its parts are of different types.
    ''' </summary>
    Friend WithEvents lblKingaku45 As JalnorexLabel
    Friend WithEvents lblKingaku44 As JalnorexLabel
    Friend WithEvents lblKingaku43 As JalnorexLabel
    Friend WithEvents lblKingaku42 As JalnorexLabel
    Friend WithEvents lblKingaku41 As JalnorexLabel
    Friend WithEvents lblKingaku40 As JalnorexLabel
    Friend WithEvents lblKingaku39 As JalnorexLabel
    Friend WithEvents lblKingaku38 As JalnorexLabel
    Friend WithEvents lblKingaku37 As JalnorexLabel
    Friend WithEvents lblKingaku36 As JalnorexLabel
    Friend WithEvents lblKingaku35 As JalnorexLabel
    Friend WithEvents lblKingaku34 As JalnorexLabel
    Friend WithEvents lblKingaku33 As JalnorexLabel
    ''' <summary>
    ''' After lblKingaku33 the list jumps to 59, then takes 54 down to 50, with 50 declared before
    ''' 51. The numbers 55 to 58 have no field.
    ''' </summary>
    Friend WithEvents lblKingaku59 As JalnorexLabel
    Friend WithEvents lblKingaku54 As JalnorexLabel
    Friend WithEvents lblKingaku53 As JalnorexLabel
    Friend WithEvents lblKingaku52 As JalnorexLabel
    Friend WithEvents lblKingaku50 As JalnorexLabel
    Friend WithEvents lblKingaku51 As JalnorexLabel
    ''' <summary>
    ''' Labels named CalcNN use the number to point at another item. Renaming one without the item
    ''' it refers to breaks that naming pattern.
    ''' </summary>
    Friend WithEvents lblKingaku49Calc48 As JalnorexTransparentLabel
    ''' <summary>
    ''' The seven CalcSig labels for 45 are numbered 01 to 07 but declared in the order 04, 07, 06,
    ''' 05, 03, 02, 01. Unlike the Calc labels, they are JalnorexLabel, not
    ''' JalnorexTransparentLabel.
    ''' </summary>
    Friend WithEvents lblKingaku45CalcSig04 As JalnorexLabel
    Friend WithEvents lblKingaku45CalcSig07 As JalnorexLabel
    Friend WithEvents lblKingaku45CalcSig06 As JalnorexLabel
    Friend WithEvents lblKingaku45CalcSig05 As JalnorexLabel
    Friend WithEvents lblKingaku45CalcSig03 As JalnorexLabel
    Friend WithEvents lblKingaku45CalcSig02 As JalnorexLabel
    Friend WithEvents lblKingaku45CalcSig01 As JalnorexLabel
    Friend WithEvents lblShunyuWari As JalnorexLabel
    Friend WithEvents lblShihonWari As JalnorexLabel
    Friend WithEvents lblFukaKachiWari As JalnorexLabel
    ''' <summary>
    ''' lblKingaku73 sits between the ratio labels and the run from 27 down to 24, far from any
    ''' neighbouring number. No field anywhere in the list covers 28 to 32.
    ''' </summary>
    Friend WithEvents lblKingaku73 As JalnorexLabel
    Friend WithEvents lblKingaku27 As JalnorexLabel
    Friend WithEvents lblKingaku26 As JalnorexLabel
    Friend WithEvents lblKingaku25 As JalnorexLabel
    Friend WithEvents lblKingaku24 As JalnorexLabel
    Friend WithEvents lblKokugaiKanrensha As JalnorexLabel
    Friend WithEvents lblHojinKingaku1 As JalnorexLabel
    Friend WithEvents lblYokuChukanShinkoku As JalnorexLabel
    Friend WithEvents lblChukanShinkokuKikan As JalnorexLabel
    Friend WithEvents lblHojinShinkokuShurui As JalnorexLabel
    Friend WithEvents lblJigyoZeiEncho As JalnorexLabel
    Friend WithEvents lblEnchoUmu As JalnorexLabel
    Friend WithEvents lblKessanKakuteiDate As JalnorexLabel
    ''' <summary>
    ''' This run covers 23 down to 14 but has no field for 19 or 15. The number 13 is also absent
    ''' from the later run, which goes from 12 to 01.
    ''' </summary>
    Friend WithEvents lblKingaku23 As JalnorexLabel
    Friend WithEvents lblKingaku22 As JalnorexLabel
    Friend WithEvents lblKingaku21 As JalnorexLabel
    Friend WithEvents lblKingaku20 As JalnorexLabel
    Friend WithEvents lblKingaku18 As JalnorexLabel
    Friend WithEvents lblKingaku17 As JalnorexLabel
    Friend WithEvents lblKingaku16 As JalnorexLabel
    Friend WithEvents lblKingaku14 As JalnorexLabel
    Friend WithEvents lblKingaku59CalcSig As JalnorexLabel
    ''' <summary>
    ''' lblUchi49Sig is a JalnorexTransparentLabel while lblUchi49 is a JalnorexLabel, the same
    ''' split of types as lblKingaku49Calc48 and lblKingaku49.
    ''' </summary>
    Friend WithEvents lblUchi49Sig As JalnorexTransparentLabel
    Friend WithEvents lblUchi49 As JalnorexLabel
    ''' <summary>
    ''' The final amount run has 12, 10, 09, 08, 07, 06, 05, 04, 02 and 01, skipping both 11 and 03.
    ''' The lblNo list skips only 11, so pairing an amount label with a number label by suffix fails
    ''' for 03.
    ''' </summary>
    Friend WithEvents lblKingaku12 As JalnorexLabel
    Friend WithEvents lblKingaku10 As JalnorexLabel
    Friend WithEvents lblKingaku09 As JalnorexLabel
    Friend WithEvents lblKingaku08 As JalnorexLabel
    Friend WithEvents lblKingaku07 As JalnorexLabel
    Friend WithEvents lblKingaku06 As JalnorexLabel
    Friend WithEvents lblKingaku05 As JalnorexLabel
    Friend WithEvents lblKingaku04 As JalnorexLabel
    Friend WithEvents lblKingaku02 As JalnorexLabel
    Friend WithEvents lblKingaku01 As JalnorexLabel
    ''' <summary>
    ''' These three labels close the control region. Like the others, they are fields with no
    ''' initialiser, so each stays Nothing until an instance is assigned.
    ''' </summary>
    Friend WithEvents lblKozaBango As JalnorexLabel
    Friend WithEvents lblShiten As JalnorexLabel
    Friend WithEvents lblBank As JalnorexLabel

#End Region

#Region "列挙体"
    ' (状態)
    Private nowToDoFuKen As toDoFuKenType
    ''' <summary>
    ''' Holds the current office for this screen instance only. Nothing in this part sets it, so it
    ''' keeps the type's default value until assigned.
    ''' </summary>
    Private _currentBusinessOffice As jigyosyoType

#End Region

    '20130502 非ルビ修正方式対応---------↓
    ''' <summary>修正処理時の法人フリガナ</summary>
    Private tmpFurigana As String
    '20130502 非ルビ修正方式対応--------------------------------------------↑

    '20130708 受信通知書番号抽出機能----------------------------------------↓
    '20130708 受信通知書番号抽出機能----------------------------------------↑

    ''' <summary>提出先タグガイド監視オブジェクト。</summary>
    Private guiTeishutsusakiObserver As HtsGuideObserver
    ''' <summary>選択中の提出先情報。</summary>
    Private selectedTeishutsusaki As teishutsusakiType

    ' (定数)
#Region "定数"
    '東京都
    Private Const Syuto As String = "東京都"
    'ガイド部品 画面タイトル
    Private Const KomosakiBankGuideTitle As String = "提出先"

    ''' <summary>
    ''' A Char rather than a String, so it can be used directly where a single character is
    ''' expected. Replacing it with a longer string would need a String type.
    ''' </summary>
    Private Const Haifun As Char = "-"c

    ' 申告区分(確定=0、修正=1、中間=2)
    Private Const ShinkokuKbnKakutei As String = "0"
    ''' <summary>
    ''' Only this file fixes the code values. Changing one changes which existing values are
    ''' recognised, so all three must stay distinct.
    ''' </summary>
    Private Const ShinkokuKbnShusei As String = "1"
    ''' <summary>
    ''' The codes are String constants, so a match against them is a text match. Only the exact
    ''' one-character text works, and a value such as "02" or " 2" equals none of the three.
    ''' </summary>
    Private Const ShinkokuKbnChukan As String = "2"

    ' 法人区分(普通=0、公益=1、協同組合等=2、特定医療法人=3、医療法人=4)
    Private Const HojinKbnHutsu As String = "0"
    ''' <summary>
    ''' The five corporation codes run from "0" to "4", as listed in the comment above. A new kind
    ''' needs its own constant with a code not already used here.
    ''' </summary>
    Private Const HojinKbnKoeki As String = "1"
    Private Const HojinKbnKyodou As String = "2"
    Private Const HojinKbnTokubetsu As String = "3"
    Private Const HojinKbnIryo As String = "4"

    ' 清算区分(清算なし=0、解散=1、清算任意=2)
    Private Const SeisanKbnNashi As String = "0"
    ''' <summary>
    ''' The settlement codes reuse the texts "1" and "2" that the other code groups also use, so a
    ''' bare value cannot show which group it came from. It has meaning only against the constants
    ''' of its own group.
    ''' </summary>
    Private Const SeisanKbnKaisan As String = "1"
    Private Const SeisanKbnSeisan As String = "2"

    ' 税目区分(法人税=102)
    Private Const ZeimokuKbn As String = "102"

    '非中小法人区分 
    Private Const HiChushoHojin As String = "1"
    ''' <summary>
    ''' The display text is a separate constant from HiChushoHojin, so changing the code "1" does
    ''' not change this text. The two must be edited together to stay in step.
    ''' </summary>
    Private Const HiChushoHojinString As String = "非中小法人等"

#End Region

    ''' <summary>法人フリガナ入力 IME</summary>
    Friend WithEvents HojinFurigana As New GrapeCity.Win.Input.Ime

    ''' <summary>代表者フリガナ入力 IME</summary>
    Friend WithEvents DaihyoFurigana As New GrapeCity.Win.Input.Ime

    ''' <summary>経理責任者フリガナ入力 IME</summary>
    Friend WithEvents KeiriSekininshaFurigana As New GrapeCity.Win.Input.Ime

End Class
