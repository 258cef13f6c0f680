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
    Public Class HtsC06Sono2xOcr12Edit
        Inherits EditBase

        ''' <summary>クラス名</summary>
        Private Const className = "HtsC06Sono2xOcr12Edit"


        ''' <summary>
        ''' Compared with the instance String.Equals, which is an exact ordinal match, so a value
        ''' such as "012" or " 12" does not select the row.
        ''' </summary>
        Private Const chibaCode As String = "12"

        ''' <summary>確定通知書抽出データ</summary>
        Private c06Sono2Data As HtsC06Sono2Data = New HtsC06Sono2Data

        Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
            ' Stays Nothing when info.Customize is Nothing. Every later use treats Nothing as the
            ' standard layout with no submission date printed.
            Dim customInfo As HtsReportDataHolderData
            ' reportName and className are passed through, unchanged, to whichever shared editor
            ' handles the row.
            Dim reportName As String = "HtsC06Sono2xOcr12"

            If Not IsNothing(info.Customize) Then
                ' CType raises InvalidCastException if Customize holds any type other than
                ' HtsReportDataHolderData.
                customInfo = CType(info.Customize, HtsReportDataHolderData)
            End If

            '帳票固有データのセット
            c06Sono2Data.Merge(info.Data.Tables("M_HtsC06Sono2"))

            ' Both editors are created once and reused for every row, but only one of them is
            ' called per row.
            Dim report2014 As New HtsC06Sono2Edit
            Dim reportOld As New HtsC06Sono2_OldEdit

            ' i is the zero-based position in M_HtsC06Sono2 and is handed unchanged to every
            ' data-setting call, so all writers address the same row. With zero rows no form is
            ' opened and only Dispose runs.
            For i As Integer = 0 To c06Sono2Data.M_HtsC06Sono2.Count - 1

                '税務署コード判定
                If c06Sono2Data.M_HtsC06Sono2(i).TodofukenCode.Equals(chibaCode) Then
                    ' Try/Finally makes FormClose run after each row's work even if a data-setting
                    ' call throws, so the exception leaves the engine without an open form.
                    Try

                        'フォームのオープン
                        If customInfo Is Nothing OrElse Not customInfo.YoshikiKbn Then
                            ' No custom info, or YoshikiKbn False, selects the _2 layout;
                            ' YoshikiKbn True selects _7.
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
                        EditDataSetC06Sono2Ocr12(i, report, info, customInfo)

                        '施行日の設定
                        '事業年度開始日が令和7年4月1日以降の場合
                        If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                            ' The cutoff compares UserContext.Komonsaki.FromJigyoNendo, which is
                            ' the same for every row, so all rows of one call take the same
                            ' editor. This runs after the Ocr-specific fields are written.
                            report2014.EditDataSetC06sono2(i, report, info, customInfo, reportName, className, UserContext)
                        Else
                            reportOld.EditDataSetC06sono2(i, report, info, customInfo, reportName, className, UserContext)
                        End If
                    Finally
                        'フォームのクローズ
                        report.FormClose()
                    End Try
                End If
            Next

            report2014 = Nothing
            reportOld = Nothing

            ' Releases the dataset that Merge filled for this call.
            c06Sono2Data.Dispose()
        End Sub

        ''' <summary>
        ''' 確定通知書（Ｃ０６－Sono2ーＯｃｒ千葉）データセット
        ''' </summary>
        ''' <param name="outputRow">帳票に出力する行番号(０オリジン)</param>
        ''' <param name="report">帳票情報クラス</param>
        ''' <param name="info">出力情報クラス</param>
        ''' <param name="customInfo">帳票固有情報クラス</param>
        ''' <remarks>確定通知書（Ｃ０６－Sono2ーＯｃｒ千葉）にデータをセットする</remarks>
        Private Sub EditDataSetC06Sono2Ocr12(ByVal outputRow As Integer, _
                                             ByVal report As EngineBase, _
                                             ByVal info As OutputInfoItem, _
                                             ByVal customInfo As HtsReportDataHolderData)

            Dim wrekiGengo As String = Nothing

            ' The office and corporate numbers are read through the N-prefixed properties rather
            ' than the raw columns.
            With c06Sono2Data.M_HtsC06Sono2(outputRow)

                report.Text("WA-C060-000-Z-ZIMUSYO", .NJimushoNumber)
                report.Text("HojinNumber", .NHojinNumber)
            End With

            If Not customInfo Is Nothing Then

                ' An empty or Nothing TeishutsuEra falls back to GetDefaultTeishutsuEra, so the
                ' era field is always written when custom info exists.
                wrekiGengo = If(Not String.IsNullOrEmpty(customInfo.TeishutsuEra), customInfo.TeishutsuEra, HtsReportCommon.GetDefaultTeishutsuEra())

                report.Text("WA-B000-000-TGG", wrekiGengo)
                ' A year of zero or below leaves the year field blank. Year 1 prints 元, the
                ' Japanese first-year-of-era form. Any other positive year goes through
                ' NRSetFormat with "##" and width 2, for example 7.
                If customInfo.TeishutsuYear > 0 Then
                    If customInfo.TeishutsuYear = 1 Then
                        report.Text("WA-B000-000-TYY", "元")
                    Else
                        report.Text("WA-B000-000-TYY", HtsReportCommon.NRSetFormat(customInfo.TeishutsuYear, "##", 2, False))
                    End If
                End If
                ' Month and day are written only when positive, so 0 means the field stays empty.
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
                    ' Full-width characters count 2 bytes in Shift_JIS, so a name of 12 full-width
                    ' characters (24 bytes) uses the normal field, and one of 13 (26 bytes) uses
                    ' the "-S" variant.
                    If Encoding.GetEncoding("Shift_JIS").GetByteCount(.TeishutsuKenzeiName) <= 24 Then
                        report.Text("Teishutsusaki", .TeishutsuKenzeiName)
                    Else
                        report.Text("Teishutsusaki-S", .TeishutsuKenzeiName)
                    End If
                Else
                    ' A null name writes NTeishutsuKenzeiName to the normal field with no length
                    ' check.
                    report.Text("Teishutsusaki", .NTeishutsuKenzeiName)
                End If
            End With
        End Sub

    End Class
End Namespace
