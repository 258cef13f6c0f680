' Forwards calculation requests to the inherited Invoke, each wrapping one DataSet with the user
' context, and returns the DataSet produced. No state is kept between calls.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway

Namespace Pap05.Hts.UI.ServiceGateway2025
Public Class HtsC06x02x05CalcLogicGW
    Inherits ServiceGatewayBase

    Public Function CalcControl(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        Return Invoke(userContext, "CalcControl", New Object() {ds})
    End Function

    Public Function CalcBeppyo(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        Return Invoke(userContext, "CalcBeppyo", New Object() {ds})
    End Function

    Public Function Calc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' Only the literal identifies the operation, so it must match the target's name even if
        ' this method is renamed.
        Return Invoke(userContext, "Calc", New Object() {ds})
    End Function
End Class
End Namespace
