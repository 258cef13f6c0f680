' Resets a HtsTransferHojinLogicResultData so it can serve the next period. Current-period amounts
' are set to null and flags to False, some current values are first copied into prior-period
' columns, and period dates are taken from Komon or NewKomon. Most Clear methods work only on the
' first row of their table and return early when that table is empty; detail tables are handled
' row by row or emptied. They share the class members Komon, NewKomon, MyUserContext, NewNaibuID
' and SeisanKbnKaisan. Order matters between them: ClearKampuSeikyusho reads HtsB01 columns that
' ClearHtsB01 nulls, so it has to run first.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Namespace Pap05.Hts.BusinessLogic2025
Partial Public Class HtsTransferHojinLogic
#Region "メンバ"
    ''' <summary>事業年度の途中発生税額を取得</summary>
    ''' <param name="c06">別表六</param>
    ''' <returns>事業年度の途中発生税額</returns>
    Private Function GetJigyo2ToukiHasseiZei(c06 As HtsC06Data) As Decimal
        ' Starts at 0, so a table with no rows gives 0.
        Dim val As Decimal = 0
        For Each row As HtsC06Data.M_HtsC06Row In c06.M_HtsC06
            ' Each row adds KakuteiToukiJigyoZeiGaku, NofuJigyoZeiGaku, TokiChihohojin and
            ' NofusubekiTokubetsuzeigaku, and subtracts KakuteiToukiJigyoZeiChukanGaku and
            ' TokiChihohojinUp. For example, 1000 + 200 - 300 + 50 + 0 - 10 = 940, and every row's
            ' result is added to the total.
            val += (row.KakuteiToukiJigyoZeiGaku + row.NofuJigyoZeiGaku _
                    - row.KakuteiToukiJigyoZeiChukanGaku + row.TokiChihohojin + row.NofusubekiTokubetsuzeigaku - row.TokiChihohojinUp)
        Next
        Return val
    End Function

    Private Sub ClearKampuSeikyusho(transdata As HtsTransferHojinLogicResultData)
        ' Only this table is checked for rows. The HtsBasicInfo, HtsB01 and HtsKampuSeikyusho
        ' tables are indexed at row 0 below, so each of them needs a row.
        If 0 = transdata.HtsKampuSeikyushoData.M_HtsKampuSeikyusho.Count Then Return

        Dim pKbn As String = transdata.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn
        Dim isKokyo As Boolean = transdata.HtsBasicInfoData.M_HtsBasicInfo(0).KoekiHojinKoekiShadanKbn
        Dim isIppan As Boolean = transdata.HtsBasicInfoData.M_HtsBasicInfo(0).KoekiHojinIppanShadanKbn

        Dim rowH01 As HtsB01Data.M_HtsB01Row = transdata.HtsB01Data.M_HtsB01.Item(0)
        ' The refund request period becomes Komon's fiscal year, not NewKomon's.
        Dim from As Date = Komon.FromJigyoNendo
        Dim [to] As Date = Komon.ToJigyoNendo
        Dim shotoku As Decimal = 0
        ' With no HtsB04 row, shotoku stays 0, and each amount below that depends on it is set to
        ' null.
        If 0 <> transdata.HtsB04Data.M_HtsB04.Count _
        Then shotoku = transdata.HtsB04Data.M_HtsB04.Item(0).ShotokuKingakuSogaku
        Dim row As HtsKampuSeikyushoData.M_HtsKampuSeikyushoRow = _
                transdata.HtsKampuSeikyushoData.M_HtsKampuSeikyusho.Item(0)
        row.KampuJigyoNendoFrom = from
        row.KampuJigyoNendoTo = [to]
        row.SetKurimodoshiKessonKingakuNull()
        ' Each of the five amounts copied from HtsB01 uses the same test. When
        ' ShotokuKingakuSogaku is 0 or negative, the column is set to null instead of being
        ' copied, so a loss year leaves all five empty.
        If 0 < shotoku Then
            row.ShotokuKingaku = shotoku
        Else
            row.SetShotokuKingakuNull()
        End If
        row.SetKiKurimodoshiKingakuNull()
        If 0 < shotoku Then
            row.KakuteiHojinZeigaku = rowH01.SashihikiShotokuZei
        Else
            row.SetKakuteiHojinZeigakuNull()
        End If
        If 0 < shotoku Then
            row.KasoKeiriKojoZeigaku = rowH01.KasoKeiriKojoZei
        Else
            row.SetKasoKeiriKojoZeigakuNull()
        End If
        If 0 < shotoku Then
            row.KojoZeigaku = rowH01.KojoZei
        Else
            row.SetKojoZeigakuNull()
        End If
        If 0 < shotoku Then
            ' HojinZeiTotalSoto and KasoKeiriKojoZei are read here. ClearHtsB01 sets both to null,
            ' so it must not run before this method.
            row.ShitoHitokuZeigaku = rowH01.HojinZeiTotalSoto
        Else
            row.SetShitoHitokuZeigakuNull()
        End If
        If 0 < shotoku Then
            row.TochiJotoZeigaku = rowH01.KazeiTochiRiekiZei
        Else
            row.SetTochiJotoZeigakuNull()
        End If
        ' These columns are nulled whatever the value of shotoku.
        row.SetLeaseTorimodoshiZeigakuNull()
        row.SetKiKampuZeigakuNull()
        row.SetLimitDateNull()
        row.SetShinkokushoDateNull()
    End Sub

    Private Sub ClearHtsSaigaiKampuSeikyu(ByVal transData As HtsTransferHojinLogicResultData)
        If transData.HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyu.Count = 0 Then Return
        Dim rowK01 As HtsB01Data.M_HtsB01Row = transData.HtsB01Data.M_HtsB01(0)
        Dim rowKS As HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyuRow = transData.HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyu(0)
        ' The first row is removed. A second row, if there is one, is kept and renumbered below.
        transData.HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyu.RemoveM_HtsSaigaiKampuSeikyuRow(rowKS)
        ' After the removal, index 0 holds what was the second row, if there was one. That row
        ' becomes detail 0 and the new row below becomes detail 1.
        If transData.HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyu.Count > 0 Then
            rowKS = transData.HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyu(0)
            rowKS.MeisaiID = 0
        End If
        ' The new row is filled here and only added to the table at the end of the method.
        Dim rowKSNew As HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyuRow = transData.HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyu.NewM_HtsSaigaiKampuSeikyuRow()
        rowKSNew.JimushoID = MyUserContext.JimushoID
        rowKSNew.NaibuID = NewNaibuID
        rowKSNew.MeisaiID = 1
        rowKSNew.KurimodoshiSaigaiKessonKingakuKbn = False
        ' The two N columns are copied only when ShotokuGaku is positive. Otherwise they keep the
        ' defaults of a new row.
        If 0 < rowK01.ShotokuGaku Then
            rowKSNew.NShotokuKingaku = rowK01.NShotokuGaku
            rowKSNew.NKakuteiHojinZeigaku = rowK01.NSashihikiShotokuZei
        End If
        transData.HtsSaigaiKampuSeikyuData.Tables(0).Rows.Add(rowKSNew)

    End Sub

    Private Sub ClearHtsSaigaiKesson(ByVal transData As HtsTransferHojinLogicResultData)
        If transData.HtsSaigaiKessonData.M_HtsSaigaiKesson.Count = 0 Then Return
        ' Only the first row is changed.
        Dim rowKSNew As HtsSaigaiKessonData.M_HtsSaigaiKessonRow = transData.HtsSaigaiKessonData.M_HtsSaigaiKesson(0)
        ' Slot 2 must be copied into slot 1 before slot 2 is overwritten. In the other order, both
        ' slots would end up holding Komon's fiscal year.
        rowKSNew.NKurimodoshiKampuNendo1From = rowKSNew.NKurimodoshiKampuNendo2From
        rowKSNew.NKurimodoshiKampuNendo1To = rowKSNew.NKurimodoshiKampuNendo2To
        rowKSNew.NKurimodoshiKampuNendo2From = Komon.FromJigyoNendo
        rowKSNew.NKurimodoshiKampuNendo2To = Komon.ToJigyoNendo
        ' Both loss amounts are cleared because the periods they belonged to have just shifted.
        rowKSNew.SetKurimodoshiKessonKingaku1Null()
        rowKSNew.SetKurimodoshiKessonKingaku2Null()
    End Sub

    Private Sub ClearHtsSaigaiSonkin(ByVal transData As HtsTransferHojinLogicResultData)
        ' Only TokiKuriireGaku on the first row is reset.
        If transData.HtsSaigaiSonkinData.M_HtsSaigaiSonkin.Count = 0 Then Return
        Dim row As HtsSaigaiSonkinData.M_HtsSaigaiSonkinRow
        row = transData.HtsSaigaiSonkinData.M_HtsSaigaiSonkin(0)
        row.SetTokiKuriireGakuNull()
    End Sub

    Private Sub ClearHtsSaigaiSonkinMeisai(ByVal transData As HtsTransferHojinLogicResultData)
        If transData.HtsSaigaiSonkinMeisaiData.M_HtsSaigaiSonkinMeisai.Count = 0 Then Return
        ' Every detail row loses the same six amounts. The rows themselves stay.
        For Each row As HtsSaigaiSonkinMeisaiData.M_HtsSaigaiSonkinMeisaiRow In transData.HtsSaigaiSonkinMeisaiData.M_HtsSaigaiSonkinMeisai
            row.SetKachiGenshoChoboNull()
            row.SetKachiGenshoShisanNull()
            row.SetYokuShuzenHiyouMitsumoriGakuNull()
            row.SetSaiShutokuGakuNull()
            row.SetMiShokyakuGakuNull()
            row.SetHisaiShisanGakuNull()
        Next
    End Sub

    Private Sub ClearHtsSaigaiSonshitsu(ByVal transData As HtsTransferHojinLogicResultData)
        If transData.HtsSaigaiSonshitsuData.M_HtsSaigaiSonshitsu.Count = 0 Then Return
        Dim row As HtsSaigaiSonshitsuData.M_HtsSaigaiSonshitsuRow
        row = transData.HtsSaigaiSonshitsuData.M_HtsSaigaiSonshitsu(0)
        ' Only this one column of the first row is reset.
        row.SetHigaiKaifukuGakuTokubetsuKanjoJodanNull()
    End Sub

    Private Sub ClearHtsSaigaiSonshitsuMeisai(ByVal transData As HtsTransferHojinLogicResultData)
        ' No check on the row count is needed, because the loop does nothing on an empty table.
        For Each row As HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisaiRow In transData.HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisai
            row.SetShisanMesshitsuGakuNull()
            row.SetHigaiKaifukuHiyouGakuNull()
            row.SetHigaiBoshiGakuNull()
        Next
    End Sub

    Private Sub ClearHtsSaigaiEkikin(ByVal transData As HtsTransferHojinLogicResultData)
        If transData.HtsSaigaiEkikinData.M_HtsSaigaiEkikin.Count = 0 Then Return
        Dim row As HtsSaigaiEkikinData.M_HtsSaigaiEkikinRow
        row = transData.HtsSaigaiEkikinData.M_HtsSaigaiEkikin(0)
        ' On the first row, each Kbn flag is set to False and the listed amounts are set to null.
        ' Columns that are not listed keep their values.
        row.TorikuzushiGakuKbn = False
        row.SetHokenkinHotenGakuNull()
        row.LastTorikuzushiNendoKbn = False
        row.LastTorikuzushiNendoGakuKbn = False
        row.YoTorikuzushiGakuKbn = False
        row.EkikinSannyuGakuKbn = False
        row.SetZeimuKeisanTokubetsuGakuNull()
        row.SetKishuGenzaiGakuNull()
        row.SetShuzenTorikuzushiGakuNull()
        row.SetShuzenIgaiTorikuzushiGakuNull()
        row.SetZenkiEkikinSannyuGakuNull()
    End Sub

    Private Sub ClearHtsSaigaiEkikinMeisai(ByVal transData As HtsTransferHojinLogicResultData)
        ' Every detail row is removed here, while other detail tables keep their rows and only
        ' have columns set to null.
        transData.HtsSaigaiEkikinMeisaiData.M_HtsSaigaiEkikinMeisai.Clear()
    End Sub

    Private Sub ClearHtsB010Common(ByVal transdata As HtsTransferHojinLogicResultData)
        If 0 = transdata.HtsB010CommonData.M_HtsB010Common.Count Then Return
        Dim rowB010 As HtsB010CommonData.M_HtsB010CommonRow = transdata.HtsB010CommonData.M_HtsB010Common(0)
        rowB010.SetUriageKingakuNull()
        rowB010.SetKessanKakuteiDateNull()
        rowB010.HojinzeiShinkokushoKbn = False
        rowB010.ChihoHojinzeiShinkokushoKbn = False
        rowB010.ChihoHojinzeiKisaiFuyoKbn = False
        rowB010.SetZanyoZaisamBumpaiDateNull()
        ' When SeisanHojinKbn equals SeisanKbnKaisan, NKaisaniDate takes the end of Komon's year
        ' and NKaisanShihonkin comes from the first CmmKomonsakiInfo row, which then has to exist.
        ' Otherwise both keep their values.
        If transdata.HtsBasicInfoData.M_HtsBasicInfo(0).SeisanHojinKbn.Equals(SeisanKbnKaisan) Then
            rowB010.NKaisaniDate = Komon.ToJigyoNendo
            rowB010.NKaisanShihonkin = transdata.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NShihonkin
        End If

        '納付すべき税額
        rowB010.NofushoZeimokuNumber = "030"
        ' The national block sets a fixed code and name, clears the surcharge, interest and
        ' delinquency amounts, and takes the payment period from NewKomon. The local block that
        ' follows mirrors it with its own code and name.
        rowB010.NofushoZeimokuName = "法人"
        rowB010.NofushoHonzeiKingakuKbn = False
        rowB010.SetNofushoJukazeiKingakuNull()
        rowB010.NofushoKasanzeiGaitoKbn = "0"
        rowB010.SetNofushoKasanzeiZeigakuNull()
        rowB010.SetNofushoRishigakuNull()
        rowB010.SetNofushoEntaigakuNull()
        rowB010.NofushoFromNoki = NewKomon.FromJigyoNendo
        rowB010.NofushoToNoki = NewKomon.ToJigyoNendo

        rowB010.ChihoNofushoZeimokuNumber = "040"
        rowB010.ChihoNofushoZeimokuName = "地方法人"
        rowB010.ChihoNofushoHonzeiKingakuKbn = False
        rowB010.SetChihoNofushoJukazeiKingakuNull()
        rowB010.ChihoNofushoKasanzeiGaitoKbn = "0"
        rowB010.SetChihoNofushoKasanzeiZeigakuNull()
        rowB010.SetChihoNofushoRishigakuNull()
        rowB010.SetChihoNofushoEntaigakuNull()
        rowB010.ChihoNofushoFromNoki = NewKomon.FromJigyoNendo
        rowB010.ChihoNofushoToNoki = NewKomon.ToJigyoNendo
    End Sub

    ''' <summary>
    ''' Only the first HtsB01 row is processed, and nothing happens when the table is empty.
    ''' </summary>
    Private Sub ClearHtsB01(ByVal transdata As HtsTransferHojinLogicResultData)
        If 0 = transdata.HtsB01Data.M_HtsB01.Count Then Return
        Dim rowB01 As HtsB01Data.M_HtsB01Row = transdata.HtsB01Data.M_HtsB01(0)
        ' The current limit is moved into the Zenzenki column before it is recomputed, so it has
        ' to happen before the assignment below.
        rowB01.NChihoKampuZeiSotoZenzenkiLimit = rowB01.NChihoKampuZeiSotoZenkiLimit
        ' The local limit uses columns that are set to null further down, so it must be computed
        ' first. Example: ChihoForeignZei 100, ChihoKasoKeiriKojoZei 0, ChihoSashihikiHojinZei
        ' 5000, KazeiTochiRiekiZei 0, HojinZeiTotalSoto 1000 (1000 × 0.103 = 103) and
        ' ChihoKampuZeiSoto 200 give 100 + 0 + 5000 - 103 - 200 = 4797.
        Dim val As Decimal = rowB01.ChihoForeignZei + rowB01.ChihoKasoKeiriKojoZei _
        + rowB01.ChihoSashihikiHojinZei - Math.RoundDown((rowB01.KazeiTochiRiekiZei + rowB01.HojinZeiTotalSoto) * 0.103D, 0) _
        - rowB01.ChihoKampuZeiSoto
        ' A negative result is stored as 0, so the limit is never below zero.
        If 0 <= val Then
            rowB01.ChihoKampuZeiSotoZenkiLimit = val
        Else
            rowB01.ChihoKampuZeiSotoZenkiLimit = CDec(0)
        End If
        ' From here on, each listed amount is set to null and each listed Kbn flag to False.
        rowB01.SetHojinZeiNull()
        rowB01.SetHojinZeiSpecialKojoNull()
        rowB01.HojinZeiSpecialKojoKbn = False
        rowB01.SetKazeiTochiRiekiGakuNull()
        rowB01.SetHojinZeiTotalSotoNull()
        rowB01.SetForeignShotokuKojoGakuNull()
        rowB01.SetKasoKeiriKojoZeiNull()
        rowB01.ForeignZeiKbn = False
        rowB01.SetTochiJotoZei32Null()
        rowB01.SetTochiJotoZei322Null()
        rowB01.SetTochiJotoZei33Null()
        rowB01.ShotokuZeiKampuGakuKbn = False
        rowB01.KampuSeikyuZeiSotoKbn = False
        rowB01.SetKampuSeikyuZeiNull()
        rowB01.YokukiKurikoshiKessonKbn = False
        rowB01.ChihoKijunHojinZeiKbn = False
        rowB01.SetChihoForeignShotokuKojoGakuNull()
        rowB01.ChihoForeignZeiKbn = False
        rowB01.SetChihoKasoKeiriKojoZeiNull()
        rowB01.ChihoChukanHojinZeiKbn = False
        rowB01.ChihoKampuZeiSotoKbn = False
        rowB01.ChushoUnderRateKbn = False
        rowB01.TokureiOverBillionRateKbn = False
        rowB01.OtherShotokuRateKbn = False
        rowB01.ChihoShotokuHojinRateJiyoKbn = False
        rowB01.ChihoRyuhoHojinRateJiyoKbn = False
        rowB01.SetShuseiHojinZeiNull()
        rowB01.SetShuseiKampuGakuSotoNull()
        rowB01.SetShuseiKampuGakuNull()
        rowB01.ShuseiNofuZeiKbn = False
        rowB01.SetChihoShuseiKakuteiHojinZeiJiyoNull()
        rowB01.SetChihoShuseiChukanKampuJiyoNull()
        rowB01.SetChihoShuseiKampuJiyoNull()
        rowB01.ChihoShuseiNofuZeiJiyoKbn = False
        rowB01.SetJoyoRiekiHaitoNull()
    End Sub

    Private Sub ClearHtsB03x01(ByVal transdata As HtsTransferHojinLogicResultData)
        If 0 = transdata.HtsB03x01Data.M_HtsB03x01.Count Then Return
        Dim row As HtsB03x01Data.M_HtsB03x01Row = transdata.HtsB03x01Data.M_HtsB03x01(0)
        ' The current-period value is carried into the prior-period column before
        ' TokiRyuhoTokiHaito is nulled below.
        row.NTokiRyuhoZenkiHaito = row.NTokiRyuhoTokiHaito
        row.TokiRyuhoShotokuKinKbn = False
        row.TokiHojinZeiKbn = False
        row.SetTokiRyuhoShotokuKinUchiNull()
        row.SetTokiRyuhoShotokuKinNull()
        row.SetTokiRyuhoTokiHaitoNull()
        row.SetTokiHojinZeiNull()
        row.SetTokiBasicHojinZeiNull()
        row.TokiBasicHojinZeiKbn = False
        row.SetChushoKigyoTokiBasicHojinZeiNull()
        row.ChushoKigyoTokiBasicHojinZeiKbn = False
        ' The rate depends on where NewKomon's fiscal year starts. On or after the fixed threshold
        ' date it is 10.4, and before it 16.3. A year that starts exactly on that date gets 10.4,
        ' because the comparison is inclusive.
        If DateValue("2019/10/1") <= NewKomon.FromJigyoNendo Then
            row.TokiJuminZeiRate = CDec(10.4)
        Else
            row.TokiJuminZeiRate = CDec(16.3)
        End If
        ' The rest of the row's current amounts are nulled and the listed flags set to False. The
        ' rate set above is the only value assigned here.
        row.SetTokiJuminZeiNull()
        row.SetForeignShotokuZeiGakuNull()
        row.SetRenketsuHonjinHaitoTokiShiharaigakuNull()
        row.SetRenketsuHonjinHaitoTokiUketorigakuNull()
        row.SetOtherHojinChoboGenzangakuNull()
        row.SetTokuteiKifukinKojoGakuNull()
        row.SetTokiRyuhoKinNull()
        row.SetTsumitateShihonkinNull()
        row.SetTsumitateShihonkinPercentGakuNull()
        row.SetTsumitateKishuNull()
        row.SetTsumitateKichuZokaNull()
        row.SetTsumitateKichuGenshoNull()
        row.SetTsumitateKimatsuNull()
        row.SetTsumitateKijunGakuNull()
        row.SetTeigakuKijunGakuNull()
        row.SetShotokuTotalNull()
        row.SetShotokuHaitoEkikinFusannyuGakuNull()
        row.SetShotokuForeignEkikinFusannyuGakuNull()
        row.ShotokuForeignEkikinFusannyuGakuKbn = False
        row.SetShotokuJuzoEkikinFusannyuGakuNull()
        row.SetShotokuKampuKinNull()
        row.SetShotokuTankoKojoGakuNull()
        row.SetShotokuShipSonkinSannyuGakuNull()
        row.ShotokuShipSonkinSannyuGakuKbn = False
        row.SetShotokuShipEkikinSannyuGakuNull()
        row.ShotokuShipEkikinSannyuGakuKbn = False
        row.SetShotokuPatentJotoSpecialKojoNull()
        row.SetShotokuTokubetsuKojoGakuNull()
        row.SetShotokuChoseiEkikinSannyugakuNull()
        row.SetShotokuShuyoKojoGakuNull()
        row.SetShotokSpecialKanjokuriireSonkinSannyugakuNull()
        row.SetShotokSpecialKanjoTorikuzushiEkikinSannyugakuNull()
        row.SetShotokuBeefKojoGakuNull()
        row.ShotokuBeefKojoGakuKbn = False
        row.SetShotokuRyuhoSonkinSannyuGakuNull()
        row.SetShotokuRyuhoEkikinSannyuGakuNull()
        row.SetShotokuSubTotalNull()
        row.SetShotokuKijunGakuNull()
        row.SetRyuhoKojoGakuNull()
        row.SetKazeiRyuhoKinNull()
        row.SetKazeiRyuhoKin3000UnderGakuNull()
        row.SetKazeiRyuhoKinOkuUnderGakuNull()
        row.SetKazeiRyuhoKinOkuOverGakuNull()
        row.SetKazeiRyuhoKinTotalNull()
        row.SetKazeiRyuhoZei3000UnderPercentGakuNull()
        row.SetKazeiRyuhoZeiOkuUnderPercentGakuNull()
        row.SetKazeiRyuhoZeiOkuOverPercentGakuNull()
        row.SetKazeiRyuhoZeiTotalNull()
    End Sub

    Private Sub ClearHtsB04GenzanMeisai(ByVal transdata As HtsTransferHojinLogicResultData)
        Dim row As HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisaiRow
        ' Both detail tables are handled the same way. In each row, the retained and outflow
        ' amounts are set to null and the row is kept.
        For Each row In transdata.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai
            row.SetGenzanMeisaiRyuhoNull()
            row.SetGenzanMeisaiShagaiKingakuNull()
        Next
    End Sub

    Private Sub ClearHtsB04KasanMeisai(ByVal transdata As HtsTransferHojinLogicResultData)
        Dim row As HtsB04KasanMeisaiData.M_HtsB04KasanMeisaiRow
        For Each row In transdata.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai
            row.SetKasanMeisaiRyuhoNull()
            row.SetKasanMeisaiShagaiKingakuNull()
        Next
    End Sub

    Private Sub ClearHtsB04(ByVal transdata As HtsTransferHojinLogicResultData)
        If 0 = transdata.HtsB04Data.M_HtsB04.Count Then Return
        ' Only the first row is reset, and nothing happens when HtsB04 is empty.
        ' ShotokuKingakuSogaku is not touched here, which ClearKampuSeikyusho reads.
        Dim row As HtsB04Data.M_HtsB04Row = transdata.HtsB04Data.M_HtsB04(0)
        row.SetTokiriekiSogakuNull()
        row.SetTokiriekiNozeiJutoNull()
        row.SetTokiriekiShagaiHaitoNull()
        row.SetTokiriekiShagaiOtherNull()
        row.SetShokyakuChokagakuRyuhoNull()
        row.SetSonkinFusannyuYakuinKyuyoShagaiKingakuNull()
        row.SonkinFusannyuYakuinKyuyoShagaiKingakuKbn = False
        row.SetTokininnyoGenkashokyakugakuRyuhoNull()
        row.SetEkikinFusannyuForeignShagaiKingakuNull()
        row.SetEkikinFusannyuJuzoShagaiKingakuNull()
        row.SetEkikinFusannyuTekikakuGenbutsuShagaiKingakuNull()
        row.SetHojinZeiChukanKampuRyuhoNull()
        row.SetKurimodoshiKampuShagaiKingakuNull()
        row.SetKanrenshaShiharaiRishiSonkinFusannyuShagaiKingakuNull()
        row.SetChokaRishiSonkinSannyuShagaiKingakuNull()
        row.SetOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingakuNull()
        row.KojoShotokuZeiShagaiKingakuKbn = False
        row.SetKojoForeignHojinZeiShagaiKingakuNull()
        row.KojoForeignHojinZeiShagaiKingakuKbn = False
        row.SetForeignShotokuZeiShagaiKingakuNull()
        row.SetSonkinSannyuKumiaiSonshitsugakuRyuhoNull()
        row.SetShinKoshoTankoSpecialKojoShagaiKingakuNull()
        row.SetTaigaisenpakuSonkinEkikinShagaiKingakuNull()
        row.SetEkikinsannyuKeiyakuHaitoRyuhoNull()
        row.SetEkikinsannyuKeiyakuHaitoShagaiKingakuNull()
        row.SetTokuteiMokutekiShiharaihaitoSonkinsannyuSogakuNull()
        row.SetTokuteiMokutekiShiharaihaitoSonkinsannyuRyuhoNull()
        row.SetTokuteiMokutekiShiharaihaitoSonkinsannyuShagaiKingakuNull()
        row.ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingakuKbn = False
        row.SetItenShisanJotoRiekiSogakuNull()
        row.SetItenShisanJotoRiekiShagaiKingakuNull()
        row.SetNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuhoNull()
        row.SetKansaiChubuSaitoshiJumbiKinSonkinsannyuRyuhoNull()
        row.SetSpecialKanjokuriireSonkinSannyugakuRyuhoNull()
        row.SetSpecialKanjokuriireSonkinSannyugakuShagaiKingakuNull()
        row.SetPatentJotoSpecialKojoShagaiKingakuNull()
        row.SetSonkinSannyuZanyoZaisanRyuhoNull()
        row.SashihikiTotalShagaiKingakuSotogakiKbn = False
        row.SashihikiTotalShagaiKingakuKbn = False
        row.ShotokuKingakuShagaiKingakuSotogakiKbn = False
        row.ShotokuKingakuShagaiKingakuiKbn = False
    End Sub

    Private Sub ClearHtsB05x01Meisai(ByVal transdata As HtsTransferHojinLogicResultData)
        Dim row As HtsB05x01MeisaiData.M_HtsB05x01MeisaiRow
        For Each row In transdata.HtsB05x01MeisaiData.M_HtsB05x01Meisai
            ' Per row, the closing balance becomes the new opening balance. For a recognised
            ' label, it also becomes the decrease. Example: NSashihikiTsumitate 500 with a
            ' matching label gives NKishuTsumitate 500 and NKichuGensho 500, and then the increase
            ' and the closing amount are set to null.
            row.NKishuTsumitate = row.NSashihikiTsumitate
            ' IsKbnName reads the first HtsBeppyoRelation row on every call, so that table needs a
            ' row whenever HtsB05x01Meisai has any rows.
            If IsKbnName(row.KbnName, transdata.HtsBeppyoRelationData) Then
                row.NKichuGensho = row.NSashihikiTsumitate
            Else
                row.SetKichuGenshoNull()
            End If
            ' These two columns are nulled only after both copies above have read
            ' NSashihikiTsumitate.
            row.SetKichuZokaNull()
            row.SetSashihikiTsumitateNull()
        Next
    End Sub

    Private Function IsKbnName(kbnName As String, bRelation As HtsBeppyoRelationData) As Boolean
        ' The first relation row supplies three further names that count as matches, alongside the
        ' fixed labels.
        Dim tshRow = bRelation.M_HtsBeppyoRelation(0)
        Dim hr01 = tshRow.RiekiTsumitateKampuHojinName
        Dim hr02 = tshRow.RiekiTsumitateKampuDofukenName
        Dim hr03 = tshRow.RiekiTsumitateKampuShichosonName
        ' Half-width and full-width spaces are removed from the label, so a label typed with
        ' spacing still matches its fixed form.
        kbnName = kbnName.Replace(" ", "").Replace("　", "")

        ' A matching Case has an empty body, so control leaves the Select and returns True. Only
        ' Case Else returns False. Example: a label with a space inside "賞与引当金繰入超過額" matches once
        ' the space is removed, and the method returns True.
        Select Case kbnName
            Case "返品調整引当金繰入超過額"
            Case "仮払税金"
            Case "貸倒引当金繰入超過額"
            Case "超過額"
            Case "賞与引当金繰入超過額"
            Case "益金算入額"
            Case "製品保障引当金"
            Case "特別修繕引当金"
            Case "特別修繕準備金"
            Case hr01
            Case hr02
            Case hr03
            Case Else
                Return False
        End Select
        Return True
    End Function
#End Region
End Class
End Namespace
