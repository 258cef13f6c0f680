' Declares the constants, state fields and event-bound controls of one partial form class, which
' inherits its page behaviour from frmHtsShinkokushoYoteiInputTreePageBase. The Boolean flags,
' data tables and controls here are only declared: every reference field starts as Nothing, every
' Boolean starts as False, and PreIndex starts at zero until code assigns them. The controls are
' declared WithEvents, so any handler in this partial class that names one of them in a Handles
' clause is connected once that field is assigned.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025

<Global.Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("11.4.3")>
Partial Public Class frmHtsY20x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

#Region "定数"

    Private Const LastName As String = "長"
    'ハイフン
    Private Const Haifun As Char = "-"c
    ''' <summary>
    ''' Anchored pattern that accepts only 1 to 13 ASCII digits. For example, "1234567890123"
    ''' matches, while "12345678901234" (14 digits), "" and "12-34" do not. Because of this, a value
    ''' that still contains the Haifun character fails the pattern.
    ''' </summary>
    Private Const SeikiHyogen As String = "^[0-9]{1,13}$"
    Private Const ZeimokuKbn As String = "504"

#End Region

    ''' <summary>
    ''' Field-level Booleans like these and the group below carry no initializer, so each one reads
    ''' False until some code sets it.
    ''' </summary>
    Private m_JigyoShumokuKbn As Boolean
    Private m_ShitenAddressKbn As Boolean
    Private m_ZenkiShisanOverKbn As Boolean
    Private m_HontenAddressKbn As Boolean

    Private m_HojinFuriganaKbn As Boolean
    Private m_HojinNameKbn As Boolean
    Private m_KanyoZeirishiNameKbn As Boolean
    Private m_DaihyoshaFuriganaKbn As Boolean
    Private m_DaihyoshaNameKbn As Boolean
    Private m_KeiriSekininshaFuriganaKbn As Boolean
    Private m_KeiriSekininshaNameKbn As Boolean
    Private m_JimushoJigyoushoName1Kbn As Boolean
    Private m_JimushoJigyoushoName2Kbn As Boolean
    Private m_JimushoJigyoushoAddress1Kbn As Boolean
    Private m_JimushoJigyoushoAddress2Kbn As Boolean

    ''' <summary>
    ''' Shared helper instance for the page. It is Nothing until assigned, so any use of it must
    ''' come after that assignment.
    ''' </summary>
    Private HtsCommon As HtsCommon
    Private IsBeforeSeidoHenkouNendoKbn As Boolean
    'コード一覧
    '名称一覧
    'データセット
    Private HtsC20x03 As HtsC20x03Data.M_HtsC20x03DataTable
    ''' <summary>
    ''' Data tables for the page. None of these fields is created here, so each one stays Nothing
    ''' until it is filled or assigned.
    ''' </summary>
    Private HtsJigyoshoInfo As HtsJigyoshoInfoData.M_HtsJigyoshoInfoDataTable
    Private HtsBasicInfo As HtsBasicInfoData.M_HtsBasicInfoDataTable
    Private TblCmmKomonsakiKeiriTantosha As CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantoshaDataTable
    Private TblCmmKomonsakiInfo As CmmKomonsakiInfoData.M_CmmKomonsakiInfoDataTable
    Private TblCmmShikuchosonYakuba As CmmShikuchosonYakubaData.M_CmmShikuchosonYakubaDataTable

    ''' <summary>
    ''' Detail table, held apart from the header table HtsC20x03 above. It is also Nothing until
    ''' assigned.
    ''' </summary>
    Private HtsC20x03xMeisai As HtsC20x03MeisaiData.M_HtsC20x03MeisaiDataTable

    Private TblHtsChihoBasicInfo As HtsChihoBasicInfoData.M_HtsChihoBasicInfoDataTable

    ''' <summary>
    ''' IsFirstRun starts as False and PreIndex starts as 0, because Visual Basic gives fields their
    ''' default values when no initializer is present.
    ''' </summary>
    Private IsFirstRun As Boolean
    Private PreIndex As Integer

    '最終フリガナ
    Dim TmpFurigana As String

    ''' <summary>
    ''' Observer and current selection for the submission-target guide. Neither field has an
    ''' initializer.
    ''' </summary>
    Private guiTeishutsusakiObserver As HtsGuideObserver
    Private selectedTeishutsusaki As teishutsusakiType

#Region " コントロール定義 "

    ''' <summary>
    ''' Because these are WithEvents fields, assigning a new control to one of them moves its
    ''' Handles-clause handlers to the new instance and detaches them from the old one.
    ''' </summary>
    Friend WithEvents lblHojinNumber As JalnorexLabel
    Friend WithEvents txtHojinNumber As JalnorexTextEditor

    Friend WithEvents txtJimushoName As JalnorexResultTextEditor
    Friend WithEvents txtZennenMeisaiNoufuHojinzeiKbn As JalnorexResultNumericEditor

    Friend WithEvents txtZennenMeisaiShichosonTokuteiKifuKojo As JalnorexNumericEditor
    Friend WithEvents lblNoZennenMeisaiShichosonTokuteiKifuKojo As JalnorexLabel
    Friend WithEvents lblZennenMeisaiShichosonTokuteiKifuKojo As JalnorexLabel
    Friend WithEvents JalnorexLine99 As JalnorexLine
    Friend WithEvents JalnorexLine98 As JalnorexLine

    Friend WithEvents txtZennenMeisaiForeignShotokuKojoGaku As JalnorexNumericEditor
    Friend WithEvents lblZennenMeisaiForeignShotokuKojoGakuNo As JalnorexLabel
    Friend WithEvents JalnorexLine100 As JalnorexLine
    Friend WithEvents lblZennenMeisaiForeignShotokuKojoGaku2 As JalnorexLabel
    Friend WithEvents lblZennenMeisaiForeignShotokuKojoGaku1 As JalnorexLabel
    Friend WithEvents JalnorexLine103 As JalnorexLine
    Friend WithEvents JalnorexLine104 As JalnorexLine
    Friend WithEvents JalnorexLine102 As JalnorexLine
    Friend WithEvents JalnorexLine101 As JalnorexLine
    Friend WithEvents lblZeigakuKoujoKasangaku As JalnorexLabel
    Friend WithEvents lblTsusanOyaHojinJigyoNendoKikan As JalnorexLabel
    Friend WithEvents lblNoZeigakuKoujoKasangaku As JalnorexLabel
    Friend WithEvents JalnorexLine81 As JalnorexLine
    Friend WithEvents txtHojinNozeichiAddress2 As JalnorexMultiLineTextBox
    Friend WithEvents btnShozichiTeisei As JalnorexButton
#End Region

    ''' <summary>
    ''' IContainer collects components so they can be disposed together. This field stays Nothing
    ''' until a container is assigned to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These controls follow the same WithEvents rules as the ones inside the region above, even
    ''' though they are declared outside it.
    ''' </summary>
    Friend WithEvents pnlHtsChihoShinkokuShichoson As JalnorexPanel
    Friend WithEvents lblKimatsuShihonGokei As JalnorexLabel
    Friend WithEvents txtKimatsuShihonGokei As JalnorexNumericEditor
    Friend WithEvents lblShihonTsumitateKingaku1 As JalnorexLabel
    Friend WithEvents lblShihonShutsushiKingaku2 As JalnorexLabel
    Friend WithEvents JalnorexLine141 As JalnorexLine
    Friend WithEvents JalnorexLine140 As JalnorexLine
    Friend WithEvents lblShihonShutsushiKingaku1 As JalnorexLabel
    Friend WithEvents JalnorexLine139 As JalnorexLine
    Friend WithEvents lblKimatsuShihonKingaku1 As JalnorexLabel
    Friend WithEvents JalnorexLine138 As JalnorexLine
    Friend WithEvents txtShihonTsumitateKingaku As JalnorexNumericEditor
    Friend WithEvents txtJugyoShumoku As JalnorexResultTextEditor
    Friend WithEvents lblJugyoShumoku As JalnorexLabel
    Friend WithEvents JalnorexLine135 As JalnorexLine
    Friend WithEvents JalnorexLine134 As JalnorexLine
    Friend WithEvents JalnorexLine132 As JalnorexLine
    Friend WithEvents JalnorexLine131 As JalnorexLine
    Friend WithEvents JalnorexLine130 As JalnorexLine
    Friend WithEvents JalnorexLine129 As JalnorexLine
    Friend WithEvents JalnorexLine127 As JalnorexLine
    Friend WithEvents JalnorexLine126 As JalnorexLine
    Friend WithEvents lblZenKimatsuShihonGassan2 As JalnorexLabel
    Friend WithEvents txtZenKimatsuShihonGassan As JalnorexNumericEditor
    Friend WithEvents lblZenKimatsuShihonGassan1 As JalnorexLabel
    Friend WithEvents lblDono As JalnorexLabel



End Class
