' Reads, inserts and deletes detail rows of M_HtsB02Meisai%NENDO% for one JimushoID and NaibuID
' pair, with each row further identified by MeisaiID. SelectSQL lists its columns by hand, and
' SelectInfo fills the M_HtsB02Meisai table that GetHtsB02Meisai creates. InsertInfo stamps the
' audit columns onto the caller's rows, then passes the whole DataSet to a DacBase ExecInsert
' overload. That overload takes the source and target table names separately, so no per-row
' parameters are bound here. Each operation uses the caller's connection and transaction when con
' is given, and the connectionless overloads otherwise.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' HtsB02Meisaiクラス
    ''' </summary>
    ''' <remarks></remarks>
    <ClassVersionAttribute("11.3.0")>
    Public Class HtsB02MeisaiDac
        Inherits DacBase
        Implements IHtsDac

#Region "プロパティ（IHtsDac）"
        ''' <summary>
        ''' DataSet型のID
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public ReadOnly Property TypeDataSetId As String Implements IHtsDac.TypeDataSetId
            Get
                Return "HtsB02MeisaiData"
            End Get
        End Property
#End Region

#Region "共通"
        ''' <summary>
        ''' ＳＥＬＥＣＴ
        ''' </summary>
        ''' <param name="JimushoID">抽出パラメータ：XXXXXX</param>
        ''' <param name="NaibuID">抽出パラメータ：99</param>
        ''' <param name="con">接続されているコネクション</param>
        ''' <param name="trans">トランザクション</param>
        ''' <param name="DataVersion">IHtsDac参照</param>
        ''' <returns>取得したデータセット</returns>
        ''' <remarks></remarks>
        Public Function SelectInfo(JimushoID As String, NaibuID As Integer, Optional con As SqlClient.SqlConnection = Nothing, Optional trans As SqlClient.SqlTransaction = Nothing, Optional DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo
            Dim sql As String = SelectSQL()
            Dim pType As New DacBase.ParameterCollection
            pType.Add("@JimushoID", JimushoID)
            ' The two values match the @JimushoID and @NaibuID placeholders in SelectSQL's WHERE
            ' clause.
            pType.Add("@NaibuID", NaibuID)
            If (con Is Nothing) Then
                ' With no connection, the connectionless ExecSelect is used and trans is not
                ' passed on.
                Return ExecSelect(sql, pType, AddressOf GetHtsB02Meisai, DataVersion)
            End If
            Return ExecSelect(con, trans, sql, pType, AddressOf GetHtsB02Meisai, DataVersion)
        End Function
        Private Function GetHtsB02Meisai() As DataSet
            Dim ds As New DataSet
            ' This is the same DataSet table name that InsertInfo later passes to ExecInsert.
            ds.Tables.Add("M_HtsB02Meisai")
            Return ds
        End Function

        ''' <summary>
        ''' INSERT
        ''' </summary>
        ''' <param name="ds">追加対象データセット</param>
        ''' <param name="con">利用するコネクション</param>
        ''' <param name="trans">利用するトランザクション</param>
        ''' <param name="DataVersion">IHtsDac参照</param>
        ''' <param name="UserID">IHtsDac参照</param>
        ''' <returns>追加したレコードの件数</returns>
        ''' <remarks></remarks>
        Public Function InsertInfo(ds As DataSet, Optional con As SqlClient.SqlConnection = Nothing, Optional trans As SqlClient.SqlTransaction = Nothing, Optional DataVersion As Integer = 0, Optional UserID As String = "") As Integer Implements IHtsDac.InsertInfo
            ' The audit values are written into the caller's DataRows, so the DataSet passed in
            ' keeps them after the call. Now is read separately for each row. A missing
            ' M_HtsB02Meisai table makes ds.Tables return Nothing and the loop throw.
            For Each dr As DataRow In ds.Tables("M_HtsB02Meisai").Rows
                dr("LastUpdateUserID") = UserID
                dr("LastUpdateTime") = Now
            Next

            If con Is Nothing Then
                ' The DataSet table name and the database table name are passed separately.
                ' ExecInsert's result is returned unchanged.
                Return ExecInsert(ds, "M_HtsB02Meisai", "M_HtsB02Meisai%NENDO%", DataVersion)
            Else
                ' Same insert, run on the caller's connection and transaction.
                Return ExecInsert(ds, "M_HtsB02Meisai", "M_HtsB02Meisai%NENDO%", con, trans, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' DELETE
        ''' </summary>
        ''' <param name="JimushoID">削除パラメータ:XXXXXX</param>
        ''' <param name="NaibuID">削除パラメータ:99</param>
        ''' <param name="con">利用するコネクション</param>
        ''' <param name="trans">利用するトランザクション</param>
        ''' <param name="DataVersion">IHtsDac参照</param>
        ''' <returns>削除したレコードの件数</returns>
        ''' <remarks></remarks>
        Public Function DeleteInfo(JimushoID As String, NaibuID As Integer, Optional con As SqlClient.SqlConnection = Nothing, Optional trans As SqlClient.SqlTransaction = Nothing, Optional DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
            Dim PType As New DacBase.ParameterCollection
            Dim SQL As String = ""
            ' Removes every detail row for the pair, whatever its MeisaiID.
            SQL &= "DELETE FROM M_HtsB02Meisai%NENDO% "
            SQL &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
            PType.Add("@JimushoID", JimushoID)
            PType.Add("@NaibuID", NaibuID)
            If (con Is Nothing) Then
                Return ExecDelete(SQL, PType, DataVersion)
            End If
            Return ExecDelete(con, trans, SQL, PType, DataVersion)
        End Function
#End Region

#Region "SQL定義"

        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            Dim SQL As String = ""
            SQL &= "SELECT JimushoID, NaibuID, "
            ' The column list is fixed, so a new table column is not read until it is added here.
            SQL &= "MeisaiID, KabunushiCode, JuniKabushikiSu, JuniGiketsukenSu, KabunushiAddress, KabunushiName, KabunushiZokugara, HiShihaiHojinShusshiKingaku, HiShihaiHojinGiketsukenSu, SonotaKabunushiShusshiKingaku, "
            SQL &= "SonotaKabunushiGiketsukenSu, SonotaKabunushiGiketsukenSuSoto, RowVersion, LastUpdateUserID, LastUpdateTime "
            SQL &= "FROM  M_HtsB02Meisai%NENDO% "
            SQL &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
            ' Sorting by the full key returns rows in MeisaiID order within the pair.
            SQL &= "ORDER BY JimushoID, NaibuID, MeisaiID"
            Return SQL
        End Function

#End Region

    End Class

End Namespace
