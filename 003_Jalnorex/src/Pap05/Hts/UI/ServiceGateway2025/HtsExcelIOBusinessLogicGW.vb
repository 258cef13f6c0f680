' Routes Excel export and import steps through the inherited Invoke. One read returns export
' output as HtsExcelExportResultData, another returns import settings as HtsExcelImportResultData,
' and SetImportData sends an HtsShinkokushoInputData back. No state is kept here, so any link
' between the import read and the write is up to the caller.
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
    ' Class     : HtsExcelIOBusinessLogicGW
    '
    ' Revision History:
    ' Date        Description
    ' 2010/04/28  新規作成
    ' 2020/11/19  法人税電子申告納税申請対応
    '-------------------------------------------------------------------------*
    ''' <summary>基幹システムオンラインExcel連携をExcelExport,Import処理を行うビジネスロジッククラスです。</summary>
    Public Class HtsExcelIOBusinessLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' Excel出力情報取得処理
        ''' </summary>
        ''' <param name="userContext">ログイン情報データ</param>
        ''' <returns>取得結果</returns>
        Public Function GetExportSetteingOutputData(ByVal userContext As UserContextData) As HtsExcelExportResultData
            ' The literal is sent to Invoke exactly as spelled, including "Setteing". Correcting
            ' its spelling would change the request even though the method name is unaffected.
            Return CType(Invoke(userContext, "GetExportSetteingOutputData"), HtsExcelExportResultData)
        End Function

        ''' <summary>
        ''' Excel設定流し込みデータ取得処理
        ''' </summary>
        ''' <param name="userContext">ログイン情報データ</param>
        ''' <returns>取得結果</returns>
        Public Function GetImportSettingCalcData(ByVal userContext As UserContextData) As HtsExcelImportResultData
            ' CType throws InvalidCastException if the result is not an HtsExcelImportResultData.
            ' A Nothing result comes back as Nothing.
            Return CType(Invoke(userContext, "GetImportSettingCalcData"), HtsExcelImportResultData)
        End Function

        ''' <summary>
        ''' Excel設定流し処理
        ''' </summary>
        ''' <param name="userContext">ログイン情報データ</param>
        ''' <param name="destData">中間処理データ</param>
        Public Sub SetImportData(ByVal userContext As UserContextData, ByVal destData As HtsShinkokushoInputData)
            ' destData is wrapped in a one-element array, and whatever Invoke returns is dropped.
            Invoke(userContext, "SetImportData", New Object() {destData})
        End Sub

    End Class
End Namespace
