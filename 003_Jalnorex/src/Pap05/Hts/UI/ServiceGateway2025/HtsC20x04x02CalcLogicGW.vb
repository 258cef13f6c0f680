' A gateway class exposing CalcControl, CalcBeppyo and Calc. Each forwards the user context and a
' DataSet to the inherited Invoke under the method's own name and returns the result cast to
' DataSet, with nothing stored between calls.
Namespace Pap05.Hts.UI.ServiceGateway2025

    '**********************************************************************************
    'クラス名        :HtsC20x04x02CalcLogicGW
    '
    '機能　　　　  　:国民健康保険料課毎内訳一覧表
    '
    '
    '備考            : ロジッククラスのGateCalCクラス
    '**********************************************************************************
    Public Class HtsC20x04x02CalcLogicGW
        Inherits Jalnorex.Pap05.Framework.UI.ServiceGateway.ServiceGatewayBase

        ''' <summary>
        ''' The argument array holds exactly one element, the DataSet, so it must match a target
        ''' that takes one argument.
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
        ''' Forwards "Calc". A non-DataSet result raises InvalidCastException at the CType.
        ''' </summary>
        Public Function Calc(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                  , ByVal ds As System.Data.DataSet) As System.Data.DataSet
            Return CType(Invoke(userContext, "Calc", New Object() {ds}), System.Data.DataSet)
        End Function

    End Class

End Namespace
