' Fills the first row of M_HtsB06x09 with research-expense tax credit figures. It reads the first
' rows of the basic info, B01, B06x11 and special-credit work tables and writes the results back
' into the same DataSet. CalcControl and CalcBeppyo both just run Calc, so every table that Calc
' names needs at least one row. Calc works in a fixed order: the increase ratio and the
' expense-to-sales ratio, then a base rate picked from three cases, an add-on and a
' cutoff-dependent cap, and finally the credit limit, the tax-based ceiling and the current-period
' deduction. Columns written early are read back later.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.BusinessLogic2025
''' <summary>
''' HtsB06x09CalcLogicクラス
''' </summary>
<ClassVersionAttribute("11.4.0")> _
Public Class HtsB06x09CalcLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Calc updates the rows in place and returns the same DataSet, so the argument and the return
    ''' value refer to one object.
    ''' </summary>
    Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

        ' 計算処理実行
        ds = Me.Calc(UserContext, ds)

        Return ds
    End Function

    ''' <summary>
    ''' Takes the same path as CalcControl; the two entry points differ only by name.
    ''' </summary>
    Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet


        ' 計算処理実行
        ds = Me.Calc(UserContext, ds)

        Return ds
    End Function

    Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

        ' 明細書データセット取得

        'HtsB06x09(別表六(九))
        Dim HtsB06x09Row As DataRow = ds.Tables("M_HtsB06x09").Rows(0)

        '基本情報
        Dim HtsBasicInfoRow As DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)

        'HtsB01(別表一)
        Dim HtsB01Row As DataRow = ds.Tables("M_HtsB01").Rows(0)

        'HtsB06x11(別表六(十一))
        Dim HtsB06x11Row As DataRow = ds.Tables("M_HtsB06x11").Rows(0)

        'HtsTokubetsuKojoMeisai(特別控除ワーク)
        Dim HtsTokubetsuKojoMeisaiRow As DataRow = ds.Tables("M_HtsTokubetsuKojoMeisai").Rows(0)

        '20170105 障害対応(積送番号:165) No37 START
        HtsB06x09Row("KojoTaishoShikenKenkyuhiGaku") = NDec(HtsBasicInfoRow("TokubetsuKenkyuhiIgai")) + NDec(HtsB06x09Row("KojoTaishoTokubetsuShikenKenkyuhiGaku"))
        '20170105 障害対応(積送番号:165) No37 END

        '①調整比較試験研究費の額
        HtsB06x09Row("HikakuShikenKenkyuhi") = NDec(HtsB06x11Row("ChoseiHikakuShikenGaku"))

        '②増減試験研究費の額
        HtsB06x09Row("ZogenShikenKenkyuhi") = NDec(HtsBasicInfoRow("ShikenKenkyuhi")) - NDec(HtsB06x09Row("HikakuShikenKenkyuhi"))

        '増減試験研究費割合(増減試験研究費の額/比較試験研究費の額)
        Dim ZogenShikenKenkyuhiRate As Decimal = 0

        ' A zero comparison amount would divide by zero, so the stored ratio is forced to 0 and
        ' the local ratio stays 0. A zero comparison amount is also one of the conditions that set
        ' KurinoageSagesawaflg below.
        If NDec(HtsB06x09Row("HikakuShikenKenkyuhi")) = 0 Then
            HtsB06x09Row("ZogenShikenKenkyuhiRate") = 0D
        Else
            ' The unrounded local ratio feeds every later rate formula, while only the row value
            ' is truncated to three decimals; e.g. 150 / 1,000 = 0.15.
            ZogenShikenKenkyuhiRate = NDec(HtsB06x09Row("ZogenShikenKenkyuhi")) / NDec(HtsB06x09Row("HikakuShikenKenkyuhi"))
            HtsB06x09Row("ZogenShikenKenkyuhiRate") = RoundDown(ZogenShikenKenkyuhiRate, 3)

        End If

        ' 試験研究費割合(試験研究費の額/平均売上金額)
        Dim ShikenKenkyuhiRate As Decimal = 0

        ' 対象事業年度開始日が2026/03/31以前の場合のみ試験研究費割合を求める
        If UserContext.Komonsaki.FromJigyoNendo <= DateValue("2026/03/31") Then
            ' The expense-to-sales ratio is computed only for years that start on or before the
            ' cutoff date. For later years ShikenKenkyuhiRate stays 0, so both add-on rates below
            ' come out 0.
            HtsB06x09Row("HeikinUriageKingaku") = NDec(HtsB06x11Row("HeikinUriage"))
            If NDec(HtsB06x09Row("HeikinUriageKingaku")) = 0 Then
                HtsB06x09Row("ShikenKenkyuhiRate") = 0D
            Else
                ShikenKenkyuhiRate = NDec(HtsBasicInfoRow("ShikenKenkyuhi")) / NDec(HtsB06x09Row("HeikinUriageKingaku"))
                HtsB06x09Row("ShikenKenkyuhiRate") = RoundDown(ShikenKenkyuhiRate, 3)
            End If

        Else
            ' For later years these two columns are cleared to DBNull instead of being set to 0.
            HtsB06x09Row("HeikinUriageKingaku") = DBNull.Value
            HtsB06x09Row("ShikenKenkyuhiRate") = DBNull.Value
        End If


        ' 比較試験研究費が0 または 設立一年以内の事業年度である場合、税額控除割合を8.5/100とする
        If NDec(HtsB06x09Row("HikakuShikenKenkyuhi")) = 0 OrElse NBool(HtsB06x09Row("SetsuritsuJigyonendoKbn")) Then
            ' 設立一年以内の事業年度の場合
            HtsB06x09Row("ZeigakuKojoSetsuRitsuJigyouNendo") = 0.085D
        Else

            ' This column is read back only when KurinoageSagesawaflg is 1, which cannot happen in
            ' this branch.
            HtsB06x09Row("ZeigakuKojoSetsuRitsuJigyouNendo") = 0D

        End If


        ' Set under the same condition as the 8.5/100 rate. When it is 1, that fixed rate
        ' overrides both ratio-based formulas below.
        Dim KurinoageSagesawaflg As Integer = 0

        If NDec(HtsB06x09Row("HikakuShikenKenkyuhi")) = 0 OrElse NBool(HtsB06x09Row("SetsuritsuJigyonendoKbn")) Then
            KurinoageSagesawaflg = 1
        End If


        ' 増減試験研究費割合が12/100を超える場合の控除割合を求めるかどうか
        Dim zeigakuKojoRateOver7Per As Boolean = False

        ' 増減試験研究費割合が12/100以下の場合の控除割合を求めるかどうか
        Dim KojoRateOver7PerOverFirePerVerTemp As Boolean = False

        ' 増減試験研究費割合が12/100を超える場合の控除割合
        Dim KojoRateOver7PerTempAmount As Decimal = 0

        ' 増減試験研究費割合が12/100以下の場合の控除割合
        Dim KojoRateOver7PerOverFirePer As Decimal = 0

        ' 試験研究費割合が10/100を超える場合の加算割合
        Dim JigyoSeichoToushiKasanRate As Decimal = 0

        ' 税額控除割合
        Dim zeigakuKojoRate As Decimal = 0


        ' 繰り上げ・下げ 繰り上げ
        If KurinoageSagesawaflg = 1 Then
            ' 繰り上げ・下げ 繰り上げ
            zeigakuKojoRateOver7Per = False


        ElseIf (0.12D < ZogenShikenKenkyuhiRate AndAlso UserContext.Komonsaki.FromJigyoNendo <= DateValue("2026/03/31")) Then
            ' 条件 増減試験研究費割合 > 12/100 AND 対象事業年度開始日が2026/03/31以前の場合
            zeigakuKojoRateOver7Per = True

        Else ' それ以外の場合

            zeigakuKojoRateOver7Per = False
        End If

        If zeigakuKojoRateOver7Per = True Then
            ' Above 12/100 the rate rises by 0.375 per unit of ratio over 0.12. For example, ratio
            ' 0.15 gives 0.115 + 0.03 × 0.375 = 0.12625, stored as 0.126. This branch also needs
            ' the year to start by the cutoff, so later years always take the lower formula.
            KojoRateOver7PerTempAmount = 0.115D + ((ZogenShikenKenkyuhiRate - 0.12D) * 0.375D)
        Else
            KojoRateOver7PerTempAmount = 0
        End If

        ' The row gets the truncated value, but the untruncated KojoRateOver7PerTempAmount is what
        ' feeds zeigakuKojoRate.
        HtsB06x09Row("ZogenShikenKenkyuhiRateOver2") = RoundDown(KojoRateOver7PerTempAmount, 3)

        If KurinoageSagesawaflg = 1 Then

            '     [繰り上げ・下げ 繰り上げ]の場合
            KojoRateOver7PerOverFirePerVerTemp = False

        ElseIf zeigakuKojoRateOver7Per = True Then

            ' The two formula flags are mutually exclusive, so exactly one of the three base-rate
            ' cases applies.
            KojoRateOver7PerOverFirePerVerTemp = False

        Else

            ' 以降、[繰り上げ・下げ 繰り下げ] AND 増減試験研究費割合 <= 12/100
            KojoRateOver7PerOverFirePerVerTemp = True

        End If

        If KojoRateOver7PerOverFirePerVerTemp Then

            ' At or below 12/100 the rate falls by 0.25 per unit under 0.12. Ratio 0 gives 0.115 −
            ' 0.12 × 0.25 = 0.085. Ratio −0.5 gives −0.04, which the floor raises to 0.01.
            KojoRateOver7PerOverFirePer = 0.115D - ((0.12D - ZogenShikenKenkyuhiRate) * 0.25D)
            ' 下限は1/100
            If Convert.ToDouble(KojoRateOver7PerOverFirePer) < 0.01 Then
                KojoRateOver7PerOverFirePer = 0.01D
            End If

        Else
            KojoRateOver7PerOverFirePer = 0

        End If

        HtsB06x09Row("ZogenShikenKenkyuhiRateOver3") = RoundDown(KojoRateOver7PerOverFirePer, 3)

        ' 試験研究費割合が10/100を超える場合の加算割合(上限10/100)
        If 0.1D < ShikenKenkyuhiRate Then
            ' The add-on is half the excess over 0.1, capped at 0.1; e.g. ratio 0.2 gives 0.05,
            ' and any ratio above 0.3 hits the cap.
            JigyoSeichoToushiKasanRate = (ShikenKenkyuhiRate - 0.1D) * 0.5D
            If 0.1D < JigyoSeichoToushiKasanRate Then
                JigyoSeichoToushiKasanRate = 0.1D
            End If
        Else
            JigyoSeichoToushiKasanRate = 0
        End If
        HtsB06x09Row("ZeigakuKojoRateOver10Per") = RoundDown(JigyoSeichoToushiKasanRate, 3)

        ' The first case reads the column written near the top of Calc, so that write must stay
        ' before this point.
        If KurinoageSagesawaflg = 1 Then
            ' [繰り上げ・下げ 繰り上げ]または設立一年以内の事業年度の場合
            zeigakuKojoRate = NDec(HtsB06x09Row("ZeigakuKojoSetsuRitsuJigyouNendo"))

        ElseIf zeigakuKojoRateOver7Per = True Then
            ' 増減試験研究費割合 > 12/100 AND 対象事業年度開始日が2026/03/31以前の場合

            zeigakuKojoRate = KojoRateOver7PerTempAmount

        Else ' それ以外の場合

            zeigakuKojoRate = KojoRateOver7PerOverFirePer

        End If


        If JigyoSeichoToushiKasanRate = 0 Then
            HtsB06x09Row("zeigakuKojoRate") = zeigakuKojoRate
        Else
            ' The add-on scales the base rate instead of adding to it: a base of 0.126 with add-on
            ' 0.05 gives 0.126 × 1.05 = 0.1323.
            HtsB06x09Row("zeigakuKojoRate") = zeigakuKojoRate + (zeigakuKojoRate * JigyoSeichoToushiKasanRate)
        End If

        ' 税額控除割合の上限
        If UserContext.Komonsaki.FromJigyoNendo <= DateValue("2026/03/31") Then
            ' 対象事業年度開始日が2026/03/31以前の場合は、割合は最大14/100となる
            If NDec(HtsB06x09Row("zeigakuKojoRate")) > 0.14 Then
                ' The cap is 0.14 for years starting by the cutoff and 0.1 after it. Truncation to
                ' three decimals happens only after capping.
                HtsB06x09Row("zeigakuKojoRate") = 0.14D
            End If
        ElseIf NDec(HtsB06x09Row("zeigakuKojoRate")) > 0.1 Then
            ' 対象事業年度開始日が2026/04/01以降の場合は、割合は最大10/100となる
            HtsB06x09Row("zeigakuKojoRate") = 0.1D
        End If
        ' 小数点以下3位未満の端数を切り捨てる
        HtsB06x09Row("zeigakuKojoRate") = RoundDown(NDec(HtsB06x09Row("zeigakuKojoRate")), 3)


        ' 税額控除限度額
        If NBool(HtsBasicInfoRow("TokuteiZeigakuKojoKiteiTekiyoKahi")) Then
            ' DataRow column lookup falls back to a case-insensitive match, so this reads the
            ' capped, truncated rate written as zeigakuKojoRate. The product is truncated to a
            ' whole number, e.g. 1,234,567 × 0.132 = 162,962.844 gives 162,962. When the flag is
            ' off the limit is 0, so the deductible amount below is also 0.
            HtsB06x09Row("ZeigakuKojoGendogaku") = RoundDown(NDec(HtsB06x09Row("KojoTaishoShikenKenkyuhiGaku")) * NDec(HtsB06x09Row("ZeigakuKojoRate")), 0)

        Else
            HtsB06x09Row("ZeigakuKojoGendogaku") = 0D
        End If

        ' 当期の法人税の額　＝　当期税額（別表一の当期法人税）
        If Not (NBool(HtsB06x09Row("TokiHojinzeigakuKbn"))) Then
            ' The B01 tax is copied only when TokiHojinzeigakuKbn is off, so a value entered with
            ' the flag on is kept.
            HtsB06x09Row("TokiHojinzeigaku") = NDec(HtsB01Row("HojinZei"))
        End If

        ' 増減試験研究費割合が4/100を超える場合の加算割合を求めるかどうか
        Dim zeigakuKojoRateOver4Per As Boolean = False

        ' 増減試験研究費割合が-4/100未満の場合の減算割合を求めるかどうか
        Dim zeigakuKojoRateUnderMinus4Per As Boolean = False

        ' 増減試験研究費割合が4/100を超える場合の加算割合
        Dim KojoRateOver4PerAmount As Decimal = 0

        ' 増減試験研究費割合が-4/100未満の場合の減算割合
        Dim KojoRateUnderMinus4PerAmount As Decimal = 0

        ' 試験研究費割合が10/100を超える場合の特例加算割合
        Dim TokureiKasanRate As Decimal = 0

        ' These three add-on rates are computed only for years starting by the cutoff; later years
        ' get DBNull in their columns.
        If UserContext.Komonsaki.FromJigyoNendo <= DateValue("2026/03/31") Then

            If KurinoageSagesawaflg = 1 Then
                zeigakuKojoRateOver4Per = False
            ElseIf 0.04D < ZogenShikenKenkyuhiRate Then
                zeigakuKojoRateOver4Per = True
            Else
                zeigakuKojoRateOver4Per = False
            End If

            If zeigakuKojoRateOver4Per Then
                ' Above 4/100 the add-on is 0.625 per unit over 0.04, capped at 0.05. Ratio 0.1
                ' gives 0.0375, and ratio 0.12 already reaches 0.05.
                KojoRateOver4PerAmount = (ZogenShikenKenkyuhiRate - 0.04D) * 0.625D
                ' 上限は5/100
                If 0.05D < KojoRateOver4PerAmount Then
                    KojoRateOver4PerAmount = 0.05D
                End If
            Else
                KojoRateOver4PerAmount = 0
            End If
            HtsB06x09Row("ZogenShikenKenkyuhiRateOver4") = RoundDown(KojoRateOver4PerAmount, 3)

            If KurinoageSagesawaflg = 1 Then
                zeigakuKojoRateUnderMinus4Per = False
            ElseIf 0.1D < ShikenKenkyuhiRate Then
                ' An expense-to-sales ratio over 0.1 blocks the negative adjustment, even when the
                ' increase ratio is below −0.04.
                zeigakuKojoRateUnderMinus4Per = False
            ElseIf ZogenShikenKenkyuhiRate < -0.04D Then
                zeigakuKojoRateUnderMinus4Per = True
            Else
                zeigakuKojoRateUnderMinus4Per = False
            End If

            If zeigakuKojoRateUnderMinus4Per Then
                ' The reduction mirrors the increase rule: ratio −0.1 gives −0.06 × 0.625 =
                ' −0.0375, floored at −0.05. When the flag is false the amount stays 0.
                KojoRateUnderMinus4PerAmount = (ZogenShikenKenkyuhiRate + 0.04D) * 0.625D
                ' 下限は-5/100
                If KojoRateUnderMinus4PerAmount < -0.05D Then
                    KojoRateUnderMinus4PerAmount = -0.05D
                End If
            End If
            HtsB06x09Row("ZogenShikenKenkyuhiRateOver5") = RoundDown(KojoRateUnderMinus4PerAmount, 3)

            If 0.1D < ShikenKenkyuhiRate Then
                ' The special add-on is twice the excess over 0.1, capped at 0.1; ratio 0.13 gives
                ' 0.06.
                TokureiKasanRate = (ShikenKenkyuhiRate - 0.1D) * 2
                ' 上限は10/100
                If 0.1D < TokureiKasanRate Then
                    TokureiKasanRate = 0.1D
                End If
            Else
                TokureiKasanRate = 0
            End If
            HtsB06x09Row("TokureiKasanRate") = RoundDown(TokureiKasanRate, 3)

        Else
            HtsB06x09Row("ZogenShikenKenkyuhiRateOver4") = DBNull.Value
            HtsB06x09Row("ZogenShikenKenkyuhiRateOver5") = DBNull.Value
            HtsB06x09Row("TokureiKasanRate") = DBNull.Value
        End If

        ' 当期税額基準額に係る加算割合
        Dim KasanRate As Decimal = 0

        ' A negative adjustment replaces the positive ones. Otherwise the larger of the increase
        ' add-on and the special add-on is used, both read back from their truncated columns.
        If zeigakuKojoRateUnderMinus4Per Then
            KasanRate = NDec(HtsB06x09Row("ZogenShikenKenkyuhiRateOver5"))
        Else
            KasanRate = System.Math.Max(NDec(HtsB06x09Row("ZogenShikenKenkyuhiRateOver4")), NDec(HtsB06x09Row("TokureiKasanRate")))
        End If

        ' 当期税額基準額(ベンチャー企業は40/100、それ以外は25/100に加算割合を加える)
        If NBool(HtsB06x09Row("VentureCompanyKbn")) Then
            ' Venture companies start from 0.4 and others from 0.25. For example, a tax of
            ' 1,000,000 with add-on 0.05 gives 300,000 for a non-venture company.
            HtsB06x09Row("KenkyuhiTokiZeigakuKijungaku2") = RoundDown(NDec(HtsB06x09Row("TokiHojinzeigaku")) * (0.4D + KasanRate), 0)
        Else
            HtsB06x09Row("KenkyuhiTokiZeigakuKijungaku2") = RoundDown(NDec(HtsB06x09Row("TokiHojinzeigaku")) * (0.25D + KasanRate), 0)
        End If

        ' 控除可能額
        HtsB06x09Row("SogakuKojoKanogaku") = System.Math.Min(NDec(HtsB06x09Row("ZeigakuKojoGendogaku")), NDec(HtsB06x09Row("KenkyuhiTokiZeigakuKijungaku2")))

        ' 超過控除額
        HtsB06x09Row("SogakuChokaKoseigaku") = NDec(HtsTokubetsuKojoMeisaiRow("ShikenkenkyuhiChokaKoseigakuToki"))

        ' 当期控除額
        HtsB06x09Row("SogakuTokiKojoGaku") = NDec(HtsB06x09Row("SogakuKojoKanogaku")) - NDec(HtsB06x09Row("SogakuChokaKoseigaku"))


        ' An excess amount larger than the deductible amount would make the deduction negative, so
        ' it is clamped to 0.
        If NDec(HtsB06x09Row("SogakuTokiKojoGaku")) < 0 Then

            HtsB06x09Row("SogakuTokiKojoGaku") = 0D

        End If

        Return ds

    End Function

End Class
End Namespace
