' Maps M_DssELtaxNozeishaZeimokuInfo rows keyed by the pair JimushoID and NaibuID through the
' DacBase helpers. SelectInfo binds both values to the query from SelectSQL, and DeleteInfo
' filters on the same pair, so it clears exactly the rows SelectInfo returns for that pair.
' InsertInfo copies every data column, RowVersion included, from each row of a DataSet table with
' the same name, and fills the two audit columns itself. Each database call uses the
' connectionless overload when con is Nothing and the caller's con and trans otherwise.
Namespace Pap05.Hts.DataAccess2025
	<Framework.Library.Attribute.ClassVersionAttribute("11.3.0")> Public Class DssELtaxNozeishaZeimokuInfoDac
		Inherits Framework.DataAccess.DacBase
		Implements IHtsDac

		Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
			Get
				Return "DssELtaxNozeishaZeimokuInfoData"
			End Get
		End Property

		Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo
			Dim prmc As Framework.DataAccess.DacBase.ParameterCollection

			Dim q As String = SelectSQL()
			prmc = New Framework.DataAccess.DacBase.ParameterCollection
			prmc.Add("@JimushoID", JimushoID)
      prmc.Add("@NaibuID", NaibuID)

      If con Is Nothing Then
        Return ExecSelect(q, prmc, AddressOf GetDssELtaxNozeishaZeimokuInfo, DataVersion)
      Else
        Return ExecSelect(con, trans, q, prmc, AddressOf GetDssELtaxNozeishaZeimokuInfo, DataVersion)
      End If
		End Function
		'データテーブルの取得
		Private Function GetDssELtaxNozeishaZeimokuInfo() As DataSet
			' This single named table is the DataSet shape that SelectInfo hands to ExecSelect.
			Dim wDs As DataSet = New DataSet
      wDs.Tables.Add("M_DssELtaxNozeishaZeimokuInfo")

			Return wDs
		End Function

		'データの挿入
		Public Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserId As String = "") As Integer Implements IHtsDac.InsertInfo
      Dim prmc As New Framework.DataAccess.DacBase.ParameterCollection
      Dim sql As New System.Text.StringBuilder

      ' The INSERT column list and the VALUES list must stay in the same order, position for
      ' position. The parameter names then tie each value to its column.
      sql.Append("INSERT INTO M_DssELtaxNozeishaZeimokuInfo ")
      sql.Append("   ( JimushoID, NaibuID ")
      sql.Append(" ,ChihoKokyoCode ")
      sql.Append(" ,ZeimuJimushoCode ")
      sql.Append(" ,ShozokuCode ")
      sql.Append(" ,ZeimokuKbn ")
      sql.Append(" ,TodokeReceiptTime ")
      sql.Append(" ,TodokeReceiptNumber ")
      sql.Append(" ,KanriNumber ")
      sql.Append(" ,KazeiNumber ")
      sql.Append(" ,HojoNumber ")
      sql.Append(" ,MessageRegTime ")
      sql.Append(" ,PureShinkokuKbn ")
      sql.Append(" ,RowVersion ")
      sql.Append(" ,LastUpdateUserID ")
      sql.Append(" ,LastUpdateTime ")
      sql.Append(" )")
      sql.Append("VALUES    ( @JimushoID, @NaibuID ")
      sql.Append(" ,@ChihoKokyoCode ")
      sql.Append(" ,@ZeimuJimushoCode ")
      sql.Append(" ,@ShozokuCode ")
      sql.Append(" ,@ZeimokuKbn ")
      sql.Append(" ,@TodokeReceiptTime ")
      sql.Append(" ,@TodokeReceiptNumber ")
      sql.Append(" ,@KanriNumber ")
      sql.Append(" ,@KazeiNumber ")
      sql.Append(" ,@HojoNumber ")
      sql.Append(" ,@MessageRegTime ")
      sql.Append(" ,@PureShinkokuKbn ")
      sql.Append(" ,@RowVersion ")
      sql.Append(" ,@LastUpdateUserID ")
      sql.Append(" ,@LastUpdateTime ")
      sql.Append(" )")
      Dim q As String = sql.ToString
      ' 項目をパラメータに追加
      prmc.Add("@JimushoID")
      prmc.Add("@NaibuID")
      prmc.Add("@ChihoKokyoCode ")
      prmc.Add("@ZeimuJimushoCode ")
      prmc.Add("@ShozokuCode ")
      prmc.Add("@ZeimokuKbn ")
      prmc.Add("@TodokeReceiptTime ")
      prmc.Add("@TodokeReceiptNumber ")
      prmc.Add("@KanriNumber ")
      prmc.Add("@KazeiNumber ")
      prmc.Add("@HojoNumber ")
      prmc.Add("@MessageRegTime ")
      prmc.Add("@PureShinkokuKbn ")
      prmc.Add("@RowVersion ")
      prmc.Add("@LastUpdateUserID ")
      prmc.Add("@LastUpdateTime ")

      Dim Cnt As Integer = 0
      ' The DataSet must contain a table with this exact name, or the lookup returns Nothing and
      ' the loop throws. An empty table inserts nothing and the method returns 0.
      For Each wR As DataRow In ds.Tables("M_DssELtaxNozeishaZeimokuInfo").Rows
        ' パラメータへの値設定
        prmc("@JimushoID").Value = wR("JimushoID")
        prmc("@NaibuID").Value = wR("NaibuID")
        prmc("@ChihoKokyoCode").Value = wR("ChihoKokyoCode")
        prmc("@ZeimuJimushoCode").Value = wR("ZeimuJimushoCode")
        prmc("@ShozokuCode").Value = wR("ShozokuCode")
        prmc("@ZeimokuKbn").Value = wR("ZeimokuKbn")
        prmc("@TodokeReceiptTime").Value = wR("TodokeReceiptTime")
        prmc("@TodokeReceiptNumber").Value = wR("TodokeReceiptNumber")
        prmc("@KanriNumber").Value = wR("KanriNumber")
        prmc("@KazeiNumber").Value = wR("KazeiNumber")
        prmc("@HojoNumber").Value = wR("HojoNumber")
        prmc("@MessageRegTime").Value = wR("MessageRegTime")
        prmc("@PureShinkokuKbn").Value = wR("PureShinkokuKbn")
        ' RowVersion is written from the row value. LastUpdateUserID and LastUpdateTime come from
        ' UserId and from a Now() read for each row.
        prmc("@RowVersion").Value = wR("RowVersion")
        prmc("@LastUpdateUserID").Value = UserId
        prmc("@LastUpdateTime").Value = Now()

        If con Is Nothing Then
          Cnt += ExecInsert(q, prmc, DataVersion)
        Else
          Cnt += ExecInsert(con, trans, q, prmc, DataVersion)
        End If
      Next

      ' Cnt sums what ExecInsert returns for each row, so two rows returning 1 each give 2.
      Return Cnt

    End Function

    ''' <summary>
    ''' Removes only the rows matching both JimushoID and NaibuID, so other NaibuID values under the
    ''' same JimushoID are left alone.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
      Dim q As String = ""
      Dim prmc As New Framework.DataAccess.DacBase.ParameterCollection

      q += "DELETE FROM M_DssELtaxNozeishaZeimokuInfo "
      q += "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

      prmc.Add("@JimushoID", JimushoID)
      prmc.Add("@NaibuID", NaibuID)

      If con Is Nothing Then
        Return ExecDelete(q, prmc, DataVersion)
      Else
        Return ExecDelete(con, trans, q, prmc, DataVersion)
      End If
    End Function

    Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
      Dim sql As New System.Text.StringBuilder
      sql.Append("SELECT JimushoID, NaibuID ")
      sql.Append(" ,ChihoKokyoCode ")
      sql.Append(" ,ZeimuJimushoCode ")
      sql.Append(" ,ShozokuCode ")
      sql.Append(" ,ZeimokuKbn ")
      sql.Append(" ,TodokeReceiptTime ")
      sql.Append(" ,TodokeReceiptNumber ")
      sql.Append(" ,KanriNumber ")
      sql.Append(" ,KazeiNumber ")
      sql.Append(" ,HojoNumber ")
      sql.Append(" ,MessageRegTime ")
      sql.Append(" ,PureShinkokuKbn ")
      sql.Append(" ,RowVersion ")
      sql.Append(" ,LastUpdateUserID ")
      sql.Append(" ,LastUpdateTime ")
      sql.Append(" FROM M_DssELtaxNozeishaZeimokuInfo ")
      sql.Append(" WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) ")
      sql.Append(" ORDER BY JimushoID, NaibuID ")

      Return sql.ToString
    End Function

  End Class

End Namespace
