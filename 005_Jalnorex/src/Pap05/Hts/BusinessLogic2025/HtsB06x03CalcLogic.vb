' Computes, in place on the passed DataSet, the limit, surplus and carry-forward amounts held in
' the single row of M_HtsB06x03 and in its detail rows in M_HtsB06x03Meisai. Inputs come from the
' first row of M_HtsB06x02, M_HtsC07x02, M_HtsB06x03fx01 and M_HtsB06x02x02. CalcControl and
' CalcBeppyo both delegate to Calc, which runs in a fixed order: header limits and rates, then
' layered surpluses, then clearing of the derived detail columns, then a per-row loop that draws
' down running balances through CalcTokiShiyogaku, then column sums written back to the header,
' and finally the Toki* summary columns. Each step reads values written by earlier steps, so
' reordering the steps changes the results.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.BusinessLogic2025


    ''' <summary>税額計算ロジック</summary>
    <ClassVersion("11.4.2")>
    Public Class HtsB06x03CalcLogic
        Inherits BusinessLogicBase


        ''' <summary>制御の計算金額計算処理</summary>
        ''' <param name="userContext">ユーザーコンテキスト</param>
        ''' <param name="ds">計算元データセット</param>
        ''' <returns>DataSet</returns>
        Public Function CalcControl(userContext As UserContextData, ds As DataSet) As DataSet
            ' Calc edits the tables of ds directly and returns the same instance, so callers see
            ' the changes whether or not they use the return value.
            ds = Calc(userContext, ds)
            Return ds
        End Function

        ''' <summary>計算金額計算処理(B06x03)</summary>
        ''' <param name="userContext">ユーザーコンテキスト</param>
        ''' <param name="ds">計算元データセット</param>
        ''' <returns>DataSet</returns>
        Public Function CalcBeppyo(userContext As UserContextData, ds As DataSet) As DataSet
            ' Runs the same calculation as CalcControl; the two entry points give identical
            ' results.
            ds = Calc(userContext, ds)
            Return ds
        End Function
        ''' <summary>計算金額計算処理</summary>
        ''' <param name="userContext">ユーザーコンテキスト</param>
        ''' <param name="ds">計算元データセット</param>
        ''' <returns>DataSet</returns>
        Public Function Calc(userContext As UserContextData, ds As DataSet) As DataSet
            Dim dr As DataRow
            ' Only row 0 is used. The table must exist and have at least one row, or the indexer
            ' throws; the same holds for row 0 of each other table read below.
            dr = ds.Tables("M_HtsB06x03").Rows(0)

            ' When the Kbn flag is false, the limit is copied from M_HtsB06x02; when it is true,
            ' the value already in the row is kept and M_HtsB06x02 is not read.
            If (Not (NullReplace.NBool(dr("KojoGendogakuHojinzeiKbn")))) Then
                dr("KojoGendogakuHojinzei") = NullReplace.NDec(ds.Tables("M_HtsB06x02").Rows(0)("HojinzeiKojoGendogaku"))
            End If

            If (Not (NullReplace.NBool(dr("KojoGendogakuChihoHojinzeiKbn")))) Then
                dr("KojoGendogakuChihoHojinzei") = NullReplace.NDec(ds.Tables("M_HtsB06x02").Rows(0)("ChihoChihoHojinzeiKojoGendogaku"))
            End If
            ' The rate is rewritten on every call from FromJigyoNendo compared with a fixed cutoff
            ' date, even when KojoGendogakuDofukenZeiKbn keeps the amount below. It is a
            ' percentage, since the next step divides it by 100.
            If (DateValue("2019/10/01") <= userContext.Komonsaki.FromJigyoNendo) Then
                dr("KojoGendogakuDofukenZeiritsu") = 1D
            Else
                dr("KojoGendogakuDofukenZeiritsu") = 3.2D
            End If
            If (Not (NullReplace.NBool(dr("KojoGendogakuDofukenZeiKbn")))) Then
                If (Not (NullReplace.NBool(ds.Tables("M_HtsC07x02").Rows(0)("SeireiDofukenTekiyoUmu")))) Then
                    ' Example: KojoGendogakuHojinzei 1,234,567 at rate 3.2 gives 39,506.144, which
                    ' RoundDown to 0 places turns into 39,506.
                    dr("KojoGendogakuDofukenZei") = Framework.Library.Math.RoundDown(NullReplace.NDec(dr("KojoGendogakuHojinzei")) * (NullReplace.NDec(dr("KojoGendogakuDofukenZeiritsu")) / 100), 0)
                Else
                    ' When the SeireiDofukenTekiyoUmu flag is set, the total from M_HtsB06x03fx01
                    ' replaces the rate-based amount.
                    dr("KojoGendogakuDofukenZei") = NullReplace.NDec(ds.Tables("M_HtsB06x03fx01").Rows(0)("TotalDofukenZei"))

                End If
            End If
            If (DateValue("2019/10/01") <= userContext.Komonsaki.FromJigyoNendo) Then
                dr("KojoGendogakuShichosonZeiritsu") = 6D
            Else
                dr("KojoGendogakuShichosonZeiritsu") = 9.7D
            End If
            If (Not (NullReplace.NBool(dr("KojoGendogakuShichosonZeiKbn")))) Then
                If (Not (NullReplace.NBool(ds.Tables("M_HtsC07x02").Rows(0)("SeireiShichosonTekiyoUmu")))) Then
                    ' Same rule as the Dofuken amount: KojoGendogakuHojinzei times the Shichoson
                    ' rate, rounded down to whole units, unless the flag selects the
                    ' M_HtsB06x03fx01 total.
                    dr("KojoGendogakuShichosonZei") = Framework.Library.Math.RoundDown(NullReplace.NDec(dr("KojoGendogakuHojinzei")) * (NullReplace.NDec(dr("KojoGendogakuShichosonZeiritsu")) / 100), 0)
                Else
                    dr("KojoGendogakuShichosonZei") = NullReplace.NDec(ds.Tables("M_HtsB06x03fx01").Rows(0)("TotalShichosonZei"))
                End If

            End If

            ' Written after both tax limits so the total reflects the values just computed; the
            ' surplus and over steps below depend on it.
            dr("KojoGendogakuTotal") = NullReplace.NDec(dr("KojoGendogakuHojinzei")) + NullReplace.NDec(dr("KojoGendogakuChihoHojinzei")) + NullReplace.NDec(dr("KojoGendogakuDofukenZei")) + NullReplace.NDec(dr("KojoGendogakuShichosonZei"))
            dr("KojoForeignHojinZeigaku") = NullReplace.NDec(ds.Tables("M_HtsB06x02x02").Rows(0)("TokiKojoForeignHojinZeigakuCalc"))

            ' Surpluses are layered. The foreign amount is absorbed first by Hojinzei, then by the
            ' cumulative sum through Dofuken, then by the full total. Example: Hojinzei 100, Chiho
            ' 10, Dofuken 1, Shichoson 6, foreign 105 gives Kokuzei 0, Dofuken min(6, 1) = 1,
            ' Shichoson min(12, 6) = 6, KojoYoyuGaku 7.
            dr("KojoYoyuGakuKokuzei") = NullReplace.NDec(dr("KojoGendogakuHojinzei")) - NullReplace.NDec(dr("KojoForeignHojinZeigaku"))
            If (0 > NullReplace.NDec(dr("KojoYoyuGakuKokuzei"))) Then
                dr("KojoYoyuGakuKokuzei") = 0D
            End If

            Dim DofukenYoyugaku As Decimal = 0
            ' Includes KojoGendogakuChihoHojinzei, so the Chiho limit adds to the Dofuken layer
            ' even though it has no surplus column of its own.
            DofukenYoyugaku = NullReplace.NDec(dr("KojoGendogakuHojinzei")) + NullReplace.NDec(dr("KojoGendogakuChihoHojinzei")) + NullReplace.NDec(dr("KojoGendogakuDofukenZei")) - NullReplace.NDec(dr("KojoForeignHojinZeigaku"))
            If (0 > DofukenYoyugaku) Then
                DofukenYoyugaku = 0
            End If

            If (DofukenYoyugaku <= NullReplace.NDec(dr("KojoGendogakuDofukenZei"))) Then
                dr("KojoYoyuGakuDofukenZei") = DofukenYoyugaku
            Else
                dr("KojoYoyuGakuDofukenZei") = NullReplace.NDec(dr("KojoGendogakuDofukenZei"))
            End If
            Dim ShichosonYoyugaku As Decimal = 0

            ' Uses the full total, so every limit counts before the cap by the Shichoson limit is
            ' applied.
            ShichosonYoyugaku = NullReplace.NDec(dr("KojoGendogakuTotal")) - NullReplace.NDec(dr("KojoForeignHojinZeigaku"))
            If (0 > ShichosonYoyugaku) Then
                ShichosonYoyugaku = 0
            End If
            If (ShichosonYoyugaku <= NullReplace.NDec(dr("KojoGendogakuShichosonZei"))) Then
                dr("KojoYoyuGakuShichosonZei") = ShichosonYoyugaku
            Else
                dr("KojoYoyuGakuShichosonZei") = NullReplace.NDec(dr("KojoGendogakuShichosonZei"))
            End If
            dr("KojoYoyuGaku") = NullReplace.NDec(dr("KojoYoyuGakuKokuzei")) + NullReplace.NDec(dr("KojoYoyuGakuDofukenZei")) + NullReplace.NDec(dr("KojoYoyuGakuShichosonZei"))
            ' Positive only when the foreign amount exceeds the total. With non-negative limits,
            ' every surplus layer is then 0, so KojoYoyuGaku is 0 whenever KojoGendogakuOver is
            ' positive.
            dr("KojoGendogakuOver") = NullReplace.NDec(dr("KojoForeignHojinZeigaku")) - NullReplace.NDec(dr("KojoGendogakuTotal"))
            If (0 > NullReplace.NDec(dr("KojoGendogakuOver"))) Then
                dr("KojoGendogakuOver") = 0D
            End If

            ' Resets every derived detail column to DBNull before recalculating. Cells the loop
            ' does not write, such as the carry-forward columns of rows with MeisaiID of 0 or
            ' less, then stay null instead of keeping values from an earlier run.
            For Each drM As DataRow In ds.Tables("M_HtsB06x03Meisai").Rows
                drM("KokuzeiYoyugakuTokiShiyogaku") = DBNull.Value
                drM("KokuzeiYoyugakuYokukiKurikoshigaku") = DBNull.Value
                drM("DofukenYoyugakuTokiShiyogaku") = DBNull.Value
                drM("DofukenYoyugakuYokukiKurikoshigaku") = DBNull.Value
                drM("ShichosonYoyugakuTokiShiyogaku") = DBNull.Value
                drM("ShichosonYoyugakuYokukiKurikoshigaku") = DBNull.Value
                drM("KojoGendogakuOverTokiShiyogakuSoto") = DBNull.Value
                drM("KojoGendogakuOverTokiShiyogaku") = DBNull.Value
                drM("KojoGendogakuOverYokukiKurikoshigaku") = DBNull.Value

            Next


            ' CalcZenkiKGO starts at KojoGendogakuOver and is reduced by each prior-period carry
            ' across all three columns in row order. GengakuForeignHojinZeigakuCalc and
            ' TotalSubYoyugakuTokiShiyogaku are separate running balances for the over section.
            ' CalcFlg marks the first row where the Gengaku balance turns negative.
            Dim CalcZenkiKGO As Decimal = NullReplace.NDec(dr("KojoGendogakuOver"))
            Dim GengakuForeignHojinZeigakuCalc As Decimal = NullReplace.NDec(ds.Tables("M_HtsB06x02x02").Rows(0)("GengakuForeignHojinZeigakuCalc"))
            Dim TotalSubYoyugakuTokiShiyogaku As Decimal = NullReplace.NDec(dr("KojoYoyuGaku"))
            Dim CalcFlg = False
            For Each drM As DataRow In ds.Tables("M_HtsB06x03Meisai").Rows
                ' The balance is reduced before the call. CalcTokiShiyogaku therefore returns the
                ' full carry while the balance stays positive or zero, the partial amount (balance
                ' + carry) at the row where it goes negative, and 0 after that. Example: Over 100
                ' and carries 60, 30, 50 give balances 40, 10, -40, so the amounts used are 60,
                ' 30, 10.
                CalcZenkiKGO -= NullReplace.NDec(drM("KokuzeiYoyugakuZenkikurikoshigaku"))
                ' The second argument is always the header KojoGendogakuOver, so every used amount
                ' is 0 when there is no over amount. Table row order decides which carries are
                ' used first.
                drM("KokuzeiYoyugakuTokiShiyogaku") = CalcTokiShiyogaku(CalcZenkiKGO, NullReplace.NDec(dr("KojoGendogakuOver")), NullReplace.NDec(drM("KokuzeiYoyugakuZenkikurikoshigaku")))

                CalcZenkiKGO -= NullReplace.NDec(drM("DofukenYoyugakuZenkikurikoshigaku"))

                drM("DofukenYoyugakuTokiShiyogaku") = CalcTokiShiyogaku(CalcZenkiKGO, NullReplace.NDec(dr("KojoGendogakuOver")), NullReplace.NDec(drM("DofukenYoyugakuZenkikurikoshigaku")))

                CalcZenkiKGO -= NullReplace.NDec(drM("ShichosonYoyugakuZenkikurikoshigaku"))
                drM("ShichosonYoyugakuTokiShiyogaku") = CalcTokiShiyogaku(CalcZenkiKGO, NullReplace.NDec(dr("KojoGendogakuOver")), NullReplace.NDec(drM("ShichosonYoyugakuZenkikurikoshigaku")))

                'ｎ年度目の当期使用額を超えた金額を求める
                If 0 < NullReplace.NInt(drM("MeisaiID")) Then
                    ' Next-period carry is the prior carry minus the amount used, floored at 0.
                    ' Rows with MeisaiID of 0 or less keep the null set earlier.
                    drM("KokuzeiYoyugakuYokukiKurikoshigaku") = NullReplace.NDec(drM("KokuzeiYoyugakuZenkikurikoshigaku")) - NullReplace.NDec(drM("KokuzeiYoyugakuTokiShiyogaku"))
                    If (0 > NullReplace.NDec(drM("KokuzeiYoyugakuYokukiKurikoshigaku"))) Then
                        drM("KokuzeiYoyugakuYokukiKurikoshigaku") = 0D
                    End If
                    drM("DofukenYoyugakuYokukiKurikoshigaku") = NullReplace.NDec(drM("DofukenYoyugakuZenkikurikoshigaku")) - NullReplace.NDec(drM("DofukenYoyugakuTokiShiyogaku"))
                    If (0 > NullReplace.NDec(drM("DofukenYoyugakuYokukiKurikoshigaku"))) Then
                        drM("DofukenYoyugakuYokukiKurikoshigaku") = 0D
                    End If
                    drM("ShichosonYoyugakuYokukiKurikoshigaku") = NullReplace.NDec(drM("ShichosonYoyugakuZenkikurikoshigaku")) - NullReplace.NDec(drM("ShichosonYoyugakuTokiShiyogaku"))
                    If (0 > NullReplace.NDec(drM("ShichosonYoyugakuYokukiKurikoshigaku"))) Then
                        drM("ShichosonYoyugakuYokukiKurikoshigaku") = 0D
                    End If
                End If
                ' The Gengaku balance falls by each row's KojoGendogakuOverZenkikurikoshigaku, and
                ' the Soto amount follows the same full, partial, zero pattern as the Kokuzei
                ' amounts above.
                GengakuForeignHojinZeigakuCalc -= NullReplace.NDec(drM("KojoGendogakuOverZenkikurikoshigaku"))
                'If total kojo over zenkikurikoshikagaku greater than over all of ForeignHojinZeigakuCalc,
                'than only minus kojo over all of ForeignHojinZeigakuCalc with subYoyu Gaku tokishiyogaku
                drM("KojoGendogakuOverTokiShiyogakuSoto") = CalcTokiShiyogaku(GengakuForeignHojinZeigakuCalc, NullReplace.NDec(ds.Tables("M_HtsB06x02x02").Rows(0)("GengakuForeignHojinZeigakuCalc")), NullReplace.NDec(drM("KojoGendogakuOverZenkikurikoshigaku")))
                ' Once the balance is negative, the first such row reduces TotalSub by only the
                ' part of its carry not covered by Soto, and each later row reduces it by its
                ' whole carry. Example: Gengaku 50, carries 30, 40, 20 give Soto 30, 20, 0, and
                ' TotalSub falls by 20 and then by 20.
                If 0 > GengakuForeignHojinZeigakuCalc Then
                    If CalcFlg = False Then
                        TotalSubYoyugakuTokiShiyogaku -= (NullReplace.NDec(drM("KojoGendogakuOverZenkikurikoshigaku")) - NullReplace.NDec(drM("KojoGendogakuOverTokiShiyogakuSoto")))
                        CalcFlg = True
                    Else
                        TotalSubYoyugakuTokiShiyogaku -= NullReplace.NDec(drM("KojoGendogakuOverZenkikurikoshigaku"))
                    End If

                End If

                ' A carry fully covered by Soto leaves nothing to use. Otherwise the uncovered
                ' part is used while TotalSub stays positive, and shrinks by the shortfall once it
                ' is not. Continuing the example with KojoYoyuGaku 25: TotalSub becomes 5, so row
                ' 2 uses 20; TotalSub becomes -15, so row 3 uses -15 + 20 - 0 = 5, which totals
                ' 25.
                If (NullReplace.NDec(drM("KojoGendogakuOverZenkikurikoshigaku")) <= NullReplace.NDec(drM("KojoGendogakuOverTokiShiyogakuSoto"))) Then
                    drM("KojoGendogakuOverTokiShiyogaku") = 0D
                Else
                    'If kojo surplus(KojoYoyugaku ) of the current item_number is 0 then Kojo over Toshi Shiyogaku(KojoGendogakuOverTokiShiyogaku) should be 0
                    If (NullReplace.NDec(dr("KojoYoyuGaku")) <= 0) Then
                        drM("KojoGendogakuOverTokiShiyogaku") = 0D
                    ElseIf TotalSubYoyugakuTokiShiyogaku > 0 Then
                        drM("KojoGendogakuOverTokiShiyogaku") = NullReplace.NDec(drM("KojoGendogakuOverZenkikurikoshigaku")) - NullReplace.NDec(drM("KojoGendogakuOverTokiShiyogakuSoto"))
                    Else
                        drM("KojoGendogakuOverTokiShiyogaku") = (TotalSubYoyugakuTokiShiyogaku + NullReplace.NDec(drM("KojoGendogakuOverZenkikurikoshigaku"))) - NullReplace.NDec(drM("KojoGendogakuOverTokiShiyogakuSoto"))
                    End If


                    ' The floor keeps a large shortfall from producing a negative used amount.
                    If (0 > NullReplace.NDec(drM("KojoGendogakuOverTokiShiyogaku"))) Then
                        drM("KojoGendogakuOverTokiShiyogaku") = 0D
                    End If
                End If

                'ｎ年度目の当期使用額を超えた金額を求める
                If 0 < NullReplace.NInt(drM("MeisaiID")) Then
                    ' The remaining carry is the prior carry less both used amounts. It is written
                    ' only for rows with MeisaiID greater than 0.
                    drM("KojoGendogakuOverYokukiKurikoshigaku") = (NullReplace.NDec(drM("KojoGendogakuOverZenkikurikoshigaku")) - NullReplace.NDec(drM("KojoGendogakuOverTokiShiyogaku"))) - NullReplace.NDec(drM("KojoGendogakuOverTokiShiyogakuSoto"))
                End If
                ' The floor check runs for every row, including rows whose cell was left null.
                If (0 > NullReplace.NDec(drM("KojoGendogakuOverYokukiKurikoshigaku"))) Then
                    drM("KojoGendogakuOverYokukiKurikoshigaku") = 0D
                End If
            Next

            ' DataTable.Compute sums the column over all detail rows, because the filter is empty.
            ' The header totals therefore rely on the loop above having finished.
            dr("TotalKokuzeiYoyugakuZenkikurikoshigaku") = NullReplace.NDec(ds.Tables("M_HtsB06x03Meisai").Compute("SUM(KokuzeiYoyugakuZenkikurikoshigaku)", ""))
            dr("TotalKokuzeiYoyugakuTokiShiyogaku") = NullReplace.NDec(ds.Tables("M_HtsB06x03Meisai").Compute("SUM(KokuzeiYoyugakuTokiShiyogaku)", ""))
            dr("TotalKokuzeiYoyugakuYokukiKurikoshigaku") = NullReplace.NDec(ds.Tables("M_HtsB06x03Meisai").Compute("SUM(KokuzeiYoyugakuYokukiKurikoshigaku)", ""))
            dr("TotalDofukenYoyugakuZenkikurikoshigaku") = NullReplace.NDec(ds.Tables("M_HtsB06x03Meisai").Compute("SUM(DofukenYoyugakuZenkikurikoshigaku)", ""))
            dr("TotalDofukenYoyugakuTokiShiyogaku") = NullReplace.NDec(ds.Tables("M_HtsB06x03Meisai").Compute("SUM(DofukenYoyugakuTokiShiyogaku)", ""))
            dr("TotalDofukenYoyugakuYokukiKurikoshigaku") = NullReplace.NDec(ds.Tables("M_HtsB06x03Meisai").Compute("SUM(DofukenYoyugakuYokukiKurikoshigaku)", ""))
            dr("TotalShichosonYoyugakuZenkikurikoshigaku") = NullReplace.NDec(ds.Tables("M_HtsB06x03Meisai").Compute("SUM(ShichosonYoyugakuZenkikurikoshigaku)", ""))
            dr("TotalShichosonYoyugakuTokiShiyogaku") = NullReplace.NDec(ds.Tables("M_HtsB06x03Meisai").Compute("SUM(ShichosonYoyugakuTokiShiyogaku)", ""))
            dr("TotalShichosonYoyugakuYokukiKurikoshigaku") = NullReplace.NDec(ds.Tables("M_HtsB06x03Meisai").Compute("SUM(ShichosonYoyugakuYokukiKurikoshigaku)", ""))
            ' The TotalSub* columns add the three per-column totals, so they cover only the
            ' Kokuzei, Dofuken and Shichoson columns, not the over columns.
            dr("TotalSubYoyugakuZenkikurikoshigaku") = NullReplace.NDec(dr("TotalKokuzeiYoyugakuZenkikurikoshigaku")) + NullReplace.NDec(dr("TotalDofukenYoyugakuZenkikurikoshigaku")) + NullReplace.NDec(dr("TotalShichosonYoyugakuZenkikurikoshigaku"))
            dr("TotalSubYoyugakuTokiShiyogaku") = NullReplace.NDec(dr("TotalKokuzeiYoyugakuTokiShiyogaku")) + NullReplace.NDec(dr("TotalDofukenYoyugakuTokiShiyogaku")) + NullReplace.NDec(dr("TotalShichosonYoyugakuTokiShiyogaku"))
            dr("TotalSubYoyugakuYokukiKurikoshigaku") = NullReplace.NDec(dr("TotalKokuzeiYoyugakuYokukiKurikoshigaku")) + NullReplace.NDec(dr("TotalDofukenYoyugakuYokukiKurikoshigaku")) + NullReplace.NDec(dr("TotalShichosonYoyugakuYokukiKurikoshigaku"))
            dr("TotalYoyugakuZenkikurikoshigaku") = NullReplace.NDec(ds.Tables("M_HtsB06x03Meisai").Compute("SUM(KojoGendogakuOverZenkikurikoshigaku)", ""))
            dr("TotalYoyugakuTokiShiyogakuSoto") = NullReplace.NDec(ds.Tables("M_HtsB06x03Meisai").Compute("SUM(KojoGendogakuOverTokiShiyogakuSoto)", ""))
            dr("TotalYoyugakuTokiShiyogaku") = NullReplace.NDec(ds.Tables("M_HtsB06x03Meisai").Compute("SUM(KojoGendogakuOverTokiShiyogaku)", ""))
            dr("TotalYoyugakuYokukiKurikoshigaku") = NullReplace.NDec(ds.Tables("M_HtsB06x03Meisai").Compute("SUM(KojoGendogakuOverYokukiKurikoshigaku)", ""))

            ' The current period's own surpluses become opening amounts.
            ' TotalYoyugakuTokiShiyogaku is then applied to them in order: Kokuzei, then Dofuken,
            ' then Shichoson, each capped by its own opening amount.
            dr("TokiKokuzeiYoyugakuZenkikurikoshigaku") = NullReplace.NDec(dr("KojoYoyuGakuKokuzei"))
            ' Example: Kokuzei 10, Dofuken 8, Shichoson 5 and a used total of 15 give Kokuzei use
            ' 10 and carry 0.
            If (NullReplace.NDec(dr("TotalYoyugakuTokiShiyogaku")) <= NullReplace.NDec(dr("TokiKokuzeiYoyugakuZenkikurikoshigaku"))) Then
                dr("TokiKokuzeiYoyugakuTokiShiyogaku") = NullReplace.NDec(dr("TotalYoyugakuTokiShiyogaku"))
            Else
                dr("TokiKokuzeiYoyugakuTokiShiyogaku") = NullReplace.NDec(dr("TokiKokuzeiYoyugakuZenkikurikoshigaku"))
            End If
            dr("TokiKokuzeiYoyugakuYokukiKurikoshigaku") = NullReplace.NDec(dr("TokiKokuzeiYoyugakuZenkikurikoshigaku")) - NullReplace.NDec(dr("TokiKokuzeiYoyugakuTokiShiyogaku"))
            If (0 > NullReplace.NDec(dr("TokiKokuzeiYoyugakuYokukiKurikoshigaku"))) Then
                dr("TokiKokuzeiYoyugakuYokukiKurikoshigaku") = 0D
            End If
            dr("TokiDofukenYoyugakuZenkikurikoshigaku") = NullReplace.NDec(dr("KojoYoyuGakuDofukenZei"))

            Dim DofukenYoyugakuToki As Decimal = 0
            ' Only the part of the used total beyond the Kokuzei opening reaches Dofuken. In the
            ' example this is 15 - 10 = 5, which is within 8, so the carry is 3.
            DofukenYoyugakuToki = NullReplace.NDec(dr("TotalYoyugakuTokiShiyogaku")) - NullReplace.NDec(dr("TokiKokuzeiYoyugakuZenkikurikoshigaku"))
            If (0 > DofukenYoyugakuToki) Then
                DofukenYoyugakuToki = 0
            End If
            If (DofukenYoyugakuToki <= NullReplace.NDec(dr("TokiDofukenYoyugakuZenkikurikoshigaku"))) Then
                dr("TokiDofukenYoyugakuTokiShiyogaku") = DofukenYoyugakuToki
            Else
                dr("TokiDofukenYoyugakuTokiShiyogaku") = NullReplace.NDec(dr("TokiDofukenYoyugakuZenkikurikoshigaku"))
            End If
            dr("TokiDofukenYoyugakuYokukiKurikoshigaku") = NullReplace.NDec(dr("TokiDofukenYoyugakuZenkikurikoshigaku")) - NullReplace.NDec(dr("TokiDofukenYoyugakuTokiShiyogaku"))
            If (0 > NullReplace.NDec(dr("TokiDofukenYoyugakuYokukiKurikoshigaku"))) Then
                dr("TokiDofukenYoyugakuYokukiKurikoshigaku") = 0D
            End If
            dr("TokiShichosonYoyugakuZenkikurikoshigaku") = NullReplace.NDec(dr("KojoYoyuGakuShichosonZei"))

            Dim ShichosonYoyugakuToki As Decimal = 0
            ' Subtracts both earlier openings, not the amounts actually used. In the example this
            ' is 15 - 10 - 8 = -3, which floors to 0, so all 5 carries forward.
            ShichosonYoyugakuToki = (NullReplace.NDec(dr("TotalYoyugakuTokiShiyogaku")) - NullReplace.NDec(dr("TokiKokuzeiYoyugakuZenkikurikoshigaku"))) - NullReplace.NDec(dr("TokiDofukenYoyugakuZenkikurikoshigaku"))
            If (0 > ShichosonYoyugakuToki) Then
                ShichosonYoyugakuToki = 0
            End If
            If (ShichosonYoyugakuToki <= NullReplace.NDec(dr("TokiShichosonYoyugakuZenkikurikoshigaku"))) Then
                dr("TokiShichosonYoyugakuTokiShiyogaku") = ShichosonYoyugakuToki
            Else
                dr("TokiShichosonYoyugakuTokiShiyogaku") = NullReplace.NDec(dr("TokiShichosonYoyugakuZenkikurikoshigaku"))
            End If
            dr("TokiShichosonYoyugakuYokukiKurikoshigaku") = NullReplace.NDec(dr("TokiShichosonYoyugakuZenkikurikoshigaku")) - NullReplace.NDec(dr("TokiShichosonYoyugakuTokiShiyogaku"))
            If (0 > NullReplace.NDec(dr("TokiShichosonYoyugakuYokukiKurikoshigaku"))) Then
                dr("TokiShichosonYoyugakuYokukiKurikoshigaku") = 0D
            End If
            ' The subtotal opening is KojoYoyuGaku, its used amount is the detail total, and its
            ' carry sums the three floored carries rather than subtracting the totals.
            dr("TokiSubYoyugakuZenkikurikoshigaku") = NullReplace.NDec(dr("KojoYoyuGaku"))
            dr("TokiSubYoyugakuTokiShiyogaku") = NullReplace.NDec(dr("TotalYoyugakuTokiShiyogaku"))
            dr("TokiSubYoyugakuYokukiKurikoshigaku") = NullReplace.NDec(dr("TokiKokuzeiYoyugakuYokukiKurikoshigaku")) + NullReplace.NDec(dr("TokiDofukenYoyugakuYokukiKurikoshigaku")) + NullReplace.NDec(dr("TokiShichosonYoyugakuYokukiKurikoshigaku"))
            dr("TokiKojoGendogakuOverZenkikurikoshigaku") = NullReplace.NDec(dr("KojoGendogakuOver"))
            ' The current-period Soto is whatever Gengaku amount the detail rows' Soto did not
            ' consume, floored at 0.
            dr("TokiKojoGendogakuOverTokishiyogakuSoto") = NullReplace.NDec(ds.Tables("M_HtsB06x02x02").Rows(0)("GengakuForeignHojinZeigakuCalc")) - NullReplace.NDec(dr("TotalYoyugakuTokiShiyogakuSoto"))
            If (0 > NullReplace.NDec(dr("TokiKojoGendogakuOverTokishiyogakuSoto"))) Then
                dr("TokiKojoGendogakuOverTokishiyogakuSoto") = 0D
            End If
            ' Reads the header column TotalSubYoyugakuTokiShiyogaku, which is the summed detail
            ' amounts, not the local running balance of the same name.
            dr("TokiKojoGendogakuOverTokishiyogaku") = NullReplace.NDec(dr("TotalSubYoyugakuTokiShiyogaku"))
            ' The current-period over carry is KojoGendogakuOver less both used amounts, floored
            ' at 0.
            dr("TokiKojoGendogakuOverYokukiKurikoshigaku") = NullReplace.NDec(dr("TokiKojoGendogakuOverZenkikurikoshigaku")) - NullReplace.NDec(dr("TokiKojoGendogakuOverTokishiyogaku")) - NullReplace.NDec(dr("TokiKojoGendogakuOverTokishiyogakuSoto"))
            If (0 > NullReplace.NDec(dr("TokiKojoGendogakuOverYokukiKurikoshigaku"))) Then
                dr("TokiKojoGendogakuOverYokukiKurikoshigaku") = 0D
            End If

            Return ds
        End Function

        ''' <summary>
        ''' Returns how much of one carry a running balance allows. It gives 0 when
        ''' kojoGendogakuOver is 0 or less, the full carry when the balance is positive, and
        ''' otherwise balance + carry floored at 0. For example, a balance of -15 with a carry of 20
        ''' gives 5, and a balance of -25 gives 0.
        ''' </summary>
        Private Function CalcTokiShiyogaku(gendogaku As Decimal, kojoGendogakuOver As Decimal, zenkikurikoshigaku As Decimal) As Decimal
            Dim TokiShiyogaku = 0D
            If (kojoGendogakuOver <= 0) Then
                TokiShiyogaku = 0D
            ElseIf (gendogaku > 0) Then
                TokiShiyogaku = zenkikurikoshigaku
            Else
                TokiShiyogaku = gendogaku + zenkikurikoshigaku
            End If
            If (TokiShiyogaku < 0) Then
                TokiShiyogaku = 0D
            End If
            Return TokiShiyogaku
        End Function

    End Class

End Namespace
