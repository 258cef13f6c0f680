' Forwards GetData, EditData and SetData to the inherited Invoke, each with an operation name and
' an argument array. GetData and EditData both return an HtsReportResultData, and EditData sends
' only the nested HtsPrintResultData. SetData takes an HtsShinkokushoInputData instead of report
' data.
Option Strict On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.UI.ServiceGateway2025

    ''' <summary>
    ''' HtsShinkokushoChihoOutputBusinessLogicGWクラス
    ''' </summary>
    Public Class HtsShinkokushoChihoOutputBusinessLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' HtsReportResultDataを取得する  
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        Public Function GetData(ByVal userContext As UserContextData) As HtsReportResultData

            Return DirectCast(Invoke(userContext, "GetData", New Object() {}), HtsReportResultData)

        End Function

        ''' <summary>
        ''' 帳票データ確定
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        ''' <param name="data">HtsPrintResultDataデータ</param>
        ''' <returns>HtsReportResultDataデータ</returns>
        Public Function EditData(ByVal userContext As UserContextData, ByVal data As HtsReportResultData.HtsPrintResultData) As HtsReportResultData

            ' The nested HtsReportResultData.HtsPrintResultData is the only array element. The
            ' reply is cast to the outer HtsReportResultData, and a reply of any other type throws
            ' InvalidCastException.
            Return DirectCast(Invoke(userContext, "EditData", New Object() {data}), HtsReportResultData)

        End Function

        ''' <summary>
        ''' 入力データをプロパティにセット
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        ''' <param name="shinkokushoInputData">方公共団体入力票データ</param>
        Public Sub SetData(ByVal userContext As UserContextData, ByVal shinkokushoInputData As HtsShinkokushoInputData)

            ' The value Invoke returns is dropped, so the caller sees only exceptions.
            Invoke(userContext, "SetData", New Object() {shinkokushoInputData})

            Return

        End Sub


    End Class

End Namespace
