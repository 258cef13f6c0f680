' Handles the establishment entry screen. It reads data through HtsJigyoshoInfoEntryMainDac, saves
' by passing the edited DataSet to HtsJigyoshoInfoClosingLogic.Execute, and writes the error flag
' through HtsBasicInfoDac. Each method creates its own data-access or logic object, so the class
' keeps no state between calls.
Option Strict On
Option Explicit On

Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.BusinessLogic2025

    ''' <summary>
    ''' （都）第１６号様式事業主・事業所の所在地、名称等入力 ビジネスロジッククラス
    ''' </summary>
    <ClassVersionAttribute("1.0.0")> _
    Public Class HtsJigyoshoInfoEntryBusinessLogic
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
        Public Function GetData(ByVal userContext As UserContextData) As HtsJigyoshoInfoEntryResultData

            Dim htsJigyoshoInfoEntryMainDac As New HtsJigyoshoInfoEntryMainDac()
            ' This new instance is replaced by SelectData's result on the next statement.
            Dim result As New HtsJigyoshoInfoEntryResultData()

            result = htsJigyoshoInfoEntryMainDac.SelectData(userContext)

            Return result

        End Function

        ''' <summary>
        ''' データ更新処理
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト</param>
        ''' <param name="resultData">事業所情報リスト</param>
        Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As HtsJigyoshoInfoEntryResultData)

            Dim jigyoshoInfoData As DataSet
            Dim htsJigyoshoInfoClosingLogic As HtsJigyoshoInfoClosingLogic

            ' Only the HtsJigyoshoInfoData DataSet of resultData is passed on; the whole save is
            ' left to Execute, which receives it with the user context.
            jigyoshoInfoData = resultData.HtsJigyoshoInfoData
            htsJigyoshoInfoClosingLogic = New HtsJigyoshoInfoClosingLogic()

            htsJigyoshoInfoClosingLogic.Execute(userContext, jigyoshoInfoData)

        End Sub

        ''' <summary>
        ''' 個別税制計算を行った場合の条例情報更新
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト</param>
        ''' <param name="gyoseikuErrorFlg">行政区分1-4の合計が100%になっていないエラー</param>
        Public Sub UpdateGyoseikuErrorFlg(ByVal userContext As UserContextData _
                                          , ByVal gyoseikuErrorFlg As Boolean)

            Dim basicInfoDac As New HtsBasicInfoDac()

            ' The flag is passed straight to the data-access layer, and the two trailing arguments
            ' are given as Nothing.
            basicInfoDac.UpdateGyoseikuErrorFlg(userContext, gyoseikuErrorFlg, Nothing, Nothing)

        End Sub

    End Class
End Namespace
