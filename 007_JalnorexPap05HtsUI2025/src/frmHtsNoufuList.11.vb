Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Utility
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Common2.UI
Imports Jalnorex.Pap05.Common.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway


'''<summary>
'''HTS通常集計_納付額一覧
'''</summary>
Partial Public Class frmHtsNoufuList
    Inherits frmHtsNoufuListTreePageBase

    ''' <summary>
    ''' Runs the whole payment-list calculation for the current return. It copies every form table
    ''' into one DataSet and passes it through the interim-payment calculation, the payment-list
    ''' calculation and the input limit check. It then replaces each screen table in
    ''' HtsNoufuListInputData with the rows returned. Those screen tables are the only output.
    ''' Nothing here catches exceptions, so a failing service call goes straight to the caller.
    ''' </summary>
    Private Sub HtsNoufuListCalculation()
        '計算ロジックサービス定義
        Dim HtsOtherCalcLogicGW As New HtsOtherCalcLogicGW
        '計算ロジックサービス定義
        Dim HtsNofugakuCalcLogicGW As New HtsNofugakuCalcLogicGW()
        '入力データのリミットチェックサービス定義
        Dim HtsLimitCheckLogicGW As New HtsLimitCheckLogicGW()
        'dataset定義
        Dim datasetdata As DataSet
        ' returndata is assigned twice below. The first value is the payment-list result and the
        ' second is the limit-check result built from it. The copy-back reads only the second. If
        ' the limit check returned Nothing, M_HtsNoufuList would already be cleared when the first
        ' Tables lookup threw, so that one screen table would be left empty.
        Dim returndata As New DataSet
        ' A new set is built on every call, so each calculation gets only the tables merged below
        ' and nothing from an earlier run.
        datasetdata = New DataSet
        datasetdata.Clear()
        returndata.Clear()

        ' Each Merge adds the table under its own table name, and the copy-back below finds the
        ' returned tables by those same names. If a table is renamed, both places must change
        ' together. M_CmmKomonsakiInfo is sent but never loaded back, so the screen keeps its own
        ' rows for it.
        datasetdata.Merge(HtsNoufuListInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo)
        '納付額一覧
        datasetdata.Merge(HtsNoufuListInputData.HtsNoufuListData.M_HtsNoufuList)
        ' Header and detail tables go in as separate tables. The copy-back also refills them as
        ' separate tables, header first.
        datasetdata.Merge(HtsNoufuListInputData.HtsNoufuListMeisaiData.M_HtsNoufuListMeisai)
        '事業一覧
        datasetdata.Merge(HtsNoufuListInputData.HtsJigyoListData.M_HtsJigyoList)
        ' The detail table is merged right after its header, but each Merge call copies one table
        ' on its own. The services receive M_HtsJigyoList and M_HtsJigyoListMeisai as two separate
        ' tables under those names.
        datasetdata.Merge(HtsNoufuListInputData.HtsJigyoListMeisaiData.M_HtsJigyoListMeisai)
        '支局別計
        datasetdata.Merge(HtsNoufuListInputData.HtsShityoListData.M_HtsShityoList)
        ' Merging a table that has no rows still creates that table and its columns in
        ' datasetdata. The services can therefore look up M_HtsShityoListMeisai by name even when
        ' the screen holds nothing for it.
        datasetdata.Merge(HtsNoufuListInputData.HtsShityoListMeisaiData.M_HtsShityoListMeisai)
        ' Merge keeps each row's state and original values. Rows the screen added or edited arrive
        ' in datasetdata still marked Added or Modified, and untouched rows arrive as Unchanged,
        ' so the services can tell them apart.
        datasetdata.Merge(HtsNoufuListInputData.HtsBasicInfoData.M_HtsBasicInfo)
        ' Merge copies the rows into a table owned by datasetdata, and M_HtsInyoKamoku itself
        ' stays in HtsInyoKamokuData. Whatever the services change inside datasetdata reaches this
        ' screen table only through the copy-back further down.
        datasetdata.Merge(HtsNoufuListInputData.HtsInyoKamokuData.M_HtsInyoKamoku)
        ' datasetdata starts empty, so this call creates M_HtsBeppyoRelation there. A second Merge
        ' of a table with the same name would not add a second table. It would fold its rows into
        ' the first one, matching rows on the primary key when one is defined.
        datasetdata.Merge(HtsNoufuListInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation)
        ' M_HtsBeppyoAutoTenki is both sent and later replaced from the result. The rows the
        ' services return under this name become the screen's rows, whatever the screen sent.
        datasetdata.Merge(HtsNoufuListInputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki)
        datasetdata.Merge(HtsNoufuListInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo)
        ' The order of these Merge calls only sets the order of tables inside datasetdata. The
        ' copy-back finds each returned table by name, so moving a Merge line does not change
        ' which screen table receives which rows.
        datasetdata.Merge(HtsNoufuListInputData.HtsKomokuGuideData.M_HtsKomokuGuide)
        ' M_HtsB010Common goes in ahead of the individual B form tables, and the copy-back refills
        ' it ahead of them in the same way.
        datasetdata.Merge(HtsNoufuListInputData.HtsB010CommonData.M_HtsB010Common)
        ' M_HtsB01 is read from HtsB01Data and later written back to the same member. The table
        ' name is the only link between this Merge and its copy-back block.
        datasetdata.Merge(HtsNoufuListInputData.HtsB01Data.M_HtsB01)
        '明細情報
        datasetdata.Merge(HtsNoufuListInputData.HtsB02xData.M_HtsB02)
        ' M_HtsB02 and its detail table come from two separate members, HtsB02xData and
        ' HtsB02MeisaiData. The copy-back writes into those same two members, each under the table
        ' name merged here.
        datasetdata.Merge(HtsNoufuListInputData.HtsB02MeisaiData.M_HtsB02Meisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsB03x01xData.M_HtsB03x01)
        ' M_HtsB04 is sent from HtsB04xData. Its two detail tables follow, and all three are
        ' refilled from the result in this same order.
        datasetdata.Merge(HtsNoufuListInputData.HtsB04xData.M_HtsB04)
        datasetdata.Merge(HtsNoufuListInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai)
        ' M_HtsB04GenzanMeisai is read from HtsB04GenzanMeisaiData. On the way back that whole
        ' object is cleared, not just this table. Any other table that object holds is therefore
        ' empty after the calculation, even though only this one is sent and refilled.
        datasetdata.Merge(HtsNoufuListInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsB05x01xData.M_HtsB05x01)
        datasetdata.Merge(HtsNoufuListInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai)
        ' M_HtsB05x01f comes from the member HtsB05x01fxData, and the copy-back writes into the
        ' same member. Renaming the member or the table means changing both places.
        datasetdata.Merge(HtsNoufuListInputData.HtsB05x01fxData.M_HtsB05x01f)
        ' As with M_HtsB04GenzanMeisai, the object HtsB05x01fMeisaiData is cleared as a whole on
        ' the way back. Of its tables, only M_HtsB05x01fMeisai is restored from the result.
        datasetdata.Merge(HtsNoufuListInputData.HtsB05x01fMeisaiData.M_HtsB05x01fMeisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsB05x02xData.M_HtsB05x02)
        datasetdata.Merge(HtsNoufuListInputData.HtsB06x01xData.M_HtsB06x01)
        ' M_HtsB06x01KobetsuMeisai is the first of three detail tables for M_HtsB06x01. The
        ' copy-back refills them in the order they are merged here.
        datasetdata.Merge(HtsNoufuListInputData.HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisai)
        ' M_HtsB06x02 is taken from HtsB06x02Data, a member name without the trailing x that
        ' several neighbouring header members carry. The copy-back uses this same member.
        datasetdata.Merge(HtsNoufuListInputData.HtsB06x02Data.M_HtsB06x02)
        datasetdata.Merge(HtsNoufuListInputData.HtsB06x02KasanMeisaiData.M_HtsB06x02KasanMeisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsB06x02GenzanMeisaiData.M_HtsB06x02GenzanMeisai)
        ' M_HtsB06x02x02 has no detail table in this list. It is sent and refilled as a single
        ' table.
        datasetdata.Merge(HtsNoufuListInputData.HtsB06x02x02Data.M_HtsB06x02x02)
        datasetdata.Merge(HtsNoufuListInputData.HtsB06x03Data.M_HtsB06x03)
        datasetdata.Merge(HtsNoufuListInputData.HtsB06x03MeisaiData.M_HtsB06x03Meisai)
        ' M_HtsB06x03fx01 and its detail table are merged separately from M_HtsB06x03, and they
        ' come back under their own names.
        datasetdata.Merge(HtsNoufuListInputData.HtsB06x03fx01Data.M_HtsB06x03fx01)
        datasetdata.Merge(HtsNoufuListInputData.HtsB06x03fx01MeisaiData.M_HtsB06x03fx01Meisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsB06x04Data.M_HtsB06x04)
        datasetdata.Merge(HtsNoufuListInputData.HtsB06x04MeisaiData.M_HtsB06x04Meisai)
        ' M_HtsB06x07 is sent alone. On the way back it is the first table refilled through a row
        ' variable declared outside its loop.
        datasetdata.Merge(HtsNoufuListInputData.HtsB06x07Data.M_HtsB06x07)
        datasetdata.Merge(HtsNoufuListInputData.HtsB06x09xData.M_HtsB06x09)
        datasetdata.Merge(HtsNoufuListInputData.HtsB06x10Data.M_HtsB06x10)
        datasetdata.Merge(HtsNoufuListInputData.HtsB06x11Data.M_HtsB06x11)
        ' The two M_HtsB06x11 detail tables are merged after their header. Each goes into
        ' datasetdata under its own name, so the copy-back reads them as two independent tables.
        datasetdata.Merge(HtsNoufuListInputData.HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisai)
        ' M_HtsB06x12 is sent here, and its detail table M_HtsB06x12Meisai2 follows in the next
        ' merge.
        datasetdata.Merge(HtsNoufuListInputData.HtsB06x12Data.M_HtsB06x12)
        ' M_HtsB06x12Meisai2 is the one table loaded back with ImportRow instead of a positional
        ' copy into a new typed row. See its block in the copy-back.
        datasetdata.Merge(HtsNoufuListInputData.HtsB06x12Meisai2Data.M_HtsB06x12Meisai2)
        datasetdata.Merge(HtsNoufuListInputData.HtsB06x15Data.M_HtsB06x15)
        ' M_HtsB06x15Meisai follows its header. Both tables must come back from the limit check
        ' for the copy-back to pass this point.
        datasetdata.Merge(HtsNoufuListInputData.HtsB06x15MeisaiData.M_HtsB06x15Meisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsB06x23Data.M_HtsB06x23)
        datasetdata.Merge(HtsNoufuListInputData.HtsB06x23MeisaiData.M_HtsB06x23Meisai)
        ' M_HtsB06x24 is followed by M_HtsB06x24f1 and M_HtsB06x24f1Meisai. All three are refilled
        ' from the result in the order they are merged.
        datasetdata.Merge(HtsNoufuListInputData.HtsB06x24Data.M_HtsB06x24)
        datasetdata.Merge(HtsNoufuListInputData.HtsB06x24f1Data.M_HtsB06x24f1)
        datasetdata.Merge(HtsNoufuListInputData.HtsB06x24f1MeisaiData.M_HtsB06x24f1Meisai)

        '個別明細
        datasetdata.Merge(HtsNoufuListInputData.HtsTokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisai)
        ' M_HtsChokaKoseigakuMeisai is sent after M_HtsTokubetsuKojoMeisai. Both are stand-alone
        ' detail tables that are refilled from the result.
        datasetdata.Merge(HtsNoufuListInputData.HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsB07x01xData.M_HtsB07x01)
        datasetdata.Merge(HtsNoufuListInputData.HtsB07x01MeisaiData.M_HtsB07x01Meisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsB07x03Data.M_HtsB07x03)
        datasetdata.Merge(HtsNoufuListInputData.HtsB07x03MeisaiData.M_HtsB07x03Meisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsB07x04Data.M_HtsB07x04)
        datasetdata.Merge(HtsNoufuListInputData.HtsB07x04MeisaiData.M_HtsB07x04Meisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsB08x01Data.M_HtsB08x01)
        ' M_HtsB08x01RenketsuMeisai is the first of four detail tables merged for M_HtsB08x01.
        ' Each is refilled separately, so a name missing from the result stops the copy-back at
        ' that table.
        datasetdata.Merge(HtsNoufuListInputData.HtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsB08x01HishihaiMeisaiData.M_HtsB08x01HishihaiMeisai)
        ' M_HtsB10x08 comes from HtsB10x08xData, while its detail table comes from
        ' HtsB10x08MeisaiData.
        datasetdata.Merge(HtsNoufuListInputData.HtsB10x08xData.M_HtsB10x08)
        datasetdata.Merge(HtsNoufuListInputData.HtsB10x08MeisaiData.M_HtsB10x08Meisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsB11x01xData.M_HtsB11x01)
        datasetdata.Merge(HtsNoufuListInputData.HtsB11x01MeisaiData.M_HtsB11x01Meisai)
        ' M_HtsB11x01x02 is merged from HtsB11x01x02xData and later written back to that member.
        ' Its detail table comes from HtsB11x01x02MeisaiData.
        datasetdata.Merge(HtsNoufuListInputData.HtsB11x01x02xData.M_HtsB11x01x02)
        datasetdata.Merge(HtsNoufuListInputData.HtsB11x01x02MeisaiData.M_HtsB11x01x02Meisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsB11x02xData.M_HtsB11x02)
        ' M_HtsB14x02 starts the B14 group. M_HtsB14x09, three merges below, has no detail table.
        datasetdata.Merge(HtsNoufuListInputData.HtsB14x02xData.M_HtsB14x02)
        datasetdata.Merge(HtsNoufuListInputData.HtsB14x02MeisaiData.M_HtsB14x02Meisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsB14x06Data.M_HtsB14x06)
        datasetdata.Merge(HtsNoufuListInputData.HtsB14x06MeisaiData.M_HtsB14x06Meisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsB14x09Data.M_HtsB14x09)
        ' M_HtsB15 comes from HtsB15xData, while its detail table comes from HtsB15MeisaiData,
        ' which has no x.
        datasetdata.Merge(HtsNoufuListInputData.HtsB15xData.M_HtsB15)
        datasetdata.Merge(HtsNoufuListInputData.HtsB15MeisaiData.M_HtsB15Meisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsB16x01xData.M_HtsB16x01)
        datasetdata.Merge(HtsNoufuListInputData.HtsB16x01MeisaiData.M_HtsB16x01Meisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsB16x02xData.M_HtsB16x02)
        datasetdata.Merge(HtsNoufuListInputData.HtsB16x02MeisaiData.M_HtsB16x02Meisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsB16x04xData.M_HtsB16x04)
        datasetdata.Merge(HtsNoufuListInputData.HtsB16x04MeisaiData.M_HtsB16x04Meisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsB16x06xData.M_HtsB16x06)
        ' M_HtsB16x06KintoMeisai and M_HtsB16x06IchijiMeisai are the two detail tables of
        ' M_HtsB16x06. Both are merged here and refilled right after their header.
        datasetdata.Merge(HtsNoufuListInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsB16x07xData.M_HtsB16x07)
        datasetdata.Merge(HtsNoufuListInputData.HtsB16x07MeisaiData.M_HtsB16x07Meisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsB16x08xData.M_HtsB16x08)
        datasetdata.Merge(HtsNoufuListInputData.HtsB16x10xData.M_HtsB16x10)
        datasetdata.Merge(HtsNoufuListInputData.HtsB16x10MeisaiData.M_HtsB16x10Meisai)
        ' M_HtsKampuSeikyusho closes the B form group and is sent and refilled like the tables
        ' before it.
        datasetdata.Merge(HtsNoufuListInputData.HtsKampuSeikyushoData.M_HtsKampuSeikyusho)
        'B020
        datasetdata.Merge(HtsNoufuListInputData.HtsTekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsu)
        ' M_HtsTekiyogakuMeisaiMeisai pairs with M_HtsTekiyogakuMeisaiKyotsu above, and the
        ' copy-back refills the Kyotsu table first.
        datasetdata.Merge(HtsNoufuListInputData.HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai)
        ' M_HtsSaigaiKampuSeikyuCommon is merged ahead of M_HtsSaigaiKampuSeikyu and is refilled
        ' ahead of it as well.
        datasetdata.Merge(HtsNoufuListInputData.HtsSaigaiKampuSeikyuCommonData.M_HtsSaigaiKampuSeikyuCommon)
        datasetdata.Merge(HtsNoufuListInputData.HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyu)
        datasetdata.Merge(HtsNoufuListInputData.HtsSaigaiKessonData.M_HtsSaigaiKesson)
        ' M_HtsSaigaiSonkin and its detail table come in as two tables and are refilled header
        ' first.
        datasetdata.Merge(HtsNoufuListInputData.HtsSaigaiSonkinData.M_HtsSaigaiSonkin)
        datasetdata.Merge(HtsNoufuListInputData.HtsSaigaiSonkinMeisaiData.M_HtsSaigaiSonkinMeisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsSaigaiSonshitsuData.M_HtsSaigaiSonshitsu)
        ' M_HtsSaigaiSonshitsuMeisai is copied back twice below. The second pass clears the table
        ' first, so the screen still ends with one copy of each returned row.
        datasetdata.Merge(HtsNoufuListInputData.HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisai)
        ' Only the detail table M_HtsSaigaiEkikinMeisai is loaded back from the result. The
        ' screen's own M_HtsSaigaiEkikin rows stay as they are.
        datasetdata.Merge(HtsNoufuListInputData.HtsSaigaiEkikinData.M_HtsSaigaiEkikin)
        ' M_HtsSaigaiEkikinMeisai is the half of this pair that the copy-back reloads. Its header
        ' went in with the merge just above.
        datasetdata.Merge(HtsNoufuListInputData.HtsSaigaiEkikinMeisaiData.M_HtsSaigaiEkikinMeisai)
        ' M_HtsChihoBasicInfo leads the C form tables, both here and in the copy-back.
        datasetdata.Merge(HtsNoufuListInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo)
        datasetdata.Merge(HtsNoufuListInputData.HtsC06xData.M_HtsC06)
        ' M_HtsC06Sono2 is sent as a single table with no detail table of its own.
        datasetdata.Merge(HtsNoufuListInputData.HtsC06Sono2Data.M_HtsC06Sono2)
        datasetdata.Merge(HtsNoufuListInputData.HtsC06x02x05Data.M_HtsC06x02x05)
        datasetdata.Merge(HtsNoufuListInputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai)
        ' M_HtsC06x04x03 is merged from HtsC06x04x03xData and written back to that same member.
        datasetdata.Merge(HtsNoufuListInputData.HtsC06x04x03xData.M_HtsC06x04x03)
        datasetdata.Merge(HtsNoufuListInputData.HtsC06x05xData.M_HtsC06x05)
        datasetdata.Merge(HtsNoufuListInputData.HtsC06x05x02xData.M_HtsC06x05x02)
        ' M_HtsC06x05x02x02 and M_HtsC06x05x02x03 have no detail tables in this list.
        ' M_HtsC06x05x02x04 is followed by two.
        datasetdata.Merge(HtsNoufuListInputData.HtsC06x05x02x02xData.M_HtsC06x05x02x02)
        datasetdata.Merge(HtsNoufuListInputData.HtsC06x05x02x03xData.M_HtsC06x05x02x03)
        datasetdata.Merge(HtsNoufuListInputData.HtsC06x05x02x04xData.M_HtsC06x05x02x04)
        ' M_HtsC06x05x02x04ZenkiMeisai and M_HtsC06x05x02x04ToukiMeisai are the two detail tables
        ' of M_HtsC06x05x02x04. Both are refilled after it in this order.
        datasetdata.Merge(HtsNoufuListInputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsC06x05x03xData.M_HtsC06x05x03)
        datasetdata.Merge(HtsNoufuListInputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsC06x05x03x02xData.M_HtsC06x05x03x02)
        ' M_HtsC06x05x03x02 has two detail tables, M_HtsC06x05x03x02HihakenMeisai and
        ' M_HtsC06x05x03x02HakenMeisai, merged and refilled in that order.
        datasetdata.Merge(HtsNoufuListInputData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsC06x05x04xData.M_HtsC06x05x04)
        ' For M_HtsC06x05x04 the ShiharaiMeisai table is merged before the UketoriMeisai table.
        ' For M_HtsC06x05x05 the UketoriMeisai table comes first. The copy-back follows each
        ' pair's merge order.
        datasetdata.Merge(HtsNoufuListInputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsC06x05x05xData.M_HtsC06x05x05)
        datasetdata.Merge(HtsNoufuListInputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai)
        ' M_HtsC06x05x06x03 is sent alone and later refilled through a row variable declared
        ' outside its loop.
        datasetdata.Merge(HtsNoufuListInputData.HtsC06x05x06x03Data.M_HtsC06x05x06x03)
        ' M_HtsC06x06 and its two detail tables come from objects that are cleared as a whole on
        ' the way back. Any other tables those three objects hold are empty after the calculation.
        datasetdata.Merge(HtsNoufuListInputData.HtsC06x06Data.M_HtsC06x06)
        datasetdata.Merge(HtsNoufuListInputData.HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisai)
        ' M_HtsC06x09 comes from HtsC06x09xData, while its detail table comes from
        ' HtsC06x09MeisaiData.
        datasetdata.Merge(HtsNoufuListInputData.HtsC06x09xData.M_HtsC06x09)
        datasetdata.Merge(HtsNoufuListInputData.HtsC06x09MeisaiData.M_HtsC06x09Meisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsC06x11Data.M_HtsC06x11)
        datasetdata.Merge(HtsNoufuListInputData.HtsC06x11MeisaiData.M_HtsC06x11Meisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsC06x14Data.M_HtsC06x14)
        ' M_HtsC07x02 has three detail tables. The two further tables M_HtsC07x02x01 and
        ' M_HtsC07x02x02 each have a detail table of their own. All seven are merged and refilled
        ' in this order.
        datasetdata.Merge(HtsNoufuListInputData.HtsC07x02Data.M_HtsC07x02)
        datasetdata.Merge(HtsNoufuListInputData.HtsC07x02MeisaiData.M_HtsC07x02Meisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsC07x02x01Data.M_HtsC07x02x01)
        datasetdata.Merge(HtsNoufuListInputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsC07x02x02Data.M_HtsC07x02x02)
        datasetdata.Merge(HtsNoufuListInputData.HtsC07x02x02MeisaiData.M_HtsC07x02x02Meisai)
        ' M_HtsC10 is followed by two related tables, M_HtsC10xSeizo and M_HtsC10xHiSeizo, which
        ' are merged from separate members.
        datasetdata.Merge(HtsNoufuListInputData.HtsC10xData.M_HtsC10)
        datasetdata.Merge(HtsNoufuListInputData.HtsC10xSeizoData.M_HtsC10xSeizo)
        datasetdata.Merge(HtsNoufuListInputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo)
        ' M_HtsC20Meisai and M_HtsC20JigyoshoMeisai are sent as separate tables and reloaded one
        ' after the other.
        datasetdata.Merge(HtsNoufuListInputData.HtsC20MeisaiData.M_HtsC20Meisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsC22x02xData.M_HtsC22x02)
        datasetdata.Merge(HtsNoufuListInputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai)
        ' M_HtsYoteiDofuken, M_HtsYoteiDofukenSono2 and M_HtsYoteiDofukenSono2Jiyo are merged as
        ' three tables and refilled in that order.
        datasetdata.Merge(HtsNoufuListInputData.HtsYoteiDofukenData.M_HtsYoteiDofuken)
        datasetdata.Merge(HtsNoufuListInputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2)
        datasetdata.Merge(HtsNoufuListInputData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo)
        ' M_HtsC20x03Meisai, two merges below, comes from the member HtsC20x03xMeisaiData, whose x
        ' sits before Meisai. The copy-back uses the same member.
        datasetdata.Merge(HtsNoufuListInputData.HtsC20x03xData.M_HtsC20x03)
        datasetdata.Merge(HtsNoufuListInputData.HtsC20x03xMeisaiData.M_HtsC20x03Meisai)
        datasetdata.Merge(HtsNoufuListInputData.HtsC20x04MeisaiData.M_HtsC20x04Meisai)
        ' M_HtsC20x04x02 and its detail table are merged after M_HtsC20x04Meisai and are refilled
        ' in the same sequence.
        datasetdata.Merge(HtsNoufuListInputData.HtsC20x04x02Data.M_HtsC20x04x02)
        datasetdata.Merge(HtsNoufuListInputData.HtsC20x04x02MeisaiData.M_HtsC20x04x02Meisai)
        ' M_HtsY06x04x03 is the only Y table sent, and it is refilled from the result like the B
        ' and C tables.
        datasetdata.Merge(HtsNoufuListInputData.HtsY06x04x03Data.M_HtsY06x04x03)
        '医療法人　計算書
        datasetdata.Merge(HtsNoufuListInputData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho)
        '税率マスタ設定
        datasetdata.Merge(HtsNoufuListInputData.CmmZeiritsuShiHojinData.M_CmmZeiritsuShiHojin)
        ' The rate master tables go in the same set so the calculation gets them in the same call.
        ' None of them is loaded back, so the screen's rate rows stay as they were.
        datasetdata.Merge(HtsNoufuListInputData.CmmZeiritsuShiKintoData.M_CmmZeiritsuShiKinto)
        datasetdata.Merge(HtsNoufuListInputData.CmmZeiritsuKenHojinData.M_CmmZeiritsuKenHojin)
        datasetdata.Merge(HtsNoufuListInputData.CmmZeiritsuKenKintoData.M_CmmZeiritsuKenKinto)
        datasetdata.Merge(HtsNoufuListInputData.CmmZeiritsuTokubetsukuKintoData.M_CmmZeiritsuTokubetsukuKinto)

        datasetdata.Merge(HtsNoufuListInputData.CmmZeiritsuGaikeiGaiData.M_CmmZeiritsuGaikeiGai)
        ' After the last merge, the three service calls run in a fixed order. Nothing is taken
        ' from the interim-payment call's return, so it affects the payment-list calculation only
        ' through changes it leaves in datasetdata. The limit check receives the payment-list
        ' result, not datasetdata, and its output is what gets copied back.
        datasetdata.Merge(HtsNoufuListInputData.CmmZeiritsuGaikeiData.M_CmmZeiritsuGaikei)

        '中間納付額、差引中間納付額(業種特例利用、法案提出延期様式のみ)
        HtsOtherCalcLogicGW.TyukanShihonkinCalc(UserContext, datasetdata)

        '納付額一覧計算処理
        returndata = HtsNofugakuCalcLogicGW.NofuListCalc(UserContext, datasetdata)
        '入力データのリミットチェック
        returndata = HtsLimitCheckLogicGW.HtsNoufuListInputLimitCheck(UserContext, returndata)

        ' Copy-back starts here, and it is reached only when all three service calls have
        ' returned. An exception in any of them leaves every screen table untouched, because
        ' nothing is cleared before this point. Each block below empties a screen table and
        ' refills it from the returned table of the same name. The returned set must hold every
        ' one of those names: Tables("name") gives Nothing for a missing table, and the .Rows call
        ' then throws a NullReferenceException. In that case the tables already handled stay
        ' refreshed, the current one stays empty and the later ones keep their old rows.
        HtsNoufuListInputData.HtsNoufuListData.M_HtsNoufuList.Clear()
        ' The For statement below sets rowno to 0 itself before the first pass. When the loop ends
        ' normally, rowno holds Count, one past the last index. With 3 rows it ends at 3.
        Dim rowno As Integer = 0
        ' With 0 returned rows the loop runs from 0 to -1, makes no pass, and the table stays
        ' empty after the Clear above. With 3 rows it visits indices 0, 1 and 2, so the rows are
        ' appended in the order returned.
        For rowno = 0 To returndata.Tables("M_HtsNoufuList").Rows.Count - 1
            ' The new row takes the schema of the screen's own table. It is not part of that table
            ' until Rows.Add below.
            Dim M_HtsNoufuListRow As HtsNoufuListData.M_HtsNoufuListRow = HtsNoufuListInputData.HtsNoufuListData.M_HtsNoufuList.NewM_HtsNoufuListRow
            ' ItemArray copies values by column position, not by name, so the returned table must
            ' have the same columns in the same order as the screen table. A longer array, or a
            ' value that does not fit its column's type, throws on this assignment. The CType
            ' requires the returned row to be of the typed row class; a plain DataRow throws
            ' InvalidCastException.
            M_HtsNoufuListRow.ItemArray = CType(returndata.Tables("M_HtsNoufuList").Rows(rowno), HtsNoufuListData.M_HtsNoufuListRow).ItemArray
            ' The added row is in the Added state whatever state the returned row had. If the
            ' screen table defines a key, duplicate key values in the returned rows throw here.
            HtsNoufuListInputData.HtsNoufuListData.M_HtsNoufuList.Rows.Add(M_HtsNoufuListRow)
        Next
        ' The payment-list header above is already refilled when its detail rows are copied. The
        ' returned set must contain M_HtsNoufuListMeisai.
        HtsNoufuListInputData.HtsNoufuListMeisaiData.M_HtsNoufuListMeisai.Clear()
        ' All the counters in this Sub are declared at procedure level, and VB does not allow two
        ' Dim statements of one name in the same scope. A new copy-back block needs a counter name
        ' of its own.
        Dim rowmeisaino As Integer
        ' VB evaluates the For end value once, when the loop starts. Rows.Count is read a single
        ' time for the bound, while the body looks the returned table up by name again on every
        ' pass.
        For rowmeisaino = 0 To returndata.Tables("M_HtsNoufuListMeisai").Rows.Count - 1
            ' NewM_HtsNoufuListMeisaiRow returns a detached row filled with the table's column
            ' defaults. The ItemArray assignment then overwrites every column position that the
            ' returned row provides.
            Dim M_HtsNoufuListMeisaiRow As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow = HtsNoufuListInputData.HtsNoufuListMeisaiData.M_HtsNoufuListMeisai.NewM_HtsNoufuListMeisaiRow
            ' If the returned row has fewer columns than the screen table, the trailing columns
            ' keep the defaults the new row started with. Only the positions the array covers are
            ' overwritten.
            M_HtsNoufuListMeisaiRow.ItemArray = CType(returndata.Tables("M_HtsNoufuListMeisai").Rows(rowmeisaino), HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow).ItemArray
            ' Rows.Add is where the table's constraints are checked. A DBNull in a column that
            ' disallows nulls throws here, and so does a repeated unique value. The rows of this
            ' table added earlier stay in place.
            HtsNoufuListInputData.HtsNoufuListMeisaiData.M_HtsNoufuListMeisai.Rows.Add(M_HtsNoufuListMeisaiRow)
        Next
        '事業一覧
        HtsNoufuListInputData.HtsJigyoListData.M_HtsJigyoList.Clear()
        ' The business-list header is refilled before its detail table. The returned set must
        ' contain M_HtsJigyoList.
        Dim rowjigyoListNo As Integer
        ' With 2 returned rows the loop reads Rows(0) and Rows(1). The header rows land in the
        ' screen table in that order, before any row of M_HtsJigyoListMeisai is added.
        For rowjigyoListNo = 0 To returndata.Tables("M_HtsJigyoList").Rows.Count - 1
            Dim M_HtsJigyoListRow As HtsJigyoListData.M_HtsJigyoListRow = HtsNoufuListInputData.HtsJigyoListData.M_HtsJigyoList.NewM_HtsJigyoListRow
            M_HtsJigyoListRow.ItemArray = CType(returndata.Tables("M_HtsJigyoList").Rows(rowjigyoListNo), HtsJigyoListData.M_HtsJigyoListRow).ItemArray
            ' Each Rows.Add on M_HtsJigyoList raises the table's RowChanged event once. A handler
            ' on this table sees one notification per returned row, after the Clear above has
            ' raised its own clear events.
            HtsNoufuListInputData.HtsJigyoListData.M_HtsJigyoList.Rows.Add(M_HtsJigyoListRow)
        Next
        ' Business-list detail rows. They come from M_HtsJigyoListMeisai in the limit-check
        ' result.
        HtsNoufuListInputData.HtsJigyoListMeisaiData.M_HtsJigyoListMeisai.Clear()
        Dim rowjigyoListmeisaino As Integer
        ' Tables(name) tries an exact match first and then accepts a single name that differs only
        ' in case. A returned table spelled with different casing is still found here.
        For rowjigyoListmeisaino = 0 To returndata.Tables("M_HtsJigyoListMeisai").Rows.Count - 1
            Dim M_HtsJigyoListMeisaiRow As HtsJigyoListMeisaiData.M_HtsJigyoListMeisaiRow = HtsNoufuListInputData.HtsJigyoListMeisaiData.M_HtsJigyoListMeisai.NewM_HtsJigyoListMeisaiRow
            ' The CType does not change the values copied. ItemArray is a DataRow member, so the
            ' cast only checks that the returned row is an M_HtsJigyoListMeisaiRow before its
            ' values are read.
            M_HtsJigyoListMeisaiRow.ItemArray = CType(returndata.Tables("M_HtsJigyoListMeisai").Rows(rowjigyoListmeisaino), HtsJigyoListMeisaiData.M_HtsJigyoListMeisaiRow).ItemArray
            HtsNoufuListInputData.HtsJigyoListMeisaiData.M_HtsJigyoListMeisai.Rows.Add(M_HtsJigyoListMeisaiRow)
        Next
        '支局別計
        HtsNoufuListInputData.HtsShityoListData.M_HtsShityoList.Clear()
        ' Branch-total header rows. The returned set must contain M_HtsShityoList.
        Dim rowshiListNo As Integer
        ' Values are copied as they are, including DBNull. A column left empty by the services
        ' stays DBNull in the screen row and is not replaced by the column default.
        For rowshiListNo = 0 To returndata.Tables("M_HtsShityoList").Rows.Count - 1
            Dim M_HtsShityoListRow As HtsShityoListData.M_HtsShityoListRow = HtsNoufuListInputData.HtsShityoListData.M_HtsShityoList.NewM_HtsShityoListRow
            ' A returned M_HtsShityoList row whose columns are in a different order would still
            ' copy without error when the types happen to fit. Its values would simply land under
            ' the wrong column names.
            M_HtsShityoListRow.ItemArray = CType(returndata.Tables("M_HtsShityoList").Rows(rowshiListNo), HtsShityoListData.M_HtsShityoListRow).ItemArray
            HtsNoufuListInputData.HtsShityoListData.M_HtsShityoList.Rows.Add(M_HtsShityoListRow)
        Next
        ' Branch-total detail rows, copied after their header table.
        HtsNoufuListInputData.HtsShityoListMeisaiData.M_HtsShityoListMeisai.Clear()
        ' If M_HtsShityoListMeisai is missing from the result, M_HtsShityoList already holds the
        ' new rows while this table stays empty. M_HtsBasicInfo and everything after it keep their
        ' old rows.
        Dim rowshiListmeisaino As Integer
        ' An empty returned M_HtsShityoListMeisai gives a bound of -1, so the body never runs and
        ' the branch-total detail on screen becomes empty.
        For rowshiListmeisaino = 0 To returndata.Tables("M_HtsShityoListMeisai").Rows.Count - 1
            Dim M_HtsShityoListMeisaiRow As HtsShityoListMeisaiData.M_HtsShityoListMeisaiRow = HtsNoufuListInputData.HtsShityoListMeisaiData.M_HtsShityoListMeisai.NewM_HtsShityoListMeisaiRow
            M_HtsShityoListMeisaiRow.ItemArray = CType(returndata.Tables("M_HtsShityoListMeisai").Rows(rowshiListmeisaino), HtsShityoListMeisaiData.M_HtsShityoListMeisaiRow).ItemArray
            HtsNoufuListInputData.HtsShityoListMeisaiData.M_HtsShityoListMeisai.Rows.Add(M_HtsShityoListMeisaiRow)
        Next

        ' Basic information is replaced from the result too, so any value the calculation changed
        ' there reaches the screen.
        HtsNoufuListInputData.HtsBasicInfoData.M_HtsBasicInfo.Clear()
        ' DataTable.Clear removes the rows outright instead of marking them Deleted. After this
        ' line the screen set holds no record of the old M_HtsBasicInfo rows, only the Added rows
        ' copied in next.
        Dim rowbasicNo As Integer
        For rowbasicNo = 0 To returndata.Tables("M_HtsBasicInfo").Rows.Count - 1
            ' If M_HtsBasicInfo defines an auto-increment column, NewM_HtsBasicInfoRow fills it
            ' with the next generated value. The ItemArray assignment below then overwrites it
            ' with the value at that position in the returned row.
            Dim M_HtsBasicInfoRow As HtsBasicInfoData.M_HtsBasicInfoRow = HtsNoufuListInputData.HtsBasicInfoData.M_HtsBasicInfo.NewM_HtsBasicInfoRow
            M_HtsBasicInfoRow.ItemArray = CType(returndata.Tables("M_HtsBasicInfo").Rows(rowbasicNo), HtsBasicInfoData.M_HtsBasicInfoRow).ItemArray
            HtsNoufuListInputData.HtsBasicInfoData.M_HtsBasicInfo.Rows.Add(M_HtsBasicInfoRow)
        Next
        ' M_HtsInyoKamoku must be in the returned set, even when it has no rows.
        HtsNoufuListInputData.HtsInyoKamokuData.M_HtsInyoKamoku.Clear()
        Dim inyoKamokurowno As Integer
        ' If a Rows.Add fails partway, say on the third of five rows, M_HtsInyoKamoku keeps the
        ' first two rows. The exception leaves this Sub, and later tables keep the rows they had
        ' before the call.
        For inyoKamokurowno = 0 To returndata.Tables("M_HtsInyoKamoku").Rows.Count - 1
            Dim M_HtsInyoKamokuRow As HtsInyoKamokuData.M_HtsInyoKamokuRow = HtsNoufuListInputData.HtsInyoKamokuData.M_HtsInyoKamoku.NewM_HtsInyoKamokuRow
            ' When the returned table and the screen table share the same typed schema, the
            ' ItemArray lengths match exactly and every column is overwritten.
            M_HtsInyoKamokuRow.ItemArray = CType(returndata.Tables("M_HtsInyoKamoku").Rows(inyoKamokurowno), HtsInyoKamokuData.M_HtsInyoKamokuRow).ItemArray
            HtsNoufuListInputData.HtsInyoKamokuData.M_HtsInyoKamoku.Rows.Add(M_HtsInyoKamokuRow)
        Next
        ' Form relation rows are copied position by position like the rest. Their column order
        ' must match the screen table.
        HtsNoufuListInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation.Clear()
        Dim beppyoRelationCursor As Integer
        ' With 4 returned relation rows the cursor runs 0, 1, 2, 3. The added rows keep the
        ' returned order, so any order the services gave them is preserved on screen.
        For beppyoRelationCursor = 0 To returndata.Tables("M_HtsBeppyoRelation").Rows.Count - 1
            Dim M_HtsBeppyoRelationRow As HtsBeppyoRelationData.M_HtsBeppyoRelationRow = HtsNoufuListInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation.NewM_HtsBeppyoRelationRow
            M_HtsBeppyoRelationRow.ItemArray = CType(returndata.Tables("M_HtsBeppyoRelation").Rows(beppyoRelationCursor), HtsBeppyoRelationData.M_HtsBeppyoRelationRow).ItemArray
            ' Each added relation row is in the Added state. GetChanges on this table right after
            ' the copy-back would report every row as Added, and none as Modified or Deleted.
            HtsNoufuListInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation.Rows.Add(M_HtsBeppyoRelationRow)
        Next
        ' Auto-transfer rows come from the result, not from what the screen sent.
        HtsNoufuListInputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki.Clear()
        Dim autoTenkiCursor As Integer
        ' The row count is fixed when the loop starts. Adding rows to the screen table inside the
        ' loop does not change it, because the loop counts the returned table, not the one being
        ' filled.
        For autoTenkiCursor = 0 To returndata.Tables("M_HtsBeppyoAutoTenki").Rows.Count - 1
            Dim M_HtsBeppyoAutoTenkiRow As HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow = HtsNoufuListInputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki.NewM_HtsBeppyoAutoTenkiRow
            M_HtsBeppyoAutoTenkiRow.ItemArray = CType(returndata.Tables("M_HtsBeppyoAutoTenki").Rows(autoTenkiCursor), HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow).ItemArray
            ' Rows.Add checks the new auto-transfer row against any unique constraint on
            ' M_HtsBeppyoAutoTenki. Because the table was cleared first, only duplicates within
            ' the returned rows can clash.
            HtsNoufuListInputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki.Rows.Add(M_HtsBeppyoAutoTenkiRow)
        Next
        ' Office information must be present as M_HtsJigyoshoInfo in the returned set.
        HtsNoufuListInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Clear()
        ' The counter JigyoshoInfo is an Integer row index, not a row or a table. Only its role in
        ' the For statement ties it to M_HtsJigyoshoInfo.
        Dim JigyoshoInfo As Integer
        ' With 1 returned office row the loop makes one pass, at index 0. With none, the screen's
        ' M_HtsJigyoshoInfo is left empty after the Clear above.
        For JigyoshoInfo = 0 To returndata.Tables("M_HtsJigyoshoInfo").Rows.Count - 1
            Dim M_HtsJigyoshoInfoRow As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow = HtsNoufuListInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.NewM_HtsJigyoshoInfoRow
            M_HtsJigyoshoInfoRow.ItemArray = CType(returndata.Tables("M_HtsJigyoshoInfo").Rows(JigyoshoInfo), HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow).ItemArray
            HtsNoufuListInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Rows.Add(M_HtsJigyoshoInfoRow)
        Next
        ' Item-guide rows are refilled the same way. An empty returned table leaves this screen
        ' table empty.
        HtsNoufuListInputData.HtsKomokuGuideData.M_HtsKomokuGuide.Clear()
        Dim KomokuGuideNo As Integer
        ' Each pass calls returndata.Tables("M_HtsKomokuGuide") again inside the body. The lookup
        ' costs the same on each pass, and the table found is the same one the bound was taken
        ' from.
        For KomokuGuideNo = 0 To returndata.Tables("M_HtsKomokuGuide").Rows.Count - 1
            Dim M_HtsKomokuGuideRow As HtsKomokuGuideData.M_HtsKomokuGuideRow = HtsNoufuListInputData.HtsKomokuGuideData.M_HtsKomokuGuide.NewM_HtsKomokuGuideRow
            M_HtsKomokuGuideRow.ItemArray = CType(returndata.Tables("M_HtsKomokuGuide").Rows(KomokuGuideNo), HtsKomokuGuideData.M_HtsKomokuGuideRow).ItemArray
            HtsNoufuListInputData.HtsKomokuGuideData.M_HtsKomokuGuide.Rows.Add(M_HtsKomokuGuideRow)
        Next
        ' M_HtsB010Common is refilled before the individual form tables that follow.
        HtsNoufuListInputData.HtsB010CommonData.M_HtsB010Common.Clear()
        ' M_HtsB010Common is refilled before any B form table. If its returned table is missing,
        ' none of the B form tables below are touched.
        Dim HtsB010CommonRowNo As Integer
        For HtsB010CommonRowNo = 0 To returndata.Tables("M_HtsB010Common").Rows.Count - 1
            Dim M_HtsB010CommonRow As HtsB010CommonData.M_HtsB010CommonRow = HtsNoufuListInputData.HtsB010CommonData.M_HtsB010Common.NewM_HtsB010CommonRow
            M_HtsB010CommonRow.ItemArray = CType(returndata.Tables("M_HtsB010Common").Rows(HtsB010CommonRowNo), HtsB010CommonData.M_HtsB010CommonRow).ItemArray
            HtsNoufuListInputData.HtsB010CommonData.M_HtsB010Common.Rows.Add(M_HtsB010CommonRow)
        Next
        ' The cast and the new row both use HtsB01Data.M_HtsB01Row, so the returned rows must be
        ' of that typed class.
        HtsNoufuListInputData.HtsB01Data.M_HtsB01.Clear()
        Dim M_HtsB01RowNo As Integer
        For M_HtsB01RowNo = 0 To returndata.Tables("M_HtsB01").Rows.Count - 1
            Dim M_HtsB01Row As HtsB01Data.M_HtsB01Row = HtsNoufuListInputData.HtsB01Data.M_HtsB01.NewM_HtsB01Row
            ' The row is built from HtsNoufuListInputData.HtsB01Data.M_HtsB01, so its columns are
            ' those of the screen table. The returned row's values must line up with them position
            ' by position.
            M_HtsB01Row.ItemArray = CType(returndata.Tables("M_HtsB01").Rows(M_HtsB01RowNo), HtsB01Data.M_HtsB01Row).ItemArray
            HtsNoufuListInputData.HtsB01Data.M_HtsB01.Rows.Add(M_HtsB01Row)
        Next
        ' The member HtsB02xData holds M_HtsB02, whose rows are of type HtsB02Data.M_HtsB02Row.
        ' The cast below uses that same row type.
        HtsNoufuListInputData.HtsB02xData.M_HtsB02.Clear()
        Dim M_HtsB02xRowNo As Integer
        ' With 0 returned M_HtsB02 rows the loop bound is -1, the body is skipped, and M_HtsB02
        ' stays empty before its detail table is processed.
        For M_HtsB02xRowNo = 0 To returndata.Tables("M_HtsB02").Rows.Count - 1
            Dim M_HtsB02xRow As HtsB02Data.M_HtsB02Row = HtsNoufuListInputData.HtsB02xData.M_HtsB02.NewM_HtsB02Row
            ' The returned row is read through the typed class HtsB02Data.M_HtsB02Row, while the
            ' screen table is reached through the member HtsB02xData. Both are built on the same
            ' row type, so the values copy position by position.
            M_HtsB02xRow.ItemArray = CType(returndata.Tables("M_HtsB02").Rows(M_HtsB02xRowNo), HtsB02Data.M_HtsB02Row).ItemArray
            HtsNoufuListInputData.HtsB02xData.M_HtsB02.Rows.Add(M_HtsB02xRow)
        Next
        ' Detail rows for M_HtsB02, copied after their header table.
        HtsNoufuListInputData.HtsB02MeisaiData.M_HtsB02Meisai.Clear()
        Dim M_HtsB02MeisaiRowNo As Integer
        ' If M_HtsB02 was copied but M_HtsB02Meisai is missing from the result, the header table
        ' is already replaced and this detail table is left empty when the lookup throws.
        For M_HtsB02MeisaiRowNo = 0 To returndata.Tables("M_HtsB02Meisai").Rows.Count - 1
            Dim M_HtsB02MeisaiRow As HtsB02MeisaiData.M_HtsB02MeisaiRow = HtsNoufuListInputData.HtsB02MeisaiData.M_HtsB02Meisai.NewM_HtsB02MeisaiRow
            M_HtsB02MeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB02Meisai").Rows(M_HtsB02MeisaiRowNo), HtsB02MeisaiData.M_HtsB02MeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB02MeisaiData.M_HtsB02Meisai.Rows.Add(M_HtsB02MeisaiRow)
        Next
        ' The member HtsB03x01xData builds HtsB03x01Data rows, and the returned M_HtsB03x01 rows
        ' must be of that class.
        HtsNoufuListInputData.HtsB03x01xData.M_HtsB03x01.Clear()
        Dim M_HtsB03x01xRowNo As Integer
        ' With 3 returned M_HtsB03x01 rows, indices 0 to 2 are copied. The counter
        ' M_HtsB03x01xRowNo ends at 3.
        For M_HtsB03x01xRowNo = 0 To returndata.Tables("M_HtsB03x01").Rows.Count - 1
            Dim M_HtsB03x01xRow As HtsB03x01Data.M_HtsB03x01Row = HtsNoufuListInputData.HtsB03x01xData.M_HtsB03x01.NewM_HtsB03x01Row
            M_HtsB03x01xRow.ItemArray = CType(returndata.Tables("M_HtsB03x01").Rows(M_HtsB03x01xRowNo), HtsB03x01Data.M_HtsB03x01Row).ItemArray
            HtsNoufuListInputData.HtsB03x01xData.M_HtsB03x01.Rows.Add(M_HtsB03x01xRow)
        Next
        ' The member HtsB04xData builds HtsB04Data rows. The header table is refilled before its
        ' add and subtract detail tables.
        HtsNoufuListInputData.HtsB04xData.M_HtsB04.Clear()
        Dim M_HtsB04xRowNo As Integer
        ' M_HtsB04 is refilled before its two detail tables, so the header rows are in place when
        ' detail rows are added. A relation with an enforced foreign key between them would need
        ' that order.
        For M_HtsB04xRowNo = 0 To returndata.Tables("M_HtsB04").Rows.Count - 1
            Dim M_HtsB04xRow As HtsB04Data.M_HtsB04Row = HtsNoufuListInputData.HtsB04xData.M_HtsB04.NewM_HtsB04Row
            M_HtsB04xRow.ItemArray = CType(returndata.Tables("M_HtsB04").Rows(M_HtsB04xRowNo), HtsB04Data.M_HtsB04Row).ItemArray
            HtsNoufuListInputData.HtsB04xData.M_HtsB04.Rows.Add(M_HtsB04xRow)
        Next
        ' Add-side detail rows for M_HtsB04. The returned set must contain M_HtsB04KasanMeisai.
        HtsNoufuListInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.Clear()
        Dim M_HtsB04KasanMeisaiRowNo As Integer
        ' If M_HtsB04KasanMeisai is missing, M_HtsB04 already holds the new rows and this table
        ' stays empty. HtsB04GenzanMeisaiData has not been cleared yet, so it keeps its old rows.
        For M_HtsB04KasanMeisaiRowNo = 0 To returndata.Tables("M_HtsB04KasanMeisai").Rows.Count - 1
            Dim M_HtsB04KasanMeisaiRow As HtsB04KasanMeisaiData.M_HtsB04KasanMeisaiRow = HtsNoufuListInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.NewM_HtsB04KasanMeisaiRow
            M_HtsB04KasanMeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB04KasanMeisai").Rows(M_HtsB04KasanMeisaiRowNo), HtsB04KasanMeisaiData.M_HtsB04KasanMeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.Rows.Add(M_HtsB04KasanMeisaiRow)
        Next
        ' Clear here is called on HtsB04GenzanMeisaiData itself, not on its M_HtsB04GenzanMeisai
        ' table. Every table that object holds is emptied; the loop then refills only
        ' M_HtsB04GenzanMeisai.
        HtsNoufuListInputData.HtsB04GenzanMeisaiData.Clear()
        Dim M_HtsB04GenzanMeisaiRowNo As Integer
        ' Because the whole HtsB04GenzanMeisaiData object was cleared above, this loop is the only
        ' thing that puts rows back into it. Any other table in that object stays empty.
        For M_HtsB04GenzanMeisaiRowNo = 0 To returndata.Tables("M_HtsB04GenzanMeisai").Rows.Count - 1
            Dim M_HtsB04GenzanMeisaiRow As HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisaiRow = HtsNoufuListInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.NewM_HtsB04GenzanMeisaiRow
            M_HtsB04GenzanMeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB04GenzanMeisai").Rows(M_HtsB04GenzanMeisaiRowNo), HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.Rows.Add(M_HtsB04GenzanMeisaiRow)
        Next
        ' The member HtsB05x01xData builds HtsB05x01Data rows for M_HtsB05x01.
        HtsNoufuListInputData.HtsB05x01xData.M_HtsB05x01.Clear()
        Dim M_HtsB05x01xRowNo As Integer
        ' M_HtsB05x01 rows are copied from the returned table one by one, and each new row is
        ' placed in the Added state whatever state the returned row had.
        For M_HtsB05x01xRowNo = 0 To returndata.Tables("M_HtsB05x01").Rows.Count - 1
            Dim M_HtsB05x01xRow As HtsB05x01Data.M_HtsB05x01Row = HtsNoufuListInputData.HtsB05x01xData.M_HtsB05x01.NewM_HtsB05x01Row
            M_HtsB05x01xRow.ItemArray = CType(returndata.Tables("M_HtsB05x01").Rows(M_HtsB05x01xRowNo), HtsB05x01Data.M_HtsB05x01Row).ItemArray
            HtsNoufuListInputData.HtsB05x01xData.M_HtsB05x01.Rows.Add(M_HtsB05x01xRow)
        Next
        ' Detail rows for M_HtsB05x01. The returned set must contain M_HtsB05x01Meisai.
        HtsNoufuListInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai.Clear()
        Dim M_HtsB05x01MeisaiRowNo As Integer
        ' An empty returned M_HtsB05x01Meisai gives a bound of -1, so the screen's
        ' M_HtsB05x01Meisai ends empty. That is not an error.
        For M_HtsB05x01MeisaiRowNo = 0 To returndata.Tables("M_HtsB05x01Meisai").Rows.Count - 1
            Dim M_HtsB05x01MeisaiRow As HtsB05x01MeisaiData.M_HtsB05x01MeisaiRow = HtsNoufuListInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai.NewM_HtsB05x01MeisaiRow
            M_HtsB05x01MeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB05x01Meisai").Rows(M_HtsB05x01MeisaiRowNo), HtsB05x01MeisaiData.M_HtsB05x01MeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai.Rows.Add(M_HtsB05x01MeisaiRow)
        Next

        ' The member HtsB05x01fxData holds M_HtsB05x01f, whose rows are
        ' HtsB05x01fData.M_HtsB05x01fRow. The counter name drops the x, but it indexes the same
        ' table.
        HtsNoufuListInputData.HtsB05x01fxData.M_HtsB05x01f.Clear()
        Dim M_HtsB05x01fRowNo As Integer
        ' The counter M_HtsB05x01fRowNo indexes the returned M_HtsB05x01f table. The row variable
        ' inside carries the x, but the counter does not.
        For M_HtsB05x01fRowNo = 0 To returndata.Tables("M_HtsB05x01f").Rows.Count - 1
            Dim M_HtsB05x01fxRow As HtsB05x01fData.M_HtsB05x01fRow = HtsNoufuListInputData.HtsB05x01fxData.M_HtsB05x01f.NewM_HtsB05x01fRow
            M_HtsB05x01fxRow.ItemArray = CType(returndata.Tables("M_HtsB05x01f").Rows(M_HtsB05x01fRowNo), HtsB05x01fData.M_HtsB05x01fRow).ItemArray
            HtsNoufuListInputData.HtsB05x01fxData.M_HtsB05x01f.Rows.Add(M_HtsB05x01fxRow)
        Next
        ' Clear here is called on HtsB05x01fMeisaiData itself, so every table that object holds is
        ' emptied. Only M_HtsB05x01fMeisai is refilled below.
        HtsNoufuListInputData.HtsB05x01fMeisaiData.Clear()
        Dim M_HtsB05x01fMeisaiRowNo As Integer
        ' As in the M_HtsB04GenzanMeisai block, the typed-set Clear above empties every table in
        ' HtsB05x01fMeisaiData, and this loop refills only M_HtsB05x01fMeisai.
        For M_HtsB05x01fMeisaiRowNo = 0 To returndata.Tables("M_HtsB05x01fMeisai").Rows.Count - 1
            Dim M_HtsB05x01fMeisaiRow As HtsB05x01fMeisaiData.M_HtsB05x01fMeisaiRow = HtsNoufuListInputData.HtsB05x01fMeisaiData.M_HtsB05x01fMeisai.NewM_HtsB05x01fMeisaiRow
            M_HtsB05x01fMeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB05x01fMeisai").Rows(M_HtsB05x01fMeisaiRowNo), HtsB05x01fMeisaiData.M_HtsB05x01fMeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB05x01fMeisaiData.M_HtsB05x01fMeisai.Rows.Add(M_HtsB05x01fMeisaiRow)
        Next
        ' The member HtsB05x02xData builds HtsB05x02Data rows for M_HtsB05x02.
        HtsNoufuListInputData.HtsB05x02xData.M_HtsB05x02.Clear()
        Dim M_HtsB05x02xRowNo As Integer
        ' With 1 returned M_HtsB05x02 row the loop runs once, at index 0, and the screen table
        ' ends with one Added row.
        For M_HtsB05x02xRowNo = 0 To returndata.Tables("M_HtsB05x02").Rows.Count - 1
            Dim M_HtsB05x02xRow As HtsB05x02Data.M_HtsB05x02Row = HtsNoufuListInputData.HtsB05x02xData.M_HtsB05x02.NewM_HtsB05x02Row
            M_HtsB05x02xRow.ItemArray = CType(returndata.Tables("M_HtsB05x02").Rows(M_HtsB05x02xRowNo), HtsB05x02Data.M_HtsB05x02Row).ItemArray
            HtsNoufuListInputData.HtsB05x02xData.M_HtsB05x02.Rows.Add(M_HtsB05x02xRow)
        Next

        'B06
        HtsNoufuListInputData.HtsB06x01xData.M_HtsB06x01.Clear()
        ' The member HtsB06x01xData builds HtsB06x01Data rows. The three detail tables of
        ' M_HtsB06x01 follow it.
        Dim M_HtsB06x01xRowNo As Integer
        ' With 2 returned M_HtsB06x01 rows, indices 0 and 1 are copied before any of the three
        ' M_HtsB06x01 detail tables is refilled.
        For M_HtsB06x01xRowNo = 0 To returndata.Tables("M_HtsB06x01").Rows.Count - 1
            Dim M_HtsB06x01xRow As HtsB06x01Data.M_HtsB06x01Row = HtsNoufuListInputData.HtsB06x01xData.M_HtsB06x01.NewM_HtsB06x01Row
            M_HtsB06x01xRow.ItemArray = CType(returndata.Tables("M_HtsB06x01").Rows(M_HtsB06x01xRowNo), HtsB06x01Data.M_HtsB06x01Row).ItemArray
            HtsNoufuListInputData.HtsB06x01xData.M_HtsB06x01.Rows.Add(M_HtsB06x01xRow)
        Next
        ' Individual detail rows for M_HtsB06x01, from M_HtsB06x01KobetsuMeisai.
        HtsNoufuListInputData.HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisai.Clear()
        Dim M_HtsB06x01KobetsuMeisaiRowNo As Integer
        ' If M_HtsB06x01KobetsuMeisai is missing, M_HtsB06x01 is already refilled and this table
        ' is empty. The two remaining M_HtsB06x01 detail tables keep their old rows.
        For M_HtsB06x01KobetsuMeisaiRowNo = 0 To returndata.Tables("M_HtsB06x01KobetsuMeisai").Rows.Count - 1
            Dim M_HtsB06x01KobetsuMeisaiRow As HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisaiRow = HtsNoufuListInputData.HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisai.NewM_HtsB06x01KobetsuMeisaiRow
            M_HtsB06x01KobetsuMeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB06x01KobetsuMeisai").Rows(M_HtsB06x01KobetsuMeisaiRowNo), HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisai.Rows.Add(M_HtsB06x01KobetsuMeisaiRow)
        Next
        ' Detail rows from M_HtsB06x01KambenMeisai. The returned set must contain that name.
        HtsNoufuListInputData.HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisai.Clear()
        Dim M_HtsB06x01KambenMeisaiRowNo As Integer
        ' The M_HtsB06x01KambenMeisai rows are added in the order returned. No sorting or
        ' filtering takes place between the returned table and the screen table.
        For M_HtsB06x01KambenMeisaiRowNo = 0 To returndata.Tables("M_HtsB06x01KambenMeisai").Rows.Count - 1
            Dim M_HtsB06x01KambenMeisaiRow As HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisaiRow = HtsNoufuListInputData.HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisai.NewM_HtsB06x01KambenMeisaiRow
            M_HtsB06x01KambenMeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB06x01KambenMeisai").Rows(M_HtsB06x01KambenMeisaiRowNo), HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisai.Rows.Add(M_HtsB06x01KambenMeisaiRow)
        Next
        ' Remaining detail rows for M_HtsB06x01, from M_HtsB06x01OtherMeisai.
        HtsNoufuListInputData.HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisai.Clear()
        Dim M_HtsB06x01OtherMeisaiRowNo As Integer
        ' M_HtsB06x01OtherMeisai is the last of the three M_HtsB06x01 detail tables. After this
        ' loop, the header and all three detail tables hold the limit-checked rows.
        For M_HtsB06x01OtherMeisaiRowNo = 0 To returndata.Tables("M_HtsB06x01OtherMeisai").Rows.Count - 1
            Dim M_HtsB06x01OtherMeisaiRow As HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisaiRow = HtsNoufuListInputData.HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisai.NewM_HtsB06x01OtherMeisaiRow
            M_HtsB06x01OtherMeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB06x01OtherMeisai").Rows(M_HtsB06x01OtherMeisaiRowNo), HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisai.Rows.Add(M_HtsB06x01OtherMeisaiRow)
        Next
        ' M_HtsB06x02 is refilled before its add and subtract detail tables.
        HtsNoufuListInputData.HtsB06x02Data.M_HtsB06x02.Clear()
        Dim M_HtsB06x02xRowNo As Integer
        ' The counter and row variable carry an x here, while the member is HtsB06x02Data without
        ' one. All three refer to the same table, M_HtsB06x02.
        For M_HtsB06x02xRowNo = 0 To returndata.Tables("M_HtsB06x02").Rows.Count - 1
            Dim M_HtsB06x02xRow As HtsB06x02Data.M_HtsB06x02Row = HtsNoufuListInputData.HtsB06x02Data.M_HtsB06x02.NewM_HtsB06x02Row
            M_HtsB06x02xRow.ItemArray = CType(returndata.Tables("M_HtsB06x02").Rows(M_HtsB06x02xRowNo), HtsB06x02Data.M_HtsB06x02Row).ItemArray
            HtsNoufuListInputData.HtsB06x02Data.M_HtsB06x02.Rows.Add(M_HtsB06x02xRow)
        Next
        ' Add-side detail rows for M_HtsB06x02.
        HtsNoufuListInputData.HtsB06x02KasanMeisaiData.M_HtsB06x02KasanMeisai.Clear()
        Dim M_HtsB06x02KasanMeisaiRowNo As Integer
        ' With 0 returned M_HtsB06x02KasanMeisai rows the loop is skipped and the table stays
        ' empty after its Clear.
        For M_HtsB06x02KasanMeisaiRowNo = 0 To returndata.Tables("M_HtsB06x02KasanMeisai").Rows.Count - 1
            Dim M_HtsB06x02KasanMeisaiRow As HtsB06x02KasanMeisaiData.M_HtsB06x02KasanMeisaiRow = HtsNoufuListInputData.HtsB06x02KasanMeisaiData.M_HtsB06x02KasanMeisai.NewM_HtsB06x02KasanMeisaiRow
            M_HtsB06x02KasanMeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB06x02KasanMeisai").Rows(M_HtsB06x02KasanMeisaiRowNo), HtsB06x02KasanMeisaiData.M_HtsB06x02KasanMeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB06x02KasanMeisaiData.M_HtsB06x02KasanMeisai.Rows.Add(M_HtsB06x02KasanMeisaiRow)
        Next
        ' Subtract-side detail rows for M_HtsB06x02. Unlike the M_HtsB04 pair, this Clear targets
        ' the table itself.
        HtsNoufuListInputData.HtsB06x02GenzanMeisaiData.M_HtsB06x02GenzanMeisai.Clear()
        Dim M_HtsB06x02GenzanMeisaiRowNo As Integer
        ' Because this Clear targets only the table, any other tables inside
        ' HtsB06x02GenzanMeisaiData keep their rows, unlike in the HtsB04GenzanMeisaiData block.
        For M_HtsB06x02GenzanMeisaiRowNo = 0 To returndata.Tables("M_HtsB06x02GenzanMeisai").Rows.Count - 1
            Dim M_HtsB06x02GenzanMeisaiRow As HtsB06x02GenzanMeisaiData.M_HtsB06x02GenzanMeisaiRow = HtsNoufuListInputData.HtsB06x02GenzanMeisaiData.M_HtsB06x02GenzanMeisai.NewM_HtsB06x02GenzanMeisaiRow
            M_HtsB06x02GenzanMeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB06x02GenzanMeisai").Rows(M_HtsB06x02GenzanMeisaiRowNo), HtsB06x02GenzanMeisaiData.M_HtsB06x02GenzanMeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB06x02GenzanMeisaiData.M_HtsB06x02GenzanMeisai.Rows.Add(M_HtsB06x02GenzanMeisaiRow)
        Next
        ' M_HtsB06x02x02 must be in the returned set even when it has no rows.
        HtsNoufuListInputData.HtsB06x02x02Data.M_HtsB06x02x02.Clear()
        Dim M_HtsB06x02x02xRowNo As Integer
        ' With 3 returned M_HtsB06x02x02 rows the counter takes 0, 1 and 2. It would read 3 after
        ' the loop.
        For M_HtsB06x02x02xRowNo = 0 To returndata.Tables("M_HtsB06x02x02").Rows.Count - 1
            Dim M_HtsB06x02x02xRow As HtsB06x02x02Data.M_HtsB06x02x02Row = HtsNoufuListInputData.HtsB06x02x02Data.M_HtsB06x02x02.NewM_HtsB06x02x02Row
            M_HtsB06x02x02xRow.ItemArray = CType(returndata.Tables("M_HtsB06x02x02").Rows(M_HtsB06x02x02xRowNo), HtsB06x02x02Data.M_HtsB06x02x02Row).ItemArray
            HtsNoufuListInputData.HtsB06x02x02Data.M_HtsB06x02x02.Rows.Add(M_HtsB06x02x02xRow)
        Next

        ' M_HtsB06x03 header rows are copied before their detail table.
        HtsNoufuListInputData.HtsB06x03Data.M_HtsB06x03.Clear()
        Dim M_HtsB06x03xRowNo As Integer
        ' M_HtsB06x03 rows are copied before M_HtsB06x03Meisai, so the header rows are in the
        ' screen table before any detail row is added.
        For M_HtsB06x03xRowNo = 0 To returndata.Tables("M_HtsB06x03").Rows.Count - 1
            Dim M_HtsB06x03xRow As HtsB06x03Data.M_HtsB06x03Row = HtsNoufuListInputData.HtsB06x03Data.M_HtsB06x03.NewM_HtsB06x03Row
            M_HtsB06x03xRow.ItemArray = CType(returndata.Tables("M_HtsB06x03").Rows(M_HtsB06x03xRowNo), HtsB06x03Data.M_HtsB06x03Row).ItemArray
            HtsNoufuListInputData.HtsB06x03Data.M_HtsB06x03.Rows.Add(M_HtsB06x03xRow)
        Next
        ' Detail rows for M_HtsB06x03, copied by position like the header.
        HtsNoufuListInputData.HtsB06x03MeisaiData.M_HtsB06x03Meisai.Clear()
        Dim M_HtsB06x03MeisaiRowNo As Integer
        ' Detail rows keep the returned order. With 4 rows, the fourth returned row becomes the
        ' fourth row of M_HtsB06x03Meisai.
        For M_HtsB06x03MeisaiRowNo = 0 To returndata.Tables("M_HtsB06x03Meisai").Rows.Count - 1
            Dim M_HtsB06x03MeisaiRow As HtsB06x03MeisaiData.M_HtsB06x03MeisaiRow = HtsNoufuListInputData.HtsB06x03MeisaiData.M_HtsB06x03Meisai.NewM_HtsB06x03MeisaiRow
            M_HtsB06x03MeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB06x03Meisai").Rows(M_HtsB06x03MeisaiRowNo), HtsB06x03MeisaiData.M_HtsB06x03MeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB06x03MeisaiData.M_HtsB06x03Meisai.Rows.Add(M_HtsB06x03MeisaiRow)
        Next

        ' M_HtsB06x03fx01 header rows, followed by their detail table.
        HtsNoufuListInputData.HtsB06x03fx01Data.M_HtsB06x03fx01.Clear()
        Dim M_HtsB06x03fx01RowNo As Integer
        ' M_HtsB06x03fx01 is refilled after M_HtsB06x03Meisai. If this lookup throws, the
        ' M_HtsB06x03 pair above has already been replaced.
        For M_HtsB06x03fx01RowNo = 0 To returndata.Tables("M_HtsB06x03fx01").Rows.Count - 1
            Dim M_HtsB06x03fx01Row As HtsB06x03fx01Data.M_HtsB06x03fx01Row = HtsNoufuListInputData.HtsB06x03fx01Data.M_HtsB06x03fx01.NewM_HtsB06x03fx01Row
            M_HtsB06x03fx01Row.ItemArray = CType(returndata.Tables("M_HtsB06x03fx01").Rows(M_HtsB06x03fx01RowNo), HtsB06x03fx01Data.M_HtsB06x03fx01Row).ItemArray
            HtsNoufuListInputData.HtsB06x03fx01Data.M_HtsB06x03fx01.Rows.Add(M_HtsB06x03fx01Row)
        Next
        ' Detail rows for M_HtsB06x03fx01. The returned set must contain M_HtsB06x03fx01Meisai.
        HtsNoufuListInputData.HtsB06x03fx01MeisaiData.M_HtsB06x03fx01Meisai.Clear()
        Dim M_HtsB06x03fx01MeisaiRowNo As Integer
        ' With 0 returned M_HtsB06x03fx01Meisai rows the bound is -1, and the detail table on
        ' screen becomes empty.
        For M_HtsB06x03fx01MeisaiRowNo = 0 To returndata.Tables("M_HtsB06x03fx01Meisai").Rows.Count - 1
            Dim M_HtsB06x03fx01MeisaiRow As HtsB06x03fx01MeisaiData.M_HtsB06x03fx01MeisaiRow = HtsNoufuListInputData.HtsB06x03fx01MeisaiData.M_HtsB06x03fx01Meisai.NewM_HtsB06x03fx01MeisaiRow
            M_HtsB06x03fx01MeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB06x03fx01Meisai").Rows(M_HtsB06x03fx01MeisaiRowNo), HtsB06x03fx01MeisaiData.M_HtsB06x03fx01MeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB06x03fx01MeisaiData.M_HtsB06x03fx01Meisai.Rows.Add(M_HtsB06x03fx01MeisaiRow)
        Next
        ' M_HtsB06x04 header rows. Its detail table is refilled next.
        HtsNoufuListInputData.HtsB06x04Data.M_HtsB06x04.Clear()
        Dim M_HtsB06x04RowNo As Integer
        ' The M_HtsB06x04 rows are added in the Added state, just as in every other
        ' ItemArray-based block here.
        For M_HtsB06x04RowNo = 0 To returndata.Tables("M_HtsB06x04").Rows.Count - 1
            Dim M_HtsB06x04Row As HtsB06x04Data.M_HtsB06x04Row = HtsNoufuListInputData.HtsB06x04Data.M_HtsB06x04.NewM_HtsB06x04Row
            M_HtsB06x04Row.ItemArray = CType(returndata.Tables("M_HtsB06x04").Rows(M_HtsB06x04RowNo), HtsB06x04Data.M_HtsB06x04Row).ItemArray
            HtsNoufuListInputData.HtsB06x04Data.M_HtsB06x04.Rows.Add(M_HtsB06x04Row)
        Next
        ' Detail rows for M_HtsB06x04.
        HtsNoufuListInputData.HtsB06x04MeisaiData.M_HtsB06x04Meisai.Clear()
        Dim M_HtsB06x04MeisaiRowNo As Integer
        ' If M_HtsB06x04Meisai holds a DBNull in a column that disallows nulls, Rows.Add throws
        ' here. M_HtsB06x04 is already refilled by then, and this detail table is only partly
        ' filled.
        For M_HtsB06x04MeisaiRowNo = 0 To returndata.Tables("M_HtsB06x04Meisai").Rows.Count - 1
            Dim M_HtsB06x04MeisaiRow As HtsB06x04MeisaiData.M_HtsB06x04MeisaiRow = HtsNoufuListInputData.HtsB06x04MeisaiData.M_HtsB06x04Meisai.NewM_HtsB06x04MeisaiRow
            M_HtsB06x04MeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB06x04Meisai").Rows(M_HtsB06x04MeisaiRowNo), HtsB06x04MeisaiData.M_HtsB06x04MeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB06x04MeisaiData.M_HtsB06x04Meisai.Rows.Add(M_HtsB06x04MeisaiRow)
        Next

        ' M_HtsB06x07 is refilled with one row variable declared outside the loop.
        HtsNoufuListInputData.HtsB06x07Data.M_HtsB06x07.Clear()
        ' With 2 returned M_HtsB06x07 rows this counter takes 0 and 1. After the loop
        ' M_HtsB06x07Row still refers to the last row added.
        Dim M_HtsB06x07RowNo As Integer
        ' The variable is shared across passes, but each pass assigns a fresh NewM_HtsB06x07Row
        ' before adding it. No row object is ever added twice.
        Dim M_HtsB06x07Row As HtsB06x07Data.M_HtsB06x07Row = Nothing
        For M_HtsB06x07RowNo = 0 To returndata.Tables("M_HtsB06x07").Rows.Count - 1
            M_HtsB06x07Row = HtsNoufuListInputData.HtsB06x07Data.M_HtsB06x07.NewM_HtsB06x07Row
            ' The fresh row is filled from the returned row at the current index before it is
            ' added. Rebuilding it on each pass is what lets Rows.Add accept it, since a row
            ' already in the table cannot be added again.
            M_HtsB06x07Row.ItemArray = CType(returndata.Tables("M_HtsB06x07").Rows(M_HtsB06x07RowNo), HtsB06x07Data.M_HtsB06x07Row).ItemArray
            HtsNoufuListInputData.HtsB06x07Data.M_HtsB06x07.Rows.Add(M_HtsB06x07Row)
        Next
        ' The member HtsB06x09xData builds HtsB06x09Data rows for M_HtsB06x09.
        HtsNoufuListInputData.HtsB06x09xData.M_HtsB06x09.Clear()
        Dim M_HtsB06x09xRowNo As Integer
        ' With 0 returned M_HtsB06x09 rows the bound is -1 and M_HtsB06x09 ends empty after its
        ' Clear.
        For M_HtsB06x09xRowNo = 0 To returndata.Tables("M_HtsB06x09").Rows.Count - 1
            Dim M_HtsB06x09xRow As HtsB06x09Data.M_HtsB06x09Row = HtsNoufuListInputData.HtsB06x09xData.M_HtsB06x09.NewM_HtsB06x09Row
            M_HtsB06x09xRow.ItemArray = CType(returndata.Tables("M_HtsB06x09").Rows(M_HtsB06x09xRowNo), HtsB06x09Data.M_HtsB06x09Row).ItemArray
            HtsNoufuListInputData.HtsB06x09xData.M_HtsB06x09.Rows.Add(M_HtsB06x09xRow)
        Next
        ' M_HtsB06x10 is replaced in full; an empty returned table leaves it empty.
        HtsNoufuListInputData.HtsB06x10Data.M_HtsB06x10.Clear()
        Dim M_HtsB06x10RowNo As Integer
        ' M_HtsB06x10 rows are read by index from the returned table. Indices 0 through Count - 1
        ' cover every returned row exactly once.
        For M_HtsB06x10RowNo = 0 To returndata.Tables("M_HtsB06x10").Rows.Count - 1
            Dim M_HtsB06x10Row As HtsB06x10Data.M_HtsB06x10Row = HtsNoufuListInputData.HtsB06x10Data.M_HtsB06x10.NewM_HtsB06x10Row
            M_HtsB06x10Row.ItemArray = CType(returndata.Tables("M_HtsB06x10").Rows(M_HtsB06x10RowNo), HtsB06x10Data.M_HtsB06x10Row).ItemArray
            HtsNoufuListInputData.HtsB06x10Data.M_HtsB06x10.Rows.Add(M_HtsB06x10Row)
        Next
        ' M_HtsB06x11 header rows come before its two detail tables.
        HtsNoufuListInputData.HtsB06x11Data.M_HtsB06x11.Clear()
        Dim M_HtsB06x11RowNo As Integer
        ' M_HtsB06x11 is refilled before its two detail tables. If the lookup for M_HtsB06x11
        ' throws, both detail tables keep their old rows.
        For M_HtsB06x11RowNo = 0 To returndata.Tables("M_HtsB06x11").Rows.Count - 1
            Dim M_HtsB06x11Row As HtsB06x11Data.M_HtsB06x11Row = HtsNoufuListInputData.HtsB06x11Data.M_HtsB06x11.NewM_HtsB06x11Row
            M_HtsB06x11Row.ItemArray = CType(returndata.Tables("M_HtsB06x11").Rows(M_HtsB06x11RowNo), HtsB06x11Data.M_HtsB06x11Row).ItemArray
            HtsNoufuListInputData.HtsB06x11Data.M_HtsB06x11.Rows.Add(M_HtsB06x11Row)
        Next

        ' Sales detail rows for M_HtsB06x11, from M_HtsB06x11xUriageMeisai.
        HtsNoufuListInputData.HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisai.Clear()
        Dim M_HtsB06x11xUriageMeisaiRowNo As Integer
        ' If M_HtsB06x11xUriageMeisai is missing from the result, M_HtsB06x11 already holds new
        ' rows while this table stays empty, and M_HtsB06x11xShikenMeisai keeps its old rows.
        For M_HtsB06x11xUriageMeisaiRowNo = 0 To returndata.Tables("M_HtsB06x11xUriageMeisai").Rows.Count - 1
            Dim M_HtsB06x11xUriageMeisaiRow As HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisaiRow = HtsNoufuListInputData.HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisai.NewM_HtsB06x11xUriageMeisaiRow
            M_HtsB06x11xUriageMeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB06x11xUriageMeisai").Rows(M_HtsB06x11xUriageMeisaiRowNo), HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisai.Rows.Add(M_HtsB06x11xUriageMeisaiRow)
        Next
        ' Test detail rows for M_HtsB06x11, from M_HtsB06x11xShikenMeisai.
        HtsNoufuListInputData.HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisai.Clear()
        Dim M_HtsB06x11xShikenMeisaiRowNo As Integer
        ' With 2 returned M_HtsB06x11xShikenMeisai rows the loop copies indices 0 and 1, and the
        ' screen detail table ends with exactly those two rows.
        For M_HtsB06x11xShikenMeisaiRowNo = 0 To returndata.Tables("M_HtsB06x11xShikenMeisai").Rows.Count - 1
            Dim M_HtsB06x11xShikenMeisaiRow As HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisaiRow = HtsNoufuListInputData.HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisai.NewM_HtsB06x11xShikenMeisaiRow
            M_HtsB06x11xShikenMeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB06x11xShikenMeisai").Rows(M_HtsB06x11xShikenMeisaiRowNo), HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisai.Rows.Add(M_HtsB06x11xShikenMeisaiRow)
        Next
        ' M_HtsB06x12 header rows. Its detail table below is loaded a different way.
        HtsNoufuListInputData.HtsB06x12Data.M_HtsB06x12.Clear()
        Dim M_HtsB06x12RowNo As Integer
        ' M_HtsB06x12 uses the same ItemArray copy as the other tables. Only its detail table
        ' below is loaded by ImportRow.
        For M_HtsB06x12RowNo = 0 To returndata.Tables("M_HtsB06x12").Rows.Count - 1
            Dim M_HtsB06x12Row As HtsB06x12Data.M_HtsB06x12Row = HtsNoufuListInputData.HtsB06x12Data.M_HtsB06x12.NewM_HtsB06x12Row
            M_HtsB06x12Row.ItemArray = CType(returndata.Tables("M_HtsB06x12").Rows(M_HtsB06x12RowNo), HtsB06x12Data.M_HtsB06x12Row).ItemArray
            HtsNoufuListInputData.HtsB06x12Data.M_HtsB06x12.Rows.Add(M_HtsB06x12Row)
        Next
        ' M_HtsB06x12Meisai2 is emptied before the import, so rows from an earlier calculation do
        ' not stay.
        HtsNoufuListInputData.HtsB06x12Meisai2Data.M_HtsB06x12Meisai2.Clear()
        Dim M_HtsB06x12Meisai2RowNo As Integer
        ' ImportRow checks the table's constraints as each row goes in. A duplicate primary key
        ' among the returned M_HtsB06x12Meisai2 rows throws here, and the rows imported before it
        ' stay.
        For M_HtsB06x12Meisai2RowNo = 0 To returndata.Tables("M_HtsB06x12Meisai2").Rows.Count - 1
            ' ImportRow matches columns by name, not by position, and keeps the returned row's
            ' state and original values. The imported rows are not forced into the Added state,
            ' unlike the rows added by the other blocks.
            HtsNoufuListInputData.HtsB06x12Meisai2Data.M_HtsB06x12Meisai2.ImportRow(returndata.Tables("M_HtsB06x12Meisai2").Rows(M_HtsB06x12Meisai2RowNo))
        Next
        ' M_HtsB06x15 header rows, followed by their detail table.
        HtsNoufuListInputData.HtsB06x15Data.M_HtsB06x15.Clear()
        Dim M_HtsB06x15xRowNo As Integer
        ' With 1 returned M_HtsB06x15 row the loop runs once, and the screen table ends with that
        ' single Added row.
        For M_HtsB06x15xRowNo = 0 To returndata.Tables("M_HtsB06x15").Rows.Count - 1
            Dim M_HtsB06x15xRow As HtsB06x15Data.M_HtsB06x15Row = HtsNoufuListInputData.HtsB06x15Data.M_HtsB06x15.NewM_HtsB06x15Row
            M_HtsB06x15xRow.ItemArray = CType(returndata.Tables("M_HtsB06x15").Rows(M_HtsB06x15xRowNo), HtsB06x15Data.M_HtsB06x15Row).ItemArray
            HtsNoufuListInputData.HtsB06x15Data.M_HtsB06x15.Rows.Add(M_HtsB06x15xRow)
        Next
        ' Detail rows for M_HtsB06x15.
        HtsNoufuListInputData.HtsB06x15MeisaiData.M_HtsB06x15Meisai.Clear()
        Dim M_HtsB06x15MeisaiRowNo As Integer
        ' The M_HtsB06x15Meisai rows are appended in the order the limit check returned them.
        For M_HtsB06x15MeisaiRowNo = 0 To returndata.Tables("M_HtsB06x15Meisai").Rows.Count - 1
            Dim M_HtsB06x15MeisaiRow As HtsB06x15MeisaiData.M_HtsB06x15MeisaiRow = HtsNoufuListInputData.HtsB06x15MeisaiData.M_HtsB06x15Meisai.NewM_HtsB06x15MeisaiRow
            M_HtsB06x15MeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB06x15Meisai").Rows(M_HtsB06x15MeisaiRowNo), HtsB06x15MeisaiData.M_HtsB06x15MeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB06x15MeisaiData.M_HtsB06x15Meisai.Rows.Add(M_HtsB06x15MeisaiRow)
        Next
        ' M_HtsB06x23 header rows, followed by their detail table.
        HtsNoufuListInputData.HtsB06x23Data.M_HtsB06x23.Clear()
        Dim M_HtsB06x23RowNo As Integer
        ' M_HtsB06x23 is replaced in full before its detail table. If the returned table has no
        ' rows, the screen's M_HtsB06x23 ends empty.
        For M_HtsB06x23RowNo = 0 To returndata.Tables("M_HtsB06x23").Rows.Count - 1
            Dim M_HtsB06x23Row As HtsB06x23Data.M_HtsB06x23Row = HtsNoufuListInputData.HtsB06x23Data.M_HtsB06x23.NewM_HtsB06x23Row
            M_HtsB06x23Row.ItemArray = CType(returndata.Tables("M_HtsB06x23").Rows(M_HtsB06x23RowNo), HtsB06x23Data.M_HtsB06x23Row).ItemArray
            HtsNoufuListInputData.HtsB06x23Data.M_HtsB06x23.Rows.Add(M_HtsB06x23Row)
        Next
        ' Detail rows for M_HtsB06x23. The returned set must contain M_HtsB06x23Meisai.
        HtsNoufuListInputData.HtsB06x23MeisaiData.M_HtsB06x23Meisai.Clear()
        Dim M_HtsB06x23MeisaiRowNo As Integer
        ' If M_HtsB06x23Meisai is missing, this table is left empty while M_HtsB06x23 already
        ' holds the new rows. M_HtsB06x24 and later tables keep their old rows.
        For M_HtsB06x23MeisaiRowNo = 0 To returndata.Tables("M_HtsB06x23Meisai").Rows.Count - 1
            Dim M_HtsB06x23MeisaiRow As HtsB06x23MeisaiData.M_HtsB06x23MeisaiRow = HtsNoufuListInputData.HtsB06x23MeisaiData.M_HtsB06x23Meisai.NewM_HtsB06x23MeisaiRow
            M_HtsB06x23MeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB06x23Meisai").Rows(M_HtsB06x23MeisaiRowNo), HtsB06x23MeisaiData.M_HtsB06x23MeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB06x23MeisaiData.M_HtsB06x23Meisai.Rows.Add(M_HtsB06x23MeisaiRow)
        Next
        ' M_HtsB06x24 comes before M_HtsB06x24f1 and its detail table.
        HtsNoufuListInputData.HtsB06x24Data.M_HtsB06x24.Clear()
        Dim M_HtsB06x24RowNo As Integer
        ' M_HtsB06x24 comes back first of its group. With 3 rows the counter covers 0, 1 and 2.
        For M_HtsB06x24RowNo = 0 To returndata.Tables("M_HtsB06x24").Rows.Count - 1
            Dim M_HtsB06x24Row As HtsB06x24Data.M_HtsB06x24Row = HtsNoufuListInputData.HtsB06x24Data.M_HtsB06x24.NewM_HtsB06x24Row
            M_HtsB06x24Row.ItemArray = CType(returndata.Tables("M_HtsB06x24").Rows(M_HtsB06x24RowNo), HtsB06x24Data.M_HtsB06x24Row).ItemArray
            HtsNoufuListInputData.HtsB06x24Data.M_HtsB06x24.Rows.Add(M_HtsB06x24Row)
        Next
        ' M_HtsB06x24f1 header rows.
        HtsNoufuListInputData.HtsB06x24f1Data.M_HtsB06x24f1.Clear()
        Dim M_HtsB06x24f1RowNo As Integer
        ' M_HtsB06x24f1 is refilled between M_HtsB06x24 and M_HtsB06x24f1Meisai, in the order the
        ' three tables were merged.
        For M_HtsB06x24f1RowNo = 0 To returndata.Tables("M_HtsB06x24f1").Rows.Count - 1
            Dim M_HtsB06x24f1Row As HtsB06x24f1Data.M_HtsB06x24f1Row = HtsNoufuListInputData.HtsB06x24f1Data.M_HtsB06x24f1.NewM_HtsB06x24f1Row
            M_HtsB06x24f1Row.ItemArray = CType(returndata.Tables("M_HtsB06x24f1").Rows(M_HtsB06x24f1RowNo), HtsB06x24f1Data.M_HtsB06x24f1Row).ItemArray
            HtsNoufuListInputData.HtsB06x24f1Data.M_HtsB06x24f1.Rows.Add(M_HtsB06x24f1Row)
        Next
        ' Detail rows for M_HtsB06x24f1.
        HtsNoufuListInputData.HtsB06x24f1MeisaiData.M_HtsB06x24f1Meisai.Clear()
        Dim M_HtsB06x24f1MeisaiRowNo As Integer
        ' With 0 returned M_HtsB06x24f1Meisai rows the bound is -1, and the detail table is left
        ' empty.
        For M_HtsB06x24f1MeisaiRowNo = 0 To returndata.Tables("M_HtsB06x24f1Meisai").Rows.Count - 1
            Dim M_HtsB06x24f1MeisaiRow As HtsB06x24f1MeisaiData.M_HtsB06x24f1MeisaiRow = HtsNoufuListInputData.HtsB06x24f1MeisaiData.M_HtsB06x24f1Meisai.NewM_HtsB06x24f1MeisaiRow
            M_HtsB06x24f1MeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB06x24f1Meisai").Rows(M_HtsB06x24f1MeisaiRowNo), HtsB06x24f1MeisaiData.M_HtsB06x24f1MeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB06x24f1MeisaiData.M_HtsB06x24f1Meisai.Rows.Add(M_HtsB06x24f1MeisaiRow)
        Next
        '個別明細
        HtsNoufuListInputData.HtsTokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisai.Clear()
        ' Special-deduction detail rows are replaced from the result like the form tables.
        Dim HtsTokubetsuKojoMeisaiNo As Integer
        ' With 5 returned M_HtsTokubetsuKojoMeisai rows the counter runs 0 to 4, and the screen
        ' table receives all five in the returned order.
        For HtsTokubetsuKojoMeisaiNo = 0 To returndata.Tables("M_HtsTokubetsuKojoMeisai").Rows.Count - 1
            Dim M_HtsTokubetsuKojoMeisaiRow As HtsTokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisaiRow = HtsNoufuListInputData.HtsTokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisai.NewM_HtsTokubetsuKojoMeisaiRow
            M_HtsTokubetsuKojoMeisaiRow.ItemArray = CType(returndata.Tables("M_HtsTokubetsuKojoMeisai").Rows(HtsTokubetsuKojoMeisaiNo), HtsTokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisaiRow).ItemArray
            HtsNoufuListInputData.HtsTokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisai.Rows.Add(M_HtsTokubetsuKojoMeisaiRow)
        Next
        ' M_HtsChokaKoseigakuMeisai must be present in the returned set.
        HtsNoufuListInputData.HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisai.Clear()
        Dim HtsChokaKoseigakuMeisaiNo As Integer
        ' If M_HtsChokaKoseigakuMeisai is missing from the result, M_HtsTokubetsuKojoMeisai has
        ' already been replaced, this table stays empty, and the B07 tables keep their old rows.
        For HtsChokaKoseigakuMeisaiNo = 0 To returndata.Tables("M_HtsChokaKoseigakuMeisai").Rows.Count - 1
            Dim M_HtsChokaKoseigakuMeisaiRow As HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisaiRow = HtsNoufuListInputData.HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisai.NewM_HtsChokaKoseigakuMeisaiRow
            M_HtsChokaKoseigakuMeisaiRow.ItemArray = CType(returndata.Tables("M_HtsChokaKoseigakuMeisai").Rows(HtsChokaKoseigakuMeisaiNo), HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisaiRow).ItemArray
            HtsNoufuListInputData.HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisai.Rows.Add(M_HtsChokaKoseigakuMeisaiRow)
        Next

        ' The member HtsB07x01xData builds HtsB07x01Data rows for M_HtsB07x01.
        HtsNoufuListInputData.HtsB07x01xData.M_HtsB07x01.Clear()
        Dim M_HtsB07x01xRowNo As Integer
        ' M_HtsB07x01 is read through the typed class HtsB07x01Data.M_HtsB07x01Row and added to
        ' the table inside the member HtsB07x01xData.
        For M_HtsB07x01xRowNo = 0 To returndata.Tables("M_HtsB07x01").Rows.Count - 1
            Dim M_HtsB07x01xRow As HtsB07x01Data.M_HtsB07x01Row = HtsNoufuListInputData.HtsB07x01xData.M_HtsB07x01.NewM_HtsB07x01Row
            M_HtsB07x01xRow.ItemArray = CType(returndata.Tables("M_HtsB07x01").Rows(M_HtsB07x01xRowNo), HtsB07x01Data.M_HtsB07x01Row).ItemArray
            HtsNoufuListInputData.HtsB07x01xData.M_HtsB07x01.Rows.Add(M_HtsB07x01xRow)
        Next
        ' Detail rows for M_HtsB07x01.
        HtsNoufuListInputData.HtsB07x01MeisaiData.M_HtsB07x01Meisai.Clear()
        Dim M_HtsB07x01MeisaiRowNo As Integer
        ' With 0 returned M_HtsB07x01Meisai rows, the loop is skipped and the detail table stays
        ' empty.
        For M_HtsB07x01MeisaiRowNo = 0 To returndata.Tables("M_HtsB07x01Meisai").Rows.Count - 1
            Dim M_HtsB07x01MeisaiRow As HtsB07x01MeisaiData.M_HtsB07x01MeisaiRow = HtsNoufuListInputData.HtsB07x01MeisaiData.M_HtsB07x01Meisai.NewM_HtsB07x01MeisaiRow
            M_HtsB07x01MeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB07x01Meisai").Rows(M_HtsB07x01MeisaiRowNo), HtsB07x01MeisaiData.M_HtsB07x01MeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB07x01MeisaiData.M_HtsB07x01Meisai.Rows.Add(M_HtsB07x01MeisaiRow)
        Next

        ' M_HtsB07x03 header rows. The counter carries an x, but the table name has none.
        HtsNoufuListInputData.HtsB07x03Data.M_HtsB07x03.Clear()
        Dim M_HtsB07x03xRowNo As Integer
        ' The counter M_HtsB07x03xRowNo carries an x, but it indexes the returned table
        ' M_HtsB07x03.
        For M_HtsB07x03xRowNo = 0 To returndata.Tables("M_HtsB07x03").Rows.Count - 1
            Dim M_HtsB07x03xRow As HtsB07x03Data.M_HtsB07x03Row = HtsNoufuListInputData.HtsB07x03Data.M_HtsB07x03.NewM_HtsB07x03Row
            M_HtsB07x03xRow.ItemArray = CType(returndata.Tables("M_HtsB07x03").Rows(M_HtsB07x03xRowNo), HtsB07x03Data.M_HtsB07x03Row).ItemArray
            HtsNoufuListInputData.HtsB07x03Data.M_HtsB07x03.Rows.Add(M_HtsB07x03xRow)
        Next
        ' Detail rows for M_HtsB07x03.
        HtsNoufuListInputData.HtsB07x03MeisaiData.M_HtsB07x03Meisai.Clear()
        Dim M_HtsB07x03MeisaiRowNo As Integer
        ' M_HtsB07x03Meisai rows are appended in the returned order, each as a new Added row.
        For M_HtsB07x03MeisaiRowNo = 0 To returndata.Tables("M_HtsB07x03Meisai").Rows.Count - 1
            Dim M_HtsB07x03MeisaiRow As HtsB07x03MeisaiData.M_HtsB07x03MeisaiRow = HtsNoufuListInputData.HtsB07x03MeisaiData.M_HtsB07x03Meisai.NewM_HtsB07x03MeisaiRow
            M_HtsB07x03MeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB07x03Meisai").Rows(M_HtsB07x03MeisaiRowNo), HtsB07x03MeisaiData.M_HtsB07x03MeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB07x03MeisaiData.M_HtsB07x03Meisai.Rows.Add(M_HtsB07x03MeisaiRow)
        Next
        ' M_HtsB07x04 header rows, followed by their detail table.
        HtsNoufuListInputData.HtsB07x04Data.M_HtsB07x04.Clear()
        Dim M_HtsB07x04RowNo As Integer
        ' M_HtsB07x04 is refilled before M_HtsB07x04Meisai. If this lookup throws, the detail
        ' table keeps its old rows.
        For M_HtsB07x04RowNo = 0 To returndata.Tables("M_HtsB07x04").Rows.Count - 1
            Dim M_HtsB07x04Row As HtsB07x04Data.M_HtsB07x04Row = HtsNoufuListInputData.HtsB07x04Data.M_HtsB07x04.NewM_HtsB07x04Row
            M_HtsB07x04Row.ItemArray = CType(returndata.Tables("M_HtsB07x04").Rows(M_HtsB07x04RowNo), HtsB07x04Data.M_HtsB07x04Row).ItemArray
            HtsNoufuListInputData.HtsB07x04Data.M_HtsB07x04.Rows.Add(M_HtsB07x04Row)
        Next
        ' Detail rows for M_HtsB07x04.
        HtsNoufuListInputData.HtsB07x04MeisaiData.M_HtsB07x04Meisai.Clear()
        Dim M_HtsB07x04MeisaiRowNo As Integer
        ' With 2 returned M_HtsB07x04Meisai rows the counter takes 0 and 1. It reads 2 once the
        ' loop ends.
        For M_HtsB07x04MeisaiRowNo = 0 To returndata.Tables("M_HtsB07x04Meisai").Rows.Count - 1
            Dim M_HtsB07x04MeisaiRow As HtsB07x04MeisaiData.M_HtsB07x04MeisaiRow = HtsNoufuListInputData.HtsB07x04MeisaiData.M_HtsB07x04Meisai.NewM_HtsB07x04MeisaiRow
            M_HtsB07x04MeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB07x04Meisai").Rows(M_HtsB07x04MeisaiRowNo), HtsB07x04MeisaiData.M_HtsB07x04MeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB07x04MeisaiData.M_HtsB07x04Meisai.Rows.Add(M_HtsB07x04MeisaiRow)
        Next

        ' M_HtsB08x01 is refilled before its four detail tables.
        HtsNoufuListInputData.HtsB08x01Data.M_HtsB08x01.Clear()
        Dim M_HtsB08x01RowNo As Integer
        ' M_HtsB08x01 is refilled before its four detail tables. With 1 returned row the loop
        ' makes a single pass.
        For M_HtsB08x01RowNo = 0 To returndata.Tables("M_HtsB08x01").Rows.Count - 1
            Dim M_HtsB08x01Row As HtsB08x01Data.M_HtsB08x01Row = HtsNoufuListInputData.HtsB08x01Data.M_HtsB08x01.NewM_HtsB08x01Row
            M_HtsB08x01Row.ItemArray = CType(returndata.Tables("M_HtsB08x01").Rows(M_HtsB08x01RowNo), HtsB08x01Data.M_HtsB08x01Row).ItemArray
            HtsNoufuListInputData.HtsB08x01Data.M_HtsB08x01.Rows.Add(M_HtsB08x01Row)
        Next
        ' Detail rows from M_HtsB08x01RenketsuMeisai.
        HtsNoufuListInputData.HtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisai.Clear()
        Dim M_HtsB08x01RenketsuMeisaiRowNo As Integer
        ' If M_HtsB08x01RenketsuMeisai is missing, this table is empty while M_HtsB08x01 holds the
        ' new rows, and the three later M_HtsB08x01 detail tables keep their old rows.
        For M_HtsB08x01RenketsuMeisaiRowNo = 0 To returndata.Tables("M_HtsB08x01RenketsuMeisai").Rows.Count - 1
            Dim M_HtsB08x01RenketsuMeisaiRow As HtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisaiRow = HtsNoufuListInputData.HtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisai.NewM_HtsB08x01RenketsuMeisaiRow
            M_HtsB08x01RenketsuMeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB08x01RenketsuMeisai").Rows(M_HtsB08x01RenketsuMeisaiRowNo), HtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisai.Rows.Add(M_HtsB08x01RenketsuMeisaiRow)
        Next
        ' Detail rows from M_HtsB08x01KankeiMeisai.
        HtsNoufuListInputData.HtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisai.Clear()
        Dim M_HtsB08x01KankeiMeisaiRowNo As Integer
        ' M_HtsB08x01KankeiMeisai rows are added in the Added state, whatever state they had in
        ' the returned set.
        For M_HtsB08x01KankeiMeisaiRowNo = 0 To returndata.Tables("M_HtsB08x01KankeiMeisai").Rows.Count - 1
            Dim M_HtsB08x01KankeiMeisaiRow As HtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisaiRow = HtsNoufuListInputData.HtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisai.NewM_HtsB08x01KankeiMeisaiRow
            M_HtsB08x01KankeiMeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB08x01KankeiMeisai").Rows(M_HtsB08x01KankeiMeisaiRowNo), HtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisai.Rows.Add(M_HtsB08x01KankeiMeisaiRow)
        Next
        ' Detail rows from M_HtsB08x01OtherMeisai.
        HtsNoufuListInputData.HtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisai.Clear()
        Dim M_HtsB08x01OtherMeisaiRowNo As Integer
        ' With 0 returned M_HtsB08x01OtherMeisai rows the bound is -1, and this table ends empty.
        For M_HtsB08x01OtherMeisaiRowNo = 0 To returndata.Tables("M_HtsB08x01OtherMeisai").Rows.Count - 1
            Dim M_HtsB08x01OtherMeisaiRow As HtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisaiRow = HtsNoufuListInputData.HtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisai.NewM_HtsB08x01OtherMeisaiRow
            M_HtsB08x01OtherMeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB08x01OtherMeisai").Rows(M_HtsB08x01OtherMeisaiRowNo), HtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisai.Rows.Add(M_HtsB08x01OtherMeisaiRow)
        Next
        ' Detail rows from M_HtsB08x01HishihaiMeisai, the last of the M_HtsB08x01 detail tables.
        HtsNoufuListInputData.HtsB08x01HishihaiMeisaiData.M_HtsB08x01HishihaiMeisai.Clear()
        Dim M_HtsB08x01HishihaiMeisaiRowNo As Integer
        ' After this loop, M_HtsB08x01 and all four of its detail tables hold the limit-checked
        ' rows.
        For M_HtsB08x01HishihaiMeisaiRowNo = 0 To returndata.Tables("M_HtsB08x01HishihaiMeisai").Rows.Count - 1
            Dim M_HtsB08x01HishihaiMeisaiRow As HtsB08x01HishihaiMeisaiData.M_HtsB08x01HishihaiMeisaiRow = HtsNoufuListInputData.HtsB08x01HishihaiMeisaiData.M_HtsB08x01HishihaiMeisai.NewM_HtsB08x01HishihaiMeisaiRow
            M_HtsB08x01HishihaiMeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB08x01HishihaiMeisai").Rows(M_HtsB08x01HishihaiMeisaiRowNo), HtsB08x01HishihaiMeisaiData.M_HtsB08x01HishihaiMeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB08x01HishihaiMeisaiData.M_HtsB08x01HishihaiMeisai.Rows.Add(M_HtsB08x01HishihaiMeisaiRow)
        Next

        ' The member HtsB10x08xData builds HtsB10x08Data rows for M_HtsB10x08.
        HtsNoufuListInputData.HtsB10x08xData.M_HtsB10x08.Clear()
        Dim M_HtsB10x08xRowNo As Integer
        ' With 3 returned M_HtsB10x08 rows, indices 0 to 2 are copied into the table held by
        ' HtsB10x08xData.
        For M_HtsB10x08xRowNo = 0 To returndata.Tables("M_HtsB10x08").Rows.Count - 1
            Dim M_HtsB10x08xRow As HtsB10x08Data.M_HtsB10x08Row = HtsNoufuListInputData.HtsB10x08xData.M_HtsB10x08.NewM_HtsB10x08Row
            M_HtsB10x08xRow.ItemArray = CType(returndata.Tables("M_HtsB10x08").Rows(M_HtsB10x08xRowNo), HtsB10x08Data.M_HtsB10x08Row).ItemArray
            HtsNoufuListInputData.HtsB10x08xData.M_HtsB10x08.Rows.Add(M_HtsB10x08xRow)
        Next
        ' Detail rows for M_HtsB10x08.
        HtsNoufuListInputData.HtsB10x08MeisaiData.M_HtsB10x08Meisai.Clear()
        Dim M_HtsB10x08MeisaiRowNo As Integer
        ' If M_HtsB10x08Meisai is missing, M_HtsB10x08 is already refilled and this detail table
        ' is left empty.
        For M_HtsB10x08MeisaiRowNo = 0 To returndata.Tables("M_HtsB10x08Meisai").Rows.Count - 1
            Dim M_HtsB10x08MeisaiRow As HtsB10x08MeisaiData.M_HtsB10x08MeisaiRow = HtsNoufuListInputData.HtsB10x08MeisaiData.M_HtsB10x08Meisai.NewM_HtsB10x08MeisaiRow
            M_HtsB10x08MeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB10x08Meisai").Rows(M_HtsB10x08MeisaiRowNo), HtsB10x08MeisaiData.M_HtsB10x08MeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB10x08MeisaiData.M_HtsB10x08Meisai.Rows.Add(M_HtsB10x08MeisaiRow)
        Next
        ' The member HtsB11x01xData builds HtsB11x01Data rows for M_HtsB11x01.
        HtsNoufuListInputData.HtsB11x01xData.M_HtsB11x01.Clear()
        Dim M_HtsB11x01xRowNo As Integer
        ' M_HtsB11x01 is refilled before its detail table and before M_HtsB11x01x02. Each table is
        ' looked up by its own name.
        For M_HtsB11x01xRowNo = 0 To returndata.Tables("M_HtsB11x01").Rows.Count - 1
            Dim M_HtsB11x01xRow As HtsB11x01Data.M_HtsB11x01Row = HtsNoufuListInputData.HtsB11x01xData.M_HtsB11x01.NewM_HtsB11x01Row
            M_HtsB11x01xRow.ItemArray = CType(returndata.Tables("M_HtsB11x01").Rows(M_HtsB11x01xRowNo), HtsB11x01Data.M_HtsB11x01Row).ItemArray
            HtsNoufuListInputData.HtsB11x01xData.M_HtsB11x01.Rows.Add(M_HtsB11x01xRow)
        Next
        ' Detail rows for M_HtsB11x01.
        HtsNoufuListInputData.HtsB11x01MeisaiData.M_HtsB11x01Meisai.Clear()
        Dim M_HtsB11x01MeisaiRowNo As Integer
        ' With 0 returned M_HtsB11x01Meisai rows the detail table stays empty after its Clear.
        For M_HtsB11x01MeisaiRowNo = 0 To returndata.Tables("M_HtsB11x01Meisai").Rows.Count - 1
            Dim M_HtsB11x01MeisaiRow As HtsB11x01MeisaiData.M_HtsB11x01MeisaiRow = HtsNoufuListInputData.HtsB11x01MeisaiData.M_HtsB11x01Meisai.NewM_HtsB11x01MeisaiRow
            M_HtsB11x01MeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB11x01Meisai").Rows(M_HtsB11x01MeisaiRowNo), HtsB11x01MeisaiData.M_HtsB11x01MeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB11x01MeisaiData.M_HtsB11x01Meisai.Rows.Add(M_HtsB11x01MeisaiRow)
        Next

        ' The member HtsB11x01x02xData builds HtsB11x01x02Data rows for M_HtsB11x01x02.
        HtsNoufuListInputData.HtsB11x01x02xData.M_HtsB11x01x02.Clear()
        Dim M_HtsB11x01x02xRowNo As Integer
        ' M_HtsB11x01x02 rows are read through the typed class HtsB11x01x02Data.M_HtsB11x01x02Row
        ' and added to the table inside HtsB11x01x02xData.
        For M_HtsB11x01x02xRowNo = 0 To returndata.Tables("M_HtsB11x01x02").Rows.Count - 1
            Dim M_HtsB11x01x02xRow As HtsB11x01x02Data.M_HtsB11x01x02Row = HtsNoufuListInputData.HtsB11x01x02xData.M_HtsB11x01x02.NewM_HtsB11x01x02Row
            M_HtsB11x01x02xRow.ItemArray = CType(returndata.Tables("M_HtsB11x01x02").Rows(M_HtsB11x01x02xRowNo), HtsB11x01x02Data.M_HtsB11x01x02Row).ItemArray
            HtsNoufuListInputData.HtsB11x01x02xData.M_HtsB11x01x02.Rows.Add(M_HtsB11x01x02xRow)
        Next
        ' Detail rows for M_HtsB11x01x02.
        HtsNoufuListInputData.HtsB11x01x02MeisaiData.M_HtsB11x01x02Meisai.Clear()
        Dim M_HtsB11x01x02MeisaiRowNo As Integer
        ' If M_HtsB11x01x02Meisai is missing, M_HtsB11x02 and the tables after it keep their old
        ' rows.
        For M_HtsB11x01x02MeisaiRowNo = 0 To returndata.Tables("M_HtsB11x01x02Meisai").Rows.Count - 1
            Dim M_HtsB11x01x02MeisaiRow As HtsB11x01x02MeisaiData.M_HtsB11x01x02MeisaiRow = HtsNoufuListInputData.HtsB11x01x02MeisaiData.M_HtsB11x01x02Meisai.NewM_HtsB11x01x02MeisaiRow
            M_HtsB11x01x02MeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB11x01x02Meisai").Rows(M_HtsB11x01x02MeisaiRowNo), HtsB11x01x02MeisaiData.M_HtsB11x01x02MeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB11x01x02MeisaiData.M_HtsB11x01x02Meisai.Rows.Add(M_HtsB11x01x02MeisaiRow)
        Next

        ' The member HtsB11x02xData builds HtsB11x02Data rows for M_HtsB11x02.
        HtsNoufuListInputData.HtsB11x02xData.M_HtsB11x02.Clear()
        Dim M_HtsB11x02xRowNo As Integer
        ' With 1 returned M_HtsB11x02 row the loop runs once. M_HtsB11x02 has no detail table in
        ' this Sub.
        For M_HtsB11x02xRowNo = 0 To returndata.Tables("M_HtsB11x02").Rows.Count - 1
            Dim M_HtsB11x02xRow As HtsB11x02Data.M_HtsB11x02Row = HtsNoufuListInputData.HtsB11x02xData.M_HtsB11x02.NewM_HtsB11x02Row
            M_HtsB11x02xRow.ItemArray = CType(returndata.Tables("M_HtsB11x02").Rows(M_HtsB11x02xRowNo), HtsB11x02Data.M_HtsB11x02Row).ItemArray
            HtsNoufuListInputData.HtsB11x02xData.M_HtsB11x02.Rows.Add(M_HtsB11x02xRow)
        Next
        'B14
        HtsNoufuListInputData.HtsB14x02xData.M_HtsB14x02.Clear()
        ' The member HtsB14x02xData builds HtsB14x02Data rows for M_HtsB14x02.
        Dim M_HtsB14x02xRowNo As Integer
        ' M_HtsB14x02 is refilled before its detail table. With 2 rows the counter covers 0 and 1.
        For M_HtsB14x02xRowNo = 0 To returndata.Tables("M_HtsB14x02").Rows.Count - 1
            Dim M_HtsB14x02xRow As HtsB14x02Data.M_HtsB14x02Row = HtsNoufuListInputData.HtsB14x02xData.M_HtsB14x02.NewM_HtsB14x02Row
            M_HtsB14x02xRow.ItemArray = CType(returndata.Tables("M_HtsB14x02").Rows(M_HtsB14x02xRowNo), HtsB14x02Data.M_HtsB14x02Row).ItemArray
            HtsNoufuListInputData.HtsB14x02xData.M_HtsB14x02.Rows.Add(M_HtsB14x02xRow)
        Next
        ' Detail rows for M_HtsB14x02.
        HtsNoufuListInputData.HtsB14x02MeisaiData.M_HtsB14x02Meisai.Clear()
        Dim M_HtsB14x02MeisaiRowNo As Integer
        ' The M_HtsB14x02Meisai rows are appended in the returned order, each as a new Added row.
        For M_HtsB14x02MeisaiRowNo = 0 To returndata.Tables("M_HtsB14x02Meisai").Rows.Count - 1
            Dim M_HtsB14x02MeisaiRow As HtsB14x02MeisaiData.M_HtsB14x02MeisaiRow = HtsNoufuListInputData.HtsB14x02MeisaiData.M_HtsB14x02Meisai.NewM_HtsB14x02MeisaiRow
            M_HtsB14x02MeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB14x02Meisai").Rows(M_HtsB14x02MeisaiRowNo), HtsB14x02MeisaiData.M_HtsB14x02MeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB14x02MeisaiData.M_HtsB14x02Meisai.Rows.Add(M_HtsB14x02MeisaiRow)
        Next
        ' M_HtsB14x06 header rows, followed by their detail table.
        HtsNoufuListInputData.HtsB14x06Data.M_HtsB14x06.Clear()
        Dim M_HtsB14x06RowNo As Integer
        ' M_HtsB14x06 is refilled before M_HtsB14x06Meisai. An empty returned table leaves it
        ' empty.
        For M_HtsB14x06RowNo = 0 To returndata.Tables("M_HtsB14x06").Rows.Count - 1
            Dim M_HtsB14x06Row As HtsB14x06Data.M_HtsB14x06Row = HtsNoufuListInputData.HtsB14x06Data.M_HtsB14x06.NewM_HtsB14x06Row
            M_HtsB14x06Row.ItemArray = CType(returndata.Tables("M_HtsB14x06").Rows(M_HtsB14x06RowNo), HtsB14x06Data.M_HtsB14x06Row).ItemArray
            HtsNoufuListInputData.HtsB14x06Data.M_HtsB14x06.Rows.Add(M_HtsB14x06Row)
        Next
        ' Detail rows for M_HtsB14x06.
        HtsNoufuListInputData.HtsB14x06MeisaiData.M_HtsB14x06Meisai.Clear()
        Dim M_HtsB14x06MeisaiRowNo As Integer
        ' If M_HtsB14x06Meisai is missing, M_HtsB14x06 is already refilled, this table is empty,
        ' and M_HtsB14x09 keeps its old rows.
        For M_HtsB14x06MeisaiRowNo = 0 To returndata.Tables("M_HtsB14x06Meisai").Rows.Count - 1
            Dim M_HtsB14x06MeisaiRow As HtsB14x06MeisaiData.M_HtsB14x06MeisaiRow = HtsNoufuListInputData.HtsB14x06MeisaiData.M_HtsB14x06Meisai.NewM_HtsB14x06MeisaiRow
            M_HtsB14x06MeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB14x06Meisai").Rows(M_HtsB14x06MeisaiRowNo), HtsB14x06MeisaiData.M_HtsB14x06MeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB14x06MeisaiData.M_HtsB14x06Meisai.Rows.Add(M_HtsB14x06MeisaiRow)
        Next
        ' M_HtsB14x09 must be in the returned set even when it has no rows.
        HtsNoufuListInputData.HtsB14x09Data.M_HtsB14x09.Clear()
        Dim M_HtsB14x09RowNo As Integer
        ' With 0 returned M_HtsB14x09 rows the bound is -1, and the body never runs.
        For M_HtsB14x09RowNo = 0 To returndata.Tables("M_HtsB14x09").Rows.Count - 1
            Dim M_HtsB14x09Row As HtsB14x09Data.M_HtsB14x09Row = HtsNoufuListInputData.HtsB14x09Data.M_HtsB14x09.NewM_HtsB14x09Row
            M_HtsB14x09Row.ItemArray = CType(returndata.Tables("M_HtsB14x09").Rows(M_HtsB14x09RowNo), HtsB14x09Data.M_HtsB14x09Row).ItemArray
            HtsNoufuListInputData.HtsB14x09Data.M_HtsB14x09.Rows.Add(M_HtsB14x09Row)
        Next
        'B15
        HtsNoufuListInputData.HtsB15xData.M_HtsB15.Clear()
        ' The member HtsB15xData builds HtsB15Data rows for M_HtsB15.
        Dim M_HtsB15xRowNo As Integer
        ' M_HtsB15 rows come from the returned table and are added to the table held by
        ' HtsB15xData.
        For M_HtsB15xRowNo = 0 To returndata.Tables("M_HtsB15").Rows.Count - 1
            Dim M_HtsB15xRow As HtsB15Data.M_HtsB15Row = HtsNoufuListInputData.HtsB15xData.M_HtsB15.NewM_HtsB15Row
            M_HtsB15xRow.ItemArray = CType(returndata.Tables("M_HtsB15").Rows(M_HtsB15xRowNo), HtsB15Data.M_HtsB15Row).ItemArray
            HtsNoufuListInputData.HtsB15xData.M_HtsB15.Rows.Add(M_HtsB15xRow)
        Next
        'B15明細
        HtsNoufuListInputData.HtsB15MeisaiData.M_HtsB15Meisai.Clear()
        ' Detail rows for M_HtsB15, copied after their header table.
        Dim M_HtsB15MeisaiRowNo As Integer
        ' With 4 returned M_HtsB15Meisai rows the counter runs 0 to 3 and ends at 4.
        For M_HtsB15MeisaiRowNo = 0 To returndata.Tables("M_HtsB15Meisai").Rows.Count - 1
            Dim M_HtsB15MeisaiRow As HtsB15MeisaiData.M_HtsB15MeisaiRow = HtsNoufuListInputData.HtsB15MeisaiData.M_HtsB15Meisai.NewM_HtsB15MeisaiRow
            M_HtsB15MeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB15Meisai").Rows(M_HtsB15MeisaiRowNo), HtsB15MeisaiData.M_HtsB15MeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB15MeisaiData.M_HtsB15Meisai.Rows.Add(M_HtsB15MeisaiRow)
        Next
        'B16
        HtsNoufuListInputData.HtsB16x01xData.M_HtsB16x01.Clear()
        ' The member HtsB16x01xData builds HtsB16x01Data rows for M_HtsB16x01.
        Dim M_HtsB16x01xRowNo As Integer
        ' M_HtsB16x01 is the first of the B16 tables to be refilled. If its lookup throws, every
        ' B16 table keeps its old rows.
        For M_HtsB16x01xRowNo = 0 To returndata.Tables("M_HtsB16x01").Rows.Count - 1
            Dim M_HtsB16x01xRow As HtsB16x01Data.M_HtsB16x01Row = HtsNoufuListInputData.HtsB16x01xData.M_HtsB16x01.NewM_HtsB16x01Row
            M_HtsB16x01xRow.ItemArray = CType(returndata.Tables("M_HtsB16x01").Rows(M_HtsB16x01xRowNo), HtsB16x01Data.M_HtsB16x01Row).ItemArray
            HtsNoufuListInputData.HtsB16x01xData.M_HtsB16x01.Rows.Add(M_HtsB16x01xRow)
        Next
        'B16
        HtsNoufuListInputData.HtsB16x01MeisaiData.M_HtsB16x01Meisai.Clear()
        ' Detail rows for M_HtsB16x01.
        Dim M_HtsB16x01MeisaiRowNo As Integer
        ' With 0 returned M_HtsB16x01Meisai rows the detail table is left empty.
        For M_HtsB16x01MeisaiRowNo = 0 To returndata.Tables("M_HtsB16x01Meisai").Rows.Count - 1
            Dim M_HtsB16x01MeisaiRow As HtsB16x01MeisaiData.M_HtsB16x01MeisaiRow = HtsNoufuListInputData.HtsB16x01MeisaiData.M_HtsB16x01Meisai.NewM_HtsB16x01MeisaiRow
            M_HtsB16x01MeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB16x01Meisai").Rows(M_HtsB16x01MeisaiRowNo), HtsB16x01MeisaiData.M_HtsB16x01MeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB16x01MeisaiData.M_HtsB16x01Meisai.Rows.Add(M_HtsB16x01MeisaiRow)
        Next
        'B16
        HtsNoufuListInputData.HtsB16x02xData.M_HtsB16x02.Clear()
        ' The member HtsB16x02xData builds HtsB16x02Data rows for M_HtsB16x02.
        Dim M_HtsB16x02xRowNo As Integer
        ' M_HtsB16x02 rows are read through HtsB16x02Data.M_HtsB16x02Row and added to the table
        ' inside HtsB16x02xData.
        For M_HtsB16x02xRowNo = 0 To returndata.Tables("M_HtsB16x02").Rows.Count - 1
            Dim M_HtsB16x02xRow As HtsB16x02Data.M_HtsB16x02Row = HtsNoufuListInputData.HtsB16x02xData.M_HtsB16x02.NewM_HtsB16x02Row
            M_HtsB16x02xRow.ItemArray = CType(returndata.Tables("M_HtsB16x02").Rows(M_HtsB16x02xRowNo), HtsB16x02Data.M_HtsB16x02Row).ItemArray
            HtsNoufuListInputData.HtsB16x02xData.M_HtsB16x02.Rows.Add(M_HtsB16x02xRow)
        Next
        'B16
        HtsNoufuListInputData.HtsB16x02MeisaiData.M_HtsB16x02Meisai.Clear()
        ' Detail rows for M_HtsB16x02.
        Dim M_HtsB16x02MeisaiRowNo As Integer
        ' If M_HtsB16x02Meisai is missing, M_HtsB16x02 holds the new rows and this table is empty.
        ' M_HtsB16x04 and later tables keep their old rows.
        For M_HtsB16x02MeisaiRowNo = 0 To returndata.Tables("M_HtsB16x02Meisai").Rows.Count - 1
            Dim M_HtsB16x02MeisaiRow As HtsB16x02MeisaiData.M_HtsB16x02MeisaiRow = HtsNoufuListInputData.HtsB16x02MeisaiData.M_HtsB16x02Meisai.NewM_HtsB16x02MeisaiRow
            M_HtsB16x02MeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB16x02Meisai").Rows(M_HtsB16x02MeisaiRowNo), HtsB16x02MeisaiData.M_HtsB16x02MeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB16x02MeisaiData.M_HtsB16x02Meisai.Rows.Add(M_HtsB16x02MeisaiRow)
        Next
        'B16
        HtsNoufuListInputData.HtsB16x04xData.M_HtsB16x04.Clear()
        ' The member HtsB16x04xData builds HtsB16x04Data rows for M_HtsB16x04.
        Dim M_HtsB16x04xRowNo As Integer
        ' With 2 returned M_HtsB16x04 rows, indices 0 and 1 are copied.
        For M_HtsB16x04xRowNo = 0 To returndata.Tables("M_HtsB16x04").Rows.Count - 1
            Dim M_HtsB16x04xRow As HtsB16x04Data.M_HtsB16x04Row = HtsNoufuListInputData.HtsB16x04xData.M_HtsB16x04.NewM_HtsB16x04Row
            M_HtsB16x04xRow.ItemArray = CType(returndata.Tables("M_HtsB16x04").Rows(M_HtsB16x04xRowNo), HtsB16x04Data.M_HtsB16x04Row).ItemArray
            HtsNoufuListInputData.HtsB16x04xData.M_HtsB16x04.Rows.Add(M_HtsB16x04xRow)
        Next
        'B16
        HtsNoufuListInputData.HtsB16x04MeisaiData.M_HtsB16x04Meisai.Clear()
        ' Detail rows for M_HtsB16x04.
        Dim M_HtsB16x04MeisaiRowNo As Integer
        ' M_HtsB16x04Meisai rows keep the order in which the limit check returned them.
        For M_HtsB16x04MeisaiRowNo = 0 To returndata.Tables("M_HtsB16x04Meisai").Rows.Count - 1
            Dim M_HtsB16x04MeisaiRow As HtsB16x04MeisaiData.M_HtsB16x04MeisaiRow = HtsNoufuListInputData.HtsB16x04MeisaiData.M_HtsB16x04Meisai.NewM_HtsB16x04MeisaiRow
            M_HtsB16x04MeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB16x04Meisai").Rows(M_HtsB16x04MeisaiRowNo), HtsB16x04MeisaiData.M_HtsB16x04MeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB16x04MeisaiData.M_HtsB16x04Meisai.Rows.Add(M_HtsB16x04MeisaiRow)
        Next
        'B16
        HtsNoufuListInputData.HtsB16x06xData.M_HtsB16x06.Clear()
        ' The member HtsB16x06xData builds HtsB16x06Data rows. Its two detail tables follow.
        Dim M_HtsB16x06xRowNo As Integer
        ' M_HtsB16x06 is refilled before its two detail tables, M_HtsB16x06KintoMeisai and
        ' M_HtsB16x06IchijiMeisai.
        For M_HtsB16x06xRowNo = 0 To returndata.Tables("M_HtsB16x06").Rows.Count - 1
            Dim M_HtsB16x06xRow As HtsB16x06Data.M_HtsB16x06Row = HtsNoufuListInputData.HtsB16x06xData.M_HtsB16x06.NewM_HtsB16x06Row
            M_HtsB16x06xRow.ItemArray = CType(returndata.Tables("M_HtsB16x06").Rows(M_HtsB16x06xRowNo), HtsB16x06Data.M_HtsB16x06Row).ItemArray
            HtsNoufuListInputData.HtsB16x06xData.M_HtsB16x06.Rows.Add(M_HtsB16x06xRow)
        Next
        'B16_06
        HtsNoufuListInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.Clear()
        ' Detail rows from M_HtsB16x06KintoMeisai.
        Dim M_HtsB16x06KintoMeisaiRowNo As Integer
        ' If M_HtsB16x06KintoMeisai is missing, this table is left empty and
        ' M_HtsB16x06IchijiMeisai keeps its old rows.
        For M_HtsB16x06KintoMeisaiRowNo = 0 To returndata.Tables("M_HtsB16x06KintoMeisai").Rows.Count - 1
            Dim M_HtsB16x06KintoMeisaiRow As HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisaiRow = HtsNoufuListInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.NewM_HtsB16x06KintoMeisaiRow
            M_HtsB16x06KintoMeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB16x06KintoMeisai").Rows(M_HtsB16x06KintoMeisaiRowNo), HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.Rows.Add(M_HtsB16x06KintoMeisaiRow)
        Next
        'B16_06_1
        HtsNoufuListInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.Clear()
        ' Detail rows from M_HtsB16x06IchijiMeisai.
        Dim M_HtsB16x06IchijiMeisaiRowNo As Integer
        ' With 0 returned M_HtsB16x06IchijiMeisai rows the bound is -1, and the table ends empty.
        For M_HtsB16x06IchijiMeisaiRowNo = 0 To returndata.Tables("M_HtsB16x06IchijiMeisai").Rows.Count - 1
            Dim M_HtsB16x06IchijiMeisaiRow As HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisaiRow = HtsNoufuListInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.NewM_HtsB16x06IchijiMeisaiRow
            M_HtsB16x06IchijiMeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB16x06IchijiMeisai").Rows(M_HtsB16x06IchijiMeisaiRowNo), HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.Rows.Add(M_HtsB16x06IchijiMeisaiRow)
        Next
        'B16
        HtsNoufuListInputData.HtsB16x07xData.M_HtsB16x07.Clear()
        ' The member HtsB16x07xData builds HtsB16x07Data rows for M_HtsB16x07.
        Dim M_HtsB16x07xRowNo As Integer
        ' M_HtsB16x07 is refilled before M_HtsB16x07Meisai. Each pass builds one new row from the
        ' table in HtsB16x07xData.
        For M_HtsB16x07xRowNo = 0 To returndata.Tables("M_HtsB16x07").Rows.Count - 1
            Dim M_HtsB16x07xRow As HtsB16x07Data.M_HtsB16x07Row = HtsNoufuListInputData.HtsB16x07xData.M_HtsB16x07.NewM_HtsB16x07Row
            M_HtsB16x07xRow.ItemArray = CType(returndata.Tables("M_HtsB16x07").Rows(M_HtsB16x07xRowNo), HtsB16x07Data.M_HtsB16x07Row).ItemArray
            HtsNoufuListInputData.HtsB16x07xData.M_HtsB16x07.Rows.Add(M_HtsB16x07xRow)
        Next
        'B16
        HtsNoufuListInputData.HtsB16x07MeisaiData.M_HtsB16x07Meisai.Clear()
        ' Detail rows for M_HtsB16x07.
        Dim M_HtsB16x07MeisaiRowNo As Integer
        ' With 3 returned M_HtsB16x07Meisai rows the counter runs 0, 1, 2.
        For M_HtsB16x07MeisaiRowNo = 0 To returndata.Tables("M_HtsB16x07Meisai").Rows.Count - 1
            Dim M_HtsB16x07MeisaiRow As HtsB16x07MeisaiData.M_HtsB16x07MeisaiRow = HtsNoufuListInputData.HtsB16x07MeisaiData.M_HtsB16x07Meisai.NewM_HtsB16x07MeisaiRow
            M_HtsB16x07MeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB16x07Meisai").Rows(M_HtsB16x07MeisaiRowNo), HtsB16x07MeisaiData.M_HtsB16x07MeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB16x07MeisaiData.M_HtsB16x07Meisai.Rows.Add(M_HtsB16x07MeisaiRow)
        Next
        'B16
        HtsNoufuListInputData.HtsB16x08xData.M_HtsB16x08.Clear()
        ' The member HtsB16x08xData builds HtsB16x08Data rows for M_HtsB16x08.
        Dim M_HtsB16x08xRowNo As Integer
        ' M_HtsB16x08 has no detail table in this Sub. Its loop is the only step that refills it.
        For M_HtsB16x08xRowNo = 0 To returndata.Tables("M_HtsB16x08").Rows.Count - 1
            Dim M_HtsB16x08xRow As HtsB16x08Data.M_HtsB16x08Row = HtsNoufuListInputData.HtsB16x08xData.M_HtsB16x08.NewM_HtsB16x08Row
            M_HtsB16x08xRow.ItemArray = CType(returndata.Tables("M_HtsB16x08").Rows(M_HtsB16x08xRowNo), HtsB16x08Data.M_HtsB16x08Row).ItemArray
            HtsNoufuListInputData.HtsB16x08xData.M_HtsB16x08.Rows.Add(M_HtsB16x08xRow)
        Next
        'B16
        HtsNoufuListInputData.HtsB16x10xData.M_HtsB16x10.Clear()
        ' The member HtsB16x10xData builds HtsB16x10Data rows for M_HtsB16x10.
        Dim M_HtsB16x10xRowNo As Integer
        ' M_HtsB16x10 is refilled before its detail table. With 1 returned row the loop makes one
        ' pass.
        For M_HtsB16x10xRowNo = 0 To returndata.Tables("M_HtsB16x10").Rows.Count - 1
            Dim M_HtsB16x10xRow As HtsB16x10Data.M_HtsB16x10Row = HtsNoufuListInputData.HtsB16x10xData.M_HtsB16x10.NewM_HtsB16x10Row
            M_HtsB16x10xRow.ItemArray = CType(returndata.Tables("M_HtsB16x10").Rows(M_HtsB16x10xRowNo), HtsB16x10Data.M_HtsB16x10Row).ItemArray
            HtsNoufuListInputData.HtsB16x10xData.M_HtsB16x10.Rows.Add(M_HtsB16x10xRow)
        Next
        'B16明細
        HtsNoufuListInputData.HtsB16x10MeisaiData.M_HtsB16x10Meisai.Clear()
        ' Detail rows for M_HtsB16x10.
        Dim M_HtsB16x10MeisaiRowNo As Integer
        ' If M_HtsB16x10Meisai is missing, M_HtsB16x10 already holds the new rows, and
        ' M_HtsKampuSeikyusho and later tables keep their old rows.
        For M_HtsB16x10MeisaiRowNo = 0 To returndata.Tables("M_HtsB16x10Meisai").Rows.Count - 1
            Dim M_HtsB16x10MeisaiRow As HtsB16x10MeisaiData.M_HtsB16x10MeisaiRow = HtsNoufuListInputData.HtsB16x10MeisaiData.M_HtsB16x10Meisai.NewM_HtsB16x10MeisaiRow
            M_HtsB16x10MeisaiRow.ItemArray = CType(returndata.Tables("M_HtsB16x10Meisai").Rows(M_HtsB16x10MeisaiRowNo), HtsB16x10MeisaiData.M_HtsB16x10MeisaiRow).ItemArray
            HtsNoufuListInputData.HtsB16x10MeisaiData.M_HtsB16x10Meisai.Rows.Add(M_HtsB16x10MeisaiRow)
        Next

        ' Refund-claim rows are replaced from the result. The returned set must contain
        ' M_HtsKampuSeikyusho.
        HtsNoufuListInputData.HtsKampuSeikyushoData.M_HtsKampuSeikyusho.Clear()
        Dim M_HtsKampuSeikyushoRowNo As Integer
        ' With 0 returned M_HtsKampuSeikyusho rows, the bound is -1 and the screen table becomes
        ' empty.
        For M_HtsKampuSeikyushoRowNo = 0 To returndata.Tables("M_HtsKampuSeikyusho").Rows.Count - 1
            Dim M_HtsKampuSeikyushoRow As HtsKampuSeikyushoData.M_HtsKampuSeikyushoRow = HtsNoufuListInputData.HtsKampuSeikyushoData.M_HtsKampuSeikyusho.NewM_HtsKampuSeikyushoRow
            M_HtsKampuSeikyushoRow.ItemArray = CType(returndata.Tables("M_HtsKampuSeikyusho").Rows(M_HtsKampuSeikyushoRowNo), HtsKampuSeikyushoData.M_HtsKampuSeikyushoRow).ItemArray
            HtsNoufuListInputData.HtsKampuSeikyushoData.M_HtsKampuSeikyusho.Rows.Add(M_HtsKampuSeikyushoRow)
        Next

        'B020
        HtsNoufuListInputData.HtsTekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsu.Clear()
        ' The shared rows of the applied-amount detail come before their detail table.
        Dim M_HtsTekiyogakuMeisaiKyotsuRowNo As Integer
        ' M_HtsTekiyogakuMeisaiKyotsu is refilled before M_HtsTekiyogakuMeisaiMeisai, matching
        ' their merge order.
        For M_HtsTekiyogakuMeisaiKyotsuRowNo = 0 To returndata.Tables("M_HtsTekiyogakuMeisaiKyotsu").Rows.Count - 1
            Dim M_HtsTekiyogakuMeisaiKyotsuRow As HtsTekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsuRow = HtsNoufuListInputData.HtsTekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsu.NewM_HtsTekiyogakuMeisaiKyotsuRow
            M_HtsTekiyogakuMeisaiKyotsuRow.ItemArray = CType(returndata.Tables("M_HtsTekiyogakuMeisaiKyotsu").Rows(M_HtsTekiyogakuMeisaiKyotsuRowNo), HtsTekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsuRow).ItemArray
            HtsNoufuListInputData.HtsTekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsu.Rows.Add(M_HtsTekiyogakuMeisaiKyotsuRow)
        Next

        ' Detail rows from M_HtsTekiyogakuMeisaiMeisai.
        HtsNoufuListInputData.HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.Clear()
        Dim M_HtsTekiyogakuMeisaiMeisaiRowNo As Integer
        ' If M_HtsTekiyogakuMeisaiMeisai is missing, the Kyotsu table is already refilled and this
        ' one is left empty.
        For M_HtsTekiyogakuMeisaiMeisaiRowNo = 0 To returndata.Tables("M_HtsTekiyogakuMeisaiMeisai").Rows.Count - 1
            Dim M_HtsTekiyogakuMeisaiMeisaiRow As HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisaiRow = HtsNoufuListInputData.HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.NewM_HtsTekiyogakuMeisaiMeisaiRow
            M_HtsTekiyogakuMeisaiMeisaiRow.ItemArray = CType(returndata.Tables("M_HtsTekiyogakuMeisaiMeisai").Rows(M_HtsTekiyogakuMeisaiMeisaiRowNo), HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisaiRow).ItemArray
            HtsNoufuListInputData.HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.Rows.Add(M_HtsTekiyogakuMeisaiMeisaiRow)
        Next

        ' The shared disaster refund-claim rows come before M_HtsSaigaiKampuSeikyu.
        HtsNoufuListInputData.HtsSaigaiKampuSeikyuCommonData.M_HtsSaigaiKampuSeikyuCommon.Clear()
        Dim M_HtsSaigaiKampuSeikyuCommonRowNo As Integer
        ' M_HtsSaigaiKampuSeikyuCommon comes back before M_HtsSaigaiKampuSeikyu. With 2 rows the
        ' counter covers 0 and 1.
        For M_HtsSaigaiKampuSeikyuCommonRowNo = 0 To returndata.Tables("M_HtsSaigaiKampuSeikyuCommon").Rows.Count - 1
            Dim M_HtsSaigaiKampuSeikyuCommonRow As HtsSaigaiKampuSeikyuCommonData.M_HtsSaigaiKampuSeikyuCommonRow = HtsNoufuListInputData.HtsSaigaiKampuSeikyuCommonData.M_HtsSaigaiKampuSeikyuCommon.NewM_HtsSaigaiKampuSeikyuCommonRow
            M_HtsSaigaiKampuSeikyuCommonRow.ItemArray = CType(returndata.Tables("M_HtsSaigaiKampuSeikyuCommon").Rows(M_HtsSaigaiKampuSeikyuCommonRowNo), HtsSaigaiKampuSeikyuCommonData.M_HtsSaigaiKampuSeikyuCommonRow).ItemArray
            HtsNoufuListInputData.HtsSaigaiKampuSeikyuCommonData.M_HtsSaigaiKampuSeikyuCommon.Rows.Add(M_HtsSaigaiKampuSeikyuCommonRow)
        Next
        ' Disaster refund-claim rows. The returned set must contain M_HtsSaigaiKampuSeikyu.
        HtsNoufuListInputData.HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyu.Clear()
        Dim M_HtsSaigaiKampuSeikyuRowNo As Integer
        ' M_HtsSaigaiKampuSeikyu rows are added as new Added rows in the returned order.
        For M_HtsSaigaiKampuSeikyuRowNo = 0 To returndata.Tables("M_HtsSaigaiKampuSeikyu").Rows.Count - 1
            Dim M_HtsSaigaiKampuSeikyuRow As HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyuRow = HtsNoufuListInputData.HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyu.NewM_HtsSaigaiKampuSeikyuRow
            M_HtsSaigaiKampuSeikyuRow.ItemArray = CType(returndata.Tables("M_HtsSaigaiKampuSeikyu").Rows(M_HtsSaigaiKampuSeikyuRowNo), HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyuRow).ItemArray
            HtsNoufuListInputData.HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyu.Rows.Add(M_HtsSaigaiKampuSeikyuRow)
        Next

        ' M_HtsSaigaiKesson is replaced in full from the result.
        HtsNoufuListInputData.HtsSaigaiKessonData.M_HtsSaigaiKesson.Clear()
        Dim M_HtsSaigaiKessonRowNo As Integer
        ' With 0 returned M_HtsSaigaiKesson rows the loop is skipped and the table ends empty.
        For M_HtsSaigaiKessonRowNo = 0 To returndata.Tables("M_HtsSaigaiKesson").Rows.Count - 1
            Dim M_HtsSaigaiKessonRow As HtsSaigaiKessonData.M_HtsSaigaiKessonRow = HtsNoufuListInputData.HtsSaigaiKessonData.M_HtsSaigaiKesson.NewM_HtsSaigaiKessonRow
            M_HtsSaigaiKessonRow.ItemArray = CType(returndata.Tables("M_HtsSaigaiKesson").Rows(M_HtsSaigaiKessonRowNo), HtsSaigaiKessonData.M_HtsSaigaiKessonRow).ItemArray
            HtsNoufuListInputData.HtsSaigaiKessonData.M_HtsSaigaiKesson.Rows.Add(M_HtsSaigaiKessonRow)
        Next

        ' M_HtsSaigaiSonkin header rows, followed by their detail table.
        HtsNoufuListInputData.HtsSaigaiSonkinData.M_HtsSaigaiSonkin.Clear()
        Dim M_HtsSaigaiSonkinRowNo As Integer
        ' M_HtsSaigaiSonkin is refilled before its detail table. If its lookup throws,
        ' M_HtsSaigaiSonkinMeisai keeps its old rows.
        For M_HtsSaigaiSonkinRowNo = 0 To returndata.Tables("M_HtsSaigaiSonkin").Rows.Count - 1
            Dim M_HtsSaigaiSonkinRow As HtsSaigaiSonkinData.M_HtsSaigaiSonkinRow = HtsNoufuListInputData.HtsSaigaiSonkinData.M_HtsSaigaiSonkin.NewM_HtsSaigaiSonkinRow
            M_HtsSaigaiSonkinRow.ItemArray = CType(returndata.Tables("M_HtsSaigaiSonkin").Rows(M_HtsSaigaiSonkinRowNo), HtsSaigaiSonkinData.M_HtsSaigaiSonkinRow).ItemArray
            HtsNoufuListInputData.HtsSaigaiSonkinData.M_HtsSaigaiSonkin.Rows.Add(M_HtsSaigaiSonkinRow)
        Next
        ' Detail rows for M_HtsSaigaiSonkin.
        HtsNoufuListInputData.HtsSaigaiSonkinMeisaiData.M_HtsSaigaiSonkinMeisai.Clear()
        Dim M_HtsSaigaiSonkinMeisaiRowNo As Integer
        ' With 3 returned M_HtsSaigaiSonkinMeisai rows the counter runs 0 to 2.
        For M_HtsSaigaiSonkinMeisaiRowNo = 0 To returndata.Tables("M_HtsSaigaiSonkinMeisai").Rows.Count - 1
            Dim M_HtsSaigaiSonkinMeisaiRow As HtsSaigaiSonkinMeisaiData.M_HtsSaigaiSonkinMeisaiRow = HtsNoufuListInputData.HtsSaigaiSonkinMeisaiData.M_HtsSaigaiSonkinMeisai.NewM_HtsSaigaiSonkinMeisaiRow
            M_HtsSaigaiSonkinMeisaiRow.ItemArray = CType(returndata.Tables("M_HtsSaigaiSonkinMeisai").Rows(M_HtsSaigaiSonkinMeisaiRowNo), HtsSaigaiSonkinMeisaiData.M_HtsSaigaiSonkinMeisaiRow).ItemArray
            HtsNoufuListInputData.HtsSaigaiSonkinMeisaiData.M_HtsSaigaiSonkinMeisai.Rows.Add(M_HtsSaigaiSonkinMeisaiRow)
        Next

        ' M_HtsSaigaiSonshitsu header rows. Its detail table is filled twice below.
        HtsNoufuListInputData.HtsSaigaiSonshitsuData.M_HtsSaigaiSonshitsu.Clear()
        Dim M_HtsSaigaiSonshitsuRowNo As Integer
        ' M_HtsSaigaiSonshitsu is refilled once, before the two passes over its detail table.
        For M_HtsSaigaiSonshitsuRowNo = 0 To returndata.Tables("M_HtsSaigaiSonshitsu").Rows.Count - 1
            Dim M_HtsSaigaiSonshitsuRow As HtsSaigaiSonshitsuData.M_HtsSaigaiSonshitsuRow = HtsNoufuListInputData.HtsSaigaiSonshitsuData.M_HtsSaigaiSonshitsu.NewM_HtsSaigaiSonshitsuRow
            M_HtsSaigaiSonshitsuRow.ItemArray = CType(returndata.Tables("M_HtsSaigaiSonshitsu").Rows(M_HtsSaigaiSonshitsuRowNo), HtsSaigaiSonshitsuData.M_HtsSaigaiSonshitsuRow).ItemArray
            HtsNoufuListInputData.HtsSaigaiSonshitsuData.M_HtsSaigaiSonshitsu.Rows.Add(M_HtsSaigaiSonshitsuRow)
        Next
        'B20
        HtsNoufuListInputData.HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisai.Clear()
        ' First fill of M_HtsSaigaiSonshitsuMeisai from the returned table.
        Dim M_HtsSaigaiSonshitsuMeisaiRowNo As Integer
        ' With 2 returned M_HtsSaigaiSonshitsuMeisai rows this pass adds 2 rows. The Clear that
        ' follows removes them again before the second pass.
        For M_HtsSaigaiSonshitsuMeisaiRowNo = 0 To returndata.Tables("M_HtsSaigaiSonshitsuMeisai").Rows.Count - 1
            Dim M_HtsSaigaiSonshitsuMeisaiRow As HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisaiRow = HtsNoufuListInputData.HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisai.NewM_HtsSaigaiSonshitsuMeisaiRow
            M_HtsSaigaiSonshitsuMeisaiRow.ItemArray = CType(returndata.Tables("M_HtsSaigaiSonshitsuMeisai").Rows(M_HtsSaigaiSonshitsuMeisaiRowNo), HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisaiRow).ItemArray
            HtsNoufuListInputData.HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisai.Rows.Add(M_HtsSaigaiSonshitsuMeisaiRow)
        Next
        ' This clears M_HtsSaigaiSonshitsuMeisai again and repeats the copy from the same returned
        ' table. The table therefore ends holding one copy of each returned row, in the returned
        ' order.
        HtsNoufuListInputData.HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisai.Clear()
        ' The second pass needs a counter with another name, M_HtsSaigaiSonshitsuMeisaiKijunRowNo,
        ' because both counters are declared at procedure level.
        Dim M_HtsSaigaiSonshitsuMeisaiKijunRowNo As Integer
        For M_HtsSaigaiSonshitsuMeisaiKijunRowNo = 0 To returndata.Tables("M_HtsSaigaiSonshitsuMeisai").Rows.Count - 1
            ' The row variable keeps the same name as in the first pass. Dim inside a For body is
            ' scoped to that body, so each loop may declare its own.
            Dim M_HtsSaigaiSonshitsuMeisaiRow As HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisaiRow = HtsNoufuListInputData.HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisai.NewM_HtsSaigaiSonshitsuMeisaiRow
            M_HtsSaigaiSonshitsuMeisaiRow.ItemArray = CType(returndata.Tables("M_HtsSaigaiSonshitsuMeisai").Rows(M_HtsSaigaiSonshitsuMeisaiKijunRowNo), HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisaiRow).ItemArray
            HtsNoufuListInputData.HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisai.Rows.Add(M_HtsSaigaiSonshitsuMeisaiRow)
        Next

        ' Only the detail table is refilled here. The screen's M_HtsSaigaiEkikin keeps the rows it
        ' already had.
        HtsNoufuListInputData.HtsSaigaiEkikinMeisaiData.M_HtsSaigaiEkikinMeisai.Clear()
        Dim M_HtsSaigaiEkikinMeisaiRowNo As Integer
        ' M_HtsSaigaiEkikinMeisai is refilled from the result. With 0 rows the bound is -1 and the
        ' detail table ends empty.
        For M_HtsSaigaiEkikinMeisaiRowNo = 0 To returndata.Tables("M_HtsSaigaiEkikinMeisai").Rows.Count - 1
            Dim M_HtsSaigaiEkikinMeisaiRow As HtsSaigaiEkikinMeisaiData.M_HtsSaigaiEkikinMeisaiRow = HtsNoufuListInputData.HtsSaigaiEkikinMeisaiData.M_HtsSaigaiEkikinMeisai.NewM_HtsSaigaiEkikinMeisaiRow
            M_HtsSaigaiEkikinMeisaiRow.ItemArray = CType(returndata.Tables("M_HtsSaigaiEkikinMeisai").Rows(M_HtsSaigaiEkikinMeisaiRowNo), HtsSaigaiEkikinMeisaiData.M_HtsSaigaiEkikinMeisaiRow).ItemArray
            HtsNoufuListInputData.HtsSaigaiEkikinMeisaiData.M_HtsSaigaiEkikinMeisai.Rows.Add(M_HtsSaigaiEkikinMeisaiRow)
        Next
        ' Local basic information is replaced from the result before the local form tables that
        ' follow.
        HtsNoufuListInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Clear()
        Dim M_HtsChihoBasicInfoRowNo As Integer
        ' M_HtsChihoBasicInfo is refilled before every C form table. If its lookup throws, all the
        ' C tables keep their old rows.
        For M_HtsChihoBasicInfoRowNo = 0 To returndata.Tables("M_HtsChihoBasicInfo").Rows.Count - 1
            Dim M_HtsChihoBasicInfoRow As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow = HtsNoufuListInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.NewM_HtsChihoBasicInfoRow
            M_HtsChihoBasicInfoRow.ItemArray = CType(returndata.Tables("M_HtsChihoBasicInfo").Rows(M_HtsChihoBasicInfoRowNo), HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow).ItemArray
            HtsNoufuListInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Rows.Add(M_HtsChihoBasicInfoRow)
        Next
        ' The member HtsC06xData builds HtsC06Data rows for M_HtsC06.
        HtsNoufuListInputData.HtsC06xData.M_HtsC06.Clear()
        Dim M_HtsC06xRowNo As Integer
        ' M_HtsC06 rows are read through HtsC06Data.M_HtsC06Row and added to the table held by
        ' HtsC06xData.
        For M_HtsC06xRowNo = 0 To returndata.Tables("M_HtsC06").Rows.Count - 1
            Dim M_HtsC06xRow As HtsC06Data.M_HtsC06Row = HtsNoufuListInputData.HtsC06xData.M_HtsC06.NewM_HtsC06Row
            M_HtsC06xRow.ItemArray = CType(returndata.Tables("M_HtsC06").Rows(M_HtsC06xRowNo), HtsC06Data.M_HtsC06Row).ItemArray
            HtsNoufuListInputData.HtsC06xData.M_HtsC06.Rows.Add(M_HtsC06xRow)
        Next
        ' M_HtsC06Sono2 must be in the returned set even when it has no rows.
        HtsNoufuListInputData.HtsC06Sono2Data.M_HtsC06Sono2.Clear()
        Dim M_HtsC06Sono2RowNo As Integer
        ' With 0 returned M_HtsC06Sono2 rows the bound is -1, and the body is skipped.
        For M_HtsC06Sono2RowNo = 0 To returndata.Tables("M_HtsC06Sono2").Rows.Count - 1
            Dim M_HtsC06Sono2Row As HtsC06Sono2Data.M_HtsC06Sono2Row = HtsNoufuListInputData.HtsC06Sono2Data.M_HtsC06Sono2.NewM_HtsC06Sono2Row
            M_HtsC06Sono2Row.ItemArray = CType(returndata.Tables("M_HtsC06Sono2").Rows(M_HtsC06Sono2RowNo), HtsC06Sono2Data.M_HtsC06Sono2Row).ItemArray
            HtsNoufuListInputData.HtsC06Sono2Data.M_HtsC06Sono2.Rows.Add(M_HtsC06Sono2Row)
        Next
        ' M_HtsC06x02x05 header rows, followed by their detail table.
        HtsNoufuListInputData.HtsC06x02x05Data.M_HtsC06x02x05.Clear()
        Dim M_HtsC06x02x05RowNo As Integer
        For M_HtsC06x02x05RowNo = 0 To returndata.Tables("M_HtsC06x02x05").Rows.Count - 1
            ' The row variable carries an x while the counter and table do not. All of them refer
            ' to M_HtsC06x02x05.
            Dim M_HtsC06x02x05xRow As HtsC06x02x05Data.M_HtsC06x02x05Row = HtsNoufuListInputData.HtsC06x02x05Data.M_HtsC06x02x05.NewM_HtsC06x02x05Row
            M_HtsC06x02x05xRow.ItemArray = CType(returndata.Tables("M_HtsC06x02x05").Rows(M_HtsC06x02x05RowNo), HtsC06x02x05Data.M_HtsC06x02x05Row).ItemArray
            HtsNoufuListInputData.HtsC06x02x05Data.M_HtsC06x02x05.Rows.Add(M_HtsC06x02x05xRow)
        Next
        ' Detail rows for M_HtsC06x02x05.
        HtsNoufuListInputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.Clear()
        Dim M_HtsC06x02x05MeisaiRowNo As Integer
        ' If M_HtsC06x02x05Meisai is missing, M_HtsC06x02x05 is already refilled and this table is
        ' empty. M_HtsC06x04x03 and later tables keep their old rows.
        For M_HtsC06x02x05MeisaiRowNo = 0 To returndata.Tables("M_HtsC06x02x05Meisai").Rows.Count - 1
            Dim M_HtsC06x02x05MeisaiRow As HtsC06x02x05MeisaiData.M_HtsC06x02x05MeisaiRow = HtsNoufuListInputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.NewM_HtsC06x02x05MeisaiRow
            M_HtsC06x02x05MeisaiRow.ItemArray = CType(returndata.Tables("M_HtsC06x02x05Meisai").Rows(M_HtsC06x02x05MeisaiRowNo), HtsC06x02x05MeisaiData.M_HtsC06x02x05MeisaiRow).ItemArray
            HtsNoufuListInputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.Rows.Add(M_HtsC06x02x05MeisaiRow)
        Next
        ' The member HtsC06x04x03xData builds HtsC06x04x03Data rows for M_HtsC06x04x03.
        HtsNoufuListInputData.HtsC06x04x03xData.M_HtsC06x04x03.Clear()
        Dim M_HtsC06x04x03xRowNo As Integer
        ' With 1 returned M_HtsC06x04x03 row the loop makes one pass, at index 0.
        For M_HtsC06x04x03xRowNo = 0 To returndata.Tables("M_HtsC06x04x03").Rows.Count - 1
            Dim M_HtsC06x04x03xRow As HtsC06x04x03Data.M_HtsC06x04x03Row = HtsNoufuListInputData.HtsC06x04x03xData.M_HtsC06x04x03.NewM_HtsC06x04x03Row
            M_HtsC06x04x03xRow.ItemArray = CType(returndata.Tables("M_HtsC06x04x03").Rows(M_HtsC06x04x03xRowNo), HtsC06x04x03Data.M_HtsC06x04x03Row).ItemArray
            HtsNoufuListInputData.HtsC06x04x03xData.M_HtsC06x04x03.Rows.Add(M_HtsC06x04x03xRow)
        Next

        ' The member HtsC06x05xData builds HtsC06x05Data rows. The nested C06x05 tables follow it.
        HtsNoufuListInputData.HtsC06x05xData.M_HtsC06x05.Clear()
        Dim M_HtsC06x05xRowNo As Integer
        ' M_HtsC06x05 is refilled before all the nested C06x05 tables. If its lookup throws, each
        ' of them keeps its old rows.
        For M_HtsC06x05xRowNo = 0 To returndata.Tables("M_HtsC06x05").Rows.Count - 1
            Dim M_HtsC06x05xRow As HtsC06x05Data.M_HtsC06x05Row = HtsNoufuListInputData.HtsC06x05xData.M_HtsC06x05.NewM_HtsC06x05Row
            M_HtsC06x05xRow.ItemArray = CType(returndata.Tables("M_HtsC06x05").Rows(M_HtsC06x05xRowNo), HtsC06x05Data.M_HtsC06x05Row).ItemArray
            HtsNoufuListInputData.HtsC06x05xData.M_HtsC06x05.Rows.Add(M_HtsC06x05xRow)
        Next
        ' The member HtsC06x05x02xData builds HtsC06x05x02Data rows for M_HtsC06x05x02.
        HtsNoufuListInputData.HtsC06x05x02xData.M_HtsC06x05x02.Clear()
        Dim M_HtsC06x05x02xRowNo As Integer
        ' With 2 returned M_HtsC06x05x02 rows the counter covers 0 and 1.
        For M_HtsC06x05x02xRowNo = 0 To returndata.Tables("M_HtsC06x05x02").Rows.Count - 1
            Dim M_HtsC06x05x02xRow As HtsC06x05x02Data.M_HtsC06x05x02Row = HtsNoufuListInputData.HtsC06x05x02xData.M_HtsC06x05x02.NewM_HtsC06x05x02Row
            M_HtsC06x05x02xRow.ItemArray = CType(returndata.Tables("M_HtsC06x05x02").Rows(M_HtsC06x05x02xRowNo), HtsC06x05x02Data.M_HtsC06x05x02Row).ItemArray
            HtsNoufuListInputData.HtsC06x05x02xData.M_HtsC06x05x02.Rows.Add(M_HtsC06x05x02xRow)
        Next
        ' The member HtsC06x05x02x02xData builds HtsC06x05x02x02Data rows.
        HtsNoufuListInputData.HtsC06x05x02x02xData.M_HtsC06x05x02x02.Clear()
        Dim M_HtsC06x05x02x02xRowNo As Integer
        ' M_HtsC06x05x02x02 has no detail table in this Sub, and its loop is the only step that
        ' refills it.
        For M_HtsC06x05x02x02xRowNo = 0 To returndata.Tables("M_HtsC06x05x02x02").Rows.Count - 1
            Dim M_HtsC06x05x02x02xRow As HtsC06x05x02x02Data.M_HtsC06x05x02x02Row = HtsNoufuListInputData.HtsC06x05x02x02xData.M_HtsC06x05x02x02.NewM_HtsC06x05x02x02Row
            M_HtsC06x05x02x02xRow.ItemArray = CType(returndata.Tables("M_HtsC06x05x02x02").Rows(M_HtsC06x05x02x02xRowNo), HtsC06x05x02x02Data.M_HtsC06x05x02x02Row).ItemArray
            HtsNoufuListInputData.HtsC06x05x02x02xData.M_HtsC06x05x02x02.Rows.Add(M_HtsC06x05x02x02xRow)
        Next
        ' The member HtsC06x05x02x03xData builds HtsC06x05x02x03Data rows.
        HtsNoufuListInputData.HtsC06x05x02x03xData.M_HtsC06x05x02x03.Clear()
        Dim M_HtsC06x05x02x03xRowNo As Integer
        ' With 0 returned M_HtsC06x05x02x03 rows the loop is skipped and the table ends empty.
        For M_HtsC06x05x02x03xRowNo = 0 To returndata.Tables("M_HtsC06x05x02x03").Rows.Count - 1
            Dim M_HtsC06x05x02x03xRow As HtsC06x05x02x03Data.M_HtsC06x05x02x03Row = HtsNoufuListInputData.HtsC06x05x02x03xData.M_HtsC06x05x02x03.NewM_HtsC06x05x02x03Row
            M_HtsC06x05x02x03xRow.ItemArray = CType(returndata.Tables("M_HtsC06x05x02x03").Rows(M_HtsC06x05x02x03xRowNo), HtsC06x05x02x03Data.M_HtsC06x05x02x03Row).ItemArray
            HtsNoufuListInputData.HtsC06x05x02x03xData.M_HtsC06x05x02x03.Rows.Add(M_HtsC06x05x02x03xRow)
        Next
        ' The member HtsC06x05x02x04xData builds HtsC06x05x02x04Data rows. Its two detail tables
        ' follow.
        HtsNoufuListInputData.HtsC06x05x02x04xData.M_HtsC06x05x02x04.Clear()
        Dim M_HtsC06x05x02x04xRowNo As Integer
        ' M_HtsC06x05x02x04 is refilled before its two detail tables, in the order they were
        ' merged.
        For M_HtsC06x05x02x04xRowNo = 0 To returndata.Tables("M_HtsC06x05x02x04").Rows.Count - 1
            Dim M_HtsC06x05x02x04xRow As HtsC06x05x02x04Data.M_HtsC06x05x02x04Row = HtsNoufuListInputData.HtsC06x05x02x04xData.M_HtsC06x05x02x04.NewM_HtsC06x05x02x04Row
            M_HtsC06x05x02x04xRow.ItemArray = CType(returndata.Tables("M_HtsC06x05x02x04").Rows(M_HtsC06x05x02x04xRowNo), HtsC06x05x02x04Data.M_HtsC06x05x02x04Row).ItemArray
            HtsNoufuListInputData.HtsC06x05x02x04xData.M_HtsC06x05x02x04.Rows.Add(M_HtsC06x05x02x04xRow)
        Next
        ' Detail rows from M_HtsC06x05x02x04ZenkiMeisai.
        HtsNoufuListInputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai.Clear()
        Dim M_HtsC06x05x02x04ZenkiMeisaiRowNo As Integer
        ' If M_HtsC06x05x02x04ZenkiMeisai is missing, this table is left empty, and
        ' M_HtsC06x05x02x04ToukiMeisai keeps its old rows.
        For M_HtsC06x05x02x04ZenkiMeisaiRowNo = 0 To returndata.Tables("M_HtsC06x05x02x04ZenkiMeisai").Rows.Count - 1
            Dim M_HtsC06x05x02x04ZenkiMeisaiRow As HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisaiRow = HtsNoufuListInputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai.NewM_HtsC06x05x02x04ZenkiMeisaiRow
            M_HtsC06x05x02x04ZenkiMeisaiRow.ItemArray = CType(returndata.Tables("M_HtsC06x05x02x04ZenkiMeisai").Rows(M_HtsC06x05x02x04ZenkiMeisaiRowNo), HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisaiRow).ItemArray
            HtsNoufuListInputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai.Rows.Add(M_HtsC06x05x02x04ZenkiMeisaiRow)
        Next
        ' Detail rows from M_HtsC06x05x02x04ToukiMeisai.
        HtsNoufuListInputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai.Clear()
        Dim M_HtsC06x05x02x04ToukiMeisaiRowNo As Integer
        ' With 3 returned M_HtsC06x05x02x04ToukiMeisai rows the counter runs 0 to 2.
        For M_HtsC06x05x02x04ToukiMeisaiRowNo = 0 To returndata.Tables("M_HtsC06x05x02x04ToukiMeisai").Rows.Count - 1
            Dim M_HtsC06x05x02x04ToukiMeisaiRow As HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisaiRow = HtsNoufuListInputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai.NewM_HtsC06x05x02x04ToukiMeisaiRow
            M_HtsC06x05x02x04ToukiMeisaiRow.ItemArray = CType(returndata.Tables("M_HtsC06x05x02x04ToukiMeisai").Rows(M_HtsC06x05x02x04ToukiMeisaiRowNo), HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisaiRow).ItemArray
            HtsNoufuListInputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai.Rows.Add(M_HtsC06x05x02x04ToukiMeisaiRow)
        Next
        ' The member HtsC06x05x03xData builds HtsC06x05x03Data rows for M_HtsC06x05x03.
        HtsNoufuListInputData.HtsC06x05x03xData.M_HtsC06x05x03.Clear()
        Dim M_HtsC06x05x03xRowNo As Integer
        ' M_HtsC06x05x03 is refilled before its detail table and before M_HtsC06x05x03x02.
        For M_HtsC06x05x03xRowNo = 0 To returndata.Tables("M_HtsC06x05x03").Rows.Count - 1
            Dim M_HtsC06x05x03xRow As HtsC06x05x03Data.M_HtsC06x05x03Row = HtsNoufuListInputData.HtsC06x05x03xData.M_HtsC06x05x03.NewM_HtsC06x05x03Row
            M_HtsC06x05x03xRow.ItemArray = CType(returndata.Tables("M_HtsC06x05x03").Rows(M_HtsC06x05x03xRowNo), HtsC06x05x03Data.M_HtsC06x05x03Row).ItemArray
            HtsNoufuListInputData.HtsC06x05x03xData.M_HtsC06x05x03.Rows.Add(M_HtsC06x05x03xRow)
        Next
        ' Detail rows for M_HtsC06x05x03.
        HtsNoufuListInputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai.Clear()
        Dim M_HtsC06x05x03MeisaiRowNo As Integer
        ' With 0 returned M_HtsC06x05x03Meisai rows, the detail table stays empty after its Clear.
        For M_HtsC06x05x03MeisaiRowNo = 0 To returndata.Tables("M_HtsC06x05x03Meisai").Rows.Count - 1
            Dim M_HtsC06x05x03MeisaiRow As HtsC06x05x03MeisaiData.M_HtsC06x05x03MeisaiRow = HtsNoufuListInputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai.NewM_HtsC06x05x03MeisaiRow
            M_HtsC06x05x03MeisaiRow.ItemArray = CType(returndata.Tables("M_HtsC06x05x03Meisai").Rows(M_HtsC06x05x03MeisaiRowNo), HtsC06x05x03MeisaiData.M_HtsC06x05x03MeisaiRow).ItemArray
            HtsNoufuListInputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai.Rows.Add(M_HtsC06x05x03MeisaiRow)
        Next
        ' The member HtsC06x05x03x02xData builds HtsC06x05x03x02Data rows. Its two detail tables
        ' follow.
        HtsNoufuListInputData.HtsC06x05x03x02xData.M_HtsC06x05x03x02.Clear()
        Dim M_HtsC06x05x03x02xRowNo As Integer
        ' M_HtsC06x05x03x02 is refilled before its two detail tables. With 1 row the loop makes a
        ' single pass.
        For M_HtsC06x05x03x02xRowNo = 0 To returndata.Tables("M_HtsC06x05x03x02").Rows.Count - 1
            Dim M_HtsC06x05x03x02xRow As HtsC06x05x03x02Data.M_HtsC06x05x03x02Row = HtsNoufuListInputData.HtsC06x05x03x02xData.M_HtsC06x05x03x02.NewM_HtsC06x05x03x02Row
            M_HtsC06x05x03x02xRow.ItemArray = CType(returndata.Tables("M_HtsC06x05x03x02").Rows(M_HtsC06x05x03x02xRowNo), HtsC06x05x03x02Data.M_HtsC06x05x03x02Row).ItemArray
            HtsNoufuListInputData.HtsC06x05x03x02xData.M_HtsC06x05x03x02.Rows.Add(M_HtsC06x05x03x02xRow)
        Next
        ' Detail rows from M_HtsC06x05x03x02HihakenMeisai.
        HtsNoufuListInputData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai.Clear()
        Dim M_HtsC06x05x03x02HihakenMeisaiRowNo As Integer
        ' If M_HtsC06x05x03x02HihakenMeisai is missing, M_HtsC06x05x03x02HakenMeisai keeps its old
        ' rows.
        For M_HtsC06x05x03x02HihakenMeisaiRowNo = 0 To returndata.Tables("M_HtsC06x05x03x02HihakenMeisai").Rows.Count - 1
            Dim M_HtsC06x05x03x02HihakenMeisaiRow As HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisaiRow = HtsNoufuListInputData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai.NewM_HtsC06x05x03x02HihakenMeisaiRow
            M_HtsC06x05x03x02HihakenMeisaiRow.ItemArray = CType(returndata.Tables("M_HtsC06x05x03x02HihakenMeisai").Rows(M_HtsC06x05x03x02HihakenMeisaiRowNo), HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisaiRow).ItemArray
            HtsNoufuListInputData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai.Rows.Add(M_HtsC06x05x03x02HihakenMeisaiRow)
        Next
        ' Detail rows from M_HtsC06x05x03x02HakenMeisai.
        HtsNoufuListInputData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai.Clear()
        Dim M_HtsC06x05x03x02HakenMeisaiRowNo As Integer
        ' M_HtsC06x05x03x02HakenMeisai rows are appended in the returned order, each in the Added
        ' state.
        For M_HtsC06x05x03x02HakenMeisaiRowNo = 0 To returndata.Tables("M_HtsC06x05x03x02HakenMeisai").Rows.Count - 1
            Dim M_HtsC06x05x03x02HakenMeisaiRow As HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisaiRow = HtsNoufuListInputData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai.NewM_HtsC06x05x03x02HakenMeisaiRow
            M_HtsC06x05x03x02HakenMeisaiRow.ItemArray = CType(returndata.Tables("M_HtsC06x05x03x02HakenMeisai").Rows(M_HtsC06x05x03x02HakenMeisaiRowNo), HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisaiRow).ItemArray
            HtsNoufuListInputData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai.Rows.Add(M_HtsC06x05x03x02HakenMeisaiRow)
        Next
        ' The member HtsC06x05x04xData builds HtsC06x05x04Data rows. The payment and receipt
        ' detail tables follow.
        HtsNoufuListInputData.HtsC06x05x04xData.M_HtsC06x05x04.Clear()
        Dim M_HtsC06x05x04xRowNo As Integer
        ' M_HtsC06x05x04 is refilled before its ShiharaiMeisai and UketoriMeisai tables.
        For M_HtsC06x05x04xRowNo = 0 To returndata.Tables("M_HtsC06x05x04").Rows.Count - 1
            Dim M_HtsC06x05x04xRow As HtsC06x05x04Data.M_HtsC06x05x04Row = HtsNoufuListInputData.HtsC06x05x04xData.M_HtsC06x05x04.NewM_HtsC06x05x04Row
            M_HtsC06x05x04xRow.ItemArray = CType(returndata.Tables("M_HtsC06x05x04").Rows(M_HtsC06x05x04xRowNo), HtsC06x05x04Data.M_HtsC06x05x04Row).ItemArray
            HtsNoufuListInputData.HtsC06x05x04xData.M_HtsC06x05x04.Rows.Add(M_HtsC06x05x04xRow)
        Next
        ' Payment detail rows for M_HtsC06x05x04.
        HtsNoufuListInputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai.Clear()
        Dim M_HtsC06x05x04ShiharaiMeisaiRowNo As Integer
        ' With 2 returned M_HtsC06x05x04ShiharaiMeisai rows the counter covers 0 and 1.
        For M_HtsC06x05x04ShiharaiMeisaiRowNo = 0 To returndata.Tables("M_HtsC06x05x04ShiharaiMeisai").Rows.Count - 1
            Dim M_HtsC06x05x04ShiharaiMeisaiRow As HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisaiRow = HtsNoufuListInputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai.NewM_HtsC06x05x04ShiharaiMeisaiRow
            M_HtsC06x05x04ShiharaiMeisaiRow.ItemArray = CType(returndata.Tables("M_HtsC06x05x04ShiharaiMeisai").Rows(M_HtsC06x05x04ShiharaiMeisaiRowNo), HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisaiRow).ItemArray
            HtsNoufuListInputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai.Rows.Add(M_HtsC06x05x04ShiharaiMeisaiRow)
        Next
        ' Receipt detail rows for M_HtsC06x05x04.
        HtsNoufuListInputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai.Clear()
        Dim M_HtsC06x05x04UketoriMeisaiRowNo As Integer
        ' If M_HtsC06x05x04UketoriMeisai is missing, M_HtsC06x05x05 and every table after it keep
        ' their old rows.
        For M_HtsC06x05x04UketoriMeisaiRowNo = 0 To returndata.Tables("M_HtsC06x05x04UketoriMeisai").Rows.Count - 1
            Dim M_HtsC06x05x04UketoriMeisaiRow As HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisaiRow = HtsNoufuListInputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai.NewM_HtsC06x05x04UketoriMeisaiRow
            M_HtsC06x05x04UketoriMeisaiRow.ItemArray = CType(returndata.Tables("M_HtsC06x05x04UketoriMeisai").Rows(M_HtsC06x05x04UketoriMeisaiRowNo), HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisaiRow).ItemArray
            HtsNoufuListInputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai.Rows.Add(M_HtsC06x05x04UketoriMeisaiRow)
        Next
        ' The member HtsC06x05x05xData builds HtsC06x05x05Data rows. Here the receipt detail comes
        ' before the payment detail.
        HtsNoufuListInputData.HtsC06x05x05xData.M_HtsC06x05x05.Clear()
        Dim M_HtsC06x05x05xRowNo As Integer
        ' M_HtsC06x05x05 is refilled before its UketoriMeisai and ShiharaiMeisai tables.
        For M_HtsC06x05x05xRowNo = 0 To returndata.Tables("M_HtsC06x05x05").Rows.Count - 1
            Dim M_HtsC06x05x05xRow As HtsC06x05x05Data.M_HtsC06x05x05Row = HtsNoufuListInputData.HtsC06x05x05xData.M_HtsC06x05x05.NewM_HtsC06x05x05Row
            M_HtsC06x05x05xRow.ItemArray = CType(returndata.Tables("M_HtsC06x05x05").Rows(M_HtsC06x05x05xRowNo), HtsC06x05x05Data.M_HtsC06x05x05Row).ItemArray
            HtsNoufuListInputData.HtsC06x05x05xData.M_HtsC06x05x05.Rows.Add(M_HtsC06x05x05xRow)
        Next
        ' Receipt detail rows for M_HtsC06x05x05.
        HtsNoufuListInputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai.Clear()
        Dim M_HtsC06x05x05UketoriMeisaiRowNo As Integer
        ' With 0 returned M_HtsC06x05x05UketoriMeisai rows the bound is -1 and the table ends
        ' empty.
        For M_HtsC06x05x05UketoriMeisaiRowNo = 0 To returndata.Tables("M_HtsC06x05x05UketoriMeisai").Rows.Count - 1
            Dim M_HtsC06x05x05UketoriMeisaiRow As HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisaiRow = HtsNoufuListInputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai.NewM_HtsC06x05x05UketoriMeisaiRow
            M_HtsC06x05x05UketoriMeisaiRow.ItemArray = CType(returndata.Tables("M_HtsC06x05x05UketoriMeisai").Rows(M_HtsC06x05x05UketoriMeisaiRowNo), HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisaiRow).ItemArray
            HtsNoufuListInputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai.Rows.Add(M_HtsC06x05x05UketoriMeisaiRow)
        Next
        ' Payment detail rows for M_HtsC06x05x05.
        HtsNoufuListInputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai.Clear()
        Dim M_HtsC06x05x05ShiharaiMeisaiRowNo As Integer
        ' M_HtsC06x05x05ShiharaiMeisai is the last of the C06x05x05 tables. After this loop, all
        ' three hold the returned rows.
        For M_HtsC06x05x05ShiharaiMeisaiRowNo = 0 To returndata.Tables("M_HtsC06x05x05ShiharaiMeisai").Rows.Count - 1
            Dim M_HtsC06x05x05ShiharaiMeisaiRow As HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisaiRow = HtsNoufuListInputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai.NewM_HtsC06x05x05ShiharaiMeisaiRow
            M_HtsC06x05x05ShiharaiMeisaiRow.ItemArray = CType(returndata.Tables("M_HtsC06x05x05ShiharaiMeisai").Rows(M_HtsC06x05x05ShiharaiMeisaiRowNo), HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisaiRow).ItemArray
            HtsNoufuListInputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai.Rows.Add(M_HtsC06x05x05ShiharaiMeisaiRow)
        Next
        ' M_HtsC06x05x06x03 is refilled with one row variable declared outside the loop.
        HtsNoufuListInputData.HtsC06x05x06x03Data.M_HtsC06x05x06x03.Clear()
        ' The variable is shared across passes, but each pass assigns a fresh
        ' NewM_HtsC06x05x06x03Row before adding it. No row object is added twice.
        Dim M_HtsC06x05x06x03Row As HtsC06x05x06x03Data.M_HtsC06x05x06x03Row = Nothing
        ' With 2 returned M_HtsC06x05x06x03 rows this counter takes 0 and 1, and
        ' M_HtsC06x05x06x03Row refers to the second row after the loop.
        Dim M_HtsC06x05x06x03RowNo As Integer
        For M_HtsC06x05x06x03RowNo = 0 To returndata.Tables("M_HtsC06x05x06x03").Rows.Count - 1
            M_HtsC06x05x06x03Row = HtsNoufuListInputData.HtsC06x05x06x03Data.M_HtsC06x05x06x03.NewM_HtsC06x05x06x03Row
            ' Each pass fills the row created on the line above. Because that row is new on every
            ' pass, Rows.Add never receives a row that already belongs to the table.
            M_HtsC06x05x06x03Row.ItemArray = CType(returndata.Tables("M_HtsC06x05x06x03").Rows(M_HtsC06x05x06x03RowNo), HtsC06x05x06x03Data.M_HtsC06x05x06x03Row).ItemArray
            HtsNoufuListInputData.HtsC06x05x06x03Data.M_HtsC06x05x06x03.Rows.Add(M_HtsC06x05x06x03Row)
        Next
        ' Clear here is called on HtsC06x06Data itself, so every table that object holds is
        ' emptied. Only M_HtsC06x06 is refilled below.
        HtsNoufuListInputData.HtsC06x06Data.Clear()
        Dim M_HtsC06x06RowNo As Integer
        ' Because the whole HtsC06x06Data object was cleared above, any other table inside it
        ' stays empty after this loop.
        For M_HtsC06x06RowNo = 0 To returndata.Tables("M_HtsC06x06").Rows.Count - 1
            Dim M_HtsC06x06Row As HtsC06x06Data.M_HtsC06x06Row = HtsNoufuListInputData.HtsC06x06Data.M_HtsC06x06.NewM_HtsC06x06Row
            M_HtsC06x06Row.ItemArray = CType(returndata.Tables("M_HtsC06x06").Rows(M_HtsC06x06RowNo), HtsC06x06Data.M_HtsC06x06Row).ItemArray
            HtsNoufuListInputData.HtsC06x06Data.M_HtsC06x06.Rows.Add(M_HtsC06x06Row)
        Next
        ' Clear here is called on HtsC06x06ShunyuMeisaiData itself, not on
        ' M_HtsC06x06ShunyuMeisai. All of that object's tables are emptied.
        HtsNoufuListInputData.HtsC06x06ShunyuMeisaiData.Clear()
        Dim M_HtsC06x06ShunyuMeisaiRowNo As Integer
        ' With 3 returned M_HtsC06x06ShunyuMeisai rows the counter runs 0 to 2. Only this table
        ' inside HtsC06x06ShunyuMeisaiData gets rows back.
        For M_HtsC06x06ShunyuMeisaiRowNo = 0 To returndata.Tables("M_HtsC06x06ShunyuMeisai").Rows.Count - 1
            Dim M_HtsC06x06ShunyuMeisaiRow As HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisaiRow = HtsNoufuListInputData.HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisai.NewM_HtsC06x06ShunyuMeisaiRow
            M_HtsC06x06ShunyuMeisaiRow.ItemArray = CType(returndata.Tables("M_HtsC06x06ShunyuMeisai").Rows(M_HtsC06x06ShunyuMeisaiRowNo), HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisaiRow).ItemArray
            HtsNoufuListInputData.HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisai.Rows.Add(M_HtsC06x06ShunyuMeisaiRow)
        Next
        ' Clear here is called on HtsC06x06KojoMeisaiData itself, so every table it holds is
        ' emptied before M_HtsC06x06KojoMeisai is refilled.
        HtsNoufuListInputData.HtsC06x06KojoMeisaiData.Clear()
        Dim M_HtsC06x06KojoMeisaiRowNo As Integer
        ' If M_HtsC06x06KojoMeisai is missing, HtsC06x06KojoMeisaiData has already been cleared as
        ' a whole. All its tables are empty when the exception leaves this Sub.
        For M_HtsC06x06KojoMeisaiRowNo = 0 To returndata.Tables("M_HtsC06x06KojoMeisai").Rows.Count - 1
            Dim M_HtsC06x06KojoMeisaiRow As HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisaiRow = HtsNoufuListInputData.HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisai.NewM_HtsC06x06KojoMeisaiRow
            M_HtsC06x06KojoMeisaiRow.ItemArray = CType(returndata.Tables("M_HtsC06x06KojoMeisai").Rows(M_HtsC06x06KojoMeisaiRowNo), HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisaiRow).ItemArray
            HtsNoufuListInputData.HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisai.Rows.Add(M_HtsC06x06KojoMeisaiRow)
        Next
        ' The member HtsC06x09xData builds HtsC06x09Data rows for M_HtsC06x09.
        HtsNoufuListInputData.HtsC06x09xData.M_HtsC06x09.Clear()
        Dim M_HtsC06x09xRowNo As Integer
        ' M_HtsC06x09 rows are read through HtsC06x09Data.M_HtsC06x09Row and added to the table in
        ' HtsC06x09xData.
        For M_HtsC06x09xRowNo = 0 To returndata.Tables("M_HtsC06x09").Rows.Count - 1
            Dim M_HtsC06x09xRow As HtsC06x09Data.M_HtsC06x09Row = HtsNoufuListInputData.HtsC06x09xData.M_HtsC06x09.NewM_HtsC06x09Row
            M_HtsC06x09xRow.ItemArray = CType(returndata.Tables("M_HtsC06x09").Rows(M_HtsC06x09xRowNo), HtsC06x09Data.M_HtsC06x09Row).ItemArray
            HtsNoufuListInputData.HtsC06x09xData.M_HtsC06x09.Rows.Add(M_HtsC06x09xRow)
        Next
        ' Detail rows for M_HtsC06x09.
        HtsNoufuListInputData.HtsC06x09MeisaiData.M_HtsC06x09Meisai.Clear()
        Dim M_HtsC06x09MeisaiRowNo As Integer
        ' With 0 returned M_HtsC06x09Meisai rows the detail table ends empty.
        For M_HtsC06x09MeisaiRowNo = 0 To returndata.Tables("M_HtsC06x09Meisai").Rows.Count - 1
            Dim M_HtsC06x09MeisaiRow As HtsC06x09MeisaiData.M_HtsC06x09MeisaiRow = HtsNoufuListInputData.HtsC06x09MeisaiData.M_HtsC06x09Meisai.NewM_HtsC06x09MeisaiRow
            M_HtsC06x09MeisaiRow.ItemArray = CType(returndata.Tables("M_HtsC06x09Meisai").Rows(M_HtsC06x09MeisaiRowNo), HtsC06x09MeisaiData.M_HtsC06x09MeisaiRow).ItemArray
            HtsNoufuListInputData.HtsC06x09MeisaiData.M_HtsC06x09Meisai.Rows.Add(M_HtsC06x09MeisaiRow)
        Next
        ' M_HtsC06x11 header rows, followed by their detail table.
        HtsNoufuListInputData.HtsC06x11Data.M_HtsC06x11.Clear()
        Dim M_HtsC06x11RowNo As Integer
        ' M_HtsC06x11 is refilled before its detail table. If its lookup throws, M_HtsC06x11Meisai
        ' keeps its old rows.
        For M_HtsC06x11RowNo = 0 To returndata.Tables("M_HtsC06x11").Rows.Count - 1
            Dim M_HtsC06x11Row As HtsC06x11Data.M_HtsC06x11Row = HtsNoufuListInputData.HtsC06x11Data.M_HtsC06x11.NewM_HtsC06x11Row
            M_HtsC06x11Row.ItemArray = CType(returndata.Tables("M_HtsC06x11").Rows(M_HtsC06x11RowNo), HtsC06x11Data.M_HtsC06x11Row).ItemArray
            HtsNoufuListInputData.HtsC06x11Data.M_HtsC06x11.Rows.Add(M_HtsC06x11Row)
        Next
        ' Detail rows for M_HtsC06x11.
        HtsNoufuListInputData.HtsC06x11MeisaiData.M_HtsC06x11Meisai.Clear()
        Dim M_HtsC06x11MeisaiRowNo As Integer
        ' With 2 returned M_HtsC06x11Meisai rows, indices 0 and 1 are copied in order.
        For M_HtsC06x11MeisaiRowNo = 0 To returndata.Tables("M_HtsC06x11Meisai").Rows.Count - 1
            Dim M_HtsC06x11MeisaiRow As HtsC06x11MeisaiData.M_HtsC06x11MeisaiRow = HtsNoufuListInputData.HtsC06x11MeisaiData.M_HtsC06x11Meisai.NewM_HtsC06x11MeisaiRow
            M_HtsC06x11MeisaiRow.ItemArray = CType(returndata.Tables("M_HtsC06x11Meisai").Rows(M_HtsC06x11MeisaiRowNo), HtsC06x11MeisaiData.M_HtsC06x11MeisaiRow).ItemArray
            HtsNoufuListInputData.HtsC06x11MeisaiData.M_HtsC06x11Meisai.Rows.Add(M_HtsC06x11MeisaiRow)
        Next
        ' M_HtsC06x14 must be in the returned set even when it has no rows.
        HtsNoufuListInputData.HtsC06x14Data.M_HtsC06x14.Clear()
        Dim M_HtsC06x14RowNo As Integer
        ' M_HtsC06x14 has no detail table in this Sub. With 0 rows the screen table ends empty.
        For M_HtsC06x14RowNo = 0 To returndata.Tables("M_HtsC06x14").Rows.Count - 1
            Dim M_HtsC06x14Row As HtsC06x14Data.M_HtsC06x14Row = HtsNoufuListInputData.HtsC06x14Data.M_HtsC06x14.NewM_HtsC06x14Row
            M_HtsC06x14Row.ItemArray = CType(returndata.Tables("M_HtsC06x14").Rows(M_HtsC06x14RowNo), HtsC06x14Data.M_HtsC06x14Row).ItemArray
            HtsNoufuListInputData.HtsC06x14Data.M_HtsC06x14.Rows.Add(M_HtsC06x14Row)
        Next
        ' M_HtsC07x02 is refilled before its three detail tables and the x01 and x02 tables.
        HtsNoufuListInputData.HtsC07x02Data.M_HtsC07x02.Clear()
        Dim M_HtsC07x02RowNo As Integer
        ' M_HtsC07x02 is refilled before its three detail tables and before M_HtsC07x02x01 and
        ' M_HtsC07x02x02.
        For M_HtsC07x02RowNo = 0 To returndata.Tables("M_HtsC07x02").Rows.Count - 1
            Dim M_HtsC07x02Row As HtsC07x02Data.M_HtsC07x02Row = HtsNoufuListInputData.HtsC07x02Data.M_HtsC07x02.NewM_HtsC07x02Row
            M_HtsC07x02Row.ItemArray = CType(returndata.Tables("M_HtsC07x02").Rows(M_HtsC07x02RowNo), HtsC07x02Data.M_HtsC07x02Row).ItemArray
            HtsNoufuListInputData.HtsC07x02Data.M_HtsC07x02.Rows.Add(M_HtsC07x02Row)
        Next
        ' Detail rows for M_HtsC07x02.
        HtsNoufuListInputData.HtsC07x02MeisaiData.M_HtsC07x02Meisai.Clear()
        Dim M_HtsC07x02MeisaiRowNo As Integer
        ' If M_HtsC07x02Meisai is missing, M_HtsC07x02 is already refilled and this table is
        ' empty. The Sono1 and Sono2 tables keep their old rows.
        For M_HtsC07x02MeisaiRowNo = 0 To returndata.Tables("M_HtsC07x02Meisai").Rows.Count - 1
            Dim M_HtsC07x02MeisaiRow As HtsC07x02MeisaiData.M_HtsC07x02MeisaiRow = HtsNoufuListInputData.HtsC07x02MeisaiData.M_HtsC07x02Meisai.NewM_HtsC07x02MeisaiRow
            M_HtsC07x02MeisaiRow.ItemArray = CType(returndata.Tables("M_HtsC07x02Meisai").Rows(M_HtsC07x02MeisaiRowNo), HtsC07x02MeisaiData.M_HtsC07x02MeisaiRow).ItemArray
            HtsNoufuListInputData.HtsC07x02MeisaiData.M_HtsC07x02Meisai.Rows.Add(M_HtsC07x02MeisaiRow)
        Next
        ' Detail rows from M_HtsC07x02Sono1Meisai.
        HtsNoufuListInputData.HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai.Clear()
        Dim M_HtsC07x02Sono1MeisaiRowNo As Integer
        ' With 1 returned M_HtsC07x02Sono1Meisai row the loop makes a single pass.
        For M_HtsC07x02Sono1MeisaiRowNo = 0 To returndata.Tables("M_HtsC07x02Sono1Meisai").Rows.Count - 1
            Dim M_HtsC07x02Sono1MeisaiRow As HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1MeisaiRow = HtsNoufuListInputData.HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai.NewM_HtsC07x02Sono1MeisaiRow
            M_HtsC07x02Sono1MeisaiRow.ItemArray = CType(returndata.Tables("M_HtsC07x02Sono1Meisai").Rows(M_HtsC07x02Sono1MeisaiRowNo), HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1MeisaiRow).ItemArray
            HtsNoufuListInputData.HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai.Rows.Add(M_HtsC07x02Sono1MeisaiRow)
        Next
        ' Detail rows from M_HtsC07x02Sono2Meisai.
        HtsNoufuListInputData.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai.Clear()
        Dim M_HtsC07x02Sono2MeisaiRowNo As Integer
        ' M_HtsC07x02Sono2Meisai is the last of the three M_HtsC07x02 detail tables refilled here.
        For M_HtsC07x02Sono2MeisaiRowNo = 0 To returndata.Tables("M_HtsC07x02Sono2Meisai").Rows.Count - 1
            Dim M_HtsC07x02Sono2MeisaiRow As HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2MeisaiRow = HtsNoufuListInputData.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai.NewM_HtsC07x02Sono2MeisaiRow
            M_HtsC07x02Sono2MeisaiRow.ItemArray = CType(returndata.Tables("M_HtsC07x02Sono2Meisai").Rows(M_HtsC07x02Sono2MeisaiRowNo), HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2MeisaiRow).ItemArray
            HtsNoufuListInputData.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai.Rows.Add(M_HtsC07x02Sono2MeisaiRow)
        Next
        ' M_HtsC07x02x01 header rows, followed by their detail table.
        HtsNoufuListInputData.HtsC07x02x01Data.M_HtsC07x02x01.Clear()
        Dim M_HtsC07x02x01RowNo As Integer
        ' M_HtsC07x02x01 is refilled before its detail table. With 0 rows the loop is skipped.
        For M_HtsC07x02x01RowNo = 0 To returndata.Tables("M_HtsC07x02x01").Rows.Count - 1
            Dim M_HtsC07x02x01Row As HtsC07x02x01Data.M_HtsC07x02x01Row = HtsNoufuListInputData.HtsC07x02x01Data.M_HtsC07x02x01.NewM_HtsC07x02x01Row
            M_HtsC07x02x01Row.ItemArray = CType(returndata.Tables("M_HtsC07x02x01").Rows(M_HtsC07x02x01RowNo), HtsC07x02x01Data.M_HtsC07x02x01Row).ItemArray
            HtsNoufuListInputData.HtsC07x02x01Data.M_HtsC07x02x01.Rows.Add(M_HtsC07x02x01Row)
        Next
        ' Detail rows for M_HtsC07x02x01.
        HtsNoufuListInputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.Clear()
        Dim M_HtsC07x02x01MeisaiRowNo As Integer
        ' With 3 returned M_HtsC07x02x01Meisai rows the counter runs 0 to 2 and ends at 3.
        For M_HtsC07x02x01MeisaiRowNo = 0 To returndata.Tables("M_HtsC07x02x01Meisai").Rows.Count - 1
            Dim M_HtsC07x02x01MeisaiRow As HtsC07x02x01MeisaiData.M_HtsC07x02x01MeisaiRow = HtsNoufuListInputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.NewM_HtsC07x02x01MeisaiRow
            M_HtsC07x02x01MeisaiRow.ItemArray = CType(returndata.Tables("M_HtsC07x02x01Meisai").Rows(M_HtsC07x02x01MeisaiRowNo), HtsC07x02x01MeisaiData.M_HtsC07x02x01MeisaiRow).ItemArray
            HtsNoufuListInputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.Rows.Add(M_HtsC07x02x01MeisaiRow)
        Next
        ' M_HtsC07x02x02 header rows, followed by their detail table.
        HtsNoufuListInputData.HtsC07x02x02Data.M_HtsC07x02x02.Clear()
        Dim M_HtsC07x02x02RowNo As Integer
        ' M_HtsC07x02x02 is refilled before its detail table, after the M_HtsC07x02x01 pair.
        For M_HtsC07x02x02RowNo = 0 To returndata.Tables("M_HtsC07x02x02").Rows.Count - 1
            Dim M_HtsC07x02x02Row As HtsC07x02x02Data.M_HtsC07x02x02Row = HtsNoufuListInputData.HtsC07x02x02Data.M_HtsC07x02x02.NewM_HtsC07x02x02Row
            M_HtsC07x02x02Row.ItemArray = CType(returndata.Tables("M_HtsC07x02x02").Rows(M_HtsC07x02x02RowNo), HtsC07x02x02Data.M_HtsC07x02x02Row).ItemArray
            HtsNoufuListInputData.HtsC07x02x02Data.M_HtsC07x02x02.Rows.Add(M_HtsC07x02x02Row)
        Next
        ' Detail rows for M_HtsC07x02x02.
        HtsNoufuListInputData.HtsC07x02x02MeisaiData.M_HtsC07x02x02Meisai.Clear()
        Dim M_HtsC07x02x02MeisaiRowNo As Integer
        ' If M_HtsC07x02x02Meisai is missing, M_HtsC10 and every later table keep their old rows.
        For M_HtsC07x02x02MeisaiRowNo = 0 To returndata.Tables("M_HtsC07x02x02Meisai").Rows.Count - 1
            Dim M_HtsC07x02x02MeisaiRow As HtsC07x02x02MeisaiData.M_HtsC07x02x02MeisaiRow = HtsNoufuListInputData.HtsC07x02x02MeisaiData.M_HtsC07x02x02Meisai.NewM_HtsC07x02x02MeisaiRow
            M_HtsC07x02x02MeisaiRow.ItemArray = CType(returndata.Tables("M_HtsC07x02x02Meisai").Rows(M_HtsC07x02x02MeisaiRowNo), HtsC07x02x02MeisaiData.M_HtsC07x02x02MeisaiRow).ItemArray
            HtsNoufuListInputData.HtsC07x02x02MeisaiData.M_HtsC07x02x02Meisai.Rows.Add(M_HtsC07x02x02MeisaiRow)
        Next
        ' The member HtsC10xData builds HtsC10Data rows for M_HtsC10. Its two sub-tables follow.
        HtsNoufuListInputData.HtsC10xData.M_HtsC10.Clear()
        Dim M_HtsC10RowNo As Integer
        ' M_HtsC10 rows are read through HtsC10Data.M_HtsC10Row and added to the table in
        ' HtsC10xData. The counter has no x.
        For M_HtsC10RowNo = 0 To returndata.Tables("M_HtsC10").Rows.Count - 1
            Dim M_HtsC10Row As HtsC10Data.M_HtsC10Row = HtsNoufuListInputData.HtsC10xData.M_HtsC10.NewM_HtsC10Row
            M_HtsC10Row.ItemArray = CType(returndata.Tables("M_HtsC10").Rows(M_HtsC10RowNo), HtsC10Data.M_HtsC10Row).ItemArray
            HtsNoufuListInputData.HtsC10xData.M_HtsC10.Rows.Add(M_HtsC10Row)
        Next
        ' Rows from M_HtsC10xSeizo. The returned set must contain that name.
        HtsNoufuListInputData.HtsC10xSeizoData.M_HtsC10xSeizo.Clear()
        Dim M_HtsC10xSeizoRowNo As Integer
        ' With 2 returned M_HtsC10xSeizo rows the counter covers 0 and 1.
        For M_HtsC10xSeizoRowNo = 0 To returndata.Tables("M_HtsC10xSeizo").Rows.Count - 1
            Dim M_HtsC10xSeizoRow As HtsC10xSeizoData.M_HtsC10xSeizoRow = HtsNoufuListInputData.HtsC10xSeizoData.M_HtsC10xSeizo.NewM_HtsC10xSeizoRow
            M_HtsC10xSeizoRow.ItemArray = CType(returndata.Tables("M_HtsC10xSeizo").Rows(M_HtsC10xSeizoRowNo), HtsC10xSeizoData.M_HtsC10xSeizoRow).ItemArray
            HtsNoufuListInputData.HtsC10xSeizoData.M_HtsC10xSeizo.Rows.Add(M_HtsC10xSeizoRow)
        Next
        ' Rows from M_HtsC10xHiSeizo, the second sub-table of M_HtsC10.
        HtsNoufuListInputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo.Clear()
        Dim M_HtsC10xHiSeizoRowNo As Integer
        ' If M_HtsC10xHiSeizo is missing, M_HtsC10xSeizo is already refilled and this table is
        ' left empty.
        For M_HtsC10xHiSeizoRowNo = 0 To returndata.Tables("M_HtsC10xHiSeizo").Rows.Count - 1
            Dim M_HtsC10xHiSeizoRow As HtsC10xHiSeizoData.M_HtsC10xHiSeizoRow = HtsNoufuListInputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo.NewM_HtsC10xHiSeizoRow
            M_HtsC10xHiSeizoRow.ItemArray = CType(returndata.Tables("M_HtsC10xHiSeizo").Rows(M_HtsC10xHiSeizoRowNo), HtsC10xHiSeizoData.M_HtsC10xHiSeizoRow).ItemArray
            HtsNoufuListInputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo.Rows.Add(M_HtsC10xHiSeizoRow)
        Next

        '分割情報 計算明細
        HtsNoufuListInputData.HtsC20MeisaiData.M_HtsC20Meisai.Clear()
        ' Split-calculation detail rows are replaced from the result. The returned set must
        ' contain M_HtsC20Meisai.
        Dim M_HtsC20MeisaiRowNo As Integer
        ' With 0 returned M_HtsC20Meisai rows the bound is -1, and the screen table ends empty.
        For M_HtsC20MeisaiRowNo = 0 To returndata.Tables("M_HtsC20Meisai").Rows.Count - 1
            Dim M_HtsC20MeisaiRow As HtsC20MeisaiData.M_HtsC20MeisaiRow = HtsNoufuListInputData.HtsC20MeisaiData.M_HtsC20Meisai.NewM_HtsC20MeisaiRow
            M_HtsC20MeisaiRow.ItemArray = CType(returndata.Tables("M_HtsC20Meisai").Rows(M_HtsC20MeisaiRowNo), HtsC20MeisaiData.M_HtsC20MeisaiRow).ItemArray
            HtsNoufuListInputData.HtsC20MeisaiData.M_HtsC20Meisai.Rows.Add(M_HtsC20MeisaiRow)
        Next
        '分割情報 事業所
        HtsNoufuListInputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.Clear()
        ' Per-office split rows come from M_HtsC20JigyoshoMeisai in the result.
        Dim M_HtsC20JigyoshoMeisaiRowNo As Integer
        ' M_HtsC20JigyoshoMeisai rows are appended in the returned order, each as a new Added row.
        For M_HtsC20JigyoshoMeisaiRowNo = 0 To returndata.Tables("M_HtsC20JigyoshoMeisai").Rows.Count - 1
            Dim M_HtsC20JigyoshoMeisaiRow As HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisaiRow = HtsNoufuListInputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.NewM_HtsC20JigyoshoMeisaiRow
            M_HtsC20JigyoshoMeisaiRow.ItemArray = CType(returndata.Tables("M_HtsC20JigyoshoMeisai").Rows(M_HtsC20JigyoshoMeisaiRowNo), HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisaiRow).ItemArray
            HtsNoufuListInputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.Rows.Add(M_HtsC20JigyoshoMeisaiRow)
        Next
        ' The member HtsC22x02xData builds HtsC22x02Data rows for M_HtsC22x02.
        HtsNoufuListInputData.HtsC22x02xData.M_HtsC22x02.Clear()
        Dim M_HtsC22x02xRowNo As Integer
        ' M_HtsC22x02 is refilled before its detail table. With 1 row the loop runs once.
        For M_HtsC22x02xRowNo = 0 To returndata.Tables("M_HtsC22x02").Rows.Count - 1
            Dim M_HtsC22x02xRow As HtsC22x02Data.M_HtsC22x02Row = HtsNoufuListInputData.HtsC22x02xData.M_HtsC22x02.NewM_HtsC22x02Row
            M_HtsC22x02xRow.ItemArray = CType(returndata.Tables("M_HtsC22x02").Rows(M_HtsC22x02xRowNo), HtsC22x02Data.M_HtsC22x02Row).ItemArray
            HtsNoufuListInputData.HtsC22x02xData.M_HtsC22x02.Rows.Add(M_HtsC22x02xRow)
        Next
        ' Detail rows for M_HtsC22x02.
        HtsNoufuListInputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai.Clear()
        Dim M_HtsC22x02MeisaiRowNo As Integer
        ' If M_HtsC22x02Meisai is missing, the M_HtsYoteiDofuken tables and the rest keep their
        ' old rows.
        For M_HtsC22x02MeisaiRowNo = 0 To returndata.Tables("M_HtsC22x02Meisai").Rows.Count - 1
            Dim M_HtsC22x02MeisaiRow As HtsC22x02MeisaiData.M_HtsC22x02MeisaiRow = HtsNoufuListInputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai.NewM_HtsC22x02MeisaiRow
            M_HtsC22x02MeisaiRow.ItemArray = CType(returndata.Tables("M_HtsC22x02Meisai").Rows(M_HtsC22x02MeisaiRowNo), HtsC22x02MeisaiData.M_HtsC22x02MeisaiRow).ItemArray
            HtsNoufuListInputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai.Rows.Add(M_HtsC22x02MeisaiRow)
        Next
        ' M_HtsYoteiDofuken is refilled before its Sono2 table and that table's reason rows.
        HtsNoufuListInputData.HtsYoteiDofukenData.M_HtsYoteiDofuken.Clear()
        Dim yoteiDofukenCursor As Integer
        ' The counter yoteiDofukenCursor is an Integer index like the RowNo counters. With 2
        ' returned rows it covers 0 and 1.
        For yoteiDofukenCursor = 0 To returndata.Tables("M_HtsYoteiDofuken").Rows.Count - 1
            Dim M_HtsYoteiDofukenRow As HtsYoteiDofukenData.M_HtsYoteiDofukenRow = HtsNoufuListInputData.HtsYoteiDofukenData.M_HtsYoteiDofuken.NewM_HtsYoteiDofukenRow
            M_HtsYoteiDofukenRow.ItemArray = CType(returndata.Tables("M_HtsYoteiDofuken").Rows(yoteiDofukenCursor), HtsYoteiDofukenData.M_HtsYoteiDofukenRow).ItemArray
            HtsNoufuListInputData.HtsYoteiDofukenData.M_HtsYoteiDofuken.Rows.Add(M_HtsYoteiDofukenRow)
        Next
        ' M_HtsYoteiDofukenSono2 rows. Its reason table follows.
        HtsNoufuListInputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2.Clear()
        Dim YoteiDofukenSono2Cursor As Integer
        ' M_HtsYoteiDofukenSono2 is refilled between M_HtsYoteiDofuken and
        ' M_HtsYoteiDofukenSono2Jiyo.
        For YoteiDofukenSono2Cursor = 0 To returndata.Tables("M_HtsYoteiDofukenSono2").Rows.Count - 1
            Dim M_HtsYoteiDofukenSono2Row As HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2Row = HtsNoufuListInputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2.NewM_HtsYoteiDofukenSono2Row
            M_HtsYoteiDofukenSono2Row.ItemArray = CType(returndata.Tables("M_HtsYoteiDofukenSono2").Rows(YoteiDofukenSono2Cursor), HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2Row).ItemArray
            HtsNoufuListInputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2.Rows.Add(M_HtsYoteiDofukenSono2Row)
        Next
        ' Reason rows from M_HtsYoteiDofukenSono2Jiyo.
        HtsNoufuListInputData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo.Clear()
        Dim M_HtsYoteiDofukenSono2JiyoRowNo As Integer
        ' With 0 returned M_HtsYoteiDofukenSono2Jiyo rows, the table ends empty.
        For M_HtsYoteiDofukenSono2JiyoRowNo = 0 To returndata.Tables("M_HtsYoteiDofukenSono2Jiyo").Rows.Count - 1
            Dim M_HtsYoteiDofukenSono2JiyoRow As HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2JiyoRow = HtsNoufuListInputData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo.NewM_HtsYoteiDofukenSono2JiyoRow
            M_HtsYoteiDofukenSono2JiyoRow.ItemArray = CType(returndata.Tables("M_HtsYoteiDofukenSono2Jiyo").Rows(M_HtsYoteiDofukenSono2JiyoRowNo), HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2JiyoRow).ItemArray
            HtsNoufuListInputData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo.Rows.Add(M_HtsYoteiDofukenSono2JiyoRow)
        Next

        ' The member HtsC20x03xData builds HtsC20x03Data rows for M_HtsC20x03.
        HtsNoufuListInputData.HtsC20x03xData.M_HtsC20x03.Clear()
        Dim M_HtsC20x03xRowNo As Integer
        ' M_HtsC20x03 rows are read through HtsC20x03Data.M_HtsC20x03Row and added to the table in
        ' HtsC20x03xData.
        For M_HtsC20x03xRowNo = 0 To returndata.Tables("M_HtsC20x03").Rows.Count - 1
            Dim M_HtsC20x03xRow As HtsC20x03Data.M_HtsC20x03Row = HtsNoufuListInputData.HtsC20x03xData.M_HtsC20x03.NewM_HtsC20x03Row
            M_HtsC20x03xRow.ItemArray = CType(returndata.Tables("M_HtsC20x03").Rows(M_HtsC20x03xRowNo), HtsC20x03Data.M_HtsC20x03Row).ItemArray
            HtsNoufuListInputData.HtsC20x03xData.M_HtsC20x03.Rows.Add(M_HtsC20x03xRow)
        Next
        ' The member HtsC20x03xMeisaiData builds HtsC20x03MeisaiData rows for M_HtsC20x03Meisai.
        HtsNoufuListInputData.HtsC20x03xMeisaiData.M_HtsC20x03Meisai.Clear()
        Dim M_HtsC20x03MeisaiRowNo As Integer
        ' With 3 returned M_HtsC20x03Meisai rows the counter runs 0 to 2 and the rows keep their
        ' returned order.
        For M_HtsC20x03MeisaiRowNo = 0 To returndata.Tables("M_HtsC20x03Meisai").Rows.Count - 1
            Dim M_HtsC20x03MeisaiRow As HtsC20x03MeisaiData.M_HtsC20x03MeisaiRow = HtsNoufuListInputData.HtsC20x03xMeisaiData.M_HtsC20x03Meisai.NewM_HtsC20x03MeisaiRow
            M_HtsC20x03MeisaiRow.ItemArray = CType(returndata.Tables("M_HtsC20x03Meisai").Rows(M_HtsC20x03MeisaiRowNo), HtsC20x03MeisaiData.M_HtsC20x03MeisaiRow).ItemArray
            HtsNoufuListInputData.HtsC20x03xMeisaiData.M_HtsC20x03Meisai.Rows.Add(M_HtsC20x03MeisaiRow)
        Next
        '分割情報 変動地代家賃
        HtsNoufuListInputData.HtsC20x04MeisaiData.M_HtsC20x04Meisai.Clear()
        ' Variable land and house rent split rows. The returned set must contain
        ' M_HtsC20x04Meisai.
        Dim M_HtsC20x04MeisaiRowNo As Integer
        ' If M_HtsC20x04Meisai is missing, M_HtsC20x04x02 and the later tables keep their old
        ' rows.
        For M_HtsC20x04MeisaiRowNo = 0 To returndata.Tables("M_HtsC20x04Meisai").Rows.Count - 1
            Dim M_HtsC20x04MeisaiRow As HtsC20x04MeisaiData.M_HtsC20x04MeisaiRow = HtsNoufuListInputData.HtsC20x04MeisaiData.M_HtsC20x04Meisai.NewM_HtsC20x04MeisaiRow
            M_HtsC20x04MeisaiRow.ItemArray = CType(returndata.Tables("M_HtsC20x04Meisai").Rows(M_HtsC20x04MeisaiRowNo), HtsC20x04MeisaiData.M_HtsC20x04MeisaiRow).ItemArray
            HtsNoufuListInputData.HtsC20x04MeisaiData.M_HtsC20x04Meisai.Rows.Add(M_HtsC20x04MeisaiRow)
        Next
        '分割情報 国・地方
        HtsNoufuListInputData.HtsC20x04x02Data.M_HtsC20x04x02.Clear()
        ' National and local split header rows come before their detail table.
        Dim M_HtsC20x04x02RowNo As Integer
        ' M_HtsC20x04x02 is refilled before its detail table. With 1 row the loop makes one pass.
        For M_HtsC20x04x02RowNo = 0 To returndata.Tables("M_HtsC20x04x02").Rows.Count - 1
            Dim M_HtsC20x04x02Row As HtsC20x04x02Data.M_HtsC20x04x02Row = HtsNoufuListInputData.HtsC20x04x02Data.M_HtsC20x04x02.NewM_HtsC20x04x02Row
            M_HtsC20x04x02Row.ItemArray = CType(returndata.Tables("M_HtsC20x04x02").Rows(M_HtsC20x04x02RowNo), HtsC20x04x02Data.M_HtsC20x04x02Row).ItemArray
            HtsNoufuListInputData.HtsC20x04x02Data.M_HtsC20x04x02.Rows.Add(M_HtsC20x04x02Row)
        Next
        '分割情報 計算明細
        HtsNoufuListInputData.HtsC20x04x02MeisaiData.M_HtsC20x04x02Meisai.Clear()
        ' Detail rows for M_HtsC20x04x02.
        Dim M_HtsC20x04x02MeisaiRowNo As Integer
        ' With 0 returned M_HtsC20x04x02Meisai rows the bound is -1, and the detail table ends
        ' empty.
        For M_HtsC20x04x02MeisaiRowNo = 0 To returndata.Tables("M_HtsC20x04x02Meisai").Rows.Count - 1
            Dim M_HtsC20x04x02MeisaiRow As HtsC20x04x02MeisaiData.M_HtsC20x04x02MeisaiRow = HtsNoufuListInputData.HtsC20x04x02MeisaiData.M_HtsC20x04x02Meisai.NewM_HtsC20x04x02MeisaiRow
            M_HtsC20x04x02MeisaiRow.ItemArray = CType(returndata.Tables("M_HtsC20x04x02Meisai").Rows(M_HtsC20x04x02MeisaiRowNo), HtsC20x04x02MeisaiData.M_HtsC20x04x02MeisaiRow).ItemArray
            HtsNoufuListInputData.HtsC20x04x02MeisaiData.M_HtsC20x04x02Meisai.Rows.Add(M_HtsC20x04x02MeisaiRow)
        Next
        'Y06
        HtsNoufuListInputData.HtsY06x04x03Data.M_HtsY06x04x03.Clear()
        ' M_HtsY06x04x03 is replaced in full; an empty returned table leaves it empty.
        Dim M_HtsY06x04x03RowNo As Integer
        ' M_HtsY06x04x03 is refilled from the result. With 2 rows the counter covers 0 and 1.
        For M_HtsY06x04x03RowNo = 0 To returndata.Tables("M_HtsY06x04x03").Rows.Count - 1
            Dim M_HtsY06x04x03Row As HtsY06x04x03Data.M_HtsY06x04x03Row = HtsNoufuListInputData.HtsY06x04x03Data.M_HtsY06x04x03.NewM_HtsY06x04x03Row
            M_HtsY06x04x03Row.ItemArray = CType(returndata.Tables("M_HtsY06x04x03").Rows(M_HtsY06x04x03RowNo), HtsY06x04x03Data.M_HtsY06x04x03Row).ItemArray
            HtsNoufuListInputData.HtsY06x04x03Data.M_HtsY06x04x03.Rows.Add(M_HtsY06x04x03Row)
        Next
        '医療法人　計算書
        HtsNoufuListInputData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho.Clear()
        ' Last table replaced. Once this loop finishes, every table that was both sent and
        ' returned holds the limit-checked result.
        Dim M_HtsIryoHojinKeisanshoRowNo As Integer
        ' If M_HtsIryoHojinKeisansho is missing from the result, every earlier table is already
        ' refilled and only this one is left empty when the lookup throws.
        For M_HtsIryoHojinKeisanshoRowNo = 0 To returndata.Tables("M_HtsIryoHojinKeisansho").Rows.Count - 1
            Dim M_HtsIryoHojinKeisanshoRow As HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisanshoRow = HtsNoufuListInputData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho.NewM_HtsIryoHojinKeisanshoRow
            M_HtsIryoHojinKeisanshoRow.ItemArray = CType(returndata.Tables("M_HtsIryoHojinKeisansho").Rows(M_HtsIryoHojinKeisanshoRowNo), HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisanshoRow).ItemArray
            HtsNoufuListInputData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho.Rows.Add(M_HtsIryoHojinKeisanshoRow)
        Next

    End Sub

End Class
