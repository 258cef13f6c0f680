' Reads, inserts and deletes the detail rows of table M_HtsB07x01Meisai for one JimushoID/NaibuID
' pair, using the statement and execution helpers inherited from DacBase. SelectInfo takes its
' statement from SelectSQL. SelectSQL builds the column list from the typed set that
' GetHtsB07x01Meisai creates. InsertInfo stamps every row and then hands the whole set to
' ExecInsert. Every public method calls the DacBase overload without a connection when con is
' Nothing, and otherwise the overload taking con and trans.
Imports System.Text
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' HtsB07x01MeisaiテーブルDAC
    ''' </summary>
    ''' <remarks>HtsB07x01Meisaiテーブルの締保存、取得、更新、削除処理を提供します。</remarks>
    <ClassVersion("11.3.0")>
    Public Class HtsB07x01MeisaiDac
        Inherits DacBase
        Implements IHtsDac

        ''' <summary>
        ''' Used by InsertInfo and SelectSQL, but DeleteInfo writes the table name literally in its
        ''' SQL, so a rename must change both places.
        ''' </summary>
        Private Const TableName As String = "M_HtsB07x01Meisai"

        ''' <summary>
        ''' HtsB07x01Meisaiデータセット のテーブル名を取得します。
        ''' </summary>
        ''' <value>テーブル名を返します。</value>
        Public ReadOnly Property TypeDataSetId As String Implements IHtsDac.TypeDataSetId
            Get
                ' Constant required by IHtsDac; it matches the name of the typed DataSet class
                ' that GetHtsB07x01Meisai creates.
                Return "HtsB07x01MeisaiData"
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
        ''' <returns>HtsB07x01Meisaiデータセットを返します。</returns>
        Public Function SelectInfo(JimushoID As String, NaibuID As Integer, Optional con As SqlClient.SqlConnection = Nothing, Optional trans As SqlClient.SqlTransaction = Nothing, Optional DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo
            Dim selectSql As String = Me.SelectSQL()
            Dim env As New ParameterCollection

            ' These names must match the @JimushoID and @NaibuID placeholders that SelectSQL
            ' declares.
            env.Add("@JimushoID", JimushoID)
            env.Add("@NaibuID", NaibuID)

            ' When con is given, trans is passed on as it is, even if it is Nothing; DataVersion
            ' is forwarded unchanged on both paths.
            If con Is Nothing Then
                Return ExecSelect(selectSql, env, AddressOf GetHtsB07x01Meisai, DataVersion)
            Else
                Return ExecSelect(con, trans, selectSql, env,
                    AddressOf GetHtsB07x01Meisai, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' HtsB07x01Meisai DataSetの参照を返します。
        ''' </summary>
        ''' <returns>HtsB07x01Meisai DataSetを返します。</returns>
        Private Function GetHtsB07x01Meisai() As DataSet
            ' A new typed set on every call, so calls never share a DataSet instance.
            Dim ds As New HtsB07x01MeisaiData
            Return ds
        End Function

        ''' <summary>
        ''' データを保存します。
        ''' </summary>
        ''' <param name="ds">保存するデータが格納されたHtsB07x01Meisai DataSet</param>
        ''' <param name="con">コネクション(デフォルトnull)</param>
        ''' <param name="trans">トランザクション(デフォルトnull)</param>
        ''' <param name="DataVersion">データバージョン</param>
        ''' <returns>設定された行数</returns>
        Public Function InsertInfo(ds As DataSet, Optional con As SqlClient.SqlConnection = Nothing, Optional trans As SqlClient.SqlTransaction = Nothing, Optional DataVersion As Integer = 0, Optional UserID As String = "") As Integer Implements IHtsDac.InsertInfo
            Dim dr As DataRow
            ' The rows are changed in the caller's own DataSet, so the stamps remain after the
            ' call. Each row must have LastUpdateUserID and LastUpdateTime columns, or the DataRow
            ' indexer throws.
            For Each dr In ds.Tables(TableName).Rows
                dr("LastUpdateUserID") = UserID
                ' Now is read once per row, so rows stamped in one call can differ slightly in
                ' time.
                dr("LastUpdateTime") = Now
            Next

            ' The %NENDO% token in the target name is passed on as written; this class never
            ' replaces it.
            If con Is Nothing Then
                Return ExecInsert(ds, TableName, TableName & "%NENDO%", DataVersion)
            Else
                Return ExecInsert(ds, TableName, TableName & "%NENDO%", con, trans, DataVersion)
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
            delSql += "DELETE FROM M_HtsB07x01Meisai%NENDO% "
            ' Deletes every row for the key pair, whatever its MeisaiID.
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
        ''' <returns>HtsB07x01MeisaiSELECT文を返します。</returns>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            ' 2000 is only the starting capacity; the builder grows if the text is longer.
            Dim buf As New StringBuilder(2000)
            Dim dsHtsB07x01Meisai As DataSet
            Dim env As New ParameterCollection

            ' Names only, without values; SelectInfo binds values to these same names later.
            env.Add("@JimushoID")
            env.Add("@NaibuID")
            dsHtsB07x01Meisai = GetHtsB07x01Meisai()

            buf.Append(GetSelectSQL(dsHtsB07x01Meisai, env, TableName))
            ' The clause has no leading space, so it is joined directly to the text GetSelectSQL
            ' returns; within one key pair, MeisaiID sets the row order.
            buf.Append("ORDER BY JimushoID, NaibuID, MeisaiID")

            Return buf.ToString
        End Function

    End Class
End Namespace
