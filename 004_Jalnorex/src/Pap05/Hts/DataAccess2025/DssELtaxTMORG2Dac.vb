' Maps the M_DssELtaxTMORG2 table through the DacBase helpers as one table-wide set, with no
' filter on reads or deletes. SelectInfo runs SelectSQL with an empty parameter collection and
' returns every row, DeleteInfo removes every row, and InsertInfo writes each row of a DataSet's
' M_DssELtaxTMORG2 table. SelectInfo and DeleteInfo accept the JimushoID and NaibuID arguments
' that IHtsDac requires but do not use them. Each call goes through the caller's con and trans
' when con is given, and through the connectionless overload otherwise.
Namespace Pap05.Hts.DataAccess2025

	<Framework.Library.Attribute.ClassVersionAttribute("11.3.0")> Public Class DssELtaxTMORG2Dac
		Inherits Framework.DataAccess.DacBase
		Implements IHtsDac

		Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
			Get
				Return "DssELtaxTMORG2Data"
			End Get
		End Property

		''' <summary>
		''' No parameter is added because SelectSQL contains none. The rows arrive in the DataSet
		''' with one M_DssELtaxTMORG2 table built by GetDssELtaxTMORG2.
		''' </summary>
		Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

			Dim prmc As Framework.DataAccess.DacBase.ParameterCollection

			Dim q As String = SelectSQL()
			prmc = New Framework.DataAccess.DacBase.ParameterCollection

			If con Is Nothing Then
				Return ExecSelect(q, prmc, AddressOf GetDssELtaxTMORG2, DataVersion)
			Else
				Return ExecSelect(con, trans, q, prmc, AddressOf GetDssELtaxTMORG2, DataVersion)
			End If
		End Function
		'データテーブルの取得
		Private Function GetDssELtaxTMORG2() As DataSet
			Dim wDs As DataSet = New DataSet
			wDs.Tables.Add("M_DssELtaxTMORG2")

			Return wDs
		End Function

		'データの挿入
		Public Function InsertInfo(ByVal ds As DataSet,
															 Optional ByVal con As SqlClient.SqlConnection = Nothing,
															 Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
															 Optional ByVal DataVersion As Integer = 0,
															 Optional ByVal UserId As String = "") As Integer Implements IHtsDac.InsertInfo

			' One parameter collection and one SQL text are built once and reused for every row of
			' the input table.
			Dim prmc As New Framework.DataAccess.DacBase.ParameterCollection
			Dim sql As New System.Text.StringBuilder

			' The column list and the VALUES list name the same 21 fields in the same order.
			' Adding a column means extending both lists, adding its parameter below and setting
			' its value in the loop.
			sql.Append("INSERT INTO M_DssELtaxTMORG2 ")
			sql.Append(" (")
			sql.Append(" ChihoKokyoCode")
			sql.Append(" ,ZeimuJimushoCode")
			sql.Append(" ,ShozokuCode")
			sql.Append(" ,YukoKigenFrom")
			sql.Append(" ,YukoKigenTo")
			sql.Append(" ,ORGKbn")
			sql.Append(" ,ORG2Name")
			sql.Append(" ,ORG2NameKana")
			sql.Append(" ,ORGName1")
			sql.Append(" ,ORGName2")
			sql.Append(" ,ORGName")
			sql.Append(" ,ZipCode")
			sql.Append(" ,Address")
			sql.Append(" ,Tel")
			sql.Append(" ,ORG3Name")
			sql.Append(" ,RptFlg")
			sql.Append(" ,UpdateDay")
			sql.Append(" ,DeleteFlg")
			sql.Append(" ,RowVersion")
			sql.Append(" ,LastUpdateUserID")
			sql.Append(" ,LastUpdateTime")
			sql.Append(" ) VALUES (")
			sql.Append(" @ChihoKokyoCode")
			sql.Append(" ,@ZeimuJimushoCode")
			sql.Append(" ,@ShozokuCode")
			sql.Append(" ,@YukoKigenFrom")
			sql.Append(" ,@YukoKigenTo")
			sql.Append(" ,@ORGKbn")
			sql.Append(" ,@ORG2Name")
			sql.Append(" ,@ORG2NameKana")
			sql.Append(" ,@ORGName1")
			sql.Append(" ,@ORGName2")
			sql.Append(" ,@ORGName")
			sql.Append(" ,@ZipCode")
			sql.Append(" ,@Address")
			sql.Append(" ,@Tel")
			sql.Append(" ,@ORG3Name")
			sql.Append(" ,@RptFlg")
			sql.Append(" ,@UpdateDay")
			sql.Append(" ,@DeleteFlg")
			sql.Append(" ,@RowVersion")
			sql.Append(" ,@LastUpdateUserID")
			sql.Append(" ,@LastUpdateTime")
			sql.Append(" )")
			Dim q As String = sql.ToString

			' 項目をパラメータに追加
			prmc.Add("@ChihoKokyoCode")
			prmc.Add("@ZeimuJimushoCode")
			prmc.Add("@ShozokuCode")
			prmc.Add("@YukoKigenFrom")
			prmc.Add("@YukoKigenTo")
			prmc.Add("@ORGKbn")
			prmc.Add("@ORG2Name")
			prmc.Add("@ORG2NameKana")
			prmc.Add("@ORGName1")
			prmc.Add("@ORGName2")
			prmc.Add("@ORGName")
			prmc.Add("@ZipCode")
			prmc.Add("@Address")
			prmc.Add("@Tel")
			prmc.Add("@ORG3Name")
			prmc.Add("@RptFlg")
			prmc.Add("@UpdateDay")
			prmc.Add("@DeleteFlg")
			prmc.Add("@RowVersion")
			prmc.Add("@LastUpdateUserID")
			prmc.Add("@LastUpdateTime")

			Dim Cnt As Integer = 0
			' A missing M_DssELtaxTMORG2 table makes the lookup return Nothing and the loop throw,
			' while an empty one makes no insert and returns 0. Every column read here must exist
			' in the row's table, or the indexer throws.
			For Each wR As DataRow In ds.Tables("M_DssELtaxTMORG2").Rows
				prmc("@ChihoKokyoCode").Value = wR("ChihoKokyoCode")
				prmc("@ZeimuJimushoCode").Value = wR("ZeimuJimushoCode")
				prmc("@ShozokuCode").Value = wR("ShozokuCode")
				prmc("@YukoKigenFrom").Value = wR("YukoKigenFrom")
				prmc("@YukoKigenTo").Value = wR("YukoKigenTo")
				prmc("@ORGKbn").Value = wR("ORGKbn")
				prmc("@ORG2Name").Value = wR("ORG2Name")
				prmc("@ORG2NameKana").Value = wR("ORG2NameKana")
				prmc("@ORGName1").Value = wR("ORGName1")
				prmc("@ORGName2").Value = wR("ORGName2")
				prmc("@ORGName").Value = wR("ORGName")
				prmc("@ZipCode").Value = wR("ZipCode")
				prmc("@Address").Value = wR("Address")
				prmc("@Tel").Value = wR("Tel")
				prmc("@ORG3Name").Value = wR("ORG3Name")
				prmc("@RptFlg").Value = wR("RptFlg")
				prmc("@UpdateDay").Value = wR("UpdateDay")
				prmc("@DeleteFlg").Value = wR("DeleteFlg")
				' RowVersion is passed on from the row like the other data columns, and only the
				' audit pair below is set independently of the row.
				prmc("@RowVersion").Value = wR("RowVersion")
				' LastUpdateUserID comes from UserId, which is an empty string when omitted.
				' LastUpdateTime comes from Now(), read anew for each row.
				prmc("@LastUpdateUserID").Value = UserId
				prmc("@LastUpdateTime").Value = Now()

				If con Is Nothing Then
					Cnt += ExecInsert(q, prmc, DataVersion)
				Else
					Cnt += ExecInsert(con, trans, q, prmc, DataVersion)
				End If
			Next

			' The return value adds up the ExecInsert results, so 1 from each of four rows gives
			' 4.
			Return Cnt

		End Function

		''' <summary>
		''' With no WHERE clause and an empty parameter collection, this clears the whole table
		''' regardless of JimushoID and NaibuID.
		''' </summary>
		Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
			Dim q As String = ""
			Dim prmc As New Framework.DataAccess.DacBase.ParameterCollection

			q += "DELETE FROM M_DssELtaxTMORG2 "

			If con Is Nothing Then
				Return ExecDelete(q, prmc, DataVersion)
			Else
				Return ExecDelete(con, trans, q, prmc, DataVersion)
			End If
		End Function

		''' <summary>
		''' Rows come back sorted by ChihoKokyoCode and, within one ChihoKokyoCode, by
		''' ZeimuJimushoCode. Rows that tie on both keys have no defined order.
		''' </summary>
		Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
			Dim sql As New System.Text.StringBuilder
			sql.Append(" SELECT ChihoKokyoCode")
			sql.Append(" ,ZeimuJimushoCode")
			sql.Append(" ,ShozokuCode")
			sql.Append(" ,YukoKigenFrom")
			sql.Append(" ,YukoKigenTo")
			sql.Append(" ,ORGKbn")
			sql.Append(" ,ORG2Name")
			sql.Append(" ,ORG2NameKana")
			sql.Append(" ,ORGName1")
			sql.Append(" ,ORGName2")
			sql.Append(" ,ORGName")
			sql.Append(" ,ZipCode")
			sql.Append(" ,Address")
			sql.Append(" ,Tel")
			sql.Append(" ,ORG3Name")
			sql.Append(" ,RptFlg")
			sql.Append(" ,UpdateDay")
			sql.Append(" ,DeleteFlg")
			sql.Append(" ,RowVersion")
			sql.Append(" ,LastUpdateUserID")
			sql.Append(" ,LastUpdateTime")
			sql.Append(" FROM  M_DssELtaxTMORG2 ")
			sql.Append(" ORDER BY ChihoKokyoCode,ZeimuJimushoCode ")


			Return sql.ToString
		End Function

	End Class

End Namespace
