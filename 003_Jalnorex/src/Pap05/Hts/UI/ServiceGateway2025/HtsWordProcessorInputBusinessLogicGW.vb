' Pairs a GetData that reads an HtsWordProcessorInputResultData through the inherited Invoke with
' a SetData that sends one back. The operation is named by string and the arguments are packed
' into an Object array.
Option Strict On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.UI.ServiceGateway2025

    ''' <summary>
    ''' HtsWordProcessorInputBusinessLogicGWクラス
    ''' </summary>
    Public Class HtsWordProcessorInputBusinessLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' HtsWordProcessorInputResultDataを取得する  
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        Public Function GetData(ByVal userContext As UserContextData) As HtsWordProcessorInputResultData

            ' The argument array is empty. DirectCast throws on a reply of another type and passes
            ' Nothing through.
            Return DirectCast(Invoke(userContext, "GetData", New Object() {}), HtsWordProcessorInputResultData)

        End Function

        ''' <summary>
        ''' HtsWordProcessorInputResultDataをセットする
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        ''' <param name="wordProcessorInputData">HtsWordProcessorInputResultData</param>
        Public Sub SetData(ByVal userContext As UserContextData, ByVal wordProcessorInputData As HtsWordProcessorInputResultData)

            ' wordProcessorInputData is the only element, and the result of Invoke is discarded.
            Invoke(userContext, "SetData", New Object() {wordProcessorInputData})

            Return

        End Sub

    End Class

End Namespace
