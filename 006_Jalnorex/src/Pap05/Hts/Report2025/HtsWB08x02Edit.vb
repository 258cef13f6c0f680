' Produces one page of form WORHT820 for each row of the M_HtsWB08x02 table. Unlike its siblings,
' it merges into a DataSet, walks Tables(0) by index, and sets layers only when the print type is
' LaserNormal. EditDataSet chooses line objects for No16 and No17 through SetStrikethroughObject.
' It then fills four detail blocks of 25 numbered fields each, picks the setter by field number,
' and ends with two totals.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library
Namespace Pap05.Hts.Report2025
    ''' <summary>
    ''' 報告書：WORHT820
    ''' </summary>
    Public Class HtsWB08x02Edit
        Inherits EditBase

        Private Const FormID = "WORHT820"

        ''' <summary>
        ''' レイヤー設定
        ''' </summary>
        Private Const Layer = "A,B,C"

        '原本データテーブル名
        Private Const SourceDataTableName = "M_HtsWB08x02"

        ''' <summary>
        ''' 報告書の出力編集を行う。
        ''' </summary>
        ''' <param name="report">レポートエンジン</param>
        ''' <param name="info">出力情報</param>
        Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
            ' The merged table becomes Tables(0) of this new DataSet, which the loop below
            ' indexes.
            Dim dataSet As DataSet = New DataSet()

            dataSet.Merge(info.Data.Tables(SourceDataTableName))
            For i As Integer = 0 To dataSet.Tables(0).Rows.Count - 1
                report.FormOpen(FormID)
                Try

                    ' LaserEsamu has an empty Case, so it and any print type not listed skip
                    ' LayerSet; only LaserNormal sets layers.
                    Select Case ReportCommonInfo.Instance.PrintSyurui
                        Case PrintSyurui.LaserEsamu
                        Case PrintSyurui.LaserNormal
                            report.LayerSet(Layer)
                    End Select
                    ' 位置調整を行う
                    PositionSetting(report, info)
                    EditDataSet(report, dataSet.Tables(0).Rows(i))
                Finally
                    ' FormClose in Finally keeps each FormOpen paired if filling throws.
                    report.FormClose()
                End Try
            Next
            dataSet.Dispose()
        End Sub

        ''' <summary>
        ''' データセットを行う。
        ''' </summary>
        ''' <param name="report">レポートエンジン</param>
        ''' <param name="sourceRow">原本データ行</param>
        Public Sub EditDataSet(ByVal report As EngineBase, ByVal sourceRow As DataRow)

            HtsReportCommon.SetKomonsakiInfo(report, UserContext)

            '№16
            Dim No16Dictionary As Dictionary(Of String, String())
            No16Dictionary = New Dictionary(Of String, String())
            No16Dictionary.Add("1", {"No16_9Line_O", "No16_9Line_U"})
            '字隠し時は字隠し枠
            No16Dictionary.Add("2", {"No16_15Line_O", "No16_15Line_U"})
            HtsReportCommon.SetStrikethroughObject(report, sourceRow, "No16", No16Dictionary)
            ' Clear lets the same dictionary be refilled for No17 without Add throwing on the keys
            ' "1" and "2" already present.
            No16Dictionary.Clear()
            '№17
            No16Dictionary.Add("1", {"No17_10Line_O", "No17_10Line_U"})
            '字隠し時は字隠し枠
            No16Dictionary.Add("2", {"No17_14_13Line_O", "No17_14_13Line_U"})
            HtsReportCommon.SetStrikethroughObject(report, sourceRow, "No17", No16Dictionary)
            No16Dictionary = Nothing

            '明細1～4
            For i As Integer = 1 To 4
                For j As Integer = 1 To 25
                    Dim ymdKijyunData As String
                    ' i = 2, j = 9 gives "M2_No09"; each j from 1 to 25 falls into exactly one
                    ' branch below.
                    ymdKijyunData = String.Format("M{0}_No{1:D2}", i, j)
                    If ({1, 2, 3, 4, 8}.Contains(j)) Then
                        '名称・所在地
                        HtsReportCommon.SetTextValue(report, sourceRow, ymdKijyunData)
                    ElseIf ({7}.Contains(j)) Then
                        '契約年月日
                        HtsReportCommon.SetDateValue(report, sourceRow, ymdKijyunData)
                    ElseIf ({9, 10, 13, 14, 15, 16, 17}.Contains(j)) Then
                        '金額＋単位
                        HtsReportCommon.SetNumericValue(report, sourceRow, ymdKijyunData & "_Over", "#,###,###,##0.00")
                        ' Each such field is split into three columns: _Over with format
                        ' "#,###,###,##0.00", this _Over_Tani text, and _Under as money.
                        HtsReportCommon.SetTextValue(report, sourceRow, ymdKijyunData & "_Over_Tani")
                        HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, ymdKijyunData & "_Under")
                    ElseIf ({11, 12}.Contains(j)) Then
                        'あり・なし
                        For Each AriNasi As String In New String() {"_Ari", "_Nashi"}
                            Dim fuman As String
                            fuman = ymdKijyunData & AriNasi
                            ' For j = 11 or 12, the column named like the object (for example
                            ' M1_No11_Ari) is read as a Boolean and sets that object's visibility,
                            ' so both the _Ari and _Nashi columns must exist in the row.
                            report.Visible(fuman, NullReplace.NBool(sourceRow(fuman)))
                        Next
                    ElseIf ({5, 6}.Contains(j)) Then
                        '数量
                        HtsReportCommon.SetNumericValue(report, sourceRow, ymdKijyunData, "##0.000")
                    Else '18,19,20,21,22,23,24,25
                        HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, ymdKijyunData)
                    End If
                Next
            Next

            Dim ymdKijyunData2 As String
            '№26～27
            For i As Integer = 26 To 27
                ' No26 and No27 are single totals outside the four detail blocks.
                ymdKijyunData2 = String.Format("No{0:D2}", i)
                '合計額
                HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, ymdKijyunData2)
            Next

            ' This call runs last, once per form.
            HtsReportCommon.SetEtaxTekiyoNendo(report)

        End Sub

    End Class

End Namespace
