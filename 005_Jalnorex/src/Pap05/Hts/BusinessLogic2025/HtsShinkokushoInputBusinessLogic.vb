' Exposes reading, saving and zip-code lookup for the HTS return input form by passing each call
' straight to a data access object. GetData and GetDataKobetsu both call
' HtsShinkokushoInputDac.SelectData and differ only in the caller form name they pass. SetData
' hands the whole data object to DeleteInsertData. GetZipCodeData delegates to CmmZipCodeDac. Each
' method builds its own data access instance, so no state is shared between calls and no call
' order is required.
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.BusinessLogic2025
    ''' <summary>
    ''' HTS申告書入力のビジネスロジッククラス
    ''' </summary>
    <ClassVersionAttribute("11.0.0")>
    Public Class HtsShinkokushoInputBusinessLogic

        ''' <summary>
        ''' GetData帳票出力データを返す
        ''' </summary>
        ''' <param name="userContext">ログインユーザの認証データクラス（事業所ID・ログインID）</param>
        ''' <returns>帳票出力データテーブル</returns>
        Public Function GetData(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                ) As Jalnorex.Pap05.Hts.Data2025.HtsShinkokushoInputData
            ' A fresh data access object is built on every call and dropped on return; nothing is
            ' cached between calls.
            Dim omoteDac As New Jalnorex.Pap05.Hts.DataAccess2025.HtsShinkokushoInputDac
            ' Passes an empty caller form name, whereas GetDataKobetsu forwards whatever
            ' callFormName it receives.
            Dim omoteData As Jalnorex.Pap05.Hts.Data2025.HtsShinkokushoInputData = omoteDac.SelectData(userContext, "")
            Return omoteData
        End Function

        '''<summary>
        '''HTS単発表（申告書・別表１・２）をメニュー以外から呼んだ場合のデータ取得処理
        '''単発起動のPGは呼び出し元を考慮する必要があるため、呼びだし元を指定できるよう
        '''</summary>
        Function GetDataKobetsu(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData, _
        ByVal callFormName As String) As Jalnorex.Pap05.Hts.Data2025.HtsShinkokushoInputData

            Dim omoteDac As New Jalnorex.Pap05.Hts.DataAccess2025.HtsShinkokushoInputDac
            ' callFormName is forwarded unchanged, with no check for Nothing or empty, so
            ' SelectData alone decides how it is treated.
            Dim omoteData As Jalnorex.Pap05.Hts.Data2025.HtsShinkokushoInputData = omoteDac.SelectData(userContext, callFormName)
            Return omoteData

        End Function

        ''' <summary>
        ''' HtsShinkokushoテーブルのデータを保存する
        ''' </summary>
        ''' <param name="userContext">ログインユーザの認証データクラス</param>
        ''' <param name="hasTbl">HTS基本情報データクラス</param>
        Public Sub SetData(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData, _
                            ByVal hasTbl As Jalnorex.Pap05.Hts.Data2025.HtsShinkokushoInputData)
            Dim omoteDac As New Jalnorex.Pap05.Hts.DataAccess2025.HtsShinkokushoInputDac
            ' Saving is delegated entirely to the data access layer; hasTbl is not checked or
            ' altered here first.
            omoteDac.DeleteInsertData(userContext, hasTbl)
        End Sub

        ''' <summary>
        ''' 郵便番号テーブルから指定された郵便番号の情報を取得する。
        ''' </summary>
        ''' <param name="userContext">ログインユーザの認証データクラス</param>
        ''' <param name="zipCode">郵便番号</param>
        ''' <returns>該当する郵便番号が存在した場合は郵便番号の情報を、
        ''' 存在しなかった場合は空のDataSetオブジェクトを返す。</returns>
        Public Function GetZipCodeData(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData, ByVal zipCode As String) As DataSet

            Dim dac As New Jalnorex.Pap05.Hts.DataAccess2025.CmmZipCodeDac
            Dim dataSet As New DataSet

            ' Only zipCode varies per call, and the other three arguments are fixed; the DataSet
            ' from the data access object is returned as is.
            dataSet = dac.GetZipCodeInfo(zipCode, Nothing, Nothing, 0)
            Return dataSet
        End Function

    End Class


End Namespace
