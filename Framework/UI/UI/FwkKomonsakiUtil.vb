Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway

Namespace Pap05.Framework.UI

    ''' <summary>Client-master look-ups of the screens.</summary>
    Partial Public Class FwkKomonsakiUtil

        ''' <summary>
        ''' The user context of the sub system subSystemID for the client's fiscal year that matches the one of
        ''' userContext; Nothing when that sub system has no such year.
        ''' </summary>
        Public Shared Function GetSubSystemUserContextbyJigyoNendoisMatch(ByVal userContext As UserContextData, ByVal subSystemID As String) As UserContextData
            Return New FwkKomonsakiUtilLogicGW().GetSubSystemUserContextbyJigyoNendoisMatch(userContext, subSystemID)
        End Function

    End Class

End Namespace
