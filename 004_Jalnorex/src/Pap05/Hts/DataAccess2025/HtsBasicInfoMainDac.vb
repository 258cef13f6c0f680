' Drives the per-table IHtsDac classes so that the full record set for the JimushoID and the
' Komonsaki's NaibuID in userContext is loaded or saved in a single call. SelectData asks each DAC
' for its rows and merges them into the dataset of HtsBasicInfoResultData whose name equals that
' DAC's TypeDataSetId, then initializes the result with the keys. DeleteInsertData opens one
' connection and one transaction. For each DAC it deletes the pair's stored rows and reinserts the
' rows held in the result, and it commits only after every table has succeeded. A new DAC instance
' is created for each call.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Library.Util
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports System.Data.SqlClient

Namespace Pap05.Hts.DataAccess2025
    ''' --------------------------------------------------------------------------------
    ''' <summary>
    ''' 申告基本情報_集約処理クラス
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    <ClassVersionAttribute("10.1.0")> _
    Public Class HtsBasicInfoMainDac
        Inherits DacBase


        ''' --------------------------------------------------------------------------------
        ''' <summary>
        ''' 全DBからデータを取得する
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト情報</param>
        ''' <returns>結果データセット</returns>
        ''' --------------------------------------------------------------------------------
        Public Function SelectData(ByVal userContext As UserContextData) As HtsBasicInfoResultData
            ' Each read runs on its own connection with no shared transaction, so the tables are
            ' read one after another rather than from one common snapshot.
            Try
                Dim resultData As New HtsBasicInfoResultData
                SelectDataEach(resultData, New HtsBasicInfoDac, userContext)
                ' CmmKomonsakiInfoDac is read here but has no matching call in DeleteInsertData,
                ' so this class loads its data and never writes it back.
                SelectDataEach(resultData, New CmmKomonsakiInfoDac, userContext)
                SelectDataEach(resultData, New HtsBeppyoRelationDac, userContext)
                SelectDataEach(resultData, New HtsBeppyoAutoTenkiDac, userContext)
                SelectDataEach(resultData, New HtsB01Dac, userContext)
                SelectDataEach(resultData, New HtsB05x02Dac, userContext)
                SelectDataEach(resultData, New HtsB11x01x02Dac, userContext)
                SelectDataEach(resultData, New HtsB11x01x02MeisaiDac, userContext)
                SelectDataEach(resultData, New HtsB14x02Dac, userContext)
                SelectDataEach(resultData, New HtsC06Dac, userContext)
                SelectDataEach(resultData, New HtsC06Sono2Dac, userContext)
                SelectDataEach(resultData, New HtsB04Dac, userContext)
                SelectDataEach(resultData, New HtsB02Dac, userContext)
                SelectDataEach(resultData, New HtsB010CommonDac, userContext)
                SelectDataEach(resultData, New HtsC06x04x03Dac, userContext)

                SelectDataEach(resultData, New HtsC20MeisaiDac, userContext)
                SelectDataEach(resultData, New HtsC20JigyoshoMeisaiDac, userContext)
                SelectDataEach(resultData, New HtsJigyoshoInfoDac, userContext)

                ' This is called only after all merges so the result can see every table, and it
                ' receives the same keys used for the reads.
                resultData.initialize(userContext.JimushoID, userContext.Komonsaki.NaibuID)
                Return resultData

            Catch ex As Exception
                Throw ex
            End Try
        End Function

        ''' --------------------------------------------------------------------------------
        ''' <summary>
        ''' 処理毎１テーブルからデータを取得する
        ''' </summary>
        ''' <param name="resultData">結果用データセット</param>
        ''' <param name="dac">処理毎DAC</param>
        ''' <param name="userContext">ユーザーコンテキスト情報</param>
        ''' --------------------------------------------------------------------------------
        Private Sub SelectDataEach(ByVal resultData As HtsBasicInfoResultData, ByVal dac As IHtsDac, ByVal userContext As UserContextData)
            ' Passing con and trans as Nothing selects each DAC's self-connecting overload, and
            ' SubSystemVersion becomes DataVersion.
            Dim tmp As DataSet = dac.SelectInfo(userContext.JimushoID, _
                                                userContext.Komonsaki.NaibuID, Nothing, Nothing, _
                                                userContext.SubSystemVersion)
            ' FindDataset must return a dataset for every TypeDataSetId used here, because Merge
            ' is called on its result directly; merging adds the DAC's table, such as
            ' M_HtsBasicInfo, to that dataset.
            resultData.FindDataset(dac.TypeDataSetId).Merge(tmp)
        End Sub

        ''' --------------------------------------------------------------------------------
        ''' <summary>
        ''' 全DBを更新する
        ''' </summary>
        ''' <param name="resultData">更新用データセット</param>
        ''' <param name="userContext">ユーザーコンテキスト情報</param>
        ''' <returns>結果データセット</returns>
        ''' --------------------------------------------------------------------------------
        Public Function DeleteInsertData(ByVal userContext As UserContextData, _
                                         ByVal resultData As HtsBasicInfoResultData) As HtsBasicInfoResultData
            Dim con As SqlConnection = Nothing
            Try
                ' One connection, Pap05DB, serves every table so that all the deletes and inserts
                ' share the transaction begun below.
                con = Connection.Create("Pap05DB")
                con.Open()
                Dim trans As SqlTransaction = con.BeginTransaction
                Try
                    ' Tables are processed in the order of these calls; an exception in any of
                    ' them skips the later tables and rolls back the earlier ones.
                    DeleteInsertDataEach(resultData, New HtsBasicInfoDac, userContext, con, trans)
                    DeleteInsertDataEach(resultData, New HtsBeppyoRelationDac, userContext, con, trans)
                    DeleteInsertDataEach(resultData, New HtsBeppyoAutoTenkiDac, userContext, con, trans)
                    DeleteInsertDataEach(resultData, New HtsB01Dac, userContext, con, trans)
                    DeleteInsertDataEach(resultData, New HtsB05x02Dac, userContext, con, trans)
                    DeleteInsertDataEach(resultData, New HtsB11x01x02Dac, userContext, con, trans)
                    DeleteInsertDataEach(resultData, New HtsB11x01x02MeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(resultData, New HtsB14x02Dac, userContext, con, trans)
                    DeleteInsertDataEach(resultData, New HtsC06Dac, userContext, con, trans)
                    DeleteInsertDataEach(resultData, New HtsC06Sono2Dac, userContext, con, trans)
                    DeleteInsertDataEach(resultData, New HtsB04Dac, userContext, con, trans)
                    DeleteInsertDataEach(resultData, New HtsB02Dac, userContext, con, trans)
                    DeleteInsertDataEach(resultData, New HtsB010CommonDac, userContext, con, trans)
                    DeleteInsertDataEach(resultData, New HtsC06x04x03Dac, userContext, con, trans)
                    DeleteInsertDataEach(resultData, New HtsC20MeisaiDac, userContext, con, trans)

                    DeleteInsertDataEach(resultData, New HtsC20JigyoshoMeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(resultData, New HtsJigyoshoInfoDac, userContext, con, trans)

                    ' The commit happens only after every table has been replaced. The same
                    ' resultData is returned, including any changes the DACs made to its rows
                    ' while inserting.
                    trans.Commit()
                    Return resultData
                Catch ex As Exception
                    ' Rollback undoes every delete and insert done so far in this call, leaving
                    ' the stored data as it was before.
                    trans.Rollback()
                    Throw ex
                Finally
                    If con IsNot Nothing Then
                        ' Close here and Dispose in the outer Finally both run on the success path
                        ' and the failure path.
                        con.Close()
                    End If
                End Try
            Catch ex As SqlException
                Throw ex
            Finally
                If con IsNot Nothing Then
                    con.Dispose()
                End If
            End Try
        End Function

        ''' --------------------------------------------------------------------------------
        ''' <summary>
        ''' 処理毎１テーブルへデータを更新する
        ''' </summary>
        ''' <param name="resultData">結果用データセット</param>
        ''' <param name="dac">処理毎DAC</param>
        ''' <param name="userContext">ユーザーコンテキスト情報</param>
        ''' <param name="con">データベース接続オブジェクト</param>
        ''' <param name="trans">トランザクションオブジェクト</param>
        ''' --------------------------------------------------------------------------------
        Private Sub DeleteInsertDataEach(ByVal resultData As HtsBasicInfoResultData, _
                                         ByVal dac As IHtsDac, _
                                         ByVal userContext As UserContextData, _
                                         ByVal con As SqlConnection, _
                                         ByVal trans As SqlTransaction)

            ' A missing dataset skips the table entirely, which leaves its stored rows untouched
            ' instead of deleting them.
            Dim tmp As DataSet = resultData.FindDataset(dac.TypeDataSetId)
            If tmp IsNot Nothing Then
                ' The delete runs before the insert, so the stored rows end up exactly matching
                ' the dataset rows; an empty table deletes all the pair's rows and inserts none.
                dac.DeleteInfo(userContext.JimushoID, _
                                userContext.Komonsaki.NaibuID, _
                                con, _
                                trans, _
                                userContext.SubSystemVersion)
                ' The user ID goes to InsertInfo for the last-update stamp, and neither call's
                ' returned count is checked here.
                dac.InsertInfo(tmp, _
                               con, _
                               trans, _
                               userContext.SubSystemVersion, _
                               userContext.User.UserID)
            End If

        End Sub

    End Class
End Namespace
