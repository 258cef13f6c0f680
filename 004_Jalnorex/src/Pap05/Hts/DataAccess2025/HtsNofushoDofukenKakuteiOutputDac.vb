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
	''' 納付書(都道府県・確定)出力用Dac
	''' </summary>
	''' <remarks>納付書(都道府県・確定)出力用Dac</remarks>
	<ClassVersion("1.0.0")> _
	Public Class HtsNofushoDofukenKakuteiOutputDac
		Inherits DacBase

#Region " Methods "

		''' <summary>
		''' データの取得を行います。
		''' </summary>
		''' <param name="userContext">ユーザーコンテキスト</param>
		''' <returns>納付書(都道府県・確定)出力用データ結果データ</returns>
		''' <remarks>データの取得を行います。</remarks>
		''' <history>
		'''     [v7-1104] 2009/09/08 
		''' </history>
		Public Function SelectData(ByVal userContext As UserContextData) As HtsNofushoDofukenKakuteiOutputResultData
			'
			Try
				' 結果データの作成
				Dim resultData As New HtsNofushoDofukenKakuteiOutputResultData
				' 汎用テキストマスタ
				SelectDataEach(resultData, New HtsB010CommonDac, userContext)
				' 事業所情報
				SelectDataEach(resultData, New HtsJigyoshoInfoDac, userContext)
				' 顧問先情報
				SelectDataEach(resultData, New CmmKomonsakiInfoDac, userContext)
				' 公認会計士・税理士連動用基本情報制定
				SelectDataEach(resultData, New HtsBasicInfoDac, userContext)
				' 居宅明細書
				SelectDataEach(resultData, New HtsC06Dac, userContext)
				' 居宅(その2)明細書
				SelectDataEach(resultData, New HtsC06Sono2Dac, userContext)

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
		''' <param name="resultData">納付書(都道府県・確定)出力(結果)データ</param>
		''' <param name="dac">Dac</param>
		''' <param name="userContext">ユーザーコンテキスト</param>
		''' <remarks>各マスタに対してのデータの取得を行います。</remarks>
		''' <history>
		'''     [v7-1104] 2009/09/08 
		''' </history>
		Private Sub SelectDataEach(ByVal resultData As HtsNofushoDofukenKakuteiOutputResultData, _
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
