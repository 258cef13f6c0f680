' Reads, bulk-inserts and clears the M_CmmShakaihokenJimusho table through the DacBase helpers.
' SelectInfo executes the text built by SelectSQL and passes GetCmmShakaihokenJimusho as a
' delegate that supplies the empty DataSet to fill. InsertInfo later reads rows from a table of
' that same name. Each public method chooses between two base-class overloads: without a
' connection it calls the one that takes none, otherwise it forwards the connection and
' transaction unchanged.
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025
	<ClassVersion("11.3.0")> Public Class CmmShakaihokenJimushoDac
		Inherits DacBase
		Implements IHtsDac
		
		Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements IHtsDac.SelectInfo
			Dim sSQL As String
			Dim oParamList As ParameterCollection

			sSQL = SelectSQL()
			oParamList = New ParameterCollection
			' The arguments are not used and no parameters are added, so every row of the table is
			' returned, in the order SelectSQL states.
			If con Is Nothing Then
				Return ExecSelect(sSQL, oParamList,  New GetDataSet(AddressOf GetCmmShakaihokenJimusho), DataVersion)
			Else
				Return ExecSelect(con, trans, sSQL, oParamList,  New GetDataSet(AddressOf GetCmmShakaihokenJimusho), DataVersion)
			End If
		End Function
		Private Function GetCmmShakaihokenJimusho() As DataSet
			Dim ds As New DataSet()


			ds.Tables.Add("M_CmmShakaihokenJimusho")


			Return ds
		End Function
		Public Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo
			Dim oParamList As New ParameterCollection
			Dim sSQL As String = ""
			sSQL += "INSERT INTO M_CmmShakaihokenJimusho "
			sSQL += "   ( Todofuken, ShakaiHokenJimushoName, "
			sSQL += "ShakaiHokenJimushoCode, ZipCode, Address, Tel, LastUpdateUserID, LastUpdateTime) "
			sSQL += "VALUES    ( @Todofuken, @ShakaiHokenJimushoName, "
			sSQL += "@ShakaiHokenJimushoCode, @ZipCode, @Address, @Tel, @LastUpdateUserID, @LastUpdateTime) "
			oParamList.Add("@Todofuken")
			oParamList.Add("@ShakaiHokenJimushoName")
			oParamList.Add("@ShakaiHokenJimushoCode")
			oParamList.Add("@ZipCode")
			oParamList.Add("@Address")
			oParamList.Add("@Tel")
			oParamList.Add("@LastUpdateUserID")
			oParamList.Add("@LastUpdateTime")
			' Returns the running total of ExecInsert results, which is 0 when the table holds no
			' rows. If the DataSet has no M_CmmShakaihokenJimusho table, the lookup returns
			' Nothing and reading Rows throws.
			InsertInfo = 0
			Dim dr As DataRow
			For Each dr In ds.Tables("M_CmmShakaihokenJimusho").Rows
				oParamList("@Todofuken").Value = dr("Todofuken")
				oParamList("@ShakaiHokenJimushoName").Value = dr("ShakaiHokenJimushoName")
				oParamList("@ShakaiHokenJimushoCode").Value = dr("ShakaiHokenJimushoCode")
				oParamList("@ZipCode").Value = dr("ZipCode")
				oParamList("@Address").Value = dr("Address")
				oParamList("@Tel").Value = dr("Tel")
				' The audit columns come from the method, not the row. The same UserID is written
				' on every row, while Now is read again for each row, so timestamps can differ
				' slightly within one call.
				oParamList("@LastUpdateUserID").Value = UserID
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
			' Without a WHERE clause this clears the whole table, regardless of JimushoID and
			' NaibuID.
			sSQL += "DELETE FROM M_CmmShakaihokenJimusho "
			If con Is Nothing Then
				Return ExecDelete(sSQL, oParamList, DataVersion)
			Else
				Return ExecDelete(con, trans, sSQL, oParamList, DataVersion)
			End If
		End Function
		Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
			Dim sSQL As String = ""
			sSQL += "SELECT Todofuken, ShakaiHokenJimushoName, "
			sSQL += "ShakaiHokenJimushoCode, ZipCode, Address, Tel, RowVersion, LastUpdateUserID, LastUpdateTime "
			sSQL += "FROM  M_CmmShakaihokenJimusho "
			sSQL += "ORDER BY Todofuken, ShakaiHokenJimushoName " 
			Return sSQL
		End Function
		Public ReadOnly Property TypeDataSetId As String Implements IHtsDac.TypeDataSetId
			Get
				Return "CmmShakaihokenJimushoData"
			End Get
		End Property
	End Class
End Namespace
