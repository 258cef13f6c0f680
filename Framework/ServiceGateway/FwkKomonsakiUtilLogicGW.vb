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

        ''' <summary>The name of the accounting office the client belongs to.</summary>
        Public Function GetKomonsakiJimushoName(ByVal userContext As UserContextData) As String
            Return CStr(Invoke(userContext, "GetKomonsakiJimushoName"))
        End Function

        ''' <summary>The name of the tax accountant who takes part in the client's returns.</summary>
        Public Function GetKomonsakiZeirishiName(ByVal userContext As UserContextData) As String
            Return CStr(Invoke(userContext, "GetKomonsakiZeirishiName"))
        End Function

        ''' <summary>The name of the tax accountant who signs the client's e-filings.</summary>
        Public Function GetKomonsakiDssZeirishiName(ByVal userContext As UserContextData) As String
            Return CStr(Invoke(userContext, "GetKomonsakiDssZeirishiName"))
        End Function

    End Class

End Namespace
