' Computes the derived amounts on the single M_HtsY06x04x03 row: a monthly-prorated amount for
' each special and other business category, their rounded total in KintowariGaku, and the worker
' subsidy sum in JugyoshaSumTotal. CalcControl and CalcBeppyo first run
' HtsZeiritsuInyo.TokubetsukuZeiritsuInyo with True on the DataSet and then call Calc, so Calc
' sees whatever that step wrote; calling Calc alone skips that step. Each prorated amount is
' recomputed only when its matching Kbn flag is false. Otherwise the stored value is kept and is
' still counted in the total.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.Library.Math
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Message
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.DataAccess2025

Namespace Pap05.Hts.BusinessLogic2025
    <Framework.Library.Attribute.ClassVersionAttribute("1.2.2")>
    Public Class HtsY06x04x03CalcLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' Each step's returned DataSet is reassigned to ds before the next step uses it.
        ''' </summary>
        Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' A new HtsZeiritsuInyo is created on each call, so no instance is shared between
            ' calls.
            Dim hztLogic As HtsZeiritsuInyo = New HtsZeiritsuInyo
            ds = hztLogic.TokubetsukuZeiritsuInyo(UserContext, ds, True)
            ds = Calc(UserContext, ds)
            Return ds
        End Function

        ''' <summary>
        ''' Does exactly what CalcControl does: the same two steps in the same order.
        ''' </summary>
        Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            Dim hztLogic As HtsZeiritsuInyo = New HtsZeiritsuInyo
            ds = hztLogic.TokubetsukuZeiritsuInyo(UserContext, ds, True)
            ds = Calc(UserContext, ds)
            Return ds
        End Function

        ''' <summary>
        ''' Reads and writes only row 0 of M_HtsY06x04x03, and throws if that table has no rows.
        ''' Every result is written back into that row, and the same DataSet is returned.
        ''' </summary>
        Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            Dim y06x04x03DataRow As DataRow = ds.Tables("M_HtsY06x04x03").Rows(0)
            '特別な事業 円の金額 特養等を除くフロア超 - 積上額
            If Not NBool(y06x04x03DataRow("SpecialShuOverCalcUpKbn")) Then
                ' The annual amount Nengaku is multiplied by the month count Tsuki, divided by 12
                ' through Divide with 10 as its last argument, then passed to RoundDown with -2.
                ' For example, Nengaku 1,000,000 and Tsuki 7 give 583,333.33…, which becomes
                ' 583,300 if -2 means the hundreds place. When the Kbn flag is true, the entered
                ' value is left untouched.
                y06x04x03DataRow("SpecialShuOverCalcUp") = RoundDown(Divide(NDec(y06x04x03DataRow("SpecialShuOverNengaku")) * NDec(y06x04x03DataRow("SpecialShuOverTsukiUp")), 12D, 10), -2)
            End If

            '特別な事業 円の金額 特養等を除くフロア超 - 減額
            If Not NBool(y06x04x03DataRow("SpecialShuOverCalcDownKbn")) Then
                ' The reduction uses the same annual amount as the addition above but has its own
                ' month count.
                y06x04x03DataRow("SpecialShuOverCalcDown") = RoundDown(Divide(NDec(y06x04x03DataRow("SpecialShuOverNengaku")) * NDec(y06x04x03DataRow("SpecialShuOverTsukiDown")), 12D, 10), -2)
            End If

            '特別な事業 円の金額 特養等を除くフロア以下 - 積上額
            If Not NBool(y06x04x03DataRow("SpecialShuUnderCalcUpKbn")) Then
                y06x04x03DataRow("SpecialShuUnderCalcUp") = RoundDown(Divide(NDec(y06x04x03DataRow("SpecialShuUnderNengaku")) * NDec(y06x04x03DataRow("SpecialShuUnderTsukiUp")), 12D, 10), -2)
            End If

            '特別な事業 円の金額 特養等を除くフロア以下 - 減額
            If Not NBool(y06x04x03DataRow("SpecialShuUnderCalcDownKbn")) Then
                y06x04x03DataRow("SpecialShuUnderCalcDown") = RoundDown(Divide(NDec(y06x04x03DataRow("SpecialShuUnderNengaku")) * NDec(y06x04x03DataRow("SpecialShuUnderTsukiDown")), 12D, 10), -2)
            End If

            '特別な事業 千人の金額 特養等のフロア超 - 積上額
            If Not NBool(y06x04x03DataRow("SpecialJuOverCalcUpKbn")) Then
                ' The rounding happens before multiplying by KuUp, so the product is not rounded
                ' again. For example, 583,300 × 3 gives 1,749,900.
                y06x04x03DataRow("SpecialJuOverCalcUp") = RoundDown(Divide(NDec(y06x04x03DataRow("SpecialJuOverNengaku")) * NDec(y06x04x03DataRow("SpecialJuOverTsukiUp")), 12D, 10), -2) * NDec(y06x04x03DataRow("SpecialJuOverKuUp"))
            End If

            '特別な事業 千人の金額 特養等のフロア超 - 減額
            If Not NBool(y06x04x03DataRow("SpecialJuOverCalcDownKbn")) Then
                y06x04x03DataRow("SpecialJuOverCalcDown") = RoundDown(Divide(NDec(y06x04x03DataRow("SpecialJuOverNengaku")) * NDec(y06x04x03DataRow("SpecialJuOverTsukiDown")), 12D, 10), -2) * NDec(y06x04x03DataRow("SpecialJuOverKuDown"))
            End If

            '特別な事業 千人の金額 特養等のフロア以下 - 積上額
            If Not NBool(y06x04x03DataRow("SpecialJuUnderCalcUpKbn")) Then
                ' Here too the count multiplier is applied after the per-unit rounding.
                y06x04x03DataRow("SpecialJuUnderCalcUp") = RoundDown(Divide(NDec(y06x04x03DataRow("SpecialJuUnderNengaku")) * NDec(y06x04x03DataRow("SpecialJuUnderTsukiUp")), 12D, 10), -2) * NDec(y06x04x03DataRow("SpecialJuUnderKuUp"))
            End If

            '特別な事業 千人の金額 特養等のフロア以下 - 減額
            If Not NBool(y06x04x03DataRow("SpecialJuUnderCalcDownKbn")) Then
                y06x04x03DataRow("SpecialJuUnderCalcDown") = RoundDown(Divide(NDec(y06x04x03DataRow("SpecialJuUnderNengaku")) * NDec(y06x04x03DataRow("SpecialJuUnderTsukiDown")), 12D, 10), -2) * NDec(y06x04x03DataRow("SpecialJuUnderKuDown"))
            End If

            'その他の事業 円又は千人単位の額 - 道府県計算の算定額
            If Not NBool(y06x04x03DataRow("OtherDofukenCalcKbn")) Then
                ' This prefecture amount has no up/down split and no count multiplier.
                y06x04x03DataRow("OtherDofukenCalc") = RoundDown(Divide(NDec(y06x04x03DataRow("OtherDofukenNengaku")) * NDec(y06x04x03DataRow("OtherDofukenTsuki")), 12D, 10), -2)
            End If

            'その他の事業 厚労大臣重度加算額 - 積上額
            If Not NBool(y06x04x03DataRow("OtherSpecialOverCalcUpKbn")) Then
                ' Like the Ju lines, the amount is rounded per unit and then multiplied by its Ku
                ' count.
                y06x04x03DataRow("OtherSpecialOverCalcUp") = RoundDown(Divide(NDec(y06x04x03DataRow("OtherSpecialOverNengaku")) * NDec(y06x04x03DataRow("OtherSpecialOverTsukiUp")), 12D, 10), -2) * NDec(y06x04x03DataRow("OtherSpecialOverKuUp"))
            End If

            'その他の事業 厚労大臣重度加算額 - 減額
            If Not NBool(y06x04x03DataRow("OtherSpecialOverCalcDownKbn")) Then
                y06x04x03DataRow("OtherSpecialOverCalcDown") = RoundDown(Divide(NDec(y06x04x03DataRow("OtherSpecialOverNengaku")) * NDec(y06x04x03DataRow("OtherSpecialOverTsukiDown")), 12D, 10), -2) * NDec(y06x04x03DataRow("OtherSpecialOverKuDown"))
            End If

            'その他の事業 厚労大臣軽度加算額 - 積上額
            If Not NBool(y06x04x03DataRow("OtherSpecialUnderCalcUpKbn")) Then
                y06x04x03DataRow("OtherSpecialUnderCalcUp") = RoundDown(Divide(NDec(y06x04x03DataRow("OtherSpecialUnderNengaku")) * NDec(y06x04x03DataRow("OtherSpecialUnderTsukiUp")), 12D, 10), -2) * NDec(y06x04x03DataRow("OtherSpecialUnderKuUp"))
            End If

            'その他の事業 厚労大臣軽度加算額 - 減額
            If Not NBool(y06x04x03DataRow("OtherSpecialUnderCalcDownKbn")) Then
                y06x04x03DataRow("OtherSpecialUnderCalcDown") = RoundDown(Divide(NDec(y06x04x03DataRow("OtherSpecialUnderNengaku")) * NDec(y06x04x03DataRow("OtherSpecialUnderTsukiDown")), 12D, 10), -2) * NDec(y06x04x03DataRow("OtherSpecialUnderKuDown"))
            End If

            '記載区分計
            y06x04x03DataRow("KintowariGaku") = RoundDown((NDec(y06x04x03DataRow("SpecialShuOverCalcUp")) + NDec(y06x04x03DataRow("SpecialShuOverCalcDown")) + NDec(y06x04x03DataRow("SpecialShuUnderCalcUp")) + NDec(y06x04x03DataRow("SpecialShuUnderCalcDown")) + NDec(y06x04x03DataRow("SpecialJuOverCalcUp")) _
                                                  + NDec(y06x04x03DataRow("SpecialJuOverCalcDown")) + NDec(y06x04x03DataRow("SpecialJuUnderCalcUp")) + NDec(y06x04x03DataRow("SpecialJuUnderCalcDown")) + NDec(y06x04x03DataRow("OtherDofukenCalc")) + NDec(y06x04x03DataRow("OtherSpecialOverCalcUp")) _
                                                  + NDec(y06x04x03DataRow("OtherSpecialOverCalcDown")) + NDec(y06x04x03DataRow("OtherSpecialUnderCalcUp")) + NDec(y06x04x03DataRow("OtherSpecialUnderCalcDown"))), -2)

            '従事者の補助金の額 - 計
            y06x04x03DataRow("JugyoshaSumTotal") = NDec(y06x04x03DataRow("JugyoshaTotal1")) + NDec(y06x04x03DataRow("JugyoshaTotal2")) + NDec(y06x04x03DataRow("JugyoshaTotal3")) + NDec(y06x04x03DataRow("JugyoshaTotal4")) _
                                                    + NDec(y06x04x03DataRow("JugyoshaTotal5")) + NDec(y06x04x03DataRow("JugyoshaTotal6")) + NDec(y06x04x03DataRow("JugyoshaTotal7")) + NDec(y06x04x03DataRow("JugyoshaTotal8")) _
                                                    + NDec(y06x04x03DataRow("JugyoshaTotal9")) + NDec(y06x04x03DataRow("JugyoshaTotal10")) + NDec(y06x04x03DataRow("JugyoshaTotal11")) + NDec(y06x04x03DataRow("JugyoshaTotal12")) _
                                                    + NDec(y06x04x03DataRow("JugyoshaTotal13")) + NDec(y06x04x03DataRow("JugyoshaTotal14")) + NDec(y06x04x03DataRow("JugyoshaTotal15")) + NDec(y06x04x03DataRow("JugyoshaTotal16")) _
                                                    + NDec(y06x04x03DataRow("JugyoshaTotal17")) + NDec(y06x04x03DataRow("JugyoshaTotal18")) + NDec(y06x04x03DataRow("JugyoshaTotal19")) + NDec(y06x04x03DataRow("JugyoshaTotal20")) _
                                                    + NDec(y06x04x03DataRow("JugyoshaTotal21")) + NDec(y06x04x03DataRow("JugyoshaTotal22")) + NDec(y06x04x03DataRow("JugyoshaTotal23")) _
                                                    + NDec(y06x04x03DataRow("ShuJugyoshaTotal"))

            ' Before returning, KintowariGaku is set to the sum of all thirteen prorated fields,
            ' taken as stored whether computed here or kept by their Kbn flags, and then passed to
            ' RoundDown at -2 again. JugyoshaSumTotal is the unrounded sum of JugyoshaTotal1
            ' through JugyoshaTotal23 plus ShuJugyoshaTotal, and it is recomputed on every call
            ' regardless of any flag.
            Return ds
        End Function

    End Class
End Namespace
