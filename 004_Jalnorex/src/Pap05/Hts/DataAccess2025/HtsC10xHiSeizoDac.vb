' Reads, inserts and deletes the M_HtsC10xHiSeizo rows keyed by JimushoID and NaibuID, for the
' IHtsDac interface. The select text comes from GetSelectSQL with no renaming. Inserts target
' M_HtsC10xHiSeizo%NENDO%, and the delete is hand-written against that same name. Inserts stamp
' the audit columns onto the caller's rows and then pass the whole table to the dataset-level
' ExecInsert. Each method uses the caller's con and trans when con is given.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' [HtsC10xHiSeizoDac]DACクラス
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    <ClassVersion("11.3.0")> _
    Public Class HtsC10xHiSeizoDac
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
                Return "HtsC10xHiSeizoData"
            End Get
        End Property
#End Region

#Region " IDACインターフェース実装 "
        ''' <summary>レコードの取得（ヘッダ単位）</summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部ID</param>
        ''' <returns>検索結果データセット(M_HtsC10xHiSeizo）のデータが含まれます。)</returns>
        ''' <remarks></remarks>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo
            ' The statement comes from SelectSQL, so its parameter names must match the two added
            ' below.
            Dim strSql As String = SelectSQL()

            Dim p As New ParameterCollection
            p.Add("@JimushoID", JimushoID)
            p.Add("@NaibuID", NaibuID)

            If con Is Nothing Then
                Return ExecSelect(strSql, p, AddressOf GetHtsC10xHiSeizo, DataVersion)
            Else
                Return ExecSelect(con, trans, strSql, p, AddressOf GetHtsC10xHiSeizo, DataVersion)
            End If

        End Function
        ''' <summary>GET用SqlConnectionにわたすデータセットを生成する関数</summary>
        ''' <returns>dataset</returns>
        ''' <remarks></remarks>
        Private Function GetHtsC10xHiSeizo() As DataSet
            Dim ds As New DataSet
            ' Creates an untyped set whose one table is named M_HtsC10xHiSeizo, with no columns
            ' defined here.
            ds.Tables.Add("M_HtsC10xHiSeizo")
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
            ' Modifies the caller's rows in place. Both audit columns must exist, and UserID
            ' overwrites whatever each row held.
            For Each dr In ds.Tables("M_HtsC10xHiSeizo").Rows
                dr("LastUpdateUserID") = UserID
                ' Now is read again for each row, so rows in one call can carry slightly different
                ' times.
                dr("LastUpdateTime") = Now
            Next
            If con Is Nothing Then
                ' The first two arguments name the DataSet table and the target table with its
                ' %NENDO% token. The insert count is returned unchanged.
                Return ExecInsert(ds, "M_HtsC10xHiSeizo", "M_HtsC10xHiSeizo%NENDO%", DataVersion)
            Else
                Return ExecInsert(ds, "M_HtsC10xHiSeizo", "M_HtsC10xHiSeizo%NENDO%", con, trans, DataVersion)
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
            ' This hand-written statement removes every row for the JimushoID and NaibuID pair at
            ' once.
            sql += "DELETE FROM M_HtsC10xHiSeizo%NENDO% "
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
            ' Names only, so GetSelectSQL can form the key filter. SelectInfo binds values under
            ' these same names.
            p.Add("@JimushoID")
            p.Add("@NaibuID")

            ' Unlike HtsC10Dac, no Replace is applied, so the name GetSelectSQL builds is used as
            ' it is.
            SB.Append(GetSelectSQL(New HtsC10xHiSeizoData, p, "M_HtsC10xHiSeizo"))
            ' Sorting by MeisaiID last gives a fixed detail order within each JigyoYoshikiKbn.
            SB.Append("ORDER BY JimushoID, NaibuID, JigyoYoshikiKbn, MeisaiID")
            Return SB.ToString
        End Function
#End Region

    End Class
End Namespace
