' Recalculates each detail row of the "M_HtsB16x01Meisai" table and rolls the results up into the
' single header row of "M_HtsB16x01". Calc first clears the header totals. It then walks the
' detail rows in index order. For each row, InputMethodKbn picks either the full per-column
' calculation (InputMeisaiCalc) or the lighter summary-entry calculation (InputKeiCalc), and
' SyuKeiCalc then adds that row into the header. A column paired with a same-named ...Kbn flag is
' recomputed only when the flag is False, so True keeps the value already in the row. The first
' row of "M_HtsBasicInfo" and UserContext.Komonsaki supply the month count, filing kind and period
' bounds.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Common.Data

Namespace Pap05.Hts.BusinessLogic2025

    ''' <summary>
    ''' HTSšÝßĐVÁćčlhõĘs¤sĆà·
    ''' </summary>
    <ClassVersionAttribute("1.8.0")> _
    Public Class HtsB16x01CalcLogic
        Inherits Framework.BusinessLogic.BusinessLogicBase

        ''' <summary>
        ''' v`ńl
        ''' </summary>
        Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' Only delegates to Calc, so CalcControl and CalcBeppyo give identical results for the
            ' same DataSet.
            ds = Calc(UserContext, ds)

            Return ds

        End Function

        ''' <summary>
        ''' ^\čl
        ''' </summary>
        Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' Same delegation as CalcControl; any difference between the two entry points would
            ' have to be added here.
            ds = Calc(UserContext, ds)

            Return ds

        End Function

        ''' <summary>
        ''' Changes the DataSet's rows in place and returns the same DataSet. It expects the header
        ''' table to have at least one row and the basic-info table to be present; it fails with an
        ''' exception otherwise.
        ''' </summary>
        Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            Dim dr As DataRow = ds.Tables("M_HtsB16x01").Rows(0)
            Dim dtMeisai As DataTable = ds.Tables("M_HtsB16x01Meisai")

            ' Must run before the loop because SyuKeiCalc adds each row onto the current header
            ' value. Without this reset, a second call on the same DataSet would add the new row
            ' amounts on top of the totals from the previous run.
            ds = clearColumnData(UserContext, ds)

            ' Each pass works on one row only, so the rows do not affect one another. Only the
            ' header accumulates. With no detail rows, the header columns stay as clearColumnData
            ' left them.
            For i As Integer = 0 To dtMeisai.Rows.Count - 1
                Dim drMeisai As DataRow = dtMeisai.Rows(i)

                ' A False flag means the row carries its full breakdown and every derived column
                ' is computed. Because NBool yields a Boolean, exactly one of the two branches
                ' runs for each row.
                If NBool(drMeisai("InputMethodKbn")) = False Then
                    ds = InputMeisaiCalc(UserContext, ds, i)

                ElseIf NBool(drMeisai("InputMethodKbn")) = True Then
                    ' A True flag means the row's limit amounts were entered directly. Only the
                    ' totals are rebuilt, and the breakdown inputs are zeroed.
                    ds = InputKeiCalc(UserContext, ds, i)
                End If

                ' Runs after the per-row calculation so the header receives the freshly derived
                ' values, not the ones the row held before this call.
                ds = SyuKeiCalc(UserContext, ds, i)

            Next

            Return ds

        End Function

        ''' <summary>
        ''' üÍ÷×É÷×ågáõÁŞ
        ''' </summary>
        Private Function InputMeisaiCalc(ByVal UserContext As UserContextData, ByVal ds As DataSet, ByVal i As Integer) As DataSet

            Dim dr As DataRow = ds.Tables("M_HtsB16x01").Rows(0)
            Dim dtMeisai As DataTable = ds.Tables("M_HtsB16x01Meisai")
            Dim HtsOtherCalcLogic As New HtsOtherCalcLogic()

            ' Used as the divisor in the month-proration formulas below. Both call sites check it
            ' for zero before dividing.
            Dim JigyoNendoTsukiRoundUp As Integer = NInt(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp"))

            'iKbEBĚHkv
            Dim drMeisai As DataRow = dtMeisai.Rows(i)

            'ev¤ľ µKbE¸
            If NBool(drMeisai("TokiShokyakuTsukiKbn")) = False Then
                ' The month count for the period depends on where JyogyoDate falls: no date gives
                ' 0, before the period start gives the full JigyoNendoTsukiRoundUp, inside the
                ' period gives the count from ShokyakuTsukisu, and after the period end gives 0.
                If IsDBNull(drMeisai("JyogyoDate")) Then
                    drMeisai("TokiShokyakuTsuki") = 0
                Else
                    Dim JyogyoDate As Date = CDate(drMeisai("JyogyoDate"))

                    If JyogyoDate < UserContext.Komonsaki.FromJigyoNendo Then
                        drMeisai("TokiShokyakuTsuki") = JigyoNendoTsukiRoundUp
                    ElseIf JyogyoDate >= UserContext.Komonsaki.FromJigyoNendo AndAlso JyogyoDate <= UserContext.Komonsaki.ToJigyoNendo Then
                        'TőWĚŠąĚę
                        If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")).Equals("2") Then
                            ' When ShinkokuKbn is "2", the months are counted over the
                            ' ChukanCalcDateFrom–ChukanCalcDateTo range from the basic info rather
                            ' than the full period. DateValue(NStr(...)) re-reads the date from
                            ' its string form and drops any time part.
                            drMeisai("TokiShokyakuTsuki") = HtsOtherCalcLogic.ShokyakuTsukisu(CDate(ds.Tables("M_HtsBasicInfo").Rows(0)("ChukanCalcDateFrom")),
                                                                                          CDate(ds.Tables("M_HtsBasicInfo").Rows(0)("ChukanCalcDateTo")),
                                                                                          ds, DateValue(NStr(drMeisai("JyogyoDate"))))
                        Else
                            drMeisai("TokiShokyakuTsuki") = HtsOtherCalcLogic.ShokyakuTsukisu(UserContext.Komonsaki.FromJigyoNendo,
                                                                                          UserContext.Komonsaki.ToJigyoNendo,
                                                                                          ds, DateValue(NStr(drMeisai("JyogyoDate"))))
                        End If
                    Else
                        ' Reached only when JyogyoDate is later than ToJigyoNendo, so nothing is
                        ' counted for this period.
                        drMeisai("TokiShokyakuTsuki") = 0
                    End If
                End If
            End If

            'tnčXg
            If NBool(drMeisai("SashihikiShutokuGakuKbn")) = False Then
                ' For example, ShutokuGakuSoto 1,000,000 plus ShutokuGaku 200,000 minus
                ' AsshukuTsumitateGaku 50,000 gives 1,150,000. A result below zero is stored as 0.
                drMeisai("SashihikiShutokuGaku") = NDec(drMeisai("ShutokuGakuSoto")) + NDec(drMeisai("ShutokuGaku")) - NDec(drMeisai("AsshukuTsumitateGaku"))

                If NDec(drMeisai("SashihikiShutokuGaku")) < 0 Then
                    drMeisai("SashihikiShutokuGaku") = 0
                End If

            End If

            'tČ
            drMeisai("ChoboSashihikiChobo") = NDec(drMeisai("ChoboKimatsuChobo")) - NDec(drMeisai("ChoboKimatsuTsumitate")) - NDec(drMeisai("ChoboTsumitateTorikuzushi"))

            ' ChoboSashihikiChobo is the year-end amount less both Tsumitate columns. For example,
            ' 500 − 300 − 400 = −200, which is stored as 0 so the negative does not flow into
            ' ChoboTotal.
            If NDec(drMeisai("ChoboSashihikiChobo")) < 0 Then
                drMeisai("ChoboSashihikiChobo") = 0
            End If

            'vÍv
            If NBool(drMeisai("ChoboTotalKbn")) = False Then
                ' ChoboSashihikiChoboSoto is the only term subtracted; the current-period and two
                ' carried-forward amounts are added. For example, 800 − 100 + 50 + 30 + 20 = 800.
                drMeisai("ChoboTotal") = NDec(drMeisai("ChoboSashihikiChobo")) - NDec(drMeisai("ChoboSashihikiChoboSoto")) + NDec(drMeisai("ChoboSonkinKeijo")) + NDec(drMeisai("ChoboZenkiKurikoshi")) + NDec(drMeisai("ChoboZenkiKurikoshiSoto"))

                If NDec(drMeisai("ChoboTotal")) < 0 Then
                    drMeisai("ChoboTotal") = 0
                End If
            End If


            ' Rows with no JyogyoDate, or dated on or before the first literal cutoff, take the
            ' Kyu* column path. Later rows take the ElseIf path. OrElse short-circuits, so
            ' DateValue is never applied to a null date. Because DateValue drops the time, every
            ' dated row falls into exactly one branch.
            If IsDBNull(drMeisai("JyogyoDate")) OrElse DateValue(NStr(drMeisai("JyogyoDate"))) <= DateValue("2007/03/31") Then

                'â]čŇ· µKbEO¸
                If NBool(drMeisai("KyuSashihikiShutokuKbn")) = False Then
                    ' Only ShisanShubetsu 0 gets 5% of SashihikiShutokuGaku, truncated to a whole
                    ' number. For example, 1,234,567 × 5 / 100 = 61,728.35, which becomes 61,728.
                    ' Any other type gets 0.
                    If NDec(drMeisai("ShisanShubetsu")) = 0 Then
                        drMeisai("KyuSashihikiShutoku") = Math.RoundDown(NDec(drMeisai("SashihikiShutokuGaku")) * 5 / 100, 0)
                    Else
                        drMeisai("KyuSashihikiShutoku") = 0
                    End If
                End If

                'eŠ]č
                'â]čŇ· ŞQŐČêR[hCJčŁÉă±1ÍÜčŇ·Ě×
                '­ŐČêR[hCJčŁÉă2ÍÜčŇ·Ě×

                'ÜŕHŠÉ2ŹÚÚé|ń×J(it2Úó˝ĎŤÄ˘é)(H19.4.1ŁĆ)
                Dim KijyunGaku As Decimal = 0

                ' KijyunGaku is the threshold that ChoboTotal is compared with in every Kyu* step
                ' below. ShisanShubetsu 2 uses ZanzonGaku; every other type uses the
                ' KyuSashihikiShutoku just derived.
                If NDec(drMeisai("ShisanShubetsu")) = 2 Then
                    KijyunGaku = NDec(drMeisai("ZanzonGaku"))
                Else
                    KijyunGaku = NDec(drMeisai("KyuSashihikiShutoku"))
                End If

                'čÁľ¤ľ˛ µKbE¸
                If NBool(drMeisai("KyuShokyakukisogakuKbn")) = False Then
                    ' The basis is non-zero only while ChoboTotal is still above the threshold. It
                    ' is SashihikiShutokuGaku less its Uchi part and ZanzonGaku, floored at 0.
                    If NDec(drMeisai("ChoboTotal")) > KijyunGaku Then
                        drMeisai("KyuShokyakukisogaku") = NDec(drMeisai("SashihikiShutokuGaku")) - NDec(drMeisai("SashihikiShutokuGakuUchi")) - NDec(drMeisai("ZanzonGaku"))
                    Else
                        drMeisai("KyuShokyakukisogaku") = 0
                    End If

                    If NDec(drMeisai("KyuShokyakukisogaku")) < 0 Then
                        drMeisai("KyuShokyakukisogaku") = 0
                    End If
                End If

                'â]čŇo1 µKbE¸
                If NBool(drMeisai("KyuSanshutsuGaku1Kbn")) = False Then
                    ' The formula is basis × KyuShokyakuRitsu × months ÷ JigyoNendoTsukiRoundUp,
                    ' kept to 10 decimals before rounding. For example, 1,000,001 × 0.1 × 7 / 12 =
                    ' 58,333.3916…. The zero-month check keeps the divide from running with a zero
                    ' divisor.
                    If KijyunGaku < NDec(drMeisai("ChoboTotal")) AndAlso JigyoNendoTsukiRoundUp <> 0 Then
                        drMeisai("KyuSanshutsuGaku1") = Math.Divide(NDec(drMeisai("KyuShokyakukisogaku")) * NDec(drMeisai("KyuShokyakuRitsu")) * NInt(drMeisai("TokiShokyakuTsuki")), JigyoNendoTsukiRoundUp, 10)
                        ' Rounding is chosen by the code in TokiSanshutsuGakuRoundKbn. "1" rounds
                        ' up (58,334 in the example above), "2" rounds half (58,333), and any
                        ' other value, including blank, rounds down (58,333).
                        Select Case NStr(drMeisai("TokiSanshutsuGakuRoundKbn"))
                            Case "1"
                                drMeisai("KyuSanshutsuGaku1") = Math.RoundUp(NDec(drMeisai("KyuSanshutsuGaku1")), 0)
                            Case "2"
                                drMeisai("KyuSanshutsuGaku1") = Math.ToHalfAjust(NDec(drMeisai("KyuSanshutsuGaku1")), 0)
                            Case Else
                                drMeisai("KyuSanshutsuGaku1") = Math.RoundDown(NDec(drMeisai("KyuSanshutsuGaku1")), 0)
                        End Select
                        '0be~ÉČéêÍ0
                        If NDec(drMeisai("KyuSanshutsuGaku1")) < 0 Then
                            drMeisai("KyuSanshutsuGaku1") = 0D
                        End If
                    Else
                        ' Set to 0 when ChoboTotal is already at or below the threshold or when
                        ' the period has no months.
                        drMeisai("KyuSanshutsuGaku1") = 0D
                    End If
                End If

                'â]čŇoŁ µKbEO¸
                If NBool(drMeisai("KyuZokaGakuKbn")) = False Then
                    If NDec(drMeisai("ChoboTotal")) > KijyunGaku Then
                        ' KyuZokaRitsu is treated as a percentage and the result is truncated. For
                        ' example, 58,333 × 25 / 100 = 14,583.25, which becomes 14,583.
                        drMeisai("KyuZokaGaku") = Math.RoundDown(NDec(drMeisai("KyuSanshutsuGaku1")) * NDec(drMeisai("KyuZokaRitsu")) / 100, 0)
                    Else
                        drMeisai("KyuZokaGaku") = 0
                    End If
                End If

                '^Cvʼní ť KbE¸
                If NBool(drMeisai("KyuNormalShokyakuLimitKbn")) = False Then
                    ' The limit is KyuSanshutsuGaku1 + KyuZokaGaku unless taking that much would
                    ' bring ChoboTotal down to the threshold or below. For example, with
                    ' ChoboTotal 100,000, threshold 57,500 and 72,916 computed: 100,000 − 72,916 =
                    ' 27,084 is not above 57,500, so the limit becomes 100,000 − 57,500 = 42,500.
                    If NDec(drMeisai("ChoboTotal")) > KijyunGaku Then
                        If NDec(drMeisai("ChoboTotal")) - NDec(drMeisai("KyuSanshutsuGaku1")) - NDec(drMeisai("KyuZokaGaku")) > KijyunGaku Then
                            drMeisai("KyuNormalShokyakuLimit") = NDec(drMeisai("KyuSanshutsuGaku1")) + NDec(drMeisai("KyuZokaGaku"))
                        Else
                            drMeisai("KyuNormalShokyakuLimit") = NDec(drMeisai("ChoboTotal")) - KijyunGaku
                        End If
                    Else
                        drMeisai("KyuNormalShokyakuLimit") = 0
                    End If
                End If

                'â]čŇoQ µKbEO¸
                If NBool(drMeisai("KyuSanshutsuGaku2Kbn")) = False Then
                    ' This amount applies only after ChoboTotal has reached the threshold, and
                    ' only for periods starting on or after the second literal cutoff. It is the
                    ' counterpart of the limit above, which applies only while ChoboTotal is above
                    ' the threshold.
                    If NDec(drMeisai("ChoboTotal")) <= KijyunGaku AndAlso UserContext.Komonsaki.FromJigyoNendo >= DateValue("2007/04/01") Then
                        Dim KyuSanshutsuGaku2 As Decimal = 0

                        ' The formula is (threshold − 1) × months ÷ 60. It reads the month count
                        ' straight from the basic-info row and divides without a zero check,
                        ' because 60 is constant. For example, with threshold 57,500 and 12
                        ' months: 57,499 × 12 / 60 = 11,499.8.
                        KyuSanshutsuGaku2 = Math.Divide((KijyunGaku - 1) * NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")), 60, 10)

                        ' Unlike the string match used elsewhere, the rounding code here is read
                        ' as a number with cases 0, 1 and 2. Any other value leaves the 10-decimal
                        ' quotient unrounded. For the 11,499.8 example, code 0 gives 11,499, code
                        ' 1 gives 11,500 and code 2 gives 11,500.
                        Select Case NDec(drMeisai("TokiSanshutsuGakuRoundKbn"))
                            Case 0
                                KyuSanshutsuGaku2 = Math.RoundDown(KyuSanshutsuGaku2, 0)
                            Case 1
                                KyuSanshutsuGaku2 = Math.RoundUp(KyuSanshutsuGaku2, 0)
                            Case 2
                                KyuSanshutsuGaku2 = Math.ToHalfAjust(KyuSanshutsuGaku2, 0)
                        End Select

                        ' The amount is capped so at least 1 remains in ChoboTotal. For example,
                        ' with ChoboTotal 5,000 a computed 11,499 becomes 4,999. When ChoboTotal
                        ' is 0 the cap is −1, and the floor below turns that into 0.
                        If KyuSanshutsuGaku2 > NDec(drMeisai("ChoboTotal")) - 1 Then
                            drMeisai("KyuSanshutsuGaku2") = NDec(drMeisai("ChoboTotal")) - 1
                        Else
                            drMeisai("KyuSanshutsuGaku2") = KyuSanshutsuGaku2
                        End If

                    Else
                        drMeisai("KyuSanshutsuGaku2") = 0
                    End If

                    If NDec(drMeisai("KyuSanshutsuGaku2")) < 0 Then
                        drMeisai("KyuSanshutsuGaku2") = 0
                    End If

                End If

                'čÁľ¤ľ˛
                drMeisai("Shokyakukisogaku") = 0
                'Ť˛ŠŃ
                drMeisai("ShokyakuRitsuKakko") = 0D
                'Ť˛Ś
                drMeisai("ShokyakuRitsu") = 0D
                'oŠŇ
                drMeisai("SanshutsuGaku") = 0
                'ľĎ˛Ś
                drMeisai("ZokaRitsu") = 0D
                'ŃľŠŇ
                drMeisai("ZokaGaku") = 0
                'Ü Ť˛ Ýź Ľ ť
                drMeisai("NormalShokyakuLimit") = 0
                'Ü Ť˛ Ýź Ozż
                If NBool(drMeisai("TokiNormalShokyakuLimitKbn")) = False Then
                    ' In this path the new-method columns were zeroed just above. The period's
                    ' normal limit therefore comes from whichever Kyu* amount applies:
                    ' KyuNormalShokyakuLimit while above the threshold, KyuSanshutsuGaku2
                    ' otherwise.
                    If NDec(drMeisai("ChoboTotal")) > KijyunGaku Then
                        drMeisai("TokiNormalShokyakuLimit") = NDec(drMeisai("KyuNormalShokyakuLimit"))
                    Else
                        drMeisai("TokiNormalShokyakuLimit") = NDec(drMeisai("KyuSanshutsuGaku2"))
                    End If
                End If
                'vÓünˇeÜ Ť˛ Ýź Ť img P ÍÜO(: x wI: l)
                'ÂłŹÉ Ś¤sĆ Č

            ElseIf DateValue(NStr(drMeisai("JyogyoDate"))) >= DateValue("2007/04/01") Then

                '[ňLQzv]
                drMeisai("ZanzonGaku") = 0

                'â]čŇo
                drMeisai("KyuSashihikiShutoku") = 0
                '[ňLQ
                drMeisai("KyuShokyakukisogaku") = 0
                ' The Kyu* inputs and results are zeroed for newer rows so that SyuKeiCalc adds
                ' nothing from them to the header's Kyu* totals.
                drMeisai("KyuShokyakuRitsu") = 0D
                drMeisai("KyuSanshutsuGaku1") = 0
                drMeisai("KyuZokaRitsu") = 0
                drMeisai("KyuZokaGaku") = 0
                drMeisai("KyuNormalShokyakuLimit") = 0
                drMeisai("KyuSanshutsuGaku2") = 0

                'V­čŇo
                'čÁľ˛z
                If NBool(drMeisai("ShokyakukisogakuKbn")) = False Then
                    ' The basis is SashihikiShutokuGaku less its Uchi part, with no ZanzonGaku
                    ' deduction as in the Kyu* path, floored at 0.
                    drMeisai("Shokyakukisogaku") = NDec(drMeisai("SashihikiShutokuGaku")) - NDec(drMeisai("SashihikiShutokuGakuUchi"))
                    If NDec(drMeisai("Shokyakukisogaku")) < 0 Then
                        drMeisai("Shokyakukisogaku") = 0D
                    End If
                End If

                '1oŠŇ
                If NBool(drMeisai("SanshutsuGakuKbn")) = False Then
                    ''ĚÄŠÔOÉiŻľÚčNŔôť­Gß­uµöEĆéÉ­čż·formuláoÉˇla„{QêOO
                    '////////
                    If JigyoNendoTsukiRoundUp = 0 Then
                        ' A zero month count gives 0 instead of dividing by zero.
                        drMeisai("SanshutsuGaku") = 0D
                    Else
                        ' Same proration as KyuSanshutsuGaku1, using the new basis and
                        ' ShokyakuRitsu. For example, 600,000 × 0.2 × 5 / 12 = 50,000 exactly, so
                        ' every rounding code gives 50,000.
                        drMeisai("SanshutsuGaku") = Math.Divide(NDec(drMeisai("Shokyakukisogaku")) * NDec(drMeisai("ShokyakuRitsu")) * NInt(drMeisai("TokiShokyakuTsuki")), JigyoNendoTsukiRoundUp, 10)
                        Select Case NStr(drMeisai("TokiSanshutsuGakuRoundKbn"))
                            Case "1"
                                drMeisai("SanshutsuGaku") = Math.RoundUp(NDec(drMeisai("SanshutsuGaku")), 0)
                            Case "2"
                                drMeisai("SanshutsuGaku") = Math.ToHalfAjust(NDec(drMeisai("SanshutsuGaku")), 0)
                            Case Else
                                drMeisai("SanshutsuGaku") = Math.RoundDown(NDec(drMeisai("SanshutsuGaku")), 0)
                        End Select
                        '0be~ÉČéêÍ0
                        If NDec(drMeisai("SanshutsuGaku")) < 0 Then
                            drMeisai("SanshutsuGaku") = 0D
                        End If
                    End If
                    '////////
                End If

                'ľĎ˛o
                If NBool(drMeisai("ZokaGakuKbn")) = False Then
                    ' ZokaRitsu is a percentage and the result is truncated. For example, 50,000 ×
                    ' 10 / 100 = 5,000.
                    drMeisai("ZokaGaku") = Math.RoundDown(NDec(drMeisai("SanshutsuGaku")) * NDec(drMeisai("ZokaRitsu")) / 100, 0)
                End If

                'Ü Ť˛ Ýź Ľ ť
                If NBool(drMeisai("NormalShokyakuLimitKbn")) = False Then
                    ' Every ShisanShubetsu other than 1 keeps 1 in ChoboTotal, while type 1 may
                    ' take all of it. For example, with ChoboTotal 10,000 and a computed 12,000,
                    ' the limit is 9,999 for other types and 10,000 for type 1.
                    If NDec(drMeisai("ShisanShubetsu")) <> 1 Then
                        If NDec(drMeisai("SanshutsuGaku")) + NDec(drMeisai("ZokaGaku")) > NDec(drMeisai("ChoboTotal")) - 1 Then
                            drMeisai("NormalShokyakuLimit") = NDec(drMeisai("ChoboTotal")) - 1
                        Else
                            drMeisai("NormalShokyakuLimit") = NDec(drMeisai("SanshutsuGaku")) + NDec(drMeisai("ZokaGaku"))
                        End If
                    Else
                        If NDec(drMeisai("SanshutsuGaku")) + NDec(drMeisai("ZokaGaku")) > NDec(drMeisai("ChoboTotal")) Then
                            drMeisai("NormalShokyakuLimit") = NDec(drMeisai("ChoboTotal"))
                        Else
                            drMeisai("NormalShokyakuLimit") = NDec(drMeisai("SanshutsuGaku")) + NDec(drMeisai("ZokaGaku"))
                        End If
                    End If
                    ' Catches the ChoboTotal − 1 cap going to −1 when ChoboTotal is 0.
                    If NDec(drMeisai("NormalShokyakuLimit")) < 0 Then
                        drMeisai("NormalShokyakuLimit") = 0
                    End If
                End If

                'Ü Ť˛ Ýź Ozż
                If NBool(drMeisai("TokiNormalShokyakuLimitKbn")) = False Then
                    ' Newer rows take the period's normal limit directly from the
                    ' NormalShokyakuLimit just derived.
                    drMeisai("TokiNormalShokyakuLimit") = NDec(drMeisai("NormalShokyakuLimit"))
                End If
            End If

            'K pľ˛ˇ’a ť Ś Ý Ľź
            If NBool(drMeisai("TekiyoKbn")) = True Then
                ' A True TekiyoKbn clears both special-limit columns here. That must happen before
                ' they are added into TokiAllShokyakuLimitTotal and compared in the Fusoku steps
                ' below.
                drMeisai("SpecialShokyakuLimitSoto") = 0D
                drMeisai("SpecialShokyakuLimit") = 0D
            End If

            '´Út [č Ş Ś¤sĆ
            drMeisai("ZenkiChoseiFusokuGaku") = NDec(drMeisai("ZenkiFusokuGaku")) - NDec(drMeisai("ZenkiFusokuGakuUchi"))
            ' ZenkiChoseiFusokuGaku is ZenkiFusokuGaku less its Uchi part, floored at 0. For
            ' example, 3,000 − 5,000 gives 0.
            If NDec(drMeisai("ZenkiChoseiFusokuGaku")) < 0 Then
                drMeisai("ZenkiChoseiFusokuGaku") = 0
            End If

            'ś¤s
            If NBool(drMeisai("TokiAllShokyakuLimitTotalKbn")) = False Then
                'Ü Ť˛ Ýź Ozż
                drMeisai("TokiAllShokyakuLimitTotal") = NDec(drMeisai("TokiNormalShokyakuLimit")) + NDec(drMeisai("SpecialShokyakuLimit")) + NDec(drMeisai("ZenkiChoseiFusokuGaku"))

                ' The total is the normal limit, plus the special limit, plus the adjusted prior
                ' shortfall. For example, 40,000 + 8,000 + 2,000 = 50,000. It is skipped when
                ' TokiAllShokyakuLimitTotalKbn is True.
                If NDec(drMeisai("TokiAllShokyakuLimitTotal")) < 0 Then
                    drMeisai("TokiAllShokyakuLimitTotal") = 0
                End If
            End If

            'ś¤sĆ
            If NBool(drMeisai("TokiShokyakuGakuKbn")) = False Then
                ' By default the period's actual amount is copied from ChoboSonkinKeijo. A True
                ' flag keeps an entered value.
                drMeisai("TokiShokyakuGaku") = NDec(drMeisai("ChoboSonkinKeijo"))
            End If
            'V­Q }«ť
            drMeisai("SashihikiShokyakuGakuFusoku") = NDec(drMeisai("TokiAllShokyakuLimitTotal")) - NDec(drMeisai("TokiShokyakuGaku"))
            ' Together with the next step, this splits the gap between limit and actual. The two
            ' results are non-negative and at most one of them is above 0. For example, a limit of
            ' 50,000 and an actual amount of 60,000 give SashihikiShokyakuGakuFusoku 0 and
            ' SashihikiShokyakuGakuChoka 10,000.
            If NDec(drMeisai("SashihikiShokyakuGakuFusoku")) < 0 Then
                drMeisai("SashihikiShokyakuGakuFusoku") = 0
            End If

            'V­QĽĄ ť
            drMeisai("SashihikiShokyakuGakuChoka") = NDec(drMeisai("TokiShokyakuGaku")) - NDec(drMeisai("TokiAllShokyakuLimitTotal"))
            If NDec(drMeisai("SashihikiShokyakuGakuChoka")) < 0 Then
                drMeisai("SashihikiShokyakuGakuChoka") = 0
            End If

            'a]čŇ·éz
            drMeisai("ChokaYokukiKurikoshiGaku") = NDec(drMeisai("SashihikiShokyakuGakuChoka")) + NDec(drMeisai("ChokaZenkiKurikoshiGakuSoto")) + NDec(drMeisai("ChokaZenkiKurikoshiGaku")) - NDec(drMeisai("ChokaTokiNinyoFusokuGaku")) - NDec(drMeisai("ChokaTokiNinyoTsumitateGaku"))

            ' The excess is carried forward as this period's excess plus both prior carry-forward
            ' amounts, less the two Ninyo reductions, floored at 0. For example, 10,000 + 0 +
            ' 4,000 − 1,000 − 500 = 12,500.
            If NDec(drMeisai("ChokaYokukiKurikoshiGaku")) < 0 Then
                drMeisai("ChokaYokukiKurikoshiGaku") = 0
            End If


            'K pľ˛ˇ’a •s«(H25`KbEĆŢˇÍOCOČń~j
            If NBool(drMeisai("TekiyoKbn")) = True Then
                ' When TekiyoKbn is True, every Fusoku carry-forward column is zeroed, matching
                ' the special limits cleared above. Otherwise they are derived from the shortfall.
                drMeisai("FusokuYokukiKurikoshiFusokuGaku") = 0D
                drMeisai("FusokuTokiRoundGaku") = 0D
                drMeisai("FusokuYokukiKurikoshiGaku") = 0D
                drMeisai("FusokuYokukiKurikoshiZenkiGaku") = 0D
                drMeisai("FusokuYokukiKurikoshiTokiGaku") = 0D
                drMeisai("MergerSpecialShokyakuFusokuGaku") = 0D

            Else
                'a]čŇ· [ňLQ éź à ţ Ý±ś¤sĆ
                If NDec(drMeisai("SashihikiShokyakuGakuFusoku")) - NDec(drMeisai("ChokaTokiNinyoFusokuGaku")) < NDec(drMeisai("SpecialShokyakuLimit")) + NDec(drMeisai("ZenkiChoseiFusokuGaku")) Then
                    ' This takes the smaller of two values: the shortfall less
                    ' ChokaTokiNinyoFusokuGaku, or the special limit plus ZenkiChoseiFusokuGaku.
                    ' For example, with a shortfall of 9,000, Ninyo 1,000, special 5,000 and Zenki
                    ' 2,000, the results are 8,000 and 7,000, so 7,000 is stored.
                    drMeisai("FusokuYokukiKurikoshiFusokuGaku") = NDec(drMeisai("SashihikiShokyakuGakuFusoku")) - NDec(drMeisai("ChokaTokiNinyoFusokuGaku"))

                Else
                    drMeisai("FusokuYokukiKurikoshiFusokuGaku") = NDec(drMeisai("SpecialShokyakuLimit")) + NDec(drMeisai("ZenkiChoseiFusokuGaku"))

                End If

                If NDec(drMeisai("FusokuYokukiKurikoshiFusokuGaku")) < 0 Then
                    drMeisai("FusokuYokukiKurikoshiFusokuGaku") = 0
                End If

                'a]čŇ·ézzíz~Łźv
                drMeisai("FusokuYokukiKurikoshiGaku") = NDec(drMeisai("FusokuYokukiKurikoshiFusokuGaku")) - NDec(drMeisai("FusokuTokiRoundGaku"))

                ' The entered FusokuTokiRoundGaku is taken out of the amount above. For example,
                ' 7,000 − 1,500 = 5,500, floored at 0.
                If NDec(drMeisai("FusokuYokukiKurikoshiGaku")) < 0 Then
                    drMeisai("FusokuYokukiKurikoshiGaku") = 0
                End If

                'a]čŇ·éż
                If NBool(drMeisai("FusokuYokukiKurikoshiTokiGakuKbn")) = False Then
                    Dim FusokuYokukiKurikoshiGaku As Decimal

                    ' This starts from the raw limit-minus-actual difference. It is deliberately
                    ' not the clamped SashihikiShokyakuGakuFusoku, so an over-limit row goes
                    ' negative here and ends up as 0.
                    FusokuYokukiKurikoshiGaku = NDec(drMeisai("TokiAllShokyakuLimitTotal")) - NDec(drMeisai("TokiShokyakuGaku"))

                    ' The larger of ZenkiChoseiFusokuGaku and ChokaTokiNinyoFusokuGaku is
                    ' subtracted; when they are equal, the Ninyo amount is used. The result is
                    ' then held between 0 and SpecialShokyakuLimit. For example, a difference of
                    ' 9,000 less 2,000 gives 7,000, which a special limit of 5,000 cuts to 5,000.
                    If NDec(drMeisai("ZenkiChoseiFusokuGaku")) > NDec(drMeisai("ChokaTokiNinyoFusokuGaku")) Then
                        'ŕĚčŔHQ¶V­QÁŽOâMł
                        FusokuYokukiKurikoshiGaku = FusokuYokukiKurikoshiGaku - NDec(drMeisai("ZenkiChoseiFusokuGaku"))

                        If FusokuYokukiKurikoshiGaku > NDec(drMeisai("SpecialShokyakuLimit")) Then
                            drMeisai("FusokuYokukiKurikoshiTokiGaku") = NDec(drMeisai("SpecialShokyakuLimit"))
                        ElseIf FusokuYokukiKurikoshiGaku < 0 Then
                            drMeisai("FusokuYokukiKurikoshiTokiGaku") = 0
                        Else
                            drMeisai("FusokuYokukiKurikoshiTokiGaku") = FusokuYokukiKurikoshiGaku
                        End If
                    Else
                        'ŕĚčŔHQ¶V­QŤŚśÉČč«Enhlm â
                        FusokuYokukiKurikoshiGaku = FusokuYokukiKurikoshiGaku - NDec(drMeisai("ChokaTokiNinyoFusokuGaku"))

                        If FusokuYokukiKurikoshiGaku > NDec(drMeisai("SpecialShokyakuLimit")) Then
                            drMeisai("FusokuYokukiKurikoshiTokiGaku") = NDec(drMeisai("SpecialShokyakuLimit"))
                        ElseIf FusokuYokukiKurikoshiGaku < 0 Then
                            drMeisai("FusokuYokukiKurikoshiTokiGaku") = 0
                        Else
                            drMeisai("FusokuYokukiKurikoshiTokiGaku") = FusokuYokukiKurikoshiGaku
                        End If

                    End If

                    '0be~ÉČéêÍ0
                    If NDec(drMeisai("FusokuYokukiKurikoshiTokiGaku")) < 0 Then
                        drMeisai("FusokuYokukiKurikoshiTokiGaku") = 0
                    End If

                End If

                'a]čŇ·ézOż
                drMeisai("FusokuYokukiKurikoshiZenkiGaku") = NDec(drMeisai("FusokuYokukiKurikoshiGaku")) - NDec(drMeisai("FusokuYokukiKurikoshiTokiGaku"))
                ' The prior-period part is whatever of FusokuYokukiKurikoshiGaku the
                ' current-period part does not cover. For example, 5,500 − 5,000 = 500. It is
                ' floored at 0 when the current-period part is larger.
                If NDec(drMeisai("FusokuYokukiKurikoshiZenkiGaku")) < 0 Then
                    drMeisai("FusokuYokukiKurikoshiZenkiGaku") = 0
                End If
            End If
            ' MergerSpecialShokyakuFusokuGaku is assigned only on the TekiyoKbn branch, so
            ' otherwise the row keeps whatever value it already held.
            Return ds

        End Function

        ''' <summary>
        ''' üÍ÷×É÷×ľČ
        ''' </summary>
        Private Function InputKeiCalc(ByVal UserContext As UserContextData, ByVal ds As DataSet, ByVal i As Integer) As DataSet

            Dim dr As DataRow = ds.Tables("M_HtsB16x01").Rows(0)
            Dim dtMeisai As DataTable = ds.Tables("M_HtsB16x01Meisai")

            'iKbEBĚHkv
            Dim drMeisai As DataRow = dtMeisai.Rows(i)

            'V­čŇ·É÷× µKbEÍfBtHgf[^vZ
            'tnčXgKiVvZ
            If NBool(drMeisai("SashihikiShutokuGakuKbn")) = False Then
                ' Same net-acquisition formula and zero floor as in InputMeisaiCalc, so both kinds
                ' of row feed comparable values into the header.
                drMeisai("SashihikiShutokuGaku") = NDec(drMeisai("ShutokuGakuSoto")) + NDec(drMeisai("ShutokuGaku")) - NDec(drMeisai("AsshukuTsumitateGaku"))

                If NDec(drMeisai("SashihikiShutokuGaku")) < 0 Then
                    drMeisai("SashihikiShutokuGaku") = 0
                End If

            End If

            '^Cvʼní ť KbE¸
            If NBool(drMeisai("TokiNormalShokyakuLimitKbn")) = False Then
                ' For summary-entry rows, the period's normal limit is the plain sum of the three
                ' entered limit amounts, with no threshold or capping. For example, 10,000 + 0 +
                ' 25,000 = 35,000.
                drMeisai("TokiNormalShokyakuLimit") = NDec(drMeisai("KyuNormalShokyakuLimit")) + NDec(drMeisai("KyuSanshutsuGaku2")) + NDec(drMeisai("NormalShokyakuLimit"))
            End If

            'Qz¤Q [č
            drMeisai("ZenkiChoseiFusokuGaku") = NDec(drMeisai("ZenkiFusokuGaku")) - NDec(drMeisai("ZenkiFusokuGakuUchi"))
            ' Same prior-shortfall derivation and zero floor as in InputMeisaiCalc.
            If NDec(drMeisai("ZenkiChoseiFusokuGaku")) < 0 Then
                drMeisai("ZenkiChoseiFusokuGaku") = 0
            End If
            'ś¤s
            If NBool(drMeisai("TokiAllShokyakuLimitTotalKbn")) = False Then
                ' Unlike the detailed path, TekiyoKbn does not clear the special limit here and
                ' the sum is not floored at 0. The result is therefore exactly the three entered
                ' components added together.
                drMeisai("TokiAllShokyakuLimitTotal") = NDec(drMeisai("TokiNormalShokyakuLimit")) + NDec(drMeisai("SpecialShokyakuLimit")) + NDec(drMeisai("ZenkiChoseiFusokuGaku"))
            End If

            'a]čŇ·éz
            drMeisai("FusokuYokukiKurikoshiGaku") = NDec(drMeisai("FusokuYokukiKurikoshiFusokuGaku")) - NDec(drMeisai("FusokuTokiRoundGaku"))

            ' Uses the entered FusokuYokukiKurikoshiFusokuGaku directly instead of deriving it
            ' from the shortfall. For example, 4,000 − 6,000 is stored as 0.
            If NDec(drMeisai("FusokuYokukiKurikoshiGaku")) < 0 Then
                drMeisai("FusokuYokukiKurikoshiGaku") = 0
            End If

            'Tvľ
            drMeisai("ChoboKimatsuChobo") = 0
            'TvŠŐ˛Ř
            drMeisai("ChoboKimatsuTsumitate") = 0
            'TvŠŐ˛ŘŁ
            drMeisai("ChoboTsumitateTorikuzushi") = 0
            'Tvľ ťz
            drMeisai("ChoboSonkinKeijo") = 0
            'TvljŹz
            drMeisai("ChoboZenkiKurikoshiSoto") = 0
            'Tvljz
            drMeisai("ChoboZenkiKurikoshi") = 0

            'c
            drMeisai("ZanzonGaku") = 0
            'â]čŇ· ŞQĐ
            drMeisai("KyuSashihikiShutoku") = 0
            'â]čŇ· ŞQŠąx
            drMeisai("KyuShokyakuRitsu") = 0D
            'â]čŇ· ŞQľĎ˛Ś
            drMeisai("KyuZokaRitsu") = 0

            'Ť˛ŠŃ
            drMeisai("ShokyakuRitsuKakko") = 0D
            'Ť˛Ś
            drMeisai("ShokyakuRitsu") = 0
            'ľĎ˛Ś
            drMeisai("ZokaRitsu") = 0

            'a]čŇ·éYoż
            drMeisai("FusokuYokukiKurikoshiZenkiGaku") = 0
            'a]čŇ·éśżzíz¸ň~
            drMeisai("FusokuYokukiKurikoshiTokiGaku") = 0


            ' Before returning, this method zeroed the book-value inputs, the rates and both split
            ' carry-forward columns, so summary-entry rows add nothing to those header totals in
            ' SyuKeiCalc.
            Return ds

        End Function

        ''' <summary>
        ''' IťźÓ
        ''' </summary>
        Private Function clearColumnData(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' Sets every header column that SyuKeiCalc adds into to DBNull, so each Calc run
            ' rebuilds the totals from the detail rows. A column added to SyuKeiCalc without a
            ' matching reset here would keep growing on repeated runs. SanshutsuGakuKakko is reset
            ' here but is not summed back, so it stays DBNull after Calc.
            Dim dr As DataRow = ds.Tables("M_HtsB16x01").Rows(0)

            'tnčXgÜOľÚ
            dr("ShutokuGakuSoto") = DBNull.Value
            'tnčXg
            dr("ShutokuGaku") = DBNull.Value
            'KŮäˇŐ˛
            dr("AsshukuTsumitateGaku") = DBNull.Value
            'tnčXgKi
            dr("SashihikiShutokuGaku") = DBNull.Value
            'tnčXgKi
            dr("SashihikiShutokuGakuUchi") = DBNull.Value

            'Tvľ
            dr("ChoboKimatsuChobo") = DBNull.Value
            'TvŠŐ˛Ř
            dr("ChoboKimatsuTsumitate") = DBNull.Value
            'TvŠŐ˛ŘŁ
            dr("ChoboTsumitateTorikuzushi") = DBNull.Value
            'TvtľKiOÜO
            dr("ChoboSashihikiChoboSoto") = DBNull.Value
            'TvtľKi
            dr("ChoboSashihikiChobo") = DBNull.Value
            'Tvľ ťz
            dr("ChoboSonkinKeijo") = DBNull.Value
            'TvljŹzOÜOŔ
            dr("ChoboZenkiKurikoshiSoto") = DBNull.Value
            'TvljzOÜXŐąŔ
            dr("ChoboZenkiKurikoshi") = DBNull.Value
            'Tvv
            dr("ChoboTotal") = DBNull.Value

            'c
            dr("ZanzonGaku") = DBNull.Value
            'â]čŇ· ŞQĐ
            dr("KyuSashihikiShutoku") = DBNull.Value
            'â]čŇ· čÁľ˛z
            dr("KyuShokyakukisogaku") = DBNull.Value
            'â]čŇo1
            dr("KyuSanshutsuGaku1") = DBNull.Value
            'â]čŇoŁ
            dr("KyuZokaGaku") = DBNull.Value
            'â]čŇ· Ü Ť˛ Ýź Ľ ť
            dr("KyuNormalShokyakuLimit") = DBNull.Value
            'â]čŇoQ
            dr("KyuSanshutsuGaku2") = DBNull.Value

            'V­čŇ· čÁľ˛z
            dr("Shokyakukisogaku") = DBNull.Value
            'V­čŇ· oŠŇz
            dr("SanshutsuGakuKakko") = DBNull.Value
            'V­čŇ·oŠŇ
            dr("SanshutsuGaku") = DBNull.Value
            'V­čŇ· ľĎ˛o
            dr("ZokaGaku") = DBNull.Value
            'V­čŇ· Ü Ť˛ Ýź Ľ ť
            dr("NormalShokyakuLimit") = DBNull.Value
            'V­čŇ· Ü Ť˛ Ýź Ozż
            dr("TokiNormalShokyakuLimit") = DBNull.Value
            'V­čŇ· KOpľ˛ˇ’aÜOšÓOjÝÝźO
            dr("SpecialShokyakuLimitSoto") = DBNull.Value
            'V­čŇ· KOpľ˛ˇ’aÜOjÝÝźO
            dr("SpecialShokyakuLimit") = DBNull.Value
            'V­čŇ· Gŕ Ý Ú Ú Ş ťO
            dr("ZenkiFusokuGakuUchi") = DBNull.Value
            'V­čŇ· Gŕ Ý Ú Ú Ş ť
            dr("ZenkiFusokuGaku") = DBNull.Value

            'ś¤s · Ü Ť˛ Ýź ÁŽÝz
            dr("TokiAllShokyakuLimitTotal") = DBNull.Value
            'ś¤sĆ
            dr("TokiShokyakuGaku") = DBNull.Value
            'V­Q }«ť
            dr("SashihikiShokyakuGakuFusoku") = DBNull.Value
            'V­QĽĄ ť
            dr("SashihikiShokyakuGakuChoka") = DBNull.Value
            'a]čŇ· éz nhlm OÜO
            dr("ChokaZenkiKurikoshiGakuSoto") = DBNull.Value
            'a]čŇ·éz nhlm
            dr("ChokaZenkiKurikoshiGaku") = DBNull.Value
            'a]čŇ· ś¤sČńÝłÝ´Þzlm ś¤sĆ
            dr("ChokaTokiNinyoFusokuGaku") = DBNull.Value
            'a]čŇ· ś¤sČńÝłÝ¸äˇŐčž
            dr("ChokaTokiNinyoTsumitateGaku") = DBNull.Value
            'a]čŇ·ézz š˛Ýéz
            dr("ChokaYokukiKurikoshiGaku") = DBNull.Value

            'a]čŇ·éz nhlm KOpľ˛ˇ’a
            dr("FusokuYokukiKurikoshiFusokuGaku") = DBNull.Value
            'a]čŇ·éz nhlm éźˇ~
            dr("FusokuTokiRoundGaku") = DBNull.Value
            'a]čŇ·ézzíz~Łźv
            dr("FusokuYokukiKurikoshiGaku") = DBNull.Value
            'a]čŇ·ézOż
            dr("FusokuYokukiKurikoshiZenkiGaku") = DBNull.Value
            'a]čŇ·éż
            dr("FusokuYokukiKurikoshiTokiGaku") = DBNull.Value
            'ĚVÁ¦Kšâ Ű¤sĆ
            dr("MergerSpecialShokyakuFusokuGaku") = DBNull.Value

            Return ds

        End Function

        ''' <summary>
        ''' WvZÓ
        ''' </summary>
        Private Function SyuKeiCalc(ByVal UserContext As UserContextData, ByVal ds As DataSet, ByVal i As Integer) As DataSet

            ' Each header column becomes the current header value plus the row's value, both read
            ' through NDec, so a DBNull on either side is read through NDec's null replacement
            ' rather than stored as-is. For example, two rows with SanshutsuGaku 30,000 and 12,500
            ' leave the header at 42,500 once both have been processed.
            Dim dr As DataRow = ds.Tables("M_HtsB16x01").Rows(0)
            Dim dtMeisai As DataTable = ds.Tables("M_HtsB16x01Meisai")

            'iKbEBĚHkv
            Dim drMeisai As DataRow = dtMeisai.Rows(i)

            'tnčXgÜOľÚ
            dr("ShutokuGakuSoto") = NDec(dr("ShutokuGakuSoto")) + NDec(drMeisai("ShutokuGakuSoto"))
            'tnčXg
            dr("ShutokuGaku") = NDec(dr("ShutokuGaku")) + NDec(drMeisai("ShutokuGaku"))
            'KŮäˇŐ˛
            dr("AsshukuTsumitateGaku") = NDec(dr("AsshukuTsumitateGaku")) + NDec(drMeisai("AsshukuTsumitateGaku"))
            'tnčXgKi
            dr("SashihikiShutokuGaku") = NDec(dr("SashihikiShutokuGaku")) + NDec(drMeisai("SashihikiShutokuGaku"))
            'tnčXgKiO
            dr("SashihikiShutokuGakuUchi") = NDec(dr("SashihikiShutokuGakuUchi")) + NDec(drMeisai("SashihikiShutokuGakuUchi"))

            'Tvľ
            dr("ChoboKimatsuChobo") = NDec(dr("ChoboKimatsuChobo")) + NDec(drMeisai("ChoboKimatsuChobo"))
            'TvŠŐ˛Ř
            dr("ChoboKimatsuTsumitate") = NDec(dr("ChoboKimatsuTsumitate")) + NDec(drMeisai("ChoboKimatsuTsumitate"))
            'TvŠŐ˛ŘŁ
            dr("ChoboTsumitateTorikuzushi") = NDec(dr("ChoboTsumitateTorikuzushi")) + NDec(drMeisai("ChoboTsumitateTorikuzushi"))
            'TvtľKiOÜO
            dr("ChoboSashihikiChoboSoto") = NDec(dr("ChoboSashihikiChoboSoto")) + NDec(drMeisai("ChoboSashihikiChoboSoto"))
            'TvtľKi
            dr("ChoboSashihikiChobo") = NDec(dr("ChoboSashihikiChobo")) + NDec(drMeisai("ChoboSashihikiChobo"))
            'Tvľ ťz
            dr("ChoboSonkinKeijo") = NDec(dr("ChoboSonkinKeijo")) + NDec(drMeisai("ChoboSonkinKeijo"))
            'TvljŹzOÜO
            dr("ChoboZenkiKurikoshiSoto") = NDec(dr("ChoboZenkiKurikoshiSoto")) + NDec(drMeisai("ChoboZenkiKurikoshiSoto"))
            'Tvljz
            dr("ChoboZenkiKurikoshi") = NDec(dr("ChoboZenkiKurikoshi")) + NDec(drMeisai("ChoboZenkiKurikoshi"))
            'Tvv
            dr("ChoboTotal") = NDec(dr("ChoboTotal")) + NDec(drMeisai("ChoboTotal"))

            'c
            dr("ZanzonGaku") = NDec(dr("ZanzonGaku")) + NDec(drMeisai("ZanzonGaku"))
            'â]čŇ· ŞQĐ
            dr("KyuSashihikiShutoku") = NDec(dr("KyuSashihikiShutoku")) + NDec(drMeisai("KyuSashihikiShutoku"))
            'â]čŇ· čÁľ˛z
            dr("KyuShokyakukisogaku") = NDec(dr("KyuShokyakukisogaku")) + NDec(drMeisai("KyuShokyakukisogaku"))
            'â]čŇo1
            dr("KyuSanshutsuGaku1") = NDec(dr("KyuSanshutsuGaku1")) + NDec(drMeisai("KyuSanshutsuGaku1"))
            'â]čŇoŁ
            dr("KyuZokaGaku") = NDec(dr("KyuZokaGaku")) + NDec(drMeisai("KyuZokaGaku"))
            'â]čŇ· Ü Ť˛ Ýź Ľ ť
            dr("KyuNormalShokyakuLimit") = NDec(dr("KyuNormalShokyakuLimit")) + NDec(drMeisai("KyuNormalShokyakuLimit"))
            'â]čŇoQ
            dr("KyuSanshutsuGaku2") = NDec(dr("KyuSanshutsuGaku2")) + NDec(drMeisai("KyuSanshutsuGaku2"))

            'V­čŇ· čÁľ˛z
            dr("Shokyakukisogaku") = NDec(dr("Shokyakukisogaku")) + NDec(drMeisai("Shokyakukisogaku"))
            'V­čŇ·oŠŇ
            dr("SanshutsuGaku") = NDec(dr("SanshutsuGaku")) + NDec(drMeisai("SanshutsuGaku"))
            'V­čŇ· ľĎ˛o
            dr("ZokaGaku") = NDec(dr("ZokaGaku")) + NDec(drMeisai("ZokaGaku"))
            'V­čŇ· Ü Ť˛ Ýź Ľ ť
            dr("NormalShokyakuLimit") = NDec(dr("NormalShokyakuLimit")) + NDec(drMeisai("NormalShokyakuLimit"))
            'V­čŇ· Ü Ť˛ Ýź Ozż
            dr("TokiNormalShokyakuLimit") = NDec(dr("TokiNormalShokyakuLimit")) + NDec(drMeisai("TokiNormalShokyakuLimit"))
            'V­čŇ· KOpľ˛ˇ’aÜOšÓOjÝÝźO
            dr("SpecialShokyakuLimitSoto") = NDec(dr("SpecialShokyakuLimitSoto")) + NDec(drMeisai("SpecialShokyakuLimitSoto"))
            'V­čŇ· KOpľ˛ˇ’aÜOjÝÝźO
            dr("SpecialShokyakuLimit") = NDec(dr("SpecialShokyakuLimit")) + NDec(drMeisai("SpecialShokyakuLimit"))
            'V­čŇ· Gŕ Ý Ú Ú Ş ťO
            dr("ZenkiFusokuGakuUchi") = NDec(dr("ZenkiFusokuGakuUchi")) + NDec(drMeisai("ZenkiFusokuGakuUchi"))
            'V­čŇ· Gŕ Ý Ú Ú Ş ť
            dr("ZenkiFusokuGaku") = NDec(dr("ZenkiFusokuGaku")) + NDec(drMeisai("ZenkiFusokuGaku"))

            'ś¤s · Ü Ť˛ Ýź ÁŽÝz
            dr("TokiAllShokyakuLimitTotal") = NDec(dr("TokiAllShokyakuLimitTotal")) + NDec(drMeisai("TokiAllShokyakuLimitTotal"))
            'ś¤sĆ
            dr("TokiShokyakuGaku") = NDec(dr("TokiShokyakuGaku")) + NDec(drMeisai("TokiShokyakuGaku"))
            'V­Q }«ť
            dr("SashihikiShokyakuGakuFusoku") = NDec(dr("SashihikiShokyakuGakuFusoku")) + NDec(drMeisai("SashihikiShokyakuGakuFusoku"))
            'V­QĽĄ ť
            dr("SashihikiShokyakuGakuChoka") = NDec(dr("SashihikiShokyakuGakuChoka")) + NDec(drMeisai("SashihikiShokyakuGakuChoka"))
            'a]čŇ· éz nhlm OÜO
            dr("ChokaZenkiKurikoshiGakuSoto") = NDec(dr("ChokaZenkiKurikoshiGakuSoto")) + NDec(drMeisai("ChokaZenkiKurikoshiGakuSoto"))
            'a]čŇ·éz nhlm
            dr("ChokaZenkiKurikoshiGaku") = NDec(dr("ChokaZenkiKurikoshiGaku")) + NDec(drMeisai("ChokaZenkiKurikoshiGaku"))
            'a]čŇ· ś¤sČńÝłÝ´Þzlm ś¤sĆ
            dr("ChokaTokiNinyoFusokuGaku") = NDec(dr("ChokaTokiNinyoFusokuGaku")) + NDec(drMeisai("ChokaTokiNinyoFusokuGaku"))
            'a]čŇ· ś¤sČńÝłÝ¸äˇŐčž
            dr("ChokaTokiNinyoTsumitateGaku") = NDec(dr("ChokaTokiNinyoTsumitateGaku")) + NDec(drMeisai("ChokaTokiNinyoTsumitateGaku"))
            'a]čŇ·ézz š˛Ýéz
            dr("ChokaYokukiKurikoshiGaku") = NDec(dr("ChokaYokukiKurikoshiGaku")) + NDec(drMeisai("ChokaYokukiKurikoshiGaku"))

            'a]čŇ·éz nhlm KOpľ˛ˇ’a
            dr("FusokuYokukiKurikoshiFusokuGaku") = NDec(dr("FusokuYokukiKurikoshiFusokuGaku")) + NDec(drMeisai("FusokuYokukiKurikoshiFusokuGaku"))
            'a]čŇ·éz nhlm éźˇ~
            dr("FusokuTokiRoundGaku") = NDec(dr("FusokuTokiRoundGaku")) + NDec(drMeisai("FusokuTokiRoundGaku"))
            'a]čŇ·ézzíz~Łźv
            dr("FusokuYokukiKurikoshiGaku") = NDec(dr("FusokuYokukiKurikoshiGaku")) + NDec(drMeisai("FusokuYokukiKurikoshiGaku"))
            'a]čŇ·ézOż
            dr("FusokuYokukiKurikoshiZenkiGaku") = NDec(dr("FusokuYokukiKurikoshiZenkiGaku")) + NDec(drMeisai("FusokuYokukiKurikoshiZenkiGaku"))
            'a]čŇ·éż
            dr("FusokuYokukiKurikoshiTokiGaku") = NDec(dr("FusokuYokukiKurikoshiTokiGaku")) + NDec(drMeisai("FusokuYokukiKurikoshiTokiGaku"))
            'ĚVÁ¦Kšâ Ű¤sĆ
            dr("MergerSpecialShokyakuFusokuGaku") = NDec(dr("MergerSpecialShokyakuFusokuGaku")) + NDec(drMeisai("MergerSpecialShokyakuFusokuGaku"))

            ' Called once for each detail row. After the last row, the header holds the sum over
            ' all rows of every column listed above.
            Return ds

        End Function

    End Class

End Namespace
