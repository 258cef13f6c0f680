' Loads every Hts dataset for one client into a single HtsTransferHojinLogicResultData, adds the
' municipal and prefectural tax-rate tables for the client's fiscal range, and can later write the
' Hts datasets back through the same DAC classes. SelectData and InsertData both hand each IHtsDac
' to a small helper that finds the matching dataset inside the result by the DAC's TypeDataSetId,
' so the result object is the shared state linking reading and writing. RemoveZeiritsuData trims
' the tax-rate tables to the codes present in the loaded C06 and C20 detail data, so those
' datasets must already be filled when it runs. ChangeNextNendoZeiritsuData reloads only the
' tax-rate part of an existing result.
Option Strict On
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Common2.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' HTS法人ロジック振替用DAC
    ''' </summary>
    <ClassVersion("11.4.3")>
    Public Class HtsTransferHojinLogicDac
        Inherits DacBase

        ''' <summary>
        ''' 情報取得
        ''' </summary>
        Public Function SelectData(ByVal user As UserContextData, con As SqlClient.SqlConnection, trans As SqlClient.SqlTransaction) As HtsTransferHojinLogicResultData
            ' Everything in SelectData runs inside this Try, so any failure in any of the DAC
            ' reads, the merges or the trimming reaches the caller as a Pap05DBException that
            ' wraps the original exception. No partially filled result is returned.
            Try

                ' A fresh result is built on every call. Each SelectDataEach below merges rows
                ' into one of its datasets, so nothing from an earlier call can leak in.
                Dim result As New HtsTransferHojinLogicResultData()
                ' The client-information DAC is read here together with the Hts datasets. It has
                ' no counterpart in InsertData, so this data is loaded for use but never written
                ' back by this class.
                SelectDataEach(result, New CmmKomonsakiInfoDac, user, con, trans)

                ' From this point the sequence matches InsertData (offset by one call), except
                ' that HtsKomokuGuideDac is read but not inserted. Adding a DAC to one list
                ' usually means adding it to the other as well.
                SelectDataEach(result, New HtsBasicInfoDac, user, con, trans)
                SelectDataEach(result, New HtsInyoKamokuDac, user, con, trans)
                SelectDataEach(result, New HtsBeppyoRelationDac, user, con, trans)
                SelectDataEach(result, New HtsBeppyoAutoTenkiDac, user, con, trans)
                SelectDataEach(result, New HtsJigyoshoInfoDac, user, con, trans)
                ' Item-guide data is loaded only. InsertData skips this DAC, so any edits made to
                ' it in the result are not persisted by this class.
                SelectDataEach(result, New HtsKomokuGuideDac, user, con, trans)
                SelectDataEach(result, New HtsB010CommonDac, user, con, trans)

                ' Each form DAC is paired with its detail (Meisai) DACs right after it. The reads
                ' are independent merges into separate datasets, so their order here does not
                ' change what is loaded.
                SelectDataEach(result, New HtsB01Dac, user, con, trans)
                SelectDataEach(result, New HtsB02Dac, user, con, trans)
                SelectDataEach(result, New HtsB02MeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsB03x01Dac, user, con, trans)
                SelectDataEach(result, New HtsB04Dac, user, con, trans)
                SelectDataEach(result, New HtsB04KasanMeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsB04GenzanMeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsB05x01Dac, user, con, trans)
                SelectDataEach(result, New HtsB05x01MeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsB05x01fDac, user, con, trans)
                SelectDataEach(result, New HtsB05x01fMeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsB05x02Dac, user, con, trans)
                SelectDataEach(result, New HtsB06x01Dac, user, con, trans)
                SelectDataEach(result, New HtsB06x01KobetsuMeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsB06x01KambenMeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsB06x01OtherMeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsB06x02Dac, user, con, trans)
                SelectDataEach(result, New HtsB06x02KasanMeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsB06x02GenzanMeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsB06x02x02Dac, user, con, trans)
                SelectDataEach(result, New HtsB06x03Dac, user, con, trans)
                SelectDataEach(result, New HtsB06x03MeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsB06x03fx01Dac, user, con, trans)
                SelectDataEach(result, New HtsB06x03fx01MeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsB06x04Dac, user, con, trans)
                SelectDataEach(result, New HtsB06x04MeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsB06x07Dac, user, con, trans)
                SelectDataEach(result, New HtsB06x09Dac, user, con, trans)
                SelectDataEach(result, New HtsB06x10Dac, user, con, trans)
                SelectDataEach(result, New HtsB06x11Dac, user, con, trans)
                SelectDataEach(result, New HtsB06x11xUriageMeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsB06x11xShikenMeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsB06x12Dac, user, con, trans)
                SelectDataEach(result, New HtsB06x12Meisai2Dac, user, con, trans)
                SelectDataEach(result, New HtsB06x15Dac, user, con, trans)
                SelectDataEach(result, New HtsB06x15MeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsB06x23Dac, user, con, trans)
                SelectDataEach(result, New HtsB06x23MeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsB06x24Dac, user, con, trans)
                SelectDataEach(result, New HtsB06x24f1Dac, user, con, trans)
                SelectDataEach(result, New HtsB06x24f1MeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsTokubetsuKojoMeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsChokaKoseigakuMeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsB07x01Dac, user, con, trans)
                SelectDataEach(result, New HtsB07x01MeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsB07x03Dac, user, con, trans)
                SelectDataEach(result, New HtsB07x03MeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsB07x04Dac, user, con, trans)
                SelectDataEach(result, New HtsB07x04MeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsB08x01Dac, user, con, trans)
                SelectDataEach(result, New HtsB08x01RenketsuMeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsB08x01KankeiMeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsB08x01OtherMeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsB08x01HishihaiMeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsB10x08Dac, user, con, trans)
                SelectDataEach(result, New HtsB10x08MeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsB11x01Dac, user, con, trans)
                SelectDataEach(result, New HtsB11x01MeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsB11x01x02Dac, user, con, trans)
                SelectDataEach(result, New HtsB11x01x02MeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsB11x02Dac, user, con, trans)
                SelectDataEach(result, New HtsB14x02Dac, user, con, trans)
                SelectDataEach(result, New HtsB14x02MeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsB14x06Dac, user, con, trans)
                SelectDataEach(result, New HtsB14x06MeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsB14x09Dac, user, con, trans)
                SelectDataEach(result, New HtsB15Dac, user, con, trans)
                SelectDataEach(result, New HtsB15MeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsB16x01Dac, user, con, trans)
                SelectDataEach(result, New HtsB16x01MeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsB16x02Dac, user, con, trans)
                SelectDataEach(result, New HtsB16x02MeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsB16x04Dac, user, con, trans)
                SelectDataEach(result, New HtsB16x04MeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsB16x06Dac, user, con, trans)
                SelectDataEach(result, New HtsB16x06KintoMeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsB16x06IchijiMeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsB16x07Dac, user, con, trans)
                SelectDataEach(result, New HtsB16x07MeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsB16x08Dac, user, con, trans)
                SelectDataEach(result, New HtsB16x10Dac, user, con, trans)
                SelectDataEach(result, New HtsB16x10MeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsKampuSeikyushoDac, user, con, trans)
                SelectDataEach(result, New HtsWordProcessorOutputInfoDac, user, con, trans)
                SelectDataEach(result, New HtsWB06x05x02Dac, user, con, trans)
                SelectDataEach(result, New HtsWB06x22Dac, user, con, trans)
                SelectDataEach(result, New HtsWB08x02Dac, user, con, trans)
                SelectDataEach(result, New HtsWB09x01Dac, user, con, trans)
                SelectDataEach(result, New HtsWB09x02Dac, user, con, trans)
                SelectDataEach(result, New HtsWB10x06Dac, user, con, trans)
                SelectDataEach(result, New HtsWB12x13Dac, user, con, trans)
                SelectDataEach(result, New HtsWB13x01Dac, user, con, trans)
                SelectDataEach(result, New HtsWB13x02Dac, user, con, trans)
                SelectDataEach(result, New HtsWB13x03Dac, user, con, trans)
                SelectDataEach(result, New HtsWB13x04Dac, user, con, trans)
                SelectDataEach(result, New HtsWB13x05Dac, user, con, trans)
                SelectDataEach(result, New HtsWB16x09Dac, user, con, trans)
                SelectDataEach(result, New HtsWB17x04Dac, user, con, trans)
                SelectDataEach(result, New HtsWC07x03Dac, user, con, trans)
                SelectDataEach(result, New HtsWC20x05Dac, user, con, trans)
                SelectDataEach(result, New HtsSaigaiKampuSeikyuCommonDac, user, con, trans)
                SelectDataEach(result, New HtsSaigaiKampuSeikyuDac, user, con, trans)
                SelectDataEach(result, New HtsSaigaiKessonDac, user, con, trans)
                SelectDataEach(result, New HtsSaigaiSonkinDac, user, con, trans)
                SelectDataEach(result, New HtsSaigaiSonkinMeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsSaigaiSonshitsuDac, user, con, trans)
                SelectDataEach(result, New HtsSaigaiSonshitsuMeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsSaigaiEkikinDac, user, con, trans)
                SelectDataEach(result, New HtsSaigaiEkikinMeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsChihoBasicInfoDac, user, con, trans)
                SelectDataEach(result, New HtsChihoOutputSetteiDac, user, con, trans)
                ' HtsC06Data loaded here is later read by RemoveZeiritsuData to decide which
                ' prefectural tax-rate rows to keep. This call must stay before the
                ' RemoveZeiritsuData call at the end of the method.
                SelectDataEach(result, New HtsC06Dac, user, con, trans)
                SelectDataEach(result, New HtsC06Sono2Dac, user, con, trans)
                SelectDataEach(result, New HtsC06x02x05Dac, user, con, trans)
                SelectDataEach(result, New HtsC06x02x05MeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsC06x04x03Dac, user, con, trans)
                SelectDataEach(result, New HtsC06x05Dac, user, con, trans)
                SelectDataEach(result, New HtsC06x05x02Dac, user, con, trans)
                SelectDataEach(result, New HtsC06x05x02x02Dac, user, con, trans)
                SelectDataEach(result, New HtsC06x05x02x03Dac, user, con, trans)
                SelectDataEach(result, New HtsC06x05x02x04Dac, user, con, trans)
                SelectDataEach(result, New HtsC06x05x02x04ZenkiMeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsC06x05x02x04ToukiMeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsC06x05x03Dac, user, con, trans)
                SelectDataEach(result, New HtsC06x05x03MeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsC06x05x03x02Dac, user, con, trans)
                SelectDataEach(result, New HtsC06x05x03x02HihakenMeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsC06x05x03x02HakenMeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsC06x05x04Dac, user, con, trans)
                SelectDataEach(result, New HtsC06x05x04ShiharaiMeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsC06x05x04UketoriMeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsC06x05x05Dac, user, con, trans)
                SelectDataEach(result, New HtsC06x05x05UketoriMeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsC06x05x05ShiharaiMeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsC06x05x06x03Dac, user, con, trans)
                SelectDataEach(result, New HtsC06x06Dac, user, con, trans)
                SelectDataEach(result, New HtsC06x06ShunyuMeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsC06x06KojoMeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsC06x09Dac, user, con, trans)
                SelectDataEach(result, New HtsC06x09MeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsC06x11Dac, user, con, trans)
                SelectDataEach(result, New HtsC06x11MeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsC06x14Dac, user, con, trans)
                SelectDataEach(result, New HtsC07x02Dac, user, con, trans)
                SelectDataEach(result, New HtsC07x02MeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsC07x02Sono1MeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsC07x02Sono2MeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsC07x02x01Dac, user, con, trans)
                SelectDataEach(result, New HtsC07x02x01MeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsC07x02x02Dac, user, con, trans)
                SelectDataEach(result, New HtsC07x02x02MeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsC10Dac, user, con, trans)
                SelectDataEach(result, New HtsC10xSeizoDac, user, con, trans)
                SelectDataEach(result, New HtsC10xHiSeizoDac, user, con, trans)
                ' HtsC20MeisaiData loaded here supplies the municipal codes that
                ' RemoveZeiritsuData keeps in the city-level tax-rate tables. It must be loaded
                ' before that trimming step.
                SelectDataEach(result, New HtsC20MeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsC20JigyoshoMeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsC22x02Dac, user, con, trans)
                SelectDataEach(result, New HtsC22x02MeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsIryoHojinKeisanshoDac, user, con, trans)
                SelectDataEach(result, New HtsYoteiDofukenDac, user, con, trans)
                SelectDataEach(result, New HtsYoteiDofukenSono2Dac, user, con, trans)
                SelectDataEach(result, New HtsYoteiDofukenSono2JiyoDac, user, con, trans)
                SelectDataEach(result, New HtsC20x03Dac, user, con, trans)
                SelectDataEach(result, New HtsC20x03MeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsC20x04MeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsC20x04x02Dac, user, con, trans)
                SelectDataEach(result, New HtsC20x04x02MeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsY06x04x03Dac, user, con, trans)
                SelectDataEach(result, New HtsNoufuListDac, user, con, trans)
                SelectDataEach(result, New HtsNoufuListMeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsJigyoListDac, user, con, trans)
                SelectDataEach(result, New HtsJigyoListMeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsShityoListDac, user, con, trans)
                SelectDataEach(result, New HtsShityoListMeisaiDac, user, con, trans)
                SelectDataEach(result, New HtsTekiyogakuMeisaiKyotsuDac, user, con, trans)
                SelectDataEach(result, New HtsTekiyogakuMeisaiMeisaiDac, user, con, trans)

                ' The tax-rate lookups are bounded by the client's fiscal-year start and end taken
                ' from user.Komonsaki. The same two values feed all seven queries below.
                Dim from As Date = user.Komonsaki.FromJigyoNendo
                Dim till As Date = user.Komonsaki.ToJigyoNendo
                ' These seven tax-rate reads are handed Nothing for both connection and
                ' transaction instead of con and trans. How they obtain a connection is left to
                ' those DAC classes. ChangeNextNendoZeiritsuData makes the same reads but passes
                ' con and trans.
                result.CmmZeiritsuShiHojinData.Merge(New CmmZeiritsuShiHojinDac().SelectInfo(user.JimushoID, from, till, Nothing, Nothing))
                result.CmmZeiritsuShiKintoData.Merge(New CmmZeiritsuShiKintoDac().SelectInfo(user.JimushoID, from, till, Nothing, Nothing))
                result.CmmZeiritsuKenHojinData.Merge(New CmmZeiritsuKenHojinDac().SelectInfo(user.JimushoID, from, till, Nothing, Nothing))
                result.CmmZeiritsuKenKintoData.Merge(New CmmZeiritsuKenKintoDac().SelectInfo(user.JimushoID, from, till, Nothing, Nothing))
                result.CmmZeiritsuTokubetsukuKintoData.Merge(New CmmZeiritsuTokubetsukuKintoDac().SelectInfo(user.JimushoID, from, till, Nothing, Nothing))
                result.CmmZeiritsuGaikeiGaiData.Merge(New CmmZeiritsuGaikeiGaiDac().SelectInfo(user.JimushoID, from, till, Nothing, Nothing))
                result.CmmZeiritsuGaikeiData.Merge(New CmmZeiritsuGaikeiDac().SelectInfo(user.JimushoID, from, till, Nothing, Nothing))

                ' This read is keyed only by office ID and subsystem version, not by the client's
                ' internal ID or fiscal range. It is the one dataset here that does not depend on
                ' which client is selected.
                result.HtsFukinitsuTaishoInfoData.Merge(New HtsFukinitsuTaishoInfoDac().SelectInfo(user.JimushoID, user.SubSystemVersion))

                ' Runs after all merges so that both the code lists (from C06 and C20 detail) and
                ' the tax-rate rows are present. Called earlier, the code lists would be empty and
                ' nearly all tax-rate rows would be dropped.
                RemoveZeiritsuData(result)

                ' The caller receives the filled result. Passing this same object to InsertData
                ' later writes back the Hts datasets, but not the client, item-guide, tax-rate or
                ' HtsFukinitsuTaishoInfo data.
                Return result


            Catch ex As Exception
                ' The message is fixed, and the underlying exception is kept as the inner
                ' exception. Callers should inspect InnerException for the actual cause.
                Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
            End Try
        End Function

        ''' <summary>
        ''' Reads one DAC's rows for the current office, client internal ID and subsystem version,
        ''' then merges them into whichever dataset of the result matches the DAC's TypeDataSetId.
        ''' If FindDataset returns Nothing, the Merge call throws NullReferenceException, which
        ''' SelectData's Try turns into a Pap05DBException. InsertDataEach instead checks for
        ''' Nothing and skips.
        ''' </summary>
        Private Sub SelectDataEach(ByVal result As HtsTransferHojinLogicResultData, ByVal dac As IHtsDac, ByVal user As UserContextData, ByVal con As SqlClient.SqlConnection, trans As SqlClient.SqlTransaction)
            ' DataSet.Merge adds rows to the existing dataset. Rows whose primary keys match rows
            ' already there update those rows rather than duplicating them, so calling this twice
            ' for one DAC on the same result does not double keyed rows.
            result.FindDataset(dac.TypeDataSetId).Merge(dac.SelectInfo(user.JimushoID, user.Komonsaki.NaibuID, con, trans, user.SubSystemVersion))

        End Sub

        ''' <summary>
        ''' 使用しない都道府県・市区町村の税率データをクリア
        ''' </summary>
        Private Sub RemoveZeiritsuData(result As HtsTransferHojinLogicResultData)

            ' The codes actually used by the loaded C06 rows become the keep-list for
            ' prefecture-level rates. For example, C06 rows with codes "11" and "12" yield
            ' {"11","12"}, and "00" is appended below. Duplicate codes are harmless because the
            ' list is only used for Contains.
            Dim listTodofukenCode As List(Of String) = (From row In result.HtsC06Data.M_HtsC06
                Select row.TodofukenCode).ToList

            ' Same approach for the municipal level: every ShikuchosonCode in the C20 detail rows
            ' is collected, including duplicates, and Contains ignores multiplicity.
            Dim listShikuchosonCode As List(Of String) = (From row In result.HtsC20MeisaiData.M_HtsC20Meisai
                Select row.ShikuchosonCode).ToList


            ' The literal codes are appended so that tax-rate rows carrying them always survive
            ' the filters below. If C06 or C20 detail is empty, these two codes are the only ones
            ' kept.
            listTodofukenCode.Add("00")
            listShikuchosonCode.Add("000000")

            ' Removes every city-level corporate rate row whose ShikuchosonCode is not in the
            ' keep-list. ToList first copies the matching rows so that RemoveM_...Row does not
            ' modify the DataTable while the LINQ query is still enumerating it, which would
            ' throw. Example: keep-list {"111111","000000"} leaves only rows with those two codes.
            Call (From row In result.CmmZeiritsuShiHojinData.M_CmmZeiritsuShiHojin
                                                                       Where Not listShikuchosonCode.Contains(row.ShikuchosonCode)).ToList.ForEach(Sub(row) result.CmmZeiritsuShiHojinData.M_CmmZeiritsuShiHojin.RemoveM_CmmZeiritsuShiHojinRow(row))

            ' Applies the same municipal-code filter to the city-level per-capita rate rows. The
            ' materializing ToList is needed here for the same reason.
            Call (From row In result.CmmZeiritsuShiKintoData.M_CmmZeiritsuShiKinto
                                                                       Where Not listShikuchosonCode.Contains(row.ShikuchosonCode)).ToList.ForEach(Sub(row) result.CmmZeiritsuShiKintoData.M_CmmZeiritsuShiKinto.RemoveM_CmmZeiritsuShiKintoRow(row))
            '個別府県税率
            Call (From row In result.CmmZeiritsuKenHojinData.M_CmmZeiritsuKenHojin
                                                                       Where Not listTodofukenCode.Contains(row.TodofukenCode)).ToList.ForEach(Sub(row) result.CmmZeiritsuKenHojinData.M_CmmZeiritsuKenHojin.RemoveM_CmmZeiritsuKenHojinRow(row))

            '個別府県税率（均等）
            Call (From row In result.CmmZeiritsuKenKintoData.M_CmmZeiritsuKenKinto
                                                                Where Not listTodofukenCode.Contains(row.TodofukenCode)).
                                            ToList.ForEach(Sub(row) result.CmmZeiritsuKenKintoData.M_CmmZeiritsuKenKinto.RemoveM_CmmZeiritsuKenKintoRow(row))

            ' The prefecture-level filtering is applied to both Gaikei tables here and on the next
            ' statement. CmmZeiritsuTokubetsukuKintoData is the one tax-rate dataset this method
            ' leaves untouched: all of its rows stay whatever their codes.
            Call (From row In result.CmmZeiritsuGaikeiGaiData.M_CmmZeiritsuGaikeiGai
                                                                Where Not listTodofukenCode.Contains(row.TodofukenCode)).
                                           ToList.ForEach(Sub(row) result.CmmZeiritsuGaikeiGaiData.M_CmmZeiritsuGaikeiGai.RemoveM_CmmZeiritsuGaikeiGaiRow(row))


            ' Last filter. After it, each filtered table holds only rows whose code appears in C06
            ' or C20 detail, or equals the appended literal code.
            Call (From row In result.CmmZeiritsuGaikeiData.M_CmmZeiritsuGaikei
                                                                Where Not listTodofukenCode.Contains(row.TodofukenCode)).
                                           ToList.ForEach(Sub(row) result.CmmZeiritsuGaikeiData.M_CmmZeiritsuGaikei.RemoveM_CmmZeiritsuGaikeiRow(row))

        End Sub

        ''' <summary>
        ''' 税率データを次年度に切り替える
        ''' </summary>
        Public Function ChangeNextNendoZeiritsuData(ByVal user As UserContextData, ByVal data As HtsTransferHojinLogicResultData,
                                             con As SqlClient.SqlConnection, trans As SqlClient.SqlTransaction) As HtsTransferHojinLogicResultData

            ' Each tax-rate dataset is emptied before reloading. Without this, Merge would keep
            ' old rows whose keys are absent from the new query alongside the new ones, and rows
            ' the previous trim removed could be mixed with fresh ones.
            data.CmmZeiritsuShiHojinData.Clear()
            data.CmmZeiritsuShiKintoData.Clear()
            data.CmmZeiritsuKenHojinData.Clear()
            data.CmmZeiritsuKenKintoData.Clear()
            data.CmmZeiritsuTokubetsukuKintoData.Clear()
            data.CmmZeiritsuGaikeiGaiData.Clear()
            data.CmmZeiritsuGaikeiData.Clear()
            ' No new year is computed here. The range comes from user.Komonsaki exactly as in
            ' SelectData, so the caller must already have moved the client's fiscal dates to the
            ' next year for this reload to reflect it.
            Dim from As Date = user.Komonsaki.FromJigyoNendo
            Dim till As Date = user.Komonsaki.ToJigyoNendo
            ' Unlike SelectData, these reads receive the caller's con and trans. There is no Try
            ' block in this method, so any exception reaches the caller unwrapped.
            data.CmmZeiritsuShiHojinData.Merge(New CmmZeiritsuShiHojinDac().SelectInfo(user.JimushoID, from, till, con, trans))
            data.CmmZeiritsuShiKintoData.Merge(New CmmZeiritsuShiKintoDac().SelectInfo(user.JimushoID, from, till, con, trans))
            data.CmmZeiritsuKenHojinData.Merge(New CmmZeiritsuKenHojinDac().SelectInfo(user.JimushoID, from, till, con, trans))
            data.CmmZeiritsuKenKintoData.Merge(New CmmZeiritsuKenKintoDac().SelectInfo(user.JimushoID, from, till, con, trans))
            data.CmmZeiritsuTokubetsukuKintoData.Merge(New CmmZeiritsuTokubetsukuKintoDac().SelectInfo(user.JimushoID, from, till, con, trans))
            data.CmmZeiritsuGaikeiGaiData.Merge(New CmmZeiritsuGaikeiGaiDac().SelectInfo(user.JimushoID, from, till, con, trans))
            data.CmmZeiritsuGaikeiData.Merge(New CmmZeiritsuGaikeiDac().SelectInfo(user.JimushoID, from, till, con, trans))

            ' The trim reuses the C06 and C20 detail rows already held in data. If data was not
            ' produced by SelectData, or those datasets are empty, only rows with the appended
            ' literal codes survive.
            RemoveZeiritsuData(data)

            ' The same instance passed in is modified in place and returned. The caller's
            ' reference and the return value are the same object.
            Return data
        End Function

        ''' <summary>
        ''' 登録
        ''' </summary>
        Public Sub InsertData(ByVal user As UserContextData, ByVal result As HtsTransferHojinLogicResultData,
                              con As SqlClient.SqlConnection, trans As SqlClient.SqlTransaction)
            ' Writes back every dataset SelectData read except client information and item guides.
            ' The tax-rate and HtsFukinitsuTaishoInfo data are not written either. All calls share
            ' con and trans and there is no Try here, so an exception stops the sequence, leaves
            ' earlier inserts pending in trans, and propagates unwrapped for the transaction's
            ' owner to handle.
            InsertDataEach(result, New HtsBasicInfoDac, user, con, trans)
            InsertDataEach(result, New HtsInyoKamokuDac, user, con, trans)
            InsertDataEach(result, New HtsBeppyoRelationDac, user, con, trans)
            InsertDataEach(result, New HtsBeppyoAutoTenkiDac, user, con, trans)
            InsertDataEach(result, New HtsJigyoshoInfoDac, user, con, trans)

            ' From here to the end, the order exactly mirrors SelectData's list from
            ' HtsB010CommonDac onward, with each header DAC placed before its detail DACs. Keep
            ' new entries in matching positions in both methods.
            InsertDataEach(result, New HtsB010CommonDac, user, con, trans)
            InsertDataEach(result, New HtsB01Dac, user, con, trans)
            InsertDataEach(result, New HtsB02Dac, user, con, trans)
            InsertDataEach(result, New HtsB02MeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsB03x01Dac, user, con, trans)
            InsertDataEach(result, New HtsB04Dac, user, con, trans)
            InsertDataEach(result, New HtsB04KasanMeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsB04GenzanMeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsB05x01Dac, user, con, trans)
            InsertDataEach(result, New HtsB05x01MeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsB05x01fDac, user, con, trans)
            InsertDataEach(result, New HtsB05x01fMeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsB05x02Dac, user, con, trans)
            InsertDataEach(result, New HtsB06x01Dac, user, con, trans)
            InsertDataEach(result, New HtsB06x01KobetsuMeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsB06x01KambenMeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsB06x01OtherMeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsB06x02Dac, user, con, trans)
            InsertDataEach(result, New HtsB06x02KasanMeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsB06x02GenzanMeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsB06x02x02Dac, user, con, trans)
            InsertDataEach(result, New HtsB06x03Dac, user, con, trans)
            InsertDataEach(result, New HtsB06x03MeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsB06x03fx01Dac, user, con, trans)
            InsertDataEach(result, New HtsB06x03fx01MeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsB06x04Dac, user, con, trans)
            InsertDataEach(result, New HtsB06x04MeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsB06x07Dac, user, con, trans)
            InsertDataEach(result, New HtsB06x09Dac, user, con, trans)
            InsertDataEach(result, New HtsB06x10Dac, user, con, trans)
            InsertDataEach(result, New HtsB06x11Dac, user, con, trans)
            InsertDataEach(result, New HtsB06x11xUriageMeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsB06x11xShikenMeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsB06x12Dac, user, con, trans)
            InsertDataEach(result, New HtsB06x12Meisai2Dac, user, con, trans)
            InsertDataEach(result, New HtsB06x15Dac, user, con, trans)
            InsertDataEach(result, New HtsB06x15MeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsB06x23Dac, user, con, trans)
            InsertDataEach(result, New HtsB06x23MeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsB06x24Dac, user, con, trans)
            InsertDataEach(result, New HtsB06x24f1Dac, user, con, trans)
            InsertDataEach(result, New HtsB06x24f1MeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsTokubetsuKojoMeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsChokaKoseigakuMeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsB07x01Dac, user, con, trans)
            InsertDataEach(result, New HtsB07x01MeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsB07x03Dac, user, con, trans)
            InsertDataEach(result, New HtsB07x03MeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsB07x04Dac, user, con, trans)
            InsertDataEach(result, New HtsB07x04MeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsB08x01Dac, user, con, trans)
            InsertDataEach(result, New HtsB08x01RenketsuMeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsB08x01KankeiMeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsB08x01OtherMeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsB08x01HishihaiMeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsB10x08Dac, user, con, trans)
            InsertDataEach(result, New HtsB10x08MeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsB11x01Dac, user, con, trans)
            InsertDataEach(result, New HtsB11x01MeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsB11x01x02Dac, user, con, trans)
            InsertDataEach(result, New HtsB11x01x02MeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsB11x02Dac, user, con, trans)
            InsertDataEach(result, New HtsB14x02Dac, user, con, trans)
            InsertDataEach(result, New HtsB14x02MeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsB14x06Dac, user, con, trans)
            InsertDataEach(result, New HtsB14x06MeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsB14x09Dac, user, con, trans)
            InsertDataEach(result, New HtsB15Dac, user, con, trans)
            InsertDataEach(result, New HtsB15MeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsB16x01Dac, user, con, trans)
            InsertDataEach(result, New HtsB16x01MeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsB16x02Dac, user, con, trans)
            InsertDataEach(result, New HtsB16x02MeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsB16x04Dac, user, con, trans)
            InsertDataEach(result, New HtsB16x04MeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsB16x06Dac, user, con, trans)
            InsertDataEach(result, New HtsB16x06KintoMeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsB16x06IchijiMeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsB16x07Dac, user, con, trans)
            InsertDataEach(result, New HtsB16x07MeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsB16x08Dac, user, con, trans)
            InsertDataEach(result, New HtsB16x10Dac, user, con, trans)
            InsertDataEach(result, New HtsB16x10MeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsKampuSeikyushoDac, user, con, trans)
            InsertDataEach(result, New HtsWordProcessorOutputInfoDac, user, con, trans)
            InsertDataEach(result, New HtsWB06x05x02Dac, user, con, trans)
            InsertDataEach(result, New HtsWB06x22Dac, user, con, trans)
            InsertDataEach(result, New HtsWB08x02Dac, user, con, trans)
            InsertDataEach(result, New HtsWB09x01Dac, user, con, trans)
            InsertDataEach(result, New HtsWB09x02Dac, user, con, trans)
            InsertDataEach(result, New HtsWB10x06Dac, user, con, trans)
            InsertDataEach(result, New HtsWB12x13Dac, user, con, trans)
            InsertDataEach(result, New HtsWB13x01Dac, user, con, trans)
            InsertDataEach(result, New HtsWB13x02Dac, user, con, trans)
            InsertDataEach(result, New HtsWB13x03Dac, user, con, trans)
            InsertDataEach(result, New HtsWB13x04Dac, user, con, trans)
            InsertDataEach(result, New HtsWB13x05Dac, user, con, trans)
            InsertDataEach(result, New HtsWB16x09Dac, user, con, trans)
            InsertDataEach(result, New HtsWB17x04Dac, user, con, trans)
            InsertDataEach(result, New HtsWC07x03Dac, user, con, trans)
            InsertDataEach(result, New HtsWC20x05Dac, user, con, trans)
            InsertDataEach(result, New HtsSaigaiKampuSeikyuCommonDac, user, con, trans)
            InsertDataEach(result, New HtsSaigaiKampuSeikyuDac, user, con, trans)
            InsertDataEach(result, New HtsSaigaiKessonDac, user, con, trans)
            InsertDataEach(result, New HtsSaigaiSonkinDac, user, con, trans)
            InsertDataEach(result, New HtsSaigaiSonkinMeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsSaigaiSonshitsuDac, user, con, trans)
            InsertDataEach(result, New HtsSaigaiSonshitsuMeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsSaigaiEkikinDac, user, con, trans)
            InsertDataEach(result, New HtsSaigaiEkikinMeisaiDac, user, con, trans)
            ' HtsC06Data and HtsC20MeisaiData are written from this block just like any other
            ' dataset. Their rows also decide which tax-rate rows SelectData kept, but that
            ' trimming has no effect on what is inserted here.
            InsertDataEach(result, New HtsChihoBasicInfoDac, user, con, trans)
            InsertDataEach(result, New HtsChihoOutputSetteiDac, user, con, trans)
            InsertDataEach(result, New HtsC06Dac, user, con, trans)
            InsertDataEach(result, New HtsC06Sono2Dac, user, con, trans)
            InsertDataEach(result, New HtsC06x02x05Dac, user, con, trans)
            InsertDataEach(result, New HtsC06x02x05MeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsC06x04x03Dac, user, con, trans)
            InsertDataEach(result, New HtsC06x05Dac, user, con, trans)
            InsertDataEach(result, New HtsC06x05x02Dac, user, con, trans)
            InsertDataEach(result, New HtsC06x05x02x02Dac, user, con, trans)
            InsertDataEach(result, New HtsC06x05x02x03Dac, user, con, trans)
            InsertDataEach(result, New HtsC06x05x02x04Dac, user, con, trans)
            InsertDataEach(result, New HtsC06x05x02x04ZenkiMeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsC06x05x02x04ToukiMeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsC06x05x03Dac, user, con, trans)
            InsertDataEach(result, New HtsC06x05x03MeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsC06x05x03x02Dac, user, con, trans)
            InsertDataEach(result, New HtsC06x05x03x02HihakenMeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsC06x05x03x02HakenMeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsC06x05x04Dac, user, con, trans)
            InsertDataEach(result, New HtsC06x05x04ShiharaiMeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsC06x05x04UketoriMeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsC06x05x05Dac, user, con, trans)
            InsertDataEach(result, New HtsC06x05x05UketoriMeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsC06x05x05ShiharaiMeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsC06x05x06x03Dac, user, con, trans)
            InsertDataEach(result, New HtsC06x06Dac, user, con, trans)
            InsertDataEach(result, New HtsC06x06ShunyuMeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsC06x06KojoMeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsC06x09Dac, user, con, trans)
            InsertDataEach(result, New HtsC06x09MeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsC06x11Dac, user, con, trans)
            InsertDataEach(result, New HtsC06x11MeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsC06x14Dac, user, con, trans)
            InsertDataEach(result, New HtsC07x02Dac, user, con, trans)
            InsertDataEach(result, New HtsC07x02MeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsC07x02Sono1MeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsC07x02Sono2MeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsC07x02x01Dac, user, con, trans)
            InsertDataEach(result, New HtsC07x02x01MeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsC07x02x02Dac, user, con, trans)
            InsertDataEach(result, New HtsC07x02x02MeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsC10Dac, user, con, trans)
            InsertDataEach(result, New HtsC10xSeizoDac, user, con, trans)
            InsertDataEach(result, New HtsC10xHiSeizoDac, user, con, trans)
            InsertDataEach(result, New HtsC20MeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsC20JigyoshoMeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsC22x02Dac, user, con, trans)
            InsertDataEach(result, New HtsC22x02MeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsIryoHojinKeisanshoDac, user, con, trans)
            InsertDataEach(result, New HtsYoteiDofukenDac, user, con, trans)
            InsertDataEach(result, New HtsYoteiDofukenSono2Dac, user, con, trans)
            InsertDataEach(result, New HtsYoteiDofukenSono2JiyoDac, user, con, trans)
            InsertDataEach(result, New HtsC20x03Dac, user, con, trans)
            InsertDataEach(result, New HtsC20x03MeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsC20x04MeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsC20x04x02Dac, user, con, trans)
            InsertDataEach(result, New HtsC20x04x02MeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsY06x04x03Dac, user, con, trans)
            InsertDataEach(result, New HtsNoufuListDac, user, con, trans)
            InsertDataEach(result, New HtsNoufuListMeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsJigyoListDac, user, con, trans)
            InsertDataEach(result, New HtsJigyoListMeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsShityoListDac, user, con, trans)
            InsertDataEach(result, New HtsShityoListMeisaiDac, user, con, trans)
            InsertDataEach(result, New HtsTekiyogakuMeisaiKyotsuDac, user, con, trans)
            ' The last write. Nothing is committed in this method, and committing or rolling back
            ' trans is left to whoever supplied it.
            InsertDataEach(result, New HtsTekiyogakuMeisaiMeisaiDac, user, con, trans)


        End Sub

        ''' <summary>
        ''' Inserts one DAC's dataset from the result, passing along the subsystem version and the
        ''' current user's ID.
        ''' </summary>
        Private Sub InsertDataEach(ByVal result As HtsTransferHojinLogicResultData, ByVal dac As IHtsDac, ByVal user As UserContextData,
                              con As SqlClient.SqlConnection, trans As SqlClient.SqlTransaction)

            ' The dataset is located by the DAC's own TypeDataSetId, the same key SelectDataEach
            ' used when filling it, so each DAC writes exactly the dataset it read.
            Dim inserttable As DataSet = result.FindDataset(dac.TypeDataSetId)
            ' A missing dataset is skipped silently rather than failing. This differs from
            ' SelectDataEach, where a missing dataset causes an exception.
            If inserttable IsNot Nothing Then
                ' The whole dataset is handed over, including one that is empty. Whether empty
                ' tables or rows in particular states produce any SQL is decided inside
                ' InsertInfo.
                dac.InsertInfo(inserttable, con, trans, user.SubSystemVersion, user.User.UserID)
            End If
        End Sub

    End Class

End Namespace
