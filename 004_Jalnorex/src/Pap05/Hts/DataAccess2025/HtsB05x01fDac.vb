' Reads, inserts and deletes the single totals row kept for each office ID and internal case ID in
' M_HtsB05x01f%NENDO%. All SQL here is hand-written with a fixed column list, so a schema change
' means editing SelectSQL and InsertInfo together. InsertInfo binds every column by name for each
' DataRow and supplies LastUpdateUserID and LastUpdateTime itself. Every statement keeps the
' %NENDO% token and is passed to DacBase with DataVersion. Passing a connection makes each call
' run on it and its transaction; otherwise the overload without a connection runs.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
''' <summary>
''' B05-1_緊急防災推進事業計画書 合計のDbアクセスクラス
''' </summary>
<ClassVersionAttribute("11.3.0")> _
Public Class HtsB05x01fDac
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
            ' Same text as the Data2025 class name HtsB05x01fData.
            Return "HtsB05x01fData"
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

        ' The fixed SELECT from SelectSQL carries @JimushoID and @NaibuID, and these parameters
        ' bind them by name.
        Dim StrSQL As String = SelectSQL()
        Dim Params As New ParameterCollection
        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)

        ' A null connection selects the overload that takes none; otherwise the caller's
        ' connection and transaction are passed unchanged.
        If con Is Nothing Then
            Return ExecSelect(StrSQL, Params, AddressOf GetHtsB05x01f, DataVersion)
        Else
            Return ExecSelect(con, trans, StrSQL, Params, AddressOf GetHtsB05x01f, DataVersion)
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

        Dim Params As New ParameterCollection
        Dim strSql As String = ""
        ' The column list and the VALUES list must stay in the same order and count: seven data
        ' columns plus two audit columns.
        strSql += "INSERT INTO M_HtsB05x01f%NENDO% "
        strSql += "   ( JimushoID, NaibuID, "
        strSql += "KishuShihonTotal, TokiGenshoTotal, TokiZokaTotal, SashihikiShihonTotal, Biko, LastUpdateUserID, LastUpdateTime) "
        strSql += "VALUES    ( @JimushoID, @NaibuID, "
        strSql += "@KishuShihonTotal, @TokiGenshoTotal, @TokiZokaTotal, @SashihikiShihonTotal, @Biko, @LastUpdateUserID, @LastUpdateTime) "

        ' Each of the nine placeholders gets one parameter, created once and reused for every row.
        Params.Add("@JimushoID")
        Params.Add("@NaibuID")
        Params.Add("@KishuShihonTotal")
        Params.Add("@TokiGenshoTotal")
        Params.Add("@TokiZokaTotal")
        Params.Add("@SashihikiShihonTotal")
        Params.Add("@Biko")
        Params.Add("@LastUpdateUserID")
        Params.Add("@LastUpdateTime")

        ' i totals the ExecInsert counts, so an empty table returns 0. A DataSet without
        ' M_HtsB05x01f gives Nothing from ds.Tables, and reading Rows throws.
        Dim i As Integer = 0
        For Each row As DataRow In ds.Tables("M_HtsB05x01f").Rows

            ' Every parameter is reassigned on each pass, so no value from the previous row stays
            ' bound. Each named column must exist in the row, or the DataRow indexer throws.
            Params.Items("@JimushoID").Value = row("JimushoID")
            Params.Items("@NaibuID").Value = row("NaibuID")
            Params.Items("@KishuShihonTotal").Value = row("KishuShihonTotal")
            Params.Items("@TokiGenshoTotal").Value = row("TokiGenshoTotal")
            Params.Items("@TokiZokaTotal").Value = row("TokiZokaTotal")
            Params.Items("@SashihikiShihonTotal").Value = row("SashihikiShihonTotal")
            ' Whatever the row holds, including DBNull, is passed on as the value.
            Params.Items("@Biko").Value = row("Biko")
            ' The row's own LastUpdateUserID is ignored; the UserID argument is always used.
            Params.Items("@LastUpdateUserID").Value = UserID
            ' Now is read for each row in local time, so rows written in one call can carry
            ' slightly different times. Unlike the generated-SQL variants, this insert sends
            ' LastUpdateTime.
            Params.Items("@LastUpdateTime").Value = Now

            ' Each row is a separate INSERT, and this method does not undo earlier rows if a later
            ' row fails.
            If con Is Nothing Then
                i += ExecInsert(strSql, Params, DataVersion)
            Else
                i += ExecInsert(con, trans, strSql, Params, DataVersion)
            End If

        Next

        ' For example, a table holding one totals row returns whatever count that single
        ' ExecInsert reported.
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

        ' Removes the totals row, or any rows, stored for the office and case pair.
        StrSQL += "DELETE FROM M_HtsB05x01f%NENDO% "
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

        Dim StrSQL As String = ""

        StrSQL += "SELECT JimushoID, NaibuID, "
        ' RowVersion is read here, but InsertInfo does not write it.
        StrSQL += "KishuShihonTotal, TokiGenshoTotal, TokiZokaTotal, SashihikiShihonTotal, Biko, RowVersion, LastUpdateUserID, LastUpdateTime "
        StrSQL += "FROM  M_HtsB05x01f%NENDO% "
        StrSQL += "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
        ' With one row per pair, this ordering only matters if more than one row exists for the
        ' same office and case.
        StrSQL += "ORDER BY JimushoID, NaibuID"

        Return StrSQL

    End Function

#End Region

#Region "Private メソッド"

    ''' <summary>
    ''' DBから取得した結果を詰める空のDataSetの型を返します
    ''' （デリゲート関数）
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetHtsB05x01f() As DataSet

        ' The table name M_HtsB05x01f is the one InsertInfo reads from.
        Dim returnDs As New DataSet
        returnDs.Tables.Add("M_HtsB05x01f")

        Return returnDs

    End Function

#End Region


End Class

End Namespace
