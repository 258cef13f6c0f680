' Reads, inserts and deletes the detail rows of table M_HtsB07x04Meisai for one JimushoID/NaibuID
' pair. SelectSQL holds a column list written by hand, and SelectInfo binds the two key values to
' its placeholders. InsertInfo writes the caller's user ID and the current time into every row
' before passing the whole set to ExecInsert, and DeleteInfo removes all rows for the key pair.
' Each public method uses the DacBase overload without a connection when con is Nothing, and
' otherwise the one taking con and trans.
Imports System.Text
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' HtsB07x04MeisaiテーブルDAC
    ''' </summary>
    ''' <remarks>HtsB07x04Meisaiテーブルの締保存、取得、更新、削除処理を提供します。</remarks>
    <ClassVersion("11.3.0")>
    Public Class HtsB07x04MeisaiDac
        Inherits DacBase
        Implements IHtsDac

        ''' <summary>
        ''' HtsB07x04Meisaiデータセット のテーブル名を取得します。
        ''' </summary>
        ''' <value>テーブル名を返します。</value>
        Public ReadOnly Property TypeDataSetId As String Implements IHtsDac.TypeDataSetId
            Get
                ' Constant identifier required by IHtsDac.
                Return "HtsB07x04MeisaiData"
            End Get
        End Property

        ''' <summary>
        ''' データエリア情報を返します。
        ''' </summary>
        ''' <param name="JimushoID">排他キー引数(事務所ID)</param>
        ''' <param name="NaibuID">排他キー引数(内部ID)</param>
        ''' <param name="con">コネクション(デフォルトnull)</param>
        ''' <param name="trans">トランザクション(デフォルトnull)</param>
        ''' <param name="DataVersion">データバージョン</param>
        ''' <returns>HtsB07x04Meisaiデータセットを返します。</returns>
        Public Function SelectInfo(JimushoID As String, NaibuID As Integer, Optional con As SqlClient.SqlConnection = Nothing, Optional trans As SqlClient.SqlTransaction = Nothing, Optional DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo
            Dim selectSql As String = Me.SelectSQL()
            Dim env As New ParameterCollection

            ' These names must match the @JimushoID and @NaibuID placeholders written in
            ' SelectSQL.
            env.Add("@JimushoID", JimushoID)
            env.Add("@NaibuID", NaibuID)

            ' When con is set, trans goes along as it is, even if it is Nothing; DataVersion is
            ' forwarded unchanged.
            If con Is Nothing Then
                Return ExecSelect(selectSql, env, AddressOf GetHtsB07x04Meisai, DataVersion)
            Else
                Return ExecSelect(con, trans, selectSql, env,
                    AddressOf GetHtsB07x04Meisai, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' HtsB07x04Meisai DataSetの参照を返します。
        ''' </summary>
        ''' <returns>HtsB07x04Meisai DataSetを返します。</returns>
        Private Function GetHtsB07x04Meisai() As DataSet
            ' Each call yields a new untyped DataSet holding one empty table named
            ' M_HtsB07x04Meisai.
            Dim ds As New DataSet
            ds.Tables.Add("M_HtsB07x04Meisai")
            Return ds
        End Function

        ''' <summary>
        ''' データを保存します。
        ''' </summary>
        ''' <param name="ds">保存するデータが格納されたHtsB07x04Meisai DataSet</param>
        ''' <param name="con">コネクション(デフォルトnull)</param>
        ''' <param name="trans">トランザクション(デフォルトnull)</param>
        ''' <param name="DataVersion">データバージョン</param>
        ''' <returns>設定された行数</returns>
        Public Function InsertInfo(ds As DataSet, Optional con As SqlClient.SqlConnection = Nothing, Optional trans As SqlClient.SqlTransaction = Nothing, Optional DataVersion As Integer = 0, Optional UserID As String = "") As Integer Implements IHtsDac.InsertInfo
            Dim dr As DataRow
            ' The caller's rows are changed in place and keep the stamps afterwards. Each row
            ' needs LastUpdateUserID and LastUpdateTime columns, and Now is read per row, so the
            ' times can differ slightly.
            For Each dr In ds.Tables("M_HtsB07x04Meisai").Rows
                dr("LastUpdateUserID") = UserID
                dr("LastUpdateTime") = Now
            Next

            ' The table name appears here as a literal and again in DeleteInfo and SelectSQL, so a
            ' rename must change every copy.
            If con Is Nothing Then
                Return ExecInsert(ds, "M_HtsB07x04Meisai", "M_HtsB07x04Meisai%NENDO%", DataVersion)
            Else
                Return ExecInsert(ds, "M_HtsB07x04Meisai", "M_HtsB07x04Meisai%NENDO%", con, trans, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' データを削除します。
        ''' </summary>
        ''' <param name="JimushoID">排他キー引数(事務所ID)</param>
        ''' <param name="NaibuID">排他キー引数(内部ID)</param>
        ''' <param name="con">コネクション(デフォルトnull)</param>
        ''' <param name="trans">トランザクション(デフォルトnull)</param>
        ''' <param name="DataVersion">データバージョン</param>
        ''' <returns>削除された行数</returns>
        Public Function DeleteInfo(JimushoID As String, NaibuID As Integer, Optional con As SqlClient.SqlConnection = Nothing, Optional trans As SqlClient.SqlTransaction = Nothing, Optional DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
            Dim env As New ParameterCollection
            Dim delSql As String = ""
            delSql += "DELETE FROM M_HtsB07x04Meisai%NENDO% "
            ' Both key values are bound as parameters, and every row for the pair is removed,
            ' whatever its MeisaiID.
            delSql += "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

            env.Add("@JimushoID", JimushoID)
            env.Add("@NaibuID", NaibuID)

            If con Is Nothing Then
                Return ExecDelete(delSql, env, DataVersion)
            Else
                Return ExecDelete(con, trans, delSql, env, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' SELECT文を返します。
        ''' </summary>
        ''' <returns>HtsB07x04MeisaiSELECT文を返します。</returns>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            Dim buf As New StringBuilder
            ' The column list is fixed text. A new table column is not returned until it is listed
            ' here, and a listed name missing from the table makes the query fail.
            buf.Append("SELECT JimushoID, NaibuID, MeisaiID, ")
            buf.Append("JigyoNendoDateFrom, JigyoNendoDateTo, ChoseimaeKessonYokukiKurikoshi, ")
            buf.Append("KessonJogaiGaku, SashihikKessonYokukiKurikoshi, ")
            buf.Append("RowVersion, LastUpdateUserID, LastUpdateTime ")
            ' %NENDO% is left in the text as written; this class never replaces it.
            buf.Append("FROM  M_HtsB07x04Meisai%NENDO% ")
            buf.Append("WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) ")
            ' The WHERE clause fixes the first two sort keys, so MeisaiID sets the order of detail
            ' rows within one result.
            buf.Append("ORDER BY JimushoID, NaibuID, MeisaiID")
            ' No typed DataSet is involved, so the result columns follow this list exactly.
            Return buf.ToString
        End Function

    End Class
End Namespace
