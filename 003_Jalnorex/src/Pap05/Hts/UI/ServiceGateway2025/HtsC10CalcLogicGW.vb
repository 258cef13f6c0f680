' A gateway class that forwards four DataSet operations, CalcControl, CalcBeppyo, Calc and
' Calc_3go, through the inherited Invoke. Each call names its target with a string and passes the
' DataSet in a one-element Object array. The returned Object is cast back to DataSet, so a
' non-DataSet result raises InvalidCastException. The class keeps no state and imposes no order
' among the calls.
Namespace Pap05.Hts.UI.ServiceGateway2025

    '**********************************************************************************
    'クラス名        :HtsC10CalcLogicGW
    '
    '機能　　　　  　:電子計算処理
    '
    '
    '備考            : ロジッククラスのGateCalCクラス
    '**********************************************************************************
    Public Class HtsC10CalcLogicGW
        Inherits Jalnorex.Pap05.Framework.UI.ServiceGateway.ServiceGatewayBase

        ''' <summary>
        ''' The name string must match the invoked method exactly, because a mismatch appears only
        ''' at run time.
        ''' </summary>
        Public Function CalcControl(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                     , ByVal ds As System.Data.DataSet) As System.Data.DataSet
            Return CType(Invoke(userContext, "CalcControl", New Object() {ds}), System.Data.DataSet)
        End Function

        Public Function CalcBeppyo(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                        , ByVal ds As System.Data.DataSet) As System.Data.DataSet
            Return CType(Invoke(userContext, "CalcBeppyo", New Object() {ds}), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Forwards "Calc", which is separate from Calc_3go below. The two share nothing in this
        ''' class.
        ''' </summary>
        Public Function Calc(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                  , ByVal ds As System.Data.DataSet) As System.Data.DataSet
            Return CType(Invoke(userContext, "Calc", New Object() {ds}), System.Data.DataSet)
        End Function
        ''' <summary>
        ''' Calc_3go has its own name string, and changing Calc leaves it untouched.
        ''' </summary>
        Public Function Calc_3go(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                 , ByVal ds As System.Data.DataSet) As System.Data.DataSet
            Return CType(Invoke(userContext, "Calc_3go", New Object() {ds}), System.Data.DataSet)
        End Function

    End Class

End Namespace
