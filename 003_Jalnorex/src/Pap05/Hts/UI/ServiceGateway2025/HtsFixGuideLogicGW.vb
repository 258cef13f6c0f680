' Gets guide data for one screen by passing a form identifier through the inherited Invoke and
' casting the answer to HtsFixGuideData. Nothing is stored between calls.
#Region "Option句および Imports句"

Option Strict On
Option Explicit On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025

#End Region

Namespace Pap05.Hts.UI.ServiceGateway2025
    '--------------------------------------------------------------------------*
    ' Project   : 新ゴール２具現化プロジェクト
    ' Class     : HtsFixGuideLogicGW
    '
    ' Revision History:
    ' Date        Description
    ' 2022/1/31　　新規作成
    '-------------------------------------------------------------------------*
    '<summary>入力確定ガイドを取得するビジネスロジッククラスです</summary>
    Public Class HtsFixGuideLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' 画面に表示するガイドデータを取得する
        ''' </summary>
        ''' <returns>ガイドデータ</returns>
        Public Function GetGuideData(ByVal userContext As UserContextData, ByVal FormID As String) As HtsFixGuideData
            ' FormID is the only argument. Nothing here checks it, so an empty string or Nothing
            ' is passed on as it is.
            Return CType(Invoke(userContext, "GetGuideData", New Object() {FormID}), HtsFixGuideData)
        End Function

    End Class
End Namespace
