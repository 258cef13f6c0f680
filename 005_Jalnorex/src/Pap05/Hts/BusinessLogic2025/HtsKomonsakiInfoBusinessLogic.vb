' Thin business layer over HtsKomonsakiInfoDac. GetData returns SelectData's result for the user
' context, and SetData passes the edited result to DeleteInsertData. Each call creates its own
' DAC, so nothing is shared between calls.
Option Strict On
Option Explicit On 

Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.BusinessLogic2025

    ''' <summary>
    ''' 顧問先情報ビジネスロジッククラス
    ''' </summary>
    <ClassVersionAttribute("1.0.0")> _
    Public Class HtsKomonsakiInfoBusinessLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' データ取得処理
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト</param>
        ''' <returns>顧問先情報リスト</returns>
        Public Function GetData(ByVal userContext As UserContextData) As HtsKomonsakiInfoResultData

            Dim dac As New HtsKomonsakiInfoDac
            Dim berialize As HtsKomonsakiInfoResultData

            ' DB読込
            berialize = dac.SelectData(userContext)

            ' The DAC's result is returned without change.
            Return (berialize)

        End Function

        ''' <summary>
        ''' データ更新処理
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト</param>
        ''' <param name="resultData">顧問先情報リスト</param>
        Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As HtsKomonsakiInfoResultData)

            Dim htsKomonsakiInfoDac As New HtsKomonsakiInfoDac

            ' すべての行を更新する
            htsKomonsakiInfoDac.DeleteInsertData(userContext, resultData)

        End Sub

    End Class
End Namespace
