' Recomputes one M_HtsB10x08 row, and CalcControl and CalcBeppyo both simply run Calc. Calc picks
' band limits from ShinkokuKbn in the first M_HtsBasicInfo row, where "2" selects the halved set.
' It then splits ShahoShinryoShahoGaku into four cascading bands and applies rates of 72/70/62/57%
' per band, truncated. A limit is chosen by the fiscal-year start date and ShahoShinryoGaku, and
' the expense amount is subtracted from it with a floor at zero. The farm-income section at the
' end is independent of the band calculation.
Namespace Pap05.Hts.BusinessLogic2025
	''' <summary>
	''' 損金算入額の計算
	''' </summary>
	<Framework.Library.Attribute.ClassVersionAttribute("10.1.0")>
	Public Class HtsB10x08CalcLogic
		Inherits Framework.BusinessLogic.BusinessLogicBase

		''' <summary>
		''' コントロールの再計算
		''' </summary>
		''' <param name="UserContext">ユーザーコンテキスト</param>
		''' <param name="ds"></param>
		Public Function CalcControl(UserContext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet

			''▽共通計算処理
			ds = Me.Calc(UserContext, ds)

			' Both entry points return Calc's result without further work, so control-level and
			' form-level recalculation give the same output.
			Return ds
		End Function

		''' <summary>
		''' 別表の再計算
		''' </summary>
		''' <param name="UserContext">ユーザーコンテキスト</param>
		''' <param name="ds"></param>
		Public Function CalcBeppyo(UserContext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet

			''▽共通計算処理
			ds = Me.Calc(UserContext, ds)

			Return ds
		End Function


		''' <summary>
		''' 再計算(共通部分)
		''' </summary>
		''' <param name="UserContext">ユーザーコンテキスト</param>
		''' <param name="ds"></param>
		Public Function Calc(UserContext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet

			' Calc needs a first row in both M_HtsB10x08 and M_HtsBasicInfo; an empty table makes
			' the Rows(0) access throw.
			Dim htsB10x08 As DataRow = ds.Tables("M_HtsB10x08").Rows(0)

			Dim shotokuMaxGaku As Decimal = 0
			Dim sonkinShunyuMaxGaku As Decimal = 0
			Dim shunyu2500MaxGaku As Decimal = 0
			Dim shunyu2500OverShotokuGaku As Decimal = 0
			Dim shunyu4000OverShotokuGaku As Decimal = 0
			Dim sonkinShunyu2500MaxGaku As Decimal = 0
			Dim sonkinShunyu3000OverShotokuGaku As Decimal = 0
			Dim sonkinShunyu4000OverShotokuGaku As Decimal = 0

			''《社会保険診療報酬に係る損金算入額の計算》
			Dim shahoShinryoShahoGaku As Decimal = Framework.Library.NullReplace.NDec(htsB10x08("ShahoShinryoShahoGaku"))
			' Only the exact string "2" selects the smaller limits, which are half of the others
			' (25,000,000 against 50,000,000); any other value, including blank, uses the larger
			' set.
			If Framework.Library.NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "2" Then
				shotokuMaxGaku = New Decimal(25000000)
				sonkinShunyuMaxGaku = New Decimal(12500000)
				shunyu2500MaxGaku = New Decimal(2500000)
				shunyu2500OverShotokuGaku = New Decimal(5000000)
				shunyu4000OverShotokuGaku = New Decimal(35000000)
			Else
				shotokuMaxGaku = New Decimal(50000000)
				sonkinShunyuMaxGaku = New Decimal(25000000)
				shunyu2500MaxGaku = New Decimal(5000000)
				shunyu2500OverShotokuGaku = New Decimal(10000000)
				shunyu4000OverShotokuGaku = New Decimal(70000000)
			End If

			' The bands cascade, and a worked example uses the larger limits. For 42,000,000:
			' 42M-25M=17M gives band 1 = 25M; 17M-5M=12M gives band 2 = 5M; 12M-10M=2M gives band
			' 3 = 10M; 2M-10M<0 gives band 4 = 2M, for a total of 42M. For 10,000,000, the first
			' difference is negative, so band 1 = 10M and the other bands are 0.
			If shahoShinryoShahoGaku <= shotokuMaxGaku Then
				''⑤'2,500万円
				sonkinShunyu2500MaxGaku = shahoShinryoShahoGaku - sonkinShunyuMaxGaku
				If sonkinShunyu2500MaxGaku < 0 Then
					htsB10x08("SonkinShunyu2500Gaku") = Framework.Library.NullReplace.NDec(htsB10x08("ShahoShinryoShahoGaku"))
				Else
					htsB10x08("SonkinShunyu2500Gaku") = sonkinShunyuMaxGaku
				End If
				''⑤'2,500万円を超える金額
				sonkinShunyu3000OverShotokuGaku = sonkinShunyu2500MaxGaku - shunyu2500MaxGaku
				If sonkinShunyu2500MaxGaku < 0 Then
					htsB10x08("SonkinShunyu2500OverGaku") = 0D
				Else
					If sonkinShunyu3000OverShotokuGaku < 0 Then
						htsB10x08("SonkinShunyu2500OverGaku") = sonkinShunyu2500MaxGaku
					Else
						htsB10x08("SonkinShunyu2500OverGaku") = shunyu2500MaxGaku
					End If
				End If
				''⑤’3000万円を超える金額
				sonkinShunyu4000OverShotokuGaku = sonkinShunyu3000OverShotokuGaku - shunyu2500OverShotokuGaku
				If sonkinShunyu3000OverShotokuGaku < 0 Then
					htsB10x08("SonkinShunyu3000OverGaku") = 0D
				Else
					If sonkinShunyu4000OverShotokuGaku < 0 Then
						htsB10x08("SonkinShunyu3000OverGaku") = sonkinShunyu3000OverShotokuGaku
					Else
						htsB10x08("SonkinShunyu3000OverGaku") = shunyu2500OverShotokuGaku
					End If
				End If
				''⑤”4000万円を超える金額
				Dim sonkinShunyu40001OverShotokuGaku As Decimal = sonkinShunyu4000OverShotokuGaku - shunyu2500OverShotokuGaku
				' Band 4 reuses shunyu2500OverShotokuGaku as its cap, but because the input is at
				' most shotokuMaxGaku, that cap is reached only when the input equals the maximum
				' exactly.
				If sonkinShunyu4000OverShotokuGaku < 0 Then
					htsB10x08("SonkinShunyu4000OverGaku") = 0D
				Else
					If sonkinShunyu40001OverShotokuGaku < 0 Then
						htsB10x08("SonkinShunyu4000OverGaku") = sonkinShunyu4000OverShotokuGaku
					Else
						htsB10x08("SonkinShunyu4000OverGaku") = shunyu2500OverShotokuGaku
					End If
				End If
				''⑤計
				htsB10x08("SonkinShunyuTotalGaku") = Framework.Library.NullReplace.NDec(htsB10x08("SonkinShunyu2500Gaku")) + _
										Framework.Library.NullReplace.NDec(htsB10x08("SonkinShunyu2500OverGaku")) + _
										Framework.Library.NullReplace.NDec(htsB10x08("SonkinShunyu3000OverGaku")) + _
										Framework.Library.NullReplace.NDec(htsB10x08("SonkinShunyu4000OverGaku"))
				''⑥'2,500万円
				htsB10x08("SonkinKeihi2500Gaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(htsB10x08("SonkinShunyu2500Gaku")) * 0.72D, 0)
				''⑥'2,500万円を超える金額
				htsB10x08("SonkinKeihi2500OverGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(htsB10x08("SonkinShunyu2500OverGaku")) * 0.7D, 0)
				''⑥’3000万円を超える金額
				htsB10x08("SonkinKeihi3000OverGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(htsB10x08("SonkinShunyu3000OverGaku")) * 0.62D, 0)
				''⑥”4000万円を超える金額
				htsB10x08("SonkinKeihi4000OverGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(htsB10x08("SonkinShunyu4000OverGaku")) * 0.57D, 0)
				''⑥計
				htsB10x08("SonkinKeihiTotalGaku") = Framework.Library.NullReplace.NDec(htsB10x08("SonkinKeihi2500Gaku")) + _
										Framework.Library.NullReplace.NDec(htsB10x08("SonkinKeihi2500OverGaku")) + _
										Framework.Library.NullReplace.NDec(htsB10x08("SonkinKeihi3000OverGaku")) + _
										Framework.Library.NullReplace.NDec(htsB10x08("SonkinKeihi4000OverGaku"))
			Else
				' An amount above shotokuMaxGaku zeroes every band and expense figure, so the
				' limit below becomes 0 through either branch.
				htsB10x08("SonkinShunyu2500Gaku") = 0D
				htsB10x08("SonkinShunyu2500OverGaku") = 0D
				htsB10x08("SonkinShunyu3000OverGaku") = 0D
				htsB10x08("SonkinShunyu4000OverGaku") = 0D
				htsB10x08("SonkinShunyuTotalGaku") = 0D
				htsB10x08("SonkinKeihi2500Gaku") = 0D
				htsB10x08("SonkinKeihi2500OverGaku") = 0D
				htsB10x08("SonkinKeihi3000OverGaku") = 0D
				htsB10x08("SonkinKeihi4000OverGaku") = 0D
				htsB10x08("SonkinKeihiTotalGaku") = 0D
			End If

			''⑦損金算入限度額
			If UserContext.Komonsaki.FromJigyoNendo <= DateValue("2013/03/31") Then
				htsB10x08("ShahoSonkinLimitGaku") = _
					Framework.Library.NullReplace.NDec(htsB10x08("SonkinKeihiTotalGaku"))
			Else
				' For later years, the test uses ShahoShinryoGaku rather than the amount that was
				' banded, and any value above 70,000,000 (or 35,000,000 for the halved set) zeroes
				' the limit.
				If shunyu4000OverShotokuGaku < Framework.Library.NullReplace.NDec(htsB10x08("ShahoShinryoGaku")) Then
					htsB10x08("ShahoSonkinLimitGaku") = 0D
				Else
					htsB10x08("ShahoSonkinLimitGaku") = _
							Framework.Library.NullReplace.NDec(htsB10x08("SonkinKeihiTotalGaku"))
				End If
			End If
			' The net amount is the limit minus ShahoSonkinShahoKeihiGaku, floored at zero.
			htsB10x08("ShahoSonkinGaku") = Framework.Library.NullReplace.NDec(htsB10x08("ShahoSonkinLimitGaku")) _
							- Framework.Library.NullReplace.NDec(htsB10x08("ShahoSonkinShahoKeihiGaku"))
			If Framework.Library.NullReplace.NDec(htsB10x08("ShahoSonkinGaku")) < 0 Then
				htsB10x08("ShahoSonkinGaku") = 0D
			End If

			''《農業所得の計算》
			htsB10x08("NogyoJotoGenkaTotalGaku") = Framework.Library.NullReplace.NDec(htsB10x08("NogyoJotoGenkaGaku")) + _
												Framework.Library.NullReplace.NDec(htsB10x08("NogyoJotoKeihiGaku"))
			' The combined cost is copied unchanged into NogyoKojoGenkaGaku, which the next step
			' subtracts.
			htsB10x08("NogyoKojoGenkaGaku") = Framework.Library.NullReplace.NDec(htsB10x08("NogyoJotoGenkaTotalGaku"))


			' The special deduction is income minus that cost, floored at zero; for example,
			' 800,000 - 500,000 = 300,000, and a negative result is stored as 0.
			htsB10x08("NogyoTokuKojoGaku") = Framework.Library.NullReplace.NDec(htsB10x08("NogyoKojoShuekiGaku")) - _
														Framework.Library.NullReplace.NDec(htsB10x08("NogyoKojoGenkaGaku"))
			If Framework.Library.NullReplace.NDec(htsB10x08("NogyoTokuKojoGaku")) < 0 Then
				htsB10x08("NogyoTokuKojoGaku") = 0D
			End If

			Return ds
		End Function

	End Class
End Namespace
