' Loads every dataset the input screen needs for one client into a single result object, and saves
' the editable part of it back. SelectData routes most tables through SelectDataEach, which merges
' rows filtered by office ID and client internal ID into the dataset matched by TypeDataSetId.
' Rate tables are loaded separately by fiscal-year range and then trimmed by RemoveZeiritsuData to
' the codes found in the earlier HtsC06 and HtsC20Meisai loads. DeleteInsertData runs
' delete-then-insert for each editable table on one shared connection and transaction, committing
' only after every table succeeds.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute

Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Common2.DataAccess

Namespace Pap05.Hts.DataAccess2025

    ''' <summary>
    '''     Generateur1_Vb の コード心臓部クラス(HtsShinkokushoYoteiInputDac)
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    <ClassVersion("11.4.0")>
    Public Class HtsShinkokushoYoteiInputDac
        Inherits DacBase

#Region "Select(データ取得)"
        ''' <summary>
        ''' データの選択（Selectコマンド）
        ''' </summary>
        ''' <param name="userContext"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function SelectData(userContext As UserContextData) As HtsShinkokushoYoteiInputResultData
            ' Exceptions are rethrown unchanged, so a failure in any single load aborts the whole
            ' call and no partly filled result reaches the caller.
            Try

                Dim result As New HtsShinkokushoYoteiInputResultData

                ' Each load adds rows to the dataset picked by the DAC's TypeDataSetId inside the
                ' shared result. The order of the calls is the order in which those datasets are
                ' filled.
                SelectDataEach(result, New HtsYoteiDofukenDac, userContext)
                SelectDataEach(result, New HtsYoteiDofukenSono2Dac, userContext)

                SelectDataEach(result, New HtsYoteiDofukenSono2JiyoDac, userContext)

                ' Common tables go through the same path because their DACs also implement
                ' IHtsDac, so they are filtered by the same office and client IDs.
                SelectDataEach(result, New CmmKomonsakiInfoDac, userContext)
                SelectDataEach(result, New CmmJimushoInfoDac, userContext)

                SelectDataEach(result, New HtsBasicInfoDac, userContext)

                SelectDataEach(result, New HtsJigyoshoInfoDac, userContext)
                SelectDataEach(result, New HtsC20x03Dac, userContext)
                SelectDataEach(result, New HtsC20x03MeisaiDac, userContext)

                SelectDataEach(result, New CmmKomonsakiKeiriTantoshaDac, userContext)
                SelectDataEach(result, New CmmShikuchosonYakubaDac, userContext)
                SelectDataEach(result, New CmmTodofukenZeiJimushoDac, userContext)

                SelectDataEach(result, New HtsC06x04x03Dac, userContext)

                SelectDataEach(result, New HtsChihoBasicInfoDac, userContext)
                SelectDataEach(result, New HtsC06Dac, userContext)
                SelectDataEach(result, New HtsC06Sono2Dac, userContext)

                SelectDataEach(result, New HtsC10xHiSeizoDac, userContext)
                SelectDataEach(result, New HtsC10xSeizoDac, userContext)

                SelectDataEach(result, New HtsC22x02MeisaiDac, userContext)
                SelectDataEach(result, New HtsC20MeisaiDac, userContext)
                SelectDataEach(result, New HtsC20JigyoshoMeisaiDac, userContext)
                SelectDataEach(result, New HtsC10Dac, userContext)
                SelectDataEach(result, New HtsC22x02Dac, userContext)
                SelectDataEach(result, New DssELtaxChihoKokyoDac, userContext)
                SelectDataEach(result, New DssELtaxZeimuJimushoDac, userContext)

                SelectDataEach(result, New CmmTodofukenCodeDac, userContext)
                ' initialize is called with the office and client IDs after the prefecture code
                ' rows are merged and before the remaining loads. Moving it changes which datasets
                ' are already filled when it runs.
                result.initialize(userContext.JimushoID, userContext.Komonsaki.NaibuID)

                SelectDataEach(result, New HtsY06x04x03Dac, userContext)

                SelectDataEach(result, New HtsB010CommonDac, userContext)

                SelectDataEach(result, New DssELtaxNozeishaZeimokuInfoDac, userContext)

                SelectDataEach(result, New DssELtaxTMORG2Dac, userContext)

                ' The client's fiscal-year range bounds the rate lookups below. These lookups are
                ' keyed by office and year rather than by client.
                Dim toJigyoNendo = userContext.Komonsaki.ToJigyoNendo
                Dim fromJigyoNendo = userContext.Komonsaki.FromJigyoNendo

                ' Rate tables come back for the whole office and year range, not just this
                ' client's localities. Only the municipal, prefectural and the two Gaikei tables
                ' are narrowed later by RemoveZeiritsuData.
                result.CmmZeiritsuShiHojinData.Merge(New CmmZeiritsuShiHojinDac().SelectInfo(userContext.JimushoID, fromJigyoNendo, toJigyoNendo))
                result.CmmZeiritsuShiKintoData.Merge(New CmmZeiritsuShiKintoDac().SelectInfo(userContext.JimushoID, fromJigyoNendo, toJigyoNendo))
                result.CmmZeiritsuKenHojinData.Merge(New CmmZeiritsuKenHojinDac().SelectInfo(userContext.JimushoID, fromJigyoNendo, toJigyoNendo))
                result.CmmZeiritsuKenKintoData.Merge(New CmmZeiritsuKenKintoDac().SelectInfo(userContext.JimushoID, fromJigyoNendo, toJigyoNendo))

                ' This table is not part of the filtering in RemoveZeiritsuData, so all rows
                ' returned for the year range are kept.
                result.CmmZeiritsuTokubetsukuKintoData.Merge(New CmmZeiritsuTokubetsukuKintoDac().SelectInfo(userContext.JimushoID, fromJigyoNendo, toJigyoNendo))

                result.CmmZeiritsuGaikeiGaiData.Merge(New CmmZeiritsuGaikeiGaiDac().SelectInfo(userContext.JimushoID, fromJigyoNendo, toJigyoNendo))
                result.CmmZeiritsuGaikeiData.Merge(New CmmZeiritsuGaikeiDac().SelectInfo(userContext.JimushoID, fromJigyoNendo, toJigyoNendo))

                ' Selected by office and sub-system version only; no client ID or fiscal year is
                ' passed.
                result.HtsFukinitsuTaishoInfoData.Merge(New HtsFukinitsuTaishoInfoDac().SelectInfo(userContext.JimushoID, userContext.SubSystemVersion))

                result.CmmKintoGuideInfoData.Merge(New CmmKintoGuideInfoDac().SelectInfo(userContext.JimushoID))

                ' Must run after every merge above, because it reads the HtsC06 and HtsC20Meisai
                ' rows and removes rows from the rate tables loaded just before it.
                RemoveZeiritsuData(result)

                Return result
            Catch ex As Exception
                Throw
            End Try
        End Function
#End Region

        ''' <summary>
        ''' Passes Nothing for the third and fourth SelectInfo arguments. It merges whatever rows
        ''' are returned into the dataset found for the DAC, so repeated calls for one DAC
        ''' accumulate rows.
        ''' </summary>
        Private Sub SelectDataEach(resultData As HtsShinkokushoYoteiInputResultData,
                                   dac As IHtsDac,
                                   userContext As UserContextData)

            resultData.FindDataset(dac.TypeDataSetId).Merge(
                                                    dac.SelectInfo(userContext.JimushoID,
                                                                   userContext.Komonsaki.NaibuID,
                                                                   Nothing, Nothing, userContext.SubSystemVersion))
        End Sub

        Private Sub RemoveZeiritsuData(result As HtsShinkokushoYoteiInputResultData)

            Dim shikuchosonCodeList As List(Of String) = (From row As HtsC06Data.M_HtsC06Row In result.HtsC06Data.M_HtsC06
                                                          Select row.TodofukenCode).ToList
            ' Municipality codes from the HtsC20Meisai rows; the two municipal rate tables are
            ' filtered against this list.
            Dim jishuShikuchosonCodeList As List(Of String) = (From row As HtsC20MeisaiData.M_HtsC20MeisaiRow In result.HtsC20MeisaiData.M_HtsC20Meisai
                                                               Select row.ShikuchosonCode).ToList

            ' The literal codes are appended so rate rows carrying them always survive the filter,
            ' even when no loaded row has that code. Example: HtsC06 codes "13" and "14" give the
            ' list {"13","14","00"}. A KenHojin rate row with code "27" is then removed, while
            ' rows with "13" or "00" stay.
            shikuchosonCodeList.Add("00")
            jishuShikuchosonCodeList.Add("000000")

            ' ToList collects the rows to drop before any are removed. Deleting from the DataTable
            ' while the query is still enumerating it would make the enumeration throw.
            Call (From row In result.CmmZeiritsuShiHojinData.M_CmmZeiritsuShiHojin
                  Where Not jishuShikuchosonCodeList.Contains(row.ShikuchosonCode)).ToList.ForEach(Sub(row) result.CmmZeiritsuShiHojinData.M_CmmZeiritsuShiHojin.RemoveM_CmmZeiritsuShiHojinRow(row))
            Call (From row In result.CmmZeiritsuShiKintoData.M_CmmZeiritsuShiKinto
                  Where Not jishuShikuchosonCodeList.Contains(row.ShikuchosonCode)).ToList.ForEach(Sub(row) result.CmmZeiritsuShiKintoData.M_CmmZeiritsuShiKinto.RemoveM_CmmZeiritsuShiKintoRow(row))

            Call (From row In result.CmmZeiritsuKenHojinData.M_CmmZeiritsuKenHojin
                  Where Not shikuchosonCodeList.Contains(row.TodofukenCode)).ToList.ForEach(Sub(row) result.CmmZeiritsuKenHojinData.M_CmmZeiritsuKenHojin.RemoveM_CmmZeiritsuKenHojinRow(row))
            Call (From row In result.CmmZeiritsuKenKintoData.M_CmmZeiritsuKenKinto
                  Where Not shikuchosonCodeList.Contains(row.TodofukenCode)).ToList.ForEach(Sub(row) result.CmmZeiritsuKenKintoData.M_CmmZeiritsuKenKinto.RemoveM_CmmZeiritsuKenKintoRow(row))

            Call (From row In result.CmmZeiritsuGaikeiGaiData.M_CmmZeiritsuGaikeiGai
                  Where Not shikuchosonCodeList.Contains(row.TodofukenCode)).ToList.ForEach(Sub(row) result.CmmZeiritsuGaikeiGaiData.M_CmmZeiritsuGaikeiGai.RemoveM_CmmZeiritsuGaikeiGaiRow(row))
            Call (From row In result.CmmZeiritsuGaikeiData.M_CmmZeiritsuGaikei
                  Where Not shikuchosonCodeList.Contains(row.TodofukenCode)).ToList.ForEach(Sub(row) result.CmmZeiritsuGaikeiData.M_CmmZeiritsuGaikei.RemoveM_CmmZeiritsuGaikeiRow(row))

        End Sub

#Region "DeleteInsert(登録)"
        ''' <summary>
        ''' 登録処理(DeleteInsert)
        ''' </summary>
        ''' <param name="userContext"></param>
        ''' <param name="HtsShinkokushoYoteiInputResult"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function DeleteInsertData(userContext As UserContextData, HtsShinkokushoYoteiInputResult As HtsShinkokushoYoteiInputResultData) As HtsShinkokushoYoteiInputResultData
            ' Starts as Nothing so both Finally blocks can test it when Connection.Create or Open
            ' throws before a connection exists.
            Dim dbConnection As System.Data.SqlClient.SqlConnection = Nothing
            Dim transaction As System.Data.SqlClient.SqlTransaction

            ' The outer Try guarantees Dispose and rethrows SqlException unchanged. The inner Try
            ' handles the transaction once it has been started.
            Try
                '接続の作成
                dbConnection = Connection.Create("Pap05DB")
                'データベースに接続
                dbConnection.Open()
                'トランザクション開始
                transaction = dbConnection.BeginTransaction()

                ' Only work done after BeginTransaction sits in this block, so Rollback is never
                ' reached without a live transaction.
                Try
                    ' Every call shares one connection and transaction. A failure in any table
                    ' rolls back the deletes and inserts already done for the earlier tables.
                    DeleteInsertDataEach(HtsShinkokushoYoteiInputResult, New HtsYoteiDofukenDac, userContext, dbConnection, transaction)
                    DeleteInsertDataEach(HtsShinkokushoYoteiInputResult, New HtsYoteiDofukenSono2Dac, userContext, dbConnection, transaction)

                    DeleteInsertDataEach(HtsShinkokushoYoteiInputResult, New HtsYoteiDofukenSono2JiyoDac, userContext, dbConnection, transaction)

                    ' Only Hts tables are written. The common, prefecture-code and Dss datasets
                    ' loaded by SelectData are read-only here and are never deleted or reinserted.
                    DeleteInsertDataEach(HtsShinkokushoYoteiInputResult, New HtsBasicInfoDac, userContext, dbConnection, transaction)
                    DeleteInsertDataEach(HtsShinkokushoYoteiInputResult, New HtsJigyoshoInfoDac, userContext, dbConnection, transaction)
                    DeleteInsertDataEach(HtsShinkokushoYoteiInputResult, New HtsC20x03Dac, userContext, dbConnection, transaction)
                    DeleteInsertDataEach(HtsShinkokushoYoteiInputResult, New HtsC20x03MeisaiDac, userContext, dbConnection, transaction)

                    DeleteInsertDataEach(HtsShinkokushoYoteiInputResult, New HtsC06x04x03Dac, userContext, dbConnection, transaction)

                    DeleteInsertDataEach(HtsShinkokushoYoteiInputResult, New HtsChihoBasicInfoDac, userContext, dbConnection, transaction)
                    DeleteInsertDataEach(HtsShinkokushoYoteiInputResult, New HtsC06Dac, userContext, dbConnection, transaction)
                    DeleteInsertDataEach(HtsShinkokushoYoteiInputResult, New HtsC06Sono2Dac, userContext, dbConnection, transaction)

                    DeleteInsertDataEach(HtsShinkokushoYoteiInputResult, New HtsC10xHiSeizoDac, userContext, dbConnection, transaction)
                    DeleteInsertDataEach(HtsShinkokushoYoteiInputResult, New HtsC10xSeizoDac, userContext, dbConnection, transaction)

                    DeleteInsertDataEach(HtsShinkokushoYoteiInputResult, New HtsC22x02MeisaiDac, userContext, dbConnection, transaction)
                    DeleteInsertDataEach(HtsShinkokushoYoteiInputResult, New HtsC20MeisaiDac, userContext, dbConnection, transaction)
                    DeleteInsertDataEach(HtsShinkokushoYoteiInputResult, New HtsC20JigyoshoMeisaiDac, userContext, dbConnection, transaction)
                    DeleteInsertDataEach(HtsShinkokushoYoteiInputResult, New HtsC10Dac, userContext, dbConnection, transaction)
                    DeleteInsertDataEach(HtsShinkokushoYoteiInputResult, New HtsC22x02Dac, userContext, dbConnection, transaction)

                    DeleteInsertDataEach(HtsShinkokushoYoteiInputResult, New HtsY06x04x03Dac, userContext, dbConnection, transaction)

                    'トランザクションをコミット
                    transaction.Commit()

                    ' On success the passed-in result is returned; every other path throws.
                    Return HtsShinkokushoYoteiInputResult

                Catch pEx As Exception
                    'トランザクションのロールバック
                    transaction.Rollback()
                    ' Rethrow keeps the original exception after rollback. The inner Finally then
                    ' closes the connection before the outer Finally disposes it.
                    Throw
                Finally
                    '接続のクローズ
                    If dbConnection IsNot Nothing Then dbConnection.Close()
                End Try
            Catch pEx As System.Data.SqlClient.SqlException
                ' Rethrown unchanged; the clause only marks the database failure path, and the
                ' Finally below still runs.
                Throw
            Finally
                '接続のDispose
                If dbConnection IsNot Nothing Then dbConnection.Dispose()
            End Try
        End Function
        ''' <summary>
        ''' When the result has no dataset for the DAC's TypeDataSetId, the table is skipped
        ''' entirely and its stored rows are left as they are. A dataset that is present but empty
        ''' still triggers the delete.
        ''' </summary>
        Private Sub DeleteInsertDataEach(resultData As HtsShinkokushoYoteiInputResultData,
                                         dac As IHtsDac, userContext As UserContextData,
                                         con As System.Data.SqlClient.SqlConnection, trans As System.Data.SqlClient.SqlTransaction)
            Dim dst = resultData.FindDataset(dac.TypeDataSetId)
            If dst Is Nothing Then Return

            ' The delete comes before the insert so the new rows do not meet the previously saved
            ' rows for this office and client. Both run inside the caller's transaction and are
            ' committed or rolled back together.
            dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, userContext.SubSystemVersion)
            dac.InsertInfo(dst, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
        End Sub
#End Region

    End Class

End Namespace
