' Fills the fixed form CORHT610_2 from one main table and three detail tables held in info.Data.
' OutputEdit copies each table into its typed dataset and opens the form. It chooses layers by
' print kind, positions the output, then fills the main amounts and the three detail sections in
' that order, and closes the form in a Finally block. Every text write goes through ReportText,
' which sets both the named object and its "-S" twin. Three Friend flags, set from outside this
' class, decide for each detail section whether its rows are printed on the form or only the 別紙
' marker is shown.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025

    Public Class HtsB06x01_2Edit
        Inherits EditBase

        '========================================================================================
        '　機能：帳票ID
        '========================================================================================
        Private Const FormID As String = "CORHT610_2"

        ''' <summary>
        ''' When True, the individual-amount section prints only the 別紙 marker and none of its rows.
        ''' </summary>
        Friend Property BesshiMeisaiOutputKobetsu As Boolean = False
        ''' <summary>
        ''' When True, the listed-shares section prints only the 別紙 marker; its delete-line
        ''' visibility is still set from the first row.
        ''' </summary>
        Friend Property BesshiMeisaiOutputKamben As Boolean = False
        ''' <summary>
        ''' When True, the other-income section prints only the 別紙 marker, and EditDataSet also
        ''' skips the two other-income totals on the main form.
        ''' </summary>
        Friend Property BesshiMeisaiOutputOther As Boolean = False

        ''' <summary>
        ''' Runs the whole edit for one output: load data, open form, set layers, position, fill all
        ''' sections, close form, dispose datasets.
        ''' </summary>
        Public Overrides Sub OutputEdit(report As EngineBase, info As OutputInfoItem)

            ' Each section gets its own typed dataset so the edit methods can read strongly typed
            ' rows instead of raw DataTables.
            Dim mainData As HtsB06x01Data = New HtsB06x01Data()
            Dim kobetsuData As HtsB06x01KobetsuMeisaiData = New HtsB06x01KobetsuMeisaiData()
            Dim kambakuData As HtsB06x01KambenMeisaiData = New HtsB06x01KambenMeisaiData()
            Dim otherData As HtsB06x01OtherMeisaiData = New HtsB06x01OtherMeisaiData()

            ' Merge copies the rows of the named table into the typed dataset; each of the four
            ' table names must exist in info.Data for the edit to proceed.
            mainData.Merge(info.Data.Tables("M_HtsB06x01"))
            kobetsuData.Merge(info.Data.Tables("M_HtsB06x01KobetsuMeisai"))
            kambakuData.Merge(info.Data.Tables("M_HtsB06x01KambenMeisai"))
            otherData.Merge(info.Data.Tables("M_HtsB06x01OtherMeisai"))

            ' FormOpen is called before the Try so that FormClose in Finally only runs for a form
            ' that was actually opened.
            report.FormOpen(FormID, False)
            Try

                '----------------------------------------------------
                '印刷種類によるレイヤーセット
                '----------------------------------------------------
                Select Case ReportCommonInfo.Instance.PrintSyurui
                    ' Shoto falls through with no LayerSet call, so the engine keeps whatever
                    ' layers the form opens with.
                    Case PrintSyurui.Shoto
                    Case PrintSyurui.Fukumen

                        ' The listed-shares rows decide the layer: B replaces A when any row holds
                        ' a value too wide for the normal columns, while C and D are always added.
                        If Me.IsShukushoLayer(kambakuData) = True Then
                            report.LayerSet("B,C,D")
                        Else
                            report.LayerSet("A,C,D")
                        End If

                    ' Any other print kind also leaves the layers unchanged.
                    Case Else
                End Select

                ' Positioning runs after the layer choice and before any text is written.
                PositionSetting(report, info)

                '----------------------------------------------------
                'データをエディットする
                '----------------------------------------------------
                EditDataSet(report, mainData)
                ' The main section must run before the detail sections because it reads the
                ' BesshiMeisaiOutputOther flag for its own totals; the three detail methods do not
                ' depend on each other.
                Me.EditDataSetKobetsu(report, kobetsuData)
                Me.EditDataSetKamben(report, kambakuData)
                Me.EditDataSetOther(report, otherData)

            Finally
                ' The form is closed even when one of the edit methods throws.
                report.FormClose()
            End Try

            ' The typed datasets are released only after the form has been closed.
            mainData.Dispose()
            mainData = Nothing
            kobetsuData.Dispose()
            kobetsuData = Nothing
            kambakuData.Dispose()
            kambakuData = Nothing
            otherData.Dispose()
            otherData = Nothing
        End Sub

        ''' <summary>
        ''' データセットを出力
        ''' </summary>
        ''' <param name="report">レポートエンジン</param>
        ''' <param name="mainData">本表データセット</param>
        Private Sub EditDataSet(report As EngineBase, mainData As HtsB06x01Data)
            'Header
            Me.ReportText(report, "WR-B000-000-ZGYO-ZI", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))
            ' The header shows the client's fiscal-year start and end as date strings, plus the
            ' client name from UserContext.
            Me.ReportText(report, "WR-B000-000-ZGYO-IT", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))
            Me.ReportText(report, "WA-B000-000-H-MEI", UserContext.Komonsaki.Name)

            ' Only the first row of the main table is read, so the table must hold at least one
            ' row or the index fails.
            Dim mainDataRow As HtsB06x01Data.M_HtsB06x01Row

            ' Throughout this method each test reads the plain column while most printed values
            ' come from the N-prefixed column of the same row.
            mainDataRow = mainData.M_HtsB06x01(0)

            '旧国債証券収益分配金等収入金額（＃）
            Me.ReportText(report, "NewKoshasaiYochokinShunyuKin", HtsReportCommon.NRSetFormat(mainDataRow.NKoshasaiYochokinShunyuKin1, "#,###,###,###,###", 19, True))

            '旧国債証券収益分配金等収益金額１（＃）
            If (mainDataRow.KoshasaiYochokinShunyuKin1 = 0) Then
                '「源泉徴収税額（所得税及び復興特別所得税）」
                Me.ReportText(report, "NewKoshasaiYochokinKazeiShotokuZei", HtsReportCommon.NRSetFormat(mainDataRow.NKoshasaiYochokinKazeiShotokuZei1, "#,###,###,###,###", 19, True))
                '「源泉徴収税額（別表第二の税）」
                Me.ReportText(report, "NewKoshasaiYochokinKojoShotokuZei", HtsReportCommon.NRSetFormat(mainDataRow.NKoshasaiYochokinKojoShotokuZei1, "#,###,###,###,###", 19, True))
            Else
                ' Non-zero income: the plain tax columns are printed with a pattern ending in 0,
                ' so a zero tax still prints a 0 as a .NET custom pattern. Zero income: the N
                ' columns are printed with the all-# pattern, which leaves zero blank. Example:
                ' income 5,000 with tax 0 prints 0; income 0 prints nothing.
                Me.ReportText(report, "NewKoshasaiYochokinKazeiShotokuZei", HtsReportCommon.NRSetFormat(mainDataRow.KoshasaiYochokinKazeiShotokuZei1, "#,###,###,###,##0", 19, True))
                Me.ReportText(report, "NewKoshasaiYochokinKojoShotokuZei", HtsReportCommon.NRSetFormat(mainDataRow.KoshasaiYochokinKojoShotokuZei1, "#,###,###,###,##0", 19, True))
            End If

            '旧「利益の分配（※１）」（＃）課税標準額に対する算出税額の計算明細書「収入金額｣
            Me.ReportText(report, "NewReikiHaitoShunyu", HtsReportCommon.NRSetFormat(mainDataRow.NReikiHaitoShunyu1, "#,###,###,###,###", 19, True))
            ' Same zero-income rule for the profit distribution row: a zero income leaves both tax
            ' cells blank, a non-zero one forces digits.
            If (mainDataRow.ReikiHaitoShunyu1 = 0) Then
                Me.ReportText(report, "NewReikiHaitoKazeiShotoku", HtsReportCommon.NRSetFormat(mainDataRow.NReikiHaitoKazeiShotoku1, "#,###,###,###,###", 19, True))
                Me.ReportText(report, "NewReikiHaitoKojoShotoku", HtsReportCommon.NRSetFormat(mainDataRow.NReikiHaitoKojoShotoku1, "#,###,###,###,###", 19, True))
            Else
                Me.ReportText(report, "NewReikiHaitoKazeiShotoku", HtsReportCommon.NRSetFormat(mainDataRow.ReikiHaitoKazeiShotoku1, "#,###,###,###,##0", 19, True))
                Me.ReportText(report, "NewReikiHaitoKojoShotoku", HtsReportCommon.NRSetFormat(mainDataRow.ReikiHaitoKojoShotoku1, "#,###,###,###,##0", 19, True))
            End If

            ' 旧「信託収益の分配の額（※２）」（＃）
            ' 信託の収益等計算明細書「収益の額（※２）」
            ' 信託の収益等計算明細書「本年中に￥が受け入れた収益の額（※２）」
            If mainDataRow.ShintakuShuekiShunyuUchi1 <> 0 Then
                ' The 内 mark is printed only when the inner trust amount is non-zero; otherwise
                ' the cell keeps whatever the form holds.
                Me.ReportText(report, "Uchigaki(01)", "内")
            End If

            ' Inner and total trust income are always printed with the all-# pattern, so zeros
            ' show as blanks.
            Me.ReportText(report, "NewShintakuShuekiShunyuUchi", HtsReportCommon.NRSetFormat(mainDataRow.NShintakuShuekiShunyuUchi1, "#,###,###,###,###", 19, True))
            Me.ReportText(report, "NewShintakuShuekiShunyu", HtsReportCommon.NRSetFormat(mainDataRow.NShintakuShuekiShunyu1, "#,###,###,###,###", 19, True))

            '信託の収益等計算明細書「課税標準額に対する算出税額の計算明細書の｢収入金額」
            If mainDataRow.ShintakuShuekiKazeiShotokuUchi1 <> 0 Then
                ' This 内 mark depends on the inner taxable amount itself, not on the inner income.
                Me.ReportText(report, "Uchigaki(02)", "内")
            End If

            ' The inner taxable amount switches format on the inner income
            ' (ShintakuShuekiShunyuUchi1), not on its own value: inner income 300 and inner tax 0
            ' prints 0.
            If mainDataRow.ShintakuShuekiShunyuUchi1 <> 0 Then
                Me.ReportText(report, "NewShintakuShuekiKazeiShotokuUchi", HtsReportCommon.NRSetFormat(mainDataRow.ShintakuShuekiKazeiShotokuUchi1, "#,###,###,###,##0", 19, True))
            Else
                Me.ReportText(report, "NewShintakuShuekiKazeiShotokuUchi", HtsReportCommon.NRSetFormat(mainDataRow.NShintakuShuekiKazeiShotokuUchi1, "#,###,###,###,###", 19, True))
            End If

            ' The total trust taxable amount switches format on the total trust income.
            If (mainDataRow.ShintakuShuekiShunyu1 <> 0) Then
                Me.ReportText(report, "NewShintakuShuekiKazeiShotoku", HtsReportCommon.NRSetFormat(mainDataRow.ShintakuShuekiKazeiShotoku1, "#,###,###,###,##0", 19, True))
            Else
                Me.ReportText(report, "NewShintakuShuekiKazeiShotoku", HtsReportCommon.NRSetFormat(mainDataRow.NShintakuShuekiKazeiShotoku1, "#,###,###,###,###", 19, True))
            End If

            '信託の収益の計算明細書「課税標準額に対する算出税額の計算書の「所得金額に対する所得税の額」
            If mainDataRow.ShintakuShuekiKojoShotokuUchi1 <> 0 Then
                ' 内 mark for the inner deducted tax, tested against that amount itself.
                Me.ReportText(report, "Uchigaki(03)", "内")
            End If

            ' As with the taxable amount, the inner deducted tax is formatted by whether the inner
            ' income is non-zero.
            If mainDataRow.ShintakuShuekiShunyuUchi1 <> 0 Then
                Me.ReportText(report, "NewShintakuShuekiKojoShotokuUchi", HtsReportCommon.NRSetFormat(mainDataRow.ShintakuShuekiKojoShotokuUchi1, "#,###,###,###,##0", 19, True))
            Else
                Me.ReportText(report, "NewShintakuShuekiKojoShotokuUchi", HtsReportCommon.NRSetFormat(mainDataRow.NShintakuShuekiKojoShotokuUchi1, "#,###,###,###,###", 19, True))
            End If

            ' The total deducted tax follows the total trust income the same way.
            If mainDataRow.ShintakuShuekiShunyu1 <> 0 Then
                Me.ReportText(report, "NewShintakuShuekiKojoShotoku", HtsReportCommon.NRSetFormat(mainDataRow.ShintakuShuekiKojoShotoku1, "#,###,###,###,##0", 19, True))
            Else
                Me.ReportText(report, "NewShintakuShuekiKojoShotoku", HtsReportCommon.NRSetFormat(mainDataRow.NShintakuShuekiKojoShotoku1, "#,###,###,###,###", 19, True))
            End If

            '旧割引債の償還差益（＃）
            '課税標準額に対する算出税額の計算明細書「収入金額」
            Me.ReportText(report, "NewWaribikisaiShunyu", HtsReportCommon.NRSetFormat(mainDataRow.NWaribikisaiShunyu1, "#,###,###,###,###", 19, True))

            '課税標準額に対する算出税額の計算書「所得金額」
            If (mainDataRow.WaribikisaiShunyu1 <> 0) Then
                ' Non-zero discount-bond income forces digits for both tax cells; zero income
                ' leaves them blank.
                Me.ReportText(report, "NewWaribikisaiKazeiShotoku", HtsReportCommon.NRSetFormat(mainDataRow.WaribikisaiKazeiShotoku1, "#,###,###,###,##0", 19, True))
                Me.ReportText(report, "NewWaribikisaiKojoShotoku", HtsReportCommon.NRSetFormat(mainDataRow.WaribikisaiKojoShotoku1, "#,###,###,###,##0", 19, True))
            Else
                Me.ReportText(report, "NewWaribikisaiKazeiShotoku", HtsReportCommon.NRSetFormat(mainDataRow.NWaribikisaiKazeiShotoku1, "#,###,###,###,###", 19, True))
                Me.ReportText(report, "NewWaribikisaiKojoShotoku", HtsReportCommon.NRSetFormat(mainDataRow.NWaribikisaiKojoShotoku1, "#,###,###,###,###", 19, True))
            End If

            '課税株式等の譲渡益額（＃）
            '課税株式等の譲渡所得等の収入金額
            Me.ReportText(report, "NewOtherShunyu", HtsReportCommon.NRSetFormat(mainDataRow.NOtherShunyu1, "#,###,###,###,###", 19, True))

            '課税標準額に対する算出税額の計算書「所得金額」の「収入金額」
            If (mainDataRow.OtherShunyu1 <> 0) Then
                ' Same rule for the taxable-shares gain row, keyed on OtherShunyu1.
                Me.ReportText(report, "NewOtherKazeiShotoku", HtsReportCommon.NRSetFormat(mainDataRow.OtherKazeiShotoku1, "#,###,###,###,##0", 19, True))
                Me.ReportText(report, "NewOtherKojoShotoku", HtsReportCommon.NRSetFormat(mainDataRow.OtherKojoShotoku1, "#,###,###,###,##0", 19, True))
            Else
                Me.ReportText(report, "NewOtherKazeiShotoku", HtsReportCommon.NRSetFormat(mainDataRow.NOtherKazeiShotoku1, "#,###,###,###,###", 19, True))
                Me.ReportText(report, "NewOtherKojoShotoku", HtsReportCommon.NRSetFormat(mainDataRow.NOtherKojoShotoku1, "#,###,###,###,###", 19, True))
            End If

            ' The grand total of income is always printed with the blank-on-zero pattern.
            Me.ReportText(report, "NewShunyuTotal", HtsReportCommon.NRSetFormat(mainDataRow.NShunyuTotal1, "#,###,###,###,###", 19, True))

            ' The two tax totals show 0 only when the total income is non-zero.
            If (mainDataRow.ShunyuTotal1 <> 0) Then
                Me.ReportText(report, "NewKazeiShotokuTotal", HtsReportCommon.NRSetFormat(mainDataRow.KazeiShotokuTotal1, "#,###,###,###,##0", 19, True))
                Me.ReportText(report, "NewKojoShotokuTotal", HtsReportCommon.NRSetFormat(mainDataRow.KojoShotokuTotal1, "#,###,###,###,##0", 19, True))
            Else
                Me.ReportText(report, "NewKazeiShotokuTotal", HtsReportCommon.NRSetFormat(mainDataRow.NKazeiShotokuTotal1, "#,###,###,###,###", 19, True))
                Me.ReportText(report, "NewKojoShotokuTotal", HtsReportCommon.NRSetFormat(mainDataRow.NKojoShotokuTotal1, "#,###,###,###,###", 19, True))
            End If

            ' The 内 mark beside the deducted-tax total is printed only when its inner amount is
            ' non-zero.
            If mainDataRow.KojoShotokuTotal1Uchi <> 0 Then
                Me.ReportText(report, "NewKojoShotokuTotalUchiChar", "内")
            End If

            ' The inner total is always printed with the blank-on-zero pattern, whether or not the
            ' mark was printed.
            Me.ReportText(report, "NewKojoShotokuTotalUchi", HtsReportCommon.NRSetFormat(mainDataRow.NKojoShotokuTotal1Uchi, "#,###,###,###,###", 19, True))

            '「その他の所得」の合計の金額（金融商品取引法等若しくは金融機関等の預金者等に係る本人確認等 の実施等による預金口座等の不正な利用の防止に関する法律（以下「犯罪収益移転防止法」という。）失念）による場合
            '支払明細書の総額
            If (BesshiMeisaiOutputOther = False) Then
                ' These two totals appear on the main form only when the other-income details are
                ' printed there too; with the separate-sheet flag set they are left unwritten.
                Me.ReportText(report, "OtherMeisaiShunyuTotal1", HtsReportCommon.NRSetFormat(mainDataRow.NOtherMeisaiShunyuTotal1, "#,###,###,###,###", 19, False))
                Me.ReportText(report, "OtherShotokuTotal1", HtsReportCommon.NRSetFormat(mainDataRow.NOtherShotokuTotal1, "#,###,###,###,###", 19, False))
            End If

            ' Releasing the row reference here is harmless, since the row is not used again below.
            mainDataRow = Nothing

            '【電子申告】適用年月日 印字
            If ReportCommonInfo.Instance.Etax = True Then
                ' For electronic filing a fixed application-date string is printed; for other
                ' output the field is not written.
                Me.ReportText(report, "DEN-TEKIYONENDO", "令七・四・一")
            End If
        End Sub

        ''' <summary>
        ''' 国債証券収益分配金等（個別金額の明細）をエディットする
        ''' </summary>
        ''' <param name="report">レポートエンジン</param>
        ''' <param name="kobetsuData">証券収益分配金等（国債及び割引債）個別金額データセット</param>
        Private Sub EditDataSetKobetsu(report As EngineBase, kobetsuData As HtsB06x01KobetsuMeisaiData)
            ' Either marks the section as on a separate sheet or clears the marker and prints
            ' every row in table order.
            If BesshiMeisaiOutputKobetsu = True Then
                '別紙に出力する
                Me.ReportText(report, "Besshi-Kobetsu(02)", "別紙")

            Else
                '本紙に出力する
                Me.ReportText(report, "Besshi-Kobetsu(02)", "")
                ' Slot numbers start at 1 and are formatted "0#", so row 0 fills objects such as
                ' KobetsuMeigaraName(01) and row 9 fills (10).
                Dim printLine As Integer = 1

                For i As Integer = 0 To kobetsuData.M_HtsB06x01KobetsuMeisai.Count - 1
                    Dim row As HtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisaiRow
                    row = kobetsuData.M_HtsB06x01KobetsuMeisai(i)

                    'Detail1
                    Me.ReportText(report, "KobetsuMeigaraName(" & printLine.ToString("0#") & ")", row.MeigaraName)
                    ' Amounts use the 19-character all-# pattern, so a zero amount prints blank.
                    Me.ReportText(report, "KobetsuShunyuKin(" & printLine.ToString("0#") & ")", HtsReportCommon.NRSetFormat(row.NShunyuKin, "#,###,###,###,###", 19, False))
                    Me.ReportText(report, "KobetsuKazeiShotokuZei(" & printLine.ToString("0#") & ")", HtsReportCommon.NRSetFormat(row.NKazeiShotokuZei, "#,###,###,###,###", 19, False))
                    ' Month counts use a two-character pattern.
                    Me.ReportText(report, "KobetsuCalcBasicTsuki(" & printLine.ToString("0#") & ")", HtsReportCommon.NRSetFormat(row.NCalcBasicTsuki, "##", 2, False))

                    'Detail2
                    Me.ReportText(report, "KobetsuGamponShoyuTsuki(" & printLine.ToString("0#") & ")", HtsReportCommon.NRSetFormat(row.NGamponShoyuTsuki, "##", 2, False))
                    ' A non-zero holding-period rate is always printed. A zero rate is printed
                    ' only when KojoShotokuZeiKbn is False and income is positive. Example: rate
                    ' 0, flag False, income 1,000 prints 0.000; the same with income 0 prints
                    ' nothing.
                    If row.ShoyuKikanRate = 0 Then
                        If row.KojoShotokuZeiKbn = False AndAlso 0 < row.ShunyuKin Then
                            Me.ReportText(report, "KobetsuShoyuKikanRate(" & printLine.ToString("0#") & ")", HtsReportCommon.NRSetFormat(row.NShoyuKikanRate, "#0.000", 6, False))
                        End If
                    Else
                        Me.ReportText(report, "KobetsuShoyuKikanRate(" & printLine.ToString("0#") & ")", HtsReportCommon.NRSetFormat(row.NShoyuKikanRate, "#0.000", 6, False))
                    End If

                    ' The deducted tax forces a 0 digit under the same condition (flag False,
                    ' positive income) and is blank on zero otherwise.
                    If row.KojoShotokuZeiKbn = False AndAlso 0 < row.ShunyuKin Then
                        Me.ReportText(report, "KobetsuKojoShotokuZei(" & printLine.ToString("0#") & ")", HtsReportCommon.NRSetFormat(row.NKojoShotokuZei, "#,###,###,###,##0", 19, True))
                    Else
                        Me.ReportText(report, "KobetsuKojoShotokuZei(" & printLine.ToString("0#") & ")", HtsReportCommon.NRSetFormat(row.NKojoShotokuZei, "#,###,###,###,###", 19, True))
                    End If
                    ' The slot counter advances once per row, so slots stay contiguous with no
                    ' gaps.
                    printLine = printLine + 1
                    row = Nothing
                Next
            End If
        End Sub

        ''' <summary>
        ''' 上場株式等の場合（株数又は口数の異なるごとの明細）をエディットする
        ''' </summary>
        ''' <param name="report">レポートエンジン</param>
        ''' <param name="kambenData">上場株式等明細データセット</param>
        Private Sub EditDataSetKamben(report As EngineBase, kambenData As HtsB06x01KambenMeisaiData)
            ' Delete-line visibility is taken from the first row only and is applied whether or
            ' not the rows go to a separate sheet. With no rows the four objects are left as they
            ' are. These calls write no "-S" twin.
            If kambenData.M_HtsB06x01KambenMeisai.Count <> 0 Then
                report.Visible("PrintDelLineKbnLeft-O", kambenData.M_HtsB06x01KambenMeisai(0).PrintDelLineKbnLeft)
                report.Visible("PrintDelLineKbnLeft-U", kambenData.M_HtsB06x01KambenMeisai(0).PrintDelLineKbnLeft)
                report.Visible("PrintDelLineKbnRight-O", kambenData.M_HtsB06x01KambenMeisai(0).PrintDelLineKbnRight)
                report.Visible("PrintDelLineKbnRight-U", kambenData.M_HtsB06x01KambenMeisai(0).PrintDelLineKbnRight)
            End If
            ' Separate-sheet flag set: only the marker is written and no rows are printed.
            If BesshiMeisaiOutputKamben = True Then
                '別紙に出力する
                Me.ReportText(report, "Besshi-Kamben(02)", "別紙")
            Else
                '本紙に出力する
                Me.ReportText(report, "Besshi-Kamben(02)", "")
                ' Slots are numbered like the individual section: 01, 02 and on in row order.
                Dim printLine As Integer = 1

                For i As Integer = 0 To kambenData.M_HtsB06x01KambenMeisai.Count - 1
                    Dim row As HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisaiRow
                    row = kambenData.M_HtsB06x01KambenMeisai(i)

                    'Detail1
                    Me.ReportText(report, "KambenMeigaraName(" & printLine.ToString("0#") & ")", row.MeigaraName)
                    ' This section uses the narrower 11-character "###,###,###" pattern, which is
                    ' why IsShukushoLayer checks these same columns for values that will not fit.
                    Me.ReportText(report, "KambenShunyuKin(" & printLine.ToString("0#") & ")", HtsReportCommon.NRSetFormat(row.NShunyuKin, "###,###,###", 11, False))
                    Me.ReportText(report, "KambenKazeiShotokuZei(" & printLine.ToString("0#") & ")", HtsReportCommon.NRSetFormat(row.NKazeiShotokuZei, "###,###,###", 11, False))
                    Me.ReportText(report, "KambenKimatsuGamponSu(" & printLine.ToString("0#") & ")", HtsReportCommon.NRSetFormat(row.NKimatsuGamponSu, "###,###,###", 11, False))
                    ' This slot receives the NKishuGamponSu column, the same column
                    ' IsShukushoLayer checks as the per-unit period-end value.
                    Me.ReportText(report, "KambenKojoShotokuZei(" & printLine.ToString("0#") & ")", HtsReportCommon.NRSetFormat(row.NKishuGamponSu, "###,###,###", 11, False))

                    'Detail2
                    Dim work As Decimal = Math.RoundDown(NullReplace.NDec(row.NSashihikiGamponTsukiwari), 1)
                    ' A zero value prints only when KojoShotokuZeiKbn is False and income is
                    ' positive; otherwise the cell stays empty.
                    If row.SashihikiGamponTsukiwari = 0 Then
                        If row.KojoShotokuZeiKbn = False AndAlso 0 < row.ShunyuKin Then
                            Me.ReportText(report, "KambenSashihikiGamponTsukiwari(" & printLine.ToString("0#") & ")", HtsReportCommon.NRSetFormat(work, "########0.0", 11, False))
                        End If
                    Else
                        ' Values below 1,000,000 get grouping and a 9-character width; larger ones
                        ' drop the commas to fit 11 characters. Example: 1234.5 prints 1,234.5,
                        ' while 2000000.0 prints 2000000.0.
                        If row.SashihikiGamponTsukiwari < 1000000 Then
                            Me.ReportText(report, "KambenSashihikiGamponTsukiwari(" & printLine.ToString("0#") & ")", HtsReportCommon.NRSetFormat(work, "###,##0.0", 9, False))
                        Else
                            Me.ReportText(report, "KambenSashihikiGamponTsukiwari(" & printLine.ToString("0#") & ")", HtsReportCommon.NRSetFormat(work, "########0.0", 11, False))
                        End If
                    End If


                    ' Same rate rule as the individual section: a zero rate is shown only for an
                    ' unflagged row with positive income.
                    If row.ShoyuKikanRate = 0 Then
                        If row.KojoShotokuZeiKbn = False AndAlso 0 < row.ShunyuKin Then
                            Me.ReportText(report, "KambenShoyuKikanRate(" & printLine.ToString("0#") & ")", HtsReportCommon.NRSetFormat(row.NShoyuKikanRate, "#0.000", 6, False))
                        End If
                    Else
                        Me.ReportText(report, "KambenShoyuKikanRate(" & printLine.ToString("0#") & ")", HtsReportCommon.NRSetFormat(row.NShoyuKikanRate, "#0.000", 6, False))
                    End If

                    ' A flagged row always uses the blank-on-zero pattern. An unflagged row forces
                    ' a 0 digit only when income is positive. These objects carry no Kamben
                    ' prefix.
                    If row.KojoShotokuZeiKbn = True Then
                        Me.ReportText(report, "KojoShotokuZei(" & printLine.ToString("0#") & ")", HtsReportCommon.NRSetFormat(row.NKojoShotokuZei, "#,###,###,###,###", 19, True))
                    Else
                        If 0 < row.ShunyuKin Then
                            Me.ReportText(report, "KojoShotokuZei(" & printLine.ToString("0#") & ")", HtsReportCommon.NRSetFormat(row.NKojoShotokuZei, "#,###,###,###,##0", 19, True))
                        Else
                            Me.ReportText(report, "KojoShotokuZei(" & printLine.ToString("0#") & ")", HtsReportCommon.NRSetFormat(row.NKojoShotokuZei, "#,###,###,###,###", 19, True))
                        End If
                    End If
                    ' Like the other detail loops, the slot counter advances once per row.
                    row = Nothing
                    printLine = printLine + 1
                Next
            End If
        End Sub

        ''' <summary>
        ''' 「その他の所得」の明細（控用）をエディットする
        ''' </summary>
        ''' <param name="report">レポートエンジン</param>
        ''' <param name="otherData">その他の所得明細データセット</param>
        Private Sub EditDataSetOther(report As EngineBase, otherData As HtsB06x01OtherMeisaiData)
            ' Separate-sheet flag set: only the marker is written. Otherwise each payer row is
            ' printed in order into numbered slots.
            If BesshiMeisaiOutputOther = True Then
                '別紙に出力する
                Me.ReportText(report, "Besshi-Sonota(02)", "別紙")
            Else
                '本紙に出力する
                Me.ReportText(report, "Besshi-Sonota(02)", "")
                Dim printLine As Integer = 1

                For i As Integer = 0 To otherData.M_HtsB06x01OtherMeisai.Count - 1
                    Dim row As HtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisaiRow
                    row = otherData.M_HtsB06x01OtherMeisai(i)

                    ' Payer name and address are passed through as they are, with no formatting.
                    Me.ReportText(report, "OtherHojinName(" & printLine.ToString("0#") & ")", row.HojinName)
                    Me.ReportText(report, "OtherAddress(" & printLine.ToString("0#") & ")", row.Address)
                    ' A missing payment date prints the fixed blank-date template from
                    ' CreateNDateString instead of calling CreateDateString.
                    If (row.NShiharaiDate Is DBNull.Value) Then
                        Me.ReportText(report, "OtherShiharaiDate(" & printLine.ToString("0#") & ")", Me.CreateNDateString())
                    Else
                        Me.ReportText(report, "OtherShiharaiDate(" & printLine.ToString("0#") & ")", HtsReportCommon.CreateDateString(row.NShiharaiDate, True, False))
                    End If
                    ' Amount and deducted tax use the 19-character pattern, so a zero prints
                    ' blank.
                    Me.ReportText(report, "OtherShunyuKin(" & printLine.ToString("0#") & ")", HtsReportCommon.NRSetFormat(row.NShunyuKin, "#,###,###,###,###", 19, False))
                    Me.ReportText(report, "OtherKojoShotokuZei(" & printLine.ToString("0#") & ")", HtsReportCommon.NRSetFormat(row.NKojoShotokuZei, "#,###,###,###,###", 19, False))
                    ' The remarks text is copied as it is.
                    Me.ReportText(report, "OtherSanko(" & printLine.ToString("0#") & ")", row.Sanko)
                    row = Nothing
                    printLine = printLine + 1
                Next
            End If
        End Sub

        'エディットをセットする
        Private Sub ReportText(report As EngineBase, objName As String, value As Object)
            'カバー処理は不要と判断
            report.Text(objName, value)
            ' The twin write uses the same value object as the primary one.
            report.Text(objName + "-S", value)
        End Sub

        '========================================================================================
        '　機能：縮小レイヤー判定
        '　引数：　in kambenData HtsB06x01KambenMeisaiData  上場株式等明細データセット
        '========================================================================================
        Private Function IsShukushoLayer(kambenData As HtsB06x01KambenMeisaiData) As Boolean

            ' Rows are scanned in order and the first that fits the check returns True; an empty
            ' table returns False and keeps layer A.
            For i As Integer = 0 To kambenData.M_HtsB06x01KambenMeisai.Count - 1

                Dim kambenMeisaiDataRow As HtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisaiRow =
                    kambenData.M_HtsB06x01KambenMeisai(i)

                '収入金額
                If (99999999D < kambenMeisaiDataRow.ShunyuKin) _
               OrElse (kambenMeisaiDataRow.ShunyuKin < -9999999D) Then
                    ' Income above 99,999,999 or below -9,999,999 triggers the reduced layer.
                    ' Example: 100,000,000 returns True, while 99,999,999 does not.
                    Return True
                End If

                '源泉徴収税額（所得税及び復興特別所得税）
                If (99999999D < kambenMeisaiDataRow.KazeiShotokuZei) _
                OrElse (kambenMeisaiDataRow.KazeiShotokuZei < -9999999D) Then
                    ' The withholding tax uses the same range as income.
                    Return True
                End If

                '（期末）現に有する株式等の数又は口数
                If (99999999D < kambenMeisaiDataRow.KimatsuGamponSu) _
               OrElse (kambenMeisaiDataRow.KimatsuGamponSu < -9999999D) Then
                    ' The period-end share count uses the same range.
                    Return True
                End If

                '（同上）１単位当たりの期末の価額
                If (99999999D < kambenMeisaiDataRow.KishuGamponSu) _
             OrElse (kambenMeisaiDataRow.KishuGamponSu < -9999999D) Then
                    ' The KishuGamponSu column, which is printed in the KambenKojoShotokuZei slot,
                    ' is checked against the same range.
                    Return True
                End If

                '（同上）１単位当たりの年平均の価額
                If (99999.999D < kambenMeisaiDataRow.SashihikiGamponTsukiwari) Then
                    ' Only an upper bound applies here: any value above 99,999.999 selects the
                    ' reduced layer, and negatives never do.
                    Return True
                End If

                kambenMeisaiDataRow = Nothing
            Next

            ' No row exceeded any limit, so OutputEdit sets layers A, C and D.
            Return False

        End Function

        ''' <summary>
        ''' Returns the fixed blank-date text, full-width space and dots, used when a payment date
        ''' is DBNull.
        ''' </summary>
        Private Function CreateNDateString() As String
            Return "　  .  ."

        End Function


    End Class


End Namespace
