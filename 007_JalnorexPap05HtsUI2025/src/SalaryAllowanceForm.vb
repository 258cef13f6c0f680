' Declares the controls of a page form derived from frmHtsTreePageBase: labels, line controls,
' plain numeric editors, result numeric editors and one check editor. Every control is a Friend
' WithEvents field, so any handler with a Handles clause on a field attaches when that field is
' assigned and moves to the new object if it is reassigned. No declaration here assigns a value,
' so each control, constant-free array and the components container starts as Nothing. Three
' string constants give the Dai1, Dai2 and Dai3 groups zero-based text keys. Three arrays hold
' editors grouped by declared editor type, so one loop can treat every element of an array alike.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.Utilities
Imports Jalnorex.Pap05.Framework.Common
Imports Jalnorex.Pap05.Hts.Data2025

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmHtsB06x24
    Inherits frmHtsTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes these controls reachable from any code in the same assembly, not just this
    ''' form. Because they are WithEvents, VB wraps each field in a property, so assigning it again
    ''' detaches handlers from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents lblKoyoshaKyuyoShikyuZokaRateNo As Framework.UI.JalnorexLabel
    Friend WithEvents lblHikakuKoyoShaKyuyoGakuNo As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine11 As Framework.UI.JalnorexLine
    Friend WithEvents lblKoyoshaKyuyoGakuNo As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine8 As Framework.UI.JalnorexLine
    Friend WithEvents lblKeizokuKoyoshaKyuyoShikyuZokaRateNo As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine6 As Framework.UI.JalnorexLine
    Friend WithEvents lblHikakuKoyoShaKyuyoGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblChoseiKoyoshaKyuyoCalc2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblChoseiKoyoshaKyuyoCalc1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKoyoshaKyuyoShikyuZokaRate4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKoyoshaKyuyoShikyuZokaRate3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKoyoshaKyuyoShikyuZokaRate2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKeizokuKoyoshaKyuyoShikyuCalc As Framework.UI.JalnorexLabel
    Friend WithEvents lblKeizokuKoyoshaKyuyoShikyuZokaRate1 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This editor is declared as JalnorexResultNumericEditor, unlike the txtDai and txtZenki
    ''' editors, which are plain JalnorexNumericEditor.
    ''' </summary>
    Friend WithEvents txtKeizokuKoyoshaKyuyoShikyuZokaRate As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblKeizokuKoyoshaKyuyoShikyuZokaRate4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKeizokuKoyoshaHikakuKyuyoShikyuGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKeizokuKoyoshaHikakuKyuyoShikyuGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents linHojinTokiKijungaku As Framework.UI.JalnorexLine
    Friend WithEvents lblHojinTokiKijungaku4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHojinTokiKijungaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHojinTokiKijungaku3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHojinZeiChokaKoseiGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKyoikuKunrenhiGakuYen As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Like txtKeizokuKoyoshaKyuyoShikyuZokaRate, this field has the result editor type, so it
    ''' belongs with m_ResultNumericEditors rather than the plain numeric editor arrays.
    ''' </summary>
    Friend WithEvents txtHojinZeugakuChoseimaeHojinzeiGaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents JalnorexLine34 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine32 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine33 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine41 As Framework.UI.JalnorexLine
    Friend WithEvents lblKeizokuKoyoshaHikakuKyuyoShikyuGaku3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHojinZeugakuChoseimaeHojinzeiGaku3 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' chkMultiStakeHolderKbn is the only check editor outside the Dai sets. It is a
    ''' JalnorexCheckEditor, so it does not fit any of the numeric editor arrays.
    ''' </summary>
    Friend WithEvents chkMultiStakeHolderKbn As Framework.UI.JalnorexCheckEditor
    Friend WithEvents JalnorexLine43 As Framework.UI.JalnorexLine
    Friend WithEvents lblKoyoshaKyuyoHiKyoikuKunrenhiRate3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKoyoshaKyuyoHiKyoikuKunrenhiRate2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKoyoshaKyuyoHiKyoikuKunrenhiRate1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKoyoshaKyuyoHiKyoikuKunrenhiRateNo As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine44 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine47 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine48 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' The lblTekiyoKbn20, 21 and 22 labels are separate fields with no shared array, so code that
    ''' changes all three has to name each one.
    ''' </summary>
    Friend WithEvents lblTekiyoKbn21 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTekiyoKbn20 As Framework.UI.JalnorexLabel
    Friend WithEvents lblDai2TekiyoZeigakuKojoGendoGaku2Yen As Framework.UI.JalnorexLabel
    Friend WithEvents lblDai1TekiyoZeigakuKojoGendoGaku2Yen As Framework.UI.JalnorexLabel
    Friend WithEvents lblDai1TekiyoKeizokuKyuyoZokaRateOver22 As Framework.UI.JalnorexLabel
    Friend WithEvents lblDai1TekiyoKeizokuKyuyoZokaRateOver21 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine53 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine54 As Framework.UI.JalnorexLine
    Friend WithEvents lblHojinZeiGakuCalc21 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine55 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine56 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine57 As Framework.UI.JalnorexLine
    Friend WithEvents lblDai2TekiyoKeizokuKyuyoZokaRateOver21 As Framework.UI.JalnorexLabel
    Friend WithEvents lblDai2TekiyoKeizokuKyuyoZokaRateOver22 As Framework.UI.JalnorexLabel
    Friend WithEvents lblDai1TekiyoKyoikuKunrenhiZokaRateOver21 As Framework.UI.JalnorexLabel
    Friend WithEvents lblDai1TekiyoKyoikuKunrenhiZokaRateOver23 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine58 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine67 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine60 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine59 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' The No labels follow the same prefix-and-suffix pattern as the txtDai editors below. For
    ''' example, lblDai2KuruminEruboshiRateNo pairs by name with txtDai2KuruminEruboshiRate, so a
    ''' new Dai group needs both its labels and its editors declared.
    ''' </summary>
    Friend WithEvents lblDai1KuruminEruboshiRateNo As Framework.UI.JalnorexLabel
    Friend WithEvents lblDai1TekiyoZeigakuKojoGendoGaku2No As Framework.UI.JalnorexLabel
    Friend WithEvents lblDai1TekiyoKyoikuKunrenhiZokaRateOver2No As Framework.UI.JalnorexLabel
    Friend WithEvents lblDai1TekiyoKeizokuKyuyoZokaRateOver2No As Framework.UI.JalnorexLabel
    Friend WithEvents lblDai2KuruminEruboshiRateNo As Framework.UI.JalnorexLabel
    Friend WithEvents lblDai2TekiyoZeigakuKojoGendoGaku2No As Framework.UI.JalnorexLabel
    Friend WithEvents lblDai2TekiyoKyoikuKunrenhiZokaRateOver2No As Framework.UI.JalnorexLabel
    Friend WithEvents lblDai2TekiyoKeizokuKyuyoZokaRateOver2No As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine68 As Framework.UI.JalnorexLine
    Friend WithEvents lblDai3KuruminEruboshiRateNo As Framework.UI.JalnorexLabel
    Friend WithEvents lblDai3TekiyoZeigakuKojoGendoGaku2No As Framework.UI.JalnorexLabel
    Friend WithEvents lblDai3TekiyoKyoikuKunrenhiZokaRateOver2No As Framework.UI.JalnorexLabel
    Friend WithEvents lblDai3TekiyoKeizokuKyuyoZokaRateOver2No As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine78 As Framework.UI.JalnorexLine
    Friend WithEvents lblTekiyoKbn22 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The txtDai editors repeat one set of suffixes under the Dai1, Dai2 and Dai3 prefixes, for
    ''' example KuruminEruboshiRate and TekiyoZeigakuKojoGendoGaku2. Any change to one suffix has to
    ''' be repeated under every prefix to keep the groups parallel.
    ''' </summary>
    Friend WithEvents txtDai1KuruminEruboshiRate As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDai1TekiyoKyoikuKunrenhiZokaRateOver2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDai1TekiyoZeigakuKojoGendoGaku2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDai2TekiyoZeigakuKojoGendoGaku2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDai2KuruminEruboshiRate As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDai2TekiyoKyoikuKunrenhiZokaRateOver2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDai2TekiyoKeizokuKyuyoZokaRateOver2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDai3TekiyoZeigakuKojoGendoGaku2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDai3KuruminEruboshiRate As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDai3TekiyoKeizokuKyuyoZokaRateOver2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDai3TekiyoKyoikuKunrenhiZokaRateOver2 As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' The txtZenki editors carry no Dai prefix, so they sit outside the three groups that the Dai
    ''' constants select between.
    ''' </summary>
    Friend WithEvents txtZenkiChoseimaeHojinZeigakuChokaKoseiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZenkiKurikoshiZeigakukojoKanoGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZenkiKurikoshiZeigakuKojoGendoChokaGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZenkiSashihikiTokiZeigakuKijyunZangaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZenkiTokiKurikoshiZeigakuKojoGaku As Framework.UI.JalnorexNumericEditor

#Region "定数"

    ''' <summary>
    ''' The keys are strings, not integers, and each is one less than the group number in its name.
    ''' For example, a text value of "1" matches Dai2ko, not Dai1ko, and a value such as "3" or an
    ''' empty string matches none of the three.
    ''' </summary>
    Private Const Dai1ko As String = "0"
    Private Const Dai2ko As String = "1"
    Private Const Dai3ko As String = "2"

#End Region

#Region "フィールド"

#End Region

#Region "一括処理"

#Region "一括変換コントロールリスト取得"

#Region "参照設定へパラメータを返却コントロールリスト"

    ''' <summary>
    ''' The element type here is JalnorexNumericEditor, so only fields declared with that type can
    ''' be stored. Both arrays are Nothing until assigned, and a For Each over a Nothing array
    ''' throws NullReferenceException. Guard or assign them before any loop runs.
    ''' </summary>
    Private m_NumericEditorsReadOnly() As JalnorexNumericEditor
    ''' <summary>
    ''' A VB array keeps the length it was created with. Adding another editor later means building
    ''' a new array or using ReDim Preserve, otherwise a loop over the array skips the new editor.
    ''' </summary>
    Private m_NumericEditors() As JalnorexNumericEditor
    ''' <summary>
    ''' The fields declared as JalnorexResultNumericEditor are txtKoyoshaKyuyoShikyuZokaRate,
    ''' txtKeizokuKoyoshaKyuyoShikyuZokaRate, txtKyoikuKunrenhiZokaRate,
    ''' txtHojinZeugakuChoseimaeHojinzeiGaku and txtKoyoshaKyuyoHiKyoikuKunrenhiRate. This array's
    ''' element type is the one they are declared as. Changing one of those declarations to
    ''' JalnorexNumericEditor, or the reverse, changes which array it can be stored in.
    ''' </summary>
    Private m_ResultNumericEditors() As JalnorexResultNumericEditor

#End Region

#End Region

#End Region

End Class
