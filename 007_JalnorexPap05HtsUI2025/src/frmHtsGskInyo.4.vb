' Builds the printing data for schedule B16-02 from the aggregated building rows in Gsk16x2x19Data
' and writes it into the two tables held by ShinkokushoInputData. One pass over the source rows
' sorts them by MeisaiTypeKbn. Each "0" row becomes one detail row in M_HtsB16x02Meisai with a
' sequential MeisaiID, while a "1" row only makes sure the header table M_HtsB16x02 holds a row
' carrying the office and client IDs. Nullable source columns are copied only when they are set,
' but many ...Kbn flags on the detail row are switched on whether or not their value arrives. The
' detail table is emptied on every call; the header table is emptied only when there are source
' rows.
Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.ComponentUtility
Imports Jalnorex.Pap05.Framework.Common.Messages
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Library.Configuration
Imports Jalnorex.Pap05.Framework.UI.Extensibility
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.MultiRow
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Gsk.Data


Imports System.Text
Imports Common.Data
Imports Common.UI
Imports Infragistics.Win

Partial Public Class frmHtsGskInyo
    Inherits FormBase


#Region "プロパティ"



#End Region

#Region "private methodd"

    ''' <summary>
    ''' 建物集計印字 申告書B16-02
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GskData_B16x2Inyo()


        ' Next MeisaiID to hand out. It advances only for type "0" rows, so IDs run 0, 1, 2… in
        ' source order with no gaps, even when other rows sit between them. Example: source types
        ' 0, 1, 0 give detail rows with MeisaiID 0 and 1.
        Dim intmeisaiID As Integer = 0

        'クリア
        ShinkokushoInputData.HtsB16x02MeisaiData.M_HtsB16x02Meisai.Clear()
        ' Runs after the detail clear but before the header clear. With no source rows, the detail
        ' table is left empty and the header table keeps whatever rows it already had.
        If Me.Gsk16x2x19Data.C_Gsk16x2x19.Count = 0 Then Exit Sub
        ' Emptying the header here means the first type "1" row below always creates a fresh
        ' header row instead of reusing one left from an earlier call.
        ShinkokushoInputData.HtsB16x02Data.M_HtsB16x02.Clear()
        Dim i As Integer

        ' Shared across iterations: rowB is reassigned on each type "1" row and rowM on each type
        ' "0" row. Both are only references to rows that belong to the typed tables.
        Dim rowB As HtsB16x02Data.M_HtsB16x02Row
        Dim rowM As HtsB16x02MeisaiData.M_HtsB16x02MeisaiRow

        ' The index walk keeps source order, which fixes both the MeisaiID values and the order in
        ' which detail rows are added.
        For i = 0 To (Me.Gsk16x2x19Data.C_Gsk16x2x19.Count - 1)
            ' Rows whose MeisaiTypeKbn is null are skipped entirely, before any Equals call could
            ' touch the missing value.
            If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsMeisaiTypeKbnNull() = False Then
                ' Only codes "0" and "1" are handled. Any other code falls through without
                ' producing output or using up a MeisaiID.
                If (Me.Gsk16x2x19Data.C_Gsk16x2x19(i).MeisaiTypeKbn.Equals("0") OrElse (Me.Gsk16x2x19Data.C_Gsk16x2x19(i).MeisaiTypeKbn.Equals("1"))) Then
                    If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).MeisaiTypeKbn.Equals("0") Then
                        ' NewM_HtsB16x02MeisaiRow only creates a detached row with the table's
                        ' schema. The row joins the table after every column below has been set,
                        ' so an exception in between leaves no half-filled row in the table.
                        rowM = ShinkokushoInputData.HtsB16x02MeisaiData.M_HtsB16x02Meisai.NewM_HtsB16x02MeisaiRow
                        ' Office and client IDs come from the current UserContext, not from the
                        ' source row, so every detail row of one call carries the same pair.
                        rowM.JimushoID = UserContext.JimushoID
                        rowM.NaibuID = UserContext.Komonsaki.NaibuID
                        rowM.MeisaiID = intmeisaiID
                        intmeisaiID = intmeisaiID + 1


                        'モード 建物の集計
                        rowM.InputMethodKbn = CType(Me.Gsk16x2x19Data.C_Gsk16x2x19(i).InputMethodKbn, Boolean)
                        '種類構造

                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsKozoNameNull = False Then
                            ' Null-guarded copies like this one leave the target column at the new
                            ' row's initial value when the source is null, rather than writing an
                            ' empty string or zero.
                            rowM.ShisanKouzou = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).KozoName
                        End If

                        '細目
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsSaimokuNameNull = False Then
                            ' Length is measured in Shift_JIS bytes, where a full-width character
                            ' counts two. A name of 8 full-width characters (16 bytes) is copied
                            ' unchanged. One of 9 full-width characters (18 bytes) reaches the 17
                            ' limit and goes through MidB with start 1 and length 16.
                            If (System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount((Me.Gsk16x2x19Data.C_Gsk16x2x19(i).SaimokuName)) >= 17) Then
                                rowM.ShisanSaimoku = Jalnorex.Pap05.Framework.Library.Strings.MidB(Me.Gsk16x2x19Data.C_Gsk16x2x19(i).SaimokuName, 1, 16)
                            Else
                                rowM.ShisanSaimoku = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).SaimokuName
                            End If
                        End If
                        '取得月
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsHtsShisanShutokuDateNull = False Then
                            rowM.ShutokuDate = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).HtsShisanShutokuDate
                        End If
                        '供用
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsHtsJigyoKyoyoDateNull = False Then
                            rowM.JyogyoDate = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).HtsJigyoKyoyoDate
                        End If

                        '償却期間の年数
                        rowM.TokiShokyakuTsukiKbn = True
                        ' TokiShokyakuTsukiKbn was set to True just above, before this null check,
                        ' so the flag is on even when the month count stays unset. The same
                        ' pattern of an unconditional flag followed by a guarded copy repeats for
                        ' the other Kbn columns further down.
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsTokiShokyakuTsukisuCalcNull = False Then
                            rowM.TokiShokyakuTsuki = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).TokiShokyakuTsukisuCalc
                        End If

                        '耐用年数
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsTaiyoNensuNull = False Then
                            rowM.TaiyoNensu = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).TaiyoNensu
                        End If


                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsKishuBokaGakuNull = False Then
                            ' Target names here do not match source names (KisoKimatsuKiso takes
                            ' KishuBokaGaku), so trace a printed value by following these
                            ' assignments rather than by looking for a shared name.
                            rowM.KisoKimatsuKiso = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).KishuBokaGaku
                        End If
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsKimatsuChoboKagakuTsumitateNull = False Then
                            rowM.KisoKimatsuTsumitate = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).KimatsuChoboKagakuTsumitate
                        End If
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsAsshukuTsumitateTorikuzushiGakuNull = False Then
                            rowM.KisoTsumitateTorikuzushi = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).AsshukuTsumitateTorikuzushiGaku
                        End If

                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsTokiSonkinSannyuGakuNull = False Then
                            rowM.KisoSonkinKeijo = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).TokiSonkinSannyuGaku
                        End If
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsKurikoshiChokaGakuNull = False Then
                            rowM.KisoZenkiKurikoshi = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).KurikoshiChokaGaku
                        End If
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsZenkiKurikoshiSpecialFusokuGakuUchiNull = False Then
                            rowM.KisoZenkiKurikoshiSpecialUchi = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).ZenkiKurikoshiSpecialFusokuGakuUchi
                        End If
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsZenkiKurikoshiSpecialFusokuGakuNull = False Then
                            rowM.KisoZenkiKurikoshiSpecial = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).ZenkiKurikoshiSpecialFusokuGaku
                        End If

                        rowM.KyuSashihikiShutokuKbn = True
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsSashihikiShutokuGakuNull = False Then
                            rowM.KyuSashihikiShutoku = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).SashihikiShutokuGaku
                        End If
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsKyuShokyakuRateNull = False Then
                            ' The Kyu… rates fill their own columns, separate from the
                            ' ShokyakuRitsu, KaiteiShokyakuRitsu and ZokaRitsu columns below. Both
                            ' sets are copied whenever present, and no choice between them is made
                            ' here.
                            rowM.KyuShokyakuRitsu = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).KyuShokyakuRate
                        End If
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsKyuFutsuShokyakuZokaRateNull = False Then
                            rowM.KyuZokaRitsu = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).KyuFutsuShokyakuZokaRate
                        End If
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsShokyakuRitsuUchiNull = False Then
                            rowM.ShokyakuRitsuKakko = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).ShokyakuRitsuUchi
                        End If

                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsShokyakuRitsuNull = False Then
                            rowM.ShokyakuRitsu = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).ShokyakuRitsu
                        End If

                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsShokyakuHoshoRitsuNull = False Then
                            ' HoshoRitsu takes the rate. The similarly named ShokyakuHoshoRitsu
                            ' column further down is filled from the amount ShokyakuHoshoGaku, so
                            ' keep the two apart when editing either mapping.
                            rowM.HoshoRitsu = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).ShokyakuHoshoRitsu
                        End If

                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IskaiteiShokyakuRateNull = False Then
                            rowM.KaiteiShokyakuRitsu = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).kaiteiShokyakuRate
                        End If
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsFutsuShokyakuZokaRateNull = False Then
                            rowM.ZokaRitsu = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).FutsuShokyakuZokaRate
                        End If

                        '４１、特別の割増しの償却率(摘要（上）)
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsSpecialWarimashiShokyakuritsuBunshiNull = False _
                           AndAlso Me.Gsk16x2x19Data.C_Gsk16x2x19(i).SpecialWarimashiShokyakuritsuBumbo <> Decimal.Zero Then
                            ' Turns the numerator/denominator pair into a whole percentage: the
                            ' quotient is multiplied by 100, passed to Math.RoundDown with 0
                            ' digits and converted to Int32. Example: 1 and 4 give 0.25 × 100 =
                            ' 25. The zero check on the denominator above keeps the division from
                            ' ever running with a zero divisor.
                            rowM.TekiyoJoKoShokyakuRitsu = CType(Math.RoundDown(CDec(Me.Gsk16x2x19Data.C_Gsk16x2x19(i).SpecialWarimashiShokyakuritsuBunshi / Me.Gsk16x2x19Data.C_Gsk16x2x19(i).SpecialWarimashiShokyakuritsuBumbo * 100), 0), Int32)
                        End If
                        'end
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsYokukiKurikoshiDateNull = False Then
                            ' CDec converts the source value for this amount column. A value CDec
                            ' cannot convert raises an exception that ends the method; the current
                            ' row is never added, and rows added earlier stay in place.
                            rowM.FusokuYokukiKurikoshiZenkiGaku = CDec(Me.Gsk16x2x19Data.C_Gsk16x2x19(i).YokukiKurikoshiDate)
                        End If
                        rowM.FusokuYokukiKurikoshiTokiGakuKbn = True
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsYokukiKurikoshiTokiFusokuNull = False Then
                            rowM.FusokuYokukiKurikoshiTokiGaku = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).YokukiKurikoshiTokiFusoku
                        End If

                        ' The rounding code is fixed at "0" for every detail row; no source column
                        ' influences it.
                        rowM.TokiSanshutsuGakuRoundKbn = "0"
                        'end

                        '------------------------------
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsShisanShuruiNameNull = False Then
                            ' Same 16-byte Shift_JIS limit as the SaimokuName near the top of this
                            ' branch: 17 bytes or more go through MidB(…, 1, 16), shorter names
                            ' are copied as they are.
                            If (System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount((Me.Gsk16x2x19Data.C_Gsk16x2x19(i).ShisanShuruiName)) >= 17) Then
                                rowM.ShisanShurui = Jalnorex.Pap05.Framework.Library.Strings.MidB(Me.Gsk16x2x19Data.C_Gsk16x2x19(i).ShisanShuruiName, 1, 16)

                            Else
                                rowM.ShisanShurui = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).ShisanShuruiName

                            End If
                        End If
                        '種類取得費

                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsShisanShutokuGakuNull = False Then
                            rowM.ShutokuGaku = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).ShisanShutokuGaku
                        End If

                        '(2)
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsAsshukuKishuTsumitateGakuNull = False Then
                            rowM.AsshukuTsumitateGaku = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).AsshukuKishuTsumitateGaku
                        End If
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsAsshukuKaiteiShutokuGakuNull = False Then
                            ' SashihikiShutokuGaku is filled from AsshukuKaiteiShutokuGaku, and
                            ' just below, SashihikiShutokuGakuUchi is filled from
                            ' ShoninRuikeiShokyakugaku. The target name alone does not tell which
                            ' source feeds it.
                            rowM.SashihikiShutokuGaku = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).AsshukuKaiteiShutokuGaku
                        End If

                        '(3)
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsShoninRuikeiShokyakugakuNull = False Then
                            rowM.SashihikiShutokuGakuUchi = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).ShoninRuikeiShokyakugaku
                        End If
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsSashihikiChoboKagakuNull = False Then
                            rowM.KisoSashihikiKiso = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).SashihikiChoboKagaku
                        End If

                        rowM.KisoTotalKbn = True
                        ' KisoTotalKbn is switched on unconditionally, while KisoSashihikiKiso
                        ' just above has no flag of its own.
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsChobokagakuTotalNull = False Then
                            rowM.KisoTotal = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).ChobokagakuTotal
                        End If

                        '基礎償却額
                        rowM.KisoShokyakuGakuKisoKbn = True
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsShokyakuKisoNull = False Then
                            rowM.KisoShokyakuGakuKiso = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).ShokyakuKiso
                        End If

                        rowM.KyuSanshutsuGaku1Kbn = True
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsKyuFutsuShokyakuSanshutsuGakuNull = False Then
                            ' The Kyu… computed amounts fill four flagged columns in sequence:
                            ' KyuSanshutsuGaku1, KyuZokaGaku, KyuNormalShokyakuLimit and
                            ' KyuSanshutsuGaku2, the last taken from the Kinto source column.
                            rowM.KyuSanshutsuGaku1 = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).KyuFutsuShokyakuSanshutsuGaku
                        End If

                        rowM.KyuZokaGakuKbn = True
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsKyuFutsuShokyakuZokaGakuNull = False Then
                            rowM.KyuZokaGaku = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).KyuFutsuShokyakuZokaGaku
                        End If

                        rowM.KyuNormalShokyakuLimitKbn = True
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsKyuFutsuShokyakuGakuNull = False Then
                            rowM.KyuNormalShokyakuLimit = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).KyuFutsuShokyakuGaku
                        End If
                        rowM.KyuSanshutsuGaku2Kbn = True
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsKyuFutsuShokyakuGakuKintoNull = False Then
                            rowM.KyuSanshutsuGaku2 = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).KyuFutsuShokyakuGakuKinto
                        End If

                        rowM.ChoseimaeShokyakuGakuKakkoKbn = True
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsChoseimaeShokyakuGakuUchiNull = False Then
                            rowM.ChoseimaeShokyakuGakuKakko = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).ChoseimaeShokyakuGakuUchi
                        End If
                        rowM.ChoseimaeShokyakuGakuKbn = True
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsChoseimaeShokyakuGakuNull = False Then
                            rowM.ChoseimaeShokyakuGaku = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).ChoseimaeShokyakuGaku
                        End If

                        rowM.ShokyakuHoshoRitsuKbn = True
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsShokyakuHoshoGakuNull = False Then
                            ' This column receives the amount ShokyakuHoshoGaku, not a rate; the
                            ' rate went to HoshoRitsu earlier.
                            rowM.ShokyakuHoshoRitsu = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).ShokyakuHoshoGaku
                        End If

                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsKaiteiShutokuGakuNull = False Then
                            ' KaiteiShutokuGaku is copied without a Kbn flag, unlike the Kaitei
                            ' and normal-limit amount columns that follow it.
                            rowM.KaiteiShutokuGaku = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).KaiteiShutokuGaku
                        End If

                        rowM.KaiteiShokyakuGakuKbn = True
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsKaiteiShokyakuGakuNull = False Then
                            rowM.KaiteiShokyakuGaku = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).KaiteiShokyakuGaku
                        End If
                        rowM.ZokaGakuKbn = True
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsFutsuShokyakuZokaGakuNull = False Then
                            rowM.ZokaGaku = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).FutsuShokyakuZokaGaku
                        End If
                        rowM.NormalShokyakuLimitKbn = True
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsFutsuShokyakuGakuNull = False Then
                            rowM.NormalShokyakuLimit = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).FutsuShokyakuGaku
                        End If

                        rowM.TokiNormalShokyakuLimitKbn = True
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsTokiFutsuShokyakuGakuNull = False Then
                            rowM.TokiNormalShokyakuLimit = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).TokiFutsuShokyakuGaku
                        End If

                        '------------------------------

                        '区分番号 20120424
                        '全ての種類の「区分番号」を印字する。
                        If KubunNumberInyo = True Then '従来は詳細
                            ' Section numbers are copied only when the form-level KubunNumberInyo
                            ' switch is True. Otherwise both columns keep their initial values on
                            ' every detail row of this call, whatever the source holds.
                            If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsKubunNumberNull = False Then
                                rowM.KubunNumber = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).KubunNumber
                            End If
                            If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsKubunNumberSubNull = False Then
                                rowM.KubunNumberSub = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).KubunNumberSub
                            End If
                        End If

                        '特別の割増しの償却率（摘要）上
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsSpecialWarimashiShokyakuJoNull = False Then
                            ' The upper summary text is split over TekiyoJo and TekiyoJo2, while
                            ' only TekiyoKo below holds the lower one. The percentage computed
                            ' earlier from the numerator and denominator is kept separately in
                            ' TekiyoJoKoShokyakuRitsu.
                            rowM.TekiyoJo = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).SpecialWarimashiShokyakuJo
                        End If
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsSpecialWarimashiShokyakuJo2Null = False Then
                            rowM.TekiyoJo2 = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).SpecialWarimashiShokyakuJo2
                        End If

                        '特別の割増しの償却率（摘要）下
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsSpecialWarimashiShokyakuKoNull = False Then
                            rowM.TekiyoKo = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).SpecialWarimashiShokyakuKo
                        End If


                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsSpecialShokyakuGendoGakuTotalSotoNull = False Then
                            ' The outer (Soto) and plain totals of the special limit go to
                            ' separate columns, as do the Uchi and full prior-period shortfall
                            ' figures just below. None of these carry a Kbn flag.
                            rowM.SpecialShokyakuLimitSoto = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).SpecialShokyakuGendoGakuTotalSoto
                        End If
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsSpecialShokyakuGendoGakuTotalNull = False Then
                            rowM.SpecialShokyakuLimit = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).SpecialShokyakuGendoGakuTotal
                        End If

                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsZenkiShokyakuFusokuGakuUchiNull = False Then
                            rowM.ZenkiFusokuGakuUchi = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).ZenkiShokyakuFusokuGakuUchi
                        End If
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsZenkiShokyakuFusokuGakuNull = False Then
                            rowM.ZenkiFusokuGaku = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).ZenkiShokyakuFusokuGaku
                        End If
                        rowM.TokiAllShokyakuLimitTotalKbn = True
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsTotalNull = False Then
                            rowM.TokiAllShokyakuLimitTotal = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).Total
                        End If

                        rowM.TokiShokyakuGakuKbn = True
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsTokiShokyakuGakuNull = False Then
                            rowM.TokiShokyakuGaku = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).TokiShokyakuGaku
                        End If
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsSaShihikiShokyakuFusokuGakuNull = False Then
                            ' Shortfall and excess go to separate columns and are each copied when
                            ' present, so a source row holding both gets both printed.
                            rowM.SashihikiShokyakuGakuFusoku = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).SaShihikiShokyakuFusokuGaku
                        End If

                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsSaShihikiShokyakuChokaGakuNull = False Then
                            rowM.SashihikiShokyakuGakuChoka = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).SaShihikiShokyakuChokaGaku
                        End If

                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsZenkiKurikosiGakuSotoNull = False Then
                            rowM.ChokaZenkiKurikoshiGakuSoto = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).ZenkiKurikosiGakuSoto
                        End If
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsZenkiKurikosiGakuNull = False Then
                            rowM.ChokaZenkiKurikoshiGaku = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).ZenkiKurikosiGaku
                        End If

                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsShokyakuFusokuNull = False Then
                            rowM.ChokaTokiNinyoFusokuGaku = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).ShokyakuFusoku
                        End If

                        '当期償却額の計算
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsTsumitateTorikuzushiNull = False Then
                            rowM.ChokaTokiNinyoTsumitateGaku = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).TsumitateTorikuzushi
                        End If

                        '翌期繰越額の計算

                        '(イ)前期繰越額
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsSashihikiTotalYokukiNull = False Then
                            ' Despite the (イ) label, this value lands in a Choka… column, while
                            ' (ロ) to (ニ) go to Fusoku… columns. FusokuYokukiKurikoshiZenkiGaku and
                            ' FusokuYokukiKurikoshiTokiGaku, from the same carry-forward group,
                            ' were set earlier in this branch.
                            rowM.ChokaYokukiKurikoshiGaku = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).SashihikiTotalYokuki

                        End If

                        '(ロ)不足額
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsYokukiKafusokuGakuNull = False Then
                            rowM.FusokuYokukiKurikoshiFusokuGaku = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).YokukiKafusokuGaku
                        End If

                        '(ハ)当期分として認容された不足額(期中取捨金額が含まれている場合)
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsTokiKirisuteShokyakuFusokuGakuNull = False Then
                            rowM.FusokuTokiRoundGaku = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).TokiKirisuteShokyakuFusokuGaku
                        End If

                        '(ニ)翌期繰越額
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsSashihikiYokukiKurikoshiGakuNull = False Then
                            rowM.FusokuYokukiKurikoshiGaku = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).SashihikiYokukiKurikoshiGaku
                        End If

                        '合併時特別償却不足額
                        If Me.Gsk16x2x19Data.C_Gsk16x2x19(i).IsGappeiSpecialShokyakuFusokuNull = False Then
                            ' Last column set before the row is added to the detail table on the
                            ' next statement. A new column must be assigned above that point to
                            ' reach the table together with the row.
                            rowM.MergerSpecialShokyakuFusokuGaku = Me.Gsk16x2x19Data.C_Gsk16x2x19(i).GappeiSpecialShokyakuFusoku
                        End If

                        '別表出力行の明細をリストに追加
                        ShinkokushoInputData.HtsB16x02MeisaiData.M_HtsB16x02Meisai.AddM_HtsB16x02MeisaiRow(rowM)

                    ElseIf Me.Gsk16x2x19Data.C_Gsk16x2x19(i).MeisaiTypeKbn.Equals("1") Then


                        '建物のメインデータはいかは一行です

                        If ShinkokushoInputData.HtsB16x02Data.M_HtsB16x02.Count = 0 Then
                            ' The first type "1" row creates the header with only the office and
                            ' client IDs; no column is read from the source row.
                            rowB = ShinkokushoInputData.HtsB16x02Data.M_HtsB16x02.NewM_HtsB16x02Row
                            rowB.JimushoID = UserContext.JimushoID
                            rowB.NaibuID = UserContext.Komonsaki.NaibuID
                        Else
                            ' Later type "1" rows reuse row 0 and change nothing, so the header
                            ' table ends with at most one row, however many type "1" rows exist.
                            rowB = ShinkokushoInputData.HtsB16x02Data.M_HtsB16x02(0)

                        End If

                        ' Count is still 0 only when the row was just created above. A reused row
                        ' already belongs to the table, and adding it a second time would raise an
                        ' exception.
                        If ShinkokushoInputData.HtsB16x02Data.M_HtsB16x02.Count = 0 Then
                            ShinkokushoInputData.HtsB16x02Data.M_HtsB16x02.AddM_HtsB16x02Row(rowB)

                        End If

                    End If
                End If
            End If
        Next
        ' Clearing the locals drops only these references; the rows themselves stay in their
        ' tables.
        rowB = Nothing
        rowM = Nothing
    End Sub

#End Region

End Class
