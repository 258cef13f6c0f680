' Reads and writes the basic-information record through the inherited Invoke. GetData sends no
' arguments and casts the result to HtsBasicInfoResultData, while SetData sends the record and
' discards whatever Invoke returns.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.UI.ServiceGateway2025
Public Class HtsBasicInfoBusinessLogicGW
    Inherits ServiceGatewayBase

    '★★基本情報
    Public Function GetData(ByVal userContext As UserContextData) As HtsBasicInfoResultData
        ' CType throws InvalidCastException if Invoke returns another type, and it lets Nothing
        ' through as Nothing.
        Return CType(Invoke(userContext, "GetData", New Object() {}), HtsBasicInfoResultData)
    End Function


    Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As HtsBasicInfoResultData)
        Invoke(userContext, "SetData", New Object() {resultData})
    End Sub

End Class
End Namespace
