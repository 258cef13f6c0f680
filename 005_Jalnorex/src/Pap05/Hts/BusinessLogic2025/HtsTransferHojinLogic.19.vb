' Resets the working data of HtsTransferHojinLogic in one step. ClearAllTable hands the same
' HtsTransferHojinLogicResultData instance, in a fixed order, to each of a long run of Clear
' methods, then returns that instance to its caller. These calls share nothing through this
' function except that one object, so whatever one call changes on it is seen by every later call
' and by the caller. ClearAllTable is Private, so only code of this class can start the sequence.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.BusinessLogic2025
    ''' <summary>
    ''' htsTransferHojinのLogic　Part2
    ''' </summary>
    Partial Public Class HtsTransferHojinLogic

#Region "削除"

        ''' <summary>
        ''' テーブルデータを削除
        ''' </summary>
        ''' <param name="transdata">処理対象</param>
        ''' <returns>処理結果</returns>
        Private Function ClearAllTable(transdata As HtsTransferHojinLogicResultData) As HtsTransferHojinLogicResultData
            ' Each call below gets the same transdata reference. No new object is made and no
            ' return value is kept, so any effect reaches the caller only through this instance.
            ' The calls run strictly top to bottom, and nothing here catches an exception. If one
            ' call throws, every later call is skipped and the exception passes to the caller of
            ' ClearAllTable. transdata is not checked for Nothing before being handed on.
            ClearHtsB05x02(transdata)
            ClearKampuSeikyusho(transdata)
            ClearHtsSaigaiKampuSeikyu(transdata)
            ClearHtsSaigaiKesson(transdata)
            ClearHtsSaigaiSonkin(transdata)
            ClearHtsSaigaiSonkinMeisai(transdata)
            ClearHtsSaigaiSonshitsu(transdata)
            ClearHtsSaigaiSonshitsuMeisai(transdata)
            ClearHtsSaigaiEkikin(transdata)
            ClearHtsSaigaiEkikinMeisai(transdata)
            ClearHtsB010Common(transdata)
            ClearHtsB01(transdata)
            ClearHtsB03x01(transdata)
            ' Here the detail calls for B04 (GenzanMeisai, KasanMeisai) run before ClearHtsB04
            ' itself, the same order used for B05x01f and B06x01. Keep the existing order when
            ' inserting a call, since what a reordering changes depends on the called methods.
            ClearHtsB04GenzanMeisai(transdata)
            ClearHtsB04KasanMeisai(transdata)
            ClearHtsB04(transdata)
            ClearHtsB05x01fMeisai(transdata)
            ClearHtsB05x01f(transdata)
            ClearHtsB06x01KobetsuMeisai(transdata)
            ClearHtsB06x01KambenMeisai(transdata)
            ClearHtsB06x01OtherMeisai(transdata)
            ClearHtsB06x01(transdata)
            ClearHtsB06x02KasanMeisai(transdata)
            ClearHtsB06x02GenzanMeisai(transdata)
            ClearHtsB06x02(transdata)
            ClearHtsB06x02x02(transdata)
            ClearHtsB06x03Meisai(transdata)
            ClearHtsB06x03(transdata)
            ClearHtsB06x03fx01(transdata)
            ClearHtsB06x04Meisai(transdata)
            ClearHtsB06x04(transdata)
            ClearHtsB06x09(transdata)
            ClearHtsB06x10(transdata)
            ' Unlike the groups above, ClearHtsB06x12 runs before ClearHtsB06x12Meisai2. The same
            ' parent-first order appears further down for C07x02 and C07x02x01.
            ClearHtsB06x12(transdata)
            ClearHtsB06x12Meisai2(transdata)
            ClearHtsB06x11xShikenMeisai(transdata)
            ClearHtsB06x11xUriageMeisai(transdata)
            ClearHtsB06x11(transdata)
            ClearHtsB06x15Meisai(transdata)
            ClearHtsB06x15(transdata)
            ClearHtsB06x23Meisai(transdata)
            ClearHtsB06x23(transdata)
            ClearHtsB06x24(transdata)
            ClearHtsB06x24f1Meisai(transdata)
            ClearHtsB06x24f1(transdata)
            ClearHtsChokaKoseigakuMeisai(transdata)
            ClearHtsTokubetsuKojoMeisai(transdata)
            ClearHtsB06x07(transdata)
            ClearHtsB07x01Meisai(transdata)
            ClearHtsB07x01(transdata)
            ClearHtsB08x01HishihaiMeisai(transdata)
            ClearHtsB08x01OtherMeisai(transdata)
            ClearHtsB08x01KankeiMeisai(transdata)
            ClearHtsB08x01RenketsuMeisai(transdata)
            ClearHtsB08x01(transdata)
            ClearHtsB10x08Meisai(transdata)
            ClearHtsB10x08(transdata)
            ClearHtsB11x02(transdata)
            ClearHtsB14x02Meisai(transdata)
            ClearHtsB14x02(transdata)
            ClearHtsB14x06Meisai(transdata)
            ClearHtsB14x09(transdata)
            ClearHtsB15Meisai(transdata)
            ClearHtsB15(transdata)
            ClearHtsB16x01Meisai(transdata)
            ClearHtsB16x01(transdata)
            ClearHtsB16x02Meisai(transdata)
            ClearHtsB16x02(transdata)
            ClearHtsB16x04Meisai(transdata)
            ClearHtsB16x04(transdata)
            ClearHtsB16x06KintoMeisai(transdata)
            ClearHtsB16x06IchijiMeisai(transdata)
            ClearHtsB16x07xMeisai(transdata)
            ClearHtsB16x10Meisai(transdata)
            ClearHtsB16x10(transdata)
            ClearHtsJigyoshoInfo(transdata)
            ClearHtsYoteiDofuken(transdata)
            ClearHtsYoteiDofukenSono2Jiyo(transdata)
            ClearHtsYoteiDofukenSono2(transdata)
            ClearHtsC20x03xMeisai(transdata)
            ClearHtsC20x03(transdata)
            ClearHtsChihoBasicInfo(transdata)
            ClearHtsC06(transdata)
            ClearHtsC06Sono2(transdata)
            ClearHtsC06x02x05Meisai(transdata)
            ClearHtsC06x02x05(transdata)
            ClearHtsC20Meisai(transdata)
            ClearHtsC20JigyoshoMeisai(transdata)

            ' ClearHtsB16x08 and the B11x01 calls sit in this later block, away from the other B16
            ' and B11 calls above. ClearHtsB07x03 and ClearHtsB07x04 likewise sit apart from
            ' ClearHtsB07x01. Searching only near related names can therefore miss them when
            ' checking whether a Clear method is already called.
            ClearHtsC06x09Meisai(transdata)
            ClearHtsC06x09(transdata)
            ClearHtsC06x11(transdata)
            ClearHtsY06x04x03(transdata)
            ClearHtsC06x04x03(transdata)
            ClearHtsB16x08(transdata)
            ClearHtsB11x01Meisai(transdata)
            ClearHtsB11x01(transdata)
            ClearHtsB11x01x02Meisai(transdata)
            ClearHtsB11x01x02(transdata)
            ClearHtsC06x05(transdata)
            ClearHtsC06x05x02(transdata)
            ClearHtsC06x05x02x02(transdata)
            ClearHtsC06x05x02x03(transdata)
            ClearHtsC06x05x02x04ZenkiMeisai(transdata)
            ClearHtsC06x05x02x04ToukiMeisai(transdata)
            ClearHtsC06x05x02x04(transdata)
            ClearHtsC06x05x03Meisai(transdata)
            ClearHtsC06x05x03(transdata)
            ClearHtsC06x05x03x02HihakenMeisai(transdata)
            ClearHtsC06x05x03x02HakenMeisai(transdata)
            ClearHtsC06x05x04ShiharaiMeisai(transdata)
            ClearHtsC06x05x04UketoriMeisai(transdata)
            ClearHtsC06x05x05UketoriMeisai(transdata)
            ClearHtsC06x05x05ShiharaiMeisai(transdata)
            ClearHtsC06x05x06x03(transdata)
            ClearHtsC06x06ShunyuMeisai(transdata)
            ClearHtsC06x06KojoMeisai(transdata)
            ClearHtsC06x06(transdata)
            ClearHtsC06x14(transdata)
            ClearHtsC07x02(transdata)
            ClearHtsC07x02Meisai(transdata)
            ClearHtsC07x02Sono2Meisai(transdata)
            ClearHtsC07x02x01(transdata)
            ClearHtsC07x02x01Meisai(transdata)
            ClearHtsC07x02x02(transdata)
            ClearHtsC20x04x02(transdata)
            ClearHtsB07x03Meisai(transdata)
            ClearHtsB07x03(transdata)
            ClearHtsB07x04(transdata)
            ClearHtsBasicInfo(transdata)
            ClearHtsC22x02(transdata)

            ' A new Clear method runs as part of ClearAllTable only once a call to it is added
            ' somewhere in this list. Because the calls share one instance, its position decides
            ' which earlier calls have already acted on transdata when it runs.
            ClearHtsIryoHojinKeisansho(transdata)
            ClearHtsNoufuListMeisai(transdata)
            ClearHtsNoufuList(transdata)
            ClearHtsJigyoListMeisai(transdata)
            ClearHtsShityoListMeisai(transdata)
            ClearHtsTekiyogakuMeisaiKyotsu(transdata)
            ClearHtsTekiyogakuMeisaiMeisai(transdata)
            ClearHtsB05x01Meisai(transdata)
            ClearHtsB05x01(transdata)
            ClearHtsWB06x05x02(transdata)
            ClearHtsWB06x22(transdata)
            ClearHtsWB08x02(transdata)
            ClearHtsWB09x01(transdata)
            ClearHtsWB09x02(transdata)
            ClearHtsWB10x06(transdata)
            ClearHtsWB12x13(transdata)
            ClearHtsWB13x01(transdata)
            ClearHtsWB13x02(transdata)
            ClearHtsWB13x03(transdata)
            ClearHtsWB13x04(transdata)
            ClearHtsWB13x05(transdata)
            ClearHtsWB16x09(transdata)
            ClearHtsWB17x04(transdata)
            ClearHtsWC07x03(transdata)
            ClearHtsWC20x05(transdata)

            ' The returned object is the very instance passed in. A caller may ignore the result
            ' and keep its own reference, or use the return value; both see the same state.
            Return transdata
        End Function

#End Region


    End Class

End Namespace
