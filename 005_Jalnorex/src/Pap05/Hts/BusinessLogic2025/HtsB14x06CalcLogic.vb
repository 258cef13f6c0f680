' Computes the detail rows of table M_HtsB14x06Meisai and writes their totals into the single
' header row of M_HtsB14x06, changing the DataSet in place. CalcControl and CalcBeppyo pass
' straight through to Calc and return whatever it returns. For each detail row, Calc derives
' profit and loss from transfer price and cost, limits them to a date window, prorates them over
' month counts, and then works out current and carried-forward adjustment amounts. The window is
' ChukanCalcDateFrom/To from M_HtsBasicInfo when ShinkokuKbn is "2", and the client's fiscal-year
' bounds in UserContext.Komonsaki otherwise. Steps within a row must keep their order, because
' each column reads columns written earlier in the same row.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.DataAccess2025.Dao

Namespace Pap05.Hts.BusinessLogic2025
	''' <summary>
	''' The class holds no fields, so all working state lives in the DataSet passed to each call and
	''' in Calc's local totals.
	''' </summary>
	<ClassVersionAttribute("11.4.0")> _
	Public Class HtsB14x06CalcLogic
		Inherits BusinessLogicBase
		''' <summary>
		''' 関連する別表の計算処理（コントロールデータセットの計算処理）
		''' </summary>
		''' <remarks>
		''' 
		''' </remarks>
        Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As System.Data.DataSet) As System.Data.DataSet

			' 計算処理メソッドを呼ぶ
			ds = Calc(UserContext, ds)

			' 戻り値の設定
			Return ds
		End Function
		''' <summary>
		''' 関連する別表の計算処理（帳票に表示するデータセットの計算処理）
		''' </summary>
		''' <remarks>
		''' 
		''' </remarks>
        Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As System.Data.DataSet) As System.Data.DataSet

			' 計算処理メソッドを呼ぶ
			ds = Calc(UserContext, ds)

			' 戻り値の設定
			Return ds
		End Function
		''' <summary>
		''' 計算処理
		''' </summary>
		''' <remarks>
		''' 
		''' </remarks>
        Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As System.Data.DataSet) As System.Data.DataSet

			' --------------------------------------------------------------------------
			' ローカル変数定義
			' --------------------------------------------------------------------------

			Dim drM_HtsB14x06 As DataRow = ds.Tables("M_HtsB14x06").Rows(0)

			' The eight totals start at zero and grow once per detail row. After the loop they
			' overwrite the header row fetched above, so a DataSet with no detail rows leaves
			' zeros in all eight header columns. The header table must already hold a row, because
			' Rows(0) is read before any of this runs.
			Dim TokiSonkinSannyuGakuGokei As Decimal = 0
			Dim TokiEkikinSannyuGakuGokei As Decimal = 0
			Dim RiekiChoseiKishuEkikinFusannyuGakuGokei As Decimal = 0
			Dim RiekiChoseiTokiEkikinSannyuGakuGokei As Decimal = 0
			Dim RiekiChoseiYokukiEkikinSannyuGakuGokei As Decimal = 0
			Dim SonshitsuChoseiKishuSonkinFusannyuGakuGokei As Decimal = 0
			Dim SonshitsuChoseiTokiSonkinSannyuGakuGokei As Decimal = 0
			Dim SonshitsuChoseiYokukiSonkinSannyuGakuGokei As Decimal = 0

			' Used only for ShokyakuTsukisu, which supplies the month count when a row's transfer
			' date falls inside the window.
			Dim calcDao As New HtsOtherCalcLogic

			'M_HtsB14x06Meisaiを1行ずつ処理していく
			For Each drM_HtsB14x06Meisai As DataRow In ds.Tables("M_HtsB14x06Meisai").Rows
				' Profit before adjustment is price minus cost, for example 1,200,000 − 1,000,000
				' = 200,000. A negative result means a loss, which is zeroed below and handled
				' separately through JotoSonshitsuGaku.
				drM_HtsB14x06Meisai("ChoseimaeJotoRiekiGaku") = NullReplace.NDec(drM_HtsB14x06Meisai("JotoTaikaGaku")) - NullReplace.NDec(drM_HtsB14x06Meisai("JotoGenkaGaku"))

				'ChoseimaeJotoRiekiGakuがマイナスだった場合、ゼロにする
				If NullReplace.NDec(drM_HtsB14x06Meisai("ChoseimaeJotoRiekiGaku")) < 0 Then
					' Floored at zero so that a loss never enters the profit chain.
					drM_HtsB14x06Meisai("ChoseimaeJotoRiekiGaku") = 0
				End If

				'上記の結果から調整後譲渡損益額を求めてセット
				drM_HtsB14x06Meisai("JotoRiekiGaku") = NullReplace.NDec(drM_HtsB14x06Meisai("ChoseimaeJotoRiekiGaku")) - NullReplace.NDec(drM_HtsB14x06Meisai("AsshukukichoSonkinSannyuGaku"))

				'調整後譲渡損益額がマイナスだった場合、ゼロにする
				If NullReplace.NDec(drM_HtsB14x06Meisai("JotoRiekiGaku")) < 0 Then
					' Adjusted profit is the floored profit minus AsshukukichoSonkinSannyuGaku,
					' also floored. For example, 200,000 − 50,000 = 150,000, while 200,000 −
					' 250,000 gives 0.
					drM_HtsB14x06Meisai("JotoRiekiGaku") = 0
				End If

				'期間内
				If NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "2" Then
					' When JotoDate is missing or outside the window, IsExistDateRange returns
					' False and the row contributes 0 to this column.
					If IsExistDateRange(drM_HtsB14x06Meisai("JotoDate"), ds.Tables("M_HtsBasicInfo").Rows(0)("ChukanCalcDateFrom"), ds.Tables("M_HtsBasicInfo").Rows(0)("ChukanCalcDateTo")) Then
						drM_HtsB14x06Meisai("TokiSonkinSannyuGaku") = NullReplace.NDec(drM_HtsB14x06Meisai("JotoRiekiGaku"))
					Else
						drM_HtsB14x06Meisai("TokiSonkinSannyuGaku") = 0
					End If
				Else
					' For any ShinkokuKbn other than "2", the window is the client's fiscal year
					' from UserContext.Komonsaki.
					If IsExistDateRange(drM_HtsB14x06Meisai("JotoDate"), UserContext.Komonsaki.FromJigyoNendo, UserContext.Komonsaki.ToJigyoNendo) Then
						drM_HtsB14x06Meisai("TokiSonkinSannyuGaku") = NullReplace.NDec(drM_HtsB14x06Meisai("JotoRiekiGaku"))
					Else
						drM_HtsB14x06Meisai("TokiSonkinSannyuGaku") = 0
					End If
				End If

				'この行の「当期の寄附修正に係る寄附金の損金算入額のたな卸し資産に係る金額」計を加算する
				TokiSonkinSannyuGakuGokei = TokiSonkinSannyuGakuGokei + NullReplace.NDec(drM_HtsB14x06Meisai("TokiSonkinSannyuGaku"))

				'上記の結果から譲渡損失額を求めてセット
				drM_HtsB14x06Meisai("JotoSonshitsuGaku") = NullReplace.NDec(drM_HtsB14x06Meisai("JotoGenkaGaku")) - NullReplace.NDec(drM_HtsB14x06Meisai("JotoTaikaGaku"))

				'譲渡損失額がマイナスだった場合、ゼロにする
				If NullReplace.NDec(drM_HtsB14x06Meisai("JotoSonshitsuGaku")) < 0 Then
					' Loss is cost minus price, floored at zero. A positive loss requires cost
					' above price, which already forced JotoRiekiGaku to 0. So a row never has
					' both JotoRiekiGaku and JotoSonshitsuGaku positive.
					drM_HtsB14x06Meisai("JotoSonshitsuGaku") = 0
				End If

				'期間内
				If NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "2" Then
					If IsExistDateRange(drM_HtsB14x06Meisai("JotoDate"), ds.Tables("M_HtsBasicInfo").Rows(0)("ChukanCalcDateFrom"), ds.Tables("M_HtsBasicInfo").Rows(0)("ChukanCalcDateTo")) Then
						' This column takes the loss amount, while TokiSonkinSannyuGaku above took
						' the profit amount; both use the same window test.
						drM_HtsB14x06Meisai("TokiEkikinSannyuGaku") = NullReplace.NDec(drM_HtsB14x06Meisai("JotoSonshitsuGaku"))
					Else
						drM_HtsB14x06Meisai("TokiEkikinSannyuGaku") = 0
					End If
				Else
					If IsExistDateRange(drM_HtsB14x06Meisai("JotoDate"), UserContext.Komonsaki.FromJigyoNendo, UserContext.Komonsaki.ToJigyoNendo) Then
						drM_HtsB14x06Meisai("TokiEkikinSannyuGaku") = NullReplace.NDec(drM_HtsB14x06Meisai("JotoSonshitsuGaku"))
					Else
						drM_HtsB14x06Meisai("TokiEkikinSannyuGaku") = 0
					End If
				End If

				'この行の「当期の寄附修正に係る寄附金の損金算入額のたな卸し資産に係る金額」計を加算する
				TokiEkikinSannyuGakuGokei = TokiEkikinSannyuGakuGokei + NullReplace.NDec(drM_HtsB14x06Meisai("TokiEkikinSannyuGaku"))

				'事業年度開始日の属する事業年度(期限切れ不納付功績額益金算入時期がある事業年度開始日の属する事業年度)中の現金化期間
				'期間の計算
				If NullReplace.NInt(drM_HtsB14x06Meisai("KambenGenkaShokyakuKikan")) = 0 Then
					' A zero Genka period clears the count and both prorated amounts. It also
					' keeps the division below from running with a zero divisor.
					drM_HtsB14x06Meisai("KambenGenkaTokiTsukisu") = 0
					drM_HtsB14x06Meisai("KambenGenkaTokiEkikinSannyuGaku") = 0
					drM_HtsB14x06Meisai("KambenGenkaTokiSonkinSannyuGaku") = 0
				Else
					If NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "2" Then
						If IsExistDateRange(drM_HtsB14x06Meisai("JotoDate"), ds.Tables("M_HtsBasicInfo").Rows(0)("ChukanCalcDateFrom"), ds.Tables("M_HtsBasicInfo").Rows(0)("ChukanCalcDateTo")) Then
							' When the transfer date is inside the window, the month count comes
							' from ShokyakuTsukisu over that window, with the transfer date passed
							' in. CDate on the window bounds here is safe only because the range
							' check just confirmed they are not null.
							drM_HtsB14x06Meisai("KambenGenkaTokiTsukisu") = calcDao.ShokyakuTsukisu(CDate(ds.Tables("M_HtsBasicInfo").Rows(0)("ChukanCalcDateFrom")), CDate(ds.Tables("M_HtsBasicInfo").Rows(0)("ChukanCalcDateTo")), ds, CDate(drM_HtsB14x06Meisai("JotoDate")))
						Else
							' When the transfer date is outside the window or missing, the month
							' count falls back to JigyoNendoTsukiRoundUp from the basic info row.
							drM_HtsB14x06Meisai("KambenGenkaTokiTsukisu") = NullReplace.NInt(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp"))
						End If
					Else
						If IsExistDateRange(drM_HtsB14x06Meisai("JotoDate"), UserContext.Komonsaki.FromJigyoNendo, UserContext.Komonsaki.ToJigyoNendo) Then
							drM_HtsB14x06Meisai("KambenGenkaTokiTsukisu") = calcDao.ShokyakuTsukisu(UserContext.Komonsaki.FromJigyoNendo, UserContext.Komonsaki.ToJigyoNendo, ds, CDate(drM_HtsB14x06Meisai("JotoDate")))
						Else
							drM_HtsB14x06Meisai("KambenGenkaTokiTsukisu") = NullReplace.NInt(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp"))
						End If
					End If

					'金額の計算　円未満切り捨て
					drM_HtsB14x06Meisai("KambenGenkaTokiEkikinSannyuGaku") = Math.RoundDown(Math.Divide(NullReplace.NDec(drM_HtsB14x06Meisai("JotoRiekiGaku")) * NullReplace.NDec(drM_HtsB14x06Meisai("KambenGenkaTokiTsukisu")), NullReplace.NDec(drM_HtsB14x06Meisai("KambenGenkaShokyakuKikan")), 10), 0)
					' The loss is prorated the same way the line above prorates the profit: amount
					' × months ÷ period, rounded down to whole yen. For example, a loss of 100,000
					' over 7 of 60 months gives 11,666.67, stored as 11,666. Because profit and
					' loss are never both positive, at most one of the two Genka amounts is
					' non-zero.
					drM_HtsB14x06Meisai("KambenGenkaTokiSonkinSannyuGaku") = Math.RoundDown(Math.Divide(NullReplace.NDec(drM_HtsB14x06Meisai("JotoSonshitsuGaku")) * NullReplace.NDec(drM_HtsB14x06Meisai("KambenGenkaTokiTsukisu")), NullReplace.NDec(drM_HtsB14x06Meisai("KambenGenkaShokyakuKikan")), 10), 0)
				End If

				'事業年度開始日の属する事業年度(期限切れ不納付功績額益金算入時期がある事業年度開始日の属する事業年度)中の現金化期間
				'期間の計算
				If NullReplace.NInt(drM_HtsB14x06Meisai("KambenKurinobeShishutsuKikan")) = 0 Then
					' The Kurinobe period gets its own zero guard, window test and month count,
					' independent of the Genka branch above.
					drM_HtsB14x06Meisai("KambenKurinobeTokiTsukisu") = 0
					drM_HtsB14x06Meisai("KambenKurinobeTokiEkikinSannyuGaku") = 0
					drM_HtsB14x06Meisai("KambenKurinobeTokiSonkinSannyuGaku") = 0
				Else
					If NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "2" Then
						If IsExistDateRange(drM_HtsB14x06Meisai("JotoDate"), ds.Tables("M_HtsBasicInfo").Rows(0)("ChukanCalcDateFrom"), ds.Tables("M_HtsBasicInfo").Rows(0)("ChukanCalcDateTo")) Then
							drM_HtsB14x06Meisai("KambenKurinobeTokiTsukisu") = calcDao.ShokyakuTsukisu(CDate(ds.Tables("M_HtsBasicInfo").Rows(0)("ChukanCalcDateFrom")), CDate(ds.Tables("M_HtsBasicInfo").Rows(0)("ChukanCalcDateTo")), ds, CDate(drM_HtsB14x06Meisai("JotoDate")))
						Else
							drM_HtsB14x06Meisai("KambenKurinobeTokiTsukisu") = NullReplace.NInt(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp"))
						End If
					Else
						If IsExistDateRange(drM_HtsB14x06Meisai("JotoDate"), UserContext.Komonsaki.FromJigyoNendo, UserContext.Komonsaki.ToJigyoNendo) Then
							drM_HtsB14x06Meisai("KambenKurinobeTokiTsukisu") = calcDao.ShokyakuTsukisu(UserContext.Komonsaki.FromJigyoNendo, UserContext.Komonsaki.ToJigyoNendo, ds, CDate(drM_HtsB14x06Meisai("JotoDate")))
						Else
							drM_HtsB14x06Meisai("KambenKurinobeTokiTsukisu") = NullReplace.NInt(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp"))
						End If
					End If

					'金額の計算　円未満切り捨て
					drM_HtsB14x06Meisai("KambenKurinobeTokiEkikinSannyuGaku") = Math.RoundDown(Math.Divide(NullReplace.NDec(drM_HtsB14x06Meisai("JotoRiekiGaku")) * NullReplace.NDec(drM_HtsB14x06Meisai("KambenKurinobeTokiTsukisu")), NullReplace.NDec(drM_HtsB14x06Meisai("KambenKurinobeShishutsuKikan")), 10), 0)
					' This uses the same proration as Genka but with KambenKurinobeShishutsuKikan
					' as the divisor. For example, a profit of 1,000,000 over 12 of 60 months
					' gives 200,000.
					drM_HtsB14x06Meisai("KambenKurinobeTokiSonkinSannyuGaku") = Math.RoundDown(Math.Divide(NullReplace.NDec(drM_HtsB14x06Meisai("JotoSonshitsuGaku")) * NullReplace.NDec(drM_HtsB14x06Meisai("KambenKurinobeTokiTsukisu")), NullReplace.NDec(drM_HtsB14x06Meisai("KambenKurinobeShishutsuKikan")), 10), 0)
				End If

				'（罫線22）
				If NullReplace.NBool(drM_HtsB14x06Meisai("RiekiChoseiTokiEkikinSannyuGakuKbn")) = False Then
					' The amount is recomputed only when the row's flag is False; when it is True,
					' the stored value stays as it is. For the reasons "譲渡", "貸倒れ" and "除却", the
					' whole opening amount is taken. For any other reason, the amount is the sum
					' of the two prorated profit amounts.
					Select Case NullReplace.NStr(drM_HtsB14x06Meisai("TokiChoseiJiyu"))
						Case "譲渡", "貸倒れ", "除却"
							drM_HtsB14x06Meisai("RiekiChoseiTokiEkikinSannyuGaku") = NullReplace.NDec(drM_HtsB14x06Meisai("RiekiChoseiKishuEkikinFusannyuGaku"))
						Case Else
							drM_HtsB14x06Meisai("RiekiChoseiTokiEkikinSannyuGaku") = NullReplace.NDec(drM_HtsB14x06Meisai("KambenGenkaTokiEkikinSannyuGaku")) + NullReplace.NDec(drM_HtsB14x06Meisai("KambenKurinobeTokiEkikinSannyuGaku"))
					End Select

					'上記金額がマイナスだった場合、ゼロにする
					If NullReplace.NDec(drM_HtsB14x06Meisai("RiekiChoseiTokiEkikinSannyuGaku")) < 0 Then
						' Floored at zero, so it cannot push the carry-forward below upward
						' through subtraction.
						drM_HtsB14x06Meisai("RiekiChoseiTokiEkikinSannyuGaku") = 0
					End If
				End If

				'この行の「利益積立金額の計算上控除調整した金額（期類切れ不納付2欠陥額に係るものを除く。）」計を加算する
				RiekiChoseiKishuEkikinFusannyuGakuGokei = RiekiChoseiKishuEkikinFusannyuGakuGokei + NullReplace.NDec(drM_HtsB14x06Meisai("RiekiChoseiKishuEkikinFusannyuGaku"))

				' --------------------------------------------------------------------------
				' この行の調整額等の計算をする
				' --------------------------------------------------------------------------
				'	利益積立金額の計算上調整された金額（超える部分計）
				RiekiChoseiTokiEkikinSannyuGakuGokei = RiekiChoseiTokiEkikinSannyuGakuGokei + NullReplace.NDec(drM_HtsB14x06Meisai("RiekiChoseiTokiEkikinSannyuGaku"))
				' The carry-forward base is JotoRiekiGaku when the opening amount is zero, and the
				' opening amount otherwise. The current amount is then subtracted. For example, an
				' opening 300,000 and current 120,000 give 180,000; an opening 0, profit 150,000
				' and current 30,000 give 120,000.
				If NullReplace.NDec(drM_HtsB14x06Meisai("RiekiChoseiKishuEkikinFusannyuGaku")) = 0 Then
					drM_HtsB14x06Meisai("RiekiChoseiYokukiEkikinSannyuGaku") = NullReplace.NDec(drM_HtsB14x06Meisai("JotoRiekiGaku")) - NullReplace.NDec(drM_HtsB14x06Meisai("RiekiChoseiTokiEkikinSannyuGaku"))
				Else
					drM_HtsB14x06Meisai("RiekiChoseiYokukiEkikinSannyuGaku") = NullReplace.NDec(drM_HtsB14x06Meisai("RiekiChoseiKishuEkikinFusannyuGaku")) - NullReplace.NDec(drM_HtsB14x06Meisai("RiekiChoseiTokiEkikinSannyuGaku"))
				End If

				'上記金額がマイナスだった場合、ゼロにする
				If NullReplace.NDec(drM_HtsB14x06Meisai("RiekiChoseiYokukiEkikinSannyuGaku")) < 0 Then
					' Floored at zero. This matters when the current amount, for instance a
					' prorated sum, exceeds the base.
					drM_HtsB14x06Meisai("RiekiChoseiYokukiEkikinSannyuGaku") = 0
				End If

				'この行の「利益積立金額の翌期繰越額」計を加算する
				RiekiChoseiYokukiEkikinSannyuGakuGokei = RiekiChoseiYokukiEkikinSannyuGakuGokei + NullReplace.NDec(drM_HtsB14x06Meisai("RiekiChoseiYokukiEkikinSannyuGaku"))

				' Mirrors the profit-side block at the top for losses. The SonshitsuChosei flag
				' decides whether the stored value is recomputed, and the same three reasons
				' select the opening amount instead of the prorated loss sum.
				If NullReplace.NBool(drM_HtsB14x06Meisai("SonshitsuChoseiTokiSonkinSannyuGakuKbn")) = False Then
					Select Case NullReplace.NStr(drM_HtsB14x06Meisai("TokiChoseiJiyu"))
						Case "譲渡", "貸倒れ", "除却"
							drM_HtsB14x06Meisai("SonshitsuChoseiTokiSonkinSannyuGaku") = NullReplace.NDec(drM_HtsB14x06Meisai("SonshitsuChoseiKishuSonkinFusannyuGaku"))
						Case Else
							drM_HtsB14x06Meisai("SonshitsuChoseiTokiSonkinSannyuGaku") = NullReplace.NDec(drM_HtsB14x06Meisai("KambenGenkaTokiSonkinSannyuGaku")) + NullReplace.NDec(drM_HtsB14x06Meisai("KambenKurinobeTokiSonkinSannyuGaku"))
					End Select
					'上記金額がマイナスだった場合、ゼロにする
					If NullReplace.NDec(drM_HtsB14x06Meisai("SonshitsuChoseiTokiSonkinSannyuGaku")) < 0 Then
						drM_HtsB14x06Meisai("SonshitsuChoseiTokiSonkinSannyuGaku") = 0
					End If
				End If

				'	欠損金額の計上額又は損金算入額の計算上調整された金額（期類切れ不納付計）
				SonshitsuChoseiKishuSonkinFusannyuGakuGokei = SonshitsuChoseiKishuSonkinFusannyuGakuGokei + NullReplace.NDec(drM_HtsB14x06Meisai("SonshitsuChoseiKishuSonkinFusannyuGaku"))

				'（罫線45）
				SonshitsuChoseiTokiSonkinSannyuGakuGokei = SonshitsuChoseiTokiSonkinSannyuGakuGokei + NullReplace.NDec(drM_HtsB14x06Meisai("SonshitsuChoseiTokiSonkinSannyuGaku"))
				' Mirrors the profit carry-forward. For example, an opening 0, loss 80,000 and
				' current 20,000 carry 60,000; an opening 50,000 and current 70,000 give −20,000,
				' which is floored to 0 below.
				If NullReplace.NDec(drM_HtsB14x06Meisai("SonshitsuChoseiKishuSonkinFusannyuGaku")) = 0 Then
					drM_HtsB14x06Meisai("SonshitsuChoseiYokukiSonkinSannyuGaku") = NullReplace.NDec(drM_HtsB14x06Meisai("JotoSonshitsuGaku")) - NullReplace.NDec(drM_HtsB14x06Meisai("SonshitsuChoseiTokiSonkinSannyuGaku"))
				Else
					drM_HtsB14x06Meisai("SonshitsuChoseiYokukiSonkinSannyuGaku") = NullReplace.NDec(drM_HtsB14x06Meisai("SonshitsuChoseiKishuSonkinFusannyuGaku")) - NullReplace.NDec(drM_HtsB14x06Meisai("SonshitsuChoseiTokiSonkinSannyuGaku"))
				End If

				'上記金額がマイナスだった場合、ゼロにする
				If NullReplace.NDec(drM_HtsB14x06Meisai("SonshitsuChoseiYokukiSonkinSannyuGaku")) < 0 Then
					drM_HtsB14x06Meisai("SonshitsuChoseiYokukiSonkinSannyuGaku") = 0
				End If

				'この行の「欠損金額の計上額又は損金算入額の翌期繰越額」計を加算する
				SonshitsuChoseiYokukiSonkinSannyuGakuGokei = SonshitsuChoseiYokukiSonkinSannyuGakuGokei + NullReplace.NDec(drM_HtsB14x06Meisai("SonshitsuChoseiYokukiSonkinSannyuGaku"))

			Next
			'ヘッダー部を計算（ここから）
			With drM_HtsB14x06
				' Every header column is overwritten with this run's totals, so values already in
				' the header never carry over between calls.
				.Item("TokiSonkinSannyuGaku") = TokiSonkinSannyuGakuGokei	'期類切れ不納附功績の益金算入額又5は損金算入額の計算に関する明細書の「④の計　当期の寄附修正に係たる寄附金の損金算入額のたな卸し資産に係る金額」の「計」の金額を転記する。
				.Item("TokiEkikinSannyuGaku") = TokiEkikinSannyuGakuGokei	'期類切れ不納附功績の益金算入額又5は損金算入額の計算に関する明細書の「計　当期の寄附修正に係たる寄附金の損金算入額のたな卸し資産以外のものに係る別段の定めによるにより益金の額又は損金の額に算入される金額」の「計」の金額を転記する。
				.Item("RiekiChoseiKishuEkikinFusannyuGaku") = RiekiChoseiKishuEkikinFusannyuGakuGokei	'期類切れ不納附功績の益金算入額又5は損金算入額の計算に関する明細書の「計　利益積立金額の計算に関する明細書）の10現金化期間がある場合の調整」の(33)の各事業年度の「計　利益積立金額の計算上調整された金額」のうち減算された金額（イ-ロ+ハ）の金額を転記する。
				.Item("RiekiChoseiTokiEkikinSannyuGaku") = RiekiChoseiTokiEkikinSannyuGakuGokei	'「計　利益積立金額（期限切れ不納附功績益金算入額）」を求めて
				.Item("RiekiChoseiYokukiEkikinSannyuGaku") = RiekiChoseiYokukiEkikinSannyuGakuGokei	'「翌期繰越額」を求めて転記する
				.Item("SonshitsuChoseiKishuSonkinFusannyuGaku") = SonshitsuChoseiKishuSonkinFusannyuGakuGokei	'期類切れ不納附功績の益金算入額又5は損金算入額の計算に関する明細書の計　欠損金額の当期控除額の「計　計上額又は当期控除額を計算する基礎となった金額」の「計」の金額を転記する。
				.Item("SonshitsuChoseiTokiSonkinSannyuGaku") = SonshitsuChoseiTokiSonkinSannyuGakuGokei	'期類切れ不納附功績の益金算入額又5は損金算入額の計算に関する明細書の「計　損金算入額（期類切れ欠欠損金額に関しるもの）」の「④　計」の金額を転記する。
				.Item("SonshitsuChoseiYokukiSonkinSannyuGaku") = SonshitsuChoseiYokukiSonkinSannyuGakuGokei	'「翌期繰越額」を求めて転記する
			End With
			'ヘッダー部を計算（ここまで）

			' 戻り値の設定
			Return ds
		End Function
		''' <summary>
		''' 期間外チェック
		''' </summary>
		''' <param name="CheckDate">譲渡の効力発生日または開始日</param>
		''' <param name="RangeFrom">範囲(From)</param>
		''' <param name="RangeTo">範囲(To)</param>
		''' <returns>True : 範囲内　False : 範囲外</returns>
		''' <remarks></remarks>
		Private Function IsExistDateRange(ByVal CheckDate As Object, ByVal RangeFrom As Object, ByVal RangeTo As Object) As Boolean
			' Any missing argument, whether DBNull or Nothing, yields False. Callers then treat
			' the row as outside the window: they zero the in-period amounts or fall back to
			' JigyoNendoTsukiRoundUp. A non-null value that CDate cannot convert raises an
			' exception instead.
			If IsDBNull(CheckDate) = False AndAlso CheckDate IsNot Nothing AndAlso _
			   IsDBNull(RangeFrom) = False AndAlso RangeFrom IsNot Nothing AndAlso _
			   IsDBNull(RangeTo) = False AndAlso RangeTo IsNot Nothing Then

				Dim InDate As Date = CDate(CheckDate)
				Dim dtFrom As Date = CDate(RangeFrom)
				Dim dtTo As Date = CDate(RangeTo)

				' Both ends are inclusive, so a transfer on the first or last day of the window
				' counts as inside. The comparison is on full Date values, time of day included.
				If dtFrom <= InDate AndAlso InDate <= dtTo Then
					Return True
				Else
					Return False
				End If
			Else
				Return False
			End If

		End Function
	End Class
End Namespace
