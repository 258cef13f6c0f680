' Fills the printed form for schedule 別表七（二）２ from a dataset of stored tables. OutputEdit picks
' and opens a form layout from the e-Tax flag, the print type, the report kind and the client's
' fiscal-year dates, then calls PositionSetting and EditDataSet, and closes the form in a Finally
' block. EditDataSet copies the needed tables from info.Data into typed datasets, adds a
' placeholder row where a table is empty, and passes them to EditDataSetC06x05x02x03. That method
' writes the header fields from UserContext.Komonsaki, then every amount, count and rate from the
' single C06-5-2-3 row, into named report fields through the HtsReportCommon formatting helpers.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
    ''' <summary>
    ''' Ｃ０６－５－２－３（別表七（二）２）のレポートデータセットを生成するクラス
    ''' </summary>
    <ClassVersion("11.4.1")>
    Public Class HtsC06x05x02x03Edit
        Inherits EditBase

        ''' <summary>
        ''' 帳票に出力するデータセットを生成
        ''' </summary>
        ''' <param name="info">出力情報</param>
        Public Sub EditDataSet(ByVal Report As EngineBase, _
                               ByVal info As OutputInfoItem)

            ' Each typed dataset starts empty and receives only its matching table from info.Data
            ' below; all five are local to this call and are disposed after the writer has run.
            Dim commonData As New CmmKomonsakiInfoData       '事務所情報
            Dim htsBasicData As New HtsBasicInfoData         '基本設定
            Dim c06x05x02x03Data As New HtsC06x05x02x03Data '別表七（二）２
            Dim c06Data As New HtsC06Data                    '法人明細書
            Dim JigyoshoInfoData As New HtsJigyoshoInfoData


            ' The table names passed to Tables() match the typed datasets' table names, so the
            ' merged rows land in M_CmmKomonsakiInfo, M_HtsBasicInfo and the others.
            commonData.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            htsBasicData.Merge(info.Data.Tables("M_HtsBasicInfo"))
            c06x05x02x03Data.Merge(info.Data.Tables("M_HtsC06x05x02x03"))
            c06Data.Merge(info.Data.Tables("M_HtsC06"))
            JigyoshoInfoData.Merge(info.Data.Tables("M_HtsJigyoshoInfo"))

            '事務所情報データがない時はダミーデータを作成し、その中に登録する
            If commonData.M_CmmKomonsakiInfo.Count = 0 Then
                ' The placeholder row carries only the office ID and internal ID from UserContext,
                ' and its other columns keep their defaults. It ensures that row (0) of this table
                ' exists, because EditDataSetC06x05x02x03 reads that row by index.
                Dim commonrow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
                commonrow = commonData.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow()
                commonrow.JimushoID = UserContext.JimushoID
                commonrow.NaibuID = UserContext.Komonsaki.NaibuID
                commonData.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(commonrow)
            End If

            '基本設定データがない時はダミーデータを作成し、その中に登録する
            If htsBasicData.M_HtsBasicInfo.Count = 0 Then
                ' Same placeholder pattern as the office table: only the two IDs are set, so the
                ' basic-settings table holds at least one row.
                Dim basicrow As HtsBasicInfoData.M_HtsBasicInfoRow
                basicrow = htsBasicData.M_HtsBasicInfo.NewM_HtsBasicInfoRow()
                basicrow.JimushoID = UserContext.JimushoID
                basicrow.NaibuID = UserContext.Komonsaki.NaibuID
                htsBasicData.M_HtsBasicInfo.AddM_HtsBasicInfoRow(basicrow)
            End If

            'Ｃ０６－５－２－３データがない時はダミーデータを作成し、その中に登録する
            If c06x05x02x03Data.M_HtsC06x05x02x03.Count = 0 Then
                ' The writer reads every amount, count and rate from row (0) of this table, so
                ' without this placeholder an empty table would fail on the first index access.
                Dim c06x05x02x03row As HtsC06x05x02x03Data.M_HtsC06x05x02x03Row
                c06x05x02x03row = c06x05x02x03Data.M_HtsC06x05x02x03.NewM_HtsC06x05x02x03Row()
                c06x05x02x03row.JimushoID = UserContext.JimushoID
                c06x05x02x03row.NaibuID = UserContext.Komonsaki.NaibuID
                c06x05x02x03Data.M_HtsC06x05x02x03.AddM_HtsC06x05x02x03Row(c06x05x02x03row)
            End If

            ' The common table and the C06-5-2-3 table are read at index (0) in the writer, and
            ' the placeholder steps above guarantee both have that row. c06Data and
            ' JigyoshoInfoData get no placeholder.
            EditDataSetC06x05x02x03(Report, commonData, c06Data, c06x05x02x03Data, htsBasicData, info, JigyoshoInfoData)

            ' The values have been copied into the report by now, so the datasets are released
            ' before the method returns.
            commonData.Dispose()
            htsBasicData.Dispose()
            c06x05x02x03Data.Dispose()
            c06Data.Dispose()
            JigyoshoInfoData.Dispose()

        End Sub

        ''' <summary>
        ''' Ｃ０６－５－２－３（別表七（二）２）データの格納
        ''' </summary>
        Private Sub EditDataSetC06x05x02x03(ByVal report As EngineBase, _
                                        ByVal common As CmmKomonsakiInfoData, _
                                        ByVal c06 As HtsC06Data, _
                                        ByVal c06x05x02x03 As HtsC06x05x02x03Data, _
                                        ByVal htsBasic As HtsBasicInfoData, _
                                        ByVal info As OutputInfoItem, _
                                        ByVal JigyoshoInfo As HtsJigyoshoInfoData)
            '***ヘッダー情報の出力***

            '会社名又は屋号
            report.Text("WA-B000-000-H-MEI", UserContext.Komonsaki.Name)

            '法人番号（H28.1.1～）
            If #1/1/2016# <= UserContext.Komonsaki.FromJigyoNendo Then
                ' The corporate number is printed only when the fiscal year starts on or after the
                ' fixed cutoff in the condition; for earlier years the field stays empty. Row (0)
                ' exists because of the placeholder in EditDataSet.
                report.Text("HojinNumber", common.M_CmmKomonsakiInfo(0).HojinNumber)
            End If

            '事業開始日
            report.Text("WA-B000-000-ZGYO-ZGG", HtsReportCommon.CreateDateStringYmd(Me.UserContext.Komonsaki.FromJigyoNendo, "g"))
            ' The start date is split into era, year, month and day fields. Only the year part
            ' uses the WakuAri helper; the era, month and day use CreateDateStringYmd with the
            ' one-letter part selector.
            report.Text("WA-B000-000-ZGYO-ZYY", HtsReportCommon.CreateDateStringYmdWakuAri(Me.UserContext.Komonsaki.FromJigyoNendo, "y"))
            report.Text("WA-B000-000-ZGYO-ZMM", HtsReportCommon.CreateDateStringYmd(Me.UserContext.Komonsaki.FromJigyoNendo, "m"))
            report.Text("WA-B000-000-ZGYO-ZDD", HtsReportCommon.CreateDateStringYmd(Me.UserContext.Komonsaki.FromJigyoNendo, "d"))

            '事業終了日
            report.Text("WA-B000-000-ZGYO-IGG", HtsReportCommon.CreateDateStringYmd(Me.UserContext.Komonsaki.ToJigyoNendo, "g"))
            ' The end-of-year fields mirror the start-date fields, with ToJigyoNendo in place of
            ' FromJigyoNendo.
            report.Text("WA-B000-000-ZGYO-IYY", HtsReportCommon.CreateDateStringYmdWakuAri(Me.UserContext.Komonsaki.ToJigyoNendo, "y"))
            report.Text("WA-B000-000-ZGYO-IMM", HtsReportCommon.CreateDateStringYmd(Me.UserContext.Komonsaki.ToJigyoNendo, "m"))
            report.Text("WA-B000-000-ZGYO-IDD", HtsReportCommon.CreateDateStringYmd(Me.UserContext.Komonsaki.ToJigyoNendo, "d"))

            '提出用/事務所控用
            Select Case info.ReportSyurui
                ' Only these four report kinds set the copy label. Any other kind, including
                ' SyoruiJimusyoHikaeWazumo, leaves WR-YOUTO unwritten.
                Case ReportSyurui.SyoruiTeisyutuYo
                    report.Text("WR-YOUTO", "提出用")
                Case ReportSyurui.SyoruiTeisyutuYoUtsushi
                    report.Text("WR-YOUTO", "提出用写")
                Case ReportSyurui.SyoruiJimusyoHikae
                    report.Text("WR-YOUTO", "事務所控用")
                Case ReportSyurui.SyoruiHikaeYo
                    report.Text("WR-YOUTO", "控用")
            End Select

            ' Each field below takes the column of the same name from the single row (0) and
            ' passes it through NRSetFormat with a digit mask, a width and a flag. Amount fields
            ' use width 15 with True, while counts and rates use smaller widths with False.
            report.Text("ShunyuShihonkin", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).ShunyuShihonkin, "#############", 15, True))

            report.Text("ShunyuOtherShihonkin", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).ShunyuOtherShihonkin, "############0", 15, True))

            If info.ReportSyurui = ReportSyurui.SyoruiJimusyoHikaeWazumo Then
                ' For SyoruiJimusyoHikaeWazumo the count uses a plain six-digit mask, and for
                ' other kinds it uses a comma-grouped mask; both use width 7. The same switch is
                ' repeated for every count field below.
                report.Text("ShunyuOtherKimatsuJigyosha", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).ShunyuOtherKimatsuJigyosha, "######", 7, False))
            Else
                report.Text("ShunyuOtherKimatsuJigyosha", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).ShunyuOtherKimatsuJigyosha, "###,###", 7, False))
            End If

            If info.ReportSyurui = ReportSyurui.SyoruiJimusyoHikaeWazumo Then
                report.Text("ShunyuKimatsuJigyoshaTotal", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).ShunyuKimatsuJigyoshaTotal, "######", 7, False))
            Else
                report.Text("ShunyuKimatsuJigyoshaTotal", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).ShunyuKimatsuJigyoshaTotal, "###,###", 7, False))
            End If

            report.Text("TokuteiAmbunShihonkin", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).TokuteiAmbunShihonkin, "#############", 15, True))

            report.Text("TokuteiKogaishaKabushikiKojoGaku", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).TokuteiKogaishaKabushikiKojoGaku, "#############", 15, True))

            report.Text("SashihikiGaku", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).SashihikiGaku, "############0", 15, True))

            report.Text("TokuteiForeignJigyoKojoGaku", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).TokuteiForeignJigyoKojoGaku, "#############", 15, True))

            report.Text("ReSashihikiGaku", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).ReSashihikiGaku, "############0", 15, True))

            report.Text("HikazeiKojoGaku", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).HikazeiKojoGaku, "############0", 15, True))

            report.Text("KazeiStandardTokureiKojoGaku", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).KazeiStandardTokureiKojoGaku, "############0", 15, True))

            report.Text("KojoTotal", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).KojoTotal, "############0", 15, True))

            ' The rate uses a three-digit mask and width 3, unlike the amount fields around it.
            report.Text("TokuteiFukakachiRate", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).TokuteiFukakachiRate, "###", 3, False))

            If info.ReportSyurui = ReportSyurui.SyoruiJimusyoHikaeWazumo Then
                report.Text("HikazeiJigyoKimatsuJugyosha", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).HikazeiJigyoKimatsuJugyosha, "######", 7, False))
            Else
                report.Text("HikazeiJigyoKimatsuJugyosha", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).HikazeiJigyoKimatsuJugyosha, "###,###", 7, False))
            End If

            If info.ReportSyurui = ReportSyurui.SyoruiJimusyoHikaeWazumo Then
                report.Text("HikazeiKimatsuJugyosha", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).HikazeiKimatsuJugyosha, "######", 7, False))
            Else
                report.Text("HikazeiKimatsuJugyosha", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).HikazeiKimatsuJugyosha, "###,###", 7, False))
            End If


            report.Text("TokureiShihonkinEtc", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).TokureiShihonkinEtc, "############0", 15, True))

            report.Text("TokureiHoKasan", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).TokureiHoKasan, "#############", 15, True))

            report.Text("TokureiHouKojoGaku", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).TokureiHouKojoGaku, "#############", 15, True))

            report.Text("TokureiSashihikiGaku", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).TokureiSashihikiGaku, "#############", 15, True))

            report.Text("TokureiShihonkinGaku", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).TokureiShihonkinGaku, "#############", 15, True))

            report.Text("TokureiShihonJunbikinGaku", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).TokureiShihonJunbikinGaku, "#############", 15, True))

            report.Text("TokureiKariTotal", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).TokureiKariTotal, "#############", 15, True))

            report.Text("TokureiShihonkintoGaku", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).TokureiShihonkintoGaku, "#############", 15, True))

            report.Text("TokureiShihonkin", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).TokureiShihonkin, "############0", 15, True))

            report.Text("TokureiHoGaku", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).TokureiHoGaku, "#############", 15, True))

            report.Text("TokureiAmbunShihonkin", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).TokureiAmbunShihonkin, "#############", 15, True))

            ' The numerator and denominator of the rate are written to separate fields, each with
            ' the three-digit mask and width 3.
            report.Text("TokureiKojoRateBunshi", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).TokureiKojoRateBunshi, "###", 3, False))

            report.Text("TokureiKojoRateBunbo", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).TokureiKojoRateBunbo, "###", 3, False))

            ' These two amounts use a comma-grouped mask with width 19. They are the only grouped
            ' masks here that do not depend on the report kind.
            report.Text("TokureiChoboGaku", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).TokureiChoboGaku, "#,###,###,###,###", 19, True))

            report.Text("TokureiShisanGaku", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).TokureiShisanGaku, "#,###,###,###,###", 19, True))

            report.Text("TokureiKojoGaku", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).TokureiKojoGaku, "############0", 15, True))

            report.Text("ForeignAmbunShihonkin", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).ForeignAmbunShihonkin, "#############", 15, True))

            report.Text("ForeignJigyoKojoGaku", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).ForeignJigyoKojoGaku, "############0", 15, True))

            report.Text("ForeignSashihikiGaku", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).ForeignSashihikiGaku, "############0", 15, True))

            report.Text("ForeignHikazeiJigyoKojoGaku", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).ForeignHikazeiJigyoKojoGaku, "############0", 15, True))

            report.Text("ForeignKojoTotal", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).ForeignKojoTotal, "############0", 15, True))

            If info.ReportSyurui = ReportSyurui.SyoruiJimusyoHikaeWazumo Then
                report.Text("ForeignJigyoKimatsuJugyosha", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).ForeignJigyoKimatsuJugyosha, "######", 7, False))
            Else
                report.Text("ForeignJigyoKimatsuJugyosha", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).ForeignJigyoKimatsuJugyosha, "###,###", 7, False))
            End If

            If info.ReportSyurui = ReportSyurui.SyoruiJimusyoHikaeWazumo Then
                report.Text("ForeignJigyoKimatsuJugyoshaTotal", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).ForeignJigyoKimatsuJugyoshaTotal, "######", 7, False))
            Else
                report.Text("ForeignJigyoKimatsuJugyoshaTotal", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).ForeignJigyoKimatsuJugyoshaTotal, "###,###", 7, False))
            End If

            If info.ReportSyurui = ReportSyurui.SyoruiJimusyoHikaeWazumo Then
                report.Text("ForeignKokunaiHikazeiJigyoKimatsuJugyosha", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).ForeignKokunaiHikazeiJigyoKimatsuJugyosha, "######", 7, False))
            Else
                report.Text("ForeignKokunaiHikazeiJigyoKimatsuJugyosha", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).ForeignKokunaiHikazeiJigyoKimatsuJugyosha, "###,###", 7, False))
            End If

            If info.ReportSyurui = ReportSyurui.SyoruiJimusyoHikaeWazumo Then
                report.Text("ForeignKokunaiJigyoKimatsuJugyosha", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).ForeignKokunaiJigyoKimatsuJugyosha, "######", 7, False))
            Else
                report.Text("ForeignKokunaiJigyoKimatsuJugyosha", HtsReportCommon.NRSetFormat(c06x05x02x03.M_HtsC06x05x02x03(0).ForeignKokunaiJigyoKimatsuJugyosha, "###,###", 7, False))
            End If


            '電子申告
            If ReportCommonInfo.Instance.Etax Then

                '事業年度：西暦
                report.Text("DEN-SEIREKI-ZGYMD", _
                            HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Year, "####", 4, False) _
                            & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Month, "00", 2, False) _
                            & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Day, "00", 2, False))

                ' Both e-Tax fields join a four-digit year with a two-digit month and day from the
                ' "00" masks, so month 4 and day 1 become 04 and 01 in an eight-character string.
                ' This field uses the fiscal-year end; the one above uses the start.
                report.Text("DEN-SEIREKI-IGYMD", _
                            HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Year, "####", 4, False) _
                            & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Month, "00", 2, False) _
                            & HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Day, "00", 2, False))
            End If

        End Sub
        ''' <summary>
        ''' 文字列の年月を和暦で生成
        ''' </summary>
        Private Function CreateDateString(ByVal dt As DateTime) As String
            ' DateUtil.ToJapaneseEra supplies the era, year, month and day, and the JapaneseEra
            ' created on the next line is replaced by that result.
            Dim du As New DateUtil
            Dim jed As New JapaneseEra

            jed = du.ToJapaneseEra(dt)

            ' In the first year of an era, the year is written as 元 instead of a number. Month and
            ' day are each left-aligned to two characters by LSet, with a dot between them, so
            ' month 5 day 1 gives the era name, 元, "5 ", "." and "1 ".
            If jed.Year = 1 Then
                Return jed.Era _
                        & "元" _
                        & LSet(jed.Month.ToString("##"), 2) _
                        & "." _
                        & LSet(jed.Day.ToString("##"), 2)
            End If
        End Function

        ''' <param name="info">出力情報</param>
        Public Overrides Sub OutputEdit(ByVal Report As EngineBase, _
                                  ByVal info As OutputInfoItem)

            ' The Try block makes FormClose run even when opening the form, positioning or filling
            ' the fields throws.
            Try

                If ReportCommonInfo.Instance.Etax Then
                    ' Under e-Tax, the _2 form is chosen only when the fiscal year starts on or
                    ' before the first cutoff and also ends on or before the second. If either
                    ' date is later, _3 opens; for example, a year that starts before the first
                    ' cutoff but ends after the second opens _3.
                    If UserContext.Komonsaki.FromJigyoNendo <= DateValue("2025/03/31") AndAlso _
                   UserContext.Komonsaki.ToJigyoNendo <= DateValue("2025/08/03") Then
                        Report.FormOpen("HTC65230_2", False)
                    Else
                        Report.FormOpen("HTC65230_3", False)
                    End If

                    ' Layers A and B are enabled after whichever form was opened.
                    Report.LayerSet("A,B")
                Else

                    ' Without e-Tax, the layout depends on the print type, and in this Select only
                    ' SCANDATA opens a form.
                    Select Case ReportCommonInfo.Instance.PrintSyurui
                        Case Engine.PrintSyurui.SCANDATA
                            '法人-別表七（二）_2-スキャン用 HTC65231_2
                            If info.ReportSyurui = ReportSyurui.SyoruiJimusyoHikaeWazumo Then
                                ' For SyoruiJimusyoHikaeWazumo the scan-specific form is opened
                                ' regardless of the dates. Otherwise only the fiscal-year end is
                                ' tested, and it splits years at the same point as the e-Tax
                                ' end-date test: a later end opens _3 and an earlier end opens _2.
                                ' The start date is not checked in this branch.
                                Report.FormOpen("HTC65231_2", False)
                            ElseIf DateValue("2025/08/04") <= UserContext.Komonsaki.ToJigyoNendo Then
                                '法人-別表七（二）_3 HTC65230_3
                                Report.FormOpen("HTC65230_3", False)

                            Else
                                '法人-別表七（二）_2 HTC65230_2
                                Report.FormOpen("HTC65230_2", False)
                            End If

                            ' As in the e-Tax branch, layers A and B are enabled after whichever
                            ' of the three forms was opened.
                            Report.LayerSet("A,B")

                        Case Engine.PrintSyurui.JYUSHIN
                    End Select
                End If

                ' PositionSetting and EditDataSet both work against the form opened above, so they
                ' must run after FormOpen.
                PositionSetting(Report, info)

                EditDataSet(Report, info)

            Finally

                ' Placing FormClose in the Finally block releases the form on the normal path and
                ' after an exception alike.
                Report.FormClose()

            End Try
        End Sub
    End Class

End Namespace
