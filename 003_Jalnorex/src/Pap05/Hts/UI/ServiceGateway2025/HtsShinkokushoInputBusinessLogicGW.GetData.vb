' Forwards the input-form calls to the inherited Invoke. There are two readers of
' HtsShinkokushoInputData: GetData takes no arguments and GetDataKobetsu takes a caller form name.
' SetData sends the data back, and a postal-code lookup returns a DataSet.
Option Strict On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.UI.ServiceGateway2025

    ''' <summary>
    ''' HtsShinkokushoInputBusinessLogicGWクラス
    ''' </summary>
    Public Class HtsShinkokushoInputBusinessLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' HtsShinkokushoInputDataを取得する  
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        ''' <returns>HtsShinkokushoInputDataデータ</returns>
        Public Function GetData(ByVal userContext As UserContextData) As HtsShinkokushoInputData

            Return DirectCast(Invoke(userContext, "GetData", New Object() {}), HtsShinkokushoInputData)

        End Function

        ''' <summary>
        ''' GetData処理分割EX(個別計算への遷移)
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        Public Function GetDataKobetsu(ByVal userContext As UserContextData, ByVal callFormName As String) As HtsShinkokushoInputData

            ' callFormName is sent as the only argument and is not checked here, so Nothing or an
            ' empty string reaches Invoke unchanged.
            Return DirectCast(Invoke(userContext, "GetDataKobetsu", New Object() {callFormName}), HtsShinkokushoInputData)

        End Function

        ''' <summary>
        ''' 入力データをプロパティにセット
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        ''' <param name="hasTbl">入力データ</param>
        Public Sub SetData(ByVal userContext As UserContextData, ByVal hasTbl As HtsShinkokushoInputData)

            ' Sends hasTbl back. Any value Invoke returns is ignored.
            Invoke(userContext, "SetData", New Object() {hasTbl})

            Return

        End Sub

        ''' <summary>
        ''' 郵便番号データを取得する
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        ''' <param name="zipCode">郵便番号</param>
        ''' <returns>DataSet</returns>
        Public Function GetZipCodeData(ByVal userContext As UserContextData, ByVal zipCode As String) As DataSet

            ' zipCode is passed through without any formatting. The reply is cast to DataSet, and
            ' a reply of any other type throws InvalidCastException.
            Return DirectCast(Invoke(userContext, "GetZipCodeData", New Object() {zipCode}), DataSet)

        End Function

    End Class

End Namespace
