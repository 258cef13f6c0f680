' Reads and writes one HtsNofushoDofukenKakuteiOutputResultData through the inherited Invoke. A
' caller can fetch it with GetData, edit it and return it with SetData, and the class holds
' nothing in between.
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
    ' Class     : HtsNofushoDofukenKakuteiOutputBusinessLogicGW
    '
    ' Revision History:
    ' Date        Description
    ' 2022/02/14  新規作成
    '-------------------------------------------------------------------------*
    Public Class HtsNofushoDofukenKakuteiOutputBusinessLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' 事業所情報を取得します。
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <returns>結果情報</returns>
        Public Function GetData(ByVal userContext As UserContextData) As HtsNofushoDofukenKakuteiOutputResultData
            ' Only the context and operation name are passed. CType throws InvalidCastException if
            ' the result is of another type.
            Return CType(Invoke(userContext, "GetData"), HtsNofushoDofukenKakuteiOutputResultData)
        End Function

        ''' <summary>
        ''' 事業所情報を設定します。
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="resultData">項目情報</param>
        Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As HtsNofushoDofukenKakuteiOutputResultData)
            ' resultData goes as the only argument, and Invoke's return value is discarded.
            Invoke(userContext, "SetData", New Object() {resultData})
        End Sub

    End Class

End Namespace
