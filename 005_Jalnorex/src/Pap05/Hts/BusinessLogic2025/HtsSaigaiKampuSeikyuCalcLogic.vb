' Fills two rows of M_HtsSaigaiKampuSeikyu: row 0 for the first carry-back year and row 1 for the
' second. Each row gets the same loss-year period and loss total, then its own refund. The
' loss-year period comes from M_HtsBasicInfo or the user context. Carry-back periods and loss
' amounts come from row 0 of M_HtsSaigaiKesson, whose SaigaiKessonKingaku is set by
' HtsSaigaiKessonCalcLogic.Calc, so running that first keeps the copied total current. Both rows
' run the same clamped chain: taxable income, tax, net tax, refund. Fields flagged by
' KurimodoshiSaigaiKessonKingakuKbn keep hand-entered values.
Option Explicit On
Option Strict On

Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.BusinessLogic2025

    Public Class HtsSaigaiKampuSeikyuCalcLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' Runs Calc and returns the same DataSet instance.
        ''' </summary>
        Public Function CalcControl(ByVal userContext As UserContextData, _
                                    ByVal ds As DataSet) As DataSet

            Call Me.Calc(userContext, ds)

            Return ds

        End Function

        ''' <summary>
        ''' Same delegation as CalcControl.
        ''' </summary>
        Public Function CalcBeppyo(ByVal userContext As UserContextData, _
                                   ByVal ds As DataSet) As DataSet

            Call Me.Calc(userContext, ds)

            Return ds

        End Function

        ''' <summary>
        ''' Updates the two rows in place; the income and tax inputs on each row must already be
        ''' present.
        ''' </summary>
        Public Function Calc(ByVal userContext As UserContextData, _
                                   ByVal ds As DataSet) As DataSet

            Dim r As DataRow
            Dim r2 As DataRow
            ' Indexing Rows(1) throws unless the table holds at least two rows.
            r = ds.Tables("M_HtsSaigaiKampuSeikyu").Rows(0)
            r2 = ds.Tables("M_HtsSaigaiKampuSeikyu").Rows(1)

            '災害欠損事業年度の期間
            If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "2" Then
                '中間の場合
                r("SaigaiKessonNendoFrom") = ds.Tables("M_HtsBasicInfo").Rows(0)("ChukanCalcDateFrom")
                ' When ShinkokuKbn is "2", both rows take the interim calculation period.
                r2("SaigaiKessonNendoFrom") = ds.Tables("M_HtsBasicInfo").Rows(0)("ChukanCalcDateFrom")
                r("SaigaiKessonNendoTo") = ds.Tables("M_HtsBasicInfo").Rows(0)("ChukanCalcDateTo")
                r2("SaigaiKessonNendoTo") = ds.Tables("M_HtsBasicInfo").Rows(0)("ChukanCalcDateTo")
            Else
                '確定決算の場合
                r("SaigaiKessonNendoFrom") = userContext.Komonsaki.FromJigyoNendo
                ' Any other ShinkokuKbn value takes the fiscal-year bounds from
                ' userContext.Komonsaki.
                r2("SaigaiKessonNendoFrom") = userContext.Komonsaki.FromJigyoNendo
                r("SaigaiKessonNendoTo") = userContext.Komonsaki.ToJigyoNendo
                r2("SaigaiKessonNendoTo") = userContext.Komonsaki.ToJigyoNendo
            End If

            '当期の事業年度の前事業年度（繰戻し事業年度）
            r("KampuJigyoNendoFrom") = ds.Tables("M_HtsSaigaiKesson").Rows(0)("KurimodoshiKampuNendo1From")
            '当期の事業年度の更に前事業年度（繰戻し事業年度）
            r2("KampuJigyoNendoFrom") = ds.Tables("M_HtsSaigaiKesson").Rows(0)("KurimodoshiKampuNendo2From")
            '当期の事業年度の前事業年度（繰戻し事業年度）
            r("KampuJigyoNendoTo") = ds.Tables("M_HtsSaigaiKesson").Rows(0)("KurimodoshiKampuNendo1To")
            '当期の事業年度の更に前事業年度（繰戻し事業年度）
            r2("KampuJigyoNendoTo") = ds.Tables("M_HtsSaigaiKesson").Rows(0)("KurimodoshiKampuNendo2To")

            ' Both rows carry the same loss total, since M_HtsSaigaiKesson has a single row.
            r("SaigaiKessonKingaku") = NDec(ds.Tables("M_HtsSaigaiKesson").Rows(0)("SaigaiKessonKingaku"))
            r2("SaigaiKessonKingaku") = NDec(ds.Tables("M_HtsSaigaiKesson").Rows(0)("SaigaiKessonKingaku"))
            '繰戻し最初事業年度の欠損金額（入力区分がFalseのとき）
            If Not NBool(r("KurimodoshiSaigaiKessonKingakuKbn")) Then
                ' Row 0 pulls KurimodoshiKessonKingaku1 and row 1 pulls KurimodoshiKessonKingaku2,
                ' each only while its own row's flag is false.
                r("KurimodoshiSaigaiKessonKingaku") = NDec(ds.Tables("M_HtsSaigaiKesson").Rows(0)("KurimodoshiKessonKingaku1"))
            End If
            '繰戻し二番目の事業年度の欠損金額（入力区分がFalseのとき）
            If Not NBool(r2("KurimodoshiSaigaiKessonKingakuKbn")) Then
                r2("KurimodoshiSaigaiKessonKingaku") = NDec(ds.Tables("M_HtsSaigaiKesson").Rows(0)("KurimodoshiKessonKingaku2"))
            End If

            '差引課税標準の所得金額等
            r("SashihikiShotokuKingaku") = NDec(r("ShotokuKingaku")) - NDec(r("KiKurimodoshiKingaku"))
            ' Each row keeps its own income and prior carry-back amount, and negative results
            ' become 0.
            r2("SashihikiShotokuKingaku") = NDec(r2("ShotokuKingaku")) - NDec(r2("KiKurimodoshiKingaku"))
            If NDec(r("SashihikiShotokuKingaku")) < 0 Then r("SashihikiShotokuKingaku") = 0D
            If NDec(r2("SashihikiShotokuKingaku")) < 0 Then r2("SashihikiShotokuKingaku") = 0D

            '法人税額
            r("HojinZeigaku") = NDec(r("KakuteiHojinZeigaku")) _
                               + NDec(r("KasoKeiriKojoZeigaku")) _
                               + NDec(r("KojoZeigaku")) _
                               - NDec(r("ShitoHitokuZeigaku")) _
                               - NDec(r("TochiJotoZeigaku")) _
                               - NDec(r("LeaseTorimodoshiZeigaku"))
            ' Row 1 uses the same add-and-subtract formula on its own columns.
            r2("HojinZeigaku") = NDec(r2("KakuteiHojinZeigaku")) _
                               + NDec(r2("KasoKeiriKojoZeigaku")) _
                               + NDec(r2("KojoZeigaku")) _
                               - NDec(r2("ShitoHitokuZeigaku")) _
                               - NDec(r2("TochiJotoZeigaku")) _
                               - NDec(r2("LeaseTorimodoshiZeigaku"))
            ' A tax total that is negative after the deductions is stored as 0.
            If NDec(r("HojinZeigaku")) < 0 Then r("HojinZeigaku") = 0D
            If NDec(r2("HojinZeigaku")) < 0 Then r2("HojinZeigaku") = 0D

            '差引法人税額
            r("SashihikiHojinZeigaku") = NDec(r("HojinZeigaku")) - NDec(r("KiKampuZeigaku"))
            ' KiKampuZeigaku is the amount taken off each row's tax.
            r2("SashihikiHojinZeigaku") = NDec(r2("HojinZeigaku")) - NDec(r2("KiKampuZeigaku"))
            If NDec(r("SashihikiHojinZeigaku")) < 0 Then r("SashihikiHojinZeigaku") = 0D
            If NDec(r2("SashihikiHojinZeigaku")) < 0 Then r2("SashihikiHojinZeigaku") = 0D

            '還付金額
            If NDec(r("SashihikiShotokuKingaku")) = 0 Then
                r("KampuKingaku") = 0D
            Else
                ' Refund = SashihikiHojinZeigaku × KurimodoshiSaigaiKessonKingaku ÷
                ' SashihikiShotokuKingaku, passed to RoundDown with 0 digits. Multiplying before
                ' dividing keeps Decimal precision; for example 300000 × 250000 ÷ 1000000 = 75000.
                r("KampuKingaku") = Framework.Library.Math.RoundDown(NDec(r("SashihikiHojinZeigaku")) * NDec(r("KurimodoshiSaigaiKessonKingaku")) / NDec(r("SashihikiShotokuKingaku")), 0)
            End If

            ' The zero check keeps Decimal division from raising DivideByZeroException; because
            ' income was clamped, only zero can reach here, never a negative.
            If NDec(r2("SashihikiShotokuKingaku")) = 0 Then
                r2("KampuKingaku") = 0D
            Else
                r2("KampuKingaku") = Framework.Library.Math.RoundDown(NDec(r2("SashihikiHojinZeigaku")) * NDec(r2("KurimodoshiSaigaiKessonKingaku")) / NDec(r2("SashihikiShotokuKingaku")), 0)
            End If

            ' The other inputs are clamped, so a negative refund arises only from a negative
            ' KurimodoshiSaigaiKessonKingaku; it is stored as 0.
            If NDec(r("KampuKingaku")) < 0 Then r("KampuKingaku") = 0D
            If NDec(r2("KampuKingaku")) < 0 Then r2("KampuKingaku") = 0D


            Return ds

        End Function

    End Class

End Namespace
