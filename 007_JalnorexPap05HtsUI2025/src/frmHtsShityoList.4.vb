Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.MultiRow

Partial Public Class frmHtsShityoList
    Inherits frmHtsNoufuListTreePageBase

#Region " メソッド "

    ''' <summary>
    ''' 計算処理です。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub HtsShityoListCalculation()
        ' The steps run in a fixed order: save the page, copy every working table into
        ' ds_Input, calculate, replace each working table with the returned rows, redisplay,
        ' then reselect the detail entry. Nothing catches exceptions here. If ShityoListCalc
        ' throws, the working tables are still as PageSave left them, because no table is
        ' cleared until the result is in hand.
        Dim gw As New HtsNofugakuCalcLogicGW
        ' ds_Result starts as an empty DataSet, but the service call later assigns it the DataSet
        ' that ShityoListCalc returns. Every Tables(name) lookup in the copy-back reads that
        ' returned object, not the one created here.
        Dim ds_Result As New DataSet
        ' ds_Input is created anew on each call. Tables from an earlier run of this method
        ' therefore cannot carry over into the request.
        Dim ds_Input As New DataSet
        ' i is shared by every copy loop below. Each For sets it afresh, so no loop depends on
        ' the value another loop left behind.
        Dim i As Integer

        '住民税の計算に対応
        PageSave()

        ' Both DataSets were created just above and hold no tables yet, so these calls leave them
        ' empty. Everything ds_Input holds when the service is called comes from the Merge calls
        ' below.
        ds_Input.Clear()
        ' The returned DataSet replaces ds_Result before any table is read from it, so the
        ' copy-back sees only what the service sent back.
        ds_Result.Clear()

        ' Merge copies each table into ds_Input under its own name. The service works on those
        ' copies, and the working tables are not touched until the copy-back. This table is
        ' sent only; no block below copies it back.
        ds_Input.Merge(HtsNoufuListInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo)
        ' Each table replaced further down is looked up in the result by the name it has here.
        ' The service must therefore return it under that same name.
        ds_Input.Merge(HtsNoufuListInputData.HtsNoufuListData.M_HtsNoufuList)
        ' M_HtsNoufuListMeisai goes right after its header table, M_HtsNoufuList. The copy-back
        ' takes the same two in the same order, header first.
        ds_Input.Merge(HtsNoufuListInputData.HtsNoufuListMeisaiData.M_HtsNoufuListMeisai)
        ' HtsJigyoListData and HtsJigyoListMeisaiData are the holders the copy-back clears and
        ' refills later. The table sent from each holder is the same table that gets replaced.
        ds_Input.Merge(HtsNoufuListInputData.HtsJigyoListData.M_HtsJigyoList)
        ds_Input.Merge(HtsNoufuListInputData.HtsJigyoListMeisaiData.M_HtsJigyoListMeisai)
        ' M_HtsShityoList and M_HtsShityoListMeisai come back under these names. Their returned
        ' rows decide whether the detail entry is reselected after the copy-back ends.
        ds_Input.Merge(HtsNoufuListInputData.HtsShityoListData.M_HtsShityoList)
        ds_Input.Merge(HtsNoufuListInputData.HtsShityoListMeisaiData.M_HtsShityoListMeisai)
        ' M_HtsBasicInfo through M_HtsJigyoshoInfo are each replaced later by the result table of
        ' the same name. Each is an input to the calculation and also an output of it.
        ds_Input.Merge(HtsNoufuListInputData.HtsBasicInfoData.M_HtsBasicInfo)
        ds_Input.Merge(HtsNoufuListInputData.HtsInyoKamokuData.M_HtsInyoKamoku)
        ds_Input.Merge(HtsNoufuListInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation)
        ds_Input.Merge(HtsNoufuListInputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki)
        ' M_HtsJigyoshoInfo is the last list-level table. Its copy-back block also comes just
        ' before the first B-numbered block, matching this position.
        ds_Input.Merge(HtsNoufuListInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo)

        ' Whole tables are merged, all rows included, so the service receives every row the
        ' working data holds for each of these forms.
        ds_Input.Merge(HtsNoufuListInputData.HtsB010CommonData.M_HtsB010Common)
        ' From here the merges run through the B-numbered form tables, mostly in ascending order
        ' of code. The copy-back walks them in the same order, so a merge line and its replacement
        ' block can be matched by name.
        ds_Input.Merge(HtsNoufuListInputData.HtsB01Data.M_HtsB01)
        ' The B02 header goes out through the HtsB02xData holder and its detail table through
        ' HtsB02MeisaiData. The copy-back later uses these same two holders.
        ds_Input.Merge(HtsNoufuListInputData.HtsB02xData.M_HtsB02)
        ds_Input.Merge(HtsNoufuListInputData.HtsB02MeisaiData.M_HtsB02Meisai)

        ' M_HtsB03x01 is sent without a detail table, and its block in the copy-back replaces it
        ' on its own.
        ds_Input.Merge(HtsNoufuListInputData.HtsB03x01xData.M_HtsB03x01)

        ' M_HtsB04 goes with two detail tables, Kasan and Genzan. All three come back and are
        ' replaced in this order.
        ds_Input.Merge(HtsNoufuListInputData.HtsB04xData.M_HtsB04)
        ds_Input.Merge(HtsNoufuListInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai)

        ' The B05x01 group has four tables: header, detail, the f header and the f detail. The f
        ' header lives in the HtsB05x01fxData holder, whose table is M_HtsB05x01f.
        ds_Input.Merge(HtsNoufuListInputData.HtsB05x01xData.M_HtsB05x01)
        ds_Input.Merge(HtsNoufuListInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsB05x01fxData.M_HtsB05x01f)
        ds_Input.Merge(HtsNoufuListInputData.HtsB05x01fMeisaiData.M_HtsB05x01fMeisai)

        ' M_HtsB05x02 is sent without a detail table beside it.
        ds_Input.Merge(HtsNoufuListInputData.HtsB05x02xData.M_HtsB05x02)

        ' The B06x01 header goes with three detail tables, Kobetsu, Kamben and Other, and the
        ' copy-back handles them in that order.
        ds_Input.Merge(HtsNoufuListInputData.HtsB06x01xData.M_HtsB06x01)
        ds_Input.Merge(HtsNoufuListInputData.HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisai)

        ' B06x02 also goes with Kasan and Genzan detail tables, like B04. In the copy-back,
        ' however, all three are cleared through their M_ tables.
        ds_Input.Merge(HtsNoufuListInputData.HtsB06x02Data.M_HtsB06x02)
        ds_Input.Merge(HtsNoufuListInputData.HtsB06x02KasanMeisaiData.M_HtsB06x02KasanMeisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsB06x02GenzanMeisaiData.M_HtsB06x02GenzanMeisai)

        ' M_HtsB06x02x02 is a separate table from M_HtsB06x02 and has its own replacement block.
        ds_Input.Merge(HtsNoufuListInputData.HtsB06x02x02Data.M_HtsB06x02x02)

        ' B06x03 and, further down, B06x03fx01 each go with one detail table.
        ds_Input.Merge(HtsNoufuListInputData.HtsB06x03Data.M_HtsB06x03)
        ds_Input.Merge(HtsNoufuListInputData.HtsB06x03MeisaiData.M_HtsB06x03Meisai)

        ds_Input.Merge(HtsNoufuListInputData.HtsB06x03fx01Data.M_HtsB06x03fx01)
        ds_Input.Merge(HtsNoufuListInputData.HtsB06x03fx01MeisaiData.M_HtsB06x03fx01Meisai)

        ' M_HtsB06x04 goes with its detail table. The B06x07, B06x09 and B06x10 tables that follow
        ' are sent without detail tables.
        ds_Input.Merge(HtsNoufuListInputData.HtsB06x04Data.M_HtsB06x04)
        ds_Input.Merge(HtsNoufuListInputData.HtsB06x04MeisaiData.M_HtsB06x04Meisai)

        ds_Input.Merge(HtsNoufuListInputData.HtsB06x07Data.M_HtsB06x07)
        ds_Input.Merge(HtsNoufuListInputData.HtsB06x09xData.M_HtsB06x09)
        ds_Input.Merge(HtsNoufuListInputData.HtsB06x10Data.M_HtsB06x10)

        ' The two B06x11 detail tables have an x before the detail kind in their names,
        ' M_HtsB06x11xUriageMeisai and M_HtsB06x11xShikenMeisai. The lookups below use exactly
        ' these strings.
        ds_Input.Merge(HtsNoufuListInputData.HtsB06x11Data.M_HtsB06x11)
        ds_Input.Merge(HtsNoufuListInputData.HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisai)
        ' M_HtsB06x12 goes out with M_HtsB06x12Meisai2. On return, Meisai2 is brought back row by
        ' row with ImportRow, not with typed new rows.
        ds_Input.Merge(HtsNoufuListInputData.HtsB06x12Data.M_HtsB06x12)
        ds_Input.Merge(HtsNoufuListInputData.HtsB06x12Meisai2Data.M_HtsB06x12Meisai2)

        ' B06x15 and B06x23 each go with one detail table.
        ds_Input.Merge(HtsNoufuListInputData.HtsB06x15Data.M_HtsB06x15)
        ds_Input.Merge(HtsNoufuListInputData.HtsB06x15MeisaiData.M_HtsB06x15Meisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsB06x23Data.M_HtsB06x23)
        ds_Input.Merge(HtsNoufuListInputData.HtsB06x23MeisaiData.M_HtsB06x23Meisai)

        ' B06x24 is sent as three tables: the header, an f1 table and the f1 detail table.
        ds_Input.Merge(HtsNoufuListInputData.HtsB06x24Data.M_HtsB06x24)
        ds_Input.Merge(HtsNoufuListInputData.HtsB06x24f1Data.M_HtsB06x24f1)
        ds_Input.Merge(HtsNoufuListInputData.HtsB06x24f1MeisaiData.M_HtsB06x24f1Meisai)
        ' M_HtsTokubetsuKojoMeisai and M_HtsChokaKoseigakuMeisai have no header table of their own
        ' in this list. They sit between the B06 and B07 groups and keep that place in the
        ' copy-back.
        ds_Input.Merge(HtsNoufuListInputData.HtsTokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisai)

        ' B07x01, B07x03 and B07x04 are each sent with one detail table.
        ds_Input.Merge(HtsNoufuListInputData.HtsB07x01xData.M_HtsB07x01)
        ds_Input.Merge(HtsNoufuListInputData.HtsB07x01MeisaiData.M_HtsB07x01Meisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsB07x03Data.M_HtsB07x03)
        ds_Input.Merge(HtsNoufuListInputData.HtsB07x03MeisaiData.M_HtsB07x03Meisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsB07x04Data.M_HtsB07x04)
        ds_Input.Merge(HtsNoufuListInputData.HtsB07x04MeisaiData.M_HtsB07x04Meisai)

        ' M_HtsB08x01 goes with four detail tables: Renketsu, Kankei, Other and Hishihai. The
        ' copy-back replaces all five in this order.
        ds_Input.Merge(HtsNoufuListInputData.HtsB08x01Data.M_HtsB08x01)
        ds_Input.Merge(HtsNoufuListInputData.HtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsB08x01HishihaiMeisaiData.M_HtsB08x01HishihaiMeisai)

        ' The B10x08 header is reached through the x-suffixed holder HtsB10x08xData, and its
        ' detail table follows it.
        ds_Input.Merge(HtsNoufuListInputData.HtsB10x08xData.M_HtsB10x08)
        ds_Input.Merge(HtsNoufuListInputData.HtsB10x08MeisaiData.M_HtsB10x08Meisai)

        ' The B11 group is B11x01 with its detail table, B11x01x02 with its detail table, and
        ' B11x02 on its own.
        ds_Input.Merge(HtsNoufuListInputData.HtsB11x01xData.M_HtsB11x01)
        ds_Input.Merge(HtsNoufuListInputData.HtsB11x01MeisaiData.M_HtsB11x01Meisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsB11x01x02xData.M_HtsB11x01x02)
        ds_Input.Merge(HtsNoufuListInputData.HtsB11x01x02MeisaiData.M_HtsB11x01x02Meisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsB11x02xData.M_HtsB11x02)

        ' B14x02 and B14x06 each go with a detail table, and B14x09 is sent on its own.
        ds_Input.Merge(HtsNoufuListInputData.HtsB14x02xData.M_HtsB14x02)
        ds_Input.Merge(HtsNoufuListInputData.HtsB14x02MeisaiData.M_HtsB14x02Meisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsB14x06Data.M_HtsB14x06)
        ds_Input.Merge(HtsNoufuListInputData.HtsB14x06MeisaiData.M_HtsB14x06Meisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsB14x09Data.M_HtsB14x09)

        ' M_HtsB15 goes out through the HtsB15xData holder, with its detail table beside it.
        ds_Input.Merge(HtsNoufuListInputData.HtsB15xData.M_HtsB15)
        ds_Input.Merge(HtsNoufuListInputData.HtsB15MeisaiData.M_HtsB15Meisai)

        ' The B16 group runs from B16x01 to B16x10. B16x06 has two detail tables, Kinto and
        ' Ichiji, B16x08 has none, and each of the others has one.
        ds_Input.Merge(HtsNoufuListInputData.HtsB16x01xData.M_HtsB16x01)
        ds_Input.Merge(HtsNoufuListInputData.HtsB16x01MeisaiData.M_HtsB16x01Meisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsB16x02xData.M_HtsB16x02)
        ds_Input.Merge(HtsNoufuListInputData.HtsB16x02MeisaiData.M_HtsB16x02Meisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsB16x04xData.M_HtsB16x04)
        ds_Input.Merge(HtsNoufuListInputData.HtsB16x04MeisaiData.M_HtsB16x04Meisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsB16x06xData.M_HtsB16x06)
        ds_Input.Merge(HtsNoufuListInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsB16x07xData.M_HtsB16x07)
        ds_Input.Merge(HtsNoufuListInputData.HtsB16x07MeisaiData.M_HtsB16x07Meisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsB16x08xData.M_HtsB16x08)
        ds_Input.Merge(HtsNoufuListInputData.HtsB16x10xData.M_HtsB16x10)
        ds_Input.Merge(HtsNoufuListInputData.HtsB16x10MeisaiData.M_HtsB16x10Meisai)

        ' The refund and disaster tables follow the B16 group. Each is copied back by name after
        ' the B16x10 detail block, in this same order.
        ds_Input.Merge(HtsNoufuListInputData.HtsKampuSeikyushoData.M_HtsKampuSeikyusho)
        ds_Input.Merge(HtsNoufuListInputData.HtsTekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsu)
        ds_Input.Merge(HtsNoufuListInputData.HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai)
        ' The Saigai tables go in this order: the Common table, the main table, Kesson, then three
        ' header and detail pairs, Sonkin, Sonshitsu and Ekikin.
        ds_Input.Merge(HtsNoufuListInputData.HtsSaigaiKampuSeikyuCommonData.M_HtsSaigaiKampuSeikyuCommon)
        ds_Input.Merge(HtsNoufuListInputData.HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyu)
        ds_Input.Merge(HtsNoufuListInputData.HtsSaigaiKessonData.M_HtsSaigaiKesson)
        ds_Input.Merge(HtsNoufuListInputData.HtsSaigaiSonkinData.M_HtsSaigaiSonkin)
        ds_Input.Merge(HtsNoufuListInputData.HtsSaigaiSonkinMeisaiData.M_HtsSaigaiSonkinMeisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsSaigaiSonshitsuData.M_HtsSaigaiSonshitsu)
        ds_Input.Merge(HtsNoufuListInputData.HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsSaigaiEkikinData.M_HtsSaigaiEkikin)
        ds_Input.Merge(HtsNoufuListInputData.HtsSaigaiEkikinMeisaiData.M_HtsSaigaiEkikinMeisai)

        ' M_HtsChihoBasicInfo opens the C-numbered tables. Every table from here to
        ' M_HtsIryoHojinKeisansho is also replaced when the result comes back.
        ds_Input.Merge(HtsNoufuListInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo)
        ' The C06 header is reached through the HtsC06xData holder. M_HtsC06Sono2 is a separate
        ' table with its own holder and its own replacement block.
        ds_Input.Merge(HtsNoufuListInputData.HtsC06xData.M_HtsC06)
        ds_Input.Merge(HtsNoufuListInputData.HtsC06Sono2Data.M_HtsC06Sono2)
        ds_Input.Merge(HtsNoufuListInputData.HtsC06x02x05Data.M_HtsC06x02x05)
        ds_Input.Merge(HtsNoufuListInputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai)
        ' The tables under C06x05 nest several levels deep, as with C06x05x02x04 and its Zenki and
        ' Touki detail tables. Each level is its own table and is sent and replaced on its own.
        ds_Input.Merge(HtsNoufuListInputData.HtsC06x04x03xData.M_HtsC06x04x03)
        ds_Input.Merge(HtsNoufuListInputData.HtsC06x05xData.M_HtsC06x05)
        ds_Input.Merge(HtsNoufuListInputData.HtsC06x05x02xData.M_HtsC06x05x02)
        ds_Input.Merge(HtsNoufuListInputData.HtsC06x05x02x02xData.M_HtsC06x05x02x02)
        ds_Input.Merge(HtsNoufuListInputData.HtsC06x05x02x03xData.M_HtsC06x05x02x03)
        ds_Input.Merge(HtsNoufuListInputData.HtsC06x05x02x04xData.M_HtsC06x05x02x04)
        ds_Input.Merge(HtsNoufuListInputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsC06x05x03xData.M_HtsC06x05x03)
        ds_Input.Merge(HtsNoufuListInputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai)
        ' C06x05x03x02 goes with two detail tables, Hihaken and Haken.
        ds_Input.Merge(HtsNoufuListInputData.HtsC06x05x03x02xData.M_HtsC06x05x03x02)
        ds_Input.Merge(HtsNoufuListInputData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai)
        ' C06x05x04 sends Shiharai before Uketori, while C06x05x05 below sends Uketori before
        ' Shiharai. The copy-back follows each group's own order.
        ds_Input.Merge(HtsNoufuListInputData.HtsC06x05x04xData.M_HtsC06x05x04)
        ds_Input.Merge(HtsNoufuListInputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsC06x05x05xData.M_HtsC06x05x05)
        ds_Input.Merge(HtsNoufuListInputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsC06x05x06x03Data.M_HtsC06x05x06x03)
        ' C06x06 goes with Shunyu and Kojo detail tables. On return, these three are the ones
        ' cleared through their holders instead of their M_ tables.
        ds_Input.Merge(HtsNoufuListInputData.HtsC06x06Data.M_HtsC06x06)
        ds_Input.Merge(HtsNoufuListInputData.HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsC06x09xData.M_HtsC06x09)
        ds_Input.Merge(HtsNoufuListInputData.HtsC06x09MeisaiData.M_HtsC06x09Meisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsC06x11Data.M_HtsC06x11)
        ds_Input.Merge(HtsNoufuListInputData.HtsC06x11MeisaiData.M_HtsC06x11Meisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsC06x14Data.M_HtsC06x14)
        ' C07x02 has three detail tables: Meisai, Sono1Meisai and Sono2Meisai. After them,
        ' C07x02x01 and C07x02x02 each come with one detail table.
        ds_Input.Merge(HtsNoufuListInputData.HtsC07x02Data.M_HtsC07x02)
        ds_Input.Merge(HtsNoufuListInputData.HtsC07x02MeisaiData.M_HtsC07x02Meisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsC07x02x01Data.M_HtsC07x02x01)
        ds_Input.Merge(HtsNoufuListInputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsC07x02x02Data.M_HtsC07x02x02)
        ds_Input.Merge(HtsNoufuListInputData.HtsC07x02x02MeisaiData.M_HtsC07x02x02Meisai)
        ' The Seizo and HiSeizo tables beside C10 carry an x in their own names, M_HtsC10xSeizo
        ' and M_HtsC10xHiSeizo, so their holder, table and row-type names all agree.
        ds_Input.Merge(HtsNoufuListInputData.HtsC10xData.M_HtsC10)
        ds_Input.Merge(HtsNoufuListInputData.HtsC10xSeizoData.M_HtsC10xSeizo)
        ds_Input.Merge(HtsNoufuListInputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo)
        ' M_HtsC20Meisai and M_HtsC20JigyoshoMeisai are sent without any C20 header table in this
        ' list.
        ds_Input.Merge(HtsNoufuListInputData.HtsC20MeisaiData.M_HtsC20Meisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsC22x02xData.M_HtsC22x02)
        ds_Input.Merge(HtsNoufuListInputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai)
        ' The YoteiDofuken tables go as a main table, a Sono2 table and a Sono2Jiyo table, and
        ' return in that order.
        ds_Input.Merge(HtsNoufuListInputData.HtsYoteiDofukenData.M_HtsYoteiDofuken)
        ds_Input.Merge(HtsNoufuListInputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2)
        ds_Input.Merge(HtsNoufuListInputData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo)
        ' C20x03 and its detail table are reached through HtsC20x03xData and HtsC20x03xMeisaiData.
        ' In the second holder name the x sits before Meisai.
        ds_Input.Merge(HtsNoufuListInputData.HtsC20x03xData.M_HtsC20x03)
        ds_Input.Merge(HtsNoufuListInputData.HtsC20x03xMeisaiData.M_HtsC20x03Meisai)
        ' M_HtsC20x04Meisai is sent without a C20x04 header. The C20x04x02 header and its detail
        ' table follow it.
        ds_Input.Merge(HtsNoufuListInputData.HtsC20x04MeisaiData.M_HtsC20x04Meisai)
        ds_Input.Merge(HtsNoufuListInputData.HtsC20x04x02Data.M_HtsC20x04x02)
        ds_Input.Merge(HtsNoufuListInputData.HtsC20x04x02MeisaiData.M_HtsC20x04x02Meisai)
        ' M_HtsY06x04x03 and M_HtsIryoHojinKeisansho close the list of tables that come back. Of
        ' everything merged after this point, nothing is replaced on return.
        ds_Input.Merge(HtsNoufuListInputData.HtsY06x04x03Data.M_HtsY06x04x03)
        ds_Input.Merge(HtsNoufuListInputData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho)

        '2020（令和2）年度税制改正対応 税率マスター追加
        ds_Input.Merge(HtsNoufuListInputData.CmmZeiritsuShiHojinData.M_CmmZeiritsuShiHojin)
        ' These rate tables, with CmmZeiritsuShiHojin just above, go to the service for the
        ' calculation only. None of them is among the tables copied back, so the working rate
        ' tables are the same after this method as before it.
        ds_Input.Merge(HtsNoufuListInputData.CmmZeiritsuShiKintoData.M_CmmZeiritsuShiKinto)
        ' The remaining rate tables, down to M_CmmZeiritsuGaikei, are merged whole like the form
        ' tables, all of their rows included.
        ds_Input.Merge(HtsNoufuListInputData.CmmZeiritsuKenHojinData.M_CmmZeiritsuKenHojin)
        ds_Input.Merge(HtsNoufuListInputData.CmmZeiritsuKenKintoData.M_CmmZeiritsuKenKinto)
        ds_Input.Merge(HtsNoufuListInputData.CmmZeiritsuTokubetsukuKintoData.M_CmmZeiritsuTokubetsukuKinto)
        ds_Input.Merge(HtsNoufuListInputData.CmmZeiritsuGaikeiGaiData.M_CmmZeiritsuGaikeiGai)
        ds_Input.Merge(HtsNoufuListInputData.CmmZeiritsuGaikeiData.M_CmmZeiritsuGaikei)
        '計算
        ds_Result = gw.ShityoListCalc(Me.UserContext, ds_Input)

        '個別データ格納用クリア
        HtsNoufuListInputData.HtsNoufuListData.M_HtsNoufuList.Clear()

        ' Each result table is looked up by name. If ShityoListCalc returns a DataSet without
        ' one of these names, Tables(name) is Nothing and the .Rows access throws. By then
        ' every table handled before it has already been cleared and refilled, so the working
        ' data is left partly new and partly old. The Clear just above makes the result a
        ' whole replacement: a table that held 5 rows and gets 3 back ends with exactly those
        ' 3.
        Dim drHtsNoufuList As HtsNoufuListData.M_HtsNoufuListRow
        ' ItemArray fills the new row's columns by position, not by name, so each result table
        ' must list its columns in the same order as the typed working table. With 12 values
        ' for an 11-column table the assignment throws. With 10 values, the eleventh column
        ' keeps the default that NewM_HtsNoufuListRow gave it. When the result table has no
        ' rows, the loop runs from 0 To -1 and does nothing, and the working table stays empty
        ' after the Clear. Every copy block below follows these same rules.
        For i = 0 To ds_Result.Tables("M_HtsNoufuList").Rows.Count - 1
            ' NewM_HtsNoufuListRow builds a detached row with the table's schema and column
            ' defaults. The row becomes part of M_HtsNoufuList only when Rows.Add accepts it, so
            ' if the ItemArray assignment fails, the table keeps just the rows added on earlier
            ' passes.
            drHtsNoufuList = HtsNoufuListInputData.HtsNoufuListData.M_HtsNoufuList.NewM_HtsNoufuListRow
            ' The For bound is evaluated once, when the loop starts, which fixes the row count for
            ' the loop. The lookup on this line, by contrast, runs again on every pass and reads
            ' row i of the returned table.
            drHtsNoufuList.ItemArray = ds_Result.Tables("M_HtsNoufuList").Rows(i).ItemArray
            ' Rows.Add checks the working table's constraints, so a duplicate key or a null in
            ' a non-null column throws here. This table then holds only the rows added before
            ' the failing one. Rows added this way are in the Added state, whatever state they
            ' had in the result.
            HtsNoufuListInputData.HtsNoufuListData.M_HtsNoufuList.Rows.Add(drHtsNoufuList)
        Next

        ' The detail table is replaced separately from M_HtsNoufuList above. Nothing here
        ' checks that each returned detail row has a matching header row, so the result is
        ' taken exactly as it comes.
        HtsNoufuListInputData.HtsNoufuListMeisaiData.M_HtsNoufuListMeisai.Clear()

        ' Each block declares its typed row variable at method level, not inside its loop. Every
        ' such name must therefore differ from all the others in this method; this one is used
        ' only in the loop below.
        Dim drHtsNoufuListMeisai As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow
        ' When this loop starts, the header rows are already in M_HtsNoufuList. For example, a
        ' result with 1 header row and 4 detail rows leaves 1 and 4 rows in the two working
        ' tables.
        For i = 0 To ds_Result.Tables("M_HtsNoufuListMeisai").Rows.Count - 1
            drHtsNoufuListMeisai = HtsNoufuListInputData.HtsNoufuListMeisaiData.M_HtsNoufuListMeisai.NewM_HtsNoufuListMeisaiRow
            drHtsNoufuListMeisai.ItemArray = ds_Result.Tables("M_HtsNoufuListMeisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsNoufuListMeisaiData.M_HtsNoufuListMeisai.Rows.Add(drHtsNoufuListMeisai)
        Next

        ' If the M_HtsJigyoList lookup throws, M_HtsNoufuList and M_HtsNoufuListMeisai already
        ' hold returned rows. M_HtsJigyoList, which was just cleared, is left empty instead of
        ' keeping the rows that were sent.
        HtsNoufuListInputData.HtsJigyoListData.M_HtsJigyoList.Clear()

        Dim drHtsJigyoList As HtsJigyoListData.M_HtsJigyoListRow
        For i = 0 To ds_Result.Tables("M_HtsJigyoList").Rows.Count - 1
            drHtsJigyoList = HtsNoufuListInputData.HtsJigyoListData.M_HtsJigyoList.NewM_HtsJigyoListRow
            drHtsJigyoList.ItemArray = ds_Result.Tables("M_HtsJigyoList").Rows(i).ItemArray
            HtsNoufuListInputData.HtsJigyoListData.M_HtsJigyoList.Rows.Add(drHtsJigyoList)
        Next

        ' The M_HtsJigyoList detail table is refilled right after its header, the same order in
        ' which the two were merged.
        HtsNoufuListInputData.HtsJigyoListMeisaiData.M_HtsJigyoListMeisai.Clear()

        Dim drHtsJigyoListMeisai As HtsJigyoListMeisaiData.M_HtsJigyoListMeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsJigyoListMeisai").Rows.Count - 1
            drHtsJigyoListMeisai = HtsNoufuListInputData.HtsJigyoListMeisaiData.M_HtsJigyoListMeisai.NewM_HtsJigyoListMeisaiRow
            drHtsJigyoListMeisai.ItemArray = ds_Result.Tables("M_HtsJigyoListMeisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsJigyoListMeisaiData.M_HtsJigyoListMeisai.Rows.Add(drHtsJigyoListMeisai)
        Next

        ' The row count of M_HtsShityoList decides, at the end of the method, whether the
        ' detail entry is reselected. If the result returns no rows here, the reselect is
        ' skipped even when txtMeisaiNo holds a number.
        HtsNoufuListInputData.HtsShityoListData.M_HtsShityoList.Clear()

        ' Rows typed with this variable end up in M_HtsShityoList, the table whose Count the final
        ' If tests.
        Dim drHtsShityoList As HtsShityoListData.M_HtsShityoListRow
        ' If the result holds 2 rows here, i runs 0 and 1 and M_HtsShityoList ends with 2 rows, so
        ' that part of the final test passes. With 0 rows the test fails and the reselect is
        ' skipped.
        For i = 0 To ds_Result.Tables("M_HtsShityoList").Rows.Count - 1
            drHtsShityoList = HtsNoufuListInputData.HtsShityoListData.M_HtsShityoList.NewM_HtsShityoListRow
            drHtsShityoList.ItemArray = ds_Result.Tables("M_HtsShityoList").Rows(i).ItemArray
            HtsNoufuListInputData.HtsShityoListData.M_HtsShityoList.Rows.Add(drHtsShityoList)
        Next

        ' Refilled before SetHtsShityoListMeisaiPartB runs at the end, so that call sees the
        ' returned detail rows, not the ones that were sent.
        HtsNoufuListInputData.HtsShityoListMeisaiData.M_HtsShityoListMeisai.Clear()

        ' drHtsShityoListMeisai is declared just before the only loop that uses it.
        Dim drHtsShityoListMeisai As HtsShityoListMeisaiData.M_HtsShityoListMeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsShityoListMeisai").Rows.Count - 1
            drHtsShityoListMeisai = HtsNoufuListInputData.HtsShityoListMeisaiData.M_HtsShityoListMeisai.NewM_HtsShityoListMeisaiRow
            drHtsShityoListMeisai.ItemArray = ds_Result.Tables("M_HtsShityoListMeisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsShityoListMeisaiData.M_HtsShityoListMeisai.Rows.Add(drHtsShityoListMeisai)
        Next

        ' M_HtsBasicInfo is replaced as a whole, like the list tables. If the result returns no
        ' rows for it, it stays empty rather than keeping the rows that were sent.
        HtsNoufuListInputData.HtsBasicInfoData.M_HtsBasicInfo.Clear()

        Dim drHtsBasicInfo As HtsBasicInfoData.M_HtsBasicInfoRow
        For i = 0 To ds_Result.Tables("M_HtsBasicInfo").Rows.Count - 1
            drHtsBasicInfo = HtsNoufuListInputData.HtsBasicInfoData.M_HtsBasicInfo.NewM_HtsBasicInfoRow
            drHtsBasicInfo.ItemArray = ds_Result.Tables("M_HtsBasicInfo").Rows(i).ItemArray
            HtsNoufuListInputData.HtsBasicInfoData.M_HtsBasicInfo.Rows.Add(drHtsBasicInfo)
        Next

        ' M_HtsInyoKamoku is replaced next, in the position its merge line holds among the
        ' list-level tables.
        HtsNoufuListInputData.HtsInyoKamokuData.M_HtsInyoKamoku.Clear()

        Dim drHtsInyoKamoku As HtsInyoKamokuData.M_HtsInyoKamokuRow
        For i = 0 To ds_Result.Tables("M_HtsInyoKamoku").Rows.Count - 1
            drHtsInyoKamoku = HtsNoufuListInputData.HtsInyoKamokuData.M_HtsInyoKamoku.NewM_HtsInyoKamokuRow
            drHtsInyoKamoku.ItemArray = ds_Result.Tables("M_HtsInyoKamoku").Rows(i).ItemArray
            HtsNoufuListInputData.HtsInyoKamokuData.M_HtsInyoKamoku.Rows.Add(drHtsInyoKamoku)
        Next

        ' M_HtsBeppyoRelation is replaced here and M_HtsBeppyoAutoTenki right after it, following
        ' the merge order.
        HtsNoufuListInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation.Clear()

        Dim drHtsBeppyoRelation As HtsBeppyoRelationData.M_HtsBeppyoRelationRow
        For i = 0 To ds_Result.Tables("M_HtsBeppyoRelation").Rows.Count - 1
            drHtsBeppyoRelation = HtsNoufuListInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation.NewM_HtsBeppyoRelationRow
            drHtsBeppyoRelation.ItemArray = ds_Result.Tables("M_HtsBeppyoRelation").Rows(i).ItemArray
            HtsNoufuListInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation.Rows.Add(drHtsBeppyoRelation)
        Next

        ' Each block names its result table twice, once in the For bound and once in the per-row
        ' lookup. Renaming a result table means changing both strings, as here with
        ' "M_HtsBeppyoAutoTenki".
        HtsNoufuListInputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki.Clear()

        Dim drHtsBeppyoAutoTenki As HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow
        For i = 0 To ds_Result.Tables("M_HtsBeppyoAutoTenki").Rows.Count - 1
            drHtsBeppyoAutoTenki = HtsNoufuListInputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki.NewM_HtsBeppyoAutoTenkiRow
            drHtsBeppyoAutoTenki.ItemArray = ds_Result.Tables("M_HtsBeppyoAutoTenki").Rows(i).ItemArray
            HtsNoufuListInputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki.Rows.Add(drHtsBeppyoAutoTenki)
        Next

        ' M_HtsJigyoshoInfo is the last list-level table replaced. The form tables begin with the
        ' next block.
        HtsNoufuListInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Clear()

        Dim drHtsJigyoshoInfo As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow
        For i = 0 To ds_Result.Tables("M_HtsJigyoshoInfo").Rows.Count - 1
            drHtsJigyoshoInfo = HtsNoufuListInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.NewM_HtsJigyoshoInfoRow
            drHtsJigyoshoInfo.ItemArray = ds_Result.Tables("M_HtsJigyoshoInfo").Rows(i).ItemArray
            HtsNoufuListInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Rows.Add(drHtsJigyoshoInfo)
        Next
        '上場株式等に係る配当所得課税・譲渡所得課税の特例を適用する場合対応
        HtsNoufuListInputData.HtsB010CommonData.M_HtsB010Common.Clear()

        ' M_HtsB010Common is the first B-numbered table replaced, matching where it was merged.
        Dim drHtsB010Common As HtsB010CommonData.M_HtsB010CommonRow
        For i = 0 To ds_Result.Tables("M_HtsB010Common").Rows.Count - 1
            drHtsB010Common = HtsNoufuListInputData.HtsB010CommonData.M_HtsB010Common.NewM_HtsB010CommonRow
            drHtsB010Common.ItemArray = ds_Result.Tables("M_HtsB010Common").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB010CommonData.M_HtsB010Common.Rows.Add(drHtsB010Common)
        Next

        ' B01 has no detail table, so this block replaces M_HtsB01 alone, with drB01 declared
        ' directly after the Clear.
        HtsNoufuListInputData.HtsB01Data.M_HtsB01.Clear()
        Dim drB01 As HtsB01Data.M_HtsB01Row
        For i = 0 To ds_Result.Tables("M_HtsB01").Rows.Count - 1
            drB01 = HtsNoufuListInputData.HtsB01Data.M_HtsB01.NewM_HtsB01Row
            drB01.ItemArray = ds_Result.Tables("M_HtsB01").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB01Data.M_HtsB01.Rows.Add(drB01)
        Next

        ' The B02 header is cleared through HtsB02xData, the same holder its merge line used, so
        ' the table that was sent is the one emptied here.
        HtsNoufuListInputData.HtsB02xData.M_HtsB02.Clear()
        ' The holder property is HtsB02xData, but the row type comes from HtsB02Data. Several
        ' blocks below pair an x-suffixed holder with an unsuffixed row type in the same way,
        ' and renaming one does not rename the other.
        Dim drB02 As HtsB02Data.M_HtsB02Row
        ' The rows are read from ds_Result under "M_HtsB02" but written into the table under
        ' HtsB02xData. The string and the holder property do not depend on each other, so each
        ' must be kept in step with the service on its own.
        For i = 0 To ds_Result.Tables("M_HtsB02").Rows.Count - 1
            drB02 = HtsNoufuListInputData.HtsB02xData.M_HtsB02.NewM_HtsB02Row
            drB02.ItemArray = ds_Result.Tables("M_HtsB02").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB02xData.M_HtsB02.Rows.Add(drB02)
        Next

        ' The B02 detail table is refilled after the B02 header, so both hold returned rows by the
        ' end of this loop.
        HtsNoufuListInputData.HtsB02MeisaiData.M_HtsB02Meisai.Clear()
        Dim drB02Meisai As HtsB02MeisaiData.M_HtsB02MeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB02Meisai").Rows.Count - 1
            drB02Meisai = HtsNoufuListInputData.HtsB02MeisaiData.M_HtsB02Meisai.NewM_HtsB02MeisaiRow
            drB02Meisai.ItemArray = ds_Result.Tables("M_HtsB02Meisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB02MeisaiData.M_HtsB02Meisai.Rows.Add(drB02Meisai)
        Next

        ' M_HtsB03x01 is reached through the HtsB03x01xData holder, and its rows are typed from
        ' HtsB03x01Data. No detail block follows it.
        HtsNoufuListInputData.HtsB03x01xData.M_HtsB03x01.Clear()
        Dim drB03x01 As HtsB03x01Data.M_HtsB03x01Row
        For i = 0 To ds_Result.Tables("M_HtsB03x01").Rows.Count - 1
            drB03x01 = HtsNoufuListInputData.HtsB03x01xData.M_HtsB03x01.NewM_HtsB03x01Row
            drB03x01.ItemArray = ds_Result.Tables("M_HtsB03x01").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB03x01xData.M_HtsB03x01.Rows.Add(drB03x01)
        Next

        ' The B04 header is replaced first, then its Kasan and Genzan detail tables in the order
        ' they were merged.
        HtsNoufuListInputData.HtsB04xData.M_HtsB04.Clear()
        Dim drB04 As HtsB04Data.M_HtsB04Row
        For i = 0 To ds_Result.Tables("M_HtsB04").Rows.Count - 1
            drB04 = HtsNoufuListInputData.HtsB04xData.M_HtsB04.NewM_HtsB04Row
            drB04.ItemArray = ds_Result.Tables("M_HtsB04").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB04xData.M_HtsB04.Rows.Add(drB04)
        Next

        ' The B04 Kasan and Genzan detail tables are replaced one after the other, after
        ' M_HtsB04. If the Genzan copy throws, M_HtsB04 and its Kasan rows have already been
        ' replaced.
        HtsNoufuListInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.Clear()
        ' drB04KasanMeisai is declared right after its table is emptied.
        Dim drB04KasanMeisai As HtsB04KasanMeisaiData.M_HtsB04KasanMeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB04KasanMeisai").Rows.Count - 1
            drB04KasanMeisai = HtsNoufuListInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.NewM_HtsB04KasanMeisaiRow
            drB04KasanMeisai.ItemArray = ds_Result.Tables("M_HtsB04KasanMeisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.Rows.Add(drB04KasanMeisai)
        Next

        ' Clear is called on the HtsB04GenzanMeisaiData holder, not on its
        ' M_HtsB04GenzanMeisai table as the neighbouring blocks do. Whatever that call
        ' empties, M_HtsB04GenzanMeisai must be empty before the loop, or the returned rows
        ' are added on top of the old ones.
        HtsNoufuListInputData.HtsB04GenzanMeisaiData.Clear()
        ' The Genzan rows are built with NewM_HtsB04GenzanMeisaiRow on the table under the holder
        ' whose Clear was just called, and are added back to that same table.
        Dim drB04GenzanMeisai As HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB04GenzanMeisai").Rows.Count - 1
            drB04GenzanMeisai = HtsNoufuListInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.NewM_HtsB04GenzanMeisaiRow
            drB04GenzanMeisai.ItemArray = ds_Result.Tables("M_HtsB04GenzanMeisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.Rows.Add(drB04GenzanMeisai)
        Next

        ' The B05x01 header is replaced through its x-suffixed holder. Its three companion tables
        ' follow in the order they were merged.
        HtsNoufuListInputData.HtsB05x01xData.M_HtsB05x01.Clear()
        Dim drB05x01 As HtsB05x01Data.M_HtsB05x01Row
        For i = 0 To ds_Result.Tables("M_HtsB05x01").Rows.Count - 1
            drB05x01 = HtsNoufuListInputData.HtsB05x01xData.M_HtsB05x01.NewM_HtsB05x01Row
            drB05x01.ItemArray = ds_Result.Tables("M_HtsB05x01").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB05x01xData.M_HtsB05x01.Rows.Add(drB05x01)
        Next

        ' The B05x01 detail table is cleared through its M_ table, unlike the f detail table two
        ' blocks below.
        HtsNoufuListInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai.Clear()
        Dim drB05x01Meisai As HtsB05x01MeisaiData.M_HtsB05x01MeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB05x01Meisai").Rows.Count - 1
            drB05x01Meisai = HtsNoufuListInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai.NewM_HtsB05x01MeisaiRow
            drB05x01Meisai.ItemArray = ds_Result.Tables("M_HtsB05x01Meisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai.Rows.Add(drB05x01Meisai)
        Next

        ' For the f header the holder is HtsB05x01fxData, the table is M_HtsB05x01f and the row
        ' type comes from HtsB05x01fData. The extra x appears only in the holder name.
        HtsNoufuListInputData.HtsB05x01fxData.M_HtsB05x01f.Clear()
        Dim drB05x01f As HtsB05x01fData.M_HtsB05x01fRow
        For i = 0 To ds_Result.Tables("M_HtsB05x01f").Rows.Count - 1
            drB05x01f = HtsNoufuListInputData.HtsB05x01fxData.M_HtsB05x01f.NewM_HtsB05x01fRow
            drB05x01f.ItemArray = ds_Result.Tables("M_HtsB05x01f").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB05x01fxData.M_HtsB05x01f.Rows.Add(drB05x01f)
        Next

        ' Cleared through the HtsB05x01fMeisaiData holder rather than its M_HtsB05x01fMeisai
        ' table. The loop still needs that table empty first, or the returned rows are added
        ' to the old ones.
        HtsNoufuListInputData.HtsB05x01fMeisaiData.Clear()
        ' The rows declared here are added after the holder-level Clear above.
        Dim drB05x01fMeisai As HtsB05x01fMeisaiData.M_HtsB05x01fMeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB05x01fMeisai").Rows.Count - 1
            drB05x01fMeisai = HtsNoufuListInputData.HtsB05x01fMeisaiData.M_HtsB05x01fMeisai.NewM_HtsB05x01fMeisaiRow
            drB05x01fMeisai.ItemArray = ds_Result.Tables("M_HtsB05x01fMeisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB05x01fMeisaiData.M_HtsB05x01fMeisai.Rows.Add(drB05x01fMeisai)
        Next

        ' M_HtsB05x02 is replaced on its own, since no detail table was sent with it.
        HtsNoufuListInputData.HtsB05x02xData.M_HtsB05x02.Clear()
        Dim drB05x02 As HtsB05x02Data.M_HtsB05x02Row
        For i = 0 To ds_Result.Tables("M_HtsB05x02").Rows.Count - 1
            drB05x02 = HtsNoufuListInputData.HtsB05x02xData.M_HtsB05x02.NewM_HtsB05x02Row
            drB05x02.ItemArray = ds_Result.Tables("M_HtsB05x02").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB05x02xData.M_HtsB05x02.Rows.Add(drB05x02)
        Next

        ' The B06x01 header comes first, then Kobetsu, Kamben and Other. If the Other block fails,
        ' the header, Kobetsu and Kamben have already been replaced.
        HtsNoufuListInputData.HtsB06x01xData.M_HtsB06x01.Clear()
        Dim drB06x01 As HtsB06x01Data.M_HtsB06x01Row
        For i = 0 To ds_Result.Tables("M_HtsB06x01").Rows.Count - 1
            drB06x01 = HtsNoufuListInputData.HtsB06x01xData.M_HtsB06x01.NewM_HtsB06x01Row
            drB06x01.ItemArray = ds_Result.Tables("M_HtsB06x01").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB06x01xData.M_HtsB06x01.Rows.Add(drB06x01)
        Next

        ' The Kobetsu detail table is cleared through its M_ table, so the loop starts from an
        ' empty table.
        HtsNoufuListInputData.HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisai.Clear()
        Dim drB06x01Kobetsu As HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB06x01KobetsuMeisai").Rows.Count - 1
            drB06x01Kobetsu = HtsNoufuListInputData.HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisai.NewM_HtsB06x01KobetsuMeisaiRow
            drB06x01Kobetsu.ItemArray = ds_Result.Tables("M_HtsB06x01KobetsuMeisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisai.Rows.Add(drB06x01Kobetsu)
        Next

        ' The Kamben detail rows are replaced between Kobetsu and Other, the order in which the
        ' three detail tables were merged.
        HtsNoufuListInputData.HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisai.Clear()
        Dim drB06x01Kamben As HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB06x01KambenMeisai").Rows.Count - 1
            drB06x01Kamben = HtsNoufuListInputData.HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisai.NewM_HtsB06x01KambenMeisaiRow
            drB06x01Kamben.ItemArray = ds_Result.Tables("M_HtsB06x01KambenMeisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisai.Rows.Add(drB06x01Kamben)
        Next

        ' Other is the last of the three B06x01 detail tables. Once this loop ends, all four
        ' B06x01 tables hold returned rows.
        HtsNoufuListInputData.HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisai.Clear()
        Dim drB06x01Other As HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB06x01OtherMeisai").Rows.Count - 1
            drB06x01Other = HtsNoufuListInputData.HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisai.NewM_HtsB06x01OtherMeisaiRow
            drB06x01Other.ItemArray = ds_Result.Tables("M_HtsB06x01OtherMeisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisai.Rows.Add(drB06x01Other)
        Next

        ' The B06x02 holder has no x suffix. The holder, HtsB06x02Data, and the row type therefore
        ' come from the same name.
        HtsNoufuListInputData.HtsB06x02Data.M_HtsB06x02.Clear()
        Dim drB06x02 As HtsB06x02Data.M_HtsB06x02Row
        For i = 0 To ds_Result.Tables("M_HtsB06x02").Rows.Count - 1
            drB06x02 = HtsNoufuListInputData.HtsB06x02Data.M_HtsB06x02.NewM_HtsB06x02Row
            drB06x02.ItemArray = ds_Result.Tables("M_HtsB06x02").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB06x02Data.M_HtsB06x02.Rows.Add(drB06x02)
        Next

        ' The B06x02 Kasan table is cleared through its M_ table, not its holder as with B04
        ' Genzan.
        HtsNoufuListInputData.HtsB06x02KasanMeisaiData.M_HtsB06x02KasanMeisai.Clear()
        Dim drB06x02Kasan As HtsB06x02KasanMeisaiData.M_HtsB06x02KasanMeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB06x02KasanMeisai").Rows.Count - 1
            drB06x02Kasan = HtsNoufuListInputData.HtsB06x02KasanMeisaiData.M_HtsB06x02KasanMeisai.NewM_HtsB06x02KasanMeisaiRow
            drB06x02Kasan.ItemArray = ds_Result.Tables("M_HtsB06x02KasanMeisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB06x02KasanMeisaiData.M_HtsB06x02KasanMeisai.Rows.Add(drB06x02Kasan)
        Next

        ' Unlike the B04 Genzan block, the B06x02 Genzan table is emptied through
        ' M_HtsB06x02GenzanMeisai itself.
        HtsNoufuListInputData.HtsB06x02GenzanMeisaiData.M_HtsB06x02GenzanMeisai.Clear()
        Dim drB06x02Genzan As HtsB06x02GenzanMeisaiData.M_HtsB06x02GenzanMeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB06x02GenzanMeisai").Rows.Count - 1
            drB06x02Genzan = HtsNoufuListInputData.HtsB06x02GenzanMeisaiData.M_HtsB06x02GenzanMeisai.NewM_HtsB06x02GenzanMeisaiRow
            drB06x02Genzan.ItemArray = ds_Result.Tables("M_HtsB06x02GenzanMeisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB06x02GenzanMeisaiData.M_HtsB06x02GenzanMeisai.Rows.Add(drB06x02Genzan)
        Next

        ' M_HtsB06x02x02 is replaced independently of M_HtsB06x02, even though the names share a
        ' prefix.
        HtsNoufuListInputData.HtsB06x02x02Data.M_HtsB06x02x02.Clear()
        Dim drB06x02x02 As HtsB06x02x02Data.M_HtsB06x02x02Row
        For i = 0 To ds_Result.Tables("M_HtsB06x02x02").Rows.Count - 1
            drB06x02x02 = HtsNoufuListInputData.HtsB06x02x02Data.M_HtsB06x02x02.NewM_HtsB06x02x02Row
            drB06x02x02.ItemArray = ds_Result.Tables("M_HtsB06x02x02").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB06x02x02Data.M_HtsB06x02x02.Rows.Add(drB06x02x02)
        Next

        ' The B06x03 header is replaced before its detail table, as with the other header and
        ' detail pairs.
        HtsNoufuListInputData.HtsB06x03Data.M_HtsB06x03.Clear()
        Dim drB06x03 As HtsB06x03Data.M_HtsB06x03Row
        For i = 0 To ds_Result.Tables("M_HtsB06x03").Rows.Count - 1
            drB06x03 = HtsNoufuListInputData.HtsB06x03Data.M_HtsB06x03.NewM_HtsB06x03Row
            drB06x03.ItemArray = ds_Result.Tables("M_HtsB06x03").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB06x03Data.M_HtsB06x03.Rows.Add(drB06x03)
        Next

        ' With 0 returned detail rows, this loop is skipped and M_HtsB06x03Meisai stays empty even
        ' if the header block above added rows.
        HtsNoufuListInputData.HtsB06x03MeisaiData.M_HtsB06x03Meisai.Clear()
        Dim drB06x03Meisai As HtsB06x03MeisaiData.M_HtsB06x03MeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB06x03Meisai").Rows.Count - 1
            drB06x03Meisai = HtsNoufuListInputData.HtsB06x03MeisaiData.M_HtsB06x03Meisai.NewM_HtsB06x03MeisaiRow
            drB06x03Meisai.ItemArray = ds_Result.Tables("M_HtsB06x03Meisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB06x03MeisaiData.M_HtsB06x03Meisai.Rows.Add(drB06x03Meisai)
        Next

        ' The fx01 holder name, HtsB06x03fx01Data, has no trailing x, so the holder and the row
        ' type share one name.
        HtsNoufuListInputData.HtsB06x03fx01Data.M_HtsB06x03fx01.Clear()
        Dim drB06x03fx01 As HtsB06x03fx01Data.M_HtsB06x03fx01Row
        For i = 0 To ds_Result.Tables("M_HtsB06x03fx01").Rows.Count - 1
            drB06x03fx01 = HtsNoufuListInputData.HtsB06x03fx01Data.M_HtsB06x03fx01.NewM_HtsB06x03fx01Row
            drB06x03fx01.ItemArray = ds_Result.Tables("M_HtsB06x03fx01").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB06x03fx01Data.M_HtsB06x03fx01.Rows.Add(drB06x03fx01)
        Next

        ' The B06x03fx01 detail rows follow their header, in merge order.
        HtsNoufuListInputData.HtsB06x03fx01MeisaiData.M_HtsB06x03fx01Meisai.Clear()
        Dim drB06x03fx01Meisai As HtsB06x03fx01MeisaiData.M_HtsB06x03fx01MeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB06x03fx01Meisai").Rows.Count - 1
            drB06x03fx01Meisai = HtsNoufuListInputData.HtsB06x03fx01MeisaiData.M_HtsB06x03fx01Meisai.NewM_HtsB06x03fx01MeisaiRow
            drB06x03fx01Meisai.ItemArray = ds_Result.Tables("M_HtsB06x03fx01Meisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB06x03fx01MeisaiData.M_HtsB06x03fx01Meisai.Rows.Add(drB06x03fx01Meisai)
        Next

        ' B06x04 is replaced here, and its detail table in the next block.
        HtsNoufuListInputData.HtsB06x04Data.M_HtsB06x04.Clear()
        Dim drB06x04 As HtsB06x04Data.M_HtsB06x04Row
        For i = 0 To ds_Result.Tables("M_HtsB06x04").Rows.Count - 1
            drB06x04 = HtsNoufuListInputData.HtsB06x04Data.M_HtsB06x04.NewM_HtsB06x04Row
            drB06x04.ItemArray = ds_Result.Tables("M_HtsB06x04").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB06x04Data.M_HtsB06x04.Rows.Add(drB06x04)
        Next

        ' drB06x04Meisai is used only by the loop that follows it.
        HtsNoufuListInputData.HtsB06x04MeisaiData.M_HtsB06x04Meisai.Clear()
        Dim drB06x04Meisai As HtsB06x04MeisaiData.M_HtsB06x04MeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB06x04Meisai").Rows.Count - 1
            drB06x04Meisai = HtsNoufuListInputData.HtsB06x04MeisaiData.M_HtsB06x04Meisai.NewM_HtsB06x04MeisaiRow
            drB06x04Meisai.ItemArray = ds_Result.Tables("M_HtsB06x04Meisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB06x04MeisaiData.M_HtsB06x04Meisai.Rows.Add(drB06x04Meisai)
        Next

        ' The B06x07, B06x09 and B06x10 blocks each replace a single table with no detail table.
        HtsNoufuListInputData.HtsB06x07Data.M_HtsB06x07.Clear()
        ' drB06x07 is set to Nothing when declared. Each pass assigns it a new row before using
        ' it, so the initial value has no effect on the loop.
        Dim drB06x07 As HtsB06x07Data.M_HtsB06x07Row = Nothing
        For i = 0 To ds_Result.Tables("M_HtsB06x07").Rows.Count - 1
            drB06x07 = HtsNoufuListInputData.HtsB06x07Data.M_HtsB06x07.NewM_HtsB06x07Row
            drB06x07.ItemArray = ds_Result.Tables("M_HtsB06x07").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB06x07Data.M_HtsB06x07.Rows.Add(drB06x07)
        Next

        ' M_HtsB06x09 is reached through the HtsB06x09xData holder, while its rows are typed from
        ' HtsB06x09Data.
        HtsNoufuListInputData.HtsB06x09xData.M_HtsB06x09.Clear()
        Dim drB06x09 As HtsB06x09Data.M_HtsB06x09Row
        For i = 0 To ds_Result.Tables("M_HtsB06x09").Rows.Count - 1
            drB06x09 = HtsNoufuListInputData.HtsB06x09xData.M_HtsB06x09.NewM_HtsB06x09Row
            drB06x09.ItemArray = ds_Result.Tables("M_HtsB06x09").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB06x09xData.M_HtsB06x09.Rows.Add(drB06x09)
        Next

        ' M_HtsB06x10 is replaced as a single table.
        HtsNoufuListInputData.HtsB06x10Data.M_HtsB06x10.Clear()
        Dim drB06x10 As HtsB06x10Data.M_HtsB06x10Row
        For i = 0 To ds_Result.Tables("M_HtsB06x10").Rows.Count - 1
            drB06x10 = HtsNoufuListInputData.HtsB06x10Data.M_HtsB06x10.NewM_HtsB06x10Row
            drB06x10.ItemArray = ds_Result.Tables("M_HtsB06x10").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB06x10Data.M_HtsB06x10.Rows.Add(drB06x10)
        Next

        ' The B06x11 header is replaced first. Its Uriage and Shiken detail tables follow in the
        ' next two blocks.
        HtsNoufuListInputData.HtsB06x11Data.M_HtsB06x11.Clear()
        Dim drB06x11 As HtsB06x11Data.M_HtsB06x11Row
        For i = 0 To ds_Result.Tables("M_HtsB06x11").Rows.Count - 1
            drB06x11 = HtsNoufuListInputData.HtsB06x11Data.M_HtsB06x11.NewM_HtsB06x11Row
            drB06x11.ItemArray = ds_Result.Tables("M_HtsB06x11").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB06x11Data.M_HtsB06x11.Rows.Add(drB06x11)
        Next

        ' Here the x is part of the table name itself, so HtsB06x11xUriageMeisaiData,
        ' M_HtsB06x11xUriageMeisai and the row type all agree.
        HtsNoufuListInputData.HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisai.Clear()
        Dim drB06x11xUriage As HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB06x11xUriageMeisai").Rows.Count - 1
            drB06x11xUriage = HtsNoufuListInputData.HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisai.NewM_HtsB06x11xUriageMeisaiRow
            drB06x11xUriage.ItemArray = ds_Result.Tables("M_HtsB06x11xUriageMeisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisai.Rows.Add(drB06x11xUriage)
        Next

        ' The Shiken detail table is the last of the B06x11 group. A failure here leaves the
        ' header and Uriage tables already replaced.
        HtsNoufuListInputData.HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisai.Clear()
        Dim drB06x11xShiken As HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB06x11xShikenMeisai").Rows.Count - 1
            drB06x11xShiken = HtsNoufuListInputData.HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisai.NewM_HtsB06x11xShikenMeisaiRow
            drB06x11xShiken.ItemArray = ds_Result.Tables("M_HtsB06x11xShikenMeisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisai.Rows.Add(drB06x11xShiken)
        Next

        ' The B06x12 header is replaced by the usual typed copy. Its Meisai2 table uses ImportRow
        ' in the next block.
        HtsNoufuListInputData.HtsB06x12Data.M_HtsB06x12.Clear()
        Dim drB06x12 As HtsB06x12Data.M_HtsB06x12Row
        For i = 0 To ds_Result.Tables("M_HtsB06x12").Rows.Count - 1
            drB06x12 = HtsNoufuListInputData.HtsB06x12Data.M_HtsB06x12.NewM_HtsB06x12Row
            drB06x12.ItemArray = ds_Result.Tables("M_HtsB06x12").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB06x12Data.M_HtsB06x12.Rows.Add(drB06x12)
        Next

        ' M_HtsB06x12Meisai2 is emptied through its M_ table, so ImportRow adds to an empty table.
        HtsNoufuListInputData.HtsB06x12Meisai2Data.M_HtsB06x12Meisai2.Clear()
        ' No typed row variable is declared for this block, because ImportRow takes each row of
        ' the result table directly.
        For i = 0 To ds_Result.Tables("M_HtsB06x12Meisai2").Rows.Count - 1
            ' Unlike the other blocks, this one uses ImportRow, which matches columns by name
            ' and keeps the source row's state and original values instead of creating new
            ' Added rows. The column order of the returned M_HtsB06x12Meisai2 therefore does
            ' not have to match the working table.
            HtsNoufuListInputData.HtsB06x12Meisai2Data.M_HtsB06x12Meisai2.ImportRow(ds_Result.Tables("M_HtsB06x12Meisai2").Rows(i))
        Next

        ' B06x15 and its detail table are copied the usual typed way again, right after the
        ' ImportRow block.
        HtsNoufuListInputData.HtsB06x15Data.M_HtsB06x15.Clear()
        Dim drB06x15 As HtsB06x15Data.M_HtsB06x15Row
        For i = 0 To ds_Result.Tables("M_HtsB06x15").Rows.Count - 1
            drB06x15 = HtsNoufuListInputData.HtsB06x15Data.M_HtsB06x15.NewM_HtsB06x15Row
            drB06x15.ItemArray = ds_Result.Tables("M_HtsB06x15").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB06x15Data.M_HtsB06x15.Rows.Add(drB06x15)
        Next

        ' The B06x15 detail table follows its header, in merge order.
        HtsNoufuListInputData.HtsB06x15MeisaiData.M_HtsB06x15Meisai.Clear()
        Dim drB06x15Meisai As HtsB06x15MeisaiData.M_HtsB06x15MeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB06x15Meisai").Rows.Count - 1
            drB06x15Meisai = HtsNoufuListInputData.HtsB06x15MeisaiData.M_HtsB06x15Meisai.NewM_HtsB06x15MeisaiRow
            drB06x15Meisai.ItemArray = ds_Result.Tables("M_HtsB06x15Meisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB06x15MeisaiData.M_HtsB06x15Meisai.Rows.Add(drB06x15Meisai)
        Next

        ' B06x23 is replaced here, with its detail table in the next block.
        HtsNoufuListInputData.HtsB06x23Data.M_HtsB06x23.Clear()
        Dim drB06x23 As HtsB06x23Data.M_HtsB06x23Row
        For i = 0 To ds_Result.Tables("M_HtsB06x23").Rows.Count - 1
            drB06x23 = HtsNoufuListInputData.HtsB06x23Data.M_HtsB06x23.NewM_HtsB06x23Row
            drB06x23.ItemArray = ds_Result.Tables("M_HtsB06x23").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB06x23Data.M_HtsB06x23.Rows.Add(drB06x23)
        Next

        ' drB06x23Meisai rows go only into M_HtsB06x23Meisai.
        HtsNoufuListInputData.HtsB06x23MeisaiData.M_HtsB06x23Meisai.Clear()
        Dim drB06x23Meisai As HtsB06x23MeisaiData.M_HtsB06x23MeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB06x23Meisai").Rows.Count - 1
            drB06x23Meisai = HtsNoufuListInputData.HtsB06x23MeisaiData.M_HtsB06x23Meisai.NewM_HtsB06x23MeisaiRow
            drB06x23Meisai.ItemArray = ds_Result.Tables("M_HtsB06x23Meisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB06x23MeisaiData.M_HtsB06x23Meisai.Rows.Add(drB06x23Meisai)
        Next

        ' B06x24 is replaced as three tables in a row: the header, the f1 table and the f1 detail
        ' table.
        HtsNoufuListInputData.HtsB06x24Data.M_HtsB06x24.Clear()
        Dim drB06x24 As HtsB06x24Data.M_HtsB06x24Row
        For i = 0 To ds_Result.Tables("M_HtsB06x24").Rows.Count - 1
            drB06x24 = HtsNoufuListInputData.HtsB06x24Data.M_HtsB06x24.NewM_HtsB06x24Row
            drB06x24.ItemArray = ds_Result.Tables("M_HtsB06x24").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB06x24Data.M_HtsB06x24.Rows.Add(drB06x24)
        Next

        ' M_HtsB06x24f1 has its own holder, HtsB06x24f1Data, separate from the B06x24 header's
        ' holder.
        HtsNoufuListInputData.HtsB06x24f1Data.M_HtsB06x24f1.Clear()
        Dim drB06x24f1 As HtsB06x24f1Data.M_HtsB06x24f1Row
        For i = 0 To ds_Result.Tables("M_HtsB06x24f1").Rows.Count - 1
            drB06x24f1 = HtsNoufuListInputData.HtsB06x24f1Data.M_HtsB06x24f1.NewM_HtsB06x24f1Row
            drB06x24f1.ItemArray = ds_Result.Tables("M_HtsB06x24f1").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB06x24f1Data.M_HtsB06x24f1.Rows.Add(drB06x24f1)
        Next

        ' The f1 detail table is the last of the B06x24 group.
        HtsNoufuListInputData.HtsB06x24f1MeisaiData.M_HtsB06x24f1Meisai.Clear()
        Dim drB06x24f1Meisai As HtsB06x24f1MeisaiData.M_HtsB06x24f1MeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB06x24f1Meisai").Rows.Count - 1
            drB06x24f1Meisai = HtsNoufuListInputData.HtsB06x24f1MeisaiData.M_HtsB06x24f1Meisai.NewM_HtsB06x24f1MeisaiRow
            drB06x24f1Meisai.ItemArray = ds_Result.Tables("M_HtsB06x24f1Meisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB06x24f1MeisaiData.M_HtsB06x24f1Meisai.Rows.Add(drB06x24f1Meisai)
        Next

        ' M_HtsTokubetsuKojoMeisai is replaced between the B06 and B07 groups, where it was
        ' merged.
        HtsNoufuListInputData.HtsTokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisai.Clear()
        Dim drTokubetsuKojo As HtsTokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsTokubetsuKojoMeisai").Rows.Count - 1
            drTokubetsuKojo = HtsNoufuListInputData.HtsTokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisai.NewM_HtsTokubetsuKojoMeisaiRow
            drTokubetsuKojo.ItemArray = ds_Result.Tables("M_HtsTokubetsuKojoMeisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsTokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisai.Rows.Add(drTokubetsuKojo)
        Next

        ' M_HtsChokaKoseigakuMeisai is replaced right after the TokubetsuKojo table and before the
        ' B07 group.
        HtsNoufuListInputData.HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisai.Clear()
        Dim drChokaKoseigaku As HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsChokaKoseigakuMeisai").Rows.Count - 1
            drChokaKoseigaku = HtsNoufuListInputData.HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisai.NewM_HtsChokaKoseigakuMeisaiRow
            drChokaKoseigaku.ItemArray = ds_Result.Tables("M_HtsChokaKoseigakuMeisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisai.Rows.Add(drChokaKoseigaku)
        Next

        ' The B07x01 header is reached through HtsB07x01xData, while its rows are typed from
        ' HtsB07x01Data.
        HtsNoufuListInputData.HtsB07x01xData.M_HtsB07x01.Clear()
        Dim drB07x01 As HtsB07x01Data.M_HtsB07x01Row
        For i = 0 To ds_Result.Tables("M_HtsB07x01").Rows.Count - 1
            drB07x01 = HtsNoufuListInputData.HtsB07x01xData.M_HtsB07x01.NewM_HtsB07x01Row
            drB07x01.ItemArray = ds_Result.Tables("M_HtsB07x01").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB07x01xData.M_HtsB07x01.Rows.Add(drB07x01)
        Next

        ' The B07x01 detail table follows its header.
        HtsNoufuListInputData.HtsB07x01MeisaiData.M_HtsB07x01Meisai.Clear()
        Dim drB07x01Meisai As HtsB07x01MeisaiData.M_HtsB07x01MeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB07x01Meisai").Rows.Count - 1
            drB07x01Meisai = HtsNoufuListInputData.HtsB07x01MeisaiData.M_HtsB07x01Meisai.NewM_HtsB07x01MeisaiRow
            drB07x01Meisai.ItemArray = ds_Result.Tables("M_HtsB07x01Meisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB07x01MeisaiData.M_HtsB07x01Meisai.Rows.Add(drB07x01Meisai)
        Next

        ' The B07x03 holder has no x suffix, so the holder and the row type share the name
        ' HtsB07x03Data.
        HtsNoufuListInputData.HtsB07x03Data.M_HtsB07x03.Clear()
        Dim drB07x03 As HtsB07x03Data.M_HtsB07x03Row
        For i = 0 To ds_Result.Tables("M_HtsB07x03").Rows.Count - 1
            drB07x03 = HtsNoufuListInputData.HtsB07x03Data.M_HtsB07x03.NewM_HtsB07x03Row
            drB07x03.ItemArray = ds_Result.Tables("M_HtsB07x03").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB07x03Data.M_HtsB07x03.Rows.Add(drB07x03)
        Next

        ' The B07x03 detail table is replaced next.
        HtsNoufuListInputData.HtsB07x03MeisaiData.M_HtsB07x03Meisai.Clear()
        Dim drB07x03Meisai As HtsB07x03MeisaiData.M_HtsB07x03MeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB07x03Meisai").Rows.Count - 1
            drB07x03Meisai = HtsNoufuListInputData.HtsB07x03MeisaiData.M_HtsB07x03Meisai.NewM_HtsB07x03MeisaiRow
            drB07x03Meisai.ItemArray = ds_Result.Tables("M_HtsB07x03Meisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB07x03MeisaiData.M_HtsB07x03Meisai.Rows.Add(drB07x03Meisai)
        Next

        ' B07x04 is the last B07 header replaced.
        HtsNoufuListInputData.HtsB07x04Data.M_HtsB07x04.Clear()
        Dim drB07x04 As HtsB07x04Data.M_HtsB07x04Row
        For i = 0 To ds_Result.Tables("M_HtsB07x04").Rows.Count - 1
            drB07x04 = HtsNoufuListInputData.HtsB07x04Data.M_HtsB07x04.NewM_HtsB07x04Row
            drB07x04.ItemArray = ds_Result.Tables("M_HtsB07x04").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB07x04Data.M_HtsB07x04.Rows.Add(drB07x04)
        Next

        ' The B07x04 detail table closes the B07 group.
        HtsNoufuListInputData.HtsB07x04MeisaiData.M_HtsB07x04Meisai.Clear()
        Dim drB07x04Meisai As HtsB07x04MeisaiData.M_HtsB07x04MeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB07x04Meisai").Rows.Count - 1
            drB07x04Meisai = HtsNoufuListInputData.HtsB07x04MeisaiData.M_HtsB07x04Meisai.NewM_HtsB07x04MeisaiRow
            drB07x04Meisai.ItemArray = ds_Result.Tables("M_HtsB07x04Meisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB07x04MeisaiData.M_HtsB07x04Meisai.Rows.Add(drB07x04Meisai)
        Next

        ' The B08x01 header is replaced before its four detail tables.
        HtsNoufuListInputData.HtsB08x01Data.M_HtsB08x01.Clear()
        Dim drB08x01 As HtsB08x01Data.M_HtsB08x01Row
        For i = 0 To ds_Result.Tables("M_HtsB08x01").Rows.Count - 1
            drB08x01 = HtsNoufuListInputData.HtsB08x01Data.M_HtsB08x01.NewM_HtsB08x01Row
            drB08x01.ItemArray = ds_Result.Tables("M_HtsB08x01").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB08x01Data.M_HtsB08x01.Rows.Add(drB08x01)
        Next

        ' Renketsu is the first of the four B08x01 detail tables.
        HtsNoufuListInputData.HtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisai.Clear()
        Dim drB08x01Renketsu As HtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB08x01RenketsuMeisai").Rows.Count - 1
            drB08x01Renketsu = HtsNoufuListInputData.HtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisai.NewM_HtsB08x01RenketsuMeisaiRow
            drB08x01Renketsu.ItemArray = ds_Result.Tables("M_HtsB08x01RenketsuMeisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisai.Rows.Add(drB08x01Renketsu)
        Next

        ' Kankei comes second. If it throws, M_HtsB08x01 and its Renketsu rows are already
        ' replaced.
        HtsNoufuListInputData.HtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisai.Clear()
        Dim drB08x01Kankei As HtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB08x01KankeiMeisai").Rows.Count - 1
            drB08x01Kankei = HtsNoufuListInputData.HtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisai.NewM_HtsB08x01KankeiMeisaiRow
            drB08x01Kankei.ItemArray = ds_Result.Tables("M_HtsB08x01KankeiMeisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisai.Rows.Add(drB08x01Kankei)
        Next

        ' Other comes third among the B08x01 detail tables.
        HtsNoufuListInputData.HtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisai.Clear()
        Dim drB08x01Other As HtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB08x01OtherMeisai").Rows.Count - 1
            drB08x01Other = HtsNoufuListInputData.HtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisai.NewM_HtsB08x01OtherMeisaiRow
            drB08x01Other.ItemArray = ds_Result.Tables("M_HtsB08x01OtherMeisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisai.Rows.Add(drB08x01Other)
        Next

        ' Hishihai is the last B08x01 detail table. After this loop, all five B08x01 tables hold
        ' returned rows.
        HtsNoufuListInputData.HtsB08x01HishihaiMeisaiData.M_HtsB08x01HishihaiMeisai.Clear()
        Dim drB08x01HishihaiMeisai As HtsB08x01HishihaiMeisaiData.M_HtsB08x01HishihaiMeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB08x01HishihaiMeisai").Rows.Count - 1
            drB08x01HishihaiMeisai = HtsNoufuListInputData.HtsB08x01HishihaiMeisaiData.M_HtsB08x01HishihaiMeisai.NewM_HtsB08x01HishihaiMeisaiRow
            drB08x01HishihaiMeisai.ItemArray = ds_Result.Tables("M_HtsB08x01HishihaiMeisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB08x01HishihaiMeisaiData.M_HtsB08x01HishihaiMeisai.Rows.Add(drB08x01HishihaiMeisai)
        Next

        ' M_HtsB10x08 is reached through HtsB10x08xData, and its rows are typed from
        ' HtsB10x08Data.
        HtsNoufuListInputData.HtsB10x08xData.M_HtsB10x08.Clear()
        Dim drB10x08 As HtsB10x08Data.M_HtsB10x08Row
        For i = 0 To ds_Result.Tables("M_HtsB10x08").Rows.Count - 1
            drB10x08 = HtsNoufuListInputData.HtsB10x08xData.M_HtsB10x08.NewM_HtsB10x08Row
            drB10x08.ItemArray = ds_Result.Tables("M_HtsB10x08").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB10x08xData.M_HtsB10x08.Rows.Add(drB10x08)
        Next

        ' The B10x08 detail table follows its header.
        HtsNoufuListInputData.HtsB10x08MeisaiData.M_HtsB10x08Meisai.Clear()
        Dim drB10x08Meisai As HtsB10x08MeisaiData.M_HtsB10x08MeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB10x08Meisai").Rows.Count - 1
            drB10x08Meisai = HtsNoufuListInputData.HtsB10x08MeisaiData.M_HtsB10x08Meisai.NewM_HtsB10x08MeisaiRow
            drB10x08Meisai.ItemArray = ds_Result.Tables("M_HtsB10x08Meisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB10x08MeisaiData.M_HtsB10x08Meisai.Rows.Add(drB10x08Meisai)
        Next

        ' The B11x01 header is replaced through its x-suffixed holder.
        HtsNoufuListInputData.HtsB11x01xData.M_HtsB11x01.Clear()
        Dim drB11x01 As HtsB11x01Data.M_HtsB11x01Row
        For i = 0 To ds_Result.Tables("M_HtsB11x01").Rows.Count - 1
            drB11x01 = HtsNoufuListInputData.HtsB11x01xData.M_HtsB11x01.NewM_HtsB11x01Row
            drB11x01.ItemArray = ds_Result.Tables("M_HtsB11x01").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB11x01xData.M_HtsB11x01.Rows.Add(drB11x01)
        Next

        ' The B11x01 detail table follows its header.
        HtsNoufuListInputData.HtsB11x01MeisaiData.M_HtsB11x01Meisai.Clear()
        Dim drB11x01Meisai As HtsB11x01MeisaiData.M_HtsB11x01MeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB11x01Meisai").Rows.Count - 1
            drB11x01Meisai = HtsNoufuListInputData.HtsB11x01MeisaiData.M_HtsB11x01Meisai.NewM_HtsB11x01MeisaiRow
            drB11x01Meisai.ItemArray = ds_Result.Tables("M_HtsB11x01Meisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB11x01MeisaiData.M_HtsB11x01Meisai.Rows.Add(drB11x01Meisai)
        Next

        ' M_HtsB11x01x02 is a separate table from M_HtsB11x01 and is reached through
        ' HtsB11x01x02xData.
        HtsNoufuListInputData.HtsB11x01x02xData.M_HtsB11x01x02.Clear()
        Dim drB11x01x02 As HtsB11x01x02Data.M_HtsB11x01x02Row
        For i = 0 To ds_Result.Tables("M_HtsB11x01x02").Rows.Count - 1
            drB11x01x02 = HtsNoufuListInputData.HtsB11x01x02xData.M_HtsB11x01x02.NewM_HtsB11x01x02Row
            drB11x01x02.ItemArray = ds_Result.Tables("M_HtsB11x01x02").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB11x01x02xData.M_HtsB11x01x02.Rows.Add(drB11x01x02)
        Next

        ' The detail rows for B11x01x02 are replaced here.
        HtsNoufuListInputData.HtsB11x01x02MeisaiData.M_HtsB11x01x02Meisai.Clear()
        Dim drB11x01x02Meisai As HtsB11x01x02MeisaiData.M_HtsB11x01x02MeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB11x01x02Meisai").Rows.Count - 1
            drB11x01x02Meisai = HtsNoufuListInputData.HtsB11x01x02MeisaiData.M_HtsB11x01x02Meisai.NewM_HtsB11x01x02MeisaiRow
            drB11x01x02Meisai.ItemArray = ds_Result.Tables("M_HtsB11x01x02Meisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB11x01x02MeisaiData.M_HtsB11x01x02Meisai.Rows.Add(drB11x01x02Meisai)
        Next

        ' M_HtsB11x02 is replaced on its own and closes the B11 group.
        HtsNoufuListInputData.HtsB11x02xData.M_HtsB11x02.Clear()
        Dim drB11x02 As HtsB11x02Data.M_HtsB11x02Row
        For i = 0 To ds_Result.Tables("M_HtsB11x02").Rows.Count - 1
            drB11x02 = HtsNoufuListInputData.HtsB11x02xData.M_HtsB11x02.NewM_HtsB11x02Row
            drB11x02.ItemArray = ds_Result.Tables("M_HtsB11x02").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB11x02xData.M_HtsB11x02.Rows.Add(drB11x02)
        Next

        ' The B14x02 header is reached through HtsB14x02xData.
        HtsNoufuListInputData.HtsB14x02xData.M_HtsB14x02.Clear()
        Dim drB14x02 As HtsB14x02Data.M_HtsB14x02Row
        For i = 0 To ds_Result.Tables("M_HtsB14x02").Rows.Count - 1
            drB14x02 = HtsNoufuListInputData.HtsB14x02xData.M_HtsB14x02.NewM_HtsB14x02Row
            drB14x02.ItemArray = ds_Result.Tables("M_HtsB14x02").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB14x02xData.M_HtsB14x02.Rows.Add(drB14x02)
        Next

        HtsNoufuListInputData.HtsB14x02MeisaiData.M_HtsB14x02Meisai.Clear()
        ' drb14x02Meisai starts with a lower-case b. Visual Basic ignores case in names, so
        ' drB14x02Meisai would be this same variable and could not be declared again in this
        ' method.
        Dim drb14x02Meisai As HtsB14x02MeisaiData.M_HtsB14x02MeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB14x02Meisai").Rows.Count - 1
            drb14x02Meisai = HtsNoufuListInputData.HtsB14x02MeisaiData.M_HtsB14x02Meisai.NewM_HtsB14x02MeisaiRow
            drb14x02Meisai.ItemArray = ds_Result.Tables("M_HtsB14x02Meisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB14x02MeisaiData.M_HtsB14x02Meisai.Rows.Add(drb14x02Meisai)
        Next

        ' The B14x06 holder has no x suffix.
        HtsNoufuListInputData.HtsB14x06Data.M_HtsB14x06.Clear()
        Dim drB14x06 As HtsB14x06Data.M_HtsB14x06Row
        For i = 0 To ds_Result.Tables("M_HtsB14x06").Rows.Count - 1
            drB14x06 = HtsNoufuListInputData.HtsB14x06Data.M_HtsB14x06.NewM_HtsB14x06Row
            drB14x06.ItemArray = ds_Result.Tables("M_HtsB14x06").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB14x06Data.M_HtsB14x06.Rows.Add(drB14x06)
        Next

        HtsNoufuListInputData.HtsB14x06MeisaiData.M_HtsB14x06Meisai.Clear()
        ' drb14x06Meisai follows the same lower-case spelling as the B14x02 detail variable.
        Dim drb14x06Meisai As HtsB14x06MeisaiData.M_HtsB14x06MeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB14x06Meisai").Rows.Count - 1
            drb14x06Meisai = HtsNoufuListInputData.HtsB14x06MeisaiData.M_HtsB14x06Meisai.NewM_HtsB14x06MeisaiRow
            drb14x06Meisai.ItemArray = ds_Result.Tables("M_HtsB14x06Meisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB14x06MeisaiData.M_HtsB14x06Meisai.Rows.Add(drb14x06Meisai)
        Next

        ' M_HtsB14x09 is replaced on its own.
        HtsNoufuListInputData.HtsB14x09Data.M_HtsB14x09.Clear()
        ' drb14x09 differs from drB14x02 and drB14x06 in case style only. Since case is ignored,
        ' all three are still distinct names because their digits differ.
        Dim drb14x09 As HtsB14x09Data.M_HtsB14x09Row
        For i = 0 To ds_Result.Tables("M_HtsB14x09").Rows.Count - 1
            drb14x09 = HtsNoufuListInputData.HtsB14x09Data.M_HtsB14x09.NewM_HtsB14x09Row
            drb14x09.ItemArray = ds_Result.Tables("M_HtsB14x09").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB14x09Data.M_HtsB14x09.Rows.Add(drb14x09)
        Next

        ' M_HtsB15 is reached through HtsB15xData, and its rows are typed from HtsB15Data.
        HtsNoufuListInputData.HtsB15xData.M_HtsB15.Clear()
        Dim drB15 As HtsB15Data.M_HtsB15Row
        For i = 0 To ds_Result.Tables("M_HtsB15").Rows.Count - 1
            drB15 = HtsNoufuListInputData.HtsB15xData.M_HtsB15.NewM_HtsB15Row
            drB15.ItemArray = ds_Result.Tables("M_HtsB15").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB15xData.M_HtsB15.Rows.Add(drB15)
        Next

        ' The B15 detail table follows its header.
        HtsNoufuListInputData.HtsB15MeisaiData.M_HtsB15Meisai.Clear()
        Dim drB15Meisai As HtsB15MeisaiData.M_HtsB15MeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB15Meisai").Rows.Count - 1
            drB15Meisai = HtsNoufuListInputData.HtsB15MeisaiData.M_HtsB15Meisai.NewM_HtsB15MeisaiRow
            drB15Meisai.ItemArray = ds_Result.Tables("M_HtsB15Meisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB15MeisaiData.M_HtsB15Meisai.Rows.Add(drB15Meisai)
        Next

        ' The B16 group starts here. Each of its headers is reached through an x-suffixed holder
        ' such as HtsB16x01xData.
        HtsNoufuListInputData.HtsB16x01xData.M_HtsB16x01.Clear()
        Dim drB16x01 As HtsB16x01Data.M_HtsB16x01Row
        For i = 0 To ds_Result.Tables("M_HtsB16x01").Rows.Count - 1
            drB16x01 = HtsNoufuListInputData.HtsB16x01xData.M_HtsB16x01.NewM_HtsB16x01Row
            drB16x01.ItemArray = ds_Result.Tables("M_HtsB16x01").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB16x01xData.M_HtsB16x01.Rows.Add(drB16x01)
        Next

        HtsNoufuListInputData.HtsB16x01MeisaiData.M_HtsB16x01Meisai.Clear()
        ' From here most B16 row variables start with drb. The holders and table names keep their
        ' upper-case B.
        Dim drb16x01Meisai As HtsB16x01MeisaiData.M_HtsB16x01MeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB16x01Meisai").Rows.Count - 1
            drb16x01Meisai = HtsNoufuListInputData.HtsB16x01MeisaiData.M_HtsB16x01Meisai.NewM_HtsB16x01MeisaiRow
            drb16x01Meisai.ItemArray = ds_Result.Tables("M_HtsB16x01Meisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB16x01MeisaiData.M_HtsB16x01Meisai.Rows.Add(drb16x01Meisai)
        Next

        ' The B16x02 header is replaced here.
        HtsNoufuListInputData.HtsB16x02xData.M_HtsB16x02.Clear()
        Dim drb16x02 As HtsB16x02Data.M_HtsB16x02Row
        For i = 0 To ds_Result.Tables("M_HtsB16x02").Rows.Count - 1
            drb16x02 = HtsNoufuListInputData.HtsB16x02xData.M_HtsB16x02.NewM_HtsB16x02Row
            drb16x02.ItemArray = ds_Result.Tables("M_HtsB16x02").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB16x02xData.M_HtsB16x02.Rows.Add(drb16x02)
        Next

        ' The B16x02 detail table follows its header.
        HtsNoufuListInputData.HtsB16x02MeisaiData.M_HtsB16x02Meisai.Clear()
        Dim drb16x02Meisai As HtsB16x02MeisaiData.M_HtsB16x02MeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB16x02Meisai").Rows.Count - 1
            drb16x02Meisai = HtsNoufuListInputData.HtsB16x02MeisaiData.M_HtsB16x02Meisai.NewM_HtsB16x02MeisaiRow
            drb16x02Meisai.ItemArray = ds_Result.Tables("M_HtsB16x02Meisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB16x02MeisaiData.M_HtsB16x02Meisai.Rows.Add(drb16x02Meisai)
        Next

        ' The B16x04 header is replaced here.
        HtsNoufuListInputData.HtsB16x04xData.M_HtsB16x04.Clear()
        Dim drb16x04 As HtsB16x04Data.M_HtsB16x04Row
        For i = 0 To ds_Result.Tables("M_HtsB16x04").Rows.Count - 1
            drb16x04 = HtsNoufuListInputData.HtsB16x04xData.M_HtsB16x04.NewM_HtsB16x04Row
            drb16x04.ItemArray = ds_Result.Tables("M_HtsB16x04").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB16x04xData.M_HtsB16x04.Rows.Add(drb16x04)
        Next

        ' The B16x04 detail table follows its header.
        HtsNoufuListInputData.HtsB16x04MeisaiData.M_HtsB16x04Meisai.Clear()
        Dim drb16x04Meisai As HtsB16x04MeisaiData.M_HtsB16x04MeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB16x04Meisai").Rows.Count - 1
            drb16x04Meisai = HtsNoufuListInputData.HtsB16x04MeisaiData.M_HtsB16x04Meisai.NewM_HtsB16x04MeisaiRow
            drb16x04Meisai.ItemArray = ds_Result.Tables("M_HtsB16x04Meisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB16x04MeisaiData.M_HtsB16x04Meisai.Rows.Add(drb16x04Meisai)
        Next

        ' B16x06 is replaced before its two detail tables, Kinto and Ichiji.
        HtsNoufuListInputData.HtsB16x06xData.M_HtsB16x06.Clear()
        Dim drb16x06 As HtsB16x06Data.M_HtsB16x06Row
        For i = 0 To ds_Result.Tables("M_HtsB16x06").Rows.Count - 1
            drb16x06 = HtsNoufuListInputData.HtsB16x06xData.M_HtsB16x06.NewM_HtsB16x06Row
            drb16x06.ItemArray = ds_Result.Tables("M_HtsB16x06").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB16x06xData.M_HtsB16x06.Rows.Add(drb16x06)
        Next

        ' The Kinto detail table is the first of the two B16x06 detail tables.
        HtsNoufuListInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.Clear()
        Dim drb16x06Kinto As HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB16x06KintoMeisai").Rows.Count - 1
            drb16x06Kinto = HtsNoufuListInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.NewM_HtsB16x06KintoMeisaiRow
            drb16x06Kinto.ItemArray = ds_Result.Tables("M_HtsB16x06KintoMeisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.Rows.Add(drb16x06Kinto)
        Next

        ' The Ichiji detail table is the second. If it throws, the B16x06 header and Kinto rows
        ' have already been replaced.
        HtsNoufuListInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.Clear()
        Dim drb16x06Ichiji As HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB16x06IchijiMeisai").Rows.Count - 1
            drb16x06Ichiji = HtsNoufuListInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.NewM_HtsB16x06IchijiMeisaiRow
            drb16x06Ichiji.ItemArray = ds_Result.Tables("M_HtsB16x06IchijiMeisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.Rows.Add(drb16x06Ichiji)
        Next

        ' The B16x07 header is replaced here.
        HtsNoufuListInputData.HtsB16x07xData.M_HtsB16x07.Clear()
        Dim drb16x07 As HtsB16x07Data.M_HtsB16x07Row
        For i = 0 To ds_Result.Tables("M_HtsB16x07").Rows.Count - 1
            drb16x07 = HtsNoufuListInputData.HtsB16x07xData.M_HtsB16x07.NewM_HtsB16x07Row
            drb16x07.ItemArray = ds_Result.Tables("M_HtsB16x07").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB16x07xData.M_HtsB16x07.Rows.Add(drb16x07)
        Next

        ' The B16x07 detail table follows its header.
        HtsNoufuListInputData.HtsB16x07MeisaiData.M_HtsB16x07Meisai.Clear()
        Dim drb16x07Meisai As HtsB16x07MeisaiData.M_HtsB16x07MeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB16x07Meisai").Rows.Count - 1
            drb16x07Meisai = HtsNoufuListInputData.HtsB16x07MeisaiData.M_HtsB16x07Meisai.NewM_HtsB16x07MeisaiRow
            drb16x07Meisai.ItemArray = ds_Result.Tables("M_HtsB16x07Meisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB16x07MeisaiData.M_HtsB16x07Meisai.Rows.Add(drb16x07Meisai)
        Next

        ' M_HtsB16x08 has no detail table and is replaced on its own.
        HtsNoufuListInputData.HtsB16x08xData.M_HtsB16x08.Clear()
        Dim drb16x08 As HtsB16x08Data.M_HtsB16x08Row
        For i = 0 To ds_Result.Tables("M_HtsB16x08").Rows.Count - 1
            drb16x08 = HtsNoufuListInputData.HtsB16x08xData.M_HtsB16x08.NewM_HtsB16x08Row
            drb16x08.ItemArray = ds_Result.Tables("M_HtsB16x08").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB16x08xData.M_HtsB16x08.Rows.Add(drb16x08)
        Next

        ' B16x10 is the last B16 header.
        HtsNoufuListInputData.HtsB16x10xData.M_HtsB16x10.Clear()
        Dim drb16x10 As HtsB16x10Data.M_HtsB16x10Row
        For i = 0 To ds_Result.Tables("M_HtsB16x10").Rows.Count - 1
            drb16x10 = HtsNoufuListInputData.HtsB16x10xData.M_HtsB16x10.NewM_HtsB16x10Row
            drb16x10.ItemArray = ds_Result.Tables("M_HtsB16x10").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB16x10xData.M_HtsB16x10.Rows.Add(drb16x10)
        Next

        ' The B16x10 detail table closes the B16 group. The refund and disaster tables come next.
        HtsNoufuListInputData.HtsB16x10MeisaiData.M_HtsB16x10Meisai.Clear()
        Dim drb16x10Meisai As HtsB16x10MeisaiData.M_HtsB16x10MeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsB16x10Meisai").Rows.Count - 1
            drb16x10Meisai = HtsNoufuListInputData.HtsB16x10MeisaiData.M_HtsB16x10Meisai.NewM_HtsB16x10MeisaiRow
            drb16x10Meisai.ItemArray = ds_Result.Tables("M_HtsB16x10Meisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsB16x10MeisaiData.M_HtsB16x10Meisai.Rows.Add(drb16x10Meisai)
        Next

        ' M_HtsKampuSeikyusho is replaced as a single table.
        HtsNoufuListInputData.HtsKampuSeikyushoData.M_HtsKampuSeikyusho.Clear()
        Dim drHtsKampuSeikyusho As HtsKampuSeikyushoData.M_HtsKampuSeikyushoRow
        For i = 0 To ds_Result.Tables("M_HtsKampuSeikyusho").Rows.Count - 1
            drHtsKampuSeikyusho = HtsNoufuListInputData.HtsKampuSeikyushoData.M_HtsKampuSeikyusho.NewM_HtsKampuSeikyushoRow
            drHtsKampuSeikyusho.ItemArray = ds_Result.Tables("M_HtsKampuSeikyusho").Rows(i).ItemArray
            HtsNoufuListInputData.HtsKampuSeikyushoData.M_HtsKampuSeikyusho.Rows.Add(drHtsKampuSeikyusho)
        Next

        ' M_HtsTekiyogakuMeisaiKyotsu is replaced before M_HtsTekiyogakuMeisaiMeisai, in merge
        ' order.
        HtsNoufuListInputData.HtsTekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsu.Clear()
        Dim drHtsTekiyogakuMeisaiKyotsu As HtsTekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsuRow
        For i = 0 To ds_Result.Tables("M_HtsTekiyogakuMeisaiKyotsu").Rows.Count - 1
            drHtsTekiyogakuMeisaiKyotsu = HtsNoufuListInputData.HtsTekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsu.NewM_HtsTekiyogakuMeisaiKyotsuRow
            drHtsTekiyogakuMeisaiKyotsu.ItemArray = ds_Result.Tables("M_HtsTekiyogakuMeisaiKyotsu").Rows(i).ItemArray
            HtsNoufuListInputData.HtsTekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsu.Rows.Add(drHtsTekiyogakuMeisaiKyotsu)
        Next

        ' M_HtsTekiyogakuMeisaiMeisai follows the Kyotsu table.
        HtsNoufuListInputData.HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.Clear()
        Dim drHtsTekiyogakuMeisaiMeisai As HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsTekiyogakuMeisaiMeisai").Rows.Count - 1
            drHtsTekiyogakuMeisaiMeisai = HtsNoufuListInputData.HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.NewM_HtsTekiyogakuMeisaiMeisaiRow
            drHtsTekiyogakuMeisaiMeisai.ItemArray = ds_Result.Tables("M_HtsTekiyogakuMeisaiMeisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.Rows.Add(drHtsTekiyogakuMeisaiMeisai)
        Next

        ' The Saigai Common table is the first of the Saigai group replaced.
        HtsNoufuListInputData.HtsSaigaiKampuSeikyuCommonData.M_HtsSaigaiKampuSeikyuCommon.Clear()
        Dim drHtsSaigaiKampuSeikyuCommon As HtsSaigaiKampuSeikyuCommonData.M_HtsSaigaiKampuSeikyuCommonRow
        For i = 0 To ds_Result.Tables("M_HtsSaigaiKampuSeikyuCommon").Rows.Count - 1
            drHtsSaigaiKampuSeikyuCommon = HtsNoufuListInputData.HtsSaigaiKampuSeikyuCommonData.M_HtsSaigaiKampuSeikyuCommon.NewM_HtsSaigaiKampuSeikyuCommonRow
            drHtsSaigaiKampuSeikyuCommon.ItemArray = ds_Result.Tables("M_HtsSaigaiKampuSeikyuCommon").Rows(i).ItemArray
            HtsNoufuListInputData.HtsSaigaiKampuSeikyuCommonData.M_HtsSaigaiKampuSeikyuCommon.Rows.Add(drHtsSaigaiKampuSeikyuCommon)
        Next

        ' M_HtsSaigaiKampuSeikyu is replaced after the Common table.
        HtsNoufuListInputData.HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyu.Clear()
        Dim drHtsSaigaiKampuSeikyu As HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyuRow
        For i = 0 To ds_Result.Tables("M_HtsSaigaiKampuSeikyu").Rows.Count - 1
            drHtsSaigaiKampuSeikyu = HtsNoufuListInputData.HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyu.NewM_HtsSaigaiKampuSeikyuRow
            drHtsSaigaiKampuSeikyu.ItemArray = ds_Result.Tables("M_HtsSaigaiKampuSeikyu").Rows(i).ItemArray
            HtsNoufuListInputData.HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyu.Rows.Add(drHtsSaigaiKampuSeikyu)
        Next

        ' M_HtsSaigaiKesson has no detail table here.
        HtsNoufuListInputData.HtsSaigaiKessonData.M_HtsSaigaiKesson.Clear()
        Dim drHtsSaigaiKesson As HtsSaigaiKessonData.M_HtsSaigaiKessonRow
        For i = 0 To ds_Result.Tables("M_HtsSaigaiKesson").Rows.Count - 1
            drHtsSaigaiKesson = HtsNoufuListInputData.HtsSaigaiKessonData.M_HtsSaigaiKesson.NewM_HtsSaigaiKessonRow
            drHtsSaigaiKesson.ItemArray = ds_Result.Tables("M_HtsSaigaiKesson").Rows(i).ItemArray
            HtsNoufuListInputData.HtsSaigaiKessonData.M_HtsSaigaiKesson.Rows.Add(drHtsSaigaiKesson)
        Next

        ' The Sonkin header is replaced before its detail table.
        HtsNoufuListInputData.HtsSaigaiSonkinData.M_HtsSaigaiSonkin.Clear()
        Dim drHtsSaigaiSonkin As HtsSaigaiSonkinData.M_HtsSaigaiSonkinRow
        For i = 0 To ds_Result.Tables("M_HtsSaigaiSonkin").Rows.Count - 1
            drHtsSaigaiSonkin = HtsNoufuListInputData.HtsSaigaiSonkinData.M_HtsSaigaiSonkin.NewM_HtsSaigaiSonkinRow
            drHtsSaigaiSonkin.ItemArray = ds_Result.Tables("M_HtsSaigaiSonkin").Rows(i).ItemArray
            HtsNoufuListInputData.HtsSaigaiSonkinData.M_HtsSaigaiSonkin.Rows.Add(drHtsSaigaiSonkin)
        Next

        ' The Sonkin detail table follows its header.
        HtsNoufuListInputData.HtsSaigaiSonkinMeisaiData.M_HtsSaigaiSonkinMeisai.Clear()
        Dim drHtsSaigaiSonkinMeisai As HtsSaigaiSonkinMeisaiData.M_HtsSaigaiSonkinMeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsSaigaiSonkinMeisai").Rows.Count - 1
            drHtsSaigaiSonkinMeisai = HtsNoufuListInputData.HtsSaigaiSonkinMeisaiData.M_HtsSaigaiSonkinMeisai.NewM_HtsSaigaiSonkinMeisaiRow
            drHtsSaigaiSonkinMeisai.ItemArray = ds_Result.Tables("M_HtsSaigaiSonkinMeisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsSaigaiSonkinMeisaiData.M_HtsSaigaiSonkinMeisai.Rows.Add(drHtsSaigaiSonkinMeisai)
        Next

        ' The Sonshitsu header is replaced before its detail table.
        HtsNoufuListInputData.HtsSaigaiSonshitsuData.M_HtsSaigaiSonshitsu.Clear()
        Dim drHtsSaigaiSonshitsu As HtsSaigaiSonshitsuData.M_HtsSaigaiSonshitsuRow
        For i = 0 To ds_Result.Tables("M_HtsSaigaiSonshitsu").Rows.Count - 1
            drHtsSaigaiSonshitsu = HtsNoufuListInputData.HtsSaigaiSonshitsuData.M_HtsSaigaiSonshitsu.NewM_HtsSaigaiSonshitsuRow
            drHtsSaigaiSonshitsu.ItemArray = ds_Result.Tables("M_HtsSaigaiSonshitsu").Rows(i).ItemArray
            HtsNoufuListInputData.HtsSaigaiSonshitsuData.M_HtsSaigaiSonshitsu.Rows.Add(drHtsSaigaiSonshitsu)
        Next

        ' The Sonshitsu detail table follows its header.
        HtsNoufuListInputData.HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisai.Clear()
        Dim drHtsSaigaiSonshitsuMeisai As HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsSaigaiSonshitsuMeisai").Rows.Count - 1
            drHtsSaigaiSonshitsuMeisai = HtsNoufuListInputData.HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisai.NewM_HtsSaigaiSonshitsuMeisaiRow
            drHtsSaigaiSonshitsuMeisai.ItemArray = ds_Result.Tables("M_HtsSaigaiSonshitsuMeisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisai.Rows.Add(drHtsSaigaiSonshitsuMeisai)
        Next

        ' The Ekikin header is the last Saigai header.
        HtsNoufuListInputData.HtsSaigaiEkikinData.M_HtsSaigaiEkikin.Clear()
        Dim drHtsSaigaiEkikin As HtsSaigaiEkikinData.M_HtsSaigaiEkikinRow
        For i = 0 To ds_Result.Tables("M_HtsSaigaiEkikin").Rows.Count - 1
            drHtsSaigaiEkikin = HtsNoufuListInputData.HtsSaigaiEkikinData.M_HtsSaigaiEkikin.NewM_HtsSaigaiEkikinRow
            drHtsSaigaiEkikin.ItemArray = ds_Result.Tables("M_HtsSaigaiEkikin").Rows(i).ItemArray
            HtsNoufuListInputData.HtsSaigaiEkikinData.M_HtsSaigaiEkikin.Rows.Add(drHtsSaigaiEkikin)
        Next

        ' The Ekikin detail table closes the Saigai group.
        HtsNoufuListInputData.HtsSaigaiEkikinMeisaiData.M_HtsSaigaiEkikinMeisai.Clear()
        Dim drHtsSaigaiEkikinMeisai As HtsSaigaiEkikinMeisaiData.M_HtsSaigaiEkikinMeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsSaigaiEkikinMeisai").Rows.Count - 1
            drHtsSaigaiEkikinMeisai = HtsNoufuListInputData.HtsSaigaiEkikinMeisaiData.M_HtsSaigaiEkikinMeisai.NewM_HtsSaigaiEkikinMeisaiRow
            drHtsSaigaiEkikinMeisai.ItemArray = ds_Result.Tables("M_HtsSaigaiEkikinMeisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsSaigaiEkikinMeisaiData.M_HtsSaigaiEkikinMeisai.Rows.Add(drHtsSaigaiEkikinMeisai)
        Next

        ' The copy-back order follows the merge order. When every table is returned, the order
        ' does not change the outcome; it only decides how far the replacement gets if a
        ' lookup or an Add throws.
        HtsNoufuListInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Clear()
        ' drChihoBasicInfo is used only by the M_HtsChihoBasicInfo loop, the first C-numbered
        ' block.
        Dim drChihoBasicInfo As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow
        For i = 0 To ds_Result.Tables("M_HtsChihoBasicInfo").Rows.Count - 1
            drChihoBasicInfo = HtsNoufuListInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.NewM_HtsChihoBasicInfoRow
            drChihoBasicInfo.ItemArray = ds_Result.Tables("M_HtsChihoBasicInfo").Rows(i).ItemArray
            HtsNoufuListInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Rows.Add(drChihoBasicInfo)
        Next

        ' The C06 header is reached through HtsC06xData, while its rows are typed from HtsC06Data.
        HtsNoufuListInputData.HtsC06xData.M_HtsC06.Clear()
        Dim drHtsC06 As HtsC06Data.M_HtsC06Row
        For i = 0 To ds_Result.Tables("M_HtsC06").Rows.Count - 1
            drHtsC06 = HtsNoufuListInputData.HtsC06xData.M_HtsC06.NewM_HtsC06Row
            drHtsC06.ItemArray = ds_Result.Tables("M_HtsC06").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC06xData.M_HtsC06.Rows.Add(drHtsC06)
        Next

        ' M_HtsC06Sono2 has its own holder and is replaced separately from M_HtsC06.
        HtsNoufuListInputData.HtsC06Sono2Data.M_HtsC06Sono2.Clear()
        Dim drHtsC06Sono2 As HtsC06Sono2Data.M_HtsC06Sono2Row
        For i = 0 To ds_Result.Tables("M_HtsC06Sono2").Rows.Count - 1
            drHtsC06Sono2 = HtsNoufuListInputData.HtsC06Sono2Data.M_HtsC06Sono2.NewM_HtsC06Sono2Row
            drHtsC06Sono2.ItemArray = ds_Result.Tables("M_HtsC06Sono2").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC06Sono2Data.M_HtsC06Sono2.Rows.Add(drHtsC06Sono2)
        Next

        ' C06x02x05 is replaced here, with its detail table in the next block.
        HtsNoufuListInputData.HtsC06x02x05Data.M_HtsC06x02x05.Clear()
        Dim drC06x02x05 As HtsC06x02x05Data.M_HtsC06x02x05Row
        For i = 0 To ds_Result.Tables("M_HtsC06x02x05").Rows.Count - 1
            drC06x02x05 = HtsNoufuListInputData.HtsC06x02x05Data.M_HtsC06x02x05.NewM_HtsC06x02x05Row
            drC06x02x05.ItemArray = ds_Result.Tables("M_HtsC06x02x05").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC06x02x05Data.M_HtsC06x02x05.Rows.Add(drC06x02x05)
        Next

        ' The C06x02x05 detail table follows its header.
        HtsNoufuListInputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.Clear()
        Dim drC06x02x05Meisai As HtsC06x02x05MeisaiData.M_HtsC06x02x05MeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsC06x02x05Meisai").Rows.Count - 1
            drC06x02x05Meisai = HtsNoufuListInputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.NewM_HtsC06x02x05MeisaiRow
            drC06x02x05Meisai.ItemArray = ds_Result.Tables("M_HtsC06x02x05Meisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.Rows.Add(drC06x02x05Meisai)
        Next

        ' M_HtsC06x04x03 is reached through HtsC06x04x03xData and has no detail table.
        HtsNoufuListInputData.HtsC06x04x03xData.M_HtsC06x04x03.Clear()
        Dim drC06x04x03 As HtsC06x04x03Data.M_HtsC06x04x03Row
        For i = 0 To ds_Result.Tables("M_HtsC06x04x03").Rows.Count - 1
            drC06x04x03 = HtsNoufuListInputData.HtsC06x04x03xData.M_HtsC06x04x03.NewM_HtsC06x04x03Row
            drC06x04x03.ItemArray = ds_Result.Tables("M_HtsC06x04x03").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC06x04x03xData.M_HtsC06x04x03.Rows.Add(drC06x04x03)
        Next

        ' M_HtsC06x05 is replaced before the nested C06x05 tables that follow.
        HtsNoufuListInputData.HtsC06x05xData.M_HtsC06x05.Clear()
        Dim drC06x05 As HtsC06x05Data.M_HtsC06x05Row
        For i = 0 To ds_Result.Tables("M_HtsC06x05").Rows.Count - 1
            drC06x05 = HtsNoufuListInputData.HtsC06x05xData.M_HtsC06x05.NewM_HtsC06x05Row
            drC06x05.ItemArray = ds_Result.Tables("M_HtsC06x05").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC06x05xData.M_HtsC06x05.Rows.Add(drC06x05)
        Next

        ' C06x05x02 and its nested tables are replaced level by level, each from its own result
        ' table.
        HtsNoufuListInputData.HtsC06x05x02xData.M_HtsC06x05x02.Clear()
        Dim drC06x05x02 As HtsC06x05x02Data.M_HtsC06x05x02Row
        For i = 0 To ds_Result.Tables("M_HtsC06x05x02").Rows.Count - 1
            drC06x05x02 = HtsNoufuListInputData.HtsC06x05x02xData.M_HtsC06x05x02.NewM_HtsC06x05x02Row
            drC06x05x02.ItemArray = ds_Result.Tables("M_HtsC06x05x02").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC06x05x02xData.M_HtsC06x05x02.Rows.Add(drC06x05x02)
        Next

        ' The C06x05x02x02 table comes after its parent level.
        HtsNoufuListInputData.HtsC06x05x02x02xData.M_HtsC06x05x02x02.Clear()
        Dim drC06x05x02x02 As HtsC06x05x02x02Data.M_HtsC06x05x02x02Row
        For i = 0 To ds_Result.Tables("M_HtsC06x05x02x02").Rows.Count - 1
            drC06x05x02x02 = HtsNoufuListInputData.HtsC06x05x02x02xData.M_HtsC06x05x02x02.NewM_HtsC06x05x02x02Row
            drC06x05x02x02.ItemArray = ds_Result.Tables("M_HtsC06x05x02x02").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC06x05x02x02xData.M_HtsC06x05x02x02.Rows.Add(drC06x05x02x02)
        Next

        ' The C06x05x02x03 table comes next.
        HtsNoufuListInputData.HtsC06x05x02x03xData.M_HtsC06x05x02x03.Clear()
        Dim drC06x05x02x03 As HtsC06x05x02x03Data.M_HtsC06x05x02x03Row
        For i = 0 To ds_Result.Tables("M_HtsC06x05x02x03").Rows.Count - 1
            drC06x05x02x03 = HtsNoufuListInputData.HtsC06x05x02x03xData.M_HtsC06x05x02x03.NewM_HtsC06x05x02x03Row
            drC06x05x02x03.ItemArray = ds_Result.Tables("M_HtsC06x05x02x03").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC06x05x02x03xData.M_HtsC06x05x02x03.Rows.Add(drC06x05x02x03)
        Next

        ' C06x05x02x04 is replaced before its Zenki and Touki detail tables.
        HtsNoufuListInputData.HtsC06x05x02x04xData.M_HtsC06x05x02x04.Clear()
        Dim drC06x05x02x04 As HtsC06x05x02x04Data.M_HtsC06x05x02x04Row
        For i = 0 To ds_Result.Tables("M_HtsC06x05x02x04").Rows.Count - 1
            drC06x05x02x04 = HtsNoufuListInputData.HtsC06x05x02x04xData.M_HtsC06x05x02x04.NewM_HtsC06x05x02x04Row
            drC06x05x02x04.ItemArray = ds_Result.Tables("M_HtsC06x05x02x04").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC06x05x02x04xData.M_HtsC06x05x02x04.Rows.Add(drC06x05x02x04)
        Next

        ' The Zenki detail table is the first of the two C06x05x02x04 detail tables.
        HtsNoufuListInputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai.Clear()
        Dim drC06x05x02x04Zenki As HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsC06x05x02x04ZenkiMeisai").Rows.Count - 1
            drC06x05x02x04Zenki = HtsNoufuListInputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai.NewM_HtsC06x05x02x04ZenkiMeisaiRow
            drC06x05x02x04Zenki.ItemArray = ds_Result.Tables("M_HtsC06x05x02x04ZenkiMeisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai.Rows.Add(drC06x05x02x04Zenki)
        Next

        ' The Touki detail table is the second.
        HtsNoufuListInputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai.Clear()
        Dim drC06x05x02x04Touki As HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsC06x05x02x04ToukiMeisai").Rows.Count - 1
            drC06x05x02x04Touki = HtsNoufuListInputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai.NewM_HtsC06x05x02x04ToukiMeisaiRow
            drC06x05x02x04Touki.ItemArray = ds_Result.Tables("M_HtsC06x05x02x04ToukiMeisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai.Rows.Add(drC06x05x02x04Touki)
        Next

        ' C06x05x03 is replaced here, with its detail table in the next block.
        HtsNoufuListInputData.HtsC06x05x03xData.M_HtsC06x05x03.Clear()
        Dim drC06x05x03 As HtsC06x05x03Data.M_HtsC06x05x03Row
        For i = 0 To ds_Result.Tables("M_HtsC06x05x03").Rows.Count - 1
            drC06x05x03 = HtsNoufuListInputData.HtsC06x05x03xData.M_HtsC06x05x03.NewM_HtsC06x05x03Row
            drC06x05x03.ItemArray = ds_Result.Tables("M_HtsC06x05x03").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC06x05x03xData.M_HtsC06x05x03.Rows.Add(drC06x05x03)
        Next

        ' The C06x05x03 detail table follows its header.
        HtsNoufuListInputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai.Clear()
        Dim drC06x05x03Meisai As HtsC06x05x03MeisaiData.M_HtsC06x05x03MeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsC06x05x03Meisai").Rows.Count - 1
            drC06x05x03Meisai = HtsNoufuListInputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai.NewM_HtsC06x05x03MeisaiRow
            drC06x05x03Meisai.ItemArray = ds_Result.Tables("M_HtsC06x05x03Meisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai.Rows.Add(drC06x05x03Meisai)
        Next

        ' C06x05x03x02 is replaced before its Hihaken and Haken detail tables.
        HtsNoufuListInputData.HtsC06x05x03x02xData.M_HtsC06x05x03x02.Clear()
        Dim drC06x05x03x02 As HtsC06x05x03x02Data.M_HtsC06x05x03x02Row
        For i = 0 To ds_Result.Tables("M_HtsC06x05x03x02").Rows.Count - 1
            drC06x05x03x02 = HtsNoufuListInputData.HtsC06x05x03x02xData.M_HtsC06x05x03x02.NewM_HtsC06x05x03x02Row
            drC06x05x03x02.ItemArray = ds_Result.Tables("M_HtsC06x05x03x02").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC06x05x03x02xData.M_HtsC06x05x03x02.Rows.Add(drC06x05x03x02)
        Next

        ' The Hihaken detail table comes first, as in the merge order.
        HtsNoufuListInputData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai.Clear()
        Dim drC06x05x03x02Hihaken As HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsC06x05x03x02HihakenMeisai").Rows.Count - 1
            drC06x05x03x02Hihaken = HtsNoufuListInputData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai.NewM_HtsC06x05x03x02HihakenMeisaiRow
            drC06x05x03x02Hihaken.ItemArray = ds_Result.Tables("M_HtsC06x05x03x02HihakenMeisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai.Rows.Add(drC06x05x03x02Hihaken)
        Next

        ' The Haken detail table follows Hihaken.
        HtsNoufuListInputData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai.Clear()
        Dim drC06x05x03x02Haken As HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsC06x05x03x02HakenMeisai").Rows.Count - 1
            drC06x05x03x02Haken = HtsNoufuListInputData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai.NewM_HtsC06x05x03x02HakenMeisaiRow
            drC06x05x03x02Haken.ItemArray = ds_Result.Tables("M_HtsC06x05x03x02HakenMeisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai.Rows.Add(drC06x05x03x02Haken)
        Next

        ' C06x05x04 is replaced before its Shiharai and Uketori detail tables.
        HtsNoufuListInputData.HtsC06x05x04xData.M_HtsC06x05x04.Clear()
        Dim drC06x05x04 As HtsC06x05x04Data.M_HtsC06x05x04Row
        For i = 0 To ds_Result.Tables("M_HtsC06x05x04").Rows.Count - 1
            drC06x05x04 = HtsNoufuListInputData.HtsC06x05x04xData.M_HtsC06x05x04.NewM_HtsC06x05x04Row
            drC06x05x04.ItemArray = ds_Result.Tables("M_HtsC06x05x04").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC06x05x04xData.M_HtsC06x05x04.Rows.Add(drC06x05x04)
        Next

        ' For C06x05x04, Shiharai is replaced before Uketori.
        HtsNoufuListInputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai.Clear()
        Dim drC06x05x04Shiharai As HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsC06x05x04ShiharaiMeisai").Rows.Count - 1
            drC06x05x04Shiharai = HtsNoufuListInputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai.NewM_HtsC06x05x04ShiharaiMeisaiRow
            drC06x05x04Shiharai.ItemArray = ds_Result.Tables("M_HtsC06x05x04ShiharaiMeisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai.Rows.Add(drC06x05x04Shiharai)
        Next

        ' Uketori comes second for C06x05x04, the reverse of the C06x05x05 order below.
        HtsNoufuListInputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai.Clear()
        Dim drC06x05x04Uketori As HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsC06x05x04UketoriMeisai").Rows.Count - 1
            drC06x05x04Uketori = HtsNoufuListInputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai.NewM_HtsC06x05x04UketoriMeisaiRow
            drC06x05x04Uketori.ItemArray = ds_Result.Tables("M_HtsC06x05x04UketoriMeisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai.Rows.Add(drC06x05x04Uketori)
        Next

        ' C06x05x05 is replaced before its detail tables.
        HtsNoufuListInputData.HtsC06x05x05xData.M_HtsC06x05x05.Clear()
        Dim drC06x05x05 As HtsC06x05x05Data.M_HtsC06x05x05Row
        For i = 0 To ds_Result.Tables("M_HtsC06x05x05").Rows.Count - 1
            drC06x05x05 = HtsNoufuListInputData.HtsC06x05x05xData.M_HtsC06x05x05.NewM_HtsC06x05x05Row
            drC06x05x05.ItemArray = ds_Result.Tables("M_HtsC06x05x05").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC06x05x05xData.M_HtsC06x05x05.Rows.Add(drC06x05x05)
        Next

        ' For C06x05x05, Uketori is replaced first.
        HtsNoufuListInputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai.Clear()
        Dim drC06x05x05Uketori As HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsC06x05x05UketoriMeisai").Rows.Count - 1
            drC06x05x05Uketori = HtsNoufuListInputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai.NewM_HtsC06x05x05UketoriMeisaiRow
            drC06x05x05Uketori.ItemArray = ds_Result.Tables("M_HtsC06x05x05UketoriMeisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai.Rows.Add(drC06x05x05Uketori)
        Next

        ' Shiharai comes second for C06x05x05.
        HtsNoufuListInputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai.Clear()
        Dim drC06x05x05Shiharai As HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsC06x05x05ShiharaiMeisai").Rows.Count - 1
            drC06x05x05Shiharai = HtsNoufuListInputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai.NewM_HtsC06x05x05ShiharaiMeisaiRow
            drC06x05x05Shiharai.ItemArray = ds_Result.Tables("M_HtsC06x05x05ShiharaiMeisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai.Rows.Add(drC06x05x05Shiharai)
        Next

        ' M_HtsC06x05x06x03 has no detail table and closes the C06x05 tables.
        HtsNoufuListInputData.HtsC06x05x06x03Data.M_HtsC06x05x06x03.Clear()
        ' As with drB06x07, the Nothing initialiser is overwritten on each pass before the
        ' variable is used.
        Dim drC06x05x06x03 As HtsC06x05x06x03Data.M_HtsC06x05x06x03Row = Nothing
        For i = 0 To ds_Result.Tables("M_HtsC06x05x06x03").Rows.Count - 1
            drC06x05x06x03 = HtsNoufuListInputData.HtsC06x05x06x03Data.M_HtsC06x05x06x03.NewM_HtsC06x05x06x03Row
            drC06x05x06x03.ItemArray = ds_Result.Tables("M_HtsC06x05x06x03").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC06x05x06x03Data.M_HtsC06x05x06x03.Rows.Add(drC06x05x06x03)
        Next

        ' Like the B04 Genzan block, this block and the next two clear through the holder
        ' instead of through the M_ table. Each loop still relies on its table being empty
        ' when it starts, or returned rows pile onto the old ones.
        HtsNoufuListInputData.HtsC06x06Data.Clear()
        ' The C06x06 rows are added to M_HtsC06x06 under the holder cleared just above.
        Dim drC06x06 As HtsC06x06Data.M_HtsC06x06Row
        For i = 0 To ds_Result.Tables("M_HtsC06x06").Rows.Count - 1
            drC06x06 = HtsNoufuListInputData.HtsC06x06Data.M_HtsC06x06.NewM_HtsC06x06Row
            drC06x06.ItemArray = ds_Result.Tables("M_HtsC06x06").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC06x06Data.M_HtsC06x06.Rows.Add(drC06x06)
        Next

        ' Cleared through the HtsC06x06ShunyuMeisaiData holder. M_HtsC06x06ShunyuMeisai has to
        ' be empty before the loop below.
        HtsNoufuListInputData.HtsC06x06ShunyuMeisaiData.Clear()
        ' The Shunyu rows go into M_HtsC06x06ShunyuMeisai under the holder cleared just above.
        Dim drC06x06Shunyu As HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsC06x06ShunyuMeisai").Rows.Count - 1
            drC06x06Shunyu = HtsNoufuListInputData.HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisai.NewM_HtsC06x06ShunyuMeisaiRow
            drC06x06Shunyu.ItemArray = ds_Result.Tables("M_HtsC06x06ShunyuMeisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisai.Rows.Add(drC06x06Shunyu)
        Next

        ' Cleared through the HtsC06x06KojoMeisaiData holder. M_HtsC06x06KojoMeisai has to be
        ' empty before the loop below.
        HtsNoufuListInputData.HtsC06x06KojoMeisaiData.Clear()
        ' The Kojo rows go into M_HtsC06x06KojoMeisai under the holder cleared just above.
        Dim drC06x06Kojo As HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsC06x06KojoMeisai").Rows.Count - 1
            drC06x06Kojo = HtsNoufuListInputData.HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisai.NewM_HtsC06x06KojoMeisaiRow
            drC06x06Kojo.ItemArray = ds_Result.Tables("M_HtsC06x06KojoMeisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisai.Rows.Add(drC06x06Kojo)
        Next

        ' The C06x09 header is reached through HtsC06x09xData.
        HtsNoufuListInputData.HtsC06x09xData.M_HtsC06x09.Clear()
        Dim drC06x09 As HtsC06x09Data.M_HtsC06x09Row
        For i = 0 To ds_Result.Tables("M_HtsC06x09").Rows.Count - 1
            drC06x09 = HtsNoufuListInputData.HtsC06x09xData.M_HtsC06x09.NewM_HtsC06x09Row
            drC06x09.ItemArray = ds_Result.Tables("M_HtsC06x09").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC06x09xData.M_HtsC06x09.Rows.Add(drC06x09)
        Next

        ' The C06x09 detail table follows its header.
        HtsNoufuListInputData.HtsC06x09MeisaiData.M_HtsC06x09Meisai.Clear()
        Dim drC06x09Meisai As HtsC06x09MeisaiData.M_HtsC06x09MeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsC06x09Meisai").Rows.Count - 1
            drC06x09Meisai = HtsNoufuListInputData.HtsC06x09MeisaiData.M_HtsC06x09Meisai.NewM_HtsC06x09MeisaiRow
            drC06x09Meisai.ItemArray = ds_Result.Tables("M_HtsC06x09Meisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC06x09MeisaiData.M_HtsC06x09Meisai.Rows.Add(drC06x09Meisai)
        Next

        ' C06x11 is replaced before its detail table.
        HtsNoufuListInputData.HtsC06x11Data.M_HtsC06x11.Clear()
        Dim drC06x11 As HtsC06x11Data.M_HtsC06x11Row
        For i = 0 To ds_Result.Tables("M_HtsC06x11").Rows.Count - 1
            drC06x11 = HtsNoufuListInputData.HtsC06x11Data.M_HtsC06x11.NewM_HtsC06x11Row
            drC06x11.ItemArray = ds_Result.Tables("M_HtsC06x11").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC06x11Data.M_HtsC06x11.Rows.Add(drC06x11)
        Next

        ' The C06x11 detail table follows its header.
        HtsNoufuListInputData.HtsC06x11MeisaiData.M_HtsC06x11Meisai.Clear()
        Dim drC06x11Meisai As HtsC06x11MeisaiData.M_HtsC06x11MeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsC06x11Meisai").Rows.Count - 1
            drC06x11Meisai = HtsNoufuListInputData.HtsC06x11MeisaiData.M_HtsC06x11Meisai.NewM_HtsC06x11MeisaiRow
            drC06x11Meisai.ItemArray = ds_Result.Tables("M_HtsC06x11Meisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC06x11MeisaiData.M_HtsC06x11Meisai.Rows.Add(drC06x11Meisai)
        Next

        ' M_HtsC06x14 has no detail table.
        HtsNoufuListInputData.HtsC06x14Data.M_HtsC06x14.Clear()
        Dim drC06x14 As HtsC06x14Data.M_HtsC06x14Row
        For i = 0 To ds_Result.Tables("M_HtsC06x14").Rows.Count - 1
            drC06x14 = HtsNoufuListInputData.HtsC06x14Data.M_HtsC06x14.NewM_HtsC06x14Row
            drC06x14.ItemArray = ds_Result.Tables("M_HtsC06x14").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC06x14Data.M_HtsC06x14.Rows.Add(drC06x14)
        Next

        ' C07x02 is replaced before its three detail tables.
        HtsNoufuListInputData.HtsC07x02Data.M_HtsC07x02.Clear()
        Dim drC07x02 As HtsC07x02Data.M_HtsC07x02Row
        For i = 0 To ds_Result.Tables("M_HtsC07x02").Rows.Count - 1
            drC07x02 = HtsNoufuListInputData.HtsC07x02Data.M_HtsC07x02.NewM_HtsC07x02Row
            drC07x02.ItemArray = ds_Result.Tables("M_HtsC07x02").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC07x02Data.M_HtsC07x02.Rows.Add(drC07x02)
        Next

        ' Meisai is the first of the three C07x02 detail tables.
        HtsNoufuListInputData.HtsC07x02MeisaiData.M_HtsC07x02Meisai.Clear()
        Dim drC07x02Meisai As HtsC07x02MeisaiData.M_HtsC07x02MeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsC07x02Meisai").Rows.Count - 1
            drC07x02Meisai = HtsNoufuListInputData.HtsC07x02MeisaiData.M_HtsC07x02Meisai.NewM_HtsC07x02MeisaiRow
            drC07x02Meisai.ItemArray = ds_Result.Tables("M_HtsC07x02Meisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC07x02MeisaiData.M_HtsC07x02Meisai.Rows.Add(drC07x02Meisai)
        Next

        ' Sono1Meisai is the second C07x02 detail table.
        HtsNoufuListInputData.HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai.Clear()
        Dim drC07x02Sono1Meisai As HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1MeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsC07x02Sono1Meisai").Rows.Count - 1
            drC07x02Sono1Meisai = HtsNoufuListInputData.HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai.NewM_HtsC07x02Sono1MeisaiRow
            drC07x02Sono1Meisai.ItemArray = ds_Result.Tables("M_HtsC07x02Sono1Meisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai.Rows.Add(drC07x02Sono1Meisai)
        Next

        ' Sono2Meisai is the third. After this loop, all four C07x02 tables hold returned rows.
        HtsNoufuListInputData.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai.Clear()
        Dim drC07x02Sono2Meisai As HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2MeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsC07x02Sono2Meisai").Rows.Count - 1
            drC07x02Sono2Meisai = HtsNoufuListInputData.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai.NewM_HtsC07x02Sono2MeisaiRow
            drC07x02Sono2Meisai.ItemArray = ds_Result.Tables("M_HtsC07x02Sono2Meisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai.Rows.Add(drC07x02Sono2Meisai)
        Next

        ' C07x02x01 is replaced with its own detail table in the next block.
        HtsNoufuListInputData.HtsC07x02x01Data.M_HtsC07x02x01.Clear()
        Dim drC07x02x01 As HtsC07x02x01Data.M_HtsC07x02x01Row
        For i = 0 To ds_Result.Tables("M_HtsC07x02x01").Rows.Count - 1
            drC07x02x01 = HtsNoufuListInputData.HtsC07x02x01Data.M_HtsC07x02x01.NewM_HtsC07x02x01Row
            drC07x02x01.ItemArray = ds_Result.Tables("M_HtsC07x02x01").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC07x02x01Data.M_HtsC07x02x01.Rows.Add(drC07x02x01)
        Next

        ' The C07x02x01 detail table follows its header.
        HtsNoufuListInputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.Clear()
        Dim drC07x02x01Meisai As HtsC07x02x01MeisaiData.M_HtsC07x02x01MeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsC07x02x01Meisai").Rows.Count - 1
            drC07x02x01Meisai = HtsNoufuListInputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.NewM_HtsC07x02x01MeisaiRow
            drC07x02x01Meisai.ItemArray = ds_Result.Tables("M_HtsC07x02x01Meisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.Rows.Add(drC07x02x01Meisai)
        Next

        ' C07x02x02 is replaced with its own detail table in the next block.
        HtsNoufuListInputData.HtsC07x02x02Data.M_HtsC07x02x02.Clear()
        Dim drC07x02x02 As HtsC07x02x02Data.M_HtsC07x02x02Row
        For i = 0 To ds_Result.Tables("M_HtsC07x02x02").Rows.Count - 1
            drC07x02x02 = HtsNoufuListInputData.HtsC07x02x02Data.M_HtsC07x02x02.NewM_HtsC07x02x02Row
            drC07x02x02.ItemArray = ds_Result.Tables("M_HtsC07x02x02").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC07x02x02Data.M_HtsC07x02x02.Rows.Add(drC07x02x02)
        Next

        ' The C07x02x02 detail table closes the C07 group.
        HtsNoufuListInputData.HtsC07x02x02MeisaiData.M_HtsC07x02x02Meisai.Clear()
        Dim drC07x02x02Meisai As HtsC07x02x02MeisaiData.M_HtsC07x02x02MeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsC07x02x02Meisai").Rows.Count - 1
            drC07x02x02Meisai = HtsNoufuListInputData.HtsC07x02x02MeisaiData.M_HtsC07x02x02Meisai.NewM_HtsC07x02x02MeisaiRow
            drC07x02x02Meisai.ItemArray = ds_Result.Tables("M_HtsC07x02x02Meisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC07x02x02MeisaiData.M_HtsC07x02x02Meisai.Rows.Add(drC07x02x02Meisai)
        Next

        ' M_HtsC10 is reached through HtsC10xData, while its rows are typed from HtsC10Data.
        HtsNoufuListInputData.HtsC10xData.M_HtsC10.Clear()
        Dim drC10 As HtsC10Data.M_HtsC10Row
        For i = 0 To ds_Result.Tables("M_HtsC10").Rows.Count - 1
            drC10 = HtsNoufuListInputData.HtsC10xData.M_HtsC10.NewM_HtsC10Row
            drC10.ItemArray = ds_Result.Tables("M_HtsC10").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC10xData.M_HtsC10.Rows.Add(drC10)
        Next

        ' For Seizo, the holder HtsC10xSeizoData, the table M_HtsC10xSeizo and the row type all
        ' carry the same x, so nothing differs between them.
        HtsNoufuListInputData.HtsC10xSeizoData.M_HtsC10xSeizo.Clear()
        Dim drC10xSeizo As HtsC10xSeizoData.M_HtsC10xSeizoRow
        For i = 0 To ds_Result.Tables("M_HtsC10xSeizo").Rows.Count - 1
            drC10xSeizo = HtsNoufuListInputData.HtsC10xSeizoData.M_HtsC10xSeizo.NewM_HtsC10xSeizoRow
            drC10xSeizo.ItemArray = ds_Result.Tables("M_HtsC10xSeizo").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC10xSeizoData.M_HtsC10xSeizo.Rows.Add(drC10xSeizo)
        Next

        ' The HiSeizo table is named the same way as Seizo.
        HtsNoufuListInputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo.Clear()
        Dim drC10xHiSeizo As HtsC10xHiSeizoData.M_HtsC10xHiSeizoRow
        For i = 0 To ds_Result.Tables("M_HtsC10xHiSeizo").Rows.Count - 1
            drC10xHiSeizo = HtsNoufuListInputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo.NewM_HtsC10xHiSeizoRow
            drC10xHiSeizo.ItemArray = ds_Result.Tables("M_HtsC10xHiSeizo").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo.Rows.Add(drC10xHiSeizo)
        Next

        ' M_HtsC20Meisai is replaced without a C20 header table before it.
        HtsNoufuListInputData.HtsC20MeisaiData.M_HtsC20Meisai.Clear()
        Dim drC20Meisai As HtsC20MeisaiData.M_HtsC20MeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsC20Meisai").Rows.Count - 1
            drC20Meisai = HtsNoufuListInputData.HtsC20MeisaiData.M_HtsC20Meisai.NewM_HtsC20MeisaiRow
            drC20Meisai.ItemArray = ds_Result.Tables("M_HtsC20Meisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC20MeisaiData.M_HtsC20Meisai.Rows.Add(drC20Meisai)
        Next

        ' M_HtsC20JigyoshoMeisai follows the C20Meisai table.
        HtsNoufuListInputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.Clear()
        Dim drC20JigyoshoMeisai As HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsC20JigyoshoMeisai").Rows.Count - 1
            drC20JigyoshoMeisai = HtsNoufuListInputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.NewM_HtsC20JigyoshoMeisaiRow
            drC20JigyoshoMeisai.ItemArray = ds_Result.Tables("M_HtsC20JigyoshoMeisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.Rows.Add(drC20JigyoshoMeisai)
        Next

        ' The C22x02 header is reached through HtsC22x02xData.
        HtsNoufuListInputData.HtsC22x02xData.M_HtsC22x02.Clear()
        Dim drC22x02 As HtsC22x02Data.M_HtsC22x02Row
        For i = 0 To ds_Result.Tables("M_HtsC22x02").Rows.Count - 1
            drC22x02 = HtsNoufuListInputData.HtsC22x02xData.M_HtsC22x02.NewM_HtsC22x02Row
            drC22x02.ItemArray = ds_Result.Tables("M_HtsC22x02").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC22x02xData.M_HtsC22x02.Rows.Add(drC22x02)
        Next

        ' The C22x02 detail table follows its header.
        HtsNoufuListInputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai.Clear()
        Dim drC22x02Meisai As HtsC22x02MeisaiData.M_HtsC22x02MeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsC22x02Meisai").Rows.Count - 1
            drC22x02Meisai = HtsNoufuListInputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai.NewM_HtsC22x02MeisaiRow
            drC22x02Meisai.ItemArray = ds_Result.Tables("M_HtsC22x02Meisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai.Rows.Add(drC22x02Meisai)
        Next

        ' The YoteiDofuken main table is replaced first in its group.
        HtsNoufuListInputData.HtsYoteiDofukenData.M_HtsYoteiDofuken.Clear()
        Dim drYoteiDofuken As HtsYoteiDofukenData.M_HtsYoteiDofukenRow
        For i = 0 To ds_Result.Tables("M_HtsYoteiDofuken").Rows.Count - 1
            drYoteiDofuken = HtsNoufuListInputData.HtsYoteiDofukenData.M_HtsYoteiDofuken.NewM_HtsYoteiDofukenRow
            drYoteiDofuken.ItemArray = ds_Result.Tables("M_HtsYoteiDofuken").Rows(i).ItemArray
            HtsNoufuListInputData.HtsYoteiDofukenData.M_HtsYoteiDofuken.Rows.Add(drYoteiDofuken)
        Next

        ' The Sono2 table comes second.
        HtsNoufuListInputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2.Clear()
        Dim drYoteiDofukenSono2 As HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2Row
        For i = 0 To ds_Result.Tables("M_HtsYoteiDofukenSono2").Rows.Count - 1
            drYoteiDofukenSono2 = HtsNoufuListInputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2.NewM_HtsYoteiDofukenSono2Row
            drYoteiDofukenSono2.ItemArray = ds_Result.Tables("M_HtsYoteiDofukenSono2").Rows(i).ItemArray
            HtsNoufuListInputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2.Rows.Add(drYoteiDofukenSono2)
        Next

        ' The Sono2Jiyo table comes third and closes the YoteiDofuken group.
        HtsNoufuListInputData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo.Clear()
        Dim drYoteiDofukenSono2Jiyo As HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2JiyoRow
        For i = 0 To ds_Result.Tables("M_HtsYoteiDofukenSono2Jiyo").Rows.Count - 1
            drYoteiDofukenSono2Jiyo = HtsNoufuListInputData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo.NewM_HtsYoteiDofukenSono2JiyoRow
            drYoteiDofukenSono2Jiyo.ItemArray = ds_Result.Tables("M_HtsYoteiDofukenSono2Jiyo").Rows(i).ItemArray
            HtsNoufuListInputData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo.Rows.Add(drYoteiDofukenSono2Jiyo)
        Next

        ' The C20x03 header is reached through HtsC20x03xData.
        HtsNoufuListInputData.HtsC20x03xData.M_HtsC20x03.Clear()
        Dim drC20x03 As HtsC20x03Data.M_HtsC20x03Row
        For i = 0 To ds_Result.Tables("M_HtsC20x03").Rows.Count - 1
            drC20x03 = HtsNoufuListInputData.HtsC20x03xData.M_HtsC20x03.NewM_HtsC20x03Row
            drC20x03.ItemArray = ds_Result.Tables("M_HtsC20x03").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC20x03xData.M_HtsC20x03.Rows.Add(drC20x03)
        Next

        ' Here the x sits before Meisai in the holder name HtsC20x03xMeisaiData, while the row
        ' type is HtsC20x03MeisaiData.
        HtsNoufuListInputData.HtsC20x03xMeisaiData.M_HtsC20x03Meisai.Clear()
        ' drC20x03Meisai is typed from HtsC20x03MeisaiData but filled through
        ' HtsC20x03xMeisaiData, which holds M_HtsC20x03Meisai.
        Dim drC20x03Meisai As HtsC20x03MeisaiData.M_HtsC20x03MeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsC20x03Meisai").Rows.Count - 1
            drC20x03Meisai = HtsNoufuListInputData.HtsC20x03xMeisaiData.M_HtsC20x03Meisai.NewM_HtsC20x03MeisaiRow
            drC20x03Meisai.ItemArray = ds_Result.Tables("M_HtsC20x03Meisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC20x03xMeisaiData.M_HtsC20x03Meisai.Rows.Add(drC20x03Meisai)
        Next

        ' M_HtsC20x04Meisai is replaced without a C20x04 header table.
        HtsNoufuListInputData.HtsC20x04MeisaiData.M_HtsC20x04Meisai.Clear()
        Dim drC20x04Meisai As HtsC20x04MeisaiData.M_HtsC20x04MeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsC20x04Meisai").Rows.Count - 1
            drC20x04Meisai = HtsNoufuListInputData.HtsC20x04MeisaiData.M_HtsC20x04Meisai.NewM_HtsC20x04MeisaiRow
            drC20x04Meisai.ItemArray = ds_Result.Tables("M_HtsC20x04Meisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC20x04MeisaiData.M_HtsC20x04Meisai.Rows.Add(drC20x04Meisai)
        Next

        ' C20x04x02 is replaced before its detail table.
        HtsNoufuListInputData.HtsC20x04x02Data.M_HtsC20x04x02.Clear()
        Dim drC20x04x02 As HtsC20x04x02Data.M_HtsC20x04x02Row
        For i = 0 To ds_Result.Tables("M_HtsC20x04x02").Rows.Count - 1
            drC20x04x02 = HtsNoufuListInputData.HtsC20x04x02Data.M_HtsC20x04x02.NewM_HtsC20x04x02Row
            drC20x04x02.ItemArray = ds_Result.Tables("M_HtsC20x04x02").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC20x04x02Data.M_HtsC20x04x02.Rows.Add(drC20x04x02)
        Next

        ' The C20x04x02 detail table follows its header.
        HtsNoufuListInputData.HtsC20x04x02MeisaiData.M_HtsC20x04x02Meisai.Clear()
        Dim drC20x04x02Meisai As HtsC20x04x02MeisaiData.M_HtsC20x04x02MeisaiRow
        For i = 0 To ds_Result.Tables("M_HtsC20x04x02Meisai").Rows.Count - 1
            drC20x04x02Meisai = HtsNoufuListInputData.HtsC20x04x02MeisaiData.M_HtsC20x04x02Meisai.NewM_HtsC20x04x02MeisaiRow
            drC20x04x02Meisai.ItemArray = ds_Result.Tables("M_HtsC20x04x02Meisai").Rows(i).ItemArray
            HtsNoufuListInputData.HtsC20x04x02MeisaiData.M_HtsC20x04x02Meisai.Rows.Add(drC20x04x02Meisai)
        Next

        ' M_HtsY06x04x03 is replaced as a single table.
        HtsNoufuListInputData.HtsY06x04x03Data.M_HtsY06x04x03.Clear()
        Dim drY06x04x03 As HtsY06x04x03Data.M_HtsY06x04x03Row
        For i = 0 To ds_Result.Tables("M_HtsY06x04x03").Rows.Count - 1
            drY06x04x03 = HtsNoufuListInputData.HtsY06x04x03Data.M_HtsY06x04x03.NewM_HtsY06x04x03Row
            drY06x04x03.ItemArray = ds_Result.Tables("M_HtsY06x04x03").Rows(i).ItemArray
            HtsNoufuListInputData.HtsY06x04x03Data.M_HtsY06x04x03.Rows.Add(drY06x04x03)
        Next

        ' M_HtsIryoHojinKeisansho was the last table merged before the rate tables and is the last
        ' one replaced.
        HtsNoufuListInputData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho.Clear()
        Dim drIryoHojinKeisansho As HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisanshoRow
        For i = 0 To ds_Result.Tables("M_HtsIryoHojinKeisansho").Rows.Count - 1
            drIryoHojinKeisansho = HtsNoufuListInputData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho.NewM_HtsIryoHojinKeisanshoRow
            ' If this last assignment throws, SetData is never reached. Every earlier table has
            ' already been replaced, but the page is not redrawn from them.
            drIryoHojinKeisansho.ItemArray = ds_Result.Tables("M_HtsIryoHojinKeisansho").Rows(i).ItemArray
            ' This is the last table replaced. SetData runs only after every block above has
            ' finished, so the page is redrawn from a full set of returned tables rather than
            ' a mix of old and new ones.
            HtsNoufuListInputData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho.Rows.Add(drIryoHojinKeisansho)
        Next
        ''★サービスマネージャへの接続がここまで★
        SetData()

        '明細データがあれば
        If HtsNoufuListInputData.HtsShityoListData.M_HtsShityoList.Count > 0 AndAlso txtMeisaiNo.Text <> "" Then
            ' Reached only when the list has at least one row and txtMeisaiNo is not empty.
            ' CInt rounds to even: "3" gives 3, "2.5" gives 2 and "3.5" gives 4. Text that is
            ' not a number throws InvalidCastException. This call comes after SetData and
            ' after every table was replaced, so it runs against tables that already hold the
            ' returned rows.
            Me.SetHtsShityoListMeisaiPartB(CInt(txtMeisaiNo.Text))
        End If
    End Sub

#End Region

End Class
