' Fills one fixed tax form from two data tables carried in the output info. OutputEdit opens the
' form chosen by the shared Etax flag, applies print layers and positions, then EditDataSet copies
' both tables into typed datasets and hands the summary row and the detail rows to two writers
' before the form is closed. Field names on the form are the contract: each value is written by
' name. Amounts are formatted to width 19 with one of two digit patterns, chosen by zero checks.
' The client's business-year start date is compared with a fixed cutoff, and that one test decides
' whether the carryover fields and the whole detail section are written.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
<ClassVersion("11.4.0")>
Public Class HtsB07x04Edit
    Inherits EditBase

#Region " Public Method "

    ''' <summary>
    ''' 出力編集
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="info"></param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' Tracks whether FormOpen succeeded, so the catch block closes the form only when it was
        ' actually opened. It is cleared right after the normal close.
        Dim isFormOpened As Boolean = False
        Try
            If ReportCommonInfo.Instance.Etax Then
                report.FormOpen("CORET740", False)
            Else
                report.FormOpen("CORHT740", False)
            End If
            isFormOpened = True
            ' Only the Normal print kind turns on layers A, B and C. NormalSignBlank and any other
            ' value leave the layer settings as the form opened them.
            Select Case ReportCommonInfo.Instance.PrintSyurui
                Case PrintSyurui.NormalSignBlank
                    'なにもしない
                Case PrintSyurui.Normal
                    report.LayerSet("A,B,C")
            End Select

            '位置の設定(印刷オプション設定)
            PositionSetting(report, info)

            ' Positioning runs before any text is written, and all writing happens between
            ' FormOpen and FormClose.
            Call EditDataSet(report, info)
            'レポートクローズ
            report.FormClose()
            isFormOpened = False
        Catch ex As Exception
            If isFormOpened = True Then
                report.FormClose()
            End If
            Throw ex
        End Try
    End Sub

#End Region

#Region " Private Method "

    ''' <summary>
    ''' データセット編集
    ''' </summary>
    ''' <param name="report">帳票オブジェクト</param>
    ''' <param name="info">出力情報（データソースを含む）</param>
    ''' <remarks></remarks>
    Private Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        Dim b07x04 As New HtsB07x04Data
        Dim b07x04Meisai As New HtsB07x04MeisaiData

        ' Tables are looked up by name in info.Data. The data source must carry tables named
        ' M_HtsB07x04 and M_HtsB07x04Meisai whose columns match the typed datasets for Merge to
        ' fill them.
        b07x04.Merge(info.Data.Tables("M_HtsB07x04"))
        b07x04Meisai.Merge(info.Data.Tables("M_HtsB07x04Meisai"))

        ' The period dates and client name come from UserContext.Komonsaki rather than from the
        ' data tables, so they follow the client context current at print time.
        report.Text("FromJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, True, False))        '事業年度From - 自
        report.Text("ToJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, True, False))            '事業年度To - 至
        report.Text("KomonsakiName", UserContext.Komonsaki.Name)                                                    '顧問先名称

        ' The summary section is written before the detail rows. Both datasets are disposed only
        ' after both writers return.
        Call EditDataSetB07x04(report, b07x04)
        Call EditDataSetB07x04Meisai(report, b07x04Meisai)                                                          '履歴

        b07x04.Dispose()
        b07x04Meisai.Dispose()
    End Sub

    ''' <summary>
    ''' データセット編集
    ''' </summary>
    ''' <param name="report">帳票オブジェクト</param>
    ''' <remarks></remarks>
    Private Sub EditDataSetB07x04(ByVal report As EngineBase, ByVal b07x04 As HtsB07x04Data)
        ' Only the first summary row is used, so the table must hold at least one row or the
        ' indexer fails; further rows are ignored. The N-prefixed members are what get formatted,
        ' while the unprefixed members are what the conditions below compare.
        Dim b07x04Row As HtsB07x04Data.M_HtsB07x04Row = b07x04.M_HtsB07x04(0)

        ' Every amount uses width 19 and the same flag. In .NET custom numeric formatting the
        ' all-# pattern renders a zero as blank, while a pattern ending in 0 renders it as 0.
        report.Text("SaimuMenjoGaku", HtsReportCommon.NRSetFormat(b07x04Row.NSaimuMenjoGaku, "#,###,###,###,###", 19, True))        '条項 第２号 - 第６号
        report.Text("ShizaiTeikyoGaku", HtsReportCommon.NRSetFormat(b07x04Row.NShizaiTeikyoGaku, "#,###,###,###,###", 19, True))    '条項 第７号
        report.Text("ShizaiTeikyoOtherGaku", HtsReportCommon.NRSetFormat(b07x04Row.NShizaiTeikyoOtherGaku, "#,###,###,###,###", 19, True))    '条項 第８号 - 第２１号
        report.Text("RiekiTotal", HtsReportCommon.NRSetFormat(b07x04Row.NRiekiTotal, "#,###,###,###,###", 19, True))               '差引計
        report.Text("KurikoshiKessonGaku", HtsReportCommon.NRSetFormat(b07x04Row.NKurikoshiKessonGaku, "#,###,###,###,###", 19, True))                     '繰越欠損金額 前事業年度分
        report.Text("ShihonTotal", HtsReportCommon.NRSetFormat(b07x04Row.NShihonTotal, "#,###,###,###,###", 19, True))            '資本金等の額計
        report.Text("KessonGaku", HtsReportCommon.NRSetFormat(b07x04Row.NKessonGaku, "#,###,###,###,###", 19, True))              '欠損金額 繰越控除対象欠損金額
        ' These six strike lines for the deficit fields are always shown, unlike the
        ' current-deduction lines below, which follow a flag.
        report.Visible("KessonGakuDelLine-O1", True)                                                                        '欠損金額 繰越控除対象欠損金額 罫線表示
        report.Visible("KessonGakuDelLine-U1", True)
        report.Visible("KessonGakuDelLine-O2", True)
        report.Visible("KessonGakuDelLine-U2", True)
        report.Visible("KessonGakuDelLine-O3", True)
        report.Visible("KessonGakuDelLine-U3", True)
        report.Text("SashihikiKessonGaku", HtsReportCommon.NRSetFormat(b07x04Row.NSashihikiKessonGaku, "#,###,###,###,###", 19, True))          '差引繰越控除対象欠損金額
        report.Text("ShotokuSashihikiTotal", HtsReportCommon.NRSetFormat(b07x04Row.NShotokuSashihikiTotal, "#,###,###,###,###", 19, True))      '所得金額又は欠損金額 差引計

        ' When the three debt-waiver and asset-provision amounts are all zero, the deduction total
        ' keeps the blank-zero pattern. If any of them is nonzero, e.g. ShizaiTeikyoGaku = 500000,
        ' the pattern ending in 0 is used, so a zero deduction prints as 0.
        If b07x04Row.SaimuMenjoGaku = 0 AndAlso b07x04Row.ShizaiTeikyoGaku = 0 AndAlso b07x04Row.ShizaiTeikyoOtherGaku = 0 Then
            report.Text("TokiKojoGaku", HtsReportCommon.NRSetFormat(b07x04Row.NTokiKojoGaku, "#,###,###,###,###", 19, True))        '当期控除額 控除額計
        Else
            report.Text("TokiKojoGaku", HtsReportCommon.NRSetFormat(b07x04Row.NTokiKojoGaku, "#,###,###,###,##0", 19, True))        '当期控除額 控除額計
        End If

        ' The flag sets both lines together and hides them explicitly when False rather than
        ' relying on the form's default.
        If b07x04Row.TokiKojoGakuDelLineKbn = True Then                                                                     '当期控除額 罫線区分 True:表示、False:非表示
            report.Visible("TokiKojoGakuDelLine-O", True)                                                                   '当期控除額 罫線表示
            report.Visible("TokiKojoGakuDelLine-U", True)
        Else
            report.Visible("TokiKojoGakuDelLine-O", False)                                                                  '当期控除額 罫線非表示
            report.Visible("TokiKojoGakuDelLine-U", False)
        End If

        ' For a business year starting before the cutoff, none of the fields in this block are
        ' written. The detail writer skips all of its rows under the same test.
        If DateValue("2012/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then     '事業年度 開始日が 2012/04/01以降の場合
            report.Text("ChoseimaeKessonYokukiKurikoshi", HtsReportCommon.NRSetFormat(b07x04Row.NChoseimaeKessonYokukiKurikoshi, "#,###,###,###,##0", 19, True))  '調整前欠損翌期繰越額 ４－４のＣ欄へ
            report.Text("KessonJogaiGaku", HtsReportCommon.NRSetFormat(b07x04Row.NKessonJogaiGaku, "#,###,###,###,##0", 19, True))                                '欠損金額又は災害損失金の損金算入額 計
            ' Unlike the two fields above, this total uses the blank-zero pattern, so a zero total
            ' leaves the field empty.
            report.Text("ChoseimaeKessonYokukiKurikoshiTotal", HtsReportCommon.NRSetFormat(b07x04Row.NChoseimaeKessonYokukiKurikoshiTotal, "#,###,###,###,###", 19, True))                    '調整前欠損翌期繰越額 合計
            '調整前欠損翌期繰越額が0以外のとき、欠損金額又は災害損失金の損金算入額 計>0、 その他のとき、欠損金額又は災害損失金の損金算入額 計=0
            If b07x04Row.ChoseimaeKessonYokukiKurikoshiTotal <> 0 Then
                report.Text("KessonJogaiGakuTotal", HtsReportCommon.NRSetFormat(b07x04Row.NKessonJogaiGakuTotal, "#,###,###,###,##0", 19, True))                      '欠損金額又は災害損失金の損金算入額 合計
                report.Text("SashihikKessonYokukiKurikoshiTotal", HtsReportCommon.NRSetFormat(b07x04Row.NSashihikKessonYokukiKurikoshiTotal, "#,###,###,###,##0", 19, True))      '差引翌期繰越欠損金額又は災害損失金の額 合計
            Else
                report.Text("KessonJogaiGakuTotal", HtsReportCommon.NRSetFormat(b07x04Row.NKessonJogaiGakuTotal, "#,###,###,###,###", 19, True))                      '欠損金額又は災害損失金の損金算入額 合計
                report.Text("SashihikKessonYokukiKurikoshiTotal", HtsReportCommon.NRSetFormat(b07x04Row.NSashihikKessonYokukiKurikoshiTotal, "#,###,###,###,###", 19, True))      '差引翌期繰越欠損金額又は災害損失金の額 合計
            End If
        End If

        ' These strike lines for both breakdown tables are set visible unconditionally on every
        ' output.
        report.Visible("DelLineTsusanHojin1-O1", True)                                  '各事業年度の所得金額又は欠損金額の内訳 第１表 罫線表示
        report.Visible("DelLineTsusanHojin1-U1", True)
        report.Visible("DelLineTsusanHojin1-O2", True)
        report.Visible("DelLineTsusanHojin1-U2", True)
        report.Visible("DelLineTsusanHojin2-O", True)                                   '各事業年度の所得金額又は欠損金額の内訳 第2表（全止）罫線常に表示
        report.Visible("DelLineTsusanHojin2-U", True)

        ' Only when Etax is set is a fixed literal written into DEN-TEKIYONENDO; the paper form
        ' leaves that field untouched.
        If ReportCommonInfo.Instance.Etax = True Then
            report.Text("DEN-TEKIYONENDO", "令七・四・一")
        End If

        b07x04Row = Nothing
    End Sub


    ''' <summary>
    ''' データセット編集
    ''' </summary>
    ''' <param name="report">帳票オブジェクト</param>
    ''' <remarks></remarks>
    Private Sub EditDataSetB07x04Meisai(ByVal report As EngineBase, ByVal b07x04Meisai As HtsB07x04MeisaiData)
        ' The slot counter starts at 1 and is formatted "00", so the first row fills fields ending
        ' in (01) and the third row fills fields ending in (03). It advances once per row even
        ' when dates are missing, which keeps every column of a row in the same slot.
        Dim i As Integer = 1
        If DateValue("2012/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then     '事業年度 開始日が 2012/04/01以降の場合
            ' Rows are written in table order, so the row order in M_HtsB07x04Meisai decides which
            ' slot each business year lands in.
            For Each row As HtsB07x04MeisaiData.M_HtsB07x04MeisaiRow In b07x04Meisai.M_HtsB07x04Meisai.Rows
                '事業年度　自
                If Not DBNull.Value Is row.NJigyoNendoDateFrom Then
                    report.Text(String.Format("JigyoNendoDateFrom-Year({0})", i.ToString("00")), HtsReportCommon.CreateDateStringYmd(row.NJigyoNendoDateFrom, "gy"))
                    report.Text(String.Format("JigyoNendoDateFrom-Month({0})", i.ToString("00")), HtsReportCommon.CreateDateStringYmd(row.NJigyoNendoDateFrom, "m"))
                    report.Text(String.Format("JigyoNendoDateFrom-Day({0})", i.ToString("00")), HtsReportCommon.CreateDateStringYmd(row.NJigyoNendoDateFrom, "d"))
                End If

                '事業年度　至
                If Not DBNull.Value Is row.NJigyoNendoDateTo Then
                    report.Text(String.Format("JigyoNendoDateTo-Year({0})", i.ToString("00")), HtsReportCommon.CreateDateStringYmd(row.NJigyoNendoDateTo, "gy"))
                    report.Text(String.Format("JigyoNendoDateTo-Month({0})", i.ToString("00")), HtsReportCommon.CreateDateStringYmd(row.NJigyoNendoDateTo, "m"))
                    report.Text(String.Format("JigyoNendoDateTo-Day({0})", i.ToString("00")), HtsReportCommon.CreateDateStringYmd(row.NJigyoNendoDateTo, "d"))
                End If

                '調整前欠損翌期繰越額 ４－４のＣ欄へ
                report.Text(String.Format("ChoseimaeKessonYokukiKurikoshi({0})", i.ToString("00")), HtsReportCommon.NRSetFormat(row.NChoseimaeKessonYokukiKurikoshi, "#,###,###,###,###", 19, True))
                ' For each row, a zero carryover keeps the deduction and remaining-balance fields
                ' on the blank-zero pattern. A nonzero carryover such as 300000 switches both to
                ' the pattern that prints a zero as 0. The carryover field itself is always blank
                ' when zero.
                If row.ChoseimaeKessonYokukiKurikoshi = 0 Then
                    report.Text(String.Format("KessonJogaiGaku({0})", i.ToString("00")), HtsReportCommon.NRSetFormat(row.NKessonJogaiGaku, "#,###,###,###,###", 19, True))                                ' 欠損金額又は災害損失金の損金算入額
                    report.Text(String.Format("SashihikKessonYokukiKurikoshi({0})", i.ToString("00")), HtsReportCommon.NRSetFormat(row.NSashihikKessonYokukiKurikoshi, "#,###,###,###,###", 19, True))  '差引翌期繰越欠損金額又は災害損失金の額
                Else
                    report.Text(String.Format("KessonJogaiGaku({0})", i.ToString("00")), HtsReportCommon.NRSetFormat(row.NKessonJogaiGaku, "#,###,###,###,##0", 19, True))                                ' 欠損金額又は災害損失金の損金算入額
                    report.Text(String.Format("SashihikKessonYokukiKurikoshi({0})", i.ToString("00")), HtsReportCommon.NRSetFormat(row.NSashihikKessonYokukiKurikoshi, "#,###,###,###,##0", 19, True))  '差引翌期繰越欠損金額又は災害損失金の額
                End If

                i = i + 1
            Next
        End If
    End Sub

#End Region

End Class
End Namespace
