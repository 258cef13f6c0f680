' Resets the input held in a HtsTransferHojinLogicResultData so its records can be reused for the
' following fiscal period. Each Clear method takes the transfer data and works on the first row of
' one table, or on every row of a detail table, setting amounts to null and flags to False. Some
' values are carried forward before they are cleared, such as the base income total in B06_x07 and
' the next-period carry-over amounts in the B07_x01 loss detail. The B07_x01 detail also re-slots
' its rows by fiscal period, using Komon's current period, the period one year later and
' HANTEI_KIJUNBI2. That routine reads B07_x01 summary amounts that ClearHtsB07x01 nulls, so it
' must run before ClearHtsB07x01 for those amounts to carry over.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.BusinessLogic2025
Partial Public Class HtsTransferHojinLogic

#Region "共通"

    ''' <summary>
    ''' Cutoff date compared with each B07_x01 detail row's end date. Only rows ending before it can
    ''' be cleared in step 3 or moved in the fallback branch of step 4.
    ''' </summary>
    Private HANTEI_KIJUNBI2 As Date

#End Region

#Region "メニュー固有のもの"

#Region "移転項目"

#Region "特別控除明細"

    ''' <summary>
    ''' Clears the special deduction figures on the first row only, including the prior-period
    ''' totals (ZenkiKei) and the Boolean flags. Any later rows are left untouched.
    ''' </summary>
    Private Sub ClearHtsTokubetsuKojoMeisai(ByVal transdata As HtsTransferHojinLogicResultData)

        ' An empty table means there is nothing to clear, and indexing row 0 would otherwise fail.
        If 0 = transdata.HtsTokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisai.Count Then Exit Sub
        Dim row As HtsTokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisaiRow = _
            transdata.HtsTokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisai(0)

        row.TokiHojinzeigakuKbn = False

        row.SetShikenKenkyuKobetsuHojinzeiSpecialKojogakuNull()
        row.SetChushoTokuteiKeieiKojoChokaKoseigakuTokiNull()
        row.SetOkinawaKikaishutokuChokaKoseigakuTokiNull()
        row.SetFukkoSangyoKikaiShutokuChokaKoseigakuTokiNull()
        row.SetShikenkenkyuhiChokaKoseigakuTokiNull()
        row.SetChushoShikenkenkyuhiChokaKoseigakuTokiNull()
        row.SetSpecialShikenkenkyuhiChokaKoseigakuTokiNull()
        row.SetChushoKikaishutokuChokaKoseigakuTokiNull()
        row.SetOkinawaKikaishutokuSpecialKojogakuZenkiKeiNull()
        row.SetOkinawaKikaishutokuKojoKanogakuTokiNull()
        row.SetOkinawaKikaishutokuSpecialKojogakuTokiNull()
        row.SetKokkasenryakuKikaishutokuKojoKanogakuTokiNull()
        row.SetKokkasenryakuKikaishutokuChokaKoseigakuTokiNull()
        row.SetKokkasenryakuKikaishutokuSpecialKojogakuTokiNull()
        row.SetKokusaisenryakuSpecialKikaishutokuKojoKanogakuTokiNull()
        row.SetKokusaisenryakuSpecialKikaishutokuChokaKoseigakuTokiNull()
        row.SetKokusaisenryakuSpecialKikaishutokuSpecialKojogakuTokiNull()
        row.SetChiikiKeizaiKikaishutokuKojoKanogakuTokiNull()
        row.SetChiikiKeizaiKikaishutokuChokaKoseigakuTokiNull()
        row.SetChiikiKeizaiKikaishutokuSpecialKojogakuTokiNull()
        row.SetChiikiKatsuryokuTatemonoShutokuKojoKanogakuTokiNull()
        row.SetChiikiKatsuryokuTatemonoShutokuChokaKoseigakuTokiNull()
        row.SetChiikiKatsuryokuTatemonoShutokuSpecialKojogakuTokiNull()
        row.SetChiikiKatsuryokuKoyozokaKojoKanogakuTokiNull()
        row.SetChiikiKatsuryokuKoyozokaChokaKoseigakuTokiNull()
        row.SetChiikiKatsuryokuKoyozokaSpecialKojogakuTokiNull()
        row.SetChiikiKatsuryokuKoyozokaKojoKanogakuSpecialTokiNull()
        row.SetChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialTokiNull()
        row.SetChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialTokiNull()
        row.SetNinteiKokyoKifuKojoKanogakuTokiNull()
        row.SetNinteiKokyoKifuChokaKoseigakuTokiNull()
        row.SetNinteiKokyoKifuSpecialKojogakuTokiNull()
        row.ChushoTokuteiKeieiKojoKojoKanogakuTokiKbn = False
        row.SetKyuyoChokaKoseigakuTokiNull()

        row.SetNinteiKodoJohoSetsubiKojoKanogakuTokiNull()
        row.SetNinteiKodoJohoSetsubiChokaKoseigakuTokiNull()
        row.SetNinteiKodoJohoSetsubiSpecialKojogakuTokiNull()

        row.SetJigyoTekioSetsubiKojoKanogakuJyohoTokiNull()
        row.SetJigyoTekioSetsubiChokaKoseigakuJyohoTokiNull()
        row.SetJigyoTekioSetsubiSpecialKojogakuJyohoTokiNull()
        row.SetJigyoTekioSetsubiKojoKanogakuKurinobeTokiNull()
        row.SetJigyoTekioSetsubiChokaKoseigakuKurinobeTokiNull()
        row.SetJigyoTekioSetsubiSpecialKojogakuKurinobeTokiNull()
        row.SetJigyoTekioSetsubiKojoKanogakuKoritsukaTokiNull()
        row.SetJigyoTekioSetsubiChokaKoseigakuKoritsukaTokiNull()
        row.SetJigyoTekioSetsubiSpecialKojogakuKoritsukaTokiNull()
        row.SetSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKeiNull()
        row.SetSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKeiNull()
        row.SetSangyoKyosoryokuHandotaiKojoKanogakuTokiNull()
        row.SetSangyoKyosoryokuHandotaiChokaKoseigakuTokiNull()
        row.SetSangyoKyosoryokuHandotaiSpecialKojogakuTokiNull()
        row.SetSangyoKyosoryokuTokuteiKojoKanogakuTokiNull()
        row.SetSangyoKyosoryokuTokuteiChokaKoseigakuTokiNull()
        row.SetSangyoKyosoryokuTokuteiSpecialKojogakuTokiNull()
        row.SetFukkoSangyoKikaiShutokuSpecialKojogakuZenkiKeiNull()
        row.SetFukkoSangyoKikaiShutokuKojoKanogakuTokiNull()
        row.SetFukkoSangyoKikaiShutokuSpecialKojogakuTokiNull()
        row.SetFukkoSangyoKoyoKojoKanogakuTokiNull()
        row.SetFukkoSangyoKoyoChokaKoseigakuTokiNull()
        row.SetFukkoSangyoKoyoSpecialKojogakuTokiNull()

    End Sub

#End Region

#Region "B06_x07"
    ''' <summary>
    ''' Resets the first B06_x07 row for the next period. Current-period and specific-period salary
    ''' and subsidy amounts are nulled, eligibility flags are set to False, and the prior-period
    ''' date range is set to the period now ending.
    ''' </summary>
    Private Sub ClearHtsB06x07(ByVal transdata As HtsTransferHojinLogicResultData)
        If 0 = transdata.HtsB06x07Data.M_HtsB06x07.Count Then Exit Sub
        Dim newB06x07 As HtsB06x07Data.M_HtsB06x07Row = transdata.HtsB06x07Data.M_HtsB06x07(0)


        newB06x07.SetKimatsuShihonkinGakuNull()                                         '期末資本金等の額
        newB06x07.SetKimatsujugyoinSuNull()                                             '期末従業員数
        newB06x07.SetKeizokuKoyoZokaRateNull()                                          '継続雇用者給与等支給額の増加割合
        newB06x07.KeizokuKoyoZokaRateKbn = False
        newB06x07.KeizokuKoyoTekiyoYoken2 = False
        newB06x07.KeizokuKoyoTekiyoYoken3 = False
        newB06x07.SangyoKyosoSpecialKojoHantei1 = False
        newB06x07.SangyoKyosoSpecialKojoHantei2 = False
        newB06x07.KijunShotokuKingakuBunshiKbn = False      '基準所得金額分子区分
        newB06x07.KijunShotokuKingakuBunboKbn = False       '基準所得金額分母区分
        newB06x07.KijunShotokuKingakuKbn = False            '基準所得金額区分
        ' This must run before the next line nulls KijunShotokuKingaku. The assignment replaces
        ' the stored prior total rather than adding to it.
        newB06x07.ZenJigyonendoKijunShotokuKingakuKei = newB06x07.KijunShotokuKingaku   '前事業年度までの基準所得金額の合計額
        newB06x07.SetKijunShotokuKingakuNull()                                          '基準所得金額
        newB06x07.SetTekiyoKoyoshaKyuyoShikyuGakuNull()                                 '適用年度の継続雇用者給与等支給額
        newB06x07.SetTekiyoKyuyoTashaShiharaiGakuNull()
        newB06x07.SetTekiyoKoyoAnteiJoseiGakuNull()                                     '適用年度の雇用安定助成金額
        ' The period now ending is written as the prior period for the data that follows.
        newB06x07.NZenJigyoNendoJigyoNendoFrom = Komon.FromJigyoNendo           '前事業年度の事業年度FROM
        newB06x07.NZenJigyoNendoJigyoNendoTo = Komon.ToJigyoNendo               '前事業年度の事業年度TO
        newB06x07.SetZenJigyoNendoKoyoshaKyuyoShikyuGakuNull()                          '前事業年度の継続雇用者給与等支給額
        newB06x07.SetZenJigyoNendoKyuyoTashaShiharaiGakuNull()
        newB06x07.SetZenJigyoNendoKoyoAnteiJoseiGakuNull()                              '前事業年度の雇用安定助成金額
        newB06x07.ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn = False               '前事業年度の継続雇用者給与等支給額と比較する事業年度を前事業年度とする区分
        newB06x07.SetTokuteiKikanJigyoNendoFromNull()                                   '特定期間事業年度FROM
        newB06x07.SetTokuteiKikanJigyoNendoToNull()                                     '特定期間事業年度TO
        newB06x07.SetTokuteiKoyoshaKyuyoShikyuGakuNull()                                '特定期間継続雇用者給与等支給額
        newB06x07.SetTokuteiKyuyoTashaShiharaiGakuNull()
        newB06x07.SetTokuteiKoyoAnteiJoseiGakuNull()                                    '特定期間の雇用安定助成金額
        newB06x07.SetTokuteiKikanJigyoNendoTsukisuNull()                                '特定期間事業年度中の月数
        newB06x07.SetSonEkiGenkaShokyakuhiNull()
        newB06x07.SetTokubetsuShokyakuJumbikinTsumitateGakuNull()                       '特別償却準備金積立額

    End Sub
#End Region

#Region "B07_x01 欠損金の繰越控除に関する明細書"
    ''' <summary>
    ''' Rolls the loss carry-forward detail into the next period. The rows with MeisaiID 0 to 9 must
    ''' all exist, because each lookup result is used without a Nothing check. Each row first moves
    ''' its next-period deduction into its unused-balance columns. Old rows are then cleared, the
    ''' oldest kept period moves into row 0, a gap is closed, and row 9 receives the current period.
    ''' </summary>
    Private Sub ClearHtsB07x01Meisai(ByVal transdata As HtsTransferHojinLogicResultData)

        For Each row As HtsB07x01MeisaiData.M_HtsB07x01MeisaiRow In transdata.HtsB07x01MeisaiData.M_HtsB07x01Meisai
            ' A positive next-period amount marks the row as still holding a blue-return loss.
            ' Zero or a negative amount leaves the flag null.
            If 0 < row.AoiroSaigaiYokukiKojoGakuAoiro Then
                row.AoiroSaigaiKessonAoiro = True
            Else
                row.SetAoiroSaigaiKessonAoiroNull()
            End If

            If 0 < row.AoiroSaigaiYokukiKojoGakuSaigai Then
                row.AoiroSaigaiKessonSaigai = True
            Else
                row.SetAoiroSaigaiKessonSaigaiNull()
            End If


            ' The next-period carry-over becomes this row's unused balance for the new period. It
            ' has to be copied before the following line nulls the source.
            row.NAoiroSaigaiKojoMisaiAoiro = row.NAoiroSaigaiYokukiKojoGakuAoiro
            row.SetAoiroSaigaiYokukiKojoGakuAoiroNull()
            row.AoiroSaigaiKojoMisaiAoiroKbn = False

            row.NAoiroSaigaiKojoMisaiSaigai = row.NAoiroSaigaiYokukiKojoGakuSaigai
            row.SetAoiroSaigaiYokukiKojoGakuSaigaiNull()
            row.AoiroSaigaiKojoMisaiSaigaiKbn = False

            row.AoiroSaigaiTokiKojoGakuKbn = False
            row.AoiroSaigaiYokukiKojoGakuKbn = False

            ' The total and the current deduction are worked out again for the new period, so they
            ' start empty here.
            row.SetAoiroSaigaiKojoMisaiTotalNull()
            row.SetAoiroSaigaiTokiKojoGakuNull()

        Next

        ' The current period is captured before the rows are shuffled and is written into row 9 in
        ' step 5.
        Dim JigyonendoFromDate As Date = Komon.FromJigyoNendo
        Dim JigyonendoToDate As Date = Komon.ToJigyoNendo
        'Komon.ToJigyoNendoに1年プラスした1年分
        Dim NextJigyonendoFrom As Date = TsukisuUtil.JigyoNendoCalc(Komon.ToJigyoNendo, 12).FromJigyoNendo
        Dim NextJigyonendoTo As Date = TsukisuUtil.JigyoNendoCalc(Komon.ToJigyoNendo, 12).ToJigyoNendo
        ' These mark the windows used below: periods starting between minus10FromCal and
        ' minus10ToCal, or between the two minus9 dates. For example, if the next period runs
        ' April to March, the minus10 window covers the April-to-March period ten years earlier.
        Dim minus10FromCal As Date = NextJigyonendoFrom.AddYears(-10)
        Dim minus10ToCal As Date = NextJigyonendoTo.AddYears(-10)
        Dim minus9FromCal As Date = NextJigyonendoFrom.AddYears(-9)
        Dim minus9ToCal As Date = NextJigyonendoTo.AddYears(-9)

        Dim dr As HtsB07x01MeisaiData.M_HtsB07x01MeisaiRow 'Ｂ０７−１
        '１）先頭行をクリア
        dr = transdata.HtsB07x01MeisaiData.M_HtsB07x01Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, 0)
        ' Row 0 is the slot for the oldest period kept. It is emptied here so that step 4 can fill
        ' it.
        ClearB07x01MeisaiRow(dr)

        '２）翌事業年度－１０年より前の行が全クリアされる
        For i As Integer = 1 To 9

            dr = transdata.HtsB07x01MeisaiData.M_HtsB07x01Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, i)

            ' A row with no end date, or one starting before the ten-years-back window, is
            ' discarded. Clearing nulls both dates, so from step 3 on a non-null start implies a
            ' non-null end. This keeps the later date reads from hitting null.
            If dr.IsJigyoNendoDateToNull OrElse _
               CutTime(dr.JigyoNendoDateFrom) < minus10FromCal Then

                ClearB07x01MeisaiRow(dr)
            End If
        Next

        '３）判定基準日より前に終了し、翌事業年度－９年より前に開始した行が全クリアされる
        For i As Integer = 1 To 9

            dr = transdata.HtsB07x01MeisaiData.M_HtsB07x01Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, i)

            ' Any row with a null start is also cleared here. Otherwise a row is cleared only when
            ' it ended before HANTEI_KIJUNBI2 and started before the nine-years-back window. A row
            ' that started earlier but ended on or after the cutoff survives.
            If dr.IsJigyoNendoDateFromNull OrElse _
               (CutTime(dr.JigyoNendoDateTo) < HANTEI_KIJUNBI2 AndAlso _
               CutTime(dr.JigyoNendoDateFrom) < minus9FromCal) Then

                ClearB07x01MeisaiRow(dr)
            End If
        Next

        '４）各行を対象とした処理
        'Ｂ０７−１－０２Ｍ行を取得
        Dim BeforeB0701_02M As HtsB07x01MeisaiData.M_HtsB07x01MeisaiRow = transdata.HtsB07x01MeisaiData.M_HtsB07x01Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, 0)
        ' Records whether any row fell in the ten-years-back window. If one did, the
        ' nine-years-back fallback is skipped.
        Dim flg As Boolean = False
        For i As Integer = 1 To 9

            dr = transdata.HtsB07x01MeisaiData.M_HtsB07x01Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, i)

            ' Step 2 already cleared rows starting before minus10FromCal, so this matches only
            ' rows whose start lies inside the window. Each match is moved into row 0 and its own
            ' slot is emptied. If several rows match, each later one overwrites row 0.
            If (Not dr.IsJigyoNendoDateToNull) AndAlso _
               (minus10FromCal <= CutTime(dr.JigyoNendoDateFrom)) AndAlso _
               (CutTime(dr.JigyoNendoDateFrom) <= minus10ToCal) Then

                MoveB07x01MeisaiRow(dr, BeforeB0701_02M)
                flg = True
            End If
        Next

        ' Fallback: a period starting in the nine-years-back window becomes the oldest kept row,
        ' but only if it ended before HANTEI_KIJUNBI2.
        If Not flg Then
            For i As Integer = 1 To 9

                dr = transdata.HtsB07x01MeisaiData.M_HtsB07x01Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, i)

                If (Not dr.IsJigyoNendoDateFromNull) AndAlso _
                           (CutTime(dr.JigyoNendoDateTo) < HANTEI_KIJUNBI2) AndAlso _
                           (minus9FromCal <= CutTime(dr.JigyoNendoDateFrom)) AndAlso _
                           (CutTime(dr.JigyoNendoDateFrom) <= minus9ToCal) Then

                    MoveB07x01MeisaiRow(dr, BeforeB0701_02M)
                End If
            Next
        End If


        '７）物理的に詰められていない場合、それ以降が詰められる
        For i As Integer = 2 To 9

            ' Looks for the first slot i-1, from 1 upward, that is empty while slot i still has
            ' both dates. Row 0 is never part of this check.
            BeforeB0701_02M = transdata.HtsB07x01MeisaiData.M_HtsB07x01Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, i - 1)
            dr = transdata.HtsB07x01MeisaiData.M_HtsB07x01Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, i)

            If BeforeB0701_02M.IsJigyoNendoDateFromNull AndAlso _
               BeforeB0701_02M.IsJigyoNendoDateToNull AndAlso _
               (Not dr.IsJigyoNendoDateFromNull) AndAlso _
               (Not dr.IsJigyoNendoDateToNull) Then


                ' Shifts rows i to 9 down one slot each, and every move clears its source, so row
                ' 9 ends empty. For example, if row 3 is empty and rows 4 to 9 hold data, they
                ' become rows 3 to 8. Only the first gap is handled, and only by one slot, so two
                ' adjacent empty rows still leave one empty row.
                For j As Integer = i To 9
                    BeforeB0701_02M = transdata.HtsB07x01MeisaiData.M_HtsB07x01Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, j - 1)
                    dr = transdata.HtsB07x01MeisaiData.M_HtsB07x01Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, j)
                    MoveB07x01MeisaiRow(dr, BeforeB0701_02M)
                Next

                Exit For

            End If
        Next

        '５）最終行の事業年度を当期の事業年度とする
        BeforeB0701_02M = transdata.HtsB07x01MeisaiData.M_HtsB07x01Meisai.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, 9)
        ' Row 9 always takes the current period, overwriting whatever it held.
        BeforeB0701_02M.JigyoNendoDateFrom = JigyonendoFromDate
        BeforeB0701_02M.JigyoNendoDateTo = JigyonendoToDate
        Dim B0701 As HtsB07x01Data.M_HtsB07x01Row
        ' This read has no count check, so the B07_x01 summary must contain a row. Its next-period
        ' amounts are still set only while ClearHtsB07x01 has not yet run.
        B0701 = transdata.HtsB07x01Data.M_HtsB07x01(0)
        BeforeB0701_02M.NAoiroSaigaiKojoMisaiSaigai = B0701.NTokiSaigaiYokukiKojoGaku
        BeforeB0701_02M.NAoiroSaigaiKojoMisaiAoiro = B0701.NTokiAoiroYokukiKojoGaku

        ' Flags are set only for non-zero amounts. A zero amount leaves whatever flag row 9
        ' already had.
        If B0701.TokiSaigaiYokukiKojoGaku <> 0 Then
            BeforeB0701_02M.AoiroSaigaiKessonSaigai = True
        End If
        If B0701.TokiAoiroYokukiKojoGaku <> 0 Then
            BeforeB0701_02M.AoiroSaigaiKessonAoiro = True
        End If

    End Sub

    ''' <summary>
    ''' Copies and then clears, leaving the source slot empty. The two rows must differ, or the
    ''' clear would erase the data just copied.
    ''' </summary>
    Private Sub MoveB07x01MeisaiRow(ByVal rowSrc As HtsB07x01MeisaiData.M_HtsB07x01MeisaiRow,
                             ByVal rowDest As HtsB07x01MeisaiData.M_HtsB07x01MeisaiRow)

        CopyB07x01MeisaiRow(rowSrc, rowDest)
        ClearB07x01MeisaiRow(rowSrc)

    End Sub

    ''' <summary>
    ''' Copies exactly the eleven columns that ClearB07x01MeisaiRow nulls, through the N-prefixed
    ''' accessors. Any other columns on the destination keep their values.
    ''' </summary>
    Private Sub CopyB07x01MeisaiRow(ByVal rowSrc As HtsB07x01MeisaiData.M_HtsB07x01MeisaiRow,
                             ByVal rowDest As HtsB07x01MeisaiData.M_HtsB07x01MeisaiRow)

        rowDest.NJigyoNendoDateFrom = rowSrc.NJigyoNendoDateFrom
        rowDest.NJigyoNendoDateTo = rowSrc.NJigyoNendoDateTo
        rowDest.NAoiroSaigaiKessonAoiro = rowSrc.NAoiroSaigaiKessonAoiro
        rowDest.NAoiroSaigaiKessonSaigai = rowSrc.NAoiroSaigaiKessonSaigai
        rowDest.NAoiroSaigaiKojoMisaiAoiro = rowSrc.NAoiroSaigaiKojoMisaiAoiro
        rowDest.NAoiroSaigaiKojoMisaiSaigai = rowSrc.NAoiroSaigaiKojoMisaiSaigai
        rowDest.NAoiroSaigaiKojoMisaiTotal = rowSrc.NAoiroSaigaiKojoMisaiTotal
        rowDest.NAoiroSaigaiTokiKojoGaku = rowSrc.NAoiroSaigaiTokiKojoGaku
        rowDest.NAoiroSaigaiYokukiKojoGaku = rowSrc.NAoiroSaigaiYokukiKojoGaku
        rowDest.NAoiroSaigaiYokukiKojoGakuAoiro = rowSrc.NAoiroSaigaiYokukiKojoGakuAoiro
        rowDest.NAoiroSaigaiYokukiKojoGakuSaigai = rowSrc.NAoiroSaigaiYokukiKojoGakuSaigai

    End Sub

    ''' <summary>
    ''' Empties a detail slot. The re-slotting logic treats a row as empty when both dates are null,
    ''' which this sets.
    ''' </summary>
    Private Sub ClearB07x01MeisaiRow(ByVal rowB07x01Meisai As HtsB07x01MeisaiData.M_HtsB07x01MeisaiRow)

        rowB07x01Meisai.SetJigyoNendoDateFromNull()
        rowB07x01Meisai.SetJigyoNendoDateToNull()
        rowB07x01Meisai.SetAoiroSaigaiKessonAoiroNull()
        rowB07x01Meisai.SetAoiroSaigaiKessonSaigaiNull()
        rowB07x01Meisai.SetAoiroSaigaiKojoMisaiAoiroNull()
        rowB07x01Meisai.SetAoiroSaigaiKojoMisaiSaigaiNull()
        rowB07x01Meisai.SetAoiroSaigaiKojoMisaiTotalNull()
        rowB07x01Meisai.SetAoiroSaigaiTokiKojoGakuNull()
        rowB07x01Meisai.SetAoiroSaigaiYokukiKojoGakuNull()
        rowB07x01Meisai.SetAoiroSaigaiYokukiKojoGakuAoiroNull()
        rowB07x01Meisai.SetAoiroSaigaiYokukiKojoGakuSaigaiNull()

    End Sub

    ''' <summary>
    ''' Resets the first row of the B07_x01 summary. It nulls the next-period carry-over amounts
    ''' that ClearHtsB07x01Meisai copies into row 9, so that method has to run first.
    ''' </summary>
    Private Sub ClearHtsB07x01(ByVal transdata As HtsTransferHojinLogicResultData)
        If 0 = transdata.HtsB07x01Data.M_HtsB07x01.Count Then Exit Sub
        Dim newB07x01 As HtsB07x01Data.M_HtsB07x01Row = transdata.HtsB07x01Data.M_HtsB07x01(0)
        ' This field is reset to the String code "0", unlike the Boolean flags below.
        newB07x01.KessonkinSonkinSannyuKbn = "0"
        newB07x01.KojoMaeShotokuKingakuKbn = False '控除前所得金額の明細書の添付
        newB07x01.SetTokiSaigaiYokukiKojoGakuNull()         '災害次期繰越控除額
        newB07x01.SetTokiAoiroYokukiKojoGakuNull()        '青色次期繰越控除額
        newB07x01.SetSaigaiShuruiNameNull()                                 '災害の種類
        newB07x01.SetSaigaiStopDateNull()                                   '災害のやんだ日
        newB07x01.SetHokenTanaoroshiGakuNull()                              '保険金で補填される部分の金額棚卸資産
        newB07x01.SetHokenKoteiGakuNull()                                   '保険金で補填される部分の金額固定資産等
        newB07x01.SetKampuSaigaiSonshitsuTanaoroshiGakuNull()               '還付災害損失金額棚卸資産
        newB07x01.SetKampuSaigaiSonshitsuKoteiGakuNull()                    '還付災害損失金額固定資産等
        newB07x01.SetChukanSaigaiSonshitsuKurimodoshiTotalNull()            '中間災害損失繰戻額合計
        newB07x01.TokiSaigaiKojoMisumiKessonGakuKbn = False
        newB07x01.TokiSaigaiKurimodoshiGakuKbn = False
        newB07x01.MesshitsuTanaoroshiGakuKbn = False
        newB07x01.MesshitsuKoteiGakuKbn = False
        newB07x01.KaifukuTanaoroshiGakuKbn = False
        newB07x01.KaifukuKoteiGakuKbn = False
        newB07x01.HasseiKakudaiBoshiTanaoroshiGakuKbn = False
        newB07x01.HasseiKakudaiBoshiKoteiGakuKbn = False
        newB07x01.TokiAoiroKojoMisumiKessonGakuKbn = False
        newB07x01.TokiAoiroKurimodoshiGakuKbn = False
    End Sub
#End Region

#Region "B08_x01 受取配当等の益金不算入に関する明細書"

    ''' <summary>
    ''' Nulls the amounts on every row but keeps the rows themselves. An empty table simply skips
    ''' the loop.
    ''' </summary>
    Private Sub ClearHtsB08x01HishihaiMeisai(ByVal transdata As HtsTransferHojinLogicResultData)
        For Each row As HtsB08x01HishihaiMeisaiData.M_HtsB08x01HishihaiMeisaiRow In transdata.HtsB08x01HiShihaiMeisaiData.M_HtsB08x01HishihaiMeisai

            row.SetHishihaiHaitoGakuNull()
            row.SetHishihaiEkiSannyuGakuNull()

        Next
    End Sub

    Private Sub ClearHtsB08x01OtherMeisai(ByVal transdata As HtsTransferHojinLogicResultData)
        For Each row As HtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisaiRow In transdata.HtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisai

            row.SetOtherHaitoGakuNull()
            row.SetOtherEkiSannyuGakuNull()

        Next
    End Sub

    ''' <summary>
    ''' On every row, the holding period, the amounts and the non-dividend rate are nulled together.
    ''' </summary>
    Private Sub ClearHtsB08x01KankeiMeisai(ByVal transdata As HtsTransferHojinLogicResultData)
        For Each row As HtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisaiRow In transdata.HtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisai

            row.SetKankeiHoyuKikanFromNull()
            row.SetKankeiHoyuKikanToNull()
            row.SetKankeiHaitoGakuNull()
            row.SetKankeiEkiSannyuGakuNull()
            row.SetKankeiEkiFusannyuGakuHigaitoRateNull()
            row.SetKankeiRishiSotoGakuNull()
            row.SetKankeiRishiKojoHaitoGakuNull()

        Next
    End Sub

    Private Sub ClearHtsB08x01RenketsuMeisai(ByVal transdata As HtsTransferHojinLogicResultData)
        For Each row As HtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisaiRow In transdata.HtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisai

            row.SetRenketsuHaitoKeisanKikanFromNull()
            row.SetRenketsuHaitoKeisanKikanToNull()
            row.SetRenketsuHaitoGakuNull()

        Next
    End Sub

    ''' <summary>
    ''' Resets the first summary row: its amounts are nulled and the non-inclusion flag is set to
    ''' False.
    ''' </summary>
    Private Sub ClearHtsB08x01(ByVal transdata As HtsTransferHojinLogicResultData)
        If 0 = transdata.HtsB08x01Data.M_HtsB08x01.Count Then Exit Sub
        Dim newB08x01 As HtsB08x01Data.M_HtsB08x01Row = transdata.HtsB08x01Data.M_HtsB08x01(0)

        newB08x01.SetEkikinFusannyuGakuNull()
        newB08x01.EkikinFusannyuGakuKbn = False
        newB08x01.SetTokiShiharaiRishiGakuNull()
        newB08x01.SetFusaiSonkinSannyuGakuNull()
        newB08x01.SetChokaSonkinSannyuGakuNull()
    End Sub

#End Region

#Region "B10_x08"
    ''' <summary>
    ''' Nulls both fund amounts on every detail row. The count check only skips the loop early.
    ''' </summary>
    Private Sub ClearHtsB10x08Meisai(ByVal transdata As HtsTransferHojinLogicResultData)
        If 0 = transdata.HtsB10x08MeisaiData.M_HtsB10x08Meisai.Count Then Exit Sub
        For Each newB10x08Meisai As HtsB10x08MeisaiData.M_HtsB10x08MeisaiRow In transdata.HtsB10x08MeisaiData.M_HtsB10x08Meisai
            newB10x08Meisai.SetTokuteiKikinFutanGakuNull()
            newB10x08Meisai.SetTokuteiKikinSonkinGakuNull()
        Next
    End Sub

    ''' <summary>
    ''' Nulls every listed amount on the first B10_x08 row while keeping the row itself.
    ''' </summary>
    Private Sub ClearHtsB10x08(ByVal transdata As HtsTransferHojinLogicResultData)
        If 0 = transdata.HtsB10x08Data.M_HtsB10x08.Count Then Exit Sub
        Dim newB10x08 As HtsB10x08Data.M_HtsB10x08Row = transdata.HtsB10x08Data.M_HtsB10x08(0)
        newB10x08.SetShahoShinryoGakuNull()
        newB10x08.SetShahoShinryoShahoGakuNull()
        newB10x08.SetShahoSonkinLimitGakuNull()
        newB10x08.SetShahoSonkinKeihiGakuNull()
        newB10x08.SetShahoSonkinShahoKeihiGakuNull()
        newB10x08.SetShahoSonkinGakuNull()
        newB10x08.SetSonkinShunyu2500GakuNull()
        newB10x08.SetSonkinShunyu2500OverGakuNull()
        newB10x08.SetSonkinShunyu3000OverGakuNull()
        newB10x08.SetSonkinShunyu4000OverGakuNull()
        newB10x08.SetSonkinShunyuTotalGakuNull()
        newB10x08.SetSonkinKeihi2500GakuNull()
        newB10x08.SetSonkinKeihi2500OverGakuNull()
        newB10x08.SetSonkinKeihi3000OverGakuNull()
        newB10x08.SetSonkinKeihi4000OverGakuNull()
        newB10x08.SetSonkinKeihiTotalGakuNull()
        newB10x08.SetNogyoJotoGenkaGakuNull()
        newB10x08.SetNogyoJotoKeihiGakuNull()
        newB10x08.SetNogyoJotoGenkaTotalGakuNull()
        newB10x08.SetNogyoKojoShuekiGakuNull()
        newB10x08.SetNogyoKojoGenkaGakuNull()
        newB10x08.SetNogyoTokuKojoGakuNull()
    End Sub
#End Region

#End Region

#End Region

End Class
End Namespace
