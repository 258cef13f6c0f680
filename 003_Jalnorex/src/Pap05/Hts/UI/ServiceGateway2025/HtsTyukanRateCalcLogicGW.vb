' Wraps a single call to the inherited Invoke that sends a DataSet under the name "Calc" and casts
' the reply back to DataSet.
Option Strict On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway

Namespace Pap05.Hts.UI.ServiceGateway2025

    ''' <summary>
    ''' HtsTyukanRateCalcLogicGWクラス
    ''' </summary>
    Public Class HtsTyukanRateCalcLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        '''　中間再計算を行う
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        ''' <param name="ds">data</param>
        ''' <returns>DataSet</returns>
        Public Function Calc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' ds is the only array element. Nothing is forwarded, and a reply of another type
            ' throws InvalidCastException.
            Return DirectCast(Invoke(userContext, "Calc", New Object() {ds}), DataSet)

        End Function

    End Class

End Namespace
