' Computes the loss carryforward deduction figures in M_HtsC06x09: Calc fills row 0 from detail
' rows whose JigyoYoshikiKbn is '0', and Calc_3go fills row 1 from those with '1'. Each method
' clears its row through CalcClear when its entry condition fails. A pass derives a pre-deduction
' income, caps it by the ratio code kept in M_HtsB07x01 row 0, and spends that cap across the
' detail rows in MeisaiID order, then fills the disaster and current-year loss amounts and their
' totals. CalcControl runs both passes, then HtsC06x11CalcLogic's Calc and Calc_3go, then both
' passes again, because the detail loops can read C06x11 detail values. All work happens in place
' on the DataSet's rows, and several computed amounts have a Kbn flag that keeps the stored value
' instead of recomputing it.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.BusinessLogic2025

    <ClassVersion("11.4.0")>
    Public Class HtsC06x09CalcLogic
        Inherits BusinessLogicBase
        ''' <summary>
        ''' Order matters here. The first Calc/Calc_3go pass fills this class's rows, and C06x11
        ''' then runs its own two passes on the same DataSet. The final pass recalculates, so the
        ''' SashihikKessonYokukiKurikoshi values read when KessonkinSonkinSannyuKbn is '2' reflect
        ''' C06x11's latest run. The returned DataSet is whatever the last Calc_3go call returns,
        ''' which is the one passed in.
        ''' </summary>
        Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            ds = Calc(UserContext, ds)
            ds = Calc_3go(UserContext, ds)

            'C06x11からコール
            Dim c06x11 As New HtsC06x11CalcLogic
            ds = c06x11.Calc(UserContext, ds)
            ds = c06x11.Calc_3go(UserContext, ds)

            ' The second pass reruns after C06x11, so the detail values it reads come after
            ' C06x11's calculation. Dropping it would leave the carryforward amounts based on
            ' C06x11's earlier state.
            ds = Calc(UserContext, ds)
            ds = Calc_3go(UserContext, ds)

            Return ds
        End Function


        ''' <summary>
        ''' Runs the full CalcControl sequence and discards its return value. The result is still
        ''' visible through ds, because the shown Calc methods update ds's rows in place and return
        ''' the same object.
        ''' </summary>
        Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            CalcControl(UserContext, ds)
            Return ds
        End Function

        ''' <summary>
        ''' Fills row 0 of M_HtsC06x09. M_HtsBasicInfo, M_HtsC06x09, M_HtsB07x01, M_CmmKomonsakiInfo
        ''' and M_HtsBeppyoRelation must all have a first row, and M_HtsC06x05 and
        ''' M_HtsChihoBasicInfo must have one on the paths that read them. Indexing Rows(0) on an
        ''' empty table throws.
        ''' </summary>
        Public Function Calc(UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            Dim basicInfo As DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)
            Dim kazeiShotoku As DataRow = ds.Tables("M_HtsC06x09").Rows(0)
            Dim bumpai As Decimal
            Dim torimatome As DataRow
            ' This flag selects the income source used later. True reads SahihikiShotokuTotal from
            ' M_HtsC06x05 row 0, and False reads ShotokuSashihikiTotal from M_HtsChihoBasicInfo
            ' row 0.
            Dim kasanBumpaiChosei As Boolean = False

            ' When DenkiKyokyuGyoKbn is set, nothing is computed: row 0 and its '0' detail rows
            ' are cleared by CalcClear in the Else branch.
            If Not NBool(basicInfo("DenkiKyokyuGyoKbn")) Then

                ' With JigyoYoshikiKbn '0', the flag turns on only if some listed M_HtsC06x05
                ' amount is nonzero; any other JigyoYoshikiKbn sets it unconditionally.
                If NStr(basicInfo("JigyoYoshikiKbn")) = "0" Then
                    torimatome = ds.Tables("M_HtsC06x05").Rows(0)
                    ' Date.Compare returns a value of 0 or less when the fixed cutoff is on or
                    ' before FromJigyoNendo, so years starting on or after it use the first field
                    ' list. That list checks the combined
                    ' NogyoJumbiKinAndNoyochiAsshukuSonkinsannyu and also
                    ' PatentJotoSpecialKojoSogaku. The other list checks
                    ' NogyoKeieiJumbiKinSonkinsannyu and NoyochiAsshukuGakuSonkinsannyu separately
                    ' and has no patent field.
                    If Date.Compare(
                            DateValue("2025/04/01"),
                            UserContext.Komonsaki.FromJigyoNendo) <= 0 Then
                        If NDec(torimatome("KasanBumpaiChoseiForeignGaku")) <> 0 OrElse
                           NDec(torimatome("KasanForeignZeigaku")) <> 0 OrElse
                           NDec(torimatome("KasanItenShisanJotoRiekiGaku")) <> 0 OrElse
                           NDec(torimatome("GenzanJigyoShotokuForeignZeigaku")) <> 0 OrElse
                           NDec(torimatome("GenzanTokuteiHojinHaitoGaku")) <> 0 OrElse
                           NDec(torimatome("GenzanTokuteiShintakuBumpaiGaku")) <> 0 OrElse
                           NDec(torimatome("GenzanItenShisanJotoSonshitsuGaku")) <> 0 OrElse
                           NDec(torimatome("ForeignKizokuShotoku")) <> 0 OrElse
                           NDec(torimatome("HikazeiSubTotal")) <> 0 OrElse
                           NDec(torimatome("ShinKoshoTankoSpecialKojo")) <> 0 OrElse
                           NDec(torimatome("NogyoJumbiKinAndNoyochiAsshukuSonkinsannyu")) <> 0 OrElse
                           NDec(torimatome("KukoSeibiJumbiKinSonkinsannyu")) <> 0 OrElse
                           NDec(torimatome("ChubuKukoSeibiJumbiKinSonkinsannyu")) <> 0 OrElse
                           NDec(torimatome("SaitoshiJumbiKinSonkinsannyu")) <> 0 OrElse
                           NDec(torimatome("TokubetsuJigyoEkikinsannyu")) <> 0 OrElse
                           NDec(torimatome("TokubetsuJigyoSonkinsannyu")) <> 0 OrElse
                           NDec(torimatome("PatentJotoSpecialKojoSogaku")) <> 0 OrElse
                           NDec(torimatome("ForeignKimatsuJugyosha")) <> 0 OrElse
                           NDec(torimatome("ForeignKimatsuSoJugyosha")) <> 0 OrElse
                           NDec(torimatome("SaikutsuSanteiShotokuGaku")) <> 0 OrElse
                           NDec(torimatome("SaikutsuSeisanhinShunyuGaku")) <> 0 OrElse
                           NDec(torimatome("SaikutsuKobutsuGaku")) <> 0 Then
                            kasanBumpaiChosei = True
                        End If
                    Else
                        If NDec(torimatome("KasanBumpaiChoseiForeignGaku")) <> 0 OrElse
                           NDec(torimatome("KasanForeignZeigaku")) <> 0 OrElse
                           NDec(torimatome("KasanItenShisanJotoRiekiGaku")) <> 0 OrElse
                           NDec(torimatome("GenzanJigyoShotokuForeignZeigaku")) <> 0 OrElse
                           NDec(torimatome("GenzanTokuteiHojinHaitoGaku")) <> 0 OrElse
                           NDec(torimatome("GenzanTokuteiShintakuBumpaiGaku")) <> 0 OrElse
                           NDec(torimatome("GenzanItenShisanJotoSonshitsuGaku")) <> 0 OrElse
                           NDec(torimatome("ForeignKizokuShotoku")) <> 0 OrElse
                           NDec(torimatome("HikazeiSubTotal")) <> 0 OrElse
                           NDec(torimatome("ShinKoshoTankoSpecialKojo")) <> 0 OrElse
                           NDec(torimatome("NogyoKeieiJumbiKinSonkinsannyu")) <> 0 OrElse
                           NDec(torimatome("NoyochiAsshukuGakuSonkinsannyu")) <> 0 OrElse
                           NDec(torimatome("KukoSeibiJumbiKinSonkinsannyu")) <> 0 OrElse
                           NDec(torimatome("ChubuKukoSeibiJumbiKinSonkinsannyu")) <> 0 OrElse
                           NDec(torimatome("SaitoshiJumbiKinSonkinsannyu")) <> 0 OrElse
                           NDec(torimatome("TokubetsuJigyoEkikinsannyu")) <> 0 OrElse
                           NDec(torimatome("TokubetsuJigyoSonkinsannyu")) <> 0 OrElse
                           NDec(torimatome("ForeignKimatsuJugyosha")) <> 0 OrElse
                           NDec(torimatome("ForeignKimatsuSoJugyosha")) <> 0 OrElse
                           NDec(torimatome("SaikutsuSanteiShotokuGaku")) <> 0 OrElse
                           NDec(torimatome("SaikutsuSeisanhinShunyuGaku")) <> 0 OrElse
                           NDec(torimatome("SaikutsuKobutsuGaku")) <> 0 Then
                            kasanBumpaiChosei = True
                        End If
                    End If
                Else
                    kasanBumpaiChosei = True
                End If
                ' Unless KojoMaeShotokuKingakuKbn keeps a stored value, the pre-deduction income
                ' is copied from the source chosen by kasanBumpaiChosei and floored at zero. A
                ' value kept by the flag is not floored here.
                If Not NBool(kazeiShotoku("KojoMaeShotokuKingakuKbn")) Then
                    If kasanBumpaiChosei Then
                        kazeiShotoku("KojoMaeShotokuKingaku") = NDec(ds.Tables("M_HtsC06x05").Rows(0)("SahihikiShotokuTotal"))
                    Else
                        kazeiShotoku("KojoMaeShotokuKingaku") = NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("ShotokuSashihikiTotal"))
                    End If
                    If NDec(kazeiShotoku("KojoMaeShotokuKingaku")) < 0 Then
                        kazeiShotoku("KojoMaeShotokuKingaku") = 0D
                    End If
                End If
                ' Unless ShotokuKojoGendoWariaiKbnUwagakiKbn is set, the ratio code is recomputed
                ' by HtsOtherCalcLogic and written back to M_HtsB07x01 row 0, which Calc_3go reads
                ' too.
                If Not NBool(ds.Tables("M_HtsB07x01").Rows(0)("ShotokuKojoGendoWariaiKbnUwagakiKbn")) Then
                    Dim Logic As New HtsOtherCalcLogic
                    Dim GendoWariaikbn As String
                    GendoWariaikbn = Logic.GetShotokuKojoGendoWariaiKbn(UserContext, ds)

                    ds.Tables("M_HtsB07x01").Rows(0)("ShotokuKojoGendoWariaiKbn") = GendoWariaikbn

                End If

                ' Code '0' allows the full pre-deduction income as the cap, and any other string
                ' halves it. For example, 1,234,567 with code '1' gives 617,283.5 before
                ' Math.RoundDown with zero places.
                Select Case NStr(ds.Tables("M_HtsB07x01").Rows(0)("ShotokuKojoGendoWariaiKbn"))
                    Case "0"
                        kazeiShotoku("ShotokuKojoGendoGaku") = NDec(kazeiShotoku("KojoMaeShotokuKingaku"))
                    Case Else
                        kazeiShotoku("ShotokuKojoGendoGaku") = NDec(kazeiShotoku("KojoMaeShotokuKingaku")) * 0.5D
                End Select
                kazeiShotoku("ShotokuKojoGendoGaku") = Math.RoundDown(NDec(kazeiShotoku("ShotokuKojoGendoGaku")), 0)

                '所得金額調整 負数補正
                If NDec(kazeiShotoku("ShotokuKojoGendoGaku")) < 0 Then
                    kazeiShotoku("ShotokuKojoGendoGaku") = 0D
                End If

                ' bumpai is the remaining cap, reduced by each detail row's ToukiKojoGaku in turn,
                ' so rows with earlier MeisaiID values are served first.
                bumpai = NDec(kazeiShotoku("ShotokuKojoGendoGaku"))
                Dim torikurikoshiSum As Decimal = 0
                Dim toukiSum As Decimal = 0
                Dim yokukiSum As Decimal = 0

                Dim c06x09meisaiTable As HtsC06x09MeisaiData.M_HtsC06x09MeisaiRow()
                Dim c06x11MeisaiTable As HtsC06x11MeisaiData.M_HtsC06x11MeisaiRow()
                Dim s As Decimal
                ' Both selections filter on JigyoYoshikiKbn '0' and sort by MeisaiID, so C06x11
                ' rows are matched to C06x09 rows by position. Whenever a C06x11 value is read at
                ' index i, that selection must have more than i rows.
                c06x09meisaiTable = ds.Tables("M_HtsC06x09Meisai").Select("JigyoYoshikiKbn = '0'", "MeisaiID")
                c06x11MeisaiTable = ds.Tables("M_HtsC06x11Meisai").Select("JigyoYoshikiKbn = '0'", "MeisaiID")
                For i As Integer = 0 To c06x09meisaiTable.Length - 1
                    With c06x09meisaiTable(i)
                        ' s is what would remain of the cap after deducting this row in full.
                        ' Example: with a cap of 1,000 and rows of 600 and 700, row one has s =
                        ' 400, takes 600 and leaves 400. Row two has s = -300, takes -300 + 700 =
                        ' 400 and leaves 0, and later rows take 0. When s is exactly 0, the else
                        ' branch still yields the full row amount.
                        s = bumpai - NDec(.Item("KojoMisaiKessonGaku"))
                        ' A set ToukiKojoGakuKbn keeps the stored ToukiKojoGaku, which still
                        ' reduces bumpai and enters the totals below.
                        If Not NBool(.Item("ToukiKojoGakuKbn")) Then
                            If bumpai <= 0 Then
                                .Item("ToukiKojoGaku") = 0D
                            Else
                                If s > 0 Then
                                    .Item("ToukiKojoGaku") = NDec(.Item("KojoMisaiKessonGaku"))
                                Else
                                    .Item("ToukiKojoGaku") = s + NDec(.Item("KojoMisaiKessonGaku"))
                                End If
                            End If
                        End If
                        If Not NBool(.Item("YokukiKurikoshiGakuKbn")) Then
                            ' The first detail row (i = 0) never has YokukiKurikoshiGaku
                            ' recomputed; its stored value is only summed. For the other rows,
                            ' code '2' takes the paired C06x11 row's
                            ' SashihikKessonYokukiKurikoshi; otherwise the row gets its undeducted
                            ' part, e.g. 700 - 400 = 300 in the example above. Negative results
                            ' become 0.
                            If i <> 0 Then
                                If NStr(ds.Tables("M_HtsB07x01").Rows(0)("KessonkinSonkinSannyuKbn")).Equals("2") Then
                                    .Item("YokukiKurikoshiGaku") = NDec(c06x11MeisaiTable(i)("SashihikKessonYokukiKurikoshi"))
                                Else
                                    .Item("YokukiKurikoshiGaku") = NDec(.Item("KojoMisaiKessonGaku")) - NDec(.Item("ToukiKojoGaku"))
                                End If

                                If NDec(.Item("YokukiKurikoshiGaku")) < 0 Then
                                    .Item("YokukiKurikoshiGaku") = 0D
                                End If

                            End If
                        End If
                        ' torikurikoshiSum adds every row's KojoMisaiKessonGaku, toukiSum adds
                        ' what was deducted, and yokukiSum adds what carries forward. An empty
                        ' selection leaves all three at 0.
                        bumpai -= NDec(.Item("ToukiKojoGaku"))
                        torikurikoshiSum += NDec(.Item("KojoMisaiKessonGaku"))
                        toukiSum += NDec(.Item("ToukiKojoGaku"))
                        yokukiSum += NDec(.Item("YokukiKurikoshiGaku"))
                    End With
                Next
                kazeiShotoku("ToukibunKojoMisaiKessonTotal") = torikurikoshiSum
                kazeiShotoku("ToukiKojoTotal") = toukiSum
                kazeiShotoku("YokukiKurikoshiTotal") = yokukiSum

                ' The three loss inputs are refreshed from M_HtsB07x01 totals only when
                ' JigyoYoshikiKbn is '0' and HojinKojinRendoKbn is set; otherwise the values
                ' already on row 0 are used.
                If NStr(basicInfo("JigyoYoshikiKbn")) = "0" _
                    AndAlso NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("HojinKojinRendoKbn")) Then
                    kazeiShotoku("TokiKessonGaku") = NDec(ds.Tables("M_HtsB07x01").Rows(0)("TokiKessonTotal"))
                    kazeiShotoku("SaigaiSonshitsuGaku") = NDec(ds.Tables("M_HtsB07x01").Rows(0)("SaigaiSonshitsuSoTotal"))
                    kazeiShotoku("HokenKingaku") = NDec(ds.Tables("M_HtsB07x01").Rows(0)("HokenTotal"))
                End If
                ' The carried loss is the smaller of TokiKessonGaku and the disaster loss net of
                ' insurance. Example: TokiKessonGaku 500, SaigaiSonshitsuGaku 800 and HokenKingaku
                ' 200 give 600 net and 500 carried; on a tie, either branch gives the same value.
                kazeiShotoku("SashihikiSaigaiSonshitsuGaku") = NDec(kazeiShotoku("SaigaiSonshitsuGaku")) - NDec(kazeiShotoku("HokenKingaku"))
                If NDec(kazeiShotoku("TokiKessonGaku")) < NDec(kazeiShotoku("SashihikiSaigaiSonshitsuGaku")) Then
                    kazeiShotoku("KurikoshiKojoSonshitsuGaku") = NDec(kazeiShotoku("TokiKessonGaku"))
                Else
                    kazeiShotoku("KurikoshiKojoSonshitsuGaku") = NDec(kazeiShotoku("SashihikiSaigaiSonshitsuGaku"))
                End If
                ' With AoiroShinkokuKbn set, the current-year loss is the shortfall of the same
                ' income source that kasanBumpaiChosei chose: a total of -300 gives 300, while
                ' zero or positive totals give 0. Without the flag, the loss equals
                ' KurikoshiKojoSonshitsuGaku.
                If NBool(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("AoiroShinkokuKbn")) Then
                    If kasanBumpaiChosei Then
                        If 0 < NDec(ds.Tables("M_HtsC06x05").Rows(0)("SahihikiShotokuTotal")) Then
                            kazeiShotoku("ToukibunKojoMisaiKessonGaku") = 0D
                        Else
                            kazeiShotoku("ToukibunKojoMisaiKessonGaku") = -1 * NDec(ds.Tables("M_HtsC06x05").Rows(0)("SahihikiShotokuTotal"))
                        End If
                    Else
                        If 0 < NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("ShotokuSashihikiTotal")) Then
                            kazeiShotoku("ToukibunKojoMisaiKessonGaku") = 0D
                        Else
                            kazeiShotoku("ToukibunKojoMisaiKessonGaku") = -1 * NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("ShotokuSashihikiTotal"))
                        End If
                    End If
                Else
                    kazeiShotoku("ToukibunKojoMisaiKessonGaku") = NDec(kazeiShotoku("KurikoshiKojoSonshitsuGaku"))
                End If
                ' The two current-year amounts split on AoiroShinkokuKbn. When it is not set,
                ' ToukibunSaigaiKojoMisaiKessonGaku takes KurikoshiKojoSonshitsuGaku and
                ' ToukibunAoiroKojoMisaiKessonGaku becomes 0. When it is set, the reverse holds,
                ' with ToukibunAoiroKojoMisaiKessonGaku taking ToukibunKojoMisaiKessonGaku. Either
                ' amount is kept as stored when its own Kbn flag is set.
                If Not NBool(kazeiShotoku("ToukibunSaigaiKojoMisaiKessonGakuKbn")) Then
                    If Not NBool(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("AoiroShinkokuKbn")) Then
                        kazeiShotoku("ToukibunSaigaiKojoMisaiKessonGaku") = NDec(kazeiShotoku("KurikoshiKojoSonshitsuGaku"))
                    Else
                        kazeiShotoku("ToukibunSaigaiKojoMisaiKessonGaku") = 0D
                    End If
                End If
                ' The disaster carryforward always mirrors its deductible amount, whether that
                ' amount was computed or kept by its flag.
                kazeiShotoku("ToukibunSaigaiYokukiKurikoshiGaku") = NDec(kazeiShotoku("ToukibunSaigaiKojoMisaiKessonGaku"))
                If Not NBool(kazeiShotoku("ToukibunAoiroKojoMisaiKessonGakuKbn")) Then
                    If Not NBool(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("AoiroShinkokuKbn")) Then
                        kazeiShotoku("ToukibunAoiroKojoMisaiKessonGaku") = 0D
                    Else
                        kazeiShotoku("ToukibunAoiroKojoMisaiKessonGaku") = NDec(kazeiShotoku("ToukibunKojoMisaiKessonGaku"))
                    End If
                End If
                ' TokiKbn is '1' or '2', chosen by AoiroShinkokuKbn, only when the current-year
                ' loss is positive; otherwise it is '0'.
                If 0 < NDec(kazeiShotoku("ToukibunKojoMisaiKessonGaku")) Then
                    If NBool(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("AoiroShinkokuKbn")) Then
                        kazeiShotoku("TokiKbn") = "1"
                    Else
                        kazeiShotoku("TokiKbn") = "2"
                    End If
                Else
                    kazeiShotoku("TokiKbn") = "0"
                End If
                kazeiShotoku("ToukibunYokukiKurikoshiGaku") = NDec(kazeiShotoku("ToukibunAoiroKojoMisaiKessonGaku"))
                ' The grand total of carryforwards is the detail-row total plus the two
                ' current-year amounts.
                kazeiShotoku("YokukiKurikoshiSoTotal") = NDec(kazeiShotoku("YokukiKurikoshiTotal")) +
                                                            NDec(kazeiShotoku("ToukibunSaigaiYokukiKurikoshiGaku")) +
                                                            NDec(kazeiShotoku("ToukibunYokukiKurikoshiGaku"))
            Else
                CalcClear(kazeiShotoku, ds, 0)
            End If

            Return ds
        End Function

        ''' <summary>
        ''' Follows the same sequence as Calc for row 1 of M_HtsC06x09 and the detail rows with
        ''' JigyoYoshikiKbn '1', and runs only when M_HtsBasicInfo's JigyoYoshikiKbn is '1';
        ''' otherwise both are cleared. Income always comes from M_HtsC06x05 row 1, with no
        ''' kasanBumpaiChosei selection. M_HtsC06x09 and M_HtsC06x05 must have a second row.
        ''' </summary>
        Public Function Calc_3go(UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            Dim basicInfo As DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)
            Dim kazeiShotoku As DataRow = ds.Tables("M_HtsC06x09").Rows(1)
            If NStr(basicInfo("JigyoYoshikiKbn")) = "1" Then
                If Not NBool(kazeiShotoku("KojoMaeShotokuKingakuKbn")) Then
                    kazeiShotoku("KojoMaeShotokuKingaku") = NDec(ds.Tables("M_HtsC06x05").Rows(1)("SahihikiShotokuTotal"))
                End If

                '所得金額調整
                If NDec(kazeiShotoku("KojoMaeShotokuKingaku")) < 0 Then
                    kazeiShotoku("KojoMaeShotokuKingaku") = 0D
                End If

                ' This is the same ratio-code refresh as in Calc. When CalcControl runs both
                ' methods, it recomputes the code Calc has just written unless that code is
                ' overridden.
                If Not NBool(ds.Tables("M_HtsB07x01").Rows(0)("ShotokuKojoGendoWariaiKbnUwagakiKbn")) Then
                    Dim Logic As New HtsOtherCalcLogic
                    Dim GendoWariaikbn As String
                    GendoWariaikbn = Logic.GetShotokuKojoGendoWariaiKbn(UserContext, ds)

                    ds.Tables("M_HtsB07x01").Rows(0)("ShotokuKojoGendoWariaiKbn") = GendoWariaikbn

                End If

                ' Full or half cap as in Calc, passed through Math.RoundDown with zero places and
                ' then floored at zero.
                Select Case NStr(ds.Tables("M_HtsB07x01").Rows(0)("ShotokuKojoGendoWariaiKbn"))
                    Case "0"
                        kazeiShotoku("ShotokuKojoGendoGaku") = NDec(kazeiShotoku("KojoMaeShotokuKingaku"))
                    Case Else
                        kazeiShotoku("ShotokuKojoGendoGaku") = NDec(kazeiShotoku("KojoMaeShotokuKingaku")) * 0.5D
                End Select
                kazeiShotoku("ShotokuKojoGendoGaku") = Math.RoundDown(NDec(kazeiShotoku("ShotokuKojoGendoGaku")), 0)

                '所得金額調整 負数補正
                If NDec(kazeiShotoku("ShotokuKojoGendoGaku")) < 0 Then
                    kazeiShotoku("ShotokuKojoGendoGaku") = 0D
                End If

                Dim bumpai As Decimal = NDec(kazeiShotoku("ShotokuKojoGendoGaku"))
                Dim s As Decimal
                Dim torikurikoshiSum As Decimal = 0
                Dim toukiSum As Decimal = 0
                Dim yokukiSum As Decimal = 0
                Dim c06x09meisaiTable As HtsC06x09MeisaiData.M_HtsC06x09MeisaiRow()
                Dim c06x11MeisaiTable As HtsC06x11MeisaiData.M_HtsC06x11MeisaiRow()
                ' Detail rows are paired by position after both selections are sorted on MeisaiID,
                ' as in Calc, so the C06x11 selection needs enough rows for every index that reads
                ' it.
                c06x09meisaiTable = ds.Tables("M_HtsC06x09Meisai").Select("JigyoYoshikiKbn = '1'", "MeisaiID")
                c06x11MeisaiTable = ds.Tables("M_HtsC06x11Meisai").Select("JigyoYoshikiKbn = '1'", "MeisaiID")
                For i As Integer = 0 To c06x09meisaiTable.Length - 1
                    With c06x09meisaiTable(i)
                        ' This is the same greedy allocation as in Calc: while cap remains, each
                        ' row takes the smaller of its own amount and what is left, and nothing
                        ' once the cap is used up.
                        s = bumpai - NDec(.Item("KojoMisaiKessonGaku"))
                        If Not NBool(.Item("ToukiKojoGakuKbn")) Then
                            If bumpai <= 0 Then
                                .Item("ToukiKojoGaku") = 0D
                            Else
                                If s > 0 Then
                                    .Item("ToukiKojoGaku") = NDec(.Item("KojoMisaiKessonGaku"))
                                Else
                                    .Item("ToukiKojoGaku") = s + NDec(.Item("KojoMisaiKessonGaku"))
                                End If
                            End If
                        End If
                        If Not NBool(.Item("YokukiKurikoshiGakuKbn")) Then
                            ' As in Calc, the first row keeps its stored carryforward. Other rows
                            ' use C06x11 when KessonkinSonkinSannyuKbn is '2', and otherwise the
                            ' undeducted remainder floored at zero.
                            If i <> 0 Then
                                If NStr(ds.Tables("M_HtsB07x01").Rows(0)("KessonkinSonkinSannyuKbn")).Equals("2") Then
                                    .Item("YokukiKurikoshiGaku") = NDec(c06x11MeisaiTable(i)("SashihikKessonYokukiKurikoshi"))
                                Else
                                    .Item("YokukiKurikoshiGaku") = NDec(.Item("KojoMisaiKessonGaku")) - NDec(.Item("ToukiKojoGaku"))
                                End If

                                If NDec(.Item("YokukiKurikoshiGaku")) < 0 Then
                                    .Item("YokukiKurikoshiGaku") = 0D
                                End If

                            End If
                        End If
                        bumpai -= NDec(.Item("ToukiKojoGaku"))
                        torikurikoshiSum += NDec(.Item("KojoMisaiKessonGaku"))
                        toukiSum += NDec(.Item("ToukiKojoGaku"))
                        yokukiSum += NDec(.Item("YokukiKurikoshiGaku"))
                    End With
                Next
                kazeiShotoku("ToukibunKojoMisaiKessonTotal") = torikurikoshiSum
                kazeiShotoku("ToukiKojoTotal") = toukiSum
                kazeiShotoku("YokukiKurikoshiTotal") = yokukiSum

                ' Here the copy from M_HtsB07x01 depends on DenkiKyokyuGyoKbn together with
                ' HojinKojinRendoKbn, rather than on JigyoYoshikiKbn as in Calc.
                If NBool(basicInfo("DenkiKyokyuGyoKbn")) _
                    AndAlso NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("HojinKojinRendoKbn")) Then
                    kazeiShotoku("TokiKessonGaku") = NDec(ds.Tables("M_HtsB07x01").Rows(0)("TokiKessonTotal"))
                    kazeiShotoku("SaigaiSonshitsuGaku") = NDec(ds.Tables("M_HtsB07x01").Rows(0)("SaigaiSonshitsuSoTotal"))
                    kazeiShotoku("HokenKingaku") = NDec(ds.Tables("M_HtsB07x01").Rows(0)("HokenTotal"))
                End If
                kazeiShotoku("SashihikiSaigaiSonshitsuGaku") = NDec(kazeiShotoku("SaigaiSonshitsuGaku")) - NDec(kazeiShotoku("HokenKingaku"))
                If NDec(kazeiShotoku("TokiKessonGaku")) < NDec(kazeiShotoku("SashihikiSaigaiSonshitsuGaku")) Then
                    kazeiShotoku("KurikoshiKojoSonshitsuGaku") = NDec(kazeiShotoku("TokiKessonGaku"))
                Else
                    kazeiShotoku("KurikoshiKojoSonshitsuGaku") = NDec(kazeiShotoku("SashihikiSaigaiSonshitsuGaku"))
                End If

                ' The AoiroShinkokuKbn branch reads only M_HtsC06x05 row 1: a total of -300 gives
                ' 300, and a zero or positive total gives 0.
                If NBool(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("AoiroShinkokuKbn")) Then
                    If 0 < NDec(ds.Tables("M_HtsC06x05").Rows(1)("SahihikiShotokuTotal")) Then
                        kazeiShotoku("ToukibunKojoMisaiKessonGaku") = 0D
                    Else
                        kazeiShotoku("ToukibunKojoMisaiKessonGaku") = -1 * NDec(ds.Tables("M_HtsC06x05").Rows(1)("SahihikiShotokuTotal"))
                    End If
                Else
                    kazeiShotoku("ToukibunKojoMisaiKessonGaku") = NDec(kazeiShotoku("KurikoshiKojoSonshitsuGaku"))
                End If
                ' The rest of the pass matches Calc: the split on AoiroShinkokuKbn, the TokiKbn
                ' code and the three-part YokukiKurikoshiSoTotal.
                If Not NBool(kazeiShotoku("ToukibunSaigaiKojoMisaiKessonGakuKbn")) Then
                    If Not NBool(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("AoiroShinkokuKbn")) Then
                        kazeiShotoku("ToukibunSaigaiKojoMisaiKessonGaku") = NDec(kazeiShotoku("KurikoshiKojoSonshitsuGaku"))
                    Else
                        kazeiShotoku("ToukibunSaigaiKojoMisaiKessonGaku") = 0D
                    End If
                End If
                kazeiShotoku("ToukibunSaigaiYokukiKurikoshiGaku") = NDec(kazeiShotoku("ToukibunSaigaiKojoMisaiKessonGaku"))
                If Not NBool(kazeiShotoku("ToukibunAoiroKojoMisaiKessonGakuKbn")) Then
                    If Not NBool(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("AoiroShinkokuKbn")) Then
                        kazeiShotoku("ToukibunAoiroKojoMisaiKessonGaku") = 0D
                    Else
                        kazeiShotoku("ToukibunAoiroKojoMisaiKessonGaku") = NDec(kazeiShotoku("ToukibunKojoMisaiKessonGaku"))
                    End If
                End If
                If 0 < NDec(kazeiShotoku("ToukibunKojoMisaiKessonGaku")) Then
                    If NBool(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("AoiroShinkokuKbn")) Then
                        kazeiShotoku("TokiKbn") = "1"
                    Else
                        kazeiShotoku("TokiKbn") = "2"
                    End If
                Else
                    kazeiShotoku("TokiKbn") = "0"
                End If
                kazeiShotoku("ToukibunYokukiKurikoshiGaku") = NDec(kazeiShotoku("ToukibunAoiroKojoMisaiKessonGaku"))
                kazeiShotoku("YokukiKurikoshiSoTotal") = NDec(kazeiShotoku("YokukiKurikoshiTotal")) +
                                                            NDec(kazeiShotoku("ToukibunSaigaiYokukiKurikoshiGaku")) +
                                                            NDec(kazeiShotoku("ToukibunYokukiKurikoshiGaku"))
            Else
                CalcClear(kazeiShotoku, ds, 1)
            End If
            Return ds
        End Function

        ''' <summary>
        ''' Resets one M_HtsC06x09 row and the detail rows whose JigyoYoshikiKbn equals gyouBan (0
        ''' from Calc, 1 from Calc_3go). Amounts become DBNull and each Kbn flag on these rows
        ''' becomes False, so a later pass recomputes them instead of keeping old values.
        ''' </summary>
        Private Sub CalcClear(ByVal row As DataRow, ByVal ds As DataSet, ByVal gyouBan As Integer)
            row("KojoMaeShotokuKingaku") = DBNull.Value 'D
            row("KojoMaeShotokuKingakuKbn") = False 'D
            row("ShotokuKojoGendoGaku") = DBNull.Value 'D
            Dim meisaiTable As HtsC06x09MeisaiData.M_HtsC06x09MeisaiRow()
            ' gyouBan is turned into the string compared with JigyoYoshikiKbn, so the same number
            ' picks both the row and the detail filter.
            meisaiTable = ds.Tables("M_HtsC06x09Meisai").Select("JigyoYoshikiKbn = '" & gyouBan.ToString & "'", "MeisaiID")
            For i As Integer = 0 To meisaiTable.Length - 1
                meisaiTable(i)("ToukiKojoGaku") = DBNull.Value
                meisaiTable(i)("ToukiKojoGakuKbn") = False
                meisaiTable(i)("YokukiKurikoshiGaku") = DBNull.Value
                meisaiTable(i)("YokukiKurikoshiGakuKbn") = False
            Next
            ' Totals and TokiKbn are cleared as well, including the loss inputs that the passes
            ' otherwise copy from M_HtsB07x01 only under their linkage condition.
            row("ToukibunKojoMisaiKessonTotal") = DBNull.Value
            row("ToukiKojoTotal") = DBNull.Value
            row("YokukiKurikoshiTotal") = DBNull.Value
            row("TokiKessonGaku") = DBNull.Value
            row("SaigaiSonshitsuGaku") = DBNull.Value
            row("HokenKingaku") = DBNull.Value
            row("SashihikiSaigaiSonshitsuGaku") = DBNull.Value
            row("KurikoshiKojoSonshitsuGaku") = DBNull.Value
            row("ToukibunKojoMisaiKessonGaku") = DBNull.Value
            row("ToukibunSaigaiKojoMisaiKessonGaku") = DBNull.Value
            row("ToukibunSaigaiKojoMisaiKessonGakuKbn") = False
            row("ToukibunSaigaiYokukiKurikoshiGaku") = DBNull.Value
            row("ToukibunAoiroKojoMisaiKessonGaku") = DBNull.Value
            row("ToukibunAoiroKojoMisaiKessonGakuKbn") = False
            row("TokiKbn") = DBNull.Value
            row("ToukibunYokukiKurikoshiGaku") = DBNull.Value
            row("YokukiKurikoshiSoTotal") = DBNull.Value
        End Sub

    End Class

End Namespace
