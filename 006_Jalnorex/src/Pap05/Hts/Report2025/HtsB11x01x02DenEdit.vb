' Fills the report form Corhtb12 from four tables of an OutputInfoItem dataset: a common-info
' table, a basic-info table, one summary row and a list of detail lines printed seven per page.
' OutputEdit first pads empty tables with a placeholder row, copies the tables into typed
' datasets, filters and sorts the detail lines, then opens one form per page and hands each page
' to EditDataSet. EditDataSet works out the jyoken case from the summary row and the details and
' stores it in a field. The header and detail writers read that field to decide which fields to
' print. The first page gets the header, its details and the footer; later pages get only the
' title fields, their slice of details and the date field. Every value goes through ReportText,
' which writes it to two form objects.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.Report2025
	<ClassVersionAttribute("11.4.0")> _
  Public Class HtsB11x01x02DenEdit
    Inherits EditBase
#Region "定数/列挙体定義"
		Private Const ClassName As String = "HtsB11x01x02DenEdit"

		''' <summary>
		''' Four print cases built from the two flags worked out in getjyoken: jyoken1 when neither
		''' flag is set, jyoken2 with only rieki, jyoken3 with only saikenhi, jyoken4 with both.
		''' </summary>
		Private Enum jyokenkbn
			jyoken1
			jyoken2
			jyoken3
			jyoken4
		End Enum

#End Region

#Region "プロパティ"
		''' <summary>
		''' 条件
		''' </summary>
		''' <value></value>
		''' <returns></returns>
		''' <remarks></remarks>
		Private Property jyoken() As jyokenkbn
			Get
				Return mjyoken
			End Get
			Set(ByVal value As jyokenkbn)
				mjyoken = value
			End Set
		End Property
#End Region
#Region "メンバー変数"
		''' <summary>
		''' Holds the case for the page being built. EditDataSet sets it before calling the edit
		''' methods, which read it through jyoken, so those methods depend on it being set first.
		''' </summary>
		Private mjyoken As jyokenkbn
#End Region

#Region "公開メソッド"
		''' <summary>
		''' 帳票の作成
		''' </summary>
		''' <param name="Report"></param>
		''' <param name="info"></param>
		''' <remarks></remarks>
		Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
			Dim common As New CmmKomonsakiInfoData
			Dim htsBasic As New HtsBasicInfoData
			Dim b11x01x02 As New HtsB11x01x02Data
			Dim b11x01x02meisai As New HtsB11x01x02MeisaiData
			' Adds a placeholder row to each empty table in info.Data, before the copies below are
			' made from it.
			Me.CheckDataSet(info.Data)
			' These copies are taken after CheckDataSet, so the summary and basic tables have at
			' least one row here; getjyoken and the header and footer writers read row 0 without
			' checking the count.
			common.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
			htsBasic.Merge(info.Data.Tables("M_HtsBasicInfo"))
			b11x01x02.Merge(info.Data.Tables("M_HtsB11x01x02"))
			b11x01x02meisai.Merge(info.Data.Tables("M_HtsB11x01x02Meisai"))

			'明細　複数ページ作成
			Dim meisaiView As New DataView(b11x01x02meisai.M_HtsB11x01x02Meisai)
			With meisaiView
				' Keeps only detail lines that have a subject name or at least one amount column
				' differing from the text of NullReplace.NDec(0). In a RowFilter a comparison
				' against a null column is not true, so a line with no name and only null or zero
				' amounts is dropped and takes no slot.
				.RowFilter = "Isnull(KamokuName,'Null Column') <> 'Null Column' OR KimatsuZandaka <> '" & NullReplace.NDec(0) & "' OR KashidaoreHininGaku <> '" & NullReplace.NDec(0) & "' OR KashidaoreMinashiGaku <> '" & NullReplace.NDec(0) & "' OR KobetsuUrikakeGaku <> '" & NullReplace.NDec(0) & "' OR KinsenSaikenGaku <> '" & NullReplace.NDec(0) & "' OR RenketsuUrikakeGaku <> '" & NullReplace.NDec(0) & "' OR KimatsuIkkatsuGaku <> '" & NullReplace.NDec(0) & "' OR SaikenHininGaku <> '" & NullReplace.NDec(0) & "' OR SashihikiIkkatsuGaku <> '" & NullReplace.NDec(0) & "'"
				' Sorting by MeisaiID fixes which view index, and so which page and slot, each
				' line lands on.
				.Sort = "MeisaiID ASC"
			End With
			Dim rowcount As Integer = 0
			For ii As Integer = 0 To meisaiView.Count() - 1
				rowcount = rowcount + 1
			Next
			' Seven detail lines per page, rounded up: 15 lines give (14 \ 7) + 1 = 3 pages, 7
			' give 1 and 8 give 2. With no lines, -1 \ 7 truncates to 0, so one page is still
			' printed.
			Dim totalppge As Integer = (rowcount - 1) \ 7 + 1

			Dim pagecounter As Integer = 0
			' pagecounter is both the loop counter and the zero-based page index; it advances only
			' through the value EditDataSet returns.
			While pagecounter < totalppge
				Report.FormOpen("Corhtb12", False)
				Try
					' Only the report print mode with the specified layout turns on layers B, E,
					' F, G and H; the other three modes set no layers here.
					Select Case ReportCommonInfo.Instance.PrintSyurui
						Case PrintSyurui.JikkoubanSiteiInjiYou
							'## 1-A.実行版印刷（指定印字様式）の場合
							'Non
						Case PrintSyurui.HoukokubanSiteiInjiYou
							'## 1-B.報告版印刷（指定印字様式）の場合
							Report.LayerSet("B,E,F,G,H")
						Case PrintSyurui.JikkoubanKoteiInjiYou
							'## 1-C.実行版印刷（固定印字様式）の場合
							'Non
						Case PrintSyurui.HoukokubanKoteiInjiYou
							'## 1-D.報告版印刷（固定印字様式）の場合
							'Non
					End Select
					PositionSetting(Report, info)
					pagecounter = EditDataSet(Report, info, common, htsBasic, b11x01x02, meisaiView, pagecounter)
				Finally
					' Runs in Finally so the form opened for this page is closed even when filling
					' it throws.
					Report.FormClose()
				End Try
			End While
			common.Dispose()
			htsBasic.Dispose()
			b11x01x02.Dispose()
			b11x01x02meisai.Dispose()
		End Sub

		''' <summary>
		''' Builds the page whose zero-based index is meisaiid and returns the next index. Page 0
		''' gets the summary block, its detail slice and the footer with line visibility. Later
		''' pages repeat only the period, name and date fields around their own slice, so summary
		''' totals appear on the first page only.
		''' </summary>
		Public Function EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem, ByVal common As CmmKomonsakiInfoData, ByVal htsBasic As HtsBasicInfoData, ByVal b11x01x02 As HtsB11x01x02Data, ByVal B11x01x02MeisaiView As DataView, ByVal meisaiid As Integer) As Integer
			' Recomputed on every page from the same inputs, so all pages of one report share the
			' same case.
			jyoken = getjyoken(b11x01x02, B11x01x02MeisaiView)
			If (meisaiid < 1) Then
				EditDataSetB11x01x02(Report, common, b11x01x02, htsBasic)
				EditDataSetB11x01x02Meisai(Report, B11x01x02MeisaiView, meisaiid)
				EditDataSetB11x01x02Footer(Report, b11x01x02, htsBasic)
			Else
				'タイトルの事業年度取得
				ReportText(Report, "WR-B000-000-ZGYO-ZI", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))
				ReportText(Report, "WR-B000-000-ZGYO-IT", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))
				ReportText(Report, "WA-B000-000-H-MEI", UserContext.Komonsaki.Name)

				EditDataSetB11x01x02Meisai(Report, B11x01x02MeisaiView, meisaiid)

				ReportText(Report, "DEN-TEKIYONENDO", "令七・四・一")
			End If

			meisaiid = meisaiid + 1

			Return meisaiid
		End Function

		''' <summary>
		''' 条件判定
		''' </summary>
		''' <param name="b11x01x02"></param>
		''' <param name="View"></param>
		''' <returns></returns>
		''' <remarks></remarks>
		Private Function getjyoken(ByVal b11x01x02 As HtsB11x01x02Data, ByVal View As DataView) As jyokenkbn
			Dim flg As Boolean = True
			' An empty view leaves flg True, as does a view where every SaikenHininGaku converts
			' to 0 through NDec.
			For Each rowV As DataRowView In View
				If NullReplace.NDec(rowV("SaikenHininGaku")) <> 0 Then
					flg = False
					Exit For
				End If
			Next

			' Reads row 0 only. When called from OutputEdit, CheckDataSet's placeholder guarantees
			' this table is not empty. Example: ShoriKbn "1", all SaikenHininGaku zero and
			' KimatsuIkkatsuTotalTo120331 of 500 set both flags to 1, giving jyoken4.
			Dim row As HtsB11x01x02Data.M_HtsB11x01x02Row = b11x01x02.M_HtsB11x01x02(0)
			Dim saikenhi As Integer
			If row.ShoriKbn = "1" Then
				saikenhi = 1
			Else
				saikenhi = 0
			End If
			Dim rieki As Integer
			If flg AndAlso row.KimatsuIkkatsuTotalTo120331 > 0 Then
				rieki = 1
			Else
				rieki = 0
			End If
			row = Nothing

			If saikenhi = 0 AndAlso rieki = 0 Then
				Return jyokenkbn.jyoken1
			ElseIf saikenhi = 0 AndAlso rieki = 1 Then
				Return jyokenkbn.jyoken2
			ElseIf saikenhi = 1 AndAlso rieki = 0 Then
				Return jyokenkbn.jyoken3
			ElseIf saikenhi = 1 AndAlso rieki = 1 Then
				Return jyokenkbn.jyoken4
			Else
				Return jyokenkbn.jyoken1
			End If
		End Function

#End Region

#Region "内部メソッド"

		''' <summary>
		''' データなし時に0件行を追加
		''' </summary>
		''' <param name="ds"></param>
		''' <remarks></remarks>
		Private Sub CheckDataSet(ByVal ds As DataSet)
			' Works on typed copies so that new rows can be built with the typed row methods, then
			' merges them back into ds; a table that already has rows gets no new row.
			Dim common As New CmmKomonsakiInfoData
			Dim htsBasic As New HtsBasicInfoData
			Dim b11x01x02 As New HtsB11x01x02Data
			Dim b11x01x02Meisai As New HtsB11x01x02MeisaiData
			common.Merge(ds.Tables("M_CmmKomonsakiInfo"))
			htsBasic.Merge(ds.Tables("M_HtsBasicInfo"))
			b11x01x02.Merge(ds.Tables("M_HtsB11x01x02"))
			b11x01x02Meisai.Merge(ds.Tables("M_HtsB11x01x02Meisai"))

			' A placeholder row carries only the JimushoID and NaibuID from UserContext; its other
			' columns keep whatever defaults the typed table gives them.
			If 0 = common.M_CmmKomonsakiInfo.Count() Then
				Dim row As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = common.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow()
				row.JimushoID = UserContext.JimushoID
				row.NaibuID = UserContext.Komonsaki.NaibuID
				common.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(row)
			End If

			If 0 = htsBasic.M_HtsBasicInfo.Count() Then
				Dim row As HtsBasicInfoData.M_HtsBasicInfoRow = htsBasic.M_HtsBasicInfo.NewM_HtsBasicInfoRow()
				row.JimushoID = UserContext.JimushoID
				row.NaibuID = UserContext.Komonsaki.NaibuID
				htsBasic.M_HtsBasicInfo.AddM_HtsBasicInfoRow(row)
			End If

			If 0 = b11x01x02.M_HtsB11x01x02.Count() Then
				Dim row As HtsB11x01x02Data.M_HtsB11x01x02Row = b11x01x02.M_HtsB11x01x02.NewM_HtsB11x01x02Row
				row.JimushoID = UserContext.JimushoID
				row.NaibuID = UserContext.Komonsaki.NaibuID
				b11x01x02.M_HtsB11x01x02.AddM_HtsB11x01x02Row(row)
			End If

			If 0 = b11x01x02Meisai.M_HtsB11x01x02Meisai.Count() Then
				Dim row As HtsB11x01x02MeisaiData.M_HtsB11x01x02MeisaiRow = b11x01x02Meisai.M_HtsB11x01x02Meisai.NewM_HtsB11x01x02MeisaiRow
				row.JimushoID = UserContext.JimushoID
				row.NaibuID = UserContext.Komonsaki.NaibuID
				row.MeisaiID = 0
				b11x01x02Meisai.M_HtsB11x01x02Meisai.AddM_HtsB11x01x02MeisaiRow(row)
			End If

			' Merging back into ds is what lets OutputEdit see the placeholders, since it copies
			' its tables from ds after this call.
			ds.Merge(common.M_CmmKomonsakiInfo)
			ds.Merge(htsBasic.M_HtsBasicInfo)
			ds.Merge(b11x01x02.M_HtsB11x01x02)
			ds.Merge(b11x01x02Meisai.M_HtsB11x01x02Meisai)

			common.Dispose()
			htsBasic.Dispose()
			b11x01x02.Dispose()
			b11x01x02Meisai.Dispose()

		End Sub


		''' <summary>
		''' Writes the first-page summary block from row 0 of the summary table. jyoken1 and jyoken2
		''' print fields 04 and RITU-05, while jyoken3 and jyoken4 print RITU-03 and fields 09 to
		''' RITU-20 instead. Only jyoken2 and jyoken4 print fields 29 to 32.
		''' </summary>
		Private Sub EditDataSetB11x01x02(ByVal report As EngineBase, ByVal common As CmmKomonsakiInfoData, ByVal b11x01x02 As HtsB11x01x02Data, ByVal htsBasic As HtsBasicInfoData)
			'タイトルの事業年度取得
			ReportText(report, "WR-B000-000-ZGYO-ZI", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))
			ReportText(report, "WR-B000-000-ZGYO-IT", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))

			ReportText(report, "WA-B000-000-H-MEI", UserContext.Komonsaki.Name)

			'８−２必要額
			Dim B11x01x02row As HtsB11x01x02Data.M_HtsB11x01x02Row = b11x01x02.M_HtsB11x01x02(0)

			'利率表示・非表示
			If jyoken = jyokenkbn.jyoken1 OrElse jyoken = jyokenkbn.jyoken2 Then
				ReportText(report, "WA-B111-012-04", HtsReportCommon.NRSetFormat((B11x01x02row.NKojogoKimatsuIkkatsuChoboTotal), "#,###,###,###,###", 19, True))
				ReportText(report, "WA-B111-012-RITU-05", Trim(HtsReportCommon.NRSetFormat((B11x01x02row.NHoteiKuriireRitsu), "###0.0", 6, False)))
			Else
				ReportText(report, "WA-B111-012-RITU-03", HtsReportCommon.NRSetFormat((B11x01x02row.NKuriireKashidaoreJissekiRitsu), "0.0000", 6, False))
				ReportText(report, "WA-B111-012-09", HtsReportCommon.NRSetFormat((B11x01x02row.NBefore3YearsKimatsuIkkatsuChoboTotal), "#,###,###,###,###", 19, False))
				ReportText(report, "WA-B111-012-10", HtsReportCommon.NRSetFormat((B11x01x02row.NBefore3YearsKimatsuIkkatsuChoboNenwari), "#,###,###,###,###", 19, True))
				ReportText(report, "WA-B111-012-11", HtsReportCommon.NRSetFormat((B11x01x02row.Before3YearsKashidaoreSonshitsuI), "#,###,###,###,###", 19, False))
				ReportText(report, "WA-B111-012-12", HtsReportCommon.NRSetFormat((B11x01x02row.NBefore3YearsKashidaoreSonshitsuRo), "#,###,###,###,###", 19, False))
				ReportText(report, "WA-B111-012-14", HtsReportCommon.NRSetFormat((B11x01x02row.NBefore3YearsKashidaoreSonshitsuNi), "#,###,###,###,###", 19, False))
				ReportText(report, "WA-B111-012-18", HtsReportCommon.NRSetFormat((B11x01x02row.NBefore3YearsKashidaoreSonshitsuTotal), "#,###,###,###,###", 19, True))
				ReportText(report, "WA-B111-012-19", HtsReportCommon.NRSetFormat((B11x01x02row.NBefore3YearsKashidaoreSonshitsuTsukiwari), "#,###,###,###,###", 19, True))
				ReportText(report, "WA-B111-012-RITU-20", HtsReportCommon.NRSetFormat((B11x01x02row.NKashidaoreJissekiRitsu), "0.0000", 6, False))
			End If
			If jyoken <> jyokenkbn.jyoken1 AndAlso jyoken <> jyokenkbn.jyoken3 Then
				ReportText(report, "WA-B111-012-29", HtsReportCommon.NRSetFormat((B11x01x02row.NKimatsuIkkatsuTotalTo120331), "#,###,###,###,###", 19, True))
				ReportText(report, "WA-B111-012-30", HtsReportCommon.NRSetFormat((B11x01x02row.NSaikenKojoTotalTo120331), "#,###,###,###,##", 19, True))
				' A zero in RITU-31 and field 32 is left blank only when both To120331 totals are
				' zero or below; if either one is positive, a zero shows a digit.
				Dim isZeroVisible As Boolean = If(0 >= B11x01x02row.KimatsuIkkatsuTotalTo120331 AndAlso 0 >= B11x01x02row.SaikenKojoTotalTo120331, False, True)
				ReportText(report, "WA-B111-012-RITU-31", HtsReportCommon.NRSetFormat((B11x01x02row.NSaikenKojoRate), GetFormatStyle(isZeroVisible, "0.000"), 5, True))
				ReportText(report, "WA-B111-012-32", HtsReportCommon.NRSetFormat((B11x01x02row.NSaikenKojoTotal), GetFormatStyle(isZeroVisible, "#,###,###,###,###"), 19, True))
			End If
			'8−1
			ReportText(report, "WA-B111-012-01", HtsReportCommon.NRSetFormat((B11x01x02row.NToukiKuriireGaku), "#,###,###,###,###", 19, False))
			ReportText(report, "WA-B111-012-02", HtsReportCommon.NRSetFormat((B11x01x02row.NKimatsuIkkatsuChoboTotal), "#,###,###,###,###", 19, True))
			ReportText(report, "WA-B111-012-06", HtsReportCommon.NRSetFormat((B11x01x02row.NKuriireLimitGaku), "#,###,###,###,###", 19, False))
			' Field 08 shows a zero digit only when ToukiKuriireGaku is positive.
			Dim isZeroVisibleL As Boolean = If(0 < B11x01x02row.ToukiKuriireGaku, True, False)
			ReportText(report, "WA-B111-012-08", HtsReportCommon.NRSetFormat((B11x01x02row.NKuriireLimitChokaGaku), GetFormatStyle(isZeroVisibleL, "#,###,###,###,###"), 19, True))

			'9-1.-6.
			ReportText(report, "WA-B111-012-21-G", HtsReportCommon.NRSetFormat((B11x01x02row.NKimatsuZandakaTotal), "#,###,###,###,###", 19, True))
			ReportText(report, "WA-B111-012-22-G", HtsReportCommon.NRSetFormat((B11x01x02row.NKashidaoreHininTotal), "#,###,###,###,###", 19, True))
			ReportText(report, "WA-B111-012-23-G", HtsReportCommon.NRSetFormat((B11x01x02row.NKashidaoreMinashiTotal), "#,###,###,###,###", 19, True))
			ReportText(report, "WA-B111-012-24-G", HtsReportCommon.NRSetFormat((B11x01x02row.NKobetsuUrikakeSaikenTotal), "#,###,###,###,###", 19, True))
			ReportText(report, "KinsenSaikenTotal", HtsReportCommon.NRSetFormat((B11x01x02row.NKinsenSaikenTotal), "#,###,###,###,###", 19, True))
			ReportText(report, "RenketsuUrikakeTotal", HtsReportCommon.NRSetFormat((B11x01x02row.NRenketsuUrikakeTotal), "#,###,###,###,###", 19, True))
			' Fields 26 and 28 show a zero digit only when KimatsuZandakaTotal is positive; both
			' flags are computed the same way.
			Dim isZeroVisible26 As Boolean = If(0 < B11x01x02row.KimatsuZandakaTotal, True, False)
			ReportText(report, "WA-B111-012-26-G", HtsReportCommon.NRSetFormat((B11x01x02row.NKimatsuIkkatsuTotal), GetFormatStyle(isZeroVisible26, "#,###,###,###,###"), 19, True))
			ReportText(report, "WA-B111-012-27-G", HtsReportCommon.NRSetFormat((B11x01x02row.NSaikenHininTotal), "#,###,###,###,###", 19, True))
			Dim isZeroVisible28 As Boolean = If(0 < B11x01x02row.KimatsuZandakaTotal, True, False)
			ReportText(report, "WA-B111-012-28-G", HtsReportCommon.NRSetFormat((B11x01x02row.NSashihikiIkkatsuTotal), GetFormatStyle(isZeroVisible28, "#,###,###,###,###"), 19, True))

			'日付欄
			B11x01x02row = Nothing
			' EditDataSetB11x01x02Footer writes the same text to this field again on the first
			' page.
			ReportText(report, "DEN-TEKIYONENDO", "令七・四・一")
		End Sub

		''' <summary>
		''' Fills the numbered slots (01) to (07) from view indexes meisaiid*7 to meisaiid*7+6, so
		''' page 1 takes indexes 7 to 13. Indexes past the last line leave their slots unwritten,
		''' which lets a short last page show fewer lines.
		''' </summary>
		Private Sub EditDataSetB11x01x02Meisai(ByVal report As EngineBase, ByVal B11x01x02MeisaiView As DataView, ByVal meisaiid As Integer)

			Dim inlinecount As Integer = 0

			Dim pointCount As Integer = meisaiid * 7
			Dim pageMaxCount As Integer = pointCount + 6
			Dim MaxCount As Integer = B11x01x02MeisaiView.Count() - 1
			Dim iCount As Integer = 0
			For iCount = pointCount To pageMaxCount
				' inlinecount grows for every index in the range, written or not, so slot numbers
				' restart at 01 on each page.
				inlinecount = inlinecount + 1
				If iCount <= MaxCount Then
					' For each line, a zero in fields 28 and 26 shows a digit only when that
					' line's KimatsuZandaka is positive.
					Dim isZeroVisible As Boolean = If(0 < NullReplace.NDec(B11x01x02MeisaiView(iCount)("KimatsuZandaka")), True, False)
					' Per-line fields 27 and 28 are printed only in the cases without the rieki
					' flag, jyoken1 and jyoken3.
					If jyoken = jyokenkbn.jyoken1 OrElse jyoken = jyokenkbn.jyoken3 Then
						ReportText(report, "WA-B111-012-27(" + inlinecount.ToString("00") + ")", HtsReportCommon.NRSetFormat((NullReplace.NDec(B11x01x02MeisaiView(iCount)("SaikenHininGaku"))), "#,###,###,###,###", 19, True))
						ReportText(report, "WA-B111-012-28(" + inlinecount.ToString("00") + ")", HtsReportCommon.NRSetFormat((NullReplace.NDec(B11x01x02MeisaiView(iCount)("SashihikiIkkatsuGaku"))), GetFormatStyle(isZeroVisible, "#,###,###,###,###"), 19, True))
					End If

					ReportText(report, "WA-B111-012-KAMOKU(" + inlinecount.ToString("00") + ")", NullReplace.NStr(B11x01x02MeisaiView(iCount)("KamokuName")))
					'7-10.
					ReportText(report, "WA-B111-012-21(" + inlinecount.ToString("00") + ")", HtsReportCommon.NRSetFormat((NullReplace.NDec(B11x01x02MeisaiView(iCount)("KimatsuZandaka"))), "#,###,###,###,###", 19, True))
					ReportText(report, "WA-B111-012-22(" + inlinecount.ToString("00") + ")", HtsReportCommon.NRSetFormat((NullReplace.NDec(B11x01x02MeisaiView(iCount)("KashidaoreHininGaku"))), "#,###,###,###,###", 19, True))
					ReportText(report, "WA-B111-012-23(" + inlinecount.ToString("00") + ")", HtsReportCommon.NRSetFormat((NullReplace.NDec(B11x01x02MeisaiView(iCount)("KashidaoreMinashiGaku"))), "#,###,###,###,###", 19, True))
					ReportText(report, "WA-B111-012-24(" + inlinecount.ToString("00") + ")", HtsReportCommon.NRSetFormat((NullReplace.NDec(B11x01x02MeisaiView(iCount)("KobetsuUrikakeGaku"))), "#,###,###,###,###", 19, True))
					ReportText(report, "KinsenSaikenGaku(" + inlinecount.ToString("00") + ")", HtsReportCommon.NRSetFormat((NullReplace.NDec(B11x01x02MeisaiView(iCount)("KinsenSaikenGaku"))), "#,###,###,###,###", 19, True))
					ReportText(report, "RenketsuUrikakeGaku(" + inlinecount.ToString("00") + ")", HtsReportCommon.NRSetFormat((NullReplace.NDec(B11x01x02MeisaiView(iCount)("RenketsuUrikakeGaku"))), "#,###,###,###,###", 19, True))
					ReportText(report, "WA-B111-012-26(" + inlinecount.ToString("00") + ")", HtsReportCommon.NRSetFormat((NullReplace.NDec(B11x01x02MeisaiView(iCount)("KimatsuIkkatsuGaku"))), GetFormatStyle(isZeroVisible, "#,###,###,###,###"), 19, True))
				End If
			Next

		End Sub

		Private Sub EditDataSetB11x01x02Footer(ByVal report As EngineBase, ByVal b11x01x02 As HtsB11x01x02Data, ByVal htsBasic As HtsBasicInfoData)
			Dim row As HtsBasicInfoData.M_HtsBasicInfoRow = htsBasic.M_HtsBasicInfo(0)

			ReportText(report, "DEN-TEKIYONENDO", "令七・四・一")

			'罫線制御
			report.Visible("WA-Line-6-1-O", b11x01x02.M_HtsB11x01x02(0).KuriirePrintDelLineKbnLeft)
			report.Visible("WA-Line-6-1-U", b11x01x02.M_HtsB11x01x02(0).KuriirePrintDelLineKbnLeft)
			report.Visible("WA-Line-6-2-O", b11x01x02.M_HtsB11x01x02(0).KuriirePrintDelLineKbnRight)
			report.Visible("WA-Line-6-2-U", b11x01x02.M_HtsB11x01x02(0).KuriirePrintDelLineKbnRight)

		End Sub

		''' <summary>
		''' Every field is written twice, to the named object and to the same name with -S appended,
		''' so both objects receive the same value.
		''' </summary>
		Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)
			report.Text(objname, value)
			report.Text(objname + "-S", value)
		End Sub


		''' <summary>
		''' Swaps the last character of a custom numeric format. With isZeroVisible,
		''' "#,###,###,###,###" becomes "#,###,###,###,##0", so a zero value still prints a digit
		''' when used as a .NET custom format. Otherwise the last character becomes "#", and with
		''' the all-# formats used here a zero prints no digits. formatstring must not be empty,
		''' because Substring(0, -1) throws.
		''' </summary>
		Private Function GetFormatStyle(ByVal isZeroVisible As Boolean, ByVal formatstring As String) As String
			If isZeroVisible Then
				Return formatstring.Substring(0, formatstring.Length - 1) & "0"
			Else
				Return formatstring.Substring(0, formatstring.Length - 1) & "#"
			End If
		End Function
#End Region

	End Class
End Namespace
