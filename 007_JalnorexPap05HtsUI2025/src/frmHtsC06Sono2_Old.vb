' Declares the fields of a form class built on frmHtsTreePageBase: numeric, result-numeric, text
' and combo editors, a group box, a panel, line controls and many labels, all held as Friend
' WithEvents fields, followed by private selection state and fixed code constants. Nothing
' declared here runs logic on its own. The control fields give other code named handles whose
' events can be bound through Handles clauses, and the constants give fixed values to compare
' against. Each classification constant is a String rather than a number, so it matches only text
' of exactly the same form.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmHtsC06Sono2_Old
    Inherits frmHtsTreePageBase

    'コンポーネント デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend opens this field to any code in the same assembly, and WithEvents lets a method bind
    ''' to its events through a Handles clause; assigning another instance to a WithEvents field
    ''' detaches those bound methods from the old object and attaches them to the new one.
    ''' </summary>
    Friend WithEvents grpKoteiGuide As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblFormTitle As Framework.UI.JalnorexLabel
    Friend WithEvents lblKingaku42 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKingaku41 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKingaku02 As Framework.UI.JalnorexLabel
    Friend WithEvents lblToDoFuKenSerect As Framework.UI.JalnorexLabel
    Friend WithEvents lblPlate3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblYokuChukanShinkoku As Framework.UI.JalnorexLabel
    Friend WithEvents lblKokugaiKanrensha As Framework.UI.JalnorexLabel
    Friend WithEvents lbKaisaniDate As Framework.UI.JalnorexLabel
    Friend WithEvents lblKessanKakuteiDate As Framework.UI.JalnorexLabel
    Friend WithEvents lblHeadKimatsuKobetsuShihonKingaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKozaBango As Framework.UI.JalnorexLabel
    Friend WithEvents lblKanpuShiharai As Framework.UI.JalnorexLabel
    Friend WithEvents lblKanpuchukanNofuGaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblChoshuYuyoZeiGaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblShotokuGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblMikomiNofuGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNofusubekiTokubetsuzeigaku2 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Calc3, Calc5 and Calc7 are JalnorexTransparentLabel, while Calc4 and Calc6 are
    ''' JalnorexLabel. Code that picks labels by type treats these neighbours differently.
    ''' </summary>
    Friend WithEvents lblNofusubekiTokubetsuzeigakuCalc3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNofusubekiTokubetsuzeigaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblNofusubekiTokubetsuzeigakuCalc4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNofusubekiTokubetsuzeigakuCalc5 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNofusubekiTokubetsuzeigakuCalc6 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNofusubekiTokubetsuzeigakuCalc7 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblSozeiJoyakuKoujogaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSozeiJoyakuKoujogaku As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Spelled Chihohoujin, as are lblToukiChihohoujin2 and lblToukiChihohoujin0 and the editor
    ''' txtTotalChihohoujin, while the lblTotalChihohojin labels drop the u, so a name search for
    ''' one spelling misses the other.
    ''' </summary>
    Friend WithEvents lblToukiChihohoujin As Framework.UI.JalnorexLabel
    Friend WithEvents lblToukiChihohoujin2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiTokubetsuZeiGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKasoukeiriKojogaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKasoukeiriKojogaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblShunyuwariKazei2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShunyuwariKazei1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKingaku65b As Framework.UI.JalnorexLabel
    Friend WithEvents lblKingaku65a As Framework.UI.JalnorexLabel
    Friend WithEvents lblShotokuwariKazei1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblZeigaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsu2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNofuJigyoZeiMikomiGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNofuJigyoZeiGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiJigyoZeiGaku3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoZeiTotal1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoZeiTotal2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblPct40 As Framework.UI.JalnorexLabel
    Friend WithEvents lblPct46 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine149 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine20 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine137 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine138 As Framework.UI.JalnorexLine
    Friend WithEvents lblKojoChokaKasanGakuNo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents txtForeignShotokuKojoGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblForeignShotokuKojoGaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblEltaxTeishutsusaki1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblEltaxTeishutsusaki2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHeadTel As Framework.UI.JalnorexLabel
    Friend WithEvents lblKintowariKakuteiKintowari As Framework.UI.JalnorexLabel
    Friend WithEvents lblKakuteiToukiHojinZeiwari As Framework.UI.JalnorexLabel
    Friend WithEvents pnlHeadNew As Framework.UI.JalnorexPanel

    Friend WithEvents JalnorexLine130 As Framework.UI.JalnorexLine
    Friend WithEvents txtKimatsuShihonGassan As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKimatsuShihonGassan1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKimatsuShihonGassan2 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine28 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine26 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' Declared as a text editor, not a numeric one, so its content lines up with the String
    ''' constants HiChushoHojin and HiChushoHojinString; comparing them is a text comparison, not a
    ''' numeric one.
    ''' </summary>
    Friend WithEvents txtHiChushoHojinKbn As Framework.UI.JalnorexTextEditor
    Friend WithEvents JalnorexLine25 As Framework.UI.JalnorexLine
    Friend WithEvents txtHeadKaisanShihonKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblHeadKaisanShihonKingaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHeadKaisanShihonKingaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHeadKimatsuShihonKingaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHeadKimatsuShihonKingaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine34 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine36 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine37 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine48 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine62 As Framework.UI.JalnorexLine
    Friend WithEvents txtHeadKimatsuShihonKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblHeadKaisanShihonKingaku3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHiChushoHojinKbn1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHiChushoHojinKbn2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblPlate1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine66 As Framework.UI.JalnorexLine

    ''' <summary>
    ''' The NofuJigyoZei amount fields and the two D3 rate fields are JalnorexResultNumericEditor,
    ''' while the Chukan amount fields and the D3 ZeiGaku fields are JalnorexNumericEditor, so code
    ''' that picks editors by exact type sees these as two different groups.
    ''' </summary>
    Friend WithEvents txtD1NofuJigyoZeiShotokuwariGaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblD1NofuJigyoZeiShihonGaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblD1NofuJigyoZeiShunyuGaku As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Every lblNo field, from lblNo55 through lblNo68, is declared as JalnorexTransparentLabel.
    ''' </summary>
    Friend WithEvents lblNo56 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo55 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine166 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine169 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine170 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine142 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine171 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine184 As Framework.UI.JalnorexLine
    Friend WithEvents lblKingaku53Chukan1 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKingaku53Chukan2 As Framework.UI.JalnorexLabel
    Friend WithEvents txtD3NofuJigyoZeiShotokuwariGaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblD3NofuJigyoZeiShotokuwariGaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblD3NofuJigyoZeiShihonGaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblD3NofuJigyoZeiShunyuGaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblD3NofuJigyoZeiFukakachiGaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo57 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo58 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo59 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo60 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents txtD3NofuJigyoZeiShunyuGaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents JalnorexLine185 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine186 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' Declared as JalnorexTransparentLabel, while lblNofuJigyoZeiMikomiGaku2 is a JalnorexLabel,
    ''' so the pair answers differently to a type check even though the names differ only in the
    ''' last digit.
    ''' </summary>
    Friend WithEvents lblNofuJigyoZeiMikomiGaku1 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblTekiyo2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo61 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents txtNofuJigyoZeiMikomiGaku As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Numbers 1 and 3 of this group are JalnorexLabel and numbers 2 and 4 are
    ''' JalnorexTransparentLabel, so the group splits in two under any type-based search.
    ''' </summary>
    Friend WithEvents lblSashihikiJigyoZei1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiJigyoZei2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblSashihikiJigyoZei3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiJigyoZei4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents txtSashihikiJigyoZei As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblNo62 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKazeiHyojun2 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine216 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine187 As Framework.UI.JalnorexLine
    Friend WithEvents lblShotokuwariKazei2 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine189 As Framework.UI.JalnorexLine
    Friend WithEvents lblNo63 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine190 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine191 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine193 As Framework.UI.JalnorexLine
    Friend WithEvents lblPct64 As Framework.UI.JalnorexLabel
    Friend WithEvents txtShotokuwariKazei As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShotokuwariZeigaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblNo64 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo65 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblPct66 As Framework.UI.JalnorexLabel
    Friend WithEvents txtShunyuwariKazei As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShunyuwariZeigaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine195 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' Numbers 1, 3 and 5 of this group are JalnorexLabel and 2, 4 and 6 are
    ''' JalnorexTransparentLabel; they are declared in the order 1, 2, 4, 6, 5, 3, so declaration
    ''' order does not follow the numeric suffix.
    ''' </summary>
    Friend WithEvents lblTotalChihohojin1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTotalChihohojin2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblTotalChihohojin4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblTotalChihohojin6 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblTotalChihohojin5 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTotalChihohojin3 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine196 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine197 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine198 As Framework.UI.JalnorexLine
    Friend WithEvents lblNo66 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents txtTotalChihohoujin As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine229 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine199 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine200 As Framework.UI.JalnorexLine
    Friend WithEvents lblNo67 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents txtKasoukeiriKojogaku As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Numbers 2 and 4 of this group are JalnorexTransparentLabel, while 1 and 3 are JalnorexLabel,
    ''' the same alternation as the SashihikiJigyoZei labels.
    ''' </summary>
    Friend WithEvents lblSashihikiTokubetsuZeiGaku2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblSashihikiTokubetsuZeiGaku3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiTokubetsuZeiGaku4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo68 As Framework.UI.JalnorexTransparentLabel

    Friend WithEvents txtD3ShihonZeiRitsu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD3FukakachiZeiRitsu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblPct35 As Framework.UI.JalnorexLabel
    Friend WithEvents lblPct37 As Framework.UI.JalnorexLabel
    Friend WithEvents lblPct43 As Framework.UI.JalnorexLabel
    Friend WithEvents lblPct45 As Framework.UI.JalnorexLabel
    Friend WithEvents txtD3NofuJigyoZeiFukakachiGaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD3NofuJigyoZeiShihonGaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD1NofuJigyoZeiShihonGaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD1NofuJigyoZeiFukakachiGaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD3ChukanFukakachiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3ChukanShihonGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD1ChukanFukakachiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3ShihonZeiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3FukakachiZeiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtChohyoSakuseiKbn As Framework.UI.JalnorexTextEditor
    Friend WithEvents cboChohyoSakuseiAutoHandanKbn As Framework.UI.JalnorexComboEditor
    Friend WithEvents lblChohyoSakuseiAutoHandanKbn As Framework.UI.JalnorexLabel
    Friend WithEvents txtD1ChukanShihonGaku As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Both Sogaku label pairs split the same way: suffix 1 is a JalnorexLabel and suffix 2 is a
    ''' JalnorexTransparentLabel.
    ''' </summary>
    Friend WithEvents lblD3ShotokuwariSogaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblD3ShotokuwariSogaku2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblD1ShotokuwariSogakuKazeiGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblD1ShotokuwariSogakuKazeiGaku2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblToukiChihohoujin0 As Framework.UI.JalnorexLabel

    Private nowToDoFuKen As toDoFuKenType
    Private nowjigyosyo As jigyosyoType
    ''' <summary>
    ''' A String field starts as Nothing until assigned, so calling an instance member such as
    ''' Length on it before the first assignment throws NullReferenceException.
    ''' </summary>
    Private tmpFurigana As String
    ''' <summary>
    ''' Declared without WithEvents, so no Handles clause can attach to this observer's events; any
    ''' subscription to them has to go through AddHandler.
    ''' </summary>
    Private guiTeishutsusakiObserver As HtsGuideObserver

    Private selectedTeishutsusaki As teishutsusakiType

    ''' <summary>
    ''' A Private Const is substituted into each use at compile time, so changing the literal here
    ''' changes every comparison in the class that uses the name.
    ''' </summary>
    Private Const Syuto As String = "東京都"
    Private Const KomosakiBankGuideTitle As String = "提出先"
    ''' <summary>
    ''' Typed Char through the c suffix, so it fits Char parameters such as String.Split or
    ''' String.IndexOf without conversion, and joining it to text with &amp; still yields a String.
    ''' </summary>
    Private Const Haifun As Char = "-"c

    ''' <summary>
    ''' Held as text, so only the exact characters match: "00" or " 0" does not equal
    ''' ShinkokuKbnKakutei, and an Integer code would have to be converted before it could be
    ''' compared.
    ''' </summary>
    Private Const ShinkokuKbnKakutei As String = "0"
    Private Const ShinkokuKbnShusei As String = "1"
    Private Const ShinkokuKbnChukan As String = "2"

    ''' <summary>
    ''' The five codes run "0" through "4" with no gaps, so a Select Case over these five constants
    ''' covers every value they define, and any other text falls through to Case Else.
    ''' </summary>
    Private Const HojinKbnHutsu As String = "0"
    Private Const HojinKbnKoeki As String = "1"
    Private Const HojinKbnKyodou As String = "2"
    Private Const HojinKbnTokubetsu As String = "3"
    Private Const HojinKbnIryo As String = "4"

    ''' <summary>
    ''' "0" also appears as ShinkokuKbnKakutei and HojinKbnHutsu, so the text "0" alone does not
    ''' tell which classification it belongs to; each check has to use the constant from the group
    ''' that matches the field being tested.
    ''' </summary>
    Private Const SeisanKbnNashi As String = "0"
    Private Const SeisanKbnKaisan As String = "1"
    Private Const SeisanKbnSeisan As String = "2"

    ''' <summary>
    ''' Stored as the String "102", so "0102" will not match it, even though both convert to the
    ''' same number.
    ''' </summary>
    Private Const ZeimokuKbn As String = "102"

    ''' <summary>
    ''' Shares the value "1" with ShinkokuKbnShusei, HojinKbnKoeki and SeisanKbnKaisan, so only the
    ''' field it is compared with decides which meaning applies.
    ''' </summary>
    Private Const HiChushoHojin As String = "1"
    Private Const HiChushoHojinString As String = "非中小法人等"

End Class
