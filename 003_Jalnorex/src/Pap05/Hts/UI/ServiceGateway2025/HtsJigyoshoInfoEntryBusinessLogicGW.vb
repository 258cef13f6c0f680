' Reads and writes office information through the inherited Invoke. GetData returns an
' HtsJigyoshoInfoEntryResultData that can be edited and sent back with SetData.
' UpdateGyoseikuErrorFlg sends only a Boolean flag. No state is shared between the three calls, so
' the caller pairs the read and write.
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
    ' Class     : HtsJigyoshoInfoEntryBusinessLogicGW
    '
    ' Revision History:
    ' Date        Description
    ' 2021/04/21  新規作成
    ' 2022/01/19  行政区分関連 追加
    '             HojinzeiJigyoshoTorokuBangoを追加
    '-------------------------------------------------------------------------*
    ''' <summary>事業所情報を操作するビジネスロジッククラスです</summary>
    Public Class HtsJigyoshoInfoEntryBusinessLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' 事業所情報を取得する
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <returns>取得結果</returns>
        Public Function GetData(ByVal userContext As UserContextData) As HtsJigyoshoInfoEntryResultData
            ' Only the user context and the name are passed. A result of another type makes CType
            ' throw InvalidCastException.
            Return CType(Invoke(userContext, "GetData"), HtsJigyoshoInfoEntryResultData)
        End Function

        ''' <summary>
        ''' 事業所情報を設定する
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="resultData">法人税事業所情報</param>
        Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As HtsJigyoshoInfoEntryResultData)
            ' Invoke's return value is ignored, so failure can surface only as an exception from
            ' Invoke.
            Invoke(userContext, "SetData", New Object() {resultData})
        End Sub

        ''' <summary>
        ''' [行政区分エラーフラグ処理]
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="gyoseikuErrorFlg">更新対象行政区分エラーフラグ</param>
        Public Sub UpdateGyoseikuErrorFlg(ByVal userContext As UserContextData, ByVal gyoseikuErrorFlg As Boolean)
            ' The Boolean is boxed into the Object array. Both True and False are sent as they
            ' are, because this method does no check.
            Invoke(userContext, "UpdateGyoseikuErrorFlg", New Object() {gyoseikuErrorFlg})
        End Sub

    End Class
End Namespace
