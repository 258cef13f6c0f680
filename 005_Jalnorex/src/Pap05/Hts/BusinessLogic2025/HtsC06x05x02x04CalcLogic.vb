Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Library.NullReplace

Namespace Pap05.Hts.BusinessLogic2025

    ''' <summary>
    ''' 別表6(5)付表2(4)「有価証券の一括譲渡に係る譲渡損益調整資産の譲渡等損失額又は譲渡等利益額の損金算入又は益金算入に関する明細書」)所得金額計算ロジック
    ''' </summary>
    <ClassVersion("11.1.0")>
    Public Class HtsC06x05x02x04CalcLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' 所得金額計算処理
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="ds"></param>
        ''' <returns>DataSet</returns>
        ''' <remarks></remarks>
        Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' Each step is handed the DataSet returned by the step before, and its return value
            ' replaces ds, so a step reads the tables as every earlier step left them; the four
            ' classes starting here each run Calc and then Calc_3go on the same instance.
            Dim HtsC06x05x03x02CalcLogic As New HtsC06x05x03x02CalcLogic
            ds = HtsC06x05x03x02CalcLogic.Calc(UserContext, ds)
            ds = HtsC06x05x03x02CalcLogic.Calc_3go(UserContext, ds)

            Dim HtsC06x05x03CalcLogic As New HtsC06x05x03CalcLogic
            ds = HtsC06x05x03CalcLogic.Calc(UserContext, ds)
            ds = HtsC06x05x03CalcLogic.Calc_3go(UserContext, ds)

            Dim HtsC06x05x04CalcLogic As New HtsC06x05x04CalcLogic
            ds = HtsC06x05x04CalcLogic.Calc(UserContext, ds)
            ds = HtsC06x05x04CalcLogic.Calc_3go(UserContext, ds)

            Dim HtsC06x05x05CalcLogic As New HtsC06x05x05CalcLogic
            ds = HtsC06x05x05CalcLogic.Calc(UserContext, ds)
            ds = HtsC06x05x05CalcLogic.Calc_3go(UserContext, ds)

            ' HtsC06x05x02x02CalcLogic finishes before HtsC06x05x02CalcLogic starts, so Calc1
            ' there is handed ds after the x02x02 pair has written to it.
            Dim HtsC06x05x02x02CalcLogic As New HtsC06x05x02x02CalcLogic
            ds = HtsC06x05x02x02CalcLogic.Calc(UserContext, ds)
            ds = HtsC06x05x02x02CalcLogic.Calc_3go(UserContext, ds)

            ' The HtsC06x05x02CalcLogic instance created here is kept and reused for Calc2,
            ' Calc2_3go, Calc3 and Calc3_3go further down rather than being created again.
            Dim HtsC06x05x02CalcLogic As New HtsC06x05x02CalcLogic
            ds = HtsC06x05x02CalcLogic.Calc1(UserContext, ds)
            ds = HtsC06x05x02CalcLogic.Calc1_3go(UserContext, ds)

            ' HtsC06x05x02x03CalcLogic runs only Calc1 and Calc2, with no _3go counterpart, and
            ' the same instance serves both calls.
            Dim HtsC06x05x02x03CalcLogic As New HtsC06x05x02x03CalcLogic
            ds = HtsC06x05x02x03CalcLogic.Calc1(UserContext, ds)

            ds = HtsC06x05x02CalcLogic.Calc2(UserContext, ds)
            ds = HtsC06x05x02CalcLogic.Calc2_3go(UserContext, ds)

            ds = HtsC06x05x02x03CalcLogic.Calc2(UserContext, ds)

            ds = HtsC06x05x02CalcLogic.Calc3(UserContext, ds)
            ds = HtsC06x05x02CalcLogic.Calc3_3go(UserContext, ds)

            ' This sheet's Calc runs last, after every other logic class has returned ds, so it
            ' reads ShihonkinTsukiwari from M_HtsC06x05x02 as those steps leave it. The
            ' interleaved Calc1, Calc2 and Calc3 calls on the two classes above keep the order
            ' they are written in.
            ds = Calc(UserContext, ds)

            ' ds here is what this sheet's Calc returned, which is the DataSet as every step above
            ' has left it.
            Return ds
        End Function
        ''' <summary>
        ''' Only this sheet's Calc runs here; M_HtsC06x05x02 must already hold its results, because
        ''' nothing upstream is recalculated.
        ''' </summary>
        Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' No GaikeiKazeiKbn check is made here; Calc itself decides whether anything changes.
            ds = Calc(UserContext, ds)

            Return ds
        End Function

        ''' <summary>
        ''' 所得金額計算
        ''' </summary>
        ''' <param name="UserContext">ユーザコンテクストクラス</param>
        ''' <param name="ds">データセット</param>
        ''' <returns>データセット</returns>
        ''' <remarks></remarks>
        Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' 外形標準課税の対象法人
            If NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("GaikeiKazeiKbn")) Then

                ' Calc does anything only when GaikeiKazeiKbn is true; otherwise ds comes back
                ' unchanged. Only row 0 of M_HtsBasicInfo and of M_HtsC06x05x02x04 is read, so
                ' each table needs at least one row.
                Dim NewRow As DataRow = ds.Tables("M_HtsC06x05x02x04").Rows(0)

                '　当期純資産増減額　譲渡損失額 
                NewRow("ToukiShisanGaku") =
                     NDec(NewRow("ToukiShisanChoboGaku")) -
                     NDec(NewRow("ToukiShasaiGaku"))

                'マイナスになった場合は0
                If NDec(NewRow("ToukiShisanGaku")) < 0 Then
                    ' A negative balance is floored at 0 so that it cannot shrink the denominator
                    ' of the ratio below.
                    NewRow("ToukiShisanGaku") = 0
                End If

                ' The prior-period figure is built the same way as the current one: for example
                ' ZenkiShisanChoboGaku 300 and ZenkiShasaiGaku 500 give -200, which the test below
                ' turns into 0.
                NewRow("ZenkiShisanGaku") =
                    NDec(NewRow("ZenkiShisanChoboGaku")) -
                    NDec(NewRow("ZenkiShasaiGaku"))

                'マイナスになった場合は0
                If NDec(NewRow("ZenkiShisanGaku")) < 0 Then
                    ' With both amounts floored, their sum used below is never negative, so the
                    ' later = 0 test for the rate and the <= 0 test for the deduction pick out the
                    ' same case.
                    NewRow("ZenkiShisanGaku") = 0
                End If

                ' 計算
                ds = Touki(ds)
                ' Touki and Zenki run after the two net asset amounts are set and before the
                ' copies just below, because those copies read ToukiHoyuKabuChoboTotal and
                ' ZenkiHoyuKabuChoboTotal, which in this class only these two methods write; each
                ' works on its own columns and detail table, so their order relative to each other
                ' does not change the result.
                ds = Zenki(ds)

                ' 〇当期における特定株式等への投資額
                NewRow("ToukiTokuteiKabuChoboGaku") = NDec(NewRow("ToukiHoyuKabuChoboTotal"))
                ' The rate is the sum of the Touki and Zenki investment amounts over the sum of
                ' the two net asset amounts, passed to Math.Divide with 10, times 100, then to
                ' Math.RoundUp with 0; a deduction is taken only when that rate exceeds 50, so a
                ' rate of exactly 50 gives 0. ShihonkinTsukiwari comes from the first
                ' M_HtsC06x05x02 row with JigyoYoshikiKbn "1" when the basic info has
                ' JigyoYoshikiKbn "1" and DenkiKyokyuGyoKbn true, otherwise from the first row
                ' with "0"; e.g. ShihonkinTsukiwari 1000, investments 60 and net assets 100 give
                ' Math.Divide(60000, 100, 0).
                NewRow("ZenkiTokuteiKabuChoboGaku") = NDec(NewRow("ZenkiHoyuKabuChoboTotal"))

                ' 当期純資産増減額及び前期末における当期の期首資本金等の額が零以下であるか否かの判定
                If NDec(NewRow("ToukiShisanGaku")) + NDec(NewRow("ZenkiShisanGaku")) = 0 Then
                    ' ０のとき　特定株式等比率
                    NewRow("TokuteiKabuChoboRate") = 0
                Else
                    ' 特定株式等比率
                    NewRow("TokuteiKabuChoboRate") =
                        Math.RoundUp(Math.Divide(NDec(NewRow("ToukiTokuteiKabuChoboGaku")) +
                        NDec(NewRow("ZenkiTokuteiKabuChoboGaku")),
                        NDec(NewRow("ToukiShisanGaku")) +
                        NDec(NewRow("ZenkiShisanGaku")), 10) * 100, 0)
                End If

                ' (94)に係る金額
                If NDec(NewRow("ToukiShisanGaku")) + NDec(NewRow("ZenkiShisanGaku")) <= 0 Then
                    ' 当期控除額
                    NewRow("TokuteiKabuChoboKojoGaku") = 0
                ElseIf NDec(NewRow("TokuteiKabuChoboRate")) > 50 Then
                    ' 50％超のとき
                    If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "1" AndAlso
                       NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("DenkiKyokyuGyoKbn")) Then
                        '**************************************************************************
                        '20120626 電気供給 ADD START
                        Dim tRow As DataRow
                        ' The first M_HtsC06x05x02 row whose JigyoYoshikiKbn is "1" must exist;
                        ' FirstOrDefault returns Nothing when none matches, and reading tRow then
                        ' fails.
                        tRow = ds.Tables("M_HtsC06x05x02").AsEnumerable().Where(Function(r) NStr(r("JigyoYoshikiKbn")) = "1").FirstOrDefault()
                        '**************************************************************************
                        ' (94)に係る金額
                        NewRow("TokuteiKabuChoboKojoGaku") = Math.Divide(
                          NDec(tRow("ShihonkinTsukiwari")) *
                          (NDec(NewRow("ToukiTokuteiKabuChoboGaku")) + NDec(NewRow("ZenkiTokuteiKabuChoboGaku"))),
                           NDec(NewRow("ToukiShisanGaku")) + NDec(NewRow("ZenkiShisanGaku")), 0)
                    Else
                        '**********************************************************
                        '20120626 電気供給以外 ADD START
                        Dim tRow As DataRow
                        ' The same rule applies here for a row with JigyoYoshikiKbn "0".
                        tRow = ds.Tables("M_HtsC06x05x02").AsEnumerable().Where(Function(r) NStr(r("JigyoYoshikiKbn")) = "0").FirstOrDefault()
                        ' (94)に係る金額
                        NewRow("TokuteiKabuChoboKojoGaku") = Math.Divide(
                          NDec(tRow("ShihonkinTsukiwari")) *
                          (NDec(NewRow("ToukiTokuteiKabuChoboGaku")) + NDec(NewRow("ZenkiTokuteiKabuChoboGaku"))),
                           NDec(NewRow("ToukiShisanGaku")) + NDec(NewRow("ZenkiShisanGaku")), 0)
                    End If

                Else
                    ' ５０％以下のとき　（93）に係る金額
                    NewRow("TokuteiKabuChoboKojoGaku") = 0
                End If

            End If

            ' All writes above go into rows held by ds itself, so the DataSet returned is the same
            ' object passed in, now updated.
            Return ds

        End Function

        ''' <summary>
        ''' 当期の計算を行う
        ''' </summary>
        ''' <param name="ds">データセット</param>
        ''' <remarks></remarks>
        Private Function Touki(ByVal ds As DataSet) As DataSet

            Dim i As Integer

            ' NewRow is the existing row 0 of M_HtsC06x05x02x04, not an added row, so the totals
            ' written through it land directly in the caller's DataSet.
            Dim NewRow As DataRow = ds.Tables("M_HtsC06x05x02x04").Rows(0)
            ' Each current-period detail row is read for its inputs and also written back with
            ' MochikabuRate and KashitukeShasaiGaku.
            Dim NewTable As DataTable = ds.Tables("M_HtsC06x05x02x04ToukiMeisai")

            ' 開始前にトータルをクリア
            NewRow("ToukiHakkoKabuTotal") = 0D
            ' Clearing these before the loop keeps a second call from adding onto the previous
            ' totals; with no detail rows the loop below is skipped and every total,
            ' ToukiKashitukeShasaiTotal included, ends at 0.
            NewRow("ToukiHoyuJikoKabuTotal") = 0D
            NewRow("ToukiKashitsukeTotal") = 0D
            NewRow("ToukiShasaiTotal") = 0D
            NewRow("ToukiHoyuKabuChoboTotal") = 0D

            ' For a row with HakkoKabu 1000, HoyuJikoKabu 200 and KansetsuHoyuKabu 400, the
            ' denominator is 800 and Math.Divide(400, 800, 10) * 100 goes to Math.RoundUp; a zero
            ' denominator skips the division and sets the rate to 0, and a negative result, as
            ' when HoyuJikoKabu exceeds HakkoKabu, is also set to 0.
            For i = 0 To NewTable.Rows.Count - 1

                ' 発行済株式数又は出資金額に対する(ア)欄の株式等数等の割合
                If NDec(NewTable.Rows(i)("HakkoKabu")) - NDec(NewTable.Rows(i)("HoyuJikoKabu")) = 0 Then

                    ' ０のとき
                    NewTable.Rows(i)("MochikabuRate") = 0

                Else

                    ' (イ)欄のうち実質保有株式等数 ÷ ((発行済株式総数 － 有する自己の株式数) × 100)
                    '『少数点第１位未満の端数切捨て』
                    NewTable.Rows(i)("MochikabuRate") =
                    Math.Divide(NDec(NewTable.Rows(i)("KansetsuHoyuKabu")),
                    NDec(NewTable.Rows(i)("HakkoKabu")) - NDec(NewTable.Rows(i)("HoyuJikoKabu")), 10) * 100

                    ' マイナスの場合
                    If NDec(NewTable.Rows(i)("MochikabuRate")) < 0 Then

                        ' 0とする
                        NewTable.Rows(i)("MochikabuRate") = 0

                    Else

                        ' 小数点以下は切捨て
                        NewTable.Rows(i)("MochikabuRate") =
                        Math.RoundUp(NDec(NewTable.Rows(i)("MochikabuRate")), 0)
                    End If

                End If

                ' 借付金額等及び社債発行差金額（(オ)）の額　＝（カ(貸付金)＋カ(社債)）
                NewTable.Rows(i)("KashitukeShasaiGaku") =
                                  NDec(NewTable.Rows(i)("KashitsukeGaku")) +
                                  NDec(NewTable.Rows(i)("ShasaiGaku"))

                ' The per-row sums below cover every detail row, whatever its rate.
                NewRow("ToukiHakkoKabuTotal") =
                    NDec(NewRow("ToukiHakkoKabuTotal")) + NDec(NewTable.Rows(i)("HakkoKabu"))

                NewRow("ToukiHoyuJikoKabuTotal") =
                    NDec(NewRow("ToukiHoyuJikoKabuTotal")) + NDec(NewTable.Rows(i)("HoyuJikoKabu"))

                ' ToukiKashitukeShasaiTotal is later built from this total plus ToukiShasaiTotal,
                ' which equals the sum of the per-row KashitukeShasaiGaku: rows (10, 5) and (20,
                ' 0) give 30 + 5 = 35, as do 15 + 20.
                NewRow("ToukiKashitsukeTotal") =
                    NDec(NewRow("ToukiKashitsukeTotal")) + NDec(NewTable.Rows(i)("KashitsukeGaku"))

                NewRow("ToukiShasaiTotal") =
                    NDec(NewRow("ToukiShasaiTotal")) + NDec(NewTable.Rows(i)("ShasaiGaku"))

                ' 合計値を算出
                NewRow("ToukiHoyuKabuChoboTotal") =
                    NDec(NewRow("ToukiHoyuKabuChoboTotal")) + NDec(NewTable.Rows(i)("HoyuKabuChoboGaku"))

            Next

            ' 借付金額等及び社債発行差金額の合計額
            NewRow("ToukiKashitukeShasaiTotal") =
                NDec(NewRow("ToukiKashitsukeTotal")) + NDec(NewRow("ToukiShasaiTotal"))

            ' Touki returns the same ds it received; Calc reads the new totals through its own
            ' reference to row 0.
            Return ds

        End Function

        ''' <summary>
        ''' 前期の計算を行う
        ''' </summary>
        ''' <param name="ds">データセット</param>
        ''' <remarks></remarks>
        Private Function Zenki(ByVal ds As DataSet) As DataSet

            Dim i As Integer

            ' Zenki mirrors Touki step for step, reading M_HtsC06x05x02x04ZenkiMeisai and writing
            ' only the Zenki columns of row 0, so the two apply identical rules to different
            ' columns.
            Dim NewRow As DataRow = ds.Tables("M_HtsC06x05x02x04").Rows(0)
            Dim NewTable As DataTable = ds.Tables("M_HtsC06x05x02x04ZenkiMeisai")

            ' 開始前にトータルをクリア
            NewRow("ZenkiHakkoKabuTotal") = 0D
            ' As in Touki, clearing first keeps reruns from accumulating and leaves every total at
            ' 0 for an empty detail table.
            NewRow("ZenkiHoyuJikoKabuTotal") = 0D
            NewRow("ZenkiKashitsukeTotal") = 0D
            NewRow("ZenkiShasaiTotal") = 0D
            NewRow("ZenkiHoyuKabuChoboTotal") = 0D

            ' Each prior-period row gets MochikabuRate 0 when HakkoKabu equals HoyuJikoKabu or
            ' when the quotient is negative, before its amounts are added to the totals whatever
            ' the rate.
            For i = 0 To NewTable.Rows.Count - 1

                ' 発行済株式数又は出資金額に対する(ア)欄の株式等数等の割合
                If NDec(NewTable.Rows(i)("HakkoKabu")) - NDec(NewTable.Rows(i)("HoyuJikoKabu")) = 0 Then

                    ' ０のとき
                    NewTable.Rows(i)("MochikabuRate") = 0

                Else

                    ' (イ)欄のうち実質保有株式等数 ÷ ((発行済株式総数 － 有する自己の株式数) × 100)
                    '『少数点第１位未満の端数切捨て』
                    NewTable.Rows(i)("MochikabuRate") =
                    Math.Divide(NDec(NewTable.Rows(i)("KansetsuHoyuKabu")),
                    NDec(NewTable.Rows(i)("HakkoKabu")) - NDec(NewTable.Rows(i)("HoyuJikoKabu")), 10) * 100

                    ' マイナスの場合
                    If NDec(NewTable.Rows(i)("MochikabuRate")) < 0 Then

                        ' 0とする
                        NewTable.Rows(i)("MochikabuRate") = 0

                    Else

                        ' 小数点以下は切捨て
                        NewTable.Rows(i)("MochikabuRate") =
                        Math.RoundUp(NDec(NewTable.Rows(i)("MochikabuRate")), 0)
                    End If

                End If

                ' 借付金額等及び社債発行差金額（(オ)）の額　＝（カ(貸付金)＋カ(社債)）
                NewTable.Rows(i)("KashitukeShasaiGaku") =
                                  NDec(NewTable.Rows(i)("KashitsukeGaku")) +
                                  NDec(NewTable.Rows(i)("ShasaiGaku"))

                NewRow("ZenkiHakkoKabuTotal") =
                    NDec(NewRow("ZenkiHakkoKabuTotal")) + NDec(NewTable.Rows(i)("HakkoKabu"))

                NewRow("ZenkiHoyuJikoKabuTotal") =
                    NDec(NewRow("ZenkiHoyuJikoKabuTotal")) + NDec(NewTable.Rows(i)("HoyuJikoKabu"))

                NewRow("ZenkiKashitsukeTotal") =
                    NDec(NewRow("ZenkiKashitsukeTotal")) + NDec(NewTable.Rows(i)("KashitsukeGaku"))

                NewRow("ZenkiShasaiTotal") =
                    NDec(NewRow("ZenkiShasaiTotal")) + NDec(NewTable.Rows(i)("ShasaiGaku"))

                ' ZenkiHoyuKabuChoboTotal is what Calc copies into ZenkiTokuteiKabuChoboGaku after
                ' this method returns, so it feeds both the rate and the deduction there.
                NewRow("ZenkiHoyuKabuChoboTotal") =
                    NDec(NewRow("ZenkiHoyuKabuChoboTotal")) + NDec(NewTable.Rows(i)("HoyuKabuChoboGaku"))

            Next

            ' 借付金額等及び社債発行差金額の合計額
            NewRow("ZenkiKashitukeShasaiTotal") =
                NDec(NewRow("ZenkiKashitsukeTotal")) + NDec(NewRow("ZenkiShasaiTotal"))

            ' The DataSet returned is the one received; ZenkiKashitukeShasaiTotal above is
            ' computed once, after the loop, from the two finished column totals.
            Return ds

        End Function

    End Class

End Namespace
