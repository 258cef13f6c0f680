' Loads the tables behind HtsShinkokushoChihoCx20OutputResultData in one batched query and writes
' them back for one JimushoID and NaibuID key. SelectData takes SQL text and dataset IDs from
' eleven IHtsDac objects, runs them with one parameter pair, merges each result into the matching
' dataset and initializes the result object. SaveBusu rewrites only the output settings rows.
' DeleteInsertData rewrites seven of the loaded tables in one transaction. Both save paths go
' through DeleteInsertDataEach, which deletes the key's rows before inserting the dataset's rows.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025

    ''' <summary>
    ''' 目的：地方C20出力設定画面
    ''' テーブルアクセスdac
    ''' </summary>
    <ClassVersion("11.3.0")>
	Public Class HtsShinkokushoChihoCx20OutputDac
        Inherits DacBase

        ''' <summary>
        ''' Same batch-then-merge flow as the C06 loader. Each listed dac needs a dataset under its
        ''' TypeDataSetId in the result object and a table of that name in the batch result.
        ''' </summary>
        Public Function SelectData(ByVal userContext As UserContextData) As HtsShinkokushoChihoCx20OutputResultData
            Try
                Dim resultData As New HtsShinkokushoChihoCx20OutputResultData

                '================================================================
                '表示に必要なデータをすべて取得するSQL定義体リスト
                '================================================================
                Dim daclist As New List(Of IHtsDac)(16)
                ' Eleven DACs are added; the capacity of 16 is only a preallocation, and the list
                ' order is the order of the batch.
                daclist.Add(New CmmKomonsakiInfoDac)
				daclist.Add(New HtsB010CommonDac)
				daclist.Add(New HtsB05x01Dac)
				daclist.Add(New HtsBasicInfoDac)
				daclist.Add(New HtsC06Dac)
                daclist.Add(New HtsC20JigyoshoMeisaiDac)
                daclist.Add(New HtsC20MeisaiDac)
				daclist.Add(New HtsChihoBasicInfoDac)
				daclist.Add(New HtsJigyoshoInfoDac)
                daclist.Add(New CmmKomonsakiKeiriTantoshaDac)
                daclist.Add(New HtsChihoOutputSetteiDac)
                '================================================================
                Dim getdataSqllist As New List(Of DacBase.DacBaseSQLList)(daclist.Capacity)
                ' Each dac contributes only its SQL text and dataset ID, so all eleven queries run
                ' in the single ExecBatchSelect call.
                For Each dacitem As IHtsDac In daclist
                    Dim sqlinfo As New DacBase.DacBaseSQLList
                    sqlinfo.sql = dacitem.SelectSQL
                    sqlinfo.datasetID = dacitem.TypeDataSetId
                    getdataSqllist.Add(sqlinfo)
                Next
                'パラメタ設定
                Dim params As DacBase.ParameterCollection = New DacBase.ParameterCollection
                ' One parameter pair serves the whole batch, so every SelectSQL here may use only
                ' these two names.
                params.Add("@JimushoID", userContext.JimushoID)
                params.Add("@NaibuID", userContext.Komonsaki.NaibuID)
                '================================================================
                Dim ds As DataSet = Me.ExecBatchSelect(CommandType.Text, getdataSqllist, params, userContext.SubSystemVersion)
                '================================================================
                For Each dacitem As IHtsDac In daclist
                    ' Fills the first table of each typed dataset. DataTable.Merge combines rows
                    ' by primary key where one exists and otherwise appends them.
                    resultData.FindDataset(dacitem.TypeDataSetId).Tables(0).Merge(ds.Tables(dacitem.TypeDataSetId))
                Next
                ' Called after all the merges, so initialize works on the complete set of loaded
                ' tables.
                resultData.initialize(userContext.JimushoID, userContext.Komonsaki.NaibuID)

                '２．最後にリターンする
                SelectData = resultData
            Catch ex As Exception
                Throw ex
            End Try
        End Function

        ''' <summary>
        ''' C20出力設定保存
        ''' </summary>
        ''' <param name="userContext"></param>
        ''' <param name="resultData"></param>
        Public Sub SaveBusu(ByVal userContext As UserContextData, ByVal resultData As HtsShinkokushoChihoCx20OutputResultData)
            Try
                ' Named connection Pap05DB. The delete and the insert share the transaction below.
                Using con As SqlConnection = Connection.Create("Pap05DB")
                    con.Open()
                    Dim trans As SqlTransaction = con.BeginTransaction()
                    Try
                        DeleteInsertDataEach(resultData, New HtsChihoOutputSetteiDac, userContext, con, trans)
                        trans.Commit()
                    Catch ex As Exception
                        trans.Rollback()
                        ' Rolls back and wraps any failure in Pap05DBException, keeping the
                        ' original exception as the inner one.
                        Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
                    Finally
                        If con IsNot Nothing Then con.Close()
                    End Try
                End Using
            Catch ex As SqlException
                ' Catches only SqlExceptions from outside the inner Try, such as those from
                ' opening the connection or beginning the transaction.
                Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
            End Try
        End Sub


        ''' <summary>
        ''' Ｃ０６削除・追加
        ''' </summary>
        Public Function DeleteInsertData(ByVal userContext As UserContextData, ByVal OutputResult As HtsShinkokushoChihoCx20OutputResultData) As HtsShinkokushoChihoCx20OutputResultData
            ' Seven tables are rewritten. CmmKomonsakiInfoDac, CmmKomonsakiKeiriTantoshaDac,
            ' HtsB05x01Dac and HtsChihoOutputSetteiDac are loaded by SelectData but are left
            ' untouched here.
            Try
                Using con As SqlConnection = Connection.Create("Pap05DB")
                    con.Open()
                    Dim trans As SqlTransaction = con.BeginTransaction()
                    Try
                        ' All seven delete-insert pairs share one transaction, so either every
                        ' listed table with a dataset is rewritten or, on any exception, none is.
                        DeleteInsertDataEach(OutputResult, New HtsB010CommonDac, userContext, con, trans)
                        DeleteInsertDataEach(OutputResult, New HtsBasicInfoDac, userContext, con, trans)
                        DeleteInsertDataEach(OutputResult, New HtsC06Dac, userContext, con, trans)
                        DeleteInsertDataEach(OutputResult, New HtsC20JigyoshoMeisaiDac, userContext, con, trans)
                        DeleteInsertDataEach(OutputResult, New HtsC20MeisaiDac, userContext, con, trans)
                        DeleteInsertDataEach(OutputResult, New HtsChihoBasicInfoDac, userContext, con, trans)
                        DeleteInsertDataEach(OutputResult, New HtsJigyoshoInfoDac, userContext, con, trans)
                        trans.Commit()
                        ' Returns the same object it was given; nothing is read back from the
                        ' database after the commit.
                        DeleteInsertData = OutputResult
                    Catch ex As Exception
                        trans.Rollback()
                        ' Unlike SaveBusu, the exception is rethrown as is and is not wrapped in
                        ' Pap05DBException.
                        Throw ex
                    Finally
                        If con IsNot Nothing Then con.Close()
                    End Try
                End Using
            Catch ex As SqlException
                Throw ex
            End Try
        End Function

        Private Sub DeleteInsertDataEach(ByVal resultData As HtsShinkokushoChihoCx20OutputResultData _
                                        , ByVal dac As IHtsDac _
                                        , ByVal userContext As UserContextData _
                                        , ByVal con As SqlClient.SqlConnection _
                                        , ByVal trans As SqlClient.SqlTransaction)
            ' If no dataset exists under this dac's ID, that table is skipped and its stored rows
            ' stay as they are.
            Dim ds As DataSet = resultData.FindDataset(dac.TypeDataSetId)
            If (ds IsNot Nothing) Then
                ' The delete comes before the insert so that the stored rows for the key are
                ' replaced rather than duplicated. A failure in either one rolls back the whole
                ' caller transaction.
                dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, userContext.SubSystemVersion)
                dac.InsertInfo(ds, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
            End If
        End Sub

    End Class

End Namespace
