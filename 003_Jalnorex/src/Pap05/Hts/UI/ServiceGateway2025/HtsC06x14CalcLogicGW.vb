' A gateway class offering CalcControl, CalcBeppyo and Calc. Each passes a DataSet through the
' inherited Invoke under the method's own name and casts the result back to DataSet, with no state
' shared between calls.
Namespace Pap05.Hts.UI.ServiceGateway2025

    '**********************************************************************************
    'クラス名        :HtsC06x14CalcLogicGW
    '
    '機能　　　　  　:雑所得等事業所得情報登録
    '
    '
    '備考            : ロジッククラスのGateCalCクラス
    '**********************************************************************************
    Public Class HtsC06x14CalcLogicGW
        Inherits Jalnorex.Pap05.Framework.UI.ServiceGateway.ServiceGatewayBase

        ''' <summary>
        ''' The name string and the one-element argument array form the whole contract with the
        ''' invoked method. Both must change together with its signature.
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
        ''' Forwards "Calc". Exceptions from Invoke or from the cast propagate to the caller.
        ''' </summary>
        Public Function Calc(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                  , ByVal ds As System.Data.DataSet) As System.Data.DataSet
            Return CType(Invoke(userContext, "Calc", New Object() {ds}), System.Data.DataSet)
        End Function

    End Class

End Namespace
