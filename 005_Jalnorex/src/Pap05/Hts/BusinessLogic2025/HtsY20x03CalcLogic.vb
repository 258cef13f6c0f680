' Computes municipal tax figures for each row of the M_HtsC20x03 table and writes the results back
' into those same rows. CalcControl and CalcBeppyo run the same three steps: TyukanShihonkinCalc,
' then HtsZeiritsuInyo.ShichosonZeiritsuInyo, whose returned DataSet replaces the input, and then
' Calc. Calc works out the prior-year tax, the YoteiShinkokuZeigaku amount, the per-code
' KintoWarigaku levy, the Shichousonminzei total and ChoushuYuyogaku. Later columns read values
' written earlier in the same pass, so the order of steps inside the loop matters.
Option Strict On
Option Explicit On
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.Library.Math

Namespace Pap05.Hts.BusinessLogic2025
	'Class Name: HtsY20x03CalcLogic
	<Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("11.4.0")> _
	Public Class HtsY20x03CalcLogic
		Inherits Jalnorex.Pap05.Framework.BusinessLogic.BusinessLogicBase

		''' <summary>
		''' Constructor
		''' </summary>
		Public Sub New()
			MyBase.New()
		End Sub

		''' <summary>
		''' 計算実行
		''' </summary>
		''' <param name="UserContext">ユーザーコンテキスト情報を格納した構造体</param>
		''' <param name="ds">計算対象のデータセット</param>
		''' <returns>計算結果のデータセットを返す</returns>
		Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

			'中間申告分割額算出
			Dim BusinessLogic As New HtsOtherCalcLogic
			Dim ChukanBunkatsugaku As Decimal = BusinessLogic.TyukanShihonkinCalc(UserContext, ds)

			'税率均等割引用用と税率法人税割引用値取得
			Dim Zeiritsu As New HtsZeiritsuInyo
			' Calc runs on the DataSet returned here, not on the one the caller passed in.
			ds = Zeiritsu.ShichosonZeiritsuInyo(UserContext, ds, True)

			'計算
			ds = Me.Calc(UserContext, ds)

			Return ds

		End Function

		''' <summary>
		''' 別表計算実行
		''' </summary>
		''' <param name="UserContext">ユーザーコンテキスト情報を格納した構造体</param>
		''' <param name="ds">計算対象のデータセット</param>
		''' <returns>計算結果のデータセットを返す</returns>
		Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

			'中間申告分割額算出
			Dim BusinessLogic As New HtsOtherCalcLogic
			' This body matches CalcControl step for step, so a change to the sequence has to be
			' made in both methods to keep them alike.
			Dim ChukanBunkatsugaku As Decimal = BusinessLogic.TyukanShihonkinCalc(UserContext, ds)

			'税率均等割引用用と税率法人税割引用値取得
			Dim Zeiritsu As New HtsZeiritsuInyo
			ds = Zeiritsu.ShichosonZeiritsuInyo(UserContext, ds, True)

			'計算
			ds = Me.Calc(UserContext, ds)

			Return ds

		End Function


		''' <summary>
		''' 計算処理
		''' </summary>
		''' <param name="UserContext"> ユーザーコンテキスト情報を格納した構造体(ユーザーＩＤが追加情報された構造体)</param>
		Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

			' Each M_HtsC20x03 row is handled on its own, and M_HtsC20x03Meisai supplies the
			' detail amounts that are summed per ShikuchosonCode.
			Dim dtHts As DataTable = ds.Tables("M_HtsC20x03")
			Dim i As Integer
			Dim lngIdxResist As Integer
			Dim rowsC As DataRowCollection = ds.Tables("M_HtsC20x03Meisai").Rows
			' One DataView is reused for every header row, and its RowFilter is replaced at the
			' summing step.
			Dim dvC As DataView = New DataView(ds.Tables("M_HtsC20x03Meisai"))
			Dim drvwC As DataRowView

			Dim KintoWarigakuWariai As Boolean

			Dim kintowarigakuShizei As Decimal

			lngIdxResist = 0
			For i = lngIdxResist To dtHts.Rows.Count - 1

				' The flag is True only when UserContext.Komonsaki.FromJigyoNendo is on or after
				' 2019/10/01 and ZennenFrom is non-null and on or before 2019/09/30. A null
				' ZennenFrom gives False.
				If DateValue("2019/10/01") <= UserContext.Komonsaki.FromJigyoNendo AndAlso Not IsDBNull(dtHts.Rows(i)("ZennenFrom")) AndAlso DateValue(NStr(dtHts.Rows(i)("ZennenFrom"))) <= DateValue("2019/09/30") Then
					KintoWarigakuWariai = True
				Else
					KintoWarigakuWariai = False
				End If

				' 前年度納付法人税
				If NBool(dtHts.Rows(i)("ZennenMeisaiNoufuHojinzeiKbn")) = False Then
					' 連結納付法人税なしの場合
					dtHts.Rows(i)("ZennenMeisaiNoufuHojinzei") = _
					NDec(dtHts.Rows(i)("ZennenMeisaiHojinWarigaku")) - _
					NDec(dtHts.Rows(i)("ZennenMeisaiShichosonTokuteiKifuKojo")) - _
					NDec(dtHts.Rows(i)("ZennenMeisaiForeignShotokuKojoGaku")) - _
					NDec(dtHts.Rows(i)("ZennenMeisaiGaikokuKojo")) - _
					NDec(dtHts.Rows(i)("ZennenMeisaiKasouKeiriKojo")) - _
					NDec(dtHts.Rows(i)("ZennenMeisaiSozeiJouyaku"))
				End If

				' 前年度法人税額
				dtHts.Rows(i)("ZennenMeisaiSashihikiHojinzei") = _
				NDec(dtHts.Rows(i)("ZennenMeisaiNoufuHojinzei")) - _
				NDec(dtHts.Rows(i)("ZennenMeisaiShitoHitokukin"))

				'本店の事業所従事者等
				dtHts.Rows(i)("JimushoJigyoushoJugyoinTotal") = _
				NDec(dtHts.Rows(i)("JimushoJigyoushoJugyoin1")) + _
				NDec(dtHts.Rows(i)("JimushoJigyoushoJugyoin2"))

				' This reads the Sashihiki value written just above, which in turn uses the Noufu
				' value. When ZennenMeisaiNoufuHojinzeiKbn is True, the Noufu value is kept as
				' entered and not rebuilt from its deductions.
				dtHts.Rows(i)("ZennenHojinWarigaku") = RoundDown(NDec(dtHts.Rows(i)("ZennenMeisaiSashihikiHojinzei")), -2)

				' 予定申告税額
				If Not NBool(dtHts.Rows(i)("YoteiShinkokuZeigakuKbn")) Then
					' The amount is computed only when YoteiShinkokuZeigakuKbn is False; otherwise
					' the stored value stays. A zero ZenTsukisu gives 0 and never reaches Divide.
					If NInt(dtHts.Rows(i)("ZenTsukisu")) = 0 Then
						dtHts.Rows(i)("YoteiShinkokuZeigaku") = 0
					Else
						' The flag selects the multiplier. For example, ZennenHojinWarigaku 120000
						' with ZenTsukisu 12 passes 444000 (3.7) or 720000 (6) to Divide with 12.
						If KintoWarigakuWariai = True Then
							dtHts.Rows(i)("YoteiShinkokuZeigaku") = RoundDown( _
							Divide( _
							NDec(dtHts.Rows(i)("ZennenHojinWarigaku")) * 3.7D, _
							NDec(dtHts.Rows(i)("ZenTsukisu")), _
							10), -2)
						Else
							dtHts.Rows(i)("YoteiShinkokuZeigaku") = RoundDown(Divide(NDec(dtHts.Rows(i)("ZennenHojinWarigaku")) * 6, NDec(dtHts.Rows(i)("ZenTsukisu")), 10), -2)
						End If
					End If
				End If

				' The column is overwritten with its RoundDown value, so the subtraction below
				' reads the rounded figure. HojinzeiGaku is not clamped at zero here.
				dtHts.Rows(i)("ShuseiShinkokuHojinzeiGaku") = RoundDown(NDec(dtHts.Rows(i)("ShuseiShinkokuHojinzeiGaku")), -2)

				' 法人税額
				dtHts.Rows(i)("HojinzeiGaku") = RoundDown(NDec(dtHts.Rows(i)("YoteiShinkokuZeigaku")) - NDec(dtHts.Rows(i)("ShuseiShinkokuHojinzeiGaku")), -2)
				kintowarigakuShizei = 0
				' The sum restarts at 0 for each header row and covers every detail row whose
				' ShikuchosonCode equals the header's.
				dvC.RowFilter = "ShikuchosonCode = '" & NStr(dtHts.Rows(i)("ShikuchosonCode")) & "'"
				For Each drvwC In dvC
					kintowarigakuShizei += NDec(drvwC("KintowariGaku"))
				Next

				' 計算用市町村課度定額割額
				If kintowarigakuShizei = 0 Then
					' A sum of 0, whether from no matching rows or from rows summing to zero,
					' falls back to prorating over 12 months. For example, 60000 for 6 months
					' passes 360000 to Divide with 12.
					dtHts.Rows(i)("KintoWarigakuKingakuTekiyou") = RoundDown(Divide(NDec(dtHts.Rows(i)("KintoWarigakuKingaku")) * NDec(dtHts.Rows(i)("KintoWarigakuJimushoTsukisu")), 12, 10), -2)
				Else
					dtHts.Rows(i)("KintoWarigakuKingakuTekiyou") = kintowarigakuShizei
				End If

				'市町村民税額
				dtHts.Rows(i)("Shichousonminzei") = RoundDown(NDec(dtHts.Rows(i)("HojinzeiGaku")) + NDec(dtHts.Rows(i)("KintoWarigakuKingakuTekiyou")), -2)

				' All four conditions must hold. The flags are read from row 0, so M_HtsBasicInfo
				' and M_HtsChihoBasicInfo each need at least one row.
				If NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("ShinkokuKbn")) = "1" AndAlso NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("TodofukenBunkatukbn")) <> "0" AndAlso _
				   NBool(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("ChoshuYuyoTekiyoKbn")) = True AndAlso NDec(dtHts.Rows(i)("HojinzeiGaku")) > 0 Then
					dtHts.Rows(i)("ChoushuYuyogaku") = NDec(dtHts.Rows(i)("HojinzeiGaku"))
				Else
					dtHts.Rows(i)("ChoushuYuyogaku") = 0
				End If

			Next

			' The header rows in this DataSet have been updated in place.
			Return ds

		End Function

	End Class

End Namespace
