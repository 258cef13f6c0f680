' Shared helpers in this part of HtsCommon serve the Hts UI layer. ToDataSetNoufuListInputData
' flattens an HtsNoufuListInputResultData into one untyped DataSet. It does this by copying each
' of the result's typed tables into the new set in a fixed order. SetEnable switches a
' JalnorexRadioButton between a normal state and a gray, unselectable state by changing three
' properties. The two methods share no state, so they can be called in any order.
Imports System.Data.SqlClient

Imports Jalnorex.Pap05.Framework.Common
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.UI.MultiRowBorder
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine

Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class HtsCommon


#Region "法人 DataSet変換"

    ''' <summary>
    ''' 返戻データセットをデータセットへ変換(Hts.UI用）
    ''' </summary>
    ''' <param name="NoufuListInputData">返戻データセット</param>
    ''' <returns>変換後データセット</returns>
    Friend Overloads Shared Function ToDataSetNoufuListInputData(ByVal NoufuListInputData As HtsNoufuListInputResultData) As DataSet

        ' The result is a fresh DataSet built only from copies, so the caller owns it, and changes
        ' to it never reach the source result object. Each Data member read below must be
        ' non-Nothing. Otherwise a NullReferenceException is thrown partway through, and no
        ' DataSet is returned.
        Dim ds As New DataSet
        ' Copy() is required here. A DataTable can belong to only one DataSet, and each source
        ' table already sits inside its typed DataSet, so adding the original table would throw an
        ' ArgumentException. Copy() duplicates both the schema and the rows. This first table
        ' lands at ds.Tables(0).
        ds.Tables.Add(NoufuListInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo.Copy())
        ' The copies keep their TableName. Tables.Add throws a DuplicateNameException if two added
        ' tables share a name, so every table added in this method must have a distinct name.
        ds.Tables.Add(NoufuListInputData.HtsBasicInfoData.M_HtsBasicInfo.Copy())
        ds.Tables.Add(NoufuListInputData.HtsInyoKamokuData.M_HtsInyoKamoku.Copy())
        ds.Tables.Add(NoufuListInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation.Copy())
        ds.Tables.Add(NoufuListInputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki.Copy())
        ds.Tables.Add(NoufuListInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Copy())
        ds.Tables.Add(NoufuListInputData.HtsKomokuGuideData.M_HtsKomokuGuide.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB010CommonData.M_HtsB010Common.Copy())
        ' The B-prefixed tables start here. A Meisai detail table is usually added right after its
        ' header table, which makes them neighbors in ds.Tables. That closeness is only ordering,
        ' because no DataRelation is created between any of the tables.
        ds.Tables.Add(NoufuListInputData.HtsB01Data.M_HtsB01.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB02xData.M_HtsB02.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB02MeisaiData.M_HtsB02Meisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB03x01xData.M_HtsB03x01.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB04xData.M_HtsB04.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB05x01xData.M_HtsB05x01.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB05x01fxData.M_HtsB05x01f.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB05x01fMeisaiData.M_HtsB05x01fMeisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB05x02xData.M_HtsB05x02.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB06x01xData.M_HtsB06x01.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisai.Copy())
        ' Within one group, such as the B06x02 tables here, the header comes first, then its Kasan
        ' and Genzan detail tables, then the nested x02 table. Keeping this order stable keeps
        ' index-based lookups stable.
        ds.Tables.Add(NoufuListInputData.HtsB06x02Data.M_HtsB06x02.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB06x02KasanMeisaiData.M_HtsB06x02KasanMeisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB06x02GenzanMeisaiData.M_HtsB06x02GenzanMeisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB06x02x02Data.M_HtsB06x02x02.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB06x03Data.M_HtsB06x03.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB06x03MeisaiData.M_HtsB06x03Meisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB06x03fx01Data.M_HtsB06x03fx01.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB06x03fx01MeisaiData.M_HtsB06x03fx01Meisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB06x04Data.M_HtsB06x04.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB06x04MeisaiData.M_HtsB06x04Meisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB06x07Data.M_HtsB06x07.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB06x09xData.M_HtsB06x09.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB06x10Data.M_HtsB06x10.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB06x11Data.M_HtsB06x11.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB06x12Data.M_HtsB06x12.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB06x12Meisai2Data.M_HtsB06x12Meisai2.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB06x15Data.M_HtsB06x15.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB06x15MeisaiData.M_HtsB06x15Meisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB06x23Data.M_HtsB06x23.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB06x23MeisaiData.M_HtsB06x23Meisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB06x24Data.M_HtsB06x24.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB06x24f1Data.M_HtsB06x24f1.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB06x24f1MeisaiData.M_HtsB06x24f1Meisai.Copy())
        ' These two detail tables have no B-numbered header next to them. They are placed between
        ' the B06 and B07 groups, and callers that look them up by index depend on this position.
        ds.Tables.Add(NoufuListInputData.HtsTokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB07x01xData.M_HtsB07x01.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB07x01MeisaiData.M_HtsB07x01Meisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB07x03Data.M_HtsB07x03.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB07x03MeisaiData.M_HtsB07x03Meisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB07x04Data.M_HtsB07x04.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB07x04MeisaiData.M_HtsB07x04Meisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB08x01Data.M_HtsB08x01.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB08x01HishihaiMeisaiData.M_HtsB08x01HishihaiMeisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB10x08xData.M_HtsB10x08.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB10x08MeisaiData.M_HtsB10x08Meisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB11x01xData.M_HtsB11x01.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB11x01MeisaiData.M_HtsB11x01Meisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB11x01x02xData.M_HtsB11x01x02.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB11x01x02MeisaiData.M_HtsB11x01x02Meisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB11x02xData.M_HtsB11x02.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB14x02xData.M_HtsB14x02.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB14x02MeisaiData.M_HtsB14x02Meisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB14x06Data.M_HtsB14x06.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB14x06MeisaiData.M_HtsB14x06Meisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB14x09Data.M_HtsB14x09.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB15xData.M_HtsB15.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB15MeisaiData.M_HtsB15Meisai.Copy())
        ' For the B16 group, each header table is normally followed by its own detail tables.
        ' B16x06 is an exception, with two detail tables (Kinto and Ichiji) added one after the
        ' other.
        ds.Tables.Add(NoufuListInputData.HtsB16x01xData.M_HtsB16x01.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB16x01MeisaiData.M_HtsB16x01Meisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB16x02xData.M_HtsB16x02.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB16x02MeisaiData.M_HtsB16x02Meisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB16x04xData.M_HtsB16x04.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB16x04MeisaiData.M_HtsB16x04Meisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB16x06xData.M_HtsB16x06.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB16x07xData.M_HtsB16x07.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB16x07MeisaiData.M_HtsB16x07Meisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB16x08xData.M_HtsB16x08.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB16x10xData.M_HtsB16x10.Copy())
        ds.Tables.Add(NoufuListInputData.HtsB16x10MeisaiData.M_HtsB16x10Meisai.Copy())
        ' The Kampu and Saigai tables follow the numbered B forms. The Saigai tables appear as
        ' pairs of a main table and its Meisai table, except for the common table and Kesson.
        ds.Tables.Add(NoufuListInputData.HtsKampuSeikyushoData.M_HtsKampuSeikyusho.Copy())
        ds.Tables.Add(NoufuListInputData.HtsSaigaiKampuSeikyuCommonData.M_HtsSaigaiKampuSeikyuCommon.Copy())
        ds.Tables.Add(NoufuListInputData.HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyu.Copy())
        ds.Tables.Add(NoufuListInputData.HtsSaigaiKessonData.M_HtsSaigaiKesson.Copy())
        ds.Tables.Add(NoufuListInputData.HtsSaigaiSonkinData.M_HtsSaigaiSonkin.Copy())
        ds.Tables.Add(NoufuListInputData.HtsSaigaiSonkinMeisaiData.M_HtsSaigaiSonkinMeisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsSaigaiSonshitsuData.M_HtsSaigaiSonshitsu.Copy())
        ds.Tables.Add(NoufuListInputData.HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsSaigaiEkikinData.M_HtsSaigaiEkikin.Copy())
        ds.Tables.Add(NoufuListInputData.HtsSaigaiEkikinMeisaiData.M_HtsSaigaiEkikinMeisai.Copy())
        ' The Chiho table opens the C-prefixed block. Every table from here through the Y06x04x03
        ' entry is added before the NoufuList, JigyoList and ShityoList tables.
        ds.Tables.Add(NoufuListInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC06xData.M_HtsC06.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC06Sono2Data.M_HtsC06Sono2.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC06x02x05Data.M_HtsC06x02x05.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC06x04x03xData.M_HtsC06x04x03.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC06x05xData.M_HtsC06x05.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC06x05x02xData.M_HtsC06x05x02.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC06x05x02x02xData.M_HtsC06x05x02x02.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC06x05x02x03xData.M_HtsC06x05x02x03.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC06x05x02x04xData.M_HtsC06x05x02x04.Copy())
        ' This C06x05x02x04 header has two detail tables, Zenki and Touki. They are added in that
        ' order right after it.
        ds.Tables.Add(NoufuListInputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC06x05x03xData.M_HtsC06x05x03.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC06x05x03x02xData.M_HtsC06x05x03x02.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC06x05x04xData.M_HtsC06x05x04.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC06x05x05xData.M_HtsC06x05x05.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC06x05x06x03Data.M_HtsC06x05x06x03.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC06x06Data.M_HtsC06x06.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC06x09xData.M_HtsC06x09.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC06x09MeisaiData.M_HtsC06x09Meisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC06x11Data.M_HtsC06x11.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC06x11MeisaiData.M_HtsC06x11Meisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC06x14Data.M_HtsC06x14.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC07x02Data.M_HtsC07x02.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC07x02MeisaiData.M_HtsC07x02Meisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC07x02x01Data.M_HtsC07x02x01.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC07x02x02Data.M_HtsC07x02x02.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC07x02x02MeisaiData.M_HtsC07x02x02Meisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC10xData.M_HtsC10.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC10xSeizoData.M_HtsC10xSeizo.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo.Copy())
        ' The C20 Meisai tables come after C10 with no C20 header table added. The C20x03 and
        ' C20x04 groups appear further down, after the Yotei tables.
        ds.Tables.Add(NoufuListInputData.HtsC20MeisaiData.M_HtsC20Meisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC22x02xData.M_HtsC22x02.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsYoteiDofukenData.M_HtsYoteiDofuken.Copy())
        ds.Tables.Add(NoufuListInputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2.Copy())
        ds.Tables.Add(NoufuListInputData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC20x03xData.M_HtsC20x03.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC20x03xMeisaiData.M_HtsC20x03Meisai.Copy())
        ' The C20x04 Meisai table is added before the C20x04x02 header and its own Meisai table,
        ' so it does not follow the usual header-then-detail order.
        ds.Tables.Add(NoufuListInputData.HtsC20x04MeisaiData.M_HtsC20x04Meisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC20x04x02Data.M_HtsC20x04x02.Copy())
        ds.Tables.Add(NoufuListInputData.HtsC20x04x02MeisaiData.M_HtsC20x04x02Meisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho.Copy())
        ds.Tables.Add(NoufuListInputData.HtsY06x04x03Data.M_HtsY06x04x03.Copy())
        ' The list tables are added as header/detail pairs: NoufuList, JigyoList and ShityoList,
        ' each followed by its Meisai table. This is followed by the Tekiyogaku pair.
        ds.Tables.Add(NoufuListInputData.HtsNoufuListData.M_HtsNoufuList.Copy())
        ds.Tables.Add(NoufuListInputData.HtsNoufuListMeisaiData.M_HtsNoufuListMeisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsJigyoListData.M_HtsJigyoList.Copy())
        ds.Tables.Add(NoufuListInputData.HtsJigyoListMeisaiData.M_HtsJigyoListMeisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsShityoListData.M_HtsShityoList.Copy())
        ds.Tables.Add(NoufuListInputData.HtsShityoListMeisaiData.M_HtsShityoListMeisai.Copy())
        ds.Tables.Add(NoufuListInputData.HtsTekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsu.Copy())
        ' This is the last Hts table. Counting from index 0, the Hts block together with the
        ' leading Cmm table takes 166 entries, indices 0 to 165.
        ds.Tables.Add(NoufuListInputData.HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.Copy())

        ' The Cmm Zeiritsu tables are appended after every Hts table. They take indices 166
        ' through 172, so this first one is ds.Tables(166).
        ds.Tables.Add(NoufuListInputData.CmmZeiritsuShiHojinData.M_CmmZeiritsuShiHojin.Copy())
        ds.Tables.Add(NoufuListInputData.CmmZeiritsuShiKintoData.M_CmmZeiritsuShiKinto.Copy())
        ds.Tables.Add(NoufuListInputData.CmmZeiritsuKenHojinData.M_CmmZeiritsuKenHojin.Copy())
        ds.Tables.Add(NoufuListInputData.CmmZeiritsuKenKintoData.M_CmmZeiritsuKenKinto.Copy())
        ds.Tables.Add(NoufuListInputData.CmmZeiritsuTokubetsukuKintoData.M_CmmZeiritsuTokubetsukuKinto.Copy())
        ds.Tables.Add(NoufuListInputData.CmmZeiritsuGaikeiGaiData.M_CmmZeiritsuGaikeiGai.Copy())
        ' This is the last Add call, at index 172. The finished DataSet therefore holds 173
        ' tables, and ds.Tables.Count is 173 when it is returned.
        ds.Tables.Add(NoufuListInputData.CmmZeiritsuGaikeiData.M_CmmZeiritsuGaikei.Copy())
        ' The returned DataSet has the tables but no DataRelations. Any parent/child navigation
        ' between a header and its Meisai table has to be done by the caller using key columns.
        Return ds

    End Function

#End Region

    ''' <summary>
    '''有効なコントロールかを設定する
    ''' </summary>
    ''' <remarks>UI部品利用検討会にラジオボタンの有効・無効の標準仕様そんざいせず</remarks>
    Friend Shared Sub SetEnable(ByVal opt As JalnorexRadioButton, ByVal isEnable As Boolean)
        ' Enabling resets all three properties to fixed values. ForeColor goes back to
        ' SystemColors.WindowText, not to whatever color the button had before, so a custom color
        ' set elsewhere is overwritten.
        If isEnable Then
            ' With AutoCheck on, a click changes the button's checked state again, which is the
            ' usual radio-button behavior.
            opt.AutoCheck = True
            ' TabStop restores keyboard focus by Tab, so the button is back in the form's tab
            ' order.
            opt.TabStop = True
            opt.ForeColor = SystemColors.WindowText
        Else
            ' The Enabled property is never touched, so the control stays enabled and can still
            ' raise events. Turning AutoCheck off only stops a click from changing the checked
            ' state. Any selection the button already has is kept, because Checked is not changed
            ' here.
            opt.AutoCheck = False
            ' Turning TabStop off makes the Tab key skip this button, so the user cannot reach it
            ' from the keyboard either.
            opt.TabStop = False
            ' Gray text is the only visual sign of the disabled state, because the control itself
            ' stays Enabled. Calling SetEnable(opt, True) later restores WindowText.
            opt.ForeColor = Color.Gray
        End If
    End Sub

End Class
