' A gateway class with the same four DataSet methods as the other calculation gateways that offer
' Calc_3go. Each forwards to the inherited Invoke with the user context, its own name as a string
' and the DataSet in a one-element array, then casts the result to DataSet. No fields are kept, so
' every call stands alone.
Namespace Pap05.Hts.UI.ServiceGateway2025

    '**********************************************************************************
    'クラス名        :HtsC06x11CalcLogicGW
    '
    '機能　　　　  　:諸控除額情報登録
    '
    '
    '備考            : ロジッククラスのGateCalCクラス
    '**********************************************************************************
    Public Class HtsC06x11CalcLogicGW
        Inherits Jalnorex.Pap05.Framework.UI.ServiceGateway.ServiceGatewayBase

        ''' <summary>
        ''' The string "CalcControl" must match the invoked method exactly, because the compiler
        ''' cannot check it.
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
        ''' Forwards "Calc". The input DataSet is passed on without being read or validated.
        ''' </summary>
        Public Function Calc(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                  , ByVal ds As System.Data.DataSet) As System.Data.DataSet
            Return CType(Invoke(userContext, "Calc", New Object() {ds}), System.Data.DataSet)
        End Function
        ''' <summary>
        ''' Forwarded under "Calc_3go", independent of Calc. The caller decides whether and when
        ''' each one runs.
        ''' </summary>
        Public Function Calc_3go(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                 , ByVal ds As System.Data.DataSet) As System.Data.DataSet
            Return CType(Invoke(userContext, "Calc_3go", New Object() {ds}), System.Data.DataSet)
        End Function

    End Class

End Namespace
