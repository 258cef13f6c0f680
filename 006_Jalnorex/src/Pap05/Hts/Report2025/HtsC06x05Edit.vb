' Fills a report form from the tables in the output info's DataSet. OutputEdit decides how many
' pages to produce and which form layout to open for each page. EditDataSet then loads the needed
' tables into typed datasets and passes them to EditDataSetC06x05, which writes the dates, company
' fields and the amounts of one row into named form fields. The per-page value chosen in
' OutputEdit travels down as gyouBan and both picks the M_HtsC06x05 row and switches which of two
' form variants is visible. Each page goes through the same steps in order: open form, set layers,
' PositionSetting, fill fields, then FormClose in a Finally block. Output varies with the
' fiscal-year start date against a fixed cutoff, with whether e-Tax printing is on, and with the
' report kind.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Report.Engine

Namespace Pap05.Hts.Report2025
    <Framework.Library.Attribute.ClassVersionAttribute("11.4.0")>
    Public Class HtsC06x05Edit
        Inherits Framework.Report.Engine.EditBase

        ''' <summary>クラス名</summary>
        Private Const ClassName As String = "HtsC06x05Edit"

        ''' <summary>
        ''' Builds one page's field values; gyouBan is 0 or 1 as passed by OutputEdit and selects
        ''' both the M_HtsC06x05 row and the visible form variant. Every typed dataset created here
        ''' is disposed after the fill call returns.
        ''' </summary>
        Public Sub EditDataSet(Report As EngineBase, ByVal info As OutputInfoItem, ByVal gyouBan As Integer)

            Dim common As New CmmKomonsakiInfoData
            Dim htsBasic As New HtsBasicInfoData
            Dim htsChihoBasic As New HtsChihoBasicInfoData
            Dim c06x05 As New HtsC06x05Data
            Dim c06x09 As New HtsC06x09Data
            Dim c06x11 As New HtsC06x11Data
            Dim c06 As New HtsC06Data
            Dim JigyoshoInfo As New HtsJigyoshoInfoData

            ' Merge copies each named table from info.Data into its typed dataset. c06 and
            ' JigyoshoInfo are loaded here but, unlike the six tables below, are never given a
            ' placeholder row.
            common.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            htsBasic.Merge(info.Data.Tables("M_HtsBasicInfo"))
            htsChihoBasic.Merge(info.Data.Tables("M_HtsChihoBasicInfo"))
            c06x05.Merge(info.Data.Tables("M_HtsC06x05"))
            c06x09.Merge(info.Data.Tables("M_HtsC06x09"))
            c06x11.Merge(info.Data.Tables("M_HtsC06x11"))
            c06.Merge(info.Data.Tables("M_HtsC06"))
            JigyoshoInfo.Merge(info.Data.Tables("M_HtsJigyoshoInfo"))

            ' When a table arrives empty, a placeholder row holding only the office and client IDs
            ' from UserContext is added, so the fill step can index row 0 (for example
            ' common.M_CmmKomonsakiInfo(0)) without an index error. The same pattern repeats for
            ' the next five tables.
            If 0 = common.M_CmmKomonsakiInfo.Count Then
                Dim common_Row As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = common.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
                common_Row.JimushoID = UserContext.JimushoID
                common_Row.NaibuID = UserContext.Komonsaki.NaibuID
                common.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(common_Row)
            End If

            If 0 = htsBasic.M_HtsBasicInfo.Count Then
                Dim htsBasicRow As HtsBasicInfoData.M_HtsBasicInfoRow = htsBasic.M_HtsBasicInfo.NewM_HtsBasicInfoRow
                htsBasicRow.JimushoID = UserContext.JimushoID
                htsBasicRow.NaibuID = UserContext.Komonsaki.NaibuID
                htsBasic.M_HtsBasicInfo.AddM_HtsBasicInfoRow(htsBasicRow)
            End If

            If 0 = htsChihoBasic.M_HtsChihoBasicInfo.Count Then
                Dim htsChihoBasicRow As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow = htsChihoBasic.M_HtsChihoBasicInfo.NewM_HtsChihoBasicInfoRow
                htsChihoBasicRow.JimushoID = UserContext.JimushoID
                htsChihoBasicRow.NaibuID = UserContext.Komonsaki.NaibuID
                htsChihoBasic.M_HtsChihoBasicInfo.AddM_HtsChihoBasicInfoRow(htsChihoBasicRow)
            End If

            ' Only one placeholder row is added, so an empty table gains a row 0 only; a gyouBan
            ' of 1 still needs a second row that was loaded from info.Data.
            If 0 = c06x05.M_HtsC06x05.Count Then
                Dim row As HtsC06x05Data.M_HtsC06x05Row = c06x05.M_HtsC06x05.NewM_HtsC06x05Row
                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID
                c06x05.M_HtsC06x05.AddM_HtsC06x05Row(row)
            End If

            If 0 = c06x09.M_HtsC06x09.Count Then
                Dim row As HtsC06x09Data.M_HtsC06x09Row = c06x09.M_HtsC06x09.NewM_HtsC06x09Row
                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID
                c06x09.M_HtsC06x09.AddM_HtsC06x09Row(row)
            End If

            If 0 = c06x11.M_HtsC06x11.Count Then
                Dim row As HtsC06x11Data.M_HtsC06x11Row = c06x11.M_HtsC06x11.NewM_HtsC06x11Row
                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID
                c06x11.M_HtsC06x11.AddM_HtsC06x11Row(row)
            End If


            EditDataSetC06x05(Report, common, c06, c06x05, c06x09, c06x11, htsBasic, info, JigyoshoInfo, gyouBan)

            common.Dispose()
            htsBasic.Dispose()
            htsChihoBasic.Dispose()
            c06x05.Dispose()
            c06x09.Dispose()
            c06x11.Dispose()
            c06.Dispose()
            JigyoshoInfo.Dispose()
        End Sub

        ''' <summary>データセットの出力編集</summary>
        Private Sub EditDataSetC06x05(ByVal report As EngineBase _
                                    , ByVal common As CmmKomonsakiInfoData _
                                    , ByVal c06 As HtsC06Data _
                                    , ByVal c06x05 As HtsC06x05Data _
                                    , ByVal c06x09 As HtsC06x09Data _
                                    , ByVal c06x11 As HtsC06x11Data _
                                    , ByVal htsBasic As HtsBasicInfoData _
                                    , ByVal info As OutputInfoItem _
                                    , ByVal JigyoshoInfo As HtsJigyoshoInfoData _
                                    , ByVal gyouBan As Integer _
                                    )

            ' The start and end of the client's fiscal year are each written as separate era,
            ' year, month and day fields. Only the year goes through the WakuAri variant of the
            ' date helper.
            report.Text("WA-B000-000-ZGYO-ZGG", HtsReportCommon.CreateDateStringYmd(MyBase.UserContext.Komonsaki.FromJigyoNendo, "g")) '開始事業年度[年号]
            report.Text("WA-B000-000-ZGYO-ZYY", HtsReportCommon.CreateDateStringYmdWakuAri(UserContext.Komonsaki.FromJigyoNendo, "y")) '開始事業年度[年]
            report.Text("WA-B000-000-ZGYO-ZMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m")) '開始事業年度[月]
            report.Text("WA-B000-000-ZGYO-ZDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d")) '開始事業年度[日]
            report.Text("WA-B000-000-ZGYO-IGG", HtsReportCommon.CreateDateStringYmd(MyBase.UserContext.Komonsaki.ToJigyoNendo, "g")) '至事業年度[年号]
            report.Text("WA-B000-000-ZGYO-IYY", HtsReportCommon.CreateDateStringYmdWakuAri(UserContext.Komonsaki.ToJigyoNendo, "y")) '至事業年度[年]
            report.Text("WA-B000-000-ZGYO-IMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m")) '至事業年度[月]
            report.Text("WA-B000-000-ZGYO-IDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d")) '至事業年度[日]

            ' Exactly one of the two variant layers is shown when gyouBan is 0 or 1; any other
            ' value would hide both.
            report.Visible("JigyoYoshiki-1go", gyouBan = 0)
            report.Visible("JigyoYoshiki-3go", gyouBan = 1)

            report.Text("WA-B000-000-H-MEI", UserContext.Komonsaki.Name) '事業者名又は名称[法人名]

            ' Date.Compare(cutoff, start) <= 0 means the fiscal year starts on or after the
            ' cutoff. For example, a start one day before the cutoff makes Compare return 1, and
            ' the corporate number field stays unwritten. Row 0 exists because of the padding in
            ' EditDataSet.
            If Date.Compare(#1/1/2016#, MyBase.UserContext.Komonsaki.FromJigyoNendo) <= 0 Then
                report.Text("HojinNumber", common.M_CmmKomonsakiInfo(0).HojinNumber) '法人番号
            End If

            ' 8-5.帳票種類Switch
            Select Case info.ReportSyurui
                ' The purpose label depends on the report kind; any kind not listed here, such as
                ' Chotatsu, leaves WR-YOUTO unwritten.
                Case ReportSyurui.Normal_Yobi
                    report.Text("WR-YOUTO", "提出用")
                Case ReportSyurui.Ckei_Yobi
                    report.Text("WR-YOUTO", "提出用写")
                Case ReportSyurui.Jimusho_Hikae
                    report.Text("WR-YOUTO", "事務所控用")
                Case ReportSyurui.Komonsaki_Hikae
                    report.Text("WR-YOUTO", "控用")
            End Select

            ' All remaining fields come from the row at index gyouBan. Subtotal and total lines
            ' use a pattern whose last digit is 0, while component lines use an all-# pattern; the
            ' arguments are the amount, the pattern, a width and a flag.
            With c06x05.M_HtsC06x05(gyouBan)
                report.Text("WA-C060-050-01", HtsReportCommon.NRSetFormat(.ShotokuGaku, "############0", 15, True))
                report.Text("WA-C060-050-02", HtsReportCommon.NRSetFormat(.KasanShotokuZeigaku, "#############", 15, True))
                report.Text("KasanBumpaiChoseiForeignGaku", HtsReportCommon.NRSetFormat(.KasanBumpaiChoseiForeignGaku, "#############", 15, True))
                report.Text("WA-C060-050-03", HtsReportCommon.NRSetFormat(.KasanReserveKuriireGaku, "#############", 15, True))
                report.Text("WA-C060-050-04", HtsReportCommon.NRSetFormat(.KasanForeignZeigaku, "#############", 15, True))
                report.Text("WA-C060-050-06", HtsReportCommon.NRSetFormat(.KasanItenShisanJotoRiekiGaku, "#############", 15, True))
                report.Text("WA-C060-050-07", HtsReportCommon.NRSetFormat(.KasanSubTotal, "############0", 15, True))
                report.Text("WA-C060-050-08", HtsReportCommon.NRSetFormat(.GenzanReserveReinyuGaku, "#############", 15, True))
                report.Text("WA-C060-050-09", HtsReportCommon.NRSetFormat(.GenzanJigyoShotokuGaiForeignZeigaku, "#############", 15, True))
                report.Text("WA-C060-050-10", HtsReportCommon.NRSetFormat(.GenzanJigyoShotokuForeignZeigaku, "#############", 15, True))
                report.Text("WA-C060-050-12", HtsReportCommon.NRSetFormat(.GenzanTokuteiHojinHaitoGaku, "#############", 15, True))
                report.Text("WA-C060-050-13", HtsReportCommon.NRSetFormat(.GenzanTokuteiShintakuBumpaiGaku, "#############", 15, True))
                report.Text("WA-C060-050-14", HtsReportCommon.NRSetFormat(.GenzanItenShisanJotoSonshitsuGaku, "#############", 15, True))
                report.Text("WA-C060-050-15", HtsReportCommon.NRSetFormat(.GenzanSubTotal, "############0", 15, True))
                report.Text("WA-C060-050-16", HtsReportCommon.NRSetFormat(.KariTotal, "############0", 15, True))
                report.Text("WA-C060-050-17", HtsReportCommon.NRSetFormat(.ForeignKizokuShotoku, "#############", 15, True))
                report.Text("WA-C060-050-18", HtsReportCommon.NRSetFormat(.ReKariTotal, "############0", 15, True))
                report.Text("WA-C060-050-19", HtsReportCommon.NRSetFormat(.HikazeiRingyoShotokuGaku, "#############", 15, True))
                report.Text("WA-C060-050-20", HtsReportCommon.NRSetFormat(.HikazeiSaikutsuShotokuGaku, "#############", 19, True))
                report.Text("WA-C060-050-21", HtsReportCommon.NRSetFormat(.HikazeiIryoShotokuGaku, "#############", 15, True))
                report.Text("WA-C060-050-22", HtsReportCommon.NRSetFormat(.HikazeiNogyoShotokuGaku, "#############", 15, True))
                report.Text("WA-C060-050-23", HtsReportCommon.NRSetFormat(.HikazeiSubTotal, "############0", 15, True))
                report.Text("WA-C060-050-24", HtsReportCommon.NRSetFormat(.SahihikiShotokuTotal, "############0", 15, True))
                report.Text("WA-C060-050-25", HtsReportCommon.NRSetFormat(.SaigaiKessonToukiKojoGaku, "#############", 15, True))
                report.Text("WA-C060-050-26", HtsReportCommon.NRSetFormat(.SaimuKessonToukiKojoGaku, "#############", 15, True))
                report.Text("WA-C060-050-27", HtsReportCommon.NRSetFormat(.ReSahihikiShotokuTotal, "############0", 15, True))
                report.Text("ShinKoshoTankoSpecialKojo", HtsReportCommon.NRSetFormat(.ShinKoshoTankoSpecialKojo, "#############", 15, True))
                ' Start dates on or before the cutoff print the two farming deduction fields
                ' separately. Later starts print their combined field plus the patent transfer
                ' field instead: a start one day after the cutoff makes Compare return 1 and takes
                ' the Else branch. OutputEdit uses the same cutoff to choose the form, so these
                ' fields match the layout opened there.
                If Date.Compare(UserContext.Komonsaki.FromJigyoNendo, DateValue("2025/03/31")) <= 0 Then
                    ' 2019/05/23  平成30年税制改正対応 ADD  START
                    ' 農業経営基盤強化準備金及び青色申告書に添付した書類に記載された内容から計算される控除額の合計額
                    report.Text("NogyoKeieiJumbiKinSonkinsannyu", HtsReportCommon.NRSetFormat(.NogyoKeieiJumbiKinSonkinsannyu, "#############", 15, True))
                    ' 農用地等の区域内にある土地等を有償で譲渡した場合の特別控除額
                    report.Text("NoyochiAsshukuGakuSonkinsannyu", HtsReportCommon.NRSetFormat(.NoyochiAsshukuGakuSonkinsannyu, "#############", 15, True))
                    '2019/05/23  平成30年税制改正対応 ADD  END
                Else
                    report.Text("NogyoJumbiKinAndNoyochiAsshukuSonkinsannyu", HtsReportCommon.NRSetFormat(.NogyoJumbiKinAndNoyochiAsshukuSonkinsannyu, "#############", 15, True))
                    ' 特許権等の譲渡損益に係る課税の特例
                    report.Text("PatentJotoSpecialKojoSogaku", HtsReportCommon.NRSetFormat(.PatentJotoSpecialKojoSogaku, "#############", 15, True))
                End If
                report.Text("KukoSeibiJumbiKinSonkinsannyu", HtsReportCommon.NRSetFormat(.KukoSeibiJumbiKinSonkinsannyu, "#############", 15, True))
                report.Text("ChubuKukoSeibiJumbiKinSonkinsannyu", HtsReportCommon.NRSetFormat(.ChubuKukoSeibiJumbiKinSonkinsannyu, "#############", 15, True))
                report.Text("SaitoshiJumbiKinSonkinsannyu", HtsReportCommon.NRSetFormat(.SaitoshiJumbiKinSonkinsannyu, "#############", 15, True))
                report.Text("TokubetsuJigyoEkikinsannyu", HtsReportCommon.NRSetFormat(.TokubetsuJigyoEkikinsannyu, "#############", 15, True))
                report.Text("TokubetsuJigyoSonkinsannyu", HtsReportCommon.NRSetFormat(.TokubetsuJigyoSonkinsannyu, "#############", 15, True))
                report.Text("ShotokuTotal", HtsReportCommon.NRSetFormat(.ShotokuTotal, "############0", 15, True))
                ' WA-C060-050-30 is written again in both branches below. Outside Chotatsu it gets
                ' this same comma pattern; for Chotatsu it gets a plain pattern of width 15.
                report.Text("WA-C060-050-30", HtsReportCommon.NRSetFormat(.ForeignJigyoShotokuGaku, "#,###,###,###,##0", 19, True))
                report.Text("WA-C060-050-31", HtsReportCommon.NRSetFormat(.SaikutsuSanteiShotokuGaku, "#,###,###,###,###", 19, True))
                report.Text("WA-C060-050-32", HtsReportCommon.NRSetFormat(.SaikutsuSeisanhinShunyuGaku, "#,###,###,###,###", 19, True))
                report.Text("WA-C060-050-33", HtsReportCommon.NRSetFormat(.SaikutsuKobutsuGaku, "#,###,###,###,###", 19, True))
                report.Text("WA-C060-050-34", HtsReportCommon.NRSetFormat(.SaikutsuJigyoShotokuGaku, "#,###,###,###,##0", 19, True))
                report.Text("Biko", .Biko)

                ' For Chotatsu the two employee counts are printed without a thousands separator;
                ' other kinds group them as ###,###. Both cases use a width of 7 with the last
                ' flag False.
                If info.ReportSyurui = ReportSyurui.Chotatsu Then
                    report.Text("WA-C060-050-28", HtsReportCommon.NRSetFormat(.ForeignKimatsuJugyosha, "#######", 7, False))
                    report.Text("WA-C060-050-29", HtsReportCommon.NRSetFormat(.ForeignKimatsuSoJugyosha, "#######", 7, False))
                    'id:2-5 Start
                    report.Text("WA-C060-050-30", HtsReportCommon.NRSetFormat(.ForeignJigyoShotokuGaku, "############0", 15, True))
                    'id:2-5 End
                Else
                    report.Text("WA-C060-050-28", HtsReportCommon.NRSetFormat(.ForeignKimatsuJugyosha, "###,###", 7, False))
                    report.Text("WA-C060-050-29", HtsReportCommon.NRSetFormat(.ForeignKimatsuSoJugyosha, "###,###", 7, False))
                    'id:2-5 Start
                    report.Text("WA-C060-050-30", HtsReportCommon.NRSetFormat(.ForeignJigyoShotokuGaku, "#,###,###,###,##0", 19, True))
                    'id:2-5 End
                End If
            End With

            'eTaxの印刷の場合は西暦に変更
            If ReportCommonInfo.Instance.Etax Then

                ' With e-Tax printing, the period start is also written in Gregorian form as a
                ' four-digit year followed by a two-digit month and a two-digit day. A start on
                ' month 4, day 1 therefore contributes the pieces 04 and 01 after the year.
                report.Text("DEN-SEIREKI-ZGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Year, "####", 4, False) _
                                               & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Month, "00", 2, False) _
                                               & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Day, "00", 2, False) _
                            )

                ' Same Gregorian year, month and day concatenation for the end of the fiscal year.
                report.Text("DEN-SEIREKI-IGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Year, "####", 4, False) _
                                               & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Month, "00", 2, False) _
                                               & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Day, "00", 2, False) _
                            )
            End If
        End Sub

        ''' <summary>
        ''' 帳票を出力する場合は実装。
        ''' </summary>
        ''' <param name="Report"></param>
        ''' <param name="info"></param>
        ''' <remarks>
        ''' </remarks>
        Public Overrides Sub OutputEdit(ByVal Report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)

            ' JigyoYoshiki carries each page's variant, 0 or 1, into EditDataSet as gyouBan. SyoNm
            ' is set to 1, so the loop below runs for SyoNoIndex 0 to 1, which means at most two
            ' pages.
            Dim JigyoYoshiki As Integer
            Dim SyoNm As Integer

            ' 国税庁への帳票追加の対応 ADD START
            SyoNm = 1
            ' 国税庁への帳票追加の対応 ADD E N D

            Dim htsBasic As New HtsBasicInfoData
            ' Only the first row of M_HtsBasicInfo is read below, and nothing here pads this
            ' table, so it must hold at least one row before OutputEdit runs.
            htsBasic.Merge(info.Data.Tables("M_HtsBasicInfo"))

            '事業所数分繰り返し
            For SyoNoIndex = 0 To SyoNm

                ' Each page runs inside Try, so the Finally block calls FormClose whether the
                ' open, positioning or fill steps succeed or throw.
                Try
                    ' 国税庁への帳票追加の対応 ADD START
                    If htsBasic.M_HtsBasicInfo.Item(0).JigyoYoshikiKbn = "0" Then
                        ' Kbn "0" forces variant 0. Raising SyoNoIndex to 1 makes Next take it to
                        ' 2, past SyoNm, so only one page is produced.
                        JigyoYoshiki = 0
                        SyoNoIndex += 1
                    ElseIf htsBasic.M_HtsBasicInfo.Item(0).DenkiKyokyuGyoKbn = True Then
                        ' Same single-page exit, here with variant 1, when DenkiKyokyuGyoKbn is
                        ' True.
                        JigyoYoshiki = 1
                        SyoNoIndex += 1
                    Else
                        ' Otherwise the loop runs both passes, giving variant 0 on the first page
                        ' and variant 1 on the second.
                        JigyoYoshiki = SyoNoIndex
                    End If
                    ' 国税庁への帳票追加の対応 ADD  END

                    If Date.Compare(UserContext.Komonsaki.FromJigyoNendo, DateValue("2025/03/31")) <= 0 Then
                        ' Start dates on or before the cutoff use the older form set. With e-Tax
                        ' on, the form follows the variant: Dai1Go for 0 and Dai3Go for any other
                        ' value.
                        If ReportCommonInfo.Instance.Etax Then

                            '2025/03/05 40-2 eTax対応 START
                            ' 国税庁への帳票追加の対応 ADD START
                            If JigyoYoshiki = 0 Then
                                Report.FormOpen("HTC65000_Dai1Go_240", False)
                            Else
                                Report.FormOpen("HTC65000_Dai3Go_240", False)
                            End If
                            ' 国税庁への帳票追加の対応 ADD  END
                            '2025/03/05 40-2 eTax対応 E N D

                            Report.LayerSet("A,B")
                        Else
                            '印刷種類Switch
                            Select Case Framework.Report.Engine.ReportCommonInfo.Instance.PrintSyurui

                                Case Framework.Report.Engine.PrintSyurui.Pap

                                ' In PDF mode the form depends only on the report kind and not on
                                ' JigyoYoshiki, so both pages of a two-pass run open the same
                                ' form.
                                Case Framework.Report.Engine.PrintSyurui.Pdf

                                    '2025/03/05 40-2 eTax対応 START
                                    ' 国税庁への帳票追加の対応 ADD START
                                    If info.ReportSyurui = ReportSyurui.Chotatsu Then
                                        Report.FormOpen("HTC65001_Old", False)
                                    Else
                                        Report.FormOpen("HTC65000_Old", False)
                                    End If
                                    ' 国税庁への帳票追加の対応 ADD  END
                                    '2025/03/05 40-2 eTax対応 E N D

                                    Report.LayerSet("A,B")
                            End Select

                        End If
                    Else
                        ' Start dates after the cutoff use the current form names, chosen by the
                        ' same e-Tax and report-kind rules as the older branch above.
                        If ReportCommonInfo.Instance.Etax Then
                            ' 国税庁への帳票追加の対応 ADD START
                            If JigyoYoshiki = 0 Then
                                Report.FormOpen("HTC65000_Dai1Go", False)
                            Else
                                Report.FormOpen("HTC65000_Dai3Go", False)
                            End If
                            ' 国税庁への帳票追加の対応 ADD  END
                            Report.LayerSet("A,B")
                        Else
                            '印刷種類Switch
                            Select Case Framework.Report.Engine.ReportCommonInfo.Instance.PrintSyurui

                                Case Framework.Report.Engine.PrintSyurui.Pap

                                Case Framework.Report.Engine.PrintSyurui.Pdf

                                    ' 国税庁への帳票追加の対応 ADD START
                                    If info.ReportSyurui = ReportSyurui.Chotatsu Then
                                        Report.FormOpen("HTC65001", False)
                                    Else
                                        Report.FormOpen("HTC65000", False)
                                    End If
                                    ' 国税庁への帳票追加の対応 ADD  END
                                    Report.LayerSet("A,B")

                            End Select

                        End If
                    End If

                    '座標位置変更
                    PositionSetting(Report, info)

                    ' The fill runs after PositionSetting on the opened form. JigyoYoshiki becomes
                    ' gyouBan and picks both the M_HtsC06x05 row and the visible variant.
                    EditDataSet(Report, info, JigyoYoshiki)
                Finally
                    ' Runs on every pass, ending the page before the loop moves to the next
                    ' SyoNoIndex or exits.
                    Report.FormClose()
                End Try

            Next SyoNoIndex


        End Sub


    End Class

End Namespace
