' Reads and writes one HtsNofushoDofukenOutputResultData through the inherited Invoke. GetData
' returns the object and SetData sends an object of the same type back. No state is kept between
' the two calls.
#Region "Option句および Imports句"

Option Strict On
Option Explicit On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025

#End Region

Namespace Pap05.Hts.UI.ServiceGateway2025
    '--------------------------------------------------------------------------*
    ' Project   : 法人税オンライン　設定
    ' Class     : HtsNofushoDofukenOutputBusinessLogicGW
    '
    ' Revision History:
    ' Date        Description
    ' 2009/05/25　新規作成
    ' 2022/02/14  他仮払金の法受区分追加登場
    '-------------------------------------------------------------------------*
    Public Class HtsNofushoDofukenOutputBusinessLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' 事業所情報を取得します。
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <returns>結果情報</returns>
        Public Function GetData(ByVal userContext As UserContextData) As HtsNofushoDofukenOutputResultData
            ' No argument array is passed. The result must be an HtsNofushoDofukenOutputResultData
            ' or Nothing, or CType throws.
            Return CType(Invoke(userContext, "GetData"), HtsNofushoDofukenOutputResultData)
        End Function

        ''' <summary>
        ''' 事業所情報を設定します。
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="resultData">項目情報</param>
        Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As HtsNofushoDofukenOutputResultData)
            ' The object is wrapped in a one-element array, and nothing comes back to the caller.
            Invoke(userContext, "SetData", New Object() {resultData})
        End Sub

    End Class

End Namespace
