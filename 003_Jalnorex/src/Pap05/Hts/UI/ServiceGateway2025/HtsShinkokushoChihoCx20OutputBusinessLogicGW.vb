' Wraps three calls to the inherited Invoke around one result type: GetData reads an
' HtsShinkokushoChihoCx20OutputResultData, and SetData and SaveBusu each send one back. Every
' method passes the user context, an operation name string and an Object argument array. That
' string and the order of items in the array are all that ties each wrapper to the operation it
' reaches.
Option Strict On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.UI.ServiceGateway2025

    ''' <summary>
    ''' HtsShinkokushoChihoCx20OutputBusinessLogicGWクラス
    ''' </summary>
    Public Class HtsShinkokushoChihoCx20OutputBusinessLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' HtsShinkokushoChihoCx20OutputResultDataを取得する  
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        Public Function GetData(ByVal userContext As UserContextData) As HtsShinkokushoChihoCx20OutputResultData

            ' The argument array is empty. DirectCast throws InvalidCastException if Invoke
            ' returns an object of another type, and gives Nothing if Invoke returns Nothing.
            Return DirectCast(Invoke(userContext, "GetData", New Object() {}), HtsShinkokushoChihoCx20OutputResultData)

        End Function

        ''' <summary>
        ''' データを保持するプロパティへセットする。
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        ''' <param name="resultData">HtsShinkokushoChihoCx20OutputResultData</param>
        Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As HtsShinkokushoChihoCx20OutputResultData)

            ' The value Invoke returns is discarded, so a caller learns of a failure only through
            ' an exception from Invoke.
            Invoke(userContext, "SetData", New Object() {resultData})

            Return

        End Sub

        ''' <summary>
        ''' 納税猶予分の申告書を付加する
        ''' </summary>
        ''' <param name="userContext">ログインユーザー情報</param>
        ''' <param name="resultData">HtsShinkokushoChihoCx20OutputResultData</param>
        Public Sub SaveBusu(ByVal userContext As UserContextData, ByVal resultData As HtsShinkokushoChihoCx20OutputResultData)

            ' This has the same shape as SetData under the name "SaveBusu". The two differ only in
            ' the operation string, so swapping the literals would swap what each wrapper asks
            ' for.
            Invoke(userContext, "SaveBusu", New Object() {resultData})

            Return

        End Sub

    End Class

End Namespace
