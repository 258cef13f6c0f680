' Reads, inserts and deletes the single-record data for one JimushoID/NaibuID key pair. Rows move
' between an in-memory table named M_HtsC06x05x02x04 and the database table
' M_HtsC06x05x02x04x%NENDO%. SelectInfo takes its statement from SelectSQL and hands
' GetHtsC06x05x02x04x to the base class as the source of the result DataSet. InsertInfo builds its
' statement and parameter list by hand and runs it once per row, while DeleteInfo removes every
' row for the key. Each public method runs on the base class's own connection when con is Nothing,
' or on the caller's con and trans otherwise.
Imports System.Data.SqlClient
Imports System.Text
Imports Jalnorex.Pap05.Framework.DataAccess

Imports Jalnorex.Pap05.Framework.Library.Attribute

Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
''' <summary>
''' ＨtsC06x05x02x04Data のＤＡクラス
''' </summary>
<ClassVersion("11.3.0")> _
Public Class HtsC06x05x02x04Dac
    Inherits DacBase
    Implements IHtsDac

    ''' <summary>
    ''' データセットID取得
    ''' </summary>
    ''' <value>データセットID</value>
    ''' <returns>データセットID</returns>
    Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
        Get
            ' Fixed identifier exposed through IHtsDac; no method in this class reads it.
            Return "HtsC06x05x02x04Data"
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

        ' The statement still contains the %NENDO% token; this class never substitutes it and
        ' passes it unchanged to ExecSelect along with DataVersion.
        Dim SQL As String = SelectSQL()
        Dim Params As New DacBase.ParameterCollection
        ' Both key values travel as parameters rather than as text, matching the @JimushoID and
        ' @NaibuID placeholders that SelectSQL writes.
        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)

        ' A null con selects the overload that takes no connection; a non-null con is passed
        ' together with trans even when trans is Nothing.
        If con Is Nothing Then
            ' AddressOf passes GetHtsC06x05x02x04x as a delegate, so the base class gets the empty
            ' DataSet shape from this class.
            Return ExecSelect(SQL, Params, AddressOf GetHtsC06x05x02x04x, DataVersion)
        Else
            Return ExecSelect(con, trans, SQL, Params, AddressOf GetHtsC06x05x02x04x, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' Returns a new DataSet with one empty table named M_HtsC06x05x02x04, without the trailing x
    ''' of the database table; InsertInfo reads rows from a table of this same name, so the two
    ''' names must stay in step.
    ''' </summary>
    Private Function GetHtsC06x05x02x04x() As DataSet
        Dim ds As New DataSet
        ds.Tables.Add("M_HtsC06x05x02x04")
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

        Dim SQL As New StringBuilder

        Dim Params As New ParameterCollection

        ' The database table carries an extra x compared with the DataSet table read below;
        ' RowVersion is selected by SelectSQL but is not in this column list, so the insert never
        ' supplies it.
        SQL.Append("INSERT INTO M_HtsC06x05x02x04x%NENDO% ")
        SQL.Append("   ( JimushoID, NaibuID, ")
        SQL.Append("ToukiShisanChoboGaku, ToukiShasaiGaku, ToukiShisanGaku, ToukiTokuteiKabuChoboGaku, ZenkiJigyoNendoDateFrom, ZenkiJigyoNendoDateTo, ZenkiShisanChoboGaku, ZenkiShasaiGaku, ZenkiShisanGaku, ZenkiTokuteiKabuChoboGaku, ")
        SQL.Append("TokuteiKabuChoboRate, TokuteiKabuChoboKojoGaku, ToukiHakkoKabuTotal, ToukiHoyuJikoKabuTotal, ToukiHoyuKabuChoboTotal, ToukiKashitsukeTotal, ToukiShasaiTotal, ToukiKashitukeShasaiTotal, ZenkiHakkoKabuTotal, ZenkiHoyuJikoKabuTotal, ")
        SQL.Append("ZenkiHoyuKabuChoboTotal, ZenkiKashitsukeTotal, ZenkiShasaiTotal, ZenkiKashitukeShasaiTotal, LastUpdateUserID, LastUpdateTime) ")
        SQL.Append("VALUES    ( @JimushoID, @NaibuID, ")
        SQL.Append("@ToukiShisanChoboGaku, @ToukiShasaiGaku, @ToukiShisanGaku, @ToukiTokuteiKabuChoboGaku, @ZenkiJigyoNendoDateFrom, @ZenkiJigyoNendoDateTo, @ZenkiShisanChoboGaku, @ZenkiShasaiGaku, @ZenkiShisanGaku, @ZenkiTokuteiKabuChoboGaku, ")
        SQL.Append("@TokuteiKabuChoboRate, @TokuteiKabuChoboKojoGaku, @ToukiHakkoKabuTotal, @ToukiHoyuJikoKabuTotal, @ToukiHoyuKabuChoboTotal, @ToukiKashitsukeTotal, @ToukiShasaiTotal, @ToukiKashitukeShasaiTotal, @ZenkiHakkoKabuTotal, @ZenkiHoyuJikoKabuTotal, ")
        SQL.Append("@ZenkiHoyuKabuChoboTotal, @ZenkiKashitsukeTotal, @ZenkiShasaiTotal, @ZenkiKashitukeShasaiTotal, @LastUpdateUserID, @LastUpdateTime) ")

        ' Parameters are declared once, without values, and reused for every row; each name must
        ' match a placeholder in the VALUES list above.
        Params.Add("@JimushoID")
        Params.Add("@NaibuID")
        Params.Add("@ToukiShisanChoboGaku")
        Params.Add("@ToukiShasaiGaku")
        Params.Add("@ToukiShisanGaku")
        Params.Add("@ToukiTokuteiKabuChoboGaku")
        Params.Add("@ZenkiJigyoNendoDateFrom")
        Params.Add("@ZenkiJigyoNendoDateTo")
        Params.Add("@ZenkiShisanChoboGaku")
        Params.Add("@ZenkiShasaiGaku")
        Params.Add("@ZenkiShisanGaku")
        Params.Add("@ZenkiTokuteiKabuChoboGaku")
        Params.Add("@TokuteiKabuChoboRate")
        Params.Add("@TokuteiKabuChoboKojoGaku")
        Params.Add("@ToukiHakkoKabuTotal")
        Params.Add("@ToukiHoyuJikoKabuTotal")
        Params.Add("@ToukiHoyuKabuChoboTotal")
        Params.Add("@ToukiKashitsukeTotal")
        Params.Add("@ToukiShasaiTotal")
        Params.Add("@ToukiKashitukeShasaiTotal")
        Params.Add("@ZenkiHakkoKabuTotal")
        Params.Add("@ZenkiHoyuJikoKabuTotal")
        Params.Add("@ZenkiHoyuKabuChoboTotal")
        Params.Add("@ZenkiKashitsukeTotal")
        Params.Add("@ZenkiShasaiTotal")
        Params.Add("@ZenkiKashitukeShasaiTotal")
        Params.Add("@LastUpdateUserID")
        Params.Add("@LastUpdateTime")

        ' Running total of the counts returned by each ExecInsert call; it stays 0 when the table
        ' has no rows.
        Dim Updates As Integer = 0
        ' If ds has no table with this name, Tables returns Nothing and the loop throws; a row
        ' lacking any column read below throws from the DataRow indexer.
        For Each dr As DataRow In ds.Tables("M_HtsC06x05x02x04").Rows

            ' Every parameter is reassigned for each row before execution, so no value carries
            ' over from the previous row.
            Params.Items("@JimushoID").Value = dr("JimushoID")
            Params.Items("@NaibuID").Value = dr("NaibuID")

            Params.Items("@ToukiShisanChoboGaku").Value = dr("ToukiShisanChoboGaku")
            Params.Items("@ToukiShasaiGaku").Value = dr("ToukiShasaiGaku")
            Params.Items("@ToukiShisanGaku").Value = dr("ToukiShisanGaku")
            Params.Items("@ToukiTokuteiKabuChoboGaku").Value = dr("ToukiTokuteiKabuChoboGaku")
            Params.Items("@ZenkiJigyoNendoDateFrom").Value = dr("ZenkiJigyoNendoDateFrom")
            Params.Items("@ZenkiJigyoNendoDateTo").Value = dr("ZenkiJigyoNendoDateTo")
            Params.Items("@ZenkiShisanChoboGaku").Value = dr("ZenkiShisanChoboGaku")
            Params.Items("@ZenkiShasaiGaku").Value = dr("ZenkiShasaiGaku")
            Params.Items("@ZenkiShisanGaku").Value = dr("ZenkiShisanGaku")
            Params.Items("@ZenkiTokuteiKabuChoboGaku").Value = dr("ZenkiTokuteiKabuChoboGaku")
            Params.Items("@TokuteiKabuChoboRate").Value = dr("TokuteiKabuChoboRate")
            Params.Items("@TokuteiKabuChoboKojoGaku").Value = dr("TokuteiKabuChoboKojoGaku")
            Params.Items("@ToukiHakkoKabuTotal").Value = dr("ToukiHakkoKabuTotal")
            Params.Items("@ToukiHoyuJikoKabuTotal").Value = dr("ToukiHoyuJikoKabuTotal")
            Params.Items("@ToukiHoyuKabuChoboTotal").Value = dr("ToukiHoyuKabuChoboTotal")
            Params.Items("@ToukiKashitsukeTotal").Value = dr("ToukiKashitsukeTotal")
            Params.Items("@ToukiShasaiTotal").Value = dr("ToukiShasaiTotal")
            Params.Items("@ToukiKashitukeShasaiTotal").Value = dr("ToukiKashitukeShasaiTotal")
            Params.Items("@ZenkiHakkoKabuTotal").Value = dr("ZenkiHakkoKabuTotal")
            Params.Items("@ZenkiHoyuJikoKabuTotal").Value = dr("ZenkiHoyuJikoKabuTotal")
            Params.Items("@ZenkiHoyuKabuChoboTotal").Value = dr("ZenkiHoyuKabuChoboTotal")
            Params.Items("@ZenkiKashitsukeTotal").Value = dr("ZenkiKashitsukeTotal")
            Params.Items("@ZenkiShasaiTotal").Value = dr("ZenkiShasaiTotal")
            Params.Items("@ZenkiKashitukeShasaiTotal").Value = dr("ZenkiKashitukeShasaiTotal")

            ' The audit columns come from the caller and the clock, not from the row; when the
            ' caller omits UserID, the optional parameter's default is written.
            Params.Items("@LastUpdateUserID").Value = UserID
            ' Now is read again on each iteration, so rows inserted in one call can carry slightly
            ' different LastUpdateTime values.
            Params.Items("@LastUpdateTime").Value = Now

            If con Is Nothing Then
                ' Each row is a separate execution and its count is added to Updates; for example,
                ' three rows each reporting 1 give 3.
                Updates = Updates + ExecInsert(SQL.ToString, Params, DataVersion)
            Else
                Updates = Updates + ExecInsert(con, trans, SQL.ToString, Params, DataVersion)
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
        ' Removes every row for the key pair, so a later InsertInfo call with the full set
        ' replaces the record.
        SQL = SQL & "DELETE FROM M_HtsC06x05x02x04x%NENDO% "
        SQL = SQL & "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)

        ' Uses the same connection choice as SelectInfo, so a caller can run this delete on the
        ' con and trans it also passes to InsertInfo.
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

        ' The column list mirrors the insert plus RowVersion, so selected rows hold one column
        ' more than InsertInfo reads.
        SQL.Append("SELECT JimushoID, NaibuID, ")
        SQL.Append("ToukiShisanChoboGaku, ToukiShasaiGaku, ToukiShisanGaku, ToukiTokuteiKabuChoboGaku, ZenkiJigyoNendoDateFrom, ZenkiJigyoNendoDateTo, ZenkiShisanChoboGaku, ZenkiShasaiGaku, ZenkiShisanGaku, ZenkiTokuteiKabuChoboGaku, ")
        SQL.Append("TokuteiKabuChoboRate, TokuteiKabuChoboKojoGaku, ToukiHakkoKabuTotal, ToukiHoyuJikoKabuTotal, ToukiHoyuKabuChoboTotal, ToukiKashitsukeTotal, ToukiShasaiTotal, ToukiKashitukeShasaiTotal, ZenkiHakkoKabuTotal, ZenkiHoyuJikoKabuTotal, ")
        SQL.Append("ZenkiHoyuKabuChoboTotal, ZenkiKashitsukeTotal, ZenkiShasaiTotal, ZenkiKashitukeShasaiTotal, RowVersion, LastUpdateUserID, LastUpdateTime ")
        ' Uses the x-suffixed database table, the same one InsertInfo and DeleteInfo write to.
        SQL.Append("FROM  M_HtsC06x05x02x04x%NENDO% ")
        SQL.Append("WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) ")
        SQL.Append("ORDER BY JimushoID, NaibuID")

        Return SQL.ToString

    End Function

End Class
End Namespace
