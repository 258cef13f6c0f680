' Works out a tiered special deduction from the rows of M_HtsB06x12Meisai2 and writes every
' intermediate and final amount into row 0 of M_HtsB06x12. Later steps read back values stored by
' earlier ones, so the order of the assignments matters. The detail total, reduced by an amount
' taken from M_HtsB06x09 or M_HtsB06x10, is split into 30%, 25% and 20% tiers. The tier sum is
' limited to 10% of TokiHojinzeigaku, and the carried amount from M_HtsTokubetsuKojoMeisai is then
' subtracted, with several results clamped at zero. CalcControl and CalcBeppyo both delegate to
' Calc.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.BusinessLogic2025
    Public Class HtsB06x12CalcLogic
        Inherits BusinessLogicBase
        Public Sub New()
        End Sub

        Public Function CalcControl(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ds = Calc(userContext, ds)
            Return ds
        End Function

        Public Function CalcBeppyo(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ds = Calc(userContext, ds)
            Return ds
        End Function

        Public Function Calc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' Each of these six tables must exist and have at least one row, because only Rows(0)
            ' is used from each.
            Dim drM_HtsB06x12 = ds.Tables("M_HtsB06x12").Rows(0)
            Dim drM_HtsBasicInfo = ds.Tables("M_HtsBasicInfo").Rows(0)
            Dim drM_HtsB01 = ds.Tables("M_HtsB01").Rows(0)
            Dim drM_HtsB06x09 = ds.Tables("M_HtsB06x09").Rows(0)
            Dim drM_HtsB06x10 = ds.Tables("M_HtsB06x10").Rows(0)
            Dim drM_HstTokubetsuKojoMeisai = ds.Tables("M_HtsTokubetsuKojoMeisai").Rows(0)

            Dim SpecialShikenKenkyuhiGakuTotal As Decimal
            Dim SpecialShikenKenkyuhiGakuDai1GoTotal As Decimal
            Dim SpecialShikenKenkyuhiGakuDai2GoTotal As Decimal
            SpecialShikenKenkyuhiGakuTotal = 0

            ' The overall total covers every detail row, including rows whose SohoGaitoKbn is
            ' neither "1" nor "2".
            For Each dr As DataRow In ds.Tables("M_HtsB06x12Meisai2").Rows
                SpecialShikenKenkyuhiGakuTotal += NDec(dr("TokubetsuShikenKenkyuhiGaku"))
            Next

            drM_HtsB06x12("SpecialShikenKenkyuhiGakuTotal2") = SpecialShikenKenkyuhiGakuTotal

            ' SohoGaitoKbn is compared as a string, so only the exact text "1" counts here. Rows
            ' with other values affect only the overall total.
            SpecialShikenKenkyuhiGakuDai1GoTotal = _
            ds.Tables("M_HtsB06x12Meisai2").AsEnumerable() _
            .Where(Function(r) "1".Equals(NStr(r("SohoGaitoKbn")))) _
            .Sum(Function(r) NDec(r("TokubetsuShikenKenkyuhiGaku")))


            drM_HtsB06x12("SpecialShikenKenkyuhiGakuDai1GoTotal") = SpecialShikenKenkyuhiGakuDai1GoTotal

            SpecialShikenKenkyuhiGakuDai2GoTotal = _
            ds.Tables("M_HtsB06x12Meisai2").AsEnumerable() _
            .Where(Function(r) "2".Equals(NStr(r("SohoGaitoKbn")))) _
            .Sum(Function(r) NDec(r("TokubetsuShikenKenkyuhiGaku")))

            drM_HtsB06x12("SpecialShikenKenkyuhiGakuDai2GoTotal") = SpecialShikenKenkyuhiGakuDai2GoTotal


            drM_HtsB06x12("SpecialKenkyuGaku") = NDec(drM_HtsB06x12("SpecialShikenKenkyuhiGakuTotal2"))

            ' When ShikenKenkyuhiChohyoKbn is neither "1" nor "2",
            ' SpecialKojoTaishoSpecialShikenKenkyuhiGaku is not assigned and keeps whatever value
            ' the row already held.
            If NStr(drM_HtsBasicInfo("ShikenKenkyuhiChohyoKbn")).Equals("1") Then
                drM_HtsB06x12("SpecialKojoTaishoSpecialShikenKenkyuhiGaku") = NDec(drM_HtsB06x09("KojoTaishoTokubetsuShikenKenkyuhiGaku"))
            ElseIf NStr(drM_HtsBasicInfo("ShikenKenkyuhiChohyoKbn")).Equals("2") Then
                drM_HtsB06x12("SpecialKojoTaishoSpecialShikenKenkyuhiGaku") = NDec(drM_HtsB06x10("KojoTaishoTokubetsuShikenKenkyuhiGaku"))
            End If

            ' The remainder after the subtraction is clamped at zero so that no tier below can go
            ' negative.
            drM_HtsB06x12("SashihikiSpecialShikenKenkyuhiGaku") = NDec(drM_HtsB06x12("SpecialKenkyuGaku")) - NDec(drM_HtsB06x12("SpecialKojoTaishoSpecialShikenKenkyuhiGaku"))

            If NDec(drM_HtsB06x12("SashihikiSpecialShikenKenkyuhiGaku")) < 0 Then
                drM_HtsB06x12("SashihikiSpecialShikenKenkyuhiGaku") = 0D
            End If

            ' The first tier takes as much of the remainder as the "1" total allows.
            drM_HtsB06x12("KojoRateSpecialShikenKenkyuhiGaku") = System.Math.Min(NDec(drM_HtsB06x12("SashihikiSpecialShikenKenkyuhiGaku")), NDec(drM_HtsB06x12("SpecialShikenKenkyuhiGakuDai1GoTotal")))

            ' The second tier applies only when FromJigyoNendo is on or after the fixed cutoff. It
            ' takes whatever of the remainder the first tier left, up to the "2" total, and is
            ' then clamped at zero.
            If DateValue("2019/04/01") <= userContext.Komonsaki.FromJigyoNendo Then
                drM_HtsB06x12("KojoRateSpecialShikenKenkyuhiGaku25Per") = System.Math.Min(NDec(drM_HtsB06x12("SashihikiSpecialShikenKenkyuhiGaku")) - NDec(drM_HtsB06x12("KojoRateSpecialShikenKenkyuhiGaku")), NDec(drM_HtsB06x12("SpecialShikenKenkyuhiGakuDai2GoTotal")))
            Else
                drM_HtsB06x12("KojoRateSpecialShikenKenkyuhiGaku25Per") = 0D
            End If

            If NDec(drM_HtsB06x12("KojoRateSpecialShikenKenkyuhiGaku25Per")) < 0 Then
                drM_HtsB06x12("KojoRateSpecialShikenKenkyuhiGaku25Per") = 0D
            End If

            ' Whatever is left after both tiers is taken at 20%. For example, remainder
            ' 10,000,000, "1" total 4,000,000 and "2" total 3,000,000 give 1,200,000 + 750,000 +
            ' 3,000,000 × 20% = 2,550,000.
            If NBool(drM_HtsBasicInfo("TokuteiZeigakuKojoKiteiTekiyoKahi")) Then
                drM_HtsB06x12("SpecialKenkyuGakuGendoGaku") = RoundDown(NDec(drM_HtsB06x12("KojoRateSpecialShikenKenkyuhiGaku")) * 30 / 100, 0) + RoundDown(NDec(drM_HtsB06x12("KojoRateSpecialShikenKenkyuhiGaku25Per")) * 25 / 100, 0) + RoundDown((NDec(drM_HtsB06x12("SashihikiSpecialShikenKenkyuhiGaku")) - NDec(drM_HtsB06x12("KojoRateSpecialShikenKenkyuhiGaku")) - NDec(drM_HtsB06x12("KojoRateSpecialShikenKenkyuhiGaku25Per"))) * 20 / 100, 0)
            Else
                drM_HtsB06x12("SpecialKenkyuGakuGendoGaku") = 0D
            End If

            If NDec(drM_HtsB06x12("SpecialKenkyuGakuGendoGaku")) < 0 Then
                drM_HtsB06x12("SpecialKenkyuGakuGendoGaku") = 0D
            End If
            ' If the flag is false, the tax amount comes from M_HtsB01. Otherwise the value
            ' already in the row is kept.
            If Not NBool(drM_HtsB06x12("TokiHojinzeigakuKbn")) Then
                drM_HtsB06x12("TokiHojinzeigaku") = NDec(drM_HtsB01("HojinZei"))
            End If
            ' For example, a tax of 20,000,000 gives a limit of 2,000,000, so a tier sum of
            ' 2,550,000 is cut to 2,000,000 on the next line.
            drM_HtsB06x12("SpecialTokiZeigakuKijunGaku") = RoundDown(NDec(drM_HtsB06x12("TokiHojinzeigaku")) * 10 / 100, 0)
            drM_HtsB06x12("SpecialTokiKojoKanoGaku") = System.Math.Min(NDec(drM_HtsB06x12("SpecialKenkyuGakuGendoGaku")), NDec(drM_HtsB06x12("SpecialTokiZeigakuKijunGaku")))

            drM_HtsB06x12("SpecialHojinzeiChokaKoseiGaku") = NDec(drM_HstTokubetsuKojoMeisai("SpecialShikenkenkyuhiChokaKoseigakuToki"))

            ' Subtracts the carried amount and clamps at zero, so the final deduction never goes
            ' negative.
            drM_HtsB06x12("HojinZeiGakuSpecialKojoGaku") = NDec(drM_HtsB06x12("SpecialTokiKojoKanoGaku")) - NDec(drM_HtsB06x12("SpecialHojinzeiChokaKoseiGaku"))

            If NDec(drM_HtsB06x12("HojinZeiGakuSpecialKojoGaku")) < 0 Then
                drM_HtsB06x12("HojinZeiGakuSpecialKojoGaku") = 0D
            End If

            ' The same DataSet instance is returned with row 0 of M_HtsB06x12 updated.
            Return ds
        End Function


    End Class
End Namespace
