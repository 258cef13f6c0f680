' Thin business layer over HtsJigyoshoInfoInyoDac. GetData returns what SelectData reads for the
' user context, and SetData passes the edited result to DeleteInsertData on a new DAC. A new DAC
' is created for each call, and no state is held.
Option Strict On
Option Explicit On 

Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.BusinessLogic2025

    ''' <summary>
    ''' (都)第１７号様式の２事業所隠蔽調査一覧表 ビジネスロジッククラス
    ''' </summary>
    <ClassVersionAttribute("1.0.0")> _
    Public Class HtsJigyoshoInfoInyoBusinessLogic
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
        ''' <returns>事業所情報リスト</returns>
        Public Function GetData(ByVal userContext As UserContextData) As HtsJigyoshoInfoInyoResultData

            ' DACからデータベースアクセス
            Dim dac As New HtsJigyoshoInfoInyoDac()
            Dim result As HtsJigyoshoInfoInyoResultData

            result = dac.SelectData(userContext)

            Return result

        End Function

        ''' <summary>
        ''' 真正性不備情報の保存
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト</param>
        ''' <param name="resultData">事業所情報リスト</param>
        Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As HtsJigyoshoInfoInyoResultData)

            ' DACからデータベースアクセス
            Dim dac As New HtsJigyoshoInfoInyoDac()

            ' The whole resultData goes to the DAC in one call, and this class does no checking
            ' before it.
            dac.DeleteInsertData(userContext, resultData)

        End Sub

    End Class
End Namespace
