' Loads and saves the data for the delegated business-office screen by passing one user context to
' several table DACs. SelectData runs five IHtsDac reads. Each read's rows are merged into the
' result object's dataset found under that DAC's TypeDataSetId, and only then is initialize called
' with the office ID and the client's internal ID. DeleteInsertData opens one connection and one
' transaction, replaces the rows of two tables by delete-then-insert, and updates a flag through
' the basic-info DAC. All three writes commit together or are rolled back together. On reads,
' FindDataset's result is used directly, while on writes a table whose dataset is Nothing is
' skipped.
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
	''' 事業所情報（委任）用DAC([非PG])
	''' </summary>
	''' <vsversion>v7.0.4943.17934</vsversion>
	''' <remarks></remarks>
	<ClassVersion("1.0.0")>
	Public Class HtsJigyoshoInfoInyoDac
		Inherits DacBase


#Region " Methods "

		''' <summary>
		''' データを取得します。
		''' </summary>
		''' <param name="userContext">ユーザーコンテキスト</param>
		''' <returns></returns>
		''' <remarks></remarks>
		''' <history>
		'''     [v5-1801] 2007/09/12
		''' </history>
		Public Function SelectData(ByVal userContext As UserContextData) _
				As Jalnorex.Pap05.Hts.Data2025.HtsJigyoshoInfoInyoResultData
			'
			Try
				' 結果データの作成
				Dim resultData As New Jalnorex.Pap05.Hts.Data2025.HtsJigyoshoInfoInyoResultData

				' 市区町村コードマスタ
				SelectDataEach(resultData, New CmmShikuchosonCodeDac, userContext)

				' 顧問先事業所情報
				SelectDataEach(resultData, New CmmKomonsakiJigyoshoInfoDac, userContext)

				' 事業所情報(委任)
				SelectDataEach(resultData, New HtsJigyoshoInfoDac, userContext)

				' 届出書様式管理テーブル
				SelectDataEach(resultData, New HtsC06x05x03MeisaiDac, userContext)

				' 公認会計士・税理士連動用基本情報制定
				SelectDataEach(resultData, New HtsBasicInfoDac, userContext)

				' 表用登録処理
				resultData.initialize(userContext.JimushoID, userContext.Komonsaki.NaibuID)

				'
				Return resultData

				'
			Catch ex As System.Exception
				' エラーが発生した場合、
				Throw ex

			End Try

		End Function

		'[MOD 2014/04/18 Start]公認会計士・税理士連動データの取得処理追加	
		''' <summary>
		''' 各マスタに対してのデータの取得を行います。
		''' </summary>
		''' <param name="resultData">事業所情報(委任)検索(結果)データ</param>
		''' <param name="dac">Dac</param>
		''' <param name="userContext">ユーザーコンテキスト</param>
		''' <remarks></remarks>
		''' <history>
		'''     [v7-2002] 2010/02/15
		''' </history>
		Private Sub SelectDataEach(ByVal resultData As Jalnorex.Pap05.Hts.Data2025.HtsJigyoshoInfoInyoResultData, _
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
		''' <param name="HtsJigyoshoInfoInyoResult"></param>
		''' <returns></returns>
		''' <remarks></remarks>
		''' <history>
		'''     [v5-1801] 2007/09/12
		''' </history>
		Public Function DeleteInsertData(ByVal userContext As UserContextData, _
						ByVal HtsJigyoshoInfoInyoResult As Jalnorex.Pap05.Hts.Data2025.HtsJigyoshoInfoInyoResultData) _
					As Jalnorex.Pap05.Hts.Data2025.HtsJigyoshoInfoInyoResultData
			'
			Dim con As SqlConnection = Nothing
			' The outer Try exists to dispose the connection in every case, including when Create
			' or Open fails. The inner Try owns the transaction.
			Try
				' 接続オブジェクトの生成及びオープン
				con = Connection.Create("Pap05DB")
				' The connection must be open before BeginTransaction, which cannot start on a
				' closed connection. If Open fails, con is already assigned, so the outer Finally
				' still disposes it.
				con.Open()

				' トランザクション開始
				Dim trans As SqlTransaction = con.BeginTransaction

				'
				Try

					' 事業所情報(委任)
					DeleteInsertDataEach(HtsJigyoshoInfoInyoResult, New HtsJigyoshoInfoDac, userContext, con, trans)

					' 届出書様式管理テーブル
					DeleteInsertDataEach(HtsJigyoshoInfoInyoResult, New HtsC06x05x03MeisaiDac, userContext, con, trans)

					' 公認会計士・税理士連動用基本情報制定
					Dim basicInfoDac As New HtsBasicInfoDac
					' Unlike the two table writes above, this step does not depend on a dataset
					' being present. It always runs with HasGyoseikuJigyosho taken from the result
					' object, inside the same transaction, so its flag change commits or rolls
					' back with the table replacements.
					basicInfoDac.UpdateGyoseikuErrorFlg(userContext, _
												HtsJigyoshoInfoInyoResult.HasGyoseikuJigyosho, _
												con, _
												trans)

					' トランザクションコミット
					trans.Commit()

					'
				Catch ex As System.Exception
					' Rollback undoes the deletes in both tables. For example, if the second
					' table's insert fails, the first table's deleted rows are restored rather
					' than left empty.
					trans.Rollback()
					' The failure is rethrown after the rollback so the caller sees it. The inner
					' Finally still closes the connection first.
					Throw ex

				Finally
					' The connection is closed here on both the commit and the rollback path. The
					' outer Finally then disposes the already-closed connection.
					If Not con Is Nothing Then con.Close()

				End Try

				'
			Catch ex As System.Exception
				' エラーが発生した場合、
				Throw ex

			Finally
				' con stays Nothing only when Connection.Create itself throws, which is why the
				' check is needed before Dispose.
				If Not con Is Nothing Then con.Dispose()

			End Try

			'
			Return HtsJigyoshoInfoInyoResult
		End Function
		'[MOD 2014/04/18 End] 

		''' <summary>
		''' 各マスタに対してのデータの削除、追加を行います。
		''' </summary>
		''' <param name="resultData">事業所情報(委任)検索(結果)データ</param>
		''' <param name="dac">Dac</param>
		''' <param name="userContext">ユーザーコンテキスト</param>
		''' <param name="con">Connection</param>
		''' <param name="trans">Transaction</param>
		''' <history>
		'''     [v7-2002] 2010/02/15
		''' </history>
		Private Sub DeleteInsertDataEach(ByVal resultData As Jalnorex.Pap05.Hts.Data2025.HtsJigyoshoInfoInyoResultData, _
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
