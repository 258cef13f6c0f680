' Fills the schedule form one page at a time, with four detail rows to a page and a totals row.
' OutputEdit copies four tables out of the output data into typed datasets and works out how many
' pages the detail rows need. It then opens, fills and closes one form per page. On the first page
' CheckDataSet makes sure every table has at least one row, and an amount range check picks the
' layer set used on all pages. EditDataSet writes the header, the detail rows for that page and,
' on the last page, the totals row in slot 04, then returns the next page number that drives the
' loop. Nearly every field goes through ReportText, which writes the same value to both the normal
' field and its "-S" twin.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.Report2025
	''' <summary>
	''' 実額補助金・試験研究費（Ｂの16の2号様式―２）のEdit
	''' </summary>
	''' <remarks></remarks>
	<ClassVersion("11.3.0")> _
	Public Class HtsB16x02Edit
		Inherits EditBase

#Region "クラス変数"

		''' <summary> クラス名 </summary>
		Private Const ClassName As String = "HtsB16x02Edit"

		''' <summary> 明細4件ごとのあまり  </summary>
		Dim amari As Integer = 0
		''' <summary> 明細ページ数</summary>
		Dim pagecnt As Integer = 0
		''' <summary> 種類区分 </summary>
		Dim RepShuruiKbn As Boolean = True

		''' <summary> 新古区分 明細の謄本区分により 新補助金 or 翻刻 の場合 true</summary>
		Dim printKbn As Boolean = False
#End Region

#Region "OutputEdit"

		''' <summary>
		''' OutputEdit 実額補助金・試験研究費（Ｂの16の2号様式―２）
		''' </summary>
		''' <param name="Report">印刷エンジン</param>
		''' <param name="info">出力情報</param>
		''' <remarks></remarks>
		Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
			'共通情報
			Dim common As New CmmKomonsakiInfoData()
			' The datasets below start empty and are filled only from info.Data. They stay in use
			' across every page of the loop and are disposed only after the last page.
			Dim htsBasic As New HtsBasicInfoData()
			Dim b16x02 As New HtsB16x02Data()
			Dim b16x02Meisai As New HtsB16x02MeisaiData()
			' DataSet.Merge matches a table by its name. The names passed here must equal the
			' typed table names, or the typed accessors used later will not see the rows.
			common.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
			htsBasic.Merge(info.Data.Tables("M_HtsBasicInfo"))
			b16x02.Merge(info.Data.Tables("M_HtsB16x02"))
			b16x02Meisai.Merge(info.Data.Tables("M_HtsB16x02Meisai"))
			' Zero-based page number. The loop never increments it itself; each EditDataSet call
			' returns the next value.
			Dim meisaiId As Integer = 0

			' 明細件数取得（4件ごとに改ページ。3件まで、ページ数0 4～7件、ページ数1...）
			If b16x02Meisai.M_HtsB16x02Meisai.Count <= 3 Then
				' Up to three detail rows fit on one page beside the totals row, so only page 0 is
				' produced. Example: 3 rows give pagecnt 0 and amari 3, so page 0 shows rows in
				' slots 01 to 03 and totals in slot 04.
				pagecnt = 0
				' With three rows or fewer, amari equals the row count. With no detail rows amari
				' is 0, so page 0 holds only the header and totals. The count is taken before
				' CheckDataSet adds its placeholder row, so that row never changes it.
				amari = b16x02Meisai.M_HtsB16x02Meisai.Count Mod 4
			Else
				' pagecnt is the index of the last page, not the number of pages. Example: 5 rows
				' give 5 \ 4 = 1, so pages 0 and 1 print. 8 rows give 2, so pages 0, 1 and 2
				' print, and the last one holds totals only.
				pagecnt = b16x02Meisai.M_HtsB16x02Meisai.Count \ 4
				' A nonzero remainder means the last page has free slots, so its leftover rows
				' share that page with the totals. Zero means every detail page is full and the
				' last page carries totals alone. Example: 5 rows leave 1, so page 1 shows row 4
				' in slot 01 and totals in slot 04.
				amari = b16x02Meisai.M_HtsB16x02Meisai.Count Mod 4
			End If

			' The layer name is set once, while page 0 is filled, and LayerSet receives the same
			' value on every later page. For check-list printing it keeps the value it is declared
			' with.
			Dim LayerName As String = String.Empty

			' The bound is inclusive, so pages 0 through pagecnt are produced, which is pagecnt +
			' 1 forms. Example: 9 rows give pagecnt 2 and three forms.
			While meisaiId <= pagecnt

				' A new form is opened for each page, so every field, including the header, is
				' written again on each page. Fields left unwritten on a page stay blank there.
				Report.FormOpen("CORHTG20", False)	'対象をtxtにする。

				' The Finally block closes the form even when filling the page throws. The
				' exception then leaves both the loop and the method.
				Try

					'チェックリスト対応
					If meisaiId = 0 Then
						' Runs once, before anything is written. It guarantees row 0 exists in the
						' basic-info and summary tables that later steps index directly, and it
						' merges all four tables back into info.Data.
						CheckDataSet(info.Data, common, b16x02, htsBasic, b16x02Meisai)
						' The print kind comes from the shared ReportCommonInfo instance. Only
						' government-form printing chooses a layer set here.
						Select Case ReportCommonInfo.Instance.PrintSyurui
							Case PrintSyurui.Kokuzeiform_print
								' The range check runs after CheckDataSet, so it also inspects any
								' placeholder rows that were added.
								If Me.IsShukushoLayer(b16x02, b16x02Meisai) Then
									' Chosen when IsShukushoLayer returns True, which happens only
									' when every checked summary and detail amount lies inside
									' both limits.
									LayerName = "A,C,D,E"		'縮小用
								Else
									' Chosen as soon as any one checked amount, in the summary row
									' or in any detail row, falls outside the limits.
									LayerName = "B,C,D,E"		'共通
								End If
							Case PrintSyurui.Check_List_Print
								'何もしない
						End Select
					End If

					'レイヤー設定
					Report.LayerSet(LayerName)

					'初期化
					Me.PositionSetting(Report, info)

					'連続印刷(2ページ)
					meisaiId = Me.EditDataSet(Report, info, meisaiId, common, b16x02, htsBasic, b16x02Meisai)
				Finally
					' フォームのクローズ
					Report.FormClose()
				End Try

			End While

			' Released only after the last page, because EditDataSet reads these tables on every
			' page.
			common.Dispose()
			htsBasic.Dispose()
			b16x02.Dispose()
			b16x02Meisai.Dispose()

		End Sub

#End Region

#Region "CheckDataSet"


		''' <summary>
		''' 縮小レイヤーに該当するか？
		''' </summary>
		''' <remarks></remarks>
		Private Function IsShukushoLayer(ByVal b16x02 As HtsB16x02Data, ByVal b16x02Meisai As HtsB16x02MeisaiData) As Boolean

			'縮小レイヤーは帳票に対して該当するならば
			'帳票金額が12桁

			Const LIMIT_SHUKUSHO_MAXVAL As Decimal = 999999999999D
			' The lower limit has one nine fewer than the upper, so a negative amount with its
			' minus sign still takes at most 12 characters. The accepted range runs from
			' -99,999,999,999 to 999,999,999,999.
			Const LIMIT_SHUKUSHO_MINVAL As Decimal = -99999999999D

			'一つでも金額が12桁溢れていないかをチェック。
			If IsOutGakuLengthTotal(LIMIT_SHUKUSHO_MAXVAL, LIMIT_SHUKUSHO_MINVAL, b16x02) = False OrElse _
			   IsOutGakuLengthMeisai(LIMIT_SHUKUSHO_MAXVAL, LIMIT_SHUKUSHO_MINVAL, b16x02Meisai) = False Then
				' Each helper returns False when an amount is out of range. OrElse stops at the
				' first False, so the detail rows are scanned only when the summary row fits.
				Return False
			End If


			' True means every checked amount fits inside the limits, which makes OutputEdit pick
			' the layer list that begins with "A".
			Return True

		End Function


		''' <summary>
		''' 合計欄において金額が範囲を溢れていないかチェック
		''' </summary>
		''' <param name="limitMaxVal"></param>
		''' <param name="limitMinVal"></param>
		''' <param name="b16x02"></param>
		''' <returns></returns>
		''' <remarks></remarks>
		Private Function IsOutGakuLengthTotal(ByVal limitMaxVal As Decimal, ByVal limitMinVal As Decimal, ByVal b16x02 As HtsB16x02Data) As Boolean

			' Only row 0 of the summary table is checked; any further rows are not examined.
			With b16x02
				' An empty summary table skips the test and counts as in range. In practice
				' CheckDataSet has already added a row before this runs.
				If 0 < .M_HtsB16x02.Count Then

					' Each pair compares one raw amount with both limits using strict comparisons,
					' so a value equal to a limit passes. Example: 999,999,999,999 passes and
					' 1,000,000,000,000 fails. The column list matches the one in
					' IsOutGakuLengthMeisai column for column.
					If (limitMaxVal < .M_HtsB16x02.Item(0).ShutokuGakuSoto OrElse .M_HtsB16x02.Item(0).ShutokuGakuSoto < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).ShutokuGaku OrElse .M_HtsB16x02.Item(0).ShutokuGaku < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).AsshukuTsumitateGaku OrElse .M_HtsB16x02.Item(0).AsshukuTsumitateGaku < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).SashihikiShutokuGakuUchi OrElse .M_HtsB16x02.Item(0).SashihikiShutokuGakuUchi < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).SashihikiShutokuGaku OrElse .M_HtsB16x02.Item(0).SashihikiShutokuGaku < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).KisoKimatsuKiso OrElse .M_HtsB16x02.Item(0).KisoKimatsuKiso < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).KisoKimatsuTsumitate OrElse .M_HtsB16x02.Item(0).KisoKimatsuTsumitate < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).KisoTsumitateTorikuzushi OrElse .M_HtsB16x02.Item(0).KisoTsumitateTorikuzushi < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).KisoSashihikiKisoSoto OrElse .M_HtsB16x02.Item(0).KisoSashihikiKisoSoto < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).KisoSashihikiKiso OrElse .M_HtsB16x02.Item(0).KisoSashihikiKiso < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).KisoSonkinKeijo OrElse .M_HtsB16x02.Item(0).KisoSonkinKeijo < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).KisoZenkiKurikoshiSoto OrElse .M_HtsB16x02.Item(0).KisoZenkiKurikoshiSoto < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).KisoZenkiKurikoshi OrElse .M_HtsB16x02.Item(0).KisoZenkiKurikoshi < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).KisoTotal OrElse .M_HtsB16x02.Item(0).KisoTotal < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).KisoZenkiKurikoshiSpecialUchi OrElse .M_HtsB16x02.Item(0).KisoZenkiKurikoshiSpecialUchi < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).KisoZenkiKurikoshiSpecial OrElse .M_HtsB16x02.Item(0).KisoZenkiKurikoshiSpecial < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).KisoShokyakuGakuKiso OrElse .M_HtsB16x02.Item(0).KisoShokyakuGakuKiso < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).KyuSashihikiShutoku OrElse .M_HtsB16x02.Item(0).KyuSashihikiShutoku < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).KyuSanshutsuGaku1 OrElse .M_HtsB16x02.Item(0).KyuSanshutsuGaku1 < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).KyuZokaGaku OrElse .M_HtsB16x02.Item(0).KyuZokaGaku < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).KyuNormalShokyakuLimit OrElse .M_HtsB16x02.Item(0).KyuNormalShokyakuLimit < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).KyuSanshutsuGaku2 OrElse .M_HtsB16x02.Item(0).KyuSanshutsuGaku2 < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).ChoseimaeShokyakuGakuKakko OrElse .M_HtsB16x02.Item(0).ChoseimaeShokyakuGakuKakko < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).ChoseimaeShokyakuGaku OrElse .M_HtsB16x02.Item(0).ChoseimaeShokyakuGaku < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).ShokyakuHoshoRitsu OrElse .M_HtsB16x02.Item(0).ShokyakuHoshoRitsu < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).KaiteiShutokuGaku OrElse .M_HtsB16x02.Item(0).KaiteiShutokuGaku < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).KaiteiShokyakuGaku OrElse .M_HtsB16x02.Item(0).KaiteiShokyakuGaku < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).ZokaGaku OrElse .M_HtsB16x02.Item(0).ZokaGaku < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).NormalShokyakuLimit OrElse .M_HtsB16x02.Item(0).NormalShokyakuLimit < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).TokiNormalShokyakuLimit OrElse .M_HtsB16x02.Item(0).TokiNormalShokyakuLimit < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).SpecialShokyakuLimitSoto OrElse .M_HtsB16x02.Item(0).SpecialShokyakuLimitSoto < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).SpecialShokyakuLimit OrElse .M_HtsB16x02.Item(0).SpecialShokyakuLimit < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).ZenkiFusokuGakuUchi OrElse .M_HtsB16x02.Item(0).ZenkiFusokuGakuUchi < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).ZenkiFusokuGaku OrElse .M_HtsB16x02.Item(0).ZenkiFusokuGaku < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).TokiAllShokyakuLimitTotal OrElse .M_HtsB16x02.Item(0).TokiAllShokyakuLimitTotal < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).TokiShokyakuGaku OrElse .M_HtsB16x02.Item(0).TokiShokyakuGaku < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).SashihikiShokyakuGakuFusoku OrElse .M_HtsB16x02.Item(0).SashihikiShokyakuGakuFusoku < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).SashihikiShokyakuGakuChoka OrElse .M_HtsB16x02.Item(0).SashihikiShokyakuGakuChoka < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).ChokaZenkiKurikoshiGakuSoto OrElse .M_HtsB16x02.Item(0).ChokaZenkiKurikoshiGakuSoto < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).ChokaZenkiKurikoshiGaku OrElse .M_HtsB16x02.Item(0).ChokaZenkiKurikoshiGaku < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).ChokaTokiNinyoFusokuGaku OrElse .M_HtsB16x02.Item(0).ChokaTokiNinyoFusokuGaku < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).ChokaTokiNinyoTsumitateGaku OrElse .M_HtsB16x02.Item(0).ChokaTokiNinyoTsumitateGaku < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).ChokaYokukiKurikoshiGaku OrElse .M_HtsB16x02.Item(0).ChokaYokukiKurikoshiGaku < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).FusokuYokukiKurikoshiFusokuGaku OrElse .M_HtsB16x02.Item(0).FusokuYokukiKurikoshiFusokuGaku < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).FusokuTokiRoundGaku OrElse .M_HtsB16x02.Item(0).FusokuTokiRoundGaku < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).FusokuYokukiKurikoshiGaku OrElse .M_HtsB16x02.Item(0).FusokuYokukiKurikoshiGaku < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).FusokuYokukiKurikoshiZenkiGaku OrElse .M_HtsB16x02.Item(0).FusokuYokukiKurikoshiZenkiGaku < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).FusokuYokukiKurikoshiTokiGaku OrElse .M_HtsB16x02.Item(0).FusokuYokukiKurikoshiTokiGaku < limitMinVal) OrElse _
					   (limitMaxVal < .M_HtsB16x02.Item(0).MergerSpecialShokyakuFusokuGaku OrElse .M_HtsB16x02.Item(0).MergerSpecialShokyakuFusokuGaku < limitMinVal) Then
						' Returns at the first amount out of range. The caller only learns that
						' some amount failed, not which column.
						Return False
					End If

				End If
			End With

			' Reached when the table is empty or every listed column lies inside the limits.
			Return True

		End Function


		''' <summary>
		''' 明細欄において金額が範囲を溢れていないかチェック
		''' </summary>
		''' <param name="limitMaxVal"></param>
		''' <param name="limitMinVal"></param>
		''' <param name="b16x02Meisai"></param>
		''' <returns></returns>
		''' <remarks></remarks>
		Private Function IsOutGakuLengthMeisai(ByVal limitMaxVal As Decimal, ByVal limitMinVal As Decimal, ByVal b16x02Meisai As HtsB16x02MeisaiData) As Boolean

			With b16x02Meisai
				' Every detail row is checked in table order. An empty detail table skips the loop
				' and the method returns True.
				For idx As Integer = 0 To b16x02Meisai.M_HtsB16x02Meisai.Count - 1

					' Applies the same columns and the same strict comparisons as the summary
					' check to row idx.
					If (limitMaxVal < .M_HtsB16x02Meisai.Item(idx).ShutokuGakuSoto OrElse .M_HtsB16x02Meisai.Item(idx).ShutokuGakuSoto < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).ShutokuGaku OrElse .M_HtsB16x02Meisai.Item(idx).ShutokuGaku < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).AsshukuTsumitateGaku OrElse .M_HtsB16x02Meisai.Item(idx).AsshukuTsumitateGaku < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).SashihikiShutokuGakuUchi OrElse .M_HtsB16x02Meisai.Item(idx).SashihikiShutokuGakuUchi < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).SashihikiShutokuGaku OrElse .M_HtsB16x02Meisai.Item(idx).SashihikiShutokuGaku < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).KisoKimatsuKiso OrElse .M_HtsB16x02Meisai.Item(idx).KisoKimatsuKiso < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).KisoKimatsuTsumitate OrElse .M_HtsB16x02Meisai.Item(idx).KisoKimatsuTsumitate < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).KisoTsumitateTorikuzushi OrElse .M_HtsB16x02Meisai.Item(idx).KisoTsumitateTorikuzushi < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).KisoSashihikiKisoSoto OrElse .M_HtsB16x02Meisai.Item(idx).KisoSashihikiKisoSoto < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).KisoSashihikiKiso OrElse .M_HtsB16x02Meisai.Item(idx).KisoSashihikiKiso < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).KisoSonkinKeijo OrElse .M_HtsB16x02Meisai.Item(idx).KisoSonkinKeijo < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).KisoZenkiKurikoshiSoto OrElse .M_HtsB16x02Meisai.Item(idx).KisoZenkiKurikoshiSoto < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).KisoZenkiKurikoshi OrElse .M_HtsB16x02Meisai.Item(idx).KisoZenkiKurikoshi < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).KisoTotal OrElse .M_HtsB16x02Meisai.Item(idx).KisoTotal < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).KisoZenkiKurikoshiSpecialUchi OrElse .M_HtsB16x02Meisai.Item(idx).KisoZenkiKurikoshiSpecialUchi < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).KisoZenkiKurikoshiSpecial OrElse .M_HtsB16x02Meisai.Item(idx).KisoZenkiKurikoshiSpecial < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).KisoShokyakuGakuKiso OrElse .M_HtsB16x02Meisai.Item(idx).KisoShokyakuGakuKiso < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).KyuSashihikiShutoku OrElse .M_HtsB16x02Meisai.Item(idx).KyuSashihikiShutoku < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).KyuSanshutsuGaku1 OrElse .M_HtsB16x02Meisai.Item(idx).KyuSanshutsuGaku1 < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).KyuZokaGaku OrElse .M_HtsB16x02Meisai.Item(idx).KyuZokaGaku < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).KyuNormalShokyakuLimit OrElse .M_HtsB16x02Meisai.Item(idx).KyuNormalShokyakuLimit < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).KyuSanshutsuGaku2 OrElse .M_HtsB16x02Meisai.Item(idx).KyuSanshutsuGaku2 < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).ChoseimaeShokyakuGakuKakko OrElse .M_HtsB16x02Meisai.Item(idx).ChoseimaeShokyakuGakuKakko < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).ChoseimaeShokyakuGaku OrElse .M_HtsB16x02Meisai.Item(idx).ChoseimaeShokyakuGaku < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).ShokyakuHoshoRitsu OrElse .M_HtsB16x02Meisai.Item(idx).ShokyakuHoshoRitsu < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).KaiteiShutokuGaku OrElse .M_HtsB16x02Meisai.Item(idx).KaiteiShutokuGaku < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).KaiteiShokyakuGaku OrElse .M_HtsB16x02Meisai.Item(idx).KaiteiShokyakuGaku < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).ZokaGaku OrElse .M_HtsB16x02Meisai.Item(idx).ZokaGaku < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).NormalShokyakuLimit OrElse .M_HtsB16x02Meisai.Item(idx).NormalShokyakuLimit < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).TokiNormalShokyakuLimit OrElse .M_HtsB16x02Meisai.Item(idx).TokiNormalShokyakuLimit < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).SpecialShokyakuLimitSoto OrElse .M_HtsB16x02Meisai.Item(idx).SpecialShokyakuLimitSoto < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).SpecialShokyakuLimit OrElse .M_HtsB16x02Meisai.Item(idx).SpecialShokyakuLimit < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).ZenkiFusokuGakuUchi OrElse .M_HtsB16x02Meisai.Item(idx).ZenkiFusokuGakuUchi < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).ZenkiFusokuGaku OrElse .M_HtsB16x02Meisai.Item(idx).ZenkiFusokuGaku < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).TokiAllShokyakuLimitTotal OrElse .M_HtsB16x02Meisai.Item(idx).TokiAllShokyakuLimitTotal < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).TokiShokyakuGaku OrElse .M_HtsB16x02Meisai.Item(idx).TokiShokyakuGaku < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).SashihikiShokyakuGakuFusoku OrElse .M_HtsB16x02Meisai.Item(idx).SashihikiShokyakuGakuFusoku < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).SashihikiShokyakuGakuChoka OrElse .M_HtsB16x02Meisai.Item(idx).SashihikiShokyakuGakuChoka < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).ChokaZenkiKurikoshiGakuSoto OrElse .M_HtsB16x02Meisai.Item(idx).ChokaZenkiKurikoshiGakuSoto < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).ChokaZenkiKurikoshiGaku OrElse .M_HtsB16x02Meisai.Item(idx).ChokaZenkiKurikoshiGaku < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).ChokaTokiNinyoFusokuGaku OrElse .M_HtsB16x02Meisai.Item(idx).ChokaTokiNinyoFusokuGaku < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).ChokaTokiNinyoTsumitateGaku OrElse .M_HtsB16x02Meisai.Item(idx).ChokaTokiNinyoTsumitateGaku < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).ChokaYokukiKurikoshiGaku OrElse .M_HtsB16x02Meisai.Item(idx).ChokaYokukiKurikoshiGaku < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).FusokuYokukiKurikoshiFusokuGaku OrElse .M_HtsB16x02Meisai.Item(idx).FusokuYokukiKurikoshiFusokuGaku < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).FusokuTokiRoundGaku OrElse .M_HtsB16x02Meisai.Item(idx).FusokuTokiRoundGaku < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).FusokuYokukiKurikoshiGaku OrElse .M_HtsB16x02Meisai.Item(idx).FusokuYokukiKurikoshiGaku < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).FusokuYokukiKurikoshiZenkiGaku OrElse .M_HtsB16x02Meisai.Item(idx).FusokuYokukiKurikoshiZenkiGaku < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).FusokuYokukiKurikoshiTokiGaku OrElse .M_HtsB16x02Meisai.Item(idx).FusokuYokukiKurikoshiTokiGaku < limitMinVal) OrElse _
						(limitMaxVal < .M_HtsB16x02Meisai.Item(idx).MergerSpecialShokyakuFusokuGaku OrElse .M_HtsB16x02Meisai.Item(idx).MergerSpecialShokyakuFusokuGaku < limitMinVal) Then
						' One detail row out of range is enough to rule out the "A" layer set for
						' the whole report, because the layer is chosen once and reused on all
						' pages.
						Return False
					End If

				Next

			End With

			' Reached only when every detail row passed every comparison.
			Return True

		End Function

#End Region

#Region "EditDataSet"

		''' <summary>
		''' EditDataSet 実額補助金・試験研究費（Ｂの16の2号様式―２）
		''' </summary>
		''' <param name="meisaiId">明細ページ番号</param>
		''' <param name="info">出力情報</param>
		''' <remarks></remarks>
		Public Function EditDataSet(ByVal Report As EngineBase, _
									   ByVal info As OutputInfoItem, _
									   ByVal meisaiId As Integer, _
									   ByVal common As CmmKomonsakiInfoData, _
									   ByVal b16x02 As HtsB16x02Data, _
									   ByVal htsBasic As HtsBasicInfoData, _
									   ByVal b16x02Meisai As HtsB16x02MeisaiData) As Integer

			'種類区分
			If info.ReportSyurui = ReportSyurui.BunshoHyou OrElse _
				info.ReportSyurui = ReportSyurui.XbrlOut Then
				RepShuruiKbn = False
			End If

			If IsNothing(info.Customize) = False Then
				' CType casts the Customize object directly. Any object of another type makes the
				' cast throw InvalidCastException instead of being skipped.
				Dim HtsReportDataHolder As HtsReportDataHolderData = CType(info.Customize, HtsReportDataHolderData)
				printKbn = HtsReportDataHolder.PrintKbn
			End If

			' 基本情報
			Me.EditDataSetb16x02(Report, common, b16x02, htsBasic, meisaiId)

			' pagecnt is the index of the final page, so this test is True on exactly one call,
			' and only that page can carry the totals row.
			If pagecnt = meisaiId Then
				' amari = 0 means the earlier pages took every detail row, or there were none. The
				' last page then carries totals only, with no detail rows to print.
				If amari = 0 Then
					'最終ページのみ合計欄を印刷する
					Me.EditDataSetb16x02MeisaiGoukei(Report, b16x02, b16x02Meisai, meisaiId)
				Else
					'最終ページで合計欄か明細のうち多い方が表示されているページに明細と合計を印刷する
					Me.EditDataSetb16x02Meisai(Report, htsBasic, b16x02, b16x02Meisai, meisaiId)
					' The totals come after the detail rows and always use slot 04, which the at
					' most three leftover rows on this page never reach.
					Me.EditDataSetb16x02MeisaiGoukei(Report, b16x02, b16x02Meisai, meisaiId)
				End If
			Else
				'ページがまたがっている場合には、明細のみ印刷し、合計欄を印刷しない
				Me.EditDataSetb16x02Meisai(Report, htsBasic, b16x02, b16x02Meisai, meisaiId)
			End If

			' The While loop in OutputEdit ends once this returned value passes pagecnt. Example:
			' with pagecnt 1, the call for page 1 returns 2 and the loop stops.
			meisaiId = meisaiId + 1

			' The caller stores the returned value back into its page counter, so the method's
			' result is the only thing that moves the loop forward.
			Return meisaiId

		End Function

#End Region

#Region "   内部処理"

		''' <summary>
		''' データセットチェック
		''' </summary>
		''' <param name="ds">ds</param>
		''' <param name="common">共通情報</param>
		''' <param name="b16x02">別表16の2号（2）</param>
		''' <param name="htsBasic">別表16の2号（2）(基本情報)</param>
		''' <param name="b16x02Meisai">別表16の2号（2）(明細)</param>
		''' <remarks></remarks>
		Private Sub CheckDataSet(ByVal ds As DataSet, _
											   ByVal common As CmmKomonsakiInfoData, _
											   ByVal b16x02 As HtsB16x02Data, _
											   ByVal htsBasic As HtsBasicInfoData, _
											   ByVal b16x02Meisai As HtsB16x02MeisaiData)

			'共通情報
			If 0 = common.M_CmmKomonsakiInfo.Count Then
				' The placeholder row gets only the office and internal IDs from UserContext.
				' Every other column stays as NewRow created it.
				Dim commonRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
				commonRow = common.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
				commonRow.JimushoID = UserContext.JimushoID
				commonRow.NaibuID = UserContext.Komonsaki.NaibuID
				' The count test makes each block run only for an empty table. Tables that already
				' hold rows are left untouched.
				common.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(commonRow)

			End If

			'基本情報
			If 0 = htsBasic.M_HtsBasicInfo.Count Then
				Dim htsBasicRow As HtsBasicInfoData.M_HtsBasicInfoRow
				htsBasicRow = htsBasic.M_HtsBasicInfo.NewM_HtsBasicInfoRow
				htsBasicRow.JimushoID = UserContext.JimushoID
				htsBasicRow.NaibuID = UserContext.Komonsaki.NaibuID
				' Guarantees row 0 of the basic-info table exists. The header reads its month
				' count, and the detail rows use it for the 12-month test.
				htsBasic.M_HtsBasicInfo.AddM_HtsBasicInfoRow(htsBasicRow)
			End If

			'別表16の2号（2）
			If 0 = b16x02.M_HtsB16x02.Count Then
				Dim b16x02Row As HtsB16x02Data.M_HtsB16x02Row
				b16x02Row = b16x02.M_HtsB16x02.NewM_HtsB16x02Row
				b16x02Row.JimushoID = UserContext.JimushoID
				b16x02Row.NaibuID = UserContext.Komonsaki.NaibuID
				' Guarantees row 0 of the summary table exists. The header's applied amount, the
				' range check and the totals row all read it.
				b16x02.M_HtsB16x02.AddM_HtsB16x02Row(b16x02Row)
			End If

			'別表16の2号（2）明細
			If 0 = b16x02Meisai.M_HtsB16x02Meisai.Count Then
				Dim b16x02MeisaiRow As HtsB16x02MeisaiData.M_HtsB16x02MeisaiRow
				b16x02MeisaiRow = b16x02Meisai.M_HtsB16x02Meisai.NewM_HtsB16x02MeisaiRow
				b16x02MeisaiRow.JimushoID = UserContext.JimushoID
				b16x02MeisaiRow.NaibuID = UserContext.Komonsaki.NaibuID
				' The placeholder detail row gets number 0. It is added after pagecnt and amari
				' were computed, so with an empty table it is never printed: that single page
				' carries only header and totals.
				b16x02MeisaiRow.MeisaiID = 0
				b16x02Meisai.M_HtsB16x02Meisai.AddM_HtsB16x02MeisaiRow(b16x02MeisaiRow)
			End If

			'データセットにmerge
			ds.Merge(common.M_CmmKomonsakiInfo)
			ds.Merge(htsBasic.M_HtsBasicInfo)
			ds.Merge(b16x02.M_HtsB16x02)
			ds.Merge(b16x02Meisai.M_HtsB16x02Meisai)

		End Sub

		''' <summary>
		''' 実額補助金・試験研究費（Ｂの16の2号様式―２）データセット処理
		''' </summary>
		''' <remarks>バインドされるデータを設定する</remarks>
		Private Sub EditDataSetb16x02(ByVal report As EngineBase, _
									  ByVal common As CmmKomonsakiInfoData, _
									  ByVal b16x02 As HtsB16x02Data, _
									  ByVal htsBasic As HtsBasicInfoData, _
									  ByVal meisaiId As Integer)


			' 事業年度自
			Me.ReportText(report, "WR-B000-000-ZGYO-ZI", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))

			' 事業年度至
			Me.ReportText(report, "WR-B000-000-ZGYO-IT", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))

			' 納税者名
			Me.ReportText(report, "WA-B000-000-H-MEI", UserContext.Komonsaki.Name)

			' 事業年度または連結事業年度（月数）
			Me.ReportText(report, "WA-B160-020-TUKI-24", HtsReportCommon.NRSetFormat(htsBasic.M_HtsBasicInfo(0).NJigyoNendoTsukiRoundUp, "##", 2))


			' 特定増加研究開発費の適用額又は金額
			If meisaiId = 0 Then
				'電子申告用は別項目に出力
				If Not ReportCommonInfo.Instance.Etax Then
					' Written on page 0 only. e-Tax output puts the same value in a separately
					' named field instead of the printed one.
					Me.ReportText(report, "WA-SYOUGAKU", b16x02.M_HtsB16x02(0).NTekiyo)
				Else
					Me.ReportText(report, "WA-SYOUGAKU-E", b16x02.M_HtsB16x02(0).NTekiyo)
				End If
			End If

		End Sub

		''' <summary>
		''' 実額補助金・試験研究費（Ｂの16の2号様式―２）明細
		''' </summary>
		''' <remarks>バインドされるデータを設定する</remarks>
		Private Sub EditDataSetb16x02Meisai(ByVal report As EngineBase, _
											   ByVal htsBasic As HtsBasicInfoData, _
											   ByVal b16x02 As HtsB16x02Data, _
											   ByVal b16x02Meisai As HtsB16x02MeisaiData, _
											   ByVal meisaiId As Integer)

			' The last detail row index for this page, inclusive.
			Dim endIndex As Integer

			' Slot number on the form, counted from 1. It is formatted as "01" to "04" inside
			' every field name below.
			Dim index As Integer = 0
			' First detail row for this page, at four rows per page. Example: page 2 starts at row
			' 8.
			Dim sIndex As Integer = meisaiId * 4

			' Clamps the range to the last existing row. Example: with 6 rows, page 1 has sIndex
			' 4, and 4 + 3 = 7 exceeds 5, so endIndex becomes 5 and rows 4 and 5 go to slots 01
			' and 02.
			If sIndex + 3 <= b16x02Meisai.M_HtsB16x02Meisai.Count - 1 Then
				endIndex = sIndex + 3
			Else
				endIndex = b16x02Meisai.M_HtsB16x02Meisai.Count - 1
			End If

			' With fewer than four rows left, the unused slots are not written here. On the last
			' page slot 04 is then filled by the totals call.
			For i As Integer = sIndex To endIndex
				' Incremented before it is used, so the first row of every page lands in slot 01.
				index = index + 1

				' 種類
				Me.ReportText(report, "WE-B160-020-SYURUI-01(" & index.ToString("00") & ")", b16x02Meisai.M_HtsB16x02Meisai(i).NShisanShurui)

				'以下、個別入力マージ項目の場合空白にする

				' 構造
				If Not b16x02Meisai.M_HtsB16x02Meisai(i).InputMethodKbn Then
					' When InputMethodKbn is True, the structure field is left blank for that row.
					' The same test repeats below for other fields: category, dates, opening book
					' value, in-period changes, and columns 14, 15, 17, 19, 49 and 50.
					Me.ReportText(report, "WE-B160-020-KOZO-02(" & index.ToString("00") & ")", b16x02Meisai.M_HtsB16x02Meisai(i).NShisanKouzou)
				End If

				' 細目
				If Not b16x02Meisai.M_HtsB16x02Meisai(i).InputMethodKbn Then
					' The category is gated by the same flag as the structure, so for individually
					' entered rows both stay blank together.
					Me.ReportText(report, "WE-B160-020-SAIMOKU-03(" & index.ToString("00") & ")", b16x02Meisai.M_HtsB16x02Meisai(i).NShisanSaimoku)
				End If

				' 取得年月日
				If Not (b16x02Meisai.M_HtsB16x02Meisai(i).NShutokuDate Is Nothing) AndAlso _
					Not b16x02Meisai.M_HtsB16x02Meisai(i).InputMethodKbn Then
					' Skipped when the value is Nothing or the row is individually entered. A
					' DBNull value still reaches CreateDataStringYearMonthDay, which turns it into
					' an empty string.
					Me.ReportText(report, "WR-B160-020-SYMD-04(" & index.ToString("00") & ")", CreateDataStringYearMonthDay(b16x02Meisai.M_HtsB16x02Meisai(i).NShutokuDate))
				End If

				' 除去年月
				If Not b16x02Meisai.M_HtsB16x02Meisai(i).InputMethodKbn Then
					' There is no Nothing check here, unlike the acquisition date. DBNull is
					' handled inside CreateDataStringYearMonth.
					Me.ReportText(report, "WA-B160-020-GYM-05(" & index.ToString("00") & ")", CreateDataStringYearMonth(b16x02Meisai.M_HtsB16x02Meisai(i).NJyogyoDate))
				End If
				' 耐用年数
				Me.ReportText(report, "WA-B160-020-TAIYO-06(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NTaiyoNensu, "##", 2))
				' 取得価額 ({01}+{02}+{03}+{04}+{05}+}06}+{07}+{08} )
				Me.ReportText(report, "WA-B160-020-07-S(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NShutokuGakuSoto, "#,###,###,###,###", 19, True))
				' Amounts use a 19-character pattern with thousands separators. The "-S"-named
				' field written just before holds the companion value of the same column.
				Me.ReportText(report, "WA-B160-020-07(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NShutokuGaku, "#,###,###,###,###", 19, True))

				' 当該事業年度の中においてした資産の取得価額及びその償却額の計算に関する明細書の① ({07})
				Me.ReportText(report, "WA-B160-020-08(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NAsshukuTsumitateGaku, "#,###,###,###,###", 19, True))

				'控除しきれない金額の当該事業年度以後の繰越額(㉑の金額に異動がある場合には、前期繰越額の③に含まれる金額を控除する前の金額)
				If b16x02Meisai.M_HtsB16x02Meisai(i).SashihikiShutokuGakuUchi <> 0 Then
					' The "内" marker shows only when the raw inner amount is nonzero. Otherwise
					' the marker field is cleared explicitly.
					Me.ReportText(report, "SashihikiShutokuGakuUchi_Moji(" & index.ToString("00") & ")", "内")
				Else
					Me.ReportText(report, "SashihikiShutokuGakuUchi_Moji(" & index.ToString("00") & ")", String.Empty)
				End If
				' The inner amount is written whether or not it is zero. Only the marker beside it
				' depends on the value.
				Me.ReportText(report, "SashihikiShutokuGakuUchi(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NSashihikiShutokuGakuUchi, "#,###,###,###,###", 19, True))
				'控除しきれない金額の当該事業年度以後の繰越額（㉑の金額に異動がある場合には、前期繰越額の③に含まれる金額を控除した後の金額）
				Me.ReportText(report, "WA-B160-020-09(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NSashihikiShutokuGaku, "#,###,###,###,###", 19, True))

				'期首帳簿価額
				If Not b16x02Meisai.M_HtsB16x02Meisai(i).InputMethodKbn Then
					Me.ReportText(report, "WA-B160-020-10(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NKisoKimatsuKiso, "#,###,###,###,###", 19, True))
				End If

				'期中増加額
				If Not b16x02Meisai.M_HtsB16x02Meisai(i).InputMethodKbn Then
					' Individually entered rows leave the in-period increase blank, just like the
					' opening book value above.
					Me.ReportText(report, "WA-B160-020-11(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NKisoKimatsuTsumitate, "#,###,###,###,###", 19, True))
				End If

				'期中減少額
				If Not b16x02Meisai.M_HtsB16x02Meisai(i).InputMethodKbn Then
					' The in-period decrease follows the same InputMethodKbn rule.
					Me.ReportText(report, "WA-B160-020-12(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NKisoTsumitateTorikuzushi, "#,###,###,###,###", 19, True))
				End If

				'差引期首(中)帳簿価額
				Me.ReportText(report, "WA-B160-020-13-S(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NKisoSashihikiKisoSoto, "#,###,###,###,###", 19, True))
				' Written for every row whatever InputMethodKbn says, unlike the three book-value
				' fields above.
				Me.ReportText(report, "WA-B160-020-13(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NKisoSashihikiKiso, "#,###,###,###,###", 19, True))

				' One InputMethodKbn test gates the loss amount and both column 15 fields
				' together.
				If Not b16x02Meisai.M_HtsB16x02Meisai(i).InputMethodKbn Then
					'損金減額の額
					Me.ReportText(report, "WA-B160-020-14(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NKisoSonkinKeijo, "#,###,###,###,###", 19, True))

					'※ロジック計算 ({10}+{11}+{12}+{13}-{14}) ※改良仮対応(金額には適用額が表示されない）
					Me.ReportText(report, "WA-B160-020-15-S(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NKisoZenkiKurikoshiSoto, "#,###,###,###,###", 19, True))
					' Because both column 15 fields sit inside this block, individually entered
					' rows show neither.
					Me.ReportText(report, "WA-B160-020-15(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NKisoZenkiKurikoshi, "#,###,###,###,###", 19, True))
				End If

				'※ロジック計算 ({09}+{15} )
				Me.ReportText(report, "WA-B160-020-16(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NKisoTotal, "#,###,###,###,###", 19, True))

				' For individually entered rows the whole column 17 group stays blank, including
				' its e-Tax value.
				If Not b16x02Meisai.M_HtsB16x02Meisai(i).InputMethodKbn Then
					'既償却超過額又は減価償却超過額の特別税額控除に係る計上もれの金額
					If b16x02Meisai.M_HtsB16x02Meisai(i).KisoZenkiKurikoshiSpecialUchi <> 0 Then
						' Unlike SashihikiShutokuGakuUchi_Moji, this marker is not cleared when
						' the amount is zero. On a freshly opened form the field is simply left
						' unwritten.
						Me.ReportText(report, "KisoZenkiKurikoshiSpecialUchiMoji(" & index.ToString("00") & ")", "内")
					End If
					' The e-Tax field written after the main column 17 value receives column 17
					' minus this inner amount, each passed through NullReplace.NDec first.
					' Example: 500,000 with an inner 120,000 gives 380,000.
					Me.ReportText(report, "KisoZenkiKurikoshiSpecialUchi(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NKisoZenkiKurikoshiSpecialUchi, "#,###,###,###,###", 19, True))

					'※ロジック計算 ({10}+{11}+{12}+{13}-{14}) ※改良仮対応(金額には適用額が表示されない）
					Me.ReportText(report, "WA-B160-020-17(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NKisoZenkiKurikoshiSpecial, "#,###,###,###,###", 19, True))

					'※電子申告用※
					Me.ReportText(report, "DEN-B160-020-17(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(NullReplace.NDec(b16x02Meisai.M_HtsB16x02Meisai(i).NKisoZenkiKurikoshiSpecial) - NullReplace.NDec(b16x02Meisai.M_HtsB16x02Meisai(i).NKisoZenkiKurikoshiSpecialUchi), "#,###,###,###,###", 19, True))

				End If

				'償却保証額又は計算の基礎となる額
				Me.ReportText(report, "WA-B160-020-18(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NKisoShokyakuGakuKiso, "#,###,###,###,###", 19, True))

				' Column 19 is gated by InputMethodKbn. Columns 21 to 24 that follow are written
				' for every row.
				If Not b16x02Meisai.M_HtsB16x02Meisai(i).InputMethodKbn Then
					'既償却超過額又は減価償却超過額の取崩し(準備金の積立て、圧縮記帳の適用をした資産についてはその適用後の金額)
					Me.ReportText(report, "WA-B160-020-19(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NKyuSashihikiShutoku, "#,###,###,###,###", 19, True))
				End If

				'※ロジック計算 ({16}-{17}+{18})
				Me.ReportText(report, "WA-B160-020-21(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NKyuSanshutsuGaku1, "#,###,###,###,###", 19, True))

				'※ロジック計算 ({20} x{22} ←端数が生じた場合は整数に切り上げる）
				' ※ロジック計算 ({({16}-{17}+{18}) x {22}) ←端数が生じた場合は整数に切り上げる）
				Me.ReportText(report, "WA-B160-020-22(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NKyuZokaGaku, "#,###,###,###,###", 19, True))

				'※ロジック計算 {21} x {7}
				'※ロジック計算 {({16}-{17}+{18}) x {7}}
				Me.ReportText(report, "WA-B160-020-23(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NKyuNormalShokyakuLimit, "#,###,###,###,###", 19, True))

				'※ロジック計算 ({16}-{17}+{18}+{22}-{23})
				Me.ReportText(report, "WA-B160-020-24(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NKyuSanshutsuGaku2, "#,###,###,###,###", 19, True))

				'調整前償却額の額
				If NullReplace.NDec(b16x02Meisai.M_HtsB16x02Meisai(i).NChoseimaeShokyakuGakuKakko) <> 0 Then
					' The parenthesized value is written only when the bracketed amount is
					' nonzero, and the formatted number is wrapped in "(" and ")".
					Me.ReportText(report, "WA-B160-020-26-O(" & index.ToString("00") & ")", "(" & HtsReportCommon.NRSetFormat(NullReplace.NDec(b16x02Meisai.M_HtsB16x02Meisai(i).NChoseimaeShokyakuGakuKakko), "#,###,###,###,###", 19, True) & ")")
				End If

				'※ロジック計算 {24} x {25}
				Me.ReportText(report, "WA-B160-020-26(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NChoseimaeShokyakuGaku, "#,###,###,###,###", 19, True))

				'償却率（⑲（⑳に「調整前償却額の額」を加算した金額とする）の金額を1.000とした場合に乗じる率）又は改定償却率
				Me.ReportText(report, "WA-B160-020-28(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NShokyakuHoshoRitsu, "#,###,###,###,###", 19, True))

				'※ロジック計算 ({26} x {27})
				Me.ReportText(report, "WA-B160-020-31(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NKaiteiShokyakuGaku, "#,###,###,###,###", 19, True))

				'償却額の計算の基礎となる取得価額のうち⑲の金額で同項の規定の適用を受ける部分の金額
				Me.ReportText(report, "WA-B160-020-32(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NZokaGaku, "#,###,###,###,###", 19, True))

				'※ロジック計算 ({16}-{17}+18} x {7})
				Me.ReportText(report, "WA-B160-020-33(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NNormalShokyakuLimit, "#,###,###,###,###", 19, True))

				'※ロジック計算 ({29} + {32})
				Me.ReportText(report, "WA-B160-020-34(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NTokiNormalShokyakuLimit, "#,###,###,###,###", 19, True))

				'適用額（付表４－３の⑪）
				'適用額（付表４－３の⑨）
				'適用額（付表４－３の⑧）
				If b16x02Meisai.M_HtsB16x02Meisai(i).TekiyoKbn = False Then
					' TekiyoKbn False prints the applicable article and paragraph from the row's
					' own columns. The "条" and "項" labels are written as fields of their own.
					Me.ReportText(report, "TekiyoJo(" & index.ToString("00") & ")", b16x02Meisai.M_HtsB16x02Meisai(i).TekiyoJo)
					Me.ReportText(report, "TekiyoJo_Moji(" & index.ToString("00") & ")", "条")
					Me.ReportText(report, "TekiyoJo2(" & index.ToString("00") & ")", b16x02Meisai.M_HtsB16x02Meisai(i).TekiyoJo2)
					Me.ReportText(report, "TekiyoKo(" & index.ToString("00") & ")", b16x02Meisai.M_HtsB16x02Meisai(i).TekiyoKo)
					Me.ReportText(report, "TekiyoKo_Moji(" & index.ToString("00") & ")", "項")
				Else
					' TekiyoKbn True replaces the article and paragraph parts with one fixed
					' provision text in a combined field.
					Me.ReportText(report, "TekiyoJoko(" & index.ToString("00") & ")", "附則第67条第3項")
				End If

				'特別税額控除（⑳）の計算の基礎となった償却額相当額又は金額
				If b16x02Meisai.M_HtsB16x02Meisai(i).TekiyoJoKoShokyakuRitsu <> 0 Then
					' The rate is shown as a fraction of 100 only when nonzero, so a zero rate
					' leaves the field blank instead of a bare "/100". Example: 25 becomes the
					' formatted 25 followed by "/100".
					Me.ReportText(report, "WR-B160-020-35-U(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NTekiyoJoKoShokyakuRitsu, "###", 4) & "/100")
				End If

				'特別税額控除の計算の基礎となる額(㊱,㊲）相当額
				Me.ReportText(report, "WA-B160-020-36-S(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NSpecialShokyakuLimitSoto, "#,###,###,###,###", 19, True))

				'特別税額控除の計算の基礎となる額(㊱,㊲）相当額
				'特別税額控除の計算の基礎となる額㊱相当額
				If b16x02Meisai.M_HtsB16x02Meisai(i).TekiyoKbn = False Then
					' Both branches write the same field from the same value. The only difference
					' is the pattern's final placeholder.
					Me.ReportText(report, "WA-B160-020-36(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NSpecialShokyakuLimit, "#,###,###,###,###", 19, True))
				Else
					' For TekiyoKbn True the pattern ends in "0" instead of "#", the one
					' difference from the other branch.
					Me.ReportText(report, "WA-B160-020-36(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NSpecialShokyakuLimit, "#,###,###,###,##0", 19, True))
				End If

				'同上の金額に対する普通税額控除不足額
				If b16x02Meisai.M_HtsB16x02Meisai(i).ZenkiFusokuGakuUchi <> 0 Then
					' The marker is written only for a nonzero inner amount and is not cleared
					' otherwise, matching the column 17 marker.
					Me.ReportText(report, "ZenkiFusokuGakuUchiMoji(" & index.ToString("00") & ")", "内")
				End If
				' The inner amount and the main column 37 amount are both written on every row,
				' whatever the marker decision was.
				Me.ReportText(report, "ZenkiFusokuGakuUchi(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NZenkiFusokuGakuUchi, "#,###,###,###,###", 19, True))
				Me.ReportText(report, "WA-B160-020-37(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NZenkiFusokuGaku, "#,###,###,###,###", 19, True))

				'上記の計算の基礎となる金額に対する特別税額控除の控除割合（㉓）に相当する金額
				Me.ReportText(report, "WA-B160-020-38(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NTokiAllShokyakuLimitTotal, "#,###,###,###,###", 19, True))

				'※ロジック（㉙＋㉜－㉛）の計算の金額
				Me.ReportText(report, "WA-B160-020-39(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NTokiShokyakuGaku, "#,###,###,###,###", 19, True))

				'※ロジック（㊳－㊴）の計算の金額
				Me.ReportText(report, "WA-B160-020-40(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NSashihikiShokyakuGakuFusoku, "#,###,###,###,###", 19, True))

				'※ロジック（㊳－㊴）の計算の金額
				Me.ReportText(report, "WA-B160-020-41(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NSashihikiShokyakuGakuChoka, "#,###,###,###,###", 19, True))

				'調整後前期繰越（㊱－㊳）の金額（㊱－㊳がマイナスの場合（㊳超過の場合）には（㊱－㊳）の金額）
				Me.ReportText(report, "WA-B160-020-42-S(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NChokaZenkiKurikoshiGakuSoto, "#,###,###,###,###", 19, True))
				' Columns 36 through 48 and 51 are written for every row. Of that range only 49
				' and 50 depend on InputMethodKbn.
				Me.ReportText(report, "WA-B160-020-42(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NChokaZenkiKurikoshiGaku, "#,###,###,###,###", 19, True))

				'当期分特認額（㊷）に係る調整（㊳を上回る場合（前期繰超額がある場合にはそのい繰越超過額に達するまでの金額）とする）
				Me.ReportText(report, "WA-B160-020-43(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NChokaTokiNinyoFusokuGaku, "#,###,###,###,###", 19, True))

				'当期積増額（㊷）に係る調整（㊳を上回る場合（前期繰越額がある場合にはその繰越超過額に達するまでの金額）とする）
				Me.ReportText(report, "WA-B160-020-44(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NChokaTokiNinyoTsumitateGaku, "#,###,###,###,###", 19, True))

				''当期積増額（㊷）に係る調整（㊳を上回る場合（前期繰越額がある場合にはその繰越超過額に達するまでの金額）とする）
				Me.ReportText(report, "WA-B160-020-45(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NChokaYokukiKurikoshiGaku, "#,###,###,###,###", 19, True))

				'翌期繰越不足額（控除不足額順次発生の場合）（㊻）又は（㊻－㊺）の金額
				Me.ReportText(report, "WA-B160-020-46(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NFusokuYokukiKurikoshiFusokuGaku, "#,###,###,###,###", 19, True))

				'（㊸）に加算する過去5年以内の期間に含まれる各事業年度の適用額の合計額（事業年度制出規程の適用がある場合には⑰その経過措置がないものとする。）
				Me.ReportText(report, "WA-B160-020-47(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NFusokuTokiRoundGaku, "#,###,###,###,###", 19, True))

				'（㊹）又は⑩（⑩がマイナスの場合は0とし、控除不足額順次発生の場合には（㊹）から当期の控除不足額のうち（㊻－㊺）に達するまでの金額を控除する。）
				Me.ReportText(report, "WA-B160-020-48(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NFusokuYokukiKurikoshiGaku, "#,###,###,###,###", 19, True))

				' Columns 49 and 50 are blank for individually entered rows.
				If Not b16x02Meisai.M_HtsB16x02Meisai(i).InputMethodKbn Then
					'（㊹）又は⑩（⑩がマイナスの場合は0とし、控除不足額順次発生の場合には（㊹）から当期の控除不足額のうち（㊻－㊺）に達するまでの金額を控除する。）
					Me.ReportText(report, "WA-B160-020-49(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NFusokuYokukiKurikoshiZenkiGaku, "#,###,###,###,###", 19, True))

					'（㊹）又は⑩（⑩がマイナスの場合は0とし、控除不足額順次発生の場合には（㊹）から当期の控除不足額のうち（㊻－㊺）に達する金額を控除する。）
					Me.ReportText(report, "WA-B160-020-50(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NFusokuYokukiKurikoshiTokiGaku, "#,###,###,###,###", 19, True))
				End If

				'翌期繰越控除不足額（（控除不足額順次発生の場合）（㊻）又は（㊻－㊺）の金額と（㊼）に加算する過去5年以内の期間に含まれる各事業年度の適用額がある場合にはその各事業年度の適用額の合計額を加算した金額（事業年度制出規定の適用がある場合には⑰その経過措置がないものとする。）のうち少ない方の金額
				Me.ReportText(report, "WA-B160-020-51(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NMergerSpecialShokyakuFusokuGaku, "#,###,###,###,###", 19, True))

				' On a detail row, column 29 is printed only when the raw revised depreciation
				' amount is nonzero. The totals row prints it unconditionally.
				If NullReplace.NDec(0) <> b16x02Meisai.M_HtsB16x02Meisai(i).KaiteiShokyakuGaku Then
					'増資改定償却取得価額
					Me.ReportText(report, "WA-B160-020-29(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NKaiteiShutokuGaku, "#,###,###,###,###", 19, True))

				End If

				' The rate fields below are written only for rows not entered individually. Which
				' set applies depends on the removal date.
				If Not b16x02Meisai.M_HtsB16x02Meisai(i).InputMethodKbn Then
					' A missing removal date, or one on or before the first cutoff, selects the
					' Kyu-named rate fields. IsJyogyoDateNull is tested first, and OrElse then
					' skips reading JyogyoDate when it is null.
					If b16x02Meisai.M_HtsB16x02Meisai(i).IsJyogyoDateNull OrElse b16x02Meisai.M_HtsB16x02Meisai(i).JyogyoDate <= Date.Parse("2007/03/31") Then
						'率
						If NullReplace.NDec(0) = b16x02Meisai.M_HtsB16x02Meisai(i).KyuSanshutsuGaku2 Then
							' This rate prints only when KyuSanshutsuGaku2 is zero. With a nonzero
							' column 24 amount the rate field stays blank.
							Me.ReportText(report, "WA-B160-020-RITU-20(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NKyuShokyakuRitsu, "0.000", 5))
						End If

						'【電用】＝増加償却額（別表十六（二の二）付表８）の根拠（増加償却の割合）
						'※項目号が空白の場合の「％」印字の不具合回避
						If 0 <> b16x02Meisai.M_HtsB16x02Meisai(i).KyuZokaRitsu Then
							' The rate is written only when nonzero. Example: 15 becomes the
							' formatted 15 followed by "/100".
							Me.ReportText(report, "WR-B160-020-22-O(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NKyuZokaRitsu, "###", 4) & "/100")
						End If

					ElseIf Date.Parse("2007/04/01") <= b16x02Meisai.M_HtsB16x02Meisai(i).JyogyoDate Then
						'率
						If htsBasic.M_HtsBasicInfo(0).JigyoNendoTsukiRoundUp < 12 Then
							' Reached only when the fiscal year's rounded-up month count is below
							' 12. The bracketed rate is then printed in parentheses with three
							' decimals, and a zero value prints nothing.
							If NullReplace.NDec(b16x02Meisai.M_HtsB16x02Meisai(i).NShokyakuRitsuKakko) <> 0 Then
								Me.ReportText(report, "WA-B160-020-RITU-25-L(" & index.ToString("00") & ")", "(" & HtsReportCommon.NRSetFormat(NullReplace.NDec(b16x02Meisai.M_HtsB16x02Meisai(i).NShokyakuRitsuKakko), "0.000", 5) & ")")
							End If
						End If

						If NullReplace.NDec(0) <> b16x02Meisai.M_HtsB16x02Meisai(i).ShokyakuRitsu OrElse _
						   NullReplace.NDec(0) <> b16x02Meisai.M_HtsB16x02Meisai(i).ChoseimaeShokyakuGaku OrElse _
						   NullReplace.NDec(0) <> b16x02Meisai.M_HtsB16x02Meisai(i).HoshoRitsu OrElse _
						   NullReplace.NDec(0) <> b16x02Meisai.M_HtsB16x02Meisai(i).ShokyakuHoshoRitsu OrElse _
						   NullReplace.NDec(0) <> b16x02Meisai.M_HtsB16x02Meisai(i).ShokyakuRitsuKakko OrElse _
						   NullReplace.NDec(0) <> b16x02Meisai.M_HtsB16x02Meisai(i).ChoseimaeShokyakuGakuKakko Then
							' Rates 25 and 27 print together when any one of the six related raw
							' values is nonzero. When all six are zero, both fields stay blank.
							Me.ReportText(report, "WA-B160-020-RITU-25(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NShokyakuRitsu, "0.000", 5))
							' Rate 27 uses five decimals in a 7-character pattern, while rate 25
							' uses three decimals in 5 characters.
							Me.ReportText(report, "WA-B160-020-RITU-27(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NHoshoRitsu, "0.00000", 7))
						End If

						' Rate 30 follows the same test as column 29 and prints only with a
						' nonzero revised depreciation amount.
						If NullReplace.NDec(0) <> b16x02Meisai.M_HtsB16x02Meisai(i).KaiteiShokyakuGaku Then
							'率
							Me.ReportText(report, "WA-B160-020-RITU-30(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NKaiteiShokyakuRitsu, "0.000", 5))
						End If

						'【電用】増加償却額の根拠（増加償却の割合）
						'※項目号が空白の場合の「％」印字の不具合回避
						If 0 <> b16x02Meisai.M_HtsB16x02Meisai(i).ZokaRitsu Then
							' Same nonzero rule and "/100" suffix as the Kyu increase rate above.
							Me.ReportText(report, "WR-B160-020-32-O(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02Meisai.M_HtsB16x02Meisai(i).NZokaRitsu, "###", 4) & "/100")
						End If
					End If
				End If

				'摘要欄
				Me.ReportText(report, "WA-B160-020-BIKO(" & index.ToString("00") & ")", b16x02Meisai.M_HtsB16x02Meisai(i).NTekiyo)

				' 特定増加研究開発費の適用額又は金額
				Me.ReportText(report, "WA-SYOUGAKU(" & index.ToString("00") & ")", b16x02Meisai.M_HtsB16x02Meisai(i).NTekiyo)

				'電子申告用
				Me.ReportText(report, "WA-SYOUGAKU-E(" & index.ToString("00") & ")", b16x02Meisai.M_HtsB16x02Meisai(i).NTekiyo)

			Next

			' Runs once per detail call after the loop, and only for e-Tax output. It writes a
			' fixed era text straight through report.Text, so no "-S" copy is made.
			If ReportCommonInfo.Instance.Etax Then
				''(※「WR-TEKIYONENDO」による連番仕様)
				report.Text("DEN-TEKIYONENDO", "令七・四・一")
			End If

		End Sub

		''' <summary>
		''' 実額補助金・試験研究費（Ｂの16の2号様式―２）明細_合計のみ印字
		''' </summary>
		''' <remarks></remarks>
		Private Sub EditDataSetb16x02MeisaiGoukei(ByVal report As EngineBase, _
													 ByVal b16x02 As HtsB16x02Data, _
													 ByVal b16x02Meisai As HtsB16x02MeisaiData, _
													 ByVal meisaiId As Integer)

			' Totals always use slot 04. EditDataSet calls this only on the last page, where at
			' most three detail rows occupy slots 01 to 03.
			Dim index As Integer = 4

			' 種類
			Me.ReportText(report, "WE-B160-020-SYURUI-01(" & index.ToString("00") & ")", "　 合　　　計　 ")

			' 取得価額 ({01}+{02}+{03}+{04}+{05}+}06}+{07}+{08} )
			Me.ReportText(report, "WA-B160-020-07-S(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NShutokuGakuSoto, "#,###,###,###,###", 19, True))
			' Every total comes from summary row 0 of b16x02; nothing here adds up the detail
			' rows.
			Me.ReportText(report, "WA-B160-020-07(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NShutokuGaku, "#,###,###,###,###", 19, True))

			' 当該事業年度の中においてした資産の取得価額及びその償却額の計算に関する明細書の① ({07})
			Me.ReportText(report, "WA-B160-020-08(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NAsshukuTsumitateGaku, "#,###,###,###,###", 19, True))

			'控除しきれない金額の当該事業年度以後の繰越額(㉑の金額に異動がある場合には、前期繰越額の③に含まれる金額を控除する前の金額)
			If b16x02.M_HtsB16x02(0).SashihikiShutokuGakuUchi <> 0 Then
				' Same marker rule as on detail rows: "内" for a nonzero inner amount, cleared
				' otherwise.
				Me.ReportText(report, "SashihikiShutokuGakuUchi_Moji(" & index.ToString("00") & ")", "内")
			Else
				Me.ReportText(report, "SashihikiShutokuGakuUchi_Moji(" & index.ToString("00") & ")", String.Empty)
			End If
			' The inner amount is written regardless of the marker, as on detail rows.
			Me.ReportText(report, "SashihikiShutokuGakuUchi(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NSashihikiShutokuGakuUchi, "#,###,###,###,###", 19, True))

			'控除しきれない金額の当該事業年度以後の繰越額（㉑の金額に異動がある場合には、前期繰越額の③に含まれる金額を控除した後の金額）
			Me.ReportText(report, "WA-B160-020-09(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NSashihikiShutokuGaku, "#,###,###,###,###", 19, True))

			'期首帳簿価額
			Me.ReportText(report, "WA-B160-020-10(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NKisoKimatsuKiso, "#,###,###,###,###", 19, True))

			'期中増加額
			Me.ReportText(report, "WA-B160-020-11(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NKisoKimatsuTsumitate, "#,###,###,###,###", 19, True))

			'期中減少額
			Me.ReportText(report, "WA-B160-020-12(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NKisoTsumitateTorikuzushi, "#,###,###,###,###", 19, True))

			'差引期首(中)帳簿価額
			Me.ReportText(report, "WA-B160-020-13-S(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NKisoSashihikiKisoSoto, "#,###,###,###,###", 19, True))
			' Nothing in the totals row is gated by InputMethodKbn, so columns blank on
			' individually entered detail rows still get totals.
			Me.ReportText(report, "WA-B160-020-13(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NKisoSashihikiKiso, "#,###,###,###,###", 19, True))

			'損金減額の額
			Me.ReportText(report, "WA-B160-020-14(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NKisoSonkinKeijo, "#,###,###,###,###", 19, True))

			'※ロジック計算 ({10}+{11}+{12}+{13}-{14}) ※改良仮対応(金額には適用額が表示されない）
			Me.ReportText(report, "WA-B160-020-15-S(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NKisoZenkiKurikoshiSoto, "#,###,###,###,###", 19, True))
			' Both column 15 fields are written unconditionally here, unlike on detail rows.
			Me.ReportText(report, "WA-B160-020-15(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NKisoZenkiKurikoshi, "#,###,###,###,###", 19, True))

			'※ロジック計算 ({09}+{15} )
			Me.ReportText(report, "WA-B160-020-16(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NKisoTotal, "#,###,###,###,###", 19, True))

			'既償却超過額又は減価償却超過額の特別税額控除に係る計上もれの金額
			If b16x02.M_HtsB16x02(0).KisoZenkiKurikoshiSpecialUchi <> 0 Then
				' The marker is written only for a nonzero inner amount and is not cleared
				' otherwise.
				Me.ReportText(report, "KisoZenkiKurikoshiSpecialUchiMoji(" & index.ToString("00") & ")", "内")
			End If
			' The inner amount and the e-Tax difference after it are written on the totals row
			' without any InputMethodKbn test.
			Me.ReportText(report, "KisoZenkiKurikoshiSpecialUchi(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NKisoZenkiKurikoshiSpecialUchi, "#,###,###,###,###", 19, True))

			'※ロジック計算 ({10}+{11}+{12}+{13}-{14}) ※改良仮対応(金額には適用額が表示されない）
			Me.ReportText(report, "WA-B160-020-17(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NKisoZenkiKurikoshiSpecial, "#,###,###,###,###", 19, True))

			'※電子申告用※
			Me.ReportText(report, "DEN-B160-020-17(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(NullReplace.NDec(b16x02.M_HtsB16x02(0).NKisoZenkiKurikoshiSpecial) - NullReplace.NDec(b16x02.M_HtsB16x02(0).NKisoZenkiKurikoshiSpecialUchi), "#,###,###,###,###", 19, True))

			'償却保証額又は計算の基礎となる額
			Me.ReportText(report, "WA-B160-020-18(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NKisoShokyakuGakuKiso, "#,###,###,###,###", 19, True))

			'既償却超過額又は減価償却超過額の取崩し(準備金の積立て、圧縮記帳の適用をした資産についてはその適用後の金額)
			Me.ReportText(report, "WA-B160-020-19(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NKyuSashihikiShutoku, "#,###,###,###,###", 19, True))

			'※ロジック計算 ({16}-{17}+{18})
			Me.ReportText(report, "WA-B160-020-21(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NKyuSanshutsuGaku1, "#,###,###,###,###", 19, True))

			'※ロジック計算 ({20} x{22} ←端数が生じた場合は整数に切り上げる）
			' ※ロジック計算 ({({16}-{17}+{18}) x {22}) ←端数が生じた場合は整数に切り上げる)
			Me.ReportText(report, "WA-B160-020-22(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NKyuZokaGaku, "#,###,###,###,###", 19, True))

			'※ロジック計算 {21} x {7}
			'※ロジック計算 {({16}-{17}+{18}) x {7}}
			Me.ReportText(report, "WA-B160-020-23(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NKyuNormalShokyakuLimit, "#,###,###,###,###", 19, True))

			'※ロジック計算 ({16}-{17}+{18}+{22}-{23})
			Me.ReportText(report, "WA-B160-020-24(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NKyuSanshutsuGaku2, "#,###,###,###,###", 19, True))

			'調整前償却額の額
			If NullReplace.NDec(b16x02.M_HtsB16x02(0).NChoseimaeShokyakuGakuKakko) <> 0 Then
				' The totals row passes the bracketed amount straight to NRSetFormat; only the
				' nonzero test uses NullReplace.NDec.
				Me.ReportText(report, "WA-B160-020-26-O(" & index.ToString("00") & ")", "(" & HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NChoseimaeShokyakuGakuKakko, "#,###,###,###,###", 19, True) & ")")
			End If

			'※ロジック計算 {24} x {25}
			Me.ReportText(report, "WA-B160-020-26(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NChoseimaeShokyakuGaku, "#,###,###,###,###", 19, True))

			'償却率（⑲（⑳に「調整前償却額の額」を加算した金額とする）の金額を1.000とした場合に乗じる率）又は改定償却率
			Me.ReportText(report, "WA-B160-020-28(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NShokyakuHoshoRitsu, "#,###,###,###,###", 19, True))

			'増資改定償却取得価額
			Me.ReportText(report, "WA-B160-020-29(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NKaiteiShutokuGaku, "#,###,###,###,###", 19, True))

			'※ロジック計算 ({26} x {27})
			Me.ReportText(report, "WA-B160-020-31(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NKaiteiShokyakuGaku, "#,###,###,###,###", 19, True))

			'償却額の計算の基礎となる取得価額のうち⑲の金額で同項の規定の適用を受ける部分の金額
			Me.ReportText(report, "WA-B160-020-32(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NZokaGaku, "#,###,###,###,###", 19, True))

			'※ロジック計算 ({16}-{17}+18} x {7})
			Me.ReportText(report, "WA-B160-020-33(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NNormalShokyakuLimit, "#,###,###,###,###", 19, True))

			'※ロジック計算 ({29} + {32})
			Me.ReportText(report, "WA-B160-020-34(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NTokiNormalShokyakuLimit, "#,###,###,###,###", 19, True))


			'特別税額控除の計算の基礎となる額(㊱,㊲）相当額
			Me.ReportText(report, "WA-B160-020-36-S(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NSpecialShokyakuLimitSoto, "#,###,###,###,###", 19, True))

			'特別税額控除の計算の基礎となる額(㊱,㊲）相当額
			'特別税額控除の計算の基礎となる額㊱相当額
			Me.ReportText(report, "WA-B160-020-36(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NSpecialShokyakuLimit, "#,###,###,###,###", 19, True))

			'同上の金額に対する普通税額控除不足額
			If b16x02.M_HtsB16x02(0).ZenkiFusokuGakuUchi <> 0 Then
				Me.ReportText(report, "ZenkiFusokuGakuUchiMoji(" & index.ToString("00") & ")", "内")
			End If
			' The inner amount and column 37 are written unconditionally, as on detail rows.
			Me.ReportText(report, "ZenkiFusokuGakuUchi(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NZenkiFusokuGakuUchi, "#,###,###,###,###", 19, True))
			Me.ReportText(report, "WA-B160-020-37(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NZenkiFusokuGaku, "#,###,###,###,###", 19, True))

			'上記の計算の基礎となる金額に対する特別税額控除の控除割合（㉓）に相当する金額
			Me.ReportText(report, "WA-B160-020-38(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NTokiAllShokyakuLimitTotal, "#,###,###,###,###", 19, True))

			'※ロジック（㉙＋㉜－㉛）の計算の金額
			Me.ReportText(report, "WA-B160-020-39(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NTokiShokyakuGaku, "#,###,###,###,###", 19, True))

			'※ロジック（㊳－㊴）の計算の金額
			Me.ReportText(report, "WA-B160-020-40(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NSashihikiShokyakuGakuFusoku, "#,###,###,###,###", 19, True))

			'※ロジック（㊳－㊴）の計算の金額
			Me.ReportText(report, "WA-B160-020-41(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NSashihikiShokyakuGakuChoka, "#,###,###,###,###", 19, True))

			'調整後前期繰越（㊱－㊳）の金額（㊱－㊳がマイナスの場合（㊳超過の場合）には（㊱－㊳）の金額）
			Me.ReportText(report, "WA-B160-020-42-S(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NChokaZenkiKurikoshiGakuSoto, "#,###,###,###,###", 19, True))
			' Columns 42 through 51 are all written for the totals row, including 49 and 50, which
			' detail rows gate.
			Me.ReportText(report, "WA-B160-020-42(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NChokaZenkiKurikoshiGaku, "#,###,###,###,###", 19, True))

			'当期分特認額（㊷）に係る調整（㊳を上回る場合（前期繰超額がある場合にはそのい繰越超過額に達するまでの金額）とする）
			Me.ReportText(report, "WA-B160-020-43(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NChokaTokiNinyoFusokuGaku, "#,###,###,###,###", 19, True))

			'当期積増額（㊷）に係る調整（㊳を上回る場合（前期繰越額がある場合にはその繰越超過額に達するまでの金額）とする）
			Me.ReportText(report, "WA-B160-020-44(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NChokaTokiNinyoTsumitateGaku, "#,###,###,###,###", 19, True))

			''当期積増額（㊷）に係る調整（㊳を上回る場合（前期繰越額がある場合にはその繰越超過額に達するまでの金額）とする）
			Me.ReportText(report, "WA-B160-020-45(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NChokaYokukiKurikoshiGaku, "#,###,###,###,###", 19, True))

			'翌期繰越不足額（控除不足額順次発生の場合）（㊻）又は（㊻－㊺）の金額
			Me.ReportText(report, "WA-B160-020-46(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NFusokuYokukiKurikoshiFusokuGaku, "#,###,###,###,###", 19, True))

			'（㊸）に加算する過去5年以内の期間に含まれる各事業年度の適用額の合計額（事業年度制出規程の適用がある場合には⑰その経過措置がないものとする。）
			Me.ReportText(report, "WA-B160-020-47(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NFusokuTokiRoundGaku, "#,###,###,###,###", 19, True))

			'（㊹）又は⑩（⑩がマイナスの場合は0とし、控除不足額順次発生の場合には（㊹）から当期の控除不足額のうち（㊻－㊺）に達するまでの金額を控除する。）
			Me.ReportText(report, "WA-B160-020-48(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NFusokuYokukiKurikoshiGaku, "#,###,###,###,###", 19, True))

			'（㊹）又は⑩（⑩がマイナスの場合は0とし、控除不足額順次発生の場合には（㊹）から当期の控除不足額のうち（㊻－㊺）に達するまでの金額を控除する。）
			Me.ReportText(report, "WA-B160-020-49(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NFusokuYokukiKurikoshiZenkiGaku, "#,###,###,###,###", 19, True))

			'（㊹）又は⑩（⑩がマイナスの場合は0とし、控除不足額順次発生の場合には（㊹）から当期の控除不足額のうち（㊻－㊺）に達する金額を控除する。）
			Me.ReportText(report, "WA-B160-020-50(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NFusokuYokukiKurikoshiTokiGaku, "#,###,###,###,###", 19, True))

			'翌期繰越控除不足額（（控除不足額順次発生の場合）（㊻）又は（㊻－㊺）の金額と（㊼）に加算する過去5年以内の期間に含まれる各事業年度の適用額がある場合にはその各事業年度の適用額の合計額を加算した金額（事業年度制出規定子の適用がある場合には⑰その経過措置がないものとする。）のうち少ない方の金額
			Me.ReportText(report, "WA-B160-020-51(" & index.ToString("00") & ")", HtsReportCommon.NRSetFormat(b16x02.M_HtsB16x02(0).NMergerSpecialShokyakuFusokuGaku, "#,###,###,###,###", 19, True))

		End Sub

		''' <summary>
		''' 値のセットと縮小版へのセット
		''' </summary>
		''' <param name="objname">オブジェクト名</param>
		''' <param name="value">設定値</param>
		''' <remarks></remarks>
		Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)
			'通常指定
			report.Text(objname, value)
			'縮小用指定
			report.Text(objname & "-S", value)
		End Sub

		''' <summary>
		''' 日付を 年月日 形式に変換する
		''' </summary>
		''' <param name="dt">変換前の日付</param>
		''' <returns>変換後の文字列</returns>
		''' <remarks></remarks>
		Friend Shared Function CreateDataStringYearMonthDay(ByVal dt As Object) As String

			' DBNull returns an empty string. Any other value goes through CDate, so a value that
			' is not a date makes the conversion throw.
			If dt Is System.DBNull.Value Then
				Return String.Empty
			End If

			Dim strValue() As String
			Dim js As JapaneseEra
			Dim du As New DateUtil
			js = New JapaneseEra
			' The JapaneseEra made just before is replaced by the one DateUtil returns. Only that
			' result is used.
			js = du.ToJapaneseEra(CDate(dt))

			' Year 1 of an era is written as "元年" rather than a number, so that branch needs six
			' parts instead of seven.
			If js.Year = 1 Then
				ReDim strValue(5)
				' Only the first two characters of the era name are kept. Substring throws if the
				' era string is shorter than two characters.
				strValue(0) = js.Era.Substring(0, 2)
				strValue(1) = "元年"
				' ToString("##") drops leading zeros and RSet right-aligns the text to two
				' characters, so month 4 becomes " 4" and month 12 stays "12".
				strValue(2) = RSet(js.Month.ToString("##"), 2)
				strValue(3) = "月"
				strValue(4) = RSet(js.Day.ToString("##"), 2)
				strValue(5) = "日"
			Else
				ReDim strValue(6)
				strValue(0) = js.Era.Substring(0, 2)
				' Example: era year 5, month 4, day 1 produce the era prefix followed by " 5年 4月
				' 1日".
				strValue(1) = RSet(js.Year.ToString("##"), 2)
				strValue(2) = "年"
				strValue(3) = RSet(js.Month.ToString("##"), 2)
				strValue(4) = "月"
				strValue(5) = RSet(js.Day.ToString("##"), 2)
				strValue(6) = "日"
			End If

			' String.Concat joins the parts with no separator, so spacing comes only from the RSet
			' padding.
			Return String.Concat(strValue)

		End Function

		''' <summary>
		''' 日付を年月形式に変換する
		''' </summary>
		''' <param name="dt">変換前の日付</param>
		''' <returns>変換後の文字列</returns>
		''' <remarks></remarks>
		Private Function CreateDataStringYearMonth(ByVal dt As Object) As String

			' DBNull returns an empty string. Other values must convert with CDate.
			If dt Is System.DBNull.Value Then
				Return String.Empty
			End If

			Dim js As New JapaneseEra
			Dim du As New DateUtil
			js = du.ToJapaneseEra(CDate(dt))
			' Releasing du here, and creating a new JapaneseEra below, do not change the string
			' that is returned.
			du = Nothing
			Dim sWork As String = js.Era.Substring(0, 2)  '「平成」とかの元号
			' Year 1 becomes "元", and the shared "年" is added afterwards. Example: era year 1,
			' month 5 gives the prefix plus "元年 5月", and era year 12, month 11 gives "12年11月".
			If js.Year = 1 Then
				sWork = sWork & "元"
			Else
				sWork = sWork & RSet(js.Year.ToString("##"), 2)
			End If

			' Unlike CreateDataStringYearMonthDay, the result stops at the month and carries no
			' day.
			sWork = sWork & "年" & RSet(js.Month.ToString("##"), 2) & "月"

			js = New JapaneseEra

			Return sWork

		End Function

#End Region


	End Class
End Namespace
