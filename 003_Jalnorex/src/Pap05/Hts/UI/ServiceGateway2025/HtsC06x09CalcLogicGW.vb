' A gateway class that forwards four DataSet operations through the inherited Invoke: CalcControl,
' CalcBeppyo, Calc and Calc_3go. Each call packs the DataSet as the only element of an Object
' array and casts the returned Object back to DataSet. The class holds no state, so it sets no
' order among the four calls.
Namespace Pap05.Hts.UI.ServiceGateway2025

    '**********************************************************************************
    'クラス名        :HtsC06x09CalcLogicGW
    '
    '機能　　　　  　:農家林家所得関連所得・所得控除情報登録
    '
    '
    '備考            : ロジッククラスのGateCalCクラス
    '**********************************************************************************
    Public Class HtsC06x09CalcLogicGW
        Inherits Jalnorex.Pap05.Framework.UI.ServiceGateway.ServiceGatewayBase

        ''' <summary>
        ''' CalcControl sends its DataSet under its own name, with no checks on the arguments.
        ''' </summary>
        Public Function CalcControl(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                     , ByVal ds As System.Data.DataSet) As System.Data.DataSet
            Return CType(Invoke(userContext, "CalcControl", New Object() {ds}), System.Data.DataSet)
        End Function

        Public Function CalcBeppyo(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                        , ByVal ds As System.Data.DataSet) As System.Data.DataSet
            Return CType(Invoke(userContext, "CalcBeppyo", New Object() {ds}), System.Data.DataSet)
        End Function

        Public Function Calc(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                  , ByVal ds As System.Data.DataSet) As System.Data.DataSet
            Return CType(Invoke(userContext, "Calc", New Object() {ds}), System.Data.DataSet)
        End Function
        ''' <summary>
        ''' Calc_3go is a separate entry point with its own name string. It is not routed through
        ''' Calc, so changing one does not affect the other.
        ''' </summary>
        Public Function Calc_3go(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                 , ByVal ds As System.Data.DataSet) As System.Data.DataSet
            ' CType throws InvalidCastException if the invoked method returns something other than
            ' a DataSet.
            Return CType(Invoke(userContext, "Calc_3go", New Object() {ds}), System.Data.DataSet)
        End Function

    End Class

End Namespace
