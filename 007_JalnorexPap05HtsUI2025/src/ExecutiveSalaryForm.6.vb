Imports Jalnorex.Pap05.Hts.UI2025
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.Utility
Imports Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.UI2025.HtsFormUtil

Namespace Global.Jalnorex.Pap05.Hts.UI2025

    ''' <summary>
    ''' 【C06-5-3】科目明細[総括 (対象納税義務者)・付表４の３] 
    ''' </summary>
    ''' <remarks></remarks>
    <ClassVersion("1.5.1")>
    Partial Public Class frmHtsC06x05x03
        Inherits frmHtsTreePageBase

        ''' <summary>コンポーネント デザイナで必要です。</summary>
        Private components As System.ComponentModel.IContainer


        ''' <summary>定数：明細の行の高さ</summary>
        Private Const LineHeight As Integer = 50

        ''' <summary>定数：スクロールベース初期値</summary>
        Private Const ScrollBaseValue As Integer = 0

        ''' <summary>定数：スクロールバー最大値</summary>
        Private Const ScrollMaxValue As Integer = 1100

        ''' <summary>定数：データグリッドの最大表示行数</summary>
        Private Const dgdMaxRows As Integer = 10

        '''' <summary>最初チェック場合、スクロールバーは自動で変える処理を制御する</summary>
        Dim scrollControlKbn As Boolean

        ''' <summary>
        ''' Dim at class level makes this field Private. It has no initializer, so it holds the
        ''' default value of strJigyoYoshikiKbn until something assigns it.
        ''' </summary>
        Dim nowJigyoYoshikiKbn As strJigyoYoshikiKbn
        ''' <summary>
        '''  選択ページ戻る、判別のフラグ設定 false：戻る True未設定
        ''' </summary>
        Dim isPageAfterSelect As Boolean

        ''' <summary>
        '''　誤操作防止
        ''' </summary>
        Dim isCboSelectedIndexChanged As Boolean

        ''' <summary>
        ''' Each control below is declared WithEvents. A Handles clause that names the field
        ''' attaches to whatever instance the field holds at the time, and assigning a new instance
        ''' to the field moves those handlers to it. Renaming a field therefore means renaming it in
        ''' every Handles clause that lists it. Friend makes these fields reachable from anywhere in
        ''' the assembly, not only from this form.
        ''' </summary>
        Friend WithEvents lblTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        ''' <summary>
        ''' JalnorexLine71 to JalnorexLine98 are declared here in numeric order, but the other
        ''' JalnorexLine fields come later in mixed order. The number in a name says nothing about
        ''' where the field is declared. The order of field declarations does not set tab order,
        ''' layout or drawing order either. Those follow from TabIndex and from the order in which
        ''' controls are added to a container.
        ''' </summary>
        Friend WithEvents JalnorexLine71 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine72 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine73 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine74 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine75 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine76 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine77 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine78 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine79 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine80 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine81 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine82 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine83 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine84 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine85 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine86 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine87 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine88 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine89 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine90 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine91 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine92 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine93 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine94 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine95 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine96 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine97 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine98 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        ''' <summary>
        ''' gpbKoteiGuide is the only JalnorexGroupBox among these fields. lblKoteiGuide, declared
        ''' last, shares the KoteiGuide stem but is a JalnorexTransparentLabel, and these
        ''' declarations do not place one inside the other.
        ''' </summary>
        Friend WithEvents gpbKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        ''' <summary>
        ''' JalnorexLine1, JalnorexLine21 and JalnorexLine22 follow the group box. JalnorexLine2 to
        ''' JalnorexLine10 are spread near the end of the class and are not in numeric order there.
        ''' </summary>
        Friend WithEvents JalnorexLine1 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine21 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine22 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents lblShoukei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblKasanGensan As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblKei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        ''' <summary>
        ''' A prefix test or text search for lblMaru1 also matches lblMaru1TasuMaru2, lblMaru10,
        ''' lblMaru11 and lblMaru12, so code that finds controls by name prefix must match whole
        ''' names.
        ''' </summary>
        Friend WithEvents lblMaru1TasuMaru2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        ''' <summary>
        ''' txtKyuyoKagenzanGaku is a JalnorexNumericEditor, as is every txt field in this class
        ''' except txtBiko.
        ''' </summary>
        Friend WithEvents txtKyuyoKagenzanGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        ''' <summary>
        ''' txtBiko is a JalnorexMultiLineTextBox, not a numeric editor. A helper whose parameter is
        ''' typed JalnorexNumericEditor, such as SetNValueCutNumeric in frmHtsC06x04x03, cannot be
        ''' given this field.
        ''' </summary>
        Friend WithEvents txtBiko As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Friend WithEvents JalnorexLine23 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents lblYakuinShiyouninKakekin As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents JalnorexLine25 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents lblTaishokuKyosaiGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblKakuteiKyufuKigyoNenkinGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        ''' <summary>
        ''' lblMaru1 to lblMaru12 are all declared, but not together or in order: 1 to 3 here, 5 and
        ''' 6 next, then 7, 8, 12, 10 and 11, with 4 and 9 further down. Code that works through
        ''' them by number cannot rely on declaration order.
        ''' </summary>
        Friend WithEvents lblMaru1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblMaru2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblMaru3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents txtTaishokuKyosaiGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Friend WithEvents txtKakuteiKyufuKigyoNenkinGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Friend WithEvents lblKigyoNenkinGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblKinroKyufuShintakuGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblKinroKikinShintakuGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents JalnorexLine30 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine31 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine33 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine34 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents txtKigyoNenkinGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Friend WithEvents txtKinroKyufuShintakuGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Friend WithEvents txtKinroKikinShintakuGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Friend WithEvents lblKakekin1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblKakekin2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblKakekin3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        ''' <summary>
        ''' Each label in this block whose name ends in No shares its stem with a txt numeric editor
        ''' in this class, for example lblKinroKyufuShintakuGakuNo and txtKinroKyufuShintakuGaku.
        ''' The match is by name only, so renaming one leaves the other unchanged.
        ''' </summary>
        Friend WithEvents lblKinroKyufuShintakuGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblKinroKikinShintakuGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblKoseiKikinFutanGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblKoseiKikinSogakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblKoseiKikinDaikoGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        ''' <summary>
        ''' The TekikakuTaishokuNennkin names have a double n, unlike the Nenkin in neighbouring
        ''' names. A text search for Nenkin therefore misses this label,
        ''' lblTekikakuTaishokuNennkinGaku1, lblTekikakuTaishokuNennkinGaku2 and
        ''' txtTekikakuTaishokuNennkinGaku.
        ''' </summary>
        Friend WithEvents lblTekikakuTaishokuNennkinGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        ''' <summary>
        ''' These two editors sit between the No labels. Their same-stem labels,
        ''' lblKoseiKikinSogaku1, lblKoseiKikinSogaku2 and lblKoseiKikinDaikoGaku, are declared
        ''' further down.
        ''' </summary>
        Friend WithEvents txtKoseiKikinSogaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Friend WithEvents txtKoseiKikinDaikoGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        ''' <summary>
        ''' These five No labels follow the same name match as the earlier block. Each has the stem
        ''' of an editor declared later, from txtKakuteiKyufuKigyoNenkinHaraiGaku to
        ''' txtKigyoNenkinKobetsuHaraiGaku.
        ''' </summary>
        Friend WithEvents lblKakuteiKyufuKigyoNenkinHaraiGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblTekikakuNenkinHaraiGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblTokuteiTaishokuKyosaiHaraiGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblTekikakuNenkinRyuhoIkanGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblKigyoNenkinKobetsuHaraiGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblMaru5 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblMaru6 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        ''' <summary>
        ''' Most stems here have a label numbered 1 and another numbered 2. These are separate
        ''' JalnorexLabel fields, so a change meant for both has to be made to each.
        ''' </summary>
        Friend WithEvents lblKakuteiKyufuKigyoNenkinGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblKoseiKikinHaraiGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblKoseiKikinHaraiGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblKakuteiKyufuKigyoNenkinHaraiGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblKakuteiKyufuKigyoNenkinHaraiGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblTekikakuNenkinHaraiGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblTekikakuNenkinHaraiGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblTokuteiTaishokuKyosaiHaraiGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblTokuteiTaishokuKyosaiHaraiGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblTekikakuNenkinRyuhoIkanGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblTekikakuNenkinRyuhoIkanGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblKigyoNenkinKobetsuHaraiGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblKigyoNenkinKobetsuHaraiGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        ''' <summary>
        ''' lblKigyoNenkinKakoSaimuHaraiGaku2 is declared here, apart from
        ''' lblKigyoNenkinKakoSaimuHaraiGaku1 and lblKigyoNenkinKakoSaimuHaraiGakuNo. Those two come
        ''' much later, next to txtKigyoNenkinKakoSaimuHaraiGaku.
        ''' </summary>
        Friend WithEvents lblKigyoNenkinKakoSaimuHaraiGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblKoseiKikinHaraiGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents JalnorexLine39 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        ''' <summary>
        ''' lblHaraiTotal and lblSashihikiTotal share their stems with txtHaraiTotal and
        ''' txtSashihikiTotal, which are declared among the NoteLabel fields.
        ''' </summary>
        Friend WithEvents lblHaraiTotal As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblSashihikiTotal As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents JalnorexLine40 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine41 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents lblRodoHakenKingakuKeisan As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblKinroKyufuShintakuGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblKinroKikinShintakuGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblKoseiKikinFutanGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblKoseiKikinFutanGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblKoseiKikinDaikoGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblKoseiKikinSogaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblKoseiKikinSogaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblKoseiKikinFutanGaku3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblTekikakuTaishokuNennkinGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblTekikakuTaishokuNennkinGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents JalnorexLine43 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine44 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents lblRodoHakenUkeHoji As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblRodoHakenShitaHoji As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents JalnorexLine46 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine47 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine48 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine51 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents lblMaru7 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblMaru8 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblMaru12 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblMaru10 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblMaru11 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblHoshuKyuyoTotal1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblHoshuKyuyoTotal2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblRodoHakenmotoShiharaiTotal1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblRodoHakenmotoShiharaiTotal2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblRodoHakenmotoShiharaiPercentGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblRodoHakensakiShiharaiPercentGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblRodoshaShiharaiTotal1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblRodoshaShiharaiTotal2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        ''' <summary>
        ''' In this pair lblRodoHakensakiShiharaiTotal2 is declared before
        ''' lblRodoHakensakiShiharaiTotal1. The HoshuKyuyoTotal, RodoHakenmotoShiharaiTotal and
        ''' RodoshaShiharaiTotal pairs put 1 first.
        ''' </summary>
        Friend WithEvents lblRodoHakensakiShiharaiTotal2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblRodoHakensakiShiharaiTotal1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        ''' <summary>
        ''' In the Hakenmoto set, 2 and 4 are declared together and 3 comes after them. The
        ''' Hakensaki set keeps 2, 3 and 4 in order, but its 1 sits earlier beside Hakenmoto 1.
        ''' </summary>
        Friend WithEvents lblRodoHakenmotoShiharaiPercentGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblRodoHakenmotoShiharaiPercentGaku4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        ''' <summary>
        ''' Declared as JalnorexLine, not JalnorexLabel, even though the name starts with lbl. Code
        ''' that uses it gets only what JalnorexLine offers, and any Handles clause on it can bind
        ''' only to JalnorexLine events.
        ''' </summary>
        Friend WithEvents lblRodoHakenmotoShiharaiPercentGaku3 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents lblRodoHakensakiShiharaiPercentGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        ''' <summary>
        ''' Like lblRodoHakenmotoShiharaiPercentGaku3, this is a JalnorexLine under an lbl name. The
        ''' neighbouring lblRodoHakensakiShiharaiPercentGaku2 and
        ''' lblRodoHakensakiShiharaiPercentGaku4 are labels, so it cannot be handled as one of them
        ''' by type.
        ''' </summary>
        Friend WithEvents lblRodoHakensakiShiharaiPercentGaku3 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents lblRodoHakensakiShiharaiPercentGaku4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        ''' <summary>
        ''' Three of the five txt editors whose names start with Rodo are declared here. The other
        ''' two, txtRodoHakenmotoShiharaiTotal and txtRodoshaShiharaiTotal, come further down, so
        ''' scanning one block does not find the whole set.
        ''' </summary>
        Friend WithEvents txtRodoHakensakiShiharaiTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Friend WithEvents txtRodoHakensakiShiharaiPercentGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Friend WithEvents txtRodoHakenmotoShiharaiPercentGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Friend WithEvents txtKoseiKikinFutanGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        ''' <summary>
        ''' txtKyuyoSubShokei and txtKyuyoSubTotal are separate editors with close names. Setting or
        ''' reading one does not affect the other.
        ''' </summary>
        Friend WithEvents txtKyuyoSubShokei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Friend WithEvents lblMaru4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblKakekinTotal As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents txtKoseiKikinHaraiGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Friend WithEvents txtKakuteiKyufuKigyoNenkinHaraiGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Friend WithEvents txtTekikakuNenkinHaraiGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Friend WithEvents txtTokuteiTaishokuKyosaiHaraiGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Friend WithEvents txtTekikakuNenkinRyuhoIkanGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Friend WithEvents txtKigyoNenkinKobetsuHaraiGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        ''' <summary>
        ''' NoteLabel1 to NoteLabel7 are all declared, in the order 1, 3, 4, 2, 5, 6, 7, and mixed
        ''' in among the total editors.
        ''' </summary>
        Friend WithEvents NoteLabel1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents txtKyuyoSubTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Friend WithEvents NoteLabel3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents txtHaraiTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Friend WithEvents NoteLabel4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents txtSashihikiTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Friend WithEvents NoteLabel2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents txtKakekinTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Friend WithEvents NoteLabel5 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents NoteLabel6 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents NoteLabel7 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents JalnorexLine50 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine52 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents txtRodoHakenmotoShiharaiTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Friend WithEvents txtRodoshaShiharaiTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Friend WithEvents JalnorexLine45 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents txtHoshuKyuyoTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Friend WithEvents JalnorexLine26 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine24 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine29 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine28 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        ''' <summary>
        ''' The class constants describe this grid: dgdMaxRows allows at most 10 shown rows and
        ''' LineHeight gives 50 per row. A full view of ten rows therefore takes 10 × 50 = 500.
        ''' </summary>
        Friend WithEvents dgdYakuinShiyoninKyuyo As Jalnorex.Pap05.Framework.UI.JalnorexMultiRowSheetEx
        Friend WithEvents JalnorexLine7 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine32 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents lblKigyoNenkinKakoSaimuHaraiGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents lblKigyoNenkinKakoSaimuHaraiGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents JalnorexLine37 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine38 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents txtKigyoNenkinKakoSaimuHaraiGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Friend WithEvents lblMaru9 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents JalnorexLine35 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        ''' <summary>
        ''' linHouShuKyuyo is the only JalnorexLine with a lin prefix. It has HouShu where
        ''' lblHoshuKyuyoTotal1, lblHoshuKyuyoTotal2 and txtHoshuKyuyoTotal have Hoshu, so a search
        ''' for HoshuKyuyo does not find it.
        ''' </summary>
        Friend WithEvents linHouShuKyuyo As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine4 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine5 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine6 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine8 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine27 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents txtTekikakuTaishokuNennkinGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Friend WithEvents JalnorexLine42 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine3 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents JalnorexLine2 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        ''' <summary>
        ''' JalnorexLabel1 has a generic name, so nothing in the declaration shows what it labels.
        ''' Its uses have to be traced before it is changed or removed.
        ''' </summary>
        Friend WithEvents JalnorexLabel1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents JalnorexLine9 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        ''' <summary>
        ''' pnlBase is the only JalnorexPanel among these fields. Like every WithEvents field here,
        ''' it holds Nothing until an instance is assigned, and reading a member through it before
        ''' then throws NullReferenceException.
        ''' </summary>
        Friend WithEvents pnlBase As Jalnorex.Pap05.Framework.UI.JalnorexPanel
        ''' <summary>
        ''' lblKojinNenkinGakuNo follows the same No naming and shares its stem with
        ''' txtKojinNenkinGaku, declared just below.
        ''' </summary>
        Friend WithEvents lblKojinNenkinGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents JalnorexLine10 As Jalnorex.Pap05.Framework.UI.JalnorexLine
        Friend WithEvents lblKojinNenkinGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents txtKojinNenkinGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        ''' <summary>
        ''' cboJigyoYoshikiKbn is the only JalnorexComboEditor in this class. The fields
        ''' nowJigyoYoshikiKbn and isCboSelectedIndexChanged are near it by name, but this
        ''' declaration does not tie either one to the combo's selection. A Handles clause for its
        ''' events must name this field.
        ''' </summary>
        Friend WithEvents lblJigyoYoshikiKbn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Friend WithEvents cboJigyoYoshikiKbn As Jalnorex.Pap05.Framework.UI.JalnorexComboEditor
        ''' <summary>
        ''' The lbl prefix covers three types in this class: JalnorexLabel for most, JalnorexLine
        ''' for the two PercentGaku3 fields, and JalnorexTransparentLabel for lblKoteiGuide. Code
        ''' that works by type cannot assume every lbl field is a JalnorexLabel.
        ''' </summary>
        Friend WithEvents lblKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    End Class

End Namespace
