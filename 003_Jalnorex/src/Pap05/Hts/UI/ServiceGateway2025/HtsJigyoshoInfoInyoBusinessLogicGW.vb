' Reads and writes quoted company and office information through the inherited Invoke. GetData
' returns an HtsJigyoshoInfoInyoResultData, and SetData sends an object of that same type back.
' Nothing is held between the two calls.
#Region "Option句および Imports句"

Option Strict On
Option Explicit On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025

#End Region

Namespace Pap05.Hts.UI.ServiceGateway2025
    '--------------------------------------------------------------------------*
    ' Project   : HTSOL消費税顧問先へのDM送付
    ' Class     : HtsJigyoshoInfoInyoBusinessLogicGW
    '
    ' Revision History:
    ' Date        Description
    ' 2006/06/01  新規作成
    ' 2022/03/15  事業所情報選択時に新テーブルから引用情報を取得するように修正
    '-------------------------------------------------------------------------*
    ''' <summary>HTSOL消費税顧問先への引用情報入力画面のデータアクセスを行うビジネスロジッククラスです</summary>
    Public Class HtsJigyoshoInfoInyoBusinessLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' 対象税目の引用元事業所から引用対象税目の会社事業所情報を引用する。
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <returns>消費税会社基本情報・消費税事業所情報</returns>
        Public Function GetData(ByVal userContext As UserContextData) As HtsJigyoshoInfoInyoResultData
            ' No argument array is passed. CType throws InvalidCastException unless the result is
            ' an HtsJigyoshoInfoInyoResultData or Nothing.
            Return CType(Invoke(userContext, "GetData"), HtsJigyoshoInfoInyoResultData)
        End Function

        ''' <summary>
        ''' 対象税目の引用元事業所から引用対象税目の会社事業所情報を引用する。
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="resultData">消費税事業所情報</param>
        Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As HtsJigyoshoInfoInyoResultData)
            ' resultData goes as the only argument, and the value returned by Invoke is dropped.
            Invoke(userContext, "SetData", New Object() {resultData})
        End Sub

    End Class
End Namespace
