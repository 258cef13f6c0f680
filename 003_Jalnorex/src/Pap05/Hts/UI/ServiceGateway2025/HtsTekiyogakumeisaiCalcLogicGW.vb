' Forwards three calls to the inherited Invoke, each taking a DataSet and returning one:
' CalcControl, CalcBeppyo and Calc. Each sends the given DataSet as the only argument and casts
' the reply back to DataSet. The same three names and signatures appear in the other calc gateways
' in this namespace.
Option Strict On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway

Namespace Pap05.Hts.UI.ServiceGateway2025

    ''' <summary>
    ''' HtsTekiyogakumeisaiCalcLogicGWクラス
    ''' </summary>
    Public Class HtsTekiyogakumeisaiCalcLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' Controlに渡す
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        ''' <param name="ds">data</param>
        ''' <returns>DataSet</returns>
        Public Function CalcControl(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' ds goes in as the only array element, and Nothing is forwarded unchecked. A reply
            ' that is not a DataSet throws InvalidCastException.
            Return DirectCast(Invoke(userContext, "CalcControl", New Object() {ds}), DataSet)

        End Function

        ''' <summary>
        ''' 別表へ出力
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        ''' <param name="ds">data</param>
        ''' <returns>DataSet</returns>
        Public Function CalcBeppyo(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' Same call shape as CalcControl, under the name "CalcBeppyo".
            Return DirectCast(Invoke(userContext, "CalcBeppyo", New Object() {ds}), DataSet)

        End Function

        ''' <summary>
        ''' 再計算を行う
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        ''' <param name="ds">data</param>
        ''' <returns>DataSet</returns>
        Public Function Calc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' Same shape again, under "Calc". The three methods differ only in the operation
            ' string.
            Return DirectCast(Invoke(userContext, "Calc", New Object() {ds}), DataSet)

        End Function

    End Class

End Namespace
