' Reads, bulk-inserts and deletes the M_HtsZeiritsuJigyo rows of one office ID. Each row holds a
' prefecture code and name, seven rate values each paired with a FukinitsuKbn flag, and a From/To
' applicability range. Every data method has two paths: with no connection it calls the DacBase
' helper that takes none, and otherwise it passes the caller's connection and transaction through.
' SelectInfo builds its query from SelectSQL and hands GetHtsZeiritsuJigyo to ExecSelect as the
' DataSet factory. InsertInfo reads its rows from a table with that same name.
Imports Jalnorex.Pap05.Framework.Library.Attribute

Imports System.Data.SqlClient
Imports System.Text

Namespace Pap05.Hts.DataAccess2025

    ''' <summary>
    ''' 事業所所在地税率管理マスタ（計画）Dacクラス
    ''' </summary>
    ''' <remarks></remarks>
    <ClassVersion("11.3.0")> _
    Public Class HtsZeiritsuJigyoDac
        Inherits Framework.DataAccess.DacBase
        Implements IHtsDac

#Region "プロパティ"

        ''' <summary>
        ''' TypeDataSetId
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' Callers that work through IHtsDac, as SelectDataEach does, use this string to
                ' choose the dataset that a select result is merged into, so it must keep matching
                ' the name those callers expect.
                Return "HtsZeiritsuJigyoData"
            End Get
        End Property

#End Region

#Region "Select"

        ''' <summary>
        ''' 選択
        ''' </summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部ID</param>
        ''' <param name="con">データベースコネクション</param>
        ''' <param name="trans">データベーストランザクション</param>
        ''' <returns>データセット</returns>
        ''' <remarks></remarks>
        Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer _
                                             , Optional ByVal con As SqlConnection = Nothing _
                                             , Optional ByVal trans As SqlTransaction = Nothing _
                                             , Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

            '定義
            Dim commandText As String = SelectSQL()
            Dim parameters As ParameterCollection = New ParameterCollection()

            ' This name must match the placeholder in the WHERE clause that SelectSQL builds.
            parameters.Add("@JimushoID", JimushoID)

            ' A null con means the caller owns no connection; trans is then not passed on at all.
            If (con Is Nothing) Then
                Return ExecSelect(commandText, parameters, AddressOf GetHtsZeiritsuJigyo, DataVersion)
            Else
                Return ExecSelect(con, trans, commandText, parameters, AddressOf GetHtsZeiritsuJigyo, DataVersion)
            End If

        End Function

        ''' <summary>
        ''' データセット取得
        ''' </summary>
        ''' <returns>データセット</returns>
        ''' <remarks></remarks>
        Private Function GetHtsZeiritsuJigyo() As DataSet
            ' Passed to ExecSelect through AddressOf instead of being called here; the table name
            ' it creates is the same name InsertInfo reads its rows from.
            Dim ds As DataSet = New DataSet

            ds.Tables.Add("M_HtsZeiritsuJigyo")

            Return ds
        End Function

#End Region

#Region "Insert"

        ''' <summary>
        ''' 挿入
        ''' </summary>
        ''' <param name="ds">データセット</param>
        ''' <param name="con">データベースコネクション</param>
        ''' <param name="trans">データベーストランザクション</param>
        ''' <param name="UserID">更新者ID</param>
        ''' <returns>処理件数</returns>
        ''' <remarks></remarks>
        Public Overloads Function InsertInfo(ByVal ds As DataSet _
                                             , Optional ByVal con As SqlConnection = Nothing _
                                             , Optional ByVal trans As SqlTransaction = Nothing _
                                             , Optional ByVal DataVersion As Integer = 0 _
                                             , Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo
            '定義
            Dim params As ParameterCollection = New ParameterCollection()
            ' Built once and reused for every row, since only the parameter values change between
            ' executions.
            Dim commandText As StringBuilder = New StringBuilder

            ' INSERT文の設定
            commandText.Append("INSERT INTO M_HtsZeiritsuJigyo ")
            ' The column list and the VALUES list below must stay in the same order and count,
            ' twenty-one entries each.
            commandText.Append("   ( JimushoID, TodofukenCode, ")
            commandText.Append("TodofukenName, Zeiritsu1FukinitsuKbn, Zeiritsu1, Zeiritsu2FukinitsuKbn, Zeiritsu2, Zeiritsu3FukinitsuKbn, Zeiritsu3, Zeiritsu4FukinitsuKbn, Zeiritsu4, Zeiritsu5FukinitsuKbn, ")
            commandText.Append("Zeiritsu5, Zeiritsu6FukinitsuKbn, Zeiritsu6, Zeiritsu7FukinitsuKbn, Zeiritsu7, FromTekiyokikan, ToTekiyokikan, LastUpdateUserID, LastUpdateTime) ")
            commandText.Append("VALUES    ( @JimushoID, @TodofukenCode, ")
            commandText.Append("@TodofukenName, @Zeiritsu1FukinitsuKbn, @Zeiritsu1, @Zeiritsu2FukinitsuKbn, @Zeiritsu2, @Zeiritsu3FukinitsuKbn, @Zeiritsu3, @Zeiritsu4FukinitsuKbn, @Zeiritsu4, @Zeiritsu5FukinitsuKbn, ")
            commandText.Append("@Zeiritsu5, @Zeiritsu6FukinitsuKbn, @Zeiritsu6, @Zeiritsu7FukinitsuKbn, @Zeiritsu7, @FromTekiyokikan, @ToTekiyokikan, @LastUpdateUserID, @LastUpdateTime) ")

            ' Parameters are declared once without values and the loop overwrites each value per
            ' row, so every placeholder in the INSERT needs a matching Add here.
            params.Add("@JimushoID")
            params.Add("@TodofukenCode")
            params.Add("@TodofukenName")
            params.Add("@Zeiritsu1FukinitsuKbn")
            params.Add("@Zeiritsu1")
            params.Add("@Zeiritsu2FukinitsuKbn")
            params.Add("@Zeiritsu2")
            params.Add("@Zeiritsu3FukinitsuKbn")
            params.Add("@Zeiritsu3")
            params.Add("@Zeiritsu4FukinitsuKbn")
            params.Add("@Zeiritsu4")
            params.Add("@Zeiritsu5FukinitsuKbn")
            params.Add("@Zeiritsu5")
            params.Add("@Zeiritsu6FukinitsuKbn")
            params.Add("@Zeiritsu6")
            params.Add("@Zeiritsu7FukinitsuKbn")
            params.Add("@Zeiritsu7")
            params.Add("@FromTekiyokikan")
            params.Add("@ToTekiyokikan")
            params.Add("@LastUpdateUserID")
            params.Add("@LastUpdateTime")

            '戻り値用作成処理件数
            Dim Count As Integer = 0

            ' 実行
            For Each dr As DataRow In ds.Tables("M_HtsZeiritsuJigyo").Rows
                ' The For Each throws a NullReferenceException if ds has no table named
                ' M_HtsZeiritsuJigyo, and this row indexer throws if a column is missing. An empty
                ' table runs no INSERT, and the method returns 0.
                params("@JimushoID").Value = dr("JimushoID")
                params("@TodofukenCode").Value = dr("TodofukenCode")
                params("@TodofukenName").Value = dr("TodofukenName")
                params("@Zeiritsu1FukinitsuKbn").Value = dr("Zeiritsu1FukinitsuKbn")
                params("@Zeiritsu1").Value = dr("Zeiritsu1")
                params("@Zeiritsu2FukinitsuKbn").Value = dr("Zeiritsu2FukinitsuKbn")
                params("@Zeiritsu2").Value = dr("Zeiritsu2")
                params("@Zeiritsu3FukinitsuKbn").Value = dr("Zeiritsu3FukinitsuKbn")
                params("@Zeiritsu3").Value = dr("Zeiritsu3")
                params("@Zeiritsu4FukinitsuKbn").Value = dr("Zeiritsu4FukinitsuKbn")
                params("@Zeiritsu4").Value = dr("Zeiritsu4")
                params("@Zeiritsu5FukinitsuKbn").Value = dr("Zeiritsu5FukinitsuKbn")
                params("@Zeiritsu5").Value = dr("Zeiritsu5")
                params("@Zeiritsu6FukinitsuKbn").Value = dr("Zeiritsu6FukinitsuKbn")
                params("@Zeiritsu6").Value = dr("Zeiritsu6")
                params("@Zeiritsu7FukinitsuKbn").Value = dr("Zeiritsu7FukinitsuKbn")
                params("@Zeiritsu7").Value = dr("Zeiritsu7")
                params("@FromTekiyokikan").Value = dr("FromTekiyokikan")
                params("@ToTekiyokikan").Value = dr("ToTekiyokikan")
                ' Any LastUpdateUserID or LastUpdateTime in the row is ignored. The UserID
                ' argument (an empty string when omitted) and the local clock, read once per row,
                ' are written instead, so rows from one call can carry slightly different times.
                params("@LastUpdateUserID").Value = UserID '引数から取得
                params("@LastUpdateTime").Value = System.DateTime.Now

                ' Count sums what ExecInsert returns for each row; for example, three rows that
                ' each report 1 give 3. With a connection, every row goes through the same con and
                ' trans.
                If (con Is Nothing) Then
                    Count += ExecInsert(commandText.ToString, params, DataVersion)
                Else
                    Count += ExecInsert(con, trans, commandText.ToString, params, DataVersion)
                End If
            Next

            ' 戻り値に処理件数を戻す
            Return Count

        End Function

#End Region

#Region "Delete"

        ''' <summary>
        ''' 削除
        ''' </summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部ID</param>
        ''' <param name="con">データベースコネクション</param>
        ''' <param name="trans">データベーストランザクション</param>
        ''' <returns>処理件数</returns>
        ''' <remarks></remarks>
        Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer _
                                             , Optional ByVal con As SqlConnection = Nothing _
                                             , Optional ByVal trans As SqlTransaction = Nothing _
                                             , Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

            ' Removes every row of the table for the office ID, whatever its prefecture or range.
            ' Passing the same con and trans as a following InsertInfo lets a caller replace an
            ' office's rows inside one transaction.
            Dim params As ParameterCollection = New ParameterCollection
            Dim commandText As String = ""

            commandText += "DELETE FROM M_HtsZeiritsuJigyo "
            commandText += "WHERE (JimushoID = @JimushoID)  "

            params.Add("@JimushoID", JimushoID)

            If (con Is Nothing) Then
                Return ExecDelete(commandText, params, DataVersion)
            Else
                Return ExecDelete(con, trans, commandText, params, DataVersion)
            End If
        End Function

#End Region

#Region "SQL文作成"

        ''' <summary>
        ''' 選択SQL文作成
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overloads Function SelectSQL() As String Implements IHtsDac.SelectSQL

            ' Every fragment ends in a space because the pieces are joined with no separator;
            ' dropping one would fuse, for example, the table name with WHERE.
            Dim commandText As String = ""

            commandText += "SELECT JimushoID, TodofukenCode, "
            commandText += "TodofukenName, Zeiritsu1FukinitsuKbn, Zeiritsu1, Zeiritsu2FukinitsuKbn, Zeiritsu2, Zeiritsu3FukinitsuKbn, Zeiritsu3, Zeiritsu4FukinitsuKbn, Zeiritsu4, Zeiritsu5FukinitsuKbn, "
            ' RowVersion is read here but is not among the columns InsertInfo writes.
            commandText += "Zeiritsu5, Zeiritsu6FukinitsuKbn, Zeiritsu6, Zeiritsu7FukinitsuKbn, Zeiritsu7, FromTekiyokikan, ToTekiyokikan, RowVersion, LastUpdateUserID, LastUpdateTime "
            commandText += "FROM  M_HtsZeiritsuJigyo "
            commandText += "WHERE (JimushoID = @JimushoID)  "
            commandText += "ORDER BY JimushoID, TodofukenCode "

            Return commandText
        End Function

#End Region

    End Class
End Namespace
