Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.DataAccess

Namespace Pap05.Common2.DataAccess

    ''' <summary>
    ''' Reads one of the office's local-tax rate tables (M_CmmZeiritsu*): the rows whose period of
    ''' application (TekiyoZigyonendoFrom to TekiyoZigyonendoTo, open-ended when To is NULL) overlaps the
    ''' fiscal year. The caller picks the row for the client's municipality and year from them.
    ''' </summary>
    Public MustInherit Class CmmZeiritsuDacBase
        Inherits DacBase

        Protected MustOverride ReadOnly Property TableName As String

        Public Function SelectInfo(ByVal jimushoID As String, ByVal fromJigyoNendo As Date, ByVal toJigyoNendo As Date,
                                   Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing) As DataSet
            Dim sql As String = String.Format("SELECT * FROM {0} WHERE (JimushoID = @JimushoID) AND (TekiyoZigyonendoFrom <= @ToJigyoNendo) " &
                                              "AND (TekiyoZigyonendoTo IS NULL OR TekiyoZigyonendoTo >= @FromJigyoNendo) ORDER BY MeisaiID", TableName)
            Dim params As New ParameterCollection()
            params.Add("@JimushoID", jimushoID)
            params.Add("@FromJigyoNendo", fromJigyoNendo)
            params.Add("@ToJigyoNendo", toJigyoNendo)
            If con Is Nothing Then
                Return ExecSelect(sql, params, AddressOf NewResult)
            End If
            Return ExecSelect(con, trans, sql, params, AddressOf NewResult)
        End Function

        Private Function NewResult() As DataSet
            Dim ds As New DataSet()
            ds.Tables.Add(TableName)
            Return ds
        End Function

    End Class

End Namespace
