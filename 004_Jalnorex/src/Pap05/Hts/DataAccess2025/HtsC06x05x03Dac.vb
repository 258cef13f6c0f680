' Reads, inserts and deletes rows for one JimushoID/NaibuID pair, taking the column list from base
' helpers instead of writing it out. The base helpers work from HtsC06x05x03Data and the in-memory
' table M_HtsC06x05x03. SelectSQL and InsertInfo both receive text naming M_HtsC06x05x03%NENDO%
' from the base class and rewrite it to M_HtsC06x05x03x%NENDO%, the table DeleteInfo names
' directly. InsertInfo builds one reused parameter per column and runs the insert once per row,
' summing the counts.
Imports System.Data.SqlClient
Imports System.Text
Imports Jalnorex.Pap05.Framework.DataAccess

Imports Jalnorex.Pap05.Framework.Library.Attribute

Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
''' <summary>
''' ＨtsC06x05x03Data のＤＡクラス
''' </summary>
<ClassVersion("11.3.0")> _
Public Class HtsC06x05x03Dac
    Inherits DacBase
    Implements IHtsDac

    ''' <summary>
    ''' データセットID取得
    ''' </summary>
    ''' <value>データセットID</value>
    ''' <returns>データセットID</returns>
    Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
        Get
            Return "HtsC06x05x03Data"
        End Get
    End Property

    ''' <summary>
    ''' キー条件に一致するデータを取得します
    ''' </summary>
    ''' <returns>検索結果のデータセット</returns>
    Public Function SelectInfo(ByVal JimushoID As String _
                             , ByVal NaibuID As Integer _
                             , Optional ByVal con As SqlConnection = Nothing _
                             , Optional ByVal trans As SqlTransaction = Nothing _
                             , Optional ByVal DataVersion As Integer = 0 _
                             ) As DataSet Implements IHtsDac.SelectInfo

        Dim SQL As String = SelectSQL()
        Dim Params As New DacBase.ParameterCollection
        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            Return ExecSelect(SQL, Params, AddressOf GetHtsC06x05x03x, DataVersion)
        Else
            Return ExecSelect(con, trans, SQL, Params, AddressOf GetHtsC06x05x03x, DataVersion)
        End If

    End Function

    Private Function GetHtsC06x05x03x() As DataSet
        Dim ds As New DataSet
        ds.Tables.Add("M_HtsC06x05x03")
        Return ds
    End Function

    ''' <summary>
    ''' データセットの内容をデータベースに保存する
    ''' </summary>
    ''' <param name="ds">保存対象のデータが格納されたデータセット</param>
    ''' <returns>更新件数</returns>
    Public Function InsertInfo(ByVal ds As DataSet _
                             , Optional ByVal con As SqlConnection = Nothing _
                             , Optional ByVal trans As SqlTransaction = Nothing _
                             , Optional ByVal DataVersion As Integer = 0 _
                             , Optional ByVal UserID As String = "" _
                             ) As Integer Implements IHtsDac.InsertInfo

        ' インサートＳＱＬを取得
        Dim InsertSQL As String = GetInsertSQL(ds, "M_HtsC06x05x03")
        ' String.Replace is exact and case-sensitive; if the generated text spells the table name
        ' differently, nothing changes and the insert targets the unsuffixed name.
        InsertSQL = InsertSQL.Replace("M_HtsC06x05x03%NENDO%", "M_HtsC06x05x03x%NENDO%")

        ' 対象のカラム名の一覧を取得
        Dim Columns As ArrayList = GetColumnInfos(ds, False, "M_HtsC06x05x03")

        ' パラメータ名のコレクションを生成
        Dim Params As New ParameterCollection
        ' Each entry is a column name with a leading @, which the comparisons and the Replace
        ' below rely on; ToUpper makes the checks case-insensitive.
        For Each ColumnName As String In Columns
            ' LastUpdateTimeはSQL内で現在時刻を取得するため、パラメータ設定を行わない
            If ColumnName.ToUpper = "@LASTUPDATETIME" Then
                Continue For
            End If
            Params.Add(ColumnName)
        Next

        ' インサート実行
        Dim Updates As Integer = 0
        ' A missing M_HtsC06x05x03 table makes Tables return Nothing and the loop throw; an empty
        ' table returns 0.
        For Each dr As DataRow In ds.Tables("M_HtsC06x05x03").Rows
            For Each ColumnName As String In Columns
                ' LastUpdateUserID is taken from the UserID argument, never from the row.
                If ColumnName.ToUpper = "@LASTUPDATEUSERID" Then
                    Params.Items(ColumnName).Value = UserID
                    Continue For
                ElseIf ColumnName.ToUpper = "@LASTUPDATETIME" Then
                    ' This column has no parameter in Params, so it must be skipped here as well
                    ' as in the loop above.
                    Continue For
                End If
                ' Replace strips every @, not just the first; for example, @NaibuID reads
                ' dr("NaibuID"), and a column absent from the row throws.
                Params.Items(ColumnName).Value = dr(ColumnName.Replace("@", ""))
            Next
            If con Is Nothing Then
                ' The same Params object is refilled for each row and the counts are added; for
                ' example, two rows each reporting 1 return 2.
                Updates = Updates + ExecInsert(InsertSQL, Params, DataVersion)
            Else
                Updates = Updates + ExecInsert(con, trans, InsertSQL, Params, DataVersion)
            End If
        Next

        Return Updates

    End Function

    ''' <summary>
    ''' キー条件に一致するデータを削除します
    ''' </summary>
    ''' <returns>削除件数</returns>
    Public Function DeleteInfo(ByVal JimushoID As String _
                             , ByVal NaibuID As Integer _
                             , Optional ByVal con As SqlConnection = Nothing _
                             , Optional ByVal trans As SqlTransaction = Nothing _
                             , Optional ByVal DataVersion As Integer = 0 _
                             ) As Integer Implements IHtsDac.DeleteInfo

        Dim Params As New DacBase.ParameterCollection
        Dim SQL As String = ""
        ' Names the x-suffixed table directly, matching the rewritten insert and select text.
        SQL = SQL & "DELETE FROM M_HtsC06x05x03x%NENDO% "
        SQL = SQL & "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            Return ExecDelete(SQL, Params, DataVersion)
        Else
            Return ExecDelete(con, trans, SQL, Params, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' キー条件に一致するデータを取得するSQLを生成します
    ''' </summary>
    ''' <returns>データ取得のためのselect文</returns>
    Public Function SelectSQL() As String Implements IHtsDac.SelectSQL

        Dim SQL As New StringBuilder
        ' Only the names are added, with no values; SelectInfo builds a separate collection that
        ' carries the actual key values.
        Dim Params As New ParameterCollection

        Params.Add("@JimushoID")
        Params.Add("@NaibuID")

        ' The select text comes from GetSelectSQL, given a new HtsC06x05x03Data, the key parameter
        ' names and the DataSet table name; this method adds only the ordering and the table
        ' rename.
        SQL.Append(GetSelectSQL(New HtsC06x05x03Data, Params, "M_HtsC06x05x03"))

        ' Within one key pair, rows come back ordered by JigyoYoshikiKbn.
        SQL.Append("ORDER BY JimushoID, NaibuID, JigyoYoshikiKbn")

        ' StringBuilder.Replace changes every occurrence, so any repeat of the table name in the
        ' generated text is renamed too.
        SQL.Replace("M_HtsC06x05x03%NENDO%", "M_HtsC06x05x03x%NENDO%")

        Return SQL.ToString

    End Function

End Class
End Namespace
