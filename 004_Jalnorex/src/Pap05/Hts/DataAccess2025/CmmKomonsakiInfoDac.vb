' Reads, inserts and deletes rows of the M_CmmKomonsakiInfo table, keyed by JimushoID and NaibuID,
' on top of the query helpers inherited from DacBase. Every method accepts an optional connection
' and transaction: when the connection is Nothing, the helper overload that takes no connection is
' used; otherwise both are passed through. SelectInfo gets its query text from SelectSQL, while
' SelectAllFieldInfo and GetKomonsakiId write their SQL inline. InsertInfo builds its statement
' from the DataSet's columns through DacBase helpers, whereas InsertAllFieldInfo concatenates the
' column list itself. All selects fill a DataSet whose single table is created by
' GetCmmKomonsakiInfo.
Imports System.Text
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
	''' <summary> 顧問先基本情報 </summary>
	<ClassVersion("11.3.0")>
	Public Class CmmKomonsakiInfoDac
		Inherits DacBase
		Implements IHtsDac

		' DataSet型ID取得
		ReadOnly Property TypeDataSetId As String Implements IHtsDac.TypeDataSetId
			Get
				' This string matches the CmmKomonsakiInfoData type that SelectSQL instantiates to
				' build its query.
				Return "CmmKomonsakiInfoData"
			End Get
		End Property

		''' <summary>
		''' 顧問先基本情報抽出処理
		''' </summary>
		''' <param name="JimushoID">事務所ID</param>
		''' <param name="NaibuID">内部ID</param>
		''' <param name="con">DBコネクション(省略可:指定した場合はコネクションをオープンしたままにする)</param>
		''' <param name="trans">トランザクションオブジェクト(省略可)</param>
		''' <param name="DataVersion">呼び出し元バージョン</param>
		''' <returns>DataSet</returns>
		Public Function SelectInfo(ByVal JimushoID As String,
                               ByVal NaibuID As Integer,
                               Optional ByVal con As SqlClient.SqlConnection = Nothing,
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                               Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

			Dim sql As String = ""
			Dim prmList As DacBase.ParameterCollection

			' SQL生成,パラメータ取得
			sql = SelectSQL()
			' This collection carries the values. The one built inside SelectSQL holds names only,
			' so @JimushoID and @NaibuID must be spelled the same in both places.
			prmList = New DacBase.ParameterCollection
			prmList.Add("@JimushoID", JimushoID)
			prmList.Add("@NaibuID", NaibuID)

			' SELECT処理実行
			If con Is Nothing Then
				' GetCmmKomonsakiInfo is handed over as a delegate that supplies the empty DataSet
				' the select result goes into.
				Return ExecSelect(sql, prmList, AddressOf GetCmmKomonsakiInfo, DataVersion)
			Else
				Return ExecSelect(con, trans, sql, prmList, AddressOf GetCmmKomonsakiInfo, DataVersion)
			End If

		End Function

		''' <summary>
		''' 顧問先基本情報抽出処理 (テーブル情報の全取得）
		''' </summary>
		''' <param name="JimushoID">事務所ID</param>
		''' <param name="NaibuID">内部ID</param>
		''' <param name="con">DBコネクション(省略可:指定した場合はコネクションをオープンしたままにする)</param>
		''' <param name="trans">トランザクションオブジェクト(省略可)</param>
		''' <param name="DataVersion">呼び出し元バージョン</param>
		''' <returns>DataSet</returns>
		Public Function SelectAllFieldInfo(ByVal JimushoID As String,
										   ByVal NaibuID As Integer,
										   Optional ByVal con As SqlClient.SqlConnection = Nothing,
										   Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
										   Optional ByVal DataVersion As Integer = 0) As DataSet

			' Unlike SelectInfo, this query is written inline and uses SELECT * with no ORDER BY,
			' so the result carries whatever columns the table currently has, in table order.
			Dim prmList As New DacBase.ParameterCollection
			Dim sql As New Text.StringBuilder

			sql.Append("SELECT          * ")
			sql.Append("FROM            M_CmmKomonsakiInfo ")
			sql.Append("WHERE           (JimushoID = @JimushoID) AND (NaibuID = @NaibuID)")

			Dim Sqlstr As String = sql.ToString

			'パラメータ設定
			prmList.Add("@JimushoID", JimushoID)
			prmList.Add("@NaibuID", NaibuID)

			' SELECT処理実行
			If con Is Nothing Then
				Return ExecSelect(Sqlstr, prmList, AddressOf GetCmmKomonsakiInfo, DataVersion)
			Else
				Return ExecSelect(con, trans, Sqlstr, prmList, AddressOf GetCmmKomonsakiInfo, DataVersion)
			End If

		End Function

		''' <summary>
		''' Creates a DataSet with one empty table named M_CmmKomonsakiInfo. Every select in this
		''' class uses it, and the insert methods read their rows from a table of this same name.
		''' </summary>
		Private Function GetCmmKomonsakiInfo() As DataSet

			Dim ds As New DataSet
			ds.Tables.Add("M_CmmKomonsakiInfo")
			Return ds

		End Function

		''' <summary>
		''' 顧問先基本情報挿入処理
		''' </summary>
		''' <param name="ds">更新データを設定したＤｓ</param>
		''' <param name="con">DBコネクション(省略可:指定した場合はコネクションをオープンしたままにする)</param>
		''' <param name="trans">トランザクションオブジェクト(省略可)</param>
		''' <param name="DataVersion">呼び出し元バージョン</param>
		''' <returns>更新データ件数</returns>
		''' <remarks></remarks>
		Public Function InsertInfo(ByVal ds As DataSet,
                               Optional ByVal con As SqlClient.SqlConnection = Nothing,
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                               Optional ByVal DataVersion As Integer = 0,
                               Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

			' 作業用変数
			Dim prmList As New DacBase.ParameterCollection

			Dim sql As New StringBuilder
			'Insert文字列生成
			Dim sqlstr As String
			' The generated text refers to the table as M_CmmKomonsakiInfo%NENDO%, and the replace
			' turns that into the bare table name. If the generated text ever lacks that exact
			' token, the replace does nothing.
			sqlstr = GetInsertSQL(ds, "M_CmmKomonsakiInfo").Replace("M_CmmKomonsakiInfo%NENDO%", "M_CmmKomonsakiInfo")

			'項目情報取得
			Dim cols As ArrayList
			' The entries are parameter names with a leading @, because the value loop below
			' strips the @ to find the matching DataRow column.
			cols = GetColumnInfos(ds, False, "M_CmmKomonsakiInfo")

			'パラメータ名称をリストに追加
			For Each IColumn As String In cols
				' @LASTUPDATETIME is never registered as a parameter. The value loop skips it as
				' well, so it gets neither a parameter nor a value here.
				If IColumn.ToUpper <> "@LASTUPDATETIME" Then
					prmList.Add(IColumn)
				End If
			Next

			Dim rCnt As Integer = 0

			' One parameter collection is reused for every row, and each pass overwrites its
			' values before executing. An empty table runs no statement and returns 0.
			For Each dataRow As DataRow In ds.Tables("M_CmmKomonsakiInfo").Rows

				'Pパラメータに値をセット
				For Each IColumn As String In cols
					' ToUpper makes these checks case-insensitive, so "@LastUpdateUserID" and
					' "@LASTUPDATEUSERID" both match. The user ID comes from the argument, not
					' from the row.
					If IColumn.ToUpper = "@LASTUPDATEUSERID" Then
						prmList(IColumn).Value = UserID
					ElseIf IColumn.ToUpper = "@LASTUPDATETIME" Then
					Else
						' Example: for the parameter "@NaibuID" this reads dataRow("NaibuID"). A
						' parameter with no matching column makes the DataRow indexer throw, which
						' stops the loop partway through.
						prmList(IColumn).Value = dataRow(IColumn.Replace("@", ""))
					End If
				Next

				'実行
				If con Is Nothing Then
					' The per-row counts are summed, so the result is the total number of rows
					' inserted across the loop.
					rCnt += ExecInsert(sqlstr, prmList, DataVersion)
				Else
					rCnt += ExecInsert(con, trans, sqlstr, prmList, DataVersion)
				End If

			Next

			'件数取得
			Return rCnt

		End Function

		''' <summary>
		''' 顧問先基本情報挿入処理 (テーブル情報の全取得）
		''' </summary>
		''' <param name="KomonsakiDataSet">更新データを設定したＤｓ</param>
		''' <param name="con">DBコネクション(省略可:指定した場合はコネクションをオープンしたままにする)</param>
		''' <param name="trans">トランザクションオブジェクト(省略可)</param>
		''' <param name="DataVersion">呼び出し元バージョン</param>
		''' <returns>更新データ件数</returns>
		''' <remarks></remarks>
		Public Function InsertAllFieldInfo(ByVal KomonsakiDataSet As DataSet,
									Optional ByVal con As SqlClient.SqlConnection = Nothing,
									Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
									Optional ByVal DataVersion As Integer = 0) As Integer

			' 関数の戻り値
			InsertAllFieldInfo = 0

			' Unlike InsertInfo, this version takes no UserID. Every column present in the table
			' is inserted with the row's own value, including any last-update columns.
			Dim prmList As New DacBase.ParameterCollection

			'作業用RowVersion削除
			Try
				' RowVersion is dropped from the caller's DataSet itself before the SQL is built,
				' so it stays out of both the column list and the parameters. The empty Catch lets
				' a table without that column pass through.
				KomonsakiDataSet.Tables("M_CmmKomonsakiInfo").Columns.Remove("RowVersion")
			Catch
			End Try

			'SQL文文字列
			Dim sql As String

			' The statement comes out with no spaces around the parentheses, for example "insert
			' M_CmmKomonsakiInfo(JimushoID,NaibuID)values(@JimushoID,@NaibuID)".
			sql = "insert "
			sql &= "M_CmmKomonsakiInfo"
			sql &= "("

			Dim Add As Boolean
			Add = True
			' Add is True only before the first column, so commas go between names and never
			' before the first one or after the last.
			For Each dc As DataColumn In KomonsakiDataSet.Tables("M_CmmKomonsakiInfo").Columns
				If Add = False Then
					sql &= ","
				End If
				sql &= dc.ColumnName
				Add = False
			Next

			sql &= ")"
			sql &= "values"
			sql &= "("

			Add = True
			' This second pass walks the same column order as the first, so each placeholder lines
			' up with its column name. The parameters are registered in the same pass.
			For Each Item As DataColumn In KomonsakiDataSet.Tables("M_CmmKomonsakiInfo").Columns
				If Add = False Then
					sql &= ","
				End If
				sql &= "@" & Item.ColumnName
				Add = False

				'パラメータ情報の追加
				prmList.Add("@" & Item.ColumnName)
			Next

			sql &= ")"

			' Each row overwrites the shared parameter values and then runs the one statement
			' built above. The assignments to the function name accumulate the returned counts.
			For Each Row As DataRow In KomonsakiDataSet.Tables("M_CmmKomonsakiInfo").Rows

				'パラメータに値をセット
				For Each Item As DataColumn In KomonsakiDataSet.Tables("M_CmmKomonsakiInfo").Columns
					prmList("@" & Item.ColumnName).Value = Row(Item.ColumnName)
				Next

				'INSERT処理実行
				If con Is Nothing Then
					InsertAllFieldInfo += ExecInsert(sql, prmList, DataVersion)
				Else
					InsertAllFieldInfo += ExecInsert(con, trans, sql, prmList, DataVersion)
				End If
			Next

		End Function

		''' <summary>
		''' 顧問先基本情報削除処理
		''' </summary>
		''' <param name="JimushoID">事務所ID</param>
		''' <param name="NaibuID">内部ID</param>
		''' <param name="con">DBコネクション(省略可:指定した場合はコネクションをオープンしたままにする)</param>
		''' <param name="trans">トランザクションオブジェクト(省略可)</param>
		''' <param name="DataVersion">呼び出し元バージョン</param>
		''' <returns>削除件数</returns>
		Public Function DeleteInfo(ByVal JimushoID As String,
                               ByVal NaibuID As Integer,
                               Optional ByVal con As SqlClient.SqlConnection = Nothing,
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                               Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

			'SQL文文字列
			Dim sql As String = ""
			' Removes every row for the key pair, not just one. The return value is whatever count
			' ExecDelete reports.
			sql &= "DELETE FROM M_CmmKomonsakiInfo "
			sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

			Dim prmList As New DacBase.ParameterCollection
			prmList.Add("@JimushoID", JimushoID)
			prmList.Add("@NaibuID", NaibuID)

			'SQL実行
			If con Is Nothing Then
				Return ExecDelete(sql, prmList, DataVersion)
			Else
				Return ExecDelete(con, trans, sql, prmList, DataVersion)
			End If

		End Function

		''' <summary>
		''' 最大の顧問先IDを取得
		''' </summary>
		''' <param name="JimushoID">事務所ID</param>
		''' <param name="KomonsakiID">顧問先ID</param>
		''' <param name="con">DBコネクション(省略可:指定した場合はコネクションをオープンしたままにする)</param>
		''' <param name="trans">トランザクションオブジェクト(省略可)</param>
		''' <param name="DataVersion">呼び出し元バージョン</param>
		''' <returns>DataSet</returns>
		Public Function GetKomonsakiId(ByVal JimushoID As String,
											ByVal KomonsakiID As String,
											Optional ByVal con As SqlClient.SqlConnection = Nothing,
											Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
											Optional ByVal DataVersion As Integer = 0) As DataSet

			Dim prmList As New DacBase.ParameterCollection
			Dim sql As New Text.StringBuilder

			' The rows are filtered on KomonsakiID equal to the argument, and that column is
			' returned under the alias MaxKomonsakiId. The result goes into the same empty
			' M_CmmKomonsakiInfo table that the other selects use.
			sql.Append("SELECT          KomonsakiID As MaxKomonsakiId ")
			sql.Append("FROM            M_CmmKomonsakiInfo ")
			sql.Append("WHERE           (JimushoID = @JimushoID) AND (KomonsakiID = @KomonsakiID)")

			Dim Sqlstr As String = sql.ToString

			'パラメータ設定
			prmList.Add("@JimushoID", JimushoID)
			prmList.Add("@KomonsakiID", KomonsakiID)

			' SELECT処理実行
			If con Is Nothing Then
				Return ExecSelect(Sqlstr, prmList, AddressOf GetCmmKomonsakiInfo, DataVersion)
			Else
				Return ExecSelect(con, trans, Sqlstr, prmList, AddressOf GetCmmKomonsakiInfo, DataVersion)
			End If

		End Function

		''' <summary>
		''' レコード抽出用SELECT文字列の取得
		''' </summary>
		Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
			' The parameters here carry names only, presumably for GetSelectSQL to build its WHERE
			' condition. SelectInfo supplies the actual values through its own collection.
			Dim sql As New StringBuilder()
			Dim prmList As New DacBase.ParameterCollection
			prmList.Add("@JimushoID")
			prmList.Add("@NaibuID")
			sql.Append(GetSelectSQL(New CmmKomonsakiInfoData, prmList, "M_CmmKomonsakiInfo"))
			' The ORDER BY is appended straight after whatever text GetSelectSQL returns, with
			' nothing inserted in between.
			sql.Append("ORDER BY JimushoID, NaibuID")
			' This swaps the %NENDO% table token for the bare table name, the same substitution
			' InsertInfo performs on its generated SQL.
			sql.Replace("M_CmmKomonsakiInfo%NENDO%", "M_CmmKomonsakiInfo")

			Return sql.ToString()
		End Function

	End Class
End Namespace
