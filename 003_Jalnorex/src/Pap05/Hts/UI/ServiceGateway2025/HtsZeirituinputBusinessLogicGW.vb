' Wraps a single call that reads an HtsZeirituinputResultData through the inherited Invoke, with
' no arguments beyond the user context.
Option Strict On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.UI.ServiceGateway2025

    ''' <summary>
    ''' HtsZeirituinputBusinessLogicGWクラス
    ''' </summary>
    Public Class HtsZeirituinputBusinessLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' HtsZeirituinputResultDataを取得する  
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        Public Function GetData(ByVal userContext As UserContextData) As HtsZeirituinputResultData

            ' The argument array is empty. A reply of another type throws InvalidCastException,
            ' and Nothing is returned unchanged.
            Return DirectCast(Invoke(userContext, "GetData", New Object() {}), HtsZeirituinputResultData)

        End Function

    End Class

End Namespace
