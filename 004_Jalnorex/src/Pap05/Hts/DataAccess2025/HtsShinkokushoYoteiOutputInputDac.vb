' Loads every dataset the output screen needs for the office ID and internal ID in the user
' context in one batched query, and writes two of those datasets back by replacing their stored
' rows. SelectData asks each of twelve accessors for its SELECT text and dataset name, runs all of
' them together with one shared parameter set, and merges each returned table into the matching
' dataset of a freshly initialized result object. SaveBusu and DeleteInsertData each open their
' own connection and transaction and hand one accessor to DeleteInsertDataEach, which deletes the
' stored rows and inserts the rows held in the result object.
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.DataAccess.DacBase
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    '''  [機能代表名]申告書予定出力（入力）データアクセスオブジェクトクラス
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    <ClassVersionAttribute("11.3.0")> _
    Public Class HtsShinkokushoYoteiOutputInputDac
        Inherits DacBase

        '---------------------------------------------------------------------------------------------------------------------------------
        '【データ処理群】
        '---------------------------------------------------------------------------------------------------------------------------------
#Region "データ処理群"

#Region "帳票データ取得処理"
        ''' <summary>
        ''' 帳票データ取得処理
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト情報</param>
        ''' <returns>HtsShinkokushoYoteiOutputResultData</returns>
        ''' <remarks>
        ''' </remarks>
        Public Function SelectData(ByVal userContext As UserContextData) As HtsShinkokushoYoteiOutputResultData
            Try
                '----------------------------------------------------------------------------------------------------
                ' 変数定義
                '----------------------------------------------------------------------------------------------------
                Dim res As New HtsShinkokushoYoteiOutputResultData

                ' Each accessor supplies both a SELECT statement and the dataset name its rows
                ' belong under, and all twelve added here are queried in one batch below. Adding
                ' an accessor only works if the result object has a dataset under its name,
                ' because the merge loop calls Tables(0) on whatever FindDataset returns.
                Dim datalist As New List(Of IHtsDac)(16)
                datalist.Add(New HtsYoteiDofukenDac)
                datalist.Add(New HtsYoteiDofukenSono2Dac)
                datalist.Add(New HtsYoteiDofukenSono2JiyoDac)
                datalist.Add(New HtsC20x03Dac)
                datalist.Add(New CmmKomonsakiInfoDac)
                datalist.Add(New CmmKomonsakiKeiriTantoshaDac)
                datalist.Add(New HtsBasicInfoDac)
                datalist.Add(New HtsC20x03MeisaiDac)
                datalist.Add(New HtsJigyoshoInfoDac)
                datalist.Add(New HtsChihoBasicInfoDac)  '地方税申告書基本情報データアクセス
                datalist.Add(New HtsY06x04x03Dac)  '概要（２）データアクセス
                datalist.Add(New HtsChihoOutputSetteiDac)  '地方税帳票出力設定データアクセス

                ' Must run before the merge loop, which expects FindDataset to return a dataset
                ' with at least one table for every accessor's dataset name.
                res.initialize(userContext.JimushoID, userContext.Komonsaki.NaibuID)

                '----------------------------------------------------------------------------------------------------
                ' データセット生成
                '----------------------------------------------------------------------------------------------------
                ' SQLリスト生成
                Dim sqllist As New List(Of DacBaseSQLList)(datalist.Capacity)

                ' One DacBaseSQLList per accessor pairs its SQL text with its dataset name, which
                ' is how each result table can later be found by that name. The SQL list is
                ' pre-sized from the capacity of 16, not the count of 12.
                Dim li As DacBaseSQLList
                For Each item As IHtsDac In datalist
                    li = New DacBaseSQLList
                    li.sql = item.SelectSQL
                    li.datasetID = item.TypeDataSetId
                    sqllist.Add(li)
                Next

                ' The batch passes only @JimushoID and @NaibuID to every statement, so each
                ' accessor's SELECT has to be written against those two parameters.
                Dim prmb As ParameterCollection = New ParameterCollection()
                prmb.Add("@JimushoID", userContext.JimushoID)
                prmb.Add("@NaibuID", userContext.Komonsaki.NaibuID)

                ' SELECT実行。結果をデータセットで受
                Dim ds As DataSet = ExecBatchSelect(CommandType.Text, sqllist, prmb, userContext.SubSystemVersion)

                ' 取得したデータセットより、各データセットに集計データを設定
                For Each item As IHtsDac In datalist
                    ' Merge appends the batch rows into the result's existing first table rather
                    ' than replacing the dataset, so the object built by initialize stays in
                    ' place. The batch DataSet must contain a table named after each accessor's
                    ' TypeDataSetId.
                    res.FindDataset(item.TypeDataSetId).Tables(0).Merge(ds.Tables(item.TypeDataSetId))
                Next

                Return res

            Catch ex As System.Exception
                Throw ex
            End Try
        End Function
#End Region

#Region "データの更新"
        ''' <summary>
        ''' データの更新
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト情報</param>
        ''' <param name="resultData">[機能代表名]申告書予定出力（入力）結果データ</param>
        ''' <remarks>
        ''' </remarks>
        Public Sub SaveBusu(ByVal userContext As UserContextData, ByVal resultData As HtsShinkokushoYoteiOutputResultData)
            ' Only the dataset of HtsChihoOutputSetteiDac is persisted here. Its delete and insert
            ' run on one connection and transaction, so either both take effect or neither does.
            Try
                Using con As SqlConnection = Connection.Create("Pap05DB")

                    con.Open()

                    'トランザクションを開始
                    Dim trans As SqlTransaction = con.BeginTransaction()

                    Try

                        DeleteInsertDataEach(resultData, New HtsChihoOutputSetteiDac, userContext, con, trans)

                        'コミット
                        trans.Commit()

                    Catch ex As Exception
                        ' Any failure during the delete or insert rolls back, so the previously
                        ' stored rows are kept. The error then surfaces as Pap05DBException with
                        ' the original as the inner exception.
                        trans.Rollback()
                        Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
                    Finally
                        ' Runs after Commit or Rollback; the Using block then disposes the
                        ' connection.
                        con.Close()
                    End Try
                End Using
            Catch ex As SqlException
                ' This handler receives a SqlException thrown while creating or opening the
                ' connection or starting the transaction, since those steps lie outside the inner
                ' Try.
                Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
            End Try
        End Sub
#End Region

#Region "すべてのデータの再作成（削除して登録）"
        ''' <summary>
        ''' すべてのデータの再作成（削除して登録）
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト情報</param>
        ''' <param name="resultData">[機能代表名]申告書予定出力（入力）結果データ</param>
        ''' <remarks>
        ''' </remarks>
        Public Sub DeleteInsertData(ByVal userContext As UserContextData, ByVal resultData As HtsShinkokushoYoteiOutputResultData)
            ' Same flow as SaveBusu, but persisting the dataset of HtsChihoBasicInfoDac instead.
            Try
                Using con As SqlConnection = Connection.Create("Pap05DB")

                    con.Open()

                    'トランザクションを開始
                    Dim trans As SqlTransaction = con.BeginTransaction()

                    Try

                        DeleteInsertDataEach(resultData, New HtsChihoBasicInfoDac, userContext, con, trans)

                        'コミット
                        trans.Commit()

                    Catch ex As Exception
                        trans.Rollback()
                        Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
                    Finally
                        con.Close()
                    End Try
                End Using
            Catch ex As SqlException
                Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
            End Try
        End Sub

        ''' <summary>
        ''' Replaces the stored rows for one accessor with the rows in resultData. When resultData
        ''' has no dataset under the accessor's name, nothing is deleted or inserted, and the stored
        ''' rows stay as they were.
        ''' </summary>
        Private Sub DeleteInsertDataEach(ByVal resultData As HtsShinkokushoYoteiOutputResultData, dac As IHtsDac, ByVal userContext As UserContextData, con As SqlConnection, ByVal trans As SqlTransaction)
            Dim ds As DataSet = resultData.FindDataset(dac.TypeDataSetId)

            If ds IsNot Nothing Then
                ' Deleting before inserting leaves the stored rows exactly as in ds; the reverse
                ' order would delete the rows just inserted. Both calls share con and trans, so
                ' the caller's rollback undoes both.
                dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, userContext.SubSystemVersion)
                dac.InsertInfo(ds, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
            End If
        End Sub
#End Region

#End Region

    End Class
End Namespace
