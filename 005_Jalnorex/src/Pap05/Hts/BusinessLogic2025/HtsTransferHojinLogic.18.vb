' Prepares the form tables in a HtsTransferHojinLogicResultData for transfer by clearing their
' computed amounts to null and resetting their print flags, one private routine per table.
' Single-row tables are guarded for emptiness and only row 0 is edited; detail tables are walked
' row by row with For Each, so an empty detail table is simply a no-op. Several routines also copy
' a value from one column into another before clearing the source, so within each routine the copy
' must stay ahead of the Set...Null call that empties its source. ClearHtsB15 additionally reads
' the class-level NewKomon.FromJigyoNendo to choose a fixed deduction limit.
Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.Data2025.HtsB11x02Data
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.DataAccess.Installer

Namespace Pap05.Hts.BusinessLogic2025
Partial Public Class HtsTransferHojinLogic

#Region "印刷制御区分の編集"

    ''' <summary>
    ''' 印刷制御区分のセット
    ''' </summary>
    ''' <param name="transdata"></param>
    Private Sub ClearHtsB11x02(ByVal transdata As HtsTransferHojinLogicResultData)

        Dim row As M_HtsB11x02Row

        ' Without this guard, indexing row 0 of an empty table would fail, so an empty table
        ' leaves the data untouched instead.
        If transdata.HtsB11x02Data.M_HtsB11x02.Count = 0 Then
            Return
        End If


        ' Only the first row is edited; any further rows in M_HtsB11x02 keep their values.
        row = transdata.HtsB11x02Data.M_HtsB11x02(0)

        ' The calculation basis code is a string column, so it is reset to the text "0" rather
        ' than nulled.
        row.KuriireLimitCalcKijunKbn = "0"
        ' The amounts, ratios and totals below are all set to DB null rather than zero.
        row.SetHempinUriageDakaNull()
        row.SetHempinBaibaiTotalNull()
        row.SetHempinRitsuNull()
        row.SetBaibaiUriageDakaNull()
        row.SetBaibaiUriageGenkaNull()
        row.SetBaibaiSashihikiRiekiNull()
        row.SetBaibaiRiekiRitsuNull()
        row.SetTokiKuriireGakuNull()
        row.SetKuriireLimitKijunLimitGakuBunshiNull()
        row.SetKuriireLimitUrikakeKijunTotalNull()
        row.SetKuriireLimitUrikakeKijunLimitGakuNull()
        row.SetKuriireLimitUriageKijunTotalNull()
        row.SetKuriireLimitUriageKijunLimitGakuNull()
        row.SetKuriireLimitChokaGakuNull()

    End Sub

    ''' <summary>
    ''' 印刷制御区分のセット
    ''' </summary>
    ''' <param name="transdata"></param>
    Private Sub ClearHtsB14x02Meisai(ByVal transdata As HtsTransferHojinLogicResultData)

        ' Every detail row loses only these two columns; the other columns of each row are kept.
        For Each row As HtsB14x02MeisaiData.M_HtsB14x02MeisaiRow In transdata.HtsB14x02MeisaiData.M_HtsB14x02Meisai
            row.SetShiteiKifuOrShishutsuDateNull()
            row.SetKifuGakuNull()
        Next row

    End Sub
    ''' <summary>
    ''' 印刷制御区分のセット
    ''' </summary>
    ''' <param name="transdata"></param>
    Private Sub ClearHtsB14x02(ByVal transdata As HtsTransferHojinLogicResultData)


        Dim row As HtsB14x02Data.M_HtsB14x02Row

        ' Same empty-table guard as the other single-row routines: no row 0 means nothing to
        ' reset.
        If transdata.HtsB14x02Data.M_HtsB14x02.Count = 0 Then
            Return
        End If

        row = transdata.HtsB14x02Data.M_HtsB14x02(0)

        ' The Other... amounts are nulled first, then the Koeki... amounts further down, with each
        ' related ...Kbn flag forced to False alongside them.
        row.SetOtherShiteiKifuGaku1Null()
        row.SetOtherTokuteiHojinKifuGakuNull()
        row.SetOtherOtherKifuGakuNull()
        row.SetOtherKifuGakuSubTotalNull()
        row.SetOtherRenketsuHojinKifuGakuNull()
        row.SetOtherKifuGakuTotalNull()
        row.SetOtherShotokuKariTotalNull()
        ' Flags are plain Boolean columns, so they are reset to False instead of being nulled.
        row.OtherShotokuKariTotalKbn = False
        row.OtherShishutsumaeShotokuPercentGakuBunshiKbn = False
        row.SetOtherShishutsumaeShotokuGakuNull()
        row.SetOtherShishutsumaeShotokuPercentGakuNull()
        row.SetOtherShihonTukiAmbunGakuNull()
        row.SetOtherShihonTukiAmbunGakuSubNull()
        row.SetOtherSonkinSannyuLimitGakuNull()
        row.OtherSonkinSannyuLimitGakuBumboKbn = False
        row.SetOtherShishutsumaeShotokuGakuSubNull()
        row.OtherShishutsumaeShotokuGakuSubBunshiKbn = False
        row.SetOtherShihonTsukiAmbunGakuSub1Null()
        row.OtherShihonTsukiAmbunGakuSub1BunshiKbn = False
        row.SetOtherSpecialSonkinSannyuGakuNull()
        row.SetOtherSonkinSannyuGakuNull()
        row.OtherSonkinSannyuGakuKbn = False
        row.OtherSonkinSannyuGakuDelLineKbn1 = False
        row.OtherSonkinSannyuGakuDelLineKbn2 = False
        row.SetOtherShiteiKifuGaku2Null()
        row.SetOtherKokugaiKifuGakuNull()
        row.SetOtherKokugaiIgaiKifuGakuNull()
        row.SetOtherSonkinFusannyuGakuNull()
        row.OtherSonkinFusannyuGakuKbn = False
        row.OtherSonkinFusannyuGakuKbn = False
        row.SetOtherSonkinFusannyuKokugaiKifuGakuNull()
        row.SetOtherSonkinFusannyuRenketsuHojinKifuGakuNull()
        row.SetOtherSonkinFusannyuSashihikiTotalNull()
        row.SetKoekiRishiKuriireGakuNull()
        row.SetKoekiMinashiKifuGakuNull()
        row.SetKoekiOtherKifuGakuNull()
        row.SetKoekiKifuGakuTotalNull()
        row.SetKoekiShotokuKariTotalNull()
        row.KoekiShotokuKariTotalKbn = False
        row.SetKoekiShishutsumaeShotokuGakuNull()
        row.KoekiPrintDelLineKbnLeft = False
        row.KoekiPrintDelLineKbnRight = False
        row.KoekiShishutsumaeShotokuPercentKbn = False
        row.SetKoekiShishutsumaeShotokuPercentGakuNull()
        row.KoekiShishutsumaeShotokuPercentGakuKbn = False
        row.SetKoekiSpecialGendoGakuNull()
        row.SetKoekiYushiGakuNull()
        row.SetKoekiSonkinSannyuLimitGakuNull()
        row.KoekiSonkinSannyuLimitGakuKbn = False
        row.SetKoekiShiteiKifuGaku2Null()
        row.SetKoekiKokugaiKifuGakuNull()
        row.SetKoekiKokugaiIgaiKifuGakuNull()
        row.SetKoekiSonkinFusannyuGakuNull()
        row.SetKoekiSonkinFusannyuKokugaiKifuGakuNull()
        row.SetKoekiSonkinFusannyuSashihikiTotalNull()

    End Sub

    ''' <summary>
    ''' 印刷制御区分のセット
    ''' </summary>
    ''' <param name="transdata"></param>
    Private Sub ClearHtsB14x06Meisai(ByVal transdata As HtsTransferHojinLogicResultData)

        ' Each detail row is rolled the same way: the Yokuki amount becomes the Kishu amount, and
        ' the Toki amount and its flag are cleared.
        For Each row As HtsB14x06MeisaiData.M_HtsB14x06MeisaiRow In transdata.HtsB14x06MeisaiData.M_HtsB14x06Meisai
            ' Copies through the N-prefixed accessors. The source column itself is not cleared in
            ' this routine, so it keeps its value after the copy.
            row.NRiekiChoseiKishuEkikinFusannyuGaku = row.NRiekiChoseiYokukiEkikinSannyuGaku
            row.RiekiChoseiTokiEkikinSannyuGakuKbn = False
            row.SetRiekiChoseiTokiEkikinSannyuGakuNull()
            ' Same roll for the Sonshitsu side, reading NSonshitsuChoseiYokukiSonkinSannyuGaku
            ' before the Toki column below is nulled.
            row.NSonshitsuChoseiKishuSonkinFusannyuGaku = row.NSonshitsuChoseiYokukiSonkinSannyuGaku
            row.SonshitsuChoseiTokiSonkinSannyuGakuKbn = False
            row.SetSonshitsuChoseiTokiSonkinSannyuGakuNull()
        Next row

    End Sub
    ''' <summary>
    ''' B-14-9
    ''' </summary>
    ''' <param name="transdata"></param>
    Private Sub ClearHtsB14x09(ByVal transdata As HtsTransferHojinLogicResultData)

        Dim row As HtsB14x09Data.M_HtsB14x09Row

        ' Returns without changes when the table has no row 0.
        If transdata.HtsB14x09Data.M_HtsB14x09.Count = 0 Then
            Return
        End If

        row = transdata.HtsB14x09Data.M_HtsB14x09(0)


        ' The numbered groups (…1, …2, …3) are cleared in full; only the two copies further down
        ' carry values forward.
        row.SetShisanChoboKagaku1Null()
        row.SetFusaiChoboKagaku1Null()
        row.SetRiekiTsumitateGaku1Null()
        row.SetBokaShisanGaku1Null()
        row.SetShutokuZaisanZanGaku1Null()
        row.SetRuisekiEkikinSannyuGau1Null()
        row.SetRuisekiSonkinSannyuGau1Null()
        row.SetShisanChoboKagaku2Null()
        row.SetFusaiChoboKagaku2Null()
        row.SetRiekiTsumitateGaku2Null()
        row.SetBokaShisanGaku2Null()
        row.SetShutokuZaisanZanGaku2Null()
        row.SetShushiChokaGakuNull()
        row.SetJikaHyokasonGakuNull()
        row.SetJikaHyokaekiGakuNull()
        row.SetZaisanzangakuNull()
        row.SetBokaJunshisanGakuNull()
        row.SetToshoChoseiZaisanzangakuNull()
        row.SetRuisekiEkikinSanyuGau2Null()
        row.SetRuisekiSonkinSanyuGau2Null()
        ' Must stay ahead of SetKimatsuZaisanzangakuNull further down. Once the Kimatsu column is
        ' cleared, this copy could no longer take its value. The matching ToshoZaisanzangakuKbn is
        ' set True, not False.
        row.NToshoZaisanzangaku = row.NKimatsuZaisanzangaku
        row.ToshoZaisanzangakuKbn = True
        row.SetTokiShishutsuGakuNull()
        row.SetSonkiFusannyuGakuNull()
        row.SetTokiYoninGakuNull()
        row.SetTokiMokutekiShishutsuGakuNull()
        row.SetTokiJisshiJigyoShunyuGakuNull()
        row.SetEkikiFusannyuGakuNull()
        row.SetTokiKasanGakuNull()
        row.SetJisshiJigyoShunyuGakuNull()
        row.SetSashihikiNull()
        row.SetTokiSonkinFusannyuGakuNull()
        row.SetTokiEkikinFusannyuGakuNull()
        ' Clearing the Kimatsu column here is safe only because its value was already copied into
        ' NToshoZaisanzangaku above.
        row.SetKimatsuZaisanzangakuNull()
        row.SetShisanChoboKagaku3Null()
        row.SetFusaiChoboKagaku3Null()
        row.SetRiekiTsumitateGaku3Null()
        row.SetBokaShisanGaku3Null()
        row.SetMisaiCalcShutokuGakuNull()
        row.SetMisaiCalcBokaShisanGakuNull()
        row.SetMisaiCalcShutokuMisaiGakuNull()
        row.SetRuisekiEkikinSanyuGaku3Null()
        row.SetRuisekiSonkinSanyuGaku3Null()
        ' Carries the Kimatsu acquisition amount into the Shisan Misai column and sets its flag
        ' True. It has to stay above SetGyoyoMisaiCalcKimatsuShutokuGakuNull at the end of this
        ' routine.
        row.NGyoyoMisaiCalcShisanMisaiGaku = row.NGyoyoMisaiCalcKimatsuShutokuGaku
        row.GyoyoMisaiCalcShisanMisaiGakuKbn = True
        row.SetGyoyoMisaiCalcTokiShisanShutokuGakuNull()
        row.SetGyoyoMisaiCalcTokiEkikinSannyuGakuNull()
        row.GyoyoMisaiCalcTokiEkikinSannyuGakuKbn = False
        row.SetGyoyoMisaiCalcKimatsuShutokuGakuNull()

    End Sub

    ''' <summary>
    ''' 印刷制御区分のセット
    ''' </summary>
    ''' <param name="transdata"></param>
    Private Sub ClearHtsB15Meisai(ByVal transdata As HtsTransferHojinLogicResultData)

        ' Each expense detail row has its four amount columns nulled; the row itself and its other
        ' columns remain.
        For Each row As HtsB15MeisaiData.M_HtsB15MeisaiRow In transdata.HtsB15MeisaiData.M_HtsB15Meisai
            row.SetShishutsuGakuNull()
            row.SetKojoGakuNull()
            row.SetSashihikiGakuNull()
            row.SetKosaihiSettaiInshokuGakuNull()
        Next row

    End Sub

    ''' <summary>
    ''' 印刷制御区分のセット
    ''' </summary>
    ''' <param name="transdata"></param>
    Private Sub ClearHtsB15(ByVal transdata As HtsTransferHojinLogicResultData)

        Dim row As HtsB15Data.M_HtsB15Row

        ' Only row 0 of M_HtsB15 is edited, and an empty table returns immediately.
        If transdata.HtsB15Data.M_HtsB15.Count = 0 Then
            Return
        End If
        row = transdata.HtsB15Data.M_HtsB15(0)

        ' TeigakuKojoLimitGaku is nulled, but TeigakuKojoLimitFixGakuInput is then always given a
        ' value by the date test below.
        row.SetShishutsuKosaiGakuNull()
        row.SetShishutsuSettaiSonkinSannyuGakuNull()
        row.SetTeigakuKojoLimitGakuNull()

        '平成25年度税制改正対応
        '平成25年4月1日前に開始する事業年度は600万円、以降に開始する事業年度は800万円
        If NewKomon.FromJigyoNendo < DateValue("2013/04/01") Then
            ' Reached only when the year start is strictly earlier than 2013/04/01. A year
            ' starting exactly on 2013/04/01 fails the < test and takes the Else branch.
            row.TeigakuKojoLimitFixGakuInput = 600
        Else
            ' Any start date on or after 2013/04/01 lands here, including the boundary date
            ' itself.
            row.TeigakuKojoLimitFixGakuInput = 800
        End If

        ' The remaining limit, disallowed and per-category amounts and the three totals are nulled
        ' after the fixed limit has been set.
        row.SetSonkinSannyuLimitGakuNull()
        row.SetSonkinFusannyuGakuNull()
        row.SetKosaihiShishutsuGakuNull()
        row.SetKosaihiKojoGakuNull()
        row.SetKosaihiSashihikiGakuNull()
        row.SetKosaihiSettaiInshokuGakuNull()
        row.SetKojoTaishoGaiShishutsuGakuNull()
        row.SetKojoTaishoGaiKojoGakuNull()
        row.SetKojoTaishoGaiSashihikiGakuNull()
        row.SetKojoTaishoGaiSettaiInshokuGakuNull()
        row.SetShishutsuTotalNull()
        row.SetKojoTotalNull()
        row.SetSashihikiTotalNull()

    End Sub

    ''' <summary>
    ''' 印刷制御区分のセット
    ''' </summary>
    ''' <param name="transdata"></param>
    Private Sub ClearHtsB16x01Meisai(ByVal transdata As HtsTransferHojinLogicResultData)

        ' Each detail row is reset column by column. Its Yokuki carry-forward amounts are then
        ' moved into the Zenki columns.
        For Each row As HtsB16x01MeisaiData.M_HtsB16x01MeisaiRow In transdata.HtsB16x01MeisaiData.M_HtsB16x01Meisai
            row.SetChoboKimatsuChoboNull()
            row.SetChoboKimatsuTsumitateNull()
            row.SetChoboTsumitateTorikuzushiNull()
            row.SetChoboSashihikiChoboSotoNull()
            row.SetChoboSashihikiChoboNull()
            row.SetChoboSonkinKeijoNull()
            row.SetChoboZenkiKurikoshiSotoNull()
            row.SetChoboTotalNull()
            ' Each Kbn flag paired with an amount is forced to False, whether or not its amount
            ' was nulled on the same step.
            row.ChoboTotalKbn = False
            row.KyuShokyakukisogakuKbn = False
            row.SetKyuSanshutsuGaku1Null()
            row.KyuSanshutsuGaku1Kbn = False
            row.SetKyuZokaGakuNull()
            row.ZokaGakuKbn = False
            row.NormalShokyakuLimitKbn = False
            row.TokiNormalShokyakuLimitKbn = False
            row.KyuZokaGakuKbn = False
            row.SetKyuNormalShokyakuLimitNull()
            row.KyuNormalShokyakuLimitKbn = False
            row.SetKyuSanshutsuGaku2Null()
            row.KyuSanshutsuGaku2Kbn = False
            row.SetSanshutsuGakuNull()
            row.SanshutsuGakuKbn = False
            row.SetZokaGakuNull()
            row.TekiyoKbn = False
            row.SetTekiyoJoKoShokyakuRitsuNull()
            row.SetSpecialShokyakuLimitSotoNull()
            row.SetSpecialShokyakuLimitNull()
            row.SetZenkiFusokuGakuUchiNull()
            row.SetZenkiChoseiFusokuGakuNull()
            row.SetSashihikiShokyakuGakuFusokuNull()
            row.SetSashihikiShokyakuGakuChokaNull()
            row.SetChokaZenkiKurikoshiGakuSotoNull()
            row.SetChokaTokiNinyoFusokuGakuNull()
            row.SetChokaTokiNinyoTsumitateGakuNull()
            row.SetFusokuYokukiKurikoshiFusokuGakuNull()
            row.SetFusokuTokiRoundGakuNull()
            row.FusokuYokukiKurikoshiTokiGakuKbn = False
            row.SetMergerSpecialShokyakuFusokuGakuNull()
            row.TokiAllShokyakuLimitTotalKbn = False
            row.SetTokiShokyakuGakuNull()
            row.TokiShokyakuGakuKbn = False
            row.SetTokiShokyakuTsukiNull()
            row.TokiShokyakuTsukiKbn = False

            ' Both NChoboZenkiKurikoshi and NChokaZenkiKurikoshiGaku take the same
            ' NChokaYokukiKurikoshiGaku value. For example, a Choka Yokuki amount of 500 becomes
            ' 500 in both Zenki columns.
            row.NChoboZenkiKurikoshi = row.NChokaYokukiKurikoshiGaku
            row.NZenkiFusokuGaku = row.NFusokuYokukiKurikoshiGaku
            row.NChokaZenkiKurikoshiGaku = row.NChokaYokukiKurikoshiGaku

            ' These two Set...Null calls must follow the three copies above; moving them earlier
            ' would make the copies read cleared sources.
            row.SetChokaYokukiKurikoshiGakuNull()
            row.SetFusokuYokukiKurikoshiGakuNull()

            ' A nonzero bracketed rate replaces NShokyakuRitsu, and the bracketed column is then
            ' cleared. When ShokyakuRitsuKakko is 0, NShokyakuRitsu keeps its current value.
            If row.ShokyakuRitsuKakko <> 0 Then
                row.NShokyakuRitsu = row.NShokyakuRitsuKakko
                row.SetShokyakuRitsuKakkoNull()
            ElseIf row.ShokyakuRitsuKakko = 0 Then
            End If

            ' The Kubun number and Tekiyo columns are cleared last, independently of the rate
            ' handling above.
            row.ShokyakukisogakuKbn = False
            row.SetKubunNumberNull()
            row.SetKubunNumberSubNull()
            row.SetTekiyoJoNull()
            row.SetTekiyoJo2Null()
            row.SetTekiyoKoNull()

        Next row

    End Sub

    ''' <summary>
    ''' 印刷制御区分のセット
    ''' </summary>
    ''' <param name="transdata"></param>
    Private Sub ClearHtsB16x01(ByVal transdata As HtsTransferHojinLogicResultData)

        Dim row As HtsB16x01Data.M_HtsB16x01Row

        ' Single-row version of the depreciation table: row 0 only, with an early return when the
        ' table is empty.
        If transdata.HtsB16x01Data.M_HtsB16x01.Count = 0 Then
            Return
        End If
        row = transdata.HtsB16x01Data.M_HtsB16x01(0)

        ' The cleared columns largely match those nulled per detail row in ClearHtsB16x01Meisai.
        ' This single row has no per-column Kbn flags to reset, apart from the two KyuNormal
        ' delete-line flags.
        row.SetChoboKimatsuChoboNull()
        row.SetChoboKimatsuTsumitateNull()
        row.SetChoboTsumitateTorikuzushiNull()
        row.SetChoboSashihikiChoboSotoNull()
        row.SetChoboSashihikiChoboNull()
        row.SetChoboSonkinKeijoNull()
        row.SetChoboZenkiKurikoshiSotoNull()
        row.SetChoboTotalNull()
        row.SetKyuSanshutsuGaku1Null()
        row.SetKyuZokaGakuNull()
        row.SetKyuNormalShokyakuLimitNull()
        ' The two delete-line print flags for the Kyu normal limit are turned off together.
        row.KyuNormalPrintDelLineKbnLeft = False
        row.KyuNormalPrintDelLineKbnRight = False
        row.SetKyuSanshutsuGaku2Null()
        row.SetSanshutsuGakuNull()
        row.SetZokaGakuNull()
        row.SetSpecialShokyakuLimitSotoNull()
        row.SetSpecialShokyakuLimitNull()
        row.SetZenkiFusokuGakuUchiNull()
        row.SetTokiShokyakuGakuNull()
        row.SetSashihikiShokyakuGakuFusokuNull()
        row.SetSashihikiShokyakuGakuChokaNull()
        row.SetChokaZenkiKurikoshiGakuSotoNull()
        row.SetChokaTokiNinyoFusokuGakuNull()
        row.SetChokaTokiNinyoTsumitateGakuNull()
        row.SetFusokuYokukiKurikoshiFusokuGakuNull()
        row.SetFusokuTokiRoundGakuNull()
        row.SetMergerSpecialShokyakuFusokuGakuNull()

        ' Same carry-forward as the detail routine: the Yokuki amounts move into the Zenki columns
        ' before they are nulled just below.
        row.NChoboZenkiKurikoshi = row.NChokaYokukiKurikoshiGaku
        row.NZenkiFusokuGaku = row.NFusokuYokukiKurikoshiGaku
        row.NChokaZenkiKurikoshiGaku = row.NChokaYokukiKurikoshiGaku

        ' Clearing is safe only after the three copies above have read these columns.
        row.SetChokaYokukiKurikoshiGakuNull()
        row.SetFusokuYokukiKurikoshiGakuNull()

    End Sub

    ''' <summary>
    ''' 印刷制御区分のセット
    ''' </summary>
    ''' <param name="transdata"></param>
    Private Sub ClearHtsB16x02Meisai(ByVal transdata As HtsTransferHojinLogicResultData)

        ' Each detail row is reset, its Yokuki amounts are carried into the Kiso and Zenki
        ' columns, and KaiteiShutokuGaku may be filled from KisoShokyakuGakuKiso.
        For Each row As HtsB16x02MeisaiData.M_HtsB16x02MeisaiRow In transdata.HtsB16x02MeisaiData.M_HtsB16x02Meisai
            row.SetKisoKimatsuKisoNull()
            row.SetKisoKimatsuTsumitateNull()
            row.SetKisoTsumitateTorikuzushiNull()
            row.SetKisoSashihikiKisoSotoNull()
            row.SetKisoSashihikiKisoNull()
            row.SetKisoSonkinKeijoNull()
            row.SetKisoZenkiKurikoshiSotoNull()
            row.SetKisoTotalNull()
            row.KisoTotalKbn = False
            row.SetKisoZenkiKurikoshiSpecialUchiNull()
            row.SetKisoZenkiChoseiKurikoshiSpecialNull()
            row.KisoShokyakuGakuKisoKbn = False
            row.SetKyuZokaGakuNull()
            row.KyuZokaGakuKbn = False
            row.SetKyuNormalShokyakuLimitNull()
            row.KyuNormalShokyakuLimitKbn = False
            row.SetKyuSanshutsuGaku2Null()
            row.KyuSanshutsuGaku2Kbn = False
            row.SetChoseimaeShokyakuGakuKakkoNull()
            row.ChoseimaeShokyakuGakuKakkoKbn = False
            row.SetKaiteiShokyakuGakuNull()
            row.KaiteiShokyakuGakuKbn = False
            row.SetZokaGakuNull()
            row.ZokaGakuKbn = False
            row.SetNormalShokyakuLimitNull()
            row.NormalShokyakuLimitKbn = False
            row.TokiNormalShokyakuLimitKbn = False
            row.TekiyoKbn = False
            row.SetTekiyoJoKoShokyakuRitsuNull()
            row.SetSpecialShokyakuLimitSotoNull()
            row.SetSpecialShokyakuLimitNull()
            row.SetZenkiFusokuGakuUchiNull()
            row.SetZenkiChoseiFusokuGakuNull()
            row.TokiAllShokyakuLimitTotalKbn = False
            row.SetSashihikiShokyakuGakuFusokuNull()
            row.SetSashihikiShokyakuGakuChokaNull()
            row.SetChokaZenkiKurikoshiGakuSotoNull()
            row.SetChokaTokiNinyoFusokuGakuNull()
            row.SetChokaTokiNinyoTsumitateGakuNull()
            row.SetFusokuYokukiKurikoshiFusokuGakuNull()
            row.SetFusokuTokiRoundGakuNull()
            row.FusokuYokukiKurikoshiTokiGakuKbn = False
            row.SetMergerSpecialShokyakuFusokuGakuNull()

            row.SetTokiShokyakuGakuNull()
            row.TokiShokyakuGakuKbn = False
            row.SetTokiShokyakuTsukiNull()
            row.TokiShokyakuTsukiKbn = False

            ' Choka Yokuki feeds NKisoZenkiKurikoshi and NChokaZenkiKurikoshiGaku. Fusoku Yokuki
            ' feeds NKisoZenkiKurikoshiSpecial and NZenkiFusokuGaku.
            row.NKisoZenkiKurikoshi = row.NChokaYokukiKurikoshiGaku
            row.NKisoZenkiKurikoshiSpecial = row.NFusokuYokukiKurikoshiGaku
            row.NZenkiFusokuGaku = row.NFusokuYokukiKurikoshiGaku
            row.NChokaZenkiKurikoshiGaku = row.NChokaYokukiKurikoshiGaku

            ' These clears must come after the four copies above, which read these two columns.
            row.SetChokaYokukiKurikoshiGakuNull()
            row.SetFusokuYokukiKurikoshiGakuNull()

            ' KaiteiShutokuGaku is filled only when ChoseimaeShokyakuGaku is below
            ' ShokyakuHoshoRitsu and KaiteiShutokuGaku is still 0; every other case just clears
            ' KisoShokyakuGakuKiso. For example, 50 against 80 with KaiteiShutokuGaku 0 goes to
            ' the Else branch.
            If Not (row.ChoseimaeShokyakuGaku < row.ShokyakuHoshoRitsu AndAlso 0 = row.KaiteiShutokuGaku) Then

                row.SetKisoShokyakuGakuKisoNull()

            Else

                ' Takes the value before KisoShokyakuGakuKiso is cleared on the next line. For
                ' example, a Kiso amount of 1000 becomes KaiteiShutokuGaku 1000.
                row.KaiteiShutokuGaku = row.KisoShokyakuGakuKiso
                row.SetKisoShokyakuGakuKisoNull()

            End If

            ' ChoseimaeShokyakuGaku and ShokyakuHoshoRitsu are cleared only here, after the test
            ' above has read them. Moving these clears earlier would change which branch runs.
            row.ChoseimaeShokyakuGakuKbn = False
            row.SetChoseimaeShokyakuGakuNull()
            row.SetShokyakuHoshoRitsuNull()
            row.ShokyakuHoshoRitsuKbn = False

            ' A nonzero ShokyakuRitsuKakko becomes NShokyakuRitsu and is then nulled. When
            ' ShokyakuRitsuKakko is zero, the rate is left as it stands.
            If row.ShokyakuRitsuKakko <> 0 Then
                row.NShokyakuRitsu = row.NShokyakuRitsuKakko
                row.SetShokyakuRitsuKakkoNull()
            ElseIf row.ShokyakuRitsu = 0 Then
            End If

            row.SetKubunNumberNull()
            row.SetKubunNumberSubNull()
            row.SetTekiyoJoNull()
            row.SetTekiyoJo2Null()
            row.SetTekiyoKoNull()

        Next row

    End Sub

    ''' <summary>
    ''' 印刷制御区分のセット
    ''' </summary>
    ''' <param name="transdata"></param>
    Private Sub ClearHtsB16x02(ByVal transdata As HtsTransferHojinLogicResultData)

        Dim row As HtsB16x02Data.M_HtsB16x02Row

        ' Returns when there is no row 0; otherwise only that row is edited.
        If transdata.HtsB16x02Data.M_HtsB16x02.Count = 0 Then
            Return
        End If
        row = transdata.HtsB16x02Data.M_HtsB16x02(0)

        ' Most of the Kiso, limit and shortfall amounts are cleared up front. The columns read by
        ' the test below are left until after it.
        row.SetKisoKimatsuKisoNull()
        row.SetKisoKimatsuTsumitateNull()
        row.SetKisoTsumitateTorikuzushiNull()
        row.SetKisoSashihikiKisoSotoNull()
        row.SetKisoSashihikiKisoNull()
        row.SetKisoSonkinKeijoNull()
        row.SetKisoZenkiKurikoshiSotoNull()
        row.SetKisoTotalNull()
        row.SetKisoZenkiKurikoshiSpecialUchiNull()
        row.SetKyuZokaGakuNull()
        row.SetKyuNormalShokyakuLimitNull()
        row.KyuNormalPrintDelLineKbnLeft = False
        row.KyuNormalPrintDelLineKbnRight = False
        row.SetKyuSanshutsuGaku2Null()
        row.SetKaiteiShokyakuGakuNull()
        row.SetZokaGakuNull()
        row.SetNormalShokyakuLimitNull()
        row.SetSpecialShokyakuLimitSotoNull()
        row.SetSpecialShokyakuLimitNull()
        row.SetZenkiFusokuGakuUchiNull()
        row.SetTokiShokyakuGakuNull()
        row.SetSashihikiShokyakuGakuFusokuNull()
        row.SetSashihikiShokyakuGakuChokaNull()
        row.SetChokaZenkiKurikoshiGakuSotoNull()
        row.SetChokaTokiNinyoFusokuGakuNull()
        row.SetChokaTokiNinyoTsumitateGakuNull()
        row.SetFusokuYokukiKurikoshiFusokuGakuNull()
        row.SetFusokuTokiRoundGakuNull()
        row.SetMergerSpecialShokyakuFusokuGakuNull()

        ' Carries the Yokuki amounts into the Kiso and Zenki columns before the next two lines
        ' clear them.
        row.NKisoZenkiKurikoshi = row.NChokaYokukiKurikoshiGaku
        row.NKisoZenkiKurikoshiSpecial = row.NFusokuYokukiKurikoshiGaku
        row.NZenkiFusokuGaku = row.NFusokuYokukiKurikoshiGaku
        row.NChokaZenkiKurikoshiGaku = row.NChokaYokukiKurikoshiGaku

        row.SetChokaYokukiKurikoshiGakuNull()
        row.SetFusokuYokukiKurikoshiGakuNull()

        ' Two conditions lead to the copy, and both require KaiteiShutokuGaku = 0. The first is a
        ' nonzero ChoseimaeShokyakuGakuKakko below ShokyakuHoshoRitsu (e.g. 30 against 40). The
        ' second is a nonzero ChoseimaeShokyakuGaku equal to it (e.g. 40 against 40).
        If row.ChoseimaeShokyakuGakuKakko <> 0 AndAlso row.ChoseimaeShokyakuGakuKakko < row.ShokyakuHoshoRitsu AndAlso row.KaiteiShutokuGaku = 0 Then

            row.NKaiteiShutokuGaku = row.NKisoShokyakuGakuKiso
            row.SetKisoShokyakuGakuKisoNull()

        ElseIf row.ChoseimaeShokyakuGaku <> 0 AndAlso row.ChoseimaeShokyakuGaku = row.ShokyakuHoshoRitsu AndAlso row.KaiteiShutokuGaku = 0 Then

            row.NKaiteiShutokuGaku = row.NKisoShokyakuGakuKiso
            row.SetKisoShokyakuGakuKisoNull()

        Else

            ' On every branch KisoShokyakuGakuKiso ends up null; the branches differ only in
            ' whether it was first copied into NKaiteiShutokuGaku.
            row.SetKisoShokyakuGakuKisoNull()

        End If

        ' The inputs to the test above are cleared only after it has run, so the branch choice
        ' still sees their original values.
        row.SetChoseimaeShokyakuGakuKakkoNull()
        row.SetChoseimaeShokyakuGakuNull()
        row.SetShokyakuHoshoRitsuNull()

    End Sub

#End Region

End Class
End Namespace
