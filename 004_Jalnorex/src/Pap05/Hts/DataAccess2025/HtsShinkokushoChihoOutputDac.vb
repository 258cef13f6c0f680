' Reads the local-tax return data for one office and client in a single batched query and merges
' it into a report result. It also saves edited return data back inside one transaction.
' SelectData lists the IHtsDac objects whose SELECT statements feed the report and sends them
' together, bound to @JimushoID and @NaibuID. It then copies each returned table into the dataset
' with the same id. DeleteInsertData runs DeleteInsertDataEach for two DACs on a shared connection
' and transaction, so both are applied together or not at all.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
	''' <summary>
	''' 申告書データ出力（地方税）DACクラス
	''' </summary>
	''' <remarks></remarks>
	<ClassVersion("11.4.1")>
	Public Class HtsShinkokushoChihoOutputDac
		Inherits DacBase

#Region " 申告書データ出力（地方税）：抽出 "

		''' <summary>
		''' 申告書データを抽出するメソッド
		''' </summary>
		''' <param name="userContext"></param>
		''' <returns></returns>
		''' <remarks></remarks>
		Public Function SelectData(ByVal userContext As UserContextData) As HtsReportResultData
			Try
				Dim htsReportData As New HtsReportResultData

				' 地方税プロジェクトにある帳票用DacをList
				Dim dacList As New List(Of IHtsDac)(64)
				' Each DAC adds one SELECT to the batch. Its TypeDataSetId must name both a table
				' in the batch result and a dataset in HtsPrintResultClass, because the merge loop
				' below looks it up on both sides.
				dacList.Add(New CmmKomonsakiInfoDac)
				dacList.Add(New CmmKomonsakiShoriKbnDac)
				dacList.Add(New CmmJimushoInfoDac)
				dacList.Add(New HtsB010CommonDac())
				dacList.Add(New HtsBasicInfoDac())
				dacList.Add(New HtsB05x01Dac)
				dacList.Add(New HtsB07x01Dac)
				dacList.Add(New HtsB07x01MeisaiDac)
				dacList.Add(New HtsB06x03MeisaiDac)
				dacList.Add(New HtsC06x04x03Dac)
				dacList.Add(New HtsC06x05x02x02Dac)
				dacList.Add(New HtsC06x05x02x03Dac)
				dacList.Add(New HtsC06x05x02x04ToukiMeisaiDac)
				dacList.Add(New HtsC06x05x02x04Dac)
				dacList.Add(New HtsC06x05x02x04ZenkiMeisaiDac)
				dacList.Add(New HtsC06x05x02Dac)
				dacList.Add(New HtsC06x05x03MeisaiDac)
				dacList.Add(New HtsC06x05x03x02HakenMeisaiDac)
				dacList.Add(New HtsC06x05x03x02HihakenMeisaiDac)
				dacList.Add(New HtsC06x05x03x02Dac)
				dacList.Add(New HtsC06x05x03Dac)
				dacList.Add(New HtsC06x05x04ShiharaiMeisaiDac)
				dacList.Add(New HtsC06x05x04UketoriMeisaiDac)
				dacList.Add(New HtsC06x05x04Dac)
				dacList.Add(New HtsC06x05x05ShiharaiMeisaiDac)
				dacList.Add(New HtsC06x05x05Dac)
				dacList.Add(New HtsC06x05x05UketoriMeisaiDac)
				dacList.Add(New HtsC06x05x06x03Dac)
				dacList.Add(New HtsC06x05Dac)
				dacList.Add(New HtsC06x06Dac)
				dacList.Add(New HtsC06x06ShunyuMeisaiDac)
				dacList.Add(New HtsC06x06KojoMeisaiDac)
				dacList.Add(New HtsC06x09MeisaiDac)
				dacList.Add(New HtsC06x09Dac)
				dacList.Add(New HtsC06Dac)
				dacList.Add(New HtsC06Sono2Dac)
				dacList.Add(New HtsC06x02x05Dac)
				dacList.Add(New HtsC06x02x05MeisaiDac)
				dacList.Add(New HtsC06x11Dac)
				dacList.Add(New HtsC06x11MeisaiDac)
				dacList.Add(New HtsC06x14Dac)
				dacList.Add(New HtsC07x02Dac)
				dacList.Add(New HtsC07x02MeisaiDac)
				dacList.Add(New HtsC07x02Sono1MeisaiDac)
				dacList.Add(New HtsC07x02Sono2MeisaiDac)
				dacList.Add(New HtsC07x02x01Dac)
				dacList.Add(New HtsC07x02x01MeisaiDac)
				dacList.Add(New HtsC07x02x02Dac)
				dacList.Add(New HtsC07x02x02MeisaiDac)
				dacList.Add(New HtsC10Dac)
				dacList.Add(New HtsC10xSeizoDac)
				dacList.Add(New HtsC10xHiSeizoDac)
				dacList.Add(New HtsC20JigyoshoMeisaiDac)
				dacList.Add(New HtsC20MeisaiDac)
				dacList.Add(New HtsC20x03MeisaiDac)
				dacList.Add(New HtsC20x04MeisaiDac)
				dacList.Add(New HtsC20x04x02Dac)
				dacList.Add(New HtsC20x04x02MeisaiDac)
				dacList.Add(New HtsC22x02Dac)
				dacList.Add(New HtsC22x02MeisaiDac)
				dacList.Add(New HtsIryoHojinKeisanshoDac)
				dacList.Add(New HtsChihoBasicInfoDac)
				dacList.Add(New HtsJigyoshoInfoDac)
				dacList.Add(New CmmKomonsakiKeiriTantoshaDac)

				' 予定申告用
				dacList.Add(New HtsYoteiDofukenDac()) '共通ヘッダー部의　都道府県区分취득을 위해서 추가 11.4.1
				dacList.Add(New HtsYoteiDofukenSono2Dac()) '共通ヘッダー部의　都道府県区分취득을 위해서 추가 11.4.1
				dacList.Add(New HtsYoteiDofukenSono2JiyoDac()) '共通ヘッダー部의　都道府県区分취득을 위해서 추가 11.4.1
				dacList.Add(New HtsY06x04x03Dac())

				' The capacity taken from dacList is only a starting size; the list grows past it
				' as needed, one entry per DAC in list order.
				Dim sqlListForBatch As New List(Of DacBase.DacBaseSQLList)(dacList.Capacity)
				For Each dao As IHtsDac In dacList
					Dim sqls As New DacBase.DacBaseSQLList
					sqls.sql = dao.SelectSQL
					sqls.datasetID = dao.TypeDataSetId
					sqlListForBatch.Add(sqls)
				Next

				' These two values are shared by every statement in the batch, so each SelectSQL
				' runs for the same office and client.
				Dim params As DacBase.ParameterCollection = New DacBase.ParameterCollection
				params.Add("@JimushoID", userContext.JimushoID)
				params.Add("@NaibuID", userContext.Komonsaki.NaibuID)

				Dim resultSet As DataSet = ExecBatchSelect(CommandType.Text, sqlListForBatch, params, userContext.SubSystemVersion)

				' Results are matched by dataset id, not by position, so the order of dacList
				' affects only the order of statements in the batch; the rows go into Tables(0) of
				' each report dataset.
				For Each dao As IHtsDac In dacList
					htsReportData.HtsPrintResultClass.FindDataset(dao.TypeDataSetId).Tables(0).Merge(resultSet.Tables(dao.TypeDataSetId))
				Next

				Return htsReportData

			Catch ex As Exception
				' Any failure, from building the batch to the last merge, reaches the caller as
				' Pap05DBException with the original as inner exception.
				Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
			End Try
		End Function
#End Region

		''' <summary>
		''' Saves the rows handled by HtsBasicInfoDac and then HtsChihoBasicInfoDac on one
		''' connection and one transaction, committed only after both have finished.
		''' </summary>
		Public Sub DeleteInsertData(ByVal userContext As UserContextData, ByVal shinkokushoInputData As HtsShinkokushoInputData)
			Try
				Using con As SqlClient.SqlConnection = Jalnorex.Pap05.Framework.DataAccess.Connection.Create("Pap05DB")
					con.Open()
					' The same transaction is passed to every delete and insert, so a failure in
					' the second DAC also undoes the first DAC's changes.
					Dim tra As SqlClient.SqlTransaction = con.BeginTransaction
					Try
						'基本情報データ
						DeleteInsertDataEach(shinkokushoInputData, New HtsBasicInfoDac(), userContext, con, tra)
						'申告データ（その2）
						DeleteInsertDataEach(shinkokushoInputData, New HtsChihoBasicInfoDac(), userContext, con, tra)
						tra.Commit()
					Catch ex As Exception
						tra.Rollback()
						Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
					Finally
						If con IsNot Nothing Then
							con.Close()
						End If
					End Try
				End Using
			Catch ex As SqlClient.SqlException
				' Only SqlException is caught here, which covers opening the connection and
				' starting the transaction; errors inside the inner Try are already wrapped as
				' Pap05DBException and pass through.
				Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
			End Try
		End Sub

		''' <summary>
		''' Delete-then-insert for one DAC. If the input has no dataset under the DAC's id, nothing
		''' is touched and the stored rows stay as they are. Otherwise the rows for this office and
		''' client id are deleted and the dataset is inserted, with the current user's id passed
		''' along.
		''' </summary>
		Private Sub DeleteInsertDataEach(ByVal shinkokushoInputData As HtsShinkokushoInputData _
										 , ByVal dac As IHtsDac _
										 , ByVal userContext As UserContextData _
										 , ByVal con As SqlClient.SqlConnection _
										 , ByVal trans As SqlClient.SqlTransaction)
			Dim _ds As DataSet = shinkokushoInputData.FindDataset(dac.TypeDataSetId)
			If _ds IsNot Nothing Then
				dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, userContext.SubSystemVersion)
				dac.InsertInfo(_ds, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
			End If
		End Sub

	End Class
End Namespace
