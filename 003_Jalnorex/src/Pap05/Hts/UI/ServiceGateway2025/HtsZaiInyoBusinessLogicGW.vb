' Wraps one call that sends a DataSet to the inherited Invoke under the name "ZaiInyo" and casts
' the reply back to DataSet.
Option Strict On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway

Namespace Pap05.Hts.UI.ServiceGateway2025

    ''' <summary>
    ''' HtsZaiInyoBusinessLogicGWクラス
    ''' </summary>
    Public Class HtsZaiInyoBusinessLogicGW
        Inherits ServiceGatewayBase


        ''' <summary>
        ''' 在提出を確認します。
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        ''' <param name="ds">data</param>
        Public Function ZaiInyo(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' ds is the only element. A reply that is not a DataSet throws InvalidCastException.
            Return DirectCast(Invoke(userContext, "ZaiInyo", New Object() {ds}), DataSet)

        End Function

    End Class

End Namespace
