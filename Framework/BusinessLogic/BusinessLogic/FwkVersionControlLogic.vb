Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Framework.BusinessLogic

    ''' <summary>One entry of a sub system's update history: the data version (year) and the program revision.</summary>
    Public Class VersionHistoryData
        Public Property DataVersion As Integer
        Public Property Revision As String
    End Class

    ''' <summary>Which data versions and revisions of a sub system the office has taken on.</summary>
    Public Class FwkVersionControlLogic
        Inherits BusinessLogicBase

        ''' <summary>The office's update history of the sub system, oldest first.</summary>
        Public Function GetSubSystemVersionHistory(ByVal userContext As UserContextData, ByVal subSystemID As String) As List(Of VersionHistoryData)
            Dim history As New List(Of VersionHistoryData)
            For Each row As DataRow In New VersionControlDac().GetSubSystemVersionHistory(userContext.JimushoID, subSystemID).Tables("VersionControl").Rows
                history.Add(New VersionHistoryData() With {.DataVersion = NullReplace.NInt(row("DataVersion")), .Revision = NullReplace.NStr(row("Revision"))})
            Next
            Return history
        End Function

    End Class

End Namespace
