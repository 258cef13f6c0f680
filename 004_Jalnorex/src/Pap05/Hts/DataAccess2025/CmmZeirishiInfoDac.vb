' Reads, inserts and deletes the rows of M_CmmZeirishiInfo for one JimushoID. SelectInfo binds
' only @JimushoID into SelectSQL's filtered query and uses GetCmmZeirishiInfo as the DataSet
' factory, and DeleteInfo removes the rows matched by the same JimushoID filter. InsertInfo copies
' JimushoID and the other data columns from each DataSet row, adding UserID and the current time.
' A Nothing con selects the base overload without a connection, and any other con is passed on
' with trans.
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025

    ''' <summary>
    ''' 税理士情報アクセッサー
    ''' </summary>
    <ClassVersion("11.3.0")>
    Public Class CmmZeirishiInfoDac
        Inherits DacBase
        Implements IHtsDac 'Hts2020固有

#Region " DB操作処理 "
        ''' <summary>
        ''' データセットID
        ''' </summary>
        ''' <returns></returns>
        Public ReadOnly Property TypeDataSetId As String Implements IHtsDac.TypeDataSetId
            Get
                ' The constant returned through IHtsDac; it differs from the table name
                ' M_CmmZeirishiInfo used in the DataSet and the SQL.
                Return "CmmZeirishiInfoData"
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

            ' The filter is on JimushoID alone; every row for that JimushoID is returned, ordered
            ' by Renban.
            Dim sql As String = SelectSQL()

            Dim params As New ParameterCollection
            ' Only one parameter is bound because the query has only the @JimushoID placeholder;
            ' adding another condition to SelectSQL needs a matching Add here.
            params.Add("@JimushoID", JimushoID)

            ' The branch is decided by con alone; with con supplied, trans may still be Nothing.
            If con Is Nothing Then
                Return ExecSelect(sql, params, AddressOf GetCmmZeirishiInfo, DataVersion)
            Else
                Return ExecSelect(con, trans, sql, params, AddressOf GetCmmZeirishiInfo, DataVersion)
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
        Private Function GetCmmZeirishiInfo() As DataSet
            ' This table name and the one that InsertInfo looks up must stay the same, or
            ' ds.Tables returns Nothing there.
            Dim ds As New DataSet
            ds.Tables.Add("M_CmmZeirishiInfo")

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
            ' Nine columns match the nine placeholders in order; RowVersion, which SelectSQL
            ' reads, is not written.
            sql = sql & "INSERT INTO M_CmmZeirishiInfo "
            sql = sql & "   ( JimushoID, Renban, "
            sql = sql & "ShikibetsuNumber, ZeirishiName, Furigana, Tel, ZeirishiNumber, LastUpdateUserID, LastUpdateTime) "
            sql = sql & "VALUES    ( @JimushoID, @Renban, "
            sql = sql & "@ShikibetsuNumber, @ZeirishiName, @Furigana, @Tel, @ZeirishiNumber, @LastUpdateUserID, @LastUpdateTime) "

            ' All nine parameters are registered empty and overwritten for each row inside the
            ' loop.
            params.Add("@JimushoID")
            params.Add("@Renban")
            params.Add("@ShikibetsuNumber")
            params.Add("@ZeirishiName")
            params.Add("@Furigana")
            params.Add("@Tel")
            params.Add("@ZeirishiNumber")
            params.Add("@LastUpdateUserID")
            params.Add("@LastUpdateTime")

            ' For example, a DataSet table with Renban 1 and 2 for one JimushoID gives two INSERTs
            ' and returns 2 if each reports 1; an empty table returns 0.
            Dim ret As Integer = 0
            ' Rows are inserted in DataTable order, not sorted by Renban. Each row must have the
            ' seven data columns read below, or DataRow throws ArgumentException.
            For Each dr As DataRow In ds.Tables("M_CmmZeirishiInfo").Rows
                ' JimushoID comes from the row, not from an argument, so rows for several
                ' JimushoID values can be inserted in one call.
                params("@JimushoID").Value = dr("JimushoID")
                params("@Renban").Value = dr("Renban")
                params("@ShikibetsuNumber").Value = dr("ShikibetsuNumber")
                params("@ZeirishiName").Value = dr("ZeirishiName")
                params("@Furigana").Value = dr("Furigana")
                params("@Tel").Value = dr("Tel")
                params("@ZeirishiNumber").Value = dr("ZeirishiNumber")
                ' The audit values are the same UserID for all rows and a timestamp read for each
                ' row.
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
            sql = sql & "DELETE FROM M_CmmZeirishiInfo "
            ' Uses the same JimushoID condition as SelectSQL, so it removes exactly the rows that
            ' SelectInfo returns for that value and leaves other JimushoID values untouched.
            sql = sql & "WHERE (JimushoID = @JimushoID) "

            ' JimushoID is the only bound value; a JimushoID with no rows leaves the table
            ' unchanged.
            params.Add("@JimushoID", JimushoID)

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
            sql = sql & "SELECT JimushoID, Renban, "
            ' Selects RowVersion and the audit columns on top of the seven data columns that
            ' InsertInfo writes.
            sql = sql & "ShikibetsuNumber, ZeirishiName, Furigana, Tel, ZeirishiNumber, RowVersion, LastUpdateUserID, LastUpdateTime "
            sql = sql & "FROM  M_CmmZeirishiInfo "
            sql = sql & "WHERE (JimushoID = @JimushoID) "
            ' All returned rows share one JimushoID, so the effective order is by Renban: rows
            ' with Renban 3, 1, 2 come back as 1, 2, 3.
            sql = sql & "ORDER BY JimushoID, Renban "

            Return sql
        End Function
#End Region

    End Class
End Namespace
