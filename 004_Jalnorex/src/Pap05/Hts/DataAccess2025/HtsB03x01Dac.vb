' Reads, inserts and deletes the rows of one report table for a single office ID and internal case
' ID, using the shared DacBase execution helpers. Each method builds SQL whose table name still
' contains the %NENDO% token. It passes that SQL, along with DataVersion, to an ExecSelect,
' ExecInsert or ExecDelete overload. The DataSet table is named M_HtsB03x01, but the SQL targets
' M_HtsB03x01x%NENDO%, so generated statements are rewritten to the x-suffixed name before they
' run. If a connection is passed, the call uses that connection and transaction; otherwise the
' overload without a connection is used.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
''' <summary>
''' B03-1_事故等報告書 のDbアクセスクラス
''' </summary>
<ClassVersionAttribute("11.3.0")> _
Public Class HtsB03x01Dac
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
            ' This ID is the same text as the Data2025 class name HtsB03x01Data, whose instance
            ' SelectSQL hands to GetSelectSQL.
            Return "HtsB03x01Data"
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

        ' SelectSQL supplies only the statement text. The values are bound here, so these
        ' parameter names must match the ones SelectSQL registers.
        Dim StrSQL As String = SelectSQL()
        Dim Params As New ParameterCollection
        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)

        ' A null connection selects the overload that takes no connection. Otherwise the caller's
        ' connection and transaction, which may be Nothing, are passed through unchanged.
        If con Is Nothing Then
            Return ExecSelect(StrSQL, Params, AddressOf GetHtsB03x01, DataVersion)
        Else
            Return ExecSelect(con, trans, StrSQL, Params, AddressOf GetHtsB03x01, DataVersion)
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
                                         Optional ByVal UserId As String = "") As Integer Implements IHtsDac.InsertInfo

        Dim AryColumnInfos As ArrayList
        Dim i As Integer
        Dim ColumnInfo As String

        Dim Params As New ParameterCollection
        ' GetInsertSQL builds the INSERT from the DataSet's M_HtsB03x01 table. String.Replace
        ' returns a new string, so the result must be reassigned. If the generated text does not
        ' contain M_HtsB03x01%NENDO% exactly, the text is left unchanged.
        Dim strSql As String = GetInsertSQL(ds, "M_HtsB03x01")
        strSql = strSql.Replace("M_HtsB03x01%NENDO%", "M_HtsB03x01x%NENDO%")

        ' Column names come back as parameter names with a leading @. For example, NaibuID appears
        ' as @NaibuID, and the row loop turns it back into the column name.
        AryColumnInfos = GetColumnInfos(ds, False, "M_HtsB03x01")

        ' Parameters are registered once and reused for every row. LastUpdateTime, matched without
        ' regard to case through ToUpper, gets no parameter, so this method never sends the row's
        ' value for it.
        For Each ColumnInfo In AryColumnInfos
            If ColumnInfo.ToUpper <> "@LASTUPDATETIME" Then
                Params.Add(ColumnInfo)
            End If
        Next

        ' i adds up the counts returned by each ExecInsert, so an empty table returns 0. If the
        ' M_HtsB03x01 table is missing, ds.Tables returns Nothing and reading Rows throws.
        i = 0
        For Each row As DataRow In ds.Tables("M_HtsB03x01").Rows
            For Each ColumnInfo In AryColumnInfos
                ' LastUpdateUserID always takes the UserId argument, overriding the row's value.
                ' The empty LastUpdateTime branch only keeps that name out of the final Else,
                ' which would look up a parameter that was never added.
                If ColumnInfo.ToUpper = "@LASTUPDATEUSERID" Then
                    Params.Items(ColumnInfo).Value = UserId
                ElseIf ColumnInfo.ToUpper = "@LASTUPDATETIME" Then
                Else
                    ' Removing @ maps a parameter back to its column, so @JimushoID reads
                    ' row("JimushoID"). Every bound value is reassigned on each pass, so no value
                    ' carries over from the previous row.
                    Params.Items(ColumnInfo).Value = row(ColumnInfo.Replace("@", ""))
                End If
            Next
            ' Each row runs as its own INSERT. This method does not undo rows already inserted if
            ' a later row fails.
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
    ''' （使われなくなったテーブル情報を削除する目的で作成）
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

        ' The x-suffixed name is written out directly here and matches the name InsertInfo and
        ' SelectSQL reach by replacement. Every row for the office and case pair is removed.
        StrSQL += "DELETE FROM M_HtsB03x01x%NENDO% "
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

        ' Only the names are registered here; SelectInfo builds its own collection carrying the
        ' values.
        Params.Add("@JimushoID")
        Params.Add("@NaibuID")

        ' ORDER BY is appended with no leading space, so the text from GetSelectSQL has to end
        ' with whitespace.
        StrSQL.Append(GetSelectSQL(New Data2025.HtsB03x01Data, Params, "M_HtsB03x01"))
        StrSQL.Append("ORDER BY JimushoID, NaibuID")

        ' StringBuilder.Replace edits the buffer in place, unlike String.Replace in InsertInfo, so
        ' its return value can be ignored.
        StrSQL.Replace("M_HtsB03x01%NENDO%", "M_HtsB03x01x%NENDO%")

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
    Private Function GetHtsB03x01() As DataSet

        ' The table name must be M_HtsB03x01, the same name InsertInfo looks up.
        Dim returnDs As New DataSet
        returnDs.Tables.Add("M_HtsB03x01")

        Return returnDs

    End Function

#End Region

End Class
End Namespace
