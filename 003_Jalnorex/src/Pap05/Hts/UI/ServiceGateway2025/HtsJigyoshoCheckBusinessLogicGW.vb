' Checks one set of office records through the inherited Invoke and returns the result as the same
' HtsJigyoshoInfoData type.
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
    ' Class     : HtsJigyoshoCheckBusinessLogicGW
    '
    ' Revision History:
    ' Date        Description
    ' 2021/08/20  新規作成
    '-------------------------------------------------------------------------*
    Public Class HtsJigyoshoCheckBusinessLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' 行政区分エラーの事業所情報を取得します。
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="checkJigyoshoInfo">事業所情報</param>
        ''' <returns>計算結果データ</returns>
        Public Function GetGyoseikuErrorJigyoshoInfo(ByVal userContext As UserContextData, ByVal checkJigyoshoInfo As HtsJigyoshoInfoData) As HtsJigyoshoInfoData
            ' Input and result have the same type. Callers should read the returned object rather
            ' than assume checkJigyoshoInfo was changed, because this method only forwards it and
            ' casts what comes back.
            Return CType(Invoke(userContext, "GetGyoseikuErrorJigyoshoInfo", New Object() {checkJigyoshoInfo}), HtsJigyoshoInfoData)
        End Function

    End Class
End Namespace
