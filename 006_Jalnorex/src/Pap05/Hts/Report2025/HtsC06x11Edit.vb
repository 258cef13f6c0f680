' Fills one or two pages of a report form from the datasets in an OutputInfoItem. OutputEdit
' decides how many pages to produce and which form layout to open, then for each page EditDataSet
' writes the header fields and passes the page index, as gyouBan, on to EditDataSetC06x11 for the
' summary amounts and to EditDataSetC06x11Meisai for the per-period detail lines. The page index
' is 0 or 1 and does three jobs: it picks the summary row by position, filters the detail rows by
' their JigyoYoshikiKbn value, and chooses which of two layout groups is visible. Each page runs
' in a fixed order: open the form, set layers, call the base PositionSetting, write the data,
' close the form.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Report.Definition
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Report
Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Report2025
    Public Class HtsC06x11Edit
        Inherits EditBase
        ''' <summary>
        ''' Builds each page inside its own Try block, so a failure on one page closes that page's
        ''' open form before the exception is passed back to the caller.
        ''' </summary>
        Public Overrides Sub OutputEdit(ByVal report As EngineBase, _
                                        ByVal info As OutputInfoItem)
            ' This is the upper bound of the page loop, so at most pages 0 and 1 are produced, and
            ' the index doubles as the layout number passed to EditDataSet.
            Dim maxGyo As Integer = 1
            Dim formCreatedFlag As Boolean = False

            ' Only the first row of this table is read, and it is read on every pass, so the table
            ' must hold at least one row or each pass throws before any form is opened.
            Dim hBasicInfo As New HtsBasicInfoData()
            hBasicInfo.Merge(info.Data.Tables("M_HtsBasicInfo"))

            Dim i As Integer = 0
            ' Changing j inside the body changes how far the loop runs, because VB reads the loop
            ' variable again at Next: adding 1 on the first pass moves j from 0 to 1, Next makes
            ' it 2, and the loop ends after a single page.
            For j As Integer = i To maxGyo
                Dim intJigyoYoshikiKbn As Integer
                Try
                    ' 事業種別によるフォーム設定
                    If hBasicInfo.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
                        intJigyoYoshikiKbn = 0
                        ' Forces a single pass that prints only layout 0.
                        j += 1
                    Else
                        If hBasicInfo.M_HtsBasicInfo(0).DenkiKyokyuGyoKbn = True Then
                            ' A true DenkiKyokyuGyoKbn forces a single pass that prints only
                            ' layout 1, which skips layout 0 altogether.
                            intJigyoYoshikiKbn = 1
                            j += 1
                        Else
                            ' With neither condition met, the loop runs twice with j = 0 and then
                            ' j = 1, giving one page per layout.
                            intJigyoYoshikiKbn = j
                        End If
                    End If

                    ' The Etax branch opens a separate form for each layout and always sets layers
                    ' A and B. The other branch opens one shared form and sets those layers only
                    ' for the Mousitate print type.
                    If ReportCommonInfo.Instance.Etax = True Then
                        If intJigyoYoshikiKbn = 0 Then
                            report.FormOpen("HTC61100_3_Dai1Go", False)
                        Else
                            report.FormOpen("HTC61100_3_Dai3Go", False)
                        End If
                        ' The flag is set just after FormOpen so that the Catch block calls
                        ' FormClose only when a form was really opened on this pass.
                        formCreatedFlag = True
                        report.LayerSet("A,B")
                    Else
                        ' The same form name is used for both layouts here, so layout 0 and layout
                        ' 1 are told apart later only by the Visible calls in EditDataSetC06x11.
                        report.FormOpen("HTC61100_3", False)
                        formCreatedFlag = True

                        Select Case ReportCommonInfo.Instance.PrintSyurui
                            Case PrintSyurui.Mousitate
                                report.LayerSet("A,B")
                                formCreatedFlag = True
                        End Select
                    End If

                    ' The base positioning call is made after the form and its layers are set and
                    ' before any field is written.
                    MyBase.PositionSetting(report, info)
                    ' データ設定
                    EditDataSet(report, info, intJigyoYoshikiKbn)
                    report.FormClose()
                    ' Clearing the flag after a normal close keeps the Catch block from closing
                    ' the same form a second time.
                    formCreatedFlag = False
                Catch ex As Exception
                    If formCreatedFlag Then
                        report.FormClose()
                    End If
                    ' The exception is rethrown after cleanup, so any failure ends the whole loop
                    ' and later pages are not produced.
                    Throw ex
                End Try
            Next
        End Sub
        ''' <summary>
        ''' Writes one page: the fiscal-period dates, the name and the copy label, then the summary
        ''' amounts and detail lines for layout gyouBan. Both typed datasets are built fresh from
        ''' info on each call and disposed at the end.
        ''' </summary>
        Private Overloads Sub EditDataSet(ByVal report As EngineBase, _
                                          ByVal info As OutputInfoItem, _
                                          ByVal gyouBan As Integer)

            Dim hC06x11 As New HtsC06x11Data
            Dim hC06x11Meisai As New HtsC06x11MeisaiData

            '作成した入力のインスタンスにデータセットをマージする
            hC06x11.Merge(info.Data.Tables("M_HtsC06x11"))
            ' Merging copies the named tables into typed sets, so the helpers below can read typed
            ' rows and columns.
            hC06x11Meisai.Merge(info.Data.Tables("M_HtsC06x11Meisai"))

            '事業年度
            report.Text("WR-B000-000-ZGYO-ZGY", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "ggy"))
            ' Each date is split over three fields with separate patterns: "ggy" for the era and
            ' year, "m" for the month and "d" for the day. The period start goes to the ZGYO-Z
            ' fields and the period end to the ZGYO-I fields.
            report.Text("WA-B000-000-ZGYO-ZMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
            report.Text("WA-B000-000-ZGYO-ZDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))
            report.Text("WR-B000-000-ZGYO-IGY", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "ggy"))
            report.Text("WA-B000-000-ZGYO-IMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
            report.Text("WA-B000-000-ZGYO-IDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))

            '名前(漢字)
            report.Text("WA-B000-000-H-MEI", UserContext.Komonsaki.Name)

            ' Sets the copy label from the report type: copy, office copy, copy of the submitted
            ' form, or submitted form. Any other type leaves WR-YOUTO unwritten.
            Select Case info.ReportSyurui
                Case ReportSyurui.Hikae
                    report.Text("WR-YOUTO", "控用")
                Case ReportSyurui.JimushoHikae
                    report.Text("WR-YOUTO", "事務所控用")
                Case ReportSyurui.Kakunin
                    report.Text("WR-YOUTO", "提出用写")
                Case ReportSyurui.Teisyutu
                    report.Text("WR-YOUTO", "提出用")
            End Select

            ' The summary runs before the details, and both receive the same gyouBan, so the page
            ' shows one row from each table for the same layout.
            EditDataSetC06x11(report, hC06x11, gyouBan)
            EditDataSetC06x11Meisai(report, hC06x11Meisai, gyouBan)

            hC06x11.Dispose()
            hC06x11Meisai.Dispose()

        End Sub

#Region "複合計算表2"

        ''' <summary>
        ''' Writes the single summary row for layout gyouBan. Each amount is formatted with a width
        ''' of 19, and the field-specific cases below choose between a pattern ending in # and one
        ''' ending in 0.
        ''' </summary>
        Private Sub EditDataSetC06x11(ByVal report As EngineBase, _
                                      ByVal c06x11 As HtsC06x11Data, _
                                      ByVal gyouBan As Integer)
            ' Exactly one of the two layout groups is visible for gyouBan 0 or 1. Any other value
            ' would hide both groups.
            report.Visible("JigyoYoshiki-1go", gyouBan = 0)
            report.Visible("JigyoYoshiki-3go", gyouBan = 1)

            Dim hRow As HtsC06x11Data.M_HtsC06x11Row
            ' The row is picked by position, not by key, so the table needs at least gyouBan + 1
            ' rows in layout order. For gyouBan = 1 it needs two rows, with the second one
            ' belonging to layout 1.
            hRow = c06x11.M_HtsC06x11(gyouBan)

            ' In .NET custom numeric format strings, a pattern of only # placeholders prints
            ' nothing for a zero value, while a pattern ending in 0 prints "0". This difference is
            ' what separates the two branches used further down.
            report.Text("SaimuMenjoGaku", _
                        HtsReportCommon.NRSetFormat(hRow.NSaimuMenjoGaku, _
                                                    "#,###,###,###,###", _
                                                    19, _
                                                    True))
            report.Text("ShizaiTeikyoGaku", _
                        HtsReportCommon.NRSetFormat(hRow.NShizaiTeikyoGaku, _
                                                    "#,###,###,###,###", _
                                                    19, _
                                                    True))

            report.Text("ShizaiTeikyoOtherGaku", _
                        HtsReportCommon.NRSetFormat(hRow.NShizaiTeikyoOtherGaku, _
                                                    "#,###,###,###,###", _
                                                    19, _
                                                    True))

            report.Text("RiekiTotal", _
                        HtsReportCommon.NRSetFormat(hRow.NRiekiTotal, _
                                                    "#,###,###,###,###", _
                                                    19, _
                                                    True))
            report.Text("KurikoshiKessonGaku", _
                        HtsReportCommon.NRSetFormat(hRow.NKurikoshiKessonGaku, _
                                                    "#,###,###,###,###", _
                                                    19, _
                                                    True))
            report.Text("ShihonTotal", _
                        HtsReportCommon.NRSetFormat(hRow.NShihonTotal, _
                                                    "#,###,###,###,###", _
                                                    19, _
                                                    True))
            report.Text("KessonGaku", _
                        HtsReportCommon.NRSetFormat(hRow.NKessonGaku, _
                                                    "#,###,###,###,###", _
                                                    19, _
                                                    True))
            report.Text("SashihikiKessonGaku", _
                        HtsReportCommon.NRSetFormat(hRow.NSashihikiKessonGaku, _
                                                    "#,###,###,###,###", _
                                                    19, _
                                                    True))
            report.Text("ShotokuKojogoGakuAfter", _
                        HtsReportCommon.NRSetFormat(hRow.NShotokuKojogoGakuAfter, _
                                                    "#,###,###,###,###", _
                                                    19, _
                                                    True))
            report.Text("ShotokuKojogoGakuBefore", _
                        HtsReportCommon.NRSetFormat(hRow.NShotokuKojogoGakuBefore, _
                                                    "#,###,###,###,###", _
                                                    19, _
                                                    True))

            ' When all three of these Equals(0) checks succeed, both TokiKojoGaku fields use the
            ' all-# pattern. Otherwise they use the pattern ending in 0, so for example
            ' SaimuMenjoGaku = 500 with TokiKojoGakuJodan = 0 prints "0" instead of a blank field.
            If hRow.SaimuMenjoGaku.Equals(0) AndAlso hRow.ShizaiTeikyoGaku.Equals(0) AndAlso hRow.ShizaiTeikyoOtherGaku.Equals(0) Then
                report.Text("TokiKojoGakuJodan", _
                    HtsReportCommon.NRSetFormat(hRow.NTokiKojoGakuJodan, _
                                                "#,###,###,###,###", _
                                                19, _
                                                True))
                report.Text("TokiKojoGakuGedan", _
                    HtsReportCommon.NRSetFormat(hRow.NTokiKojoGakuGedan, _
                                                "#,###,###,###,###", _
                                                19, _
                                                True))
            Else
                report.Text("TokiKojoGakuJodan", _
                                HtsReportCommon.NRSetFormat(hRow.NTokiKojoGakuJodan, _
                                                            "#,###,###,###,##0", _
                                                            19, _
                                                            True))
                report.Text("TokiKojoGakuGedan", _
                            HtsReportCommon.NRSetFormat(hRow.NTokiKojoGakuGedan, _
                                                        "#,###,###,###,##0", _
                                                        19, _
                                                        True))
            End If

            ' These two amounts always use the pattern ending in 0, with no condition.
            report.Text("ChoseimaeKessonYokukiKurikoshi", _
                        HtsReportCommon.NRSetFormat(hRow.NChoseimaeKessonYokukiKurikoshi, _
                                                    "#,###,###,###,##0", _
                                                    19, _
                                                    True))
            report.Text("KessonJogaiGaku", _
                        HtsReportCommon.NRSetFormat(hRow.NKessonJogaiGaku, _
                                                    "#,###,###,###,##0", _
                                                    19, _
                                                    True))

            ' The total is printed with the all-# pattern, and its value then decides the format
            ' of the two related totals below.
            report.Text("ChoseimaeKessonYokukiKurikoshiTotal", _
                        HtsReportCommon.NRSetFormat(hRow.NChoseimaeKessonYokukiKurikoshiTotal, _
                                                    "#,###,###,###,###", _
                                                    19, _
                                                    True))

            ' A non-zero pre-adjustment carryforward total makes KessonJogaiGakuTotal and
            ' SashihikKessonYokukiKurikoshiTotal print "0" when they are zero, for example a total
            ' of 1,000 with an exclusion of 0. A zero total leaves both fields blank.
            If Not hRow.ChoseimaeKessonYokukiKurikoshiTotal.Equals(0) Then
                report.Text("KessonJogaiGakuTotal", _
                                                HtsReportCommon.NRSetFormat(hRow.NKessonJogaiGakuTotal, _
                                                                            "#,###,###,###,##0", _
                                                                            19, _
                                                                            True))
                report.Text("SashihikKessonYokukiKurikoshiTotal", _
                                                HtsReportCommon.NRSetFormat(hRow.NSashihikKessonYokukiKurikoshiTotal, _
                                                                            "#,###,###,###,##0", _
                                                                            19, _
                                                                            True))
            Else
                report.Text("KessonJogaiGakuTotal", _
                                                HtsReportCommon.NRSetFormat(hRow.NKessonJogaiGakuTotal, _
                                                                            "#,###,###,###,###", _
                                                                            19, _
                                                                            True))
                report.Text("SashihikKessonYokukiKurikoshiTotal", _
                                                HtsReportCommon.NRSetFormat(hRow.NSashihikKessonYokukiKurikoshiTotal, _
                                                                            "#,###,###,###,###", _
                                                                            19, _
                                                                            True))
            End If

            hRow = Nothing


        End Sub

        ''' <summary>
        ''' Writes the detail lines for layout gyouBan into numbered fields on the form. Each line
        ''' holds a start date, an end date and three amounts.
        ''' </summary>
        Private Overloads Sub EditDataSetC06x11Meisai(ByVal report As EngineBase, _
                                                      ByVal c06x11Meisai As HtsC06x11MeisaiData, _
                                                      ByVal gyouBan As Integer)

            ' The filter compares JigyoYoshikiKbn with gyouBan as a quoted string, for example
            ' "JigyoYoshikiKbn = '1'", and the result is sorted by MeisaiID so lines print in that
            ' order. If no rows match, nothing is written.
            Dim rowC06x11Meisai() As HtsC06x11MeisaiData.M_HtsC06x11MeisaiRow = _
                DirectCast(c06x11Meisai.M_HtsC06x11Meisai.Select("JigyoYoshikiKbn = '" & gyouBan.ToString() & "'", "MeisaiID"), HtsC06x11MeisaiData.M_HtsC06x11MeisaiRow())

            ' The counter starts at 1 and becomes a two-digit suffix on field names, so the third
            ' matching row writes fields ending in "(03)". The counter has no upper limit, so the
            ' number of rows decides the highest suffix used.
            Dim intCount As Integer = 1
            For Each row As HtsC06x11MeisaiData.M_HtsC06x11MeisaiRow In rowC06x11Meisai

                ' Each period date is split over era-year, month and day fields in the same way as
                ' the header dates in EditDataSet.
                report.Text(String.Format("JigyoNendoDateFrom-Year({0})", intCount.ToString("00")), HtsReportCommon.CreateDateStringYmd(row.NJigyoNendoDateFrom, "ggy"))
                report.Text(String.Format("JigyoNendoDateFrom-Month({0})", intCount.ToString("00")), HtsReportCommon.CreateDateStringYmd(row.NJigyoNendoDateFrom, "m"))
                report.Text(String.Format("JigyoNendoDateFrom-Day({0})", intCount.ToString("00")), HtsReportCommon.CreateDateStringYmd(row.NJigyoNendoDateFrom, "d"))

                report.Text(String.Format("JigyoNendoDateTo-Year({0})", intCount.ToString("00")), HtsReportCommon.CreateDateStringYmd(row.NJigyoNendoDateTo, "ggy"))
                report.Text(String.Format("JigyoNendoDateTo-Month({0})", intCount.ToString("00")), HtsReportCommon.CreateDateStringYmd(row.NJigyoNendoDateTo, "m"))
                report.Text(String.Format("JigyoNendoDateTo-Day({0})", intCount.ToString("00")), HtsReportCommon.CreateDateStringYmd(row.NJigyoNendoDateTo, "d"))

                ' The pre-adjustment carryforward always uses the all-# pattern, so a zero value
                ' prints as a blank field.
                report.Text(String.Format("ChoseimaeKessonYokukiKurikoshi({0})", intCount.ToString("00")), _
                            HtsReportCommon.NRSetFormat(row.NChoseimaeKessonYokukiKurikoshi, _
                                                        "#,###,###,###,###", _
                                                        19, _
                                                        True))

                ' The same rule as for the summary totals applies to each row: a zero carryforward
                ' leaves the exclusion and the net amount blank when they are zero, and a non-zero
                ' carryforward makes them print "0".
                If row.ChoseimaeKessonYokukiKurikoshi.Equals(0) Then
                    report.Text(String.Format("KessonJogaiGaku({0})", intCount.ToString("00")), _
                                HtsReportCommon.NRSetFormat(row.NKessonJogaiGaku, _
                                                            "#,###,###,###,###", _
                                                            19, _
                                                            True))
                    report.Text(String.Format("SashihikKessonYokukiKurikoshi({0})", intCount.ToString("00")), _
                                HtsReportCommon.NRSetFormat(row.NSashihikKessonYokukiKurikoshi, _
                                                            "#,###,###,###,###", _
                                                            19, _
                                                            True))
                Else
                    report.Text(String.Format("KessonJogaiGaku({0})", intCount.ToString("00")), _
                                HtsReportCommon.NRSetFormat(row.NKessonJogaiGaku, _
                                                            "#,###,###,###,##0", _
                                                            19, _
                                                            True))
                    report.Text(String.Format("SashihikKessonYokukiKurikoshi({0})", intCount.ToString("00")), _
                                HtsReportCommon.NRSetFormat(row.NSashihikKessonYokukiKurikoshi, _
                                                            "#,###,###,###,##0", _
                                                            19, _
                                                            True))
                End If

                ' The counter grows only after a row has been written, so suffixes stay
                ' consecutive and match the MeisaiID order.
                intCount += 1
            Next

        End Sub
#End Region

    End Class


End Namespace
