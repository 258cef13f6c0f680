Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway

Namespace Pap05.Framework.UI

    Partial Public Class FwkKomonsakiUtil

        ''' <summary>The name of the accounting office the client belongs to (client master of userContext's office).</summary>
        Public Shared Function GetKomonsakiJimushoName(ByVal userContext As UserContextData) As String
            Return New FwkKomonsakiUtilLogicGW().GetKomonsakiJimushoName(userContext)
        End Function

        ''' <summary>The name of the tax accountant who takes part in the client's returns.</summary>
        Public Shared Function GetKomonsakiZeirishiName(ByVal userContext As UserContextData) As String
            Return New FwkKomonsakiUtilLogicGW().GetKomonsakiZeirishiName(userContext)
        End Function

        ''' <summary>The name of the tax accountant who signs the client's e-filings.</summary>
        Public Shared Function GetKomonsakiDssZeirishiName(ByVal userContext As UserContextData) As String
            Return New FwkKomonsakiUtilLogicGW().GetKomonsakiDssZeirishiName(userContext)
        End Function

    End Class

End Namespace
