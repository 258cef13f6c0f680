' Reads, inserts and deletes rows of a header table and its detail table for one JimushoID and
' NaibuID pair, using two DacBase subclasses that implement IHtsDac. SelectSQL yields
' parameterised text that SelectInfo or a batch caller binds, TypeDataSetId names the typed
' dataset, and the private factory supplies new typed instances. InsertInfo stamps the update user
' and time on every row and then inserts them. DeleteInfo removes the key's rows and is called
' first so that the insert replaces them. When a connection is passed, every method runs on it and
' on the given transaction; otherwise it calls the DacBase overload without one.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025

    ''' <summary>
    ''' M_HtsSaigaiSonshitsu テーブルおよびM_HtsSaigaiSonshitsuMeisai テーブル 操作Dac
    ''' </summary>
    Public Class HtsSaigaiSonshitsuDac
        Inherits DacBase
        Implements IHtsDac

        ''' <summary>
        ''' Both the DataTable name expected inside the dataset given to InsertInfo and the table
        ''' passed to the SQL builders and executors.
        ''' </summary>
        Private Const TableName As String = "M_HtsSaigaiSonshitsu"

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''     MasterDataSetプロパティ
        ''' </summary>
        ''' <value>更新対象DataSetID</value>
        ''' -----------------------------------------------------------------------------
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' Batch callers look up this table's result and the target dataset by this string,
                ' so it has to stay in step with the typed dataset.
                Return "HtsSaigaiSonshitsuData"
            End Get
        End Property

        ''' <summary>
        ''' 情報を定義体から取得する
        ''' </summary>
        Public Function SelectInfo(ByVal jimushoID As String, _
                                            ByVal naibuID As Integer, _
                                            Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                            Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                            Optional ByVal dataVersion As Integer = 0 _
                                            ) As DataSet Implements IHtsDac.SelectInfo

            ' The same SQL text a batched caller would use, so both read paths return the same
            ' columns and order.
            Dim sql As String = SelectSQL()
            Dim params As DacBase.ParameterCollection = New DacBase.ParameterCollection
            ' Bound under the names SelectSQL registered without values; the two must stay
            ' identical.
            params.Add("@JimushoID", jimushoID)
            params.Add("@NaibuID", naibuID)

            ' A missing connection chooses the overload without one; otherwise the caller's
            ' connection and transaction are used, so the read can sit inside a larger save.
            If con Is Nothing Then
                Return ExecSelect(sql, params, AddressOf GetStrongTypeDataSet, dataVersion)
            Else
                ' The delegate, not an instance, is handed over, so each call of it creates a new
                ' HtsSaigaiSonshitsuData.
                Return ExecSelect(con, trans, sql, params, AddressOf GetStrongTypeDataSet, dataVersion)
            End If
        End Function

        ''' <summary>
        ''' 強い型付のデータを取得
        ''' </summary>
        Private Function GetStrongTypeDataSet() As DataSet
            ' A new instance per call; nothing is cached between calls.
            Return New HtsSaigaiSonshitsuData()
        End Function

        ''' <summary>
        ''' 更新処理共通部
        ''' </summary>
        Public Function InsertInfo(ByVal ds As DataSet, _
                                   Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                   Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                   Optional ByVal dataVersion As Integer = 0, _
                                   Optional ByVal userId As String = "" _
                                   ) As Integer Implements IHtsDac.InsertInfo

            Dim row As DataRow
            ' Works on the caller's dataset directly, whatever the RowState of each row. ds.Tables
            ' gives Nothing for an unknown table name, so a dataset without this table fails here
            ' before any SQL runs.
            For Each row In ds.Tables(TableName).Rows
                row("LastUpdateUserID") = userId
                ' Evaluated per row in local time. Writing to an Unchanged row changes its
                ' RowState to Modified.
                row("LastUpdateTime") = Now
            Next
            ' The name with the %NENDO% suffix goes to ExecInsert unchanged, for example
            ' M_HtsSaigaiSonshitsu%NENDO%.
            If con Is Nothing Then
                Return ExecInsert(ds, _
                                  TableName, _
                                  TableName & "%NENDO%", _
                                  dataVersion)
            Else
                ' Connected overload; the insert joins the caller's transaction, so it is undone
                ' together with an earlier delete on rollback.
                Return ExecInsert(ds, _
                                  TableName, _
                                  TableName & "%NENDO%", _
                                  con, trans, dataVersion)
            End If
        End Function

        ''' <summary>
        ''' 情報削除（INSERT前に不要になった情報を削除する際に使用する）
        ''' </summary>
        Public Function DeleteInfo(ByVal jimushoID As String, ByVal naibuID As Integer, _
                                    Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                    Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                    Optional ByVal dataVersion As Integer = 0 _
                                    ) As Integer Implements IHtsDac.DeleteInfo

            'パラメタ設定
            Dim params As DacBase.ParameterCollection = New DacBase.ParameterCollection
            ' The delete is limited to the two keys that the select also binds. Run before
            ' InsertInfo, it clears the key so that the insert does not duplicate rows.
            params.Add("@JimushoID", jimushoID)
            params.Add("@NaibuID", naibuID)

            'SQL定義体取得
            Dim sql As String = GetDeleteSQL(TableName, params)

            'SQL発行
            If con Is Nothing Then
                ' Returns ExecDelete's Integer result as is.
                Return ExecDelete(sql, params, dataVersion)
            Else
                Return ExecDelete(con, trans, sql, params, dataVersion)
            End If
        End Function

        ''' <summary>
        ''' SELECT用SQL定義体を取得
        ''' </summary>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL

            ' Initial capacity only; it is not a limit on the SQL length.
            Dim sb As New System.Text.StringBuilder(2000)

            'パラメタ設定
            Dim params As DacBase.ParameterCollection = New DacBase.ParameterCollection
            ' No values here, because the text is bound later by SelectInfo or by a batch caller.
            ' These names set the parameters callers must provide.
            params.Add("@JimushoID")
            params.Add("@NaibuID")

            'SQL定義体取得
            sb.Append(GetSelectSQL(GetStrongTypeDataSet, params, TableName))

            ' Sorted by the two key columns only, since the header table has no detail ID.
            sb.Append("ORDER BY JimushoID, NaibuID")

            Return sb.ToString

        End Function

    End Class

    ''' <summary>
    ''' M_HtsSaigaiSonshitsuMeisai テーブル 操作Dac
    ''' </summary>
    Public Class HtsSaigaiSonshitsuMeisaiDac
        Inherits DacBase
        Implements IHtsDac

        ''' <summary>
        ''' Detail table. It has the same shape as the class above, with its own table, dataset ID
        ''' and three-column sort.
        ''' </summary>
        Private Const TableName As String = "M_HtsSaigaiSonshitsuMeisai"

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''     MasterDataSetプロパティ
        ''' </summary>
        ''' <value>更新対象DataSetID</value>
        ''' -----------------------------------------------------------------------------
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' The dataset ID that batch callers use to find the detail results.
                Return "HtsSaigaiSonshitsuMeisaiData"
            End Get
        End Property

        ''' <summary>
        ''' 情報を定義体から取得する
        ''' </summary>
        Public Function SelectInfo(ByVal jimushoID As String, _
                                            ByVal naibuID As Integer, _
                                            Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                            Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                            Optional ByVal dataVersion As Integer = 0 _
                                            ) As DataSet Implements IHtsDac.SelectInfo

            ' Built by SelectSQL, so the batched and single reads of the details share one text.
            Dim sql As String = SelectSQL()
            Dim params As DacBase.ParameterCollection = New DacBase.ParameterCollection
            params.Add("@JimushoID", jimushoID)
            params.Add("@NaibuID", naibuID)

            If con Is Nothing Then
                Return ExecSelect(sql, params, AddressOf GetStrongTypeDataSet, dataVersion)
            Else
                ' The caller's connection and transaction make details written earlier in the same
                ' transaction visible to this read.
                Return ExecSelect(con, trans, sql, params, AddressOf GetStrongTypeDataSet, dataVersion)
            End If
        End Function

        ''' <summary>
        ''' 強い型付のデータを取得
        ''' </summary>
        Private Function GetStrongTypeDataSet() As DataSet
            ' A new HtsSaigaiSonshitsuMeisaiData for each invocation.
            Return New HtsSaigaiSonshitsuMeisaiData()
        End Function

        ''' <summary>
        ''' 更新処理共通部
        ''' </summary>
        Public Function InsertInfo(ByVal ds As DataSet, _
                                   Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                   Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                   Optional ByVal dataVersion As Integer = 0, _
                                   Optional ByVal userId As String = "" _
                                   ) As Integer Implements IHtsDac.InsertInfo

            Dim row As DataRow
            ' Each detail row is stamped before insertion; this throws if the dataset lacks the
            ' detail table.
            For Each row In ds.Tables(TableName).Rows
                row("LastUpdateUserID") = userId
                ' One Now call per row, so the timestamps in one save are not guaranteed to be
                ' equal.
                row("LastUpdateTime") = Now
            Next
            ' Both branches pass TableName plus %NENDO%; they differ only in whether the caller's
            ' connection is used.
            If con Is Nothing Then
                Return ExecInsert(ds, _
                                  TableName, _
                                  TableName & "%NENDO%", _
                                  dataVersion)
            Else
                Return ExecInsert(ds, _
                                  TableName, _
                                  TableName & "%NENDO%", _
                                  con, trans, dataVersion)
            End If
        End Function

        ''' <summary>
        ''' 情報削除（INSERT前に不要になった情報を削除する際に使用する）
        ''' </summary>
        Public Function DeleteInfo(ByVal jimushoID As String, ByVal naibuID As Integer, _
                                    Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                    Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                    Optional ByVal dataVersion As Integer = 0 _
                                    ) As Integer Implements IHtsDac.DeleteInfo

            'パラメタ設定
            Dim params As DacBase.ParameterCollection = New DacBase.ParameterCollection
            ' Without a MeisaiID, every detail row of the pair is deleted, so the following insert
            ' defines the full detail set.
            params.Add("@JimushoID", jimushoID)
            params.Add("@NaibuID", naibuID)

            'SQL定義体取得
            Dim sql As String = GetDeleteSQL(TableName, params)

            'SQL発行
            If con Is Nothing Then
                ' ExecDelete's Integer result is returned unchanged.
                Return ExecDelete(sql, params, dataVersion)
            Else
                Return ExecDelete(con, trans, sql, params, dataVersion)
            End If
        End Function

        ''' <summary>
        ''' SELECT用SQL定義体を取得
        ''' </summary>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL

            Dim sb As New System.Text.StringBuilder(2000)

            'パラメタ設定
            Dim params As DacBase.ParameterCollection = New DacBase.ParameterCollection
            ' Matches the header query's parameter names, so both can run in one batch under one
            ' parameter collection.
            params.Add("@JimushoID")
            params.Add("@NaibuID")

            'SQL定義体取得
            sb.Append(GetSelectSQL(GetStrongTypeDataSet, params, TableName))

            ' MeisaiID orders details within a pair. For example, MeisaiID 2, 5 and 1 under one
            ' key return as 1, 2, 5.
            sb.Append("ORDER BY JimushoID, NaibuID, MeisaiID")

            Return sb.ToString

        End Function

    End Class

End Namespace
