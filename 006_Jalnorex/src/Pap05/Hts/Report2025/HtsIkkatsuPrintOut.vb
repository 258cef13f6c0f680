Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine

Namespace Pap05.Hts.Report2025

    ''' <summary>
    ''' Builds the batch print list for one client. GetGroupList2 decides which group codes apply
    ''' from the filing data, and GetPrintShijiDataInfo turns the chosen codes into print entries.
    ''' Group codes (GroupCode_*) and print class names (Hts*Edit) are separate string sets, and the
    ''' Select Case blocks are the only mapping between them.
    ''' </summary>
    <ClassVersionAttribute("11.4.6")>
    Public Class HtsIkkatsuPrintOut
        Implements IIkkatsuPrintOutHojin

        ''' <summary>
        ''' These are integer selectors, read from param(0) in CreateHojinGroupList and from the
        ''' fourth dataFolder entry in GetPrintShijiDataInfo. Changing a value here changes both.
        ''' </summary>
        Private Const GroupCode_Hojin As Integer = 1
        ''' <summary>
        ''' CreateHojinGroupList compares param(0) with this value exactly, but
        ''' GetPrintShijiDataInfo never compares with it at all: its local mapping is the final
        ''' Else, reached by any entry-3 value other than 1 and 3. For example, a 5 in param(0)
        ''' yields an empty group list. A 5 in dataFolder entry 3 would still send the codes through
        ''' the local Case block, so the two selectors do not accept the same range of values.
        ''' </summary>
        Private Const GroupCode_Chiho As Integer = 2
        ''' <summary>
        ''' param(0) passes through NullReplace.NInt in each of the three selector tests, so the
        ''' comparison is always between integers, whatever object type the caller put in the
        ''' ArrayList. This selector produces at most the single HtsTeikiyogakumeisai code, and the
        ''' selector-3 mapping in GetPrintShijiDataInfo recognises only that code.
        ''' </summary>
        Private Const GroupCode_TekiyogakuMeisai As Integer = 3
        '法人
        Private Const GroupCode_HtsHojinB01 As String = "HtsHojinB01"
        ''' <summary>
        ''' The group codes in this block are the strings that GetGroupList2 returns and that the
        ''' Case labels of the corporate mapping match. A value must stay distinct from every other
        ''' code used in the same mapping, because Select Case takes the first matching label. Two
        ''' constants sharing one value would send both codes to the class of the earlier Case.
        ''' </summary>
        Private Const GroupCode_HtsHojinB01Jiyo As String = "HtsHojinB01Jiyo"
        Private Const GroupCode_HtsHojinB02 As String = "HtsHojinB02"
        Private Const GroupCode_HtsHojinB03x01 As String = "HtsHojinB03x01"
        Private Const GroupCode_HtsHojinB03x01f As String = "HtsHojinB03x01f"
        Private Const GroupCode_HtsHojinB04 As String = "HtsHojinB04"
        Private Const GroupCode_HtsHojinB05x01 As String = "HtsHojinB05x01"
        Private Const GroupCode_HtsHojinB05x01f As String = "HtsHojinB05x01f"
        Private Const GroupCode_HtsHojinB05x02 As String = "HtsHojinB05x02"
        Private Const GroupCode_HtsHojinB06x01 As String = "HtsHojinB06x01"
        Private Const GroupCode_HtsHojinB06x02 As String = "HtsHojinB06x02"
        Private Const GroupCode_HtsHojinB06x02x02 As String = "HtsHojinB06x02x02"
        Private Const GroupCode_HtsHojinB06x03 As String = "HtsHojinB06x03"
        Private Const GroupCode_HtsHojinB06x03fx01 As String = "HtsHojinB06x03fx01"
        Private Const GroupCode_HtsHojinB06x04 As String = "HtsHojinB06x04"
        Private Const GroupCode_HtsHojinB06x06 As String = "HtsHojinB06x06"
        Private Const GroupCode_HtsHojinB06x06f As String = "HtsHojinB06x06f"
        Private Const GroupCode_HtsHojinB06x07 As String = "HtsHojinB06x07"
        Private Const GroupCode_HtsHojinB06x09 As String = "HtsHojinB06x09"
        Private Const GroupCode_HtsHojinB06x10 As String = "HtsHojinB06x10"
        Private Const GroupCode_HtsHojinB06x11 As String = "HtsHojinB06x11"
        Private Const GroupCode_HtsHojinB06x12 As String = "HtsHojinB06x12"
        Private Const GroupCode_HtsHojinB06x15 As String = "HtsHojinB06x15"
        Private Const GroupCode_HtsHojinB06x23 As String = "HtsHojinB06x23"
        Private Const GroupCode_HtsHojinB06x24 As String = "HtsHojinB06x24"
        Private Const GroupCode_HtsHojinB06x24f1 As String = "HtsHojinB06x24f1"
        Private Const GroupCode_HtsHojinB07x01 As String = "HtsHojinB07x01"
        Private Const GroupCode_HtsHojinB07x03 As String = "HtsHojinB07x03"
        Private Const GroupCode_HtsHojinB07x04 As String = "HtsHojinB07x04"
        Private Const GroupCode_HtsHojinB08x01 As String = "HtsHojinB08x01"
        Private Const GroupCode_HtsHojinB10x08 As String = "HtsHojinB10x08"
        Private Const GroupCode_HtsHojinB11x01 As String = "HtsHojinB11x01"
        Private Const GroupCode_HtsHojinB11x01x02 As String = "HtsHojinB11x01x02"
        Private Const GroupCode_HtsHojinB11x02 As String = "HtsHojinB11x02"
        Private Const GroupCode_HtsHojinB14x02 As String = "HtsHojinB14x02"
        Private Const GroupCode_HtsHojinB14x06 As String = "HtsHojinB14x06"
        Private Const GroupCode_HtsHojinB14x09 As String = "HtsHojinB14x09"
        Private Const GroupCode_HtsHojinB15 As String = "HtsHojinB15"
        Private Const GroupCode_HtsHojinB16x01 As String = "HtsHojinB16x01"
        Private Const GroupCode_HtsHojinB16x02 As String = "HtsHojinB16x02"
        Private Const GroupCode_HtsHojinB16x04 As String = "HtsHojinB16x04"
        Private Const GroupCode_HtsHojinB16x06 As String = "HtsHojinB16x06"
        Private Const GroupCode_HtsHojinB16x07 As String = "HtsHojinB16x07"
        Private Const GroupCode_HtsHojinB16x08 As String = "HtsHojinB16x08"
        Private Const GroupCode_HtsHojinB16x10 As String = "HtsHojinB16x10"
        ''' <summary>
        ''' The value leaves off the Edit suffix that the constant name carries. The returned array
        ''' and the Case label both use the value, so a search of saved lists or logs for the
        ''' constant name will not find it. The same holds for the other Saigai codes and for
        ''' GroupCode_HtsSaigaiKessonEdit below.
        ''' </summary>
        Private Const GroupCode_HtsSaigaiSonshitsuEdit As String = "HtsSaigaiSonshitsu"
        Private Const GroupCode_HtsSaigaiSonkinEdit As String = "HtsSaigaiSonkin"
        Private Const GroupCode_HtsSaigaiEkikinEdit As String = "HtsSaigaiEkikin"
        Private Const GroupCode_HtsKampuSeikyu As String = "HtsKampuSeikyu"
        Private Const GroupCode_HtsSaigaiKampuSeikyuEdit As String = "HtsSaigaiKampuSeikyu"
        Private Const GroupCode_HtsSaigaiKessonEdit As String = "HtsSaigaiKesson"
        ''' <summary>
        ''' This is the only code the selector-3 branch can add and the only Case in the selector-3
        ''' mapping. Its entry receives ReportDataHolderData, so the class named
        ''' HtsTeikiyogakumeisaiEdit gets the submission date whenever dataFolder carries four
        ''' entries.
        ''' </summary>
        Private Const GroupCode_HtsTeikiyogakumeisai As String = "HtsTeikiyogakumeisai"

        '法人ワードプロセッサ―関連
        Private Const GroupCode_HtsHojinWB06x05x02 As String = "HtsWHojinB06x05x02"
        ''' <summary>
        ''' In the word-processor codes the constant names put W after Hojin, while the values put W
        ''' before Hojin. Each code is added only when CheckWordProcesserOutput finds its matching
        ''' HtsWB*Edit class name, not this code string, in the output-info table with OutputKbn
        ''' "1".
        ''' </summary>
        Private Const GroupCode_HtsHojinWB06x22 As String = "HtsWHojinB06x22"
        Private Const GroupCode_HtsHojinWB08x02 As String = "HtsWHojinB08x02"
        Private Const GroupCode_HtsHojinWB09x01 As String = "HtsWHojinB09x01"
        Private Const GroupCode_HtsHojinWB09x02 As String = "HtsWHojinB09x02"
        Private Const GroupCode_HtsHojinWB10x06 As String = "HtsWHojinB10x06"
        Private Const GroupCode_HtsHojinWB12x13 As String = "HtsWHojinB12x13"
        Private Const GroupCode_HtsHojinWB13x01 As String = "HtsWHojinB13x01"
        Private Const GroupCode_HtsHojinWB13x02 As String = "HtsWHojinB13x02"
        Private Const GroupCode_HtsHojinWB13x03 As String = "HtsWHojinB13x03"
        Private Const GroupCode_HtsHojinWB13x04 As String = "HtsWHojinB13x04"
        Private Const GroupCode_HtsHojinWB13x05 As String = "HtsWHojinB13x05"
        Private Const GroupCode_HtsHojinWB16x09 As String = "HtsWHojinB16x09"
        Private Const GroupCode_HtsHojinWB17x04 As String = "HtsWHojinB17x04"

        '地方
        Private Const GroupCode_HtsChihoC06 As String = "HtsChihoC06"
        ''' <summary>
        ''' The C06 codes and their _Old partners are chosen by FromJigyoNendo alone, and the Sono2
        ''' pair follows the same split. All four map to separate Edit classes, and all four receive
        ''' the date holder in the local mapping.
        ''' </summary>
        Private Const GroupCode_HtsChihoC06_Old As String = "HtsChihoC06_Old"
        Private Const GroupCode_HtsChihoC06Sono2 As String = "HtsChihoC06Sono2"
        Private Const GroupCode_HtsChihoC06Sono2_Old As String = "HtsChihoC06Sono2_Old"
        Private Const GroupCode_HtsChihoC06x02x05 As String = "HtsChihoC06x02x05"
        Private Const GroupCode_HtsChihoC06x04x03 As String = "HtsChihoC06x04x03"
        Private Const GroupCode_HtsChihoC06x05 As String = "HtsChihoC06x05"
        Private Const GroupCode_HtsChihoC06x05x02 As String = "HtsChihoC06x05x02"
        Private Const GroupCode_HtsChihoC06x05x02x02 As String = "HtsChihoC06x05x02x02"
        Private Const GroupCode_HtsChihoC06x05x02x03 As String = "HtsChihoC06x05x02x03"
        Private Const GroupCode_HtsChihoC06x05x02x04 As String = "HtsChihoC06x05x02x04"
        Private Const GroupCode_HtsChihoC06x05x03 As String = "HtsChihoC06x05x03"
        Private Const GroupCode_HtsChihoC06x05x03x02 As String = "HtsChihoC06x05x03x02"
        Private Const GroupCode_HtsChihoC06x05x04 As String = "HtsChihoC06x05x04"
        Private Const GroupCode_HtsChihoC06x05x05 As String = "HtsChihoC06x05x05"
        Private Const GroupCode_HtsChihoC06x05x06x03 As String = "HtsChihoC06x05x06x03"
        Private Const GroupCode_HtsChihoC06x06 As String = "HtsChihoC06x06"
        Private Const GroupCode_HtsChihoC06x09 As String = "HtsChihoC06x09"
        Private Const GroupCode_HtsChihoC06x11 As String = "HtsChihoC06x11"
        Private Const GroupCode_HtsChihoC06x14 As String = "HtsChihoC06x14"
        Private Const GroupCode_HtsC07x02Sono1 As String = "HtsC07x02Sono1"
        Private Const GroupCode_HtsC07x02Sono2 As String = "HtsC07x02Sono2"
        Private Const GroupCode_HtsC07x02x01 As String = "HtsC07x02x01"
        Private Const GroupCode_HtsC07x02x02 As String = "HtsC07x02x02"
        Private Const GroupCode_HtsChihoC10Seizo As String = "HtsChihoC10Seizo"
        Private Const GroupCode_HtsChihoC10HiSeizo As String = "HtsChihoC10HiSeizo"
        Private Const GroupCode_HtsChihoC20 As String = "HtsChihoC20"
        Private Const GroupCode_HtsChihoC20x02x05 As String = "HtsChihoC20x02x05"
        Private Const GroupCode_HtsC20x04 As String = "HtsC20x04"
        Private Const GroupCode_HtsC20x04x01 As String = "HtsC20x04x01"
        Private Const GroupCode_HtsC20x04x02 As String = "HtsC20x04x02"
        Private Const GroupCode_HtsChihoC22x02 As String = "HtsChihoC22x02"
        Private Const GroupCode_HtsIryoHojinShotoku As String = "HtsIryoHojinShotoku"
        Private Const GroupCode_HtsNofuzeiNofu As String = "HtsNofuzeiNofu"
        Private Const GroupCode_HtsNofuzeiJigyo As String = "HtsNofuzeiJigyo"
        Private Const GroupCode_HtsNofuzeiShityo As String = "HtsNofuzeiShityo"
        Private Const GroupCode_HtsYoteiDofuken As String = "HtsYoteiDofuken"
        Private Const GroupCode_HtsYoteiDofukenSono2 As String = "HtsYoteiDofukenSono2"
        Private Const GroupCode_HtsYoteiDofukenSono2Jiyo As String = "HtsYoteiDofukenSono2Jiyo"
        Private Const GroupCode_HtsYoteiC20x03 As String = "HtsYoteiC20x03"
        Private Const GroupCode_HtsNofuHojin As String = "HtsNofuHojin"                '法人
        Private Const GroupCode_HtsNofushoChihoHojin As String = "HtsNofushoChihoHojin"    '地方
        Private Const GroupCode_HtsNofuDofuken As String = "HtsNofuDofuken"                '都道府県
        Private Const GroupCode_HtsNofuShityo As String = "HtsNofuShityo"
        Private Const GroupCode_HtsYoteiNofuDofuken As String = "HtsYoteiNofuDofuken"      '都道府県
        Private Const GroupCode_HtsYoteiNofuShityo As String = "HtsYoteiNofuShityo"        '市町村
        Private Const GroupCode_HtsYoteiC06x04x03 As String = "HtsYoteiC06x04x03"
        '地方ワードプロセッサ―関連
        Private Const GroupCode_HtsWChihoC07x03 As String = "HtsWChiho07x03"
        ''' <summary>
        ''' As with GroupCode_HtsWChihoC07x03 above, the value omits the C that the constant name
        ''' carries. Unlike the corporate word-processor codes, these two local codes also need rows
        ''' left in their tables after the office filters, not just an output-info row.
        ''' </summary>
        Private Const GroupCode_HtsWChihoC20x05 As String = "HtsWChiho20x05"

        Private Const GroupCode_HtsChihoC06xOld As String = "HtsChihoC06xOld"
        Private Const GroupCode_HtsNofuzeiNofuxOld As String = "HtsNofuzeiNofuxOld"
        Private Const GroupCode_HtsNofuzeiJigyoxOld As String = "HtsNofuzeiJigyoxOld"
        Private Const GroupCode_HtsYoteiC07xOld As String = "HtsYoteiC07xOld"
        Private Const GroupCode_HtsNofuDofukenxOld As String = "HtsNofuDofukenxOld"
        Private Const GroupCode_HtsYoteiNofuDofukenxOld As String = "HtsYoteiNofuDofukenxOld"

        ''' <summary>
        ''' These print class names go to Result.Add as the first argument. They are separate
        ''' strings from the group codes, and only the Select Case blocks in GetPrintShijiDataInfo
        ''' pair the two sets. Changing a value here changes the name recorded for that entry, while
        ''' the group list stays the same.
        ''' </summary>
        Private Const HtsB01Edit As String = "HtsB01Edit"
        Private Const HtsB01JiyoEdit As String = "HtsB01JiyoEdit"
        Private Const HtsB02Edit As String = "HtsB02Edit"
        Private Const HtsB03x01Edit As String = "HtsB03x01Edit"
        Private Const HtsB03x01fEdit As String = "HtsB03x01fEdit"
        Private Const HtsB04EditControl As String = "HtsB04EditControl"
        Private Const HtsB05x01Edit As String = "HtsB05x01Edit"
        Private Const HtsB05x01fEdit As String = "HtsB05x01fEdit"
        Private Const HtsB05x02Edit As String = "HtsB05x02Edit"
        Private Const HtsB06x01EditControl As String = "HtsB06x01EditControl"
        Private Const HtsB06x02Edit As String = "HtsB06x02Edit"
        Private Const HtsB06x02x02Edit As String = "HtsB06x02x02Edit"
        Private Const HtsB06x03Edit As String = "HtsB06x03Edit"
        Private Const HtsB06x03fx01Edit As String = "HtsB06x03fx01Edit"
        Private Const HtsB06x04Edit As String = "HtsB06x04Edit"
        Private Const HtsB06x06Edit As String = "HtsB06x06Edit"
        Private Const HtsB06x06fEdit As String = "HtsB06x06fEdit"
        Private Const HtsB06x07Edit As String = "HtsB06x07Edit"
        Private Const HtsB06x09Edit As String = "HtsB06x09Edit"
        Private Const HtsB06x10Edit As String = "HtsB06x10Edit"
        Private Const HtsB06x11Edit As String = "HtsB06x11Edit"
        Private Const HtsB06x12Edit As String = "HtsB06x12Edit"
        Private Const HtsB06x15Edit As String = "HtsB06x15Edit"
        Private Const HtsB06x23Edit As String = "HtsB06x23Edit"
        Private Const HtsB06x24Edit As String = "HtsB06x24Edit"
        Private Const HtsB06x24f1Edit As String = "HtsB06x24f1Edit"
        Private Const HtsB07x01Edit As String = "HtsB07x01Edit"
        Private Const HtsB07x03Edit As String = "HtsB07x03Edit"
        Private Const HtsB07x04Edit As String = "HtsB07x04Edit"
        Private Const HtsB08x01Edit As String = "HtsB08x01Edit"
        Private Const HtsB10x08Edit As String = "HtsB10x08Edit"
        Private Const HtsB11x01Edit As String = "HtsB11x01Edit"
        Private Const HtsB11x01x02Edit As String = "HtsB11x01x02Edit"
        Private Const HtsB11x02Edit As String = "HtsB11x02Edit"
        Private Const HtsB14x02EditControl As String = "HtsB14x02EditControl"
        Private Const HtsB14x06Edit As String = "HtsB14x06Edit"
        Private Const HtsB14x09Edit As String = "HtsB14x09Edit"
        Private Const HtsB15Edit As String = "HtsB15Edit"
        Private Const HtsB16x01Edit As String = "HtsB16x01Edit"
        Private Const HtsB16x02Edit As String = "HtsB16x02Edit"
        Private Const HtsB16x04Edit As String = "HtsB16x04Edit"
        Private Const HtsB16x06Edit As String = "HtsB16x06Edit"
        Private Const HtsB16x07Edit As String = "HtsB16x07Edit"
        Private Const HtsB16x08Edit As String = "HtsB16x08Edit"
        Private Const HtsB16x10Edit As String = "HtsB16x10Edit"
        Private Const HtsSaigaiSonshitsuEdit As String = "HtsSaigaiSonshitsuEdit"
        Private Const HtsSaigaiSonkinEdit As String = "HtsSaigaiSonkinEdit"
        Private Const HtsSaigaiEkikinEdit As String = "HtsSaigaiEkikinEdit"
        Private Const HtsKampuSeikyuEdit As String = "HtsKampuSeikyuEdit"
        Private Const HtsSaigaiKampuSeikyuEdit As String = "HtsSaigaiKampuSeikyuEdit"
        Private Const HtsSaigaiKessonEdit As String = "HtsSaigaiKessonEdit"
        Private Const HtsTeikiyogakumeisaiEdit As String = "HtsTeikiyogakumeisaiEdit"
        ''' <summary>
        ''' The HtsW*Edit names have a second use. CheckWordProcesserOutput compares them with
        ''' ReportClassName in the output-info table. Editing one of these strings therefore changes
        ''' both the match that decides whether the form is listed and the class name recorded for
        ''' it when it is printed.
        ''' </summary>
        Private Const HtsWB06x05x02Edit As String = "HtsWB06x05x02Edit"
        Private Const HtsWB06x22Edit As String = "HtsWB06x22Edit"
        Private Const HtsWB08x02Edit As String = "HtsWB08x02Edit"
        Private Const HtsWB09x01Edit As String = "HtsWB09x01Edit"
        Private Const HtsWB09x02Edit As String = "HtsWB09x02Edit"
        Private Const HtsWB10x06Edit As String = "HtsWB10x06Edit"
        Private Const HtsWB12x13Edit As String = "HtsWB12x13Edit"
        Private Const HtsWB13x01Edit As String = "HtsWB13x01Edit"
        Private Const HtsWB13x02Edit As String = "HtsWB13x02Edit"
        Private Const HtsWB13x03Edit As String = "HtsWB13x03Edit"
        Private Const HtsWB13x04Edit As String = "HtsWB13x04Edit"
        Private Const HtsWB13x05Edit As String = "HtsWB13x05Edit"
        Private Const HtsWB16x09Edit As String = "HtsWB16x09Edit"
        Private Const HtsWB17x04Edit As String = "HtsWB17x04Edit"

        Private Const HtsC06Edit As String = "HtsC06Edit"
        Private Const HtsC06_OldEdit As String = "HtsC06_OldEdit"
        Private Const HtsC06Sono2Edit As String = "HtsC06Sono2Edit"
        Private Const HtsC06Sono2_OldEdit As String = "HtsC06Sono2_OldEdit"
        Private Const HtsC06x02x05Edit As String = "HtsC06x02x05Edit"
        Private Const HtsC06x04x03Edit As String = "HtsC06x04x03Edit"
        Private Const HtsC06x05Edit As String = "HtsC06x05Edit"
        Private Const HtsC06x05x02Edit As String = "HtsC06x05x02Edit"
        Private Const HtsC06x05x02x02Edit As String = "HtsC06x05x02x02Edit"
        Private Const HtsC06x05x02x03Edit As String = "HtsC06x05x02x03Edit"
        Private Const HtsC06x05x02x04Edit As String = "HtsC06x05x02x04Edit"
        Private Const HtsC06x05x03EditControl As String = "HtsC06x05x03EditControl"
        Private Const HtsC06x05x03x02Edit As String = "HtsC06x05x03x02Edit"
        Private Const HtsC06x05x04Edit As String = "HtsC06x05x04Edit"
        Private Const HtsC06x05x05Edit As String = "HtsC06x05x05Edit"
        Private Const HtsC06x05x06x03Edit As String = "HtsC06x05x06x03Edit"
        Private Const HtsC06x06Edit As String = "HtsC06x06Edit"
        Private Const HtsC06x09Edit As String = "HtsC06x09Edit"
        Private Const HtsC06x11Edit As String = "HtsC06x11Edit"
        Private Const HtsC06x14Edit As String = "HtsC06x14Edit"
        Private Const HtsC07x02Sono1Edit As String = "HtsC07x02Sono1Edit"
        Private Const HtsC07x02Sono2Edit As String = "HtsC07x02Sono2Edit"
        Private Const HtsC07x02x01Edit As String = "HtsC07x02x01Edit"
        Private Const HtsC07x02x02Edit As String = "HtsC07x02x02Edit"
        Private Const HtsC10SeizoEdit As String = "HtsC10SeizoEdit"
        Private Const HtsC10HiSeizoEdit As String = "HtsC10HiSeizoEdit"
        Private Const HtsC20Edit As String = "HtsC20Edit"
        Private Const HtsC20x02x05Edit As String = "HtsC20x02x05Edit"
        Private Const HtsC20x04Edit As String = "HtsC20x04Edit"
        Private Const HtsC20x04x01Edit As String = "HtsC20x04x01Edit"
        Private Const HtsC20x04x02Edit As String = "HtsC20x04x02Edit"
        Private Const HtsC22x02Edit As String = "HtsC22x02Edit"
        Private Const HtsIryoHojinShotokuEdit As String = "HtsIryoHojinShotokuEdit"
        Private Const HtsNoufuListEdit As String = "HtsNoufuListEdit"
        Private Const HtsJigyoListEdit As String = "HtsJigyoListEdit"
        Private Const HtsShityoListEdit As String = "HtsShityoListEdit"
        Private Const HtsYoteiDofukenEdit As String = "HtsYoteiDofukenEdit"
        Private Const HtsYoteiDofukenSono2Edit As String = "HtsYoteiDofukenSono2Edit"
        Private Const HtsYoteiDofukenSono2JiyoEdit As String = "HtsYoteiDofukenSono2JiyoEdit"
        Private Const HtsC20x03Edit As String = "HtsC20x03Edit"
        Private Const HtsNofuHojinEdit As String = "HtsNofuHojinEdit"
        Private Const HtsNofushoChihoHojinEdit As String = "HtsNofushoChihoHojinEdit"
        Private Const HtsNofuDofukenEdit As String = "HtsNofuDofukenEdit"
        Private Const HtsNofuShityoEdit As String = "HtsNofuShityoEdit"
        Private Const HtsYoteiNofuDofukenEdit As String = "HtsYoteiNofuDofukenEdit"
        Private Const HtsYoteiNofuShityoEdit As String = "HtsYoteiNofuShityoEdit"
        ''' <summary>
        ''' HtsYoteiC06x04x03 maps to this Y-prefixed class, not to HtsC06x04x03Edit. The two
        ''' C06x04x03 codes therefore reach different classes even though their names differ only by
        ''' the Yotei prefix.
        ''' </summary>
        Private Const HtsY06x04x03Edit As String = "HtsY06x04x03Edit"
        Private Const HtsWC07x03Edit As String = "HtsWC07x03Edit"
        Private Const HtsWC20x05Edit As String = "HtsWC20x05Edit"

        '注意　区分コードは文字列にて比較する事
        Private Const ChushoHojin As String = "0"
        ''' <summary>
        ''' These three values are compared only with SeisanHojinKbn in the refund branch.
        ''' KaisanSeisanNashiKbn holds the same "0" as ChushoHojin and HojinKbnHutsu, but each
        ''' constant is tested against a different field. A change to one value should not be copied
        ''' into the others.
        ''' </summary>
        Private Const KaisanSeisanNashiKbn As String = "0"
        Private Const KaisanKbn As String = "1"
        Private Const SeisanKbn As String = "2"
        ''' <summary>法人区分(0:普通法人)</summary>
        Private Const HojinKbnHutsu As String = "0"
        '''<summary>法人区分(1:公益法人)</summary>
        Private Const HojinKbnKoeki As String = "1"
        '''<summary>法人区分(2:協同組合等)</summary>
        Private Const HojinKbnKyodou As String = "2"
        '''<summary>法人区分(3:特別法人)</summary>
        Private Const HojinKbnTokubetsu As String = "3"
        '''<summary>法人区分(4:医療法人)</summary>
        Private Const HojinKbnIryo As String = "4"
        ''' <summary>
        ''' These are the JigyoYoshikiKbn values that the DataTable.Select filters write literally
        ''' as '0' and '1'. ChushoHojin holds the same "0" and is also compared with
        ''' JigyoYoshikiKbn.
        ''' </summary>
        Private Const JigyoYoshikiKbn6go As String = "0"        '6号様式
        ''' <summary>
        ''' Only the C06x06 test and the second-row IryoHojinShotoku checks look for this exact "1".
        ''' The C06, C06x05 and YoteiDofuken choices compare JigyoYoshikiKbn with "0" and treat
        ''' everything else as the second style. A value such as "2", or the initial value left when
        ''' M_HtsBasicInfo is empty, therefore gets C06Sono2 and YoteiDofukenSono2 when office rows
        ''' exist, but never C06x06.
        ''' </summary>
        Private Const JigyoYoshikiKbn6goSono2 As String = "1"   '6号様式（その2）

#Region " メンバー変数 "

        ''' <summary>
        ''' Filled on the first GetGroupList2 call and then reused for the life of the instance,
        ''' whatever userContext later calls pass. The local branch also narrows two of its tables
        ''' in place, so later calls see the narrowed rows.
        ''' </summary>
        Private ikkatsuPrintOutData As Jalnorex.Pap05.Hts.Data2025.HtsIkkatsuPrintOutData

#End Region

        ''' <summary>
        '''  該当する帳票グループコードを返す。
        ''' </summary>
        ''' <param name="userContext">ログイン情報その他。</param>
        ''' <param name="param">任意のオブジェクト型の配列が渡される。</param>
        ''' <returns>帳票グループコードの配列</returns>
        Public Function GetGroupList2(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData, ByVal param As System.Collections.ArrayList) As String() Implements Jalnorex.Pap05.Framework.Report.Engine.IIkkatsuPrintOutHojin.GetGroupList2

            '印刷用データクラス
            If IsNothing(ikkatsuPrintOutData) Then
                ' Loaded only when nothing is cached yet. Nothing in this class clears the field,
                ' so changed client data is picked up only by a new instance.
                ikkatsuPrintOutData = New Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsIkkatsuPrintOutLogicGW().GetGroupData(userContext)
            End If

            ' param(0) selects the list: 1 for corporate forms, 2 for local forms, 3 for the
            ' tekiyogaku statement. param must hold at least one element.
            Return CreateHojinGroupList(userContext, ikkatsuPrintOutData, param)
        End Function

        ''' <summary>
        ''' Returns the group codes for one selector. The order of the Add calls is the order of the
        ''' result, and GetPrintShijiDataInfo adds entries in the order of the codes it receives, so
        ''' moving an Add moves the form in the batch. Values missing from the source tables fall
        ''' back to the initial values of the locals declared here.
        ''' </summary>
        Private Function CreateHojinGroupList(userContext As Jalnorex.Pap05.Framework.Data.UserContextData, conditionData As HtsIkkatsuPrintOutData, ByVal param As System.Collections.ArrayList) As String()

            ' HanteiResult is filled only inside the selector-1 branch, from row 0 of M_HtsB02,
            ' and only the B03x01 pair compares it with "0". Selectors 2 and 3 never read it.
            Dim HanteiResult As String = ""

            Dim KaisanKeigenKbn As String = ""
            Dim GyoushuKbn As Boolean = True
            Dim KoekiHojinKoekiShadanKbn As Boolean
            Dim KoekiHojinIppanShadanKbn As Boolean
            Dim FutsuHojinIppanshadanKbn As Boolean
            ' SeisanHojinKbn has no initializer, so it stays Nothing when M_HtsBasicInfo is empty.
            ' It is read only in the refund branch, and that branch first requires KaisanKeigenKbn
            ' to be "0" or "1". An empty M_HtsBasicInfo also leaves KaisanKeigenKbn at "", which
            ' fails that test, so the Equals calls on SeisanHojinKbn are reached only when the row
            ' exists.
            Dim SeisanHojinKbn As String

            Dim ShikenKenkyuhiChohyoKbn As String = ""
            Dim KyuyoShikyugakuChohyoKbn As String = String.Empty
            ' ShikenKenkyuhi starts at 0, and ShikenKenkyuhiChohyoKbn starts at "". Without the
            ' basic-info row, both research-cost routes ("1" and "2" with a positive amount)
            ' therefore stay closed, and only the SpecialKenkyuGaku route can set the B06x11 and
            ' B06x07 flags.
            Dim ShikenKenkyuhi As Decimal

            Dim TeishutsuKbn As String = ""
            Dim TodofukenBunkatukbn As String = ""
            ' ShichosonBunkatukbn likewise starts as "". An empty M_HtsChihoBasicInfo therefore
            ' adds C22x02 whenever office rows exist. Only an explicit "0" from that row keeps
            ' C22x02 out.
            Dim ShichosonBunkatukbn As String = ""
            Dim GaibuKingakuMeisaiHyoyouKbn As String = ""   '外部出力集計表

            Dim HojinYoshikiSelectKbn As Boolean        '法人税申告書様式選択区分

            Dim KaisanShihonkin As Decimal

            ' dom collects group codes in the order the tests run. No Add site sits inside a loop.
            ' Codes with several Add sites, such as C06x05, IryoHojinShotoku and KampuSeikyu,
            ' reach them through branches that exclude each other, so one call never puts the same
            ' code into the list twice.
            Dim dom As System.Collections.ArrayList = New System.Collections.ArrayList

            Dim ChihoForeignZeiChohyoKbn As Boolean
            Dim JigyoYoshikiKbn As String = String.Empty
            ' GaikeiKazeiKbn gates C06x05x02, x02x02, x02x04, x03, x03x02, x04 and x05, and the
            ' style-'0' half of the C06x05x06x03 test. It starts False, so without the basic-info
            ' row only the FukakachiKojogaku2 route to C06x05x06x03 remains among these forms.
            ' C06x05x02x03 has its own flag, GaikeiKazeiSeisanIgaiKbn.
            Dim GaikeiKazeiKbn As Boolean
            Dim GaikeiKazeiSeisanIgaiKbn As Boolean
            Dim GaiekiKazei As Boolean
            ' DenkiKyokyuGyoKbn is read only in the style-"1" part of the IryoHojinShotoku choice.
            ' There it decides whether only the second M_HtsC06x05 row counts or whether either
            ' row counts.
            Dim DenkiKyokyuGyoKbn As Boolean
            '帳票種類
            Dim ChohyoShurui As String = ""
            Dim TokuteiKabuChoboRate As Decimal

            ' Inside this With block a leading dot refers to conditionData. When the call comes
            ' from GetGroupList2, that is the cached instance field. Some reads below spell out
            ' conditionData instead, with the same effect.
            With conditionData

                'HtsBasicInfoData
                If .HtsBasicInfoData.M_HtsBasicInfo.Rows.Count > 0 Then
                    ' With no M_HtsBasicInfo row, the strings keep their initial values,
                    ' GyoushuKbn stays True and the Boolean flags stay False. TeishutsuKbn carries
                    ' HojinKbn and is compared with ChushoHojin, HojinKbnHutsu, and the literals
                    ' "0" and "4".
                    TeishutsuKbn = .HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn
                    ' KaisanKeigenKbn carries ShinkokuKbn. Both places that use it accept only "0"
                    ' and "1": once through HojinKbnHutsu/HojinKbnKoeki and once as literals.
                    KaisanKeigenKbn = .HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn
                    ShikenKenkyuhiChohyoKbn = .HtsBasicInfoData.M_HtsBasicInfo(0).ShikenKenkyuhiChohyoKbn
                    KyuyoShikyugakuChohyoKbn = .HtsBasicInfoData.M_HtsBasicInfo(0).KyuyoShikyugakuChohyoKbn
                    ShikenKenkyuhi = .HtsBasicInfoData.M_HtsBasicInfo(0).ShikenKenkyuhi
                    GyoushuKbn = .HtsBasicInfoData.M_HtsBasicInfo(0).Gyoshukbn
                    ' The local GaibuKingakuMeisaiHyoyouKbn is loaded from the
                    ' TekiyoJigyoBunkatsuKijunKbn column, so trace it by that column name. Only
                    ' the C10 choice reads it, and it compares it with "0".
                    GaibuKingakuMeisaiHyoyouKbn = .HtsBasicInfoData.M_HtsBasicInfo(0).TekiyoJigyoBunkatsuKijunKbn
                    SeisanHojinKbn = .HtsBasicInfoData.M_HtsBasicInfo(0).SeisanHojinKbn
                    '公益法人・協同組合
                    KoekiHojinKoekiShadanKbn = .HtsBasicInfoData.M_HtsBasicInfo(0).KoekiHojinKoekiShadanKbn
                    '一般・特別・医療
                    KoekiHojinIppanShadanKbn = .HtsBasicInfoData.M_HtsBasicInfo(0).KoekiHojinIppanShadanKbn
                    '普通法人区分/一般・協同・特別・医療
                    FutsuHojinIppanshadanKbn = .HtsBasicInfoData.M_HtsBasicInfo(0).FutsuHojinIppanShadanKbn

                    HojinYoshikiSelectKbn = .HtsBasicInfoData.M_HtsBasicInfo(0).HojinYoshikiSelectKbn

                    GaiekiKazei = .HtsBasicInfoData.M_HtsBasicInfo(0).TokuteiZeigakuKojoKiteiTekiyoKahi

                    ' JigyoYoshikiKbn is compared only with "0" and "1". The Select filters
                    ' further down, by contrast, read rows of both styles whatever this value is.
                    ' The plain variables and their 2-suffixed twins can therefore both hold
                    ' amounts, and several local tests add a form on either style's amounts.
                    JigyoYoshikiKbn = .HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn

                    GaikeiKazeiKbn = .HtsBasicInfoData.M_HtsBasicInfo(0).GaikeiKazeiKbn
                    GaikeiKazeiSeisanIgaiKbn = .HtsBasicInfoData.M_HtsBasicInfo(0).GaikeiKazeiSeisanIgaiKbn
                    DenkiKyokyuGyoKbn = .HtsBasicInfoData.M_HtsBasicInfo(0).DenkiKyokyuGyoKbn
                End If

                ' Without a row here, ChihoForeignZeiChohyoKbn stays False, which sends the C07x02
                ' choice to Sono1.
                If .HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Rows.Count > 0 Then
                    TodofukenBunkatukbn = .HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).TodofukenBunkatukbn
                    ShichosonBunkatukbn = .HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).ShichosonBunkatukbn
                    ChihoForeignZeiChohyoKbn = .HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).ChihoForeignZeiChohyoKbn
                End If
                '青色申告
                Dim blnAoiroShinkokuKbn As Boolean = False
                ' ChushoKigyoKbn from the client row is tested in one place only, where it keeps
                ' B06x07 out. The refund-request size test does not use it. That test reads
                ' HiChushoHojinKbn from the basic-info row instead.
                Dim blnChushoKigyoKbn As Boolean = False
                Dim blnShihonkin As Decimal = 0

                ' Without a client row, blnAoiroShinkokuKbn stays False. That shuts out every form
                ' below that needs it, including the refund request.
                If .CmmKomonsakiInfoData.M_CmmKomonsakiInfo.Rows.Count > 0 Then
                    blnAoiroShinkokuKbn = .CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).AoiroShinkokuKbn
                    blnChushoKigyoKbn = .CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).ChushoKigyoKbn
                    blnShihonkin = .CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Shihonkin
                End If

                If .HtsB010CommonData.M_HtsB010Common.Rows.Count > 0 Then
                    KaisanShihonkin = .HtsB010CommonData.M_HtsB010Common(0).KaisanShihonkin
                End If

                ' The selectors are tested in the order 1, 3, 2. No other value adds anything.
                If NullReplace.NInt(param(0)) = GroupCode_Hojin Then
                    '<法人税申告書>

                    Dim KishuShihonTotal As Decimal
                    ' Every Decimal local declared in this block starts at 0 and is set only when
                    ' its table has a row. An empty table therefore acts as an amount of zero in
                    ' the tests that follow, and those tests use strict greater-than or "<> 0"
                    ' comparisons, so such a table leaves its form out.
                    Dim SashihikiShihonTotal As Decimal
                    Dim KojoSotokuTotal1 As Decimal
                    Dim GengakuForeignHojinZeigakuCalc As Decimal
                    Dim TokiKojoForeignHojinZeigakuCalc As Decimal
                    Dim TotalYoyugakuTokiShiyogaku As Decimal
                    Dim TotalYoyugakuTokiShiyogakuSoto As Decimal
                    Dim TotalYoyugakuYokukiKurikoshigaku As Decimal
                    Dim TokiKojoGendogakuOverTokishiyogaku As Decimal
                    Dim TokiKojoGendogakuOverTokishiyogakuSoto As Decimal
                    Dim TokiKojoGendogakuOverYokukiKurikoshigaku As Decimal
                    Dim TotalSubYoyugakuTokiShiyogaku As Decimal
                    Dim TotalSubYoyugakuYokukiKurikoshigaku As Decimal
                    Dim TokiSubYoyugakuTokiShiyogaku As Decimal
                    Dim TokiSubYoyugakuYokukiKurikoshigaku As Decimal
                    Dim TokiKojoKingaku As Decimal
                    Dim ChihoForeignZeiKojogaku As Decimal
                    Dim TotalDofukenZei As Decimal
                    Dim TotalShichosonZei As Decimal
                    Dim NofuKojoForeignHojinZeigaku As Decimal
                    Dim MinashiKojoForeignHojinZeigaku As Decimal
                    Dim GengakuNofuKojoForeignHojinZeigaku As Decimal
                    Dim GengakuMinashiKojoForeignHojinZeigaku As Decimal
                    Dim SpecialKenkyuGaku As Decimal
                    Dim YokukiChokaTotalYokukiKurikoshi As Decimal
                    Dim KoyoshaKokunaiKyuyoShiharaiGaku As Decimal
                    Dim SubtotalZenkiKurikoshiGaku As Decimal
                    Dim TokiKojoKanogaku As Decimal
                    Dim ChushoKikaiShutokuKojoKanogakuZenkiKei As Decimal
                    Dim ChushoKikaiShutokuChokaKoseigakuZenkiKei As Decimal
                    Dim OkinawaKikaishutokuKojoKanogakuZenkiKei As Decimal
                    Dim OkinawaKikaishutokuChokaKoseigakuZenkiKei As Decimal
                    Dim ChushoTokuteiKeieiKojoKojoKanogakuZenkiKei As Decimal
                    Dim ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei As Decimal
                    Dim KyuyoUpKojoKanogakuZenkiKei As Decimal
                    Dim KyuyoChokaKoseigakuZenkiKei As Decimal
                    Dim SangyoKyosoryokuHandotaiKojoKanogakuZenkiKei As Decimal
                    Dim SangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei As Decimal
                    Dim SangyoKyosoryokuTokuteiKojoKanogakuZenkiKei As Decimal
                    Dim SangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei As Decimal
                    Dim FukkoSangyoKikaiShutokuKojoKanogakuZenkiKei As Decimal
                    Dim FukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei As Decimal
                    Dim MisumiKessonGakuTotal As Decimal
                    Dim TokiKessonGaku As Decimal
                    ' SelectKbn starts as "", which matches neither "0" nor "1". An empty
                    ' M_HtsB07x03 therefore keeps B07x03 out, whatever the two TokiKojoGaku
                    ' amounts would have been.
                    Dim SelectKbn As String = ""
                    Dim KoseiTokiKojoGaku As Decimal
                    Dim SaiseiTokiKojoGaku As Decimal
                    Dim TokiKojoGaku As Decimal
                    Dim EkikinFusannyuGaku As Decimal
                    Dim ShahoSonkinGaku As Decimal
                    Dim NogyoTokuKojoGaku As Decimal
                    Dim TokuteiKikinSonkinGaku As Decimal
                    Dim TokiKuriireTotal As Decimal
                    Dim ToukiKuriireGaku As Decimal
                    Dim TokiKuriireGaku As Decimal
                    Dim OtherKifuGakuTotal As Decimal
                    Dim KoekiKifuGakuTotal As Decimal
                    Dim TokiSonkinSannyuGaku As Decimal
                    Dim TokiEkikinSannyuGaku As Decimal
                    Dim RiekiChoseiTokiEkikinSannyuGaku As Decimal
                    Dim SonshitsuChoseiTokiSonkinSannyuGaku As Decimal
                    Dim BokaShisanGaku1 As Decimal
                    Dim ShutokuZaisanZanGaku1 As Decimal
                    Dim BokaShisanGaku2 As Decimal
                    Dim ToshoChoseiZaisanzangaku As Decimal
                    Dim BokaShisanGaku3 As Decimal
                    Dim ShishutsuTotal As Decimal
                    Dim ShutokuGaku As Decimal
                    Dim SashihikiShutokuGaku As Decimal
                    Dim ShutokuGaku2 As Decimal
                    Dim KyuKokugaiLeaseShutokuGaku As Decimal
                    Dim KyuLeaseShutokuGaku As Decimal
                    Dim LeaseShutokuGaku As Decimal
                    Dim KintoShishutsuTotal As Decimal
                    Dim IchijiShishutsuTotal As Decimal
                    Dim TokiShutokuGakuTotal As Decimal
                    Dim SonshitsuGakuTotal As Decimal
                    Dim SaigaiTokiKuriireGaku As Decimal
                    Dim EkikinSannyuGaku As Decimal
                    Dim KimatsuSaigaiTokubetsuZandaka As Decimal
                    Dim KampuKingaku As Decimal
                    Dim KampuTotal As Decimal

                    ' This tree-state service call is made on every selector-1 call. Unlike
                    ' ikkatsuPrintOutData, its result is not kept in a field, so each call fetches
                    ' the check state again for the literal screen key passed below.
                    Dim _treeBase As New Jalnorex.Pap05.Framework.UI.ServiceGateway.FwkTreeBaseLogicGW
                    ' aBuf must not be Nothing, because its Length is read straight away in the
                    ' loop that follows. The node keys searched for are literal strings, and the
                    ' comparison is ordinal.
                    Dim aBuf() As Jalnorex.Pap05.Framework.Data.TreeBaseData = _treeBase.GetCheckState(userContext, "frmHtsShinkokushoInput")
                    Dim FrmHtsB03x01Index As Integer = 0
                    ' The index keeps 0 when no node has this key. That is the same value a match
                    ' at the first position gives, so the two cases cannot be told apart
                    ' afterwards.
                    For zz As Integer = 0 To (aBuf.Length - 1)
                        If aBuf(zz).NodeKey = "frmHtsB03x01" Then
                            FrmHtsB03x01Index = zz
                            Exit For
                        End If
                    Next

                    Dim FrmHtsFuhyoDozoku As Integer = 0
                    ' This is the same search for a second key. Exit For keeps the first match
                    ' when the key appears more than once.
                    For zz As Integer = 0 To (aBuf.Length - 1)
                        If aBuf(zz).NodeKey = "frmHtsFuhyoDozoku" Then
                            FrmHtsFuhyoDozoku = zz
                            Exit For
                        End If
                    Next

                    If .HtsB02Data.M_HtsB02.Rows.Count > 0 Then
                        HanteiResult = .HtsB02Data.M_HtsB02(0).HanteiResult
                    End If

                    ' Only row 0 is read from each of these tables. Any further rows are ignored,
                    ' so a second row with larger amounts cannot change the outcome of the tests
                    ' below.
                    If .HtsB05x01fData.M_HtsB05x01f.Rows.Count > 0 Then
                        KishuShihonTotal = .HtsB05x01fData.M_HtsB05x01f(0).KishuShihonTotal
                        SashihikiShihonTotal = .HtsB05x01fData.M_HtsB05x01f(0).SashihikiShihonTotal
                    End If

                    If .HtsB06x01Data.M_HtsB06x01.Rows.Count > 0 Then
                        KojoSotokuTotal1 = .HtsB06x01Data.M_HtsB06x01(0).KojoShotokuTotal1
                    End If

                    ' Count on a typed DataTable and Rows.Count give the same number, and both
                    ' forms appear in this method. Switching one for the other changes nothing.
                    If 0 < .HtsB06x02x02Data.M_HtsB06x02x02.Count Then
                        GengakuForeignHojinZeigakuCalc = .HtsB06x02x02Data.M_HtsB06x02x02(0).GengakuForeignHojinZeigakuCalc
                        TokiKojoForeignHojinZeigakuCalc = .HtsB06x02x02Data.M_HtsB06x02x02(0).TokiKojoForeignHojinZeigakuCalc
                    End If

                    If 0 < .HtsB06x03Data.M_HtsB06x03.Count Then
                        TotalYoyugakuTokiShiyogaku = .HtsB06x03Data.M_HtsB06x03(0).TotalYoyugakuTokiShiyogaku
                        TotalYoyugakuTokiShiyogakuSoto = .HtsB06x03Data.M_HtsB06x03(0).TotalYoyugakuTokiShiyogakuSoto
                        TotalYoyugakuYokukiKurikoshigaku = .HtsB06x03Data.M_HtsB06x03(0).TotalYoyugakuYokukiKurikoshigaku
                        TokiKojoGendogakuOverTokishiyogaku = .HtsB06x03Data.M_HtsB06x03(0).TokiKojoGendogakuOverTokishiyogaku
                        TokiKojoGendogakuOverTokishiyogakuSoto = .HtsB06x03Data.M_HtsB06x03(0).TokiKojoGendogakuOverTokishiyogakuSoto
                        TokiKojoGendogakuOverYokukiKurikoshigaku = .HtsB06x03Data.M_HtsB06x03(0).TokiKojoGendogakuOverYokukiKurikoshigaku
                        TotalSubYoyugakuTokiShiyogaku = .HtsB06x03Data.M_HtsB06x03(0).TotalSubYoyugakuTokiShiyogaku
                        TotalSubYoyugakuYokukiKurikoshigaku = .HtsB06x03Data.M_HtsB06x03(0).TotalSubYoyugakuYokukiKurikoshigaku
                        TokiSubYoyugakuTokiShiyogaku = .HtsB06x03Data.M_HtsB06x03(0).TokiSubYoyugakuTokiShiyogaku
                        TokiSubYoyugakuYokukiKurikoshigaku = .HtsB06x03Data.M_HtsB06x03(0).TokiSubYoyugakuYokukiKurikoshigaku
                    End If

                    ' TokiKojoKingaku and ChihoForeignZeiKojogaku feed only the B06x02 test. A
                    ' positive value in either one adds B06x02 even when the B06x03 flag is clear.
                    If 0 < .HtsB06x02Data.M_HtsB06x02.Count Then
                        TokiKojoKingaku = .HtsB06x02Data.M_HtsB06x02(0).TokiKojoKingaku
                        ChihoForeignZeiKojogaku = .HtsB06x02Data.M_HtsB06x02(0).ChihoForeignZeiKojogaku
                    End If

                    ' These two totals from M_HtsB06x03fx01 decide B06x03fx01 on their own. That
                    ' form does not depend on Is_HtsB06x03_Meisai, so it can print without B06x03.
                    If 0 < .HtsB06x03fx01Data.M_HtsB06x03fx01.Count Then
                        TotalDofukenZei = .HtsB06x03fx01Data.M_HtsB06x03fx01(0).TotalDofukenZei
                        TotalShichosonZei = .HtsB06x03fx01Data.M_HtsB06x03fx01(0).TotalShichosonZei
                    End If

                    ' These four amounts from M_HtsB06x04 are tested only for B06x04. Any one
                    ' above zero adds B06x04, and negative values do not count.
                    If 0 < .HtsB06x04Data.M_HtsB06x04.Count Then
                        NofuKojoForeignHojinZeigaku = .HtsB06x04Data.M_HtsB06x04(0).NofuKojoForeignHojinZeigaku
                        MinashiKojoForeignHojinZeigaku = .HtsB06x04Data.M_HtsB06x04(0).MinashiKojoForeignHojinZeigaku
                        GengakuNofuKojoForeignHojinZeigaku = .HtsB06x04Data.M_HtsB06x04(0).GengakuNofuKojoForeignHojinZeigaku
                        GengakuMinashiKojoForeignHojinZeigaku = .HtsB06x04Data.M_HtsB06x04(0).GengakuMinashiKojoForeignHojinZeigaku
                    End If

                    ' SpecialKenkyuGaku opens the B06x12 route, which also sets the B06x11 and
                    ' B06x07 flags. Like the other research routes, it takes effect only when
                    ' blnAoiroShinkokuKbn is True.
                    If 0 < .HtsB06x12Data.M_HtsB06x12.Count Then
                        SpecialKenkyuGaku = .HtsB06x12Data.M_HtsB06x12(0).SpecialKenkyuGaku
                    End If

                    'HtsB06x15Data
                    If .HtsB06x15Data.M_HtsB06x15.Rows.Count > 0 Then
                        YokukiChokaTotalYokukiKurikoshi = .HtsB06x15Data.M_HtsB06x15(0).YokukiChokaTotalYokukiKurikoshi
                    End If

                    'HtsB06x24f1Data
                    If .HtsB06x24f1Data.M_HtsB06x24f1.Rows.Count > 0 Then
                        KoyoshaKokunaiKyuyoShiharaiGaku = .HtsB06x24f1Data.M_HtsB06x24f1(0).KoyoshaKokunaiKyuyoShiharaiGaku
                        SubtotalZenkiKurikoshiGaku = .HtsB06x24f1Data.M_HtsB06x24f1(0).SubtotalZenkiKurikoshiGaku
                    End If

                    'HtsTokubetsuKojoMeisaiData 
                    If .HtsTokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisai.Rows.Count > 0 Then
                        ' TokiKojoKanogaku from M_HtsTokubetsuKojoMeisai feeds only B06x06.
                        ' B06x06f reads M_HtsChokaKoseigakuMeisai instead, so either of the two
                        ' forms can print without the other.
                        TokiKojoKanogaku = .HtsTokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisai(0).TokiKojoKanogaku
                    End If

                    '特別控除額の計算に関する明細書
                    If .HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisai.Count > 0 Then
                        ' The inner With rebinds the leading dot to row 0 of
                        ' M_HtsChokaKoseigakuMeisai until its End With. After that, the outer
                        ' conditionData binding applies again.
                        With .HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisai(0)
                            ChushoKikaiShutokuKojoKanogakuZenkiKei = .ChushoKikaiShutokuKojoKanogakuZenkiKei
                            ChushoKikaiShutokuChokaKoseigakuZenkiKei = .ChushoKikaiShutokuChokaKoseigakuZenkiKei
                            OkinawaKikaishutokuKojoKanogakuZenkiKei = .OkinawaKikaishutokuKojoKanogakuZenkiKei
                            OkinawaKikaishutokuChokaKoseigakuZenkiKei = .OkinawaKikaishutokuChokaKoseigakuZenkiKei
                            ChushoTokuteiKeieiKojoKojoKanogakuZenkiKei = .ChushoTokuteiKeieiKojoKojoKanogakuZenkiKei
                            ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei = .ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei
                            KyuyoUpKojoKanogakuZenkiKei = .KyuyoUpKojoKanogakuZenkiKei
                            KyuyoChokaKoseigakuZenkiKei = .KyuyoChokaKoseigakuZenkiKei
                            SangyoKyosoryokuHandotaiKojoKanogakuZenkiKei = .SangyoKyosoryokuHandotaiKojoKanogakuZenkiKei
                            SangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei = .SangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei
                            SangyoKyosoryokuTokuteiKojoKanogakuZenkiKei = .SangyoKyosoryokuTokuteiKojoKanogakuZenkiKei
                            SangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei = .SangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei
                            FukkoSangyoKikaiShutokuKojoKanogakuZenkiKei = .FukkoSangyoKikaiShutokuKojoKanogakuZenkiKei
                            FukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei = .FukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei
                        End With
                    End If

                    'HtsB07x01Data
                    If .HtsB07x01Data.M_HtsB07x01.Rows.Count > 0 Then
                        ' Either B07x01 amount above zero adds B07x01. The two values are tested
                        ' separately, not summed, so a negative MisumiKessonGakuTotal does not
                        ' cancel a positive TokiKessonGaku.
                        MisumiKessonGakuTotal = .HtsB07x01Data.M_HtsB07x01(0).MisumiKessonGakuTotal
                        TokiKessonGaku = .HtsB07x01Data.M_HtsB07x01(0).TokiKessonGaku
                    End If

                    'HtsB07x03
                    If .HtsB07x03Data.M_HtsB07x03.Rows.Count > 0 Then
                        SelectKbn = .HtsB07x03Data.M_HtsB07x03(0).SelectKbn
                        KoseiTokiKojoGaku = .HtsB07x03Data.M_HtsB07x03(0).KoseiTokiKojoGaku
                        SaiseiTokiKojoGaku = .HtsB07x03Data.M_HtsB07x03(0).SaiseiTokiKojoGaku
                    End If

                    'HtsB07x04Data
                    If .HtsB07x04Data.M_HtsB07x04.Rows.Count > 0 Then
                        TokiKojoGaku = .HtsB07x04Data.M_HtsB07x04(0).TokiKojoGaku
                    End If

                    'HtsB08x01Data
                    If .HtsB08x01Data.M_HtsB08x01.Rows.Count > 0 Then
                        EkikinFusannyuGaku = .HtsB08x01Data.M_HtsB08x01(0).EkikinFusannyuGaku
                    End If

                    'HtsB10x08Data 
                    If .HtsB10x08Data.M_HtsB10x08.Count > 0 Then
                        ' ShahoSonkinGaku and NogyoTokuKojoGaku come from row 0 of M_HtsB10x08.
                        ' The third B10x08 operand is summed over the meisai table in the loop
                        ' that follows.
                        ShahoSonkinGaku = .HtsB10x08Data.M_HtsB10x08(0).ShahoSonkinGaku
                        NogyoTokuKojoGaku = .HtsB10x08Data.M_HtsB10x08(0).NogyoTokuKojoGaku
                    End If

                    'HtsB10x08Meisai
                    For Each Meisai As HtsB10x08MeisaiData.M_HtsB10x08MeisaiRow In .HtsB10x08MeisaiData.M_HtsB10x08Meisai
                        TokuteiKikinSonkinGaku += Meisai.TokuteiKikinSonkinGaku
                    Next

                    'HtsB11x01Data
                    If .HtsB11x01Data.M_HtsB11x01.Rows.Count > 0 Then
                        TokiKuriireTotal = .HtsB11x01Data.M_HtsB11x01(0).TokiKuriireTotal
                    End If

                    'HtsB11x01x02Data
                    If .HtsB11x01x02Data.M_HtsB11x01x02.Rows.Count > 0 Then
                        ' ToukiKuriireGaku, from M_HtsB11x01x02, and TokiKuriireGaku, from
                        ' M_HtsB11x02, differ by one letter and gate different forms.
                        ' TokiKuriireTotal, from M_HtsB11x01, is a third value. Each one decides
                        ' only its own B11 form.
                        ToukiKuriireGaku = .HtsB11x01x02Data.M_HtsB11x01x02(0).ToukiKuriireGaku
                    End If

                    'HtsB11x02Data
                    If .HtsB11x02Data.M_HtsB11x02.Rows.Count > 0 Then
                        TokiKuriireGaku = .HtsB11x02Data.M_HtsB11x02(0).TokiKuriireGaku
                    End If

                    'HtsB14x02Data 
                    If .HtsB14x02Data.M_HtsB14x02.Rows.Count > 0 Then
                        ' Either total above zero adds B14x02. That code maps to the class
                        ' HtsB14x02EditControl rather than an Edit name.
                        OtherKifuGakuTotal = .HtsB14x02Data.M_HtsB14x02(0).OtherKifuGakuTotal
                        KoekiKifuGakuTotal = .HtsB14x02Data.M_HtsB14x02(0).KoekiKifuGakuTotal
                    End If

                    'HtsB14x06Data
                    If 0 < .HtsB14x06Data.M_HtsB14x06.Count Then
                        ' These four amounts from M_HtsB14x06 are tested only for B14x06. Any one
                        ' above zero adds the form.
                        TokiSonkinSannyuGaku = .HtsB14x06Data.M_HtsB14x06(0).TokiSonkinSannyuGaku
                        TokiEkikinSannyuGaku = .HtsB14x06Data.M_HtsB14x06(0).TokiEkikinSannyuGaku
                        RiekiChoseiTokiEkikinSannyuGaku = .HtsB14x06Data.M_HtsB14x06(0).RiekiChoseiTokiEkikinSannyuGaku
                        SonshitsuChoseiTokiSonkinSannyuGaku = .HtsB14x06Data.M_HtsB14x06(0).SonshitsuChoseiTokiSonkinSannyuGaku
                    End If

                    'HtsB14x09
                    If .HtsB14x09Data.M_HtsB14x09.Rows.Count > 0 Then
                        ' These five amounts from M_HtsB14x09 are tested only for B14x09. Any one
                        ' above zero adds the form, and each is compared on its own.
                        BokaShisanGaku1 = .HtsB14x09Data.M_HtsB14x09(0).BokaShisanGaku1
                        ShutokuZaisanZanGaku1 = .HtsB14x09Data.M_HtsB14x09(0).ShutokuZaisanZanGaku1
                        BokaShisanGaku2 = .HtsB14x09Data.M_HtsB14x09(0).BokaShisanGaku2
                        ToshoChoseiZaisanzangaku = .HtsB14x09Data.M_HtsB14x09(0).ToshoChoseiZaisanzangaku
                        BokaShisanGaku3 = .HtsB14x09Data.M_HtsB14x09(0).BokaShisanGaku3
                    End If

                    'HtsB15Data
                    If .HtsB15Data.M_HtsB15.Rows.Count > 0 Then
                        ShishutsuTotal = .HtsB15Data.M_HtsB15(0).ShishutsuTotal
                    End If

                    'HtsB16x01Data
                    If .HtsB16x01Data.M_HtsB16x01.Rows.Count > 0 Then
                        ' ShutokuGaku here is the B16x01 amount. The column of the same name in
                        ' M_HtsB16x02 goes into ShutokuGaku2, so the B16x01 and B16x02 tests read
                        ' different tables even though the column names match.
                        ShutokuGaku = .HtsB16x01Data.M_HtsB16x01(0).ShutokuGaku
                        SashihikiShutokuGaku = .HtsB16x01Data.M_HtsB16x01(0).SashihikiShutokuGaku
                    End If

                    'HtsB16x02Data 
                    If .HtsB16x02Data.M_HtsB16x02.Rows.Count > 0 Then
                        ShutokuGaku2 = .HtsB16x02Data.M_HtsB16x02(0).ShutokuGaku
                    End If

                    'HtsB16x04Data
                    If .HtsB16x04Data.M_HtsB16x04.Rows.Count > 0 Then
                        ' These three lease amounts from M_HtsB16x04 gate only B16x04. Any one
                        ' above zero adds the form.
                        KyuKokugaiLeaseShutokuGaku = .HtsB16x04Data.M_HtsB16x04(0).KyuKokugaiLeaseShutokuGaku
                        KyuLeaseShutokuGaku = .HtsB16x04Data.M_HtsB16x04(0).KyuLeaseShutokuGaku
                        LeaseShutokuGaku = .HtsB16x04Data.M_HtsB16x04(0).LeaseShutokuGaku
                    End If

                    'HtsB16x06Data
                    If .HtsB16x06Data.M_HtsB16x06.Rows.Count > 0 Then
                        ' Either of these M_HtsB16x06 totals above zero adds B16x06. They are
                        ' tested separately, not summed.
                        KintoShishutsuTotal = .HtsB16x06Data.M_HtsB16x06(0).KintoShishutsuTotal
                        IchijiShishutsuTotal = .HtsB16x06Data.M_HtsB16x06(0).IchijiShishutsuTotal
                    End If

                    'HtsB16x07Data
                    If .HtsB16x07Data.M_HtsB16x07.Rows.Count > 0 Then
                        TokiShutokuGakuTotal = .HtsB16x07Data.M_HtsB16x07(0).TokiShutokuGakuTotal
                    End If

                    'HtsB16x08Data
                    Dim Is_HtsB16x08 As Boolean = False
                    ' A single row with a positive ShutokuKingakuTotal is enough. The loop does
                    ' not stop early, but the result is the same.
                    If 0 <> .HtsB16x08Data.M_HtsB16x08.Count Then
                        For I As Integer = 0 To .HtsB16x08Data.M_HtsB16x08.Count - 1
                            If NullReplace.NDec(.HtsB16x08Data.M_HtsB16x08(I).ShutokuKingakuTotal) > 0 Then
                                Is_HtsB16x08 = True
                            End If
                        Next
                    End If

                    'HtsB16x10Data 
                    Dim Is_HtsB16x10 As Boolean = False
                    Dim Is_HtsB16x10F As Boolean = False
                    If 0 <> .HtsB16x10MeisaiData.M_HtsB16x10Meisai.Count Then
                        ' The two flags are independent. One row can set either flag or both.
                        For I As Integer = 0 To .HtsB16x10MeisaiData.M_HtsB16x10Meisai.Rows.Count - 1
                            ' TokiSonkinKeirigaku sets the plain flag, and
                            ' SonkinChokaZenkiKurikoshigaku sets the F flag. Either flag alone is
                            ' enough to add B16x10 further down.
                            If NullReplace.NDec(.HtsB16x10MeisaiData.M_HtsB16x10Meisai(I).TokiSonkinKeirigaku) > 0 Then
                                Is_HtsB16x10 = True
                            End If
                            If NullReplace.NDec(.HtsB16x10MeisaiData.M_HtsB16x10Meisai(I).SonkinChokaZenkiKurikoshigaku) > 0 Then
                                Is_HtsB16x10F = True
                            End If
                        Next
                    End If

                    'HtsSaigaiSonshitsuResultData
                    If .HtsSaigaiSonshitsuResultData.M_HtsSaigaiSonshitsu.Count > 0 Then
                        SonshitsuGakuTotal = NullReplace.NDec(.HtsSaigaiSonshitsuResultData.M_HtsSaigaiSonshitsu(0).SonshitsuGakuTotal)
                    End If

                    'HtsSaigaiSonkinResultData
                    If .HtsSaigaiSonkinResultData.M_HtsSaigaiSonkin.Count > 0 Then
                        ' SaigaiTokiKuriireGaku reads the TokiKuriireGaku column of the Saigai
                        ' sonkin table. It is kept apart from the TokiKuriireGaku of M_HtsB11x02
                        ' and gates only the Saigai sonkin form.
                        SaigaiTokiKuriireGaku = NullReplace.NDec(.HtsSaigaiSonkinResultData.M_HtsSaigaiSonkin(0).TokiKuriireGaku)
                    End If

                    'HtsSaigaiEkikinResultData 
                    If .HtsSaigaiEkikinResultData.M_HtsSaigaiEkikin.Count > 0 Then
                        EkikinSannyuGaku = NullReplace.NDec(.HtsSaigaiEkikinResultData.M_HtsSaigaiEkikin(0).EkikinSannyuGaku)
                        KimatsuSaigaiTokubetsuZandaka = NullReplace.NDec(.HtsSaigaiEkikinResultData.M_HtsSaigaiEkikin(0).KimatsuSaigaiTokubetsuZandaka)
                    End If

                    'HtsKampuSeikyushoData
                    If .HtsKampuSeikyushoData.M_HtsKampuSeikyusho.Rows.Count > 0 Then
                        ' KampuKingaku from M_HtsKampuSeikyusho gates the ordinary refund form.
                        ' The Saigai refund forms use KampuTotal from a different table, so either
                        ' kind can print without the other.
                        KampuKingaku = .HtsKampuSeikyushoData.M_HtsKampuSeikyusho(0).KampuKingaku
                    End If

                    'HtsSaigaiKampuSeikyuResultData
                    If .HtsSaigaiKampuSeikyuResultData.M_HtsSaigaiKampuSeikyu.Count > 0 Then
                        ' When this table has any row at all, row 0 is read, and row 1 is read
                        ' when it exists. The two refund amounts are added before the test. For
                        ' example, 50,000 and -50,000 give 0, which keeps both disaster refund
                        ' forms out.
                        KampuTotal = NullReplace.NDec(.HtsSaigaiKampuSeikyuResultData.M_HtsSaigaiKampuSeikyu(0).KampuKingaku)
                        If .HtsSaigaiKampuSeikyuResultData.M_HtsSaigaiKampuSeikyu.Count > 1 Then
                            KampuTotal += NullReplace.NDec(.HtsSaigaiKampuSeikyuResultData.M_HtsSaigaiKampuSeikyu(1).KampuKingaku)
                        End If
                    End If

                    ' For the corporate selector, B01, B01Jiyo, B04, B05x01 and B05x02 always
                    ' print. Every other corporate form is conditional.
                    dom.Add(GroupCode_HtsHojinB01)
                    ' B01 and its Jiyo companion are added before any test runs, so every
                    ' selector-1 list starts with these two codes in this order.
                    dom.Add(GroupCode_HtsHojinB01Jiyo)
                    ' B02 goes in only when TeishutsuKbn is "0".
                    If TeishutsuKbn = ChushoHojin Then
                        ' The B03x01 pair also requires TeishutsuKbn "0", the same value
                        ' ChushoHojin holds. Whenever the pair is added, B02 has therefore already
                        ' been added before it.
                        dom.Add(GroupCode_HtsHojinB02)
                    End If

                    ' B03x01 and B03x01f come as a pair and need three things at once:
                    ' KaisanKeigenKbn "0" or "1", TeishutsuKbn "0", and HanteiResult "0". Without
                    ' a B02 row, HanteiResult keeps its initial value and the pair stays out.
                    If KaisanKeigenKbn.Equals(HojinKbnHutsu) OrElse KaisanKeigenKbn.Equals(HojinKbnKoeki) Then
                        If TeishutsuKbn.Equals(HojinKbnHutsu) AndAlso HanteiResult.Equals("0") Then
                            dom.Add(GroupCode_HtsHojinB03x01)
                            dom.Add(GroupCode_HtsHojinB03x01f)
                        End If
                    End If

                    ' B04 is unconditional. Its position in the array depends on what was added
                    ' before it: index 2 with neither B02 nor the pair, index 3 with B02 alone,
                    ' and index 5 with B02 and the B03x01 pair.
                    dom.Add(GroupCode_HtsHojinB04)

                    ' B05x01f needs either capital total above zero.
                    dom.Add(GroupCode_HtsHojinB05x01)
                    ' For example, KishuShihonTotal 0 with SashihikiShihonTotal 1 adds B05x01f
                    ' right after B05x01. When both are zero or negative, B05x01 is followed
                    ' directly by B05x02.
                    If KishuShihonTotal > 0 OrElse SashihikiShihonTotal > 0 Then
                        dom.Add(GroupCode_HtsHojinB05x01f)
                    End If

                    dom.Add(GroupCode_HtsHojinB05x02)

                    ' B06x01 takes KojoShotokuTotal1 from the B06x01 table. The local is spelled
                    ' KojoSotokuTotal1, so search by the column name when tracing it.
                    If KojoSotokuTotal1 > 0 Then
                        dom.Add(GroupCode_HtsHojinB06x01)
                    End If

                    '繰越控除限度額の計算
                    Dim Is_HtsB06x03_Meisai As Boolean = False
                    ' Any one of these ten amounts above zero sets the flag. The flag also forces
                    ' B06x02, so B06x03 never prints without B06x02.
                    If 0 < TotalYoyugakuTokiShiyogaku OrElse 0 < TotalYoyugakuTokiShiyogakuSoto OrElse 0 < TotalYoyugakuYokukiKurikoshigaku OrElse
                       0 < TokiKojoGendogakuOverTokishiyogaku OrElse 0 < TokiKojoGendogakuOverTokishiyogakuSoto OrElse 0 < TokiKojoGendogakuOverYokukiKurikoshigaku OrElse
                       0 < TotalSubYoyugakuTokiShiyogaku OrElse 0 < TotalSubYoyugakuYokukiKurikoshigaku OrElse 0 < TokiSubYoyugakuTokiShiyogaku OrElse 0 < TokiSubYoyugakuYokukiKurikoshigaku Then
                        Is_HtsB06x03_Meisai = True
                    End If

                    ' B06x02 prints on a positive amount in either field or on the B06x03 flag.
                    ' Zero or negative amounts with the flag clear keep it out.
                    If 0 < TokiKojoKingaku OrElse 0 < ChihoForeignZeiKojogaku OrElse Is_HtsB06x03_Meisai Then
                        dom.Add(GroupCode_HtsHojinB06x02)
                    End If

                    ' B06x02x02 has its own two amounts and does not test the B06x02 condition. It
                    ' can therefore be listed without B06x02.
                    If 0 < GengakuForeignHojinZeigakuCalc OrElse 0 < TokiKojoForeignHojinZeigakuCalc Then
                        dom.Add(GroupCode_HtsHojinB06x02x02)
                    End If

                    If Is_HtsB06x03_Meisai Then
                        dom.Add(GroupCode_HtsHojinB06x03)
                    End If

                    ' B06x03fx01 is decided by the two tax totals alone. Is_HtsB06x03_Meisai plays
                    ' no part here.
                    If 0 < TotalDofukenZei OrElse 0 < TotalShichosonZei Then
                        dom.Add(GroupCode_HtsHojinB06x03fx01)
                    End If

                    If 0 < NofuKojoForeignHojinZeigaku OrElse 0 < MinashiKojoForeignHojinZeigaku OrElse 0 < GengakuNofuKojoForeignHojinZeigaku OrElse 0 < GengakuMinashiKojoForeignHojinZeigaku Then
                        dom.Add(GroupCode_HtsHojinB06x04)
                    End If

                    ' Three routes feed these flags, and all need the blue-return flag.
                    ' ShikenKenkyuhiChohyoKbn "1" with positive ShikenKenkyuhi sets B06x09, B06x11
                    ' and B06x07. A positive SpecialKenkyuGaku sets B06x12, B06x11 and B06x07.
                    ' ShikenKenkyuhiChohyoKbn "2" adds B06x10 and sets B06x11. A form reached by
                    ' two routes still prints once.
                    Dim Is_HtsB06x11 As Boolean = False
                    Dim Is_HtsB06x07 As Boolean = False
                    Dim Is_HtsB06x09 As Boolean = False
                    Dim Is_HtsB06x12 As Boolean = False
                    If blnAoiroShinkokuKbn AndAlso ShikenKenkyuhiChohyoKbn.Equals("1") AndAlso 0 < ShikenKenkyuhi Then
                        Is_HtsB06x09 = True
                        Is_HtsB06x11 = True
                        Is_HtsB06x07 = True
                    End If

                    If blnAoiroShinkokuKbn AndAlso 0 < SpecialKenkyuGaku Then
                        Is_HtsB06x12 = True
                        Is_HtsB06x11 = True
                        Is_HtsB06x07 = True
                    End If

                    ' Word-processor forms sit at fixed points in the batch. This one falls
                    ' between B06x04 and B06x06.
                    If CheckWordProcesserOutput(conditionData, HtsWB06x05x02Edit) Then
                        dom.Add(GroupCode_HtsHojinWB06x05x02)
                    End If

                    If blnAoiroShinkokuKbn AndAlso 0 < TokiKojoKanogaku Then
                        dom.Add(GroupCode_HtsHojinB06x06)
                    End If

                    If blnAoiroShinkokuKbn Then
                        ' Each test adds a pair of amounts before comparing with zero, so a pair
                        ' that cancels keeps B06x06f out. For example, 300,000 and -300,000 sum to
                        ' 0 and add no form, while 300,000 and 0 sum to 300,000 and add it.
                        If 0 < ChushoKikaiShutokuKojoKanogakuZenkiKei + ChushoKikaiShutokuChokaKoseigakuZenkiKei OrElse
                           0 < OkinawaKikaishutokuKojoKanogakuZenkiKei + OkinawaKikaishutokuChokaKoseigakuZenkiKei OrElse
                           0 < ChushoTokuteiKeieiKojoKojoKanogakuZenkiKei + ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei OrElse
                           0 < KyuyoUpKojoKanogakuZenkiKei + KyuyoChokaKoseigakuZenkiKei OrElse
                           0 < SangyoKyosoryokuHandotaiKojoKanogakuZenkiKei + SangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei OrElse
                           0 < SangyoKyosoryokuTokuteiKojoKanogakuZenkiKei + SangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei OrElse
                           0 < FukkoSangyoKikaiShutokuKojoKanogakuZenkiKei + FukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei Then
                            dom.Add(GroupCode_HtsHojinB06x06f)
                        End If
                    End If

                    ' B06x07 needs one of the research routes and is left out when ChushoKigyoKbn
                    ' is set on the client row.
                    If Is_HtsB06x07 AndAlso Not blnChushoKigyoKbn Then
                        dom.Add(GroupCode_HtsHojinB06x07)
                    End If

                    If Is_HtsB06x09 Then
                        dom.Add(GroupCode_HtsHojinB06x09)
                    End If

                    ' B06x11 is set here after the Add for B06x10. The B06x11 check must stay
                    ' after this block, or the "2" route loses B06x11.
                    If blnAoiroShinkokuKbn AndAlso ShikenKenkyuhiChohyoKbn.Equals("2") AndAlso 0 < ShikenKenkyuhi Then
                        dom.Add(GroupCode_HtsHojinB06x10)
                        Is_HtsB06x11 = True
                    End If

                    If Is_HtsB06x11 Then
                        dom.Add(GroupCode_HtsHojinB06x11)
                    End If

                    ' Is_HtsB06x12 was set before B06x07 and B06x09 were added, yet B06x12 is
                    ' added only here, after B06x11. The flags record the decisions, and the order
                    ' of these Add calls fixes the positions in the batch.
                    If Is_HtsB06x12 Then
                        dom.Add(GroupCode_HtsHojinB06x12)
                    End If

                    If blnAoiroShinkokuKbn Then
                        ' DataTable.Compute yields DBNull when there is nothing to sum, and the
                        ' result passes through NullReplace.NDec before the comparison.
                        Dim TmpTokiKojoZenkiKurikoshi As Decimal = NullReplace.NDec(conditionData.HtsB06x15MeisaiData.M_HtsB06x15Meisai.Compute("SUM(ShutokuGaku)", ""))

                        ' Row 0 of M_HtsB06x15 is read directly here, unlike the guarded read
                        ' earlier. Under the blue-return flag that table must therefore hold a
                        ' row, unless one of the first two operands is already positive and OrElse
                        ' skips the read.
                        If 0 < TmpTokiKojoZenkiKurikoshi OrElse 0 < YokukiChokaTotalYokukiKurikoshi OrElse 0 < .HtsB06x15Data.M_HtsB06x15(0).YokukiChokaSubTotalZenkiKurikoshi Then
                            dom.Add(GroupCode_HtsHojinB06x15)
                        End If
                    End If

                    '他の者との取引損益等記載書類
                    If CheckWordProcesserOutput(conditionData, HtsWB06x22Edit) Then
                        dom.Add(GroupCode_HtsHojinWB06x22)
                    End If

                    If blnAoiroShinkokuKbn Then
                        ' This is the same SUM pattern as for B06x15, taken over the ShutokuGaku
                        ' column of M_HtsB06x23Meisai. Only the meisai table is summed. The two
                        ' M_HtsB06x23 fields come from row 0.
                        Dim HtsB06x23ShutokuGaku As Decimal = NullReplace.NDec(conditionData.HtsB06x23MeisaiData.M_HtsB06x23Meisai.Compute("SUM(ShutokuGaku)", ""))
                        ' The same rule applies to M_HtsB06x23. Under the blue-return flag with a
                        ' zero meisai sum, row 0 must exist.
                        If 0 < HtsB06x23ShutokuGaku OrElse
                            0 < .HtsB06x23Data.M_HtsB06x23(0).YokukiTotalYokukiKurikoshigaku OrElse
                            0 < .HtsB06x23Data.M_HtsB06x23(0).YokukiSubTotalZenkiKurikoshigaku Then

                            dom.Add(GroupCode_HtsHojinB06x23)
                        End If
                    End If

                    If blnAoiroShinkokuKbn AndAlso 0 < KoyoshaKokunaiKyuyoShiharaiGaku Then
                        dom.Add(GroupCode_HtsHojinB06x24)
                    End If

                    ' B06x24 needs a positive KoyoshaKokunaiKyuyoShiharaiGaku, while B06x24f1 also
                    ' prints on SubtotalZenkiKurikoshiGaku alone. B06x24f1 can therefore appear
                    ' without B06x24.
                    If blnAoiroShinkokuKbn Then
                        If 0 < KoyoshaKokunaiKyuyoShiharaiGaku OrElse 0 < SubtotalZenkiKurikoshiGaku Then
                            dom.Add(GroupCode_HtsHojinB06x24f1)
                        End If
                    End If

                    ' From B07x01 through WB17x04, none of the tests look at blnAoiroShinkokuKbn.
                    ' A client without that flag can still get every form in this stretch.
                    If MisumiKessonGakuTotal > 0 OrElse TokiKessonGaku > 0 Then
                        dom.Add(GroupCode_HtsHojinB07x01)
                    End If

                    '欠損関連
                    If (SelectKbn = HojinKbnHutsu AndAlso KoseiTokiKojoGaku > 0) OrElse (SelectKbn = HojinKbnKoeki AndAlso SaiseiTokiKojoGaku > 0) Then
                        ' SelectKbn is compared with the HojinKbnHutsu and HojinKbnKoeki values.
                        ' "0" pairs with KoseiTokiKojoGaku and "1" pairs with SaiseiTokiKojoGaku.
                        ' Any other SelectKbn keeps B07x03 out.
                        dom.Add(GroupCode_HtsHojinB07x03)
                    End If

                    If TokiKojoGaku > 0 Then
                        dom.Add(GroupCode_HtsHojinB07x04)
                    End If

                    If EkikinFusannyuGaku > 0 Then
                        dom.Add(GroupCode_HtsHojinB08x01)
                    End If

                    ' These four word-processor checks each scan the output-info table on their
                    ' own. Their order fixes where these forms fall in the batch, between B08x01
                    ' and B10x08.
                    If CheckWordProcesserOutput(conditionData, HtsWB08x02Edit) Then
                        dom.Add(GroupCode_HtsHojinWB08x02)
                    End If
                    If CheckWordProcesserOutput(conditionData, HtsWB09x01Edit) Then
                        dom.Add(GroupCode_HtsHojinWB09x01)
                    End If
                    If CheckWordProcesserOutput(conditionData, HtsWB09x02Edit) Then
                        dom.Add(GroupCode_HtsHojinWB09x02)
                    End If
                    If CheckWordProcesserOutput(conditionData, HtsWB10x06Edit) Then
                        dom.Add(GroupCode_HtsHojinWB10x06)
                    End If

                    ' TokuteiKikinSonkinGaku is the sum over every B10x08 detail row, so negative
                    ' rows can offset a positive one.
                    If ShahoSonkinGaku > 0 OrElse NogyoTokuKojoGaku > 0 OrElse TokuteiKikinSonkinGaku > 0 Then
                        dom.Add(GroupCode_HtsHojinB10x08)
                    End If

                    If TokiKuriireTotal > 0 Then
                        dom.Add(GroupCode_HtsHojinB11x01)
                    End If

                    If ToukiKuriireGaku > 0 Then
                        dom.Add(GroupCode_HtsHojinB11x01x02)
                    End If

                    If TokiKuriireGaku > 0 Then
                        dom.Add(GroupCode_HtsHojinB11x02)
                    End If

                    ' Six more word-processor checks sit between B11x02 and B14x02. Each one is
                    ' independent, so any subset of the six may appear.
                    If CheckWordProcesserOutput(conditionData, HtsWB12x13Edit) Then
                        dom.Add(GroupCode_HtsHojinWB12x13)
                    End If
                    If CheckWordProcesserOutput(conditionData, HtsWB13x01Edit) Then
                        dom.Add(GroupCode_HtsHojinWB13x01)
                    End If
                    If CheckWordProcesserOutput(conditionData, HtsWB13x02Edit) Then
                        dom.Add(GroupCode_HtsHojinWB13x02)
                    End If
                    If CheckWordProcesserOutput(conditionData, HtsWB13x03Edit) Then
                        dom.Add(GroupCode_HtsHojinWB13x03)
                    End If
                    If CheckWordProcesserOutput(conditionData, HtsWB13x04Edit) Then
                        dom.Add(GroupCode_HtsHojinWB13x04)
                    End If
                    If CheckWordProcesserOutput(conditionData, HtsWB13x05Edit) Then
                        dom.Add(GroupCode_HtsHojinWB13x05)
                    End If

                    If OtherKifuGakuTotal > 0 OrElse KoekiKifuGakuTotal > 0 Then
                        dom.Add(GroupCode_HtsHojinB14x02)
                    End If

                    If 0 < TokiSonkinSannyuGaku OrElse 0 < TokiEkikinSannyuGaku OrElse 0 < RiekiChoseiTokiEkikinSannyuGaku OrElse 0 < SonshitsuChoseiTokiSonkinSannyuGaku Then
                        dom.Add(GroupCode_HtsHojinB14x06)
                    End If

                    If BokaShisanGaku1 > 0 OrElse ShutokuZaisanZanGaku1 > 0 OrElse BokaShisanGaku2 > 0 OrElse
                       ToshoChoseiZaisanzangaku > 0 OrElse BokaShisanGaku3 > 0 Then
                        dom.Add(GroupCode_HtsHojinB14x09)
                    End If

                    If 0 < ShishutsuTotal Then
                        dom.Add(GroupCode_HtsHojinB15)
                    End If

                    If ShutokuGaku > 0 OrElse SashihikiShutokuGaku > 0 Then
                        dom.Add(GroupCode_HtsHojinB16x01)
                    End If

                    If ShutokuGaku2 > 0 Then
                        dom.Add(GroupCode_HtsHojinB16x02)
                    End If

                    If KyuKokugaiLeaseShutokuGaku > 0 OrElse KyuLeaseShutokuGaku > 0 OrElse LeaseShutokuGaku > 0 Then
                        dom.Add(GroupCode_HtsHojinB16x04)
                    End If

                    If KintoShishutsuTotal > 0 OrElse IchijiShishutsuTotal > 0 Then
                        dom.Add(GroupCode_HtsHojinB16x06)
                    End If

                    If TokiShutokuGakuTotal > 0 Then
                        dom.Add(GroupCode_HtsHojinB16x07)
                    End If

                    If Is_HtsB16x08 Then
                        dom.Add(GroupCode_HtsHojinB16x08)
                    End If

                    ' WB16x09 falls between B16x08 and B16x10 in the batch.
                    If CheckWordProcesserOutput(conditionData, HtsWB16x09Edit) Then
                        dom.Add(GroupCode_HtsHojinWB16x09)
                    End If

                    ' Because of OrElse, M_HtsB16x10 row 0 is read only when neither detail flag
                    ' is set. In that case the table must hold a row.
                    If Is_HtsB16x10 OrElse Is_HtsB16x10F OrElse 0 < conditionData.HtsB16x10Data.M_HtsB16x10(0).TokiSonkinSanyugaku Then
                        dom.Add(GroupCode_HtsHojinB16x10)
                    End If

                    '外国法人の使用人等への給与の支給額及び所得税額等相当額の控除に関する記載書類
                    If CheckWordProcesserOutput(conditionData, HtsWB17x04Edit) Then
                        dom.Add(GroupCode_HtsHojinWB17x04)
                    End If

                    '欠損金の繰戻しによる還付請求書
                    If blnAoiroShinkokuKbn Then
                        ' The refund request needs the blue-return flag, KaisanKeigenKbn "0" or
                        ' "1", and a positive KampuKingaku. After that, SeisanHojinKbn "1" or "2"
                        ' always adds it, "0" goes through the capital test below, and any other
                        ' value adds nothing.
                        If KaisanKeigenKbn = "0" OrElse KaisanKeigenKbn = "1" Then
                            ' KampuKingaku must be strictly above zero. Zero or a negative amount
                            ' ends the refund checks here, whatever SeisanHojinKbn holds.
                            If KampuKingaku > 0 Then
                                ' These two values skip every capital and size test.
                                If SeisanHojinKbn.Equals(KaisanKbn) OrElse SeisanHojinKbn.Equals(SeisanKbn) Then
                                    dom.Add(GroupCode_HtsKampuSeikyu)
                                ElseIf SeisanHojinKbn.Equals(KaisanSeisanNashiKbn) Then
                                    '資本金の基準額（2020/2/1～2022/1/31終了事業年度は10億円）
                                    Dim IsTsujoKikan As Boolean = False
                                    ' The threshold depends on ToJigyoNendo, not FromJigyoNendo.
                                    ' If ToJigyoNendo falls inside the window tested next, the
                                    ' threshold is 1,000,000,000. Otherwise it is 100,000,000 and
                                    ' IsTsujoKikan is set. Both ends of the window are inclusive.
                                    Dim ShihonkinKijun As Decimal
                                    If DateValue("2020/2/1") <= userContext.Komonsaki.ToJigyoNendo AndAlso userContext.Komonsaki.ToJigyoNendo <= DateValue("2022/1/31") Then
                                        ShihonkinKijun = 1000000000D
                                    Else
                                        ShihonkinKijun = 100000000D
                                        IsTsujoKikan = True
                                    End If
                                    ' Capital equal to the threshold counts as within it, because
                                    ' the test is "not greater than". For example, 100,000,000
                                    ' against the ordinary threshold is within it, and 100,000,001
                                    ' is not. Row 0 of M_CmmKomonsakiInfo and of M_HtsBasicInfo
                                    ' are read directly, so both tables must hold a row on this
                                    ' path.
                                    Dim IsShihonkinKijunIka As Boolean = Not (.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Shihonkin > ShihonkinKijun)
                                    ' True only when HiChushoHojinKbn is exactly the string "0".
                                    ' It matters only when IsTsujoKikan is set.
                                    Dim IsChushoHojin As Boolean = "0".Equals(.HtsBasicInfoData.M_HtsBasicInfo(0).HiChushoHojinKbn)

                                    If HojinKbnHutsu.Equals(TeishutsuKbn) OrElse HojinKbnIryo.Equals(TeishutsuKbn) Then
                                        ' Worked cases for TeishutsuKbn "0" or "4". Capital of
                                        ' 800,000,000 with ToJigyoNendo inside the window is under
                                        ' 1,000,000,000 and qualifies without the HiChushoHojinKbn
                                        ' test. The same capital outside the window exceeds
                                        ' 100,000,000 and qualifies only through
                                        ' FutsuHojinIppanshadanKbn. Capital of 50,000,000 outside
                                        ' the window also needs IsChushoHojin, unless
                                        ' FutsuHojinIppanshadanKbn is set.
                                        If (IsShihonkinKijunIka AndAlso Not IsTsujoKikan) OrElse
                                           (IsShihonkinKijunIka AndAlso IsTsujoKikan AndAlso IsChushoHojin) OrElse
                                           FutsuHojinIppanshadanKbn Then
                                            dom.Add(GroupCode_HtsKampuSeikyu)
                                        End If
                                    Else
                                        ' Every TeishutsuKbn value other than "0" and "4" adds the
                                        ' request with no capital test.
                                        dom.Add(GroupCode_HtsKampuSeikyu)
                                    End If
                                End If
                            End If
                        End If
                    End If

                    ' The disaster forms test "<> 0", so negative totals also add them. Most forms
                    ' above use "> 0" instead.
                    If 0 <> SonshitsuGakuTotal Then
                        dom.Add(GroupCode_HtsSaigaiSonshitsuEdit)
                    End If

                    If 0 <> SaigaiTokiKuriireGaku Then
                        ' SaigaiTokiKuriireGaku alone decides this form. As with the other Saigai
                        ' tests, a negative value adds it.
                        dom.Add(GroupCode_HtsSaigaiSonkinEdit)
                    End If

                    If 0 <> EkikinSannyuGaku OrElse 0 <> KimatsuSaigaiTokubetsuZandaka Then
                        ' Either amount being non-zero adds the Saigai ekikin form. For example,
                        ' EkikinSannyuGaku 0 with KimatsuSaigaiTokubetsuZandaka -1 adds it.
                        dom.Add(GroupCode_HtsSaigaiEkikinEdit)
                    End If

                    ' The disaster refund request and its loss statement are always added
                    ' together.
                    If 0 < KampuTotal Then
                        dom.Add(GroupCode_HtsSaigaiKampuSeikyuEdit)
                        dom.Add(GroupCode_HtsSaigaiKessonEdit)
                    End If

                ElseIf NullReplace.NInt(param(0)) = GroupCode_TekiyogakuMeisai Then
                    ' Row 0 of M_HtsB010Common is read without a count check, so this selector
                    ' needs that row. At most one code comes out of this branch.
                    Dim TekiyogakuTeishutsuKbn As Boolean = .HtsB010CommonData.M_HtsB010Common(0).TekiyogakuTeishutsuKbn
                    ' TekiyogakuTeishutsuKbn is a Boolean column. When it is False, selector 3
                    ' returns an empty array.
                    If TekiyogakuTeishutsuKbn Then
                        dom.Add(GroupCode_HtsTeikiyogakumeisai)
                    End If

                ElseIf NullReplace.NInt(param(0)) = GroupCode_Chiho Then
                    '<地方税申告書>

                    If 0 < conditionData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Rows.Count Then
                        ' Everything from here to the end of this block runs only when at least
                        ' one office row exists. The Nofu forms after the block are added either
                        ' way.
                        Dim JugyoshaSumTotal As Decimal
                        Dim KintowariGaku As Decimal
                        Dim KasanBumpaiChoseiForeignZeigaku, KasanForeignZeigaku, KasanItenShisanJotoRiekiGaku, GenzanJigyoShotokuForeignZeigaku As Decimal
                        Dim GenzanTokuteiHojinHaitoGaku, GenzanTokuteiShintakuBumpaiGaku, GenzanItenShisanJotoSonshitsuGaku, ForeignKizokuShotoku As Decimal
                        Dim HikazeiSubTotal, ShinKoshoTankoSpecialKojo, NogyoKeieiJumbiKinSonkinsannyu, NoyochiAsshukuGakuSonkinsannyu As Decimal
                        Dim KukoSeibiJumbiKinSonkinsannyu, ChubuKukoSeibiJumbiKinSonkinsannyu, SaitoshiJumbiKinSonkinsannyu As Decimal
                        Dim TokubetsuJigyoEkikinsannyu, TokubetsuJigyoSonkinsannyu, ForeignKimatsuJugyosha, ForeignKimatsuSoJugyosha As Decimal
                        Dim SaikutsuSanteiShotokuGaku, SaikutsuSeisanhinShunyuGaku, SaikutsuKobutsuGaku As Decimal
                        Dim NogyoJumbiKinAndNoyochiAsshukuSonkinsannyu, PatentJotoSpecialKojoSogaku As Decimal
                        Dim KasanBumpaiChoseiForeignZeigaku2, KasanForeignZeigaku2, KasanItenShisanJotoRiekiGaku2, GenzanJigyoShotokuForeignZeigaku2 As Decimal
                        Dim GenzanTokuteiHojinHaitoGaku2, GenzanTokuteiShintakuBumpaiGaku2, GenzanItenShisanJotoSonshitsuGaku2, ForeignKizokuShotoku2 As Decimal
                        Dim HikazeiSubTotal2, ShinKoshoTankoSpecialKojo2, NogyoKeieiJumbiKinSonkinsannyu2, NoyochiAsshukuGakuSonkinsannyu2 As Decimal
                        Dim KukoSeibiJumbiKinSonkinsannyu2, ChubuKukoSeibiJumbiKinSonkinsannyu2, SaitoshiJumbiKinSonkinsannyu2 As Decimal
                        Dim TokubetsuJigyoEkikinsannyu2, TokubetsuJigyoSonkinsannyu2, ForeignKimatsuJugyosha2, ForeignKimatsuSoJugyosha2 As Decimal
                        Dim SaikutsuSanteiShotokuGaku2, SaikutsuSeisanhinShunyuGaku2, SaikutsuKobutsuGaku2 As Decimal
                        Dim ShuekiHaibunGaku, KazeiStandardFukakachiGaku, KojoTotal, ShihonGenshoTotal, ShihonZokaTotal As Decimal
                        Dim ShuekiHaibunGaku2, KazeiStandardFukakachiGaku2, KojoTotal2, ShihonGenshoTotal2, ShihonZokaTotal2 As Decimal
                        Dim ForeignHoshuKyuyoGaku, ForeignJunShiharaiRishiGaku, ForeignJunShiharaiChinshakuGaku, ForeignTannendoSonekiGaku, KazeiForeignKimatsuJugyosha As Decimal
                        Dim ForeignHoshuKyuyoGakuKbn, ForeignJunShiharaiRishiGakuKbn, ForeignJunShiharaiChinshakuGakuKbn As Boolean
                        Dim HikazeiRingyoHoshuKyuyoGaku, HikazeiRingyoJunShiharaiRishiGaku, HikazeiRingyoJunShiharaiChinshakuGaku As Decimal
                        Dim HikazeiKobutsuHoshuKyuyoGaku, HikazeiKobutsuFpfJunShiharaiRishiGaku, HikazeiKobutsuJunShiharaiChinshakuGaku As Decimal
                        Dim HikazeiNogyoHoshuKyuyoGaku, HikazeiNogyoJunShiharaiRishiGaku, HikazeiNogyoJunShiharaiChinshakuGaku As Decimal
                        Dim SanteiHoshuKyuyoGaku, SanteiJunShiharaiRishiGaku, SanteiJunShiharaiChinshakuGaku, SeisanShunyuGaku, KazeiStandardKobutsuGaku As Decimal
                        Dim ForeignHoshuKyuyoGaku2, ForeignJunShiharaiRishiGaku2, ForeignJunShiharaiChinshakuGaku2, ForeignTannendoSonekiGaku2, KazeiForeignKimatsuJugyosha2 As Decimal
                        Dim ForeignHoshuKyuyoGakuKbn2, ForeignJunShiharaiRishiGakuKbn2, ForeignJunShiharaiChinshakuGakuKbn2 As Boolean
                        Dim HikazeiRingyoHoshuKyuyoGaku2, HikazeiRingyoJunShiharaiRishiGaku2, HikazeiRingyoJunShiharaiChinshakuGaku2 As Decimal
                        Dim HikazeiKobutsuHoshuKyuyoGaku2, HikazeiKobutsuFpfJunShiharaiRishiGaku2, HikazeiKobutsuJunShiharaiChinshakuGaku2 As Decimal
                        Dim HikazeiNogyoHoshuKyuyoGaku2, HikazeiNogyoJunShiharaiRishiGaku2, HikazeiNogyoJunShiharaiChinshakuGaku2 As Decimal
                        Dim SanteiHoshuKyuyoGaku2, SanteiJunShiharaiRishiGaku2, SanteiJunShiharaiChinshakuGaku2, SeisanShunyuGaku2, KazeiStandardKobutsuGaku2 As Decimal
                        Dim ShunyuOtherShihonkin, TokuteiKogaishaKabushikiKojoGaku, HikazeiKojoGaku, TokureiHoGaku, TokureiChoboGaku, ForeignSashihikiGaku As Decimal
                        Dim KyuyoSubShokei, KyuyoKagenzanGaku, KakekinTotal, HaraiTotal, RodoHakenmotoShiharaiTotal, RodoshaShiharaiTotal, RodoHakensakiShiharaiTotal As Decimal
                        Dim KyuyoSubShokei2, KyuyoKagenzanGaku2, KakekinTotal2, HaraiTotal2, RodoHakenmotoShiharaiTotal2, RodoshaShiharaiTotal2, RodoHakensakiShiharaiTotal2 As Decimal
                        Dim HakenmotoShiharaiTotal, HakensakiRodoHoshuKyuyoTotal, HakensakiShiharaiTotal As Decimal
                        Dim HakenmotoShiharaiTotal2, HakensakiRodoHoshuKyuyoTotal2, HakensakiShiharaiTotal2 As Decimal
                        Dim ShiharaiRishiTotal, UketoriRishiTotal, ShiharaiRishiTotal2, UketoriRishiTotal2 As Decimal
                        Dim ShiharaiChinshakuTotal, UketoriChinshakuTotal, ShiharaiChinshakuTotal2, UketoriChinshakuTotal2 As Decimal
                        Dim FukakachiKojogaku, FukakachiKojogaku2 As Decimal
                        Dim ShunyuSubTotal As Decimal
                        Dim ToukibunKojoMisaiKessonTotal, ToukibunKojoMisaiKessonGaku, ToukibunKojoMisaiKessonTotal2, ToukibunKojoMisaiKessonGaku2 As Decimal
                        Dim TokiKojoGakuJodan, TokiKojoGakuGedan, TokiKojoGakuJodan2, TokiKojoGakuGedan2 As Decimal
                        ' ChihoForeignChohyoUmu starts False and only the C06 or C06Sono2 scan can
                        ' set it True. It is the sole input to the C06x14 test.
                        Dim ChihoForeignChohyoUmu As Boolean = False
                        Dim SeireiDofukenTekiyoUmu As Boolean = False
                        Dim SeireiShichosonTekiyoUmu As Boolean = False
                        Dim TokiKojoForeignZeiJodan, TokiKojoForeignZeiGedan, YokukiKurikoshigakuYokukiKeiJodan, YokukiKurikoshigakuYokukiKeiGedan As Decimal
                        Dim TotalKokuzeiYoyugakuTokiKasangaku, TotalKokuzeiYoyugakuYokukiKurikoshigaku As Decimal
                        Dim TotalDofukenYoyugakuTokiKasangaku, TotalDofukenYoyugakuYokukiKurikoshigaku As Decimal
                        Dim TotalShichosonYoyugakuTokiKasangaku, TotalShichosonYoyugakuYokukiKurikoshigaku As Decimal
                        Dim TotalYoyugakuTokiMinashigaku, TotalYoyugakuYokukiKurikoshigakuChiho As Decimal
                        Dim TokiKokuzeiYoyugakuTokiKasangaku, TokiKokuzeiYoyugakuYokukiKurikoshigaku As Decimal
                        Dim TokiDofukenYoyugakuTokiKasangaku, TokiDofukenYoyugakuYokukiKurikoshigaku As Decimal
                        Dim TokiShichosonYoyugakuTokiKasangaku, TokiShichosonYoyugakuYokukiKurikoshigaku As Decimal
                        Dim TokiKojoGendogakuOverTokiMinashigaku, TokiKojoGendogakuOverYokukiKurikoshigakuChiho As Decimal
                        Dim YoteiJugyoshaSumTotal, YoteiKintowariGaku As Decimal
                        Dim TotalKojoMisaiGaku As Decimal

                        ' Filter is reused for every Select below. Each assignment replaces it
                        ' with one of two literal expressions, so no earlier filter carries over
                        ' into a later read.
                        Dim Filter As String = ""
                        ' The C06x04x03 totals come from row 0 of M_HtsC06x04x03 without any style
                        ' filter, unlike the C06x05 family read below.
                        If 0 < conditionData.HtsC06x04x03Data.M_HtsC06x04x03.Rows.Count Then
                            JugyoshaSumTotal = conditionData.HtsC06x04x03Data.M_HtsC06x04x03(0).JugyoshaSumTotal
                            KintowariGaku = conditionData.HtsC06x04x03Data.M_HtsC06x04x03(0).KintowariGaku
                        End If

                        ' Each Select pair reads the first row for each JigyoYoshikiKbn value. '0'
                        ' fills the plain variables and '1' fills the variables ending in 2.
                        ' Further rows with the same value are ignored, and a missing row leaves
                        ' the variables at their initial values.
                        Filter = String.Format("JigyoYoshikiKbn = '0'")
                        ' DataTable.Select returns an array that is empty when no row matches, so
                        ' the Length test guards the row-0 read. The single quotes make the filter
                        ' compare the JigyoYoshikiKbn column with a string literal. When several
                        ' rows match, which one comes first follows the order Select returns.
                        Dim Rows_C06x05 As DataRow() = conditionData.HtsC06x05Data.M_HtsC06x05.Select(Filter)
                        If 0 < Rows_C06x05.Length Then
                            ' The variable ends in ForeignZeigaku but the column read is
                            ' KasanBumpaiChoseiForeignGaku. Use the column name when tracing this
                            ' value, here and in the style-'1' read.
                            KasanBumpaiChoseiForeignZeigaku = NullReplace.NDec(Rows_C06x05(0)("KasanBumpaiChoseiForeignGaku"))
                            KasanForeignZeigaku = NullReplace.NDec(Rows_C06x05(0)("KasanForeignZeigaku"))
                            KasanItenShisanJotoRiekiGaku = NullReplace.NDec(Rows_C06x05(0)("KasanItenShisanJotoRiekiGaku"))
                            GenzanJigyoShotokuForeignZeigaku = NullReplace.NDec(Rows_C06x05(0)("GenzanJigyoShotokuForeignZeigaku"))
                            GenzanTokuteiHojinHaitoGaku = NullReplace.NDec(Rows_C06x05(0)("GenzanTokuteiHojinHaitoGaku"))
                            GenzanTokuteiShintakuBumpaiGaku = NullReplace.NDec(Rows_C06x05(0)("GenzanTokuteiShintakuBumpaiGaku"))
                            GenzanItenShisanJotoSonshitsuGaku = NullReplace.NDec(Rows_C06x05(0)("GenzanItenShisanJotoSonshitsuGaku"))
                            ForeignKizokuShotoku = NullReplace.NDec(Rows_C06x05(0)("ForeignKizokuShotoku"))
                            HikazeiSubTotal = NullReplace.NDec(Rows_C06x05(0)("HikazeiSubTotal"))
                            ShinKoshoTankoSpecialKojo = NullReplace.NDec(Rows_C06x05(0)("ShinKoshoTankoSpecialKojo"))
                            NogyoKeieiJumbiKinSonkinsannyu = NullReplace.NDec(Rows_C06x05(0)("NogyoKeieiJumbiKinSonkinsannyu"))
                            NoyochiAsshukuGakuSonkinsannyu = NullReplace.NDec(Rows_C06x05(0)("NoyochiAsshukuGakuSonkinsannyu"))
                            KukoSeibiJumbiKinSonkinsannyu = NullReplace.NDec(Rows_C06x05(0)("KukoSeibiJumbiKinSonkinsannyu"))
                            ChubuKukoSeibiJumbiKinSonkinsannyu = NullReplace.NDec(Rows_C06x05(0)("ChubuKukoSeibiJumbiKinSonkinsannyu"))
                            SaitoshiJumbiKinSonkinsannyu = NullReplace.NDec(Rows_C06x05(0)("SaitoshiJumbiKinSonkinsannyu"))
                            TokubetsuJigyoEkikinsannyu = NullReplace.NDec(Rows_C06x05(0)("TokubetsuJigyoEkikinsannyu"))
                            TokubetsuJigyoSonkinsannyu = NullReplace.NDec(Rows_C06x05(0)("TokubetsuJigyoSonkinsannyu"))
                            ForeignKimatsuJugyosha = NullReplace.NDec(Rows_C06x05(0)("ForeignKimatsuJugyosha"))
                            ForeignKimatsuSoJugyosha = NullReplace.NDec(Rows_C06x05(0)("ForeignKimatsuSoJugyosha"))
                            SaikutsuSanteiShotokuGaku = NullReplace.NDec(Rows_C06x05(0)("SaikutsuSanteiShotokuGaku"))
                            SaikutsuSeisanhinShunyuGaku = NullReplace.NDec(Rows_C06x05(0)("SaikutsuSeisanhinShunyuGaku"))
                            SaikutsuKobutsuGaku = NullReplace.NDec(Rows_C06x05(0)("SaikutsuKobutsuGaku"))
                            ' These two fields are read only for style '0'. They are tested only
                            ' in the later-period C06x05 check.
                            NogyoJumbiKinAndNoyochiAsshukuSonkinsannyu = NullReplace.NDec(Rows_C06x05(0)("NogyoJumbiKinAndNoyochiAsshukuSonkinsannyu"))
                            PatentJotoSpecialKojoSogaku = NullReplace.NDec(Rows_C06x05(0)("PatentJotoSpecialKojoSogaku"))
                        End If

                        Filter = String.Format("JigyoYoshikiKbn = '1'")
                        ' From this point Rows_C06x05 holds the style-'1' rows, not the style-'0'
                        ' ones. Both later C06x05 existence checks read this selection, so
                        ' reordering these reads or reusing the variable changes which forms
                        ' print.
                        Rows_C06x05 = conditionData.HtsC06x05Data.M_HtsC06x05.Select(Filter)
                        If 0 < Rows_C06x05.Length Then
                            KasanBumpaiChoseiForeignZeigaku2 = NullReplace.NDec(Rows_C06x05(0)("KasanBumpaiChoseiForeignGaku"))
                            KasanForeignZeigaku2 = NullReplace.NDec(Rows_C06x05(0)("KasanForeignZeigaku"))
                            KasanItenShisanJotoRiekiGaku2 = NullReplace.NDec(Rows_C06x05(0)("KasanItenShisanJotoRiekiGaku"))
                            GenzanJigyoShotokuForeignZeigaku2 = NullReplace.NDec(Rows_C06x05(0)("GenzanJigyoShotokuForeignZeigaku"))
                            GenzanTokuteiHojinHaitoGaku2 = NullReplace.NDec(Rows_C06x05(0)("GenzanTokuteiHojinHaitoGaku"))
                            GenzanTokuteiShintakuBumpaiGaku2 = NullReplace.NDec(Rows_C06x05(0)("GenzanTokuteiShintakuBumpaiGaku"))
                            GenzanItenShisanJotoSonshitsuGaku2 = NullReplace.NDec(Rows_C06x05(0)("GenzanItenShisanJotoSonshitsuGaku"))
                            ForeignKizokuShotoku2 = NullReplace.NDec(Rows_C06x05(0)("ForeignKizokuShotoku"))
                            HikazeiSubTotal2 = NullReplace.NDec(Rows_C06x05(0)("HikazeiSubTotal"))
                            ShinKoshoTankoSpecialKojo2 = NullReplace.NDec(Rows_C06x05(0)("ShinKoshoTankoSpecialKojo"))
                            NogyoKeieiJumbiKinSonkinsannyu2 = NullReplace.NDec(Rows_C06x05(0)("NogyoKeieiJumbiKinSonkinsannyu"))
                            NoyochiAsshukuGakuSonkinsannyu2 = NullReplace.NDec(Rows_C06x05(0)("NoyochiAsshukuGakuSonkinsannyu"))
                            KukoSeibiJumbiKinSonkinsannyu2 = NullReplace.NDec(Rows_C06x05(0)("KukoSeibiJumbiKinSonkinsannyu"))
                            ChubuKukoSeibiJumbiKinSonkinsannyu2 = NullReplace.NDec(Rows_C06x05(0)("ChubuKukoSeibiJumbiKinSonkinsannyu"))
                            SaitoshiJumbiKinSonkinsannyu2 = NullReplace.NDec(Rows_C06x05(0)("SaitoshiJumbiKinSonkinsannyu"))
                            TokubetsuJigyoEkikinsannyu2 = NullReplace.NDec(Rows_C06x05(0)("TokubetsuJigyoEkikinsannyu"))
                            TokubetsuJigyoSonkinsannyu2 = NullReplace.NDec(Rows_C06x05(0)("TokubetsuJigyoSonkinsannyu"))
                            ForeignKimatsuJugyosha2 = NullReplace.NDec(Rows_C06x05(0)("ForeignKimatsuJugyosha"))
                            ForeignKimatsuSoJugyosha2 = NullReplace.NDec(Rows_C06x05(0)("ForeignKimatsuSoJugyosha"))
                            SaikutsuSanteiShotokuGaku2 = NullReplace.NDec(Rows_C06x05(0)("SaikutsuSanteiShotokuGaku"))
                            SaikutsuSeisanhinShunyuGaku2 = NullReplace.NDec(Rows_C06x05(0)("SaikutsuSeisanhinShunyuGaku"))
                            SaikutsuKobutsuGaku2 = NullReplace.NDec(Rows_C06x05(0)("SaikutsuKobutsuGaku"))
                        End If

                        Filter = String.Format("JigyoYoshikiKbn = '0'")
                        Dim Rows_C06x05x02 As DataRow() = conditionData.HtsC06x05x02Data.M_HtsC06x05x02.Select(Filter)
                        If 0 < Rows_C06x05x02.Length Then
                            ShuekiHaibunGaku = NullReplace.NDec(Rows_C06x05x02(0)("ShuekiHaibunGaku"))                      '課税標準（収益の額）
                            KazeiStandardFukakachiGaku = NullReplace.NDec(Rows_C06x05x02(0)("KazeiStandardFukakachiGaku"))
                            KojoTotal = NullReplace.NDec(Rows_C06x05x02(0)("KojoTotal"))                                    '控除額
                            ShihonGenshoTotal = NullReplace.NDec(Rows_C06x05x02(0)("ShihonGenshoTotal"))                    '資本等の金額(減少金額計)
                            ShihonZokaTotal = NullReplace.NDec(Rows_C06x05x02(0)("ShihonZokaTotal"))                        '資本等の金額(増加金額計)
                        End If

                        Filter = String.Format("JigyoYoshikiKbn = '1'")
                        Rows_C06x05x02 = conditionData.HtsC06x05x02Data.M_HtsC06x05x02.Select(Filter)
                        If 0 < Rows_C06x05x02.Length Then
                            ShuekiHaibunGaku2 = NullReplace.NDec(Rows_C06x05x02(0)("ShuekiHaibunGaku"))                      '課税標準（収益の額）
                            KazeiStandardFukakachiGaku2 = NullReplace.NDec(Rows_C06x05x02(0)("KazeiStandardFukakachiGaku"))
                            KojoTotal2 = NullReplace.NDec(Rows_C06x05x02(0)("KojoTotal"))                                    '控除額
                            ShihonGenshoTotal2 = NullReplace.NDec(Rows_C06x05x02(0)("ShihonGenshoTotal"))                    '資本等の金額(減少金額計)
                            ShihonZokaTotal2 = NullReplace.NDec(Rows_C06x05x02(0)("ShihonZokaTotal"))                         '資本等の金額(増加金額計)
                        End If

                        Filter = String.Format("JigyoYoshikiKbn = '0'")
                        ' This table feeds C06x05x02x02. The style-'0' row read here and the
                        ' style-'1' row read next are both tested there, whichever style
                        ' JigyoYoshikiKbn names.
                        Dim Rows_C06x05x02x02 As DataRow() = conditionData.HtsC06x05x02x02Data.M_HtsC06x05x02x02.Select(Filter)
                        If 0 < Rows_C06x05x02x02.Length Then
                            ForeignHoshuKyuyoGaku = NullReplace.NDec(Rows_C06x05x02x02(0)("ForeignHoshuKyuyoGaku"))
                            ForeignHoshuKyuyoGakuKbn = NullReplace.NBool(Rows_C06x05x02x02(0)("ForeignHoshuKyuyoGakuKbn"))
                            ForeignJunShiharaiRishiGaku = NullReplace.NDec(Rows_C06x05x02x02(0)("ForeignJunShiharaiRishiGaku"))
                            ForeignJunShiharaiRishiGakuKbn = NullReplace.NBool(Rows_C06x05x02x02(0)("ForeignJunShiharaiRishiGakuKbn"))
                            ForeignJunShiharaiChinshakuGaku = NullReplace.NDec(Rows_C06x05x02x02(0)("ForeignJunShiharaiChinshakuGaku"))
                            ForeignJunShiharaiChinshakuGakuKbn = NullReplace.NBool(Rows_C06x05x02x02(0)("ForeignJunShiharaiChinshakuGakuKbn"))
                            ForeignTannendoSonekiGaku = NullReplace.NDec(Rows_C06x05x02x02(0)("ForeignTannendoSonekiGaku"))
                            ' This variable is separate from ForeignKimatsuJugyosha. It reads the
                            ' column of that name from M_HtsC06x05x02x02, not from M_HtsC06x05.
                            KazeiForeignKimatsuJugyosha = NullReplace.NDec(Rows_C06x05x02x02(0)("ForeignKimatsuJugyosha"))
                            HikazeiRingyoHoshuKyuyoGaku = NullReplace.NDec(Rows_C06x05x02x02(0)("HikazeiRingyoHoshuKyuyoGaku"))
                            HikazeiRingyoJunShiharaiRishiGaku = NullReplace.NDec(Rows_C06x05x02x02(0)("HikazeiRingyoJunShiharaiRishiGaku"))
                            HikazeiRingyoJunShiharaiChinshakuGaku = NullReplace.NDec(Rows_C06x05x02x02(0)("HikazeiRingyoJunShiharaiChinshakuGaku"))
                            HikazeiKobutsuHoshuKyuyoGaku = NullReplace.NDec(Rows_C06x05x02x02(0)("HikazeiKobutsuHoshuKyuyoGaku"))
                            ' The variable name carries "Fpf", but the column read is
                            ' HikazeiKobutsuJunShiharaiRishiGaku. Use the column name when tracing
                            ' this value.
                            HikazeiKobutsuFpfJunShiharaiRishiGaku = NullReplace.NDec(Rows_C06x05x02x02(0)("HikazeiKobutsuJunShiharaiRishiGaku"))
                            HikazeiKobutsuJunShiharaiChinshakuGaku = NullReplace.NDec(Rows_C06x05x02x02(0)("HikazeiKobutsuJunShiharaiChinshakuGaku"))
                            HikazeiNogyoHoshuKyuyoGaku = NullReplace.NDec(Rows_C06x05x02x02(0)("HikazeiNogyoHoshuKyuyoGaku"))
                            HikazeiNogyoJunShiharaiRishiGaku = NullReplace.NDec(Rows_C06x05x02x02(0)("HikazeiNogyoJunShiharaiRishiGaku"))
                            HikazeiNogyoJunShiharaiChinshakuGaku = NullReplace.NDec(Rows_C06x05x02x02(0)("HikazeiNogyoJunShiharaiChinshakuGaku"))
                            SanteiHoshuKyuyoGaku = NullReplace.NDec(Rows_C06x05x02x02(0)("SanteiHoshuKyuyoGaku"))
                            SanteiJunShiharaiRishiGaku = NullReplace.NDec(Rows_C06x05x02x02(0)("SanteiJunShiharaiRishiGaku"))
                            SanteiJunShiharaiChinshakuGaku = NullReplace.NDec(Rows_C06x05x02x02(0)("SanteiJunShiharaiChinshakuGaku"))
                            SeisanShunyuGaku = NullReplace.NDec(Rows_C06x05x02x02(0)("SeisanShunyuGaku"))
                            KazeiStandardKobutsuGaku = NullReplace.NDec(Rows_C06x05x02x02(0)("KazeiStandardKobutsuGaku"))
                        End If

                        Filter = String.Format("JigyoYoshikiKbn = '1'")
                        Rows_C06x05x02x02 = conditionData.HtsC06x05x02x02Data.M_HtsC06x05x02x02.Select(Filter)
                        If 0 < Rows_C06x05x02x02.Length Then
                            ForeignHoshuKyuyoGaku2 = NullReplace.NDec(Rows_C06x05x02x02(0)("ForeignHoshuKyuyoGaku"))
                            ForeignHoshuKyuyoGakuKbn2 = NullReplace.NBool(Rows_C06x05x02x02(0)("ForeignHoshuKyuyoGakuKbn"))
                            ForeignJunShiharaiRishiGaku2 = NullReplace.NDec(Rows_C06x05x02x02(0)("ForeignJunShiharaiRishiGaku"))
                            ForeignJunShiharaiRishiGakuKbn2 = NullReplace.NBool(Rows_C06x05x02x02(0)("ForeignJunShiharaiRishiGakuKbn"))
                            ForeignJunShiharaiChinshakuGaku2 = NullReplace.NDec(Rows_C06x05x02x02(0)("ForeignJunShiharaiChinshakuGaku"))
                            ForeignJunShiharaiChinshakuGakuKbn2 = NullReplace.NBool(Rows_C06x05x02x02(0)("ForeignJunShiharaiChinshakuGakuKbn"))
                            ForeignTannendoSonekiGaku2 = NullReplace.NDec(Rows_C06x05x02x02(0)("ForeignTannendoSonekiGaku"))
                            KazeiForeignKimatsuJugyosha2 = NullReplace.NDec(Rows_C06x05x02x02(0)("ForeignKimatsuJugyosha"))
                            HikazeiRingyoHoshuKyuyoGaku2 = NullReplace.NDec(Rows_C06x05x02x02(0)("HikazeiRingyoHoshuKyuyoGaku"))
                            HikazeiRingyoJunShiharaiRishiGaku2 = NullReplace.NDec(Rows_C06x05x02x02(0)("HikazeiRingyoJunShiharaiRishiGaku"))
                            HikazeiRingyoJunShiharaiChinshakuGaku2 = NullReplace.NDec(Rows_C06x05x02x02(0)("HikazeiRingyoJunShiharaiChinshakuGaku"))
                            HikazeiKobutsuHoshuKyuyoGaku2 = NullReplace.NDec(Rows_C06x05x02x02(0)("HikazeiKobutsuHoshuKyuyoGaku"))
                            HikazeiKobutsuFpfJunShiharaiRishiGaku2 = NullReplace.NDec(Rows_C06x05x02x02(0)("HikazeiKobutsuJunShiharaiRishiGaku"))
                            HikazeiKobutsuJunShiharaiChinshakuGaku2 = NullReplace.NDec(Rows_C06x05x02x02(0)("HikazeiKobutsuJunShiharaiChinshakuGaku"))
                            HikazeiNogyoHoshuKyuyoGaku2 = NullReplace.NDec(Rows_C06x05x02x02(0)("HikazeiNogyoHoshuKyuyoGaku"))
                            HikazeiNogyoJunShiharaiRishiGaku2 = NullReplace.NDec(Rows_C06x05x02x02(0)("HikazeiNogyoJunShiharaiRishiGaku"))
                            HikazeiNogyoJunShiharaiChinshakuGaku2 = NullReplace.NDec(Rows_C06x05x02x02(0)("HikazeiNogyoJunShiharaiChinshakuGaku"))
                            SanteiHoshuKyuyoGaku2 = NullReplace.NDec(Rows_C06x05x02x02(0)("SanteiHoshuKyuyoGaku"))
                            SanteiJunShiharaiRishiGaku2 = NullReplace.NDec(Rows_C06x05x02x02(0)("SanteiJunShiharaiRishiGaku"))
                            SanteiJunShiharaiChinshakuGaku2 = NullReplace.NDec(Rows_C06x05x02x02(0)("SanteiJunShiharaiChinshakuGaku"))
                            SeisanShunyuGaku2 = NullReplace.NDec(Rows_C06x05x02x02(0)("SeisanShunyuGaku"))
                            KazeiStandardKobutsuGaku2 = NullReplace.NDec(Rows_C06x05x02x02(0)("KazeiStandardKobutsuGaku"))
                        End If

                        If 0 < conditionData.HtsC06x05x02x03Data.M_HtsC06x05x02x03.Rows.Count Then
                            ' C06x05x02x03 reads row 0 with no style filter. All six amounts are
                            ' tested with "<> 0", so a negative amount counts.
                            ShunyuOtherShihonkin = conditionData.HtsC06x05x02x03Data.M_HtsC06x05x02x03(0).ShunyuOtherShihonkin
                            TokuteiKogaishaKabushikiKojoGaku = conditionData.HtsC06x05x02x03Data.M_HtsC06x05x02x03(0).TokuteiKogaishaKabushikiKojoGaku
                            HikazeiKojoGaku = conditionData.HtsC06x05x02x03Data.M_HtsC06x05x02x03(0).HikazeiKojoGaku
                            TokureiHoGaku = conditionData.HtsC06x05x02x03Data.M_HtsC06x05x02x03(0).TokureiHoGaku
                            TokureiChoboGaku = conditionData.HtsC06x05x02x03Data.M_HtsC06x05x02x03(0).TokureiChoboGaku
                            ForeignSashihikiGaku = conditionData.HtsC06x05x02x03Data.M_HtsC06x05x02x03(0).ForeignSashihikiGaku
                        End If

                        If 0 < conditionData.HtsC06x05x02x04Data.M_HtsC06x05x02x04.Rows.Count Then
                            ' TokuteiKabuChoboRate is declared at method level but set only here.
                            ' The C06x05x02x04 test compares it with 50.
                            TokuteiKabuChoboRate = conditionData.HtsC06x05x02x04Data.M_HtsC06x05x02x04(0).TokuteiKabuChoboRate
                        End If

                        Filter = String.Format("JigyoYoshikiKbn = '0'")
                        Dim Rows_C06x05x03 As DataRow() = conditionData.HtsC06x05x03Data.M_HtsC06x05x03.Select(Filter)
                        If 0 < Rows_C06x05x03.Length Then
                            KyuyoSubShokei = NullReplace.NDec(Rows_C06x05x03(0)("KyuyoSubShokei"))
                            KyuyoKagenzanGaku = NullReplace.NDec(Rows_C06x05x03(0)("KyuyoKagenzanGaku"))
                            KakekinTotal = NullReplace.NDec(Rows_C06x05x03(0)("KakekinTotal"))
                            HaraiTotal = NullReplace.NDec(Rows_C06x05x03(0)("HaraiTotal"))
                            RodoHakenmotoShiharaiTotal = NullReplace.NDec(Rows_C06x05x03(0)("RodoHakenmotoShiharaiTotal"))
                            RodoshaShiharaiTotal = NullReplace.NDec(Rows_C06x05x03(0)("RodoshaShiharaiTotal"))
                            RodoHakensakiShiharaiTotal = NullReplace.NDec(Rows_C06x05x03(0)("RodoHakensakiShiharaiTotal"))
                        End If

                        Filter = String.Format("JigyoYoshikiKbn = '1'")
                        Rows_C06x05x03 = conditionData.HtsC06x05x03Data.M_HtsC06x05x03.Select(Filter)
                        If 0 < Rows_C06x05x03.Length Then
                            KyuyoSubShokei2 = NullReplace.NDec(Rows_C06x05x03(0)("KyuyoSubShokei"))
                            KyuyoKagenzanGaku2 = NullReplace.NDec(Rows_C06x05x03(0)("KyuyoKagenzanGaku"))
                            KakekinTotal2 = NullReplace.NDec(Rows_C06x05x03(0)("KakekinTotal"))
                            HaraiTotal2 = NullReplace.NDec(Rows_C06x05x03(0)("HaraiTotal"))
                            RodoHakenmotoShiharaiTotal2 = NullReplace.NDec(Rows_C06x05x03(0)("RodoHakenmotoShiharaiTotal"))
                            RodoshaShiharaiTotal2 = NullReplace.NDec(Rows_C06x05x03(0)("RodoshaShiharaiTotal"))
                            RodoHakensakiShiharaiTotal2 = NullReplace.NDec(Rows_C06x05x03(0)("RodoHakensakiShiharaiTotal"))
                        End If

                        Filter = String.Format("JigyoYoshikiKbn = '0'")
                        ' Only the three Haken totals of each style are read from this table. All
                        ' six values feed the C06x05x03x02 test.
                        Dim Rows_C06x05x03x02 As DataRow() = conditionData.HtsC06x05x03x02Data.M_HtsC06x05x03x02.Select(Filter)
                        If 0 < Rows_C06x05x03x02.Length Then
                            HakenmotoShiharaiTotal = NullReplace.NDec(Rows_C06x05x03x02(0)("HakenmotoShiharaiTotal"))
                            HakensakiRodoHoshuKyuyoTotal = NullReplace.NDec(Rows_C06x05x03x02(0)("HakensakiRodoHoshuKyuyoTotal"))
                            HakensakiShiharaiTotal = NullReplace.NDec(Rows_C06x05x03x02(0)("HakensakiShiharaiTotal"))
                        End If

                        Filter = String.Format("JigyoYoshikiKbn = '1'")
                        Rows_C06x05x03x02 = conditionData.HtsC06x05x03x02Data.M_HtsC06x05x03x02.Select(Filter)
                        If 0 < Rows_C06x05x03x02.Length Then
                            HakenmotoShiharaiTotal2 = NullReplace.NDec(Rows_C06x05x03x02(0)("HakenmotoShiharaiTotal"))
                            HakensakiRodoHoshuKyuyoTotal2 = NullReplace.NDec(Rows_C06x05x03x02(0)("HakensakiRodoHoshuKyuyoTotal"))
                            HakensakiShiharaiTotal2 = NullReplace.NDec(Rows_C06x05x03x02(0)("HakensakiShiharaiTotal"))
                        End If

                        Filter = String.Format("JigyoYoshikiKbn = '0'")
                        Dim Rows_C06x05x04 As DataRow() = conditionData.HtsC06x05x04Data.M_HtsC06x05x04.Select(Filter)
                        If 0 < Rows_C06x05x04.Length Then
                            ShiharaiRishiTotal = NullReplace.NDec(Rows_C06x05x04(0)("ShiharaiRishiTotal"))
                            UketoriRishiTotal = NullReplace.NDec(Rows_C06x05x04(0)("UketoriRishiTotal"))
                        End If

                        Filter = String.Format("JigyoYoshikiKbn = '1'")
                        Rows_C06x05x04 = conditionData.HtsC06x05x04Data.M_HtsC06x05x04.Select(Filter)
                        If 0 < Rows_C06x05x04.Length Then
                            ShiharaiRishiTotal2 = NullReplace.NDec(Rows_C06x05x04(0)("ShiharaiRishiTotal"))
                            UketoriRishiTotal2 = NullReplace.NDec(Rows_C06x05x04(0)("UketoriRishiTotal"))
                        End If

                        Filter = String.Format("JigyoYoshikiKbn = '0'")
                        Dim Rows_C06x05x05 As DataRow() = conditionData.HtsC06x05x05Data.M_HtsC06x05x05.Select(Filter)
                        If 0 < Rows_C06x05x05.Length Then
                            ShiharaiChinshakuTotal = NullReplace.NDec(Rows_C06x05x05(0)("ShiharaiChinshakuTotal"))
                            UketoriChinshakuTotal = NullReplace.NDec(Rows_C06x05x05(0)("UketoriChinshakuTotal"))
                        End If

                        Filter = String.Format("JigyoYoshikiKbn = '1'")
                        Rows_C06x05x05 = conditionData.HtsC06x05x05Data.M_HtsC06x05x05.Select(Filter)
                        If 0 < Rows_C06x05x05.Length Then
                            ShiharaiChinshakuTotal2 = NullReplace.NDec(Rows_C06x05x05(0)("ShiharaiChinshakuTotal"))
                            UketoriChinshakuTotal2 = NullReplace.NDec(Rows_C06x05x05(0)("UketoriChinshakuTotal"))
                        End If

                        Filter = String.Format("JigyoYoshikiKbn = '0'")
                        Dim Rows_C06x05x06x03 As DataRow() = conditionData.HtsC06x05x06x03Data.M_HtsC06x05x06x03.Select(Filter)
                        If 0 < Rows_C06x05x06x03.Length Then
                            FukakachiKojogaku = NullReplace.NDec(Rows_C06x05x06x03(0)("FukakachiKojogaku"))
                        End If

                        Filter = String.Format("JigyoYoshikiKbn = '1'")
                        Rows_C06x05x06x03 = conditionData.HtsC06x05x06x03Data.M_HtsC06x05x06x03.Select(Filter)
                        If 0 < Rows_C06x05x06x03.Length Then
                            FukakachiKojogaku2 = NullReplace.NDec(Rows_C06x05x06x03(0)("FukakachiKojogaku"))
                        End If

                        If 0 < conditionData.HtsC06x06Data.M_HtsC06x06.Count Then
                            ShunyuSubTotal = conditionData.HtsC06x06Data.M_HtsC06x06(0).ShunyuSubTotal
                        End If

                        Filter = String.Format("JigyoYoshikiKbn = '0'")
                        ' Both styles are read here, and the C06x09 test adds the form on either
                        ' style's amounts, whatever JigyoYoshikiKbn is.
                        Dim Rows_C06x09 As DataRow() = conditionData.HtsC06x09Data.M_HtsC06x09.Select(Filter)
                        If 0 < Rows_C06x09.Length Then
                            ToukibunKojoMisaiKessonTotal = NullReplace.NDec(Rows_C06x09(0)("ToukibunKojoMisaiKessonTotal"))
                            ToukibunKojoMisaiKessonGaku = NullReplace.NDec(Rows_C06x09(0)("ToukibunKojoMisaiKessonGaku"))
                        End If

                        Filter = String.Format("JigyoYoshikiKbn = '1'")
                        Rows_C06x09 = conditionData.HtsC06x09Data.M_HtsC06x09.Select(Filter)
                        If 0 < Rows_C06x09.Length Then
                            ToukibunKojoMisaiKessonTotal2 = NullReplace.NDec(Rows_C06x09(0)("ToukibunKojoMisaiKessonTotal"))
                            ToukibunKojoMisaiKessonGaku2 = NullReplace.NDec(Rows_C06x09(0)("ToukibunKojoMisaiKessonGaku"))
                        End If

                        Filter = String.Format("JigyoYoshikiKbn = '0'")
                        ' As with C06x09, both style rows are read, and the C06x11 test accepts a
                        ' positive amount from either.
                        Dim Rows_C06x11 As DataRow() = conditionData.HtsC06x11Data.M_HtsC06x11.Select(Filter)
                        If 0 < Rows_C06x11.Length Then
                            TokiKojoGakuJodan = NullReplace.NDec(Rows_C06x11(0)("TokiKojoGakuJodan"))
                            TokiKojoGakuGedan = NullReplace.NDec(Rows_C06x11(0)("TokiKojoGakuGedan"))
                        End If

                        Filter = String.Format("JigyoYoshikiKbn = '1'")
                        Rows_C06x11 = conditionData.HtsC06x11Data.M_HtsC06x11.Select(Filter)
                        If 0 < Rows_C06x11.Length Then
                            TokiKojoGakuJodan2 = NullReplace.NDec(Rows_C06x11(0)("TokiKojoGakuJodan"))
                            TokiKojoGakuGedan2 = NullReplace.NDec(Rows_C06x11(0)("TokiKojoGakuGedan"))
                        End If

                        ' The C06x14 flag comes from M_HtsC06 for style "0" and from M_HtsC06Sono2
                        ' for any other style. The scan ends at the first row with
                        ' ChohyoSakuseiKbn set.
                        If ChushoHojin = JigyoYoshikiKbn Then

                            Dim Rows_C06 As HtsC06Data.M_HtsC06Row

                            ' For Each visits the rows of the typed table in collection order. An
                            ' empty M_HtsC06 leaves ChihoForeignChohyoUmu False.
                            For Each Rows_C06 In conditionData.HtsC06Data.M_HtsC06
                                '帳票作成区分（要・不要判定）
                                If Rows_C06.ChohyoSakuseiKbn = True Then
                                    ChihoForeignChohyoUmu = True
                                    Exit For
                                End If
                            Next

                        Else

                            Dim Rows_C06sono2 As HtsC06Sono2Data.M_HtsC06Sono2Row

                            ' The Sono2 scan works the same way over M_HtsC06Sono2. For a style
                            ' other than "0", M_HtsC06 is never consulted, even when it holds
                            ' flagged rows.
                            For Each Rows_C06sono2 In conditionData.HtsC06Sono2Data.M_HtsC06Sono2
                                '帳票作成区分（要・不要判定）
                                If Rows_C06sono2.ChohyoSakuseiKbn = True Then
                                    ChihoForeignChohyoUmu = True
                                    Exit For
                                End If
                            Next

                        End If

                        ' Without a C07x02 row, both Seirei flags stay False and the four
                        ' Jodan/Gedan amounts stay zero. That keeps out Sono1, Sono2, C07x02x02,
                        ' C20x04 and every form that depends on them.
                        If 0 < conditionData.HtsC07x02Data.M_HtsC07x02.Rows.Count Then
                            SeireiDofukenTekiyoUmu = conditionData.HtsC07x02Data.M_HtsC07x02(0).SeireiDofukenTekiyoUmu
                            SeireiShichosonTekiyoUmu = conditionData.HtsC07x02Data.M_HtsC07x02(0).SeireiShichosonTekiyoUmu
                            TokiKojoForeignZeiJodan = conditionData.HtsC07x02Data.M_HtsC07x02(0).TokiKojoForeignZeiJodan
                            TokiKojoForeignZeiGedan = conditionData.HtsC07x02Data.M_HtsC07x02(0).TokiKojoForeignZeiGedan
                            YokukiKurikoshigakuYokukiKeiJodan = conditionData.HtsC07x02Data.M_HtsC07x02(0).YokukiKurikoshigakuYokukiKeiJodan
                            YokukiKurikoshigakuYokukiKeiGedan = conditionData.HtsC07x02Data.M_HtsC07x02(0).YokukiKurikoshigakuYokukiKeiGedan
                        End If

                        If 0 < conditionData.HtsC07x02x01Data.M_HtsC07x02x01.Rows.Count Then
                            ' All sixteen C07x02x01 amounts come from row 0 of that table. They
                            ' feed only the Is_HtsC07x02x01 flag, which gates both C07x02x01 and
                            ' C20x04x01.
                            TotalKokuzeiYoyugakuTokiKasangaku = conditionData.HtsC07x02x01Data.M_HtsC07x02x01(0).TotalKokuzeiYoyugakuTokiKasangaku
                            TotalKokuzeiYoyugakuYokukiKurikoshigaku = conditionData.HtsC07x02x01Data.M_HtsC07x02x01(0).TotalKokuzeiYoyugakuYokukiKurikoshigaku
                            TotalDofukenYoyugakuTokiKasangaku = conditionData.HtsC07x02x01Data.M_HtsC07x02x01(0).TotalDofukenYoyugakuTokiKasangaku
                            TotalDofukenYoyugakuYokukiKurikoshigaku = conditionData.HtsC07x02x01Data.M_HtsC07x02x01(0).TotalDofukenYoyugakuYokukiKurikoshigaku
                            TotalShichosonYoyugakuTokiKasangaku = conditionData.HtsC07x02x01Data.M_HtsC07x02x01(0).TotalShichosonYoyugakuTokiKasangaku
                            TotalShichosonYoyugakuYokukiKurikoshigaku = conditionData.HtsC07x02x01Data.M_HtsC07x02x01(0).TotalShichosonYoyugakuYokukiKurikoshigaku
                            TotalYoyugakuTokiMinashigaku = conditionData.HtsC07x02x01Data.M_HtsC07x02x01(0).TotalYoyugakuTokiMinashigaku
                            ' The Chiho suffix separates this value from the selector-1 local
                            ' TotalYoyugakuYokukiKurikoshigaku. That local reads a column of the
                            ' same name from M_HtsB06x03, a different table.
                            TotalYoyugakuYokukiKurikoshigakuChiho = conditionData.HtsC07x02x01Data.M_HtsC07x02x01(0).TotalYoyugakuYokukiKurikoshigaku
                            TokiKokuzeiYoyugakuTokiKasangaku = conditionData.HtsC07x02x01Data.M_HtsC07x02x01(0).TokiKokuzeiYoyugakuTokiKasangaku
                            TokiKokuzeiYoyugakuYokukiKurikoshigaku = conditionData.HtsC07x02x01Data.M_HtsC07x02x01(0).TokiKokuzeiYoyugakuYokukiKurikoshigaku
                            TokiDofukenYoyugakuTokiKasangaku = conditionData.HtsC07x02x01Data.M_HtsC07x02x01(0).TokiDofukenYoyugakuTokiKasangaku
                            TokiDofukenYoyugakuYokukiKurikoshigaku = conditionData.HtsC07x02x01Data.M_HtsC07x02x01(0).TokiDofukenYoyugakuYokukiKurikoshigaku
                            TokiShichosonYoyugakuTokiKasangaku = conditionData.HtsC07x02x01Data.M_HtsC07x02x01(0).TokiShichosonYoyugakuTokiKasangaku
                            TokiShichosonYoyugakuYokukiKurikoshigaku = conditionData.HtsC07x02x01Data.M_HtsC07x02x01(0).TokiShichosonYoyugakuYokukiKurikoshigaku
                            TokiKojoGendogakuOverTokiMinashigaku = conditionData.HtsC07x02x01Data.M_HtsC07x02x01(0).TokiKojoGendogakuOverTokiMinashigaku
                            ' The same separation applies here. The selector-1 local
                            ' TokiKojoGendogakuOverYokukiKurikoshigaku reads M_HtsB06x03, while
                            ' this one reads M_HtsC07x02x01.
                            TokiKojoGendogakuOverYokukiKurikoshigakuChiho = conditionData.HtsC07x02x01Data.M_HtsC07x02x01(0).TokiKojoGendogakuOverYokukiKurikoshigaku
                        End If

                        '帳票印字範囲外の行を除外する
                        Me.RefineWordProcesserTodofuken(conditionData.HtsWC07x03Data.M_HtsWC07x03, conditionData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo)
                        ' Both filter calls here narrow tables of conditionData in place.
                        ' conditionData is the instance's cached ikkatsuPrintOutData, so the
                        ' narrowed rows stay narrowed for every later call on this instance. A
                        ' second run over rows that are already narrowed keeps the same rows. The
                        ' WC07x03 and WC20x05 row-count checks further down count only what
                        ' survives, so these calls must stay ahead of them.
                        Me.RefineWordProcesserShichoson(conditionData.HtsWC20x05Data.M_HtsWC20x05, conditionData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo)

                        ' The Yotei totals have their own table. The form they gate is added near
                        ' the end of the local list, after the IryoHojinShotoku checks.
                        If 0 < conditionData.HtsY06x04x03Data.M_HtsY06x04x03.Rows.Count Then
                            YoteiJugyoshaSumTotal = conditionData.HtsY06x04x03Data.M_HtsY06x04x03(0).JugyoshaSumTotal
                            YoteiKintowariGaku = conditionData.HtsY06x04x03Data.M_HtsY06x04x03(0).KintowariGaku
                        End If

                        ' The main C06 form and its Sono2 variant each come in two layouts, chosen
                        ' only by FromJigyoNendo. A FromJigyoNendo on or after the date in the
                        ' condition gets the current layout, and any earlier value gets the _Old
                        ' layout. ToJigyoNendo plays no part.
                        If ChushoHojin = JigyoYoshikiKbn Then
                            ' The comparison is inclusive, so a FromJigyoNendo equal to the
                            ' literal date gets the current layout. The style-'1' branch below
                            ' uses the same date, so the two layout switches always move together.
                            If DateValue("2025/04/01") <= userContext.Komonsaki.FromJigyoNendo Then
                                dom.Add(GroupCode_HtsChihoC06)
                            Else
                                dom.Add(GroupCode_HtsChihoC06_Old)
                            End If
                        Else
                            If DateValue("2025/04/01") <= userContext.Komonsaki.FromJigyoNendo Then
                                dom.Add(GroupCode_HtsChihoC06Sono2)
                            Else
                                dom.Add(GroupCode_HtsChihoC06Sono2_Old)
                            End If
                        End If

                        If 0 < conditionData.HtsC06x02x05Data.M_HtsC06x02x05.Rows.Count Then
                            TotalKojoMisaiGaku = conditionData.HtsC06x02x05Data.M_HtsC06x02x05(0).TotalKojoMisaiGaku
                        End If

                        ' A non-zero amount in either direction adds C06x02x05. The same amount
                        ' also gates C20x02x05.
                        If 0 <> TotalKojoMisaiGaku Then
                            dom.Add(GroupCode_HtsChihoC06x02x05)
                        End If

                        ' A positive JugyoshaSumTotal or KintowariGaku adds C06x04x03.
                        If 0 < JugyoshaSumTotal OrElse 0 < KintowariGaku Then
                            dom.Add(GroupCode_HtsChihoC06x04x03)
                        End If

                        ' The field set tested for style "0" depends on FromJigyoNendo. Up to the
                        ' date in this condition, the separate Nogyo and Noyochi amounts are
                        ' tested. After it, the combined amount and PatentJotoSpecialKojoSogaku
                        ' are tested instead. Keep both lists in step with the columns read above.
                        If userContext.Komonsaki.FromJigyoNendo <= DateValue("2025/03/31") Then
                            If ChushoHojin = JigyoYoshikiKbn Then
                                ' The Then branch is empty and the Add sits in Else. C06x05 is
                                ' added unless every listed amount is zero, and negative amounts
                                ' count as present.
                                If 0 = KasanBumpaiChoseiForeignZeigaku AndAlso
                                 0 = KasanForeignZeigaku AndAlso
                                 0 = KasanItenShisanJotoRiekiGaku AndAlso
                                 0 = GenzanJigyoShotokuForeignZeigaku AndAlso
                                 0 = GenzanTokuteiHojinHaitoGaku AndAlso
                                 0 = GenzanTokuteiShintakuBumpaiGaku AndAlso
                                 0 = GenzanItenShisanJotoSonshitsuGaku AndAlso
                                 0 = ForeignKizokuShotoku AndAlso
                                 0 = HikazeiSubTotal AndAlso
                                 0 = ShinKoshoTankoSpecialKojo AndAlso
                                 0 = NogyoKeieiJumbiKinSonkinsannyu AndAlso
                                 0 = NoyochiAsshukuGakuSonkinsannyu AndAlso
                                 0 = KukoSeibiJumbiKinSonkinsannyu AndAlso
                                 0 = ChubuKukoSeibiJumbiKinSonkinsannyu AndAlso
                                 0 = SaitoshiJumbiKinSonkinsannyu AndAlso
                                 0 = TokubetsuJigyoEkikinsannyu AndAlso
                                 0 = TokubetsuJigyoSonkinsannyu AndAlso
                                 0 = ForeignKimatsuJugyosha AndAlso
                                 0 = ForeignKimatsuSoJugyosha AndAlso
                                 0 = SaikutsuSanteiShotokuGaku AndAlso
                                 0 = SaikutsuSeisanhinShunyuGaku AndAlso
                                 0 = SaikutsuKobutsuGaku Then
                                Else
                                    dom.Add(GroupCode_HtsChihoC06x05)
                                End If
                            Else
                                ' Rows_C06x05 still holds the JigyoYoshikiKbn = '1' selection
                                ' here, because the variable was reassigned after the style-'0'
                                ' read. For this style, C06x05 is added whenever a style-'1' row
                                ' exists, whatever its amounts. The field-by-field amount test is
                                ' used only for style "0".
                                If 0 < Rows_C06x05.Length Then
                                    dom.Add(GroupCode_HtsChihoC06x05)
                                End If
                            End If
                        Else
                            If ChushoHojin = JigyoYoshikiKbn Then
                                ' This list differs from the earlier one only in using the
                                ' combined Nogyo/Noyochi field and adding
                                ' PatentJotoSpecialKojoSogaku.
                                If 0 = KasanBumpaiChoseiForeignZeigaku AndAlso
                                 0 = KasanForeignZeigaku AndAlso
                                 0 = KasanItenShisanJotoRiekiGaku AndAlso
                                 0 = GenzanJigyoShotokuForeignZeigaku AndAlso
                                 0 = GenzanTokuteiHojinHaitoGaku AndAlso
                                 0 = GenzanTokuteiShintakuBumpaiGaku AndAlso
                                 0 = GenzanItenShisanJotoSonshitsuGaku AndAlso
                                 0 = ForeignKizokuShotoku AndAlso
                                 0 = HikazeiSubTotal AndAlso
                                 0 = ShinKoshoTankoSpecialKojo AndAlso
                                 0 = NogyoJumbiKinAndNoyochiAsshukuSonkinsannyu AndAlso
                                 0 = KukoSeibiJumbiKinSonkinsannyu AndAlso
                                 0 = ChubuKukoSeibiJumbiKinSonkinsannyu AndAlso
                                 0 = SaitoshiJumbiKinSonkinsannyu AndAlso
                                 0 = TokubetsuJigyoEkikinsannyu AndAlso
                                 0 = TokubetsuJigyoSonkinsannyu AndAlso
                                 0 = PatentJotoSpecialKojoSogaku AndAlso
                                 0 = ForeignKimatsuJugyosha AndAlso
                                 0 = ForeignKimatsuSoJugyosha AndAlso
                                 0 = SaikutsuSanteiShotokuGaku AndAlso
                                 0 = SaikutsuSeisanhinShunyuGaku AndAlso
                                 0 = SaikutsuKobutsuGaku Then
                                Else
                                    dom.Add(GroupCode_HtsChihoC06x05)
                                End If
                            Else
                                ' As in the other FromJigyoNendo branch, this checks the style-'1'
                                ' selection still held in Rows_C06x05. Any style-'1' row is enough
                                ' to add C06x05.
                                If 0 < Rows_C06x05.Length Then
                                    dom.Add(GroupCode_HtsChihoC06x05)
                                End If
                            End If
                        End If

                        ' With GaikeiKazeiKbn set, C06x05x02, C06x05x03, C06x05x04 and C06x05x05
                        ' always print. C06x05x02x02, C06x05x02x04 and C06x05x03x02 need further
                        ' amounts.
                        If GaikeiKazeiKbn Then
                            dom.Add(GroupCode_HtsChihoC06x05x02)
                        End If

                        If GaikeiKazeiKbn Then
                            ' Each amount paired with a Kbn counts only when its Kbn is True, and
                            ' the remaining amounts count on their own. Both style rows are
                            ' tested, so a non-zero amount in either one adds the form.
                            If (ForeignHoshuKyuyoGakuKbn AndAlso ForeignHoshuKyuyoGaku <> 0) OrElse
                               (ForeignJunShiharaiRishiGakuKbn AndAlso ForeignJunShiharaiRishiGaku <> 0) OrElse
                               (ForeignJunShiharaiChinshakuGakuKbn AndAlso ForeignJunShiharaiChinshakuGaku <> 0) OrElse
                               ForeignTannendoSonekiGaku <> 0 OrElse
                               KazeiForeignKimatsuJugyosha <> 0 OrElse
                               HikazeiRingyoHoshuKyuyoGaku <> 0 OrElse
                               HikazeiRingyoJunShiharaiRishiGaku <> 0 OrElse
                               HikazeiRingyoJunShiharaiChinshakuGaku <> 0 OrElse
                               HikazeiKobutsuHoshuKyuyoGaku <> 0 OrElse
                               HikazeiKobutsuFpfJunShiharaiRishiGaku <> 0 OrElse
                               HikazeiKobutsuJunShiharaiChinshakuGaku <> 0 OrElse
                               HikazeiNogyoHoshuKyuyoGaku <> 0 OrElse
                               HikazeiNogyoJunShiharaiRishiGaku <> 0 OrElse
                               HikazeiNogyoJunShiharaiChinshakuGaku <> 0 OrElse
                               SanteiHoshuKyuyoGaku <> 0 OrElse
                               SanteiJunShiharaiRishiGaku <> 0 OrElse
                               SanteiJunShiharaiChinshakuGaku <> 0 OrElse
                               SeisanShunyuGaku <> 0 OrElse
                               KazeiStandardKobutsuGaku <> 0 OrElse
                               (ForeignHoshuKyuyoGakuKbn2 AndAlso ForeignHoshuKyuyoGaku2 <> 0) OrElse
                               (ForeignJunShiharaiRishiGakuKbn2 AndAlso ForeignJunShiharaiRishiGaku2 <> 0) OrElse
                               (ForeignJunShiharaiChinshakuGakuKbn2 AndAlso ForeignJunShiharaiChinshakuGaku2 <> 0) OrElse
                               ForeignTannendoSonekiGaku2 <> 0 OrElse
                               KazeiForeignKimatsuJugyosha2 <> 0 OrElse
                               HikazeiRingyoHoshuKyuyoGaku2 <> 0 OrElse
                               HikazeiRingyoJunShiharaiRishiGaku2 <> 0 OrElse
                               HikazeiRingyoJunShiharaiChinshakuGaku2 <> 0 OrElse
                               HikazeiKobutsuHoshuKyuyoGaku2 <> 0 OrElse
                               HikazeiKobutsuFpfJunShiharaiRishiGaku2 <> 0 OrElse
                               HikazeiKobutsuJunShiharaiChinshakuGaku2 <> 0 OrElse
                               HikazeiNogyoHoshuKyuyoGaku2 <> 0 OrElse
                               HikazeiNogyoJunShiharaiRishiGaku2 <> 0 OrElse
                               HikazeiNogyoJunShiharaiChinshakuGaku2 <> 0 OrElse
                               SanteiHoshuKyuyoGaku2 <> 0 OrElse
                               SanteiJunShiharaiRishiGaku2 <> 0 OrElse
                               SanteiJunShiharaiChinshakuGaku2 <> 0 OrElse
                               SeisanShunyuGaku2 <> 0 OrElse
                               KazeiStandardKobutsuGaku2 <> 0 Then
                                dom.Add(GroupCode_HtsChihoC06x05x02x02)
                            End If
                        End If

                        ' This is gated by GaikeiKazeiSeisanIgaiKbn, not GaikeiKazeiKbn, so
                        ' C06x05x02x03 can print without the other GaikeiKazei forms.
                        If GaikeiKazeiSeisanIgaiKbn Then
                            If ShunyuOtherShihonkin <> 0 OrElse
                               TokuteiKogaishaKabushikiKojoGaku <> 0 OrElse
                               HikazeiKojoGaku <> 0 OrElse
                               TokureiHoGaku <> 0 OrElse
                               TokureiChoboGaku <> 0 OrElse
                               ForeignSashihikiGaku <> 0 Then
                                dom.Add(GroupCode_HtsChihoC06x05x02x03)
                            End If
                        End If

                        ' The test is strictly greater than 50. A rate of exactly 50 keeps the
                        ' form out, and 50.01 adds it.
                        If GaikeiKazeiKbn AndAlso TokuteiKabuChoboRate > 50 Then
                            dom.Add(GroupCode_HtsChihoC06x05x02x04)
                        End If

                        ' These consecutive blocks fix the batch order of this family: C06x05x02,
                        ' x02x02, x02x03, x02x04, x03, x03x02, x04, x05, then x06x03.
                        If GaikeiKazeiKbn Then
                            dom.Add(GroupCode_HtsChihoC06x05x03)
                        End If

                        If GaikeiKazeiKbn Then
                            If HakenmotoShiharaiTotal <> 0 OrElse
                               HakensakiRodoHoshuKyuyoTotal <> 0 OrElse
                               HakensakiShiharaiTotal <> 0 OrElse
                               HakenmotoShiharaiTotal2 <> 0 OrElse
                               HakensakiRodoHoshuKyuyoTotal2 <> 0 OrElse
                               HakensakiShiharaiTotal2 <> 0 Then
                                dom.Add(GroupCode_HtsChihoC06x05x03x02)
                            End If
                        End If

                        If GaikeiKazeiKbn Then
                            dom.Add(GroupCode_HtsChihoC06x05x04)
                        End If

                        If GaikeiKazeiKbn Then
                            dom.Add(GroupCode_HtsChihoC06x05x05)
                        End If

                        ' This reads as (GaikeiKazeiKbn AndAlso FukakachiKojogaku > 0) OrElse
                        ' FukakachiKojogaku2 > 0. A positive style-'1' amount therefore adds the
                        ' form even when GaikeiKazeiKbn is False.
                        If (GaikeiKazeiKbn AndAlso 0 < FukakachiKojogaku) OrElse 0 < FukakachiKojogaku2 Then
                            dom.Add(GroupCode_HtsChihoC06x05x06x03)
                        End If

                        ' C06x06 prints for style "1" only.
                        If JigyoYoshikiKbn6goSono2 = JigyoYoshikiKbn Then
                            dom.Add(GroupCode_HtsChihoC06x06)
                        End If

                        ' A positive amount in either style row adds C06x09. Zero or negative
                        ' amounts in all four keep it out.
                        If 0 < ToukibunKojoMisaiKessonTotal OrElse 0 < ToukibunKojoMisaiKessonGaku OrElse 0 < ToukibunKojoMisaiKessonTotal2 OrElse 0 < ToukibunKojoMisaiKessonGaku2 Then
                            dom.Add(GroupCode_HtsChihoC06x09)
                        End If

                        ' C06x11 follows the same pattern as C06x09. A positive amount in either
                        ' style row adds it, and zero or negative amounts in all four keep it out.
                        If 0 < TokiKojoGakuJodan OrElse 0 < TokiKojoGakuGedan OrElse 0 < TokiKojoGakuJodan2 OrElse 0 < TokiKojoGakuGedan2 Then
                            dom.Add(GroupCode_HtsChihoC06x11)
                        End If

                        If True = ChihoForeignChohyoUmu Then
                            dom.Add(GroupCode_HtsChihoC06x14)
                        End If

                        Dim Is_HtsC07x02_Sono1x01 As Boolean = False
                        ' Exactly one of C07x02Sono1 and Sono2 can be added, chosen by
                        ' ChihoForeignZeiChohyoKbn. Sono1 looks only at the Jodan amounts, while
                        ' Sono2 looks at both Jodan and Gedan. Both use "<> 0", so negative
                        ' amounts count.
                        If ChihoForeignZeiChohyoKbn = False Then
                            ' For example, TokiKojoForeignZeiJodan 0 with
                            ' YokukiKurikoshigakuYokukiKeiJodan -1 adds Sono1. On this path,
                            ' non-zero Gedan amounts alone never add it.
                            If 0 <> TokiKojoForeignZeiJodan OrElse 0 <> YokukiKurikoshigakuYokukiKeiJodan Then
                                dom.Add(GroupCode_HtsC07x02Sono1)
                                Is_HtsC07x02_Sono1x01 = True
                            End If
                        End If

                        Dim Is_HtsC07x02_Sono2 As Boolean = False
                        If ChihoForeignZeiChohyoKbn Then
                            If 0 <> TokiKojoForeignZeiJodan OrElse 0 <> TokiKojoForeignZeiGedan OrElse 0 <> YokukiKurikoshigakuYokukiKeiJodan OrElse 0 <> YokukiKurikoshigakuYokukiKeiGedan Then
                                dom.Add(GroupCode_HtsC07x02Sono2)
                                Is_HtsC07x02_Sono2 = True
                            End If
                        End If

                        ' Any of these sixteen amounts above zero sets the flag. C07x02x01 prints
                        ' only together with Sono1 or Sono2, and the same flag also gates
                        ' C20x04x01.
                        Dim Is_HtsC07x02x01 As Boolean = False
                        If TotalKokuzeiYoyugakuTokiKasangaku > 0 OrElse
                           TotalKokuzeiYoyugakuYokukiKurikoshigaku > 0 OrElse
                           TotalDofukenYoyugakuTokiKasangaku > 0 OrElse
                           TotalDofukenYoyugakuYokukiKurikoshigaku > 0 OrElse
                           TotalShichosonYoyugakuTokiKasangaku > 0 OrElse
                           TotalShichosonYoyugakuYokukiKurikoshigaku > 0 OrElse
                           TotalYoyugakuTokiMinashigaku > 0 OrElse
                           TotalYoyugakuYokukiKurikoshigakuChiho > 0 OrElse
                           TokiKokuzeiYoyugakuTokiKasangaku > 0 OrElse
                           TokiKokuzeiYoyugakuYokukiKurikoshigaku > 0 OrElse
                           TokiDofukenYoyugakuTokiKasangaku > 0 OrElse
                           TokiDofukenYoyugakuYokukiKurikoshigaku > 0 OrElse
                           TokiShichosonYoyugakuTokiKasangaku > 0 OrElse
                           TokiShichosonYoyugakuYokukiKurikoshigaku > 0 OrElse
                           TokiKojoGendogakuOverTokiMinashigaku > 0 OrElse
                           TokiKojoGendogakuOverYokukiKurikoshigakuChiho > 0 Then
                            Is_HtsC07x02x01 = True
                        End If

                        ' Whichever of Sono1 and Sono2 was added, C07x02x01 follows it directly in
                        ' the batch, because no other Add runs in between.
                        If Is_HtsC07x02_Sono1x01 OrElse Is_HtsC07x02_Sono2 Then
                            If Is_HtsC07x02x01 Then
                                dom.Add(GroupCode_HtsC07x02x01)
                            End If
                        End If

                        ' C07x02x02 needs three things together: detail rows,
                        ' SeireiDofukenTekiyoUmu, and Sono1 or Sono2 already added.
                        If 0 < conditionData.HtsC07x02x02MeisaiData.M_HtsC07x02x02Meisai.Rows.Count Then
                            If SeireiDofukenTekiyoUmu Then
                                If Is_HtsC07x02_Sono1x01 OrElse Is_HtsC07x02_Sono2 Then
                                    dom.Add(GroupCode_HtsC07x02x02)
                                End If
                            End If
                        End If

                        If 0 < conditionData.HtsWC07x03Data.M_HtsWC07x03.Rows.Count AndAlso Me.CheckWordProcesserOutput(conditionData, HtsWC07x03Edit) Then
                            dom.Add(GroupCode_HtsWChihoC07x03)
                        End If

                        If "0" <> TodofukenBunkatukbn Then
                            If GyoushuKbn AndAlso ("1" = TodofukenBunkatukbn OrElse "3" = TodofukenBunkatukbn) AndAlso
                                "0" = GaibuKingakuMeisaiHyoyouKbn Then
                                dom.Add(GroupCode_HtsChihoC10HiSeizo)
                            Else
                                dom.Add(GroupCode_HtsChihoC10Seizo)
                            End If
                        End If

                        ' C20 is the root of a chain. C20x04 needs C20. C20x04x01 needs C20x04 and
                        ' the C07x02x01 flag. C20x04x02 needs C20x04, its detail rows and
                        ' SeireiShichosonTekiyoUmu. C20x02x05 needs C20 meisai rows and a non-zero
                        ' TotalKojoMisaiGaku.
                        Dim Is_HtsC20 As Boolean = False
                        ' C20 depends only on M_HtsC20Meisai having rows. No amount is tested for
                        ' it.
                        If 0 < conditionData.HtsC20MeisaiData.M_HtsC20Meisai.Count Then
                            dom.Add(GroupCode_HtsChihoC20)
                            Is_HtsC20 = True
                        End If

                        ' For example, with C20 meisai rows and TotalKojoMisaiGaku -10, both
                        ' C06x02x05 (added earlier) and C20x02x05 print. With no C20 rows, only
                        ' C06x02x05 prints.
                        If 0 < conditionData.HtsC20MeisaiData.M_HtsC20Meisai.Count AndAlso 0 <> TotalKojoMisaiGaku Then
                            dom.Add(GroupCode_HtsChihoC20x02x05)
                        End If

                        ' Only the Gedan amounts decide C20x04. The test is "<> 0", so negatives
                        ' count.
                        Dim Is_HtsC20x04 As Boolean = False
                        If Is_HtsC20 Then
                            If 0 <> TokiKojoForeignZeiGedan OrElse 0 <> YokukiKurikoshigakuYokukiKeiGedan Then
                                dom.Add(GroupCode_HtsC20x04)
                                Is_HtsC20x04 = True
                            End If
                        End If

                        If Is_HtsC20 Then
                            If Is_HtsC20x04 Then
                                ' C20x04x01 reuses the C07x02x01 flag. That flag was computed from
                                ' its sixteen amounts whether or not Sono1 or Sono2 was added, and
                                ' here it needs C20x04 instead of either of them.
                                If Is_HtsC07x02x01 Then
                                    dom.Add(GroupCode_HtsC20x04x01)
                                End If
                            End If
                        End If

                        If Is_HtsC20 AndAlso 0 < conditionData.HtsC20x04x02MeisaiData.M_HtsC20x04x02Meisai.Rows.Count Then
                            If SeireiShichosonTekiyoUmu Then
                                If Is_HtsC20x04 Then
                                    dom.Add(GroupCode_HtsC20x04x02)
                                End If
                            End If
                        End If

                        ' As with WC07x03, the count is taken after the Shichoson filter. Both the
                        ' remaining rows and an output row with OutputKbn "1" are required.
                        If 0 < conditionData.HtsWC20x05Data.M_HtsWC20x05.Rows.Count AndAlso Me.CheckWordProcesserOutput(conditionData, HtsWC20x05Edit) Then
                            dom.Add(GroupCode_HtsWChihoC20x05)
                        End If

                        ' Any ShichosonBunkatukbn other than "0" adds C22x02.
                        If "0" <> ShichosonBunkatukbn Then
                            dom.Add(GroupCode_HtsChihoC22x02)
                        End If

                        ' Rows of M_HtsC06x05 are taken here by position, not by filtering on
                        ' JigyoYoshikiKbn. Index 0 and index 1 stand for the two styles, so for
                        ' style "1" the table must hold two rows. The branches below exclude each
                        ' other, so the code is added at most once per call.
                        If 0 <> conditionData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho.Rows.Count Then
                            ' AndAlso keeps row 0 from being read unless the style is "0". For
                            ' style "0", M_HtsC06x05 must hold at least one row on this path.
                            If ChushoHojin = JigyoYoshikiKbn AndAlso conditionData.HtsC06x05Data.M_HtsC06x05(0).IryoHojinShotokuKeisanSakuseiKbn Then
                                dom.Add(GroupCode_HtsIryoHojinShotoku)
                            End If

                            If JigyoYoshikiKbn6goSono2 = JigyoYoshikiKbn Then
                                ' With DenkiKyokyuGyoKbn set, only the second row's flag counts.
                                ' Without it, either row's flag is enough.
                                If DenkiKyokyuGyoKbn AndAlso conditionData.HtsC06x05Data.M_HtsC06x05(1).IryoHojinShotokuKeisanSakuseiKbn Then
                                    dom.Add(GroupCode_HtsIryoHojinShotoku)
                                End If

                                ' For example, style "1" with DenkiKyokyuGyoKbn False, the row-0
                                ' flag True and the row-1 flag False adds the code. The same rows
                                ' with DenkiKyokyuGyoKbn True add nothing.
                                If Not DenkiKyokyuGyoKbn Then
                                    If conditionData.HtsC06x05Data.M_HtsC06x05(0).IryoHojinShotokuKeisanSakuseiKbn OrElse conditionData.HtsC06x05Data.M_HtsC06x05(1).IryoHojinShotokuKeisanSakuseiKbn Then
                                        dom.Add(GroupCode_HtsIryoHojinShotoku)
                                    End If
                                End If
                            End If

                        End If

                        ' The Yotei C06x04x03 form reads M_HtsY06x04x03, a separate table from the
                        ' C06x04x03 totals above.
                        If YoteiJugyoshaSumTotal > 0 OrElse YoteiKintowariGaku > 0 Then
                            dom.Add(GroupCode_HtsYoteiC06x04x03)
                        End If

                        ' Style "0" gets one YoteiDofuken form. Any other style gets the Sono2
                        ' form and its Jiyo attachment.
                        If ChushoHojin = JigyoYoshikiKbn Then
                            ' YoteiDofuken requires no amount. Whenever office rows exist, one of
                            ' its two variants is added.
                            dom.Add(GroupCode_HtsYoteiDofuken)
                        Else
                            dom.Add(GroupCode_HtsYoteiDofukenSono2)
                            dom.Add(GroupCode_HtsYoteiDofukenSono2Jiyo)
                        End If

                        ' HtsYoteiC20x03 needs only its detail rows and does not depend on C20.
                        If 0 < conditionData.HtsC20x03MeisaiData.M_HtsC20x03Meisai.Count Then
                            dom.Add(GroupCode_HtsYoteiC20x03)
                        End If
                    End If

                    ' These forms are added for the local selector whenever it matches, even with
                    ' no office rows. Only HtsNofushoChihoHojin also depends on FromJigyoNendo.
                    dom.Add(GroupCode_HtsNofuzeiNofu)

                    ' NofuzeiNofu, NofuzeiJigyo and NofuzeiShityo map to HtsNoufuListEdit,
                    ' HtsJigyoListEdit and HtsShityoListEdit. The class names do not follow the
                    ' code names, so the Case block is the only link.
                    dom.Add(GroupCode_HtsNofuzeiJigyo)

                    dom.Add(GroupCode_HtsNofuzeiShityo)

                    ' NofuHojin is added unconditionally, ahead of the date-gated
                    ' NofushoChihoHojin.
                    dom.Add(GroupCode_HtsNofuHojin)

                    ' A FromJigyoNendo earlier than the date in this condition never gets
                    ' HtsNofushoChihoHojin.
                    If DateTime.Parse("2014/10/01") <= userContext.Komonsaki.FromJigyoNendo Then
                        dom.Add(GroupCode_HtsNofushoChihoHojin)
                    End If

                    ' The list ends with NofuDofuken, NofuShityo, YoteiNofuDofuken and
                    ' YoteiNofuShityo in this order. These four are the last codes of every
                    ' selector-2 result.
                    dom.Add(GroupCode_HtsNofuDofuken)

                    dom.Add(GroupCode_HtsNofuShityo)

                    dom.Add(GroupCode_HtsYoteiNofuDofuken)

                    dom.Add(GroupCode_HtsYoteiNofuShityo)
                End If

            End With

            ' The array keeps insertion order. An unmatched selector returns an empty array, not
            ' Nothing.
            Return dom.ToArray(GetType(String))
        End Function

        ''' <summary>
        ''' Builds the print entries for the given codes. Data is fetched fresh on every call,
        ''' separately from the cached data that GetGroupList2 uses. dataFolder carries the
        ''' submission year, month and day in entries 0 to 2 and the list selector in entry 3.
        ''' </summary>
        Public Function GetPrintShijiDataInfo(userContext As Jalnorex.Pap05.Framework.Data.UserContextData, groupCode() As String, dataFolder As ArrayList) As PrintShijiDataInfo Implements IIkkatsuPrintOutHojin.GetPrintShijiDataInfo
            ' Result.Add is called once for each code recognised by the active mapping, in the
            ' order of groupCode. Codes that match no Case are passed over without any record.
            Dim Result As New PrintShijiDataInfo
            Dim ReportDataHolder As New Jalnorex.Pap05.Hts.UI2025.HtsReportDataHolder
            ' The same ReportDataHolderData reference is passed for every date-receiving entry.
            ' When dataFolder has fewer than four entries, its fields are never set here.
            Dim ReportDataHolderData As New Jalnorex.Pap05.Hts.Data2025.HtsReportDataHolderData
            Dim dataGetter As New Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsIkkatsuPrintOutLogicGW
            ' Starts at 1. When dataFolder has fewer than four entries, the corporate mapping is
            ' used and the submission date is not filled into ReportDataHolderData.
            Dim groupKbn As Integer = GroupCode_Hojin
            Dim reportData As New Jalnorex.Pap05.Hts.Data2025.HtsReportResultData

            ' GetData returns HtsReportResultData, a different object from the
            ' HtsIkkatsuPrintOutData used for selection. The office filters applied to the cached
            ' selection data therefore do not carry over, and they are applied again to this
            ' dataset below.
            reportData = dataGetter.GetData(userContext)

            '提出年月日
            If dataFolder.Count >= 4 Then
                With ReportDataHolder
                    .TeishutsuYear = NullReplace.NStr(dataFolder(0)) '提出年月日
                    .TeishutsuMonth = NullReplace.NStr(dataFolder(1)) '提出年月日
                    .TeishutsuDay = NullReplace.NStr(dataFolder(2)) '提出年月日
                End With
                ' ReportDataHolderData, holding the date as integers, is handed to the forms that
                ' print the submission date. The other forms get Nothing.
                With ReportDataHolderData
                    ' These integer fields are what the date-receiving forms get. Each entry is
                    ' converted once here with NullReplace.NInt.
                    .TeishutsuYear = NullReplace.NInt(dataFolder(0)) '提出年月日
                    .TeishutsuMonth = NullReplace.NInt(dataFolder(1)) '提出年月日
                    .TeishutsuDay = NullReplace.NInt(dataFolder(2)) '提出年月日
                End With
                ' Entry 3 selects the mapping below: 1 for corporate, 3 for the tekiyogaku
                ' statement, and any other value for the local forms. It has to agree with the
                ' selector that produced the codes; otherwise the codes fall through every Case
                ' and nothing is added.
                groupKbn = NullReplace.NInt(dataFolder(3))
            End If

            'ワードプロセッサ用データセットの絞り込み
            Dim Dataset As DataSet = reportData.HtsPrintEditClass.HtsPrintEditDataSet
            ' These filters rewrite tables inside reportData's dataset in place. They must run
            ' before the Copy calls below, so that every form's copy carries only the rows that
            ' match the client's offices.
            Me.RefineWordProcesserTodofuken(Dataset.Tables("M_HtsWC07x03"), Dataset.Tables("M_HtsJigyoshoInfo"))
            ' The tables are looked up by name, and DataTableCollection returns Nothing for an
            ' unknown name. The dataset must therefore contain M_HtsWC07x03, M_HtsWC20x05 and
            ' M_HtsJigyoshoInfo, or the filter fails at Clone.
            Me.RefineWordProcesserShichoson(Dataset.Tables("M_HtsWC20x05"), Dataset.Tables("M_HtsJigyoshoInfo"))
            ' This drops only the local reference. The filtered dataset is still reached through
            ' reportData for the copies.
            Dataset = Nothing

            ' Nothing or an empty array gives an empty result.
            If (Not groupCode Is Nothing) AndAlso (groupCode.Length > 0) Then

                ' Selector 1 uses this Case block. A corporate code passed in under another
                ' selector falls through without an entry.
                If groupKbn = GroupCode_Hojin Then
                    Dim listItem As String

                    ' groupCode is walked in its own order, so the print order is the order
                    ' GetGroupList2 produced, unless the caller reordered or filtered the array in
                    ' between.
                    For Each listItem In groupCode
                        Select Case listItem
                            Case GroupCode_HtsHojinB01
                                ' Each entry gets its own DataSet.Copy of structure and data, so
                                ' one form's editing cannot change what another form sees. Codes
                                ' with no Case in the active mapping are skipped without notice.
                                Result.Add(HtsB01Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, ReportDataHolderData)
                            Case GroupCode_HtsHojinB01Jiyo
                                Result.Add(HtsB01JiyoEdit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, ReportDataHolderData)
                            Case GroupCode_HtsHojinB02
                                Result.Add(HtsB02Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB03x01
                                Result.Add(HtsB03x01Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB03x01f
                                Result.Add(HtsB03x01fEdit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB04
                                ' A few forms map to a class name ending in EditControl rather
                                ' than Edit: B04, B06x01, B14x02, and C06x05x03 on the local side.
                                Result.Add(HtsB04EditControl, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB05x01
                                Result.Add(HtsB05x01Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB05x01f
                                Result.Add(HtsB05x01fEdit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB05x02
                                Result.Add(HtsB05x02Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB06x01
                                Result.Add(HtsB06x01EditControl, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB06x02
                                Result.Add(HtsB06x02Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB06x02x02
                                Result.Add(HtsB06x02x02Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB06x03
                                Result.Add(HtsB06x03Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB06x03fx01
                                Result.Add(HtsB06x03fx01Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB06x04
                                Result.Add(HtsB06x04Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB06x06
                                Result.Add(HtsB06x06Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB06x06f
                                Result.Add(HtsB06x06fEdit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB06x07
                                Result.Add(HtsB06x07Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB06x09
                                Result.Add(HtsB06x09Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB06x10
                                Result.Add(HtsB06x10Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB06x11
                                Result.Add(HtsB06x11Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB06x12
                                Result.Add(HtsB06x12Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB06x15
                                Result.Add(HtsB06x15Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB06x23
                                Result.Add(HtsB06x23Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB06x24
                                Result.Add(HtsB06x24Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB06x24f1
                                Result.Add(HtsB06x24f1Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB07x01
                                Result.Add(HtsB07x01Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB07x03
                                Result.Add(HtsB07x03Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB07x04
                                Result.Add(HtsB07x04Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB08x01
                                Result.Add(HtsB08x01Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB10x08
                                Result.Add(HtsB10x08Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB11x01
                                Result.Add(HtsB11x01Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB11x01x02
                                Result.Add(HtsB11x01x02Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB11x02
                                Result.Add(HtsB11x02Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB14x02
                                Result.Add(HtsB14x02EditControl, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB14x06
                                Result.Add(HtsB14x06Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB14x09
                                Result.Add(HtsB14x09Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB15
                                Result.Add(HtsB15Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB16x01
                                ' B16x01 and B16x02 are the only B16 forms given the date holder.
                                ' B16x04 through B16x10 get Nothing.
                                Result.Add(HtsB16x01Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, ReportDataHolderData)
                            Case GroupCode_HtsHojinB16x02
                                Result.Add(HtsB16x02Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, ReportDataHolderData)
                            Case GroupCode_HtsHojinB16x04
                                Result.Add(HtsB16x04Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB16x06
                                Result.Add(HtsB16x06Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB16x07
                                Result.Add(HtsB16x07Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB16x08
                                Result.Add(HtsB16x08Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinB16x10
                                Result.Add(HtsB16x10Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            ' The Saigai Case labels use the GroupCode constants whose values lack
                            ' Edit, which matches what CreateHojinGroupList adds. The class name
                            ' passed to Result.Add carries the Edit suffix.
                            Case GroupCode_HtsSaigaiSonshitsuEdit
                                Result.Add(HtsSaigaiSonshitsuEdit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsSaigaiSonkinEdit
                                Result.Add(HtsSaigaiSonkinEdit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsSaigaiEkikinEdit
                                Result.Add(HtsSaigaiEkikinEdit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsKampuSeikyu
                                ' The refund request also receives the date holder. Among
                                ' corporate forms, so do B01, B01Jiyo, B16x01 and B16x02.
                                Result.Add(HtsKampuSeikyuEdit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, ReportDataHolderData)
                            Case GroupCode_HtsSaigaiKampuSeikyuEdit
                                Result.Add(HtsSaigaiKampuSeikyuEdit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsSaigaiKessonEdit
                                Result.Add(HtsSaigaiKessonEdit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            ' No output-info check is repeated here. A word-processor code present
                            ' in groupCode is mapped whether or not CheckWordProcesserOutput would
                            ' pass it now.
                            Case GroupCode_HtsHojinWB06x05x02
                                Result.Add(HtsWB06x05x02Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinWB06x22
                                Result.Add(HtsWB06x22Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinWB08x02
                                Result.Add(HtsWB08x02Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinWB09x01
                                Result.Add(HtsWB09x01Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinWB09x02
                                Result.Add(HtsWB09x02Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinWB10x06
                                Result.Add(HtsWB10x06Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinWB12x13
                                Result.Add(HtsWB12x13Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinWB13x01
                                Result.Add(HtsWB13x01Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinWB13x02
                                Result.Add(HtsWB13x02Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinWB13x03
                                Result.Add(HtsWB13x03Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinWB13x04
                                Result.Add(HtsWB13x04Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinWB13x05
                                Result.Add(HtsWB13x05Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinWB16x09
                                Result.Add(HtsWB16x09Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsHojinWB17x04
                                Result.Add(HtsWB17x04Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                        End Select
                    Next
                ElseIf groupKbn = GroupCode_TekiyogakuMeisai Then
                    Dim listItem As String

                    For Each listItem In groupCode
                        Select Case listItem
                            Case GroupCode_HtsTeikiyogakumeisai
                                ' This mapping has a single code, so every other code is ignored
                                ' under selector 3.
                                Result.Add(HtsTeikiyogakumeisaiEdit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, ReportDataHolderData)
                        End Select
                    Next
                Else
                    '地方
                    Dim listItem As String
                    ' Every groupKbn other than 1 and 3 lands in this block, including values such
                    ' as 0 or 4.
                    For Each listItem In groupCode
                        Select Case listItem
                            Case GroupCode_HtsChihoC06
                                ' On the local side, the date holder goes to the four C06 layouts,
                                ' C20, the three YoteiDofuken forms and C20x03. All other local
                                ' forms get Nothing.
                                Result.Add(HtsC06Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, ReportDataHolderData)
                            Case GroupCode_HtsChihoC06_Old
                                Result.Add(HtsC06_OldEdit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, ReportDataHolderData)
                            Case GroupCode_HtsChihoC06Sono2
                                Result.Add(HtsC06Sono2Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, ReportDataHolderData)
                            Case GroupCode_HtsChihoC06Sono2_Old
                                Result.Add(HtsC06Sono2_OldEdit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, ReportDataHolderData)
                            Case GroupCode_HtsChihoC06x02x05
                                Result.Add(HtsC06x02x05Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsChihoC06x04x03
                                Result.Add(HtsC06x04x03Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            ' One Case serves all four C06x05 Add sites of the selection code, so
                            ' the date and style split there leaves no trace in the class name.
                            Case GroupCode_HtsChihoC06x05
                                Result.Add(HtsC06x05Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsChihoC06x05x02
                                Result.Add(HtsC06x05x02Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsChihoC06x05x02x02
                                Result.Add(HtsC06x05x02x02Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsChihoC06x05x02x03
                                Result.Add(HtsC06x05x02x03Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsChihoC06x05x02x04
                                Result.Add(HtsC06x05x02x04Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsChihoC06x05x03
                                Result.Add(HtsC06x05x03EditControl, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsChihoC06x05x03x02
                                Result.Add(HtsC06x05x03x02Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsChihoC06x05x04
                                Result.Add(HtsC06x05x04Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsChihoC06x05x05
                                Result.Add(HtsC06x05x05Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsChihoC06x05x06x03
                                Result.Add(HtsC06x05x06x03Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsChihoC06x06
                                Result.Add(HtsC06x06Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsChihoC06x09
                                Result.Add(HtsC06x09Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsChihoC06x11
                                Result.Add(HtsC06x11Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsChihoC06x14
                                Result.Add(HtsC06x14Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsC07x02Sono1
                                Result.Add(HtsC07x02Sono1Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsC07x02Sono2
                                Result.Add(HtsC07x02Sono2Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsC07x02x01
                                Result.Add(HtsC07x02x01Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsC07x02x02
                                Result.Add(HtsC07x02x02Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsChihoC10Seizo
                                Result.Add(HtsC10SeizoEdit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsChihoC10HiSeizo
                                Result.Add(HtsC10HiSeizoEdit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsChihoC20
                                Result.Add(HtsC20Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, ReportDataHolderData)
                            Case GroupCode_HtsChihoC20x02x05
                                Result.Add(HtsC20x02x05Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsC20x04
                                Result.Add(HtsC20x04Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsC20x04x01
                                Result.Add(HtsC20x04x01Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsC20x04x02
                                Result.Add(HtsC20x04x02Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsChihoC22x02
                                Result.Add(HtsC22x02Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsIryoHojinShotoku
                                Result.Add(HtsIryoHojinShotokuEdit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsNofuzeiNofu
                                Result.Add(HtsNoufuListEdit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsNofuzeiJigyo
                                Result.Add(HtsJigyoListEdit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsNofuzeiShityo
                                Result.Add(HtsShityoListEdit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsYoteiDofuken
                                Result.Add(HtsYoteiDofukenEdit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, ReportDataHolderData)
                            Case GroupCode_HtsYoteiDofukenSono2
                                Result.Add(HtsYoteiDofukenSono2Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, ReportDataHolderData)
                            Case GroupCode_HtsYoteiDofukenSono2Jiyo
                                Result.Add(HtsYoteiDofukenSono2JiyoEdit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, ReportDataHolderData)
                            Case GroupCode_HtsYoteiC20x03
                                Result.Add(HtsC20x03Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, ReportDataHolderData)
                            Case GroupCode_HtsNofuHojin
                                Result.Add(HtsNofuHojinEdit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsNofushoChihoHojin
                                Result.Add(HtsNofushoChihoHojinEdit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsNofuDofuken
                                Result.Add(HtsNofuDofukenEdit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsNofuShityo
                                Result.Add(HtsNofuShityoEdit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsYoteiNofuDofuken
                                Result.Add(HtsYoteiNofuDofukenEdit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsYoteiNofuShityo
                                Result.Add(HtsYoteiNofuShityoEdit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsYoteiC06x04x03
                                Result.Add(HtsY06x04x03Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            ' The local word-processor entries copy the dataset after the office
                            ' filters above, so they carry only the rows that were kept.
                            Case GroupCode_HtsWChihoC07x03
                                Result.Add(HtsWC07x03Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                            Case GroupCode_HtsWChihoC20x05
                                Result.Add(HtsWC20x05Edit, reportData.HtsPrintEditClass.HtsPrintEditDataSet.Copy, Nothing)
                        End Select
                    Next
                End If
            End If

            ' An unrecognised selector, Nothing, or an empty groupCode still returns this object,
            ' never Nothing.
            Return Result
        End Function

        ''' <summary>get reportlist</summary>       
        ''' <returns>report group code list</returns>
        Public Function GetGroupList(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData) As String() Implements IIkkatsuPrintOutHojin.GetGroupList
            '本機能はGetGroupList2へ置き換え
        End Function

        ''' <summary>
        ''' True when any output-info row names this print class with OutputKbn "1". The name is the
        ''' Edit class name passed by the callers, not the group code. Both comparisons are ordinal
        ''' and case-sensitive.
        ''' </summary>
        Private Function CheckWordProcesserOutput(reportData As HtsIkkatsuPrintOutData, reportClassName As String) As Boolean
            'OutputKbn 1:出力する
            If reportData.HtsWordProcessorOutputInfoData.M_HtsWordProcessorOutputInfo.AsEnumerable().Any(
                Function(r) reportClassName.Equals(r.ReportClassName) AndAlso "1".Equals(r.OutputKbn)) Then
                ' Any stops at the first matching row, so duplicate output-info rows make no
                ' difference. An empty table gives False.
                Return True
            End If
            Return False
        End Function

        ''' <summary>事業所情報に存在する都道府県のデータのみを残す。</summary>
        ''' <param name="dt">ワードプロセッサ出力テーブル</param>
        ''' <param name="jigyoshoInfo">事業所情報テーブル</param>
        Private Sub RefineWordProcesserTodofuken(dt As DataTable, jigyoshoInfo As DataTable)

            '出力対象の都道府県を全取得
            Dim rt As DataTable = dt.Clone()
            Dim todofukenList = (From dr As DataRow In dt Where (From jigyoshoDataRow As DataRow In jigyoshoInfo Where NullReplace.NStr(jigyoshoDataRow("TodofukenCode")).Equals(NullReplace.NStr(dr("ShichosonCode")).Substring(0, 2))).Any)
            ' ToList forces the query to run, doing the nested office lookup for every row, while
            ' dt still holds its rows. The matching rows are collected before the Clear below.
            todofukenList.ToList.ForEach(
                Sub(r)
                    ' ImportRow copies the row's values and row state into rt, which has dt's
                    ' schema from Clone.
                    rt.ImportRow(r)
                End Sub)

            'ワードプロセッサ用テーブルの置き換え
            dt.Clear()
            ' Clear followed by Merge replaces the contents while keeping the same DataTable
            ' object. Callers holding dt, or the DataSet that contains it, therefore see the
            ' filtered rows. Clearing first means Merge has no old rows to match against.
            dt.Merge(rt)

        End Sub

        ''' <summary>事業所情報に存在する市町村のデータのみを残す。</summary>
        ''' <param name="dt">ワードプロセッサ出力テーブル</param>
        ''' <param name="jigyoshoInfo">事業所情報テーブル</param>
        Private Sub RefineWordProcesserShichoson(dt As DataTable, jigyoshoInfo As DataTable)

            '出力対象の市町村を全取得
            Dim rt As DataTable = dt.Clone()
            ' The match here is on the whole code. A row is kept only when its ShichosonCode
            ' equals some office's ShikuchosonCode exactly, as strings.
            Dim shichosonList = (From dr As DataRow In dt Where (From jigyoshoDataRow As DataRow In jigyoshoInfo Where NullReplace.NStr(jigyoshoDataRow("ShikuchosonCode")).Equals(NullReplace.NStr(dr("ShichosonCode")))).Any)
            shichosonList.ToList.ForEach(
                Sub(r)
                    rt.ImportRow(r)
                End Sub)

            'ワードプロセッサ用テーブルの置き換え
            dt.Clear()
            ' Clear followed by Merge keeps the same DataTable object, so callers that hold dt, or
            ' the DataSet that contains it, see only the kept rows.
            dt.Merge(rt)

        End Sub

    End Class

End Namespace
