' Prints one or two pages of a land-lease detail report. Each page has a payment-side list, a
' receipt-side list, header fields and totals. OutputEdit reads the first basic-info row to choose
' the range of gyouBan values. For each value it opens a form, chooses its layers, calls
' PositionSetting and then EditDataSet, and closes the form in a Finally block. EditDataSet merges
' the input tables into typed datasets, adds a blank row wherever a table or its gyouBan-filtered
' rows are empty, and hands them to the payment, receipt and header writers. Every field goes
' through ReportText, and IsShukushoLayer switches the detail form to reduced-print layers when an
' address is too long.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
    '****************************************************************************************
    '* パラメータ表示
    '****************************************************************************************
    <Framework.Library.Attribute.ClassVersionAttribute("11.4.0")> Public Class HtsC06x05x05Edit
        Inherits Framework.Report.Engine.EditBase
        Private Const ClassName As String = "HtsC06x05x05Edit"

        '****************************************************************************************
        '* Reportを編集します。
        '****************************************************************************************
        '2017/10 230 ウ 「施策連動事業」に係る事項に関する調書、「施策非連動事業」に係る事項に関する調書（様式第６の一）⑤（様式第６の五の五）
        '2017/10 230 イ 資産に関する調書⑥（様式第６）
        '2017/10 230 ウ 「施策連動事業」に係る事項に関する調書
        '2017/10 230 ウ 「施策非連動事業」に係る事項に関する調書
        Public Sub EditDataSet(ByVal Report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem, ByVal gyouBan As Integer)
            'データセット
            Dim komonsaki As New CmmKomonsakiInfoData
            ' Each typed dataset here is local to one call: it starts empty, is filled by Merge
            ' below and is disposed before the method returns.
            Dim basic As New HtsBasicInfoData
            Dim c06x05x05Shiharai As New HtsC06x05x05ShiharaiMeisaiData
            Dim c06x05x05Uketori As New HtsC06x05x05UketoriMeisaiData
            Dim c06x05x05 As New HtsC06x05x05Data
            Dim c06 As New HtsC06Data
            Dim htsJigyosho As New HtsJigyoshoInfoData

            'Mergeをする
            komonsaki.Merge(info.Data.Tables("M_CmmKomonsakiInfo")) '顧問先テーブル
            ' Rows are merged from info.Data into these local datasets, so the placeholder rows
            ' added below go into these copies and not into info.Data.
            basic.Merge(info.Data.Tables("M_HtsBasicInfo")) '事務所情報テーブル
            c06x05x05Shiharai.Merge(info.Data.Tables("M_HtsC06x05x05ShiharaiMeisai"))   '明細テーブル
            c06x05x05Uketori.Merge(info.Data.Tables("M_HtsC06x05x05UketoriMeisai"))   '明細テーブル
            c06x05x05.Merge(info.Data.Tables("M_HtsC06x05x05"))    'M_HtsC06x05x05テーブル
            c06.Merge(info.Data.Tables("M_HtsC06"))   'M_HtsC06テーブル
            htsJigyosho.Merge(info.Data.Tables("M_HtsJigyoshoInfo")) '事業情報テーブル

            '顧問先テーブルに行がなければ１行追加する
            If komonsaki.M_CmmKomonsakiInfo.Count = 0 Then
                ' An empty customer table gets one row carrying only the current office and
                ' internal IDs, so the header writer's read of M_CmmKomonsakiInfo(0) always has a
                ' row.
                Dim komonsakiRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
                komonsakiRow = komonsaki.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
                komonsakiRow.JimushoID = UserContext.JimushoID
                komonsakiRow.NaibuID = UserContext.Komonsaki.NaibuID
                komonsaki.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(komonsakiRow)
            End If

            '事務所情報テーブルに行がなければ１行追加する
            If basic.M_HtsBasicInfo.Count = 0 Then
                ' Same placeholder for the basic-info table, keyed by the same two IDs from
                ' UserContext.
                Dim basicRow As HtsBasicInfoData.M_HtsBasicInfoRow
                basicRow = basic.M_HtsBasicInfo.NewM_HtsBasicInfoRow
                basicRow.JimushoID = UserContext.JimushoID
                basicRow.NaibuID = UserContext.Komonsaki.NaibuID
                basic.M_HtsBasicInfo.AddM_HtsBasicInfoRow(basicRow)
            End If

            '支払明細テーブルに行がなければ１行追加する
            If c06x05x05Shiharai.M_HtsC06x05x05ShiharaiMeisai.Select("JigyoYoshikiKbn = '" & gyouBan.ToString() & "'").Length = 0 Then
                ' The check counts only rows whose JigyoYoshikiKbn equals gyouBan as a string.
                ' With gyouBan 1 and only "0" rows present, a row with JigyoYoshikiKbn "1" and
                ' MeisaiID 0 is added, so the payment writer always has at least one row for this
                ' page.
                Dim shiharaiRow As HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisaiRow
                shiharaiRow = c06x05x05Shiharai.M_HtsC06x05x05ShiharaiMeisai.NewM_HtsC06x05x05ShiharaiMeisaiRow
                shiharaiRow.JimushoID = UserContext.JimushoID
                shiharaiRow.NaibuID = UserContext.Komonsaki.NaibuID
                shiharaiRow.JigyoYoshikiKbn = gyouBan.ToString()
                shiharaiRow.MeisaiID = 0
                c06x05x05Shiharai.M_HtsC06x05x05ShiharaiMeisai.AddM_HtsC06x05x05ShiharaiMeisaiRow(shiharaiRow)
            End If

            '受取明細テーブルに行がなければ１行追加する
            If c06x05x05Uketori.M_HtsC06x05x05UketoriMeisai.Select("JigyoYoshikiKbn = '" & gyouBan.ToString() & "'").Length = 0 Then
                ' Same per-gyouBan placeholder for the receipt detail table, with MeisaiID 0.
                Dim uketoriRow As HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisaiRow
                uketoriRow = c06x05x05Uketori.M_HtsC06x05x05UketoriMeisai.NewM_HtsC06x05x05UketoriMeisaiRow
                uketoriRow.JimushoID = UserContext.JimushoID
                uketoriRow.NaibuID = UserContext.Komonsaki.NaibuID
                uketoriRow.JigyoYoshikiKbn = gyouBan.ToString()
                uketoriRow.MeisaiID = 0
                c06x05x05Uketori.M_HtsC06x05x05UketoriMeisai.AddM_HtsC06x05x05UketoriMeisaiRow(uketoriRow)
            End If

            '施策連動事業に係る事項に関する調書のM_HtsC06x05x05テーブルに行がなければ１行追加する
            If c06x05x05.M_HtsC06x05x05.Select("JigyoYoshikiKbn = '" & gyouBan.ToString() & "'").Length = 0 Then
                ' This placeholder guarantees that the Select(...)(0) used for the totals in
                ' EditDataSetC06x05x05 finds a row, so it must run before that call.
                Dim c06x05x05Row As HtsC06x05x05Data.M_HtsC06x05x05Row
                c06x05x05Row = c06x05x05.M_HtsC06x05x05.NewM_HtsC06x05x05Row
                c06x05x05Row.JimushoID = UserContext.JimushoID
                c06x05x05Row.NaibuID = UserContext.Komonsaki.NaibuID
                c06x05x05Row.JigyoYoshikiKbn = gyouBan.ToString()
                c06x05x05.M_HtsC06x05x05.AddM_HtsC06x05x05Row(c06x05x05Row)
            End If

            'データセット
            EditDataSetC06x05x05Shiharai(Report, c06x05x05Shiharai, gyouBan)
            ' The writers run only after every placeholder exists. The payment and receipt writers
            ' use different field names ("-S-" and "-U-"), so neither overwrites the other.
            EditDataSetC06x05x05Uketori(Report, c06x05x05Uketori, gyouBan)
            EditDataSetC06x05x05(Report, komonsaki, c06, c06x05x05, basic, info, htsJigyosho, gyouBan)

            '解放 
            komonsaki.Dispose()
            ' The local datasets are released once every value has been passed to the report.
            basic.Dispose()
            c06x05x05Shiharai.Dispose()
            c06x05x05Uketori.Dispose()
            c06x05x05.Dispose()
            c06.Dispose()
            htsJigyosho.Dispose()
        End Sub

        ''' <summary>
        ''' Writes each payment row for gyouBan, ordered by MeisaiID, into numbered fields. The n-th
        ''' row fills names ending "(0n)", so the third row fills names such as
        ''' "WA-C060-055-S-T-YOUTO(03)". The counter has no upper bound, so the number of field
        ''' groups written equals the number of matching rows.
        ''' </summary>
        Private Sub EditDataSetC06x05x05Shiharai(ByVal report As Framework.Report.Engine.EngineBase, _
                                            ByVal c06x05x05Shiharai As HtsC06x05x05ShiharaiMeisaiData, _
                                            ByVal gyouBan As Integer)
            ' 2015年度用に書き換え
            'データセット
            Dim shiharai As HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisaiRow

            '機能区分１なので明細の１行目へ出力
            Dim idx As Integer = 1

            'M_HtsC06x05x05ShiharaiMeisaiテーブルを取得
            Dim c06x05x05ShiharaiRows() As System.Data.DataRow
            ' Filtering on gyouBan.ToString() matches the JigyoYoshikiKbn values set by
            ' EditDataSet; the second argument sorts by MeisaiID ascending.
            c06x05x05ShiharaiRows = c06x05x05Shiharai.M_HtsC06x05x05ShiharaiMeisai.Select("JigyoYoshikiKbn = '" & gyouBan.ToString() & "'", "MeisaiID")
            'M_HtsC06x05x05ShiharaiMeisaiテーブルを出力
            For Each c06x05x05ShiharaiRow As HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisaiRow In c06x05x05ShiharaiRows
                shiharai = c06x05x05ShiharaiRow

                'ここで出力処理
                ReportText(report, "WA-C060-055-S-T-YOUTO(" & idx.ToString("0#") & ")", shiharai.NTochiYoto)                       '土地の用途
                ' vbNewLine pairs are removed from addresses before output, while IsShukushoLayer
                ' measures the unstripped value.
                ReportText(report, "WA-C060-055-S-T-SYOZAI(" & idx.ToString("0#") & ")", Replace(shiharai.TochiAddress, vbNewLine, ""))       '土地の所在地
                ReportText(report, "WA-C060-055-S-K-MEI(" & idx.ToString("0#") & ")", shiharai.NKashinushiName)                    '貸主の氏名または法人名
                ReportText(report, "WA-C060-055-S-K-SYOZAI(" & idx.ToString("0#") & ")", Replace(shiharai.KashinushiAddress, vbNewLine, ""))    '貸主の住所・所在地
                ' Each date is split into four fields by CreateDateStringYmd with the part codes
                ' "g", "y", "m" and "d", the same codes the header writer uses for the fiscal
                ' year.
                ReportText(report, "WA-C060-055-S-Z-G-MEI(" & idx.ToString("0#") & ")", HtsReportCommon.CreateDateStringYmd(shiharai.NKeiyakuKikanDateFrom, "g"))   '契約期間自自元号
                ReportText(report, "WA-C060-055-S-Z-YY(" & idx.ToString("0#") & ")", HtsReportCommon.CreateDateStringYmd(shiharai.NKeiyakuKikanDateFrom, "y"))     '契約期間自自年
                ReportText(report, "WA-C060-055-S-Z-MM(" & idx.ToString("0#") & ")", HtsReportCommon.CreateDateStringYmd(shiharai.NKeiyakuKikanDateFrom, "m"))     '契約期間自自月
                ReportText(report, "WA-C060-055-S-Z-DD(" & idx.ToString("0#") & ")", HtsReportCommon.CreateDateStringYmd(shiharai.NKeiyakuKikanDateFrom, "d"))     '契約期間自自日
                ' The contract end date is split with the same four part codes.
                ReportText(report, "WA-C060-055-S-I-G-MEI(" & idx.ToString("0#") & ")", HtsReportCommon.CreateDateStringYmd(shiharai.NKeiyakuKikanDateTo, "g"))     '契約期間至自元号
                ReportText(report, "WA-C060-055-S-I-YY(" & idx.ToString("0#") & ")", HtsReportCommon.CreateDateStringYmd(shiharai.NKeiyakuKikanDateTo, "y"))       '契約期間至自年
                ReportText(report, "WA-C060-055-S-I-MM(" & idx.ToString("0#") & ")", HtsReportCommon.CreateDateStringYmd(shiharai.NKeiyakuKikanDateTo, "m"))       '契約期間至自月
                ReportText(report, "WA-C060-055-S-I-DD(" & idx.ToString("0#") & ")", HtsReportCommon.CreateDateStringYmd(shiharai.NKeiyakuKikanDateTo, "d"))       '契約期間至自日
                ' The annual amount uses the grouped format with width 19, whereas the totals in
                ' the header writer use an ungrouped format with width 15.
                ReportText(report, "WA-C060-055-S-CHINSYAKU(" & idx.ToString("0#") & ")", HtsReportCommon.NRSetFormat(shiharai.NShiharaiChinshakuGaku, "#,###,###,###,###", 19, True))             '賃借料（年額）
                ReportText(report, "WA-C060-055-S-BIKOU(" & idx.ToString("0#") & ")", shiharai.NShiharaiBiko)  '備考

                shiharai = Nothing

                ' Advancing idx moves the next row to the next field number; the "0#" format pads
                ' it, so 9 becomes "09" and 10 stays "10".
                idx = idx + 1
            Next
        End Sub

        ''' <summary>
        ''' Mirror of the payment writer for the receipt table. It uses the same filter, sort and
        ''' numbered layout with "-U-" in place of "-S-", and reads the borrower name and address
        ''' and the receipt amount and remark columns.
        ''' </summary>
        Private Sub EditDataSetC06x05x05Uketori(ByVal report As Framework.Report.Engine.EngineBase, _
                                            ByVal c06x05x05Uketori As HtsC06x05x05UketoriMeisaiData, _
                                            ByVal gyouBan As Integer)
            ' 2015年度用に書き換え
            'データセット
            Dim uketori As HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisaiRow

            '機能区分１なので明細の１行目へ出力
            Dim idx As Integer = 1

            'M_HtsC06x05x05UketoriMeisaiテーブルを取得
            Dim c06x05x05UketoriRows() As System.Data.DataRow
            ' Same gyouBan filter and MeisaiID order as the payment list, so row numbering on both
            ' sides starts at "01".
            c06x05x05UketoriRows = c06x05x05Uketori.M_HtsC06x05x05UketoriMeisai.Select("JigyoYoshikiKbn = '" & gyouBan.ToString() & "'", "MeisaiID")
            'M_HtsC06x05x05UketoriMeisaiテーブルを出力
            For Each c06x05x05UketoriRow As HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisaiRow In c06x05x05UketoriRows
                uketori = c06x05x05UketoriRow

                'ここで出力処理
                ReportText(report, "WA-C060-055-U-T-YOUTO(" & idx.ToString("0#") & ")", uketori.NTochiYoto)                       '土地の用途
                ' Land and borrower addresses lose their line breaks here as well; the unstripped
                ' length is what IsUketoriLength checks.
                ReportText(report, "WA-C060-055-U-T-SYOZAI(" & idx.ToString("0#") & ")", Replace(uketori.TochiAddress, vbNewLine, ""))       '土地の所在地
                ReportText(report, "WA-C060-055-U-K-MEI(" & idx.ToString("0#") & ")", uketori.NKarinushiName)                    '借主の氏名または法人名
                ReportText(report, "WA-C060-055-U-K-SYOZAI(" & idx.ToString("0#") & ")", Replace(uketori.KarinushiAddress, vbNewLine, ""))    '借主の住所・所在地
                ReportText(report, "WA-C060-055-U-Z-G-MEI(" & idx.ToString("0#") & ")", HtsReportCommon.CreateDateStringYmd(uketori.NKeiyakuKikanDateFrom, "g"))   '契約期間自自元号
                ReportText(report, "WA-C060-055-U-Z-YY(" & idx.ToString("0#") & ")", HtsReportCommon.CreateDateStringYmd(uketori.NKeiyakuKikanDateFrom, "y"))     '契約期間自自年
                ReportText(report, "WA-C060-055-U-Z-MM(" & idx.ToString("0#") & ")", HtsReportCommon.CreateDateStringYmd(uketori.NKeiyakuKikanDateFrom, "m"))     '契約期間自自月
                ReportText(report, "WA-C060-055-U-Z-DD(" & idx.ToString("0#") & ")", HtsReportCommon.CreateDateStringYmd(uketori.NKeiyakuKikanDateFrom, "d"))     '契約期間自自日
                ReportText(report, "WA-C060-055-U-I-G-MEI(" & idx.ToString("0#") & ")", HtsReportCommon.CreateDateStringYmd(uketori.NKeiyakuKikanDateTo, "g"))     '契約期間至自元号
                ReportText(report, "WA-C060-055-U-I-YY(" & idx.ToString("0#") & ")", HtsReportCommon.CreateDateStringYmd(uketori.NKeiyakuKikanDateTo, "y"))       '契約期間至自年
                ReportText(report, "WA-C060-055-U-I-MM(" & idx.ToString("0#") & ")", HtsReportCommon.CreateDateStringYmd(uketori.NKeiyakuKikanDateTo, "m"))       '契約期間至自月
                ReportText(report, "WA-C060-055-U-I-DD(" & idx.ToString("0#") & ")", HtsReportCommon.CreateDateStringYmd(uketori.NKeiyakuKikanDateTo, "d"))       '契約期間至自日
                ' The receipt amount is formatted exactly like the payment amount: grouped, width
                ' 19.
                ReportText(report, "WA-C060-055-U-CHINSYAKU(" & idx.ToString("0#") & ")", HtsReportCommon.NRSetFormat(uketori.NUketoriChinshakuGaku, "#,###,###,###,###", 19, True))             '賃借料（年額）
                ReportText(report, "WA-C060-055-U-BIKOU(" & idx.ToString("0#") & ")", uketori.NUketoriBiko)  '備考

                uketori = Nothing

                idx = idx + 1
            Next
        End Sub

        ''' <summary>
        ''' Writes the page header. It sets the variant marker for gyouBan, the company name and
        ''' optional corporate number, both fiscal-year dates, the copy-type label, the three totals
        ''' and, for e-Tax, compact start and end dates.
        ''' </summary>
        Private Sub EditDataSetC06x05x05(ByVal report As Framework.Report.Engine.EngineBase, _
                                    ByVal common As CmmKomonsakiInfoData, _
                                    ByVal c06 As HtsC06Data, _
                                    ByVal c06x05x05 As HtsC06x05x05Data, _
                                    ByVal htsBasic As HtsBasicInfoData, _
                                    ByVal info As Framework.Report.Engine.OutputInfoItem, _
                                    ByVal JigyoshoInfo As HtsJigyoshoInfoData, _
                                    ByVal gyouBan As Integer)

            ' Exactly one of the two markers is visible for gyouBan 0 or 1, the only values
            ' OutputEdit passes.
            report.Visible("JigyoYoshiki-1go", gyouBan = 0)
            report.Visible("JigyoYoshiki-3go", gyouBan = 1)

            '事業初年度帳票での名称がその他なので書く 20111101
            ReportText(report, "WA-B000-000-H-MEI", UserContext.Komonsaki.Name)
            ' The corporate number is written only when the fiscal year starts on or after the
            ' date in this condition. It reads row 0, which EditDataSet guarantees exists.
            If #1/1/2016# <= UserContext.Komonsaki.FromJigyoNendo Then
                '法人番号
                ReportText(report, "HojinNumber", common.M_CmmKomonsakiInfo(0).HojinNumber)
            End If
            '事業年度
            ReportText(report, "WA-B000-000-ZGYO-ZGG", HtsReportCommon.CreateDateStringYmd(Me.UserContext.Komonsaki.FromJigyoNendo, "g"))       '事業年度自自元号
            ' Only the year part uses the WakuAri variant; the era, month and day use the plain
            ' CreateDateStringYmd.
            ReportText(report, "WA-B000-000-ZGYO-ZYY", HtsReportCommon.CreateDateStringYmdWakuAri(Me.UserContext.Komonsaki.FromJigyoNendo, "y"))     '事業年度自自年
            ReportText(report, "WA-B000-000-ZGYO-ZMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))       '事業年度自自月
            ReportText(report, "WA-B000-000-ZGYO-ZDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))       '事業年度自自日
            ' The fiscal-year end uses the same split, again with WakuAri only for the year.
            ReportText(report, "WA-B000-000-ZGYO-IGG", HtsReportCommon.CreateDateStringYmd(Me.UserContext.Komonsaki.ToJigyoNendo, "g"))         '事業年度至自元号
            ReportText(report, "WA-B000-000-ZGYO-IYY", HtsReportCommon.CreateDateStringYmdWakuAri(Me.UserContext.Komonsaki.ToJigyoNendo, "y"))       '事業年度至自年
            ReportText(report, "WA-B000-000-ZGYO-IMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))         '事業年度至自月
            ReportText(report, "WA-B000-000-ZGYO-IDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))         '事業年度至自日


            '要件に関する事項 20111215
            '控用（所定の添付書類を添付して提出）
            '事務所控用
            '提出用
            '電子申請等区分S78
            Select Case info.ReportSyurui
                ' Each listed copy type writes its own label to WR-YOUTO. Any other type, such as
                ' HikaeYou_Tenpu, matches no Case and leaves the field unwritten.
                Case ReportSyurui.HikaeYou
                    ReportText(report, "WR-YOUTO", "控用") '控用（所定の添付書類を添付して提出）
                Case ReportSyurui.HikaeYou_Jimusho
                    ReportText(report, "WR-YOUTO", "事務所控用") '事務所控用
                Case ReportSyurui.TeishutsuYou_Utsushi
                    ReportText(report, "WR-YOUTO", "提出用写") '提出用写
                Case ReportSyurui.TeishutsuYou
                    ReportText(report, "WR-YOUTO", "提出用") '提出用
            End Select
            ' Totals are read from the row whose JigyoYoshikiKbn matches gyouBan, the same filter
            ' used for the detail rows. EditDataSet adds that row when it is missing.
            Dim totalRow As HtsC06x05x05Data.M_HtsC06x05x05Row = CType(c06x05x05.M_HtsC06x05x05.Select("JigyoYoshikiKbn = '" & gyouBan.ToString() & "'")(0), HtsC06x05x05Data.M_HtsC06x05x05Row)
            ' The three totals come from stored columns of the gyouBan row, not from summing the
            ' detail rows here. They use the ungrouped format with width 15.
            ReportText(report, "WA-C060-055-S-C-KEI", HtsReportCommon.NRSetFormat(totalRow.ShiharaiChinshakuTotal, "############0", 15, True))
            ReportText(report, "WA-C060-055-U-C-KEI", HtsReportCommon.NRSetFormat(totalRow.UketoriChinshakuTotal, "############0", 15, True))
            ReportText(report, "WA-C060-055-J-CHINSYAKU", HtsReportCommon.NRSetFormat(totalRow.SashihikiChinshakuTotal, "############0", 15, True))

            '2017/11 250 エ e-Tax対応
            If (ReportCommonInfo.Instance.Etax) Then

                ' Builds an eight-digit year-month-day string from three pieces: the year with
                ' "####" and width 4, then month and day with "00" and width 2. Month 4 therefore
                ' contributes "04" and day 15 contributes "15".
                ReportText(report, "DEN-SEIREKI-ZGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Year, "####", 4, False) & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Month, "00", 2, False) & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Day, "00", 2, False))
                ' Same compact form for the end of the fiscal year.
                ReportText(report, "DEN-SEIREKI-IGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Year, "####", 4, False) & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Month, "00", 2, False) & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Day, "00", 2, False))
            End If

        End Sub

        '******************************************************************************
        'メソッド名　：IsShukushoLayer
        '機能　　　　：縮小印刷用レイヤーを出力するか判定
        '戻り値　　　：True：-> 縮小印刷用レイヤーを出力
        '　　　　　　：False：-> 縮小印刷用レイヤーを出力しない
        'ds　　　　　：対象データセット
        'gyouBan　　：事項番号（様式版数）
        '******************************************************************************
        Private Function IsShukushoLayer(ByVal ds As DataSet, ByVal gyouBan As Integer) As Boolean
            '変数宣言            
            Dim LimitMaxVal As Byte = 30    '1行に表示できる文字列数（１画面１行）        
            ' The check runs before EditDataSet and uses its own datasets, built only from the
            ' rows in ds whose JigyoYoshikiKbn equals gyouBan.
            Dim c06x05x05Shiharai As New HtsC06x05x05ShiharaiMeisaiData   'データセット
            Dim c06x05x05Uketori As New HtsC06x05x05UketoriMeisaiData   'データセット
            Dim i As Integer

            ' Merging a DataRow array adds only those rows, so the indexes 0, 1, ... below count
            ' rows of this gyouBan alone.
            c06x05x05Shiharai.Merge(ds.Tables("M_HtsC06x05x05ShiharaiMeisai").Select("JigyoYoshikiKbn = '" & gyouBan.ToString() & "'"))  '明細テーブルのデータをマージ
            c06x05x05Uketori.Merge(ds.Tables("M_HtsC06x05x05UketoriMeisai").Select("JigyoYoshikiKbn = '" & gyouBan.ToString() & "'"))  '明細テーブルのデータをマージ
            ' Rows 0 to 9 of both filtered tables are checked; positions beyond a table's row
            ' count are skipped for that side. The first
            ' over-long address on either side selects the reduced-print layers.
            For i = 0 To 9
                '各項目の文字数チェック()
                If (i < c06x05x05Shiharai.M_HtsC06x05x05ShiharaiMeisai.Count AndAlso Me.IsShiharaiLength(LimitMaxVal, c06x05x05Shiharai.M_HtsC06x05x05ShiharaiMeisai(i))) _
                    OrElse (i < c06x05x05Uketori.M_HtsC06x05x05UketoriMeisai.Count AndAlso Me.IsUketoriLength(LimitMaxVal, c06x05x05Uketori.M_HtsC06x05x05UketoriMeisai(i))) Then
                    ' One over-long address in the first ten rows of either list is enough; the
                    ' remaining rows are not examined.
                    Return True
                End If
            Next
            ' Reached when every checked address fits in 30 bytes, including when both filtered
            ' tables are empty.
            Return False
        End Function

        '******************************************************************************
        'メソッド名　：IsShiharaiLength
        '機能　　　　：1行に表示できる文字列数を超えているかどうかをチェック
        '戻り値　　　：True: 超えている場合
        '　　　　　　：False: 超えてない場合
        'limitMaxVal：1行に表示できる文字列数（１画面１行）
        'htsC06x05 ：対象データ行
        '******************************************************************************
        '2017/10 230 ウ 「施策連動事業」に係る事項に関する調書、「施策非連動事業」に係る事項に関する調書（様式第６の一）⑤、【組込工事－別記】資産に関する調書（様式第6の五の五）
        Private Function IsShiharaiLength(ByVal limitMaxVal As Byte, ByVal htsC06x05x05Shiharai As HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisaiRow) As Boolean
            ' Length is measured in Shift_JIS bytes, where a full-width character counts 2 and a
            ' half-width one counts 1. With the limit of 30, 15 full-width characters give 30
            ' bytes and pass, while 16 give 32 and exceed it.
            Dim c06x05x05Shiharai As HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisaiRow = htsC06x05x05Shiharai
            ' 土地の所在地
            If limitMaxVal < System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(c06x05x05Shiharai.TochiAddress) Then
                ' The land address is tested first; the lender address is checked only when the
                ' land address fits.
                Return True
            End If

            ' 貸主の住所・所在地
            If limitMaxVal < System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(c06x05x05Shiharai.KashinushiAddress) Then
                ' The lender address is measured the same way, against the same limit.
                Return True
            End If
            Return False
        End Function
        '******************************************************************************
        'メソッド名　：IsUketoriLength
        '機能　　　　：1行に表示できる文字列数を超えているかどうかをチェック
        '戻り値　　　：True: 超えている場合
        '　　　　　　：False: 超えてない場合
        'limitMaxVal：1行に表示できる文字列数（１画面１行）
        'htsC06x05 ：対象データ行
        '******************************************************************************
        '2017/10 230 ウ 「施策連動事業」に係る事項に関する調書、「施策非連動事業」に係る事項に関する調書（様式第６の一）⑤、【組込工事－別記】資産に関する調書（様式第6の五の五）
        Private Function IsUketoriLength(ByVal limitMaxVal As Byte, ByVal htsC06x05x05Uketori As HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisaiRow) As Boolean
            ' Same Shift_JIS byte test as IsShiharaiLength, applied to the land address and then
            ' the borrower address of a receipt row.
            Dim c06x05x05Uketori As HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisaiRow = htsC06x05x05Uketori
            ' 土地の所在地
            If limitMaxVal < System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(c06x05x05Uketori.TochiAddress) Then
                Return True
            End If

            ' 借主の住所・所在地
            If limitMaxVal < System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(c06x05x05Uketori.KarinushiAddress) Then
                ' The borrower address is checked only after the land address has passed.
                Return True
            End If
            Return False
        End Function
        ''' <summary>
        ''' Every field is written under two names, objname and objname with "-S" appended. A call
        ''' for "WA-C060-055-S-BIKOU(01)" therefore also sets "WA-C060-055-S-BIKOU(01)-S".
        ''' </summary>
        Private Sub ReportText(ByVal report As Framework.Report.Engine.EngineBase, ByVal objname As String, ByVal value As Object)
            report.Text(objname, value)
            report.Text(objname & "-S", value)
        End Sub

        '******************************************************************************
        '--------------------------------------------------------------
        'Reportを出力します。
        '--------------------------------------------------------------
        '--------------------------------------------------------------
        '引数；
        '--------------------------------------------------------------
        '2017/10 230 ウ 「施策連動事業」に係る事項に関する調書、「施策非連動事業」に係る事項に関する調書（様式第６の一）⑤（様式第６の五の五）
        Public Overrides Sub OutputEdit(ByVal Report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)
            'データセットマージ
            Dim basic As New HtsBasicInfoData
            ' Only row 0 of the basic-info table decides the page range. Unlike EditDataSet, this
            ' method adds no placeholder row before reading it.
            basic.Merge(info.Data.Tables("M_HtsBasicInfo"))
            '事業年度回数設定
            Dim ginouKubunCount As Integer = 1
            'ループ用の初期値
            Dim startKaisu As Integer = 0
            '機能区分１回数設定
            If basic.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
                ' Kbn "0": the loop runs from 0 to 0, giving one page with gyouBan 0.
                ginouKubunCount = 0
                startKaisu = 0
            Else
                If basic.M_HtsBasicInfo(0).DenkiKyokyuGyoKbn = True Then
                    ' DenkiKyokyuGyoKbn True: the loop runs from 1 to 1, giving one page with
                    ' gyouBan 1.
                    ginouKubunCount = 1
                    startKaisu = 1
                Else
                    ' Otherwise the loop runs from 0 to 1, producing two pages, gyouBan 0 then 1.
                    ginouKubunCount = 1
                    startKaisu = 0
                End If
            End If
            Dim gyouBan As Integer

            ' Each pass opens a form, fills it and closes it, and the Finally block closes it even
            ' when filling throws.
            For gyouBan = startKaisu To ginouKubunCount
                Try
                    ' The e-Tax path picks the form by gyouBan and always sets layers B and C,
                    ' without calling IsShukushoLayer.
                    If ReportCommonInfo.Instance.Etax Then

                        If gyouBan = 0 Then
                            Report.FormOpen("HTC65500_2_Dai1Go", False)
                        Else
                            Report.FormOpen("HTC65500_2_Dai3Go", False)
                        End If

                        Report.LayerSet("B,C") '縮小印刷用
                    Else
                        Select Case ReportCommonInfo.Instance.PrintSyurui
                            ' The Syukusho case and any unlisted print type open no form in this
                            ' method before the steps below.
                            Case PrintSyurui.Syukusho
                            Case PrintSyurui.Detail
                                ' The attached-copy type uses its own form with fixed layers A and
                                ' B; every other type uses HTC65500_2 with layers chosen from
                                ' address lengths.
                                If info.ReportSyurui = ReportSyurui.HikaeYou_Tenpu Then
                                    Report.FormOpen("HTC65501", False)
                                    Report.LayerSet("A,B") '控
                                Else
                                    Report.FormOpen("HTC65500_2", False)
                                    ' Layers B and C are chosen when any address in the first ten
                                    ' rows for this gyouBan exceeds 30 Shift_JIS bytes; otherwise
                                    ' A and C are used.
                                    If Me.IsShukushoLayer(info.Data, gyouBan) Then
                                        Report.LayerSet("B,C") '縮小印刷用
                                    Else
                                        Report.LayerSet("A,C,") '縮小印刷以外用
                                    End If
                                End If
                            Case Else
                        End Select
                    End If

                    '座標補正
                    PositionSetting(Report, info)
                    ' PositionSetting is called with the same report and info before any field of
                    ' this page is written.
                    EditDataSet(Report, info, gyouBan)
                Finally
                    ' FormClose pairs with this pass's FormOpen, so the next gyouBan starts on a
                    ' new form.
                    Report.FormClose()
                End Try
            Next gyouBan
        End Sub

    End Class
End Namespace
