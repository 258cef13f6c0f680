' Computes a second research-expense credit variant into the first row of M_HtsB06x10 from the
' same source tables, plus the first-year flag already stored in M_HtsB06x09. Calc derives the
' increase and expense-to-sales ratios, then a base rate with a 12/100 floor, an add-on and a
' 17/100 cap. It then computes the credit limit, the tax-based ceiling and the current-period
' deduction. CalcControl and CalcBeppyo only delegate to Calc, and each table read must hold at
' least one row.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.BusinessLogic2025
''' <summary>
''' HtsB06x10CalcLogicクラス
''' </summary>
Public Class HtsB06x10CalcLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Calc updates the rows in place and returns the same DataSet.
    ''' </summary>
    Public Function CalcControl(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' 計算処理を実行
        ds = Me.Calc(userContext, ds)

        Return ds
    End Function

    Public Function CalcBeppyo(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' 計算処理を実行
        ds = Me.Calc(userContext, ds)

        Return ds
    End Function

    Public Function Calc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' 別表六(十)
        Dim htsB06x10 As DataRow = ds.Tables("M_HtsB06x10").Rows(0)

        ' 基本情報
        Dim htsBasicInfo As DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)

        ' 別表一
        Dim htsB01 As DataRow = ds.Tables("M_HtsB01").Rows(0)

        ' 設立一年以内の事業年度であるかどうか
        Dim isSetsuritsuJigyonendo As Boolean = NBool(ds.Tables("M_HtsB06x09").Rows(0)("SetsuritsuJigyonendoKbn"))

        ' 別表六(十一)
        Dim htsB06x11 As DataRow = ds.Tables("M_HtsB06x11").Rows(0)

        ' 特別控除ワーク
        Dim tokubetsuKojoMeisai As DataRow = ds.Tables("M_HtsTokubetsuKojoMeisai").Rows(0)


        ' 20170105 障害対応（積送番号:165) No.37 START
        ' 控除対象試験研究費の額
        htsB06x10("KojoTaishoShikenKenkyuhiGaku") = NDec(htsBasicInfo("TokubetsuKenkyuhiIgai")) + NDec(htsB06x10("KojoTaishoTokubetsuShikenKenkyuhiGaku"))
        ' 20170105 障害対応（積送番号:165) No.37 END

        Dim hikakuShikenKenkyuhiRate As Decimal
        Dim shikenKenkyuhiRate As Decimal
        Dim zeigakuKojoSetsuRitsuJigyouNendo As Decimal
        Dim zeigakuKojoMin As Decimal

        ' These zeros stay in place when a divisor is zero and then flow into the rate formulas.
        hikakuShikenKenkyuhiRate = 0
        shikenKenkyuhiRate = 0
        zeigakuKojoSetsuRitsuJigyouNendo = 0

        ' ①　別表六(十一)の調整比較試験研究費の額
        htsB06x10("HikakuShikenKenkyuhi") = NDec(htsB06x11("ChoseiHikakuShikenGaku"))

        ' ②　当期の試験研究費の額－①
        htsB06x10("ZogenShikenKenkyuhi") = NDec(htsBasicInfo("ShikenKenkyuhi")) - NDec(htsB06x10("HikakuShikenKenkyuhi"))

        ' 増減試験研究費割合
        If NDec(htsB06x10("HikakuShikenKenkyuhi")) = 0 Then
            ' A zero comparison amount would divide by zero, so the ratio stays 0. The base rate
            ' below takes the fixed 0.12 path under the same condition.
            hikakuShikenKenkyuhiRate = 0
        Else
            hikakuShikenKenkyuhiRate = NDec(htsB06x10("ZogenShikenKenkyuhi")) / NDec(htsB06x10("HikakuShikenKenkyuhi"))
        End If
        htsB06x10("ZogenShikenKenkyuhiRate") = RoundDown(hikakuShikenKenkyuhiRate, 3)

        ' 20170105 障害対応(積送番号:165) No.44 START
        ' 平均売上金額　別表六(十一)
        htsB06x10("HeikinUriageKingaku") = NDec(htsB06x11("HeikinUriage"))
        ' 20170105 障害対応(積送番号:165) No.44 END

        ' 試験研究費割合
        If NDec(htsB06x10("HeikinUriageKingaku")) = 0 Then
            shikenKenkyuhiRate = 0
        Else
            ' Unlike the B06x09 calculation, this ratio is computed for every year, so the add-on
            ' below applies in all years.
            shikenKenkyuhiRate = NDec(htsBasicInfo("ShikenKenkyuhi")) / NDec(htsB06x10("HeikinUriageKingaku"))
        End If
        htsB06x10("ShikenKenkyuhiRate") = RoundDown(shikenKenkyuhiRate, 3)

        ' 税額控除割合
        If NDec(htsB06x10("HikakuShikenKenkyuhi")) = 0 OrElse isSetsuritsuJigyonendo Then

            ' 比較試験研究費が0 または 設立一年以内の事業年度の場合
            zeigakuKojoSetsuRitsuJigyouNendo = 0.12D

        Else
            ' Above 0.12 the rate rises by 0.375 per unit, so ratio 0.2 gives 0.12 + 0.08 × 0.375
            ' = 0.15. Any ratio at or below 0.12 ends at the 0.12 floor. After this step the
            ' unrounded local is used, not the stored column.
            zeigakuKojoSetsuRitsuJigyouNendo = NDec(0.12D + ((hikakuShikenKenkyuhiRate - 0.12D) * 0.375D))

            ' 下限は12/100
            If zeigakuKojoSetsuRitsuJigyouNendo < 0.12D Then
                zeigakuKojoSetsuRitsuJigyouNendo = 0.12D
            End If

        End If

        htsB06x10("ZeigakuKojoRate") = RoundDown(zeigakuKojoSetsuRitsuJigyouNendo, 3)

        ' 試験研究費割合が10/100を超える場合の加算割合(上限10/100)
        zeigakuKojoMin = 0
        If 0.1D < shikenKenkyuhiRate Then
            ' The add-on is half the excess over 0.1, capped at 0.1; ratio 0.2 gives 0.05.
            zeigakuKojoMin = NDec((shikenKenkyuhiRate - 0.1D) * 0.5D)
            If 0.1D < zeigakuKojoMin Then
                zeigakuKojoMin = 0.1D
            End If
        Else
            zeigakuKojoMin = 0
        End If

        htsB06x10("ZeigakuKojoRateOver10Per") = RoundDown(zeigakuKojoMin, 3)

        ' 加算後の税額控除割合
        Dim zeigakuKojoRateCyo As Decimal = RoundDown(zeigakuKojoSetsuRitsuJigyouNendo + (zeigakuKojoSetsuRitsuJigyouNendo * zeigakuKojoMin), 3)

        ' 17/100を超える場合は17/100とする
        If 0.17D < zeigakuKojoRateCyo Then

            ' The add-on scales the base rate, and the result is truncated before the cap: 0.15 ×
            ' 1.05 = 0.1575 becomes 0.157, which is under 0.17 and is kept.
            htsB06x10("ZeigakuKojoRateResult") = 0.17D

        Else
            htsB06x10("ZeigakuKojoRateResult") = zeigakuKojoRateCyo
        End If

        ' 税額控除限度額
        If userContext.Komonsaki.FromJigyoNendo <= DateValue("2026/03/31") Then
            htsB06x10("ChushoKigyoKojoGendoGaku") = RoundDown(NDec(htsB06x10("KojoTaishoShikenKenkyuhiGaku")) * NDec(htsB06x10("ZeigakuKojoRateResult")), 0)

        Else
            ' Years after the cutoff use a flat 0.12 instead of the computed result rate.
            htsB06x10("ChushoKigyoKojoGendoGaku") = RoundDown(NDec(NDec(htsB06x10("KojoTaishoShikenKenkyuhiGaku")) * 0.12D), 0)

        End If

        '  当期の法人税の額　＝　当期税額（別表一の当期法人税）
        If Not (NBool(htsB06x10("TokiHojinzeigakuKbn"))) Then
            ' The B01 tax overwrites this column only when TokiHojinzeigakuKbn is off.
            htsB06x10("TokiHojinzeigaku") = NDec(htsB01("HojinZei"))
        End If

        If userContext.Komonsaki.FromJigyoNendo <= DateValue("2026/03/31") Then

            ' 増減試験研究費割合が12/100を超える場合
            If 0.12D < hikakuShikenKenkyuhiRate Then
                ' A fixed 0.35 applies whenever the unrounded increase ratio exceeds 0.12.
                htsB06x10("ZeigakuKojoRateOver5Per") = 0.35D
            Else
                htsB06x10("ZeigakuKojoRateOver5Per") = 0D
            End If


            ' 試験研究費割合が10/100を超える場合の特例加算割合

            If 0.1D < shikenKenkyuhiRate Then
                ' The value is truncated before capping; ratio 0.13 gives 0.06.
                htsB06x10("TokureiKasanRate") = RoundDown(NDec((shikenKenkyuhiRate - 0.1D) * 2), 3)

                ' 上限は10/100
                If 0.1D < NDec(htsB06x10("TokureiKasanRate")) Then
                    htsB06x10("TokureiKasanRate") = 0.1D
                End If


            Else
                htsB06x10("TokureiKasanRate") = 0D
            End If
        Else
            '20170105 障害対応(積送番号:165) No.41 START
            htsB06x10("ZeigakuKojoRateOver5Per") = DBNull.Value
            htsB06x10("TokureiKasanRate") = DBNull.Value
            '20170105 障害対応(積送番号:165) No.41 END
        End If

        ' 当期税額基準額に係る割合　25/100＋特例加算割合 と 上記割合 のいずれか大きい割合

        Dim zeigakuKojoRate As Decimal = 25 / 100D

        ' For example, special add-on 0.06 gives 0.31, while an increase ratio above 0.12 yields
        ' 0.35, so 0.35 wins.
        zeigakuKojoRate = System.Math.Max(NDec(25 / 100D + NDec(htsB06x10("TokureiKasanRate"))), NDec(htsB06x10("ZeigakuKojoRateOver5Per")))

        ' 当期税額基準額
        htsB06x10("KenkyuhiTokiZeigakuKijungaku") = RoundDown(NDec(htsB06x10("TokiHojinzeigaku")) * zeigakuKojoRate, 0)

        ' 控除可能額
        htsB06x10("SogakuKojoKanogaku") = System.Math.Min(NDec(htsB06x10("ChushoKigyoKojoGendoGaku")), NDec(htsB06x10("KenkyuhiTokiZeigakuKijungaku")))

        ' 超過控除額
        htsB06x10("SogakuChokaKoseigaku") = NDec(tokubetsuKojoMeisai("ChushoShikenkenkyuhiChokaKoseigakuToki"))

        ' 当期控除額
        htsB06x10("SogakuTokiKojoGaku") = NDec(htsB06x10("SogakuKojoKanogaku")) - NDec(htsB06x10("SogakuChokaKoseigaku"))
        ' An excess amount larger than the deductible amount is clamped to a deduction of 0.
        If NDec(htsB06x10("SogakuTokiKojoGaku")) < 0 Then
            htsB06x10("SogakuTokiKojoGaku") = 0D

        End If


        Return ds

    End Function
End Class
End Namespace
