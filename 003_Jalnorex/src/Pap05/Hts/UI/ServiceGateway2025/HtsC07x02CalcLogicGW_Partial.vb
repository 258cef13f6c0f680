' Two gateway classes, each exposing CalcControl, CalcBeppyo and Calc. Every method hands the
' inherited Invoke the user context, its own name as a string and the DataSet as the only element
' of an Object array, then narrows the returned Object to DataSet. Neither class has fields or
' shared state, so any order between the three calls is up to the caller. The two classes use
' identical name strings, so which logic runs depends on the instance called rather than on the
' names.
Namespace Pap05.Hts.UI.ServiceGateway2025

#Region "HtsC07x02x01CalcLogicGW"
    '**********************************************************************************
    'クラス名        :HtsC07x02x01CalcLogicGW
    '
    '機能　　　　  　:雑所得等経費情報登録
    '
    '
    '備考            : ロジッククラスのGateCalCクラス
    '**********************************************************************************
Public Class HtsC07x02x01CalcLogicGW
    Inherits Jalnorex.Pap05.Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' The string "CalcControl" is not checked by the compiler, so renaming the target requires
    ''' editing this literal too.
    ''' </summary>
    Public Function CalcControl(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                 , ByVal ds As System.Data.DataSet) As System.Data.DataSet
        Return CType(Invoke(userContext, "CalcControl", New Object() {ds}), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards "CalcBeppyo". A Nothing result passes through the cast as Nothing.
    ''' </summary>
    Public Function CalcBeppyo(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                    , ByVal ds As System.Data.DataSet) As System.Data.DataSet
        Return CType(Invoke(userContext, "CalcBeppyo", New Object() {ds}), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards "Calc". There is no Try block, so failures inside Invoke surface to the caller
    ''' unchanged.
    ''' </summary>
    Public Function Calc(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                              , ByVal ds As System.Data.DataSet) As System.Data.DataSet
        Return CType(Invoke(userContext, "Calc", New Object() {ds}), System.Data.DataSet)
    End Function

End Class
#End Region
#Region "HtsC07x02x02CalcLogicGW"
    '**********************************************************************************
    'クラス名        :HtsC07x02x02CalcLogicGW
    '
    '機能　　　　  　:雑所得等計算書情報登録
    '
    '
    '備考            : ロジッククラスのGateCalCクラス
    '**********************************************************************************
Public Class HtsC07x02x02CalcLogicGW
    Inherits Jalnorex.Pap05.Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' Same wrapper shape as the class above. Adding an argument means extending the Object array
    ''' in the order the invoked method expects.
    ''' </summary>
    Public Function CalcControl(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                 , ByVal ds As System.Data.DataSet) As System.Data.DataSet
        Return CType(Invoke(userContext, "CalcControl", New Object() {ds}), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards "CalcBeppyo" and returns the result cast to DataSet.
    ''' </summary>
    Public Function CalcBeppyo(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                    , ByVal ds As System.Data.DataSet) As System.Data.DataSet
        Return CType(Invoke(userContext, "CalcBeppyo", New Object() {ds}), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards "Calc". The input DataSet is handed on without being read or validated here.
    ''' </summary>
    Public Function Calc(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                              , ByVal ds As System.Data.DataSet) As System.Data.DataSet
        Return CType(Invoke(userContext, "Calc", New Object() {ds}), System.Data.DataSet)
    End Function

End Class
#End Region
End Namespace
