' Computes a corporate-tax special credit schedule in place on a DataSet. Both public entry points
' hand the DataSet to Calc, which reads the first row of several input tables. It then derives, in
' a fixed order, the acquisition total, the credit limit, the base amount, the current-period and
' carried-forward deductible amounts, and the next-period carryforwards. Each step reads columns
' written by earlier steps, so reordering breaks the totals. Last, it sets category flags from the
' detail rows' codes and returns the same DataSet.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.BusinessLogic2025
    ''' <summary>
    ''' Has no fields, so every result lives in the DataSet passed in; changing Calc changes both
    ''' callers.
    ''' </summary>
    Public Class HtsB06x23CalcLogic
        Inherits Framework.BusinessLogic.BusinessLogicBase

        ''' <summary>
        ''' 法人税（国・地方）額計算
        ''' </summary>
        Public Function CalcControl(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' Delegates unchanged to Calc; the assignment keeps the caller's reference pointing at
            ' the DataSet Calc returns.
            ds = Me.Calc(userContext, ds)

            Return ds

        End Function

        ''' <summary>
        ''' 法人税（国・地方）額計算
        ''' </summary>
        Public Function CalcBeppyo(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ds = Me.Calc(userContext, ds)

            Return ds

        End Function

        ''' <summary>
        ''' 法人税（国・地方）額計算
        ''' </summary>
        Public Function Calc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' Rows(0) throws if any of these tables is empty, so every one needs at least one row
            ' before anything is written.
            Dim drB06x23 As DataRow = ds.Tables("M_HtsB06x23").Rows(0)
            Dim dtB06x23Meisai As DataTable = ds.Tables("M_HtsB06x23Meisai")
            Dim drHtsTokubetsuKojoMeisai As DataRow = ds.Tables("M_HtsTokubetsuKojoMeisai").Rows(0)
            Dim drHtsB06x15 As DataRow = ds.Tables("M_HtsB06x15").Rows(0)


            ' These two flags gate the special credits below: the current-period credit needs
            ' both, the carried-forward credit needs only the first.
            Dim aoiroShinkokuKbn As Boolean = NullReplace.NBool(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("AoiroShinkokuKbn"))
            Dim tyusyoKigyoKbn As Boolean = NullReplace.NBool(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("ChushoKigyoKbn"))
            Dim hojinKbn As String = NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn"))
            Dim sumHojinShutokugaku As Decimal = 0

            ' （当期の欄）
            For Each drB06x23meisai As DataRow In dtB06x23Meisai.Rows
                ' When the flag is True the row keeps whatever KaiteiShutokuGaku it already has,
                ' but that value is still added to the total.
                If NullReplace.NBool(drB06x23meisai("KaiteiShutokuGakuKbn")) = False Then
                    ' Example: Shutokugaku 800,000 with AsshukuTsumitatekin 900,000 gives
                    ' -100,000, which is floored to 0.
                    drB06x23meisai("KaiteiShutokuGaku") = NullReplace.NDec(drB06x23meisai("Shutokugaku")) - NullReplace.NDec(drB06x23meisai("AsshukuTsumitatekin"))
                    If NullReplace.NDec(drB06x23meisai("KaiteiShutokuGaku")) < 0 Then
                        drB06x23meisai("KaiteiShutokuGaku") = 0
                    End If
                End If
                sumHojinShutokugaku += NullReplace.NDec(drB06x23meisai("KaiteiShutokuGaku"))
            Next
            drB06x23("HojinTokiShutokugakuTotal") = sumHojinShutokugaku

            ' Whatever part of the total is not TatemonoGaku, floored at 0 when TatemonoGaku
            ' exceeds the total.
            drB06x23("HojinTokiTatemonoIgaiGaku") = NullReplace.NDec(drB06x23("HojinTokiShutokugakuTotal")) - NullReplace.NDec(drB06x23("HojinTokiTatemonoGaku"))
            If NullReplace.NDec(drB06x23("HojinTokiTatemonoIgaiGaku")) < 0 Then
                drB06x23("HojinTokiTatemonoIgaiGaku") = 0
            End If

            '　控除限度額
            If NullReplace.NBool(drB06x23("HojinTokiKojoLimitKbn")) = False Then
                ' Example: TatemonoGaku 1,000,000 × Bunshi 7 / 100 = 70,000; (IgaiGaku 500,000 −
                ' Tokutei 200,000) × 7 / 100 = 21,000; 200,000 × 10 / 100 = 20,000. The sum rounds
                ' down to 111,000.
                drB06x23("HojinTokiKojoLimit") = Math.RoundDown(Math.Divide(NullReplace.NDec(drB06x23("HojinTokiTatemonoGaku")) * NullReplace.NDec(drB06x23("HojinTokiKojoLimitBunshi")), 100, 10) + Math.Divide((NullReplace.NDec(drB06x23("HojinTokiTatemonoIgaiGaku")) - NullReplace.NDec(drB06x23("HojinTokuteiChushoKigyosha"))) * 7, 100, 10) + Math.Divide(NullReplace.NDec(drB06x23("HojinTokuteiChushoKigyosha")) * 10, 100, 10), 0)
                If NullReplace.NDec(drB06x23("HojinTokiKojoLimit")) < 0 Then
                    drB06x23("HojinTokiKojoLimit") = 0
                End If
            End If

            ' Unless the override flag is set, the tax figure is copied from HojinZei in M_HtsB01.
            If NullReplace.NBool(drB06x23("HojinTokiShotokuHojinzeigakuKbn")) = False Then
                drB06x23("HojinTokiShotokuHojinzeigaku") = NullReplace.NDec(ds.Tables("M_HtsB01").Rows(0)("HojinZei"))
            End If

            ' 基準額
            drB06x23("HojinTokiKijungaku") = Math.RoundDown(Math.Divide(NullReplace.NDec(drB06x23("HojinTokiShotokuHojinzeigaku")) * 20, 100, 10) - NullReplace.NDec(drHtsB06x15("TokiZeiKojoKanoGaku")), 0)
            ' The base amount is 20% of the tax minus TokiZeiKojoKanoGaku. Example: 1,000,000 × 20
            ' / 100 = 200,000; minus 50,000 gives 150,000, then floored at 0.
            If NullReplace.NDec(drB06x23("HojinTokiKijungaku")) < 0 Then
                drB06x23("HojinTokiKijungaku") = 0
            End If

            ' The current-period deductible amount is the smaller of limit and base. Example:
            ' min(111,000, 150,000) = 111,000.
            drB06x23("HojinTokizeiKojoKanogaku") = System.Math.Min(NullReplace.NDec(drB06x23("HojinTokiKojoLimit")), NullReplace.NDec(drB06x23("HojinTokiKijungaku")))

            drB06x23("HojinTokiZeiChokaKoseigaku") = NullReplace.NDec(drHtsTokubetsuKojoMeisai("ChushoTokuteiKeieiKojoChokaKoseigakuToki"))

            '特別控除の計算
            ' 中小企業等である事、青色であることが条件
            If aoiroShinkokuKbn = False OrElse tyusyoKigyoKbn = False Then
                ' Zero unless both flags are True; otherwise the deductible amount less the
                ' excess-adjustment amount, floored just below.
                drB06x23("HojinTokiSpecialKojogaku") = 0
            Else
                drB06x23("HojinTokiSpecialKojogaku") = NullReplace.NDec(drB06x23("HojinTokizeiKojoKanogaku")) - NullReplace.NDec(drB06x23("HojinTokiZeiChokaKoseigaku"))
            End If

            If NullReplace.NDec(drB06x23("HojinTokiSpecialKojogaku")) < 0 Then
                drB06x23("HojinTokiSpecialKojogaku") = 0
            End If


            '（当期欄終了）

            '前期繰越分の計算
            drB06x23("HojinZenkiSashihikiKijunzangaku") = NullReplace.NDec(drB06x23("HojinTokiKijungaku")) - NullReplace.NDec(drB06x23("HojinTokizeiKojoKanogaku")) - NullReplace.NDec(drHtsB06x15("ZenkiKojoKanoGaku"))
            ' Base left after the current-period deduction and ZenkiKojoKanoGaku. Example: 150,000
            ' − 111,000 − 0 = 39,000. Floored at 0.
            If NullReplace.NDec(drB06x23("HojinZenkiSashihikiKijunzangaku")) < 0 Then
                drB06x23("HojinZenkiSashihikiKijunzangaku") = 0
            End If

            ' The two prior-year carryforwards are added here and reused as the carryforward limit
            ' below.
            drB06x23("YokukiSubTotalZenkiKurikoshigaku") = NullReplace.NDec(drB06x23("Yokuki1ZenkiKurikoshigaku")) + NullReplace.NDec(drB06x23("Yokuki2ZenkiKurikoshigaku"))


            ' The current limit is stored as this period's carry source; step 155 subtracts the
            ' amount used from it.
            drB06x23("YokukiTokiZenkiKurikoshigaku") = NullReplace.NDec(drB06x23("HojinTokiKojoLimit"))

            drB06x23("HojinZenkiKurikoshiKojoLimitgaku") = NullReplace.NDec(drB06x23("YokukiSubTotalZenkiKurikoshigaku"))
            ' Carried-forward deductible amount is the smaller of remaining base and carryforward
            ' total. Example: min(39,000, 55,000) = 39,000.
            drB06x23("HojinZenkiTokikurikoshiKojoKanogaku") = System.Math.Min(NullReplace.NDec(drB06x23("HojinZenkiSashihikiKijunzangaku")), NullReplace.NDec(drB06x23("HojinZenkiKurikoshiKojoLimitgaku")))
            drB06x23("HojinZenkiZeiChokaKoseigaku") = NullReplace.NDec(drHtsTokubetsuKojoMeisai("ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei"))

            ' 特別控除の計算
            ' 青色であることが条件
            If aoiroShinkokuKbn Then
                ' Needs only the first flag, unlike the current-period credit; negative
                ' differences are floored after this branch.
                drB06x23("HojinZenkiSpecialKojogaku") = NullReplace.NDec(drB06x23("HojinZenkiTokikurikoshiKojoKanogaku")) - NullReplace.NDec(drB06x23("HojinZenkiZeiChokaKoseigaku"))
            Else
                drB06x23("HojinZenkiSpecialKojogaku") = 0
            End If


            If NullReplace.NDec(drB06x23("HojinZenkiSpecialKojogaku")) < 0 Then
                drB06x23("HojinZenkiSpecialKojogaku") = 0
            End If


            ' 法人税額の特別控除額
            drB06x23("HojinSpecialKojogaku") = NullReplace.NDec(drB06x23("HojinTokiSpecialKojogaku")) + NullReplace.NDec(drB06x23("HojinZenkiSpecialKojogaku"))


            ' The deductible amount is applied to Yokuki1 first, then Yokuki2 takes what remains.
            If NullReplace.NDec(drB06x23("HojinZenkiTokikurikoshiKojoKanogaku")) <= 0 Then
                drB06x23("Yokuki1TokiKojoKanogaku") = 0
                drB06x23("Yokuki2TokiKojoKanogaku") = 0
            Else
                drB06x23("Yokuki1TokiKojoKanogaku") = System.Math.Min(NullReplace.NDec(drB06x23("Yokuki1ZenkiKurikoshigaku")), NullReplace.NDec(drB06x23("HojinZenkiTokikurikoshiKojoKanogaku")))
                ' Example: deductible 39,000, Yokuki1 25,000, Yokuki2 30,000 gives 25,000 and
                ' min(30,000, 14,000) = 14,000.
                drB06x23("Yokuki2TokiKojoKanogaku") = System.Math.Min(NullReplace.NDec(drB06x23("Yokuki2ZenkiKurikoshigaku")), NullReplace.NDec(drB06x23("HojinZenkiTokikurikoshiKojoKanogaku")) - NullReplace.NDec(drB06x23("Yokuki1TokiKojoKanogaku")))
            End If


            ' 小計
            drB06x23("YokukiSubTotalTokiKojoKanogaku") = NullReplace.NDec(drB06x23("HojinZenkiTokikurikoshiKojoKanogaku"))

            ' Mirrors the current-period deductible amount so the current-period remainder can be
            ' derived at 155.
            drB06x23("YokukiTokiTokiKojoKanogaku") = NullReplace.NDec(drB06x23("HojinTokizeiKojoKanogaku"))

            ' Reads the same column as the prior-period excess adjustment at 111.
            drB06x23("Yokuki2YokukiKurikoshigakuSoto") = NullReplace.NDec(drHtsTokubetsuKojoMeisai("ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei"))

            ' Yokuki2's unused balance. Example: 30,000 − 14,000 = 16,000. Yokuki1 has no
            ' next-period column here, so the subtotal at 152 holds Yokuki2 only.
            drB06x23("Yokuki2YokukiKurikoshigaku") = NullReplace.NDec(drB06x23("Yokuki2ZenkiKurikoshigaku")) - NullReplace.NDec(drB06x23("Yokuki2TokiKojoKanogaku"))
            If NullReplace.NDec(drB06x23("Yokuki2YokukiKurikoshigaku")) < 0 Then
                drB06x23("Yokuki2YokukiKurikoshigaku") = 0
            End If

            drB06x23("YokukiSubTotaYokukiKurikoshigaku") = NullReplace.NDec(drB06x23("Yokuki2YokukiKurikoshigaku")) + NullReplace.NDec(drB06x23("Yokuki2YokukiKurikoshigakuSoto"))
            drB06x23("YokukiTokiYokukiKurikoshigakuSoto") = NullReplace.NDec(drHtsTokubetsuKojoMeisai("ChushoTokuteiKeieiKojoChokaKoseigakuToki"))

            ' Limit minus amount used. Example: 111,000 − 111,000 = 0. The grand total that
            ' follows adds this to the two carryforward figures above.
            drB06x23("YokukiTokiYokukiKurikoshigaku") = NullReplace.NDec(drB06x23("YokukiTokiZenkiKurikoshigaku")) - NullReplace.NDec(drB06x23("YokukiTokiTokiKojoKanogaku"))
            If NullReplace.NDec(drB06x23("YokukiTokiYokukiKurikoshigaku")) < 0 Then
                drB06x23("YokukiTokiYokukiKurikoshigaku") = 0
            End If

            ' 合計
            drB06x23("YokukiTotalYokukiKurikoshigaku") = NullReplace.NDec(drB06x23("YokukiSubTotaYokukiKurikoshigaku")) + NullReplace.NDec(drB06x23("YokukiTokiYokukiKurikoshigakuSoto")) + NullReplace.NDec(drB06x23("YokukiTokiYokukiKurikoshigaku"))

            '（20）
            drB06x23("TeikyoGaku00603Kbn") = False
            '（21）
            drB06x23("TeikyoGaku00720Kbn") = False
            '（22）
            drB06x23("TeikyoGaku00721Kbn") = False
            '（23）
            drB06x23("TeikyoGaku00722Kbn") = False
            '（24）
            drB06x23("TeikyoGaku00723Kbn") = False
            '現存人員数
            drB06x23("TeikyoGakuKonzaiKbn") = False

            ' All six flags were reset to False just above, so each run recomputes them. This
            ' picks the first detail row with a nonzero KaiteiShutokuGaku as the reference for the
            ' mixed-category check.
            Dim firstHtsB06x23MeisaiHasShutokugaku = dtB06x23Meisai.Select("KaiteiShutokuGaku <> 0").FirstOrDefault()

            Dim keieiKojoGaitoKbnKo As String
            Dim keieiKojoGaitoKbnGo As String
            ' When no row qualifies, both reference codes stay Nothing.
            If firstHtsB06x23MeisaiHasShutokugaku IsNot Nothing Then
                keieiKojoGaitoKbnKo = NullReplace.NStr(firstHtsB06x23MeisaiHasShutokugaku("KeieiKojoGaitoKbnKo"))
                keieiKojoGaitoKbnGo = NullReplace.NStr(firstHtsB06x23MeisaiHasShutokugaku("KeieiKojoGaitoKbnGo"))
            End If

            ' Flags are only ever set to True here, so a single matching nonzero row is enough for
            ' each, and detail order doesn't change the result.
            For Each drB06x23meisai As DataRow In dtB06x23Meisai.Rows

                '（20）
                If NullReplace.NStr(drB06x23meisai("KeieiKojoGaitoKbnKo")) = String.Empty AndAlso NullReplace.NStr(drB06x23meisai("KeieiKojoGaitoKbnGo")) = String.Empty AndAlso NullReplace.NDec(drB06x23meisai("KaiteiShutokuGaku")) <> 0 Then
                    drB06x23("TeikyoGaku00603Kbn") = True
                End If
                '（21）
                If NullReplace.NStr(drB06x23meisai("KeieiKojoGaitoKbnKo")) = "2" AndAlso NullReplace.NStr(drB06x23meisai("KeieiKojoGaitoKbnGo")) = "1" AndAlso NullReplace.NDec(drB06x23meisai("KaiteiShutokuGaku")) <> 0 Then
                    drB06x23("TeikyoGaku00720Kbn") = True
                End If
                '（22）
                If NullReplace.NStr(drB06x23meisai("KeieiKojoGaitoKbnKo")) = "2" AndAlso NullReplace.NStr(drB06x23meisai("KeieiKojoGaitoKbnGo")) = "2" AndAlso NullReplace.NDec(drB06x23meisai("KaiteiShutokuGaku")) <> 0 Then
                    drB06x23("TeikyoGaku00721Kbn") = True
                End If
                '（23）
                If NullReplace.NStr(drB06x23meisai("KeieiKojoGaitoKbnKo")) = "2" AndAlso NullReplace.NStr(drB06x23meisai("KeieiKojoGaitoKbnGo")) = "3" AndAlso NullReplace.NDec(drB06x23meisai("KaiteiShutokuGaku")) <> 0 Then
                    drB06x23("TeikyoGaku00722Kbn") = True
                End If
                '（24）
                If NullReplace.NStr(drB06x23meisai("KeieiKojoGaitoKbnKo")) = "3" AndAlso NullReplace.NStr(drB06x23meisai("KeieiKojoGaitoKbnGo")) = String.Empty AndAlso NullReplace.NDec(drB06x23meisai("KaiteiShutokuGaku")) <> 0 Then
                    drB06x23("TeikyoGaku00723Kbn") = True
                End If

                '現存人員数
                If NullReplace.NDec(drB06x23meisai("KaiteiShutokuGaku")) <> 0 Then
                    ' Any nonzero row whose code pair differs from the reference row's marks the
                    ' detail rows as mixed.
                    If NullReplace.NStr(drB06x23meisai("KeieiKojoGaitoKbnKo")) = keieiKojoGaitoKbnKo AndAlso NullReplace.NStr(drB06x23meisai("KeieiKojoGaitoKbnGo")) = keieiKojoGaitoKbnGo Then
                    Else
                        drB06x23("TeikyoGakuKonzaiKbn") = True
                    End If
                End If
            Next

            ' The same DataSet object passed in is returned, now holding the computed columns.
            Return ds

        End Function

    End Class
End Namespace
