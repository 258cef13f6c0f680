' Reads, inserts and deletes the rows of M_CmmZaimuInyoKomonsaki that belong to one JimushoID and
' NaibuID pair. SelectInfo binds both values to the placeholders in SelectSQL and uses
' GetCmmZaimuInyoKomonsaki as the DataSet factory. DeleteInfo removes the rows matched by that
' same filter, while InsertInfo takes JimushoID and NaibuID from each DataSet row rather than from
' arguments. Each call goes to the connection-less base overload when con is Nothing, and
' otherwise to the overload given the caller's con and trans.
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' 財務印影付録　顧問先マスタアクセッサー
    ''' </summary>
    <ClassVersion("11.3.0")>
    Public Class CmmZaimuInyoKomonsakiDac
        Inherits DacBase
        Implements IHtsDac 'Hts2020固有

#Region " DB操作処理 "
        ''' <summary>
        ''' データセットID
        ''' </summary>
        ''' <returns></returns>
        Public ReadOnly Property TypeDataSetId As String Implements IHtsDac.TypeDataSetId
            Get
                ' A constant IHtsDac identifier, distinct from the table name
                ' M_CmmZaimuInyoKomonsaki used by the DataSet.
                Return "CmmZaimuInyoKomonsakiData"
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
        ''' <returns>データテーブル</returns>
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

            ' This query contains @JimushoID and @NaibuID, so both values must be bound below
            ' before it runs.
            Dim sql As String = SelectSQL()

            Dim params As New ParameterCollection
            ' The parameter names must match the placeholders exactly. For example, JimushoID
            ' "A01" with NaibuID 5 returns only the rows holding both values, ordered by Renban.
            params.Add("@JimushoID", JimushoID)
            params.Add("@NaibuID", NaibuID)

            ' The branch is chosen by con alone, in the same way as in InsertInfo and DeleteInfo.
            If con Is Nothing Then
                Return ExecSelect(sql, params, AddressOf GetCmmZaimuInyoKomonsaki, DataVersion)
            Else
                Return ExecSelect(con, trans, sql, params, AddressOf GetCmmZaimuInyoKomonsaki, DataVersion)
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
        Private Function GetCmmZaimuInyoKomonsaki() As DataSet
            ' Creates the empty table whose name InsertInfo later looks up with ds.Tables;
            ' renaming it in only one place makes that lookup return Nothing.
            Dim ds As New DataSet
            ds.Tables.Add("M_CmmZaimuInyoKomonsaki")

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
            ' JimushoID and NaibuID are written from each row, so one call can insert rows for
            ' several pairs, while SelectInfo and DeleteInfo each work on a single pair.
            sql = sql & "INSERT INTO M_CmmZaimuInyoKomonsaki "
            sql = sql & "   ( JimushoID, NaibuID, "
            sql = sql & "Renban, PapwinID, PapwinUnit, KomonsakiName, LastUpdateUserID, LastUpdateTime) "
            sql = sql & "VALUES    ( @JimushoID, @NaibuID, "
            sql = sql & "@Renban, @PapwinID, @PapwinUnit, @KomonsakiName, @LastUpdateUserID, @LastUpdateTime) "

            ' The values are left unset here and filled for each row; the collection is shared
            ' across iterations, so all eight are reassigned on every pass.
            params.Add("@JimushoID")
            params.Add("@NaibuID")
            params.Add("@Renban")
            params.Add("@PapwinID")
            params.Add("@PapwinUnit")
            params.Add("@KomonsakiName")
            params.Add("@LastUpdateUserID")
            params.Add("@LastUpdateTime")

            ' For example, a table holding Renban 1 to 3 for one pair produces three INSERTs, and
            ' if each reports 1 the method returns 3.
            Dim ret As Integer = 0
            For Each dr As DataRow In ds.Tables("M_CmmZaimuInyoKomonsaki").Rows
                ' The row columns JimushoID, NaibuID, Renban, PapwinID, PapwinUnit and
                ' KomonsakiName must exist; a DBNull value is assigned as the row holds it.
                params("@JimushoID").Value = dr("JimushoID")
                params("@NaibuID").Value = dr("NaibuID")
                params("@Renban").Value = dr("Renban")
                params("@PapwinID").Value = dr("PapwinID")
                params("@PapwinUnit").Value = dr("PapwinUnit")
                params("@KomonsakiName").Value = dr("KomonsakiName")
                ' UserID and the per-row DateTime.Now are used in place of any audit values the
                ' row may carry.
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
            sql = sql & "DELETE FROM M_CmmZaimuInyoKomonsaki "
            ' Uses the same filter as SelectSQL, so this removes exactly the set that SelectInfo
            ' returns for the same JimushoID and NaibuID; rows of other pairs are untouched.
            sql = sql & "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

            ' A pair with no rows matches nothing, and the statement affects no rows.
            params.Add("@JimushoID", JimushoID)
            params.Add("@NaibuID", NaibuID)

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
            sql = sql & "SELECT JimushoID, NaibuID, "
            ' RowVersion and the audit columns are read in addition to the six columns that
            ' InsertInfo writes.
            sql = sql & "Renban, PapwinID, PapwinUnit, KomonsakiName, RowVersion, LastUpdateUserID, LastUpdateTime "
            sql = sql & "FROM  M_CmmZaimuInyoKomonsaki "
            sql = sql & "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
            ' Within one JimushoID and NaibuID pair the first two sort keys are constant, so rows
            ' come back in Renban order.
            sql = sql & "ORDER BY JimushoID, NaibuID, Renban "

            Return sql
        End Function
#End Region

    End Class
End Namespace
