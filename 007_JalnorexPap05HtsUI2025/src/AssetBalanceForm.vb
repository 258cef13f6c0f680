Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.UI2025.frmHtsB14x61
Imports GrapeCity.Win.MultiRow
Imports Jalnorex.Pap05.Common.Data
Imports Jalnorex.Pap05.Common.UI
Imports GrapeCity.Win.WorkBook

<Global.Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("11.4.3")> _
Partial Public Class frmHtsB14x09
    Inherits frmHtsTreePageBase

    'コンポーネント デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field here is Nothing until something assigns a control to it, so reading one
    ''' before then throws NullReferenceException.
    ''' </summary>
    Friend WithEvents pnlMain As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    ''' <summary>
    ''' The JalnorexLineNN fields are told apart only by their number suffix, and the numbers do not
    ''' follow declaration order (34 comes before 13, and 145 after 143), so find a line by its
    ''' exact field name rather than by its place in this list.
    ''' </summary>
    Friend WithEvents JalnorexLine9 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' Declared WithEvents, so assigning another panel to pnlRight detaches any Handles
    ''' pnlRight.Event handlers of this class from the old instance and attaches them to the new
    ''' one, while assigning Nothing only detaches them; the same holds for every Friend WithEvents
    ''' field here.
    ''' </summary>
    Friend WithEvents pnlRight As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine34 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' lnRight, lnLeft and lnBottom are the only line fields named by role instead of by number;
    ''' renaming one breaks any Handles clause or code that names it, since those bind to the field
    ''' name at compile time.
    ''' </summary>
    Friend WithEvents lnRight As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine19 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine27 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine23 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine21 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine39 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine40 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine41 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine114 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace these controls, not only
    ''' this form, so a replacement made from outside also re-routes the WithEvents handlers of this
    ''' class.
    ''' </summary>
    Friend WithEvents pnlUriageMeisai As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents pnlMeisai3 As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents lnLeft As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents grpKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    ''' <summary>
    ''' The only field typed JalnorexTransparentLabel; the other label fields are JalnorexLabel, so
    ''' code that filters labels by exact type handles this one apart from the rest.
    ''' </summary>
    Friend WithEvents lblKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine32 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine118 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine127 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine128 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine129 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine130 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine131 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine132 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine134 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine135 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine136 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine137 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine140 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine142 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine143 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine15 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine16 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine17 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine18 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine20 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine22 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine25 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine26 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine28 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine29 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine30 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine31 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine33 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine36 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine37 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine51 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine116 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine117 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine119 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine121 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine123 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Label names follow stem, then set number, then an optional _part: lblBokaShisanGaku1_1 and
    ''' lblBokaShisanGaku1_2 share the stem BokaShisanGaku and set 1 with the single editor
    ''' txtBokaShisanGaku1, so one editor can sit beside several labels.
    ''' </summary>
    Friend WithEvents lblBokaShisanGaku1_2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblBokaShisanGaku1_1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShisanChoboKagaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblRiekiTsumitateGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblFusaiChoboKagaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblIkoDate1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Sets 1 and 2 spell this stem RuisekiSonkinSanyuGau, while set 3 spells it
    ''' RuisekiSonkinSanyuGaku, so a lookup that builds a field name from stem and set number must
    ''' use the spelling of that set; the same holds for RuisekiEkikinSanyuGau.
    ''' </summary>
    Friend WithEvents lblRuisekiSonkinSanyuGau1_3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblRuisekiSonkinSanyuGau1_2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShutokuZaisanZanGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblRuisekiEkikinSanyuGau1_2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblRuisekiEkikinSanyuGau1_3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblRuisekiEkikinSanyuGau1_1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblRuisekiSonkinSanyuGau1_1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblBokaShisanGaku2_2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblBokaShisanGaku2_1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblRiekiTsumitateGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblFusaiChoboKagaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShisanChoboKagaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblIkoDate2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' These labels carry only a part suffix (_1, _2, _3) and no set number, unlike the
    ''' set-numbered labels above, so a name pattern of stem plus set plus _part does not match
    ''' them.
    ''' </summary>
    Friend WithEvents lblSashiki_1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblJisshiJigyoShunyuGaku_2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKimatsuZaisanzangaku_3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKimatsuZaisanzangaku_2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiEkikinFusannyuGaku_3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiEkikinFusannyuGaku_2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSashiki_3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSashiki_2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiSonkiFusannyuGaku_2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiKasanGaku_2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiMokutekiShishutsuGaku_2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiYoninGaku_2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblToshoZaisanzangaku_1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Set 2 editors repeat the eight stems of set 1 (ShisanChoboKagaku, FusaiChoboKagaku,
    ''' RiekiTsumitateGaku, BokaShisanGaku, ShutokuZaisanZanGaku, IkoDate and both Ruiseki stems);
    ''' for example txtBokaShisanGaku1 has the counterpart txtBokaShisanGaku2, while set 3 has
    ''' editors for only three stems.
    ''' </summary>
    Friend WithEvents txtRuisekiEkikinSanyuGau2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRuisekiSonkinSanyuGau2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' txtJikaHyokasonGaku, OwnValuationGainAmount and txtShushiChokaGaku carry no set number, so
    ''' they belong to none of the numbered sets.
    ''' </summary>
    Friend WithEvents txtJikaHyokasonGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' OwnValuationGainAmount is the only editor field without the txt prefix, so code that picks
    ''' editors by a name starting with txt skips it.
    ''' </summary>
    Friend WithEvents OwnValuationGainAmount As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShushiChokaGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShutokuZaisanZanGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtBokaShisanGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFusaiChoboKagaku2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiTsumitateGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShisanChoboKagaku2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' txtIkoDate2 and txtIkoDate1 are JalnorexDateTimeEditor3, not numeric editors, so they sit
    ''' among the amount editors by name only, and code that reads every member of a set as a number
    ''' must treat these two apart.
    ''' </summary>
    Friend WithEvents txtIkoDate2 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtRuisekiSonkinSanyuGau1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRuisekiEkikinSanyuGau1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiTsumitateGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFusaiChoboKagaku1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShutokuZaisanZanGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShisanChoboKagaku1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtIkoDate1 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtBokaShisanGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' This field, txtGyoyoMisaiCalcTokiEkikinSannyuGaku and txtGyoyoMisaiCalcShisanMisaiGaku are
    ''' declared as JalnorexResultNumericEditor, unlike the other amount editors, so anything that
    ''' selects editors by their exact declared type will handle these three separately.
    ''' </summary>
    Friend WithEvents txtToshoZaisanzangaku As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' Title labels are numbered 1 to 4, 10, 12 and 13, and lblTitle has no number, so stepping
    ''' through lblTitle1, lblTitle2 and onward by consecutive numbers stops after 4.
    ''' </summary>
    Friend WithEvents lblTitle13 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle12 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle10 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lnBottom As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine145 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblRiekiTsumitateGaku3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' NumberLabel39, 40, 47 and 48 and AssetMisaiLabel2 and 4 are JalnorexLabel fields without the
    ''' lbl prefix, so selecting labels by name prefix leaves them out while selecting by type
    ''' includes them.
    ''' </summary>
    Friend WithEvents NumberLabel47 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents NumberLabel48 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents NumberLabel40 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents NumberLabel39 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine10 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents AssetMisaiLabel4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents AssetMisaiLabel2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSubTitle3_2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblRuisekiEkikinSanyuGaku3_2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblRuisekiSonkinSanyuGaku3_1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblRuisekiEkikinSanyuGaku3_1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' These three are the set 3 editors; their stems ShisanChoboKagaku and FusaiChoboKagaku match
    ''' sets 1 and 2 exactly, but the Ruiseki stem ends in Gaku here rather than Gau.
    ''' </summary>
    Friend WithEvents txtRuisekiSonkinSanyuGaku3 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFusaiChoboKagaku3 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShisanChoboKagaku3 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblShisanChoboKagaku3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblFusaiChoboKagaku3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    '事業年度
    Private jigyoNendoTsukisu As Object

    '申告様式フラグ
    Private m_isShinyoshiki As Boolean
End Class
