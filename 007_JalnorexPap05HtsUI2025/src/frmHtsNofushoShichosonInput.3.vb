' Runs the NofushoShichosonCalc calculation for this form and writes its results back.
' SetSheetToData runs first, then the form's typed tables in HtsNofushoOutputData are merged into
' one untyped DataSet, which goes to the gateway's NofushoShichosonCalc together with UserContext.
' Each table that is sent, except the CmmKomonsakiInfo table and the seven rate tables, is then
' emptied and refilled by copying values from the same-named table in the returned DataSet.
' SetDataToSheet runs only after every table has been refilled. Nothing here catches exceptions,
' so any failure reaches the caller.
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsNofushoShichosonInput
	Inherits frmHtsTreePageBase2

#Region " 表示・設定用メソッド "
	''' <summary>
	''' Hts納付書計算処理
	''' </summary>
	''' <remarks></remarks>
	Private Sub HtsNofushoShichosonCalc()
		'使用ロジック
		With New Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsNofushoCalcLogicGW

			'戻り値
			Dim prmOutputData As New DataSet

			'データセット作成
			Dim prmInputData As New DataSet
			' SetSheetToData runs before any table is merged, so the input reflects the state of
			' HtsNofushoOutputData after it returns; merging above this call would send the tables
			' as they stood before it ran.
			Call SetSheetToData()

			'情報クリア
			prmInputData.Clear()
			prmOutputData.Clear()

			' 入力データ設定
			prmInputData.Merge(HtsNofushoOutputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo)					' 顧問先情報
			' HtsBasicInfo is both input and output: it is sent here, and once the call returns
			' the local table is cleared and refilled from the returned copy, so the calculation's
			' version replaces the form's.
			prmInputData.Merge(HtsNofushoOutputData.HtsBasicInfoData.M_HtsBasicInfo)							' HTS基本情報
			prmInputData.Merge(HtsNofushoOutputData.HtsInyoKamokuData.M_HtsInyoKamoku)						    ' HTS引用項目
			' Merge with a table this DataSet does not hold yet adds a table with the same name
			' and schema and copies the rows into it, so prmInputData owns its own rows and
			' nothing done to the input touches the local typed tables.
			prmInputData.Merge(HtsNofushoOutputData.HtsBeppyoRelationData.M_HtsBeppyoRelation)					' 別表関係条文テーブル
			prmInputData.Merge(HtsNofushoOutputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki)						' 別表自動転記テーブル
			' The returned tables are later found by name, so each source table needs a distinct
			' TableName; two sources with the same name would be merged into one table here.
			prmInputData.Merge(HtsNofushoOutputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo)							' 事業所情報テーブル
			prmInputData.Merge(HtsNofushoOutputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo)							' HTS地方税基本情報テーブル
			' From here down to C06x14 the form-6 tables are sent as a main table followed by its
			' Meisai tables; each is copied back below by a loop of its own, in this same order.
			prmInputData.Merge(HtsNofushoOutputData.HtsC06xData.M_HtsC06)                                       ' HTS第6号様式
			prmInputData.Merge(HtsNofushoOutputData.HtsC06Sono2Data.M_HtsC06Sono2)                                       ' HTS第6号様式その2
			prmInputData.Merge(HtsNofushoOutputData.HtsC06x02x05Data.M_HtsC06x02x05)                                       ' HTS第6号様式別表第２（五）
			prmInputData.Merge(HtsNofushoOutputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai)                                       ' HTS第6号様式別表第２（五）明細
			prmInputData.Merge(HtsNofushoOutputData.HtsC06x04x03xData.M_HtsC06x04x03)                                       ' HTS第6号様式別表第４（三）
			prmInputData.Merge(HtsNofushoOutputData.HtsC06x05xData.M_HtsC06x05)                                       ' HTS第6号様式別表第５
			prmInputData.Merge(HtsNofushoOutputData.HtsC06x05x02xData.M_HtsC06x05x02)                                       ' HTS第6号様式別表第５（二）
			prmInputData.Merge(HtsNofushoOutputData.HtsC06x05x02x02xData.M_HtsC06x05x02x02)                                       ' HTS第6号様式別表第５（二）二
			prmInputData.Merge(HtsNofushoOutputData.HtsC06x05x02x03xData.M_HtsC06x05x02x03)                                       ' HTS第6号様式別表第５（二）(三)
			prmInputData.Merge(HtsNofushoOutputData.HtsC06x05x02x04xData.M_HtsC06x05x02x04)                                       ' HTS第6号様式別表第５（二）(四)
			' The Zenki and Touki detail tables go out as two separate tables and come back as two
			' separate tables, each refreshed by its own loop.
			prmInputData.Merge(HtsNofushoOutputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai)                                       ' HTS第6号様式別表第５（二）(四)前期
			prmInputData.Merge(HtsNofushoOutputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai)                                       ' HTS第6号様式別表第５（二）(四)当期
			prmInputData.Merge(HtsNofushoOutputData.HtsC06x05x03xData.M_HtsC06x05x03)                                       ' HTS第6号様式別表第５（三）
			prmInputData.Merge(HtsNofushoOutputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai)                                       ' HTS第6号様式別表第５（三）明細
			prmInputData.Merge(HtsNofushoOutputData.HtsC06x05x03x02xData.M_HtsC06x05x03x02)                                       ' HTS第6号様式別表第５（三）二
			prmInputData.Merge(HtsNofushoOutputData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai)                                       ' HTS第6号様式別表第５（三）二控除被課税標準額明細
			prmInputData.Merge(HtsNofushoOutputData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai)                                       ' HTS第6号様式別表第５（三）二派遣明細
			prmInputData.Merge(HtsNofushoOutputData.HtsC06x05x04xData.M_HtsC06x05x04)                                       ' HTS第6号様式別表第５（四）
			prmInputData.Merge(HtsNofushoOutputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai)                                       ' HTS第6号様式別表第５（四）支払手数料明細
			prmInputData.Merge(HtsNofushoOutputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai)                                       ' HTS第6号様式別表第５（四）受取手数料明細
			prmInputData.Merge(HtsNofushoOutputData.HtsC06x05x05xData.M_HtsC06x05x05)                                       ' HTS第6号様式別表第５（五）
			prmInputData.Merge(HtsNofushoOutputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai)                                       ' HTS第6号様式別表第５（五）受取明細
			prmInputData.Merge(HtsNofushoOutputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai)                                       ' HTS第6号様式別表第５（五）支払明細
			prmInputData.Merge(HtsNofushoOutputData.HtsC06x06Data.M_HtsC06x06)                                       ' HTS第6号様式別表第６
			prmInputData.Merge(HtsNofushoOutputData.HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisai)                                       ' HTS第6号様式別表第６収入明細
			prmInputData.Merge(HtsNofushoOutputData.HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisai)                                       ' HTS第6号様式別表第６控除明細
			prmInputData.Merge(HtsNofushoOutputData.HtsC06x09xData.M_HtsC06x09)                                       ' HTS第6号様式別表第９
			prmInputData.Merge(HtsNofushoOutputData.HtsC06x09MeisaiData.M_HtsC06x09Meisai)                                       ' HTS第6号様式別表第９明細
			prmInputData.Merge(HtsNofushoOutputData.HtsC06x11xData.M_HtsC06x11)                                       ' HTS第6号様式別表第１１
			prmInputData.Merge(HtsNofushoOutputData.HtsC06x11MeisaiData.M_HtsC06x11Meisai)                                       ' HTS第6号様式別表第１１明細
			prmInputData.Merge(HtsNofushoOutputData.HtsC06x14xData.M_HtsC06x14)                                       ' HTS第6号様式別表第１４
			' The C07x02 group starts here; its eight tables are read back below in the same order
			' in which they are merged here.
			prmInputData.Merge(HtsNofushoOutputData.HtsC07x02Data.M_HtsC07x02)                                       ' HTS第７号様式別表第２
			prmInputData.Merge(HtsNofushoOutputData.HtsC07x02MeisaiData.M_HtsC07x02Meisai)                                       ' HTS第７号様式別表第２-集計
			prmInputData.Merge(HtsNofushoOutputData.HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai)                                       ' HTS第７号様式別表第２-その他の一
			prmInputData.Merge(HtsNofushoOutputData.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai)                                       ' HTS第７号様式別表第２-その他の二
			prmInputData.Merge(HtsNofushoOutputData.HtsC07x02x01Data.M_HtsC07x02x01)                                       ' HTS第７号様式別表第２（一）
			prmInputData.Merge(HtsNofushoOutputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai)                                       ' HTS第７号様式別表第２（一）-明細
			prmInputData.Merge(HtsNofushoOutputData.HtsC07x02x02Data.M_HtsC07x02x02)                                       ' HTS第７号様式別表第２（二）
			prmInputData.Merge(HtsNofushoOutputData.HtsC07x02x02MeisaiData.M_HtsC07x02x02Meisai)                                       ' HTS第７号様式別表第２（二）-明細
			prmInputData.Merge(HtsNofushoOutputData.HtsC10xData.M_HtsC10)                                       ' HTS第10号様式別表
			prmInputData.Merge(HtsNofushoOutputData.HtsC10xSeizoData.M_HtsC10xSeizo)                                       ' HTS第10号様式別表製造用
			prmInputData.Merge(HtsNofushoOutputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo)                                       ' HTS第10号様式別表非製造用
			' C20Meisai and C20JigyoshoMeisai are sent here, apart from the C20x03 and C20x04
			' tables further down; the read-back keeps this same split order.
			prmInputData.Merge(HtsNofushoOutputData.HtsC20MeisaiData.M_HtsC20Meisai)                                       ' HTS第20号様式明細
			prmInputData.Merge(HtsNofushoOutputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai)                                       ' HTS第20号様式別表明細
			prmInputData.Merge(HtsNofushoOutputData.HtsC22x02xData.M_HtsC22x02)                                       ' HTS第22号様式（二）
			prmInputData.Merge(HtsNofushoOutputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai)                                       ' HTS第22号様式（二）明細
			' The three Yotei tables are sent together and later copied back as a group, with each
			' table cleared on its own before it is refilled.
			prmInputData.Merge(HtsNofushoOutputData.HtsYoteiDofukenData.M_HtsYoteiDofuken)                                       ' HTS予定道府県テーブル
			prmInputData.Merge(HtsNofushoOutputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2)										' HTS予定道府県その2テーブル
			prmInputData.Merge(HtsNofushoOutputData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo)										' HTS予定道府県その2事由テーブル
			prmInputData.Merge(HtsNofushoOutputData.HtsC20x03xData.M_HtsC20x03)										' HTS第20号様式(三)
			prmInputData.Merge(HtsNofushoOutputData.HtsC20x03xMeisaiData.M_HtsC20x03Meisai)										' HTS第20号様式(三)明細
			prmInputData.Merge(HtsNofushoOutputData.HtsC20x04MeisaiData.M_HtsC20x04Meisai)										' HTS第20号様式（四）明細
			prmInputData.Merge(HtsNofushoOutputData.HtsC20x04x02Data.M_HtsC20x04x02)										' HTS第20号様式（四）（二）
			prmInputData.Merge(HtsNofushoOutputData.HtsC20x04x02MeisaiData.M_HtsC20x04x02Meisai)										' HTS第20号様式（四）（二）明細
			prmInputData.Merge(HtsNofushoOutputData.HtsY06x04x03xData.M_HtsY06x04x03)										' HTS予導第６号様式別表第四（三）
			' HtsIryoHojinKeisansho is the last table that is also read back; every table merged
			' after it is input only.
			prmInputData.Merge(HtsNofushoOutputData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho)										' HTS医療法人計算書
			' Each of the seven rate tables goes through Copy(), which builds a separate table
			' with the same schema and rows, before Merge copies it in. None of them is read back
			' below, so this method leaves the form's rate tables as they were.
			prmInputData.Merge(HtsNofushoOutputData.CmmZeiritsuShiHojinData.M_CmmZeiritsuShiHojin.Copy())
			prmInputData.Merge(HtsNofushoOutputData.CmmZeiritsuShiKintoData.M_CmmZeiritsuShiKinto.Copy())
			prmInputData.Merge(HtsNofushoOutputData.CmmZeiritsuKenHojinData.M_CmmZeiritsuKenHojin.Copy())
			prmInputData.Merge(HtsNofushoOutputData.CmmZeiritsuKenKintoData.M_CmmZeiritsuKenKinto.Copy())
			prmInputData.Merge(HtsNofushoOutputData.CmmZeiritsuTokubetsukuKintoData.M_CmmZeiritsuTokubetsukuKinto.Copy())
			prmInputData.Merge(HtsNofushoOutputData.CmmZeiritsuGaikeiGaiData.M_CmmZeiritsuGaikeiGai.Copy())
			' Like these rate tables, the CmmKomonsakiInfo table merged at the top is input only;
			' its local rows keep their pre-call contents.
			prmInputData.Merge(HtsNofushoOutputData.CmmZeiritsuGaikeiData.M_CmmZeiritsuGaikei.Copy())

			'計算処理実行
			prmOutputData = .NofushoShichosonCalc(UserContext, prmInputData)

			' 基本情報クリア
			HtsNofushoOutputData.HtsBasicInfoData.M_HtsBasicInfo.Clear()
			' 出力データ設定
			Dim Y As Integer
			' The first Clear, just above, comes only after the gateway call returns, so an
			' exception from that call leaves every local table unchanged. With 3 returned rows
			' the loop runs Y = 0, 1, 2; with none it runs 0 To -1, which is zero passes, and the
			' local table stays empty.
			For Y = 0 To prmOutputData.Tables("M_HtsBasicInfo").Rows.Count - 1
				Dim htsbasicinfoRow As HtsBasicInfoData.M_HtsBasicInfoRow
				' NewM_HtsBasicInfoRow builds a detached row with the local table's schema and
				' column defaults; the row joins the table only at Rows.Add.
				htsbasicinfoRow = HtsNofushoOutputData.HtsBasicInfoData.M_HtsBasicInfo.NewM_HtsBasicInfoRow()
				' ItemArray copies values by column position, not by name, so the returned table's
				' columns must be in the same order as the local table's. The CType needs the
				' returned row to be a typed M_HtsBasicInfoRow; a plain DataRow makes it throw
				' InvalidCastException.
				htsbasicinfoRow.ItemArray = CType(prmOutputData.Tables("M_HtsBasicInfo").Rows(Y), HtsBasicInfoData.M_HtsBasicInfoRow).ItemArray
				' The row is added with RowState Added, whatever its state in the returned table,
				' so change tracking on the local table treats every refreshed row as new.
				HtsNofushoOutputData.HtsBasicInfoData.M_HtsBasicInfo.Rows.Add(htsbasicinfoRow)
			Next

			' 引用項目クリア
			HtsNofushoOutputData.HtsInyoKamokuData.M_HtsInyoKamoku.Clear()
			' 出力データ設定
			Dim i2 As Integer
			' Tables("M_HtsInyoKamoku") is looked up by name in the returned DataSet; if no table
			' has that name the indexer yields Nothing and .Rows throws, after the tables above
			' have already been refreshed.
			For i2 = 0 To prmOutputData.Tables("M_HtsInyoKamoku").Rows.Count - 1
				Dim hkom201r As HtsInyoKamokuData.M_HtsInyoKamokuRow
				hkom201r = HtsNofushoOutputData.HtsInyoKamokuData.M_HtsInyoKamoku.NewM_HtsInyoKamokuRow()
				' Only the values cross over; the returned row object is never added itself, which
				' avoids the exception Rows.Add raises for a row that already belongs to another
				' table.
				hkom201r.ItemArray = CType(prmOutputData.Tables("M_HtsInyoKamoku").Rows(i2), HtsInyoKamokuData.M_HtsInyoKamokuRow).ItemArray
				HtsNofushoOutputData.HtsInyoKamokuData.M_HtsInyoKamoku.Rows.Add(hkom201r)
			Next


			' 別表関係条文テーブルクリア
			HtsNofushoOutputData.HtsBeppyoRelationData.M_HtsBeppyoRelation.Clear()
			' 別表関係条文テーブル出力
			Dim iBeppyoRelation As Integer
			' In VB the For bound is evaluated once on entry, and the loop adds rows only to the
			' local table, so the source count stays fixed while the copy runs.
			For iBeppyoRelation = 0 To prmOutputData.Tables("M_HtsBeppyoRelation").Rows.Count - 1
				Dim LRow As HtsBeppyoRelationData.M_HtsBeppyoRelationRow
				' LRow is declared inside each loop body, so later blocks can reuse the name with
				' a different row type; the index variables sit at method scope, so each block
				' needs a new one.
				LRow = HtsNofushoOutputData.HtsBeppyoRelationData.M_HtsBeppyoRelation.NewM_HtsBeppyoRelationRow()
				LRow.ItemArray = CType(prmOutputData.Tables("M_HtsBeppyoRelation").Rows(iBeppyoRelation), HtsBeppyoRelationData.M_HtsBeppyoRelationRow).ItemArray
				HtsNofushoOutputData.HtsBeppyoRelationData.M_HtsBeppyoRelation.Rows.Add(LRow)
			Next

			' 別表自動転記テーブルクリア
			HtsNofushoOutputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki.Clear()
			' 別表自動転記テーブル出力
			Dim iBeppyoAutotenki As Integer
			' The local table was cleared just above, so a returned row with the same key as a
			' pre-call row cannot clash on Rows.Add; a key repeated within the returned rows would
			' still fail if the table has a primary key.
			For iBeppyoAutotenki = 0 To prmOutputData.Tables("M_HtsBeppyoAutoTenki").Rows.Count - 1
				Dim LRow As HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow
				LRow = HtsNofushoOutputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki.NewM_HtsBeppyoAutoTenkiRow()
				LRow.ItemArray = CType(prmOutputData.Tables("M_HtsBeppyoAutoTenki").Rows(iBeppyoAutotenki), HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow).ItemArray
				HtsNofushoOutputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki.Rows.Add(LRow)
			Next

			' 事業所情報テーブルクリア
			HtsNofushoOutputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Clear()
			' 事業所情報テーブル出力
			Dim iJigyoshoInfo As Integer
			' JigyoshoInfo rows are replaced wholesale: the local count afterwards equals the
			' returned count, so 5 local rows before the call and 2 returned rows leave exactly 2.
			For iJigyoshoInfo = 0 To prmOutputData.Tables("M_HtsJigyoshoInfo").Rows.Count - 1
				Dim LRow As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow
				LRow = HtsNofushoOutputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.NewM_HtsJigyoshoInfoRow()
				LRow.ItemArray = CType(prmOutputData.Tables("M_HtsJigyoshoInfo").Rows(iJigyoshoInfo), HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow).ItemArray
				HtsNofushoOutputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Rows.Add(LRow)
			Next

			' HTS地方税基本情報テーブル
			HtsNofushoOutputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Clear()
			Dim iChihoBasicinfo As Integer
			' There is no merge by key: local ChihoBasicInfo rows that are missing from the result
			' are dropped, not kept.
			For iChihoBasicinfo = 0 To prmOutputData.Tables("M_HtsChihoBasicInfo").Rows.Count - 1
				Dim LRow As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow
				LRow = HtsNofushoOutputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.NewM_HtsChihoBasicInfoRow()
				LRow.ItemArray = CType(prmOutputData.Tables("M_HtsChihoBasicInfo").Rows(iChihoBasicinfo), HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow).ItemArray
				HtsNofushoOutputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Rows.Add(LRow)
			Next

			' HTS第6号様式
			HtsNofushoOutputData.HtsC06xData.M_HtsC06.Clear()
			' 出力データ設定
			Dim i901 As Integer
			' The form-6 read-back starts here; each block reads one returned table and writes one
			' local table, named by its own string.
			For i901 = 0 To prmOutputData.Tables("M_HtsC06").Rows.Count - 1
				Dim hkom201r As HtsC06Data.M_HtsC06Row
				hkom201r = HtsNofushoOutputData.HtsC06xData.M_HtsC06.NewM_HtsC06Row()
				hkom201r.ItemArray = CType(prmOutputData.Tables("M_HtsC06").Rows(i901), HtsC06Data.M_HtsC06Row).ItemArray
				HtsNofushoOutputData.HtsC06xData.M_HtsC06.Rows.Add(hkom201r)
			Next
			' HTS第6号様式その2
			HtsNofushoOutputData.HtsC06Sono2Data.M_HtsC06Sono2.Clear()
			' 出力データ設定
			Dim isono2 As Integer
			' M_HtsC06Sono2 is fetched as a table of its own in the returned DataSet, separate
			' from M_HtsC06, and it may hold a different number of rows.
			For isono2 = 0 To prmOutputData.Tables("M_HtsC06Sono2").Rows.Count - 1
				Dim hkom201r As HtsC06Sono2Data.M_HtsC06Sono2Row
				hkom201r = HtsNofushoOutputData.HtsC06Sono2Data.M_HtsC06Sono2.NewM_HtsC06Sono2Row()
				hkom201r.ItemArray = CType(prmOutputData.Tables("M_HtsC06Sono2").Rows(isono2), HtsC06Sono2Data.M_HtsC06Sono2Row).ItemArray
				HtsNofushoOutputData.HtsC06Sono2Data.M_HtsC06Sono2.Rows.Add(hkom201r)
			Next
			' HTS第6号様式別表第２（五）
			HtsNofushoOutputData.HtsC06x02x05Data.M_HtsC06x02x05.Clear()
			' 出力データ設定
			Dim i901b As Integer
			' hkom201r names a different row class in each block; within a block the Dim type and
			' the CType target must be the same class, here HtsC06x02x05Data.M_HtsC06x02x05Row.
			For i901b = 0 To prmOutputData.Tables("M_HtsC06x02x05").Rows.Count - 1
				Dim hkom201r As HtsC06x02x05Data.M_HtsC06x02x05Row
				hkom201r = HtsNofushoOutputData.HtsC06x02x05Data.M_HtsC06x02x05.NewM_HtsC06x02x05Row()
				hkom201r.ItemArray = CType(prmOutputData.Tables("M_HtsC06x02x05").Rows(i901b), HtsC06x02x05Data.M_HtsC06x02x05Row).ItemArray
				HtsNofushoOutputData.HtsC06x02x05Data.M_HtsC06x02x05.Rows.Add(hkom201r)
			Next
			' HTS第6号様式別表第２（五）明細
			HtsNofushoOutputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.Clear()
			' 出力データ設定
			Dim i901bm As Integer
			' The Meisai table is copied after its main table, matching the order in which they
			' were sent; this code builds no link between their rows.
			For i901bm = 0 To prmOutputData.Tables("M_HtsC06x02x05Meisai").Rows.Count - 1
				Dim hkom201r As HtsC06x02x05MeisaiData.M_HtsC06x02x05MeisaiRow
				hkom201r = HtsNofushoOutputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.NewM_HtsC06x02x05MeisaiRow()
				hkom201r.ItemArray = CType(prmOutputData.Tables("M_HtsC06x02x05Meisai").Rows(i901bm), HtsC06x02x05MeisaiData.M_HtsC06x02x05MeisaiRow).ItemArray
				HtsNofushoOutputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.Rows.Add(hkom201r)
			Next
			' HTS第6号様式別表第４（三）
			HtsNofushoOutputData.HtsC06x04x03xData.M_HtsC06x04x03.Clear()
			' 出力データ設定
			Dim i901c As Integer
			' If the result holds no rows for M_HtsC06x04x03, this loop is skipped and the table
			' stays empty after the Clear, rather than keeping its earlier rows.
			For i901c = 0 To prmOutputData.Tables("M_HtsC06x04x03").Rows.Count - 1
				Dim hkom201r As HtsC06x04x03Data.M_HtsC06x04x03Row
				hkom201r = HtsNofushoOutputData.HtsC06x04x03xData.M_HtsC06x04x03.NewM_HtsC06x04x03Row()
				hkom201r.ItemArray = CType(prmOutputData.Tables("M_HtsC06x04x03").Rows(i901c), HtsC06x04x03Data.M_HtsC06x04x03Row).ItemArray
				HtsNofushoOutputData.HtsC06x04x03xData.M_HtsC06x04x03.Rows.Add(hkom201r)
			Next
			' HTS第6号様式別表第５
			HtsNofushoOutputData.HtsC06x05xData.M_HtsC06x05.Clear()
			' 出力データ設定
			Dim i901d As Integer
			' The table name appears twice in each block, in the loop bound and in the row fetch,
			' and both strings must match or the bound and the rows come from different tables.
			For i901d = 0 To prmOutputData.Tables("M_HtsC06x05").Rows.Count - 1
				Dim hkom201r As HtsC06x05Data.M_HtsC06x05Row
				hkom201r = HtsNofushoOutputData.HtsC06x05xData.M_HtsC06x05.NewM_HtsC06x05Row()
				hkom201r.ItemArray = CType(prmOutputData.Tables("M_HtsC06x05").Rows(i901d), HtsC06x05Data.M_HtsC06x05Row).ItemArray
				HtsNofushoOutputData.HtsC06x05xData.M_HtsC06x05.Rows.Add(hkom201r)
			Next
			' HTS第6号様式別表第５（二）
			HtsNofushoOutputData.HtsC06x05x02xData.M_HtsC06x05x02.Clear()
			' 出力データ設定
			Dim i901dd As Integer
			' x05x02 and its sub-tables x02x02, x02x03 and x02x04 are copied in the order they
			' were sent, each cleared independently just before its loop.
			For i901dd = 0 To prmOutputData.Tables("M_HtsC06x05x02").Rows.Count - 1
				Dim hkom201r As HtsC06x05x02Data.M_HtsC06x05x02Row
				hkom201r = HtsNofushoOutputData.HtsC06x05x02xData.M_HtsC06x05x02.NewM_HtsC06x05x02Row()
				hkom201r.ItemArray = CType(prmOutputData.Tables("M_HtsC06x05x02").Rows(i901dd), HtsC06x05x02Data.M_HtsC06x05x02Row).ItemArray
				HtsNofushoOutputData.HtsC06x05x02xData.M_HtsC06x05x02.Rows.Add(hkom201r)
			Next

			' HTS第6号様式別表第５（二）二
			HtsNofushoOutputData.HtsC06x05x02x02xData.M_HtsC06x05x02x02.Clear()
			' 出力データ設定
			Dim i901e As Integer
			' If the returned M_HtsC06x05x02x02 table has more columns than the local one, the
			' ItemArray assignment throws ArgumentException because the array is longer than the
			' column count.
			For i901e = 0 To prmOutputData.Tables("M_HtsC06x05x02x02").Rows.Count - 1
				Dim hkom201r As HtsC06x05x02x02Data.M_HtsC06x05x02x02Row
				hkom201r = HtsNofushoOutputData.HtsC06x05x02x02xData.M_HtsC06x05x02x02.NewM_HtsC06x05x02x02Row()
				hkom201r.ItemArray = CType(prmOutputData.Tables("M_HtsC06x05x02x02").Rows(i901e), HtsC06x05x02x02Data.M_HtsC06x05x02x02Row).ItemArray
				HtsNofushoOutputData.HtsC06x05x02x02xData.M_HtsC06x05x02x02.Rows.Add(hkom201r)
			Next

			' HTS第6号様式別表第５（二）(三)
			HtsNofushoOutputData.HtsC06x05x02x03xData.M_HtsC06x05x02x03.Clear()
			' 出力データ設定
			Dim i901f As Integer
			' A returned value that cannot be converted to the local column's type makes the
			' ItemArray assignment throw; this table is then left partly filled, and the tables
			' after it keep their pre-call rows.
			For i901f = 0 To prmOutputData.Tables("M_HtsC06x05x02x03").Rows.Count - 1
				Dim hkom201r As HtsC06x05x02x03Data.M_HtsC06x05x02x03Row
				hkom201r = HtsNofushoOutputData.HtsC06x05x02x03xData.M_HtsC06x05x02x03.NewM_HtsC06x05x02x03Row()
				hkom201r.ItemArray = CType(prmOutputData.Tables("M_HtsC06x05x02x03").Rows(i901f), HtsC06x05x02x03Data.M_HtsC06x05x02x03Row).ItemArray
				HtsNofushoOutputData.HtsC06x05x02x03xData.M_HtsC06x05x02x03.Rows.Add(hkom201r)
			Next

			' HTS第6号様式別表第５（二）(四)
			HtsNofushoOutputData.HtsC06x05x02x04xData.M_HtsC06x05x02x04.Clear()
			' 出力データ設定
			Dim i901g As Integer
			' NewM_HtsC06x05x02x04Row fills column defaults first, but ItemArray then overwrites
			' every column it covers, so the defaults survive only where the returned array is
			' shorter.
			For i901g = 0 To prmOutputData.Tables("M_HtsC06x05x02x04").Rows.Count - 1
				Dim hkom201r As HtsC06x05x02x04Data.M_HtsC06x05x02x04Row
				hkom201r = HtsNofushoOutputData.HtsC06x05x02x04xData.M_HtsC06x05x02x04.NewM_HtsC06x05x02x04Row()
				hkom201r.ItemArray = CType(prmOutputData.Tables("M_HtsC06x05x02x04").Rows(i901g), HtsC06x05x02x04Data.M_HtsC06x05x02x04Row).ItemArray
				HtsNofushoOutputData.HtsC06x05x02x04xData.M_HtsC06x05x02x04.Rows.Add(hkom201r)
			Next

			' HTS第6号_別表第５（二）二（四）前期
			HtsNofushoOutputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai.Clear()
			Dim zenkimeisai As Integer
			' Zenki rows are copied before Touki rows; the two tables are filled separately, and
			' nothing here matches a Zenki row to a Touki row.
			For zenkimeisai = 0 To prmOutputData.Tables("M_HtsC06x05x02x04ZenkiMeisai").Rows.Count - 1
				Dim LRow As HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisaiRow
				LRow = HtsNofushoOutputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai.NewM_HtsC06x05x02x04ZenkiMeisaiRow()
				LRow.ItemArray = CType(prmOutputData.Tables("M_HtsC06x05x02x04ZenkiMeisai").Rows(zenkimeisai), HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisaiRow).ItemArray
				HtsNofushoOutputData.HtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai.Rows.Add(LRow)
			Next

			' HTS第6号_別表第５（二）二（四）当期
			HtsNofushoOutputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai.Clear()
			Dim toukimeisai As Integer
			' Touki is cleared and refilled on its own, so a result that has Zenki rows but no
			' Touki rows leaves this table empty.
			For toukimeisai = 0 To prmOutputData.Tables("M_HtsC06x05x02x04ToukiMeisai").Rows.Count - 1
				Dim LRow As HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisaiRow
				LRow = HtsNofushoOutputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai.NewM_HtsC06x05x02x04ToukiMeisaiRow()
				LRow.ItemArray = CType(prmOutputData.Tables("M_HtsC06x05x02x04ToukiMeisai").Rows(toukimeisai), HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisaiRow).ItemArray
				HtsNofushoOutputData.HtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai.Rows.Add(LRow)
			Next
			' HTS第6号様式別表第５（三）
			HtsNofushoOutputData.HtsC06x05x03xData.M_HtsC06x05x03.Clear()
			' 出力データ設定
			Dim i901h As Integer
			' Rows.Count includes rows in the Deleted state, and reading ItemArray from a deleted
			' row throws, so the returned M_HtsC06x05x03 must not contain deleted rows.
			For i901h = 0 To prmOutputData.Tables("M_HtsC06x05x03").Rows.Count - 1
				Dim hkom201r As HtsC06x05x03Data.M_HtsC06x05x03Row
				hkom201r = HtsNofushoOutputData.HtsC06x05x03xData.M_HtsC06x05x03.NewM_HtsC06x05x03Row()
				hkom201r.ItemArray = CType(prmOutputData.Tables("M_HtsC06x05x03").Rows(i901h), HtsC06x05x03Data.M_HtsC06x05x03Row).ItemArray
				HtsNofushoOutputData.HtsC06x05x03xData.M_HtsC06x05x03.Rows.Add(hkom201r)
			Next
			' HTS第6号様式別表第５（三）明細
			HtsNofushoOutputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai.Clear()
			Dim c6x05x03meisai As Integer
			' c6x05x03meisai is only a loop index; any link between these detail rows and
			' M_HtsC06x05x03 rests on the column values copied across.
			For c6x05x03meisai = 0 To prmOutputData.Tables("M_HtsC06x05x03Meisai").Rows.Count - 1
				Dim LRow As HtsC06x05x03MeisaiData.M_HtsC06x05x03MeisaiRow
				LRow = HtsNofushoOutputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai.NewM_HtsC06x05x03MeisaiRow()
				LRow.ItemArray = CType(prmOutputData.Tables("M_HtsC06x05x03Meisai").Rows(c6x05x03meisai), HtsC06x05x03MeisaiData.M_HtsC06x05x03MeisaiRow).ItemArray
				HtsNofushoOutputData.HtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai.Rows.Add(LRow)
			Next
			' HTS第6号様式別表第５（三）二
			HtsNofushoOutputData.HtsC06x05x03x02xData.M_HtsC06x05x03x02.Clear()
			' 出力データ設定
			Dim i901i As Integer
			' The returned x05x03x02 rows keep their order: row i of the result becomes the
			' (i+1)-th row added to the local table, so the first returned row is added first.
			For i901i = 0 To prmOutputData.Tables("M_HtsC06x05x03x02").Rows.Count - 1
				Dim hkom201r As HtsC06x05x03x02Data.M_HtsC06x05x03x02Row
				hkom201r = HtsNofushoOutputData.HtsC06x05x03x02xData.M_HtsC06x05x03x02.NewM_HtsC06x05x03x02Row()
				hkom201r.ItemArray = CType(prmOutputData.Tables("M_HtsC06x05x03x02").Rows(i901i), HtsC06x05x03x02Data.M_HtsC06x05x03x02Row).ItemArray
				HtsNofushoOutputData.HtsC06x05x03x02xData.M_HtsC06x05x03x02.Rows.Add(hkom201r)
			Next

			' HTS第6号様式別表第５（三）二明細被課税標準額明細
			HtsNofushoOutputData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai.Clear()
			Dim meisai_c6x05x03x02 As Integer
			' The Hihaken detail rows are copied by value and keep their order; DBNull values in
			' the returned row are carried over as DBNull.
			For meisai_c6x05x03x02 = 0 To prmOutputData.Tables("M_HtsC06x05x03x02HihakenMeisai").Rows.Count - 1
				Dim LRow As HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisaiRow
				LRow = HtsNofushoOutputData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai.NewM_HtsC06x05x03x02HihakenMeisaiRow()
				LRow.ItemArray = CType(prmOutputData.Tables("M_HtsC06x05x03x02HihakenMeisai").Rows(meisai_c6x05x03x02), HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisaiRow).ItemArray
				HtsNofushoOutputData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai.Rows.Add(LRow)
			Next

			' HTS第6号様式別表第５（三）二明細派遣明細
			HtsNofushoOutputData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai.Clear()
			Dim meisai_c6x05x03x02haken As Integer
			' The Haken detail table is handled separately from Hihaken; an empty Haken result
			' clears it even when Hihaken has rows.
			For meisai_c6x05x03x02haken = 0 To prmOutputData.Tables("M_HtsC06x05x03x02HakenMeisai").Rows.Count - 1
				Dim LRow As HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisaiRow
				LRow = HtsNofushoOutputData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai.NewM_HtsC06x05x03x02HakenMeisaiRow()
				LRow.ItemArray = CType(prmOutputData.Tables("M_HtsC06x05x03x02HakenMeisai").Rows(meisai_c6x05x03x02haken), HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisaiRow).ItemArray
				HtsNofushoOutputData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai.Rows.Add(LRow)
			Next

			' HTS第6号様式別表第５（四）
			HtsNofushoOutputData.HtsC06x05x04xData.M_HtsC06x05x04.Clear()
			' 出力データ設定
			Dim i901j As Integer
			' The x05x04 main table is refilled first, then its Shiharai and Uketori detail
			' tables, matching the order in which they were merged.
			For i901j = 0 To prmOutputData.Tables("M_HtsC06x05x04").Rows.Count - 1
				Dim hkom201r As HtsC06x05x04Data.M_HtsC06x05x04Row
				hkom201r = HtsNofushoOutputData.HtsC06x05x04xData.M_HtsC06x05x04.NewM_HtsC06x05x04Row()
				hkom201r.ItemArray = CType(prmOutputData.Tables("M_HtsC06x05x04").Rows(i901j), HtsC06x05x04Data.M_HtsC06x05x04Row).ItemArray
				HtsNofushoOutputData.HtsC06x05x04xData.M_HtsC06x05x04.Rows.Add(hkom201r)
			Next
			' HTS第6号様式別表第５（四）支払明細
			HtsNofushoOutputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai.Clear()
			Dim c6x05x04shiharaimeisai As Integer
			' Shiharai detail rows replace the local ones entirely; 4 rows returned means exactly
			' 4 local rows afterwards, regardless of how many were sent.
			For c6x05x04shiharaimeisai = 0 To prmOutputData.Tables("M_HtsC06x05x04ShiharaiMeisai").Rows.Count - 1
				Dim LRow As HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisaiRow
				LRow = HtsNofushoOutputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai.NewM_HtsC06x05x04ShiharaiMeisaiRow()
				LRow.ItemArray = CType(prmOutputData.Tables("M_HtsC06x05x04ShiharaiMeisai").Rows(c6x05x04shiharaimeisai), HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisaiRow).ItemArray
				HtsNofushoOutputData.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai.Rows.Add(LRow)
			Next
			' HTS第6号様式別表第５（四）受取明細
			HtsNofushoOutputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai.Clear()
			Dim c6x05x04Uketorimeisai As Integer
			' If the gateway returns M_HtsC06x05x04UketoriMeisai under a different name, Tables()
			' yields Nothing here, and the Shiharai table above has already been replaced.
			For c6x05x04Uketorimeisai = 0 To prmOutputData.Tables("M_HtsC06x05x04UketoriMeisai").Rows.Count - 1
				Dim LRow As HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisaiRow
				LRow = HtsNofushoOutputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai.NewM_HtsC06x05x04UketoriMeisaiRow()
				LRow.ItemArray = CType(prmOutputData.Tables("M_HtsC06x05x04UketoriMeisai").Rows(c6x05x04Uketorimeisai), HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisaiRow).ItemArray
				HtsNofushoOutputData.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai.Rows.Add(LRow)
			Next

			' HTS第6号様式別表第５（五）
			HtsNofushoOutputData.HtsC06x05x05xData.M_HtsC06x05x05.Clear()
			' 出力データ設定
			Dim i901k As Integer
			' x05x05 follows the same clear-then-copy order as x05x04, but its detail tables are
			' read back with Uketori before Shiharai, as they were sent.
			For i901k = 0 To prmOutputData.Tables("M_HtsC06x05x05").Rows.Count - 1
				Dim hkom201r As HtsC06x05x05Data.M_HtsC06x05x05Row
				hkom201r = HtsNofushoOutputData.HtsC06x05x05xData.M_HtsC06x05x05.NewM_HtsC06x05x05Row()
				hkom201r.ItemArray = CType(prmOutputData.Tables("M_HtsC06x05x05").Rows(i901k), HtsC06x05x05Data.M_HtsC06x05x05Row).ItemArray
				HtsNofushoOutputData.HtsC06x05x05xData.M_HtsC06x05x05.Rows.Add(hkom201r)
			Next
			' HTS第6号様式別表第５（五）受取明細
			HtsNofushoOutputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai.Clear()
			Dim c6x05x05uketorimeisai As Integer
			' Each returned row must already be of the typed M_HtsC06x05x05UketoriMeisaiRow class
			' for the CType to succeed.
			For c6x05x05uketorimeisai = 0 To prmOutputData.Tables("M_HtsC06x05x05UketoriMeisai").Rows.Count - 1
				Dim LRow As HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisaiRow
				LRow = HtsNofushoOutputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai.NewM_HtsC06x05x05UketoriMeisaiRow()
				LRow.ItemArray = CType(prmOutputData.Tables("M_HtsC06x05x05UketoriMeisai").Rows(c6x05x05uketorimeisai), HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisaiRow).ItemArray
				HtsNofushoOutputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai.Rows.Add(LRow)
			Next
			' HTS第6号様式別表第５（五）支払明細
			HtsNofushoOutputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai.Clear()
			Dim c6x05x05shiharaimeisai As Integer
			' The Shiharai detail rows for x05x05 come back in their own table, separate from the
			' x05x04 Shiharai table above.
			For c6x05x05shiharaimeisai = 0 To prmOutputData.Tables("M_HtsC06x05x05ShiharaiMeisai").Rows.Count - 1
				Dim LRow As HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisaiRow
				LRow = HtsNofushoOutputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai.NewM_HtsC06x05x05ShiharaiMeisaiRow()
				LRow.ItemArray = CType(prmOutputData.Tables("M_HtsC06x05x05ShiharaiMeisai").Rows(c6x05x05shiharaimeisai), HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisaiRow).ItemArray
				HtsNofushoOutputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai.Rows.Add(LRow)
			Next

			' HTS第6号様式別表第６
			HtsNofushoOutputData.HtsC06x06Data.Clear()
			' 出力データ設定
			Dim i901d_2 As Integer
			' Unlike most blocks, the Clear above runs on the HtsC06x06Data DataSet rather than on
			' M_HtsC06x06, so every table in that DataSet is emptied before M_HtsC06x06 alone is
			' refilled.
			For i901d_2 = 0 To prmOutputData.Tables("M_HtsC06x06").Rows.Count - 1
				Dim hkom201r As HtsC06x06Data.M_HtsC06x06Row
				hkom201r = HtsNofushoOutputData.HtsC06x06Data.M_HtsC06x06.NewM_HtsC06x06Row()
				hkom201r.ItemArray = CType(prmOutputData.Tables("M_HtsC06x06").Rows(i901d_2), HtsC06x06Data.M_HtsC06x06Row).ItemArray
				HtsNofushoOutputData.HtsC06x06Data.M_HtsC06x06.Rows.Add(hkom201r)
			Next

			' HTS第6号様式別表第６収入明細
			HtsNofushoOutputData.HtsC06x06ShunyuMeisaiData.Clear()
			Dim c6x06_shunyu_meisai As Integer
			' The Clear above again runs on the whole HtsC06x06ShunyuMeisaiData DataSet, not only
			' on the M_HtsC06x06ShunyuMeisai table refilled here.
			For c6x06_shunyu_meisai = 0 To prmOutputData.Tables("M_HtsC06x06ShunyuMeisai").Rows.Count - 1
				Dim LRow As HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisaiRow
				LRow = HtsNofushoOutputData.HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisai.NewM_HtsC06x06ShunyuMeisaiRow()
				LRow.ItemArray = CType(prmOutputData.Tables("M_HtsC06x06ShunyuMeisai").Rows(c6x06_shunyu_meisai), HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisaiRow).ItemArray
				HtsNofushoOutputData.HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisai.Rows.Add(LRow)
			Next

			' HTS第6号様式別表第６控除明細
			HtsNofushoOutputData.HtsC06x06KojoMeisaiData.Clear()
			Dim c6x06_kojo_meisai As Integer
			' The KojoMeisai DataSet is likewise cleared as a whole before its one table is
			' refilled from the returned M_HtsC06x06KojoMeisai.
			For c6x06_kojo_meisai = 0 To prmOutputData.Tables("M_HtsC06x06KojoMeisai").Rows.Count - 1
				Dim LRow As HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisaiRow
				LRow = HtsNofushoOutputData.HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisai.NewM_HtsC06x06KojoMeisaiRow()
				LRow.ItemArray = CType(prmOutputData.Tables("M_HtsC06x06KojoMeisai").Rows(c6x06_kojo_meisai), HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisaiRow).ItemArray
				HtsNofushoOutputData.HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisai.Rows.Add(LRow)
			Next

			' HTS第6号様式別表第９
			HtsNofushoOutputData.HtsC06x09xData.M_HtsC06x09.Clear()
			' 出力データ設定
			Dim i901e_2 As Integer
			' From here on the Clear calls go back to the table level, so only M_HtsC06x09 is
			' emptied before it is refilled.
			For i901e_2 = 0 To prmOutputData.Tables("M_HtsC06x09").Rows.Count - 1
				Dim hkom201r As HtsC06x09Data.M_HtsC06x09Row
				hkom201r = HtsNofushoOutputData.HtsC06x09xData.M_HtsC06x09.NewM_HtsC06x09Row()
				hkom201r.ItemArray = CType(prmOutputData.Tables("M_HtsC06x09").Rows(i901e_2), HtsC06x09Data.M_HtsC06x09Row).ItemArray
				HtsNofushoOutputData.HtsC06x09xData.M_HtsC06x09.Rows.Add(hkom201r)
			Next
			' HTS第6号様式別表第９明細
			HtsNofushoOutputData.HtsC06x09MeisaiData.M_HtsC06x09Meisai.Clear()
			Dim c6x09meisai As Integer
			' The x09 detail rows come back with RowState Added, the same as every row copied in
			' this method.
			For c6x09meisai = 0 To prmOutputData.Tables("M_HtsC06x09Meisai").Rows.Count - 1
				Dim LRow As HtsC06x09MeisaiData.M_HtsC06x09MeisaiRow
				LRow = HtsNofushoOutputData.HtsC06x09MeisaiData.M_HtsC06x09Meisai.NewM_HtsC06x09MeisaiRow()
				LRow.ItemArray = CType(prmOutputData.Tables("M_HtsC06x09Meisai").Rows(c6x09meisai), HtsC06x09MeisaiData.M_HtsC06x09MeisaiRow).ItemArray
				HtsNofushoOutputData.HtsC06x09MeisaiData.M_HtsC06x09Meisai.Rows.Add(LRow)
			Next

			' HTS第6号様式別表第１１
			HtsNofushoOutputData.HtsC06x11xData.M_HtsC06x11.Clear()
			' 出力データ設定
			Dim i901j_2 As Integer
			' The x11 main table is refilled before its detail table; an exception in between
			' would leave M_HtsC06x11 new and M_HtsC06x11Meisai still cleared.
			For i901j_2 = 0 To prmOutputData.Tables("M_HtsC06x11").Rows.Count - 1
				Dim hkom201r As HtsC06x11Data.M_HtsC06x11Row
				hkom201r = HtsNofushoOutputData.HtsC06x11xData.M_HtsC06x11.NewM_HtsC06x11Row()
				hkom201r.ItemArray = CType(prmOutputData.Tables("M_HtsC06x11").Rows(i901j_2), HtsC06x11Data.M_HtsC06x11Row).ItemArray
				HtsNofushoOutputData.HtsC06x11xData.M_HtsC06x11.Rows.Add(hkom201r)
			Next
			' HTS第6号様式別表第１１明細
			HtsNofushoOutputData.HtsC06x11MeisaiData.M_HtsC06x11Meisai.Clear()
			Dim c6x11meisai As Integer
			' c6x11meisai counts returned rows from 0; for 2 rows it takes 0 and 1, and Rows(1) is
			' the last row read.
			For c6x11meisai = 0 To prmOutputData.Tables("M_HtsC06x11Meisai").Rows.Count - 1
				Dim LRow As HtsC06x11MeisaiData.M_HtsC06x11MeisaiRow
				LRow = HtsNofushoOutputData.HtsC06x11MeisaiData.M_HtsC06x11Meisai.NewM_HtsC06x11MeisaiRow()
				LRow.ItemArray = CType(prmOutputData.Tables("M_HtsC06x11Meisai").Rows(c6x11meisai), HtsC06x11MeisaiData.M_HtsC06x11MeisaiRow).ItemArray
				HtsNofushoOutputData.HtsC06x11MeisaiData.M_HtsC06x11Meisai.Rows.Add(LRow)
			Next

			' HTS第6号様式別表第１４
			HtsNofushoOutputData.HtsC06x14xData.M_HtsC06x14.Clear()
			' 出力データ設定
			Dim i901l As Integer
			' M_HtsC06x14 has no detail table in this method; it is the last form-6 table copied
			' back.
			For i901l = 0 To prmOutputData.Tables("M_HtsC06x14").Rows.Count - 1
				Dim hkom201r As HtsC06x14Data.M_HtsC06x14Row
				hkom201r = HtsNofushoOutputData.HtsC06x14xData.M_HtsC06x14.NewM_HtsC06x14Row()
				hkom201r.ItemArray = CType(prmOutputData.Tables("M_HtsC06x14").Rows(i901l), HtsC06x14Data.M_HtsC06x14Row).ItemArray
				HtsNofushoOutputData.HtsC06x14xData.M_HtsC06x14.Rows.Add(hkom201r)
			Next

			' HTS第７号様式別表第２のクリア
			HtsNofushoOutputData.HtsC07x02Data.M_HtsC07x02.Clear()
			' HTS第７号様式別表第２の出力データ設定
			Dim i902 As Integer
			' The form-7 read-back starts here and walks the same eight tables merged above;
			' hkom202r serves as the row name throughout this group.
			For i902 = 0 To prmOutputData.Tables("M_HtsC07x02").Rows.Count - 1
				Dim hkom202r As HtsC07x02Data.M_HtsC07x02Row
				hkom202r = HtsNofushoOutputData.HtsC07x02Data.M_HtsC07x02.NewM_HtsC07x02Row()
				hkom202r.ItemArray = CType(prmOutputData.Tables("M_HtsC07x02").Rows(i902), HtsC07x02Data.M_HtsC07x02Row).ItemArray
				HtsNofushoOutputData.HtsC07x02Data.M_HtsC07x02.Rows.Add(hkom202r)
			Next

			' HTS第７号様式別表第２-集計明細のクリア
			HtsNofushoOutputData.HtsC07x02MeisaiData.M_HtsC07x02Meisai.Clear()
			' HTS第７号様式別表第２-集計明細の出力データ設定
			Dim C07x02Meisai As Integer
			' The C07x02 Meisai table is refilled from its own returned table; its rows are not
			' derived here from the C07x02 rows just copied.
			For C07x02Meisai = 0 To prmOutputData.Tables("M_HtsC07x02Meisai").Rows.Count - 1
				Dim hkom202r As HtsC07x02MeisaiData.M_HtsC07x02MeisaiRow
				hkom202r = HtsNofushoOutputData.HtsC07x02MeisaiData.M_HtsC07x02Meisai.NewM_HtsC07x02MeisaiRow()
				hkom202r.ItemArray = CType(prmOutputData.Tables("M_HtsC07x02Meisai").Rows(C07x02Meisai), HtsC07x02MeisaiData.M_HtsC07x02MeisaiRow).ItemArray
				HtsNofushoOutputData.HtsC07x02MeisaiData.M_HtsC07x02Meisai.Rows.Add(hkom202r)
			Next

			' HTS第７号様式別表第２-その他の一明細のクリア
			HtsNofushoOutputData.HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai.Clear()
			' HTS第７号様式別表第２-その他の一明細の出力データ設定
			Dim C07x02Sono1Meisai As Integer
			' The Sono1 detail rows are replaced wholesale, with no comparison against the rows
			' that were sent.
			For C07x02Sono1Meisai = 0 To prmOutputData.Tables("M_HtsC07x02Sono1Meisai").Rows.Count - 1
				Dim hkom202r As HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1MeisaiRow
				hkom202r = HtsNofushoOutputData.HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai.NewM_HtsC07x02Sono1MeisaiRow()
				hkom202r.ItemArray = CType(prmOutputData.Tables("M_HtsC07x02Sono1Meisai").Rows(C07x02Sono1Meisai), HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1MeisaiRow).ItemArray
				HtsNofushoOutputData.HtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai.Rows.Add(hkom202r)
			Next

			' HTS第７号様式別表第２-その他の二明細のクリア
			HtsNofushoOutputData.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai.Clear()
			' HTS第７号様式別表第２-その他の二明細の出力データ設定
			Dim C07x02Sono2Meisai As Integer
			' Sono2 detail rows follow Sono1; an exception here leaves Sono1 already refreshed and
			' this table cleared.
			For C07x02Sono2Meisai = 0 To prmOutputData.Tables("M_HtsC07x02Sono2Meisai").Rows.Count - 1
				Dim hkom202r As HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2MeisaiRow
				hkom202r = HtsNofushoOutputData.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai.NewM_HtsC07x02Sono2MeisaiRow()
				hkom202r.ItemArray = CType(prmOutputData.Tables("M_HtsC07x02Sono2Meisai").Rows(C07x02Sono2Meisai), HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2MeisaiRow).ItemArray
				HtsNofushoOutputData.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai.Rows.Add(hkom202r)
			Next

			' HTS第７号様式別表第２（一）のクリア
			HtsNofushoOutputData.HtsC07x02x01Data.M_HtsC07x02x01.Clear()
			' HTS第７号様式別表第２（一）の出力データ設定
			Dim i902_1 As Integer
			' x02x01 is read from its own returned table, although its rows share the C07x02
			' prefix with the tables above.
			For i902_1 = 0 To prmOutputData.Tables("M_HtsC07x02x01").Rows.Count - 1
				Dim hkom202r As HtsC07x02x01Data.M_HtsC07x02x01Row
				hkom202r = HtsNofushoOutputData.HtsC07x02x01Data.M_HtsC07x02x01.NewM_HtsC07x02x01Row()
				hkom202r.ItemArray = CType(prmOutputData.Tables("M_HtsC07x02x01").Rows(i902_1), HtsC07x02x01Data.M_HtsC07x02x01Row).ItemArray
				HtsNofushoOutputData.HtsC07x02x01Data.M_HtsC07x02x01.Rows.Add(hkom202r)
			Next

			' HTS第７号様式別表第２（一）-明細のクリア
			HtsNofushoOutputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.Clear()
			' HTS第７号様式別表第２（一）-明細の出力データ設定
			Dim i902_1Meisai As Integer
			' The detail table for x02x01 is refilled straight after its main table, in the order
			' they were merged.
			For i902_1Meisai = 0 To prmOutputData.Tables("M_HtsC07x02x01Meisai").Rows.Count - 1
				Dim hkom202r As HtsC07x02x01MeisaiData.M_HtsC07x02x01MeisaiRow
				hkom202r = HtsNofushoOutputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.NewM_HtsC07x02x01MeisaiRow()
				hkom202r.ItemArray = CType(prmOutputData.Tables("M_HtsC07x02x01Meisai").Rows(i902_1Meisai), HtsC07x02x01MeisaiData.M_HtsC07x02x01MeisaiRow).ItemArray
				HtsNofushoOutputData.HtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.Rows.Add(hkom202r)
			Next

			' HTS第７号様式別表第２（二）のクリア
			HtsNofushoOutputData.HtsC07x02x02Data.M_HtsC07x02x02.Clear()
			' HTS第７号様式別表第２（二）の出力データ設定
			Dim i902_2 As Integer
			' The x02x02 main table follows; as in every block, its local row count afterwards is
			' exactly the returned count.
			For i902_2 = 0 To prmOutputData.Tables("M_HtsC07x02x02").Rows.Count - 1
				Dim hkom202r As HtsC07x02x02Data.M_HtsC07x02x02Row
				hkom202r = HtsNofushoOutputData.HtsC07x02x02Data.M_HtsC07x02x02.NewM_HtsC07x02x02Row()
				hkom202r.ItemArray = CType(prmOutputData.Tables("M_HtsC07x02x02").Rows(i902_2), HtsC07x02x02Data.M_HtsC07x02x02Row).ItemArray
				HtsNofushoOutputData.HtsC07x02x02Data.M_HtsC07x02x02.Rows.Add(hkom202r)
			Next

			' HTS第７号様式別表第２（二）-明細のクリア
			HtsNofushoOutputData.HtsC07x02x02MeisaiData.M_HtsC07x02x02Meisai.Clear()
			' HTS第７号様式別表第２（二）-明細の出力データ設定
			Dim i902_2Meisai As Integer
			' The x02x02 detail rows are the last form-7 table copied; nothing in form 7 is left
			' holding pre-call rows once this loop ends.
			For i902_2Meisai = 0 To prmOutputData.Tables("M_HtsC07x02x02Meisai").Rows.Count - 1
				Dim hkom202r As HtsC07x02x02MeisaiData.M_HtsC07x02x02MeisaiRow
				hkom202r = HtsNofushoOutputData.HtsC07x02x02MeisaiData.M_HtsC07x02x02Meisai.NewM_HtsC07x02x02MeisaiRow()
				hkom202r.ItemArray = CType(prmOutputData.Tables("M_HtsC07x02x02Meisai").Rows(i902_2Meisai), HtsC07x02x02MeisaiData.M_HtsC07x02x02MeisaiRow).ItemArray
				HtsNofushoOutputData.HtsC07x02x02MeisaiData.M_HtsC07x02x02Meisai.Rows.Add(hkom202r)
			Next


			' HTS第10号様式別表クリア
			HtsNofushoOutputData.HtsC10xData.M_HtsC10.Clear()
			' HTS第10号様式別表出力データ設定
			Dim I10 As Integer
			' The form-10 tables are refilled next; c10r is reused as a row name for all three,
			' with a different class in each.
			For I10 = 0 To prmOutputData.Tables("M_HtsC10").Rows.Count - 1
				Dim c10r As HtsC10Data.M_HtsC10Row
				c10r = HtsNofushoOutputData.HtsC10xData.M_HtsC10.NewM_HtsC10Row()
				c10r.ItemArray = CType(prmOutputData.Tables("M_HtsC10").Rows(I10), HtsC10Data.M_HtsC10Row).ItemArray
				HtsNofushoOutputData.HtsC10xData.M_HtsC10.Rows.Add(c10r)
			Next

			' HTS第10号様式別表製造用クリア
			HtsNofushoOutputData.HtsC10xSeizoData.M_HtsC10xSeizo.Clear()
			' HTS第10号様式別表製造用出力データ設定
			Dim I10sz As Integer
			' The Seizo table is separate from M_HtsC10 in the returned DataSet and is copied
			' independently.
			For I10sz = 0 To prmOutputData.Tables("M_HtsC10xSeizo").Rows.Count - 1
				Dim c10r As HtsC10xSeizoData.M_HtsC10xSeizoRow
				c10r = HtsNofushoOutputData.HtsC10xSeizoData.M_HtsC10xSeizo.NewM_HtsC10xSeizoRow()
				c10r.ItemArray = CType(prmOutputData.Tables("M_HtsC10xSeizo").Rows(I10sz), HtsC10xSeizoData.M_HtsC10xSeizoRow).ItemArray
				HtsNofushoOutputData.HtsC10xSeizoData.M_HtsC10xSeizo.Rows.Add(c10r)
			Next

			' HTS第10号様式別表非製造用クリア
			HtsNofushoOutputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo.Clear()
			' HTS第10号様式別表非製造用出力データ設定
			Dim I10hi As Integer
			' The HiSeizo table is refilled last in form 10; an empty result leaves it empty, even
			' if M_HtsC10xSeizo has rows.
			For I10hi = 0 To prmOutputData.Tables("M_HtsC10xHiSeizo").Rows.Count - 1
				Dim c10r As HtsC10xHiSeizoData.M_HtsC10xHiSeizoRow
				c10r = HtsNofushoOutputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo.NewM_HtsC10xHiSeizoRow()
				c10r.ItemArray = CType(prmOutputData.Tables("M_HtsC10xHiSeizo").Rows(I10hi), HtsC10xHiSeizoData.M_HtsC10xHiSeizoRow).ItemArray
				HtsNofushoOutputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo.Rows.Add(c10r)
			Next

			' HTS第20号様式共通クリア
			HtsNofushoOutputData.HtsC20MeisaiData.M_HtsC20Meisai.Clear()
			' HTS第20号様式明細出力データ設定
			Dim tc20_meisai_master As Integer
			' C20Meisai is read back here, apart from the other C20 tables further down, matching
			' where it was merged.
			For tc20_meisai_master = 0 To prmOutputData.Tables("M_HtsC20Meisai").Rows.Count - 1
				Dim tr_c20_meisai As HtsC20MeisaiData.M_HtsC20MeisaiRow
				tr_c20_meisai = HtsNofushoOutputData.HtsC20MeisaiData.M_HtsC20Meisai.NewM_HtsC20MeisaiRow()
				tr_c20_meisai.ItemArray = CType(prmOutputData.Tables("M_HtsC20Meisai").Rows(tc20_meisai_master), HtsC20MeisaiData.M_HtsC20MeisaiRow).ItemArray
				HtsNofushoOutputData.HtsC20MeisaiData.M_HtsC20Meisai.Rows.Add(tr_c20_meisai)
			Next


			' HTS第20号様式別表クリア
			HtsNofushoOutputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.Clear()
			' HTS第20号様式別表出力データ設定
			Dim tc20_jigyosho_meisai_master As Integer
			' The Jigyosho detail table for form 20 is refilled by position-matched values, so its
			' column order must match the returned table's.
			For tc20_jigyosho_meisai_master = 0 To prmOutputData.Tables("M_HtsC20JigyoshoMeisai").Rows.Count - 1
				Dim tr_c20_jigyosho_meisai As HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisaiRow
				tr_c20_jigyosho_meisai = HtsNofushoOutputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.NewM_HtsC20JigyoshoMeisaiRow()
				tr_c20_jigyosho_meisai.ItemArray = CType(prmOutputData.Tables("M_HtsC20JigyoshoMeisai").Rows(tc20_jigyosho_meisai_master), HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisaiRow).ItemArray
				HtsNofushoOutputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.Rows.Add(tr_c20_jigyosho_meisai)
			Next

			' HTS第22号様式（二）クリア
			HtsNofushoOutputData.HtsC22x02xData.M_HtsC22x02.Clear()
			' HTS第22号様式（二）出力データ設定
			Dim i970201 As Integer
			' The form-22 main table is copied here; i970201 is only an index that is unique at
			' method scope.
			For i970201 = 0 To prmOutputData.Tables("M_HtsC22x02").Rows.Count - 1
				Dim hkom201r As HtsC22x02Data.M_HtsC22x02Row
				hkom201r = HtsNofushoOutputData.HtsC22x02xData.M_HtsC22x02.NewM_HtsC22x02Row()
				hkom201r.ItemArray = CType(prmOutputData.Tables("M_HtsC22x02").Rows(i970201), HtsC22x02Data.M_HtsC22x02Row).ItemArray
				HtsNofushoOutputData.HtsC22x02xData.M_HtsC22x02.Rows.Add(hkom201r)
			Next

			' HTS第22号様式（二）明細クリア
			HtsNofushoOutputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai.Clear()
			' HTS第22号様式（二）明細出力データ設定
			Dim I970201Meisai As Integer
			' The form-22 detail rows are refilled after the main table; any link between them
			' rests on their copied column values.
			For I970201Meisai = 0 To prmOutputData.Tables("M_HtsC22x02Meisai").Rows.Count - 1
				Dim I970201R As HtsC22x02MeisaiData.M_HtsC22x02MeisaiRow
				I970201R = HtsNofushoOutputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai.NewM_HtsC22x02MeisaiRow()
				I970201R.ItemArray = CType(prmOutputData.Tables("M_HtsC22x02Meisai").Rows(I970201Meisai), HtsC22x02MeisaiData.M_HtsC22x02MeisaiRow).ItemArray
				HtsNofushoOutputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai.Rows.Add(I970201R)
			Next


			' HTS予定道府県クリア
			HtsNofushoOutputData.HtsYoteiDofukenData.M_HtsYoteiDofuken.Clear()
			' HTS予定道府県出力データ設定
			Dim i970101 As Integer
			' The Yotei group starts here, with each of its three tables cleared and refilled
			' independently.
			For i970101 = 0 To prmOutputData.Tables("M_HtsYoteiDofuken").Rows.Count - 1
				Dim hkom201r As HtsYoteiDofukenData.M_HtsYoteiDofukenRow
				hkom201r = HtsNofushoOutputData.HtsYoteiDofukenData.M_HtsYoteiDofuken.NewM_HtsYoteiDofukenRow()
				hkom201r.ItemArray = CType(prmOutputData.Tables("M_HtsYoteiDofuken").Rows(i970101), HtsYoteiDofukenData.M_HtsYoteiDofukenRow).ItemArray
				HtsNofushoOutputData.HtsYoteiDofukenData.M_HtsYoteiDofuken.Rows.Add(hkom201r)
			Next

			' HTS予定道府県その2テーブルクリア
			HtsNofushoOutputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2.Clear()

			' HTS予定道府県その2テーブル明細出力データ設定
			Dim iYoteiDofukenSono2Meisai As Integer
			' Sono2 rows replace the local ones; if the result has none, the table is left empty.
			For iYoteiDofukenSono2Meisai = 0 To prmOutputData.Tables("M_HtsYoteiDofukenSono2").Rows.Count - 1
				Dim HtsYoteiDofukenSono2R As HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2Row
				HtsYoteiDofukenSono2R = HtsNofushoOutputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2.NewM_HtsYoteiDofukenSono2Row()
				HtsYoteiDofukenSono2R.ItemArray = CType(prmOutputData.Tables("M_HtsYoteiDofukenSono2").Rows(iYoteiDofukenSono2Meisai), HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2Row).ItemArray
				HtsNofushoOutputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2.Rows.Add(HtsYoteiDofukenSono2R)
			Next

			' HTS予定道府県その2事由テーブルクリア
			HtsNofushoOutputData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo.Clear()

			' HTS予定道府県その2事由テーブル明細出力データ設定
			Dim iYoteiDofukenSono2JiyoMeisai As Integer
			' The Jiyo rows are copied last in the Yotei group, in the same order as they were
			' merged.
			For iYoteiDofukenSono2JiyoMeisai = 0 To prmOutputData.Tables("M_HtsYoteiDofukenSono2Jiyo").Rows.Count - 1
				Dim HtsYoteiDofukenSono2JiyoR As HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2JiyoRow
				HtsYoteiDofukenSono2JiyoR = HtsNofushoOutputData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo.NewM_HtsYoteiDofukenSono2JiyoRow()
				HtsYoteiDofukenSono2JiyoR.ItemArray = CType(prmOutputData.Tables("M_HtsYoteiDofukenSono2Jiyo").Rows(iYoteiDofukenSono2JiyoMeisai), HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2JiyoRow).ItemArray
				HtsNofushoOutputData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo.Rows.Add(HtsYoteiDofukenSono2JiyoR)
			Next

			' HTS第20号様式（三）クリア
			HtsNofushoOutputData.HtsC20x03xData.M_HtsC20x03.Clear()

			' 出力データ設定
			Dim tc20x03_master As Integer
			' The C20x03 main table comes back under its own name in the returned DataSet,
			' separate from C20Meisai above.
			For tc20x03_master = 0 To prmOutputData.Tables("M_HtsC20x03").Rows.Count - 1
				Dim tr_c20x03 As HtsC20x03Data.M_HtsC20x03Row
				tr_c20x03 = HtsNofushoOutputData.HtsC20x03xData.M_HtsC20x03.NewM_HtsC20x03Row()
				tr_c20x03.ItemArray = CType(prmOutputData.Tables("M_HtsC20x03").Rows(tc20x03_master), HtsC20x03Data.M_HtsC20x03Row).ItemArray
				HtsNofushoOutputData.HtsC20x03xData.M_HtsC20x03.Rows.Add(tr_c20x03)
			Next

			' HTS第20号様式（三）明細クリア
			HtsNofushoOutputData.HtsC20x03xMeisaiData.M_HtsC20x03Meisai.Clear()

			' HTS第20号様式（三）明細 出力データ設定
			Dim tc20x03_meisai_master As Integer
			' The C20x03 detail table is refilled straight after its main table.
			For tc20x03_meisai_master = 0 To prmOutputData.Tables("M_HtsC20x03Meisai").Rows.Count - 1
				Dim tr_c20x03_meisai As HtsC20x03MeisaiData.M_HtsC20x03MeisaiRow
				tr_c20x03_meisai = HtsNofushoOutputData.HtsC20x03xMeisaiData.M_HtsC20x03Meisai.NewM_HtsC20x03MeisaiRow()
				tr_c20x03_meisai.ItemArray = CType(prmOutputData.Tables("M_HtsC20x03Meisai").Rows(tc20x03_meisai_master), HtsC20x03MeisaiData.M_HtsC20x03MeisaiRow).ItemArray
				HtsNofushoOutputData.HtsC20x03xMeisaiData.M_HtsC20x03Meisai.Rows.Add(tr_c20x03_meisai)
			Next

			' HTS第20号（四）明細クリア
			HtsNofushoOutputData.HtsC20x04MeisaiData.M_HtsC20x04Meisai.Clear()

			' HTS第20号（四）明細 出力データ設定
			Dim tc20x04_meisai_master As Integer
			' C20x04Meisai has no main table of its own in this method; it is copied
			' independently.
			For tc20x04_meisai_master = 0 To prmOutputData.Tables("M_HtsC20x04Meisai").Rows.Count - 1
				Dim tr_c20x04_meisai As HtsC20x04MeisaiData.M_HtsC20x04MeisaiRow
				tr_c20x04_meisai = HtsNofushoOutputData.HtsC20x04MeisaiData.M_HtsC20x04Meisai.NewM_HtsC20x04MeisaiRow()
				tr_c20x04_meisai.ItemArray = CType(prmOutputData.Tables("M_HtsC20x04Meisai").Rows(tc20x04_meisai_master), HtsC20x04MeisaiData.M_HtsC20x04MeisaiRow).ItemArray
				HtsNofushoOutputData.HtsC20x04MeisaiData.M_HtsC20x04Meisai.Rows.Add(tr_c20x04_meisai)
			Next

			' HTS第20号（x04x02）
			HtsNofushoOutputData.HtsC20x04x02Data.M_HtsC20x04x02.Clear()

			' 出力データ設定
			Dim t_c20x04x02_master As Integer
			' C20x04x02 is refilled from its own returned table; r_c20x04x02 is a fresh detached
			' row on each pass.
			For t_c20x04x02_master = 0 To prmOutputData.Tables("M_HtsC20x04x02").Rows.Count - 1
				Dim r_c20x04x02 As HtsC20x04x02Data.M_HtsC20x04x02Row
				r_c20x04x02 = HtsNofushoOutputData.HtsC20x04x02Data.M_HtsC20x04x02.NewM_HtsC20x04x02Row()
				r_c20x04x02.ItemArray = CType(prmOutputData.Tables("M_HtsC20x04x02").Rows(t_c20x04x02_master), HtsC20x04x02Data.M_HtsC20x04x02Row).ItemArray
				HtsNofushoOutputData.HtsC20x04x02Data.M_HtsC20x04x02.Rows.Add(r_c20x04x02)
			Next

			' HTS第20号（x04x02）明細
			HtsNofushoOutputData.HtsC20x04x02MeisaiData.M_HtsC20x04x02Meisai.Clear()

			' HTS第20号（x04x02）明細出力データ設定
			Dim t_c20x04x02meisai_master As Integer
			' The C20x04x02 detail rows follow their main table, as they were sent.
			For t_c20x04x02meisai_master = 0 To prmOutputData.Tables("M_HtsC20x04x02Meisai").Rows.Count - 1
				Dim r_c20x04x02meisai As HtsC20x04x02MeisaiData.M_HtsC20x04x02MeisaiRow
				r_c20x04x02meisai = HtsNofushoOutputData.HtsC20x04x02MeisaiData.M_HtsC20x04x02Meisai.NewM_HtsC20x04x02MeisaiRow()
				r_c20x04x02meisai.ItemArray = CType(prmOutputData.Tables("M_HtsC20x04x02Meisai").Rows(t_c20x04x02meisai_master), HtsC20x04x02MeisaiData.M_HtsC20x04x02MeisaiRow).ItemArray
				HtsNofushoOutputData.HtsC20x04x02MeisaiData.M_HtsC20x04x02Meisai.Rows.Add(r_c20x04x02meisai)
			Next

			' HTS予導第６号様式別表第四（三）
			HtsNofushoOutputData.HtsY06x04x03xData.M_HtsY06x04x03.Clear()

			' 出力データ設定
			Dim ty06x04x03_master As Integer
			' Y06x04x03 is refilled like the tables above; its loop bound and row fetch both use
			' the string "M_HtsY06x04x03".
			For ty06x04x03_master = 0 To prmOutputData.Tables("M_HtsY06x04x03").Rows.Count - 1
				Dim ty06x04x03_r As HtsY06x04x03Data.M_HtsY06x04x03Row
				ty06x04x03_r = HtsNofushoOutputData.HtsY06x04x03xData.M_HtsY06x04x03.NewM_HtsY06x04x03Row()
				ty06x04x03_r.ItemArray = CType(prmOutputData.Tables("M_HtsY06x04x03").Rows(ty06x04x03_master), HtsY06x04x03Data.M_HtsY06x04x03Row).ItemArray
				HtsNofushoOutputData.HtsY06x04x03xData.M_HtsY06x04x03.Rows.Add(ty06x04x03_r)
			Next

			' HTS医療法人計算書
			HtsNofushoOutputData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho.Clear()
			Dim ty05x01m04 As Integer
			' This is the last read-back; SetDataToSheet runs right after it, so the sheet is
			' redrawn only after every returned table has replaced its local counterpart.
			For ty05x01m04 = 0 To prmOutputData.Tables("M_HtsIryoHojinKeisansho").Rows.Count - 1
				Dim r As HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisanshoRow
				r = HtsNofushoOutputData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho.NewM_HtsIryoHojinKeisanshoRow()
				r.ItemArray = CType(prmOutputData.Tables("M_HtsIryoHojinKeisansho").Rows(ty05x01m04), HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisanshoRow).ItemArray
				HtsNofushoOutputData.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho.Rows.Add(r)
			Next


			'Sheetのセット
			SetDataToSheet()

		End With

	End Sub


#End Region

End Class
