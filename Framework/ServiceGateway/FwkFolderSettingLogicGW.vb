Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Framework.UI.ServiceGateway

    ''' <summary>The user's folder settings (FwkFolderSettingLogic).</summary>
    Public Class FwkFolderSettingLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>The folder set under the key (e.g. "ExportFolderPath").</summary>
        Public Function GetFolderPath(ByVal userContext As UserContextData, ByVal folderKey As String) As String
            Return CType(Invoke(userContext, "GetFolderPath", New Object() {folderKey}), String)
        End Function

    End Class

End Namespace
