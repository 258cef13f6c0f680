' Reads and saves the basic-information data that menu control works from, using HtsBasicInfoDac
' as the only table DAC. SelectData merges that DAC's rows into the dataset found under its
' TypeDataSetId, and only then calls initialize with the office ID and the client's internal ID,
' so initialize sees the loaded rows. DeleteInsertData replaces the same table's rows by
' delete-then-insert inside one transaction, skipping the table when the result has no matching
' dataset. The result object passed to DeleteInsertData is returned as it is after a successful
' commit.
Option Strict Off
Option Explicit On
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025

	''' <summary>
	''' メニュー制御処理用のDAC
	''' </summary>
	''' <vsversion>v7.0.4943.17934</vsversion>
	''' <remarks></remarks>
	<ClassVersion("1.2.1")>
	Public Class HtsMenuDac
		Inherits DacBase

#Region " Methods "

		''' <summary>
		''' データを取得します。
		''' </summary>
		''' <param name="userContext">ユーザーコンテキスト</param>
		''' <returns></returns>
		''' <remarks></remarks>
		''' <history>
		'''     [v7-2001] 2009/12/22
		''' </history>
		Public Function SelectData(ByVal userContext As UserContextData) As HtsMenuResultData
			'
			Try
				' 結果データの作成
				Dim resultData As New HtsMenuResultData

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

		''' <summary>
		''' 各マスタに対してのデータの取得を行います。
		''' </summary>
		''' <param name="resultData">メニュー制御処理用取得(結果)データ</param>
		''' <param name="dac">Dac</param>
		''' <param name="userContext">ユーザーコンテキスト</param>
		''' <remarks></remarks>
		''' <history>
		'''     [v7-2001] 2009/12/22
		''' </history>
		Private Sub SelectDataEach(ByVal resultData As HtsMenuResultData, _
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
		''' <param name="KusInputResult"></param>
		''' <returns></returns>
		''' <remarks></remarks>
		''' <history>
		'''     [v7-2001] 2009/12/22
		'''     [v7-1101] 2009/10/09
		''' </history>
		Public Function DeleteInsertData(ByVal userContext As UserContextData, _
						ByVal KusInputResult As HtsMenuResultData) As HtsMenuResultData
			'
			Dim con As SqlConnection = Nothing
			' The outer Finally disposes the connection in every case. Its Catch handles only
			' SqlException; other exceptions pass through it unchanged.
			Try
				' 接続オブジェクトの生成及びオープン
				con = Connection.Create("Pap05DB")
				' The connection must be open before BeginTransaction. If Open fails, con is
				' already set, so the Finally disposes it.
				con.Open()

				' トランザクション開始
				Dim trans As SqlTransaction = con.BeginTransaction

				'
				Try
					' 公認会計士・税理士連動用基本情報制定
					DeleteInsertDataEach(KusInputResult, New HtsBasicInfoDac, userContext, con, trans)


					' トランザクションコミット
					trans.Commit()
					' The inner Finally (close) and the outer Finally (dispose) run before this
					' return reaches the caller.
					Return KusInputResult

					'
				Catch ex As System.Exception
					' Rollback restores the deleted basic-information rows if the insert fails.
					trans.Rollback()
					' The failure is rethrown after the rollback, and the connection is still
					' closed by the Finally below.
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
				' con stays Nothing only if Connection.Create throws, hence the check before
				' Dispose.
				If Not con Is Nothing Then con.Dispose()

			End Try

			'
		End Function

		''' <summary>
		''' 各マスタに対してのデータの削除、追加を行います。
		''' </summary>
		''' <param name="resultData">メニュー制御処理用結果データ</param>
		''' <param name="dac">Dac</param>
		''' <param name="userContext">ユーザーコンテキスト</param>
		''' <param name="con">Connection</param>
		''' <param name="trans">Transaction</param>
		''' <history>
		'''     [v7-2001] 2009/12/22
		''' </history>
		Private Sub DeleteInsertDataEach(ByVal resultData As HtsMenuResultData, _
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
