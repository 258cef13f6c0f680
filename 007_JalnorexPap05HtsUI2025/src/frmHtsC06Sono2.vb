Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports GrapeCity.Win
Imports GrapeCity.Win.Input
Imports System.Windows.Forms
Imports Common2.Data
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmHtsC06Sono2
    Inherits frmHtsTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The Windows Forms designer maintains these fields. Any Handles clause on them depends on
    ''' WithEvents, which VB implements as a property: assigning a new control detaches handlers
    ''' from the old instance and attaches them to the new one, and assigning Nothing detaches them.
    ''' Friend makes each field reachable from anywhere in the assembly, so renaming or removing one
    ''' can break references outside this form.
    ''' </summary>
    Friend WithEvents lblHeadKiso As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHeadShinkokuYMD As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' JalnorexLine4 is declared with the short Framework.UI.JalnorexLine spelling, while
    ''' JalnorexLine15 and the next few lines spell out Jalnorex.Pap05.Framework.UI.JalnorexLine.
    ''' Both spellings recur through the whole list, and labels mix the same two forms. A text
    ''' search for only one spelling will not find every control of a given type.
    ''' </summary>
    Friend WithEvents JalnorexLine4 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine15 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine22 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine23 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblShinkokuKisoDateYear As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine21 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblHeadHojinZei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine27 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine31 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' txtHeadHojinFuri, txtHeadDaiFuri and txtHeadDaiName are JalnorexResultTextEditor, and so is
    ''' txtHeadHojin further down. txtHeadHojinNumber is a plain JalnorexTextEditor. The header text
    ''' fields are therefore split across two editor types, and code that walks them by type reaches
    ''' only one part.
    ''' </summary>
    Friend WithEvents txtHeadHojinFuri As Framework.UI.JalnorexResultTextEditor
    Friend WithEvents lblHeadHonjiName As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHeadHojinFuri As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHeadDaiFuri As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtHeadDaiFuri As Framework.UI.JalnorexResultTextEditor
    Friend WithEvents lblHeadDaiName As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtHeadDaiName As Framework.UI.JalnorexResultTextEditor
    ''' <summary>
    ''' txtJigyoNendoFr and txtJigyoNendoTo form a Fr/To pair of plain JalnorexDateTimeEditor.
    ''' txtCalcKikanFr and txtCalcKikanTo are the same kind of pair with the same type. Changing the
    ''' type of one end of a pair leaves the two ends of the range on different editors.
    ''' </summary>
    Friend WithEvents txtJigyoNendoFr As Framework.UI.JalnorexDateTimeEditor
    Friend WithEvents txtJigyoNendoTo As Framework.UI.JalnorexDateTimeEditor
    Friend WithEvents lblShinkoku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' txtShinkoku is a JalnorexTextEditor, so its value is text. If it is checked against the
    ''' string code constants in the constants region, the comparison stays text against text.
    ''' Converting an empty entry with CInt would throw InvalidCastException instead.
    ''' </summary>
    Friend WithEvents txtShinkoku As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblJigyoZei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoNendo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblConj2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblConj1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTo As Framework.UI.JalnorexLabel
    Friend WithEvents lblFrom As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' These two open the D1 amount fields. Across the D1 and D3 groups, every field named
    ''' KazeiGaku, ZeiGaku or Sogaku is a plain JalnorexNumericEditor. The rate shown beside each
    ''' one is held in a separate JalnorexResultNumericEditor.
    ''' </summary>
    Friend WithEvents txtD1Shotokuwari400UnderKazeiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD1Shotokuwari400UnderZeiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTekiyo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiHyojun As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeigaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblPct28 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiStandard As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine41 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine43 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine44 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine45 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine46 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' The labels for this editor, lblD1ShotokuwariSogakuKazeiGaku and its 1 and 2 variants, are
    ''' declared hundreds of lines further down. Controls that share one row on the form are spread
    ''' across this list, so locate them by name, not by where they are declared.
    ''' </summary>
    Friend WithEvents txtD1ShotokuwariSogakuKazeiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine47 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine49 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' txtKazeiStandardShitohitokuZeigaku and txtKazeiStandardZeigaku belong to the KazeiStandard
    ''' set, along with txtKazeiStandardSpecialKojoGaku and txtKazeiStandardKampuKojoGaku. All four
    ''' are plain JalnorexNumericEditor, so one typed loop reaches all of them.
    ''' </summary>
    Friend WithEvents txtKazeiStandardShitohitokuZeigaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKazeiStandardZeigaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine51 As Framework.UI.JalnorexLine
    Friend WithEvents lblKingaku37 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKingaku38 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine59 As Framework.UI.JalnorexLine
    Friend WithEvents lblD2Shunyuwari As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo36 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo37 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblPct29 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblPct30 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblPct32 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiStandardKampuKojoGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKingaku04 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiHojinZei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblBunkatsuKazeiGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHojinZeiwari As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblForeignHojinKojoGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKasoKeiriHojinZeiwariKojoGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiHojinZeiwariGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHojinZeiwariCalc As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' txtHojinZeiwariRitsu is the first of the rate fields. Every field in this list whose name
    ''' ends in Ritsu or Zeiritsu is a JalnorexResultNumericEditor, while the amount fields next to
    ''' them are JalnorexNumericEditor. A loop over either type therefore reaches the rates or the
    ''' amounts, never both.
    ''' </summary>
    Friend WithEvents txtHojinZeiwariRitsu As Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' Row-number labels follow several naming patterns: lblNo01 to lblNo25 (with lblNo9 unpadded),
    ''' lblNo36, lblNo37 and lblNo74, NumberLabel26 to NumberLabel35, RowNumber38Label to
    ''' RowNumber52Label, and ItemNumberLabel53 onward. Each one is a JalnorexTransparentLabel. Code
    ''' that finds them by name prefix must cover every pattern and the unpadded lblNo9.
    ''' </summary>
    Friend WithEvents lblNo02 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo03 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo04 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo05 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo06 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo07 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo08 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo9 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo10 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo11 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo12 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine73 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine75 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine85 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine88 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine87 As Framework.UI.JalnorexLine
    Friend WithEvents lblSozeiHojinZeiwariKojoGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNofuHojinZeiwariGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo13 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo14 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo15 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo16 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKintoWari As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine104 As Framework.UI.JalnorexLine
    Friend WithEvents lblKintowariJimushoTsuki As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine105 As Framework.UI.JalnorexLine
    Friend WithEvents lblKintowariNenKintowariGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' In the Kintowari group, txtKintowariNenGaku and txtKintowariNenKintowariGaku are
    ''' JalnorexResultNumericEditor. txtKintowariJimushoTsuki, txtKintowariNofuKintowariGaku and the
    ''' two txtKintowariKakutei fields are plain JalnorexNumericEditor, so the group is not one
    ''' type.
    ''' </summary>
    Friend WithEvents txtKintowariNenGaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents JalnorexLine106 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine107 As Framework.UI.JalnorexLine
    Friend WithEvents lblKintowariNofuKintowariGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo17 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo18 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo19 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo20 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine109 As Framework.UI.JalnorexLine
    Friend WithEvents lblTsuki As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine110 As Framework.UI.JalnorexLine
    Friend WithEvents txtKintowariJimushoTsuki As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblNofuDofukenminZei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblMikomiNofuZei2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo21 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblMikomiNofuZei1 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblSashihikiDofukenminZei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' lblKingaku22Calc20 and lblKingaku22Calc21 are transparent labels, while lblKingaku23CalcSig
    ''' between them is a JalnorexLabel. The numbers in these names do not follow declaration order.
    ''' </summary>
    Friend WithEvents lblKingaku22Calc20 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKingaku23CalcSig As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKingaku22Calc21 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine113 As Framework.UI.JalnorexLine
    Friend WithEvents lblNo22 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo23 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine115 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine118 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine120 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine121 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine122 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine123 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine124 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine150 As Framework.UI.JalnorexLine
    Friend WithEvents lblCaseTokyo1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokyoSpecialKazeiGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine151 As Framework.UI.JalnorexLine
    Friend WithEvents lblTokyoSpecialKazeiZei1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine152 As Framework.UI.JalnorexLine
    Friend WithEvents lblTokyoshichosonKazeiGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine153 As Framework.UI.JalnorexLine
    Friend WithEvents lblTokyoSpecialKazeiZei3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' txtTokyoSpecialKazeiRitsu and txtTokyoshichosonlKazeiRitsu follow the rate pattern. Note the
    ''' extra l in the Tokyoshichosonl prefix. lblTokyoshichosonl1 to lblTokyoshichosonl3 share it,
    ''' but lblTokyoshichosonKazeiGaku does not, so any lookup by name must use each spelling
    ''' exactly as declared.
    ''' </summary>
    Friend WithEvents txtTokyoSpecialKazeiRitsu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblTokyoSpecialKazeiZei2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblTokyoshichosonl1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokyoshichosonl3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtTokyoshichosonlKazeiRitsu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblTokyoshichosonl2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo24 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo25 As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' Each D1 rate tier (400Under, 800Under, 800Over and Keigen) keeps its KazeiGaku and ZeiGaku
    ''' in separate plain numeric editors. The tier's ZeiRitsu editor is declared much further down.
    ''' The KazeiTotal and ZeiTotal fields carry the totals and have no rate field of their own in
    ''' this list.
    ''' </summary>
    Friend WithEvents txtD1Shotokuwari800UnderKazeiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD1Shotokuwari800OverKazeiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD1ShotokuwariKazeiTotalGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD1ShotokuwariKeigenKazeiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD1Shotokuwari800UnderZeiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD1Shotokuwari800OverZeiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD1ShotokuwariKeigenZeiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKazeiStandardSpecialKojoGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKazeiStandardKampuKojoGaku As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' txtKazeiHojinZei, txtBunkatsuKazeiGaku, txtHojinZeiwariGaku and txtSashihikiHojinZeiwariGaku
    ''' are plain numeric editors. In the same Zeiwari area, the rate txtHojinZeiwariRitsu and the
    ''' deduction txtForeignHojinKojoGaku are Result editors.
    ''' </summary>
    Friend WithEvents txtKazeiHojinZei As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtBunkatsuKazeiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHojinZeiwariGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSashihikiHojinZeiwariGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKintowariNofuKintowariGaku As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' txtSashihikiDofukenminZei and txtMikomiNofuZei are plain numeric editors, but
    ''' txtNofuDofukenminZei further down is a JalnorexResultNumericEditor. The amounts in this
    ''' block therefore span two editor types.
    ''' </summary>
    Friend WithEvents txtSashihikiDofukenminZei As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtMikomiNofuZei As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKintowariNenKintowariGaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblNo01 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine173 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Framework.UI.JalnorexLine 'ライン
    Friend WithEvents lblHeadHojinNumber As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' txtHeadHojinNumber is a JalnorexTextEditor, not a numeric editor, so its content is handled
    ''' as a string. It sits between label lblHeadHojinNumber and line JalnorexLine24 in declaration
    ''' order only.
    ''' </summary>
    Friend WithEvents txtHeadHojinNumber As Framework.UI.JalnorexTextEditor
    Friend WithEvents JalnorexLine24 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' pnlKoban2New and MainPanel are the two JalnorexPanel fields in this list. Their names follow
    ''' different conventions, so neither can be found from the other's naming pattern.
    ''' </summary>
    Friend WithEvents pnlKoban2New As Framework.UI.JalnorexPanel
    Friend WithEvents lblKazeiStandardSpecialKojoGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine146 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine83 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine91 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine93 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine94 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine101 As Framework.UI.JalnorexLine
    Friend WithEvents lblCaseTokyo4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblCaseTokyo2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblCaseTokyo3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblCaseTokyo6 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblCaseTokyo5 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' txtNofuDofukenminZei is a JalnorexResultNumericEditor, unlike the neighbouring DofukenminZei
    ''' amount txtSashihikiDofukenminZei declared above. Type-based handling of these two amounts
    ''' differs.
    ''' </summary>
    Friend WithEvents txtNofuDofukenminZei As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents JalnorexLine13 As Framework.UI.JalnorexLine
    Friend WithEvents lblKazeiHojinZeiCalc2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShinkokuKisoDateMonth As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShinkokuKisoDateDay As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Year and month are two separate numeric editors rather than one date editor, so building a
    ''' date needs both values. In VB, DateSerial rolls a month of 13 over into the next year, while
    ''' New Date throws for a month outside 1 to 12.
    ''' </summary>
    Friend WithEvents txtShinkokuKisoDateYear As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShinkokuKisoDateMonth As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine50 As Framework.UI.JalnorexLine
    Friend WithEvents lblD3ShotokuwariSogaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblD3Fukakachiwari As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine69 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine79 As Framework.UI.JalnorexLine
    Friend WithEvents lblD3Shotokuwari1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblD3FukakachiSogaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine99 As Framework.UI.JalnorexLine
    Friend WithEvents lblD3Fukakachi As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblD3Shihonwari As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblD3Shunyuwari As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents RowNumber38Label As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblD3ShihonSogaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblD3Shihon As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblD3ShunyuSogaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblD3Shunyu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents RowNumber39Label As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents RowNumber40Label As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents RowNumber41Label As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents RowNumber42Label As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents RowNumber43Label As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents RowNumber44Label As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents RowNumber45Label As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine103 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine70 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' The D3 Shotokuwari and Shunyu rows each keep Sogaku, KazeiGaku and ZeiGaku in plain numeric
    ''' editors. Their rates, txtD3ShotokuwariZeiRitsu and txtD3ShunyuZeiRitsu, are Result editors
    ''' declared later, and the D3 Fukakachi and Shihon amounts are declared later still.
    ''' </summary>
    Friend WithEvents txtD3ShotokuwariSogaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3ShotokuwariKazeiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3ShunyuSogaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3ShunyuKazeiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3ShotokuwariZeiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3ShunyuZeiGaku As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' lblJigyoZeiTotal3 to lblJigyoZeiTotal11 are declared out of order, and lblJigyoZeiTotal7
    ''' sits far below near txtD1ShotokuwariZeiTotal. Locate any one of them by name.
    ''' </summary>
    Friend WithEvents lblJigyoZeiTotal3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblJigyoZeiTotal4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblJigyoZeiTotal6 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblJigyoZeiTotal5 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblJigyoZeiTotal8 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblJigyoZeiTotal9 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblJigyoZeiTotal10 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblJigyoZeiTotal11 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents RowNumber46Label As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents RowNumber48Label As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents RowNumber50Label As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKasokeiriKojogaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine155 As Framework.UI.JalnorexLine
    Friend WithEvents lblJigyoTokuteiKifuKojoGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents RowNumber47Label As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents txtJigyoTokuteiKifuKojoGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoZeiTotal As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' In this set the label type alternates. DeductibleBusinessTaxAmountLabel1 and 5 are
    ''' JalnorexLabel, while 2, 4 and 6 are JalnorexTransparentLabel. The lblNofuJigyoZeiGaku,
    ''' lblSashihikiJigyoZei, lblSashihikiTokubetsuZeiGaku and lblSashihiki sets follow the same
    ''' odd/even split. The lblKingaku51Chukan, lblKingaku53Chukan and lblMikomiNofuZei pairs
    ''' reverse it: 1 is transparent and 2 is plain. A DirectCast of every member of a set to one
    ''' type throws on the others.
    ''' </summary>
    Friend WithEvents DeductibleBusinessTaxAmountLabel1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents DeductibleBusinessTaxAmountLabel2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents DeductibleBusinessTaxAmountLabel4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents DeductibleBusinessTaxAmountLabel6 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents DeductibleBusinessTaxAmountLabel5 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents RowNumber49Label As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKakuteiToukiJigyo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' DeductibleBusinessTaxAmountInput, TaxBusinessTaxDeductionInput and
    ''' ProvisionalBusinessTaxDeductionAmountText are numeric editors with Input or Text suffixes,
    ''' not the txt prefix used elsewhere. Code that gathers editors by the txt prefix skips these
    ''' three.
    ''' </summary>
    Friend WithEvents DeductibleBusinessTaxAmountInput As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine86 As Framework.UI.JalnorexLine
    Friend WithEvents lblKingaku51Chukan1 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKingaku51Chukan2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblUchiwake51no1or2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine119 As Framework.UI.JalnorexLine
    Friend WithEvents lblD1ChukanShotokuwariGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The Chukan amount editors for D1 and D3 (Shotokuwari, Fukakachi, Shihon and, for D3, Shunyu)
    ''' are all plain JalnorexNumericEditor. They are declared in several separate places in this
    ''' list.
    ''' </summary>
    Friend WithEvents txtD1ChukanShotokuwariGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine131 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine132 As Framework.UI.JalnorexLine
    Friend WithEvents lblD1ChukanFukakachiGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblD1ChukanShihonGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblD1ChukanShunyuGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblUchiwake51no3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine156 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine188 As Framework.UI.JalnorexLine
    Friend WithEvents lblD3ChukanShotokuwariGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtD3ChukanShotokuwariGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblD3ChukanFukakachiGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine157 As Framework.UI.JalnorexLine
    Friend WithEvents lblD3ChukanShunyuGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblD3ChukanShihonGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents TaxBusinessTaxDeductionLabel As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine158 As Framework.UI.JalnorexLine
    Friend WithEvents RowNumber51Label As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents TaxBusinessTaxDeductionInput As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine159 As Framework.UI.JalnorexLine
    Friend WithEvents RowNumber52Label As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' txtNofuJigyoZeiGaku is a plain numeric editor. The D1 and D3 NofuJigyoZei breakdown editors
    ''' (Shotokuwari, Shihon, Fukakachi, and the D3 Shunyu one) are all JalnorexResultNumericEditor,
    ''' so the total and its parts differ in type.
    ''' </summary>
    Friend WithEvents txtNofuJigyoZeiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblNofuJigyoZeiGaku2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNofuJigyoZeiGaku4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNofuJigyoZeiGaku6 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNofuJigyoZeiGaku3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNofuJigyoZeiGaku5 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblUchiwake53no1or2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine136 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine129 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine160 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine161 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine163 As Framework.UI.JalnorexLine
    Friend WithEvents lblUchiwake53no3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine162 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine164 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine165 As Framework.UI.JalnorexLine
    Friend WithEvents lblD1NofuJigyoZeiShotokuwariGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblD1NofuJigyoZeiFukakachiGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents ItemNumberLabel53 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents ItemNumberLabel54 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents txtD1NofuJigyoZeiShotokuwariGaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblD1NofuJigyoZeiShihonGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblD1NofuJigyoZeiShunyuGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents ItemNumberLabel56 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents ItemNumberLabel55 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine166 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine169 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine170 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine142 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine171 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine184 As Framework.UI.JalnorexLine
    Friend WithEvents lblKingaku53Chukan1 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKingaku53Chukan2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtD3NofuJigyoZeiShotokuwariGaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblD3NofuJigyoZeiShotokuwariGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblD3NofuJigyoZeiShihonGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblD3NofuJigyoZeiShunyuGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblD3NofuJigyoZeiFukakachiGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents ItemNumberLabel57 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents ItemNumberLabel58 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents ItemNumberLabel59 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents ItemNumberLabel60 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents txtD3NofuJigyoZeiShunyuGaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents JalnorexLine185 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine186 As Framework.UI.JalnorexLine
    Friend WithEvents lblNofuJigyoZeiMikomiGaku1 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents ApplicableLabel2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents ItemNumberLabel61 As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' txtNofuJigyoZeiMikomiGaku and txtSashihikiJigyoZei below are plain numeric editors. Each is
    ''' paired with transparent and plain labels that follow the odd/even type split.
    ''' </summary>
    Friend WithEvents txtNofuJigyoZeiMikomiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblSashihikiJigyoZei1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiJigyoZei2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblSashihikiJigyoZei3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiJigyoZei4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents txtSashihikiJigyoZei As Framework.UI.JalnorexNumericEditor
    Friend WithEvents ItemNumberLabel62 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKazeiHyojun2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine216 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine187 As Framework.UI.JalnorexLine
    Friend WithEvents lblShotokuwariKazei2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine189 As Framework.UI.JalnorexLine
    Friend WithEvents ItemNumberLabel63 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine190 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine191 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine193 As Framework.UI.JalnorexLine
    Friend WithEvents PercentLabel64 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' These fields use Kazei and Zeigaku where the D1 and D3 fields use KazeiGaku and ZeiGaku. VB
    ''' identifiers ignore case, but reflection lookups such as Type.GetField are case-sensitive
    ''' unless told otherwise, so a name built from the D1 pattern will not match.
    ''' </summary>
    Friend WithEvents txtShotokuwariKazei As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShotokuwariZeigaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents ItemNumberLabel64 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents ItemNumberLabel65 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents PercentLabel66 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtShunyuwariKazei As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShunyuwariZeigaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine195 As Framework.UI.JalnorexLine
    Friend WithEvents lblTotalChihohojin1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTotalChihohojin5 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTotalChihohojin3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine196 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine197 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine198 As Framework.UI.JalnorexLine
    Friend WithEvents ItemNumberLabel66 As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' txtTotalChihohoujin and txtToukiChihohoujin spell the stem with houjin, while
    ''' lblTotalChihohojin1 to 8 and txtTokiChihohojinUp use hojin. txtTokiChihohojinUp also uses
    ''' Toki, not Touki. Any string search for these controls must use each exact spelling.
    ''' </summary>
    Friend WithEvents txtTotalChihohoujin As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine229 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine199 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine200 As Framework.UI.JalnorexLine
    Friend WithEvents ItemNumberLabel67 As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' txtKasoukeiriKojogaku, lblKasokeiriKojogaku and txtKasoKeiriHojinZeiwariKojoGaku spell the
    ''' Kaso part differently, and they also differ in case. Treat them as unrelated names when
    ''' matching by text.
    ''' </summary>
    Friend WithEvents txtKasoukeiriKojogaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblSashihikiTokubetsuZeiGaku2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblSashihikiTokubetsuZeiGaku3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiTokubetsuZeiGaku4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents ItemNumberLabel68 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents ItemNumberLabel69 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents ItemNumberLabel70 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents ItemNumberLabel71 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents ItemNumberLabel72 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents ItemNumberLabel73 As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' txtTokiChihohojinUp through txtSashihikiTokubetsuZeiGaku are six plain numeric editors, so
    ''' they share one editor type. Their item-number labels, ItemNumberLabel68 to 73, are declared
    ''' just above.
    ''' </summary>
    Friend WithEvents txtTokiChihohojinUp As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSozeiJoyakuKoujogaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNofusubekiTokubetsuzeigaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtMikomiNofuGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSashihiki As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSashihikiTokubetsuZeiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblMikomiNofuGaku1 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents WithholdingLabel1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine82 As Framework.UI.JalnorexLine
    Friend WithEvents ItemNumberLabel77 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents txtShotokuGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine126 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine140 As Framework.UI.JalnorexLine
    Friend WithEvents txtChoshuYuyoZeiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents ItemNumberLabel75 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents ItemNumberLabel76 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKanpuSeikyu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine172 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' The four Kampu bank and account fields are JalnorexResultTextEditor, and
    ''' txtKanpuchukanNofuGaku is a Result numeric editor. The stem is spelled Kampu here and in
    ''' txtKazeiStandardKampuKojoGaku, but Kanpu in txtKanpuchukanNofuGaku and lblKanpuSeikyu.
    ''' </summary>
    Friend WithEvents txtKampuKinyuBankName As Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtKampuKinyuShitenName As Framework.UI.JalnorexResultTextEditor
    Friend WithEvents lblBank As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShiten As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtKampuKinyuYokinName As Framework.UI.JalnorexResultTextEditor
    ''' <summary>
    ''' txtKampuKinyuKozaNumber is a text editor, not a numeric one, so the account number is held
    ''' as a string of characters.
    ''' </summary>
    Friend WithEvents txtKampuKinyuKozaNumber As Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtKanpuchukanNofuGaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblHojinKingaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' txtHeadKimatsuKobetsuShihonKingaku is a plain numeric editor, unlike the header text fields
    ''' near it. This is also true of txtHojinZei below.
    ''' </summary>
    Friend WithEvents txtHeadKimatsuKobetsuShihonKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHojinZei As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblHojinZeiEncho As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoZeiEncho As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This date field uses JalnorexDateTimeEditor3, unlike txtKaisaniDate, which uses
    ''' JalnorexDateTimeEditor. Code that treats the date editors alike must allow for both types.
    ''' </summary>
    Friend WithEvents txtKakuteiDate As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtKaisaniDate As Framework.UI.JalnorexDateTimeEditor
    ''' <summary>
    ''' This field is also a JalnorexDateTimeEditor3, the same type as txtKakuteiDate, not the plain
    ''' JalnorexDateTimeEditor.
    ''' </summary>
    Friend WithEvents txtZanyoZaisamBumpaiDate As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents lblEnchoUmu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZanyoZaisamBumpaiDate1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' txtEnchoJigyoZei and txtEnchoHojinZei are plain JalnorexTextEditor. Any test of their
    ''' content compares strings, not numbers or booleans.
    ''' </summary>
    Friend WithEvents txtEnchoJigyoZei As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtEnchoHojinZei As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblHojinShinkokuShurui As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' txtHojinShinkokuShurui is a text editor, so any code it holds is a string. It should be
    ''' compared as text, in the same way as the string constants below.
    ''' </summary>
    Friend WithEvents txtHojinShinkokuShurui As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblChukanShinkokuKikan As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtCalcKikanFr As Framework.UI.JalnorexDateTimeEditor
    Friend WithEvents txtCalcKikanTo As Framework.UI.JalnorexDateTimeEditor
    Friend WithEvents JalnorexLine116 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine141 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' txtKokugaiKanren is a plain JalnorexTextEditor.
    ''' </summary>
    Friend WithEvents txtKokugaiKanren As Framework.UI.JalnorexTextEditor
    Friend WithEvents JalnorexLine167 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine168 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine194 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine203 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine204 As Framework.UI.JalnorexLine
    Friend WithEvents lblZeirishiName1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeirishiName2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' txtJimushoName and txtZeirishiName are JalnorexResultTextEditor. txtZeirishiTel below
    ''' belongs with them but has a different type.
    ''' </summary>
    Friend WithEvents txtJimushoName As Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtZeirishiName As Framework.UI.JalnorexResultTextEditor
    Friend WithEvents lblZeirishiTel As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' txtZeirishiTel is the single JalnorexTelEditor in this list, so no other field shares its
    ''' type.
    ''' </summary>
    Friend WithEvents txtZeirishiTel As Framework.UI.JalnorexTelEditor
    Friend WithEvents JalnorexLine240 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' txtKakuteiToukiJigyoZeiChukanGaku is a Result numeric editor. The similarly named
    ''' txtKakuteiToukiHojinZeiwariChukanGaku and txtKakuteiToukiHojinZeiwariGaku are plain numeric
    ''' editors.
    ''' </summary>
    Friend WithEvents txtKakuteiToukiJigyoZeiChukanGaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents ProvisionalBusinessTaxDeductionAmountText As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine39 As Framework.UI.JalnorexLine
    Friend WithEvents txtD3ChukanShunyuGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine125 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' The lbllaw72_2_1 labels have suffixes 1a, 1b, 2a, 2b, 2c, 3a and 3b, and they are declared
    ''' out of that order. Find each one by its full name.
    ''' </summary>
    Friend WithEvents lbllaw72_2_1_1a As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblD1Shotokuwari As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine81 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' MainPanel is the second JalnorexPanel field alongside pnlKoban2New.
    ''' </summary>
    Friend WithEvents MainPanel As Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine61 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine60 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine57 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine56 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine55 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine54 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine53 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine58 As Framework.UI.JalnorexLine
    Friend WithEvents lbllaw72_2_1_3a As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lbllaw72_2_1_2a As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' NumberLabel35 down to NumberLabel26 are declared in descending order. Code must not assume
    ''' ascending declaration order matches their numbers.
    ''' </summary>
    Friend WithEvents NumberLabel35 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents NumberLabel34 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents NumberLabel33 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents NumberLabel32 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents NumberLabel31 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents NumberLabel30 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents NumberLabel29 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents NumberLabel28 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents NumberLabel27 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents NumberLabel26 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lbllaw72_2_1_2c As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lbllaw72_2_1_2b As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine67 As Framework.UI.JalnorexLine
    Friend WithEvents lblD1ShihonWari As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblD1FukaKachiWari As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblD1FukakachiGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblD1ShotokuwariKeigen As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblD1Shotokuwari1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblD1Shotokuwari800Over1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblD1Shotokuwari800Under As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblD1Shotokuwari400UnderKazeiGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblD1ShotokuwariSogakuKazeiGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblD1ShihonSogaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblD1Shihon As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine74 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine52 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine68 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine72 As Framework.UI.JalnorexLine
    Friend WithEvents lblD1FukakachiSogaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine84 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine89 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine97 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine95 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine100 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine102 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine111 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine112 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine143 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine133 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine192 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine182 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine176 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine219 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine224 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine230 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine228 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine231 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine78 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine98 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine144 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine145 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine147 As Framework.UI.JalnorexLine
    Friend WithEvents lbllaw72_2_1_1b As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lbllaw72_2_1_3b As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblD1Shotokuwari400UnderKazeiGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblD1Shotokuwari800Over2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblD1Shotokuwari3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblD1Shotokuwari4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblD1Shotokuwari2 As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' txtNofuHojinZeiwariGaku and txtKasoKeiriHojinZeiwariKojoGaku are plain numeric editors. The
    ''' next deduction field, txtForeignHojinKojoGaku, is a Result editor.
    ''' </summary>
    Friend WithEvents txtNofuHojinZeiwariGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKasoKeiriHojinZeiwariKojoGaku As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' This is a Result editor, while the neighbouring deduction amounts are plain
    ''' JalnorexNumericEditor fields. Code that loops over the amount editors by type will treat it
    ''' differently.
    ''' </summary>
    Friend WithEvents txtForeignHojinKojoGaku As Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' txtSozeiHojinZeiwariKojoGaku spells KojoGaku, while txtSozeiJoyakuKoujogaku uses Koujogaku.
    ''' The two are not found by one common name fragment.
    ''' </summary>
    Friend WithEvents txtSozeiHojinZeiwariKojoGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblJigyoZeiTotal7 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents txtD1ShotokuwariZeiTotal As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTotalChihohojin8 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTotalChihohojin7 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihiki2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblSashihiki3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihiki4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents txtKakuteiToukiHojinZeiwariChukanGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKintowariKakuteiKintowariChukanGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKintowariKakuteiKintowariGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtToukiChihohoujin As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKakuteiToukiHojinZeiwariGaku As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' picEtaxMark is the single JalnorexPictureBox in this list.
    ''' </summary>
    Friend WithEvents picEtaxMark As Framework.UI.JalnorexPictureBox
    Friend WithEvents JalnorexLine80 As Framework.UI.JalnorexLine
    Friend WithEvents lblKojoChokaKasanGaku As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine214 As Framework.UI.JalnorexLine
    Friend WithEvents lblNo74 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine202 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine139 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblKoteiGuide As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' These ZeiRitsu fields hold the rates for the D1 tiers declared near the middle of the list.
    ''' Like every Ritsu field, each one is a JalnorexResultNumericEditor.
    ''' </summary>
    Friend WithEvents txtD1Shotokuwari400UnderZeiRitsu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD1Shotokuwari800OverZeiRitsu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD1Shotokuwari800UnderZeiRitsu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD1ShotokuwariKeigenZeiRitsu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD3ShotokuwariZeiRitsu As Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' The D1 and D3 Shihon and Fukakachi Sogaku, KazeiGaku and ZeiGaku editors from here down are
    ''' plain numeric editors. Their rates, listed just after, are Result editors.
    ''' </summary>
    Friend WithEvents txtD1ShihonZeiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD1FukakachiZeiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3FukakachiSogaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3FukakachiKazeiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3ShihonSogaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3ShihonKazeiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD1FukakachiSogaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD1FukakachiKazeiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD1ShihonSogaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD1ShihonKazeiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3ShunyuZeiRitsu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtShunyuwariZeiritsu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtShotokuwariZeiritsu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD1FukakachiZeiRitsu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD1ShihonZeiRitsu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD3ShihonZeiRitsu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD3FukakachiZeiRitsu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblPct35 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblPct37 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblPct43 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblPct45 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtD3NofuJigyoZeiFukakachiGaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD3NofuJigyoZeiShihonGaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD1NofuJigyoZeiShihonGaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD1NofuJigyoZeiFukakachiGaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD3ChukanFukakachiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3ChukanShihonGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD1ChukanFukakachiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3ShihonZeiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3FukakachiZeiGaku As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' txtChohyoSakuseiKbn is a text editor, while cboChohyoSakuseiAutoHandanKbn is a
    ''' JalnorexComboEditor. The two Kbn values come from controls of different types.
    ''' </summary>
    Friend WithEvents txtChohyoSakuseiKbn As Framework.UI.JalnorexTextEditor
    Friend WithEvents cboChohyoSakuseiAutoHandanKbn As Framework.UI.JalnorexComboEditor
    Friend WithEvents lblChohyoSakuseiAutoHandanKbn As Framework.UI.JalnorexLabel
    Friend WithEvents txtD1ChukanShihonGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblD3ShotokuwariSogaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblD3ShotokuwariSogaku2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblD1ShotokuwariSogakuKazeiGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblD1ShotokuwariSogakuKazeiGaku2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblToukiChihohoujin0 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This is a Result combo, unlike cboToDoFuKen and cboChohyoSakuseiAutoHandanKbn, which are
    ''' JalnorexComboEditor.
    ''' </summary>
    Friend WithEvents cboYokuChukan As Framework.UI.JalnorexResultComboEditor
    Friend WithEvents txtHojinNozeichiAddress1 As Framework.UI.JalnorexMultiLineTextBox
    ''' <summary>
    ''' btnShozichiTeisei is the single JalnorexButton field in this list.
    ''' </summary>
    Friend WithEvents btnShozichiTeisei As Framework.UI.JalnorexButton
    ''' <summary>
    ''' Both address fields are Result multi-line boxes. txtHojinNozeichiAddress1 is a plain
    ''' JalnorexMultiLineTextBox.
    ''' </summary>
    Friend WithEvents txtHeadAddress2 As Framework.UI.JalnorexResultMultiLineTextBox
    Friend WithEvents txtHeadAddress1 As Framework.UI.JalnorexResultMultiLineTextBox
    Friend WithEvents txtHeadHojin As Framework.UI.JalnorexResultTextEditor
    Friend WithEvents lblGaikeiKazeiKbn As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine37 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' txtGaikeiKazeiKbn is a text editor, so its Kbn value is a string like the other Kbn fields
    ''' held in text editors.
    ''' </summary>
    Friend WithEvents txtGaikeiKazeiKbn As Framework.UI.JalnorexTextEditor
    Friend WithEvents JalnorexLine34 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine28 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' txtKaisanShihonShihonJoyokinGassanGaku and txtShihonShihonJoyokinGassanGaku are plain
    ''' numeric editors whose names differ only by the Kaisan prefix. A suffix match on
    ''' ShihonShihonJoyokinGassanGaku finds both.
    ''' </summary>
    Friend WithEvents txtKaisanShihonShihonJoyokinGassanGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShihonShihonJoyokinGassanGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine32 As Framework.UI.JalnorexLine

#Region "定数"
    ''' <summary>
    ''' This is guide title text only. Keeping it in one constant means every place that shows it
    ''' uses the same wording.
    ''' </summary>
    Private Const KomosakiBankGuideTitle As String = "提出先"

    ''' <summary>
    ''' A Char literal ("-"c), not a String, so it can be passed directly where a single character
    ''' is expected, such as a Split separator.
    ''' </summary>
    Private Const Haifun As Char = "-"c

    ''' <summary>
    ''' Filing-type codes are kept as strings. Compare them as text: "0" and the number 0 are not
    ''' the same value, and the three codes must stay distinct.
    ''' </summary>
    Private Const ShinkokuKbnKakutei As String = "0"

    ''' <summary>
    ''' This amended-return code belongs to the same string code set as ShinkokuKbnKakutei and
    ''' ShinkokuKbnChukan.
    ''' </summary>
    Private Const ShinkokuKbnShusei As String = "1"

    ''' <summary>
    ''' This interim-return code belongs to the same string code set as the final and amended codes
    ''' above.
    ''' </summary>
    Private Const ShinkokuKbnChukan As String = "2"

    ''' <summary>
    ''' Corporation-type codes run "0" to "4" as text. Each value must stay unique, or two types
    ''' could no longer be told apart.
    ''' </summary>
    Private Const HojinKbnHutsu As String = "0"
    ''' <summary>
    ''' HojinKbnKoeki shares the text "1" with ShinkokuKbnShusei, SeisanKbnKaisan and HiChushoHojin,
    ''' so a value of "1" matches all four. A corporation-type field checked against
    ''' ShinkokuKbnShusei would pass for "1" just as it would against this constant, so compare each
    ''' field only with constants from its own set.
    ''' </summary>
    Private Const HojinKbnKoeki As String = "1"
    ''' <summary>
    ''' HojinKbnKyodou is "2", the same text as ShinkokuKbnChukan and SeisanKbnSeisan. The same
    ''' caution about comparing only within one code set applies here.
    ''' </summary>
    Private Const HojinKbnKyodou As String = "2"
    ''' <summary>
    ''' HojinKbnTokubetsu is "3", and no other constant in this class has that text. The filing-type
    ''' and liquidation sets stop at "2".
    ''' </summary>
    Private Const HojinKbnTokubetsu As String = "3"
    ''' <summary>
    ''' HojinKbnIryo is "4", which ends the corporation-type range. Ordinal string order matches
    ''' numeric order only while each code is one character: "10" sorts before "4" as text.
    ''' </summary>
    Private Const HojinKbnIryo As String = "4"


    ''' <summary> 清算法人以外：清算区分_未清算 </summary>
    Private Const SeisanKbnNashi As String = "0"

    ''' <summary> 清算法人以外：清算区分_解散 </summary>
    Private Const SeisanKbnKaisan As String = "1"

    ''' <summary> 清算法人以外：清算区分_清算中 </summary>
    Private Const SeisanKbnSeisan As String = "2"

    ''' <summary> 非中小法人等 </summary>
    Private Const HiChushoHojin As String = "1"

    ''' <summary> 非中小：非中小法人等 </summary>
    Private Const HiChushoHojinString As String = "非中小法人等"

    ''' <summary> 期首資本金等の額（法人人格のある社団又は財団） </summary>
    Private Const IniKakageruHojin As String = "イに掲げる法人"

#End Region

End Class
