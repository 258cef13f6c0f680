' Loads client information and basic information into one result object, but writes back only the
' basic-information part. SelectData merges the rows from CmmKomonsakiInfoDac and HtsBasicInfoDac
' into the datasets found under each DAC's TypeDataSetId, with no initialize step afterwards.
' DeleteInsertData replaces the basic-information rows by delete-then-insert inside a single
' transaction, and does nothing to the table when the result holds no such dataset. Client
' information read here is never saved by this class.
Option Strict Off
Option Explicit On
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Common2.DataAccess
Imports Jalnorex.Pap05.Common2.Data

Namespace Pap05.Hts.DataAccess2025

	''' <summary>
	''' 公認会計士・税理士連動用情報取得処理用のDAC
	''' </summary>
	''' <vsversion>v7.0.4943.17934</vsversion>
	''' <remarks></remarks>
	<ClassVersion("1.0.0")>
	Public Class HtsKomonsakiInfoDac
		Inherits DacBase


#Region " Methods "

		''' <summary>
		''' データを取得します。
		''' </summary>
		''' <param name="userContext">ユーザーコンテキスト</param>
		''' <returns></returns>
		''' <remarks></remarks>
		''' <history>
		'''     [v7-2002] 2010/01/29
		''' </history>
		Public Function SelectData(ByVal userContext As UserContextData) As Jalnorex.Pap05.Hts.Data2025.HtsKomonsakiInfoResultData
			'
			Try
				' 結果データの作成
				Dim resultData As New Jalnorex.Pap05.Hts.Data2025.HtsKomonsakiInfoResultData

				' 顧問先情報
				SelectDataEach(resultData, New CmmKomonsakiInfoDac, userContext)

				' 公認会計士・税理士連動用基本情報制定
				SelectDataEach(resultData, New HtsBasicInfoDac, userContext)

				'
				Return resultData

				'
			Catch ex As System.Exception
				' エラーが発生した場合、
				Throw ex

			End Try

		End Function

		''' <summary>
		''' 各マスタに対してのデータの取得を行います。
		''' </summary>
		''' <param name="resultData">公認会計士・税理士連動用情報取得処理用取得(結果)データ</param>
		''' <param name="dac">Dac</param>
		''' <param name="userContext">ユーザーコンテキスト</param>
		''' <remarks></remarks>
		''' <history>
		'''     [v7-2002] 2010/01/29
		''' </history>
		Private Sub SelectDataEach(ByVal resultData As Jalnorex.Pap05.Hts.Data2025.HtsKomonsakiInfoResultData, _
									ByVal dac As IHtsDac, _
									ByVal userContext As UserContextData)

			' 対象のデータセットをマージ
			resultData.FindDataset(dac.TypeDataSetId).Merge(dac.SelectInfo(userContext.JimushoID, _
				userContext.Komonsaki.NaibuID, _
				Nothing, _
				Nothing, _
				userContext.SubSystemVersion))

			'
		End Sub

		''' <summary>
		''' データを削除、追加します。
		''' </summary>
		''' <param name="userContext"></param>
		''' <param name="HtsKomonsakiInfoResult"></param>
		''' <returns></returns>
		''' <remarks></remarks>
		''' <history>
		'''     [v7-2002] 2010/01/28
		''' </history>
		Public Function DeleteInsertData(ByVal userContext As UserContextData, _
						ByVal HtsKomonsakiInfoResult As Jalnorex.Pap05.Hts.Data2025.HtsKomonsakiInfoResultData) As Jalnorex.Pap05.Hts.Data2025.HtsKomonsakiInfoResultData
			'
			Dim con As SqlConnection = Nothing
			' The outer Finally disposes the connection whether the work succeeds or fails. Its
			' Catch handles only SqlException; other exceptions pass through it unchanged.
			Try
				' 接続オブジェクトの生成及びオープン
				con = Connection.Create("Pap05DB")
				' Open must succeed before a transaction can start. If it fails, the Finally still
				' disposes the assigned connection.
				con.Open()

				' トランザクション開始
				Dim trans As SqlTransaction = con.BeginTransaction

				'
				Try
					' 公認会計士・税理士連動用基本情報制定
					DeleteInsertDataEach(HtsKomonsakiInfoResult, New HtsBasicInfoDac, userContext, con, trans)

					' トランザクションコミット
					trans.Commit()
					' Returning inside Try still runs the inner Finally (close) and the outer
					' Finally (dispose) before the caller receives the same object it passed in.
					Return HtsKomonsakiInfoResult

					'
				Catch ex As System.Exception
					' Rollback restores the deleted basic-information rows when the insert fails.
					trans.Rollback()
					' The failure is rethrown after the rollback; the inner Finally then closes
					' the connection.
					Throw ex

				Finally
					' The connection is closed on both the commit and the rollback path.
					If Not con Is Nothing Then con.Close()

				End Try

				'
			Catch ex As SqlException
				' エラーが発生した場合、
				Throw ex

			Finally
				' con is Nothing only when Connection.Create throws.
				If Not con Is Nothing Then con.Dispose()

			End Try

			'
		End Function

		''' <summary>
		''' 各マスタに対してのデータの削除、追加を行います。
		''' </summary>
		''' <param name="resultData">公認会計士・税理士連動用情報取得処理用結果データ</param>
		''' <param name="dac">Dac</param>
		''' <param name="userContext">ユーザーコンテキスト</param>
		''' <param name="con">Connection</param>
		''' <param name="trans">Transaction</param>
		''' <history>
		'''     [v7-2002] 2010/01/28
		''' </history>
		Private Sub DeleteInsertDataEach(ByVal resultData As Jalnorex.Pap05.Hts.Data2025.HtsKomonsakiInfoResultData, _
										ByVal dac As IHtsDac, _
										ByVal userContext As UserContextData, _
										ByVal con As SqlConnection, _
										ByVal trans As SqlTransaction)

			' データセットの取得
			Dim ds As DataSet = resultData.FindDataset(dac.TypeDataSetId)

			' 取得したデータセットがある場合、
			If Not ds Is Nothing Then

				' データの削除
				dac.DeleteInfo(userContext.JimushoID, _
					userContext.Komonsaki.NaibuID, _
					con, _
					trans, _
					userContext.SubSystemVersion)

				' データの追加
				dac.InsertInfo(ds, _
					con, _
					trans, _
					userContext.SubSystemVersion, _
					userContext.User.UserID)

			End If

			'
		End Sub

#End Region

	End Class

End Namespace
