' Reads, inserts and deletes the rows of one plan table for a single office ID and internal case
' ID, using the DacBase execution helpers. The DataSet table is M_HtsB05x01, but the database
' table is M_HtsB05x01x%NENDO%. InsertInfo and SelectSQL rewrite the generated SQL to that name,
' and DeleteInfo spells it out. Every statement keeps the %NENDO% token and is sent with
' DataVersion. When a connection is given, each call runs on it and its transaction; otherwise the
' overload without a connection runs.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
''' <summary>
''' B05-1_緊急防災推進事業計画書 のDbアクセスクラス
''' </summary>
<ClassVersionAttribute("11.3.0")> _
Public Class HtsB05x01Dac
    Inherits DacBase
    Implements IHtsDac

#Region "Public プロパティ"

    ''' <summary>
    ''' Data層でのメソッドの戻り値・引数に使われるDataSetのタイプIDを返します
    ''' </summary>
    ''' <returns>DataSetのタイプID</returns>
    ''' <remarks></remarks>
    Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
        Get
            ' Same text as the Data2025 class HtsB05x01Data, which SelectSQL instantiates for
            ' GetSelectSQL.
            Return "HtsB05x01Data"
        End Get
    End Property

#End Region

#Region "Public メソッド"

    ''' <summary>
    ''' 入力されたキーに対応する情報をデータベースから取得します
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">案件内部ID</param>
    ''' <returns>取得結果を格納した DataSet</returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Int32, _
                                         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

        ' The statement text comes from SelectSQL, so these names must match the placeholders it
        ' registers.
        Dim StrSQL As String = SelectSQL()
        Dim Params As New ParameterCollection
        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)

        ' The private helper GetHtsB05x01x still creates a table named M_HtsB05x01, without the x.
        If con Is Nothing Then
            Return ExecSelect(StrSQL, Params, AddressOf GetHtsB05x01x, DataVersion)
        Else
            Return ExecSelect(con, trans, StrSQL, Params, AddressOf GetHtsB05x01x, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 入力されたDataSetの内容を新しいレコードとしてデータベースに書き込みます
    ''' </summary>
    ''' <param name="ds">データを含んだDataSet</param>
    ''' <remarks></remarks>
    Public Overloads Function InsertInfo(ByVal ds As DataSet, _
                                         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0, _
                                         Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

        Dim AryColumnInfos As ArrayList
        Dim i As Integer
        Dim ColumnInfo As String

        Dim Params As New ParameterCollection
        ' GetInsertSQL builds the INSERT from the M_HtsB05x01 DataTable. The reassigned Replace
        ' swaps in the x-suffixed table name, and the text is unchanged if the generated SQL lacks
        ' M_HtsB05x01%NENDO% exactly.
        Dim strSql As String = GetInsertSQL(ds, "M_HtsB05x01")
        strSql = strSql.Replace("M_HtsB05x01%NENDO%", "M_HtsB05x01x%NENDO%")

        ' Returns column names as @-prefixed parameter names, for example @JimushoID for column
        ' JimushoID.
        AryColumnInfos = GetColumnInfos(ds, False, "M_HtsB05x01")

        ' Parameters are created once and reused for every row. LastUpdateTime, matched without
        ' regard to case, gets none, so this method never sends the row's value for it.
        For Each ColumnInfo In AryColumnInfos
            If ColumnInfo.ToUpper <> "@LASTUPDATETIME" Then
                Params.Add(ColumnInfo)
            End If
        Next

        ' i totals the ExecInsert counts, so an empty table yields 0. A missing M_HtsB05x01 table
        ' gives Nothing from ds.Tables, and reading Rows throws.
        i = 0
        For Each row As DataRow In ds.Tables("M_HtsB05x01").Rows
            For Each ColumnInfo In AryColumnInfos
                ' The UserID argument always overrides the row's LastUpdateUserID. The empty
                ' LastUpdateTime branch keeps the Else from indexing a parameter that does not
                ' exist.
                If ColumnInfo.ToUpper = "@LASTUPDATEUSERID" Then
                    Params.Items(ColumnInfo).Value = UserID
                ElseIf ColumnInfo.ToUpper = "@LASTUPDATETIME" Then
                Else
                    ' Stripping @ recovers the column, so @NaibuID reads row("NaibuID"). Each
                    ' value is rebound per row, so no earlier row's value stays bound.
                    Params.Items(ColumnInfo).Value = row(ColumnInfo.Replace("@", ""))
                End If

            Next
            ' Rows are inserted one statement at a time, and this method does not undo earlier
            ' rows if a later one fails.
            If con Is Nothing Then
                i += ExecInsert(strSql, Params, DataVersion)
            Else
                i += ExecInsert(con, trans, strSql, Params, DataVersion)
            End If
        Next

        Return i

    End Function

    ''' <summary>
    ''' 入力されたキーに対応する情報をデータベースから削除します
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">案件内部ID</param>
    ''' <remarks></remarks>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Int32, _
                                         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

        Dim Params As New ParameterCollection
        Dim StrSQL As String = ""

        ' The x-suffixed name written here matches what InsertInfo and SelectSQL reach by
        ' replacement. All rows for the office and case pair are removed.
        StrSQL += "DELETE FROM M_HtsB05x01x%NENDO% "
        StrSQL += "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            Return ExecDelete(StrSQL, Params, DataVersion)
        Else
            Return ExecDelete(con, trans, StrSQL, Params, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 情報を取得するためのSELECT文を返します
    ''' </summary>
    ''' <returns>SELECT文</returns>
    ''' <remarks></remarks>
    Public Function SelectSQL() As String Implements IHtsDac.SelectSQL

        Dim StrSQL As New Text.StringBuilder()
        Dim Params As New ParameterCollection

        ' Only names are registered; SelectInfo binds the values in its own collection.
        Params.Add("@JimushoID")
        Params.Add("@NaibuID")

        ' ORDER BY is appended with no leading space, so the GetSelectSQL text must end with
        ' whitespace.
        StrSQL.Append(GetSelectSQL(New Data2025.HtsB05x01Data, Params, "M_HtsB05x01"))
        StrSQL.Append("ORDER BY JimushoID, NaibuID")

        ' StringBuilder.Replace works in place, so its return value can be dropped, unlike the
        ' String.Replace in InsertInfo.
        StrSQL.Replace("M_HtsB05x01%NENDO%", "M_HtsB05x01x%NENDO%")

        Return StrSQL.ToString

    End Function

#End Region

#Region "Private メソッド"

    ''' <summary>
    ''' DBから取得した結果を詰める空のDataSetの型を返します
    ''' （デリゲート関数）
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetHtsB05x01x() As DataSet

        ' The table name M_HtsB05x01 is the one InsertInfo reads from.
        Dim returnDs As New DataSet
        returnDs.Tables.Add("M_HtsB05x01")

        Return returnDs

    End Function

#End Region

End Class
End Namespace
