' Reads, inserts and deletes the per-office rows of M_HtsExcelHojinBeppyoMap, which map forms and
' format versions to Excel output. The IHtsDac form of SelectInfo returns every row of the office.
' The userContext form returns only rows whose validity range covers the client's fiscal period,
' and it uses the Hani flag to choose whether the period start or the period end is tested.
' InsertInfo stamps last-update fields on each row and passes the whole data set to DacBase
' ExecInsert. DeleteInfo removes every row of the office, so a delete followed by an insert
' replaces the office's mapping. Writes name the table with a %NENDO% marker, while reads use the
' plain TableName.
Imports System.Text
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Data
Imports System.Data.SqlClient

Namespace Pap05.Hts.DataAccess2025

    ''' <summary>
    ''' 法人別帳票フォーマットを管理するデータクラス
    ''' </summary>
    ''' <remarks></remarks>
    Public Class HtsExcelHojinBeppyoMapDac : Inherits DacBase : Implements IHtsDac

        ''' <summary>
        ''' テーブル名
        ''' </summary>
        ''' <remarks></remarks>
        Private Const TableName As String = "M_HtsExcelHojinBeppyoMap"

        ''' <summary> データセット名称

        ''' </summary>
        ''' <remarks></remarks>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' This string is the key a container uses to find this table's data set.
                Return "HtsExcelHojinBeppyoMapData"
            End Get
        End Property

        ''' <summary>
        '''  データ選択のSQLを実行し、データセットを取得する
        ''' </summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="BeppyoID">帳票ID</param>
        ''' <param name="con">SqlConnection</param>
        ''' <param name="trans">SqlTransaction</param>
        ''' <param name="DataVersion">サブシステムのデータバージョン</param>
        ''' <returns>選択結果のデータセット</returns>
        ''' <remarks></remarks>
        Public Function SelectInfo(ByVal JimushoID As String, _
                                   ByVal BeppyoID As Integer, _
                                   Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                   Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                   Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements IHtsDac.SelectInfo
            '//選択のSQLを構築
            Dim strSql As String = SelectSQL()

            '//パラメータ用のコレクションにパラメータを追加
            Dim Params As New DacBase.ParameterCollection()
            ' Only the office ID is bound, so the query returns the rows for every form of the
            ' office.
            Params.Add("@JimushoID", JimushoID)

            ' When con is Nothing, the overload without a connection runs. Otherwise trans is
            ' passed along with con.
            If con Is Nothing Then
                '//SQLを実行して、データセットを返す
                Return ExecSelect(strSql, Params, _
                                  New DacBase.GetDataSet(AddressOf GetHtsExcelHojinBeppyoMap), DataVersion)
            Else
                'SQLを実行して、データセットを返す
                Return ExecSelect(con, trans, strSql, Params, _
                                     New DacBase.GetDataSet(AddressOf GetHtsExcelHojinBeppyoMap), DataVersion)
            End If

        End Function

        ''' <summary>
        '''  データ選択のSQLを実行し、データセットを取得する
        ''' </summary>
        ''' <param name="userContext"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function SelectInfo(ByVal userContext As UserContextData) As System.Data.DataSet

            '//選択のSQLを構築
            Dim sbsql As New StringBuilder()
            ' The column list is built once and reused for both halves of the UNION ALL, so both
            ' halves have the same shape.
            Dim wsql As String = GetSelectSQL(New HtsExcelHojinBeppyoMapData(), TableName)
            sbsql.Append(wsql)
            ' A row with Hani '0' is included when the period start falls between its StartYmd and
            ' EndYmd. A NULL EndYmd counts as '9999-12-31', so a row with no end date qualifies
            ' whenever its StartYmd is on or before the period start.
            sbsql.Append("WHERE JimushoID = @JimushoID AND Hani = '0'")
            sbsql.Append("  AND (StartYmd <= @StartYmd AND @StartYmd <= (CASE WHEN EndYmd IS NULL THEN '9999-12-31' ELSE EndYmd END)) ")
            sbsql.Append(" UNION ALL ")
            sbsql.Append(wsql)
            ' A row with Hani '1' is tested the same way, but against the period end.
            sbsql.Append("WHERE JimushoID = @JimushoID AND Hani = '1'")
            sbsql.Append("  AND (StartYmd <= @EndYmd AND @EndYmd <= (CASE WHEN EndYmd IS NULL THEN '9999-12-31' ELSE EndYmd END)) ")

            ' This ORDER BY sorts the combined result of both halves.
            sbsql.Append("ORDER BY JimushoID, BeppyoID, YoshikiVersion")
            Dim strSql As String = sbsql.ToString()
            '//パラメータ用のコレクションにパラメータを追加
            Dim Params As New DacBase.ParameterCollection()
            Params.Add("@JimushoID", userContext.JimushoID)
            ' FromJigyoNendo supplies the date tested for Hani '0' rows, and ToJigyoNendo, bound
            ' next, supplies the date tested for Hani '1' rows.
            Params.Add("@StartYmd", userContext.Komonsaki.FromJigyoNendo)
            Params.Add("@EndYmd", userContext.Komonsaki.ToJigyoNendo)

            '//SQLを実行して、データセットを返す
            Return ExecSelect(strSql, Params, _
                              New DacBase.GetDataSet(AddressOf GetHtsExcelHojinBeppyoMap), userContext.SubSystemVersion)

        End Function

        ''' <summary>
        ''' データセットを返す
        ''' </summary>
        ''' <returns>情報が不足のDataSet</returns>
        ''' <remarks></remarks>
        Private Function GetHtsExcelHojinBeppyoMap() As System.Data.DataSet


            ' This is an empty typed data set for DacBase to fill through the GetDataSet delegate.
            Dim ds As New Data2025.HtsExcelHojinBeppyoMapData()

            Return ds

        End Function

        ''' <summary>
        ''' データの追加を行う。
        ''' </summary> 
        ''' <param name="ds">実行するデータ</param>
        ''' <param name="con">SqlConnection</param>
        ''' <param name="trans">SqlTransaction</param>
        ''' <param name="dataVersion"></param>
        ''' <returns>追加したデータ数</returns>
        ''' <remarks></remarks>
        Public Function InsertInfo(ByVal ds As System.Data.DataSet, _
                                    ByVal Optional con As SqlClient.SqlConnection = Nothing, _
                                    ByVal Optional trans As SqlClient.SqlTransaction = Nothing, _
                                    ByVal Optional dataVersion As Integer = 0, _
                                    ByVal Optional userId As String = "") As Integer Implements IHtsDac.InsertInfo

            '//最終更新情報の再設定
            Dim row As DataRow
            ' Every row's LastUpdateUserID and LastUpdateTime are overwritten before the insert,
            ' so any values loaded earlier are replaced. Now() is this machine's local time.
            For Each row In ds.Tables(TableName).Rows
                row("LastUpdateUserID") = userId
                row("LastUpdateTime") = Now()
            Next

            ' The rows are read from TableName in the data set, and the target name carries the
            ' same %NENDO% marker that DeleteInfo's statement uses.
            If con Is Nothing Then
                '//SQL実行
                Return ExecInsert(ds, TableName, "M_HtsExcelHojinBeppyoMap%NENDO%", dataVersion)
            Else
                '//SQL実行
                Return ExecInsert(ds, TableName, "M_HtsExcelHojinBeppyoMap%NENDO%", con, trans, dataVersion)
            End If

        End Function

        ''' <summary>
        ''' データの削除を行う
        ''' </summary>
        ''' <param name="JimushoID">削除対象となるデータの事務所ID</param>
        ''' <param name="BeppyoID">削除対象となるデータの帳票ID</param>
        ''' <param name="con">SqlConnection</param>
        ''' <param name="trans">SqlTransaction</param>
        ''' <param name="dataVersion"></param>
        ''' <returns>削除数</returns>
        ''' <remarks></remarks>
        Public Function DeleteInfo(ByVal JimushoID As String, _
                                    ByVal BeppyoID As Integer, _
                                    Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                    Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                    Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

            '//DELETEのSQL文
            Dim Params As New DacBase.ParameterCollection()
            Dim strSql As String = ""
            ' The condition is the office ID alone, so the statement removes every mapping row of
            ' the office.
            strSql += "DELETE FROM M_HtsExcelHojinBeppyoMap%NENDO% "
            strSql += "WHERE (JimushoID = @JimushoID) "
            Params.Add("@JimushoID", JimushoID)

            ' When con is Nothing, the overload without a connection runs. Otherwise the delete
            ' joins the caller's transaction.
            If con Is Nothing Then
                '//SQLを実行する
                Return ExecDelete(strSql, Params, DataVersion)
            Else
                '//SQLを実行する
                Return ExecDelete(con, trans, strSql, Params, DataVersion)
            End If

        End Function

        ''' <summary>
        ''' データの選択を行うためのSQLを実行するためのSQLを返す
        ''' </summary>
        ''' <returns>データ選択を行うためのSQL</returns>
        ''' <remarks></remarks>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL

            '//選択のSQLを構築
            Dim sb As New StringBuilder()

            'パラメータ用のコレクションにパラメータを追加
            Dim ParamList As New DacBase.ParameterCollection()
            ' Only the name is listed here; SelectInfo binds its value.
            ParamList.Add("@JimushoID")

            '基本情報部の作成
            sb.Append(GetSelectSQL(New Data2025.HtsExcelHojinBeppyoMapData(), ParamList, TableName))
            '並び順の指定
            sb.Append("ORDER BY JimushoID, BeppyoID, YoshikiVersion")

            ' The rows are ordered by office, then form, then format version.
            Return sb.ToString()

        End Function

    End Class

End Namespace
