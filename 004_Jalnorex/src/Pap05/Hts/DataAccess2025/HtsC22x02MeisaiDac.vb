' Reads, inserts and deletes the detail rows of M_HtsC22x02Meisai%NENDO% for one JimushoID and
' NaibuID pair. SELECT and DELETE are hand-written, while the insert goes through the base-class
' ExecInsert, which takes the whole data set. The in-memory table is named M_HtsC22x02Meisai, both
' in the empty set from GetHtsC22x02Meisai and in the table that InsertInfo reads. InsertInfo
' stamps the user ID and time into the caller's rows before inserting. Each public method picks
' the own-connection or the caller-connection overload by checking whether con is Nothing.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports System.Data.SqlClient

Namespace Pap05.Hts.DataAccess2025
    <ClassVersion("11.3.0")> Public Class HtsC22x02MeisaiDac
        Inherits Jalnorex.Pap05.Framework.DataAccess.DacBase
        Implements IHtsDac

        ''' <summary>データセットID</summary>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                Return "HtsC22x02MeisaiData"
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

            ' The SQL text is independent of the key values, so it can be built before the
            ' parameters.
            Dim Sql As String = SelectSQL()

            Dim paramC As New ParameterCollection
            paramC.Add("@JimushoID", JimushoID)
            paramC.Add("@NaibuID", NaibuID)

            ' 情報を取得し返却
            If (con Is Nothing) Then
                ' With a connection, con and trans are passed through so the read can run inside
                ' the caller's transaction.
                Return ExecSelect(Sql, paramC, AddressOf GetHtsC22x02Meisai, DataVersion)
            Else
                Return ExecSelect(con, trans, Sql, paramC, AddressOf GetHtsC22x02Meisai, DataVersion)
            End If
        End Function

        Private Function GetHtsC22x02Meisai() As DataSet
            ' The result is a plain DataSet whose single table has no columns defined here. Its
            ' name must equal the one InsertInfo reads.
            Dim ds As New DataSet

            ds.Tables.Add("M_HtsC22x02Meisai")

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
            For Each dr As DataRow In ds.Tables("M_HtsC22x02Meisai").Rows
                ' ds must contain a table named M_HtsC22x02Meisai. Otherwise the Tables lookup
                ' yields Nothing and the loop throws before any insert.
                dr("LastUpdateUserID") = UserID
                ' The caller's rows are changed in place, and Now is read per row, so the rows of
                ' one call can differ slightly in time.
                dr("LastUpdateTime") = Now
            Next

            If (con Is Nothing) Then
                ' Unlike HtsC22x02Dac, the target name here has no extra x, so the detail rows go
                ' to M_HtsC22x02Meisai%NENDO%.
                Return ExecInsert(ds, "M_HtsC22x02Meisai", "M_HtsC22x02Meisai%NENDO%", DataVersion)
            Else
                Return ExecInsert(ds, "M_HtsC22x02Meisai", "M_HtsC22x02Meisai%NENDO%", con, trans, DataVersion)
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
            ' The DELETE uses the same table and the same two-key filter as SelectSQL, so it
            ' removes exactly the rows that SelectInfo returns.
            Sql &= "DELETE FROM M_HtsC22x02Meisai%NENDO% "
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
            Dim Sql As String = ""
            Sql &= "SELECT JimushoID, NaibuID, "
            ' The column list is fixed here, so a column added to the table is not read until it
            ' is added to this line.
            Sql &= "MeisaiID, MeisaiKbn, ShikuchosonCode, JigyoshoName, Address, BunkatsuKijunNin, BunkatsuStandard, RowVersion, LastUpdateUserID, LastUpdateTime "
            Sql &= "FROM  M_HtsC22x02Meisai%NENDO% "
            Sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
            ' JimushoID and NaibuID are fixed by the filter, so MeisaiID is what actually orders
            ' the detail rows.
            Sql &= "ORDER BY JimushoID, NaibuID, MeisaiID "
            Return Sql
        End Function

    End Class
End Namespace
