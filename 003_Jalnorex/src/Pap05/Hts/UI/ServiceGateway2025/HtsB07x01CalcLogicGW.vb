' Forwards five calculation operations to the inherited Invoke: a control call, a CalcBeppyo call
' and three numbered Calc calls. Each sends the user context and one DataSet and casts the reply
' to DataSet.
Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Data
Imports System.Data

Imports Jalnorex.Pap05.Hts.Data2025.B07x01CalcLogic


Namespace Pap05.Hts.UI.ServiceGateway2025
Public Class HtsB07x01CalcLogicGW
    Inherits ServiceGatewayBase

    Public Function CalcControl(ByVal userContext As UserContextData, ByVal ds As DataSet) As _
                        DataSet
        Return DirectCast(Me.Invoke(userContext, "CalcControl", New Object() {ds}), DataSet)
    End Function

    ''' <summary>
    ''' Like the other four methods, this one wraps the DataSet in a new one-element array, so the
    ''' named operation receives exactly one argument.
    ''' </summary>
    Public Function CalcBeppyo(ByVal userContext As UserContextData, ByVal ds As DataSet) As _
                        DataSet
        Return DirectCast(Me.Invoke(userContext, "CalcBeppyo", New Object() {ds}), DataSet)
    End Function

    ''' <summary>
    ''' Calc1, Calc2 and Calc3 differ only in the name passed to Invoke, so that literal is all that
    ''' decides which numbered operation runs.
    ''' </summary>
    Public Function Calc1(ByVal userContext As UserContextData, ByVal ds As DataSet) As _
                        DataSet
        Return DirectCast(Me.Invoke(userContext, "Calc1", New Object() {ds}), DataSet)
    End Function

    Public Function Calc2(ByVal userContext As UserContextData, ByVal ds As DataSet) As _
                        DataSet
        Return DirectCast(Me.Invoke(userContext, "Calc2", New Object() {ds}), DataSet)
    End Function

    ''' <summary>
    ''' DirectCast returns a Nothing reply as Nothing and throws InvalidCastException on any reply
    ''' that is not a DataSet.
    ''' </summary>
    Public Function Calc3(ByVal userContext As UserContextData, ByVal ds As DataSet) As _
                        DataSet
        Return DirectCast(Me.Invoke(userContext, "Calc3", New Object() {ds}), DataSet)
    End Function

End Class
End Namespace
