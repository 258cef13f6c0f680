Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway

Namespace Pap05.Hts.UI.ServiceGateway2025
''' <summary>
''' Forwards five calculation operations to the inherited Invoke, each wrapping one DataSet with the
''' user context and returning the resulting DataSet. No fields are held, so results do not carry
''' over between calls unless the caller passes them on.
''' </summary>
Public Class HtsC06x05x02CalcLogicGW
    Inherits ServiceGatewayBase

    Public Function CalcControl(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        Return Invoke(userContext, "CalcControl", New Object() {ds})
    End Function

    Public Function CalcBeppyo(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        Return Invoke(userContext, "CalcBeppyo", New Object() {ds})
    End Function

    Public Function Calc1(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' Calc1, Calc2 and Calc3 are distinct literals, and each is matched only by its exact
        ' string.
        Return Invoke(userContext, "Calc1", New Object() {ds})
    End Function

    Public Function Calc2(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        Return Invoke(userContext, "Calc2", New Object() {ds})
    End Function

    Public Function Calc3(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        Return Invoke(userContext, "Calc3", New Object() {ds})
    End Function
End Class
End Namespace
