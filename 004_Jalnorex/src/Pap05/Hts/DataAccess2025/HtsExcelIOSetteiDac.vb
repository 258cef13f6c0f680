' Reads, inserts and deletes the per-office Excel input/output settings stored in
' M_HtsExcelIOSettei. The class implements IHtsDac so a container class can drive it by the name
' TypeDataSetId returns. Both SelectInfo overloads run the query from SelectSQL with only the
' office ID bound. The userContext overload always runs without a caller connection and uses
' SubSystemVersion as the data version. InsertInfo stamps the last-update fields and then passes
' the whole table to DacBase ExecInsert. DeleteInfo clears every row of the office, so a delete
' followed by an insert replaces its settings.
Imports System.Text
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Data
Imports System.Data.SqlClient

Namespace Pap05.Hts.DataAccess2025

    ''' <summary>
    ''' EXCELの外部入出力設定データクラス
    ''' </summary>
    ''' <remarks></remarks>
    Public Class HtsExcelIOSetteiDac : Inherits DacBase : Implements IHtsDac

        ''' <summary>
        ''' テーブル名
        ''' </summary>
        ''' <remarks></remarks>
        Private Const TableName As String = "M_HtsExcelIOSettei"

        ''' <summary> データセット名称

        ''' </summary>
        ''' <remarks></remarks>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' This string is the key a container uses to find this table's data set.
                Return "HtsExcelIOSetteiData"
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
            ' Only the office ID is bound, so the query returns the settings for every form of the
            ' office.
            Params.Add("@JimushoID", JimushoID)

            ' When con is Nothing, the overload without a connection runs. Otherwise trans is
            ' passed along with con.
            If con Is Nothing Then
                '//SQLを実行して、データセットを返す
                Return ExecSelect(strSql, Params, _
                                  New DacBase.GetDataSet(AddressOf GetHtsExcelIOSettei), DataVersion)
            Else
                'SQLを実行して、データセットを返す
                Return ExecSelect(con, trans, strSql, Params, _
                                     New DacBase.GetDataSet(AddressOf GetHtsExcelIOSettei), DataVersion)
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
            Dim strSql As String = SelectSQL()

            '//パラメータ用のコレクションにパラメータを追加
            Dim Params As New DacBase.ParameterCollection()
            ' This is the same query as the other overload, but the office ID and the data version
            ' are taken from the user context.
            Params.Add("@JimushoID", userContext.JimushoID)

            'SQLを実行して、データセットを返す
            Return ExecSelect(strSql, Params, _
                                 New DacBase.GetDataSet(AddressOf GetHtsExcelIOSettei), userContext.SubSystemVersion)

        End Function

        ''' <summary>
        ''' データセットを返す
        ''' </summary>
        ''' <returns>情報が不足のDataSet</returns>
        ''' <remarks></remarks>
        Private Function GetHtsExcelIOSettei() As System.Data.DataSet

            ' This is an empty typed data set for DacBase to fill through the GetDataSet delegate.
            Dim ds As New Data2025.HtsExcelIOSetteiData()

            Return ds

        End Function

        ''' <summary>
        ''' データの追加を行う。
        ''' </summary> 
        ''' <param name="ds">実行するデータ</param>
        ''' <param name="con">SqlConnection</param>
        ''' <param name="trans">SqlTransaction</param>
        ''' <param name="dataVersion">データバージョン</param>
        ''' <returns>追加したデータ数</returns>
        ''' <remarks></remarks>
        Public Function InsertInfo(ByVal ds As System.Data.DataSet, _
                                    ByVal Optional con As SqlClient.SqlConnection = Nothing, _
                                    ByVal Optional trans As SqlClient.SqlTransaction = Nothing, _
                                    ByVal Optional dataVersion As Integer = 0, _
                                    ByVal Optional userId As String = "") As Integer Implements IHtsDac.InsertInfo

            '//最終更新情報の再設定
            Dim row As DataRow
            ' Every row's last-update user and time are overwritten before the insert. An omitted
            ' userId gives "", and Now() is this machine's local time.
            For Each row In ds.Tables(TableName).Rows
                row("LastUpdateUserID") = userId
                row("LastUpdateTime") = Now()
            Next

            ' The rows are read from TableName in the data set and written to the target name
            ' carrying the %NENDO% marker, which is the same marker DeleteInfo uses.
            If con Is Nothing Then
                '//SQL実行
                Return ExecInsert(ds, TableName, "M_HtsExcelIOSettei%NENDO%", dataVersion)
            Else
                '//SQL実行
                Return ExecInsert(ds, TableName, "M_HtsExcelIOSettei%NENDO%", con, trans, dataVersion)
            End If

        End Function


        ''' <summary>
        ''' データの削除を行う
        ''' </summary>
        ''' <param name="JimushoID">削除対象となるデータの事務所ID</param>
        ''' <param name="BeppyoID">削除対象となるデータの帳票ID</param>
        ''' <param name="con">SqlConnection</param>
        ''' <param name="trans">SqlTransaction</param>
        ''' <param name="dataVersion">データバージョン</param>
        ''' <returns>削除数</returns>
        ''' <remarks></remarks>
        Public Function DeleteInfo(ByVal JimushoID As String, _
                                    ByVal BeppyoID As Integer, _
                                    Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                    Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                    Optional ByVal dataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

            '//DELETEのSQL文
            Dim Params As New DacBase.ParameterCollection()
            ' The condition is the office ID alone, so every settings row of the office is
            ' removed.
            Dim strSql As String = ""
            strSql += "DELETE FROM M_HtsExcelIOSettei%NENDO% "
            strSql += "WHERE (JimushoID = @JimushoID) "
            Params.Add("@JimushoID", JimushoID)

            ' When con is Nothing, the delete runs on its own. Otherwise it joins the caller's
            ' transaction.
            If con Is Nothing Then
                '//SQLを実行する
                Return ExecDelete(strSql, Params, dataVersion)
            Else
                '//SQLを実行する
                Return ExecDelete(con, trans, strSql, Params, dataVersion)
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
            sb.Append(GetSelectSQL(New Data2025.HtsExcelIOSetteiData(), ParamList, TableName))
            '並び順の指定
            sb.Append("ORDER BY JimushoID, BeppyoID, YoshikiVersion, Renban")

            ' The returned query ends with an ORDER BY on office, form, format version and Renban,
            ' so the rows for one form and version come back in sequence.
            Return sb.ToString()

        End Function

    End Class

End Namespace
