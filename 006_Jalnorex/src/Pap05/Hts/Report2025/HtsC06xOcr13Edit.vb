Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Namespace Pap05.Hts.Report2025

#Region ""

    <ClassVersionAttribute("11.4.1")> _
    Public Class HtsC06xOcr13Edit
        Inherits Framework.Report.Engine.EditBase
        ''' <summary>
        ''' Key for the PrintUmu lookups, and passed with classNameOcr to the shared editors.
        ''' </summary>
        Const ClassName As String = "HtsC06xOcr13Edit"
        Const TokyoCode As String = "13"

        ''' <summary>
        ''' Lives for one OutputEdit call: created there, filled by EditDataSet, read by row index,
        ''' then disposed.
        ''' </summary>
        Dim c06Data As HtsC06Data

#Region "Private変数"
        ''' <summary>
        ''' 事務所
        ''' </summary>
        ''' <remarks></remarks>
        Private jigyosho As Boolean = True

        ''' <summary>
        ''' 法人番号
        ''' </summary>
        ''' <remarks></remarks>
        Private hojinBan As Boolean = True

        ''' <summary>
        ''' 申告区分
        ''' </summary>
        ''' <remarks></remarks>
        Private shinkokuKbn As Boolean = True

        ''' <summary>
        ''' 提出先
        ''' </summary>
        ''' <remarks></remarks>
        Private teishutsusaki As Boolean = True

#End Region

        ''' <summary>
        ''' Rebuilt on every EditDataSet call and left with at least one row.
        ''' </summary>
        Private m_ChihoBasicData As HtsChihoBasicInfoData = Nothing

        Public Overrides Sub OutputEdit(ByVal Report As Framework.Report.Engine.EngineBase, ByVal info As OutputInfoItem)

            Dim customInfo As HtsReportDataHolderData

            ' Without Customize, customInfo stays Nothing. Form choice then follows the YoshikiKbn
            ' False branch and the date items are skipped.
            If (IsNothing(info.Customize) = False) Then
                customInfo = CType(info.Customize, HtsReportDataHolderData)
            End If

            Dim printItemTargets As ArrayList = New ArrayList
            Dim printkomokuSet As FwkPrintItemSettingLogicGW = New FwkPrintItemSettingLogicGW
            Dim classNameOcr As String = "HtsC06xOcr13"
            printItemTargets.Add(classNameOcr)
            '印字項目設定テーブル取得データを取得する
            Dim printKomokuResultDataSet As PrintItemSettingResultData = printkomokuSet.GetPrintItemSetting(UserContext, printItemTargets)

            ' Has to be created before EditDataSet, which merges into it.
            Me.c06Data = New HtsC06Data

            'データセットをマージする
            EditDataSet(Report, info, printKomokuResultDataSet)

            Dim hc06 As HtsC06Edit
            hc06 = New HtsC06Edit()

            Dim hc06Old As HtsC06_OldEdit
            hc06Old = New HtsC06_OldEdit()

            ' Runs at least once, since EditDataSet adds a placeholder with code "00" to an empty
            ' table. That row fails the TokyoCode test, so empty input prints no page.
            For rowCnt As Integer = 0 To Me.c06Data.M_HtsC06.Count - 1
                If Me.c06Data.M_HtsC06(rowCnt).TodofukenCode.Equals(TokyoCode) Then

                    Try
                        Select Case ReportCommonInfo.Instance.PrintSyurui
                            Case Framework.Report.Engine.PrintSyurui.Ocr
                                ' For OCR output, the form follows YoshikiKbn and the layers are
                                ' always A and I.
                                If customInfo Is Nothing OrElse customInfo.YoshikiKbn = False Then
                                    Report.FormOpen("HTC6A000_4", False)
                                Else
                                    Report.FormOpen("HTC6A000_7", False)
                                End If

                                Report.LayerSet("A,I")
                            Case Framework.Report.Engine.PrintSyurui.Hyouji
                                If customInfo Is Nothing OrElse customInfo.YoshikiKbn = False Then
                                    Report.FormOpen("HTC6B000_6", False)
                                Else
                                    Report.FormOpen("HTC6B000_7", False)
                                End If

                                ' Display output in colour sets no layer for Ikankaisyuu,
                                ' Houkokusyo or unlisted kinds; in monochrome, only teishutu,
                                ' Ukeireko and hikae get layers.
                                If ReportCommonInfo.Instance.Color = True Then
                                    Select Case info.ReportSyurui
                                        Case ReportSyurui.teishutu
                                            Report.LayerSet("A,B,C,I")
                                        Case ReportSyurui.Ukeireko
                                            Report.LayerSet("A,D,I")
                                        Case ReportSyurui.Ikankaisyuu
                                        Case ReportSyurui.Houkokusyo

                                        Case ReportSyurui.hikae
                                            Report.LayerSet("A,E,I")

                                    End Select
                                Else
                                    Select Case info.ReportSyurui
                                        Case ReportSyurui.teishutu
                                            Report.LayerSet("A,C,F,I")
                                        Case ReportSyurui.Ukeireko
                                            Report.LayerSet("A,G,I")
                                        Case ReportSyurui.hikae
                                            Report.LayerSet("A,H,I")

                                    End Select
                                End If

                        End Select

                        '座標を設定する
                        PositionSetting(Report, info)

                        'データセットから帳票へ設定する情報を編集する
                        EditDataSetC06Ocr13(rowCnt, Report, info, customInfo)

                        ' A FromJigyoNendo on or after the fixed cutoff uses HtsC06Edit, and
                        ' earlier ones use HtsC06_OldEdit. Both receive rowCnt and the two class
                        ' names.
                        If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then

                            hc06.EditDataSetC06(rowCnt, Report, info, customInfo, classNameOcr, ClassName, UserContext)
                        Else
                            hc06Old.EditDataSetC06(rowCnt, Report, info, customInfo, classNameOcr, ClassName, UserContext)
                        End If

                    Finally
                        ' Closes the form even if editing throws, so each row's FormOpen is
                        ' matched by a close before the next row.
                        Report.FormClose()
                    End Try

                End If
            Next

            hc06 = Nothing
            hc06Old = Nothing

            Me.c06Data.Dispose()


        End Sub

        ''' <summary>
        ''' Sets the print flags and fills c06Data and m_ChihoBasicData from info.Data. The flags
        ''' must be settled before EditDataSetC06Ocr13 reads them.
        ''' </summary>
        Private Sub EditDataSet(ByVal Report As Framework.Report.Engine.EngineBase, ByVal info As OutputInfoItem, ByVal printItemResult As PrintItemSettingResultData)

            Dim ocrFlg As Boolean = False
            ' Becomes False for hikae and Ikankaisyuu, and is passed unchanged to every PrintUmu
            ' call.
            Dim bunhanFlg As Boolean = True
            Dim customInfo As HtsReportDataHolderData

            If (IsNothing(info.Customize) = False) Then
                customInfo = CType(info.Customize, HtsReportDataHolderData)

                ' Flags change only when PrintKbn is True and the print kind is Ocr. Otherwise all
                ' four stay True and every optional item prints.
                If customInfo.PrintKbn = True Then
                    'OCR時は分版関係なく
                    If info.ReportSyurui = ReportSyurui.hikae OrElse
                        info.ReportSyurui = ReportSyurui.Ikankaisyuu Then
                        bunhanFlg = False
                    End If

                    '画面からの実行の場合、印字設定を適用する
                    If Framework.Report.Engine.ReportCommonInfo.Instance.PrintSyurui = Framework.Report.Engine.PrintSyurui.Ocr Then

                        '印字対象項目を設定する
                        Me.jigyosho = printItemResult.PrintUmu(ClassName, "Jigyosho", bunhanFlg)

                        '印字対象項目を設定する
                        If printItemResult.PrintUmu(ClassName, "HojinBan", bunhanFlg) = False Then
                            ' jigyosho is assigned from PrintUmu directly, but the other three
                            ' flags are only ever cleared here; a True result leaves the current
                            ' value in place.
                            Me.hojinBan = False
                        End If

                        '印字対象項目を設定する
                        If printItemResult.PrintUmu(ClassName, "ShinkokuKbn", bunhanFlg) = False Then
                            Me.shinkokuKbn = False
                        End If

                        '印字対象項目を設定する
                        If printItemResult.PrintUmu(ClassName, "Teishutsusaki", bunhanFlg) = False Then
                            Me.teishutsusaki = False
                        End If

                    End If

                End If

            End If

            '帳票出力データセットをマージする
            Me.c06Data.Merge(info.Data.Tables("M_HtsC06"))

            ' Empty input gets a placeholder row carrying JimushoID, NaibuID and code "00".
            If Me.c06Data.M_HtsC06.Count = 0 Then

                Dim tmpC06Row As HtsC06Data.M_HtsC06Row = Me.c06Data.M_HtsC06.NewM_HtsC06Row
                tmpC06Row.JimushoID = UserContext.JimushoID
                tmpC06Row.NaibuID = UserContext.Komonsaki.NaibuID
                tmpC06Row.TodofukenCode = "00"

                Me.c06Data.M_HtsC06.AddM_HtsC06Row(tmpC06Row)

            End If

            '帳票出力データセットをマージする
            m_ChihoBasicData = New HtsChihoBasicInfoData()
            m_ChihoBasicData.Merge(info.Data.Tables("M_HtsChihoBasicInfo"))

            ' Same placeholder rule for the basic-info table. AcceptChanges marks the new row
            ' Unchanged.
            If 0 = m_ChihoBasicData.M_HtsChihoBasicInfo.Count Then
                Dim row As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow
                row = m_ChihoBasicData.M_HtsChihoBasicInfo.NewM_HtsChihoBasicInfoRow()
                row.JimushoID = Me.UserContext.JimushoID()
                row.NaibuID = Me.UserContext.Komonsaki.NaibuID
                m_ChihoBasicData.M_HtsChihoBasicInfo.AddM_HtsChihoBasicInfoRow(row)
                m_ChihoBasicData.M_HtsChihoBasicInfo.AcceptChanges()
            End If

        End Sub

        ''' <summary>
        ''' Writes the items for c06Data.M_HtsC06(outputRow): the copy label, JimushoNumber,
        ''' NHojinNumber, NShinokuKbn, the submission date, the fixed target headings and the target
        ''' name. Each optional item is gated by its EditDataSet flag.
        ''' </summary>
        Private Sub EditDataSetC06Ocr13(ByVal outputRow As Integer, ByVal report As Framework.Report.Engine.EngineBase, ByVal info As OutputInfoItem, ByVal customInfo As HtsReportDataHolderData)

            Dim haigu As Boolean = False

            Dim hojinBanName As Boolean = False
            hojinBanName = False

            ' teishutu and hikae get their own labels, and every other kind falls to the third.
            Select Case info.ReportSyurui
                Case ReportSyurui.teishutu
                    report.Text("WR-YOUTO", "提出用")
                Case ReportSyurui.hikae
                    report.Text("WR-YOUTO", "控用")
                Case Else
                    report.Text("WR-YOUTO", "提出用写")
            End Select

            'バーコード制御
            report.Visible("ID-27", False)

            Dim wrDateWareki As String

            Dim c06r As HtsC06Data.M_HtsC06Row = Me.c06Data.M_HtsC06(outputRow)

            If Me.jigyosho = True Then
                ' Only what Strings.MidB returns for start 1 and length 2 of JimushoNumber is
                ' printed, not the whole value.
                report.Text("WA-C060-000-Z-ZIMUSYO", Framework.Library.Strings.MidB(c06r.JimushoNumber, 1, 2))

            End If

            If Me.hojinBan = True Then
                report.Text("WA-C060-000-Z-HOZIN-BAN", c06r.NHojinNumber)

            End If

            ' NShinokuKbn is printed under the shinkokuKbn flag, which EditDataSet reads from the
            ' "ShinkokuKbn" setting.
            If Me.shinkokuKbn = True Then
                report.Text("WA-C060-000-Z-SHINKOKU", c06r.NShinokuKbn)

            End If

            c06r = Nothing


            If customInfo IsNot Nothing Then
                ' An empty TeishutsuEra falls back to GetDefaultTeishutsuEra.
                wrDateWareki = If(String.IsNullOrEmpty(customInfo.TeishutsuEra) = False, customInfo.TeishutsuEra, HtsReportCommon.GetDefaultTeishutsuEra())

                report.Text("WA-B000-000-TGG", wrDateWareki)

                ' Year 1 prints 元. Zero or negative year, month or day values leave their fields
                ' blank.
                If customInfo.TeishutsuYear > 0 Then
                    If customInfo.TeishutsuYear = 1 Then
                        report.Text("WA-B000-000-TYY", "元")
                    Else
                        report.Text("WA-B000-000-TYY", customInfo.TeishutsuYear)
                    End If
                End If
                If customInfo.TeishutsuMonth > 0 Then
                    report.Text("WA-B000-000-TMM", customInfo.TeishutsuMonth)
                End If
                If customInfo.TeishutsuDay > 0 Then
                    report.Text("WA-B000-000-TDD", customInfo.TeishutsuDay)
                End If
            End If

            ' Heading sets are chosen as follows: colour teishutu fills set 1, colour Ukeireko or
            ' hikae fills set 2, and any monochrome print fills set 3. Colour Ikankaisyuu or
            ' Houkokusyo fills none.
            If info.ReportSyurui = ReportSyurui.teishutu AndAlso
               ReportCommonInfo.Instance.Color = True Then
                '提出用＋カラー印刷の場合
                report.Text("Teishutsusaki1-1", "東京都")
                ' strCrLfEdit breaks this 9-character heading once 12 bytes are exceeded, after
                ' its sixth two-byte character, giving lines of 6 and 3 characters.
                report.Text("Teishutsusaki1-2", strCrLfEdit("都税事務所長支庁長", 12))
            End If

            If info.ReportSyurui = ReportSyurui.Ukeireko OrElse
                info.ReportSyurui = ReportSyurui.hikae Then
                If ReportCommonInfo.Instance.Color = True Then
                    '控用のカラーの場合
                    report.Text("Teishutsusaki2-1", "東京都")
                    report.Text("Teishutsusaki2-2", strCrLfEdit("都税事務所長支庁長", 12))
                End If
            End If

            'モノクロ印刷の場合
            If ReportCommonInfo.Instance.Color = False Then
                report.Text("Teishutsusaki3-1", "東京都")
                report.Text("Teishutsusaki3-2", strCrLfEdit("都税事務所長支庁長", 12))
            End If

            '提出先
            Dim teishutsuKenzeirow As HtsC06Data.M_HtsC06Row =
            Me.c06Data.M_HtsC06(outputRow)
            ' Both branches print NTeishutsuKenzeiName. The null test on TeishutsuKenzeiName only
            ' decides whether fixed wording is stripped and the field is sized by length.
            If Me.teishutsusaki = True Then
                If teishutsuKenzeirow.IsTeishutsuKenzeiNameNull = False Then
                    Dim teishutsukenzeiName As String = teishutsuKenzeirow.NTeishutsuKenzeiName

                    ' Each Replace removes every occurrence, so a name built as 東京都 + X + 都税事務所長
                    ' leaves just X.
                    teishutsukenzeiName = teishutsukenzeiName.Replace("東京都", "")
                    teishutsukenzeiName = teishutsukenzeiName.Replace("都税事務所長", "")
                    teishutsukenzeiName = teishutsukenzeiName.Replace("支庁長", "")

                    ' OCR allows 8 Shift_JIS bytes in the normal field and other print kinds allow
                    ' 10. A 4-character full-width X fits both, while 5 characters (10 bytes) use
                    ' the small field only under OCR.
                    If ReportCommonInfo.Instance.PrintSyurui = Framework.Report.Engine.PrintSyurui.Ocr Then
                        '８バイトまでは通常サイズ・それ以上は縮小サイズ
                        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(teishutsukenzeiName) <= 8 Then
                            report.Text("WA-C000-000-TK-MEI", teishutsukenzeiName)
                        Else
                            report.Text("WA-C000-000-TK-MEI-S", teishutsukenzeiName)
                        End If
                    Else
                        '１０バイトまでは通常サイズ・それ以上は縮小サイズ
                        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(teishutsukenzeiName) <= 10 Then
                            report.Text("WA-C000-000-TK-MEI", teishutsukenzeiName)
                        Else
                            report.Text("WA-C000-000-TK-MEI-S", teishutsukenzeiName)
                        End If
                    End If
                Else
                    ' Without TeishutsuKenzeiName, the unstripped NTeishutsuKenzeiName goes to the
                    ' normal field with no length check.
                    report.Text("WA-C000-000-TK-MEI", teishutsuKenzeirow.NTeishutsuKenzeiName)
                End If
            End If

            teishutsuKenzeirow = Nothing

        End Sub

        ''' <summary>
        ''' Removes CrLf pairs from str, then inserts one CrLf before the first character whose
        ''' cumulative Shift_JIS byte count exceeds maxLen. Text that fits is returned without a
        ''' break.
        ''' </summary>
        Private Function strCrLfEdit(ByVal str As String, ByVal maxLen As Integer) As String
            ' Stripping first means existing breaks do not count toward the width.
            str = str.Replace(vbCrLf, "")
            Dim byteLen As Integer = 0
            Dim encoding As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
            ' Mid and Len are 1-based, so i-1 characters stay on the first line and Mid(str, i,
            ' Len-i+1) takes the rest starting at character i.
            For i As Integer = 1 To Len(str)
                byteLen += encoding.GetBytes(Mid(str, i, 1)).Length
                ' The test is strictly greater, so a character ending exactly at maxLen stays on
                ' the first line. Only one break is added even if the remainder also exceeds
                ' maxLen.
                If (byteLen > maxLen) Then
                    Return Mid(str, 1, i - 1) + vbCrLf + Mid(str, i, Len(str) - i + 1)
                End If
            Next
            Return str
        End Function

    End Class
#End Region

End Namespace
