' Derives rates and carry-in limit amounts for the first row of the M_HtsB11x02 table and writes
' them back into that row. CalcControl and CalcBeppyo both delegate to Calc, which changes the row
' in place and returns the same DataSet. Calc runs in a fixed order: the HempinRitsu ratio, the
' BaibaiSashihikiRieki margin and its BaibaiRiekiRitsu ratio, the KuriireLimitKijunLimitGakuBunshi
' step from the client's fiscal-year start, and finally the limit and excess for the basis chosen
' by KuriireLimitCalcKijunKbn. Each later step reads columns or locals set by an earlier one, so
' the steps cannot be reordered.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Data.Database
Imports Jalnorex.Pap05.Framework.DataAccess
Imports System.Data
Imports Jalnorex.Pap05.Framework.Library.Math
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.BusinessLogic2025
    ''' <summary>
    ''' 申請情報算出ロジッククラス
    ''' </summary>
    ''' <remarks></remarks>
    <ClassVersion("1.0.1")>
    Public Class HtsB11x02CalcLogic
        Inherits BusinessLogicBase
#Region "コンストラクタ"
        Sub New()
        End Sub
#End Region

#Region "個別ロジック"
        ''' <summary>
        ''' 算出を行う(画面)
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="ds"></param>
        ''' <returns></returns>
        Public Function CalcControl(UserContext As UserContextData, ds As DataSet) As DataSet

            ' Same calculation as the report path; because the row is changed in place, the
            ' caller's DataSet already holds the results.
            ds = Me.Calc(UserContext, ds)

            Return ds

        End Function


        ''' <summary>
        ''' 算出を行う(帳票)
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="ds"></param>
        ''' <returns></returns>
        Public Function CalcBeppyo(UserContext As UserContextData, ds As DataSet) As DataSet

            ' Shares Calc with the screen path; nothing report-specific happens here.
            ds = Me.Calc(UserContext, ds)

            Return ds

        End Function

        ''' <summary>
        ''' 算出を行う
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="ds"></param>
        ''' <returns></returns>
        Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' Requires the M_HtsB11x02 table to hold at least one row; only row 0 is read and
            ' updated, and any other rows are ignored.
            Dim dr As DataRow = ds.Tables("M_HtsB11x02").Rows(0)

            'ヘンピン率、売上情報ヘンピン率
            Dim HempinRitsu As Decimal

            ' Like HempinRitsu, this local keeps the unrounded quotient for the limit products,
            ' while the column receives a value truncated to three places; it stays 0 whenever the
            ' ratio column is forced to 0.
            Dim BaibaiRiekiRitsu As Decimal

            '-----------------------------------------
            'ヘンピン率、売上情報ヘンピン率の算出
            '-----------------------------------------
            '０除算を避けるため、分母が0の場合はヘンピン率を0にしておく
            If NDec(dr("HempinUriageDaka")) = 0 Then
                ' The local HempinRitsu stays at its default 0 here, so either limit computed
                ' below also comes out 0.
                dr("HempinRitsu") = 0D
            ElseIf NDec(dr("HempinBaibaiTotal")) > NDec(dr("HempinUriageDaka")) Then
                ' Caps the ratio at 1 when the numerator exceeds the denominator, e.g. 120 over
                ' 100 gives 1 rather than 1.2.
                HempinRitsu = 1
                dr("HempinRitsu") = 1D
            Else
                HempinRitsu = Math.Divide(NDec(dr("HempinBaibaiTotal")), _
                                   NDec(dr("HempinUriageDaka")), _
                                   10)

                ' The column gets the truncated value, e.g. 0.2567 becomes 0.256, but the limit
                ' calculation below multiplies by the unrounded local.
                dr("HempinRitsu") = Math.RoundDown(HempinRitsu, 3)
            End If

            'Ａ１．売上差引利益
            'Ａ２．売上利益率
            dr("BaibaiSashihikiRieki") = ((NDec(dr("BaibaiUriageDaka"))) - (NDec(dr("BaibaiUriageGenka"))))

            '０除算を避けるため、分母が0の場合は売上利益率を0にしておく
            If NDec(dr("BaibaiUriageDaka")) = 0 Then
                ' Zero sales leave the local at 0 as well, which makes the later limit 0.
                dr("BaibaiRiekiRitsu") = 0D
            ElseIf NDec(dr("BaibaiSashihikiRieki")) > NDec(dr("BaibaiUriageDaka")) Then
                BaibaiRiekiRitsu = 1
                dr("BaibaiRiekiRitsu") = 1D
            Else
                ' Reads back the BaibaiSashihikiRieki written just above, so that subtraction must
                ' stay before this step.
                BaibaiRiekiRitsu = Math.Divide(NDec(dr("BaibaiSashihikiRieki")),
                                   NDec(dr("BaibaiUriageDaka")),
                                   10)
                'ゼロ以下の場合は初期化する
                If BaibaiRiekiRitsu < 0 Then
                    dr("BaibaiRiekiRitsu") = 0
                    ' Nothing for a Decimal is 0, so a loss yields a zero limit below.
                    BaibaiRiekiRitsu = Nothing
                Else
                    ' E.g. a profit of 30,000 on sales of 100,000 gives 0.3 in both the column and
                    ' the local.
                    dr("BaibaiRiekiRitsu") = Math.RoundDown(BaibaiRiekiRitsu, 3)
                End If
            End If

            '限度額基準限度額　分子（１０等級）　１０/１０～１/１０まで
            If UserContext.Komonsaki.FromJigyoNendo <= DateValue("2021/03/31") Then
                ' A start on or before the first cutoff gets 10; each following April-to-March
                ' band lowers the value by one, down to 1. The limit formulas divide it by 10.
                dr("KuriireLimitKijunLimitGakuBunshi") = 10
            ElseIf DateValue("2021/04/01") <= UserContext.Komonsaki.FromJigyoNendo And UserContext.Komonsaki.FromJigyoNendo <= DateValue("2022/03/31") Then
                dr("KuriireLimitKijunLimitGakuBunshi") = 9
            ElseIf DateValue("2022/04/01") <= UserContext.Komonsaki.FromJigyoNendo And UserContext.Komonsaki.FromJigyoNendo <= DateValue("2023/03/31") Then
                dr("KuriireLimitKijunLimitGakuBunshi") = 8
            ElseIf DateValue("2023/04/01") <= UserContext.Komonsaki.FromJigyoNendo And UserContext.Komonsaki.FromJigyoNendo <= DateValue("2024/03/31") Then
                dr("KuriireLimitKijunLimitGakuBunshi") = 7
            ElseIf DateValue("2024/04/01") <= UserContext.Komonsaki.FromJigyoNendo And UserContext.Komonsaki.FromJigyoNendo <= DateValue("2025/03/31") Then
                dr("KuriireLimitKijunLimitGakuBunshi") = 6
            ElseIf DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo And UserContext.Komonsaki.FromJigyoNendo <= DateValue("2026/03/31") Then
                dr("KuriireLimitKijunLimitGakuBunshi") = 5
            ElseIf DateValue("2026/04/01") <= UserContext.Komonsaki.FromJigyoNendo And UserContext.Komonsaki.FromJigyoNendo <= DateValue("2027/03/31") Then
                dr("KuriireLimitKijunLimitGakuBunshi") = 4
            ElseIf DateValue("2027/04/01") <= UserContext.Komonsaki.FromJigyoNendo And UserContext.Komonsaki.FromJigyoNendo <= DateValue("2028/03/31") Then
                dr("KuriireLimitKijunLimitGakuBunshi") = 3
            ElseIf DateValue("2028/04/01") <= UserContext.Komonsaki.FromJigyoNendo And UserContext.Komonsaki.FromJigyoNendo <= DateValue("2029/03/31") Then
                dr("KuriireLimitKijunLimitGakuBunshi") = 2
            ElseIf DateValue("2029/04/01") <= UserContext.Komonsaki.FromJigyoNendo And UserContext.Komonsaki.FromJigyoNendo <= DateValue("2030/03/31") Then
                ' A start after the last band matches no branch, and the column keeps whatever
                ' value it already held.
                dr("KuriireLimitKijunLimitGakuBunshi") = 1
            End If


            '------------------------------------------------------
            ' 1-選択時
            '------------------------------------------------------
            If NStr(dr("KuriireLimitCalcKijunKbn")) = "0" Then

                '限度額基準限度額（売掛） 
                dr("KuriireLimitUrikakeKijunLimitGaku") = Math.RoundDown(NDec(dr("KuriireLimitUrikakeKijunTotal")) _
                                                                        * HempinRitsu _
                                                                        * BaibaiRiekiRitsu _
                                                                        * (NDec(dr("KuriireLimitKijunLimitGakuBunshi")) / 10), 0)

                '限度額基準限度額（売上）
                dr("KuriireLimitUriageKijunLimitGaku") = 0D

                '買掛額同時に発生希望要望額に対する超過額
                dr("KuriireLimitChokaGaku") = NDec(dr("TokiKuriireGaku")) - NDec(dr("KuriireLimitUrikakeKijunLimitGaku"))

                ' Worked example: a total of 1,000,000, HempinRitsu 0.25, BaibaiRiekiRitsu 0.3 and
                ' a numerator of 5 give 1,000,000 × 0.25 × 0.3 × 0.5 = 37,500. A TokiKuriireGaku
                ' of 50,000 then leaves an excess of 12,500, while 30,000 gives −7,500, which this
                ' check floors to 0.
                If NDec(dr("KuriireLimitChokaGaku")) < 0 Then
                    dr("KuriireLimitChokaGaku") = 0D
                End If

                '------------------------------------------------------
                ' 2-選択時
                '------------------------------------------------------
            ElseIf NStr(dr("KuriireLimitCalcKijunKbn")) = "1" Then

                '限度額基準限度額（売掛） 
                dr("KuriireLimitUrikakeKijunLimitGaku") = 0D

                '限度額基準限度額（売上）
                dr("KuriireLimitUriageKijunLimitGaku") = Math.RoundDown(NDec(dr("KuriireLimitUriageKijunTotal")) _
                                                                        * HempinRitsu _
                                                                        * BaibaiRiekiRitsu _
                                                                        * (NDec(dr("KuriireLimitKijunLimitGakuBunshi")) / 10), 0)

                '買掛額同時に発生希望要望額に対する超過額
                dr("KuriireLimitChokaGaku") = NDec(dr("TokiKuriireGaku")) - NDec(dr("KuriireLimitUriageKijunLimitGaku"))

                ' Same flooring as the other basis. Any KuriireLimitCalcKijunKbn other than "0" or
                ' "1" skips both branches and leaves the limit and excess columns unchanged.
                If NDec(dr("KuriireLimitChokaGaku")) < 0 Then
                    dr("KuriireLimitChokaGaku") = 0D
                End If

            End If

            ' Returns the same DataSet instance that was passed in.
            Return ds

        End Function
#End Region

    End Class

End Namespace
