' Reads, inserts and deletes rows of the M_HtsC10 DataSet table keyed by JimushoID and NaibuID,
' for the IHtsDac interface. SelectSQL and InsertInfo build their SQL through DacBase and then
' rename M_HtsC10%NENDO% to M_HtsC10x%NENDO%. DeleteInfo writes that x-suffixed name directly, so
' all three must change together. Inserts bind each row's columns to parameters and run one row at
' a time.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' [HtsC10Dac]DACクラス
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    <ClassVersion("11.3.0")> _
    Public Class HtsC10Dac
        Inherits DacBase
        Implements IHtsDac

#Region " HTSコントロール実装 "
        ''' <summary>利用する型付データセットID</summary>
        ''' <value></value>
        ''' <remarks>
        ''' HTSコントロールと型付データセット以外のデータソースへの関連付けを行う場合にインプリメントする必要がある。
        ''' 例としてユーザーコントロールとの連結等があげられる。
        ''' </remarks>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                Return "HtsC10Data"
            End Get
        End Property
#End Region

#Region " IDACインターフェース実装 "
        ''' <summary>レコードの取得（ヘッダ単位）</summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部ID</param>
        ''' <returns>検索結果データセット(M_HtsC10のデータが含まれます。)</returns>
        ''' <remarks></remarks>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo
            ' SQL is built before the parameters are added. The order does not matter because
            ' SelectSQL only declares names and binds no values.
            Dim strSql As String = SelectSQL()

            Dim p As New ParameterCollection
            p.Add("@JimushoID", JimushoID)
            p.Add("@NaibuID", NaibuID)

            If con Is Nothing Then
                Return ExecSelect(strSql, p, AddressOf GetHtsC10x, DataVersion)
            Else
                Return ExecSelect(con, trans, strSql, p, AddressOf GetHtsC10x, DataVersion)
            End If

        End Function
        ''' <summary>GET用SqlConnectionにわたすデータセットを生成する関数</summary>
        ''' <returns>dataset</returns>
        ''' <remarks></remarks>
        Private Function GetHtsC10x() As DataSet
            ' Creates an untyped DataSet whose single table is named M_HtsC10, with no columns
            ' defined here. Unlike the typed sets used elsewhere, no CaseSensitive setting is
            ' applied.
            Dim ds As New DataSet
            ds.Tables.Add("M_HtsC10")
            Return ds
        End Function
        ''' <summary>レコードの登録</summary>
        ''' <param name="ds">登録データセット</param>
        ''' <returns>登録件数</returns>
        ''' <remarks></remarks>
        Public Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing,
                                   Optional ByVal trans As SqlTransaction = Nothing,
                                   Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo
            Dim p As New ParameterCollection
            Dim strSql As String
            strSql = GetInsertSQL(ds, "M_HtsC10")
            strSql = strSql.Replace("M_HtsC10%NENDO%", "M_HtsC10x%NENDO%")
            ' Entries are @-prefixed parameter names, and the matching column name is the entry
            ' with the @ removed.
            Dim arrColumnInfos As ArrayList = GetColumnInfos(ds, False, "M_HtsC10")
            '@LastUpdateTimeは追加しない
            For Each strColumnInfo As String In arrColumnInfos
                If strColumnInfo.ToUpper <> "@LASTUPDATETIME" Then
                    p.Add(strColumnInfo)
                End If
            Next

            Dim intResult As Integer = 0

            ' Each row fills the same parameter objects and is inserted on its own. The returned
            ' counts are added up, so an empty table gives 0.
            For Each dr As DataRow In ds.Tables("M_HtsC10").Rows
                For Each strColumnInfo As String In arrColumnInfos
                    If strColumnInfo.ToUpper = "@LASTUPDATEUSERID" Then
                        ' The UserID argument overrides the row's own value. Because of ToUpper,
                        ' the casing of the entry name does not matter.
                        p(strColumnInfo).Value = UserID
                    ElseIf strColumnInfo.ToUpper = "@LASTUPDATETIME" Then
                        'システム日付に変更するためパラメータ追加しない
                    Else
                        ' Every @ in the entry is removed, and the row must have a column with
                        ' that name.
                        p(strColumnInfo).Value = dr(strColumnInfo.Replace("@", ""))
                    End If
                Next
                If con Is Nothing Then
                    intResult += ExecInsert(strSql, p, DataVersion)
                Else
                    intResult += ExecInsert(con, trans, strSql, p, DataVersion)
                End If
            Next
            Return intResult
        End Function
        ''' <summary>レコードの削除</summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部ID</param>
        ''' <returns>削除件数</returns>
        ''' <remarks></remarks>
        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
            Dim p As New ParameterCollection
            Dim sql As String
            sql = ""
            ' This statement is hand-written rather than built, so it must name the same
            ' x-suffixed table that SelectSQL and InsertInfo produce through Replace.
            sql += "DELETE FROM M_HtsC10x%NENDO% "
            ' Both keys must match, so one call removes every row for that JimushoID and NaibuID
            ' pair. The count returned comes from ExecDelete.
            sql += "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

            p.Add("@JimushoID", JimushoID)
            p.Add("@NaibuID", NaibuID)

            If con Is Nothing Then
                Return ExecDelete(sql, p, DataVersion)
            Else
                Return ExecDelete(con, trans, sql, p, DataVersion)
            End If
        End Function
        ''' <summary>データセットに関連付けるSetSelectCommandとして使用可能なSQL文を作成する</summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            Dim p As New ParameterCollection
            Dim SB As New System.Text.StringBuilder
            ' Declared without values so GetSelectSQL can form the key filter. SelectInfo binds
            ' values under these same names.
            p.Add("@JimushoID")
            p.Add("@NaibuID")

            SB.Append(GetSelectSQL(New HtsC10Data, p, "M_HtsC10"))
            SB.Append("ORDER BY JimushoID, NaibuID, JigyoYoshikiKbn")
            ' This runs over the whole buffer after ORDER BY is appended. Only the table name from
            ' GetSelectSQL contains the replaced text.
            SB.Replace("M_HtsC10%NENDO%", "M_HtsC10x%NENDO%")
            Return SB.ToString
        End Function
#End Region
    End Class
End Namespace
