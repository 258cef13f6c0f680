' Passes calls straight through to HtsShinkokushoYoteiInputDac: GetData returns whatever
' SelectData builds for the given context, and SetData hands the whole result object to
' DeleteInsertData. Each call creates its own DAC instance, so the two methods share nothing.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.BusinessLogic2025

    <ClassVersion("1.0.0")>
    Public Class HtsShinkokushoYoteiInputBusinessLogic
        Inherits Jalnorex.Pap05.Framework.BusinessLogic.BusinessLogicBase
#Region "メソッド"
        ''' <summary>
        ''' データクラスにマッピングして、データクラスを返す（JPStandard利用時）
        ''' </summary>
        ''' <param name="userContext"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function GetData(ByVal userContext As UserContextData) As HtsShinkokushoYoteiInputResultData

            '各テーブルからデータを取得する
            Dim dac As New HtsShinkokushoYoteiInputDac()
            Return dac.SelectData(userContext)
        End Function

        ''' <summary>
        ''' データクラスの値を登録する
        ''' </summary>
        ''' <param name="userContext"></param>
        ''' <param name="resultData"></param>
        ''' <remarks></remarks>
        Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As HtsShinkokushoYoteiInputResultData)
            Dim dac As New HtsShinkokushoYoteiInputDac()
            ' This takes the same result type that GetData returns, so a read-edit-save round trip
            ' can pass one object through both methods.
            dac.DeleteInsertData(userContext, resultData)
        End Sub
#End Region

    End Class

End Namespace
