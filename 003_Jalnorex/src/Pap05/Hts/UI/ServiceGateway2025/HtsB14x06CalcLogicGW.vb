' Hands calculation requests to the inherited Invoke, each one a single DataSet along with the
' caller's UserContextData. Each method is a one-line wrapper, and no state is shared between
' calls.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway

Namespace Pap05.Hts.UI.ServiceGateway2025
Public Class HtsB14x06CalcLogicGW
    Inherits ServiceGatewayBase

    Public Function CalcControl(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        Return Invoke(userContext, "CalcControl", New Object() {ds})
    End Function

    Public Function CalcBeppyo(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' The DataSet is wrapped as the only element of the argument array. A Nothing ds is passed
        ' on as-is, because nothing here checks it.
        Return Invoke(userContext, "CalcBeppyo", New Object() {ds})
    End Function

    Public Function Calc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        Return Invoke(userContext, "Calc", New Object() {ds})
    End Function
End Class
End Namespace
