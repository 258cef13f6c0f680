' Loads and saves all the data for one office and one client internal ID behind this report.
' SelectData collects the SELECT text of each per-table DAC and runs them as one batch with shared
' @JimushoID and @NaibuID parameters. It then merges each batch result into the typed DataSet in
' HtsWordProcessorInputResultData that has the same TypeDataSetId. DeleteInsertData goes through
' the same DACs inside one transaction and replaces each table's rows for that office and internal
' ID. So a DAC's TypeDataSetId has to match both its batch result table and its slot in the result
' data.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Common2.Data
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Common2.DataAccess

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' 帳票編集(報061X10)「支払済額調査書(乳児委託)」で使用するデータのDAC
    ''' </summary>
    Public Class HtsWordProcessorInputDac
        Inherits DacBase

        ''' <summary>
        ''' 報061X10支払済額調査書(乳児委託)結果データの取得
        ''' </summary>
        ''' <param name="userContext"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function SelectData(userContext As UserContextData) As HtsWordProcessorInputResultData

            Try
                Dim resultData As New HtsWordProcessorInputResultData
                ' The same DAC instances are used after the query, so each one merges back the
                ' result table that carries its own id.
                Dim dacList As New List(Of IHtsDac)

                '支払済額調査データ取得
                dacList.Add(New HtsWordProcessorOutputInfoDac)                '　ワードプロセッサー出力情報
                dacList.Add(New HtsWB06x05x02Dac)                             '　就学前児童数
                dacList.Add(New HtsWB06x22Dac)                                '　関係機関等名
                dacList.Add(New HtsWB08x02Dac)                                '　就学前児童情報
                dacList.Add(New HtsWB09x01Dac)                                '　乳児
                dacList.Add(New HtsWB09x02Dac)                                '　法改正前の制度を利用していた場合
                dacList.Add(New HtsWB10x06Dac)                                '　サービス利用状況（指定）
                dacList.Add(New HtsWB12x13Dac)                                '　提供施設に支払った利用額
                dacList.Add(New HtsWB13x01Dac)                                '　利用料負担が無く、利用者負担上限額管理結果の記録に価格の記録がある場合
                dacList.Add(New HtsWB13x02Dac)                                '　法定代理受領分
                dacList.Add(New HtsWB13x03Dac)                                '　償還払分（上限額管理事業所によるもの）
                dacList.Add(New HtsWB13x04Dac)                                '　償還払分（その他の事業所によるもの）
                dacList.Add(New HtsWB13x05Dac)                                '　保護受給世帯への限度額除外対象分
                dacList.Add(New HtsWB16x09Dac)                                '　備考
                dacList.Add(New HtsWB17x04Dac)                                '　利用児童名（平日）
                dacList.Add(New HtsWC07x03Dac)                                '　受給者
                dacList.Add(New HtsWC20x05Dac)                                '　納付委託を行っている場合
                ' HtsJigyoshoInfoDac is read here, but DeleteInsertData has no call for it, so
                ' this class loads its data and never writes it back.
                dacList.Add(New HtsJigyoshoInfoDac)

                ' Each entry pairs one DAC's SQL text with its dataset id, and the tables in the
                ' batch result are looked up by these ids.
                Dim dacBaseSqlList = New List(Of DacBaseSQLList)
                For Each dac As IHtsDac In dacList
                    Dim sqlList As New DacBaseSQLList
                    sqlList.sql = dac.SelectSQL
                    sqlList.datasetID = dac.TypeDataSetId
                    dacBaseSqlList.Add(sqlList)
                Next

                ' One parameter collection serves every statement in the batch, so each DAC's
                ' SelectSQL must use exactly these two parameter names.
                Dim paramList As New ParameterCollection
                paramList.Add("@JimushoID", userContext.JimushoID)
                paramList.Add("@NaibuID", userContext.Komonsaki.NaibuID)

                '支払済額調査書(乳児委託)結果データ取得
                Dim resultSet As DataSet = ExecBatchSelect(CommandType.Text, dacBaseSqlList, paramList, userContext.SubSystemVersion)

                For Each dac As IHtsDac In dacList
                    ' Merge adds the fetched rows to the first table of the matching typed
                    ' DataSet, so the result columns have to line up with that table; a query that
                    ' returns no rows leaves it empty.
                    resultData.FindDataSet(dac.TypeDataSetId).Tables(0).Merge(resultSet.Tables(dac.TypeDataSetId))
                Next

                Return resultData

            Catch ex As Exception
                ' Any failure while building, running or merging is wrapped in Pap05DBException,
                ' not only SQL errors.
                Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
            End Try

        End Function

        '<summary>
        '　性能改善対策　既存データを削除後挿入
        '　Insert
        '<param name="userContext"></param>
        '<param name="wordProcessorInputData"></param>
        '<remarks></remarks>
        Public Sub DeleteInsertData(userContext As UserContextData, wordProcessorInputData As HtsWordProcessorInputResultData)
            Try
                ' The connection opens and the transaction begins before the inner Try, so a
                ' SqlException at this stage reaches the outer handler and not the rollback.
                Using con As SqlConnection = Jalnorex.Pap05.Framework.DataAccess.Connection.Create("Pap05DB")
                    con.Open()
                    Dim trans = con.BeginTransaction
                    ' Every table below is deleted and reinserted on one connection and
                    ' transaction, so either all of them are replaced or the rollback keeps all of
                    ' them.
                    Try
                        ' 削除　Insert

                        '　ワードプロセッサー出力情報
                        DeleteInsertDataEach(wordProcessorInputData, New HtsWordProcessorOutputInfoDac, userContext, con, trans)
                        '　就学前児童数
                        DeleteInsertDataEach(wordProcessorInputData, New HtsWB06x05x02Dac, userContext, con, trans)
                        '　関係機関等名
                        DeleteInsertDataEach(wordProcessorInputData, New HtsWB06x22Dac, userContext, con, trans)
                        '　就学前児童情報
                        DeleteInsertDataEach(wordProcessorInputData, New HtsWB08x02Dac, userContext, con, trans)
                        '　乳児
                        DeleteInsertDataEach(wordProcessorInputData, New HtsWB09x01Dac, userContext, con, trans)
                        '　法改正前の制度を利用していた場合
                        DeleteInsertDataEach(wordProcessorInputData, New HtsWB09x02Dac, userContext, con, trans)
                        '　サービス利用状況（指定）
                        DeleteInsertDataEach(wordProcessorInputData, New HtsWB10x06Dac, userContext, con, trans)
                        '　提供施設に支払った利用額
                        DeleteInsertDataEach(wordProcessorInputData, New HtsWB12x13Dac, userContext, con, trans)
                        '　利用者負担額の上限額管理結果の記録
                        DeleteInsertDataEach(wordProcessorInputData, New HtsWB13x01Dac, userContext, con, trans)
                        DeleteInsertDataEach(wordProcessorInputData, New HtsWB13x02Dac, userContext, con, trans)
                        DeleteInsertDataEach(wordProcessorInputData, New HtsWB13x03Dac, userContext, con, trans)
                        DeleteInsertDataEach(wordProcessorInputData, New HtsWB13x04Dac, userContext, con, trans)
                        DeleteInsertDataEach(wordProcessorInputData, New HtsWB13x05Dac, userContext, con, trans)
                        '　備考
                        DeleteInsertDataEach(wordProcessorInputData, New HtsWB16x09Dac, userContext, con, trans)
                        '　利用児童名（平日）
                        DeleteInsertDataEach(wordProcessorInputData, New HtsWB17x04Dac, userContext, con, trans)
                        '　受給者
                        DeleteInsertDataEach(wordProcessorInputData, New HtsWC07x03Dac, userContext, con, trans)
                        '　納付委託を行っている場合
                        DeleteInsertDataEach(wordProcessorInputData, New HtsWC20x05Dac, userContext, con, trans)

                        ' Commit is reached only after the last table has been written; an
                        ' exception in any earlier step skips it.
                        trans.Commit()
                    Catch ex As Exception
                        trans.Rollback()

                        ' The cause becomes the inner exception; the Finally below closes the
                        ' connection whichever way the block ends.
                        Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
                    Finally
                        If con IsNot Nothing Then
                            con.Close()
                        End If
                    End Try
                End Using
            Catch ex As SqlException
                Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
            Finally

            End Try
        End Sub

        ''' <summary>
        ''' 　既存データ(Keyの市・保・機関コードと年度と内部ID) を削除してから、Insertする
        ''' </summary>
        ''' <param name="resultData"></param>
        ''' <param name="dac">IHtsDacを実装したDacのインス　タンス</param>
        ''' <param name="userContext">LoginInfoData.UserContext</param>
        ''' <param name="con">SqlConnection</param>
        ''' <param name="trans">SqlTransaction</param>
        ''' <remarks></remarks>
        Private Sub DeleteInsertDataEach(resultData As HtsWordProcessorInputResultData,
                                     dac As IHtsDac,
                                     userContext As UserContextData,
                                     con As SqlConnection,
                                     trans As SqlTransaction)
            Dim ds As DataSet = resultData.FindDataSet(dac.TypeDataSetId)

            ' If the result data holds no DataSet for this id, the step is skipped, and that
            ' table's existing rows stay in the database.
            If ds IsNot Nothing Then
                ' The delete runs before the insert so that rows with the same office and internal
                ' ID are not stored twice. Both calls take the caller's connection and
                ' transaction, so they stay inside the rollback scope.
                dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, userContext.SubSystemVersion)
                ' HtsWordProcessorOutputInfoDac, for one, stamps this user ID on every inserted
                ' row as the last updater.
                dac.InsertInfo(ds, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
            End If
        End Sub

    End Class

End Namespace
