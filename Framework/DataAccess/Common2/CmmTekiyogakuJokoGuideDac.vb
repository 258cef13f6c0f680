Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess

Namespace Pap05.Common2.DataAccess

    ''' <summary>
    ''' The office's guide of the clauses of the statement of applied special measures
    ''' (M_CmmTekiyogakuJokoGuide), one set of rows per guide version (the year of the law it follows).
    ''' </summary>
    Public Class CmmTekiyogakuJokoGuideDac
        Inherits DacBase

        ''' <summary>
        ''' This one name is used for the SQL, the result's table, the table InsertInfo reads its
        ''' rows from, and both name arguments of ExecInsert.
        ''' </summary>
        Private Const TableName As String = "M_CmmTekiyogakuJokoGuide"

        ''' <summary>The name of the DataSet the rows belong to in the result classes.</summary>
        Public ReadOnly Property TypeDataSetId As String
            Get
                Return "CmmTekiyogakuJokoGuideData"
            End Get
        End Property

        ''' <summary>The office's guide rows of one guide version.</summary>
        Public Function SelectInfo2(ByVal userContext As UserContextData, ByVal guideVersion As Integer,
                                    Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing,
                                    Optional ByVal dataVersion As Integer = 0) As DataSet
            ' A guide set is keyed by office and guide version. For example, guideVersion 2025
            ' returns only this office's rows with GuideVersion 2025, ordered by MeisaiID.
            Dim sql As String = "SELECT * FROM " & TableName & " WHERE (JimushoID = @JimushoID) AND (GuideVersion = @GuideVersion) ORDER BY MeisaiID"
            ' DeleteInfo2 builds the same key, so a delete followed by InsertInfo replaces exactly
            ' the set that SelectInfo2 reads.
            Dim params As ParameterCollection = KeyParameters(userContext, guideVersion)
            ' With no connection, the overload without one is used; otherwise the caller's
            ' connection and transaction are used. dataVersion is handed on unchanged.
            If con Is Nothing Then
                Return ExecSelect(sql, params, AddressOf NewResult, dataVersion)
            End If
            Return ExecSelect(con, trans, sql, params, AddressOf NewResult, dataVersion)
        End Function

        Public Function DeleteInfo2(ByVal userContext As UserContextData, ByVal guideVersion As Integer,
                                    Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing,
                                    Optional ByVal dataVersion As Integer = 0) As Integer
            ' This removes the whole guide set of the version, not single rows. ExecDelete's
            ' Integer result is returned as is.
            Dim sql As String = "DELETE FROM " & TableName & " WHERE (JimushoID = @JimushoID) AND (GuideVersion = @GuideVersion)"
            Dim params As ParameterCollection = KeyParameters(userContext, guideVersion)
            If con Is Nothing Then
                Return ExecDelete(sql, params, dataVersion)
            End If
            Return ExecDelete(con, trans, sql, params, dataVersion)
        End Function

        ''' <summary>Writes the rows of the DataSet's table, stamped with the user and the time.</summary>
        Public Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing,
                                   Optional ByVal dataVersion As Integer = 0, Optional ByVal userID As String = "") As Integer
            ' The DataSet must hold a table named TableName. Rows of its other tables are neither
            ' stamped nor written here.
            For Each row As DataRow In ds.Tables(TableName).Rows
                ' Deleted rows are skipped because reading or writing a field of a Deleted DataRow
                ' throws DeletedRowInaccessibleException.
                If row.RowState = DataRowState.Deleted Then Continue For
                ' When userID is left out, the default empty string is stamped.
                row("LastUpdateUserID") = userID
                ' Now is the local time of the machine running this code, not the database
                ' server's time.
                row("LastUpdateTime") = Now
            Next
            If con Is Nothing Then
                Return ExecInsert(ds, TableName, TableName, dataVersion)
            End If
            Return ExecInsert(ds, TableName, TableName, con, trans, dataVersion)
        End Function

        ''' <summary>
        ''' The method is Shared because it touches no instance state. It builds the key parameters
        ''' for both the select and the delete.
        ''' </summary>
        Private Shared Function KeyParameters(ByVal userContext As UserContextData, ByVal guideVersion As Integer) As ParameterCollection
            Dim params As New ParameterCollection()
            params.Add("@JimushoID", userContext.JimushoID)
            params.Add("@GuideVersion", guideVersion)
            Return params
        End Function

        ''' <summary>
        ''' Like SelectInfo2's factory, this pre-creates an empty table named TableName for
        ''' ExecSelect to use.
        ''' </summary>
        Private Function NewResult() As DataSet
            Dim ds As New DataSet()
            ds.Tables.Add(TableName)
            Return ds
        End Function

    End Class

End Namespace
