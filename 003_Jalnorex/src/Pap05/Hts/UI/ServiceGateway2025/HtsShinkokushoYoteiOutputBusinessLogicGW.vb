' Has the same three-call shape as the Cx20 output gateway, typed for
' HtsShinkokushoYoteiOutputResultData. GetData reads the data through the inherited Invoke.
' SetData and SaveBusu each send it back under their own operation names.
Option Strict On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.UI.ServiceGateway2025

    ''' <summary>
    ''' HtsShinkokushoYoteiOutputBusinessLogicGWクラス
    ''' </summary>
    Public Class HtsShinkokushoYoteiOutputBusinessLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' HtsShinkokushoYoteiOutputResultDataを取得する  
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        Public Function GetData(ByVal userContext As UserContextData) As HtsShinkokushoYoteiOutputResultData

            Return DirectCast(Invoke(userContext, "GetData", New Object() {}), HtsShinkokushoYoteiOutputResultData)

        End Function

        ''' <summary>
        ''' データを保持するプロパティへセットする。
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        ''' <param name="resultData">HtsShinkokushoYoteiOutputResultData</param>
        Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As HtsShinkokushoYoteiOutputResultData)

            ' Any value Invoke returns is dropped, so success shows only as the absence of an
            ' exception.
            Invoke(userContext, "SetData", New Object() {resultData})

            Return

        End Sub

        ''' <summary>
        ''' 納税猶予分の申告書を付加する
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        ''' <param name="resultData">HtsShinkokushoYoteiOutputResultData</param>
        Public Sub SaveBusu(ByVal userContext As UserContextData, ByVal resultData As HtsShinkokushoYoteiOutputResultData)

            ' Differs from SetData only in the "SaveBusu" operation string. The same resultData
            ' argument is passed as the only array element.
            Invoke(userContext, "SaveBusu", New Object() {resultData})

            Return

        End Sub

    End Class

End Namespace
