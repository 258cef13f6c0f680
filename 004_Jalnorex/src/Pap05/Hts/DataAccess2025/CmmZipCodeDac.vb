' Reads and writes the M_CmmZipCode table through the DacBase helpers. Each method uses the helper
' overload without a connection when con is Nothing, and otherwise the overload that takes the
' caller's con and trans. GetZipCodeInfo fetches the rows of one ZipCode into a
' Data2025.CmmZipCodeData instance. The IHtsDac methods work on the whole table: SelectInfo reads
' it, InsertInfo writes a DataSet's M_CmmZipCode rows and DeleteInfo empties it.
Namespace Pap05.Hts.DataAccess2025

    <Framework.Library.Attribute.ClassVersionAttribute("11.3.0")> Public Class CmmZipCodeDac
        Inherits Framework.DataAccess.DacBase
        Implements IHtsDac

#Region "データセットＩＤの取得"

		Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
			Get
				Return "CmmZipCodeData"
			End Get
		End Property
#End Region

#Region "住所情報の指定処理"

		''' <summary>
		''' Returns the rows whose ZipCode equals zipCode, ordered by Renban, in the DataSet built
		''' by GetCmmZipCode2. A code with no match gives a table with no rows, and trans only takes
		''' effect when con is also given.
		''' </summary>
		Public Function GetZipCodeInfo(ByVal zipCode As String, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet
			Dim q As String = ""
			Dim prmc As New Framework.DataAccess.DacBase.ParameterCollection

			q += "SELECT Renban, ZipCode, "
			q += "Todofuken, AddressCode, Address, FuriganaAddress, Tel, RowVersion, LastUpdateUserID, LastUpdateTime "
			q += "FROM  M_CmmZipCode "
			q += "WHERE ZipCode = @ZipCode "
			q += "ORDER BY Renban "

			prmc.Add("@ZipCode", zipCode)

			If con Is Nothing Then
				Return ExecSelect(q, prmc, AddressOf GetCmmZipCode2, DataVersion)

			Else
				Return ExecSelect(con, trans, q, prmc, AddressOf GetCmmZipCode2, DataVersion)
			End If

		End Function
#End Region

#Region "データセットを返すテスト用のメソッド"
		''' <summary>
		''' JimushoID and NaibuID play no part here. SelectSQL has no WHERE clause, so an empty
		''' parameter collection goes with it and every row comes back, in the plain DataSet from
		''' GetCmmZipCode.
		''' </summary>
		Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo
			Dim prmc As Framework.DataAccess.DacBase.ParameterCollection

			Dim q As String = SelectSQL()
			prmc = New Framework.DataAccess.DacBase.ParameterCollection
			If con Is Nothing Then
				Return ExecSelect(q, prmc, AddressOf GetCmmZipCode, DataVersion)
			Else
				Return ExecSelect(con, trans, q, prmc, AddressOf GetCmmZipCode, DataVersion)
			End If

		End Function

		'(住所郵便番号)データテーブルの取得
		Private Function GetCmmZipCode() As DataSet
			Dim wDs As DataSet = New DataSet
			wDs.Tables.Add("M_CmmZipCode")

			Return wDs
		End Function

		Private Function GetCmmZipCode2() As DataSet
			Dim wDs As New Data2025.CmmZipCodeData
			' Makes string comparisons inside this DataSet, such as Select filters and unique
			' constraints, tell upper and lower case apart.
			wDs.CaseSensitive = True

			Return wDs
		End Function

		'データの挿入(住所郵便番号情報挿入)
		Public Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo
			Dim q As String = ""
			Dim prmc As New Framework.DataAccess.DacBase.ParameterCollection

			q += "INSERT INTO M_CmmZipCode "
			q += "   ( Renban, ZipCode, "
			q += "Todofuken, AddressCode, Address, FuriganaAddress, Tel, LastUpdateUserID, LastUpdateTime) "
			q += "VALUES    ( @Renban, @ZipCode, "
			q += "@Todofuken, @AddressCode, @Address, @FuriganaAddress, @Tel, @LastUpdateUserID, @LastUpdateTime) "

			' Parameters are added once without values and refilled for each row, so each name
			' must match both the VALUES list and a lookup in the loop.
			prmc.Add("@Renban")
			prmc.Add("@ZipCode")
			prmc.Add("@Todofuken")
			prmc.Add("@AddressCode")
			prmc.Add("@Address")
			prmc.Add("@FuriganaAddress")
			prmc.Add("@Tel")
			prmc.Add("@LastUpdateUserID")
			prmc.Add("@LastUpdateTime")

			Dim Cnt As Integer = 0
			' The DataSet must hold a table with this exact name, otherwise the lookup returns
			' Nothing and the loop throws. An empty table makes no insert and returns 0.
			For Each wR As DataRow In ds.Tables("M_CmmZipCode").Rows
				prmc("@Renban").Value = wR("Renban")
				prmc("@ZipCode").Value = wR("ZipCode")
				prmc("@Todofuken").Value = wR("Todofuken")
				prmc("@AddressCode").Value = wR("AddressCode")
				prmc("@Address").Value = wR("Address")
				prmc("@FuriganaAddress").Value = wR("FuriganaAddress")
				prmc("@Tel").Value = wR("Tel")
				' LastUpdateUserID and LastUpdateTime ignore the row. They come from UserID, which
				' is empty when omitted, and from Now(), which is read anew for each row.
				prmc("@LastUpdateUserID").Value = UserID
				prmc("@LastUpdateTime").Value = Now()

				If con Is Nothing Then
					Cnt += ExecInsert(q, prmc, DataVersion)
				Else
					Cnt += ExecInsert(con, trans, q, prmc, DataVersion)
				End If
			Next

			' Sum of the ExecInsert results with one call per row, so three rows each returning 1
			' give 3.
			Return Cnt
		End Function
#End Region

#Region "データの削除"

		''' <summary>
		''' With no WHERE clause this removes every M_CmmZipCode row, whatever JimushoID and NaibuID
		''' are.
		''' </summary>
		Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
			Dim q As String = ""
			Dim prmc As New Framework.DataAccess.DacBase.ParameterCollection

			q += "DELETE FROM M_CmmZipCode "

			If con Is Nothing Then
				Return ExecDelete(q, prmc, DataVersion)
			Else
				Return ExecDelete(con, trans, q, prmc, DataVersion)
			End If
		End Function
#End Region
		Public Function SelectSQL() As String Implements IHtsDac.SelectSQL

			Dim ret As String = ""
			ret += "SELECT Renban, ZipCode, "
			ret += "Todofuken, AddressCode, Address, FuriganaAddress, Tel, RowVersion, LastUpdateUserID, LastUpdateTime "
			ret += "FROM  M_CmmZipCode "
			ret += "ORDER BY Renban "

			Return ret
		End Function
	End Class
End Namespace
