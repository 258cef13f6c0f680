' Runs the business-list tax calculation for the form. It sends the in-memory tables to a
' calculation service and writes the returned tables back into the form's typed DataSets.
' HtsJigyoListCalculation first merges the tables held by HtsNoufuListInputData into one new
' request DataSet. It then chooses JigyoListCalc or JigyoListCalcSono2 from the first basic-info
' row. Finally it goes table by table, clearing each local table and copying the same-named result
' table into it row by row. The service call finishes before any local table is emptied, so an
' exception from the call leaves the form's data as it was, while an exception during the copy
' phase leaves earlier tables refreshed and later ones untouched.
Option Strict Off
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsJigyoList
    Inherits frmHtsNoufuListTreePageBase

#Region "基礎データ設定"

    ''' <summary>
    ''' Takes no arguments and returns nothing: all input comes from HtsNoufuListInputData and
    ''' Me.UserContext, and all output is written back into HtsNoufuListInputData. M_HtsBasicInfo
    ''' must hold at least one row before the call, because its first row picks the routine; with an
    ''' empty table the index (0) throws before anything is sent or cleared. Refreshed tables are
    ''' replaced wholesale rather than updated in place, so references to old row objects held
    ''' elsewhere point at rows that are no longer in their tables.
    ''' </summary>
    Private Sub HtsJigyoListCalculation()

        ' The gateway is created fresh for each run and used for a single call in the branch
        ' below. Nothing in this method keeps it afterwards, so no state carries over from one
        ' calculation to the next through this object.
        Dim svcHtsNofugakuCalcLogicGW As New HtsNofugakuCalcLogicGW
        Dim CalcList As New DataSet

        'データのセット
        Dim dsHtsCalcKobetsuData As DataSet
        ' A separate request DataSet is built so the service receives every input table in one
        ' container. Merge brings each source table's schema and rows into this DataSet, and
        ' nothing here writes into the form's own tables until the copy-back phase after the call
        ' returns.
        dsHtsCalcKobetsuData = New DataSet
        dsHtsCalcKobetsuData.Clear()
        CalcList.Clear()

        ' Merging a DataTable into a DataSet that has no table of that name adds a table with the
        ' same name, schema and rows. Every name merged in this block is distinct, so no two
        ' sources are folded into one table. The order of these calls only sets table order in the
        ' request; the result is later read back by name, not by position.
        With dsHtsCalcKobetsuData
            ' The client table is sent as input only. No copy-back block below clears or refills
            ' M_CmmKomonsakiInfo, so it keeps exactly the rows it had before the calculation.
            .Merge(HtsNoufuListInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo)
            ' The payment list, business list and branch list headers and details are sent with
            ' their current rows. All six are cleared and refilled from the result after the call,
            ' so their pre-call contents are superseded by whatever the service returns.
            .Merge(HtsNoufuListInputData.HtsNoufuListData.M_HtsNoufuList)
            .Merge(HtsNoufuListInputData.HtsNoufuListMeisaiData.M_HtsNoufuListMeisai)
            .Merge(HtsNoufuListInputData.HtsJigyoListData.M_HtsJigyoList)
            .Merge(HtsNoufuListInputData.HtsJigyoListMeisaiData.M_HtsJigyoListMeisai)
            .Merge(HtsNoufuListInputData.HtsShityoListData.M_HtsShityoList)
            .Merge(HtsNoufuListInputData.HtsShityoListMeisaiData.M_HtsShityoListMeisai)
            ' The basic-info table is sent as well, so the service receives the same row whose
            ' JigyoYoshikiKbn decides which routine is called. After the call this table is
            ' replaced by the service's copy.
            .Merge(HtsNoufuListInputData.HtsBasicInfoData.M_HtsBasicInfo)
            .Merge(HtsNoufuListInputData.HtsInyoKamokuData.M_HtsInyoKamoku)
            .Merge(HtsNoufuListInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation)
            .Merge(HtsNoufuListInputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki)
            .Merge(HtsNoufuListInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo)
            .Merge(HtsNoufuListInputData.HtsB010CommonData.M_HtsB010Common)
            ' From here the B-prefixed tables follow in ascending form order, each header followed
            ' by its detail tables. The copy-back section keeps the same sequence, which makes it
            ' straightforward to pair each merge with its refill when a table is added or removed.
            .Merge(HtsNoufuListInputData.HtsB01Data.M_HtsB01)
            .Merge(HtsNoufuListInputData.HtsB02xData.M_HtsB02)
            .Merge(HtsNoufuListInputData.HtsB02MeisaiData.M_HtsB02Meisai)
            .Merge(HtsNoufuListInputData.HtsB03x01xData.M_HtsB03x01)
            .Merge(HtsNoufuListInputData.HtsB04xData.M_HtsB04)
            .Merge(HtsNoufuListInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai)
            .Merge(HtsNoufuListInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai)
            .Merge(HtsNoufuListInputData.HtsB05x01xData.M_HtsB05x01)
            .Merge(HtsNoufuListInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai)
            .Merge(HtsNoufuListInputData.HtsB05x01fxData.M_HtsB05x01f)
            .Merge(HtsNoufuListInputData.HtsB05x01fMeisaiData.M_HtsB05x01fMeisai)
            .Merge(HtsNoufuListInputData.HtsB05x02xData.M_HtsB05x02)
            .Merge(HtsNoufuListInputData.HtsB06x01xData.M_HtsB06x01)
            .Merge(HtsNoufuListInputData.HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisai)
            .Merge(HtsNoufuListInputData.HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisai)
            .Merge(HtsNoufuListInputData.HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisai)
            .Merge(HtsNoufuListInputData.HtsB06x02Data.M_HtsB06x02)
            .Merge(HtsNoufuListInputData.HtsB06x02KasanMeisaiData.M_HtsB06x02KasanMeisai)
            .Merge(HtsNoufuListInputData.HtsB06x02GenzanMeisaiData.M_HtsB06x02GenzanMeisai)
            .Merge(HtsNoufuListInputData.HtsB06x02x02Data.M_HtsB06x02x02)
            .Merge(HtsNoufuListInputData.HtsB06x03Data.M_HtsB06x03)
            .Merge(HtsNoufuListInputData.HtsB06x03MeisaiData.M_HtsB06x03Meisai)
            .Merge(HtsNoufuListInputData.HtsB06x03fx01Data.M_HtsB06x03fx01)
            .Merge(HtsNoufuListInputData.HtsB06x03fx01MeisaiData.M_HtsB06x03fx01Meisai)
            .Merge(HtsNoufuListInputData.HtsB06x04Data.M_HtsB06x04)
            .Merge(HtsNoufuListInputData.HtsB06x04MeisaiData.M_HtsB06x04Meisai)
            .Merge(HtsNoufuListInputData.HtsB06x07Data.M_HtsB06x07)
            .Merge(HtsNoufuListInputData.HtsB06x09xData.M_HtsB06x09)
            .Merge(HtsNoufuListInputData.HtsB06x10Data.M_HtsB06x10)
            .Merge(HtsNoufuListInputData.HtsB06x11Data.M_HtsB06x11)
            .Merge(HtsNoufuListInputData.HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisai)
            .Merge(HtsNoufuListInputData.HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisai)
            .Merge(HtsNoufuListInputData.HtsB06x12Data.M_HtsB06x12)
            .Merge(HtsNoufuListInputData.HtsB06x12Meisai2Data.M_HtsB06x12Meisai2)
            .Merge(HtsNoufuListInputData.HtsB06x15Data.M_HtsB06x15)
            .Merge(HtsNoufuListInputData.HtsB06x15MeisaiData.M_HtsB06x15Meisai)
            .Merge(HtsNoufuListInputData.HtsB06x23Data.M_HtsB06x23)
            .Merge(HtsNoufuListInputData.HtsB06x23MeisaiData.M_HtsB06x23Meisai)
            .Merge(HtsNoufuListInputData.HtsB06x24Data.M_HtsB06x24)
            .Merge(HtsNoufuListInputData.HtsB06x24f1Data.M_HtsB06x24f1)
            .Merge(HtsNoufuListInputData.HtsB06x24f1MeisaiData.M_HtsB06x24f1Meisai)
            .Merge(HtsNoufuListInputData.HtsTokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisai)
            .Merge(HtsNoufuListInputData.HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisai)
            .Merge(HtsNoufuListInputData.HtsB07x01xData.M_HtsB07x01)
            .Merge(HtsNoufuListInputData.HtsB07x01MeisaiData.M_HtsB07x01Meisai)
            .Merge(HtsNoufuListInputData.HtsB07x03Data.M_HtsB07x03)
            .Merge(HtsNoufuListInputData.HtsB07x03MeisaiData.M_HtsB07x03Meisai)
            .Merge(HtsNoufuListInputData.HtsB07x04Data.M_HtsB07x04)
            .Merge(HtsNoufuListInputData.HtsB07x04MeisaiData.M_HtsB07x04Meisai)
            .Merge(HtsNoufuListInputData.HtsB08x01Data.M_HtsB08x01)
            .Merge(HtsNoufuListInputData.HtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisai)
            .Merge(HtsNoufuListInputData.HtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisai)
            .Merge(HtsNoufuListInputData.HtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisai)
            .Merge(HtsNoufuListInputData.HtsB08x01HishihaiMeisaiData.M_HtsB08x01HishihaiMeisai)
            .Merge(HtsNoufuListInputData.HtsB10x08xData.M_HtsB10x08)
            .Merge(HtsNoufuListInputData.HtsB10x08MeisaiData.M_HtsB10x08Meisai)
            .Merge(HtsNoufuListInputData.HtsB11x01xData.M_HtsB11x01)
            .Merge(HtsNoufuListInputData.HtsB11x01MeisaiData.M_HtsB11x01Meisai)
            .Merge(HtsNoufuListInputData.HtsB11x01x02xData.M_HtsB11x01x02)
            .Merge(HtsNoufuListInputData.HtsB11x01x02MeisaiData.M_HtsB11x01x02Meisai)
            .Merge(HtsNoufuListInputData.HtsB11x02xData.M_HtsB11x02)
            .Merge(HtsNoufuListInputData.HtsB14x02xData.M_HtsB14x02)
            .Merge(HtsNoufuListInputData.HtsB14x02MeisaiData.M_HtsB14x02Meisai)
            .Merge(HtsNoufuListInputData.HtsB14x06Data.M_HtsB14x06)
            .Merge(HtsNoufuListInputData.HtsB14x06MeisaiData.M_HtsB14x06Meisai)
            .Merge(HtsNoufuListInputData.HtsB14x09Data.M_HtsB14x09)
            .Merge(HtsNoufuListInputData.HtsB15xData.M_HtsB15)
            .Merge(HtsNoufuListInputData.HtsB15MeisaiData.M_HtsB15Meisai)
            .Merge(HtsNoufuListInputData.HtsB16x01xData.M_HtsB16x01)
            .Merge(HtsNoufuListInputData.HtsB16x01MeisaiData.M_HtsB16x01Meisai)
            .Merge(HtsNoufuListInputData.HtsB16x02xData.M_HtsB16x02)
            .Merge(HtsNoufuListInputData.HtsB16x02MeisaiData.M_HtsB16x02Meisai)
            .Merge(HtsNoufuListInputData.HtsB16x04xData.M_HtsB16x04)
            .Merge(HtsNoufuListInputData.HtsB16x04MeisaiData.M_HtsB16x04Meisai)
            .Merge(HtsNoufuListInputData.HtsB16x06xData.M_HtsB16x06)
            .Merge(HtsNoufuListInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai)
            .Merge(HtsNoufuListInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai)
            .Merge(HtsNoufuListInputData.HtsB16x07xData.M_HtsB16x07)
            .Merge(HtsNoufuListInputData.HtsB16x07MeisaiData.M_HtsB16x07Meisai)
            .Merge(HtsNoufuListInputData.HtsB16x08xData.M_HtsB16x08)
            .Merge(HtsNoufuListInputData.HtsB16x10xData.M_HtsB16x10)
            .Merge(HtsNoufuListInputData.HtsB16x10MeisaiData.M_HtsB16x10Meisai)
            .Merge(HtsNoufuListInputData.HtsKampuSeikyushoData.M_HtsKampuSeikyusho)
            .Merge(HtsNoufuListInputData.HtsTekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsu)
            .Merge(HtsNoufuListInputData.HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai)
            .Merge(HtsNoufuListInputData.HtsSaigaiKampuSeikyuCommonData.M_HtsSaigaiKampuSeikyuCommon)
            .Merge(HtsNoufuListInputData.HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyu)
            .Merge(HtsNoufuListInputData.HtsSaigaiKessonData.M_HtsSaigaiKesson)
            .Merge(HtsNoufuListInputData.HtsSaigaiSonkinData.M_HtsSaigaiSonkin)
            .Merge(HtsNoufuListInputData.HtsSaigaiSonkinMeisaiData.M_HtsSaigaiSonkinMeisai)
            .Merge(HtsNoufuListInputData.HtsSaigaiSonshitsuData.M_HtsSaigaiSonshitsu)
            .Merge(HtsNoufuListInputData.HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisai)
            ' The M_HtsSaigaiEkikin header table is sent here, but only its detail table is
            ' refilled below. The header therefore keeps its pre-calculation rows after this
            ' method.
            .Merge(HtsNoufuListInputData.HtsSaigaiEkikinData.M_HtsSaigaiEkikin)
            .Merge(HtsNoufuListInputData.HtsSaigaiEkikinMeisaiData.M_HtsSaigaiEkikinMeisai)
            ' The local-tax group starts with the corporate basic info and continues with the
            ' C-series tables; the copy-back phase refreshes them in the same order.
            .Merge(HtsNoufuListInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo)
            .Merge(HtsNoufuListInputData.HtsC06xData.M_HtsC06)
            .Merge(HtsNoufuListInputData.HtsC06Sono2Data.M_HtsC06Sono2)
            .Merge(HtsNoufuListInputData.HtsC06x02x05Data.M_HtsC06x02x05)
            .Merge(HtsNoufuListInputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai)
            .Merge(HtsNoufuListInputData.HtsC06x04x03xData.M_HtsC06x04x03)
            .Merge(HtsNoufuListInputData.HtsC06x05xData.M_HtsC06x05)
            .Merge(HtsNoufuListInputData.HtsC06x05x02xData.M_HtsC06x05x02)
            .Merge(HtsNoufuListInputData.HtsC06x05x02x02xData.M_HtsC06x05x02x02)
            .Merge(HtsNoufuListInputData.HtsC06x05x02x03xData.M_HtsC06x05x02x03)
            .Merge(HtsNoufuListInputData.HtsC06x05x02x04xData.M_HtsC06x05x02x04)
            .Merge(HtsNoufuListInputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai)
            .Merge(HtsNoufuListInputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai)
            .Merge(HtsNoufuListInputData.HtsC06x05x03xData.M_HtsC06x05x03)
            .Merge(HtsNoufuListInputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai)
            .Merge(HtsNoufuListInputData.HtsC06x05x03x02xData.M_HtsC06x05x03x02)
            .Merge(HtsNoufuListInputData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai)
            .Merge(HtsNoufuListInputData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai)
            .Merge(HtsNoufuListInputData.HtsC06x05x04xData.M_HtsC06x05x04)
            .Merge(HtsNoufuListInputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai)
            .Merge(HtsNoufuListInputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai)
            .Merge(HtsNoufuListInputData.HtsC06x05x05xData.M_HtsC06x05x05)
            .Merge(HtsNoufuListInputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai)
            .Merge(HtsNoufuListInputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai)
            .Merge(HtsNoufuListInputData.HtsC06x05x06x03Data.M_HtsC06x05x06x03)
            .Merge(HtsNoufuListInputData.HtsC06x06Data.M_HtsC06x06)
            .Merge(HtsNoufuListInputData.HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisai)
            .Merge(HtsNoufuListInputData.HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisai)
            .Merge(HtsNoufuListInputData.HtsC06x09xData.M_HtsC06x09)
            .Merge(HtsNoufuListInputData.HtsC06x09MeisaiData.M_HtsC06x09Meisai)
            .Merge(HtsNoufuListInputData.HtsC06x11Data.M_HtsC06x11)
            .Merge(HtsNoufuListInputData.HtsC06x11MeisaiData.M_HtsC06x11Meisai)
            .Merge(HtsNoufuListInputData.HtsC06x14Data.M_HtsC06x14)
            .Merge(HtsNoufuListInputData.HtsC07x02Data.M_HtsC07x02)
            .Merge(HtsNoufuListInputData.HtsC07x02MeisaiData.M_HtsC07x02Meisai)
            .Merge(HtsNoufuListInputData.HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai)
            .Merge(HtsNoufuListInputData.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai)
            .Merge(HtsNoufuListInputData.HtsC07x02x01Data.M_HtsC07x02x01)
            .Merge(HtsNoufuListInputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai)
            .Merge(HtsNoufuListInputData.HtsC07x02x02Data.M_HtsC07x02x02)
            .Merge(HtsNoufuListInputData.HtsC07x02x02MeisaiData.M_HtsC07x02x02Meisai)
            .Merge(HtsNoufuListInputData.HtsC10xData.M_HtsC10)
            .Merge(HtsNoufuListInputData.HtsC10xSeizoData.M_HtsC10xSeizo)
            .Merge(HtsNoufuListInputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo)
            .Merge(HtsNoufuListInputData.HtsC20MeisaiData.M_HtsC20Meisai)
            .Merge(HtsNoufuListInputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai)
            .Merge(HtsNoufuListInputData.HtsC22x02xData.M_HtsC22x02)
            .Merge(HtsNoufuListInputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai)
            .Merge(HtsNoufuListInputData.HtsYoteiDofukenData.M_HtsYoteiDofuken)
            .Merge(HtsNoufuListInputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2)
            .Merge(HtsNoufuListInputData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo)
            .Merge(HtsNoufuListInputData.HtsC20x03xData.M_HtsC20x03)
            .Merge(HtsNoufuListInputData.HtsC20x03xMeisaiData.M_HtsC20x03Meisai)
            .Merge(HtsNoufuListInputData.HtsC20x04MeisaiData.M_HtsC20x04Meisai)
            .Merge(HtsNoufuListInputData.HtsC20x04x02Data.M_HtsC20x04x02)
            .Merge(HtsNoufuListInputData.HtsC20x04x02MeisaiData.M_HtsC20x04x02Meisai)
            .Merge(HtsNoufuListInputData.HtsY06x04x03Data.M_HtsY06x04x03)
            .Merge(HtsNoufuListInputData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho)
            ' The seven rate tables at the end are sent as input only. None of them is cleared or
            ' refilled after the call, so the local copies are left as they were.
            .Merge(HtsNoufuListInputData.CmmZeiritsuShiHojinData.M_CmmZeiritsuShiHojin)
            .Merge(HtsNoufuListInputData.CmmZeiritsuShiKintoData.M_CmmZeiritsuShiKinto)
            .Merge(HtsNoufuListInputData.CmmZeiritsuKenHojinData.M_CmmZeiritsuKenHojin)
            .Merge(HtsNoufuListInputData.CmmZeiritsuKenKintoData.M_CmmZeiritsuKenKinto)
            .Merge(HtsNoufuListInputData.CmmZeiritsuTokubetsukuKintoData.M_CmmZeiritsuTokubetsukuKinto)
            .Merge(HtsNoufuListInputData.CmmZeiritsuGaikeiGaiData.M_CmmZeiritsuGaikeiGai)
            .Merge(HtsNoufuListInputData.CmmZeiritsuGaikeiData.M_CmmZeiritsuGaikei)
        End With

        '事業集計用計算処理の場合
        If HtsNoufuListInputData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
            ' Only the exact string "0" selects JigyoListCalc; any other value falls through to
            ' JigyoListCalcSono2. For example, a row with JigyoYoshikiKbn "0" uses the first
            ' routine, and one holding "1" uses the second. The value comes from the row as it was
            ' before the call, because M_HtsBasicInfo is replaced only later in the method.
            CalcList = svcHtsNofugakuCalcLogicGW.JigyoListCalc(Me.UserContext, dsHtsCalcKobetsuData)
        Else
            ' Both routines take the same user context and request DataSet and return a DataSet
            ' that the code below reads by table name. Every name used in the copy-back loops must
            ' exist in the result of whichever routine ran. A missing name makes Tables(...)
            ' return Nothing, and the .Rows access that follows throws.
            CalcList = svcHtsNofugakuCalcLogicGW.JigyoListCalcSono2(Me.UserContext, dsHtsCalcKobetsuData)
        End If

        ' One counter serves every copy loop below. Each For statement resets it to 0, so the
        ' value left by one loop never carries into the next.
        Dim r As Integer

        '納付一覧テーブル
        HtsNoufuListInputData.HtsNoufuListData.M_HtsNoufuList.Clear()
        ' Every block below follows the same pattern: empty the local typed table, then walk the
        ' result table's rows from 0 to Count - 1. With three result rows, r takes 0, 1 and 2.
        ' With none, the upper bound is -1, the body never runs, and the local table is left empty
        ' instead of keeping its old rows.
        For r = 0 To CalcList.Tables("M_HtsNoufuList").Rows.Count - 1
            ' NewM_HtsNoufuListRow creates a row that carries the local table's schema and default
            ' values but is not yet in the table, so it can be filled before the table sees it.
            Dim row As HtsNoufuListData.M_HtsNoufuListRow = HtsNoufuListInputData.HtsNoufuListData.M_HtsNoufuList.NewM_HtsNoufuListRow
            ' ItemArray copies values by column position, not by name, so the result table's
            ' columns must come in the same order and with compatible types as the local table's.
            ' An extra source column makes the assignment throw ArgumentException; fewer source
            ' columns leave the trailing local columns at their defaults.
            row.ItemArray = CalcList.Tables("M_HtsNoufuList").Rows(r).ItemArray
            ' Rows.Add attaches the filled row with RowState Added. It throws if a value breaks a
            ' constraint of the local table, such as a duplicate primary key or a null in a column
            ' that disallows nulls. Nothing in this method calls AcceptChanges, so every row
            ' refreshed here stays marked Added afterwards.
            HtsNoufuListInputData.HtsNoufuListData.M_HtsNoufuList.Rows.Add(row)
        Next

        '納付一覧明細テーブル
        HtsNoufuListInputData.HtsNoufuListMeisaiData.M_HtsNoufuListMeisai.Clear()
        ' This detail table is cleared on its own, independently of its header above. If the
        ' result holds payment-list headers but no detail rows, the headers are refilled and this
        ' table ends up empty.
        For r = 0 To CalcList.Tables("M_HtsNoufuListMeisai").Rows.Count - 1
            Dim row As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow = HtsNoufuListInputData.HtsNoufuListMeisaiData.M_HtsNoufuListMeisai.NewM_HtsNoufuListMeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsNoufuListMeisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsNoufuListMeisaiData.M_HtsNoufuListMeisai.Rows.Add(row)
        Next

        '事業一覧テーブル
        HtsNoufuListInputData.HtsJigyoListData.M_HtsJigyoList.Clear()
        ' Rows land in the local table in the same order as in the result, because r only counts
        ' upward. Anything that relies on row order, such as index-based access, sees the
        ' service's order rather than the order the rows had before.
        For r = 0 To CalcList.Tables("M_HtsJigyoList").Rows.Count - 1
            Dim row As HtsJigyoListData.M_HtsJigyoListRow = HtsNoufuListInputData.HtsJigyoListData.M_HtsJigyoList.NewM_HtsJigyoListRow
            row.ItemArray = CalcList.Tables("M_HtsJigyoList").Rows(r).ItemArray
            HtsNoufuListInputData.HtsJigyoListData.M_HtsJigyoList.Rows.Add(row)
        Next

        '事業一覧明細テーブル
        HtsNoufuListInputData.HtsJigyoListMeisaiData.M_HtsJigyoListMeisai.Clear()
        ' Clearing happens per table right before its refill, not all at once at the start. If an
        ' exception stops the method part way, tables already handled hold new data while the rest
        ' still hold old data.
        For r = 0 To CalcList.Tables("M_HtsJigyoListMeisai").Rows.Count - 1
            Dim row As HtsJigyoListMeisaiData.M_HtsJigyoListMeisaiRow = HtsNoufuListInputData.HtsJigyoListMeisaiData.M_HtsJigyoListMeisai.NewM_HtsJigyoListMeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsJigyoListMeisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsJigyoListMeisaiData.M_HtsJigyoListMeisai.Rows.Add(row)
        Next

        '支庁一覧テーブル
        HtsNoufuListInputData.HtsShityoListData.M_HtsShityoList.Clear()
        ' DataTable.Clear removes the rows outright instead of marking them Deleted. The old
        ' branch-list rows therefore do not show up as deletions in any later change tracking on
        ' this table; only the newly added rows appear as changes.
        For r = 0 To CalcList.Tables("M_HtsShityoList").Rows.Count - 1
            Dim row As HtsShityoListData.M_HtsShityoListRow = HtsNoufuListInputData.HtsShityoListData.M_HtsShityoList.NewM_HtsShityoListRow
            row.ItemArray = CalcList.Tables("M_HtsShityoList").Rows(r).ItemArray
            HtsNoufuListInputData.HtsShityoListData.M_HtsShityoList.Rows.Add(row)
        Next

        '支庁一覧明細テーブル
        HtsNoufuListInputData.HtsShityoListMeisaiData.M_HtsShityoListMeisai.Clear()
        ' Key columns are copied like any other value. A detail row's link to its header row
        ' depends entirely on the service having produced matching key values in both result
        ' tables; no lookup or re-keying happens here.
        For r = 0 To CalcList.Tables("M_HtsShityoListMeisai").Rows.Count - 1
            Dim row As HtsShityoListMeisaiData.M_HtsShityoListMeisaiRow = HtsNoufuListInputData.HtsShityoListMeisaiData.M_HtsShityoListMeisai.NewM_HtsShityoListMeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsShityoListMeisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsShityoListMeisaiData.M_HtsShityoListMeisai.Rows.Add(row)
        Next

        '基本情報基底テーブル
        HtsNoufuListInputData.HtsBasicInfoData.M_HtsBasicInfo.Clear()
        ' After this refill, M_HtsBasicInfo holds the service's rows. If the result's basic-info
        ' table is empty, the local table is empty too, and a read of M_HtsBasicInfo(0) such as
        ' the one that chose the routine would throw until the table is filled again.
        For r = 0 To CalcList.Tables("M_HtsBasicInfo").Rows.Count - 1
            Dim row As HtsBasicInfoData.M_HtsBasicInfoRow = HtsNoufuListInputData.HtsBasicInfoData.M_HtsBasicInfo.NewM_HtsBasicInfoRow
            row.ItemArray = CalcList.Tables("M_HtsBasicInfo").Rows(r).ItemArray
            HtsNoufuListInputData.HtsBasicInfoData.M_HtsBasicInfo.Rows.Add(row)
        Next

        '摘要テーブル（科目）
        HtsNoufuListInputData.HtsInyoKamokuData.M_HtsInyoKamoku.Clear()
        ' NewM_HtsInyoKamokuRow is called again on every iteration. A row can belong to a table
        ' only once, so adding the same row object a second time would throw.
        For r = 0 To CalcList.Tables("M_HtsInyoKamoku").Rows.Count - 1
            Dim row As HtsInyoKamokuData.M_HtsInyoKamokuRow = HtsNoufuListInputData.HtsInyoKamokuData.M_HtsInyoKamoku.NewM_HtsInyoKamokuRow
            row.ItemArray = CalcList.Tables("M_HtsInyoKamoku").Rows(r).ItemArray
            HtsNoufuListInputData.HtsInyoKamokuData.M_HtsInyoKamoku.Rows.Add(row)
        Next

        '別表リレーションテーブル
        HtsNoufuListInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation.Clear()
        ' The accessor chain HtsNoufuListInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation names
        ' the target table both where the row is created and where it is added. Both must refer to
        ' the same table, because Rows.Add rejects a row created by a different table.
        For r = 0 To CalcList.Tables("M_HtsBeppyoRelation").Rows.Count - 1
            Dim row As HtsBeppyoRelationData.M_HtsBeppyoRelationRow = HtsNoufuListInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation.NewM_HtsBeppyoRelationRow
            row.ItemArray = CalcList.Tables("M_HtsBeppyoRelation").Rows(r).ItemArray
            HtsNoufuListInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation.Rows.Add(row)
        Next

        '別表作成自動転記テーブル
        HtsNoufuListInputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki.Clear()
        ' Reading ItemArray returns a new array of the source row's values. The row in the result
        ' DataSet is only read, never modified, by any block here.
        For r = 0 To CalcList.Tables("M_HtsBeppyoAutoTenki").Rows.Count - 1
            Dim row As HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow = HtsNoufuListInputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki.NewM_HtsBeppyoAutoTenkiRow
            row.ItemArray = CalcList.Tables("M_HtsBeppyoAutoTenki").Rows(r).ItemArray
            HtsNoufuListInputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki.Rows.Add(row)
        Next

        '事業所情報
        HtsNoufuListInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Clear()
        ' M_HtsJigyoshoInfo is also replaced from the result. Local rows that the service did not
        ' return are gone after this block, because nothing merges old and new rows.
        For r = 0 To CalcList.Tables("M_HtsJigyoshoInfo").Rows.Count - 1
            Dim row As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow = HtsNoufuListInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.NewM_HtsJigyoshoInfoRow
            row.ItemArray = CalcList.Tables("M_HtsJigyoshoInfo").Rows(r).ItemArray
            HtsNoufuListInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Rows.Add(row)
        Next

        'B010テーブル（共通項目）
        HtsNoufuListInputData.HtsB010CommonData.M_HtsB010Common.Clear()
        ' No block limits row counts. Whatever number of rows the service returns for a table,
        ' M_HtsB010Common included, is exactly the number the local table holds afterwards.
        For r = 0 To CalcList.Tables("M_HtsB010Common").Rows.Count - 1
            Dim row As HtsB010CommonData.M_HtsB010CommonRow = HtsNoufuListInputData.HtsB010CommonData.M_HtsB010Common.NewM_HtsB010CommonRow
            row.ItemArray = CalcList.Tables("M_HtsB010Common").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB010CommonData.M_HtsB010Common.Rows.Add(row)
        Next

        'B01（地方税額控除)テーブル
        HtsNoufuListInputData.HtsB01Data.M_HtsB01.Clear()
        ' Values are copied without conversion or rounding. Any amounts in M_HtsB01 are exactly as
        ' the service produced them, so rounding or formatting has to happen in the service or in
        ' display code.
        For r = 0 To CalcList.Tables("M_HtsB01").Rows.Count - 1
            Dim row As HtsB01Data.M_HtsB01Row = HtsNoufuListInputData.HtsB01Data.M_HtsB01.NewM_HtsB01Row
            row.ItemArray = CalcList.Tables("M_HtsB01").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB01Data.M_HtsB01.Rows.Add(row)
        Next

        'Ｂ02テーブル
        HtsNoufuListInputData.HtsB02xData.M_HtsB02.Clear()
        ' The property is HtsB02xData, but the row type is declared as HtsB02Data.M_HtsB02Row. The
        ' declared type must stay the one NewM_HtsB02Row returns; otherwise the assignment fails,
        ' which Option Strict Off does not prevent between unrelated row classes.
        For r = 0 To CalcList.Tables("M_HtsB02").Rows.Count - 1
            Dim row As HtsB02Data.M_HtsB02Row = HtsNoufuListInputData.HtsB02xData.M_HtsB02.NewM_HtsB02Row
            row.ItemArray = CalcList.Tables("M_HtsB02").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB02xData.M_HtsB02.Rows.Add(row)
        Next

        'Ｂ02明細テーブル
        HtsNoufuListInputData.HtsB02MeisaiData.M_HtsB02Meisai.Clear()
        ' For example, if the result holds one B02 header and four detail rows, M_HtsB02 ends with
        ' one row and this table with four, regardless of how many rows either had before.
        For r = 0 To CalcList.Tables("M_HtsB02Meisai").Rows.Count - 1
            Dim row As HtsB02MeisaiData.M_HtsB02MeisaiRow = HtsNoufuListInputData.HtsB02MeisaiData.M_HtsB02Meisai.NewM_HtsB02MeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB02Meisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB02MeisaiData.M_HtsB02Meisai.Rows.Add(row)
        Next

        'Ｂ03x01テーブル
        HtsNoufuListInputData.HtsB03x01xData.M_HtsB03x01.Clear()
        ' The same property-versus-type spelling applies here: HtsB03x01xData holds the table,
        ' while the row type comes from HtsB03x01Data.
        For r = 0 To CalcList.Tables("M_HtsB03x01").Rows.Count - 1
            Dim row As HtsB03x01Data.M_HtsB03x01Row = HtsNoufuListInputData.HtsB03x01xData.M_HtsB03x01.NewM_HtsB03x01Row
            row.ItemArray = CalcList.Tables("M_HtsB03x01").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB03x01xData.M_HtsB03x01.Rows.Add(row)
        Next

        'Ｂ04テーブル
        HtsNoufuListInputData.HtsB04xData.M_HtsB04.Clear()
        ' M_HtsB04 is refilled before its add and subtract detail tables. That order does not
        ' affect the result, since no block here reads one local table while filling another.
        For r = 0 To CalcList.Tables("M_HtsB04").Rows.Count - 1
            Dim row As HtsB04Data.M_HtsB04Row = HtsNoufuListInputData.HtsB04xData.M_HtsB04.NewM_HtsB04Row
            row.ItemArray = CalcList.Tables("M_HtsB04").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB04xData.M_HtsB04.Rows.Add(row)
        Next

        'Ｂ04加算明細テーブル
        HtsNoufuListInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.Clear()
        ' The add-detail and subtract-detail tables are independent. A result with rows in only
        ' one of them leaves the other empty locally.
        For r = 0 To CalcList.Tables("M_HtsB04KasanMeisai").Rows.Count - 1
            Dim row As HtsB04KasanMeisaiData.M_HtsB04KasanMeisaiRow = HtsNoufuListInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.NewM_HtsB04KasanMeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB04KasanMeisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.Rows.Add(row)
        Next

        'Ｂ04減算明細テーブル
        HtsNoufuListInputData.HtsB04GenzanMeisaiData.Clear()
        ' The Clear just above is applied to the whole HtsB04GenzanMeisaiData DataSet, not only to
        ' M_HtsB04GenzanMeisai. DataSet.Clear empties every table that DataSet holds, and the loop
        ' then refills only M_HtsB04GenzanMeisai.
        For r = 0 To CalcList.Tables("M_HtsB04GenzanMeisai").Rows.Count - 1
            Dim row As HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisaiRow = HtsNoufuListInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.NewM_HtsB04GenzanMeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB04GenzanMeisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.Rows.Add(row)
        Next

        'Ｂ05x01テーブル
        HtsNoufuListInputData.HtsB05x01xData.M_HtsB05x01.Clear()
        ' The B05x01 group is refreshed as header, detail, then the f variant and its detail,
        ' matching the order in which these tables were merged into the request.
        For r = 0 To CalcList.Tables("M_HtsB05x01").Rows.Count - 1
            Dim row As HtsB05x01Data.M_HtsB05x01Row = HtsNoufuListInputData.HtsB05x01xData.M_HtsB05x01.NewM_HtsB05x01Row
            row.ItemArray = CalcList.Tables("M_HtsB05x01").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB05x01xData.M_HtsB05x01.Rows.Add(row)
        Next

        'Ｂ05x01明細テーブル
        HtsNoufuListInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai.Clear()
        ' Detail rows keep the key values the service gave them. A change to how the service
        ' numbers or links B05x01 details shows up here unchanged.
        For r = 0 To CalcList.Tables("M_HtsB05x01Meisai").Rows.Count - 1
            Dim row As HtsB05x01MeisaiData.M_HtsB05x01MeisaiRow = HtsNoufuListInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai.NewM_HtsB05x01MeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB05x01Meisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai.Rows.Add(row)
        Next

        'Ｂ05x01fテーブル
        HtsNoufuListInputData.HtsB05x01fxData.M_HtsB05x01f.Clear()
        For r = 0 To CalcList.Tables("M_HtsB05x01f").Rows.Count - 1
            Dim row As HtsB05x01fData.M_HtsB05x01fRow = HtsNoufuListInputData.HtsB05x01fxData.M_HtsB05x01f.NewM_HtsB05x01fRow
            row.ItemArray = CalcList.Tables("M_HtsB05x01f").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB05x01fxData.M_HtsB05x01f.Rows.Add(row)
        Next

        'Ｂ05x01f明細テーブル
        HtsNoufuListInputData.HtsB05x01fMeisaiData.Clear()
        ' As with the B04 subtract detail, the Clear above targets the whole HtsB05x01fMeisaiData
        ' DataSet, so every table in it is emptied before M_HtsB05x01fMeisai alone is refilled.
        For r = 0 To CalcList.Tables("M_HtsB05x01fMeisai").Rows.Count - 1
            Dim row As HtsB05x01fMeisaiData.M_HtsB05x01fMeisaiRow = HtsNoufuListInputData.HtsB05x01fMeisaiData.M_HtsB05x01fMeisai.NewM_HtsB05x01fMeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB05x01fMeisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB05x01fMeisaiData.M_HtsB05x01fMeisai.Rows.Add(row)
        Next

        'Ｂ05x02xテーブル
        HtsNoufuListInputData.HtsB05x02xData.M_HtsB05x02.Clear()
        ' M_HtsB05x02 has no detail table in this method, so only this single table is refreshed
        ' for it.
        For r = 0 To CalcList.Tables("M_HtsB05x02").Rows.Count - 1
            Dim row As HtsB05x02Data.M_HtsB05x02Row = HtsNoufuListInputData.HtsB05x02xData.M_HtsB05x02.NewM_HtsB05x02Row
            row.ItemArray = CalcList.Tables("M_HtsB05x02").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB05x02xData.M_HtsB05x02.Rows.Add(row)
        Next

        'Ｂ06x01テーブル
        HtsNoufuListInputData.HtsB06x01xData.M_HtsB06x01.Clear()
        ' Three detail tables follow the B06x01 header: Kobetsu, Kamben and Other. Each is cleared
        ' and refilled on its own, so one that comes back empty is emptied locally even while the
        ' header still has rows.
        For r = 0 To CalcList.Tables("M_HtsB06x01").Rows.Count - 1
            Dim row As HtsB06x01Data.M_HtsB06x01Row = HtsNoufuListInputData.HtsB06x01xData.M_HtsB06x01.NewM_HtsB06x01Row
            row.ItemArray = CalcList.Tables("M_HtsB06x01").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB06x01xData.M_HtsB06x01.Rows.Add(row)
        Next

        'Ｂ06x01個別明細テーブル
        HtsNoufuListInputData.HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisai.Clear()
        ' If a local table defines a primary key and the service returns two rows with the same
        ' key, Rows.Add throws on the second one. Earlier tables are then already refreshed and
        ' this one is left partly filled.
        For r = 0 To CalcList.Tables("M_HtsB06x01KobetsuMeisai").Rows.Count - 1
            Dim row As HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisaiRow = HtsNoufuListInputData.HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisai.NewM_HtsB06x01KobetsuMeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB06x01KobetsuMeisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisai.Rows.Add(row)
        Next

        'Ｂ06x01計算科目明細テーブル
        HtsNoufuListInputData.HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisai.Clear()
        ' The string literal in each block must match the result table's name, while the local
        ' side is reached through typed properties. A rename on the service side is caught only at
        ' run time, not by the compiler.
        For r = 0 To CalcList.Tables("M_HtsB06x01KambenMeisai").Rows.Count - 1
            Dim row As HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisaiRow = HtsNoufuListInputData.HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisai.NewM_HtsB06x01KambenMeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB06x01KambenMeisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisai.Rows.Add(row)
        Next

        'Ｂ06x01その他科目明細テーブル
        HtsNoufuListInputData.HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisai.Clear()
        ' Default values on the local table apply only to columns the ItemArray does not reach.
        ' Every column present in the source array overwrites the default, DBNull included.
        For r = 0 To CalcList.Tables("M_HtsB06x01OtherMeisai").Rows.Count - 1
            Dim row As HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisaiRow = HtsNoufuListInputData.HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisai.NewM_HtsB06x01OtherMeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB06x01OtherMeisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisai.Rows.Add(row)
        Next

        'Ｂ06x02テーブル
        HtsNoufuListInputData.HtsB06x02Data.M_HtsB06x02.Clear()
        ' B06x02 follows the same header-then-details layout as B04: the header first, then
        ' separate add and subtract detail tables.
        For r = 0 To CalcList.Tables("M_HtsB06x02").Rows.Count - 1
            Dim row As HtsB06x02Data.M_HtsB06x02Row = HtsNoufuListInputData.HtsB06x02Data.M_HtsB06x02.NewM_HtsB06x02Row
            row.ItemArray = CalcList.Tables("M_HtsB06x02").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB06x02Data.M_HtsB06x02.Rows.Add(row)
        Next

        'Ｂ06x02加算科目テーブル
        HtsNoufuListInputData.HtsB06x02KasanMeisaiData.M_HtsB06x02KasanMeisai.Clear()
        ' With five add-detail rows in the result, r runs 0 to 4 and the local table ends with
        ' five rows, in that order.
        For r = 0 To CalcList.Tables("M_HtsB06x02KasanMeisai").Rows.Count - 1
            Dim row As HtsB06x02KasanMeisaiData.M_HtsB06x02KasanMeisaiRow = HtsNoufuListInputData.HtsB06x02KasanMeisaiData.M_HtsB06x02KasanMeisai.NewM_HtsB06x02KasanMeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB06x02KasanMeisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB06x02KasanMeisaiData.M_HtsB06x02KasanMeisai.Rows.Add(row)
        Next

        'Ｂ06x02減算科目テーブル
        HtsNoufuListInputData.HtsB06x02GenzanMeisaiData.M_HtsB06x02GenzanMeisai.Clear()
        ' Unlike the B04 subtract detail above, this block clears only the M_HtsB06x02GenzanMeisai
        ' table, so other tables in HtsB06x02GenzanMeisaiData keep their rows.
        For r = 0 To CalcList.Tables("M_HtsB06x02GenzanMeisai").Rows.Count - 1
            Dim row As HtsB06x02GenzanMeisaiData.M_HtsB06x02GenzanMeisaiRow = HtsNoufuListInputData.HtsB06x02GenzanMeisaiData.M_HtsB06x02GenzanMeisai.NewM_HtsB06x02GenzanMeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB06x02GenzanMeisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB06x02GenzanMeisaiData.M_HtsB06x02GenzanMeisai.Rows.Add(row)
        Next

        'Ｂ06x02x02テーブル
        HtsNoufuListInputData.HtsB06x02x02Data.M_HtsB06x02x02.Clear()
        ' M_HtsB06x02x02 is a separate table from M_HtsB06x02, with its own result table name and
        ' its own typed DataSet, even though both sit under B06x02.
        For r = 0 To CalcList.Tables("M_HtsB06x02x02").Rows.Count - 1
            Dim row As HtsB06x02x02Data.M_HtsB06x02x02Row = HtsNoufuListInputData.HtsB06x02x02Data.M_HtsB06x02x02.NewM_HtsB06x02x02Row
            row.ItemArray = CalcList.Tables("M_HtsB06x02x02").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB06x02x02Data.M_HtsB06x02x02.Rows.Add(row)
        Next

        'Ｂ06x03テーブル
        HtsNoufuListInputData.HtsB06x03Data.M_HtsB06x03.Clear()
        ' B06x03 and its f variant each have a header and a detail table, refreshed in the same
        ' order in which they were merged into the request.
        For r = 0 To CalcList.Tables("M_HtsB06x03").Rows.Count - 1
            Dim row As HtsB06x03Data.M_HtsB06x03Row = HtsNoufuListInputData.HtsB06x03Data.M_HtsB06x03.NewM_HtsB06x03Row
            row.ItemArray = CalcList.Tables("M_HtsB06x03").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB06x03Data.M_HtsB06x03.Rows.Add(row)
        Next

        'Ｂ06x03明細テーブル
        HtsNoufuListInputData.HtsB06x03MeisaiData.M_HtsB06x03Meisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsB06x03Meisai").Rows.Count - 1
            Dim row As HtsB06x03MeisaiData.M_HtsB06x03MeisaiRow = HtsNoufuListInputData.HtsB06x03MeisaiData.M_HtsB06x03Meisai.NewM_HtsB06x03MeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB06x03Meisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB06x03MeisaiData.M_HtsB06x03Meisai.Rows.Add(row)
        Next

        'Ｂ06x03fx01テーブル
        HtsNoufuListInputData.HtsB06x03fx01Data.M_HtsB06x03fx01.Clear()
        ' An f-suffixed table such as M_HtsB06x03fx01 is handled exactly like the others; the
        ' suffix changes only the names used, not the copying.
        For r = 0 To CalcList.Tables("M_HtsB06x03fx01").Rows.Count - 1
            Dim row As HtsB06x03fx01Data.M_HtsB06x03fx01Row = HtsNoufuListInputData.HtsB06x03fx01Data.M_HtsB06x03fx01.NewM_HtsB06x03fx01Row
            row.ItemArray = CalcList.Tables("M_HtsB06x03fx01").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB06x03fx01Data.M_HtsB06x03fx01.Rows.Add(row)
        Next

        'Ｂ06x03fx01明細テーブル
        HtsNoufuListInputData.HtsB06x03fx01MeisaiData.M_HtsB06x03fx01Meisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsB06x03fx01Meisai").Rows.Count - 1
            Dim row As HtsB06x03fx01MeisaiData.M_HtsB06x03fx01MeisaiRow = HtsNoufuListInputData.HtsB06x03fx01MeisaiData.M_HtsB06x03fx01Meisai.NewM_HtsB06x03fx01MeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB06x03fx01Meisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB06x03fx01MeisaiData.M_HtsB06x03fx01Meisai.Rows.Add(row)
        Next

        'Ｂ06x04テーブル
        HtsNoufuListInputData.HtsB06x04Data.M_HtsB06x04.Clear()
        ' A DBNull in a source column is carried into the local row as DBNull. It fails only if
        ' the local column disallows nulls, in which case Rows.Add throws.
        For r = 0 To CalcList.Tables("M_HtsB06x04").Rows.Count - 1
            Dim row As HtsB06x04Data.M_HtsB06x04Row = HtsNoufuListInputData.HtsB06x04Data.M_HtsB06x04.NewM_HtsB06x04Row
            row.ItemArray = CalcList.Tables("M_HtsB06x04").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB06x04Data.M_HtsB06x04.Rows.Add(row)
        Next

        'Ｂ06x04明細テーブル
        HtsNoufuListInputData.HtsB06x04MeisaiData.M_HtsB06x04Meisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsB06x04Meisai").Rows.Count - 1
            Dim row As HtsB06x04MeisaiData.M_HtsB06x04MeisaiRow = HtsNoufuListInputData.HtsB06x04MeisaiData.M_HtsB06x04Meisai.NewM_HtsB06x04MeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB06x04Meisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB06x04MeisaiData.M_HtsB06x04Meisai.Rows.Add(row)
        Next

        'Ｂ06x07テーブル
        HtsNoufuListInputData.HtsB06x07Data.M_HtsB06x07.Clear()
        ' Here the row variable is declared once outside the loop. Each iteration still assigns a
        ' new row from NewM_HtsB06x07Row, so reassigning the variable never alters a row that has
        ' already been added.
        Dim rowB06x07 As HtsB06x07Data.M_HtsB06x07Row = Nothing
        For r = 0 To CalcList.Tables("M_HtsB06x07").Rows.Count - 1
            rowB06x07 = HtsNoufuListInputData.HtsB06x07Data.M_HtsB06x07.NewM_HtsB06x07Row
            rowB06x07.ItemArray = CalcList.Tables("M_HtsB06x07").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB06x07Data.M_HtsB06x07.Rows.Add(rowB06x07)
        Next

        'Ｂ06x09テーブル
        HtsNoufuListInputData.HtsB06x09xData.M_HtsB06x09.Clear()
        ' B06x09, B06x10 and B06x11 are single header tables that are refreshed one after another;
        ' only B06x11 is followed by detail tables.
        For r = 0 To CalcList.Tables("M_HtsB06x09").Rows.Count - 1
            Dim row As HtsB06x09Data.M_HtsB06x09Row = HtsNoufuListInputData.HtsB06x09xData.M_HtsB06x09.NewM_HtsB06x09Row
            row.ItemArray = CalcList.Tables("M_HtsB06x09").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB06x09xData.M_HtsB06x09.Rows.Add(row)
        Next

        'Ｂ06x10テーブル
        HtsNoufuListInputData.HtsB06x10Data.M_HtsB06x10.Clear()
        For r = 0 To CalcList.Tables("M_HtsB06x10").Rows.Count - 1
            Dim row As HtsB06x10Data.M_HtsB06x10Row = HtsNoufuListInputData.HtsB06x10Data.M_HtsB06x10.NewM_HtsB06x10Row
            row.ItemArray = CalcList.Tables("M_HtsB06x10").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB06x10Data.M_HtsB06x10.Rows.Add(row)
        Next

        'Ｂ06x11テーブル
        HtsNoufuListInputData.HtsB06x11Data.M_HtsB06x11.Clear()
        For r = 0 To CalcList.Tables("M_HtsB06x11").Rows.Count - 1
            Dim row As HtsB06x11Data.M_HtsB06x11Row = HtsNoufuListInputData.HtsB06x11Data.M_HtsB06x11.NewM_HtsB06x11Row
            row.ItemArray = CalcList.Tables("M_HtsB06x11").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB06x11Data.M_HtsB06x11.Rows.Add(row)
        Next

        'Ｂ06x11x売上明細テーブル
        HtsNoufuListInputData.HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisai.Clear()
        ' The two B06x11 detail tables come back as separate result tables and are refilled
        ' separately. An empty result for one does not affect the other.
        For r = 0 To CalcList.Tables("M_HtsB06x11xUriageMeisai").Rows.Count - 1
            Dim row As HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisaiRow = HtsNoufuListInputData.HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisai.NewM_HtsB06x11xUriageMeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB06x11xUriageMeisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisai.Rows.Add(row)
        Next

        'Ｂ06x11x仕入明細テーブル
        HtsNoufuListInputData.HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsB06x11xShikenMeisai").Rows.Count - 1
            Dim row As HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisaiRow = HtsNoufuListInputData.HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisai.NewM_HtsB06x11xShikenMeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB06x11xShikenMeisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisai.Rows.Add(row)
        Next

        'Ｂ06x12テーブル
        HtsNoufuListInputData.HtsB06x12Data.M_HtsB06x12.Clear()
        ' The B06x12 header uses the usual NewRow-and-ItemArray copy, unlike its detail table in
        ' the next block.
        For r = 0 To CalcList.Tables("M_HtsB06x12").Rows.Count - 1
            Dim row As HtsB06x12Data.M_HtsB06x12Row = HtsNoufuListInputData.HtsB06x12Data.M_HtsB06x12.NewM_HtsB06x12Row
            row.ItemArray = CalcList.Tables("M_HtsB06x12").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB06x12Data.M_HtsB06x12.Rows.Add(row)
        Next

        'Ｂ06x12明細テーブル
        HtsNoufuListInputData.HtsB06x12Meisai2Data.M_HtsB06x12Meisai2.Clear()
        ' This block adds rows with ImportRow instead of creating a new row and assigning
        ' ItemArray.
        For r = 0 To CalcList.Tables("M_HtsB06x12Meisai2").Rows.Count - 1
            ' ImportRow copies the row's current and original values and keeps its RowState,
            ' matching columns by name rather than by position. These rows therefore keep the
            ' state they had in the result instead of becoming Added, and a column order that
            ' differs between the two tables does not matter here.
            HtsNoufuListInputData.HtsB06x12Meisai2Data.M_HtsB06x12Meisai2.ImportRow(CalcList.Tables("M_HtsB06x12Meisai2").Rows(r))
        Next

        'Ｂ06x15テーブル
        HtsNoufuListInputData.HtsB06x15Data.M_HtsB06x15.Clear()
        ' B06x15 returns to the positional copy, so column order matters again for both this
        ' header and its detail.
        For r = 0 To CalcList.Tables("M_HtsB06x15").Rows.Count - 1
            Dim row As HtsB06x15Data.M_HtsB06x15Row = HtsNoufuListInputData.HtsB06x15Data.M_HtsB06x15.NewM_HtsB06x15Row
            row.ItemArray = CalcList.Tables("M_HtsB06x15").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB06x15Data.M_HtsB06x15.Rows.Add(row)
        Next

        'Ｂ06x15明細テーブル
        HtsNoufuListInputData.HtsB06x15MeisaiData.M_HtsB06x15Meisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsB06x15Meisai").Rows.Count - 1
            Dim row As HtsB06x15MeisaiData.M_HtsB06x15MeisaiRow = HtsNoufuListInputData.HtsB06x15MeisaiData.M_HtsB06x15Meisai.NewM_HtsB06x15MeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB06x15Meisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB06x15MeisaiData.M_HtsB06x15Meisai.Rows.Add(row)
        Next

        'Ｂ06x23テーブル
        HtsNoufuListInputData.HtsB06x23Data.M_HtsB06x23.Clear()
        ' The B06x23 and B06x24 groups are refilled just like the tables before them; the service
        ' determines their contents entirely.
        For r = 0 To CalcList.Tables("M_HtsB06x23").Rows.Count - 1
            Dim row As HtsB06x23Data.M_HtsB06x23Row = HtsNoufuListInputData.HtsB06x23Data.M_HtsB06x23.NewM_HtsB06x23Row
            row.ItemArray = CalcList.Tables("M_HtsB06x23").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB06x23Data.M_HtsB06x23.Rows.Add(row)
        Next

        'Ｂ06x23明細テーブル
        HtsNoufuListInputData.HtsB06x23MeisaiData.M_HtsB06x23Meisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsB06x23Meisai").Rows.Count - 1
            Dim row As HtsB06x23MeisaiData.M_HtsB06x23MeisaiRow = HtsNoufuListInputData.HtsB06x23MeisaiData.M_HtsB06x23Meisai.NewM_HtsB06x23MeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB06x23Meisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB06x23MeisaiData.M_HtsB06x23Meisai.Rows.Add(row)
        Next

        'Ｂ06x24テーブル
        HtsNoufuListInputData.HtsB06x24Data.M_HtsB06x24.Clear()
        For r = 0 To CalcList.Tables("M_HtsB06x24").Rows.Count - 1
            Dim row As HtsB06x24Data.M_HtsB06x24Row = HtsNoufuListInputData.HtsB06x24Data.M_HtsB06x24.NewM_HtsB06x24Row
            row.ItemArray = CalcList.Tables("M_HtsB06x24").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB06x24Data.M_HtsB06x24.Rows.Add(row)
        Next

        'Ｂ06x24f1テーブル
        HtsNoufuListInputData.HtsB06x24f1Data.M_HtsB06x24f1.Clear()
        ' M_HtsB06x24f1 and its detail are refreshed after the plain B06x24 table. As elsewhere,
        ' each uses its own result table name.
        For r = 0 To CalcList.Tables("M_HtsB06x24f1").Rows.Count - 1
            Dim row As HtsB06x24f1Data.M_HtsB06x24f1Row = HtsNoufuListInputData.HtsB06x24f1Data.M_HtsB06x24f1.NewM_HtsB06x24f1Row
            row.ItemArray = CalcList.Tables("M_HtsB06x24f1").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB06x24f1Data.M_HtsB06x24f1.Rows.Add(row)
        Next

        'Ｂ06x24f1明細テーブル
        HtsNoufuListInputData.HtsB06x24f1MeisaiData.M_HtsB06x24f1Meisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsB06x24f1Meisai").Rows.Count - 1
            Dim row As HtsB06x24f1MeisaiData.M_HtsB06x24f1MeisaiRow = HtsNoufuListInputData.HtsB06x24f1MeisaiData.M_HtsB06x24f1Meisai.NewM_HtsB06x24f1MeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB06x24f1Meisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB06x24f1MeisaiData.M_HtsB06x24f1Meisai.Rows.Add(row)
        Next

        '特別控除明細テーブル
        HtsNoufuListInputData.HtsTokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisai.Clear()
        ' The two deduction detail tables stand on their own, without a header block of their own
        ' in this method, and they are replaced in full like every other refreshed table.
        For r = 0 To CalcList.Tables("M_HtsTokubetsuKojoMeisai").Rows.Count - 1
            Dim row As HtsTokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisaiRow = HtsNoufuListInputData.HtsTokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisai.NewM_HtsTokubetsuKojoMeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsTokubetsuKojoMeisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsTokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisai.Rows.Add(row)
        Next

        '長寿命化構成額控除明細テーブル
        HtsNoufuListInputData.HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsChokaKoseigakuMeisai").Rows.Count - 1
            Dim row As HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisaiRow = HtsNoufuListInputData.HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisai.NewM_HtsChokaKoseigakuMeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsChokaKoseigakuMeisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisai.Rows.Add(row)
        Next

        'Ｂ07x01テーブル
        HtsNoufuListInputData.HtsB07x01xData.M_HtsB07x01.Clear()
        ' The B07 group has three headers, each followed by one detail table. The service's result
        ' must supply all six names, even when some hold no rows.
        For r = 0 To CalcList.Tables("M_HtsB07x01").Rows.Count - 1
            Dim row As HtsB07x01Data.M_HtsB07x01Row = HtsNoufuListInputData.HtsB07x01xData.M_HtsB07x01.NewM_HtsB07x01Row
            row.ItemArray = CalcList.Tables("M_HtsB07x01").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB07x01xData.M_HtsB07x01.Rows.Add(row)
        Next

        'Ｂ07x01明細テーブル
        HtsNoufuListInputData.HtsB07x01MeisaiData.M_HtsB07x01Meisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsB07x01Meisai").Rows.Count - 1
            Dim row As HtsB07x01MeisaiData.M_HtsB07x01MeisaiRow = HtsNoufuListInputData.HtsB07x01MeisaiData.M_HtsB07x01Meisai.NewM_HtsB07x01MeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB07x01Meisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB07x01MeisaiData.M_HtsB07x01Meisai.Rows.Add(row)
        Next

        'Ｂ07x03テーブル
        HtsNoufuListInputData.HtsB07x03Data.M_HtsB07x03.Clear()
        ' An empty result table here is harmless: the loop does not run and the local table stays
        ' empty. A missing result table is different, because Tables(...) returns Nothing and the
        ' access throws.
        For r = 0 To CalcList.Tables("M_HtsB07x03").Rows.Count - 1
            Dim row As HtsB07x03Data.M_HtsB07x03Row = HtsNoufuListInputData.HtsB07x03Data.M_HtsB07x03.NewM_HtsB07x03Row
            row.ItemArray = CalcList.Tables("M_HtsB07x03").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB07x03Data.M_HtsB07x03.Rows.Add(row)
        Next

        'Ｂ07x03明細テーブル
        HtsNoufuListInputData.HtsB07x03MeisaiData.M_HtsB07x03Meisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsB07x03Meisai").Rows.Count - 1
            Dim row As HtsB07x03MeisaiData.M_HtsB07x03MeisaiRow = HtsNoufuListInputData.HtsB07x03MeisaiData.M_HtsB07x03Meisai.NewM_HtsB07x03MeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB07x03Meisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB07x03MeisaiData.M_HtsB07x03Meisai.Rows.Add(row)
        Next

        'Ｂ07x04テーブル
        HtsNoufuListInputData.HtsB07x04Data.M_HtsB07x04.Clear()
        For r = 0 To CalcList.Tables("M_HtsB07x04").Rows.Count - 1
            Dim row As HtsB07x04Data.M_HtsB07x04Row = HtsNoufuListInputData.HtsB07x04Data.M_HtsB07x04.NewM_HtsB07x04Row
            row.ItemArray = CalcList.Tables("M_HtsB07x04").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB07x04Data.M_HtsB07x04.Rows.Add(row)
        Next

        'Ｂ07x04明細テーブル
        HtsNoufuListInputData.HtsB07x04MeisaiData.M_HtsB07x04Meisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsB07x04Meisai").Rows.Count - 1
            Dim row As HtsB07x04MeisaiData.M_HtsB07x04MeisaiRow = HtsNoufuListInputData.HtsB07x04MeisaiData.M_HtsB07x04Meisai.NewM_HtsB07x04MeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB07x04Meisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB07x04MeisaiData.M_HtsB07x04Meisai.Rows.Add(row)
        Next

        'Ｂ08x01テーブル
        HtsNoufuListInputData.HtsB08x01Data.M_HtsB08x01.Clear()
        ' B08x01 has four detail tables, each cleared and refilled independently after its header.
        For r = 0 To CalcList.Tables("M_HtsB08x01").Rows.Count - 1
            Dim row As HtsB08x01Data.M_HtsB08x01Row = HtsNoufuListInputData.HtsB08x01Data.M_HtsB08x01.NewM_HtsB08x01Row
            row.ItemArray = CalcList.Tables("M_HtsB08x01").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB08x01Data.M_HtsB08x01.Rows.Add(row)
        Next

        'Ｂ08x01連結明細テーブル
        HtsNoufuListInputData.HtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisai.Clear()
        ' Detail rows are added in result order only. They are not grouped or sorted by their
        ' header key during the copy.
        For r = 0 To CalcList.Tables("M_HtsB08x01RenketsuMeisai").Rows.Count - 1
            Dim row As HtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisaiRow = HtsNoufuListInputData.HtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisai.NewM_HtsB08x01RenketsuMeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB08x01RenketsuMeisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisai.Rows.Add(row)
        Next

        'Ｂ08x01関係明細テーブル
        HtsNoufuListInputData.HtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsB08x01KankeiMeisai").Rows.Count - 1
            Dim row As HtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisaiRow = HtsNoufuListInputData.HtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisai.NewM_HtsB08x01KankeiMeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB08x01KankeiMeisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisai.Rows.Add(row)
        Next

        'Ｂ08x01その他明細テーブル
        HtsNoufuListInputData.HtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsB08x01OtherMeisai").Rows.Count - 1
            Dim row As HtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisaiRow = HtsNoufuListInputData.HtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisai.NewM_HtsB08x01OtherMeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB08x01OtherMeisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisai.Rows.Add(row)
        Next

        'Ｂ08x01被支配明細テーブル
        HtsNoufuListInputData.HtsB08x01HishihaiMeisaiData.M_HtsB08x01HishihaiMeisai.Clear()
        ' The literal here spells the name with a capital S, while the local table and row type
        ' use Hishihai. A DataSet's table lookup by name tries an exact-case match first and falls
        ' back to a case-insensitive match only when exactly one table matches ignoring case, so
        ' the literal resolves to whichever result table satisfies that rule.
        For r = 0 To CalcList.Tables("M_HtsB08x01HiShihaiMeisai").Rows.Count - 1
            Dim row As HtsB08x01HishihaiMeisaiData.M_HtsB08x01HishihaiMeisaiRow = HtsNoufuListInputData.HtsB08x01HishihaiMeisaiData.M_HtsB08x01HishihaiMeisai.NewM_HtsB08x01HishihaiMeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB08x01HiShihaiMeisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB08x01HishihaiMeisaiData.M_HtsB08x01HishihaiMeisai.Rows.Add(row)
        Next

        'Ｂ10x08xテーブル
        HtsNoufuListInputData.HtsB10x08xData.M_HtsB10x08.Clear()
        ' B10x08 and B11 tables follow the same clear-and-copy scheme; each header is refreshed
        ' before its detail.
        For r = 0 To CalcList.Tables("M_HtsB10x08").Rows.Count - 1
            Dim row As HtsB10x08Data.M_HtsB10x08Row = HtsNoufuListInputData.HtsB10x08xData.M_HtsB10x08.NewM_HtsB10x08Row
            row.ItemArray = CalcList.Tables("M_HtsB10x08").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB10x08xData.M_HtsB10x08.Rows.Add(row)
        Next

        'Ｂ10x08x明細テーブル
        HtsNoufuListInputData.HtsB10x08MeisaiData.M_HtsB10x08Meisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsB10x08Meisai").Rows.Count - 1
            Dim row As HtsB10x08MeisaiData.M_HtsB10x08MeisaiRow = HtsNoufuListInputData.HtsB10x08MeisaiData.M_HtsB10x08Meisai.NewM_HtsB10x08MeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB10x08Meisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB10x08MeisaiData.M_HtsB10x08Meisai.Rows.Add(row)
        Next

        'Ｂ11x01テーブル
        HtsNoufuListInputData.HtsB11x01xData.M_HtsB11x01.Clear()
        For r = 0 To CalcList.Tables("M_HtsB11x01").Rows.Count - 1
            Dim row As HtsB11x01Data.M_HtsB11x01Row = HtsNoufuListInputData.HtsB11x01xData.M_HtsB11x01.NewM_HtsB11x01Row
            row.ItemArray = CalcList.Tables("M_HtsB11x01").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB11x01xData.M_HtsB11x01.Rows.Add(row)
        Next

        'Ｂ11x01明細テーブル
        HtsNoufuListInputData.HtsB11x01MeisaiData.M_HtsB11x01Meisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsB11x01Meisai").Rows.Count - 1
            Dim row As HtsB11x01MeisaiData.M_HtsB11x01MeisaiRow = HtsNoufuListInputData.HtsB11x01MeisaiData.M_HtsB11x01Meisai.NewM_HtsB11x01MeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB11x01Meisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB11x01MeisaiData.M_HtsB11x01Meisai.Rows.Add(row)
        Next

        'Ｂ11x01x02テーブル
        HtsNoufuListInputData.HtsB11x01x02xData.M_HtsB11x01x02.Clear()
        ' M_HtsB11x01x02 is distinct from M_HtsB11x01, with its own typed DataSet and result name,
        ' so the two are refreshed separately.
        For r = 0 To CalcList.Tables("M_HtsB11x01x02").Rows.Count - 1
            Dim row As HtsB11x01x02Data.M_HtsB11x01x02Row = HtsNoufuListInputData.HtsB11x01x02xData.M_HtsB11x01x02.NewM_HtsB11x01x02Row
            row.ItemArray = CalcList.Tables("M_HtsB11x01x02").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB11x01x02xData.M_HtsB11x01x02.Rows.Add(row)
        Next

        'Ｂ11x01x02明細テーブル
        HtsNoufuListInputData.HtsB11x01x02MeisaiData.M_HtsB11x01x02Meisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsB11x01x02Meisai").Rows.Count - 1
            Dim row As HtsB11x01x02MeisaiData.M_HtsB11x01x02MeisaiRow = HtsNoufuListInputData.HtsB11x01x02MeisaiData.M_HtsB11x01x02Meisai.NewM_HtsB11x01x02MeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB11x01x02Meisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB11x01x02MeisaiData.M_HtsB11x01x02Meisai.Rows.Add(row)
        Next

        'Ｂ11x02テーブル
        HtsNoufuListInputData.HtsB11x02xData.M_HtsB11x02.Clear()
        ' M_HtsB11x02 has no detail table here, so only its single table is replaced.
        For r = 0 To CalcList.Tables("M_HtsB11x02").Rows.Count - 1
            Dim row As HtsB11x02Data.M_HtsB11x02Row = HtsNoufuListInputData.HtsB11x02xData.M_HtsB11x02.NewM_HtsB11x02Row
            row.ItemArray = CalcList.Tables("M_HtsB11x02").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB11x02xData.M_HtsB11x02.Rows.Add(row)
        Next

        'Ｂ14x02テーブル
        HtsNoufuListInputData.HtsB14x02xData.M_HtsB14x02.Clear()
        ' B14x02 and B14x06 each have a detail table, while B14x09 below has none. The pairs are
        ' refreshed header first.
        For r = 0 To CalcList.Tables("M_HtsB14x02").Rows.Count - 1
            Dim row As HtsB14x02Data.M_HtsB14x02Row = HtsNoufuListInputData.HtsB14x02xData.M_HtsB14x02.NewM_HtsB14x02Row
            row.ItemArray = CalcList.Tables("M_HtsB14x02").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB14x02xData.M_HtsB14x02.Rows.Add(row)
        Next

        'Ｂ14x02明細テーブル
        HtsNoufuListInputData.HtsB14x02MeisaiData.M_HtsB14x02Meisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsB14x02Meisai").Rows.Count - 1
            Dim row As HtsB14x02MeisaiData.M_HtsB14x02MeisaiRow = HtsNoufuListInputData.HtsB14x02MeisaiData.M_HtsB14x02Meisai.NewM_HtsB14x02MeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB14x02Meisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB14x02MeisaiData.M_HtsB14x02Meisai.Rows.Add(row)
        Next

        'Ｂ14x06テーブル
        HtsNoufuListInputData.HtsB14x06Data.M_HtsB14x06.Clear()
        For r = 0 To CalcList.Tables("M_HtsB14x06").Rows.Count - 1
            Dim row As HtsB14x06Data.M_HtsB14x06Row = HtsNoufuListInputData.HtsB14x06Data.M_HtsB14x06.NewM_HtsB14x06Row
            row.ItemArray = CalcList.Tables("M_HtsB14x06").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB14x06Data.M_HtsB14x06.Rows.Add(row)
        Next

        'Ｂ14x06明細テーブル
        HtsNoufuListInputData.HtsB14x06MeisaiData.M_HtsB14x06Meisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsB14x06Meisai").Rows.Count - 1
            Dim row As HtsB14x06MeisaiData.M_HtsB14x06MeisaiRow = HtsNoufuListInputData.HtsB14x06MeisaiData.M_HtsB14x06Meisai.NewM_HtsB14x06MeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB14x06Meisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB14x06MeisaiData.M_HtsB14x06Meisai.Rows.Add(row)
        Next

        'Ｂ14x09テーブル
        HtsNoufuListInputData.HtsB14x09Data.M_HtsB14x09.Clear()
        ' A single header with no paired detail, replaced in full from the result like the rest.
        For r = 0 To CalcList.Tables("M_HtsB14x09").Rows.Count - 1
            Dim row As HtsB14x09Data.M_HtsB14x09Row = HtsNoufuListInputData.HtsB14x09Data.M_HtsB14x09.NewM_HtsB14x09Row
            row.ItemArray = CalcList.Tables("M_HtsB14x09").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB14x09Data.M_HtsB14x09.Rows.Add(row)
        Next

        'Ｂ15テーブル
        HtsNoufuListInputData.HtsB15xData.M_HtsB15.Clear()
        ' B15's header and detail are refreshed next. The typed accessor HtsB15xData again differs
        ' in spelling from the row type's container HtsB15Data.
        For r = 0 To CalcList.Tables("M_HtsB15").Rows.Count - 1
            Dim row As HtsB15Data.M_HtsB15Row = HtsNoufuListInputData.HtsB15xData.M_HtsB15.NewM_HtsB15Row
            row.ItemArray = CalcList.Tables("M_HtsB15").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB15xData.M_HtsB15.Rows.Add(row)
        Next

        'Ｂ15明細テーブル
        HtsNoufuListInputData.HtsB15MeisaiData.M_HtsB15Meisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsB15Meisai").Rows.Count - 1
            Dim row As HtsB15MeisaiData.M_HtsB15MeisaiRow = HtsNoufuListInputData.HtsB15MeisaiData.M_HtsB15Meisai.NewM_HtsB15MeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB15Meisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB15MeisaiData.M_HtsB15Meisai.Rows.Add(row)
        Next

        'Ｂ16x01テーブル
        HtsNoufuListInputData.HtsB16x01xData.M_HtsB16x01.Clear()
        ' The B16 tables run through several headers with detail tables. B16x06 carries two detail
        ' tables and B16x08 none.
        For r = 0 To CalcList.Tables("M_HtsB16x01").Rows.Count - 1
            Dim row As HtsB16x01Data.M_HtsB16x01Row = HtsNoufuListInputData.HtsB16x01xData.M_HtsB16x01.NewM_HtsB16x01Row
            row.ItemArray = CalcList.Tables("M_HtsB16x01").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB16x01xData.M_HtsB16x01.Rows.Add(row)
        Next

        'Ｂ16x01明細テーブル
        HtsNoufuListInputData.HtsB16x01MeisaiData.M_HtsB16x01Meisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsB16x01Meisai").Rows.Count - 1
            Dim row As HtsB16x01MeisaiData.M_HtsB16x01MeisaiRow = HtsNoufuListInputData.HtsB16x01MeisaiData.M_HtsB16x01Meisai.NewM_HtsB16x01MeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB16x01Meisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB16x01MeisaiData.M_HtsB16x01Meisai.Rows.Add(row)
        Next

        'Ｂ16x02テーブル
        HtsNoufuListInputData.HtsB16x02xData.M_HtsB16x02.Clear()
        For r = 0 To CalcList.Tables("M_HtsB16x02").Rows.Count - 1
            Dim row As HtsB16x02Data.M_HtsB16x02Row = HtsNoufuListInputData.HtsB16x02xData.M_HtsB16x02.NewM_HtsB16x02Row
            row.ItemArray = CalcList.Tables("M_HtsB16x02").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB16x02xData.M_HtsB16x02.Rows.Add(row)
        Next

        'Ｂ16x02明細テーブル
        HtsNoufuListInputData.HtsB16x02MeisaiData.M_HtsB16x02Meisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsB16x02Meisai").Rows.Count - 1
            Dim row As HtsB16x02MeisaiData.M_HtsB16x02MeisaiRow = HtsNoufuListInputData.HtsB16x02MeisaiData.M_HtsB16x02Meisai.NewM_HtsB16x02MeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB16x02Meisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB16x02MeisaiData.M_HtsB16x02Meisai.Rows.Add(row)
        Next

        'Ｂ16x04テーブル
        HtsNoufuListInputData.HtsB16x04xData.M_HtsB16x04.Clear()
        For r = 0 To CalcList.Tables("M_HtsB16x04").Rows.Count - 1
            Dim row As HtsB16x04Data.M_HtsB16x04Row = HtsNoufuListInputData.HtsB16x04xData.M_HtsB16x04.NewM_HtsB16x04Row
            row.ItemArray = CalcList.Tables("M_HtsB16x04").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB16x04xData.M_HtsB16x04.Rows.Add(row)
        Next

        'Ｂ16x04明細テーブル
        HtsNoufuListInputData.HtsB16x04MeisaiData.M_HtsB16x04Meisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsB16x04Meisai").Rows.Count - 1
            Dim row As HtsB16x04MeisaiData.M_HtsB16x04MeisaiRow = HtsNoufuListInputData.HtsB16x04MeisaiData.M_HtsB16x04Meisai.NewM_HtsB16x04MeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB16x04Meisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB16x04MeisaiData.M_HtsB16x04Meisai.Rows.Add(row)
        Next

        'Ｂ16x06テーブル
        HtsNoufuListInputData.HtsB16x06xData.M_HtsB16x06.Clear()
        For r = 0 To CalcList.Tables("M_HtsB16x06").Rows.Count - 1
            Dim row As HtsB16x06Data.M_HtsB16x06Row = HtsNoufuListInputData.HtsB16x06xData.M_HtsB16x06.NewM_HtsB16x06Row
            row.ItemArray = CalcList.Tables("M_HtsB16x06").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB16x06xData.M_HtsB16x06.Rows.Add(row)
        Next

        'Ｂ16x06均等明細テーブル
        HtsNoufuListInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.Clear()
        ' The two B16x06 detail tables are refilled in sequence. Each ends with exactly as many
        ' rows as its result table holds, independent of the other.
        For r = 0 To CalcList.Tables("M_HtsB16x06KintoMeisai").Rows.Count - 1
            Dim row As HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisaiRow = HtsNoufuListInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.NewM_HtsB16x06KintoMeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB16x06KintoMeisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.Rows.Add(row)
        Next

        'Ｂ16x06一次明細テーブル
        HtsNoufuListInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsB16x06IchijiMeisai").Rows.Count - 1
            Dim row As HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisaiRow = HtsNoufuListInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.NewM_HtsB16x06IchijiMeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB16x06IchijiMeisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.Rows.Add(row)
        Next

        'Ｂ16x07テーブル
        HtsNoufuListInputData.HtsB16x07xData.M_HtsB16x07.Clear()
        For r = 0 To CalcList.Tables("M_HtsB16x07").Rows.Count - 1
            Dim row As HtsB16x07Data.M_HtsB16x07Row = HtsNoufuListInputData.HtsB16x07xData.M_HtsB16x07.NewM_HtsB16x07Row
            row.ItemArray = CalcList.Tables("M_HtsB16x07").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB16x07xData.M_HtsB16x07.Rows.Add(row)
        Next

        'Ｂ16x07明細テーブル
        HtsNoufuListInputData.HtsB16x07MeisaiData.M_HtsB16x07Meisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsB16x07Meisai").Rows.Count - 1
            Dim row As HtsB16x07MeisaiData.M_HtsB16x07MeisaiRow = HtsNoufuListInputData.HtsB16x07MeisaiData.M_HtsB16x07Meisai.NewM_HtsB16x07MeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB16x07Meisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB16x07MeisaiData.M_HtsB16x07Meisai.Rows.Add(row)
        Next

        'Ｂ16x08テーブル
        HtsNoufuListInputData.HtsB16x08xData.M_HtsB16x08.Clear()
        ' M_HtsB16x08 has no detail table, so this single block is its whole refresh.
        For r = 0 To CalcList.Tables("M_HtsB16x08").Rows.Count - 1
            Dim row As HtsB16x08Data.M_HtsB16x08Row = HtsNoufuListInputData.HtsB16x08xData.M_HtsB16x08.NewM_HtsB16x08Row
            row.ItemArray = CalcList.Tables("M_HtsB16x08").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB16x08xData.M_HtsB16x08.Rows.Add(row)
        Next

        'Ｂ16x10テーブル
        HtsNoufuListInputData.HtsB16x10xData.M_HtsB16x10.Clear()
        For r = 0 To CalcList.Tables("M_HtsB16x10").Rows.Count - 1
            Dim row As HtsB16x10Data.M_HtsB16x10Row = HtsNoufuListInputData.HtsB16x10xData.M_HtsB16x10.NewM_HtsB16x10Row
            row.ItemArray = CalcList.Tables("M_HtsB16x10").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB16x10xData.M_HtsB16x10.Rows.Add(row)
        Next

        'Ｂ16x10明細テーブル
        HtsNoufuListInputData.HtsB16x10MeisaiData.M_HtsB16x10Meisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsB16x10Meisai").Rows.Count - 1
            Dim row As HtsB16x10MeisaiData.M_HtsB16x10MeisaiRow = HtsNoufuListInputData.HtsB16x10MeisaiData.M_HtsB16x10Meisai.NewM_HtsB16x10MeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsB16x10Meisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsB16x10MeisaiData.M_HtsB16x10Meisai.Rows.Add(row)
        Next

        'Ｃ18xテーブル
        HtsNoufuListInputData.HtsKampuSeikyushoData.M_HtsKampuSeikyusho.Clear()
        ' The refund-request table and its two related tables are replaced like the rest; nothing
        ' here checks that their rows agree with one another.
        For r = 0 To CalcList.Tables("M_HtsKampuSeikyusho").Rows.Count - 1
            Dim row As HtsKampuSeikyushoData.M_HtsKampuSeikyushoRow = HtsNoufuListInputData.HtsKampuSeikyushoData.M_HtsKampuSeikyusho.NewM_HtsKampuSeikyushoRow
            row.ItemArray = CalcList.Tables("M_HtsKampuSeikyusho").Rows(r).ItemArray
            HtsNoufuListInputData.HtsKampuSeikyushoData.M_HtsKampuSeikyusho.Rows.Add(row)
        Next

        'Ｃ18x0101明細の科目テーブル
        HtsNoufuListInputData.HtsTekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsu.Clear()
        ' Both related tables are cleared even if the service left them unchanged, because every
        ' block replaces its table unconditionally rather than comparing old and new rows.
        For r = 0 To CalcList.Tables("M_HtsTekiyogakuMeisaiKyotsu").Rows.Count - 1
            Dim row As HtsTekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsuRow = HtsNoufuListInputData.HtsTekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsu.NewM_HtsTekiyogakuMeisaiKyotsuRow
            row.ItemArray = CalcList.Tables("M_HtsTekiyogakuMeisaiKyotsu").Rows(r).ItemArray
            HtsNoufuListInputData.HtsTekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsu.Rows.Add(row)
        Next

        'Ｃ18x0101明細テーブル
        HtsNoufuListInputData.HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsTekiyogakuMeisaiMeisai").Rows.Count - 1
            Dim row As HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisaiRow = HtsNoufuListInputData.HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.NewM_HtsTekiyogakuMeisaiMeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsTekiyogakuMeisaiMeisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.Rows.Add(row)
        Next

        '災害協定（企業）旧[未使用]テーブル
        HtsNoufuListInputData.HtsSaigaiKampuSeikyuCommonData.M_HtsSaigaiKampuSeikyuCommon.Clear()
        ' Every disaster-related table that the result provides is refilled in turn. Each must
        ' still be present in the result, even when it is empty.
        For r = 0 To CalcList.Tables("M_HtsSaigaiKampuSeikyuCommon").Rows.Count - 1
            Dim row As HtsSaigaiKampuSeikyuCommonData.M_HtsSaigaiKampuSeikyuCommonRow = HtsNoufuListInputData.HtsSaigaiKampuSeikyuCommonData.M_HtsSaigaiKampuSeikyuCommon.NewM_HtsSaigaiKampuSeikyuCommonRow
            row.ItemArray = CalcList.Tables("M_HtsSaigaiKampuSeikyuCommon").Rows(r).ItemArray
            HtsNoufuListInputData.HtsSaigaiKampuSeikyuCommonData.M_HtsSaigaiKampuSeikyuCommon.Rows.Add(row)
        Next

        '災害協定（企業）テーブル
        HtsNoufuListInputData.HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyu.Clear()
        For r = 0 To CalcList.Tables("M_HtsSaigaiKampuSeikyu").Rows.Count - 1
            Dim row As HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyuRow = HtsNoufuListInputData.HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyu.NewM_HtsSaigaiKampuSeikyuRow
            row.ItemArray = CalcList.Tables("M_HtsSaigaiKampuSeikyu").Rows(r).ItemArray
            HtsNoufuListInputData.HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyu.Rows.Add(row)
        Next

        '災害協定（固定資産損失額）テーブル
        HtsNoufuListInputData.HtsSaigaiKessonData.M_HtsSaigaiKesson.Clear()
        ' The M_HtsSaigaiKesson table is replaced from its result table with no filtering, so all
        ' rows the service returns are kept.
        For r = 0 To CalcList.Tables("M_HtsSaigaiKesson").Rows.Count - 1
            Dim row As HtsSaigaiKessonData.M_HtsSaigaiKessonRow = HtsNoufuListInputData.HtsSaigaiKessonData.M_HtsSaigaiKesson.NewM_HtsSaigaiKessonRow
            row.ItemArray = CalcList.Tables("M_HtsSaigaiKesson").Rows(r).ItemArray
            HtsNoufuListInputData.HtsSaigaiKessonData.M_HtsSaigaiKesson.Rows.Add(row)
        Next

        '災害協定（損金算入限度額）テーブル
        HtsNoufuListInputData.HtsSaigaiSonkinData.M_HtsSaigaiSonkin.Clear()
        For r = 0 To CalcList.Tables("M_HtsSaigaiSonkin").Rows.Count - 1
            Dim row As HtsSaigaiSonkinData.M_HtsSaigaiSonkinRow = HtsNoufuListInputData.HtsSaigaiSonkinData.M_HtsSaigaiSonkin.NewM_HtsSaigaiSonkinRow
            row.ItemArray = CalcList.Tables("M_HtsSaigaiSonkin").Rows(r).ItemArray
            HtsNoufuListInputData.HtsSaigaiSonkinData.M_HtsSaigaiSonkin.Rows.Add(row)
        Next

        '　災害協定（損金算入限度額）明細テーブル
        HtsNoufuListInputData.HtsSaigaiSonkinMeisaiData.M_HtsSaigaiSonkinMeisai.Clear()
        ' The detail table follows its header M_HtsSaigaiSonkin. As elsewhere, the two are linked
        ' only by the key values copied unchanged from the result.
        For r = 0 To CalcList.Tables("M_HtsSaigaiSonkinMeisai").Rows.Count - 1
            Dim row As HtsSaigaiSonkinMeisaiData.M_HtsSaigaiSonkinMeisaiRow = HtsNoufuListInputData.HtsSaigaiSonkinMeisaiData.M_HtsSaigaiSonkinMeisai.NewM_HtsSaigaiSonkinMeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsSaigaiSonkinMeisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsSaigaiSonkinMeisaiData.M_HtsSaigaiSonkinMeisai.Rows.Add(row)
        Next

        '災害協定（損失見合額）テーブル
        HtsNoufuListInputData.HtsSaigaiSonshitsuData.M_HtsSaigaiSonshitsu.Clear()
        ' The loss header and its detail are refreshed in the next two blocks, and the detail is
        ' refreshed again after that.
        For r = 0 To CalcList.Tables("M_HtsSaigaiSonshitsu").Rows.Count - 1
            Dim row As HtsSaigaiSonshitsuData.M_HtsSaigaiSonshitsuRow = HtsNoufuListInputData.HtsSaigaiSonshitsuData.M_HtsSaigaiSonshitsu.NewM_HtsSaigaiSonshitsuRow
            row.ItemArray = CalcList.Tables("M_HtsSaigaiSonshitsu").Rows(r).ItemArray
            HtsNoufuListInputData.HtsSaigaiSonshitsuData.M_HtsSaigaiSonshitsu.Rows.Add(row)
        Next

        '「災害協定_損失見合額_明細」テーブル
        HtsNoufuListInputData.HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsSaigaiSonshitsuMeisai").Rows.Count - 1
            Dim row As HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisaiRow = HtsNoufuListInputData.HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisai.NewM_HtsSaigaiSonshitsuMeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsSaigaiSonshitsuMeisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisai.Rows.Add(row)
        Next

        'ＥＸ表示は当テーブル分全てセットする
        HtsNoufuListInputData.HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisai.Clear()
        ' The Clear just above removes the rows added by the previous block, so after this second
        ' pass M_HtsSaigaiSonshitsuMeisai again holds each result row once. For example, with four
        ' result rows the table ends with four, not eight.
        For r = 0 To CalcList.Tables("M_HtsSaigaiSonshitsuMeisai").Rows.Count - 1
            Dim row As HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisaiRow = HtsNoufuListInputData.HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisai.NewM_HtsSaigaiSonshitsuMeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsSaigaiSonshitsuMeisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisai.Rows.Add(row)
        Next

        '災害協定（利益見合額）テーブル
        HtsNoufuListInputData.HtsSaigaiEkikinMeisaiData.M_HtsSaigaiEkikinMeisai.Clear()
        ' Only the detail table is refreshed here. M_HtsSaigaiEkikin, which was sent in the
        ' request, is not cleared or refilled anywhere in this method.
        For r = 0 To CalcList.Tables("M_HtsSaigaiEkikinMeisai").Rows.Count - 1
            Dim row As HtsSaigaiEkikinMeisaiData.M_HtsSaigaiEkikinMeisaiRow = HtsNoufuListInputData.HtsSaigaiEkikinMeisaiData.M_HtsSaigaiEkikinMeisai.NewM_HtsSaigaiEkikinMeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsSaigaiEkikinMeisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsSaigaiEkikinMeisaiData.M_HtsSaigaiEkikinMeisai.Rows.Add(row)
        Next

        '地方税側　法人基本情報テーブル
        HtsNoufuListInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Clear()
        ' The local-tax corporate basic info is replaced from the result before the C-series
        ' tables, in the same order in which they were merged.
        For r = 0 To CalcList.Tables("M_HtsChihoBasicInfo").Rows.Count - 1
            Dim row As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow = HtsNoufuListInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.NewM_HtsChihoBasicInfoRow
            row.ItemArray = CalcList.Tables("M_HtsChihoBasicInfo").Rows(r).ItemArray
            HtsNoufuListInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Rows.Add(row)
        Next

        'Ｃ06テーブル
        HtsNoufuListInputData.HtsC06xData.M_HtsC06.Clear()
        ' M_HtsC06 and M_HtsC06Sono2 are separate tables with separate result names, refreshed one
        ' after the other.
        For r = 0 To CalcList.Tables("M_HtsC06").Rows.Count - 1
            Dim row As HtsC06Data.M_HtsC06Row = HtsNoufuListInputData.HtsC06xData.M_HtsC06.NewM_HtsC06Row
            row.ItemArray = CalcList.Tables("M_HtsC06").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC06xData.M_HtsC06.Rows.Add(row)
        Next

        'Ｃ06その２テーブル
        HtsNoufuListInputData.HtsC06Sono2Data.M_HtsC06Sono2.Clear()
        For r = 0 To CalcList.Tables("M_HtsC06Sono2").Rows.Count - 1
            Dim row As HtsC06Sono2Data.M_HtsC06Sono2Row = HtsNoufuListInputData.HtsC06Sono2Data.M_HtsC06Sono2.NewM_HtsC06Sono2Row
            row.ItemArray = CalcList.Tables("M_HtsC06Sono2").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC06Sono2Data.M_HtsC06Sono2.Rows.Add(row)
        Next

        'Ｃ06x02x05テーブル
        HtsNoufuListInputData.HtsC06x02x05Data.M_HtsC06x02x05.Clear()
        ' The C06x02x05 header and its detail are copied positionally, so the service's column
        ' order for both must match the local typed tables.
        For r = 0 To CalcList.Tables("M_HtsC06x02x05").Rows.Count - 1
            Dim row As HtsC06x02x05Data.M_HtsC06x02x05Row = HtsNoufuListInputData.HtsC06x02x05Data.M_HtsC06x02x05.NewM_HtsC06x02x05Row
            row.ItemArray = CalcList.Tables("M_HtsC06x02x05").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC06x02x05Data.M_HtsC06x02x05.Rows.Add(row)
        Next

        'Ｃ06x02x05基礎控除基礎所得明細テーブル
        HtsNoufuListInputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsC06x02x05Meisai").Rows.Count - 1
            Dim row As HtsC06x02x05MeisaiData.M_HtsC06x02x05MeisaiRow = HtsNoufuListInputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.NewM_HtsC06x02x05MeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsC06x02x05Meisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.Rows.Add(row)
        Next

        'Ｃ06x04x03テーブル
        HtsNoufuListInputData.HtsC06x04x03xData.M_HtsC06x04x03.Clear()
        ' M_HtsC06x04x03 stands alone here; no detail table follows it.
        For r = 0 To CalcList.Tables("M_HtsC06x04x03").Rows.Count - 1
            Dim row As HtsC06x04x03Data.M_HtsC06x04x03Row = HtsNoufuListInputData.HtsC06x04x03xData.M_HtsC06x04x03.NewM_HtsC06x04x03Row
            row.ItemArray = CalcList.Tables("M_HtsC06x04x03").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC06x04x03xData.M_HtsC06x04x03.Rows.Add(row)
        Next

        'Ｃ06x05テーブル
        HtsNoufuListInputData.HtsC06x05xData.M_HtsC06x05.Clear()
        ' The C06x05 family is refreshed from the top table down through its numbered sub-tables.
        ' Each is its own typed DataSet and result table.
        For r = 0 To CalcList.Tables("M_HtsC06x05").Rows.Count - 1
            Dim row As HtsC06x05Data.M_HtsC06x05Row = HtsNoufuListInputData.HtsC06x05xData.M_HtsC06x05.NewM_HtsC06x05Row
            row.ItemArray = CalcList.Tables("M_HtsC06x05").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC06x05xData.M_HtsC06x05.Rows.Add(row)
        Next

        'Ｃ06x05x02テーブル
        HtsNoufuListInputData.HtsC06x05x02xData.M_HtsC06x05x02.Clear()
        For r = 0 To CalcList.Tables("M_HtsC06x05x02").Rows.Count - 1
            Dim row As HtsC06x05x02Data.M_HtsC06x05x02Row = HtsNoufuListInputData.HtsC06x05x02xData.M_HtsC06x05x02.NewM_HtsC06x05x02Row
            row.ItemArray = CalcList.Tables("M_HtsC06x05x02").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC06x05x02xData.M_HtsC06x05x02.Rows.Add(row)
        Next

        'Ｃ06x05x02x02テーブル
        HtsNoufuListInputData.HtsC06x05x02x02xData.M_HtsC06x05x02x02.Clear()
        For r = 0 To CalcList.Tables("M_HtsC06x05x02x02").Rows.Count - 1
            Dim row As HtsC06x05x02x02Data.M_HtsC06x05x02x02Row = HtsNoufuListInputData.HtsC06x05x02x02xData.M_HtsC06x05x02x02.NewM_HtsC06x05x02x02Row
            row.ItemArray = CalcList.Tables("M_HtsC06x05x02x02").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC06x05x02x02xData.M_HtsC06x05x02x02.Rows.Add(row)
        Next

        'Ｃ06x05x02x03
        HtsNoufuListInputData.HtsC06x05x02x03xData.M_HtsC06x05x02x03.Clear()
        ' The existing label omits the word table, but this block does the same clear-and-copy as
        ' the others.
        For r = 0 To CalcList.Tables("M_HtsC06x05x02x03").Rows.Count - 1
            Dim row As HtsC06x05x02x03Data.M_HtsC06x05x02x03Row = HtsNoufuListInputData.HtsC06x05x02x03xData.M_HtsC06x05x02x03.NewM_HtsC06x05x02x03Row
            row.ItemArray = CalcList.Tables("M_HtsC06x05x02x03").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC06x05x02x03xData.M_HtsC06x05x02x03.Rows.Add(row)
        Next

        'Ｃ06x05x02x04
        HtsNoufuListInputData.HtsC06x05x02x04xData.M_HtsC06x05x02x04.Clear()
        For r = 0 To CalcList.Tables("M_HtsC06x05x02x04").Rows.Count - 1
            Dim row As HtsC06x05x02x04Data.M_HtsC06x05x02x04Row = HtsNoufuListInputData.HtsC06x05x02x04xData.M_HtsC06x05x02x04.NewM_HtsC06x05x02x04Row
            row.ItemArray = CalcList.Tables("M_HtsC06x05x02x04").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC06x05x02x04xData.M_HtsC06x05x02x04.Rows.Add(row)
        Next

        'Ｃ06x05x02x04前期明細テーブル
        HtsNoufuListInputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai.Clear()
        ' Previous-period and current-period detail tables follow the C06x05x02x04 header. Each is
        ' emptied and refilled independently.
        For r = 0 To CalcList.Tables("M_HtsC06x05x02x04ZenkiMeisai").Rows.Count - 1
            Dim row As HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisaiRow = HtsNoufuListInputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai.NewM_HtsC06x05x02x04ZenkiMeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsC06x05x02x04ZenkiMeisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai.Rows.Add(row)
        Next

        'Ｃ06x05x02x04当期明細テーブル
        HtsNoufuListInputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsC06x05x02x04ToukiMeisai").Rows.Count - 1
            Dim row As HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisaiRow = HtsNoufuListInputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai.NewM_HtsC06x05x02x04ToukiMeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsC06x05x02x04ToukiMeisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai.Rows.Add(row)
        Next

        'Ｃ06x05x03テーブル
        HtsNoufuListInputData.HtsC06x05x03xData.M_HtsC06x05x03.Clear()
        ' C06x05x03 and C06x05x03x02 each come with detail tables. The x02 header is followed by
        ' the two detail tables in the next blocks.
        For r = 0 To CalcList.Tables("M_HtsC06x05x03").Rows.Count - 1
            Dim row As HtsC06x05x03Data.M_HtsC06x05x03Row = HtsNoufuListInputData.HtsC06x05x03xData.M_HtsC06x05x03.NewM_HtsC06x05x03Row
            row.ItemArray = CalcList.Tables("M_HtsC06x05x03").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC06x05x03xData.M_HtsC06x05x03.Rows.Add(row)
        Next

        'Ｃ06x05x03明細テーブル
        HtsNoufuListInputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsC06x05x03Meisai").Rows.Count - 1
            Dim row As HtsC06x05x03MeisaiData.M_HtsC06x05x03MeisaiRow = HtsNoufuListInputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai.NewM_HtsC06x05x03MeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsC06x05x03Meisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai.Rows.Add(row)
        Next

        'Ｃ06x05x03x02テーブル
        HtsNoufuListInputData.HtsC06x05x03x02xData.M_HtsC06x05x03x02.Clear()
        For r = 0 To CalcList.Tables("M_HtsC06x05x03x02").Rows.Count - 1
            Dim row As HtsC06x05x03x02Data.M_HtsC06x05x03x02Row = HtsNoufuListInputData.HtsC06x05x03x02xData.M_HtsC06x05x03x02.NewM_HtsC06x05x03x02Row
            row.ItemArray = CalcList.Tables("M_HtsC06x05x03x02").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC06x05x03x02xData.M_HtsC06x05x03x02.Rows.Add(row)
        Next

        'Ｃ06x05x03x02被控除明細テーブル
        HtsNoufuListInputData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai.Clear()
        ' The Hihaken and Haken detail tables are separate result tables. Either can come back
        ' empty without affecting the other.
        For r = 0 To CalcList.Tables("M_HtsC06x05x03x02HihakenMeisai").Rows.Count - 1
            Dim row As HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisaiRow = HtsNoufuListInputData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai.NewM_HtsC06x05x03x02HihakenMeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsC06x05x03x02HihakenMeisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai.Rows.Add(row)
        Next

        'Ｃ06x05x03x02被控除明細テーブル（配賦前）テーブル
        HtsNoufuListInputData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsC06x05x03x02HakenMeisai").Rows.Count - 1
            Dim row As HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisaiRow = HtsNoufuListInputData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai.NewM_HtsC06x05x03x02HakenMeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsC06x05x03x02HakenMeisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai.Rows.Add(row)
        Next

        'Ｃ06x05x04テーブル
        HtsNoufuListInputData.HtsC06x05x04xData.M_HtsC06x05x04.Clear()
        ' C06x05x04 and C06x05x05 each have a payment detail and a receipt detail table. Their
        ' order differs between the two groups but has no effect, since each table is refilled on
        ' its own.
        For r = 0 To CalcList.Tables("M_HtsC06x05x04").Rows.Count - 1
            Dim row As HtsC06x05x04Data.M_HtsC06x05x04Row = HtsNoufuListInputData.HtsC06x05x04xData.M_HtsC06x05x04.NewM_HtsC06x05x04Row
            row.ItemArray = CalcList.Tables("M_HtsC06x05x04").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC06x05x04xData.M_HtsC06x05x04.Rows.Add(row)
        Next

        'Ｃ06x05x04支払明細テーブル
        HtsNoufuListInputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsC06x05x04ShiharaiMeisai").Rows.Count - 1
            Dim row As HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisaiRow = HtsNoufuListInputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai.NewM_HtsC06x05x04ShiharaiMeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsC06x05x04ShiharaiMeisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai.Rows.Add(row)
        Next

        'Ｃ06x05x04受取明細テーブル
        HtsNoufuListInputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsC06x05x04UketoriMeisai").Rows.Count - 1
            Dim row As HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisaiRow = HtsNoufuListInputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai.NewM_HtsC06x05x04UketoriMeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsC06x05x04UketoriMeisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai.Rows.Add(row)
        Next

        'Ｃ06x05x05テーブル
        HtsNoufuListInputData.HtsC06x05x05xData.M_HtsC06x05x05.Clear()
        For r = 0 To CalcList.Tables("M_HtsC06x05x05").Rows.Count - 1
            Dim row As HtsC06x05x05Data.M_HtsC06x05x05Row = HtsNoufuListInputData.HtsC06x05x05xData.M_HtsC06x05x05.NewM_HtsC06x05x05Row
            row.ItemArray = CalcList.Tables("M_HtsC06x05x05").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC06x05x05xData.M_HtsC06x05x05.Rows.Add(row)
        Next

        'Ｃ06x05x05受取明細テーブル
        HtsNoufuListInputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsC06x05x05UketoriMeisai").Rows.Count - 1
            Dim row As HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisaiRow = HtsNoufuListInputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai.NewM_HtsC06x05x05UketoriMeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsC06x05x05UketoriMeisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai.Rows.Add(row)
        Next

        'Ｃ06x05x05支払明細テーブル
        HtsNoufuListInputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsC06x05x05ShiharaiMeisai").Rows.Count - 1
            Dim row As HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisaiRow = HtsNoufuListInputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai.NewM_HtsC06x05x05ShiharaiMeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsC06x05x05ShiharaiMeisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai.Rows.Add(row)
        Next

        'Ｃ06x05x06x03テーブル
        HtsNoufuListInputData.HtsC06x05x06x03Data.M_HtsC06x05x06x03.Clear()
        ' Like the B06x07 block, the row variable lives outside the loop. Every pass assigns a
        ' fresh row, so rows already added are never overwritten through it.
        Dim rowC06x05x06x03 As HtsC06x05x06x03Data.M_HtsC06x05x06x03Row = Nothing
        For r = 0 To CalcList.Tables("M_HtsC06x05x06x03").Rows.Count - 1
            rowC06x05x06x03 = HtsNoufuListInputData.HtsC06x05x06x03Data.M_HtsC06x05x06x03.NewM_HtsC06x05x06x03Row
            rowC06x05x06x03.ItemArray = CalcList.Tables("M_HtsC06x05x06x03").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC06x05x06x03Data.M_HtsC06x05x06x03.Rows.Add(rowC06x05x06x03)
        Next

        'Ｃ06x06テーブル
        HtsNoufuListInputData.HtsC06x06Data.Clear()
        ' The Clear above is called on the whole HtsC06x06Data DataSet, which empties every table
        ' it holds; this loop then refills only M_HtsC06x06.
        For r = 0 To CalcList.Tables("M_HtsC06x06").Rows.Count - 1
            Dim row As HtsC06x06Data.M_HtsC06x06Row = HtsNoufuListInputData.HtsC06x06Data.M_HtsC06x06.NewM_HtsC06x06Row
            row.ItemArray = CalcList.Tables("M_HtsC06x06").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC06x06Data.M_HtsC06x06.Rows.Add(row)
        Next

        'Ｃ06x06収入明細テーブル
        HtsNoufuListInputData.HtsC06x06ShunyuMeisaiData.Clear()
        ' Again the entire HtsC06x06ShunyuMeisaiData DataSet is cleared above, not just
        ' M_HtsC06x06ShunyuMeisai, before this table alone is refilled.
        For r = 0 To CalcList.Tables("M_HtsC06x06ShunyuMeisai").Rows.Count - 1
            Dim row As HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisaiRow = HtsNoufuListInputData.HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisai.NewM_HtsC06x06ShunyuMeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsC06x06ShunyuMeisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisai.Rows.Add(row)
        Next

        'Ｃ06x06控除明細テーブル
        HtsNoufuListInputData.HtsC06x06KojoMeisaiData.Clear()
        ' The income and deduction detail tables of C06x06 both use whole-DataSet clears. Any
        ' other table those DataSets contain is left empty after this method.
        For r = 0 To CalcList.Tables("M_HtsC06x06KojoMeisai").Rows.Count - 1
            Dim row As HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisaiRow = HtsNoufuListInputData.HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisai.NewM_HtsC06x06KojoMeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsC06x06KojoMeisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisai.Rows.Add(row)
        Next

        'Ｃ06x09テーブル
        HtsNoufuListInputData.HtsC06x09xData.M_HtsC06x09.Clear()
        ' From C06x09 onward, the per-table Clear calls target the typed table again rather than
        ' its DataSet.
        For r = 0 To CalcList.Tables("M_HtsC06x09").Rows.Count - 1
            Dim row As HtsC06x09Data.M_HtsC06x09Row = HtsNoufuListInputData.HtsC06x09xData.M_HtsC06x09.NewM_HtsC06x09Row
            row.ItemArray = CalcList.Tables("M_HtsC06x09").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC06x09xData.M_HtsC06x09.Rows.Add(row)
        Next

        'Ｃ06x09明細テーブル
        HtsNoufuListInputData.HtsC06x09MeisaiData.M_HtsC06x09Meisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsC06x09Meisai").Rows.Count - 1
            Dim row As HtsC06x09MeisaiData.M_HtsC06x09MeisaiRow = HtsNoufuListInputData.HtsC06x09MeisaiData.M_HtsC06x09Meisai.NewM_HtsC06x09MeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsC06x09Meisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC06x09MeisaiData.M_HtsC06x09Meisai.Rows.Add(row)
        Next

        'Ｃ06x11テーブル
        HtsNoufuListInputData.HtsC06x11Data.M_HtsC06x11.Clear()
        For r = 0 To CalcList.Tables("M_HtsC06x11").Rows.Count - 1
            Dim row As HtsC06x11Data.M_HtsC06x11Row = HtsNoufuListInputData.HtsC06x11Data.M_HtsC06x11.NewM_HtsC06x11Row
            row.ItemArray = CalcList.Tables("M_HtsC06x11").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC06x11Data.M_HtsC06x11.Rows.Add(row)
        Next

        'Ｃ06x11明細テーブル
        HtsNoufuListInputData.HtsC06x11MeisaiData.M_HtsC06x11Meisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsC06x11Meisai").Rows.Count - 1
            Dim row As HtsC06x11MeisaiData.M_HtsC06x11MeisaiRow = HtsNoufuListInputData.HtsC06x11MeisaiData.M_HtsC06x11Meisai.NewM_HtsC06x11MeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsC06x11Meisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC06x11MeisaiData.M_HtsC06x11Meisai.Rows.Add(row)
        Next

        'Ｃ06x14テーブル
        HtsNoufuListInputData.HtsC06x14Data.M_HtsC06x14.Clear()
        ' M_HtsC06x14 is a single table without details, replaced in full.
        For r = 0 To CalcList.Tables("M_HtsC06x14").Rows.Count - 1
            Dim row As HtsC06x14Data.M_HtsC06x14Row = HtsNoufuListInputData.HtsC06x14Data.M_HtsC06x14.NewM_HtsC06x14Row
            row.ItemArray = CalcList.Tables("M_HtsC06x14").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC06x14Data.M_HtsC06x14.Rows.Add(row)
        Next

        'Ｃ07x02テーブル
        HtsNoufuListInputData.HtsC07x02Data.M_HtsC07x02.Clear()
        ' The C07x02 header is followed by three detail tables, and then by the x01 and x02
        ' sub-tables, each with its own detail.
        For r = 0 To CalcList.Tables("M_HtsC07x02").Rows.Count - 1
            Dim row As HtsC07x02Data.M_HtsC07x02Row = HtsNoufuListInputData.HtsC07x02Data.M_HtsC07x02.NewM_HtsC07x02Row
            row.ItemArray = CalcList.Tables("M_HtsC07x02").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC07x02Data.M_HtsC07x02.Rows.Add(row)
        Next

        'Ｃ07x02明細テーブル
        HtsNoufuListInputData.HtsC07x02MeisaiData.M_HtsC07x02Meisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsC07x02Meisai").Rows.Count - 1
            Dim row As HtsC07x02MeisaiData.M_HtsC07x02MeisaiRow = HtsNoufuListInputData.HtsC07x02MeisaiData.M_HtsC07x02Meisai.NewM_HtsC07x02MeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsC07x02Meisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC07x02MeisaiData.M_HtsC07x02Meisai.Rows.Add(row)
        Next

        'Ｃ07x02その１明細テーブル
        HtsNoufuListInputData.HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai.Clear()
        ' The Sono1 and Sono2 detail tables come back as separate result tables. Both must exist
        ' in the result even if empty.
        For r = 0 To CalcList.Tables("M_HtsC07x02Sono1Meisai").Rows.Count - 1
            Dim row As HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1MeisaiRow = HtsNoufuListInputData.HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai.NewM_HtsC07x02Sono1MeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsC07x02Sono1Meisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai.Rows.Add(row)
        Next

        'Ｃ07x02その２明細テーブル
        HtsNoufuListInputData.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsC07x02Sono2Meisai").Rows.Count - 1
            Dim row As HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2MeisaiRow = HtsNoufuListInputData.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai.NewM_HtsC07x02Sono2MeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsC07x02Sono2Meisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai.Rows.Add(row)
        Next

        'Ｃ07x02x01テーブル
        HtsNoufuListInputData.HtsC07x02x01Data.M_HtsC07x02x01.Clear()
        ' C07x02x01 and C07x02x02 are refreshed after all C07x02 details, each as a header with
        ' one detail table.
        For r = 0 To CalcList.Tables("M_HtsC07x02x01").Rows.Count - 1
            Dim row As HtsC07x02x01Data.M_HtsC07x02x01Row = HtsNoufuListInputData.HtsC07x02x01Data.M_HtsC07x02x01.NewM_HtsC07x02x01Row
            row.ItemArray = CalcList.Tables("M_HtsC07x02x01").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC07x02x01Data.M_HtsC07x02x01.Rows.Add(row)
        Next

        'Ｃ07x02x01明細テーブル
        HtsNoufuListInputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsC07x02x01Meisai").Rows.Count - 1
            Dim row As HtsC07x02x01MeisaiData.M_HtsC07x02x01MeisaiRow = HtsNoufuListInputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.NewM_HtsC07x02x01MeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsC07x02x01Meisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.Rows.Add(row)
        Next

        'Ｃ07x02x02テーブル
        HtsNoufuListInputData.HtsC07x02x02Data.M_HtsC07x02x02.Clear()
        For r = 0 To CalcList.Tables("M_HtsC07x02x02").Rows.Count - 1
            Dim row As HtsC07x02x02Data.M_HtsC07x02x02Row = HtsNoufuListInputData.HtsC07x02x02Data.M_HtsC07x02x02.NewM_HtsC07x02x02Row
            row.ItemArray = CalcList.Tables("M_HtsC07x02x02").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC07x02x02Data.M_HtsC07x02x02.Rows.Add(row)
        Next

        'Ｃ07x02x02明細テーブル
        HtsNoufuListInputData.HtsC07x02x02MeisaiData.M_HtsC07x02x02Meisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsC07x02x02Meisai").Rows.Count - 1
            Dim row As HtsC07x02x02MeisaiData.M_HtsC07x02x02MeisaiRow = HtsNoufuListInputData.HtsC07x02x02MeisaiData.M_HtsC07x02x02Meisai.NewM_HtsC07x02x02MeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsC07x02x02Meisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC07x02x02MeisaiData.M_HtsC07x02x02Meisai.Rows.Add(row)
        Next

        'C10x
        HtsNoufuListInputData.HtsC10xData.M_HtsC10.Clear()
        ' C10 has a main table and two note tables, refreshed as three independent blocks.
        For r = 0 To CalcList.Tables("M_HtsC10").Rows.Count - 1
            Dim row As HtsC10Data.M_HtsC10Row = HtsNoufuListInputData.HtsC10xData.M_HtsC10.NewM_HtsC10Row
            row.ItemArray = CalcList.Tables("M_HtsC10").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC10xData.M_HtsC10.Rows.Add(row)
        Next

        'C10x注意①
        HtsNoufuListInputData.HtsC10xSeizoData.M_HtsC10xSeizo.Clear()
        ' The two C10 note tables are not tied to the main table by anything in this method; each
        ' simply mirrors its result table.
        For r = 0 To CalcList.Tables("M_HtsC10xSeizo").Rows.Count - 1
            Dim row As HtsC10xSeizoData.M_HtsC10xSeizoRow = HtsNoufuListInputData.HtsC10xSeizoData.M_HtsC10xSeizo.NewM_HtsC10xSeizoRow
            row.ItemArray = CalcList.Tables("M_HtsC10xSeizo").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC10xSeizoData.M_HtsC10xSeizo.Rows.Add(row)
        Next

        'C10x注意②
        HtsNoufuListInputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo.Clear()
        For r = 0 To CalcList.Tables("M_HtsC10xHiSeizo").Rows.Count - 1
            Dim row As HtsC10xHiSeizoData.M_HtsC10xHiSeizoRow = HtsNoufuListInputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo.NewM_HtsC10xHiSeizoRow
            row.ItemArray = CalcList.Tables("M_HtsC10xHiSeizo").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo.Rows.Add(row)
        Next

        'C20その１明細
        HtsNoufuListInputData.HtsC20MeisaiData.M_HtsC20Meisai.Clear()
        ' The C20 detail tables are refreshed without a C20 header block in this method; only
        ' detail tables for C20 itself are replaced here.
        For r = 0 To CalcList.Tables("M_HtsC20Meisai").Rows.Count - 1
            Dim row As HtsC20MeisaiData.M_HtsC20MeisaiRow = HtsNoufuListInputData.HtsC20MeisaiData.M_HtsC20Meisai.NewM_HtsC20MeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsC20Meisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC20MeisaiData.M_HtsC20Meisai.Rows.Add(row)
        Next

        'C20事業所明細
        HtsNoufuListInputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsC20JigyoshoMeisai").Rows.Count - 1
            Dim row As HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisaiRow = HtsNoufuListInputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.NewM_HtsC20JigyoshoMeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsC20JigyoshoMeisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.Rows.Add(row)
        Next

        'Ｃ22x02テーブル
        HtsNoufuListInputData.HtsC22x02xData.M_HtsC22x02.Clear()
        ' C22x02's header and detail are replaced the same way, header first.
        For r = 0 To CalcList.Tables("M_HtsC22x02").Rows.Count - 1
            Dim row As HtsC22x02Data.M_HtsC22x02Row = HtsNoufuListInputData.HtsC22x02xData.M_HtsC22x02.NewM_HtsC22x02Row
            row.ItemArray = CalcList.Tables("M_HtsC22x02").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC22x02xData.M_HtsC22x02.Rows.Add(row)
        Next

        'Ｃ22x02明細テーブル
        HtsNoufuListInputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsC22x02Meisai").Rows.Count - 1
            Dim row As HtsC22x02MeisaiData.M_HtsC22x02MeisaiRow = HtsNoufuListInputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai.NewM_HtsC22x02MeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsC22x02Meisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai.Rows.Add(row)
        Next

        '予定納付（道府県）テーブル
        HtsNoufuListInputData.HtsYoteiDofukenData.M_HtsYoteiDofuken.Clear()
        ' Three scheduled-payment tables follow. Each is cleared and refilled independently, so
        ' one can end empty while the others have rows.
        For r = 0 To CalcList.Tables("M_HtsYoteiDofuken").Rows.Count - 1
            Dim row As HtsYoteiDofukenData.M_HtsYoteiDofukenRow = HtsNoufuListInputData.HtsYoteiDofukenData.M_HtsYoteiDofuken.NewM_HtsYoteiDofukenRow
            row.ItemArray = CalcList.Tables("M_HtsYoteiDofuken").Rows(r).ItemArray
            HtsNoufuListInputData.HtsYoteiDofukenData.M_HtsYoteiDofuken.Rows.Add(row)
        Next

        '予定納付（道府県）その２テーブル
        HtsNoufuListInputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2.Clear()
        For r = 0 To CalcList.Tables("M_HtsYoteiDofukenSono2").Rows.Count - 1
            Dim row As HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2Row = HtsNoufuListInputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2.NewM_HtsYoteiDofukenSono2Row
            row.ItemArray = CalcList.Tables("M_HtsYoteiDofukenSono2").Rows(r).ItemArray
            HtsNoufuListInputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2.Rows.Add(row)
        Next

        '予定納付（予定道府県その２　二次除く）テーブル
        HtsNoufuListInputData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo.Clear()
        For r = 0 To CalcList.Tables("M_HtsYoteiDofukenSono2Jiyo").Rows.Count - 1
            Dim row As HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2JiyoRow = HtsNoufuListInputData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo.NewM_HtsYoteiDofukenSono2JiyoRow
            row.ItemArray = CalcList.Tables("M_HtsYoteiDofukenSono2Jiyo").Rows(r).ItemArray
            HtsNoufuListInputData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo.Rows.Add(row)
        Next

        'Ｃ20x03テーブル
        HtsNoufuListInputData.HtsC20x03xData.M_HtsC20x03.Clear()
        ' C20x03 and C20x04x02 each have a header and a detail, while C20x04 contributes only a
        ' detail table in this method.
        For r = 0 To CalcList.Tables("M_HtsC20x03").Rows.Count - 1
            Dim row As HtsC20x03Data.M_HtsC20x03Row = HtsNoufuListInputData.HtsC20x03xData.M_HtsC20x03.NewM_HtsC20x03Row
            row.ItemArray = CalcList.Tables("M_HtsC20x03").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC20x03xData.M_HtsC20x03.Rows.Add(row)
        Next

        'Ｃ20x03明細テーブル
        HtsNoufuListInputData.HtsC20x03xMeisaiData.M_HtsC20x03Meisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsC20x03Meisai").Rows.Count - 1
            Dim row As HtsC20x03MeisaiData.M_HtsC20x03MeisaiRow = HtsNoufuListInputData.HtsC20x03xMeisaiData.M_HtsC20x03Meisai.NewM_HtsC20x03MeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsC20x03Meisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC20x03xMeisaiData.M_HtsC20x03Meisai.Rows.Add(row)
        Next

        'Ｃ20x04テーブル
        HtsNoufuListInputData.HtsC20x04MeisaiData.M_HtsC20x04Meisai.Clear()
        ' M_HtsC20x04Meisai is refreshed without a matching C20x04 header table, since none is
        ' sent or read back here.
        For r = 0 To CalcList.Tables("M_HtsC20x04Meisai").Rows.Count - 1
            Dim row As HtsC20x04MeisaiData.M_HtsC20x04MeisaiRow = HtsNoufuListInputData.HtsC20x04MeisaiData.M_HtsC20x04Meisai.NewM_HtsC20x04MeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsC20x04Meisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC20x04MeisaiData.M_HtsC20x04Meisai.Rows.Add(row)
        Next

        'Ｃ20x04x02テーブル
        HtsNoufuListInputData.HtsC20x04x02Data.M_HtsC20x04x02.Clear()
        For r = 0 To CalcList.Tables("M_HtsC20x04x02").Rows.Count - 1
            Dim row As HtsC20x04x02Data.M_HtsC20x04x02Row = HtsNoufuListInputData.HtsC20x04x02Data.M_HtsC20x04x02.NewM_HtsC20x04x02Row
            row.ItemArray = CalcList.Tables("M_HtsC20x04x02").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC20x04x02Data.M_HtsC20x04x02.Rows.Add(row)
        Next

        'Ｃ20x04x02明細テーブル
        HtsNoufuListInputData.HtsC20x04x02MeisaiData.M_HtsC20x04x02Meisai.Clear()
        For r = 0 To CalcList.Tables("M_HtsC20x04x02Meisai").Rows.Count - 1
            Dim row As HtsC20x04x02MeisaiData.M_HtsC20x04x02MeisaiRow = HtsNoufuListInputData.HtsC20x04x02MeisaiData.M_HtsC20x04x02Meisai.NewM_HtsC20x04x02MeisaiRow
            row.ItemArray = CalcList.Tables("M_HtsC20x04x02Meisai").Rows(r).ItemArray
            HtsNoufuListInputData.HtsC20x04x02MeisaiData.M_HtsC20x04x02Meisai.Rows.Add(row)
        Next

        '配賦計算科目用入力テーブル
        HtsNoufuListInputData.HtsY06x04x03Data.M_HtsY06x04x03.Clear()
        ' The allocation input table is refreshed from the result like the tax tables, so any
        ' local changes to it not returned by the service are lost.
        For r = 0 To CalcList.Tables("M_HtsY06x04x03").Rows.Count - 1
            Dim row As HtsY06x04x03Data.M_HtsY06x04x03Row = HtsNoufuListInputData.HtsY06x04x03Data.M_HtsY06x04x03.NewM_HtsY06x04x03Row
            row.ItemArray = CalcList.Tables("M_HtsY06x04x03").Rows(r).ItemArray
            HtsNoufuListInputData.HtsY06x04x03Data.M_HtsY06x04x03.Rows.Add(row)
        Next

        '医療法人計算書基底テーブル
        HtsNoufuListInputData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho.Clear()
        ' This is the last table copied. After this loop the method returns, and callers see the
        ' calculation only through the refreshed tables in HtsNoufuListInputData, since nothing is
        ' returned.
        For r = 0 To CalcList.Tables("M_HtsIryoHojinKeisansho").Rows.Count - 1
            Dim row As HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisanshoRow = HtsNoufuListInputData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho.NewM_HtsIryoHojinKeisanshoRow
            row.ItemArray = CalcList.Tables("M_HtsIryoHojinKeisansho").Rows(r).ItemArray
            HtsNoufuListInputData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho.Rows.Add(row)
        Next
    End Sub

#End Region

End Class
