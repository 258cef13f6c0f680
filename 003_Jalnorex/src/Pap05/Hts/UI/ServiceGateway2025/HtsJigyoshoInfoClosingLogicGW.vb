' Sends one office-information entry result through the inherited Invoke for a closing calculation
' and returns the answer cast to the same HtsJigyoshoInfoEntryResultData type. The class keeps no
' state.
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
    ' Class     : HtsJigyoshoInfoClosingLogicGW
    '
    ' Revision History:
    ' Date        Description
    ' 2022/02/9    新規作成
    '-------------------------------------------------------------------------*
    '<summary>事業所情報入力を実装するビジネスロジッククラスです</summary>
    Public Class HtsJigyoshoInfoClosingLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' [計算処理]
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <returns>計算前の入力データ</returns>
        Public Function JigyoshoInfoClosingCalc(ByVal userContext As UserContextData,
                                       ByVal resultData As HtsJigyoshoInfoEntryResultData) As HtsJigyoshoInfoEntryResultData
            ' resultData is the single element of the argument array. CType throws
            ' InvalidCastException if Invoke returns another type, and it lets Nothing through
            ' unchanged.
            Return CType(Invoke(userContext, "JigyoshoInfoClosingCalc", New Object() {resultData}), HtsJigyoshoInfoEntryResultData)
        End Function

    End Class
End Namespace
