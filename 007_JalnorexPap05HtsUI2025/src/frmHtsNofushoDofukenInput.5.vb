Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI

Imports GrapeCity.Win.MultiRow
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025


Partial Public Class frmHtsNofushoDofukenInput
    Inherits frmHtsTreePageBase2

#Region "HtsNofushoCalc"

    ''' <summary>
    ''' 納付書 計算処理
    ''' </summary>
    Private Sub HtsNofushoCalc()

        ' Sends every return table held in HtsNofushoOutputData to the calculation service and
        ' replaces the screen tables with the service's results. Nothing on screen changes until
        ' the call returns. After that, each result table replaces its screen table in turn, and
        ' the sheets are refreshed once at the end.
        Dim ds As DataSet
        ' One Integer counter serves every copy-back loop below. Each For sets it back to 0 on
        ' entry, so nothing carries over from one table to the next. When a loop ends, i holds
        ' that table's row count. After copying rows 0, 1 and 2 it is 3. With no rows it stays 0,
        ' because the body is skipped.
        Dim i As Integer

        ' A new gateway object is made on each call, so no state is carried over from one
        ' calculation to the next on this side.
        Dim calcGw As New HtsNofushoCalcLogicGW
        ' Only the reference that CalcControl returns is used in the copy-back. The empty set
        ' created here is replaced by that assignment, so every table looked up by name later is
        ' one the service put in its result.
        Dim outputds As New DataSet

        ' ds starts empty, so no existing row can match a merged row by key. Each Merge below only
        ' adds rows.
        ds = New DataSet

        ' This runs before any table is merged, so whatever it writes into HtsNofushoOutputData is
        ' part of the request. If it is moved below the merges, those values are sent without the
        ' sheet input.
        SetSheetToDatakosin()

        ' DataSet.Clear removes the rows of every table but keeps the tables, their columns and
        ' their keys. ds has no tables yet, so it still holds nothing when the first Merge runs,
        ' and each Merge below brings in a whole table together with its schema.
        ds.Clear()
        ' This empties only the set created above. The assignment from CalcControl later replaces
        ' outputds outright, so no row cleared here can mix with the rows of the result.
        outputds.Clear()

        ' Merge copies the schema and rows of each table into ds, keeping each row's state. The
        ' service therefore works on copies, and the screen tables are not touched until the
        ' copy-back below. Each table name is merged only once, so no two sources mix rows in one
        ' ds table.
        ds.Merge(HtsNofushoOutputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo)
        ' From this table on, the merges run in the same order as the copy-back blocks further
        ' down, table for table, up to M_HtsIryoHojinKeisansho. With both lists in step, a table
        ' sent to the service can be checked against its read-back block, and a new table can go
        ' in at the same spot in each list.
        ds.Merge(HtsNofushoOutputData.HtsNoufuListData.M_HtsNoufuList)
        ' Merge keeps each row's RowState. A row the screen has marked Deleted is sent as a
        ' Deleted row, and an edited row arrives as Modified with both its original and current
        ' values, so the service sees the edit history as well as the values.
        ds.Merge(HtsNofushoOutputData.HtsNoufuListMeisaiData.M_HtsNoufuListMeisai)
        ' If HtsJigyoListData, or any other container read in this list, is Nothing, reading its
        ' table throws NullReferenceException here. The request is then never sent, and no screen
        ' table has been cleared yet.
        ds.Merge(HtsNofushoOutputData.HtsJigyoListData.M_HtsJigyoList)
        ds.Merge(HtsNofushoOutputData.HtsJigyoListMeisaiData.M_HtsJigyoListMeisai)
        ds.Merge(HtsNofushoOutputData.HtsShityoListData.M_HtsShityoList)
        ds.Merge(HtsNofushoOutputData.HtsShityoListMeisaiData.M_HtsShityoListMeisai)
        ' When ds has no table of this name, Merge adds one with the source table's columns and
        ' primary key, then copies the rows. The service therefore works with the same key
        ' definition the screen table uses.
        ds.Merge(HtsNofushoOutputData.HtsBasicInfoData.M_HtsBasicInfo)
        ds.Merge(HtsNofushoOutputData.HtsInyoKamokuData.M_HtsInyoKamoku)
        ds.Merge(HtsNofushoOutputData.HtsBeppyoRelationData.M_HtsBeppyoRelation)
        ds.Merge(HtsNofushoOutputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki)
        ds.Merge(HtsNofushoOutputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo)
        ' A screen table with no rows is still merged as a table with all its columns. The service
        ' then finds an empty M_HtsB010Common under that name, not a missing table, and the lookup
        ' in the copy-back still finds a table as long as the service keeps it.
        ds.Merge(HtsNofushoOutputData.HtsB010CommonData.M_HtsB010Common)
        ds.Merge(HtsNofushoOutputData.HtsB01Data.M_HtsB01)
        ' The property is named HtsB02xData, but the copy-back shows its table creates rows of
        ' class HtsB02Data.M_HtsB02Row. Merge and the lookup after the call both go by the table's
        ' own name, M_HtsB02, so the name of the property plays no part in matching.
        ds.Merge(HtsNofushoOutputData.HtsB02xData.M_HtsB02)
        ds.Merge(HtsNofushoOutputData.HtsB02MeisaiData.M_HtsB02Meisai)
        ' This container name ends in a capital X, HtsB03x01XData, while the row class used in the
        ' copy-back is HtsB03x01Data.M_HtsB03x01Row. Only the table name M_HtsB03x01 ties the
        ' merge to its read-back block.
        ds.Merge(HtsNofushoOutputData.HtsB03x01XData.M_HtsB03x01)
        ds.Merge(HtsNofushoOutputData.HtsB04xData.M_HtsB04)
        ' The Kasan and Genzan detail tables of M_HtsB04 are merged as two separate tables under
        ' their own names and are read back as two tables. Their rows never share one table in ds.
        ds.Merge(HtsNofushoOutputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai)
        ds.Merge(HtsNofushoOutputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai)
        ' M_HtsB05x01 and its detail table go in first, then the f-suffixed pair. Table names are
        ' compared as whole strings, so M_HtsB05x01f is a table of its own and is not combined
        ' with M_HtsB05x01 despite the shared prefix.
        ds.Merge(HtsNofushoOutputData.HtsB05x01xData.M_HtsB05x01)
        ds.Merge(HtsNofushoOutputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai)
        ds.Merge(HtsNofushoOutputData.HtsB05x01fxData.M_HtsB05x01f)
        ds.Merge(HtsNofushoOutputData.HtsB05x01fMeisaiData.M_HtsB05x01fMeisai)
        ds.Merge(HtsNofushoOutputData.HtsB05x02xData.M_HtsB05x02)
        ' M_HtsB06x01 is followed by three detail tables: Kobetsu, Kamben and Other. Each is read
        ' back and replaced on its own, so one can come back empty while the others keep rows.
        ds.Merge(HtsNofushoOutputData.HtsB06x01xData.M_HtsB06x01)
        ds.Merge(HtsNofushoOutputData.HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisai)
        ds.Merge(HtsNofushoOutputData.HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisai)
        ds.Merge(HtsNofushoOutputData.HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisai)
        ' M_HtsB06x02 has Kasan and Genzan detail tables, like M_HtsB04 above. M_HtsB06x02x02,
        ' merged after them, is a separate table with a block of its own in the copy-back.
        ds.Merge(HtsNofushoOutputData.HtsB06x02Data.M_HtsB06x02)
        ds.Merge(HtsNofushoOutputData.HtsB06x02KasanMeisaiData.M_HtsB06x02KasanMeisai)
        ds.Merge(HtsNofushoOutputData.HtsB06x02GenzanMeisaiData.M_HtsB06x02GenzanMeisai)
        ds.Merge(HtsNofushoOutputData.HtsB06x02x02Data.M_HtsB06x02x02)
        ds.Merge(HtsNofushoOutputData.HtsB06x03Data.M_HtsB06x03)
        ds.Merge(HtsNofushoOutputData.HtsB06x03MeisaiData.M_HtsB06x03Meisai)
        ' The fx01 tables are separate from M_HtsB06x03 and its detail. Four tables in all are
        ' sent here, and each is looked up by its full name after the call.
        ds.Merge(HtsNofushoOutputData.HtsB06x03fx01Data.M_HtsB06x03fx01)
        ds.Merge(HtsNofushoOutputData.HtsB06x03fx01MeisaiData.M_HtsB06x03fx01Meisai)
        ds.Merge(HtsNofushoOutputData.HtsB06x04Data.M_HtsB06x04)
        ds.Merge(HtsNofushoOutputData.HtsB06x04MeisaiData.M_HtsB06x04Meisai)
        ds.Merge(HtsNofushoOutputData.HtsB06x07Data.M_HtsB06x07)
        ds.Merge(HtsNofushoOutputData.HtsB06x09xData.M_HtsB06x09)
        ds.Merge(HtsNofushoOutputData.HtsB06x10Data.M_HtsB06x10)
        ds.Merge(HtsNofushoOutputData.HtsB06x11Data.M_HtsB06x11)
        ' M_HtsB06x11 has two detail tables whose names carry an x before the kind, Uriage and
        ' Shiken. Here the container and row class names keep that x as well, unlike the xData
        ' properties, whose row classes drop it.
        ds.Merge(HtsNofushoOutputData.HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisai)
        ds.Merge(HtsNofushoOutputData.HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisai)
        ds.Merge(HtsNofushoOutputData.HtsB06x12Data.M_HtsB06x12)
        ' M_HtsB06x12Meisai2 is the one table in this list that is read back with ImportRow
        ' instead of NewRow plus ItemArray. Its rows therefore come back matched by column name
        ' and with the state the service gave them.
        ds.Merge(HtsNofushoOutputData.HtsB06x12Meisai2Data.M_HtsB06x12Meisai2)
        ds.Merge(HtsNofushoOutputData.HtsB06x15Data.M_HtsB06x15)
        ds.Merge(HtsNofushoOutputData.HtsB06x15MeisaiData.M_HtsB06x15Meisai)
        ds.Merge(HtsNofushoOutputData.HtsB06x23Data.M_HtsB06x23)
        ds.Merge(HtsNofushoOutputData.HtsB06x23MeisaiData.M_HtsB06x23Meisai)
        ds.Merge(HtsNofushoOutputData.HtsB06x24Data.M_HtsB06x24)
        ' M_HtsB06x24f1 and its detail table are separate from M_HtsB06x24. Nothing on either side
        ' requires M_HtsB06x24 to have rows for the f1 tables to be sent or refilled.
        ds.Merge(HtsNofushoOutputData.HtsB06x24f1Data.M_HtsB06x24f1)
        ds.Merge(HtsNofushoOutputData.HtsB06x24f1MeisaiData.M_HtsB06x24f1Meisai)
        ' These two detail tables sit between the B06 and B07 groups and keep that place in the
        ' copy-back as well. Each is sent and replaced under its own name.
        ds.Merge(HtsNofushoOutputData.HtsTokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisai)
        ds.Merge(HtsNofushoOutputData.HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisai)
        ds.Merge(HtsNofushoOutputData.HtsB07x01xData.M_HtsB07x01)
        ds.Merge(HtsNofushoOutputData.HtsB07x01MeisaiData.M_HtsB07x01Meisai)
        ds.Merge(HtsNofushoOutputData.HtsB07x03Data.M_HtsB07x03)
        ds.Merge(HtsNofushoOutputData.HtsB07x03MeisaiData.M_HtsB07x03Meisai)
        ds.Merge(HtsNofushoOutputData.HtsB07x04Data.M_HtsB07x04)
        ds.Merge(HtsNofushoOutputData.HtsB07x04MeisaiData.M_HtsB07x04Meisai)
        ds.Merge(HtsNofushoOutputData.HtsB08x01Data.M_HtsB08x01)
        ' M_HtsB08x01 has four detail tables: Renketsu, Kankei, Other and Hishihai. The last is
        ' merged under the screen table's spelling, with a lower-case s. The copy-back looks it up
        ' with a capital S.
        ds.Merge(HtsNofushoOutputData.HtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisai)
        ds.Merge(HtsNofushoOutputData.HtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisai)
        ds.Merge(HtsNofushoOutputData.HtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisai)
        ds.Merge(HtsNofushoOutputData.HtsB08x01HishihaiMeisaiData.M_HtsB08x01HishihaiMeisai)
        ds.Merge(HtsNofushoOutputData.HtsB10x08xData.M_HtsB10x08)
        ds.Merge(HtsNofushoOutputData.HtsB10x08MeisaiData.M_HtsB10x08Meisai)
        ds.Merge(HtsNofushoOutputData.HtsB11x01xData.M_HtsB11x01)
        ds.Merge(HtsNofushoOutputData.HtsB11x01MeisaiData.M_HtsB11x01Meisai)
        ' The x02 suffix keeps M_HtsB11x01x02 and its detail table apart from M_HtsB11x01 and its
        ' detail. That makes four tables in all, each merged and read back under its own name.
        ds.Merge(HtsNofushoOutputData.HtsB11x01x02xData.M_HtsB11x01x02)
        ds.Merge(HtsNofushoOutputData.HtsB11x01x02MeisaiData.M_HtsB11x01x02Meisai)
        ds.Merge(HtsNofushoOutputData.HtsB11x02xData.M_HtsB11x02)
        ds.Merge(HtsNofushoOutputData.HtsB14x02xData.M_HtsB14x02)
        ds.Merge(HtsNofushoOutputData.HtsB14x02MeisaiData.M_HtsB14x02Meisai)
        ds.Merge(HtsNofushoOutputData.HtsB14x06Data.M_HtsB14x06)
        ds.Merge(HtsNofushoOutputData.HtsB14x06MeisaiData.M_HtsB14x06Meisai)
        ds.Merge(HtsNofushoOutputData.HtsB14x09Data.M_HtsB14x09)
        ' M_HtsB15 is held by HtsB15xData, while its row class in the copy-back is
        ' HtsB15Data.M_HtsB15Row, the same split between property and class name as the other
        ' xData containers.
        ds.Merge(HtsNofushoOutputData.HtsB15xData.M_HtsB15)
        ds.Merge(HtsNofushoOutputData.HtsB15MeisaiData.M_HtsB15Meisai)
        ds.Merge(HtsNofushoOutputData.HtsB16x01xData.M_HtsB16x01)
        ds.Merge(HtsNofushoOutputData.HtsB16x01MeisaiData.M_HtsB16x01Meisai)
        ds.Merge(HtsNofushoOutputData.HtsB16x02xData.M_HtsB16x02)
        ds.Merge(HtsNofushoOutputData.HtsB16x02MeisaiData.M_HtsB16x02Meisai)
        ds.Merge(HtsNofushoOutputData.HtsB16x04xData.M_HtsB16x04)
        ds.Merge(HtsNofushoOutputData.HtsB16x04MeisaiData.M_HtsB16x04Meisai)
        ds.Merge(HtsNofushoOutputData.HtsB16x06xData.M_HtsB16x06)
        ' M_HtsB16x06 has two detail tables, Kinto and Ichiji, sent and replaced one after the
        ' other. M_HtsB16x08, a little further down, goes without a detail table and is read back
        ' alone.
        ds.Merge(HtsNofushoOutputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai)
        ds.Merge(HtsNofushoOutputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai)
        ds.Merge(HtsNofushoOutputData.HtsB16x07xData.M_HtsB16x07)
        ds.Merge(HtsNofushoOutputData.HtsB16x07MeisaiData.M_HtsB16x07Meisai)
        ds.Merge(HtsNofushoOutputData.HtsB16x08xData.M_HtsB16x08)
        ds.Merge(HtsNofushoOutputData.HtsB16x10xData.M_HtsB16x10)
        ds.Merge(HtsNofushoOutputData.HtsB16x10MeisaiData.M_HtsB16x10Meisai)
        ' M_HtsKampuSeikyusho and the two Tekiyogaku tables have no form number in their names. In
        ' the copy-back they are handled in this same position, after the B16 group.
        ds.Merge(HtsNofushoOutputData.HtsKampuSeikyushoData.M_HtsKampuSeikyusho)
        ds.Merge(HtsNofushoOutputData.HtsTekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsu)
        ds.Merge(HtsNofushoOutputData.HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai)
        ' Nine Saigai tables, from the common table to M_HtsSaigaiEkikinMeisai, go in as one run
        ' and come back in the same order. Sonkin, Sonshitsu and Ekikin each have a detail table
        ' that follows its own header.
        ds.Merge(HtsNofushoOutputData.HtsSaigaiKampuSeikyuCommonData.M_HtsSaigaiKampuSeikyuCommon)
        ds.Merge(HtsNofushoOutputData.HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyu)
        ds.Merge(HtsNofushoOutputData.HtsSaigaiKessonData.M_HtsSaigaiKesson)
        ds.Merge(HtsNofushoOutputData.HtsSaigaiSonkinData.M_HtsSaigaiSonkin)
        ds.Merge(HtsNofushoOutputData.HtsSaigaiSonkinMeisaiData.M_HtsSaigaiSonkinMeisai)
        ds.Merge(HtsNofushoOutputData.HtsSaigaiSonshitsuData.M_HtsSaigaiSonshitsu)
        ds.Merge(HtsNofushoOutputData.HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisai)
        ds.Merge(HtsNofushoOutputData.HtsSaigaiEkikinData.M_HtsSaigaiEkikin)
        ' This table closes the run that comes before M_HtsChihoBasicInfo and the C tables. Both
        ' runs are read back in one pass, and the refresh comes only after all of them.
        ds.Merge(HtsNofushoOutputData.HtsSaigaiEkikinMeisaiData.M_HtsSaigaiEkikinMeisai)
        ' From here to the rate tables, the same rule applies: a table the service must read has
        ' to be merged here. A table left out of ds reaches the service neither empty nor filled.
        ds.Merge(HtsNofushoOutputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo)
        ' M_HtsC06 is held by HtsC06xData, yet its row class is HtsC06Data.M_HtsC06Row.
        ' M_HtsC06Sono2, merged next, is a separate table in its own container.
        ds.Merge(HtsNofushoOutputData.HtsC06xData.M_HtsC06)
        ds.Merge(HtsNofushoOutputData.HtsC06Sono2Data.M_HtsC06Sono2)
        ds.Merge(HtsNofushoOutputData.HtsC06x02x05Data.M_HtsC06x02x05)
        ds.Merge(HtsNofushoOutputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai)
        ds.Merge(HtsNofushoOutputData.HtsC06x04x03xData.M_HtsC06x04x03)
        ds.Merge(HtsNofushoOutputData.HtsC06x05xData.M_HtsC06x05)
        ds.Merge(HtsNofushoOutputData.HtsC06x05x02xData.M_HtsC06x05x02)
        ds.Merge(HtsNofushoOutputData.HtsC06x05x02x02xData.M_HtsC06x05x02x02)
        ds.Merge(HtsNofushoOutputData.HtsC06x05x02x03xData.M_HtsC06x05x02x03)
        ds.Merge(HtsNofushoOutputData.HtsC06x05x02x04xData.M_HtsC06x05x02x04)
        ' The Zenki and Touki detail tables both belong under M_HtsC06x05x02x04. They are merged
        ' and read back as two tables, so a row is never moved from one to the other on this side.
        ds.Merge(HtsNofushoOutputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai)
        ds.Merge(HtsNofushoOutputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai)
        ds.Merge(HtsNofushoOutputData.HtsC06x05x03xData.M_HtsC06x05x03)
        ds.Merge(HtsNofushoOutputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai)
        ds.Merge(HtsNofushoOutputData.HtsC06x05x03x02xData.M_HtsC06x05x03x02)
        ' Hihaken and Haken differ only by the Hi prefix, but as whole strings they are different
        ' names. Merge and the lookup after the call treat them as two unrelated tables.
        ds.Merge(HtsNofushoOutputData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai)
        ds.Merge(HtsNofushoOutputData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai)
        ds.Merge(HtsNofushoOutputData.HtsC06x05x04xData.M_HtsC06x05x04)
        ' Under M_HtsC06x05x04 the Shiharai detail comes before Uketori. Under M_HtsC06x05x05
        ' below, the order is the other way round. The copy-back follows the same order for each
        ' pair and looks tables up by name, so swapping a pair changes nothing on this side.
        ds.Merge(HtsNofushoOutputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai)
        ds.Merge(HtsNofushoOutputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai)
        ds.Merge(HtsNofushoOutputData.HtsC06x05x05xData.M_HtsC06x05x05)
        ds.Merge(HtsNofushoOutputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai)
        ds.Merge(HtsNofushoOutputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai)
        ' M_HtsC06x05x06x03 is the table whose copy-back reuses one row variable across passes.
        ' Its container, unlike most C06x05 ones, has no trailing x in its name.
        ds.Merge(HtsNofushoOutputData.HtsC06x05x06x03Data.M_HtsC06x05x06x03)
        ' M_HtsC06x06 and its Shunyu and Kojo details are merged as three tables. In the copy-back
        ' these three are cleared through their containers rather than through the tables
        ' themselves.
        ds.Merge(HtsNofushoOutputData.HtsC06x06Data.M_HtsC06x06)
        ds.Merge(HtsNofushoOutputData.HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisai)
        ds.Merge(HtsNofushoOutputData.HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisai)
        ' M_HtsC06x09, M_HtsC06x11 and M_HtsC06x14 come from xData containers whose row classes
        ' drop the x. The first two each have a detail table. M_HtsC06x14 goes alone.
        ds.Merge(HtsNofushoOutputData.HtsC06x09xData.M_HtsC06x09)
        ds.Merge(HtsNofushoOutputData.HtsC06x09MeisaiData.M_HtsC06x09Meisai)
        ds.Merge(HtsNofushoOutputData.HtsC06x11xData.M_HtsC06x11)
        ds.Merge(HtsNofushoOutputData.HtsC06x11MeisaiData.M_HtsC06x11Meisai)
        ds.Merge(HtsNofushoOutputData.HtsC06x14xData.M_HtsC06x14)
        ' M_HtsC07x02 has three detail tables here: Meisai, Sono1Meisai and Sono2Meisai. The x01
        ' and x02 sub-forms below each bring a header and a detail of their own.
        ds.Merge(HtsNofushoOutputData.HtsC07x02Data.M_HtsC07x02)
        ds.Merge(HtsNofushoOutputData.HtsC07x02MeisaiData.M_HtsC07x02Meisai)
        ds.Merge(HtsNofushoOutputData.HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai)
        ds.Merge(HtsNofushoOutputData.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai)
        ds.Merge(HtsNofushoOutputData.HtsC07x02x01Data.M_HtsC07x02x01)
        ds.Merge(HtsNofushoOutputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai)
        ds.Merge(HtsNofushoOutputData.HtsC07x02x02Data.M_HtsC07x02x02)
        ds.Merge(HtsNofushoOutputData.HtsC07x02x02MeisaiData.M_HtsC07x02x02Meisai)
        ' M_HtsC10 is followed by its Seizo and HiSeizo tables. Their containers keep the x that
        ' the M_HtsC10 container also has, but only M_HtsC10's row class drops it.
        ds.Merge(HtsNofushoOutputData.HtsC10xData.M_HtsC10)
        ds.Merge(HtsNofushoOutputData.HtsC10xSeizoData.M_HtsC10xSeizo)
        ds.Merge(HtsNofushoOutputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo)
        ds.Merge(HtsNofushoOutputData.HtsC20MeisaiData.M_HtsC20Meisai)
        ds.Merge(HtsNofushoOutputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai)
        ds.Merge(HtsNofushoOutputData.HtsC22x02xData.M_HtsC22x02)
        ds.Merge(HtsNofushoOutputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai)
        ' The three YoteiDofuken tables go in together. Sono2Jiyo carries rows of its own and is
        ' replaced separately from Sono2 in the copy-back.
        ds.Merge(HtsNofushoOutputData.HtsYoteiDofukenData.M_HtsYoteiDofuken)
        ds.Merge(HtsNofushoOutputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2)
        ds.Merge(HtsNofushoOutputData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo)
        ' Both containers here end in x, HtsC20x03xData and HtsC20x03xMeisaiData. The row classes
        ' are HtsC20x03Data and HtsC20x03MeisaiData, and the tables are M_HtsC20x03 and
        ' M_HtsC20x03Meisai.
        ds.Merge(HtsNofushoOutputData.HtsC20x03xData.M_HtsC20x03)
        ds.Merge(HtsNofushoOutputData.HtsC20x03xMeisaiData.M_HtsC20x03Meisai)
        ds.Merge(HtsNofushoOutputData.HtsC20x04MeisaiData.M_HtsC20x04Meisai)
        ds.Merge(HtsNofushoOutputData.HtsC20x04x02Data.M_HtsC20x04x02)
        ds.Merge(HtsNofushoOutputData.HtsC20x04x02MeisaiData.M_HtsC20x04x02Meisai)
        ds.Merge(HtsNofushoOutputData.HtsY06x04x03xData.M_HtsY06x04x03)
        ' M_HtsIryoHojinKeisansho is the last table that is both sent and read back. Its copy-back
        ' block is also the last one before the sheet refresh.
        ds.Merge(HtsNofushoOutputData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho)

        ' The CmmZeiritsu rate tables, like CmmKomonsakiInfo, are sent as input only. None of them
        ' is read back below, so any change the service makes to them never reaches the screen.
        ds.Merge(HtsNofushoOutputData.CmmZeiritsuShiHojinData.M_CmmZeiritsuShiHojin)
        ' The rate tables are merged last, after every table the service's result is read back
        ' into. With CmmKomonsakiInfo at the top of the list, the tables used only as input sit at
        ' both ends of the merges.
        ds.Merge(HtsNofushoOutputData.CmmZeiritsuShiKintoData.M_CmmZeiritsuShiKinto)
        ds.Merge(HtsNofushoOutputData.CmmZeiritsuKenHojinData.M_CmmZeiritsuKenHojin)
        ds.Merge(HtsNofushoOutputData.CmmZeiritsuKenKintoData.M_CmmZeiritsuKenKinto)
        ds.Merge(HtsNofushoOutputData.CmmZeiritsuTokubetsukuKintoData.M_CmmZeiritsuTokubetsukuKinto)
        ds.Merge(HtsNofushoOutputData.CmmZeiritsuGaikeiGaiData.M_CmmZeiritsuGaikeiGai)
        ' After this merge ds is complete and goes to the service as it is. Nothing below reads ds
        ' again, so anything the service writes into ds instead of into its result has no effect
        ' on the screen.
        ds.Merge(HtsNofushoOutputData.CmmZeiritsuGaikeiData.M_CmmZeiritsuGaikei)

        ' The caller waits here until the result arrives. If the call throws, the exception leaves
        ' this method before any screen table has been cleared, so the screen keeps its previous
        ' data.
        outputds = calcGw.CalcControl(UserContext, ds)

        ' Every block below follows the same pattern: clear the screen table, then copy in each
        ' row of the result table with the same name. If the result table has no rows, the screen
        ' table ends up empty. If the result has no table by that name, Tables returns Nothing and
        ' the Rows access throws. Tables already replaced above stay replaced, and the rest keep
        ' their old rows.
        HtsNofushoOutputData.HtsNoufuListData.M_HtsNoufuList.Clear()

        ' The row count is read once when the loop starts. With zero rows, the body never runs.
        For i = 0 To outputds.Tables("M_HtsNoufuList").Rows.Count - 1
            ' The new row is created from the screen table, so it has that table's columns and
            ' defaults. It belongs to no table until Rows.Add.
            Dim M_HtsNoufuListRow As HtsNoufuListData.M_HtsNoufuListRow = HtsNofushoOutputData.HtsNoufuListData.M_HtsNoufuList.NewM_HtsNoufuListRow()
            ' ItemArray copies values by position, not by column name. The result table must list
            ' its columns in the same order as the screen table. If it has more values than the
            ' screen table has columns, an ArgumentException is thrown. If it has fewer, the
            ' remaining columns keep their defaults. The CType only checks the row's class,
            ' because ItemArray is a DataRow member. A result row of another class throws
            ' InvalidCastException, and a result row in Deleted state throws
            ' DeletedRowInaccessibleException.
            M_HtsNoufuListRow.ItemArray = CType(outputds.Tables("M_HtsNoufuList").Rows(i), HtsNoufuListData.M_HtsNoufuListRow).ItemArray
            ' Every copied row is added in Added state. Code that reads RowState or GetChanges
            ' afterwards sees the whole result as new rows. The rows removed by Clear are gone
            ' outright, not marked Deleted. If a result holds two rows with the same primary key,
            ' Rows.Add throws a ConstraintException partway through the table.
            HtsNofushoOutputData.HtsNoufuListData.M_HtsNoufuList.Rows.Add(M_HtsNoufuListRow)
        Next
        ' The detail table is refilled from the same result set as M_HtsNoufuList above. That
        ' keeps header and detail rows taken from one calculation, but nothing here checks that
        ' the two match.
        HtsNofushoOutputData.HtsNoufuListMeisaiData.M_HtsNoufuListMeisai.Clear()

        ' Rows are read by index from 0 upward, so the screen table ends up in the order the
        ' service returned. Result rows 0, 1 and 2 become the first, second and third rows here.
        For i = 0 To outputds.Tables("M_HtsNoufuListMeisai").Rows.Count - 1
            Dim M_HtsNoufuListMeisaiRow As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow = HtsNofushoOutputData.HtsNoufuListMeisaiData.M_HtsNoufuListMeisai.NewM_HtsNoufuListMeisaiRow()
            M_HtsNoufuListMeisaiRow.ItemArray = CType(outputds.Tables("M_HtsNoufuListMeisai").Rows(i), HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsNoufuListMeisaiData.M_HtsNoufuListMeisai.Rows.Add(M_HtsNoufuListMeisaiRow)
        Next
        HtsNofushoOutputData.HtsJigyoListData.M_HtsJigyoList.Clear()

        ' The screen table just cleared cannot be the result table read on the next line. The
        ' merges put copies into ds, so this Clear leaves the rows about to be copied untouched.
        For i = 0 To outputds.Tables("M_HtsJigyoList").Rows.Count - 1
            Dim M_HtsJigyoListRow As HtsJigyoListData.M_HtsJigyoListRow = HtsNofushoOutputData.HtsJigyoListData.M_HtsJigyoList.NewM_HtsJigyoListRow()
            M_HtsJigyoListRow.ItemArray = CType(outputds.Tables("M_HtsJigyoList").Rows(i), HtsJigyoListData.M_HtsJigyoListRow).ItemArray
            HtsNofushoOutputData.HtsJigyoListData.M_HtsJigyoList.Rows.Add(M_HtsJigyoListRow)
        Next
        HtsNofushoOutputData.HtsJigyoListMeisaiData.M_HtsJigyoListMeisai.Clear()

        ' DataTable.Clear raises TableClearing and TableCleared, not a RowDeleted event for each
        ' row. A handler that watches deletions on this table is not told which rows went away.
        For i = 0 To outputds.Tables("M_HtsJigyoListMeisai").Rows.Count - 1
            Dim M_HtsJigyoListMeisaiRow As HtsJigyoListMeisaiData.M_HtsJigyoListMeisaiRow = HtsNofushoOutputData.HtsJigyoListMeisaiData.M_HtsJigyoListMeisai.NewM_HtsJigyoListMeisaiRow()
            M_HtsJigyoListMeisaiRow.ItemArray = CType(outputds.Tables("M_HtsJigyoListMeisai").Rows(i), HtsJigyoListMeisaiData.M_HtsJigyoListMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsJigyoListMeisaiData.M_HtsJigyoListMeisai.Rows.Add(M_HtsJigyoListMeisaiRow)
        Next
        HtsNofushoOutputData.HtsShityoListData.M_HtsShityoList.Clear()

        ' Rows dropped by Clear leave the table's Rows collection. A variable that still holds one
        ' of those row objects keeps a row that is no longer in the screen table.
        For i = 0 To outputds.Tables("M_HtsShityoList").Rows.Count - 1
            Dim M_HtsShityoListRow As HtsShityoListData.M_HtsShityoListRow = HtsNofushoOutputData.HtsShityoListData.M_HtsShityoList.NewM_HtsShityoListRow()
            M_HtsShityoListRow.ItemArray = CType(outputds.Tables("M_HtsShityoList").Rows(i), HtsShityoListData.M_HtsShityoListRow).ItemArray
            HtsNofushoOutputData.HtsShityoListData.M_HtsShityoList.Rows.Add(M_HtsShityoListRow)
        Next
        HtsNofushoOutputData.HtsShityoListMeisaiData.M_HtsShityoListMeisai.Clear()

        For i = 0 To outputds.Tables("M_HtsShityoListMeisai").Rows.Count - 1
            Dim M_HtsShityoListMeisaiRow As HtsShityoListMeisaiData.M_HtsShityoListMeisaiRow = HtsNofushoOutputData.HtsShityoListMeisaiData.M_HtsShityoListMeisai.NewM_HtsShityoListMeisaiRow()
            M_HtsShityoListMeisaiRow.ItemArray = CType(outputds.Tables("M_HtsShityoListMeisai").Rows(i), HtsShityoListMeisaiData.M_HtsShityoListMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsShityoListMeisaiData.M_HtsShityoListMeisai.Rows.Add(M_HtsShityoListMeisaiRow)
        Next
        HtsNofushoOutputData.HtsBasicInfoData.M_HtsBasicInfo.Clear()

        ' ItemArray converts each incoming value to the screen column's DataType. A value that
        ' cannot be converted, such as text in an integer column, raises ArgumentException during
        ' the assignment.
        For i = 0 To outputds.Tables("M_HtsBasicInfo").Rows.Count - 1
            Dim M_HtsBasicInfoRow As HtsBasicInfoData.M_HtsBasicInfoRow = HtsNofushoOutputData.HtsBasicInfoData.M_HtsBasicInfo.NewM_HtsBasicInfoRow()
            M_HtsBasicInfoRow.ItemArray = CType(outputds.Tables("M_HtsBasicInfo").Rows(i), HtsBasicInfoData.M_HtsBasicInfoRow).ItemArray
            ' A DBNull value in a column whose AllowDBNull is False is rejected with
            ' NoNullAllowedException by the time Rows.Add completes. The rows added before it stay
            ' in the table.
            HtsNofushoOutputData.HtsBasicInfoData.M_HtsBasicInfo.Rows.Add(M_HtsBasicInfoRow)
        Next
        HtsNofushoOutputData.HtsInyoKamokuData.M_HtsInyoKamoku.Clear()

        For i = 0 To outputds.Tables("M_HtsInyoKamoku").Rows.Count - 1
            Dim M_HtsInyoKamokuRow As HtsInyoKamokuData.M_HtsInyoKamokuRow = HtsNofushoOutputData.HtsInyoKamokuData.M_HtsInyoKamoku.NewM_HtsInyoKamokuRow()
            M_HtsInyoKamokuRow.ItemArray = CType(outputds.Tables("M_HtsInyoKamoku").Rows(i), HtsInyoKamokuData.M_HtsInyoKamokuRow).ItemArray
            HtsNofushoOutputData.HtsInyoKamokuData.M_HtsInyoKamoku.Rows.Add(M_HtsInyoKamokuRow)
        Next
        HtsNofushoOutputData.HtsBeppyoRelationData.M_HtsBeppyoRelation.Clear()

        ' M_HtsBeppyoRelation and M_HtsBeppyoAutoTenki are each replaced on their own. Nothing
        ' here checks rows in one against rows in the other.
        For i = 0 To outputds.Tables("M_HtsBeppyoRelation").Rows.Count - 1
            Dim M_HtsBeppyoRelationRow As HtsBeppyoRelationData.M_HtsBeppyoRelationRow = HtsNofushoOutputData.HtsBeppyoRelationData.M_HtsBeppyoRelation.NewM_HtsBeppyoRelationRow()
            M_HtsBeppyoRelationRow.ItemArray = CType(outputds.Tables("M_HtsBeppyoRelation").Rows(i), HtsBeppyoRelationData.M_HtsBeppyoRelationRow).ItemArray
            HtsNofushoOutputData.HtsBeppyoRelationData.M_HtsBeppyoRelation.Rows.Add(M_HtsBeppyoRelationRow)
        Next
        HtsNofushoOutputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki.Clear()

        For i = 0 To outputds.Tables("M_HtsBeppyoAutoTenki").Rows.Count - 1
            Dim M_HtsBeppyoAutoTenkiRow As HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow = HtsNofushoOutputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki.NewM_HtsBeppyoAutoTenkiRow()
            M_HtsBeppyoAutoTenkiRow.ItemArray = CType(outputds.Tables("M_HtsBeppyoAutoTenki").Rows(i), HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow).ItemArray
            HtsNofushoOutputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki.Rows.Add(M_HtsBeppyoAutoTenkiRow)
        Next
        HtsNofushoOutputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Clear()

        ' M_HtsJigyoshoInfo is refilled only from the result. Rows the user had on screen survive
        ' only if the service returned them.
        For i = 0 To outputds.Tables("M_HtsJigyoshoInfo").Rows.Count - 1
            Dim M_HtsJigyoshoInfoRow As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow = HtsNofushoOutputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.NewM_HtsJigyoshoInfoRow()
            M_HtsJigyoshoInfoRow.ItemArray = CType(outputds.Tables("M_HtsJigyoshoInfo").Rows(i), HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow).ItemArray
            HtsNofushoOutputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Rows.Add(M_HtsJigyoshoInfoRow)
        Next
        HtsNofushoOutputData.HtsB010CommonData.M_HtsB010Common.Clear()

        For i = 0 To outputds.Tables("M_HtsB010Common").Rows.Count - 1
            Dim M_HtsB010CommonRow As HtsB010CommonData.M_HtsB010CommonRow = HtsNofushoOutputData.HtsB010CommonData.M_HtsB010Common.NewM_HtsB010CommonRow()
            M_HtsB010CommonRow.ItemArray = CType(outputds.Tables("M_HtsB010Common").Rows(i), HtsB010CommonData.M_HtsB010CommonRow).ItemArray
            HtsNofushoOutputData.HtsB010CommonData.M_HtsB010Common.Rows.Add(M_HtsB010CommonRow)
        Next
        HtsNofushoOutputData.HtsB01Data.M_HtsB01.Clear()

        For i = 0 To outputds.Tables("M_HtsB01").Rows.Count - 1
            Dim M_HtsB01Row As HtsB01Data.M_HtsB01Row = HtsNofushoOutputData.HtsB01Data.M_HtsB01.NewM_HtsB01Row()
            ' ItemArray gives only the current version of each value. A result row's original
            ' values are not copied, and a row added as Added has no original version, so the
            ' screen cannot tell which values the service changed.
            M_HtsB01Row.ItemArray = CType(outputds.Tables("M_HtsB01").Rows(i), HtsB01Data.M_HtsB01Row).ItemArray
            HtsNofushoOutputData.HtsB01Data.M_HtsB01.Rows.Add(M_HtsB01Row)
        Next
        HtsNofushoOutputData.HtsB02xData.M_HtsB02.Clear()

        For i = 0 To outputds.Tables("M_HtsB02").Rows.Count - 1
            ' The row class is HtsB02Data.M_HtsB02Row, although the container is named
            ' HtsB02xData. When searching for this class, use the name without the x.
            Dim M_HtsB02Row As HtsB02Data.M_HtsB02Row = HtsNofushoOutputData.HtsB02xData.M_HtsB02.NewM_HtsB02Row()
            M_HtsB02Row.ItemArray = CType(outputds.Tables("M_HtsB02").Rows(i), HtsB02Data.M_HtsB02Row).ItemArray
            HtsNofushoOutputData.HtsB02xData.M_HtsB02.Rows.Add(M_HtsB02Row)
        Next
        HtsNofushoOutputData.HtsB02MeisaiData.M_HtsB02Meisai.Clear()

        For i = 0 To outputds.Tables("M_HtsB02Meisai").Rows.Count - 1
            Dim M_HtsB02MeisaiRow As HtsB02MeisaiData.M_HtsB02MeisaiRow = HtsNofushoOutputData.HtsB02MeisaiData.M_HtsB02Meisai.NewM_HtsB02MeisaiRow()
            M_HtsB02MeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB02Meisai").Rows(i), HtsB02MeisaiData.M_HtsB02MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB02MeisaiData.M_HtsB02Meisai.Rows.Add(M_HtsB02MeisaiRow)
        Next
        HtsNofushoOutputData.HtsB03x01XData.M_HtsB03x01.Clear()

        For i = 0 To outputds.Tables("M_HtsB03x01").Rows.Count - 1
            ' As in the merges, the container is HtsB03x01XData with a capital X, while the row
            ' class is HtsB03x01Data.M_HtsB03x01Row.
            Dim M_HtsB03x01Row As HtsB03x01Data.M_HtsB03x01Row = HtsNofushoOutputData.HtsB03x01XData.M_HtsB03x01.NewM_HtsB03x01Row()
            M_HtsB03x01Row.ItemArray = CType(outputds.Tables("M_HtsB03x01").Rows(i), HtsB03x01Data.M_HtsB03x01Row).ItemArray
            HtsNofushoOutputData.HtsB03x01XData.M_HtsB03x01.Rows.Add(M_HtsB03x01Row)
        Next
        HtsNofushoOutputData.HtsB04xData.M_HtsB04.Clear()

        For i = 0 To outputds.Tables("M_HtsB04").Rows.Count - 1
            Dim M_HtsB04Row As HtsB04Data.M_HtsB04Row = HtsNofushoOutputData.HtsB04xData.M_HtsB04.NewM_HtsB04Row()
            M_HtsB04Row.ItemArray = CType(outputds.Tables("M_HtsB04").Rows(i), HtsB04Data.M_HtsB04Row).ItemArray
            HtsNofushoOutputData.HtsB04xData.M_HtsB04.Rows.Add(M_HtsB04Row)
        Next
        HtsNofushoOutputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.Clear()

        For i = 0 To outputds.Tables("M_HtsB04KasanMeisai").Rows.Count - 1
            Dim M_HtsB04KasanMeisaiRow As HtsB04KasanMeisaiData.M_HtsB04KasanMeisaiRow = HtsNofushoOutputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.NewM_HtsB04KasanMeisaiRow()
            M_HtsB04KasanMeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB04KasanMeisai").Rows(i), HtsB04KasanMeisaiData.M_HtsB04KasanMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.Rows.Add(M_HtsB04KasanMeisaiRow)
        Next
        ' Clear is called here on the HtsB04GenzanMeisaiData container instead of on its
        ' M_HtsB04GenzanMeisai table. On a typed DataSet this removes the rows of every table the
        ' container holds. M_HtsB04GenzanMeisai is among them, so the refill below starts from an
        ' empty table.
        HtsNofushoOutputData.HtsB04GenzanMeisaiData.Clear()

        For i = 0 To outputds.Tables("M_HtsB04GenzanMeisai").Rows.Count - 1
            ' The new row still comes from the table M_HtsB04GenzanMeisai, as in the other blocks.
            ' Only the Clear call above differs in the object it is made on.
            Dim M_HtsB04GenzanMeisaiRow As HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisaiRow = HtsNofushoOutputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.NewM_HtsB04GenzanMeisaiRow()
            M_HtsB04GenzanMeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB04GenzanMeisai").Rows(i), HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.Rows.Add(M_HtsB04GenzanMeisaiRow)
        Next
        HtsNofushoOutputData.HtsB05x01xData.M_HtsB05x01.Clear()

        For i = 0 To outputds.Tables("M_HtsB05x01").Rows.Count - 1
            Dim M_HtsB05x01Row As HtsB05x01Data.M_HtsB05x01Row = HtsNofushoOutputData.HtsB05x01xData.M_HtsB05x01.NewM_HtsB05x01Row()
            M_HtsB05x01Row.ItemArray = CType(outputds.Tables("M_HtsB05x01").Rows(i), HtsB05x01Data.M_HtsB05x01Row).ItemArray
            HtsNofushoOutputData.HtsB05x01xData.M_HtsB05x01.Rows.Add(M_HtsB05x01Row)
        Next
        HtsNofushoOutputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai.Clear()

        For i = 0 To outputds.Tables("M_HtsB05x01Meisai").Rows.Count - 1
            Dim M_HtsB05x01MeisaiRow As HtsB05x01MeisaiData.M_HtsB05x01MeisaiRow = HtsNofushoOutputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai.NewM_HtsB05x01MeisaiRow()
            M_HtsB05x01MeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB05x01Meisai").Rows(i), HtsB05x01MeisaiData.M_HtsB05x01MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai.Rows.Add(M_HtsB05x01MeisaiRow)
        Next
        HtsNofushoOutputData.HtsB05x01fxData.M_HtsB05x01f.Clear()

        For i = 0 To outputds.Tables("M_HtsB05x01f").Rows.Count - 1
            Dim M_HtsB05x01fRow As HtsB05x01fData.M_HtsB05x01fRow = HtsNofushoOutputData.HtsB05x01fxData.M_HtsB05x01f.NewM_HtsB05x01fRow()
            M_HtsB05x01fRow.ItemArray = CType(outputds.Tables("M_HtsB05x01f").Rows(i), HtsB05x01fData.M_HtsB05x01fRow).ItemArray
            HtsNofushoOutputData.HtsB05x01fxData.M_HtsB05x01f.Rows.Add(M_HtsB05x01fRow)
        Next
        ' As with HtsB04GenzanMeisaiData, Clear is called on the container HtsB05x01fMeisaiData.
        ' M_HtsB05x01fMeisai is emptied together with any other table that container holds.
        HtsNofushoOutputData.HtsB05x01fMeisaiData.Clear()

        For i = 0 To outputds.Tables("M_HtsB05x01fMeisai").Rows.Count - 1
            Dim M_HtsB05x01fMeisaiRow As HtsB05x01fMeisaiData.M_HtsB05x01fMeisaiRow = HtsNofushoOutputData.HtsB05x01fMeisaiData.M_HtsB05x01fMeisai.NewM_HtsB05x01fMeisaiRow()
            M_HtsB05x01fMeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB05x01fMeisai").Rows(i), HtsB05x01fMeisaiData.M_HtsB05x01fMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB05x01fMeisaiData.M_HtsB05x01fMeisai.Rows.Add(M_HtsB05x01fMeisaiRow)
        Next
        HtsNofushoOutputData.HtsB05x02xData.M_HtsB05x02.Clear()

        For i = 0 To outputds.Tables("M_HtsB05x02").Rows.Count - 1
            Dim M_HtsB05x02Row As HtsB05x02Data.M_HtsB05x02Row = HtsNofushoOutputData.HtsB05x02xData.M_HtsB05x02.NewM_HtsB05x02Row()
            M_HtsB05x02Row.ItemArray = CType(outputds.Tables("M_HtsB05x02").Rows(i), HtsB05x02Data.M_HtsB05x02Row).ItemArray
            HtsNofushoOutputData.HtsB05x02xData.M_HtsB05x02.Rows.Add(M_HtsB05x02Row)
        Next
        HtsNofushoOutputData.HtsB06x01xData.M_HtsB06x01.Clear()

        For i = 0 To outputds.Tables("M_HtsB06x01").Rows.Count - 1
            ' The M_HtsB06x01 header block runs before its Kobetsu, Kamben and Other detail
            ' blocks. If a detail copy throws, the header already holds result rows while that
            ' detail and the later ones keep their old rows.
            Dim M_HtsB06x01Row As HtsB06x01Data.M_HtsB06x01Row = HtsNofushoOutputData.HtsB06x01xData.M_HtsB06x01.NewM_HtsB06x01Row()
            M_HtsB06x01Row.ItemArray = CType(outputds.Tables("M_HtsB06x01").Rows(i), HtsB06x01Data.M_HtsB06x01Row).ItemArray
            HtsNofushoOutputData.HtsB06x01xData.M_HtsB06x01.Rows.Add(M_HtsB06x01Row)
        Next
        HtsNofushoOutputData.HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisai.Clear()

        For i = 0 To outputds.Tables("M_HtsB06x01KobetsuMeisai").Rows.Count - 1
            Dim M_HtsB06x01KobetsuMeisaiRow As HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisaiRow = HtsNofushoOutputData.HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisai.NewM_HtsB06x01KobetsuMeisaiRow()
            M_HtsB06x01KobetsuMeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB06x01KobetsuMeisai").Rows(i), HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisai.Rows.Add(M_HtsB06x01KobetsuMeisaiRow)
        Next
        HtsNofushoOutputData.HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisai.Clear()

        For i = 0 To outputds.Tables("M_HtsB06x01KambenMeisai").Rows.Count - 1
            Dim M_HtsB06x01KambenMeisaiRow As HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisaiRow = HtsNofushoOutputData.HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisai.NewM_HtsB06x01KambenMeisaiRow()
            M_HtsB06x01KambenMeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB06x01KambenMeisai").Rows(i), HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisai.Rows.Add(M_HtsB06x01KambenMeisaiRow)
        Next
        HtsNofushoOutputData.HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisai.Clear()

        For i = 0 To outputds.Tables("M_HtsB06x01OtherMeisai").Rows.Count - 1
            Dim M_HtsB06x01OtherMeisaiRow As HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisaiRow = HtsNofushoOutputData.HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisai.NewM_HtsB06x01OtherMeisaiRow()
            M_HtsB06x01OtherMeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB06x01OtherMeisai").Rows(i), HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisai.Rows.Add(M_HtsB06x01OtherMeisaiRow)
        Next
        HtsNofushoOutputData.HtsB06x02Data.M_HtsB06x02.Clear()

        For i = 0 To outputds.Tables("M_HtsB06x02").Rows.Count - 1
            Dim M_HtsB06x02Row As HtsB06x02Data.M_HtsB06x02Row = HtsNofushoOutputData.HtsB06x02Data.M_HtsB06x02.NewM_HtsB06x02Row()
            M_HtsB06x02Row.ItemArray = CType(outputds.Tables("M_HtsB06x02").Rows(i), HtsB06x02Data.M_HtsB06x02Row).ItemArray
            HtsNofushoOutputData.HtsB06x02Data.M_HtsB06x02.Rows.Add(M_HtsB06x02Row)
        Next
        HtsNofushoOutputData.HtsB06x02KasanMeisaiData.M_HtsB06x02KasanMeisai.Clear()

        For i = 0 To outputds.Tables("M_HtsB06x02KasanMeisai").Rows.Count - 1
            Dim M_HtsB06x02KasanMeisaiRow As HtsB06x02KasanMeisaiData.M_HtsB06x02KasanMeisaiRow = HtsNofushoOutputData.HtsB06x02KasanMeisaiData.M_HtsB06x02KasanMeisai.NewM_HtsB06x02KasanMeisaiRow()
            M_HtsB06x02KasanMeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB06x02KasanMeisai").Rows(i), HtsB06x02KasanMeisaiData.M_HtsB06x02KasanMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB06x02KasanMeisaiData.M_HtsB06x02KasanMeisai.Rows.Add(M_HtsB06x02KasanMeisaiRow)
        Next
        HtsNofushoOutputData.HtsB06x02GenzanMeisaiData.M_HtsB06x02GenzanMeisai.Clear()

        For i = 0 To outputds.Tables("M_HtsB06x02GenzanMeisai").Rows.Count - 1
            Dim M_HtsB06x02GenzanMeisaiRow As HtsB06x02GenzanMeisaiData.M_HtsB06x02GenzanMeisaiRow = HtsNofushoOutputData.HtsB06x02GenzanMeisaiData.M_HtsB06x02GenzanMeisai.NewM_HtsB06x02GenzanMeisaiRow()
            M_HtsB06x02GenzanMeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB06x02GenzanMeisai").Rows(i), HtsB06x02GenzanMeisaiData.M_HtsB06x02GenzanMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB06x02GenzanMeisaiData.M_HtsB06x02GenzanMeisai.Rows.Add(M_HtsB06x02GenzanMeisaiRow)
        Next
        HtsNofushoOutputData.HtsB06x02x02Data.M_HtsB06x02x02.Clear()

        For i = 0 To outputds.Tables("M_HtsB06x02x02").Rows.Count - 1
            ' M_HtsB06x02x02 is read back from its own result table. Its rows do not depend on the
            ' Kasan and Genzan blocks just before it.
            Dim M_HtsB06x02x02Row As HtsB06x02x02Data.M_HtsB06x02x02Row = HtsNofushoOutputData.HtsB06x02x02Data.M_HtsB06x02x02.NewM_HtsB06x02x02Row()
            M_HtsB06x02x02Row.ItemArray = CType(outputds.Tables("M_HtsB06x02x02").Rows(i), HtsB06x02x02Data.M_HtsB06x02x02Row).ItemArray
            HtsNofushoOutputData.HtsB06x02x02Data.M_HtsB06x02x02.Rows.Add(M_HtsB06x02x02Row)
        Next
        HtsNofushoOutputData.HtsB06x03Data.M_HtsB06x03.Clear()

        For i = 0 To outputds.Tables("M_HtsB06x03").Rows.Count - 1
            Dim M_HtsB06x03Row As HtsB06x03Data.M_HtsB06x03Row = HtsNofushoOutputData.HtsB06x03Data.M_HtsB06x03.NewM_HtsB06x03Row()
            M_HtsB06x03Row.ItemArray = CType(outputds.Tables("M_HtsB06x03").Rows(i), HtsB06x03Data.M_HtsB06x03Row).ItemArray
            HtsNofushoOutputData.HtsB06x03Data.M_HtsB06x03.Rows.Add(M_HtsB06x03Row)
        Next
        HtsNofushoOutputData.HtsB06x03MeisaiData.M_HtsB06x03Meisai.Clear()

        For i = 0 To outputds.Tables("M_HtsB06x03Meisai").Rows.Count - 1
            Dim M_HtsB06x03MeisaiRow As HtsB06x03MeisaiData.M_HtsB06x03MeisaiRow = HtsNofushoOutputData.HtsB06x03MeisaiData.M_HtsB06x03Meisai.NewM_HtsB06x03MeisaiRow()
            M_HtsB06x03MeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB06x03Meisai").Rows(i), HtsB06x03MeisaiData.M_HtsB06x03MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB06x03MeisaiData.M_HtsB06x03Meisai.Rows.Add(M_HtsB06x03MeisaiRow)
        Next
        HtsNofushoOutputData.HtsB06x03fx01Data.M_HtsB06x03fx01.Clear()

        For i = 0 To outputds.Tables("M_HtsB06x03fx01").Rows.Count - 1
            Dim M_HtsB06x03fx01Row As HtsB06x03fx01Data.M_HtsB06x03fx01Row = HtsNofushoOutputData.HtsB06x03fx01Data.M_HtsB06x03fx01.NewM_HtsB06x03fx01Row()
            M_HtsB06x03fx01Row.ItemArray = CType(outputds.Tables("M_HtsB06x03fx01").Rows(i), HtsB06x03fx01Data.M_HtsB06x03fx01Row).ItemArray
            HtsNofushoOutputData.HtsB06x03fx01Data.M_HtsB06x03fx01.Rows.Add(M_HtsB06x03fx01Row)
        Next
        HtsNofushoOutputData.HtsB06x03fx01MeisaiData.M_HtsB06x03fx01Meisai.Clear()

        For i = 0 To outputds.Tables("M_HtsB06x03fx01Meisai").Rows.Count - 1
            Dim M_HtsB06x03fx01MeisaiRow As HtsB06x03fx01MeisaiData.M_HtsB06x03fx01MeisaiRow = HtsNofushoOutputData.HtsB06x03fx01MeisaiData.M_HtsB06x03fx01Meisai.NewM_HtsB06x03fx01MeisaiRow()
            M_HtsB06x03fx01MeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB06x03fx01Meisai").Rows(i), HtsB06x03fx01MeisaiData.M_HtsB06x03fx01MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB06x03fx01MeisaiData.M_HtsB06x03fx01Meisai.Rows.Add(M_HtsB06x03fx01MeisaiRow)
        Next
        HtsNofushoOutputData.HtsB06x04Data.M_HtsB06x04.Clear()

        For i = 0 To outputds.Tables("M_HtsB06x04").Rows.Count - 1
            Dim M_HtsB06x04Row As HtsB06x04Data.M_HtsB06x04Row = HtsNofushoOutputData.HtsB06x04Data.M_HtsB06x04.NewM_HtsB06x04Row()
            M_HtsB06x04Row.ItemArray = CType(outputds.Tables("M_HtsB06x04").Rows(i), HtsB06x04Data.M_HtsB06x04Row).ItemArray
            HtsNofushoOutputData.HtsB06x04Data.M_HtsB06x04.Rows.Add(M_HtsB06x04Row)
        Next
        HtsNofushoOutputData.HtsB06x04MeisaiData.M_HtsB06x04Meisai.Clear()

        For i = 0 To outputds.Tables("M_HtsB06x04Meisai").Rows.Count - 1
            Dim M_HtsB06x04MeisaiRow As HtsB06x04MeisaiData.M_HtsB06x04MeisaiRow = HtsNofushoOutputData.HtsB06x04MeisaiData.M_HtsB06x04Meisai.NewM_HtsB06x04MeisaiRow()
            M_HtsB06x04MeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB06x04Meisai").Rows(i), HtsB06x04MeisaiData.M_HtsB06x04MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB06x04MeisaiData.M_HtsB06x04Meisai.Rows.Add(M_HtsB06x04MeisaiRow)
        Next
        HtsNofushoOutputData.HtsB06x07Data.M_HtsB06x07.Clear()

        ' The row variable is declared outside the loop but assigned a fresh row on every pass. No
        ' two added rows share an object.
        Dim M_HtsB06x07Row01 As HtsB06x07Data.M_HtsB06x07Row = Nothing
        For i = 0 To outputds.Tables("M_HtsB06x07").Rows.Count - 1
            ' A new row is needed on each pass. Adding the same DataRow object a second time would
            ' throw, because the row already belongs to the table.
            M_HtsB06x07Row01 = HtsNofushoOutputData.HtsB06x07Data.M_HtsB06x07.NewM_HtsB06x07Row()
            M_HtsB06x07Row01.ItemArray = CType(outputds.Tables("M_HtsB06x07").Rows(i), HtsB06x07Data.M_HtsB06x07Row).ItemArray
            HtsNofushoOutputData.HtsB06x07Data.M_HtsB06x07.Rows.Add(M_HtsB06x07Row01)
        Next
        HtsNofushoOutputData.HtsB06x09xData.M_HtsB06x09.Clear()

        For i = 0 To outputds.Tables("M_HtsB06x09").Rows.Count - 1
            Dim M_HtsB06x09Row As HtsB06x09Data.M_HtsB06x09Row = HtsNofushoOutputData.HtsB06x09xData.M_HtsB06x09.NewM_HtsB06x09Row()
            M_HtsB06x09Row.ItemArray = CType(outputds.Tables("M_HtsB06x09").Rows(i), HtsB06x09Data.M_HtsB06x09Row).ItemArray
            HtsNofushoOutputData.HtsB06x09xData.M_HtsB06x09.Rows.Add(M_HtsB06x09Row)
        Next
        HtsNofushoOutputData.HtsB06x10Data.M_HtsB06x10.Clear()

        For i = 0 To outputds.Tables("M_HtsB06x10").Rows.Count - 1
            Dim M_HtsB06x10Row As HtsB06x10Data.M_HtsB06x10Row = HtsNofushoOutputData.HtsB06x10Data.M_HtsB06x10.NewM_HtsB06x10Row()
            M_HtsB06x10Row.ItemArray = CType(outputds.Tables("M_HtsB06x10").Rows(i), HtsB06x10Data.M_HtsB06x10Row).ItemArray
            HtsNofushoOutputData.HtsB06x10Data.M_HtsB06x10.Rows.Add(M_HtsB06x10Row)
        Next
        HtsNofushoOutputData.HtsB06x11Data.M_HtsB06x11.Clear()

        For i = 0 To outputds.Tables("M_HtsB06x11").Rows.Count - 1
            ' M_HtsB06x11 is refilled before its Uriage and Shiken details. The three lookups use
            ' the x in the detail names exactly as merged.
            Dim M_HtsB06x11Row As HtsB06x11Data.M_HtsB06x11Row = HtsNofushoOutputData.HtsB06x11Data.M_HtsB06x11.NewM_HtsB06x11Row()
            M_HtsB06x11Row.ItemArray = CType(outputds.Tables("M_HtsB06x11").Rows(i), HtsB06x11Data.M_HtsB06x11Row).ItemArray
            HtsNofushoOutputData.HtsB06x11Data.M_HtsB06x11.Rows.Add(M_HtsB06x11Row)
        Next
        HtsNofushoOutputData.HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisai.Clear()

        For i = 0 To outputds.Tables("M_HtsB06x11xUriageMeisai").Rows.Count - 1
            Dim M_HtsB06x11xUriageMeisaiRow As HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisaiRow = HtsNofushoOutputData.HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisai.NewM_HtsB06x11xUriageMeisaiRow()
            M_HtsB06x11xUriageMeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB06x11xUriageMeisai").Rows(i), HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisai.Rows.Add(M_HtsB06x11xUriageMeisaiRow)
        Next
        HtsNofushoOutputData.HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisai.Clear()

        For i = 0 To outputds.Tables("M_HtsB06x11xShikenMeisai").Rows.Count - 1
            Dim M_HtsB06x11xShikenMeisaiRow As HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisaiRow = HtsNofushoOutputData.HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisai.NewM_HtsB06x11xShikenMeisaiRow()
            M_HtsB06x11xShikenMeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB06x11xShikenMeisai").Rows(i), HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisai.Rows.Add(M_HtsB06x11xShikenMeisaiRow)
        Next
        HtsNofushoOutputData.HtsB06x12Data.M_HtsB06x12.Clear()

        For i = 0 To outputds.Tables("M_HtsB06x12").Rows.Count - 1
            Dim M_HtsB06x12Row As HtsB06x12Data.M_HtsB06x12Row = HtsNofushoOutputData.HtsB06x12Data.M_HtsB06x12.NewM_HtsB06x12Row()
            M_HtsB06x12Row.ItemArray = CType(outputds.Tables("M_HtsB06x12").Rows(i), HtsB06x12Data.M_HtsB06x12Row).ItemArray
            HtsNofushoOutputData.HtsB06x12Data.M_HtsB06x12.Rows.Add(M_HtsB06x12Row)
        Next
        HtsNofushoOutputData.HtsB06x12Meisai2Data.M_HtsB06x12Meisai2.Clear()

        ' A result column with no same-named screen column is dropped. A screen column the result
        ' lacks takes its default, so this block can absorb a reordered or extended result where
        ' the ItemArray blocks cannot.
        For i = 0 To outputds.Tables("M_HtsB06x12Meisai2").Rows.Count - 1
            ' ImportRow copies the row with its RowState and its original and current values, and
            ' it matches columns by name. Unlike the ItemArray copies, column order in the result
            ' does not matter here, and rows keep the state the service gave them.
            HtsNofushoOutputData.HtsB06x12Meisai2Data.M_HtsB06x12Meisai2.ImportRow(outputds.Tables("M_HtsB06x12Meisai2").Rows(i))
        Next
        HtsNofushoOutputData.HtsB06x15Data.M_HtsB06x15.Clear()

        For i = 0 To outputds.Tables("M_HtsB06x15").Rows.Count - 1
            Dim M_HtsB06x15Row As HtsB06x15Data.M_HtsB06x15Row = HtsNofushoOutputData.HtsB06x15Data.M_HtsB06x15.NewM_HtsB06x15Row()
            M_HtsB06x15Row.ItemArray = CType(outputds.Tables("M_HtsB06x15").Rows(i), HtsB06x15Data.M_HtsB06x15Row).ItemArray
            HtsNofushoOutputData.HtsB06x15Data.M_HtsB06x15.Rows.Add(M_HtsB06x15Row)
        Next
        HtsNofushoOutputData.HtsB06x15MeisaiData.M_HtsB06x15Meisai.Clear()

        For i = 0 To outputds.Tables("M_HtsB06x15Meisai").Rows.Count - 1
            Dim M_HtsB06x15MeisaiRow As HtsB06x15MeisaiData.M_HtsB06x15MeisaiRow = HtsNofushoOutputData.HtsB06x15MeisaiData.M_HtsB06x15Meisai.NewM_HtsB06x15MeisaiRow()
            M_HtsB06x15MeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB06x15Meisai").Rows(i), HtsB06x15MeisaiData.M_HtsB06x15MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB06x15MeisaiData.M_HtsB06x15Meisai.Rows.Add(M_HtsB06x15MeisaiRow)
        Next
        HtsNofushoOutputData.HtsB06x23Data.M_HtsB06x23.Clear()

        For i = 0 To outputds.Tables("M_HtsB06x23").Rows.Count - 1
            Dim M_HtsB06x23Row As HtsB06x23Data.M_HtsB06x23Row = HtsNofushoOutputData.HtsB06x23Data.M_HtsB06x23.NewM_HtsB06x23Row()
            M_HtsB06x23Row.ItemArray = CType(outputds.Tables("M_HtsB06x23").Rows(i), HtsB06x23Data.M_HtsB06x23Row).ItemArray
            HtsNofushoOutputData.HtsB06x23Data.M_HtsB06x23.Rows.Add(M_HtsB06x23Row)
        Next
        HtsNofushoOutputData.HtsB06x23MeisaiData.M_HtsB06x23Meisai.Clear()

        For i = 0 To outputds.Tables("M_HtsB06x23Meisai").Rows.Count - 1
            Dim M_HtsB06x23MeisaiRow As HtsB06x23MeisaiData.M_HtsB06x23MeisaiRow = HtsNofushoOutputData.HtsB06x23MeisaiData.M_HtsB06x23Meisai.NewM_HtsB06x23MeisaiRow()
            M_HtsB06x23MeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB06x23Meisai").Rows(i), HtsB06x23MeisaiData.M_HtsB06x23MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB06x23MeisaiData.M_HtsB06x23Meisai.Rows.Add(M_HtsB06x23MeisaiRow)
        Next
        HtsNofushoOutputData.HtsB06x24Data.M_HtsB06x24.Clear()

        For i = 0 To outputds.Tables("M_HtsB06x24").Rows.Count - 1
            Dim M_HtsB06x24Row As HtsB06x24Data.M_HtsB06x24Row = HtsNofushoOutputData.HtsB06x24Data.M_HtsB06x24.NewM_HtsB06x24Row()
            M_HtsB06x24Row.ItemArray = CType(outputds.Tables("M_HtsB06x24").Rows(i), HtsB06x24Data.M_HtsB06x24Row).ItemArray
            HtsNofushoOutputData.HtsB06x24Data.M_HtsB06x24.Rows.Add(M_HtsB06x24Row)
        Next
        HtsNofushoOutputData.HtsB06x24f1Data.M_HtsB06x24f1.Clear()

        ' The f1 table is refilled after M_HtsB06x24 and before its own detail. It is filled from
        ' its result table whether or not M_HtsB06x24 received rows.
        For i = 0 To outputds.Tables("M_HtsB06x24f1").Rows.Count - 1
            Dim M_HtsB06x24f1Row As HtsB06x24f1Data.M_HtsB06x24f1Row = HtsNofushoOutputData.HtsB06x24f1Data.M_HtsB06x24f1.NewM_HtsB06x24f1Row()
            M_HtsB06x24f1Row.ItemArray = CType(outputds.Tables("M_HtsB06x24f1").Rows(i), HtsB06x24f1Data.M_HtsB06x24f1Row).ItemArray
            HtsNofushoOutputData.HtsB06x24f1Data.M_HtsB06x24f1.Rows.Add(M_HtsB06x24f1Row)
        Next
        HtsNofushoOutputData.HtsB06x24f1MeisaiData.M_HtsB06x24f1Meisai.Clear()

        For i = 0 To outputds.Tables("M_HtsB06x24f1Meisai").Rows.Count - 1
            Dim M_HtsB06x24f1MeisaiRow As HtsB06x24f1MeisaiData.M_HtsB06x24f1MeisaiRow = HtsNofushoOutputData.HtsB06x24f1MeisaiData.M_HtsB06x24f1Meisai.NewM_HtsB06x24f1MeisaiRow()
            M_HtsB06x24f1MeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB06x24f1Meisai").Rows(i), HtsB06x24f1MeisaiData.M_HtsB06x24f1MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB06x24f1MeisaiData.M_HtsB06x24f1Meisai.Rows.Add(M_HtsB06x24f1MeisaiRow)
        Next
        HtsNofushoOutputData.HtsTokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisai.Clear()

        ' M_HtsTokubetsuKojoMeisai is read back at the same place it was merged, between the B06
        ' and B07 groups.
        For i = 0 To outputds.Tables("M_HtsTokubetsuKojoMeisai").Rows.Count - 1
            Dim M_HtsTokubetsuKojoMeisaiRow As HtsTokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisaiRow = HtsNofushoOutputData.HtsTokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisai.NewM_HtsTokubetsuKojoMeisaiRow()
            M_HtsTokubetsuKojoMeisaiRow.ItemArray = CType(outputds.Tables("M_HtsTokubetsuKojoMeisai").Rows(i), HtsTokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsTokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisai.Rows.Add(M_HtsTokubetsuKojoMeisaiRow)
        Next
        HtsNofushoOutputData.HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisai.Clear()

        For i = 0 To outputds.Tables("M_HtsChokaKoseigakuMeisai").Rows.Count - 1
            Dim M_HtsChokaKoseigakuMeisaiRow As HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisaiRow = HtsNofushoOutputData.HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisai.NewM_HtsChokaKoseigakuMeisaiRow()
            M_HtsChokaKoseigakuMeisaiRow.ItemArray = CType(outputds.Tables("M_HtsChokaKoseigakuMeisai").Rows(i), HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisai.Rows.Add(M_HtsChokaKoseigakuMeisaiRow)
        Next
        HtsNofushoOutputData.HtsB07x01xData.M_HtsB07x01.Clear()

        For i = 0 To outputds.Tables("M_HtsB07x01").Rows.Count - 1
            Dim M_HtsB07x01Row As HtsB07x01Data.M_HtsB07x01Row = HtsNofushoOutputData.HtsB07x01xData.M_HtsB07x01.NewM_HtsB07x01Row()
            M_HtsB07x01Row.ItemArray = CType(outputds.Tables("M_HtsB07x01").Rows(i), HtsB07x01Data.M_HtsB07x01Row).ItemArray
            HtsNofushoOutputData.HtsB07x01xData.M_HtsB07x01.Rows.Add(M_HtsB07x01Row)
        Next
        HtsNofushoOutputData.HtsB07x01MeisaiData.M_HtsB07x01Meisai.Clear()

        For i = 0 To outputds.Tables("M_HtsB07x01Meisai").Rows.Count - 1
            Dim M_HtsB07x01MeisaiRow As HtsB07x01MeisaiData.M_HtsB07x01MeisaiRow = HtsNofushoOutputData.HtsB07x01MeisaiData.M_HtsB07x01Meisai.NewM_HtsB07x01MeisaiRow()
            M_HtsB07x01MeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB07x01Meisai").Rows(i), HtsB07x01MeisaiData.M_HtsB07x01MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB07x01MeisaiData.M_HtsB07x01Meisai.Rows.Add(M_HtsB07x01MeisaiRow)
        Next
        HtsNofushoOutputData.HtsB07x03Data.M_HtsB07x03.Clear()

        For i = 0 To outputds.Tables("M_HtsB07x03").Rows.Count - 1
            Dim M_HtsB07x03Row As HtsB07x03Data.M_HtsB07x03Row = HtsNofushoOutputData.HtsB07x03Data.M_HtsB07x03.NewM_HtsB07x03Row()
            M_HtsB07x03Row.ItemArray = CType(outputds.Tables("M_HtsB07x03").Rows(i), HtsB07x03Data.M_HtsB07x03Row).ItemArray
            HtsNofushoOutputData.HtsB07x03Data.M_HtsB07x03.Rows.Add(M_HtsB07x03Row)
        Next
        HtsNofushoOutputData.HtsB07x03MeisaiData.M_HtsB07x03Meisai.Clear()

        For i = 0 To outputds.Tables("M_HtsB07x03Meisai").Rows.Count - 1
            Dim M_HtsB07x03MeisaiRow As HtsB07x03MeisaiData.M_HtsB07x03MeisaiRow = HtsNofushoOutputData.HtsB07x03MeisaiData.M_HtsB07x03Meisai.NewM_HtsB07x03MeisaiRow()
            M_HtsB07x03MeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB07x03Meisai").Rows(i), HtsB07x03MeisaiData.M_HtsB07x03MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB07x03MeisaiData.M_HtsB07x03Meisai.Rows.Add(M_HtsB07x03MeisaiRow)
        Next
        HtsNofushoOutputData.HtsB07x04Data.M_HtsB07x04.Clear()

        For i = 0 To outputds.Tables("M_HtsB07x04").Rows.Count - 1
            Dim M_HtsB07x04Row As HtsB07x04Data.M_HtsB07x04Row = HtsNofushoOutputData.HtsB07x04Data.M_HtsB07x04.NewM_HtsB07x04Row()
            M_HtsB07x04Row.ItemArray = CType(outputds.Tables("M_HtsB07x04").Rows(i), HtsB07x04Data.M_HtsB07x04Row).ItemArray
            HtsNofushoOutputData.HtsB07x04Data.M_HtsB07x04.Rows.Add(M_HtsB07x04Row)
        Next
        HtsNofushoOutputData.HtsB07x04MeisaiData.M_HtsB07x04Meisai.Clear()

        For i = 0 To outputds.Tables("M_HtsB07x04Meisai").Rows.Count - 1
            Dim M_HtsB07x04MeisaiRow As HtsB07x04MeisaiData.M_HtsB07x04MeisaiRow = HtsNofushoOutputData.HtsB07x04MeisaiData.M_HtsB07x04Meisai.NewM_HtsB07x04MeisaiRow()
            M_HtsB07x04MeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB07x04Meisai").Rows(i), HtsB07x04MeisaiData.M_HtsB07x04MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB07x04MeisaiData.M_HtsB07x04Meisai.Rows.Add(M_HtsB07x04MeisaiRow)
        Next
        HtsNofushoOutputData.HtsB08x01Data.M_HtsB08x01.Clear()

        ' M_HtsB08x01 is refilled first, and its four detail tables follow in the order they were
        ' merged.
        For i = 0 To outputds.Tables("M_HtsB08x01").Rows.Count - 1
            Dim M_HtsB08x01Row As HtsB08x01Data.M_HtsB08x01Row = HtsNofushoOutputData.HtsB08x01Data.M_HtsB08x01.NewM_HtsB08x01Row()
            M_HtsB08x01Row.ItemArray = CType(outputds.Tables("M_HtsB08x01").Rows(i), HtsB08x01Data.M_HtsB08x01Row).ItemArray
            HtsNofushoOutputData.HtsB08x01Data.M_HtsB08x01.Rows.Add(M_HtsB08x01Row)
        Next
        HtsNofushoOutputData.HtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisai.Clear()

        For i = 0 To outputds.Tables("M_HtsB08x01RenketsuMeisai").Rows.Count - 1
            Dim M_HtsB08x01RenketsuMeisaiRow As HtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisaiRow = HtsNofushoOutputData.HtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisai.NewM_HtsB08x01RenketsuMeisaiRow()
            M_HtsB08x01RenketsuMeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB08x01RenketsuMeisai").Rows(i), HtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisai.Rows.Add(M_HtsB08x01RenketsuMeisaiRow)
        Next
        HtsNofushoOutputData.HtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisai.Clear()

        For i = 0 To outputds.Tables("M_HtsB08x01KankeiMeisai").Rows.Count - 1
            Dim M_HtsB08x01KankeiMeisaiRow As HtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisaiRow = HtsNofushoOutputData.HtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisai.NewM_HtsB08x01KankeiMeisaiRow()
            M_HtsB08x01KankeiMeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB08x01KankeiMeisai").Rows(i), HtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisai.Rows.Add(M_HtsB08x01KankeiMeisaiRow)
        Next
        HtsNofushoOutputData.HtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisai.Clear()

        For i = 0 To outputds.Tables("M_HtsB08x01OtherMeisai").Rows.Count - 1
            Dim M_HtsB08x01OtherMeisaiRow As HtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisaiRow = HtsNofushoOutputData.HtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisai.NewM_HtsB08x01OtherMeisaiRow()
            M_HtsB08x01OtherMeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB08x01OtherMeisai").Rows(i), HtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisai.Rows.Add(M_HtsB08x01OtherMeisaiRow)
        Next
        HtsNofushoOutputData.HtsB08x01HishihaiMeisaiData.M_HtsB08x01HishihaiMeisai.Clear()

        ' This name differs from M_HtsB08x01HishihaiMeisai only in letter case.
        ' DataTableCollection falls back to a case-insensitive match when no table has this exact
        ' casing. If the result ever held both casings as separate tables, the lookup would become
        ' ambiguous.
        For i = 0 To outputds.Tables("M_HtsB08x01HiShihaiMeisai").Rows.Count - 1
            ' The screen side keeps the lower-case s in its container, table and row class names.
            ' Only the two lookups into outputds use the capital S, and both rely on the same
            ' fallback match.
            Dim M_HtsB08x01HishihaiMeisaiRow As HtsB08x01HishihaiMeisaiData.M_HtsB08x01HishihaiMeisaiRow = HtsNofushoOutputData.HtsB08x01HishihaiMeisaiData.M_HtsB08x01HishihaiMeisai.NewM_HtsB08x01HishihaiMeisaiRow()
            M_HtsB08x01HishihaiMeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB08x01HiShihaiMeisai").Rows(i), HtsB08x01HishihaiMeisaiData.M_HtsB08x01HishihaiMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB08x01HishihaiMeisaiData.M_HtsB08x01HishihaiMeisai.Rows.Add(M_HtsB08x01HishihaiMeisaiRow)
        Next
        HtsNofushoOutputData.HtsB10x08xData.M_HtsB10x08.Clear()

        For i = 0 To outputds.Tables("M_HtsB10x08").Rows.Count - 1
            Dim M_HtsB10x08Row As HtsB10x08Data.M_HtsB10x08Row = HtsNofushoOutputData.HtsB10x08xData.M_HtsB10x08.NewM_HtsB10x08Row()
            M_HtsB10x08Row.ItemArray = CType(outputds.Tables("M_HtsB10x08").Rows(i), HtsB10x08Data.M_HtsB10x08Row).ItemArray
            HtsNofushoOutputData.HtsB10x08xData.M_HtsB10x08.Rows.Add(M_HtsB10x08Row)
        Next
        HtsNofushoOutputData.HtsB10x08MeisaiData.M_HtsB10x08Meisai.Clear()

        For i = 0 To outputds.Tables("M_HtsB10x08Meisai").Rows.Count - 1
            Dim M_HtsB10x08MeisaiRow As HtsB10x08MeisaiData.M_HtsB10x08MeisaiRow = HtsNofushoOutputData.HtsB10x08MeisaiData.M_HtsB10x08Meisai.NewM_HtsB10x08MeisaiRow()
            M_HtsB10x08MeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB10x08Meisai").Rows(i), HtsB10x08MeisaiData.M_HtsB10x08MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB10x08MeisaiData.M_HtsB10x08Meisai.Rows.Add(M_HtsB10x08MeisaiRow)
        Next
        HtsNofushoOutputData.HtsB11x01xData.M_HtsB11x01.Clear()

        ' M_HtsB11x01 and M_HtsB11x01x02 each come back with their own detail table. The four
        ' blocks run header, detail, header, detail.
        For i = 0 To outputds.Tables("M_HtsB11x01").Rows.Count - 1
            Dim M_HtsB11x01Row As HtsB11x01Data.M_HtsB11x01Row = HtsNofushoOutputData.HtsB11x01xData.M_HtsB11x01.NewM_HtsB11x01Row()
            M_HtsB11x01Row.ItemArray = CType(outputds.Tables("M_HtsB11x01").Rows(i), HtsB11x01Data.M_HtsB11x01Row).ItemArray
            HtsNofushoOutputData.HtsB11x01xData.M_HtsB11x01.Rows.Add(M_HtsB11x01Row)
        Next
        HtsNofushoOutputData.HtsB11x01MeisaiData.M_HtsB11x01Meisai.Clear()

        For i = 0 To outputds.Tables("M_HtsB11x01Meisai").Rows.Count - 1
            Dim M_HtsB11x01MeisaiRow As HtsB11x01MeisaiData.M_HtsB11x01MeisaiRow = HtsNofushoOutputData.HtsB11x01MeisaiData.M_HtsB11x01Meisai.NewM_HtsB11x01MeisaiRow()
            M_HtsB11x01MeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB11x01Meisai").Rows(i), HtsB11x01MeisaiData.M_HtsB11x01MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB11x01MeisaiData.M_HtsB11x01Meisai.Rows.Add(M_HtsB11x01MeisaiRow)
        Next
        HtsNofushoOutputData.HtsB11x01x02xData.M_HtsB11x01x02.Clear()

        For i = 0 To outputds.Tables("M_HtsB11x01x02").Rows.Count - 1
            Dim M_HtsB11x01x02Row As HtsB11x01x02Data.M_HtsB11x01x02Row = HtsNofushoOutputData.HtsB11x01x02xData.M_HtsB11x01x02.NewM_HtsB11x01x02Row()
            M_HtsB11x01x02Row.ItemArray = CType(outputds.Tables("M_HtsB11x01x02").Rows(i), HtsB11x01x02Data.M_HtsB11x01x02Row).ItemArray
            HtsNofushoOutputData.HtsB11x01x02xData.M_HtsB11x01x02.Rows.Add(M_HtsB11x01x02Row)
        Next
        HtsNofushoOutputData.HtsB11x01x02MeisaiData.M_HtsB11x01x02Meisai.Clear()

        For i = 0 To outputds.Tables("M_HtsB11x01x02Meisai").Rows.Count - 1
            Dim M_HtsB11x01x02MeisaiRow As HtsB11x01x02MeisaiData.M_HtsB11x01x02MeisaiRow = HtsNofushoOutputData.HtsB11x01x02MeisaiData.M_HtsB11x01x02Meisai.NewM_HtsB11x01x02MeisaiRow()
            M_HtsB11x01x02MeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB11x01x02Meisai").Rows(i), HtsB11x01x02MeisaiData.M_HtsB11x01x02MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB11x01x02MeisaiData.M_HtsB11x01x02Meisai.Rows.Add(M_HtsB11x01x02MeisaiRow)
        Next
        HtsNofushoOutputData.HtsB11x02xData.M_HtsB11x02.Clear()

        For i = 0 To outputds.Tables("M_HtsB11x02").Rows.Count - 1
            Dim M_HtsB11x02Row As HtsB11x02Data.M_HtsB11x02Row = HtsNofushoOutputData.HtsB11x02xData.M_HtsB11x02.NewM_HtsB11x02Row()
            M_HtsB11x02Row.ItemArray = CType(outputds.Tables("M_HtsB11x02").Rows(i), HtsB11x02Data.M_HtsB11x02Row).ItemArray
            HtsNofushoOutputData.HtsB11x02xData.M_HtsB11x02.Rows.Add(M_HtsB11x02Row)
        Next
        HtsNofushoOutputData.HtsB14x02xData.M_HtsB14x02.Clear()

        For i = 0 To outputds.Tables("M_HtsB14x02").Rows.Count - 1
            Dim M_HtsB14x02Row As HtsB14x02Data.M_HtsB14x02Row = HtsNofushoOutputData.HtsB14x02xData.M_HtsB14x02.NewM_HtsB14x02Row()
            M_HtsB14x02Row.ItemArray = CType(outputds.Tables("M_HtsB14x02").Rows(i), HtsB14x02Data.M_HtsB14x02Row).ItemArray
            HtsNofushoOutputData.HtsB14x02xData.M_HtsB14x02.Rows.Add(M_HtsB14x02Row)
        Next
        HtsNofushoOutputData.HtsB14x02MeisaiData.M_HtsB14x02Meisai.Clear()

        For i = 0 To outputds.Tables("M_HtsB14x02Meisai").Rows.Count - 1
            Dim M_HtsB14x02MeisaiRow As HtsB14x02MeisaiData.M_HtsB14x02MeisaiRow = HtsNofushoOutputData.HtsB14x02MeisaiData.M_HtsB14x02Meisai.NewM_HtsB14x02MeisaiRow()
            M_HtsB14x02MeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB14x02Meisai").Rows(i), HtsB14x02MeisaiData.M_HtsB14x02MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB14x02MeisaiData.M_HtsB14x02Meisai.Rows.Add(M_HtsB14x02MeisaiRow)
        Next
        HtsNofushoOutputData.HtsB14x06Data.M_HtsB14x06.Clear()

        For i = 0 To outputds.Tables("M_HtsB14x06").Rows.Count - 1
            Dim M_HtsB14x06Row As HtsB14x06Data.M_HtsB14x06Row = HtsNofushoOutputData.HtsB14x06Data.M_HtsB14x06.NewM_HtsB14x06Row()
            M_HtsB14x06Row.ItemArray = CType(outputds.Tables("M_HtsB14x06").Rows(i), HtsB14x06Data.M_HtsB14x06Row).ItemArray
            HtsNofushoOutputData.HtsB14x06Data.M_HtsB14x06.Rows.Add(M_HtsB14x06Row)
        Next
        HtsNofushoOutputData.HtsB14x06MeisaiData.M_HtsB14x06Meisai.Clear()

        For i = 0 To outputds.Tables("M_HtsB14x06Meisai").Rows.Count - 1
            Dim M_HtsB14x06MeisaiRow As HtsB14x06MeisaiData.M_HtsB14x06MeisaiRow = HtsNofushoOutputData.HtsB14x06MeisaiData.M_HtsB14x06Meisai.NewM_HtsB14x06MeisaiRow()
            M_HtsB14x06MeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB14x06Meisai").Rows(i), HtsB14x06MeisaiData.M_HtsB14x06MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB14x06MeisaiData.M_HtsB14x06Meisai.Rows.Add(M_HtsB14x06MeisaiRow)
        Next
        HtsNofushoOutputData.HtsB14x09Data.M_HtsB14x09.Clear()

        For i = 0 To outputds.Tables("M_HtsB14x09").Rows.Count - 1
            Dim M_HtsB14x09Row As HtsB14x09Data.M_HtsB14x09Row = HtsNofushoOutputData.HtsB14x09Data.M_HtsB14x09.NewM_HtsB14x09Row()
            M_HtsB14x09Row.ItemArray = CType(outputds.Tables("M_HtsB14x09").Rows(i), HtsB14x09Data.M_HtsB14x09Row).ItemArray
            HtsNofushoOutputData.HtsB14x09Data.M_HtsB14x09.Rows.Add(M_HtsB14x09Row)
        Next
        HtsNofushoOutputData.HtsB15xData.M_HtsB15.Clear()

        ' The row class is HtsB15Data.M_HtsB15Row, while the container is HtsB15xData, the same
        ' naming split as the other xData blocks.
        For i = 0 To outputds.Tables("M_HtsB15").Rows.Count - 1
            Dim M_HtsB15Row As HtsB15Data.M_HtsB15Row = HtsNofushoOutputData.HtsB15xData.M_HtsB15.NewM_HtsB15Row()
            M_HtsB15Row.ItemArray = CType(outputds.Tables("M_HtsB15").Rows(i), HtsB15Data.M_HtsB15Row).ItemArray
            HtsNofushoOutputData.HtsB15xData.M_HtsB15.Rows.Add(M_HtsB15Row)
        Next
        HtsNofushoOutputData.HtsB15MeisaiData.M_HtsB15Meisai.Clear()

        For i = 0 To outputds.Tables("M_HtsB15Meisai").Rows.Count - 1
            Dim M_HtsB15MeisaiRow As HtsB15MeisaiData.M_HtsB15MeisaiRow = HtsNofushoOutputData.HtsB15MeisaiData.M_HtsB15Meisai.NewM_HtsB15MeisaiRow()
            M_HtsB15MeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB15Meisai").Rows(i), HtsB15MeisaiData.M_HtsB15MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB15MeisaiData.M_HtsB15Meisai.Rows.Add(M_HtsB15MeisaiRow)
        Next
        HtsNofushoOutputData.HtsB16x01xData.M_HtsB16x01.Clear()

        For i = 0 To outputds.Tables("M_HtsB16x01").Rows.Count - 1
            Dim M_HtsB16x01Row As HtsB16x01Data.M_HtsB16x01Row = HtsNofushoOutputData.HtsB16x01xData.M_HtsB16x01.NewM_HtsB16x01Row()
            M_HtsB16x01Row.ItemArray = CType(outputds.Tables("M_HtsB16x01").Rows(i), HtsB16x01Data.M_HtsB16x01Row).ItemArray
            HtsNofushoOutputData.HtsB16x01xData.M_HtsB16x01.Rows.Add(M_HtsB16x01Row)
        Next
        HtsNofushoOutputData.HtsB16x01MeisaiData.M_HtsB16x01Meisai.Clear()

        For i = 0 To outputds.Tables("M_HtsB16x01Meisai").Rows.Count - 1
            Dim M_HtsB16x01MeisaiRow As HtsB16x01MeisaiData.M_HtsB16x01MeisaiRow = HtsNofushoOutputData.HtsB16x01MeisaiData.M_HtsB16x01Meisai.NewM_HtsB16x01MeisaiRow()
            M_HtsB16x01MeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB16x01Meisai").Rows(i), HtsB16x01MeisaiData.M_HtsB16x01MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB16x01MeisaiData.M_HtsB16x01Meisai.Rows.Add(M_HtsB16x01MeisaiRow)
        Next
        HtsNofushoOutputData.HtsB16x02xData.M_HtsB16x02.Clear()

        For i = 0 To outputds.Tables("M_HtsB16x02").Rows.Count - 1
            Dim M_HtsB16x02Row As HtsB16x02Data.M_HtsB16x02Row = HtsNofushoOutputData.HtsB16x02xData.M_HtsB16x02.NewM_HtsB16x02Row()
            M_HtsB16x02Row.ItemArray = CType(outputds.Tables("M_HtsB16x02").Rows(i), HtsB16x02Data.M_HtsB16x02Row).ItemArray
            HtsNofushoOutputData.HtsB16x02xData.M_HtsB16x02.Rows.Add(M_HtsB16x02Row)
        Next
        HtsNofushoOutputData.HtsB16x02MeisaiData.M_HtsB16x02Meisai.Clear()

        For i = 0 To outputds.Tables("M_HtsB16x02Meisai").Rows.Count - 1
            Dim M_HtsB16x02MeisaiRow As HtsB16x02MeisaiData.M_HtsB16x02MeisaiRow = HtsNofushoOutputData.HtsB16x02MeisaiData.M_HtsB16x02Meisai.NewM_HtsB16x02MeisaiRow()
            M_HtsB16x02MeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB16x02Meisai").Rows(i), HtsB16x02MeisaiData.M_HtsB16x02MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB16x02MeisaiData.M_HtsB16x02Meisai.Rows.Add(M_HtsB16x02MeisaiRow)
        Next
        HtsNofushoOutputData.HtsB16x04xData.M_HtsB16x04.Clear()

        For i = 0 To outputds.Tables("M_HtsB16x04").Rows.Count - 1
            Dim M_HtsB16x04Row As HtsB16x04Data.M_HtsB16x04Row = HtsNofushoOutputData.HtsB16x04xData.M_HtsB16x04.NewM_HtsB16x04Row()
            M_HtsB16x04Row.ItemArray = CType(outputds.Tables("M_HtsB16x04").Rows(i), HtsB16x04Data.M_HtsB16x04Row).ItemArray
            HtsNofushoOutputData.HtsB16x04xData.M_HtsB16x04.Rows.Add(M_HtsB16x04Row)
        Next
        HtsNofushoOutputData.HtsB16x04MeisaiData.M_HtsB16x04Meisai.Clear()

        For i = 0 To outputds.Tables("M_HtsB16x04Meisai").Rows.Count - 1
            Dim M_HtsB16x04MeisaiRow As HtsB16x04MeisaiData.M_HtsB16x04MeisaiRow = HtsNofushoOutputData.HtsB16x04MeisaiData.M_HtsB16x04Meisai.NewM_HtsB16x04MeisaiRow()
            M_HtsB16x04MeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB16x04Meisai").Rows(i), HtsB16x04MeisaiData.M_HtsB16x04MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB16x04MeisaiData.M_HtsB16x04Meisai.Rows.Add(M_HtsB16x04MeisaiRow)
        Next
        HtsNofushoOutputData.HtsB16x06xData.M_HtsB16x06.Clear()

        ' M_HtsB16x06 is refilled before its Kinto and Ichiji details, in the order they were
        ' merged.
        For i = 0 To outputds.Tables("M_HtsB16x06").Rows.Count - 1
            Dim M_HtsB16x06Row As HtsB16x06Data.M_HtsB16x06Row = HtsNofushoOutputData.HtsB16x06xData.M_HtsB16x06.NewM_HtsB16x06Row()
            M_HtsB16x06Row.ItemArray = CType(outputds.Tables("M_HtsB16x06").Rows(i), HtsB16x06Data.M_HtsB16x06Row).ItemArray
            HtsNofushoOutputData.HtsB16x06xData.M_HtsB16x06.Rows.Add(M_HtsB16x06Row)
        Next
        HtsNofushoOutputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.Clear()

        For i = 0 To outputds.Tables("M_HtsB16x06KintoMeisai").Rows.Count - 1
            Dim M_HtsB16x06KintoMeisaiRow As HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisaiRow = HtsNofushoOutputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.NewM_HtsB16x06KintoMeisaiRow()
            M_HtsB16x06KintoMeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB16x06KintoMeisai").Rows(i), HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.Rows.Add(M_HtsB16x06KintoMeisaiRow)
        Next
        HtsNofushoOutputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.Clear()

        For i = 0 To outputds.Tables("M_HtsB16x06IchijiMeisai").Rows.Count - 1
            Dim M_HtsB16x06IchijiMeisaiRow As HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisaiRow = HtsNofushoOutputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.NewM_HtsB16x06IchijiMeisaiRow()
            M_HtsB16x06IchijiMeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB16x06IchijiMeisai").Rows(i), HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.Rows.Add(M_HtsB16x06IchijiMeisaiRow)
        Next
        HtsNofushoOutputData.HtsB16x07xData.M_HtsB16x07.Clear()

        For i = 0 To outputds.Tables("M_HtsB16x07").Rows.Count - 1
            Dim M_HtsB16x07Row As HtsB16x07Data.M_HtsB16x07Row = HtsNofushoOutputData.HtsB16x07xData.M_HtsB16x07.NewM_HtsB16x07Row()
            M_HtsB16x07Row.ItemArray = CType(outputds.Tables("M_HtsB16x07").Rows(i), HtsB16x07Data.M_HtsB16x07Row).ItemArray
            HtsNofushoOutputData.HtsB16x07xData.M_HtsB16x07.Rows.Add(M_HtsB16x07Row)
        Next
        HtsNofushoOutputData.HtsB16x07MeisaiData.M_HtsB16x07Meisai.Clear()

        For i = 0 To outputds.Tables("M_HtsB16x07Meisai").Rows.Count - 1
            Dim M_HtsB16x07MeisaiRow As HtsB16x07MeisaiData.M_HtsB16x07MeisaiRow = HtsNofushoOutputData.HtsB16x07MeisaiData.M_HtsB16x07Meisai.NewM_HtsB16x07MeisaiRow()
            M_HtsB16x07MeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB16x07Meisai").Rows(i), HtsB16x07MeisaiData.M_HtsB16x07MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB16x07MeisaiData.M_HtsB16x07Meisai.Rows.Add(M_HtsB16x07MeisaiRow)
        Next
        HtsNofushoOutputData.HtsB16x08xData.M_HtsB16x08.Clear()

        ' M_HtsB16x08 has no detail block, so its single table is the whole of what comes back for
        ' it.
        For i = 0 To outputds.Tables("M_HtsB16x08").Rows.Count - 1
            Dim M_HtsB16x08Row As HtsB16x08Data.M_HtsB16x08Row = HtsNofushoOutputData.HtsB16x08xData.M_HtsB16x08.NewM_HtsB16x08Row()
            M_HtsB16x08Row.ItemArray = CType(outputds.Tables("M_HtsB16x08").Rows(i), HtsB16x08Data.M_HtsB16x08Row).ItemArray
            HtsNofushoOutputData.HtsB16x08xData.M_HtsB16x08.Rows.Add(M_HtsB16x08Row)
        Next
        HtsNofushoOutputData.HtsB16x10xData.M_HtsB16x10.Clear()

        For i = 0 To outputds.Tables("M_HtsB16x10").Rows.Count - 1
            Dim M_HtsB16x10Row As HtsB16x10Data.M_HtsB16x10Row = HtsNofushoOutputData.HtsB16x10xData.M_HtsB16x10.NewM_HtsB16x10Row()
            M_HtsB16x10Row.ItemArray = CType(outputds.Tables("M_HtsB16x10").Rows(i), HtsB16x10Data.M_HtsB16x10Row).ItemArray
            HtsNofushoOutputData.HtsB16x10xData.M_HtsB16x10.Rows.Add(M_HtsB16x10Row)
        Next
        HtsNofushoOutputData.HtsB16x10MeisaiData.M_HtsB16x10Meisai.Clear()

        For i = 0 To outputds.Tables("M_HtsB16x10Meisai").Rows.Count - 1
            Dim M_HtsB16x10MeisaiRow As HtsB16x10MeisaiData.M_HtsB16x10MeisaiRow = HtsNofushoOutputData.HtsB16x10MeisaiData.M_HtsB16x10Meisai.NewM_HtsB16x10MeisaiRow()
            M_HtsB16x10MeisaiRow.ItemArray = CType(outputds.Tables("M_HtsB16x10Meisai").Rows(i), HtsB16x10MeisaiData.M_HtsB16x10MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsB16x10MeisaiData.M_HtsB16x10Meisai.Rows.Add(M_HtsB16x10MeisaiRow)
        Next
        HtsNofushoOutputData.HtsKampuSeikyushoData.M_HtsKampuSeikyusho.Clear()

        ' M_HtsKampuSeikyusho is refilled on its own. The Tekiyogaku tables that follow are
        ' separate blocks with their own lookups.
        For i = 0 To outputds.Tables("M_HtsKampuSeikyusho").Rows.Count - 1
            Dim M_HtsKampuSeikyushoRow As HtsKampuSeikyushoData.M_HtsKampuSeikyushoRow = HtsNofushoOutputData.HtsKampuSeikyushoData.M_HtsKampuSeikyusho.NewM_HtsKampuSeikyushoRow()
            M_HtsKampuSeikyushoRow.ItemArray = CType(outputds.Tables("M_HtsKampuSeikyusho").Rows(i), HtsKampuSeikyushoData.M_HtsKampuSeikyushoRow).ItemArray
            HtsNofushoOutputData.HtsKampuSeikyushoData.M_HtsKampuSeikyusho.Rows.Add(M_HtsKampuSeikyushoRow)
        Next
        HtsNofushoOutputData.HtsTekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsu.Clear()

        For i = 0 To outputds.Tables("M_HtsTekiyogakuMeisaiKyotsu").Rows.Count - 1
            Dim M_HtsTekiyogakuMeisaiKyotsuRow As HtsTekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsuRow = HtsNofushoOutputData.HtsTekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsu.NewM_HtsTekiyogakuMeisaiKyotsuRow()
            M_HtsTekiyogakuMeisaiKyotsuRow.ItemArray = CType(outputds.Tables("M_HtsTekiyogakuMeisaiKyotsu").Rows(i), HtsTekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsuRow).ItemArray
            HtsNofushoOutputData.HtsTekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsu.Rows.Add(M_HtsTekiyogakuMeisaiKyotsuRow)
        Next
        HtsNofushoOutputData.HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.Clear()

        For i = 0 To outputds.Tables("M_HtsTekiyogakuMeisaiMeisai").Rows.Count - 1
            Dim M_HtsTekiyogakuMeisaiMeisaiRow As HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisaiRow = HtsNofushoOutputData.HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.NewM_HtsTekiyogakuMeisaiMeisaiRow()
            M_HtsTekiyogakuMeisaiMeisaiRow.ItemArray = CType(outputds.Tables("M_HtsTekiyogakuMeisaiMeisai").Rows(i), HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.Rows.Add(M_HtsTekiyogakuMeisaiMeisaiRow)
        Next
        HtsNofushoOutputData.HtsSaigaiKampuSeikyuCommonData.M_HtsSaigaiKampuSeikyuCommon.Clear()

        ' The Saigai blocks run in merge order: the common table, the claim table, Kesson, then
        ' Sonkin, Sonshitsu and Ekikin, each followed by its detail.
        For i = 0 To outputds.Tables("M_HtsSaigaiKampuSeikyuCommon").Rows.Count - 1
            Dim M_HtsSaigaiKampuSeikyuCommonRow As HtsSaigaiKampuSeikyuCommonData.M_HtsSaigaiKampuSeikyuCommonRow = HtsNofushoOutputData.HtsSaigaiKampuSeikyuCommonData.M_HtsSaigaiKampuSeikyuCommon.NewM_HtsSaigaiKampuSeikyuCommonRow()
            M_HtsSaigaiKampuSeikyuCommonRow.ItemArray = CType(outputds.Tables("M_HtsSaigaiKampuSeikyuCommon").Rows(i), HtsSaigaiKampuSeikyuCommonData.M_HtsSaigaiKampuSeikyuCommonRow).ItemArray
            HtsNofushoOutputData.HtsSaigaiKampuSeikyuCommonData.M_HtsSaigaiKampuSeikyuCommon.Rows.Add(M_HtsSaigaiKampuSeikyuCommonRow)
        Next
        HtsNofushoOutputData.HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyu.Clear()

        For i = 0 To outputds.Tables("M_HtsSaigaiKampuSeikyu").Rows.Count - 1
            Dim M_HtsSaigaiKampuSeikyuRow As HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyuRow = HtsNofushoOutputData.HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyu.NewM_HtsSaigaiKampuSeikyuRow()
            M_HtsSaigaiKampuSeikyuRow.ItemArray = CType(outputds.Tables("M_HtsSaigaiKampuSeikyu").Rows(i), HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyuRow).ItemArray
            HtsNofushoOutputData.HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyu.Rows.Add(M_HtsSaigaiKampuSeikyuRow)
        Next
        HtsNofushoOutputData.HtsSaigaiKessonData.M_HtsSaigaiKesson.Clear()

        For i = 0 To outputds.Tables("M_HtsSaigaiKesson").Rows.Count - 1
            Dim M_HtsSaigaiKessonRow As HtsSaigaiKessonData.M_HtsSaigaiKessonRow = HtsNofushoOutputData.HtsSaigaiKessonData.M_HtsSaigaiKesson.NewM_HtsSaigaiKessonRow()
            M_HtsSaigaiKessonRow.ItemArray = CType(outputds.Tables("M_HtsSaigaiKesson").Rows(i), HtsSaigaiKessonData.M_HtsSaigaiKessonRow).ItemArray
            HtsNofushoOutputData.HtsSaigaiKessonData.M_HtsSaigaiKesson.Rows.Add(M_HtsSaigaiKessonRow)
        Next
        HtsNofushoOutputData.HtsSaigaiSonkinData.M_HtsSaigaiSonkin.Clear()

        For i = 0 To outputds.Tables("M_HtsSaigaiSonkin").Rows.Count - 1
            Dim M_HtsSaigaiSonkinRow As HtsSaigaiSonkinData.M_HtsSaigaiSonkinRow = HtsNofushoOutputData.HtsSaigaiSonkinData.M_HtsSaigaiSonkin.NewM_HtsSaigaiSonkinRow()
            M_HtsSaigaiSonkinRow.ItemArray = CType(outputds.Tables("M_HtsSaigaiSonkin").Rows(i), HtsSaigaiSonkinData.M_HtsSaigaiSonkinRow).ItemArray
            HtsNofushoOutputData.HtsSaigaiSonkinData.M_HtsSaigaiSonkin.Rows.Add(M_HtsSaigaiSonkinRow)
        Next
        HtsNofushoOutputData.HtsSaigaiSonkinMeisaiData.M_HtsSaigaiSonkinMeisai.Clear()

        For i = 0 To outputds.Tables("M_HtsSaigaiSonkinMeisai").Rows.Count - 1
            Dim M_HtsSaigaiSonkinMeisaiRow As HtsSaigaiSonkinMeisaiData.M_HtsSaigaiSonkinMeisaiRow = HtsNofushoOutputData.HtsSaigaiSonkinMeisaiData.M_HtsSaigaiSonkinMeisai.NewM_HtsSaigaiSonkinMeisaiRow()
            M_HtsSaigaiSonkinMeisaiRow.ItemArray = CType(outputds.Tables("M_HtsSaigaiSonkinMeisai").Rows(i), HtsSaigaiSonkinMeisaiData.M_HtsSaigaiSonkinMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsSaigaiSonkinMeisaiData.M_HtsSaigaiSonkinMeisai.Rows.Add(M_HtsSaigaiSonkinMeisaiRow)
        Next
        HtsNofushoOutputData.HtsSaigaiSonshitsuData.M_HtsSaigaiSonshitsu.Clear()

        For i = 0 To outputds.Tables("M_HtsSaigaiSonshitsu").Rows.Count - 1
            Dim M_HtsSaigaiSonshitsuRow As HtsSaigaiSonshitsuData.M_HtsSaigaiSonshitsuRow = HtsNofushoOutputData.HtsSaigaiSonshitsuData.M_HtsSaigaiSonshitsu.NewM_HtsSaigaiSonshitsuRow()
            M_HtsSaigaiSonshitsuRow.ItemArray = CType(outputds.Tables("M_HtsSaigaiSonshitsu").Rows(i), HtsSaigaiSonshitsuData.M_HtsSaigaiSonshitsuRow).ItemArray
            HtsNofushoOutputData.HtsSaigaiSonshitsuData.M_HtsSaigaiSonshitsu.Rows.Add(M_HtsSaigaiSonshitsuRow)
        Next
        HtsNofushoOutputData.HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisai.Clear()

        For i = 0 To outputds.Tables("M_HtsSaigaiSonshitsuMeisai").Rows.Count - 1
            Dim M_HtsSaigaiSonshitsuMeisaiRow As HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisaiRow = HtsNofushoOutputData.HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisai.NewM_HtsSaigaiSonshitsuMeisaiRow()
            M_HtsSaigaiSonshitsuMeisaiRow.ItemArray = CType(outputds.Tables("M_HtsSaigaiSonshitsuMeisai").Rows(i), HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisai.Rows.Add(M_HtsSaigaiSonshitsuMeisaiRow)
        Next
        HtsNofushoOutputData.HtsSaigaiEkikinData.M_HtsSaigaiEkikin.Clear()

        For i = 0 To outputds.Tables("M_HtsSaigaiEkikin").Rows.Count - 1
            Dim M_HtsSaigaiEkikinRow As HtsSaigaiEkikinData.M_HtsSaigaiEkikinRow = HtsNofushoOutputData.HtsSaigaiEkikinData.M_HtsSaigaiEkikin.NewM_HtsSaigaiEkikinRow()
            M_HtsSaigaiEkikinRow.ItemArray = CType(outputds.Tables("M_HtsSaigaiEkikin").Rows(i), HtsSaigaiEkikinData.M_HtsSaigaiEkikinRow).ItemArray
            HtsNofushoOutputData.HtsSaigaiEkikinData.M_HtsSaigaiEkikin.Rows.Add(M_HtsSaigaiEkikinRow)
        Next
        HtsNofushoOutputData.HtsSaigaiEkikinMeisaiData.M_HtsSaigaiEkikinMeisai.Clear()

        For i = 0 To outputds.Tables("M_HtsSaigaiEkikinMeisai").Rows.Count - 1
            Dim M_HtsSaigaiEkikinMeisaiRow As HtsSaigaiEkikinMeisaiData.M_HtsSaigaiEkikinMeisaiRow = HtsNofushoOutputData.HtsSaigaiEkikinMeisaiData.M_HtsSaigaiEkikinMeisai.NewM_HtsSaigaiEkikinMeisaiRow()
            M_HtsSaigaiEkikinMeisaiRow.ItemArray = CType(outputds.Tables("M_HtsSaigaiEkikinMeisai").Rows(i), HtsSaigaiEkikinMeisaiData.M_HtsSaigaiEkikinMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsSaigaiEkikinMeisaiData.M_HtsSaigaiEkikinMeisai.Rows.Add(M_HtsSaigaiEkikinMeisaiRow)
        Next
        HtsNofushoOutputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Clear()

        ' The C-group copy-back starts here and keeps the order of the C-group merges through to
        ' M_HtsIryoHojinKeisansho.
        For i = 0 To outputds.Tables("M_HtsChihoBasicInfo").Rows.Count - 1
            Dim M_HtsChihoBasicInfoRow As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow = HtsNofushoOutputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.NewM_HtsChihoBasicInfoRow()
            M_HtsChihoBasicInfoRow.ItemArray = CType(outputds.Tables("M_HtsChihoBasicInfo").Rows(i), HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow).ItemArray
            HtsNofushoOutputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Rows.Add(M_HtsChihoBasicInfoRow)
        Next
        HtsNofushoOutputData.HtsC06xData.M_HtsC06.Clear()

        ' The row class is HtsC06Data.M_HtsC06Row, while the container is HtsC06xData.
        ' M_HtsC06Sono2 follows with its own container and class.
        For i = 0 To outputds.Tables("M_HtsC06").Rows.Count - 1
            Dim M_HtsC06Row As HtsC06Data.M_HtsC06Row = HtsNofushoOutputData.HtsC06xData.M_HtsC06.NewM_HtsC06Row()
            M_HtsC06Row.ItemArray = CType(outputds.Tables("M_HtsC06").Rows(i), HtsC06Data.M_HtsC06Row).ItemArray
            HtsNofushoOutputData.HtsC06xData.M_HtsC06.Rows.Add(M_HtsC06Row)
        Next
        HtsNofushoOutputData.HtsC06Sono2Data.M_HtsC06Sono2.Clear()

        For i = 0 To outputds.Tables("M_HtsC06Sono2").Rows.Count - 1
            Dim M_HtsC06Sono2Row As HtsC06Sono2Data.M_HtsC06Sono2Row = HtsNofushoOutputData.HtsC06Sono2Data.M_HtsC06Sono2.NewM_HtsC06Sono2Row()
            M_HtsC06Sono2Row.ItemArray = CType(outputds.Tables("M_HtsC06Sono2").Rows(i), HtsC06Sono2Data.M_HtsC06Sono2Row).ItemArray
            HtsNofushoOutputData.HtsC06Sono2Data.M_HtsC06Sono2.Rows.Add(M_HtsC06Sono2Row)
        Next
        HtsNofushoOutputData.HtsC06x02x05Data.M_HtsC06x02x05.Clear()

        For i = 0 To outputds.Tables("M_HtsC06x02x05").Rows.Count - 1
            Dim M_HtsC06x02x05Row As HtsC06x02x05Data.M_HtsC06x02x05Row = HtsNofushoOutputData.HtsC06x02x05Data.M_HtsC06x02x05.NewM_HtsC06x02x05Row()
            M_HtsC06x02x05Row.ItemArray = CType(outputds.Tables("M_HtsC06x02x05").Rows(i), HtsC06x02x05Data.M_HtsC06x02x05Row).ItemArray
            HtsNofushoOutputData.HtsC06x02x05Data.M_HtsC06x02x05.Rows.Add(M_HtsC06x02x05Row)
        Next
        HtsNofushoOutputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.Clear()

        For i = 0 To outputds.Tables("M_HtsC06x02x05Meisai").Rows.Count - 1
            Dim M_HtsC06x02x05MeisaiRow As HtsC06x02x05MeisaiData.M_HtsC06x02x05MeisaiRow = HtsNofushoOutputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.NewM_HtsC06x02x05MeisaiRow()
            M_HtsC06x02x05MeisaiRow.ItemArray = CType(outputds.Tables("M_HtsC06x02x05Meisai").Rows(i), HtsC06x02x05MeisaiData.M_HtsC06x02x05MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.Rows.Add(M_HtsC06x02x05MeisaiRow)
        Next
        HtsNofushoOutputData.HtsC06x04x03xData.M_HtsC06x04x03.Clear()

        For i = 0 To outputds.Tables("M_HtsC06x04x03").Rows.Count - 1
            Dim M_HtsC06x04x03Row As HtsC06x04x03Data.M_HtsC06x04x03Row = HtsNofushoOutputData.HtsC06x04x03xData.M_HtsC06x04x03.NewM_HtsC06x04x03Row()
            M_HtsC06x04x03Row.ItemArray = CType(outputds.Tables("M_HtsC06x04x03").Rows(i), HtsC06x04x03Data.M_HtsC06x04x03Row).ItemArray
            HtsNofushoOutputData.HtsC06x04x03xData.M_HtsC06x04x03.Rows.Add(M_HtsC06x04x03Row)
        Next
        HtsNofushoOutputData.HtsC06x05xData.M_HtsC06x05.Clear()

        For i = 0 To outputds.Tables("M_HtsC06x05").Rows.Count - 1
            Dim M_HtsC06x05Row As HtsC06x05Data.M_HtsC06x05Row = HtsNofushoOutputData.HtsC06x05xData.M_HtsC06x05.NewM_HtsC06x05Row()
            M_HtsC06x05Row.ItemArray = CType(outputds.Tables("M_HtsC06x05").Rows(i), HtsC06x05Data.M_HtsC06x05Row).ItemArray
            HtsNofushoOutputData.HtsC06x05xData.M_HtsC06x05.Rows.Add(M_HtsC06x05Row)
        Next
        HtsNofushoOutputData.HtsC06x05x02xData.M_HtsC06x05x02.Clear()

        For i = 0 To outputds.Tables("M_HtsC06x05x02").Rows.Count - 1
            Dim M_HtsC06x05x02Row As HtsC06x05x02Data.M_HtsC06x05x02Row = HtsNofushoOutputData.HtsC06x05x02xData.M_HtsC06x05x02.NewM_HtsC06x05x02Row()
            M_HtsC06x05x02Row.ItemArray = CType(outputds.Tables("M_HtsC06x05x02").Rows(i), HtsC06x05x02Data.M_HtsC06x05x02Row).ItemArray
            HtsNofushoOutputData.HtsC06x05x02xData.M_HtsC06x05x02.Rows.Add(M_HtsC06x05x02Row)
        Next
        HtsNofushoOutputData.HtsC06x05x02x02xData.M_HtsC06x05x02x02.Clear()

        For i = 0 To outputds.Tables("M_HtsC06x05x02x02").Rows.Count - 1
            Dim M_HtsC06x05x02x02Row As HtsC06x05x02x02Data.M_HtsC06x05x02x02Row = HtsNofushoOutputData.HtsC06x05x02x02xData.M_HtsC06x05x02x02.NewM_HtsC06x05x02x02Row()
            M_HtsC06x05x02x02Row.ItemArray = CType(outputds.Tables("M_HtsC06x05x02x02").Rows(i), HtsC06x05x02x02Data.M_HtsC06x05x02x02Row).ItemArray
            HtsNofushoOutputData.HtsC06x05x02x02xData.M_HtsC06x05x02x02.Rows.Add(M_HtsC06x05x02x02Row)
        Next
        HtsNofushoOutputData.HtsC06x05x02x03xData.M_HtsC06x05x02x03.Clear()

        For i = 0 To outputds.Tables("M_HtsC06x05x02x03").Rows.Count - 1
            Dim M_HtsC06x05x02x03Row As HtsC06x05x02x03Data.M_HtsC06x05x02x03Row = HtsNofushoOutputData.HtsC06x05x02x03xData.M_HtsC06x05x02x03.NewM_HtsC06x05x02x03Row()
            M_HtsC06x05x02x03Row.ItemArray = CType(outputds.Tables("M_HtsC06x05x02x03").Rows(i), HtsC06x05x02x03Data.M_HtsC06x05x02x03Row).ItemArray
            HtsNofushoOutputData.HtsC06x05x02x03xData.M_HtsC06x05x02x03.Rows.Add(M_HtsC06x05x02x03Row)
        Next
        HtsNofushoOutputData.HtsC06x05x02x04xData.M_HtsC06x05x02x04.Clear()

        For i = 0 To outputds.Tables("M_HtsC06x05x02x04").Rows.Count - 1
            Dim M_HtsC06x05x02x04Row As HtsC06x05x02x04Data.M_HtsC06x05x02x04Row = HtsNofushoOutputData.HtsC06x05x02x04xData.M_HtsC06x05x02x04.NewM_HtsC06x05x02x04Row()
            M_HtsC06x05x02x04Row.ItemArray = CType(outputds.Tables("M_HtsC06x05x02x04").Rows(i), HtsC06x05x02x04Data.M_HtsC06x05x02x04Row).ItemArray
            HtsNofushoOutputData.HtsC06x05x02x04xData.M_HtsC06x05x02x04.Rows.Add(M_HtsC06x05x02x04Row)
        Next
        HtsNofushoOutputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai.Clear()

        ' Zenki and Touki are refilled one after the other from two separate result tables. A row
        ' moved between them by the service appears only in the table it was returned in.
        For i = 0 To outputds.Tables("M_HtsC06x05x02x04ZenkiMeisai").Rows.Count - 1
            Dim M_HtsC06x05x02x04ZenkiMeisaiRow As HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisaiRow = HtsNofushoOutputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai.NewM_HtsC06x05x02x04ZenkiMeisaiRow()
            M_HtsC06x05x02x04ZenkiMeisaiRow.ItemArray = CType(outputds.Tables("M_HtsC06x05x02x04ZenkiMeisai").Rows(i), HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai.Rows.Add(M_HtsC06x05x02x04ZenkiMeisaiRow)
        Next
        HtsNofushoOutputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai.Clear()

        For i = 0 To outputds.Tables("M_HtsC06x05x02x04ToukiMeisai").Rows.Count - 1
            Dim M_HtsC06x05x02x04ToukiMeisaiRow As HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisaiRow = HtsNofushoOutputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai.NewM_HtsC06x05x02x04ToukiMeisaiRow()
            M_HtsC06x05x02x04ToukiMeisaiRow.ItemArray = CType(outputds.Tables("M_HtsC06x05x02x04ToukiMeisai").Rows(i), HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai.Rows.Add(M_HtsC06x05x02x04ToukiMeisaiRow)
        Next
        HtsNofushoOutputData.HtsC06x05x03xData.M_HtsC06x05x03.Clear()

        For i = 0 To outputds.Tables("M_HtsC06x05x03").Rows.Count - 1
            Dim M_HtsC06x05x03Row As HtsC06x05x03Data.M_HtsC06x05x03Row = HtsNofushoOutputData.HtsC06x05x03xData.M_HtsC06x05x03.NewM_HtsC06x05x03Row()
            M_HtsC06x05x03Row.ItemArray = CType(outputds.Tables("M_HtsC06x05x03").Rows(i), HtsC06x05x03Data.M_HtsC06x05x03Row).ItemArray
            HtsNofushoOutputData.HtsC06x05x03xData.M_HtsC06x05x03.Rows.Add(M_HtsC06x05x03Row)
        Next
        HtsNofushoOutputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai.Clear()

        For i = 0 To outputds.Tables("M_HtsC06x05x03Meisai").Rows.Count - 1
            Dim M_HtsC06x05x03MeisaiRow As HtsC06x05x03MeisaiData.M_HtsC06x05x03MeisaiRow = HtsNofushoOutputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai.NewM_HtsC06x05x03MeisaiRow()
            M_HtsC06x05x03MeisaiRow.ItemArray = CType(outputds.Tables("M_HtsC06x05x03Meisai").Rows(i), HtsC06x05x03MeisaiData.M_HtsC06x05x03MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai.Rows.Add(M_HtsC06x05x03MeisaiRow)
        Next
        HtsNofushoOutputData.HtsC06x05x03x02xData.M_HtsC06x05x03x02.Clear()

        For i = 0 To outputds.Tables("M_HtsC06x05x03x02").Rows.Count - 1
            Dim M_HtsC06x05x03x02Row As HtsC06x05x03x02Data.M_HtsC06x05x03x02Row = HtsNofushoOutputData.HtsC06x05x03x02xData.M_HtsC06x05x03x02.NewM_HtsC06x05x03x02Row()
            M_HtsC06x05x03x02Row.ItemArray = CType(outputds.Tables("M_HtsC06x05x03x02").Rows(i), HtsC06x05x03x02Data.M_HtsC06x05x03x02Row).ItemArray
            HtsNofushoOutputData.HtsC06x05x03x02xData.M_HtsC06x05x03x02.Rows.Add(M_HtsC06x05x03x02Row)
        Next
        HtsNofushoOutputData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai.Clear()

        ' Hihaken is looked up and refilled before Haken. The two names are distinct strings, so
        ' the case-insensitive fallback of the lookup cannot confuse them.
        For i = 0 To outputds.Tables("M_HtsC06x05x03x02HihakenMeisai").Rows.Count - 1
            Dim M_HtsC06x05x03x02HihakenMeisaiRow As HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisaiRow = HtsNofushoOutputData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai.NewM_HtsC06x05x03x02HihakenMeisaiRow()
            M_HtsC06x05x03x02HihakenMeisaiRow.ItemArray = CType(outputds.Tables("M_HtsC06x05x03x02HihakenMeisai").Rows(i), HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai.Rows.Add(M_HtsC06x05x03x02HihakenMeisaiRow)
        Next
        HtsNofushoOutputData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai.Clear()

        For i = 0 To outputds.Tables("M_HtsC06x05x03x02HakenMeisai").Rows.Count - 1
            Dim M_HtsC06x05x03x02HakenMeisaiRow As HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisaiRow = HtsNofushoOutputData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai.NewM_HtsC06x05x03x02HakenMeisaiRow()
            M_HtsC06x05x03x02HakenMeisaiRow.ItemArray = CType(outputds.Tables("M_HtsC06x05x03x02HakenMeisai").Rows(i), HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai.Rows.Add(M_HtsC06x05x03x02HakenMeisaiRow)
        Next
        HtsNofushoOutputData.HtsC06x05x04xData.M_HtsC06x05x04.Clear()

        For i = 0 To outputds.Tables("M_HtsC06x05x04").Rows.Count - 1
            Dim M_HtsC06x05x04Row As HtsC06x05x04Data.M_HtsC06x05x04Row = HtsNofushoOutputData.HtsC06x05x04xData.M_HtsC06x05x04.NewM_HtsC06x05x04Row()
            M_HtsC06x05x04Row.ItemArray = CType(outputds.Tables("M_HtsC06x05x04").Rows(i), HtsC06x05x04Data.M_HtsC06x05x04Row).ItemArray
            HtsNofushoOutputData.HtsC06x05x04xData.M_HtsC06x05x04.Rows.Add(M_HtsC06x05x04Row)
        Next
        HtsNofushoOutputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai.Clear()

        ' Shiharai is read back before Uketori for M_HtsC06x05x04, and the reverse holds for
        ' M_HtsC06x05x05 below, matching the merge order of each pair.
        For i = 0 To outputds.Tables("M_HtsC06x05x04ShiharaiMeisai").Rows.Count - 1
            Dim M_HtsC06x05x04ShiharaiMeisaiRow As HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisaiRow = HtsNofushoOutputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai.NewM_HtsC06x05x04ShiharaiMeisaiRow()
            M_HtsC06x05x04ShiharaiMeisaiRow.ItemArray = CType(outputds.Tables("M_HtsC06x05x04ShiharaiMeisai").Rows(i), HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai.Rows.Add(M_HtsC06x05x04ShiharaiMeisaiRow)
        Next
        HtsNofushoOutputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai.Clear()

        For i = 0 To outputds.Tables("M_HtsC06x05x04UketoriMeisai").Rows.Count - 1
            Dim M_HtsC06x05x04UketoriMeisaiRow As HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisaiRow = HtsNofushoOutputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai.NewM_HtsC06x05x04UketoriMeisaiRow()
            M_HtsC06x05x04UketoriMeisaiRow.ItemArray = CType(outputds.Tables("M_HtsC06x05x04UketoriMeisai").Rows(i), HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai.Rows.Add(M_HtsC06x05x04UketoriMeisaiRow)
        Next
        HtsNofushoOutputData.HtsC06x05x05xData.M_HtsC06x05x05.Clear()

        For i = 0 To outputds.Tables("M_HtsC06x05x05").Rows.Count - 1
            Dim M_HtsC06x05x05Row As HtsC06x05x05Data.M_HtsC06x05x05Row = HtsNofushoOutputData.HtsC06x05x05xData.M_HtsC06x05x05.NewM_HtsC06x05x05Row()
            M_HtsC06x05x05Row.ItemArray = CType(outputds.Tables("M_HtsC06x05x05").Rows(i), HtsC06x05x05Data.M_HtsC06x05x05Row).ItemArray
            HtsNofushoOutputData.HtsC06x05x05xData.M_HtsC06x05x05.Rows.Add(M_HtsC06x05x05Row)
        Next
        HtsNofushoOutputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai.Clear()

        For i = 0 To outputds.Tables("M_HtsC06x05x05UketoriMeisai").Rows.Count - 1
            Dim M_HtsC06x05x05UketoriMeisaiRow As HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisaiRow = HtsNofushoOutputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai.NewM_HtsC06x05x05UketoriMeisaiRow()
            M_HtsC06x05x05UketoriMeisaiRow.ItemArray = CType(outputds.Tables("M_HtsC06x05x05UketoriMeisai").Rows(i), HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai.Rows.Add(M_HtsC06x05x05UketoriMeisaiRow)
        Next
        HtsNofushoOutputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai.Clear()

        For i = 0 To outputds.Tables("M_HtsC06x05x05ShiharaiMeisai").Rows.Count - 1
            Dim M_HtsC06x05x05ShiharaiMeisaiRow As HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisaiRow = HtsNofushoOutputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai.NewM_HtsC06x05x05ShiharaiMeisaiRow()
            M_HtsC06x05x05ShiharaiMeisaiRow.ItemArray = CType(outputds.Tables("M_HtsC06x05x05ShiharaiMeisai").Rows(i), HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai.Rows.Add(M_HtsC06x05x05ShiharaiMeisaiRow)
        Next
        HtsNofushoOutputData.HtsC06x05x06x03Data.M_HtsC06x05x06x03.Clear()

        ' As with M_HtsB06x07, one variable is reused, and each pass assigns it a newly created
        ' row.
        Dim M_HtsC06x05x06x03Row01 As HtsC06x05x06x03Data.M_HtsC06x05x06x03Row = Nothing
        For i = 0 To outputds.Tables("M_HtsC06x05x06x03").Rows.Count - 1
            M_HtsC06x05x06x03Row01 = HtsNofushoOutputData.HtsC06x05x06x03Data.M_HtsC06x05x06x03.NewM_HtsC06x05x06x03Row()
            M_HtsC06x05x06x03Row01.ItemArray = CType(outputds.Tables("M_HtsC06x05x06x03").Rows(i), HtsC06x05x06x03Data.M_HtsC06x05x06x03Row).ItemArray
            HtsNofushoOutputData.HtsC06x05x06x03Data.M_HtsC06x05x06x03.Rows.Add(M_HtsC06x05x06x03Row01)
        Next
        ' Clear is called on the HtsC06x06Data container rather than on M_HtsC06x06. On a typed
        ' DataSet this removes the rows of all its tables, including M_HtsC06x06.
        HtsNofushoOutputData.HtsC06x06Data.Clear()

        For i = 0 To outputds.Tables("M_HtsC06x06").Rows.Count - 1
            Dim M_HtsC06x06Row As HtsC06x06Data.M_HtsC06x06Row = HtsNofushoOutputData.HtsC06x06Data.M_HtsC06x06.NewM_HtsC06x06Row()
            M_HtsC06x06Row.ItemArray = CType(outputds.Tables("M_HtsC06x06").Rows(i), HtsC06x06Data.M_HtsC06x06Row).ItemArray
            HtsNofushoOutputData.HtsC06x06Data.M_HtsC06x06.Rows.Add(M_HtsC06x06Row)
        Next
        ' Like the block above, this clears the HtsC06x06ShunyuMeisaiData container, which empties
        ' M_HtsC06x06ShunyuMeisai before its refill.
        HtsNofushoOutputData.HtsC06x06ShunyuMeisaiData.Clear()

        For i = 0 To outputds.Tables("M_HtsC06x06ShunyuMeisai").Rows.Count - 1
            Dim M_HtsC06x06ShunyuMeisaiRow As HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisaiRow = HtsNofushoOutputData.HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisai.NewM_HtsC06x06ShunyuMeisaiRow()
            M_HtsC06x06ShunyuMeisaiRow.ItemArray = CType(outputds.Tables("M_HtsC06x06ShunyuMeisai").Rows(i), HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisai.Rows.Add(M_HtsC06x06ShunyuMeisaiRow)
        Next
        ' The Kojo detail container is cleared in the same way as the two above, through the
        ' container rather than through its table.
        HtsNofushoOutputData.HtsC06x06KojoMeisaiData.Clear()

        For i = 0 To outputds.Tables("M_HtsC06x06KojoMeisai").Rows.Count - 1
            Dim M_HtsC06x06KojoMeisaiRow As HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisaiRow = HtsNofushoOutputData.HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisai.NewM_HtsC06x06KojoMeisaiRow()
            M_HtsC06x06KojoMeisaiRow.ItemArray = CType(outputds.Tables("M_HtsC06x06KojoMeisai").Rows(i), HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisai.Rows.Add(M_HtsC06x06KojoMeisaiRow)
        Next
        HtsNofushoOutputData.HtsC06x09xData.M_HtsC06x09.Clear()

        For i = 0 To outputds.Tables("M_HtsC06x09").Rows.Count - 1
            Dim M_HtsC06x09Row As HtsC06x09Data.M_HtsC06x09Row = HtsNofushoOutputData.HtsC06x09xData.M_HtsC06x09.NewM_HtsC06x09Row()
            M_HtsC06x09Row.ItemArray = CType(outputds.Tables("M_HtsC06x09").Rows(i), HtsC06x09Data.M_HtsC06x09Row).ItemArray
            HtsNofushoOutputData.HtsC06x09xData.M_HtsC06x09.Rows.Add(M_HtsC06x09Row)
        Next
        HtsNofushoOutputData.HtsC06x09MeisaiData.M_HtsC06x09Meisai.Clear()

        For i = 0 To outputds.Tables("M_HtsC06x09Meisai").Rows.Count - 1
            Dim M_HtsC06x09MeisaiRow As HtsC06x09MeisaiData.M_HtsC06x09MeisaiRow = HtsNofushoOutputData.HtsC06x09MeisaiData.M_HtsC06x09Meisai.NewM_HtsC06x09MeisaiRow()
            M_HtsC06x09MeisaiRow.ItemArray = CType(outputds.Tables("M_HtsC06x09Meisai").Rows(i), HtsC06x09MeisaiData.M_HtsC06x09MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x09MeisaiData.M_HtsC06x09Meisai.Rows.Add(M_HtsC06x09MeisaiRow)
        Next
        HtsNofushoOutputData.HtsC06x11xData.M_HtsC06x11.Clear()

        For i = 0 To outputds.Tables("M_HtsC06x11").Rows.Count - 1
            Dim M_HtsC06x11Row As HtsC06x11Data.M_HtsC06x11Row = HtsNofushoOutputData.HtsC06x11xData.M_HtsC06x11.NewM_HtsC06x11Row()
            M_HtsC06x11Row.ItemArray = CType(outputds.Tables("M_HtsC06x11").Rows(i), HtsC06x11Data.M_HtsC06x11Row).ItemArray
            HtsNofushoOutputData.HtsC06x11xData.M_HtsC06x11.Rows.Add(M_HtsC06x11Row)
        Next
        HtsNofushoOutputData.HtsC06x11MeisaiData.M_HtsC06x11Meisai.Clear()

        For i = 0 To outputds.Tables("M_HtsC06x11Meisai").Rows.Count - 1
            Dim M_HtsC06x11MeisaiRow As HtsC06x11MeisaiData.M_HtsC06x11MeisaiRow = HtsNofushoOutputData.HtsC06x11MeisaiData.M_HtsC06x11Meisai.NewM_HtsC06x11MeisaiRow()
            M_HtsC06x11MeisaiRow.ItemArray = CType(outputds.Tables("M_HtsC06x11Meisai").Rows(i), HtsC06x11MeisaiData.M_HtsC06x11MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC06x11MeisaiData.M_HtsC06x11Meisai.Rows.Add(M_HtsC06x11MeisaiRow)
        Next
        HtsNofushoOutputData.HtsC06x14xData.M_HtsC06x14.Clear()

        For i = 0 To outputds.Tables("M_HtsC06x14").Rows.Count - 1
            Dim M_HtsC06x14Row As HtsC06x14Data.M_HtsC06x14Row = HtsNofushoOutputData.HtsC06x14xData.M_HtsC06x14.NewM_HtsC06x14Row()
            M_HtsC06x14Row.ItemArray = CType(outputds.Tables("M_HtsC06x14").Rows(i), HtsC06x14Data.M_HtsC06x14Row).ItemArray
            HtsNofushoOutputData.HtsC06x14xData.M_HtsC06x14.Rows.Add(M_HtsC06x14Row)
        Next
        HtsNofushoOutputData.HtsC07x02Data.M_HtsC07x02.Clear()

        ' M_HtsC07x02 is refilled before its three detail tables, Meisai, Sono1Meisai and
        ' Sono2Meisai. Each detail is then replaced on its own.
        For i = 0 To outputds.Tables("M_HtsC07x02").Rows.Count - 1
            Dim M_HtsC07x02Row As HtsC07x02Data.M_HtsC07x02Row = HtsNofushoOutputData.HtsC07x02Data.M_HtsC07x02.NewM_HtsC07x02Row()
            M_HtsC07x02Row.ItemArray = CType(outputds.Tables("M_HtsC07x02").Rows(i), HtsC07x02Data.M_HtsC07x02Row).ItemArray
            HtsNofushoOutputData.HtsC07x02Data.M_HtsC07x02.Rows.Add(M_HtsC07x02Row)
        Next
        HtsNofushoOutputData.HtsC07x02MeisaiData.M_HtsC07x02Meisai.Clear()

        For i = 0 To outputds.Tables("M_HtsC07x02Meisai").Rows.Count - 1
            Dim M_HtsC07x02MeisaiRow As HtsC07x02MeisaiData.M_HtsC07x02MeisaiRow = HtsNofushoOutputData.HtsC07x02MeisaiData.M_HtsC07x02Meisai.NewM_HtsC07x02MeisaiRow()
            M_HtsC07x02MeisaiRow.ItemArray = CType(outputds.Tables("M_HtsC07x02Meisai").Rows(i), HtsC07x02MeisaiData.M_HtsC07x02MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC07x02MeisaiData.M_HtsC07x02Meisai.Rows.Add(M_HtsC07x02MeisaiRow)
        Next
        HtsNofushoOutputData.HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai.Clear()

        For i = 0 To outputds.Tables("M_HtsC07x02Sono1Meisai").Rows.Count - 1
            Dim M_HtsC07x02Sono1MeisaiRow As HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1MeisaiRow = HtsNofushoOutputData.HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai.NewM_HtsC07x02Sono1MeisaiRow()
            M_HtsC07x02Sono1MeisaiRow.ItemArray = CType(outputds.Tables("M_HtsC07x02Sono1Meisai").Rows(i), HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai.Rows.Add(M_HtsC07x02Sono1MeisaiRow)
        Next
        HtsNofushoOutputData.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai.Clear()

        For i = 0 To outputds.Tables("M_HtsC07x02Sono2Meisai").Rows.Count - 1
            Dim M_HtsC07x02Sono2MeisaiRow As HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2MeisaiRow = HtsNofushoOutputData.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai.NewM_HtsC07x02Sono2MeisaiRow()
            M_HtsC07x02Sono2MeisaiRow.ItemArray = CType(outputds.Tables("M_HtsC07x02Sono2Meisai").Rows(i), HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai.Rows.Add(M_HtsC07x02Sono2MeisaiRow)
        Next
        HtsNofushoOutputData.HtsC07x02x01Data.M_HtsC07x02x01.Clear()

        For i = 0 To outputds.Tables("M_HtsC07x02x01").Rows.Count - 1
            Dim M_HtsC07x02x01Row As HtsC07x02x01Data.M_HtsC07x02x01Row = HtsNofushoOutputData.HtsC07x02x01Data.M_HtsC07x02x01.NewM_HtsC07x02x01Row()
            M_HtsC07x02x01Row.ItemArray = CType(outputds.Tables("M_HtsC07x02x01").Rows(i), HtsC07x02x01Data.M_HtsC07x02x01Row).ItemArray
            HtsNofushoOutputData.HtsC07x02x01Data.M_HtsC07x02x01.Rows.Add(M_HtsC07x02x01Row)
        Next
        HtsNofushoOutputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.Clear()

        For i = 0 To outputds.Tables("M_HtsC07x02x01Meisai").Rows.Count - 1
            Dim M_HtsC07x02x01MeisaiRow As HtsC07x02x01MeisaiData.M_HtsC07x02x01MeisaiRow = HtsNofushoOutputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.NewM_HtsC07x02x01MeisaiRow()
            M_HtsC07x02x01MeisaiRow.ItemArray = CType(outputds.Tables("M_HtsC07x02x01Meisai").Rows(i), HtsC07x02x01MeisaiData.M_HtsC07x02x01MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.Rows.Add(M_HtsC07x02x01MeisaiRow)
        Next
        HtsNofushoOutputData.HtsC07x02x02Data.M_HtsC07x02x02.Clear()

        For i = 0 To outputds.Tables("M_HtsC07x02x02").Rows.Count - 1
            Dim M_HtsC07x02x02Row As HtsC07x02x02Data.M_HtsC07x02x02Row = HtsNofushoOutputData.HtsC07x02x02Data.M_HtsC07x02x02.NewM_HtsC07x02x02Row()
            M_HtsC07x02x02Row.ItemArray = CType(outputds.Tables("M_HtsC07x02x02").Rows(i), HtsC07x02x02Data.M_HtsC07x02x02Row).ItemArray
            HtsNofushoOutputData.HtsC07x02x02Data.M_HtsC07x02x02.Rows.Add(M_HtsC07x02x02Row)
        Next
        HtsNofushoOutputData.HtsC07x02x02MeisaiData.M_HtsC07x02x02Meisai.Clear()

        For i = 0 To outputds.Tables("M_HtsC07x02x02Meisai").Rows.Count - 1
            Dim M_HtsC07x02x02MeisaiRow As HtsC07x02x02MeisaiData.M_HtsC07x02x02MeisaiRow = HtsNofushoOutputData.HtsC07x02x02MeisaiData.M_HtsC07x02x02Meisai.NewM_HtsC07x02x02MeisaiRow()
            M_HtsC07x02x02MeisaiRow.ItemArray = CType(outputds.Tables("M_HtsC07x02x02Meisai").Rows(i), HtsC07x02x02MeisaiData.M_HtsC07x02x02MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC07x02x02MeisaiData.M_HtsC07x02x02Meisai.Rows.Add(M_HtsC07x02x02MeisaiRow)
        Next
        HtsNofushoOutputData.HtsC10xData.M_HtsC10.Clear()

        ' M_HtsC10 is refilled before the Seizo and HiSeizo tables. Each of the three is read from
        ' its own result table.
        For i = 0 To outputds.Tables("M_HtsC10").Rows.Count - 1
            Dim M_HtsC10Row As HtsC10Data.M_HtsC10Row = HtsNofushoOutputData.HtsC10xData.M_HtsC10.NewM_HtsC10Row()
            M_HtsC10Row.ItemArray = CType(outputds.Tables("M_HtsC10").Rows(i), HtsC10Data.M_HtsC10Row).ItemArray
            HtsNofushoOutputData.HtsC10xData.M_HtsC10.Rows.Add(M_HtsC10Row)
        Next
        HtsNofushoOutputData.HtsC10xSeizoData.M_HtsC10xSeizo.Clear()

        For i = 0 To outputds.Tables("M_HtsC10xSeizo").Rows.Count - 1
            Dim M_HtsC10xSeizoRow As HtsC10xSeizoData.M_HtsC10xSeizoRow = HtsNofushoOutputData.HtsC10xSeizoData.M_HtsC10xSeizo.NewM_HtsC10xSeizoRow()
            M_HtsC10xSeizoRow.ItemArray = CType(outputds.Tables("M_HtsC10xSeizo").Rows(i), HtsC10xSeizoData.M_HtsC10xSeizoRow).ItemArray
            HtsNofushoOutputData.HtsC10xSeizoData.M_HtsC10xSeizo.Rows.Add(M_HtsC10xSeizoRow)
        Next
        HtsNofushoOutputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo.Clear()

        For i = 0 To outputds.Tables("M_HtsC10xHiSeizo").Rows.Count - 1
            Dim M_HtsC10xHiSeizoRow As HtsC10xHiSeizoData.M_HtsC10xHiSeizoRow = HtsNofushoOutputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo.NewM_HtsC10xHiSeizoRow()
            M_HtsC10xHiSeizoRow.ItemArray = CType(outputds.Tables("M_HtsC10xHiSeizo").Rows(i), HtsC10xHiSeizoData.M_HtsC10xHiSeizoRow).ItemArray
            HtsNofushoOutputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo.Rows.Add(M_HtsC10xHiSeizoRow)
        Next
        HtsNofushoOutputData.HtsC20MeisaiData.M_HtsC20Meisai.Clear()

        For i = 0 To outputds.Tables("M_HtsC20Meisai").Rows.Count - 1
            Dim M_HtsC20MeisaiRow As HtsC20MeisaiData.M_HtsC20MeisaiRow = HtsNofushoOutputData.HtsC20MeisaiData.M_HtsC20Meisai.NewM_HtsC20MeisaiRow()
            M_HtsC20MeisaiRow.ItemArray = CType(outputds.Tables("M_HtsC20Meisai").Rows(i), HtsC20MeisaiData.M_HtsC20MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC20MeisaiData.M_HtsC20Meisai.Rows.Add(M_HtsC20MeisaiRow)
        Next
        HtsNofushoOutputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.Clear()

        For i = 0 To outputds.Tables("M_HtsC20JigyoshoMeisai").Rows.Count - 1
            Dim M_HtsC20JigyoshoMeisaiRow As HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisaiRow = HtsNofushoOutputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.NewM_HtsC20JigyoshoMeisaiRow()
            M_HtsC20JigyoshoMeisaiRow.ItemArray = CType(outputds.Tables("M_HtsC20JigyoshoMeisai").Rows(i), HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.Rows.Add(M_HtsC20JigyoshoMeisaiRow)
        Next
        HtsNofushoOutputData.HtsC22x02xData.M_HtsC22x02.Clear()

        For i = 0 To outputds.Tables("M_HtsC22x02").Rows.Count - 1
            Dim M_HtsC22x02Row As HtsC22x02Data.M_HtsC22x02Row = HtsNofushoOutputData.HtsC22x02xData.M_HtsC22x02.NewM_HtsC22x02Row()
            M_HtsC22x02Row.ItemArray = CType(outputds.Tables("M_HtsC22x02").Rows(i), HtsC22x02Data.M_HtsC22x02Row).ItemArray
            HtsNofushoOutputData.HtsC22x02xData.M_HtsC22x02.Rows.Add(M_HtsC22x02Row)
        Next
        HtsNofushoOutputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai.Clear()

        For i = 0 To outputds.Tables("M_HtsC22x02Meisai").Rows.Count - 1
            Dim M_HtsC22x02MeisaiRow As HtsC22x02MeisaiData.M_HtsC22x02MeisaiRow = HtsNofushoOutputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai.NewM_HtsC22x02MeisaiRow()
            M_HtsC22x02MeisaiRow.ItemArray = CType(outputds.Tables("M_HtsC22x02Meisai").Rows(i), HtsC22x02MeisaiData.M_HtsC22x02MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai.Rows.Add(M_HtsC22x02MeisaiRow)
        Next
        HtsNofushoOutputData.HtsYoteiDofukenData.M_HtsYoteiDofuken.Clear()

        ' The three YoteiDofuken tables are refilled in the order they were merged. Sono2Jiyo is
        ' replaced independently of Sono2.
        For i = 0 To outputds.Tables("M_HtsYoteiDofuken").Rows.Count - 1
            Dim M_HtsYoteiDofukenRow As HtsYoteiDofukenData.M_HtsYoteiDofukenRow = HtsNofushoOutputData.HtsYoteiDofukenData.M_HtsYoteiDofuken.NewM_HtsYoteiDofukenRow()
            M_HtsYoteiDofukenRow.ItemArray = CType(outputds.Tables("M_HtsYoteiDofuken").Rows(i), HtsYoteiDofukenData.M_HtsYoteiDofukenRow).ItemArray
            HtsNofushoOutputData.HtsYoteiDofukenData.M_HtsYoteiDofuken.Rows.Add(M_HtsYoteiDofukenRow)
        Next
        HtsNofushoOutputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2.Clear()

        For i = 0 To outputds.Tables("M_HtsYoteiDofukenSono2").Rows.Count - 1
            Dim M_HtsYoteiDofukenSono2Row As HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2Row = HtsNofushoOutputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2.NewM_HtsYoteiDofukenSono2Row()
            M_HtsYoteiDofukenSono2Row.ItemArray = CType(outputds.Tables("M_HtsYoteiDofukenSono2").Rows(i), HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2Row).ItemArray
            HtsNofushoOutputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2.Rows.Add(M_HtsYoteiDofukenSono2Row)
        Next
        HtsNofushoOutputData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo.Clear()

        For i = 0 To outputds.Tables("M_HtsYoteiDofukenSono2Jiyo").Rows.Count - 1
            Dim M_HtsYoteiDofukenSono2JiyoRow As HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2JiyoRow = HtsNofushoOutputData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo.NewM_HtsYoteiDofukenSono2JiyoRow()
            M_HtsYoteiDofukenSono2JiyoRow.ItemArray = CType(outputds.Tables("M_HtsYoteiDofukenSono2Jiyo").Rows(i), HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2JiyoRow).ItemArray
            HtsNofushoOutputData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo.Rows.Add(M_HtsYoteiDofukenSono2JiyoRow)
        Next
        HtsNofushoOutputData.HtsC20x03xData.M_HtsC20x03.Clear()

        For i = 0 To outputds.Tables("M_HtsC20x03").Rows.Count - 1
            Dim M_HtsC20x03Row As HtsC20x03Data.M_HtsC20x03Row = HtsNofushoOutputData.HtsC20x03xData.M_HtsC20x03.NewM_HtsC20x03Row()
            M_HtsC20x03Row.ItemArray = CType(outputds.Tables("M_HtsC20x03").Rows(i), HtsC20x03Data.M_HtsC20x03Row).ItemArray
            HtsNofushoOutputData.HtsC20x03xData.M_HtsC20x03.Rows.Add(M_HtsC20x03Row)
        Next
        HtsNofushoOutputData.HtsC20x03xMeisaiData.M_HtsC20x03Meisai.Clear()

        ' The container HtsC20x03xMeisaiData keeps the x, while its row class,
        ' HtsC20x03MeisaiData.M_HtsC20x03MeisaiRow, drops it.
        For i = 0 To outputds.Tables("M_HtsC20x03Meisai").Rows.Count - 1
            Dim M_HtsC20x03MeisaiRow As HtsC20x03MeisaiData.M_HtsC20x03MeisaiRow = HtsNofushoOutputData.HtsC20x03xMeisaiData.M_HtsC20x03Meisai.NewM_HtsC20x03MeisaiRow()
            M_HtsC20x03MeisaiRow.ItemArray = CType(outputds.Tables("M_HtsC20x03Meisai").Rows(i), HtsC20x03MeisaiData.M_HtsC20x03MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC20x03xMeisaiData.M_HtsC20x03Meisai.Rows.Add(M_HtsC20x03MeisaiRow)
        Next
        HtsNofushoOutputData.HtsC20x04MeisaiData.M_HtsC20x04Meisai.Clear()

        For i = 0 To outputds.Tables("M_HtsC20x04Meisai").Rows.Count - 1
            Dim M_HtsC20x04MeisaiRow As HtsC20x04MeisaiData.M_HtsC20x04MeisaiRow = HtsNofushoOutputData.HtsC20x04MeisaiData.M_HtsC20x04Meisai.NewM_HtsC20x04MeisaiRow()
            M_HtsC20x04MeisaiRow.ItemArray = CType(outputds.Tables("M_HtsC20x04Meisai").Rows(i), HtsC20x04MeisaiData.M_HtsC20x04MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC20x04MeisaiData.M_HtsC20x04Meisai.Rows.Add(M_HtsC20x04MeisaiRow)
        Next
        HtsNofushoOutputData.HtsC20x04x02Data.M_HtsC20x04x02.Clear()

        For i = 0 To outputds.Tables("M_HtsC20x04x02").Rows.Count - 1
            Dim M_HtsC20x04x02Row As HtsC20x04x02Data.M_HtsC20x04x02Row = HtsNofushoOutputData.HtsC20x04x02Data.M_HtsC20x04x02.NewM_HtsC20x04x02Row()
            M_HtsC20x04x02Row.ItemArray = CType(outputds.Tables("M_HtsC20x04x02").Rows(i), HtsC20x04x02Data.M_HtsC20x04x02Row).ItemArray
            HtsNofushoOutputData.HtsC20x04x02Data.M_HtsC20x04x02.Rows.Add(M_HtsC20x04x02Row)
        Next
        HtsNofushoOutputData.HtsC20x04x02MeisaiData.M_HtsC20x04x02Meisai.Clear()

        For i = 0 To outputds.Tables("M_HtsC20x04x02Meisai").Rows.Count - 1
            Dim M_HtsC20x04x02MeisaiRow As HtsC20x04x02MeisaiData.M_HtsC20x04x02MeisaiRow = HtsNofushoOutputData.HtsC20x04x02MeisaiData.M_HtsC20x04x02Meisai.NewM_HtsC20x04x02MeisaiRow()
            M_HtsC20x04x02MeisaiRow.ItemArray = CType(outputds.Tables("M_HtsC20x04x02Meisai").Rows(i), HtsC20x04x02MeisaiData.M_HtsC20x04x02MeisaiRow).ItemArray
            HtsNofushoOutputData.HtsC20x04x02MeisaiData.M_HtsC20x04x02Meisai.Rows.Add(M_HtsC20x04x02MeisaiRow)
        Next
        HtsNofushoOutputData.HtsY06x04x03xData.M_HtsY06x04x03.Clear()

        ' M_HtsY06x04x03 is held by HtsY06x04x03xData, whose row class drops the x, like the other
        ' xData containers.
        For i = 0 To outputds.Tables("M_HtsY06x04x03").Rows.Count - 1
            Dim M_HtsY06x04x03Row As HtsY06x04x03Data.M_HtsY06x04x03Row = HtsNofushoOutputData.HtsY06x04x03xData.M_HtsY06x04x03.NewM_HtsY06x04x03Row()
            M_HtsY06x04x03Row.ItemArray = CType(outputds.Tables("M_HtsY06x04x03").Rows(i), HtsY06x04x03Data.M_HtsY06x04x03Row).ItemArray
            HtsNofushoOutputData.HtsY06x04x03xData.M_HtsY06x04x03.Rows.Add(M_HtsY06x04x03Row)
        Next
        HtsNofushoOutputData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho.Clear()

        ' This is the last copy-back block. A table added to the merges and read back below this
        ' block would be copied only after the lookups above, but still before the sheets are
        ' refreshed.
        For i = 0 To outputds.Tables("M_HtsIryoHojinKeisansho").Rows.Count - 1
            Dim M_HtsIryoHojinKeisanshoRow As HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisanshoRow = HtsNofushoOutputData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho.NewM_HtsIryoHojinKeisanshoRow()
            M_HtsIryoHojinKeisanshoRow.ItemArray = CType(outputds.Tables("M_HtsIryoHojinKeisansho").Rows(i), HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisanshoRow).ItemArray
            HtsNofushoOutputData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho.Rows.Add(M_HtsIryoHojinKeisanshoRow)
        Next

        ' This runs only after every table has been replaced, so the sheets never show a mix of
        ' old and new results. If an exception stops the copy-back earlier, this refresh does not
        ' run.
        Call SetDataToSheetkosin()

    End Sub

#End Region

End Class
