' Thin business-logic layer for the regional output settings. Each public method creates its own
' HtsChihoPrintSetDac and passes the user context straight through. No state is kept between
' calls, so the methods can be called in any order. Reads return the DAC's HtsChihoPrintSetData
' unchanged, and the write passes the caller's dataset on as it is.
Imports System.Data.SqlClient

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.DataAccess2025

Namespace Pap05.Hts.BusinessLogic2025
    ''' <summary>
    ''' 地方出力設定 ビジネスロジック
    ''' </summary>
    ''' <remarks></remarks>
    <ClassVersionAttribute("11.4.0")> _
    Public Class HtsChihoPrintSetBusinessLogic

        ''' <summary>
        ''' 地方用出力設定データの取得
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト</param>
        ''' <returns>地方用出力設定データ</returns>
        ''' <remarks>地方用出力設定データ</remarks>
        Public Function GetData(ByVal userContext As UserContextData) As HtsChihoPrintSetData

            Dim GetDac As New HtsChihoPrintSetDac
            ' Whatever SelectData returns, including Nothing or an empty dataset, reaches the
            ' caller unchanged, since no check is made here.
            Return GetDac.SelectData(userContext)

        End Function

        ''' <summary>
        ''' 地方用事業所情報マスタの取得
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト</param>
        ''' <returns>地方用事業所情報データセット</returns>
        ''' <remarks></remarks>
        Public Function GetJigyoshoInfoData(ByVal userContext As UserContextData) As HtsChihoPrintSetData
            Dim Dac As New HtsChihoPrintSetDac
            ' This uses the same DAC class as GetData but calls SelectJigyoshoInfoData, and it
            ' returns the same HtsChihoPrintSetData type.
            Return Dac.SelectJigyoshoInfoData(userContext)
        End Function

        ''' <summary>
        ''' 地方用出力設定データの更新
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト</param>
        ''' <remarks></remarks>
        Public Sub SetData(ByVal userContext As UserContextData, ByVal hasTbl As HtsChihoPrintSetData)

            Dim setDac As New HtsChihoPrintSetDac
            ' hasTbl is not validated here; DeleteInsertData receives the caller's own object.
            setDac.DeleteInsertData(userContext, hasTbl)

        End Sub

    End Class
End Namespace
