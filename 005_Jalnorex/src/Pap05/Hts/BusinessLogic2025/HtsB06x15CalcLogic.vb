' Computes the figures of the M_HtsB06x15 form from its detail rows and from values held in other
' tables of the same DataSet. CalcControl runs a fixed chain of other calc logic classes, each
' taking the DataSet and returning it, then finishes with Calc. CalcBeppyo runs Calc alone on
' whatever the DataSet already holds. Calc rewrites KaiteiShutokuGaku in each detail row, totals
' those values, then derives limits and carry-forward amounts into row 0 of M_HtsB06x15. Because
' Calc runs last in CalcControl, it reads M_HtsB01 and the other source tables as the earlier
' steps left them.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Library.Math
Imports Jalnorex.Pap05.Framework.Library.NullReplace

Namespace Pap05.Hts.BusinessLogic2025

    <ClassVersion("11.4.0")>
    Public Class HtsB06x15CalcLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' The same DataSet passes through every step, and each result is assigned back to ds. The
        ''' HtsB04CalcLogic and HtsB07x01CalcLogic instances are reused for stages Calc1, Calc2 and
        ''' Calc3, interleaved with other classes, so the relative order of these calls must be kept
        ''' when steps are added or moved.
        ''' </summary>
        Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As System.Data.DataSet) As System.Data.DataSet
            ' Runs before every other step, including the HtsB16 group.
            Dim HtsB05x02CalcLogic As New HtsB05x02CalcLogic
            ds = HtsB05x02CalcLogic.Calc1(UserContext, ds)

            Dim HtsB01CalcLogic As HtsB01CalcLogic
            Dim HtsB04CalcLogic As HtsB04CalcLogic
            Dim HtsB06x01CalcLogic As HtsB06x01CalcLogic
            Dim HtsB07x01CalcLogic As HtsB07x01CalcLogic
            Dim HtsB07x03CalcLogic As HtsB07x03CalcLogic
            Dim HtsB08x01CalcLogic As HtsB08x01CalcLogic
            Dim HtsB11x01CalcLogic As HtsB11x01CalcLogic
            Dim HtsB11x01x02CalcLogic As HtsB11x01x02CalcLogic
            Dim HtsB11x02CalcLogic As HtsB11x02CalcLogic
            Dim HtsB14x02CalcLogic As HtsB14x02CalcLogic
            Dim HtsB15CalcLogic As HtsB15CalcLogic

            Dim HtsB16x01CalcLogic As New HtsB16x01CalcLogic
            ds = HtsB16x01CalcLogic.Calc(UserContext, ds)
            Dim HtsB16x02CalcLogic As New HtsB16x02CalcLogic
            ds = HtsB16x02CalcLogic.Calc(UserContext, ds)
            Dim HtsB16x04CalcLogic As New HtsB16x04CalcLogic
            ds = HtsB16x04CalcLogic.Calc(UserContext, ds)
            Dim HtsB16x06CalcLogic As New HtsB16x06CalcLogic
            ds = HtsB16x06CalcLogic.Calc(UserContext, ds)
            Dim HtsB16x08CalcLogic As New HtsB16x08CalcLogic
            ds = HtsB16x08CalcLogic.Calc(UserContext, ds)

            HtsB15CalcLogic = New HtsB15CalcLogic
            ds = HtsB15CalcLogic.Calc(UserContext, ds)

            HtsB11x01CalcLogic = New HtsB11x01CalcLogic
            ds = HtsB11x01CalcLogic.Calc(UserContext, ds)

            HtsB11x01x02CalcLogic = New HtsB11x01x02CalcLogic
            ds = HtsB11x01x02CalcLogic.Calc(UserContext, ds)

            HtsB11x02CalcLogic = New HtsB11x02CalcLogic
            ds = HtsB11x02CalcLogic.Calc(UserContext, ds)

            HtsB08x01CalcLogic = New HtsB08x01CalcLogic
            ds = HtsB08x01CalcLogic.Calc(UserContext, ds)

            HtsB04CalcLogic = New HtsB04CalcLogic
            ' Needs a row in M_HtsBeppyoRelation. A ShutokuCalcStyleKbn of 0 selects
            ' Calc1Seishiki, and any other value selects Calc1Kani.
            If NInt(ds.Tables("M_HtsBeppyoRelation").Rows(0)("ShotokuCalcStyleKbn")) = 0 Then
                ds = HtsB04CalcLogic.Calc1Seishiki(UserContext, ds)
            Else
                ds = HtsB04CalcLogic.Calc1Kani(UserContext, ds)
            End If


            HtsB14x02CalcLogic = New HtsB14x02CalcLogic
            ds = HtsB14x02CalcLogic.Calc(UserContext, ds)

            HtsB06x01CalcLogic = New HtsB06x01CalcLogic
            ds = HtsB06x01CalcLogic.Calc(UserContext, ds)

            ' Second stage on the same HtsB04CalcLogic instance, run only after HtsB14x02 and
            ' HtsB06x01.
            ds = HtsB04CalcLogic.Calc2(UserContext, ds)

            HtsB07x01CalcLogic = New HtsB07x01CalcLogic
            ds = HtsB07x01CalcLogic.Calc1(UserContext, ds)

            HtsB07x03CalcLogic = New HtsB07x03CalcLogic
            ds = HtsB07x03CalcLogic.Calc(UserContext, ds)

            ' HtsB07x01 stage 2 comes after HtsB07x03, and its stage 3 comes after HtsB04 stage 3.
            ds = HtsB07x01CalcLogic.Calc2(UserContext, ds)

            ds = HtsB04CalcLogic.Calc3(UserContext, ds)

            ds = HtsB07x01CalcLogic.Calc3(UserContext, ds)

            HtsB01CalcLogic = New HtsB01CalcLogic
            ds = HtsB01CalcLogic.Calc1(UserContext, ds)
            ds = HtsB01CalcLogic.Calc7(UserContext, ds)

            ' This form's own calculation runs last, after HtsB01CalcLogic.Calc1 and Calc7.
            ds = Calc(UserContext, ds)

            Return ds
        End Function

        ''' <summary>
        ''' Recomputes only this form and assumes the DataSet already holds the values that the
        ''' CalcControl chain would produce.
        ''' </summary>
        Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As System.Data.DataSet) As System.Data.DataSet
            ds = Calc(UserContext, ds)
            Return ds
        End Function

        ''' <summary>
        ''' Requires at least one row in each of M_HtsB06x15, M_HtsTokubetsuKojoMeisai, M_HtsB06x23
        ''' and M_CmmKomonsakiInfo, and in M_HtsB01 when ShutokuToukiShotokuHojinZeiKbn is false.
        ''' Otherwise Rows(0) throws. Results go into row 0 of M_HtsB06x15 and into each detail row.
        ''' </summary>
        Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As System.Data.DataSet) As System.Data.DataSet
            Dim dr As System.Data.DataRow
            Dim drM_HtsB06x15 As System.Data.DataRow
            Dim dtM_HtsB06x15Meisai As System.Data.DataTable

            drM_HtsB06x15 = ds.Tables("M_HtsB06x15").Rows(0)

            dtM_HtsB06x15Meisai = ds.Tables("M_HtsB06x15Meisai")

            Dim drTokubetsuKojoMeisai As System.Data.DataTable
            Dim drB06x23 As System.Data.DataTable

            drTokubetsuKojoMeisai = ds.Tables("M_HtsTokubetsuKojoMeisai")
            drB06x23 = ds.Tables("M_HtsB06x23")

            Dim decGaku As Decimal
            Dim i As Integer

            decGaku = 0
            ' If the detail table has no rows, the total stays 0, so ShutokuKojoLimit is also 0.
            For i = 0 To dtM_HtsB06x15Meisai.Rows.Count - 1

                ' When KaiteiShutokuGakuUwagakiKbn is true, the row's stored KaiteiShutokuGaku is
                ' left as entered, but it is still added to the total below.
                If NBool(dtM_HtsB06x15Meisai.Rows(i)("KaiteiShutokuGakuUwagakiKbn")) = False Then
                    If NBool(dtM_HtsB06x15Meisai.Rows(i)("KaiteiShutokuGakuKbn")) = False Then
                        ' A negative difference is clamped, so ShutokuGaku 500 with
                        ' AsshukuHikiateKin 800 gives 0.
                        If (NDec(dtM_HtsB06x15Meisai.Rows(i)("ShutokuGaku")) - NDec(dtM_HtsB06x15Meisai.Rows(i)("AsshukuHikiateKin"))) < 0 Then
                            dtM_HtsB06x15Meisai.Rows(i)("KaiteiShutokuGaku") = 0
                        Else
                            dtM_HtsB06x15Meisai.Rows(i)("KaiteiShutokuGaku") = NDec(dtM_HtsB06x15Meisai.Rows(i)("ShutokuGaku")) - NDec(dtM_HtsB06x15Meisai.Rows(i)("AsshukuHikiateKin"))
                        End If
                    ElseIf NBool(dtM_HtsB06x15Meisai.Rows(i)("KaiteiShutokuGakuKbn")) = True Then
                        ' 75 percent of the difference, with the fraction dropped. For example,
                        ' 999 gives 749.25, which is stored as 749. The check above ensures
                        ' RoundDown only receives non-negative values.
                        If ((NDec(dtM_HtsB06x15Meisai.Rows(i)("ShutokuGaku")) - NDec(dtM_HtsB06x15Meisai.Rows(i)("AsshukuHikiateKin"))) * 75 / 100) < 0 Then
                            dtM_HtsB06x15Meisai.Rows(i)("KaiteiShutokuGaku") = 0
                        Else
                            dtM_HtsB06x15Meisai.Rows(i)("KaiteiShutokuGaku") = RoundDown(((NDec(dtM_HtsB06x15Meisai.Rows(i)("ShutokuGaku")) - NDec(dtM_HtsB06x15Meisai.Rows(i)("AsshukuHikiateKin"))) * 75 / 100), 0)
                        End If
                    End If
                End If

                ' Adds every detail row, whether it was computed above or overridden.
                decGaku = decGaku + NDec(dtM_HtsB06x15Meisai.Rows(i)("KaiteiShutokuGaku"))

            Next

            drM_HtsB06x15("ShutokuGakuTotal") = decGaku
            ' 7 percent of the total with the fraction dropped, so a total of 750,000 gives
            ' 52,500.
            drM_HtsB06x15("ShutokuKojoLimit") = RoundDown(NDec(drM_HtsB06x15("ShutokuGakuTotal")) * 7 / 100, 0)

            ' When the Kbn flag is true, the entered ShutokuToukiShotokuHojinZei is kept.
            ' Otherwise it is copied from M_HtsB01.
            If NBool(drM_HtsB06x15("ShutokuToukiShotokuHojinZeiKbn")) = False Then
                drM_HtsB06x15("ShutokuToukiShotokuHojinZei") = NDec(ds.Tables("M_HtsB01").Rows(0)("HojinZei"))
            End If

            ' 20 percent with the fraction dropped, so 100,000 gives 20,000.
            drM_HtsB06x15("ShutokuToukiZeiKijunGaku") = RoundDown(NDec(drM_HtsB06x15("ShutokuToukiShotokuHojinZei")) * 20 / 100, 0)

            ' Takes the smaller of the two amounts, so 52,500 against 20,000 gives 20,000.
            If NDec(drM_HtsB06x15("ShutokuKojoLimit")) < NDec(drM_HtsB06x15("ShutokuToukiZeiKijunGaku")) Then
                drM_HtsB06x15("TokiZeiKojoKanoGaku") = NDec(drM_HtsB06x15("ShutokuKojoLimit"))
            Else
                drM_HtsB06x15("TokiZeiKojoKanoGaku") = NDec(drM_HtsB06x15("ShutokuToukiZeiKijunGaku"))
            End If

            drM_HtsB06x15("TokiZeiChokaKoseiGaku") = NDec(drTokubetsuKojoMeisai.Rows(0)("ChushoKikaishutokuChokaKoseigakuToki"))

            ' Both AoiroShinkokuKbn and ChushoKigyoKbn must be true. If either is false, the
            ' amount is 0. A negative result is clamped to 0 next.
            If NBool(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("AoiroShinkokuKbn")) = True AndAlso NBool(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("ChushoKigyoKbn")) = True Then
                drM_HtsB06x15("ShutokuToukiSpecialKojoGaku") = NDec(drM_HtsB06x15("TokiZeiKojoKanoGaku")) - NDec(drM_HtsB06x15("TokiZeiChokaKoseiGaku"))
            Else
                drM_HtsB06x15("ShutokuToukiSpecialKojoGaku") = 0D
            End If
            If NDec(drM_HtsB06x15("ShutokuToukiSpecialKojoGaku")) < 0 Then
                drM_HtsB06x15("ShutokuToukiSpecialKojoGaku") = 0D
            End If

            drM_HtsB06x15("YokukiChoka1ZenkiKurikoshiGedan") = NDec(drM_HtsB06x15("YokukiChoka1ZenkiKurikoshi"))

            drM_HtsB06x15("YokukiChokaSubTotalZenkiKurikoshi") = NDec(drM_HtsB06x15("YokukiChoka1ZenkiKurikoshiGedan")) + NDec(drM_HtsB06x15("YokukiChoka2ZenkiKurikoshi"))

            drM_HtsB06x15("YokukiChokaToukiShutokuZenkiKurikoshi") = NDec(drM_HtsB06x15("ShutokuKojoLimit"))

            ' ZenkiLimitChokaGaku is the sum of the two earlier-period carry-forwards: Choka1 via
            ' its Gedan copy, plus Choka2.
            drM_HtsB06x15("ZenkiLimitChokaGaku") = NDec(drM_HtsB06x15("YokukiChokaSubTotalZenkiKurikoshi"))

            ' A true ZenkiKijunZanGakuKbn keeps the entered ZenkiKijunZanGaku, but that value is
            ' still clamped at 0 below.
            If NBool(drM_HtsB06x15("ZenkiKijunZanGakuKbn")) = False Then
                If NDec(drM_HtsB06x15("ZenkiLimitChokaGaku")) <> 0 Then
                    ' The base amount is reduced by this period's allowable amount and by
                    ' HojinTokizeiKojoKanogaku from M_HtsB06x23. For example, 20,000 - 12,000 -
                    ' 3,000 = 5,000. If nothing was carried forward, the result is 0.
                    drM_HtsB06x15("ZenkiKijunZanGaku") = NDec(drM_HtsB06x15("ShutokuToukiZeiKijunGaku")) - NDec(drM_HtsB06x15("TokiZeiKojoKanoGaku")) - NDec(drB06x23.Rows(0)("HojinTokizeiKojoKanogaku"))
                Else
                    drM_HtsB06x15("ZenkiKijunZanGaku") = 0D
                End If
            End If

            If NDec(drM_HtsB06x15("ZenkiKijunZanGaku")) < 0 Then
                drM_HtsB06x15("ZenkiKijunZanGaku") = 0D
            End If

            ' Takes the smaller of the carry-forward total and the remaining base, so 30,000
            ' against 5,000 gives 5,000.
            If NDec(drM_HtsB06x15("ZenkiLimitChokaGaku")) <= NDec(drM_HtsB06x15("ZenkiKijunZanGaku")) Then
                drM_HtsB06x15("ZenkiKojoKanoGaku") = NDec(drM_HtsB06x15("ZenkiLimitChokaGaku"))
            Else
                drM_HtsB06x15("ZenkiKojoKanoGaku") = NDec(drM_HtsB06x15("ZenkiKijunZanGaku"))
            End If

            drM_HtsB06x15("ZenkiZeiChokaKoseiGaku") = NDec(drTokubetsuKojoMeisai.Rows(0)("ChushoKikaishutokuChokaKoseigakuZenkiKei"))

            ' Unlike the current-period amount above, this amount depends only on
            ' AoiroShinkokuKbn.
            If NBool(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("AoiroShinkokuKbn")) = True Then
                drM_HtsB06x15("ZenkiLimitChokaToukiKojoGaku") = NDec(drM_HtsB06x15("ZenkiKojoKanoGaku")) - NDec(drM_HtsB06x15("ZenkiZeiChokaKoseiGaku"))
            Else
                drM_HtsB06x15("ZenkiLimitChokaToukiKojoGaku") = 0D
            End If

            If NDec(drM_HtsB06x15("ZenkiLimitChokaToukiKojoGaku")) < 0 Then
                drM_HtsB06x15("ZenkiLimitChokaToukiKojoGaku") = 0D
            End If

            drM_HtsB06x15("HojinZeiSpacialKojoGaku") = NDec(drM_HtsB06x15("ShutokuToukiSpecialKojoGaku")) + NDec(drM_HtsB06x15("ZenkiLimitChokaToukiKojoGaku"))

            Dim decYokukiChoka2ToukiKojo As Decimal '２年目　当期控除

            ' ZenkiKojoKanoGaku is filled into Choka1 first, up to its Gedan amount, and the
            ' remainder goes to Choka2, up to Choka2's carry-forward. For example, with 30,000, a
            ' Gedan of 20,000 and a Choka2 carry-forward of 15,000, Choka1 gets 20,000 and Choka2
            ' gets 10,000.
            If NDec(drM_HtsB06x15("ZenkiKojoKanoGaku")) <= 0 Then
                drM_HtsB06x15("YokukiChoka1ToukiKojo") = 0D
            ElseIf NDec(drM_HtsB06x15("ZenkiKojoKanoGaku")) > NDec(drM_HtsB06x15("YokukiChoka1ZenkiKurikoshiGedan")) Then
                drM_HtsB06x15("YokukiChoka1ToukiKojo") = NDec(drM_HtsB06x15("YokukiChoka1ZenkiKurikoshiGedan"))
            Else
                drM_HtsB06x15("YokukiChoka1ToukiKojo") = NDec(drM_HtsB06x15("ZenkiKojoKanoGaku"))
            End If

            If NDec(drM_HtsB06x15("ZenkiKojoKanoGaku")) <= 0 Then
                drM_HtsB06x15("YokukiChoka2ToukiKojo") = 0D
            Else
                decYokukiChoka2ToukiKojo = NDec(drM_HtsB06x15("ZenkiKojoKanoGaku")) - NDec(drM_HtsB06x15("YokukiChoka1ToukiKojo"))
                If decYokukiChoka2ToukiKojo > NDec(drM_HtsB06x15("YokukiChoka2ZenkiKurikoshi")) Then
                    drM_HtsB06x15("YokukiChoka2ToukiKojo") = NDec(drM_HtsB06x15("YokukiChoka2ZenkiKurikoshi"))
                Else
                    drM_HtsB06x15("YokukiChoka2ToukiKojo") = decYokukiChoka2ToukiKojo
                End If
            End If

            drM_HtsB06x15("YokukiChokaSubTotalToukiKojo") = NDec(drM_HtsB06x15("ZenkiKojoKanoGaku"))

            drM_HtsB06x15("YokukiChokaToukiShutokuToukiKojo") = NDec(drM_HtsB06x15("TokiZeiKojoKanoGaku"))

            ' Reads the same source field as ZenkiZeiChokaKoseiGaku.
            drM_HtsB06x15("YokukiChoka2YokukiKurikoshiSoto") = NDec(drTokubetsuKojoMeisai.Rows(0)("ChushoKikaishutokuChokaKoseigakuZenkiKei"))

            ' Choka2's unused balance moves to the next period, so 15,000 - 10,000 = 5,000.
            ' Negative results become 0.
            drM_HtsB06x15("YokukiChoka2YokukiKurikoshi") = NDec(drM_HtsB06x15("YokukiChoka2ZenkiKurikoshi")) - NDec(drM_HtsB06x15("YokukiChoka2ToukiKojo"))

            If NDec(drM_HtsB06x15("YokukiChoka2YokukiKurikoshi")) < 0 Then
                drM_HtsB06x15("YokukiChoka2YokukiKurikoshi") = 0D
            End If

            drM_HtsB06x15("YokukiChokaSubTotalYokukiKurikoshi") = NDec(drM_HtsB06x15("YokukiChoka2YokukiKurikoshi")) + NDec(drM_HtsB06x15("YokukiChoka2YokukiKurikoshiSoto"))

            ' Reads the same source field as TokiZeiChokaKoseiGaku.
            drM_HtsB06x15("YokukiChokaToukiShutokuYokukiKurikoshiSoto") = NDec(drTokubetsuKojoMeisai.Rows(0)("ChushoKikaishutokuChokaKoseigakuToki"))

            ' The ShutokuKojoLimit copy minus what was allowed this period, so 52,500 - 20,000 =
            ' 32,500 carries forward.
            drM_HtsB06x15("YokukiChokaToukiShutokuYokukiKurikoshi") = NDec(drM_HtsB06x15("YokukiChokaToukiShutokuZenkiKurikoshi")) - NDec(drM_HtsB06x15("YokukiChokaToukiShutokuToukiKojo"))

            If NDec(drM_HtsB06x15("YokukiChokaToukiShutokuYokukiKurikoshi")) < 0 Then
                drM_HtsB06x15("YokukiChokaToukiShutokuYokukiKurikoshi") = 0D
            End If

            ' Grand total of the Choka2 and Soto carry-forwards plus this period's unused limit
            ' and its Soto amount.
            drM_HtsB06x15("YokukiChokaTotalYokukiKurikoshi") = NDec(drM_HtsB06x15("YokukiChokaSubTotalYokukiKurikoshi")) + NDec(drM_HtsB06x15("YokukiChokaToukiShutokuYokukiKurikoshi")) + NDec(drM_HtsB06x15("YokukiChokaToukiShutokuYokukiKurikoshiSoto"))

            Return ds
        End Function

    End Class

End Namespace
