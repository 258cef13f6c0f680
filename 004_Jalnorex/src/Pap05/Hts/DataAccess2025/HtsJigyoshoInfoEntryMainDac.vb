' Loads and saves all the tables behind one entry screen by running a list of IHtsDac
' implementations against one HtsJigyoshoInfoEntryResultData. SelectData asks each DAC for the
' rows of the user's JimushoID and Komonsaki.NaibuID, merges them into the DataSet that
' FindDataset returns for that DAC's TypeDataSetId, and then calls initialize. DeleteInsertData
' opens one connection and transaction and, for a shorter list of DACs, deletes the stored rows
' and inserts the DataSet contents, committing only after every DAC succeeds. The user context
' supplies the IDs, SubSystemVersion as the data version, and the user ID for the audit columns.
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
''' <summary>
''' 事業所基本情報登録画面で使用する検索・登録・更新の処理を実装するDac
''' </summary>
<ClassVersion("1.5.0")>
Public Class HtsJigyoshoInfoEntryMainDac
    Inherits DacBase

#Region "Select"
    ''' <summary>
    ''' データを取得します
    ''' </summary>
    Public Function SelectData(userContext As UserContextData) As HtsJigyoshoInfoEntryResultData
        Try

            ' One result object collects every DAC's rows, and each SelectDataEach call fills a
            ' different DataSet inside it.
            Dim resultData As New HtsJigyoshoInfoEntryResultData()

            ' Seventeen DACs are read in this order, and because con and trans are Nothing no two
            ' share a transaction. The four Cmm DACs here are read but never saved by
            ' DeleteInsertData.
            SelectDataEach(resultData, New HtsBasicInfoDac(), userContext)
            SelectDataEach(resultData, New HtsJigyoshoInfoDac(), userContext)
            SelectDataEach(resultData, New CmmKomonsakiInfoDac(), userContext)
            SelectDataEach(resultData, New CmmTodofukenCodeDac(), userContext)
            SelectDataEach(resultData, New CmmShikuchosonCodeDac(), userContext)
            SelectDataEach(resultData, New CmmKomonsakiJigyoshoInfoDac(), userContext)
            SelectDataEach(resultData, New HtsC06Dac(), userContext)
            SelectDataEach(resultData, New HtsC20MeisaiDac(), userContext)
            SelectDataEach(resultData, New HtsC20JigyoshoMeisaiDac(), userContext)
            SelectDataEach(resultData, New HtsYoteiDofukenDac(), userContext)
            SelectDataEach(resultData, New HtsC20x03Dac(), userContext)
            SelectDataEach(resultData, New HtsC20x03MeisaiDac(), userContext)
            SelectDataEach(resultData, New HtsC10xHiSeizoDac(), userContext)
            SelectDataEach(resultData, New HtsC10xSeizoDac(), userContext)
            SelectDataEach(resultData, New HtsC22x02MeisaiDac(), userContext)
            SelectDataEach(resultData, New HtsJigyoListMeisaiDac(), userContext)
            SelectDataEach(resultData, New HtsShityoListMeisaiDac(), userContext)
            ' Runs only after every merge, and receives the same two IDs that the queries used.
            resultData.initialize(userContext.JimushoID, userContext.Komonsaki.NaibuID)
            Return resultData

        Catch ex As Exception
            Throw ex
        End Try
    End Function


    ''' <summary>
    ''' 各種データ取得処理
    ''' </summary>
    ''' <param name="resultData">検索結果データ</param>
    ''' <param name="dac">DAC</param>
    ''' <param name="userContext">画面コンテキスト</param>
    Private Sub SelectDataEach(
            resultData As HtsJigyoshoInfoEntryResultData,
            dac As IHtsDac,
            userContext As UserContextData)
        ' Merge adds the rows to the DataSet found by TypeDataSetId, so that key must name a
        ' DataSet held by resultData. If FindDataset returns Nothing, this call throws, whereas
        ' the save path skips that DAC.
        resultData.FindDataset(dac.TypeDataSetId).Merge(dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion))
    End Sub

#End Region

#Region "Delete&Insert"
    ''' <summary>
    ''' データを削除・登録します
    ''' </summary>
    Public Function DeleteInsertData(userContext As UserContextData, resultData As HtsJigyoshoInfoEntryResultData) As HtsJigyoshoInfoEntryResultData
        Try
            ' One connection and one transaction carry every delete and insert below, so the save
            ' either completes as a whole or not at all.
            Using con As SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                Dim trans As SqlTransaction = con.BeginTransaction()
                Try
                    ' Thirteen DACs are each deleted and then re-inserted in this order; the Cmm
                    ' DACs that SelectData reads are left untouched.
                    DeleteInsertDataEach(resultData, New HtsBasicInfoDac(), userContext, con, trans)
                    DeleteInsertDataEach(resultData, New HtsJigyoshoInfoDac(), userContext, con, trans)
                    DeleteInsertDataEach(resultData, New HtsC06Dac(), userContext, con, trans)
                    DeleteInsertDataEach(resultData, New HtsC20MeisaiDac(), userContext, con, trans)
                    DeleteInsertDataEach(resultData, New HtsC20JigyoshoMeisaiDac(), userContext, con, trans)
                    DeleteInsertDataEach(resultData, New HtsYoteiDofukenDac(), userContext, con, trans)
                    DeleteInsertDataEach(resultData, New HtsC20x03Dac(), userContext, con, trans)
                    DeleteInsertDataEach(resultData, New HtsC20x03MeisaiDac(), userContext, con, trans)
                    DeleteInsertDataEach(resultData, New HtsC10xHiSeizoDac(), userContext, con, trans)
                    DeleteInsertDataEach(resultData, New HtsC10xSeizoDac(), userContext, con, trans)
                    DeleteInsertDataEach(resultData, New HtsC22x02MeisaiDac(), userContext, con, trans)
                    DeleteInsertDataEach(resultData, New HtsJigyoListMeisaiDac(), userContext, con, trans)
                    DeleteInsertDataEach(resultData, New HtsShityoListMeisaiDac(), userContext, con, trans)


                    ' The commit is reached only after all thirteen delete-and-insert pairs have
                    ' succeeded.
                    trans.Commit()
                    Return resultData
                Catch ex As Exception
                    ' A failure in any DAC undoes every earlier delete and insert before the
                    ' exception is thrown again.
                    trans.Rollback()
                    Throw ex
                Finally
                    If con IsNot Nothing Then
                        con.Close()
                    End If
                End Try
            End Using
        Catch ex As Exception
            Throw ex
        End Try

    End Function
    ''' <summary>
    ''' 各種データ登録処理
    ''' </summary>
    ''' <param name="resultData">検索結果データ</param>
    ''' <param name="dac">DAC</param>
    ''' <param name="userContext">画面コンテキスト</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    Private Sub DeleteInsertDataEach(
            resultData As HtsJigyoshoInfoEntryResultData,
            dac As IHtsDac,
            userContext As UserContextData,
            con As SqlConnection, trans As SqlTransaction)
        ' A DAC whose DataSet is not found is skipped entirely, so its stored rows are neither
        ' deleted nor replaced.
        Dim ds As DataSet = resultData.FindDataset(dac.TypeDataSetId)
        If ds IsNot Nothing Then
            ' The delete comes first, so the inserted rows replace the stored rows rather than add
            ' to them. The delete is keyed by the user context's IDs, while the inserted rows
            ' carry whatever IDs the DataSet holds.
            dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, userContext.SubSystemVersion)
            ' Even when ds has no rows, the delete above has already run, so the pair's stored
            ' rows are removed.
            dac.InsertInfo(ds, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
        End If
    End Sub

#End Region

End Class
End Namespace
