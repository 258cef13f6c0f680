' Computes the figures and yes/no judgements of one tax-credit schedule held in row 0 of the
' M_HtsB06x07 table, reading supporting rows from M_HtsB04, M_HtsB05x01, M_HtsB06x09,
' M_HtsBasicInfo and M_CmmKomonsakiInfo in the same DataSet. CalcControl and CalcBeppyo both pass
' the DataSet straight to Calc. Calc fills the row in a fixed order: differences, comparison
' amounts, the increase rate, company-size flags, requirement flags, then base income. Later steps
' read columns written by earlier ones, so the blocks must stay in this order. The only value
' written outside the schedule row is TokuteiZeigakuKojoKiteiTekiyoKahi in M_HtsBasicInfo.
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.BusinessLogic2025
    ''' <summary>
    '''[HtsB06x07CalcLogic]ロジッククラス
    ''' </summary>
    Public Class HtsB06x07CalcLogic
        Inherits Framework.BusinessLogic.BusinessLogicBase

        '1. Calc共通処理呼出し
        ''' <summary>
        ''' [CalcControl]ファンクションの処理を行います。
        ''' </summary>
        ''' <param name="UserContext">ユーザーコンテキスト情報</param>
        ''' <param name="ds">データセット</param>
        Public Function CalcControl(
            UserContext As Framework.Data.UserContextData,
            ds As DataSet) As DataSet

            ' Both public entry points run the same Calc with no extra work, so any change to Calc
            ' affects both callers.
            ds = Me.Calc(UserContext, ds)

            Return ds

        End Function

        ''' <summary>
        ''' [CalcBeppyo]ファンクションの処理を行います。
        ''' </summary>
        ''' <param name="UserContext">ユーザーコンテキスト情報</param>
        ''' <param name="ds">データセット</param>
        Public Function CalcBeppyo(
            UserContext As Framework.Data.UserContextData,
            ds As DataSet) As DataSet

            ds = Me.Calc(UserContext, ds)

            Return ds

        End Function


        ''' <summary>
        ''' [Calc]ファンクションの処理を行います。
        ''' </summary>
        ''' <param name="UserContext">ユーザーコンテキスト情報</param>
        ''' <param name="ds">データセット</param>
        Public Function Calc(
            UserContext As Framework.Data.UserContextData,
            ds As DataSet) As DataSet

            ' Rows(0) throws if either table has no rows; the method edits this first row in place
            ' rather than building a new one.
            Dim dr As DataRow = ds.Tables("M_HtsB06x07").Rows(0)
            ' drO supplies the income figures combined in step 4.
            Dim drO As DataRow = ds.Tables("M_HtsB04").Rows(0)

            ' Set when any of the five requirement flags computed below is true; it feeds the
            ' final TokuteiZeigakuKojoKiteiTekiyoKahi decision.
            Dim b特定事業年度終了日 As Boolean = False

            Dim k繰り越し欠損控除金額適用前の金額 As Decimal = 0 'PHASE4(5)

            '------------------------------------------------------------
            '1. 差引額計算
            '------------------------------------------------------------
            '＠⑦適用事業年度
            dr("TekiyoSashihikiGaku") = NDec(dr("TekiyoKoyoshaKyuyoShikyuGaku")) - NDec(dr("TekiyoKyuyoTashaShiharaiGaku")) + NDec(dr("TekiyoKoyoAnteiJoseiGaku"))
            '＠⑧前事業年度
            dr("ZenJigyoNendoSashihikiGaku") = NDec(dr("ZenJigyoNendoKoyoshaKyuyoShikyuGaku")) - NDec(dr("ZenJigyoNendoKyuyoTashaShiharaiGaku")) + NDec(dr("ZenJigyoNendoKoyoAnteiJoseiGaku"))
            '＠⑨特定事業年度
            dr("TokuteiSashihikiGaku") = NDec(dr("TokuteiKoyoshaKyuyoShikyuGaku")) - NDec(dr("TokuteiKyuyoTashaShiharaiGaku")) + NDec(dr("TokuteiKoyoAnteiJoseiGaku"))


            '------------------------------------------------------------
            '2. 継続雇用者比較給与等支給額の計算
            '------------------------------------------------------------
            dr("TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku") = NDec(dr("TekiyoSashihikiGaku"))

            '前事業年度の金額を入力していない場合、計算値を設定
            If Not NBool(dr("ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn")) Then
                ' Only when the override flag is off; with it on, the comparison amount already
                ' entered for the prior year is kept as it is.
                dr("ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku") = NDec(dr("ZenJigyoNendoSashihikiGaku"))
            End If

            '特定期間
            If NInt(dr("TokuteiKikanJigyoNendoTsukisu")) = 0 Then
                ' With no months in the specific period, nothing is added and the division below
                ' is avoided. Otherwise the specific year's difference is scaled by
                ' JigyoNendoTsukiRoundUp ÷ TokuteiKikanJigyoNendoTsukisu and rounded down, e.g.
                ' 6,000,000 × 12 ÷ 6 = 12,000,000.
                dr("TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku") = 0D
            Else
                'HTS-722
                dr("TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku") = Math.RoundDown(NDec(dr("TokuteiSashihikiGaku")) * Math.Divide(NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")), NDec(dr("TokuteiKikanJigyoNendoTsukisu")), 10), 0)
            End If

            '------------------------------------------------------------
            '3. 増加率・適用要件の判定
            '------------------------------------------------------------
            dr("GenkaShokyakuhiTotal") = NDec(dr("SonEkiGenkaShokyakuhi")) + NDec(dr("TokubetsuShokyakuJumbikinTsumitateGaku"))

            '継続雇用者給与等支給額
            dr("KeizokuKoyoKyuyoShikyuGaku") = NDec(dr("TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku"))

            '継続雇用者比較給与等支給額
            dr("KeizokuKoyoHikakuKyuyoShikyuGaku") = NDec(dr("ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku")) + NDec(dr("TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku"))

            ' Holds the unrounded increase rate; the later 0.01 tests use this value, not the
            ' five-decimal figure stored in KeizokuKoyoZokaRate.
            Dim k繰越割合 As Decimal = 0             'PHASE4(5)

            '期末資本金額
            dr("KimatsuShihonkinGaku") = NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonShusshiSashihikiTsumitate"))

            '②増加率
            If Not NBool(dr("KeizokuKoyoZokaRateKbn")) Then
                ' With the override flag off, the rate is (current − comparison) ÷ comparison,
                ' e.g. (10,300,000 − 10,000,000) ÷ 10,000,000 = 0.03; a zero comparison amount
                ' gives 0 instead of a division by zero.
                If NDec(dr("KeizokuKoyoKyuyoShikyuGaku")) = 0 AndAlso NDec(dr("KeizokuKoyoHikakuKyuyoShikyuGaku")) = 0 Then
                    k繰越割合 = 0
                ElseIf NDec(dr("KeizokuKoyoHikakuKyuyoShikyuGaku")) = 0 Then
                    k繰越割合 = 0
                Else
                    k繰越割合 = (NDec(dr("KeizokuKoyoKyuyoShikyuGaku")) - NDec(dr("KeizokuKoyoHikakuKyuyoShikyuGaku"))) / NDec(dr("KeizokuKoyoHikakuKyuyoShikyuGaku"))
                End If
                ' A fall in pay becomes a zero rate rather than a negative one; this clamp applies
                ' only to the calculated rate.
                If k繰越割合 < 0 Then
                    k繰越割合 = 0
                End If
            ElseIf NBool(dr("KeizokuKoyoZokaRateKbn")) Then
                ' With the override flag on, the rate already entered in the row is taken as is,
                ' without the clamp, and is only re-stored after rounding.
                k繰越割合 = NDec(dr("KeizokuKoyoZokaRate"))
            End If

            ' Keeps five decimal places, e.g. 1 ÷ 30 = 0.033333… is rounded down to 0.03333.
            dr("KeizokuKoyoZokaRate") = Math.RoundDown(k繰越割合, 5)

            '資本金10億円以上 且 常時使用する従業員の数が1,000人以上の場合
            Dim k大企業でない As Boolean = False
            ' k大企業でない needs capital of at least 1,000,000,000 and at least 1,000 employees, plus
            ' either a positive prior base income total or the SetsuritsuJigyonendoKbn flag;
            ' ZenJigyonendoKijunShotokuKingakuKei is read here before step 4 may reset it.
            If NDec(dr("KimatsuShihonkinGaku")) >= 1000000000 AndAlso NDec(dr("KimatsujugyoinSu")) >= 1000 Then
                If NDec(dr("ZenJigyonendoKijunShotokuKingakuKei")) > 0 OrElse NBool(ds.Tables("M_HtsB06x09").Rows(0)("SetsuritsuJigyonendoKbn")) Then
                    k大企業でない = True
                End If
            Else
                k大企業でない = False
            End If

            '常時使用する従業員の数が2,000人を超える場合
            Dim k大企業である As Boolean = False
            ' k大企業である depends only on a headcount above 2,000, with the same second condition as
            ' above, so both flags can be true at once.
            If NDec(dr("KimatsujugyoinSu")) > 2000 Then
                If NDec(dr("ZenJigyonendoKijunShotokuKingakuKei")) > 0 OrElse NBool(ds.Tables("M_HtsB06x09").Rows(0)("SetsuritsuJigyonendoKbn")) Then
                    k大企業である = True
                End If
            Else
                k大企業である = False
            End If

            'LGC-MOD-20240419
            If DateValue("2024/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                ' For fiscal years starting on or after the first cutoff in the code, either size
                ' flag qualifies. Both branches also need a rate of at least 0.01, or both pay
                ' amounts at zero.
                If (k大企業でない OrElse k大企業である) AndAlso (k繰越割合 >= 0.01 OrElse (NDec(dr("KeizokuKoyoKyuyoShikyuGaku")) = 0 AndAlso NDec(dr("KeizokuKoyoHikakuKyuyoShikyuGaku")) = 0)) Then
                    '大企業でない場合　Or 大企業である場合 AND （増加率が0.01以上　Or　「継続雇用者給与等支給額」と「継続雇用者比較給与等支給額」が 共に０の場合）
                    dr("KeizokuKoyoTekiyoYoken2") = True
                Else
                    dr("KeizokuKoyoTekiyoYoken2") = False
                End If
            Else
                ' Same rate test as above, but for earlier fiscal years only k大企業でない qualifies.
                If k大企業でない AndAlso (k繰越割合 >= 0.01 OrElse (NDec(dr("KeizokuKoyoKyuyoShikyuGaku")) = 0 AndAlso NDec(dr("KeizokuKoyoHikakuKyuyoShikyuGaku")) = 0)) Then
                    '大企業でない場合　AND （増加率が0.01以上　Or　「継続雇用者給与等支給額」と「継続雇用者比較給与等支給額」が 共に０の場合）
                    dr("KeizokuKoyoTekiyoYoken2") = True
                Else
                    dr("KeizokuKoyoTekiyoYoken2") = False
                End If
            End If

            'HTS-323111 (2020)
            If Not NBool(dr("KeizokuKoyoTekiyoYoken2")) Then
                '「継続雇用者給与等支給額」>「継続雇用者比較給与等支給額」の場合　Or　（「継続雇用者給与等支給額」と「継続雇用者比較給与等支給額」が 共に０の場合）
                If NDec(dr("KeizokuKoyoKyuyoShikyuGaku")) > NDec(dr("KeizokuKoyoHikakuKyuyoShikyuGaku")) OrElse (NDec(dr("KeizokuKoyoKyuyoShikyuGaku")) = 0 AndAlso NDec(dr("KeizokuKoyoHikakuKyuyoShikyuGaku")) = 0) Then
                    ' Yoken3 is only evaluated when Yoken2 failed, and any rise in pay passes it.
                    ' For example, 10,050,000 against 10,000,000 gives a 0.005 rate, which fails
                    ' Yoken2 but passes here.
                    dr("KeizokuKoyoTekiyoYoken3") = True

                Else
                    dr("KeizokuKoyoTekiyoYoken3") = False
                End If
            Else
                ' When Yoken2 holds, Yoken3 is forced False, so the two are never both true.
                dr("KeizokuKoyoTekiyoYoken3") = False
            End If

            'HTS-292056
            '増加率>=0.01　Or　（「継続雇用者給与等支給額」と「継続雇用者比較給与等支給額」が　共に０の場合）
            If k繰越割合 >= 0.01 OrElse (NDec(dr("KeizokuKoyoKyuyoShikyuGaku")) = 0 AndAlso NDec(dr("KeizokuKoyoHikakuKyuyoShikyuGaku")) = 0) Then
                ' Unlike Yoken2, this flag ignores company size and the fiscal-year date; it uses
                ' only the rate test.
                dr("SangyoKyosoSpecialKojoHantei1") = True
            Else
                dr("SangyoKyosoSpecialKojoHantei1") = False
            End If

            '当期償却総額
            dr("TokiShokyakuSogaku") = NDec(dr("GenkaShokyakuhiTotal"))

            '国内設備投資額の判定（当期償却総額×４／１０）
            If k大企業でない OrElse k大企業である Then

                ' With TokiShokyakuSogaku of 10,000,000 the threshold is 4,000,000, so domestic
                ' investment of 4,000,001 or more sets the flag; the test runs only when a size
                ' flag is set.
                If Math.RoundDown(NDec(dr("TokiShokyakuSogaku")) * 0.4D, 0) < NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("KokunaiSetsubiToshiGaku")) Then
                    dr("TokuteizeigakuKojoKiteiTekiyoHantei") = True
                Else
                    dr("TokuteizeigakuKojoKiteiTekiyoHantei") = False
                End If
            Else
                ' With neither size flag set, the 40% test is skipped and the 30% test below
                ' decides.
                dr("TokuteizeigakuKojoKiteiTekiyoHantei") = False
            End If

            '国内設備投資額の判定（当期償却総額×３／１０）
            If NBool(dr("TokuteizeigakuKojoKiteiTekiyoHantei")) Then
                ' The 30% test is skipped once the 40% test has passed, so at most one of these
                ' two flags is true.
                dr("KokunaisetsubiTekiyoYoken") = False

            Else
                ' For example, depreciation of 10,000,000 and investment of 3,500,000 fail the 40%
                ' test (4,000,000) but pass this one (3,000,000).
                If Math.RoundDown(NDec(dr("TokiShokyakuSogaku")) * 0.3D, 0) < NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("KokunaiSetsubiToshiGaku")) Then
                    dr("KokunaisetsubiTekiyoYoken") = True

                Else
                    dr("KokunaisetsubiTekiyoYoken") = False
                End If
            End If

            ' Repeats the 40% test without the size condition, so this flag can be True while
            ' TokuteizeigakuKojoKiteiTekiyoHantei is False.
            If Math.RoundDown(NDec(dr("TokiShokyakuSogaku")) * 0.4D, 0) < NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("KokunaiSetsubiToshiGaku")) Then
                dr("SangyoKyosoSpecialKojoHantei2") = True

            Else
                dr("SangyoKyosoSpecialKojoHantei2") = False
            End If


            '------------------------------------------------------------
            '4. 基準所得金額の計算
            '------------------------------------------------------------
            If NBool(ds.Tables("M_HtsB06x09").Rows(0)("SetsuritsuJigyonendoKbn")) Then
                ' When SetsuritsuJigyonendoKbn is set, every base income field and its override
                ' flag is cleared. This includes the prior-year total already read by the size
                ' checks above.
                dr("KijunShotokuKingakuBunshi") = 0
                dr("KijunShotokuKingakuBunshiKbn") = False
                dr("KijunShotokuKingakuBunbo") = 0
                dr("KijunShotokuKingakuBunboKbn") = False
                dr("KijunShotokuKingaku") = 0D
                dr("KijunShotokuKingakuKbn") = False

                dr("ZenJigyonendoKijunShotokuKingakuKei") = 0D
            Else
                ' Numerator and denominator default to JigyoNendoTsukiRoundUp; when their own
                ' override flags are set, the entered month counts are kept.
                If Not NBool(dr("KijunShotokuKingakuBunshiKbn")) Then
                    dr("KijunShotokuKingakuBunshi") = NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp"))
                End If
                If Not NBool(dr("KijunShotokuKingakuBunboKbn")) Then
                    dr("KijunShotokuKingakuBunbo") = NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp"))
                End If
                If Not NBool(dr("KijunShotokuKingakuKbn")) Then
                    ' A zero denominator yields zero rather than a division error.
                    If NDec(dr("KijunShotokuKingakuBunbo")) = 0 Then
                        dr("KijunShotokuKingaku") = 0D
                    Else
                        ' Income before loss carry-forward is ShotokuKingakuSogaku minus the two
                        ' deductions plus the two loss amounts from M_HtsB04, e.g. 9,000,000 − 0 −
                        ' 0 + 500,000 + 500,000 = 10,000,000.
                        k繰り越し欠損控除金額適用前の金額 = NDec(drO("ShotokuKingakuSogaku")) - NDec(drO("ChukanKurimodoshiKampuSaigaiKessonEkikinSogaku")) - NDec(drO("ItenShisanJotoRiekiSogaku")) + NDec(drO("KessonKinSonkinSannyugaku")) + NDec(drO("KessonKinTokiKojogakuSogaku"))
                        ' When the month counts are equal, the amount is used unscaled and
                        ' unrounded.
                        If NDec(dr("KijunShotokuKingakuBunshi")) = NDec(dr("KijunShotokuKingakuBunbo")) Then
                            dr("KijunShotokuKingaku") = k繰り越し欠損控除金額適用前の金額
                        Else
                            ' A smaller numerator scales the amount down, e.g. 10,000,000 × 6 ÷ 12
                            ' = 5,000,000.
                            dr("KijunShotokuKingaku") = Math.RoundDown(Math.Divide(k繰り越し欠損控除金額適用前の金額 * NDec(dr("KijunShotokuKingakuBunshi")), NDec(dr("KijunShotokuKingakuBunbo")), 10), 0)
                        End If
                    End If

                    ' A loss gives a base income of zero; an amount entered with the override flag
                    ' on is not clamped.
                    If NDec(dr("KijunShotokuKingaku")) < 0 Then
                        dr("KijunShotokuKingaku") = 0D
                    End If

                End If
            End If

            '適用要件　基準所得金額が前事業年度以前の基準所得金額の合計以下の場合
            If NBool(ds.Tables("M_HtsB06x09").Rows(0)("SetsuritsuJigyonendoKbn")) Then
                ' With SetsuritsuJigyonendoKbn set, this requirement never holds.
                dr("ShotokuKingakuTekiyoYoken") = False
            Else
                ' Passes when base income does not exceed the prior total, e.g. 5,000,000 against
                ' 6,000,000; equal amounts also pass.
                If NDec(dr("KijunShotokuKingaku")) <= NDec(dr("ZenJigyonendoKijunShotokuKingakuKei")) Then
                    dr("ShotokuKingakuTekiyoYoken") = True
                Else
                    dr("ShotokuKingakuTekiyoYoken") = False
                End If
            End If

            ' Any one of the five requirement flags is enough.
            If NBool(dr("KeizokuKoyoTekiyoYoken2")) OrElse
                NBool(dr("KeizokuKoyoTekiyoYoken3")) OrElse
                NBool(dr("TokuteizeigakuKojoKiteiTekiyoHantei")) OrElse
                NBool(dr("KokunaisetsubiTekiyoYoken")) OrElse
                NBool(dr("ShotokuKingakuTekiyoYoken")) Then
                b特定事業年度終了日 = True
            End If

            '特定税額控除規定の適用可否
            If DateValue("2027/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                ' For fiscal years starting from the later cutoff the result is True whatever the
                ' flags. Earlier years need b特定事業年度終了日 or the ChushoKigyoKbn flag on
                ' M_CmmKomonsakiInfo.
                ds.Tables("M_HtsBasicInfo").Rows(0)("TokuteiZeigakuKojoKiteiTekiyoKahi") = True
            Else
                If b特定事業年度終了日 OrElse NBool(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("ChushoKigyoKbn")) Then
                    ds.Tables("M_HtsBasicInfo").Rows(0)("TokuteiZeigakuKojoKiteiTekiyoKahi") = True
                Else
                    ds.Tables("M_HtsBasicInfo").Rows(0)("TokuteiZeigakuKojoKiteiTekiyoKahi") = False
                End If
            End If
            ' Returns the same DataSet that was passed in, now updated in place.
            Return ds

        End Function

    End Class

End Namespace
