' Forwards three DataSet operations to the inherited Invoke, naming each by a string identical to
' its method name. The result is cast with DirectCast, which throws InvalidCastException on any
' reply that is not a DataSet. The class adds no state or call order of its own.
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.UI.ServiceGateway2025

    Public Class HtsSaigaiKampuSeikyuCalcLogicGW
        Inherits ServiceGatewayBase

        Public Function CalcControl(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' A Nothing ds is not checked here and is passed through inside the argument array.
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
            Return DirectCast(Me.Invoke(userContext, _
                                  "Calc", _
                                  New Object() {ds}), Global.System.Data.DataSet)
        End Function
    End Class

End Namespace
