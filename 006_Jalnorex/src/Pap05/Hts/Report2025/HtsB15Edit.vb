' Prints the B15 form one page at a time. OutputEdit counts pages from the last non-blank detail
' row, then for each page it opens the form, adds a default row to any empty table, sets layers,
' and writes the header, detail and footer regions. The page number is kept in currentPage, which
' the region writers read, so it must be set before EditDataSet runs. Header amounts and totals
' print only on page 1, and each page holds up to nine detail rows. Every value goes through
' ReportText, which fills both an object and its "-M" twin.
Imports System.Math
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library.Strings
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI2025
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.Report2025
<ClassVersionAttribute("1.8.1")> _
Public Class HtsB15Edit
    Inherits Jalnorex.Pap05.Framework.Report.Engine.EditBase
    Private Const ClassName As String = "HtsB15Edit"

    ''' <summary>
    ''' Amount format that prints nothing for zero; used for a deduction and difference when the
    ''' matching expenditure is zero.
    ''' </summary>
    Private KingakuFormatZeroNashi As String = "#,###,###,###,###"
    ''' <summary>
    ''' Same format, but the last digit is 0, so a zero amount prints as 0.
    ''' </summary>
    Private KingakuFormatZeroAri As String = "#,###,###,###,##0"
    ''' <summary>
    ''' Detail rows per printed page; drives both the page count and the row offset in
    ''' EditDataSetB15Meisai.
    ''' </summary>
    Private Const RowsPerPage As Integer = 9
    ''' <summary>
    ''' Page being printed, counted from 1; set in OutputEdit before EditDataSet and read by the
    ''' header, detail and footer writers to decide what to show.
    ''' </summary>
    Private currentPage As Integer

    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
        Dim PageCount As Integer = 1
        ' Pages are the detail rows up to the last non-blank one, divided by RowsPerPage and
        ' rounded up. Example: last non-blank index 10 gives 11/9 = 1.22, so 2 pages; index 8
        ' gives exactly 1.
        PageCount = NInt(RoundUp((NDec(IsMeisaiLayer(info.Data)) + 1) / RowsPerPage, 0))

        ' When every detail row is blank or the table is empty, IsMeisaiLayer returns -1, which
        ' gives 0 pages; one page is still printed.
        If PageCount < 1 Then
            PageCount = 1
        End If

        For i As Integer = 1 To PageCount
            Report.FormOpen("CORHTF00", False)
            Try
                currentPage = i
                ' Adds default rows before editing, because the header and footer read row 0 of
                ' M_HtsB15 without a count check; after the first page the tables are no longer
                ' empty, so later calls add nothing.
                CheckDataSet(info.Data)
                ' Only the B4 print type switches on layers A, B and C; the other cases leave the
                ' form's layers as they are.
                Select Case ReportCommonInfo.Instance.PrintSyurui
                    Case PrintSyurui.申告書Ａ４
                    Case PrintSyurui.申告書Ｂ４
                        Report.LayerSet("A,B,C")
                    Case PrintSyurui.福祉事業団
                End Select
                '位置合わせ・・・
                PositionSetting(Report, info)
                EditDataSet(Report, info)
            Finally
                ' Runs even if editing a page throws, so each opened form is closed before the
                ' next one is opened.
                Report.FormClose()
            End Try
        Next
    End Sub

    '明細の最後の空欄でない行の位置を返す
    Private Function IsMeisaiLayer(ByVal ds As System.Data.DataSet) As Integer
        Dim dsB15 As New HtsB15MeisaiData
        dsB15.Merge(ds.Tables("M_HtsB15Meisai"))
        Dim index As Integer = 0
        ' Scans from the end; if no row is non-blank, or the table is empty, the loop runs out and
        ' index ends at -1.
        For index = dsB15.M_HtsB15Meisai.Count - 1 To 0 Step -1
            If IsBlankRow(dsB15.M_HtsB15Meisai(index)) = False Then
                Exit For
            End If
        Next
        Return index
    End Function

    '空白行かの判定
    Private Function IsBlankRow(ByVal rowMeisai As HtsB15MeisaiData.M_HtsB15MeisaiRow) As Boolean
        ' A row is blank only when the item name is null and all three amounts are zero; a named
        ' row with zero amounts still counts as filled.
        If rowMeisai.IsKamokuNameNull _
            AndAlso rowMeisai.ShishutsuGaku = 0 _
            AndAlso rowMeisai.KojoGaku = 0 _
            AndAlso rowMeisai.KosaihiSettaiInshokuGaku = 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Copies the three tables into typed data sets and writes regions A, B and C in that order;
    ''' relies on CheckDataSet having run first so that row 0 of M_HtsB15 exists.
    ''' </summary>
    Public Sub EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
        Dim comDs As New CmmKomonsakiInfoData
        Dim b15Ds As New HtsB15Data
        Dim b15MeisaiDs As New HtsB15MeisaiData

        comDs.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
        b15Ds.Merge(info.Data.Tables("M_HtsB15"))
        b15MeisaiDs.Merge(info.Data.Tables("M_HtsB15Meisai"))

        'Headerの出力 領域A
        EditDataSetB15Header(Report, comDs, b15Ds)

        'Meisaiの出力　領域B
        EditDataSetB15Meisai(Report, b15MeisaiDs)

        'Footerの出力　領域C
        EditDataSetB15Footer(Report, b15Ds)

        comDs.Dispose()
        b15Ds.Dispose()
        b15MeisaiDs.Dispose()
    End Sub

    '領域A・・・B15とWA-B150-000-05(01)項目の出力
    Private Sub EditDataSetB15Header(ByVal report As EngineBase, ByVal common As CmmKomonsakiInfoData, ByVal b15 As HtsB15Data)
        'B000の共通情報部分の出力・・・^-^
        ReportText(report, "WR-B000-000-ZGYO-ZI", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))
        ReportText(report, "WR-B000-000-ZGYO-IT", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))
        ReportText(report, "WA-B000-000-H-MEI", UserContext.Komonsaki.Name)

        ' Header amounts print only on page 1; later pages repeat just the period and name written
        ' above.
        If currentPage = 1 Then
            ' True when the expenditure amount is positive; GetFormatStyle then makes items 02 to
            ' 04 print a zero as 0 instead of leaving it blank.
            Dim isVisible As Boolean = 0 < b15.M_HtsB15(0).ShishutsuKosaiGaku '支出寄附金額
            'これより下がB15の固有項目・・・@^@
            ReportText(report, "WA-B150-000-01", NRSetFormat(b15.M_HtsB15(0).NShishutsuKosaiGaku, "#,###,###,###,###", 19, True))

            ' For periods starting on or before the cutoff date in the condition, a zero amount
            ' prints as 0; for later periods it prints blank.
            If (DateValue("2014/03/31") >= UserContext.Komonsaki.FromJigyoNendo) Then
                ReportText(report, "ShishutsuSettaiSonkinSannyuGaku", NRSetFormat(b15.M_HtsB15(0).NShishutsuSettaiSonkinSannyuGaku, "#,###,###,###,##0", 19, True))
            Else
                ReportText(report, "ShishutsuSettaiSonkinSannyuGaku", NRSetFormat(b15.M_HtsB15(0).NShishutsuSettaiSonkinSannyuGaku, "#,###,###,###,###", 19, True))
            End If
            ReportText(report, "WA-B000-000-TUKI-1", NRSetFormat(b15.M_HtsB15(0).NTeigakuKojoLimitTsuki, "##", 2, False))
            'ｾﾙは常に表示で内部で処理を振ってる
            report.Visible("TeigakuKojoLimitFixGakuDelLine1-O", True)
            report.Visible("TeigakuKojoLimitFixGakuDelLine1-U", True)
            report.Visible("TeigakuKojoLimitFixGakuDelLine2-O", True)
            report.Visible("TeigakuKojoLimitFixGakuDelLine2-U", True)
            ReportText(report, "WA-B150-000-02", _
                        NRSetFormat(b15.M_HtsB15(0).NTeigakuKojoLimitGaku, GetFormatStyle(isVisible, "#,###,###,###,###"), 19, True))
            ReportText(report, "WA-B150-000-03", _
                        NRSetFormat(b15.M_HtsB15(0).SonkinSannyuLimitGaku, GetFormatStyle(isVisible, "#,###,###,###,###"), 19, True))
            ReportText(report, "WA-B150-000-04", _
                        NRSetFormat(b15.M_HtsB15(0).SonkinFusannyuGaku, GetFormatStyle(isVisible, "#,###,###,###,##"), 19, True))

            '@^@WA-B150-000-05(01)
            ReportText(report, "WA-B150-000-05(01)", _
                        NRSetFormat(b15.M_HtsB15(0).NKosaihiShishutsuGaku, "#,###,###,###,###", 19, False))
            Dim activeKingakuFormat As String
            ' If KosaihiShishutsuGaku is zero, its deduction and difference print blank for zero;
            ' otherwise a zero deduction prints as 0. Example: expenditure 500,000 with deduction
            ' 0 prints 0.
            If b15.M_HtsB15(0).KosaihiShishutsuGaku = 0 Then
                activeKingakuFormat = KingakuFormatZeroNashi
            Else
                activeKingakuFormat = KingakuFormatZeroAri
            End If
            '@^@WA-B150-000-06(01)
            ReportText(report, "WA-B150-000-06(01)", _
                        RSetFormat(b15.M_HtsB15(0).KosaihiKojoGaku, activeKingakuFormat, 19))
            ReportText(report, "WA-B150-000-07(01)", _
                        RSetFormat(b15.M_HtsB15(0).KosaihiSashihikiGaku, activeKingakuFormat, 19, True))

            ReportText(report, "KosaihiSettaiInshokuGaku(01)", _
                        NRSetFormat(b15.M_HtsB15(0).NKosaihiSettaiInshokuGaku, "#,###,###,###,###", 19, True))
            '寄附経費外
            ReportText(report, "KojoTaishoGaiShishutsuGaku", _
                        NRSetFormat(b15.M_HtsB15(0).NKojoTaishoGaiShishutsuGaku, "#,###,###,###,###", 19, False))
            ' Same rule as above, keyed on KojoTaishoGaiShishutsuGaku for its own deduction and
            ' difference.
            If b15.M_HtsB15(0).KojoTaishoGaiShishutsuGaku = 0 Then
                activeKingakuFormat = KingakuFormatZeroNashi
            Else
                activeKingakuFormat = KingakuFormatZeroAri
            End If
            ReportText(report, "KojoTaishoGaiKojoGaku", _
                        RSetFormat(b15.M_HtsB15(0).KojoTaishoGaiKojoGaku, activeKingakuFormat, 19))
            ReportText(report, "KojoTaishoGaiSashihikiGaku", _
                        RSetFormat(b15.M_HtsB15(0).KojoTaishoGaiSashihikiGaku, activeKingakuFormat, 19, True))
            ReportText(report, "KojoTaishoGaiSettaiInshokuGaku", _
                        NRSetFormat(b15.M_HtsB15(0).NKojoTaishoGaiSettaiInshokuGaku, "#,###,###,###,###", 19, True))
        Else
            'ほんとは明細にも同様のレイアウト・・・ここA0基準でレイアウトを伝えきってないと加算方式とか制約かけないと作れない
            report.Visible("TeigakuKojoLimitFixGakuDelLine1-O", False)
            report.Visible("TeigakuKojoLimitFixGakuDelLine1-U", False)
            report.Visible("TeigakuKojoLimitFixGakuDelLine2-O", False)
            report.Visible("TeigakuKojoLimitFixGakuDelLine2-U", False)
        End If

        'e-tax対応
        If ReportCommonInfo.Instance.Etax = True Then
            ' Written directly with report.Text rather than ReportText, so only the main object
            ' gets this text and its "-M" copy does not.
            report.Text("DEN-TEKIYONENDO", "令七・四・一")
        End If
    End Sub

    '領域b・・・@^とWA-B150-000-06(02)項目と@^@WA-B150-000-05(02)項目の出力
    Private Sub EditDataSetB15Meisai(ByVal report As EngineBase, ByVal b15meisai As HtsB15MeisaiData)
        For MeisaiIndex As Integer = 0 To RowsPerPage - 1
            Dim dsIndex As Integer
            ' Row in the full detail table for this slot. Example: page 2, slot 0 gives 0 + 1*9 =
            ' 9, the tenth row.
            dsIndex = MeisaiIndex + (currentPage - 1) * RowsPerPage

            ' Stops when the table runs out and leaves the remaining slots unwritten; blank rows
            ' within range are still printed.
            If dsIndex >= b15meisai.M_HtsB15Meisai.Count Then Exit For

            With b15meisai.M_HtsB15Meisai(dsIndex)
                ' Slots are numbered from (02) because the header writes the (01) line. Example:
                ' slot 0 gives "(02)" and slot 8 gives "(10)".
                Dim Suffix As String = String.Format("({0:00})", (MeisaiIndex + 2))

                ReportText(report, "WA-B150-000-KAMOKU" & Suffix, _
                            .KamokuName)

                ReportText(report, "WA-B150-000-05" & Suffix, _
                            NRSetFormat(.NShishutsuGaku, "#,###,###,###,###", 19, False))

                Dim activeKingakuFormat As String
                ' Same zero-display rule as the header, keyed on this row's ShishutsuGaku.
                If .ShishutsuGaku = 0 Then
                    activeKingakuFormat = KingakuFormatZeroNashi
                Else
                    activeKingakuFormat = KingakuFormatZeroAri
                End If

                ReportText(report, "WA-B150-000-06" & Suffix, _
                                RSetFormat(.KojoGaku, activeKingakuFormat, 19))

                ReportText(report, "WA-B150-000-07" & Suffix, _
                                RSetFormat(.SashihikiGaku, activeKingakuFormat, 19, True))

                ReportText(report, "KosaihiSettaiInshokuGaku" & Suffix, _
                            NRSetFormat(.KosaihiSettaiInshokuGaku, "#,###,###,###,###", 19, True))
            End With
        Next
    End Sub

    '領域c・・・合計欄、WA-B150-CONSTGOKEIの出力
    Private Sub EditDataSetB15Footer(ByVal report As EngineBase, ByVal b15 As HtsB15Data)
        ' Totals print only on page 1 and always show a zero as 0.
        If currentPage = 1 Then
            ReportText(report, "WA-B150-000-05-GOKEI", RSetFormat(b15.M_HtsB15(0).ShishutsuTotal, "#,###,###,###,##0", 19, True))
            ReportText(report, "WA-B150-000-06-GOKEI", RSetFormat(b15.M_HtsB15(0).KojoTotal, "#,###,###,###,##0", 19, True))
            ReportText(report, "WA-B150-000-07-GOKEI", RSetFormat(b15.M_HtsB15(0).SashihikiTotal, "#,###,###,###,##0", 19, True))
            ReportText(report, "SettaiInshokuGakuTotal", RSetFormat(b15.M_HtsB15(0).SettaiInshokuGakuTotal, "#,###,###,###,##0", 19, True))
        End If
    End Sub

    ''' <summary>
    ''' Writes the same value to an object and to its "-M" counterpart, so both copies on the form
    ''' stay in step.
    ''' </summary>
    Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)
        report.Text(objname, value)
        report.Text(objname & "-M", value)
    End Sub

    ''' <summary>
    ''' Swaps the last character of the format for 0 or #. Example: "#,###,###,###,###" with True
    ''' becomes "#,###,###,###,##0", so a zero prints as 0; with False the format is unchanged and a
    ''' zero prints blank.
    ''' </summary>
    Private Function GetFormatStyle(ByVal isZeroVisible As Boolean, ByVal formatstring As String) As String
        If isZeroVisible Then
            Return formatstring.Substring(0, formatstring.Length - 1) & "0"
        Else
            Return formatstring.Substring(0, formatstring.Length - 1) & "#"
        End If
    End Function

    '必要なDataSetの作成
    Private Sub CheckDataSet(ByVal ds As DataSet)

        ' For each of the three tables, adds one row carrying the office and internal IDs when the
        ' table is empty, then merges the tables back into ds, so later code can read row 0.
        Dim comDs As New CmmKomonsakiInfoData
        Dim b15Ds As New HtsB15Data
        Dim b15meisaiDs As New HtsB15MeisaiData
        comDs.Merge(ds.Tables("M_CmmKomonsakiInfo"))
        b15Ds.Merge(ds.Tables("M_HtsB15"))
        b15meisaiDs.Merge(ds.Tables("M_HtsB15Meisai"))

        If comDs.M_CmmKomonsakiInfo.Count = 0 Then
            Dim comRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
            comRow = comDs.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
            comRow.JimushoID = UserContext.JimushoID
            comRow.NaibuID = UserContext.Komonsaki.NaibuID
            comDs.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(comRow)
        End If

        If b15Ds.M_HtsB15.Count = 0 Then
            Dim B15Row As HtsB15Data.M_HtsB15Row
            B15Row = b15Ds.M_HtsB15.NewM_HtsB15Row
            B15Row.JimushoID = UserContext.JimushoID
            B15Row.NaibuID = UserContext.Komonsaki.NaibuID
            b15Ds.M_HtsB15.AddM_HtsB15Row(B15Row)
        End If

        If b15meisaiDs.M_HtsB15Meisai.Count = 0 Then
            Dim B15meisaiRow As HtsB15MeisaiData.M_HtsB15MeisaiRow
            B15meisaiRow = b15meisaiDs.M_HtsB15Meisai.NewM_HtsB15MeisaiRow
            B15meisaiRow.JimushoID = UserContext.JimushoID
            B15meisaiRow.NaibuID = UserContext.Komonsaki.NaibuID
            ' The default detail row gets MeisaiID 0.
            B15meisaiRow.MeisaiID = 0
            b15meisaiDs.M_HtsB15Meisai.AddM_HtsB15MeisaiRow(B15meisaiRow)
        End If

        ' Merging into the caller's data set makes the default rows available to EditDataSet,
        ' which reads from info.Data.
        ds.Merge(comDs.M_CmmKomonsakiInfo)
        ds.Merge(b15Ds.M_HtsB15)
        ds.Merge(b15meisaiDs.M_HtsB15Meisai)

        comDs.Dispose()
        b15Ds.Dispose()
        b15meisaiDs.Dispose()
    End Sub
End Class
End Namespace
