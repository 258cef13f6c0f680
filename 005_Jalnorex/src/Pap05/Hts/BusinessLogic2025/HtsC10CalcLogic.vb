' Computes the apportioned figures of the M_HtsC10 sheet. These are the income brackets,
' value-added, capital and revenue for each detail row, plus a standard amount for each row. The
' main calculation uses M_HtsC10 row 0 with detail rows whose JigyoYoshikiKbn is '0', and the 3go
' calculation uses row 1 with detail rows whose JigyoYoshikiKbn is '1'. CalcControl first runs
' other logic classes on the same DataSet and then Calc and Calc_3go; CalcBeppyo runs only those
' last two. Calc and Calc_3go derive the sheet-level amounts, then split them over
' M_HtsC10xHiSeizo (Up/Down bases) or M_HtsC10xSeizo (one base), or blank everything through
' CalcClear. Each path writes the detail rows, resets and re-sums the totals, and ends with
' divide1000, so every figure is divided by 1000 exactly once per run. All state lives in the
' DataSet, and every method returns it for the caller to reassign.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.BusinessLogic2025
<Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("11.4.0")> _
Public Class HtsC10CalcLogic
    Inherits Jalnorex.Pap05.Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' Runs the whole chain on one DataSet, reassigning ds from each call so every step sees what
    ''' the earlier ones wrote. Each 1-go step is followed by its _3go counterpart. This class's own
    ''' Calc pair comes last, so the M_HtsChihoBasicInfo, M_HtsC06, M_HtsC06Sono2, M_HtsC06x05x02
    ''' and M_HtsC06x06 rows it reads already carry any changes made by the steps above.
    ''' </summary>
    Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
        '地方に対する法人税の税額と申告税額の控除額((13)の計算)
        Dim c05 As New HtsChihoBasicCalcLogic
        ' HtsChihoBasicCalcLogic.Calc1 runs before anything else. Calc later reads
        ' M_HtsChihoBasicInfo row 0 for the division code, the head counts and
        ' KazeiStandardHojinSashihikiTotal, so anything this step writes there is in place first.
        ds = c05.Calc1(UserContext, ds)

        '計算外データ取得
        Dim c06x05Logic As New HtsC06x05CalcLogic
        ' The same HtsC06x05CalcLogic instance is used again for Calc2 and Calc2_3go below, with
        ' the HtsC06x09 pair running between its two passes.
        ds = c06x05Logic.Calc1(UserContext, ds)
        ds = c06x05Logic.Calc1_3go(UserContext, ds)

        '法人税の控除対象所得税額等の調整額の計算 ((13)の計算)
        Dim c1006x09Logic As New HtsC06x09CalcLogic
        ' Keep this order when editing. Each pass works on the DataSet exactly as the previous
        ' pass left it, and this pair sits between the first and second HtsC06x05 passes.
        ds = c1006x09Logic.Calc(UserContext, ds)
        ds = c1006x09Logic.Calc_3go(UserContext, ds)

        '計算外データ取得
        ds = c06x05Logic.Calc2(UserContext, ds)
        ds = c06x05Logic.Calc2_3go(UserContext, ds)

        '○個別事業税の額の計算
        ds = Calc(UserContext, ds)
        ' Calc handles M_HtsC10 row 0 with detail rows of JigyoYoshikiKbn '0', and Calc_3go
        ' handles row 1 with rows of JigyoYoshikiKbn '1'. Each ends with its own divide1000 over
        ' its own rows, so neither rescales the other's figures.
        ds = Calc_3go(UserContext, ds)

        Return ds
    End Function

    ''' <summary>
    ''' 個別税額合計計算
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
        '○個別事業税の額の計算
        ds = Calc(UserContext, ds)
        ' Runs only the two C10 steps, without the chain of CalcControl, so the source tables must
        ' already hold their values. The result is still divided by 1000 on both M_HtsC10 rows, as
        ' in CalcControl.
        ds = Calc_3go(UserContext, ds)

        Return ds
    End Function

    ''' <summary>
    '''個別事業税の額・・・1号
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' Only row 0 of M_HtsBasicInfo and M_HtsChihoBasicInfo is ever read, so each must hold at
        ' least one row, and the same goes for M_HtsC10.
        Dim r As DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)

        ' Row 0 of M_HtsC10 receives every sheet-level figure of the main calculation. Calc_3go
        ' writes the same columns on row 1.
        Dim c10r As DataRow = ds.Tables("M_HtsC10").Rows(0)

        If (NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TodofukenBunkatukbn")) <> "0") Then
            'A 当該事業年度が電気供給業又はガス供給業を営む内国法人以外の法人である場合
            If NullReplace.NBool(r("DenkiKyokyuGyoKbn")) = False Then

                ' When gaikeihyojunKeigen is True, the bracket split is turned off. The three
                ' bracket columns and ShotokuTotal become 0, and the full income goes to
                ' ShotokuKeigenFutekiyoGaku. Value-added and capital are taken from
                ' M_HtsC06x05x02. The same flag is passed on to the detail calculation.
                Dim gaikeihyojunKeigen As Boolean = NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0).Item("GaikeiKazeiKbn"))

                ' Office is the stored month count of the business year, and each threshold is
                ' scaled by Office/12. With Office = 6 the thresholds become 2,000,000, 4,000,000
                ' and 500,000,000. With Office = 0 all three are 0, so any positive income lands
                ' in the upper brackets and the 400 bracket stays 0.
                Dim Office As Integer = NullReplace.NInt(ds.Tables("M_HtsBasicInfo").Rows(0).Item("JigyoNendoTsukiRoundUp"))
                '400
                Dim Shotoku4000000 As Decimal = Math.Divide(4000000D * Office, 12D, 10)
                '800
                Dim Shotoku8000000 As Decimal = Math.Divide(8000000D * Office, 12D, 10)
                '10億
                Dim Shotoku1000000000 As Decimal = Math.Divide(1000000000D * Office, 12D, 10)


                '所得金額
                Dim Shotokugaku As Decimal = 0
                ' The income source depends on JigyoYoshikiKbn. '0' reads
                ' ShotokuwariSogakuKazeiGaku from M_HtsC06, and any other value reads
                ' D1ShotokuwariSogakuKazeiGaku from M_HtsC06Sono2. An empty source table leaves
                ' Shotokugaku at 0, which sends every bracket below to 0.
                If NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("JigyoYoshikiKbn")) = "0" Then
                    If ds.Tables("M_HtsC06").Rows.Count > 0 Then
                        '所得金額
                        Shotokugaku = NullReplace.NDec(ds.Tables("M_HtsC06").Rows(0).Item("ShotokuwariSogakuKazeiGaku"))
                    End If
                Else
                    If (ds.Tables("M_HtsC06Sono2").Rows.Count > 0) Then
                        '所得金額
                        Shotokugaku = NullReplace.NDec(ds.Tables("M_HtsC06Sono2").Rows(0).Item("D1ShotokuwariSogakuKazeiGaku"))
                    End If
                End If

                ' Each bracket is decided in the same order: first the reduction flag, then
                ' division code '3' or income of 0 or less, and only then the actual split.
                ' Example with Office = 12 and income 5,500,500: the income exceeds 4,000,000, so
                ' this bracket stores 4,000,000.
                If gaikeihyojunKeigen = True Then
                    c10r("Shotoku400UnderGaku") = 0

                ElseIf (NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TodofukenBunkatukbn")) = "3") OrElse _
                Shotokugaku <= 0 Then
                    c10r("Shotoku400UnderGaku") = 0
                Else
                    If Shotokugaku > Shotoku4000000 Then
                        ' RoundDown with -3 cuts to whole thousands. With Office = 7 the scaled
                        ' threshold is 2,333,333.33, which is stored as 2,333,000.
                        c10r("Shotoku400UnderGaku") = Math.RoundDown(Shotoku4000000, -3)
                    Else
                        c10r("Shotoku400UnderGaku") = Math.RoundDown(Shotokugaku, -3)
                    End If
                End If

                ' hojinKbn picks how the upper brackets are laid out. '0'/'1' split at the scaled
                ' 8,000,000. '2'/'4' put everything above the first threshold into
                ' Shotoku800UnderGaku. '3' uses the scaled 1,000,000,000 as the upper edge. For
                ' any other code, neither upper bracket column is written in the split branch, so
                ' each keeps its previous value.
                Dim hojinKbn As String = NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("HojinKbn"))

                If gaikeihyojunKeigen = True Then
                    c10r("Shotoku800UnderGaku") = 0

                ElseIf (NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TodofukenBunkatukbn")) = "3") OrElse _
                Shotokugaku <= 0 Then
                    c10r("Shotoku800UnderGaku") = 0
                Else

                    ' gakuwaku holds the unrounded middle-bracket amount until it is cut to
                    ' thousands.
                    Dim gakuwaku As Decimal = 0
                    If hojinKbn = "0" OrElse hojinKbn = "1" Then
                        ' For '0'/'1' with Office = 12: income 10,000,000 exceeds 8,000,000, so
                        ' the middle bracket is 8,000,000 - 4,000,000 = 4,000,000. Income
                        ' 6,000,000 would give 2,000,000 here instead.
                        If Shotokugaku > Shotoku8000000 Then
                            gakuwaku = Shotoku8000000 - Shotoku4000000
                            c10r("Shotoku800UnderGaku") = Math.RoundDown(gakuwaku, -3)
                        ElseIf Shotokugaku > Shotoku4000000 Then
                            gakuwaku = Shotokugaku - Shotoku4000000
                            c10r("Shotoku800UnderGaku") = Math.RoundDown(gakuwaku, -3)
                        Else
                            c10r("Shotoku800UnderGaku") = 0
                        End If
                    ElseIf hojinKbn = "2" OrElse hojinKbn = "4" Then
                        ' For '2'/'4' the middle bracket has no upper limit. Income 10,000,000 at
                        ' Office = 12 gives 6,000,000 here and nothing in Shotoku800OverGaku.
                        If Shotokugaku > Shotoku4000000 Then
                            gakuwaku = Shotokugaku - Shotoku4000000
                            c10r("Shotoku800UnderGaku") = Math.RoundDown(gakuwaku, -3)
                        Else
                            c10r("Shotoku800UnderGaku") = 0
                        End If
                    ElseIf hojinKbn = "3" Then
                        ' For '3' the middle bracket runs up to the scaled 1,000,000,000. Income
                        ' 1,200,000,000 at Office = 12 stores 996,000,000 here and 200,000,000 in
                        ' the top bracket.
                        If Shotokugaku > Shotoku1000000000 Then
                            gakuwaku = Shotoku1000000000 - Shotoku4000000
                            c10r("Shotoku800UnderGaku") = Math.RoundDown(gakuwaku, -3)
                        ElseIf Shotokugaku > Shotoku4000000 Then
                            gakuwaku = Shotokugaku - Shotoku4000000
                            c10r("Shotoku800UnderGaku") = Math.RoundDown(gakuwaku, -3)
                        Else
                            c10r("Shotoku800UnderGaku") = 0
                        End If
                    End If
                End If

                If gaikeihyojunKeigen = True Then
                    c10r("Shotoku800OverGaku") = 0

                ElseIf (NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TodofukenBunkatukbn")) = "3") OrElse _
                Shotokugaku <= 0 Then
                    c10r("Shotoku800OverGaku") = 0
                Else
                    ' The top bracket takes only the part above the upper threshold. Income
                    ' 10,000,000 with '0'/'1' at Office = 12 leaves 2,000,000. For '2'/'4' it is
                    ' always 0, because the middle bracket already took that part.
                    If hojinKbn = "0" OrElse hojinKbn = "1" Then
                        If Shotokugaku > Shotoku8000000 Then
                            c10r("Shotoku800OverGaku") = Math.RoundDown(Shotokugaku - Shotoku8000000, -3)
                        Else
                            c10r("Shotoku800OverGaku") = 0
                        End If
                    ElseIf hojinKbn = "2" OrElse hojinKbn = "4" Then
                        c10r("Shotoku800OverGaku") = 0
                    ElseIf hojinKbn = "3" Then
                        If Shotokugaku > Shotoku1000000000 Then
                            c10r("Shotoku800OverGaku") = Math.RoundDown(Shotokugaku - Shotoku1000000000, -3)
                        Else
                            c10r("Shotoku800OverGaku") = 0
                        End If
                    End If
                End If

                ' ShotokuTotal adds the three stored brackets, which are already cut to thousands,
                ' not the raw income. Income 5,500,500 at Office = 12 with hojinKbn '0' gives
                ' 4,000,000 + 1,500,000 + 0 = 5,500,000.
                If gaikeihyojunKeigen = True Then
                    c10r("ShotokuTotal") = 0
                Else
                    c10r("ShotokuTotal") = NullReplace.NDec(c10r("Shotoku400UnderGaku")) + _
                                           NullReplace.NDec(c10r("Shotoku800UnderGaku")) + _
                                           NullReplace.NDec(c10r("Shotoku800OverGaku"))
                End If

                ' ShotokuKeigenFutekiyoGaku carries the whole income, cut to thousands, when the
                ' flag is set or when the division code is '3'. Both cases need positive income;
                ' otherwise the value is 0. This is the amount the detail paths split when the
                ' brackets are not used.
                If gaikeihyojunKeigen = True AndAlso Shotokugaku > 0 Then
                    c10r("ShotokuKeigenFutekiyoGaku") = Math.RoundDown(Shotokugaku, -3)
                ElseIf (NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TodofukenBunkatukbn")) = "3") AndAlso _
                Shotokugaku > 0 Then
                    '3号では特例適用不適用と課税標準額が同じになる
                    c10r("ShotokuKeigenFutekiyoGaku") = Math.RoundDown(Shotokugaku, -3)
                Else
                    c10r("ShotokuKeigenFutekiyoGaku") = 0
                End If


                ' With the flag, value-added and capital come from the first M_HtsC06x05x02 row
                ' whose JigyoYoshikiKbn is '0'. That row is indexed directly, so it has to exist
                ' whenever the flag is True. Without the flag, both columns are 0.
                Dim kazeiStandard As DataRow
                If gaikeihyojunKeigen = True Then
                    kazeiStandard = ds.Tables("M_HtsC06x05x02").AsEnumerable().Where(Function(row) NullReplace.NStr(row.Item("JigyoYoshikiKbn")) = "0").FirstOrDefault
                    c10r("FukakachiGaku") = Math.RoundDown(NullReplace.NDec(kazeiStandard("KazeiStandardFukakachiGaku")), -3)
                    c10r("Shihonkin") = Math.RoundDown(NullReplace.NDec(kazeiStandard("KazeiStandardShihonkin")), -3)
                Else
                    c10r("FukakachiGaku") = 0
                    c10r("Shihonkin") = 0
                End If

                ' Revenue is taken from ShunyuGaku only when the basic record's JigyoYoshikiKbn is
                ' '0'; any other value leaves 0. Calc_3go fills the same column on row 1 from
                ' M_HtsC06x06 instead.
                If NullReplace.NStr(r("JigyoYoshikiKbn")) = "0" Then
                    c10r("Shunyukingaku") = Math.RoundDown(NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("ShunyuGaku")), -3)
                Else
                    c10r("Shunyukingaku") = 0
                End If

                '(10)の法人税法の規定による所得の金額の計算上控除を受けられた(13)の計算をしない事業年度分の個別帰属の(10)の所得
                c10r("SashihikiTotal") = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("KazeiStandardHojinSashihikiTotal"))


                '業種が電気供給業またはガス供給業
                '２　2つの地方団体にわたって事務所又は事業所が設けられている場合でその事務所又は事業所の所在地の判定を行う事業年度の終了の日（その日が会社の解散の日である場合には、その前日）において課税標準の分割の基準となる資本金の額又は出資金の額、所得金額、収入金額、給与支給額若しくは譲渡収入金額により行う場合。
                '適用事業分割区分
                If NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0).Item("Gyoshukbn")) = True AndAlso _
                   (NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TodofukenBunkatukbn")) = "1" OrElse NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TodofukenBunkatukbn")) = "3") AndAlso _
                   NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("TekiyoJigyoBunkatsuKijunKbn")) = "0" Then

                    ' hiSeizoCalc (the Up/Down split) runs only when Gyoshukbn is True, the
                    ' division code is '1' or '3', and TekiyoJigyoBunkatsuKijunKbn is '0'. Every
                    ' other combination goes to seizoCalc, including codes '2' and '4', which only
                    ' seizoCalc treats specially.
                    ds = hiSeizoCalc(UserContext, ds, gaikeihyojunKeigen)
                Else
                    ds = seizoCalc(UserContext, ds, gaikeihyojunKeigen)
                End If

                'A 事業年度が電気供給業又はガス供給業を営む内国法人である場合
            Else
                ' With DenkiKyokyuGyoKbn True there is no calculation on row 0. CalcClear sets row
                ' 0 and every JigyoYoshikiKbn '0' detail row of both detail tables to DBNull, and
                ' only then does divide1000 run.
                ds = CalcClear(UserContext, ds, 0)

            End If


            '金額を1000で割る
            ds = divide1000(UserContext, ds, 0)
        End If

        Return ds

    End Function




    ''' <summary>
    ''' 非製造業処理
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function hiSeizoCalc(ByVal UserContext As UserContextData, _
                               ByVal ds As DataSet, _
                             ByVal GaikeiHyojunKeigenFlag As Boolean) As DataSet

        ' Splits the row-0 amounts over the M_HtsC10xHiSeizo rows using two bases per row. The Up
        ' side uses JigyoBunkatsuKijunUp against JgyozeiBunkatuKijyunSoninzu, and the Down side
        ' uses JigyoBunkatsuKijunDown against JgyosyoKensu. Each amount is halved first, so each
        ' side shares out one half. At the end the detail rows are re-summed into the total
        ' columns of row 0.
        Dim c10r As DataRow = ds.Tables("M_HtsC10").Rows(0)

        ' One view serves every step below. Its RowFilter is replaced several times, but the
        ' descending sort set in the pre-pass stays in force until it is reset to ascending
        ' MeisaiID before the summing loop.
        Dim gyosyodataview As New DataView(ds.Tables("M_HtsC10xHiSeizo"))
        Dim seiriCache As Decimal

        ' JigyoCount is the Up-side total and CityCount the Down-side total. Bunkatsu reads the
        ' same two values again when it compares a row's base with them.
        Dim JigyoCount As Decimal = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("JgyozeiBunkatuKijyunSoninzu"))
        Dim CityCount As Decimal = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("JgyosyoKensu"))

        Dim KazeiKijyunSojyonin As Decimal = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("JyuminzeiBunkatuKijyunSoninzu"))

        ' ShunyuKazeiRate is SashihikiTotal per head of JyuminzeiBunkatuKijyunSoninzu, cut by
        ' kazeiHyojyunCalc. For example, 9,000,000 over 30 gives 300,000. It is 0 when either
        ' value is 0.
        Dim ShunyuKazeiRate As Decimal = kazeiHyojyunCalc(NullReplace.NDec(c10r("SashihikiTotal")), KazeiKijyunSojyonin)

        '所得金額（400万以下の金額）

        Dim RoundUpShotoku400UnderGaku As Decimal = Math.RoundDown(Math.Divide(NullReplace.NDec(c10r("Shotoku400UnderGaku")), 2D, 10), -3)
        ' Every amount goes through the same three steps: halve it and cut to thousands, take the
        ' Up rate over JigyoCount, and take the Down rate over CityCount. Example:
        ' Shotoku400UnderGaku 4,000,000 halves to 2,000,000. With JigyoCount 30 the Up rate is
        ' 66,666.66, because a two-digit divisor keeps two decimals.
        Dim ShotokugakuIchizoRate As Decimal = kazeiHyojyunCalc(RoundUpShotoku400UnderGaku, JigyoCount)
        Dim ShotokugakuIgaiShichouson As Decimal = kazeiHyojyunCalc(RoundUpShotoku400UnderGaku, CityCount)
        '所得金額（800万以下の金額）
        Dim RoundUpShotoku800UnderGaku As Decimal = Math.RoundDown(Math.Divide(NullReplace.NDec(c10r("Shotoku800UnderGaku")), 2D, 10), -3)
        Dim Shotoku800UnderGakuIchizoRate As Decimal = kazeiHyojyunCalc(RoundUpShotoku800UnderGaku, JigyoCount)
        Dim Shotoku800UnderGakuIgaiShichouson As Decimal = kazeiHyojyunCalc(RoundUpShotoku800UnderGaku, CityCount)
        '所得金額（800万超の金額）
        Dim RoundUpShotoku800OverGaku As Decimal = Math.RoundDown(Math.Divide(NullReplace.NDec(c10r("Shotoku800OverGaku")), 2D, 10), -3)
        Dim Shotoku800OverGakuIchizoRate As Decimal = kazeiHyojyunCalc(RoundUpShotoku800OverGaku, JigyoCount)
        Dim Shotoku800OverGakuIgaiShichouson As Decimal = kazeiHyojyunCalc(RoundUpShotoku800OverGaku, CityCount)
        '所得金額（軽減税率不適用）
        Dim RoundUpShotokuKeigenFutekiyoGaku As Decimal = Math.RoundDown(Math.Divide(NullReplace.NDec(c10r("ShotokuKeigenFutekiyoGaku")), 2D, 10), -3)
        Dim ShotokuKeigenFutekiyoIchizoRate As Decimal = kazeiHyojyunCalc(RoundUpShotokuKeigenFutekiyoGaku, JigyoCount)
        Dim ShotokuKeigenFutekiyoIgaiShichouson As Decimal = kazeiHyojyunCalc(RoundUpShotokuKeigenFutekiyoGaku, CityCount)

        ' Value-added, capital and revenue are split in the same way. Without the flag,
        ' FukakachiGaku and Shihonkin are 0 on row 0, so their halves and rates here are 0 too,
        ' because kazeiHyojyunCalc returns 0 for a zero dividend.
        Dim RoundUpFukakachiGaku As Decimal = Math.RoundDown(Math.Divide(NullReplace.NDec(c10r("FukakachiGaku")), 2D, 10), -3)
        Dim FukakachiGakuItiziRate As Decimal = kazeiHyojyunCalc(RoundUpFukakachiGaku, JigyoCount)
        Dim FukakachiGakuIgaiShichouson As Decimal = kazeiHyojyunCalc(RoundUpFukakachiGaku, CityCount)

        Dim RoundUpShihonkin As Decimal = Math.RoundDown(Math.Divide(NullReplace.NDec(c10r("Shihonkin")), 2D, 10), -3)
        Dim ShihonkinIchizoRate As Decimal = kazeiHyojyunCalc(RoundUpShihonkin, JigyoCount)
        Dim ShihonkinIgaiShichouson As Decimal = kazeiHyojyunCalc(RoundUpShihonkin, CityCount)

        Dim RoundUpShunyuKingaku As Decimal = Math.RoundDown(Math.Divide(NullReplace.NDec(c10r("Shunyukingaku")), 2D, 10), -3)
        Dim ShunyuKingakuIchizoRate As Decimal = kazeiHyojyunCalc(RoundUpShunyuKingaku, JigyoCount)
        Dim ShunyuKingakuIgaiShichouson As Decimal = kazeiHyojyunCalc(RoundUpShunyuKingaku, CityCount)


        ' dCache holds the current row's Up base. It is declared outside the loop but reassigned
        ' at the start of every pass.
        Dim dCache As Decimal = 0


        '------------------------
        'ここから1号（単数記入）
        '--------------------------
        gyosyodataview.RowFilter = "JimushoID = '" & UserContext.JimushoID & "' AND NaibuID = " & UserContext.Komonsaki.NaibuID & " AND JigyoYoshikiKbn = '0' AND ( ShikuchosonCode LIKE '131*' OR ShikuchosonCode LIKE '132*' OR ShikuchosonCode LIKE '133*' OR ShikuchosonCode LIKE '134*' )"
        ' The pre-pass covers detail rows whose ShikuchosonCode starts with 131 to 134. Sorting by
        ' descending MeisaiID makes gyosyodataview(0) the row with the highest MeisaiID under each
        ' narrower filter below, and only that one row receives a value.
        gyosyodataview.Sort = "MeisaiID DESC"
        If (gyosyodataview.Count > 0) Then
            'ここから131

            gyosyodataview.RowFilter = "JimushoID = '" & UserContext.JimushoID & "' AND NaibuID = " & UserContext.Komonsaki.NaibuID & " AND JigyoYoshikiKbn = '0' AND ShikuchosonCode LIKE '131*'"
            If gyosyodataview.Count > 0 Then
                ' If TokubetukuNinzu equals the total business head count, this row gets the whole
                ' SashihikiTotal and seiriCache is replaced by it. Otherwise the row gets
                ' ShunyuKazeiRate × TokubetukuNinzu, cut to thousands, and that amount is added to
                ' seiriCache. At rate 300,000 and 10 people that is 3,000,000.
                If NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TokubetukuNinzu")) = JigyoCount Then
                    gyosyodataview(0).Item("DofukenBunkatsuStandard") = NullReplace.NDec(c10r("SashihikiTotal"))
                    seiriCache = NullReplace.NDec(c10r("SashihikiTotal"))

                Else
                    gyosyodataview(0).Item("DofukenBunkatsuStandard") = Math.RoundDown(ShunyuKazeiRate * NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TokubetukuNinzu")), -3)
                    seiriCache = seiriCache + NullReplace.NDec(gyosyodataview(0).Item("DofukenBunkatsuStandard"))

                End If
                ' EndEdit commits the value written through the row view before the filter is
                ' swapped.
                gyosyodataview(0).EndEdit()
            End If

            '132計算
            gyosyodataview.RowFilter = "JimushoID = '" & UserContext.JimushoID & "' AND NaibuID = " & UserContext.Komonsaki.NaibuID & " AND JigyoYoshikiKbn = '0' AND ( ShikuchosonCode LIKE '132*' OR ShikuchosonCode LIKE '133*' OR ShikuchosonCode LIKE '134*' )"
            If gyosyodataview.Count > 0 Then
                ' The 132-134 group works the same way with TokubetukuIgaiNinzu. At rate 300,000
                ' with 20 people this row gets 6,000,000, and with the 131 row at 3,000,000
                ' seiriCache reaches 9,000,000. An equal count instead resets seiriCache to
                ' SashihikiTotal alone, dropping the 131 amount.
                If NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TokubetukuIgaiNinzu")) = JigyoCount Then
                    gyosyodataview(0).Item("DofukenBunkatsuStandard") = NullReplace.NDec(c10r("SashihikiTotal"))
                    seiriCache = NullReplace.NDec(c10r("SashihikiTotal"))

                Else
                    gyosyodataview(0).Item("DofukenBunkatsuStandard") = Math.RoundDown(ShunyuKazeiRate * NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TokubetukuIgaiNinzu")), -3)
                    seiriCache = seiriCache + NullReplace.NDec(gyosyodataview(0).Item("DofukenBunkatsuStandard"))

                End If
                gyosyodataview(0).EndEdit()
            End If
        End If

        '実際の記入分
        gyosyodataview.RowFilter = "JimushoID = '" & UserContext.JimushoID & "' AND NaibuID = " & UserContext.Komonsaki.NaibuID & " AND JigyoYoshikiKbn = '0' AND MeisaiKbn = '1'"

        ' The main loop visits detail rows with MeisaiKbn '1', still in descending MeisaiID order.
        ' A pre-pass row that also has MeisaiKbn '1' gets its DofukenBunkatsuStandard recomputed
        ' below.
        For Each dRowView As DataRowView In gyosyodataview
            '事業比率(上Total)
            dCache = NullReplace.NDec(dRowView("JigyoBunkatsuKijunUp"))
            '事業比率(下Total)
            Dim dCache2 As Decimal = NullReplace.NDec(dRowView("JigyoBunkatsuKijunDown"))
            '地方比率(人数)
            Dim numCache As Decimal = NullReplace.NDec(dRowView("DofukenBunkatsuKijunNin"))

            ' For division codes other than '3', the flag picks the layout. With the flag, only
            ' the top bracket is filled, from the non-reduced amount; without it, all three
            ' brackets are split. Code '3' goes to the Else branch, which sets the lower brackets
            ' and the income sums to DBNull and fills only the top bracket.
            If (NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TodofukenBunkatukbn")) <> "3") Then
                If GaikeiHyojunKeigenFlag = True Then
                    dRowView("JigyoShotoku400UnderUp") = 0
                    dRowView("JigyoShotoku800UnderUp") = 0

                    ' Bunkatsu returns True when the row's base equals the whole count. The row
                    ' then gets the halved amount itself instead of rate × base, so nothing is
                    ' lost to the cut rate. Example: halved amount 2,000,000, JigyoCount 30, base
                    ' 30 gives 2,000,000, where 66,666.66 × 30 = 1,999,999.8 would have been cut
                    ' to 1,999,000.
                    If Bunkatsu(False, 1, ds, dCache) = True Then
                        dRowView("JigyoShotoku800OverUp") = RoundUpShotokuKeigenFutekiyoGaku
                    Else
                        dRowView("JigyoShotoku800OverUp") = Math.RoundDown(ShotokuKeigenFutekiyoIchizoRate * dCache, -3)
                    End If

                    dRowView("JigyoShotoku400UnderDown") = 0
                    dRowView("JigyoShotoku800UnderDown") = 0
                    If Bunkatsu(False, 2, ds, dCache2) = True Then
                        dRowView("JigyoShotoku800OverDown") = RoundUpShotokuKeigenFutekiyoGaku
                    Else
                        dRowView("JigyoShotoku800OverDown") = Math.RoundDown(ShotokuKeigenFutekiyoIgaiShichouson * dCache2, -3)
                    End If
                    ' With the flag, the income sums are 0 rather than the top-bracket value,
                    ' matching ShotokuTotal = 0 on row 0.
                    dRowView("JigyoShotokuUp") = 0
                    dRowView("JigyoShotokuDown") = 0


                Else
                    If Bunkatsu(False, 1, ds, dCache) = True Then
                        dRowView("JigyoShotoku400UnderUp") = RoundUpShotoku400UnderGaku
                        dRowView("JigyoShotoku800UnderUp") = RoundUpShotoku800UnderGaku
                        dRowView("JigyoShotoku800OverUp") = RoundUpShotoku800OverGaku
                    Else
                        ' Without the flag: an Up rate of 66,666.66 for the 400 bracket and a row
                        ' base of 10 give 666,666.6, which is stored as 666,000.
                        dRowView("JigyoShotoku400UnderUp") = Math.RoundDown(ShotokugakuIchizoRate * dCache, -3)
                        dRowView("JigyoShotoku800UnderUp") = Math.RoundDown(Shotoku800UnderGakuIchizoRate * dCache, -3)
                        dRowView("JigyoShotoku800OverUp") = Math.RoundDown(Shotoku800OverGakuIchizoRate * dCache, -3)
                    End If

                    ' The Down side repeats the split with JigyoBunkatsuKijunDown over
                    ' JgyosyoKensu. A Down base of 0 gives 0 here, unless the count is also 0. In
                    ' that case Bunkatsu reports a match and the full halved amount is stored.
                    If Bunkatsu(False, 2, ds, dCache2) = True Then
                        dRowView("JigyoShotoku400UnderDown") = RoundUpShotoku400UnderGaku
                        dRowView("JigyoShotoku800UnderDown") = RoundUpShotoku800UnderGaku
                        dRowView("JigyoShotoku800OverDown") = RoundUpShotoku800OverGaku
                    Else
                        dRowView("JigyoShotoku400UnderDown") = Math.RoundDown(ShotokugakuIgaiShichouson * dCache2, -3)
                        dRowView("JigyoShotoku800UnderDown") = Math.RoundDown(Shotoku800UnderGakuIgaiShichouson * dCache2, -3)
                        dRowView("JigyoShotoku800OverDown") = Math.RoundDown(Shotoku800OverGakuIgaiShichouson * dCache2, -3)
                    End If
                    '事業所等の所得金額
                    dRowView("JigyoShotokuUp") = NullReplace.NDec(dRowView("JigyoShotoku400UnderUp")) + NullReplace.NDec(dRowView("JigyoShotoku800UnderUp")) + NullReplace.NDec(dRowView("JigyoShotoku800OverUp"))
                    '事業所等の所得金額
                    dRowView("JigyoShotokuDown") = NullReplace.NDec(dRowView("JigyoShotoku400UnderDown")) + NullReplace.NDec(dRowView("JigyoShotoku800UnderDown")) + NullReplace.NDec(dRowView("JigyoShotoku800OverDown"))
                End If

                ' Each bracket total adds Up and Down. A row holding the whole base on both sides
                ' gets both halves, which can fall short of the original amount by less than
                ' 2,000. For example, 4,001,500 halves to 2,000,750, is cut to 2,000,000, and
                ' gives 4,000,000.
                dRowView("JigyoShotoku400UnderTotal") = NullReplace.NDec(dRowView("JigyoShotoku400UnderUp")) + NullReplace.NDec(dRowView("JigyoShotoku400UnderDown"))
                dRowView("JigyoShotoku800UnderTotal") = NullReplace.NDec(dRowView("JigyoShotoku800UnderUp")) + NullReplace.NDec(dRowView("JigyoShotoku800UnderDown"))
                dRowView("JigyoShotoku800OverTotal") = NullReplace.NDec(dRowView("JigyoShotoku800OverUp")) + NullReplace.NDec(dRowView("JigyoShotoku800OverDown"))
                dRowView("JigyoShotokuTotal") = NullReplace.NDec(dRowView("JigyoShotokuUp")) + NullReplace.NDec(dRowView("JigyoShotokuDown"))
            Else
                ' For division code '3', the lower-bracket and income-sum cells are set to DBNull
                ' rather than 0, and only the top-bracket columns carry numbers.
                dRowView("JigyoShotoku400UnderUp") = System.DBNull.Value
                dRowView("JigyoShotoku400UnderDown") = System.DBNull.Value
                dRowView("JigyoShotoku400UnderTotal") = System.DBNull.Value
                dRowView("JigyoShotoku800UnderUp") = System.DBNull.Value
                dRowView("JigyoShotoku800UnderDown") = System.DBNull.Value
                dRowView("JigyoShotoku800UnderTotal") = System.DBNull.Value


                If Bunkatsu(False, 1, ds, dCache) = True Then
                    dRowView("JigyoShotoku800OverUp") = RoundUpShotokuKeigenFutekiyoGaku
                Else
                    dRowView("JigyoShotoku800OverUp") = Math.RoundDown(ShotokuKeigenFutekiyoIchizoRate * dCache, -3)
                End If
                If Bunkatsu(False, 2, ds, dCache2) = True Then
                    dRowView("JigyoShotoku800OverDown") = RoundUpShotokuKeigenFutekiyoGaku
                Else
                    dRowView("JigyoShotoku800OverDown") = Math.RoundDown(ShotokuKeigenFutekiyoIgaiShichouson * dCache2, -3)
                End If

                dRowView("JigyoShotokuUp") = System.DBNull.Value
                dRowView("JigyoShotokuDown") = System.DBNull.Value

                dRowView("JigyoShotoku800OverTotal") = NullReplace.NDec(dRowView("JigyoShotoku800OverUp")) + NullReplace.NDec(dRowView("JigyoShotoku800OverDown"))
                dRowView("JigyoShotokuTotal") = System.DBNull.Value

            End If

            ' Value-added, capital and revenue are split for every row, whatever the division code
            ' or flag. The same base-equals-count rule applies on each side.
            If Bunkatsu(False, 1, ds, dCache) = True Then
                dRowView("JigyoFukakachiUp") = RoundUpFukakachiGaku
                dRowView("JigyoShihonkinUp") = RoundUpShihonkin
                dRowView("JigyoShunyuUp") = RoundUpShunyuKingaku
            Else
                dRowView("JigyoFukakachiUp") = Math.RoundDown(FukakachiGakuItiziRate * dCache, -3)
                dRowView("JigyoShihonkinUp") = Math.RoundDown(ShihonkinIchizoRate * dCache, -3)
                dRowView("JigyoShunyuUp") = Math.RoundDown(ShunyuKingakuIchizoRate * dCache, -3)
            End If

            If Bunkatsu(False, 2, ds, dCache2) = True Then
                dRowView("JigyoFukakachiDown") = RoundUpFukakachiGaku
                dRowView("JigyoShihonkinDown") = RoundUpShihonkin
                dRowView("JigyoShunyuDown") = RoundUpShunyuKingaku
            Else
                dRowView("JigyoFukakachiDown") = Math.RoundDown(FukakachiGakuIgaiShichouson * dCache2, -3)
                dRowView("JigyoShihonkinDown") = Math.RoundDown(ShihonkinIgaiShichouson * dCache2, -3)
                dRowView("JigyoShunyuDown") = Math.RoundDown(ShunyuKingakuIgaiShichouson * dCache2, -3)
            End If

            '付加価値額合計
            dRowView("JigyoFukakachiTotal") = NullReplace.NDec(dRowView("JigyoFukakachiUp")) + NullReplace.NDec(dRowView("JigyoFukakachiDown"))
            '資本金等の額合計
            dRowView("JigyoShihonkinTotal") = NullReplace.NDec(dRowView("JigyoShihonkinUp")) + NullReplace.NDec(dRowView("JigyoShihonkinDown"))
            '収入金額合計
            dRowView("JigyoShunyuTotal") = NullReplace.NDec(dRowView("JigyoShunyuUp")) + NullReplace.NDec(dRowView("JigyoShunyuDown"))


            'ここから県民税標準税額計算
            '都道府県コード13は県民税の標準税額が一律になる特例
            If (NullReplace.NStr(dRowView("TodofukenCode")) = "13") Then
                dRowView("DofukenBunkatsuStandard") = seiriCache
            Else
                ' Other rows split SashihikiTotal by their head count DofukenBunkatsuKijunNin over
                ' JyuminzeiBunkatuKijyunSoninzu. A count equal to the total gives the whole
                ' SashihikiTotal, cut to thousands. At rate 300,000 and 4 people the row gets
                ' 1,200,000.
                If Bunkatsu(False, 3, ds, numCache) = True Then
                    dRowView("DofukenBunkatsuStandard") = Math.RoundDown(NullReplace.NDec(c10r("SashihikiTotal")), -3)
                Else
                    dRowView("DofukenBunkatsuStandard") = Math.RoundDown(ShunyuKazeiRate * numCache, -3)
                End If

            End If
            ' Commits this row's edits before the loop moves on.
            dRowView.EndEdit()
        Next

        '列クリア
        ds = columnClear(UserContext, ds, 0)


        ' columnClear has just set the total columns of row 0 to 0. The loop below adds onto
        ' whatever those cells hold, so without that reset a repeated run would add onto the
        ' previous totals. The sort is switched to ascending MeisaiID first; the sums themselves
        ' do not depend on the order.
        gyosyodataview.RowFilter = "JimushoID = '" & UserContext.JimushoID & "' AND NaibuID = " & UserContext.Komonsaki.NaibuID & " AND JigyoYoshikiKbn = '0' AND MeisaiKbn = '1'"
        gyosyodataview.Sort = "MeisaiID"
        For Each dRowview As DataRowView In gyosyodataview
            '事業割合
            c10r("JigyoBunkatsuKijunTotalUp") = NullReplace.NDec(c10r("JigyoBunkatsuKijunTotalUp")) + NullReplace.NDec(dRowview("JigyoBunkatsuKijunUp"))
            c10r("JigyoBunkatsuKijunTotalDown") = NullReplace.NDec(c10r("JigyoBunkatsuKijunTotalDown")) + NullReplace.NDec(dRowview("JigyoBunkatsuKijunDown"))
            '所得金額（400万以下の金額）
            c10r("JigyoShotoku400UnderTotalUp") = NullReplace.NDec(c10r("JigyoShotoku400UnderTotalUp")) + NullReplace.NDec(dRowview("JigyoShotoku400UnderUp"))
            c10r("JigyoShotoku400UnderTotalDown") = NullReplace.NDec(c10r("JigyoShotoku400UnderTotalDown")) + NullReplace.NDec(dRowview("JigyoShotoku400UnderDown"))
            c10r("JigyoShotoku400UnderTotal") = NullReplace.NDec(c10r("JigyoShotoku400UnderTotal")) + NullReplace.NDec(dRowview("JigyoShotoku400UnderTotal"))
            '所得金額（800万以下の金額）
            c10r("JigyoShotoku800UnderTotalUp") = NullReplace.NDec(c10r("JigyoShotoku800UnderTotalUp")) + NullReplace.NDec(dRowview("JigyoShotoku800UnderUp"))
            c10r("JigyoShotoku800UnderTotalDown") = NullReplace.NDec(c10r("JigyoShotoku800UnderTotalDown")) + NullReplace.NDec(dRowview("JigyoShotoku800UnderDown"))
            c10r("JigyoShotoku800UnderTotal") = NullReplace.NDec(c10r("JigyoShotoku800UnderTotal")) + NullReplace.NDec(dRowview("JigyoShotoku800UnderTotal"))
            '所得金額（800万超の金額）
            c10r("JigyoShotoku800OverTotalUp") = NullReplace.NDec(c10r("JigyoShotoku800OverTotalUp")) + NullReplace.NDec(dRowview("JigyoShotoku800OverUp"))
            c10r("JigyoShotoku800OverTotalDown") = NullReplace.NDec(c10r("JigyoShotoku800OverTotalDown")) + NullReplace.NDec(dRowview("JigyoShotoku800OverDown"))
            c10r("JigyoShotoku800OverTotal") = NullReplace.NDec(c10r("JigyoShotoku800OverTotal")) + NullReplace.NDec(dRowview("JigyoShotoku800OverTotal"))
            '所得金額合計
            c10r("JigyoShotokuTotalUp") = NullReplace.NDec(c10r("JigyoShotokuTotalUp")) + NullReplace.NDec(dRowview("JigyoShotokuUp"))
            c10r("JigyoShotokuTotalDown") = NullReplace.NDec(c10r("JigyoShotokuTotalDown")) + NullReplace.NDec(dRowview("JigyoShotokuDown"))
            c10r("JigyoShotokuTotal") = NullReplace.NDec(c10r("JigyoShotokuTotal")) + NullReplace.NDec(dRowview("JigyoShotokuTotal"))

            '付加価値額合計
            c10r("JigyoFukakachiTotalUp") = NullReplace.NDec(c10r("JigyoFukakachiTotalUp")) + NullReplace.NDec(dRowview("JigyoFukakachiUp"))
            c10r("JigyoFukakachiTotalDown") = NullReplace.NDec(c10r("JigyoFukakachiTotalDown")) + NullReplace.NDec(dRowview("JigyoFukakachiDown"))
            c10r("JigyoFukakachiTotal") = NullReplace.NDec(c10r("JigyoFukakachiTotal")) + NullReplace.NDec(dRowview("JigyoFukakachiTotal"))


            '資本金等の額合計
            c10r("JigyoShihonkinUp") = NullReplace.NDec(c10r("JigyoShihonkinUp")) + NullReplace.NDec(dRowview("JigyoShihonkinUp"))
            c10r("JigyoShihonkinDown") = NullReplace.NDec(c10r("JigyoShihonkinDown")) + NullReplace.NDec(dRowview("JigyoShihonkinDown"))
            c10r("JigyoShihonkinTotal") = NullReplace.NDec(c10r("JigyoShihonkinTotal")) + NullReplace.NDec(dRowview("JigyoShihonkinTotal"))

            '収入金額合計
            c10r("JigyoShunyuTotalUp") = NullReplace.NDec(c10r("JigyoShunyuTotalUp")) + NullReplace.NDec(dRowview("JigyoShunyuUp"))
            c10r("JigyoShunyuTotalDown") = NullReplace.NDec(c10r("JigyoShunyuTotalDown")) + NullReplace.NDec(dRowview("JigyoShunyuDown"))
            c10r("JigyoShunyuTotal") = NullReplace.NDec(c10r("JigyoShunyuTotal")) + NullReplace.NDec(dRowview("JigyoShunyuTotal"))

            '地方に係る分割基準
            c10r("DofukenBunkatsuKijunNinTotal") = NullReplace.NDec(c10r("DofukenBunkatsuKijunNinTotal")) + NullReplace.NDec(dRowview("DofukenBunkatsuKijunNin"))
            '県民税の標準税額
            c10r("DofukenBunkatsuStandardTotal") = NullReplace.NDec(c10r("DofukenBunkatsuStandardTotal")) + NullReplace.NDec(dRowview("DofukenBunkatsuStandard"))

        Next


        Return ds

    End Function

    ''' <summary>
    '''製造業
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function seizoCalc(ByVal UserContext As UserContextData, _
                               ByVal ds As DataSet, _
                             ByVal GaikeiHyojunKeigenFlag As Boolean) As DataSet

        ' Single-base version. Each M_HtsC10xSeizo row has one base, JigyoBunkatsuKijun, and the
        ' amounts are split whole, without halving, by rates over JgyozeiBunkatuKijyunSoninzu. The
        ' detail columns have no Up/Down parts, so only the Total columns of row 0 are summed at
        ' the end.
        Dim c10r As DataRow = ds.Tables("M_HtsC10").Rows(0)

        Dim gyosyodataview As DataView

        Dim JigyoCount As Decimal = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("JgyozeiBunkatuKijyunSoninzu"))
        Dim CityCount As Decimal = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("JgyosyoKensu"))

        Dim KazeiKijyunSojyonin As Decimal = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("JyuminzeiBunkatuKijyunSoninzu"))
        ' ShunyuKazeiRate is built as in hiSeizoCalc: SashihikiTotal per head of
        ' JyuminzeiBunkatuKijyunSoninzu, or 0 if either value is 0.
        Dim ShunyuKazeiRate As Decimal = kazeiHyojyunCalc(NullReplace.NDec(c10r("SashihikiTotal")), KazeiKijyunSojyonin)
        '所得金額（400万以下の金額）
        Dim Shotoku800UnderGakuCalcIchizoRate As Decimal = kazeiHyojyunCalc(NullReplace.NDec(c10r("Shotoku400UnderGaku")), JigyoCount)
        '所得金額（800万以下の金額）
        Dim Shotoku800UnderGakuCalcIgaiRate As Decimal = kazeiHyojyunCalc(NullReplace.NDec(c10r("Shotoku800UnderGaku")), JigyoCount)
        '所得金額（800万超の金額）
        Dim Shotoku800OverGakuCalcIchizoRate As Decimal = kazeiHyojyunCalc(NullReplace.NDec(c10r("Shotoku800OverGaku")), JigyoCount)
        '所得金額（軽減税率不適用）
        Dim ShotokugakuKeigenFutekiyouRate As Decimal = kazeiHyojyunCalc(NullReplace.NDec(c10r("ShotokuKeigenFutekiyoGaku")), JigyoCount)

        ' All rates here use the unhalved row-0 amounts. Shotoku800UnderGakuCalcIchizoRate comes
        ' from Shotoku400UnderGaku and feeds the 400 bracket below;
        ' Shotoku800UnderGakuCalcIgaiRate comes from Shotoku800UnderGaku. Example: 4,000,000 over
        ' JigyoCount 30 gives 133,333.33, and a base of 10 yields 1,333,333.3, stored as
        ' 1,333,000.
        Dim FukakachiGakuItiziBunbo As Decimal = kazeiHyojyunCalc(NullReplace.NDec(c10r("FukakachiGaku")), JigyoCount)
        Dim Shihonkin1000000RoundIchizo As Decimal = kazeiHyojyunCalc(NullReplace.NDec(c10r("Shihonkin")), JigyoCount)

        Dim ShunyukingakuItiziBunbo As Decimal = kazeiHyojyunCalc(NullReplace.NDec(c10r("Shunyukingaku")), JigyoCount)

        gyosyodataview = New DataView(ds.Tables("M_HtsC10xSeizo"))
        Dim seiriCache As Decimal

        '------------------------
        'ここから1号（単数記入）
        '--------------------------
        gyosyodataview.RowFilter = "JimushoID = '" & UserContext.JimushoID & "' AND NaibuID = " & UserContext.Komonsaki.NaibuID & " AND JigyoYoshikiKbn = '0' AND ( ShikuchosonCode LIKE '131*' OR ShikuchosonCode LIKE '132*' OR ShikuchosonCode LIKE '133*' OR ShikuchosonCode LIKE '134*' )"
        gyosyodataview.Sort = "MeisaiID DESC"
        If (gyosyodataview.Count > 0) Then
            'ここから131
            gyosyodataview.RowFilter = "JimushoID = '" & UserContext.JimushoID & "' AND NaibuID = " & UserContext.Komonsaki.NaibuID & " AND JigyoYoshikiKbn = '0' AND ShikuchosonCode LIKE '131*'"
            If gyosyodataview.Count > 0 Then
                ' The head-count comparison uses JigyoCount, not JyuminzeiBunkatuKijyunSoninzu,
                ' although the share is then taken with ShunyuKazeiRate.
                If NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TokubetukuNinzu")) = JigyoCount Then
                    gyosyodataview(0).Item("DofukenBunkatsuStandard") = NullReplace.NDec(c10r("SashihikiTotal"))
                    seiriCache = NullReplace.NDec(c10r("SashihikiTotal"))
                Else
                    gyosyodataview(0).Item("DofukenBunkatsuStandard") = Math.RoundDown(ShunyuKazeiRate * NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TokubetukuNinzu")), -3)
                    seiriCache = seiriCache + NullReplace.NDec(gyosyodataview(0).Item("DofukenBunkatsuStandard"))
                End If
                gyosyodataview(0).EndEdit()
            End If

            '132計算
            gyosyodataview.RowFilter = "JimushoID = '" & UserContext.JimushoID & "' AND NaibuID = " & UserContext.Komonsaki.NaibuID & " AND JigyoYoshikiKbn = '0' AND ( ShikuchosonCode LIKE '132*' OR ShikuchosonCode LIKE '133*' OR ShikuchosonCode LIKE '134*' )"
            If gyosyodataview.Count > 0 Then
                If NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TokubetukuIgaiNinzu")) = JigyoCount Then
                    gyosyodataview(0).Item("DofukenBunkatsuStandard") = NullReplace.NDec(c10r("SashihikiTotal"))
                    seiriCache = NullReplace.NDec(c10r("SashihikiTotal"))
                Else
                    gyosyodataview(0).Item("DofukenBunkatsuStandard") = Math.RoundDown(ShunyuKazeiRate * NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TokubetukuIgaiNinzu")), -3)
                    seiriCache = seiriCache + NullReplace.NDec(gyosyodataview(0).Item("DofukenBunkatsuStandard"))
                End If
                gyosyodataview(0).EndEdit()
            End If
        End If

        '実際の記入分
        gyosyodataview.RowFilter = "JimushoID = '" & UserContext.JimushoID & "' AND NaibuID = " & UserContext.Komonsaki.NaibuID & " AND JigyoYoshikiKbn = '0' AND MeisaiKbn = '1'"

        ' cache holds the current row's single base, JigyoBunkatsuKijun, and is reassigned on
        ' every pass.
        Dim cache As Decimal = 0
        For Each dRowView As DataRowView In gyosyodataview
            '事業比率
            cache = NullReplace.NDec(dRowView("JigyoBunkatsuKijun"))
            '地方比率(人数)
            Dim numCache As Decimal = NullReplace.NDec(dRowView("DofukenBunkatsuKijunNin"))

            ' Division codes '2' and '4' skip the split: every row gets the full row-0 amounts.
            ' Value-added, capital and revenue are copied as stored, since Calc has already cut
            ' them to thousands. Code '4' with a zero base instead sets the row's amounts to
            ' DBNull.
            If (NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TodofukenBunkatukbn")) = "2") OrElse (NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TodofukenBunkatukbn")) = "4") Then
                If (NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TodofukenBunkatukbn")) = "4") AndAlso (cache = 0) Then
                    '事業所等の所得金額
                    dRowView("JigyoShotoku400Under") = System.DBNull.Value
                    '事業所等の所得金額
                    dRowView("JigyoShotoku800Under") = System.DBNull.Value
                    '事業所等の所得金額
                    dRowView("JigyoShotoku800Over") = System.DBNull.Value
                    '所得金額合計
                    dRowView("JigyoShotoku") = System.DBNull.Value
                    '付加価値額
                    dRowView("JigyoFukakachi") = System.DBNull.Value
                    '資本金等の額
                    dRowView("JigyoShihonkin") = System.DBNull.Value
                    '収入金額
                    dRowView("JigyoShunyu") = System.DBNull.Value
                Else
                    ' With the flag, the full non-reduced income goes to the top-bracket column
                    ' and JigyoShotoku stays 0, matching ShotokuTotal = 0 on row 0.
                    If (GaikeiHyojunKeigenFlag = True) Then
                        '事業所等の所得金額
                        dRowView("JigyoShotoku400Under") = 0
                        '事業所等の所得金額
                        dRowView("JigyoShotoku800Under") = 0
                        '事業所等の所得金額
                        dRowView("JigyoShotoku800Over") = Math.RoundDown(NullReplace.NDec(c10r("ShotokuKeigenFutekiyoGaku")), -3)
                        '所得金額合計
                        dRowView("JigyoShotoku") = 0

                    Else
                        '事業所等の所得金額
                        dRowView("JigyoShotoku400Under") = Math.RoundDown(NullReplace.NDec(c10r("Shotoku400UnderGaku")), -3)
                        '事業所等の所得金額
                        dRowView("JigyoShotoku800Under") = Math.RoundDown(NullReplace.NDec(c10r("Shotoku800UnderGaku")), -3)
                        '事業所等の所得金額
                        dRowView("JigyoShotoku800Over") = Math.RoundDown(NullReplace.NDec(c10r("Shotoku800OverGaku")), -3)
                        '所得金額合計
                        dRowView("JigyoShotoku") = NullReplace.NDec(dRowView("JigyoShotoku400Under")) + NullReplace.NDec(dRowView("JigyoShotoku800Under")) + NullReplace.NDec(dRowView("JigyoShotoku800Over"))
                    End If
                    '付加価値額
                    dRowView("JigyoFukakachi") = NullReplace.NDec(c10r("FukakachiGaku"))
                    '資本金等の額
                    dRowView("JigyoShihonkin") = NullReplace.NDec(c10r("Shihonkin"))
                    '収入金額
                    dRowView("JigyoShunyu") = NullReplace.NDec(c10r("Shunyukingaku"))
                End If
            Else
                ' For the other codes, code '3' or the flag leaves only the top bracket. It is
                ' filled from ShotokuKeigenFutekiyoGaku and split by the base, while the lower
                ' brackets and the sum are DBNull.
                If (NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TodofukenBunkatukbn")) = "3") OrElse (GaikeiHyojunKeigenFlag = True) Then
                    '事業所等の所得金額
                    dRowView("JigyoShotoku400Under") = System.DBNull.Value
                    '事業所等の所得金額
                    dRowView("JigyoShotoku800Under") = System.DBNull.Value
                    '所得金額合計
                    dRowView("JigyoShotoku") = System.DBNull.Value

                    ' Bunkatsu with Seizo True compares the base with JigyoCount. A match stores
                    ' the whole amount instead of rate × base.
                    If Bunkatsu(True, 1, ds, cache) = True Then
                        dRowView("JigyoShotoku800Over") = Math.RoundDown(NullReplace.NDec(c10r("ShotokuKeigenFutekiyoGaku")), -3)
                    Else
                        '事業所等の所得金額
                        dRowView("JigyoShotoku800Over") = Math.RoundDown(ShotokugakuKeigenFutekiyouRate * cache, -3)
                    End If

                Else

                    ' Without code '3' or the flag, all three brackets are split. JigyoShotoku is
                    ' then the sum of the cut brackets, not a separately cut total.
                    If Bunkatsu(True, 1, ds, cache) = True Then
                        '事業所等の所得金額
                        dRowView("JigyoShotoku400Under") = Math.RoundDown(NullReplace.NDec(c10r("Shotoku400UnderGaku")), -3)
                        '事業所等の所得金額
                        dRowView("JigyoShotoku800Under") = Math.RoundDown(NullReplace.NDec(c10r("Shotoku800UnderGaku")), -3)
                        '事業所等の所得金額
                        dRowView("JigyoShotoku800Over") = Math.RoundDown(NullReplace.NDec(c10r("Shotoku800OverGaku")), -3)
                    Else
                        '事業所等の所得金額
                        dRowView("JigyoShotoku400Under") = Math.RoundDown(Shotoku800UnderGakuCalcIchizoRate * cache, -3)
                        '事業所等の所得金額
                        dRowView("JigyoShotoku800Under") = Math.RoundDown(Shotoku800UnderGakuCalcIgaiRate * cache, -3)
                        '事業所等の所得金額
                        dRowView("JigyoShotoku800Over") = Math.RoundDown(Shotoku800OverGakuCalcIchizoRate * cache, -3)
                    End If

                    '所得金額合計
                    dRowView("JigyoShotoku") = NullReplace.NDec(dRowView("JigyoShotoku400Under")) + NullReplace.NDec(dRowView("JigyoShotoku800Under")) + NullReplace.NDec(dRowView("JigyoShotoku800Over"))
                End If

                ' Outside codes '2' and '4', value-added, capital and revenue follow the same base
                ' rule for every row, whichever income branch ran.
                If Bunkatsu(True, 1, ds, cache) = True Then
                    '付加価値額
                    dRowView("JigyoFukakachi") = Math.RoundDown(NullReplace.NDec(c10r("FukakachiGaku")), -3)
                    '資本金等の額
                    dRowView("JigyoShihonkin") = Math.RoundDown(NullReplace.NDec(c10r("Shihonkin")), -3)
                    '収入金額
                    dRowView("JigyoShunyu") = Math.RoundDown(NullReplace.NDec(c10r("Shunyukingaku")), -3)
                Else
                    '付加価値額
                    dRowView("JigyoFukakachi") = Math.RoundDown(FukakachiGakuItiziBunbo * cache, -3)

                    '資本金等の額
                    dRowView("JigyoShihonkin") = Math.RoundDown(Shihonkin1000000RoundIchizo * cache, -3)

                    '収入金額
                    dRowView("JigyoShunyu") = Math.RoundDown(ShunyukingakuItiziBunbo * cache, -3)
                End If
            End If

            If (NullReplace.NStr(dRowView("TodofukenCode")) = "13") Then
                '都道府県コード13は県民税の標準税額が一律になる特例
                dRowView("DofukenBunkatsuStandard") = seiriCache
            ElseIf (NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TodofukenBunkatukbn")) = "4") AndAlso (numCache <> 0) Then
                dRowView("DofukenBunkatsuStandard") = Math.RoundDown(NullReplace.NDec(c10r("SashihikiTotal")), -3)
            ElseIf (Bunkatsu(True, 3, ds, numCache) = True) Then
                dRowView("DofukenBunkatsuStandard") = Math.RoundDown(NullReplace.NDec(c10r("SashihikiTotal")), -3)
            Else
                dRowView("DofukenBunkatsuStandard") = Math.RoundDown(ShunyuKazeiRate * numCache, -3)
            End If

            ' Commits the row before the next one is visited.
            dRowView.EndEdit()
        Next

        '列クリア
        ds = columnClear(UserContext, ds, 0)


        '------------------------
        'ここから単数記入
        '--------------------------
        gyosyodataview.RowFilter = "JimushoID = '" & UserContext.JimushoID & "' AND NaibuID = " & UserContext.Komonsaki.NaibuID & " AND JigyoYoshikiKbn = '0' AND MeisaiKbn = '1'"
        ' Sums run in ascending MeisaiID after columnClear. Only the Total columns and
        ' JigyoBunkatsuKijunTotalUp are added to, so the Up/Down total columns of row 0 stay at
        ' the 0 that columnClear wrote.
        gyosyodataview.Sort = "MeisaiID"
        For Each dRowview As DataRowView In gyosyodataview
            '事業割合
            c10r("JigyoBunkatsuKijunTotalUp") = NullReplace.NDec(c10r("JigyoBunkatsuKijunTotalUp")) + NullReplace.NDec(dRowview("JigyoBunkatsuKijun"))
            '所得金額（400万以下の金額）
            c10r("JigyoShotoku400UnderTotal") = NullReplace.NDec(c10r("JigyoShotoku400UnderTotal")) + NullReplace.NDec(dRowview("JigyoShotoku400Under"))
            '所得金額（800万以下の金額）
            c10r("JigyoShotoku800UnderTotal") = NullReplace.NDec(c10r("JigyoShotoku800UnderTotal")) + NullReplace.NDec(dRowview("JigyoShotoku800Under"))
            '所得金額（800万超の金額）
            c10r("JigyoShotoku800OverTotal") = NullReplace.NDec(c10r("JigyoShotoku800OverTotal")) + NullReplace.NDec(dRowview("JigyoShotoku800Over"))
            '所得金額合計
            c10r("JigyoShotokuTotal") = NullReplace.NDec(c10r("JigyoShotokuTotal")) + NullReplace.NDec(dRowview("JigyoShotoku"))
            '付加価値額
            c10r("JigyoFukakachiTotal") = NullReplace.NDec(c10r("JigyoFukakachiTotal")) + NullReplace.NDec(dRowview("JigyoFukakachi"))
            '資本金額
            c10r("JigyoShihonkinTotal") = NullReplace.NDec(c10r("JigyoShihonkinTotal")) + NullReplace.NDec(dRowview("JigyoShihonkin"))
            '収入額
            c10r("JigyoShunyuTotal") = NullReplace.NDec(c10r("JigyoShunyuTotal")) + NullReplace.NDec(dRowview("JigyoShunyu"))

            '地方に係る分割基準
            c10r("DofukenBunkatsuKijunNinTotal") = NullReplace.NDec(c10r("DofukenBunkatsuKijunNinTotal")) + NullReplace.NDec(dRowview("DofukenBunkatsuKijunNin"))
            '県民税の標準税額
            c10r("DofukenBunkatsuStandardTotal") = NullReplace.NDec(c10r("DofukenBunkatsuStandardTotal")) + NullReplace.NDec(dRowview("DofukenBunkatsuStandard"))

        Next

        Return ds
    End Function


    ''' <summary>
    ''' Returns warareru_su / waru_su, cut to as many decimal places as the integer part of the
    ''' divisor has digits. 2,000,000 / 30 gives 66,666.66 (two digits, two decimals), and 1,000,000
    ''' / 7 gives 142,857.1. A zero dividend or divisor returns 0, so callers never divide by zero
    ''' here.
    ''' </summary>
    Private Function kazeiHyojyunCalc(ByVal warareru_su As Decimal, ByVal waru_su As Decimal) As Decimal
        '計算式
        '被割数が０の場合
        If (warareru_su = 0) OrElse (waru_su = 0) Then
            Return 0
        End If
        Dim schange As Decimal
        Dim change As Decimal

        schange = Math.Divide(warareru_su, waru_su, 10)
        ' Int drops the divisor's fraction and Abs its sign before the digits are counted, so 12.5
        ' and -12 both count as two digits.
        change = Int(waru_su)

        Dim str As String = CStr(System.Math.Abs(change))

        ' Here RoundDown gets a positive digit count, meaning places after the decimal point.
        ' Elsewhere -3 is used to cut to thousands.
        schange = Math.RoundDown(schange, Len(str))
        Return schange

    End Function

    ''' <summary>
    ''' Divides the amounts of M_HtsC10 row gyouBan by 1000, along with the detail rows in both
    ''' detail tables whose JigyoYoshikiKbn equals gyouBan as text. So 0 pairs row 0 with '0', and 1
    ''' pairs row 1 with '1'. It divides whatever is stored, so a second call on the same data
    ''' divides again; Calc and Calc_3go each call it once, at their end.
    ''' </summary>
    Private Function divide1000(ByVal UserContext As UserContextData, _
                               ByVal ds As DataSet, _
                               ByVal gyouBan As Integer) As DataSet

        Dim numberList As IList = New ArrayList()
        numberList.Add("JigyoShotoku400UnderTotalUp")
        numberList.Add("JigyoShotoku400UnderTotalDown")
        numberList.Add("JigyoShotoku400UnderTotal")
        numberList.Add("JigyoShotoku800UnderTotalUp")
        numberList.Add("JigyoShotoku800UnderTotalDown")
        numberList.Add("JigyoShotoku800UnderTotal")
        numberList.Add("JigyoShotoku800OverTotalUp")
        numberList.Add("JigyoShotoku800OverTotalDown")
        numberList.Add("JigyoShotoku800OverTotal")
        numberList.Add("JigyoShotokuTotalUp")
        numberList.Add("JigyoShotokuTotalDown")
        numberList.Add("JigyoShotokuTotal")
        numberList.Add("JigyoFukakachiTotalUp")
        numberList.Add("JigyoFukakachiTotalDown")
        numberList.Add("JigyoFukakachiTotal")
        numberList.Add("JigyoShihonkinUp")
        numberList.Add("JigyoShihonkinDown")
        numberList.Add("JigyoShihonkinTotal")
        numberList.Add("JigyoShunyuTotalUp")
        numberList.Add("JigyoShunyuTotalDown")
        numberList.Add("JigyoShunyuTotal")
        numberList.Add("DofukenBunkatsuStandardTotal")



        Dim cacheRow As DataRow = ds.Tables("M_HtsC10").Rows(gyouBan)
        For Each tmpField As String In numberList
            ' Only cells that read as nonzero through NDec are rewritten; for example, 1,333,000
            ' becomes 1,333. A cell reading 0 is skipped and keeps its stored value.
            If NullReplace.NDec(cacheRow.Item(tmpField)) <> 0 Then
                cacheRow.Item(tmpField) = NullReplace.NDec(cacheRow.Item(tmpField)) / 1000
            End If
        Next
        numberList.Clear()

        ' Second list: the single-base columns of M_HtsC10xSeizo, divided for the matching detail
        ' rows below.
        numberList.Add("JigyoShotoku400Under")
        numberList.Add("JigyoShotoku800Under")
        numberList.Add("JigyoShotoku800Over")
        numberList.Add("JigyoShotoku")
        numberList.Add("JigyoFukakachi")
        numberList.Add("JigyoShihonkin")
        numberList.Add("JigyoShunyu")
        numberList.Add("DofukenBunkatsuStandard")


        Dim dv As New DataView(ds.Tables("M_HtsC10xSeizo"))
        ' The filter embeds gyouBan in quotes, so an Integer 0 or 1 is matched against the text
        ' codes '0' and '1'.
        dv.RowFilter = "JimushoID = '" & UserContext.JimushoID & "' AND NaibuID = " & UserContext.Komonsaki.NaibuID & " AND JigyoYoshikiKbn = '" & gyouBan & "'"
        For Each dvRowView As DataRowView In dv
            For Each tmpField As String In numberList
                If NullReplace.NDec(dvRowView.Item(tmpField)) <> 0 Then
                    dvRowView.Item(tmpField) = NullReplace.NDec(dvRowView.Item(tmpField)) / 1000
                End If
            Next
        Next

        numberList.Clear()

        ' Third list: the Up, Down and Total columns of M_HtsC10xHiSeizo. Both detail tables are
        ' rescaled on every call, whichever path produced the values.
        numberList.Add("JigyoShotoku400UnderUp")
        numberList.Add("JigyoShotoku400UnderDown")
        numberList.Add("JigyoShotoku400UnderTotal")
        numberList.Add("JigyoShotoku800UnderUp")
        numberList.Add("JigyoShotoku800UnderDown")
        numberList.Add("JigyoShotoku800UnderTotal")
        numberList.Add("JigyoShotoku800OverUp")
        numberList.Add("JigyoShotoku800OverDown")
        numberList.Add("JigyoShotoku800OverTotal")
        numberList.Add("JigyoShotokuUp")
        numberList.Add("JigyoShotokuDown")
        numberList.Add("JigyoShotokuTotal")
        numberList.Add("JigyoFukakachiUp")
        numberList.Add("JigyoFukakachiDown")
        numberList.Add("JigyoFukakachiTotal")
        numberList.Add("JigyoShihonkinUp")
        numberList.Add("JigyoShihonkinDown")
        numberList.Add("JigyoShihonkinTotal")
        numberList.Add("JigyoShunyuUp")
        numberList.Add("JigyoShunyuDown")
        numberList.Add("JigyoShunyuTotal")

        numberList.Add("DofukenBunkatsuStandard")

        Dim Schangedv As New DataView(ds.Tables("M_HtsC10xHiSeizo"))
        Schangedv.RowFilter = "JimushoID = '" & UserContext.JimushoID & "' AND NaibuID = " & UserContext.Komonsaki.NaibuID & " AND JigyoYoshikiKbn = '" & gyouBan & "'"
        For Each schangeRowView As DataRowView In Schangedv
            For Each tmpField As String In numberList
                If NullReplace.NDec(schangeRowView.Item(tmpField)) <> 0 Then
                    schangeRowView.Item(tmpField) = NullReplace.NDec(schangeRowView.Item(tmpField)) / 1000
                End If
            Next
        Next
        Return ds
    End Function


    ''' <summary>
    ''' Sets the total columns of M_HtsC10 row gyouBan to 0, so the summing loops that follow start
    ''' from zero. The sheet-level inputs such as the brackets, FukakachiGaku, Shihonkin,
    ''' Shunyukingaku and SashihikiTotal are left as they are.
    ''' </summary>
    Private Function columnClear(ByVal UserContext As UserContextData, _
                               ByVal ds As DataSet, _
                               ByVal gyouBan As Integer) As DataSet

        Dim cacheRow As DataRow = ds.Tables("M_HtsC10").Rows(gyouBan)


        cacheRow.Item("JigyoBunkatsuKijunTotalUp") = 0
        cacheRow.Item("JigyoBunkatsuKijunTotalDown") = 0
        cacheRow.Item("JigyoShotoku400UnderTotalUp") = 0
        cacheRow.Item("JigyoShotoku400UnderTotalDown") = 0
        cacheRow.Item("JigyoShotoku400UnderTotal") = 0
        cacheRow.Item("JigyoShotoku800UnderTotalUp") = 0
        cacheRow.Item("JigyoShotoku800UnderTotalDown") = 0
        cacheRow.Item("JigyoShotoku800UnderTotal") = 0
        cacheRow.Item("JigyoShotoku800OverTotalUp") = 0
        cacheRow.Item("JigyoShotoku800OverTotalDown") = 0
        cacheRow.Item("JigyoShotoku800OverTotal") = 0
        cacheRow.Item("JigyoShotokuTotalUp") = 0
        cacheRow.Item("JigyoShotokuTotalDown") = 0
        cacheRow.Item("JigyoShotokuTotal") = 0
        cacheRow.Item("JigyoFukakachiTotalUp") = 0
        cacheRow.Item("JigyoFukakachiTotalDown") = 0
        cacheRow.Item("JigyoFukakachiTotal") = 0
        cacheRow.Item("JigyoShihonkinUp") = 0
        cacheRow.Item("JigyoShihonkinDown") = 0
        cacheRow.Item("JigyoShihonkinTotal") = 0
        cacheRow.Item("JigyoShunyuTotalUp") = 0
        cacheRow.Item("JigyoShunyuTotalDown") = 0
        cacheRow.Item("JigyoShunyuTotal") = 0
        cacheRow.Item("DofukenBunkatsuKijunNinTotal") = 0
        cacheRow.Item("DofukenBunkatsuStandardTotal") = 0


        Return ds
    End Function


    ''' <summary>
    ''' 課税標準の分割があるものへの分岐
    ''' </summary>
    ''' <param name="Seizo">製造業フラグ</param>
    ''' <param name="Zeimoku">分割基準ID</param>
    ''' <param name="ds">データテーブル</param>
    ''' <param name="Kijun">基準値</param>
    ''' <returns></returns>
    Private Function Bunkatsu(ByVal Seizo As Boolean, _
                              ByVal Zeimoku As Integer, _
                              ByVal ds As DataSet, _
                              ByVal Kijun As Decimal) As Boolean

        ' The three totals are read on every call. Zeimoku 1 compares Kijun with
        ' JgyozeiBunkatuKijyunSoninzu, 2 with JgyosyoKensu, and 3 with
        ' JyuminzeiBunkatuKijyunSoninzu. The result is True only when Kijun equals the chosen
        ' total, which includes both being 0.
        Dim JigyoCount As Decimal = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("JgyozeiBunkatuKijyunSoninzu"))
        Dim CityCount As Decimal = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("JgyosyoKensu"))
        Dim KazeiKijyunSojyonin As Decimal = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("JyuminzeiBunkatuKijyunSoninzu"))
        ' With Seizo True there is no case 2, so Zeimoku 2 yields False; the single-base paths
        ' call it only with 1 and 3. Any Zeimoku outside 1-3 yields False on either side.
        If Seizo = True Then
            Select Case Zeimoku
                Case 1
                    '事業
                    If Kijun = JigyoCount Then
                        Return True
                    End If
                Case 3
                    '県民税均
                    If Kijun = KazeiKijyunSojyonin Then
                        Return True
                    End If


            End Select
        Else
            Select Case Zeimoku
                Case 1
                    '事業
                    If Kijun = JigyoCount Then
                        Return True
                    End If
                Case 2
                    '控
                    If Kijun = CityCount Then
                        Return True
                    End If
                Case 3
                    '県民税均
                    If Kijun = KazeiKijyunSojyonin Then
                        Return True
                    End If


            End Select
        End If

        Return False
    End Function


    ''' <summary>
    ''' 計算(3号)
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Calc_3go(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' Works on M_HtsC10 row 1, so the table needs at least two rows. As in Calc, nothing
        ' happens when the division code is '0'. Otherwise it calculates only when the basic
        ' record's JigyoYoshikiKbn is '1' and clears row 1 for any other value; either way it ends
        ' with divide1000 on row 1.
        Dim r As DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)
        Dim c10r As DataRow = ds.Tables("M_HtsC10").Rows(1)
        If (NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TodofukenBunkatukbn")) <> "0") Then
            If (NullReplace.NStr(r("JigyoYoshikiKbn")) = "1") Then
                '3号の場合

                '保険事業勘定等の所得の金額
                Dim Shotokugaku As Decimal = 0
                ' Income comes from D3ShotokuwariSogaku, and an empty M_HtsC06Sono2 leaves it at
                ' 0. There is no bracket split here: the three brackets and ShotokuTotal are fixed
                ' at 0, and the whole income, cut to thousands, goes to ShotokuKeigenFutekiyoGaku.
                If ds.Tables("M_HtsC06Sono2").Rows.Count > 0 Then
                    '保険事業勘定等の所得の金額
                    Shotokugaku = NullReplace.NDec(ds.Tables("M_HtsC06Sono2").Rows(0).Item("D3ShotokuwariSogaku"))
                End If


                c10r("Shotoku400UnderGaku") = 0
                c10r("Shotoku800UnderGaku") = 0
                c10r("Shotoku800OverGaku") = 0
                c10r("ShotokuTotal") = 0
                c10r("ShotokuKeigenFutekiyoGaku") = Math.RoundDown(Shotokugaku, -3)


                ' Value-added and capital come from the first M_HtsC06x05x02 row with
                ' JigyoYoshikiKbn '1'. That row is indexed directly, so it must exist. Revenue
                ' comes from KojoTotal of M_HtsC06x06 row 0.
                Dim kazeiStandard As DataRow = ds.Tables("M_HtsC06x05x02").AsEnumerable().Where(Function(row) NullReplace.NStr(row.Item("JigyoYoshikiKbn")) = "1").FirstOrDefault
                '3号の場合
                c10r("FukakachiGaku") = Math.RoundDown(NullReplace.NDec(kazeiStandard("KazeiStandardFukakachiGaku")), -3)
                c10r("Shihonkin") = Math.RoundDown(NullReplace.NDec(kazeiStandard("KazeiStandardShihonkin")), -3)
                '3号の場合
                c10r("Shunyukingaku") = Math.RoundDown(NullReplace.NDec(ds.Tables("M_HtsC06x06").Rows(0).Item("KojoTotal")), -3)

                ' SashihikiTotal is filled only when DenkiKyokyuGyoKbn is True, the opposite of
                ' Calc, where that flag clears row 0. With the flag False it is 0, and the 3go
                ' paths then write 0 for every standard amount.
                If NullReplace.NBool(r("DenkiKyokyuGyoKbn")) Then
                    '(10)の法人税法の規定による所得の金額の計算上控除を受けられた(13)の計算をしない事業年度分の個別帰属の(10)の所得
                    c10r("SashihikiTotal") = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("KazeiStandardHojinSashihikiTotal"))
                Else
                    c10r("SashihikiTotal") = 0
                End If

                '２　2つの地方団体にわたって事務所又は事業所が設けられている場合でその事務所又は事業所の所在地の判定を行う事業年度の終了の日（その日が会社の解散の日である場合には、その前日）において課税標準の分割の基準となる資本金の額又は出資金の額、所得金額、収入金額、給与支給額若しくは譲渡収入金額により行う場合。
                If NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0).Item("Gyoshukbn")) = True AndAlso _
                   (NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TodofukenBunkatukbn")) = "1" OrElse NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TodofukenBunkatukbn")) = "3") AndAlso _
                   NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("TekiyoJigyoBunkatsuKijunKbn")) = "0" Then
                    ' The path is chosen by the same test as in Calc. Neither 3go path takes the
                    ' reduction flag.
                    ds = hiSeizoCalc_3go(UserContext, ds)
                Else
                    ds = seizoCalc_3go(UserContext, ds)
                End If
            Else
                '3号以外
                ds = CalcClear(UserContext, ds, 1)
            End If
            '金額を1000で割る
            ds = divide1000(UserContext, ds, 1)
        End If

        Return ds

    End Function

    ''' <summary>
    ''' 非製造業処理(3号)
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function hiSeizoCalc_3go(ByVal UserContext As UserContextData, _
                               ByVal ds As DataSet) As DataSet

        ' Up/Down split for row 1 and the JigyoYoshikiKbn '1' rows. Only the top bracket is
        ' carried, from ShotokuKeigenFutekiyoGaku, together with value-added, capital and revenue.
        ' The standard-amount part depends on DenkiKyokyuGyoKbn: when it is False, the head-count
        ' total is forced to 0, the pre-pass is skipped, and every standard amount and its totals
        ' end as 0.
        Dim c10r As DataRow = ds.Tables("M_HtsC10").Rows(1)
        Dim c10Osr As DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)

        Dim JigyoCount As Decimal = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("JgyozeiBunkatuKijyunSoninzu"))

        Dim CityCount As Decimal = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("JgyosyoKensu"))

        Dim KazeiKijyunSojyonin As Decimal
        If (NullReplace.NBool(c10Osr.Item("DenkiKyokyuGyoKbn")) = True) Then
            KazeiKijyunSojyonin = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("JyuminzeiBunkatuKijyunSoninzu"))
        Else
            KazeiKijyunSojyonin = 0
        End If

        Dim ShunyuKazeiRate As Decimal = kazeiHyojyunCalc(NullReplace.NDec(c10r("SashihikiTotal")), KazeiKijyunSojyonin)


        '所得金額（軽減税率不適用）
        Dim Shotoku4000000 As Decimal = Math.RoundDown(Math.Divide(NullReplace.NDec(c10r("ShotokuKeigenFutekiyoGaku")), 2D, 10), -3)
        ' Shotoku4000000 here holds half of ShotokuKeigenFutekiyoGaku, cut to thousands, not a
        ' threshold. For example, 7,001,000 halves to 3,500,500 and is stored as 3,500,000.
        Dim ShotokugakuIchizoRate As Decimal = kazeiHyojyunCalc(Shotoku4000000, JigyoCount)
        Dim ShotokugakuIgaiShichouson As Decimal = kazeiHyojyunCalc(Shotoku4000000, CityCount)

        ' Value-added, capital and revenue are halved and turned into Up and Down rates exactly as
        ' in hiSeizoCalc.
        Dim FukakachiGaku As Decimal = Math.RoundDown(Math.Divide(NullReplace.NDec(c10r("FukakachiGaku")), 2D, 10), -3)
        Dim FukakachiGakuItiziRate As Decimal = kazeiHyojyunCalc(FukakachiGaku, JigyoCount)
        Dim FukakachiGakuIgaiShichouson As Decimal = kazeiHyojyunCalc(FukakachiGaku, CityCount)


        Dim Shihonkin As Decimal = Math.RoundDown(Math.Divide(NullReplace.NDec(c10r("Shihonkin")), 2D, 10), -3)
        Dim ShihonkinIchizoRate As Decimal = kazeiHyojyunCalc(Shihonkin, JigyoCount)
        Dim ShihonkinIgaiShichouson As Decimal = kazeiHyojyunCalc(Shihonkin, CityCount)


        Dim ShunyuKingaku As Decimal = Math.RoundDown(Math.Divide(NullReplace.NDec(c10r("Shunyukingaku")), 2D, 10), -3)
        Dim ShunyuKingakuIchizoRate As Decimal = kazeiHyojyunCalc(ShunyuKingaku, JigyoCount)
        Dim ShunyuKingakuIgaiShichouson As Decimal = kazeiHyojyunCalc(ShunyuKingaku, CityCount)


        Dim gyosyodataview As New DataView(ds.Tables("M_HtsC10xHiSeizo"))
        Dim seiriCache As Decimal

        Dim dCache As Decimal = 0


        '------------------------
        'ここから1号（単数記入）
        '--------------------------
        gyosyodataview.RowFilter = "JimushoID = '" & UserContext.JimushoID & "' AND NaibuID = " & UserContext.Komonsaki.NaibuID & " AND JigyoYoshikiKbn = '1' AND ( ShikuchosonCode LIKE '131*' OR ShikuchosonCode LIKE '132*' OR ShikuchosonCode LIKE '133*' OR ShikuchosonCode LIKE '134*' )"
        gyosyodataview.Sort = "MeisaiID DESC"
        ' The pre-pass runs only when DenkiKyokyuGyoKbn is True. Otherwise seiriCache stays 0,
        ' though the standard amounts are then set to 0 anyway.
        If (gyosyodataview.Count > 0) AndAlso (NullReplace.NBool(c10Osr.Item("DenkiKyokyuGyoKbn")) = True) Then
            'ここから131

            gyosyodataview.RowFilter = "JimushoID = '" & UserContext.JimushoID & "' AND NaibuID = " & UserContext.Komonsaki.NaibuID & " AND JigyoYoshikiKbn = '1' AND ShikuchosonCode LIKE '131*'"
            If gyosyodataview.Count > 0 Then
                If NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TokubetukuNinzu")) = JigyoCount Then
                    gyosyodataview(0).Item("DofukenBunkatsuStandard") = NullReplace.NDec(c10r("SashihikiTotal"))
                    seiriCache = NullReplace.NDec(c10r("SashihikiTotal"))

                Else
                    gyosyodataview(0).Item("DofukenBunkatsuStandard") = Math.RoundDown(ShunyuKazeiRate * NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TokubetukuNinzu")), -3)
                    seiriCache = seiriCache + NullReplace.NDec(gyosyodataview(0).Item("DofukenBunkatsuStandard"))

                End If
                gyosyodataview(0).EndEdit()
            End If

            '132計算
            gyosyodataview.RowFilter = "JimushoID = '" & UserContext.JimushoID & "' AND NaibuID = " & UserContext.Komonsaki.NaibuID & " AND JigyoYoshikiKbn = '1' AND ( ShikuchosonCode LIKE '132*' OR ShikuchosonCode LIKE '133*' OR ShikuchosonCode LIKE '134*' )"
            If gyosyodataview.Count > 0 Then
                If NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TokubetukuIgaiNinzu")) = JigyoCount Then
                    gyosyodataview(0).Item("DofukenBunkatsuStandard") = NullReplace.NDec(c10r("SashihikiTotal"))
                    seiriCache = NullReplace.NDec(c10r("SashihikiTotal"))

                Else
                    gyosyodataview(0).Item("DofukenBunkatsuStandard") = Math.RoundDown(ShunyuKazeiRate * NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TokubetukuIgaiNinzu")), -3)
                    seiriCache = seiriCache + NullReplace.NDec(gyosyodataview(0).Item("DofukenBunkatsuStandard"))

                End If
                gyosyodataview(0).EndEdit()
            End If
        End If

        '実際の記入分
        gyosyodataview.RowFilter = "JimushoID = '" & UserContext.JimushoID & "' AND NaibuID = " & UserContext.Komonsaki.NaibuID & " AND JigyoYoshikiKbn = '1' AND MeisaiKbn = '1'"

        For Each dRowView As DataRowView In gyosyodataview
            '事業比率
            dCache = NullReplace.NDec(dRowView("JigyoBunkatsuKijunUp"))
            ' dKijyunCache is the row's Down base, which is compared with JgyosyoKensu.
            Dim dKijyunCache As Decimal = NullReplace.NDec(dRowView("JigyoBunkatsuKijunDown"))

            ' numCache is forced to 0 when the flag is False. The standard amount below is written
            ' as 0 in that case regardless.
            Dim numCache As Decimal
            If (NullReplace.NBool(c10Osr.Item("DenkiKyokyuGyoKbn")) = True) Then
                '地方に係る分割基準
                numCache = NullReplace.NDec(dRowView("DofukenBunkatsuKijunNin"))
            Else
                numCache = 0
            End If

            ' The lower brackets and the income sums are always DBNull on this path; only the top
            ' bracket is split.
            dRowView("JigyoShotoku400UnderUp") = System.DBNull.Value
            dRowView("JigyoShotoku400UnderDown") = System.DBNull.Value
            '所得金額合計
            dRowView("JigyoShotoku400UnderTotal") = System.DBNull.Value

            '所得金額（800万以下の金額）
            dRowView("JigyoShotoku800UnderUp") = System.DBNull.Value
            '所得金額（800万以下の金額）
            dRowView("JigyoShotoku800UnderDown") = System.DBNull.Value
            '所得金額合計
            dRowView("JigyoShotoku800UnderTotal") = System.DBNull.Value


            ' Example: halved amount 3,500,000, JigyoCount 20 and Up base 5 give a rate of
            ' 175,000, times 5 = 875,000. A base of 20 would give the full 3,500,000.
            If Bunkatsu(False, 1, ds, dCache) = True Then
                dRowView("JigyoShotoku800OverUp") = Shotoku4000000
            Else
                dRowView("JigyoShotoku800OverUp") = Math.RoundDown(ShotokugakuIchizoRate * dCache, -3)
            End If
            If Bunkatsu(False, 2, ds, dKijyunCache) = True Then
                dRowView("JigyoShotoku800OverDown") = Shotoku4000000
            Else
                dRowView("JigyoShotoku800OverDown") = Math.RoundDown(ShotokugakuIgaiShichouson * dKijyunCache, -3)
            End If
            dRowView("JigyoShotokuUp") = System.DBNull.Value
            dRowView("JigyoShotokuDown") = System.DBNull.Value
            ' The top-bracket total adds both halves, while JigyoShotokuTotal stays DBNull like
            ' the other income sums.
            dRowView("JigyoShotoku800OverTotal") = NullReplace.NDec(dRowView("JigyoShotoku800OverUp")) + NullReplace.NDec(dRowView("JigyoShotoku800OverDown"))
            dRowView("JigyoShotokuTotal") = System.DBNull.Value

            ' Value-added, capital and revenue use the same base-equals-count rule on each side.
            If Bunkatsu(False, 1, ds, dCache) = True Then

                dRowView("JigyoFukakachiUp") = FukakachiGaku
                dRowView("JigyoShihonkinUp") = Shihonkin
                dRowView("JigyoShunyuUp") = ShunyuKingaku
            Else
                dRowView("JigyoFukakachiUp") = Math.RoundDown(FukakachiGakuItiziRate * dCache, -3)
                dRowView("JigyoShihonkinUp") = Math.RoundDown(ShihonkinIchizoRate * dCache, -3)
                dRowView("JigyoShunyuUp") = Math.RoundDown(ShunyuKingakuIchizoRate * dCache, -3)
            End If
            If Bunkatsu(False, 2, ds, dKijyunCache) = True Then
                dRowView("JigyoFukakachiDown") = FukakachiGaku
                dRowView("JigyoShihonkinDown") = Shihonkin
                dRowView("JigyoShunyuDown") = ShunyuKingaku
            Else
                dRowView("JigyoFukakachiDown") = Math.RoundDown(FukakachiGakuIgaiShichouson * dKijyunCache, -3)
                dRowView("JigyoShihonkinDown") = Math.RoundDown(ShihonkinIgaiShichouson * dKijyunCache, -3)
                dRowView("JigyoShunyuDown") = Math.RoundDown(ShunyuKingakuIgaiShichouson * dKijyunCache, -3)
            End If
            '付加価値額合計
            dRowView("JigyoFukakachiTotal") = NullReplace.NDec(dRowView("JigyoFukakachiUp")) + NullReplace.NDec(dRowView("JigyoFukakachiDown"))
            '資本金等の額合計
            dRowView("JigyoShihonkinTotal") = NullReplace.NDec(dRowView("JigyoShihonkinUp")) + NullReplace.NDec(dRowView("JigyoShihonkinDown"))
            '収入金額合計
            dRowView("JigyoShunyuTotal") = NullReplace.NDec(dRowView("JigyoShunyuUp")) + NullReplace.NDec(dRowView("JigyoShunyuDown"))

            If (NullReplace.NBool(c10Osr.Item("DenkiKyokyuGyoKbn")) = True) Then
                'ここから県民税標準税額計算
                '都道府県コード13は県民税の標準税額が一律になる特例
                If (NullReplace.NStr(dRowView("TodofukenCode")) = "13") Then
                    dRowView("DofukenBunkatsuStandard") = seiriCache
                Else
                    If Bunkatsu(False, 3, ds, numCache) = True Then
                        dRowView("DofukenBunkatsuStandard") = Math.RoundDown(NullReplace.NDec(c10r("SashihikiTotal")), -3)
                    Else
                        dRowView("DofukenBunkatsuStandard") = Math.RoundDown(ShunyuKazeiRate * numCache, -3)
                    End If

                End If
            Else
                dRowView("DofukenBunkatsuStandard") = 0
            End If
            dRowView.EndEdit()
        Next

        '列クリア
        ds = columnClear(UserContext, ds, 1)


        ' After columnClear, row 1 is re-summed. The 400, 800 and income-sum totals are
        ' overwritten with 0 on every pass instead of being added to, so they end at 0 whatever
        ' the detail rows hold.
        gyosyodataview.RowFilter = "JimushoID = '" & UserContext.JimushoID & "' AND NaibuID = " & UserContext.Komonsaki.NaibuID & " AND JigyoYoshikiKbn = '1' AND MeisaiKbn = '1'"
        gyosyodataview.Sort = "MeisaiID"
        For Each dRowview As DataRowView In gyosyodataview
            '事業割合
            c10r("JigyoBunkatsuKijunTotalUp") = NullReplace.NDec(c10r("JigyoBunkatsuKijunTotalUp")) + NullReplace.NDec(dRowview("JigyoBunkatsuKijunUp"))
            c10r("JigyoBunkatsuKijunTotalDown") = NullReplace.NDec(c10r("JigyoBunkatsuKijunTotalDown")) + NullReplace.NDec(dRowview("JigyoBunkatsuKijunDown"))
            '所得金額（400万以下の金額）
            c10r("JigyoShotoku400UnderTotalUp") = 0
            c10r("JigyoShotoku400UnderTotalDown") = 0
            c10r("JigyoShotoku400UnderTotal") = 0
            '所得金額（800万以下の金額）
            c10r("JigyoShotoku800UnderTotalUp") = 0
            c10r("JigyoShotoku800UnderTotalDown") = 0
            c10r("JigyoShotoku800UnderTotal") = 0
            '所得金額（800万超の金額）
            c10r("JigyoShotoku800OverTotalUp") = NullReplace.NDec(c10r("JigyoShotoku800OverTotalUp")) + NullReplace.NDec(dRowview("JigyoShotoku800OverUp"))
            c10r("JigyoShotoku800OverTotalDown") = NullReplace.NDec(c10r("JigyoShotoku800OverTotalDown")) + NullReplace.NDec(dRowview("JigyoShotoku800OverDown"))
            c10r("JigyoShotoku800OverTotal") = NullReplace.NDec(c10r("JigyoShotoku800OverTotal")) + NullReplace.NDec(dRowview("JigyoShotoku800OverTotal"))
            '所得金額合計
            c10r("JigyoShotokuTotalUp") = 0
            c10r("JigyoShotokuTotalDown") = 0
            c10r("JigyoShotokuTotal") = 0
            '付加価値額
            c10r("JigyoFukakachiTotalUp") = NullReplace.NDec(c10r("JigyoFukakachiTotalUp")) + NullReplace.NDec(dRowview("JigyoFukakachiUp"))
            c10r("JigyoFukakachiTotalDown") = NullReplace.NDec(c10r("JigyoFukakachiTotalDown")) + NullReplace.NDec(dRowview("JigyoFukakachiDown"))
            c10r("JigyoFukakachiTotal") = NullReplace.NDec(c10r("JigyoFukakachiTotal")) + NullReplace.NDec(dRowview("JigyoFukakachiTotal"))
            '資本金額
            c10r("JigyoShihonkinUp") = NullReplace.NDec(c10r("JigyoShihonkinUp")) + NullReplace.NDec(dRowview("JigyoShihonkinUp"))
            c10r("JigyoShihonkinDown") = NullReplace.NDec(c10r("JigyoShihonkinDown")) + NullReplace.NDec(dRowview("JigyoShihonkinDown"))
            c10r("JigyoShihonkinTotal") = NullReplace.NDec(c10r("JigyoShihonkinTotal")) + NullReplace.NDec(dRowview("JigyoShihonkinTotal"))
            '収入額
            c10r("JigyoShunyuTotalUp") = NullReplace.NDec(c10r("JigyoShunyuTotalUp")) + NullReplace.NDec(dRowview("JigyoShunyuUp"))
            c10r("JigyoShunyuTotalDown") = NullReplace.NDec(c10r("JigyoShunyuTotalDown")) + NullReplace.NDec(dRowview("JigyoShunyuDown"))
            c10r("JigyoShunyuTotal") = NullReplace.NDec(c10r("JigyoShunyuTotal")) + NullReplace.NDec(dRowview("JigyoShunyuTotal"))

            ' With the flag False, both the head-count total and the standard total are written as
            ' 0 on every pass.
            If (NullReplace.NBool(c10Osr.Item("DenkiKyokyuGyoKbn")) = True) Then
                '地方に係る分割基準
                c10r("DofukenBunkatsuKijunNinTotal") = NullReplace.NDec(c10r("DofukenBunkatsuKijunNinTotal")) + NullReplace.NDec(dRowview("DofukenBunkatsuKijunNin"))
            Else
                c10r("DofukenBunkatsuKijunNinTotal") = 0
            End If

            '県民税の標準税額
            If (NullReplace.NBool(c10Osr.Item("DenkiKyokyuGyoKbn")) = True) Then
                c10r("DofukenBunkatsuStandardTotal") = NullReplace.NDec(c10r("DofukenBunkatsuStandardTotal")) + _
                                                     NullReplace.NDec(dRowview("DofukenBunkatsuStandard"))
            Else
                c10r("DofukenBunkatsuStandardTotal") = 0
            End If
        Next

        Return ds

    End Function

    ''' <summary>
    ''' 製造業(3号)
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function seizoCalc_3go(ByVal UserContext As UserContextData, _
                               ByVal ds As DataSet) As DataSet
        ' Single-base version for row 1 and the JigyoYoshikiKbn '1' rows of M_HtsC10xSeizo. The
        ' rates use the unhalved row-1 amounts over JgyozeiBunkatuKijyunSoninzu. As in
        ' hiSeizoCalc_3go, DenkiKyokyuGyoKbn False turns off the pre-pass and the standard
        ' amounts.
        Dim c10r As DataRow = ds.Tables("M_HtsC10").Rows(1)
        Dim c10Or As DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)

        Dim JigyoCount As Decimal = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("JgyozeiBunkatuKijyunSoninzu"))

        Dim CityCount As Decimal = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("JgyosyoKensu"))

        Dim KazeiKijyunSojyonin As Decimal
        If (NullReplace.NBool(c10Or.Item("DenkiKyokyuGyoKbn")) = True) Then
            KazeiKijyunSojyonin = NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("JyuminzeiBunkatuKijyunSoninzu"))
        Else
            KazeiKijyunSojyonin = 0
        End If

        Dim ShunyuKazeiRate As Decimal = kazeiHyojyunCalc(NullReplace.NDec(c10r("SashihikiTotal")), KazeiKijyunSojyonin)
        ' For example, ShotokuKeigenFutekiyoGaku 7,000,000 over JigyoCount 20 gives 350,000 per
        ' unit of base.
        Dim ShotokuKeigenFutekiyouRate As Decimal = kazeiHyojyunCalc(NullReplace.NDec(c10r("ShotokuKeigenFutekiyoGaku")), JigyoCount)
        Dim FukakachiGakuItiziBunbo As Decimal = kazeiHyojyunCalc(NullReplace.NDec(c10r("FukakachiGaku")), JigyoCount)
        Dim Shihonkin1000000RoundIchizo As Decimal = kazeiHyojyunCalc(NullReplace.NDec(c10r("Shihonkin")), JigyoCount)
        Dim ShunyukingakuItiziBunbo As Decimal = kazeiHyojyunCalc(NullReplace.NDec(c10r("Shunyukingaku")), JigyoCount)


        Dim gyosyodataview As New DataView(ds.Tables("M_HtsC10xSeizo"))
        Dim seiriCache As Decimal

        '------------------------
        'ここから1号（単数記入）
        '--------------------------
        gyosyodataview.RowFilter = "JimushoID = '" & UserContext.JimushoID & "'AND NaibuID = " & UserContext.Komonsaki.NaibuID & " AND JigyoYoshikiKbn = '1'AND ( ShikuchosonCode LIKE '131*'OR ShikuchosonCode LIKE '132*'OR ShikuchosonCode LIKE '133*'OR ShikuchosonCode LIKE '134*')"
        gyosyodataview.Sort = "MeisaiID DESC"
        ' The pre-pass is identical to the other paths but runs only when DenkiKyokyuGyoKbn is
        ' True.
        If (gyosyodataview.Count > 0) AndAlso (NullReplace.NBool(c10Or.Item("DenkiKyokyuGyoKbn")) = True) Then
            'ここから131
            gyosyodataview.RowFilter = "JimushoID = '" & UserContext.JimushoID & "'AND NaibuID = " & UserContext.Komonsaki.NaibuID & " AND JigyoYoshikiKbn = '1'AND ShikuchosonCode LIKE '131*'"
            If gyosyodataview.Count > 0 Then
                If NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TokubetukuNinzu")) = JigyoCount Then
                    gyosyodataview(0).Item("DofukenBunkatsuStandard") = NullReplace.NDec(c10r("SashihikiTotal"))
                    seiriCache = NullReplace.NDec(c10r("SashihikiTotal"))
                Else
                    gyosyodataview(0).Item("DofukenBunkatsuStandard") = Math.RoundDown(ShunyuKazeiRate * NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TokubetukuNinzu")), -3)
                    seiriCache = seiriCache + NullReplace.NDec(gyosyodataview(0).Item("DofukenBunkatsuStandard"))
                End If
                gyosyodataview(0).EndEdit()
            End If

            '132計算
            gyosyodataview.RowFilter = "JimushoID = '" & UserContext.JimushoID & "'AND NaibuID = " & UserContext.Komonsaki.NaibuID & " AND JigyoYoshikiKbn = '1'AND ( ShikuchosonCode LIKE '132*'OR ShikuchosonCode LIKE '133*'OR ShikuchosonCode LIKE '134*')"
            If gyosyodataview.Count > 0 Then
                If NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TokubetukuIgaiNinzu")) = JigyoCount Then
                    gyosyodataview(0).Item("DofukenBunkatsuStandard") = NullReplace.NDec(c10r("SashihikiTotal"))
                    seiriCache = NullReplace.NDec(c10r("SashihikiTotal"))
                Else
                    gyosyodataview(0).Item("DofukenBunkatsuStandard") = Math.RoundDown(ShunyuKazeiRate * NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TokubetukuIgaiNinzu")), -3)
                    seiriCache = seiriCache + NullReplace.NDec(gyosyodataview(0).Item("DofukenBunkatsuStandard"))
                End If
                gyosyodataview(0).EndEdit()
            End If
        End If

        '実際の記入分
        gyosyodataview.RowFilter = "JimushoID = '" & UserContext.JimushoID & "'AND NaibuID = " & UserContext.Komonsaki.NaibuID & " AND JigyoYoshikiKbn = '1'AND MeisaiKbn = '1'"

        Dim cache As Decimal = 0
        For Each dRowView As DataRowView In gyosyodataview
            '事業比率
            cache = NullReplace.NDec(dRowView("JigyoBunkatsuKijun"))
            ' The head count is forced to 0 when the flag is False, matching the 0 standard amount
            ' written below.
            Dim numCache As Decimal
            If (NullReplace.NBool(c10Or.Item("DenkiKyokyuGyoKbn")) = True) Then
                numCache = NullReplace.NDec(dRowView("DofukenBunkatsuKijunNin"))
            Else
                numCache = 0
            End If

            ' For codes '2' and '4', the lower brackets and the sum are DBNull, and each row gets
            ' the whole row-1 amounts. Code '4' with a zero base also sets the remaining amounts
            ' to DBNull.
            If (NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TodofukenBunkatukbn")) = "2") OrElse (NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TodofukenBunkatukbn")) = "4") Then
                '事業所等の所得金額
                dRowView("JigyoShotoku400Under") = System.DBNull.Value
                '事業所等の所得金額
                dRowView("JigyoShotoku800Under") = System.DBNull.Value
                '所得金額合計
                dRowView("JigyoShotoku") = System.DBNull.Value

                If (NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TodofukenBunkatukbn")) = "4") AndAlso (cache = 0) Then
                    '事業所等の所得金額
                    dRowView("JigyoShotoku800Over") = System.DBNull.Value

                    '付加価値額
                    dRowView("JigyoFukakachi") = System.DBNull.Value
                    '資本金等の額
                    dRowView("JigyoShihonkin") = System.DBNull.Value
                    '収入金額
                    dRowView("JigyoShunyu") = System.DBNull.Value
                Else
                    '事業所等の所得金額
                    dRowView("JigyoShotoku800Over") = Math.RoundDown(NullReplace.NDec(c10r("ShotokuKeigenFutekiyoGaku")), -3)
                    '付加価値額
                    dRowView("JigyoFukakachi") = Math.RoundDown(NullReplace.NDec(c10r("FukakachiGaku")), -3)
                    '資本金等の額
                    dRowView("JigyoShihonkin") = Math.RoundDown(NullReplace.NDec(c10r("Shihonkin")), -3)
                    '収入金額
                    dRowView("JigyoShunyu") = Math.RoundDown(NullReplace.NDec(c10r("Shunyukingaku")), -3)
                End If

            Else
                '事業所等の所得金額
                dRowView("JigyoShotoku400Under") = 0
                '事業所等の所得金額
                dRowView("JigyoShotoku800Under") = 0
                '所得金額合計
                dRowView("JigyoShotoku") = 0

                ' For other codes, the lower brackets and the sum are 0 rather than DBNull. The
                ' top bracket and the other amounts are split by the base, or given whole when the
                ' base equals JigyoCount.
                If Bunkatsu(True, 1, ds, cache) = True Then
                    '事業所等の所得金額
                    dRowView("JigyoShotoku800Over") = Math.RoundDown(NullReplace.NDec(c10r("ShotokuKeigenFutekiyoGaku")), -3)

                    '付加価値額
                    dRowView("JigyoFukakachi") = Math.RoundDown(NullReplace.NDec(c10r("FukakachiGaku")), -3)
                    '資本金等の額
                    dRowView("JigyoShihonkin") = Math.RoundDown(NullReplace.NDec(c10r("Shihonkin")), -3)
                    '収入金額
                    dRowView("JigyoShunyu") = Math.RoundDown(NullReplace.NDec(c10r("Shunyukingaku")), -3)
                Else
                    '事業所等の所得金額
                    dRowView("JigyoShotoku800Over") = Math.RoundDown(ShotokuKeigenFutekiyouRate * cache, -3)

                    '付加価値額
                    dRowView("JigyoFukakachi") = Math.RoundDown(FukakachiGakuItiziBunbo * cache, -3)

                    '資本金等の額
                    dRowView("JigyoShihonkin") = Math.RoundDown(Shihonkin1000000RoundIchizo * cache, -3)

                    '収入金額
                    dRowView("JigyoShunyu") = Math.RoundDown(ShunyukingakuItiziBunbo * cache, -3)
                End If


            End If

            If (NullReplace.NBool(c10Or.Item("DenkiKyokyuGyoKbn")) = True) Then
                '県民税標準税額計算
                If (NullReplace.NStr(dRowView("TodofukenCode")) = "13") Then
                    '都道府県コード13は県民税の標準税額が一律になる特例
                    dRowView("DofukenBunkatsuStandard") = seiriCache
                ElseIf (NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TodofukenBunkatukbn")) = "4") AndAlso (numCache <> 0) Then
                    dRowView("DofukenBunkatsuStandard") = Math.RoundDown(NullReplace.NDec(c10r("SashihikiTotal")), -3)
                ElseIf Bunkatsu(True, 3, ds, numCache) = True Then
                    dRowView("DofukenBunkatsuStandard") = Math.RoundDown(NullReplace.NDec(c10r("SashihikiTotal")), -3)
                Else
                    dRowView("DofukenBunkatsuStandard") = Math.RoundDown(ShunyuKazeiRate * numCache, -3)
                End If
            Else
                dRowView("DofukenBunkatsuStandard") = 0
            End If

            dRowView.EndEdit()
        Next

        '列クリア
        ds = columnClear(UserContext, ds, 1)


        '------------------------
        'ここから単数記入
        '--------------------------
        gyosyodataview.RowFilter = "JimushoID = '" & UserContext.JimushoID & "'AND NaibuID = " & UserContext.Komonsaki.NaibuID & " AND JigyoYoshikiKbn = '1'AND MeisaiKbn = '1'"
        ' In the row-1 sum loop, the lower-bracket and income-sum totals are set to 0 on every
        ' pass. Head counts are added without checking the flag, unlike hiSeizoCalc_3go.
        gyosyodataview.Sort = "MeisaiID"
        For Each dRowview As DataRowView In gyosyodataview
            '事業割合
            c10r("JigyoBunkatsuKijunTotalUp") = NullReplace.NDec(c10r("JigyoBunkatsuKijunTotalUp")) + NullReplace.NDec(dRowview("JigyoBunkatsuKijun"))

            '所得金額（400万以下の金額）
            c10r("JigyoShotoku400UnderTotal") = 0
            '所得金額（800万以下の金額）
            c10r("JigyoShotoku800UnderTotal") = 0
            '所得金額（800万超の金額）
            c10r("JigyoShotoku800OverTotal") = NullReplace.NDec(c10r("JigyoShotoku800OverTotal")) + NullReplace.NDec(dRowview("JigyoShotoku800Over"))
            '所得金額合計
            c10r("JigyoShotokuTotal") = 0
            '付加価値額
            c10r("JigyoFukakachiTotal") = NullReplace.NDec(c10r("JigyoFukakachiTotal")) + NullReplace.NDec(dRowview("JigyoFukakachi"))
            '資本金額
            c10r("JigyoShihonkinTotal") = NullReplace.NDec(c10r("JigyoShihonkinTotal")) + NullReplace.NDec(dRowview("JigyoShihonkin"))
            '収入額
            c10r("JigyoShunyuTotal") = NullReplace.NDec(c10r("JigyoShunyuTotal")) + NullReplace.NDec(dRowview("JigyoShunyu"))

            '地方に係る分割基準
            c10r("DofukenBunkatsuKijunNinTotal") = NullReplace.NDec(c10r("DofukenBunkatsuKijunNinTotal")) + NullReplace.NDec(dRowview("DofukenBunkatsuKijunNin"))
            '県民税の標準税額
            c10r("DofukenBunkatsuStandardTotal") = NullReplace.NDec(c10r("DofukenBunkatsuStandardTotal")) + NullReplace.NDec(dRowview("DofukenBunkatsuStandard"))

        Next


        Return ds
    End Function

    ''' <summary>
    ''' 所得割計算なしだった場合の項目クリア
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CalcClear(ByVal UserContext As UserContextData, _
                              ByVal ds As DataSet, _
                              ByVal gyouBan As Integer) As DataSet

        ' Sets to DBNull all sheet-level inputs and total columns of M_HtsC10 row gyouBan. It does
        ' the same for every amount column of the detail rows whose JigyoYoshikiKbn matches
        ' gyouBan, in both detail tables, so no figures from an earlier run remain. The base and
        ' head-count inputs of those rows, such as JigyoBunkatsuKijunUp and
        ' DofukenBunkatsuKijunNin, are left as they are.
        Dim c10r As DataRow = ds.Tables("M_HtsC10").Rows(gyouBan)

        c10r("Shotoku400UnderGaku") = System.DBNull.Value
        c10r("Shotoku800UnderGaku") = System.DBNull.Value
        c10r("Shotoku800OverGaku") = System.DBNull.Value
        c10r("ShotokuTotal") = System.DBNull.Value
        c10r("ShotokuKeigenFutekiyoGaku") = System.DBNull.Value
        '所得金額
        c10r("SeisanShotokuGaku") = System.DBNull.Value
        '付加価値額
        c10r("FukakachiGaku") = System.DBNull.Value
        '資本金額
        c10r("Shihonkin") = System.DBNull.Value
        '収入額
        c10r("Shunyukingaku") = System.DBNull.Value
        '(10)の法人税法の規定による所得の金額の計算上控除を受けられた(13)の計算をしない事業年度分の個別帰属の(10)の所得
        c10r("SashihikiTotal") = System.DBNull.Value

        '事業割合 合計
        c10r("JigyoBunkatsuKijunTotalUp") = System.DBNull.Value
        '事業割合 合計
        c10r("JigyoBunkatsuKijunTotalDown") = System.DBNull.Value
        '所得金額（400万以下の金額）
        c10r("JigyoShotoku400UnderTotalUp") = System.DBNull.Value
        '所得金額（400万以下の金額）
        c10r("JigyoShotoku400UnderTotalDown") = System.DBNull.Value
        '所得金額（400万以下の金額）
        c10r("JigyoShotoku400UnderTotal") = System.DBNull.Value
        '所得金額（800万以下の金額）
        c10r("JigyoShotoku800UnderTotalUp") = System.DBNull.Value
        '所得金額（800万以下の金額）
        c10r("JigyoShotoku800UnderTotalDown") = System.DBNull.Value
        '所得金額（800万以下の金額）
        c10r("JigyoShotoku800UnderTotal") = System.DBNull.Value
        '所得金額（800万超の金額）
        c10r("JigyoShotoku800OverTotalUp") = System.DBNull.Value
        '所得金額（800万超の金額）
        c10r("JigyoShotoku800OverTotalDown") = System.DBNull.Value
        '所得金額（800万超の金額）
        c10r("JigyoShotoku800OverTotal") = System.DBNull.Value
        '所得金額合計
        c10r("JigyoShotokuTotalUp") = System.DBNull.Value
        '所得金額合計
        c10r("JigyoShotokuTotalDown") = System.DBNull.Value
        '所得金額合計
        c10r("JigyoShotokuTotal") = System.DBNull.Value
        '付加価値額
        c10r("JigyoFukakachiTotalUp") = System.DBNull.Value
        '付加価値額
        c10r("JigyoFukakachiTotalDown") = System.DBNull.Value
        '付加価値額
        c10r("JigyoFukakachiTotal") = System.DBNull.Value
        '資本金等の額
        c10r("JigyoShihonkinUp") = System.DBNull.Value
        '資本金等の額
        c10r("JigyoShihonkinDown") = System.DBNull.Value
        '資本金等の額
        c10r("JigyoShihonkinTotal") = System.DBNull.Value
        '収入金額
        c10r("JigyoShunyuTotalUp") = System.DBNull.Value
        '収入金額
        c10r("JigyoShunyuTotalDown") = System.DBNull.Value
        '収入金額
        c10r("JigyoShunyuTotal") = System.DBNull.Value

        '地方に係る分割基準
        c10r("DofukenBunkatsuKijunNinTotal") = System.DBNull.Value
        c10r("DofukenBunkatsuStandardTotal") = System.DBNull.Value


        Dim gyosyodataview As DataView

        ' The filter matches JigyoYoshikiKbn against gyouBan as text, the same pairing divide1000
        ' uses.
        gyosyodataview = New DataView(ds.Tables("M_HtsC10xHiSeizo"))
        gyosyodataview.RowFilter = "JimushoID = '" & UserContext.JimushoID & "' AND NaibuID = " & UserContext.Komonsaki.NaibuID & " AND JigyoYoshikiKbn = '" & gyouBan & "'"
        For Each dRowView As DataRowView In gyosyodataview


            '事業割合 合計
            dRowView("JigyoBunkatsuKijunTotal") = System.DBNull.Value
            '所得金額（400万以下の金額）
            dRowView("JigyoShotoku400UnderUp") = System.DBNull.Value
            '所得金額（400万以下の金額）
            dRowView("JigyoShotoku400UnderDown") = System.DBNull.Value
            '所得金額（400万以下）
            dRowView("JigyoShotoku400UnderTotal") = System.DBNull.Value
            '所得金額（800万以下の金額）
            dRowView("JigyoShotoku800UnderUp") = System.DBNull.Value
            '所得金額（800万以下の金額）
            dRowView("JigyoShotoku800UnderDown") = System.DBNull.Value
            '所得金額（800万以下）
            dRowView("JigyoShotoku800UnderTotal") = System.DBNull.Value
            '所得金額（800万超の金額）
            dRowView("JigyoShotoku800OverUp") = System.DBNull.Value
            '所得金額（800万超の金額）
            dRowView("JigyoShotoku800OverDown") = System.DBNull.Value
            '所得金額（800万超の金額）
            dRowView("JigyoShotoku800OverTotal") = System.DBNull.Value
            '所得金額合計
            dRowView("JigyoShotokuUp") = System.DBNull.Value
            '所得金額合計
            dRowView("JigyoShotokuDown") = System.DBNull.Value
            '所得金額合計
            dRowView("JigyoShotokuTotal") = System.DBNull.Value

            '付加価値額
            dRowView("JigyoFukakachiUp") = System.DBNull.Value
            '付加価値額
            dRowView("JigyoFukakachiDown") = System.DBNull.Value
            '付加価値額
            dRowView("JigyoFukakachiTotal") = System.DBNull.Value
            '資本金等の額
            dRowView("JigyoShihonkinUp") = System.DBNull.Value
            '資本金等の額
            dRowView("JigyoShihonkinDown") = System.DBNull.Value
            '資本金等の額
            dRowView("JigyoShihonkinTotal") = System.DBNull.Value
            '収入金額
            dRowView("JigyoShunyuUp") = System.DBNull.Value
            '収入金額
            dRowView("JigyoShunyuDown") = System.DBNull.Value
            '収入金額
            dRowView("JigyoShunyuTotal") = System.DBNull.Value
            '県民税の標準税額
            dRowView("DofukenBunkatsuStandard") = System.DBNull.Value
            ' Commits each cleared row before the next one is visited.
            dRowView.EndEdit()
        Next


        ' The single-base table is cleared in the same way. Both tables are cleared, whichever
        ' path would otherwise have run.
        gyosyodataview = New DataView(ds.Tables("M_HtsC10xSeizo"))
        gyosyodataview.RowFilter = "JimushoID = '" & UserContext.JimushoID & "' AND NaibuID = " & UserContext.Komonsaki.NaibuID & " AND JigyoYoshikiKbn = '" & gyouBan & "'"
        For Each dRowView As DataRowView In gyosyodataview
            '所得金額（400万以下の金額）
            dRowView("JigyoShotoku400Under") = System.DBNull.Value
            '所得金額（800万以下の金額）
            dRowView("JigyoShotoku800Under") = System.DBNull.Value
            '所得金額（800万超の金額）
            dRowView("JigyoShotoku800Over") = System.DBNull.Value
            '所得金額合計
            dRowView("JigyoShotoku") = System.DBNull.Value
            '付加価値額
            dRowView("JigyoFukakachi") = System.DBNull.Value
            '資本金等の額
            dRowView("JigyoShihonkin") = System.DBNull.Value
            '収入金額
            dRowView("JigyoShunyu") = System.DBNull.Value
            '県民税の標準税額
            dRowView("DofukenBunkatsuStandard") = System.DBNull.Value
            dRowView.EndEdit()
        Next

        Return ds
    End Function


End Class
End Namespace
