Imports System.Data.SqlClient

Namespace Pap05.Framework.DataAccess

    ''' <summary>The framework's access to the data lists (the tables a sub system keeps per client).</summary>
    Public Class DataListDac
        Inherits DacBase

        ''' <summary>
        ''' Whether the database holds the table. The name is probed with a query that reads no row, so
        ''' the check works on any server; a table name cannot be a parameter, so it must be the
        ''' program's own name, never user input.
        ''' </summary>
        Public Function ExistTable(ByVal tableName As String, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing) As Boolean
            Dim sql As String = "SELECT COUNT(*) FROM " & tableName & " WHERE 1 = 0"
            Try
                If con Is Nothing Then
                    ExecScalar(sql, Nothing)
                Else
                    ExecScalar(con, trans, sql, Nothing)
                End If
                Return True
            Catch ex As SqlException
                Return False
            End Try
        End Function

    End Class

End Namespace
