' Fills row 0 of M_HtsB06x02x02. Two amounts come from M_HtsB06x04 unless their flags keep entered
' values, and the remaining totals are then built and netted against each other. The two netted
' results mirror each other, so at most one of GengakuForeignHojinZeigakuCalc and
' TokiKojoForeignHojinZeigakuCalc is above zero. HtsB06x02CalcLogic.Calc copies
' TokiKojoForeignHojinZeigakuCalc, so this Calc must run first for that copy to be current.
' CalcControl and CalcBeppyo both just call Calc.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.BusinessLogic2025
    <ClassVersionAttribute("11.4.0")>
    Public Class HtsB06x02x02CalcLogic
        Inherits Framework.BusinessLogic.BusinessLogicBase

        Public Function CalcControl(ByVal UserContext As Framework.Data.UserContextData, ByVal ds As System.Data.DataSet) As System.Data.DataSet
            Return Calc(UserContext, ds)
        End Function

        Public Function CalcBeppyo(ByVal UserContext As Framework.Data.UserContextData, ByVal ds As System.Data.DataSet) As System.Data.DataSet
            Return Calc(UserContext, ds)
        End Function

        Public Function Calc(ByVal UserContext As Framework.Data.UserContextData, ByVal ds As System.Data.DataSet) As System.Data.DataSet
            Dim row As System.Data.DataRow = ds.Tables("M_HtsB06x02x02").Rows(0)
            ' This helper does not fail on an empty M_HtsB06x04, unlike the Rows(0) read on the
            ' line above.
            Dim b06x04Amount As Func(Of String, Decimal) = Function(column) If(ds.Tables("M_HtsB06x04").Rows.Count > 0, NullReplace.NDec(ds.Tables("M_HtsB06x04").Rows(0)(column)), 0D)

            ' When the flag is set, the entered amount is kept. Otherwise it is taken from row 0
            ' of M_HtsB06x04, or is 0 when that table has no row.
            If Not NullReplace.NBool(row("NofuKojoForeignHojinZeiKbn")) Then
                '納付 1年目 所得計算上等の控除金額
                row("NofuKojoForeignHojinZei") = b06x04Amount("NofuKojoForeignHojinZeigaku")
            End If

            If Not NullReplace.NBool(row("MinashiKojoForeignHojinZeiKbn")) Then
                row("MinashiKojoForeignHojinZei") = b06x04Amount("MinashiKojoForeignHojinZeigaku")
            End If

            ' TokiNofu2 differs from TokiNofu1 only in that it also counts
            ' SpecialKojoForeignHojinZei, which it gets through NofuKojoForeignHojinZeiTotal.
            row("TokiNofu1") = NullReplace.NDec(row("NofuKojoForeignHojinZei")) + NullReplace.NDec(row("NofuRishiKojoForeignHojinZei")) + NullReplace.NDec(row("MinashiKojoForeignHojinZei")) + NullReplace.NDec(row("MinashiRishiKojoForeignHojinZei"))
            row("NofuKojoForeignHojinZeiTotal") = NullReplace.NDec(row("NofuKojoForeignHojinZei")) + NullReplace.NDec(row("NofuRishiKojoForeignHojinZei")) + NullReplace.NDec(row("SpecialKojoForeignHojinZei"))
            row("MinashiKojoForeignHojinZeiTotal") = NullReplace.NDec(row("MinashiKojoForeignHojinZei")) + NullReplace.NDec(row("MinashiRishiKojoForeignHojinZei"))
            row("TokiNofu2") = NullReplace.NDec(row("NofuKojoForeignHojinZeiTotal")) + NullReplace.NDec(row("MinashiKojoForeignHojinZeiTotal"))

            ' These two amounts are overwritten on every run, with no flag to keep an entered
            ' value.
            row("TokiGengakuNofuGengaku") = b06x04Amount("GengakuNofuKojoForeignHojinZeigaku")
            row("TokiGengakuMinashiGengaku") = b06x04Amount("GengakuMinashiKojoForeignHojinZeigaku")
            row("TokiGengakuTotal") = NullReplace.NDec(row("TokiGengakuNofuGengaku")) + NullReplace.NDec(row("TokiGengakuMinashiGengaku")) + NullReplace.NDec(row("TokiGengakuSpecialGengaku"))
            row("ZenkiGengakuTotal") = NullReplace.NDec(row("ZenkiGengaku1Ki")) + NullReplace.NDec(row("ZenkiGengaku2Ki")) + NullReplace.NDec(row("ZenkiGengaku3Ki")) + NullReplace.NDec(row("ZenkiGengaku4Ki"))
            row("TokiZenkiGengakuTotal") = NullReplace.NDec(row("TokiGengakuTotal")) + NullReplace.NDec(row("ZenkiGengakuTotal"))

            '次期納付繰越額
            'Calc
            row("GengakuForeignHojinZeigakuCalc") = NullReplace.NDec(row("TokiZenkiGengakuTotal")) - NullReplace.NDec(row("TokiNofu2"))
            ' Example: reductions of 500 against a TokiNofu2 of 300 leave 200 here and 0 in
            ' TokiKojoForeignHojinZeigakuCalc below. With the figures swapped, the two results
            ' swap.
            If NullReplace.NDec(row("GengakuForeignHojinZeigakuCalc")) < 0 Then
                row("GengakuForeignHojinZeigakuCalc") = 0D
            End If


            '控除未済税額計算

            '控除未済額
            'Calc
            row("TokiKojoForeignHojinZeigakuCalc") = NullReplace.NDec(row("TokiNofu2")) - NullReplace.NDec(row("TokiZenkiGengakuTotal"))
            ' When the two totals are equal, both this result and its mirror above are 0.
            If NullReplace.NDec(row("TokiKojoForeignHojinZeigakuCalc")) < 0 Then
                row("TokiKojoForeignHojinZeigakuCalc") = 0D
            End If

            Return ds
        End Function

    End Class
End Namespace
