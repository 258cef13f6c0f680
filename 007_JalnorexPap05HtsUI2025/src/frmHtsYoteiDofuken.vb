' Declares the fields, constants and control references for one part of the partial form class
' frmHtsYoteiDofuken; no logic runs here. The Boolean flags, typed data tables, guide observer and
' selection field are private state for the class's other code. The WithEvents controls let
' handlers in any part of the class attach through Handles clauses. Every reference field starts
' as Nothing and every Boolean starts as False, so the code that reads them must assign them
' first.
Imports Jalnorex.Pap05.Hts.Data2025.CmmJimushoInfoData
Imports Jalnorex.Pap05.Hts.Data2025.CmmKomonsakiInfoData
Imports Jalnorex.Pap05.Hts.Data2025.CmmKomonsakiKeiriTantoshaData
Imports Jalnorex.Pap05.Hts.Data2025.HtsBasicInfoData
Imports Jalnorex.Pap05.Hts.Data2025.HtsJigyoshoInfoData
Imports Jalnorex.Pap05.Hts.Data2025.HtsYoteiDofukenData
Imports Jalnorex.Pap05.Hts.Data2025.HtsChihoBasicInfoData
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.Input

''' <summary>
''' 県
''' </summary>
''' <remarks></remarks>
<Attribute.ClassVersion("11.4.2")>
Partial Public Class frmHtsYoteiDofuken
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

#Region "Property"

#Region "Field"
    '----- No. 39 All add start
    ''' <summary>事業者区分(申告書C03:表示制御用)</summary>
    Private m_JigyoShumokuKbn As Boolean
    ''' <summary>支店等の所在地制御区分</summary>
    Private m_ShitenAddressKbn As Boolean
    ''' <summary>前期分に有る場合カーソル移動フラグ</summary>
    Private m_ZenkiShisanOverKbn As Boolean
    ''' <summary>本店所在地制御区分</summary>
    Private m_HontenAddressKbn As Boolean
    ''' <summary>法人フリガナ制御区分</summary>
    Private m_HojinFuriganaKbn As Boolean
    ''' <summary>法人名制御区分</summary>
    Private m_HojinNameKbn As Boolean
    ''' <summary>代表者フリガナ制御区分</summary>
    Private m_DaihyoshaFuriganaKbn As Boolean
    ''' <summary>代表者氏名制御区分</summary>
    Private m_DaihyoshaNameKbn As Boolean
    ''' <summary>経理責任者氏名制御区分</summary>
    Private m_KeiriSekininshaNameKbn As Boolean
    ''' <summary>経理責任者フリガナ制御区分</summary>
    Private m_KeiriSekininshaFuriganaKbn As Boolean

    'ガイドテキスト
    'ガイドコード
    '----- No. 39 All add end
    Private TblHtsYoteiDofukenData As M_HtsYoteiDofukenDataTable
    ''' <summary>
    ''' These typed tables, like TblHtsYoteiDofukenData above, are only declared here and are never
    ''' created. Each one stays Nothing until it is assigned, so touching its rows before that
    ''' raises a NullReferenceException.
    ''' </summary>
    Private TblHtsBasicInfo As M_HtsBasicInfoDataTable
    Private TblCmmKomonsakiInfo As M_CmmKomonsakiInfoDataTable
    Private TblCmmJimushoInfo As M_CmmJimushoInfoDataTable
    Private TblHtsJigyoshoInfo As M_HtsJigyoshoInfoDataTable
    Private TblCmmKomonsakiKeiriTantosha As M_CmmKomonsakiKeiriTantoshaDataTable
    Private TblHtsChihoBasicInfo As M_HtsChihoBasicInfoDataTable

    ''' <summary>1つ前のインデックス</summary>
    Private PreIndex As Integer
    ''' <summary>
    ''' As a String field it starts as Nothing, not an empty string, so code that compares or
    ''' measures it before the first assignment must allow for Nothing.
    ''' </summary>
    Private TmpFurigana As String

    ''' <summary>
    ''' This field is not declared WithEvents, so no Handles clause can bind to it; any event wiring
    ''' has to use AddHandler.
    ''' </summary>
    Private guiTeishutsusakiObserver As HtsGuideObserver
    ''' <summary>
    ''' Holds the default value of teishutsusakiType until some code assigns a selection.
    ''' </summary>
    Private selectedTeishutsusaki As teishutsusakiType

    '提出先銀行ガイド名
    Private Const KomosakiBankGuideTitle As String = "提出先"

    '・マスク制御文字
    Private Const Haifun As Char = "-"c
    ''' <summary>
    ''' The value is held as text, so comparisons with it are string comparisons; a padded or
    ''' numeric form of the same digits would not match.
    ''' </summary>
    Private Const ZeimokuKbn As String = "102"
#End Region

#End Region

#Region "JalnorexGeneratedTypeControl"
    ''' <summary>
    ''' Each WithEvents control can be reached from the whole assembly because it is Friend.
    ''' Assigning a new instance to one of them moves its Handles-bound event handlers to the new
    ''' object automatically.
    ''' </summary>
    Friend WithEvents txtHojinNumber As JalnorexTextEditor
    Friend WithEvents lblHojinNumber As JalnorexLabel
    Friend WithEvents txtJimushoName As JalnorexResultTextEditor
    ''' <summary>
    ''' This is a JalnorexNumericEditor, so it shares its editor type with most neighbouring amount
    ''' inputs. The exception is txtZennenMeisaiNoufuHojinzeiKbn.
    ''' </summary>
    Friend WithEvents txtZennenJigyoTokuteiKifuKojoGaku As JalnorexNumericEditor
    Friend WithEvents lblNoZennenJigyoTokuteiKifuKojoGaku As JalnorexTransparentLabel
    Friend WithEvents JalnorexLine53 As JalnorexLine
    Friend WithEvents JalnorexLine28 As JalnorexLine
    Friend WithEvents lbl14Calc14 As JalnorexTransparentLabel
    Friend WithEvents lbl14CalcSig05 As JalnorexLabel
    Friend WithEvents lblKingaku49CalcSig00 As JalnorexLabel
    Friend WithEvents lbl40Calc36 As JalnorexTransparentLabel
    Friend WithEvents txtZennenMeisaiTodofukenKifuKojoGaku As JalnorexNumericEditor
    Friend WithEvents lblNoZennenMeisaiTodofukenKifuKojoGaku As JalnorexTransparentLabel
    Friend WithEvents lblZennenMeisaiTodofukenKifuKojoGaku As JalnorexLabel
    Friend WithEvents JalnorexLine94 As JalnorexLine
    ''' <summary>
    ''' This field uses the result editor type, unlike most neighbouring amount fields, which
    ''' are JalnorexNumericEditor. Code that treats the amount editors as one type must handle
    ''' both.
    ''' </summary>
    Friend WithEvents txtZennenMeisaiNoufuHojinzeiKbn As JalnorexResultNumericEditor
    ''' <summary>
    ''' These labels have no Transparent variant, unlike the lbl...Calc labels nearby, so they paint
    ''' their own background over the lines beneath them.
    ''' </summary>
    Friend WithEvents lblYoteiShinkokuZeigaku As JalnorexLabel
    Friend WithEvents lblTotalChihoHojin As JalnorexLabel
    Friend WithEvents lblKingaku24_1 As JalnorexLabel
    Friend WithEvents lblChihohouzinTokubetsuzei As JalnorexLabel
    Friend WithEvents JalnorexLine100 As JalnorexLine
    Friend WithEvents lblChihohouzinTokubetsuzeiTitle As JalnorexTransparentLabel
    Friend WithEvents lblKingaku23_2 As JalnorexLabel
    Friend WithEvents lblKingaku24_2 As JalnorexLabel
    Friend WithEvents lblZennenJigyoTokuteiKifuKojoGaku As JalnorexLabel
    Friend WithEvents lblZeigakuKojoCyokaGaku As JalnorexLabel
    Friend WithEvents lblNoZeigakuKojoCyokaGaku As JalnorexTransparentLabel
    Friend WithEvents JalnorexLine61 As JalnorexLine
    Friend WithEvents JalnorexLine133 As JalnorexLine
    Friend WithEvents JalnorexLine134 As JalnorexLine
    Friend WithEvents JalnorexLine126 As JalnorexLine
    Friend WithEvents JalnorexLine101 As JalnorexLine
    Friend WithEvents JalnorexLine136 As JalnorexLine
    Friend WithEvents JalnorexLine135 As JalnorexLine
    Friend WithEvents lblTusanOyaHojinJigyoNendoKikan1 As JalnorexLabel
    Friend WithEvents lbl14Calc111 As JalnorexTransparentLabel
    Friend WithEvents lbl14CalcSig06 As JalnorexLabel
    Friend WithEvents lblTusanOyaHojinJigyoNendoKikan2 As JalnorexLabel
    Friend WithEvents lblSashihikiHojinZeiGakuCalcSig1 As JalnorexLabel
    Friend WithEvents lblSashihikiHojinZeiGakuCalc1 As JalnorexTransparentLabel
    ''' <summary>
    ''' This is a multi-line text box, unlike the single-line JalnorexTextEditor used for
    ''' txtHojinNumber, so its text may contain line breaks.
    ''' </summary>
    Friend WithEvents txtHojinNozeichiAddress2 As JalnorexMultiLineTextBox
    ''' <summary>
    ''' A button declared WithEvents, so a Handles btnShozichiTeisei.Click clause in any part of the
    ''' class receives its clicks.
    ''' </summary>
    Friend WithEvents btnShozichiTeisei As JalnorexButton
#End Region

#Region "コンポーネント デザイナで必要です。"
    ''' <summary>
    ''' This container holds components that are registered with it, so they can be disposed
    ''' together when the container itself is disposed.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
#End Region

#Region "Windows フォーム デザイナで必要です。"
    ''' <summary>
    ''' The group box and the label declared after it are separate fields. Placing the label inside
    ''' the group box is set up where the controls are built, not by this declaration.
    ''' </summary>
    Friend WithEvents grpKoteiGuide As JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As JalnorexTransparentLabel
    Friend WithEvents JalnorexLine1 As JalnorexLine
    Friend WithEvents JalnorexLine11 As JalnorexLine
    Friend WithEvents JalnorexLine92 As JalnorexLine
    Friend WithEvents JalnorexLine14 As JalnorexLine
    Friend WithEvents JalnorexLine13 As JalnorexLine
    Friend WithEvents JalnorexLine16 As JalnorexLine
    Friend WithEvents JalnorexLine17 As JalnorexLine
    Friend WithEvents JalnorexLine18 As JalnorexLine
    Friend WithEvents JalnorexLine2 As JalnorexLine
    Friend WithEvents JalnorexLine3 As JalnorexLine
    Friend WithEvents JalnorexLine5 As JalnorexLine
    Friend WithEvents JalnorexLine7 As JalnorexLine
    Friend WithEvents JalnorexLine8 As JalnorexLine
    Friend WithEvents JalnorexLine9 As JalnorexLine
    Friend WithEvents JalnorexLine10 As JalnorexLine
    Friend WithEvents JalnorexLine12 As JalnorexLine
    Friend WithEvents JalnorexLine4 As JalnorexLine
    Friend WithEvents JalnorexLine15 As JalnorexLine
    Friend WithEvents JalnorexLine22 As JalnorexLine
    Friend WithEvents JalnorexLine23 As JalnorexLine
    Friend WithEvents JalnorexLine27 As JalnorexLine

#End Region

End Class
