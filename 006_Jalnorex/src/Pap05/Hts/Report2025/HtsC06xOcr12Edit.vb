Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Namespace Pap05.Hts.Report2025

#Region ""

    <ClassVersionAttribute("11.4.1")> _
    Public Class HtsC06xOcr12Edit
        Inherits Framework.Report.Engine.EditBase
        ''' <summary>
        ''' Key for the PrintUmu lookups in EditDataSet. The shared editors receive it alongside
        ''' classNameOcr, which names the print-item target.
        ''' </summary>
        Const className As String = "HtsC06xOcr12Edit"
        Const chibaCode As String = "12"

        ''' <summary>
        ''' Created in OutputEdit, filled by EditDataSet, indexed by row in EditDataSetC06Ocr12, and
        ''' disposed when OutputEdit ends.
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
        Private isHojinBan As Boolean = True

        ''' <summary>
        ''' 提出先
        ''' </summary>
        ''' <remarks></remarks>
        Private isTeishutsusaki As Boolean = True
#End Region

        Private m_ChihoBasicData As HtsChihoBasicInfoData = Nothing
        Public Overrides Sub OutputEdit(ByVal Report As Framework.Report.Engine.EngineBase, ByVal info As OutputInfoItem)

            Dim customInfo As HtsReportDataHolderData
            ' Without Customize, customInfo stays Nothing; later code treats Nothing like
            ' YoshikiKbn False and skips the date items.
            If (IsNothing(info.Customize) = False) Then
                customInfo = CType(info.Customize, HtsReportDataHolderData)
            End If

            Dim printItemTargets As ArrayList = New ArrayList
            Dim printkomokuSet As FwkPrintItemSettingLogicGW = New FwkPrintItemSettingLogicGW
            Dim classNameOcr As String = "HtsC06xOcr12"
            printItemTargets.Add(classNameOcr)
            '印字項目設定テーブル取得データを取得する
            Dim printKomokuResultDataSet As PrintItemSettingResultData = printkomokuSet.GetPrintItemSetting(UserContext, printItemTargets)

            ' Must exist before EditDataSet, whose Merge calls write into it.
            Me.c06Data = New HtsC06Data()

            'データセットをマージする
            EditDataSet(Report, info, printKomokuResultDataSet)

            Dim hc06 As HtsC06Edit
            hc06 = New HtsC06Edit()

            Dim hc06Old As HtsC06_OldEdit
            hc06Old = New HtsC06_OldEdit()

            ' The loop body always runs at least once. An empty input gets a placeholder row with
            ' code "00", which fails the test below, so nothing prints.
            For rowCnt As Integer = 0 To Me.c06Data.M_HtsC06.Count - 1

                If Me.c06Data.M_HtsC06(rowCnt).TodofukenCode.Equals(chibaCode) Then

                    Try
                        Select Case ReportCommonInfo.Instance.PrintSyurui
                            Case Framework.Report.Engine.PrintSyurui.Ocr
                                ' A missing customInfo picks the same form as YoshikiKbn False,
                                ' and OCR output always uses layers A and I.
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

                                ' In colour, Ikankaisyuu, Houkokusyo and unlisted kinds set no
                                ' layer; in monochrome, only teishutu, Ukeireko and hikae set one.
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
                        EditDataSetC06Ocr12(rowCnt, Report, info, customInfo)

                        ' A FromJigyoNendo on or after the fixed cutoff uses HtsC06Edit, and
                        ' earlier years use HtsC06_OldEdit. Both get the same row index and both
                        ' class names.
                        If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then

                            hc06.EditDataSetC06(rowCnt, Report, info, customInfo, classNameOcr, className, UserContext)
                        Else
                            hc06Old.EditDataSetC06(rowCnt, Report, info, customInfo, classNameOcr, className, UserContext)
                        End If


                    Finally
                        ' Runs even when editing throws, so each row's form is closed before the
                        ' next row opens another.
                        Report.FormClose()
                    End Try

                End If
            Next

            hc06 = Nothing
            hc06Old = Nothing

            Me.c06Data.Dispose()
        End Sub

        Private Sub EditDataSet(ByVal Report As Framework.Report.Engine.EngineBase, ByVal info As OutputInfoItem, ByVal printItemResult As PrintItemSettingResultData)

            ' False only for hikae and Ikankaisyuu copies; passed to every PrintUmu call.
            Dim bunhanFlg As Boolean = True
            Dim customInfo As HtsReportDataHolderData

            If (IsNothing(info.Customize) = False) Then
                customInfo = CType(info.Customize, HtsReportDataHolderData)
                ' Settings apply only when PrintKbn is True and the print kind is Ocr. Otherwise
                ' all three flags keep their default True and every item prints.
                If customInfo.PrintKbn = True Then
                    'OCR時は分版関係なく
                    If info.ReportSyurui = ReportSyurui.hikae OrElse
                        info.ReportSyurui = ReportSyurui.Ikankaisyuu Then
                        bunhanFlg = False
                    End If
                    '画面からの実行の場合、印字設定を適用する
                    If Framework.Report.Engine.ReportCommonInfo.Instance.PrintSyurui = Framework.Report.Engine.PrintSyurui.Ocr Then
                        '印字対象項目を設定する
                        Me.jigyosho = printItemResult.PrintUmu(className, "Jigyosho", bunhanFlg)
                        '印字対象項目を設定する
                        Me.isHojinBan = printItemResult.PrintUmu(className, "HojinBan", bunhanFlg)
                        '印字対象項目を設定する
                        Me.isTeishutsusaki = printItemResult.PrintUmu(className, "Teishutsusaki", bunhanFlg)
                    End If
                End If
            End If
            '帳票出力データセットをマージする
            Me.c06Data.Merge(info.Data.Tables("M_HtsC06"))

            ' An empty input table gets one placeholder row holding JimushoID, NaibuID and code
            ' "00".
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

            ' Same fallback for the basic-info table. AcceptChanges leaves the added row Unchanged
            ' rather than Added.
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
        ''' Writes the items owned by this class for c06Data.M_HtsC06(outputRow), the row OutputEdit
        ''' matched. Each optional item follows the flag EditDataSet set.
        ''' </summary>
        Private Sub EditDataSetC06Ocr12(ByVal outputRow As Integer, ByVal report As Framework.Report.Engine.EngineBase, ByVal info As OutputInfoItem, ByVal customInfo As HtsReportDataHolderData)

            ' Every kind other than teishutu and hikae, including Ukeireko, gets the third label.
            Select Case info.ReportSyurui
                Case ReportSyurui.teishutu
                    report.Text("WR-YOUTO", "提出用")
                Case ReportSyurui.hikae
                    report.Text("WR-YOUTO", "控用")
                Case Else
                    report.Text("WR-YOUTO", "提出用写")
            End Select

            'バーコード制御
            report.Visible("ID-27", True)
            ' The barcode field is shown and given the same fixed value for every row.
            report.Text("ID-27", "95006A42")

            Dim wrDateWareki As String


            '事務所
            Dim c06r As HtsC06Data.M_HtsC06Row = Me.c06Data.M_HtsC06(outputRow)

            If Me.jigyosho = True Then
                report.Text("WA-C060-000-Z-ZIMUSYO", c06r.NJimushoNumber)
            End If

            If Me.isHojinBan = True Then
                report.Text("HojinNumber", c06r.NHojinNumber)
            End If

            c06r = Nothing


            If customInfo IsNot Nothing Then
                ' An empty or missing TeishutsuEra falls back to GetDefaultTeishutsuEra, and the
                ' whole date block is skipped without customInfo.
                wrDateWareki = If(String.IsNullOrEmpty(customInfo.TeishutsuEra) = False, customInfo.TeishutsuEra, HtsReportCommon.GetDefaultTeishutsuEra())

                report.Text("WA-B000-000-TGG", wrDateWareki)

                ' Year 1 prints 元 instead of the digit. A year, month or day of zero or less
                ' leaves its field blank.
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


            '提出先
            Dim c06r2 As HtsC06Data.M_HtsC06Row =
                Me.c06Data.M_HtsC06(outputRow)

            If Me.isTeishutsusaki = True Then
                If c06r2.IsTeishutsuKenzeiNameNull = False Then
                    ' Names up to 24 Shift_JIS bytes use the normal field, and longer ones use the
                    ' smaller "-S" field. Full-width characters take two bytes, so 12 of them fit
                    ' and 13 (26 bytes) do not.
                    If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(c06r2.TeishutsuKenzeiName) <= 24 Then
                        report.Text("Teishutsusaki", c06r2.TeishutsuKenzeiName)
                    Else
                        report.Text("Teishutsusaki-S", c06r2.TeishutsuKenzeiName)
                    End If
                Else
                    ' When TeishutsuKenzeiName is null, NTeishutsuKenzeiName goes to the normal
                    ' field with no length check.
                    report.Text("Teishutsusaki", c06r2.NTeishutsuKenzeiName)
                End If
            End If

            c06r2 = Nothing
        End Sub

    End Class
#End Region

End Namespace
