' Computes the loss-deduction figures for 別表七（四） and writes every result back into the DataSet it
' is given. Calc reads the first row of M_HtsB07x04 and its detail table, works out the deduction
' limit and the current-period deduction TokiKojoGaku, then spreads the excluded amount across the
' detail rows in row order. CalcControl only runs Calc. CalcBeppyo runs Calc alongside the
' HtsB07x01, HtsB07x03, HtsB04 and HtsB14x02 logic classes in a fixed order. Calc reads values
' from M_HtsB04 and M_HtsB07x01, and HtsB07x01's Calc2 runs again after each Calc, so repeating
' the calls lets each step see the other's latest results.
Option Strict On
Option Explicit On
Option Infer On

Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports System.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.BusinessLogic2025
''' <summary>
'''  所得金額計算 BL：計算クラス
''' </summary>
<ClassVersion("11.4.0")>
Public Class HtsB07x04CalcLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 控除所得金額計算
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキスト情報</param>
    ''' <param name="ds">データセット</param>
    ''' <returns>計算結果データセット</returns>
    ''' <remarks></remarks>
    Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

        '計算処理
        ds = Me.Calc(UserContext, ds)

        'データを返す
        Return ds

    End Function

    ''' <summary>
    ''' 所得金額調整額計算
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキスト情報</param>
    ''' <param name="ds">データセット</param>
    ''' <returns>計算結果データセット</returns>
    ''' <remarks></remarks>
    Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

        '別表七（一）の計算は、別表七（四）の前に計算する. 2018.09.28-------------------------------
        Dim logic07x01 As New HtsB07x01CalcLogic

        '計算処理
        ds = logic07x01.Calc1(UserContext, ds)

        '計算処理
        ds = logic07x01.Calc2(UserContext, ds)

        '計算処理
        ds = logic07x01.Calc3(UserContext, ds)
        '-----------------------------------------------------------------------------------------------

        'ロジックのインスタンス生成
        Dim logic07x03 As New HtsB07x03CalcLogic

        '計算処理
        ds = logic07x03.Calc(UserContext, ds)

        '所得金額計算
        ds = Me.Calc(UserContext, ds)

        '計算処理
        ds = logic07x01.Calc2(UserContext, ds)

        'ロジックのインスタンス生成
        Dim logic04 As New HtsB04CalcLogic

        ' 別表四 所得金額
        If NInt(ds.Tables("M_HtsBeppyoRelation").Rows(0)("ShotokuCalcStyleKbn")) = 0 Then
            ' 正規
            ds = logic04.Calc1Seishiki(UserContext, ds)
        Else
            ' 簡易
            ds = logic04.Calc1Kani(UserContext, ds)
        End If

        '計算処理
        ds = logic04.Calc2(UserContext, ds)

        ' 別表四 所得金額
        If NInt(ds.Tables("M_HtsBeppyoRelation").Rows(0)("ShotokuCalcStyleKbn")) = 0 Then
            ' 正規
            ds = logic04.Calc1Seishiki(UserContext, ds)
        Else
            ' 簡易
            ds = logic04.Calc1Kani(UserContext, ds)
        End If

        'ロジックのインスタンス生成
        Dim logic14x02 As New HtsB14x02CalcLogic

        '別表一の要計算項目を計算します。
        ds = logic14x02.Calc(UserContext, ds)

        '計算処理
        ds = logic07x03.Calc(UserContext, ds)

        '別表七（一）の再計算. 2018.10.01---------------------------------------------------
        '計算処理
        ds = logic07x01.Calc2(UserContext, ds)
        '-----------------------------------------------------------------------------------------

        '所得金額計算
        '-----------------------------------------------------------------------------------------
        ds = Me.Calc(UserContext, ds)

        '別表七（一）の再計算. 2018.11.09---------------------------------------------------
        '計算処理
        ds = logic07x01.Calc2(UserContext, ds)
        '-----------------------------------------------------------------------------------------

        'データを返す
        Return ds

    End Function

    ''' <summary>
    ''' 所得金額計算
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキスト情報</param>
    ''' <param name="ds">データセット</param>
    ''' <returns>計算結果データセット</returns>
    ''' <remarks></remarks>
    Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

        ' Only the first header row is used, so M_HtsB07x04 must contain at least one row or
        ' Rows(0) fails.
        Dim dr07x04 As DataRow = ds.Tables("M_HtsB07x04").Rows(0)
        Dim dtMeisai As DataTable '別表七(四)明細
        Dim dt07x01Meisai As DataTable
        Dim _IsMinjiKaisanKbn As Boolean

        dtMeisai = ds.Tables("M_HtsB07x04Meisai") '別表七(四)明細
        ' In the dissolution case, rows of this table are read by the same index as dtMeisai, so
        ' it must have at least as many rows as dtMeisai.
        dt07x01Meisai = ds.Tables("M_HtsB07x01Meisai")

        ' Any value other than "0" counts as a dissolution year, matching the "<> 0" test further
        ' down.
        _IsMinjiKaisanKbn = True
        If NStr(dr07x04("MinjiKaisanKbn")) = "0" Then
            _IsMinjiKaisanKbn = False
        End If

        ' Outside a dissolution year, each detail row's dates are cleared and its amounts and the
        ' header totals are zeroed. This keeps values left from an earlier pass in dissolution
        ' mode from surviving into this run.
        If _IsMinjiKaisanKbn = False Then

            For i As Integer = 0 To dtMeisai.Rows.Count - 1

                dtMeisai.Rows(i)("JigyoNendoDateFrom") = DBNull.Value
                dtMeisai.Rows(i)("JigyoNendoDateTo") = DBNull.Value

                'この事業年度開始の日前１年以内に開始した事業年度の控除未済欠損金額の合計額
                dtMeisai.Rows(i)("ChoseimaeKessonYokukiKurikoshi") = 0
                dtMeisai.Rows(i)("KessonJogaiGaku") = 0
                dtMeisai.Rows(i)("SashihikKessonYokukiKurikoshi") = 0
            Next
            '別表七（四）の合計金額を求める 20131202 追加
            'この事業年度開始の日前１年以内に開始した事業年度の控除未済欠損金額の合計額(別表七明細からの計算値)
            dr07x04("ChoseimaeKessonYokukiKurikoshiTotal") = 0
            '控除対象となった事業年度において生じた欠損金額、解散事業年度において生じた欠損金額のうち災害による欠損金額以外の欠損金額の個別帰属が必要な場合の欠損金の損金算入に係る控除金額
            dr07x04("KessonJogaiGakuTotal") = 0
            '引き落としていない欠損金額の合計額
            dr07x04("SashihikKessonYokukiKurikoshiTotal") = 0
        Else

            '別表七（四）の合計金額を求める 20131122 追加
            'この事業年度開始の日前１年以内に開始した事業年度の控除未済欠損金額の合計額(別表七明細からの計算値)
            dr07x04("ChoseimaeKessonYokukiKurikoshiTotal") = 0


            ' Detail rows copy dates from the 別表七（一） detail row with the same index. Each
            ' pre-adjustment amount is that row's AoiroSaigaiKojoMisaiTotal minus its
            ' AoiroSaigaiTokiKojoGaku, for example 300 - 100 = 200, and that amount is added to
            ' the header total, which was reset to 0 just above.
            For i As Integer = 0 To dtMeisai.Rows.Count - 1
                dtMeisai.Rows(i)("JigyoNendoDateFrom") = dt07x01Meisai.Rows(i)("JigyoNendoDateFrom")
                dtMeisai.Rows(i)("JigyoNendoDateTo") = dt07x01Meisai.Rows(i)("JigyoNendoDateTo")
                'この事業年度開始の日前１年以内に開始した事業年度の控除未済欠損金額の合計額
                dtMeisai.Rows(i)("ChoseimaeKessonYokukiKurikoshi") = NDec(dt07x01Meisai.Rows(i)("AoiroSaigaiKojoMisaiTotal")) - NDec(dt07x01Meisai.Rows(i)("AoiroSaigaiTokiKojoGaku"))

                '②の今期繰り越し額(別表七四関連)
                '別表七（四）の合計金額を求める 20141812 追加　既存の所得加算額,残額を計上した場合、控除未済欠損金額に過年度分の繰越欠損金額が含まれていないので今期繰越額を表示印字できない。
                dr07x04("ChoseimaeKessonYokukiKurikoshiTotal") = NDec(dr07x04("ChoseimaeKessonYokukiKurikoshiTotal")) + NDec(dtMeisai.Rows(i)("ChoseimaeKessonYokukiKurikoshi"))
            Next

        End If

        '⑯欄-1
        dr07x04("RiekiTotal") = NDec(dr07x04("SaimuMenjoGaku")) + NDec(dr07x04("ShizaiTeikyoGaku")) + NDec(dr07x04("ShizaiTeikyoOtherGaku"))
        '⑪欄-1
        dr07x04("KessonGaku") = NDec(ds.Tables("M_HtsB07x01").Rows(0)("TokiKojoGakuTotal"))
        '△別表四(二十八)
        Dim TekikaKabutsuGaku = NDec(dr07x04("ShihonTotal")) * -1
        '翌期控除限度額          
        dr07x04("SashihikiKessonGaku") = NDec(dr07x04("KurikoshiKessonGaku")) - TekikaKabutsuGaku - NDec(dr07x04("KessonGaku"))

        ' When the flag is false, ShotokuSashihikiTotal is recomputed as the 別表四 total minus the
        ' 別表七（一） deduction total. When it is true, the stored value is kept and used below.
        If NBool(dr07x04("ShotokuSashihikiTotalKbn")) = False Then
            '⑩=④-⑨
            dr07x04("ShotokuSashihikiTotal") = NDec(ds.Tables("M_HtsB04").Rows(0)("KessonKinSashihikiTotalSogaku")) - NDec(ds.Tables("M_HtsB07x01").Rows(0)("TokiKojoGakuTotal"))
        End If

        ' This branch tests for "not 0", as the flag above does, so the detail rows and the deduction
        ' always follow the same rule.
        If NStr(dr07x04("MinjiKaisanKbn")) <> "0" Then '解散事業年度の場合
            ' In a dissolution year the deduction is the smaller of the limit and the income. For
            ' example, with KurikoshiKessonGaku 1000, ShihonTotal 200 and KessonGaku 300, the
            ' limit is 1000 + 200 - 300 = 900; against an income of 600, TokiKojoGaku becomes 600.
            If NDec(dr07x04("SashihikiKessonGaku")) > NDec(dr07x04("ShotokuSashihikiTotal")) Then '当期控除額⑪
                '当期控除額⑪=欠損金⑩
                dr07x04("TokiKojoGaku") = NDec(dr07x04("ShotokuSashihikiTotal"))
            Else
                '当期控除額⑪=翌期控除限度額
                dr07x04("TokiKojoGaku") = NDec(dr07x04("SashihikiKessonGaku"))
            End If

            ' Records which branch produced TokiKojoGaku: True for a dissolution year, False
            ' otherwise.
            dr07x04("TokiKojoGakuDelLineKbn") = True

        Else

            ' Taken together, the two nested comparisons give the smallest of RiekiTotal, the
            ' limit and the income. For example, RiekiTotal 500, limit 900 and income 600 give
            ' 500.
            If NDec(dr07x04("RiekiTotal")) > NDec(dr07x04("SashihikiKessonGaku")) Then '２．の⑫の額が翌期控除限度額より大きい場合
                If NDec(dr07x04("SashihikiKessonGaku")) > NDec(dr07x04("ShotokuSashihikiTotal")) Then
                    '⑩<翌期控除限度額
                    dr07x04("TokiKojoGaku") = NDec(dr07x04("ShotokuSashihikiTotal"))
                Else
                    '当期控除額=翌期控除限度額
                    dr07x04("TokiKojoGaku") = NDec(dr07x04("SashihikiKessonGaku"))
                End If
            Else
                If NDec(dr07x04("RiekiTotal")) > NDec(dr07x04("ShotokuSashihikiTotal")) Then
                    '⑩<翌期控除限度額
                    dr07x04("TokiKojoGaku") = NDec(dr07x04("ShotokuSashihikiTotal"))
                Else
                    '当期控除額=翌期控除限度額
                    dr07x04("TokiKojoGaku") = NDec(dr07x04("RiekiTotal"))
                End If
            End If

            dr07x04("TokiKojoGakuDelLineKbn") = False

        End If

        ' A negative result, such as from a negative income or limit, is floored at zero, so later
        ' steps never distribute a negative deduction.
        If NDec(dr07x04("TokiKojoGaku")) < 0 Then
            dr07x04("TokiKojoGaku") = 0
        End If


        ' The header pre-adjustment amount is the detail total summed in the dissolution loop
        ' above, or 0 outside a dissolution year.
        If _IsMinjiKaisanKbn = False Then
            'この事業年度開始の日前１年以内に開始した事業年度の控除未済欠損金額の合計額
            dr07x04("ChoseimaeKessonYokukiKurikoshi") = 0
        Else
            'この事業年度開始の日前１年以内に開始した事業年度の控除未済欠損金額の合計額
            dr07x04("ChoseimaeKessonYokukiKurikoshi") = NDec(dr07x04("ChoseimaeKessonYokukiKurikoshiTotal"))

        End If


        If _IsMinjiKaisanKbn = False Then
            'この事業年度の所得金額又は欠損金額の計算上控除した金額
            dr07x04("KessonJogaiGaku") = 0

        Else

            ' The excluded amount is the smaller of the deduction and the pre-adjustment amount.
            ' For example, TokiKojoGaku 500 against 150 gives 150.
            If NDec(dr07x04("TokiKojoGaku")) > NDec(dr07x04("ChoseimaeKessonYokukiKurikoshi")) Then
                'この事業年度の所得金額又は欠損金額の計算上控除した金額
                dr07x04("KessonJogaiGaku") = NDec(dr07x04("ChoseimaeKessonYokukiKurikoshi"))
            Else
                'この事業年度の所得金額又は欠損金額の計算上控除した金額
                dr07x04("KessonJogaiGaku") = NDec(dr07x04("TokiKojoGaku"))
            End If

        End If

        ' Both totals are reset before the loop, so running Calc repeatedly, as CalcBeppyo does,
        ' never double-counts.
        If _IsMinjiKaisanKbn = True Then
            'この事業年度の所得金額又は欠損金額の計算上控除した金額
            Dim dWork As Decimal = 0
            'この事業年度の所得金額又は欠損金額の計算上控除した金額
            dr07x04("KessonJogaiGakuTotal") = 0
            'この事業年度の所得金額又は欠損金額の計算上控除した金額
            dr07x04("SashihikKessonYokukiKurikoshiTotal") = 0

            ' Each row takes its own pre-adjustment amount, or whatever is left of the header
            ' excluded amount if that is smaller. For example, a header amount of 150 over rows of
            ' 100, 80 and 30 allocates 100, 50 and 0.
            For i As Integer = 0 To dtMeisai.Rows.Count - 1

                '計算方法
                If NDec(dtMeisai.Rows(i)("ChoseimaeKessonYokukiKurikoshi")) > NDec(dr07x04("KessonJogaiGaku")) - dWork Then
                    ' ③-⑭の結果がマイナス状態になった場合
                    ' ③の金額 － dWorkの金額
                    dtMeisai.Rows(i)("KessonJogaiGaku") = NDec(dr07x04("KessonJogaiGaku")) - dWork
                Else
                    'dWorkの行目
                    dtMeisai.Rows(i)("KessonJogaiGaku") = NDec(dtMeisai.Rows(i)("ChoseimaeKessonYokukiKurikoshi"))
                End If

                ' dWork holds the amount allocated so far. Because each row takes at most the
                ' remainder, dWork never exceeds the header KessonJogaiGaku.
                dWork += NDec(dtMeisai.Rows(i)("KessonJogaiGaku"))

                ' The first row's remainder is always 0. Later rows keep their amount minus their
                ' allocation; in the 100/80/30 example that gives 0, 30 and 30, for a total of 60.
                If i = 0 Then
                    '２.⑤-⑦
                    dtMeisai.Rows(i)("SashihikKessonYokukiKurikoshi") = 0
                Else
                    '２.⑤-⑦
                    dtMeisai.Rows(i)("SashihikKessonYokukiKurikoshi") = NDec(dtMeisai.Rows(i)("ChoseimaeKessonYokukiKurikoshi")) - NDec(dtMeisai.Rows(i)("KessonJogaiGaku"))
                End If

                ' The header totals add up the per-row results, so KessonJogaiGakuTotal matches
                ' the header KessonJogaiGaku whenever the detail amounts cover it.
                dr07x04("KessonJogaiGakuTotal") = NDec(dr07x04("KessonJogaiGakuTotal")) + NDec(dtMeisai.Rows(i)("KessonJogaiGaku"))
                dr07x04("SashihikKessonYokukiKurikoshiTotal") = NDec(dr07x04("SashihikKessonYokukiKurikoshiTotal")) + NDec(dtMeisai.Rows(i)("SashihikKessonYokukiKurikoshi"))

            Next
        End If

        ' The same DataSet instance is returned after being modified in place, so callers may
        ' chain it straight into the next calculation.
        Return ds

    End Function

End Class

End Namespace
