' Runs ordered chains of calculation steps over one shared DataSet, and in Calc works out an
' amount to exclude from the carried-forward loss balances and spreads it across detail rows.
' CalcControl and CalcBeppyo each build other calculation logic objects and pass the DataSet
' through them one after another, each step returning the set the next one uses. The order matters
' because later steps read columns that earlier steps wrote. Calc reads the header row 0 of
' M_HtsB07x03 and branches on its SelectKbn. It then fills the rows of M_HtsB07x03Meisai, pairing
' them by index with M_HtsB07x01Meisai.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute




Namespace Pap05.Hts.BusinessLogic2025

    <ClassVersionAttribute("10.1.0")>
    Public Class HtsB07x03CalcLogic
        Inherits BusinessLogicBase


        ''' <summary>
        ''' Each call hands back the DataSet, and that result replaces ds before the next step runs.
        ''' Reordering these calls changes which values each later step sees.
        ''' </summary>
        Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' 調製前控除額の計算
            Dim logicB05x02 As New HtsB05x02CalcLogic
            ds = logicB05x02.Calc1(UserContext, ds)


            ' 調整控除額に関する関連項目の計算
            Dim logicB16x01 As New HtsB16x01CalcLogic
            ds = logicB16x01.Calc(UserContext, ds)
            Dim logicB16x02 As New HtsB16x02CalcLogic
            ds = logicB16x02.Calc(UserContext, ds)
            Dim logicB16x04 As New HtsB16x04CalcLogic
            ds = logicB16x04.Calc(UserContext, ds)
            Dim logicB16x06 As New HtsB16x06CalcLogic
            ds = logicB16x06.Calc(UserContext, ds)
            Dim logicB16x07 As New HtsB16x07CalcLogic
            ds = logicB16x07.Calc(UserContext, ds)
            Dim logicB15 As New HtsB15CalcLogic
            ds = logicB15.Calc(UserContext, ds)
            Dim logicB11x01 As New HtsB11x01CalcLogic
            ds = logicB11x01.Calc(UserContext, ds)

            Dim logicB11x01x02 As New HtsB11x01x02CalcLogic
            ds = logicB11x01x02.Calc(UserContext, ds)

            Dim logicB11x02 As New HtsB11x02CalcLogic
            ds = logicB11x02.Calc(UserContext, ds)
            Dim logicB08x01 As New HtsB08x01CalcLogic
            ds = logicB08x01.Calc(UserContext, ds)

            ' 所得控除額の計算
            Dim logicB04 As New HtsB04CalcLogic
            ' The income deduction step is chosen from ShotokuCalcStyleKbn on row 0 of
            ' M_HtsBeppyoRelation: 0 selects Calc1Seishiki, and any other value selects Calc1Kani.
            If NullReplace.NInt(ds.Tables("M_HtsBeppyoRelation").Rows(0)("ShotokuCalcStyleKbn")) = 0 Then
                ds = logicB04.Calc1Seishiki(UserContext, ds)
            Else
                ds = logicB04.Calc1Kani(UserContext, ds)
            End If

            ' 当初の算出税額の計算
            Dim logicB06x01x02 As New HtsB06x01CalcLogic
            ds = logicB06x01x02.Calc(UserContext, ds)

            ' The second income deduction step is placed after the HtsB06x01 step, so it reads the
            ' results that step has already written.
            ds = logicB04.Calc2(UserContext, ds)

            ' 所得割額の計算
            Dim logicB07x01 As New HtsB07x01CalcLogic
            ' 所得割額のうち未徴収額の還付金の計算
            ds = logicB07x01.Calc1(UserContext, ds)

            ' Calc sits between Calc1 and Calc2 of the HtsB07x01 logic, so Calc2 and Calc3 run on
            ' the exclusion amounts Calc has just stored.
            ds = Calc(UserContext, ds)
            ' 所得割額の計算
            ds = logicB07x01.Calc2(UserContext, ds)
            ' 所得割額のうち調定額のうち還付金相当額の計算
            ds = logicB07x01.Calc3(UserContext, ds)

            Return ds

        End Function

        ''' <summary>
        ''' 計算制御
        ''' </summary>
        ''' <param name="UserContext">
        ''' ユーザコンテキスト
        ''' </param>
        ''' <param name="ds">
        ''' データセット
        ''' </param>
        ''' <returns>
        ''' データセット
        ''' </returns>
        Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' 所得割額の計算
            Dim logicB07x01 As New HtsB07x01CalcLogic
            ' 所得割額のうち未徴収額の還付金の計算
            ds = logicB07x01.Calc1(UserContext, ds)
            ' 所得割額の計算
            ds = logicB07x01.Calc2(UserContext, ds)
            ' 所得割額のうち調定額のうち還付金相当額の計算
            ds = logicB07x01.Calc3(UserContext, ds)


            ' Calc runs several times in this sequence. Because it resets its totals on entry,
            ' repeated runs recompute those totals rather than add to them.
            ds = Calc(UserContext, ds)

            ' 所得割額のうち減免額の計算
            Dim logicB07x04 As New HtsB07x04CalcLogic
            ds = logicB07x04.Calc(UserContext, ds)

            ' 所得割額の計算
            ds = logicB07x01.Calc2(UserContext, ds)

            ' 所得控除額の計算
            Dim logicB04 As New HtsB04CalcLogic
            If NullReplace.NInt(ds.Tables("M_HtsBeppyoRelation").Rows(0)("ShotokuCalcStyleKbn")) = 0 Then
                ds = logicB04.Calc1Seishiki(UserContext, ds)
            Else
                ds = logicB04.Calc1Kani(UserContext, ds)
            End If

            ds = logicB04.Calc2(UserContext, ds)

            ' The income deduction selection runs again after Calc2, so its results reflect
            ' whatever Calc2 changed. The same ShotokuCalcStyleKbn rule picks the variant.
            If NullReplace.NInt(ds.Tables("M_HtsBeppyoRelation").Rows(0)("ShotokuCalcStyleKbn")) = 0 Then
                ds = logicB04.Calc1Seishiki(UserContext, ds)
            Else
                ds = logicB04.Calc1Kani(UserContext, ds)
            End If

            ' After the HtsB14x02 step, Calc and the HtsB07x04 and HtsB07x01 steps are repeated so
            ' their outputs use the refreshed values.
            Dim logicB14x02 As New HtsB14x02CalcLogic
            ds = logicB14x02.Calc(UserContext, ds)


            ds = Calc(UserContext, ds)


            ' 所得割額の計算
            ds = logicB07x01.Calc2(UserContext, ds)

            ' B_所得割（調整控除後の所得割額）から調定額の還付金を減じた額に対する減免額の計算
            ds = logicB07x04.Calc(UserContext, ds)

            ' 所得割額の計算
            ds = logicB07x01.Calc2(UserContext, ds)


            Return ds

        End Function

        ''' <summary>
        ''' 計算
        ''' </summary>
        ''' <param name="UserContext">ユーザーコンテキスト</param>
        ''' <param name="ds">データセット</param>
        ''' <returns>計算結果</returns>
        Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' Requires at least one row in M_HtsB07x03. M_HtsB07x01Meisai must have at least as
            ' many rows as M_HtsB07x03Meisai, because rows are matched by index.
            Dim dr1 As DataRow = ds.Tables("M_HtsB07x03").Rows(0)
            Dim dt As DataTable = ds.Tables("M_HtsB07x03Meisai")
            Dim dtMeisai As DataTable = ds.Tables("M_HtsB07x01Meisai")
            Dim i As Integer

            '前処理
            dr1("ChoseimaeKojoMisaiKessonGakuTotal") = 0D


            ' Copies the fiscal period dates row by row and sums each row's
            ' ChoseimaeKojoMisaiKessonGaku into the header total, which was zeroed just above.
            For i = 0 To dt.Rows.Count - 1

                '事業年度開始日付
                dt.Rows(i)("JigyoNendoDateFrom") = dtMeisai.Rows(i)("JigyoNendoDateFrom")
                '事業年度終了日付
                dt.Rows(i)("JigyoNendoDateTo") = dtMeisai.Rows(i)("JigyoNendoDateTo")

                '調製前控除額未控除額Total
                dr1("ChoseimaeKojoMisaiKessonGakuTotal") = NullReplace.NDec(dr1("ChoseimaeKojoMisaiKessonGakuTotal")) + NullReplace.NDec(dt.Rows(i)("ChoseimaeKojoMisaiKessonGaku"))
            Next


            ' SelectKbn "0" fills the Kosei fields and "1" fills the Saisei fields. Any other
            ' value leaves both groups untouched.
            Select Case NullReplace.NStr(dr1("SelectKbn"))
                Case "0"

                    '◆　申請課税標準額（更正前）に対する調整控除額
                    '◆　申請課税標準額（更正後）に対する調整控除額
                    '――――――――――――――――――――――――――――――――――――――――――
                    '　　控除限度額（更正前＋更正後）
                    '　―　調製前控除額に満たない額（更正前＋更正後）
                    If (NullReplace.NDec(dr1("KoseiShisanHyokaEkiGaku")) - NullReplace.NDec(dr1("KoseiShisanHyokaSonGaku"))) < 0 Then
                        ' The net valuation gain is floored at zero. A gain of 300 against a loss
                        ' of 500 gives 0, while 500 against 200 gives 300.
                        dr1("KoseiJunHyokaEkiGaku") = 0D
                    Else
                        dr1("KoseiJunHyokaEkiGaku") = NullReplace.NDec(dr1("KoseiShisanHyokaEkiGaku")) - NullReplace.NDec(dr1("KoseiShisanHyokaSonGaku"))

                    End If

                    ' (C) - (D) = (E)・・・申請課税標準額（更正後）に対する調整控除額
                    dr1("KoseiRiekiTotal") = NullReplace.NDec(dr1("KoseiSaimuMenjoGaku")) + NullReplace.NDec(dr1("KoseiShizaiTeikyoGaku")) + NullReplace.NDec(dr1("KoseiShizaiTeikyoOtherGaku")) + NullReplace.NDec(dr1("KoseiJunHyokaEkiGaku"))

                    ' (E) ≦ (F)
                    If NullReplace.NDec(dr1("KoseiRiekiTotal")) > NullReplace.NDec(dr1("KoseiKurikoshiKessonGaku")) Then

                        ' 調整後調整控除額
                        dr1("KoseiTokiKojoGaku") = NullReplace.NDec(dr1("KoseiKurikoshiKessonGaku"))

                    Else

                        ' KoseiTokiKojoGaku becomes the smaller of KoseiRiekiTotal and
                        ' KoseiKurikoshiKessonGaku. For example, 800 and 600 give 600.
                        dr1("KoseiTokiKojoGaku") = NullReplace.NDec(dr1("KoseiRiekiTotal"))

                    End If
                    ' The result can still be negative when the carried-forward amount is
                    ' negative, so it is floored at zero.
                    If NullReplace.NDec(dr1("KoseiTokiKojoGaku")) < 0 Then
                        dr1("KoseiTokiKojoGaku") = 0D


                    End If

                    ' 被控除額
                    dr1("KoseiKessonGaku") = NullReplace.NDec(dr1("ChoseimaeKojoMisaiKessonGakuTotal"))

                    '　(E)　-　　被控除額（調製前の（B)）の欠損金額に対する地方税法第312条第１項第３号イに規定する控除未済額）
                    dr1("KoseiSashihikiKessonGaku") = NullReplace.NDec(dr1("KoseiKurikoshiKessonGaku")) - NullReplace.NDec(dr1("KoseiKessonGaku"))

                    ' KoseiSashihikiKessonGaku is the carried-forward amount minus the summed
                    ' per-row balances, floored at zero. For example, 600 minus 400 gives 200.
                    If NullReplace.NDec(dr1("KoseiSashihikiKessonGaku")) < 0 Then
                        dr1("KoseiSashihikiKessonGaku") = 0D
                    End If

                    ' 除外を要する額
                    dr1("KoseiKessonJogaiGaku") = NullReplace.NDec(dr1("KoseiTokiKojoGaku")) - NullReplace.NDec(dr1("KoseiSashihikiKessonGaku"))


                    ' The amount to exclude is the deduction minus the remaining carried-forward
                    ' amount, floored at zero. Continuing the example, 600 minus 200 gives 400.
                    If NullReplace.NDec(dr1("KoseiKessonJogaiGaku")) < 0 Then
                        dr1("KoseiKessonJogaiGaku") = 0D

                    End If
                ' Unlike the "0" case, the valuation loss here is subtracted inside
                ' SaiseiRiekiTotal without a floor, so the total can go negative.
                Case "1"

                    '◆  生承継等に係る事業者の欠損金額の繰越控除後調整控除額
                    '――――――――――――――――――――――――――――――――――――――――――
                    '　　（Ｂ） + （Ｃ）+（Ｄ）＝ 過年度分からの繰越欠損金額に対する控除をする場合に使用する額＝（Ｇ）

                    dr1("SaiseiRiekiTotal") = NullReplace.NDec(dr1("SaiseiSaimuMenjoGaku")) + NullReplace.NDec(dr1("SaiseiShizaiTeikyoGaku")) + NullReplace.NDec(dr1("SaiseiShizaiTeikyoOtherGaku")) + NullReplace.NDec(dr1("SaiseiShisanHyokaEkiGaku")) - NullReplace.NDec(dr1("SaiseiShisanHyokaSonGaku"))

                    ' P1.P2・・・個人住民税の所得金額の計算の基礎となる金額を算定することとしている
                    If Not NullReplace.NBool(dr1("SaiseiShotokuSashihikiTotalKbn")) Then

                        ' When the flag is false, the income total is taken from
                        ' SashihikiTotalSogaku on row 0 of M_HtsB04. That table must therefore
                        ' already be filled. When the flag is true, the stored value is kept.
                        dr1("SaiseiShotokuSashihikiTotal") = NullReplace.NDec(ds.Tables("M_HtsB04").Rows(0)("SashihikiTotalSogaku"))
                    End If


                    ' (E) ≦ (F)
                    If NullReplace.NDec(dr1("SaiseiRiekiTotal")) > NullReplace.NDec(dr1("SaiseiKurikoshiKessonGaku")) Then

                        ' G ≦ (I)
                        If NullReplace.NDec(dr1("SaiseiKurikoshiKessonGaku")) > NullReplace.NDec(dr1("SaiseiShotokuSashihikiTotal")) Then

                            ' (I)
                            dr1("SaiseiTokiKojoGaku") = NullReplace.NDec(dr1("SaiseiShotokuSashihikiTotal"))
                        Else

                            ' 調整後調整控除額
                            dr1("SaiseiTokiKojoGaku") = NullReplace.NDec(dr1("SaiseiKurikoshiKessonGaku"))

                        End If

                    Else
                        ' (J) ≦ (I)
                        If NullReplace.NDec(dr1("SaiseiRiekiTotal")) > NullReplace.NDec(dr1("SaiseiShotokuSashihikiTotal")) Then

                            ' (I)
                            dr1("SaiseiTokiKojoGaku") = NullReplace.NDec(dr1("SaiseiShotokuSashihikiTotal"))
                        Else
                            ' 調整後調整控除額
                            dr1("SaiseiTokiKojoGaku") = NullReplace.NDec(dr1("SaiseiRiekiTotal"))

                        End If

                    End If

                    ' The branches above give the smallest of SaiseiRiekiTotal,
                    ' SaiseiKurikoshiKessonGaku and SaiseiShotokuSashihikiTotal. For example, 900,
                    ' 700 and 500 give 500. The result is then floored at zero.
                    If NullReplace.NDec(dr1("SaiseiTokiKojoGaku")) < 0 Then
                        dr1("SaiseiTokiKojoGaku") = 0


                    End If

                    ' 被控除額
                    dr1("SaiseiKessonGaku") = NullReplace.NDec(dr1("ChoseimaeKojoMisaiKessonGakuTotal"))

                    ' (G)　-　　被控除額（調製前の（B)）の欠損金額に対する地方税法第312条第１項第３号イに規定する控除未済額）
                    dr1("SaiseiSashihikiKessonGaku") = NullReplace.NDec(dr1("SaiseiKurikoshiKessonGaku")) - NullReplace.NDec(dr1("SaiseiKessonGaku"))


                    ' Same rule as the "0" case: the carried-forward amount minus the summed
                    ' per-row balances, floored at zero.
                    If NullReplace.NDec(dr1("SaiseiSashihikiKessonGaku")) < 0 Then
                        dr1("SaiseiSashihikiKessonGaku") = 0D
                    End If

                    ' 除外を要する額
                    dr1("SaiseiKessonJogaiGaku") = NullReplace.NDec(dr1("SaiseiTokiKojoGaku")) - NullReplace.NDec(dr1("SaiseiSashihikiKessonGaku"))
                    ' The exclusion amount equals SaiseiTokiKojoGaku minus
                    ' SaiseiSashihikiKessonGaku, and a negative result becomes zero.
                    If NullReplace.NDec(dr1("SaiseiKessonJogaiGaku")) < 0 Then
                        dr1("SaiseiKessonJogaiGaku") = 0D


                    End If

            End Select

            '　(G)  － (H) ＝ (G)　－　被控除額（調製前の（B)）の欠損金額に対する地方税法第312条第１項第３号イに規定する控除未済額）
            '　　　　　　　　 ↓
            '　　　（　　(M)　＝　(G)　－　(L)　≧　０のときは、各人ごとに、申告があった前年の調整控除前の額（B)を超えない範囲内において、(M)を順次配分する）。
            '　　　（　（L）　　（B）調製前の各人ごとに算定した調整控除額と同額　　）

            Dim KessonJogaiGakuTotal As Decimal = 0

            ' Both header totals are reset here, so reruns from CalcBeppyo do not add to totals
            ' left by an earlier call.
            dr1("KessonJogaiGakuTotal") = 0D
            dr1("SashihikiKojoMisaiKessonGakuTotal") = 0D


            ' Each row takes the smaller of its own balance and what remains of the header
            ' exclusion amount, in row order. With an exclusion of 400 and rows of 300, 250 and
            ' 100, the rows get 300, 100 and 0.
            For i = 0 To dt.Rows.Count - 1

                ' When SelectKbn is neither "0" nor "1", no KessonJogaiGaku is written here. The
                ' rows keep their existing values, which are still added up below.
                Select Case NullReplace.NStr(dr1("SelectKbn"))
                    Case "0"
                        ' The remaining amount is the header exclusion minus what earlier rows
                        ' took. Once it is used up, the remaining rows receive 0.
                        If NullReplace.NDec(dt.Rows(i)("ChoseimaeKojoMisaiKessonGaku")) > NullReplace.NDec(dr1("KoseiKessonJogaiGaku")) - KessonJogaiGakuTotal Then
                            dt.Rows(i)("KessonJogaiGaku") = NullReplace.NDec(dr1("KoseiKessonJogaiGaku")) - KessonJogaiGakuTotal
                        Else
                            dt.Rows(i)("KessonJogaiGaku") = NullReplace.NDec(dt.Rows(i)("ChoseimaeKojoMisaiKessonGaku"))
                        End If
                    Case "1"

                        If NullReplace.NDec(dt.Rows(i)("ChoseimaeKojoMisaiKessonGaku")) > NullReplace.NDec(dr1("SaiseiKessonJogaiGaku")) - KessonJogaiGakuTotal Then
                            dt.Rows(i)("KessonJogaiGaku") = NullReplace.NDec(dr1("SaiseiKessonJogaiGaku")) - KessonJogaiGakuTotal
                        Else
                            dt.Rows(i)("KessonJogaiGaku") = NullReplace.NDec(dt.Rows(i)("ChoseimaeKojoMisaiKessonGaku"))
                        End If
                End Select


                ' This local running total drives the remaining amount for the next row. It is
                ' kept apart from the header total so the comparison does not read from the
                ' DataRow.
                KessonJogaiGakuTotal += NullReplace.NDec(dt.Rows(i)("KessonJogaiGaku"))
                ' Each row's balance after exclusion is its original balance minus its allocation.
                ' For the 300, 250 and 100 example this gives 0, 150 and 100.
                dt.Rows(i)("SashihikiKojoMisaiKessonGaku") = NullReplace.NDec(dt.Rows(i)("ChoseimaeKojoMisaiKessonGaku")) - NullReplace.NDec(dt.Rows(i)("KessonJogaiGaku"))

                dr1("KessonJogaiGakuTotal") = NullReplace.NDec(dr1("KessonJogaiGakuTotal")) + NullReplace.NDec(dt.Rows(i)("KessonJogaiGaku"))
                ' At the end, the two header totals add back up to
                ' ChoseimaeKojoMisaiKessonGakuTotal, because every row is split into its excluded
                ' part and its remaining part.
                dr1("SashihikiKojoMisaiKessonGakuTotal") = NullReplace.NDec(dr1("SashihikiKojoMisaiKessonGakuTotal")) + NullReplace.NDec(dt.Rows(i)("SashihikiKojoMisaiKessonGaku"))
            Next


            ' The tables are changed in place, and the same DataSet is returned so callers can
            ' chain the steps.
            Return ds


        End Function


    End Class
End Namespace
