' Fills a report form that lists periods and two amounts for several deduction sections, and
' spreads one section, the salary-increase rows, over one or two pages. OutputEdit first calls
' Pagecount. Pagecount scans ten numbered salary-increase column groups in the single data row and
' records the numbers of the non-blank ones in a shared list, and the size of that list sets the
' page count. A form is opened for each page, but only preview mode writes into it. On the first
' page EditDataSet writes the header, every fixed section and up to five compacted salary rows. On
' the second page EditDataSet2 writes the header and the remaining salary rows. Pagecount must
' therefore run before either filler, since both read their source row numbers from the list it
' builds.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025

<Attribute.ClassVersion("11.4.1")> _
Public Class HtsB06x06fEdit
    Inherits EditBase

    ''' <summary>
    ''' Source row numbers (1 to 10) of the salary-increase groups that Pagecount judged non-blank.
    ''' They are in ascending order with no repeats, because Pagecount counts up and adds each
    ''' number at most once. Entries at indexes 0–4 fill form slots 1–5 on the first page, and
    ''' entries from index 5 fill slots on the second page, so a blank source row leaves no gap on
    ''' the form. Pagecount only appends to this list.
    ''' </summary>
    Private noBlankRowIndexList As System.Collections.Generic.List(Of Integer) = New System.Collections.Generic.List(Of Integer)

    ''' <summary>
    ''' Opens form CORHT660f once per page, fills it only in preview mode, and makes sure each
    ''' opened form is closed, including when an exception is thrown.
    ''' </summary>
    Public Overrides Sub OutputEdit(report As Jalnorex.Pap05.Framework.Report.Engine.EngineBase, info As Jalnorex.Pap05.Framework.Report.Engine.OutputInfoItem)

        ' True while a form opened by this loop is still open. The close after the Select and the
        ' close in the Catch both check it, and it is reset after each close, so a form is not
        ' closed twice.
        Dim newformflg As Boolean = False

        Dim pageCnt As Integer
        ' Only the first row of the table is read, so the table must have at least one row. This
        ' call also fills noBlankRowIndexList as a side effect, and the fillers rely on that,
        ' which is why it must run before the page loop.
        pageCnt = Pagecount(info.Data.Tables("M_HtsChokaKoseigakuMeisai").Rows(0))

        ' pageCnt is 1 or 2. The page number i only matters in preview mode, where it chooses
        ' which filler runs.
        For i As Integer = 1 To pageCnt

            Try
                ' The form is opened before the mode is checked, so every mode opens and closes
                ' one form per page, even the modes that write nothing.
                report.FormOpen("CORHT660f", False)
                newformflg = True


                ' The output mode comes from the shared ReportCommonInfo instance, not from the
                ' arguments, so every page in one call follows the same mode.
                Select Case Jalnorex.Pap05.Framework.Report.Engine.ReportCommonInfo.Instance.PrintSyurui
                    Case PrintSyurui.Mode_Input
                        '# No Action 

                    Case PrintSyurui.Mode_Preview
                        '■画面プレビュー

                        report.LayerSet("A,B")

                        PositionSetting(report, info)

                        ' The first page gets the header, all fixed sections and the first five
                        ' salary slots. A later page gets only the header and the overflow salary
                        ' rows, so the fixed sections are printed once.
                        If (i = 1) Then
                            EditDataSet(report, info)
                        Else
                            EditDataSet2(report, info)
                        End If

                        report.FormClose()
                        ' Resetting the flag here makes the check after the Select skip its close
                        ' for preview pages.
                        newformflg = False

                    Case PrintSyurui.Mode_Print
                        '■印刷実行
                        '# No Action 

                    Case PrintSyurui.Mode_CSV
                        '■帳票CSV作成
                        '# No Action 

                End Select

                ' Closes the form for modes that did not close it above.
                If newformflg Then
                    report.FormClose()
                    newformflg = False
                End If

            Catch ex As Exception
                ' Closes the form only if it is still open, then passes the exception to the
                ' caller, which stops any pages after this one.
                If newformflg Then report.FormClose()
                Throw ex
            End Try

        Next

    End Sub

    ''' <summary>
    ''' Writes the first-page header from UserContext.Komonsaki (period start, period end and name),
    ''' then all detail fields from the first row of the input table. For e-Tax output it also
    ''' writes one fixed text.
    ''' </summary>
    Public Sub EditDataSet(ByVal report As EngineBase, info As OutputInfoItem)

        Dim meisaiData As New HtsChokaKoseigakuMeisaiData
        ' The rows are copied into a typed dataset because the private overload casts its table to
        ' the typed M_HtsChokaKoseigakuMeisai table to use its typed N-prefixed properties. A
        ' plain DataTable would fail that cast.
        meisaiData.Merge(info.Data.Tables("M_HtsChokaKoseigakuMeisai"))

        report.Text("FromJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, True, False))
        report.Text("ToJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, True, False))

        report.Text("KomonsakiName", UserContext.Komonsaki.Name)

        ' Passes the first table of the typed dataset, which holds the merged rows, to the
        ' overload that writes every section.
        EditDataSet(report, meisaiData.Tables(0))

        ' DEN-TEKIYONENDO is written only when the Etax flag is set. Otherwise that field is left
        ' as the form has it.
        If ReportCommonInfo.Instance.Etax = True Then
            report.Text("DEN-TEKIYONENDO", "令七・四・一")
        End If

        ' The typed dataset is needed only while the fields are written, so it is released once
        ' the overload returns.
        meisaiData.Dispose()
        meisaiData = Nothing

    End Sub

    ''' <summary>
    ''' Writes each section from row 0. Every fixed section follows the same pattern: a period range
    ''' per numbered row, two amounts per row, and a pair of subtotals. The salary-increase section
    ''' is different: it maps source rows to slots through noBlankRowIndexList instead of
    ''' one-to-one.
    ''' </summary>
    Private Sub EditDataSet(ByVal report As EngineBase, ByVal sourceTable As DataTable)

        Dim fromJigyoNendoString As String
        Dim toJigyoNendoString As String

        Dim ChokaKoseigakuMeisai1 As HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisaiRow
        ' Row 0 of the typed table is used for all fixed sections. Only one row per report is
        ' expected.
        ChokaKoseigakuMeisai1 = CType(sourceTable, HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisaiDataTable)(0)

        ' 【中小企業者等が機械等を取得した場合の法人税額の特別控除額】
        '第１羅
        fromJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NChushoKikaiShutokuJigyonendoFrom1, False, False)
        ' Both ends of the period are turned into strings first. The From, separator and To fields
        ' are written only when both strings are non-empty, so a period with only one end set
        ' leaves all three fields blank instead of printing half a range.
        toJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NChushoKikaiShutokuJigyonendoTo1, False, False)
        If Not String.Equals(fromJigyoNendoString, String.Empty) AndAlso Not String.Equals(toJigyoNendoString, String.Empty) Then
            report.Text("ChushoKikaiShutokuJigyonendoFrom1", fromJigyoNendoString)
            report.Text("ChushoKikaiShutokuJigyonendoThru1", "～")
            report.Text("ChushoKikaiShutokuJigyonendoTo1", toJigyoNendoString)
        End If
        ' The amounts are written whether or not the period was printed, and all use the same
        ' format pattern and arguments to NRSetFormat, so a row can show amounts with no period.
        report.Text("ChushoKikaiShutokuTokiKojoKanogaku1", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NChushoKikaiShutokuTokiKojoKanogaku1, "#,###,###,###,###", 19, True))
        report.Text("ChushoKikaiShutokuChokaKoseigaku1", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NChushoKikaiShutokuChokaKoseigaku1, "#,###,###,###,###", 19, True))

        '第２羅
        fromJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NChushoKikaiShutokuJigyonendoFrom2, False, False)
        toJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NChushoKikaiShutokuJigyonendoTo2, False, False)
        If Not String.Equals(fromJigyoNendoString, String.Empty) AndAlso Not String.Equals(toJigyoNendoString, String.Empty) Then
            report.Text("ChushoKikaiShutokuJigyonendoFrom2", fromJigyoNendoString)
            report.Text("ChushoKikaiShutokuJigyonendoThru2", "～")
            report.Text("ChushoKikaiShutokuJigyonendoTo2", toJigyoNendoString)
        End If
        report.Text("ChushoKikaiShutokuTokiKojoKanogaku2", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NChushoKikaiShutokuTokiKojoKanogaku2, "#,###,###,###,###", 19, True))
        report.Text("ChushoKikaiShutokuChokaKoseigaku2", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NChushoKikaiShutokuChokaKoseigaku2, "#,###,###,###,###", 19, True))

        '小計額
        report.Text("ChushoKikaiShutokuKojoKanogakuZenkiKei", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NChushoKikaiShutokuKojoKanogakuZenkiKei, "#,###,###,###,###", 19, True))
        ' The subtotals are taken as stored in the data, not added up from the rows above, so
        ' changing how a row prints does not change them.
        report.Text("ChushoKikaiShutokuChokaKoseigakuZenkiKei", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NChushoKikaiShutokuChokaKoseigakuZenkiKei, "#,###,###,###,###", 19, True))

        ' 【沖縄の特定地域において工業用機械等を取得した場合の特別控除額】
        '第１羅
        fromJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NOkinawaKikaishutokuJigyonendoFrom1, False, False)
        ' This section has four numbered rows, each mapped directly to the form fields with the
        ' same number. Blank rows stay blank in place and are not compacted.
        toJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NOkinawaKikaishutokuJigyonendoTo1, False, False)
        If Not String.Equals(fromJigyoNendoString, String.Empty) AndAlso Not String.Equals(toJigyoNendoString, String.Empty) Then
            report.Text("OkinawaKikaishutokuJigyonendoFrom1", fromJigyoNendoString)
            report.Text("OkinawaKikaishutokuJigyonendoThru1", "～")
            report.Text("OkinawaKikaishutokuJigyonendoTo1", toJigyoNendoString)
        End If
        report.Text("OkinawaKikaishutokuTokiKojoKanogaku1", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NOkinawaKikaishutokuTokiKojoKanogaku1, "#,###,###,###,###", 19, True))
        report.Text("OkinawaKikaishutokuChokaKoseigaku1", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NOkinawaKikaishutokuChokaKoseigaku1, "#,###,###,###,###", 19, True))

        '第２羅
        fromJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NOkinawaKikaishutokuJigyonendoFrom2, False, False)
        toJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NOkinawaKikaishutokuJigyonendoTo2, False, False)
        If Not String.Equals(fromJigyoNendoString, String.Empty) AndAlso Not String.Equals(toJigyoNendoString, String.Empty) Then
            report.Text("OkinawaKikaishutokuJigyonendoFrom2", fromJigyoNendoString)
            report.Text("OkinawaKikaishutokuJigyonendoThru2", "～")
            report.Text("OkinawaKikaishutokuJigyonendoTo2", toJigyoNendoString)
        End If
        report.Text("OkinawaKikaishutokuTokiKojoKanogaku2", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NOkinawaKikaishutokuTokiKojoKanogaku2, "#,###,###,###,###", 19, True))
        report.Text("OkinawaKikaishutokuChokaKoseigaku2", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NOkinawaKikaishutokuChokaKoseigaku2, "#,###,###,###,###", 19, True))

        '第３羅
        fromJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NOkinawaKikaishutokuJigyonendoFrom3, False, False)
        toJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NOkinawaKikaishutokuJigyonendoTo3, False, False)
        If Not String.Equals(fromJigyoNendoString, String.Empty) AndAlso Not String.Equals(toJigyoNendoString, String.Empty) Then
            report.Text("OkinawaKikaishutokuJigyonendoFrom3", fromJigyoNendoString)
            report.Text("OkinawaKikaishutokuJigyonendoThru3", "～")
            report.Text("OkinawaKikaishutokuJigyonendoTo3", toJigyoNendoString)
        End If
        report.Text("OkinawaKikaishutokuTokiKojoKanogaku3", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NOkinawaKikaishutokuTokiKojoKanogaku3, "#,###,###,###,###", 19, True))
        report.Text("OkinawaKikaishutokuChokaKoseigaku3", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NOkinawaKikaishutokuChokaKoseigaku3, "#,###,###,###,###", 19, True))

        '第４羅
        fromJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NOkinawaKikaishutokuJigyonendoFrom4, False, False)
        toJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NOkinawaKikaishutokuJigyonendoTo4, False, False)
        If Not String.Equals(fromJigyoNendoString, String.Empty) AndAlso Not String.Equals(toJigyoNendoString, String.Empty) Then
            report.Text("OkinawaKikaishutokuJigyonendoFrom4", fromJigyoNendoString)
            report.Text("OkinawaKikaishutokuJigyonendoThru4", "～")
            report.Text("OkinawaKikaishutokuJigyonendoTo4", toJigyoNendoString)
        End If
        report.Text("OkinawaKikaishutokuTokiKojoKanogaku4", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NOkinawaKikaishutokuTokiKojoKanogaku4, "#,###,###,###,###", 19, True))
        report.Text("OkinawaKikaishutokuChokaKoseigaku4", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NOkinawaKikaishutokuChokaKoseigaku4, "#,###,###,###,###", 19, True))

        '小計額
        report.Text("OkinawaKikaishutokuKojoKanogakuZenkiKei", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NOkinawaKikaishutokuKojoKanogakuZenkiKei, "#,###,###,###,###", 19, True))
        report.Text("OkinawaKikaishutokuChokaKoseigakuZenkiKei", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NOkinawaKikaishutokuChokaKoseigakuZenkiKei, "#,###,###,###,###", 19, True))

        ' 【中小企業者等の所得の金額に対する税額の特別控除額】
        '第１羅
        fromJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NChushoTokuteiKeieiKojoJigyonendoFrom1, False, False)
        ' This section has two numbered rows. The amount field name for row 2 differs from row 1
        ' by the extra "Toki", and the form field names must match it exactly.
        toJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NChushoTokuteiKeieiKojoJigyonendoTo1, False, False)
        If Not String.Equals(fromJigyoNendoString, String.Empty) AndAlso Not String.Equals(toJigyoNendoString, String.Empty) Then
            report.Text("ChushoTokuteiKeieiKojoJigyonendoFrom1", fromJigyoNendoString)
            report.Text("ChushoTokuteiKeieiKojoJigyonendoThru1", "～")
            report.Text("ChushoTokuteiKeieiKojoJigyonendoTo1", toJigyoNendoString)
        End If
        report.Text("ChushoTokuteiKeieiKojoTokiKojoKanogaku1", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NChushoTokuteiKeieiKojoTokiKojoKanogaku1, "#,###,###,###,###", 19, True))
        report.Text("ChushoTokuteiKeieiKojoChokaKoseigaku1", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NChushoTokuteiKeieiKojoChokaKoseigaku1, "#,###,###,###,###", 19, True))

        '第２羅
        fromJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NChushoTokuteiKeieiKojoJigyonendoFrom2, False, False)
        toJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NChushoTokuteiKeieiKojoJigyonendoTo2, False, False)
        If Not String.Equals(fromJigyoNendoString, String.Empty) AndAlso Not String.Equals(toJigyoNendoString, String.Empty) Then
            report.Text("ChushoTokuteiKeieiKojoJigyonendoFrom2", fromJigyoNendoString)
            report.Text("ChushoTokuteiKeieiKojoJigyonendoThru2", "～")
            report.Text("ChushoTokuteiKeieiKojoJigyonendoTo2", toJigyoNendoString)
        End If
        report.Text("ChushoTokuteiKeieiKojoTokiKojoKanogaku2", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NChushoTokuteiKeieiKojoTokiKojoKanogaku2, "#,###,###,###,###", 19, True))
        report.Text("ChushoTokuteiKeieiKojoTokiChokaKoseigaku2", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NChushoTokuteiKeieiKojoTokiChokaKoseigaku2, "#,###,###,###,###", 19, True))

        '小計額
        report.Text("ChushoTokuteiKeieiKojoKojoKanogakuZenkiKei", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NChushoTokuteiKeieiKojoKojoKanogakuZenkiKei, "#,###,###,###,###", 19, True))
        report.Text("ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei, "#,###,###,###,###", 19, True))

        ' 【給与等の支給額が増加した場合の法人税額の特別控除額】
        Dim row As DataRow = sourceTable.Rows(0)
        ' Up to five slots are filled on the first page. Slot i takes source row
        ' noBlankRowIndexList(i - 1), so non-blank rows move up to fill the gaps left by blank
        ' rows.
        For i As Integer = 1 To 5

            ' This stops once the list runs out. For example, with list {2, 7, 9}, slots 1–3 show
            ' source rows 2, 7 and 9, and slots 4–5 are left unwritten.
            If Me.noBlankRowIndexList.Count < i Then
                Exit For
            End If

            '計算行順
            fromJigyoNendoString = HtsReportCommon.CreateDateString(row("KyuyoUpKojoJigyonendoFrom" & NullReplace.NStr(Me.noBlankRowIndexList.Item(i - 1))), False, False)
            toJigyoNendoString = HtsReportCommon.CreateDateString(row("KyuyoUpKojoJigyonendoTo" & NullReplace.NStr(Me.noBlankRowIndexList.Item(i - 1))), False, False)
            If Not String.Equals(fromJigyoNendoString, String.Empty) AndAlso Not String.Equals(toJigyoNendoString, String.Empty) Then
                report.Text("KyuyoUpKojoJigyonendoFrom" & NullReplace.NStr(i), fromJigyoNendoString)
                report.Text("KyuyoUpKojoJigyonendoThru" & NullReplace.NStr(i), "～")
                report.Text("KyuyoUpKojoJigyonendoTo" & NullReplace.NStr(i), toJigyoNendoString)
            End If
            '控除限度額
            report.Text("KyuyoUpKojoKanogaku" & NullReplace.NStr(i), HtsReportCommon.NRSetFormat(row("KyuyoUpKojoKanogaku" & NullReplace.NStr(Me.noBlankRowIndexList.Item(i - 1))), "#,###,###,###,###", 19, True))
            '法人税額から控除される特別控除額
            If Not Me.noBlankRowIndexList.Item(i - 1) = 1 Then
                ' This amount is skipped when the source row is 1, so source row 1 never prints
                ' this field. That matches Pagecount, which does not look at this column when
                ' judging row 1.
                report.Text("KyuyoUpKojoChokaKoseigaku" & NullReplace.NStr(i), HtsReportCommon.NRSetFormat(row("KyuyoUpKojoChokaKoseigaku" & NullReplace.NStr(Me.noBlankRowIndexList.Item(i - 1))), "#,###,###,###,###", 19, True))
            End If


        Next

        '小計額
        report.Text("KyuyoUpKojoKanogakuZenkiKei", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NKyuyoUpKojoKanogakuZenkiKei, "#,###,###,###,###", 19, True))
        ' Both salary-increase subtotals come straight from the typed row and do not depend on
        ' which rows were compacted or moved to the second page.
        report.Text("KyuyoChokaKoseigakuZenkiKei", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NKyuyoChokaKoseigakuZenkiKei, "#,###,###,###,###", 19, True))

        ' 【生産性向上設備等を取得した場合の法人税額の特別控除額(中小企業者等の機械等を取得した場合の法人税額の特別控除の適用を受ける事業年度)】
        '第１羅
        fromJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NSangyoKyosoryokuHandotaiJigyonendoFrom1, False, False)
        ' This section has three numbered rows, written one-to-one in the same way as the other
        ' fixed sections.
        toJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NSangyoKyosoryokuHandotaiJigyonendoTo1, False, False)
        If Not String.Equals(fromJigyoNendoString, String.Empty) AndAlso Not String.Equals(toJigyoNendoString, String.Empty) Then
            report.Text("SangyoKyosoryokuHandotaiJigyonendoFrom1", fromJigyoNendoString)
            report.Text("SangyoKyosoryokuHandotaiJigyonendoThru1", "～")
            report.Text("SangyoKyosoryokuHandotaiJigyonendoTo1", toJigyoNendoString)
        End If
        report.Text("SangyoKyosoryokuHandotaiKojoKanogaku1", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NSangyoKyosoryokuHandotaiKojoKanogaku1, "#,###,###,###,###", 19, True))
        report.Text("SangyoKyosoryokuHandotaiChokaKoseigaku1", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NSangyoKyosoryokuHandotaiChokaKoseigaku1, "#,###,###,###,###", 19, True))

        '第２羅
        fromJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NSangyoKyosoryokuHandotaiJigyonendoFrom2, False, False)
        toJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NSangyoKyosoryokuHandotaiJigyonendoTo2, False, False)
        If Not String.Equals(fromJigyoNendoString, String.Empty) AndAlso Not String.Equals(toJigyoNendoString, String.Empty) Then
            report.Text("SangyoKyosoryokuHandotaiJigyonendoFrom2", fromJigyoNendoString)
            report.Text("SangyoKyosoryokuHandotaiJigyonendoThru2", "～")
            report.Text("SangyoKyosoryokuHandotaiJigyonendoTo2", toJigyoNendoString)
        End If
        report.Text("SangyoKyosoryokuHandotaiKojoKanogaku2", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NSangyoKyosoryokuHandotaiKojoKanogaku2, "#,###,###,###,###", 19, True))
        report.Text("SangyoKyosoryokuHandotaiChokaKoseigaku2", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NSangyoKyosoryokuHandotaiChokaKoseigaku2, "#,###,###,###,###", 19, True))

        '第３羅
        fromJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NSangyoKyosoryokuHandotaiJigyonendoFrom3, False, False)
        toJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NSangyoKyosoryokuHandotaiJigyonendoTo3, False, False)
        If Not String.Equals(fromJigyoNendoString, String.Empty) AndAlso Not String.Equals(toJigyoNendoString, String.Empty) Then
            report.Text("SangyoKyosoryokuHandotaiJigyonendoFrom3", fromJigyoNendoString)
            report.Text("SangyoKyosoryokuHandotaiJigyonendoThru3", "～")
            report.Text("SangyoKyosoryokuHandotaiJigyonendoTo3", toJigyoNendoString)
        End If
        report.Text("SangyoKyosoryokuHandotaiKojoKanogaku3", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NSangyoKyosoryokuHandotaiKojoKanogaku3, "#,###,###,###,###", 19, True))
        report.Text("SangyoKyosoryokuHandotaiChokaKoseigaku3", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NSangyoKyosoryokuHandotaiChokaKoseigaku3, "#,###,###,###,###", 19, True))

        '小計額
        report.Text("SangyoKyosoryokuHandotaiKojoKanogakuZenkiKei", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei, "#,###,###,###,###", 19, True))
        report.Text("SangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei, "#,###,###,###,###", 19, True))

        ' 【生産性向上設備等を取得した場合の法人税額の特別控除額(特定生産性向上設備がある場合)】
        '第１羅
        fromJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NSangyoKyosoryokuTokuteiJigyonendoFrom1, False, False)
        ' This section has four numbered rows, with the same rule that the period prints only when
        ' both ends are non-empty.
        toJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NSangyoKyosoryokuTokuteiJigyonendoTo1, False, False)
        If Not String.Equals(fromJigyoNendoString, String.Empty) AndAlso Not String.Equals(toJigyoNendoString, String.Empty) Then
            report.Text("SangyoKyosoryokuTokuteiJigyonendoFrom1", fromJigyoNendoString)
            report.Text("SangyoKyosoryokuTokuteiJigyonendoThru1", "～")
            report.Text("SangyoKyosoryokuTokuteiJigyonendoTo1", toJigyoNendoString)
        End If
        report.Text("SangyoKyosoryokuTokuteiKojoKanogaku1", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NSangyoKyosoryokuTokuteiKojoKanogaku1, "#,###,###,###,###", 19, True))
        report.Text("SangyoKyosoryokuTokuteiChokaKoseigaku1", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NSangyoKyosoryokuTokuteiChokaKoseigaku1, "#,###,###,###,###", 19, True))

        '第２羅
        fromJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NSangyoKyosoryokuTokuteiJigyonendoFrom2, False, False)
        toJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NSangyoKyosoryokuTokuteiJigyonendoTo2, False, False)
        If Not String.Equals(fromJigyoNendoString, String.Empty) AndAlso Not String.Equals(toJigyoNendoString, String.Empty) Then
            report.Text("SangyoKyosoryokuTokuteiJigyonendoFrom2", fromJigyoNendoString)
            report.Text("SangyoKyosoryokuTokuteiJigyonendoThru2", "～")
            report.Text("SangyoKyosoryokuTokuteiJigyonendoTo2", toJigyoNendoString)
        End If
        report.Text("SangyoKyosoryokuTokuteiKojoKanogaku2", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NSangyoKyosoryokuTokuteiKojoKanogaku2, "#,###,###,###,###", 19, True))
        report.Text("SangyoKyosoryokuTokuteiChokaKoseigaku2", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NSangyoKyosoryokuTokuteiChokaKoseigaku2, "#,###,###,###,###", 19, True))

        '第３羅
        fromJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NSangyoKyosoryokuTokuteiJigyonendoFrom3, False, False)
        toJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NSangyoKyosoryokuTokuteiJigyonendoTo3, False, False)
        If Not String.Equals(fromJigyoNendoString, String.Empty) AndAlso Not String.Equals(toJigyoNendoString, String.Empty) Then
            report.Text("SangyoKyosoryokuTokuteiJigyonendoFrom3", fromJigyoNendoString)
            report.Text("SangyoKyosoryokuTokuteiJigyonendoThru3", "～")
            report.Text("SangyoKyosoryokuTokuteiJigyonendoTo3", toJigyoNendoString)
        End If
        report.Text("SangyoKyosoryokuTokuteiKojoKanogaku3", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NSangyoKyosoryokuTokuteiKojoKanogaku3, "#,###,###,###,###", 19, True))
        report.Text("SangyoKyosoryokuTokuteiChokaKoseigaku3", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NSangyoKyosoryokuTokuteiChokaKoseigaku3, "#,###,###,###,###", 19, True))

        '第４羅
        fromJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NSangyoKyosoryokuTokuteiJigyonendoFrom4, False, False)
        toJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NSangyoKyosoryokuTokuteiJigyonendoTo4, False, False)
        If Not String.Equals(fromJigyoNendoString, String.Empty) AndAlso Not String.Equals(toJigyoNendoString, String.Empty) Then
            report.Text("SangyoKyosoryokuTokuteiJigyonendoFrom4", fromJigyoNendoString)
            report.Text("SangyoKyosoryokuTokuteiJigyonendoThru4", "～")
            report.Text("SangyoKyosoryokuTokuteiJigyonendoTo4", toJigyoNendoString)
        End If
        report.Text("SangyoKyosoryokuTokuteiKojoKanogaku4", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NSangyoKyosoryokuTokuteiKojoKanogaku4, "#,###,###,###,###", 19, True))
        report.Text("SangyoKyosoryokuTokuteiChokaKoseigaku4", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NSangyoKyosoryokuTokuteiChokaKoseigaku4, "#,###,###,###,###", 19, True))

        '小計額
        report.Text("SangyoKyosoryokuTokuteiKojoKanogakuZenkiKei", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei, "#,###,###,###,###", 19, True))
        report.Text("SangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei, "#,###,###,###,###", 19, True))

        ' 【復興産業集積区域において機械等を取得した場合の特別控除額】
        '第１羅
        fromJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NFukkoSangyoKikaiShutokuJigyonendoFrom1, False, False)
        ' This last section has four numbered rows and is followed by its subtotal pair. Nothing
        ' after it is written on the first page.
        toJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NFukkoSangyoKikaiShutokuJigyonendoTo1, False, False)
        If Not String.Equals(fromJigyoNendoString, String.Empty) AndAlso Not String.Equals(toJigyoNendoString, String.Empty) Then
            report.Text("FukkoSangyoKikaiShutokuJigyonendoFrom1", fromJigyoNendoString)
            report.Text("FukkoSangyoKikaiShutokuJigyonendoThru1", "～")
            report.Text("FukkoSangyoKikaiShutokuJigyonendoTo1", toJigyoNendoString)
        End If
        report.Text("FukkoSangyoKikaiShutokuTokiKojoKanogaku1", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NFukkoSangyoKikaiShutokuTokiKojoKanogaku1, "#,###,###,###,###", 19, True))
        report.Text("FukkoSangyoKikaiShutokuChokaKoseigaku1", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NFukkoSangyoKikaiShutokuChokaKoseigaku1, "#,###,###,###,###", 19, True))

        '第２羅
        fromJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NFukkoSangyoKikaiShutokuJigyonendoFrom2, False, False)
        toJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NFukkoSangyoKikaiShutokuJigyonendoTo2, False, False)
        If Not String.Equals(fromJigyoNendoString, String.Empty) AndAlso Not String.Equals(toJigyoNendoString, String.Empty) Then
            report.Text("FukkoSangyoKikaiShutokuJigyonendoFrom2", fromJigyoNendoString)
            report.Text("FukkoSangyoKikaiShutokuJigyonendoThru2", "～")
            report.Text("FukkoSangyoKikaiShutokuJigyonendoTo2", toJigyoNendoString)
        End If
        report.Text("FukkoSangyoKikaiShutokuTokiKojoKanogaku2", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NFukkoSangyoKikaiShutokuTokiKojoKanogaku2, "#,###,###,###,###", 19, True))
        report.Text("FukkoSangyoKikaiShutokuChokaKoseigaku2", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NFukkoSangyoKikaiShutokuChokaKoseigaku2, "#,###,###,###,###", 19, True))

        '第３羅
        fromJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NFukkoSangyoKikaiShutokuJigyonendoFrom3, False, False)
        toJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NFukkoSangyoKikaiShutokuJigyonendoTo3, False, False)
        If Not String.Equals(fromJigyoNendoString, String.Empty) AndAlso Not String.Equals(toJigyoNendoString, String.Empty) Then
            report.Text("FukkoSangyoKikaiShutokuJigyonendoFrom3", fromJigyoNendoString)
            report.Text("FukkoSangyoKikaiShutokuJigyonendoThru3", "～")
            report.Text("FukkoSangyoKikaiShutokuJigyonendoTo3", toJigyoNendoString)
        End If
        report.Text("FukkoSangyoKikaiShutokuTokiKojoKanogaku3", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NFukkoSangyoKikaiShutokuTokiKojoKanogaku3, "#,###,###,###,###", 19, True))
        report.Text("FukkoSangyoKikaiShutokuChokaKoseigaku3", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NFukkoSangyoKikaiShutokuChokaKoseigaku3, "#,###,###,###,###", 19, True))

        '第４羅
        fromJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NFukkoSangyoKikaiShutokuJigyonendoFrom4, False, False)
        toJigyoNendoString = HtsReportCommon.CreateDateString(ChokaKoseigakuMeisai1.NFukkoSangyoKikaiShutokuJigyonendoTo4, False, False)
        If Not String.Equals(fromJigyoNendoString, String.Empty) AndAlso Not String.Equals(toJigyoNendoString, String.Empty) Then
            report.Text("FukkoSangyoKikaiShutokuJigyonendoFrom4", fromJigyoNendoString)
            report.Text("FukkoSangyoKikaiShutokuJigyonendoThru4", "～")
            report.Text("FukkoSangyoKikaiShutokuJigyonendoTo4", toJigyoNendoString)
        End If
        report.Text("FukkoSangyoKikaiShutokuTokiKojoKanogaku4", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NFukkoSangyoKikaiShutokuTokiKojoKanogaku4, "#,###,###,###,###", 19, True))
        report.Text("FukkoSangyoKikaiShutokuChokaKoseigaku4", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NFukkoSangyoKikaiShutokuChokaKoseigaku4, "#,###,###,###,###", 19, True))

        '小計額
        report.Text("FukkoSangyoKikaiShutokuKojoKanogakuZenkiKei", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei, "#,###,###,###,###", 19, True))
        report.Text("FukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei", HtsReportCommon.NRSetFormat(ChokaKoseigakuMeisai1.NFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei, "#,###,###,###,###", 19, True))

    End Sub

    ''' <summary>
    ''' Fills the second page. It writes the same header fields as the first page, then only the
    ''' salary-increase rows that did not fit in the first page's five slots, starting again at slot
    ''' 1.
    ''' </summary>
    Public Sub EditDataSet2(ByVal report As EngineBase, info As OutputInfoItem)

        report.Text("FromJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, True, False))
        report.Text("ToJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, True, False))

        report.Text("KomonsakiName", UserContext.Komonsaki.Name)

        Dim fromJigyoNendoString As String
        Dim toJigyoNendoString As String

        ' This reads the untyped first row directly, so the columns are looked up by name and no
        ' typed dataset is needed here.
        Dim row As DataRow = info.Data.Tables("M_HtsChokaKoseigakuMeisai").Rows(0)

        Dim basicIndex As Integer
        ' The loop runs once per list entry beyond the fifth. For example, a list {1, 2, 3, 5, 6,
        ' 8, 10} gives Count - 5 = 2, so slots 1 and 2 show source rows 8 and 10. If Count is five
        ' or less, the loop does not run, but this method is only called when there are two pages,
        ' which means Count is at least 6.
        For i As Integer = 1 To Me.noBlankRowIndexList.Count - 5
            ' basicIndex is i + 4, which points past the five entries used on page one. Because
            ' the list is ascending with no repeats, the entry at index 5 or later is at least 6.
            ' That is why this page has no source-row-1 exception and always writes the deducted
            ' amount.
            basicIndex = i + 5 - 1

            ' 【給与等の支給額が増加した場合の法人税額の特別控除額】
            '計算行順
            fromJigyoNendoString = HtsReportCommon.CreateDateString(row("KyuyoUpKojoJigyonendoFrom" & NullReplace.NStr(Me.noBlankRowIndexList.Item(basicIndex))), False, False)
            toJigyoNendoString = HtsReportCommon.CreateDateString(row("KyuyoUpKojoJigyonendoTo" & NullReplace.NStr(Me.noBlankRowIndexList.Item(basicIndex))), False, False)
            If Not String.Equals(fromJigyoNendoString, String.Empty) AndAlso Not String.Equals(toJigyoNendoString, String.Empty) Then
                report.Text("KyuyoUpKojoJigyonendoFrom" & NullReplace.NStr(i), fromJigyoNendoString)
                report.Text("KyuyoUpKojoJigyonendoThru" & NullReplace.NStr(i), "～")
                report.Text("KyuyoUpKojoJigyonendoTo" & NullReplace.NStr(i), toJigyoNendoString)
            End If
            '控除限度額
            report.Text("KyuyoUpKojoKanogaku" & NullReplace.NStr(i), HtsReportCommon.NRSetFormat(row("KyuyoUpKojoKanogaku" & NullReplace.NStr(Me.noBlankRowIndexList.Item(basicIndex))), "#,###,###,###,###", 19, True))
            '法人税額から控除される特別控除額
            report.Text("KyuyoUpKojoChokaKoseigaku" & NullReplace.NStr(i), HtsReportCommon.NRSetFormat(row("KyuyoUpKojoChokaKoseigaku" & NullReplace.NStr(Me.noBlankRowIndexList.Item(basicIndex))), "#,###,###,###,###", 19, True))

        Next

        row = Nothing

    End Sub

    ''' <summary>
    ''' Returns 1 or 2 and, as it scans, appends each non-blank salary-increase row number to
    ''' noBlankRowIndexList. It is called once per OutputEdit, before any filling.
    ''' </summary>
    Public Function Pagecount(ByVal row As DataRow) As Integer

        ' Columns numbered 1 to 10 must exist in the row. A missing column would throw when it is
        ' looked up by name.
        For gyo As Integer = 1 To 10
            If gyo = 1 Then
                ' Row 1 counts as non-blank if From is set, or else if To is set, or else if the
                ' possible-deduction amount is set and its text is not "0". The deducted amount is
                ' not checked for row 1.
                If IsDBNull(row("KyuyoUpKojoJigyonendoFrom" & NullReplace.NStr(gyo))) Then
                    If Not IsDBNull(row("KyuyoUpKojoJigyonendoTo" & NullReplace.NStr(gyo))) Then
                        Me.noBlankRowIndexList.Add(gyo)
                    Else
                        If Not IsDBNull(row("KyuyoUpKojoKanogaku" & NullReplace.NStr(gyo))) Then
                            If Not row("KyuyoUpKojoKanogaku" & NullReplace.NStr(gyo)).ToString = "0" Then
                                Me.noBlankRowIndexList.Add(gyo)
                            End If
                        End If
                    End If
                Else
                    Me.noBlankRowIndexList.Add(gyo)
                End If

            Else
                ' Rows 2–10 use the row-1 tests plus one more: a set deducted amount whose text is
                ' not "0" also makes the row count.
                If IsDBNull(row("KyuyoUpKojoJigyonendoFrom" & NullReplace.NStr(gyo))) Then
                    If Not IsDBNull(row("KyuyoUpKojoJigyonendoTo" & NullReplace.NStr(gyo))) Then
                        Me.noBlankRowIndexList.Add(gyo)
                    Else
                        ' For example, a row with From and To null, a possible-deduction amount of
                        ' 0 and a deducted amount of 1500 fails this test but passes the next one,
                        ' so it is still added.
                        If Not IsDBNull(row("KyuyoUpKojoKanogaku" & NullReplace.NStr(gyo))) AndAlso Not row("KyuyoUpKojoKanogaku" & NullReplace.NStr(gyo)).ToString = "0" Then
                            Me.noBlankRowIndexList.Add(gyo)
                        Else
                            If Not IsDBNull(row("KyuyoUpKojoChokaKoseigaku" & NullReplace.NStr(gyo))) Then
                                If Not row("KyuyoUpKojoChokaKoseigaku" & NullReplace.NStr(gyo)).ToString = "0" Then
                                    Me.noBlankRowIndexList.Add(gyo)
                                End If
                            End If
                        End If
                    End If
                Else
                    Me.noBlankRowIndexList.Add(gyo)
                End If
            End If
        Next

        ' Page one holds five slots, so a sixth non-blank row needs a second page. With at most
        ' ten rows, the second page needs at most five slots, so two pages are always enough.
        If 6 <= Me.noBlankRowIndexList.Count Then
            Return 2

        End If

        ' Five or fewer non-blank rows, including none at all, fit on one page. With none, the
        ' salary slots are simply left unwritten.
        Return 1

    End Function

End Class
End Namespace
