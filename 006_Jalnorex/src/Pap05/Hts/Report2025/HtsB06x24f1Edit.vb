' Fills the report form "CORHT06x24f1" from the tables carried in an OutputInfoItem. OutputEdit
' opens the form and chooses layers from the print kind in ReportCommonInfo.Instance. It then
' calls PositionSetting and EditDataSet, in that order, and closes the form, closing it on failure
' too when the open had succeeded. EditDataSet copies five named tables into typed datasets and
' writes fields by name onto the open form. It writes the header values, a section that depends on
' a flag, one numbered line per detail row, and then the subtotals and totals; the client period
' and name come from UserContext.Komonsaki rather than from the tables.
Option Strict Off
Option Explicit On
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
	''' <summary>
	''' 別表六(二十四)付表一帳票の帳票定義に対する処理.
	''' </summary>
	''' <remarks>
	''' 別表六(二十四)付表一帳票の編集を行う.
	''' </remarks>
    Public Class HtsB06x24f1Edit
        Inherits EditBase
        ''' <summary>
        ''' 処理編集処理.
        ''' </summary>
        ''' <param name="Report">エンジン</param>
        ''' <param name="info">データ</param>
        ''' <remarks>処理編集処理</remarks>
        Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
            Dim eFormName As String = "CORHT06x24f1"
            Dim OK As Boolean = False
            Try
                ' OK becomes True only after the open returns, so the Catch block closes the form
                ' only when it was actually opened.
                Report.FormOpen(eFormName, False)
                OK = True
                'レイヤー設定
                Select Case ReportCommonInfo.Instance.PrintSyurui
                    ' Every print kind fills the form; only real printing chooses the layers.
                    Case PrintSyurui.Print
                        'レイヤーの設定
                        Report.LayerSet("A,B")
                    Case PrintSyurui.Preview
                End Select

                '出力サイズの設定
                Call PositionSetting(Report, info)

                'データ出力
                Call EditDataSet(Report, info)
                ' Reached only when both PositionSetting and EditDataSet finish without throwing.
                Report.FormClose()

                ' Clearing the flag after the close means that if FormClose itself throws, the
                ' Catch block does not try to close the form a second time.
                OK = False
            Catch ex As Exception
                ' The exception is rethrown after the cleanup, so callers still see the failure,
                ' whether it came from the data, the layout or the engine.
                If OK Then
                    Report.FormClose()
                End If
                Throw (ex)
            End Try
        End Sub

        ''' <summary>
        ''' Copies each named table from info.Data into a fresh typed dataset so that columns can be
        ''' read as typed row properties. It writes every value with report.Text under the form's
        ''' field names. The first row of M_HtsB06x24f1, M_HtsB06x07, M_HtsB06x24 and M_HtsBasicInfo
        ''' is indexed directly, so each of those tables needs at least one row; the detail table
        ''' may be empty.
        ''' </summary>
        Private Sub EditDataSet(report As EngineBase, info As OutputInfoItem)
            Dim data As HtsB06x24f1Data = New HtsB06x24f1Data()
            Dim data1 As HtsB06x07Data = New HtsB06x07Data()
            Dim data2 As HtsB06x24Data = New HtsB06x24Data()
            Dim bIData As HtsBasicInfoData = New HtsBasicInfoData()

            Dim meisaiData As HtsB06x24f1MeisaiData = New HtsB06x24f1MeisaiData()

            data.Merge(info.Data.Tables("M_HtsB06x24f1"))
            data1.Merge(info.Data.Tables("M_HtsB06x07"))
            data2.Merge(info.Data.Tables("M_HtsB06x24"))
            bIData.Merge(info.Data.Tables("M_HtsBasicInfo"))
            meisaiData.Merge(info.Data.Tables("M_HtsB06x24f1Meisai"))

            ' Only row 0 of each header table is used; any further rows are ignored.
            Dim f1HyojiRow As HtsB06x24f1Data.M_HtsB06x24f1Row = data.M_HtsB06x24f1(0)
            Dim eREndHyojiMRow As HtsB06x07Data.M_HtsB06x07Row = data1.M_HtsB06x07(0)
            Dim eRenewalHyojiRow As HtsB06x24Data.M_HtsB06x24Row = data2.M_HtsB06x24(0)

            Dim bIRow As HtsBasicInfoData.M_HtsBasicInfoRow = bIData.M_HtsBasicInfo(0)


            With f1HyojiRow

                '対象事業年度・顧問先名
                report.Text("FromJigyoNendo", CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))
                ' The period dates and client name come from the shared UserContext.Komonsaki, not
                ' from info.Data.
                report.Text("ToJigyoNendo", CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))
                report.Text("KomonsakiName", UserContext.Komonsaki.Name)

                ' Under .NET custom numeric formatting, a pattern ending in "###" renders a zero
                ' amount as blank, while a pattern ending in "##0" prints "0". That is why some
                ' fields here and below use one pattern and some the other.
                report.Text("KoyoshaKokunaiKyuyoShiharaiGaku", RSetFormat(.KoyoshaKokunaiKyuyoShiharaiGaku, "#,###,###,###,###", 19, True))
                report.Text("KoyoshaShiharaiGaku", RSetFormat(.KoyoshaShiharaiGaku, "#,###,###,###,###", 19, True))
                report.Text("KoyoshaKoyoAnteiJoseikinGaku", RSetFormat(.KoyoshaKoyoAnteiJoseikinGaku, "#,###,###,###,###", 19, True))

                report.Text("KoyoshaKoyoshaKyuyoGaku", RSetFormat(.KoyoshaKoyoshaKyuyoGaku, "#,###,###,###,##0", 19, True))
                report.Text("KoyoshaChoseiKoyoshaKyuyoGaku", RSetFormat(.KoyoshaChoseiKoyoshaKyuyoGaku, "#,###,###,###,##0", 19, True))
                '比較雇用者の事業年度:開始
                report.Text("HikakuKoyoshaJigyoNendoFrom", CreateDateString(f1HyojiRow.NHikakuKoyoshaJigyoNendoFrom, False, False))

                '比較雇用者の事業年度:終了
                report.Text("HikakuKoyoshaJigyoNendoTo", CreateDateString(f1HyojiRow.NHikakuKoyoshaJigyoNendoTo, False, False))

                report.Text("HikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto", RSetFormat(.HikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto, "#,###,###,###,###", 19, True))
                report.Text("HikakuKoyoshaKokunaiKyuyoShiharaiGaku", RSetFormat(.HikakuKoyoshaKokunaiKyuyoShiharaiGaku, "#,###,###,###,###", 19, True))


                report.Text("HikakuKoyoshaShiharaiGakuSoto", RSetFormat(.HikakuKoyoshaShiharaiGakuSoto, "#,###,###,###,###", 19, True))
                report.Text("HikakuKoyoshaShiharaiGaku", RSetFormat(.HikakuKoyoshaShiharaiGaku, "#,###,###,###,###", 19, True))

                report.Text("HikakuKoyoshaKoyoJoseiGakuSoto", RSetFormat(.HikakuKoyoshaKoyoJoseiGakuSoto, "#,###,###,###,###", 19, True))
                report.Text("HikakuKoyoshaKoyoJoseiGaku", RSetFormat(.HikakuKoyoshaKoyoJoseiGaku, "#,###,###,###,###", 19, True))

                '比較雇用者の前事業年度:月数
                If Not .IsHikakuKoyoshaZenJigyoTsukiNull Then
                    ' The same rounded month value from the basic-info row is written into four
                    ' separate fields (no suffix, 1, 2, 3). Each is printed only when the month
                    ' count it sits beside has a value.
                    report.Text("JigyoNendoTsukiRoundUp1", RSetFormat(bIRow.JigyoNendoTsukiRoundUp, "##", 2, False))
                End If

                ' The month count itself is written outside the null check.
                report.Text("HikakuKoyoshaZenJigyoTsuki", RSetFormat(.HikakuKoyoshaZenJigyoTsuki, "##", 2, False))

                report.Text("HikakuKoyoshaCalcKyuyoGaku", RSetFormat(.HikakuKoyoshaCalcKyuyoGaku, "#,###,###,###,##0", 19, True))
                report.Text("HikakuKoyoshaCalcChoseiKyuyoGaku", RSetFormat(.HikakuKoyoshaCalcChoseiKyuyoGaku, "#,###,###,###,##0", 19, True))
            End With


            With eREndHyojiMRow

                ' The whole block, which reads from the M_HtsB06x07 row, is decided by TekiyoKbn2
                ' of the M_HtsB06x24 row. Only the exact string "2" suppresses it, and any other
                ' value prints it. When it is suppressed, these fields are simply left unwritten.
                If eRenewalHyojiRow.TekiyoKbn2 <> "2" Then
                    report.Text("ZenJigyoNendoJigyoNendoFrom", CreateDateString(.NZenJigyoNendoJigyoNendoFrom, False, False))
                    report.Text("ZenJigyoNendoJigyoNendoTo", CreateDateString(.NZenJigyoNendoJigyoNendoTo, False, False))
                    report.Text("TokuteiKikanJigyoNendoFrom", CreateDateString(.NTokuteiKikanJigyoNendoFrom, False, False))
                    report.Text("TokuteiKikanJigyoNendoTo", CreateDateString(.NTokuteiKikanJigyoNendoTo, False, False))
                    report.Text("TekiyoKoyoshaKyuyoShikyuGaku", RSetFormat(.TekiyoKoyoshaKyuyoShikyuGaku, "#,###,###,###,###", 19, True))
                    report.Text("ZenJigyoNendoKoyoshaKyuyoShikyuGaku", RSetFormat(.ZenJigyoNendoKoyoshaKyuyoShikyuGaku, "#,###,###,###,###", 19, True))
                    report.Text("TokuteiKoyoshaKyuyoShikyuGaku", RSetFormat(.TokuteiKoyoshaKyuyoShikyuGaku, "#,###,###,###,###", 19, True))
                    report.Text("TekiyoKyuyoTashaShiharaiGaku", RSetFormat(.TekiyoKyuyoTashaShiharaiGaku, "#,###,###,###,###", 19, True))
                    report.Text("ZenJigyoNendoKyuyoTashaShiharaiGaku", RSetFormat(.ZenJigyoNendoKyuyoTashaShiharaiGaku, "#,###,###,###,###", 19, True))
                    report.Text("TokuteiKyuyoTashaShiharaiGaku", RSetFormat(.TokuteiKyuyoTashaShiharaiGaku, "#,###,###,###,###", 19, True))
                    report.Text("TekiyoKoyoAnteiJoseiGaku", RSetFormat(.TekiyoKoyoAnteiJoseiGaku, "#,###,###,###,###", 19, True))
                    report.Text("ZenJigyoNendoKoyoAnteiJoseiGaku", RSetFormat(.ZenJigyoNendoKoyoAnteiJoseiGaku, "#,###,###,###,###", 19, True))
                    report.Text("TokuteiKoyoAnteiJoseiGaku", RSetFormat(.TokuteiKoyoAnteiJoseiGaku, "#,###,###,###,###", 19, True))
                    report.Text("TekiyoSashihikiGaku", RSetFormat(.TekiyoSashihikiGaku, "#,###,###,###,###", 19, True))
                    report.Text("ZenJigyoNendoSashihikiGaku", RSetFormat(.ZenJigyoNendoSashihikiGaku, "#,###,###,###,###", 19, True))
                    report.Text("TokuteiSashihikiGaku", RSetFormat(.TokuteiSashihikiGaku, "#,###,###,###,###", 19, True))

                    If Not .IsTokuteiKikanJigyoNendoTsukisuNull Then
                        ' The unsuffixed rounded-month field pairs with
                        ' TokuteiKikanJigyoNendoTsukisu.
                        report.Text("JigyoNendoTsukiRoundUp", RSetFormat(bIRow.JigyoNendoTsukiRoundUp, "##", 2, False))
                    End If
                    report.Text("TokuteiKikanJigyoNendoTsukisu", RSetFormat(.TokuteiKikanJigyoNendoTsukisu, "##", 2, False))

                    report.Text("TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku", RSetFormat(.TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku, "#,###,###,###,###", 19, True))
                    report.Text("ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku", RSetFormat(.ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku, "#,###,###,###,###", 19, True))
                    report.Text("TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku", RSetFormat(.TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku, "#,###,###,###,###", 19, True))
                End If
            End With

            With f1HyojiRow

                ' The two comparison education-cost periods are written side by side, each with
                ' its own amount and month count.
                report.Text("HikakuKyoikuJigyoNendoFrom1", CreateDateString(.NHikakuKyoikuJigyoNendoFrom1, False, False))         '比較教育訓練費の事業年度From1
                report.Text("HikakuKyoikuJigyoNendoTo1", CreateDateString(.NHikakuKyoikuJigyoNendoTo1, False, False))             '比較教育訓練費の事業年度To1
                report.Text("HikakuKyoikuJigyoNendoFrom2", CreateDateString(.NHikakuKyoikuJigyoNendoFrom2, False, False))         '比較教育訓練費の事業年度From2
                report.Text("HikakuKyoikuJigyoNendoTo2", CreateDateString(.NHikakuKyoikuJigyoNendoTo2, False, False))             '比較教育訓練費の事業年度To2
                report.Text("HikakuKyoikuKyoikuKunrenhi1", RSetFormat(.HikakuKyoikuKyoikuKunrenhi1, "#,###,###,###,###", 19, True))        '教育訓練費1
                report.Text("HikakuKyoikuKyoikuKunrenhi2", RSetFormat(.HikakuKyoikuKyoikuKunrenhi2, "#,###,###,###,###", 19, True))        '教育訓練費2

                If Not .IsHikakuKyoikuJigyoTsukisu1Null Then                                               '比較教育訓練費の事業年度の月数1
                    ' The same rule applies as above: the rounded-month value appears only beside
                    ' a month count that holds a value.
                    report.Text("JigyoNendoTsukiRoundUp2", RSetFormat(bIRow.JigyoNendoTsukiRoundUp, "##", 2, False))
                End If
                report.Text("HikakuKyoikuJigyoTsukisu1", RSetFormat(.HikakuKyoikuJigyoTsukisu1, "##", 2, False))

                If Not .IsHikakuKyoikuJigyoTsukisu2Null Then                                               '比較教育訓練費の事業年度の月数2
                    report.Text("JigyoNendoTsukiRoundUp3", RSetFormat(bIRow.JigyoNendoTsukiRoundUp, "##", 2, False))
                End If
                report.Text("HikakuKyoikuJigyoTsukisu2", RSetFormat(.HikakuKyoikuJigyoTsukisu2, "##", 2, False))


                report.Text("HikakuKyoikuKaiteiKyoikuKunrenhi1", RSetFormat(.HikakuKyoikuKaiteiKyoikuKunrenhi1, "#,###,###,###,###", 19, True))
                report.Text("HikakuKyoikuKaiteiKyoikuKunrenhi2", RSetFormat(.HikakuKyoikuKaiteiKyoikuKunrenhi2, "#,###,###,###,###", 19, True))
                ' The total is read from the row as stored; it is not summed from the two amounts
                ' above.
                report.Text("HikakuKyoikuKaiteiKyoikuKunrenhiTotal", RSetFormat(.HikakuKyoikuKaiteiKyoikuKunrenhiTotal, "#,###,###,###,###", 19, True))

                report.Text("HikakuKyoikuKunrenhi", RSetFormat(.HikakuKyoikuKunrenhi, "#,###,###,###,###", 19, True))     '比較教育訓練費の額

            End With

            '明細情報

            Dim seq As Integer = 1
            ' format is reused across the loop and the totals section, and every use assigns it
            ' first, so no value carries over between decisions.
            Dim format As String = ""
            Dim mrow As HtsB06x24f1MeisaiData.M_HtsB06x24f1MeisaiRow

            ' Rows are numbered in table order starting at 1, and each field name gets a two-digit
            ' suffix. For example, the third row writes "JigyoNendoFrom(03)". From 100 onward, the
            ' "00" pattern yields three digits.
            For Each mrow In meisaiData.M_HtsB06x24f1Meisai.Rows

                With mrow

                    '対象事業年度:開始
                    report.Text(String.Format("JigyoNendoFrom({0})", seq.ToString("00")), CreateDateString(.NJigyoNendoFrom, False, False))

                    '対象事業年度:終了
                    report.Text(String.Format("JigyoNendoTo({0})", seq.ToString("00")), CreateDateString(.NJigyoNendoTo, False, False))

                    '前期繰越額
                    report.Text(String.Format("ZenkiKurikoshiGaku({0})", seq.ToString("00")), RSetFormat(.ZenkiKurikoshiGaku, "#,###,###,###,###", 19, True))

                    '控除可能額
                    If .ZenkiKurikoshiGaku <> 0 Then
                        format = "#,###,###,###,##0"
                    Else
                        format = "#,###,###,###,###"
                    End If
                    report.Text(String.Format("KojoKanoGaku({0})", seq.ToString("00")), RSetFormat(.KojoKanoGaku, format, 19, True))


                    '2行目以降
                    If seq <> 1 Then

                        '翌期繰越可能額
                        report.Text(String.Format("YokukiKurikoshiGakuSoto({0})", seq.ToString("00")), RSetFormat(.YokukiKurikoshiGakuSoto, format, 19, True))

                        '翌期繰越額
                        report.Text(String.Format("YokukiKurikoshiGaku({0})", seq.ToString("00")), RSetFormat(.YokukiKurikoshiGaku, format, 19, True))

                    End If

                End With
                ' seq advances once per row whether or not the row's fields print anything, so the
                ' suffixes stay aligned with the row positions.
                seq += 1

            Next

            With f1HyojiRow
                '合計セクション
                report.Text("SubtotalZenkiKurikoshiGaku", RSetFormat(.SubtotalZenkiKurikoshiGaku, "#,###,###,###,###", 19, True))     '前期繰越額小計

                ' The subtotal deductible and carry-forward amounts show "0" only when the
                ' subtotal carried forward is nonzero.
                If .SubtotalZenkiKurikoshiGaku <> 0 Then
                    format = "#,###,###,###,##0"
                Else
                    format = "#,###,###,###,###"
                End If

                report.Text("SubtotalTokiKojoKanoGaku", RSetFormat(.SubtotalTokiKojoKanoGaku, format, 19, True))     '控除可能額小計
                report.Text("SubtotalYokukiKurikoshiGaku", RSetFormat(.SubtotalYokukiKurikoshiGaku, format, 19, True))        '翌期繰越額小計

                report.Text("TokiZenkiKurikoshiGaku", RSetFormat(.TokiZenkiKurikoshiGaku, "#,###,###,###,###", 19, True))     '当期分

                ' The current-period figures follow the same rule, keyed on
                ' TokiZenkiKurikoshiGaku.
                If .TokiZenkiKurikoshiGaku <> 0 Then
                    format = "#,###,###,###,##0"
                Else
                    format = "#,###,###,###,###"
                End If

                report.Text("TokiTokiKojoKanoGaku", RSetFormat(.TokiTokiKojoKanoGaku, format, 19, True))     '当期分の控除可能額
                report.Text("TokiYokukiKurikoshiGakuSoto", RSetFormat(.TokiYokukiKurikoshiGakuSoto, format, 19, True))        '当期分の翌期繰越可能額
                report.Text("TokiYokukiKurikoshiGaku", RSetFormat(.TokiYokukiKurikoshiGaku, format, 19, True))        '当期分の翌期繰越額

                ' The grand total shows "0" when either the subtotal or the current-period
                ' carried-forward amount is nonzero. For example, subtotal 0 with current 300000
                ' prints a zero total as "0", and both 0 leaves it blank.
                If .SubtotalZenkiKurikoshiGaku <> 0 OrElse .TokiZenkiKurikoshiGaku <> 0 Then
                    format = "#,###,###,###,##0"
                Else
                    format = "#,###,###,###,###"
                End If

                report.Text("TotalYokukiKurikoshiGaku", RSetFormat(.TotalYokukiKurikoshiGaku, format, 19, True))


                'electronic
                If ReportCommonInfo.Instance.Etax Then
                    ' The fixed text is written to this field only when
                    ' ReportCommonInfo.Instance.Etax is set.
                    report.Text("DEN-TEKIYONENDO", "令七・四・一")
                End If
            End With


            ' All five typed datasets created at the start are released once every field has been
            ' written.
            data.Dispose()
            data1.Dispose()
            data2.Dispose()
            bIData.Dispose()

            meisaiData.Dispose()

        End Sub


    End Class

End Namespace
