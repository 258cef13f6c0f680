' Reads, bulk-inserts and clears the M_CmmShikuchosonCode table through the DacBase helpers.
' SelectSQL does not list the columns by hand; it asks the base class to generate the SELECT from
' a CmmShikuchosonCodeData instance, then appends the ordering and removes a %NENDO% token that
' follows the table name. SelectInfo runs that text and hands ExecSelect GetCmmShikuchosonCode as
' the DataSet factory, and InsertInfo reads from a table of the same name. Every public method
' forwards an optional connection and transaction, or uses the connectionless overload when none
' is given.
Imports System.Data.SqlClient
Imports System.Text
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025
	<ClassVersion("11.3.0")> Public Class CmmShikuchosonCodeDac
		Inherits DacBase
		Implements IHtsDac


		Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements IHtsDac.SelectInfo
			Dim sSQL As String
			Dim oParamList As ParameterCollection

			sSQL = SelectSQL()
			oParamList = New ParameterCollection
			' There is no WHERE clause and there are no parameters, so JimushoID and NaibuID are
			' ignored and the whole table is read.
			If con Is Nothing Then
				Return ExecSelect(sSQL, oParamList,  New GetDataSet(AddressOf GetCmmShikuchosonCode), DataVersion)
			Else
				Return ExecSelect(con, trans, sSQL, oParamList,  New GetDataSet(AddressOf GetCmmShikuchosonCode), DataVersion)
			End If
		End Function
		Private Function GetCmmShikuchosonCode() As System.Data.DataSet
			Dim ds As New System.Data.DataSet()

			ds.Tables.Add("M_CmmShikuchosonCode")

			Return ds
		End Function
		''' <summary>
		''' 追加
		''' </summary>
		<Obsolete("法人申告2019_Ver31.0時点で未使用")>
		Public Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo
			Dim oParamList As New ParameterCollection
			Dim sSQL As String = ""
			sSQL += "INSERT INTO M_CmmShikuchosonCode "
			sSQL += "   ( Todofuken, ShikuchosonName, "
			sSQL += "ShikuchosonCode, LastUpdateUserID, LastUpdateTime) "
			sSQL += "VALUES    ( @Todofuken, @ShikuchosonName, "
			sSQL += "@ShikuchosonCode, @LastUpdateUserID, @LastUpdateTime) "
			oParamList.Add("@Todofuken")
			oParamList.Add("@ShikuchosonName")
			oParamList.Add("@ShikuchosonCode")
			oParamList.Add("@LastUpdateUserID")
			oParamList.Add("@LastUpdateTime")
			' Sums the ExecInsert result for each row, so an empty table returns 0. The parameters
			' are reused across rows, and their values are overwritten on each pass.
			InsertInfo = 0
			Dim dr As DataRow
			For Each dr In ds.Tables("M_CmmShikuchosonCode").Rows
				oParamList("@Todofuken").Value = dr("Todofuken")
				oParamList("@ShikuchosonName").Value = dr("ShikuchosonName")
				oParamList("@ShikuchosonCode").Value = dr("ShikuchosonCode")
				oParamList("@LastUpdateUserID").Value = UserID
				oParamList("@LastUpdateTime").Value = Now
				If con Is Nothing Then
					InsertInfo += ExecInsert(sSQL, oParamList, DataVersion)
				Else
					InsertInfo += ExecInsert(con, trans, sSQL, oParamList, DataVersion)
				End If
			Next
		End Function
		''' <summary>
		''' 削除
		''' </summary>
		<Obsolete("法人申告2019_Ver31.0時点で未使用")>
		Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
			Dim sSQL As String = ""
			Dim oParamList As New ParameterCollection
			' This removes every row of the table; the method's arguments do not narrow it.
			sSQL += "DELETE FROM M_CmmShikuchosonCode "
			If con Is Nothing Then
				Return ExecDelete(sSQL, oParamList, DataVersion)
			Else
				Return ExecDelete(con, trans, sSQL, oParamList, DataVersion)
			End If
		End Function
		Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
			Dim sSQL As StringBuilder = New StringBuilder(200)
			' GetSelectSQL receives a new CmmShikuchosonCodeData instance and the table name. The
			' 200 passed to the StringBuilder is only its starting capacity.
			sSQL.Append(GetSelectSQL(New Jalnorex.Pap05.Hts.Data2025.CmmShikuchosonCodeData, "M_CmmShikuchosonCode"))
			sSQL.Append("ORDER BY Todofuken, ShikuchosonName ")
			' If the generated text carries %NENDO% directly after the table name, this turns it
			' back into the plain table name, so the query reads M_CmmShikuchosonCode itself.
			sSQL.Replace("M_CmmShikuchosonCode%NENDO%", "M_CmmShikuchosonCode")
			Return sSQL.ToString()
		End Function
		Public ReadOnly Property TypeDataSetId As String Implements IHtsDac.TypeDataSetId
			Get
				Return "CmmShikuchosonCodeData"
			End Get
		End Property
	End Class
End Namespace
