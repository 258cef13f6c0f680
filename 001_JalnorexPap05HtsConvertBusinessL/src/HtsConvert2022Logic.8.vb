' Converts saved subsidy-form data from layout 1 to layout 2 and provides the table helpers used
' around that conversion. The two row builders each create one new row in the passed target table
' and stamp it with the office ID, internal ID and user ID from the user context. They copy values
' from the first row of a source table only when the client's fiscal-year start is on or after
' 2022/4/1; otherwise they set only the decision flags to False. Another converter edits existing
' rows in place instead of adding one. The remaining helpers add typed columns, drop tables from a
' DataSet, and mark basic-info rows as converted.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library

Partial Public Class HtsConvert2022Logic
	Inherits HtsConvertBase

	''' <summary>
	''' 　雇用調整助成金 1→2
	''' </summary>
	''' <param name="userContext"></param>
	''' <param name="targetTable"></param>
	''' <returns></returns>
	''' <remarks></remarks>
	Private Function ConvertDataHtsB06x31f1From1To2(ByVal userContext As Framework.Data.UserContextData, ByVal targetTable As DataTable,
											 ByVal chohyoKbn As String, ByVal b06x28Table As DataTable, ByVal b06x29Table As DataTable) As DataTable

		' NewRow gives a row with the target table's columns and their default values, but the row
		' is detached until Rows.Add at the end, so every SetValue call below fills a row that is
		' not yet in the table.
		Dim targetRow As DataRow = targetTable.NewRow()

		' 事業所ID
		SetValue(targetRow, "JimushoID", userContext.JimushoID)
		' 内部ID
		SetValue(targetRow, "NaibuID", userContext.Komonsaki.NaibuID)
           SetValue(targetRow, "LastUpdateUserID", userContext.User.UserID)

		' DateValue turns the literal into a Date for the comparison. A fiscal year starting
		' 2022/4/1 or later takes the copy branch; one starting 2022/3/31 only gets the two flags
		' set to False, and its amount columns keep their defaults.
		If DateValue("2022/4/1") <= userContext.Komonsaki.FromJigyoNendo Then

			' Only "1" reads b06x28Table; any other code, including an empty string, reads
			' b06x29Table. Only the chosen table is touched, and its Rows(0) must exist, because
			' an empty table makes the indexer throw IndexOutOfRangeException. Every value comes
			' from that first row, so any later rows are ignored.
			If chohyoKbn = "1" Then
				' 支給対象労働者に係る事後確認
				SetValue(targetRow, "KoyoshaKokunaiKyuyoShiharaiGaku", b06x28Table.Rows(0)("KyuyoGakuKokunaiKyuyoGaku"))
				' The b06x28 source uses different column names than the target (for example
				' ShiharaiGakuKokunaiKyuyoGaku goes to KoyoshaShiharaiGaku), so each mapping is
				' written out pair by pair.
				SetValue(targetRow, "KoyoshaShiharaiGaku", b06x28Table.Rows(0)("ShiharaiGakuKokunaiKyuyoGaku"))
				SetValue(targetRow, "KoyoshaKoyoAnteiJoseikinGaku", b06x28Table.Rows(0)("KoyoJoseiGakuIppanHihokenshaGaku"))

				' 前事業年度と当事業年度との比較等に関する事項　雇用機会確保部分
				SetValue(targetRow, "HikakuKoyoshaJigyoNendoFrom", b06x28Table.Rows(0)("HikakuJigyoNendoFrom"))
				SetValue(targetRow, "HikakuKoyoshaJigyoNendoTo", b06x28Table.Rows(0)("HikakuJigyoNendoTo"))
				SetValue(targetRow, "HikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto", b06x28Table.Rows(0)("HikakuKyuyoGakuKokunaiKyuyoGakuSoto"))
				SetValue(targetRow, "HikakuKoyoshaKokunaiKyuyoShiharaiGaku", b06x28Table.Rows(0)("HikakuKyuyoGakuKokunaiKyuyoGaku"))
				SetValue(targetRow, "HikakuKoyoshaShiharaiGakuSoto", b06x28Table.Rows(0)("HikakuShiharaiGakuKokunaiKyuyoGakuSoto"))
				SetValue(targetRow, "HikakuKoyoshaShiharaiGaku", b06x28Table.Rows(0)("HikakuShiharaiGakuKokunaiKyuyoGaku"))
				SetValue(targetRow, "HikakuKoyoshaKoyoJoseiGakuSoto", b06x28Table.Rows(0)("HikakuKoyoJoseiGakuIppanHihokenshaGakuSoto"))
				SetValue(targetRow, "HikakuKoyoshaKoyoJoseiGaku", b06x28Table.Rows(0)("HikakuKoyoJoseiGakuIppanHihokenshaGaku"))
				' HikakuJigyoTsukisu lands in HikakuKoyoshaZenJigyoTsuki; the month count is
				' renamed, not recalculated.
				SetValue(targetRow, "HikakuKoyoshaZenJigyoTsuki", b06x28Table.Rows(0)("HikakuJigyoTsukisu"))

				' 比較対象労働者一人当たりの算定支給額計算表
				If NullReplace.NBool(b06x28Table.Rows(0)("HikakuKoyoshaKyuyoGakuKbn")) Then
					SetValue(targetRow, "HikakuKoyoshaCalcKyuyoGaku", b06x28Table.Rows(0)("HikakuKoyoshaKyuyoGaku"))
				End If
				' The flag itself is copied unconditionally as the raw source value, so the target
				' keeps the flag even when the amount above was skipped.
				SetValue(targetRow, "HikakuKoyoshaCalcKyuyoGakuKbn", b06x28Table.Rows(0)("HikakuKoyoshaKyuyoGakuKbn"))
				' The adjusted amount comes from the NewKoyosha* pair in the source but goes into
				' the HikakuKoyoshaCalcChosei* pair in the target, under the same flag-gated rule.
				If NullReplace.NBool(b06x28Table.Rows(0)("NewKoyoshaHikakuKyuyoGakuKbn")) Then
					SetValue(targetRow, "HikakuKoyoshaCalcChoseiKyuyoGaku", b06x28Table.Rows(0)("NewKoyoshaHikakuKyuyoGaku"))
				End If
				SetValue(targetRow, "HikakuKoyoshaCalcChoseiKyuyoGakuKbn", b06x28Table.Rows(0)("NewKoyoshaHikakuKyuyoGakuKbn"))

				' 支給決定額による教育訓練及び職業訓練実施状況
				SetValue(targetRow, "HikakuKyoikuJigyoNendoFrom1", b06x28Table.Rows(0)("HikakuKyoikuJigyoNendoFrom1"))
				SetValue(targetRow, "HikakuKyoikuJigyoNendoTo1", b06x28Table.Rows(0)("HikakuKyoikuJigyoNendoTo1"))
				SetValue(targetRow, "HikakuKyoikuKyoikuKunrenhi1", b06x28Table.Rows(0)("HikakuKyoikuKyoikuKunrenhi1"))
				SetValue(targetRow, "HikakuKyoikuJigyoTsukisu1", b06x28Table.Rows(0)("HikakuKyoikuJigyoTsukisu1"))

				SetValue(targetRow, "HikakuKyoikuJigyoNendoFrom2", b06x28Table.Rows(0)("HikakuKyoikuJigyoNendoFrom2"))
				SetValue(targetRow, "HikakuKyoikuJigyoNendoTo2", b06x28Table.Rows(0)("HikakuKyoikuJigyoNendoTo2"))
				SetValue(targetRow, "HikakuKyoikuKyoikuKunrenhi2", b06x28Table.Rows(0)("HikakuKyoikuKyoikuKunrenhi2"))
				SetValue(targetRow, "HikakuKyoikuJigyoTsukisu2", b06x28Table.Rows(0)("HikakuKyoikuJigyoTsukisu2"))

			Else

				' 支給対象労働者に係る事後確認
				SetValue(targetRow, "KoyoshaKokunaiKyuyoShiharaiGaku", b06x29Table.Rows(0)("KoyoshaKokunaiKyuyoShiharaiGaku"))
				SetValue(targetRow, "KoyoshaShiharaiGaku", b06x29Table.Rows(0)("KoyoshaShiharaiGaku"))
				SetValue(targetRow, "KoyoshaKoyoAnteiJoseikinGaku", b06x29Table.Rows(0)("KoyoshaKoyoAnteiJoseikinGaku"))

				' 前事業年度と当事業年度との比較等に関する事項　雇用機会確保部分
				SetValue(targetRow, "HikakuKoyoshaJigyoNendoFrom", b06x29Table.Rows(0)("HikakuKoyoshaJigyoNendoFrom"))
				SetValue(targetRow, "HikakuKoyoshaJigyoNendoTo", b06x29Table.Rows(0)("HikakuKoyoshaJigyoNendoTo"))
				SetValue(targetRow, "HikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto", b06x29Table.Rows(0)("HikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto"))
				SetValue(targetRow, "HikakuKoyoshaKokunaiKyuyoShiharaiGaku", b06x29Table.Rows(0)("HikakuKoyoshaKokunaiKyuyoShiharaiGaku"))
				SetValue(targetRow, "HikakuKoyoshaShiharaiGakuSoto", b06x29Table.Rows(0)("HikakuKoyoshaShiharaiGakuSoto"))
				SetValue(targetRow, "HikakuKoyoshaShiharaiGaku", b06x29Table.Rows(0)("HikakuKoyoshaShiharaiGaku"))

				SetValue(targetRow, "HikakuKoyoshaKoyoJoseiGakuSoto", b06x29Table.Rows(0)("HikakuKoyoshaKoyoJoseiGakuSoto"))
				SetValue(targetRow, "HikakuKoyoshaKoyoJoseiGaku", b06x29Table.Rows(0)("HikakuKoyoshaKoyoJoseiGaku"))
				SetValue(targetRow, "HikakuKoyoshaZenJigyoTsuki", b06x29Table.Rows(0)("HikakuKoyoshaZenJigyoTsuki"))

				 ' 比較対象労働者一人当たりの算定支給額計算表
				If NullReplace.NBool(b06x29Table.Rows(0)("HikakuKoyoshaCalcKyuyoGakuKbn")) Then
					SetValue(targetRow, "HikakuKoyoshaCalcKyuyoGaku", b06x29Table.Rows(0)("HikakuKoyoshaCalcKyuyoGaku"))
				End If
				SetValue(targetRow, "HikakuKoyoshaCalcKyuyoGakuKbn", b06x29Table.Rows(0)("HikakuKoyoshaCalcKyuyoGakuKbn"))
				If NullReplace.NBool(b06x29Table.Rows(0)("HikakuKoyoshaCalcChoseiKyuyoGakuKbn")) Then
					SetValue(targetRow, "HikakuKoyoshaCalcChoseiKyuyoGaku", b06x29Table.Rows(0)("HikakuKoyoshaCalcChoseiKyuyoGaku"))
				End If
				SetValue(targetRow, "HikakuKoyoshaCalcChoseiKyuyoGakuKbn", b06x29Table.Rows(0)("HikakuKoyoshaCalcChoseiKyuyoGakuKbn"))

				' 支給決定額による教育訓練及び職業訓練実施状況
				SetValue(targetRow, "HikakuKyoikuJigyoNendoFrom1", b06x29Table.Rows(0)("HikakuKyoikuJigyoNendoFrom1"))
				SetValue(targetRow, "HikakuKyoikuJigyoNendoTo1", b06x29Table.Rows(0)("HikakuKyoikuJigyoNendoTo1"))
				SetValue(targetRow, "HikakuKyoikuKyoikuKunrenhi1", b06x29Table.Rows(0)("HikakuKyoikuKyoikuKunrenhi1"))
				SetValue(targetRow, "HikakuKyoikuJigyoTsukisu1", b06x29Table.Rows(0)("HikakuKyoikuJigyoTsukisu1"))

				SetValue(targetRow, "HikakuKyoikuJigyoNendoFrom2", b06x29Table.Rows(0)("HikakuKyoikuJigyoNendoFrom2"))
				SetValue(targetRow, "HikakuKyoikuJigyoNendoTo2", b06x29Table.Rows(0)("HikakuKyoikuJigyoNendoTo2"))
				SetValue(targetRow, "HikakuKyoikuKyoikuKunrenhi2", b06x29Table.Rows(0)("HikakuKyoikuKyoikuKunrenhi2"))
				SetValue(targetRow, "HikakuKyoikuJigyoTsukisu2", b06x29Table.Rows(0)("HikakuKyoikuJigyoTsukisu2"))
			End If
		Else
			' Before 2022/4/1 no source values are read, so neither source table needs rows; only
			' these two flags get an explicit False.
			SetValue(targetRow, "HikakuKoyoshaCalcKyuyoGakuKbn", False)
			SetValue(targetRow, "HikakuKoyoshaCalcChoseiKyuyoGakuKbn", False)
		End If

		' 更新日時
		SetValue(targetRow, "LastUpdateTime", Now)

		' Exactly one row is added per call. The returned table is the same instance that was
		' passed in.
		targetTable.Rows.Add(targetRow)

		Return targetTable

	End Function

	''' <summary>
	''' 　労働移動支援助成金　判定区分 1→2
	''' </summary>
	''' <param name="userContext"></param>
	''' <param name="targetTable"></param>
	''' <returns></returns>
	''' <remarks></remarks>
	Private Function ConvertDataHtsC06From1To2(ByVal userContext As Framework.Data.UserContextData, ByVal targetTable As DataTable) As DataTable

		' Unlike the other converters, this one adds no rows; it overwrites the column on every
		' existing row. An empty table comes back unchanged. Changing cell values during the For
		' Each is allowed because the Rows collection itself is not modified.
		For Each targetRow As DataRow In targetTable.Rows

			SetValue(targetRow, "ChohyoSakuseiAutoHandanKbn", "1")

		Next

		Return targetTable

	End Function

	''' <summary>
	'''　"特定求職者雇用開発助成金　～高年齢者の雇い入れ等支援コースの場合～　"　に関するデータ変換 1→2
	''' </summary>
	''' <param name="userContext"></param>
	''' <param name="targetTable"></param>
	''' <param name="c06x05x06Table"></param>
	''' <returns></returns>
	''' <remarks></remarks>
	Private Function ConvertDataHtsC06x05x06x03From1To2(ByVal userContext As Framework.Data.UserContextData, ByVal targetTable As DataTable,
											 ByVal c06x05x06Table As DataTable) As DataTable

		' The same row-building pattern as the employment-adjustment converter, but with a single
		' source table and no form-code branch.
		Dim targetRow As DataRow = targetTable.NewRow()

		' 事業所ID・内部ID
		SetValue(targetRow, "JimushoID", userContext.JimushoID)
		SetValue(targetRow, "NaibuID", userContext.Komonsaki.NaibuID)
           SetValue(targetRow, "LastUpdateUserID", userContext.User.UserID)

		' 表面 新規項目 ----------------
		SetValue(targetRow, "TekiyoKahiKbn", False)
		' Together with TekiyoKahiKbn above, these flags are set to False for every row whatever
		' the fiscal year, because they have no source column.
		SetValue(targetRow, "KeizokuKoyoshaKyuyoShikyuZokaRateKbn", False)
		SetValue(targetRow, "ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn", False)

		' On or after 2022/4/1, values come from Rows(0) of c06x05x06Table, which must have at
		' least one row. Earlier years read nothing and set only the four Kbn flags to False.
		If DateValue("2022/4/1") <= userContext.Komonsaki.FromJigyoNendo Then
			' 前事業年度と当事業年度の比較等に関する事項
			SetValue(targetRow, "KokunaiKoyoshaKyuyoGaku", c06x05x06Table.Rows(0)("KyuyoGakuKokunaiKyuyoGaku"))
			' Source names are mapped to new target names, for example
			' ShiharaiGakuKokunaiKyuyoGaku becomes KyuyoShiharaiKinGaku and
			' KoyoJoseiGakuIppanHihokenshaGaku becomes KoyoAnteiJoseiKingaku.
			SetValue(targetRow, "KyuyoShiharaiKinGaku", c06x05x06Table.Rows(0)("ShiharaiGakuKokunaiKyuyoGaku"))
			SetValue(targetRow, "KoyoAnteiJoseiKingaku", c06x05x06Table.Rows(0)("KoyoJoseiGakuIppanHihokenshaGaku"))
			SetValue(targetRow, "HikakuJigyoNendoFrom", c06x05x06Table.Rows(0)("HikakuJigyoNendoFrom"))
			SetValue(targetRow, "HikakuJigyoNendoTo", c06x05x06Table.Rows(0)("HikakuJigyoNendoTo"))
			SetValue(targetRow, "HikakuKokunaiKyuyoShikyuGakuSoto", c06x05x06Table.Rows(0)("HikakuKyuyoGakuKokunaiKyuyoGakuSoto"))
			SetValue(targetRow, "HikakuKokunaiKyuyoShikyuGaku", c06x05x06Table.Rows(0)("HikakuKyuyoGakuKokunaiKyuyoGaku"))
			SetValue(targetRow, "HikakuKyuyoShiharaiKinGakuSoto", c06x05x06Table.Rows(0)("HikakuShiharaiGakuKokunaiKyuyoGakuSoto"))
			SetValue(targetRow, "HikakuKyuyoShiharaiKinGaku", c06x05x06Table.Rows(0)("HikakuShiharaiGakuKokunaiKyuyoGaku"))
			SetValue(targetRow, "HikakuKoyoAnteiJoseiKingakuSoto", c06x05x06Table.Rows(0)("HikakuKoyoJoseiGakuIppanHihokenshaGakuSoto"))
			SetValue(targetRow, "HikakuKoyoAnteiJoseiKingaku", c06x05x06Table.Rows(0)("HikakuKoyoJoseiGakuIppanHihokenshaGaku"))
			SetValue(targetRow, "HikakuJigyoTsukisu", c06x05x06Table.Rows(0)("HikakuJigyoTsukisu"))

			' 比較対象労働者（あらかじめ雇用保険の被保険者となっている者） 1.基本給等の金額による決定項目
			If NullReplace.NBool(c06x05x06Table.Rows(0)("HikakuKoyoshaKyuyoGakuKbn")) Then
				SetValue(targetRow, "HikakuKoyoshaKyuyoGaku", c06x05x06Table.Rows(0)("HikakuKoyoshaKyuyoGaku"))
			End If
			' The flag is copied unconditionally, while the amount before it is copied only when
			' NBool of the flag is True.
			SetValue(targetRow, "HikakuKoyoshaKyuyoGakuKbn", c06x05x06Table.Rows(0)("HikakuKoyoshaKyuyoGakuKbn"))
			' 比較対象労働者（あらかじめ雇用保険の被保険者となっている者） 2.調整基本給等の金額による決定項目
			If NullReplace.NBool(c06x05x06Table.Rows(0)("NewKoyoshaHikakuKyuyoGakuKbn")) Then
				' The NewKoyosha* source pair is renamed to KeizokuKoyosha* in the target.
				SetValue(targetRow, "KeizokuKoyoshaHikakuKyuyoGaku", c06x05x06Table.Rows(0)("NewKoyoshaHikakuKyuyoGaku"))
			End If
			SetValue(targetRow, "KeizokuKoyoshaHikakuKyuyoGakuKbn", c06x05x06Table.Rows(0)("NewKoyoshaHikakuKyuyoGakuKbn"))

			' 受給資格の確認通知書により認定される高年齢者課税所得額
			SetValue(targetRow, "HikazeiShotokukazeiJigyogaku", c06x05x06Table.Rows(0)("HikazeiShotokukazeiJigyogaku"))
			SetValue(targetRow, "HikazeiShunyukazeiJigyogaku", c06x05x06Table.Rows(0)("HikazeiShunyukazeiJigyogaku"))
			' The deduction amount follows the same flag-gated rule, while the two taxable amounts
			' above it are always copied.
			If NullReplace.NBool(c06x05x06Table.Rows(0)("HikazeiKojogakuKbn")) Then
				SetValue(targetRow, "HikazeiKojogaku", c06x05x06Table.Rows(0)("HikazeiKojogaku"))
			End If
			SetValue(targetRow, "HikazeiKojogakuKbn", c06x05x06Table.Rows(0)("HikazeiKojogakuKbn"))
			' 受給資格の確認通知書により認定される高年齢者課税所得額　特例法施行前 新規
			SetValue(targetRow, "HikazeiShotokukazeiJyugyoshasu", c06x05x06Table.Rows(0)("HikazeiShotokukazeiJyugyoshasu"))
			SetValue(targetRow, "HikazeiShunyukazeiJyugyoshasu", c06x05x06Table.Rows(0)("HikazeiShunyukazeiJyugyoshasu"))
			SetValue(targetRow, "HikazeiJyugyoshasu", c06x05x06Table.Rows(0)("HikazeiJyugyoshasu"))
			' This is the last flag-gated pair; its amount is skipped unless FukakachiKojogakuKbn
			' is True, and the flag is still copied.
			If NullReplace.NBool(c06x05x06Table.Rows(0)("FukakachiKojogakuKbn")) Then
				SetValue(targetRow, "FukakachiKojogaku", c06x05x06Table.Rows(0)("FukakachiKojogaku"))
			End If
			SetValue(targetRow, "FukakachiKojogakuKbn", c06x05x06Table.Rows(0)("FukakachiKojogakuKbn"))
		Else
			' 前事業年度と当事業年度の比較等に関する事項
			SetValue(targetRow, "HikakuKoyoshaKyuyoGakuKbn", False)
			' 比較対象労働者（あらかじめ雇用保険の被保険者となっている者） 2.調整基本給等の金額による決定項目
			SetValue(targetRow, "KeizokuKoyoshaHikakuKyuyoGakuKbn", False)
			' 受給資格の確認通知書により認定される高年齢者課税所得額
			SetValue(targetRow, "HikazeiKojogakuKbn", False)
			' 受給資格の確認通知書により認定される高年齢者課税所得額　特例法施行前 新規
			SetValue(targetRow, "FukakachiKojogakuKbn", False)
		End If

		' 更新日時
		SetValue(targetRow, "LastUpdateTime", Now)

		' This appends the single new row and returns the same table instance the caller passed
		' in.
		targetTable.Rows.Add(targetRow)

		Return targetTable
	End Function

	''' <summary>
	''' テーブルに列を追加する。
	''' </summary>
	''' <param name="targetTable"></param>
	''' <param name="addColumnInfo">追加する列情報　キー：列名、値：データ型</param>
	''' <returns></returns>
	''' <remarks></remarks>
	Private Function AddColumn(ByVal targetTable As DataTable, ByVal addColumnInfo As Dictionary(Of String, String)) As DataTable

		' Each value must be a type name that Type.GetType can resolve, such as "System.String". A
		' key that matches an existing column name raises DuplicateNameException from the column
		' collection.
		For Each c As KeyValuePair(Of String, String) In addColumnInfo
			targetTable.Columns.Add(c.Key, Type.GetType(c.Value))
		Next

		Return targetTable
	End Function

	''' <summary>
	''' データセットからテーブルを削除する。
	''' </summary>
	''' <param name="targetDs">データセット</param>
	''' <param name="deleteTableNameList">削除するテーブル名称一覧</param>
	''' <remarks></remarks>
	Private Sub RemoveTable(ByVal targetDs As DataSet, ByVal deleteTableNameList() As String)

		' Names are removed in array order. A name missing from the DataSet makes Remove throw
		' ArgumentException, and any tables removed before that point stay removed.
		For Each deleteTableName As String In deleteTableNameList
			targetDs.Tables.Remove(deleteTableName)
		Next

	End Sub

	''' <summary>
	''' 変換済フラグを更新する
	''' </summary>
	''' <param name="userContext">接続時のユーザーコンテキスト</param>
	''' <param name="convertKbn">変換区分</param>
	''' <param name="convertedData">変換済みデータセット</param>
	Private Sub UpdateConvertFlg(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, ByVal convertedData As DataSet)

		' The DataSet must contain a table named M_HtsBasicInfo2022. Every row in it gets
		' ConvertFlg set to True, whatever its current value.
		For Each dr As DataRow In convertedData.Tables("M_HtsBasicInfo2022").Rows
			'変換済フラグにTrueを設定
			SetValue(dr, "ConvertFlg", True)
		Next

	End Sub

End Class
