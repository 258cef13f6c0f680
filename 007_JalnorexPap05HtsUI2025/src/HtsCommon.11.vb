' Turns two typed result containers, HtsShinkokushoYoteiInputResultData and
' HtsNofushoOutputResultData, into plain DataSets. Each function takes one member table from each
' nested data object and adds or merges a copy into a new DataSet. Both shared functions read only
' their argument, keep no state and can be called in any order. The first builds its DataSet with
' Tables.Add, so every table name must be distinct. The second uses DataSet.Merge, so a repeated
' name folds its rows into the table already present instead of failing. Several tables, such as
' HtsBasicInfo and the CmmZeiritsu tables, are gathered by both.
Imports Jalnorex.Pap05.Hts.UI2025
Imports System.Data

Imports GrapeCity.Win.MultiRow
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.WorkBook
Imports GrapeCity.Win.Input

Imports Jalnorex.Pap05.Common.UI
Imports Jalnorex.Pap05.Common2.UI
Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Gsk.Data
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Imports Infragistics.Win.UltraWinMaskedEdit
Imports Infragistics.Win.UltraWinEditors


Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Public Class HtsCommon

    ''' <summary>
    ''' Builds a DataSet holding a copy of each member table of the container, in a fixed sequence,
    ''' so each table's position in the Tables collection follows the order of the statements below.
    ''' No value is checked for Nothing. A missing nested data object or table raises
    ''' NullReferenceException partway through, and the partly filled DataSet is never returned.
    ''' </summary>
    Friend Shared Function ToDataSetShinkokushoData(ByVal shinkokushoYoteiData As HtsShinkokushoYoteiInputResultData) As DataSet

        ' A new DataSet starts with no tables and no relations. Only tables are added here, so
        ' DataRelations defined between tables in the source containers do not carry over to the
        ' result.
        Dim dataSet As New DataSet()

        ' Copy is needed because Tables.Add throws ArgumentException for a table that already
        ' belongs to another DataSet. The copy is detached and holds its own rows, so edits to the
        ' result leave the container untouched. Tables.Add also throws DuplicateNameException when
        ' a table of the same name is already present, so each table in this list must carry a
        ' distinct TableName.
        dataSet.Tables.Add(shinkokushoYoteiData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo.Copy)
        dataSet.Tables.Add(shinkokushoYoteiData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.Copy)
        dataSet.Tables.Add(shinkokushoYoteiData.CmmTodofukenCodeData.M_CmmTodofukenCode.Copy)
        dataSet.Tables.Add(shinkokushoYoteiData.CmmTodofukenZeiJimushoData.M_CmmTodofukenZeiJimusho.Copy)
        dataSet.Tables.Add(shinkokushoYoteiData.CmmShikuchosonYakubaData.M_CmmShikuchosonYakuba.Copy)
        dataSet.Tables.Add(shinkokushoYoteiData.CmmJimushoInfoData.M_CmmJimushoInfo.Copy)
        dataSet.Tables.Add(shinkokushoYoteiData.DssELtaxChihoKokyoData.M_DssELtaxChihoKokyo.Copy)
        dataSet.Tables.Add(shinkokushoYoteiData.DssELtaxZeimuJimushoData.M_DssELtaxZeimuJimusho.Copy)
        dataSet.Tables.Add(shinkokushoYoteiData.HtsBasicInfoData.M_HtsBasicInfo.Copy)
        dataSet.Tables.Add(shinkokushoYoteiData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Copy)
        dataSet.Tables.Add(shinkokushoYoteiData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Copy)
        ' Copy keeps the source TableName, so a caller can fetch any of these tables with
        ' dataSet.Tables(name) under the same name it had in the container, as well as by
        ' position.
        dataSet.Tables.Add(shinkokushoYoteiData.HtsC06Data.M_HtsC06.Copy)
        dataSet.Tables.Add(shinkokushoYoteiData.HtsC06Sono2Data.M_HtsC06Sono2.Copy)
        dataSet.Tables.Add(shinkokushoYoteiData.HtsC06x04x03Data.M_HtsC06x04x03.Copy)
        dataSet.Tables.Add(shinkokushoYoteiData.HtsC10Data.M_HtsC10.Copy)
        dataSet.Tables.Add(shinkokushoYoteiData.HtsC10xSeizoData.M_HtsC10xSeizo.Copy)
        dataSet.Tables.Add(shinkokushoYoteiData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo.Copy)
        dataSet.Tables.Add(shinkokushoYoteiData.HtsC20MeisaiData.M_HtsC20Meisai.Copy)
        dataSet.Tables.Add(shinkokushoYoteiData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.Copy)
        dataSet.Tables.Add(shinkokushoYoteiData.HtsC22x02Data.M_HtsC22x02.Copy)
        dataSet.Tables.Add(shinkokushoYoteiData.HtsC22x02MeisaiData.M_HtsC22x02Meisai.Copy)
        dataSet.Tables.Add(shinkokushoYoteiData.HtsYoteiDofukenData.M_HtsYoteiDofuken.Copy)
        dataSet.Tables.Add(shinkokushoYoteiData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2.Copy)
        dataSet.Tables.Add(shinkokushoYoteiData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo.Copy)
        dataSet.Tables.Add(shinkokushoYoteiData.HtsC20x03Data.M_HtsC20x03.Copy)
        dataSet.Tables.Add(shinkokushoYoteiData.HtsC20x03MeisaiData.M_HtsC20x03Meisai.Copy)
        dataSet.Tables.Add(shinkokushoYoteiData.HtsY06x04x03Data.M_HtsY06x04x03.Copy)
        dataSet.Tables.Add(shinkokushoYoteiData.HtsB010CommonData.M_HtsB010Common.Copy)
        ' The seven CmmZeiritsu tables close the list in both functions, in the same order.
        dataSet.Tables.Add(shinkokushoYoteiData.CmmZeiritsuShiHojinData.M_CmmZeiritsuShiHojin.Copy)
        dataSet.Tables.Add(shinkokushoYoteiData.CmmZeiritsuShiKintoData.M_CmmZeiritsuShiKinto.Copy)
        dataSet.Tables.Add(shinkokushoYoteiData.CmmZeiritsuKenHojinData.M_CmmZeiritsuKenHojin.Copy)
        dataSet.Tables.Add(shinkokushoYoteiData.CmmZeiritsuKenKintoData.M_CmmZeiritsuKenKinto.Copy)
        dataSet.Tables.Add(shinkokushoYoteiData.CmmZeiritsuTokubetsukuKintoData.M_CmmZeiritsuTokubetsukuKinto.Copy)
        dataSet.Tables.Add(shinkokushoYoteiData.CmmZeiritsuGaikeiGaiData.M_CmmZeiritsuGaikeiGai.Copy)
        dataSet.Tables.Add(shinkokushoYoteiData.CmmZeiritsuGaikeiData.M_CmmZeiritsuGaikei.Copy)

        ' The tables in the result are independent of the argument. With 35 Add calls above, a run
        ' that returns always yields exactly 35 tables.
        Return dataSet

    End Function

    ''' <summary>
    ''' Builds one DataSet by merging a table from each nested data object of the container. Unlike
    ''' the function above, Merge never rejects a table because its name is already present. For a
    ''' new name, Merge adds the table's schema and rows as a new table. For an existing name,
    ''' incoming rows are matched by primary key and update the rows they match; rows are appended
    ''' when no key matches or no key is defined.
    ''' </summary>
    Friend Shared Function ToDataSetNofushoData(ByVal nofushoData As HtsNofushoOutputResultData) As DataSet

        ' Merge adds a missing table to this initially empty DataSet because
        ' DataSet.Merge(DataTable) uses MissingSchemaAction.Add. Any Nothing container or table
        ' met below raises NullReferenceException before the DataSet is returned.
        Dim dataSet As New DataSet()

        ' Merge writes the rows into a table that the DataSet itself owns, so the result can be
        ' edited without touching the container. On most lines Copy first makes a detached
        ' snapshot, and Merge then copies from that snapshot.
        dataSet.Merge(nofushoData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo.Copy)
        ' Each newly added table is appended to the Tables collection in merge order, so index
        ' positions depend on the order of these statements.
        dataSet.Merge(nofushoData.HtsNoufuListData.M_HtsNoufuList.Copy)
        dataSet.Merge(nofushoData.HtsNoufuListMeisaiData.M_HtsNoufuListMeisai.Copy)
        dataSet.Merge(nofushoData.HtsJigyoListData.M_HtsJigyoList.Copy)
        dataSet.Merge(nofushoData.HtsJigyoListMeisaiData.M_HtsJigyoListMeisai.Copy)
        dataSet.Merge(nofushoData.HtsShityoListData.M_HtsShityoList.Copy)
        dataSet.Merge(nofushoData.HtsShityoListMeisaiData.M_HtsShityoListMeisai.Copy)
        dataSet.Merge(nofushoData.HtsBasicInfoData.M_HtsBasicInfo.Copy)
        dataSet.Merge(nofushoData.HtsInyoKamokuData.M_HtsInyoKamoku.Copy)
        dataSet.Merge(nofushoData.HtsBeppyoRelationData.M_HtsBeppyoRelation.Copy)
        dataSet.Merge(nofushoData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki.Copy)
        dataSet.Merge(nofushoData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Copy)
        ' HtsB010Common comes before the B01 tables here but near the end in the first function.
        ' For tables with distinct names, the order changes only their position in Tables, not
        ' their contents.
        dataSet.Merge(nofushoData.HtsB010CommonData.M_HtsB010Common.Copy)
        dataSet.Merge(nofushoData.HtsB01Data.M_HtsB01.Copy)
        dataSet.Merge(nofushoData.HtsB02xData.M_HtsB02.Copy)
        dataSet.Merge(nofushoData.HtsB02MeisaiData.M_HtsB02Meisai.Copy)
        dataSet.Merge(nofushoData.HtsB03x01XData.M_HtsB03x01.Copy)
        dataSet.Merge(nofushoData.HtsB04xData.M_HtsB04.Copy)
        dataSet.Merge(nofushoData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.Copy)
        dataSet.Merge(nofushoData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.Copy)
        dataSet.Merge(nofushoData.HtsB05x01xData.M_HtsB05x01.Copy)
        dataSet.Merge(nofushoData.HtsB05x01MeisaiData.M_HtsB05x01Meisai.Copy)
        dataSet.Merge(nofushoData.HtsB05x01fxData.M_HtsB05x01f.Copy)
        dataSet.Merge(nofushoData.HtsB05x01fMeisaiData.M_HtsB05x01fMeisai.Copy)
        dataSet.Merge(nofushoData.HtsB05x02xData.M_HtsB05x02.Copy)
        dataSet.Merge(nofushoData.HtsB06x01xData.M_HtsB06x01.Copy)
        dataSet.Merge(nofushoData.HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisai.Copy)
        dataSet.Merge(nofushoData.HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisai.Copy)
        dataSet.Merge(nofushoData.HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisai.Copy)
        ' From here through HtsB06x04Meisai, and again for HtsB06x12Meisai2, the table goes to
        ' Merge directly without Copy. Merge only reads the source here; the source table is not
        ' attached to the result.
        dataSet.Merge(nofushoData.HtsB06x02Data.M_HtsB06x02)
        dataSet.Merge(nofushoData.HtsB06x02KasanMeisaiData.M_HtsB06x02KasanMeisai)
        dataSet.Merge(nofushoData.HtsB06x02GenzanMeisaiData.M_HtsB06x02GenzanMeisai)
        dataSet.Merge(nofushoData.HtsB06x02x02Data.M_HtsB06x02x02)
        dataSet.Merge(nofushoData.HtsB06x03Data.M_HtsB06x03)
        dataSet.Merge(nofushoData.HtsB06x03MeisaiData.M_HtsB06x03Meisai)
        dataSet.Merge(nofushoData.HtsB06x03fx01Data.M_HtsB06x03fx01)
        dataSet.Merge(nofushoData.HtsB06x03fx01MeisaiData.M_HtsB06x03fx01Meisai)
        dataSet.Merge(nofushoData.HtsB06x04Data.M_HtsB06x04)
        dataSet.Merge(nofushoData.HtsB06x04MeisaiData.M_HtsB06x04Meisai)
        dataSet.Merge(nofushoData.HtsB06x07Data.M_HtsB06x07.Copy)
        dataSet.Merge(nofushoData.HtsB06x09xData.M_HtsB06x09.Copy)
        dataSet.Merge(nofushoData.HtsB06x10Data.M_HtsB06x10.Copy)
        dataSet.Merge(nofushoData.HtsB06x11Data.M_HtsB06x11.Copy)
        dataSet.Merge(nofushoData.HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisai.Copy)
        dataSet.Merge(nofushoData.HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisai.Copy)
        dataSet.Merge(nofushoData.HtsB06x12Data.M_HtsB06x12.Copy)
        dataSet.Merge(nofushoData.HtsB06x12Meisai2Data.M_HtsB06x12Meisai2)
        dataSet.Merge(nofushoData.HtsB06x15Data.M_HtsB06x15.Copy)
        dataSet.Merge(nofushoData.HtsB06x15MeisaiData.M_HtsB06x15Meisai.Copy)
        dataSet.Merge(nofushoData.HtsB06x23Data.M_HtsB06x23.Copy)
        dataSet.Merge(nofushoData.HtsB06x23MeisaiData.M_HtsB06x23Meisai.Copy)
        dataSet.Merge(nofushoData.HtsB06x24Data.M_HtsB06x24.Copy)
        dataSet.Merge(nofushoData.HtsB06x24f1Data.M_HtsB06x24f1.Copy)
        dataSet.Merge(nofushoData.HtsB06x24f1MeisaiData.M_HtsB06x24f1Meisai.Copy)
        ' Tables without a B or C number in their name are gathered the same way. If two members
        ' of the container shared a TableName, the later one would merge into the earlier one
        ' rather than raise an error.
        dataSet.Merge(nofushoData.HtsTokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisai.Copy)
        dataSet.Merge(nofushoData.HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisai.Copy)
        dataSet.Merge(nofushoData.HtsB07x01xData.M_HtsB07x01.Copy)
        dataSet.Merge(nofushoData.HtsB07x01MeisaiData.M_HtsB07x01Meisai.Copy)
        dataSet.Merge(nofushoData.HtsB07x03Data.M_HtsB07x03.Copy)
        dataSet.Merge(nofushoData.HtsB07x03MeisaiData.M_HtsB07x03Meisai.Copy)
        dataSet.Merge(nofushoData.HtsB07x04Data.M_HtsB07x04.Copy)
        dataSet.Merge(nofushoData.HtsB07x04MeisaiData.M_HtsB07x04Meisai.Copy)
        dataSet.Merge(nofushoData.HtsB08x01Data.M_HtsB08x01.Copy)
        dataSet.Merge(nofushoData.HtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisai.Copy)
        dataSet.Merge(nofushoData.HtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisai.Copy)
        dataSet.Merge(nofushoData.HtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisai.Copy)
        dataSet.Merge(nofushoData.HtsB08x01HishihaiMeisaiData.M_HtsB08x01HishihaiMeisai.Copy)
        dataSet.Merge(nofushoData.HtsB10x08xData.M_HtsB10x08.Copy)
        dataSet.Merge(nofushoData.HtsB10x08MeisaiData.M_HtsB10x08Meisai.Copy)
        dataSet.Merge(nofushoData.HtsB11x01xData.M_HtsB11x01.Copy)
        dataSet.Merge(nofushoData.HtsB11x01MeisaiData.M_HtsB11x01Meisai.Copy)
        dataSet.Merge(nofushoData.HtsB11x01x02xData.M_HtsB11x01x02.Copy)
        dataSet.Merge(nofushoData.HtsB11x01x02MeisaiData.M_HtsB11x01x02Meisai.Copy)
        dataSet.Merge(nofushoData.HtsB11x02xData.M_HtsB11x02.Copy)
        dataSet.Merge(nofushoData.HtsB14x02xData.M_HtsB14x02.Copy)
        dataSet.Merge(nofushoData.HtsB14x02MeisaiData.M_HtsB14x02Meisai.Copy)
        dataSet.Merge(nofushoData.HtsB14x06Data.M_HtsB14x06.Copy)
        dataSet.Merge(nofushoData.HtsB14x06MeisaiData.M_HtsB14x06Meisai.Copy)
        dataSet.Merge(nofushoData.HtsB14x09Data.M_HtsB14x09.Copy)
        dataSet.Merge(nofushoData.HtsB15xData.M_HtsB15.Copy)
        dataSet.Merge(nofushoData.HtsB15MeisaiData.M_HtsB15Meisai.Copy)
        dataSet.Merge(nofushoData.HtsB16x01xData.M_HtsB16x01.Copy)
        dataSet.Merge(nofushoData.HtsB16x01MeisaiData.M_HtsB16x01Meisai.Copy)
        dataSet.Merge(nofushoData.HtsB16x02xData.M_HtsB16x02.Copy)
        dataSet.Merge(nofushoData.HtsB16x02MeisaiData.M_HtsB16x02Meisai.Copy)
        dataSet.Merge(nofushoData.HtsB16x04xData.M_HtsB16x04.Copy)
        dataSet.Merge(nofushoData.HtsB16x04MeisaiData.M_HtsB16x04Meisai.Copy)
        dataSet.Merge(nofushoData.HtsB16x06xData.M_HtsB16x06.Copy)
        dataSet.Merge(nofushoData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.Copy)
        dataSet.Merge(nofushoData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.Copy)
        dataSet.Merge(nofushoData.HtsB16x07xData.M_HtsB16x07.Copy)
        dataSet.Merge(nofushoData.HtsB16x07MeisaiData.M_HtsB16x07Meisai.Copy)
        dataSet.Merge(nofushoData.HtsB16x08xData.M_HtsB16x08.Copy)
        dataSet.Merge(nofushoData.HtsB16x10xData.M_HtsB16x10.Copy)
        dataSet.Merge(nofushoData.HtsB16x10MeisaiData.M_HtsB16x10Meisai.Copy)
        dataSet.Merge(nofushoData.HtsKampuSeikyushoData.M_HtsKampuSeikyusho.Copy)
        dataSet.Merge(nofushoData.HtsTekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsu.Copy)
        dataSet.Merge(nofushoData.HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.Copy)
        dataSet.Merge(nofushoData.HtsSaigaiKampuSeikyuCommonData.M_HtsSaigaiKampuSeikyuCommon.Copy)
        dataSet.Merge(nofushoData.HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyu.Copy)
        dataSet.Merge(nofushoData.HtsSaigaiKessonData.M_HtsSaigaiKesson.Copy)
        dataSet.Merge(nofushoData.HtsSaigaiSonkinData.M_HtsSaigaiSonkin.Copy)
        dataSet.Merge(nofushoData.HtsSaigaiSonkinMeisaiData.M_HtsSaigaiSonkinMeisai.Copy)
        dataSet.Merge(nofushoData.HtsSaigaiSonshitsuData.M_HtsSaigaiSonshitsu.Copy)
        dataSet.Merge(nofushoData.HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisai.Copy)
        dataSet.Merge(nofushoData.HtsSaigaiEkikinData.M_HtsSaigaiEkikin.Copy)
        dataSet.Merge(nofushoData.HtsSaigaiEkikinMeisaiData.M_HtsSaigaiEkikinMeisai.Copy)
        ' HtsChihoBasicInfo opens the C-series block. That block repeats several tables also
        ' gathered by ToDataSetShinkokushoData, such as HtsC06Sono2, HtsC10xSeizo and
        ' HtsYoteiDofuken, but here they are read from this function's own container type.
        dataSet.Merge(nofushoData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Copy)
        dataSet.Merge(nofushoData.HtsC06xData.M_HtsC06.Copy)
        dataSet.Merge(nofushoData.HtsC06Sono2Data.M_HtsC06Sono2.Copy)
        dataSet.Merge(nofushoData.HtsC06x02x05Data.M_HtsC06x02x05.Copy)
        dataSet.Merge(nofushoData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.Copy)
        dataSet.Merge(nofushoData.HtsC06x04x03xData.M_HtsC06x04x03.Copy)
        dataSet.Merge(nofushoData.HtsC06x05xData.M_HtsC06x05.Copy)
        dataSet.Merge(nofushoData.HtsC06x05x02xData.M_HtsC06x05x02.Copy)
        dataSet.Merge(nofushoData.HtsC06x05x02x02xData.M_HtsC06x05x02x02.Copy)
        dataSet.Merge(nofushoData.HtsC06x05x02x03xData.M_HtsC06x05x02x03.Copy)
        dataSet.Merge(nofushoData.HtsC06x05x02x04xData.M_HtsC06x05x02x04.Copy)
        dataSet.Merge(nofushoData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai.Copy)
        dataSet.Merge(nofushoData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai.Copy)
        dataSet.Merge(nofushoData.HtsC06x05x03xData.M_HtsC06x05x03.Copy)
        dataSet.Merge(nofushoData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai.Copy)
        dataSet.Merge(nofushoData.HtsC06x05x03x02xData.M_HtsC06x05x03x02.Copy)
        dataSet.Merge(nofushoData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai.Copy)
        dataSet.Merge(nofushoData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai.Copy)
        dataSet.Merge(nofushoData.HtsC06x05x04xData.M_HtsC06x05x04.Copy)
        dataSet.Merge(nofushoData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai.Copy)
        dataSet.Merge(nofushoData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai.Copy)
        dataSet.Merge(nofushoData.HtsC06x05x05xData.M_HtsC06x05x05.Copy)
        dataSet.Merge(nofushoData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai.Copy)
        dataSet.Merge(nofushoData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai.Copy)
        dataSet.Merge(nofushoData.HtsC06x05x06x03Data.M_HtsC06x05x06x03.Copy)
        dataSet.Merge(nofushoData.HtsC06x06Data.M_HtsC06x06.Copy)
        dataSet.Merge(nofushoData.HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisai.Copy)
        dataSet.Merge(nofushoData.HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisai.Copy)
        dataSet.Merge(nofushoData.HtsC06x09xData.M_HtsC06x09.Copy)
        dataSet.Merge(nofushoData.HtsC06x09MeisaiData.M_HtsC06x09Meisai.Copy)
        dataSet.Merge(nofushoData.HtsC06x11xData.M_HtsC06x11.Copy)
        dataSet.Merge(nofushoData.HtsC06x11MeisaiData.M_HtsC06x11Meisai.Copy)
        dataSet.Merge(nofushoData.HtsC06x14xData.M_HtsC06x14.Copy)
        dataSet.Merge(nofushoData.HtsC07x02Data.M_HtsC07x02.Copy)
        dataSet.Merge(nofushoData.HtsC07x02MeisaiData.M_HtsC07x02Meisai.Copy)
        dataSet.Merge(nofushoData.HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai.Copy)
        dataSet.Merge(nofushoData.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai.Copy)
        dataSet.Merge(nofushoData.HtsC07x02x01Data.M_HtsC07x02x01.Copy)
        dataSet.Merge(nofushoData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.Copy)
        dataSet.Merge(nofushoData.HtsC07x02x02Data.M_HtsC07x02x02.Copy)
        dataSet.Merge(nofushoData.HtsC07x02x02MeisaiData.M_HtsC07x02x02Meisai.Copy)
        dataSet.Merge(nofushoData.HtsC10xData.M_HtsC10.Copy)
        dataSet.Merge(nofushoData.HtsC10xSeizoData.M_HtsC10xSeizo.Copy)
        dataSet.Merge(nofushoData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo.Copy)
        dataSet.Merge(nofushoData.HtsC20MeisaiData.M_HtsC20Meisai.Copy)
        dataSet.Merge(nofushoData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.Copy)
        dataSet.Merge(nofushoData.HtsC22x02xData.M_HtsC22x02.Copy)
        dataSet.Merge(nofushoData.HtsC22x02MeisaiData.M_HtsC22x02Meisai.Copy)
        dataSet.Merge(nofushoData.HtsYoteiDofukenData.M_HtsYoteiDofuken.Copy)
        dataSet.Merge(nofushoData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2.Copy)
        dataSet.Merge(nofushoData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo.Copy)
        dataSet.Merge(nofushoData.HtsC20x03xData.M_HtsC20x03.Copy)
        dataSet.Merge(nofushoData.HtsC20x03xMeisaiData.M_HtsC20x03Meisai.Copy)
        dataSet.Merge(nofushoData.HtsC20x04MeisaiData.M_HtsC20x04Meisai.Copy)
        dataSet.Merge(nofushoData.HtsC20x04x02Data.M_HtsC20x04x02.Copy)
        dataSet.Merge(nofushoData.HtsC20x04x02MeisaiData.M_HtsC20x04x02Meisai.Copy)
        dataSet.Merge(nofushoData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho.Copy)
        dataSet.Merge(nofushoData.HtsY06x04x03xData.M_HtsY06x04x03.Copy)
        ' The seven CmmZeiritsu tables end this function in the same order as in
        ' ToDataSetShinkokushoData.
        dataSet.Merge(nofushoData.CmmZeiritsuShiHojinData.M_CmmZeiritsuShiHojin.Copy)
        dataSet.Merge(nofushoData.CmmZeiritsuShiKintoData.M_CmmZeiritsuShiKinto.Copy)
        dataSet.Merge(nofushoData.CmmZeiritsuKenHojinData.M_CmmZeiritsuKenHojin.Copy)
        dataSet.Merge(nofushoData.CmmZeiritsuKenKintoData.M_CmmZeiritsuKenKinto.Copy)
        dataSet.Merge(nofushoData.CmmZeiritsuTokubetsukuKintoData.M_CmmZeiritsuTokubetsukuKinto.Copy)
        dataSet.Merge(nofushoData.CmmZeiritsuGaikeiGaiData.M_CmmZeiritsuGaikeiGai.Copy)
        dataSet.Merge(nofushoData.CmmZeiritsuGaikeiData.M_CmmZeiritsuGaikei.Copy)

        ' Unlike the Add version, the table count is not fixed: a merge into a name already
        ' present adds rows but no new table.
        Return dataSet

    End Function

End Class
End Namespace
