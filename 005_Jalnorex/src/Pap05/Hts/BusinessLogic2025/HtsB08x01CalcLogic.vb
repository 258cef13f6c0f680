' Recomputes the dividend figures for one header row of M_HtsB08x01 from four detail tables, and
' CalcControl and CalcBeppyo both just run Calc. Calc totals the consolidated, related-company,
' other and non-controlling detail rows into header fields. Each row's non-inclusion amount is the
' dividend minus the included amount, floored at zero. A flag on the header then decides how
' deductible interest is allocated to related rows. Calc finally combines the four category
' amounts into EkikinFusannyuGaku, but only when EkikinFusannyuGakuKbn is False. The related-row
' allocation pass must run after the related totals and the flag are stored, because it reads both
' back from the header row.
Namespace Pap05.Hts.BusinessLogic2025
	'''<summary>
	''' 受取配当等の益金不算入額の計算
	''' </summary>
	<Framework.Library.Attribute.ClassVersionAttribute("11.4.0")>
	Public Class HtsB08x01CalcLogic
		Inherits Framework.BusinessLogic.BusinessLogicBase

		''' <summary>
		''' コントロールの再計算
		''' </summary>
		''' <param name="UserContext"></param>
		''' <param name="ds"></param>
		Public Function CalcControl(UserContext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet

			' 共通計算処理
			ds = Me.Calc(UserContext, ds)

			' Both entry points return whatever Calc returns without further work, so
			' control-level and form-level recalculation give identical results.
			Return ds
		End Function

		''' <summary>
		''' 別表の再計算
		''' </summary>
		''' <param name="UserContext"></param>
		''' <param name="ds"></param>
		Public Function CalcBeppyo(UserContext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet

			' 共通計算処理
			ds = Me.Calc(UserContext, ds)

			Return ds
		End Function

		''' <summary>
		''' 再計算
		''' </summary>
		''' <param name="UserContext"></param>
		''' <param name="ds"></param>
		Public Function Calc(UserContext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet

			' The whole calculation reads and writes this first header row, so the M_HtsB08x01
			' table must hold at least one row or the indexer throws.
			Dim htsB08x01 As DataRow = ds.Tables("M_HtsB08x01").Rows(0)
			Dim htsB08x01RenketsuMeisai As DataTable = ds.Tables("M_HtsB08x01RenketsuMeisai")
			Dim htsB08x01KankeiMeisai As DataTable = ds.Tables("M_HtsB08x01KankeiMeisai")
			Dim htsB08x01OtherMeisai As DataTable = ds.Tables("M_HtsB08x01OtherMeisai")
			Dim htsB08x01HishihaiMeisai As DataTable = ds.Tables("M_HtsB08x01HishihaiMeisai")

			Dim i As Integer

			''《連結配当等計算》
			Dim renketsuHaitoTotal As Decimal = 0
			For i = 0 To htsB08x01RenketsuMeisai.Rows.Count - 1

				Dim _renketsuHaitoGaku As Decimal = Framework.Library.NullReplace.NDec(htsB08x01RenketsuMeisai.Rows(i)("RenketsuHaitoGaku"))

				renketsuHaitoTotal = renketsuHaitoTotal + _renketsuHaitoGaku
			Next
			' The consolidated total is a plain sum with no floor, and it later passes unchanged
			' into KogaishaHaitoGaku.
			htsB08x01("RenketsuHaitoTotal") = renketsuHaitoTotal

			''《関係法人配当等計算》
			Dim kankeiHaitoTotal As Decimal = 0
			Dim kankeiEkiSannyuTotal As Decimal = 0
			Dim kankeiEkiFusannyuTotal As Decimal = 0
			For i = 0 To htsB08x01KankeiMeisai.Rows.Count - 1

				Dim _kankeiHaitoGaku As Decimal = Framework.Library.NullReplace.NDec(htsB08x01KankeiMeisai.Rows(i)("KankeiHaitoGaku"))
				Dim _kankeiEkiSannyuGaku As Decimal = Framework.Library.NullReplace.NDec(htsB08x01KankeiMeisai.Rows(i)("KankeiEkiSannyuGaku"))

				kankeiHaitoTotal = kankeiHaitoTotal + _kankeiHaitoGaku
				kankeiEkiSannyuTotal = kankeiEkiSannyuTotal + _kankeiEkiSannyuGaku

				' The row is written unclamped first and then floored at zero; for example, a
				' dividend of 1,000 with 1,200 included gives -200, which is stored as 0.
				htsB08x01KankeiMeisai.Rows(i)("KankeiEkiFusannyuGaku") = _kankeiHaitoGaku - _kankeiEkiSannyuGaku
				If Framework.Library.NullReplace.NDec(htsB08x01KankeiMeisai.Rows(i)("KankeiEkiFusannyuGaku")) < 0 Then
					htsB08x01KankeiMeisai.Rows(i)("KankeiEkiFusannyuGaku") = 0D
				End If
				' The value is re-read after the floor so the total sums clamped figures, while
				' the two totals above sum raw inputs; if any row was floored, KankeiHaitoTotal
				' minus KankeiEkiSannyuTotal can differ from KankeiEkiFusannyuTotal.
				Dim _kankeiEkiFusannyuGaku As Decimal = Framework.Library.NullReplace.NDec(htsB08x01KankeiMeisai.Rows(i)("KankeiEkiFusannyuGaku"))

				kankeiEkiFusannyuTotal = kankeiEkiFusannyuTotal + _kankeiEkiFusannyuGaku
			Next

			htsB08x01("KankeiHaitoTotal") = kankeiHaitoTotal
			htsB08x01("KankeiEkiSannyuTotal") = kankeiEkiSannyuTotal
			htsB08x01("KankeiEkiFusannyuTotal") = kankeiEkiFusannyuTotal

			' Interest total is TokiShiharaiRishiGaku minus FusaiSonkinSannyuGaku plus
			' ChokaSonkinSannyuGaku, with no floor applied.
			Dim shiharaiRishiTotal As Decimal = Framework.Library.NullReplace.NDec(htsB08x01("TokiShiharaiRishiGaku")) _
					- Framework.Library.NullReplace.NDec(htsB08x01("FusaiSonkinSannyuGaku")) + Framework.Library.NullReplace.NDec(htsB08x01("ChokaSonkinSannyuGaku"))
			htsB08x01("ShiharaiRishiTotal") = shiharaiRishiTotal

			''《負債利子控除額計算区分》
			If Framework.Library.NullReplace.NDec(htsB08x01("KankeiEkiFusannyuTotal")) = 0 Then
				htsB08x01("RishiKojoGakuCalcKbn") = False
			Else
				If Framework.Library.NullReplace.NDec(htsB08x01("ShiharaiRishiTotal")) * 0.1D <= Framework.Library.NullReplace.NDec(htsB08x01("KankeiEkiFusannyuTotal")) * 0.04D Then
					htsB08x01("RishiKojoGakuCalcKbn") = True
				Else
					htsB08x01("RishiKojoGakuCalcKbn") = False
				End If
			End If

			''《関係法人株式等に係る控除負債利子計算》
			Dim kankeiEkiFusannyuGakuHigaitoRateTotal As Decimal = 0
			Dim kankeiEkiFusannyuGakuRateTotal As Decimal = 0
			Dim kankeiRishiSotoGakuTotal As Decimal = 0
			Dim kankeiRishiKojoHaitoGakuTotal As Decimal = 0
			' In this second pass over the related rows, the flag selects exactly one method per
			' row: the 4% figure when it is False, or the proportional interest share when it is
			' True; the other figure stays 0.
			For i = 0 To htsB08x01KankeiMeisai.Rows.Count - 1

				Dim _kankeiEkiFusannyuGaku As Decimal = Framework.Library.NullReplace.NDec(htsB08x01KankeiMeisai.Rows(i)("KankeiEkiFusannyuGaku"))

				Dim _kankeiEkiFusannyuGakuHigaitoRate As Decimal = 0
				If Framework.Library.NullReplace.NBool(htsB08x01("RishiKojoGakuCalcKbn")) = False Then
					_kankeiEkiFusannyuGakuHigaitoRate = _kankeiEkiFusannyuGaku * 0.04D
				End If
				' RoundDown to 0 digits truncates to a whole amount, so 1,234.56 × 0.04 = 49.3824
				' becomes 49.
				htsB08x01KankeiMeisai.Rows(i)("KankeiEkiFusannyuGakuHigaitoRate") = Framework.Library.Math.RoundDown(_kankeiEkiFusannyuGakuHigaitoRate, 0)
				Dim kankeiEkiFusannyuGakuHigaitoRate As Decimal = Framework.Library.NullReplace.NDec(htsB08x01KankeiMeisai.Rows(i)("KankeiEkiFusannyuGakuHigaitoRate"))
				kankeiEkiFusannyuGakuHigaitoRateTotal = kankeiEkiFusannyuGakuHigaitoRateTotal + kankeiEkiFusannyuGakuHigaitoRate

				Dim _kankeiEkiFusannyuGakuRate As Decimal = 0
				If Framework.Library.NullReplace.NBool(htsB08x01("RishiKojoGakuCalcKbn")) = True Then
					If Framework.Library.NullReplace.NDec(htsB08x01("KankeiEkiFusannyuTotal")) <> 0 Then
						' The ratio is truncated to three decimals when stored: 400,000 /
						' 1,000,000 = 0.4, and 1/3 is stored as 0.333. The stored ratios may
						' therefore total slightly less than 1. The zero check guards the division
						' even though the flag is already False when the total is zero.
						_kankeiEkiFusannyuGakuRate = _kankeiEkiFusannyuGaku / Framework.Library.NullReplace.NDec(htsB08x01("KankeiEkiFusannyuTotal"))
					End If
				End If
				htsB08x01KankeiMeisai.Rows(i)("KankeiEkiFusannyuGakuRate") = Framework.Library.Math.RoundDown(_kankeiEkiFusannyuGakuRate, 3)
				Dim kankeiEkiFusannyuGakuRate As Decimal = Framework.Library.NullReplace.NDec(htsB08x01KankeiMeisai.Rows(i)("KankeiEkiFusannyuGakuRate"))
				kankeiEkiFusannyuGakuRateTotal = kankeiEkiFusannyuGakuRateTotal + kankeiEkiFusannyuGakuRate

				Dim _kankeiRishiSotoGaku As Decimal = 0
				If Framework.Library.NullReplace.NBool(htsB08x01("RishiKojoGakuCalcKbn")) = True Then
					' A row whose name, address, both holding dates, rate text and both amounts
					' are all empty gets 0. Any other row gets interest × 0.1 × the untruncated
					' ratio; for example, 300,000 × 0.1 × 0.4 = 12,000.
					If Framework.Library.NullReplace.NStr(htsB08x01KankeiMeisai.Rows(i)("KankeiName")).Trim.Equals(String.Empty) _
							AndAlso Framework.Library.NullReplace.NStr(htsB08x01KankeiMeisai.Rows(i)("KankeiAddress")).Trim.Equals(String.Empty) _
							AndAlso htsB08x01KankeiMeisai.Rows(i)("KankeiHoyuKikanFrom") Is DBNull.Value _
							AndAlso htsB08x01KankeiMeisai.Rows(i)("KankeiHoyuKikanTo") Is DBNull.Value _
							AndAlso Framework.Library.NullReplace.NStr(htsB08x01KankeiMeisai.Rows(i)("KankeiHoyuRate")).Trim.Equals(String.Empty) _
							AndAlso Framework.Library.NullReplace.NDec(htsB08x01KankeiMeisai.Rows(i)("KankeiHaitoGaku")) = 0 _
							AndAlso Framework.Library.NullReplace.NDec(htsB08x01KankeiMeisai.Rows(i)("KankeiEkiSannyuGaku")) = 0 Then
						'ALL ブランクの場合は０で算出
					Else
						_kankeiRishiSotoGaku = Framework.Library.NullReplace.NDec(htsB08x01("ShiharaiRishiTotal")) * 0.1D * _kankeiEkiFusannyuGakuRate
					End If
				End If
				htsB08x01KankeiMeisai.Rows(i)("KankeiRishiSotoGaku") = Framework.Library.Math.RoundDown(_kankeiRishiSotoGaku, 0)
				Dim kankeiRishiSotoGaku As Decimal = Framework.Library.NullReplace.NDec(htsB08x01KankeiMeisai.Rows(i)("KankeiRishiSotoGaku"))
				kankeiRishiSotoGakuTotal = kankeiRishiSotoGakuTotal + kankeiRishiSotoGaku

				' Only one of the two unrounded parts is non-zero for any row, so this deduction
				' equals whichever of the two stored columns was set.
				htsB08x01KankeiMeisai.Rows(i)("KankeiRishiKojoHaitoGaku") = Framework.Library.Math.RoundDown(_kankeiEkiFusannyuGakuHigaitoRate + _kankeiRishiSotoGaku, 0)
				Dim kankeiRishiKojoHaitoGaku As Decimal = Framework.Library.NullReplace.NDec(htsB08x01KankeiMeisai.Rows(i)("KankeiRishiKojoHaitoGaku"))
				kankeiRishiKojoHaitoGakuTotal = kankeiRishiKojoHaitoGakuTotal + kankeiRishiKojoHaitoGaku
			Next
			' Header totals are sums of the already-truncated row values, not truncations of
			' unrounded sums.
			htsB08x01("KankeiEkiFusannyuGakuHigaitoRateTotal") = kankeiEkiFusannyuGakuHigaitoRateTotal
			htsB08x01("KankeiEkiFusannyuGakuRateTotal") = kankeiEkiFusannyuGakuRateTotal
			htsB08x01("KankeiRishiSotoGakuTotal") = kankeiRishiSotoGakuTotal
			htsB08x01("KankeiRishiKojoHaitoGakuTotal") = kankeiRishiKojoHaitoGakuTotal

			''《その他配当等計算》
			Dim otherHaitoTotal As Decimal = 0
			Dim otherEkiSannyuTotal As Decimal = 0
			Dim otherEkiFusannyuTotal As Decimal = 0
			' The other-dividend table follows the same pattern as the related table: raw totals
			' plus per-row non-inclusion amounts floored at zero.
			For i = 0 To htsB08x01OtherMeisai.Rows.Count - 1

				Dim _otherHaitoGaku As Decimal = Framework.Library.NullReplace.NDec(htsB08x01OtherMeisai.Rows(i)("OtherHaitoGaku"))
				Dim _otherEkiSannyuGaku As Decimal = Framework.Library.NullReplace.NDec(htsB08x01OtherMeisai.Rows(i)("OtherEkiSannyuGaku"))

				otherHaitoTotal = otherHaitoTotal + _otherHaitoGaku
				otherEkiSannyuTotal = otherEkiSannyuTotal + _otherEkiSannyuGaku

				htsB08x01OtherMeisai.Rows(i)("OtherEkiFusannyuGaku") = _otherHaitoGaku - _otherEkiSannyuGaku
				If Framework.Library.NullReplace.NDec(htsB08x01OtherMeisai.Rows(i)("OtherEkiFusannyuGaku")) < 0 Then
					htsB08x01OtherMeisai.Rows(i)("OtherEkiFusannyuGaku") = 0D
				End If
				Dim _otherEkiFusannyuGaku As Decimal = Framework.Library.NullReplace.NDec(htsB08x01OtherMeisai.Rows(i)("OtherEkiFusannyuGaku"))

				otherEkiFusannyuTotal = otherEkiFusannyuTotal + _otherEkiFusannyuGaku
			Next
			htsB08x01("OtherHaitoTotal") = otherHaitoTotal
			htsB08x01("OtherEkiSannyuTotal") = otherEkiSannyuTotal
			htsB08x01("OtherEkiFusannyuTotal") = otherEkiFusannyuTotal

			''《非支配目的株式等に係る配当等の額計算》
			Dim hishihaiHaitoTotal As Decimal = 0
			Dim hishihaiEkiSannyuTotal As Decimal = 0
			Dim hishihaiEkiFusannyuTotal As Decimal = 0
			' The non-controlling table uses the same pattern again, and its floored total feeds
			' the 20% step below.
			For i = 0 To htsB08x01HishihaiMeisai.Rows.Count - 1

				Dim _hishihaiHaitoGaku As Decimal = Framework.Library.NullReplace.NDec(htsB08x01HishihaiMeisai.Rows(i)("HishihaiHaitoGaku"))
				Dim _hishihaiEkiSannyuGaku As Decimal = Framework.Library.NullReplace.NDec(htsB08x01HishihaiMeisai.Rows(i)("HishihaiEkiSannyuGaku"))

				hishihaiHaitoTotal = hishihaiHaitoTotal + _hishihaiHaitoGaku
				hishihaiEkiSannyuTotal = hishihaiEkiSannyuTotal + _hishihaiEkiSannyuGaku

				htsB08x01HishihaiMeisai.Rows(i)("HishihaiEkiFusannyuGaku") = _hishihaiHaitoGaku - _hishihaiEkiSannyuGaku
				If Framework.Library.NullReplace.NDec(htsB08x01HishihaiMeisai.Rows(i)("HishihaiEkiFusannyuGaku")) < 0 Then
					htsB08x01HishihaiMeisai.Rows(i)("HishihaiEkiFusannyuGaku") = 0D
				End If
				Dim _hishihaiEkiFusannyuGaku As Decimal = Framework.Library.NullReplace.NDec(htsB08x01HishihaiMeisai.Rows(i)("HishihaiEkiFusannyuGaku"))

				hishihaiEkiFusannyuTotal = hishihaiEkiFusannyuTotal + _hishihaiEkiFusannyuGaku
			Next
			htsB08x01("HishihaiHaitoTotal") = hishihaiHaitoTotal
			htsB08x01("HishihaiEkiSannyuTotal") = hishihaiEkiSannyuTotal
			htsB08x01("HishihaiEkiFusannyuTotal") = hishihaiEkiFusannyuTotal

			''《統合計算》
			'株式等の区分ごとに集計し計算
			htsB08x01RenketsuMeisai = Nothing
			htsB08x01KankeiMeisai = Nothing
			htsB08x01OtherMeisai = Nothing
			htsB08x01HishihaiMeisai = Nothing

			' The four category amounts are copied from the stored totals, so they always reflect
			' this run's sums.
			htsB08x01("KogaishaHaitoGaku") = Framework.Library.NullReplace.NDec(htsB08x01("RenketsuHaitoTotal"))

			htsB08x01("KanrenHojinHaitoGaku") = Framework.Library.NullReplace.NDec(htsB08x01("KankeiEkiFusannyuTotal"))

			htsB08x01("OtherHaitoGaku") = Framework.Library.NullReplace.NDec(htsB08x01("OtherEkiFusannyuTotal"))

			htsB08x01("HishihaiHaitoGaku") = Framework.Library.NullReplace.NDec(htsB08x01("HishihaiEkiFusannyuTotal"))


			'金額計算
			Dim KanrenHojinHaitoGaku As Decimal = _
					Framework.Library.NullReplace.NDec(htsB08x01("KanrenHojinHaitoGaku")) - _
					Framework.Library.NullReplace.NDec(htsB08x01("KankeiRishiKojoHaitoGakuTotal"))

			If KanrenHojinHaitoGaku < 0 Then
				KanrenHojinHaitoGaku = 0
			End If

			' The other amount is half the total, truncated, so 333,333 gives 166,666.
			Dim OtherHaitoGaku As Decimal = Framework.Library.Math.RoundDown( _
						Framework.Library.NullReplace.NDec(htsB08x01("OtherHaitoGaku")) * 0.5D, 0)

			If OtherHaitoGaku < 0 Then
				OtherHaitoGaku = 0
			End If

			' The non-controlling amount is 20% of its total, truncated, so 100,005 gives 20,001.
			Dim HishihaiHaitoGaku As Decimal = Framework.Library.Math.RoundDown( _
					Framework.Library.NullReplace.NDec(htsB08x01("HishihaiHaitoGaku")) * 0.2D, 0)

			' When the flag is True, a manually entered EkikinFusannyuGaku is kept, although every
			' intermediate field above is still refreshed.
			If Framework.Library.NullReplace.NBool(htsB08x01("EkikinFusannyuGakuKbn")) = False Then
				'【自動計算】する場合のみ更新する
				htsB08x01("EkikinFusannyuGaku") = _
				Framework.Library.NullReplace.NDec(htsB08x01("KogaishaHaitoGaku")) + _
					KanrenHojinHaitoGaku + OtherHaitoGaku + HishihaiHaitoGaku

			End If

			' The same DataSet that was passed in is returned, with its rows updated in place.
			Return ds
		End Function

	End Class
End Namespace
