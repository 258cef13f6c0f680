Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Framework.DataAccess

    ''' <summary>
    ''' All data of a client in its sub system's tables of one data version (M_Hts...2025 for Hts
    ''' 2025), read and written as a whole, as the conversion of a client's data needs it.
    ''' </summary>
    Public Class KomonsakiUtilDac
        Inherits DacBase

        ''' <summary>
        ''' Every table of the sub system of userContext for its data version (SubSystemVersion),
        ''' under the table's own name, holding the client's rows; with includeOfficeTables also the
        ''' tables of the whole office (those without NaibuID), holding the office's rows.
        ''' </summary>
        Public Function GetTableData(ByVal userContext As UserContextData, ByVal includeOfficeTables As Boolean, _
                                     ByVal con As SqlConnection, ByVal trans As SqlTransaction) As DataSet
            Dim tableData As New DataSet()
            For Each tableName As String In GetTableNames(userContext.SubSystemID, userContext.SubSystemVersion, con, trans)
                Dim columns As DataColumnCollection = GetColumns(tableName, con, trans)
                Dim hasNaibuID As Boolean = columns.Contains("NaibuID")
                If Not hasNaibuID AndAlso Not includeOfficeTables Then Continue For
                Dim params As New ParameterCollection()
                params.Add("@JimushoID", userContext.JimushoID)
                Dim sql As String = String.Format("SELECT * FROM {0} WHERE JimushoID = @JimushoID", tableName)
                If hasNaibuID Then
                    params.Add("@NaibuID", userContext.Komonsaki.NaibuID)
                    sql &= " AND NaibuID = @NaibuID"
                End If
                Dim rows As DataSet = ExecSelect(con, trans, sql, params, Function() New DataSet())
                Dim table As DataTable = rows.Tables(0)
                rows.Tables.Remove(table)
                table.TableName = tableName
                tableData.Tables.Add(table)
            Next
            Return tableData
        End Function

        ''' <summary>
        ''' Writes each table of tableData that belongs to the data version (its name ends with it):
        ''' the client's rows of the database table of that name (the office's rows for a table
        ''' without NaibuID) are replaced by the table's rows, in the columns the database table has.
        ''' </summary>
        ''' <returns>True when the tables are written.</returns>
        Public Function PutTableData(ByVal userContext As UserContextData, ByVal tableData As DataSet, ByVal dataVersion As Integer, _
                                     ByVal con As SqlConnection, ByVal trans As SqlTransaction) As Boolean
            Dim existing As List(Of String) = GetTableNames(userContext.SubSystemID, dataVersion, con, trans)
            For Each table As DataTable In tableData.Tables
                If Not existing.Contains(table.TableName) Then Continue For
                Dim columns As DataColumnCollection = GetColumns(table.TableName, con, trans)
                Dim params As New ParameterCollection()
                params.Add("@JimushoID", userContext.JimushoID)
                Dim sql As String = String.Format("DELETE FROM {0} WHERE JimushoID = @JimushoID", table.TableName)
                If columns.Contains("NaibuID") Then
                    params.Add("@NaibuID", userContext.Komonsaki.NaibuID)
                    sql &= " AND NaibuID = @NaibuID"
                End If
                ExecDelete(con, trans, sql, params)

                Dim stored As New DataSet()
                Dim storedTable As DataTable = table.Copy()
                For i As Integer = storedTable.Columns.Count - 1 To 0 Step -1
                    If Not columns.Contains(storedTable.Columns(i).ColumnName) Then storedTable.Columns.RemoveAt(i)
                Next
                stored.Tables.Add(storedTable)
                ExecInsert(stored, storedTable.TableName, storedTable.TableName, con, trans)
            Next
            Return True
        End Function

        ''' <summary>
        ''' The names of the sub system's tables of the data version: M_Hts...2025 for version 2025; for
        ''' version 0 the tables without a year (M_Cmm...).
        ''' </summary>
        Friend Function GetTableNames(ByVal subSystemID As String, ByVal dataVersion As Integer, _
                                      ByVal con As SqlConnection, ByVal trans As SqlTransaction) As List(Of String)
            Dim params As New ParameterCollection()
            params.Add("@Pattern", "M_" & subSystemID & "%")
            Dim names As DataSet
            Dim sql As String = "SELECT name FROM sys.objects WHERE type = 'U' AND name LIKE @Pattern"
            If con Is Nothing Then
                names = ExecSelect(sql, params, Function() New DataSet())
            Else
                names = ExecSelect(con, trans, sql, params, Function() New DataSet())
            End If
            Dim found As New List(Of String)
            For Each row As DataRow In names.Tables(0).Rows
                Dim name As String = CStr(row("name"))
                If Not name.StartsWith("M_" & subSystemID, StringComparison.Ordinal) Then Continue For
                Dim year As String = If(name.Length > 4, name.Substring(name.Length - 4), String.Empty)
                Dim hasYear As Boolean = year.All(AddressOf Char.IsDigit) AndAlso year.Length = 4
                If If(dataVersion = 0, Not hasYear, hasYear AndAlso year = dataVersion.ToString("0000")) Then found.Add(name)
            Next
            Return found
        End Function

        ''' <summary>The columns of the table (read from an empty select).</summary>
        Friend Function GetColumns(ByVal tableName As String, ByVal con As SqlConnection, ByVal trans As SqlTransaction) As DataColumnCollection
            Dim sql As String = String.Format("SELECT * FROM {0} WHERE 1 = 0", tableName)
            If con Is Nothing Then Return ExecSelect(sql, Nothing, Function() New DataSet()).Tables(0).Columns
            Return ExecSelect(con, trans, sql, Nothing, Function() New DataSet()).Tables(0).Columns
        End Function

    End Class

End Namespace
