' Runs fixed chains of calculator objects over one shared DataSet, passing each step's returned
' DataSet into the next step. The first row of M_HtsBeppyoRelation holds two flags read through
' NBool. ShotokuCalcNozeiJutoKbn chooses between the normal chain and an alternative chain, and
' ShotokuCalcStyleKbn chooses Calc1Seishiki or Calc1Kani. CalcControl runs the B05x02, B16, B15,
' B11 and B08 calculations before it branches. CalcBeppyo branches at once and never runs
' CalcTenki.
Imports System.Data.SqlTypes
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Common.Data


Namespace Pap05.Hts.BusinessLogic2025
    ''' <summary>
    ''' HtsB04CalcLogic の概要の説明です

    ''' </summary>

    <ClassVersion("11.4.1")> _
    Partial Public Class HtsB04CalcLogic
        Inherits BusinessLogicBase
        ''' <summary>
        ''' Row limits kept per style: 1 for the Seishiki style and 5 for the Kanni style.
        ''' </summary>
        Private Const SeishikiYoshikiKasanMeisaiMaxCount As Integer = 1
        Private Const KanniYoshikiKasanMeisaiMaxCount As Integer = 5

        '**********
        'コントロール計算
        '**********
        Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' CalcControl starts with Calc1 of HtsB05x02CalcLogic. CalcBeppyo calls that class's
            ' Calc2, and only near the end of its alternative chain.
            Dim r12r18logic As New HtsB05x02CalcLogic
            ds = r12r18logic.Calc1(UserContext, ds)


            'B16表1の⑭の額の計算
            Dim kansenjugeki As New HtsB16x01CalcLogic
            ds = kansenjugeki.Calc(UserContext, ds)
            'B16表2の⑭の額の計算
            Dim kanja As New HtsB16x02CalcLogic
            ds = kanja.Calc(UserContext, ds)
            'B16表3の②の額の計算
            Dim seijin As New HtsB16x04CalcLogic
            ds = seijin.Calc(UserContext, ds)
            'B16表5の②の額の計算
            Dim shiyobi As New HtsB16x06CalcLogic
            ds = shiyobi.Calc(UserContext, ds)
            'B16表6の①②の額の計算
            Dim jikanKontei As New HtsB16x08CalcLogic
            ds = jikanKontei.Calc(UserContext, ds)

            'B15表の計算
            Dim r15logic As New HtsB15CalcLogic
            ds = r15logic.Calc(UserContext, ds)

            'B11×１表の計算
            Dim logic11_1 As New HtsB11x01CalcLogic
            ds = logic11_1.Calc(UserContext, ds)
            'B11×1×2表の計算
            Dim r11_1x22logic As New HtsB11x01x02CalcLogic
            ds = r11_1x22logic.Calc(UserContext, ds)

            'B11×2表の計算
            Dim r11_2logic As New HtsB11x02CalcLogic
            ds = r11_2logic.Calc(UserContext, ds)
            'B08表の計算
            Dim logic8 As New HtsB08x01CalcLogic
            ds = logic8.Calc(UserContext, ds)

            ' Calc steps of this class run through this separate instance, while CalcJiyo in the
            ' branch below runs on the current instance.
            Dim logic As New HtsB04CalcLogic

            ' Only the first row of M_HtsBeppyoRelation is read, so the table needs at least one
            ' row or Rows(0) throws. When the flag is False, the normal chain runs.
            If Not NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0).Item("ShotokuCalcNozeiJutoKbn")) Then
                ds = logic.CalcTenki(UserContext, ds)
                ds = CalcJiyo(UserContext, ds)
                ' A False style flag selects Calc1Seishiki and a True flag selects Calc1Kani, and
                ' the same test is repeated in CalcBeppyo.
                If Not NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0).Item("ShotokuCalcStyleKbn")) Then
                    ds = logic.Calc1Seishiki(UserContext, ds)
                Else
                    ds = logic.Calc1Kani(UserContext, ds)
                End If
                Dim r14_2logic As New HtsB14x02CalcLogic
                ds = r14_2logic.Calc(UserContext, ds)
                Dim r6_1logic As New HtsB06x01CalcLogic
                ds = r6_1logic.Calc(UserContext, ds)
                ds = logic.Calc2(UserContext, ds)
                Dim r7_1logic As New HtsB07x01CalcLogic
                ds = r7_1logic.Calc1(UserContext, ds)
                Dim r7_3logic As New HtsB07x03CalcLogic
                ds = r7_3logic.Calc(UserContext, ds)
                ' B07x01 is split around B07x03: Calc1 runs before it, and Calc2 then Calc3 run
                ' after it.
                ds = r7_1logic.Calc2(UserContext, ds)
                ds = r7_1logic.Calc3(UserContext, ds)
                Dim calcC6x5 As New HtsC06x05CalcLogic
                ds = calcC6x5.Calc1(UserContext, ds)
                ds = calcC6x5.Calc1_3go(UserContext, ds)
                Dim hemInShisetsu As New HtsChihoBasicCalcLogic
                ds = hemInShisetsu.Calc2(UserContext, ds)
                Dim calc10 As New HtsC10CalcLogic
                ds = calc10.Calc(UserContext, ds)
                ds = calc10.Calc_3go(UserContext, ds)
                ds = logic.Calc3(UserContext, ds)
            Else
                Dim nozeiJuto As New HtsOtherCalcLogic
                ' The returned value is not assigned to ds, so the caller only sees changes this
                ' call makes to the DataSet object it was given.
                nozeiJuto.NozeiJutoCalc(UserContext, ds)

            End If


            Return ds
        End Function

        '**********
        '別表計算
        '**********
        Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            Dim logic As New HtsB04CalcLogic

            ' This normal chain matches CalcControl's, except that CalcTenki is skipped and B07x04
            ' is added.
            If Not NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0).Item("ShotokuCalcNozeiJutoKbn")) Then
                ds = CalcJiyo(UserContext, ds)
                If Not NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0).Item("ShotokuCalcStyleKbn")) Then
                    ds = logic.Calc1Seishiki(UserContext, ds)
                Else
                    ds = logic.Calc1Kani(UserContext, ds)
                End If
                Dim r14_2logic As New HtsB14x02CalcLogic
                ds = r14_2logic.Calc(UserContext, ds)
                Dim r6_1logic As New HtsB06x01CalcLogic
                ds = r6_1logic.Calc(UserContext, ds)
                ds = logic.Calc2(UserContext, ds)
                Dim r7_1logic As New HtsB07x01CalcLogic
                ds = r7_1logic.Calc1(UserContext, ds)
                Dim r7_3logic As New HtsB07x03CalcLogic
                ds = r7_3logic.Calc(UserContext, ds)
                ds = r7_1logic.Calc2(UserContext, ds)
                ' After B07x04, Calc2 of B07x01 is run a second time, and Calc3 of B07x01 is not
                ' called in this method.
                Dim r7_4logic As New HtsB07x04CalcLogic
                ds = r7_4logic.Calc(UserContext, ds)
                ds = r7_1logic.Calc2(UserContext, ds)
                ds = logic.Calc3(UserContext, ds)
            Else
                Dim nozeiJuto As New HtsOtherCalcLogic

                ' The alternative chain is bracketed by NozeiJutoKuriireCalc1 here and
                ' NozeiJutoKuriireCalc2 at the end, with the normal chain run in between.
                ds = nozeiJuto.NozeiJutoKuriireCalc1(UserContext, ds)

                Dim logic5_1 As New HtsB05x01CalcLogic
                ds = logic5_1.Calc1(UserContext, ds)

                Dim zeiritsuLogic As New HtsZeiritsuInyo
                ' The prefecture rate step and the C06 and C06 Sono2 calculations run both before
                ' and after the Shichoson rate step and C20. The repeat recomputes them on the
                ' DataSet that C20 returns. All rate calls pass False.
                ds = zeiritsuLogic.TodofukenZeiritsuInyo(UserContext, ds, False)
                Dim calc6 As New HtsC06CalcLogic
                ds = calc6.Calc(UserContext, ds)
                Dim calc6s As New HtsC06Sono2CalcLogic
                ds = calc6s.Calc(UserContext, ds)
                ds = zeiritsuLogic.ShichosonZeiritsuInyo(UserContext, ds, False)
                Dim calc20 As New HtsC20CalcLogic
                ds = calc20.Calc(UserContext, ds)
                ds = zeiritsuLogic.TodofukenZeiritsuInyo(UserContext, ds, False)
                ds = calc6.Calc(UserContext, ds)
                ds = calc6s.Calc(UserContext, ds)
                ds = logic5_1.Calc2(UserContext, ds)
                ' From here to Calc3 the normal chain is repeated, now on the DataSet the
                ' alternative steps above have produced.
                ds = logic.CalcJiyo(UserContext, ds)
                If Not NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0).Item("ShotokuCalcStyleKbn")) Then
                    ds = logic.Calc1Seishiki(UserContext, ds)
                Else
                    ds = logic.Calc1Kani(UserContext, ds)
                End If
                Dim r14_2logic As New HtsB14x02CalcLogic
                ds = r14_2logic.Calc(UserContext, ds)
                Dim r6_1logic As New HtsB06x01CalcLogic
                ds = r6_1logic.Calc(UserContext, ds)
                ds = logic.Calc2(UserContext, ds)
                Dim r7_1logic As New HtsB07x01CalcLogic
                ds = r7_1logic.Calc1(UserContext, ds)
                Dim r7_3logic As New HtsB07x03CalcLogic
                ds = r7_3logic.Calc(UserContext, ds)
                ds = r7_1logic.Calc2(UserContext, ds)
                Dim r7_4logic As New HtsB07x04CalcLogic
                ds = r7_4logic.Calc(UserContext, ds)
                ds = r7_1logic.Calc2(UserContext, ds)
                ds = logic.Calc3(UserContext, ds)
                Dim logic1 As New HtsB01CalcLogic
                ' The B01 steps run in numeric order, Calc1 through Calc10, each on the previous
                ' one's result.
                ds = logic1.Calc1(UserContext, ds)
                ds = logic1.Calc2(UserContext, ds)
                ds = logic1.Calc3(UserContext, ds)
                ds = logic1.Calc4(UserContext, ds)
                ds = logic1.Calc5(UserContext, ds)
                ds = logic1.Calc6(UserContext, ds)
                ds = logic1.Calc7(UserContext, ds)
                ds = logic1.Calc8(UserContext, ds)
                ds = logic1.Calc9(UserContext, ds)
                ds = logic1.Calc10(UserContext, ds)
                Dim r12r18logic As New HtsB05x02CalcLogic
                ds = r12r18logic.Calc2(UserContext, ds)
                ' The returned DataSet is assigned here, unlike the NozeiJutoCalc call in
                ' CalcControl.
                ds = nozeiJuto.NozeiJutoKuriireCalc2(UserContext, ds, False)

            End If


            ' Returns the DataSet from the last step of whichever chain ran.
            Return ds
        End Function

    End Class
End Namespace
