' Wraps a single call that fetches an HtsKomokuGuideData through the inherited Invoke, with no
' arguments beyond the user context.
Option Strict On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.UI.ServiceGateway2025

    ''' <summary>
    ''' HtsTekiyogakuGyoshuGuideBusinessLogicGWクラス
    ''' </summary>
    Public Class HtsTekiyogakuGyoshuGuideBusinessLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' HtsKomokuGuideDataを取得する
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        Public Function GetData(ByVal userContext As UserContextData) As HtsKomokuGuideData

            ' DirectCast rejects any reply that is not an HtsKomokuGuideData with
            ' InvalidCastException. Nothing passes through unchanged.
            Return DirectCast(Invoke(userContext, "GetData", New Object() {}), HtsKomokuGuideData)

        End Function

    End Class

End Namespace
