' Lays out a list form page by page, one area row per slot, with advisor and fiscal period headers
' and totals. OutputEdit gets the page count from GetMaxPage, then for each page opens the form,
' sets layers A and B, has EditDataSet fill the fields, calls PositionSetting and closes the form.
' OutputEdit and EditDataSet share the CurrentPage and MaxPage fields, so EditDataSet depends on
' OutputEdit having set both first. Each page holds up to eight detail rows, and the grand totals
' appear only on the last page. Negative amounts are printed as a triangle mark followed by the
' absolute value.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.Report2025
    ''' <summary>
    ''' Overrides OutputEdit and EditDataSet of HtsEditBase to drive the multi-page output of the
    ''' form named by ReportName.
    ''' </summary>
    <ClassVersion("1.3.1")>
    Public Class HtsShityoListEdit
        Inherits HtsEditBase

        ''' <summary>
        ''' Form ID passed to Report.FormOpen for every page, including the empty page printed when
        ''' there is no data.
        ''' </summary>
        Private Const ReportName As String = "CORHT00C"
        ''' <summary>
        ''' Page being filled, 1-based. OutputEdit uses this field itself as its loop counter, so
        ''' EditDataSet reads it directly rather than taking it as a parameter; after the loop ends
        ''' it holds MaxPage + 1.
        ''' </summary>
        Private CurrentPage As Integer = 0
        ''' <summary>
        ''' Total pages from GetMaxPage, set by OutputEdit before any page is drawn. EditDataSet
        ''' compares CurrentPage with it to decide whether to print the page label and the totals.
        ''' </summary>
        Private MaxPage As Integer = 0

        ''' <summary>
        ''' Produces the whole output for one OutputInfoItem. Pages are opened and closed in strict
        ''' pairs: FormOpen, LayerSet, field filling, PositionSetting, FormClose.
        ''' </summary>
        Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

            Dim Data As DataSet = info.Data
            Try
                'VSに表示する場合
                If ReportCommonInfo.Instance.OutputSyurui = OutputSyurui.TaishoAriVS Then
                    ' Leaving here opens no form, so this output kind produces nothing at all.
                    Exit Sub    'プレビューはNGです
                End If

                '最大ページ数取得
                MaxPage = GetMaxPage(Data)

                ' Reached when a table is missing or the data cannot fill a page. One form prints with
                ' layers and positioning but no data, and EditDataSet is skipped because it reads
                ' Rows(0) of these tables.
                If MaxPage = 0 Then
                    '帳票開く
                    Report.FormOpen(ReportName, False)
                    Report.LayerSet("A,B")
                    '写ずについて
                    PositionSetting(Report, info)
                    '帳票閉じる
                    Report.FormClose()
                    ' Returning here keeps the page loop below from running with MaxPage = 0,
                    ' which would call EditDataSet on tables that may be absent or empty.
                    Exit Sub
                End If

                ' Each pass draws one page. The field values come from EditDataSet, which picks
                ' its rows by the CurrentPage this loop sets.
                For CurrentPage = 1 To MaxPage
                    '帳票を開く
                    Report.FormOpen(ReportName, False)
                    'レイヤー設定
                    Report.LayerSet("A,B")

                    ' Must run after FormOpen and LayerSet on the same page, because it writes
                    ' into the form that was just opened.
                    EditDataSet(Report, info)

                    '写ずについて
                    PositionSetting(Report, info)
                    '帳票閉じる
                    Report.FormClose()
                Next
            Catch ex As Exception
                Throw ex
            End Try

        End Sub

        ''' <summary>
        ''' Fills one page: the page label, the advisor name and fiscal start and end dates, the
        ''' count from the basic info, then either the totals or a mark, and then up to eight detail
        ''' slots. The list block is skipped entirely when either list table has no rows, leaving
        ''' only the header fields filled.
        ''' </summary>
        Public Overrides Sub EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

            Dim Data As DataSet = info.Data

            'dateutil
            Dim du As New DateUtil

            ' A single page gets no label. Otherwise both numbers are right-aligned to two
            ' characters, so page 2 of 3 prints "( 2/ 3)".
            If MaxPage > 1 Then
                Report.Text("WR-PAGE", "(" & RSet(CStr(CurrentPage), 2) & "/" & RSet(CStr(MaxPage), 2) & ")")
            End If

            '項目設定
            '業務共通情報出力
            Dim rowShichoson As DataRow = Data.Tables("M_CmmKomonsakiInfo").Rows(0)
            ' Row 0 must exist. GetMaxPage returns 0 for an empty advisor table, so OutputEdit
            ' never reaches here in that case.
            Dim KomonsakiName = NullReplace.NStr(rowShichoson("KomonsakiName"))
            Report.Text("WA-B000-000-H-MEI", KomonsakiName)
            rowShichoson = Nothing

            ' The start date is printed only when it is neither DBNull nor Nothing; otherwise its
            ' three fields stay empty.
            If Not IsDBNull(UserContext.Komonsaki.FromJigyoNendo) AndAlso Not IsNothing(UserContext.Komonsaki.FromJigyoNendo) Then
                Dim j As JapaneseEra = du.ToJapaneseEra(UserContext.Komonsaki.FromJigyoNendo)
                '年月日を設定します（元号）
                If j.Year = 1 Then
                    ' The first year of an era is printed as the era name followed by "元" instead
                    ' of the number 1.
                    Report.Text("WR-B000-000-ZGYO-ZGY", j.Era & "元")
                Else
                    ' Other years are right-aligned to two characters after the era name, so year
                    ' 5 prints the era, a space and "5".
                    Report.Text("WR-B000-000-ZGYO-ZGY", j.Era & RSet(j.Year.ToString("##"), 2))
                End If
                ' Month and day are also padded to width two, so April prints " 4".
                Report.Text("WA-B000-000-ZGYO-ZMM", RSet(j.Month.ToString("##"), 2))
                Report.Text("WA-B000-000-ZGYO-ZDD", RSet(j.Day.ToString("##"), 2))
            End If
            ' Same handling for the end date, written into the IGY, IMM and IDD fields.
            If Not IsDBNull(UserContext.Komonsaki.ToJigyoNendo) AndAlso Not IsNothing(UserContext.Komonsaki.ToJigyoNendo) Then
                Dim j As JapaneseEra = du.ToJapaneseEra(UserContext.Komonsaki.ToJigyoNendo)
                '年月日を設定します（元号）
                If j.Year = 1 Then
                    Report.Text("WR-B000-000-ZGYO-IGY", j.Era & "元")
                Else
                    Report.Text("WR-B000-000-ZGYO-IGY", j.Era & RSet(j.Year.ToString("##"), 2))
                End If
                Report.Text("WA-B000-000-ZGYO-IMM", RSet(j.Month.ToString("##"), 2))
                Report.Text("WA-B000-000-ZGYO-IDD", RSet(j.Day.ToString("##"), 2))
            End If

            'データのある市町村データかチェックします
            If Data.Tables("M_HtsShityoList").Rows.Count > 0 And _
                Data.Tables("M_HtsShityoListMeisai").Rows.Count > 0 Then

                ' Only the first list row is used. It supplies the office and internal IDs that
                ' filter the other tables, and its Gokei columns supply the totals.
                Dim rowMain As DataRow = Data.Tables("M_HtsShityoList").Rows(0)
                Dim JimushoID As String = rowMain("JimushoID")
                Dim NaibuID As Integer = rowMain("NaibuID")

                '月報基本情報を検索する
                Dim rowKihon As DataRow = Data.Tables("M_HtsBasicInfo").Select("JimushoID = '" & Replace(JimushoID, "'", "''") & "' AND NaibuID = " & NaibuID.ToString)(0)
                ' The Select above takes element 0 of the matches, so a list row with no matching
                ' basic info row throws IndexOutOfRangeException. Single quotes in the ID are
                ' doubled so the filter string stays valid.
                Dim TuikiSuu As Decimal = convertToDec(rowKihon("JigyoNendoTsukiRoundUp"))
                ' The "##" format prints nothing for zero, so a count of 0 leaves this field
                ' blank.
                Report.Text("WA-B000-000-TUKI-1", TuikiSuu.ToString("##"))
                rowKihon = Nothing

                '月報納付一覧データを検索します。
                Dim aryShityoList As DataRow() = Data.Tables("M_HtsShityoListMeisai").Select("JimushoID = '" & Replace(JimushoID, "'", "''") & "' AND NaibuID = " & NaibuID.ToString)
                ' Throws when no detail row matches the keys. The variable is reassigned inside
                ' the slot loop below, so this first value is never printed.
                Dim rowShityoList As DataRow = aryShityoList(0)
                '合計情報を取得します
                With rowMain
                    Dim ShichoRetukeiNenzei As Decimal
                    Dim ShichoRetukeiChukanNofu As Decimal
                    Dim ShichoRetukeiShinkokuNNofuUp As Decimal
                    Dim ShichoRetukeiShinkokuNofuDown As Decimal
                    Dim ShichoRetukeiMikomiNofu As Decimal
                    Dim ShichoRetukeiSashihikiNofuUp As Decimal
                    Dim ShichoRetukeiSashihikiNofuDown As Decimal
                    Dim ShichoRetukeiRaikiyoteiNofu As Decimal
                    ' Totals go only on the last page. Earlier pages show a row of asterisks in
                    ' WR-KESHIKOMI instead.
                    If CurrentPage = MaxPage Then

                        '【合計】税額
                        '年度
                        ShichoRetukeiNenzei = convertToDec(.Item("GokeiNenzei"))
                        ' A negative value prints as "△" plus its absolute value, so -1500 becomes
                        ' "△1,500". The "##0" ending prints a zero as "0".
                        If ShichoRetukeiNenzei < 0 Then
                            Report.Text("WA-C00C-000-KEI(01)", "△" & (ShichoRetukeiNenzei * -1).ToString("#,###,###,###,##0"))
                        Else
                            Report.Text("WA-C00C-000-KEI(01)", ShichoRetukeiNenzei.ToString("#,###,###,###,##0"))
                        End If
                        '中間
                        ShichoRetukeiChukanNofu = convertToDec(.Item("GokeiTyukanNofu"))
                        If ShichoRetukeiChukanNofu < 0 Then
                            ' This format has no trailing 0, so a zero total prints as an empty
                            ' string. Columns 02, 03, 05 and 06 blank out zeros; columns 01, 04,
                            ' 07 and 08 show "0".
                            Report.Text("WA-C00C-000-KEI(02)", "△" & (ShichoRetukeiChukanNofu * -1).ToString("#,###,###,###,###"))
                        Else
                            Report.Text("WA-C00C-000-KEI(02)", ShichoRetukeiChukanNofu.ToString("#,###,###,###,###"))
                        End If
                        '単月０以上
                        ShichoRetukeiShinkokuNNofuUp = convertToDec(.Item("GokeiShinkokuNofuUp"))
                        If ShichoRetukeiShinkokuNNofuUp < 0 Then
                            Report.Text("WA-C00C-000-KEI(03)", "△" & (ShichoRetukeiShinkokuNNofuUp * -1).ToString("#,###,###,###,###"))
                        Else
                            Report.Text("WA-C00C-000-KEI(03)", ShichoRetukeiShinkokuNNofuUp.ToString("#,###,###,###,###"))
                        End If
                        '単月０未満
                        ShichoRetukeiShinkokuNofuDown = convertToDec(.Item("GokeiShinkokuNofuDown"))
                        If ShichoRetukeiShinkokuNofuDown < 0 Then
                            Report.Text("WA-C00C-000-KEI(04)", "△" & (ShichoRetukeiShinkokuNofuDown * -1).ToString("#,###,###,###,##0"))
                        Else
                            Report.Text("WA-C00C-000-KEI(04)", ShichoRetukeiShinkokuNofuDown.ToString("#,###,###,###,##0"))
                        End If
                        '見込み
                        ShichoRetukeiMikomiNofu = convertToDec(.Item("GokeiMikomiNofu"))
                        If ShichoRetukeiMikomiNofu < 0 Then
                            Report.Text("WA-C00C-000-KEI(05)", "△" & (ShichoRetukeiMikomiNofu * -1).ToString("#,###,###,###,###"))
                        Else
                            Report.Text("WA-C00C-000-KEI(05)", ShichoRetukeiMikomiNofu.ToString("#,###,###,###,###"))
                        End If
                        '差引０以上
                        ShichoRetukeiSashihikiNofuUp = convertToDec(.Item("GokeiSashihikiNofuUp"))
                        If ShichoRetukeiSashihikiNofuUp < 0 Then
                            Report.Text("WA-C00C-000-KEI(06)", "△" & (ShichoRetukeiSashihikiNofuUp * -1).ToString("#,###,###,###,###"))
                        Else
                            Report.Text("WA-C00C-000-KEI(06)", ShichoRetukeiSashihikiNofuUp.ToString("#,###,###,###,###"))
                        End If
                        '差引０未満
                        ShichoRetukeiSashihikiNofuDown = convertToDec(.Item("GokeiSashihikiNofuDown"))
                        If ShichoRetukeiSashihikiNofuDown < 0 Then
                            Report.Text("WA-C00C-000-KEI(07)", "△" & (ShichoRetukeiSashihikiNofuDown * -1).ToString("#,###,###,###,##0"))
                        Else
                            Report.Text("WA-C00C-000-KEI(07)", ShichoRetukeiSashihikiNofuDown.ToString("#,###,###,###,##0"))
                        End If
                        '来期繰越
                        ShichoRetukeiRaikiyoteiNofu = convertToDec(.Item("GokeiRaikiyoteiNofu"))
                        If ShichoRetukeiRaikiyoteiNofu < 0 Then
                            Report.Text("WA-C00C-000-KEI(08)", "△" & (ShichoRetukeiRaikiyoteiNofu * -1).ToString("#,###,###,###,##0"))
                        Else
                            Report.Text("WA-C00C-000-KEI(08)", ShichoRetukeiRaikiyoteiNofu.ToString("#,###,###,###,##0"))
                        End If
                    Else
                        ' Marks non-final pages so the missing totals read as carried over rather
                        ' than as zero.
                        Report.Text("WR-KESHIKOMI", "＊＊＊＊＊＊")
                    End If
                End With

                ' Index of the first detail row for this page. Page 1 starts at 0, and page 3
                ' starts at 16 and covers rows 16 to 23 of the filtered array.
                Dim StartPoint As Integer = (CurrentPage - 1) * 8
                Dim num As Integer = 1
                ' Stops after eight slots or at the end of the filtered rows. When the filtered
                ' rows run out, the remaining slots on the last page stay empty.
                Do While StartPoint < aryShityoList.Length And num <= 8
                    '2008追加
                    rowShityoList = aryShityoList(StartPoint)

                    With rowShityoList
                        Dim ShiRetukeiNan As String
                        Dim ShiRetukeiNenzei As Decimal
                        Dim ShiRetukeiChukanNofu As Decimal
                        Dim ShiRetukeiShinkokuNofuUp As Decimal
                        Dim ShiRetukeiShinkokuNofuDown As Decimal
                        Dim ShiRetukeiMikomiNofu As Decimal
                        Dim ShiRetukeiSashihikiNofuUp As Decimal
                        Dim ShiRetukeiSashihikiNofuDown As Decimal
                        Dim ShiRetukeiRaikiyoteiNofu As Decimal

                        Dim HojinNNofuGaku As Decimal
                        Dim HojinChukanNofu As Decimal
                        Dim HojinShinkokuNofuDown As Decimal
                        Dim HojinRaikiyoteiNofu As Decimal

                        Dim KintoNNofuGaku As Decimal
                        Dim KintoChukanNofu As Decimal
                        Dim KintoShinkokuNofuUp As Decimal
                        Dim KintoRaikiyoteiNofu As Decimal

                        '法人データ
                        '入る額
                        HojinNNofuGaku = convertToDec(.Item("HojinNofuGaku"))
                        If HojinNNofuGaku < 0 Then
                            ' The field name is built from the slot number, so slot 3 writes
                            ' "WA-C00C-000-N-HOJN(03)". The fixed "0" prefix relies on num never
                            ' exceeding 8.
                            Report.Text("WA-C00C-000-N-HOJN(0" & num & ")", "△" & (HojinNNofuGaku * -1).ToString("#,###,###,###,##0"))
                        Else
                            Report.Text("WA-C00C-000-N-HOJN(0" & num & ")", HojinNNofuGaku.ToString("#,###,###,###,##0"))
                        End If
                        '中間納付額
                        HojinChukanNofu = convertToDec(.Item("HojinChukanNofu"))
                        If HojinChukanNofu < 0 Then
                            ' The interim-payment columns use the format without a trailing 0, so
                            ' zeros print blank here and in the Kinto interim field.
                            Report.Text("WA-C200-000-11-U(0" & num & ")", "△" & (HojinChukanNofu * -1).ToString("#,###,###,###,###"))
                        Else
                            Report.Text("WA-C200-000-11-U(0" & num & ")", HojinChukanNofu.ToString("#,###,###,###,###"))
                        End If
                        '申告納付０未満
                        HojinShinkokuNofuDown = convertToDec(.Item("HojinShinkokuNofuDown"))
                        If HojinShinkokuNofuDown < 0 Then
                            Report.Text("WA-C200-000-13(0" & num & ")", "△" & (HojinShinkokuNofuDown * -1).ToString("#,###,###,###,##0"))
                        Else
                            Report.Text("WA-C200-000-13(0" & num & ")", HojinShinkokuNofuDown.ToString("#,###,###,###,##0"))
                        End If
                        '来期繰越額
                        HojinRaikiyoteiNofu = convertToDec(.Item("HojinRaikiyoteiNofu"))
                        If HojinRaikiyoteiNofu < 0 Then
                            Report.Text("WA-C00C-000-HOJN-YOTEI(0" & num & ")", "△" & (HojinRaikiyoteiNofu * -1).ToString("#,###,###,###,##0"))
                        Else
                            Report.Text("WA-C00C-000-HOJN-YOTEI(0" & num & ")", HojinRaikiyoteiNofu.ToString("#,###,###,###,##0"))
                        End If

                        '均等データ
                        '入る額
                        KintoNNofuGaku = convertToDec(.Item("KintoNofuGaku"))
                        If KintoNNofuGaku < 0 Then
                            ' The Kinto columns follow the same sign and format rules, each in its
                            ' own per-slot field.
                            Report.Text("WA-C200-000-15(0" & num & ")", "△" & (KintoNNofuGaku * -1).ToString("#,###,###,###,##0"))
                        Else
                            Report.Text("WA-C200-000-15(0" & num & ")", KintoNNofuGaku.ToString("#,###,###,###,##0"))
                        End If
                        '中間納付額
                        KintoChukanNofu = convertToDec(.Item("KintoChukanNofu"))
                        If KintoChukanNofu < 0 Then
                            Report.Text("WA-C200-000-16-U(0" & num & ")", "△" & (KintoChukanNofu * -1).ToString("#,###,###,###,###"))
                        Else
                            Report.Text("WA-C200-000-16-U(0" & num & ")", KintoChukanNofu.ToString("#,###,###,###,###"))
                        End If
                        '単月０以上
                        KintoShinkokuNofuUp = convertToDec(.Item("KintoShinkokuNofuUp"))
                        If KintoShinkokuNofuUp < 0 Then
                            Report.Text("WA-C200-000-17(0" & num & ")", "△" & (KintoShinkokuNofuUp * -1).ToString("#,###,###,###,##0"))
                        Else
                            Report.Text("WA-C200-000-17(0" & num & ")", KintoShinkokuNofuUp.ToString("#,###,###,###,##0"))
                        End If
                        '来期繰越額 
                        KintoRaikiyoteiNofu = convertToDec(.Item("KintoRaikiyoteiNofu"))
                        If KintoRaikiyoteiNofu < 0 Then
                            Report.Text("WA-C00C-000-KINTO-YOTEI(0" & num & ")", "△" & (KintoRaikiyoteiNofu * -1).ToString("#,###,###,###,##0"))
                        Else
                            Report.Text("WA-C00C-000-KINTO-YOTEI(0" & num & ")", KintoRaikiyoteiNofu.ToString("#,###,###,###,##0"))
                        End If


                        '３都道府県準行
                        '県名
                        ShiRetukeiNan = NullReplace.NStr(.Item("TodofukenName"))
                        ' Text fields are written as returned by NullReplace.NStr, with no sign or
                        ' number formatting.
                        Report.Text("WA-B000-DOFUKEN(0" & num & ")", ShiRetukeiNan)

                        '市町村名
                        ShiRetukeiNan = NullReplace.NStr(.Item("ShichosonName"))
                        Report.Text("WA-C000-000-SP-SHI-MEI(0" & num & ")", ShiRetukeiNan)

                        '市町村計----------------------------------------------
                        '年度
                        ShiRetukeiNenzei = convertToDec(.Item("ShichosonNenzei"))
                        If ShiRetukeiNenzei < 0 Then
                            ' Area total fields take two indexes, the slot and the column, so slot
                            ' 2, column 01 is "WA-C00C-000-SHI-KEI(02 01)". The zero-blanking
                            ' columns match those of the grand totals.
                            Report.Text("WA-C00C-000-SHI-KEI(0" & num & " 01)", "△" & (ShiRetukeiNenzei * -1).ToString("#,###,###,###,##0"))
                        Else
                            Report.Text("WA-C00C-000-SHI-KEI(0" & num & " 01)", ShiRetukeiNenzei.ToString("#,###,###,###,##0"))
                        End If
                        '中間
                        ShiRetukeiChukanNofu = convertToDec(.Item("ShichosonChukanNofu"))
                        If ShiRetukeiChukanNofu < 0 Then
                            Report.Text("WA-C00C-000-SHI-KEI(0" & num & " 02)", "△" & (ShiRetukeiChukanNofu * -1).ToString("#,###,###,###,###"))
                        Else
                            Report.Text("WA-C00C-000-SHI-KEI(0" & num & " 02)", ShiRetukeiChukanNofu.ToString("#,###,###,###,###"))
                        End If
                        '単月０以上
                        ShiRetukeiShinkokuNofuUp = convertToDec(.Item("ShichosonShinkokuNofuUp"))
                        If ShiRetukeiShinkokuNofuUp < 0 Then
                            Report.Text("WA-C00C-000-SHI-KEI(0" & num & " 03)", "△" & (ShiRetukeiShinkokuNofuUp * -1).ToString("#,###,###,###,###"))
                        Else
                            Report.Text("WA-C00C-000-SHI-KEI(0" & num & " 03)", ShiRetukeiShinkokuNofuUp.ToString("#,###,###,###,###"))
                        End If
                        '単月０未満
                        ShiRetukeiShinkokuNofuDown = convertToDec(.Item("ShichosonShinkokuNofuDown"))
                        If ShiRetukeiShinkokuNofuDown < 0 Then
                            Report.Text("WA-C00C-000-SHI-KEI(0" & num & " 04)", "△" & (ShiRetukeiShinkokuNofuDown * -1).ToString("#,###,###,###,##0"))
                        Else
                            Report.Text("WA-C00C-000-SHI-KEI(0" & num & " 04)", ShiRetukeiShinkokuNofuDown.ToString("#,###,###,###,##0"))
                        End If
                        '見込み
                        ShiRetukeiMikomiNofu = convertToDec(.Item("ShichosonMikomiNofu"))
                        If ShiRetukeiMikomiNofu < 0 Then
                            Report.Text("WA-C00C-000-SHI-KEI(0" & num & " 05)", "△" & (ShiRetukeiMikomiNofu * -1).ToString("#,###,###,###,###"))
                        Else
                            Report.Text("WA-C00C-000-SHI-KEI(0" & num & " 05)", ShiRetukeiMikomiNofu.ToString("#,###,###,###,###"))
                        End If
                        '差引０以上
                        ShiRetukeiSashihikiNofuUp = convertToDec(.Item("ShichosonSashihikiNofuUp"))
                        If ShiRetukeiSashihikiNofuUp < 0 Then
                            Report.Text("WA-C00C-000-SHI-KEI(0" & num & " 06)", "△" & (ShiRetukeiSashihikiNofuUp * -1).ToString("#,###,###,###,###"))
                        Else
                            Report.Text("WA-C00C-000-SHI-KEI(0" & num & " 06)", ShiRetukeiSashihikiNofuUp.ToString("#,###,###,###,###"))
                        End If
                        '差引０未満
                        ShiRetukeiSashihikiNofuDown = convertToDec(.Item("ShichosonSashihikiNofuDown"))
                        If ShiRetukeiSashihikiNofuDown < 0 Then
                            Report.Text("WA-C00C-000-SHI-KEI(0" & num & " 07)", "△" & (ShiRetukeiSashihikiNofuDown * -1).ToString("#,###,###,###,##0"))
                        Else
                            Report.Text("WA-C00C-000-SHI-KEI(0" & num & " 07)", ShiRetukeiSashihikiNofuDown.ToString("#,###,###,###,##0"))
                        End If
                        '来期繰越額
                        ShiRetukeiRaikiyoteiNofu = convertToDec(.Item("ShichosonRaikiyoteiNofu"))
                        If ShiRetukeiRaikiyoteiNofu < 0 Then
                            Report.Text("WA-C00C-000-SHI-KEI(0" & num & " 08)", "△" & (ShiRetukeiRaikiyoteiNofu * -1).ToString("#,###,###,###,##0"))
                        Else
                            Report.Text("WA-C00C-000-SHI-KEI(0" & num & " 08)", ShiRetukeiRaikiyoteiNofu.ToString("#,###,###,###,##0"))
                        End If
                    End With
                    ' The slot number and the row index advance together, so slot n on page p
                    ' shows row (p - 1) * 8 + n - 1.
                    num = num + 1
                    StartPoint += 1
                Loop
            End If

        End Sub

        ''' <summary>
        ''' Page count: 0 when any of the four tables is missing, when the advisor info is empty,
        ''' or when the basic info is empty while both list tables have rows.
        ''' Otherwise it is the detail row count divided by 8, rounded up, with a minimum of 1. For
        ''' example, 0 rows gives 1 page, 8 gives 1, 9 gives 2 and 17 gives 3.
        ''' </summary>
        Public Shared Function GetMaxPage(ByVal data As DataSet) As Integer
            ' Or evaluates all four lookups; DataSet.Tables returns Nothing for an unknown name,
            ' so a missing table ends up here rather than throwing.
            If IsNothing(data.Tables("M_CmmKomonsakiInfo")) Or _
             IsNothing(data.Tables("M_HtsBasicInfo")) Or _
             IsNothing(data.Tables("M_HtsShityoList")) Or _
             IsNothing(data.Tables("M_HtsShityoListMeisai")) Then
                Return 0
            End If

            ' EditDataSet reads row 0 of the advisor info always, and of the basic info when both
            ' list tables have rows, so those cases yield no data page.
            If data.Tables("M_CmmKomonsakiInfo").Rows.Count < 1 Or _
               (data.Tables("M_HtsBasicInfo").Rows.Count < 1 And _
               data.Tables("M_HtsShityoList").Rows.Count > 0 And _
               data.Tables("M_HtsShityoListMeisai").Rows.Count > 0) Then
                Return 0
            End If
            ' The count covers the whole detail table, not just the rows that match the first list
            ' row's keys, which are the only rows EditDataSet prints.
            Dim cntMeisai As Integer = data.Tables("M_HtsShityoListMeisai").Rows.Count
            ' Integer division by truncation: 16 rows give 2, and 17 give 2 before the adjustment
            ' below.
            Dim maxPage As Integer = CInt(Fix(cntMeisai / 8))
            ' Adds a page for a partial final page, and the "< 8" test also makes 0 rows yield 1,
            ' so header-only output still gets a page.
            If cntMeisai Mod 8 <> 0 OrElse cntMeisai < 8 Then
                maxPage += 1
            End If

            Return maxPage

        End Function

        ''' <summary>
        ''' Turns a cell value into a Decimal for printing. DBNull becomes 0 and prints by the zero
        ''' rules of each column; any other value goes through CType, which throws
        ''' InvalidCastException if it cannot be converted.
        ''' </summary>
        Public Function convertToDec(ByVal mObj As Object) As Decimal

            If mObj Is System.DBNull.Value Then Return 0
            Return CType(mObj, Decimal)

        End Function

    End Class
End Namespace
