' Pairs a GetData that reads an HtsShinkokushoInputData through the inherited Invoke with a
' SetData that sends it back. The input type is the same one HtsShinkokushoInputBusinessLogicGW
' handles.
Option Strict On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.UI.ServiceGateway2025

    ''' <summary>
    ''' HtsTekiyogakumeisaiInputBusinessLogicGWクラス
    ''' </summary>
    Public Class HtsTekiyogakumeisaiInputBusinessLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' HtsShinkokushoInputDataを取得する
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        Public Function GetData(ByVal userContext As UserContextData) As HtsShinkokushoInputData

            ' The argument array is empty. A reply of another type throws InvalidCastException,
            ' and Nothing passes through.
            Return DirectCast(Invoke(userContext, "GetData", New Object() {}), HtsShinkokushoInputData)

        End Function

        ''' <summary>
        ''' HtsShinkokushoInputDataをセットする
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        ''' <param name="resultData">HtsShinkokushoInputData</param>
        Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As HtsShinkokushoInputData)

            ' resultData is the only element, and the value Invoke returns is ignored.
            Invoke(userContext, "SetData", New Object() {resultData})

            Return

        End Sub

    End Class

End Namespace
