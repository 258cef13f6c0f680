' Forwards three calculation requests, each with the user context and one DataSet, to the
' inherited Invoke and returns the reply typed as DataSet.
Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Data
Imports System.Data

Imports Jalnorex.Pap05.Hts.Data2025.B06x24f1CalcLogic


Namespace Pap05.Hts.UI.ServiceGateway2025
Public Class HtsB06x24f1CalcLogicGW
    Inherits ServiceGatewayBase

    Public Function CalcControl(ByVal userContext As UserContextData, ByVal ds As DataSet) As _
                        DataSet
        Return DirectCast(Me.Invoke(userContext, "CalcControl", New Object() {ds}), DataSet)
    End Function

    ''' <summary>
    ''' The operation is bound by the quoted name alone, so renaming this method does not change the
    ''' target.
    ''' </summary>
    Public Function CalcBeppyo(ByVal userContext As UserContextData, ByVal ds As DataSet) As _
                        DataSet
        Return DirectCast(Me.Invoke(userContext, "CalcBeppyo", New Object() {ds}), DataSet)
    End Function

    ''' <summary>
    ''' If Invoke returns anything but a DataSet or Nothing, DirectCast raises InvalidCastException.
    ''' </summary>
    Public Function Calc(ByVal userContext As UserContextData, ByVal ds As DataSet) As _
                        DataSet
        Return DirectCast(Me.Invoke(userContext, "Calc", New Object() {ds}), DataSet)
    End Function

End Class
End Namespace
