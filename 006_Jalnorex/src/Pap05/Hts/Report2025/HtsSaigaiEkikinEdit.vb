' Prints a report form whose detail rows are spread across pages, four per page, with the header
' amounts printed only on the first page. OutputEdit copies the header and detail tables from the
' incoming data into typed data sets and works out the page count. For each page it opens the
' form, sets the layers and positions, writes the header fields and then the detail fields, and
' closes the form. A row offset shared between the loop and both edit methods moves forward by
' four per page, so each page takes the next group of detail rows.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Data

Imports Jalnorex.Pap05.Hts.Data2025


Namespace Pap05.Hts.Report2025
	''' <summary>
	''' 【BLC】被災避難指導_リスト用編集
	''' </summary>
	Public Class HtsSaigaiEkikinEdit
		Inherits EditBase

		''' <summary>
		''' These names must match the table names in info.Data, because OutputEdit looks the tables
		''' up by these strings before merging them.
		''' </summary>
		Private Const TableNameHonhyo As String = "M_HtsSaigaiEkikin"
		Private Const TableNameMeisai As String = "M_HtsSaigaiEkikinMeisai"
		Private Const FormID As String = "CorHtsSaigaiEkikin"
		''' <summary>
		''' This string is passed unchanged to LayerSet on every page.
		''' </summary>
		Private Const Layer As String = "A,B"					 '出力対象のレイヤ
		Private Const ColumnsPerPage As Integer = 4						' 1ページあたりの列数

		''' <summary>
		''' 帳票に出力するデータを編集する（集計金額も）
		''' </summary>
		Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
			Dim DsChohyo As New HtsSaigaiEkikinData
			Dim DsChohyoMeisai As New HtsSaigaiEkikinMeisaiData
			' Merge copies the named table's rows into the typed data set, so the edit methods can
			' use typed row access.
			DsChohyo.Merge(info.Data.Tables(TableNameHonhyo))
			DsChohyoMeisai.Merge(info.Data.Tables(TableNameMeisai))

			Dim GyouBan As Integer
			' The page count is the detail row count divided by four and rounded up with zero
			' decimals. For example, 9 rows gives 2.25, which becomes 3 pages.
			Dim count As Integer = CInt(Framework.Library.Math.RoundUp(CDec(DsChohyoMeisai.M_HtsSaigaiEkikinMeisai.Count) / CDec(ColumnsPerPage), 0))
			' With no detail rows at all, one page is still printed so that the header amounts
			' appear.
			If count = 0 Then
				count = 1
			End If

			' GyouBan is the zero-based index of the first detail row on the current page. It is 0
			' only on the first page.
			GyouBan = 0

			For page As Integer = 1 To count

				report.FormOpen(FormID, False)

				' Finally pairs every FormOpen with a FormClose, even when setting a field throws.
				Try
					report.LayerSet(Layer)
					PositionSetting(report, info)
					EditDataSet(report, DsChohyo, GyouBan)
					EditDataSetMeisai(report, DsChohyoMeisai, GyouBan)
					' Page 2 starts at detail row 4, page 3 at row 8, and so on.
					GyouBan += ColumnsPerPage

				Finally
					report.FormClose()
				End Try

			Next
			DsChohyo.Dispose()
			DsChohyoMeisai.Dispose()
		End Sub


		''' <summary>
		''' ヘッダーデータを出力する
		''' </summary>
		''' <param name="report">エンジンオブジェクト</param>
		''' <param name="chohyoData">ヘッダー用帳票データオブジェクト</param>
		''' <param name="meisaiGyouBan">今何列目か</param>
		Private Sub EditDataSet(ByVal report As EngineBase, ByVal chohyoData As HtsSaigaiEkikinData, ByVal meisaiGyouBan As Integer)
			' Client information is written on every page, whatever the row offset is.
			Call HtsReportCommon.SetKomonsakiInfo(report, Me.UserContext)					'顧問先情報の設定

			' The offset is 0 only on the first page, so the header amounts print once. Later
			' pages carry only client information and details.
			If meisaiGyouBan = 0 Then
				' Only the first header row is read.
				With chohyoData.M_HtsSaigaiEkikin(0)
					'帳票項目にデータセットする

					'被災年月日
					ReportText(report, String.Format("SaigaiDate"), HtsReportCommon.CreateDateString(.NSaigaiDate, False, False))
					'被災年月日から1年後
					ReportText(report, String.Format("SaigaiAfter1YearDate"), HtsReportCommon.CreateDateString(.NSaigaiAfter1YearDate, False, False))
					'主税局修繕からの省令規定期間
					ReportText(report, String.Format("ShuzenLateKanryoNendoFrom"), HtsReportCommon.CreateDateString(.NShuzenLateKanryoNendoFrom, False, False))
					ReportText(report, String.Format("ShuzenLateKanryoNendoTo"), HtsReportCommon.CreateDateString(.NShuzenLateKanryoNendoTo, False, False))
					'当期扱い取崩額
					ReportText(report, String.Format("TorikuzushiGaku"), HtsReportCommon.NRSetFormat(.NTorikuzushiGaku, "#,###,###,###,###", 19, True))
					'保険金等で填補された場合において下記の計算により計算した金額
					ReportText(report, String.Format("HokenkinHotenGaku"), HtsReportCommon.NRSetFormat(.NHokenkinHotenGaku, "#,###,###,###,###", 19, True))
					'取崩がその年の前のいずれかの年において計上した金額がある場合、その前の年の計上額の合計額
					ReportText(report, String.Format("LastTorikuzushiNendoGaku"), HtsReportCommon.NRSetFormat(.NLastTorikuzushiNendoGaku, "#,###,###,###,###", 19, True))
					'その前の事業年度終了の日における租税条例額（第２条第２項第５号）に相当する金額
					ReportText(report, String.Format("YoTorikuzushiGaku"), HtsReportCommon.NRSetFormat(.NYoTorikuzushiGaku, "#,###,###,###,###", 19, True))
					'租税条例額（第２条第２項第５号）から取崩額を直接控除したものがある場合、その控除後の金額
					ReportText(report, String.Format("EkikinSannyuGaku"), HtsReportCommon.NRSetFormat(.NEkikinSannyuGaku, "#,###,###,###,###", 19, True))
					'期首現在高
					ReportText(report, String.Format("KishuGenzaiGaku"), HtsReportCommon.NRSetFormat(.NKishuGenzaiGaku, "#,###,###,###,###", 19, True))
					'主税局修繕期間に開始する事業年度に取崩した金額
					ReportText(report, String.Format("ShuzenTorikuzushiGaku"), HtsReportCommon.NRSetFormat(.NShuzenTorikuzushiGaku, "#,###,###,###,###", 19, True))
					'主税局修繕期間以外で期首用として取崩した金額
					ReportText(report, String.Format("ShuzenIgaiTorikuzushiGaku"), HtsReportCommon.NRSetFormat(.NShuzenIgaiTorikuzushiGaku, "#,###,###,###,###", 19, True))
					'当期及び過年度に取崩した金額の合計額
					ReportText(report, String.Format("TokiTorikuzushiTotal"), HtsReportCommon.NRSetFormat(.NTokiTorikuzushiTotal, "#,###,###,###,###", 19, True))
					'差引期末現在高
					ReportText(report, String.Format("SashihikiKimatsuGenzaiGaku"), HtsReportCommon.NRSetFormat(.NSashihikiKimatsuGenzaiGaku, "#,###,###,###,###", 19, True))
					'前期損金算入
					ReportText(report, String.Format("ZenkiEkikinSannyuGaku"), HtsReportCommon.NRSetFormat(.NZenkiEkikinSannyuGaku, "#,###,###,###,###", 19, True))
					'当期損金算入額
					ReportText(report, String.Format("TokiEkikinSannyuGaku"), HtsReportCommon.NRSetFormat(.NTokiEkikinSannyuGaku, "#,###,###,###,###", 19, True))
					'期末災害避難特別勘定残高
					ReportText(report, String.Format("KimatsuSaigaiTokubetsuZandaka"), HtsReportCommon.NRSetFormat(.NKimatsuSaigaiTokubetsuZandaka, "#,###,###,###,###", 19, True))

				End With
			End If
		End Sub

		''' <summary>
		''' 明細データを出力する
		''' </summary>
		''' <param name="report">エンジンオブジェクト</param>
		''' <param name="chohyoMeisaiData">明細用帳票データオブジェクト</param>
		''' <param name="meisaiGyouBan">今何列目か</param>
		Private Sub EditDataSetMeisai(ByVal report As EngineBase, ByVal chohyoMeisaiData As HtsSaigaiEkikinMeisaiData, ByVal meisaiGyouBan As Integer)
			' With no detail rows, every detail field is left unset. This matches the single page
			' that OutputEdit forces.
			If chohyoMeisaiData.M_HtsSaigaiEkikinMeisai.Count = 0 Then
				Return
			End If

			' GyouBan here is the column slot on the page, from 1 to 4. It is formatted as two
			' digits into names such as "HisaiShisanName(01)".
			For GyouBan As Integer = 1 To ColumnsPerPage

				With chohyoMeisaiData.M_HtsSaigaiEkikinMeisai(meisaiGyouBan)
					'品名
					ReportText(report, String.Format("HisaiShisanName({0:00})", GyouBan), .NHisaiShisanName)
					'-所在地等
					ReportText(report, String.Format("HisaiShisanAddless({0:00})", GyouBan), .NHisaiShisanAddless)
					'細目
					ReportText(report, String.Format("HisaiShisanSaimoku({0:00})", GyouBan), .NHisaiShisanSaimoku)
					'修繕等工事名
					ReportText(report, String.Format("ShuzenKoujiName({0:00})", GyouBan), .NShuzenKoujiName)
					'修繕等から
					ReportText(report, String.Format("ShuzenDateFrom({0:00})", GyouBan), HtsReportCommon.CreateDateString(.NShuzenDateFrom, False, False))
					'修繕等まで
					ReportText(report, String.Format("ShuzenDateTo({0:00})", GyouBan), HtsReportCommon.CreateDateString(.NShuzenDateTo, False, False))
					'修繕等の費用限定
					ReportText(report, String.Format("ShuzenHiyouKingaku({0:00})", GyouBan), HtsReportCommon.NRSetFormat(.NShuzenHiyouKingaku, "#,###,###,###,###", 19, True))
					'当期災害避難特別勘定損金算入修繕等に該当する事業年度
					ReportText(report, String.Format("ToukiSonkinSannyuGaku({0:00})", GyouBan), HtsReportCommon.NRSetFormat(.NToukiSonkinSannyuGaku, "#,###,###,###,###", 19, True))
				End With
				' meisaiGyouBan is passed ByVal, so this increment changes only the local copy.
				' The caller moves its own offset forward by four on its own.
				meisaiGyouBan += 1
				' Output stops once the rows run out. With 9 rows, page 3 starts at 8 and fills
				' slot 01; then 9 <= 9 ends the loop, leaving slots 02 to 04 blank.
				If chohyoMeisaiData.M_HtsSaigaiEkikinMeisai.Count <= meisaiGyouBan Then
					Exit For
				End If
			Next GyouBan

		End Sub

		''' <summary>
		''' データを帳票に設定する
		''' </summary>
		''' <param name="report">エンジンオブジェクト</param>
		''' <param name="objname">帳票項目名</param>
		''' <param name="value">設定するデータ</param>
		Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)
			' Every field value reaches the engine through this single call, keyed by the field
			' name on the form.
			report.Text(objname, value)
		End Sub


	End Class
End Namespace
