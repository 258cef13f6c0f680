' Stores and fetches the office profile kept in M_CmmJimushoInfo, reading and deleting one
' JimushoID at a time. SelectInfo binds @JimushoID into the StringBuilder-built query from
' SelectSQL. It hands ExecSelect a builder for a DataSet with an empty M_CmmJimushoInfo table, the
' same table InsertInfo iterates when writing. InsertInfo copies 26 columns from each row and
' stamps two audit columns itself, while SelectSQL returns those 26 plus RowVersion and the audit
' pair. Each method runs on the caller's connection and transaction when one is passed, and
' otherwise through the overload that takes no connection.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute

Imports System.Data
Imports System.Text
Imports System.Data.SqlClient
Namespace Pap05.Hts.DataAccess2025

    ''' <summary>
    ''' [Dac]事務所情報データアクセスオブジェクトです
    ''' </summary>
    <ClassVersion("11.3.0")> _
    Public Class CmmJimushoInfoDac
        Inherits DacBase
        Implements IHtsDac

#Region " プロパティ "

        ''' <summary>
        ''' データセットＩＤ◇型付けデータセットの種類を識別する
        ''' </summary>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' This fixed identifier is what the IHtsDac member returns. It is distinct from
                ' the table name M_CmmJimushoInfo used by every query.
                Return "CmmJimushoInfoData"
            End Get
        End Property

#End Region

#Region " 選択 "

        ''' <summary>
        ''' 該当するデータを選択する
        ''' </summary>
        ''' <returns>選択結果のデータセット</returns>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal Optional con As SqlConnection = Nothing, ByVal Optional trans As SqlTransaction = Nothing, ByVal Optional DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo
            Dim sql As String = Me.SelectSQL()
            Dim params As New ParameterCollection
            ' The filter in SelectSQL needs this parameter, and DeleteInfo uses the same JimushoID
            ' key.
            params.Add("@JimushoID", JimushoID)
            If con Is Nothing Then
                Return ExecSelect(sql, params, AddressOf Me.GetCmmJimushoInfo, DataVersion)
            Else
                Return ExecSelect(con, trans, sql, params, AddressOf Me.GetCmmJimushoInfo, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' 自動生成されたデータセットを渡すことでプロパティ設定を可能にする
        ''' </summary>
        ''' <returns>デフォルトのデータセット◇</returns>
        Private Function GetCmmJimushoInfo() As DataSet
            ' The table is added empty, with no columns defined here.
            Dim ds As New DataSet
            ds.Tables.Add("M_CmmJimushoInfo")
            Return ds
        End Function

#End Region

#Region " 挿入 "

        ''' <summary>
        ''' 新しいデータを挿入する
        ''' </summary>
        ''' <param name="ds">対象データセット</param>
        ''' <returns>正常の場合は０以上◇</returns>
        Public Function InsertInfo(ByVal ds As DataSet, ByVal Optional con As SqlConnection = Nothing, ByVal Optional trans As SqlTransaction = Nothing, ByVal Optional DataVersion As Integer = 0, ByVal Optional UserID As String = "") As Integer Implements IHtsDac.InsertInfo
            Dim params As New ParameterCollection
            ' The column list, the VALUES list, the params.Add block and the loop assignments
            ' below cover the same 28 names in the same order. Adding or removing a column means
            ' editing all four, and also SelectSQL if the column should be read back.
            Dim sqlWk As New StringBuilder
            sqlWk.Append("INSERT INTO M_CmmJimushoInfo ")
            sqlWk.Append("   ( JimushoID, ZeirishiHoujinKbn, ")
            sqlWk.Append("ShikibetsuNumber, ZeirishiName, Furigana, JimushoName, ZipCode, Address1, Address2, Tel, Fax, ContactAddress1, ")
            sqlWk.Append("ContactAddress2, ContactTel, ShozokuZeirishikai, Shibu, ZeirishiNumber, HomePageAddress, MailAddress, Todofuken, ZeimushoCode, ZeimushoName, ")
            sqlWk.Append("ZeirishiSelect, ZeirishiEntryKbn, KanryoHyojiKbn, ExportFolderPath, LastUpdateUserID, LastUpdateTime) ")
            sqlWk.Append("VALUES    ( @JimushoID, @ZeirishiHoujinKbn, ")
            sqlWk.Append("@ShikibetsuNumber, @ZeirishiName, @Furigana, @JimushoName, @ZipCode, @Address1, @Address2, @Tel, @Fax, @ContactAddress1, ")
            sqlWk.Append("@ContactAddress2, @ContactTel, @ShozokuZeirishikai, @Shibu, @ZeirishiNumber, @HomePageAddress, @MailAddress, @Todofuken, @ZeimushoCode, @ZeimushoName, ")
            sqlWk.Append("@ZeirishiSelect, @ZeirishiEntryKbn, @KanryoHyojiKbn, @ExportFolderPath, @LastUpdateUserID, @LastUpdateTime) ")
            ' The text is built once, before the loop, and reused for every row.
            Dim sql As String = sqlWk.ToString
            ' Names are registered without values. The 26 data parameters get their values from
            ' same-named DataRow columns inside the loop, and the last two get theirs from UserID
            ' and Now.
            params.Add("@JimushoID")
            params.Add("@ZeirishiHoujinKbn")
            params.Add("@ShikibetsuNumber")
            params.Add("@ZeirishiName")
            params.Add("@Furigana")
            params.Add("@JimushoName")
            params.Add("@ZipCode")
            params.Add("@Address1")
            params.Add("@Address2")
            params.Add("@Tel")
            params.Add("@Fax")
            params.Add("@ContactAddress1")
            params.Add("@ContactAddress2")
            params.Add("@ContactTel")
            params.Add("@ShozokuZeirishikai")
            params.Add("@Shibu")
            params.Add("@ZeirishiNumber")
            params.Add("@HomePageAddress")
            params.Add("@MailAddress")
            params.Add("@Todofuken")
            params.Add("@ZeimushoCode")
            params.Add("@ZeimushoName")
            params.Add("@ZeirishiSelect")
            params.Add("@ZeirishiEntryKbn")
            params.Add("@KanryoHyojiKbn")
            params.Add("@ExportFolderPath")
            params.Add("@LastUpdateUserID")
            params.Add("@LastUpdateTime")
            Dim count As Integer = 0
            ' There is one ExecInsert per row on the shared parameter set, with the results summed
            ' into count: two rows each reporting 1 return 2, and no rows return 0. JimushoID
            ' comes from each row, so one call may write rows for several offices, while
            ' DeleteInfo removes only one office's rows. A DataSet lacking the M_CmmJimushoInfo
            ' table, or any of the 26 columns, makes the lookups fail.
            For Each dr As DataRow In ds.Tables("M_CmmJimushoInfo").Rows
                params("@JimushoID").Value = dr("JimushoID")
                params("@ZeirishiHoujinKbn").Value = dr("ZeirishiHoujinKbn")
                params("@ShikibetsuNumber").Value = dr("ShikibetsuNumber")
                params("@ZeirishiName").Value = dr("ZeirishiName")
                params("@Furigana").Value = dr("Furigana")
                params("@JimushoName").Value = dr("JimushoName")
                params("@ZipCode").Value = dr("ZipCode")
                params("@Address1").Value = dr("Address1")
                params("@Address2").Value = dr("Address2")
                params("@Tel").Value = dr("Tel")
                params("@Fax").Value = dr("Fax")
                params("@ContactAddress1").Value = dr("ContactAddress1")
                params("@ContactAddress2").Value = dr("ContactAddress2")
                params("@ContactTel").Value = dr("ContactTel")
                params("@ShozokuZeirishikai").Value = dr("ShozokuZeirishikai")
                params("@Shibu").Value = dr("Shibu")
                params("@ZeirishiNumber").Value = dr("ZeirishiNumber")
                params("@HomePageAddress").Value = dr("HomePageAddress")
                params("@MailAddress").Value = dr("MailAddress")
                params("@Todofuken").Value = dr("Todofuken")
                params("@ZeimushoCode").Value = dr("ZeimushoCode")
                params("@ZeimushoName").Value = dr("ZeimushoName")
                params("@ZeirishiSelect").Value = dr("ZeirishiSelect")
                params("@ZeirishiEntryKbn").Value = dr("ZeirishiEntryKbn")
                params("@KanryoHyojiKbn").Value = dr("KanryoHyojiKbn")
                params("@ExportFolderPath").Value = dr("ExportFolderPath")
                ' The audit values ignore whatever the row holds. The user comes from the
                ' argument, and the time is read again for each row, so a call with several rows
                ' can stamp different times.
                params("@LastUpdateUserID").Value = UserID
                params("@LastUpdateTime").Value = Now
                If con Is Nothing Then
                    count += ExecInsert(sql, params, DataVersion)
                Else
                    count += ExecInsert(con, trans, sql, params, DataVersion)
                End If
            Next
            Return count
        End Function

#End Region

#Region " 削除 "

        ''' <summary>
        ''' データを削除する
        ''' </summary>
        ''' <returns>正常の場合は０以上◇</returns>
        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal Optional con As SqlConnection = Nothing, ByVal Optional trans As SqlTransaction = Nothing, ByVal Optional DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
            Dim params As New ParameterCollection
            Dim sql As String = ""
            sql += "DELETE FROM M_CmmJimushoInfo "
            ' Only rows with the given JimushoID are removed; a JimushoID that matches nothing
            ' deletes no row.
            sql += "WHERE (JimushoID = @JimushoID) "
            params.Add("@JimushoID", JimushoID)
            If con Is Nothing Then
                Return ExecDelete(sql, params, DataVersion)
            Else
                Return ExecDelete(con, trans, sql, params, DataVersion)
            End If
        End Function

#End Region

#Region " SQL "

        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            Dim sqlWk As New StringBuilder
            sqlWk.Append("SELECT JimushoID, ZeirishiHoujinKbn, ")
            sqlWk.Append("ShikibetsuNumber, ZeirishiName, Furigana, JimushoName, ZipCode, Address1, Address2, Tel, Fax, ContactAddress1, ")
            sqlWk.Append("ContactAddress2, ContactTel, ShozokuZeirishikai, Shibu, ZeirishiNumber, HomePageAddress, MailAddress, Todofuken, ZeimushoCode, ZeimushoName, ")
            ' RowVersion appears only here; InsertInfo neither writes nor checks it.
            sqlWk.Append("ZeirishiSelect, ZeirishiEntryKbn, KanryoHyojiKbn, ExportFolderPath, RowVersion, LastUpdateUserID, LastUpdateTime ")
            sqlWk.Append("FROM  M_CmmJimushoInfo ")
            ' This is the same @JimushoID that SelectInfo binds. Because the result is already
            ' filtered to that one key, ordering by JimushoID gives rows that share it no set
            ' order among themselves.
            sqlWk.Append("WHERE (JimushoID = @JimushoID) ")
            sqlWk.Append("ORDER BY JimushoID ")

            Return sqlWk.ToString
        End Function

#End Region

    End Class
End Namespace
