' Loads and saves, as one HtsShinkokushoInputData, the many tables tied to a JimushoID and a
' client NaibuID. SelectData gathers the SQL of a list of IHtsDac objects and runs it as one batch
' filtered by those two IDs. It merges each returned table into the dataset with the same id, adds
' tax-rate and guide tables loaded one call at a time, and then trims the tax-rate tables with
' RemoveZeiritsuData. DeleteInsertData writes a subset of the datasets back inside one SQL
' transaction, calling DeleteInsertDataEach per dac in a fixed order. Both paths rethrow failures
' as Pap05DBException, and the save path rolls back first.
Imports System.Collections.Generic

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Data.ConvertHelper
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data.UserContextData
Imports Jalnorex.Pap05.Framework.DataAccess.Connection
Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Common2.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025
Imports System.Data.SqlClient

Namespace Pap05.Hts.DataAccess2025
	''' <summary>
	''' 申告書・入力処理EdModeのData Access クラス
	''' </summary>
	''' <remarks>申告書・入力処理EdModeのData Access クラスを定義します</remarks>
	<ClassVersionAttribute("11.4.3")>
	Public Class HtsShinkokushoInputDac
		Inherits Jalnorex.Pap05.Framework.DataAccess.DacBase

#Region "Select"
		''' <summary>
		''' データ取得
		''' </summary>
		''' <returns></returns>
		''' <remarks></remarks>
		Public Function SelectData(ByVal userContext As UserContextData, Optional ByVal callFormName As String = "") As HtsShinkokushoInputData
			' Every exception raised while building the result is caught below and rethrown as
			' Pap05DBException with the original as the inner exception, so callers see a single
			' exception type. This includes a Nothing userContext.Komonsaki, which fails when
			' @NaibuID is added.
			Try

				' Starts with empty typed tables that the rest of the method only merges into.
				' Rows come first from SelectDataEach, then from the batch select, then from the
				' per-call SelectInfo loads, and RemoveZeiritsuData trims the result last.
				Dim result As New HtsShinkokushoInputData()
				'処理追加、引数追加

				Dim dacList As New List(Of IHtsDac)
				' 単独データセットを取得するためのDac
				'// studyテキストマージ時修正 Ver2.0.0 追加 start 2016/01/13
				dacList.Add(New CmmKomonsakiInfoDac())
				'// studyテキストマージ時修正 Ver2.0.0 追加 End 2016/01/13
				'単票OCR対象項目マージ start Ver2.0.0
				'// studyテキストマージ時修正 Ver2.0.0 削除 start 2016/01/13
				'※追加ソース
				SelectDataEach(result, New CmmTekiyogakuJokoGuideDac(), userContext)
				'// studyテキストマージ時修正 Ver2.0.0 削除 End 2016/01/13

				'2020/11/05 不要データを出力から除外する処理を追加
				Select Case callFormName
					' callFormName decides how much of this Cmm/Dss group joins the batch. These
					' two output forms get only the KeiriTantosha table, the default empty name
					' gets the full set below, and any other name adds none of the group. A
					' dataset left out is never queried and stays empty. For example, with
					' frmHtsOCROutput the CmmKomokuGuide table has no rows, and DeleteInsertData's
					' row-count check then skips saving it.
					Case "frmHtsOCROutput", "frmHtsShinkokushoChihoOutput"
						dacList.Add(New CmmKomonsakiKeiriTantoshaDac)
					' Matches the Optional default, so a caller that passes no form name gets
					' every table in this group.
					Case String.Empty
						dacList.Add(New CmmKomokuGuideDac())
						dacList.Add(New CmmKomonsakiBankDac())
						dacList.Add(New CmmKomonsakiKabunushiDozokuDac())
						dacList.Add(New CmmKomonsakiKeiriTantoshaDac())
						dacList.Add(New CmmTodofukenCodeDac())
						dacList.Add(New CmmZaimuInyoKomonsakiDac())
						'2016/1/25 Add Start
						dacList.Add(New CmmKomonsakiShoriKbnDac())
						'2016/1/25 Add e n d
						'2016/04/28 ELTAX Add
						dacList.Add(New DssELtaxZeimuJimushoDac())
						dacList.Add(New DssELtaxChihoKokyoDac())
						dacList.Add(New DssELtaxNozeishaZeimokuInfoDac())
						'2016/04/28 ELTAX Add
				End Select
				' From here on, dacs are added whatever callFormName was. A dac's position in
				' dacList is both the order its SQL takes in the batch and the order its result is
				' merged.
				dacList.Add(New CmmJimushoInfoDac())
				'// 2014/06/26 MOD START
				dacList.Add(New HtsBasicInfoDac())
				'// 2014/06/26 MOD END
				dacList.Add(New HtsInyoKamokuDac())
				'2015/2/6 Add
				dacList.Add(New HtsBeppyoRelationDac())
				'2015/4/8
				dacList.Add(New HtsBeppyoAutoTenkiDac())
				'2015/8/3
				dacList.Add(New HtsJigyoshoInfoDac())
				' HtsTreePageOrderDac and HtsTreePageGroupDac, like CmmJimushoInfoDac and
				' HtsKomokuGuideDac, are loaded here but have no call in DeleteInsertData. Edits
				' to those datasets are therefore not written back by this class.
				dacList.Add(New HtsTreePageOrderDac())
				dacList.Add(New HtsTreePageGroupDac())
				'2015/8/3
				'処理追加、引数追加 end

				dacList.Add(New HtsKomokuGuideDac())
				' その他データセット
				dacList.Add(New HtsB010CommonDac())
				' The HtsB entries from here to HtsB16x10MeisaiDac match the save sequence in
				' DeleteInsertData entry for entry. A new dataset has to be added in both places
				' to be both loaded and saved.
				dacList.Add(New HtsB01Dac())
				dacList.Add(New HtsB02Dac())
				dacList.Add(New HtsB02MeisaiDac())
				dacList.Add(New HtsB03x01Dac())
				dacList.Add(New HtsB04Dac())
				dacList.Add(New HtsB04KasanMeisaiDac()) '2014/8/6 追加
				dacList.Add(New HtsB04GenzanMeisaiDac()) '2014/8/6 追加
				dacList.Add(New HtsB05x01Dac())
				dacList.Add(New HtsB05x01MeisaiDac())
				dacList.Add(New HtsB05x01fDac())
				dacList.Add(New HtsB05x01fMeisaiDac())
				dacList.Add(New HtsB05x02Dac())
				dacList.Add(New HtsB06x01Dac())
				dacList.Add(New HtsB06x01KobetsuMeisaiDac())
				dacList.Add(New HtsB06x01KambenMeisaiDac())
				dacList.Add(New HtsB06x01OtherMeisaiDac())
				dacList.Add(New HtsB06x02Dac())
				dacList.Add(New HtsB06x02KasanMeisaiDac()) '2014/8/6 追加
				dacList.Add(New HtsB06x02GenzanMeisaiDac()) '2014/8/6 追加
				dacList.Add(New HtsB06x02x02Dac())
				dacList.Add(New HtsB06x03Dac())
				dacList.Add(New HtsB06x03MeisaiDac())
				dacList.Add(New HtsB06x03fx01Dac())
				dacList.Add(New HtsB06x03fx01MeisaiDac())
				dacList.Add(New HtsB06x04Dac())
				dacList.Add(New HtsB06x04MeisaiDac())
				dacList.Add(New HtsB06x07Dac())
				dacList.Add(New HtsB06x09Dac())
				dacList.Add(New HtsB06x10Dac())
				dacList.Add(New HtsB06x11Dac())
				dacList.Add(New HtsB06x11xUriageMeisaiDac())
				dacList.Add(New HtsB06x11xShikenMeisaiDac())
				dacList.Add(New HtsB06x12Dac())
				dacList.Add(New HtsB06x12Meisai2Dac())
				dacList.Add(New HtsB06x15Dac())
				dacList.Add(New HtsB06x15MeisaiDac())
				dacList.Add(New HtsB06x23Dac())
				dacList.Add(New HtsB06x23MeisaiDac())
				dacList.Add(New HtsB06x24Dac())
				dacList.Add(New HtsB06x24f1Dac())
				dacList.Add(New HtsB06x24f1MeisaiDac())
				dacList.Add(New HtsTokubetsuKojoMeisaiDac())
				dacList.Add(New HtsChokaKoseigakuMeisaiDac())
				dacList.Add(New HtsB07x01Dac())
				dacList.Add(New HtsB07x01MeisaiDac())
				dacList.Add(New HtsB07x03Dac())
				dacList.Add(New HtsB07x03MeisaiDac())
				dacList.Add(New HtsB07x04Dac())
				dacList.Add(New HtsB07x04MeisaiDac())
				dacList.Add(New HtsB08x01Dac())
				dacList.Add(New HtsB08x01RenketsuMeisaiDac())
				dacList.Add(New HtsB08x01KankeiMeisaiDac())
				dacList.Add(New HtsB08x01OtherMeisaiDac())
				'2020/04/28 单票画面拡張：規則性に従うため、ここ修正して追加 5919
				dacList.Add(New HtsB08x01HishihaiMeisaiDac())
				dacList.Add(New HtsB10x08Dac())
				dacList.Add(New HtsB10x08MeisaiDac())
				dacList.Add(New HtsB11x01Dac())
				dacList.Add(New HtsB11x01MeisaiDac())
				dacList.Add(New HtsB11x01x02Dac())
				dacList.Add(New HtsB11x01x02MeisaiDac())
				dacList.Add(New HtsB11x02Dac())
				dacList.Add(New HtsB14x02Dac())
				dacList.Add(New HtsB14x02MeisaiDac())
				dacList.Add(New HtsB14x06Dac())
				dacList.Add(New HtsB14x06MeisaiDac())
				dacList.Add(New HtsB14x09Dac())
				dacList.Add(New HtsB15Dac())
				dacList.Add(New HtsB15MeisaiDac())
				dacList.Add(New HtsB16x01Dac())
				dacList.Add(New HtsB16x01MeisaiDac())
				dacList.Add(New HtsB16x02Dac())
				dacList.Add(New HtsB16x02MeisaiDac())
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

				' The Kampu and Saigai datasets are loaded as a group here and saved in the same
				' sequence further down.
				dacList.Add(New HtsKampuSeikyushoDac())
				dacList.Add(New HtsSaigaiKampuSeikyuCommonDac())
				dacList.Add(New HtsSaigaiKampuSeikyuDac())
				dacList.Add(New HtsSaigaiKessonDac())

				'2012/11/09 ADD START'
				dacList.Add(New HtsSaigaiSonkinDac())
				dacList.Add(New HtsSaigaiSonkinMeisaiDac())
				dacList.Add(New HtsSaigaiSonshitsuDac())
				dacList.Add(New HtsSaigaiSonshitsuMeisaiDac())
				dacList.Add(New HtsSaigaiEkikinDac()) '2013/05/14 廃止 2018/01/09 復活
				dacList.Add(New HtsSaigaiEkikinMeisaiDac()) '2013/05/14 廃止 2018/01/09 復活
				'2012/11/09 ADD END'

				'2019/07/09 追加
				dacList.Add(New HtsChihoBasicInfoDac())
				' HtsC06Dac and HtsC20MeisaiDac in this block supply the rows that
				' RemoveZeiritsuData reads to choose which tax-rate rows to keep. Removing either
				' from the batch would leave that filter with only its fixed codes.
				dacList.Add(New HtsC06Dac())
				dacList.Add(New HtsC06Sono2Dac())
				dacList.Add(New HtsC06x02x05Dac())
				dacList.Add(New HtsC06x02x05MeisaiDac())
				dacList.Add(New HtsC06x04x03Dac())
				dacList.Add(New HtsC06x05Dac())
				dacList.Add(New HtsC06x05x02Dac())
				dacList.Add(New HtsC06x05x02x02Dac())
				dacList.Add(New HtsC06x05x02x03Dac())
				dacList.Add(New HtsC06x05x02x04Dac())
				dacList.Add(New HtsC06x05x02x04ZenkiMeisaiDac())
				dacList.Add(New HtsC06x05x02x04ToukiMeisaiDac())
				dacList.Add(New HtsC06x05x03Dac())
				dacList.Add(New HtsC06x05x03MeisaiDac())
				dacList.Add(New HtsC06x05x03x02Dac())
				dacList.Add(New HtsC06x05x03x02HihakenMeisaiDac())
				dacList.Add(New HtsC06x05x03x02HakenMeisaiDac())
				dacList.Add(New HtsC06x05x04Dac())
				dacList.Add(New HtsC06x05x04ShiharaiMeisaiDac())
				dacList.Add(New HtsC06x05x04UketoriMeisaiDac())
				dacList.Add(New HtsC06x05x05Dac())
				dacList.Add(New HtsC06x05x05UketoriMeisaiDac())
				dacList.Add(New HtsC06x05x06x03Dac())
				dacList.Add(New HtsC06x05x05ShiharaiMeisaiDac())
				dacList.Add(New HtsC06x06Dac())
				dacList.Add(New HtsC06x06ShunyuMeisaiDac())
				dacList.Add(New HtsC06x06KojoMeisaiDac())
				dacList.Add(New HtsC06x09Dac())
				dacList.Add(New HtsC06x09MeisaiDac())
				dacList.Add(New HtsC06x11Dac())
				dacList.Add(New HtsC06x11MeisaiDac())
				dacList.Add(New HtsC06x14Dac())
				dacList.Add(New HtsC07x02Dac())
				dacList.Add(New HtsC07x02MeisaiDac())
				dacList.Add(New HtsC07x02Sono1MeisaiDac())
				dacList.Add(New HtsC07x02Sono2MeisaiDac())
				dacList.Add(New HtsC07x02x01Dac())
				dacList.Add(New HtsC07x02x01MeisaiDac())
				dacList.Add(New HtsC07x02x02Dac())
				dacList.Add(New HtsC07x02x02MeisaiDac())
				dacList.Add(New HtsC10Dac())
				dacList.Add(New HtsC10xSeizoDac())
				dacList.Add(New HtsC10xHiSeizoDac())
				dacList.Add(New HtsC20MeisaiDac())
				dacList.Add(New HtsC20JigyoshoMeisaiDac())
				dacList.Add(New HtsC22x02Dac())
				dacList.Add(New HtsC22x02MeisaiDac())
				'2020/06/8 Y01昇順ソート用に追加
				dacList.Add(New HtsYoteiDofukenDac())
				dacList.Add(New HtsYoteiDofukenSono2Dac())
				dacList.Add(New HtsYoteiDofukenSono2JiyoDac())

				dacList.Add(New HtsC20x03Dac())
				dacList.Add(New HtsC20x03MeisaiDac())
				dacList.Add(New HtsC20x04MeisaiDac())
				dacList.Add(New HtsC20x04x02Dac())
				dacList.Add(New HtsC20x04x02MeisaiDac())

				dacList.Add(New HtsIryoHojinKeisanshoDac())
				dacList.Add(New HtsY06x04x03Dac())
				'2019/07/09 以上に追加
				dacList.Add(New HtsNoufuListDac())
				dacList.Add(New HtsNoufuListMeisaiDac())
				dacList.Add(New HtsJigyoListDac())
				dacList.Add(New HtsJigyoListMeisaiDac())
				dacList.Add(New HtsShityoListDac())
				dacList.Add(New HtsShityoListMeisaiDac())

				' These HtsZeiritsu datasets go through the batch and are saved back. The
				' CmmZeiritsu tables loaded after the batch are not in the save list.
				dacList.Add(New HtsZeiritsuShiChosonDac())
				dacList.Add(New HtsZeiritsuTodofukenDac())
				dacList.Add(New HtsZeiritsuJigyoDac())
				dacList.Add(New HtsZeiritsuJigyoGHDac())

				' 摘要データセット
				dacList.Add(New HtsTekiyogakuMeisaiKyotsuDac())
				' Last entry of the batch; everything in dacList shares the single ExecBatchSelect
				' round trip below.
				dacList.Add(New HtsTekiyogakuMeisaiMeisaiDac())

				' Pairs each dac's SQL with its TypeDataSetId so the batch can label every result
				' table. The same id is used after the batch to pull that table back out of
				' tempDataSet.
				Dim dacBaseSQLLists As New List(Of DacBase.DacBaseSQLList)

				' SelectSQL text is only collected here; nothing is sent to the database until
				' ExecBatchSelect runs.
				For Each tmpDac As IHtsDac In dacList
					' データセットごとに，Daoオブジェクト，Sql文の情報を設定
					Dim tmpDacBaseSQLList As New DacBase.DacBaseSQLList

					tmpDacBaseSQLList.sql = tmpDac.SelectSQL()
					tmpDacBaseSQLList.datasetID = tmpDac.TypeDataSetId
					dacBaseSQLLists.Add(tmpDacBaseSQLList)
				Next

				' One parameter collection is shared by every statement in the batch, so each
				' SelectSQL can refer to @JimushoID and @NaibuID. Dacs that need other arguments,
				' such as the tax-rate ones below, are called separately instead.
				Dim parameters As New Framework.DataAccess.DacBase.ParameterCollection
				parameters.Add("@JimushoID", userContext.JimushoID)
				' userContext.Komonsaki must be set. A Nothing value throws here and surfaces as
				' Pap05DBException.
				parameters.Add("@NaibuID", userContext.Komonsaki.NaibuID)

				'データセットごとにデータ取得
				Dim tempDataSet As DataSet = ExecBatchSelect(CommandType.Text,
															  dacBaseSQLLists,
															  parameters,
															  userContext.SubSystemVersion)

				'取得したデータをデータセットごとに格納
				For Each tmpDac As IHtsDac In dacList
					' Merges the batch table named by the dac's id into the first table of the
					' typed dataset registered under that id. This keeps the typed table object in
					' place, which later code such as RemoveZeiritsuData reads through typed row
					' properties.
					result.FindDataset(tmpDac.TypeDataSetId).Tables(0).Merge(tempDataSet.Tables(tmpDac.TypeDataSetId))
				Next

				'処理追加、引数追加
				Dim fromJigyoNendo As DateTime = userContext.Komonsaki.FromJigyoNendo
				' The client's fiscal-year range bounds the tax-rate loads below. Each SelectInfo
				' call receives JimushoID, these two dates and two Nothing arguments.
				Dim toJigyoNendo As DateTime = userContext.Komonsaki.ToJigyoNendo

				' The tax-rate tables are loaded outside the batch with the date range instead of
				' @NaibuID. All rows in the range arrive here and are narrowed afterwards by
				' RemoveZeiritsuData.
				result.CmmZeiritsuShiHojinData.Merge(New CmmZeiritsuShiHojinDac().SelectInfo(userContext.JimushoID, fromJigyoNendo, toJigyoNendo, Nothing, Nothing))

				result.CmmZeiritsuShiKintoData.Merge(New CmmZeiritsuShiKintoDac().SelectInfo(userContext.JimushoID, fromJigyoNendo, toJigyoNendo, Nothing, Nothing))

				result.CmmZeiritsuKenHojinData.Merge(New CmmZeiritsuKenHojinDac().SelectInfo(userContext.JimushoID, fromJigyoNendo, toJigyoNendo, Nothing, Nothing))

				result.CmmZeiritsuKenKintoData.Merge(New CmmZeiritsuKenKintoDac().SelectInfo(userContext.JimushoID, fromJigyoNendo, toJigyoNendo, Nothing, Nothing))

				' TokubetsukuKinto rows are loaded like the others, but RemoveZeiritsuData does
				' not filter them. The same holds for the Fukinitsu and KintoGuide data loaded
				' after this, so all of their returned rows stay.
				result.CmmZeiritsuTokubetsukuKintoData.Merge(New CmmZeiritsuTokubetsukuKintoDac().SelectInfo(userContext.JimushoID, fromJigyoNendo, toJigyoNendo, Nothing, Nothing))

				'外形標準外税率データの追加 2020/01/17
				result.CmmZeiritsuGaikeiGaiData.Merge(New CmmZeiritsuGaikeiGaiDac().SelectInfo(userContext.JimushoID, fromJigyoNendo, toJigyoNendo, Nothing, Nothing))

				'外形標準税率データの追加 2020/01/24
				result.CmmZeiritsuGaikeiData.Merge(New CmmZeiritsuGaikeiDac().SelectInfo(userContext.JimushoID, fromJigyoNendo, toJigyoNendo, Nothing, Nothing))

				'2015/2/19 Add Start
				result.HtsFukinitsuTaishoInfoData.Merge(New HtsFukinitsuTaishoInfoDac().SelectInfo(userContext.JimushoID, userContext.SubSystemVersion))
				'2015/2/19 Add e n d


				result.CmmKintoGuideInfoData.Merge(New CmmKintoGuideInfoDac().SelectInfo(userContext.JimushoID, Nothing, Nothing))
				'処理追加、引数追加

				'2016/8/15 Start
				RemoveZeiritsuData(result)
				'/2016/8/15 End

				Return result
			Catch ex As Exception
				'MOD 2012/05/24 PAP-H-K-F0001-0004
				Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
			End Try
		End Function


		'コモンを分割のため、Commonデータ取得処理をまとめる。　'☆2013/01/24 追加
		Private Sub SelectDataEach(ByVal resultData As HtsShinkokushoInputData, ByVal dac As CmmTekiyogakuJokoGuideDac, ByVal userContext As Framework.Data.UserContextData)

			' Unlike the batch path, this merges into the whole dataset found by id rather than
			' its Tables(0), and runs its own query through SelectInfo2 with the full userContext.
			' It is called before the batch, so a failure here stops SelectData before any batch
			' SQL is sent.
			resultData.FindDataset(dac.TypeDataSetId).Merge(dac.SelectInfo2(userContext, userContext.SubSystemVersion, Nothing, Nothing, userContext.SubSystemVersion))

		End Sub


#End Region

		Private Sub RemoveZeiritsuData(result As HtsShinkokushoInputData)

			' Codes are gathered from every loaded HtsC06 row. Duplicates do no harm because the
			' list is only used with Contains. With no HtsC06 rows, the list holds just the "00"
			' added below.
			Dim c06TodofukenCodeList As List(Of String) = result.HtsC06Data.M_HtsC06.AsEnumerable.Select(Function(row) row.TodofukenCode).ToList
			Dim c20ShikuchosonCodeList As List(Of String) = result.HtsC20MeisaiData.M_HtsC20Meisai.AsEnumerable.Select(Function(row) row.ShikuchosonCode).ToList
			' The fixed codes "00" and "000000" keep rows carrying them in every filtered table,
			' even when no return row uses them. For example, HtsC06 codes {"13"} give the keep
			' list {"13","00"}; KenHojin rows with "13" or "00" stay, and a row with "27" is
			' removed.
			c06TodofukenCodeList.Add("00")
			c20ShikuchosonCodeList.Add("000000")

			With result
				'CmmZeiritsuShiHojin
				Dim wkCmmZeiritsuShiHojinData As New List(Of CmmZeiritsuShiHojinData.M_CmmZeiritsuShiHojinRow)
				' Rows to drop are copied into a list with ToList before any removal. Removing
				' rows from the table while the Where query is still enumerating it would break
				' that enumeration.
				wkCmmZeiritsuShiHojinData = (.CmmZeiritsuShiHojinData.M_CmmZeiritsuShiHojin.Where(Function(row) c20ShikuchosonCodeList.Contains(row.ShikuchosonCode) = False)).ToList
				' The typed Remove…Row method takes the row out of the table outright rather than
				' marking it deleted.
				wkCmmZeiritsuShiHojinData.ForEach(Sub(row) .CmmZeiritsuShiHojinData.M_CmmZeiritsuShiHojin.RemoveM_CmmZeiritsuShiHojinRow(row))

				'CmmZeiritsuShiKinto
				Dim wkCmmZeiritsuShiKintoData As New List(Of CmmZeiritsuShiKintoData.M_CmmZeiritsuShiKintoRow)
				' ShiKinto uses the same ShikuchosonCode keep list as ShiHojin.
				wkCmmZeiritsuShiKintoData = (.CmmZeiritsuShiKintoData.M_CmmZeiritsuShiKinto.Where(Function(row) c20ShikuchosonCodeList.Contains(row.ShikuchosonCode) = False)).ToList
				wkCmmZeiritsuShiKintoData.ForEach(Sub(row) .CmmZeiritsuShiKintoData.M_CmmZeiritsuShiKinto.RemoveM_CmmZeiritsuShiKintoRow(row))

				'CmmZeiritsuKenHojin
				Dim wkCmmZeiritsuKenHojinData As New List(Of CmmZeiritsuKenHojinData.M_CmmZeiritsuKenHojinRow)
				wkCmmZeiritsuKenHojinData = (.CmmZeiritsuKenHojinData.M_CmmZeiritsuKenHojin.Where(Function(row) c06TodofukenCodeList.Contains(row.TodofukenCode) = False)).ToList
				wkCmmZeiritsuKenHojinData.ForEach(Sub(row) .CmmZeiritsuKenHojinData.M_CmmZeiritsuKenHojin.RemoveM_CmmZeiritsuKenHojinRow(row))

				'CmmZeiritsuKenKinto
				Dim wkCmmZeiritsuKenKintoData As New List(Of CmmZeiritsuKenKintoData.M_CmmZeiritsuKenKintoRow)
				wkCmmZeiritsuKenKintoData = (.CmmZeiritsuKenKintoData.M_CmmZeiritsuKenKinto.Where(Function(row) c06TodofukenCodeList.Contains(row.TodofukenCode) = False)).ToList
				wkCmmZeiritsuKenKintoData.ForEach(Sub(row) .CmmZeiritsuKenKintoData.M_CmmZeiritsuKenKinto.RemoveM_CmmZeiritsuKenKintoRow(row))

				'CmmZeiritsuGaikeiGai
				Dim wkCmmZeiritsuGaikeiGaiData As New List(Of CmmZeiritsuGaikeiGaiData.M_CmmZeiritsuGaikeiGaiRow)
				wkCmmZeiritsuGaikeiGaiData = (.CmmZeiritsuGaikeiGaiData.M_CmmZeiritsuGaikeiGai.Where(Function(row) c06TodofukenCodeList.Contains(row.TodofukenCode) = False)).ToList
				wkCmmZeiritsuGaikeiGaiData.ForEach(Sub(row) .CmmZeiritsuGaikeiGaiData.M_CmmZeiritsuGaikeiGai.RemoveM_CmmZeiritsuGaikeiGaiRow(row))

				'CmmZeiritsuGaikei
				Dim wkCmmZeiritsuGaikeiData As New List(Of CmmZeiritsuGaikeiData.M_CmmZeiritsuGaikeiRow)
				wkCmmZeiritsuGaikeiData = (.CmmZeiritsuGaikeiData.M_CmmZeiritsuGaikei.Where(Function(row) c06TodofukenCodeList.Contains(row.TodofukenCode) = False)).ToList
				wkCmmZeiritsuGaikeiData.ForEach(Sub(row) .CmmZeiritsuGaikeiData.M_CmmZeiritsuGaikei.RemoveM_CmmZeiritsuGaikeiRow(row))

			End With

		End Sub

#Region "DeleteInsert"
		''' <summary>
		''' 申告書・入力処理EdModeのデータベースにデータを登録・更新する
		''' </summary>
		''' <param name="htsGetResult"></param>
		''' <remarks></remarks>
		Public Function DeleteInsertData(ByVal userContext As UserContextData, ByVal htsGetResult As HtsShinkokushoInputData) As HtsShinkokushoInputData

			' Declared outside the outer Try so both Finally blocks can reach it. It stays Nothing
			' if Connection.Create fails, and each Finally checks for that.
			Dim con As SqlConnection = Nothing

			Try

				' A connection and transaction owned by this method let every DeleteInfo and
				' InsertInfo below share the same unit of work.
				con = Connection.Create("Pap05DB")
				' コネクションオープン
				con.Open()

				' A SqlException from Create, Open or BeginTransaction is caught by the outer
				' handler and wrapped. Any other exception type from these steps passes out
				' unwrapped, and the outer Finally still disposes the connection.
				Dim trans As SqlTransaction = con.BeginTransaction()
				' All saves share trans, so the write is all-or-nothing. One failing dac rolls
				' back every delete and insert done before it.
				Try
					'データセットのレコードがある場合のみ実行　'// studyテキストマージ時修正 Ver2.0.0 ADD 2016/01/13
					If 0 < htsGetResult.CmmKomokuGuideData.M_CmmKomokuGuide.Count Then
						' studyテキストマージ時修正 Ver2.0.0 ADD 2016/01/13
						DeleteInsertDataEach(htsGetResult, New CmmKomokuGuideDac(), userContext, con, trans) '// studyテキストマージ時修正 Ver2.0.0 ADD 2016/01/13
					End If

					' Each call runs DeleteInfo with JimushoID and NaibuID and then InsertInfo
					' with the dataset, in the order listed. A dataset that FindDataset cannot
					' find is skipped, but an empty one still triggers DeleteInfo with nothing
					' inserted after it. The CmmKomokuGuide call above is the only one guarded by
					' a row count.
					DeleteInsertDataEach(htsGetResult, New HtsBasicInfoDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsInyoKamokuDac(), userContext, con, trans)
					'2015/2/6 Add

					DeleteInsertDataEach(htsGetResult, New HtsBeppyoRelationDac(), userContext, con, trans)
					'2015/4/8 Add

					DeleteInsertDataEach(htsGetResult, New HtsBeppyoAutoTenkiDac(), userContext, con, trans)
					'2015/8/3
					DeleteInsertDataEach(htsGetResult, New HtsJigyoshoInfoDac(), userContext, con, trans)
					'2015/8/3

					DeleteInsertDataEach(htsGetResult, New HtsB010CommonDac(), userContext, con, trans)
					' This HtsB run follows the same order as the load list in SelectData, so the
					' two can be compared line by line when a dataset is added.
					DeleteInsertDataEach(htsGetResult, New HtsB01Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB02Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB02MeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB03x01Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB04Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB04KasanMeisaiDac(), userContext, con, trans) '2014/8/6 追加
					DeleteInsertDataEach(htsGetResult, New HtsB04GenzanMeisaiDac(), userContext, con, trans) '2014/8/6 追加
					DeleteInsertDataEach(htsGetResult, New HtsB05x01Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB05x01MeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB05x01fDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB05x01fMeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB05x02Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB06x01Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB06x01KobetsuMeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB06x01KambenMeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB06x01OtherMeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB06x02Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB06x02KasanMeisaiDac(), userContext, con, trans) '2014/8/6 追加
					DeleteInsertDataEach(htsGetResult, New HtsB06x02GenzanMeisaiDac(), userContext, con, trans) '2014/8/6 追加
					DeleteInsertDataEach(htsGetResult, New HtsB06x02x02Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB06x03Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB06x03MeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB06x03fx01Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB06x03fx01MeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB06x04Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB06x04MeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB06x07Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB06x09Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB06x10Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB06x11Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB06x11xUriageMeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB06x11xShikenMeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB06x12Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB06x12Meisai2Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB06x15Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB06x15MeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB06x23Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB06x23MeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB06x24Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB06x24f1Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB06x24f1MeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsTokubetsuKojoMeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsChokaKoseigakuMeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB07x01Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB07x01MeisaiDac(), userContext, con, trans)
					'2015/4/14 テキスト・ファイルマージ 追加
					DeleteInsertDataEach(htsGetResult, New HtsB07x03Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB07x03MeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB07x04Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB07x04MeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB08x01Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB08x01RenketsuMeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB08x01KankeiMeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB08x01OtherMeisaiDac(), userContext, con, trans)
					'2020/04/28 单票画面拡張：規則性に従うため、ここ修正して追加 5919
					DeleteInsertDataEach(htsGetResult, New HtsB08x01HishihaiMeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB10x08Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB10x08MeisaiDac(), userContext, con, trans)
					'Del 2011/04/19 テキスト保存処理見直し
					DeleteInsertDataEach(htsGetResult, New HtsB11x01Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB11x01MeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB11x01x02Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB11x01x02MeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB11x02Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB14x02Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB14x02MeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB14x06Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB14x06MeisaiDac(), userContext, con, trans)
					'2015/4/14 テキスト・ファイルマージ 追加
					DeleteInsertDataEach(htsGetResult, New HtsB14x09Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB15Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB15MeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB16x01Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB16x01MeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB16x02Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB16x02MeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB16x04Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB16x04MeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB16x06Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB16x06KintoMeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB16x06IchijiMeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB16x07Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB16x07MeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB16x08Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB16x10Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsB16x10MeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsKampuSeikyushoDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsSaigaiKampuSeikyuCommonDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsSaigaiKampuSeikyuDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsSaigaiKessonDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsSaigaiSonkinDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsSaigaiSonkinMeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsSaigaiSonshitsuDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsSaigaiSonshitsuMeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsSaigaiEkikinDac(), userContext, con, trans) '2013/05/14 廃止 2018/01/09 復活
					DeleteInsertDataEach(htsGetResult, New HtsSaigaiEkikinMeisaiDac(), userContext, con, trans) '2013/05/14 廃止 2018/01/09 復活

					'2019/07/08 追加
					DeleteInsertDataEach(htsGetResult, New HtsChihoBasicInfoDac(), userContext, con, trans)
					' The HtsC block mostly follows the SelectData order. The exceptions are
					' HtsC06x05x06x03, saved after the C06x05x05 Shiharai detail, and
					' HtsY06x04x03, saved before the Yotei tables.
					DeleteInsertDataEach(htsGetResult, New HtsC06Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC06Sono2Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC06x02x05Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC06x02x05MeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC06x04x03Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC06x05Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC06x05x02Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC06x05x02x02Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC06x05x02x03Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC06x05x02x04Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC06x05x02x04ZenkiMeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC06x05x02x04ToukiMeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC06x05x03Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC06x05x03MeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC06x05x03x02Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC06x05x03x02HihakenMeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC06x05x03x02HakenMeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC06x05x04Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC06x05x04ShiharaiMeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC06x05x04UketoriMeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC06x05x05Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC06x05x05UketoriMeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC06x05x05ShiharaiMeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC06x05x06x03Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC06x06Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC06x06ShunyuMeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC06x06KojoMeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC06x09Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC06x09MeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC06x11Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC06x11MeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC06x14Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC07x02Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC07x02MeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC07x02Sono1MeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC07x02Sono2MeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC07x02x01Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC07x02x01MeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC07x02x02Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC07x02x02MeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC10Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC10xSeizoDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC10xHiSeizoDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC20MeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC20JigyoshoMeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC22x02Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC22x02MeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsY06x04x03Dac(), userContext, con, trans)
					'2020/06/8 Y01昇順ソート用に追加
					DeleteInsertDataEach(htsGetResult, New HtsYoteiDofukenDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsYoteiDofukenSono2Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsYoteiDofukenSono2JiyoDac(), userContext, con, trans)

					DeleteInsertDataEach(htsGetResult, New HtsC20x03Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC20x03MeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC20x04MeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC20x04x02Dac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsC20x04x02MeisaiDac(), userContext, con, trans)

					DeleteInsertDataEach(htsGetResult, New HtsIryoHojinKeisanshoDac(), userContext, con, trans)
					'2019/07/08 以上に追加

					DeleteInsertDataEach(htsGetResult, New HtsNoufuListDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsNoufuListMeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsJigyoListDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsJigyoListMeisaiDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsShityoListDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsShityoListMeisaiDac(), userContext, con, trans)

					' HtsZeiritsu tables are written back here. The CmmZeiritsu tables that
					' SelectData loads and trims are not.
					DeleteInsertDataEach(htsGetResult, New HtsZeiritsuShiChosonDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsZeiritsuTodofukenDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsZeiritsuJigyoDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsZeiritsuJigyoGHDac(), userContext, con, trans)

					' 摘要データセット
					DeleteInsertDataEach(htsGetResult, New HtsTekiyogakuMeisaiKyotsuDac(), userContext, con, trans)
					DeleteInsertDataEach(htsGetResult, New HtsTekiyogakuMeisaiMeisaiDac(), userContext, con, trans)

					' Commit happens only after every dac has run. The method then returns the
					' same htsGetResult instance the caller passed in.
					trans.Commit()
					Return htsGetResult
				Catch ex As Exception
					' Rolls back before wrapping, so a failure part way through leaves the stored
					' data as it was before the call.
					trans.Rollback()
					'MOD 2012/05/24 PAP-H-K-F0001-0004
					Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
				Finally
					' Runs on success and on failure alike, including after the Return above. The
					' outer Finally then disposes the same connection, and SqlConnection allows
					' Dispose after Close.
					If Not con Is Nothing Then
						con.Close()
					End If
				End Try

			Catch ex As SqlException
				'MOD 2012/05/24 PAP-H-K-F0001-0004
				Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
			Finally
				' Disposes the connection even when Connection.Create or Open failed. The Catch
				' SqlException above only sees errors from that setup, because the inner handler
				' has already turned later ones into Pap05DBException.
				If Not con Is Nothing Then
					con.Dispose()
				End If
			End Try

		End Function


		'コモンを分割のため、Commonデータ登録削除処理をまとめる。　'☆2013/01/24 追加
		Private Sub DeleteInsertDataEach(ByVal resultData As HtsShinkokushoInputData,
										ByVal dac As IHtsDac,
										ByVal userContext As Framework.Data.UserContextData,
										ByVal con As SqlConnection,
										ByVal trans As SqlTransaction)

			' Looks up the dataset by the dac's TypeDataSetId. Nothing means the result carries no
			' such dataset, and neither DeleteInfo nor InsertInfo runs for it.
			Dim data As DataSet = resultData.FindDataset(dac.TypeDataSetId)

			If data IsNot Nothing Then

				' DeleteInfo receives only JimushoID and NaibuID, not the rows, so what it removes
				' is set by those two values rather than by what the dataset contains. It runs
				' even when the dataset holds no rows.
				dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, userContext.SubSystemVersion)

				' InsertInfo gets the whole dataset plus SubSystemVersion and the current user's
				' UserID. An exception here propagates to DeleteInsertData, which also rolls back
				' the delete just done.
				dac.InsertInfo(data, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
			End If

		End Sub

		'コモンを分割のため、Commonデータ登録削除処理をまとめる。　'1013　範囲見直し '☆2013/01/24 追加
		Private Sub DeleteInsertDataEach(ByVal resultData As HtsShinkokushoInputData,
										ByVal dac As CmmTekiyogakuJokoGuideDac,
										ByVal userContext As Framework.Data.UserContextData,
										ByVal con As SqlConnection,
										ByVal trans As SqlTransaction)

			' Same steps as the IHtsDac overload. A call whose argument is typed
			' CmmTekiyogakuJokoGuideDac binds to this overload through VB overload resolution.
			Dim data As DataSet = resultData.FindDataset(dac.TypeDataSetId)

			If data IsNot Nothing Then

				' DeleteInfo2 takes the whole userContext instead of the two IDs, with
				' SubSystemVersion passed in two positions. This mirrors how SelectDataEach calls
				' SelectInfo2 when loading the same dataset.
				dac.DeleteInfo2(userContext, userContext.SubSystemVersion, con, trans, userContext.SubSystemVersion)

				' The insert uses the same InsertInfo call as the IHtsDac overload, on the shared
				' connection and transaction.
				dac.InsertInfo(data, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
			End If

		End Sub


#End Region

	End Class

End Namespace
