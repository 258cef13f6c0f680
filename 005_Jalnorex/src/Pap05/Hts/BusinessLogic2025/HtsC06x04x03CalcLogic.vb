' Computes the derived amounts on the first row of one form table. Each category amount is an
' annual figure times a count, divided by 12 and truncated to hundreds, unless that category's
' flag says to keep the value already stored. The category amounts are then summed into a total,
' and a separate set of numbered head-count fields is summed. The two public entry points first
' pass the dataset through HtsZeiritsuInyo.TokubetsukuZeiritsuInyo and then run Calc on what that
' returns. Calc edits the row in place and returns the same DataSet.
Imports Jalnorex.Pap05.Framework.Library.Math
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.Library.Check
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Hts.BusinessLogic2025

Namespace Pap05.Hts.BusinessLogic2025
    <ClassVersion("1.0.4")> _
    Public Class HtsC06x04x03CalcLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' Entry point that runs the rate step and then Calc; its body matches CalcBeppyo line for
        ''' line, so the two give the same result for the same input.
        ''' </summary>
        Public Function CalcControl(ByVal UserContext As UserContextData, _
                           ByVal ds As DataSet) As DataSet
            ' The local ds is replaced by whatever the rate step returns, so Calc works on that
            ' object and not necessarily on the one the caller passed in.
            ds = New HtsZeiritsuInyo().TokubetsukuZeiritsuInyo(UserContext, ds, False)
            ds = Calc(UserContext, ds)
            Return ds
        End Function

        ''' <summary>
        ''' Second entry point with exactly the same two steps as CalcControl.
        ''' </summary>
        Public Function CalcBeppyo(ByVal UserContext As UserContextData, _
                           ByVal ds As DataSet) As DataSet
            ds = New HtsZeiritsuInyo().TokubetsukuZeiritsuInyo(UserContext, ds, False)
            ds = Calc(UserContext, ds)
            Return ds
        End Function

        ''' <summary>
        ''' Can be called directly when the rate step is not wanted; it reads and writes only
        ''' columns of the first row of M_HtsC06x04x03 and leaves every other table untouched.
        ''' </summary>
        Public Function Calc(ByVal UserContext As UserContextData, _
                                   ByVal ds As DataSet) As DataSet
            ' Only row 0 is used. If the table is missing, the Tables lookup gives Nothing and
            ' this line throws; if the table has no rows, Rows(0) throws, so callers must supply
            ' at least one row.
            Dim Dr As DataRow = ds.Tables("M_HtsC06x04x03").Rows(0)



            'VH要件定義(修正41 法人税) add Start
            '臨時的な特別な事情がある場合の計算上増加する所得金
            If Not NBool(Dr("SpecialShuOverCalcUpKbn")) Then
                ' A set Kbn flag skips the block, so the stored field keeps its value and still
                ' feeds the total below. Example: Nengaku 70,000 and TsukiUp 7 give 490,000 / 12 =
                ' 40,833.33..., truncated to hundreds as 40,800.
                Dr("SpecialShuOverCalcUp") = RoundDown(Divide(NDec(Dr("SpecialShuOverNengaku")) _
                                                        * NDec(Dr("SpecialShuOverTsukiUp")), 12, 10), -2)
            End If

            '臨時的な特別な事情がある場合の計算上減少する所得金額
            If Not NBool(Dr("SpecialShuOverCalcDownKbn")) Then
                ' Same annual amount as the block above, paired with the down-month count;
                ' changing SpecialShuOverNengaku moves both results.
                Dr("SpecialShuOverCalcDown") = RoundDown(Divide(NDec(Dr("SpecialShuOverNengaku")) _
                                                            * NDec(Dr("SpecialShuOverTsukiDown")), 12, 10), -2)
            End If

            '臨時的な特別な事情がある場合の計算上増加する所得金額
            If Not NBool(Dr("SpecialShuUnderCalcUpKbn")) Then
                ' The Under pair repeats the Over pattern with its own annual amount and month
                ' counts.
                Dr("SpecialShuUnderCalcUp") = RoundDown(Divide(NDec(Dr("SpecialShuUnderNengaku")) _
                                                           * NDec(Dr("SpecialShuUnderTsukiUp")), 12, 10), -2)
            End If

            '臨時的な特別な事情がある場合の計算上減少する所得金額
            If Not NBool(Dr("SpecialShuUnderCalcDownKbn")) Then
                ' Each block has its own flag, so one direction can be kept while the other is
                ' recalculated.
                Dr("SpecialShuUnderCalcDown") = RoundDown(Divide(NDec(Dr("SpecialShuUnderNengaku")) _
                                                               * NDec(Dr("SpecialShuUnderTsukiDown")), 12, 10), -2)
            End If

            '臨時的な特別な事情がある場合の計算上増加する所得金額
            If Not NBool(Dr("SpecialJuOverCalcUpKbn")) Then
                ' From here the rounded result is multiplied by the Ku count after truncation, so
                ' rounding happens once per unit. Example: 50,000 x 5 / 12 = 20,833.33 truncates
                ' to 20,800, and times 3 gives 62,400, whereas multiplying before truncating would
                ' give 62,500.
                Dr("SpecialJuOverCalcUp") = RoundDown(Divide(NDec(Dr("SpecialJuOverNengaku")) _
                                                            * NDec(Dr("SpecialJuOverTsukiUp")), 12, 10), -2) _
                                                            * NDec(Dr("SpecialJuOverKuUp"))
            End If

            '臨時的な特別な事情がある場合の計算上減少する所得金額
            If Not NBool(Dr("SpecialJuOverCalcDownKbn")) Then
                ' Down direction of the same annual amount, with its own Ku multiplier; a Ku of
                ' zero makes the result zero even when the months are filled.
                Dr("SpecialJuOverCalcDown") = RoundDown(Divide(NDec(Dr("SpecialJuOverNengaku")) _
                                                          * NDec(Dr("SpecialJuOverTsukiDown")), 12, 10), -2) _
                                                          * NDec(Dr("SpecialJuOverKuDown"))

            End If

            '臨時的な特別な事情がある場合の計算上増加する所得金額
            If Not NBool(Dr("SpecialJuUnderCalcUpKbn")) Then
                ' Same multiply-after-truncate rule as the Over blocks, using the Under annual
                ' amount.
                Dr("SpecialJuUnderCalcUp") = RoundDown(Divide(NDec(Dr("SpecialJuUnderNengaku")) _
                                                            * NDec(Dr("SpecialJuUnderTsukiUp")), 12, 10), -2) _
                                                            * NDec(Dr("SpecialJuUnderKuUp"))
            End If

            '臨時的な特別な事情がある場合の計算上減少する所得金額
            If Not NBool(Dr("SpecialJuUnderCalcDownKbn")) Then
                ' Last of the four Ju blocks; together with the four Shu blocks they make eight of
                ' the thirteen amounts totalled below.
                Dr("SpecialJuUnderCalcDown") = RoundDown(Divide(NDec(Dr("SpecialJuUnderNengaku")) _
                                                          * NDec(Dr("SpecialJuUnderTsukiDown")), 12, 10), -2) _
                                                          * NDec(Dr("SpecialJuUnderKuDown"))

            End If

            '臨時的な特別な事情がある場合の計算上増加する所得金額
            If Not NBool(Dr("OtherDofukenCalcKbn")) Then
                ' The only category with a single month count, no Up/Down split and no Ku
                ' multiplier.
                Dr("OtherDofukenCalc") = RoundDown(Divide(NDec(Dr("OtherDofukenNengaku")) _
                                                                * NDec(Dr("OtherDofukenTsuki")), 12, 10), -2)
            End If

            '臨時的な特別な事情がある場合の計算上増加する所得金額
            If Not NBool(Dr("OtherSpecialOverCalcUpKbn")) Then
                ' Mirrors the Ju blocks: truncate first, then multiply by the Ku count.
                Dr("OtherSpecialOverCalcUp") = RoundDown(Divide(NDec(Dr("OtherSpecialOverNengaku")) _
                                                             * NDec(Dr("OtherSpecialOverTsukiUp")), 12, 10), -2) _
                                                             * NDec(Dr("OtherSpecialOverKuUp"))
            End If

            '臨時的な特別な事情がある場合の計算上減少する所得金額
            If Not NBool(Dr("OtherSpecialOverCalcDownKbn")) Then
                ' Shares OtherSpecialOverNengaku with the block above, so both change when that
                ' amount changes.
                Dr("OtherSpecialOverCalcDown") = RoundDown(Divide(NDec(Dr("OtherSpecialOverNengaku")) _
                                                           * NDec(Dr("OtherSpecialOverTsukiDown")), 12, 10), -2) _
                                                           * NDec(Dr("OtherSpecialOverKuDown"))

            End If

            '臨時的な特別な事情がある場合の計算上増加する所得金額
            If Not NBool(Dr("OtherSpecialUnderCalcUpKbn")) Then
                ' Under counterpart, again with the multiplier applied after truncation.
                Dr("OtherSpecialUnderCalcUp") = RoundDown(Divide(NDec(Dr("OtherSpecialUnderNengaku")) _
                                                             * NDec(Dr("OtherSpecialUnderTsukiUp")), 12, 10), -2) _
                                                             * NDec(Dr("OtherSpecialUnderKuUp"))
            End If

            '臨時的な特別な事情がある場合の計算上減少する所得金額
            If Not NBool(Dr("OtherSpecialUnderCalcDownKbn")) Then
                ' After this block, the thirteen calculated fields, whether freshly computed or
                ' kept because their flag was set, are added and truncated to hundreds again into
                ' KintowariGaku. That second truncation changes the sum only when a kept value is
                ' not a multiple of 100, because every computed value already is.
                Dr("OtherSpecialUnderCalcDown") = RoundDown(Divide(NDec(Dr("OtherSpecialUnderNengaku")) _
                                                           * NDec(Dr("OtherSpecialUnderTsukiDown")), 12, 10), -2) _
                                                           * NDec(Dr("OtherSpecialUnderKuDown"))

            End If

            '均等割額
            Dr("KintowariGaku") = RoundDown(NDec(Dr("SpecialShuOverCalcUp")) _
                                            + NDec(Dr("SpecialShuOverCalcDown")) _
                                            + NDec(Dr("SpecialShuUnderCalcUp")) _
                                            + NDec(Dr("SpecialShuUnderCalcDown")) _
                                            + NDec(Dr("SpecialJuOverCalcUp")) _
                                            + NDec(Dr("SpecialJuOverCalcDown")) _
                                            + NDec(Dr("SpecialJuUnderCalcUp")) _
                                            + NDec(Dr("SpecialJuUnderCalcDown")) _
                                            + NDec(Dr("OtherDofukenCalc")) _
                                            + NDec(Dr("OtherSpecialOverCalcUp")) _
                                            + NDec(Dr("OtherSpecialOverCalcDown")) _
                                            + NDec(Dr("OtherSpecialUnderCalcUp")) _
                                            + NDec(Dr("OtherSpecialUnderCalcDown")), -2)

            '従業者合計
            Dr("JugyoshaSumTotal") = NDec(Dr("JugyoshaTotal1")) _
                                        + NDec(Dr("JugyoshaTotal2")) _
                                        + NDec(Dr("JugyoshaTotal3")) _
                                        + NDec(Dr("JugyoshaTotal4")) _
                                        + NDec(Dr("JugyoshaTotal5")) _
                                        + NDec(Dr("JugyoshaTotal6")) _
                                        + NDec(Dr("JugyoshaTotal7")) _
                                        + NDec(Dr("JugyoshaTotal8")) _
                                        + NDec(Dr("JugyoshaTotal9")) _
                                        + NDec(Dr("JugyoshaTotal10")) _
                                        + NDec(Dr("JugyoshaTotal11")) _
                                        + NDec(Dr("JugyoshaTotal12")) _
                                        + NDec(Dr("JugyoshaTotal13")) _
                                        + NDec(Dr("JugyoshaTotal14")) _
                                        + NDec(Dr("JugyoshaTotal15")) _
                                        + NDec(Dr("JugyoshaTotal16")) _
                                        + NDec(Dr("JugyoshaTotal17")) _
                                        + NDec(Dr("JugyoshaTotal18")) _
                                        + NDec(Dr("JugyoshaTotal19")) _
                                        + NDec(Dr("JugyoshaTotal20")) _
                                        + NDec(Dr("JugyoshaTotal21")) _
                                        + NDec(Dr("JugyoshaTotal22")) _
                                        + NDec(Dr("JugyoshaTotal23")) _
                                        + NDec(Dr("ShuJugyoshaTotal")) 'ID=001 Mod

            ' JugyoshaSumTotal above adds JugyoshaTotal1 through JugyoshaTotal23 plus
            ' ShuJugyoshaTotal with no rounding. The DataSet returned is the one received, with
            ' its first row now updated.
            Return ds
        End Function
    End Class
End Namespace
