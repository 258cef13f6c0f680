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
    ' Class     : HtsMenuBusinessLogicGW
    '
    ' Revision History:
    ' Date        Description
    ' 2010/03/25　新規作成
    ' 2021/04/22  月次対応済
    ' 2021/04/23　月次対応済
    ' 2015/04/24　H27.5更新対応（会社数拡張）
    ' 2021/09/14  ExecConvert追加
    ' 2022/02/09  解説書バージョンチェック機能追加のためCheckUpdateVersion追記
    '-------------------------------------------------------------------------*
    ''' <summary>地方税一般法人用HTSの固有メニューを操作するビジネスロジッククラスです。</summary>
    Public Class HtsMenuBusinessLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' メニュー情報を取得する
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <returns>取得結果</returns>
        Public Function GetData(ByVal userContext As UserContextData) As HtsMenuResultData
            ' Sends only the session. The cast throws if the reply is not HtsMenuResultData.
            Return CType(Invoke(userContext, "GetData"), HtsMenuResultData)
        End Function

        ''' <summary>
        ''' メニュー情報を設定する
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <param name="resultData">メニュー情報実体</param>
        Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As HtsMenuResultData)
            ' Writes back the menu object. Any reply from Invoke is dropped.
            Invoke(userContext, "SetData", New Object() {resultData})
        End Sub

        ''' <summary>
        ''' HTSの最新版チェック
        ''' </summary>
        ''' <param name="userContext">セッション情報</param>
        ''' <returns>取得結果</returns>
        ''' <remarks>
        ''' TRUE:更新あり
        ''' FALSE:更新なし
        ''' </remarks>
        Public Function CheckUpdateVersion(ByVal userContext As UserContextData) As Boolean
            ' A Nothing reply converts to False, which reads as "no update" under the remarks.
            ' CType would also convert a string such as "True".
            Return CType(Invoke(userContext, "CheckUpdateVersion"), Boolean)
        End Function

        ''' <summary>
        ''' エクスチェンジ用のデータ更新処理を行います
        ''' </summary>
        ''' <param name="userContext">ログイン情報データ</param>
        Public Sub ExecConvert(ByVal userContext As UserContextData)
            ' Sends only the session and discards any reply. Callers get no signal of success
            ' other than the absence of an exception.
            Invoke(userContext, "ExecConvert")
        End Sub
    End Class
End Namespace
