Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Framework.UI.ServiceGateway

    ''' <summary>Client-master work (FwkKomonsakiUtilLogic).</summary>
    Public Class FwkKomonsakiUtilLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>The user context of the sub system for the client's matching fiscal year; Nothing when it has none.</summary>
        Public Function GetSubSystemUserContextbyJigyoNendoisMatch(ByVal userContext As UserContextData, ByVal subSystemID As String) As UserContextData
            Return CType(Invoke(userContext, "GetSubSystemUserContextbyJigyoNendoisMatch", New Object() {subSystemID}), UserContextData)
        End Function

        ''' <summary>Copies the My Number items of one client to another.</summary>
        Public Sub CopyMyNumber(ByVal userContext As UserContextData, ByVal fromKomonsakiID As String, ByVal toKomonsakiID As String)
            Invoke(userContext, "CopyMyNumber", New Object() {fromKomonsakiID, toKomonsakiID})
        End Sub

    End Class

End Namespace
