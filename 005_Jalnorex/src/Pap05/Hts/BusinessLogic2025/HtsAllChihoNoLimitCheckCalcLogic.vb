' Runs the local-tax calculation sequence over the shared DataSet, passing each step's returned
' DataSet to the next. It first makes the outside-standard taxation judgement and computes the 1go
' and 2go bases. Then comes a long chain of C-form steps, most run as a base call followed by its
' _3go counterpart. Several groups are deliberately run again so that they receive the DataSet as
' updated by steps placed between their runs. These are C06-9, the second C06-5 phase and the
' basic calculations after C06-11, C10 after the C06-5-2 group, and the rate lookups with C06, C06
' sono2, C22-2 and C20. It ends with B05-2 and B05-1, with an optional automatic transfer between
' the B05-1 phases.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library
Namespace Pap05.Hts.BusinessLogic2025
''' <summary>
''' Each call to CalcControl creates its own step objects; several are kept in locals so the same
''' instance can be run again later in the call.
''' </summary>
<ClassVersion("11.4.0")>
Public Class HtsAllChihoNoLimitCheckCalcLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' イベントメソッドから呼ばれる
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキスト</param>
    ''' <param name="ds"></param>
    ''' <returns>申告書</returns>
    ''' <remarks>リストに再集計を行う処理は書かない</remarks>
    Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

        ' This instance is used again after the C06-11 recalculation block, where Calc1 and Calc2
        ' rerun; JudgeGaikeiKazei is called only here, so its judgement stands for the rest of the
        ' sequence.
        Dim logicChihoBasic As New HtsChihoBasicCalcLogic

        '主たる事務所の所在地が外形課税対象となる法人に該当するか判定
        ds = logicChihoBasic.JudgeGaikeiKazei(UserContext, ds)

        '1号計算
        ds = logicChihoBasic.Calc1(UserContext, ds)

        '2号計算
        ds = logicChihoBasic.Calc2(UserContext, ds)

        'ver29 計算（C06-2-5）
        Dim LogicHtsC06x02x05CalcLogic As New HtsC06x02x05CalcLogic
        ds = LogicHtsC06x02x05CalcLogic.Calc(UserContext, ds)
        'ver29 計算（C06-5）
        Dim LogicHtsC06x05CalcLogic As New HtsC06x05CalcLogic

        ' C06-5 is split into two phases with the Iryo step between them: the Calc1 pair runs
        ' first, the Iryo pair then receives that result, and the Calc2 pair receives the Iryo
        ' output.
        ds = LogicHtsC06x05CalcLogic.Calc1(UserContext, ds)
        ds = LogicHtsC06x05CalcLogic.Calc1_3go(UserContext, ds)

        Dim cls_HtsIryoHojinShotokuCalcLogic As New HtsIryoHojinShotokuCalcLogic
        ds = cls_HtsIryoHojinShotokuCalcLogic.Calc(UserContext, ds)
        ds = cls_HtsIryoHojinShotokuCalcLogic.Calc_3go(UserContext, ds)

        ds = LogicHtsC06x05CalcLogic.Calc2(UserContext, ds)
        ds = LogicHtsC06x05CalcLogic.Calc2_3go(UserContext, ds)

        Dim LogicHtsC06x06CalcLogic As New HtsC06x06CalcLogic
        ds = LogicHtsC06x06CalcLogic.Calc(UserContext, ds)

        ' Declared before C06-11 so the same instance can run its pair again after C06-11 has
        ' updated the DataSet.
        Dim LogicHtsC06x09CalcLogic As New HtsC06x09CalcLogic
        'ver29 計算（C06-9）
        ds = LogicHtsC06x09CalcLogic.Calc(UserContext, ds)
        ds = LogicHtsC06x09CalcLogic.Calc_3go(UserContext, ds)


        '<!-- ■計算（C06-11）
        Dim LogicHtsC06x11CalcLogic As New HtsC06x11CalcLogic
        'ver29 計算（C06-11）
        ds = LogicHtsC06x11CalcLogic.Calc(UserContext, ds)
        ' After this pair, C06-9, the Iryo pair, the second C06-5 phase and the basic Calc1/Calc2
        ' all run again in that order; the first C06-5 phase is not repeated.
        ds = LogicHtsC06x11CalcLogic.Calc_3go(UserContext, ds)

        'ver29 計算（C06-9）再計算
        ds = LogicHtsC06x09CalcLogic.Calc(UserContext, ds)
        ds = LogicHtsC06x09CalcLogic.Calc_3go(UserContext, ds)

        'ver29 計算（C06-5）再計算
        ds = cls_HtsIryoHojinShotokuCalcLogic.Calc(UserContext, ds)
        ds = cls_HtsIryoHojinShotokuCalcLogic.Calc_3go(UserContext, ds)

        ds = LogicHtsC06x05CalcLogic.Calc2(UserContext, ds)
        ds = LogicHtsC06x05CalcLogic.Calc2_3go(UserContext, ds)

        ds = logicChihoBasic.Calc1(UserContext, ds)
        ds = logicChihoBasic.Calc2(UserContext, ds)


        '計算（C10）
        Dim logicTokubetsuKojo As New HtsC10CalcLogic
        ' C10 runs here and again after the whole C06-5-2 group, so its second run receives the
        ' loss and income figures produced in between.
        ds = logicTokubetsuKojo.Calc(UserContext, ds)
        ds = logicTokubetsuKojo.Calc_3go(UserContext, ds)


        '計算（C06-5-3-2　調整前事業年度欠損金額又は災害損失金額）
        Dim LogicHtsC06x05x03x02CalcLogic As New HtsC06x05x03x02CalcLogic
        ' The C06-5-3-2, C06-5-3, C06-5-4 and C06-5-5 steps each run as a Calc then Calc_3go pair
        ' in this order, before the C06-5-2 group.
        ds = LogicHtsC06x05x03x02CalcLogic.Calc(UserContext, ds)
        ds = LogicHtsC06x05x03x02CalcLogic.Calc_3go(UserContext, ds)

        '計算（C06-5-3　当期控除対象欠損金額の計算　前々期）
        Dim LogicHtsC06x05x03CalcLogic As New HtsC06x05x03CalcLogic
        ds = LogicHtsC06x05x03CalcLogic.Calc(UserContext, ds)
        ds = LogicHtsC06x05x03CalcLogic.Calc_3go(UserContext, ds)

        '計算（C06-5-4　当期控除対象欠損金額の計算　前期）
        Dim LogicHtsC06x05x04CalcLogic As New HtsC06x05x04CalcLogic
        ds = LogicHtsC06x05x04CalcLogic.Calc(UserContext, ds)
        ds = LogicHtsC06x05x04CalcLogic.Calc_3go(UserContext, ds)

        '<!-- ■計算（C06-5-5　欠損金の繰戻しにより還付を受ける金額）
        Dim LogicHtsC06x05x05CalcLogic As New HtsC06x05x05CalcLogic
        'ver29 計算（C06-5-5）
        ds = LogicHtsC06x05x05CalcLogic.Calc(UserContext, ds)
        ds = LogicHtsC06x05x05CalcLogic.Calc_3go(UserContext, ds)


        'ver29 計算（C06-5-2-2）
        Dim LogicHtsC06x05x02x02CalcLogic As New HtsC06x05x02x02CalcLogic
        ds = LogicHtsC06x05x02x02CalcLogic.Calc(UserContext, ds)

        ds = LogicHtsC06x05x02x02CalcLogic.Calc_3go(UserContext, ds)

        '計算（C06-5-2　当期控除対象所得金額等の計算）
        Dim LogicHtsC06x05x02CalcLogic As New HtsC06x05x02CalcLogic
        ' C06-5-2 runs in three phases interleaved with C06-5-2-3 and C06-5-2-4: the Calc1 pair,
        ' C06-5-2-3 Calc1, the Calc2 pair, C06-5-2-4, C06-5-2-3 Calc2, then the Calc3 pair; each
        ' phase receives the DataSet left by the step just before it.
        ds = LogicHtsC06x05x02CalcLogic.Calc1(UserContext, ds)

        ds = LogicHtsC06x05x02CalcLogic.Calc1_3go(UserContext, ds)

        '計算（C06-5-2-3）
        Dim LogicHtsC06x05x02x03CalcLogic As New HtsC06x05x02x03CalcLogic
        'ver29 計算（C06-5-2-3）
        ds = LogicHtsC06x05x02x03CalcLogic.Calc1(UserContext, ds)

        ds = LogicHtsC06x05x02CalcLogic.Calc2(UserContext, ds)

        ds = LogicHtsC06x05x02CalcLogic.Calc2_3go(UserContext, ds)

        '計算（C06-5-2-4）
        Dim LogicHtsC06x05x02x04CalcLogic As New HtsC06x05x02x04CalcLogic
        'ver29 計算（C06-5-2-4）
        ds = LogicHtsC06x05x02x04CalcLogic.Calc(UserContext, ds)

        'ver29 計算（C06-5-2-3）
        ds = LogicHtsC06x05x02x03CalcLogic.Calc2(UserContext, ds)
        'ver29 計算（C06-5-2）
        ds = LogicHtsC06x05x02CalcLogic.Calc3(UserContext, ds)
        ds = LogicHtsC06x05x02CalcLogic.Calc3_3go(UserContext, ds)


        'C10 再計算
        ds = logicTokubetsuKojo.Calc(UserContext, ds)
        ds = logicTokubetsuKojo.Calc_3go(UserContext, ds)

        '都道府県民税の税率の引用処理実施（主に標準税率）
        Dim ZeiritsuInyo As New HtsZeiritsuInyo
        ' ZeiritsuInyo is created once and reused; the prefectural lookup runs three times, and
        ' each time C06 and then C06 sono2 follow immediately.
        ds = ZeiritsuInyo.TodofukenZeiritsuInyo(UserContext, ds, False)

        'ver29 計算（C06）
        Dim LogicHtsC06CalcLogic As New HtsC06CalcLogic
        ds = LogicHtsC06CalcLogic.Calc(UserContext, ds)

        '計算（C06 その2）
        Dim LogicHtsC06x02CalcLogic As New HtsC06Sono2CalcLogic
        ' Despite the variable name, this instance is HtsC06Sono2CalcLogic; it is reused for both
        ' later reruns.
        ds = LogicHtsC06x02CalcLogic.Calc(UserContext, ds)

        '特別区民税の税率の引用処理実施
        ds = ZeiritsuInyo.TokubetsukuZeiritsuInyo(UserContext, ds, False)

        '<!-- 計算（C06-4-3）
        'ver29 計算（C06-4-3）
        Dim LogicHtsC06x04x03CalcLogic As New HtsC06x04x03CalcLogic
        ' The special-ward rate lookup runs only once, just before this step, unlike the
        ' prefectural and municipal lookups, which are repeated later.
        ds = LogicHtsC06x04x03CalcLogic.Calc(UserContext, ds)

        '<!-- ■計算（C06-14）
        'ver29 計算（C06-14）
        Dim LogicHtsC06x14CalcLogic As New HtsC06x14CalcLogic
        ' After C06-14, the prefectural lookup, C06 and C06 sono2 are rerun so they receive
        ' C06-14's result.
        ds = LogicHtsC06x14CalcLogic.Calc(UserContext, ds)

        '再計算
        ds = ZeiritsuInyo.TodofukenZeiritsuInyo(UserContext, ds, False)
        '再計算
        ds = LogicHtsC06CalcLogic.Calc(UserContext, ds)
        '再計算
        ds = LogicHtsC06x02CalcLogic.Calc(UserContext, ds)

        '<!-- 計算（C06-5-6-3）
        'ver29 計算（C06-5-6-3）
        Dim LogicHtsC06x05x06x03CalcLogic As New HtsC06x05x06x03CalcLogic
        ds = LogicHtsC06x05x06x03CalcLogic.Calc(UserContext, ds)
        ' After this pair only C06-5-2 Calc1 is run again, without its _3go counterpart or its
        ' later phases.
        ds = LogicHtsC06x05x06x03CalcLogic.Calc_3go(UserContext, ds)


        'ver29　計算（C06-5-2）の再計算
        ds = LogicHtsC06x05x02CalcLogic.Calc1(UserContext, ds)


        '<!-- 計算（C07-2-2　他の都道府県において課された道府県民税）
        Dim LogicHtsC07x02x02CalcLogic As New HtsC07x02x02CalcLogic
        'ver29 計算（C07-2-2）
        ds = LogicHtsC07x02x02CalcLogic.Calc(UserContext, ds)


        '<!-- 計算（C20-4-2）
        Dim LogicHtsC20x04x02CalcLogic As New HtsC20x04x02CalcLogic
        'ver29 計算（C20-4-2）
        ds = LogicHtsC20x04x02CalcLogic.Calc(UserContext, ds)

        '<!-- 計算（C07-2-1）
        Dim LogicHtsC07x02x01CalcLogic As New HtsC07x02x01CalcLogic
        'ver29 計算（C07-2-1）
        ds = LogicHtsC07x02x01CalcLogic.Calc(UserContext, ds)

        '<!-- 計算（C22-2）
        Dim LogicHtsC22x02CalcLogic As New HtsC22x02CalcLogic

        'ver29 計算（C22-2）
        ds = LogicHtsC22x02CalcLogic.Calc(UserContext, ds)

        '市町村民税の税率の引用処理実施（主に標準税率）
        ds = ZeiritsuInyo.ShichosonZeiritsuInyo(UserContext, ds, False)

        '<!-- 計算（C20　市町村民税の法人税割額）
        Dim LogicHtsC20CalcLogic As New HtsC20CalcLogic
        'ver29 計算（C20）
        ds = LogicHtsC20CalcLogic.Calc(UserContext, ds)

        '<!-- 計算（C07-2）
        Dim LogicHtsC07x02CalcLogic As New HtsC07x02CalcLogic
        ' C07-2 follows C07-2-2 and C07-2-1; the prefectural lookup, C06, C06 sono2, C22-2, the
        ' municipal lookup and C20 then all rerun on its result.
        ds = LogicHtsC07x02CalcLogic.Calc(UserContext, ds)


        '都道府県民税の税率の引用処理実施（主に標準税率）
        ds = ZeiritsuInyo.TodofukenZeiritsuInyo(UserContext, ds, False)

        'ver29 計算（C06）再計算
        ds = LogicHtsC06CalcLogic.Calc(UserContext, ds)

        '計算（C06 その2）再計算
        ds = LogicHtsC06x02CalcLogic.Calc(UserContext, ds)

        'ver29 計算（C22-2）再計算
        ds = LogicHtsC22x02CalcLogic.Calc(UserContext, ds)

        '市町村民税の税率の引用処理実施（主に標準税率）
        ds = ZeiritsuInyo.ShichosonZeiritsuInyo(UserContext, ds, False)

        '<!-- 計算（C20　市町村民税の法人税割額）
        'ver29 計算（C20）再計算
        ds = LogicHtsC20CalcLogic.Calc(UserContext, ds)

        'ver29 計算（B05-2　住民税法人税割額等の内訳（2）〔都道府県民税法人税割額（税額控除不足額を除く）〕）
        Dim LogicHtsB05x02CalcLogic As New HtsB05x02CalcLogic

        ' B05-2 runs both phases before B05-1 is recalculated.
        ds = LogicHtsB05x02CalcLogic.Calc1(UserContext, ds)
        ds = LogicHtsB05x02CalcLogic.Calc2(UserContext, ds)

        'B05　再計算
        Dim LogicHtsB05x01CalcLogic As New HtsB05x01CalcLogic
        ds = LogicHtsB05x01CalcLogic.Calc1(UserContext, ds)

        ' AutoTenki2 runs only when RiekiTsumitateKampuTenkiKbn reads True and DateIkoUmuKbn reads
        ' False. For example, True/False runs it, while True/True or a False first flag skips it.
        ' B05-1 Calc2 follows in every case. Row 0 of M_HtsBeppyoRelation and of M_HtsBasicInfo is
        ' read directly, so each table needs at least one row.
        If NullReplace.NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("RiekiTsumitateKampuTenkiKbn")) = True Then
            If NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("DateIkoUmuKbn")) = False Then
                ds = LogicHtsB05x01CalcLogic.AutoTenki2(UserContext, ds)
            End If
        End If
        '<!-- 自動転記処理 -->
        ds = LogicHtsB05x01CalcLogic.Calc2(UserContext, ds)

        ' Returns the DataSet produced by B05-1 Calc2; callers should use this reference.
        Return ds
    End Function

End Class
End Namespace
