' Calculates per-asset deduction limits, shortfalls and carry-forward amounts in the
' M_HtsB16x02Meisai rows and totals them into the first M_HtsB16x02 row, changing the DataSet
' passed in and returning the same instance. Calc does the work: it clears the header's totalling
' columns, then for each detail row runs either the full calculation (InputMeisaiCalc) or the
' reduced one (InputKeiCalc), chosen by InputMethodKbn, and then adds that row into the header
' with SyuKeiCalc. Fiscal-year bounds come from UserContext.Komonsaki, while the year's month
' count and filing type come from the first M_HtsBasicInfo row. Throughout, when a column's paired
' ...Kbn flag is true, that column keeps its entered value and is not recalculated.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.Library.Math
Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.BusinessLogic2025
''' <summary>
'''　HtsB16x02CalcLogicクラス
''' </summary>
''' <remarks></remarks>
<Jalnorex.Pap05.Framework.Library.Attribute.ClassVersion("1.8.0")>
Public Class HtsB16x02CalcLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' B16の右一覧からの計算処理
    ''' </summary>
    ''' <param name="UserContext">UserContextData</param>
    ''' <param name="ds">DataSet</param>
    ''' <remarks></remarks>
    Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

        ' Both public entry points run the same Calc, so a change to Calc affects both. The
        ' DataSet is changed in place.
        ds = Calc(UserContext, ds)
        Return ds
    End Function

    ''' <summary>
    '''　B16の方式別明細帳票の計算処理
    ''' </summary>
    ''' <param name="UserContext">UserContextData</param>
    ''' <param name="ds">DataSet</param>
    ''' <remarks></remarks>
    Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

        ' Does exactly the same work as CalcControl.
        ds = Calc(UserContext, ds)
        Return ds
    End Function

    ''' <summary>
    '''　B16の計算処理
    ''' </summary>
    ''' <param name="UserContext">UserContextData</param>
    ''' <param name="ds">DataSet</param>
    ''' <remarks></remarks>
    Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

        ' Rows(0) needs the header table to hold at least one row; indexing an empty row
        ' collection throws before anything is cleared.
        Dim drMHtsB16x02 As DataRow = ds.Tables("M_HtsB16x02").Rows(0)
        Dim dtMHtsB16x02Meisai As DataTable = ds.Tables("M_HtsB16x02Meisai")

        'クリア
        ds = clearColumnData(UserContext, ds)

        ' The header must be cleared before this loop, because SyuKeiCalc adds each detail row
        ' onto the header's current values; without clearing, repeated calls would keep adding
        ' onto totals from earlier runs. Rows are handled in table order, and each row is fully
        ' calculated before it is summed. The If/ElseIf pair sends every row down exactly one of
        ' the two paths.
        For i As Integer = 0 To dtMHtsB16x02Meisai.Rows.Count - 1
            Dim dr As DataRow = dtMHtsB16x02Meisai.Rows(i)
            '入力方法区分 <> 1の時(固定資産台帳連動の場合も)計算を行う
            If NBool(dr("InputMethodKbn")) <> True Then
                '明細毎の計算を行う。
                ds = InputMeisaiCalc(UserContext, ds, i)

                '入力方法区分 = 1の時計算を行う
            ElseIf NBool(dr("InputMethodKbn")) Then
                ds = InputKeiCalc(UserContext, ds, i)
            End If

            '集計明細の集計計算を行う。
            ds = SyuKeiCalc(UserContext, ds, i)

            dr = Nothing
        Next

        Return ds
    End Function

    ''' <summary>
    '''　明細毎の計算処理
    ''' </summary>
    ''' <param name="UserContext">UserContextData</param>
    ''' <param name="ds">DataSet</param>
    ''' <param name="i">Integer</param>
    ''' <remarks></remarks>
    Private Function InputMeisaiCalc(ByVal UserContext As UserContextData, ByVal ds As DataSet, ByVal i As Integer) As DataSet

        Dim drMHtsB16x02 As DataRow = ds.Tables("M_HtsB16x02").Rows(0)
        Dim dtMHtsB16x02Meisai As DataTable = ds.Tables("M_HtsB16x02Meisai")
        ' Used only for ShokyakuTsukisu, which gives the month count for a period start, period
        ' end and start-of-use date.
        Dim otherCalcLogic As New HtsOtherCalcLogic

        '事業年度月数を取得する
        Dim JigyoNendoTsukiRoundUp As Integer = NInt(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp"))
        ' Intermediate amount that is set and used only in the FusokuYokukiKurikoshiTokiGaku step
        ' near the end of this method.
        Dim etokisabetukzk As Decimal

        ' Every write below goes straight into this single detail row at index i.
        Dim dr As DataRow = dtMHtsB16x02Meisai.Rows(i)
        '時期償却月数が自動の場合、月数を計算し、設定する。
        If Not NBool(dr("TokiShokyakuTsukiKbn")) Then
            ' The month count is recomputed only when TokiShokyakuTsukiKbn is false; otherwise the
            ' entered count stands. A missing start-of-use date gives 0 months.
            If IsDBNull(dr("JyogyoDate")) Then
                dr("TokiShokyakuTsuki") = 0
            Else

                ' CDate needs the stored value to convert to a date, or it throws.
                Dim dtJyogyoDate As Date = CDate(dr("JyogyoDate"))

                '事業年度【自】＞上記の場合は、月数を事業年度月数（端数処理後）とする。
                If dtJyogyoDate < UserContext.Komonsaki.FromJigyoNendo Then
                    ' An asset in use before the fiscal year starts counts the whole year; for
                    ' example, a 12-month year gives 12.
                    dr("TokiShokyakuTsuki") = JigyoNendoTsukiRoundUp

                    '事業年度【自】≦上記 かつ 上記≦事業年度【至】の場合は、月数計算処理を行う。
                ElseIf dtJyogyoDate >= UserContext.Komonsaki.FromJigyoNendo _
                    AndAlso dtJyogyoDate <= UserContext.Komonsaki.ToJigyoNendo Then

                    '申告区分が予納税（=[2]）の場合は中間納付入力の年月日に対する月数を求める
                    If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")).Equals("2") Then
                        ' For ShinkokuKbn "2", months are counted over the
                        ' ChukanCalcDateFrom–ChukanCalcDateTo period instead of the fiscal year.
                        ' The in-range test above still uses the fiscal-year bounds. Both Chukan
                        ' columns must hold dates, or CDate throws.
                        dr("TokiShokyakuTsuki") = otherCalcLogic.ShokyakuTsukisu(CDate(ds.Tables("M_HtsBasicInfo").Rows(0)("ChukanCalcDateFrom")), CDate(ds.Tables("M_HtsBasicInfo").Rows(0)("ChukanCalcDateTo")), ds, DateValue(NStr(dr("JyogyoDate"))))
                    Else
                        '上記の場合以外は事業年度で計算する
                        dr("TokiShokyakuTsuki") = otherCalcLogic.ShokyakuTsukisu(UserContext.Komonsaki.FromJigyoNendo, UserContext.Komonsaki.ToJigyoNendo, ds, DateValue(NStr(dr("JyogyoDate"))))
                    End If
                Else
                    '事業年度【至】＜上記の場合は、月数を０とする。
                    dr("TokiShokyakuTsuki") = 0
                End If
            End If
        End If

        ' Net acquisition is the outside amount plus the inside amount minus the compressed
        ' reserve. For example, 1000 + 500 - 200 = 1300. A negative result such as 100 + 0 - 300
        ' is floored to 0 by the next step; most amounts in this method are floored this way.
        dr("SashihikiShutokuGaku") = NDec(dr("ShutokuGakuSoto")) + NDec(dr("ShutokuGaku")) - NDec(dr("AsshukuTsumitateGaku"))

        '減算の表示は明細のみ
        If NDec(dr("SashihikiShutokuGaku")) < 0 Then
            dr("SashihikiShutokuGaku") = 0
        End If

        '基礎控除（差控除後基礎控除金額）を求めます。
        dr("KisoSashihikiKiso") = NDec(dr("KisoKimatsuKiso")) - NDec(dr("KisoKimatsuTsumitate")) - NDec(dr("KisoTsumitateTorikuzushi"))
        '減算の表示は明細のみ
        If NDec(dr("KisoSashihikiKiso")) < 0 Then
            ' The base amount is the year-end base minus the year-end reserve minus the reserve
            ' reversal, floored at 0 before KisoTotal uses it.
            dr("KisoSashihikiKiso") = 0
        End If
        '総計に入力する場合
        If Not NBool(dr("KisoTotalKbn")) Then
            '基礎控除　総額
            dr("KisoTotal") = NDec(dr("KisoSashihikiKiso")) - NDec(dr("KisoSashihikiKisoSoto")) + NDec(dr("KisoSonkinKeijo")) + NDec(dr("KisoZenkiKurikoshi")) + NDec(dr("KisoZenkiKurikoshiSoto"))
            '減算の表示は明細のみ
            If NDec(dr("KisoTotal")) < 0 Then
                ' When KisoTotalKbn is false, KisoTotal is recomputed as the base minus
                ' KisoSashihikiKisoSoto, plus the expensed amount and both brought-forward parts,
                ' floored at 0.
                dr("KisoTotal") = 0
            End If
        End If

        '既計上相当額（差控除後基礎控除金額による計上相当額）
        dr("KisoZenkiChoseiKurikoshiSpecial") = NDec(dr("KisoZenkiKurikoshiSpecial")) - NDec(dr("KisoZenkiKurikoshiSpecialUchi"))
        '減算の表示は明細のみ
        If NDec(dr("KisoZenkiChoseiKurikoshiSpecial")) < 0 Then
            ' KisoZenkiChoseiKurikoshiSpecial is always recalculated, even when KisoTotal was
            ' entered by hand.
            dr("KisoZenkiChoseiKurikoshiSpecial") = 0D
        End If

        '基礎控除の償却額（差控除額）を計算します。
        If Not NBool(dr("KisoShokyakuGakuKisoKbn")) Then
            '基礎控除の償却額（基礎控除額）
            dr("KisoShokyakuGakuKiso") = NDec(dr("KisoTotal")) - NDec(dr("KisoZenkiChoseiKurikoshiSpecial"))
            '減算の表示は明細のみ
            If NDec(dr("KisoShokyakuGakuKiso")) < 0 Then
                ' KisoShokyakuGakuKiso is KisoTotal minus KisoZenkiChoseiKurikoshiSpecial; for
                ' example, 10000 - 0 = 10000. Every limit below is built on this base, so it must
                ' be settled first.
                dr("KisoShokyakuGakuKiso") = 0
            End If
        End If

        '翌年用消滅会社の欠損金に係る特別控除額の控除計算を行う。
        If IsDBNull(dr("JyogyoDate")) OrElse DateValue(NStr(dr("JyogyoDate"))) <= DateValue("2007/03/31") Then
            '[消滅会社　資産計上明細書欄には記載しない。]のチェックが外れている場合
            If Not NBool(dr("KyuSashihikiShutokuKbn")) Then
                '翌年用差控除所得金額　＝　差控除所得金額　×　５／１００
                dr("KyuSashihikiShutoku") = RoundDown(NDec(dr("SashihikiShutokuGaku")) * 5 / 100, 0)
            End If

            '３　翌年用３点の欄
            '消滅会社の上記３の欄に係る指標額を求めます。
            If Not NBool(dr("KyuSanshutsuGaku1Kbn")) Then
                ' This branch handles a missing start-of-use date or a date on or before the first
                ' cutoff. KyuSashihikiShutoku above is 5/100 of net acquisition rounded down; for
                ' example, 1300 gives 65. The first amount is computed only while
                ' KyuSashihikiShutoku is below KisoTotal and the year's month count is nonzero;
                ' that check also guards the division.
                If NDec(dr("KyuSashihikiShutoku")) < NDec(dr("KisoTotal")) _
                    AndAlso JigyoNendoTsukiRoundUp <> 0 Then
                    '指標額①　＝　差控除後基礎控除額　×　償却率　×　当期償却月数　÷　事業年度月数
                    dr("KyuSanshutsuGaku1") = Divide((NDec(dr("KisoShokyakuGakuKiso")) * NDec(dr("KyuShokyakuRitsu")) * NInt(dr("TokiShokyakuTsuki"))), JigyoNendoTsukiRoundUp, 10)

                    ' TokiSanshutsuGakuRoundKbn chooses rounding to whole units: "1" rounds up,
                    ' "2" half-adjusts, and anything else rounds down. For example, 10000 × 0.1 ×
                    ' 7 ÷ 12 = 583.33…, which gives 584, 583 or 583 respectively.
                    Select Case NStr(dr("TokiSanshutsuGakuRoundKbn"))
                        '"1"の場合、切上げ
                        Case "1"
                            dr("KyuSanshutsuGaku1") = RoundUp(NDec(dr("KyuSanshutsuGaku1")), 0)
                            '"2"の場合、四捨五入
                        Case "2"
                            dr("KyuSanshutsuGaku1") = ToHalfAjust(NDec(dr("KyuSanshutsuGaku1")), 0)
                            '"0"及び無しの場合は切捨て
                        Case Else
                            dr("KyuSanshutsuGaku1") = RoundDown(NDec(dr("KyuSanshutsuGaku1")), 0)
                    End Select
                    If NDec(dr("KyuSanshutsuGaku1")) < 0 Then
                        dr("KyuSanshutsuGaku1") = 0D
                    End If
                Else
                    ' When the first amount is 0, a recalculated increase below is also 0, because
                    ' the increase is derived from it.
                    dr("KyuSanshutsuGaku1") = 0D
                End If
            End If

            '消滅会社の上記３の欄に係る翌年用増加額を求めます。
            If Not NBool(dr("KyuZokaGakuKbn")) Then

                ' The increase applies only when KisoTotal exceeds KyuSashihikiShutoku. It is the
                ' first amount × KyuZokaRitsu ÷ 100, rounded down; for example, 500 × 30 ÷ 100 =
                ' 150.
                If NDec(dr("KisoTotal")) > NDec(dr("KyuSashihikiShutoku")) Then
                    '消滅会社　翌年用増加額　＝　消滅会社指標額（一）　×　増加率／１００
                    dr("KyuZokaGaku") = RoundDown((NDec(dr("KyuSanshutsuGaku1")) * NDec(dr("KyuZokaRitsu"))) / 100, 0)
                Else
                    dr("KyuZokaGaku") = 0
                End If

            End If

            '消滅会社の原則控除限度額を求めます。
            If Not NBool(dr("KyuNormalShokyakuLimitKbn")) Then
                If NDec(dr("KisoTotal")) > NDec(dr("KyuSashihikiShutoku")) Then
                    ' The limit is the first amount plus the increase when the base left after
                    ' subtracting both still exceeds KyuSashihikiShutoku. Otherwise the limit is
                    ' the base minus KyuSashihikiShutoku. For example, 10000 - 500 - 150 = 9350 >
                    ' 65 gives 650. With a base of 600, 600 - 500 - 150 = -50 is not above 65, so
                    ' the limit is 600 - 65 = 535.
                    If (NDec(dr("KisoShokyakuGakuKiso")) - NDec(dr("KyuSanshutsuGaku1")) - NDec(dr("KyuZokaGaku"))) > NDec(dr("KyuSashihikiShutoku")) Then
                        dr("KyuNormalShokyakuLimit") = NDec(dr("KyuSanshutsuGaku1")) + NDec(dr("KyuZokaGaku"))
                    Else
                        dr("KyuNormalShokyakuLimit") = NDec(dr("KisoShokyakuGakuKiso")) - NDec(dr("KyuSashihikiShutoku"))
                    End If
                Else
                    dr("KyuNormalShokyakuLimit") = 0
                End If
            End If

            '消滅会社の特別控除額を求めます
            If Not NBool(dr("KyuSanshutsuGaku2Kbn")) Then
                ' This is the mirror case of the limit above: it applies only when KisoTotal does
                ' not exceed KyuSashihikiShutoku and the fiscal year starts on or after the second
                ' cutoff. So, when neither flag holds its value, at most one of the two amounts is
                ' nonzero.
                If NDec(dr("KisoTotal")) <= NDec(dr("KyuSashihikiShutoku")) AndAlso UserContext.Komonsaki.FromJigyoNendo >= DateValue("2007/04/01") Then
                    '消滅会社　特別控除額を求めます。
                    Dim rKyuSanshutsuGaku2 As Decimal

                    rKyuSanshutsuGaku2 = 0
                    ' The amount is (KyuSashihikiShutoku - 1) × the year's month count ÷ 60; for
                    ' example, (65 - 1) × 12 ÷ 60 = 12.8, rounded down to 12. The month count is
                    ' read again from M_HtsBasicInfo here.
                    rKyuSanshutsuGaku2 = Divide((NDec(dr("KyuSashihikiShutoku")) - 1) * NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")), 60, 10)

                    ' Here the rounding kind is compared as a number: 0 rounds down, 1 rounds up
                    ' and 2 half-adjusts. Any other value leaves the quotient unrounded.
                    Dim TokiSanshutsuGakuRoundKbn As Decimal = NDec(dr("TokiSanshutsuGakuRoundKbn"))
                    Select Case TokiSanshutsuGakuRoundKbn
                        Case 0
                            rKyuSanshutsuGaku2 = RoundDown(rKyuSanshutsuGaku2, 0)
                        Case 1
                            rKyuSanshutsuGaku2 = RoundUp(rKyuSanshutsuGaku2, 0)
                        Case 2
                            rKyuSanshutsuGaku2 = ToHalfAjust(rKyuSanshutsuGaku2, 0)
                    End Select

                    '消滅会社の基礎控除額から１を減じた額を超えるときは１を減じた額を限度とする
                    If rKyuSanshutsuGaku2 > (NDec(dr("KisoShokyakuGakuKiso")) - 1) Then
                        ' The amount is capped at the base minus 1; for example, a base of 10
                        ' turns 12 into 9.
                        dr("KyuSanshutsuGaku2") = NDec(dr("KisoShokyakuGakuKiso")) - 1
                    Else
                        dr("KyuSanshutsuGaku2") = rKyuSanshutsuGaku2
                    End If
                Else
                    dr("KyuSanshutsuGaku2") = 0
                End If

                ' The floor also covers a base of 0, where the cap above gives -1.
                If NDec(dr("KyuSanshutsuGaku2")) < 0 Then
                    dr("KyuSanshutsuGaku2") = 0
                End If
            End If

            '時期償却分の欄を初期化する
            dr("ShokyakuRitsuKakko") = 0D
            ' In this branch, the current-method rates and amounts are forced to 0, so that
            ' SyuKeiCalc does not carry leftover values into the header totals.
            dr("ShokyakuRitsu") = 0D

            dr("ChoseimaeShokyakuGakuKakko") = 0
            dr("ChoseimaeShokyakuGaku") = 0
            dr("HoshoRitsu") = 0D

            dr("ShokyakuHoshoRitsu") = 0

            dr("KaiteiShutokuGaku") = 0
            dr("KaiteiShokyakuRitsu") = 0D
            dr("KaiteiShokyakuGaku") = 0
            dr("ZokaRitsu") = 0
            dr("ZokaGaku") = 0
            dr("NormalShokyakuLimit") = 0

            '時期原則控除限度額を求める
            If Not NBool(dr("TokiNormalShokyakuLimitKbn")) Then
                ' The current-year limit takes KyuNormalShokyakuLimit when KisoTotal exceeds
                ' KyuSashihikiShutoku, and KyuSanshutsuGaku2 otherwise. This uses the same
                ' condition that decided which of the two was computed above.
                If NDec(dr("KisoTotal")) > NDec(dr("KyuSashihikiShutoku")) Then
                    dr("TokiNormalShokyakuLimit") = NDec(dr("KyuNormalShokyakuLimit"))
                Else
                    dr("TokiNormalShokyakuLimit") = NDec(dr("KyuSanshutsuGaku2"))
                End If
            End If

            '事業年度【自】≦消滅会社の事業年度【至】の場合
        ElseIf DateValue(NStr(dr("JyogyoDate"))) >= DateValue("2007/04/01") Then

            ' This branch handles start-of-use dates from the second cutoff on: the old-method
            ' columns are zeroed and the current-method columns are computed instead. Because
            ' DateValue drops the time part, every non-null date falls into exactly one of the two
            ' branches.
            dr("KyuSashihikiShutoku") = 0
            dr("KyuShokyakuRitsu") = 0D
            dr("KyuSanshutsuGaku1") = 0
            dr("KyuZokaRitsu") = 0
            dr("KyuZokaGaku") = 0
            dr("KyuNormalShokyakuLimit") = 0
            dr("KyuSanshutsuGaku2") = 0

            '①　控除対象額に乗ずべき割合
            If Not NBool(dr("ChoseimaeShokyakuGakuKakkoKbn")) Then
                ' In a 12-month year, the bracketed amount is 0 when the asset ran all 12 months,
                ' and otherwise base × ShokyakuRitsu. For any other year length it is base ×
                ' ShokyakuRitsuKakko. For example, a base of 10000, a rate of 0.1 and 6 months in
                ' a 12-month year give 1000.
                If JigyoNendoTsukiRoundUp = 12 Then
                    If NInt(dr("TokiShokyakuTsuki")) = 12 Then
                        dr("ChoseimaeShokyakuGakuKakko") = 0D
                    Else
                        dr("ChoseimaeShokyakuGakuKakko") = NDec(dr("KisoShokyakuGakuKiso")) * NDec(dr("ShokyakuRitsu"))
                    End If
                Else
                    dr("ChoseimaeShokyakuGakuKakko") = NDec(dr("KisoShokyakuGakuKiso")) * NDec(dr("ShokyakuRitsuKakko"))
                End If

                '時期算出額の端数処理
                Dim TokiSanshutsuGakuRoundKbnt As String = NStr(dr("TokiSanshutsuGakuRoundKbn"))
                ' This uses the same string-based rounding choice as the old-method first amount:
                ' "1" up, "2" half-adjust, anything else down.
                Select Case TokiSanshutsuGakuRoundKbnt
                    Case "1" '切り上げ
                        dr("ChoseimaeShokyakuGakuKakko") = RoundUp(NDec(dr("ChoseimaeShokyakuGakuKakko")), 0)
                    Case "2" '四捨五入
                        dr("ChoseimaeShokyakuGakuKakko") = ToHalfAjust(NDec(dr("ChoseimaeShokyakuGakuKakko")), 0)
                    Case Else '切り捨て
                        dr("ChoseimaeShokyakuGakuKakko") = RoundDown(NDec(dr("ChoseimaeShokyakuGakuKakko")), 0)
                End Select

                If NDec(dr("ChoseimaeShokyakuGakuKakko")) < 0 Then
                    dr("ChoseimaeShokyakuGakuKakko") = 0D
                End If
            End If

            '③　前項の償却額
            If Not NBool(dr("ChoseimaeShokyakuGakuKbn")) Then

                ' A zero-month year gives 0 and avoids dividing by zero. Otherwise the amount is
                ' base × ShokyakuRitsu × months ÷ year months; for example, 10000 × 0.1 × 6 ÷ 12 =
                ' 500.
                If JigyoNendoTsukiRoundUp = 0 Then
                    dr("ChoseimaeShokyakuGaku") = 0D
                Else
                    dr("ChoseimaeShokyakuGaku") = Divide((NDec(dr("KisoShokyakuGakuKiso")) * (NDec(dr("ShokyakuRitsu"))) * NInt(dr("TokiShokyakuTsuki"))), JigyoNendoTsukiRoundUp, 10)

                    '時期算出額の端数処理
                    Dim ChoseimaeShokyakuGaku20 As String = NStr(dr("TokiSanshutsuGakuRoundKbn"))
                    Select Case ChoseimaeShokyakuGaku20
                        Case "1" '切り上げ
                            dr("ChoseimaeShokyakuGaku") = RoundUp(NDec(dr("ChoseimaeShokyakuGaku")), 0)
                        Case "2" '四捨五入
                            dr("ChoseimaeShokyakuGaku") = ToHalfAjust(NDec(dr("ChoseimaeShokyakuGaku")), 0)
                        Case Else '切り捨て
                            dr("ChoseimaeShokyakuGaku") = RoundDown(NDec(dr("ChoseimaeShokyakuGaku")), 0)
                    End Select

                    If NDec(dr("ChoseimaeShokyakuGaku")) < 0 Then
                        dr("ChoseimaeShokyakuGaku") = 0D
                    End If

                End If

            End If

            '保証額
            If Not NBool(dr("ShokyakuHoshoRitsuKbn")) Then
                ' The guarantee amount is (net acquisition - SashihikiShutokuGakuUchi) ×
                ' HoshoRitsu, rounded down; for example, (1300 - 300) × 0.05 = 50.
                dr("ShokyakuHoshoRitsu") = RoundDown((NDec(dr("SashihikiShutokuGaku")) - NDec(dr("SashihikiShutokuGakuUchi"))) * NDec(dr("HoshoRitsu")), 0)

                If NDec(dr("ShokyakuHoshoRitsu")) < 0 Then
                    dr("ShokyakuHoshoRitsu") = 0
                End If
            End If

            '改訂償却額
            If Not NBool(dr("KaiteiShokyakuGakuKbn")) Then

                ' The comparison uses the bracketed amount when it is nonzero, and
                ' ChoseimaeShokyakuGaku otherwise, so both earlier sections must run first. If
                ' that amount reaches the guarantee, the revised amount is 0; otherwise it is
                ' KaiteiShutokuGaku × KaiteiShokyakuRitsu as stored in the row. For example, 500 ≥
                ' 50 gives 0.
                If NDec(dr("ChoseimaeShokyakuGakuKakko")) <> 0 Then
                    If NDec(dr("ChoseimaeShokyakuGakuKakko")) >= NDec(dr("ShokyakuHoshoRitsu")) Then
                        dr("KaiteiShokyakuGaku") = 0
                    Else
                        '改訂取得金額×改訂償却率
                        dr("KaiteiShokyakuGaku") = NDec(dr("KaiteiShutokuGaku")) * NDec(dr("KaiteiShokyakuRitsu"))
                    End If
                Else
                    If NDec(dr("ChoseimaeShokyakuGaku")) >= NDec(dr("ShokyakuHoshoRitsu")) Then
                        dr("KaiteiShokyakuGaku") = 0

                    Else
                        '改訂取得金額×改訂償却率
                        dr("KaiteiShokyakuGaku") = NDec(dr("KaiteiShutokuGaku")) * NDec(dr("KaiteiShokyakuRitsu"))

                    End If

                End If

                ' The rounding kind is compared as a number: 0 down, 1 up, 2 half-adjust. Other
                ' values leave the product unrounded.
                Dim KaiteiShokyakuGakuRoundKbn As Decimal = NDec(dr("TokiSanshutsuGakuRoundKbn"))
                Select Case KaiteiShokyakuGakuRoundKbn
                    Case 0 '切り捨て
                        dr("KaiteiShokyakuGaku") = RoundDown(NDec(dr("KaiteiShokyakuGaku")), 0)
                    Case 1 '切り上げ
                        dr("KaiteiShokyakuGaku") = RoundUp(NDec(dr("KaiteiShokyakuGaku")), 0)
                    Case 2 '四捨五入
                        dr("KaiteiShokyakuGaku") = ToHalfAjust(NDec(dr("KaiteiShokyakuGaku")), 0)
                End Select

                If NDec(dr("KaiteiShokyakuGaku")) < 0 Then
                    dr("KaiteiShokyakuGaku") = 0
                End If
            End If

            '増加額
            If Not NBool(dr("ZokaGakuKbn")) Then
                ' The increase uses the revised amount when it is nonzero, and
                ' ChoseimaeShokyakuGaku otherwise. It is that amount × ZokaRitsu ÷ 100, rounded
                ' down; for example, 500 × 30 ÷ 100 = 150.
                If NDec(dr("KaiteiShokyakuGaku")) <> 0 Then
                    dr("ZokaGaku") = RoundDown(((NDec(dr("KaiteiShokyakuGaku"))) * (NDec(dr("ZokaRitsu")))) / 100, 0)
                Else
                    dr("ZokaGaku") = RoundDown(((NDec(dr("ChoseimaeShokyakuGaku"))) * (NDec(dr("ZokaRitsu")))) / 100, 0)
                End If
            End If

            '原則控除限度額
            If Not NBool(dr("NormalShokyakuLimitKbn")) Then

                Dim rNormalShokyakuLimit As Decimal = 0
                ' The limit chooses the amount in the same way as the increase and adds ZokaGaku;
                ' for example, 500 + 150 = 650.
                If NDec(dr("KaiteiShokyakuGaku")) <> 0 Then
                    rNormalShokyakuLimit = NDec(dr("KaiteiShokyakuGaku")) + NDec(dr("ZokaGaku"))
                Else
                    rNormalShokyakuLimit = NDec(dr("ChoseimaeShokyakuGaku")) + NDec(dr("ZokaGaku"))
                End If

                ' The limit is capped at the base minus 1; for example, with a base of 600, 650
                ' becomes 599. A base of 0 gives -1, which the floor below turns into 0.
                If rNormalShokyakuLimit > (NDec(dr("KisoShokyakuGakuKiso")) - 1) Then
                    '基礎控除額－１円を限度とする
                    dr("NormalShokyakuLimit") = NDec(dr("KisoShokyakuGakuKiso")) - 1
                Else
                    dr("NormalShokyakuLimit") = rNormalShokyakuLimit
                End If

                If NDec(dr("NormalShokyakuLimit")) < 0 Then
                    dr("NormalShokyakuLimit") = 0
                End If
            End If

            ' The current-year limit copies NormalShokyakuLimit, whether that value was just
            ' computed or kept by its flag.
            If Not NBool(dr("TokiNormalShokyakuLimitKbn")) Then
                dr("TokiNormalShokyakuLimit") = NDec(dr("NormalShokyakuLimit"))
            End If
        End If

        '４　特例　計算は不要　ただし初期化が必要
        If NBool(dr("TekiyoKbn")) Then
            ' When TekiyoKbn is true, the special limits are zeroed before
            ' TokiAllShokyakuLimitTotal is summed below, so the total then leaves them out. Moving
            ' this after the sum would change the result.
            dr("SpecialShokyakuLimitSoto") = 0D
            dr("SpecialShokyakuLimit") = 0D
        End If

        '５　前期以前の控除限度超過額
        dr("ZenkiChoseiFusokuGaku") = NDec(dr("ZenkiFusokuGaku")) - NDec(dr("ZenkiFusokuGakuUchi"))

        ' The prior-year shortfall, net of its inner part, is floored at 0 and then feeds the
        ' total limit.
        If NDec(dr("ZenkiChoseiFusokuGaku")) < 0 Then
            dr("ZenkiChoseiFusokuGaku") = 0D
        End If

        '６　事業年度分の控除限度超過額
        '(1)　時期控除限度合計額
        If Not NBool(dr("TokiAllShokyakuLimitTotalKbn")) Then
            ' The total limit is the current-year limit + the special limit + the prior shortfall;
            ' for example, 650 + 0 + 150 = 800.
            dr("TokiAllShokyakuLimitTotal") = NDec(dr("TokiNormalShokyakuLimit")) + NDec(dr("SpecialShokyakuLimit")) + NDec(dr("ZenkiChoseiFusokuGaku"))

            If NDec(dr("TokiAllShokyakuLimitTotal")) < 0 Then
                dr("TokiAllShokyakuLimitTotal") = 0
            End If
        End If

        '(2)　時期償却額
        If Not NBool(dr("TokiShokyakuGakuKbn")) Then
            ' The current-year amount is taken from KisoSonkinKeijo, unless TokiShokyakuGakuKbn
            ' keeps an entered value.
            dr("TokiShokyakuGaku") = NDec(dr("KisoSonkinKeijo"))
            If NDec(dr("TokiShokyakuGaku")) < 0 Then
                dr("TokiShokyakuGaku") = 0
            End If
        End If

        '(3)　差引 時期償却額
        dr("SashihikiShokyakuGakuFusoku") = NDec(dr("TokiAllShokyakuLimitTotal")) - NDec(dr("TokiShokyakuGaku"))

        ' The shortfall and the excess are the two signs of the same difference, each floored at
        ' 0, so at most one of them is positive. For example, a total of 800 against 500 gives a
        ' shortfall of 300 and an excess of 0.
        If NDec(dr("SashihikiShokyakuGakuFusoku")) < 0 Then
            dr("SashihikiShokyakuGakuFusoku") = 0
        End If

        dr("SashihikiShokyakuGakuChoka") = NDec(dr("TokiShokyakuGaku")) - NDec(dr("TokiAllShokyakuLimitTotal"))

        If NDec(dr("SashihikiShokyakuGakuChoka")) < 0 Then
            dr("SashihikiShokyakuGakuChoka") = 0
        End If

        '８　事業年度以降の控除限度超過額
        dr("ChokaYokukiKurikoshiGaku") = NDec(dr("SashihikiShokyakuGakuChoka")) + NDec(dr("ChokaZenkiKurikoshiGakuSoto")) + NDec(dr("ChokaZenkiKurikoshiGaku")) - NDec(dr("ChokaTokiNinyoFusokuGaku")) - NDec(dr("ChokaTokiNinyoTsumitateGaku"))

        ' The excess carried to next year is this year's excess plus both brought-forward parts,
        ' minus the two amounts applied this year, floored at 0.
        If NDec(dr("ChokaYokukiKurikoshiGaku")) < 0 Then
            dr("ChokaYokukiKurikoshiGaku") = 0
        End If

        '適用区分が[1:する]の場合一部項目をクリアする
        If NBool(dr("TekiyoKbn")) Then
            ' When TekiyoKbn is true, all shortfall carry-forward columns are zeroed and none of
            ' the calculation in the Else part runs.
            dr("FusokuYokukiKurikoshiFusokuGaku") = 0D
            dr("FusokuTokiRoundGaku") = 0D
            dr("FusokuYokukiKurikoshiGaku") = 0D
            dr("FusokuYokukiKurikoshiZenkiGaku") = 0D
            dr("FusokuYokukiKurikoshiTokiGaku") = 0D
            dr("MergerSpecialShokyakuFusokuGaku") = 0D
        Else

            '以降の事業年度に係る限度超過額の翌期への繰越額
            If ((NDec(dr("SashihikiShokyakuGakuFusoku")) - NDec(dr("ChokaTokiNinyoFusokuGaku"))) < (NDec(dr("SpecialShokyakuLimit")) + NDec(dr("ZenkiChoseiFusokuGaku")))) Then
                ' The carry-forward shortfall is the smaller of (shortfall -
                ' ChokaTokiNinyoFusokuGaku) and (special limit + prior shortfall). For example,
                ' min(300 - 0, 0 + 150) = 150.
                dr("FusokuYokukiKurikoshiFusokuGaku") = NDec(dr("SashihikiShokyakuGakuFusoku")) - NDec(dr("ChokaTokiNinyoFusokuGaku"))
            Else
                dr("FusokuYokukiKurikoshiFusokuGaku") = NDec(dr("SpecialShokyakuLimit")) + NDec(dr("ZenkiChoseiFusokuGaku"))
            End If

            If NDec(dr("FusokuYokukiKurikoshiFusokuGaku")) < 0 Then
                dr("FusokuYokukiKurikoshiFusokuGaku") = 0
            End If

            '時期償却分の限度超過額の翌期への繰越額から差し引く。
            dr("FusokuYokukiKurikoshiGaku") = NDec(dr("FusokuYokukiKurikoshiFusokuGaku")) - NDec(dr("FusokuTokiRoundGaku"))

            ' FusokuYokukiKurikoshiGaku is the carry-forward shortfall minus FusokuTokiRoundGaku,
            ' floored at 0.
            If NDec(dr("FusokuYokukiKurikoshiGaku")) < 0 Then
                dr("FusokuYokukiKurikoshiGaku") = 0
            End If

            If Not NBool(dr("FusokuYokukiKurikoshiTokiGakuKbn")) Then
                ' Start from total limit minus current-year amount, then subtract the larger of
                ' ZenkiChoseiFusokuGaku and ChokaTokiNinyoFusokuGaku. The result is capped at
                ' SpecialShokyakuLimit and floored at 0. For example, 800 - 500 - 150 = 150, which
                ' a special limit of 100 caps to 100.
                If NDec(dr("ZenkiChoseiFusokuGaku")) > NDec(dr("ChokaTokiNinyoFusokuGaku")) Then
                    '任意計上額
                    etokisabetukzk = NDec(dr("TokiAllShokyakuLimitTotal")) - NDec(dr("TokiShokyakuGaku")) - NDec(dr("ZenkiChoseiFusokuGaku"))
                Else
                    '任意計上額
                    etokisabetukzk = NDec(dr("TokiAllShokyakuLimitTotal")) - NDec(dr("TokiShokyakuGaku")) - NDec(dr("ChokaTokiNinyoFusokuGaku"))
                End If

                If etokisabetukzk > NDec(dr("SpecialShokyakuLimit")) Then
                    dr("FusokuYokukiKurikoshiTokiGaku") = NDec(dr("SpecialShokyakuLimit"))
                Else
                    dr("FusokuYokukiKurikoshiTokiGaku") = etokisabetukzk
                End If

                If NDec(dr("FusokuYokukiKurikoshiTokiGaku")) < 0 Then
                    dr("FusokuYokukiKurikoshiTokiGaku") = 0
                End If
            End If

            '特別償却準備金の限度超過額の翌期への繰越額から差し引く
            dr("FusokuYokukiKurikoshiZenkiGaku") = NDec(dr("FusokuYokukiKurikoshiGaku")) - NDec(dr("FusokuYokukiKurikoshiTokiGaku"))

            ' The remaining part is FusokuYokukiKurikoshiGaku minus the current-year part above,
            ' floored at 0; for example, 150 - 100 = 50.
            If NDec(dr("FusokuYokukiKurikoshiZenkiGaku")) < 0 Then
                dr("FusokuYokukiKurikoshiZenkiGaku") = 0
            End If
        End If

        dr = Nothing

        Return ds
    End Function

    ''' <summary>
    '''　入力方法区分によって明細の一部を入力する場合の計算
    ''' </summary>
    ''' <param name="UserContext">UserContextData</param>
    ''' <param name="ds">DataSet</param>
    ''' <param name="i">Integer</param>
    ''' <remarks></remarks>
    Private Function InputKeiCalc(ByVal UserContext As UserContextData, ByVal ds As DataSet, ByVal i As Integer) As DataSet

        Dim dr As DataRow = ds.Tables("M_HtsB16x02").Rows(0)
        Dim dtMHtsB16x02Meisai As DataTable = ds.Tables("M_HtsB16x02Meisai")
        ' This is the reduced calculation for rows with InputMethodKbn true. Most amounts are
        ' taken as entered, a few totals are derived, and the base columns are then zeroed so that
        ' they add nothing to the header.
        Dim dr2 As DataRow = dtMHtsB16x02Meisai.Rows(i)

        '差引所得金額（13）
        dr2("SashihikiShutokuGaku") = NDec(dr2("ShutokuGakuSoto")) + NDec(dr2("ShutokuGaku")) - NDec(dr2("AsshukuTsumitateGaku"))
        '減算の表示は明細のみ
        If NDec(dr2("SashihikiShutokuGaku")) < 0 Then
            dr2("SashihikiShutokuGaku") = 0
        End If

        '特別控除（20）
        '総計に入力する場合
        If Not NBool(dr2("TokiNormalShokyakuLimitKbn")) Then
            ' The current-year limit is the sum of the old-method limit, the old-method second
            ' amount and the current-method limit. None of these is computed in this path, so they
            ' come from the row as stored.
            dr2("TokiNormalShokyakuLimit") = NDec(dr2("KyuNormalShokyakuLimit")) + NDec(dr2("KyuSanshutsuGaku2")) + NDec(dr2("NormalShokyakuLimit"))
        End If

        '前期償却不足額
        dr2("ZenkiChoseiFusokuGaku") = NDec(dr2("ZenkiFusokuGaku")) - NDec(dr2("ZenkiFusokuGakuUchi"))
        '減算の表示は明細のみ
        If NDec(dr2("ZenkiChoseiFusokuGaku")) < 0 Then
            dr2("ZenkiChoseiFusokuGaku") = 0D
        End If

        '(1)　時期の償却限度額の合計額
        If Not NBool(dr2("TokiAllShokyakuLimitTotalKbn")) Then
            ' The total limit is the current-year limit + the special limit + the prior shortfall.
            ' This path has no floor at 0 here and does not consult TekiyoKbn.
            dr2("TokiAllShokyakuLimitTotal") = NDec(dr2("TokiNormalShokyakuLimit")) + NDec(dr2("SpecialShokyakuLimit")) + NDec(dr2("ZenkiChoseiFusokuGaku"))
        End If

        ' The carry-forward shortfall is taken as entered; only its net of FusokuTokiRoundGaku is
        ' derived, floored at 0.
        dr2("FusokuYokukiKurikoshiGaku") = NDec(dr2("FusokuYokukiKurikoshiFusokuGaku")) - NDec(dr2("FusokuTokiRoundGaku"))
        '減算の表示は明細のみ
        If NDec(dr2("FusokuYokukiKurikoshiGaku")) < 0 Then
            dr2("FusokuYokukiKurikoshiGaku") = 0
        End If

        '各項目をクリアし、計算結果をセットする。
        dr2("KisoKimatsuKiso") = 0
        ' These zeros are written after the derived values above, so they do not affect them.
        ' Through SyuKeiCalc, this row then adds nothing to the header for these columns.
        dr2("KisoKimatsuTsumitate") = 0
        dr2("KisoTsumitateTorikuzushi") = 0
        dr2("KisoSonkinKeijo") = 0
        dr2("KisoZenkiKurikoshiSoto") = 0
        dr2("KisoZenkiKurikoshi") = 0
        dr2("KisoZenkiKurikoshiSpecialUchi") = 0
        dr2("KisoZenkiKurikoshiSpecial") = 0

        dr2("KisoZenkiChoseiKurikoshiSpecial") = 0D

        dr2("KyuSashihikiShutoku") = 0
        ' The two carry-forward parts are zeroed while their sum FusokuYokukiKurikoshiGaku is
        ' kept, so these rows add only to the header's combined carry-forward column.
        dr2("FusokuYokukiKurikoshiZenkiGaku") = 0
        dr2("FusokuYokukiKurikoshiTokiGaku") = 0

        dr2 = Nothing
        Return ds
    End Function

    ''' <summary>
    ''' 集計した項目をクリアする。
    ''' </summary>
    ''' <param name="UserContext">UserContextData</param>
    ''' <param name="ds">DataSet</param>
    ''' <remarks></remarks>
    Private Function clearColumnData(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' Only the header row is cleared; the detail rows keep their values. The columns listed
        ' here are the same ones SyuKeiCalc sums. A column added to one list must be added to the
        ' other, or its header total would keep growing across calls or start from a stale value.
        Dim dr As DataRow = ds.Tables("M_HtsB16x02").Rows(0)

        dr("ShutokuGakuSoto") = DBNull.Value
        dr("ShutokuGaku") = DBNull.Value
        dr("AsshukuTsumitateGaku") = DBNull.Value
        dr("SashihikiShutokuGaku") = DBNull.Value
        dr("SashihikiShutokuGakuUchi") = DBNull.Value
        dr("KisoKimatsuKiso") = DBNull.Value
        dr("KisoKimatsuTsumitate") = DBNull.Value
        dr("KisoTsumitateTorikuzushi") = DBNull.Value
        dr("KisoSashihikiKisoSoto") = DBNull.Value
        dr("KisoSashihikiKiso") = DBNull.Value
        dr("KisoSonkinKeijo") = DBNull.Value
        dr("KisoZenkiKurikoshiSoto") = DBNull.Value
        dr("KisoZenkiKurikoshi") = DBNull.Value
        dr("KisoTotal") = DBNull.Value
        dr("KisoZenkiKurikoshiSpecialUchi") = DBNull.Value
        dr("KisoZenkiKurikoshiSpecial") = DBNull.Value
        dr("KisoShokyakuGakuKiso") = DBNull.Value
        dr("KyuSashihikiShutoku") = DBNull.Value
        dr("KyuSanshutsuGaku1") = DBNull.Value
        dr("KyuZokaGaku") = DBNull.Value
        dr("KyuNormalShokyakuLimit") = DBNull.Value
        dr("KyuSanshutsuGaku2") = DBNull.Value
        dr("ChoseimaeShokyakuGakuKakko") = DBNull.Value
        dr("ChoseimaeShokyakuGaku") = DBNull.Value
        dr("ShokyakuHoshoRitsu") = DBNull.Value
        dr("KaiteiShutokuGaku") = DBNull.Value
        dr("KaiteiShokyakuGaku") = DBNull.Value
        dr("ZokaGaku") = DBNull.Value
        dr("NormalShokyakuLimit") = DBNull.Value
        dr("TokiNormalShokyakuLimit") = DBNull.Value
        dr("SpecialShokyakuLimitSoto") = DBNull.Value
        dr("SpecialShokyakuLimit") = DBNull.Value
        dr("ZenkiFusokuGakuUchi") = DBNull.Value
        dr("ZenkiFusokuGaku") = DBNull.Value
        dr("TokiAllShokyakuLimitTotal") = DBNull.Value
        dr("TokiShokyakuGaku") = DBNull.Value
        dr("SashihikiShokyakuGakuFusoku") = DBNull.Value
        dr("SashihikiShokyakuGakuChoka") = DBNull.Value
        dr("ChokaZenkiKurikoshiGakuSoto") = DBNull.Value
        dr("ChokaZenkiKurikoshiGaku") = DBNull.Value
        dr("ChokaTokiNinyoFusokuGaku") = DBNull.Value
        dr("ChokaTokiNinyoTsumitateGaku") = DBNull.Value
        dr("ChokaYokukiKurikoshiGaku") = DBNull.Value
        dr("FusokuYokukiKurikoshiFusokuGaku") = DBNull.Value
        dr("FusokuTokiRoundGaku") = DBNull.Value
        dr("FusokuYokukiKurikoshiGaku") = DBNull.Value
        dr("FusokuYokukiKurikoshiZenkiGaku") = DBNull.Value
        dr("FusokuYokukiKurikoshiTokiGaku") = DBNull.Value
        dr("MergerSpecialShokyakuFusokuGaku") = DBNull.Value

        Return ds
    End Function 'clearColumnData

    ''' <summary>
    ''' 集計明細の集計計算処理
    ''' </summary>
    ''' <param name="UserContext">UserContextData</param>
    ''' <param name="ds">DataSet</param>
    ''' <param name="i">Integer</param>
    ''' <remarks></remarks>
    Private Function SyuKeiCalc(ByVal UserContext As UserContextData, ByVal ds As DataSet, ByVal i As Integer) As DataSet

        Dim drMHtsB16x02 As DataRow = ds.Tables("M_HtsB16x02").Rows(0)
        Dim dtMHtsB16x02Meisai As DataTable = ds.Tables("M_HtsB16x02Meisai")
        ' Adds one detail row onto the header row column by column. Across the loop in Calc, the
        ' header acts as a running total, so after the last row it holds the sum of all detail
        ' rows. Rates and flags are not summed. For example, two rows with SashihikiShutokuGaku
        ' 1300 and 0 leave the header at 1300.
        Dim drMHtsB16x02Meisai As DataRow = dtMHtsB16x02Meisai.Rows(i)

        ' Each line reads the header's current value, starting from what clearColumnData left, and
        ' adds the same column from the detail row.
        drMHtsB16x02("ShutokuGakuSoto") = NDec(drMHtsB16x02("ShutokuGakuSoto")) + NDec(drMHtsB16x02Meisai("ShutokuGakuSoto"))
        drMHtsB16x02("ShutokuGaku") = NDec(drMHtsB16x02("ShutokuGaku")) + NDec(drMHtsB16x02Meisai("ShutokuGaku"))
        drMHtsB16x02("AsshukuTsumitateGaku") = NDec(drMHtsB16x02("AsshukuTsumitateGaku")) + NDec(drMHtsB16x02Meisai("AsshukuTsumitateGaku"))
        drMHtsB16x02("SashihikiShutokuGaku") = NDec(drMHtsB16x02("SashihikiShutokuGaku")) + NDec(drMHtsB16x02Meisai("SashihikiShutokuGaku"))
        drMHtsB16x02("SashihikiShutokuGakuUchi") = NDec(drMHtsB16x02("SashihikiShutokuGakuUchi")) + NDec(drMHtsB16x02Meisai("SashihikiShutokuGakuUchi"))
        drMHtsB16x02("KisoKimatsuKiso") = NDec(drMHtsB16x02("KisoKimatsuKiso")) + NDec(drMHtsB16x02Meisai("KisoKimatsuKiso"))
        drMHtsB16x02("KisoKimatsuTsumitate") = NDec(drMHtsB16x02("KisoKimatsuTsumitate")) + NDec(drMHtsB16x02Meisai("KisoKimatsuTsumitate"))
        drMHtsB16x02("KisoTsumitateTorikuzushi") = NDec(drMHtsB16x02("KisoTsumitateTorikuzushi")) + NDec(drMHtsB16x02Meisai("KisoTsumitateTorikuzushi"))
        drMHtsB16x02("KisoSashihikiKisoSoto") = NDec(drMHtsB16x02("KisoSashihikiKisoSoto")) + NDec(drMHtsB16x02Meisai("KisoSashihikiKisoSoto"))
        drMHtsB16x02("KisoSashihikiKiso") = NDec(drMHtsB16x02("KisoSashihikiKiso")) + NDec(drMHtsB16x02Meisai("KisoSashihikiKiso"))
        drMHtsB16x02("KisoSonkinKeijo") = NDec(drMHtsB16x02("KisoSonkinKeijo")) + NDec(drMHtsB16x02Meisai("KisoSonkinKeijo"))
        drMHtsB16x02("KisoZenkiKurikoshiSoto") = NDec(drMHtsB16x02("KisoZenkiKurikoshiSoto")) + NDec(drMHtsB16x02Meisai("KisoZenkiKurikoshiSoto"))
        drMHtsB16x02("KisoZenkiKurikoshi") = NDec(drMHtsB16x02("KisoZenkiKurikoshi")) + NDec(drMHtsB16x02Meisai("KisoZenkiKurikoshi"))
        drMHtsB16x02("KisoTotal") = NDec(drMHtsB16x02("KisoTotal")) + NDec(drMHtsB16x02Meisai("KisoTotal"))
        drMHtsB16x02("KisoZenkiKurikoshiSpecialUchi") = NDec(drMHtsB16x02("KisoZenkiKurikoshiSpecialUchi")) + NDec(drMHtsB16x02Meisai("KisoZenkiKurikoshiSpecialUchi"))
        drMHtsB16x02("KisoZenkiKurikoshiSpecial") = NDec(drMHtsB16x02("KisoZenkiKurikoshiSpecial")) + NDec(drMHtsB16x02Meisai("KisoZenkiKurikoshiSpecial"))
        drMHtsB16x02("KisoShokyakuGakuKiso") = NDec(drMHtsB16x02("KisoShokyakuGakuKiso")) + NDec(drMHtsB16x02Meisai("KisoShokyakuGakuKiso"))
        drMHtsB16x02("KyuSashihikiShutoku") = NDec(drMHtsB16x02("KyuSashihikiShutoku")) + NDec(drMHtsB16x02Meisai("KyuSashihikiShutoku"))
        drMHtsB16x02("KyuSanshutsuGaku1") = NDec(drMHtsB16x02("KyuSanshutsuGaku1")) + NDec(drMHtsB16x02Meisai("KyuSanshutsuGaku1"))
        drMHtsB16x02("KyuZokaGaku") = NDec(drMHtsB16x02("KyuZokaGaku")) + NDec(drMHtsB16x02Meisai("KyuZokaGaku"))
        drMHtsB16x02("KyuNormalShokyakuLimit") = NDec(drMHtsB16x02("KyuNormalShokyakuLimit")) + NDec(drMHtsB16x02Meisai("KyuNormalShokyakuLimit"))
        drMHtsB16x02("KyuSanshutsuGaku2") = NDec(drMHtsB16x02("KyuSanshutsuGaku2")) + NDec(drMHtsB16x02Meisai("KyuSanshutsuGaku2"))
        drMHtsB16x02("ChoseimaeShokyakuGakuKakko") = NDec(drMHtsB16x02("ChoseimaeShokyakuGakuKakko")) + NDec(drMHtsB16x02Meisai("ChoseimaeShokyakuGakuKakko"))
        drMHtsB16x02("ChoseimaeShokyakuGaku") = NDec(drMHtsB16x02("ChoseimaeShokyakuGaku")) + NDec(drMHtsB16x02Meisai("ChoseimaeShokyakuGaku"))
        drMHtsB16x02("ShokyakuHoshoRitsu") = NDec(drMHtsB16x02("ShokyakuHoshoRitsu")) + NDec(drMHtsB16x02Meisai("ShokyakuHoshoRitsu"))
        drMHtsB16x02("KaiteiShutokuGaku") = NDec(drMHtsB16x02("KaiteiShutokuGaku")) + NDec(drMHtsB16x02Meisai("KaiteiShutokuGaku"))
        drMHtsB16x02("KaiteiShokyakuGaku") = NDec(drMHtsB16x02("KaiteiShokyakuGaku")) + NDec(drMHtsB16x02Meisai("KaiteiShokyakuGaku"))
        drMHtsB16x02("ZokaGaku") = NDec(drMHtsB16x02("ZokaGaku")) + NDec(drMHtsB16x02Meisai("ZokaGaku"))
        drMHtsB16x02("NormalShokyakuLimit") = NDec(drMHtsB16x02("NormalShokyakuLimit")) + NDec(drMHtsB16x02Meisai("NormalShokyakuLimit"))
        drMHtsB16x02("TokiNormalShokyakuLimit") = NDec(drMHtsB16x02("TokiNormalShokyakuLimit")) + NDec(drMHtsB16x02Meisai("TokiNormalShokyakuLimit"))
        drMHtsB16x02("SpecialShokyakuLimitSoto") = NDec(drMHtsB16x02("SpecialShokyakuLimitSoto")) + NDec(drMHtsB16x02Meisai("SpecialShokyakuLimitSoto"))
        drMHtsB16x02("SpecialShokyakuLimit") = NDec(drMHtsB16x02("SpecialShokyakuLimit")) + NDec(drMHtsB16x02Meisai("SpecialShokyakuLimit"))
        drMHtsB16x02("ZenkiFusokuGakuUchi") = NDec(drMHtsB16x02("ZenkiFusokuGakuUchi")) + NDec(drMHtsB16x02Meisai("ZenkiFusokuGakuUchi"))
        drMHtsB16x02("ZenkiFusokuGaku") = NDec(drMHtsB16x02("ZenkiFusokuGaku")) + NDec(drMHtsB16x02Meisai("ZenkiFusokuGaku"))
        drMHtsB16x02("TokiAllShokyakuLimitTotal") = NDec(drMHtsB16x02("TokiAllShokyakuLimitTotal")) + NDec(drMHtsB16x02Meisai("TokiAllShokyakuLimitTotal"))
        drMHtsB16x02("TokiShokyakuGaku") = NDec(drMHtsB16x02("TokiShokyakuGaku")) + NDec(drMHtsB16x02Meisai("TokiShokyakuGaku"))
        drMHtsB16x02("SashihikiShokyakuGakuFusoku") = NDec(drMHtsB16x02("SashihikiShokyakuGakuFusoku")) + NDec(drMHtsB16x02Meisai("SashihikiShokyakuGakuFusoku"))
        drMHtsB16x02("SashihikiShokyakuGakuChoka") = NDec(drMHtsB16x02("SashihikiShokyakuGakuChoka")) + NDec(drMHtsB16x02Meisai("SashihikiShokyakuGakuChoka"))
        drMHtsB16x02("ChokaZenkiKurikoshiGakuSoto") = NDec(drMHtsB16x02("ChokaZenkiKurikoshiGakuSoto")) + NDec(drMHtsB16x02Meisai("ChokaZenkiKurikoshiGakuSoto"))
        drMHtsB16x02("ChokaZenkiKurikoshiGaku") = NDec(drMHtsB16x02("ChokaZenkiKurikoshiGaku")) + NDec(drMHtsB16x02Meisai("ChokaZenkiKurikoshiGaku"))
        drMHtsB16x02("ChokaTokiNinyoFusokuGaku") = NDec(drMHtsB16x02("ChokaTokiNinyoFusokuGaku")) + NDec(drMHtsB16x02Meisai("ChokaTokiNinyoFusokuGaku"))
        drMHtsB16x02("ChokaTokiNinyoTsumitateGaku") = NDec(drMHtsB16x02("ChokaTokiNinyoTsumitateGaku")) + NDec(drMHtsB16x02Meisai("ChokaTokiNinyoTsumitateGaku"))
        drMHtsB16x02("ChokaYokukiKurikoshiGaku") = NDec(drMHtsB16x02("ChokaYokukiKurikoshiGaku")) + NDec(drMHtsB16x02Meisai("ChokaYokukiKurikoshiGaku"))
        drMHtsB16x02("FusokuYokukiKurikoshiFusokuGaku") = NDec(drMHtsB16x02("FusokuYokukiKurikoshiFusokuGaku")) + NDec(drMHtsB16x02Meisai("FusokuYokukiKurikoshiFusokuGaku"))
        drMHtsB16x02("FusokuTokiRoundGaku") = NDec(drMHtsB16x02("FusokuTokiRoundGaku")) + NDec(drMHtsB16x02Meisai("FusokuTokiRoundGaku"))
        drMHtsB16x02("FusokuYokukiKurikoshiGaku") = NDec(drMHtsB16x02("FusokuYokukiKurikoshiGaku")) + NDec(drMHtsB16x02Meisai("FusokuYokukiKurikoshiGaku"))
        drMHtsB16x02("FusokuYokukiKurikoshiZenkiGaku") = NDec(drMHtsB16x02("FusokuYokukiKurikoshiZenkiGaku")) + NDec(drMHtsB16x02Meisai("FusokuYokukiKurikoshiZenkiGaku"))
        drMHtsB16x02("FusokuYokukiKurikoshiTokiGaku") = NDec(drMHtsB16x02("FusokuYokukiKurikoshiTokiGaku")) + NDec(drMHtsB16x02Meisai("FusokuYokukiKurikoshiTokiGaku"))
        drMHtsB16x02("MergerSpecialShokyakuFusokuGaku") = NDec(drMHtsB16x02("MergerSpecialShokyakuFusokuGaku")) + NDec(drMHtsB16x02Meisai("MergerSpecialShokyakuFusokuGaku"))

        drMHtsB16x02Meisai = Nothing
        Return ds
    End Function
End Class
End Namespace
