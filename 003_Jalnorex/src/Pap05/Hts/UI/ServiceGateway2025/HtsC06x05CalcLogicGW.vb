' Offers six calculation operations, all forwarded through the inherited Invoke with one DataSet
' and the caller's context, each returning the DataSet that comes back. The class holds no state
' and does not enforce any order among the six.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway

Namespace Pap05.Hts.UI.ServiceGateway2025
Public Class HtsC06x05CalcLogicGW
    Inherits ServiceGatewayBase

    Public Function CalcControl(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        Return Invoke(userContext, "CalcControl", New Object() {ds})
    End Function

    Public Function CalcBeppyo(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        Return Invoke(userContext, "CalcBeppyo", New Object() {ds})
    End Function

    Public Function Calc1(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' Calc1 and Calc1_3go are separate operation literals, so calling one does not reach the
        ' other.
        Return Invoke(userContext, "Calc1", New Object() {ds})
    End Function

    Public Function Calc1_3go(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        Return Invoke(userContext, "Calc1_3go", New Object() {ds})
    End Function

    Public Function Calc2(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' The same separation holds for Calc2 and Calc2_3go. Each of the two strings must match
        ' its own target operation exactly.
        Return Invoke(userContext, "Calc2", New Object() {ds})
    End Function

    Public Function Calc2_3go(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        Return Invoke(userContext, "Calc2_3go", New Object() {ds})
    End Function
End Class
End Namespace
