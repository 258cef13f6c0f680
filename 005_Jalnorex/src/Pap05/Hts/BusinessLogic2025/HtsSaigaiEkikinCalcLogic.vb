' Computes the balances in the single header row of M_HtsSaigaiEkikin from that row's own fields
' and from the detail rows in M_HtsSaigaiEkikinMeisai. CalcControl and CalcBeppyo both just run
' Calc, which writes into the DataSet in place and returns the same instance. Each field paired
' with a "Kbn" flag is recomputed only while its flag is false; when the flag is true, the stored
' value is kept. The steps build on one another: TorikuzushiGaku and LastTorikuzushiNendoGaku feed
' YoTorikuzushiGaku, that feeds EkikinSannyuGaku, and that feeds the closing balance.
Option Explicit On
Option Strict On

Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.BusinessLogic2025

    Public Class HtsSaigaiEkikinCalcLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' Runs Calc and hands back the same DataSet it was given, so callers see the updated rows.
        ''' </summary>
        Public Function CalcControl(ByVal userContext As UserContextData, _
                                    ByVal ds As DataSet) As DataSet

            Call Me.Calc(userContext, ds)

            Return ds

        End Function

        ''' <summary>
        ''' Identical to CalcControl, so both entry points produce the same figures.
        ''' </summary>
        Public Function CalcBeppyo(ByVal userContext As UserContextData, _
                                   ByVal ds As DataSet) As DataSet

            Call Me.Calc(userContext, ds)

            Return ds

        End Function

        Public Function Calc(ByVal userContext As UserContextData, _
                                   ByVal ds As DataSet) As DataSet

            Dim r As DataRow
            ' Rows(0) throws when the header table is empty, so callers must supply exactly this
            ' one row.
            r = ds.Tables("M_HtsSaigaiEkikin").Rows(0)

            Dim dtTeisei As DataTable
            dtTeisei = ds.Tables("M_HtsSaigaiEkikinMeisai")

            '取崩金額（動的）－入力区分がFalse（手入力でない）
            If Not NBool(r("TorikuzushiGakuKbn")) Then
                ' Totals ToukiSonkinSannyuGaku over every detail row, so an empty detail table
                ' yields 0.
                Dim tmp As Decimal = 0
                For Each tr As DataRow In dtTeisei.Rows
                    tmp += NDec(tr("ToukiSonkinSannyuGaku"))
                Next
                r("TorikuzushiGaku") = tmp
            End If

            '前期の取崩金額
            If Not NBool(r("LastTorikuzushiNendoGakuKbn")) Then
                ' The flag picks whether last period's amount mirrors ZeimuKeisanTokubetsuGaku or
                ' is zero.
                If NBool(r("LastTorikuzushiNendoKbn")) Then
                    r("LastTorikuzushiNendoGaku") = NDec(r("ZeimuKeisanTokubetsuGaku"))
                Else
                    r("LastTorikuzushiNendoGaku") = 0D
                End If
            End If

            '当期の繰入額－入力区分がFalseの場合（手入力でない）
            If Not NBool(r("YoTorikuzushiGakuKbn")) Then
                If NBool(r("LastTorikuzushiNendoKbn")) Then
                    ' The same flag is read again here, so YoTorikuzushiGaku relies on the value
                    ' just set above, or on the hand-entered one.
                    r("YoTorikuzushiGaku") = r("LastTorikuzushiNendoGaku")
                Else
                    ' Example: TorikuzushiGaku 500, HokenkinHotenGaku 200,
                    ' ZeimuKeisanTokubetsuGaku 250 gives Min(300, 250) = 250; with
                    ' HokenkinHotenGaku 600 the result -100 is raised to 0 by the next line.
                    r("YoTorikuzushiGaku") = System.Math.Min(NDec(r("TorikuzushiGaku")) - NDec(r("HokenkinHotenGaku")), NDec(r("ZeimuKeisanTokubetsuGaku")))
                End If

                If NDec(r("YoTorikuzushiGaku")) < 0 Then r("YoTorikuzushiGaku") = 0D
            End If

            '当期取崩計－修繕取崩額＋修繕以外による取崩額
            r("TokiTorikuzushiTotal") = NDec(r("ShuzenTorikuzushiGaku")) _
                                        + NDec(r("ShuzenIgaiTorikuzushiGaku"))

            '差引期末現在額－期首現在額－当期取崩額計
            r("SashihikiKimatsuGenzaiGaku") = NDec(r("KishuGenzaiGaku")) - NDec(r("TokiTorikuzushiTotal"))
            If NDec(r("SashihikiKimatsuGenzaiGaku")) < 0 Then r("SashihikiKimatsuGenzaiGaku") = 0D

            '繰入額
            If Not NBool(r("EkikinSannyuGakuKbn")) Then
                ' Equals YoTorikuzushiGaku − ZeimuKeisanTokubetsuGaku + SashihikiKimatsuGenzaiGaku
                ' − ZenkiEkikinSannyuGaku; for example 250 − (400 − (300 − 50)) = 100.
                r("EkikinSannyuGaku") = NDec(r("YoTorikuzushiGaku")) _
                                        - (NDec(r("ZeimuKeisanTokubetsuGaku")) _
                                        - (NDec(r("SashihikiKimatsuGenzaiGaku")) _
                                        - NDec(r("ZenkiEkikinSannyuGaku"))))
            End If

            '当期繰入額
            r("TokiEkikinSannyuGaku") = NDec(r("EkikinSannyuGaku"))

            '当期末残高　＝　差引期末現在額　−　前期繰入額　−　当期繰入額
            r("KimatsuSaigaiTokubetsuZandaka") = NDec(r("SashihikiKimatsuGenzaiGaku")) _
                                                - NDec(r("ZenkiEkikinSannyuGaku")) _
                                                - NDec(r("TokiEkikinSannyuGaku"))
            ' Example: 300 − 50 − 100 = 150; any negative result is stored as 0.
            If NDec(r("KimatsuSaigaiTokubetsuZandaka")) < 0 Then r("KimatsuSaigaiTokubetsuZandaka") = 0D


            Return ds

        End Function

    End Class

End Namespace
