' Fills in the calculated fields of the 別表６（２４）付表１ rows in a DataSet. Calc reads the first row of
' several tables and works out three things: employee salary amounts, comparison salary and
' education training costs scaled by a month ratio, and, for small and medium enterprises,
' carryforward and deductible amounts for each detail row. For other companies it clears those
' detail and total fields instead. CalcControl and CalcBeppyo run HtsB06x07CalcLogic.Calc, then
' Calc, then HtsB06x24CalcLogic.Calc, then Calc again. The DataSet passed along that chain is the
' only shared state.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.DataAccess
Namespace Pap05.Hts.BusinessLogic2025
''' <summary>
''' The class has no fields, so every input and result lives in the DataSet rows that Calc reads and
''' writes.
''' </summary>
Public Class HtsB06x24f1CalcLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' 別表６（２４）付表１の計算を実行する。
    ''' </summary>
    ''' <param name="UserContext">ユーザー情報</param>
    ''' <param name="ds">計算対象のDataSet</param>
    '''<completionlist cref="UserContextData"/>
    ''' <returns>計算を実行したDataSet</returns>
    Public Function CalcControl(ByVal UserContext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet

        ' Calc runs once after each of the other two calculations. The second run reads the
        ' M_HtsB06x24 values it depends on (ZenkiKurikoshiZeigakukojoKanoGaku,
        ' Dai3TekiyoZeigakuKojoGendoGaku2, HojinTokizeiKojoKanogakuResult) as they stand after
        ' HtsB06x24CalcLogic.Calc.
        Dim cB06x07 As New HtsB06x07CalcLogic
        ds = cB06x07.Calc(UserContext, ds)
        ds = Me.Calc(UserContext, ds)

        Dim cB06x24 As New HtsB06x24CalcLogic
        ds = cB06x24.Calc(UserContext, ds)
        ds = Me.Calc(UserContext, ds)

        Return ds
    End Function

    ''' <summary>
    ''' 別表から別表６（２４）付表１の計算を実行する。
    ''' </summary>
    ''' <param name="UserContext">ユーザー情報</param>
    ''' <param name="ds">計算対象のDataSet</param>
    '''<completionlist cref="UserContextData"/>
    ''' <returns>計算を実行したDataSet</returns>
    Public Function CalcBeppyo(ByVal UserContext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet

        ' Runs the same four-step sequence as CalcControl, so the two entry points give the same
        ' results only while their steps stay identical.
        Dim cB06x07 As New HtsB06x07CalcLogic
        ds = cB06x07.Calc(UserContext, ds)
        ds = Me.Calc(UserContext, ds)

        Dim cB06x24 As New HtsB06x24CalcLogic
        ds = cB06x24.Calc(UserContext, ds)
        ds = Me.Calc(UserContext, ds)

        Return ds
    End Function

#Region " 計算処理 "
    ''' <summary>
    ''' 計算処理
    ''' </summary>
    ''' <param name="UserContext">ユーザー情報</param>
    ''' <param name="ds">計算対象のDataSet</param>
    '''<completionlist cref="UserContextData"/>
    ''' <returns>計算を実行したDataSet</returns>
    Public Function Calc(ByVal UserContext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet

        ''別表６（２４）付表１
        Dim dRowHtsB06x24f1 As DataRow = ds.Tables("M_HtsB06x24f1").Rows(0)

        ''特別控除額の明細
        Dim dRowHtsTokubetsuKojoMeisai As DataRow = ds.Tables("M_HtsTokubetsuKojoMeisai").Rows(0)

        ''控除超過額の明細
        Dim dRowHtsChokaKoseigakuMeisai As DataRow = ds.Tables("M_HtsChokaKoseigakuMeisai").Rows(0)

        ''別表６（２４）
        Dim dRowHtsB06x24 As DataRow = ds.Tables("M_HtsB06x24").Rows(0)

        ' Every month-ratio scaling below uses this value as its numerator.
        Dim JigyoNendoTsukiRoundUp As Decimal = NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp"))

        ' Domestic salary minus ShiharaiGaku plus the employment subsidy, floored at zero. For
        ' example, 10,000,000 − 2,000,000 + 500,000 = 8,500,000. If ShiharaiGaku exceeds the rest,
        ' the result is 0.
        dRowHtsB06x24f1("KoyoshaKoyoshaKyuyoGaku") = NDec(dRowHtsB06x24f1("KoyoshaKokunaiKyuyoShiharaiGaku")) - NDec(dRowHtsB06x24f1("KoyoshaShiharaiGaku")) + NDec(dRowHtsB06x24f1("KoyoshaKoyoAnteiJoseikinGaku"))
        If NDec(dRowHtsB06x24f1("KoyoshaKoyoshaKyuyoGaku")) < 0 Then
            dRowHtsB06x24f1("KoyoshaKoyoshaKyuyoGaku") = 0D
        End If
        ' Same difference without the subsidy term, also floored at zero.
        dRowHtsB06x24f1("KoyoshaChoseiKoyoshaKyuyoGaku") = NDec(dRowHtsB06x24f1("KoyoshaKokunaiKyuyoShiharaiGaku")) - NDec(dRowHtsB06x24f1("KoyoshaShiharaiGaku"))
        If NDec(dRowHtsB06x24f1("KoyoshaChoseiKoyoshaKyuyoGaku")) < 0 Then
            dRowHtsB06x24f1("KoyoshaChoseiKoyoshaKyuyoGaku") = 0D
        End If


        ' The result is computed only when the flag is False. When it is True, the stored
        ' HikakuKoyoshaCalcKyuyoGaku is kept as entered, and the zero floor below is skipped too.
        If NBool(dRowHtsB06x24f1("HikakuKoyoshaCalcKyuyoGakuKbn")) = False Then

            If (NDec(dRowHtsB06x24f1("HikakuKoyoshaZenJigyoTsuki")) = 0) Then
                'ゼロ除算は行わない
                dRowHtsB06x24f1("HikakuKoyoshaCalcKyuyoGaku") = 0D
            Else

                ' Each amount is the sum of its base field and its Soto field. The net (salary −
                ' paid + subsidy) is scaled by current months over HikakuKoyoshaZenJigyoTsuki and
                ' passed to RoundDown with 0 digits. For example, a net of 900,000 with 12 and 9
                ' months gives 900,000 × 12/9 = 1,200,000.
                dRowHtsB06x24f1("HikakuKoyoshaCalcKyuyoGaku") = RoundDown(((NDec(dRowHtsB06x24f1("HikakuKoyoshaKokunaiKyuyoShiharaiGaku")) + _
                            NDec(dRowHtsB06x24f1("HikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto"))) _
                             - (NDec(dRowHtsB06x24f1("HikakuKoyoshaShiharaiGaku")) + NDec(dRowHtsB06x24f1("HikakuKoyoshaShiharaiGakuSoto"))) + _
                             (NDec(dRowHtsB06x24f1("HikakuKoyoshaKoyoJoseiGaku")) + NDec(dRowHtsB06x24f1("HikakuKoyoshaKoyoJoseiGakuSoto"))) _
                            ) * _
                            (JigyoNendoTsukiRoundUp _
                            / NDec(dRowHtsB06x24f1("HikakuKoyoshaZenJigyoTsuki"))), 0)

            End If

            If NDec(dRowHtsB06x24f1("HikakuKoyoshaCalcKyuyoGaku")) < 0 Then
                dRowHtsB06x24f1("HikakuKoyoshaCalcKyuyoGaku") = 0D
            End If
        End If


        ' Has its own override flag and matches the calculation above, except that it leaves out
        ' both subsidy terms. It shares the zero-month guard and the zero floor.
        If NBool(dRowHtsB06x24f1("HikakuKoyoshaCalcChoseiKyuyoGakuKbn")) = False Then

            If (NDec(dRowHtsB06x24f1("HikakuKoyoshaZenJigyoTsuki")) = 0) Then
                'ゼロ除算は行わない
                dRowHtsB06x24f1("HikakuKoyoshaCalcChoseiKyuyoGaku") = 0D
            Else

                dRowHtsB06x24f1("HikakuKoyoshaCalcChoseiKyuyoGaku") = RoundDown(((NDec(dRowHtsB06x24f1("HikakuKoyoshaKokunaiKyuyoShiharaiGaku")) + _
                            NDec(dRowHtsB06x24f1("HikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto"))) _
                             - (NDec(dRowHtsB06x24f1("HikakuKoyoshaShiharaiGaku")) + NDec(dRowHtsB06x24f1("HikakuKoyoshaShiharaiGakuSoto"))) _
                            ) * _
                            (JigyoNendoTsukiRoundUp _
                            / NDec(dRowHtsB06x24f1("HikakuKoyoshaZenJigyoTsuki"))), 0)

            End If

            If NDec(dRowHtsB06x24f1("HikakuKoyoshaCalcChoseiKyuyoGaku")) < 0 Then
                dRowHtsB06x24f1("HikakuKoyoshaCalcChoseiKyuyoGaku") = 0D
            End If
        End If
        ''教育訓練費の計算
        Dim KyoikuKunrenhiCnt As Integer = 0 '事業年度が入っている件数

        ''教育訓練費
        Dim TotalKyoikuKunrenhi As Decimal = 0
        ' Handles two comparison periods, suffixed 1 and 2. Each period's training cost is scaled
        ' by current months over that period's months, or set to 0 when its month count is 0.
        ' Separately, a period counts toward the average only when both its From and To dates are
        ' non-null, regardless of its month count.
        For count As Integer = 1 To 2
            If (NDec(dRowHtsB06x24f1(String.Format("HikakuKyoikuJigyoTsukisu{0}", count))) = 0) Then
                dRowHtsB06x24f1(String.Format("HikakuKyoikuKaiteiKyoikuKunrenhi{0}", count)) = 0D
            Else
                dRowHtsB06x24f1(String.Format("HikakuKyoikuKaiteiKyoikuKunrenhi{0}", count)) = RoundDown(NDec(dRowHtsB06x24f1(String.Format("HikakuKyoikuKyoikuKunrenhi{0}", count))) * (JigyoNendoTsukiRoundUp / NDec(dRowHtsB06x24f1(String.Format("HikakuKyoikuJigyoTsukisu{0}", count)))), 0)
            End If
            ''比較教育訓練費の改定教育訓練費の合計
            TotalKyoikuKunrenhi += NDec(dRowHtsB06x24f1(String.Format("HikakuKyoikuKaiteiKyoikuKunrenhi{0}", count)))

            ''比較教育訓練費の事業年度が入っている件数を加算
            If (dRowHtsB06x24f1(String.Format("HikakuKyoikuJigyoNendoFrom{0}", count)) IsNot DBNull.Value AndAlso dRowHtsB06x24f1(String.Format("HikakuKyoikuJigyoNendoTo{0}", count)) IsNot DBNull.Value) Then
                KyoikuKunrenhiCnt += 1
            End If
        Next

        ''比較教育訓練費の計
        dRowHtsB06x24f1("HikakuKyoikuKaiteiKyoikuKunrenhiTotal") = TotalKyoikuKunrenhi
        ' Averages the scaled total over the dated periods, or gives 0 when none are dated. For
        ' example, with 1,000,000 and 0 and both periods dated, the average is 500,000. With only
        ' period 1 dated, it is 1,000,000.
        If KyoikuKunrenhiCnt = 0 Then
            dRowHtsB06x24f1("HikakuKyoikuKunrenhi") = 0D
        Else
            dRowHtsB06x24f1("HikakuKyoikuKunrenhi") = RoundDown(NDec(dRowHtsB06x24f1("HikakuKyoikuKaiteiKyoikuKunrenhiTotal")) / KyoikuKunrenhiCnt, 0)
        End If


        ' Subtotal_TokiKojoKanoGaku also serves inside the loop as the part of the deduction cap
        ' already used. Rows are therefore handled in DataTable order, and that order changes each
        ' row's result.
        Dim Subtotal_ZenkiKurikoshiGaku As Decimal = 0
        Dim Subtotal_TokiKojoKanoGaku As Decimal = 0
        Dim Subtotal_YokukiKurikoshiGaku As Decimal = 0
        ' The ChushoKigyoKbn flag from the first M_CmmKomonsakiInfo row chooses between computing
        ' the detail rows and clearing them.
        If NBool(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("ChushoKigyoKbn")) Then
            '中小企業者の場合
            '前期
            For Each dRowHtsB06x24f1Meisai As DataRow In ds.Tables("M_HtsB06x24f1Meisai").Rows
                '控除可能額を自動計算する場合
                If Not NBool(dRowHtsB06x24f1Meisai("KojoKanoGakuKbn")) Then

                    ' The row with MeisaiID 0 takes the smaller of its carryforward and the full
                    ' cap. Every other row takes the smaller of its carryforward and the cap minus
                    ' the deductible amounts of earlier rows. That sum also includes rows whose
                    ' KojoKanoGaku was entered by hand. For example, with a cap of 1,000, a first
                    ' row carrying 600 gets 600, and a next row carrying 700 gets min(700, 400) =
                    ' 400.
                    If NInt(dRowHtsB06x24f1Meisai("MeisaiID")) = 0 Then
                        '【控除可能額】＝前期繰越額と控除可能額の上限のうち少ない金額
                        dRowHtsB06x24f1Meisai("KojoKanoGaku") = System.Math.Min(
                            NDec(dRowHtsB06x24f1Meisai("ZenkiKurikoshiGaku")),
                            NDec(dRowHtsB06x24("ZenkiKurikoshiZeigakukojoKanoGaku"))
                            )
                    Else
                        '【控除可能額】＝前期繰越額と控除可能額の上限の残額のうち少ない金額
                        dRowHtsB06x24f1Meisai("KojoKanoGaku") = System.Math.Min(
                            NDec(dRowHtsB06x24f1Meisai("ZenkiKurikoshiGaku")),
                            NDec(dRowHtsB06x24("ZenkiKurikoshiZeigakukojoKanoGaku")) - Subtotal_TokiKojoKanoGaku
                            )
                    End If
                    ' The remaining cap goes negative once earlier rows, for example ones entered
                    ' by hand, exceed it. The result is floored at zero here.
                    If NDec(dRowHtsB06x24f1Meisai("KojoKanoGaku")) < 0 Then
                        dRowHtsB06x24f1Meisai("KojoKanoGaku") = 0D
                    End If

                End If

                ' For MeisaiID n ≥ 1, the value is copied from KyuyoUpKojoChokaKoseigaku{n+1} of
                ' the excess-amount row. For example, MeisaiID 2 reads KyuyoUpKojoChokaKoseigaku3.
                If NInt(dRowHtsB06x24f1Meisai("MeisaiID")) = 0 Then
                    dRowHtsB06x24f1Meisai("YokukiKurikoshiGakuSoto") = 0D
                Else
                    dRowHtsB06x24f1Meisai("YokukiKurikoshiGakuSoto") = NDec(dRowHtsChokaKoseigakuMeisai(String.Format("KyuyoUpKojoChokaKoseigaku{0}", NStr(NInt(dRowHtsB06x24f1Meisai("MeisaiID")) + 1))))

                End If

                ''【翌期繰越額】＝（前期繰越額）－（控除可能額）
                If NInt(dRowHtsB06x24f1Meisai("MeisaiID")) = 0 Then
                    ' The MeisaiID 0 row carries nothing forward. Other rows carry their previous
                    ' carryforward minus the deductible amount, floored at zero below.
                    dRowHtsB06x24f1Meisai("YokukiKurikoshiGaku") = 0D
                Else
                    dRowHtsB06x24f1Meisai("YokukiKurikoshiGaku") = NDec(dRowHtsB06x24f1Meisai("ZenkiKurikoshiGaku")) - NDec(dRowHtsB06x24f1Meisai("KojoKanoGaku"))
                End If
                If NDec(dRowHtsB06x24f1Meisai("YokukiKurikoshiGaku")) < 0 Then
                    dRowHtsB06x24f1Meisai("YokukiKurikoshiGaku") = 0D
                End If

                ''【小計 控除可能額】
                Subtotal_TokiKojoKanoGaku += NDec(dRowHtsB06x24f1Meisai("KojoKanoGaku"))
                ''【小計 前期繰越額】
                Subtotal_ZenkiKurikoshiGaku += NDec(dRowHtsB06x24f1Meisai("ZenkiKurikoshiGaku"))
                ''【小計 翌期繰越額】
                Subtotal_YokukiKurikoshiGaku += NDec(dRowHtsB06x24f1Meisai("YokukiKurikoshiGakuSoto")) + NDec(dRowHtsB06x24f1Meisai("YokukiKurikoshiGaku"))

            Next
            ' The deductible subtotal is set to the cap from M_HtsB06x24, not to the loop's
            ' running sum, which serves only to track the remaining cap.
            dRowHtsB06x24f1("SubtotalZenkiKurikoshiGaku") = Subtotal_ZenkiKurikoshiGaku
            dRowHtsB06x24f1("SubtotalTokiKojoKanoGaku") = NDec(dRowHtsB06x24("ZenkiKurikoshiZeigakukojoKanoGaku"))

            dRowHtsB06x24f1("SubtotalYokukiKurikoshiGaku") = Subtotal_YokukiKurikoshiGaku

            '当期
            ''【当期 前期繰越額】
            dRowHtsB06x24f1("TokiZenkiKurikoshiGaku") = NDec(dRowHtsB06x24("Dai3TekiyoZeigakuKojoGendoGaku2"))
            ''【当期 控除可能額】
            dRowHtsB06x24f1("TokiTokiKojoKanoGaku") = NDec(dRowHtsB06x24("HojinTokizeiKojoKanogakuResult"))
            ' The current-period Soto amount comes from the special deduction detail row. The
            ' current carryforward and deductible amounts above come from M_HtsB06x24.
            dRowHtsB06x24f1("TokiYokukiKurikoshiGakuSoto") = NDec(dRowHtsTokubetsuKojoMeisai("KyuyoChokaKoseigakuToki"))
            ''【当期 翌期繰越額】
            dRowHtsB06x24f1("TokiYokukiKurikoshiGaku") = NDec(dRowHtsB06x24f1("TokiZenkiKurikoshiGaku")) - NDec(dRowHtsB06x24f1("TokiTokiKojoKanoGaku"))
            ' The current carryforward is floored at zero. The grand total then adds the detail
            ' subtotal and both current-period carryforward figures.
            If NDec(dRowHtsB06x24f1("TokiYokukiKurikoshiGaku")) < 0 Then
                dRowHtsB06x24f1("TokiYokukiKurikoshiGaku") = 0D
            End If

            ''【合計 翌期繰越額】
            dRowHtsB06x24f1("TotalYokukiKurikoshiGaku") = NDec(dRowHtsB06x24f1("SubtotalYokukiKurikoshiGaku")) + NDec(dRowHtsB06x24f1("TokiYokukiKurikoshiGaku")) + NDec(dRowHtsB06x24f1("TokiYokukiKurikoshiGakuSoto"))

        Else

            ''中小企業者以外の場合はクリアする
            For Each dRowHtsB06x24f1Meisai As DataRow In ds.Tables("M_HtsB06x24f1Meisai").Rows

                ' Every detail row is kept but blanked: dates become DBNull and amounts become 0.
                ' The subtotals and totals below are zeroed the same way.
                dRowHtsB06x24f1Meisai("JigyoNendoFrom") = DBNull.Value
                dRowHtsB06x24f1Meisai("JigyoNendoTo") = DBNull.Value
                dRowHtsB06x24f1Meisai("ZenkiKurikoshiGaku") = 0D
                dRowHtsB06x24f1Meisai("KojoKanoGaku") = 0D
                dRowHtsB06x24f1Meisai("YokukiKurikoshiGakuSoto") = 0D
                dRowHtsB06x24f1Meisai("YokukiKurikoshiGaku") = 0D
            Next

            ''【小計 前期繰越額】
            dRowHtsB06x24f1("SubtotalZenkiKurikoshiGaku") = 0D
            ''【小計 控除可能額】
            dRowHtsB06x24f1("SubtotalTokiKojoKanoGaku") = 0D
            ''【小計 翌期繰越額】
            dRowHtsB06x24f1("SubtotalYokukiKurikoshiGaku") = 0D

            ''【当期 前期繰越額】
            dRowHtsB06x24f1("TokiZenkiKurikoshiGaku") = 0D
            ''【当期 控除可能額】
            dRowHtsB06x24f1("TokiTokiKojoKanoGaku") = 0D
            dRowHtsB06x24f1("TokiYokukiKurikoshiGakuSoto") = 0D
            ''【当期 翌期繰越額】
            dRowHtsB06x24f1("TokiYokukiKurikoshiGaku") = 0D

            ''【合計 翌期繰越額】
            dRowHtsB06x24f1("TotalYokukiKurikoshiGaku") = 0D
        End If

        ' Returns the DataSet it was given after changing its rows in place. The callers reassign
        ' ds to keep the chain uniform.
        Return ds
    End Function
#End Region

End Class
End Namespace
