' Calculates the carried-forward loss deduction sheet, which is held in the M_HtsB07x01 header row
' and its M_HtsB07x01Meisai detail rows. All work goes through the shared DataSet that every step
' takes and returns. Calc1 fills each detail row's undeducted loss amounts, Calc2 spends the
' period's deduction limit across those rows in order, and Calc3 totals disaster losses and
' derives the current-period loss, carryback and next-period figures. CalcControl and CalcBeppyo
' chain these with other sheets' calculators in a fixed order, because each step reads columns
' that earlier steps wrote. Columns paired with a ...Kbn flag are recalculated only while that
' flag is False, so a True flag keeps an entered value.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Math
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.BusinessLogic

Namespace Pap05.Hts.BusinessLogic2025
    ' **********************************************************************
    '	クラス      : HtsB07x01CalcLogic
    '	アプリケーション : HITS
    '	プログラム名     : B07x01:繰越控除対象額計算書の計算
    ' **********************************************************************
    <Framework.Library.Attribute.ClassVersionAttribute("11.4.0")>
    Public Class HtsB07x01CalcLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' Runs the full recalculation chain: other sheets' calculators first, then this sheet's
        ''' steps between B07x03 and B04 stages. Each call receives and returns the same DataSet, so
        ''' the order of calls is the order in which columns become available to later readers.
        ''' </summary>
        Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            Dim logicB04 As HtsB04CalcLogic

            Dim logicB05x02 As New HtsB05x02CalcLogic()
            ds = logicB05x02.Calc1(UserContext, ds)

            Dim logicB06x01 As HtsB06x01CalcLogic

            Dim logicB07x03 As HtsB07x03CalcLogic

            Dim logicB08x01 As HtsB08x01CalcLogic

            Dim logicB11x01 As HtsB11x01CalcLogic

            Dim logicB11x01x02 As HtsB11x01x02CalcLogic

            Dim logicB11x02 As HtsB11x02CalcLogic

            Dim logicB15 As HtsB15CalcLogic

            Dim logicB16x01 As New HtsB16x01CalcLogic()
            ds = logicB16x01.Calc(UserContext, ds)

            Dim logicB16x02 As New HtsB16x02CalcLogic()
            ds = logicB16x02.Calc(UserContext, ds)

            Dim logicB16x04 As New HtsB16x04CalcLogic()
            ds = logicB16x04.Calc(UserContext, ds)

            Dim logicB16x06 As New HtsB16x06CalcLogic()
            ds = logicB16x06.Calc(UserContext, ds)

            Dim logicB16x07 As New HtsB16x07CalcLogic()
            ds = logicB16x07.Calc(UserContext, ds)

            logicB15 = New HtsB15CalcLogic()
            ds = logicB15.Calc(UserContext, ds)

            logicB11x01 = New HtsB11x01CalcLogic()
            ds = logicB11x01.Calc(UserContext, ds)

            logicB11x01x02 = New HtsB11x01x02CalcLogic()
            ds = logicB11x01x02.Calc(UserContext, ds)

            logicB11x02 = New HtsB11x02CalcLogic()
            ds = logicB11x02.Calc(UserContext, ds)

            logicB08x01 = New HtsB08x01CalcLogic()
            ds = logicB08x01.Calc(UserContext, ds)

            logicB04 = New HtsB04CalcLogic()
            ' ShotokuCalcStyleKbn 0 selects the Seishiki variant of B04's first stage; every other
            ' value selects Kani. The same test appears in CalcBeppyo.
            If NInt(ds.Tables("M_HtsBeppyoRelation").Rows(0).Item("ShotokuCalcStyleKbn")) = 0 Then
                ds = logicB04.Calc1Seishiki(UserContext, ds)
            Else
                ds = logicB04.Calc1Kani(UserContext, ds)
            End If

            logicB06x01 = New HtsB06x01CalcLogic()
            ds = logicB06x01.Calc(UserContext, ds)

            ds = logicB04.Calc2(UserContext, ds)

            ' Calc1 runs before B07x03 is recalculated in this method, so it copies the
            ' M_HtsB07x03Meisai values as the earlier steps left them.
            ds = Calc1(UserContext, ds)

            logicB07x03 = New HtsB07x03CalcLogic()
            ds = logicB07x03.Calc(UserContext, ds)

            ' Calc2 reads M_HtsB04 and M_HtsB07x04Meisai, so it follows B04's first two stages.
            ds = Calc2(UserContext, ds)

            ds = logicB04.Calc3(UserContext, ds)

            ' Calc3 comes last because it adds YokukiKojoGakuTotal from Calc2 and reads
            ' ShotokuKingakuSogaku from M_HtsB04 after B04.Calc3.
            ds = Calc3(UserContext, ds)

            Return ds
        End Function

        ''' <summary>
        ''' Recalculates this sheet together with the B07x03, B07x04, B04 and B14x02 sheets. Calc2
        ''' is re-run after each B07x03 or B07x04 pass, so the per-row and total deduction figures
        ''' follow the latest M_HtsB07x04Meisai values. Calc3 runs only once, near the start, so its
        ''' header totals use the values present at that point.
        ''' </summary>
        Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            ds = Calc1(UserContext, ds)
            ds = Calc2(UserContext, ds)
            ds = Calc3(UserContext, ds)

            Dim logicB07x03 As New HtsB07x03CalcLogic()
            ds = logicB07x03.Calc(UserContext, ds)

            Dim logicB07x04 As New HtsB07x04CalcLogic()
            ds = logicB07x04.Calc(UserContext, ds)

            ' Re-spends the deduction limit with the B07x03 and B07x04 results just produced.
            ds = Calc2(UserContext, ds)

            Dim logicB04 As HtsB04CalcLogic
            logicB04 = New HtsB04CalcLogic()
            If NInt(ds.Tables("M_HtsBeppyoRelation").Rows(0).Item("ShotokuCalcStyleKbn")) = 0 Then
                ds = logicB04.Calc1Seishiki(UserContext, ds)
            Else
                ds = logicB04.Calc1Kani(UserContext, ds)
            End If

            ds = logicB04.Calc2(UserContext, ds)

            ' B04's first stage runs again after B04.Calc2, using the style flag re-read from the
            ' same relation row.
            If NInt(ds.Tables("M_HtsBeppyoRelation").Rows(0).Item("ShotokuCalcStyleKbn")) = 0 Then
                ds = logicB04.Calc1Seishiki(UserContext, ds)
            Else
                ds = logicB04.Calc1Kani(UserContext, ds)
            End If

            Dim logicB14x02 As New HtsB14x02CalcLogic()
            ds = logicB14x02.Calc(UserContext, ds)

            ' The closing sequence alternates sheet passes with Calc2 and ends on Calc2, so the
            ' last Calc2 result stays in the header.
            ds = logicB07x03.Calc(UserContext, ds)

            ds = Calc2(UserContext, ds)

            ds = logicB07x04.Calc(UserContext, ds)

            ds = Calc2(UserContext, ds)


            Return ds
        End Function

        ''' <summary>
        ''' Fills each detail row's undeducted disaster and blue-return loss amounts, its row total,
        ''' and the header's MisumiKessonGakuTotal. Copying from B07x03 happens only when
        ''' KessonkinSonkinSannyuKbn is "1"; the totals are recomputed in every case.
        ''' </summary>
        Public Function Calc1(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            Dim dr As DataRow
            Dim dtMeisai As DataTable
            Dim dtMeisai2 As DataTable
            Dim Ctr As Integer
            dr = ds.Tables("M_HtsB07x01").Rows(0)
            dtMeisai = ds.Tables("M_HtsB07x01Meisai")
            dtMeisai2 = ds.Tables("M_HtsB07x03Meisai")

            If NStr(dr("KessonkinSonkinSannyuKbn")) = "1" Then
                For Ctr = 0 To dtMeisai.Rows.Count - 1
                    ' An override flag of True keeps the entered amount; the row is still included
                    ' in the totals below.
                    If NBool(dtMeisai.Rows(Ctr)("AoiroSaigaiKojoMisaiAoiroKbn")) = False Then
                        ' A row marked disaster-only (Aoiro False, Saigai True) sends the B07x03
                        ' amount to the disaster column and zero to the blue column. Every other
                        ' combination sends it to the blue column. Each amount therefore lands in
                        ' exactly one column.
                        If NBool(dtMeisai.Rows(Ctr)("AoiroSaigaiKessonAoiro")) = False AndAlso NBool(dtMeisai.Rows(Ctr)("AoiroSaigaiKessonSaigai")) = True Then
                            dtMeisai.Rows(Ctr)("AoiroSaigaiKojoMisaiAoiro") = 0D
                        Else
                            ' Rows are paired by index with M_HtsB07x03Meisai, so that table needs
                            ' at least as many rows as M_HtsB07x01Meisai.
                            dtMeisai.Rows(Ctr)("AoiroSaigaiKojoMisaiAoiro") = NDec(dtMeisai2.Rows(Ctr)("SashihikiKojoMisaiKessonGaku"))
                        End If
                    End If
                    If NBool(dtMeisai.Rows(Ctr)("AoiroSaigaiKojoMisaiSaigaiKbn")) = False Then
                        If NBool(dtMeisai.Rows(Ctr)("AoiroSaigaiKessonAoiro")) = False AndAlso NBool(dtMeisai.Rows(Ctr)("AoiroSaigaiKessonSaigai")) = True Then
                            dtMeisai.Rows(Ctr)("AoiroSaigaiKojoMisaiSaigai") = NDec(dtMeisai2.Rows(Ctr)("SashihikiKojoMisaiKessonGaku"))
                        Else
                            dtMeisai.Rows(Ctr)("AoiroSaigaiKojoMisaiSaigai") = 0D
                        End If
                    End If
                Next
            End If
            ' Each row total is the sum of its blue and disaster amounts, whether those were
            ' copied above or entered.
            For Ctr = 0 To dtMeisai.Rows.Count - 1
                dtMeisai.Rows(Ctr)("AoiroSaigaiKojoMisaiTotal") = NDec(dtMeisai.Rows(Ctr)("AoiroSaigaiKojoMisaiAoiro")) + NDec(dtMeisai.Rows(Ctr)("AoiroSaigaiKojoMisaiSaigai"))
            Next
            ' Clearing first makes the sum start over instead of adding onto a previous run. With
            ' no detail rows, the loop never runs and the total stays DBNull.
            dr("MisumiKessonGakuTotal") = DBNull.Value
            For Ctr = 0 To dtMeisai.Rows.Count - 1
                dr("MisumiKessonGakuTotal") = NDec(dr("MisumiKessonGakuTotal")) + NDec(dtMeisai.Rows(Ctr)("AoiroSaigaiKojoMisaiTotal"))
            Next

            Return ds
        End Function

        ''' <summary>
        ''' Sets the deduction limit from pre-deduction income, then spends it row by row, disaster
        ''' portion before blue portion. It writes each row's current-period deduction and
        ''' next-period carry-forward and the two header totals. It reads M_HtsB04 and, when
        ''' KessonkinSonkinSannyuKbn is "2", M_HtsB07x04Meisai.
        ''' </summary>
        Public Function Calc2(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            Dim dr As DataRow
            Dim dtMeisai As DataTable
            Dim dtMeisai2 As DataTable
            Dim Ctr As Integer

            dr = ds.Tables("M_HtsB07x01").Rows(0)
            dtMeisai = ds.Tables("M_HtsB07x01Meisai")
            dtMeisai2 = ds.Tables("M_HtsB07x04Meisai")

            ' Pre-deduction income comes from B04's KessonKinSashihikiTotalSogaku and is clamped
            ' at zero, so a negative income gives a zero limit.
            If NBool(dr("KojoMaeShotokuKingakuKbn")) = False Then
                dr("KojoMaeShotokuKingaku") = NDec(ds.Tables("M_HtsB04").Rows(0)("KessonKinSashihikiTotalSogaku"))
                If NDec(dr("KojoMaeShotokuKingaku")) < 0 Then
                    dr("KojoMaeShotokuKingaku") = 0D
                End If
            End If

            Dim dcTokiKojoGakuTotal As Decimal = 0
            Dim dcYokukiKojoGakuTotal As Decimal = 0

            ' The limit-ratio code is fetched from HtsOtherCalcLogic only when not overridden. An
            ' entered code is used as it stands.
            If NBool(dr("ShotokuKojoGendoWariaiKbnUwagakiKbn")) = False Then
                Dim logicOtherCalc As HtsOtherCalcLogic
                logicOtherCalc = New HtsOtherCalcLogic()
                Dim strShotokuKojoGendoWariaiKbn As String

                strShotokuKojoGendoWariaiKbn = logicOtherCalc.GetShotokuKojoGendoWariaiKbn(UserContext, ds)
                dr("ShotokuKojoGendoWariaiKbn") = strShotokuKojoGendoWariaiKbn
            End If

            ' Code "0" allows the whole income as the limit; any other code halves it. Example:
            ' 1,234,567 with code "1" gives 617,283.5, which the rounding below cuts to 617,283.
            Select Case NStr(dr("ShotokuKojoGendoWariaiKbn"))
                Case "0"
                    dr("ShotokuKojoGendoGaku") = NDec(dr("KojoMaeShotokuKingaku"))
                Case Else
                    dr("ShotokuKojoGendoGaku") = NDec(dr("KojoMaeShotokuKingaku")) * 0.5D
            End Select


            dr("ShotokuKojoGendoGaku") = RoundDown(NDec(dr("ShotokuKojoGendoGaku")), 0)
            If NDec(dr("ShotokuKojoGendoGaku")) < 0 Then dr("ShotokuKojoGendoGaku") = 0D


            Dim dcTmp As Decimal
            Dim dcYokukiKojoSaigaiTmp As Decimal
            Dim dcYokukiKojoAoiroTmp As Decimal
            Dim dcAoiro1 As Decimal
            Dim dcAoiro2 As Decimal
            ' dcTmp is the limit still unspent. It carries over from row to row, so earlier detail
            ' rows are deducted first.
            dcTmp = NDec(dr("ShotokuKojoGendoGaku"))
            For Ctr = 0 To dtMeisai.Rows.Count - 1
                With dtMeisai.Rows(Ctr)
                    ' The current-period deduction is cleared and rebuilt only when not
                    ' overridden. An overridden value is kept and still counted in the header
                    ' total.
                    If NBool(.Item("AoiroSaigaiTokiKojoGakuKbn")) = False Then
                        .Item("AoiroSaigaiTokiKojoGaku") = DBNull.Value
                    End If
                    If NBool(.Item("AoiroSaigaiYokukiKojoGakuKbn")) = False Then .Item("AoiroSaigaiYokukiKojoGaku") = DBNull.Value
                    ' Per-kind carry-forward columns are always cleared, since they are rebuilt by
                    ' adding to the cleared value.
                    .Item("AoiroSaigaiYokukiKojoGakuSaigai") = DBNull.Value
                    .Item("AoiroSaigaiYokukiKojoGakuAoiro") = DBNull.Value

                    '***** 災害被害額 *****
                    dcAoiro2 = dcTmp - NDec(.Item("AoiroSaigaiKojoMisaiSaigai"))
                    ' dcAoiro1 is the amount deducted: the whole undeducted amount if it fits,
                    ' otherwise only what remains. Example: with 100 left and 30 disaster loss, 70
                    ' would remain, so 30 is deducted. A following blue loss of 90 would leave
                    ' -20, so -20 + 90 = 70 is deducted.
                    If dcTmp <= 0 Then
                        dcAoiro1 = 0
                    ElseIf dcAoiro2 > 0 Then
                        dcAoiro1 = NDec(.Item("AoiroSaigaiKojoMisaiSaigai"))
                    Else
                        dcAoiro1 = dcAoiro2 + NDec(.Item("AoiroSaigaiKojoMisaiSaigai"))
                    End If
                    ' Under code "2" the carry-forward is taken from the B07x04 row at the same
                    ' index. It goes only to the column matching the row's disaster-only marking.
                    ' Other codes carry forward whatever this period did not deduct.
                    Select Case NStr(dr("KessonkinSonkinSannyuKbn"))
                        Case "2"
                            '**** 繰越控除限度額再計算 エラーは、詳細設計を修正
                            If NBool(dtMeisai.Rows(Ctr)("AoiroSaigaiKessonAoiro")) = False AndAlso NBool(dtMeisai.Rows(Ctr)("AoiroSaigaiKessonSaigai")) = True Then
                                dcYokukiKojoSaigaiTmp = NDec(dtMeisai2.Rows(Ctr)("SashihikKessonYokukiKurikoshi"))
                            Else
                                dcYokukiKojoSaigaiTmp = 0
                            End If
                        Case Else
                            dcYokukiKojoSaigaiTmp = NDec(.Item("AoiroSaigaiKojoMisaiSaigai")) - dcAoiro1
                    End Select


                    '**** 各済
                    If NBool(.Item("AoiroSaigaiTokiKojoGakuKbn")) = False Then .Item("AoiroSaigaiTokiKojoGaku") = NDec(.Item("AoiroSaigaiTokiKojoGaku")) + dcAoiro1
                    ' The full undeducted amount is subtracted, not just the part deducted, so
                    ' dcTmp can turn negative. That is why the branch above tests dcTmp <= 0 and
                    ' gives later rows zero.
                    dcTmp = dcTmp - NDec(.Item("AoiroSaigaiKojoMisaiSaigai"))

                    '**** 翌期繰越額計算 - 災害 *****
                    If Ctr <> 0 AndAlso NBool(.Item("AoiroSaigaiYokukiKojoGakuKbn")) = False Then
                        .Item("AoiroSaigaiYokukiKojoGaku") = NDec(.Item("AoiroSaigaiYokukiKojoGaku")) + dcYokukiKojoSaigaiTmp
                    End If
                    If Ctr <> 0 Then
                        .Item("AoiroSaigaiYokukiKojoGakuSaigai") = NDec(.Item("AoiroSaigaiYokukiKojoGakuSaigai")) + dcYokukiKojoSaigaiTmp
                    End If


                    '***** 青色欠損 *****
                    dcAoiro2 = dcTmp - NDec(.Item("AoiroSaigaiKojoMisaiAoiro"))
                    If dcTmp <= 0 Then
                        dcAoiro1 = 0
                    ElseIf dcAoiro2 > 0 Then
                        dcAoiro1 = NDec(.Item("AoiroSaigaiKojoMisaiAoiro"))
                    Else
                        dcAoiro1 = dcAoiro2 + NDec(.Item("AoiroSaigaiKojoMisaiAoiro"))
                    End If

                    ' Same split as for disaster, reversed: a disaster-only row carries forward
                    ' nothing on the blue side under code "2".
                    Select Case NStr(dr("KessonkinSonkinSannyuKbn"))
                        Case "2"
                            '**** 繰越控除限度額再計算 エラーは、詳細設計を修正
                            If NBool(dtMeisai.Rows(Ctr)("AoiroSaigaiKessonAoiro")) = False AndAlso NBool(dtMeisai.Rows(Ctr)("AoiroSaigaiKessonSaigai")) = True Then
                                dcYokukiKojoAoiroTmp = 0
                            Else
                                dcYokukiKojoAoiroTmp = NDec(dtMeisai2.Rows(Ctr)("SashihikKessonYokukiKurikoshi"))
                            End If
                        Case Else
                            dcYokukiKojoAoiroTmp = NDec(.Item("AoiroSaigaiKojoMisaiAoiro")) - dcAoiro1
                    End Select

                    '**** 各済
                    If NBool(.Item("AoiroSaigaiTokiKojoGakuKbn")) = False Then .Item("AoiroSaigaiTokiKojoGaku") = NDec(.Item("AoiroSaigaiTokiKojoGaku")) + dcAoiro1
                    ' After both kinds, dcTmp has dropped by the row's full undeducted total,
                    ' which is what the next row starts from.
                    dcTmp = dcTmp - NDec(.Item("AoiroSaigaiKojoMisaiAoiro"))

                    '**** 翌期繰越額計算 - 青色 *****
                    If Ctr <> 0 AndAlso NBool(.Item("AoiroSaigaiYokukiKojoGakuKbn")) = False Then
                        .Item("AoiroSaigaiYokukiKojoGaku") = NDec(.Item("AoiroSaigaiYokukiKojoGaku")) + dcYokukiKojoAoiroTmp
                    End If
                    If Ctr <> 0 Then
                        .Item("AoiroSaigaiYokukiKojoGakuAoiro") = NDec(.Item("AoiroSaigaiYokukiKojoGakuAoiro")) + dcYokukiKojoAoiroTmp
                    End If

                    '***** 総額計算 *****
                    dcTokiKojoGakuTotal = dcTokiKojoGakuTotal + NDec(.Item("AoiroSaigaiTokiKojoGaku"))
                    ' Totals include overridden row values, because they read each column as it
                    ' stands after this row's processing.
                    dcYokukiKojoGakuTotal = dcYokukiKojoGakuTotal + NDec(.Item("AoiroSaigaiYokukiKojoGaku"))
                End With
            Next
            ' YokukiKojoGakuTotal feeds YokukiKurikoshiSoTotal in Calc3.
            dr("TokiKojoGakuTotal") = dcTokiKojoGakuTotal
            dr("YokukiKojoGakuTotal") = dcYokukiKojoGakuTotal

            Return ds
        End Function

        ''' <summary>
        ''' Totals disaster losses by asset kind, nets insurance, and derives the current-period
        ''' loss together with its disaster and blue splits, carrybacks and next-period amounts. It
        ''' reads M_HtsB04, several info tables and YokukiKojoGakuTotal, which Calc2 writes.
        ''' </summary>
        Public Function Calc3(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            Dim dr As DataRow
            Dim blnMustKessonkin As Boolean = False
            Dim dcMesshitsuTanaoroshiGakuTotal As Decimal
            Dim dcMesshitsuKoteiGakuTotal As Decimal
            Dim dcKaifukuTanaoroshiGakuTotal As Decimal
            Dim dcKaifukuKoteiGakuTotal As Decimal
            Dim dcBoshiTanaoroshiGakuTotal As Decimal
            Dim dcBoshikoteiGakuTotal As Decimal

            dr = ds.Tables("M_HtsB07x01").Rows(0)
            blnMustKessonkin = False
            dcBoshiTanaoroshiGakuTotal = 0
            dcBoshikoteiGakuTotal = 0
            dcKaifukuKoteiGakuTotal = 0
            dcKaifukuTanaoroshiGakuTotal = 0
            dcMesshitsuKoteiGakuTotal = 0
            dcMesshitsuTanaoroshiGakuTotal = 0
            ' Code "1" rows count as inventory and code "2" rows as fixed assets. Rows with any
            ' other code add nothing.
            For Each bodyDr As DataRow In ds.Tables("M_HtsSaigaiSonshitsuMeisai").Rows
                Select Case NStr(bodyDr("ShisanShuruiKbn"))
                    Case "1"
                        '*** 棚卸資産損失 ***
                        dcMesshitsuTanaoroshiGakuTotal = dcMesshitsuTanaoroshiGakuTotal + NDec(bodyDr("ShisanMesshitsuGaku"))
                        dcKaifukuTanaoroshiGakuTotal = dcKaifukuTanaoroshiGakuTotal + NDec(bodyDr("HigaiKaifukuHiyouGaku"))
                        dcBoshiTanaoroshiGakuTotal = dcBoshiTanaoroshiGakuTotal + NDec(bodyDr("HigaiBoshiGaku"))
                    Case "2"
                        '*** 固定資産損失 ***
                        dcMesshitsuKoteiGakuTotal = dcMesshitsuKoteiGakuTotal + NDec(bodyDr("ShisanMesshitsuGaku"))
                        dcKaifukuKoteiGakuTotal = dcKaifukuKoteiGakuTotal + NDec(bodyDr("HigaiKaifukuHiyouGaku"))
                        dcBoshikoteiGakuTotal = dcBoshikoteiGakuTotal + NDec(bodyDr("HigaiBoshiGaku"))
                End Select
            Next

            If NBool(dr("MesshitsuTanaoroshiGakuKbn")) = False Then dr("MesshitsuTanaoroshiGaku") = dcMesshitsuTanaoroshiGakuTotal
            If NBool(dr("MesshitsuKoteiGakuKbn")) = False Then dr("MesshitsuKoteiGaku") = dcMesshitsuKoteiGakuTotal
            dr("MesshitsuTotal") = NDec(dr("MesshitsuTanaoroshiGaku")) + NDec(dr("MesshitsuKoteiGaku"))

            If NBool(dr("KaifukuTanaoroshiGakuKbn")) = False Then dr("KaifukuTanaoroshiGaku") = dcKaifukuTanaoroshiGakuTotal
            Dim dcAmount As Decimal
            ' The fixed-asset recovery cost also includes both special-account amounts from the
            ' first M_HtsSaigaiSonshitsu row, but only when the figure is not overridden.
            dcAmount = NDec(ds.Tables("M_HtsSaigaiSonshitsu").Rows(0)("HigaiKaifukuGakuTokubetsuKanjoJodan")) + NDec(ds.Tables("M_HtsSaigaiSonshitsu").Rows(0)("HigaiKaifukuGakuTokubetsuKanjoGedan"))
            'COE-179 20140904 Start
            If NBool(dr("KaifukuKoteiGakuKbn")) = False Then dr("KaifukuKoteiGaku") = dcKaifukuKoteiGakuTotal + dcAmount
            'COE-179 20140904 End
            dr("KaifukuTotal") = NDec(dr("KaifukuTanaoroshiGaku")) + NDec(dr("KaifukuKoteiGaku"))

            If NBool(dr("HasseiKakudaiBoshiTanaoroshiGakuKbn")) = False Then dr("HasseiKakudaiBoshiTanaoroshiGaku") = dcBoshiTanaoroshiGakuTotal
            If NBool(dr("HasseiKakudaiBoshiKoteiGakuKbn")) = False Then dr("HasseiKakudaiBoshiKoteiGaku") = dcBoshikoteiGakuTotal
            dr("HasseiKakudaiBoshiTotal") = NDec(dr("HasseiKakudaiBoshiTanaoroshiGaku")) + NDec(dr("HasseiKakudaiBoshiKoteiGaku"))

            dr("SaigaiSonshitsuSubTotalTanaoroshiGaku") = NDec(dr("MesshitsuTanaoroshiGaku")) + NDec(dr("KaifukuTanaoroshiGaku")) + NDec(dr("HasseiKakudaiBoshiTanaoroshiGaku"))
            dr("SaigaiSonshitsuSubTotalKoteiGaku") = NDec(dr("MesshitsuKoteiGaku")) + NDec(dr("KaifukuKoteiGaku")) + NDec(dr("HasseiKakudaiBoshiKoteiGaku"))
            dr("SaigaiSonshitsuSoTotal") = NDec(dr("SaigaiSonshitsuSubTotalTanaoroshiGaku")) + NDec(dr("SaigaiSonshitsuSubTotalKoteiGaku"))
            dr("HokenTotal") = NDec(dr("HokenTanaoroshiGaku")) + NDec(dr("HokenKoteiGaku"))

            dr("SashihikiTanaoroshiGaku") = NDec(dr("SaigaiSonshitsuSubTotalTanaoroshiGaku")) - NDec(dr("HokenTanaoroshiGaku"))
            dr("SashihikiKoteiGaku") = NDec(dr("SaigaiSonshitsuSubTotalKoteiGaku")) - NDec(dr("HokenKoteiGaku"))
            dr("SashihikiTotal") = NDec(dr("SashihikiTanaoroshiGaku")) + NDec(dr("SashihikiKoteiGaku"))
            dr("KampuSaigaiSonshitsuTotal") = NDec(dr("KampuSaigaiSonshitsuTanaoroshiGaku")) + NDec(dr("KampuSaigaiSonshitsuKoteiGaku"))

            ' Any nonzero disaster-related figure, insurance or carryback included, marks the
            ' period as needing a loss amount.
            If NDec(dr("MesshitsuTanaoroshiGaku")) <> 0 OrElse NDec(dr("MesshitsuKoteiGaku")) <> 0 OrElse NDec(dr("KaifukuTanaoroshiGaku")) <> 0 OrElse NDec(dr("KaifukuKoteiGaku")) <> 0 OrElse NDec(dr("HasseiKakudaiBoshiTanaoroshiGaku")) <> 0 OrElse NDec(dr("HasseiKakudaiBoshiKoteiGaku")) <> 0 OrElse NDec(dr("HokenTanaoroshiGaku")) <> 0 OrElse NDec(dr("HokenKoteiGaku")) <> 0 OrElse NDec(dr("KampuSaigaiSonshitsuTanaoroshiGaku")) <> 0 OrElse NDec(dr("KampuSaigaiSonshitsuKoteiGaku")) <> 0 OrElse NDec(dr("ChukanSaigaiSonshitsuKurimodoshiTotal")) <> 0 Then
                blnMustKessonkin = True
            End If

            ' Income exactly zero with the mark set gives a loss total of 0 rather than DBNull.
            ' Without the mark, even a negative income leaves the total DBNull.
            If NDec(ds.Tables("M_HtsB04").Rows(0)("ShotokuKingakuSogaku")) <= 0 AndAlso blnMustKessonkin <> False Then
                dr("TokiKessonTotal") = NDec(ds.Tables("M_HtsB04").Rows(0)("ShotokuKingakuSogaku")) * -1
            Else
                dr("TokiKessonTotal") = DBNull.Value
            End If

            ' Carryback is capped by both the loss and the requested amount less the interim
            ' carryback, and floored at zero. Example: loss 500, requested 300, interim 100 gives
            ' min(500, 200) = 200.
            dr("KurimodoshiSaigaiSonshitsuTotal") = Math.Min(NDec(dr("TokiKessonTotal")), NDec(dr("KampuSaigaiSonshitsuTotal")) - NDec(dr("ChukanSaigaiSonshitsuKurimodoshiTotal")))
            If NDec(dr("KurimodoshiSaigaiSonshitsuTotal")) < 0 Then dr("KurimodoshiSaigaiSonshitsuTotal") = 0D

            ' For blue-return filers the disaster carry-forward loss is zero. For others it is the
            ' net disaster loss less the interim carryback, capped by the loss and floored at
            ' zero.
            If NBool(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("AoiroShinkokuKbn")) = True Then
                dr("KurikoshiKojoSonshitsuTotal") = 0D
            Else
                dr("KurikoshiKojoSonshitsuTotal") = Math.Min(NDec(dr("TokiKessonTotal")), NDec(dr("SashihikiTotal")) - NDec(dr("ChukanSaigaiSonshitsuKurimodoshiTotal")))
                If NDec(dr("KurikoshiKojoSonshitsuTotal")) < 0 Then dr("KurikoshiKojoSonshitsuTotal") = 0D
            End If

            Dim dcAmount1 As Decimal
            Dim dcAmount2 As Decimal
            ' Only a strictly negative income produces current-period loss figures. Zero or
            ' positive income goes to the clearing branch below.
            If NDec(ds.Tables("M_HtsB04").Rows(0)("ShotokuKingakuSogaku")) < 0 Then
                dr("TokiKessonGaku") = NDec(ds.Tables("M_HtsB04").Rows(0)("ShotokuKingakuSogaku")) * -1

                If NBool(dr("TokiSaigaiKojoMisumiKessonGakuKbn")) = False Then
                    If NBool(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("AoiroShinkokuKbn")) = True Then
                        dr("TokiSaigaiKojoMisumiKessonGaku") = 0D
                    Else
                        dr("TokiSaigaiKojoMisumiKessonGaku") = NDec(dr("KurikoshiKojoSonshitsuTotal"))
                    End If
                End If
                ' The disaster carryback adds the first two rows of M_HtsSaigaiKampuSeikyu, so
                ' that table needs at least two rows here.
                dcAmount1 = NDec(ds.Tables("M_HtsSaigaiKampuSeikyu").Rows(0)("KurimodoshiSaigaiKessonKingaku")) + NDec(ds.Tables("M_HtsSaigaiKampuSeikyu").Rows(1)("KurimodoshiSaigaiKessonKingaku"))
                If NBool(dr("TokiSaigaiKurimodoshiGakuKbn")) = False Then
                    If NBool(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("AoiroShinkokuKbn")) = True Then
                        dr("TokiSaigaiKurimodoshiGaku") = 0D
                    Else
                        dr("TokiSaigaiKurimodoshiGaku") = dcAmount1
                    End If
                End If

                ' ShinkokuKbn "2" leaves nothing for next period. Otherwise the undeducted
                ' disaster amount minus its carryback is carried, floored at zero.
                If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "2" Then
                    dr("TokiSaigaiYokukiKojoGaku") = 0D
                Else
                    dr("TokiSaigaiYokukiKojoGaku") = NDec(dr("TokiSaigaiKojoMisumiKessonGaku")) - NDec(dr("TokiSaigaiKurimodoshiGaku"))
                End If
                If NDec(dr("TokiSaigaiYokukiKojoGaku")) < 0 Then dr("TokiSaigaiYokukiKojoGaku") = 0D

                ' For blue-return filers the blue share is the whole loss minus the disaster
                ' share. Non-blue filers get zero.
                If NBool(dr("TokiAoiroKojoMisumiKessonGakuKbn")) = False Then
                    If NBool(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("AoiroShinkokuKbn")) = True Then
                        dr("TokiAoiroKojoMisumiKessonGaku") = NDec(dr("TokiKessonGaku")) - NDec(dr("TokiSaigaiKojoMisumiKessonGaku"))
                    Else
                        dr("TokiAoiroKojoMisumiKessonGaku") = 0D
                    End If
                End If
                If NBool(dr("TokiAoiroKurimodoshiGakuKbn")) = False Then
                    If NBool(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("AoiroShinkokuKbn")) = True Then
                        dr("TokiAoiroKurimodoshiGaku") = 0D
                    Else
                        dr("TokiAoiroKurimodoshiGaku") = 0D
                    End If
                End If
                'COE-181 20140904  Start
                dcAmount2 = 0
                ' The M_HtsKampuSeikyusho carryback counts only for blue-return filers when
                ' ShinkokuKbn is not "2". For HojinKbn "0" or "4" it also needs a capital test.
                ' Inside the fixed business-year window the capital must be at or below the larger
                ' limit. Outside it, the capital must be at or below the smaller limit and
                ' HiChushoHojinKbn must be "0". Every other HojinKbn always counts it.
                If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) <> "2" Then
                    If NBool(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("AoiroShinkokuKbn")) = True Then
                        If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) = "0" OrElse NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) = "4" Then
                            If DateValue("2020/02/01") <= UserContext.Komonsaki.ToJigyoNendo AndAlso UserContext.Komonsaki.ToJigyoNendo <= DateValue("2022/01/31") Then
                                If NDec(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("Shihonkin")) <= 1000000000 Then
                                    dcAmount2 = dcAmount2 + NDec(ds.Tables("M_HtsKampuSeikyusho").Rows(0)("KurimodoshiKessonKingaku"))
                                End If
                            ElseIf NDec(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("Shihonkin")) <= 100000000 AndAlso NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HiChushoHojinKbn")) = "0" Then
                                dcAmount2 = dcAmount2 + NDec(ds.Tables("M_HtsKampuSeikyusho").Rows(0)("KurimodoshiKessonKingaku"))
                            End If
                        Else
                            dcAmount2 = dcAmount2 + NDec(ds.Tables("M_HtsKampuSeikyusho").Rows(0)("KurimodoshiKessonKingaku"))
                        End If
                    Else
                        dcAmount2 = 0
                    End If
                Else
                    dcAmount2 = 0
                End If
                'COE-181 20140904  End
                If NBool(dr("TokiAoiroKurimodoshiGakuKbn")) = False Then
                    If NBool(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("AoiroShinkokuKbn")) = True Then
                        dr("TokiAoiroKurimodoshiGaku") = dcAmount2 + dcAmount1
                    Else
                        dr("TokiAoiroKurimodoshiGaku") = 0D
                    End If
                End If

                ' Same rule as the disaster side: ShinkokuKbn "2" forces zero, otherwise the
                ' undeducted blue amount less carryback, floored at zero.
                If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "2" Then
                    dr("TokiAoiroYokukiKojoGaku") = 0D
                Else
                    dr("TokiAoiroYokukiKojoGaku") = NDec(dr("TokiAoiroKojoMisumiKessonGaku")) - NDec(dr("TokiAoiroKurimodoshiGaku"))
                End If
                If NDec(dr("TokiAoiroYokukiKojoGaku")) < 0 Then

                    'COE-338 20141218 start
                    dr("TokiAoiroYokukiKojoGaku") = 0
                    'COE-338 20141218 end

                End If
            Else
                ' Without a loss, derived figures are cleared, while override-flagged ones keep
                ' their entered values.
                dr("TokiKessonGaku") = DBNull.Value
                If NBool(dr("TokiSaigaiKojoMisumiKessonGakuKbn")) = False Then dr("TokiSaigaiKojoMisumiKessonGaku") = DBNull.Value
                If NBool(dr("TokiSaigaiKurimodoshiGakuKbn")) = False Then dr("TokiSaigaiKurimodoshiGaku") = DBNull.Value
                dr("TokiSaigaiYokukiKojoGaku") = DBNull.Value

                If NBool(dr("TokiAoiroKojoMisumiKessonGakuKbn")) = False Then dr("TokiAoiroKojoMisumiKessonGaku") = DBNull.Value
                If NBool(dr("TokiAoiroKurimodoshiGakuKbn")) = False Then dr("TokiAoiroKurimodoshiGaku") = DBNull.Value

                dr("TokiAoiroYokukiKojoGaku") = DBNull.Value
            End If

            ' The grand carry-forward adds both current-period amounts to the detail-row total
            ' from Calc2. The DBNull values set above enter this sum through NDec.
            dr("YokukiKurikoshiSoTotal") = NDec(dr("TokiSaigaiYokukiKojoGaku")) + NDec(dr("TokiAoiroYokukiKojoGaku")) + NDec(dr("YokukiKojoGakuTotal"))

            Return ds
        End Function
    End Class
End Namespace
