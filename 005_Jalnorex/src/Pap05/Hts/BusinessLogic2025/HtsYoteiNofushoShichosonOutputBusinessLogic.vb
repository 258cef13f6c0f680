' Fetches the result data for the current user context by handing the context to a new data-access
' object and returning its query result unchanged; the class keeps no state of its own between
' calls.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.BusinessLogic2025

    ''' <summary>
    ''' 納付書送付先出力(内部での処理を行う)クラス
    ''' </summary>
    <ClassVersionAttribute("1.0.0")> _
    Public Class HtsYoteiNofushoShichosonOutputBusinessLogic
        Inherits Framework.BusinessLogic.BusinessLogicBase

        ''' <summary>
        ''' 文書差出人情報（自治体）の有無を検索する
        ''' </summary>
        ''' <param name="userContext"></param>
        ''' <returns></returns>
        Public Function GetData(ByVal userContext As UserContextData) As HtsYoteiNofushoShichosonOutputResultData

            ' A fresh data-access object is created on each call, so nothing is cached or shared
            ' between requests.
            Dim dac As New HtsYoteiNofushoShichosonOutputDac

            Return dac.SelectData(userContext)
        End Function

        ''' <param name="userContext"></param>
        ''' <param name="resultData"></param>
        Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As HtsYoteiNofushoShichosonOutputResultData)

        End Sub

    End Class
End Namespace
