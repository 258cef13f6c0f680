' Quotes tax rates from rate master tables held in a DataSet into the filed-return and interim
' (予定) rows for prefectures, the Tokyo special wards and designated cities. Each public method
' calls Initialize before it selects any rate. Initialize loads capital amounts, tax and income
' amounts, the month count and classification flags into private fields. The private selectors
' then read those fields: GetZeiritsuRows narrows a master table to rows valid for the business
' year, YokenJudge and YokenJudge_Dai3go test each row's conditions, and the GaitoGo functions
' pick a bracket number. Results are written into DataRows, mostly through SetZeiritsu, which
' leaves alone any column whose companion "Kbn" flag is set.
Imports Jalnorex.Pap05.Framework.Library.Math
Imports Jalnorex.Pap05.Framework.Library.NullReplace

Namespace Pap05.Hts.BusinessLogic2025
	''' <summary>
	'''  税率引用クラス
	''' </summary>
	''' <remarks></remarks>
	Public Class HtsZeiritsuInyo
		Inherits Framework.BusinessLogic.BusinessLogicBase

#Region "プロパティ"

		''' <summary>
		''' Initialize fills these fields and YokenJudge, YokenJudge_Dai3go and the GaitoGo
		''' functions read them. The 予定 branch of Initialize sets only shihonkinTo, shihonkinYotei
		''' and needKintoInyoCheck. The other fields keep their defaults, or whatever an earlier
		''' call on the same instance stored.
		''' </summary>
		Private shihonkinHojin As Decimal = 0			'資本金額（法人）
		Private shihonkinJigyo As Decimal = 0			'資本金額（事業所）
		Private shihonkinYotei As Decimal = 0			'資本金額（予定)
		Private shihonkinTo As Decimal = 0				'資本金額（当該)
		Private hojinZei As Decimal = 0					'当該法人税額
		Private shotokuKingaku As Decimal = 0			'所得割額（当該）
		Private shotokuKingaku_Dai1Go As Decimal = 0	'所得割額（当該）第1号
		''' <summary>
		''' With the default of 12, YokenJudge does not prorate condition amounts until Initialize
		''' stores the real month count.
		''' </summary>
		Private jigyoTsukisu As Integer = 12			'事業年度の月数
		Private isKoekiHojinTo As Boolean = False		'公益法人等かどうか
		Private isGaikei As Boolean = False				'クラスの中で何度も参照するので予め取得しておく
		Private isTokubetsuHojin As Boolean = False		'税率の表記を変える必要があるので事前に「特定の一般社団法人等」かをチェックする
		Private needKintoInyoCheck As Boolean = False	'均等割を引用する必要があるか
		''' <summary>
		''' "1" makes the prefecture methods use the Sono2 tables and the D1-prefixed columns, and
		''' enables the 第3号 handling. "0" uses the plain column names.
		''' </summary>
		Private jigyoYoshikiKbn As String				'0：外形　1：電気供給業
		Private denkiKyokyuGyoKbn As Boolean = False	'電気供給業の場合はTrue
		''' <summary>
		''' Read only by YokenJudge when isDai3go is True and jigyoYoshikiKbn is "1", as the amount
		''' tested by condition 2.
		''' </summary>
		Private shotokuwariSogaku_Dai3go As Decimal = 0	'第3号の判定に用いる所得割額
		''' <summary>
		''' Read only by YokenJudge_Dai3go, as the amount tested by condition 4.
		''' </summary>
		Private kojoTotal As Decimal = 0				'控除額ＴＯＴＡＬ
#End Region

#Region "メソッド"

#Region "パブリックメソッド"
		''' <summary>
		''' 都道府県_税率引用
		''' </summary>
		''' <param name="ds"></param>
		''' <param name="isYotei">予定＝True</param>
		''' <returns></returns>
		Public Function TodofukenZeiritsuInyo(ByVal userContext As Framework.Data.UserContextData, ByVal ds As DataSet, ByVal isYotei As Boolean) As DataSet

			' Taken from the "00" rows of the master. It serves as the fallback when a prefecture
			' has no matching row of its own, and its rate is also copied into M_HtsC07x02x02.
			Dim hojinStandardRow As DataRow = Nothing		'法人税割ベースになる法人税割の税率行
			Dim jigyoStandardRow As DataRow = Nothing		'事業税ベースになる事業税の税率行
			Dim kintowariStandard As List(Of DataRow)	'均等割の基準となる行
			Dim tableName As String			'対象のテーブル名

			'初期化
			Initialize(ds, isYotei)
			' With jigyoYoshikiKbn "1" the name gains the Sono2 suffix, e.g. M_HtsC06 becomes
			' M_HtsC06Sono2.
			tableName = If(isYotei = True, "M_HtsYoteiDofuken", "M_HtsC06")
			If Me.jigyoYoshikiKbn = "1" Then
				tableName = tableName & "Sono2"
			End If

			' An empty target table returns the DataSet unchanged, but Initialize has already run,
			' so the instance fields are refreshed anyway.
			If ds.Tables(tableName).Rows.Count.Equals(0) Then
				Return ds
			End If

			' In the chains below, rows failing YokenJudge are dropped and the latest
			' TekiyoZigyonendoFrom wins. Among rows with the same start date, a row that carries
			' conditions sorts before an unconditional one, because False orders before True. So
			' if a satisfied conditional row and an unconditional row start in the same year, the
			' conditional row is taken.
			If isYotei.Equals(False) Then
				'法人税割ベースになる法人税割の税率行を取得する（申告データのみ）
				hojinStandardRow = GetZeiritsuRows(userContext, ds, "M_CmmZeiritsuKenHojin", "00") _
									.Select(Function(z) New With {.z = z, .tekiyoNendo = CDate(z.Item("TekiyoZigyonendoFrom"))}) _
									.Select(Function(i) New With {.z = i.z, .tekiyoNendo = i.tekiyoNendo, .IsChokaZeiritsu = IsYokenNashi(i.z)}) _
									.Where(Function(i) YokenJudge(i.z)) _
									.OrderByDescending(Function(i) i.tekiyoNendo) _
									.ThenBy(Function(i) i.IsChokaZeiritsu) _
									.Select(Function(i) i.z) _
									.FirstOrDefault()
				'事業税ベースになる事業税の税率行を取得する（申告データのみ）
				'外形の場合のベースは外形の基準税率
				jigyoStandardRow = GetZeiritsuRows(userContext, ds, If(isGaikei, "M_CmmZeiritsuGaikei", "M_CmmZeiritsuGaikeiGai"), "00") _
									.Select(Function(z) New With {.z = z, .tekiyoNendo = CDate(z.Item("TekiyoZigyonendoFrom"))}) _
									.Select(Function(i) New With {.z = i.z, .tekiyoNendo = i.tekiyoNendo, .IsChokaZeiritsu = IsYokenNashi(i.z)}) _
									.Where(Function(i) YokenJudge(i.z)) _
									.OrderByDescending(Function(i) i.tekiyoNendo) _
									.ThenBy(Function(i) i.IsChokaZeiritsu) _
									.Select(Function(i) i.z) _
									.FirstOrDefault()
			End If

			'均等割を取得する
			kintowariStandard = GetZeiritsuRows(userContext, ds, "M_CmmZeiritsuKenKinto", "00")

			'税率を引用する行のLoop
			For Each row As DataRow In ds.Tables(tableName).Rows
				' 法人税割 and 事業税 are quoted only for the filed return; the base rows they fall back
				' to are also built only in that case.
				If isYotei.Equals(False) Then
					TodofukenHojinzeiwariInyo(userContext, ds, row, hojinStandardRow)
					TodofukenJigyozeiInyo(userContext, ds, row, jigyoStandardRow)
				End If
				' 均等割 is quoted in both modes. The "00" list is passed in and is used only when
				' the prefecture has no row of its own.
				TodofukenKintowariInyo(userContext, ds, row, kintowariStandard, isYotei)
			Next

			If isYotei.Equals(False) Then
				' Rows(0) requires at least one row in M_HtsC07x02x02; an empty table throws.
				Dim c07Row As DataRow = ds.Tables("M_HtsC07x02x02").Rows(0)
				Dim zeiritsuValues As New Dictionary(Of String, Object)
				' Writes DBNull when no base 法人税割 row survived the condition checks; otherwise it
				' writes the base rate.
				zeiritsuValues.Add("HoseigoJugyoshaSuCalcRitsu", If(hojinStandardRow Is Nothing, DBNull.Value, CObj(NDec(hojinStandardRow.Item("Zeiritsu")))))
				SetZeiritsu(c07Row, zeiritsuValues)
			End If

			Return ds
		End Function

		''' <summary>
		''' 特別区税率引用
		''' </summary>
		''' <param name="ds"></param>
		''' <param name="isYotei">予定＝True</param>
		''' <returns></returns>
		Public Function TokubetsukuZeiritsuInyo(ByVal userContext As Framework.Data.UserContextData, ByVal ds As DataSet, ByVal isYotei As Boolean) As DataSet

			Dim kintoStandardRow As DataRow		'均等割の基準になる税率行
			Dim tableName As String
			Dim zeiritsuValues As New Dictionary(Of String, Object)
			Dim isKintoInyo As Boolean = True	'均等割引用したかどうか
			Dim kintoDofukenRow As DataRow
			Dim kintoGaitoGo As String			'均等割の該当号

			' The interim and filed forms use different tables, but both are written through their
			' first row only.
			tableName = If(isYotei = True, "M_HtsY06x04x03", "M_HtsC06x04x03")

			'初期化
			Initialize(ds, isYotei)

			'均等割を取得する
			kintoGaitoGo = GetTodofukenKintoGaitoGo()

			' Initialize has run before GetTodofukenKintoGaitoGo, which reads isKoekiHojinTo and
			' shihonkinTo. Only "13" rows whose ShihonkinZeiritsuKbn equals that bracket are kept,
			' and the latest start date wins. For example, a company that is not 公益法人等 and has
			' shihonkinTo of 300,000,000 gets bracket "3".
			kintoStandardRow = GetZeiritsuRows(userContext, ds, "M_CmmZeiritsuTokubetsukuKinto", "13") _
												.Select(Function(z) New With {.z = z, .tekiyoNendo = CDate(z.Item("TekiyoZigyonendoFrom"))}) _
												.Where(Function(i) NStr(i.z.Item("ShihonkinZeiritsuKbn")).Equals(kintoGaitoGo)) _
												.OrderByDescending(Function(i) i.tekiyoNendo) _
												.Select(Function(i) i.z) _
												.FirstOrDefault()

			' The check is on for every interim run, and for a filed return when ShinkokuKbn is
			' "2" (see Initialize).
			If Me.needKintoInyoCheck = True Then
				'分割基準の有無により均等割を引用するか判断する
				If Me.jigyoYoshikiKbn = "1" Then
					'電気供給業の場合はC06-Sono2型
					kintoDofukenRow =
								ds.Tables("M_HtsC06Sono2").AsEnumerable() _
									.Where(Function(r) NStr(r.Item("TodofukenCode")).Equals("13")).FirstOrDefault()
				Else
					'電気供給業以外の場合はC06型
					kintoDofukenRow =
								ds.Tables("M_HtsC06").AsEnumerable() _
									.Where(Function(r) NStr(r.Item("TodofukenCode")).Equals("13")).FirstOrDefault()
				End If

				' The amounts are skipped when the Tokyo "13" row is missing or its two split
				' bases sum to zero, e.g. 0 + 0.
				If kintoDofukenRow Is Nothing OrElse
					Decimal.Compare(NDec(kintoDofukenRow.Item("BunkatsuKijunTokubetsuku")) + NDec(kintoDofukenRow.Item("BunkatsuKijunShichoson")), Decimal.Zero) = 0 Then
					isKintoInyo = False
				End If

			End If

			' All seven amounts are cleared when there is no bracket row, when the check above
			' failed, or when no office has a ShichosonCode starting with "131".
			If kintoStandardRow Is Nothing OrElse
				isKintoInyo = False OrElse
				Not ds.Tables("M_HtsJigyoshoInfo").AsEnumerable().Any(Function(r) NStr(r.Item("ShichosonCode")).StartsWith("131")) Then
				zeiritsuValues.Add("SpecialShuOverNengaku", DBNull.Value)
				zeiritsuValues.Add("SpecialShuUnderNengaku", DBNull.Value)
				zeiritsuValues.Add("SpecialJuOverNengaku", DBNull.Value)
				zeiritsuValues.Add("SpecialJuUnderNengaku", DBNull.Value)
				zeiritsuValues.Add("OtherDofukenNengaku", DBNull.Value)
				zeiritsuValues.Add("OtherSpecialOverNengaku", DBNull.Value)
				zeiritsuValues.Add("OtherSpecialUnderNengaku", DBNull.Value)
			Else
				' For 公益法人等 each "Over" output reads the matching 50Under source column, so both
				' columns of each pair receive the same amount.
				zeiritsuValues.Add("SpecialShuOverNengaku", NDec(kintoStandardRow(If(isKoekiHojinTo, "TokubetsukuShutaru50Under", "TokubetsukuShutaru50Over"))))
				zeiritsuValues.Add("SpecialShuUnderNengaku", NDec(kintoStandardRow("TokubetsukuShutaru50Under")))
				zeiritsuValues.Add("SpecialJuOverNengaku", NDec(kintoStandardRow(If(isKoekiHojinTo, "TokubetsukuJutaru50Under", "TokubetsukuJutaru50Over"))))
				zeiritsuValues.Add("SpecialJuUnderNengaku", NDec(kintoStandardRow("TokubetsukuJutaru50Under")))
				zeiritsuValues.Add("OtherDofukenNengaku", NDec(kintoStandardRow("ShichosonDofukenBun")))
				zeiritsuValues.Add("OtherSpecialOverNengaku", NDec(kintoStandardRow(If(isKoekiHojinTo, "Shichoson50Under", "Shichoson50Over"))))
				zeiritsuValues.Add("OtherSpecialUnderNengaku", NDec(kintoStandardRow("Shichoson50Under")))
			End If

			' Requires at least one row in the target table. SetZeiritsu skips any of the seven
			' columns whose Kbn flag is set.
			SetZeiritsu(ds.Tables(tableName).Rows(0), zeiritsuValues)

			Return ds
		End Function
		''' <summary>
		''' 指定都市_税率引用
		''' </summary>
		''' <param name="ds"></param>
		''' <param name="isYotei">予定＝True</param>
		''' <returns></returns>
		Public Function ShichosonZeiritsuInyo(ByVal userContext As Framework.Data.UserContextData, ByVal ds As DataSet, ByVal isYotei As Boolean) As DataSet

			Dim hojinStandardRow As DataRow = Nothing		'法人税割ベースになる法人税割の税率行
			Dim tableName As String
			Dim kintowariStandard As List(Of DataRow)	'均等割の基準となる行

			' The interim run uses M_HtsC20x03 and the filed return uses M_HtsC20Meisai.
			tableName = If(isYotei = True, "M_HtsC20x03", "M_HtsC20Meisai")

			' This early return happens before Initialize, so the instance fields keep their
			' previous values.
			If ds.Tables(tableName).Rows.Count.Equals(0) Then
				Return ds
			End If

			'初期化
			Initialize(ds, isYotei)
			'申告の場合
			If isYotei.Equals(False) Then
				'法人税割ベースになる法人税割の税率行を取得する（申告データのみ）
				hojinStandardRow = GetZeiritsuRows(userContext, ds, "M_CmmZeiritsuShiHojin", "000000") _
						   .Select(Function(z) New With {.z = z, .tekiyoNendo = CDate(z.Item("TekiyoZigyonendoFrom"))}) _
						   .Select(Function(i) New With {.z = i.z, .tekiyoNendo = i.tekiyoNendo, .IsChokaZeiritsu = IsYokenNashi(i.z)}) _
						   .Where(Function(i) YokenJudge(i.z)) _
						   .OrderByDescending(Function(i) i.tekiyoNendo) _
						   .ThenBy(Function(i) i.IsChokaZeiritsu) _
						   .Select(Function(i) i.z) _
						   .FirstOrDefault()
			End If
			'均等割を取得する
			kintowariStandard = GetZeiritsuRows(userContext, ds, "M_CmmZeiritsuShiKinto", "000000")

			'税率を引用する行のLoop
			For Each row As DataRow In ds.Tables(tableName).Rows
				' The per-city 法人税割 is quoted only for the filed return, with the "000000" row as
				' its fallback.
				If isYotei.Equals(False) Then
					ShichosonHojinzeiwariInyo(userContext, ds, row, hojinStandardRow)
				End If
				' The "000000" 均等割 list is used only when a city has no rows of its own.
				ShichosonKintowariInyo(userContext, ds, row, kintowariStandard, isYotei)
			Next

			'C20.4.2
			If isYotei = False Then
				' Requires a row in M_HtsC20x04x02. The base 法人税割 rate, or DBNull when none was
				' found, goes into its first row.
				Dim c20Row As DataRow = ds.Tables("M_HtsC20x04x02").Rows(0)
				Dim zeiritsuValues As New Dictionary(Of String, Object)
				zeiritsuValues.Add("HoseigoJugyoshaSuCalcRitsu", If(hojinStandardRow Is Nothing, DBNull.Value, CObj(NDec(hojinStandardRow.Item("Zeiritsu")))))
				SetZeiritsu(c20Row, zeiritsuValues)
			End If

			Return ds
		End Function

#End Region

#Region "プライベートメソッド"

#Region "都道府県_税率引用"

		''' <summary>
		''' 都道府県_税率引用_法人税割
		''' </summary>
		''' <param name="ds"></param>
		''' <param name="row">県引用を行う行</param>
		''' <param name="hojinStandardRow">法人税割ベース</param>
		''' <remarks></remarks>
		Private Sub TodofukenHojinzeiwariInyo(ByVal userContext As Framework.Data.UserContextData, ByVal ds As DataSet, ByVal row As DataRow, ByVal hojinStandardRow As DataRow)

			Dim hojinStandardRow_ChihoBun As DataRow = Nothing		'法人税割の税率行（道府県）
			Dim hojinStandardRow_Shichoson As DataRow = Nothing		'法人税割の税率行（東京都：市町村分）
			Dim hojinStandardRow_Tokubetsuku As DataRow = Nothing	'法人税割の税率行（東京都：特別区分）

			Dim kintowariStandard As List(Of DataRow)	'法人税割の税率行

			' Holds this prefecture's M_CmmZeiritsuKenHojin rows that are valid for the business
			' year.
			kintowariStandard = GetZeiritsuRows(userContext, ds, "M_CmmZeiritsuKenHojin", NStr(row.Item("TodofukenCode")))

			'東京都の場合
			If NStr(row.Item("TodofukenCode")).Equals("13") Then

				' For Tokyo, rows are sorted with TokubetsukuKbn True first, then latest start
				' date, then conditional before unconditional. The loop keeps the first
				' special-ward row and the first other row, and exits at that other row. Because
				' all True rows come before False rows, that exit ends the loop. Tokyo never sets
				' hojinStandardRow_ChihoBun, so its HojinZeiwariRitsu is cleared whenever that
				' column is not flagged.
				If 0 < kintowariStandard.Count Then
					'特別区分を先に、適用期間が最新のものから判定する
					For Each kintowariStandardRow As DataRow In kintowariStandard _
								.Select(Function(z) New With {.z = z, .tokubetsukuKbn = NBool(z.Item("TokubetsukuKbn"))}) _
								.Select(Function(i) New With {.i = i, .tekiyoNendo = CDate(i.z.Item("TekiyoZigyonendoFrom"))}) _
								.Select(Function(i) New With {.z = i.i.z, .tokubetsukuKbn = i.i.tokubetsukuKbn, .tekiyoNendo = i.tekiyoNendo, .IsChokaZeiritsu = IsYokenNashi(i.i.z)}) _
								.Where(Function(i) YokenJudge(i.z)) _
								.OrderByDescending(Function(i) i.tokubetsukuKbn) _
								.ThenByDescending(Function(i) i.tekiyoNendo) _
								.ThenBy(Function(i) i.IsChokaZeiritsu) _
								.Select(Function(i) i.z) _
								.ToList()
						'条項使用区分=特別区の行
						'条項使用区分=市町村分の行
						If NBool(kintowariStandardRow.Item("TokubetsukuKbn")) AndAlso
							hojinStandardRow_Tokubetsuku Is Nothing Then
							hojinStandardRow_Tokubetsuku = kintowariStandardRow
						ElseIf NBool(kintowariStandardRow.Item("TokubetsukuKbn")).Equals(False) AndAlso
							hojinStandardRow_Shichoson Is Nothing Then
							hojinStandardRow_Shichoson = kintowariStandardRow
							Exit For
						End If
					Next
				End If

			Else
				'東京都以外の場合
				hojinStandardRow_ChihoBun = kintowariStandard _
								   .Select(Function(z) New With {.z = z, .tekiyoNendo = CDate(z.Item("TekiyoZigyonendoFrom"))}) _
								   .Select(Function(i) New With {.z = i.z, .tekiyoNendo = i.tekiyoNendo, .IsChokaZeiritsu = IsYokenNashi(i.z)}) _
								   .Where(Function(i) YokenJudge(i.z)) _
								   .OrderByDescending(Function(i) i.tekiyoNendo) _
								   .ThenBy(Function(i) i.IsChokaZeiritsu) _
								   .Select(Function(i) i.z) _
								   .FirstOrDefault()

				' Outside Tokyo, a prefecture with no row that passes the conditions falls back to
				' the "00" base row passed in by the caller.
				If hojinStandardRow_ChihoBun Is Nothing Then
					hojinStandardRow_ChihoBun = hojinStandardRow
				End If

			End If

			'実際にデータを上書く
			If NBool(row.Item("HojinZeiwariRitsuKbn")) = False Then
				'分割基準が0の場合、税率をクリアする
				If hojinStandardRow_ChihoBun Is Nothing OrElse Decimal.Compare(NDec(row.Item("BunkatsuKijunHojinzeiwari")), Decimal.Zero) = 0 Then
					' Each of the three columns here checks its own Kbn flag directly instead of
					' going through SetZeiritsu. For example, with HojinZeiwariRitsuKbn True,
					' HojinZeiwariRitsu keeps its manual value even when the split basis is zero.
					row.Item("HojinZeiwariRitsu") = DBNull.Value
				Else
					row.Item("HojinZeiwariRitsu") = NDec(hojinStandardRow_ChihoBun.Item("Zeiritsu"))
				End If
			End If
			'東京都特別区の法人税割額の税率
			If NBool(row.Item("TokyoSpecialKazeiRitsuKbn")) = False Then
				' Outside Tokyo no special-ward row is ever chosen, so this column is cleared
				' unless it is flagged.
				If hojinStandardRow_Tokubetsuku Is Nothing OrElse Decimal.Compare(NDec(row.Item("BunkatsuKijunTokubetsuku")), Decimal.Zero) = 0 Then
					row.Item("TokyoSpecialKazeiRitsu") = DBNull.Value
				Else
					row.Item("TokyoSpecialKazeiRitsu") = NDec(hojinStandardRow_Tokubetsuku.Item("Zeiritsu"))
				End If
			End If
			'東京都市町村分の法人税割額の税率
			If NBool(row.Item("TokyoshichosonlKazeiRitsuKbn")) = False Then
				' The Tokyo municipal-portion rate needs both the non-ward row and a nonzero
				' BunkatsuKijunShichoson.
				If hojinStandardRow_Shichoson Is Nothing OrElse Decimal.Compare(NDec(row.Item("BunkatsuKijunShichoson")), Decimal.Zero) = 0 Then
					row.Item("TokyoshichosonlKazeiRitsu") = DBNull.Value
				Else
					row.Item("TokyoshichosonlKazeiRitsu") = NDec(hojinStandardRow_Shichoson.Item("Zeiritsu"))
				End If
			End If
		End Sub

		''' <summary>
		''' 都道府県_税率引用_事業税
		''' </summary>
		''' <param name="ds"></param>
		''' <param name="row">県引用を行う行</param>
		''' <param name="jigyoStandardRow">事業税ベース</param>
		''' <remarks></remarks>
		Private Sub TodofukenJigyozeiInyo(ByVal userContext As Framework.Data.UserContextData, ByVal ds As DataSet, ByVal row As DataRow, ByVal jigyoStandardRow As DataRow)

			Dim shotokuwariHantei As Boolean			'所得割判定
			Dim yokenKoji_2_table As String
			Dim yokenKoji_3_table As String

			Dim zeiritsuValues As New Dictionary(Of String, Object)		'税率値
			Dim targetRow As DataRow = Nothing				'第1号・第2号の税率行
			Dim targetRow_ChihoBun As DataRow = Nothing		'第3号の税率行
			Dim targetRow_C06x14 As DataRow

			Dim kintowariStandard As List(Of DataRow)	'事業税の税率行

			shotokuwariHantei = True

			' First() throws InvalidOperationException when M_HtsC06x14 has no row with this
			' prefecture code, so such a row must exist for every prefecture row being processed.
			targetRow_C06x14 = ds.Tables("M_HtsC06x14").AsEnumerable().Where(Function(r) NStr(row.Item("TodofukenCode")) = NStr(r.Item("TodofukenCode"))).First()

			' The external-standard (外形) flag chooses the master table. targetRow is picked using
			' conditions 1–2. targetRow_ChihoBun must also pass YokenJudge_Dai3go, which re-checks
			' conditions 1–2 with the 第3号 amount and then conditions 3–4, and it is ordered by
			' whether all four conditions are empty.
			kintowariStandard = GetZeiritsuRows(userContext, ds, If(isGaikei, "M_CmmZeiritsuGaikei", "M_CmmZeiritsuGaikeiGai"), NStr(row.Item("TodofukenCode")))

			'第1号・第2号
			targetRow = kintowariStandard _
						.Select(Function(z) New With {.z = z, .tekiyoNendo = CDate(z.Item("TekiyoZigyonendoFrom"))}) _
						.Select(Function(i) New With {.z = i.z, .tekiyoNendo = i.tekiyoNendo, .IsChokaZeiritsu = IsYokenNashi(i.z)}) _
						.Where(Function(i) YokenJudge(i.z)) _
						.OrderByDescending(Function(i) i.tekiyoNendo) _
						.ThenBy(Function(i) i.IsChokaZeiritsu) _
						.Select(Function(i) i.z) _
						.FirstOrDefault()

			'第3号
			targetRow_ChihoBun = kintowariStandard _
						.Select(Function(z) New With {.z = z, .tekiyoNendo = CDate(z.Item("TekiyoZigyonendoFrom"))}) _
						.Select(Function(i) New With {.z = i.z, .tekiyoNendo = i.tekiyoNendo, .IsChokaZeiritsu = IsYokenNashi(i.z, True)}) _
						.Where(Function(i) YokenJudge_Dai3go(i.z)) _
						.OrderByDescending(Function(i) i.tekiyoNendo) _
						.ThenBy(Function(i) i.IsChokaZeiritsu) _
						.Select(Function(i) i.z) _
						.FirstOrDefault()

			If targetRow Is Nothing Then
				targetRow = jigyoStandardRow
			End If
			If targetRow_ChihoBun Is Nothing Then
				targetRow_ChihoBun = jigyoStandardRow
			End If

			'採用する税率の行を決定する
			If Me.jigyoYoshikiKbn = "1" Then

				' For jigyoYoshikiKbn "1": if targetRow is the prefecture's own unconditional row,
				' it replaces the 第3号 row unless that row is also the prefecture's own and free of
				' all four conditions. For example, a prefecture-specific unconditional targetRow
				' paired with a "00" fallback 第3号 row makes both point to the prefecture row.
				If targetRow IsNot Nothing AndAlso
					NStr(targetRow.Item("TodofukenCode")) <> "00" AndAlso
					IsYokenNashi(targetRow) Then

					If targetRow_ChihoBun Is Nothing OrElse
						NStr(targetRow_ChihoBun.Item("TodofukenCode")) = "00" OrElse
						Not IsYokenNashi(targetRow_ChihoBun, True) Then

						targetRow_ChihoBun = targetRow

					End If

				ElseIf targetRow_ChihoBun IsNot Nothing AndAlso
					NStr(targetRow_ChihoBun.Item("TodofukenCode")) <> "00" AndAlso
					IsYokenNashi(targetRow_ChihoBun, True) Then

					' This is the mirror case: a prefecture-specific, fully unconditional 第3号 row
					' is also used for 第1号 and 第2号.
					targetRow = targetRow_ChihoBun

				End If

			End If

			'表の記載が必要か、省略可能かを判定する
			If Me.jigyoYoshikiKbn = "0" Then

				' For jigyoYoshikiKbn "0", the form is marked as needed only when the chosen row
				' is the prefecture's own and has no conditions 1–2.
				If targetRow IsNot Nothing AndAlso NStr(targetRow.Item("TodofukenCode")) <> "00" AndAlso
					IsYokenNashi(targetRow) Then

					shotokuwariHantei = True
				Else
					shotokuwariHantei = False
				End If
			ElseIf Me.denkiKyokyuGyoKbn = True Then
				'電気供給業の場合
				If targetRow_ChihoBun IsNot Nothing AndAlso
					NStr(targetRow_ChihoBun.Item("TodofukenCode")) <> "00" AndAlso
					IsYokenNashi(targetRow_ChihoBun, True) Then

					' For 電気供給業 only the 第3号 row decides.
					shotokuwariHantei = True
				Else
					shotokuwariHantei = False
				End If

			Else
				If targetRow IsNot Nothing AndAlso NStr(targetRow.Item("TodofukenCode")) <> "00" AndAlso
					IsYokenNashi(targetRow) Then

					' In the remaining case either row qualifies, checked first on the 第1号・第2号 row
					' and then on the 第3号 row.
					shotokuwariHantei = True

				ElseIf targetRow_ChihoBun IsNot Nothing AndAlso
					NStr(targetRow_ChihoBun.Item("TodofukenCode")) <> "00" AndAlso
					IsYokenNashi(targetRow_ChihoBun, True) Then

					shotokuwariHantei = True

				Else
					shotokuwariHantei = False
				End If
			End If


			'判定結果による帳票作成区分の設定
			Dim handan As String = NStr(row.Item("ChohyoSakuseiAutoHandanKbn"))
			' "1" takes the result computed above, "2" forces False and "3" forces True. Any other
			' value leaves ChohyoSakuseiKbn unchanged.
			If handan = "1" Then		'自動
				row.Item("ChohyoSakuseiKbn") = shotokuwariHantei
			ElseIf handan = "2" Then
				row.Item("ChohyoSakuseiKbn") = False
			ElseIf handan = "3" Then
				row.Item("ChohyoSakuseiKbn") = True
			End If

			' These output column names take the D1 prefix unless jigyoYoshikiKbn is "0"; the
			' source column names on the master row stay the same.
			Dim shotokuwariUnder400_table As String = If(Me.jigyoYoshikiKbn = "0", "Shotokuwari400UnderZeiRitsu", "D1Shotokuwari400UnderZeiRitsu")
			Dim shotokuwariUnder800_table As String = If(Me.jigyoYoshikiKbn = "0", "Shotokuwari800UnderZeiRitsu", "D1Shotokuwari800UnderZeiRitsu")
			Dim shotokuwariOver800_table As String = If(Me.jigyoYoshikiKbn = "0", "Shotokuwari800OverZeiRitsu", "D1Shotokuwari800OverZeiRitsu")
			Dim keigentorikese_8_table As String = If(Me.jigyoYoshikiKbn = "0", "ShotokuwariKeigenZeiRitsu", "D1ShotokuwariKeigenZeiRitsu")
			yokenKoji_2_table = If(Me.jigyoYoshikiKbn = "0", "FukakachiZeiRitsu", "D1FukakachiZeiRitsu")
			yokenKoji_3_table = If(Me.jigyoYoshikiKbn = "0", "ShihonZeiRitsu", "D1ShihonZeiRitsu")

			' Rates are written only when a rate row exists, the 事業税 split basis is nonzero and
			' the company is not 電気供給業. Otherwise all six outputs are cleared.
			If targetRow IsNot Nothing AndAlso Decimal.Compare(NDec(row.Item("BunkatsuKijunJigyoZei")), Decimal.Zero) <> 0 AndAlso Me.denkiKyokyuGyoKbn = False Then
				' 外形の場合
				If isGaikei = True Then
					If Date.Compare(DateValue("2022/04/01"), userContext.Komonsaki.FromJigyoNendo) <= 0 OrElse NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TodofukenBunkatukbn")).Equals("3") = True Then
						' 所得割額の軽減税率不適用
						zeiritsuValues.Add(shotokuwariUnder400_table, DBNull.Value)
						zeiritsuValues.Add(shotokuwariUnder800_table, DBNull.Value)
						zeiritsuValues.Add(shotokuwariOver800_table, DBNull.Value)
						' In this branch only the 不適用 rate carries a value; the three tiers are
						' written as DBNull.
						zeiritsuValues.Add(keigentorikese_8_table, NDec(targetRow.Item("ShotokuwariKeigenFutekiyo")))
					Else
						' 所得割額：400万円以下
						zeiritsuValues.Add(shotokuwariUnder400_table, NDec(targetRow.Item("Shotokuwari400Under")))
						' 所得割額：400万円超800万円以下
						zeiritsuValues.Add(shotokuwariUnder800_table, NDec(targetRow.Item("Shotokuwari800Under")))
						' 所得割額：800万円超
						zeiritsuValues.Add(shotokuwariOver800_table, NDec(targetRow.Item("Shotokuwari800Over")))
						' In this branch the three tiers carry values and the 不適用 column is
						' written as DBNull.
						zeiritsuValues.Add(keigentorikese_8_table, DBNull.Value)
					End If
					' 付加価値割
					zeiritsuValues.Add(yokenKoji_2_table, NDec(targetRow.Item("Fukakachiwari")))
					' 資本割
					zeiritsuValues.Add(yokenKoji_3_table, NDec(targetRow.Item("Shihonwari")))
				Else
					' 外形以外の場合
					If (NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TodofukenBunkatukbn")).Equals("3") = True) Then
						zeiritsuValues.Add(shotokuwariUnder400_table, DBNull.Value)
						zeiritsuValues.Add(shotokuwariUnder800_table, DBNull.Value)
						zeiritsuValues.Add(shotokuwariOver800_table, DBNull.Value)
						' The key is left out when the manual flag is set, so SetZeiritsu never
						' touches that column.
						If (NBool(row.Item(keigentorikese_8_table & "Kbn"))) = False Then
							' isTokubetsuHojin selects the Tokubetsu master columns instead of the
							' Futsu ones.
							If Me.isTokubetsuHojin = False Then
								zeiritsuValues.Add(keigentorikese_8_table, NDec(targetRow.Item("FutsuKeigenFutekiyo")))
							Else
								zeiritsuValues.Add(keigentorikese_8_table, NDec(targetRow.Item("TokubetsuKeigenFutekiyo")))
							End If
						End If
					Else
						' 一般社団法人等じゃない場合
						If Me.isTokubetsuHojin = False Then
							' 所得割額：400万円以下
							zeiritsuValues.Add(shotokuwariUnder400_table, NDec(targetRow.Item("Futsu400Under")))
							' 所得割額：400万円超800万円以下
							zeiritsuValues.Add(shotokuwariUnder800_table, NDec(targetRow.Item("Futsu800Under")))
							' 所得割額：800万円超
							zeiritsuValues.Add(shotokuwariOver800_table, NDec(targetRow.Item("Futsu800Over")))
						Else
							' 所得割額：400万円以下
							zeiritsuValues.Add(shotokuwariUnder400_table, NDec(targetRow.Item("Tokubetsu400Under")))
							' 所得割額：400万円超
							zeiritsuValues.Add(shotokuwariUnder800_table, NDec(targetRow.Item("Tokubetsu400Over")))
							' The Tokubetsu scale has two tiers only, so the 800万円超 output is
							' always DBNull.
							zeiritsuValues.Add(shotokuwariOver800_table, DBNull.Value)
						End If
						zeiritsuValues.Add(keigentorikese_8_table, DBNull.Value)
					End If
					' Outside the external-standard case, 付加価値割 and 資本割 rates are always cleared.
					zeiritsuValues.Add(yokenKoji_2_table, DBNull.Value)
					zeiritsuValues.Add(yokenKoji_3_table, DBNull.Value)
				End If
			Else
				' 分割基準が0の場合、税率をクリアする
				zeiritsuValues.Add(shotokuwariUnder400_table, DBNull.Value)
				zeiritsuValues.Add(shotokuwariUnder800_table, DBNull.Value)
				zeiritsuValues.Add(shotokuwariOver800_table, DBNull.Value)
				zeiritsuValues.Add(keigentorikese_8_table, DBNull.Value)
				zeiritsuValues.Add(yokenKoji_2_table, DBNull.Value)
				zeiritsuValues.Add(yokenKoji_3_table, DBNull.Value)
			End If
			If Me.denkiKyokyuGyoKbn = False Then
				If isTokubetsuHojin Then
					' These fixed values are chosen by category: isTokubetsuHojin is checked
					' first, then isGaikei. For 電気供給業 the column is cleared.
					zeiritsuValues.Add("ShotokuwariZeiritsu", 34.5D)
				ElseIf (isGaikei = True) Then
					zeiritsuValues.Add("ShotokuwariZeiritsu", 260D)
				Else
					zeiritsuValues.Add("ShotokuwariZeiritsu", 37D)
				End If
			Else
				' 電気供給業の場合
				zeiritsuValues.Add("ShotokuwariZeiritsu", DBNull.Value)
			End If
			'第3号
			If Me.jigyoYoshikiKbn = "1" Then
				' 第3号 rates are filled only for jigyoYoshikiKbn "1", and only when a 第3号 row
				' exists and the split basis is nonzero. Otherwise all four D3 columns are
				' cleared.
				If targetRow_ChihoBun IsNot Nothing AndAlso
					Decimal.Compare(NDec(row.Item("BunkatsuKijunJigyoZei")), Decimal.Zero) <> 0 Then

					'分割基準がある場合に引用
					If isGaikei = True Then
						' 付加価値割
						zeiritsuValues.Add("D3FukakachiZeiRitsu", NDec(targetRow_ChihoBun.Item("DenkiFukakachiwari")))
						' 資本割
						zeiritsuValues.Add("D3ShihonZeiRitsu", NDec(targetRow_ChihoBun.Item("DenkiShihonwari")))
						' 収入割
						zeiritsuValues.Add("D3ShunyuZeiRitsu", NDec(targetRow_ChihoBun.Item("DenkiShunyuwari")))
						' In the external-standard case 第3号 has no 所得割 rate, so that column is
						' cleared.
						zeiritsuValues.Add("D3ShotokuwariZeiRitsu", DBNull.Value)
					Else
						' 所得割
						zeiritsuValues.Add("D3ShotokuwariZeiRitsu", NDec(targetRow_ChihoBun.Item("DenkiShotokuwari")))
						' 収入割
						zeiritsuValues.Add("D3ShunyuZeiRitsu", NDec(targetRow_ChihoBun.Item("DenkiShunyuwari")))
						zeiritsuValues.Add("D3FukakachiZeiRitsu", DBNull.Value)
						zeiritsuValues.Add("D3ShihonZeiRitsu", DBNull.Value)

					End If
				Else
					zeiritsuValues.Add("D3FukakachiZeiRitsu", DBNull.Value)
					zeiritsuValues.Add("D3ShihonZeiRitsu", DBNull.Value)
					zeiritsuValues.Add("D3ShunyuZeiRitsu", DBNull.Value)
					zeiritsuValues.Add("D3ShotokuwariZeiRitsu", DBNull.Value)
				End If
				' Written whenever jigyoYoshikiKbn is "1", whatever the split basis.
				zeiritsuValues.Add("ShunyuwariZeiritsu", 40D)
			End If

			' The prefecture row is written before the dictionary is reused. Clear is needed
			' because Dictionary.Add throws on a duplicate key, and the C06x14 row would not have
			' these columns.
			SetZeiritsu(row, zeiritsuValues)

			' 上書き用ディクショナリを再度初期化し、事業税ベースの行を入れる
			zeiritsuValues.Clear()

			' The M_HtsC06x14 row receives the base rates from the "00" row, not the prefecture's
			' own rates. They are cleared for 電気供給業 or when there is no base row.
			If Me.denkiKyokyuGyoKbn = False AndAlso jigyoStandardRow IsNot Nothing Then
				' 外形の場合
				If isGaikei = True Then
					' 400万円以下
					zeiritsuValues.Add("Nen400ikaZeiritsu", NDec(jigyoStandardRow("Shotokuwari400Under")))
					' 400万円超800万円以下
					zeiritsuValues.Add("Nen800ikaZeiritsu", NDec(jigyoStandardRow("Shotokuwari800Under")))
					' 800万円超 
					zeiritsuValues.Add("Nen800ChoZeiritsu", NDec(jigyoStandardRow("Shotokuwari800Over")))
					' 軽減税率不適用
					zeiritsuValues.Add("KeigenZeiritsu", NDec(jigyoStandardRow("ShotokuwariKeigenFutekiyo")))
				Else
					' 外形の場合以外
					If isTokubetsuHojin = False Then
						' 400万円以下
						zeiritsuValues.Add("Nen400ikaZeiritsu", NDec(jigyoStandardRow("Futsu400Under")))
						' 400万円超800万円以下
						zeiritsuValues.Add("Nen800ikaZeiritsu", NDec(jigyoStandardRow("Futsu800Under")))
						' 800万円超 
						zeiritsuValues.Add("Nen800ChoZeiritsu", NDec(jigyoStandardRow("Futsu800Over")))
						' 軽減税率不適用
						zeiritsuValues.Add("KeigenZeiritsu", NDec(jigyoStandardRow("FutsuKeigenFutekiyo")))
					Else
						' 400万円以下
						zeiritsuValues.Add("Nen400ikaZeiritsu", NDec(jigyoStandardRow("Tokubetsu400Under")))
						' 400万円超(「特定の一般社団法人等」の場合400万円以下と税率が異なる）
						zeiritsuValues.Add("Nen800ikaZeiritsu", NDec(jigyoStandardRow("Tokubetsu400Over")))
						' この項目は存在しない
						zeiritsuValues.Add("Nen800ChoZeiritsu", DBNull.Value)
						' 軽減税率不適用
						zeiritsuValues.Add("KeigenZeiritsu", NDec(jigyoStandardRow("TokubetsuKeigenFutekiyo")))
					End If
				End If
			Else
				zeiritsuValues.Add("Nen400ikaZeiritsu", DBNull.Value)
				zeiritsuValues.Add("Nen800ikaZeiritsu", DBNull.Value)
				zeiritsuValues.Add("Nen800ChoZeiritsu", DBNull.Value)
				zeiritsuValues.Add("KeigenZeiritsu", DBNull.Value)
			End If

			If Me.jigyoYoshikiKbn = "1" Then

				' The base 収入割 rate is added only for jigyoYoshikiKbn "1", or DBNull when there is
				' no base row.
				If jigyoStandardRow IsNot Nothing Then
					'収入割
					zeiritsuValues.Add("JigyoShunyugakuZeiritsu", NDec(jigyoStandardRow.Item("DenkiShunyuwari")))
				Else
					zeiritsuValues.Add("JigyoShunyugakuZeiritsu", DBNull.Value)
				End If

			End If

			' SetZeiritsu needs a Kbn column on M_HtsC06x14 for every key added above.
			SetZeiritsu(targetRow_C06x14, zeiritsuValues)

		End Sub

		''' <summary>
		''' 都道府県_税率引用_均等割
		''' </summary>
		''' <param name="ds"></param>
		''' <param name="row">均等割を行う行</param>
		''' <param name="kintoStandardList">均等割ベース</param>
		''' <remarks></remarks>
		Private Sub TodofukenKintowariInyo(ByVal userContext As Framework.Data.UserContextData,
																ByVal ds As DataSet,
																ByVal row As DataRow,
																ByVal kintoStandardList As List(Of DataRow),
																ByVal isYotei As Boolean)
			Dim targetRow As DataRow = Nothing		'均等割の採用行

			Dim DBCol As String						'格納先のテーブルデータ列名
			Dim kintowariStandard As List(Of DataRow)	'均等割の基準となる行
			Dim kintoNo As String					'均等割の第何号か
			Dim kintowariDofukenRow As DataRow

			Dim isKintoInyo As Boolean = True		'均等割適用するかどうか

			'列名を設定
			DBCol = If(isYotei = True, "TominzeiKintowariCalc", "KintowariNenGaku")

			'均等割を取得する
			kintowariStandard = GetZeiritsuRows(userContext, ds, "M_CmmZeiritsuKenKinto", NStr(row.Item("TodofukenCode")))

			' Item(0) is the row with the highest MeisaiID, because GetZeiritsuRows sorts 均等割
			' tables by MeisaiID in descending order. The prefecture's own rows always take
			' precedence over the "00" list.
			If 0 < kintowariStandard.Count Then
				'当該都道府県の税率がある場合は最優先
				targetRow = kintowariStandard.Item(0)

			ElseIf 0 < kintoStandardList.Count Then
				'ない場合は基準税率を使う
				targetRow = kintoStandardList.Item(0)
			End If

			' For the interim form, First() requires a matching C06 or C06Sono2 row and throws if
			' there is none. The filed return tests its own row.
			If Me.needKintoInyoCheck = True Then
				'分割基準の有無により均等割を引用するか判断する
				If isYotei.Equals(True) Then
					'予定
					If Me.jigyoYoshikiKbn = "1" Then
						'電気供給業の場合はC06-Sono2型
						kintowariDofukenRow =
									ds.Tables("M_HtsC06Sono2").AsEnumerable() _
										.Where(Function(r) NStr(row.Item("TodofukenCode")).Equals(NStr(r.Item("TodofukenCode")))).First()
					Else
						'電気供給業以外の場合はC06型
						kintowariDofukenRow =
									ds.Tables("M_HtsC06").AsEnumerable() _
										.Where(Function(r) NStr(row.Item("TodofukenCode")).Equals(NStr(r.Item("TodofukenCode")))).First()
					End If
				Else
					'申告
					kintowariDofukenRow = row

				End If

				' Tokyo ("13") is tested on BunkatsuKijunShichoson and other prefectures on
				' BunkatsuKijunHojinzeiwari. A value of 0 stops the quotation and the column is
				' cleared below.
				If Decimal.Compare(NDec(kintowariDofukenRow.Item(If(NStr(kintowariDofukenRow.Item("TodofukenCode")).Equals("13"), "BunkatsuKijunShichoson", "BunkatsuKijunHojinzeiwari"))), Decimal.Zero) = 0 Then
					isKintoInyo = False
				End If

			End If

			' With the manual flag set, the column is left as entered, even when quotation is off.
			If NBool(row.Item(DBCol & "Kbn")) = False Then

				' For Tokyo, this column is cleared when any office's ShichosonCode starts with
				' "131". In that case TokubetsukuZeiritsuInyo fills its ward amounts.
				If targetRow IsNot Nothing AndAlso
					isKintoInyo = True AndAlso
					(Not NStr(row.Item("TodofukenCode")).Equals("13") OrElse
					 Not ds.Tables("M_HtsJigyoshoInfo").AsEnumerable().Any(Function(r) NStr(r.Item("ShichosonCode")).StartsWith("131"))) Then

					kintoNo = GetTodofukenKintoGaitoGo()
					' The bracket number picks the master column, e.g. bracket "3" reads
					' Dai3goZeiritsu.
					row.Item(DBCol) = NDec(targetRow(String.Format("Dai{0}goZeiritsu", kintoNo)))
				Else
					'均等割を引用しない場合・得られない場合は空
					row.Item(DBCol) = DBNull.Value
				End If

			End If

		End Sub
#End Region

#Region "指定都市_税率引用"

		''' <summary>
		''' 指定都市_税率引用_法人税割
		''' </summary>
		''' <param name="ds">データセット</param>
		''' <param name="row">法人税割を行う行</param>
		''' <param name="hojinStandardRow">法人税割ベース</param>
		''' <remarks></remarks>
		Private Sub ShichosonHojinzeiwariInyo(ByVal userContext As Framework.Data.UserContextData, ByVal ds As DataSet, ByVal row As DataRow, ByVal hojinStandardRow As DataRow)

			Dim hojinStandardRow_ChihoBun As DataRow = Nothing	'法人税割の税率行
			Dim zeiritsuValues As New Dictionary(Of String, Object)		'税率値
			Dim kintowariStandard As List(Of DataRow)	'法人税割の税率行

			' Holds this city's M_CmmZeiritsuShiHojin rows that are valid for the business year,
			' keyed by ShikuchosonCode.
			kintowariStandard = GetZeiritsuRows(userContext, ds, "M_CmmZeiritsuShiHojin", NStr(row.Item("ShikuchosonCode")))
			'適用期間が最新で条件を満たすものを採用する
			hojinStandardRow_ChihoBun = kintowariStandard _
					.Select(Function(z) New With {.z = z, .tekiyoNendo = CDate(z.Item("TekiyoZigyonendoFrom"))}) _
					.Select(Function(i) New With {.z = i.z, .tekiyoNendo = i.tekiyoNendo, .IsChokaZeiritsu = IsYokenNashi(i.z)}) _
					.Where(Function(i) YokenJudge(i.z)) _
					.OrderByDescending(Function(i) i.tekiyoNendo) _
					.ThenBy(Function(i) i.IsChokaZeiritsu) _
					.Select(Function(i) i.z) _
					.FirstOrDefault()

			'取れない場合は基準税率を使う
			If hojinStandardRow_ChihoBun Is Nothing Then
				' If no city row passes the conditions, the "000000" base row passed in by the
				' caller is used.
				hojinStandardRow_ChihoBun = hojinStandardRow
			End If

			' Both outputs are cleared when there is no rate row or the city's employee total is
			' zero.
			If hojinStandardRow_ChihoBun Is Nothing OrElse Decimal.Compare(NDec(row.Item("ShichosonJugyoTotal")), Decimal.Zero) = 0 Then
				zeiritsuValues.Add("KazeiStandardHojinZeiritsu", DBNull.Value)
				zeiritsuValues.Add("KazeiStandardHojinZeiritsuMulti", DBNull.Value)
			Else
				' When ShichosonBunkatukbn is "1" the rate goes only to the Multi column;
				' otherwise it goes only to the single column. The unused column is cleared in
				' either case.
				If NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("ShichosonBunkatukbn")).Equals("1") Then
					zeiritsuValues.Add("KazeiStandardHojinZeiritsu", DBNull.Value)
					zeiritsuValues.Add("KazeiStandardHojinZeiritsuMulti", NDec(hojinStandardRow_ChihoBun.Item("Zeiritsu")))
				Else
					zeiritsuValues.Add("KazeiStandardHojinZeiritsu", NDec(hojinStandardRow_ChihoBun.Item("Zeiritsu")))
					zeiritsuValues.Add("KazeiStandardHojinZeiritsuMulti", DBNull.Value)
				End If
			End If

			SetZeiritsu(row, zeiritsuValues)

		End Sub

		''' <summary>
		''' 指定都市_税率引用_均等割
		''' </summary>
		''' <param name="ds">データセット</param>
		''' <param name="row">均等割を行う行</param>
		''' <param name="kintoStandardList">均等割ベース</param>
		''' <remarks></remarks>
		Private Sub ShichosonKintowariInyo(ByVal userContext As Framework.Data.UserContextData,
																ByVal ds As DataSet,
																ByVal row As DataRow,
																ByVal kintoStandardList As List(Of DataRow),
																ByVal isYotei As Boolean)
			Dim targetRow As DataRow = Nothing		'均等割の採用行

			Dim tableName As String					'対象のテーブル名
			Dim DBCol As String						'格納先のテーブルデータ列名
			Dim value As Decimal					'値
			Dim kintowariStandard As List(Of DataRow)	'均等割の基準となる行
			Dim kintowariShichosonRow As DataRow
			Dim isKintoInyo As Boolean = True		'均等割適用するかどうか
			Dim kintoGokei As Integer = 0			'均等割_合計

			' District rows are matched to the city row through ShikuchosonCode.
			tableName = If(isYotei = True, "M_HtsC20x03Meisai", "M_HtsC20JigyoshoMeisai")
			DBCol = If(isYotei = True, "KintoWarigakuKingaku", "KintoGaku")

			'均等割を取得する
			kintowariStandard = GetZeiritsuRows(userContext, ds, "M_CmmZeiritsuShiKinto", NStr(row.Item("ShikuchosonCode")))

			' The city's own row with the highest MeisaiID wins; otherwise the first row of the
			' "000000" list is used.
			If 0 < kintowariStandard.Count Then
				'当該市の税率がある場合は最優先
				targetRow = kintowariStandard.Item(0)

			ElseIf 0 < kintoStandardList.Count Then
				'ない場合は基準税率を使う
				targetRow = kintoStandardList.Item(0)
			End If

			' For the interim form, First() requires a M_HtsC20Meisai row with the same city code.
			' A zero employee total on that row, or on the filed row itself, stops the quotation.
			If Me.needKintoInyoCheck = True Then
				'従業者数の有無により均等割を引用するか判断する
				If isYotei.Equals(True) Then
					'予定
					kintowariShichosonRow = ds.Tables("M_HtsC20Meisai").AsEnumerable() _
							.Where(Function(r) NStr(row.Item("ShikuchosonCode")).Equals(NStr(r.Item("ShikuchosonCode")))).First()
				Else
					'申告
					kintowariShichosonRow = row

				End If

				If Decimal.Compare(NDec(kintowariShichosonRow.Item("ShichosonJugyoTotal")), Decimal.Zero) = 0 Then
					isKintoInyo = False
				End If

			End If

			' With no quotation, both the city amount and every unflagged district amount for this
			' city are cleared.
			If targetRow Is Nothing OrElse
				isKintoInyo = False Then
				'均等割を引用しない場合・得られない場合は空
				If NBool(row.Item(DBCol & "Kbn")) = False Then
					row.Item(DBCol) = DBNull.Value
				End If

				For Each chiku As DataRow In ds.Tables(tableName).AsEnumerable() _
							.Where(Function(r) NStr(r.Item("ShikuchosonCode")).Equals(NStr(row.Item("ShikuchosonCode"))))
					If NBool(chiku.Item("KintowariGakuKbn")) = False Then
						'地区の均等割額クリア
						chiku.Item("KintowariGaku") = DBNull.Value
					End If
				Next

			ElseIf Not ds.Tables(tableName).AsEnumerable() _
							.Any(Function(r) NStr(r.Item("ShikuchosonCode")).Equals(NStr(row.Item("ShikuchosonCode"))) AndAlso
									 Not NStr(r.Item("KuName")).Trim().Equals(String.Empty)) Then

				'区の名称がない場合は市全体で計算する
				If isYotei = True Then
					' When no district of this city has a non-blank KuName, the whole city is
					' bracketed on total employees. For the interim form the two counts are added,
					' e.g. 30 + 25 = 55.
					kintoGokei = NInt(row.Item("JimushoJigyoushoJugyoin1")) + NInt(row.Item("JimushoJigyoushoJugyoin2"))
				Else
					kintoGokei = NInt(row.Item("KintowariJugyoTotal"))
				End If

				If NBool(row.Item(DBCol & "Kbn")) = False Then
					' GetShichosonKintoGaitoGo combines shihonkinTo with that head count to pick
					' the Dai{n}goZeiritsu column.
					row.Item(DBCol) = NDec(targetRow(String.Format("Dai{0}goZeiritsu", GetShichosonKintoGaitoGo(kintoGokei, isYotei))))
				End If

				' District amounts are cleared because the city-level amount already covers them.
				For Each chiku As DataRow In ds.Tables(tableName).AsEnumerable() _
										.Where(Function(r) NStr(r.Item("ShikuchosonCode")).Equals(NStr(row.Item("ShikuchosonCode"))))
					If NBool(chiku.Item("KintowariGakuKbn")) = False Then
						'地区の均等割額クリア
						chiku.Item("KintowariGaku") = DBNull.Value
					End If
				Next

			Else
				' When named wards exist, the city-level amount is cleared and each named district
				' gets its own amount.
				If NBool(row.Item(DBCol & "Kbn")) = False Then
					row.Item(DBCol) = DBNull.Value
				End If

				For Each chiku As DataRow In ds.Tables(tableName).AsEnumerable() _
											.Where(Function(r) NStr(r.Item("ShikuchosonCode")).Equals(NStr(row.Item("ShikuchosonCode"))))
					If NBool(chiku.Item("KintowariGakuKbn")) = False Then
						'区の名称がない場合クリア
						If NStr(chiku.Item("KuName")).Trim().Equals(String.Empty) Then
							' Districts with a blank KuName get no amount even though other
							' districts of the city are named.
							chiku.Item("KintowariGaku") = DBNull.Value
						Else
							'税率×当該地区の月数÷12を計算し、百円未満を切り捨てる
							value = NDec(targetRow(String.Format("Dai{0}goZeiritsu", GetShichosonKintoGaitoGo(NInt(chiku.Item("Jugyosha")), isYotei))))

							' A full 12-month district keeps the rate as it is, with no rounding.
							If NInt(chiku.Item("Tsuki")) = 12 Then
								chiku.Item("KintowariGaku") = value
							Else
								' For example, a rate of 50,000 over 7 months gives 50,000 × 7 /
								' 12 = 29,166.67, which is cut down to 29,100.
								chiku.Item("KintowariGaku") = RoundDown(value * NInt(chiku.Item("Tsuki")) / 12, -2)
							End If

						End If
					End If
				Next
			End If

		End Sub
#End Region

#Region "指定都市・都道府県共通処理"

		''' <summary>
		''' 初期化
		''' </summary>
		''' <param name="ds"></param>
		''' <remarks></remarks>
		Private Sub Initialize(ByVal ds As DataSet, ByVal isYotei As Boolean)

			' Both basic-info tables must hold at least one row; they are read in both modes.
			Dim MotochoRow As DataRow = ds.Tables("M_HtsBasicinfo").Rows(0)
			Dim chihoBasicRow As DataRow = ds.Tables("M_HtsChihoBasicInfo").Rows(0)
			Dim c06x06Row As DataRow						'県別控除
			Dim c06Row As DataRow = Nothing					'C06
			Dim c06Sono2Row As DataRow = Nothing			'C06_Sono2
			Dim gaitoShichosonCmmRow As DataRow				'該当市町村共通
			Dim jigyoshoCmmRow As DataRow					'事業所共通

			' 公益法人等 covers HojinKbn "1", and HojinKbn "0" when FutsuHojinIppanShadanKbn is set. It
			' forces bracket "1" in both GaitoGo functions.
			If NStr(MotochoRow.Item("HojinKbn")).Equals("0") AndAlso
				NBool(MotochoRow.Item("FutsuHojinIppanShadanKbn")) Then
				isKoekiHojinTo = True
			ElseIf NStr(MotochoRow.Item("HojinKbn")).Equals("1") Then
				isKoekiHojinTo = True
			Else
				isKoekiHojinTo = False
			End If

			' 事業様式区分を取得
			jigyoYoshikiKbn = NStr(MotochoRow.Item("JigyoYoshikiKbn"))
			' Read in both modes, so 電気供給業 handling applies to interim runs too.
			denkiKyokyuGyoKbn = NBool(MotochoRow.Item("DenkiKyokyuGyoKbn"))

			If isYotei.Equals(False) Then

				'申告データ時のみ
				Dim komonsakiRow As DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)
				' The filed return needs a first row in M_HtsB010Common, M_HtsB05x01 and
				' M_HtsC06x06. C06 and C06Sono2 may be empty.
				gaitoShichosonCmmRow = ds.Tables("M_HtsB010Common").Rows(0)
				jigyoshoCmmRow = ds.Tables("M_HtsB05x01").Rows(0)
				c06x06Row = ds.Tables("M_HtsC06x06").Rows(0)
				If 0 < ds.Tables("M_HtsC06").Rows.Count Then
					c06Row = ds.Tables("M_HtsC06").Rows(0)
				End If
				If 0 < ds.Tables("M_HtsC06Sono2").Rows.Count Then
					c06Sono2Row = ds.Tables("M_HtsC06Sono2").Rows(0)
				End If
				' For a filed return, the 均等割 split-basis check runs only when ShinkokuKbn is "2".
				needKintoInyoCheck = NStr(MotochoRow.Item("ShinkokuKbn")).Equals("2")

				' 資本金額（法人）
				Me.shihonkinHojin = NDec(jigyoshoCmmRow.Item("ShihonShusshiSashihikiTsumitate"))
				' 資本金額（事業所）
				If NStr(MotochoRow.Item("SeisanHojinKbn")).Equals("2") Then
					' When SeisanHojinKbn is "2", KaisanShihonkin replaces the corporate capital
					' for condition checks that are not about 法人税割.
					Me.shihonkinJigyo = NDec(gaitoShichosonCmmRow.Item("KaisanShihonkin"))
				Else
					Me.shihonkinJigyo = Me.shihonkinHojin
				End If
				' 資本金額（当該)
				If NDec(MotochoRow.Item("KimatsuShihonGassan")) < NDec(chihoBasicRow.Item("KimatsuShihonto")) Then
					' The larger of the two capital figures is kept. For example, 80,000,000
					' against 120,000,000 gives 120,000,000.
					Me.shihonkinTo = NDec(chihoBasicRow.Item("KimatsuShihonto"))
				Else
					Me.shihonkinTo = NDec(MotochoRow.Item("KimatsuShihonGassan"))
				End If
				' 当該法人税額
				Me.hojinZei = NDec(chihoBasicRow.Item("KazeiStandardHojinSashihikiTotal"))
				' 所得割額
				If Not IsNothing(c06Row) Then
					' Set only when a C06 row exists; otherwise the field keeps its previous
					' value.
					Me.shotokuKingaku = NDec(c06Row.Item("ShotokuwariSogakuKazeiGaku"))
				End If
				If Not IsNothing(c06Sono2Row) Then
					Me.shotokuKingaku_Dai1Go = NDec(c06Sono2Row.Item("D1ShotokuwariSogakuKazeiGaku"))
					Me.shotokuwariSogaku_Dai3go = NDec(c06Sono2Row.Item("D3ShotokuwariSogaku"))
				End If

				' This month count drives the proration of condition amounts in YokenJudge and
				' YokenJudge_Dai3go.
				Me.jigyoTsukisu = NInt(MotochoRow.Item("JigyoNendoTsukiRoundUp"))
				Me.isGaikei = NBool(ds.Tables("M_HtsBasicInfo").Rows(0).Item("GaikeiKazeiKbn"))

				' Any HojinKbn other than "0" or "1" counts as isTokubetsuHojin, which switches
				' the 事業税 source columns to the Tokubetsu ones.
				If NStr(MotochoRow.Item("HojinKbn")).Equals("0") OrElse NStr(MotochoRow.Item("HojinKbn")).Equals("1") Then
					Me.isTokubetsuHojin = False
				Else
					Me.isTokubetsuHojin = True
				End If

				' 控除額合計
				Me.kojoTotal = NDec(c06x06Row.Item("KojoTotal"))

			Else
				'予定時
				needKintoInyoCheck = True
				' The interim form keeps the larger of the two prior-year figures.
				If NDec(MotochoRow.Item("ZenKimatsuShihonGassan")) < NDec(MotochoRow.Item("ZenkiShisanTotal")) Then
					shihonkinTo = NDec(MotochoRow.Item("ZenkiShisanTotal"))
				Else
					shihonkinTo = NDec(MotochoRow.Item("ZenKimatsuShihonGassan"))
				End If
				' Tested only by GetShichosonKintoGaitoGo in interim mode, where zero forces
				' bracket "1".
				Me.shihonkinYotei = NDec(MotochoRow.Item("ZenkiShisanUnder"))
			End If

		End Sub

		''' <summary>
		''' 税率マスタのテーブルから適用年度に該当する行を取得する
		''' </summary>
		''' <param name="ds"></param>
		''' <param name="tableName"></param>
		''' <param name="code"></param>
		''' <returns></returns>
		Private Function GetZeiritsuRows(ByVal userContext As Framework.Data.UserContextData, ByVal ds As DataSet, ByVal tableName As String, ByVal code As String) As List(Of DataRow)

			Dim keyColumnName As String = If(code.Length = 2, "TodofukenCode", "ShikuchosonCode")

			' Only the two 均等割 tables are ordered by MeisaiID. The others are ordered by
			' TekiyoZigyonendoFrom.
			Dim checkYoken As Boolean = {"M_CmmZeiritsuShiKinto", "M_CmmZeiritsuKenKinto"}.Contains(tableName)

			' For each master row the reference date is the client's ToJigyoNendo when
			' TekiyoZigyonendoFromHani is "1", else FromJigyoNendo. A row is kept when its code
			' matches, its start date is on or before the reference date, and its end date is
			' either DBNull or on or after it. For example, an open-ended row starting before the
			' reference date is kept. The result is sorted descending and is empty when nothing
			' matches.
			Return ds.Tables(tableName).AsEnumerable() _
				.Select(Function(z) New With {.z = z, .jigyoNendo = If(NStr(z.Item("TekiyoZigyonendoFromHani")).Equals("1"), userContext.Komonsaki.ToJigyoNendo, userContext.Komonsaki.FromJigyoNendo)}) _
				.Select(Function(i) New With {.z = i.z, .jigyoNendo = i.jigyoNendo, .orderKey = If(checkYoken, i.z.Item("MeisaiID"), i.z.Item("TekiyoZigyonendoFrom"))}) _
				.Where(Function(i) NStr(i.z.Item(keyColumnName)).Equals(code) AndAlso
									CDate(i.z.Item("TekiyoZigyonendoFrom")) <= i.jigyoNendo AndAlso
									If(i.z.Item("TekiyoZigyonendoTo") Is DBNull.Value, True, i.jigyoNendo <= CDate(i.z.Item("TekiyoZigyonendoTo")))) _
				.OrderByDescending(Function(i) i.orderKey) _
				.Select(Function(i) i.z) _
				.ToList()

		End Function
		''' <summary>
		''' 条件定数_判定
		''' </summary>
		''' <param name="zeiritsuRow"></param>
		''' <returns></returns>
		''' <remarks></remarks>
		Private Function YokenJudge(ByVal zeiritsuRow As DataRow, Optional ByVal isDai3go As Boolean = False) As Boolean

			Dim yokenHaniTable As String	'範囲
			Dim isHojinzei As Boolean		'法人税割かどうか
			Dim yokenJudgeValue As Decimal	'判定する値
			Dim yokenJudgeString As String	'判定結果のキー
			Dim yokenKingakuValue As Decimal 'Yoken判定用金額
			Dim yokenKingakuTable As String	'Yoken金額
			Dim yokenShuruiTable As String	'Yoken種類名称

			Dim yokenJudge_containsValue As New Dictionary(Of String, Boolean)	'判定項目それぞれの判定結果を格納

			' A row with no conditions 1–2 always passes. False is passed explicitly, so
			' conditions 3–4 are never considered here.
			If IsYokenNashi(zeiritsuRow, False) Then
				Return True
			End If

			'対象が法人税割の税率かどうかを判定する
			If zeiritsuRow.Table.TableName.Equals("M_CmmZeiritsuShiHojin") OrElse zeiritsuRow.Table.TableName.Equals("M_CmmZeiritsuKenHojin") Then
				isHojinzei = True
			Else
				isHojinzei = False
			End If

			'1つ目の判定項目～2つ目の判定項目までの比較判定を行う
			For i As Integer = 1 To 2

				yokenShuruiTable = String.Format("Yoken{0}Shurui", i)
				yokenHaniTable = String.Format("Yoken{0}Hani", i)
				yokenKingakuTable = String.Format("Yoken{0}Kingaku", i)
				yokenJudgeString = String.Format("Yoken{0}Judge", i)

				' A condition counts only when both its Shurui and its Hani are set. Otherwise the
				' Else branch records it as True.
				If Not NStr(zeiritsuRow.Item(yokenShuruiTable)).Equals("0") AndAlso
					 Not NStr(zeiritsuRow.Item(yokenHaniTable)).Equals("0") Then
					If i = 1 Then
						' 資本金額
						If NStr(zeiritsuRow.Item(yokenShuruiTable)).Equals("1") Then
							' Shurui "1" uses the corporate or office capital; any other Shurui
							' uses shihonkinTo.
							yokenKingakuValue = If(isHojinzei = True, shihonkinHojin, shihonkinJigyo)
						Else
							yokenKingakuValue = shihonkinTo
						End If
						' 資本金の場合は金額の修正は行わない
						yokenJudgeValue = NDec(zeiritsuRow.Item(yokenKingakuTable))
					Else
						' For 事業税 with jigyoYoshikiKbn "1", the caller's isDai3go chooses between
						' the 第1号 and 第3号 income amounts.
						If isHojinzei = True Then
							yokenKingakuValue = hojinZei
						Else
							If Me.jigyoYoshikiKbn = "1" Then
								If isDai3go = False Then
									yokenKingakuValue = shotokuKingaku_Dai1Go
								Else
									yokenKingakuValue = shotokuwariSogaku_Dai3go
								End If
							Else
								yokenKingakuValue = shotokuKingaku
							End If
						End If
						' 事業年度の月数の修正処理（端数は切り捨て）
						If Me.jigyoTsukisu = 12 Then
							yokenJudgeValue = NDec(zeiritsuRow.Item(yokenKingakuTable))
						Else
							' The threshold is prorated by months and truncated. For example,
							' 25,000,000 over 7 months gives 14,583,333.33, stored as 14,583,333.
							yokenJudgeValue = RoundDown(NDec(zeiritsuRow.Item(yokenKingakuTable)) * Me.jigyoTsukisu / 12, 0)
						End If
					End If

					' Hani "1" passes when the amount ≤ threshold, "2" when amount > threshold,
					' "3" when amount < threshold, and "4" when amount ≥ threshold. Any other
					' value records nothing.
					Select Case NStr(zeiritsuRow.Item(yokenHaniTable))
						Case "1"
							yokenJudge_containsValue.Add(yokenJudgeString, yokenKingakuValue <= yokenJudgeValue)
						Case "2"
							yokenJudge_containsValue.Add(yokenJudgeString, yokenJudgeValue < yokenKingakuValue)
						Case "3"
							yokenJudge_containsValue.Add(yokenJudgeString, yokenKingakuValue < yokenJudgeValue)
						Case "4"
							yokenJudge_containsValue.Add(yokenJudgeString, yokenJudgeValue <= yokenKingakuValue)
					End Select

				Else
					'「種類」、もしくは「範囲」のどちらかが未設定なら、条件には含まれない
					yokenJudge_containsValue.Add(yokenJudgeString, True)
				End If
			Next

			' YokenSetsuzokushi "2" joins the results with OR and any other value with AND. For
			' example, {True, False} passes with OR and fails with AND. An unset condition counts
			' as True in both modes.
			If NStr(zeiritsuRow.Item("YokenSetsuzokushi")).Equals("2") Then
				Return yokenJudge_containsValue.Values.Contains(True)
			Else
				Return Not yokenJudge_containsValue.Values.Contains(False)
			End If

		End Function

		''' <summary>
		''' 条件定数_判定（第3号用）
		''' </summary>
		''' <param name="zeiritsuRow"></param>
		''' <returns></returns>
		''' <remarks></remarks>
		Private Function YokenJudge_Dai3go(ByVal zeiritsuRow As DataRow) As Boolean

			Dim yokenHaniTable As String	'範囲
			Dim yokenJudgeValue As Decimal	'判定する値
			Dim yokenJudgeString As String	'判定結果のキー
			Dim yokenKingakuValue As Decimal 'Yoken判定用金額
			Dim yokenKingakuTable As String	'Yoken金額
			Dim yokenShuruiTable As String	'Yoken種類名称

			Dim yokenJudge_containsValue As New Dictionary(Of String, Boolean)	'判定項目それぞれの判定結果を格納

			' A 第3号 row must first pass conditions 1–2 using the 第3号 income amount.
			If YokenJudge(zeiritsuRow, True) = False Then Return False

			' A row with all four conditions empty passes without evaluating conditions 3 and 4.
			If IsYokenNashi(zeiritsuRow, True) Then
				Return True
			End If

			'3つ目の判定項目～4つ目の判定項目までの比較判定を行う
			For i As Integer = 3 To 4

				yokenShuruiTable = String.Format("Yoken{0}Shurui", i)
				yokenHaniTable = String.Format("Yoken{0}Hani", i)
				yokenKingakuTable = String.Format("Yoken{0}Kingaku", i)
				yokenJudgeString = String.Format("Yoken{0}Judge", i)

				If Not NStr(zeiritsuRow.Item(yokenShuruiTable)).Equals("0") AndAlso
					 Not NStr(zeiritsuRow.Item(yokenHaniTable)).Equals("0") Then
					If i = 3 Then
						' 資本金額
						If NStr(zeiritsuRow.Item(yokenShuruiTable)).Equals("1") Then
							' Condition 3 never uses shihonkinHojin; Shurui "1" reads
							' shihonkinJigyo.
							yokenKingakuValue = shihonkinJigyo
						Else
							yokenKingakuValue = shihonkinTo
						End If
						' 資本金の場合は金額の修正は行わない
						yokenJudgeValue = NDec(zeiritsuRow.Item(yokenKingakuTable))
					Else
						' Condition 4 tests kojoTotal against a threshold prorated like condition
						' 2.
						yokenKingakuValue = kojoTotal
						' 事業年度の月数の修正処理（端数は切り捨て）
						If Me.jigyoTsukisu = 12 Then
							yokenJudgeValue = NDec(zeiritsuRow.Item(yokenKingakuTable))
						Else
							yokenJudgeValue = RoundDown(NDec(zeiritsuRow.Item(yokenKingakuTable)) * Me.jigyoTsukisu / 12, 0)
						End If
					End If

					Select Case NStr(zeiritsuRow.Item(yokenHaniTable))
						Case "1"
							yokenJudge_containsValue.Add(yokenJudgeString, yokenKingakuValue <= yokenJudgeValue)
						Case "2"
							yokenJudge_containsValue.Add(yokenJudgeString, yokenJudgeValue < yokenKingakuValue)
						Case "3"
							yokenJudge_containsValue.Add(yokenJudgeString, yokenKingakuValue < yokenJudgeValue)
						Case "4"
							yokenJudge_containsValue.Add(yokenJudgeString, yokenJudgeValue <= yokenKingakuValue)
					End Select

				Else
					'「種類」、もしくは「範囲」のどちらかが未設定なら、条件には含まれない
					yokenJudge_containsValue.Add(yokenJudgeString, True)
				End If
			Next

			' Conditions 3–4 are joined through YokenSetsuzokushi2, where "2" means OR and any
			' other value means AND.
			If NStr(zeiritsuRow.Item("YokenSetsuzokushi2")).Equals("2") Then
				Return yokenJudge_containsValue.Values.Contains(True)
			Else
				Return Not yokenJudge_containsValue.Values.Contains(False)
			End If

		End Function

		''' <summary>
		''' 条件なしを確認
		''' </summary>
		''' <param name="zeiritsuRow"></param>
		''' <returns></returns>
		''' <remarks></remarks>
		Private Function IsYokenNashi(ByVal zeiritsuRow As DataRow, Optional ByVal isDai3go As Boolean = False) As Boolean

			' With isDai3go, conditions 3–4 and YokenSetsuzokushi2 must also be empty. Each
			' Shurui, Hani and connector must be "0" and each Kingaku zero.
			If isDai3go = True Then
				If NStr(zeiritsuRow.Item("Yoken1Shurui")).Equals("0") AndAlso
							NDec(zeiritsuRow.Item("Yoken1Kingaku")) = Decimal.Zero AndAlso
							NStr(zeiritsuRow.Item("Yoken1Hani")).Equals("0") AndAlso
							NStr(zeiritsuRow.Item("YokenSetsuzokushi")).Equals("0") AndAlso
							NStr(zeiritsuRow.Item("Yoken2Shurui")).Equals("0") AndAlso
							NDec(zeiritsuRow.Item("Yoken2Kingaku")) = Decimal.Zero AndAlso
							NStr(zeiritsuRow.Item("Yoken2Hani")).Equals("0") AndAlso
							NStr(zeiritsuRow.Item("Yoken3Shurui")).Equals("0") AndAlso
							NDec(zeiritsuRow.Item("Yoken3Kingaku")) = Decimal.Zero AndAlso
							NStr(zeiritsuRow.Item("Yoken3Hani")).Equals("0") AndAlso
							NStr(zeiritsuRow.Item("YokenSetsuzokushi2")).Equals("0") AndAlso
							NStr(zeiritsuRow.Item("Yoken4Shurui")).Equals("0") AndAlso
							NDec(zeiritsuRow.Item("Yoken4Kingaku")) = Decimal.Zero AndAlso
							NStr(zeiritsuRow.Item("Yoken4Hani")).Equals("0") Then

					Return True
				End If
			Else
				If NStr(zeiritsuRow.Item("Yoken1Shurui")).Equals("0") AndAlso
						NDec(zeiritsuRow.Item("Yoken1Kingaku")) = Decimal.Zero AndAlso
						NStr(zeiritsuRow.Item("Yoken1Hani")).Equals("0") AndAlso
						NStr(zeiritsuRow.Item("YokenSetsuzokushi")).Equals("0") AndAlso
						NStr(zeiritsuRow.Item("Yoken2Shurui")).Equals("0") AndAlso
						NDec(zeiritsuRow.Item("Yoken2Kingaku")) = Decimal.Zero AndAlso
						NStr(zeiritsuRow.Item("Yoken2Hani")).Equals("0") Then

					Return True
				End If
			End If

			Return False

		End Function

		''' <summary>
		''' 均等割を引用する際の該当号を決定する_都道府県
		''' </summary>
		''' <returns></returns>
		''' <remarks></remarks>
		Private Function GetTodofukenKintoGaitoGo() As String
			Dim gaitoGo As String = Nothing

			' Bands are upper-inclusive: ≤10,000,000 is "1", ≤100,000,000 is "2", ≤1,000,000,000
			' is "3", ≤5,000,000,000 is "4", and above that is "5". For example, 5,000,000,000
			' gives "4".
			If Me.isKoekiHojinTo = True Then
				gaitoGo = "1"
			Else
				' 資本金額（当該）を参照する
				Dim shihonkin As Decimal = Me.shihonkinTo
				If Decimal.Compare(shihonkin, New Decimal(10000000)) <= 0 Then
					gaitoGo = "1"
				ElseIf Decimal.Compare(shihonkin, New Decimal(10000001)) >= 0 AndAlso
					   Decimal.Compare(shihonkin, New Decimal(100000000)) <= 0 Then
					gaitoGo = "2"
				ElseIf Decimal.Compare(shihonkin, New Decimal(100000001)) >= 0 AndAlso
					   Decimal.Compare(shihonkin, New Decimal(1000000000)) <= 0 Then
					gaitoGo = "3"
				ElseIf Decimal.Compare(shihonkin, New Decimal(1000000001)) >= 0 AndAlso
				   Decimal.Compare(shihonkin, New Decimal(5000000000L)) <= 0 Then
					gaitoGo = "4"
				ElseIf Decimal.Compare(shihonkin, New Decimal(5000000000L)) > 0 Then
					gaitoGo = "5"
				End If
			End If

			Return gaitoGo
		End Function

		''' <summary>
		''' 均等割を引用する際の該当号を決定する_指定都市
		''' </summary>
		''' <returns></returns>
		''' <remarks></remarks>
		Private Function GetShichosonKintoGaitoGo(ByVal jugyosha As Integer, ByVal isYotei As Boolean) As String
			Dim gaitoGo As String = Nothing

			If Me.isKoekiHojinTo = True Then
				gaitoGo = "1"
			Else
				Dim shihonkin As Decimal = Me.shihonkinHojin
				Dim shihonkinTemp As Decimal = shihonkinTo

				' Zero capital forces bracket "1". The filed return checks shihonkinHojin and the
				' interim form checks shihonkinYotei.
				If (Not isYotei AndAlso Decimal.Compare(shihonkin, Decimal.Zero) = 0) OrElse (isYotei AndAlso Decimal.Compare(shihonkinYotei, Decimal.Zero) = 0) Then
					gaitoGo = "1"
				ElseIf Decimal.Compare(shihonkinTemp, New Decimal(10000000)) <= 0 AndAlso jugyosha <= 50 Then
					gaitoGo = "1"
				ElseIf Decimal.Compare(shihonkinTemp, New Decimal(10000000)) <= 0 AndAlso jugyosha > 50 Then
					gaitoGo = "2"
				ElseIf Decimal.Compare(shihonkinTemp, New Decimal(10000000)) > 0 AndAlso Decimal.Compare(shihonkinTemp, New Decimal(100000000)) <= 0 AndAlso jugyosha <= 50 Then
					gaitoGo = "3"
				ElseIf Decimal.Compare(shihonkinTemp, New Decimal(10000000)) > 0 AndAlso Decimal.Compare(shihonkinTemp, New Decimal(100000000)) <= 0 AndAlso jugyosha > 50 Then
					gaitoGo = "4"
				ElseIf Decimal.Compare(shihonkinTemp, New Decimal(100000000)) > 0 AndAlso Decimal.Compare(shihonkinTemp, New Decimal(1000000000)) <= 0 AndAlso jugyosha <= 50 Then
					gaitoGo = "5"
				ElseIf Decimal.Compare(shihonkinTemp, New Decimal(100000000)) > 0 AndAlso Decimal.Compare(shihonkinTemp, New Decimal(1000000000)) <= 0 AndAlso jugyosha > 50 Then
					gaitoGo = "6"
				ElseIf Decimal.Compare(shihonkinTemp, New Decimal(1000000000)) > 0 AndAlso jugyosha <= 50 Then
					gaitoGo = "7"
				ElseIf Decimal.Compare(shihonkinTemp, New Decimal(1000000000)) > 0 AndAlso Decimal.Compare(shihonkinTemp, New Decimal(5000000000L)) <= 0 AndAlso jugyosha > 50 Then
					gaitoGo = "8"
				ElseIf Decimal.Compare(shihonkinTemp, New Decimal(5000000000L)) > 0 AndAlso jugyosha > 50 Then
					gaitoGo = "9"
				End If
			End If

			Return gaitoGo
		End Function

		''' <summary>
		''' Zeiritsuをセットする
		''' </summary>
		''' <param name="row"></param>
		''' <param name="zeiritsu"></param>
		''' <remarks></remarks>
		Private Sub SetZeiritsu(ByVal row As DataRow, ByVal zeiritsu As Dictionary(Of String, Object))
			Dim zeiritsuDBName As String
			' Every key needs a matching "Kbn" column on the row, or the DataRow lookup throws.
			For Each zeiritsuName As String In zeiritsu.Keys
				zeiritsuDBName = zeiritsuName

				' 手入力フラグが立っていれば値を格納しない
				If Not NBool(row.Item(zeiritsuDBName & "Kbn")) Then
					row.Item(zeiritsuDBName) = zeiritsu.Item(zeiritsuName)
				End If
			Next
		End Sub
#End Region

#End Region

#End Region

#Region "追加メソッド"

#Region "都道府県"

		''' <summary>
		''' 東京都の法人税割の税率（道府県分、特別区分との差）を取得する
		''' </summary>
		''' <returns></returns>
		''' <remarks></remarks>
		Public Function GetTokyoSpecialZeiritsuList(ByVal userContext As Framework.Data.UserContextData, ByVal ds As DataSet) As Decimal()

			' Element 0 holds the prefecture-portion rate and element 1 holds the ward rate minus
			' it. Both stay 0 when nothing is found.
			Dim tokyoSpecialZeiritsuList As Decimal() = {Decimal.Zero, Decimal.Zero}
			Dim kintowariStandardList As List(Of DataRow)	'法人税割の税率行
			Dim kintowariTableStandard_TokuBetsuKu As DataRow
			Dim kintowariTableStandard_ChiHo As DataRow
			Dim zeiritsuTokuBetsuKu As Decimal = Decimal.Zero
			Dim zeiritsuChiHo As Decimal = Decimal.Zero

			If ds.Tables("M_HtsC06").Rows.Count.Equals(0) Then
				Return tokyoSpecialZeiritsuList
			End If

			kintowariTableStandard_TokuBetsuKu = Nothing
			kintowariTableStandard_ChiHo = Nothing

			' Initialize must run here because YokenJudge, used below, reads the capital and tax
			' fields.
			Initialize(ds, False)

			kintowariStandardList = GetZeiritsuRows(userContext, ds, "M_CmmZeiritsuKenHojin", "13")
			If 0 < kintowariStandardList.Count Then
				' 特別区分を先に、適用期間が最新のものから判定する
				For Each kintowariTableStandard As DataRow In kintowariStandardList _
							.Select(Function(z) New With {.z = z, .tokubetsukuKbn = NBool(z.Item("TokubetsukuKbn"))}) _
							.Select(Function(i) New With {.i = i, .tekiyoNendo = CDate(i.z.Item("TekiyoZigyonendoFrom"))}) _
							.Select(Function(i) New With {.z = i.i.z, .tokubetsukuKbn = i.i.tokubetsukuKbn, .tekiyoNendo = i.tekiyoNendo, .IsChokaZeiritsu = IsYokenNashi(i.i.z)}) _
							.Where(Function(i) YokenJudge(i.z)) _
							.OrderByDescending(Function(i) i.tokubetsukuKbn) _
							.ThenByDescending(Function(i) i.tekiyoNendo) _
							.ThenBy(Function(i) i.IsChokaZeiritsu) _
							.Select(Function(i) i.z) _
							.ToList()

					' 条項使用区分=特別区の行
					' 条項使用区分=道府県分の行
					If NBool(kintowariTableStandard.Item("TokubetsukuKbn")) AndAlso
						kintowariTableStandard_TokuBetsuKu Is Nothing Then
						kintowariTableStandard_TokuBetsuKu = kintowariTableStandard
						zeiritsuTokuBetsuKu = NDec(kintowariTableStandard_TokuBetsuKu.Item("Zeiritsu"))
					ElseIf Not NBool(kintowariTableStandard.Item("TokubetsukuKbn")) AndAlso
						kintowariTableStandard_ChiHo Is Nothing Then
						kintowariTableStandard_ChiHo = kintowariTableStandard
						zeiritsuChiHo = NDec(kintowariTableStandard_ChiHo.Item("Zeiritsu"))
						Exit For
					End If
				Next

				tokyoSpecialZeiritsuList(0) = zeiritsuChiHo
				' For example, a ward rate of 8 and a prefecture rate of 5 give {5, 3}. If no
				' non-ward row is found, element 1 holds the whole ward rate.
				tokyoSpecialZeiritsuList(1) = zeiritsuTokuBetsuKu - zeiritsuChiHo
			End If

			Return tokyoSpecialZeiritsuList

		End Function

#End Region

#End Region

	End Class
End Namespace
