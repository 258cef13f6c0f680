' Pairs a GetData that reads an HtsShinkokushoYoteiInputResultData through the inherited Invoke
' with a SetData that sends one back. Both pass the user context first and name the operation by
' string.
Option Strict On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.UI.ServiceGateway2025

    ''' <summary>
    ''' HtsShinkokushoYoteiInputBusinessLogicGWクラス
    ''' </summary>
    Public Class HtsShinkokushoYoteiInputBusinessLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' HtsShinkokushoYoteiInputResultDataを取得する  
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        Public Function GetData(ByVal userContext As UserContextData) As HtsShinkokushoYoteiInputResultData

            ' The argument array is empty. The reply must be an HtsShinkokushoYoteiInputResultData
            ' or Nothing, or DirectCast throws.
            Return DirectCast(Invoke(userContext, "GetData", New Object() {}), HtsShinkokushoYoteiInputResultData)

        End Function

        ''' <summary>
        ''' HtsShinkokushoYoteiInputResultDataをセットする
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        ''' <param name="resultData">HtsShinkokushoYoteiInputResultData</param>
        Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As HtsShinkokushoYoteiInputResultData)

            ' Invoke's reply is discarded.
            Invoke(userContext, "SetData", New Object() {resultData})

            Return

        End Sub

    End Class

End Namespace
