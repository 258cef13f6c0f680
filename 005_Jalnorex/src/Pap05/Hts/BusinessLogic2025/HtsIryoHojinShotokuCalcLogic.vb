' Recomputes the medical-corporation income statement rows held in the shared DataSet, one row for
' JigyoYoshikiKbn "0" and one for "1", and chains that recalculation with the HtsC06x05, HtsC06x09
' and HtsC06x11 calculators. Calc and Calc_3go each find their row and total the insurance and
' other revenue columns. They then split total income into the insurance-practice share by the
' revenue ratio and subtract the carried-forward loss deduction to reach the taxable income. Both
' read columns filled in other tables: ReKariTotal from M_HtsC06x05, ToukiKojoTotal from
' M_HtsC06x09 and TokiKojoGakuJodan from M_HtsC06x11, so their results depend on when they run
' relative to those calculators. Each step takes the DataSet and returns the one the next step
' uses, and an excluded row is blanked by IryoHojinKeisansho_Clear instead of computed.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.BusinessLogic2025
Namespace Pap05.Hts.BusinessLogic2025
	''' <summary>
	''' 医療法人用所得再計算ロジック
	''' </summary>
	Public Class HtsIryoHojinShotokuCalcLogic
		Inherits BusinessLogicBase

		''' <summary>
		''' 本体計算
		''' </summary>
		Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

			'A表
			ds = Calc(UserContext, ds)
			' Calc_3go repeats the same arithmetic on the JigyoYoshikiKbn "1" rows, or clears that
			' row when the basic info is "0", so both statement rows are refreshed before the
			' funding calculation below runs.
			ds = Calc_3go(UserContext, ds)

			'資金過不足計算
			Dim htsC06x05CalcLogic As New HtsC06x05CalcLogic
			' Calc2 and Calc2_3go receive the DataSet only after both statement rows are
			' recomputed; SoShotokuKingaku was copied from ReKariTotal before these calls, so any
			' change they make to that column is not carried back into the statement on this path.
			ds = htsC06x05CalcLogic.Calc2(UserContext, ds)
			ds = htsC06x05CalcLogic.Calc2_3go(UserContext, ds)

			Return ds

		End Function


		''' <summary>
		''' 本体計算
		''' </summary>
		Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

			'A表
			ds = Calc(UserContext, ds)
			ds = Calc_3go(UserContext, ds)

			'資金過不足計算
			Dim htsC06x05CalcLogic As New HtsC06x05CalcLogic
			' This path uses Calc1 and Calc1_3go, where CalcControl uses the Calc2 pair; the
			' opening statement pass is otherwise the same.
			ds = htsC06x05CalcLogic.Calc1(UserContext, ds)
			ds = htsC06x05CalcLogic.Calc1_3go(UserContext, ds)

			'承継計画表Ⅱ
			Dim htsC06x09CalcLogic As New HtsC06x09CalcLogic
			' HtsC06x09 runs here and again after HtsC06x11, so its second run starts from the
			' DataSet as HtsC06x11 left it.
			ds = htsC06x09CalcLogic.Calc(UserContext, ds)
			ds = htsC06x09CalcLogic.Calc_3go(UserContext, ds)

			'納税資金積立金管理表

			Dim htsC06x11CalcLogic As New HtsC06x11CalcLogic
			' HtsC06x11 sits between the two HtsC06x09 passes; moving it would change what the
			' second HtsC06x09 pass starts from.
			ds = htsC06x11CalcLogic.Calc(UserContext, ds)
			ds = htsC06x11CalcLogic.Calc_3go(UserContext, ds)

			'納税資金の調達方法
			ds = htsC06x09CalcLogic.Calc(UserContext, ds)
			' Second HtsC06x09 pass, over the DataSet as updated by HtsC06x11.
			ds = htsC06x09CalcLogic.Calc_3go(UserContext, ds)

			'A表
			ds = Calc(UserContext, ds)
			' Calc and Calc_3go run again because they read ReKariTotal, ToukiKojoTotal and
			' TokiKojoGakuJodan; the first pass saw those columns before the calculators above
			' ran, and this final pass copies their latest values into the statement rows and
			' recomputes taxable income from them.
			ds = Calc_3go(UserContext, ds)

			Return ds

		End Function

		''' --------------------------------------------------------------------------------
		''' <summary>
		''' A表再計算
		''' </summary>
		''' --------------------------------------------------------------------------------
		Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

			' Holds the statement row for JigyoYoshikiKbn "0"; the query uses FirstOrDefault, but
			' every later step indexes the row directly, so the table must already contain that
			' row, and M_HtsBasicInfo must have at least one row.
			Dim htsIryoHojinKeisansho As DataRow

			'現在作業中の事業所年度を検索
			htsIryoHojinKeisansho = (From r In ds.Tables("M_HtsIryoHojinKeisansho") Where Nstr(r("JigyoYoshikiKbn")) = "0").FirstOrDefault

			'電気供給業区分がTRUEのとき、計算しない
			If NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("DenkiKyokyuGyoKbn")) Then

				'医療法人計算書のクリア
				IryoHojinKeisansho_Clear(htsIryoHojinKeisansho)

			Else

				' Only the first row of M_HtsB07x01 is used, and only for its carried-forward-loss
				' flag; the M_HtsC06x05 and M_HtsC06x09 rows are matched on the same "0" value as
				' the statement row and must exist when read further down.
				Dim htsB07x01_row As DataRow = ds.Tables("M_HtsB07x01").Rows(0)
				Dim htsC06x05_row As DataRow = (From r In ds.Tables("M_HtsC06x05") Where Nstr(r("JigyoYoshikiKbn")) = "0").FirstOrDefault
				Dim htsC06x09_row As DataRow = (From r In ds.Tables("M_HtsC06x09") Where Nstr(r("JigyoYoshikiKbn")) = "0").FirstOrDefault

				'社会保険診療報酬の所得計算の特例に関する計算書
				htsIryoHojinKeisansho("ShakaiHokenKei") = NDec(htsIryoHojinKeisansho("ShakaiHokenKenkoHoken")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenKokuminKenkoHoken")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenKoreishaIryoKakuho")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenSeninHoken")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenKokkaKomuinKyosaiKumiai")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenBoeishoShokuinKyuyo")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenChihoKomuinKyosaiKumiai")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenShigakuKyoshokuinKyosai")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenSenshobyoshaTokubetsu")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenBoshiHogo")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenJidoFukushi")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenGenbakuHibakushaEngo")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenSeikatsuHogo")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenChugokuZanryuJiritsuShien")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenSeishinHoken")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenMayakuTorishimari")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenKansenYobo")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenShinshinSoshitsu")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenKaigoHoken")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenShogaishaNichijoseikatsu")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenNanbyoKanja")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenKingaku"))

				' Sums 17 other-revenue amount columns, including SonotaKingaku1 and
				' SonotaKingaku2 but not SonotaKomokumei1 and SonotaKomokumei2; ShakaiHokenKei
				' above likewise adds 22 columns, including ShakaiHokenKingaku but not
				' ShakaiHokenKomokumei.
				htsIryoHojinKeisansho("SonotaKei") = NDec(htsIryoHojinKeisansho("SonotaRodoshaSaigaiHoshoHoken")) +
													 NDec(htsIryoHojinKeisansho("SonotaKaigoHoken")) +
													 NDec(htsIryoHojinKeisansho("SonotaJihiShinryo")) +
													 NDec(htsIryoHojinKeisansho("SonotaNyuinryoSagaku")) +
													 NDec(htsIryoHojinKeisansho("SonotaKenkoShindanJutakuIryo")) +
													 NDec(htsIryoHojinKeisansho("SonotaSonotaIryo")) +
													 NDec(htsIryoHojinKeisansho("SonotaJimuToriatsukaiTesuryo")) +
													 NDec(htsIryoHojinKeisansho("SonotaKanjaShokujidai")) +
													 NDec(htsIryoHojinKeisansho("SonotaKenkoShindanShomei")) +
													 NDec(htsIryoHojinKeisansho("SonotaJutakuGiko")) +
													 NDec(htsIryoHojinKeisansho("SonotaShokutaku")) +
													 NDec(htsIryoHojinKeisansho("SonotaRishi")) +
													 NDec(htsIryoHojinKeisansho("SonotaDenwaShiyoryo")) +
													 NDec(htsIryoHojinKeisansho("SonotaSeisanhinHanbai")) +
													 NDec(htsIryoHojinKeisansho("SonotaKingaku1")) +
													 NDec(htsIryoHojinKeisansho("SonotaKingaku2")) +
													 NDec(htsIryoHojinKeisansho("SonotaFuzuiShunyu"))

				' Other-business revenue is totalled on its own from three columns;
				' SonotaZigyoKomokumei is not part of the sum.
				htsIryoHojinKeisansho("SonotaZigyoKei") = NDec(htsIryoHojinKeisansho("SonotaZigyoShohinHanbai")) +
														  NDec(htsIryoHojinKeisansho("SonotaZigyoBuppinShisanKashitsuke")) +
														  NDec(htsIryoHojinKeisansho("SonotaZigyoKingaku"))


				' Total revenue adds the three subtotals just written, so they must be computed
				' first; through IryohokengyoSoShunyu it becomes the divisor of the ratio below.
				htsIryoHojinKeisansho("SoshunyuKingaku") = NDec(htsIryoHojinKeisansho("ShakaiHokenKei")) +
														   NDec(htsIryoHojinKeisansho("SonotaKei")) +
														   NDec(htsIryoHojinKeisansho("SonotaZigyoKei"))

				'総所得金額
				htsIryoHojinKeisansho("SoShotokuKingaku") = htsC06x05_row("ReKariTotal")

				' IryohokengyoShokuKingaku stays 0 unless SonotaShotokuKingaku or TochiJoto is
				' nonzero, and either one alone takes the Else branch. Example: total income
				' 10,000,000, other income 1,000,000 and land transfer 500,000 give 8,500,000.
				If NDec(htsIryoHojinKeisansho("SonotaShotokuKingaku")) = 0 _
					AndAlso NDec(htsIryoHojinKeisansho("TochiJoto")) = 0 Then
					'その他所得金額と土地譲渡があるときのみ、計算する
					htsIryoHojinKeisansho("IryohokengyoShokuKingaku") = 0
				Else

					htsIryoHojinKeisansho("IryohokengyoShokuKingaku") = NDec(htsIryoHojinKeisansho("SoShotokuKingaku")) - NDec(htsIryoHojinKeisansho("SonotaShotokuKingaku")) - NDec(htsIryoHojinKeisansho("TochiJoto"))
				End If

				'医療保険診療収入（Ｈ29.1.12）
				htsIryoHojinKeisansho("ShakaihokenIryoShunyu") = htsIryoHojinKeisansho("ShakaiHokenKei")
				'医療法人総収入（H29.1.12)
				htsIryoHojinKeisansho("IryohokengyoSoShunyu") = htsIryoHojinKeisansho("SoshunyuKingaku")

				' When ShakaihokenShotokuKingakuKbn is True, this method leaves the stored
				' ShakaihokenShotokuKingaku untouched; when it is False, the value is recomputed
				' on every call.
				If NBool(htsIryoHojinKeisansho("ShakaihokenShotokuKingakuKbn")) = False Then

					'医療保険診療所得金額
					If NDec(htsIryoHojinKeisansho("IryohokengyoSoShunyu")) = 0 Then
						' A zero total revenue would be a zero divisor below, so the insurance
						' share is set to 0 instead.
						htsIryoHojinKeisansho("ShakaihokenShotokuKingaku") = 0
					Else
						' With no other income and no land transfer, the ratio is applied to all
						' of SoShotokuKingaku; otherwise it is applied to
						' IryohokengyoShokuKingaku, the income left after those two are removed.
						If NDec(htsIryoHojinKeisansho("SonotaShotokuKingaku")) = 0 AndAlso NDec(htsIryoHojinKeisansho("TochiJoto")) = 0 Then
							' Example: total income 1,000,000, insurance revenue 2,000,000 and
							' total revenue 3,000,000 give 666,666.67, which the positive branch
							' below raises to 666,667.
							htsIryoHojinKeisansho("ShakaihokenShotokuKingaku") = (NDec(htsIryoHojinKeisansho("SoShotokuKingaku")) * NDec(htsIryoHojinKeisansho("ShakaihokenIryoShunyu"))) / NDec(htsIryoHojinKeisansho("IryohokengyoSoShunyu"))
						Else
							' Example: the 8,500,000 above, with insurance revenue 60,000,000 and
							' total revenue 80,000,000, gives a share of 6,375,000.
							htsIryoHojinKeisansho("ShakaihokenShotokuKingaku") = (NDec(htsIryoHojinKeisansho("IryohokengyoShokuKingaku")) * NDec(htsIryoHojinKeisansho("ShakaihokenIryoShunyu"))) / NDec(htsIryoHojinKeisansho("IryohokengyoSoShunyu"))
						End If

						'1円未満の端数処理
						If 0 < NDec(htsIryoHojinKeisansho("ShakaihokenShotokuKingaku")) Then
							'切り上げ
							htsIryoHojinKeisansho("ShakaihokenShotokuKingaku") = Math.RoundUp(NDec(htsIryoHojinKeisansho("ShakaihokenShotokuKingaku")), 0)
						Else
							'切り捨て
							htsIryoHojinKeisansho("ShakaihokenShotokuKingaku") = Math.RoundDown(NDec(htsIryoHojinKeisansho("ShakaihokenShotokuKingaku")), 0)
						End If
					End If
				End If
				'その他所得金額（土地譲渡などのとき）
				htsIryoHojinKeisansho("TokiShotokuKingaku") = NDec(htsIryoHojinKeisansho("SoShotokuKingaku")) - NDec(htsIryoHojinKeisansho("ShakaihokenShotokuKingaku"))

				' TokiShotokuKingaku, just set, is total income minus the insurance share
				' (1,000,000 − 666,667 = 333,333). The deduction below is recomputed only while
				' KurikoshikessonTokiKojogakuKbn is False; when it is True, the stored
				' KurikoshikessonTokiKojogaku is used as is.
				If Not NBool(htsIryoHojinKeisansho("KurikoshikessonTokiKojogakuKbn")) Then

					' Only the value "2" in the first M_HtsB07x01 row adds the M_HtsC06x11 amount;
					' any other value, empty included, takes the Else branch.
					If NStr(htsB07x01_row("KessonkinSonkinSannyuKbn")) = "2" Then
						'繰越欠損金の損金算入が「する」
						Dim HtsC06x11_row As DataRow = (From r In ds.Tables("M_HtsC06x11") Where Nstr(r("JigyoYoshikiKbn")) = "0").FirstOrDefault
						' The deduction adds TokiKojoGakuJodan from the matching M_HtsC06x11 row
						' to ToukiKojoTotal. Example: 300,000 plus 50,000 gives 350,000, and the
						' final subtraction then turns 333,333 into −16,667, because the result is
						' not limited to zero or above.
						htsIryoHojinKeisansho("KurikoshikessonTokiKojogaku") = NDec(htsC06x09_row("ToukiKojoTotal")) + NDec(HtsC06x11_row("TokiKojoGakuJodan"))
					Else
						' Without flag "2", the deduction is ToukiKojoTotal alone.
						htsIryoHojinKeisansho("KurikoshikessonTokiKojogaku") = NDec(htsC06x09_row("ToukiKojoTotal"))
					End If

				End If

				'課税標準所得金額
				htsIryoHojinKeisansho("KazeihyojunShotokukingaku") = NDec(htsIryoHojinKeisansho("TokiShotokuKingaku")) - NDec(htsIryoHojinKeisansho("KurikoshikessonTokiKojogaku"))

			End If

			' The row is changed in place inside ds, and the same DataSet object is returned so
			' calls can be chained.
			Return ds

		End Function

		''' --------------------------------------------------------------------------------
		''' <summary>
		''' A表再計算（3号様式）
		''' </summary>
		''' --------------------------------------------------------------------------------
		Public Function Calc_3go(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

			' Same steps as Calc, but on the JigyoYoshikiKbn "1" row of each table it reads, and
			' under a different gate: the row is cleared when M_HtsBasicInfo's own JigyoYoshikiKbn
			' is "0", and DenkiKyokyuGyoKbn is not consulted here.
			Dim htsIryoHojinKeisansho As DataRow

			'現在作業中の事業所年度を検索
			htsIryoHojinKeisansho = (From r In ds.Tables("M_HtsIryoHojinKeisansho") Where Nstr(r("JigyoYoshikiKbn")) = "1").FirstOrDefault

			'事業様式区分が"0"のとき、計算しない
			If Nstr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "0" Then

				'医療法人計算書のクリア
				IryoHojinKeisansho_Clear(htsIryoHojinKeisansho)

			Else

				' As in Calc, M_HtsB07x01 has no JigyoYoshikiKbn filter, so both passes share its
				' first row's KessonkinSonkinSannyuKbn.
				Dim htsB07x01_row As DataRow = ds.Tables("M_HtsB07x01").Rows(0)
				Dim htsC06x05_row As DataRow = (From r In ds.Tables("M_HtsC06x05") Where Nstr(r("JigyoYoshikiKbn")) = "1").FirstOrDefault
				Dim htsC06x09_row As DataRow = (From r In ds.Tables("M_HtsC06x09") Where Nstr(r("JigyoYoshikiKbn")) = "1").FirstOrDefault

				'社会保険診療報酬の所得計算の特例に関する計算書
				htsIryoHojinKeisansho("ShakaiHokenKei") = NDec(htsIryoHojinKeisansho("ShakaiHokenKenkoHoken")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenKokuminKenkoHoken")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenKoreishaIryoKakuho")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenSeninHoken")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenKokkaKomuinKyosaiKumiai")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenBoeishoShokuinKyuyo")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenChihoKomuinKyosaiKumiai")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenShigakuKyoshokuinKyosai")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenSenshobyoshaTokubetsu")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenBoshiHogo")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenJidoFukushi")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenGenbakuHibakushaEngo")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenSeikatsuHogo")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenChugokuZanryuJiritsuShien")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenSeishinHoken")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenMayakuTorishimari")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenKansenYobo")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenShinshinSoshitsu")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenKaigoHoken")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenShogaishaNichijoseikatsu")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenNanbyoKanja")) +
														  NDec(htsIryoHojinKeisansho("ShakaiHokenKingaku"))

				' The column lists of these three subtotals match Calc's; a revenue column added
				' to one method also has to be added to the other and to IryoHojinKeisansho_Clear.
				htsIryoHojinKeisansho("SonotaKei") = NDec(htsIryoHojinKeisansho("SonotaRodoshaSaigaiHoshoHoken")) +
													 NDec(htsIryoHojinKeisansho("SonotaKaigoHoken")) +
													 NDec(htsIryoHojinKeisansho("SonotaJihiShinryo")) +
													 NDec(htsIryoHojinKeisansho("SonotaNyuinryoSagaku")) +
													 NDec(htsIryoHojinKeisansho("SonotaKenkoShindanJutakuIryo")) +
													 NDec(htsIryoHojinKeisansho("SonotaSonotaIryo")) +
													 NDec(htsIryoHojinKeisansho("SonotaJimuToriatsukaiTesuryo")) +
													 NDec(htsIryoHojinKeisansho("SonotaKanjaShokujidai")) +
													 NDec(htsIryoHojinKeisansho("SonotaKenkoShindanShomei")) +
													 NDec(htsIryoHojinKeisansho("SonotaJutakuGiko")) +
													 NDec(htsIryoHojinKeisansho("SonotaShokutaku")) +
													 NDec(htsIryoHojinKeisansho("SonotaRishi")) +
													 NDec(htsIryoHojinKeisansho("SonotaDenwaShiyoryo")) +
													 NDec(htsIryoHojinKeisansho("SonotaSeisanhinHanbai")) +
													 NDec(htsIryoHojinKeisansho("SonotaKingaku1")) +
													 NDec(htsIryoHojinKeisansho("SonotaKingaku2")) +
													 NDec(htsIryoHojinKeisansho("SonotaFuzuiShunyu"))

				htsIryoHojinKeisansho("SonotaZigyoKei") = NDec(htsIryoHojinKeisansho("SonotaZigyoShohinHanbai")) +
														  NDec(htsIryoHojinKeisansho("SonotaZigyoBuppinShisanKashitsuke")) +
														  NDec(htsIryoHojinKeisansho("SonotaZigyoKingaku"))


				htsIryoHojinKeisansho("SoshunyuKingaku") = NDec(htsIryoHojinKeisansho("ShakaiHokenKei")) +
														   NDec(htsIryoHojinKeisansho("SonotaKei")) +
														   NDec(htsIryoHojinKeisansho("SonotaZigyoKei"))

				'総所得金額
				htsIryoHojinKeisansho("SoShotokuKingaku") = htsC06x05_row("ReKariTotal")

				' Same zero test as Calc: either SonotaShotokuKingaku or TochiJoto being nonzero
				' is enough to compute the remainder.
				If NDec(htsIryoHojinKeisansho("SonotaShotokuKingaku")) = 0 _
					AndAlso NDec(htsIryoHojinKeisansho("TochiJoto")) = 0 Then
					'その他所得金額と土地譲渡があるときのみ、計算する
					htsIryoHojinKeisansho("IryohokengyoShokuKingaku") = 0
				Else

					htsIryoHojinKeisansho("IryohokengyoShokuKingaku") = NDec(htsIryoHojinKeisansho("SoShotokuKingaku")) - NDec(htsIryoHojinKeisansho("SonotaShotokuKingaku")) - NDec(htsIryoHojinKeisansho("TochiJoto"))
				End If

				'医療保険診療収入（Ｈ29.1.12）
				htsIryoHojinKeisansho("ShakaihokenIryoShunyu") = htsIryoHojinKeisansho("ShakaiHokenKei")
				'医療法人総収入（H29.1.12)
				htsIryoHojinKeisansho("IryohokengyoSoShunyu") = htsIryoHojinKeisansho("SoshunyuKingaku")

				' The manual-entry flag is kept per row, so the "1" row can hold a hand-entered
				' insurance share while the "0" row is recomputed, or the reverse.
				If NBool(htsIryoHojinKeisansho("ShakaihokenShotokuKingakuKbn")) = False Then

					'医療保険診療所得金額
					If NDec(htsIryoHojinKeisansho("IryohokengyoSoShunyu")) = 0 Then
						' Zero total revenue again skips the division.
						htsIryoHojinKeisansho("ShakaihokenShotokuKingaku") = 0
					Else
						If NDec(htsIryoHojinKeisansho("SonotaShotokuKingaku")) = 0 AndAlso NDec(htsIryoHojinKeisansho("TochiJoto")) = 0 Then
							htsIryoHojinKeisansho("ShakaihokenShotokuKingaku") = (NDec(htsIryoHojinKeisansho("SoShotokuKingaku")) * NDec(htsIryoHojinKeisansho("ShakaihokenIryoShunyu"))) / NDec(htsIryoHojinKeisansho("IryohokengyoSoShunyu"))
						Else
							htsIryoHojinKeisansho("ShakaihokenShotokuKingaku") = (NDec(htsIryoHojinKeisansho("IryohokengyoShokuKingaku")) * NDec(htsIryoHojinKeisansho("ShakaihokenIryoShunyu"))) / NDec(htsIryoHojinKeisansho("IryohokengyoSoShunyu"))
						End If

						'1円未満の端数処理
						If 0 < NDec(htsIryoHojinKeisansho("ShakaihokenShotokuKingaku")) Then
							'切り上げ
							htsIryoHojinKeisansho("ShakaihokenShotokuKingaku") = Math.RoundUp(NDec(htsIryoHojinKeisansho("ShakaihokenShotokuKingaku")), 0)
						Else
							'切り捨て
							htsIryoHojinKeisansho("ShakaihokenShotokuKingaku") = Math.RoundDown(NDec(htsIryoHojinKeisansho("ShakaihokenShotokuKingaku")), 0)
						End If
					End If
				End If
				'その他所得金額（土地譲渡などのとき）
				htsIryoHojinKeisansho("TokiShotokuKingaku") = NDec(htsIryoHojinKeisansho("SoShotokuKingaku")) - NDec(htsIryoHojinKeisansho("ShakaihokenShotokuKingaku"))

				' The deduction for the "1" row draws on the "1" row of M_HtsC06x09 and, with flag
				' "2", on the "1" row of M_HtsC06x11.
				If Not NBool(htsIryoHojinKeisansho("KurikoshikessonTokiKojogakuKbn")) Then

					If NStr(htsB07x01_row("KessonkinSonkinSannyuKbn")) = "2" Then
						'繰越欠損金の損金算入が「する」
						Dim HtsC06x11_row As DataRow = (From r In ds.Tables("M_HtsC06x11") Where Nstr(r("JigyoYoshikiKbn")) = "1").FirstOrDefault
						htsIryoHojinKeisansho("KurikoshikessonTokiKojogaku") = NDec(htsC06x09_row("ToukiKojoTotal")) + NDec(HtsC06x11_row("TokiKojoGakuJodan"))
					Else
						htsIryoHojinKeisansho("KurikoshikessonTokiKojogaku") = NDec(htsC06x09_row("ToukiKojoTotal"))
					End If

				End If

				'課税標準所得金額
				htsIryoHojinKeisansho("KazeihyojunShotokukingaku") = NDec(htsIryoHojinKeisansho("TokiShotokuKingaku")) - NDec(htsIryoHojinKeisansho("KurikoshikessonTokiKojogaku"))

			End If

			' Returns the same DataSet with the "1" row updated in place.
			Return ds

		End Function

		''' <summary>
		''' 医療法人計算書の項目をクリアします
		''' </summary>
		''' <param name="row"></param>
		Private Sub IryoHojinKeisansho_Clear(ByVal row As DataRow)

			' Writes DBNull to every input and result amount, so an excluded row shows blanks
			' rather than figures from an earlier calculation.
			row("SoShotokuKingaku") = DBNull.Value
			row("IryohokengyoShokuKingaku") = DBNull.Value
			row("SonotaShotokuKingaku") = DBNull.Value
			row("TochiJoto") = DBNull.Value
			row("ShakaihokenIryoShunyu") = DBNull.Value
			row("IryohokengyoSoShunyu") = DBNull.Value
			row("ShakaihokenShotokuKingaku") = DBNull.Value
			' The two manual-entry flags are reset to False rather than DBNull, so if the row is
			' calculated again, both the insurance share and the loss deduction are recomputed
			' instead of keeping earlier hand-entered values.
			row("ShakaihokenShotokuKingakuKbn") = False
			row("TokiShotokuKingaku") = DBNull.Value
			row("KurikoshikessonTokiKojogaku") = DBNull.Value
			row("KurikoshikessonTokiKojogakuKbn") = False
			row("KazeihyojunShotokukingaku") = DBNull.Value

			' The entered revenue columns are cleared as well as the totals, so data typed into an
			' excluded row is discarded, not just hidden.
			row("ShakaiHokenKenkoHoken") = DBNull.Value
			row("ShakaiHokenKokuminKenkoHoken") = DBNull.Value
			row("ShakaiHokenKoreishaIryoKakuho") = DBNull.Value
			row("ShakaiHokenSeninHoken") = DBNull.Value
			row("ShakaiHokenKokkaKomuinKyosaiKumiai") = DBNull.Value
			row("ShakaiHokenBoeishoShokuinKyuyo") = DBNull.Value
			row("ShakaiHokenChihoKomuinKyosaiKumiai") = DBNull.Value
			row("ShakaiHokenShigakuKyoshokuinKyosai") = DBNull.Value
			row("ShakaiHokenSenshobyoshaTokubetsu") = DBNull.Value
			row("ShakaiHokenBoshiHogo") = DBNull.Value
			row("ShakaiHokenJidoFukushi") = DBNull.Value
			row("ShakaiHokenGenbakuHibakushaEngo") = DBNull.Value
			row("ShakaiHokenSeikatsuHogo") = DBNull.Value
			row("ShakaiHokenChugokuZanryuJiritsuShien") = DBNull.Value
			row("ShakaiHokenSeishinHoken") = DBNull.Value
			row("ShakaiHokenMayakuTorishimari") = DBNull.Value
			row("ShakaiHokenKansenYobo") = DBNull.Value
			row("ShakaiHokenShinshinSoshitsu") = DBNull.Value
			row("ShakaiHokenKaigoHoken") = DBNull.Value
			row("ShakaiHokenShogaishaNichijoseikatsu") = DBNull.Value
			row("ShakaiHokenNanbyoKanja") = DBNull.Value
			' The item-name column is cleared along with its amount, even though only
			' ShakaiHokenKingaku takes part in the ShakaiHokenKei sum.
			row("ShakaiHokenKomokumei") = DBNull.Value
			row("ShakaiHokenKingaku") = DBNull.Value

			row("ShakaiHokenKei") = DBNull.Value

			row("SonotaRodoshaSaigaiHoshoHoken") = DBNull.Value
			row("SonotaKaigoHoken") = DBNull.Value
			row("SonotaJihiShinryo") = DBNull.Value
			row("SonotaNyuinryoSagaku") = DBNull.Value
			row("SonotaKenkoShindanJutakuIryo") = DBNull.Value
			row("SonotaSonotaIryo") = DBNull.Value
			row("SonotaJimuToriatsukaiTesuryo") = DBNull.Value
			row("SonotaKanjaShokujidai") = DBNull.Value
			row("SonotaKenkoShindanShomei") = DBNull.Value
			row("SonotaJutakuGiko") = DBNull.Value
			row("SonotaShokutaku") = DBNull.Value
			row("SonotaRishi") = DBNull.Value
			row("SonotaDenwaShiyoryo") = DBNull.Value
			row("SonotaSeisanhinHanbai") = DBNull.Value
			' The names SonotaKomokumei1 and SonotaKomokumei2 are cleared together with their
			' amounts.
			row("SonotaKomokumei1") = DBNull.Value
			row("SonotaKingaku1") = DBNull.Value
			row("SonotaKomokumei2") = DBNull.Value
			row("SonotaKingaku2") = DBNull.Value
			row("SonotaFuzuiShunyu") = DBNull.Value

			row("SonotaKei") = DBNull.Value

			'その他の事業
			row("SonotaZigyoShohinHanbai") = System.DBNull.Value			  	'その他の事業による商品販売
			row("SonotaZigyoBuppinShisanKashitsuke") = System.DBNull.Value     'その他の事業による物品仕産貸付
			row("SonotaZigyoKomokumei") = System.DBNull.Value	  				'その他の科目（その他の事業）
			row("SonotaZigyoKingaku") = System.DBNull.Value	 				'その他の金額（その他の事業）

			row("SonotaZigyoKei") = System.DBNull.Value

			' SoshunyuKingaku is cleared last, but the order does not matter here, because nothing
			' in this method reads a value back.
			row("SoshunyuKingaku") = DBNull.Value

		End Sub

	End Class

End Namespace
