' Builds and runs select, insert and delete calls against M_HtsWB13x02 for one JimushoID and
' NaibuID pair through the DacBase helpers, using HtsWB13x02Data as the typed dataset. SelectInfo
' takes its statement text from SelectSQL, and DeleteInfo takes its text from GetDeleteSQL. Both
' texts then go through a Replace that puts an x between the table name and the %NENDO% token,
' which is the same form InsertInfo hands to ExecInsert. Each public method uses the caller's
' connection and transaction only when con is given, and passes dataVersion on untouched.
Imports Jalnorex.Pap05.Hts.Data2025
Imports System.Text

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' HtsWB13x02Dacクラス
    ''' </summary>
    Public Class HtsWB13x02Dac
        Inherits Framework.DataAccess.DacBase
        Implements IHtsDac

        ''' <summary>
        ''' テーブル名を指定
        ''' </summary>
        Const TableName As String = "M_HtsWB13x02"

#Region "Propery"
        ''' <summary>データセットの取得</summary>
        Public ReadOnly Property TypeDataSetId As String Implements IHtsDac.TypeDataSetId
            Get
                Return "HtsWB13x02Data"
            End Get
        End Property
#End Region

#Region "データを検索する"
        ''' <summary>
        ''' データを検索する(Select分)
        ''' </summary>
        ''' <param name="jimushoID">事務所ID</param>
        ''' <param name="naibuID">内部管理ID</param>
        ''' <param name="con">コネクションオブジェクト</param>
        ''' <param name="trans">トランザクションオブジェクト</param>
        ''' <param name="dataVersion">取得対象年度</param>
        ''' <returns>データセット</returns>
        Public Function SelectInfo(ByVal jimushoID As String, ByVal naibuID As Integer,
                              Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                              Optional ByVal dataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

            ' SelectSQL registers these same two parameter names, so a rename here must be made
            ' there too. The values are added as received, with no check for Nothing, empty or
            ' zero.
            Dim cmd As String = SelectSQL()
            Dim params As New Framework.DataAccess.DacBase.ParameterCollection
            params.Add("@JimushoID", jimushoID)
            params.Add("@NaibuID", naibuID)

            ' Without con, the overload that takes no connection runs, and any trans argument is
            ' silently ignored.
            If con Is Nothing Then
                Return ExecSelect(cmd, params, AddressOf GetStrongTypeDataSet, dataVersion)
            Else
                Return ExecSelect(con, trans, cmd, params, AddressOf GetStrongTypeDataSet, dataVersion)
            End If

        End Function

        ''' <summary>
        ''' 強い型付きデータセットを取得
        ''' </summary>
        ''' <returns>データセット</returns>
        Private Function GetStrongTypeDataSet() As DataSet
            ' Returns a new instance on every call. SelectInfo hands this method to ExecSelect as
            ' a delegate, and SelectSQL passes its result to GetSelectSQL.
            Return New HtsWB13x02Data()
        End Function
#End Region

#Region "データを挿入する"
        ''' <summary>
        ''' データを挿入する
        ''' </summary>
        ''' <param name="ds">データセット</param>
        ''' <param name="con">コネクションオブジェクト</param>
        ''' <param name="trans">トランザクションオブジェクト</param>
        ''' <param name="dataVersion">取得対象年度</param>
        ''' <param name="userId">処理実行者名</param>
        ''' <returns>影響行数</returns>
        Public Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                   Optional ByVal dataVersion As Integer = 0, Optional ByVal userId As String = "") As Integer Implements IHtsDac.InsertInfo
            '最終更新日の設定
            For Each row As DataRow In ds.Tables(TableName).Rows
                ' The stamps are written into the caller's own rows before ExecInsert runs, so
                ' they stay even if the insert fails. If ds has no table by this name, Tables
                ' returns Nothing and reading Rows throws.
                row.Item("LastUpdateUserID") = userId
                ' Now is local time and is read afresh for each row, so rows stamped in one call
                ' can differ by a few ticks.
                row.Item("LastUpdateTime") = Now
            Next

            If con Is Nothing Then
                ' The dataset table keeps the plain name, while the second name carries the x and
                ' %NENDO% form that the Replace steps in DeleteInfo and SelectSQL also produce.
                Return ExecInsert(ds, TableName, "M_HtsWB13x02x%NENDO%", dataVersion)
            Else
                Return ExecInsert(ds, TableName, "M_HtsWB13x02x%NENDO%", con, trans, dataVersion)
            End If


        End Function
#End Region

#Region "データを削除する"
        ''' <summary>
        ''' データを削除する
        ''' </summary>
        ''' <param name="jimushoID">事務所ID</param>
        ''' <param name="naibuID">内部管理ID</param>
        ''' <param name="con">コネクションオブジェクト</param>
        ''' <param name="trans">トランザクションオブジェクト</param>
        ''' <param name="dataVersion">対象年度</param>
        ''' <returns>影響行数</returns>
        Public Function DeleteInfo(ByVal jimushoID As String, ByVal naibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing,
                                   Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
            '削除条件を判断するパラメーターセットを作成
            Dim params As New Framework.DataAccess.DacBase.ParameterCollection
            '該当事務所ID
            params.Add("@JimushoID", jimushoID)
            params.Add("@NaibuID", naibuID)
            Dim sqlStrings As String
            sqlStrings = GetDeleteSQL(TableName, params)
            ' Inserts an x wherever M_HtsWB13x02 directly precedes %NENDO%. If the generated text
            ' has no such sequence, it passes on unchanged.
            sqlStrings = sqlStrings.Replace("M_HtsWB13x02%NENDO%", "M_HtsWB13x02x%NENDO%")
            If con Is Nothing Then
                Return ExecDelete(sqlStrings, params, dataVersion)
            Else
                Return ExecDelete(con, trans, sqlStrings, params, dataVersion)
            End If

        End Function
#End Region

#Region "Select文"
        ''' <summary>
        ''' Select文を取得する
        ''' </summary>
        ''' <returns>Select文</returns>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            Dim result As New StringBuilder(2000)

            'パラメーターを追加
            Dim params As New Framework.DataAccess.DacBase.ParameterCollection
            ' These are names only, without values; SelectInfo binds the actual values under the
            ' same names.
            params.Add("@JimushoID")
            params.Add("@NaibuID")

            result.Append(GetSelectSQL(GetStrongTypeDataSet, params, TableName))

            ' Appended with no leading space, so this relies on the generated text ending in
            ' whitespace. Rows for one JimushoID and NaibuID pair come back in PageNumber order.
            result.Append("ORDER BY JimushoID, NaibuID, PageNumber")

            ' StringBuilder.Replace changes the builder in place and returns it. The result
            ' matches the x-form name used by InsertInfo and DeleteInfo.
            result = result.Replace("M_HtsWB13x02%NENDO%", "M_HtsWB13x02x%NENDO%")
            Return result.ToString()

        End Function
#End Region

    End Class
End Namespace
