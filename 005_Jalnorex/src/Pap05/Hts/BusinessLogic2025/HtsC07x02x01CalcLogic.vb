' Fills in the summary row of M_HtsC07x02x01 and the computed columns of its detail rows in
' M_HtsC07x02x01Meisai, using other tables of the same DataSet, and returns that DataSet. Calc
' does all the work; CalcControl runs Calc alone, and CalcBeppyo first runs three other calc
' logics whose output rows Calc reads. Inside Calc the order is fixed: the four KojoGendogaku
' amounts, then their total and the three KojoYoyuGaku margins, then KojoGendogakuOver, then the
' detail rows are cleared and recomputed, and last the detail totals feed the Toki and Zen3nen
' fields. Every table read through Rows(0) needs at least one row, or the index throws.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Library.Math
Imports Jalnorex.Pap05.Framework.Library.NullReplace

Namespace Pap05.Hts.BusinessLogic2025
	''' <summary>
	''' 別表七（二）付表一計算クラス
	''' 作成日： 2010年08月10日
	''' </summary>
	<ClassVersion("11.4.5")>
	Public Class HtsC07x02x01CalcLogic
		Inherits BusinessLogicBase

		''' <summary>
		''' Runs Calc directly, so the M_HtsB06x03, M_HtsC07x02x02 and M_HtsC20x04x02 rows must
		''' already hold current values when this entry point is used.
		''' </summary>
		Public Function CalcControl(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
			Dim retDs As DataSet

			retDs = Calc(userContext, ds)

			Return retDs
		End Function

		''' <summary>
		''' Chains the dependent calculations before Calc, because Calc copies KojoGendogakuHojinzei
		''' and KojoGendogakuChihoHojinzei from M_HtsB06x03, DofukenZeiKojoGendogaku from
		''' M_HtsC07x02x02 and ShichosonZeiKojoGendogaku from M_HtsC20x04x02.
		''' </summary>
		Public Function CalcBeppyo(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
			Dim retDs As DataSet
			Dim calcLogicB06x03 As New HtsB06x03CalcLogic
            Dim calcLogicC72x02x02 As New HtsC07x02x02CalcLogic
			Dim calcLogicC20x04x02 As New HtsC20x04x02CalcLogic

			' Each step passes its result to the next, so reordering these calls would make Calc
			' read amounts from before recalculation.
			retDs = calcLogicB06x03.Calc(userContext, ds)
			retDs = calcLogicC72x02x02.Calc(userContext, retDs)
			retDs = calcLogicC20x04x02.Calc(userContext, retDs)
			retDs = Calc(userContext, retDs)

			Return retDs
		End Function

		''' <summary>
		''' Writes every result into drC07x02x01 and the detail rows in place. Amounts derived from
		''' a rate go through Math.RoundDown with 0 digits.
		''' </summary>
		Public Function Calc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
			Dim drsC06() As DataRow
			Dim JigyoshoKensu As Integer
			Dim Tokyo23Kensu As Integer
			Dim TokyoKensu As Integer
			Dim HojinZeiritsu As Decimal
            Dim ShiHojinZei As Decimal

            Dim TokiKokuzeigaku As Decimal
            Dim TokiKojoGengakugakuOverTokiMinashigaku As Decimal
            Dim drsC06ho() As DataRow
            Dim drC07x02x01 As DataRow

			Dim drs() As DataRow

			' LIKE '3' has no wildcard, so it drops only rows whose Shurui is exactly '3'. The two
			' counts below apply the same filter, so all three counts cover the same set of rows.
			JigyoshoKensu = NInt(ds.Tables("M_HtsJigyoshoInfo").Compute("COUNT(JimushoID)", " Shurui NOT LIKE '3'"))

			' The '131%' and '13%'-but-not-'131%' counts are disjoint. JigyoshoKensu =
			' Tokyo23Kensu therefore means every counted row has a '131' prefix, and JigyoshoKensu
			' = TokyoKensu means every one has '13' without '131'.
			Tokyo23Kensu = NInt(ds.Tables("M_HtsJigyoshoInfo").Compute("COUNT(JimushoID)", "ShichosonCode LIKE '131%' AND Shurui NOT LIKE '3'"))
			TokyoKensu = NInt(ds.Tables("M_HtsJigyoshoInfo").Compute("COUNT(JimushoID)", "ShichosonCode LIKE '13%' AND ShichosonCode NOT LIKE '131%' AND Shurui NOT LIKE '3'"))

			' Either array may be empty. Later branches check Length and use only element 0.
			drsC06 = ds.Tables("M_HtsC06").Select("TodofukenCode = '13'")
            drsC06ho = ds.Tables("M_HtsC06Sono2").Select("TodofukenCode = '13'") '東京都法人税率

			' Stored rates are percentages and are divided by 100 here, so a stored 1.0 becomes
			' 0.01.
			HojinZeiritsu = NDec(ds.Tables("M_CmmZeiritsuKenHojin").Rows(0)("Zeiritsu")) / 100

			ShiHojinZei = NDec(ds.Tables("M_CmmZeiritsuShiHojin").Rows(0)("Zeiritsu")) / 100

			' Target row for all summary results below. The same row is read back repeatedly, so
			' later steps see the values written by earlier steps.
			drC07x02x01 = ds.Tables("M_HtsC07x02x01").Rows(0)

			'課税標準額に対する法人税額
            If NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0).Item("HojinKojinRendoKbn")) = True Then

                '控除又は繰越の対象となる租税額のうち配当時の益金不算入税額（国税）
                '実額計算の区分が「実額」を選択された場合
                If NBool(drC07x02x01("KojoGendogakuHojinzeiKbn")) = False Then
                    ' A Kbn of False means the computed value is used, so it is copied from
                    ' M_HtsB06x03. When the Kbn is True, the value already in the row is kept.
                    ' Both copies happen only when HojinKojinRendoKbn is True.
                    drC07x02x01("KojoGendogakuHojinzei") = ds.Tables("M_HtsB06x03").Rows(0).Item("KojoGendogakuHojinzei")
                End If
                '控除又は繰越の対象となる租税額のうち配当時の益金不算入税額（地方）
                '実額計算の区分が「実額」を選択された場合
                If NBool(drC07x02x01("KojoGendogakuChihoHojinzeiKbn")) = False Then
                    drC07x02x01("KojoGendogakuChihoHojinzei") = ds.Tables("M_HtsB06x03").Rows(0).Item("KojoGendogakuChihoHojinzei")
                End If
            End If


			'控除又は繰越の対象となる租税額のうち配当時の益金不算入税額に対する道府県民税額
			'実額計算の区分が「実額」を選択された場合
			If NBool(drC07x02x01("KojoGendogakuDofukenZeiKbn")) = False Then

				' Without SeireiDofukenTekiyoUmu, the all-'131' case multiplies by both rates
				' combined. For example, 1,000,000 × (0.01 + 0.06) gives 70,000, while any other
				' case uses HojinZeiritsu alone and would give 10,000.
				If NBool(ds.Tables("M_HtsC07x02").Rows(0).Item("SeireiDofukenTekiyoUmu")) = False Then
					If JigyoshoKensu > 0 AndAlso JigyoshoKensu = Tokyo23Kensu Then
						drC07x02x01("KojoGendogakuDofukenZei") = Math.RoundDown(NDec(drC07x02x01("KojoGendogakuHojinzei")) * (HojinZeiritsu + ShiHojinZei), 0)
					Else
						drC07x02x01("KojoGendogakuDofukenZei") = Math.RoundDown(NDec(drC07x02x01("KojoGendogakuHojinzei")) * HojinZeiritsu, 0)
					End If
				ElseIf JigyoshoKensu > 0 AndAlso JigyoshoKensu = Tokyo23Kensu Then

					' JigyoYoshikiKbn "0" takes the rate from M_HtsC06, and any other value takes
					' it from M_HtsC06Sono2. With no matching row the amount becomes 0 instead of
					' failing.
					If NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("JigyoYoshikiKbn")) = "0" Then
						If drsC06.Length = 0 Then
							drC07x02x01("KojoGendogakuDofukenZei") = 0
						Else
							drC07x02x01("KojoGendogakuDofukenZei") = Math.RoundDown(NDec(drC07x02x01("KojoGendogakuHojinzei")) * (NDec(drsC06(0).Item("TokyoSpecialKazeiRitsu")) / 100), 0)
						End If
					Else
						If drsC06ho.Length = 0 Then
							drC07x02x01("KojoGendogakuDofukenZei") = 0
						Else
							drC07x02x01("KojoGendogakuDofukenZei") = Math.RoundDown(NDec(drC07x02x01("KojoGendogakuHojinzei")) * (NDec(drsC06ho(0).Item("TokyoSpecialKazeiRitsu")) / 100), 0)

                        End If
					End If
				ElseIf JigyoshoKensu > 0 AndAlso JigyoshoKensu = TokyoKensu Then
					' Same selection as the all-'131' branch, but it reads the
					' TokyoshichosonlKazeiRitsu column instead of TokyoSpecialKazeiRitsu.
					If NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("JigyoYoshikiKbn")) = "0" Then
						If drsC06.Length = 0 Then
							drC07x02x01("KojoGendogakuDofukenZei") = 0
						Else
							drC07x02x01("KojoGendogakuDofukenZei") = Math.RoundDown(NDec(drC07x02x01("KojoGendogakuHojinzei")) * (NDec(drsC06(0).Item("TokyoshichosonlKazeiRitsu")) / 100), 0)
						End If
					Else
						If drsC06ho.Length = 0 Then
							drC07x02x01("KojoGendogakuDofukenZei") = 0
						Else
							drC07x02x01("KojoGendogakuDofukenZei") = Math.RoundDown(NDec(drC07x02x01("KojoGendogakuHojinzei")) * (NDec(drsC06ho(0).Item("TokyoshichosonlKazeiRitsu")) / 100), 0)
						End If
					End If
				ElseIf NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TodofukenBunkatukbn")).Equals("1") _
					OrElse NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TodofukenBunkatukbn")).Equals("2") OrElse NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TodofukenBunkatukbn")).Equals("3") Then

					drC07x02x01("KojoGendogakuDofukenZei") = ds.Tables("M_HtsC07x02x02").Rows(0).Item("DofukenZeiKojoGendogaku")
				Else
					' Fallback: the first M_HtsC06 row with InyoShurui '0' supplies the percentage
					' rate. If there is none, the amount is 0.
					drs = ds.Tables("M_HtsC06").Select("InyoShurui = '0'")
					If drs.Length = 0 Then
						drC07x02x01("KojoGendogakuDofukenZei") = 0
					Else
						drC07x02x01("KojoGendogakuDofukenZei") = Math.RoundDown(NDec(drC07x02x01("KojoGendogakuHojinzei")) * (NDec(drs(0).Item("HojinZeiwariRitsu")) / 100), 0)
					End If
				End If
			End If

			'控除又は繰越の対象となる租税額のうち配当時の益金不算入税額に対する市町村民税額
			'実額計算の区分が「実額」を選択された場合
			If NBool(drC07x02x01("KojoGendogakuShichosonZeiKbn")) = False Then
				' Whenever every counted row has the '131' prefix, this amount is 0 in both
				' sub-branches. That mirrors the Dofuken side, which adds ShiHojinZei into its own
				' rate in that case.
				If NBool(ds.Tables("M_HtsC07x02").Rows(0).Item("SeireiShichosonTekiyoUmu")) = False Then
					If JigyoshoKensu > 0 AndAlso JigyoshoKensu = Tokyo23Kensu Then
						drC07x02x01("KojoGendogakuShichosonZei") = 0
					Else
						drC07x02x01("KojoGendogakuShichosonZei") = Math.RoundDown(NDec(drC07x02x01("KojoGendogakuHojinzei")) * ShiHojinZei, 0)
					End If
				Else
					If JigyoshoKensu > 0 AndAlso JigyoshoKensu = Tokyo23Kensu Then
						drC07x02x01("KojoGendogakuShichosonZei") = 0
					ElseIf NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("ShichosonBunkatukbn")).Equals("1") Then
						' ShichosonBunkatukbn "1" copies the amount from M_HtsC20x04x02, which
						' CalcBeppyo computes before Calc.
						drC07x02x01("KojoGendogakuShichosonZei") = ds.Tables("M_HtsC20x04x02").Rows(0).Item("ShichosonZeiKojoGendogaku")
					Else
						' Otherwise the first M_HtsC20Meisai row with InyoShurui '0' supplies
						' KazeiStandardHojinZeiritsu as a percentage. With no such row the amount
						' is 0.
						drs = ds.Tables("M_HtsC20Meisai").Select("InyoShurui = '0'")
						If drs.Length = 0 Then
							drC07x02x01("KojoGendogakuShichosonZei") = 0
						Else
							drC07x02x01("KojoGendogakuShichosonZei") = Math.RoundDown(NDec(drC07x02x01("KojoGendogakuHojinzei")) * (NDec(drs(0).Item("KazeiStandardHojinZeiritsu")) / 100), 0)
						End If
					End If
				End If
			End If

			'課税済み配当等の額（改正法附則第10条第２項において準用する改正法第１条の規定による改正前租税特別措置法第66条の10における第１項の課税済み留保金額に相当する金額）
			drC07x02x01("KojoGendogakuKei") = NDec(drC07x02x01("KojoGendogakuHojinzei")) + NDec(drC07x02x01("KojoGendogakuChihoHojinzei")) + NDec(drC07x02x01("KojoGendogakuDofukenZei")) + NDec(drC07x02x01("KojoGendogakuShichosonZei"))

			'課税されない所得に対する外国法人税額
            '法人（個人）と連動しており、「自動計算に戻す」用に値を取得 ※常に取得処理をしていても良い
            If NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0).Item("HojinKojinRendoKbn")) = True Then
                ' Refreshed only while HojinKojinRendoKbn is True. Otherwise the
                ' KojoForeignZeigaku already in the row is used for the margins below.
                drC07x02x01("KojoForeignZeigaku") = ds.Tables("M_HtsB06x02x02").Rows(0).Item("TokiKojoForeignHojinZeigakuCalc")
            End If

			'控除余裕額　国税
			drC07x02x01("KojoYoyuGakuKokuzei") = NDec(drC07x02x01("KojoGendogakuHojinzei")) - NDec(drC07x02x01("KojoForeignZeigaku"))

			' Floors the margin at 0. Hojinzei 500 with KojoForeignZeigaku 800 gives -300, stored
			' as 0.
			If NDec(drC07x02x01("KojoYoyuGakuKokuzei")) < 0 Then
				drC07x02x01("KojoYoyuGakuKokuzei") = 0
			End If

			'控除余裕額　道府県民税
			TokiKokuzeigaku = NDec(drC07x02x01("KojoGendogakuHojinzei")) + NDec(drC07x02x01("KojoGendogakuChihoHojinzei")) + NDec(drC07x02x01("KojoGendogakuDofukenZei")) - NDec(drC07x02x01("KojoForeignZeigaku"))

			' TokiKokuzeigaku serves here as a scratch value and is reused later for the detail
			' loop. Example: 500 + 50 + 40 - 520 = 70.
			If TokiKokuzeigaku < 0 Then
				TokiKokuzeigaku = 0
			End If

			' The Dofuken margin cannot exceed its own KojoGendogakuDofukenZei. With 70 left and
			' an amount of 40, it is 40. With foreign tax 560, 30 is left and the margin is 30.
			drC07x02x01("KojoYoyuGakuDofukenZei") = System.Math.Min(TokiKokuzeigaku, NDec(drC07x02x01("KojoGendogakuDofukenZei")))

			'控除余裕額　市町村民税
			TokiKojoGengakugakuOverTokiMinashigaku = NDec(drC07x02x01("KojoGendogakuKei")) - NDec(drC07x02x01("KojoForeignZeigaku"))

			' Same pattern over the full total. Continuing the example, 650 - 520 = 130, and
			' min(130, 60) makes the Shichoson margin 60.
			If TokiKojoGengakugakuOverTokiMinashigaku < 0 Then
				TokiKojoGengakugakuOverTokiMinashigaku = 0
			End If

			' The scratch variable also reappears as the running remainder of the second detail
			' chain.
			drC07x02x01("KojoYoyuGakuShichosonZei") = System.Math.Min(TokiKojoGengakugakuOverTokiMinashigaku, NDec(drC07x02x01("KojoGendogakuShichosonZei")))

			' KojoGendogakuChihoHojinzei has no margin of its own. It only widens the Dofuken and
			' Shichoson headroom above.
			drC07x02x01("KojoYoyuGakuKei") = NDec(drC07x02x01("KojoYoyuGakuKokuzei")) + NDec(drC07x02x01("KojoYoyuGakuDofukenZei")) + NDec(drC07x02x01("KojoYoyuGakuShichosonZei"))

			'控除限度超過額（課税されない所得に対する外国法人税額超過額）（平成23年度税制改正により追加）
			drC07x02x01("KojoGendogakuOver") = NDec(drC07x02x01("KojoForeignZeigaku")) - NDec(drC07x02x01("KojoGendogakuKei"))

			' This is positive only when foreign tax exceeds KojoGendogakuKei. If all four amounts
			' are non-negative, each margin above is then floored to 0, so KojoYoyuGakuKei is 0 in
			' that case.
			If NDec(drC07x02x01("KojoGendogakuOver")) < 0 Then
				drC07x02x01("KojoGendogakuOver") = 0
			End If

			Dim drC07x02x01Meisai As DataRow
			' Clears all computed columns first. The next loop writes the four Yokuki columns only
			' for MeisaiID 1 or more, so the MeisaiID 0 row keeps DBNull there.
			For Each drC07x02x01Meisai In ds.Tables("M_HtsC07x02x01Meisai").Rows
				drC07x02x01Meisai("KokuzeiYoyugakuTokiKasangaku") = DBNull.Value
				drC07x02x01Meisai("KokuzeiYoyugakuYokukiKurikoshigaku") = DBNull.Value
				drC07x02x01Meisai("DofukenYoyugakuTokiKasangaku") = DBNull.Value
				drC07x02x01Meisai("DofukenYoyugakuYokukiKurikoshigaku") = DBNull.Value
				drC07x02x01Meisai("ShichosonYoyugakuTokiKasangaku") = DBNull.Value
				drC07x02x01Meisai("ShichosonYoyugakuYokukiKurikoshigaku") = DBNull.Value
				drC07x02x01Meisai("KojoGendogakuOverTokiMinashigaku") = DBNull.Value
				drC07x02x01Meisai("KojoGendogakuOverYokukiKurikoshigaku") = DBNull.Value
			Next

			'控除余裕額(国税)当期加算額
			'控除余裕額(国税)翌期繰越額
			'控除余裕額(道府県民税)当期加算額
			'控除余裕額(道府県民税)翌期繰越額
			'控除余裕額(市町村民税)当期加算額
			'控除余裕額(市町村民税)翌期繰越額
			'控除限度超過額　当期認容額
			'控除限度額超過額　翌期繰越額
			TokiKokuzeigaku = 0
            ' Resets both running remainders. Each one is restarted when the MeisaiID 0 row is
            ' reached, so that row must come first in table order, because the loop follows table
            ' order, not MeisaiID.
            TokiKojoGengakugakuOverTokiMinashigaku = 0
			' One remainder runs through Kokuzei, Dofuken and Shichoson of each row in turn, then
			' on to the next row. Example: Over 100 and row 0 Zenki amounts 30, 50, 40 leave 70,
			' 20 and -20, giving TokiKasangaku 30, 50 and 20. Every later row then gets 0.
			For Each drC07x02x01Meisai In ds.Tables("M_HtsC07x02x01Meisai").Rows
				If NInt(drC07x02x01Meisai("MeisaiID")) = 0 Then
					TokiKokuzeigaku = NDec(drC07x02x01("KojoGendogakuOver")) - NDec(drC07x02x01Meisai("KokuzeiYoyugakuZenkikurikoshigaku"))
				Else
					TokiKokuzeigaku = TokiKokuzeigaku - NDec(drC07x02x01Meisai("KokuzeiYoyugakuZenkikurikoshigaku"))
				End If

				' With no KojoGendogakuOver, nothing is added, but the remainder is still reduced
				' so the chain stays consistent.
				If NDec(drC07x02x01("KojoGendogakuOver")) <= 0 Then
					drC07x02x01Meisai("KokuzeiYoyugakuTokiKasangaku") = 0
				Else
					If TokiKokuzeigaku > 0 Then
						drC07x02x01Meisai("KokuzeiYoyugakuTokiKasangaku") = NDec(drC07x02x01Meisai("KokuzeiYoyugakuZenkikurikoshigaku"))
					Else
						drC07x02x01Meisai("KokuzeiYoyugakuTokiKasangaku") = TokiKokuzeigaku + NDec(drC07x02x01Meisai("KokuzeiYoyugakuZenkikurikoshigaku"))
					End If
					If NDec(drC07x02x01Meisai("KokuzeiYoyugakuTokiKasangaku")) < 0 Then
						drC07x02x01Meisai("KokuzeiYoyugakuTokiKasangaku") = 0
					End If
				End If

				' The carry-forward is what remains of this row's Zenki after this period's
				' addition, never below 0. Row 0 is skipped.
				If NInt(drC07x02x01Meisai("MeisaiID")) >= 1 Then
					drC07x02x01Meisai("KokuzeiYoyugakuYokukiKurikoshigaku") = NDec(drC07x02x01Meisai("KokuzeiYoyugakuZenkikurikoshigaku")) - NDec(drC07x02x01Meisai("KokuzeiYoyugakuTokiKasangaku"))
					If NDec(drC07x02x01Meisai("KokuzeiYoyugakuYokukiKurikoshigaku")) < 0 Then
						drC07x02x01Meisai("KokuzeiYoyugakuYokukiKurikoshigaku") = 0
					End If
				End If

				' Continues the same remainder into the Dofuken column of the same row.
				TokiKokuzeigaku = TokiKokuzeigaku - NDec(drC07x02x01Meisai("DofukenYoyugakuZenkikurikoshigaku"))

				If NDec(drC07x02x01("KojoGendogakuOver")) <= 0 Then
					drC07x02x01Meisai("DofukenYoyugakuTokiKasangaku") = 0
				Else
					If TokiKokuzeigaku > 0 Then
						drC07x02x01Meisai("DofukenYoyugakuTokiKasangaku") = NDec(drC07x02x01Meisai("DofukenYoyugakuZenkikurikoshigaku"))
					Else
						drC07x02x01Meisai("DofukenYoyugakuTokiKasangaku") = TokiKokuzeigaku + NDec(drC07x02x01Meisai("DofukenYoyugakuZenkikurikoshigaku"))
					End If

					If NDec(drC07x02x01Meisai("DofukenYoyugakuTokiKasangaku")) < 0 Then
						drC07x02x01Meisai("DofukenYoyugakuTokiKasangaku") = 0
					End If
				End If

				If NInt(drC07x02x01Meisai("MeisaiID")) >= 1 Then
					drC07x02x01Meisai("DofukenYoyugakuYokukiKurikoshigaku") = NDec(drC07x02x01Meisai("DofukenYoyugakuZenkikurikoshigaku")) - NDec(drC07x02x01Meisai("DofukenYoyugakuTokiKasangaku"))
					If NDec(drC07x02x01Meisai("DofukenYoyugakuYokukiKurikoshigaku")) < 0 Then
						drC07x02x01Meisai("DofukenYoyugakuYokukiKurikoshigaku") = 0
					End If
				End If

				' Continues the remainder into the Shichoson column before the next row.
				TokiKokuzeigaku = TokiKokuzeigaku - NDec(drC07x02x01Meisai("ShichosonYoyugakuZenkikurikoshigaku"))

				If NDec(drC07x02x01("KojoGendogakuOver")) <= 0 Then
					drC07x02x01Meisai("ShichosonYoyugakuTokiKasangaku") = 0
				Else
					If TokiKokuzeigaku > 0 Then
						drC07x02x01Meisai("ShichosonYoyugakuTokiKasangaku") = NDec(drC07x02x01Meisai("ShichosonYoyugakuZenkikurikoshigaku"))
					Else
						drC07x02x01Meisai("ShichosonYoyugakuTokiKasangaku") = TokiKokuzeigaku + NDec(drC07x02x01Meisai("ShichosonYoyugakuZenkikurikoshigaku"))
					End If

					If NDec(drC07x02x01Meisai("ShichosonYoyugakuTokiKasangaku")) < 0 Then
						drC07x02x01Meisai("ShichosonYoyugakuTokiKasangaku") = 0
					End If
				End If

				If NInt(drC07x02x01Meisai("MeisaiID")) >= 1 Then
					drC07x02x01Meisai("ShichosonYoyugakuYokukiKurikoshigaku") = NDec(drC07x02x01Meisai("ShichosonYoyugakuZenkikurikoshigaku")) - NDec(drC07x02x01Meisai("ShichosonYoyugakuTokiKasangaku"))
					If NDec(drC07x02x01Meisai("ShichosonYoyugakuYokukiKurikoshigaku")) < 0 Then
						drC07x02x01Meisai("ShichosonYoyugakuYokukiKurikoshigaku") = 0
					End If
				End If

				' A second, separate chain starts from KojoYoyuGakuKei and consumes the
				' KojoGendogakuOverZenkikurikoshigaku amounts in row order under the same
				' take-whole-or-partial rule.
				If NInt(drC07x02x01Meisai("MeisaiID")) = 0 Then
					TokiKojoGengakugakuOverTokiMinashigaku = NDec(drC07x02x01("KojoYoyuGakuKei")) - NDec(drC07x02x01Meisai("KojoGendogakuOverZenkikurikoshigaku"))
				Else
					TokiKojoGengakugakuOverTokiMinashigaku = TokiKojoGengakugakuOverTokiMinashigaku - NDec(drC07x02x01Meisai("KojoGendogakuOverZenkikurikoshigaku"))
				End If

				' No margin means nothing is recognised this period, yet the remainder above has
				' already been reduced.
				If NDec(drC07x02x01("KojoYoyuGakuKei")) <= 0 Then
                    drC07x02x01Meisai("KojoGendogakuOverTokiMinashigaku") = 0
                Else
                    If TokiKojoGengakugakuOverTokiMinashigaku > 0 Then
                        drC07x02x01Meisai("KojoGendogakuOverTokiMinashigaku") = NDec(drC07x02x01Meisai("KojoGendogakuOverZenkikurikoshigaku"))
                    Else
                        drC07x02x01Meisai("KojoGendogakuOverTokiMinashigaku") = TokiKojoGengakugakuOverTokiMinashigaku + NDec(drC07x02x01Meisai("KojoGendogakuOverZenkikurikoshigaku"))
                    End If

                    If NDec(drC07x02x01Meisai("KojoGendogakuOverTokiMinashigaku")) < 0 Then
                        drC07x02x01Meisai("KojoGendogakuOverTokiMinashigaku") = 0
                    End If
                End If

                ' As in the first chain, only MeisaiID 1 or more get a carry-forward, computed as
                ' Zenki minus the amount recognised and floored at 0.
                If NInt(drC07x02x01Meisai("MeisaiID")) >= 1 Then

                    drC07x02x01Meisai("KojoGendogakuOverYokukiKurikoshigaku") = NDec(drC07x02x01Meisai("KojoGendogakuOverZenkikurikoshigaku")) - NDec(drC07x02x01Meisai("KojoGendogakuOverTokiMinashigaku"))
                    If NDec(drC07x02x01Meisai("KojoGendogakuOverYokukiKurikoshigaku")) < 0 Then
                        drC07x02x01Meisai("KojoGendogakuOverYokukiKurikoshigaku") = 0
                    End If
                End If
			Next

			'控除余裕額　当期加算額
			'控除余裕額　翌期繰越額
			'控除限度超過額　当期認容額
			'控除限度額超過額　翌期繰越額
			drC07x02x01("TotalKokuzeiYoyugakuZenkikurikoshigaku") = NDec(ds.Tables("M_HtsC07x02x01Meisai").Compute("SUM(KokuzeiYoyugakuZenkikurikoshigaku)", String.Empty))
			' These totals sum the computed detail columns, including the DBNull left in row 0 for
			' the Yokuki columns, after the loop has filled them.
			drC07x02x01("TotalKokuzeiYoyugakuTokiKasangaku") = NDec(ds.Tables("M_HtsC07x02x01Meisai").Compute("SUM(KokuzeiYoyugakuTokiKasangaku)", String.Empty))
			drC07x02x01("TotalKokuzeiYoyugakuYokukiKurikoshigaku") = NDec(ds.Tables("M_HtsC07x02x01Meisai").Compute("SUM(KokuzeiYoyugakuYokukiKurikoshigaku)", String.Empty))
			drC07x02x01("TotalDofukenYoyugakuZenkikurikoshigaku") = NDec(ds.Tables("M_HtsC07x02x01Meisai").Compute("SUM(DofukenYoyugakuZenkikurikoshigaku)", String.Empty))
			drC07x02x01("TotalDofukenYoyugakuTokiKasangaku") = NDec(ds.Tables("M_HtsC07x02x01Meisai").Compute("SUM(DofukenYoyugakuTokiKasangaku)", String.Empty))
			drC07x02x01("TotalDofukenYoyugakuYokukiKurikoshigaku") = NDec(ds.Tables("M_HtsC07x02x01Meisai").Compute("SUM(DofukenYoyugakuYokukiKurikoshigaku)", String.Empty))
			drC07x02x01("TotalShichosonYoyugakuZenkikurikoshigaku") = NDec(ds.Tables("M_HtsC07x02x01Meisai").Compute("SUM(ShichosonYoyugakuZenkikurikoshigaku)", String.Empty))
			drC07x02x01("TotalShichosonYoyugakuTokiKasangaku") = NDec(ds.Tables("M_HtsC07x02x01Meisai").Compute("SUM(ShichosonYoyugakuTokiKasangaku)", String.Empty))
			drC07x02x01("TotalShichosonYoyugakuYokukiKurikoshigaku") = NDec(ds.Tables("M_HtsC07x02x01Meisai").Compute("SUM(ShichosonYoyugakuYokukiKurikoshigaku)", String.Empty))
			' The TotalYoyugaku totals are taken from the KojoGendogakuOver detail columns.
			' TotalYoyugakuZenkikurikoshigaku also drives the Zen3nen allocation further down.
			drC07x02x01("TotalYoyugakuZenkikurikoshigaku") = NDec(ds.Tables("M_HtsC07x02x01Meisai").Compute("SUM(KojoGendogakuOverZenkikurikoshigaku)", String.Empty))
			drC07x02x01("TotalYoyugakuTokiMinashigaku") = NDec(ds.Tables("M_HtsC07x02x01Meisai").Compute("SUM(KojoGendogakuOverTokiMinashigaku)", String.Empty))
			drC07x02x01("TotalYoyugakuYokukiKurikoshigaku") = NDec(ds.Tables("M_HtsC07x02x01Meisai").Compute("SUM(KojoGendogakuOverYokukiKurikoshigaku)", String.Empty))

			'控除余裕額　国税　当期控除額
			drC07x02x01("TokiKokuzeiYoyugakuZenkikurikoshigaku") = drC07x02x01("KojoYoyuGakuKokuzei")
			'控除余裕額　道府県民税　当期控除額
			drC07x02x01("TokiDofukenYoyugakuZenkikurikoshigaku") = drC07x02x01("KojoYoyuGakuDofukenZei")
			'控除余裕額　市町村民税　当期控除額
			drC07x02x01("TokiShichosonYoyugakuZenkikurikoshigaku") = drC07x02x01("KojoYoyuGakuShichosonZei")
			'控除限度超過額　前期繰越額
			drC07x02x01("TokiKojoGendogakuOverZenkikurikoshigaku") = drC07x02x01("KojoGendogakuOver")
			'控除限度超過額　当期認容額
			drC07x02x01("TokiKojoGendogakuOverTokiMinashigaku") = NDec(drC07x02x01("TotalKokuzeiYoyugakuTokiKasangaku")) + NDec(drC07x02x01("TotalDofukenYoyugakuTokiKasangaku")) + NDec(drC07x02x01("TotalShichosonYoyugakuTokiKasangaku"))
			'控除限度超過額　翌期繰越額
			drC07x02x01("TokiKojoGendogakuOverYokukiKurikoshigaku") = NDec(drC07x02x01("KojoGendogakuOver")) - NDec(drC07x02x01("TokiKojoGendogakuOverTokiMinashigaku"))
			' The carry-forward is KojoGendogakuOver minus the three totals of TokiKasangaku,
			' floored at 0. With Over 100 and additions 30, 50 and 20, it is 0.
			If NDec(drC07x02x01("TokiKojoGendogakuOverYokukiKurikoshigaku")) < 0 Then
				drC07x02x01("TokiKojoGendogakuOverYokukiKurikoshigaku") = 0
			End If

			'前３年以内事業年度等における税額の控除等のうち今期において税額控除の対象となった金額に関する事項
			'控除余裕額　国税　前期繰越額
			drC07x02x01("Zen3nenKojoYoyuGakuKokuzei") = drC07x02x01("TotalKokuzeiYoyugakuTokiKasangaku")
			'控除余裕額　道府県民税　前期繰越額
			drC07x02x01("Zen3nenKojoYoyuGakuDofukenZei") = drC07x02x01("TotalDofukenYoyugakuTokiKasangaku")
			'控除余裕額　市町村民税　前期繰越額
			drC07x02x01("Zen3nenKojoYoyuGakuShichosonZei") = drC07x02x01("TotalShichosonYoyugakuTokiKasangaku")

			'通算対象額　超過額　控除額計算 64条の１~８、10の２、11、11の２の金額（Ｃ７（２）３の金額）
			'通算対象額　超過額　控除額表　国税
			drC07x02x01("Zen3nenKojoGendogakuOverKokuzei") = System.Math.Min(NDec(drC07x02x01("TotalYoyugakuZenkikurikoshigaku")), NDec(drC07x02x01("KojoYoyuGakuKokuzei")))
			'通算対象額　超過額　控除額表　道府県民税
			drC07x02x01("Zen3nenKojoGendogakuOverDofukenZei") = System.Math.Min(System.Math.Max(NDec(drC07x02x01("TotalYoyugakuZenkikurikoshigaku")) - NDec(drC07x02x01("Zen3nenKojoGendogakuOverKokuzei")), 0), NDec(drC07x02x01("KojoYoyuGakuDofukenZei")))
			'通算対象額　超過額　控除額表　市町村民税
			drC07x02x01("Zen3nenKojoGendogakuOverShichosonZei") = System.Math.Min(System.Math.Max((NDec(drC07x02x01("TotalYoyugakuZenkikurikoshigaku")) - NDec(drC07x02x01("Zen3nenKojoGendogakuOverKokuzei"))) - NDec(drC07x02x01("Zen3nenKojoGendogakuOverDofukenZei")), 0), NDec(drC07x02x01("KojoYoyuGakuShichosonZei")))
			'通算対象額　超過額　合計額　法人税
			drC07x02x01("Zen3nenKojoGendogakuOverKei") = NDec(drC07x02x01("Zen3nenKojoGendogakuOverKokuzei")) + NDec(drC07x02x01("Zen3nenKojoGendogakuOverDofukenZei")) + NDec(drC07x02x01("Zen3nenKojoGendogakuOverShichosonZei"))
			'控除限度超過額　前期繰越額（Ｃ７（２）２の金額。ただし、別表4空白の場合）
			'控除限度超過額　前期繰越額　国税（Ｃ２０（４）の⑫の金額）
			drC07x02x01("TokiKokuzeiYoyugakuTokiKasangaku") = drC07x02x01("Zen3nenKojoGendogakuOverKokuzei")
			'控除限度超過額　前期繰越額　道府県民税（Ｃ２０（４）の⑬の金額）
			drC07x02x01("TokiDofukenYoyugakuTokiKasangaku") = drC07x02x01("Zen3nenKojoGendogakuOverDofukenZei")
			'控除限度超過額　前期繰越額　市町村民税（Ｃ２０（４）の⑭の金額）
			drC07x02x01("TokiShichosonYoyugakuTokiKasangaku") = drC07x02x01("Zen3nenKojoGendogakuOverShichosonZei")
			'控除余裕額　国税　当期
			'控除余裕額　国税　当期　翌期繰越額
			drC07x02x01("TokiKokuzeiYoyugakuYokukiKurikoshigaku") = NDec(drC07x02x01("KojoYoyuGakuKokuzei")) - NDec(drC07x02x01("Zen3nenKojoGendogakuOverKokuzei"))
			' The Zen3nen amounts just above spread TotalYoyugakuZenkikurikoshigaku over the three
			' margins in order: Kokuzei first, then Dofuken, then Shichoson, each capped by its
			' margin. With a total of 100 and margins 60, 30 and 50, they are 60, 30 and 10. This
			' line keeps the unused Kokuzei margin, 60 - 60 = 0.
			If NDec(drC07x02x01("TokiKokuzeiYoyugakuYokukiKurikoshigaku")) < 0 Then
				drC07x02x01("TokiKokuzeiYoyugakuYokukiKurikoshigaku") = 0
			End If
			'控除余裕額　道府県民税　当期
			'控除余裕額　道府県民税　当期　翌期繰越額
			drC07x02x01("TokiDofukenYoyugakuYokukiKurikoshigaku") = NDec(drC07x02x01("KojoYoyuGakuDofukenZei")) - NDec(drC07x02x01("Zen3nenKojoGendogakuOverDofukenZei"))
			' Unused Dofuken margin. In the example, 30 - 30 = 0.
			If NDec(drC07x02x01("TokiDofukenYoyugakuYokukiKurikoshigaku")) < 0 Then
				drC07x02x01("TokiDofukenYoyugakuYokukiKurikoshigaku") = 0
			End If
			'控除余裕額　市町村民税　当期
			'控除余裕額　市町村民税　当期　翌期繰越額
			drC07x02x01("TokiShichosonYoyugakuYokukiKurikoshigaku") = NDec(drC07x02x01("KojoYoyuGakuShichosonZei")) - NDec(drC07x02x01("Zen3nenKojoGendogakuOverShichosonZei"))
			' Unused Shichoson margin. In the example, 50 - 10 = 40.
			If NDec(drC07x02x01("TokiShichosonYoyugakuYokukiKurikoshigaku")) < 0 Then
				drC07x02x01("TokiShichosonYoyugakuYokukiKurikoshigaku") = 0
			End If

            ' Returns the DataSet that was passed in, with its rows changed in place.
            Return ds
		End Function

	End Class
End Namespace
