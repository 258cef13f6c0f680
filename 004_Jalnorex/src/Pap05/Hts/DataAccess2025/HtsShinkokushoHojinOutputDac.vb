' Reads the corporate-tax return data for one office and client into a report result. The list of
' IHtsDac objects becomes one batch of SELECT statements bound to @JimushoID and @NaibuID. Each
' returned table is merged into the HtsPrintResultClass dataset with the same id. After that,
' lookups that need other keys run as separate calls: seven Common2 CmmZeiritsu DACs by office and
' the client's FromJigyoNendo to ToJigyoNendo range, and HtsFukinitsuTaishoInfoDac by office and
' subsystem version. Each of these is merged straight into its own member.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
	''' <summary>
	''' 申告書データ出力（法人税）Dacクラス
	''' </summary>
	''' <remarks></remarks>
	<ClassVersion("11.4.3")>
	Public Class HtsShinkokushoHojinOutputDac
		Inherits DacBase

		''' <summary>
		''' 申告書データを抽出する
		''' </summary>
		''' <returns></returns>
		''' <remarks></remarks>
		Public Function SelectData(ByVal userContext As UserContextData) As HtsReportResultData
			Try
				Dim htsReportData As New HtsReportResultData

				' 法人帳票用DacをList
				Dim dacList As New List(Of IHtsDac)(128)
				' The order of this list decides only the order of statements in the batch.
				' Results are matched back by TypeDataSetId, so each id must exist both as a batch
				' table and as a dataset in HtsPrintResultClass.
				dacList.Add(New CmmKomonsakiInfoDac)
				dacList.Add(New CmmKomonsakiShoriKbnDac)
				dacList.Add(New CmmJimushoInfoDac)
				dacList.Add(New HtsBasicInfoDac)
				dacList.Add(New HtsInyoKamokuDac)
				dacList.Add(New HtsBeppyoRelationDac)
				dacList.Add(New HtsBeppyoAutoTenkiDac)
				dacList.Add(New HtsJigyoshoInfoDac)
				dacList.Add(New HtsKomokuGuideDac)

				dacList.Add(New HtsB010CommonDac)
				dacList.Add(New HtsB01Dac)
				dacList.Add(New HtsB02Dac)
				dacList.Add(New HtsB02MeisaiDac)
				dacList.Add(New HtsB03x01Dac)
				dacList.Add(New HtsB04Dac)
				dacList.Add(New HtsB04KasanMeisaiDac)
				dacList.Add(New HtsB04GenzanMeisaiDac)
				dacList.Add(New HtsB05x01Dac)
				dacList.Add(New HtsB05x01MeisaiDac)
				dacList.Add(New HtsB05x01fDac())
				dacList.Add(New HtsB05x01fMeisaiDac())
				dacList.Add(New HtsB05x02Dac)
				dacList.Add(New HtsB06x01Dac)
				dacList.Add(New HtsB06x01KobetsuMeisaiDac)
				dacList.Add(New HtsB06x01KambenMeisaiDac)
				dacList.Add(New HtsB06x01OtherMeisaiDac)
				dacList.Add(New HtsB06x02Dac)
				dacList.Add(New HtsB06x02KasanMeisaiDac)
				dacList.Add(New HtsB06x02GenzanMeisaiDac)
				dacList.Add(New HtsB06x02x02Dac)
				dacList.Add(New HtsB06x03Dac)
				dacList.Add(New HtsB06x03MeisaiDac)
				dacList.Add(New HtsB06x03fx01Dac)
				dacList.Add(New HtsB06x03fx01MeisaiDac)
				dacList.Add(New HtsB06x04Dac)
				dacList.Add(New HtsB06x04MeisaiDac)
				dacList.Add(New HtsB06x07Dac)
				dacList.Add(New HtsB06x09Dac)
				dacList.Add(New HtsB06x10Dac())
				dacList.Add(New HtsB06x11Dac())
				dacList.Add(New HtsB06x11xUriageMeisaiDac())
				dacList.Add(New HtsB06x11xShikenMeisaiDac())
				dacList.Add(New HtsB06x12Dac)
				dacList.Add(New HtsB06x12Meisai2Dac)
				dacList.Add(New HtsB06x15Dac)
				dacList.Add(New HtsB06x15MeisaiDac)
				dacList.Add(New HtsB06x23Dac)
				dacList.Add(New HtsB06x23MeisaiDac)
				dacList.Add(New HtsB06x24Dac)
				dacList.Add(New HtsB06x24f1Dac)
				dacList.Add(New HtsB06x24f1MeisaiDac)
				dacList.Add(New HtsTokubetsuKojoMeisaiDac)
				dacList.Add(New HtsChokaKoseigakuMeisaiDac)
				dacList.Add(New HtsB07x01Dac)
				dacList.Add(New HtsB07x01MeisaiDac)
				dacList.Add(New HtsB07x03Dac)
				dacList.Add(New HtsB07x03MeisaiDac)
				dacList.Add(New HtsB07x04Dac)
				dacList.Add(New HtsB07x04MeisaiDac)
				dacList.Add(New HtsB08x01Dac)
				dacList.Add(New HtsB08x01RenketsuMeisaiDac)
				dacList.Add(New HtsB08x01KankeiMeisaiDac)
				dacList.Add(New HtsB08x01OtherMeisaiDac)
				dacList.Add(New HtsB08x01HishihaiMeisaiDac)
				dacList.Add(New HtsB10x08Dac)
				dacList.Add(New HtsB10x08MeisaiDac)
				dacList.Add(New HtsB11x01Dac)
				dacList.Add(New HtsB11x01MeisaiDac)
				dacList.Add(New HtsB11x01x02Dac)
				dacList.Add(New HtsB11x01x02MeisaiDac)
				dacList.Add(New HtsB11x02Dac)
				dacList.Add(New HtsB14x02Dac)
				dacList.Add(New HtsB14x02MeisaiDac)
				dacList.Add(New HtsB14x06Dac)
				dacList.Add(New HtsB14x06MeisaiDac)
				dacList.Add(New HtsB14x09Dac)
				dacList.Add(New HtsB15Dac())
				dacList.Add(New HtsB15MeisaiDac())
				dacList.Add(New HtsB16x01Dac)
				dacList.Add(New HtsB16x01MeisaiDac)
				dacList.Add(New HtsB16x02Dac)
				dacList.Add(New HtsB16x02MeisaiDac)
				dacList.Add(New HtsB16x04Dac())
				dacList.Add(New HtsB16x04MeisaiDac())
				dacList.Add(New HtsB16x06Dac())
				dacList.Add(New HtsB16x06KintoMeisaiDac())
				dacList.Add(New HtsB16x06IchijiMeisaiDac())
				dacList.Add(New HtsB16x07Dac())
				dacList.Add(New HtsB16x07MeisaiDac())
				dacList.Add(New HtsB16x08Dac())
				dacList.Add(New HtsB16x10Dac())
				dacList.Add(New HtsB16x10MeisaiDac())

				dacList.Add(New HtsKampuSeikyushoDac)

				dacList.Add(New HtsTekiyogakuMeisaiKyotsuDac)
				dacList.Add(New HtsTekiyogakuMeisaiMeisaiDac)

				dacList.Add(New HtsWordProcessorOutputInfoDac)
				dacList.Add(New HtsWB06x05x02Dac)
				dacList.Add(New HtsWB06x22Dac)
				dacList.Add(New HtsWB08x02Dac)
				dacList.Add(New HtsWB09x01Dac)
				dacList.Add(New HtsWB09x02Dac)
				dacList.Add(New HtsWB10x06Dac)
				dacList.Add(New HtsWB12x13Dac)
				dacList.Add(New HtsWB13x01Dac)
				dacList.Add(New HtsWB13x02Dac)
				dacList.Add(New HtsWB13x03Dac)
				dacList.Add(New HtsWB13x04Dac)
				dacList.Add(New HtsWB13x05Dac)
				dacList.Add(New HtsWB16x09Dac)
				dacList.Add(New HtsWB17x04Dac)

				dacList.Add(New HtsNoufuListMeisaiDac)

				' There is one DacBaseSQLList per DAC, pairing its SelectSQL with the dataset id
				' that names its result table. Capacity here is a starting size, not a limit.
				Dim sqlListForBatch As New List(Of DacBase.DacBaseSQLList)(dacList.Capacity)
				For Each dao As IHtsDac In dacList
					Dim sqls As New DacBase.DacBaseSQLList
					sqls.sql = dao.SelectSQL
					sqls.datasetID = dao.TypeDataSetId
					sqlListForBatch.Add(sqls)
				Next

				' Only these two values are bound, so every statement in the batch runs for the
				' same office and client. The lookups below take the fiscal-year dates and are
				' issued as separate calls after the batch.
				Dim params As DacBase.ParameterCollection = New DacBase.ParameterCollection
				params.Add("@JimushoID", userContext.JimushoID)
				params.Add("@NaibuID", userContext.Komonsaki.NaibuID)

				' All listed statements go in one call. The result holds one table per DAC, named
				' by its dataset id, which is how the merge loop reads it.
				Dim resultSet As DataSet = ExecBatchSelect(CommandType.Text, sqlListForBatch, params, userContext.SubSystemVersion)

				' Merging into Tables(0) keeps the typed table already held by HtsPrintResultClass
				' and adds the batch rows to it, rather than replacing it.
				For Each dao As IHtsDac In dacList
					htsReportData.HtsPrintResultClass.FindDataset(dao.TypeDataSetId).Tables(0).Merge(resultSet.Tables(dao.TypeDataSetId))
				Next

				' These are the client's fiscal period bounds. Every CmmZeiritsu lookup below
				' receives the same range, so all seven are filtered by one period.
				Dim fromJigyoNendo As Date = userContext.Komonsaki.FromJigyoNendo
				Dim toJigyoNendo As Date = userContext.Komonsaki.ToJigyoNendo

				' Each call passes Nothing for the two trailing arguments and merges what
				' SelectInfo returns into the matching member of HtsPrintResultClass, outside the
				' batch.
				htsReportData.HtsPrintResultClass.CmmZeiritsuShiHojinData.Merge(New Common2.DataAccess.CmmZeiritsuShiHojinDac().SelectInfo(userContext.JimushoID, fromJigyoNendo, toJigyoNendo, Nothing, Nothing))

				htsReportData.HtsPrintResultClass.CmmZeiritsuShiKintoData.Merge(New Common2.DataAccess.CmmZeiritsuShiKintoDac().SelectInfo(userContext.JimushoID, fromJigyoNendo, toJigyoNendo, Nothing, Nothing))

				htsReportData.HtsPrintResultClass.CmmZeiritsuKenHojinData.Merge(New Common2.DataAccess.CmmZeiritsuKenHojinDac().SelectInfo(userContext.JimushoID, fromJigyoNendo, toJigyoNendo, Nothing, Nothing))

				htsReportData.HtsPrintResultClass.CmmZeiritsuKenKintoData.Merge(New Common2.DataAccess.CmmZeiritsuKenKintoDac().SelectInfo(userContext.JimushoID, fromJigyoNendo, toJigyoNendo, Nothing, Nothing))

				htsReportData.HtsPrintResultClass.CmmZeiritsuTokubetsukuKintoData.Merge(New Common2.DataAccess.CmmZeiritsuTokubetsukuKintoDac().SelectInfo(userContext.JimushoID, fromJigyoNendo, toJigyoNendo, Nothing, Nothing))

				htsReportData.HtsPrintResultClass.CmmZeiritsuGaikeiGaiData.Merge(New Common2.DataAccess.CmmZeiritsuGaikeiGaiDac().SelectInfo(userContext.JimushoID, fromJigyoNendo, toJigyoNendo, Nothing, Nothing))

				htsReportData.HtsPrintResultClass.CmmZeiritsuGaikeiData.Merge(New Common2.DataAccess.CmmZeiritsuGaikeiDac().SelectInfo(userContext.JimushoID, fromJigyoNendo, toJigyoNendo, Nothing, Nothing))

				' This lookup is keyed by office and subsystem version only, not by client or
				' fiscal period.
				htsReportData.HtsPrintResultClass.HtsFukinitsuTaishoInfoData.Merge(New HtsFukinitsuTaishoInfoDac().SelectInfo(userContext.JimushoID, userContext.SubSystemVersion))

				' The result is returned only after the batch and every separate lookup have been
				' merged; an exception in any of them means no partial result is returned.
				Return htsReportData

			Catch ex As Exception
				' This catch covers the batch and the separate lookups alike, and keeps the
				' original exception as the inner exception.
				Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
			End Try
		End Function

	End Class
End Namespace
