Option Explicit On

Imports System.Text
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Report.Engine.PrintOverlap
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025


Namespace Pap05.Hts.Report2025
    ''' <summary>
    ''' 確定通知書
    ''' </summary>
    Public Class HtsC06Sono2xOcr27Edit
        Inherits EditBase

        ''' <summary>クラス名</summary>
        Private Const ClassName = "HtsC06Sono2xOcr27Edit"

        ''' <summary>
        ''' Matched with ordinal String.Equals, so only this exact text selects a row.
        ''' </summary>
        Private Const OsakaCode As String = "27"

        ''' <summary>確定通知書抽出データ</summary>
        Private c06Sono2Data As HtsC06Sono2Data = New HtsC06Sono2Data

        Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
            ' Nothing when info.Customize is Nothing; the date block in EditDataSetC06Sono2Ocr27
            ' is then skipped.
            Dim customInfo As HtsReportDataHolderData
            Dim reportName As String = "HtsC06Sono2xOcr27"

            If Not IsNothing(info.Customize) Then
                ' Raises InvalidCastException if Customize is not an HtsReportDataHolderData.
                customInfo = CType(info.Customize, HtsReportDataHolderData)
            End If

            '帳票固有データのセット
            c06Sono2Data.Merge(info.Data.Tables("M_HtsC06Sono2"))

            ' Both editors are built once per call, and the date check decides which one handles
            ' each row.
            Dim report2014 As New HtsC06Sono2Edit
            Dim reportOld As New HtsC06Sono2_OldEdit

            ' The zero-based index goes unchanged to both data-setting calls, so they write the
            ' same row. An empty table produces no form.
            For i As Integer = 0 To c06Sono2Data.M_HtsC06Sono2.Count() - 1

                '税務署コード判定
                If c06Sono2Data.M_HtsC06Sono2(i).TodofukenCode.Equals(OsakaCode) Then
                    ' FormClose in Finally pairs with this row's FormOpen even when a data step
                    ' throws.
                    Try
                        'フォームのオープン
                        If customInfo Is Nothing OrElse Not customInfo.YoshikiKbn Then
                            ' The _7 layout is used only when custom info exists and YoshikiKbn is
                            ' True.
                            report.FormOpen("HTC6B000Sono2_2", False)
                        Else
                            report.FormOpen("HTC6B000Sono2_7", False)
                        End If

                        'レイヤー設定
                        If ReportCommonInfo.Instance.Color Then
                            Select Case info.ReportSyurui
                                Case ReportSyurui.Ok
                                    report.LayerSet("A,B,C,I")
                                Case ReportSyurui.Honnin
                                    report.LayerSet("A,D,I")
                                Case ReportSyurui.Shinseisho
                                    report.LayerSet("A,E,I")
                            End Select
                        Else
                            Select Case info.ReportSyurui
                                Case ReportSyurui.Ok
                                    report.LayerSet("A,C,F,I")
                                Case ReportSyurui.Honnin
                                    report.LayerSet("A,G,I")
                                Case ReportSyurui.Shinseisho
                                    report.LayerSet("A,H,I")
                            End Select
                        End If

                        '位置設定
                        PositionSetting(report, info)

                        'データセット
                        EditDataSetC06Sono2Ocr27(i, report, info, customInfo)

                        '施行日の設定
                        '事業年度開始日が令和7年4月1日以降の場合
                        If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                            ' The cutoff reads the client's fiscal-year start, not row data, so
                            ' one call always uses a single editor for all rows.
                            report2014.EditDataSetC06sono2(i, report, info, customInfo, reportName, ClassName, UserContext)
                        Else
                            reportOld.EditDataSetC06sono2(i, report, info, customInfo, reportName, ClassName, UserContext)
                        End If
                    Finally
                        'フォームのクローズ
                        report.FormClose()
                    End Try
                End If
            Next

            report2014 = Nothing
            reportOld = Nothing

            '確定通知書抽出データ終了処理
            c06Sono2Data.Dispose()
        End Sub

        ''' <summary>
        ''' 確定通知書（Ｃ０６－Sono2大阪）にデータをセットする
        ''' </summary>
        ''' <param name="report">帳票情報クラス</param>
        ''' <param name="info">出力情報クラス</param>
        ''' <param name="customInfo">帳票固有情報クラス</param>
        Private Sub EditDataSetC06Sono2Ocr27(ByVal outputRow As Integer, _
                                         ByVal report As EngineBase, _
                                         ByVal info As OutputInfoItem, _
                                         ByVal customInfo As HtsReportDataHolderData)

            Dim wrekiGengo As String = Nothing
            With c06Sono2Data.M_HtsC06Sono2(outputRow)

                ' Both numbers come from N-prefixed properties and are written for every matching
                ' row.
                report.Text("WA-C060-000-Z-ZIMUSYO", .NJimushoNumber)
                report.Text("HojinNumber", .NHojinNumber)
            End With

            If Not customInfo Is Nothing Then

                ' Falls back to GetDefaultTeishutsuEra when TeishutsuEra is empty or Nothing.
                wrekiGengo = If(Not String.IsNullOrEmpty(customInfo.TeishutsuEra), customInfo.TeishutsuEra, HtsReportCommon.GetDefaultTeishutsuEra())

                report.Text("WA-B000-000-TGG", wrekiGengo)
                ' A year of 1 prints 元, other positive years are formatted to width 2, and zero or
                ' below prints nothing.
                If customInfo.TeishutsuYear > 0 Then
                    If customInfo.TeishutsuYear = 1 Then
                        report.Text("WA-B000-000-TYY", "元")
                    Else
                        report.Text("WA-B000-000-TYY", HtsReportCommon.NRSetFormat(customInfo.TeishutsuYear, "##", 2, False))
                    End If
                End If
                ' Month and day print only when above zero.
                If customInfo.TeishutsuMonth > 0 Then
                    report.Text("WA-B000-000-TMM", HtsReportCommon.NRSetFormat(customInfo.TeishutsuMonth, "##", 2, False))
                End If
                If customInfo.TeishutsuDay > 0 Then
                    report.Text("WA-B000-000-TDD", HtsReportCommon.NRSetFormat(customInfo.TeishutsuDay, "##", 2, False))
                End If
            End If

            '2段抹消対応
            With c06Sono2Data.M_HtsC06Sono2(outputRow)
                If Not (.IsTeishutsuKenzeiNameNull) Then
                    ' 24 Shift_JIS bytes is 12 full-width characters. A 12-character name stays in
                    ' Teishutsusaki, and a 13-character one (26 bytes) goes to Teishutsusaki-S.
                    If Encoding.GetEncoding("Shift_JIS").GetByteCount(.TeishutsuKenzeiName) <= 24 Then
                        report.Text("Teishutsusaki", .TeishutsuKenzeiName)
                    Else
                        report.Text("Teishutsusaki-S", .TeishutsuKenzeiName)
                    End If
                Else
                    ' When the name column is null, NTeishutsuKenzeiName goes to the normal field
                    ' without measuring its length.
                    report.Text("Teishutsusaki", .NTeishutsuKenzeiName)
                End If
            End With
        End Sub

    End Class
End Namespace
