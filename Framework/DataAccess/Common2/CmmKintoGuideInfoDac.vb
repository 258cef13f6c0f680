Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.DataAccess

Namespace Pap05.Common2.DataAccess

    ''' <summary>The office's guide texts for the per-capita levy (M_CmmKintoGuideInfo).</summary>
    Public Class CmmKintoGuideInfoDac
        Inherits DacBase

        ''' <summary>
        ''' The table name is used in the SQL and as the name of the result's table, so callers read
        ''' the rows from ds.Tables("M_CmmKintoGuideInfo").
        ''' </summary>
        Private Const TableName As String = "M_CmmKintoGuideInfo"

        Public Function SelectInfo(ByVal jimushoID As String, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing) As DataSet
            Dim sql As String = "SELECT * FROM " & TableName & " WHERE (JimushoID = @JimushoID) ORDER BY MeisaiID"
            Dim params As New ParameterCollection()
            params.Add("@JimushoID", jimushoID)
            ' Without a connection, the overload that takes none is called; with one, the select
            ' runs on the caller's connection and transaction.
            If con Is Nothing Then
                Return ExecSelect(sql, params, AddressOf NewResult)
            End If
            Return ExecSelect(con, trans, sql, params, AddressOf NewResult)
        End Function

        ''' <summary>
        ''' Gives ExecSelect a DataSet that already holds an empty table named after the database
        ''' table.
        ''' </summary>
        Private Function NewResult() As DataSet
            Dim ds As New DataSet()
            ds.Tables.Add(TableName)
            Return ds
        End Function

    End Class

End Namespace
