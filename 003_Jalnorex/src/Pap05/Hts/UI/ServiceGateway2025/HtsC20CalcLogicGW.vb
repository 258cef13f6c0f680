' A gateway class whose CalcControl, CalcBeppyo and Calc pass a DataSet through the inherited
' Invoke by name and cast the returned Object back to DataSet. It has no fields, so calls do not
' depend on each other here.
Namespace Pap05.Hts.UI.ServiceGateway2025

    '**********************************************************************************
    'クラス名        :HtsC20CalcLogicGW
    '
    '機能　　　　  　:所得・控除額内訳一覧表
    '
    '
    '備考            : ロジッククラスのGateCalCクラス
    '**********************************************************************************
    Public Class HtsC20CalcLogicGW
        Inherits Jalnorex.Pap05.Framework.UI.ServiceGateway.ServiceGatewayBase

        ''' <summary>
        ''' The literal "CalcControl" ties this wrapper to its target, and the compiler does not
        ''' check it.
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
        ''' Forwards "Calc". Exceptions from Invoke or from the cast reach the caller unchanged.
        ''' </summary>
        Public Function Calc(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                  , ByVal ds As System.Data.DataSet) As System.Data.DataSet
            Return CType(Invoke(userContext, "Calc", New Object() {ds}), System.Data.DataSet)
        End Function

    End Class

End Namespace
