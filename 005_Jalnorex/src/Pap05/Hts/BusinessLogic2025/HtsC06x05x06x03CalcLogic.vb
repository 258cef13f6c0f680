' Computes pay-increase figures for the M_HtsC06x05x06x03 table: comparison and
' continuing-employee amounts, their increase rates, an applicability flag and several
' proportioned deduction amounts, all written back into a single DataRow per pass. CalcControl and
' CalcBeppyo both run Calc on the row keyed JigyoYoshikiKbn "0" and then Calc_3go on the row keyed
' "1"; the two passes apply identical formulas and differ only in their row key and entry gate.
' Each pass reads the first rows of the basic-info, B05x01, B06x07, B06x24 and relation tables,
' plus the C06x05x03 and C06x05x02 rows with the same key, and writes only its own target row.
' Steps are chained, so later formulas read columns filled earlier in the same run.
' CalcC06x05x06x03_Clear empties a row when a gate excludes it, except when GaikeiKazeiKbn is off,
' which leaves the row untouched.
Imports Jalnorex.Pap05.Framework.Library

#Region "HtsC06x05x06x03CalcLogic"
Namespace Pap05.Hts.BusinessLogic2025

    ''' <summary>
    ''' HtsC06x05x06x03CalcLogicクラス
    ''' </summary>
    Public Class HtsC06x05x06x03CalcLogic
        Inherits Framework.BusinessLogic.BusinessLogicBase

        ''' <summary>
        ''' Runs Calc for the "0" row and then Calc_3go for the "1" row on the same DataSet, which
        ''' is changed in place and returned. Each pass writes only its own target row and reads
        ''' tables the other pass never writes, so swapping the two calls would not change either
        ''' row's result.
        ''' </summary>
        Public Function CalcControl(ByVal UserContext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = Calc(UserContext, ds)
            ds = Calc_3go(UserContext, ds)
            Return ds
        End Function

        ''' <summary>
        ''' Runs the same two passes, in the same order, as CalcControl; the two method bodies are
        ''' identical.
        ''' </summary>
        Public Function CalcBeppyo(ByVal UserContext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = Calc(UserContext, ds)
            ds = Calc_3go(UserContext, ds)
            Return ds
        End Function

#Region "計算処理 HtsC06x05x06x03CalcLogic"
        ''' <summary>
        ''' 計算処理を行う
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="ds"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Calc(ByVal UserContext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet

            'NOTE：別表項目と別表６(5)付表６(3)入力の計算の区分をする
            Dim r As DataRow = (From row As DataRow In ds.Tables("M_HtsC06x05x06x03")
                                Where NStr(row("JigyoYoshikiKbn")) = "0").FirstOrDefault

            '①個別指定分の事業所の計算________________________________________________________________________________________
            'NOTE: 電気供給業の場合は計算をしない
            If NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("DenkiKyokyuGyoKbn")) Then
                ' A set electricity-supply flag in the basic info clears only the "0" row and ends
                ' this pass. The callers still go on to Calc_3go, so the "1" row is computed
                ' regardless of this flag.
                CalcC06x05x06x03_Clear(r)
                Return ds
            End If

            'NOTE: 「外形標準課税適用法人（海外PE特例や連結納税を含む） (=1)」によっていずれかが「1：はい」の場合以外は、計算を行わない
            Dim GaikeiKazeiKbn As Boolean = NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("GaikeiKazeiKbn"))

            '基本情報
            Dim bR_HtsBasicInfo As DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)
            '別表１　当期純損益金額調整額の計
            Dim r_B05x01 As DataRow = ds.Tables("M_HtsB05x01").Rows(0)
            '別表６(７)　特別税額控除額
            Dim r_B06x07 As DataRow = ds.Tables("M_HtsB06x07").Rows(0)
            '別表６(二十四)　修正申告等に係る事項
            Dim r_B06x24 As DataRow = ds.Tables("M_HtsB06x24").Rows(0)
            '別表６(7)付表６（３）の旧事業年度雇用者給与等支給額　
            Dim r_MotoRow As DataRow = (From row_01 As DataRow In ds.Tables("M_HtsC06x05x03")
                                        Where NStr(row_01("JigyoYoshikiKbn")) = "0").FirstOrDefault
            '別表６(7)付表６（２）の旧事業年度雇用者給与等支給額　
            Dim r_MotoRow02 As DataRow = (From row_02 As DataRow In ds.Tables("M_HtsC06x05x02")
                                          Where NStr(row_02("JigyoYoshikiKbn")) = "0").FirstOrDefault

            '連結法人個人連結区分
            Dim RendoKbn As Boolean = NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("HojinKojinRendoKbn"))

            ' With GaikeiKazeiKbn off, control drops to the empty Else and the row keeps whatever
            ' it held. Nothing is computed, and unlike the electricity and early-year cases
            ' nothing is cleared, so earlier results stay visible.
            If GaikeiKazeiKbn Then
                ' Only business years whose start (Komonsaki.FromJigyoNendo) falls on or after the
                ' first cut-off date are computed. An earlier start clears the row in the matching
                ' Else near the end of the method.
                If DateValue("2022/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                    '期末資本金等の額
                    If RendoKbn Then
                        ' When HojinKojinRendoKbn is set, the year-end capital is overwritten with
                        ' ShihonShusshiSashihikiTsumitate from the B05x01 row; otherwise the value
                        ' already in the row is used as entered. This capital drives the capital
                        ' tests of TekiyoConditionA further down.
                        r("KimatsuShihonkinGaku") = r_B05x01("ShihonShusshiSashihikiTsumitate")
                    End If

                    '所得拡大促進税制時　雇用者給与等支給額
                    r("KoyoshaKyuyoShikyuGaku") = NDec(r("KokunaiKoyoshaKyuyoGaku")) - NDec(r("KyuyoShiharaiKinGaku")) + NDec(r("KoyoAnteiJoseiKingaku"))
                    'NOTE: 0を下回る場合0
                    If NDec(r("KoyoshaKyuyoShikyuGaku")) < 0 Then
                        ' KoyoshaKyuyoShikyuGaku is domestic pay minus deducted pay plus the
                        ' employment subsidy, e.g. 50,000,000 − 3,000,000 + 1,000,000 =
                        ' 48,000,000. It later becomes KoyoshaKyuyoGaku, the minuend of the
                        ' pay-increase amount, so it is kept at zero or above.
                        r("KoyoshaKyuyoShikyuGaku") = 0D
                    End If
                    '調整雇用者給与等支給額　内国法人に係る雇用者給与等支給額　－　給与等の支払額
                    r("ChoseiKoyoshaKyuyoShikyuGaku") = NDec(r("KokunaiKoyoshaKyuyoGaku")) - NDec(r("KyuyoShiharaiKinGaku"))
                    'NOTE: 0を下回る場合0
                    If NDec(r("ChoseiKoyoshaKyuyoShikyuGaku")) < 0 Then
                        ' Same difference without the subsidy, e.g. 50,000,000 − 3,000,000 =
                        ' 47,000,000. It is later copied to ChoseiKoyoshaKyuyoGaku, which is also
                        ' the divisor for every HikazeiKojogaku share, so clamping keeps that
                        ' divisor from going negative.
                        r("ChoseiKoyoshaKyuyoShikyuGaku") = 0D
                    End If
                    '比較雇用者給与等支給額
                    'NOTE: 適用除外事業者でない場合
                    If NBool(r("HikakuKoyoshaKyuyoGakuKbn")) = False Then
                        'NOTE: 分母が0の場合は0
                        If NDec(r("HikakuJigyoTsukisu")) = 0 Then
                            ' HikakuJigyoTsukisu is the divisor of the month scaling in the Else
                            ' branch, so a zero month count yields zero instead of a division.
                            ' Otherwise the amount is (domestic pay + Soto − (deducted pay + Soto)
                            ' + (subsidy + Soto)) × JigyoNendoTsukiRoundUp ÷ HikakuJigyoTsukisu,
                            ' rounded down with 0 digits. For example, (30,000,000 − 2,000,000 +
                            ' 1,000,000) × 12 ÷ 6 = 58,000,000 for a six-month comparison period.
                            r("HikakuKoyoshaKyuyoGaku") = 0D
                        Else
                            'NOTE: (内国法人に係る雇用者給与等支給額　－　国内非永住者以外の居住者若しくは外国法人に支払う給与等 ＋　雇用安定助成金額)　×  (事業年度の月数（最大12） ÷　比較教養者給与等支給額対象事業年度又は連結事業年度の月数　）　端数処理×　法第42条①　　
                            r("HikakuKoyoshaKyuyoGaku") = Math.RoundDown((NDec(r("HikakuKokunaiKyuyoShikyuGaku")) + NDec(r("HikakuKokunaiKyuyoShikyuGakuSoto")) - (NDec(r("HikakuKyuyoShiharaiKinGaku")) + NDec(r("HikakuKyuyoShiharaiKinGakuSoto"))) + (NDec(r("HikakuKoyoAnteiJoseiKingaku")) + NDec(r("HikakuKoyoAnteiJoseiKingakuSoto")))) * Math.Divide(NDec(bR_HtsBasicInfo("JigyoNendoTsukiRoundUp")), NDec(r("HikakuJigyoTsukisu")), 10), 0)
                        End If
                        '比較雇用者給与等支給額　0を下回る場合0
                        If NDec(r("HikakuKoyoshaKyuyoGaku")) < 0 Then
                            ' The clamp runs after either branch, so a negative scaled amount is
                            ' also stored as zero. When HikakuKoyoshaKyuyoGakuKbn is set, this
                            ' whole block is skipped and the HikakuKoyoshaKyuyoGaku already in the
                            ' row is used as entered.
                            r("HikakuKoyoshaKyuyoGaku") = 0D
                        End If
                    End If
                    '継続雇用者比較給与額　除外事業者
                    '　結：(（１月目のから２月目）～（の雇用者給与等支給額　－　）×）　法第42条①　左の額
                    '　個：(（１月目のから２月目）～（の雇用者給与等支給額　－　）×）　1項(一)　括弧書き　左の額
                    'NOTE: 適用除外事業者でない場合
                    If NBool(r("KeizokuKoyoshaHikakuKyuyoGakuKbn")) = False Then
                        'NOTE: 分母が0の場合は0
                        If NDec(r("HikakuJigyoTsukisu")) = 0 Then
                            ' Same month scaling as the comparison amount, but without the subsidy
                            ' terms. With the earlier figures, (30,000,000 − 2,000,000) × 12 ÷ 6 =
                            ' 56,000,000. This result is read again later as
                            ' ChoseiHikakuKoyoshaKyuyoGaku.
                            r("KeizokuKoyoshaHikakuKyuyoGaku") = 0D
                        Else
                            'NOTE: (内国法人に係る雇用者給与等支給額　－　国内非永住者以外の居住者若しくは外国法人に支払う給与等)　×  (事業年度の月数（最大12） ÷　比較教養者給与等支給額対象事業年度又は連結事業年度の月数　）　端数処理×　法第42条①　　
                            r("KeizokuKoyoshaHikakuKyuyoGaku") = Math.RoundDown((NDec(r("HikakuKokunaiKyuyoShikyuGaku")) + NDec(r("HikakuKokunaiKyuyoShikyuGakuSoto")) - (NDec(r("HikakuKyuyoShiharaiKinGaku")) + NDec(r("HikakuKyuyoShiharaiKinGakuSoto")))) * Math.Divide(NDec(bR_HtsBasicInfo("JigyoNendoTsukiRoundUp")), NDec(r("HikakuJigyoTsukisu")), 10), 0)
                        End If
                        '継続雇用者比較給与額　左の額0を下回る場合0
                        If NDec(r("KeizokuKoyoshaHikakuKyuyoGaku")) < 0 Then
                            ' When KeizokuKoyoshaHikakuKyuyoGakuKbn is set, the block is skipped
                            ' and the entered KeizokuKoyoshaHikakuKyuyoGaku stays unchanged.
                            r("KeizokuKoyoshaHikakuKyuyoGaku") = 0D
                        End If
                    End If
                    '適用雇用者給与等支給額控除限度額　法第４２条の１２の５①一　左の額
                    '(適用雇用者給与等支給額　－　適用給与の支払額　＋　雇用安定助成金額)
                    r("TekiyoSashihikiGaku") = NDec(r("TekiyoKoyoshaKyuyoShikyuGaku")) - NDec(r("TekiyoKyuyoTashaShiharaiGaku")) + NDec(r("TekiyoKoyoAnteiJoseiGaku"))
                    '適用・継続　前事業年度雇用者給与等支給額
                    'NOTE: 適用雇用者給与等支給額　－　給与等の支払額　+　雇用安定助成金額
                    r("TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku") = NDec(r("TekiyoSashihikiGaku"))
                    '前事業年度控除額
                    r("ZenJigyoNendoSashihikiGaku") = NDec(r("ZenJigyoNendoKoyoshaKyuyoShikyuGaku")) - NDec(r("ZenJigyoNendoKyuyoTashaShiharaiGaku")) + NDec(r("ZenJigyoNendoKoyoAnteiJoseiGaku"))
                    'NOTE 「前事業年度から継続雇用者比較給与額の計算を行う (ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn)」のチェックがない場合
                    If NBool(r("ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn")) = False Then
                        'NOTE: 「前事業年度控除額」をセット
                        r("ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku") = NDec(r("ZenJigyoNendoSashihikiGaku"))
                    End If
                    '特定期間　差引額
                    '　（適用特定期間　－　給与の支払額　＋　雇用安定助成金額）
                    r("TokuteiSashihikiGaku") = NDec(r("TokuteiKoyoshaKyuyoShikyuGaku")) - NDec(r("TokuteiKyuyoTashaShiharaiGaku")) + NDec(r("TokuteiKoyoAnteiJoseiGaku"))
                    '特定期間　継続雇用者比較給与額
                    'NOTE: 分母が0の場合は0
                    If NDec(r("TokuteiKikanJigyoNendoTsukisu")) = 0 Then
                        ' TokuteiKikanJigyoNendoTsukisu divides in the Else branch, so zero gives
                        ' zero. Otherwise TokuteiSashihikiGaku is scaled to the business year,
                        ' e.g. 9,000,000 × 12 ÷ 3 = 36,000,000 for a three-month period.
                        ' TekiyoSashihikiGaku, ZenJigyoNendoSashihikiGaku, TokuteiSashihikiGaku
                        ' and this scaled amount are not clamped at zero. When
                        ' ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn is set, the entered
                        ' previous-year figure is kept.
                        r("TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku") = 0D
                    Else
                        '特定期間　差引額　×  (事業年度の月数（最大12） ÷　特定期間の月数　）　端数処理×　法第42条⑧　　
                        r("TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku") = Math.RoundDown(NDec(r("TokuteiSashihikiGaku")) * Math.Divide(NDec(bR_HtsBasicInfo("JigyoNendoTsukiRoundUp")), NDec(r("TokuteiKikanJigyoNendoTsukisu")), 10), 0)
                    End If
                    '継続雇用者給与等支給額　法第42条①-2
                    r("KeizokuKoyoshaKyuyoGaku") = NDec(r("TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku"))
                    '継続雇用者比較給与額
                    r("KeizokuKoyoshaHikakkuKyuyoGaku") = NDec(r("ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku")) + NDec(r("TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku"))
                    '継続雇用者給与等支給額の増加額
                    'NOTE: 法第42条1項(4)の計算 継続雇用者給与等支給額－継続雇用者比較給与額
                    r("KeizokuKoyoshaKyuyoShikyuZokaGaku") = NDec(r("KeizokuKoyoshaKyuyoGaku")) - NDec(r("KeizokuKoyoshaHikakkuKyuyoGaku"))
                    'NOTE: 0を下回る場合0
                    If NDec(r("KeizokuKoyoshaKyuyoShikyuZokaGaku")) < 0 Then
                        ' KeizokuKoyoshaKyuyoGaku is TekiyoSashihikiGaku.
                        ' KeizokuKoyoshaHikakkuKyuyoGaku (double k) is the previous-year figure
                        ' plus the scaled specified-period figure, so both add up when both are
                        ' filled. For example, 103,000,000 − 100,000,000 gives an increase of
                        ' 3,000,000. A fall is stored as zero, which makes the computed rate below
                        ' zero as well.
                        r("KeizokuKoyoshaKyuyoShikyuZokaGaku") = 0D
                    End If
                    '継続雇用者給与等支給額の増加額の割合
                    Dim KeizokuKyuyoShikyuZokaRate As Decimal = Nothing
                    'NOTE:「継続雇用者給与等支給額の増加額の割合を入力する (KeizokuKoyoshaKyuyoShikyuZokaRateKbn)」の値がない場合
                    If NBool(r("KeizokuKoyoshaKyuyoShikyuZokaRateKbn")) = False Then
                        '分母の継続雇用者比較給与額が0の場合は0
                        If NDec(r("KeizokuKoyoshaHikakkuKyuyoGaku")) = 0 Then
                            '左の額　＝　継続雇用者給与等支給額の増加額　÷　継続雇用者比較給与額
                            KeizokuKyuyoShikyuZokaRate = 0.00
                        Else
                            ' The rate is the increase divided by KeizokuKoyoshaHikakkuKyuyoGaku
                            ' with 10 passed to Math.Divide, e.g. 3,000,000 ÷ 100,000,000 = 0.03.
                            ' A zero comparison amount short-circuits to 0. With
                            ' KeizokuKoyoshaKyuyoShikyuZokaRateKbn set, the rate already in the
                            ' row is used instead. In both cases the local variable keeps the
                            ' unrounded value that the 0.03 tests below read, while the column
                            ' receives the value rounded down to 5 places.
                            KeizokuKyuyoShikyuZokaRate = Math.Divide(NDec(r("KeizokuKoyoshaKyuyoShikyuZokaGaku")), NDec(r("KeizokuKoyoshaHikakkuKyuyoGaku")), 10)
                        End If
                    Else
                        'NOTE:「継続雇用者給与等支給額の増加額の割合を入力する (KeizokuKoyoshaKyuyoShikyuZokaRateKbn)」の値がある場合
                        KeizokuKyuyoShikyuZokaRate = NDec(r("KeizokuKoyoshaKyuyoShikyuZokaRate"))
                    End If
                    'NOTE:「継続雇用者給与等支給額の増加額の割合については小数点以下第五位未満の端数は切り捨てる」
                    r("KeizokuKoyoshaKyuyoShikyuZokaRate") = Math.RoundDown(KeizokuKyuyoShikyuZokaRate, 5)
                    '雇用者給与等支給額　法第42条①-3
                    r("KoyoshaKyuyoGaku") = NDec(r("KoyoshaKyuyoShikyuGaku"))
                    '比較雇用者給与等支給額
                    r("KoyoshaHikakkuKyuyoGaku") = NDec(r("HikakuKoyoshaKyuyoGaku"))
                    '雇用者給与等支給額の増加額
                    'NOTE: 法第42条1項(4)の計算　雇用者給与等支給額の計算　－　比較雇用者給与等支給額の計　（端数処理：なし）
                    r("KoyoshaKyuyoShikyuZokaGaku") = NDec(r("KoyoshaKyuyoGaku")) - NDec(r("KoyoshaHikakkuKyuyoGaku"))
                    '0に満たない場合はゼロ
                    'NOTE: 0を下回る場合0
                    If NDec(r("KoyoshaKyuyoShikyuZokaGaku")) < 0 Then
                        ' KoyoshaKyuyoGaku and KoyoshaHikakkuKyuyoGaku are copies of
                        ' KoyoshaKyuyoShikyuGaku and HikakuKoyoshaKyuyoGaku. With the earlier
                        ' numbers, 48,000,000 − 58,000,000 is negative and is stored as zero here.
                        r("KoyoshaKyuyoShikyuZokaGaku") = 0D
                    End If
                    '雇用者給与等支給額の増加額の割合
                    Dim KoyoKyuyoShikyuZokaRate As Decimal = Nothing
                    'NOTE:「雇用者給与等支給額の増加額の割合を入力する　KoyoshaKyuyoShikyuZokaRateKbn」がチェックされていない場合
                    If NBool(r("KoyoshaKyuyoShikyuZokaRateKbn")) = False Then
                        '分母の比較雇用者給与等支給額（KoyoshaHikakkuKyuyoGaku）が0の場合は0
                        If NDec(r("KoyoshaHikakkuKyuyoGaku")) = 0 Then
                            '左の額　＝　雇用者給与等支給額の増加額　÷　比較雇用者給与等支給額
                            KoyoKyuyoShikyuZokaRate = 0.00
                        Else
                            ' Rate = increase ÷ KoyoshaHikakkuKyuyoGaku, e.g. 870,000 ÷ 58,000,000
                            ' = 0.015, exactly the threshold TekiyoConditionB tests. When
                            ' KoyoshaKyuyoShikyuZokaRateKbn is set, the rate already in the row is
                            ' taken instead.
                            KoyoKyuyoShikyuZokaRate = Math.Divide(NDec(r("KoyoshaKyuyoShikyuZokaGaku")), NDec(r("KoyoshaHikakkuKyuyoGaku")), 10)
                        End If
                    Else
                        'NOTE:「雇用者給与等支給額の増加額の割合を入力する　KoyoshaKyuyoShikyuZokaRateKbn」がチェックされている場合
                        KoyoKyuyoShikyuZokaRate = NDec(r("KoyoshaKyuyoShikyuZokaRate"))
                    End If
                    'NOTE:「雇用者給与等支給額の増加額の割合については小数点以下第五位未満の端数は切り捨てる」
                    r("KoyoshaKyuyoShikyuZokaRate") = Math.RoundDown(KoyoKyuyoShikyuZokaRate, 5)

                    '適用判定
                    'NOTE: 「①期末資本金等の額が10億円以上」かつ「②常時使用する国内雇用者の数が1,000人以上」かつ「③マルチステークホルダー方針の公表」の場合
                    Dim TekiyoConditionA As Boolean = False
                    ' The four If blocks only ever set TekiyoConditionA to True, never back to
                    ' False, so it ends True as soon as any one matches. The employee count comes
                    ' from the B06x07 row, MultiStakeHolderKbn from the B06x24 row, and the
                    ' capital from this row.
                    If (1000000000 <= NDec(r("KimatsuShihonkinGaku"))) AndAlso (1000 <= NDec(r_B06x07("KimatsujugyoinSu"))) AndAlso (NBool(r_B06x24("MultiStakeHolderKbn"))) Then
                        TekiyoConditionA = True
                    End If
                    'NOTE: 「②常時使用する国内雇用者の数が2,000人超」かつ「③マルチステークホルダー方針の公表」の場合
                    If 2000 < NDec(r_B06x07("KimatsujugyoinSu")) AndAlso NBool(r_B06x24("MultiStakeHolderKbn")) Then
                        ' No capital test here: more than 2,000 employees with MultiStakeHolderKbn
                        ' set is enough on its own.
                        TekiyoConditionA = True
                    End If
                    'NOTE: 「①期末資本金等の額が10億円未満」かつ「②常時使用する国内雇用者の数」が2,000人以下の場合
                    If NDec(r("KimatsuShihonkinGaku")) < 1000000000 AndAlso NDec(r_B06x07("KimatsujugyoinSu")) <= 2000 Then
                        ' Capital under 1,000,000,000 with at most 2,000 employees matches without
                        ' MultiStakeHolderKbn, so capital 500,000,000 with 1,500 employees gives
                        ' True. Capital 2,000,000,000 with 1,500 employees and MultiStakeHolderKbn
                        ' off matches none of the four blocks and stays False.
                        TekiyoConditionA = True
                    End If

                    ' Fewer than 1,000 employees matches regardless of capital or
                    ' MultiStakeHolderKbn.
                    If NDec(r_B06x07("KimatsujugyoinSu")) < 1000 Then
                        TekiyoConditionA = True
                    End If

                    '（最初の改正部分）適用判定　①
                    Dim TekiyoConditionB As Boolean = False
                    ' TekiyoConditionB needs all three of these: a business year starting on or
                    ' after the later cut-off date, TekiyoKbn2 equal to "2" in the B06x24 row, and
                    ' the local pay-increase rate at or above 0.015. It ignores TekiyoConditionA.
                    If (DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo) AndAlso (NStr(r_B06x24("TekiyoKbn2")) = "2") AndAlso (0.015D <= KoyoKyuyoShikyuZokaRate) Then
                        TekiyoConditionB = True
                    End If

                    '適用法人判定
                    If TekiyoConditionB = True Then
                        ' TekiyoConditionB alone makes the row applicable. Otherwise the
                        ' continuing-employee rate must reach 0.03 and TekiyoConditionA must hold,
                        ' so a rate of 0.029 with TekiyoConditionA True and TekiyoConditionB False
                        ' ends in False.
                        r("TekiyoKahiKbn") = True
                    ElseIf (0.03D <= KeizokuKyuyoShikyuZokaRate) AndAlso (TekiyoConditionA = True) Then
                        r("TekiyoKahiKbn") = True
                    Else
                        r("TekiyoKahiKbn") = False
                    End If

                    '調整給与
                    r("ChoseiKoyoshaKyuyoGaku") = NDec(r("ChoseiKoyoshaKyuyoShikyuGaku"))
                    '調整比較給与
                    r("ChoseiHikakuKoyoshaKyuyoGaku") = NDec(r("KeizokuKoyoshaHikakuKyuyoGaku"))
                    '調整給与等支給額　JOQDAN_指摘対応 EKT2306001_20230809
                    'NOTE: 0を下回る場合0
                    r("ChoseiKoyoshaKyuyoShikyuZokaGaku") = NDec(r("ChoseiKoyoshaKyuyoGaku")) - NDec(r("ChoseiHikakuKoyoshaKyuyoGaku"))
                    ' ChoseiKoyoshaKyuyoGaku copies ChoseiKoyoshaKyuyoShikyuGaku.
                    ' ChoseiHikakuKoyoshaKyuyoGaku copies KeizokuKoyoshaHikakuKyuyoGaku (single k,
                    ' the month-scaled figure without subsidy), not
                    ' KeizokuKoyoshaHikakkuKyuyoGaku. With the earlier numbers, 47,000,000 −
                    ' 56,000,000 is negative and becomes zero.
                    If NDec(r("ChoseiKoyoshaKyuyoShikyuZokaGaku")) < 0 Then
                        r("ChoseiKoyoshaKyuyoShikyuZokaGaku") = 0D
                    End If

                    '税額控除額を計算する基となる金額　JOQDAN_指摘対応 EKT2306001_20230810
                    r("KojoNewKoyoshaKyuyoGaku") = System.Math.Min(NDec(r("KoyoshaKyuyoShikyuZokaGaku")), NDec(r("ChoseiKoyoshaKyuyoShikyuZokaGaku")))

                    ' 付表6(3)か付表6(2)を取得
                    '労働者派遣料方式――労働者派遣等に対する報酬の額（外国税額控除額の計算の基となった金額）
                    r("RodoshaHakenHoshuKyuyogaku") = NDec(r_MotoRow("HoshuKyuyoTotal"))
                    '派遣受入者に対して支払った金額の総額（外国税額控除額の計算の基となった金額）
                    r("RodoshaHakenHoshuKyuyogakuTotal") = NDec(r_MotoRow("RodoshaShiharaiTotal"))
                    '派遣先に対して支払った金額の総額（外国税額控除額の計算の基となった金額）
                    r("RodoshaHakenHakensakiShiharaiKingakuTotal") = NDec(r_MotoRow("RodoHakensakiShiharaiTotal"))
                    ' ②賃金加算額　以下の計算式で得られる額によります
                    ' （派遣先に対して支払った金額の総額 × 75 / 100 と派遣受入者に対して支払った金額の総額との少ない方の金額 (１円未満切捨て)
                    r("RodoshaHakenShogaku") = Math.RoundDown(System.Math.Min(NDec(r("RodoshaHakenHoshuKyuyogakuTotal")), Math.RoundDown(NDec(r("RodoshaHakenHakensakiShiharaiKingakuTotal")) * 0.75D, 0)), 0)
                    '控除対象新規雇用者給与等支給額として法第42条の12の5第2項第2号に規定する控除対象新規雇用者給与等支給額とみなした金額を計算した場合の法第42条の12第1項の規定による控除対象新規雇用者給与等支給額とみなした金額とに関する調整額の計算
                    If NDec(r("RodoshaHakenHoshuKyuyogaku")) + NDec(r("RodoshaHakenShogaku")) = 0 Then
                        '適用対象となる労働者派遣料方式に係る事業が含まれる場合――
                        'NOTE: (イ)又は(ロ)に掲げる金額の合計額が零である場合には、零
                        r("RodoshaHakenKojogaku") = 0D
                    Else
                        ' KojoNewKoyoshaKyuyoGaku is the smaller of two clamped increases, so it
                        ' is zero or more. RodoshaHakenShogaku is the smaller of
                        ' RodoshaHakenHoshuKyuyogakuTotal and
                        ' RodoshaHakenHakensakiShiharaiKingakuTotal × 0.75 rounded down; for
                        ' example, 1,000,001 × 0.75 = 750,000.75 → 750,000, which against 800,000
                        ' gives 750,000. The share is KojoNewKoyoshaKyuyoGaku × Hoshu ÷ (Hoshu +
                        ' Shogaku), e.g. 1,000,000 × 250,000 ÷ 1,000,000 = 250,000. The zero-sum
                        ' test guards the division.
                        r("RodoshaHakenKojogaku") = Math.RoundDown(NDec(r("KojoNewKoyoshaKyuyoGaku")) * Math.Divide(NDec(r("RodoshaHakenHoshuKyuyogaku")), NDec(r("RodoshaHakenHoshuKyuyogaku")) + NDec(r("RodoshaHakenShogaku")), 10), 0)
                    End If

                    '/// 別表6(7)付表6（3）で計算
                    'NOTE:「HikazeiKojogakuKbn」にチェックが入っていない場合
                    If NBool(r("HikazeiKojogakuKbn")) = False Then
                        'NOTE: 労働者派遣に係る控除額がある場合
                        If 0 < NDec(r("RodoshaHakenKojogaku")) Then
                            '非課税所得金額ありの場合
                            If 0 < NDec(r("HikazeiShunyukazeiJigyogaku")) Then
                                ' HikazeiKojogaku is computed only while HikazeiKojogakuKbn is
                                ' off; otherwise the entered value stays. The base is
                                ' RodoshaHakenKojogaku when positive, else
                                ' KojoNewKoyoshaKyuyoGaku. The numerator is
                                ' HikazeiShunyukazeiJigyogaku when positive, else
                                ' HikazeiShotokukazeiJigyogaku. ChoseiKoyoshaKyuyoGaku is the
                                ' divisor in every branch, so each branch first requires it to be
                                ' positive. Example: 250,000 × 300,000 ÷ 1,200,000 = 62,500.
                                If 0 < NDec(r("ChoseiKoyoshaKyuyoGaku")) Then
                                    '左の額　＝　法第42条の12の5第1項の規定の適用を受ける場合にその適用を受けることとなる金額　×　（表②、③イ又はロの金額　／　表④④イ又はロの金額　）
                                    '「表②③④」＝(12の5Calc_別表6(7)付表6関連の表2_Ver.0.1.xlsx『Sheet:表②③④』)
                                    r("HikazeiKojogaku") = Math.RoundDown(NDec(r("RodoshaHakenKojogaku")) * Math.Divide(NDec(r("HikazeiShunyukazeiJigyogaku")), NDec(r("ChoseiKoyoshaKyuyoGaku")), 10), 0)
                                Else
                                    ' A non-positive ChoseiKoyoshaKyuyoGaku gives zero instead of
                                    ' a division.
                                    r("HikazeiKojogaku") = 0D
                                End If
                            Else
                                '非課税所得金額なしの場合
                                If 0 < NDec(r("ChoseiKoyoshaKyuyoGaku")) Then
                                    ' Same share, but HikazeiShotokukazeiJigyogaku becomes the
                                    ' numerator because HikazeiShunyukazeiJigyogaku is not
                                    ' positive.
                                    r("HikazeiKojogaku") = Math.RoundDown(NDec(r("RodoshaHakenKojogaku")) * Math.Divide(NDec(r("HikazeiShotokukazeiJigyogaku")), NDec(r("ChoseiKoyoshaKyuyoGaku")), 10), 0)
                                    '「表①②」=(12の5Calc_別表6(7)付表6関連の表2_Ver.0.1.xlsx『Sheet:表①②』)
                                Else
                                    r("HikazeiKojogaku") = 0D
                                End If
                            End If
                        Else
                            '非課税所得金額ありの場合
                            If 0 < NDec(r("HikazeiShunyukazeiJigyogaku")) Then
                                If 0 < NDec(r("ChoseiKoyoshaKyuyoGaku")) Then
                                    ' With no dispatch share, KojoNewKoyoshaKyuyoGaku is the base,
                                    ' e.g. 1,000,000 × 300,000 ÷ 1,200,000 = 250,000.
                                    r("HikazeiKojogaku") = Math.RoundDown(NDec(r("KojoNewKoyoshaKyuyoGaku")) * Math.Divide(NDec(r("HikazeiShunyukazeiJigyogaku")), NDec(r("ChoseiKoyoshaKyuyoGaku")), 10), 0)
                                Else
                                    r("HikazeiKojogaku") = 0D
                                End If
                                '非課税所得金額なしの場合
                            ElseIf 0 < NDec(r("ChoseiKoyoshaKyuyoGaku")) Then
                                ' Reached when HikazeiShunyukazeiJigyogaku is not positive;
                                ' HikazeiShotokukazeiJigyogaku then supplies the numerator over
                                ' the same divisor.
                                r("HikazeiKojogaku") = Math.RoundDown(NDec(r("KojoNewKoyoshaKyuyoGaku")) * Math.Divide(NDec(r("HikazeiShotokukazeiJigyogaku")), NDec(r("ChoseiKoyoshaKyuyoGaku")), 10), 0)
                            Else
                                r("HikazeiKojogaku") = 0D
                            End If
                        End If
                    End If

                    '保守的な給与額
                    r("HoshuKyuyoGaku") = NDec(r_MotoRow02("HoshuKyuyoGaku"))
                    '旧第42条の12の４項　（本文）　雇用安定控除額
                    r("KoyoAnteiKoyoAnteiKojogaku") = NDec(r_MotoRow02("KoyoKojoGaku"))
                    '旧42条の12の４項　（本文）後　調整率の分子の額　別表６（７）付表６（２）（５）に転記・記載上の注意（３）から
                    r("KoyoAnteiKojogakuChoseiRateBunshi") = NDec(r("HoshuKyuyoGaku")) - NDec(r("KoyoAnteiKoyoAnteiKojogaku"))
                    '旧第42条の12の４項後　調整率の分母の額　別表６（７）付表６（２）（５）に転記・記載上の注意（３）
                    r("KoyoAnteiKojogakuChoseiRateBunbo") = NDec(r("HoshuKyuyoGaku"))
                    '旧第42条の12の４項後　調整率　左の額　＝　（表⑨、⑩イ又はロの額　／　表⑪、⑫イ又はロの額）　（端数処理：小数点以下１０位未満の端数切捨て）
                    '『Sheet:表⑨⑩⑪⑫』(12の5Calc_別表6(7)付表6関連の表2_Ver.0.1.xlsx)
                    Dim TekiyoKbn2Deeme As Boolean = False
                    'NOTE: 継続雇用者給与等支給額の増加額の割合が3%以上、かつ適用可の場合
                    If 0.03D <= KeizokuKyuyoShikyuZokaRate AndAlso NBool(r("TekiyoKahiKbn")) Then
                        ' HoshuKyuyoGaku and KoyoKojoGaku come from the M_HtsC06x05x02 row with
                        ' the same key. The adjustment ratio is (HoshuKyuyoGaku −
                        ' KoyoAnteiKoyoAnteiKojogaku) ÷ HoshuKyuyoGaku, e.g. (2,000,000 − 500,000)
                        ' ÷ 2,000,000 = 0.75. TekiyoKbn2Deeme needs both the 0.03 continuing rate
                        ' and TekiyoKahiKbn, so a row made applicable only through
                        ' TekiyoConditionB, with a continuing rate under 0.03, gets False here.
                        TekiyoKbn2Deeme = True
                    Else
                        TekiyoKbn2Deeme = False
                    End If
                    'NOTE: 「雇用安定控除：適用要件②を満たすとみなす(FukakachiKojogakuKbn)」　にチェックがない
                    If NBool(r("FukakachiKojogakuKbn")) = False Then
                        'NOTE: 清算法人区分が「0」、かつ適用要件を満たし、かつ調整率の分母の額が0より大きい場合
                        If NStr(bR_HtsBasicInfo("SeisanHojinKbn")) = "0" AndAlso TekiyoKbn2Deeme = True AndAlso 0 < NDec(r("KoyoAnteiKojogakuChoseiRateBunbo")) Then
                            '2．「(1)」の「ア　法第42条の12の5第1項の規定の適用を受ける場合にその適用を受けることとなる金額」がある場合（ステップ3の５の表の値が入力されている場合）法第42条の12第1項の規定による控除すべき金額
                            If 0 < NDec(r("HikazeiKojogaku")) Then
                                '左の額　＝　（（表⑭-①額　－　表⑭-③額）×　（表⑨、⑩イ又はロの額　／　表11、⑫イ又はロの額　）　と （表⑭-②額　－　表⑭-③額）×（表⑨、⑩イ又はロの額　／　表11、⑫イ又はロの額　）とのいずれか少ない額　）	（端数処理：１円未満の端数切捨て）
                                '（適用事業年度ごとに計算します。）	
                                r("FukakachiKojogaku") = Math.RoundDown(NDec(r("HikazeiKojogaku")) * Math.Divide(NDec(r("KoyoAnteiKojogakuChoseiRateBunshi")), NDec(r("KoyoAnteiKojogakuChoseiRateBunbo")), 10), 0)
                            ElseIf 0 < NDec(r("RodoshaHakenKojogaku")) Then
                                '労働者派遣料方式となる事業の場合――
                                'NOTE:（次の（イ）に掲げる金額と（ロ）に掲げる金額とのいずれか少ない額（適用事業年度ごとに計算します。）
                                '（イ）（ロ）外国税額控除額の計算の基となった金額　×　（表⑨、⑩イ又はロの額　／　表11、⑫イ又はロの額　）
                                'NOTE: 下記と異なる
                                r("FukakachiKojogaku") = Math.RoundDown(NDec(r("RodoshaHakenKojogaku")) * Math.Divide(NDec(r("KoyoAnteiKojogakuChoseiRateBunshi")), NDec(r("KoyoAnteiKojogakuChoseiRateBunbo")), 10), 0)
                            Else
                                ' The base falls through in order: HikazeiKojogaku when positive,
                                ' then RodoshaHakenKojogaku when positive, then
                                ' KojoNewKoyoshaKyuyoGaku. Each base is multiplied by the ratio
                                ' and rounded down, e.g. 62,500 × 0.75 = 46,875. The enclosing
                                ' test on KoyoAnteiKojogakuChoseiRateBunbo keeps the divisor above
                                ' zero.
                                r("FukakachiKojogaku") = Math.RoundDown(NDec(r("KojoNewKoyoshaKyuyoGaku")) * Math.Divide(NDec(r("KoyoAnteiKojogakuChoseiRateBunshi")), NDec(r("KoyoAnteiKojogakuChoseiRateBunbo")), 10), 0)
                                '「第42条の12の5.xlsx」の「５．同じくステップ２の「旧42条の12の4第2項の規定による控除すべき金額の計算の明細」の「（２）」の（イ）(ロ）に掲げる金額」は左と同じ
                            End If
                        Else
                            ' Zero whenever SeisanHojinKbn is not "0", TekiyoKbn2Deeme is False,
                            ' or HoshuKyuyoGaku is not positive. When FukakachiKojogakuKbn is set,
                            ' none of this runs and the entered FukakachiKojogaku is kept.
                            r("FukakachiKojogaku") = 0D
                        End If
                    End If
                Else
                    ' Business years starting before the first cut-off date have every input and
                    ' computed column of this row cleared.
                    CalcC06x05x06x03_Clear(r)
                End If
            Else
                '計算の対象外
            End If


            ' The DataSet returned is the one passed in; all changes were made through r.
            Return ds
        End Function
#End Region

#Region "計算処理 HtsC06x05x06x03CalcLogic"
        ''' <summary>
        ''' 計算処理を行う 個別指定分
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="ds"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Calc_3go(ByVal UserContext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet

            '②事業単位税額の３号事業に関する（法３附則8②）________________________________________________________________________________________
            Dim r As DataRow = (From row As DataRow In ds.Tables("M_HtsC06x05x06x03")
                                Where NStr(row("JigyoYoshikiKbn")) = "1").FirstOrDefault

            'NOTE: 基本情報の事業様式区分が０のとき計算をしない
            If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "0" Then
                ' This pass targets the M_HtsC06x05x06x03 row keyed "1" and reads the C06x05x03
                ' and C06x05x02 rows with the same key. When the basic info's JigyoYoshikiKbn is
                ' "0", that row is cleared and nothing is computed. There is no electricity-supply
                ' check in this pass.
                CalcC06x05x06x03_Clear(r)
                Return ds
            End If

            'NOTE: 「外形標準課税適用法人（海外PE特例や連結納税を含む） (=1)」によっていずれかが「1：はい」の場合以外は、計算を行わない
            Dim GaikeiKazeiKbn As Boolean = NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("GaikeiKazeiKbn"))

            '基本情報
            Dim bR_HtsBasicInfo As DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)

            '別表１　当期純損益金額調整額の計
            Dim r_B05x01 As DataRow = ds.Tables("M_HtsB05x01").Rows(0)
            '別表６(７)　特別税額控除額
            Dim r_B06x07 As DataRow = ds.Tables("M_HtsB06x07").Rows(0)
            '別表６(二十四)　修正申告等に係る事項
            Dim r_B06x24 As DataRow = ds.Tables("M_HtsB06x24").Rows(0)
            '別表６(7)付表６（３）の旧事業年度雇用者給与等支給額　
            Dim r_MotoRow As DataRow = (From row_01 As DataRow In ds.Tables("M_HtsC06x05x03")
                                        Where NStr(row_01("JigyoYoshikiKbn")) = "1").FirstOrDefault
            '別表６(7)付表６（２）の旧事業年度雇用者給与等支給額　
            Dim r_MotoRow02 As DataRow = (From row_02 As DataRow In ds.Tables("M_HtsC06x05x02")
                                          Where NStr(row_02("JigyoYoshikiKbn")) = "1").FirstOrDefault

            '連結法人個人連結区分
            Dim RendoKbn As Boolean = NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("HojinKojinRendoKbn"))

            ' Same gate as Calc: with GaikeiKazeiKbn off, the "1" row is left as it was, not
            ' cleared.
            If GaikeiKazeiKbn Then
                ' From here the steps repeat Calc's formulas one for one, so the "0" and "1" rows
                ' follow identical rules only while both methods are edited together.
                If DateValue("2022/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                    '期末資本金等の額
                    If RendoKbn Then
                        ' The B05x01, B06x07 and B06x24 rows are the same first rows Calc reads,
                        ' so both target rows are tested against the same employee count,
                        ' MultiStakeHolderKbn and TekiyoKbn2.
                        r("KimatsuShihonkinGaku") = r_B05x01("ShihonShusshiSashihikiTsumitate")
                    End If

                    '所得拡大促進税制時　雇用者給与等支給額
                    r("KoyoshaKyuyoShikyuGaku") = NDec(r("KokunaiKoyoshaKyuyoGaku")) - NDec(r("KyuyoShiharaiKinGaku")) + NDec(r("KoyoAnteiJoseiKingaku"))
                    'NOTE: 0を下回る場合0
                    If NDec(r("KoyoshaKyuyoShikyuGaku")) < 0 Then
                        ' Example: 20,000,000 − 25,000,000 + 1,000,000 = −4,000,000, stored as 0.
                        r("KoyoshaKyuyoShikyuGaku") = 0D
                    End If
                    '調整雇用者給与等支給額　内国法人に係る雇用者給与等支給額　－　給与等の支払額
                    r("ChoseiKoyoshaKyuyoShikyuGaku") = NDec(r("KokunaiKoyoshaKyuyoGaku")) - NDec(r("KyuyoShiharaiKinGaku"))
                    'NOTE: 0を下回る場合0
                    If NDec(r("ChoseiKoyoshaKyuyoShikyuGaku")) < 0 Then
                        r("ChoseiKoyoshaKyuyoShikyuGaku") = 0D
                    End If
                    '比較雇用者給与等支給額
                    'NOTE: 適用除外事業者でない場合
                    If NBool(r("HikakuKoyoshaKyuyoGakuKbn")) = False Then
                        'NOTE: 分母が0の場合は0
                        If NDec(r("HikakuJigyoTsukisu")) = 0 Then
                            ' With a full comparison year the scaling leaves the amount unchanged,
                            ' e.g. 10,000,000 × 12 ÷ 12 = 10,000,000.
                            r("HikakuKoyoshaKyuyoGaku") = 0D
                        Else
                            'NOTE: (内国法人に係る雇用者給与等支給額　－　国内非永住者以外の居住者若しくは外国法人に支払う給与等 ＋　雇用安定助成金額)　×  (事業年度の月数（最大12） ÷　比較教養者給与等支給額対象事業年度又は連結事業年度の月数　）　端数処理×　法第42条①　　
                            r("HikakuKoyoshaKyuyoGaku") = Math.RoundDown((NDec(r("HikakuKokunaiKyuyoShikyuGaku")) + NDec(r("HikakuKokunaiKyuyoShikyuGakuSoto")) - (NDec(r("HikakuKyuyoShiharaiKinGaku")) + NDec(r("HikakuKyuyoShiharaiKinGakuSoto"))) + (NDec(r("HikakuKoyoAnteiJoseiKingaku")) + NDec(r("HikakuKoyoAnteiJoseiKingakuSoto")))) * Math.Divide(NDec(bR_HtsBasicInfo("JigyoNendoTsukiRoundUp")), NDec(r("HikakuJigyoTsukisu")), 10), 0)
                        End If
                        '比較雇用者給与等支給額　0を下回る場合0
                        If NDec(r("HikakuKoyoshaKyuyoGaku")) < 0 Then
                            r("HikakuKoyoshaKyuyoGaku") = 0D
                        End If
                    End If
                    '継続雇用者比較給与額　除外事業者
                    '　結：(（１月目のから２月目）～（の雇用者給与等支給額　－　）×）　法第42条①　左の額
                    '　個：(（１月目のから２月目）～（の雇用者給与等支給額　－　）×）　1項(一)　括弧書き　左の額
                    'NOTE: 適用除外事業者でない場合
                    If NBool(r("KeizokuKoyoshaHikakuKyuyoGakuKbn")) = False Then
                        'NOTE: 分母が0の場合は0
                        If NDec(r("HikakuJigyoTsukisu")) = 0 Then
                            ' A zero month count avoids the division; when
                            ' KeizokuKoyoshaHikakuKyuyoGakuKbn is set, the entered amount is kept.
                            r("KeizokuKoyoshaHikakuKyuyoGaku") = 0D
                        Else
                            'NOTE: (内国法人に係る雇用者給与等支給額　－　国内非永住者以外の居住者若しくは外国法人に支払う給与等)　×  (事業年度の月数（最大12） ÷　比較教養者給与等支給額対象事業年度又は連結事業年度の月数　）　端数処理×　法第42条①　　
                            r("KeizokuKoyoshaHikakuKyuyoGaku") = Math.RoundDown((NDec(r("HikakuKokunaiKyuyoShikyuGaku")) + NDec(r("HikakuKokunaiKyuyoShikyuGakuSoto")) - (NDec(r("HikakuKyuyoShiharaiKinGaku")) + NDec(r("HikakuKyuyoShiharaiKinGakuSoto")))) * Math.Divide(NDec(bR_HtsBasicInfo("JigyoNendoTsukiRoundUp")), NDec(r("HikakuJigyoTsukisu")), 10), 0)
                        End If
                        '継続雇用者比較給与額　左の額0を下回る場合0
                        If NDec(r("KeizokuKoyoshaHikakuKyuyoGaku")) < 0 Then
                            r("KeizokuKoyoshaHikakuKyuyoGaku") = 0D
                        End If
                    End If
                    '適用雇用者給与等支給額控除限度額　法第４２条の１２の５①一　左の額
                    '(適用雇用者給与等支給額　－　適用給与の支払額　＋　雇用安定助成金額)
                    r("TekiyoSashihikiGaku") = NDec(r("TekiyoKoyoshaKyuyoShikyuGaku")) - NDec(r("TekiyoKyuyoTashaShiharaiGaku")) + NDec(r("TekiyoKoyoAnteiJoseiGaku"))
                    '適用・継続　前事業年度雇用者給与等支給額
                    'NOTE: 適用雇用者給与等支給額　－　給与等の支払額　+　雇用安定助成金額
                    r("TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku") = NDec(r("TekiyoSashihikiGaku"))
                    '前事業年度控除額
                    r("ZenJigyoNendoSashihikiGaku") = NDec(r("ZenJigyoNendoKoyoshaKyuyoShikyuGaku")) - NDec(r("ZenJigyoNendoKyuyoTashaShiharaiGaku")) + NDec(r("ZenJigyoNendoKoyoAnteiJoseiGaku"))
                    'NOTE 「前事業年度から継続雇用者比較給与額の計算を行う (ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn)」のチェックがない場合
                    If NBool(r("ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn")) = False Then
                        'NOTE: 「前事業年度控除額」をセット
                        r("ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku") = NDec(r("ZenJigyoNendoSashihikiGaku"))
                    End If
                    '特定期間　差引額
                    '　（適用特定期間　－　給与の支払額　＋　雇用安定助成金額）
                    r("TokuteiSashihikiGaku") = NDec(r("TokuteiKoyoshaKyuyoShikyuGaku")) - NDec(r("TokuteiKyuyoTashaShiharaiGaku")) + NDec(r("TokuteiKoyoAnteiJoseiGaku"))
                    '特定期間　継続雇用者比較給与額
                    'NOTE: 分母が0の場合は0
                    If NDec(r("TokuteiKikanJigyoNendoTsukisu")) = 0 Then
                        ' Example: TokuteiSashihikiGaku 4,000,000 over a 6-month period in a
                        ' 12-month year gives 8,000,000.
                        r("TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku") = 0D
                    Else
                        '特定期間　差引額　×  (事業年度の月数（最大12） ÷　特定期間の月数　）　端数処理×　法第42条⑧　　
                        r("TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku") = Math.RoundDown(NDec(r("TokuteiSashihikiGaku")) * Math.Divide(NDec(bR_HtsBasicInfo("JigyoNendoTsukiRoundUp")), NDec(r("TokuteiKikanJigyoNendoTsukisu")), 10), 0)
                    End If
                    '継続雇用者給与等支給額　法第42条①-2
                    r("KeizokuKoyoshaKyuyoGaku") = NDec(r("TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku"))
                    '継続雇用者比較給与額
                    r("KeizokuKoyoshaHikakkuKyuyoGaku") = NDec(r("ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku")) + NDec(r("TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku"))
                    '継続雇用者給与等支給額の増加額
                    'NOTE: 法第42条1項(4)の計算 継続雇用者給与等支給額－継続雇用者比較給与額
                    r("KeizokuKoyoshaKyuyoShikyuZokaGaku") = NDec(r("KeizokuKoyoshaKyuyoGaku")) - NDec(r("KeizokuKoyoshaHikakkuKyuyoGaku"))
                    'NOTE: 0を下回る場合0
                    If NDec(r("KeizokuKoyoshaKyuyoShikyuZokaGaku")) < 0 Then
                        ' A negative continuing increase is stored as zero, so the computed rate
                        ' below is also zero.
                        r("KeizokuKoyoshaKyuyoShikyuZokaGaku") = 0D
                    End If
                    '継続雇用者給与等支給額の増加額の割合
                    Dim KeizokuKyuyoShikyuZokaRate As Decimal = Nothing
                    'NOTE:「継続雇用者給与等支給額の増加額の割合を入力する (KeizokuKoyoshaKyuyoShikyuZokaRateKbn)」の値がない場合
                    If NBool(r("KeizokuKoyoshaKyuyoShikyuZokaRateKbn")) = False Then
                        '分母の継続雇用者比較給与額が0の場合は0
                        If NDec(r("KeizokuKoyoshaHikakkuKyuyoGaku")) = 0 Then
                            '左の額　＝　継続雇用者給与等支給額の増加額　÷　継続雇用者比較給与額
                            KeizokuKyuyoShikyuZokaRate = 0.00
                        Else
                            ' Example: 300,000 ÷ 12,000,000 = 0.025, below the 0.03
                            ' continuing-rate threshold.
                            KeizokuKyuyoShikyuZokaRate = Math.Divide(NDec(r("KeizokuKoyoshaKyuyoShikyuZokaGaku")), NDec(r("KeizokuKoyoshaHikakkuKyuyoGaku")), 10)
                        End If
                    Else
                        'NOTE:「継続雇用者給与等支給額の増加額の割合を入力する (KeizokuKoyoshaKyuyoShikyuZokaRateKbn)」の値がある場合
                        KeizokuKyuyoShikyuZokaRate = NDec(r("KeizokuKoyoshaKyuyoShikyuZokaRate"))
                    End If
                    'NOTE:「継続雇用者給与等支給額の増加額の割合については小数点以下第五位未満の端数は切り捨てる」
                    r("KeizokuKoyoshaKyuyoShikyuZokaRate") = Math.RoundDown(KeizokuKyuyoShikyuZokaRate, 5)
                    '雇用者給与等支給額　法第42条①-3
                    r("KoyoshaKyuyoGaku") = NDec(r("KoyoshaKyuyoShikyuGaku"))
                    '比較雇用者給与等支給額
                    r("KoyoshaHikakkuKyuyoGaku") = NDec(r("HikakuKoyoshaKyuyoGaku"))
                    '雇用者給与等支給額の増加額
                    'NOTE: 法第42条1項(4)の計算　雇用者給与等支給額の計算　－　比較雇用者給与等支給額の計　（端数処理：なし）
                    r("KoyoshaKyuyoShikyuZokaGaku") = NDec(r("KoyoshaKyuyoGaku")) - NDec(r("KoyoshaHikakkuKyuyoGaku"))
                    '0に満たない場合はゼロ
                    'NOTE: 0を下回る場合0
                    If NDec(r("KoyoshaKyuyoShikyuZokaGaku")) < 0 Then
                        ' Stored as zero so that KojoNewKoyoshaKyuyoGaku, the minimum of two
                        ' increases, is never negative.
                        r("KoyoshaKyuyoShikyuZokaGaku") = 0D
                    End If
                    '雇用者給与等支給額の増加額の割合
                    Dim KoyoKyuyoShikyuZokaRate As Decimal = Nothing
                    'NOTE:「雇用者給与等支給額の増加額の割合を入力する　KoyoshaKyuyoShikyuZokaRateKbn」がチェックされていない場合
                    If NBool(r("KoyoshaKyuyoShikyuZokaRateKbn")) = False Then
                        '分母の比較雇用者給与等支給額（KoyoshaHikakkuKyuyoGaku）が0の場合は0
                        If NDec(r("KoyoshaHikakkuKyuyoGaku")) = 0 Then
                            '左の額　＝　雇用者給与等支給額の増加額　÷　比較雇用者給与等支給額
                            KoyoKyuyoShikyuZokaRate = 0.00
                        Else
                            ' It is this local value, not the column rounded down to 5 places,
                            ' that TekiyoConditionB compares with 0.015.
                            KoyoKyuyoShikyuZokaRate = Math.Divide(NDec(r("KoyoshaKyuyoShikyuZokaGaku")), NDec(r("KoyoshaHikakkuKyuyoGaku")), 10)
                        End If
                    Else
                        'NOTE:「雇用者給与等支給額の増加額の割合を入力する　KoyoshaKyuyoShikyuZokaRateKbn」がチェックされている場合
                        KoyoKyuyoShikyuZokaRate = NDec(r("KoyoshaKyuyoShikyuZokaRate"))
                    End If
                    'NOTE:「雇用者給与等支給額の増加額の割合については小数点以下第五位未満の端数は切り捨てる」
                    r("KoyoshaKyuyoShikyuZokaRate") = Math.RoundDown(KoyoKyuyoShikyuZokaRate, 5)

                    '適用判定
                    'NOTE: 「①期末資本金等の額が10億円以上」かつ「②常時使用する国内雇用者の数が1,000人以上」かつ「③マルチステークホルダー方針の公表」の場合
                    Dim TekiyoConditionA As Boolean = False
                    ' TekiyoConditionA uses this row's capital but the shared employee count and
                    ' MultiStakeHolderKbn, so its result for the "0" and "1" rows can differ only
                    ' through capital.
                    If (1000000000 <= NDec(r("KimatsuShihonkinGaku"))) AndAlso (1000 <= NDec(r_B06x07("KimatsujugyoinSu"))) AndAlso NBool(r_B06x24("MultiStakeHolderKbn")) Then
                        TekiyoConditionA = True
                    End If
                    'NOTE: 「②常時使用する国内雇用者の数が2,000人超」かつ「③マルチステークホルダー方針の公表」の場合
                    If 2000 < NDec(r_B06x07("KimatsujugyoinSu")) AndAlso NBool(r_B06x24("MultiStakeHolderKbn")) Then
                        TekiyoConditionA = True
                    End If
                    'NOTE: 「①期末資本金等の額が10億円未満」かつ「②常時使用する国内雇用者の数」が2,000人以下の場合
                    If NDec(r("KimatsuShihonkinGaku")) < 1000000000 AndAlso NDec(r_B06x07("KimatsujugyoinSu")) <= 2000 Then
                        TekiyoConditionA = True
                    End If

                    If NDec(r_B06x07("KimatsujugyoinSu")) < 1000 Then
                        TekiyoConditionA = True
                    End If

                    '（最初の改正部分）適用判定　①
                    Dim TekiyoConditionB As Boolean = False
                    ' The later cut-off date and TekiyoKbn2 are shared with Calc; only the rate is
                    ' specific to this row.
                    If (DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo) AndAlso (NStr(r_B06x24("TekiyoKbn2")) = "2") AndAlso (0.015D <= KoyoKyuyoShikyuZokaRate) Then
                        TekiyoConditionB = True
                    End If

                    '適用法人判定
                    If TekiyoConditionB = True Then
                        ' With the 0.025 continuing rate from the example and TekiyoConditionB
                        ' False, TekiyoKahiKbn ends False whatever TekiyoConditionA is.
                        r("TekiyoKahiKbn") = True
                    ElseIf (0.03D <= KeizokuKyuyoShikyuZokaRate) AndAlso (TekiyoConditionA = True) Then
                        r("TekiyoKahiKbn") = True
                    Else
                        r("TekiyoKahiKbn") = False
                    End If

                    '調整給与
                    r("ChoseiKoyoshaKyuyoGaku") = NDec(r("ChoseiKoyoshaKyuyoShikyuGaku"))
                    '調整比較給与
                    r("ChoseiHikakuKoyoshaKyuyoGaku") = NDec(r("KeizokuKoyoshaHikakuKyuyoGaku"))
                    '調整給与等支給額
                    'NOTE: 0を下回る場合0
                    r("ChoseiKoyoshaKyuyoShikyuZokaGaku") = NDec(r("ChoseiKoyoshaKyuyoGaku")) - NDec(r("ChoseiHikakuKoyoshaKyuyoGaku"))
                    ' Example: 9,500,000 − 9,000,000 = 500,000, kept as is because it is positive.
                    If NDec(r("ChoseiKoyoshaKyuyoShikyuZokaGaku")) < 0 Then
                        r("ChoseiKoyoshaKyuyoShikyuZokaGaku") = 0D
                    End If

                    '税額控除額を計算する基となる金額
                    r("KojoNewKoyoshaKyuyoGaku") = System.Math.Min(NDec(r("KoyoshaKyuyoShikyuZokaGaku")), NDec(r("ChoseiKoyoshaKyuyoShikyuZokaGaku")))

                    ' 付表6(3)か付表6(2)を取得
                    '労働者派遣料方式――労働者派遣等に対する報酬の額（外国税額控除額の計算の基となった金額）
                    r("RodoshaHakenHoshuKyuyogaku") = NDec(r_MotoRow("HoshuKyuyoTotal"))
                    '派遣受入者に対して支払った金額の総額（外国税額控除額の計算の基となった金額）
                    r("RodoshaHakenHoshuKyuyogakuTotal") = NDec(r_MotoRow("RodoshaShiharaiTotal"))
                    ' 派遣先に対して支払った金額の総額（外国税額控除額の計算の基となった金額）
                    r("RodoshaHakenHakensakiShiharaiKingakuTotal") = NDec(r_MotoRow("RodoHakensakiShiharaiTotal"))
                    ' ②賃金加算額　以下の計算式で得られる額によります
                    ' （派遣先に対して支払った金額の総額 × 75 / 100 と派遣受入者に対して支払った金額の総額との
                    ' 少ない方の金額 (１円未満切捨て)
                    r("RodoshaHakenShogaku") = Math.RoundDown(System.Math.Min(NDec(r("RodoshaHakenHoshuKyuyogakuTotal")), Math.RoundDown(NDec(r("RodoshaHakenHakensakiShiharaiKingakuTotal")) * 0.75D, 0)), 0)
                    '控除対象新規雇用者給与等支給額として法第42条の12の5第2項第2号に規定する控除対象新規雇用者給与等支給額とみなした金額を計算した場合の法第42条の12第1項の規定による
                    '控除対象新規雇用者給与等支給額とみなした金額とに関する調整額の計算
                    If NDec(r("RodoshaHakenHoshuKyuyogaku")) + NDec(r("RodoshaHakenShogaku")) = 0 Then
                        '適用対象となる労働者派遣料方式に係る事業が含まれる場合――
                        'NOTE: (イ)又は(ロ)に掲げる金額の合計額が零である場合には、零
                        r("RodoshaHakenKojogaku") = 0D
                    Else
                        ' Same dispatch share as in Calc, using figures from the "1" row of
                        ' M_HtsC06x05x03.
                        r("RodoshaHakenKojogaku") = Math.RoundDown(NDec(r("KojoNewKoyoshaKyuyoGaku")) * Math.Divide(NDec(r("RodoshaHakenHoshuKyuyogaku")), NDec(r("RodoshaHakenHoshuKyuyogaku")) + NDec(r("RodoshaHakenShogaku")), 10), 0)
                    End If

                    '/// 別表6(7)付表6（3）で計算
                    'NOTE:「HikazeiKojogakuKbn」にチェックが入っていない場合
                    If NBool(r("HikazeiKojogakuKbn")) = False Then
                        'NOTE: 労働者派遣に係る控除額がある場合
                        If 0 < NDec(r("RodoshaHakenKojogaku")) Then
                            '非課税所得金額ありの場合
                            If 0 < NDec(r("HikazeiShunyukazeiJigyogaku")) Then
                                ' Same base and numerator choice as in Calc: RodoshaHakenKojogaku
                                ' as base when positive, with HikazeiShunyukazeiJigyogaku or
                                ' HikazeiShotokukazeiJigyogaku as numerator over
                                ' ChoseiKoyoshaKyuyoGaku.
                                If 0 < NDec(r("ChoseiKoyoshaKyuyoGaku")) Then
                                    '左の額　＝　法第42条の12の5第1項の規定の適用を受ける場合にその適用を受けることとなる金額　×　（表②、③イ又はロの金額　／　表④④イ又はロの金額　）
                                    '「表②③④」＝(12の5Calc_別表6(7)付表6関連の表2_Ver.0.1.xlsx『Sheet:表②③④』)
                                    r("HikazeiKojogaku") = Math.RoundDown(NDec(r("RodoshaHakenKojogaku")) * Math.Divide(NDec(r("HikazeiShunyukazeiJigyogaku")), NDec(r("ChoseiKoyoshaKyuyoGaku")), 10), 0)
                                Else
                                    r("HikazeiKojogaku") = 0D
                                End If
                            Else
                                '非課税所得金額なしの場合
                                If 0 < NDec(r("ChoseiKoyoshaKyuyoGaku")) Then
                                    ' Example: 100,000 × 2,000,000 ÷ 8,000,000 = 25,000.
                                    r("HikazeiKojogaku") = Math.RoundDown(NDec(r("RodoshaHakenKojogaku")) * Math.Divide(NDec(r("HikazeiShotokukazeiJigyogaku")), NDec(r("ChoseiKoyoshaKyuyoGaku")), 10), 0)
                                    '「表①②」=(12の5Calc_別表6(7)付表6関連の表2_Ver.0.1.xlsx『Sheet:表①②』)

                                Else
                                    r("HikazeiKojogaku") = 0D
                                End If
                            End If
                        Else
                            '非課税所得金額ありの場合
                            If 0 < NDec(r("HikazeiShunyukazeiJigyogaku")) Then
                                If 0 < NDec(r("ChoseiKoyoshaKyuyoGaku")) Then
                                    ' Example: 400,000 × 1,000,000 ÷ 4,000,000 = 100,000.
                                    r("HikazeiKojogaku") = Math.RoundDown(NDec(r("KojoNewKoyoshaKyuyoGaku")) * Math.Divide(NDec(r("HikazeiShunyukazeiJigyogaku")), NDec(r("ChoseiKoyoshaKyuyoGaku")), 10), 0)
                                Else
                                    r("HikazeiKojogaku") = 0D
                                End If
                                '非課税所得金額なしの場合
                            ElseIf 0 < NDec(r("ChoseiKoyoshaKyuyoGaku")) Then
                                ' The HikazeiShotokukazeiJigyogaku share of
                                ' KojoNewKoyoshaKyuyoGaku is used when HikazeiShunyukazeiJigyogaku
                                ' is not positive.
                                r("HikazeiKojogaku") = Math.RoundDown(NDec(r("KojoNewKoyoshaKyuyoGaku")) * Math.Divide(NDec(r("HikazeiShotokukazeiJigyogaku")), NDec(r("ChoseiKoyoshaKyuyoGaku")), 10), 0)
                            Else
                                r("HikazeiKojogaku") = 0D
                            End If
                        End If
                    End If

                    '保守的な給与額
                    r("HoshuKyuyoGaku") = NDec(r_MotoRow02("HoshuKyuyoGaku"))

                    '旧第42条の12の４項　（本文） 雇用安定控除額
                    r("KoyoAnteiKoyoAnteiKojogaku") = NDec(r_MotoRow02("KoyoKojoGaku"))
                    '旧42条の12の４項　（本文）後　調整率の分子の額　別表６（７）付表６（２）（５）に転記・記載上の注意（３）から
                    r("KoyoAnteiKojogakuChoseiRateBunshi") = NDec(r("HoshuKyuyoGaku")) - NDec(r("KoyoAnteiKoyoAnteiKojogaku"))
                    '旧第42条の12の４項後　調整率の分母の額　別表６（７）付表６（２）（５）に転記・記載上の注意（３）
                    r("KoyoAnteiKojogakuChoseiRateBunbo") = NDec(r("HoshuKyuyoGaku"))

                    '旧第42条の12の４項後　調整率　左の額　＝　（表⑨、⑩イ又はロの額　／　表⑪、⑫イ又はロの額）　（端数処理：小数点以下１０位未満の端数切捨て）
                    '『Sheet:表⑨⑩⑪⑫』(主税局_別表6(7)付表6関連の表_Ver.3.xlsm)

                    '（３）新規雇用者給与等支給額が増加した場合の控除額の計算　アに掲げる金額
                    Dim TekiyoKbn2Deeme As Boolean = False
                    'NOTE: 継続雇用者給与等支給額の増加額の割合が3%以上、かつ適用可の場合
                    If 0.03D <= KeizokuKyuyoShikyuZokaRate AndAlso NBool(r("TekiyoKahiKbn")) Then
                        ' As in Calc, True needs both the 0.03 continuing rate and TekiyoKahiKbn
                        ' already set above.
                        TekiyoKbn2Deeme = True
                    Else
                        TekiyoKbn2Deeme = False
                    End If
                    'NOTE: 「雇用安定控除：適用要件②を満たすとみなす(FukakachiKojogakuKbn)」にチェックがない
                    If NBool(r("FukakachiKojogakuKbn")) = False Then
                        'NOTE: 清算法人区分が「0」、かつ適用要件を満たし、かつ調整率の分母の額が0より大きい場合
                        If NStr(bR_HtsBasicInfo("SeisanHojinKbn")) = "0" AndAlso TekiyoKbn2Deeme = True AndAlso 0 < NDec(r("KoyoAnteiKojogakuChoseiRateBunbo")) Then
                            '2．「(1)」の「ア　法第42条の12の5第1項の規定の適用を受ける場合にその適用を受けることとなる金額」がある場合（ステップ3の５の表の値が入力されている場合）法第42条の12第1項の規定による控除すべき金額
                            If 0 < NDec(r("HikazeiKojogaku")) Then
                                '左の額　＝　（（表⑭-①額　－　表⑭-③額）×　（表⑨、⑩イ又はロの額　／　表11、⑫イ又はロの額　）　と （表⑭-②額　－　表⑭-③額）×（表⑨、⑩イ又はロの額　／　表11、⑫イ又はロの額　）とのいずれか少ない額　）	（端数処理：１円未満の端数切捨て）
                                '（適用事業年度ごとに計算します。）	
                                r("FukakachiKojogaku") = Math.RoundDown(NDec(r("HikazeiKojogaku")) * Math.Divide(NDec(r("KoyoAnteiKojogakuChoseiRateBunshi")), NDec(r("KoyoAnteiKojogakuChoseiRateBunbo")), 10), 0)
                            ElseIf 0 < NDec(r("RodoshaHakenKojogaku")) Then
                                '労働者派遣料方式となる事業の場合――
                                'NOTE:（次の（イ）に掲げる金額と（ロ）に掲げる金額とのいずれか少ない額（適用事業年度ごとに計算します。）
                                '（イ）（ロ）外国税額控除額の計算の基となった金額　×　（表⑨、⑩イ又はロの額　／　表11、⑫イ又はロの額　）
                                'NOTE: 下記と異なる
                                r("FukakachiKojogaku") = Math.RoundDown(NDec(r("RodoshaHakenKojogaku")) * Math.Divide(NDec(r("KoyoAnteiKojogakuChoseiRateBunshi")), NDec(r("KoyoAnteiKojogakuChoseiRateBunbo")), 10), 0)
                            Else
                                ' Fallback base is KojoNewKoyoshaKyuyoGaku; e.g. 400,000 ×
                                ' (1,000,000 − 250,000) ÷ 1,000,000 = 300,000.
                                r("FukakachiKojogaku") = Math.RoundDown(NDec(r("KojoNewKoyoshaKyuyoGaku")) * Math.Divide(NDec(r("KoyoAnteiKojogakuChoseiRateBunshi")), NDec(r("KoyoAnteiKojogakuChoseiRateBunbo")), 10), 0)
                                '「第42条の12の5.xlsx」の「５．同じくステップ２の「旧42条の12の4第2項の規定による控除すべき金額の計算の明細」の「（２）」の（イ）(ロ）に掲げる金額」は左と同じ
                            End If
                        Else
                            ' Zero when SeisanHojinKbn is not "0", TekiyoKbn2Deeme is False, or
                            ' HoshuKyuyoGaku is not positive.
                            r("FukakachiKojogaku") = 0D
                        End If
                    End If
                Else
                    ' Business years starting before the first cut-off date clear the "1" row.
                    CalcC06x05x06x03_Clear(r)
                End If
            Else
                '計算の対象外
            End If

            ' Returns the same DataSet that was passed in, with the "1" row updated in place.
            Return ds
        End Function
#End Region

#Region "計算項目クリア処理"
        ''' <summary>
        ''' 計算項目をクリアする処理
        ''' </summary>
        ''' <param name="row"></param>
        ''' <remarks></remarks>
        Private Sub CalcC06x05x06x03_Clear(ByVal row As DataRow)
            ' Resets the given row's input and result columns: amounts, counts and dates become
            ' DBNull, and each override flag the calculations read is set to False. A later run
            ' therefore computes the comparison amounts, rates and deductions itself, rather than
            ' keeping values entered before the clear.
            row("KimatsuShihonkinGaku") = DBNull.Value
            row("KimatsuJughoinSu") = DBNull.Value
            ' Set to False rather than DBNull, so a cleared row reads as not applicable.
            row("TekiyoKahiKbn") = False '「非適用」
            row("KeizokuKoyoshaKyuyoGaku") = DBNull.Value
            row("KeizokuKoyoshaHikakkuKyuyoGaku") = DBNull.Value
            row("KeizokuKoyoshaKyuyoShikyuZokaGaku") = DBNull.Value
            row("KeizokuKoyoshaKyuyoShikyuZokaRate") = DBNull.Value
            row("KeizokuKoyoshaKyuyoShikyuZokaRateKbn") = False
            row("KoyoshaKyuyoGaku") = DBNull.Value
            row("KoyoshaHikakkuKyuyoGaku") = DBNull.Value
            row("KoyoshaKyuyoShikyuZokaGaku") = DBNull.Value
            row("KoyoshaKyuyoShikyuZokaRate") = DBNull.Value
            row("KoyoshaKyuyoShikyuZokaRateKbn") = False
            row("ChoseiKoyoshaKyuyoGaku") = DBNull.Value
            row("ChoseiHikakuKoyoshaKyuyoGaku") = DBNull.Value
            row("ChoseiKoyoshaKyuyoShikyuZokaGaku") = DBNull.Value
            row("KojoNewKoyoshaKyuyoGaku") = DBNull.Value
            ' Input figures such as domestic pay, deducted pay and subsidies are wiped as well as
            ' results, so anything entered in this row is lost whenever a clear is triggered.
            row("KokunaiKoyoshaKyuyoGaku") = DBNull.Value
            row("KyuyoShiharaiKinGaku") = DBNull.Value
            row("KoyoAnteiJoseiKingaku") = DBNull.Value
            row("KoyoshaKyuyoShikyuGaku") = DBNull.Value
            row("ChoseiKoyoshaKyuyoShikyuGaku") = DBNull.Value
            ' The comparison, previous-year and specified-period date ranges are cleared along
            ' with the month counts that scale their amounts.
            row("HikakuJigyoNendoFrom") = DBNull.Value
            row("HikakuJigyoNendoTo") = DBNull.Value
            row("HikakuKokunaiKyuyoShikyuGakuSoto") = DBNull.Value
            row("HikakuKokunaiKyuyoShikyuGaku") = DBNull.Value
            row("HikakuKyuyoShiharaiKinGakuSoto") = DBNull.Value
            row("HikakuKyuyoShiharaiKinGaku") = DBNull.Value
            row("HikakuKoyoAnteiJoseiKingakuSoto") = DBNull.Value
            row("HikakuKoyoAnteiJoseiKingaku") = DBNull.Value
            row("HikakuJigyoTsukisu") = DBNull.Value
            row("HikakuKoyoshaKyuyoGaku") = DBNull.Value
            row("HikakuKoyoshaKyuyoGakuKbn") = False
            row("KeizokuKoyoshaHikakuKyuyoGaku") = DBNull.Value
            row("KeizokuKoyoshaHikakuKyuyoGakuKbn") = False
            row("TekiyoKoyoshaKyuyoShikyuGaku") = DBNull.Value
            row("TekiyoKyuyoTashaShiharaiGaku") = DBNull.Value
            row("TekiyoKoyoAnteiJoseiGaku") = DBNull.Value
            row("TekiyoSashihikiGaku") = DBNull.Value
            row("TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku") = DBNull.Value
            row("ZenJigyoNendoJigyoNendoFrom") = DBNull.Value
            row("ZenJigyoNendoJigyoNendoTo") = DBNull.Value
            row("ZenJigyoNendoKoyoshaKyuyoShikyuGaku") = DBNull.Value
            row("ZenJigyoNendoKyuyoTashaShiharaiGaku") = DBNull.Value
            row("ZenJigyoNendoKoyoAnteiJoseiGaku") = DBNull.Value
            row("ZenJigyoNendoSashihikiGaku") = DBNull.Value
            row("ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku") = DBNull.Value
            row("ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn") = False
            row("TokuteiKikanJigyoNendoFrom") = DBNull.Value
            row("TokuteiKikanJigyoNendoTo") = DBNull.Value
            row("TokuteiKoyoshaKyuyoShikyuGaku") = DBNull.Value
            row("TokuteiKyuyoTashaShiharaiGaku") = DBNull.Value
            row("TokuteiKoyoAnteiJoseiGaku") = DBNull.Value
            row("TokuteiSashihikiGaku") = DBNull.Value
            row("TokuteiKikanJigyoNendoTsukisu") = DBNull.Value
            row("TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku") = DBNull.Value
            ' The dispatch figures are refilled from M_HtsC06x05x03 on every computed run, so
            ' clearing them only matters while the row stays excluded.
            row("RodoshaHakenHoshuKyuyogaku") = DBNull.Value
            row("RodoshaHakenHoshuKyuyogakuTotal") = DBNull.Value
            row("RodoshaHakenHakensakiShiharaiKingakuTotal") = DBNull.Value
            row("RodoshaHakenShogaku") = DBNull.Value
            row("RodoshaHakenKojogaku") = DBNull.Value
            row("HikazeiShotokukazeiJigyogaku") = DBNull.Value
            row("HikazeiShunyukazeiJigyogaku") = DBNull.Value
            row("HikazeiKojogaku") = DBNull.Value
            ' Turning HikazeiKojogakuKbn off lets a later run compute HikazeiKojogaku again
            ' instead of keeping an entered value.
            row("HikazeiKojogakuKbn") = False
            row("HikazeiShotokukazeiJyugyoshasu") = DBNull.Value
            row("HikazeiShunyukazeiJyugyoshasu") = DBNull.Value
            row("HikazeiJyugyoshasu") = DBNull.Value
            row("HoshuKyuyoGaku") = DBNull.Value
            row("KoyoAnteiKoyoAnteiKojogaku") = DBNull.Value
            row("KoyoAnteiKojogakuChoseiRateBunshi") = DBNull.Value
            row("KoyoAnteiKojogakuChoseiRateBunbo") = DBNull.Value
            row("FukakachiKojogaku") = DBNull.Value
            ' Turning FukakachiKojogakuKbn off lets a later run compute FukakachiKojogaku again.
            row("FukakachiKojogakuKbn") = False
        End Sub
#End Region

    End Class

End Namespace
#End Region
