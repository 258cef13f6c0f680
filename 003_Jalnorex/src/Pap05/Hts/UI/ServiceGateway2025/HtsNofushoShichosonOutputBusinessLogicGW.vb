' Reads and writes one HtsNofushoShichosonOutputResultData through the inherited Invoke. GetData
' returns the object and SetData takes an object of the same type back. Nothing is stored here, so
' the caller carries the object between the two calls.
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
    ' Class     : HtsNofushoShichosonOutputBusinessLogicGW
    '
    ' Revision History:
    ' Date        Description
    ' 2022/02/15  他仮払金の均等割の項目について有無を追加
    '             予定納税額における基準所得、利子割所得を合算する
    ' 2022/02/15  新規作成
    '-------------------------------------------------------------------------*
    Public Class HtsNofushoShichosonOutputBusinessLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' 事業所情報を取得します。
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <returns>結果情報</returns>
        Public Function GetData(ByVal userContext As UserContextData) As HtsNofushoShichosonOutputResultData
            ' No argument array is passed. CType throws InvalidCastException unless the result is
            ' of the declared type or Nothing.
            Return CType(Invoke(userContext, "GetData"), HtsNofushoShichosonOutputResultData)
        End Function

        ''' <summary>
        ''' 事業所情報を設定します。
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="resultData">項目情報</param>
        Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As HtsNofushoShichosonOutputResultData)
            ' resultData is sent as the single argument, and the value Invoke returns is dropped.
            Invoke(userContext, "SetData", New Object() {resultData})
        End Sub

    End Class

End Namespace
