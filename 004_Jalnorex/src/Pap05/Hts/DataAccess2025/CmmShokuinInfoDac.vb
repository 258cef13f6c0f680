' Reads, bulk-inserts and deletes M_CmmShokuinInfo rows, scoped by JimushoID, through the DacBase
' helpers. SelectInfo binds @JimushoID and runs the text from SelectSQL, whose WHERE clause names
' the same parameter, and passes GetCmmShokuinInfo as the factory for the DataSet to fill.
' DeleteInfo clears one JimushoID in the same way. InsertInfo writes every row of the
' M_CmmShokuinInfo table in a supplied DataSet, taking JimushoID from each row rather than from an
' argument. Each public method forwards an optional connection and transaction or, when none is
' given, uses the overload without them.
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025
	<ClassVersion("11.3.0")> Public Class CmmShokuinInfoDac
		Inherits DacBase
		Implements IHtsDac
		
		Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements IHtsDac.SelectInfo
			Dim sSQL As String
			Dim oParamList As ParameterCollection

			sSQL = SelectSQL()
			oParamList = New ParameterCollection
			' This name must match @JimushoID in SelectSQL. NaibuID is not used, so every
			' ShokuinNumber of that JimushoID comes back.
			oParamList.Add("@JimushoID", JimushoID)
			If con Is Nothing Then
				Return ExecSelect(sSQL, oParamList,  New GetDataSet(AddressOf GetCmmShokuinInfo), DataVersion)
			Else
				Return ExecSelect(con, trans, sSQL, oParamList,  New GetDataSet(AddressOf GetCmmShokuinInfo), DataVersion)
			End If
		End Function
		Private Function GetCmmShokuinInfo() As DataSet
			Dim ds As New DataSet()


			ds.Tables.Add("M_CmmShokuinInfo")


			Return ds
		End Function

		Public Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo
			Dim oParamList As New ParameterCollection
			Dim sbSQL As New System.Text.StringBuilder   'CHANGE_2023_12_22 EUC Start
			sbSQL.Append("INSERT INTO M_CmmShokuinInfo ")
			sbSQL.Append("   ( JimushoID, ShokuinNumber, ")
			sbSQL.Append("UserID, ZeirishiKbn, ShokuinName, BirthDay, Seibetsu, ZipCode, Address, Tel, KeitaiTel, MailAddress, ")
			'2017.3 共通マスタ開発（追加項目）
			sbSQL.Append("SaiyoDate, TaishokuDate, Tekiyo, LastUpdateUserID, LastUpdateTime) ")
			sbSQL.Append("VALUES    ( @JimushoID, @ShokuinNumber, ")
			sbSQL.Append("@UserID, @ZeirishiKbn, @ShokuinName, @BirthDay, @Seibetsu, @ZipCode, @Address, @Tel, @KeitaiTel, @MailAddress, ")
			sbSQL.Append("@SaiyoDate, @TaishokuDate, @Tekiyo, @LastUpdateUserID, @LastUpdateTime) ")
			' The statement is fixed once. The seventeen parameters below are created once and
			' refilled for each row, so the column list, the VALUES list and the Add calls must
			' stay in step.
			Dim sSQL As String = sbSQL.ToString
			'CHANGE_2023_12_22 EUC End
			oParamList.Add("@JimushoID")
			oParamList.Add("@ShokuinNumber")
			oParamList.Add("@UserID")
			oParamList.Add("@ZeirishiKbn")
			oParamList.Add("@ShokuinName")
			oParamList.Add("@BirthDay")
			oParamList.Add("@Seibetsu")
			oParamList.Add("@ZipCode")
			oParamList.Add("@Address")
			oParamList.Add("@Tel")
			oParamList.Add("@KeitaiTel")
			oParamList.Add("@MailAddress")
			oParamList.Add("@SaiyoDate")
			oParamList.Add("@TaishokuDate")
			oParamList.Add("@Tekiyo")
			oParamList.Add("@LastUpdateUserID")
			oParamList.Add("@LastUpdateTime")
			' The result sums ExecInsert's return for each row and is 0 for an empty table; for
			' example, four rows that each return 1 give 4.
			InsertInfo = 0
			Dim dr As DataRow
			For Each dr In ds.Tables("M_CmmShokuinInfo").Rows
				oParamList("@JimushoID").Value = dr("JimushoID")
				oParamList("@ShokuinNumber").Value = dr("ShokuinNumber")
				' @UserID takes the row's own UserID column, which is separate from the UserID
				' argument stamped into LastUpdateUserID below.
				oParamList("@UserID").Value = dr("UserID")
				oParamList("@ZeirishiKbn").Value = dr("ZeirishiKbn")
				oParamList("@ShokuinName").Value = dr("ShokuinName")
				oParamList("@BirthDay").Value = dr("BirthDay")
				oParamList("@Seibetsu").Value = dr("Seibetsu")
				oParamList("@ZipCode").Value = dr("ZipCode")
				oParamList("@Address").Value = dr("Address")
				oParamList("@Tel").Value = dr("Tel")
				oParamList("@KeitaiTel").Value = dr("KeitaiTel")
				oParamList("@MailAddress").Value = dr("MailAddress")
				oParamList("@SaiyoDate").Value = dr("SaiyoDate")
				oParamList("@TaishokuDate").Value = dr("TaishokuDate")
				oParamList("@Tekiyo").Value = dr("Tekiyo")
				oParamList("@LastUpdateUserID").Value = UserID
				' Now is read for each row, so rows inserted in one call can carry slightly
				' different LastUpdateTime values.
				oParamList("@LastUpdateTime").Value = Now
				If con Is Nothing Then
					InsertInfo += ExecInsert(sSQL, oParamList, DataVersion)
				Else
					InsertInfo += ExecInsert(con, trans, sSQL, oParamList, DataVersion)
				End If
			Next
		End Function
		Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
			Dim sSQL As String = ""
			Dim oParamList As New ParameterCollection
			sSQL += "DELETE FROM M_CmmShokuinInfo "
			' Only rows of the given JimushoID are removed; NaibuID is ignored.
			sSQL += "WHERE (JimushoID = @JimushoID)  "
			oParamList.Add("@JimushoID", JimushoID)
			If con Is Nothing Then
				Return ExecDelete(sSQL, oParamList, DataVersion)
			Else
				Return ExecDelete(con, trans, sSQL, oParamList, DataVersion)
			End If
		End Function
		Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
			Dim sSQL As String = ""
			sSQL += "SELECT JimushoID, ShokuinNumber, "
			sSQL += "UserID, ZeirishiKbn, ShokuinName, BirthDay, Seibetsu, ZipCode, Address, Tel, KeitaiTel, MailAddress, "
			'2017.3 共通マスタ開発（追加項目）
			sSQL += "SaiyoDate, TaishokuDate, Tekiyo, RowVersion, LastUpdateUserID, LastUpdateTime "
			sSQL += "FROM  M_CmmShokuinInfo "
			' Callers using this text must bind @JimushoID, as SelectInfo does, or SQL Server
			' rejects the undeclared variable. RowVersion is read here, but InsertInfo never
			' writes it.
			sSQL += "WHERE (JimushoID = @JimushoID)  "
			sSQL += "ORDER BY JimushoID, ShokuinNumber "
			Return sSQL
		End Function
		Public ReadOnly Property TypeDataSetId As String Implements IHtsDac.TypeDataSetId
			Get
				Return "CmmShokuinInfoData"
			End Get
		End Property

	End Class
End Namespace
