Option Explicit On

Imports System.Text
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Report.Engine.PrintOverlap
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway


Namespace Pap05.Hts.Report2025
    ''' <summary>
    ''' 確定通知書
    ''' </summary>
    Public Class HtsC06Sono2xOcr13Edit
        Inherits EditBase

        ''' <summary>クラス名</summary>
        Private Const ClassName = "HtsC06Sono2xOcr13Edit"

        Private Const TokyoCode As String = "13"


        ''' <summary>確定通知書抽出データ</summary>
        Private c06Sono2Data As HtsC06Sono2Data = New HtsC06Sono2Data

        Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
            ' Remains Nothing when info.Customize is Nothing, which selects the _2 layout and
            ' skips the submission date block.
            Dim customInfo As HtsReportDataHolderData
            Dim reportName As String = "HtsC06Sono2xOcr13"

            If Not IsNothing(info.Customize) Then
                customInfo = CType(info.Customize, HtsReportDataHolderData)
            End If

            '帳票固有データのセット
            c06Sono2Data.Merge(info.Data.Tables("M_HtsC06Sono2"))

            ' Created once and reused for every matching row; only one of them runs per row.
            Dim report2014 As New HtsC06Sono2Edit
            Dim reportOld As New HtsC06Sono2_OldEdit

            ' i is the zero-based row position and is shared by EditDataSetC06Sono2Ocr13 and the
            ' shared editor, so both write the same row. An empty table opens no form.
            For i As Integer = 0 To c06Sono2Data.M_HtsC06Sono2.Count() - 1

                '税務署コード判定
                If c06Sono2Data.M_HtsC06Sono2(i).TodofukenCode.Equals(TokyoCode) Then
                    ' Finally closes the form opened for this row even when a later step throws.
                    Try
                        'フォームのオープン
                        If customInfo Is Nothing OrElse Not customInfo.YoshikiKbn Then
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
                        EditDataSetC06Sono2Ocr13(i, report, info, customInfo)

                        '施行日の設定
                        '事業年度開始日が令和7年4月1日以降の場合
                        If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                            ' FromJigyoNendo comes from UserContext, not from the row, so every
                            ' row of one call goes to the same editor.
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
        ''' 確定通知書（Ｃ０６－Sono2ー東京）にデータをセットする
        ''' </summary>
        ''' <param name="report">帳票情報クラス</param>
        ''' <param name="info">出力情報クラス</param>
        ''' <param name="customInfo">帳票固有情報クラス</param>
        Private Sub EditDataSetC06Sono2Ocr13(ByVal outputRow As Integer, _
                                         ByVal report As EngineBase, _
                                         ByVal info As OutputInfoItem, _
                                         ByVal customInfo As HtsReportDataHolderData)

            ' Holds the destination name after the fixed text is removed.
            Dim strWk As String = Nothing
            Dim wrekiGengo As String = Nothing
            With c06Sono2Data.M_HtsC06Sono2(outputRow)

                ' The office number is cut by Strings.MidB from position 1 with length 2 before
                ' printing, while the corporate number and declaration kind use their N-prefixed
                ' properties unchanged.
                report.Text("WA-C060-000-Z-ZIMUSYO", Strings.MidB(.JimushoNumber, 1, 2))
                report.Text("WA-C060-000-Z-HOZIN-BAN", .NHojinNumber)

                report.Text("WA-C060-000-Z-SHINKOKU", .NShinokuKbn)

            End With

            If Not customInfo Is Nothing Then

                ' An empty or Nothing era is replaced by GetDefaultTeishutsuEra.
                wrekiGengo = If(Not String.IsNullOrEmpty(customInfo.TeishutsuEra), customInfo.TeishutsuEra, HtsReportCommon.GetDefaultTeishutsuEra())

                report.Text("WA-B000-000-TGG", wrekiGengo)
                ' Year 1 prints 元. Other positive years are formatted to width 2, and a year of
                ' zero or below leaves the field blank.
                If customInfo.TeishutsuYear > 0 Then
                    If customInfo.TeishutsuYear = 1 Then
                        report.Text("WA-B000-000-TYY", "元")
                    Else
                        report.Text("WA-B000-000-TYY", HtsReportCommon.NRSetFormat(customInfo.TeishutsuYear, "##", 2, False))
                    End If
                End If
                ' Zero or negative month and day values leave their fields empty.
                If customInfo.TeishutsuMonth > 0 Then
                    report.Text("WA-B000-000-TMM", HtsReportCommon.NRSetFormat(customInfo.TeishutsuMonth, "##", 2, False))
                End If
                If customInfo.TeishutsuDay > 0 Then
                    report.Text("WA-B000-000-TDD", HtsReportCommon.NRSetFormat(customInfo.TeishutsuDay, "##", 2, False))
                End If
            End If

            ' Each run writes at most one destination pair: pair 1 for color Ok, pair 2 for color
            ' Honnin or Shinseisho, and pair 3 for every monochrome kind. A color run with any
            ' other ReportSyurui writes none.
            If info.ReportSyurui = ReportSyurui.Ok AndAlso ReportCommonInfo.Instance.Color Then
                report.Text("Teishutsusaki1-1", "東京都")
                ' With maxLen 12 the 18-byte text is split after its sixth character, giving
                ' "都税事務所長" and "支庁長" on two lines.
                report.Text("Teishutsusaki1-2", strCrLfEdit("都税事務所長支庁長", 12))
            End If
            If info.ReportSyurui = ReportSyurui.Honnin OrElse info.ReportSyurui = ReportSyurui.Shinseisho Then
                If ReportCommonInfo.Instance.Color Then
                    report.Text("Teishutsusaki2-1", "東京都")
                    report.Text("Teishutsusaki2-2", strCrLfEdit("都税事務所長支庁長", 12))
                End If
            End If
            If Not ReportCommonInfo.Instance.Color Then
                report.Text("Teishutsusaki3-1", "東京都")
                report.Text("Teishutsusaki3-2", strCrLfEdit("都税事務所長支庁長", 12))
            End If

            '2段抹消対応
            With c06Sono2Data.M_HtsC06Sono2(outputRow)
                ' Every occurrence of the three fixed strings is removed, in this order, leaving
                ' only the remaining part of the name. A name made only of those strings becomes
                ' empty and goes to the normal field.
                If Not (.IsTeishutsuKenzeiNameNull) Then
                    ' The stripped text comes from the N-prefixed property, not the raw column
                    ' that the null check tests.
                    strWk = CStr(.NTeishutsuKenzeiName)
                    strWk = strWk.Replace("東京都", "")
                    strWk = strWk.Replace("都税事務所長", "")
                    strWk = strWk.Replace("支庁長", "")

                    ' After stripping, up to 5 full-width characters (10 bytes) use TK-MEI, and 6
                    ' or more (12+ bytes) use TK-MEI-S.
                    If Encoding.GetEncoding("Shift_JIS").GetByteCount(strWk) <= 10 Then
                        report.Text("WA-C000-000-TK-MEI", strWk)
                    Else
                        report.Text("WA-C000-000-TK-MEI-S", strWk)
                    End If
                Else
                    ' A null name is written without stripping or a length check.
                    report.Text("WA-C000-000-TK-MEI", .NTeishutsuKenzeiName)
                End If
            End With
        End Sub

        ''' <summary>
        ''' Inserts at most one CRLF so that the first line holds no more than maxLen Shift_JIS
        ''' bytes; the text after the break is not limited.
        ''' </summary>
        Private Function strCrLfEdit(ByVal str As String, ByVal maxLen As Integer) As String
            Dim curLen As Integer

            ' Existing CRLFs are removed first, so earlier breaks neither count toward the byte
            ' total nor stay in the result.
            str = str.Replace(vbCrLf, "")

            curLen = 0
            Dim maxPoint As Integer = Nothing
            Dim maxString As String = Nothing
            Dim eSjis As Encoding = Encoding.GetEncoding("Shift_JIS")
            For i As Integer = 1 To Len(str)
                ' Each character's own Shift_JIS byte count is added, so a full-width character
                ' adds 2 and a half-width one adds 1.
                curLen = curLen + eSjis.GetBytes(Mid$(str, i, 1)).Length
                If curLen > maxLen Then
                    ' maxPoint is the count of characters before the one that overflowed. For
                    ' example, with twelve 1-byte characters followed by a 2-byte one and maxLen
                    ' 12, the thirteenth makes 14, so the break falls after the twelfth.
                    maxPoint = i - 1
                    maxString = Mid(str, 1, maxPoint) & vbCrLf & Mid(str, maxPoint + 1, Len(str) - maxPoint)
                    Exit For
                End If
            Next

            ' maxString stays Nothing when no character pushes the total past maxLen, including
            ' for an empty string where the loop never runs; the CRLF-stripped input is then
            ' returned.
            If Not maxString Is Nothing Then
                Return maxString
            Else
                Return str
            End If
        End Function

    End Class
End Namespace
