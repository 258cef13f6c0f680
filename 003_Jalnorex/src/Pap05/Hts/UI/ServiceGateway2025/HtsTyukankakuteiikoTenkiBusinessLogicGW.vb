' Wraps a single call to the inherited Invoke that sends a DataSet with a Boolean flag and casts
' the reply back to DataSet.
Option Strict On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway

Namespace Pap05.Hts.UI.ServiceGateway2025

    ''' <summary>
    ''' HtsTyukankakuteiikoTenkiBusinessLogicGWクラス
    ''' </summary>
    Public Class HtsTyukankakuteiikoTenkiBusinessLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' 中間確定以後のデータを転記する
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        ''' <param name="ds">data</param>
        ''' <returns>DataSet</returns>
        Public Function TyukankakuteiikoTenki(ByVal userContext As UserContextData, ByVal ds As DataSet, ByVal Tyukankakuteiiko As Boolean) As DataSet

            ' ds comes first and the boxed Tyukankakuteiiko flag second. Because the array is
            ' typed Object, reversing them would still compile.
            Return DirectCast(Invoke(userContext, "TyukankakuteiikoTenki", New Object() {ds, Tyukankakuteiiko}), DataSet)

        End Function

    End Class

End Namespace
