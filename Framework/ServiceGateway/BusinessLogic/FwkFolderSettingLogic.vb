Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Framework.BusinessLogic

    ''' <summary>The folders a user has set for the suite's files (M_FwkFolderSetting: JimushoID, UserID, FolderKey, FolderPath).</summary>
    Public Class FwkFolderSettingLogic
        Inherits BusinessLogicBase

        ''' <summary>The user's folder for the key; the user's documents folder while none is set.</summary>
        Public Function GetFolderPath(ByVal userContext As UserContextData, ByVal folderKey As String) As String
            Dim path As String = NullReplace.NStr(New FolderSettingDac().SelectFolderPath(userContext.JimushoID, userContext.User.UserID, folderKey))
            If path = "" Then Return Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
            Return path
        End Function

        Private Class FolderSettingDac
            Inherits DacBase

            Public Function SelectFolderPath(ByVal jimushoID As String, ByVal userID As String, ByVal folderKey As String) As Object
                Dim params As New ParameterCollection()
                params.Add("@JimushoID", jimushoID)
                params.Add("@UserID", userID)
                params.Add("@FolderKey", folderKey)
                Return ExecScalar("SELECT FolderPath FROM M_FwkFolderSetting WHERE JimushoID = @JimushoID AND UserID = @UserID AND FolderKey = @FolderKey", params)
            End Function
        End Class

    End Class

End Namespace
