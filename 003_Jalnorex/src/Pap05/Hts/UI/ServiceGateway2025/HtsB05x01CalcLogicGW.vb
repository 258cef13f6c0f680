' Forwards a data set through the base class's Invoke to CalcControl or CalcBeppyo and returns
' what comes back as a data set.
Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Data
Imports System.Data


Namespace Pap05.Hts.UI.ServiceGateway2025
Public Class HtsB05x01CalcLogicGW
    Inherits ServiceGatewayBase

    Public Function CalcControl(ByVal userContext As UserContextData, ByVal ds As DataSet) As _
                        DataSet
        Return DirectCast(Me.Invoke(userContext, "CalcControl", New Object() {ds}), DataSet)
    End Function

    Public Function CalcBeppyo(ByVal userContext As UserContextData, ByVal ds As DataSet) As _
                        DataSet
        ' The one-element array is the argument list for CalcBeppyo; the data set is its only
        ' argument.
        Return DirectCast(Me.Invoke(userContext, "CalcBeppyo", New Object() {ds}), DataSet)
    End Function

End Class
End Namespace
