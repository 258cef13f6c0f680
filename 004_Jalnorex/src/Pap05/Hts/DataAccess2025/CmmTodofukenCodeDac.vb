' Reads, bulk-inserts and clears the table M_CmmTodofukenCode through the DacBase helpers, as one
' IHtsDac implementation. SelectInfo runs the fixed query from SelectSQL and uses
' GetCmmTodofukenCode as the DataSet factory. InsertInfo walks a DataSet table of the same name
' and issues one INSERT per row, and DeleteInfo empties the table. Each database call uses the
' base-class overload without a connection when con is Nothing, and otherwise the overload that
' receives the caller's connection and transaction.
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' 都道府県コードマスタアクセッサー
    ''' </summary>
    <ClassVersion("11.3.0")>
    Public Class CmmTodofukenCodeDac
        Inherits DacBase
        Implements IHtsDac 'Hts2020固有

#Region " DB操作処理 "
        ''' <summary>
        ''' データセットID
        ''' </summary>
        ''' <returns></returns>
        Public ReadOnly Property TypeDataSetId As String Implements IHtsDac.TypeDataSetId
            Get
                ' A constant identifier exposed through IHtsDac; each of these accessor classes
                ' returns its own distinct string here.
                Return "CmmTodofukenCodeData"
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

            Dim sql As String = SelectSQL()

            ' The collection stays empty because the query has no @ placeholders; adding a filter
            ' to SelectSQL means adding its parameters here too.
            Dim params As New ParameterCollection

            ' When con is given, trans is passed along as it is and may be Nothing if the caller
            ' supplied only a connection.
            If con Is Nothing Then
                Return ExecSelect(sql, params, AddressOf GetCmmTodofukenCode, DataVersion)
            Else
                Return ExecSelect(con, trans, sql, params, AddressOf GetCmmTodofukenCode, DataVersion)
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
        Private Function GetCmmTodofukenCode() As DataSet
            ' The table name must match the one InsertInfo looks up, because DataSet.Tables
            ' returns Nothing for an unknown name and InsertInfo would then fail when it reads
            ' .Rows.
            Dim ds As New DataSet
            ds.Tables.Add("M_CmmTodofukenCode")

            Return ds
        End Function

        ''' <summary>
        ''' INSERT/UPDATE
        ''' </summary>
        ''' <param name="ds">データセット</param>
        ''' <param name="con">DBコネクション</param>
        ''' <param name="trans">トランザクション</param>
        ''' <param name="DataVersion">データバージョン</param>
        ''' <param name="UserID">ユーザID</param>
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
            sql = sql & "INSERT INTO M_CmmTodofukenCode "
            sql = sql & "   ( TodofukenCode, TodofukenName, LastUpdateUserID, LastUpdateTime) "
            sql = sql & "VALUES    ( @TodofukenCode, @TodofukenName, @LastUpdateUserID, @LastUpdateTime) "

            ' The parameters are registered once without values and reused; the loop overwrites
            ' all four before each ExecInsert.
            params.Add("@TodofukenCode")
            params.Add("@TodofukenName")
            params.Add("@LastUpdateUserID")
            params.Add("@LastUpdateTime")

            ' This is the sum of the counts that ExecInsert returns: three rows each reported as 1
            ' give 3, and an empty table gives 0 without executing anything.
            Dim ret As Integer = 0
            For Each dr As DataRow In ds.Tables("M_CmmTodofukenCode").Rows
                params("@TodofukenCode").Value = dr("TodofukenCode")
                params("@TodofukenName").Value = dr("TodofukenName")
                ' The audit columns come from the arguments, not the row: UserID (an empty string
                ' by default) and DateTime.Now, read again for each row, so rows from one call can
                ' carry slightly different times.
                params("@LastUpdateUserID").Value = UserID
                params("@LastUpdateTime").Value = System.DateTime.Now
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
            ' There is no WHERE clause, so every row of M_CmmTodofukenCode is removed and the
            ' parameter collection stays empty.
            sql = sql & "DELETE FROM M_CmmTodofukenCode "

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
            ' RowVersion is read here but is not in InsertInfo's column list, which writes only
            ' the two data columns and the audit pair.
            sql = sql & "SELECT TodofukenCode, TodofukenName, "
            sql = sql & "RowVersion, LastUpdateUserID, LastUpdateTime "
            sql = sql & "FROM  M_CmmTodofukenCode "
            sql = sql & "ORDER BY TodofukenCode "

            Return sql
        End Function
#End Region

    End Class
End Namespace
