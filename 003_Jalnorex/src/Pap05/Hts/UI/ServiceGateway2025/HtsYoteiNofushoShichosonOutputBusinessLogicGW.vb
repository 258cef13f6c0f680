' Pairs a GetData that reads an HtsYoteiNofushoShichosonOutputResultData through the inherited
' Invoke with a SetData that sends it back. Each call is named by string.
Option Strict On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.UI.ServiceGateway2025

    ''' <summary>
    ''' HtsYoteiNofushoShichosonOutputBusinessLogicGWクラス
    ''' </summary>
    Public Class HtsYoteiNofushoShichosonOutputBusinessLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' HtsYoteiNofushoShichosonOutputResultDataを取得する
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        Public Function GetData(ByVal userContext As UserContextData) As HtsYoteiNofushoShichosonOutputResultData

            ' The argument array is empty. DirectCast throws on a reply of another type and
            ' returns Nothing for Nothing.
            Return DirectCast(Invoke(userContext, "GetData", New Object() {}), HtsYoteiNofushoShichosonOutputResultData)

        End Function

        ''' <summary>
        ''' 帳票データ確定
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        ''' <param name="resultData">HtsYoteiNofushoShichosonOutputResultData</param>
        Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As HtsYoteiNofushoShichosonOutputResultData)

            ' resultData is the only element, and Invoke's reply is ignored.
            Invoke(userContext, "SetData", New Object() {resultData})

            Return

        End Sub

    End Class

End Namespace
