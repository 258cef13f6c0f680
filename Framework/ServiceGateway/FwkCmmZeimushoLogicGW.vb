Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Framework.UI.ServiceGateway

    ''' <summary>Tax offices of the client master (FwkCmmZeimushoLogic).</summary>
    Public Class FwkCmmZeimushoLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>The number to print for the tax office of this name and entered number.</summary>
        Public Function GetZeimushoNumber(ByVal userContext As UserContextData, ByVal zeimushoName As String, ByVal zeimushoNumber As String, _
                                          ByVal zeimushoNumberKbn As Boolean, ByVal mustFlag As Boolean) As String
            Return CType(Invoke(userContext, "GetZeimushoNumber", New Object() {zeimushoName, zeimushoNumber, zeimushoNumberKbn, mustFlag}), String)
        End Function

    End Class

End Namespace
