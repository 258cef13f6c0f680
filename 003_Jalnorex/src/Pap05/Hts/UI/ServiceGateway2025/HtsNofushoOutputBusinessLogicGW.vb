' Reads and writes one HtsNofushoOutputResultData through the inherited Invoke. The object
' returned by GetData can be edited and passed to SetData, and the class keeps nothing between the
' calls.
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
    ' Class     : HtsNofushoOutputBusinessLogicGW
    '
    ' Revision History:
    ' Date        Description
    ' 2009/04/24　新規作成
    ' 2022/02/15  解説書変更に伴う項目変更
    ' 2021/02/14  解説書変更に伴う項目変更
    '-------------------------------------------------------------------------*
    Public Class HtsNofushoOutputBusinessLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' 事業所情報を取得します。
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <returns>結果情報</returns>
        Public Function GetData(ByVal userContext As UserContextData) As HtsNofushoOutputResultData
            ' Only the context and operation name go to Invoke. A result of another type makes
            ' CType throw InvalidCastException.
            Return CType(Invoke(userContext, "GetData"), HtsNofushoOutputResultData)
        End Function

        ''' <summary>
        ''' 事業所情報を設定します。
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="resultData">項目情報</param>
        Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As HtsNofushoOutputResultData)
            ' Invoke's return value is ignored, so errors reach the caller only as exceptions from
            ' Invoke.
            Invoke(userContext, "SetData", New Object() {resultData})
        End Sub

    End Class

End Namespace
