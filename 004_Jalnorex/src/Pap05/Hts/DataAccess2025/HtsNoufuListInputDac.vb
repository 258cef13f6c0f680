Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Common2.DataAccess
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.Data2025.HtsC06Data
Imports Jalnorex.Pap05.Hts.Data2025.HtsC20MeisaiData

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' Data access for the payment-list entry screen. SelectData gathers every form's data and the
    ''' rate tables into one result. DeleteInsertData writes the forms back in one transaction.
    ''' </summary>
    <ClassVersionAttribute("11.4.3")> Public Class HtsNoufuListInputDac
        Inherits DacBase

#Region "メソッド"

#Region "ひな形"

#Region "SelectData"

        ''' <summary>
        ''' Loads every form's data for the client in userContext, the rate tables for its fiscal
        ''' years and HtsFukinitsuTaishoInfoData. It then trims the rate tables. Any failure
        ''' propagates, and no partial result is returned.
        ''' </summary>
        Public Function SelectData(ByVal userContext As UserContextData) As HtsNoufuListInputResultData

            ' The Catch below does nothing but rethrow, so this Try adds no recovery. SelectData
            ' opens no connection of its own and begins no transaction. Each SelectInfo call runs
            ' on its own, unlike the single shared transaction that DeleteInsertData uses for
            ' writing.
            Try

                ' A fresh result is created per call, so each Merge starts from empty datasets and
                ' nothing carries over from an earlier load.
                Dim HtsNoufuListInputResult As New HtsNoufuListInputResultData

                ' CmmKomonsakiInfoDac has no matching call in DeleteInsertData, so its data is
                ' loaded for the screen but never saved there.
                SelectDataEach(HtsNoufuListInputResult, New CmmKomonsakiInfoDac, userContext)
                ' From here to the last form load, the calls run in the same order as the save
                ' calls in DeleteInsertData, so the two lists can be compared side by side. Every
                ' call reads userContext.Komonsaki.NaibuID. A userContext whose Komonsaki is
                ' Nothing therefore fails with NullReferenceException at the very first call
                ' above.
                SelectDataEach(HtsNoufuListInputResult, New HtsBasicInfoDac, userContext)
                ' SelectDataEach merges into whatever FindDataset returns and does not test it for
                ' Nothing. If a DAC's TypeDataSetId had no dataset in the result, Merge would
                ' throw here and end SelectData. DeleteInsertDataEach would simply skip the same
                ' DAC.
                SelectDataEach(HtsNoufuListInputResult, New HtsInyoKamokuDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsBeppyoRelationDac, userContext)
                ' Each call builds a new DAC instance that SelectDataEach uses once.
                ' DeleteInsertData builds its own instances again, so no DAC instance state
                ' carries over from a load to a later save.
                SelectDataEach(HtsNoufuListInputResult, New HtsBeppyoAutoTenkiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsJigyoshoInfoDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB010CommonDac, userContext)
                ' HtsB01Dac and every DAC after it are passed as IHtsDac. SelectDataEach uses only
                ' TypeDataSetId and SelectInfo from it. A form added to both lists therefore needs
                ' a DAC that provides those two members, plus DeleteInfo and InsertInfo for
                ' DeleteInsertDataEach.
                SelectDataEach(HtsNoufuListInputResult, New HtsB01Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB02Dac, userContext)
                ' A detail DAC is loaded by its own call, with the same office, client and version
                ' arguments as the header DAC just above it. No argument of any call depends on
                ' the output of an earlier call.
                SelectDataEach(HtsNoufuListInputResult, New HtsB02MeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB03x01Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB04Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB04KasanMeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB04GenzanMeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB05x01Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB05x01MeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB05x01fDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB05x01fMeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB05x02Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB06x01Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB06x01KobetsuMeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB06x01KambenMeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB06x01OtherMeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB06x02Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB06x02KasanMeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB06x02GenzanMeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB06x02x02Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB06x03Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB06x03MeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB06x03fx01Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB06x03fx01MeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB06x04Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB06x04MeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB06x07Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB06x09Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB06x10Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB06x11Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB06x11xUriageMeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB06x11xShikenMeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB06x12Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB06x12Meisai2Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB06x15Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB06x15MeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB06x23Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB06x23MeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB06x24Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB06x24f1Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB06x24f1MeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsTokubetsuKojoMeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsChokaKoseigakuMeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB07x01Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB07x01MeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB07x03Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB07x03MeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB07x04Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB07x04MeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB08x01Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB08x01RenketsuMeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB08x01KankeiMeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB08x01OtherMeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB08x01HishihaiMeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB10x08Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB10x08MeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB11x01Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB11x01MeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB11x01x02Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB11x01x02MeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB11x02Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB14x02Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB14x02MeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB14x06Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB14x06MeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB14x09Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB15Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB15MeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB16x01Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB16x01MeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB16x02Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB16x02MeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB16x04Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB16x04MeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB16x06Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB16x06KintoMeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB16x06IchijiMeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB16x07Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB16x07MeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB16x08Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB16x10Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsB16x10MeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsKampuSeikyushoDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsTekiyogakuMeisaiKyotsuDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsTekiyogakuMeisaiMeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsSaigaiKampuSeikyuCommonDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsSaigaiKampuSeikyuDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsSaigaiKessonDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsSaigaiSonkinDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsSaigaiSonkinMeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsSaigaiSonshitsuDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsSaigaiSonshitsuMeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsSaigaiEkikinDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsSaigaiEkikinMeisaiDac, userContext)
                ' RemoveZeiritsuData reads only the M_HtsC06 and M_HtsC20Meisai tables. DACs
                ' loaded here or in the blocks below do not change which rate rows are kept unless
                ' their rows land in one of those two tables.
                SelectDataEach(HtsNoufuListInputResult, New HtsChihoBasicInfoDac, userContext)
                ' RemoveZeiritsuData builds its prefecture and municipality lists from the C06 and
                ' C20 detail data. These loads must stay ahead of the trim at the end.
                SelectDataEach(HtsNoufuListInputResult, New HtsC06Dac, userContext)
                ' Only rows in HtsC06xData.M_HtsC06 feed the prefecture list. A prefecture code
                ' that appears only in some other C06 table does not keep its rate rows, whichever
                ' DAC filled that table.
                SelectDataEach(HtsNoufuListInputResult, New HtsC06Sono2Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC06x02x05Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC06x02x05MeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC06x04x03Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC06x05Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC06x05x02Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC06x05x02x02Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC06x05x02x03Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC06x05x02x04Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC06x05x02x04ZenkiMeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC06x05x02x04ToukiMeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC06x05x03Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC06x05x03MeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC06x05x03x02Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC06x05x03x02HihakenMeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC06x05x03x02HakenMeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC06x05x04Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC06x05x04ShiharaiMeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC06x05x04UketoriMeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC06x05x05Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC06x05x05UketoriMeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC06x05x05ShiharaiMeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC06x05x06x03Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC06x06Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC06x06ShunyuMeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC06x06KojoMeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC06x09Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC06x09MeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC06x11Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC06x11MeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC06x14Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC07x02Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC07x02MeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC07x02Sono1MeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC07x02Sono2MeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC07x02x01Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC07x02x01MeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC07x02x02Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC07x02x02MeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC10Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC10xSeizoDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC10xHiSeizoDac, userContext)
                ' Rows in HtsC20MeisaiData.M_HtsC20Meisai supply contList20, whichever load fills
                ' them. Example: codes "123456", "123456" and "234567" give a list of those three
                ' plus "000000". A municipal rate row coded "345678" is then removed, while rows
                ' coded "123456", "234567" or "000000" are kept.
                SelectDataEach(HtsNoufuListInputResult, New HtsC20MeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC20JigyoshoMeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC22x02Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC22x02MeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsYoteiDofukenDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsYoteiDofukenSono2Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsYoteiDofukenSono2JiyoDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC20x03Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC20x03MeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC20x04MeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC20x04x02Dac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsC20x04x02MeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsIryoHojinKeisanshoDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsY06x04x03Dac, userContext)
                ' HtsNoufuListDac and HtsNoufuListMeisaiDac go through SelectDataEach and
                ' TypeDataSetId exactly like the forms. DeleteInsertData saves them by delete and
                ' re-insert like any other form.
                SelectDataEach(HtsNoufuListInputResult, New HtsNoufuListDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsNoufuListMeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsJigyoListDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsJigyoListMeisaiDac, userContext)
                SelectDataEach(HtsNoufuListInputResult, New HtsShityoListDac, userContext)
                ' HtsShityoListMeisaiDac is the last load that DeleteInsertData also saves. There
                ' it is the final call before Commit.
                SelectDataEach(HtsNoufuListInputResult, New HtsShityoListMeisaiDac, userContext)
                ' HtsKomokuGuideDac is loaded only. DeleteInsertData has no call for it.
                SelectDataEach(HtsNoufuListInputResult, New HtsKomokuGuideDac, userContext)

                ' 税率情報
                Dim fromJigyoNendo As Date = userContext.Komonsaki.FromJigyoNendo
                ' The rate tables are selected by office ID and the client's fiscal-year range,
                ' not by client. Narrowing them to this client happens only in RemoveZeiritsuData.
                Dim toJigyoNendo As Date = userContext.Komonsaki.ToJigyoNendo

                ' The rate tables come back whole for the office and fiscal-year span.
                ' RemoveZeiritsuData trims them at the end using the C06 and C20 detail rows
                ' already in the result. If those form loads ran after the trim, the code lists
                ' would be empty and only the "00" and "000000" rows would survive.
                HtsNoufuListInputResult.CmmZeiritsuShiHojinData.Merge(New CmmZeiritsuShiHojinDac().SelectInfo(userContext.JimushoID, fromJigyoNendo, toJigyoNendo))
                ' The rate DACs do not go through SelectDataEach. Each SelectInfo takes the office
                ' ID and the two dates, and its rows are merged into a named property of the
                ' result rather than a dataset found by TypeDataSetId. DeleteInsertData has no
                ' call for any of them, so rate rows are loaded and never written back.
                HtsNoufuListInputResult.CmmZeiritsuShiKintoData.Merge(New CmmZeiritsuShiKintoDac().SelectInfo(userContext.JimushoID, fromJigyoNendo, toJigyoNendo))
                HtsNoufuListInputResult.CmmZeiritsuKenHojinData.Merge(New CmmZeiritsuKenHojinDac().SelectInfo(userContext.JimushoID, fromJigyoNendo, toJigyoNendo))
                ' Like the KenHojin table above, this table keeps only rows whose prefecture code
                ' is in contList. Its rows for other prefectures in the fiscal-year span are
                ' dropped before the result is returned.
                HtsNoufuListInputResult.CmmZeiritsuKenKintoData.Merge(New CmmZeiritsuKenKintoDac().SelectInfo(userContext.JimushoID, fromJigyoNendo, toJigyoNendo))
                ' CmmZeiritsuTokubetsukuKintoData is loaded like the others, but
                ' RemoveZeiritsuData has no filter for it. Every row returned for the office and
                ' fiscal-year span reaches the caller, whatever its prefecture or municipality.
                HtsNoufuListInputResult.CmmZeiritsuTokubetsukuKintoData.Merge(New CmmZeiritsuTokubetsukuKintoDac().SelectInfo(userContext.JimushoID, fromJigyoNendo, toJigyoNendo))
                ' Both Gaikei tables are filtered by prefecture code against contList, not by
                ' municipality code, even though they load alongside the municipal ShiHojin and
                ' ShiKinto tables.
                HtsNoufuListInputResult.CmmZeiritsuGaikeiGaiData.Merge(New CmmZeiritsuGaikeiGaiDac().SelectInfo(userContext.JimushoID, fromJigyoNendo, toJigyoNendo))
                ' After this call all seven rate tables are filled. HtsFukinitsuTaishoInfoData
                ' below is queried by office ID and subsystem version, with no fiscal-year dates,
                ' and RemoveZeiritsuData does not touch it.
                HtsNoufuListInputResult.CmmZeiritsuGaikeiData.Merge(New CmmZeiritsuGaikeiDac().SelectInfo(userContext.JimushoID, fromJigyoNendo, toJigyoNendo))

                ' 不均一対応情報
                HtsNoufuListInputResult.HtsFukinitsuTaishoInfoData.Merge(New HtsFukinitsuTaishoInfoDac().SelectInfo(userContext.JimushoID, userContext.SubSystemVersion))

                ' 画面制御対応
                HtsNoufuListInputResult.initialize(userContext.JimushoID, userContext.Komonsaki.NaibuID)

                ' 使用していない都道府県・市区町村の税率を取り除く
                RemoveZeiritsuData(HtsNoufuListInputResult)

                ' By this point the trimmed rate tables hold only rows for prefectures and
                ' municipalities the client's forms use. Rows coded "00" or "000000" are also
                ' kept.
                Return HtsNoufuListInputResult

            Catch ex As Exception
                ' An exception from a DAC query, a Merge, initialize or the trim reaches the
                ' caller here as the same exception object. It is neither wrapped nor logged.
                Throw ex
            End Try

        End Function

        ''' <summary>
        ''' Loads one form through its DAC into the matching dataset of the result.
        ''' </summary>
        Private Sub SelectDataEach(ByVal resultData As HtsNoufuListInputResultData, ByVal dac As IHtsDac, ByVal userContext As UserContextData)

            ' Every DAC is queried with the same office, client and subsystem version. The two
            ' skipped optional arguments take the defaults declared on IHtsDac. The returned rows
            ' are merged into the result's dataset registered under the DAC's TypeDataSetId.
            resultData.FindDataset(dac.TypeDataSetId).Merge(dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , userContext.SubSystemVersion))

        End Sub

        '使用していない都道府県・市区町村の税率設定を取り除く
        Private Sub RemoveZeiritsuData(ByVal result As HtsNoufuListInputResultData)
            ' Prefecture codes in use come from the C06 rows already in the result, so this must
            ' run after those rows are loaded. Duplicate codes in the list do no harm to Contains.
            Dim contList As List(Of String) = (From r In result.HtsC06xData.M_HtsC06 Select r.TodofukenCode).ToList
            ' Municipality codes in use come from the C20 detail rows. The two municipal tables
            ' below are filtered by these codes, and the four prefectural tables by contList.
            Dim contList20 As List(Of String) = (From r In result.HtsC20MeisaiData.M_HtsC20Meisai Select r.ShikuchosonCode).ToList
            ' "00" is added so that rate rows carrying this prefecture code are always kept, even
            ' when no C06 row names it or C06 is empty.
            contList.Add("00")
            ' "000000" is added in the same way, so municipal rate rows with this code are always
            ' kept, even when C20 has no rows.
            contList20.Add("000000")
            ' ToList materializes the matching rows before any is removed. Removing rows from a
            ' DataTable while a query still enumerates it throws InvalidOperationException. The
            ' typed Remove call takes a row out of the table rather than marking it Deleted, so
            ' trimmed rows never reach the caller.
            Call (From r In result.CmmZeiritsuShiHojinData.M_CmmZeiritsuShiHojin Where Not contList20.Contains(r.ShikuchosonCode)).ToList.ForEach(Sub(r) result.CmmZeiritsuShiHojinData.M_CmmZeiritsuShiHojin.RemoveM_CmmZeiritsuShiHojinRow(r))
            ' ShiKinto is filtered the same way as ShiHojin, by ShikuchosonCode against
            ' contList20. Example: C20 detail codes {"123456"} give {"123456", "000000"}. A row
            ' coded "654321" is removed, and rows coded "123456" or "000000" stay. When C20 has no
            ' rows, only "000000" rows remain.
            Call (From r In result.CmmZeiritsuShiKintoData.M_CmmZeiritsuShiKinto Where Not contList20.Contains(r.ShikuchosonCode)).ToList.ForEach(Sub(r) result.CmmZeiritsuShiKintoData.M_CmmZeiritsuShiKinto.RemoveM_CmmZeiritsuShiKintoRow(r))
            Call (From r In result.CmmZeiritsuKenHojinData.M_CmmZeiritsuKenHojin Where Not contList.Contains(r.TodofukenCode)).ToList.ForEach(Sub(r) result.CmmZeiritsuKenHojinData.M_CmmZeiritsuKenHojin.RemoveM_CmmZeiritsuKenHojinRow(r))
            ' List(Of String).Contains uses the default string equality, which is exact and
            ' ordinal. A code stored with different padding or trailing spaces in C06 than in the
            ' rate table does not match, and its rate rows are removed.
            Call (From r In result.CmmZeiritsuKenKintoData.M_CmmZeiritsuKenKinto Where Not contList.Contains(r.TodofukenCode)).ToList.ForEach(Sub(r) result.CmmZeiritsuKenKintoData.M_CmmZeiritsuKenKinto.RemoveM_CmmZeiritsuKenKintoRow(r))
            ' Each Contains is a linear scan of the list, so a trim costs the number of rows times
            ' the number of codes. Duplicates from repeated C06 rows make the scan longer but
            ' never change which rows are kept.
            Call (From r In result.CmmZeiritsuGaikeiGaiData.M_CmmZeiritsuGaikeiGai Where Not contList.Contains(r.TodofukenCode)).ToList.ForEach(Sub(r) result.CmmZeiritsuGaikeiGaiData.M_CmmZeiritsuGaikeiGai.RemoveM_CmmZeiritsuGaikeiGaiRow(r))
            ' This is the last trim. SelectData does not query the rate DACs again, so rows
            ' removed here cannot return until the next SelectData call.
            Call (From r In result.CmmZeiritsuGaikeiData.M_CmmZeiritsuGaikei Where Not contList.Contains(r.TodofukenCode)).ToList.ForEach(Sub(r) result.CmmZeiritsuGaikeiData.M_CmmZeiritsuGaikei.RemoveM_CmmZeiritsuGaikeiRow(r))
        End Sub

#End Region

#Region "DeleteInsertData"

        ''' <summary>
        ''' Saves every form in the result for the client in one transaction by deleting and
        ''' re-inserting each form's rows.
        ''' </summary>
        Public Function DeleteInsertData(ByVal userContext As UserContextData, ByVal HtsNoufuListInputResult As HtsNoufuListInputResultData) As HtsNoufuListInputResultData

            'データ処理
            Dim dbConnection As SqlConnection
            ' dbTransaction is assigned only after Open succeeds. It is used only inside the inner
            ' Try, which starts after BeginTransaction returns, so Commit and Rollback always have
            ' a transaction to act on.
            Dim dbTransaction As SqlTransaction

            ' The outer Try covers Create, Open and BeginTransaction. If Open or BeginTransaction
            ' fails, the inner Try is skipped entirely. Nothing is rolled back because nothing was
            ' written, and the connection is not closed there but disposed by the outer Finally.
            Try
                ' All writes go through the connection created from the name "Pap05DB". The name
                ' is fixed here and does not come from userContext.
                dbConnection = Connection.Create("Pap05DB")

                ' The connection is opened once and closed in the inner Finally, so every DAC call
                ' below runs on this single open connection.
                dbConnection.Open()
                ' One transaction is begun here and passed to every DAC call below through
                ' DeleteInsertDataEach.
                dbTransaction = dbConnection.BeginTransaction()

                ' The inner Try starts only once the transaction exists. Its Catch rolls back and
                ' rethrows, and its Finally closes the connection whether the save committed or
                ' failed.
                Try
                    ' This save list must stay in step with the load list in SelectData. A form
                    ' loaded there but missing here shows on screen, but its edits are never
                    ' written. CmmKomonsakiInfoDac and HtsKomokuGuideDac are loaded there but are
                    ' not in this list, so this method never writes them.
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsBasicInfoDac, userContext, dbConnection, dbTransaction)
                    ' Forms are written strictly in list order. When a DAC's DeleteInfo or
                    ' InsertInfo throws, the forms after it are never reached, and the Catch rolls
                    ' back the ones before it.
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsInyoKamokuDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsBeppyoRelationDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsBeppyoAutoTenkiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsJigyoshoInfoDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB010CommonDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB01Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB02Dac, userContext, dbConnection, dbTransaction)
                    ' A detail DAC is rewritten right after its header DAC, as in SelectData.
                    ' Inside the open transaction this connection sees its own uncommitted deletes
                    ' and inserts, so each later form's DeleteInfo acts on the state left by the
                    ' forms before it.
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB02MeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB03x01Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB04Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB04KasanMeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB04GenzanMeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB05x01Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB05x01MeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB05x01fDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB05x01fMeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB05x02Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB06x01Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB06x01KobetsuMeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB06x01KambenMeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB06x01OtherMeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB06x02Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB06x02KasanMeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB06x02GenzanMeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB06x02x02Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB06x03Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB06x03MeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB06x03fx01Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB06x03fx01MeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB06x04Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB06x04MeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB06x07Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB06x09Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB06x10Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB06x11Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB06x11xUriageMeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB06x11xShikenMeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB06x12Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB06x12Meisai2Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB06x15Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB06x15MeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB06x23Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB06x23MeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB06x24Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB06x24f1Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB06x24f1MeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsTokubetsuKojoMeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsChokaKoseigakuMeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB07x01Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB07x01MeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB07x03Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB07x03MeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB07x04Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB07x04MeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB08x01Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB08x01RenketsuMeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB08x01KankeiMeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB08x01OtherMeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB08x01HishihaiMeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB10x08Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB10x08MeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB11x01Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB11x01MeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB11x01x02Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB11x01x02MeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB11x02Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB14x02Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB14x02MeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB14x06Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB14x06MeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB14x09Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB15Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB15MeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB16x01Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB16x01MeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB16x02Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB16x02MeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB16x04Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB16x04MeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB16x06Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB16x06KintoMeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB16x06IchijiMeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB16x07Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB16x07MeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB16x08Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB16x10Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsB16x10MeisaiDac, userContext, dbConnection, dbTransaction)
                    ' Every delete and insert so far stays in the open transaction until Commit or
                    ' Rollback. Under SQL Server's default isolation level, other sessions do not
                    ' see the new rows until the whole list has run and committed.
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsKampuSeikyushoDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsTekiyogakuMeisaiKyotsuDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsTekiyogakuMeisaiMeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsSaigaiKampuSeikyuCommonDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsSaigaiKampuSeikyuDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsSaigaiKessonDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsSaigaiSonkinDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsSaigaiSonkinMeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsSaigaiSonshitsuDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsSaigaiSonshitsuMeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsSaigaiEkikinDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsSaigaiEkikinMeisaiDac, userContext, dbConnection, dbTransaction)
                    ' The rate tables that SelectData merges into the result have no save call in
                    ' this list. This method never writes rate data, even if the caller changed
                    ' those tables.
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsChihoBasicInfoDac, userContext, dbConnection, dbTransaction)
                    ' The C06 data is saved here. Its prefecture codes decide which prefectural
                    ' rate rows the next SelectData keeps. A prefecture added to C06 and saved
                    ' brings its rate rows into the next load's result, provided the rate query
                    ' returns them.
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC06Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC06Sono2Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC06x02x05Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC06x02x05MeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC06x04x03Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC06x05Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC06x05x02Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC06x05x02x02Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC06x05x02x03Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC06x05x02x04Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC06x05x02x04ZenkiMeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC06x05x02x04ToukiMeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC06x05x03Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC06x05x03MeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC06x05x03x02Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC06x05x03x02HihakenMeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC06x05x03x02HakenMeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC06x05x04Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC06x05x04ShiharaiMeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC06x05x04UketoriMeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC06x05x05Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC06x05x05UketoriMeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC06x05x05ShiharaiMeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC06x05x06x03Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC06x06Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC06x06ShunyuMeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC06x06KojoMeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC06x09Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC06x09MeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC06x11Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC06x11MeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC06x14Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC07x02Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC07x02MeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC07x02Sono1MeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC07x02Sono2MeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC07x02x01Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC07x02x01MeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC07x02x02Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC07x02x02MeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC10Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC10xSeizoDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC10xHiSeizoDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC20MeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC20JigyoshoMeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC22x02Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC22x02MeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsYoteiDofukenDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsYoteiDofukenSono2Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsYoteiDofukenSono2JiyoDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC20x03Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC20x03MeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC20x04MeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC20x04x02Dac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsC20x04x02MeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsIryoHojinKeisanshoDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsY06x04x03Dac, userContext, dbConnection, dbTransaction)
                    ' HtsNoufuListDac and its detail DAC are saved like any form. The stored list
                    ' rows for this office, client and version are deleted, and then the dataset's
                    ' rows are inserted.
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsNoufuListDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsNoufuListMeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsJigyoListDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsJigyoListMeisaiDac, userContext, dbConnection, dbTransaction)
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsShityoListDac, userContext, dbConnection, dbTransaction)
                    ' After this call every form in the list has been deleted and re-inserted on
                    ' the one transaction. None of it is visible to other sessions or durable
                    ' until the Commit that follows.
                    DeleteInsertDataEach(HtsNoufuListInputResult, New HtsShityoListMeisaiDac, userContext, dbConnection, dbTransaction)

                    ' Commit runs only after every form has been deleted and re-inserted, so a
                    ' save replaces either all forms or none.
                    dbTransaction.Commit()
                    ' The return sits inside the inner Try, after Commit. The inner Finally still
                    ' closes the connection, and the outer Finally disposes it, before the caller
                    ' receives the same result object it passed in.
                    Return HtsNoufuListInputResult

                Catch ex As Exception
                    ' The rollback undoes every delete and insert made so far, including those of
                    ' earlier forms. A failure at one form therefore cannot leave it deleted and
                    ' not re-inserted while the others are saved.
                    dbTransaction.Rollback()
                    ' After the rollback the exception is rethrown unchanged. If Rollback itself
                    ' throws, that exception leaves instead and the original is lost. A
                    ' SqlException from either path is caught by the outer Catch and rethrown
                    ' again.
                    Throw ex
                Finally
                    ' Close also runs when Rollback itself has thrown, because the Finally runs on
                    ' that path too. The connection is therefore released even when the rollback
                    ' fails.
                    If Not dbConnection Is Nothing Then
                        ' Close runs after either a commit or a rollback. The outer Finally then
                        ' disposes the same connection, and Dispose after Close is harmless.
                        dbConnection.Close()
                    End If
                End Try

            Catch ex As SqlException
                ' Only SqlException is handled here. Other exception types pass straight through,
                ' and the Finally below runs for them as well.
                Throw ex
            Finally
                ' dbConnection is still Nothing when Connection.Create throws before the
                ' assignment, which is why both Finally blocks test it.
                If Not dbConnection Is Nothing Then
                    ' Dispose runs on every path once Create has returned. That includes a failure
                    ' in Open or BeginTransaction, where the inner Finally and its Close never
                    ' ran.
                    dbConnection.Dispose()
                End If
            End Try

        End Function

        ''' <summary>
        ''' Rewrites one form inside the given transaction. It deletes the client's stored rows for
        ''' that form, then inserts the rows of its dataset in the result.
        ''' </summary>
        Private Sub DeleteInsertDataEach(ByVal resultData As HtsNoufuListInputResultData, ByVal dac As IHtsDac, ByVal userContext As UserContextData, ByVal con As SqlConnection, ByVal trans As SqlTransaction)

            ' The dataset is looked up by the same TypeDataSetId that SelectDataEach merges into.
            ' A form's load and save therefore meet in one dataset.
            Dim tableData As DataSet = resultData.FindDataset(dac.TypeDataSetId)

            ' A missing dataset skips both calls, so the stored rows for that form stay as they
            ' were. A dataset that is present but empty still runs DeleteInfo, so a form cleared
            ' on screen is saved as the removal of its rows.
            If Not tableData Is Nothing Then
                ' Deletion must come before insertion. The form's rows are written back in full,
                ' so inserting first would leave the old rows beside the new ones or clash with
                ' their keys. The delete is scoped by JimushoID, Komonsaki.NaibuID and
                ' SubSystemVersion, the same values SelectDataEach loads with.
                dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, userContext.SubSystemVersion)
                ' The insert writes the dataset as it now stands and, unlike the delete, is given
                ' the user ID. Both calls share one connection and one transaction. A SqlCommand
                ' run on a connection with a pending local transaction must carry that
                ' transaction, or ADO.NET throws.
                dac.InsertInfo(tableData, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
            End If

        End Sub

#End Region

#End Region

#Region "独自"

#End Region

#End Region
    End Class
End Namespace
