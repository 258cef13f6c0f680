Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' 税務署マスタアクセッサー
    ''' </summary>
    <ClassVersion("11.3.0")>
    Public Class CmmZeimushoDac
        Inherits DacBase
        Implements IHtsDac 'Hts2020固有

#Region " DB操作処理 "
        ''' <summary>
        ''' データセットID
        ''' </summary>
        ''' <returns></returns>
        Public ReadOnly Property TypeDataSetId As String Implements IHtsDac.TypeDataSetId
            Get
                ' The identifier reported through IHtsDac, separate from the table name
                ' M_CmmZeimusho.
                Return "CmmZeimushoData"
            End Get
        End Property

        ''' <summary>
        ''' SELECT処理
        ''' </summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部ID</param>
        ''' <param name="con">DBコネクション</param>
        ''' <param name="trans">トランザクション</param>
        ''' <param name="DataVersion">データバージョン</param>
        ''' <returns>データテーブル/returns>  
        ''' <remarks>
        ''' [変更履歴]  
        ''' 2017/02/24 Hts2020対応
        ''' </remarks>
        Public Function SelectInfo _
            (ByVal JimushoID As String _
           , ByVal NaibuID As Integer _
           , Optional ByVal con As SqlConnection = Nothing _
           , Optional ByVal trans As SqlTransaction = Nothing _
           , Optional ByVal DataVersion As Integer = 0 _
        ) As DataSet Implements IHtsDac.SelectInfo

            ' SelectInfo always runs SelectSQL's text unchanged; because that text contains no
            ' placeholders, the empty collection below is enough.
            Dim sql As String = SelectSQL()

            Dim params As New ParameterCollection

            ' When con is Nothing, trans is not passed on even if it was supplied.
            If con Is Nothing Then
                Return ExecSelect(sql, params, AddressOf GetCmmZeimusho, DataVersion)
            Else
                Return ExecSelect(con, trans, sql, params, AddressOf GetCmmZeimusho, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' データセット取得
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks>
        ''' [変更履歴]  
        ''' 2017/02/24 Hts2020対応
        ''' </remarks>
        Private Function GetCmmZeimusho() As DataSet
            ' The one table is added with no columns defined; its name is what InsertInfo reads
            ' with ds.Tables("M_CmmZeimusho").
            Dim ds As New DataSet
            ds.Tables.Add("M_CmmZeimusho")

            Return ds
        End Function

        ''' <summary>
        ''' INSERT/UPDATE
        ''' </summary>
        ''' <param name="ds">データセット</param>
        ''' <param name="con">DBコネクション</param>
        ''' <param name="trans">トランザクション</param>
        ''' <param name="DataVersion">データバージョン</param>
        ''' <param name="UserID">ユーザーID</param>
        ''' <returns>影響行数</returns>
        ''' <remarks>
        ''' [変更履歴]  
        ''' 2017/02/24 Hts2020対応
        ''' </remarks>
        Public Function InsertInfo _
            (ByVal ds As DataSet _
           , Optional ByVal con As SqlConnection = Nothing _
           , Optional ByVal trans As SqlTransaction = Nothing _
           , Optional ByVal DataVersion As Integer = 0 _
           , Optional ByVal UserID As String = "" _
        ) As Integer Implements IHtsDac.InsertInfo
            Dim sql As String
            Dim params As New ParameterCollection

            sql = ""
            ' The columns and placeholders are listed in matching order, and RowVersion is absent
            ' from both.
            sql = sql & "INSERT INTO M_CmmZeimusho "
            sql = sql & "   ( Todofuken, ZeimushoName, "
            sql = sql & "ZeimushoCode, ZipCode, Address, Tel, LastUpdateUserID, LastUpdateTime) "
            sql = sql & "VALUES    ( @Todofuken, @ZeimushoName, "
            sql = sql & "@ZeimushoCode, @ZipCode, @Address, @Tel, @LastUpdateUserID, @LastUpdateTime) "

            ' Each key the loop uses with the indexer must be registered here with exactly the
            ' same spelling.
            params.Add("@Todofuken")
            params.Add("@ZeimushoName")
            params.Add("@ZeimushoCode")
            params.Add("@ZipCode")
            params.Add("@Address")
            params.Add("@Tel")
            params.Add("@LastUpdateUserID")
            params.Add("@LastUpdateTime")

            ' For a DataSet table of two rows each reported as 1, the method returns 2. ds must
            ' contain this table, or ds.Tables returns Nothing and the loop throws
            ' NullReferenceException.
            Dim ret As Integer = 0
            For Each dr As DataRow In ds.Tables("M_CmmZeimusho").Rows
                params("@Todofuken").Value = dr("Todofuken")
                params("@ZeimushoName").Value = dr("ZeimushoName")
                params("@ZeimushoCode").Value = dr("ZeimushoCode")
                params("@ZipCode").Value = dr("ZipCode")
                params("@Address").Value = dr("Address")
                params("@Tel").Value = dr("Tel")
                ' Every row from this call gets the same UserID and its own timestamp, read just
                ' before its INSERT.
                params("@LastUpdateUserID").Value = UserID
                params("@LastUpdateTime").Value = System.DateTime.Now
                ' The connection test is repeated for each row, but con does not change during the
                ' loop, so one path serves the whole table.
                If con Is Nothing Then
                    ret = ret + ExecInsert(sql, params, DataVersion)
                Else
                    ret = ret + ExecInsert(con, trans, sql, params, DataVersion)
                End If
            Next

            Return ret
        End Function

        ''' <summary>
        ''' DELETE
        ''' </summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部ID</param>
        ''' <param name="con">DBコネクション</param>
        ''' <param name="trans">トランザクション</param>
        ''' <param name="DataVersion">データバージョン</param>
        ''' <returns>影響行数</returns>
        ''' <remarks>
        ''' [変更履歴]  
        ''' 2017/02/24 Hts2020対応
        ''' </remarks>
        Public Function DeleteInfo _
            (ByVal JimushoID As String _
           , ByVal NaibuID As Integer _
           , Optional ByVal con As SqlConnection = Nothing _
           , Optional ByVal trans As SqlTransaction = Nothing _
           , Optional ByVal DataVersion As Integer = 0 _
        ) As Integer Implements IHtsDac.DeleteInfo

            Dim params As New ParameterCollection

            Dim sql As String = ""
            ' An unconditional delete of the whole table; no parameters are added.
            sql = sql & "DELETE FROM M_CmmZeimusho "

            ' The count from ExecDelete is returned as the method's result; if the table was
            ' already empty, no rows are affected.
            If con Is Nothing Then
                Return ExecDelete(sql, params, DataVersion)
            Else
                Return ExecDelete(con, trans, sql, params, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' SELECT文
        ''' </summary>
        ''' <returns>SELECT分文字列</returns>
        ''' <remarks>
        ''' [変更履歴]  
        ''' 2017/02/24 Hts2020対応
        ''' </remarks>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            Dim sql As String

            sql = ""
            sql = sql & "SELECT Todofuken, ZeimushoName, "
            ' RowVersion and the audit columns are selected along with the six data columns that
            ' InsertInfo writes.
            sql = sql & "ZeimushoCode, ZipCode, Address, Tel, RowVersion, LastUpdateUserID, LastUpdateTime "
            sql = sql & "FROM  M_CmmZeimusho "
            sql = sql & "ORDER BY Todofuken, ZeimushoName "

            Return sql
        End Function
#End Region

    End Class
End Namespace
