' Works out the limit for a disaster-loss provision and the part of the current transfer that
' exceeds it. Calc first walks every detail row in M_HtsSaigaiSonkinMeisai, writing derived
' columns back into each row and accumulating two totals. Those totals then drive the limit,
' excess and balance columns on row 0 of M_HtsSaigaiSonkin. CalcControl and CalcBeppyo both
' delegate to Calc and return the same DataSet.
Option Explicit On
Option Strict On

Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.BusinessLogic2025

    Public Class HtsSaigaiSonkinCalcLogic
        Inherits BusinessLogicBase

        Public Function CalcControl(ByVal userContext As UserContextData, _
                                    ByVal ds As DataSet) As DataSet

            ' Returns the DataSet after Calc mutates it in place.
            Call Me.Calc(userContext, ds)

            Return ds

        End Function

        Public Function CalcBeppyo(ByVal userContext As UserContextData, _
                                   ByVal ds As DataSet) As DataSet

            Call Me.Calc(userContext, ds)

            Return ds

        End Function

        Public Function Calc(ByVal userContext As UserContextData, _
                                   ByVal ds As DataSet) As DataSet

            Dim r As DataRow
            r = ds.Tables("M_HtsSaigaiSonkin").Rows(0)

            Dim dtTeisei As DataTable
            dtTeisei = ds.Tables("M_HtsSaigaiSonkinMeisai")

            ' Running totals are built from the clamped per-row values inside the loop, not from
            ' stored header fields.
            Dim HiyouMitsumoriGakuKei As Decimal = 0
            Dim YokuHokenKinKei As Decimal = 0

            ' With no detail rows, both totals stay 0 and so does the limit.
            For Each tr As DataRow In dtTeisei.Rows
                '価額減少額
                tr("KachiGenshoGaku") = NDec(tr("KachiGenshoChobo")) _
                                        - NDec(tr("KachiGenshoShisan"))
                If NDec(tr("KachiGenshoGaku")) < 0 Then tr("KachiGenshoGaku") = 0D

                '差引見積額
                tr("SashihikiMitsumoriGaku") = NDec(tr("MiShokyakuGaku")) _
                                                - NDec(tr("HisaiShisanGaku"))
                ' The estimate used for the row is the largest of three values; for example 100,
                ' 80 and 120 gives 120.
                If NDec(tr("SashihikiMitsumoriGaku")) < 0 Then tr("SashihikiMitsumoriGaku") = 0D

                '翌期以降の費用となる見積額
                tr("HiyouMitsumoriGaku") = System.Math.Max(NDec(tr("KachiGenshoGaku")) _
                                        , System.Math.Max(NDec(tr("YokuShuzenHiyouMitsumoriGaku")) _
                                        , NDec(tr("SashihikiMitsumoriGaku"))))


                ' Adds the value just written to the row, so the total matches what the detail row
                ' shows.
                HiyouMitsumoriGakuKei += NDec(tr("HiyouMitsumoriGaku"))
                YokuHokenKinKei += NDec(tr("YokuHokenKin"))
            Next

            r("MitsumoriTotal") = HiyouMitsumoriGakuKei
            r("HokenKinTotal") = YokuHokenKinKei

            '納入限度額
            r("NounyuLimitGaku") = HiyouMitsumoriGakuKei - YokuHokenKinKei
            ' Example: estimates 500 minus insurance 700 gives −200, stored as 0.
            If NDec(r("NounyuLimitGaku")) < 0 Then r("NounyuLimitGaku") = 0D

            r("KuriireLimitGaku") = NDec(r("NounyuLimitGaku"))

            '繰入額の限度超過額
            r("KuriireLimitOverGaku") = NDec(r("TokiKuriireGaku")) - NDec(r("KuriireLimitGaku"))
            ' Example: TokiKuriireGaku 500 with limit 300 gives 200 excess; with TokiKuriireGaku
            ' 200 the excess is 0.
            If NDec(r("KuriireLimitOverGaku")) < 0 Then r("KuriireLimitOverGaku") = 0D

            '当期末災害損失残高　＝　当期繰入額　−　限度超過額
            r("KimatsuSaigaiSonshitsuZandaka") = NDec(r("TokiKuriireGaku")) - NDec(r("KuriireLimitOverGaku"))
            ' The result equals the smaller of TokiKuriireGaku and the limit; in the examples
            ' above it is 300 and 200.
            If NDec(r("KimatsuSaigaiSonshitsuZandaka")) < 0 Then r("KimatsuSaigaiSonshitsuZandaka") = 0D


            Return ds

        End Function

    End Class

End Namespace
