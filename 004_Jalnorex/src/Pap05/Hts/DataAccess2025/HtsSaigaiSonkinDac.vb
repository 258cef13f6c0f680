' Reads, inserts and deletes rows of a header table and its detail table, keyed by a JimushoID and
' NaibuID pair, through two DacBase subclasses that implement IHtsDac. Each class keeps its table
' name in TableName and its typed dataset ID in TypeDataSetId. SelectSQL builds the query text
' with parameter names only, and SelectInfo reuses that text and binds the key values. InsertInfo
' and DeleteInfo are meant to run as a pair, delete first, so that a save replaces every row for
' the key. Each public method calls the DacBase overload without a connection, or the overload
' taking the caller's connection and transaction when one is passed.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025

    ''' <summary>
    ''' M_HtsSaigaiSonkin テーブルおよびM_HtsSaigaiSonkinMeisai テーブル 操作Dac
    ''' </summary>
    Public Class HtsSaigaiSonkinDac
        Inherits DacBase
        Implements IHtsDac

        ''' <summary>
        ''' Used as the name of the DataTable that InsertInfo looks up in the caller's dataset, and
        ''' as the table handed to the SQL builders and executors.
        ''' </summary>
        Private Const TableName As String = "M_HtsSaigaiSonkin"

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''     MasterDataSetプロパティ
        ''' </summary>
        ''' <value>更新対象DataSetID</value>
        ''' -----------------------------------------------------------------------------
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' Callers that batch several DACs use this string as the name of the result table
                ' and as the key for FindDataset, so changing it breaks that lookup.
                Return "HtsSaigaiSonkinData"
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

            ' Reuses the same text a batch caller gets from SelectSQL, so single and batched reads
            ' run identical SQL; this method only adds the parameter values.
            Dim sql As String = SelectSQL()
            Dim params As DacBase.ParameterCollection = New DacBase.ParameterCollection
            ' The names must match the ones SelectSQL registers without values.
            params.Add("@JimushoID", jimushoID)
            params.Add("@NaibuID", naibuID)

            ' With no connection, the overload without one is used; dataVersion is passed through
            ' unchanged on both paths.
            If con Is Nothing Then
                Return ExecSelect(sql, params, AddressOf GetStrongTypeDataSet, dataVersion)
            Else
                ' With the caller's connection and transaction, this read sees changes made
                ' earlier in that same open transaction. The factory is passed as a delegate
                ' rather than an instance, so a new HtsSaigaiSonkinData is made each time it is
                ' invoked.
                Return ExecSelect(con, trans, sql, params, AddressOf GetStrongTypeDataSet, dataVersion)
            End If
        End Function

        ''' <summary>
        ''' 強い型付のデータを取得
        ''' </summary>
        Private Function GetStrongTypeDataSet() As DataSet
            ' A new instance on every call, so reads never share a dataset with each other or with
            ' SelectSQL.
            Return New HtsSaigaiSonkinData()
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
            ' Stamps every row of the table, whatever its RowState, and changes the caller's
            ' dataset in place. If the dataset has no table named TableName, ds.Tables returns
            ' Nothing and the loop throws before anything is written.
            For Each row In ds.Tables(TableName).Rows
                row("LastUpdateUserID") = userId
                ' Now is local time and is read once per row, so rows stamped in one call can
                ' differ by a few ticks. Assigning a value to an Unchanged row moves it to
                ' Modified.
                row("LastUpdateTime") = Now
            Next
            ' The second argument is TableName with the literal suffix %NENDO% appended, for
            ' example M_HtsSaigaiSonkin%NENDO%. It is passed on as is and is not expanded here.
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
            ' Only the two keys that SelectInfo binds are given, so the delete covers the whole
            ' key rather than single rows. Callers run it before InsertInfo in the same
            ' transaction so the insert replaces the stored rows instead of adding to them.
            params.Add("@JimushoID", jimushoID)
            params.Add("@NaibuID", naibuID)

            'SQL定義体取得
            Dim sql As String = GetDeleteSQL(TableName, params)

            'SQL発行
            If con Is Nothing Then
                ' The Integer from ExecDelete is returned unchanged.
                Return ExecDelete(sql, params, dataVersion)
            Else
                Return ExecDelete(con, trans, sql, params, dataVersion)
            End If
        End Function

        ''' <summary>
        ''' SELECT用SQL定義体を取得
        ''' </summary>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL

            ' 2000 is only the starting buffer size; longer SQL still grows the builder.
            Dim sb As New System.Text.StringBuilder(2000)

            'パラメタ設定
            Dim params As DacBase.ParameterCollection = New DacBase.ParameterCollection
            ' Names only, with no values: this method produces text that SelectInfo and batch
            ' callers bind later, so these two names are the parameters every caller must supply.
            params.Add("@JimushoID")
            params.Add("@NaibuID")

            'SQL定義体取得
            sb.Append(GetSelectSQL(GetStrongTypeDataSet, params, TableName))

            ' Appended directly after the generated text, so rows come back sorted by JimushoID
            ' and then by NaibuID.
            sb.Append("ORDER BY JimushoID, NaibuID")

            Return sb.ToString

        End Function

    End Class

    ''' <summary>
    ''' M_HtsSaigaiSonkinMeisai テーブル 操作Dac
    ''' </summary>
    Public Class HtsSaigaiSonkinMeisaiDac
        Inherits DacBase
        Implements IHtsDac

        ''' <summary>
        ''' Detail table. The members match the class above and differ only in table name, dataset
        ''' ID, typed dataset and sort order.
        ''' </summary>
        Private Const TableName As String = "M_HtsSaigaiSonkinMeisai"

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''     MasterDataSetプロパティ
        ''' </summary>
        ''' <value>更新対象DataSetID</value>
        ''' -----------------------------------------------------------------------------
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' Key under which batch callers find this detail table's result and dataset.
                Return "HtsSaigaiSonkinMeisaiData"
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

            ' Same flow as the header class: the SQL text comes from SelectSQL, and then the two
            ' key values are bound.
            Dim sql As String = SelectSQL()
            Dim params As DacBase.ParameterCollection = New DacBase.ParameterCollection
            params.Add("@JimushoID", jimushoID)
            params.Add("@NaibuID", naibuID)

            If con Is Nothing Then
                Return ExecSelect(sql, params, AddressOf GetStrongTypeDataSet, dataVersion)
            Else
                ' Inside a caller's transaction, detail rows written earlier in that transaction
                ' are visible to this read.
                Return ExecSelect(con, trans, sql, params, AddressOf GetStrongTypeDataSet, dataVersion)
            End If
        End Function

        ''' <summary>
        ''' 強い型付のデータを取得
        ''' </summary>
        Private Function GetStrongTypeDataSet() As DataSet
            ' A fresh HtsSaigaiSonkinMeisaiData for each invocation of the delegate.
            Return New HtsSaigaiSonkinMeisaiData()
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
            ' Every detail row gets the same user ID and its own timestamp before the insert; a
            ' missing table named TableName makes this loop throw.
            For Each row In ds.Tables(TableName).Rows
                row("LastUpdateUserID") = userId
                row("LastUpdateTime") = Now
            Next
            ' Both branches append the same %NENDO% suffix to the table name; only the connection
            ' handling differs.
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
            ' No MeisaiID is supplied, so the delete targets all detail rows of the pair at once,
            ' and a following insert writes the complete new set of details.
            params.Add("@JimushoID", jimushoID)
            params.Add("@NaibuID", naibuID)

            'SQL定義体取得
            Dim sql As String = GetDeleteSQL(TableName, params)

            'SQL発行
            If con Is Nothing Then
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
            ' The same two names as the header query, so header and detail SQL can share one
            ' parameter collection in a batch.
            params.Add("@JimushoID")
            params.Add("@NaibuID")

            'SQL定義体取得
            sb.Append(GetSelectSQL(GetStrongTypeDataSet, params, TableName))

            ' MeisaiID is a third sort key. For example, rows with MeisaiID 3, 1 and 2 under the
            ' same JimushoID and NaibuID come back as 1, 2, 3.
            sb.Append("ORDER BY JimushoID, NaibuID, MeisaiID")

            Return sb.ToString

        End Function

    End Class

End Namespace
