' Routes four calls through the inherited Invoke, pairing each with its operation name. GetData
' and EditData deal in HtsReportResultData. SetBasicInfoData and GetBasicInfoData move an
' HtsBasicInfoData in each direction, separate from the report data.
Option Strict On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.UI.ServiceGateway2025

    ''' <summary>
    ''' HtsShinkokushoHojinOutputBusinessLogicGWクラス
    ''' </summary>
    Public Class HtsShinkokushoHojinOutputBusinessLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' HtsReportResultDataを取得する  
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        Public Function GetData(ByVal userContext As UserContextData) As HtsReportResultData

            Return DirectCast(Invoke(userContext, "GetData", New Object() {}), HtsReportResultData)

        End Function

        ''' <summary>
        ''' 基本情報データをセット
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        ''' <param name="basicInfoData">基本情報データ</param>
        Public Sub SetBasicInfoData(ByVal userContext As UserContextData, ByVal basicInfoData As HtsBasicInfoData)

            ' The HtsBasicInfoData is the only element of the argument array, and Invoke's result
            ' is discarded.
            Invoke(userContext, "SetBasicInfoData", New Object() {basicInfoData})

            Return

        End Sub

        ''' <summary>
        ''' 帳票データ確定
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        ''' <param name="data">HtsPrintResultDataデータ</param>
        ''' <returns>HtsReportResultDataデータ</returns>
        Public Function EditData(ByVal userContext As UserContextData, ByVal data As HtsReportResultData.HtsPrintResultData) As HtsReportResultData

            ' This matches EditData in the Chiho output gateway: the nested print data goes in,
            ' and the reply must be an HtsReportResultData or Nothing, or DirectCast throws.
            Return DirectCast(Invoke(userContext, "EditData", New Object() {data}), HtsReportResultData)

        End Function

        ''' <summary>
        ''' 個人事業主向け
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        Public Function GetBasicInfoData(ByVal userContext As UserContextData) As HtsBasicInfoData

            ' An empty argument array is sent. A Nothing reply comes back as Nothing rather than
            ' throwing, so callers must allow for it.
            Return DirectCast(Invoke(userContext, "GetBasicInfoData", New Object() {}), HtsBasicInfoData)

        End Function

    End Class

End Namespace
