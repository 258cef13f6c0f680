' Reads and writes HtsNofushoOutput result data for a user context through HtsNofushoOutputDac.
' GetData returns the DAC's SelectData result, and SetData hands a result object to
' DeleteInsertData. Each method creates its own DAC instance, so the two calls share no state in
' this class.
#Region "Imports"

Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.BusinessLogic

#End Region

Namespace Pap05.Hts.BusinessLogic2025
''' <summary>
''' Declares no fields of its own; reading and writing are tied together only by the result data
''' object the caller passes between them.
''' </summary>
<ClassVersion("1.0.0")> Public Class HtsNofushoOutputBusinessLogic
    Inherits BusinessLogicBase

#Region "Methods"

    ''' <summary>
    ''' データを取得する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    Public Function GetData(userContext As UserContextData) As HtsNofushoOutputResultData
        ' データアクセスオブジェクトの生成
        Dim execDac = New HtsNofushoOutputDac()

        ' 処理データ（結果）の取得
        ' アクセス層の呼び出し
        Dim resultData As HtsNofushoOutputResultData = execDac.SelectData(userContext)

        ' Returned unchanged, so a caller can edit this same object and pass it back to SetData.
        Return resultData
    End Function

    ''' <summary>
    ''' データを更新する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="resultData">処理データクラス</param>
    Public Sub SetData(userContext As UserContextData, resultData As HtsNofushoOutputResultData)

        ' データアクセスオブジェクトの生成
        Dim execDac = New HtsNofushoOutputDac()

        ' 処理データ（結果）の更新
        execDac.DeleteInsertData(userContext, resultData)

    End Sub

#End Region

End Class
End Namespace
