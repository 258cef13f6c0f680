' Reads, bulk-inserts and clears the M_CmmShikuchosonYakuba table through the DacBase helpers.
' SelectInfo executes the text from SelectSQL and passes GetCmmShikuchosonYakuba as a delegate
' that supplies the empty DataSet to fill. InsertInfo walks the rows of a table with that same
' name. Each public method calls the base-class overload without a connection when none is given;
' otherwise it forwards the caller's connection and transaction.
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025
	<ClassVersion("11.3.0")> Public Class CmmShikuchosonYakubaDac
		Inherits DacBase
		Implements IHtsDac
		
		Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements IHtsDac.SelectInfo
			Dim sSQL As String
			Dim oParamList As ParameterCollection

			sSQL = SelectSQL()
			oParamList = New ParameterCollection
			If con Is Nothing Then
				Return ExecSelect(sSQL, oParamList,  New GetDataSet(AddressOf GetCmmShikuchosonYakuba), DataVersion)
			Else
				Return ExecSelect(con, trans, sSQL, oParamList,  New GetDataSet(AddressOf GetCmmShikuchosonYakuba), DataVersion)
			End If
		End Function
		Private Function GetCmmShikuchosonYakuba() As DataSet
			Dim ds As New DataSet()


			ds.Tables.Add("M_CmmShikuchosonYakuba")


			Return ds
		End Function
		Public Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo
			Dim oParamList As New ParameterCollection
			Dim sSQL As String = ""
			sSQL += "INSERT INTO M_CmmShikuchosonYakuba "
			sSQL += "   ( Todofuken, ShikuchosonYakubaName, "
			sSQL += "ShikuchosonYakubaCode, ZipCode, Address, Tel, LastUpdateUserID, LastUpdateTime) "
			sSQL += "VALUES    ( @Todofuken, @ShikuchosonYakubaName, "
			sSQL += "@ShikuchosonYakubaCode, @ZipCode, @Address, @Tel, @LastUpdateUserID, @LastUpdateTime) "
			oParamList.Add("@Todofuken")
			oParamList.Add("@ShikuchosonYakubaName")
			oParamList.Add("@ShikuchosonYakubaCode")
			oParamList.Add("@ZipCode")
			oParamList.Add("@Address")
			oParamList.Add("@Tel")
			oParamList.Add("@LastUpdateUserID")
			oParamList.Add("@LastUpdateTime")
			' The return value adds up the ExecInsert results row by row. With zero rows it stays
			' 0, and two rows that each return 1 give 2.
			InsertInfo = 0
			Dim dr As DataRow
			' If the DataSet has no table by this name, the lookup yields Nothing and reading Rows
			' throws. A row missing any of the six data columns makes the DataRow indexer throw.
			For Each dr In ds.Tables("M_CmmShikuchosonYakuba").Rows
				oParamList("@Todofuken").Value = dr("Todofuken")
				oParamList("@ShikuchosonYakubaName").Value = dr("ShikuchosonYakubaName")
				oParamList("@ShikuchosonYakubaCode").Value = dr("ShikuchosonYakubaCode")
				oParamList("@ZipCode").Value = dr("ZipCode")
				oParamList("@Address").Value = dr("Address")
				oParamList("@Tel").Value = dr("Tel")
				' UserID is stamped identically on every row, whereas Now is taken again on each
				' pass.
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
			' Deletes every row in the table; nothing from the arguments limits it.
			sSQL += "DELETE FROM M_CmmShikuchosonYakuba "
			If con Is Nothing Then
				Return ExecDelete(sSQL, oParamList, DataVersion)
			Else
				Return ExecDelete(con, trans, sSQL, oParamList, DataVersion)
			End If
		End Function
		Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
			Dim sSQL As String = ""
			sSQL += "SELECT Todofuken, ShikuchosonYakubaName, "
			' RowVersion is read here, but InsertInfo never supplies it.
			sSQL += "ShikuchosonYakubaCode, ZipCode, Address, Tel, RowVersion, LastUpdateUserID, LastUpdateTime "
			sSQL += "FROM  M_CmmShikuchosonYakuba "
			sSQL += "ORDER BY Todofuken, ShikuchosonYakubaName " 
			Return sSQL
		End Function
		Public ReadOnly Property TypeDataSetId As String Implements IHtsDac.TypeDataSetId
			Get
				Return "CmmShikuchosonYakubaData"
			End Get
		End Property
	End Class
End Namespace
