' Pairs a GetData that reads an HtsTyukankakuteiikoData through the inherited Invoke with a
' SetData that sends it back. Both pass the user context first and name the operation by string.
Option Strict On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.UI.ServiceGateway2025

    ''' <summary>
    ''' HtsTyukankakuteiikoBusinessLogicGWクラス
    ''' </summary>
    Public Class HtsTyukankakuteiikoBusinessLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' Htstyukankakuteiikoを取得する  
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        ''' <returns>Htstyukankakuteiikoデータ</returns>
        Public Function GetData(ByVal userContext As UserContextData) As HtsTyukankakuteiikoData

            ' The argument array is empty. A Nothing reply returns Nothing, and any other type
            ' throws InvalidCastException.
            Return DirectCast(Invoke(userContext, "GetData", New Object() {}), HtsTyukankakuteiikoData)

        End Function

        ''' <summary>
        ''' 入力データをプロパティにセット
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        ''' <param name="hasTbl">入力データ</param>
        Public Sub SetData(ByVal userContext As UserContextData, ByVal hasTbl As HtsTyukankakuteiikoData)

            ' hasTbl is the only element, and whatever Invoke returns is discarded.
            Invoke(userContext, "SetData", New Object() {hasTbl})

            Return

        End Sub

    End Class

End Namespace
