' Computes a wage-increase tax credit and a carried-forward part of it. It works in place on the
' first row of M_HtsB06x24 and reads its inputs from the first rows of several other tables in the
' same DataSet. CalcControl and CalcBeppyo are both thin entry points that run Calc and return the
' same DataSet. Calc first settles the category code TekiyoKbn2 and the eligibility flag
' TekiyoKahiKbn. It then derives increase amounts and rates, picks credit rates in one of three
' category branches, and caps the result at 20% of the base tax. For small companies it adds a
' carryover part, and because later steps read fields written by earlier ones, the step order must
' be kept.
Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.BusinessLogic2025
''' <summary>
''' Holds no fields; every result is written into the DataSet passed in, so calls share no state
''' between them.
''' </summary>
Public Class HtsB06x24CalcLogic
    Inherits Jalnorex.Pap05.Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' Runs the full calculation and returns the same DataSet it was given, with the M_HtsB06x24
    ''' row updated.
    ''' </summary>
    Public Function CalcControl(ByVal UserContext As UserContextData _
                            , ByVal ds As DataSet) As DataSet

        ds = Calc(UserContext, ds)

        Return ds
    End Function

    ''' <summary>
    ''' Behaves the same as CalcControl, because both delegate to Calc.
    ''' </summary>
    Public Function CalcBeppyo(ByVal UserContext As UserContextData _
                            , ByVal ds As DataSet) As DataSet

        ds = Calc(UserContext, ds)

        Return ds
    End Function




    ''' <summary>
    ''' Every table read here is indexed at Rows(0), so each table must exist and hold at least one
    ''' row, or the lookup throws. Each rate is kept in a local, then written back after
    ''' Math.RoundDown to five places. The threshold tests further down compare the locals, not the
    ''' stored values.
    ''' </summary>
    Public Function Calc(ByVal UserContext As UserContextData _
                            , ByVal ds As DataSet) As DataSet

        ''----------------------------------------------------------------------
        '' ①　-- 適用区分2の初期設定 --
        ''----------------------------------------------------------------------
        ''②～④、⑥～⑱　-- 控除対象所得税額等の計算 --

        ''②　-- 適用区分2の計算 --

        Dim MHtsB06x24 As DataRow
        ' This row is both input and output: it holds the manual override flags, the user-entered
        ' amounts and all computed results.
        MHtsB06x24 = ds.Tables("M_HtsB06x24").Rows(0)

        ' A null TekiyoKbn2 means no category has been chosen yet, so it is derived in full;
        ' otherwise the stored choice is only corrected where it conflicts with company size.
        If IsDBNull(MHtsB06x24("TekiyoKbn2")) Then

            If NBool(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("ChushoKigyoKbn")) = False Then


                ' Example: 2,500 year-end employees is over 2,000 and gives category 0, while
                ' exactly 2,000 gives category 1.
                If NDec(ds.Tables("M_HtsB06x07").Rows(0)("KimatsujugyoinSu")) > 1000 * 2 Then
                    MHtsB06x24("TekiyoKbn2") = "0"
                Else
                    MHtsB06x24("TekiyoKbn2") = "1"
                End If

            Else

                MHtsB06x24("TekiyoKbn2") = "2"

            End If


        Else


            ' For a company not flagged small, more than 2,000 employees forces 0, and a stored 2
            ' becomes 1; a stored 0 or 1 is otherwise kept. For a small company the stored value
            ' is left unchanged.
            If NBool(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("ChushoKigyoKbn")) = False Then


                If NDec(ds.Tables("M_HtsB06x07").Rows(0)("KimatsujugyoinSu")) > 1000 * 2 Then
                    MHtsB06x24("TekiyoKbn2") = "0"
                ElseIf NStr(MHtsB06x24("TekiyoKbn2")) = "2" Then
                    MHtsB06x24("TekiyoKbn2") = "1"
                End If

            Else
            End If


        End If

        ' Capital is read before TekiyoKahiKbn because the next step tests it against one billion.
        MHtsB06x24("KimatsuShihonkinGaku") = NDec(ds.Tables("M_HtsB05x01").Rows(0)("ShihonShusshiSashihikiTsumitate"))


        ' TekiyoKahiKbn gates the limits for categories 0 and 1 only; category 2 ignores it.
        ' Example: capital of 1,500,000,000 with 1,500 employees fails both size tests, so it is
        ' eligible only if TekiyoKbn2 is 2.
        If NBool(MHtsB06x24("MultiStakeHolderKbn")) = True Then
            MHtsB06x24("TekiyoKahiKbn") = True
        Else

            If 1000000000 <= NDec(MHtsB06x24("KimatsuShihonkinGaku")) _
                            AndAlso NDec(ds.Tables("M_HtsB06x07").Rows(0)("KimatsujugyoinSu")) < (1000) Then

                MHtsB06x24("TekiyoKahiKbn") = True

            ElseIf NDec(MHtsB06x24("KimatsuShihonkinGaku")) < 1000000000 _
                            AndAlso NDec(ds.Tables("M_HtsB06x07").Rows(0)("KimatsujugyoinSu")) <= (1000 * 2) Then

                MHtsB06x24("TekiyoKahiKbn") = True

            ElseIf NStr(MHtsB06x24("TekiyoKbn2")) = "2" Then

                MHtsB06x24("TekiyoKahiKbn") = True

            Else
                MHtsB06x24("TekiyoKahiKbn") = False
            End If

        End If




        '③　-- 計算対象額に関する計算 --
        MHtsB06x24("KoyoshaKyuyoGaku") =
            NDec(ds.Tables("M_HtsB06x24f1").Rows(0)("KoyoshaKoyoshaKyuyoGaku"))
        MHtsB06x24("HikakuKoyoShaKyuyoGaku") =
            NDec(ds.Tables("M_HtsB06x24f1").Rows(0)("HikakuKoyoshaCalcKyuyoGaku"))

        ' The increase over the comparison amount is floored at zero, so a decline never gives a
        ' negative base.
        MHtsB06x24("ShikyuZokaKoyoshaKyuyoZokaGaku") =
            NDec(MHtsB06x24("KoyoshaKyuyoGaku")) - NDec(MHtsB06x24("HikakuKoyoShaKyuyoGaku"))

        If NDec(MHtsB06x24("ShikyuZokaKoyoshaKyuyoZokaGaku")) < 0 Then
            MHtsB06x24("ShikyuZokaKoyoshaKyuyoZokaGaku") = 0D
        End If

        ' When the RateKbn flag is off, the rate is computed; when it is on, the rate already
        ' stored in the row is reused as a manual entry. Example: 10,300,000 against 10,000,000
        ' gives 300,000 / 10,000,000 = 0.03.
        Dim decKoyoshaKyuyoShikyuZokaRate As Decimal
        decKoyoshaKyuyoShikyuZokaRate = 0
        If Not NBool(MHtsB06x24("KoyoshaKyuyoShikyuZokaRateKbn")) Then

            ' A zero comparison amount gives a rate of zero instead of a division by zero.
            If NDec(MHtsB06x24("HikakuKoyoShaKyuyoGaku")) = 0 Then
                decKoyoshaKyuyoShikyuZokaRate = 0
            Else

                decKoyoshaKyuyoShikyuZokaRate =
                    NDec(MHtsB06x24("ShikyuZokaKoyoshaKyuyoZokaGaku")) / NDec(MHtsB06x24("HikakuKoyoShaKyuyoGaku"))

            End If

        ElseIf NBool(MHtsB06x24("KoyoshaKyuyoShikyuZokaRateKbn")) Then
            decKoyoshaKyuyoShikyuZokaRate = NDec(MHtsB06x24("KoyoshaKyuyoShikyuZokaRate"))
        End If
        ' Only the stored copy goes through RoundDown; decKoyoshaKyuyoShikyuZokaRate keeps its
        ' full value and is what the category 2 tests use.
        MHtsB06x24("KoyoshaKyuyoShikyuZokaRate") =
            Math.RoundDown(decKoyoshaKyuyoShikyuZokaRate, 5)


        ' These adjusted amounts feed the Math.Min in step ⑥, which limits the credit base to the
        ' smaller of the two increases.
        MHtsB06x24("ChoseiKoyoshaKyuyoGaku") =
            NDec(ds.Tables("M_HtsB06x24f1").Rows(0)("KoyoshaChoseiKoyoshaKyuyoGaku"))
        MHtsB06x24("ChoseiHikakuKoyoshaKyuyoGaku") =
            NDec(ds.Tables("M_HtsB06x24f1").Rows(0)("HikakuKoyoshaCalcChoseiKyuyoGaku"))

        MHtsB06x24("ChoseiKoyoshaKyuyoShikyuZokaGaku") =
            NDec(MHtsB06x24("ChoseiKoyoshaKyuyoGaku")) - NDec(MHtsB06x24("ChoseiHikakuKoyoshaKyuyoGaku"))

        If NDec(MHtsB06x24("ChoseiKoyoshaKyuyoShikyuZokaGaku")) < 0 Then
            MHtsB06x24("ChoseiKoyoshaKyuyoShikyuZokaGaku") = 0D
        End If


        ' Continuing-employee amounts apply only to categories 0 and 1. The comparison amount is
        ' the previous-year figure plus the specific-period figure. Category 2 sets both to zero,
        ' so its continuing rate is zero unless it is entered manually.
        If NStr(MHtsB06x24("TekiyoKbn2")) = "0" OrElse NStr(MHtsB06x24("TekiyoKbn2")) = "1" Then
            MHtsB06x24("KeizokuKoyoshaKyuyoShikyuGaku") =
                NDec(ds.Tables("M_HtsB06x07").Rows(0)("TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku"))
            MHtsB06x24("KeizokuKoyoshaHikakuKyuyoShikyuGaku") =
                NDec(ds.Tables("M_HtsB06x07").Rows(0)("ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku")) _
                + NDec(ds.Tables("M_HtsB06x07").Rows(0)("TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku"))
        Else
            MHtsB06x24("KeizokuKoyoshaKyuyoShikyuGaku") = 0D
            MHtsB06x24("KeizokuKoyoshaHikakuKyuyoShikyuGaku") = 0D
        End If


        MHtsB06x24("KeizokuKoyoshaKyuyoShikyuZokaGaku") =
            NDec(MHtsB06x24("KeizokuKoyoshaKyuyoShikyuGaku")) - NDec(MHtsB06x24("KeizokuKoyoshaHikakuKyuyoShikyuGaku"))
        If NDec(MHtsB06x24("KeizokuKoyoshaKyuyoShikyuZokaGaku")) < 0 Then
            MHtsB06x24("KeizokuKoyoshaKyuyoShikyuZokaGaku") = 0D
        End If

        ' This follows the same computed-or-manual pattern; the resulting rate drives the tiers
        ' for categories 0 and 1 and their 3% floor.
        Dim decKeizokuKoyoshaKyuyoShikyuZokaRate As Decimal
        decKeizokuKoyoshaKyuyoShikyuZokaRate = 0
        If Not NBool(MHtsB06x24("KeizokuKoyoshaKyuyoShikyuZokaRateKbn")) Then

            If NDec(MHtsB06x24("KeizokuKoyoshaHikakuKyuyoShikyuGaku")) = 0 Then
                decKeizokuKoyoshaKyuyoShikyuZokaRate = 0
            Else
                decKeizokuKoyoshaKyuyoShikyuZokaRate =
                    NDec(MHtsB06x24("KeizokuKoyoshaKyuyoShikyuZokaGaku")) / NDec(MHtsB06x24("KeizokuKoyoshaHikakuKyuyoShikyuGaku"))
            End If

        ElseIf NBool(MHtsB06x24("KeizokuKoyoshaKyuyoShikyuZokaRateKbn")) Then
            decKeizokuKoyoshaKyuyoShikyuZokaRate = NDec(MHtsB06x24("KeizokuKoyoshaKyuyoShikyuZokaRate"))
        End If
        MHtsB06x24("KeizokuKoyoshaKyuyoShikyuZokaRate") =
            Math.RoundDown(decKeizokuKoyoshaKyuyoShikyuZokaRate, 5)


        ' The current training cost KyoikuKunrenhiGaku is not set here; whatever value is already
        ' on the row is used.
        MHtsB06x24("HikakuKyoikuKunrenhiGaku") =
            NDec(ds.Tables("M_HtsB06x24f1").Rows(0)("HikakuKyoikuKunrenhi"))
        MHtsB06x24("KyoikuKunrenhiZokaGaku") =
            NDec(MHtsB06x24("KyoikuKunrenhiGaku")) - NDec(MHtsB06x24("HikakuKyoikuKunrenhiGaku"))

        If NDec(MHtsB06x24("KyoikuKunrenhiZokaGaku")) < 0 Then
            MHtsB06x24("KyoikuKunrenhiZokaGaku") = 0D
        End If

        ' The training cost rate uses the same pattern as above, with zero when the comparison
        ' cost is zero.
        Dim decKyoikuKunrenhiZokaRate As Decimal
        decKyoikuKunrenhiZokaRate = 0
        If Not NBool(MHtsB06x24("KyoikuKunrenhiZokaRateKbn")) Then

            If NDec(MHtsB06x24("HikakuKyoikuKunrenhiGaku")) = 0 Then
                decKyoikuKunrenhiZokaRate = 0
            Else
                decKyoikuKunrenhiZokaRate =
                    NDec(MHtsB06x24("KyoikuKunrenhiZokaGaku")) / NDec(MHtsB06x24("HikakuKyoikuKunrenhiGaku"))
            End If

        ElseIf NBool(MHtsB06x24("KyoikuKunrenhiZokaRateKbn")) Then
            decKyoikuKunrenhiZokaRate = NDec(MHtsB06x24("KyoikuKunrenhiZokaRate"))
        End If

        MHtsB06x24("KyoikuKunrenhiZokaRate") = Math.RoundDown(decKyoikuKunrenhiZokaRate, 5)

        ' This is training cost as a share of current wages, later tested against 0.0005. Example:
        ' 5,000 against 10,000,000 gives exactly 0.0005, which qualifies.
        Dim decKoyoshaKyuyoHiKyoikuKunrenhiRate As Decimal
        decKoyoshaKyuyoHiKyoikuKunrenhiRate = 0
        If Not NBool(MHtsB06x24("KoyoshaKyuyoHiKyoikuKunrenhiRateKbn")) Then

            If NDec(MHtsB06x24("KoyoshaKyuyoGaku")) = 0 Then
                decKoyoshaKyuyoHiKyoikuKunrenhiRate = 0
            Else
                decKoyoshaKyuyoHiKyoikuKunrenhiRate =
                    NDec(MHtsB06x24("KyoikuKunrenhiGaku")) / NDec(MHtsB06x24("KoyoshaKyuyoGaku"))
            End If

        ElseIf NBool(MHtsB06x24("KoyoshaKyuyoHiKyoikuKunrenhiRateKbn")) Then
            decKoyoshaKyuyoHiKyoikuKunrenhiRate = NDec(MHtsB06x24("KoyoshaKyuyoHiKyoikuKunrenhiRate"))
        End If

        MHtsB06x24("KoyoshaKyuyoHiKyoikuKunrenhiRate") =
            Math.RoundDown(decKoyoshaKyuyoHiKyoikuKunrenhiRate, 5)


        '⑥　-- 当期雇用者給与等支給増加金額の計算 --

        MHtsB06x24("KojoTaishoKyuyoZokaGaku") =
            System.Math.Min(NDec(MHtsB06x24("ShikyuZokaKoyoshaKyuyoZokaGaku")), NDec(MHtsB06x24("ChoseiKoyoshaKyuyoShikyuZokaGaku")))

        ' The credit base is the smaller of the two increases, minus
        ' KoyoshaKyuyoShikyuZokaKojoGaku read from the row, floored at zero. Example: increases of
        ' 300,000 and 250,000 with 50,000 deducted give 200,000.
        MHtsB06x24("KoyoshaKyuyoShikyuZokaGaku") =
            NDec(MHtsB06x24("KojoTaishoKyuyoZokaGaku")) - NDec(MHtsB06x24("KoyoshaKyuyoShikyuZokaKojoGaku"))

        If NDec(MHtsB06x24("KoyoshaKyuyoShikyuZokaGaku")) < 0 Then
            MHtsB06x24("KoyoshaKyuyoShikyuZokaGaku") = 0D
        End If

        '⑦～⑫　-- 税額控除額の計算 --

        '⑦　-- 税額控除額の計算（適用区分2が「0」の場合） --
        If NStr(MHtsB06x24("TekiyoKbn2")) = "0" Then

            ' The tiers are checked from the top down. Example: a continuing rate of 0.06 falls in
            ' the 5% to 7% tier and adds 0.10; a rate of 0.035 adds nothing here.
            If 0.07D <= decKeizokuKoyoshaKyuyoShikyuZokaRate Then
                MHtsB06x24("Dai1TekiyoKeizokuKyuyoZokaRateOver2") = 0.15D
            ElseIf 0.05 <= decKeizokuKoyoshaKyuyoShikyuZokaRate _
                AndAlso decKeizokuKoyoshaKyuyoShikyuZokaRate < 0.07D Then
                MHtsB06x24("Dai1TekiyoKeizokuKyuyoZokaRateOver2") = 0.1D
            ElseIf 0.04 <= decKeizokuKoyoshaKyuyoShikyuZokaRate _
                AndAlso decKeizokuKoyoshaKyuyoShikyuZokaRate < 0.05D Then
                MHtsB06x24("Dai1TekiyoKeizokuKyuyoZokaRateOver2") = 0.05D
            Else
                MHtsB06x24("Dai1TekiyoKeizokuKyuyoZokaRateOver2") = 0D
            End If


            ' AndAlso binds tighter than OrElse, so this reads as: rate of at least 10%, or (cost
            ' equals its increase and the increase is positive). The second case covers a positive
            ' current cost with a zero comparison cost, where the computed rate would be zero.
            If 0.1D <= decKyoikuKunrenhiZokaRate _
                OrElse NDec(MHtsB06x24("KyoikuKunrenhiGaku")) = NDec(MHtsB06x24("KyoikuKunrenhiZokaGaku")) _
                AndAlso 0 < NDec(MHtsB06x24("KyoikuKunrenhiZokaGaku")) Then

                ' Even when the increase test passes, the training add only applies if training
                ' cost is at least 0.0005 of current wages.
                If 0.0005D <= decKoyoshaKyuyoHiKyoikuKunrenhiRate Then
                    MHtsB06x24("Dai1TekiyoKyoikuKunrenhiZokaRateOver2") = 0.05D
                Else
                    MHtsB06x24("Dai1TekiyoKyoikuKunrenhiZokaRateOver2") = 0D
                End If

            Else
                MHtsB06x24("Dai1TekiyoKyoikuKunrenhiZokaRateOver2") = 0D

            End If

            ' A set Kurumin/Eruboshi flag adds a flat 0.05 to the credit rate.
            If NBool(MHtsB06x24("Dai1KuruminEruboshiRateGaitoKbn")) = True Then
                MHtsB06x24("Dai1KuruminEruboshiRate") = 0.05D
            Else
                MHtsB06x24("Dai1KuruminEruboshiRate") = 0D
            End If


            ' A continuing rate under 3% gives no credit, and this is checked before eligibility.
            ' Example: a base of 1,000,000 with adds of 0.10, 0.05 and 0 gives 1,000,000 × 0.25 =
            ' 250,000, rounded down to whole units.
            If decKeizokuKoyoshaKyuyoShikyuZokaRate < 0.03D Then
                MHtsB06x24("Dai1TekiyoZeigakuKojoGendoGaku2") = 0D
            ElseIf NBool(MHtsB06x24("TekiyoKahiKbn")) = True Then
                MHtsB06x24("Dai1TekiyoZeigakuKojoGendoGaku2") =
                    Math.RoundDown(NDec(MHtsB06x24("KoyoshaKyuyoShikyuZokaGaku")) * _
                                   (0.1D + NDec(MHtsB06x24("Dai1TekiyoKeizokuKyuyoZokaRateOver2")) _
                                          + NDec(MHtsB06x24("Dai1TekiyoKyoikuKunrenhiZokaRateOver2")) _
                                          + NDec(MHtsB06x24("Dai1KuruminEruboshiRate")) _
                                    ) _
                            , 0)
            Else
                MHtsB06x24("Dai1TekiyoZeigakuKojoGendoGaku2") = 0D
            End If

        Else
            ' The fields of the categories not in use are set to zero because step ⑪ sums all
            ' three limits; otherwise values left from an earlier run on the same row would be
            ' added.
            MHtsB06x24("Dai1TekiyoKeizokuKyuyoZokaRateOver2") = 0D
            MHtsB06x24("Dai1TekiyoKyoikuKunrenhiZokaRateOver2") = 0D
            MHtsB06x24("Dai1KuruminEruboshiRate") = 0D
            MHtsB06x24("Dai1TekiyoZeigakuKojoGendoGaku2") = 0D
        End If


        '⑧　-- 税額控除額の計算（適用区分2が「1」の場合） --
        If NStr(MHtsB06x24("TekiyoKbn2")) = "1" Then


            ' Category 1 has a single tier: a continuing rate of 4% or more adds 0.15.
            If 0.04D <= decKeizokuKoyoshaKyuyoShikyuZokaRate Then
                MHtsB06x24("Dai2TekiyoKeizokuKyuyoZokaRateOver2") = 0.15D

            Else
                MHtsB06x24("Dai2TekiyoKeizokuKyuyoZokaRateOver2") = 0D
            End If


            If 0.1D <= decKyoikuKunrenhiZokaRate _
                OrElse NDec(MHtsB06x24("KyoikuKunrenhiGaku")) = NDec(MHtsB06x24("KyoikuKunrenhiZokaGaku")) _
                         AndAlso 0 < NDec(MHtsB06x24("KyoikuKunrenhiZokaGaku")) Then

                If 0.0005D <= decKoyoshaKyuyoHiKyoikuKunrenhiRate Then
                    MHtsB06x24("Dai2TekiyoKyoikuKunrenhiZokaRateOver2") = 0.05D
                Else
                    MHtsB06x24("Dai2TekiyoKyoikuKunrenhiZokaRateOver2") = 0D
                End If
            Else
                MHtsB06x24("Dai2TekiyoKyoikuKunrenhiZokaRateOver2") = 0D

            End If

            If NBool(MHtsB06x24("Dai2KuruminEruboshiRateGaitoKbn")) = True Then
                MHtsB06x24("Dai2KuruminEruboshiRate") = 0.05D
            Else
                MHtsB06x24("Dai2KuruminEruboshiRate") = 0D
            End If

            ' The 3% floor, the eligibility check and the 0.10 base rate are the same as in
            ' category 0.
            If decKeizokuKoyoshaKyuyoShikyuZokaRate < 0.03D Then
                MHtsB06x24("Dai2TekiyoZeigakuKojoGendoGaku2") = 0D
            ElseIf NBool(MHtsB06x24("TekiyoKahiKbn")) = True Then
                MHtsB06x24("Dai2TekiyoZeigakuKojoGendoGaku2") =
                    Math.RoundDown(NDec(MHtsB06x24("KoyoshaKyuyoShikyuZokaGaku")) * _
                                   (0.1D + NDec(MHtsB06x24("Dai2TekiyoKeizokuKyuyoZokaRateOver2")) _
                                          + NDec(MHtsB06x24("Dai2TekiyoKyoikuKunrenhiZokaRateOver2")) _
                                          + NDec(MHtsB06x24("Dai2KuruminEruboshiRate")) _
                                   ) _
                            , 0)
            Else
                MHtsB06x24("Dai2TekiyoZeigakuKojoGendoGaku2") = 0D
            End If

        Else
            ' These are zeroed for the same reason as the category 0 fields, because step ⑪ sums
            ' all three limits.
            MHtsB06x24("Dai2TekiyoKeizokuKyuyoZokaRateOver2") = 0D
            MHtsB06x24("Dai2TekiyoKyoikuKunrenhiZokaRateOver2") = 0D
            MHtsB06x24("Dai2KuruminEruboshiRate") = 0D
            MHtsB06x24("Dai2TekiyoZeigakuKojoGendoGaku2") = 0D
        End If

        '⑨　-- 税額控除額の計算（適用区分2が「2」の場合） --
        If NStr(MHtsB06x24("TekiyoKbn2")) = "2" Then

            ' Category 2 tests the overall employee wage rate, not the continuing-employee rate,
            ' with a single 2.5% tier.
            If 0.025D <= decKoyoshaKyuyoShikyuZokaRate Then
                MHtsB06x24("Dai3TekiyoKeizokuKyuyoZokaRateOver2") = 0.15D
            Else
                MHtsB06x24("Dai3TekiyoKeizokuKyuyoZokaRateOver2") = 0D
            End If


            ' The training test uses a lower 5% threshold and a larger 0.10 add. Operator
            ' precedence is the same as in category 0.
            If 0.05D <= decKyoikuKunrenhiZokaRate _
                OrElse NDec(MHtsB06x24("KyoikuKunrenhiGaku")) = NDec(MHtsB06x24("KyoikuKunrenhiZokaGaku")) _
                         AndAlso 0 < NDec(MHtsB06x24("KyoikuKunrenhiZokaGaku")) Then

                If 0.0005D <= decKoyoshaKyuyoHiKyoikuKunrenhiRate Then
                    MHtsB06x24("Dai3TekiyoKyoikuKunrenhiZokaRateOver2") = 0.1D
                Else
                    MHtsB06x24("Dai3TekiyoKyoikuKunrenhiZokaRateOver2") = 0D
                End If
            Else
                MHtsB06x24("Dai3TekiyoKyoikuKunrenhiZokaRateOver2") = 0D

            End If


            If NBool(MHtsB06x24("Dai3KuruminEruboshiRateGaitoKbn")) = True Then
                MHtsB06x24("Dai3KuruminEruboshiRate") = 0.05D
            Else
                MHtsB06x24("Dai3KuruminEruboshiRate") = 0D
            End If


            ' The floor here is 1.5%, and TekiyoKahiKbn is not checked. The base rate is 0.15, so
            ' the total rate can reach 0.15 + 0.15 + 0.10 + 0.05 = 0.45.
            If decKoyoshaKyuyoShikyuZokaRate < 0.015D Then
                MHtsB06x24("Dai3TekiyoZeigakuKojoGendoGaku2") = 0D
            Else
                MHtsB06x24("Dai3TekiyoZeigakuKojoGendoGaku2") =
                    Math.RoundDown(NDec(MHtsB06x24("KoyoshaKyuyoShikyuZokaGaku")) * _
                                   (0.15D + NDec(MHtsB06x24("Dai3TekiyoKeizokuKyuyoZokaRateOver2")) _
                                         + NDec(MHtsB06x24("Dai3TekiyoKyoikuKunrenhiZokaRateOver2")) _
                                         + NDec(MHtsB06x24("Dai3KuruminEruboshiRate")) _
                                   ) _
                            , 0)
            End If

        Else
            '22501対応　2022/02/01 追加 ここから -------------------------------------------
            MHtsB06x24("Dai3TekiyoKeizokuKyuyoZokaRateOver2") = 0D
            MHtsB06x24("Dai3TekiyoKyoikuKunrenhiZokaRateOver2") = 0D
            MHtsB06x24("Dai3KuruminEruboshiRate") = 0D
            MHtsB06x24("Dai3TekiyoZeigakuKojoGendoGaku2") = 0D
            '22501対応　2022/02/01 追加 ここまで -------------------------------------------

        End If

        '⑩・⑪・⑫　-- 法人税額における控除額の計算 --

        ''⑩　-- 調整前法人税額等の計算 --
        If Not NBool(MHtsB06x24("HojinZeugakuChoseimaeHojinzeiGakuKbn")) Then
            ' The base tax is copied from HojinZei in M_HtsB01 unless its Kbn flag marks a manual
            ' entry, in which case the row's value stays.
            MHtsB06x24("HojinZeugakuChoseimaeHojinzeiGaku") =
                NDec(ds.Tables("M_HtsB01").Rows(0)("HojinZei"))
        End If

        ''⑪　-- 特定税額控除規定の適用を受ける場合 --
        ''(1)　-- 法人税額の計算 --
        MHtsB06x24("HojinTokiKijungaku") =
            Math.RoundDown(NDec(MHtsB06x24("HojinZeugakuChoseimaeHojinzeiGaku")) * NDec(0.2), 0)

        ' The cap is 20% of the base tax, rounded down. Example: a base of 5,000,000 gives a cap
        ' of 1,000,000, so a 250,000 limit passes in full. Only the active category's limit is
        ' nonzero, so the sum equals that limit.
        MHtsB06x24("HojinTokizeiKojoKanogakuResult") =
            System.Math.Min(NDec(MHtsB06x24("Dai1TekiyoZeigakuKojoGendoGaku2")) + NDec(MHtsB06x24("Dai2TekiyoZeigakuKojoGendoGaku2")) + NDec(MHtsB06x24("Dai3TekiyoZeigakuKojoGendoGaku2")), NDec(MHtsB06x24("HojinTokiKijungaku")))

        ''(2)　--  特定寄付金を支出した場合 --
        MHtsB06x24("HojinZeiChokaKoseiGaku") =
            NDec(ds.Tables("M_HtsTokubetsuKojoMeisai").Rows(0)("KyuyoChokaKoseigakuToki"))

        ' The current-period excess from M_HtsTokubetsuKojoMeisai is subtracted, and the result is
        ' floored at zero.
        MHtsB06x24("TokiZeigakuKojoGaku") =
            NDec(MHtsB06x24("HojinTokizeiKojoKanogakuResult")) - NDec(MHtsB06x24("HojinZeiChokaKoseiGaku"))

        If NDec(MHtsB06x24("TokiZeigakuKojoGaku")) < 0 Then
            MHtsB06x24("TokiZeigakuKojoGaku") = 0D
        End If

        ''(3)　-- 雇用者給与等支給増加額の前期分がある場合 --
        If NBool(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("ChushoKigyoKbn")) = True Then

            ' The carryover applies only to small companies. The room left under the cap is the
            ' cap minus this period's allowed credit. Example: 1,000,000 minus 250,000 leaves
            ' 750,000.
            MHtsB06x24("ZenkiSashihikiTokiZeigakuKijyunZangaku") =
                NDec(MHtsB06x24("HojinTokiKijungaku")) - NDec(MHtsB06x24("HojinTokizeiKojoKanogakuResult"))

            If NDec(MHtsB06x24("ZenkiSashihikiTokiZeigakuKijyunZangaku")) < 0 Then
                MHtsB06x24("ZenkiSashihikiTokiZeigakuKijyunZangaku") = 0D
            End If


            MHtsB06x24("ZenkiKurikoshiZeigakuKojoGendoChokaGaku") =
                NDec(ds.Tables("M_HtsB06x24f1").Rows(0)("SubtotalZenkiKurikoshiGaku"))


            ' There is no carryover when wages did not rise or the comparison amount is zero;
            ' otherwise the smaller of the room left and the carried-forward total is used.
            If NDec(MHtsB06x24("KoyoshaKyuyoGaku")) <= NDec(MHtsB06x24("HikakuKoyoShaKyuyoGaku")) _
                OrElse 0 = NDec(MHtsB06x24("HikakuKoyoShaKyuyoGaku")) Then
                MHtsB06x24("ZenkiKurikoshiZeigakukojoKanoGaku") = 0D
            Else
                MHtsB06x24("ZenkiKurikoshiZeigakukojoKanoGaku") =
                    System.Math.Min(NDec(MHtsB06x24("ZenkiSashihikiTokiZeigakuKijyunZangaku")),
                             NDec(MHtsB06x24("ZenkiKurikoshiZeigakuKojoGendoChokaGaku")))
            End If

            MHtsB06x24("ZenkiChoseimaeHojinZeigakuChokaKoseiGaku") =
                NDec(ds.Tables("M_HtsTokubetsuKojoMeisai").Rows(0)("KyuyoChokaKoseigakuZenkiKei"))


            ' The prior-period excess is subtracted, and the result is floored at zero, so this
            ' part can never reduce the total.
            MHtsB06x24("ZenkiTokiKurikoshiZeigakuKojoGaku") =
                NDec(MHtsB06x24("ZenkiKurikoshiZeigakukojoKanoGaku")) - NDec(MHtsB06x24("ZenkiChoseimaeHojinZeigakuChokaKoseiGaku"))

            If NDec(MHtsB06x24("ZenkiTokiKurikoshiZeigakuKojoGaku")) < 0 Then
                MHtsB06x24("ZenkiTokiKurikoshiZeigakuKojoGaku") = 0D
            End If
        Else

            ' Companies not flagged small get all carryover fields set to zero, so older values
            ' cannot reach the total.
            MHtsB06x24("ZenkiSashihikiTokiZeigakuKijyunZangaku") = 0D

            MHtsB06x24("ZenkiKurikoshiZeigakuKojoGendoChokaGaku") = 0D

            MHtsB06x24("ZenkiKurikoshiZeigakukojoKanoGaku") = 0D

            MHtsB06x24("ZenkiChoseimaeHojinZeigakuChokaKoseiGaku") = 0D

            MHtsB06x24("ZenkiTokiKurikoshiZeigakuKojoGaku") = 0D

        End If


        ''⑫　-- 法人特別控除額の計算 --
        MHtsB06x24("HojinSpecialKojoGaku") =
            NDec(MHtsB06x24("TokiZeigakuKojoGaku")) + NDec(MHtsB06x24("ZenkiTokiKurikoshiZeigakuKojoGaku"))

        ' Both parts are already floored at zero, so this check only guards the total against
        ' negative inputs.
        If NDec(MHtsB06x24("HojinSpecialKojoGaku")) < 0 Then
            MHtsB06x24("HojinSpecialKojoGaku") = 0D
        End If

        ' Returns the same DataSet it received; all results are in its M_HtsB06x24 row.
        Return ds
    End Function

End Class
End Namespace
