' Produces one page of form WORHT06x22 for each row of the M_HtsWB06x22 table. Each row goes
' through the same sequence as the sibling editors: open, set layers, position, fill and close.
' EditDataSet writes the numbered fields No01 to No22 and adds extra text and money fields for
' No15. For No12 and No18 it first passes a map from flag values to line-object names to
' SetStrikethroughObject. Three detail rows and a total follow.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library
Namespace Pap05.Hts.Report2025
    ''' <summary>
    ''' 報告書：WORHT06x22
    ''' </summary>
    Public Class HtsWB06x22Edit
        Inherits EditBase

        Private Const FormID = "WORHT06x22"

        ''' <summary>
        ''' レイヤー設定
        ''' </summary>
        Private Const Layer = "A,B,C"

        '原本データテーブル名
        Private Const SourceDataTableName = "M_HtsWB06x22"

        ''' <summary>
        ''' 報告書の出力編集を行う。
        ''' </summary>
        ''' <param name="report">レポートエンジン</param>
        ''' <param name="info">出力情報</param>
        Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
            Dim dataSet As DataTable
            dataSet = New DataTable
            ' An empty source table means no form is opened.
            dataSet.Merge(info.Data.Tables(SourceDataTableName))

            For Each row As DataRow In dataSet.Rows
                report.FormOpen(FormID)

                Try
                    report.LayerSet(Layer)
                    ' 位置調整を行う
                    PositionSetting(report, info)

                    ' データセット用メソッドを呼び出す
                    EditDataSet(report, row)
                Finally
                    ' FormClose in Finally pairs with FormOpen even when filling the row throws.
                    report.FormClose()
                End Try
            Next
            dataSet.Dispose()
            dataSet = Nothing
        End Sub

        ''' <summary>
        ''' データセットを行う。
        ''' </summary>
        ''' <param name="report">レポートエンジン</param>
        ''' <param name="sourceRow">原本データ行</param>
        Public Sub EditDataSet(ByVal report As EngineBase, ByVal sourceRow As DataRow)

            HtsReportCommon.SetKomonsakiInfo(report, UserContext)

            Dim No01_22 As String
            For i As Integer = 1 To 22
                ' i = 15 gives "No15", so that pass sets No15_S_Moji and No15_S before the shared
                ' call below.
                No01_22 = String.Format("No{0:D2}", i)
                If (15 = i) Then
                    HtsReportCommon.SetTextValue(report, sourceRow, No01_22 & "_S_Moji")
                    HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, No01_22 & "_S")
                ElseIf ({12}.Contains(i)) Then
                    Dim Dictionary As Dictionary(Of String, String())
                    Dictionary = New Dictionary(Of String, String())
                    ' For No12, key "1" maps to a single "Dummy" name and key "2" maps to four
                    ' names such as "No12_OLine_O"; the map is built fresh on each matching pass.
                    Dictionary.Add("1", {"Dummy"})
                    '字隠し時は字隠し枠
                    Dictionary.Add("2", {No01_22 & "_OLine_O", No01_22 & "_OLine_U",
                                         No01_22 & "_ULine_O", No01_22 & "_ULine_U"})
                    HtsReportCommon.SetStrikethroughObject(report, sourceRow, No01_22, Dictionary)
                    Dictionary = Nothing
                ElseIf ({18}.Contains(i)) Then
                    Dim Dictionary As Dictionary(Of String, String())
                    Dictionary = New Dictionary(Of String, String())
                    ' For No18 each key maps to a pair: "1" to No18_16Line_O/U and "2" to
                    ' No18_17Line_O/U.
                    Dictionary.Add("1", {No01_22 & "_16Line_O", No01_22 & "_16Line_U"})
                    '字隠し時は字隠し枠
                    Dictionary.Add("2", {No01_22 & "_17Line_O", No01_22 & "_17Line_U"})
                    HtsReportCommon.SetStrikethroughObject(report, sourceRow, No01_22, Dictionary)
                    Dictionary = Nothing
                End If

                ' This call sits outside the If, so every number from 1 to 22 gets its money
                ' field, including 12, 15 and 18 after their extra handling.
                HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, No01_22)
            Next

            Dim ymdKijyunData As String
            For i As Integer = 1 To 3

                ' 明細データ 
                ymdKijyunData = String.Format("M{0}", i)
                HtsReportCommon.SetDateValue(report, sourceRow, ymdKijyunData & "_No01")
                HtsReportCommon.SetTextValue(report, sourceRow, ymdKijyunData & "_No02")
                HtsReportCommon.SetTextValue(report, sourceRow, ymdKijyunData & "_No03")
                HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, ymdKijyunData & "_No04")
            Next
            '合計項目
            HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, "M4_No04")

            ' This call runs last, after all row fields.
            HtsReportCommon.SetEtaxTekiyoNendo(report)

        End Sub

    End Class
End Namespace
