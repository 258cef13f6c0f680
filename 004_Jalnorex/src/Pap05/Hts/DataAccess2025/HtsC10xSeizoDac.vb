' Reads, inserts and deletes the M_HtsC10xSeizo rows keyed by JimushoID and NaibuID, for the
' IHtsDac interface. The select text is taken from GetSelectSQL without renaming. Inserts go to
' M_HtsC10xSeizo%NENDO% through the dataset-level ExecInsert, and the delete names that table in
' hand-written SQL. Audit columns are written into the caller's rows before the insert. Each
' method uses the caller's con and trans when con is given.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' [HtsC10xSeizoDac]DACクラス
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    <ClassVersion("11.3.0")> _
    Public Class HtsC10xSeizoDac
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
                Return "HtsC10xSeizoData"
            End Get
        End Property
#End Region

#Region " IDACインターフェース実装 "
        ''' <summary>レコードの取得（ヘッダ単位）</summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部ID</param>
        ''' <returns>検索結果データセット(M_HtsC10xSeizo）のデータが含まれます。)</returns>
        ''' <remarks></remarks>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo
            ' SelectSQL already carries @JimushoID and @NaibuID, the names that receive values
            ' below.
            Dim strSql As String = SelectSQL()

            Dim p As New ParameterCollection
            p.Add("@JimushoID", JimushoID)
            p.Add("@NaibuID", NaibuID)

            If con Is Nothing Then
                Return ExecSelect(strSql, p, AddressOf GetHtsC10xSeizo, DataVersion)
            Else
                Return ExecSelect(con, trans, strSql, p, AddressOf GetHtsC10xSeizo, DataVersion)
            End If

        End Function
        ''' <summary>GET用SqlConnectionにわたすデータセットを生成する関数</summary>
        ''' <returns>dataset</returns>
        ''' <remarks></remarks>
        Private Function GetHtsC10xSeizo() As DataSet
            Dim ds As New DataSet
            ' Creates an untyped set with one table named M_HtsC10xSeizo and no columns defined
            ' here.
            ds.Tables.Add("M_HtsC10xSeizo")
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
            ' Changes the caller's rows in place, so the new audit values remain after the call.
            ' Both columns must exist in the table.
            For Each dr In ds.Tables("M_HtsC10xSeizo").Rows
                dr("LastUpdateUserID") = UserID
                ' Now is evaluated once per row, so the times within one call may differ slightly.
                dr("LastUpdateTime") = Now
            Next
            If con Is Nothing Then
                ' Passes the DataSet table name and the target name with its %NENDO% token. The
                ' insert count is returned as it comes back.
                Return ExecInsert(ds, "M_HtsC10xSeizo", "M_HtsC10xSeizo%NENDO%", DataVersion)
            Else
                Return ExecInsert(ds, "M_HtsC10xSeizo", "M_HtsC10xSeizo%NENDO%", con, trans, DataVersion)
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
            ' This hand-written delete must name the same table that InsertInfo targets.
            sql += "DELETE FROM M_HtsC10xSeizo%NENDO% "
            ' Both keys must match, so one call clears every row of that JimushoID and NaibuID
            ' pair.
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
            p.Add("@JimushoID")
            ' Declared without values so GetSelectSQL can form the key filter.
            p.Add("@NaibuID")

            ' No renaming follows, unlike HtsC10Dac, so the built table name is used as it is.
            SB.Append(GetSelectSQL(New HtsC10xSeizoData, p, "M_HtsC10xSeizo"))
            ' Sorting by MeisaiID last fixes the detail order within each JigyoYoshikiKbn.
            SB.Append("ORDER BY JimushoID, NaibuID, JigyoYoshikiKbn, MeisaiID")
            Return SB.ToString
        End Function
#End Region

    End Class
End Namespace
