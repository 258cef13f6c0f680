' Fills in the single M_HtsB01 row of a DataSet from amounts that other calculation classes leave
' in their own tables, such as M_HtsB04, M_HtsB06x01, M_HtsB07x01 and M_HtsKampuSeikyusho.
' CalcControl calls those classes in a fixed order and slots Calc1 to Calc10 in where their inputs
' are ready, while CalcBeppyo reruns only Calc1 to Calc10. Calc1 to Calc5 act only when
' IsFutsuHojinNado is True and Calc6 to Calc10 only when it is False, so one five-step chain does
' the work and the other returns the DataSet untouched. Later steps read fields that earlier steps
' wrote. A true companion Kbn flag keeps a stored value from being recomputed.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.BusinessLogic2025
    ''' <summary>
    ''' HtsB01 Calculation Logic
    ''' </summary>
    <ClassVersion("11.4.1")>
    Public Class HtsB01CalcLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' Calc Control
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="ds"></param>
        ''' <returns></returns>
        Public Function CalcControl(ByVal UserContext As UserContextData _
                                    , ByVal ds As DataSet) As DataSet
            ' Each call's returned DataSet is assigned back to ds, so every later step works on
            ' what the earlier ones returned. The order of the calls below is therefore part of
            ' the contract. For example, svcB06x01 runs before Calc1 because Calc1 reads
            ' M_HtsB06x01, and svcB03x01 runs before Calc3 because Calc3 reads M_HtsB03x01.
            Dim svcTokubetsuKojoCalcLogic As New HtsTokubetsuKojoCalcLogic()
            ds = svcTokubetsuKojoCalcLogic.Calc(UserContext, ds)
            Dim svcB05x02 As New HtsB05x02CalcLogic()
            ds = svcB05x02.Calc1(UserContext, ds)

            Dim svcB16x01 As New HtsB16x01CalcLogic()
            ds = svcB16x01.Calc(UserContext, ds)

            Dim svcB16x02 As New HtsB16x02CalcLogic()
            ds = svcB16x02.Calc(UserContext, ds)
            Dim svcB16x04 As New HtsB16x04CalcLogic()
            ds = svcB16x04.Calc(UserContext, ds)
            Dim svcB16x06 As New HtsB16x06CalcLogic()
            ds = svcB16x06.Calc(UserContext, ds)
            Dim svcB16x08 As New HtsB16x08CalcLogic()
            ds = svcB16x08.Calc(UserContext, ds)

            Dim svcB15 As New HtsB15CalcLogic()
            ds = svcB15.Calc(UserContext, ds)
            Dim svcB11x01 As New HtsB11x01CalcLogic()
            ds = svcB11x01.Calc(UserContext, ds)

            Dim svcB11x01x02 As New HtsB11x01x02CalcLogic
            ds = svcB11x01x02.Calc(UserContext, ds)

            Dim svcB11x02 As New HtsB11x02CalcLogic()
            ds = svcB11x02.Calc(UserContext, ds)
            Dim svcB08x01 As New HtsB08x01CalcLogic()
            ds = svcB08x01.Calc(UserContext, ds)
            Dim svcB04 As New HtsB04CalcLogic()
            ' A ShotokuCalcStyleKbn of 0 picks Calc1Seishiki, and every other value picks
            ' Calc1Kani. The same svcB04 instance is reused for its Calc2 and Calc3 further down,
            ' interleaved with the B06x01 and B07 steps.
            If NInt(ds.Tables("M_HtsBeppyoRelation").Rows(0)("ShotokuCalcStyleKbn")) = 0 Then
                ds = svcB04.Calc1Seishiki(UserContext, ds)
            Else
                ds = svcB04.Calc1Kani(UserContext, ds)
            End If

            Dim svcB14x02 As New HtsB14x02CalcLogic()
            ds = svcB14x02.Calc(UserContext, ds)
            Dim svcB06x01 As New HtsB06x01CalcLogic()
            ds = svcB06x01.Calc(UserContext, ds)
            ' The B04 and B07x01 stages alternate with svcB07x03 here. Moving one of these calls
            ' changes which values the next one reads.
            ds = svcB04.Calc2(UserContext, ds)
            Dim svcB07x01 As New HtsB07x01CalcLogic()
            ds = svcB07x01.Calc1(UserContext, ds)
            Dim svcB07x03 As New HtsB07x03CalcLogic()
            ds = svcB07x03.Calc(UserContext, ds)
            ds = svcB07x01.Calc2(UserContext, ds)
            ds = svcB04.Calc3(UserContext, ds)
            ds = svcB07x01.Calc3(UserContext, ds)
            ' Calc1 and Calc6 are both called, but the IsFutsuHojinNado guard lets only one of
            ' them change the row. Both read ShotokuKingakuSogaku from M_HtsB04 and the
            ' M_HtsB06x01 totals, which is why they come after the B04 and B06x01 steps above.
            ds = Me.Calc1(UserContext, ds)
            ds = Me.Calc6(UserContext, ds)
            Dim svcB06x15 As New HtsB06x15CalcLogic()
            ds = svcB06x15.Calc(UserContext, ds)
            Dim svcB06x09 As New HtsB06x09CalcLogic()
            ds = svcB06x09.Calc(UserContext, ds)
            ' Calc2 and Calc7 run after svcB06x15 and svcB06x09 and set HojinZeiSpecialKojo and
            ' KazeiTochiRiekiZei. Calc3 and Calc8 later add these into HojinZeiTotal.
            ds = Me.Calc2(UserContext, ds)
            ds = Me.Calc7(UserContext, ds)
            Dim svcB02 As New HtsB02CalcLogic()
            ds = svcB02.Calc(UserContext, ds)
            Dim svcB03x01 As New HtsB03x01CalcLogic()
            ds = svcB03x01.Calc(UserContext, ds)
            ' Calc3 runs right after svcB03x01 because it copies KazeiRyuhoKin and
            ' KazeiRyuhoZeiTotal from M_HtsB03x01. The remaining steps follow chain order:
            ' HojinZeiTotal from Calc3 or Calc8 feeds Calc4 or Calc9, and the HojinZei figures
            ' feed the Chiho amounts in Calc5 or Calc10.
            ds = Me.Calc3(UserContext, ds)
            ds = Me.Calc4(UserContext, ds)
            ds = Me.Calc5(UserContext, ds)
            ds = Me.Calc8(UserContext, ds)
            ds = Me.Calc9(UserContext, ds)
            ds = Me.Calc10(UserContext, ds)

            Return ds
        End Function

        ''' <summary>
        ''' Call from B05x02 after finish.
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="ds"></param>
        ''' <returns></returns>
        Public Function CalcBeppyo(ByVal UserContext As UserContextData _
                                   , ByVal ds As DataSet) As DataSet
            ' Reruns only this class's steps, without the other services, so it relies on their
            ' tables already holding current values. The numeric order differs from CalcControl's
            ' interleaving. Because each guard pair is exclusive, though, the active chain still
            ' runs 1, 2, 3, 4, 5 or 6, 7, 8, 9, 10.
            ds = Me.Calc1(UserContext, ds)
            ds = Me.Calc2(UserContext, ds)
            ds = Me.Calc3(UserContext, ds)
            ds = Me.Calc4(UserContext, ds)
            ds = Me.Calc5(UserContext, ds)
            ds = Me.Calc6(UserContext, ds)
            ds = Me.Calc7(UserContext, ds)
            ds = Me.Calc8(UserContext, ds)
            ds = Me.Calc9(UserContext, ds)
            ds = Me.Calc10(UserContext, ds)

            Return ds
        End Function

        ''' <summary>
        ''' HtsB01 Calculation Logic
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="ds"></param>
        ''' <returns></returns>
        ''' <remarks>1,2,5-C,5-D,5-E</remarks>
        Public Function Calc1(ByVal UserContext As UserContextData, _
                              ByVal ds As DataSet) As DataSet

            ' Returns the DataSet unchanged unless IsFutsuHojinNado is True; Calc6 holds the
            ' matching computation for the other case.
            If IsFutsuHojinNado(ds) = False Then
                Return ds
            End If

            Dim ShotokuGaku As Decimal
            ' Every read and write below goes to row 0 of each table, so each table used must hold
            ' at least one row. Writes land directly in that DataRow of the caller's DataSet.
            Dim r = ds.Tables("M_HtsB01").Rows(0)

            ' ChushoUnderRate is chosen only while its Kbn flag is false. For years whose
            ' FromJigyoNendo is on or after the cutoff date, the rate is 17 when
            ' ShotokuKingakuSogaku exceeds 1,000,000,000 scaled to the year's length, and 15
            ' otherwise. Earlier years always get 15.
            If NBool(r("ChushoUnderRateKbn")) = False Then
                If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                    Dim Round1Billion As Decimal = 1000000000
                    Dim jigyoNendoTsukiRoundUp As Decimal = NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp"))

                    ' The threshold is prorated by month count and truncated to whole units. A
                    ' 6-month year gives 1,000,000,000 / 12 * 6 = 500,000,000, so an income of
                    ' 600,000,000 gets 17 and one of exactly 500,000,000 gets 15.
                    If jigyoNendoTsukiRoundUp <> 12 Then
                        Round1Billion = RoundDown(NDec(Round1Billion / 12 * jigyoNendoTsukiRoundUp), 0)
                    End If

                    If Round1Billion < NDec(ds.Tables("M_HtsB04").Rows(0)("ShotokuKingakuSogaku")) Then
                        r("ChushoUnderRate") = 17D
                    Else
                        r("ChushoUnderRate") = 15D
                    End If
                Else
                    r("ChushoUnderRate") = 15D
                End If
            End If

            ' Same override rule as the rate above: a true Kbn keeps whatever rate is already
            ' stored.
            If NBool(r("TokureiOverBillionRateKbn")) = False Then
                r("TokureiOverBillionRate") = 22D
            End If

            If NBool(r("OtherShotokuRateKbn")) = False Then
                r("OtherShotokuRate") = 23.2D
            End If

            ' ShotokuGaku is copied to the row even when it is zero or negative; only the band
            ' amounts below depend on its sign.
            ShotokuGaku = NDec(ds.Tables("M_HtsB04").Rows(0)("ShotokuKingakuSogaku"))
            r("ShotokuGaku") = ShotokuGaku           ''1 所得金額（又は欠損金額）

            ' ShotokuZei nets KojoShotokuTotal1Uchi out of KojoShotokuTotal1. Calc4 repeats the
            ' same subtraction later, so the two agree as long as M_HtsB06x01 is unchanged between
            ' them.
            r("ShotokuZei") = NDec(ds.Tables("M_HtsB06x01").Rows(0)("KojoShotokuTotal1")) - NDec(ds.Tables("M_HtsB06x01").Rows(0)("KojoShotokuTotal1Uchi"))

            ' Income of zero or less skips every band and clears all band amounts, so HojinZei
            ' becomes 0.
            If ShotokuGaku > 0 Then
                ' The reduced band applies when HojinKbn is "1", or otherwise when HasChushoKigyo
                ' is true and HiChushoHojinKbn is "0". The same test gates all three band
                ' calculations below, so a change to it must be made in all three places.
                Dim isKohi As Boolean = NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) = "1"
                Dim otherCalc As New HtsOtherCalcLogic()
                Dim hasChushoKigyo As Boolean = otherCalc.HasChushoKigyo(UserContext, ds)
                Dim isNotHiChusho As Boolean = NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HiChushoHojinKbn")) = "0"

                ''2 中小本則税率適用額分
                If isKohi OrElse (Not isKohi AndAlso hasChushoKigyo AndAlso isNotHiChusho) Then
                    ' The band limit is 8,000,000 for a 12-month year; otherwise it is 8,000,000 /
                    ' 12 times JigyoNendoTsukiRoundUp, kept with its fraction (about 4,666,666.67
                    ' for 7 months).
                    Dim Round8Million As Decimal = 8000000
                    Dim jigyoNendoTsuki As Decimal = NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp"))

                    If jigyoNendoTsuki <> 12 Then
                        Round8Million = NDec(8000000D / 12 * jigyoNendoTsuki)
                    End If

                    ' Below the limit, the band is the income truncated to thousands. Otherwise
                    ' the limit is rounded up or down by comparing the sub-1,000 remainders, which
                    ' keeps the band plus OtherShotokuGaku equal to the income truncated to
                    ' thousands. With a 7-month limit (remainder about 666.67), an income of
                    ' 5,000,200 (remainder 200) gives a band of 4,667,000 and OtherShotokuGaku of
                    ' 333,000. An income of 5,000,800 gives 4,666,000 and 334,000. Both pairs
                    ' total 5,000,000.
                    If ShotokuGaku < Round8Million Then
                        r("ChushoUnderGaku") = RoundDown(ShotokuGaku, -3)
                    ElseIf (Round8Million - RoundDown(Round8Million, -3)) > (ShotokuGaku - RoundDown(ShotokuGaku, -3)) Then
                        r("ChushoUnderGaku") = RoundUp(Round8Million, -3)
                    Else
                        r("ChushoUnderGaku") = RoundDown(Round8Million, -3)
                    End If
                Else
                    r("ChushoUnderGaku") = 0D
                End If

                ' Read back from the row so the next steps use exactly the value just stored,
                ' including 0 for the non-eligible case.
                Dim chushoUnderGakuValue As Decimal = NDec(r("ChushoUnderGaku"))

                ' In this path nothing falls in the over-billion band; only Calc6 fills it.
                r("TokureiOverBillion") = 0D   ''１０億円を超える部分

                ''その他の税率適用額分
                If isKohi OrElse (Not isKohi AndAlso hasChushoKigyo AndAlso isNotHiChusho) Then
                    ' For the eligible case, income at or below the band leaves nothing for the
                    ' other rate. For the non-eligible case, the whole income truncated to
                    ' thousands goes to OtherShotokuGaku.
                    If ShotokuGaku <= chushoUnderGakuValue Then
                        r("OtherShotokuGaku") = 0D
                    Else
                        r("OtherShotokuGaku") = RoundDown(ShotokuGaku - chushoUnderGakuValue, -3) ''１，０００円未満の端数金額
                    End If
                Else
                    r("OtherShotokuGaku") = RoundDown(ShotokuGaku, -3)
                End If

                If isKohi OrElse (Not isKohi AndAlso hasChushoKigyo AndAlso isNotHiChusho) Then
                    ' Band tax is truncated to whole units. Take a 12-month eligible year with
                    ' income 10,000,000 and rates 15 and 23.2: the band tax is 1,200,000,
                    ' OtherHojinZei is 2,000,000 * 23.2 / 100 = 464,000, and HojinZei is
                    ' 1,664,000.
                    r("ChushoUnderPercentGaku") = RoundDown(chushoUnderGakuValue * NDec(r("ChushoUnderRate")) / 100, 0)
                Else
                    r("ChushoUnderPercentGaku") = 0D
                End If

                r("TokureiOverBillionGaku") = 0D
                r("OtherHojinZei") = RoundDown(NDec(r("OtherShotokuGaku")) * NDec(r("OtherShotokuRate")) / 100, 0)
                r("HojinZei") = NDec(r("ChushoUnderPercentGaku")) + NDec(r("TokureiOverBillionGaku")) + NDec(r("OtherHojinZei"))
            Else
                r("HojinZei") = 0D
                r("ChushoUnderGaku") = 0D
                r("TokureiOverBillion") = 0D
                r("OtherShotokuGaku") = 0D
                r("ChushoUnderPercentGaku") = 0D
                r("TokureiOverBillionGaku") = 0D
                r("OtherHojinZei") = 0D
            End If

            Return ds

        End Function

        ''' <summary>
        ''' HtsB01 Calculation Logic
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="ds"></param>
        ''' <returns></returns>
        ''' <remarks>6,7,13-2</remarks>
        Public Function Calc2(ByVal UserContext As UserContextData, _
                              ByVal ds As DataSet) As DataSet

            ' Same steps as Calc7; this copy runs only when IsFutsuHojinNado is True.
            If IsFutsuHojinNado(ds) = False Then
                Return ds
            End If

            Dim r = ds.Tables("M_HtsB01").Rows(0)

            '6
            If NBool(r("HojinZeiSpecialKojoKbn")) = False Then
                ' Takes TokubetsuKojogaku from M_HtsTokubetsuKojoMeisai unless the Kbn flag keeps
                ' the stored value. Calc3 subtracts this amount from HojinZei.
                r("HojinZeiSpecialKojo") = NDec(ds.Tables("M_HtsTokubetsuKojoMeisai").Rows(0)("TokubetsuKojogaku"))
            End If

            '7
            r("KazeiTochiRiekiGaku") = RoundDown(NDec(r("KazeiTochiRiekiGaku")), -3) '' １，０００円未満の端数金額  (切り捨て)
            ' These truncations work in place on values already in the row, so running Calc2 again
            ' leaves them as they are. KazeiTochiRiekiZei is the sum of the three truncated parts:
            ' 12,345 + 6,789 + 1,234 becomes 12,340 + 6,780 + 1,200 = 20,320.
            r("HojinZeiTotalSoto") = RoundDown(NDec(r("HojinZeiTotalSoto")), -2)     ''  １００円未満の端数金額  (切り捨て)
            r("TochiJotoZei32") = RoundDown(NDec(r("TochiJotoZei32")), -1)           ''  １０円未満の端数金額 (切り捨て)
            r("TochiJotoZei322") = RoundDown(NDec(r("TochiJotoZei322")), -1)         ''  １０円未満の端数金額 (切り捨て)
            r("TochiJotoZei33") = RoundDown(NDec(r("TochiJotoZei33")), -2)          ''１００円未満の端数金額 (切り捨て)
            r("KazeiTochiRiekiZei") = NDec(r("TochiJotoZei32")) + NDec(r("TochiJotoZei322")) + NDec(r("TochiJotoZei33"))

            '13-2 外国法人の本店所在地国で課されるこれに類する税金相当額の控除
            If NBool(r("ForeignZeiKbn")) = False Then
                ' ForeignZei comes from M_HtsB06x02 unless kept. The ShotokuZeiTotal set next adds
                ' it to Calc1's ShotokuZei, and Calc4 recomputes that total the same way after
                ' refreshing ShotokuZei.
                r("ForeignZei") = NDec(ds.Tables("M_HtsB06x02").Rows(0)("TokiKojoKingaku"))
            End If

            '8
            r("ShotokuZeiTotal") = NDec(r("ShotokuZei")) + NDec(r("ForeignZei"))

            Return ds
        End Function


        ''' <summary>
        ''' HtsB01 Calculation Logic
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="ds"></param>
        ''' <returns></returns>
        ''' <remarks> 13,17,23</remarks>
        Public Function Calc3(ByVal UserContext As UserContextData, _
                              ByVal ds As DataSet) As DataSet
            If IsFutsuHojinNado(ds) = False Then
                Return ds
            End If

            Dim r = ds.Tables("M_HtsB01").Rows(0)

            '13
            r("KazeiRyuhoGaku") = RoundDown(NDec(ds.Tables("M_HtsB03x01").Rows(0)("KazeiRyuhoKin")), -3)  ''　　１，０００円未満の端数金額（切捨て）
            ' KazeiRyuhoGaku is truncated to thousands, but KazeiRyuhoZei is taken as stored in
            ' M_HtsB03x01.
            r("KazeiRyuhoZei") = NDec(ds.Tables("M_HtsB03x01").Rows(0)("KazeiRyuhoZeiTotal"))

            ' Combines Calc1's HojinZei with Calc2's HojinZeiSpecialKojo and KazeiTochiRiekiZei,
            ' so the result is stale if either of those steps has not run. Example: 1,664,000 -
            ' 100,000 + 20,320 + 0 = 1,584,320.
            r("HojinZeiTotal") = NDec(r("HojinZei")) - NDec(r("HojinZeiSpecialKojo")) + NDec(r("KazeiTochiRiekiZei")) + NDec(r("KazeiRyuhoZei"))

            Return ds
        End Function

        ''' <summary>
        ''' HtsB01 Calculation Logic
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="ds"></param>
        ''' <returns></returns>
        ''' <remarks>24,26,27,35</remarks>
        Public Function Calc4(ByVal UserContext As UserContextData, _
                              ByVal ds As DataSet) As DataSet
            If IsFutsuHojinNado(ds) = False Then
                Return ds
            End If

            Dim r = ds.Tables("M_HtsB01").Rows(0)

            ' ShotokuZei is refreshed from M_HtsB06x01 because other services run between Calc1
            ' and this step, and the value feeds ShotokuZeiTotal below.
            r("ShotokuZei") = NDec(ds.Tables("M_HtsB06x01").Rows(0)("KojoShotokuTotal1")) - NDec(ds.Tables("M_HtsB06x01").Rows(0)("KojoShotokuTotal1Uchi"))

            Dim strKessonkinSonkinSannyuKbn As String

            strKessonkinSonkinSannyuKbn = NStr(ds.Tables("M_HtsB07x01").Rows(0)("KessonkinSonkinSannyuKbn"))

            ' Code "0" uses the B07x01 total alone. Code "1" adds the B07x03 amount picked by
            ' SelectKbn ("0" Kosei, "1" Saisei), and "2" adds the B07x04 amount. Any other code,
            ' or a SelectKbn other than "0" or "1", leaves KessonTokiKojoGaku as it was.
            If strKessonkinSonkinSannyuKbn = "0" Then
                '	【資本金等の額の計算に関する明細書】7-3欄の計
                r("KessonTokiKojoGaku") = NDec(ds.Tables("M_HtsB07x01").Rows(0)("TokiKojoGakuTotal"))
            ElseIf strKessonkinSonkinSannyuKbn = "1" Then
                Dim strSelectKbn As String = NStr(ds.Tables("M_HtsB07x03").Rows(0)("SelectKbn"))
                If strSelectKbn = "0" Then
                    r("KessonTokiKojoGaku") = NDec(ds.Tables("M_HtsB07x01").Rows(0)("TokiKojoGakuTotal")) + NDec(ds.Tables("M_HtsB07x03").Rows(0)("KoseiTokiKojoGaku"))
                ElseIf strSelectKbn = "1" Then
                    r("KessonTokiKojoGaku") = NDec(ds.Tables("M_HtsB07x01").Rows(0)("TokiKojoGakuTotal")) + NDec(ds.Tables("M_HtsB07x03").Rows(0)("SaiseiTokiKojoGaku"))
                End If

            ElseIf strKessonkinSonkinSannyuKbn = "2" Then
                r("KessonTokiKojoGaku") = NDec(ds.Tables("M_HtsB07x01").Rows(0)("TokiKojoGakuTotal")) + NDec(ds.Tables("M_HtsB07x04").Rows(0)("TokiKojoGaku"))
            End If

            ' When not kept, ShinkokuKbn "0" or "1" carries YokukiKurikoshiSoTotal forward and "2"
            ' clears it; other codes leave the stored value. Calc9 has no ShinkokuKbn test here.
            If NBool(r("YokukiKurikoshiKessonKbn")) = False Then
                Select Case NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn"))
                    Case "0", "1"
                        '28 	翌期繰越欠損金額
                        r("YokukiKurikoshiKesson") = NDec(ds.Tables("M_HtsB07x01").Rows(0)("YokukiKurikoshiSoTotal"))
                    Case "2"
                        r("YokukiKurikoshiKesson") = 0D
                End Select
            End If
            r("JoyoRiekiHaito") = NDec(ds.Tables("M_HtsB04").Rows(0)("TokiriekiShagaiHaito"))
            r("ShotokuZeiTotal") = NDec(r("ShotokuZei")) + NDec(r("ForeignZei"))

            ' minVal is HojinZeiTotal plus HojinZeiTotalSoto, less ForeignShotokuKojoGaku and
            ' KasoKeiriKojoZei. KojoZei is the smaller of minVal and ShotokuZeiTotal, and the
            ' unused part goes to ShotokuNonKojoGaku. With minVal 500,000, a ShotokuZeiTotal of
            ' 120,000 gives KojoZei 120,000 and ShotokuNonKojoGaku 0. A ShotokuZeiTotal of 700,000
            ' gives KojoZei 500,000 and ShotokuNonKojoGaku 200,000.
            Dim minVal As Decimal = NDec(r("HojinZeiTotal")) + NDec(r("HojinZeiTotalSoto")) - NDec(r("ForeignShotokuKojoGaku")) - NDec(r("KasoKeiriKojoZei"))
            r("KojoZei") = System.Math.Min(minVal, NDec(r("ShotokuZeiTotal")))
            r("ShotokuKojoGaku") = NDec(r("KojoZei"))                    ''所得控除額
            r("ShotokuNonKojoGaku") = NDec(r("ShotokuZeiTotal")) - NDec(r("ShotokuKojoGaku"))   ''所得控除残額

            ' For ShinkokuKbn "0" or "1", ShotokuNonKojoGaku becomes the refund. For "2" the
            ' refund is the least of ShotokuZei, ShotokuNonKojoGaku and KampuSaigaiSonshitsuTotal:
            ' 150,000, 200,000 and 80,000 give 80,000.
            If NBool(r("ShotokuZeiKampuGakuKbn")) = False Then
                Select Case NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn"))
                    Case "0", "1"
                        r("ShotokuZeiKampuGaku") = NDec(r("ShotokuNonKojoGaku"))
                    Case "2"
                        r("ShotokuZeiKampuGaku") = System.Math.Min(NDec(r("ShotokuZei")), System.Math.Min(NDec(r("ShotokuNonKojoGaku")), NDec(ds.Tables("M_HtsB07x01").Rows(0)("KampuSaigaiSonshitsuTotal"))))
                End Select
            End If

            ' Never negative, because KojoZei is at most minVal. The result is truncated to
            ' hundreds, so 380,050 becomes 380,000.
            r("SashihikiShotokuZei") = RoundDown(minVal - NDec(r("KojoZei")), -2)
            Select Case NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn"))
                Case "0", "1"
                    r("ChukanHojinZei") = NDec(ds.Tables("M_HtsB05x02").Rows(0)("HojinChukanToukiHasseiZeiHojin"))
                Case "2"
                    r("ChukanHojinZei") = 0D
            End Select
            ' Splits the gap between ChukanHojinZei and SashihikiShotokuZei so that one of
            ' ChukanNofuGaku and KakuteiHojinZei is always 0. An interim 300,000 against 250,000
            ' gives ChukanNofuGaku 50,000; against 380,000 it gives KakuteiHojinZei 80,000.
            If NDec(r("ChukanHojinZei")) > NDec(r("SashihikiShotokuZei")) Then
                r("ChukanNofuGaku") = NDec(r("ChukanHojinZei")) - NDec(r("SashihikiShotokuZei"))
                r("KakuteiHojinZei") = 0D
            Else
                r("ChukanNofuGaku") = 0D
                r("KakuteiHojinZei") = NDec(r("SashihikiShotokuZei")) - NDec(r("ChukanHojinZei"))
            End If

            Dim Round100Million As Decimal
            Dim JudgeVal2 As Boolean
            Dim kampuKingaku As Decimal = 0
            ' Inside a fixed window of ToJigyoNendo, the capital limit is 1,000,000,000 and
            ' HiChushoHojinKbn is not checked. Outside it, the limit is 100,000,000 and
            ' HiChushoHojinKbn must be "0". Calc5 repeats the same test for its Chiho refund.
            If DateValue("2020/2/1") <= UserContext.Komonsaki.ToJigyoNendo AndAlso UserContext.Komonsaki.ToJigyoNendo <= DateValue("2022/1/31") Then
                Round100Million = 1000000000
                JudgeVal2 = True
            Else
                Round100Million = 100000000
                JudgeVal2 =
                    If(NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HiChushoHojinKbn")) = "0",
                       True,
                       False)
            End If

            ' KampuKingaku counts when ShinkokuKbn is "0" or "1" and capital passes the test
            ' above. Failing that, it still counts when SeisanHojinKbn is "1" or "2", and is 0
            ' otherwise.
            If (NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "0" OrElse NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "1") _
              AndAlso (NDec(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("Shihonkin")) <= Round100Million AndAlso JudgeVal2 = True) Then
                kampuKingaku = NDec(ds.Tables("M_HtsKampuSeikyusho").Rows(0)("KampuKingaku"))
            ElseIf (NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("SeisanHojinKbn")) <> "1" AndAlso NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("SeisanHojinKbn")) <> "2") Then
                kampuKingaku = 0
            Else
                kampuKingaku = NDec(ds.Tables("M_HtsKampuSeikyusho").Rows(0)("KampuKingaku"))
            End If

            ' Reads both rows 0 and 1 of M_HtsSaigaiKampuSeikyu, so that table must hold at least
            ' two rows; their KampuKingaku values are added.
            Dim minVal2 As Decimal = NDec(ds.Tables("M_HtsSaigaiKampuSeikyu").Rows(0)("KampuKingaku")) + NDec(ds.Tables("M_HtsSaigaiKampuSeikyu").Rows(1)("KampuKingaku"))

            ' KampuSeikyuZeiSoto is rebuilt unless kept, and KampuTotalSoto always mirrors it.
            If Not NBool(r("KampuSeikyuZeiSotoKbn")) Then
                r("KampuSeikyuZeiSoto") = kampuKingaku + minVal2
            End If
            ' KampuTotal, set next, adds ShotokuZeiKampuGaku, ChukanNofuGaku and KampuSeikyuZei as
            ' stored; KampuSeikyuZei itself is not written anywhere in this class.
            r("KampuTotalSoto") = NDec(r("KampuSeikyuZeiSoto"))

            ''27  	　法人税の額から控除する金額
            r("KampuTotal") = NDec(r("ShotokuZeiKampuGaku")) + NDec(r("ChukanNofuGaku")) + NDec(r("KampuSeikyuZei"))

            ''28 　	修正申告により納付すべき法人税額
            Select Case NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn"))
                ' ShuseiNofuZeiSoto is nonzero only for ShinkokuKbn "1", where it is
                ' ShuseiKampuGakuSoto less KampuTotalSoto. Codes other than "0", "1" and "2" leave
                ' it unchanged.
                Case "0", "2"
                    r("ShuseiNofuZeiSoto") = 0D
                Case "1"
                    r("ShuseiNofuZeiSoto") = NDec(r("ShuseiKampuGakuSoto")) - NDec(r("KampuTotalSoto"))
            End Select

            If NBool(r("ShuseiNofuZeiKbn")) = False Then
                Select Case NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn"))
                    Case "0", "2"
                        r("ShuseiNofuZei") = 0D
                    Case "1"
                        ' For ShinkokuKbn "1" there are four cases. A positive KakuteiHojinZei
                        ' with a positive ShuseiHojinZei pays the difference (400,000 - 250,000 =
                        ' 150,000). A positive KakuteiHojinZei otherwise adds ShuseiKampuGaku.
                        ' With no KakuteiHojinZei, a positive ShuseiKampuGaku is reduced by
                        ' KampuTotal; failing that, the result is the negated sum of
                        ' ShuseiHojinZei and KampuTotal. Each result is truncated to hundreds.
                        If NDec(r("KakuteiHojinZei")) > 0 Then
                            If NDec(r("ShuseiHojinZei")) > 0 Then
                                r("ShuseiNofuZei") = RoundDown(NDec(r("KakuteiHojinZei")) - NDec(r("ShuseiHojinZei")), -2)
                            Else
                                r("ShuseiNofuZei") = RoundDown(NDec(r("KakuteiHojinZei")) + NDec(r("ShuseiKampuGaku")), -2)
                            End If
                        ElseIf NDec(r("ShuseiKampuGaku")) > 0 Then
                            r("ShuseiNofuZei") = RoundDown(NDec(r("ShuseiKampuGaku")) - NDec(r("KampuTotal")), -2)
                        Else
                            r("ShuseiNofuZei") = RoundDown((NDec(r("ShuseiHojinZei")) + NDec(r("KampuTotal"))) * -1, -2)
                        End If
                End Select
            End If
            ' The Tenki fields copy the final figures, so they follow ShuseiNofuZei even when its
            ' flag kept a stored value.
            r("ShuseiNofuZeiTenkiSoto") = NDec(r("ShuseiNofuZeiSoto"))
            r("ShuseiNofuZeiTenki") = NDec(r("ShuseiNofuZei"))

            Return ds
        End Function

        ''' <summary>
        ''' HtsB01 Calculation Logic
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="ds"></param>
        ''' <returns></returns>
        ''' <remarks>  44,46,47,55</remarks>
        Public Function Calc5(ByVal UserContext As UserContextData, _
                              ByVal ds As DataSet) As DataSet

            If IsFutsuHojinNado(ds) = False Then
                Return ds
            End If

            Dim r = ds.Tables("M_HtsB01").Rows(0)

            ' For ShinkokuKbn "2" with ChihoHojinzeiKisaiFuyoKbn set, every Chiho amount is zeroed
            ' and the Chiho Kbn flags are reset to False. A later run without that condition then
            ' recomputes these amounts instead of keeping the old values.
            If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "2" AndAlso NBool(ds.Tables("M_HtsB010Common").Rows(0)("ChihoHojinzeiKisaiFuyoKbn")) = True Then
                r("ChihoKijunHojinZei") = 0D
                r("ChihoKijunHojinZeiKbn") = False
                r("ChihoKijunRyuhoHojinZei") = 0D
                r("ChihoKazeiHojinZei") = 0D
                r("ChihoChihoHojinZei") = 0D
                r("ChihoRyuhoHojinZei") = 0D
                r("ChihoShotokuHojinZei") = 0D
                r("ChihoForeignShotokuKojoGaku") = 0D
                r("ChihoKasoKeiriKojoZei") = 0D
                r("ChihoForeignZei") = 0D
                r("ChihoForeignZeiKbn") = False

                r("ChihoSashihikiHojinZei") = 0D
                r("ChihoChukanHojinZei") = 0D
                r("ChihoChukanHojinZeiKbn") = False

                r("ChihoKakuteiHojinZei") = 0D
                r("ChihoChukanNofuGaku") = 0D
                r("ChihoForeignZeiKampuZei") = 0D
                r("ChihoKampuZeiSoto") = 0D
                r("ChihoKampuZeiSotoKbn") = False
                r("ChihoKampuZei") = 0D
                r("ChihoShuseiNofuZeiTenki") = 0D

                r("ChihoShotokuHojinZeiJiyo") = 0D
                r("ChihoRyuhoHojinZeiJiyo") = 0D
                r("ChihoShotokuHojinSotogakuJiyo") = 0D
                r("ChihoRyuhoHojinSotogakuJiyo") = 0D

                r("ChihoShuseiKakuteiHojinZeiJiyo") = 0D
                r("ChihoShuseiChukanKampuJiyo") = 0D
                r("ChihoShuseiKampuJiyo") = 0D
                r("ChihoShuseiNofuZeiJiyo") = 0D
                r("ChihoShuseiNofuZeiJiyoKbn") = False

                r("ChihoGaikokuZeiGaku") = 0D
                r("ChihoGaikokuKojoGaku") = 0D
                r("ChihoKojoRemainderKingaku") = 0D

            Else
                ''43	地方法人税額
                If NBool(r("ChihoKijunHojinZeiKbn")) = False Then
                    ' Unless kept, the base is HojinZei - HojinZeiSpecialKojo + KazeiTochiRiekiZei
                    ' + HojinZeiTotalSoto, plus the two SangyoKyosoryoku amounts from
                    ' M_HtsTokubetsuKojoMeisai, reading the row as Calc1 and Calc2 left it.
                    r("ChihoKijunHojinZei") = (
                         NDec(r("HojinZei")) -
                         NDec(r("HojinZeiSpecialKojo")) +
                         NDec(r("KazeiTochiRiekiZei")) +
                         NDec(r("HojinZeiTotalSoto"))) + NDec(ds.Tables("M_HtsTokubetsuKojoMeisai").Rows(0)("SangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei")) + NDec(ds.Tables("M_HtsTokubetsuKojoMeisai").Rows(0)("SangyoKyosoryokuTokuteiSpecialKojogakuToki"))
                End If

                ''44-1	基準法人税額
                r("ChihoKijunRyuhoHojinZei") = NDec(r("KazeiRyuhoZei"))

                ''44	課税標準法人税額分
                r("ChihoKazeiHojinZei") = RoundDown(NDec(r("ChihoKijunHojinZei")) + NDec(r("ChihoKijunRyuhoHojinZei")), -3)

                ' Each base is truncated to thousands on its own, while ChihoKazeiHojinZei above
                ' truncates their sum, so the two can differ: bases of 1,500 and 1,700 give 3,000
                ' combined but 1,000 and 1,000 separately.
                r("ChihoShotokuHojinZeiJiyo") = RoundDown(NDec(r("ChihoKijunHojinZei")), -3)
                r("ChihoRyuhoHojinZeiJiyo") = RoundDown(NDec(r("ChihoKijunRyuhoHojinZei")), -3)

                If Not NBool(r("ChihoShotokuHojinRateJiyoKbn")) Then
                    r("ChihoShotokuHojinRateJiyo") = 10.3D
                End If
                ' Each part is its truncated base times the rate (10.3 unless kept), divided by
                ' 100 and truncated to whole units; a base of 1,234,000 gives 127,102.
                r("ChihoShotokuHojinSotogakuJiyo") = RoundDown(Math.Divide(NDec(r("ChihoShotokuHojinZeiJiyo")) * NDec(r("ChihoShotokuHojinRateJiyo")), 100, 10), 0)

                If Not NBool(r("ChihoRyuhoHojinRateJiyoKbn")) Then
                    r("ChihoRyuhoHojinRateJiyo") = 10.3D
                End If
                r("ChihoRyuhoHojinSotogakuJiyo") = RoundDown(Math.Divide(NDec(r("ChihoRyuhoHojinZeiJiyo")) * NDec(r("ChihoRyuhoHojinRateJiyo")), 100, 10), 0)

                r("ChihoChihoHojinZei") = NDec(r("ChihoShotokuHojinSotogakuJiyo"))
                r("ChihoRyuhoHojinZei") = NDec(r("ChihoRyuhoHojinSotogakuJiyo"))

                r("ChihoShotokuHojinZei") = NDec(r("ChihoChihoHojinZei")) + NDec(r("ChihoRyuhoHojinZei"))

                ''＠46-1　外国法人税額控除額
                r("ChihoGaikokuZeiGaku") = NDec(ds.Tables("M_HtsB06x02").Rows(0)("ChihoForeignZeiKojogaku"))

                '	13-2　外国税額控除
                If Not NBool(r("ChihoForeignZeiKbn")) Then
                    ' ChihoForeignZei is the smaller of the remaining Chiho tax and
                    ' ChihoGaikokuZeiGaku, floored at 0. For years whose FromJigyoNendo is on or
                    ' after the cutoff date, ChihoKasoKeiriKojoZei is also deducted before the
                    ' comparison. Example: 127,102 - 0 - 2,000 = 125,102 against 30,000 gives
                    ' 30,000.
                    If DateValue("2022/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                        Dim intTmp As Decimal = NDec(r("ChihoShotokuHojinZei")) - NDec(r("ChihoForeignShotokuKojoGaku")) - NDec(r("ChihoKasoKeiriKojoZei"))
                        r("ChihoForeignZei") = System.Math.Min(intTmp, NDec(r("ChihoGaikokuZeiGaku")))
                    Else
                        Dim intTmp As Decimal = NDec(r("ChihoShotokuHojinZei")) - NDec(r("ChihoForeignShotokuKojoGaku"))
                        r("ChihoForeignZei") = System.Math.Min(intTmp, NDec(r("ChihoGaikokuZeiGaku")))
                    End If
                    If NDec(r("ChihoForeignZei")) < 0 Then
                        r("ChihoForeignZei") = 0D
                    End If
                End If

                '48	差引地方法人税額
                r("ChihoSashihikiHojinZei") = RoundDown(
                    NDec(r("ChihoShotokuHojinZei")) -
                    NDec(r("ChihoForeignShotokuKojoGaku")) -
                    NDec(r("ChihoKasoKeiriKojoZei")) -
                    NDec(r("ChihoForeignZei")),
                    -2)
                ' Truncated to hundreds and floored at 0, so deductions larger than the tax give 0
                ' rather than a negative amount.
                If NDec(r("ChihoSashihikiHojinZei")) < 0 Then
                    r("ChihoSashihikiHojinZei") = 0D
                End If

                '49	中間申告分の地方法人税額
                If Not NBool(r("ChihoChukanHojinZeiKbn")) Then
                    Select Case NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn"))
                        Case "0", "1"
                            ' The interim Chiho amount comes from M_HtsB05x02 truncated to
                            ' hundreds for ShinkokuKbn "0" or "1", and is 0 for "2"; other codes,
                            ' or a kept value, leave it as stored. The comparison that follows
                            ' sets ChihoKakuteiHojinZei to the excess of ChihoSashihikiHojinZei
                            ' over this amount, or to 0.
                            r("ChihoChukanHojinZei") = RoundDown(NDec(ds.Tables("M_HtsB05x02").Rows(0)("HojinChukanToukiHasseiZeiChihoHojin")), -2)
                        Case "2"
                            r("ChihoChukanHojinZei") = 0D
                    End Select
                End If

                '50	確定地方法人税額
                If NDec(r("ChihoChukanHojinZei")) > NDec(r("ChihoSashihikiHojinZei")) Then
                    r("ChihoKakuteiHojinZei") = 0D
                Else
                    r("ChihoKakuteiHojinZei") = NDec(r("ChihoSashihikiHojinZei")) - NDec(r("ChihoChukanHojinZei"))
                End If

                Dim otherCalc As New HtsOtherCalcLogic()
                Dim isChushoKigyo As Boolean = otherCalc.HasChushoKigyo(UserContext, ds)
                Dim hasChushoKigyo As Boolean
                Dim ChushoGaku As Decimal = 0

                Dim judgeVal As Decimal
                ' judgeVal and hasChushoKigyo follow the same date-window and HiChushoHojinKbn
                ' rule as Round100Million and JudgeVal2 in Calc4. The Chiho refund is therefore
                ' granted under the same conditions as KampuKingaku there.
                If DateValue("2020/2/1") <= UserContext.Komonsaki.ToJigyoNendo AndAlso UserContext.Komonsaki.ToJigyoNendo <= DateValue("2022/1/31") Then
                    judgeVal = 1000000000
                    hasChushoKigyo = True
                Else
                    judgeVal = 100000000
                    hasChushoKigyo =
                    If(NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HiChushoHojinKbn")) = "0",
                       True,
                       False)
                End If

                If (NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "0" OrElse NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "1") _
            AndAlso (NDec(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("Shihonkin")) <= judgeVal AndAlso hasChushoKigyo = True) Then
                    ' The refund is converted with the rate for its KampuJigyoNendoFrom: 200,000
                    ' gives 20,600 at 10.3 or 8,800 at 4.4.
                    ChushoGaku = NDec(ds.Tables("M_HtsKampuSeikyusho").Rows(0)("KampuKingaku")) * GetChihoHojinZeiritsu(ds.Tables("M_HtsKampuSeikyusho").Rows(0)("KampuJigyoNendoFrom")) / 100
                ElseIf NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("SeisanHojinKbn")) <> "1" AndAlso NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("SeisanHojinKbn")) <> "2" Then
                    ChushoGaku = 0
                Else
                    ChushoGaku = NDec(ds.Tables("M_HtsKampuSeikyusho").Rows(0)("KampuKingaku")) * GetChihoHojinZeiritsu(ds.Tables("M_HtsKampuSeikyusho").Rows(0)("KampuJigyoNendoFrom")) / 100
                End If

                ' Row 1 of M_HtsSaigaiKampuSeikyu is converted the same way and added to
                ' ChushoGaku; row 0 is handled separately as ZenzenkiKampuZei.
                Dim GaikokuZeiGaku As Decimal = NDec(ds.Tables("M_HtsSaigaiKampuSeikyu").Rows(1)("KampuKingaku")) * GetChihoHojinZeiritsu(ds.Tables("M_HtsSaigaiKampuSeikyu").Rows(1)("KampuJigyoNendoFrom")) / 100

                ' These locals share names with row fields but are not the row's
                ' ChihoSashihikiHojinZei or ChihoChukanHojinZei; they only feed ChihoKampuZeiSoto.
                Dim SashihikiHojinZei As Decimal = ChushoGaku + GaikokuZeiGaku
                Dim ChukanHojinZei As Decimal = 0
                Dim ZenzenkiKampuZei As Decimal
                Dim limitValues As Decimal()
                ' A null ChihoKampuZeiSotoZenkiLimit means no cap. Otherwise the lower of the sum
                ' and the limit is used: 25,750 against 18,000 gives 18,000.
                If r("ChihoKampuZeiSotoZenkiLimit") Is DBNull.Value Then
                    ChukanHojinZei = SashihikiHojinZei
                Else
                    limitValues = New Decimal() {SashihikiHojinZei, NDec(r("ChihoKampuZeiSotoZenkiLimit"))}
                    ChukanHojinZei = limitValues.Min()
                End If

                ' Row 0's converted amount is capped the same way by
                ' ChihoKampuZeiSotoZenzenkiLimit whenever that field is not null.
                If r("ChihoKampuZeiSotoZenzenkiLimit") Is DBNull.Value Then
                    ZenzenkiKampuZei = NDec(ds.Tables("M_HtsSaigaiKampuSeikyu").Rows(0)("KampuKingaku")) * GetChihoHojinZeiritsu(ds.Tables("M_HtsSaigaiKampuSeikyu").Rows(0)("KampuJigyoNendoFrom")) / 100
                Else
                    limitValues = New Decimal() {NDec(ds.Tables("M_HtsSaigaiKampuSeikyu").Rows(0)("KampuKingaku")) * GetChihoHojinZeiritsu(ds.Tables("M_HtsSaigaiKampuSeikyu").Rows(0)("KampuJigyoNendoFrom")) / 100, NDec(r("ChihoKampuZeiSotoZenzenkiLimit"))}
                    ZenzenkiKampuZei = limitValues.Min()
                End If

                ' The part of ChihoGaikokuZeiGaku that ChihoForeignZei could not absorb becomes a
                ' refund: 50,000 against 30,000 leaves 20,000.
                r("ChihoGaikokuKojoGaku") = NDec(r("ChihoForeignZei"))
                r("ChihoKojoRemainderKingaku") = NDec(r("ChihoGaikokuZeiGaku")) - NDec(r("ChihoGaikokuKojoGaku"))
                r("ChihoForeignZeiKampuZei") = NDec(r("ChihoKojoRemainderKingaku"))

                ' Interim Chiho tax above ChihoSashihikiHojinZei is refunded as
                ' ChihoChukanNofuGaku, and the check after the If keeps that amount from going
                ' negative.
                If NDec(r("ChihoChukanHojinZei")) > NDec(r("ChihoSashihikiHojinZei")) Then
                    r("ChihoChukanNofuGaku") = NDec(r("ChihoChukanHojinZei")) - NDec(r("ChihoSashihikiHojinZei"))
                Else
                    r("ChihoChukanNofuGaku") = 0D
                End If
                If NDec(r("ChihoChukanNofuGaku")) < 0 Then r("ChihoChukanNofuGaku") = 0D

                ' Unless kept, ChihoKampuZeiSoto is the capped sum of the two locals above,
                ' truncated to whole units.
                If Not NBool(r("ChihoKampuZeiSotoKbn")) Then
                    r("ChihoKampuZeiSoto") = RoundDown(ChukanHojinZei + ZenzenkiKampuZei, 0)
                End If

                ' ChihoKampuZei adds the foreign-tax refund and the interim refund, and is floored
                ' at 0.
                r("ChihoKampuZei") = NDec(r("ChihoForeignZeiKampuZei")) + NDec(r("ChihoChukanNofuGaku"))

                If NDec(r("ChihoKampuZei")) < 0 Then
                    r("ChihoKampuZei") = 0D
                End If

                ' For ShinkokuKbn "1", a positive ChihoKakuteiHojinZei with a positive
                ' ChihoShuseiKakuteiHojinZeiJiyo gives the difference. A positive
                ' ChihoKakuteiHojinZei otherwise adds ChihoShuseiChukanKampuJiyo and
                ' ChihoShuseiKampuJiyo.
                If Not NBool(r("ChihoShuseiNofuZeiJiyoKbn")) Then
                    Select Case NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn"))
                        Case "0", "2"
                            r("ChihoShuseiNofuZeiJiyo") = 0D
                        Case "1"
                            If NDec(r("ChihoKakuteiHojinZei")) > 0 Then
                                If NDec(r("ChihoShuseiKakuteiHojinZeiJiyo")) > 0 Then
                                    r("ChihoShuseiNofuZeiJiyo") = NDec(r("ChihoKakuteiHojinZei")) - NDec(r("ChihoShuseiKakuteiHojinZeiJiyo"))
                                Else
                                    r("ChihoShuseiNofuZeiJiyo") = NDec(r("ChihoKakuteiHojinZei")) + NDec(r("ChihoShuseiChukanKampuJiyo")) + NDec(r("ChihoShuseiKampuJiyo"))
                                End If
                            Else
                                ' With no ChihoKakuteiHojinZei, the first part is
                                ' ChihoShuseiKampuJiyo above ChihoKampuZeiSoto, floored at 0, and
                                ' the second part can be negative. Example: 10,000 against 15,000
                                ' gives 0; adding ChihoShuseiChukanKampuJiyo 5,000 less
                                ' ChihoKampuZei 8,000 gives -3,000.
                                Dim ChihoShuseiNofuZei As Decimal = NDec(r("ChihoShuseiKampuJiyo")) - NDec(r("ChihoKampuZeiSoto"))
                                If ChihoShuseiNofuZei < 0 Then ChihoShuseiNofuZei = 0
                                r("ChihoShuseiNofuZeiJiyo") = ChihoShuseiNofuZei + (NDec(r("ChihoShuseiChukanKampuJiyo")) - NDec(r("ChihoKampuZei")))
                            End If
                    End Select

                    ' The truncation to hundreds runs after every case, including the zeros set
                    ' for "0" and "2".
                    r("ChihoShuseiNofuZeiJiyo") = RoundDown(NDec(r("ChihoShuseiNofuZeiJiyo")), -2)
                End If

                r("ChihoShuseiNofuZeiTenki") = NDec(r("ChihoShuseiNofuZeiJiyo"))    ''修正により納付すべき地方法人税額
            End If

            Return ds
        End Function

        ''' <summary>
        ''' HtsB01 Calculation Logic
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="ds"></param>
        ''' <returns></returns>
        ''' <remarks>  11-1,11-2,16</remarks>
        Public Function Calc6(ByVal UserContext As UserContextData, _
                              ByVal ds As DataSet) As DataSet

            ' Counterpart of Calc1 for when IsFutsuHojinNado is False. It adds an over-billion
            ' band for HojinKbn "3", defaults OtherShotokuRate to 19, and leaves the band tax
            ' amounts untruncated.
            If IsFutsuHojinNado(ds) Then
                Return ds
            End If

            Dim Round100Million As Decimal
            Dim Round8Million As Decimal
            Dim ShotokuGaku As Decimal
            Dim jigyoNendoTsuki As Decimal
            Dim r = ds.Tables("M_HtsB01").Rows(0)

            ' ChushoUnderRate follows the same rule as in Calc1.
            If NBool(r("ChushoUnderRateKbn")) = False Then
                If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                    Dim Round1Billion As Decimal = 1000000000
                    Dim jigyoNendoTsukiRoundUp As Decimal = NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp"))

                    If jigyoNendoTsukiRoundUp <> 12 Then
                        Round1Billion = RoundDown(NDec(Round1Billion / 12 * jigyoNendoTsukiRoundUp), 0)
                    End If

                    If Round1Billion < NDec(ds.Tables("M_HtsB04").Rows(0)("ShotokuKingakuSogaku")) Then
                        r("ChushoUnderRate") = 17D
                    Else
                        r("ChushoUnderRate") = 15D
                    End If
                Else
                    r("ChushoUnderRate") = 15D
                End If
            End If


            If NBool(r("TokureiOverBillionRateKbn")) = False Then
                r("TokureiOverBillionRate") = 22D
            End If

            If NBool(r("OtherShotokuRateKbn")) = False Then
                r("OtherShotokuRate") = 19D
            End If

            ShotokuGaku = NDec(ds.Tables("M_HtsB04").Rows(0)("ShotokuKingakuSogaku"))
            r("ShotokuGaku") = ShotokuGaku           ''1 所得金額（又は欠損金額）

            Round8Million = 8000000
            Round100Million = 1000000000

            jigyoNendoTsuki = NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp"))

            ' Both limits are prorated by month count without rounding: a 6-month year gives
            ' Round8Million 4,000,000 and Round100Million 500,000,000.
            If jigyoNendoTsuki <> 12 Then
                Round8Million = 8000000D / 12 * jigyoNendoTsuki
                Round100Million = 1000000000D / 12 * jigyoNendoTsuki
            End If

            ' Zero or negative income clears every band, and HojinZei below then sums these zeros
            ' to 0.
            If ShotokuGaku <= 0 Then
                r("ChushoUnderGaku") = 0D
                r("OtherShotokuGaku") = 0D
                r("TokureiOverBillion") = 0D
                r("ChushoUnderPercentGaku") = 0D
                r("OtherHojinZei") = 0D
                r("TokureiOverBillionGaku") = 0D
            ElseIf NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) = "3" Then
                ''２  中小本則税率適用額分
                If ShotokuGaku <= Round8Million Then
                    ' Unlike Calc1, an income equal to the limit takes this branch. Above the
                    ' limit, the rounding follows the same remainder comparison as in Calc1.
                    r("ChushoUnderGaku") = RoundDown(ShotokuGaku, -3)
                Else
                    If (Round8Million - RoundDown(Round8Million, -3)) > (ShotokuGaku - RoundDown(ShotokuGaku, -3)) Then
                        r("ChushoUnderGaku") = RoundUp(Round8Million, -3)
                    Else
                        r("ChushoUnderGaku") = RoundDown(Round8Million, -3)
                    End If

                End If

                ' Above the prorated 1,000,000,000, the other band is fixed at 992,000,000 for 12
                ' months, or at that figure prorated and truncated to thousands; the rest goes to
                ' TokureiOverBillion. With 12 months and income 1,500,000,000, the three bands are
                ' 8,000,000, 992,000,000 and 500,000,000.
                If ShotokuGaku > Round100Million Then
                    If jigyoNendoTsuki = 12 Then
                        r("OtherShotokuGaku") = 992000000D          ''1,000,000,000 - 8,000,000
                    Else
                        r("OtherShotokuGaku") = RoundDown(992000000D / 12 * jigyoNendoTsuki, -3)
                    End If
                ElseIf ShotokuGaku > Round8Million Then
                    r("OtherShotokuGaku") = RoundDown(ShotokuGaku - NDec(r("ChushoUnderGaku")), -3)  ''１，０００円未満の端数金額
                Else
                    r("OtherShotokuGaku") = 0D
                End If

                If ShotokuGaku > Round100Million Then
                    ''(3) そのうち　１０億円を超える部分
                    r("TokureiOverBillion") = RoundDown(ShotokuGaku - NDec(r("ChushoUnderGaku")) - NDec(r("OtherShotokuGaku")), -3)  ''１，０００円未満の端数金額
                Else
                    r("TokureiOverBillion") = 0D
                End If

                ' Band taxes are plain products with no truncation. With the example above and
                ' rates 15, 19 and 22, they are 1,200,000, 188,480,000 and 110,000,000.
                r("ChushoUnderPercentGaku") = NDec(r("ChushoUnderGaku")) * NDec(r("ChushoUnderRate")) / 100

                r("OtherHojinZei") = NDec(r("OtherShotokuGaku")) * NDec(r("OtherShotokuRate")) / 100

                r("TokureiOverBillionGaku") = NDec(r("TokureiOverBillion")) * NDec(r("TokureiOverBillionRate")) / 100
            Else

                ' Other HojinKbn values use the same two-band split as Calc1's eligible case, with
                ' no over-billion band.
                If ShotokuGaku <= Round8Million Then
                    r("ChushoUnderGaku") = RoundDown(ShotokuGaku, -3)
                Else
                    If (Round8Million - RoundDown(Round8Million, -3)) > (ShotokuGaku - RoundDown(ShotokuGaku, -3)) Then
                        r("ChushoUnderGaku") = RoundUp(Round8Million, -3)
                    Else
                        r("ChushoUnderGaku") = RoundDown(Round8Million, -3)
                    End If
                End If

                If NDec(r("ChushoUnderGaku")) < ShotokuGaku Then
                    r("OtherShotokuGaku") = RoundDown(ShotokuGaku - NDec(r("ChushoUnderGaku")), -3)  ''１，０００円未満の端数金額
                Else
                    r("OtherShotokuGaku") = 0D
                End If

                r("TokureiOverBillion") = 0D									''　10億円を超える部分
                r("ChushoUnderPercentGaku") = NDec(r("ChushoUnderGaku")) * NDec(r("ChushoUnderRate")) / 100
                r("OtherHojinZei") = NDec(r("OtherShotokuGaku")) * NDec(r("OtherShotokuRate")) / 100
                r("TokureiOverBillionGaku") = 0D
            End If

            ' HojinKbn "3" with exactly zero income is set to 0 directly; every other case sums
            ' the three band taxes.
            If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) = "3" AndAlso ShotokuGaku = 0 Then
                r("HojinZei") = 0D
            Else
                r("HojinZei") = NDec(r("ChushoUnderPercentGaku")) + NDec(r("TokureiOverBillionGaku")) + NDec(r("OtherHojinZei"))
            End If

            ' Unlike Calc1 and Calc4, ShotokuZei here is KojoShotokuTotal1 without subtracting
            ' KojoShotokuTotal1Uchi.
            r("ShotokuZei") = NDec(ds.Tables("M_HtsB06x01").Rows(0)("KojoShotokuTotal1"))

            Return ds
        End Function

        ''' <summary>
        ''' HtsB01 Calculation Logic
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="ds"></param>
        ''' <returns>6,7,13-2</returns>
        Public Function Calc7(ByVal UserContext As UserContextData, _
                              ByVal ds As DataSet) As DataSet

            ' Same steps as Calc2, but for when IsFutsuHojinNado is False.
            If IsFutsuHojinNado(ds) Then
                Return ds
            End If

            Dim r = ds.Tables("M_HtsB01").Rows(0)
            If NBool(r("HojinZeiSpecialKojoKbn")) = False Then
                r("HojinZeiSpecialKojo") = NDec(ds.Tables("M_HtsTokubetsuKojoMeisai").Rows(0)("TokubetsuKojogaku"))
            End If

            '7
            r("KazeiTochiRiekiGaku") = RoundDown(NDec(r("KazeiTochiRiekiGaku")), -3) '' １，０００円未満の端数金額  (切り捨て)
            r("HojinZeiTotalSoto") = RoundDown(NDec(r("HojinZeiTotalSoto")), -2)     ''  １００円未満の端数金額  (切り捨て)
            r("TochiJotoZei32") = RoundDown(NDec(r("TochiJotoZei32")), -1)           ''  １０円未満の端数金額 (切り捨て)
            r("TochiJotoZei322") = RoundDown(NDec(r("TochiJotoZei322")), -1)         ''  １０円未満の端数金額 (切り捨て)
            r("TochiJotoZei33") = RoundDown(NDec(r("TochiJotoZei33")), -2)          ''１００円未満の端数金額 (切り捨て)
            r("KazeiTochiRiekiZei") = NDec(r("TochiJotoZei32")) + NDec(r("TochiJotoZei322")) + NDec(r("TochiJotoZei33"))

            '13-2 外国法人の本店所在地国で課されるこれに類する税金相当額の控除
            If NBool(r("ForeignZeiKbn")) = False Then
                r("ForeignZei") = NDec(ds.Tables("M_HtsB06x02").Rows(0)("TokiKojoKingaku"))
            End If

            '8
            r("ShotokuZeiTotal") = NDec(r("ShotokuZei")) + NDec(r("ForeignZei"))

            Return ds
        End Function

        ''' <summary>
        ''' HtsB01 Calculation Logic
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="ds"></param>
        ''' <returns>13,17,23</returns>
        Public Function Calc8(ByVal UserContext As UserContextData, _
                              ByVal ds As DataSet) As DataSet

            If IsFutsuHojinNado(ds) Then
                Return ds
            End If

            Dim r = ds.Tables("M_HtsB01").Rows(0)

            '13
            r("KazeiRyuhoGaku") = 0D

            ' This path sets both Ryuho amounts to 0, so HojinZeiTotal leaves out KazeiRyuhoZei
            ' and does not depend on M_HtsB03x01.
            r("KazeiRyuhoZei") = 0D

            r("HojinZeiTotal") = NDec(r("HojinZei")) - NDec(r("HojinZeiSpecialKojo")) + NDec(r("KazeiTochiRiekiZei"))

            Return ds
        End Function

        ''' <summary>
        ''' HtsB01 Calculation Logic
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="ds"></param>
        ''' <returns>24,26,27,35</returns>
        Public Function Calc9(ByVal UserContext As UserContextData, _
                              ByVal ds As DataSet) As DataSet

            ' Counterpart of Calc4 for when IsFutsuHojinNado is False. It keeps the same credit
            ' and Kesson logic, but has no interim tax, applies no capital test to the refund, and
            ' takes ShotokuZei without the Uchi subtraction.
            If IsFutsuHojinNado(ds) Then
                Return ds
            End If

            Dim r = ds.Tables("M_HtsB01").Rows(0)

            r("ShotokuZei") = NDec(ds.Tables("M_HtsB06x01").Rows(0)("KojoShotokuTotal1"))

            Dim strKessonkinSonkinSannyuKbn As String = NStr(ds.Tables("M_HtsB07x01").Rows(0)("KessonkinSonkinSannyuKbn"))

            If strKessonkinSonkinSannyuKbn = "0" Then
                '	【資本金等の額の計算に関する明細書】7-3欄の計
                r("KessonTokiKojoGaku") = NDec(ds.Tables("M_HtsB07x01").Rows(0)("TokiKojoGakuTotal"))
            ElseIf strKessonkinSonkinSannyuKbn = "1" Then
                Dim strSelectKbn As String = NStr(ds.Tables("M_HtsB07x03").Rows(0)("SelectKbn"))
                If strSelectKbn = "0" Then
                    r("KessonTokiKojoGaku") = NDec(ds.Tables("M_HtsB07x01").Rows(0)("TokiKojoGakuTotal")) + NDec(ds.Tables("M_HtsB07x03").Rows(0)("KoseiTokiKojoGaku"))
                ElseIf strSelectKbn = "1" Then
                    r("KessonTokiKojoGaku") = NDec(ds.Tables("M_HtsB07x01").Rows(0)("TokiKojoGakuTotal")) + NDec(ds.Tables("M_HtsB07x03").Rows(0)("SaiseiTokiKojoGaku"))
                End If

            ElseIf strKessonkinSonkinSannyuKbn = "2" Then
                r("KessonTokiKojoGaku") = NDec(ds.Tables("M_HtsB07x01").Rows(0)("TokiKojoGakuTotal")) + NDec(ds.Tables("M_HtsB07x04").Rows(0)("TokiKojoGaku"))
            End If

            ' YokukiKurikoshiSoTotal is copied regardless of ShinkokuKbn, unlike Calc4.
            If NBool(r("YokukiKurikoshiKessonKbn")) = False Then
                r("YokukiKurikoshiKesson") = NDec(ds.Tables("M_HtsB07x01").Rows(0)("YokukiKurikoshiSoTotal"))
            End If

            r("ShotokuZeiTotal") = NDec(r("ShotokuZei")) + NDec(r("ForeignZei"))

            ' KojoZei is the lesser of minVal and ShotokuZeiTotal, so SashihikiShotokuZei below is
            ' never negative.
            Dim minVal As Decimal = NDec(r("HojinZeiTotal")) + NDec(r("HojinZeiTotalSoto")) - NDec(r("ForeignShotokuKojoGaku")) - NDec(r("KasoKeiriKojoZei"))
            r("KojoZei") = System.Math.Min(minVal, NDec(r("ShotokuZeiTotal")))
            r("ShotokuKojoGaku") = NDec(r("KojoZei"))                    ''所得控除額
            r("ShotokuNonKojoGaku") = NDec(r("ShotokuZeiTotal")) - NDec(r("ShotokuKojoGaku"))   ''所得控除残額

            If NBool(r("ShotokuZeiKampuGakuKbn")) = False Then
                r("ShotokuZeiKampuGaku") = NDec(r("ShotokuNonKojoGaku"))
            End If

            ' With ChukanHojinZei fixed at 0, KakuteiHojinZei equals SashihikiShotokuZei and
            ' ChukanNofuGaku stays 0.
            r("ChukanNofuGaku") = 0D

            r("SashihikiShotokuZei") = RoundDown(minVal - NDec(r("KojoZei")), -2)
            r("ChukanHojinZei") = 0D
            r("KakuteiHojinZei") = NDec(r("SashihikiShotokuZei"))

            Dim kampuKingaku As Decimal = 0

            ' KampuKingaku counts for ShinkokuKbn "0" or "1" with no capital or SeisanHojinKbn
            ' test. Rows 0 and 1 of M_HtsSaigaiKampuSeikyu are added as in Calc4.
            If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "0" OrElse NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "1" Then
                kampuKingaku = NDec(ds.Tables("M_HtsKampuSeikyusho").Rows(0)("KampuKingaku"))
            Else
                kampuKingaku = 0
            End If
            Dim minVal2 As Decimal = NDec(ds.Tables("M_HtsSaigaiKampuSeikyu").Rows(0)("KampuKingaku")) + NDec(ds.Tables("M_HtsSaigaiKampuSeikyu").Rows(1)("KampuKingaku"))

            If Not NBool(r("KampuSeikyuZeiSotoKbn")) Then
                r("KampuSeikyuZeiSoto") = kampuKingaku + minVal2
            End If
            r("KampuTotalSoto") = NDec(r("KampuSeikyuZeiSoto"))

            '36	法人税の額から控除する金額
            r("KampuTotal") = NDec(r("ShotokuZeiKampuGaku")) + NDec(r("ChukanNofuGaku")) + NDec(r("KampuSeikyuZei"))

            ' The amended amounts use the same cases and truncation to hundreds as Calc4.
            Select Case NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn"))
                Case "0", "2"
                    r("ShuseiNofuZeiSoto") = 0
                Case "1"
                    r("ShuseiNofuZeiSoto") = NDec(r("ShuseiKampuGakuSoto")) - NDec(r("KampuTotalSoto"))
            End Select

            If Not NBool(r("ShuseiNofuZeiKbn")) Then
                Select Case NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn"))
                    Case "0", "2"
                        r("ShuseiNofuZei") = 0
                    Case "1"
                        If NDec(r("KakuteiHojinZei")) > 0 Then
                            If NDec(r("ShuseiHojinZei")) > 0 Then
                                r("ShuseiNofuZei") = RoundDown(NDec(r("KakuteiHojinZei")) - NDec(r("ShuseiHojinZei")), -2)
                            Else
                                r("ShuseiNofuZei") = RoundDown(NDec(r("KakuteiHojinZei")) + NDec(r("ShuseiKampuGaku")), -2)
                            End If
                        Else
                            If NDec(r("ShuseiKampuGaku")) > 0 Then
                                r("ShuseiNofuZei") = RoundDown(NDec(r("ShuseiKampuGaku")) - NDec(r("KampuTotal")), -2)
                            Else
                                r("ShuseiNofuZei") = RoundDown((NDec(r("ShuseiHojinZei")) + NDec(r("KampuTotal"))) * -1, -2)
                            End If
                        End If
                End Select
            End If

            r("JoyoRiekiHaito") = NDec(ds.Tables("M_HtsB04").Rows(0)("TokiriekiShagaiHaito"))

            r("ShuseiNofuZeiTenkiSoto") = NDec(r("ShuseiNofuZeiSoto"))
            r("ShuseiNofuZeiTenki") = NDec(r("ShuseiNofuZei"))

            Return ds
        End Function


        ''' <summary>
        ''' HtsB01 Calculation Logic
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="ds"></param>
        ''' <returns></returns>
        Public Function Calc10(ByVal UserContext As UserContextData, _
                               ByVal ds As DataSet) As DataSet

            ' Counterpart of Calc5 for when IsFutsuHojinNado is False. It has no Ryuho part and no
            ' interim Chiho tax, and lacks the zero-everything branch for ShinkokuKbn "2".
            If IsFutsuHojinNado(ds) Then
                Return ds
            End If

            Dim r = ds.Tables("M_HtsB01").Rows(0)

            ''43	地方法人税額
            If NBool(r("ChihoKijunHojinZeiKbn")) = False Then
                ' The base here is HojinZeiTotal from Calc8 plus HojinZeiTotalSoto and the two
                ' SangyoKyosoryoku amounts, whereas Calc5 rebuilds it from HojinZei and its parts.
                r("ChihoKijunHojinZei") =
                    (
                        NDec(r("HojinZeiTotal")) +
                        NDec(r("HojinZeiTotalSoto")) +
                        NDec(ds.Tables("M_HtsTokubetsuKojoMeisai").Rows(0)("SangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei")) +
                        NDec(ds.Tables("M_HtsTokubetsuKojoMeisai").Rows(0)("SangyoKyosoryokuTokuteiSpecialKojogakuToki"))
                        )
            End If
            ''44-1	基準法人税額
            r("ChihoKijunRyuhoHojinZei") = 0D
            ''44	課税標準法人税額分
            r("ChihoKazeiHojinZei") = RoundDown(NDec(r("ChihoKijunHojinZei")), -3)

            r("ChihoShotokuHojinZeiJiyo") = RoundDown(NDec(r("ChihoKijunHojinZei")), -3)
            r("ChihoRyuhoHojinZeiJiyo") = 0D
            If Not NBool(r("ChihoShotokuHojinRateJiyoKbn")) Then
                r("ChihoShotokuHojinRateJiyo") = 10.3D
            End If
            ' The Chiho tax is the truncated base times the rate over 100, and the product is not
            ' truncated. Because ChihoRyuhoHojinZeiJiyo is 0, the Ryuho product is always 0.
            r("ChihoShotokuHojinSotogakuJiyo") = NDec(r("ChihoShotokuHojinZeiJiyo")) * NDec(r("ChihoShotokuHojinRateJiyo")) / 100
            If Not NBool(r("ChihoRyuhoHojinRateJiyoKbn")) Then
                r("ChihoRyuhoHojinRateJiyo") = 10.3D
            End If
            r("ChihoRyuhoHojinSotogakuJiyo") = NDec(r("ChihoRyuhoHojinZeiJiyo")) * NDec(r("ChihoRyuhoHojinRateJiyo")) / 100

            r("ChihoChihoHojinZei") = NDec(r("ChihoShotokuHojinSotogakuJiyo"))
            r("ChihoRyuhoHojinZei") = 0D

            r("ChihoShotokuHojinZei") = NDec(r("ChihoChihoHojinZei"))

            ''＠46-1　外国法人税額控除額
            r("ChihoGaikokuZeiGaku") = NDec(ds.Tables("M_HtsB06x02").Rows(0)("ChihoForeignZeiKojogaku"))

            '	13-2　外国税額控除
            If Not NBool(r("ChihoForeignZeiKbn")) Then
                ' ChihoForeignZei and ChihoSashihikiHojinZei follow Calc5's rules, including the
                ' cutoff-date test and the floors at 0.
                If DateValue("2022/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                    Dim intTmp As Decimal = NDec(r("ChihoShotokuHojinZei")) - NDec(r("ChihoForeignShotokuKojoGaku")) - NDec(r("ChihoKasoKeiriKojoZei"))
                    r("ChihoForeignZei") = System.Math.Min(intTmp, NDec(r("ChihoGaikokuZeiGaku")))
                Else
                    Dim intTmp As Decimal = NDec(r("ChihoShotokuHojinZei")) - NDec(r("ChihoForeignShotokuKojoGaku"))
                    r("ChihoForeignZei") = System.Math.Min(intTmp, NDec(r("ChihoGaikokuZeiGaku")))
                End If
                If NDec(r("ChihoForeignZei")) < 0 Then
                    r("ChihoForeignZei") = 0D
                End If
            End If

            '48	差引地方法人税額
            r("ChihoSashihikiHojinZei") = RoundDown(NDec(r("ChihoShotokuHojinZei")) -
                NDec(r("ChihoForeignShotokuKojoGaku")) -
                NDec(r("ChihoKasoKeiriKojoZei")) -
                NDec(r("ChihoForeignZei")), -2)

            If NDec(r("ChihoSashihikiHojinZei")) < 0 Then
                r("ChihoSashihikiHojinZei") = 0D
            End If

            ' ChihoChukanHojinZei is cleared unless kept, but ChihoKakuteiHojinZei is set to
            ' ChihoSashihikiHojinZei whatever ChihoChukanHojinZei holds.
            If Not NBool(r("ChihoChukanHojinZeiKbn")) Then
                r("ChihoChukanHojinZei") = 0D
            End If
            r("ChihoKakuteiHojinZei") = NDec(r("ChihoSashihikiHojinZei"))

            Dim ChushoGaku As Decimal = 0

            ' The refund is converted only for ShinkokuKbn "0" or "1", without Calc5's capital
            ' test. The caps and ChihoKampuZeiSoto that follow are built as in Calc5.
            If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "0" OrElse NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "1" Then
                ChushoGaku = NDec(ds.Tables("M_HtsKampuSeikyusho").Rows(0)("KampuKingaku")) * GetChihoHojinZeiritsu(ds.Tables("M_HtsKampuSeikyusho").Rows(0)("KampuJigyoNendoFrom")) / 100
            Else
                ChushoGaku = 0
            End If

            Dim GaikokuZeiGaku As Decimal
            GaikokuZeiGaku = NDec(ds.Tables("M_HtsSaigaiKampuSeikyu").Rows(1)("KampuKingaku")) * GetChihoHojinZeiritsu(ds.Tables("M_HtsSaigaiKampuSeikyu").Rows(1)("KampuJigyoNendoFrom")) / 100
            Dim SashihikiHojinZei As Decimal = ChushoGaku + GaikokuZeiGaku
            Dim ChukanHojinZei As Decimal = 0
            Dim ZenzenkiKampuZei As Decimal
            Dim ChihoShuseiNofuZei As Decimal
            Dim limitValues As Decimal()
            If r("ChihoKampuZeiSotoZenkiLimit") Is DBNull.Value Then
                ChukanHojinZei = SashihikiHojinZei
            Else
                limitValues = New Decimal() {SashihikiHojinZei, NDec(r("ChihoKampuZeiSotoZenkiLimit"))}
                ChukanHojinZei = limitValues.Min()
            End If

            If r("ChihoKampuZeiSotoZenzenkiLimit") Is DBNull.Value Then
                ZenzenkiKampuZei = NDec(ds.Tables("M_HtsSaigaiKampuSeikyu").Rows(0)("KampuKingaku")) * GetChihoHojinZeiritsu(ds.Tables("M_HtsSaigaiKampuSeikyu").Rows(0)("KampuJigyoNendoFrom")) / 100
            Else
                limitValues = New Decimal() {NDec(ds.Tables("M_HtsSaigaiKampuSeikyu").Rows(0)("KampuKingaku")) * GetChihoHojinZeiritsu(ds.Tables("M_HtsSaigaiKampuSeikyu").Rows(0)("KampuJigyoNendoFrom")) / 100, NDec(r("ChihoKampuZeiSotoZenzenkiLimit"))}
                ZenzenkiKampuZei = limitValues.Min()
            End If

            r("ChihoGaikokuKojoGaku") = NDec(r("ChihoForeignZei"))
            r("ChihoKojoRemainderKingaku") = NDec(r("ChihoGaikokuZeiGaku")) - NDec(r("ChihoGaikokuKojoGaku"))
            r("ChihoForeignZeiKampuZei") = NDec(r("ChihoKojoRemainderKingaku"))
            ' There is no interim Chiho tax here, so ChihoChukanNofuGaku is 0 and ChihoKampuZei is
            ' ChihoForeignZeiKampuZei floored at 0.
            r("ChihoChukanNofuGaku") = 0D

            If Not NBool(r("ChihoKampuZeiSotoKbn")) Then
                r("ChihoKampuZeiSoto") = RoundDown(ChukanHojinZei + ZenzenkiKampuZei, 0)
            End If

            r("ChihoKampuZei") = NDec(r("ChihoForeignZeiKampuZei"))
            If NDec(r("ChihoKampuZei")) < 0 Then
                r("ChihoKampuZei") = 0D
            End If

            If Not NBool(r("ChihoShuseiNofuZeiJiyoKbn")) Then
                Select Case NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn"))
                    Case "0", "2"
                        r("ChihoShuseiNofuZeiJiyo") = 0D
                    Case "1"
                        ' For ShinkokuKbn "1", the cases match Calc5 with two differences. The
                        ' positive-Kakutei branch adds only ChihoShuseiKampuJiyo, and the other
                        ' branch is just the floored difference from ChihoKampuZeiSoto.
                        If NDec(r("ChihoKakuteiHojinZei")) > 0 Then
                            If NDec(r("ChihoShuseiKakuteiHojinZeiJiyo")) > 0 Then
                                r("ChihoShuseiNofuZeiJiyo") = NDec(r("ChihoKakuteiHojinZei")) - NDec(r("ChihoShuseiKakuteiHojinZeiJiyo"))
                            Else
                                r("ChihoShuseiNofuZeiJiyo") = NDec(r("ChihoKakuteiHojinZei")) + NDec(r("ChihoShuseiKampuJiyo"))
                            End If
                        Else
                            ChihoShuseiNofuZei = NDec(r("ChihoShuseiKampuJiyo")) - NDec(r("ChihoKampuZeiSoto"))
                            If ChihoShuseiNofuZei < 0 Then
                                ChihoShuseiNofuZei = 0
                            End If
                            r("ChihoShuseiNofuZeiJiyo") = ChihoShuseiNofuZei
                        End If
                End Select

                r("ChihoShuseiNofuZeiJiyo") = RoundDown(NDec(r("ChihoShuseiNofuZeiJiyo")), -2)
            End If

            r("ChihoShuseiNofuZeiTenki") = NDec(r("ChihoShuseiNofuZeiJiyo"))    ''修正により納付すべき地方法人税額

            Return ds
        End Function

        ''' <summary>
        ''' 普通法人等のチェック
        ''' </summary>
        ''' <param name="ds"></param>
        ''' <returns></returns>
        Private Function IsFutsuHojinNado(ByVal ds As DataSet) As Boolean
            '法人区分チェック
            If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) <> "0" Then
                ' HojinKbn "0" and "4" return True. "1" returns True only when
                ' KoekiHojinKoekiShadanKbn or KoekiHojinIppanShadanKbn is set, and every other
                ' code, such as "3", returns False. Calc1 to Calc10 never write M_HtsBasicInfo, so
                ' every guard within CalcBeppyo gives the same answer.
                If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) <> "4" Then
                    If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) <> "1" _
                        OrElse (NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("KoekiHojinKoekiShadanKbn")) = False AndAlso NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("KoekiHojinIppanShadanKbn")) = False) Then
                        '対象外
                        Return False
                    End If
                End If
            End If

            Return True
        End Function

        ''' <summary>
        ''' 地方法人税率を求める.
        ''' </summary>
        ''' <param name="checkDate">会計期間開始日</param>
        ''' <returns>地方法人税率</returns>
        Private Function GetChihoHojinZeiritsu(ByVal checkDate As Object) As Decimal

            ' A null date, or one before the cutoff date, gives 4.4; any other date gives 10.3.
            ' CDate throws for a value it cannot convert to a date.
            If checkDate Is DBNull.Value OrElse CDate(checkDate) < DateValue("2019/10/01") Then
                Return 4.4D
            Else
                Return 10.3D
            End If
        End Function

    End Class

End Namespace
