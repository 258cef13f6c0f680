' Prints one or two pages of a tax schedule from the tables carried in an OutputInfoItem, choosing
' a form layout for each page and filling its named fields. OutputEdit reads the first basic-info
' row to decide which page indexes to produce (0, 1 or both). For each index it opens a form, sets
' layers A and B, calls PositionSetting, then EditDataSet, and always closes the form afterwards.
' EditDataSet copies the tables into typed datasets and adds default rows so later index-based
' reads find a row. EditDataSetC06x05x02 then writes header, amounts and, unless SeisanHojinKbn is
' "2", the capital section, using the client and period from the shared UserContext.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Report2025

    ''' <summary>
    ''' 第6号の5様式2と3号の印刷クラス
    ''' </summary>
    <ClassVersionAttribute("11.4.1")>
    Public Class HtsC06x05x02Edit
        Inherits EditBase

        'クラス名
        Const ClassName As String = "HtsC06x05x02x03Edit"

        ''' <summary>
        ''' データ編集処理
        ''' </summary>
        ''' <param name="Report">設定情報</param>
        ''' <param name="info">出力情報</param>
        Public Sub EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem, ByVal gyouBan As Integer)

            ' Each typed dataset starts empty and is filled only from the matching named table in
            ' info.Data, so a table missing from info.Data leaves that dataset empty and the
            ' default-row logic below takes over.
            Dim common As New CmmKomonsakiInfoData
            Dim htsBasic As New HtsBasicInfoData
            Dim c06x05x02 As New HtsC06x05x02Data
            Dim c06 As New HtsC06Data
            Dim JigyoshoInfo As New HtsJigyoshoInfoData
            ' Merge copies the rows of the named DataTable into the typed table of the same name,
            ' so the table names here must match those of the typed datasets.
            common.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            htsBasic.Merge(info.Data.Tables("M_HtsBasicInfo"))
            c06x05x02.Merge(info.Data.Tables("M_HtsC06x05x02"))
            c06.Merge(info.Data.Tables("M_HtsC06"))
            JigyoshoInfo.Merge(info.Data.Tables("M_HtsJigyoshoInfo"))

            '管理の事業所情報がなければ作成
            If 0 = common.M_CmmKomonsakiInfo.Count() Then
                ' A default row carrying only the office and internal IDs from UserContext is
                ' added because EditDataSetC06x05x02 reads M_CmmKomonsakiInfo(0).HojinNumber
                ' without checking the count.
                Dim cmmRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = common.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
                cmmRow.JimushoID = UserContext.JimushoID
                cmmRow.NaibuID = UserContext.Komonsaki.NaibuID
                common.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(cmmRow)
            End If
            '法人等の基本情報がなければ作成
            If 0 = htsBasic.M_HtsBasicInfo.Count() Then
                ' Same idea for the basic info: the edit step reads M_HtsBasicInfo(0) for
                ' SeisanHojinKbn and the business-year month counts, so index 0 must exist.
                Dim basicRow As HtsBasicInfoData.M_HtsBasicInfoRow = htsBasic.M_HtsBasicInfo.NewM_HtsBasicInfoRow
                basicRow.JimushoID = UserContext.JimushoID
                basicRow.NaibuID = UserContext.Komonsaki.NaibuID
                htsBasic.M_HtsBasicInfo.AddM_HtsBasicInfoRow(basicRow)
            End If
            '第6号の5様式2の情報がなければ作成
            Do While c06x05x02.M_HtsC06x05x02.Count() <= gyouBan
                ' This is a placeholder so that the row at index gyouBan exists. Rows are added up
                ' to and including that index.
                Dim c06x05x02Row As HtsC06x05x02Data.M_HtsC06x05x02Row = c06x05x02.M_HtsC06x05x02.NewM_HtsC06x05x02Row
                ' Padding rows carry only the IDs and a JigyoYoshikiKbn; every amount column is
                ' left at its default value.
                c06x05x02Row.JimushoID = UserContext.JimushoID
                c06x05x02Row.NaibuID = UserContext.Komonsaki.NaibuID
                ' Count is read before the row is added, so JigyoYoshikiKbn equals the new row's
                ' index: with an empty table and gyouBan = 1 the loop adds a row tagged "0", then
                ' one tagged "1", and stops when Count reaches 2.
                c06x05x02Row.JigyoYoshikiKbn = c06x05x02.M_HtsC06x05x02.Count.ToString()
                c06x05x02.M_HtsC06x05x02.AddM_HtsC06x05x02Row(c06x05x02Row)
            Loop

            ' gyouBan is used as a row index into M_HtsC06x05x02, so the data must hold a row at
            ' that index. The placeholders above add rows up to that index.
            Me.EditDataSetC06x05x02(Report, common, c06, c06x05x02, htsBasic, info, JigyoshoInfo, gyouBan)

            ' The datasets are disposed only after every field has been written to the report, so
            ' nothing in the edit step may keep a reference to them for later use.
            common.Dispose()
            htsBasic.Dispose()
            c06x05x02.Dispose()
            c06.Dispose()
            JigyoshoInfo.Dispose()
        End Sub

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' 第6号の5様式2と3号の印刷項目設定
        ''' </summary>
        ''' <param name="report">EngineBaseオブジェクト</param>
        ''' -----------------------------------------------------------------------------
        Private Sub EditDataSetC06x05x02(ByVal report As EngineBase,
                                         ByVal common As CmmKomonsakiInfoData,
                                         ByVal c06 As HtsC06Data,
                                         ByVal c06x05x02 As HtsC06x05x02Data,
                                         ByVal htsBasic As HtsBasicInfoData,
                                         ByVal info As OutputInfoItem,
                                         ByVal JigyoshoInfo As HtsJigyoshoInfoData,
                                         ByVal gyouBan As Integer)

            'レイヤの設定
            report.Visible("JigyoYoshiki-1go", gyouBan = 0)
            ' Exactly one of the two layers is shown for gyouBan 0 or 1; any other value hides
            ' both while the field values are still written.
            report.Visible("JigyoYoshiki-3go", gyouBan = 1)

            '氏名
            report.Text("WA-B000-000-H-MEI", UserContext.Komonsaki.Name)            '会社名
            '2016年1月以降は法人番号を出力
            If #1/1/2016# <= UserContext.Komonsaki.FromJigyoNendo Then
                ' The corporate number is printed only when the business year starts on or after 1
                ' January 2016; for earlier periods the field keeps whatever the form holds.
                report.Text("HojinNumber",
                    common.M_CmmKomonsakiInfo(0).HojinNumber)                   '法人番号
            End If

            ' The start and end of the business year are each split into four separate fields by
            ' passing a part selector ("g", "y", "m", "d") to the shared date helpers; only the
            ' year uses the WakuAri variant.
            report.Text("WA-B000-000-ZGYO-ZGG",
                                        HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "g"))
            report.Text("WA-B000-000-ZGYO-ZYY",
                                        HtsReportCommon.CreateDateStringYmdWakuAri(UserContext.Komonsaki.FromJigyoNendo, "y"))
            report.Text("WA-B000-000-ZGYO-ZMM",
                                        HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
            report.Text("WA-B000-000-ZGYO-ZDD",
                                        HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))
            report.Text("WA-B000-000-ZGYO-IGG",
                                        HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "g"))
            report.Text("WA-B000-000-ZGYO-IYY",
                                        HtsReportCommon.CreateDateStringYmdWakuAri(UserContext.Komonsaki.ToJigyoNendo, "y"))
            report.Text("WA-B000-000-ZGYO-IMM",
                                        HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
            report.Text("WA-B000-000-ZGYO-IDD",
                                        HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))
            '提出用・控用文字
            Select Case info.ReportSyurui
                ' Only these four report kinds set the usage label; any other kind, including
                ' Jicyouchiho, leaves WR-YOUTO untouched. Further down, Jicyouchiho also switches
                ' the employee counts to eight-character plain patterns instead of ten-character
                ' comma-grouped ones.
                Case ReportSyurui.Hikae
                    report.Text("WR-YOUTO", "控用")
                Case ReportSyurui.JimushoYou
                    report.Text("WR-YOUTO", "事務所控用")
                Case ReportSyurui.Syousai
                    report.Text("WR-YOUTO", "提出用写")
                Case ReportSyurui.Teisyutsu
                    report.Text("WR-YOUTO", "提出用")
            End Select

            '本文
            'C06-052-01 報酬給与額
            report.Text("WA-C060-052-01",
                        HtsReportCommon.NRSetFormat(
                            c06x05x02.M_HtsC06x05x02(gyouBan).NHoshuKyuyoGaku, "#############", 15, True))

            'C06-052-02 純支払利子
            report.Text("WA-C060-052-02",
                        HtsReportCommon.NRSetFormat(
                            c06x05x02.M_HtsC06x05x02(gyouBan).NJunShiharaiRishiGaku, "#############", 15, True))

            'C06-052-03 純支払賃借料
            report.Text("WA-C060-052-03",
                        HtsReportCommon.NRSetFormat(
                            c06x05x02.M_HtsC06x05x02(gyouBan).NJunShiharaiChinshakuGaku, "#############", 15, True))

            'C06-052-04 収益配分額
            report.Text("WA-C060-052-04",
                        HtsReportCommon.NRSetFormat(
                            c06x05x02.M_HtsC06x05x02(gyouBan).NShuekiHaibunGaku, "############0", 15, True))

            'C06-052-05 単年度損益
            report.Text("WA-C060-052-05",
                        HtsReportCommon.NRSetFormat(
                            c06x05x02.M_HtsC06x05x02(gyouBan).NTannendoSonekiGaku, "##############", 15, True))

            'C06-052-06 付加価値額
            report.Text("WA-C060-052-06",
                        HtsReportCommon.NRSetFormat(
                            c06x05x02.M_HtsC06x05x02(gyouBan).NFukakachiGaku, "############0", 15, True))

            'C06-052-07 報酬給与額の割合
            report.Text("WA-C060-052-07",
                        HtsReportCommon.NRSetFormat(
                            c06x05x02.M_HtsC06x05x02(gyouBan).NHoshuKyuyoRate, "###", 3, False))

            'C06-052-08 雇用控除の割合による額
            report.Text("WA-C060-052-08",
                        HtsReportCommon.NRSetFormat(
                            c06x05x02.M_HtsC06x05x02(gyouBan).NKoyoKojoPercentGaku, "#############", 15, True))

            'C06-052-09 雇用控除額
            report.Text("WA-C060-052-09",
                        HtsReportCommon.NRSetFormat(
                            c06x05x02.M_HtsC06x05x02(gyouBan).NKoyoKojoGaku, "#############", 15, True))

            'C06-052-KY-ZOKA 給与支給の増加額
            report.Text("KoyoShikyuZokaGaku",
                        HtsReportCommon.NRSetFormat(
                            c06x05x02.M_HtsC06x05x02(gyouBan).NKoyoShikyuZokaGaku, "#############", 15, True))

            'C06-052-10 課税標準となる付加価値額
            report.Text("WA-C060-052-10",
                        HtsReportCommon.NRSetFormat(
                            c06x05x02.M_HtsC06x05x02(gyouBan).NKazeiStandardFukakachiGaku, "############0", 15, True))

            '清算法人区分が2の場合は出力しない
            If htsBasic.M_HtsBasicInfo(0).SeisanHojinKbn.Equals("2") Then
            Else
                'C06-052-11 資本金の額又は出資金の額
                report.Text("WA-C060-052-11",
                            HtsReportCommon.NRSetFormat(
                                c06x05x02.M_HtsC06x05x02(gyouBan).NShihonkin, "##############", 15, True))

                'C06-052-12 事業年度の月数
                '切り捨て月数が0より大きい場合
                If 0 < htsBasic.M_HtsBasicInfo(0).JigyoNendoTsukiRoundDown Then
                    ' Reached only when SeisanHojinKbn is not "2". A positive rounded-down month
                    ' count is printed as the business-year month count; when it is zero or
                    ' negative, the rounded-up count is printed instead, for example 0 rounded
                    ' down and 1 rounded up prints 1.
                    report.Text("WA-C060-052-12",
                                HtsReportCommon.NRSetFormat(
                                    htsBasic.M_HtsBasicInfo(0).NJigyoNendoTsukiRoundDown, "##", 2, False))
                    '切り捨て月数が0以下の場合
                Else
                    ' Fallback for a rounded-down count of zero or less, so the month field is
                    ' filled in both branches.
                    report.Text("WA-C060-052-12",
                                HtsReportCommon.NRSetFormat(
                                    htsBasic.M_HtsBasicInfo(0).NJigyoNendoTsukiRoundUp, "##", 2, False))
                End If

                'C06-052-13 月割後の資本金の額又は出資金の額
                report.Text("WA-C060-052-13",
                            HtsReportCommon.NRSetFormat(
                                c06x05x02.M_HtsC06x05x02(gyouBan).NShihonkinTsukiwari, "############0", 15, True))

                'C06-052-14 控除額の計
                report.Text("WA-C060-052-14",
                            HtsReportCommon.NRSetFormat(
                                c06x05x02.M_HtsC06x05x02(gyouBan).NKojoTotal, "############0", 15, True))

                'C06-052-15 差引資本金の額又は出資金の額
                report.Text("WA-C060-052-15",
                            HtsReportCommon.NRSetFormat(
                                c06x05x02.M_HtsC06x05x02(gyouBan).NSashihikiShihonkin, "############0", 15, True))

                'C06-052-16 1,000以下の区分の金額
                report.Text("WA-C060-052-16",
                            HtsReportCommon.NRSetFormat(
                                c06x05x02.M_HtsC06x05x02(gyouBan).NUnder1000Gaku, "#############", 15, True))

                'C06-052-17 5,000以下の区分の金額
                report.Text("WA-C060-052-17",
                            HtsReportCommon.NRSetFormat(
                                c06x05x02.M_HtsC06x05x02(gyouBan).NUnder5000Gaku, "#############", 15, True))

                'C06-052-18 超過区分の金額
                report.Text("WA-C060-052-18",
                            HtsReportCommon.NRSetFormat(
                                c06x05x02.M_HtsC06x05x02(gyouBan).NChoUnderGaku, "#############", 15, True))

                '仮計
                report.Text("KariTotal",
                            HtsReportCommon.NRSetFormat(
                                c06x05x02.M_HtsC06x05x02(gyouBan).NKariTotal, "############0", 15, True))

                '事業区市町村用の場合
                If info.ReportSyurui = ReportSyurui.Jicyouchiho Then
                    '国内所得に係る従業者数
                    report.Text("KokunaiShotokuJugyoshaSu",
                            HtsReportCommon.NRSetFormat(
                                c06x05x02.M_HtsC06x05x02(gyouBan).NKokunaiShotokuJugyoshaSu, "########", 8, False))
                    '国内収入に係る従業者数
                    report.Text("KokunaiShunyuJugyoshaSu",
                            HtsReportCommon.NRSetFormat(
                                c06x05x02.M_HtsC06x05x02(gyouBan).NKokunaiShunyuJugyoshaSu, "########", 8, False))
                    '従業者数の合計
                    report.Text("KokunaiJugyoshaSuTotal",
                            HtsReportCommon.NRSetFormat(
                                c06x05x02.M_HtsC06x05x02(gyouBan).NKokunaiJugyoshaSuTotal, "#######0", 8, False))

                Else
                    '国内所得に係る従業者数
                    report.Text("KokunaiShotokuJugyoshaSu",
                            HtsReportCommon.NRSetFormat(
                                c06x05x02.M_HtsC06x05x02(gyouBan).NKokunaiShotokuJugyoshaSu, "##,###,###", 10, False))
                    '国内収入に係る従業者数
                    report.Text("KokunaiShunyuJugyoshaSu",
                            HtsReportCommon.NRSetFormat(
                                c06x05x02.M_HtsC06x05x02(gyouBan).NKokunaiShunyuJugyoshaSu, "##,###,###", 10, False))
                    '従業者数の合計
                    report.Text("KokunaiJugyoshaSuTotal",
                            HtsReportCommon.NRSetFormat(
                                c06x05x02.M_HtsC06x05x02(gyouBan).NKokunaiJugyoshaSuTotal, "##,###,##0", 10, False))

                End If

                'C06-052-19 課税標準となる資本金の額又は出資金の額
                report.Text("WA-C060-052-19",
                            HtsReportCommon.NRSetFormat(
                                c06x05x02.M_HtsC06x05x02(gyouBan).NKazeiStandardShihonkin, "#############", 15, True))

                'C06-052-20-01 期首の資本金の額又は出資金の額
                report.Text("WA-C060-052-20-01",
                            HtsReportCommon.NRSetFormat(
                                c06x05x02.M_HtsC06x05x02(gyouBan).NShihonKishuGaku, "#############", 15, True))

                'C06-052-21-01 資本金の額又は出資金の額の減少額
                report.Text("WA-C060-052-21-01",
                            HtsReportCommon.NRSetFormat(
                                c06x05x02.M_HtsC06x05x02(gyouBan).NShihonGenshoGaku, "#############", 15, True))

                'C06-052-22-01 資本金の額又は出資金の額の増加額
                report.Text("WA-C060-052-22-01",
                            HtsReportCommon.NRSetFormat(
                                c06x05x02.M_HtsC06x05x02(gyouBan).NShihonZokaGaku, "#############", 15, True))

                'C06-052-23-01 期末の資本金の額又は出資金の額
                report.Text("WA-C060-052-23-01",
                            HtsReportCommon.NRSetFormat(
                                c06x05x02.M_HtsC06x05x02(gyouBan).NShihonKimatsuGaku, "############0", 15, True))

                'NSHIHONGASSANKISHU_GAKU
                report.Text("ShihonGassanKishuGaku",
                            HtsReportCommon.NRSetFormat(
                                c06x05x02.M_HtsC06x05x02(gyouBan).NShihonGassanKishuGaku, "#############", 15, True))

                'NSHIHONGASSANGENSHO_GAKU
                report.Text("ShihonGassanGenshoGaku",
                            HtsReportCommon.NRSetFormat(
                                c06x05x02.M_HtsC06x05x02(gyouBan).NShihonGassanGenshoGaku, "#############", 15, True))

                'NSHIHONGASSANZOKA_GAKU
                report.Text("ShihonGassanZokaGaku",
                            HtsReportCommon.NRSetFormat(
                                c06x05x02.M_HtsC06x05x02(gyouBan).NShihonGassanZokaGaku, "#############", 15, True))

                'NSHIHONGASSANKIMATSU_GAKU
                report.Text("ShihonGassanKimatsuGaku",
                            HtsReportCommon.NRSetFormat(
                                c06x05x02.M_HtsC06x05x02(gyouBan).NShihonGassanKimatsuGaku, "###########0", 15, True))

                'C06-052-20-02 期首の額の合計
                report.Text("WA-C060-052-20-02",
                            HtsReportCommon.NRSetFormat(
                                c06x05x02.M_HtsC06x05x02(gyouBan).NShihonKishuTotal, "#############", 15, True))

                'C06-052-21-02 減少額の合計
                report.Text("WA-C060-052-21-02",
                            HtsReportCommon.NRSetFormat(
                                c06x05x02.M_HtsC06x05x02(gyouBan).NShihonGenshoTotal, "#############", 15, True))

                'C06-052-22-02 増加額の合計
                report.Text("WA-C060-052-22-02",
                            HtsReportCommon.NRSetFormat(
                                c06x05x02.M_HtsC06x05x02(gyouBan).NShihonZokaTotal, "#############", 15, True))

                'C06-052-23-02 期末の額の合計
                report.Text("WA-C060-052-23-02",
                            HtsReportCommon.NRSetFormat(
                                c06x05x02.M_HtsC06x05x02(gyouBan).NShihonKimatsuTotal, "###########0", 15, True))

                'C06-052-RIYU 理由
                report.Text("WA-C060-052-RIYU",
                            c06x05x02.M_HtsC06x05x02(gyouBan).BikoZogen)
            End If


            '電子用 DEN-SEIREKI-ZGYMD
            If ReportCommonInfo.Instance.Etax Then
                ' For e-Tax output the start date is rebuilt from its year, month and day as a
                ' four-character year followed by two-character month and day, giving an
                ' eight-character Western-calendar string such as 20250401 for 1 April 2025.
                report.Text("DEN-SEIREKI-ZGYMD",
                       HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Year, "####", 4, False) &
                       HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Month, "00", 2, False) &
                       HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Day, "00", 2, False))

                ' The end date uses the same year-month-day layout, so both e-Tax date fields have
                ' the same eight-character shape.
                report.Text("DEN-SEIREKI-IGYMD",
                 HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Year, "####", 4, False) &
                 HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Month, "00", 2, False) &
                 HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Day, "00", 2, False))
            End If

        End Sub

        ''' <summary>
        ''' 日付文字列を和暦文字化して返す
        ''' </summary>
        ''' <param name="dt">日付</param>
        ''' <returns>和暦文字列（元年の場合のみ）</returns>
        Private Function CreateDateString(ByVal dt As Date) As String

            ' Builds a Japanese-era date string only for the first year of an era; for any other
            ' year the function reaches End Function and returns Nothing.
            Dim du As New DateUtil
            Dim era As New JapaneseEra
            era = du.ToJapaneseEra(dt)
            ' In the first era year the year is written as "元" rather than a number; month and day
            ' are each left-justified into two characters, so month 5 and day 1 become "5 " and "1
            ' ", joined by a period.
            If era.Year = 1 Then
                Return era.Era + "元" + LSet(era.Month.ToString("##"), 2) + "." + LSet(era.Day.ToString("##"), 2)
            End If

        End Function

#Region "印刷処理"

        ''' <summary>
        ''' 印刷処理部
        ''' </summary>
        ''' <param name="Report">EngineBaseオブジェクト</param>
        ''' <param name="info">OutputInfoItem</param>
        Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

            ' Tables are copied into typed datasets by name, as in EditDataSet.
            Dim htsChiho As New HtsChihoBasicInfoData
            htsChiho.Merge(info.Data.Tables("M_HtsChihoBasicInfo"))
            ' M_HtsBasicInfo(0) is read below without the empty-table check that EditDataSet
            ' performs, so the incoming data must already hold at least one basic-info row.
            Dim basicInfo As New HtsBasicInfoData
            basicInfo.Merge(info.Data.Tables("M_HtsBasicInfo"))

            '電気かガスの事業者の場合は３号様式を出力する
            Dim start As Integer = 1
            ' start and cnt are the upper and lower bounds of the page loop: JigyoYoshikiKbn "0"
            ' gives 0 to 0 (page 0 only), DenkiKyokyuGyoKbn gives 1 to 1 (page 1 only), and any
            ' other case gives 0 to 1 (both pages).
            Dim cnt As Integer = 0
            If basicInfo.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
                start = 0
                cnt = 0
            Else
                ' Only reached when JigyoYoshikiKbn is not "0"; the flag then decides between
                ' printing the third-form page alone or both pages.
                If basicInfo.M_HtsBasicInfo(0).DenkiKyokyuGyoKbn Then
                    start = 1
                    cnt = 1
                Else
                    start = 1
                    cnt = 0
                End If
            End If

            ' The loop index j is both the page index and the row index passed to EditDataSet,
            ' which pads M_HtsC06x05x02 until row j exists.
            For j As Integer = cnt To start
                ' The Finally block closes the form even when opening, positioning or filling
                ' throws, so a failure on one page never leaves a form open; the exception still
                ' propagates and ends the loop.
                Try
                    ' e-Tax output ignores the print kind and report kind and chooses only by page
                    ' index and business-year start date.
                    If ReportCommonInfo.Instance.Etax Then
                        If j = 0 Then
                            ' Periods starting on or after 1 April 2025 use the HTC65200_Dai1Go
                            ' form; earlier periods use the form name with the _240 suffix.
                            If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                                Report.FormOpen("HTC65200_Dai1Go", False)
                            Else
                                Report.FormOpen("HTC65200_Dai1Go_240", False)
                            End If
                        Else
                            ' Page 1 follows the same date rule with the Dai3Go form names.
                            If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                                Report.FormOpen("HTC65200_Dai3Go", False)
                            Else
                                Report.FormOpen("HTC65200_Dai3Go_240", False)
                            End If
                        End If
                    Else
                        '印刷種類＋帳票種類で開く帳票を変更
                        Select Case ReportCommonInfo.Instance.PrintSyurui
                            ' Jinsi selects no form here, and print kinds not listed also open
                            ' nothing; the layer, position and data steps still run afterwards.
                            Case PrintSyurui.Jinsi
                            Case PrintSyurui.OCR
                                '仕入・使用の内訳書
                                If info.ReportSyurui = ReportSyurui.Jicyouchiho Then
                                    Report.FormOpen("HTC65201_2", False)   'OCR事業区市町村
                                Else
                                    If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                                        Report.FormOpen("HTC65200_4", False)   'OCR
                                    Else
                                        Report.FormOpen("HTC65200_3", False)   'OCR
                                    End If
                                End If
                        End Select
                    End If

                    'レイヤセット
                    Report.LayerSet("A,B")

                    'レイヤー毎の項目位置調整
                    PositionSetting(Report, info)

                    'データセット
                    EditDataSet(Report, info, j)
                Finally

                    '帳票を閉じる
                    Report.FormClose()

                End Try
            Next j

        End Sub

#End Region

    End Class

End Namespace
