' Loads every dataset a print run needs for one client in a single batched query, and saves those
' datasets back by replacing the stored rows inside one transaction. SelectData builds a list of
' IHtsDac objects and collects each one's SelectSQL under its TypeDataSetId. It runs them together
' with the office and internal-ID parameters and merges each returned table into the matching
' dataset of an HtsNofushoOutputResultData. It then adds rate master rows for the client's fiscal
' period and trims them with RemoveZeiritsuData. DeleteInsertData takes such a result object and
' calls DeleteInsertDataEach for each DAC in a fixed order on one connection and transaction,
' committing only if every call succeeds. TypeDataSetId is the shared key that links each DAC, its
' batch result table and its dataset in the result object.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Common2.Data
Imports System.Linq
Imports Jalnorex.Pap05.Common2.DataAccess

Namespace Pap05.Hts.DataAccess2025
''' <summary>
''' Inherits DacBase, which supplies the ExecBatchSelect call and the DacBaseSQLList entries that
''' SelectData uses to run all reads in one batch.
''' </summary>
<Framework.Library.Attribute.ClassVersionAttribute("11.4.3")>
Public Class HtsNofushoOutputDac
    Inherits DacBase

    '-------------------------------------------------------
    'キー情報で検索する
    '-------------------------------------------------------
    Public Function SelectData(ByVal userContext As Framework.Data.UserContextData) As HtsNofushoOutputResultData
        ' Any exception from the batch, the merges, the rate lookups or the filtering leaves the
        ' method, so callers never receive a partly filled result.
        Try
            ' 結果データクラスを新規作成する
            Dim result As New Hts.Data2025.HtsNofushoOutputResultData
            '--------------------------------------------------
            ' HTS帳票を印刷するために必要なデータをデータセットに格納する
            '--------------------------------------------------

            Dim list As New List(Of IHtsDac)(256)
            ' Insert時と共通のDACを設定する
            list.Add(New CmmKomonsakiInfoDac())
            ' The order of this list sets both the order of statements in the batch and the order
            ' of the merge loop. Each entry's TypeDataSetId must be a dataset that
            ' result.FindDataset resolves; if it is not, the merge loop's Tables(0) access is made
            ' on Nothing and throws.
            list.Add(New CmmKomonsakiBankDac())
            ' The two Cmm entries above are only read here, because DeleteInsertData does not call
            ' them. The entries from this one onward also appear in DeleteInsertData's write
            ' sequence.
            list.Add(New HtsBasicInfoDac())
            list.Add(New HtsInyoKamokuDac())
            list.Add(New HtsBeppyoRelationDac())
            list.Add(New HtsBeppyoAutoTenkiDac())
            list.Add(New HtsJigyoshoInfoDac())
            list.Add(New HtsB010CommonDac())
            list.Add(New HtsB01Dac())
            list.Add(New HtsB02Dac())
            list.Add(New HtsB02MeisaiDac())
            list.Add(New HtsB03x01Dac())
            list.Add(New HtsB04Dac())
            list.Add(New HtsB04KasanMeisaiDac())
            list.Add(New HtsB04GenzanMeisaiDac())
            list.Add(New HtsB05x01Dac())
            list.Add(New HtsB05x01MeisaiDac())
            list.Add(New HtsB05x01fDac())
            list.Add(New HtsB05x01fMeisaiDac())
            list.Add(New HtsB05x02Dac())
            list.Add(New HtsB06x01Dac())
            list.Add(New HtsB06x01KobetsuMeisaiDac())
            list.Add(New HtsB06x01KambenMeisaiDac())
            list.Add(New HtsB06x01OtherMeisaiDac())
            list.Add(New HtsB06x02Dac())
            list.Add(New HtsB06x02KasanMeisaiDac())
            list.Add(New HtsB06x02GenzanMeisaiDac())
            list.Add(New HtsB06x02x02Dac())
            list.Add(New HtsB06x03Dac())
            list.Add(New HtsB06x03MeisaiDac())
            list.Add(New HtsB06x03fx01Dac())
            list.Add(New HtsB06x03fx01MeisaiDac())
            list.Add(New HtsB06x04Dac())
            list.Add(New HtsB06x04MeisaiDac())
            list.Add(New HtsB06x07Dac())
            list.Add(New HtsB06x09Dac())
            list.Add(New HtsB06x10Dac())
            list.Add(New HtsB06x11Dac())
            list.Add(New HtsB06x11xUriageMeisaiDac())
            list.Add(New HtsB06x11xShikenMeisaiDac())
            list.Add(New HtsB06x12Dac())
            list.Add(New HtsB06x12Meisai2Dac())
            list.Add(New HtsB06x15Dac())
            list.Add(New HtsB06x15MeisaiDac())
            list.Add(New HtsB06x23Dac())
            list.Add(New HtsB06x23MeisaiDac())
            list.Add(New HtsB06x24Dac())
            list.Add(New HtsB06x24f1Dac())
            list.Add(New HtsB06x24f1MeisaiDac())
            list.Add(New HtsTokubetsuKojoMeisaiDac())
            list.Add(New HtsChokaKoseigakuMeisaiDac())
            list.Add(New HtsB07x01Dac())
            list.Add(New HtsB07x01MeisaiDac())
            list.Add(New HtsB07x03Dac())
            list.Add(New HtsB07x03MeisaiDac())
            list.Add(New HtsB07x04Dac())
            list.Add(New HtsB07x04MeisaiDac())
            list.Add(New HtsB08x01Dac())
            list.Add(New HtsB08x01RenketsuMeisaiDac())
            list.Add(New HtsB08x01KankeiMeisaiDac())
            list.Add(New HtsB08x01OtherMeisaiDac())
            list.Add(New HtsB08x01HishihaiMeisaiDac())
            list.Add(New HtsB10x08Dac())
            list.Add(New HtsB10x08MeisaiDac())
            list.Add(New HtsB11x01Dac())
            list.Add(New HtsB11x01MeisaiDac())
            list.Add(New HtsB11x01x02Dac())
            list.Add(New HtsB11x01x02MeisaiDac())
            list.Add(New HtsB11x02Dac())
            list.Add(New HtsB14x02Dac())
            list.Add(New HtsB14x02MeisaiDac())
            list.Add(New HtsB14x06Dac())
            list.Add(New HtsB14x06MeisaiDac())
            list.Add(New HtsB14x09Dac())
            list.Add(New HtsB15Dac())
            list.Add(New HtsB15MeisaiDac())
            list.Add(New HtsB16x01Dac())
            list.Add(New HtsB16x01MeisaiDac())
            list.Add(New HtsB16x02Dac())
            list.Add(New HtsB16x02MeisaiDac())
            list.Add(New HtsB16x04Dac())
            list.Add(New HtsB16x04MeisaiDac())
            list.Add(New HtsB16x06Dac())
            list.Add(New HtsB16x06KintoMeisaiDac())
            list.Add(New HtsB16x06IchijiMeisaiDac())
            list.Add(New HtsB16x07Dac())
            list.Add(New HtsB16x07MeisaiDac())
            list.Add(New HtsB16x08Dac())
            list.Add(New HtsB16x10Dac())
            list.Add(New HtsB16x10MeisaiDac())
            ' Adding a DAC to this list only loads its data. To have it saved as well,
            ' DeleteInsertData needs a matching DeleteInsertDataEach call.
            list.Add(New HtsKampuSeikyushoDac())
            list.Add(New HtsTekiyogakuMeisaiKyotsuDac())
            list.Add(New HtsTekiyogakuMeisaiMeisaiDac())
            list.Add(New HtsSaigaiKampuSeikyuCommonDac())
            list.Add(New HtsSaigaiKampuSeikyuDac())
            list.Add(New HtsSaigaiKessonDac())
            list.Add(New HtsSaigaiSonkinDac())
            list.Add(New HtsSaigaiSonkinMeisaiDac())
            list.Add(New HtsSaigaiSonshitsuDac())
            list.Add(New HtsSaigaiSonshitsuMeisaiDac())
            list.Add(New HtsSaigaiEkikinDac())
            list.Add(New HtsSaigaiEkikinMeisaiDac())
            list.Add(New HtsChihoBasicInfoDac())
            ' RemoveZeiritsuData later reads prefecture codes from result.HtsC06xData and
            ' municipality codes from result.HtsC20MeisaiData. Whatever fills those datasets must
            ' therefore be loaded by this batch before the filter runs, or nearly every rate row
            ' is dropped.
            list.Add(New HtsC06Dac())
            list.Add(New HtsC06Sono2Dac())
            list.Add(New HtsC06x02x05Dac())
            list.Add(New HtsC06x02x05MeisaiDac())
            list.Add(New HtsC06x04x03Dac())
            list.Add(New HtsC06x05Dac())
            list.Add(New HtsC06x05x02Dac())
            list.Add(New HtsC06x05x02x02Dac())
            list.Add(New HtsC06x05x02x03Dac())
            list.Add(New HtsC06x05x02x04Dac())
            list.Add(New HtsC06x05x02x04ZenkiMeisaiDac())
            list.Add(New HtsC06x05x02x04ToukiMeisaiDac())
            list.Add(New HtsC06x05x03Dac())
            list.Add(New HtsC06x05x03MeisaiDac())
            list.Add(New HtsC06x05x03x02Dac())
            list.Add(New HtsC06x05x03x02HihakenMeisaiDac())
            list.Add(New HtsC06x05x03x02HakenMeisaiDac())
            list.Add(New HtsC06x05x04Dac())
            list.Add(New HtsC06x05x04ShiharaiMeisaiDac())
            list.Add(New HtsC06x05x04UketoriMeisaiDac())
            list.Add(New HtsC06x05x05Dac())
            list.Add(New HtsC06x05x05UketoriMeisaiDac())
            list.Add(New HtsC06x05x05ShiharaiMeisaiDac())
            list.Add(New HtsC06x05x06x03Dac())
            list.Add(New HtsC06x06Dac())
            list.Add(New HtsC06x06ShunyuMeisaiDac())
            list.Add(New HtsC06x06KojoMeisaiDac())
            list.Add(New HtsC06x09Dac())
            list.Add(New HtsC06x09MeisaiDac())
            list.Add(New HtsC06x11Dac())
            list.Add(New HtsC06x11MeisaiDac())
            list.Add(New HtsC06x14Dac())
            list.Add(New HtsC07x02Dac())
            list.Add(New HtsC07x02MeisaiDac())
            list.Add(New HtsC07x02Sono1MeisaiDac())
            list.Add(New HtsC07x02Sono2MeisaiDac())
            list.Add(New HtsC07x02x01Dac())
            list.Add(New HtsC07x02x01MeisaiDac())
            list.Add(New HtsC07x02x02Dac())
            list.Add(New HtsC07x02x02MeisaiDac())
            list.Add(New HtsC10Dac())
            list.Add(New HtsC10xSeizoDac())
            list.Add(New HtsC10xHiSeizoDac())
            list.Add(New HtsC20MeisaiDac())
            list.Add(New HtsC20JigyoshoMeisaiDac())
            list.Add(New HtsC22x02Dac())
            list.Add(New HtsC22x02MeisaiDac())
            list.Add(New HtsYoteiDofukenDac())
            list.Add(New HtsYoteiDofukenSono2Dac())
            list.Add(New HtsYoteiDofukenSono2JiyoDac())
            list.Add(New HtsC20x03Dac())
            list.Add(New HtsC20x03MeisaiDac())
            list.Add(New HtsC20x04MeisaiDac())
            list.Add(New HtsC20x04x02Dac())
            list.Add(New HtsC20x04x02MeisaiDac())
            list.Add(New HtsY06x04x03Dac())
            list.Add(New HtsIryoHojinKeisanshoDac())
            list.Add(New HtsNoufuListDac())
            list.Add(New HtsNoufuListMeisaiDac())
            list.Add(New HtsJigyoListDac())
            list.Add(New HtsJigyoListMeisaiDac())
            list.Add(New HtsShityoListDac())
            ' The list ends here. Its Count, not its Capacity of 256, is how many statements go
            ' into the batch.
            list.Add(New HtsShityoListMeisaiDac())

            ' DACリストから検索処理をバッチセットする
            Dim sqlList As New List(Of DacBase.DacBaseSQLList)(list.Capacity)
            ' Builds one DacBaseSQLList entry per DAC, in list order, so the batch holds one
            ' statement per loaded dataset. Capacity is only a sizing hint and does not limit the
            ' number of entries.
            For Each dacItem As IHtsDac In list
                Dim dacSql As New DacBase.DacBaseSQLList()
                ' Only @JimushoID and @NaibuID are bound below, so every DAC's select statement
                ' can use those two parameters and no others.
                dacSql.sql = dacItem.SelectSQL()
                ' The merge loop reads ds.Tables(TypeDataSetId), so the batch result for this
                ' statement has to be reachable under this same id.
                dacSql.datasetID = dacItem.TypeDataSetId
                sqlList.Add(dacSql)
            Next
            'パラメーター設定
            Dim params As New ParameterCollection()
            ' Both values come from userContext. A context whose Komonsaki is Nothing fails on the
            ' next line with a NullReferenceException, before any query runs.
            params.Add("@JimushoID", userContext.JimushoID)
            params.Add("@NaibuID", userContext.Komonsaki.NaibuID)

            'バッチ実行
            Dim ds As DataSet = ExecBatchSelect(CommandType.Text, sqlList, params, userContext.SubSystemVersion)

            ' データセットに参照を取って転記する
            For Each dacItem As IHtsDac In list
                ' Each loaded table is merged into the first table of the dataset registered under
                ' the same id in the result object. DataTable.Merge updates rows whose primary key
                ' already exists and adds the others, so rows already present in the result are
                ' kept or overwritten rather than duplicated.
                result.FindDataset(dacItem.TypeDataSetId).Tables(0).Merge(ds.Tables(dacItem.TypeDataSetId))
            Next

            ' The start and end of the client's fiscal period bound each of the rate lookups that
            ' follow. The last two arguments of each SelectInfo call are passed as Nothing.
            Dim fromNendo As Date = userContext.Komonsaki.FromJigyoNendo
            Dim toNendo As Date = userContext.Komonsaki.ToJigyoNendo

            ' zeirtuHojin
            result.CmmZeiritsuShiHojinData.Merge(New CmmZeiritsuShiHojinDac().SelectInfo(userContext.JimushoID _
                                                                   , fromNendo, toNendo, Nothing, Nothing))

            ' zeirtukinto
            result.CmmZeiritsuShiKintoData.Merge(New CmmZeiritsuShiKintoDac().SelectInfo(userContext.JimushoID _
                                                               , fromNendo, toNendo, Nothing, Nothing))

            ' zeirtuKenHojin
            result.CmmZeiritsuKenHojinData.Merge(New CmmZeiritsuKenHojinDac().SelectInfo(userContext.JimushoID _
                                                                  , fromNendo, toNendo, Nothing, Nothing))

            ' zeirtuKenKinto
            result.CmmZeiritsuKenKintoData.Merge(New CmmZeiritsuKenKintoDac().SelectInfo(userContext.JimushoID _
                                                              , fromNendo, toNendo, Nothing, Nothing))
            ' ZeiritsuTokubetsukuKinto
            result.CmmZeiritsuTokubetsukuKintoData.Merge(New CmmZeiritsuTokubetsukuKintoDac().SelectInfo(userContext.JimushoID _
                                                  , fromNendo, toNendo, Nothing, Nothing))
            ' 外形標準地
            result.CmmZeiritsuGaikeiGaiData.Merge(New CmmZeiritsuGaikeiGaiDac().SelectInfo(userContext.JimushoID _
                                                                  , fromNendo, toNendo, Nothing, Nothing))
            ' 外形標準
            result.CmmZeiritsuGaikeiData.Merge(New CmmZeiritsuGaikeiDac().SelectInfo(userContext.JimushoID _
                                                              , fromNendo, toNendo, Nothing, Nothing))
            ' Unlike the rate lookups, this query is keyed by office ID and subsystem version and
            ' ignores the fiscal period.
            result.HtsFukinitsuTaishoInfoData.Merge(New HtsFukinitsuTaishoInfoDac() _
                                                     .SelectInfo(userContext.JimushoID, userContext.SubSystemVersion))

            ' initialize runs only after every batch table and rate table has been merged, so it
            ' sees all the loaded rows. It runs before RemoveZeiritsuData, so it also still sees
            ' the rate rows that the filter is about to remove.
            result.initialize(userContext.JimushoID, userContext.Komonsaki.NaibuID)

            ' This step must come after both the batch merge, which supplies the code lists, and
            ' the rate merges, which supply the rows being filtered. Moving it earlier would
            ' filter against empty lists or empty tables.
            RemoveZeiritsuData(result)

            ' The caller receives the filled and trimmed result object.
            Return result
        Catch ex As Exception
            Throw ex
        End Try

    End Function

    Private Sub RemoveZeiritsuData(ByVal result As Hts.Data2025.HtsNofushoOutputResultData)
        '_htsC06TodofukenList, _d20MeisaiList, "00"は対象期間の都道府県コード(HtsC06Dac)とd
        '（HtsC20MeisaiDac）に依存してデータが作成される。（ない自治体もありえる）
        ' よって、いったんすべてデータ取得したものからIN句で絞るのは不可能だし、既定値のSQLを持たせるのはおかしい気がする。
        Dim _htsC06TodofukenList As List(Of String) = result.HtsC06xData.M_HtsC06.AsEnumerable().Select(Function(r) r.TodofukenCode).ToList()
        ' Duplicate codes in either list do no harm, because only membership is tested. Each
        ' Contains call scans the list, so the filter's cost grows with rows times codes.
        Dim _d20MeisaiList As List(Of String) = result.HtsC20MeisaiData.M_HtsC20Meisai.AsEnumerable().Select(Function(r) r.ShikuchosonCode).ToList()
        ' This code is added unconditionally, so rows carrying it survive even when M_HtsC06 is
        ' empty. In that case they are the only prefecture-level rate rows kept.
        _htsC06TodofukenList.Add("00")
        ' Municipal-level rate rows with this code are likewise always kept, whatever
        ' HtsC20MeisaiData holds.
        _d20MeisaiList.Add("000000")
        'shiho
        result.CmmZeiritsuShiHojinData.M_CmmZeiritsuShiHojin.Where(Function(r) Not _d20MeisaiList.Contains(r.ShikuchosonCode)).ToList().ForEach(Sub(r) result.CmmZeiritsuShiHojinData.M_CmmZeiritsuShiHojin.RemoveM_CmmZeiritsuShiHojinRow(r))
        ' kinkinto
        result.CmmZeiritsuShiKintoData.M_CmmZeiritsuShiKinto.Where(Function(r) Not _d20MeisaiList.Contains(r.ShikuchosonCode)).ToList().ForEach(Sub(r) result.CmmZeiritsuShiKintoData.M_CmmZeiritsuShiKinto.RemoveM_CmmZeiritsuShiKintoRow(r))
        'kenhojin
        result.CmmZeiritsuKenHojinData.M_CmmZeiritsuKenHojin.Where(Function(r) Not _htsC06TodofukenList.Contains(r.TodofukenCode)).ToList().ForEach(Sub(r) result.CmmZeiritsuKenHojinData.M_CmmZeiritsuKenHojin.RemoveM_CmmZeiritsuKenHojinRow(r))
        'kenkinto
        result.CmmZeiritsuKenKintoData.M_CmmZeiritsuKenKinto.Where(Function(r) Not _htsC06TodofukenList.Contains(r.TodofukenCode)).ToList().ForEach(Sub(r) result.CmmZeiritsuKenKintoData.M_CmmZeiritsuKenKinto.RemoveM_CmmZeiritsuKenKintoRow(r))
        'gaikeiGai
        result.CmmZeiritsuGaikeiGaiData.M_CmmZeiritsuGaikeiGai.Where(Function(r) Not _htsC06TodofukenList.Contains(r.TodofukenCode)).ToList().ForEach(Sub(r) result.CmmZeiritsuGaikeiGaiData.M_CmmZeiritsuGaikeiGai.RemoveM_CmmZeiritsuGaikeiGaiRow(r))
        'gaikei
        result.CmmZeiritsuGaikeiData.M_CmmZeiritsuGaikei.Where(Function(r) Not _htsC06TodofukenList.Contains(r.TodofukenCode)).ToList().ForEach(Sub(r) result.CmmZeiritsuGaikeiData.M_CmmZeiritsuGaikei.RemoveM_CmmZeiritsuGaikeiRow(r))
    End Sub

    '-------------------------------------------------------
    'キー情報でInsertする
    '-------------------------------------------------------
    Public Function DeleteInsertData(ByVal userContext As Framework.Data.UserContextData, ByVal htsNofushoOutputResult As HtsNofushoOutputResultData) As HtsNofushoOutputResultData
        ' Starts as Nothing so the outer Finally can tell whether Connection.Create succeeded
        ' before it calls Dispose.
        Dim con As SqlClient.SqlConnection = Nothing
        Try               ' コネクション作成
            ' Opens a connection by the configured name "Pap05DB". All deletes and inserts below
            ' share this single connection and one transaction begun on it.
            con = Connection.Create("Pap05DB")

            ' コネクション接続
            con.Open()

            ' トランザクション開始
            Dim trans As SqlClient.SqlTransaction = con.BeginTransaction

            ' The whole replace sequence sits inside one transaction. If any DAC fails, the
            ' rollback in the Catch undoes every delete and insert already made, so the stored
            ' data is replaced completely or not at all.
            Try


                ' Each call deletes the stored rows for this office and internal ID, then inserts
                ' that DAC's dataset from the passed result. A DAC whose dataset cannot be found
                ' is skipped entirely. The calls run one after another in the order written, on
                ' the shared connection and transaction.
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsBasicInfoDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsInyoKamokuDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsBeppyoRelationDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsBeppyoAutoTenkiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsJigyoshoInfoDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB010CommonDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB01Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB02Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB02MeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB03x01Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB04Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB04KasanMeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB04GenzanMeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB05x01Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB05x01MeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB05x01fDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB05x01fMeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB05x02Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB06x01Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB06x01KobetsuMeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB06x01KambenMeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB06x01OtherMeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB06x02Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB06x02KasanMeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB06x02GenzanMeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB06x02x02Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB06x03Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB06x03MeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB06x03fx01Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB06x03fx01MeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB06x04Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB06x04MeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB06x07Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB06x09Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB06x10Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB06x11Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB06x11xUriageMeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB06x11xShikenMeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB06x12Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB06x12Meisai2Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB06x15Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB06x15MeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB06x23Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB06x23MeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB06x24Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB06x24f1Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB06x24f1MeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsTokubetsuKojoMeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsChokaKoseigakuMeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB07x01Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB07x01MeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB07x03Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB07x03MeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB07x04Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB07x04MeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB08x01Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB08x01RenketsuMeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB08x01KankeiMeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB08x01OtherMeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB08x01HishihaiMeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB10x08Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB10x08MeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB11x01Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB11x01MeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB11x01x02Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB11x01x02MeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB11x02Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB14x02Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB14x02MeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB14x06Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB14x06MeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB14x09Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB15Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB15MeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB16x01Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB16x01MeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB16x02Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB16x02MeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB16x04Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB16x04MeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB16x06Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB16x06KintoMeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB16x06IchijiMeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB16x07Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB16x07MeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB16x08Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB16x10Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsB16x10MeisaiDac(), userContext, con, trans)

                ' The sequence continues with the same delete-then-insert pattern. Every entry
                ' here also appears in SelectData's list, so data read there can be written back
                ' here.
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsKampuSeikyushoDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsTekiyogakuMeisaiKyotsuDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsTekiyogakuMeisaiMeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsSaigaiKampuSeikyuCommonDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsSaigaiKampuSeikyuDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsSaigaiKessonDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsSaigaiSonkinDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsSaigaiSonkinMeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsSaigaiSonshitsuDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsSaigaiSonshitsuMeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsSaigaiEkikinDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsSaigaiEkikinMeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsChihoBasicInfoDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC06Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC06Sono2Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC06x02x05Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC06x02x05MeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC06x04x03Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC06x05Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC06x05x02Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC06x05x02x02Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC06x05x02x03Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC06x05x02x04Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC06x05x02x04ZenkiMeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC06x05x02x04ToukiMeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC06x05x03Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC06x05x03MeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC06x05x03x02Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC06x05x03x02HihakenMeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC06x05x03x02HakenMeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC06x05x04Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC06x05x04ShiharaiMeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC06x05x04UketoriMeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC06x05x05Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC06x05x05UketoriMeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC06x05x05ShiharaiMeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC06x05x06x03Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC06x06Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC06x06ShunyuMeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC06x06KojoMeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC06x09Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC06x09MeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC06x11Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC06x11MeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC06x14Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC07x02Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC07x02MeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC07x02Sono1MeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC07x02Sono2MeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC07x02x01Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC07x02x01MeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC07x02x02Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC07x02x02MeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC10Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC10xSeizoDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC10xHiSeizoDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC20MeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC20JigyoshoMeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC22x02Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC22x02MeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsYoteiDofukenDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsYoteiDofukenSono2Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsYoteiDofukenSono2JiyoDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC20x03Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC20x03MeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC20x04MeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC20x04x02Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsC20x04x02MeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsY06x04x03Dac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsIryoHojinKeisanshoDac(), userContext, con, trans)

                ' These list DACs are the last writes; the commit that follows them runs only if
                ' no earlier call has thrown.
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsNoufuListDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsNoufuListMeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsJigyoListDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsJigyoListMeisaiDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsShityoListDac(), userContext, con, trans)
                DeleteInsertDataEach(htsNofushoOutputResult, New HtsShityoListMeisaiDac(), userContext, con, trans)

                ' コミット
                trans.Commit()

            Catch ex As Exception
                ' ロールバック
                trans.Rollback()
                ' 元例外をスロー
                Throw ex
            Finally
                ' 接続クローズ
                If con IsNot Nothing Then
                    ' The connection is closed here whether the transaction committed or rolled
                    ' back. The outer Finally then disposes it, and SqlConnection tolerates
                    ' Dispose after Close.
                    con.Close()
                End If
            End Try

            ' Returns Nothing on success, so callers cannot use the return value to obtain saved
            ' data. They keep their own result object instead.
            Return Nothing
        Catch ex As Data.SqlClient.SqlException
            ' Only SqlException is caught at this level, and it is rethrown. Other exceptions
            ' still pass through the Finally below before reaching the caller.
            Throw ex
        Finally
            ' コネクション開放
            If con IsNot Nothing Then
                ' Dispose runs in every case, including when Open or BeginTransaction throws
                ' before the inner Try starts. In those cases no transaction exists that would
                ' need a rollback.
                con.Dispose()
            End If

        End Try
    End Function

    ''' <summary>
    ''' Replaces one DAC's stored rows with the contents of its dataset in resultData, using the
    ''' caller's connection and transaction so that committing or rolling back stays with
    ''' DeleteInsertData.
    ''' </summary>
    Private Sub DeleteInsertDataEach(ByVal resultData As HtsNofushoOutputResultData, ByVal dac As IHtsDac, ByVal userContext As Framework.Data.UserContextData, ByVal con As SqlClient.SqlConnection, ByVal trans As SqlClient.SqlTransaction)
        ' The same TypeDataSetId that SelectData used to fill the result object locates the
        ' dataset to save.
        Dim ds As DataSet = resultData.FindDataset(dac.TypeDataSetId)
        ' If the result object holds no dataset for this id, both delete and insert are skipped,
        ' so that DAC's stored rows stay as they were. A dataset that is found but empty still
        ' triggers the delete.
        If ds IsNot Nothing Then
            ' Deleting by office ID and internal ID before inserting lets the same client be saved
            ' repeatedly without the new rows clashing with rows from an earlier save.
            dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, userContext.SubSystemVersion)
            ' Inserts run after the delete in the same transaction and are stamped with the
            ' current user's ID and the subsystem version from the context.
            dac.InsertInfo(ds, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
        End If
    End Sub

End Class
End Namespace
