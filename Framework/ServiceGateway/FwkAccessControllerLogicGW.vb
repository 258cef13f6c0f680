Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Framework.UI.ServiceGateway

    ''' <summary>The office's rights to the suite's sub systems (FwkAccessControllerLogic).</summary>
    Public Class FwkAccessControllerLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>Whether the client (naibuID) uses the sub system.</summary>
        Public Function UseSubSystem(ByVal userContext As UserContextData, ByVal naibuID As Integer, ByVal subSystemID As String) As Boolean
            Return CBool(Invoke(userContext, "UseSubSystem", New Object() {naibuID, subSystemID}))
        End Function

    End Class

End Namespace
