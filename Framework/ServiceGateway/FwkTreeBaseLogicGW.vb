Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Framework.UI.ServiceGateway

    ''' <summary>The saved state of the tree screens' nodes (FwkTreeBaseLogic).</summary>
    Public Class FwkTreeBaseLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>The nodes of the client's tree screen formID as last left, in tree order.</summary>
        Public Function GetCheckState(ByVal userContext As UserContextData, ByVal formID As String) As TreeBaseData()
            Return CType(Invoke(userContext, "GetCheckState", New Object() {formID}), TreeBaseData())
        End Function

    End Class

End Namespace
