' Produces one page of form WORHT652 for each row of the M_HtsWB06x05x02 table in the output data.
' OutputEdit copies that table into a new DataTable. For each row it opens the form, sets layers,
' calls PositionSetting from EditBase and hands the row to EditDataSet, and it closes the form
' even if a step throws. EditDataSet builds column names from loop counters and passes each one to
' the HtsReportCommon setter for that field's kind, so every built name must exist as a column in
' the row. One flag column decides which of two pairs of line objects is shown.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library
Namespace Pap05.Hts.Report2025

    ''' <summary>
    ''' 報告書：WORHT652
    ''' </summary>
    Public Class HtsWB06x05x02Edit
        Inherits EditBase

        ''' <summary>
        ''' FormID is passed to report.FormOpen once per row, so each row yields its own instance of
        ''' this form.
        ''' </summary>
        Private Const FormID = "WORHT652"

        ''' <summary>
        ''' レイヤー設定
        ''' </summary>
        Private Const Layer = "A,B,C"

        '原本データテーブル名
        Private Const SourceDataTableName = "M_HtsWB06x05x02"

        ''' <summary>
        ''' 報告書の出力編集を行う。
        ''' </summary>
        ''' <param name="report">レポートエンジン</param>
        ''' <param name="info">出力情報</param>
        Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
            Dim dataSet As DataTable
            dataSet = New DataTable
            ' Merging into a new DataTable lets the loop run over this local table; if the source
            ' table has no rows, no form is opened at all.
            dataSet.Merge(info.Data.Tables(SourceDataTableName))

            For Each row As DataRow In dataSet.Rows
                report.FormOpen(FormID)

                Try
                    ' For each opened form the order is fixed: layers first, then position
                    ' adjustment, then the row data.
                    report.LayerSet(Layer)
                    ' 位置調整を行う
                    PositionSetting(report, info)

                    ' データセット用メソッドを呼び出す
                    EditDataSet(report, row)
                Finally
                    ' Running FormClose in Finally keeps each FormOpen paired; an exception still
                    ' leaves the loop, and the Dispose call below is then not reached.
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

            ' Header data from UserContext, inherited from EditBase, is written before any row
            ' field.
            HtsReportCommon.SetKomonsakiInfo(report, UserContext)
            Dim ymdKijyunData As String

            'No.1～5
            For i As Integer = 1 To 5
                ' D2 pads to two digits: i = 3 gives "No03", so the fields are No03_01, No03_02
                ' and No03_03.
                ymdKijyunData = String.Format("No{0:D2}", i)
                HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, ymdKijyunData & "_01")
                HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, ymdKijyunData & "_02")
                HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, ymdKijyunData & "_03")
            Next

            'No.6～8
            For i As Integer = 6 To 8
                ' No padding here: i = 6 gives "No6", not "No06", so these columns carry
                ' single-digit names.
                ymdKijyunData = String.Format("No{0}", i)
                HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, ymdKijyunData)
            Next

            Dim BunkatuM As String
            For i As Integer = 1 To 5
                ' Five detail groups run from Kobetsu_M1 to Kobetsu_M5. For i = 2 the fields run
                ' from Kobetsu_M2_meigara to Kobetsu_M2_No14, with No11 and No12 given format "#0"
                ' and No13 given "0.000".
                BunkatuM = String.Format("Kobetsu_M{0}", i)

                'No.9～14
                HtsReportCommon.SetTextValue(report, sourceRow, BunkatuM & "_meigara")
                HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, BunkatuM & "_No09")
                HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, BunkatuM & "_No10")
                HtsReportCommon.SetNumericValue(report, sourceRow, BunkatuM & "_No11", "#0")
                HtsReportCommon.SetNumericValue(report, sourceRow, BunkatuM & "_No12", "#0")
                HtsReportCommon.SetNumericValue(report, sourceRow, BunkatuM & "_No13", "0.000")
                HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, BunkatuM & "_No14")
            Next

            '取引先欄において行数表示OX機能が追加されたことに
            '伴いNo19は打ち消し線表示されます。
            Dim alOLine() As String = New String() {"No19_12Line_O", "No19_12Line_U"}
            Dim alULine() As String = New String() {"No19_2Line_O", "No19_2Line_U"}

            ' The flag is read through NullReplace.NStr and compared as text: "1" shows the
            ' No19_12Line pair and hides No19_2Line, and "2" does the reverse.
            Select Case (NullReplace.NStr(sourceRow.Item("Kanben_No19_bumbo")))
                Case "1"
                    HtsReportCommon.ShowObject(report, alOLine)
                    HtsReportCommon.HideObject(report, alULine)
                Case "2"
                    HtsReportCommon.HideObject(report, alOLine)
                    HtsReportCommon.ShowObject(report, alULine)
                ' Any other value hides all four line objects.
                Case Else
                    HtsReportCommon.HideObject(report, alOLine)
                    HtsReportCommon.HideObject(report, alULine)
            End Select

            'No15～21 ※字隠し制御
            Dim KanbenM As String
            For i As Integer = 1 To 5
                ' Kanben_M1 to Kanben_M5 follow the same five-group pattern: No15 to No19 use the
                ' grouped integer format "###,###,##0", No20 uses three decimals and No21 is
                ' money.
                KanbenM = String.Format("Kanben_M{0}", i)

                HtsReportCommon.SetTextValue(report, sourceRow, KanbenM & "_meigara")
                HtsReportCommon.SetNumericValue(report, sourceRow, KanbenM & "_No15", "###,###,##0")
                HtsReportCommon.SetNumericValue(report, sourceRow, KanbenM & "_No16", "###,###,##0")
                HtsReportCommon.SetNumericValue(report, sourceRow, KanbenM & "_No17", "###,###,##0")
                HtsReportCommon.SetNumericValue(report, sourceRow, KanbenM & "_No18", "###,###,##0")
                HtsReportCommon.SetNumericValue(report, sourceRow, KanbenM & "_No19", "###,###,##0")
                HtsReportCommon.SetNumericValue(report, sourceRow, KanbenM & "_No20", "0.000")
                HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, KanbenM & "_No21")
            Next


            'No22～23
            Dim SonotaM As String
            For i As Integer = 1 To 5
                ' Sonota_M1 to Sonota_M5 each get three text fields, one date field (ShiharaiYMD)
                ' and the money fields No22 and No23.
                SonotaM = String.Format("Sonota_M{0}", i)

                HtsReportCommon.SetTextValue(report, sourceRow, SonotaM & "_HojinName")
                HtsReportCommon.SetTextValue(report, sourceRow, SonotaM & "_Address")
                HtsReportCommon.SetDateValue(report, sourceRow, SonotaM & "_ShiharaiYMD")
                HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, SonotaM & "_No22")
                HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, SonotaM & "_No23")
                HtsReportCommon.SetTextValue(report, sourceRow, SonotaM & "_Sanko")
            Next

            '合計
            HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, "Sonota_Kei_No22")
            ' The totals Sonota_Kei_No22 and Sonota_Kei_No23 are read straight from the row, not
            ' summed from the five groups here.
            HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, "Sonota_Kei_No23")

            ' SetEtaxTekiyoNendo takes only the report, not the row, and runs after all row
            ' fields.
            HtsReportCommon.SetEtaxTekiyoNendo(report)

        End Sub

    End Class
End Namespace
