Imports System.Data.SqlClient

Namespace Pap05.Framework.DataAccess

    ''' <summary>
    ''' The office's history of sub-system updates (T_FwkVersionControl): one row for each data
    ''' version and program revision the office has taken on, oldest first.
    ''' </summary>
    Public Class VersionControlDac
        Inherits DacBase

        ''' <summary>The history of the sub system, in table "VersionControl" (DataVersion, Revision), oldest first.</summary>
        Public Function GetSubSystemVersionHistory(ByVal jimushoID As String, ByVal subSystemID As String, _
                                                   Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing) As DataSet
            Dim params As New ParameterCollection()
            params.Add("@JimushoID", jimushoID)
            params.Add("@SubSystemID", subSystemID)
            Dim sql As String = "SELECT DataVersion, Revision FROM T_FwkVersionControl " & _
                                "WHERE JimushoID = @JimushoID AND SubSystemID = @SubSystemID ORDER BY DataVersion, LastUpdateTime"
            If con Is Nothing Then Return ExecSelect(sql, params, AddressOf NewVersionControl)
            Return ExecSelect(con, trans, sql, params, AddressOf NewVersionControl)
        End Function

        Private Function NewVersionControl() As DataSet
            Dim ds As New DataSet()
            ds.Tables.Add("VersionControl")
            Return ds
        End Function

    End Class

End Namespace
