' ************************************************************************************************
' * 制作日  ：20150304
' * 処理概要：サービス区分別証明書印刷
' ************************************************************************************************
Namespace Pap05.Hts.Report2025
''' <summary>
''' Prints one page per form type: OutputEdit picks which gyouBan values (0, 1 or both) to produce
''' and opens a form for each. EditDataSet then copies the data tables, adds placeholder rows where
''' data is missing, and passes them to three private writers: the Shiharai details, the Uketori
''' details, and the header with totals.
''' </summary>
<Framework.Library.Attribute.ClassVersionAttribute("11.4.0")> _
Public Class HtsC06x05x04Edit
    Inherits Framework.Report.Engine.EditBase
    ' クラス名
    Private Const ClassName As String = "HtsC06x05x05x04Edit"

    ' ************************************************************************************************
    ' * 処理概要：EditDataSetの編集を行う
    ' * 戻り値  ：なし
    ' * 備考    ：
    ' ************************************************************************************************
    Public Sub EditDataSet(ByVal Report As Framework.Report.Engine.EngineBase, _
                           ByVal info As Framework.Report.Engine.OutputInfoItem, _
                           ByVal gyouBan As Integer)
        ' Each table is merged into its own new typed dataset, so the placeholder rows added below
        ' go into these copies rather than into info.Data.
        Dim common As Data2025.CmmKomonsakiInfoData = New Data2025.CmmKomonsakiInfoData
        Dim htsBasic As Data2025.HtsBasicInfoData = New Data2025.HtsBasicInfoData
        Dim c06x05x04Shiharai As Data2025.HtsC06x05x04ShiharaiMeisaiData = New Data2025.HtsC06x05x04ShiharaiMeisaiData
        Dim c06x05x04Uketori As Data2025.HtsC06x05x04UketoriMeisaiData = New Data2025.HtsC06x05x04UketoriMeisaiData
        Dim c06x05x04 As Data2025.HtsC06x05x04Data = New Data2025.HtsC06x05x04Data
        Dim c06 As Data2025.HtsC06Data = New Data2025.HtsC06Data
        Dim JigyoshoInfo As Data2025.HtsJigyoshoInfoData = New Data2025.HtsJigyoshoInfoData

        common.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
        htsBasic.Merge(info.Data.Tables("M_HtsBasicInfo"))
        c06x05x04Shiharai.Merge(info.Data.Tables("M_HtsC06x05x04ShiharaiMeisai"))
        c06x05x04Uketori.Merge(info.Data.Tables("M_HtsC06x05x04UketoriMeisai"))
        c06x05x04.Merge(info.Data.Tables("M_HtsC06x05x04"))
        c06.Merge(info.Data.Tables("M_HtsC06"))
        JigyoshoInfo.Merge(info.Data.Tables("M_HtsJigyoshoInfo"))

        '補正②Ver36 事務所共通情報が取得できない場合、管理者情報を設定 2018/02/14--------------start
        If 0 = common.M_CmmKomonsakiInfo.Count Then
            ' When the office table is empty, a row holding only the UserContext office ID and
            ' NaibuID is added, so common.M_CmmKomonsakiInfo(0) in EditDataSetC06x05x04 always
            ' finds a row.
            Dim row As Data2025.CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = common.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
            row.JimushoID = UserContext.JimushoID
            row.NaibuID = UserContext.Komonsaki.NaibuID
            common.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(row)
        End If
        '補正②Ver36 事務所共通情報が取得できない場合、管理者情報を設定 2018/02/14--------------end

        '補正②Ver36 事務所基本情報が取得できない場合、管理者情報を設定 2018/02/14--------------start
        If 0 = htsBasic.M_HtsBasicInfo.Count Then
            ' Same fallback for the basic info table: an empty table ends up with exactly one row
            ' holding the UserContext IDs.
            Dim row As Data2025.HtsBasicInfoData.M_HtsBasicInfoRow = htsBasic.M_HtsBasicInfo.NewM_HtsBasicInfoRow
            row.JimushoID = UserContext.JimushoID
            row.NaibuID = UserContext.Komonsaki.NaibuID
            htsBasic.M_HtsBasicInfo.AddM_HtsBasicInfoRow(row)
        End If
        '補正②Ver36 事務所基本情報が取得できない場合、管理者情報を設定 2018/02/14--------------end

        '補正②Ver36 取得できない場合、行を追加する 2018/02/19--------------start
        If 0 = c06x05x04Shiharai.M_HtsC06x05x04ShiharaiMeisai.Select("JigyoYoshikiKbn = '" + gyouBan.ToString + "'").Length Then
            ' The filter counts only rows whose JigyoYoshikiKbn equals gyouBan as text, e.g.
            ' gyouBan 1 gives JigyoYoshikiKbn = '1'. If none match, one placeholder row tagged
            ' with that value and NMeisaiID 0 is added, so the Shiharai writer still makes one
            ' pass and writes slot 01.
            Dim row As Data2025.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisaiRow = c06x05x04Shiharai.M_HtsC06x05x04ShiharaiMeisai.NewM_HtsC06x05x04ShiharaiMeisaiRow
            row.JimushoID = UserContext.JimushoID
            row.NaibuID = UserContext.Komonsaki.NaibuID
            row.JigyoYoshikiKbn = gyouBan.ToString
            row.NMeisaiID = 0
            c06x05x04Shiharai.M_HtsC06x05x04ShiharaiMeisai.AddM_HtsC06x05x04ShiharaiMeisaiRow(row)
        End If
        '補正②Ver36 取得できない場合、行を追加する 2018/02/19--------------end

        '補正②Ver36 取得できない場合、行を追加する 2018/02/19--------------start
        If 0 = c06x05x04Uketori.M_HtsC06x05x04UketoriMeisai.Select("JigyoYoshikiKbn = '" + gyouBan.ToString + "'").Length Then
            ' Same placeholder rule for the Uketori details, with MeisaiID set to 0.
            Dim row As Data2025.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisaiRow = c06x05x04Uketori.M_HtsC06x05x04UketoriMeisai.NewM_HtsC06x05x04UketoriMeisaiRow
            row.JimushoID = UserContext.JimushoID
            row.NaibuID = UserContext.Komonsaki.NaibuID
            row.JigyoYoshikiKbn = gyouBan.ToString
            row.MeisaiID = 0
            c06x05x04Uketori.M_HtsC06x05x04UketoriMeisai.AddM_HtsC06x05x04UketoriMeisaiRow(row)
        End If
        '補正②Ver36 取得できない場合、行を追加する 2018/02/19--------------end

        '補正②Ver36 取得できない場合、行を追加する 2018/02/19--------------start
        If 0 = c06x05x04.M_HtsC06x05x04.Select("JigyoYoshikiKbn = '" + gyouBan.ToString + "'").Length Then
            ' This placeholder matters most, because EditDataSetC06x05x04 takes element (0) of the
            ' same filtered Select for the totals, and an empty result would leave nothing to
            ' index.
            Dim row As Data2025.HtsC06x05x04Data.M_HtsC06x05x04Row = c06x05x04.M_HtsC06x05x04.NewM_HtsC06x05x04Row
            row.JimushoID = UserContext.JimushoID
            row.NaibuID = UserContext.Komonsaki.NaibuID
            row.JigyoYoshikiKbn = gyouBan.ToString
            c06x05x04.M_HtsC06x05x04.AddM_HtsC06x05x04Row(row)
        End If
        '補正②Ver36 取得できない場合、行を追加する 2018/02/19--------------end

        '支払明細
        EditDataSetC06x05x04Shiharai(Report, c06x05x04Shiharai, gyouBan)

        '受取明細
        EditDataSetC06x05x04Uketori(Report, c06x05x04Uketori, gyouBan)

        ' Header, visibility and totals are written after both detail lists, and every writer
        ' receives datasets that already hold a row for gyouBan.
        EditDataSetC06x05x04(Report, common, c06, c06x05x04, htsBasic, info, JigyoshoInfo, gyouBan)

        ' The datasets are disposed only after all three writers have returned, since each writer
        ' reads the typed rows directly.
        common.Dispose()
        htsBasic.Dispose()
        c06x05x04Shiharai.Dispose()
        c06x05x04Uketori.Dispose()
        c06x05x04.Dispose()
        c06.Dispose()
        JigyoshoInfo.Dispose()
    End Sub

    ' ************************************************************************************************
    ' * 処理概要：EditDataSetの内容をレポートに設定する
    ' * 戻り値  ：なし
    ' * 備考    ：
    ' ************************************************************************************************
    Private Sub EditDataSetC06x05x04Shiharai(ByVal report As Framework.Report.Engine.EngineBase, _
                                             ByVal c06x05x04Shiharai As Data2025.HtsC06x05x04ShiharaiMeisaiData, _
                                             ByVal gyouBan As Integer)
        ' i numbers the form slots from 1, and i.ToString("0#") pads to two digits, so the first
        ' three rows go to fields ending (01), (02) and (03), and a tenth row goes to (10).
        Dim i As Integer = 1
        Dim row As Data2025.HtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisaiRow
        ' Rows for other gyouBan values are skipped, and the rest are written in ascending
        ' MeisaiID order, so slot numbers follow MeisaiID rather than table order.
        For Each row In c06x05x04Shiharai.M_HtsC06x05x04ShiharaiMeisai.Select("JigyoYoshikiKbn = '" + gyouBan.ToString + "'", "MeisaiID")
            With row
                report.Text("WA-C060-054-S-KBN(" & i.ToString("0#") & ")", .NShiharaiKbn)
                report.Text("WA-C060-054-S-MEI(" & i.ToString("0#") & ")", .NKariireName)
                report.Text("WA-C060-054-S-SYOZAI(" & i.ToString("0#") & ")", .NKariireAddress)
                ' Both amount columns go through HtsReportCommon.NRSetFormat with a comma-grouped
                ' pattern and width 19, whereas the totals in EditDataSetC06x05x04 use an
                ' ungrouped pattern of width 15.
                report.Text("WA-C060-054-S-RISI(" & i.ToString("0#") & ")", HtsReportCommon.NRSetFormat(.NShiharaiRishiGaku, "#,###,###,###,###", 19, True))
                report.Text("WA-C060-054-S-KARIIRE(" & i.ToString("0#") & ")", HtsReportCommon.NRSetFormat(.NKariireKimatsuGenzaiGaku, "#,###,###,###,###", 19, True))
                report.Text("WA-C060-054-S-BIKOU(" & i.ToString("0#") & ")", .NBiko)
            End With
            ' The slot number advances once per written row, so slots stay consecutive even when
            ' MeisaiID values have gaps.
            i = i + 1
        Next

    End Sub
    ' ************************************************************************************************
    ' * 処理概要：EditDataSetの内容をレポートに設定する
    ' * 戻り値  ：なし
    ' * 備考    ：
    ' ************************************************************************************************
    Private Sub EditDataSetC06x05x04Uketori(ByVal report As Framework.Report.Engine.EngineBase, _
                                            ByVal c06x05x04Uketori As Data2025.HtsC06x05x04UketoriMeisaiData, _
                                            ByVal gyouBan As Integer)
        ' Mirrors the Shiharai writer, using the U- field prefix and the Uketori columns; slot
        ' numbering and ordering work the same way.
        Dim i As Integer = 1
        Dim row As Data2025.HtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisaiRow
        For Each row In c06x05x04Uketori.M_HtsC06x05x04UketoriMeisai.Select("JigyoYoshikiKbn = '" + gyouBan.ToString + "'", "MeisaiID")
            With row
                report.Text("WA-C060-054-U-KBN(" & i.ToString("0#") & ")", .NUketoriKbn)
                report.Text("WA-C060-054-U-MEI(" & i.ToString("0#") & ")", .NKashitsukeName)
                report.Text("WA-C060-054-U-SYOZAI(" & i.ToString("0#") & ")", .NKashitsukeAddress)
                ' Same amount formatting as the Shiharai writer; the remark column here reads
                ' NUketoriBiko rather than NBiko.
                report.Text("WA-C060-054-U-RISI(" & i.ToString("0#") & ")", HtsReportCommon.NRSetFormat(.NUketoriRishiGaku, "#,###,###,###,###", 19, True))
                report.Text("WA-C060-054-U-KASITUKE(" & i.ToString("0#") & ")", HtsReportCommon.NRSetFormat(.NKashitsukeKimatsuGenzaiGaku, "#,###,###,###,###", 19, True))
                report.Text("WA-C060-054-U-BIKOU(" & i.ToString("0#") & ")", .NUketoriBiko)
            End With
            i = i + 1
        Next

    End Sub
    ' ************************************************************************************************
    ' * 処理概要：EditDataSetの内容をレポートに設定する
    ' * 戻り値  ：なし
    ' * 備考    ：
    ' ************************************************************************************************
    Private Sub EditDataSetC06x05x04(ByVal report As Framework.Report.Engine.EngineBase, _
                                     ByVal common As Data2025.CmmKomonsakiInfoData, _
                                     ByVal c06 As Data2025.HtsC06Data, _
                                     ByVal c06x05x04 As Data2025.HtsC06x05x04Data, _
                                     ByVal htsBasic As Data2025.HtsBasicInfoData, _
                                     ByVal info As Framework.Report.Engine.OutputInfoItem, _
                                     ByVal JigyoshoInfo As Data2025.HtsJigyoshoInfoData, _
                                     ByVal gyouBan As Integer)

        '表示・非表示
        report.Visible("JigyoYoshiki-1go", gyouBan = 0)
        ' Exactly one of the two titles is shown per page: gyouBan 0 shows JigyoYoshiki-1go and
        ' gyouBan 1 shows JigyoYoshiki-3go, matching the Dai1Go and Dai3Go forms that OutputEdit
        ' opens under e-Tax.
        report.Visible("JigyoYoshiki-3go", gyouBan = 1)

        ' The name is taken from UserContext, not from the merged common table.
        report.Text("WA-B000-000-H-MEI", UserContext.Komonsaki.Name)

        '法人番号
        If #1/1/2016# <= UserContext.Komonsaki.FromJigyoNendo Then
            ' Printed only for fiscal periods starting on or after the cutoff in the condition.
            ' Row (0) always exists because EditDataSet adds one when the table is empty.
            report.Text("HojinNumber", common.M_CmmKomonsakiInfo(0).HojinNumber)
        End If

        'UserContextの情報をセット
        report.Text("WA-B000-000-ZGYO-ZGG", HtsReportCommon.CreateDateStringYmd(MyBase.UserContext.Komonsaki.FromJigyoNendo, "g"))
        ' FromJigyoNendo is split into four fields by passing the part codes "g", "y", "m" and
        ' "d"; only the year field goes through CreateDateStringYmdWakuAri.
        report.Text("WA-B000-000-ZGYO-ZYY", HtsReportCommon.CreateDateStringYmdWakuAri(MyBase.UserContext.Komonsaki.FromJigyoNendo, "y")) '枠付加 2018/02/28
        report.Text("WA-B000-000-ZGYO-ZMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
        report.Text("WA-B000-000-ZGYO-ZDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))
        ' Same four-field split for ToJigyoNendo, again with only the year going through the
        ' WakuAri variant.
        report.Text("WA-B000-000-ZGYO-IGG", HtsReportCommon.CreateDateStringYmd(MyBase.UserContext.Komonsaki.ToJigyoNendo, "g"))
        report.Text("WA-B000-000-ZGYO-IYY", HtsReportCommon.CreateDateStringYmdWakuAri(MyBase.UserContext.Komonsaki.ToJigyoNendo, "y")) '枠付加 2018/02/28
        report.Text("WA-B000-000-ZGYO-IMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
        report.Text("WA-B000-000-ZGYO-IDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))

        ' The purpose label depends on the report kind; any kind not listed, such as MIHON, leaves
        ' WR-YOUTO untouched.
        Select Case info.ReportSyurui
            Case Framework.Report.Engine.ReportSyurui.KEEP
                report.Text("WR-YOUTO", "控用")
            Case Framework.Report.Engine.ReportSyurui.KEEP_JIMUSHO
                report.Text("WR-YOUTO", "事務所控用")
            Case Framework.Report.Engine.ReportSyurui.SHE_SHA_YO
                report.Text("WR-YOUTO", "提出用写") '見栄え資料
            Case Framework.Report.Engine.ReportSyurui.TEISHUTSU
                report.Text("WR-YOUTO", "提出用")
            Case Else

        End Select

        'その他
        Dim totalRow As Data2025.HtsC06x05x04Data.M_HtsC06x05x04Row = CType(c06x05x04.M_HtsC06x05x04.Select("JigyoYoshikiKbn = '" + gyouBan.ToString + "'")(0), Data2025.HtsC06x05x04Data.M_HtsC06x05x04Row)
        ' totalRow is the first row whose JigyoYoshikiKbn matches gyouBan, and EditDataSet
        ' guarantees at least one such row. The three totals are printed as stored, not summed
        ' from the detail rows written above.
        report.Text("WA-C060-054-S-RISI-KEI", HtsReportCommon.NRSetFormat(totalRow.NShiharaiRishiTotal, "############0", 15, True))
        report.Text("WA-C060-054-U-RISI-KEI", HtsReportCommon.NRSetFormat(totalRow.NUketoriRishiTotal, "############0", 15, True))
        report.Text("WA-C060-054-J-RISI", HtsReportCommon.NRSetFormat(totalRow.NSashihikiRishiTotal, "############0", 15, True))

        'e-Tax対応 2014/10/28
        If Framework.Report.Engine.ReportCommonInfo.Instance.Etax Then
            ' For e-Tax the start date is also written as a single string: year, month and day are
            ' each formatted through NRSetFormat, with "####" for the year and "00" for month and
            ' day, and joined with no separators.
            report.Text("DEN-SEIREKI-ZGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Year, "####", 4, False) & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Month, "00", 2, False) & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Day, "00", 2, False))
            ' Same single-string form for ToJigyoNendo, built from its year, month and day in that
            ' order.
            report.Text("DEN-SEIREKI-IGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Year, "####", 4, False) & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Month, "00", 2, False) & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Day, "00", 2, False))
        End If

    End Sub

    ' ************************************************************************************************
    ' * 処理概要：和暦の文字列を返す
    ' * 戻り値  ：和暦の文字列
    ' * 備考    ：
    ' ************************************************************************************************
    Private Function CreateDateString(ByVal dt As Date) As String

        ' Converts dt with DateUtil.ToJapaneseEra and builds text when the era year is 1, writing
        ' 元 in place of the year number.
        Dim du As New Framework.Library.DateUtil
        Dim era As New Framework.Library.JapaneseEra

        era = du.ToJapaneseEra(dt)
        ' Month and day use the "##" format, which drops leading zeros, and LSet pads each on the
        ' right to two characters. Month 5 and day 1 therefore give the era name, 元, "5 ", a dot,
        ' then "1 ".
        If era.Year = 1 Then
            '2014/09/17始期対応
            Return era.Era + "元" + _
                   LSet(era.Month.ToString("##"), 2) + "." + _
                   LSet(era.Day.ToString("##"), 2)
        End If
    End Function

    '******************************************************************************
    ' 機能:帳票編集処理を行う関数
    ' 引数:Report   - In - EngineBase
    '      info     - In - OutputInfoItem
    ' 機能説明
    '　見出しフォームをオープンの後、基本編集を行う処理を呼び出し
    '******************************************************************************
    Public Overrides Sub OutputEdit(ByVal Report As Framework.Report.Engine.EngineBase, _
                                    ByVal info As Framework.Report.Engine.OutputInfoItem)

        'サービス区分
        Dim kyotaku As Data2025.HtsBasicInfoData = New Data2025.HtsBasicInfoData
        ' Only the first basic info row decides which form types are printed.
        kyotaku.Merge(info.Data.Tables("M_HtsBasicInfo"))

        ' With no basic info row these defaults stay, so the loop prints both gyouBan 0 and
        ' gyouBan 1.
        Dim loopEd As Integer = 1
        Dim loopSt As Integer = 0

        If 0 < kyotaku.M_HtsBasicInfo.Count Then
        ' JigyoYoshikiKbn "0" gives loopSt 0 and loopEd 0, a single gyouBan 0 page. Any other
        ' value gives only gyouBan 1 when DenkiKyokyuGyoKbn is true, otherwise both 0 and 1.
        Select Case kyotaku.M_HtsBasicInfo(0).JigyoYoshikiKbn
            Case "0"
                loopEd = 0
                loopSt = 0
            Case Else
                If kyotaku.M_HtsBasicInfo(0).DenkiKyokyuGyoKbn Then
                    loopEd = 1
                    loopSt = 1
                Else
                    loopEd = 1
                    loopSt = 0
                End If
        End Select
        End If

        ' Each pass opens, fills and closes one form page for a single form type. gyouBan is both
        ' the JigyoYoshikiKbn value used to select the detail rows and the totals row.
        For gyouBan As Integer = loopSt To loopEd
            ' The Finally block closes the form on every pass, including when PositionSetting or
            ' EditDataSet throws, and also on passes where the print kind opened no form.
            Try
                '見出し
                If Framework.Report.Engine.ReportCommonInfo.Instance.Etax Then 'e-Tax対応 2014/10/28
                    If gyouBan = 0 Then
                        ' Under e-Tax the form depends on gyouBan: Dai1Go for 0 and Dai3Go for 1,
                        ' and both get layers A and B.
                        Report.FormOpen("HTC65400_2_Dai1Go", False)
                    Else
                        Report.FormOpen("HTC65400_2_Dai3Go", False)
                    End If
                    Report.LayerSet("A,B")
                Else
                    ' Outside e-Tax the form does not depend on gyouBan, so which title appears
                    ' comes only from the visibility switches in EditDataSetC06x05x04.
                    Select Case Framework.Report.Engine.ReportCommonInfo.Instance.PrintSyurui

                        ' KEI and any unlisted print kinds open no form here.
                        Case Framework.Report.Engine.PrintSyurui.KEI
                            '計算書用紙以外は印刷しない
                        Case Framework.Report.Engine.PrintSyurui.ORIGINAL
                            '原紙用紙
                            If info.ReportSyurui = Framework.Report.Engine.ReportSyurui.MIHON Then
                                ' A MIHON report uses the HTC65401 form; every other report kind
                                ' uses HTC65400_2.
                                Report.FormOpen("HTC65401", False)
                            Else
                                Report.FormOpen("HTC65400_2", False)
                            End If
                            Report.LayerSet("A,B")
                        Case Else
                    End Select
                End If 'e-Tax対応 2014/10/28

                'タイトル位置の設定//請求欄
                PositionSetting(Report, info)


                '可変情報
                EditDataSet(Report, info, gyouBan)
            Finally
                ' Runs once per gyouBan, so each form type is closed before the next pass opens
                ' its own form.
                Report.FormClose()
            End Try
        Next

    End Sub

End Class
End Namespace
