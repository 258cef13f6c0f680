' Runs the corporate-tax calculation sequence over the shared DataSet, each step receiving the
' DataSet returned by the one before. It starts with four HtsB01CalcLogic steps, then works
' through the B05, B16 (from B16-10 down to B16-1), B15, B11, B10-8, B08-1, B06-1 and loss steps.
' Next comes the B04 income calculation, whose main phase is chosen by ShotokuCalcStyleKbn. Later
' blocks repeat B04, B14-2, B07 and B06 steps so they receive results produced after their first
' run. The full Calc1 to Calc10 series of HtsB01CalcLogic runs three times, the last two around
' B03-1.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.BusinessLogic2025
''' <summary>
''' Each call to CalcControl creates its own step objects; many are kept in locals so the same
''' instance can rerun its step later in the call.
''' </summary>
<ClassVersion("11.4.3")>
Public Class HtsAllHojinNoLimitCheckCalcLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 計算呼び出し制御（旧：B0100Calc）
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキスト</param>
    ''' <param name="ds"></param>
    ''' <returns>申告書</returns>
    ''' <remarks>リストに再集計を行う処理は書かない</remarks>
    Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

        ' Only Calc4, Calc5, Calc9 and Calc10 run at this point; the complete Calc1 to Calc10
        ' series comes later, after the B04, B06 and B07 steps have run.
        Dim logicHojinBasic As New HtsB01CalcLogic
        ds = logicHojinBasic.Calc4(UserContext, ds)
        ds = logicHojinBasic.Calc5(UserContext, ds)
        ds = logicHojinBasic.Calc9(UserContext, ds)
        ds = logicHojinBasic.Calc10(UserContext, ds)

        '計算（B02-2　事業税の損金算入額）
        Dim LogicHtsB02CalcLogic As New HtsB02CalcLogic
        ds = LogicHtsB02CalcLogic.Calc(UserContext, ds)

        '<!-- 計算（B05-2　住民税法人税割額等の内訳（2）〔都道府県民税法人税割額（税額控除不足額を除く）〕）
        Dim LogicHtsB05x02CalcLogic As New HtsB05x02CalcLogic

        ' B05-2 runs both phases before any B05-1 step.
        ds = LogicHtsB05x02CalcLogic.Calc1(UserContext, ds)
        ds = LogicHtsB05x02CalcLogic.Calc2(UserContext, ds)

        '<!-- 計算（B05-1　住民税法人税割額等の内訳（1）〔都道府県民税法人税割額（税額控除不足額を含む）〕）
        Dim LogicHtsB05x01CalcLogic As New HtsB05x01CalcLogic
        ' B05-1 runs Calc1, then AutoTenki1, then Calc2, so Calc2 receives the DataSet as
        ' AutoTenki1 returned it.
        ds = LogicHtsB05x01CalcLogic.Calc1(UserContext, ds)
        ds = LogicHtsB05x01CalcLogic.AutoTenki1(UserContext, ds)
        ds = LogicHtsB05x01CalcLogic.Calc2(UserContext, ds)

        '<!-- 計算（B05-1-f） -->
        Dim LogicHtsB05x01fCalcLogic As New HtsB05x01fCalcLogic
        ds = LogicHtsB05x01fCalcLogic.Calc(UserContext, ds)

        '<!-- 計算（B16-10　法人税割の課税標準となる法人税額）
        Dim LogicHtsB16x10CalcLogic As New HtsB16x10CalcLogic
        ' The B16 steps run from B16-10 down to B16-1 (10, 8, 7, 6, 4, 2, 1), highest form number
        ' first.
        ds = LogicHtsB16x10CalcLogic.Calc(UserContext, ds)

        '<!-- 計算（B16-8　法人税額 ②）
        Dim LogicHtsB16x08CalcLogic As New HtsB16x08CalcLogic
        ds = LogicHtsB16x08CalcLogic.Calc(UserContext, ds)

        '<!-- 計算（B16-7　法人税額　①）
        Dim LogicHtsB16x07CalcLogic As New HtsB16x07CalcLogic
        ds = LogicHtsB16x07CalcLogic.Calc(UserContext, ds)

        '<!-- 計算（B16-6　課税標準となる法人税額のうち個別帰属額 ）
        Dim LogicHtsB16x06CalcLogic As New HtsB16x06CalcLogic
        ds = LogicHtsB16x06CalcLogic.Calc(UserContext, ds)

        '<!-- 計算（B16-4　課税標準となる法人税額　5行目～）
        Dim LogicHtsB16x04CalcLogic As New HtsB16x04CalcLogic
        ds = LogicHtsB16x04CalcLogic.Calc(UserContext, ds)

        '<!-- 計算（B16-2　課税標準となる法人税額）
        Dim LogicHtsB16x02CalcLogic As New HtsB16x02CalcLogic
        ds = LogicHtsB16x02CalcLogic.Calc(UserContext, ds)

        '<!-- 計算（B16-1　課税標準となる法人税額）
        Dim LogicHtsB16x01CalcLogic As New HtsB16x01CalcLogic
        ds = LogicHtsB16x01CalcLogic.Calc(UserContext, ds)

        '<!-- 計算（B15）
        Dim LogicHtsB15CalcLogic As New HtsB15CalcLogic
        ds = LogicHtsB15CalcLogic.Calc(UserContext, ds)

        '計算（B11-2　資本金額又は出資金額及び資本積立額別計算書）
        Dim LogicHtsB11x02CalcLogic As New HtsB11x02CalcLogic
        ' The B11 steps also run from the detail forms toward B11-1: B11-2, then B11-1-2, then
        ' B11-1.
        ds = LogicHtsB11x02CalcLogic.Calc(UserContext, ds)

        '計算（B11-1-2）
        Dim LogicHtsB11x01x02CalcLogic As New HtsB11x01x02CalcLogic
        ds = LogicHtsB11x01x02CalcLogic.Calc(UserContext, ds)

        '計算（B11-1　期末現在資本金等の額別計算書）
        Dim LogicHtsB11x01CalcLogic As New HtsB11x01CalcLogic
        ds = LogicHtsB11x01CalcLogic.Calc(UserContext, ds)

        '計算（B10-8）
        Dim LogicHtsB10x08CalcLogic As New HtsB10x08CalcLogic
        ds = LogicHtsB10x08CalcLogic.Calc(UserContext, ds)

        '<!-- 計算（B08-1）
        Dim LogicHtsB08x01CalcLogic As New HtsB08x01CalcLogic
        ds = LogicHtsB08x01CalcLogic.Calc(UserContext, ds)

        '計算（B06-1）
        Dim LogicHtsB06x01CalcLogic As New HtsB06x01CalcLogic
        ds = LogicHtsB06x01CalcLogic.CalcControl(UserContext, ds)

        '災害損失欠損金額
        Dim LogicHtsSaigaiEkikinCalcLogic As New HtsSaigaiEkikinCalcLogic
        ds = LogicHtsSaigaiEkikinCalcLogic.Calc(UserContext, ds)

        '計算（別表4）
        Dim LogicHtsB04CalcLogic As New HtsB04CalcLogic

        ds = LogicHtsB04CalcLogic.CalcTenki(UserContext, ds)
        ' CalcTenki and CalcJiyo run only in this first pass. The branch after them reads
        ' ShotokuCalcStyleKbn from row 0 of M_HtsBeppyoRelation. A value of exactly 0 selects
        ' Calc1Seishiki; any other value, such as 1 or 2, selects Calc1Kani. The table needs at
        ' least one row.
        ds = LogicHtsB04CalcLogic.CalcJiyo(UserContext, ds)
        '　○　「別表四標準方式・簡易方式区分コード」項目 == "0"（標準方式）の場合
        If NullReplace.NInt(ds.Tables("M_HtsBeppyoRelation").Rows(0)("ShotokuCalcStyleKbn")) = 0 Then
            '別表４標準
            ds = LogicHtsB04CalcLogic.Calc1Seishiki(UserContext, ds)
            '　○　「別表四標準方式・簡易方式区分コード」項目 == "1"（簡易方式）の場合
        Else
            '別表４簡易
            ds = LogicHtsB04CalcLogic.Calc1Kani(UserContext, ds)
        End If

        ' Calc2 and Calc3 run after whichever Calc1 variant was chosen.
        ds = LogicHtsB04CalcLogic.Calc2(UserContext, ds)

        ds = LogicHtsB04CalcLogic.Calc3(UserContext, ds)

        '計算（B14-9）
        Dim LogicHtsB14x09CalcLogic As New HtsB14x09CalcLogic
        ' B14-9 and B14-6 run before B14-2, which receives their results and is rerun later after
        ' the second B04 pass.
        ds = LogicHtsB14x09CalcLogic.Calc(UserContext, ds)

        '計算（B14-6　外形課税に係る付加価値割額及び資本割額の控除額）
        Dim LogicHtsB14x06CalcLogic As New HtsB14x06CalcLogic
        ds = LogicHtsB14x06CalcLogic.Calc(UserContext, ds)

        '計算（B14-2　所得等の金額に対する事業税額）
        Dim LogicHtsB14x02CalcLogic As New HtsB14x02CalcLogic
        ds = LogicHtsB14x02CalcLogic.Calc(UserContext, ds)

        '計算（B07-1　適用額明細書　金額）
        Dim LogicHtsB07x01CalcLogic As New HtsB07x01CalcLogic

        ' B07-1 is split into three phases that recur. Calc2 runs again after B07-4 here and twice
        ' more in the later block, while Calc3 reruns after each pair of loss steps.
        ds = LogicHtsB07x01CalcLogic.Calc1(UserContext, ds)
        ds = LogicHtsB07x01CalcLogic.Calc2(UserContext, ds)
        ds = LogicHtsB07x01CalcLogic.Calc3(UserContext, ds)

        '計算（B07-3）
        Dim LogicHtsB07x03CalcLogic As New HtsB07x03CalcLogic
        ds = LogicHtsB07x03CalcLogic.Calc(UserContext, ds)

        '計算（B07-4）
        Dim LogicHtsB07x04CalcLogic As New HtsB07x04CalcLogic
        ds = LogicHtsB07x04CalcLogic.Calc(UserContext, ds)
        '計算（B07-1　適用額明細書　金額）
        ds = LogicHtsB07x01CalcLogic.Calc2(UserContext, ds)

        '計算（B06-4）
        Dim LogicHtsB06x04CalcLogic As New HtsB06x04CalcLogic
        ds = LogicHtsB06x04CalcLogic.Calc(UserContext, ds)

        '計算（B06-2　収益等に係る課税済額）
        Dim LogicHtsB06x02x02CalcLogic As New HtsB06x02x02CalcLogic
        ' B06-2-2 runs before B06-2 so that B06-2 receives its result.
        ds = LogicHtsB06x02x02CalcLogic.Calc(UserContext, ds)
        Dim LogicHtsB06x02CalcLogic As New HtsB06x02CalcLogic
        ds = LogicHtsB06x02CalcLogic.Calc(UserContext, ds)

        '計算（B06-3　収益等に係る課税額）
        Dim LogicHtsB06x03CalcLogic As New HtsB06x03CalcLogic
        ds = LogicHtsB06x03CalcLogic.Calc(UserContext, ds)
        Dim LogicHtsB06x03fx01CalcLogic As New HtsB06x03fx01CalcLogic
        ds = LogicHtsB06x03fx01CalcLogic.Calc(UserContext, ds)

        '計算（別表4）2回目
        If NullReplace.NInt(ds.Tables("M_HtsBeppyoRelation").Rows(0)("ShotokuCalcStyleKbn")) = 0 Then
            '　○　「別表四標準方式・簡易方式区分コード」項目 == "0"（標準方式）の場合
            ds = LogicHtsB04CalcLogic.Calc1Seishiki(UserContext, ds)
        Else
            '　○　「別表四標準方式・簡易方式区分コード」項目 == "1"（簡易方式）の場合
            ds = LogicHtsB04CalcLogic.Calc1Kani(UserContext, ds)
        End If

        ' In this second B04 pass the chosen Calc1 variant runs both before and after Calc2, so
        ' its second run receives Calc2's result; Calc3 waits until after the B07 steps below.
        ds = LogicHtsB04CalcLogic.Calc2(UserContext, ds)

        If NullReplace.NInt(ds.Tables("M_HtsBeppyoRelation").Rows(0)("ShotokuCalcStyleKbn")) = 0 Then
            '　○　「別表四標準方式・簡易方式区分コード」項目 == "0"（標準方式）の場合
            ds = LogicHtsB04CalcLogic.Calc1Seishiki(UserContext, ds)
        Else
            '　○　「別表四標準方式・簡易方式区分コード」項目 == "1"（簡易方式）の場合
            ds = LogicHtsB04CalcLogic.Calc1Kani(UserContext, ds)
        End If

        '計算（B14-2　所得等の金額に対する事業税額）
        ds = LogicHtsB14x02CalcLogic.Calc(UserContext, ds)

        '計算（B07-3）
        ds = LogicHtsB07x03CalcLogic.Calc(UserContext, ds)
        ' The B07 order here is B07-3, B07-1 Calc2, B07-4, B07-1 Calc2, so B07-1 Calc2 runs once
        ' after each of the other two.
        ds = LogicHtsB07x01CalcLogic.Calc2(UserContext, ds)
        ds = LogicHtsB07x04CalcLogic.Calc(UserContext, ds)
        ds = LogicHtsB07x01CalcLogic.Calc2(UserContext, ds)

        ds = LogicHtsB04CalcLogic.Calc3(UserContext, ds)

        ' The refund claim step runs after B04 Calc3 has finished.
        Dim LogicKampuSeikyuCalcLogic As New HtsKampuSeikyuCalcLogic
        ds = LogicKampuSeikyuCalcLogic.Calc(UserContext, ds)

        '災害損失関連
        Dim LogicHtsSaigaiSonkinCalcLogic As New HtsSaigaiSonkinCalcLogic
        ' The loss steps run in two pairs, and B07-1 Calc3 reruns after each pair.
        ds = LogicHtsSaigaiSonkinCalcLogic.Calc(UserContext, ds)
        Dim LogicHtsSaigaiSonshitsuCalcLogic As New HtsSaigaiSonshitsuCalcLogic
        ds = LogicHtsSaigaiSonshitsuCalcLogic.Calc(UserContext, ds)

        ds = LogicHtsB07x01CalcLogic.Calc3(UserContext, ds)

        Dim LogicHtsSaigaiKessonCalcLogic As New HtsSaigaiKessonCalcLogic
        ds = LogicHtsSaigaiKessonCalcLogic.Calc(UserContext, ds)
        Dim LogicHtsSaigaiKampuSeikyuCalcLogic As New HtsSaigaiKampuSeikyuCalcLogic
        ds = LogicHtsSaigaiKampuSeikyuCalcLogic.Calc(UserContext, ds)

        ds = LogicHtsB07x01CalcLogic.Calc3(UserContext, ds)

        ' The full Calc1 to Calc10 series runs here on the same instance used for the four-step
        ' run at the start.
        ds = logicHojinBasic.Calc1(UserContext, ds)
        ds = logicHojinBasic.Calc2(UserContext, ds)
        ds = logicHojinBasic.Calc3(UserContext, ds)
        ds = logicHojinBasic.Calc4(UserContext, ds)
        ds = logicHojinBasic.Calc5(UserContext, ds)
        ds = logicHojinBasic.Calc6(UserContext, ds)
        ds = logicHojinBasic.Calc7(UserContext, ds)
        ds = logicHojinBasic.Calc8(UserContext, ds)
        ds = logicHojinBasic.Calc9(UserContext, ds)
        ds = logicHojinBasic.Calc10(UserContext, ds)

        ' B06-2 runs both before and after the two B06-3 steps, so its second run receives their
        ' results.
        ds = LogicHtsB06x02CalcLogic.Calc(UserContext, ds)
        ds = LogicHtsB06x03CalcLogic.Calc(UserContext, ds)
        ds = LogicHtsB06x03fx01CalcLogic.Calc(UserContext, ds)
        ds = LogicHtsB06x02CalcLogic.Calc(UserContext, ds)

        '計算（B06-11）
        Dim LogicHtsB06x11CalcLogic As New HtsB06x11CalcLogic
        ds = LogicHtsB06x11CalcLogic.Calc(UserContext, ds)

        '計算（B06-6-1）
        Dim LogicHtsB06x06fCalcLogic As New HtsB06x06fCalcLogic
        ' B06-6-1 runs before B06-6 here and again in the same order after B06-23.
        ds = LogicHtsB06x06fCalcLogic.Calc(UserContext, ds)

        '計算（B06-6）
        Dim LogicHtsB06x06CalcLogic As New HtsB06x06CalcLogic
        ds = LogicHtsB06x06CalcLogic.Calc(UserContext, ds)

        '<!-- 計算（B06-7　内国法人の外国子会社から受ける剰余金の配当等の額）
        Dim LogicHtsB06x07CalcLogic As New HtsB06x07CalcLogic
        ds = LogicHtsB06x07CalcLogic.Calc(UserContext, ds)

        '計算（別表7（1）　特別税額控除）
        Dim logicTokubetsuKojo As New HtsTokubetsuKojoCalcLogic
        ' The special credit step runs here and again after the second B06-6 run, so it receives
        ' B06-23's effect on the DataSet.
        ds = logicTokubetsuKojo.Calc(UserContext, ds)

        '計算（B06-9）
        Dim LogicHtsB06x09CalcLogic As New HtsB06x09CalcLogic
        ds = LogicHtsB06x09CalcLogic.Calc(UserContext, ds)

        '計算（B06-10）
        Dim LogicHtsB06x10CalcLogic As New HtsB06x10CalcLogic
        ds = LogicHtsB06x10CalcLogic.Calc(UserContext, ds)

        '計算（B06-12）
        Dim LogicHtsB06x12CalcLogic As New HtsB06x12CalcLogic
        ds = LogicHtsB06x12CalcLogic.Calc(UserContext, ds)

        '計算（B06-15）
        Dim LogicHtsB06x15CalcLogic As New HtsB06x15CalcLogic
        ds = LogicHtsB06x15CalcLogic.Calc(UserContext, ds)

        '計算（B06-24-1　仮決算をした場合等の還付法人税額等の計算 1行目）
        Dim LogicHtsB06x24f1CalcLogic As New HtsB06x24f1CalcLogic
        ' This step runs both before and after B06-24, so its second run receives what B06-24
        ' returned.
        ds = LogicHtsB06x24f1CalcLogic.Calc(UserContext, ds)

        '計算（B06-24　仮決算をした場合等の還付法人税額等の計算　2～4行目)
        Dim LogicHtsB06x24CalcLogic As New HtsB06x24CalcLogic
        ds = LogicHtsB06x24CalcLogic.Calc(UserContext, ds)

        ds = LogicHtsB06x24f1CalcLogic.Calc(UserContext, ds)

        '計算（B06-23）
        Dim LogicHtsB06x23CalcLogic As New HtsB06x23CalcLogic
        ds = LogicHtsB06x23CalcLogic.Calc(UserContext, ds)

        '計算（B06-6-1）
        ds = LogicHtsB06x06fCalcLogic.Calc(UserContext, ds)

        ds = LogicHtsB06x06CalcLogic.Calc(UserContext, ds)

        '計算（別表7（1）の再計算）
        ds = logicTokubetsuKojo.Calc(UserContext, ds)

        ' The second full B01 series runs before B03-1, so B03-1 receives the series' results.
        ds = logicHojinBasic.Calc1(UserContext, ds)
        ds = logicHojinBasic.Calc2(UserContext, ds)
        ds = logicHojinBasic.Calc3(UserContext, ds)
        ds = logicHojinBasic.Calc4(UserContext, ds)
        ds = logicHojinBasic.Calc5(UserContext, ds)
        ds = logicHojinBasic.Calc6(UserContext, ds)
        ds = logicHojinBasic.Calc7(UserContext, ds)
        ds = logicHojinBasic.Calc8(UserContext, ds)
        ds = logicHojinBasic.Calc9(UserContext, ds)
        ds = logicHojinBasic.Calc10(UserContext, ds)

        '計算（B03-1）
        Dim LogicHtsB03x01CalcLogic As New HtsB03x01CalcLogic
        ' The third full B01 series follows immediately, so the series runs again on B03-1's
        ' output.
        ds = LogicHtsB03x01CalcLogic.Calc(UserContext, ds)

        ds = logicHojinBasic.Calc1(UserContext, ds)
        ds = logicHojinBasic.Calc2(UserContext, ds)
        ds = logicHojinBasic.Calc3(UserContext, ds)
        ds = logicHojinBasic.Calc4(UserContext, ds)
        ds = logicHojinBasic.Calc5(UserContext, ds)
        ds = logicHojinBasic.Calc6(UserContext, ds)
        ds = logicHojinBasic.Calc7(UserContext, ds)
        ds = logicHojinBasic.Calc8(UserContext, ds)
        ds = logicHojinBasic.Calc9(UserContext, ds)
        ds = logicHojinBasic.Calc10(UserContext, ds)

        ' Returns the DataSet from the final Calc10; callers should use this reference.
        Return ds
    End Function

End Class
End Namespace
