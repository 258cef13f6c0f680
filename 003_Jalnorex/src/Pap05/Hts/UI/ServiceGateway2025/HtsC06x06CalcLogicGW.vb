' A single gateway class whose three methods pass a DataSet through the inherited Invoke, under
' the names CalcControl, CalcBeppyo and Calc, and cast the result back to DataSet. No state is
' kept between calls.
Namespace Pap05.Hts.UI.ServiceGateway2025

    '**********************************************************************************
    'クラス名        :HtsC06x06CalcLogicGW
    '
    '機能　　　　  　:世帯員別事業所所得情報登録
    '
    '
    '備考            : ロジッククラスのGateCalCクラス
    '**********************************************************************************
    Public Class HtsC06x06CalcLogicGW
        Inherits Jalnorex.Pap05.Framework.UI.ServiceGateway.ServiceGatewayBase

        ''' <summary>
        ''' The wrapper name and the string passed to Invoke match. A typo in the string would only
        ''' surface when Invoke runs.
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
        ''' Forwards "Calc". Any exception or a non-DataSet result reaches the caller, since nothing
        ''' is caught here.
        ''' </summary>
        Public Function Calc(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                  , ByVal ds As System.Data.DataSet) As System.Data.DataSet
            Return CType(Invoke(userContext, "Calc", New Object() {ds}), System.Data.DataSet)
        End Function

    End Class

End Namespace
