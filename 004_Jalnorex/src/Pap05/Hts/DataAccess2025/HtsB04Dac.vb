' Reads, inserts and deletes the rows of one planning table for an office ID and internal case ID
' pair, built on the DacBase helpers. The DataSet side uses the table name M_HtsB04, while every
' statement targets M_HtsB04x%NENDO%. InsertInfo and SelectSQL reach that name by rewriting SQL
' that DacBase generates; DeleteInfo writes it out directly. Each statement keeps the %NENDO%
' token and is passed to an Exec overload together with DataVersion. A connection argument
' switches each call to the overload that runs on the caller's connection and transaction.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025
''' <summary>
''' B04_資金計画表_生成時のDbアクセスクラス
''' </summary>
<ClassVersionAttribute("11.3.0")> _
Public Class HtsB04Dac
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
            ' Same text as the Data2025 class HtsB04Data, an instance of which SelectSQL passes to
            ' GetSelectSQL.
            Return "HtsB04Data"
        End Get
    End Property

#End Region

#Region "Public メソッド"

    ''' <summary>
    ''' 入力されたキーに対応する情報をデータベースから取得します
    ''' （NaibuIDをキーにした検索）
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">案件内部ID</param>
    ''' <returns>取得結果を格納した DataSet</returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Int32, _
                                         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

        ' The statement comes from SelectSQL, and its @JimushoID and @NaibuID placeholders are
        ' bound here by name.
        Dim StrSQL As String = SelectSQL()
        Dim Params As New ParameterCollection
        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)

        ' With no connection the overload without one runs. Otherwise the given connection and
        ' transaction, which may be Nothing, are passed on as they are.
        If con Is Nothing Then
            Return ExecSelect(StrSQL, Params, AddressOf GetHtsB04, DataVersion)
        Else
            Return ExecSelect(con, trans, StrSQL, Params, AddressOf GetHtsB04, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 入力されたDataSetの内容を新しいレコードとしてデータベースに書き込みます
    ''' </summary>
    ''' <param name="ds">データを含んだDataSet</param>
    ''' <returns>登録件数</returns>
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
        ' The generated INSERT names M_HtsB04%NENDO%. Replace swaps in M_HtsB04x%NENDO% and must
        ' be reassigned because strings are immutable. If the generated text lacks that exact
        ' substring, it stays unchanged.
        Dim strSql As String = GetInsertSQL(ds, "M_HtsB04")
        strSql = strSql.Replace("M_HtsB04%NENDO%", "M_HtsB04x%NENDO%")

        ' Each entry is a column name prefixed with @, for example @NaibuID for column NaibuID.
        AryColumnInfos = GetColumnInfos(ds, False, "M_HtsB04")

        ' The collection is filled once and reused for every row. No parameter is created for
        ' LastUpdateTime, whatever its case, so this method never sends the row's value for it.
        For Each ColumnInfo In AryColumnInfos
            If ColumnInfo.ToUpper <> "@LASTUPDATETIME" Then
                Params.Add(ColumnInfo)
            End If
        Next

        ' The return value is the sum of ExecInsert counts, so zero rows give 0. A DataSet without
        ' an M_HtsB04 table makes ds.Tables return Nothing, and reading Rows then throws.
        i = 0
        For Each row As DataRow In ds.Tables("M_HtsB04").Rows
            For Each ColumnInfo In AryColumnInfos

                ' The UserID argument always replaces the row's LastUpdateUserID. The empty
                ' LastUpdateTime branch stops the Else from looking up a parameter that was never
                ' added.
                If ColumnInfo.ToUpper = "@LASTUPDATEUSERID" Then
                    Params.Items(ColumnInfo).Value = UserID
                ElseIf ColumnInfo.ToUpper = "@LASTUPDATETIME" Then
                Else
                    ' Dropping @ gives back the column name, so @NaibuID reads row("NaibuID").
                    ' Each value is overwritten per row, so nothing from the previous row remains
                    ' bound.
                    Params.Items(ColumnInfo).Value = row(ColumnInfo.Replace("@", ""))
                End If

            Next
            ' One INSERT is issued per row. Rows written before a failure are not undone by this
            ' method.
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
    ''' <returns>更新件数</returns>
    ''' <remarks></remarks>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Int32, _
                                         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

        Dim Params As New ParameterCollection
        Dim StrSQL As String = ""

        ' The M_HtsB04x%NENDO% name is written here by hand and matches what InsertInfo and
        ' SelectSQL produce by replacement. Every row for the office and case pair is deleted.
        StrSQL += "DELETE FROM M_HtsB04x%NENDO% "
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

        ' Names only; SelectInfo creates a separate collection with the values.
        Params.Add("@JimushoID")
        Params.Add("@NaibuID")

        ' ORDER BY is appended with no leading space, so the GetSelectSQL text must end in
        ' whitespace.
        StrSQL.Append(GetSelectSQL(New Data2025.HtsB04Data, Params, "M_HtsB04"))
        StrSQL.Append("ORDER BY JimushoID, NaibuID")

        ' StringBuilder.Replace changes the buffer itself, so, unlike the String.Replace in
        ' InsertInfo, its result need not be kept.
        StrSQL.Replace("M_HtsB04%NENDO%", "M_HtsB04x%NENDO%")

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
    Private Function GetHtsB04() As DataSet

        ' The table is named M_HtsB04, the name InsertInfo reads from.
        Dim returnDs As New DataSet
        returnDs.Tables.Add("M_HtsB04")

        Return returnDs

    End Function

#End Region


End Class
End Namespace
