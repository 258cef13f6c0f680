' Reads, inserts and deletes rows of M_HtsNoufuListMeisai%NENDO% for one JimushoID and NaibuID,
' and implements IHtsDac so the object can run alone, inside a caller's transaction, or as one
' query of a batch select. SelectSQL builds the shared SELECT text with parameter names only, and
' SelectInfo reuses that text with values. SelectInfoMultiNaibuID builds its own query for several
' NaibuID values. Each Exec call uses its standalone overload when con is Nothing and the
' connection-and-transaction overload otherwise, and DataVersion is passed through unchanged.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports System.Data.SqlClient
Imports System.Text
Namespace Pap05.Hts.DataAccess2025
<ClassVersion("11.3.0")>
Public Class HtsNoufuListMeisaiDac
    Inherits DacBase
    Implements IHtsDac

#Region "IHtsDac_IF"
    ''' <summary>
    ''' HtsNoufuListOutputDac uses this id as the table name of this DAC's batch result and to find
    ''' the matching dataset in its output data.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId As String Implements IHtsDac.TypeDataSetId
        Get
            Return "HtsNoufuListMeisaiData"
        End Get
    End Property

    Public Function SelectInfo(JimushoID As String, NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing,
                               Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

        Dim sql As String = SelectSQL()

        ' パラメータコレクション作成
        Dim param As New DacBase.ParameterCollection
        param.Add("@JimushoID", JimushoID)
        param.Add("@NaibuID", NaibuID)
        ' With no connection the call stands alone; otherwise the query runs on the caller's
        ' connection, and trans is passed as given, so it may be Nothing.
        If (con Is Nothing) Then
            Return ExecSelect(sql, param, AddressOf GetHtsNoufuListMeisai, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, param, AddressOf GetHtsNoufuListMeisai, DataVersion)
        End If
    End Function

    ''' <summary>
    '''　事業所コード、内部ID複数から一覧を返す
    ''' </summary>
    ''' <param name="NaibuID">内部ID複数(SelectNaibuIDでつくった区切り文字付の値)</param>
    Public Function SelectInfoMultiNaibuID(JimushoID As String, NaibuID As String, Optional MeisaiID As Integer = -1, Optional ByVal con As SqlConnection = Nothing,
                               Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet

        Dim param As New DacBase.ParameterCollection

        Dim sql As String = ""
        sql &= "SELECT * FROM M_HtsNoufuListMeisai%NENDO% "
        sql &= "WHERE JimushoID = @JimushoID "
        ' NaibuID is placed into the text as it is, so it must already be a non-empty delimited
        ' list: "3,7" gives "AND NaibuID IN (3,7) ", while an empty value would leave "IN ()".
        sql &= String.Format("AND NaibuID IN ({0}) ", NaibuID)
        param.Add("@JimushoID", JimushoID)

        ' The default -1 means no MeisaiID filter; unlike SelectSQL, this query has no ORDER BY.
        If MeisaiID <> -1 Then
            sql &= "AND MeisaiID = @MeisaiID "
            param.Add("@MeisaiID", MeisaiID)
        End If


        If (con Is Nothing) Then
            Return ExecSelect(sql, param, AddressOf GetHtsNoufuListMeisai, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, param, AddressOf GetHtsNoufuListMeisai, DataVersion)
        End If


    End Function


    ''' <summary>
    ''' Factory handed to ExecSelect: an untyped DataSet with one empty table named
    ''' M_HtsNoufuListMeisai, the same name InsertInfo reads rows from.
    ''' </summary>
    Private Function GetHtsNoufuListMeisai() As DataSet
        Dim ds As New DataSet
        ds.Tables.Add("M_HtsNoufuListMeisai")
        Return ds
    End Function

    Public Function InsertInfo(ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo
        ' Before the insert, every row is stamped with UserID and the current local time. The
        ' dataset must contain a table of this name, because a missing name gives Nothing and
        ' .Rows then fails.
        For Each row As DataRow In ds.Tables("M_HtsNoufuListMeisai").Rows
            '最終更新者ID (テーブル共通カラム引数設定)
            row.Item("LastUpdateUserID") = UserID
            '最終更新日時 (テーブル共通カラム引数設定)
            row.Item("LastUpdateTime") = Now()
        Next

        If (con Is Nothing) Then
            Return ExecInsert(ds, "M_HtsNoufuListMeisai", "M_HtsNoufuListMeisai%NENDO%", DataVersion)
        Else
            Return ExecInsert(ds, "M_HtsNoufuListMeisai", "M_HtsNoufuListMeisai%NENDO%", con, trans, DataVersion)
        End If
    End Function

    Public Function DeleteInfo(JimushoID As String, NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing,
                               Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
        ' パラメータコレクション作成
        Dim param As New DacBase.ParameterCollection
        Dim sql As String = ""
        ' Deletes every row of the JimushoID and NaibuID pair in one statement; the returned count
        ' is whatever ExecDelete reports.
        sql &= "DELETE FROM M_HtsNoufuListMeisai%NENDO% "
        sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
        param.Add("@JimushoID", JimushoID)
        param.Add("@NaibuID", NaibuID)
        If (con Is Nothing) Then
            Return ExecDelete(sql, param, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, param, DataVersion)
        End If
    End Function
#End Region

    Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
        Dim sql As New StringBuilder

        ' パラメタ
        Dim param As New DacBase.ParameterCollection
        ' Only names are added, with no values, because this text is shared: SelectInfo or a batch
        ' select's single parameter set binds the values later.
        param.Add("@JimushoID")
        param.Add("@NaibuID")

        sql.Append(MyBase.GetSelectSQL(New HtsNoufuListMeisaiData, param, "M_HtsNoufuListMeisai"))

        ' This is appended without a leading space, so it relies on the GetSelectSQL text ending
        ' in whitespace.
        sql.Append("ORDER BY JimushoID, NaibuID, MeisaiID")

        Return sql.ToString
    End Function

End Class
End Namespace
