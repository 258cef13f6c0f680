' Reads, inserts and deletes the M_HtsC20JigyoshoMeisai rows keyed by JimushoID and NaibuID, for
' the IHtsDac interface. Insert and delete follow the same pattern as the other detail classes.
' SelectSQL is hand-written: it joins the detail table to a per-code summary of
' M_HtsJigyoshoInfo%NENDO%, so rows come back in JigyoshoNumber order. SelectInfo binds the two
' key values into that text, using the caller's con and trans when con is given.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' [HtsC20JigyoshoMeisaiDac]DACクラス
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    <ClassVersion("11.3.0")> _
    Public Class HtsC20JigyoshoMeisaiDac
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
                Return "HtsC20JigyoshoMeisaiData"
            End Get
        End Property
#End Region

#Region " IDACインターフェース実装 "
        ''' <summary>レコードの取得（ヘッダ単位）</summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部ID</param>
        ''' <returns>検索結果データセット(M_HtsC20JigyoshoMeisaiのデータが含まれます。)</returns>
        ''' <remarks></remarks>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo
            ' The hand-written SelectSQL text contains @JimushoID and @NaibuID, the names bound
            ' below.
            Dim strSql As String = SelectSQL()

            Dim p As New ParameterCollection
            p.Add("@JimushoID", JimushoID)
            p.Add("@NaibuID", NaibuID)

            If con Is Nothing Then
                Return ExecSelect(strSql, p, AddressOf GetHtsC20JigyoshoMeisai, DataVersion)
            Else
                Return ExecSelect(con, trans, strSql, p, AddressOf GetHtsC20JigyoshoMeisai, DataVersion)
            End If

        End Function
        ''' <summary>GET用SqlConnectionにわたすデータセットを生成する関数</summary>
        ''' <returns>dataset</returns>
        ''' <remarks></remarks>
        Private Function GetHtsC20JigyoshoMeisai() As DataSet
            Dim ds As New DataSet
            ' Creates an untyped set with one table named M_HtsC20JigyoshoMeisai and no columns
            ' defined here.
            ds.Tables.Add("M_HtsC20JigyoshoMeisai")
            Return ds
        End Function
        ''' <summary>レコードの登録</summary>
        ''' <param name="ds">登録データセット</param>
        ''' <returns>登録件数</returns>
        ''' <remarks></remarks>
        Public Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing,
                                   Optional ByVal trans As SqlTransaction = Nothing,
                                   Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

            Dim dr As DataRow
            ' Writes the audit values into the caller's rows before inserting, so the caller can
            ' see them after the call.
            For Each dr In ds.Tables("M_HtsC20JigyoshoMeisai").Rows
                dr("LastUpdateUserID") = UserID
                dr("LastUpdateTime") = Now
            Next
            If con Is Nothing Then
                ' Inserts the whole table through DacBase and returns its count unchanged.
                Return ExecInsert(ds, "M_HtsC20JigyoshoMeisai", "M_HtsC20JigyoshoMeisai%NENDO%", DataVersion)
            Else
                Return ExecInsert(ds, "M_HtsC20JigyoshoMeisai", "M_HtsC20JigyoshoMeisai%NENDO%", con, trans, DataVersion)
            End If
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
            ' Only the detail table is affected. The M_HtsJigyoshoInfo rows read by SelectSQL are
            ' left as they are.
            sql += "DELETE FROM M_HtsC20JigyoshoMeisai%NENDO% "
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
            Dim SB As New System.Text.StringBuilder

            SB.Append("SELECT c.JimushoID, c.NaibuID, ")
            ' The column list is explicit, so a column added to the table is not read until it is
            ' listed here too.
            SB.Append("c.ShikuchosonCode, c.MeisaiID, c.KuName, c.KuCode, c.Tsuki, c.Jugyosha, c.KintowariGaku, c.KintowariGakuKbn, c.RowVersion, c.LastUpdateUserID, c.LastUpdateTime ")
            SB.Append("FROM  M_HtsC20JigyoshoMeisai%NENDO% as c,")
            SB.Append("(")
            SB.Append("SELECT ")
            SB.Append("b.JimushoID, ")
            SB.Append("b.NaibuID, ")
            SB.Append("b.ShichosonCode, ")
            ' Produces one row per JimushoID, NaibuID and ShichosonCode, carrying the lowest
            ' JigyoshoNumber for that code. Grouping first stops a detail row from repeating once
            ' per matching JigyoshoInfo row.
            SB.Append("MIN(JigyoshoNumber) AS JigyoshoNumber ")
            SB.Append("FROM ")
            SB.Append("M_HtsJigyoshoInfo%NENDO% as b ")
            SB.Append("GROUP BY ")
            SB.Append("b.JimushoID,b.NaibuID,b.ShichosonCode ")
            SB.Append(") AS a ")
            SB.Append("WHERE ")
            SB.Append("c.JimushoID = a.JimushoID AND ")
            SB.Append("c.NaibuID = a.NaibuID AND ")
            ' The two tables name the code column differently: ShikuchosonCode here and
            ' ShichosonCode in the summary. This is an inner join, so a detail row whose code has
            ' no M_HtsJigyoshoInfo%NENDO% row is not returned.
            SB.Append("c.ShikuchosonCode = a.ShichosonCode AND ")
            SB.Append("(c.JimushoID = @JimushoID) AND (c.NaibuID = @NaibuID) ")
            ' For example, if code A has JigyoshoNumbers 3 and 5 and code B has 1, then A maps to
            ' 3 and B to 1. B's rows therefore come first, then A's, each group ordered by
            ' MeisaiID.
            SB.Append("ORDER BY a.JigyoshoNumber, c.MeisaiID ")

            Return SB.ToString

        End Function
#End Region

    End Class
End Namespace
