Option Strict Off
Option Explicit On
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Common2.DataAccess

Namespace Pap05.Hts.DataAccess2025

	''' <summary>
	''' 納付書(都道府県)作成用Dac
	''' </summary>
	''' <remarks>納付書(都道府県)作成用Dac</remarks>
	<ClassVersion("1.6.0")> _
	Public Class HtsNofushoDofukenOutputDac
		Inherits DacBase

#Region " Methods "

		''' <summary>
		''' データの取得を行います。
		''' </summary>
		''' <param name="userContext">ユーザーコンテキスト</param>
		''' <returns>納付書(都道府県)作成用データ結果データ</returns>
		''' <remarks>データの取得を行います。</remarks>
		''' <history>
		'''     [v7-1002] 2009/06/25 
		''' </history>
		Public Function SelectData(ByVal userContext As UserContextData) As HtsNofushoDofukenOutputResultData
			'
			Try
				' 結果データの作成
				Dim resultData As New HtsNofushoDofukenOutputResultData
				' 汎用テキストマスタ
				SelectDataEach(resultData, New HtsB010CommonDac, userContext)
				' 事業所情報
				SelectDataEach(resultData, New HtsJigyoshoInfoDac, userContext)
				' 公認会計士・税理士連動用基本情報制定
				SelectDataEach(resultData, New HtsBasicInfoDac, userContext)

				'
				Return resultData
				'
			Catch ex As Pap05Exception
				' エラーが発生した場合、
				Throw ex

			End Try
		End Function

		''' <summary>
		''' 各マスタに対してのデータの取得を行います。
		''' </summary>
		''' <param name="resultData">納付書(都道府県)作成(結果)データ</param>
		''' <param name="dac">Dac</param>
		''' <param name="userContext">ユーザーコンテキスト</param>
		''' <remarks>各マスタに対してのデータの取得を行います。</remarks>
		''' <history>
		'''     [v7-1002] 2009/06/25 
		''' </history>
		Private Sub SelectDataEach(ByVal resultData As HtsNofushoDofukenOutputResultData, _
									ByVal dac As IHtsDac, _
									ByVal userContext As UserContextData)

			' 対象のデータセットをマージ
			resultData.FindDataset(dac.TypeDataSetId).Merge(dac.SelectInfo(userContext.JimushoID, _
			userContext.Komonsaki.NaibuID, _
			Nothing, _
			Nothing, _
			userContext.SubSystemVersion))

		End Sub

#End Region

	End Class

End Namespace
