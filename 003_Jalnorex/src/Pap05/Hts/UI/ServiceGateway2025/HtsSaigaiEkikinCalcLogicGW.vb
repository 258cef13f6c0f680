' Offers three calculation operations, CalcControl, CalcBeppyo and Calc. Each sends one DataSet to
' the inherited Invoke under its own operation name and casts the reply back to DataSet. Nothing
' in the class orders the three calls or keeps state between them.
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.UI.ServiceGateway2025


    Public Class HtsSaigaiEkikinCalcLogicGW
        Inherits ServiceGatewayBase

        Public Function CalcControl(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            Return DirectCast(Me.Invoke(userContext, _
                                  "CalcControl", _
                                  New Object() {ds}), Global.System.Data.DataSet)
        End Function

        Public Function CalcBeppyo(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            Return DirectCast(Me.Invoke(userContext, _
                                  "CalcBeppyo", _
                                  New Object() {ds}), Global.System.Data.DataSet)
        End Function

        Public Function Calc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' Calc does not call CalcControl or CalcBeppyo here; each of the three is a separate
            ' Invoke.
            Return DirectCast(Me.Invoke(userContext, _
                                  "Calc", _
                                  New Object() {ds}), Global.System.Data.DataSet)
        End Function
    End Class

End Namespace
