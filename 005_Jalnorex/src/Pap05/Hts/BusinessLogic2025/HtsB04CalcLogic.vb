' Computes three totals for this partial business-logic class, each from amount columns in the
' first row of table M_HtsB05x02 of a DataSet passed in by the caller. Each function reads a fixed
' list of columns one by one, turns each cell into a Decimal with NullReplace.NDec, and adds it to
' a running total only when that Decimal is greater than zero, so negative and zero amounts never
' lower or change a total. The functions share no fields and can be called in any order; each
' needs only a DataSet whose M_HtsB05x02 table has at least one row.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.BusinessLogic2025

    Partial Public Class HtsB04CalcLogic
        Inherits BusinessLogicBase


        ''' <summary>
        ''' Returns the positive-only sum of the ten Hojin1, Hojin2 and HojinChukan columns named in
        ''' the formula below. Example: Hojin1KaribaraiKeiriNofuKampu 30000,
        ''' Hojin1KaribaraiKeiriNofu -5000, HojinChukanSonkinKeiriNofu 12000, all others 0, gives
        ''' 30000 + 12000 = 42000, because the -5000 and the zeros fail the &gt; 0 test. If the
        ''' table is absent, ds.Tables returns Nothing and Rows fails with NullReferenceException;
        ''' an empty table makes Rows(0) throw IndexOutOfRangeException; a misspelled column name
        ''' throws ArgumentException.
        ''' </summary>
        Private Function GetCalc1SeishikiKoban2_2(ByVal ds As DataSet) As Decimal

            ' Starting at zero means the result is 0 when every listed column is zero or negative,
            ' not an error or a negative number.
            Dim total As Decimal = 0

            '@CALC1_SEISHIKI_2_2＝M_HtsB05x02.Hojin1KaribaraiKeiriNofuKampu
            '　　　　　　　　　　+M_HtsB05x02.Hojin1KaribaraiKeiriNofu
            '　　　　　　　　　　+M_HtsB05x02.Hojin1SonkinKeiriNofuKampu
            '　　　　　　　　　　+M_HtsB05x02.Hojin1SonkinKeiriNofu
            '　　　　　　　　　　+M_HtsB05x02.Hojin2KaribaraiKeiriNofuKampu
            '　　　　　　　　　　+M_HtsB05x02.Hojin2KaribaraiKeiriNofu
            '　　　　　　　　　　+M_HtsB05x02.Hojin2SonkinKeiriNofuKampu
            '　　　　　　　　　　+M_HtsB05x02.Hojin2SonkinKeiriNofu
            '　　　　　　　　　　+M_HtsB05x02.HojinChukanKaribaraiKeiriNofu
            '　　　　　　　　　　+M_HtsB05x02.HojinChukanSonkinKeiriNofu

            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin1KaribaraiKeiriNofuKampu")) > 0 Then
                ' The cell is read and converted a second time instead of being stored, so the
                ' test and the addition must name the same column; when changing a column, update
                ' both lines of the pair together or the function will test one value and add
                ' another.
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin1KaribaraiKeiriNofuKampu"))
            End If
            ' Each If block is independent, so the order of the blocks does not affect the total;
            ' adding a term is a matter of copying one block with the new column name on both
            ' lines.
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin1KaribaraiKeiriNofu")) > 0 Then
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin1KaribaraiKeiriNofu"))
            End If
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin1SonkinKeiriNofuKampu")) > 0 Then
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin1SonkinKeiriNofuKampu"))
            End If
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin1SonkinKeiriNofu")) > 0 Then
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin1SonkinKeiriNofu"))
            End If
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin2KaribaraiKeiriNofuKampu")) > 0 Then
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin2KaribaraiKeiriNofuKampu"))
            End If
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin2KaribaraiKeiriNofu")) > 0 Then
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin2KaribaraiKeiriNofu"))
            End If
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin2SonkinKeiriNofuKampu")) > 0 Then
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin2SonkinKeiriNofuKampu"))
            End If
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin2SonkinKeiriNofu")) > 0 Then
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin2SonkinKeiriNofu"))
            End If
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("HojinChukanKaribaraiKeiriNofu")) > 0 Then
                ' The Chukan columns have no Kampu counterpart in this formula, so this group
                ' contributes two terms rather than four.
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("HojinChukanKaribaraiKeiriNofu"))
            End If
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("HojinChukanSonkinKeiriNofu")) > 0 Then
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("HojinChukanSonkinKeiriNofu"))
            End If

            ' Decimal addition throws OverflowException rather than wrapping if the running total
            ' ever exceeds the Decimal range.
            Return total
        End Function

        ''' <summary>
        ''' Returns the positive-only sum of the twenty Dofuken and Shichoson columns named in the
        ''' formula below, using the same read, test and add pattern as GetCalc1SeishikiKoban2_2
        ''' over a different column set. Example: Dofuken1SonkinKeiriNofu 8000,
        ''' Shichoson2KaribaraiKeiriNofu 3000, ShichosonChukanSonkinKeiriNofu -1000, others 0, gives
        ''' 11000. The same exceptions arise for a missing table, an empty table or an unknown
        ''' column.
        ''' </summary>
        Private Function GetCalc1SeishikiKoban3_2(ByVal ds As DataSet) As Decimal

            ' Each call rebuilds the total from zero, so repeated calls on the same DataSet give
            ' the same result as long as the row is unchanged.
            Dim total As Decimal = 0

            '@CALC1_SEISHIKI_3_2＝M_HtsB05x02.Dofuken1KaribaraiKeiriNofuKampu
            '　　　　　　　　　　+M_HtsB05x02.Dofuken1KaribaraiKeiriNofu
            '　　　　　　　　　　+M_HtsB05x02.Dofuken1SonkinKeiriNofuKampu
            '　　　　　　　　　　+M_HtsB05x02.Dofuken1SonkinKeiriNofu
            '　　　　　　　　　　+M_HtsB05x02.Dofuken2KaribaraiKeiriNofuKampu
            '　　　　　　　　　　+M_HtsB05x02.Dofuken2KaribaraiKeiriNofu
            '　　　　　　　　　　+M_HtsB05x02.Dofuken2SonkinKeiriNofuKampu
            '　　　　　　　　　　+M_HtsB05x02.Dofuken2SonkinKeiriNofu
            '　　　　　　　　　　+M_HtsB05x02.DofukenChukanKaribaraiKeiriNofu
            '　　　　　　　　　　+M_HtsB05x02.DofukenChukanSonkinKeiriNofu
            '　　　　　　　　　　+M_HtsB05x02.Shichoson1KaribaraiKeiriNofuKampu
            '　　　　　　　　　　+M_HtsB05x02.Shichoson1KaribaraiKeiriNofu
            '　　　　　　　　　　+M_HtsB05x02.Shichoson1SonkinKeiriNofuKampu
            '　　　　　　　　　　+M_HtsB05x02.Shichoson1SonkinKeiriNofu
            '　　　　　　　　　　+M_HtsB05x02.Shichoson2KaribaraiKeiriNofuKampu
            '　　　　　　　　　　+M_HtsB05x02.Shichoson2KaribaraiKeiriNofu
            '　　　　　　　　　　+M_HtsB05x02.Shichoson2SonkinKeiriNofuKampu
            '　　　　　　　　　　+M_HtsB05x02.Shichoson2SonkinKeiriNofu
            '　　　　　　　　　　+M_HtsB05x02.ShichosonChukanKaribaraiKeiriNofu
            '　　　　　　　　　　+M_HtsB05x02.ShichosonChukanSonkinKeiriNofu

            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken1KaribaraiKeiriNofuKampu")) > 0 Then
                ' The first ten blocks cover the Dofuken columns in the same layout as the Hojin
                ' blocks above: numbered 1 and 2 entries with Kampu and plain variants, then two
                ' Chukan entries.
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken1KaribaraiKeiriNofuKampu"))
            End If
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken1KaribaraiKeiriNofu")) > 0 Then
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken1KaribaraiKeiriNofu"))
            End If
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken1SonkinKeiriNofuKampu")) > 0 Then
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken1SonkinKeiriNofuKampu"))
            End If
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken1SonkinKeiriNofu")) > 0 Then
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken1SonkinKeiriNofu"))
            End If
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken2KaribaraiKeiriNofuKampu")) > 0 Then
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken2KaribaraiKeiriNofuKampu"))
            End If
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken2KaribaraiKeiriNofu")) > 0 Then
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken2KaribaraiKeiriNofu"))
            End If
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken2SonkinKeiriNofuKampu")) > 0 Then
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken2SonkinKeiriNofuKampu"))
            End If
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken2SonkinKeiriNofu")) > 0 Then
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken2SonkinKeiriNofu"))
            End If
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("DofukenChukanKaribaraiKeiriNofu")) > 0 Then
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("DofukenChukanKaribaraiKeiriNofu"))
            End If
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("DofukenChukanSonkinKeiriNofu")) > 0 Then
                ' This is the last of the ten Dofuken terms; the blocks that follow read the
                ' matching Shichoson columns.
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("DofukenChukanSonkinKeiriNofu"))
            End If
            ' The Shichoson blocks repeat the Dofuken layout column for column, so a change to one
            ' group's column set usually needs checking against the other.
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson1KaribaraiKeiriNofuKampu")) > 0 Then
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson1KaribaraiKeiriNofuKampu"))
            End If
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson1KaribaraiKeiriNofu")) > 0 Then
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson1KaribaraiKeiriNofu"))
            End If
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson1SonkinKeiriNofuKampu")) > 0 Then
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson1SonkinKeiriNofuKampu"))
            End If
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson1SonkinKeiriNofu")) > 0 Then
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson1SonkinKeiriNofu"))
            End If
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson2KaribaraiKeiriNofuKampu")) > 0 Then
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson2KaribaraiKeiriNofuKampu"))
            End If
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson2KaribaraiKeiriNofu")) > 0 Then
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson2KaribaraiKeiriNofu"))
            End If
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson2SonkinKeiriNofuKampu")) > 0 Then
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson2SonkinKeiriNofuKampu"))
            End If
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson2SonkinKeiriNofu")) > 0 Then
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson2SonkinKeiriNofu"))
            End If
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("ShichosonChukanKaribaraiKeiriNofu")) > 0 Then
                ' As with the Dofuken group, the Chukan entries here have no Kampu variant.
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("ShichosonChukanKaribaraiKeiriNofu"))
            End If
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("ShichosonChukanSonkinKeiriNofu")) > 0 Then
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("ShichosonChukanSonkinKeiriNofu"))
            End If

            ' The result can only be zero or positive, because a term is added only after passing
            ' the > 0 test.
            Return total
        End Function

        ''' <summary>
        ''' Returns the positive-only sum of the twelve OtherFusannyu columns named in the formula
        ''' below: four categories, Kasan, EntaiZei, EntaiKin and KataiZei, each with JutoGaku,
        ''' KaribaraiGaku and SonkinGaku amounts. Example: OtherFusannyuKasanJutoGaku 2000,
        ''' OtherFusannyuEntaiKinSonkinGaku 700, OtherFusannyuKataiZeiKaribaraiGaku 0, others 0,
        ''' gives 2700.
        ''' </summary>
        Private Function GetCalc1SeishikiKoban5_3(ByVal ds As DataSet) As Decimal

            ' As in the other functions, a row whose twelve amounts are all zero or negative
            ' yields 0.
            Dim total As Decimal = 0

            '@CALC1_SEISHIKI_5_3＝M_HtsB05x02.OtherFusannyuKasanJutoGaku
            '　　　　　　　　　　+M_HtsB05x02.OtherFusannyuKasanKaribaraiGaku
            '　　　　　　　　　　+M_HtsB05x02.OtherFusannyuKasanSonkinGaku
            '　　　　　　　　　　+M_HtsB05x02.OtherFusannyuEntaiZeiJutoGaku
            '　　　　　　　　　　+M_HtsB05x02.OtherFusannyuEntaiZeiKaribaraiGaku
            '　　　　　　　　　　+M_HtsB05x02.OtherFusannyuEntaiZeiSonkinGaku
            '　　　　　　　　　　+M_HtsB05x02.OtherFusannyuEntaiKinJutoGaku
            '　　　　　　　　　　+M_HtsB05x02.OtherFusannyuEntaiKinKaribaraiGaku
            '　　　　　　　　　　+M_HtsB05x02.OtherFusannyuEntaiKinSonkinGaku
            '　　　　　　　　　　+M_HtsB05x02.OtherFusannyuKataiZeiJutoGaku
            '　　　　　　　　　　+M_HtsB05x02.OtherFusannyuKataiZeiKaribaraiGaku
            '　　　　　　　　　　+M_HtsB05x02.OtherFusannyuKataiZeiSonkinGaku

            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuKasanJutoGaku")) > 0 Then
                ' Only the first row, Rows(0), is read; any further rows in M_HtsB05x02 are
                ' ignored by this function.
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuKasanJutoGaku"))
            End If
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuKasanKaribaraiGaku")) > 0 Then
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuKasanKaribaraiGaku"))
            End If
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuKasanSonkinGaku")) > 0 Then
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuKasanSonkinGaku"))
            End If
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuEntaiZeiJutoGaku")) > 0 Then
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuEntaiZeiJutoGaku"))
            End If
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuEntaiZeiKaribaraiGaku")) > 0 Then
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuEntaiZeiKaribaraiGaku"))
            End If
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuEntaiZeiSonkinGaku")) > 0 Then
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuEntaiZeiSonkinGaku"))
            End If
            ' From here the blocks read the EntaiKin category, whose column names differ from the
            ' EntaiZei ones above only by Kin in place of Zei, so a copied block must have that
            ' part of the name edited on both lines.
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuEntaiKinJutoGaku")) > 0 Then
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuEntaiKinJutoGaku"))
            End If
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuEntaiKinKaribaraiGaku")) > 0 Then
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuEntaiKinKaribaraiGaku"))
            End If
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuEntaiKinSonkinGaku")) > 0 Then
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuEntaiKinSonkinGaku"))
            End If
            ' The KataiZei category ends the list; its three blocks follow the same JutoGaku,
            ' KaribaraiGaku, SonkinGaku order as the other categories.
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuKataiZeiJutoGaku")) > 0 Then
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuKataiZeiJutoGaku"))
            End If
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuKataiZeiKaribaraiGaku")) > 0 Then
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuKataiZeiKaribaraiGaku"))
            End If
            If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuKataiZeiSonkinGaku")) > 0 Then
                total = total + NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuKataiZeiSonkinGaku"))
            End If

            ' The returned Decimal has the scale of its inputs; no rounding or truncation is
            ' applied here.
            Return total
        End Function

    End Class

End Namespace
