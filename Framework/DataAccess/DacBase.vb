Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Text

Namespace Pap05.Framework.DataAccess

    ''' <summary>
    ''' Base of the data access classes (Dac). Builds the SELECT, INSERT and DELETE statements of a typed
    ''' DataSet's table and runs statements on the database "Pap05DB", on a connection of its own or on the
    ''' caller's connection and transaction.
    ''' Table names carry the year placeholder %NENDO%: each year's tables are stored under their own
    ''' name (M_HtsB04x%NENDO% is M_HtsB04x2025 for data version 2025). The placeholder is filled when a
    ''' statement runs, with the data version given, or with the program's SubSystemVersion setting when
    ''' the caller gives none (0).
    ''' </summary>
    Public Class DacBase

        Private Const NendoMark As String = "%NENDO%"
        Private Const ConnectionName As String = "Pap05DB"
        Private Const RowVersionColumn As String = "RowVersion"
        Private Const LastUpdateTimeColumn As String = "LastUpdateTime"

        ''' <summary>Makes the empty DataSet whose first table a select fills.</summary>
        Public Delegate Function GetDataSet() As DataSet

        ''' <summary>One statement of ExecBatchSelect and the name of the result table it fills.</summary>
        Public Class DacBaseSQLList
            Public sql As String
            Public datasetID As String
        End Class

        ''' <summary>
        ''' The named parameters of a statement ("@JimushoID"). A parameter may be added without a value and
        ''' given one later through Items(name).Value; Nothing is sent as NULL. Names are matched without
        ''' regard to case, as the database does, and without spaces around them.
        ''' </summary>
        Public Class ParameterCollection

            Private ReadOnly _parameters As New List(Of SqlParameter)()

            Public Sub Add(ByVal name As String)
                _parameters.Add(New SqlParameter() With {.ParameterName = name.Trim()})
            End Sub

            Public Sub Add(ByVal name As String, ByVal value As Object)
                _parameters.Add(New SqlParameter() With {.ParameterName = name.Trim(), .Value = value})
            End Sub

            Public Sub Clear()
                _parameters.Clear()
            End Sub

            Public ReadOnly Property Items(ByVal name As String) As SqlParameter
                Get
                    For Each parameter As SqlParameter In _parameters
                        If String.Equals(parameter.ParameterName, name.Trim(), StringComparison.OrdinalIgnoreCase) Then Return parameter
                    Next
                    Throw New KeyNotFoundException(String.Format("The parameter {0} has not been added.", name))
                End Get
            End Property

            Default Public ReadOnly Property Item(ByVal name As String) As SqlParameter
                Get
                    Return Items(name)
                End Get
            End Property

            ''' <summary>The names in the order they were added.</summary>
            Friend ReadOnly Property Names As IEnumerable(Of String)
                Get
                    Return _parameters.Select(Function(p) p.ParameterName)
                End Get
            End Property

            ''' <summary>Puts copies of the parameters on a command (a parameter can belong to one command only).</summary>
            Friend Sub CopyTo(ByVal command As SqlCommand)
                For Each parameter As SqlParameter In _parameters
                    Dim copy As SqlParameter = CType(CType(parameter, ICloneable).Clone(), SqlParameter)
                    If copy.Value Is Nothing Then copy.Value = DBNull.Value
                    command.Parameters.Add(copy)
                Next
            End Sub

        End Class

#Region "SQL built from a typed DataSet"

        ''' <summary>SELECT of every column of the DataSet's table from tableName%NENDO%, without condition.</summary>
        Protected Function GetSelectSQL(ByVal ds As DataSet, ByVal tableName As String) As String
            Return GetSelectSQL(ds, Nothing, tableName)
        End Function

        ''' <summary>
        ''' SELECT of every column of the DataSet's table from tableName%NENDO%, one equality condition per
        ''' parameter (@JimushoID gives JimushoID = @JimushoID). The text ends with a space.
        ''' </summary>
        Protected Function GetSelectSQL(ByVal ds As DataSet, ByVal params As ParameterCollection, ByVal tableName As String) As String
            Dim columns As IEnumerable(Of String) = StoredColumns(FindTable(ds, tableName), True).Select(Function(c) c.ColumnName)
            Return String.Format("SELECT {0} FROM {1}{2} {3}", String.Join(", ", columns), tableName, NendoMark, WhereClause(params))
        End Function

        ''' <summary>
        ''' INSERT of a row of the DataSet's table into tableName%NENDO%: one parameter per column (the names
        ''' GetColumnInfos gives), RowVersion left to the database and LastUpdateTime set by the database clock.
        ''' </summary>
        Protected Function GetInsertSQL(ByVal ds As DataSet, ByVal tableName As String) As String
            Return InsertSQL(FindTable(ds, tableName), tableName & NendoMark, True)
        End Function

        ''' <summary>DELETE from tableName%NENDO%, one equality condition per parameter.</summary>
        Protected Function GetDeleteSQL(ByVal tableName As String, ByVal params As ParameterCollection) As String
            Return String.Format("DELETE FROM {0}{1} {2}", tableName, NendoMark, WhereClause(params))
        End Function

        ''' <summary>The parameter names ("@" and the column name) of the DataSet's table, RowVersion only if asked for.</summary>
        Protected Function GetColumnInfos(ByVal ds As DataSet, ByVal includeRowVersion As Boolean, ByVal tableName As String) As ArrayList
            Dim names As New ArrayList()
            For Each column As DataColumn In StoredColumns(FindTable(ds, tableName), includeRowVersion)
                names.Add("@" & column.ColumnName)
            Next
            Return names
        End Function

        Private Shared Function FindTable(ByVal ds As DataSet, ByVal tableName As String) As DataTable
            Dim table As DataTable = ds.Tables(tableName)
            If table Is Nothing Then
                Throw New ArgumentException(String.Format("{0} holds no table {1}.", ds.DataSetName, tableName), NameOf(tableName))
            End If
            Return table
        End Function

        ''' <summary>The columns that are stored in the database: not computed ones, RowVersion only if asked for.</summary>
        Private Shared Function StoredColumns(ByVal table As DataTable, ByVal includeRowVersion As Boolean) As IEnumerable(Of DataColumn)
            Return table.Columns.Cast(Of DataColumn)().Where(
                Function(c) String.IsNullOrEmpty(c.Expression) AndAlso
                            (includeRowVersion OrElse Not IsColumn(c, RowVersionColumn)))
        End Function

        Private Shared Function IsColumn(ByVal column As DataColumn, ByVal name As String) As Boolean
            Return String.Equals(column.ColumnName, name, StringComparison.OrdinalIgnoreCase)
        End Function

        Private Shared Function InsertSQL(ByVal table As DataTable, ByVal dbTableName As String, ByVal stampTime As Boolean) As String
            Dim names As New List(Of String)()
            Dim values As New List(Of String)()
            For Each column As DataColumn In StoredColumns(table, False)
                names.Add(column.ColumnName)
                values.Add(If(stampTime AndAlso IsColumn(column, LastUpdateTimeColumn), "GETDATE()", "@" & column.ColumnName))
            Next
            Return String.Format("INSERT INTO {0} ({1}) VALUES ({2}) ", dbTableName, String.Join(", ", names), String.Join(", ", values))
        End Function

        Private Shared Function WhereClause(ByVal params As ParameterCollection) As String
            If params Is Nothing OrElse Not params.Names.Any() Then Return String.Empty
            Dim conditions As IEnumerable(Of String) = params.Names.Select(Function(n) String.Format("({0} = {1})", n.TrimStart("@"c), n))
            Return "WHERE " & String.Join(" AND ", conditions) & " "
        End Function

#End Region

#Region "Execution"

        Protected Function ExecSelect(ByVal sql As String, ByVal params As ParameterCollection, ByVal getDataSet As GetDataSet, Optional ByVal dataVersion As Integer = 0) As DataSet
            Using con As SqlConnection = Connection.Create(ConnectionName)
                Return ExecSelect(con, Nothing, sql, params, getDataSet, dataVersion)
            End Using
        End Function

        ''' <summary>Fills the first table of the DataSet that getDataSet makes with the rows of the query.</summary>
        Protected Function ExecSelect(ByVal con As SqlConnection, ByVal trans As SqlTransaction, ByVal sql As String, ByVal params As ParameterCollection, ByVal getDataSet As GetDataSet, Optional ByVal dataVersion As Integer = 0) As DataSet
            Dim ds As DataSet = getDataSet()
            Using command As SqlCommand = CreateCommand(con, trans, CommandType.Text, sql, params, dataVersion)
                Using adapter As New SqlDataAdapter(command)
                    If ds.Tables.Count = 0 Then
                        adapter.Fill(ds)
                    Else
                        adapter.Fill(ds, ds.Tables(0).TableName)
                    End If
                End Using
            End Using
            Return ds
        End Function

        ''' <summary>The suite's system tables live in the same database here.</summary>
        Protected Function ExecSelectFromDssystem(ByVal sql As String, ByVal params As ParameterCollection, ByVal getDataSet As GetDataSet, Optional ByVal dataVersion As Integer = 0) As DataSet
            Return ExecSelect(sql, params, getDataSet, dataVersion)
        End Function

        Protected Function ExecSelectFromDssystem(ByVal con As SqlConnection, ByVal trans As SqlTransaction, ByVal sql As String, ByVal params As ParameterCollection, ByVal getDataSet As GetDataSet, Optional ByVal dataVersion As Integer = 0) As DataSet
            Return ExecSelect(con, trans, sql, params, getDataSet, dataVersion)
        End Function

        ''' <summary>Runs the statements on one connection; each fills a result table named by its datasetID.</summary>
        Protected Function ExecBatchSelect(ByVal commandType As CommandType, ByVal sqlList As IEnumerable(Of DacBaseSQLList), ByVal params As ParameterCollection, Optional ByVal dataVersion As Integer = 0) As DataSet
            Dim ds As New DataSet()
            Using con As SqlConnection = Connection.Create(ConnectionName)
                con.Open()
                For Each item As DacBaseSQLList In sqlList
                    Using command As SqlCommand = CreateCommand(con, Nothing, commandType, item.sql, params, dataVersion)
                        Using adapter As New SqlDataAdapter(command)
                            adapter.Fill(ds, item.datasetID)
                        End Using
                    End Using
                Next
            End Using
            Return ds
        End Function

        Protected Function ExecScalar(ByVal sql As String, ByVal params As ParameterCollection, Optional ByVal dataVersion As Integer = 0) As Object
            Using con As SqlConnection = Connection.Create(ConnectionName)
                Return ExecScalar(con, Nothing, sql, params, dataVersion)
            End Using
        End Function

        Protected Function ExecScalar(ByVal con As SqlConnection, ByVal trans As SqlTransaction, ByVal sql As String, ByVal params As ParameterCollection, Optional ByVal dataVersion As Integer = 0) As Object
            Using command As SqlCommand = CreateCommand(con, trans, CommandType.Text, sql, params, dataVersion)
                Return OnOpenConnection(con, AddressOf command.ExecuteScalar)
            End Using
        End Function

        Protected Function ExecInsert(ByVal sql As String, ByVal params As ParameterCollection, Optional ByVal dataVersion As Integer = 0) As Integer
            Return ExecNonQuery(sql, params, dataVersion)
        End Function

        Protected Function ExecInsert(ByVal con As SqlConnection, ByVal trans As SqlTransaction, ByVal sql As String, ByVal params As ParameterCollection, Optional ByVal dataVersion As Integer = 0) As Integer
            Return ExecNonQuery(con, trans, sql, params, dataVersion)
        End Function

        ''' <summary>Inserts every row of the DataSet's table dataTableName into dbTableName, with the rows' own values.</summary>
        Protected Function ExecInsert(ByVal ds As DataSet, ByVal dataTableName As String, ByVal dbTableName As String, Optional ByVal dataVersion As Integer = 0) As Integer
            Using con As SqlConnection = Connection.Create(ConnectionName)
                Return ExecInsert(ds, dataTableName, dbTableName, con, Nothing, dataVersion)
            End Using
        End Function

        Protected Function ExecInsert(ByVal ds As DataSet, ByVal dataTableName As String, ByVal dbTableName As String, ByVal con As SqlConnection, ByVal trans As SqlTransaction, Optional ByVal dataVersion As Integer = 0) As Integer
            Dim table As DataTable = FindTable(ds, dataTableName)
            Dim sql As String = InsertSQL(table, dbTableName, False)
            Dim columns As List(Of DataColumn) = StoredColumns(table, False).ToList()
            Dim count As Integer = 0
            For Each row As DataRow In table.Rows
                If row.RowState = DataRowState.Deleted Then Continue For
                Dim params As New ParameterCollection()
                For Each column As DataColumn In columns
                    params.Add("@" & column.ColumnName, row(column))
                Next
                count += ExecNonQuery(con, trans, sql, params, dataVersion)
            Next
            Return count
        End Function

        Protected Function ExecUpdate(ByVal sql As String, ByVal params As ParameterCollection, Optional ByVal dataVersion As Integer = 0) As Integer
            Return ExecNonQuery(sql, params, dataVersion)
        End Function

        Protected Function ExecUpdate(ByVal con As SqlConnection, ByVal trans As SqlTransaction, ByVal sql As String, ByVal params As ParameterCollection, Optional ByVal dataVersion As Integer = 0) As Integer
            Return ExecNonQuery(con, trans, sql, params, dataVersion)
        End Function

        Protected Function ExecDelete(ByVal sql As String, ByVal params As ParameterCollection, Optional ByVal dataVersion As Integer = 0) As Integer
            Return ExecNonQuery(sql, params, dataVersion)
        End Function

        Protected Function ExecDelete(ByVal con As SqlConnection, ByVal trans As SqlTransaction, ByVal sql As String, ByVal params As ParameterCollection, Optional ByVal dataVersion As Integer = 0) As Integer
            Return ExecNonQuery(con, trans, sql, params, dataVersion)
        End Function

        Private Function ExecNonQuery(ByVal sql As String, ByVal params As ParameterCollection, ByVal dataVersion As Integer) As Integer
            Using con As SqlConnection = Connection.Create(ConnectionName)
                Return ExecNonQuery(con, Nothing, sql, params, dataVersion)
            End Using
        End Function

        Private Function ExecNonQuery(ByVal con As SqlConnection, ByVal trans As SqlTransaction, ByVal sql As String, ByVal params As ParameterCollection, ByVal dataVersion As Integer) As Integer
            Using command As SqlCommand = CreateCommand(con, trans, CommandType.Text, sql, params, dataVersion)
                Return OnOpenConnection(con, AddressOf command.ExecuteNonQuery)
            End Using
        End Function

        ''' <summary>Runs the action on the connection, opening it for the time of the action if it is closed.</summary>
        Private Shared Function OnOpenConnection(Of T)(ByVal con As SqlConnection, ByVal action As Func(Of T)) As T
            If con.State <> ConnectionState.Closed Then Return action()
            con.Open()
            Try
                Return action()
            Finally
                con.Close()
            End Try
        End Function

        Private Shared Function CreateCommand(ByVal con As SqlConnection, ByVal trans As SqlTransaction, ByVal commandType As CommandType, ByVal sql As String, ByVal params As ParameterCollection, ByVal dataVersion As Integer) As SqlCommand
            Dim command As New SqlCommand(FillNendo(sql, dataVersion), con, trans)
            command.CommandType = commandType
            If params IsNot Nothing Then params.CopyTo(command)
            Return command
        End Function

        ''' <summary>Puts the year of the tables in place of %NENDO%.</summary>
        Private Shared Function FillNendo(ByVal sql As String, ByVal dataVersion As Integer) As String
            If sql.IndexOf(NendoMark, StringComparison.Ordinal) < 0 Then Return sql
            Dim version As Integer = dataVersion
            If version <= 0 Then
                Dim setting As String = ConfigurationManager.AppSettings("SubSystemVersion")
                If Not Integer.TryParse(setting, version) Then
                    Throw New InvalidOperationException("The statement names a year's table (%NENDO%) but neither the caller nor the setting SubSystemVersion gives the data version.")
                End If
            End If
            Return sql.Replace(NendoMark, version.ToString("0000"))
        End Function

#End Region

    End Class

End Namespace
