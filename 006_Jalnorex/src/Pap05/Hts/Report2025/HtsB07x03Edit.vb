' Fills a tax form report from dataset tables. OutputEdit opens one of two form layouts depending
' on the e-Tax flag, sets layers and positions, then calls EditDataSet, and closes the form in a
' Finally block. EditDataSet merges four tables from the output info into typed datasets and seeds
' each of the three header tables with one row for the current office and client when it is empty.
' It then passes them to EditDataSetB07x03 for the header amounts and to EditDataSetB07x03Meisai
' for the detail rows. Both editors compare the client's fiscal-year start with the same
' transition date, which decides which cells are written and which DelLine marks are visible.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
    <Global.Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("1.6.5")> _
    Public Class HtsB07x03Edit
        Inherits EditBase

#Region "定数"
        Const ClassName As String = "HtsB07x03Edit"
#End Region

#Region "OutputInfoItem（帳票出力情報）を編集する"
        ''' <summary>OutputInfoItem（帳票出力情報）を編集する
        ''' </summary>
        ''' <param name="Report">レポートオブジェクト</param>
        ''' <param name="info">出力情報アクセサ</param>
        ''' <remarks>データセットを編集する</remarks>
        Public Sub EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
            Dim common As New CmmKomonsakiInfoData()
            Dim htsBasic As New HtsBasicInfoData()
            Dim b07x03 As New HtsB07x03Data()
            Dim b07x03Meisai As New HtsB07x03MeisaiData()

            ' Merge pulls in the rows of each named table from info.Data, so the typed M_ tables
            ' hold whatever rows the output info carried, possibly none.
            common.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            htsBasic.Merge(info.Data.Tables("M_HtsBasicInfo"))
            b07x03.Merge(info.Data.Tables("M_HtsB07x03"))
            b07x03Meisai.Merge(info.Data.Tables("M_HtsB07x03Meisai"))


            '空データの場合テーブルに初期データを1行入れる
            If 0 = common.M_CmmKomonsakiInfo.Count Then
                Dim cmmKomonsakiInfoRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
                cmmKomonsakiInfoRow = common.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow()
                cmmKomonsakiInfoRow.JimushoID = UserContext.JimushoID
                cmmKomonsakiInfoRow.NaibuID = UserContext.Komonsaki.NaibuID
                common.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(cmmKomonsakiInfoRow)
            End If
            If 0 = htsBasic.M_HtsBasicInfo.Count Then
                Dim htsBasicInfoRow As HtsBasicInfoData.M_HtsBasicInfoRow
                htsBasicInfoRow = htsBasic.M_HtsBasicInfo.NewM_HtsBasicInfoRow()
                htsBasicInfoRow.JimushoID = UserContext.JimushoID
                htsBasicInfoRow.NaibuID = UserContext.Komonsaki.NaibuID
                htsBasic.M_HtsBasicInfo.AddM_HtsBasicInfoRow(htsBasicInfoRow)
            End If
            ' The seeded row guarantees that EditDataSetB07x03 can read index 0 of M_HtsB07x03
            ' without an index error; the detail table gets no seeded row, so an empty detail
            ' table just prints no lines.
            If 0 = b07x03.M_HtsB07x03.Count Then
                Dim newRowB07x03 As HtsB07x03Data.M_HtsB07x03Row
                newRowB07x03 = b07x03.M_HtsB07x03.NewM_HtsB07x03Row()
                newRowB07x03.JimushoID = UserContext.JimushoID
                newRowB07x03.NaibuID = UserContext.Komonsaki.NaibuID
                b07x03.M_HtsB07x03.AddM_HtsB07x03Row(newRowB07x03)
            End If

            ' The header editor runs before the detail editor, and both only read from the
            ' datasets.
            EditDataSetB07x03(Report, common, b07x03, htsBasic)
            EditDataSetB07x03Meisai(Report, b07x03Meisai)

            ' Disposal waits until both editors have returned, since each reads rows from these
            ' datasets.
            common.Dispose()
            htsBasic.Dispose()
            b07x03.Dispose()
            b07x03Meisai.Dispose()
        End Sub

        ''' <summary>OutputInfoItem（帳票出力情報）B07x03を編集する
        ''' </summary>
        ''' <param name="report">レポートオブジェクト</param>
        ''' <param name="common">共通事項</param>
        ''' <param name="b07x03">B07x03データ</param>
        ''' <param name="htsBasic">法人基本事項</param>
        ''' <remarks>データセットを編集する</remarks>
        Private Sub EditDataSetB07x03(ByVal report As EngineBase _
                         , ByVal common As CmmKomonsakiInfoData _
                         , ByVal b07x03 As HtsB07x03Data _
                         , ByVal htsBasic As HtsBasicInfoData)
            ' Every Text and Visible call in this block addresses a named field of the form opened
            ' in OutputEdit, so this method must run between FormOpen and FormClose.
            With report
                'サイトデータから取得する項目
                '事業年度(自)
                .Text("WR-B000-000-ZGYO-ZI", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))
                '事業年度(至)
                .Text("WR-B000-000-ZGYO-IT", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))
                '法人名
                .Text("WA-B000-000-H-MEI", UserContext.Komonsaki.Name)

                'データセットから取得する項目
                Dim transitionDate As Date = DateValue("2012/04/01")
                Dim isBefore2012 As Boolean
                Dim sotoRiekiKingaku As Decimal

                ' isBefore2012 is True only when the fiscal year starts strictly before the
                ' transition date; a year starting exactly on it counts as not before, which
                ' matches the >= test in the detail editor.
                If transitionDate > UserContext.Komonsaki.FromJigyoNendo Then
                    isBefore2012 = True
                Else
                    isBefore2012 = False
                End If

                ' Only the first row is read; further rows in M_HtsB07x03 are ignored.
                Dim b07x03Record As HtsB07x03Data.M_HtsB07x03Row = b07x03.M_HtsB07x03(0)
                '区分
                Select Case b07x03Record.SelectKbn
                    ' Case "0" writes the Kosei group, fields 01 to 11. A SelectKbn other than "0"
                    ' or "1" writes no amounts here but still runs the visibility settings and
                    ' totals below.
                    Case "0"
                        '債務免除額
                        .Text("WA-B070-020-01", HtsReportCommon.NRSetFormat(b07x03Record.NKoseiSaimuMenjoGaku, "#,###,###,###,###", 19, True))
                        ' sotoRiekiKingaku sums the five entered amounts from the plain
                        ' properties, while the cells print the N-prefixed ones. For example, 100
                        ' debt relief + 0 + 0 + 50 gain + 0 loss gives 150.
                        sotoRiekiKingaku = b07x03Record.KoseiSaimuMenjoGaku
                        '私財提供額
                        .Text("WA-B070-020-02", HtsReportCommon.NRSetFormat(b07x03Record.NKoseiShizaiTeikyoGaku, "#,###,###,###,###", 19, True))
                        sotoRiekiKingaku = sotoRiekiKingaku + b07x03Record.KoseiShizaiTeikyoGaku
                        '私財提供額（その他）
                        .Text("WA-B070-020-03", HtsReportCommon.NRSetFormat(b07x03Record.NKoseiShizaiTeikyoOtherGaku, "#,###,###,###,###", 19, True))
                        sotoRiekiKingaku = sotoRiekiKingaku + b07x03Record.KoseiShizaiTeikyoOtherGaku
                        '評価益
                        .Text("WA-B070-020-04", HtsReportCommon.NRSetFormat(b07x03Record.NKoseiShisanHyokaEkiGaku, "#,###,###,###,###", 19, True))
                        sotoRiekiKingaku = sotoRiekiKingaku + b07x03Record.KoseiShisanHyokaEkiGaku
                        '評価損
                        .Text("WA-B070-020-05", HtsReportCommon.NRSetFormat(b07x03Record.NKoseiShisanHyokaSonGaku, "#,###,###,###,###", 19, True))
                        sotoRiekiKingaku = sotoRiekiKingaku + b07x03Record.KoseiShisanHyokaSonGaku
                        ' Field 06 alone in this group uses a mask ending in 0 and False as the
                        ' last argument, unlike its neighbours.
                        .Text("WA-B070-020-06", HtsReportCommon.NRSetFormat(b07x03Record.NKoseiJunHyokaEkiGaku, "#,###,###,###,##0", 19, False))
                        .Text("WA-B070-020-07", HtsReportCommon.NRSetFormat(b07x03Record.NKoseiRiekiTotal, "#,###,###,###,###", 19, True))
                        .Text("WA-B070-020-08", HtsReportCommon.NRSetFormat(b07x03Record.NKoseiKurikoshiKessonGaku, "#,###,###,###,###", 19, True))
                        .Text("WA-B070-020-09", HtsReportCommon.NRSetFormat(b07x03Record.NKoseiKessonGaku, "#,###,###,###,###", 19, True))
                        .Text("WA-B070-020-10", HtsReportCommon.NRSetFormat(b07x03Record.NKoseiSashihikiKessonGaku, "#,###,###,###,###", 19, True))

                        ' A nonzero sum selects the mask ending in 0 for the deduction cell, and a
                        ' zero sum selects the all-# mask. The sum of 150 above takes the first
                        ' branch, while amounts that cancel to 0 take the else branch.
                        If 0 <> sotoRiekiKingaku Then
                            .Text("WA-B070-020-11", HtsReportCommon.NRSetFormat(b07x03Record.NKoseiTokiKojoGaku, "#,###,###,###,##0", 19, True))
                        Else
                            .Text("WA-B070-020-11", HtsReportCommon.NRSetFormat(b07x03Record.NKoseiTokiKojoGaku, "#,###,###,###,###", 19, True))
                        End If

                        ' The exclusion amount is written only when the year is not before the
                        ' transition date; otherwise the cell is left as the form has it.
                        If Not isBefore2012 Then
                            .Text("KoseiKessonJogaiGaku", HtsReportCommon.NRSetFormat(b07x03Record.NKoseiKessonJogaiGaku, "#,###,###,###,##0", 19, True))
                        End If

                    ' Case "1" mirrors case "0" for the Saisei group, fields 12 to 22, with one
                    ' extra total in field 21 that has no Kosei counterpart.
                    Case "1"
                        '債務免除額
                        .Text("WA-B070-020-12", HtsReportCommon.NRSetFormat(b07x03Record.NSaiseiSaimuMenjoGaku, "#,###,###,###,###", 19, True))
                        sotoRiekiKingaku = b07x03Record.SaiseiSaimuMenjoGaku

                        '私財提供額
                        .Text("WA-B070-020-13", HtsReportCommon.NRSetFormat(b07x03Record.NSaiseiShizaiTeikyoGaku, "#,###,###,###,###", 19, True))
                        sotoRiekiKingaku = sotoRiekiKingaku + b07x03Record.SaiseiShizaiTeikyoGaku

                        '私財提供額（その他）
                        .Text("WA-B070-020-14", HtsReportCommon.NRSetFormat(b07x03Record.NSaiseiShizaiTeikyoOtherGaku, "#,###,###,###,###", 19, True))
                        sotoRiekiKingaku = sotoRiekiKingaku + b07x03Record.SaiseiShizaiTeikyoOtherGaku

                        '評価益
                        .Text("WA-B070-020-15", HtsReportCommon.NRSetFormat(b07x03Record.NSaiseiShisanHyokaEkiGaku, "#,###,###,###,###", 19, True))
                        sotoRiekiKingaku = sotoRiekiKingaku + b07x03Record.SaiseiShisanHyokaEkiGaku

                        '評価損
                        .Text("WA-B070-020-16", HtsReportCommon.NRSetFormat(b07x03Record.NSaiseiShisanHyokaSonGaku, "#,###,###,###,###", 19, True))
                        ' Field 17 is written before the loss amount is added to sotoRiekiKingaku;
                        ' this order does not change the sum, which is read only at the test
                        ' below.
                        .Text("WA-B070-020-17", HtsReportCommon.NRSetFormat(b07x03Record.NSaiseiRiekiTotal, "#,###,###,###,##0", 19, False))
                        sotoRiekiKingaku = sotoRiekiKingaku + b07x03Record.SaiseiShisanHyokaSonGaku

                        .Text("WA-B070-020-18", HtsReportCommon.NRSetFormat(b07x03Record.NSaiseiKurikoshiKessonGaku, "#,###,###,###,###", 19, True))
                        .Text("WA-B070-020-19", HtsReportCommon.NRSetFormat(b07x03Record.NSaiseiKessonGaku, "#,###,###,###,###", 19, True))
                        .Text("WA-B070-020-20", HtsReportCommon.NRSetFormat(b07x03Record.NSaiseiSashihikiKessonGaku, "#,###,###,###,###", 19, True))
                        .Text("WA-B070-020-21", HtsReportCommon.NRSetFormat(b07x03Record.NSaiseiShotokuSashihikiTotal, "#,###,###,###,###", 19, True))
                        ' Same mask choice as in case "0": a nonzero sum of the five Saisei
                        ' amounts picks the mask ending in 0.
                        If 0 <> sotoRiekiKingaku Then
                            .Text("WA-B070-020-22", HtsReportCommon.NRSetFormat(b07x03Record.NSaiseiTokiKojoGaku, "#,###,###,###,##0", 19, True))
                        Else
                            .Text("WA-B070-020-22", HtsReportCommon.NRSetFormat(b07x03Record.NSaiseiTokiKojoGaku, "#,###,###,###,###", 19, True))
                        End If
                        If Not isBefore2012 Then
                            .Text("SaiseiKessonJogaiGaku", HtsReportCommon.NRSetFormat(b07x03Record.NSaiseiKessonJogaiGaku, "#,###,###,###,##0", 19, True))
                        End If
                End Select

                ' Each DelLine mark has an -O and an -U part that are set together. Left marks
                ' show for years before the transition date and right marks from that date on, so
                ' exactly one side of each pair is visible.
                .Visible("KoseiKessonGakuDelLineLeft-O", isBefore2012)
                .Visible("KoseiKessonGakuDelLineLeft-U", isBefore2012)
                .Visible("KoseiKessonGakuDelLineRight-O", Not isBefore2012)
                .Visible("KoseiKessonGakuDelLineRight-U", Not isBefore2012)

                .Visible("KoseiTokiKojoGakuDelLineLeft-O", isBefore2012)
                .Visible("KoseiTokiKojoGakuDelLineLeft-U", isBefore2012)
                ' Center marks are set visible whichever period applies, as are the
                ' DelLineTsusanHojin marks below.
                .Visible("KoseiTokiKojoGakuDelLineCenter-O", True)
                .Visible("KoseiTokiKojoGakuDelLineCenter-U", True)
                .Visible("KoseiTokiKojoGakuDelLineRight-O", Not isBefore2012)
                .Visible("KoseiTokiKojoGakuDelLineRight-U", Not isBefore2012)

                .Visible("SaiseiKessonGakuDelLineLeft-O", isBefore2012)
                .Visible("SaiseiKessonGakuDelLineLeft-U", isBefore2012)
                .Visible("SaiseiKessonGakuDelLineRight-O", Not isBefore2012)
                .Visible("SaiseiKessonGakuDelLineRight-U", Not isBefore2012)

                .Visible("SaiseiTokiKojoGakuDelLineLeft-O", isBefore2012)
                .Visible("SaiseiTokiKojoGakuDelLineLeft-U", isBefore2012)
                .Visible("SaiseiTokiKojoGakuDelLineCenter-O", True)
                .Visible("SaiseiTokiKojoGakuDelLineCenter-U", True)
                .Visible("SaiseiTokiKojoGakuDelLineRight-O", Not isBefore2012)
                .Visible("SaiseiTokiKojoGakuDelLineRight-U", Not isBefore2012)

                .Visible("DelLineTsusanHojin-O", True)
                .Visible("DelLineTsusanHojin-U", True)

                ' The three totals are written only from the transition date on. The masks for the
                ' two dependent totals follow whether ChoseimaeKojoMisaiKessonGakuTotal is
                ' nonzero, in the same way as the per-row test in the detail editor.
                If Not isBefore2012 Then
                    .Text("ChoseimaeKojoMisaiKessonGakuTotal", HtsReportCommon.NRSetFormat(b07x03Record.NChoseimaeKojoMisaiKessonGakuTotal, "#,###,###,###,###", 19, True))
                    If 0 <> b07x03Record.ChoseimaeKojoMisaiKessonGakuTotal Then
                        .Text("KessonJogaiGakuTotal", HtsReportCommon.NRSetFormat(b07x03Record.NKessonJogaiGakuTotal, "#,###,###,###,##0", 19, True))
                        .Text("SashihikiKojoMisaiKessonGakuTotal", HtsReportCommon.NRSetFormat(b07x03Record.NSashihikiKojoMisaiKessonGakuTotal, "#,###,###,###,##0", 19, True))
                    Else
                        .Text("KessonJogaiGakuTotal", HtsReportCommon.NRSetFormat(b07x03Record.NKessonJogaiGakuTotal, "#,###,###,###,###", 19, True))
                        .Text("SashihikiKojoMisaiKessonGakuTotal", HtsReportCommon.NRSetFormat(b07x03Record.NSashihikiKojoMisaiKessonGakuTotal, "#,###,###,###,###", 19, True))
                    End If
                End If
                ' Clearing the local only drops this reference; the row stays in b07x03 until
                ' EditDataSet disposes the dataset.
                b07x03Record = Nothing
                'e-Tax用対応
                If ReportCommonInfo.Instance.Etax Then
                    .Text("DEN-TEKIYONENDO", "令七・四・一")
                End If
            End With
        End Sub

#End Region

#Region "OutputInfoItem（帳票出力情報）を編集する"
        ''' <summary>OutputInfoItem（帳票出力情報）を編集する
        ''' </summary>
        ''' <param name="Report">レポートオブジェクト</param>
        ''' <param name="info">出力情報アクセサ</param>
        ''' <remarks>データセットを編集する</remarks>
        Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
            ' FormOpen is called before the Try so that FormClose in Finally runs only for a form
            ' that was opened; the e-Tax flag chooses which of the two layouts is loaded.
            If ReportCommonInfo.Instance.Etax Then
                Report.FormOpen("CORET730", False)
            Else
                Report.FormOpen("CORHT730", False)
            End If
            Try
                ' 出力種類に応じて、レイヤの設定を行います。
                Select Case ReportCommonInfo.Instance.PrintSyurui
                    Case Framework.Report.Engine.PrintSyurui.OCR
                        ' レイヤ切り替えなし
                    Case Framework.Report.Engine.PrintSyurui.B
                        Report.LayerSet("A,B,C")
                End Select

                ' Layers are set first, then positioning, then the data is written into the
                ' fields.
                PositionSetting(Report, info)
                EditDataSet(Report, info)
            Finally
                ' The form is closed even when positioning or editing throws.
                Report.FormClose()
            End Try
        End Sub

#End Region

#Region "OutputInfoItem（帳票出力情報）B07x03明細を編集する"
        ''' <summary>OutputInfoItem（帳票出力情報）B07x03明細を編集する
        ''' </summary>
        ''' <param name="report">レポートオブジェクト</param>
        ''' <param name="b07x03Meisai">B07x03明細データ</param>
        ''' <remarks>データセットを編集する</remarks>
        Private Sub EditDataSetB07x03Meisai(ByVal report As EngineBase _
                         , ByVal b07x03Meisai As HtsB07x03MeisaiData)
            'カウンタ
            Dim cntr As Integer = 1
            Dim transitionDate As Date = DateValue("2012/04/01")
            ' Detail rows are printed only when the fiscal year starts on or after the transition
            ' date, which is the complement of isBefore2012 in the header editor.
            If UserContext.Komonsaki.FromJigyoNendo >= transitionDate Then

                ' Rows are numbered in table order from 1, and cntr.ToString("00") builds suffixes
                ' such as (01) and (02), so the third row writes KessonJogaiGaku(03). No upper
                ' limit is applied to the row count here.
                For Each b07x03MeisaiRecord As HtsB07x03MeisaiData.M_HtsB07x03MeisaiRow In b07x03Meisai.M_HtsB07x03Meisai.Rows
                    With report
                        '事業年度の期間（自）
                        If Not b07x03MeisaiRecord.IsJigyoNendoDateFromNull() Then
                            .Text(String.Format("JigyoNendoDateFrom-Year({0})", cntr.ToString("00")), HtsReportCommon.CreateDateStringYmd(b07x03MeisaiRecord.NJigyoNendoDateFrom, "gy"))
                            .Text(String.Format("JigyoNendoDateFrom-Month({0})", cntr.ToString("00")), HtsReportCommon.CreateDateStringYmd(b07x03MeisaiRecord.NJigyoNendoDateFrom, "m"))
                            .Text(String.Format("JigyoNendoDateFrom-Day({0})", cntr.ToString("00")), HtsReportCommon.CreateDateStringYmd(b07x03MeisaiRecord.NJigyoNendoDateFrom, "d"))
                        End If
                        '事業年度の期間（至）
                        If Not b07x03MeisaiRecord.IsJigyoNendoDateToNull() Then
                            .Text(String.Format("JigyoNendoDateTo-Year({0})", cntr.ToString("00")), HtsReportCommon.CreateDateStringYmd(b07x03MeisaiRecord.NJigyoNendoDateTo, "gy"))
                            .Text(String.Format("JigyoNendoDateTo-Month({0})", cntr.ToString("00")), HtsReportCommon.CreateDateStringYmd(b07x03MeisaiRecord.NJigyoNendoDateTo, "m"))
                            .Text(String.Format("JigyoNendoDateTo-Day({0})", cntr.ToString("00")), HtsReportCommon.CreateDateStringYmd(b07x03MeisaiRecord.NJigyoNendoDateTo, "d"))
                        End If
                        .Text(String.Format("ChoseimaeKojoMisaiKessonGaku({0})", cntr.ToString("00")), HtsReportCommon.NRSetFormat(b07x03MeisaiRecord.NChoseimaeKojoMisaiKessonGaku, "#,###,###,###,###", 19, True))
                        ' A zero pre-adjustment amount picks the all-# masks for the two dependent
                        ' cells, and a nonzero amount picks the masks ending in 0. This mirrors
                        ' the header totals test, with the branches in reverse order.
                        If b07x03MeisaiRecord.ChoseimaeKojoMisaiKessonGaku = 0 Then
                            .Text(String.Format("KessonJogaiGaku({0})", cntr.ToString("00")), HtsReportCommon.NRSetFormat(b07x03MeisaiRecord.NKessonJogaiGaku, "#,###,###,###,###", 19, True))
                            .Text(String.Format("SashihikiKojoMisaiKessonGaku({0})", cntr.ToString("00")), HtsReportCommon.NRSetFormat(b07x03MeisaiRecord.NSashihikiKojoMisaiKessonGaku, "#,###,###,###,###", 19, True))
                        Else
                            .Text(String.Format("KessonJogaiGaku({0})", cntr.ToString("00")), HtsReportCommon.NRSetFormat(b07x03MeisaiRecord.NKessonJogaiGaku, "#,###,###,###,##0", 19, True))
                            .Text(String.Format("SashihikiKojoMisaiKessonGaku({0})", cntr.ToString("00")), HtsReportCommon.NRSetFormat(b07x03MeisaiRecord.NSashihikiKojoMisaiKessonGaku, "#,###,###,###,##0", 19, True))
                        End If
                    End With
                    ' The counter advances once per row even when date cells are skipped, so the
                    ' suffix always matches the row position.
                    cntr = cntr + 1
                Next
            End If

        End Sub

#End Region


    End Class
End Namespace
