' Forwards two calls to the inherited Invoke. GetKomonsakiID converts its reply with CStr, so a
' non-string reply becomes text. BackUpData casts with DirectCast, so a reply that is not a
' ResultData throws.
Option Strict On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway

Namespace Pap05.Hts.UI.ServiceGateway2025

    ''' <summary>
    ''' HtsShuseiShinkokuBusinessLogicGWクラス
    ''' </summary>
    Public Class HtsShuseiShinkokuBusinessLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' 補正申告の前期更正決定等系列のキーを取得する  
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        ''' <returns>補正申告の前期更正決定等系列のキー</returns>
        Public Function GetKomonsakiID(ByVal userContext As UserContextData) As String

            ' The argument array is empty, and a Nothing reply stays Nothing after CStr.
            Return CStr(Invoke(userContext, "GetKomonsakiID", New Object() {}))

        End Function

        ''' <summary>
        ''' 現在のデータをバックアップする(控除計算用)
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        ''' <param name="newKomonsakiID">今回の更正系列のキー</param>
        ''' <returns>ResultData</returns>
        Public Function BackUpData(ByVal userContext As UserContextData, ByVal newKomonsakiID As String) As ResultData
            ' newKomonsakiID is the only element sent, and Nothing is passed through unchecked.
            Return DirectCast(Invoke(userContext, "BackUpData", New Object() {newKomonsakiID}), ResultData)
        End Function

    End Class

End Namespace
