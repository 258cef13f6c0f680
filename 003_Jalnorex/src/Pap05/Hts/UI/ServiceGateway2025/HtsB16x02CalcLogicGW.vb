' Wraps calculation requests in calls to the inherited Invoke and returns the DataSet each one
' gives back. The methods share nothing but the base class, so each call stands on its own.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway

Namespace Pap05.Hts.UI.ServiceGateway2025
Public Class HtsB16x02CalcLogicGW
    Inherits ServiceGatewayBase

    Public Function CalcControl(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        Return Invoke(userContext, "CalcControl", New Object() {ds})
    End Function

    Public Function CalcBeppyo(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        Return Invoke(userContext, "CalcBeppyo", New Object() {ds})
    End Function

    Public Function Calc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' The string literal selects the operation. A Nothing ds is still wrapped and passed on,
        ' since no check happens at this point.
        Return Invoke(userContext, "Calc", New Object() {ds})
    End Function
End Class
End Namespace
