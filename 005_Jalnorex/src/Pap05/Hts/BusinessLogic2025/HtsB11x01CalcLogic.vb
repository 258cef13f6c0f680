' Computes per-row provision figures for each detail row in the M_HtsB11x01Meisai table, then
' writes column totals into the first row of M_HtsB11x01. CalcControl and CalcBeppyo both hand the
' same DataSet to Calc, which writes results directly into its rows. Within each row, later
' columns are derived from earlier ones, so the order of the steps matters. The totals are
' gathered in a local array while the rows are processed.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.BusinessLogic2025
	<ClassVersion("11.4.0")> _
	Public Class HtsB11x01CalcLogic
		Inherits BusinessLogicBase

		''' <summary>
		''' Delegates to Calc, so both entry points give identical results.
		''' </summary>
		Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
			ds = Calc(UserContext, ds)
			Return ds
		End Function

		Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
			ds = Calc(UserContext, ds)
			Return ds
		End Function


		Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
			' Only indexes 5, 6 and 14 to 24 receive sums; each index maps to one header column
			' written at the end.
			Dim total(24) As Decimal
			Dim i As Integer = 0

			With ds.Tables("M_HtsB11x01Meisai")
				For i = 0 To .Rows.Count - 1
					' MikomiTotal is stored before the next statement reads it back, so this order
					' must stay.
					.Rows(i).Item("MikomiTotal") = NDec(.Rows(i).Item("TampokenMikomiGaku")) + NDec(.Rows(i).Item("OtherHoshoMikomiGaku")) + NDec(.Rows(i).Item("OtherMikomiGaku"))

					' For example, KobetsuGaku 1000, Kobetsu5YearsGaku 200, MikomiTotal 300 and
					' SaikenJogaiGaku 100 give 400; with MikomiTotal 900 the result is -200, which
					' the check below clamps to 0.
					.Rows(i).Item("SashihikiSaikenGaku") = NDec(.Rows(i).Item("KobetsuGaku")) - NDec(.Rows(i).Item("Kobetsu5YearsGaku")) _
																									- NDec(.Rows(i).Item("MikomiTotal")) - NDec(.Rows(i).Item("SaikenJogaiGaku"))

					If NDec(.Rows(i).Item("SashihikiSaikenGaku")) < 0 Then
						.Rows(i).Item("SashihikiSaikenGaku") = 0
					End If

					'创建限度额
					'9-6-11
					If NInt(.Rows(i).Item("KobetsuJiyuGo")) = 1 Then
						' KobetsuJiyuGo picks at most one of the four limit columns, and the other
						' three are set to 0; codes 1 and 2 take the full clamped amount.
						.Rows(i).Item("KuriireLimit9611Gaku") = NDec(.Rows(i).Item("SashihikiSaikenGaku"))
					Else
						.Rows(i).Item("KuriireLimit9611Gaku") = 0
					End If

					'9-6-12
					If NInt(.Rows(i).Item("KobetsuJiyuGo")) = 2 Then
						.Rows(i).Item("KuriireLimit9612Gaku") = NDec(.Rows(i).Item("SashihikiSaikenGaku"))
					Else
						.Rows(i).Item("KuriireLimit9612Gaku") = 0
					End If

					'9-6-13
					If NInt(.Rows(i).Item("KobetsuJiyuGo")) = 3 Then
						' Codes 3 and 4 take half, passed to Math.RoundDown with 0 digits; for
						' example, 1001 gives 500.5 before rounding.
						.Rows(i).Item("KuriireLimit9613Gaku") = Math.RoundDown(NDec(.Rows(i).Item("SashihikiSaikenGaku")) * 0.5D, 0)
					Else
						.Rows(i).Item("KuriireLimit9613Gaku") = 0
					End If

					'9-6-14
					If NInt(.Rows(i).Item("KobetsuJiyuGo")) = 4 Then
						.Rows(i).Item("KuriireLimit9614Gaku") = Math.RoundDown(NDec(.Rows(i).Item("SashihikiSaikenGaku")) * 0.5D, 0)
					Else
						.Rows(i).Item("KuriireLimit9614Gaku") = 0
					End If

					Dim tmpGaku As Decimal = 0
					' This sum of the four limits is the row's total limit, which both the excess
					' and the addition amount below are measured against.
					tmpGaku = NDec(.Rows(i).Item("KuriireLimit9611Gaku")) + NDec(.Rows(i).Item("KuriireLimit9612Gaku")) + NDec(.Rows(i).Item("KuriireLimit9613Gaku")) + NDec(.Rows(i).Item("KuriireLimit9614Gaku"))

					'9-6-20
					.Rows(i).Item("KuriireLimitChokaGaku") = NDec(.Rows(i).Item("TokiKuriireGaku")) - tmpGaku
					' For example, TokiKuriireGaku 700 against a limit sum of 400 gives an excess
					' of 300, and a shortfall becomes 0.
					If NDec(.Rows(i).Item("KuriireLimitChokaGaku")) < 0 Then
						.Rows(i).Item("KuriireLimitChokaGaku") = 0D
					End If


					'9-6-13 9-6-14
					'9-6-19
					If Not NBool(.Rows(i).Item("KashidaoreTotalKasanGakuKbn")) Then
						' When the flag is false, the stored amount is the smaller of
						' TokiKuriireGaku and the limit sum, so 700 against 400 stores 400; when
						' the flag is true, the existing value is kept and still summed.
						If NDec(.Rows(i).Item("TokiKuriireGaku")) > tmpGaku Then
							.Rows(i).Item("KashidaoreTotalKasanGaku") = tmpGaku
						Else
							.Rows(i).Item("KashidaoreTotalKasanGaku") = NDec(.Rows(i).Item("TokiKuriireGaku"))
						End If
					End If

					'9-6-23
					If NDec(.Rows(i).Item("ZenkiKobetsuUrikakeTokiKashidaoreGaku")) > 0 OrElse NDec(.Rows(i).Item("ZenkiKobetsuUrikakeTokiTaishoGaku")) > 0 Then
						'9-6-24
						.Rows(i).Item("SelectGaku23Or24") = NDec(.Rows(i).Item("ZenkiKobetsuUrikakeGaku"))
					Else
						' The prior-period amount is carried only if either prior-period write-off
						' or target amount is positive.
						.Rows(i).Item("SelectGaku23Or24") = 0
					End If

					' Totals are read after each row's derived columns are final, so the header
					' reflects the clamped values.
					total(5) += NDec(.Rows(i).Item("TokiKuriireGaku"))
					total(6) += NDec(.Rows(i).Item("KobetsuGaku"))
					total(14) += NDec(.Rows(i).Item("KuriireLimit9611Gaku"))
					total(15) += NDec(.Rows(i).Item("KuriireLimit9612Gaku"))
					total(16) += NDec(.Rows(i).Item("KuriireLimit9613Gaku"))
					total(17) += NDec(.Rows(i).Item("KuriireLimit9614Gaku"))
					total(18) += NDec(.Rows(i).Item("KuriireLimitChokaGaku"))
					total(19) += NDec(.Rows(i).Item("KashidaoreTotalKasanGaku"))
					total(20) += NDec(.Rows(i).Item("ZenkiKobetsuGaku"))
					total(21) += NDec(.Rows(i).Item("ZenkiKobetsuUrikakeGaku"))
					total(22) += NDec(.Rows(i).Item("ZenkiKobetsuUrikakeTokiKashidaoreGaku"))
					total(23) += NDec(.Rows(i).Item("ZenkiKobetsuUrikakeTokiTaishoGaku"))
					total(24) += NDec(.Rows(i).Item("SelectGaku23Or24"))
				Next
			End With

			' Expects the header table to hold at least one row.
			With ds.Tables("M_HtsB11x01").Rows(0)
				.Item("TokiKuriireTotal") = total(5)
				.Item("KobetsuTotal") = total(6)
				.Item("KuriireLimit9611Total") = total(14)
				.Item("KuriireLimit9612Total") = total(15)
				.Item("KuriireLimit9613Total") = total(16)
				.Item("KuriireLimit9614Total") = total(17)
				.Item("KuriireLimitChokaTotal") = total(18)
				.Item("KashidaoreTotalKasanTotal") = total(19)
				.Item("ZenkiKobetsuTotal") = total(20)
				.Item("ZenkiKobetsuUrikakeTotal") = total(21)
				.Item("ZenkiKobetsuUrikakeTokiKashidaoreTotal") = total(22)
				.Item("ZenkiKobetsuUrikakeTokiTaishoTotal") = total(23)
				.Item("Select23Or24Total") = total(24)
			End With

			' The same DataSet that was passed in is returned, now holding the updated detail and
			' header values.
			Return ds
		End Function
	End Class
End Namespace
