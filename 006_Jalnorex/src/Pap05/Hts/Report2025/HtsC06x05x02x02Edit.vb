' Writes one tax-form page per business-type row for the client in UserContext, taking its figures
' from typed datasets carried in OutputInfoItem.Data. OutputEdit reads the basic-info row to
' decide whether index 0, index 1 or both are printed. For each index it opens a form, calls
' PositionSetting and then EditDataSet, and closes the form in a Finally block. EditDataSet merges
' the needed tables into typed datasets and adds default rows so that later indexed reads find
' data. It then hands everything to EditDataSetC06x05x02x02, which writes the header, amounts,
' counts and marks into named report fields on the form that OutputEdit opened.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.ServiceGateway2025


Namespace Pap05.Hts.Report2025
    ''' <summary>別表６(５)の２面の２ Editクラス</summary>
    ''' <remarks></remarks>
    <ClassVersion("11.4.0")>
    Public Class HtsC06x05x02x02Edit
        Inherits EditBase

        ''' <summary>クラス名</summary>
        Private Const ClassName As String = "HtsC06x05x02x02Edit"

        ''' <summary>
        ''' 別表６(５)の２面の２
        ''' </summary>
        ''' <param name="Report">レポートエンジン</param>
        ''' <param name="info">帳票編集クラスに渡すオブジェクト</param>
        ''' <remarks></remarks>
        Public Sub EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem, ByVal gyouBan As Integer)
            ' Each dataset is created fresh for this call and filled by merging the table of the
            ' same name from info.Data, so the rows added below belong to these local datasets.
            Dim commonInfoData As New CmmKomonsakiInfoData()         '顧問先情報
            Dim HtsBasicInfo As New HtsBasicInfoData()               '基本情報
            Dim c06x05x02x02 As New HtsC06x05x02x02Data
            Dim c06 As New HtsC06Data
            Dim JigyoshoInfo As New HtsJigyoshoInfoData

            commonInfoData.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            HtsBasicInfo.Merge(info.Data.Tables("M_HtsBasicInfo"))
            c06x05x02x02.Merge(info.Data.Tables("M_HtsC06x05x02x02"))
            c06.Merge(info.Data.Tables("M_HtsC06"))
            JigyoshoInfo.Merge(info.Data.Tables("M_HtsJigyoshoInfo"))

            ' When no client-info row was supplied, a row holding only the office and internal IDs
            ' from UserContext is added, so that common.M_CmmKomonsakiInfo(0) in the writer finds
            ' a row.
            If 0 = commonInfoData.M_CmmKomonsakiInfo.Count Then
                Dim newRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = commonInfoData.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow()

                newRow.JimushoID = UserContext.JimushoID
                newRow.NaibuID = UserContext.Komonsaki.NaibuID

                commonInfoData.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(newRow)
            End If

            ' The basic-info table gets the same default-row rule; its columns other than the two
            ' IDs keep the new row's defaults.
            If 0 = HtsBasicInfo.M_HtsBasicInfo.Count Then
                Dim newRow As HtsBasicInfoData.M_HtsBasicInfoRow = HtsBasicInfo.M_HtsBasicInfo.NewM_HtsBasicInfoRow
                '自動採番項目

                newRow.JimushoID = UserContext.JimushoID
                newRow.NaibuID = UserContext.Komonsaki.NaibuID

                HtsBasicInfo.M_HtsBasicInfo.AddM_HtsBasicInfoRow(newRow)
            End If

            ' Placeholder rows are added up to and including index gyouBan, so the (gyouBan)
            ' lookups find a row.
            Do While c06x05x02x02.M_HtsC06x05x02x02.Count <= gyouBan
                Dim newRow As HtsC06x05x02x02Data.M_HtsC06x05x02x02Row = c06x05x02x02.M_HtsC06x05x02x02.NewM_HtsC06x05x02x02Row()
                '自動採番項目

                newRow.JimushoID = UserContext.JimushoID
                newRow.NaibuID = UserContext.Komonsaki.NaibuID
                ' JigyoYoshikiKbn is taken from the row count before the add, so each padded row
                ' gets its own index as text: with an empty table and gyouBan 1, the loop adds
                ' "0", then "1", and stops when Count reaches 2. Rows already present keep their
                ' values, and nothing is removed when there are more rows than gyouBan + 1.
                newRow.JigyoYoshikiKbn = c06x05x02x02.M_HtsC06x05x02x02.Count.ToString()

                c06x05x02x02.M_HtsC06x05x02x02.AddM_HtsC06x05x02x02Row(newRow)
            Loop

            ' Writing happens only after all padding is done, and the datasets are disposed after
            ' this call returns.
            EditDataSetC06x05x02x02(Report, commonInfoData, c06, c06x05x02x02, HtsBasicInfo, info, JigyoshoInfo, gyouBan)

            commonInfoData.Dispose()
            HtsBasicInfo.Dispose()
            c06x05x02x02.Dispose()
            c06.Dispose()
            JigyoshoInfo.Dispose()
        End Sub

        ''' <summary>
        ''' Writes every field of one page from row gyouBan of the detail table. gyouBan also picks
        ''' the header mark: 0 shows JigyoYoshiki-1go, 1 shows JigyoYoshiki-3go, and any other value
        ''' shows neither.
        ''' </summary>
        Private Sub EditDataSetC06x05x02x02(ByVal report As EngineBase, ByVal common As CmmKomonsakiInfoData,
                                          ByVal c06 As HtsC06Data,
                                          ByVal c06x05x02x02 As HtsC06x05x02x02Data, ByVal htsBasic As HtsBasicInfoData,
                                          ByVal info As OutputInfoItem, ByVal JigyoshoInfo As HtsJigyoshoInfoData, ByVal gyouBan As Integer)

            report.Visible("JigyoYoshiki-1go", gyouBan = 0)
            report.Visible("JigyoYoshiki-3go", gyouBan = 1)

            report.Text("WA-B000-000-H-MEI", UserContext.Komonsaki.Name) '顧問先名
            '法人番号
            If UserContext.Komonsaki.FromJigyoNendo >= New Date(2016, 1, 1) Then
                ' The corporate number is written only for periods starting on or after 1 January
                ' 2016. Row 0 is present because EditDataSet adds a row when the table is empty.
                report.Text("HojinNumber", common.M_CmmKomonsakiInfo(0).HojinNumber)
            End If
            ' Each period date is split by HtsReportCommon into four fields: era ("g"), year,
            ' month and day. Only the year uses the WakuAri variant. The start comes from
            ' FromJigyoNendo and the end from ToJigyoNendo.
            report.Text("WA-B000-000-ZGYO-ZGG", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "g"))
            report.Text("WA-B000-000-ZGYO-ZYY", HtsReportCommon.CreateDateStringYmdWakuAri(UserContext.Komonsaki.FromJigyoNendo, "y"))
            report.Text("WA-B000-000-ZGYO-ZMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
            report.Text("WA-B000-000-ZGYO-ZDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))
            report.Text("WA-B000-000-ZGYO-IGG", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "g"))
            report.Text("WA-B000-000-ZGYO-IYY", HtsReportCommon.CreateDateStringYmdWakuAri(UserContext.Komonsaki.ToJigyoNendo, "y"))
            report.Text("WA-B000-000-ZGYO-IMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
            report.Text("WA-B000-000-ZGYO-IDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))
            ' The use label depends on the report kind; for 提出用OCR and any kind not listed,
            ' WR-YOUTO is left unwritten.
            Select Case info.ReportSyurui
                Case ReportSyurui.控
                    report.Text("WR-YOUTO", "控用")
                Case ReportSyurui.事務所控
                    report.Text("WR-YOUTO", "事務所控用")
                Case ReportSyurui.提出用写                  '2019/06/28
                    report.Text("WR-YOUTO", "提出用写")
                Case ReportSyurui.提出用
                    report.Text("WR-YOUTO", "提出用")
            End Select
            ' 報酬給与額
            report.Text("WA-C060-522-01", HtsReportCommon.NRSetFormat(c06x05x02x02.M_HtsC06x05x02x02(gyouBan).FukakachiHoshuKyuyoGaku, "#############", 15, True))

            report.Text("WA-C060-522-02", HtsReportCommon.NRSetFormat(c06x05x02x02.M_HtsC06x05x02x02(gyouBan).FukakachiJunShiharaiRishiGaku, "#############", 15, True))

            report.Text("WA-C060-522-03", HtsReportCommon.NRSetFormat(c06x05x02x02.M_HtsC06x05x02x02(gyouBan).FukakachiJunShiharaiChinshakuGaku, "#############", 15, True))

            report.Text("WA-C060-522-04", HtsReportCommon.NRSetFormat(c06x05x02x02.M_HtsC06x05x02x02(gyouBan).FukakachiTannendoSonekiGaku, "#############", 15, True))

            ' The detail amounts above use an all-# pattern, while this total and the other totals
            ' below end in a "0" placeholder; all of them are written at width 15.
            report.Text("WA-C060-522-05", HtsReportCommon.NRSetFormat(c06x05x02x02.M_HtsC06x05x02x02(gyouBan).FukakachiGaku, "############0", 15, True))

            ' 報酬給与額[国外事業]
            report.Text("WA-C060-522-06", HtsReportCommon.NRSetFormat(c06x05x02x02.M_HtsC06x05x02x02(gyouBan).ForeignHoshuKyuyoGaku, "#############", 15, True))

            report.Text("WA-C060-522-07", HtsReportCommon.NRSetFormat(c06x05x02x02.M_HtsC06x05x02x02(gyouBan).ForeignJunShiharaiRishiGaku, "#############", 15, True))

            report.Text("WA-C060-522-08", HtsReportCommon.NRSetFormat(c06x05x02x02.M_HtsC06x05x02x02(gyouBan).ForeignJunShiharaiChinshakuGaku, "#############", 15, True))

            report.Text("WA-C060-522-09", HtsReportCommon.NRSetFormat(c06x05x02x02.M_HtsC06x05x02x02(gyouBan).ForeignTannendoSonekiGaku, "#############", 15, True))

            report.Text("WA-C060-522-10", HtsReportCommon.NRSetFormat(c06x05x02x02.M_HtsC06x05x02x02(gyouBan).ForeignFukakachiGaku, "############0", 15, True))
            ' Code "0" shows only CIRCLE-KUBUN and code "1" shows only CIRCLE-ANBUN. Any other
            ' code, such as an empty string, hides both. Each branch sets both marks, so the
            ' result does not depend on their earlier state.
            If c06x05x02x02.M_HtsC06x05x02x02(gyouBan).ForeignCalcMethodKbn.Equals("0") Then
                report.Visible("CIRCLE-KUBUN", True)
                report.Visible("CIRCLE-ANBUN", False)
            ElseIf c06x05x02x02.M_HtsC06x05x02x02(gyouBan).ForeignCalcMethodKbn.Equals("1") Then
                report.Visible("CIRCLE-ANBUN", True)
                report.Visible("CIRCLE-KUBUN", False)
            Else
                report.Visible("CIRCLE-ANBUN", False)
                report.Visible("CIRCLE-KUBUN", False)
            End If


            ' For the OCR report kind the year-end employee count gets the pattern "####", with no
            ' group separator; every other kind gets "#,###". Both are written at width 7.
            If info.ReportSyurui = ReportSyurui.提出用OCR Then
                report.Text("WA-C060-522-11", HtsReportCommon.NRSetFormat(c06x05x02x02.M_HtsC06x05x02x02(gyouBan).ForeignKimatsuJugyosha, "####", 7, True))
            Else
                report.Text("WA-C060-522-11", HtsReportCommon.NRSetFormat(c06x05x02x02.M_HtsC06x05x02x02(gyouBan).ForeignKimatsuJugyosha, "#,###", 7, True))
            End If


            ' The total employee count follows the same OCR rule as the count above.
            If info.ReportSyurui = ReportSyurui.提出用OCR Then
                report.Text("WA-C060-522-12", HtsReportCommon.NRSetFormat(c06x05x02x02.M_HtsC06x05x02x02(gyouBan).ForeignKimatsuJugyoshaTotal, "####", 7, True))
            Else
                report.Text("WA-C060-522-12", HtsReportCommon.NRSetFormat(c06x05x02x02.M_HtsC06x05x02x02(gyouBan).ForeignKimatsuJugyoshaTotal, "#,###", 7, True))
            End If


            ' Each of the non-taxable groups that follow fills three fields for the same three
            ' amounts, using the 15-wide all-# pattern.
            report.Text("WA-C060-522-13", HtsReportCommon.NRSetFormat(c06x05x02x02.M_HtsC06x05x02x02(gyouBan).HikazeiRingyoHoshuKyuyoGaku, "#############", 15, True))

            report.Text("WA-C060-522-14", HtsReportCommon.NRSetFormat(c06x05x02x02.M_HtsC06x05x02x02(gyouBan).HikazeiRingyoJunShiharaiRishiGaku, "#############", 15, True))

            report.Text("WA-C060-522-15", HtsReportCommon.NRSetFormat(c06x05x02x02.M_HtsC06x05x02x02(gyouBan).HikazeiRingyoJunShiharaiChinshakuGaku, "#############", 15, True))

            report.Text("WA-C060-522-16", HtsReportCommon.NRSetFormat(c06x05x02x02.M_HtsC06x05x02x02(gyouBan).HikazeiKobutsuHoshuKyuyoGaku, "#############", 15, True))

            report.Text("WA-C060-522-17", HtsReportCommon.NRSetFormat(c06x05x02x02.M_HtsC06x05x02x02(gyouBan).HikazeiKobutsuJunShiharaiRishiGaku, "#############", 15, True))

            report.Text("WA-C060-522-18", HtsReportCommon.NRSetFormat(c06x05x02x02.M_HtsC06x05x02x02(gyouBan).HikazeiKobutsuJunShiharaiChinshakuGaku, "#############", 15, True))

            ' 報酬給与額[非課税農業]
            report.Text("WA-C060-522-19", HtsReportCommon.NRSetFormat(c06x05x02x02.M_HtsC06x05x02x02(gyouBan).HikazeiNogyoHoshuKyuyoGaku, "#############", 15, True))

            report.Text("WA-C060-522-20", HtsReportCommon.NRSetFormat(c06x05x02x02.M_HtsC06x05x02x02(gyouBan).HikazeiNogyoJunShiharaiRishiGaku, "#############", 15, True))

            report.Text("WA-C060-522-21", HtsReportCommon.NRSetFormat(c06x05x02x02.M_HtsC06x05x02x02(gyouBan).HikazeiNogyoJunShiharaiChinshakuGaku, "#############", 15, True))

            ' 報酬給与額の計[非課税]
            report.Text("WA-C060-522-22", HtsReportCommon.NRSetFormat(c06x05x02x02.M_HtsC06x05x02x02(gyouBan).HikazeiHoshuKyuyoTotal, "############0", 15, True))

            report.Text("WA-C060-522-23", HtsReportCommon.NRSetFormat(c06x05x02x02.M_HtsC06x05x02x02(gyouBan).HikazeiJunShiharaiRishiTotal, "############0", 15, True))

            report.Text("WA-C060-522-24", HtsReportCommon.NRSetFormat(c06x05x02x02.M_HtsC06x05x02x02(gyouBan).HikazeiJunShiharaiChinshakuTotal, "############0", 15, True))

            ' The calculation-base amounts are written at width 19, wider than the 15 used above.
            ' Their grouped pattern has 13 digit places plus four separators.
            report.Text("WA-C060-522-25", HtsReportCommon.NRSetFormat(c06x05x02x02.M_HtsC06x05x02x02(gyouBan).SanteiHoshuKyuyoGaku, "#,###,###,###,###", 19, True))
            report.Text("WA-C060-522-26", HtsReportCommon.NRSetFormat(c06x05x02x02.M_HtsC06x05x02x02(gyouBan).SanteiJunShiharaiRishiGaku, "#,###,###,###,###", 19, True))
            report.Text("WA-C060-522-27", HtsReportCommon.NRSetFormat(c06x05x02x02.M_HtsC06x05x02x02(gyouBan).SanteiJunShiharaiChinshakuGaku, "#,###,###,###,###", 19, True))
            report.Text("WA-C060-522-28", HtsReportCommon.NRSetFormat(c06x05x02x02.M_HtsC06x05x02x02(gyouBan).SeisanShunyuGaku, "#,###,###,###,###", 19, True))
            report.Text("WA-C060-522-29", HtsReportCommon.NRSetFormat(c06x05x02x02.M_HtsC06x05x02x02(gyouBan).KazeiStandardKobutsuGaku, "#,###,###,###,###", 19, True))

            ' These three percentage-based amounts use the grouped pattern with a trailing "0"
            ' placeholder, like the totals above.
            report.Text("WA-C060-522-30", HtsReportCommon.NRSetFormat(c06x05x02x02.M_HtsC06x05x02x02(gyouBan).SanteiHoshuKyuyoPercentGaku, "#,###,###,###,##0", 19, True))
            report.Text("WA-C060-522-31", HtsReportCommon.NRSetFormat(c06x05x02x02.M_HtsC06x05x02x02(gyouBan).SanteiJunShiharaiRishPercentiGaku, "#,###,###,###,##0", 19, True))
            report.Text("WA-C060-522-32", HtsReportCommon.NRSetFormat(c06x05x02x02.M_HtsC06x05x02x02(gyouBan).SanteiJunShiharaiChinshakuPercentGaku, "#,###,###,###,##0", 19, True))

            ' The last three amounts go back to width 15 with a trailing "0" placeholder.
            report.Text("WA-C060-522-33", HtsReportCommon.NRSetFormat(c06x05x02x02.M_HtsC06x05x02x02(gyouBan).HoshuKyuyoGaku, "############0", 15, True))
            report.Text("WA-C060-522-34", HtsReportCommon.NRSetFormat(c06x05x02x02.M_HtsC06x05x02x02(gyouBan).JunShiharaiRishiGaku, "############0", 15, True))
            report.Text("WA-C060-522-35", HtsReportCommon.NRSetFormat(c06x05x02x02.M_HtsC06x05x02x02(gyouBan).JunShiharaiChinshakuGaku, "############0", 15, True))


            ' Only for electronic filing are the period dates also written as Gregorian digit
            ' strings. The year gets the pattern "####" and the month and day get "00", then the
            ' three parts are joined, so a period from 1 April 2024 gives 2024, 04 and 01, that is
            ' 20240401.
            If ReportCommonInfo.Instance.Etax Then
                '期間
                report.Text("DEN-SEIREKI-ZGYMD",
                HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Year, "####", 4, False) &
                HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Month, "00", 2, False) &
                HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Day, "00", 2, False))
                report.Text("DEN-SEIREKI-IGYMD",
                HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Year, "####", 4, False) &
                HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Month, "00", 2, False) &
                HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Day, "00", 2, False))
            End If
        End Sub

        ''' <summary>
        ''' Converts the date to its Japanese era with DateUtil and builds text only when the era
        ''' year is 1. The text is the era, then "元", then month and day each formatted with "##"
        ''' and padded on the right to two characters by LSet, joined by "."; month 5, day 1 gives
        ''' era &amp; "元5 .1 ". For any other era year the function reaches End Function without a
        ''' Return and yields Nothing.
        ''' </summary>
        Private Function CreateDateString(dt As Date) As String
            Dim dateUtil As New DateUtil
            Dim era As New JapaneseEra

            era = dateUtil.ToJapaneseEra(dt)
            If era.Year = 1 Then
                Return era.Era & "元" &
                   LSet(era.Month.ToString("##"), 2) &
                   "." &
                   LSet(era.Day.ToString("##"), 2)
            End If
        End Function


        ''' <summary>
        ''' 報告書書式編集処理
        ''' </summary>
        ''' <param name="Report">レポートエンジンクラス</param>
        ''' <param name="info">帳票編集クラスに渡すオブジェクト</param>
        ''' <remarks>報告書の固定文字を設定します。</remarks>
        Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
            ' Both merged tables must hold at least one row, because row 0 of each is read without
            ' a count check. EditDataSet, by contrast, pads empty tables itself.
            Dim viewChiho As HtsChihoBasicInfoData = New HtsChihoBasicInfoData
            viewChiho.Merge(info.Data.Tables("M_HtsChihoBasicInfo"))
            Dim c06xNewYoshikiSelectKbn As Boolean = viewChiho.M_HtsChihoBasicInfo(0).C06xNewYoshikiSelectKbn
            Dim viewHts As HtsBasicInfoData = New HtsBasicInfoData
            viewHts.Merge(info.Data.Tables("M_HtsBasicInfo"))
            ' JigyoYoshikiKbn "0" prints only index 0. Otherwise, DenkiKyokyuGyoKbn True prints
            ' only index 1 and False prints index 0 then 1; for example, kbn "1" with the flag
            ' False runs the loop twice.
            Dim gyouBanLast As Integer = 1
            Dim gyouBan As Integer = 0
            If viewHts.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
                gyouBanLast = 0
                gyouBan = 0
            Else
                If viewHts.M_HtsBasicInfo(0).DenkiKyokyuGyoKbn Then
                    gyouBanLast = 1
                    gyouBan = 1
                Else
                    gyouBanLast = 1
                    gyouBan = 0
                End If
            End If
            Dim index As Integer
            ' Each pass prints one page, and index is passed to EditDataSet as gyouBan, which
            ' selects the detail row and the header mark.
            For index = gyouBan To gyouBanLast
                Try
                    ' For electronic filing, the form is chosen by index and by whether the period
                    ' starts on or after 1 April 2024. Earlier periods use the forms with the _220
                    ' suffix.
                    If ReportCommonInfo.Instance.Etax Then
                        '20240401以降の様式を出し分ける
                        If index = 0 Then
                            If (DateValue("2024/04/01") <= UserContext.Komonsaki.FromJigyoNendo) Then
                                Report.FormOpen("HTC65220_3_Dai1Go", False)
                            Else
                                Report.FormOpen("HTC65220_3_Dai1Go_220", False)
                            End If
                        Else
                            If (DateValue("2024/04/01") <= UserContext.Komonsaki.FromJigyoNendo) Then
                                Report.FormOpen("HTC65220_3_Dai3Go", False)
                            Else
                                Report.FormOpen("HTC65220_3_Dai3Go_220", False)
                            End If
                        End If
                        Report.LayerSet("A,B")
                    Else

                        ' Without electronic filing, a form is opened here only for the two listed
                        ' print kinds. HTC65221 is used for the OCR report kind and HTC65220_3 for
                        ' the others.
                        Select Case ReportCommonInfo.Instance.PrintSyurui
                            Case PrintSyurui.UD両方印刷, PrintSyurui.UD上段印刷
                                If info.ReportSyurui = ReportSyurui.提出用OCR Then
                                    Report.FormOpen("HTC65221", False)
                                Else
                                    Report.FormOpen("HTC65220_3", False)
                                End If
                                Report.LayerSet("A,B")
                        End Select
                    End If

                    ' PositionSetting runs on the open form before EditDataSet writes the page,
                    ' and this order holds for every index.
                    PositionSetting(Report, info)
                    EditDataSet(Report, info, index)

                Finally
                    ' FormClose sits in Finally so that the form opened on this pass is closed
                    ' even when editing throws, before the next index starts or the exception
                    ' leaves the method.
                    Report.FormClose()

                End Try

            Next
        End Sub
    End Class
End Namespace
