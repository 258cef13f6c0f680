' Produces one page of form WORHT920 for each row of the M_HtsWB09x02 table. Each row goes through
' the same open, layer, position, fill and close sequence as the sibling editors. EditDataSet sets
' No01 to No03 directly, then walks the numbers 4 to 51. For each number, the private IsRange
' check picks which suffixed columns to fill and whether to add a _Kubun text. No06 also goes
' through SetStrikethroughObject.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library
Namespace Pap05.Hts.Report2025
    ''' <summary>
    ''' 報告書：WORHT920
    ''' </summary>
    Public Class HtsWB09x02Edit
        Inherits EditBase

        Private Const FormID = "WORHT920"

        ''' <summary>
        ''' レイヤー設定
        ''' </summary>
        Private Const Layer = "A,B,C"

        '原本データテーブル名
        Private Const SourceDataTableName = "M_HtsWB09x02"

        ''' <summary>
        ''' 報告書の出力編集を行う。
        ''' </summary>
        ''' <param name="report">レポートエンジン</param>
        ''' <param name="info">出力情報</param>
        Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
            Dim dataSet As DataTable
            dataSet = New DataTable
            ' An empty source table yields no form.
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
                    ' FormClose in Finally keeps FormOpen paired when filling throws.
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
            '番号
            HtsReportCommon.SetTextValue(report, sourceRow, "No01")
            '受贈配の決議のあった日(FROM)
            HtsReportCommon.SetDateValue(report, sourceRow, "No02_From")
            '受贈配の決議のあった日(TO)
            HtsReportCommon.SetDateValue(report, sourceRow, "No02_To")
            '郵便番号（〒　　　－　　　　）
            HtsReportCommon.SetDateValue(report, sourceRow, "No03")
            For i As Integer = 4 To 51
                Dim No04_15 As String
                ' i = 9 gives "No09"; the branches below split 4 to 51 into disjoint ranges, so
                ' each number is handled once.
                No04_15 = String.Format("No{0:D2}", i)
                If IsRange(4, 5, i) OrElse
                    (IsRange(7, 17, i)) Then
                    'No04_05,No07～17
                    HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, No04_15)
                ElseIf (6 = i) Then
                    '取引先欄が行数 令和2年度改正
                    Dim No06Dictionary As Dictionary(Of String, String())
                    No06Dictionary = New Dictionary(Of String, String())
                    ' Flag "1" maps to No06_4_5Line_O/U and flag "2" maps to No06_4Line_O/U; the
                    ' map is passed with the base name "No06".
                    No06Dictionary.Add("1", {No04_15 & "_4_5Line_O", No04_15 & "_4_5Line_U"})
                    No06Dictionary.Add("2", {No04_15 & "_4Line_O", No04_15 & "_4Line_U"})
                    HtsReportCommon.SetStrikethroughObject(report, sourceRow, No04_15, No06Dictionary)
                    No06Dictionary = Nothing
                    'No06
                    HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, No04_15)
                ElseIf (IsRange(18, 34, i)) Then
                    '法人税差引所得計算に関する明細書等を添付していません
                    If (IsRange(21, 24, i) OrElse
                        IsRange(28, 30, i)) Then
                        ' Only 21 to 24 and 28 to 30 in this range get a _Kubun text field.
                        HtsReportCommon.SetTextValue(report, sourceRow, No04_15 & "_Kubun")
                    End If

                    ' 20 and 27 have only a _1 column; every other number from 18 to 34 has both
                    ' _1 and _2.
                    If ({20, 27}.Contains(i)) Then
                        'No20
                        HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, No04_15 & "_1")
                    Else
                        HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, No04_15 & "_1")
                        HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, No04_15 & "_2")
                    End If
                ElseIf (IsRange(35, 51, i)) Then
                    ' Numbers 39 to 42 also get a _Kubun text.
                    If (IsRange(39, 42, i)) Then
                        HtsReportCommon.SetTextValue(report, sourceRow, No04_15 & "_Kubun")
                    End If

                    '35～51番目
                    Dim suffix() As String = {"_1", "_2", "_3", "_4"}
                    ' The default is four columns, _1 to _4; 44 skips _2 (giving No44_1, No44_3
                    ' and No44_4), and 51 keeps only _1 and _4.
                    If (44 = i) Then
                        suffix = {"_1", "_3", "_4"}
                    ElseIf (51 = i) Then
                        suffix = {"_1", "_4"}
                    End If
                    For Each s As String In suffix
                        Dim No04_15_X As String
                        No04_15_X = No04_15 & s
                        HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, No04_15_X)
                    Next
                End If
            Next

            ' This call runs once, after all numbered fields.
            HtsReportCommon.SetEtaxTekiyoNendo(report)

        End Sub

        ''' <summary>
        ''' 範囲にあるか否か返す
        ''' </summary>
        Private Function IsRange(lower As Integer, upper As Integer,
                                 actual As Integer) As Boolean
            ' Both bounds are inclusive: IsRange(4, 5, 5) is True, and any lower bound greater
            ' than the upper gives False.
            Dim rtn As Boolean = False
            If (lower <= actual AndAlso
                actual <= upper) Then
                rtn = True
            End If

            Return rtn
        End Function

    End Class
End Namespace
