' Loads every table behind HtsShinkokushoChihoCx06OutputResultData in one batched query and saves
' back only the output settings rows. SelectData collects SQL text and dataset IDs from a list of
' IHtsDac objects, runs them with one JimushoID and NaibuID pair, merges each result into the
' matching dataset and then calls initialize. SaveBusu opens a connection and a transaction and
' hands them to DeleteInsertDataEach, which deletes the key's rows and inserts the dataset's rows
' for one dac.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025

	''' <summary>
	''' 目的：地方C06出力設定画面
	''' テーブルアクセスdac
	''' </summary>
	<ClassVersion("11.3.0")>
	Public Class HtsShinkokushoChihoCx06OutputDac
		Inherits DacBase

        ''' <summary>
        ''' The order of daclist sets the order of the batch and of the merge. Each dac's
        ''' TypeDataSetId must name both a table in the batch result and a dataset that FindDataset
        ''' returns, or the merge loop throws.
        ''' </summary>
        Public Function SelectData(ByVal userContext As UserContextData) As HtsShinkokushoChihoCx06OutputResultData
            Try
                Dim resultData As New HtsShinkokushoChihoCx06OutputResultData

				'================================================================
                '表示に必要なデータをすべて取得するSQL定義体リスト
                '================================================================
                Dim daclist As New List(Of IHtsDac)(16)
                ' Twelve DACs are added; the capacity of 16 only preallocates.
                daclist.Add(New HtsC06Dac)
                daclist.Add(New HtsC06Sono2Dac)
                daclist.Add(New HtsJigyoshoInfoDac)
                daclist.Add(New HtsBasicInfoDac)
                daclist.Add(New CmmKomonsakiInfoDac)
                daclist.Add(New CmmKomonsakiKeiriTantoshaDac)
                daclist.Add(New HtsChihoBasicInfoDac)
                daclist.Add(New HtsB010CommonDac)
                daclist.Add(New HtsB05x01Dac)
                daclist.Add(New HtsC06x05Dac)
                daclist.Add(New HtsC06x14Dac)
                daclist.Add(New HtsChihoOutputSetteiDac)
                '================================================================
                Dim getdataSqllist As New List(Of DacBase.DacBaseSQLList)(daclist.Capacity)
                ' Only SQL text and a dataset ID are taken from each dac. No dac queries on its
                ' own, so the screen loads in one ExecBatchSelect call.
                For Each dacitem As IHtsDac In daclist
                    Dim sqlinfo As New DacBase.DacBaseSQLList
                    sqlinfo.sql = dacitem.SelectSQL
                    sqlinfo.datasetID = dacitem.TypeDataSetId
                    getdataSqllist.Add(sqlinfo)
                Next
				'パラメタ設定
				Dim params As DacBase.ParameterCollection = New DacBase.ParameterCollection
                ' These two values are shared by every SQL in the batch, so each SelectSQL used
                ' here may refer only to @JimushoID and @NaibuID.
                params.Add("@JimushoID", userContext.JimushoID)
                params.Add("@NaibuID", userContext.Komonsaki.NaibuID)
                '================================================================
				Dim ds As DataSet = Me.ExecBatchSelect(CommandType.Text, getdataSqllist, params, userContext.SubSystemVersion)
				'================================================================
				For Each dacitem As IHtsDac In daclist
                    ' Rows go into the first table of each typed dataset. DataTable.Merge matches
                    ' rows by primary key when the table has one and otherwise appends them.
                    resultData.FindDataset(dacitem.TypeDataSetId).Tables(0).Merge(ds.Tables(dacitem.TypeDataSetId))
                Next
                ' Runs after every table has been merged, so initialize sees all the loaded rows.
                resultData.initialize(userContext.JimushoID, userContext.Komonsaki.NaibuID)

                '２．最後にリターンする
                SelectData = resultData
            Catch ex As Exception
                Throw ex
            End Try
        End Function

        ''' <summary>
        ''' C06出力設定保存
        ''' </summary>
        ''' <param name="userContext"></param>
        ''' <param name="resultData"></param>
        Public Sub SaveBusu(ByVal userContext As UserContextData, ByVal resultData As HtsShinkokushoChihoCx06OutputResultData)
            Try
                ' The connection is created from the name Pap05DB. One transaction covers both the
                ' delete and the insert, so neither survives without the other.
                Using con As SqlClient.SqlConnection = Connection.Create("Pap05DB")
                    con.Open()
                    Dim trans As SqlClient.SqlTransaction = con.BeginTransaction()
                    Try
                        DeleteInsertDataEach(resultData, New HtsChihoOutputSetteiDac, userContext, con, trans)
                        trans.Commit()
                    Catch ex As Exception
                        trans.Rollback()
                        ' Any failure inside the transaction is rolled back and rethrown as
                        ' Pap05DBException, with the original exception as the inner one.
                        Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
                    Finally
                        If con IsNot Nothing Then con.Close()
                    End Try
                End Using
            Catch ex As SqlClient.SqlException
                ' Only SqlExceptions raised outside the inner Try arrive here, such as those from
                ' opening the connection or starting the transaction, because the inner catch
                ' already wraps everything else.
                Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
            End Try
        End Sub

        Private Sub DeleteInsertDataEach(ByVal resultData As HtsShinkokushoChihoCx06OutputResultData _
                                        , ByVal dac As IHtsDac _
                                        , ByVal userContext As UserContextData _
                                        , ByVal con As SqlClient.SqlConnection _
                                        , ByVal trans As SqlClient.SqlTransaction)
            ' If resultData has no dataset under this dac's ID, nothing is deleted or inserted for
            ' it.
            Dim ds As DataSet = resultData.FindDataset(dac.TypeDataSetId)
            If (ds IsNot Nothing) Then
                ' The delete runs first so that the insert replaces the key's stored rows. Both
                ' use the caller's transaction, so a failed insert also undoes the delete when the
                ' caller rolls back.
                dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, userContext.SubSystemVersion)
                dac.InsertInfo(ds, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
            End If
        End Sub

    End Class

End Namespace
