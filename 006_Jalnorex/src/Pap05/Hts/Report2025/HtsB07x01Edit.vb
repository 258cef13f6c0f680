' Fills a fixed report form for the HtsB07x01 data from four tables carried in the output item's
' DataSet. OutputEdit opens one of two forms depending on the e-Tax flag. CheckDataSet then pads
' every empty table with one keyed row and merges it back, so that EditDataSet and the two section
' editors can read row 0 and loop over detail rows without guarding against empty tables. The
' editors write formatted amounts, split dates and visibility flags to named form objects through
' the engine, choosing for each cell whether zero gets a forced digit. The form is closed in a
' Finally block whether editing finishes or throws.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025


Namespace Pap05.Hts.Report2025

    <ClassVersionAttribute("11.4.0")> _
    Public Class HtsB07x01Edit
        Inherits EditBase

        Private Const ClassName As String = "HtsB07x01Edit"

        ''' <summary>
        ''' Entry point called with the engine and the item to print, and the order of steps
        ''' matters. The form must be open before layers or objects are touched. CheckDataSet must
        ''' pad the tables before EditDataSet reads row 0. FormClose runs even when an edit step
        ''' throws, but FormOpen sits outside the Try, so a failure while opening skips FormClose.
        ''' </summary>
        Public Overrides Sub OutputEdit(Report As EngineBase, info As OutputInfoItem)
            ' e-Tax output uses the CORET710 form and all other output uses CORHT710; both calls
            ' pass False as the second argument.
            If ReportCommonInfo.Instance.Etax = True Then
                Report.FormOpen("CORET710", False)
            Else
                Report.FormOpen("CORHT710", False)
            End If
            Try
                CheckDataSet(info.Data)

                ' The Etax print kind sets no layer, the Shibo print kind calls LayerSet with A, B
                ' and C, and any other print kind leaves the layers as the form opened them.
                Select Case ReportCommonInfo.Instance.PrintSyurui
                    Case Framework.Report.Engine.PrintSyurui.Etax
                    Case Framework.Report.Engine.PrintSyurui.Shibo
                        Report.LayerSet("A,B,C")
                End Select
                'D.Etax時のポジション初期化
                PositionSetting(Report, info)
                EditDataSet(Report, info)
            Finally
                Report.FormClose()
            End Try
        End Sub

        ''' <summary>
        ''' Copies the four tables into typed datasets and hands them to the two section editors.
        ''' The caller must already have run CheckDataSet on the same DataSet, because
        ''' EditDataSetB07x01 reads row 0 of M_HtsB07x01 with no check and would throw on an empty
        ''' table.
        ''' </summary>
        Public Sub EditDataSet(Report As EngineBase, info As OutputInfoItem)
            Dim common As New CmmKomonsakiInfoData()
            Dim htsBasic As New HtsBasicInfoData()
            Dim b07x01 As New HtsB07x01Data()
            Dim b07x01Meisai As New HtsB07x01MeisaiData()

            ' Merge brings the rows of each named table into the typed dataset's table of the same
            ' name, giving strongly typed row access in the editors below.
            common.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            htsBasic.Merge(info.Data.Tables("M_HtsBasicInfo"))
            b07x01.Merge(info.Data.Tables("M_HtsB07x01"))
            b07x01Meisai.Merge(info.Data.Tables("M_HtsB07x01Meisai"))

            ' The header section is written first, then the detail rows; both write to the same
            ' open form.
            EditDataSetB07x01(Report, common, htsBasic, b07x01)
            EditDataSetB07x01Meisai(Report, b07x01, b07x01Meisai)

            common.Dispose()
            htsBasic.Dispose()
            b07x01.Dispose()
            b07x01Meisai.Dispose()
        End Sub

        ''' <summary>
        ''' Ensures each of the four tables has at least one row. An empty table gets one new row
        ''' keyed by the office and client IDs from UserContext, and the result is merged back into
        ''' ds so that later readers of ds see the padded rows. A table that already has rows is not
        ''' padded, so a table with two rows stays at two.
        ''' </summary>
        Private Sub CheckDataSet(ds As DataSet)
            Dim common As New CmmKomonsakiInfoData()
            Dim htsBasic As New HtsBasicInfoData()
            Dim b07x01 As New HtsB07x01Data()
            Dim b07x01Meisai As New HtsB07x01MeisaiData()

            common.Merge(ds.Tables("M_CmmKomonsakiInfo"))
            htsBasic.Merge(ds.Tables("M_HtsBasicInfo"))
            b07x01.Merge(ds.Tables("M_HtsB07x01"))
            b07x01Meisai.Merge(ds.Tables("M_HtsB07x01Meisai"))

            If 0 = common.M_CmmKomonsakiInfo.Count Then
                ' Only the key columns are set on the padded row; every other column is left
                ' unset.
                Dim dr As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = common.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow()
                dr.JimushoID = UserContext.JimushoID
                dr.NaibuID = UserContext.Komonsaki.NaibuID
                common.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(dr)
            End If

            If 0 = htsBasic.M_HtsBasicInfo.Count Then
                Dim dr As HtsBasicInfoData.M_HtsBasicInfoRow = htsBasic.M_HtsBasicInfo.NewM_HtsBasicInfoRow()
                dr.JimushoID = UserContext.JimushoID
                dr.NaibuID = UserContext.Komonsaki.NaibuID
                htsBasic.M_HtsBasicInfo.AddM_HtsBasicInfoRow(dr)
            End If

            If 0 = b07x01.M_HtsB07x01.Count Then
                Dim dr As HtsB07x01Data.M_HtsB07x01Row = b07x01.M_HtsB07x01.NewM_HtsB07x01Row()
                dr.JimushoID = UserContext.JimushoID
                dr.NaibuID = UserContext.Komonsaki.NaibuID
                b07x01.M_HtsB07x01.AddM_HtsB07x01Row(dr)
            End If

            If 0 = b07x01Meisai.M_HtsB07x01Meisai.Count Then
                Dim dr As HtsB07x01MeisaiData.M_HtsB07x01MeisaiRow = b07x01Meisai.M_HtsB07x01Meisai.NewM_HtsB07x01MeisaiRow()
                dr.JimushoID = UserContext.JimushoID
                dr.NaibuID = UserContext.Komonsaki.NaibuID
                dr.MeisaiID = 0
                b07x01Meisai.M_HtsB07x01Meisai.AddM_HtsB07x01MeisaiRow(dr)
            End If

            ' Merging back is what makes the padding visible to EditDataSet, which rebuilds its
            ' own typed datasets from ds instead of reusing these.
            ds.Merge(common.M_CmmKomonsakiInfo)
            ds.Merge(htsBasic.M_HtsBasicInfo)
            ds.Merge(b07x01.M_HtsB07x01)
            ds.Merge(b07x01Meisai.M_HtsB07x01Meisai)

            common.Dispose()
            htsBasic.Dispose()
            b07x01.Dispose()
            b07x01Meisai.Dispose()
        End Sub

        ''' <summary>
        ''' Writes the single-row header section: business period, client name, deduction amounts,
        ''' carried and disaster loss figures, and the e-Tax year text. Amount cells use two
        ''' patterns: one ending in ##0, which forces a zero digit, and one made only of #, which
        ''' has none. The N-prefixed values are the ones printed, while the plain ones are mostly
        ''' only compared with zero to pick the pattern.
        ''' </summary>
        Private Sub EditDataSetB07x01(report As EngineBase, common As CmmKomonsakiInfoData, htsBasic As HtsBasicInfoData, b07x01 As HtsB07x01Data)
            Dim Shotoku50Bunno100 As Boolean
            Dim Shotoku50Bunno50 As Boolean
            Dim dateParts As String()
            ' Used to cut the strings from CreateDateString at each period into year, month and
            ' day parts.
            Dim dateSplitText As Char() = ".".ToCharArray

            ' Both ends of the client's business year come from UserContext, not from the DataSet.
            ReportText(report, "WR-B000-000-ZGYO-ZI", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))
            ReportText(report, "WR-B000-000-ZGYO-IT", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))
            ReportText(report, "WA-B000-000-H-MEI", UserContext.Komonsaki.Name)

            ' KojoMaeShotokuKingakuKbn picks the pattern: with the flag off the ##0 pattern forces
            ' a zero digit, and with it on the all-# pattern is used.
            If b07x01.M_HtsB07x01(0).KojoMaeShotokuKingakuKbn = False Then
                'ビットOFF
                ReportText(report, "KojoMaeShotokuKingaku", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NKojoMaeShotokuKingaku, "#,###,###,###,##0", 19, True))
            Else
                'ビットOn
                ReportText(report, "KojoMaeShotokuKingaku", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NKojoMaeShotokuKingaku, "#,###,###,###,###", 19, True))
            End If

            ReportText(report, "ShotokuKojoGendoGaku", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NShotokuKojoGendoGaku, "#,###,###,###,##0", 19, True))

            '所得金額の控除限度額が100%であれば"0"、50%であれば"4"
            Shotoku50Bunno100 = False
            Shotoku50Bunno50 = False
            ' Only codes "0" and "4" show a pair of lines, the 100 pair or the 50 pair, upper and
            ' lower. Any other code, including an empty one, hides all four lines.
            Select Case b07x01.M_HtsB07x01(0).ShotokuKojoGendoWariaiKbn
                Case "0"
                    Shotoku50Bunno100 = True 'チェックをつける()処理
                Case "4"
                    Shotoku50Bunno50 = True  'チェックをつける()処理
            End Select
            report.Visible("ShotokuKojoGendoWariaiDelLine100-O", Shotoku50Bunno100)
            report.Visible("ShotokuKojoGendoWariaiDelLine100-U", Shotoku50Bunno100)
            report.Visible("ShotokuKojoGendoWariaiDelLine50-O", Shotoku50Bunno50)
            report.Visible("ShotokuKojoGendoWariaiDelLine50-U", Shotoku50Bunno50)
            ' The Left and Right line pairs depend on the business-year start and the code. From
            ' the cutoff date in the literal onward, code "0" shows Left and any other code shows
            ' Right. Before that date Left is shown whatever the code. For example, a year
            ' starting after the cutoff with code "4" fails the first test and passes the ElseIf,
            ' so only the Right pair is shown.
            If (DateValue("2012/04/01") <= UserContext.Komonsaki.FromJigyoNendo) AndAlso _
               ("0".Equals(b07x01.M_HtsB07x01(0).ShotokuKojoGendoWariaiKbn)) Then
                report.Visible("ShotokuKojoGendoWariaiDelLineLeft-O", True)
                report.Visible("ShotokuKojoGendoWariaiDelLineLeft-U", True)
                report.Visible("ShotokuKojoGendoWariaiDelLineRight-O", False)
                report.Visible("ShotokuKojoGendoWariaiDelLineRight-U", False)
            ElseIf (UserContext.Komonsaki.FromJigyoNendo >= DateValue("2012/04/01")) Then
                report.Visible("ShotokuKojoGendoWariaiDelLineLeft-O", False)
                report.Visible("ShotokuKojoGendoWariaiDelLineLeft-U", False)
                report.Visible("ShotokuKojoGendoWariaiDelLineRight-O", True)
                report.Visible("ShotokuKojoGendoWariaiDelLineRight-U", True)
            Else
                report.Visible("ShotokuKojoGendoWariaiDelLineLeft-O", True)
                report.Visible("ShotokuKojoGendoWariaiDelLineLeft-U", True)
                report.Visible("ShotokuKojoGendoWariaiDelLineRight-O", False)
                report.Visible("ShotokuKojoGendoWariaiDelLineRight-U", False)
            End If
            ' The total always uses the all-# pattern. The current-year and next-year cells below
            ' get the ##0 pattern whenever this total, read through its plain field, is nonzero.
            ReportText(report, "WA-B070-010-KESSON-G-01", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NMisumiKessonGakuTotal, "#,###,###,###,###", 19, True))
            If Not (b07x01.M_HtsB07x01(0).MisumiKessonGakuTotal = 0) Then
                ReportText(report, "WA-B070-010-KESSON-G-02", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NTokiKojoGakuTotal, "#,###,###,###,##0", 19, True))
            Else
                ReportText(report, "WA-B070-010-KESSON-G-02", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NTokiKojoGakuTotal, "#,###,###,###,###", 19, True))
            End If
            If Not (b07x01.M_HtsB07x01(0).MisumiKessonGakuTotal = 0) Then
                ReportText(report, "WA-B070-010-KESSON-G-03", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NYokukiKojoGakuTotal, "#,###,###,###,##0", 19, True))
            Else
                ReportText(report, "WA-B070-010-KESSON-G-03", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NYokukiKojoGakuTotal, "#,###,###,###,###", 19, True))
            End If
            ReportText(report, "WA-B070-010-KESSON", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NTokiKessonGaku, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B070-010-SAIGAI-01-T", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NTokiSaigaiKojoMisumiKessonGaku, "#,###,###,###,###", 19, True))
            ReportText(report, "TokiSaigaiKurimodoshiGaku", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NTokiSaigaiKurimodoshiGaku, "#,###,###,###,###", 19, True))
            ' The test is strictly greater than zero, so a zero or negative amount keeps the all-#
            ' pattern for the next-year cell.
            If 0 < b07x01.M_HtsB07x01(0).TokiSaigaiKojoMisumiKessonGaku Then
                ReportText(report, "WA-B070-010-SAIGAI-03-T", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NTokiSaigaiYokukiKojoGaku, "#,###,###,###,##0", 19, True))
            Else
                ReportText(report, "WA-B070-010-SAIGAI-03-T", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NTokiSaigaiYokukiKojoGaku, "#,###,###,###,###", 19, True))
            End If
            ReportText(report, "WA-B070-010-AOIRO-01-T", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NTokiAoiroKojoMisumiKessonGaku, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B070-010-AOIRO-02-T", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NTokiAoiroKurimodoshiGaku, "#,###,###,###,###", 19, True))
            ' Same rule as the disaster row, applied here to the blue-return row.
            If 0 < b07x01.M_HtsB07x01(0).TokiAoiroKojoMisumiKessonGaku Then
                ReportText(report, "WA-B070-010-AOIRO-03-T", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NTokiAoiroYokukiKojoGaku, "#,###,###,###,##0", 19, True))
            Else
                ReportText(report, "WA-B070-010-AOIRO-03-T", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NTokiAoiroYokukiKojoGaku, "#,###,###,###,###", 19, True))
            End If
            ' This is a negated And: the ##0 pattern is used unless both the carried total and the
            ' current-year loss are zero. For example, a carried total of 0 with a current loss of
            ' 500 still selects ##0.
            If Not (b07x01.M_HtsB07x01(0).MisumiKessonGakuTotal = 0 AndAlso _
               b07x01.M_HtsB07x01(0).TokiKessonGaku = 0) Then
                ReportText(report, "WA-B070-010-GOKEI", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NYokukiKurikoshiSoTotal, "#,###,###,###,##0", 19, True))
            Else
                ReportText(report, "WA-B070-010-GOKEI", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NYokukiKurikoshiSoTotal, "#,###,###,###,###", 19, True))
            End If
            ReportText(report, "WA-B070-010-S-SYURUI", b07x01.M_HtsB07x01(0).NSaigaiShuruiName)
            ' The stop date is printed only when present, and the formatted string must split into
            ' at least three parts or reading part 2 throws.
            If Not b07x01.M_HtsB07x01(0).IsSaigaiStopDateNull Then
                dateParts = HtsReportCommon.CreateDateString(b07x01.M_HtsB07x01(0).NSaigaiStopDate, False, False).Split(dateSplitText)
                ReportText(report, "WR-B070-010-Y-GY", dateParts(0))
                ReportText(report, "WA-B070-010-Y-MM", dateParts(1))
                ReportText(report, "WA-B070-010-Y-DD", dateParts(2))
            End If
            ReportText(report, "WA-B070-010-04-03", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NTokiKessonTotal, "#,###,###,###,###", 19, True))
            '' 　　　青色申告者の場合
            ReportText(report, "WA-B070-010-05-01", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NMesshitsuTanaoroshiGaku, "#,###,###,###,###", 19, False))
            ReportText(report, "WA-B070-010-05-02", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NMesshitsuKoteiGaku, "#,###,###,###,###", 19, False))
            ReportText(report, "WA-B070-010-05-03", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NMesshitsuTotal, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B070-010-06-01", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NKaifukuTanaoroshiGaku, "#,###,###,###,###", 19, False))
            ReportText(report, "WA-B070-010-06-02", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NKaifukuKoteiGaku, "#,###,###,###,###", 19, False))
            ReportText(report, "WA-B070-010-06-03", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NKaifukuTotal, "#,###,###,###,###", 19, True))
            '' 　　　青色申告以外
            ReportText(report, "HasseiKakudaiBoshiTanaoroshiGaku", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NHasseiKakudaiBoshiTanaoroshiGaku, "#,###,###,###,###", 19, True))
            ReportText(report, "HasseiKakudaiBoshiKoteiGaku", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NHasseiKakudaiBoshiKoteiGaku, "#,###,###,###,###", 19, True))
            ReportText(report, "HasseiKakudaiBoshiTotal", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NHasseiKakudaiBoshiTotal, "#,###,###,###,###", 19, True))
            '' 　　　一般
            ReportText(report, "WA-B070-010-07-01", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NSaigaiSonshitsuSubTotalTanaoroshiGaku, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B070-010-07-02", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NSaigaiSonshitsuSubTotalKoteiGaku, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B070-010-07-03", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NSaigaiSonshitsuSoTotal, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B070-010-08-01", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NHokenTanaoroshiGaku, "#,###,###,###,###", 19, False))
            ReportText(report, "WA-B070-010-08-02", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NHokenKoteiGaku, "#,###,###,###,###", 19, False))
            ReportText(report, "WA-B070-010-08-03", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NHokenTotal, "#,###,###,###,###", 19, True))
            ' Each difference cell takes its pattern from the matching subtotal column rather than
            ' from its own value. It also formats the plain Sashihiki field instead of an
            ' N-prefixed one.
            If Not (b07x01.M_HtsB07x01(0).SaigaiSonshitsuSubTotalTanaoroshiGaku = 0) Then
                ReportText(report, "WA-B070-010-09-01", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).SashihikiTanaoroshiGaku, "#,###,###,###,##0", 19, True))
            Else
                ReportText(report, "WA-B070-010-09-01", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).SashihikiTanaoroshiGaku, "#,###,###,###,###", 19, True))
            End If
            If Not (b07x01.M_HtsB07x01(0).SaigaiSonshitsuSubTotalKoteiGaku = 0) Then
                ReportText(report, "WA-B070-010-09-02", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).SashihikiKoteiGaku, "#,###,###,###,##0", 19, True))
            Else
                ReportText(report, "WA-B070-010-09-02", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).SashihikiKoteiGaku, "#,###,###,###,###", 19, True))
            End If
            If Not (b07x01.M_HtsB07x01(0).SaigaiSonshitsuSoTotal = 0) Then
                ReportText(report, "WA-B070-010-09-03", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).SashihikiTotal, "#,###,###,###,##0", 19, True))
            Else
                ReportText(report, "WA-B070-010-09-03", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).SashihikiTotal, "#,###,###,###,###", 19, True))
            End If
            '　　　　損失基礎額から控除しない部分
            ReportText(report, "KampuSaigaiSonshitsuTanaoroshiGaku", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NKampuSaigaiSonshitsuTanaoroshiGaku, "#,###,###,###,###", 19, True))
            ReportText(report, "KampuSaigaiSonshitsuKoteiGaku", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NKampuSaigaiSonshitsuKoteiGaku, "#,###,###,###,###", 19, True))
            ReportText(report, "KampuSaigaiSonshitsuTotal", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NKampuSaigaiSonshitsuTotal, "#,###,###,###,###", 19, True))
            ReportText(report, "ChukanSaigaiSonshitsuKurimodoshiTotal", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NChukanSaigaiSonshitsuKurimodoshiTotal, "#,###,###,###,###", 19, True))
            ' The ##0 pattern applies when any of the three amounts is nonzero; only all three at
            ' zero selects the all-# pattern.
            If Not (b07x01.M_HtsB07x01(0).TokiKessonTotal = 0 AndAlso _
               b07x01.M_HtsB07x01(0).KampuSaigaiSonshitsuTotal = 0 AndAlso _
               b07x01.M_HtsB07x01(0).ChukanSaigaiSonshitsuKurimodoshiTotal = 0) Then
                ReportText(report, "KurimodoshiSaigaiSonshitsuTotal", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NKurimodoshiSaigaiSonshitsuTotal, "#,###,###,###,##0", 19, True))
            Else
                ReportText(report, "KurimodoshiSaigaiSonshitsuTotal", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).NKurimodoshiSaigaiSonshitsuTotal, "#,###,###,###,###", 19, True))
            End If
            ' Same three-way test as above, but with SashihikiTotal in place of
            ' KampuSaigaiSonshitsuTotal. The printed value is the plain
            ' KurikoshiKojoSonshitsuTotal field.
            If Not (b07x01.M_HtsB07x01(0).TokiKessonTotal = 0 AndAlso _
               b07x01.M_HtsB07x01(0).SashihikiTotal = 0 AndAlso _
               b07x01.M_HtsB07x01(0).ChukanSaigaiSonshitsuKurimodoshiTotal = 0) Then
                ReportText(report, "WA-B070-010-10-03", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).KurikoshiKojoSonshitsuTotal, "#,###,###,###,##0", 19, True))
            Else
                ReportText(report, "WA-B070-010-10-03", HtsReportCommon.NRSetFormat(b07x01.M_HtsB07x01(0).KurikoshiKojoSonshitsuTotal, "#,###,###,###,###", 19, True))
            End If

            ' Only e-Tax output writes this fixed literal into DEN-TEKIYONENDO; other output
            ' leaves that object as the form has it.
            If ReportCommonInfo.Instance.Etax = True Then
                report.Text("DEN-TEKIYONENDO", "令七・四・一")
            End If

        End Sub

        ''' <summary>
        ''' Writes one numbered set of form objects per detail row. Object names end in the 1-based
        ''' row number padded to two digits, so index 0 writes "(01)" and index 9 writes "(10)". The
        ''' form needs objects for as many rows as the table holds, and a hundredth row would
        ''' produce the suffix "(100)".
        ''' </summary>
        Private Sub EditDataSetB07x01Meisai(report As EngineBase, b07x01 As HtsB07x01Data, b07x01Meisai As HtsB07x01MeisaiData)
            Dim cnt As Integer
            Dim dateParts As String()
            Dim dateSplitText As Char() = ".".ToCharArray

            cnt = 0
            ' CheckDataSet guarantees at least one row, so when called through OutputEdit the loop
            ' body runs at least once.
            For icnt As Integer = 0 To b07x01Meisai.M_HtsB07x01Meisai.Count - 1
                cnt = icnt + 1
                ' A null date leaves its three cells untouched. A present date is split at the
                ' periods into year, month and day, which assumes at least three parts.
                If Not b07x01Meisai.M_HtsB07x01Meisai(icnt).IsJigyoNendoDateFromNull Then
                    dateParts = HtsReportCommon.CreateDateString(b07x01Meisai.M_HtsB07x01Meisai(icnt).NJigyoNendoDateFrom, False, False).Split(dateSplitText)
                    ReportText(report, "WR-B070-010-Z-ZGY(" & cnt.ToString("00") & ")", dateParts(0))
                    ReportText(report, "WA-B070-010-Z-ZMM(" & cnt.ToString("00") & ")", dateParts(1))
                    ReportText(report, "WA-B070-010-Z-ZDD(" & cnt.ToString("00") & ")", dateParts(2))
                End If
                If Not b07x01Meisai.M_HtsB07x01Meisai(icnt).IsJigyoNendoDateToNull Then
                    dateParts = HtsReportCommon.CreateDateString(b07x01Meisai.M_HtsB07x01Meisai(icnt).NJigyoNendoDateTo, False, False).Split(dateSplitText)
                    ReportText(report, "WR-B070-010-Z-IGY(" & cnt.ToString("00") & ")", dateParts(0))
                    ReportText(report, "WA-B070-010-Z-IMM(" & cnt.ToString("00") & ")", dateParts(1))
                    ReportText(report, "WA-B070-010-Z-IDD(" & cnt.ToString("00") & ")", dateParts(2))
                End If
                ' Each circle's visibility follows its flag directly: True shows it and False
                ' hides it.
                If Not b07x01Meisai.M_HtsB07x01Meisai(icnt).AoiroSaigaiKessonAoiro Then
                    report.Visible("CIRCLE-KBN-AOIRO(" & cnt.ToString("00") & ")", False)
                Else
                    report.Visible("CIRCLE-KBN-AOIRO(" & cnt.ToString("00") & ")", True)
                End If
                If Not b07x01Meisai.M_HtsB07x01Meisai(icnt).AoiroSaigaiKessonSaigai Then
                    report.Visible("CIRCLE-KBN-SAIGAI(" & cnt.ToString("00") & ")", False)
                Else
                    report.Visible("CIRCLE-KBN-SAIGAI(" & cnt.ToString("00") & ")", True)
                End If

                Dim kessongaku As Decimal
                ' This plain amount, not an N-prefixed one, is both printed and used to choose the
                ' pattern for the following cells.
                kessongaku = b07x01Meisai.M_HtsB07x01Meisai(icnt).AoiroSaigaiKojoMisaiTotal
                ReportText(report, "WA-B070-010-KESSON-01(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(kessongaku, "#,###,###,###,###", 19, True))
                ' A zero amount gives the current-year cell the all-# pattern; any other value,
                ' including a negative one, gives it the ##0 pattern.
                If kessongaku = 0 Then
                    ReportText(report, "WA-B070-010-KESSON-02(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b07x01Meisai.M_HtsB07x01Meisai(icnt).NAoiroSaigaiTokiKojoGaku, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B070-010-KESSON-02(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b07x01Meisai.M_HtsB07x01Meisai(icnt).NAoiroSaigaiTokiKojoGaku, "#,###,###,###,##0", 19, True))
                End If
                ' The next-year cell is written only from the second row onward, so the first
                ' row's KESSON-03 object is never set here.
                If Not icnt = 0 Then
                    '２年目以降
                    If kessongaku = 0 Then
                        ReportText(report, "WA-B070-010-KESSON-03(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b07x01Meisai.M_HtsB07x01Meisai(icnt).NAoiroSaigaiYokukiKojoGaku, "#,###,###,###,###", 19, True))
                    Else
                        ReportText(report, "WA-B070-010-KESSON-03(" & cnt.ToString("00") & ")", HtsReportCommon.NRSetFormat(b07x01Meisai.M_HtsB07x01Meisai(icnt).NAoiroSaigaiYokukiKojoGaku, "#,###,###,###,##0", 19, True))
                    End If
                End If
            Next
        End Sub

        ''' <summary>
        ''' Single path for text output: each value goes to the engine as passed, already formatted
        ''' by the caller where needed.
        ''' </summary>
        Private Sub ReportText(report As EngineBase, objname As String, value As Object)
            report.Text(objname, value)
        End Sub

    End Class
End Namespace
