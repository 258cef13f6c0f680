' Reads, bulk-inserts and clears the M_CmmMylinkDefaultInfo table through the DacBase helpers.
' SelectInfo runs the text from SelectSQL and hands ExecSelect a delegate to
' GetCmmMylinkDefaultInfo, which supplies the DataSet shape. InsertInfo reads rows back from a
' table of that same name. Every public method takes an optional connection and transaction. When
' none is given, the base-class overload without them is called; otherwise both are passed through
' so the work can run on the caller's connection.
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025
	<ClassVersion("11.3.0")> Public Class CmmMylinkDefaultInfoDac
		Inherits DacBase
		Implements IHtsDac
		Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements IHtsDac.SelectInfo
			Dim sSQL As String
			Dim oParamList As ParameterCollection

			sSQL = SelectSQL()
			oParamList = New ParameterCollection
			' JimushoID and NaibuID play no part here: the query has no WHERE clause and no
			' parameters, so the whole table is read, ordered by Renban.
			If con Is Nothing Then
				Return ExecSelect(sSQL, oParamList,  New GetDataSet(AddressOf GetCmmMylinkDefaultInfo), DataVersion)
			Else
				Return ExecSelect(con, trans, sSQL, oParamList,  New GetDataSet(AddressOf GetCmmMylinkDefaultInfo), DataVersion)
			End If
		End Function
		Private Function GetCmmMylinkDefaultInfo() As System.Data.DataSet
			Dim ds As New System.Data.DataSet()


			' InsertInfo looks up the table by this exact name, so renaming it in one place means
			' renaming it in the other.
			ds.Tables.Add("M_CmmMylinkDefaultInfo")


			Return ds
		End Function
		Public Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo
			Dim oParamList As New ParameterCollection
			Dim sSQL As String = ""
			sSQL += "INSERT INTO M_CmmMylinkDefaultInfo "
			sSQL += "   ( Renban, MylinkTitle, "
			sSQL += "MylinkHomeAddress, LastUpdateUserID, LastUpdateTime) "
			sSQL += "VALUES    ( @Renban, @MylinkTitle, "
			sSQL += "@MylinkHomeAddress, @LastUpdateUserID, @LastUpdateTime) "
			oParamList.Add("@Renban")
			oParamList.Add("@MylinkTitle")
			oParamList.Add("@MylinkHomeAddress")
			oParamList.Add("@LastUpdateUserID")
			oParamList.Add("@LastUpdateTime")
			' The result is the sum of what ExecInsert returns for each row. An empty table gives
			' 0, and three rows that each return 1 give 3.
			InsertInfo = 0
			Dim dr As DataRow
			' The parameters are created once and their values are overwritten on each row, so
			' each column read below must exist in the source table or the DataRow indexer throws.
			For Each dr In ds.Tables("M_CmmMylinkDefaultInfo").Rows
				oParamList("@Renban").Value = dr("Renban")
				oParamList("@MylinkTitle").Value = dr("MylinkTitle")
				oParamList("@MylinkHomeAddress").Value = dr("MylinkHomeAddress")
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
			' With no WHERE clause this removes every row in the table, whatever JimushoID and
			' NaibuID hold.
			sSQL += "DELETE FROM M_CmmMylinkDefaultInfo "
			If con Is Nothing Then
				Return ExecDelete(sSQL, oParamList, DataVersion)
			Else
				Return ExecDelete(con, trans, sSQL, oParamList, DataVersion)
			End If
		End Function
		Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
			Dim sSQL As String = ""
			sSQL += "SELECT Renban, MylinkTitle, "
			sSQL += "MylinkHomeAddress, RowVersion, LastUpdateUserID, LastUpdateTime "
			sSQL += "FROM  M_CmmMylinkDefaultInfo "
			sSQL += "ORDER BY Renban " 
			Return sSQL
		End Function
		Public ReadOnly Property TypeDataSetId As String Implements IHtsDac.TypeDataSetId
			Get
				Return "CmmMylinkDefaultInfoData"
			End Get
		End Property
	End Class
End Namespace
