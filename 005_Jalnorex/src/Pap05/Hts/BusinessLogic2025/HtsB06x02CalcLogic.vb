' Fills row 0 of M_HtsB06x02 from amounts already in other tables of the same DataSet, then
' derives a chain of amounts, each capped or floored, from them. Calc reads row 0 of M_HtsB01,
' M_HtsB04, M_HtsB07x01, M_HtsB06x02x02, M_HtsB06x03 and M_HtsTokubetsuKojoMeisai, and sums two
' detail tables, so their figures must be in place before it runs. CalcControl runs
' HtsB06x03CalcLogic.Calc on the set and then Calc, while CalcBeppyo runs Calc alone. Both
' divisions by TokiShotoku are skipped when it is zero.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.BusinessLogic2025
    <ClassVersionAttribute("11.4.0")>
    Public Class HtsB06x02CalcLogic
        Inherits Framework.BusinessLogic.BusinessLogicBase

        ''' <summary>
        ''' HtsB06x03CalcLogic.Calc runs first so that whatever it writes to M_HtsB06x03 is in place
        ''' before Calc copies two of that table's columns into Ho69jyo2KoKojoKingaku and
        ''' Ho69jyo3KoKojoKingaku.
        ''' </summary>
        Public Function CalcControl(ByVal userContext As Framework.Data.UserContextData, ByVal ds As System.Data.DataSet) As System.Data.DataSet
            Dim HtsB06x03CalcLogic As New HtsB06x03CalcLogic()
            ds = HtsB06x03CalcLogic.Calc(userContext, ds)
            Return Calc(userContext, ds)
        End Function

        Public Function CalcBeppyo(ByVal userContext As Framework.Data.UserContextData, ByVal ds As System.Data.DataSet) As System.Data.DataSet
            Return Calc(userContext, ds)
        End Function

        Public Function Calc(ByVal UserContext As Framework.Data.UserContextData, ByVal ds As System.Data.DataSet) As System.Data.DataSet
            ' An empty table here, or in any table read through Rows(0) below, raises an exception
            ' instead of defaulting.
            Dim row As System.Data.DataRow = ds.Tables("M_HtsB06x02").Rows(0)

            ' This value is read as stored, because this method does not run
            ' HtsB06x02x02CalcLogic.
            row("TokiKojoForeignHojinZei") = NullReplace.NDec(ds.Tables("M_HtsB06x02x02").Rows(0)("TokiKojoForeignHojinZeigakuCalc"))
            ' When TokiHojinzeigakuKbn is set, the entered value is kept, but the floor at zero
            ' below still applies to it.
            If Not NullReplace.NBool(row("TokiHojinzeigakuKbn")) Then
                row("TokiHojinzeigaku") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("HojinZei")) - NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("HojinZeiSpecialKojo"))
            End If

            If NullReplace.NDec(row("TokiHojinzeigaku")) < 0 Then
                row("TokiHojinzeigaku") = 0D
            End If

            row("ShotokuKingaku") = NullReplace.NDec(ds.Tables("M_HtsB04").Rows(0)("ShotokuKingakuSogaku"))
            row("KessonKinTokiKojogaku") = NullReplace.NDec(ds.Tables("M_HtsB07x01").Rows(0)("TokiKojoGakuTotal"))
            ' Example: 1,000 + 200 − 100 − 50 − 30 + 10 = 1,030. A negative result is raised to 0
            ' just below.
            row("TokiShotoku") = NullReplace.NDec(row("ShotokuKingaku")) + NullReplace.NDec(row("KessonKinTokiKojogaku")) - NullReplace.NDec(row("SenpakuSonkinSannyugaku")) - NullReplace.NDec(row("SenpakuEkikinSannyugaku")) - NullReplace.NDec(row("UnionLossSonkinFusannyugaku")) + NullReplace.NDec(row("UnionLossExcessSonkinSannyugaku"))

            If NullReplace.NDec(row("TokiShotoku")) < 0 Then
                row("TokiShotoku") = 0D
            End If

            ' DataTable.Compute yields DBNull for a SUM over a detail table with no rows. That
            ' value goes through NDec like the other columns.
            row("KasanSubForeignShotoku") = NullReplace.NDec(row("KojoForeignHojinZeiForeign")) + NullReplace.NDec(row("KousaihiSonkinFusannyuForeign")) + NullReplace.NDec(row("KashidaoreModoshiireForeign")) + NullReplace.NDec(ds.Tables("M_HtsB06x02KasanMeisai").Compute("SUM(ForeignShotoku)", String.Empty))
            row("KasanSubHikazeiShotoku") = NullReplace.NDec(row("KousaihiSonkinFusannyuHikazei")) + NullReplace.NDec(row("KashidaoreModoshiireHikazei")) + NullReplace.NDec(ds.Tables("M_HtsB06x02KasanMeisai").Compute("SUM(HikazeiShotoku)", String.Empty))
            row("GenzanSubForeignShotoku") = NullReplace.NDec(row("KashidaoreKuriireForeign")) + NullReplace.NDec(ds.Tables("M_HtsB06x02GenzanMeisai").Compute("SUM(ForeignShotoku)", String.Empty))
            row("GenzanSubHikazeiShotoku") = NullReplace.NDec(row("KashidaoreKuriireHikazei")) + NullReplace.NDec(ds.Tables("M_HtsB06x02GenzanMeisai").Compute("SUM(HikazeiShotoku)", String.Empty))

            ' These two results are not floored, so either may be negative.
            row("ForeignShotoku") = NullReplace.NDec(row("ForeignTokiRiekiForeign")) + NullReplace.NDec(row("KasanSubForeignShotoku")) - NullReplace.NDec(row("GenzanSubForeignShotoku"))
            row("HikazeiShotoku") = NullReplace.NDec(row("ForeignTokiRiekiHikazei")) + NullReplace.NDec(row("KasanSubHikazeiShotoku")) - NullReplace.NDec(row("GenzanSubHikazeiShotoku"))

            row("KojoGendoCalcChoseiForeignGensenShotoku") = NullReplace.NDec(row("ForeignShotoku"))
            row("KojoGendoCalcChoseiForeignShotokuTotal") = NullReplace.NDec(row("KojoGendoCalcChoseiForeignJigyoshoShotoku")) + NullReplace.NDec(row("KojoGendoCalcChoseiForeignGensenShotoku"))
            If NullReplace.NDec(row("KojoGendoCalcChoseiForeignShotokuTotal")) < 0 Then
                row("KojoGendoCalcChoseiForeignShotokuTotal") = 0D
            End If

            ' The floor at zero below applies whether the value was entered or copied from
            ' HikazeiShotoku.
            If Not NullReplace.NBool(row("KojoGendoCalcChoseiForeignHiKazeiShotokuKbn")) Then
                row("KojoGendoCalcChoseiForeignHiKazeiShotoku") = NullReplace.NDec(row("HikazeiShotoku"))
            End If
            If NullReplace.NDec(row("KojoGendoCalcChoseiForeignHiKazeiShotoku")) < 0 Then
                row("KojoGendoCalcChoseiForeignHiKazeiShotoku") = 0D
            End If

            row("KojoGendoCalcChoseiForeignSashihikiShotoku") = NullReplace.NDec(row("KojoGendoCalcChoseiForeignShotokuTotal")) - NullReplace.NDec(row("KojoGendoCalcChoseiForeignHiKazeiShotoku"))
            If NullReplace.NDec(row("KojoGendoCalcChoseiForeignSashihikiShotoku")) < 0 Then
                row("KojoGendoCalcChoseiForeignSashihikiShotoku") = 0D
            End If

            ' The smaller of the adjusted amount and RoundDown(TokiShotoku × 0.9) is kept. With
            ' TokiShotoku at 1,000 the cap is 900, so 1,200 becomes 900 and 600 stays 600.
            row("KojoGendoCalcShotokuGendogaku") = Math.RoundDown(NullReplace.NDec(row("TokiShotoku")) * 0.9D, 0)
            If NullReplace.NDec(row("KojoGendoCalcChoseiForeignSashihikiShotoku")) < NullReplace.NDec(row("KojoGendoCalcShotokuGendogaku")) Then
                row("KojoGendoCalcHikakuForeignShotoku") = NullReplace.NDec(row("KojoGendoCalcChoseiForeignSashihikiShotoku"))
            Else
                row("KojoGendoCalcHikakuForeignShotoku") = NullReplace.NDec(row("KojoGendoCalcShotokuGendogaku"))
            End If

            ' TokiShotoku was floored at zero above, so this test is the only guard the division
            ' needs. Example: 1,000 × 300 / 600 = 500.
            If NullReplace.NDec(row("TokiShotoku")) = 0 Then
                row("HojinzeiKojoGendogaku") = 0D
            Else
                row("HojinzeiKojoGendogaku") = Math.RoundDown(NullReplace.NDec(row("TokiHojinzeigaku")) * NullReplace.NDec(row("KojoGendoCalcHikakuForeignShotoku")) / NullReplace.NDec(row("TokiShotoku")), 0)
            End If

            ' The smaller of the two amounts is kept. For example, 800 against a limit of 500
            ' gives 500.
            If NullReplace.NDec(row("TokiKojoForeignHojinZei")) < NullReplace.NDec(row("HojinzeiKojoGendogaku")) Then
                row("Ho69jyo1KoKojoKingaku") = NullReplace.NDec(row("TokiKojoForeignHojinZei"))
            Else
                row("Ho69jyo1KoKojoKingaku") = NullReplace.NDec(row("HojinzeiKojoGendogaku"))
            End If

            row("Ho69jyo2KoKojoKingaku") = NullReplace.NDec(ds.Tables("M_HtsB06x03").Rows(0)("TotalKokuzeiYoyugakuTokiShiyogaku"))
            row("Ho69jyo3KoKojoKingaku") = NullReplace.NDec(ds.Tables("M_HtsB06x03").Rows(0)("TokiKokuzeiYoyugakuTokiShiyogaku"))
            row("HojinToshoShinkokuKojoGaku") = NullReplace.NDec(row("Ho69jyo1KoKojoKingaku")) + NullReplace.NDec(row("Ho69jyo2KoKojoKingaku")) + NullReplace.NDec(row("Ho69jyo3KoKojoKingaku"))
            row("TokiKojoKingaku") = NullReplace.NDec(row("HojinToshoShinkokuKojoGaku"))

            row("ChihoTokiKojoForeignHojinZei") = NullReplace.NDec(row("TokiKojoForeignHojinZei"))
            row("ChihoHojinzeiKojoGendogaku") = NullReplace.NDec(row("HojinzeiKojoGendogaku"))
            ' This is the part of TokiKojoForeignHojinZei above the limit, floored at 0.
            ' Continuing the example, 800 − 500 = 300.
            row("ChihoSashihikiKojoForeignHojinZei") = NullReplace.NDec(row("ChihoTokiKojoForeignHojinZei")) - NullReplace.NDec(row("ChihoHojinzeiKojoGendogaku"))
            If NullReplace.NDec(row("ChihoSashihikiKojoForeignHojinZei")) < 0 Then
                row("ChihoSashihikiKojoForeignHojinZei") = 0D
            End If

            ' Unlike TokiHojinzeigaku, this base has no override flag and adds back two
            ' M_HtsTokubetsuKojoMeisai amounts. It is also passed to RoundDown with −3 digits
            ' instead of 0.
            row("ChihoKazeiHojinZei") = Math.RoundDown(NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("HojinZei")) - NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("HojinZeiSpecialKojo")) + NullReplace.NDec(ds.Tables("M_HtsTokubetsuKojoMeisai").Rows(0)("SangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei")) + NullReplace.NDec(ds.Tables("M_HtsTokubetsuKojoMeisai").Rows(0)("SangyoKyosoryokuTokuteiSpecialKojogakuToki")), -3)

            ' The rate depends only on whether FromJigyoNendo falls on or after the fixed cutoff
            ' date, and it is rewritten on every run.
            If DateValue("2019/10/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                row("ChihoChihoHojinZeiZeritsu") = 10.3D
            Else
                row("ChihoChihoHojinZeiZeritsu") = 4.4D
            End If

            ' The zero floor below also covers a value entered while ChihoChihoHojinZeikbn is set.
            If Not NullReplace.NBool(row("ChihoChihoHojinZeikbn")) Then
                row("ChihoChihoHojinZei") = Math.RoundDown(NullReplace.NDec(row("ChihoKazeiHojinZei")) * Math.Divide(NullReplace.NDec(row("ChihoChihoHojinZeiZeritsu")), 100D, 10), 0)
            End If
            If NullReplace.NDec(row("ChihoChihoHojinZei")) < 0 Then
                row("ChihoChihoHojinZei") = 0D
            End If

            If NullReplace.NDec(row("TokiShotoku")) = 0 Then
                row("ChihoChihoHojinzeiKojoGendogaku") = 0D
            Else
                row("ChihoChihoHojinzeiKojoGendogaku") = Math.RoundDown(NullReplace.NDec(row("ChihoChihoHojinZei")) * NullReplace.NDec(row("KojoGendoCalcHikakuForeignShotoku")) / NullReplace.NDec(row("TokiShotoku")), 0)
            End If

            ' The result is the smaller of the excess and the second limit, so an excess of 300
            ' against a limit of 120 gives 120. It is then copied unchanged into the two columns
            ' below.
            row("ChihoKojoGaku") = System.Math.Min(NullReplace.NDec(row("ChihoSashihikiKojoForeignHojinZei")), NullReplace.NDec(row("ChihoChihoHojinzeiKojoGendogaku")))
            row("ChihoToshoShinkokuKojoGaku") = NullReplace.NDec(row("ChihoKojoGaku"))
            row("ChihoForeignZeiKojogaku") = NullReplace.NDec(row("ChihoToshoShinkokuKojoGaku"))

            Return ds
        End Function

    End Class
End Namespace
