' Maps the M_DssELtaxChihoKokyo table through the DacBase helpers, scoping reads and deletes to
' one JimushoID. SelectInfo binds @JimushoID to the query from SelectSQL, and DeleteInfo uses the
' same condition, so DeleteInfo removes exactly the rows SelectInfo returns for that JimushoID.
' InsertInfo writes each row of a DataSet's M_DssELtaxChihoKokyo table, using the caller's con and
' trans when con is given.
Namespace Pap05.Hts.DataAccess2025
	''' <summary>
	''' 保険・右側：地方公共団体Ｍ
	''' </summary>
	<Framework.Library.Attribute.ClassVersionAttribute("11.3.0")> Public Class DssELtaxChihoKokyoDac
		Inherits Framework.DataAccess.DacBase
		Implements IHtsDac

		Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
			Get
				Return "DssELtaxChihoKokyoData"
			End Get
		End Property

		Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo
			Dim prmc As Framework.DataAccess.DacBase.ParameterCollection

			Dim q As String = SelectSQL()
			prmc = New Framework.DataAccess.DacBase.ParameterCollection
			prmc.Add("@JimushoID", JimushoID)
			If con Is Nothing Then
				Return ExecSelect(q, prmc, AddressOf GetDssELtaxChihoKokyo, DataVersion)
			Else
				Return ExecSelect(con, trans, q, prmc, AddressOf GetDssELtaxChihoKokyo, DataVersion)
			End If

		End Function
		'データテーブルの取得
		Private Function GetDssELtaxChihoKokyo() As DataSet
			Dim wDs As DataSet = New DataSet
			wDs.Tables.Add("M_DssELtaxChihoKokyo")

			Return wDs
		End Function

		'データの挿入
		Public Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserId As String = "") As Integer Implements IHtsDac.InsertInfo
			Dim q As String = ""
			Dim prmc As New Framework.DataAccess.DacBase.ParameterCollection

			q += "INSERT INTO M_DssELtaxChihoKokyo "
			q += "   ( JimushoID, ChihoKokyoCode, TodofukenCode, "
			q += "ShikuchosonName, LastUpdateUserID, LastUpdateTime) "
			q += "VALUES    ( @JimushoID, @ChihoKokyoCode, @TodofukenCode, "
			q += "@ShikuchosonName, @LastUpdateUserID, @LastUpdateTime) "

			' Parameters start without values and are refilled for each row, so each name here has
			' to match the VALUES list and the lookups in the loop.
			prmc.Add("@JimushoID")
			prmc.Add("@ChihoKokyoCode")
			prmc.Add("@TodofukenCode")
			prmc.Add("@ShikuchosonName")
			prmc.Add("@LastUpdateUserID")
			prmc.Add("@LastUpdateTime")

			Dim Cnt As Integer = 0
			For Each wR As DataRow In ds.Tables("M_DssELtaxChihoKokyo").Rows
				' JimushoID is taken from the row, not from an argument, so one call can insert
				' rows for several JimushoID values. The audit columns come from UserId and Now()
				' instead.
				prmc("@JimushoID").Value = wR("JimushoID")
				prmc("@ChihoKokyoCode").Value = wR("ChihoKokyoCode")
				prmc("@TodofukenCode").Value = wR("TodofukenCode")
				prmc("@ShikuchosonName").Value = wR("ShikuchosonName")
				prmc("@LastUpdateUserID").Value = UserId
				prmc("@LastUpdateTime").Value = Now()

				If con Is Nothing Then
					Cnt += ExecInsert(q, prmc, DataVersion)
				Else
					Cnt += ExecInsert(con, trans, q, prmc, DataVersion)
				End If
			Next

			' Sum of the ExecInsert results for all rows, or 0 when the table has no rows.
			Return Cnt
		End Function

		Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
			Dim q As String = ""
			Dim prmc As New Framework.DataAccess.DacBase.ParameterCollection

			q += "DELETE FROM M_DssELtaxChihoKokyo "
			q += "WHERE (JimushoID = @JimushoID) "

			prmc.Add("@JimushoID", JimushoID)

			If con Is Nothing Then
				Return ExecDelete(q, prmc, DataVersion)
			Else
				Return ExecDelete(con, trans, q, prmc, DataVersion)
			End If
		End Function

		Public Function SelectSQL() As String Implements IHtsDac.SelectSQL

			Dim ret As String = ""
			ret += "SELECT JimushoID, ChihoKokyoCode, TodofukenCode, "
			ret += "ShikuchosonName, RowVersion, LastUpdateUserID, LastUpdateTime "
			ret += "FROM  M_DssELtaxChihoKokyo "
			' Any caller running this text must bind @JimushoID, as SelectInfo does.
			ret += "WHERE (JimushoID = @JimushoID)  "
			ret += "ORDER BY ChihoKokyoCode"

			Return ret
		End Function
	End Class

End Namespace
