Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.Library.Math
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.BusinessLogic2025
    '***************************************************************
    '　Name      : HtsChihoBasicCalcLogic(地方税基本 計算)
    '　Create    : 2023/11/01
    '　Update    : 2025/02/12
    '***************************************************************
    <ClassVersion("11.4.4")>
    Public Class HtsChihoBasicCalcLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' 計算処理コントロール
        ''' </summary>
        Public Function CalcControl(ByVal UserContext As UserContextData,
                                    ByVal ds As DataSet) As DataSet

            '地方税基本の計算処理
            '####################
            '★地方税基本の計算処理

            Dim HtsTokubetsuKojoCalcLogic = New HtsTokubetsuKojoCalcLogic
            ' The tax-base special deduction step runs first. Every step below gets the DataSet
            ' that the step before it returned, and its result is assigned back to ds, so the
            ' order of these calls is the order in which the figures are built.
            ds = HtsTokubetsuKojoCalcLogic.Calc(UserContext, ds)

            ' B06x01 is calculated before this class's Calc1, which reads the M_HtsB06x01 columns
            ' KazeiShotokuTotal1 and KojoShotokuTotal1 to set ShotokuKasanShotokuZei.
            Dim HtsB06x01Logic = New HtsB06x01CalcLogic
            ds = HtsB06x01Logic.Calc(UserContext, ds)

            Dim HtsB04CalcLogic = New HtsB04CalcLogic
            ' The two B04 steps here, then one of the two income calculations, come before Calc1.
            ' Calc1 reads the M_HtsB04 columns TotalSogaku, KojoForeignHojinZeiSogaku and
            ' ShotokuKingakuSogaku.
            ds = HtsB04CalcLogic.CalcTenki(UserContext, ds)
            ds = HtsB04CalcLogic.CalcJiyo(UserContext, ds)
            ' 0 selects the formal income calculation; any other value selects the simplified one.
            If NInt(ds.Tables("M_HtsBeppyoRelation").Rows(0)("ShotokuCalcStyleKbn")) = 0 Then
                ds = HtsB04CalcLogic.Calc1Seishiki(UserContext, ds)
            Else
                ds = HtsB04CalcLogic.Calc1Kani(UserContext, ds)
            End If
            ' B04 Calc2 and Calc3 run whichever income calculation style was chosen above.
            ds = HtsB04CalcLogic.Calc2(UserContext, ds)
            ds = HtsB04CalcLogic.Calc3(UserContext, ds)

            Dim HtsB01CalcLogic = New HtsB01CalcLogic
            ' B01 Calc1 through Calc10 run strictly in sequence. This class's Calc1 reads
            ' HojinZeiTotal, HojinZeiTotalSoto, KazeiTochiRiekiZei, SashihikiShotokuZei and
            ' KakuteiHojinZei from M_HtsB01, so all ten B01 steps must come before it.
            ds = HtsB01CalcLogic.Calc1(UserContext, ds)
            ds = HtsB01CalcLogic.Calc2(UserContext, ds)
            ds = HtsB01CalcLogic.Calc3(UserContext, ds)
            ds = HtsB01CalcLogic.Calc4(UserContext, ds)
            ds = HtsB01CalcLogic.Calc5(UserContext, ds)
            ds = HtsB01CalcLogic.Calc6(UserContext, ds)
            ds = HtsB01CalcLogic.Calc7(UserContext, ds)
            ds = HtsB01CalcLogic.Calc8(UserContext, ds)
            ds = HtsB01CalcLogic.Calc9(UserContext, ds)
            ds = HtsB01CalcLogic.Calc10(UserContext, ds)

            ' Must run before Calc1 and Calc2. Calc2 reads GaikeiKazeiKbn from M_HtsBasicInfo,
            ' which is set here.
            ds = JudgeGaikeiKazei(UserContext, ds)
            ' The first pass fills M_HtsChihoBasicInfo from the B01, B04 and B06 tables built
            ' above. Calc1 must run before Calc2 because Calc2 sums the income columns Calc1
            ' writes.
            ds = Calc1(UserContext, ds)
            ds = Calc2(UserContext, ds)

            Dim HtsC06x09CalcLogic = New HtsC06x09CalcLogic
            ' Calc2 reads ToukiKojoTotal from M_HtsC06x09, the table this step calculates.
            ds = HtsC06x09CalcLogic.Calc(UserContext, ds)

            Dim HtsC06x05CalcLogic = New HtsC06x05CalcLogic
            ds = HtsC06x05CalcLogic.Calc1(UserContext, ds)
            ' C06x09 is calculated again after C06x05.Calc1 and again after C06x11. Calc2 reads
            ' its ToukiKojoTotal together with C06x11's TokiKojoGakuJodan, so dropping or moving a
            ' rerun changes that figure.
            ds = HtsC06x09CalcLogic.Calc(UserContext, ds)

            Dim HtsC06x11CalcLogic = New HtsC06x11CalcLogic
            ds = HtsC06x11CalcLogic.Calc(UserContext, ds)
            ds = HtsC06x09CalcLogic.Calc(UserContext, ds)

            ' C06x05 Calc2 runs only after the final C06x09 rerun. This class's Calc2 reads
            ' M_HtsC06x05 rows 0 and 1, both their ShotokuTotal and their adjustment columns.
            ds = HtsC06x05CalcLogic.Calc2(UserContext, ds)

            Dim TodofukenZeiritsuInyo = New HtsZeiritsuInyo
            ds = TodofukenZeiritsuInyo.TodofukenZeiritsuInyo(UserContext, ds, False)

            Dim HtsC06CalcLogic = New HtsC06CalcLogic
            ' After this step, the second pass of Calc2 writes ShotokuwariSogakuKazeiGaku into
            ' every M_HtsC06 row, so the column ends up holding the second-pass amount.
            ds = HtsC06CalcLogic.Calc(UserContext, ds)

            ' Second pass of Calc1 and Calc2. The first pass ran before the C06x09, C06x05, C06x11
            ' and C06 calculations, but Calc2 reads C06x09, C06x11 and C06x05 totals, so only this
            ' pass sees their final values.
            ds = Calc1(UserContext, ds)
            ds = Calc2(UserContext, ds)

            Return ds
        End Function

        ''' <summary>
        ''' Same result as CalcControl.
        ''' </summary>
        Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            '地方税基本の計算処理
            '####################
            '★地方税基本の計算処理
            ds = CalcControl(UserContext, ds)

            Return ds
        End Function

        ''' <summary>
        ''' 計算処理
        ''' </summary>
        Public Function Calc1(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' Every table read here is accessed at row 0, so an empty table throws instead of
            ' yielding zero.
            Dim dr As DataRow = ds.Tables("M_HtsChihoBasicInfo").Rows(0)

            '法人・個人連動する場合
            If NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("HojinKojinRendoKbn")) Then
                ' Without HojinKojinRendoKbn, both tax-base amounts keep their stored values.
                dr("KazeiStandardShitohitokuZeigaku") = NDec(ds.Tables("M_HtsB01").Rows(0)("KazeiTochiRiekiZei")) + NDec(ds.Tables("M_HtsB01").Rows(0)("HojinZeiTotalSoto"))

            End If

            '法人・個人連動する場合
            If NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("HojinKojinRendoKbn")) Then
                ' With the link on, the result is HojinZeiTotal plus HojinZeiTotalSoto, for
                ' example 3,000,000 + 50,000 = 3,050,000. Unlike most amounts below, no Kbn flag
                ' on the row protects this one from being overwritten.
                dr("KazeiStandardZeigaku") = NDec(ds.Tables("M_HtsB01").Rows(0)("HojinZeiTotal")) + NDec(ds.Tables("M_HtsB01").Rows(0)("HojinZeiTotalSoto"))
            End If

            ' A blue-return small company with ShikenKenkyuhiChohyoKbn other than "1" or "2" keeps
            ' the initial 0.
            Dim HostHonpoChushoFutsuKojoGaku As Decimal = 0
            '実額の増加試験研究費の額に係る特別控除額
            If NBool(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("AoiroShinkokuKbn")) Then
                ' A blue-return company that is not small adds HojinZeiGakuSpecialKojoGaku from
                ' B06x12 to SogakuTokiKojoGaku from B06x09. For example, 600,000 + 150,000 gives
                ' 750,000.
                If Not NBool(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("ChushoKigyoKbn")) Then
                    HostHonpoChushoFutsuKojoGaku = NDec(ds.Tables("M_HtsB06x09").Rows(0)("SogakuTokiKojoGaku")) + NDec(ds.Tables("M_HtsB06x12").Rows(0)("HojinZeiGakuSpecialKojoGaku"))
                ElseIf NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShikenKenkyuhiChohyoKbn")) = "1" Then
                    ' A small company with ShikenKenkyuhiChohyoKbn "1" takes only the B06x09
                    ' total, with nothing added from B06x12.
                    HostHonpoChushoFutsuKojoGaku = NDec(ds.Tables("M_HtsB06x09").Rows(0)("SogakuTokiKojoGaku"))
                ElseIf NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShikenKenkyuhiChohyoKbn")) = "2" Then
                    HostHonpoChushoFutsuKojoGaku = 0
                End If
            Else
                HostHonpoChushoFutsuKojoGaku = 0
            End If

            ' This second deduction can be nonzero only for a blue-return company that is not
            ' small. Every other path leaves it at 0.
            Dim TokkyuTokubetsuKojoGaku As Decimal = 0
            '青色申告法人の場合
            If NBool(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("AoiroShinkokuKbn")) Then
                ' When the carried-forward deduction ZenkiTokiKurikoshiZeigakuKojoGaku is above 0,
                ' the current-period TokiZeigakuKojoGaku is used. When it is 0 or negative,
                ' HojinSpecialKojoGaku is used instead.
                If Not NBool(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("ChushoKigyoKbn")) Then
                    '還付法人税額計算表の前期から繰り越された
                    '欠損金額等がある場合の設定
                    If NDec(ds.Tables("M_HtsB06x24").Rows(0)("ZenkiTokiKurikoshiZeigakuKojoGaku")) > 0 Then
                        '当期分の特別控除額
                        TokkyuTokubetsuKojoGaku = NDec(ds.Tables("M_HtsB06x24").Rows(0)("TokiZeigakuKojoGaku"))
                    Else
                        '欠損金等がない場合
                        '課税標準の特別控除額
                        TokkyuTokubetsuKojoGaku = NDec(ds.Tables("M_HtsB06x24").Rows(0)("HojinSpecialKojoGaku"))
                    End If

                Else
                    TokkyuTokubetsuKojoGaku = 0
                End If
            Else
                TokkyuTokubetsuKojoGaku = 0
            End If

            '課税標準（法人税法）の特別控除額
            If Not NBool(dr("KazeiStandardSpecialKojoGakuKbn")) Then
                ' A set KazeiStandardSpecialKojoGakuKbn keeps the stored amount, and so does a
                ' link that is off. Otherwise a blue-return company gets the sum of the two
                ' deductions above, and any other company gets 0.
                If NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("HojinKojinRendoKbn")) Then
                    If NBool(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("AoiroShinkokuKbn")) Then
                        dr("KazeiStandardSpecialKojoGaku") = HostHonpoChushoFutsuKojoGaku + TokkyuTokubetsuKojoGaku
                    Else
                        dr("KazeiStandardSpecialKojoGaku") = 0D
                    End If
                End If
            End If

            '課税標準（法人税法）の還付控除額
            If Not NBool(dr("KazeiStandardKampuKojoGakuKbn")) Then
                ' Unlike the other amounts, this one is copied even when HojinKojinRendoKbn is
                ' off.
                dr("KazeiStandardKampuKojoGaku") = NDec(ds.Tables("M_HtsC06x02x05").Rows(0)("TotalTokiKojoGaku"))
            End If

            '所得金額
            If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "0" Then
                ' Two things keep the stored ShotokuGaku: a set ShotokuGakuKbn, or the link being
                ' off. It is overwritten from B04 only when JigyoYoshikiKbn is "0", the flag is
                ' clear and the link is on.
                If Not NBool(dr("ShotokuGakuKbn")) Then
                    If NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("HojinKojinRendoKbn")) Then
                        dr("ShotokuGaku") = NDec(ds.Tables("M_HtsB04").Rows(0)("TotalSogaku"))
                    End If
                End If
            Else
                ' Any JigyoYoshikiKbn other than "0" clears the field. That includes "1" and any
                ' unexpected value.
                dr("ShotokuGaku") = DBNull.Value
            End If

            '所得かさ上げ所得に対する地方税額
            If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "0" Then
                If NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("HojinKojinRendoKbn")) Then
                    ' No lower bound is applied. For example, 800,000 - 1,000,000 stores -200,000,
                    ' which Calc2 then adds into ShotokuSashihikiTotal.
                    dr("ShotokuKasanShotokuZei") = NDec(ds.Tables("M_HtsB06x01").Rows(0)("KazeiShotokuTotal1")) - NDec(ds.Tables("M_HtsB06x01").Rows(0)("KojoShotokuTotal1"))
                End If
            Else
                dr("ShotokuKasanShotokuZei") = DBNull.Value
            End If

            '所得抱える投資資産の譲渡に係る利益 した金額
            If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "1" Then
                ' This method never computes ShotokuToshiKuriireGaku. It only clears it when
                ' JigyoYoshikiKbn is "1"; any other value keeps what is stored.
                dr("ShotokuToshiKuriireGaku") = DBNull.Value
            End If

            '所得抱える投資資産の譲渡に係る利益 戻した金額
            If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "1" Then
                ' ShotokuToshiModoshiGaku follows the same rule: cleared for JigyoYoshikiKbn "1"
                ' and kept otherwise, never calculated here.
                dr("ShotokuToshiModoshiGaku") = DBNull.Value
            End If

            '所得に係る控除対象外国 した法人税額等
            If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "0" Then
                If Not NBool(dr("ShotokuGaikokuHojinZeiKbn")) Then
                    If NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("HojinKojinRendoKbn")) Then
                        ' This uses the same pattern as ShotokuGaku: the Kbn flag and the link
                        ' decide whether the B04 figure replaces the stored one.
                        dr("ShotokuGaikokuHojinZei") = NDec(ds.Tables("M_HtsB04").Rows(0)("KojoForeignHojinZeiSogaku"))
                    End If
                End If
            Else
                dr("ShotokuGaikokuHojinZei") = DBNull.Value
            End If

            '法人の所得金額
            If NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("HojinKojinRendoKbn")) Then
                ' HojinShotokuGaku is copied whenever the link is on. It has no JigyoYoshikiKbn
                ' test and no Kbn flag.
                dr("HojinShotokuGaku") = NDec(ds.Tables("M_HtsB04").Rows(0)("ShotokuKingakuSogaku"))
            End If

            '収入金額
            If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "1" Then
                ' ShunyuGaku is only ever cleared in this method, and only for JigyoYoshikiKbn
                ' "1".
                dr("ShunyuGaku") = DBNull.Value
            End If

            '課税標準（法人税法）計
            dr("KazeiStandardHojinSashihikiTotal") = NDec(dr("KazeiStandardZeigaku")) + NDec(dr("KazeiStandardSpecialKojoGaku")) - NDec(dr("KazeiStandardKampuKojoGaku"))

            ' The sum is tested for a negative value before rounding, so a negative sum becomes 0
            ' and is never rounded. A positive sum is rounded down to the thousand, for example
            ' 3,050,000 + 120,000 - 40,500 = 3,129,500, stored as 3,129,000.
            If NDec(dr("KazeiStandardHojinSashihikiTotal")) < 0 Then
                dr("KazeiStandardHojinSashihikiTotal") = 0
            Else
                dr("KazeiStandardHojinSashihikiTotal") = RoundDown(NDec(dr("KazeiStandardHojinSashihikiTotal")), -3)
            End If

            '特定期間における地方税額の計算における（当期確定分）
            If NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("HojinKojinRendoKbn")) Then
                ' HojinKbn "0" and "4", and "1" with either public-interest flag, start from
                ' SashihikiShotokuZei. All others start from KakuteiHojinZei. ShinkokuKbn "2"
                ' zeroes the amount only in this first branch; in the other branch a "2" leaves
                ' the prior value.
                If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) = "0" OrElse
                    NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) = "4" OrElse
                    (NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) = "1" _
                     AndAlso (NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("KoekiHojinIppanShadanKbn")) OrElse NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("KoekiHojinKoekiShadanKbn")))) Then
                    If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "0" OrElse NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "1" Then
                        ' Nothing clamps this at 0. For example, 2,800,000 - 0 - 50,000 =
                        ' 2,750,000 becomes TokiKakuteiGaku, which the six-month figure below then
                        ' divides.
                        dr("TokiKakuteiGaku") = NDec(ds.Tables("M_HtsB01").Rows(0)("SashihikiShotokuZei")) - NDec(ds.Tables("M_HtsB01").Rows(0)("KazeiTochiRiekiZei")) - NDec(ds.Tables("M_HtsB01").Rows(0)("HojinZeiTotalSoto"))
                    Else
                        If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "2" Then
                            dr("TokiKakuteiGaku") = 0
                        End If
                    End If
                Else
                    If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "0" OrElse NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "1" Then
                        ' The same subtraction starts here from KakuteiHojinZei. This branch has
                        ' no case for ShinkokuKbn "2".
                        dr("TokiKakuteiGaku") = NDec(ds.Tables("M_HtsB01").Rows(0)("KakuteiHojinZei")) - NDec(ds.Tables("M_HtsB01").Rows(0)("KazeiTochiRiekiZei")) - NDec(ds.Tables("M_HtsB01").Rows(0)("HojinZeiTotalSoto"))
                    End If
                End If
            End If

            ' The six-month figure uses TokiKakuteiGaku as it now stands: the value just computed,
            ' or the stored value when the link is off or ShinkokuKbn matched no branch.
            Dim TanigakuwariRoundDown As Decimal
            '事業年度の月数
            If NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")) = 0 Then
                TanigakuwariRoundDown = 0
            Else
                ' Six-month figure from the current amount. Example: 2,500,000 over 12 months is
                ' 208,333.33, truncated to 208,333, times 6 gives 1,249,998. A month count of 0
                ' skips the division and yields 0, so no interim return follows from the amount.
                TanigakuwariRoundDown = RoundDown(Divide(NDec(dr("TokiKakuteiGaku")), NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")), 10), 0) * 6
            End If

            If NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("HojinKojinRendoKbn")) Then
                ' JigyoYoshikiKbn "1" always sets the interim flag, whatever the amount. A
                ' ShinkokuKbn other than "0", "1" or "2" leaves the stored flag unchanged, and so
                ' does an unset HojinKojinRendoKbn.
                If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "1" Then
                    dr("YokukiChukanShinkokuKbn") = True
                ElseIf NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("SeisanHojinKbn")) = "0" Then
                    ' The amount decides the interim flag only for HojinKbn "0" or "4" together
                    ' with SeisanHojinKbn "0". Any other HojinKbn or SeisanHojinKbn sets it to
                    ' False. For example, a six-month figure of 1,249,998 is above 100,000 and
                    ' sets True.
                    If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) = "0" OrElse
                        NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) = "4" Then
                        '特定期間における地方税額の計算における(当期確定分)
                        If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "0" OrElse NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "1" Then
                            ' Strictly greater than 100,000, so a six-month figure of exactly
                            ' 100,000 gives no interim return.
                            If TanigakuwariRoundDown > 100000 Then
                                dr("YokukiChukanShinkokuKbn") = True
                            Else
                                dr("YokukiChukanShinkokuKbn") = False
                            End If

                        ElseIf NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "2" Then
                            dr("YokukiChukanShinkokuKbn") = False

                        End If
                    Else
                        dr("YokukiChukanShinkokuKbn") = False
                    End If

                Else
                    dr("YokukiChukanShinkokuKbn") = False
                End If
            End If
            Return ds
        End Function

        ''' <summary>
        ''' 計算２処理
        ''' </summary>
        Public Function Calc2(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' Calc2 reads the income columns that Calc1 wrote into this same row. Running it
            ' without a fresh Calc1 uses whatever values the row already holds.
            Dim dr As DataRow = ds.Tables("M_HtsChihoBasicInfo").Rows(0)
            Dim i As Integer
            Dim j As Integer

            If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "0" Then
                ' Example: income 5,000,000 + 200,000 + 0 - 0 - 300,000 = 4,900,000.
                dr("ShotokuSashihikiTotal") =
                    NDec(dr("ShotokuGaku")) +
                    NDec(dr("ShotokuKasanShotokuZei")) +
                    NDec(dr("ShotokuToshiKuriireGaku")) -
                    NDec(dr("ShotokuToshiModoshiGaku")) -
                    NDec(dr("ShotokuGaikokuHojinZei"))
            Else
                ' Any JigyoYoshikiKbn other than "0" clears the total, matching the way Calc1
                ' clears the fields it is built from.
                dr("ShotokuSashihikiTotal") = DBNull.Value
            End If

            '所得から差し引かれる当期損金額
            If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "0" Then
                ' When ShotokuToukiKojoGakuKbn is set, the stored amount is kept.
                ' KessonkinSonkinSannyuKbn "2" on B07x01 adds C06x11's TokiKojoGakuJodan, for
                ' example 300,000 + 100,000 = 400,000. Any other value takes C06x09's
                ' ToukiKojoTotal alone.
                If Not NBool(dr("ShotokuToukiKojoGakuKbn")) Then
                    '　欠損金等帳別表七外（一）付表の欠損金額のその事業年度前における
                    '　繰越控除の金額欄で「２」を選択している場合
                    If "2".Equals(NStr(ds.Tables("M_HtsB07x01").Rows(0)("KessonkinSonkinSannyuKbn"))) Then
                        dr("ShotokuToukiKojoGaku") = NDec(ds.Tables("M_HtsC06x09").Rows(0)("ToukiKojoTotal")) + NDec(ds.Tables("M_HtsC06x11").Rows(0)("TokiKojoGakuJodan"))
                    Else
                        dr("ShotokuToukiKojoGaku") = NDec(ds.Tables("M_HtsC06x09").Rows(0)("ToukiKojoTotal"))
                    End If
                End If
            Else
                dr("ShotokuToukiKojoGaku") = DBNull.Value
            End If

            ' When every adjustment is zero, the example above gives 4,900,000 - 400,000 =
            ' 4,500,000. A single nonzero column, such as HikazeiSubTotal of 10,000, switches to
            ' C06x05's ShotokuTotal. The result is neither rounded nor clamped.
            Dim ShotokuwariSogakuKazeiGaku As Decimal
            Dim dr5 As DataRow = ds.Tables("M_HtsC06x05").Rows(0)
            ' The two branches differ in their column lists. The later one uses one combined Nogyo
            ' column and adds PatentJotoSpecialKojoSogaku. If every adjustment column is zero,
            ' this table's own net income is used; otherwise C06x05's ShotokuTotal is used.
            If Microsoft.VisualBasic.DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                If NDec(dr5("KasanBumpaiChoseiForeignGaku")) = 0 AndAlso
                    NDec(dr5("KasanForeignZeigaku")) = 0 AndAlso
                    NDec(dr5("KasanItenShisanJotoRiekiGaku")) = 0 AndAlso
                    NDec(dr5("GenzanJigyoShotokuForeignZeigaku")) = 0 AndAlso
                    NDec(dr5("GenzanTokuteiHojinHaitoGaku")) = 0 AndAlso
                    NDec(dr5("GenzanTokuteiShintakuBumpaiGaku")) = 0 AndAlso
                    NDec(dr5("GenzanItenShisanJotoSonshitsuGaku")) = 0 AndAlso
                    NDec(dr5("ForeignKizokuShotoku")) = 0 AndAlso
                    NDec(dr5("HikazeiSubTotal")) = 0 AndAlso
                    NDec(dr5("ShinKoshoTankoSpecialKojo")) = 0 AndAlso
                    NDec(dr5("NogyoJumbiKinAndNoyochiAsshukuSonkinsannyu")) = 0 AndAlso
                    NDec(dr5("KukoSeibiJumbiKinSonkinsannyu")) = 0 AndAlso
                    NDec(dr5("ChubuKukoSeibiJumbiKinSonkinsannyu")) = 0 AndAlso
                    NDec(dr5("SaitoshiJumbiKinSonkinsannyu")) = 0 AndAlso
                    NDec(dr5("TokubetsuJigyoEkikinsannyu")) = 0 AndAlso
                    NDec(dr5("TokubetsuJigyoSonkinsannyu")) = 0 AndAlso
                    NDec(dr5("PatentJotoSpecialKojoSogaku")) = 0 AndAlso
                    NDec(dr5("ForeignKimatsuJugyosha")) = 0 AndAlso
                    NDec(dr5("ForeignKimatsuSoJugyosha")) = 0 AndAlso
                    NDec(dr5("SaikutsuSanteiShotokuGaku")) = 0 AndAlso
                    NDec(dr5("SaikutsuSeisanhinShunyuGaku")) = 0 AndAlso
                    NDec(dr5("SaikutsuKobutsuGaku")) = 0 Then

                    ShotokuwariSogakuKazeiGaku = NDec(dr("ShotokuSashihikiTotal")) - NDec(dr("ShotokuToukiKojoGaku"))
                Else
                    ShotokuwariSogakuKazeiGaku = NDec(dr5("ShotokuTotal"))
                End If
            Else
                If NDec(dr5("KasanBumpaiChoseiForeignGaku")) = 0 AndAlso
                    NDec(dr5("KasanForeignZeigaku")) = 0 AndAlso
                    NDec(dr5("KasanItenShisanJotoRiekiGaku")) = 0 AndAlso
                    NDec(dr5("GenzanJigyoShotokuForeignZeigaku")) = 0 AndAlso
                    NDec(dr5("GenzanTokuteiHojinHaitoGaku")) = 0 AndAlso
                    NDec(dr5("GenzanTokuteiShintakuBumpaiGaku")) = 0 AndAlso
                    NDec(dr5("GenzanItenShisanJotoSonshitsuGaku")) = 0 AndAlso
                    NDec(dr5("ForeignKizokuShotoku")) = 0 AndAlso
                    NDec(dr5("HikazeiSubTotal")) = 0 AndAlso
                    NDec(dr5("ShinKoshoTankoSpecialKojo")) = 0 AndAlso
                    NDec(dr5("NogyoKeieiJumbiKinSonkinsannyu")) = 0 AndAlso
                    NDec(dr5("NoyochiAsshukuGakuSonkinsannyu")) = 0 AndAlso
                    NDec(dr5("KukoSeibiJumbiKinSonkinsannyu")) = 0 AndAlso
                    NDec(dr5("ChubuKukoSeibiJumbiKinSonkinsannyu")) = 0 AndAlso
                    NDec(dr5("SaitoshiJumbiKinSonkinsannyu")) = 0 AndAlso
                    NDec(dr5("TokubetsuJigyoEkikinsannyu")) = 0 AndAlso
                    NDec(dr5("TokubetsuJigyoSonkinsannyu")) = 0 AndAlso
                    NDec(dr5("ForeignKimatsuJugyosha")) = 0 AndAlso
                    NDec(dr5("ForeignKimatsuSoJugyosha")) = 0 AndAlso
                    NDec(dr5("SaikutsuSanteiShotokuGaku")) = 0 AndAlso
                    NDec(dr5("SaikutsuSeisanhinShunyuGaku")) = 0 AndAlso
                    NDec(dr5("SaikutsuKobutsuGaku")) = 0 Then

                    ShotokuwariSogakuKazeiGaku = NDec(dr("ShotokuSashihikiTotal")) - NDec(dr("ShotokuToukiKojoGaku"))
                Else
                    ShotokuwariSogakuKazeiGaku = NDec(dr5("ShotokuTotal"))
                End If
            End If
            ' dr5 is no longer used after this point. The loop below reads M_HtsC06x05 through the
            ' table itself, by row index.
            dr5 = Nothing

            ' Every C06 row gets the same amount.
            For i = 0 To ds.Tables("M_HtsC06").Rows.Count - 1
                ds.Tables("M_HtsC06").Rows(i)("ShotokuwariSogakuKazeiGaku") = ShotokuwariSogakuKazeiGaku
            Next

            For j = 0 To ds.Tables("M_HtsC06Sono2").Rows.Count - 1
                ' D1 always takes row 0's ShotokuTotal directly, so it skips the all-zero check
                ' that chose ShotokuwariSogakuKazeiGaku above.
                ds.Tables("M_HtsC06Sono2").Rows(j)("D1ShotokuwariSogakuKazeiGaku") = NDec(ds.Tables("M_HtsC06x05").Rows(0)("ShotokuTotal"))
                If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "1" AndAlso
                        NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("GaikeiKazeiKbn")) Then
                    ' GaikeiKazeiKbn here is the value JudgeGaikeiKazei stored earlier in
                    ' CalcControl.
                    ds.Tables("M_HtsC06Sono2").Rows(j)("D3ShotokuwariSogaku") = 0D
                Else
                    ' Needs a second M_HtsC06x05 row whenever M_HtsC06Sono2 has rows and this
                    ' branch is taken; D1 comes from row 0 and D3 from row 1.
                    ds.Tables("M_HtsC06Sono2").Rows(j)("D3ShotokuwariSogaku") = NDec(ds.Tables("M_HtsC06x05").Rows(1)("ShotokuTotal"))
                End If
                ' Every M_HtsC06Sono2 row gets the same D3ShunyuSogaku, taken from row 0 of
                ' M_HtsC06x06.
                ds.Tables("M_HtsC06Sono2").Rows(j)("D3ShunyuSogaku") = NDec(ds.Tables("M_HtsC06x06").Rows(0)("KojoTotal"))
            Next

            Return ds
        End Function

        ''' <summary>
        ''' 外形課税の判定用の資本金等の額及び事業年度末日の資本金の額の計算
        ''' </summary>
        Public Function JudgeGaikeiKazei(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' All three tables are read at row 0 and must have a row. Results are written back to
            ' M_HtsBasicInfo, where Calc2 and later steps read them.
            Dim dr_Komon As DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)
            Dim dr As DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)
            Dim dr010Common As DataRow = ds.Tables("M_HtsB010Common").Rows(0)

            '資本金等の額及び事業年度末日の資本金の額に関する欄
            If Microsoft.VisualBasic.DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                ' For later periods, each sum adds capital and capital surplus, for example
                ' 50,000,000 + 30,000,000 = 80,000,000. Earlier periods zero both sums. Both flags
                ' below also test the same date, so they stay False for those periods.
                dr("ShihonShihonJoyokinGassanGaku") =
                    NDec(dr_Komon("Shihonkin")) + NDec(dr("ShihonJoyokinGaku"))
                dr("KaisanShihonShihonJoyokinGassanGaku") =
                    NDec(dr010Common("KaisanShihonkin")) + NDec(dr("KaisanShihonJoyokinGaku"))
            Else
                dr("ShihonShihonJoyokinGassanGaku") = 0D
                dr("KaisanShihonShihonJoyokinGassanGaku") = 0D
            End If

            Dim ShihonShihonJoyokinGassanGakuKabokanKbn As Boolean = False
            ' Capital of at most 100,000,000 still counts when capital plus capital surplus
            ' exceeds 1,000,000,000 and the prior period was size-based taxed. Example:
            ' 100,000,000 + 950,000,000 = 1,050,000,000 sets the flag.
            If Microsoft.VisualBasic.DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo AndAlso
                NBool(dr("ZenkiGaikeiKazeiKbn")) AndAlso
                NDec(dr_Komon("Shihonkin")) <= 100000000 AndAlso
                1000000000 < NDec(dr("ShihonShihonJoyokinGassanGaku")) Then
                ShihonShihonJoyokinGassanGakuKabokanKbn = True
            End If

            ' The same test applies to the capital as of dissolution, for use only with
            ' liquidating companies.
            Dim KaisanShihonShihonJoyokinGassanGakuKabokanKbn As Boolean = False
            If Microsoft.VisualBasic.DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo AndAlso
                NBool(dr("ZenkiGaikeiKazeiKbn")) AndAlso
                NDec(dr010Common("KaisanShihonkin")) <= 100000000 AndAlso
                1000000000 < NDec(dr("KaisanShihonShihonJoyokinGassanGaku")) Then
                KaisanShihonShihonJoyokinGassanGakuKabokanKbn = True
            End If

            Dim GaikeiKazeiKbn As Boolean = False
            ' Only HojinKbn "0" without FutsuHojinIppanShadanKbn can be judged size-based taxable.
            ' Every other company keeps the computed value at False.
            If NStr(dr("HojinKbn")) = "0" AndAlso
                     Not NBool(dr("FutsuHojinIppanShadanKbn")) Then
                If Not NStr(dr("SeisanHojinKbn")) = "2" Then
                    ' Exactly 100,000,000 is not over the limit. Liquidating companies
                    ' (SeisanHojinKbn "2") are judged on KaisanShihonkin instead of the current
                    ' capital.
                    If (100000000 < NDec(dr_Komon("Shihonkin"))) OrElse
                        ShihonShihonJoyokinGassanGakuKabokanKbn Then
                        GaikeiKazeiKbn = True
                    End If
                End If
                If NStr(dr("SeisanHojinKbn")) = "2" Then
                    '資本金の額
                    If (100000000 < NDec(dr010Common("KaisanShihonkin"))) OrElse
                        KaisanShihonShihonJoyokinGassanGakuKabokanKbn Then
                        ' For example, a KaisanShihonkin of 150,000,000 exceeds 100,000,000 and
                        ' sets the flag whatever the surplus is.
                        GaikeiKazeiKbn = True
                    End If
                End If
            End If

            '外形課税対象区分の自動設定
            If NStr(dr("GaikeiKazeiAutoKbn")) = "1" Then
                ' A GaikeiKazeiAutoKbn of "1" applies the computed judgment, "2" forces False and
                ' "3" forces True. Any other value leaves the stored GaikeiKazeiKbn, and the
                ' judgment computed above is discarded.
                dr("GaikeiKazeiKbn") = GaikeiKazeiKbn
            ElseIf NStr(dr("GaikeiKazeiAutoKbn")) = "2" Then
                dr("GaikeiKazeiKbn") = False
            ElseIf NStr(dr("GaikeiKazeiAutoKbn")) = "3" Then
                dr("GaikeiKazeiKbn") = True
            End If

            '清算法人以外の外形課税対象区分の設定
            If NStr(dr("SeisanHojinKbn")) = "2" Then
                ' Liquidating companies always get False here. All others copy GaikeiKazeiKbn as
                ' set just above, which may be the stored value when GaikeiKazeiAutoKbn is not
                ' "1", "2" or "3".
                dr("GaikeiKazeiSeisanIgaiKbn") = False
            Else
                dr("GaikeiKazeiSeisanIgaiKbn") = dr("GaikeiKazeiKbn")
            End If

            Return ds
        End Function

    End Class

End Namespace
