' Reads, inserts and deletes the rows of M_HtsChihoOutputSettei%NENDO% for one JimushoID and
' NaibuID pair. SELECT and DELETE are hand-written, while the insert passes the whole data set to
' the base-class ExecInsert. The in-memory table name M_HtsChihoOutputSettei is shared by the
' empty set from GetHtsChihoOutputSettei and the table that InsertInfo reads. InsertInfo stamps
' the user ID and current time into the caller's rows before inserting. Each public method uses
' the own-connection overload when con is Nothing; otherwise it uses the caller's con and trans.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports System.Text
Imports System.Data.SqlClient

Namespace Pap05.Hts.DataAccess2025
    <ClassVersion("11.3.0")> Public Class HtsChihoOutputSetteiDac
        Inherits Jalnorex.Pap05.Framework.DataAccess.DacBase
        Implements IHtsDac

        ''' <summary>データセットID</summary>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                Return "HtsChihoOutputSetteiData"
            End Get
        End Property

        ''' <summary>
        ''' 情報取得
        ''' </summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部ID</param>
        ''' <param name="con">コネクション</param>
        ''' <param name="trans">トランザクション</param>
        ''' <param name="DataVersion">データバージョン</param>
        ''' <returns>取得データセット</returns>
        ''' <remarks>
        ''' [引き数1]の事務所IDを主キーとする情報を取得する。<br/>
        ''' </remarks>
        Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

            ' The SQL does not depend on the key values, so it can be built before the parameters.
            Dim Sql As String = SelectSQL()

            Dim paramC As New ParameterCollection
            paramC.Add("@JimushoID", JimushoID)
            paramC.Add("@NaibuID", NaibuID)

            ' 情報を取得し返却
            If (con Is Nothing) Then
                ' With a connection, con and trans are passed through so the read can join the
                ' caller's transaction.
                Return ExecSelect(Sql, paramC, AddressOf GetHtsChihoOutputSettei, DataVersion)
            Else
                Return ExecSelect(con, trans, Sql, paramC, AddressOf GetHtsChihoOutputSettei, DataVersion)
            End If
        End Function

        Private Function GetHtsChihoOutputSettei() As DataSet
            Dim ds As New DataSet

            ' The single table is created with no columns defined here. Its name must equal the
            ' one that InsertInfo reads.
            ds.Tables.Add("M_HtsChihoOutputSettei")

            Return ds
        End Function

        ''' <summary>
        ''' 情報を挿入する
        ''' </summary>
        ''' <param name="ds">登録するデータセット</param>
        ''' <param name="con">コネクション</param>
        ''' <param name="trans">トランザクション</param>
        ''' <param name="DataVersion">データバージョン</param>
        ''' <param name="UserId">ユーザID</param>
        ''' <remarks></remarks>
        Public Overloads Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

            '登録時にLastUpdateUserIDとLastUpdateTimeを修正する
            For Each dr As DataRow In ds.Tables("M_HtsChihoOutputSettei").Rows
                ' ds must contain a table named M_HtsChihoOutputSettei. The rows are the caller's
                ' own, so they keep the new user ID even if the insert fails.
                dr("LastUpdateUserID") = UserID
                ' Now is read once per row, so the rows of one call may differ slightly in time.
                dr("LastUpdateTime") = Now
            Next

            If (con Is Nothing) Then
                ' ExecInsert receives the data set, the DataTable to read and the target table
                ' name. Its result is returned unchanged.
                Return ExecInsert(ds, "M_HtsChihoOutputSettei", "M_HtsChihoOutputSettei%NENDO%", DataVersion)
            Else
                Return ExecInsert(ds, "M_HtsChihoOutputSettei", "M_HtsChihoOutputSettei%NENDO%", con, trans, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' 情報を削除する
        ''' </summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部ID</param>
        ''' <param name="con">コネクション</param>
        ''' <param name="trans">トランザクション</param>
        ''' <param name="DataVersion">データバージョン</param>
        ''' <remarks></remarks>
        Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
           Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

            Dim paramC As New ParameterCollection

            Dim Sql As String = ""
            ' The DELETE has the same table and key filter as SelectSQL, so it removes exactly the
            ' rows that SelectInfo returns.
            Sql &= "DELETE FROM M_HtsChihoOutputSettei%NENDO% "
            Sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

            paramC.Add("@JimushoID", JimushoID)
            paramC.Add("@NaibuID", NaibuID)

            If (con Is Nothing) Then
                Return ExecDelete(Sql, paramC, DataVersion)
            Else
                Return ExecDelete(con, trans, Sql, paramC, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' 情報を取得するＳＱＬ文を返す
        ''' </summary>
        ''' <returns>情報を取得するＳＱＬ文</returns>
        ''' <remarks></remarks>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            Dim sqlSb As New StringBuilder()
            sqlSb.Append("SELECT JimushoID, NaibuID, ")
            ' The column list is written by hand, so a column added to the table is not read until
            ' it is listed here.
            sqlSb.Append("MeisaiID, GroupCode, TodofukenCode, ShikuchosonCode, TeishutsuBusu, HikaeBusu, ")
            sqlSb.Append("JumenBusu, Etc1Busu, Etc2Busu, JimushoHikaeBusu, RowVersion, LastUpdateUserID, LastUpdateTime ")
            sqlSb.Append("FROM  M_HtsChihoOutputSettei%NENDO% ")
            sqlSb.Append("WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) ")
            ' Both ORDER BY columns are fixed by the WHERE clause, so this clause imposes no order
            ' among the rows returned.
            sqlSb.Append("ORDER BY JimushoID, NaibuID")
            Return sqlSb.ToString()
        End Function

    End Class
End Namespace
