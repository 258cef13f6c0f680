' Delegates reading and writing of HtsShinkokushoYoteiOutputResultData to
' HtsShinkokushoYoteiOutputInputDac, creating a new DAC on every call. GetData returns the DAC's
' SelectData result unchanged. SetData passes the full object to DeleteInsertData, while SaveBusu
' passes it to the DAC's own SaveBusu, which is a separate write path. Nothing is kept between
' calls, so the caller decides which write runs.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.BusinessLogic2025

    ' "1.0.0"No.20130012 地方税電子申告対応_ベトナム対応 （欠番使用のためデータクラスバージョンを更新）
    '1.1.0 繰戻しチェックの訂正内容対応（欠番使用のためデータクラスバージョンを更新）
    '1.2.0 方人県民税が0円のときのメッセージ設定値追加
    '1.3.0 データ交換集計データ対応
    '1.4.0 データ交換集計データ対応 20141201
    <ClassVersion("1.4.0")>
    Public Class HtsShinkokushoYoteiOutputBusinessLogic
        Inherits Jalnorex.Pap05.Framework.BusinessLogic.BusinessLogicBase

#Region "メソッド"
        ''' <summary>
        ''' データクラスにマッピングして、データクラスを返す（JPStandard利用時）
        ''' </summary>
        ''' <param name="userContext"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function GetData(ByVal userContext As UserContextData) As HtsShinkokushoYoteiOutputResultData

            Dim dac As New HtsShinkokushoYoteiOutputInputDac()

            '結果のセット
            Dim resultData As HtsShinkokushoYoteiOutputResultData = dac.SelectData(userContext)

            Return resultData
        End Function

        ''' <summary>
        ''' データクラスの値を登録する
        ''' </summary>
        ''' <param name="userContext"></param>
        ''' <param name="resultData"></param>
        ''' <remarks></remarks>
        Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As HtsShinkokushoYoteiOutputResultData)
            Dim dac As New HtsShinkokushoYoteiOutputInputDac()
            ' SetData and SaveBusu receive the same object type but call different DAC methods, so
            ' the method the caller picks decides what the DAC writes.
            dac.DeleteInsertData(userContext, resultData)
        End Sub

        ''' <summary>
        ''' 補充で修正されたデータを、DB保存する
        ''' </summary>
        ''' <param name="userContext"></param>
        ''' <param name="resultData"></param>
        ''' <remarks></remarks>
        Public Sub SaveBusu(ByVal userContext As UserContextData, ByVal resultData As HtsShinkokushoYoteiOutputResultData)
            Dim dac As New HtsShinkokushoYoteiOutputInputDac()
            dac.SaveBusu(userContext, resultData)
        End Sub
#End Region

    End Class

End Namespace
