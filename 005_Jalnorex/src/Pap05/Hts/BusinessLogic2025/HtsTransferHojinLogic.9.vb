' Prepares carried-over corporate return data for a new fiscal year by resetting current-year
' figures in several tables of the shared HtsTransferHojinLogicResultData. The loss-carryforward
' detail table is reshuffled for each zei code. Slot 0 takes the year falling ten years back and
' expired years are cleared. The remaining years are then packed upward, and slot 9 is stamped
' with the new year and seeded from the summary table M_HtsC06x09. MoveC06x09MeisaiRow,
' CopyC06x09MeisaiRow and ClearC06x09MeisaiRow do the per-row work, and the interim-return header
' gets its month counts set to 6 and its one-off change fields blanked.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.DataAccess2025

Namespace Pap05.Hts.BusinessLogic2025
  Partial Public Class HtsTransferHojinLogic


    ''来年度不均等の明細をクリア
    Private Sub ClearHtsC06x09Meisai(ByVal transdata As HtsTransferHojinLogicResultData)

      ' Values for the JigyoYoshikiKbn key; every slot lookup and the whole reshuffle below run
      ' once for "0" and once for "1".
      Dim zeiMokulist As String() = {"0", "1"}

      Dim countY0582 As Integer

      Dim kojoMisai As HtsC06x09MeisaiData.M_HtsC06x09MeisaiRow
      Dim toki As HtsC06x09MeisaiData.M_HtsC06x09MeisaiRow


      ' JigyoNendoFrom and JigyoNendoTo are the new year's bounds written into slot 9 at the end;
      ' only JigyoNendoTo feeds the window calculation.
      Dim JigyoNendoFrom As Date = Me.Komon.FromJigyoNendo
      Dim JigyoNendoTo As Date = Me.Komon.ToJigyoNendo
      Dim ThisYearFrom As Date
      Dim ThisYearTo As Date

      Dim firstJigyoNendoFrom As Date
      Dim firstJigyoNendoTo As Date

      Dim secondJigyoNendoFrom As Date
      Dim secondJigyoNendoTo As Date

      ' ThisYearFrom and ThisYearTo are both taken from JigyoNendoCalc on JigyoNendoTo with 12,
      ' and every window below is shifted from them by whole years.
      Dim nendo As TsukisuUtil.JigyoNendo = TsukisuUtil.JigyoNendoCalc(JigyoNendoTo, 12L)
      ThisYearFrom = nendo.FromJigyoNendo
      nendo = TsukisuUtil.JigyoNendoCalc(JigyoNendoTo, 12L)
      ThisYearTo = nendo.ToJigyoNendo

      ' Example: for a current year running from April of year N to March of N+1, the first window
      ' is April N-10 to March N-9 and the second is April N-9 to March N-8.
      firstJigyoNendoFrom = ThisYearFrom.AddYears(-10)
      firstJigyoNendoTo = ThisYearTo.AddYears(-10)

      secondJigyoNendoFrom = ThisYearFrom.AddYears(-9)
      secondJigyoNendoTo = ThisYearTo.AddYears(-9)

      ' First pass over every detail row, before any slot is moved: it rolls amounts forward and
      ' empties the current-year and next-year columns.
      For Each kojoMisai In transdata.HtsC06x09MeisaiData.M_HtsC06x09Meisai


        'クリア

        If kojoMisai.YokukiKurikoshiGaku <= 0 Then
          'HTSC06069設定
          kojoMisai.KessonKingakuTou = False
          kojoMisai.SaigaiSonshitsuKin = False
        End If
        ' Rolls the next-year carryforward into the unused-deficit column; this must precede
        ' SetYokukiKurikoshiGakuNull below, which erases the source.
        kojoMisai.NKojoMisaiKessonGaku = kojoMisai.NYokukiKurikoshiGaku

        kojoMisai.SetToukiKojoGakuNull()
        kojoMisai.ToukiKojoGakuKbn = False

        kojoMisai.SetYokukiKurikoshiGakuNull()
        kojoMisai.YokukiKurikoshiGakuKbn = False

      Next

      For Each zei As String In zeiMokulist

        'クリア処理

        'Aoiroクリア
        kojoMisai = transdata.HtsC06x09MeisaiData.M_HtsC06x09Meisai.FindByJimushoIDNaibuIDJigyoYoshikiKbnMeisaiID(MyUserContext.JimushoID, NewNaibuID, zei, 0)
        ' Slot 0 is emptied first so it can receive the ten-years-back entry further down.
        If Not kojoMisai Is Nothing Then
          Me.ClearC06x09MeisaiRow(kojoMisai)
        End If


        '事業年度が10年を超えるものをクリア
        For countY0582 = 1 To 9
          kojoMisai = transdata.HtsC06x09MeisaiData.M_HtsC06x09Meisai.FindByJimushoIDNaibuIDJigyoYoshikiKbnMeisaiID(MyUserContext.JimushoID, NewNaibuID, zei, countY0582)
          ' Drops slots that have no end date or that start before the first window, i.e. years
          ' older than ten back.
          If kojoMisai.IsJigyoNendoDateToNull OrElse CutTime(kojoMisai.JigyoNendoDateFrom) < firstJigyoNendoFrom Then
            'クリア 
            Me.ClearC06x09MeisaiRow(kojoMisai)
          End If
        Next

        '今年度と来年度の明細を見る
        For countY0582 = 1 To 9
          kojoMisai = transdata.HtsC06x09MeisaiData.M_HtsC06x09Meisai.FindByJimushoIDNaibuIDJigyoYoshikiKbnMeisaiID(MyUserContext.JimushoID, NewNaibuID, zei, countY0582)

          ' Drops slots with no start date, and slots that both end before HANTEI_KIJUNBI2 and
          ' start before the second window; rows inside the second window survive for the fallback
          ' move.
          If kojoMisai.IsJigyoNendoDateFromNull OrElse (CutTime(kojoMisai.JigyoNendoDateTo) < HANTEI_KIJUNBI2 AndAlso CutTime(kojoMisai.JigyoNendoDateFrom) < secondJigyoNendoFrom) Then
            'クリア
            Me.ClearC06x09MeisaiRow(kojoMisai)
          End If
        Next


        'Aoiro移動
        toki = transdata.HtsC06x09MeisaiData.M_HtsC06x09Meisai.FindByJimushoIDNaibuIDJigyoYoshikiKbnMeisaiID(MyUserContext.JimushoID, NewNaibuID, zei, 0)
        ' koushinFlag records whether any slot fell in the first window; the second-window
        ' fallback runs only when none did.
        Dim koushinFlag As Boolean = False
        For countY0582 = 1 To 9
          kojoMisai = transdata.HtsC06x09MeisaiData.M_HtsC06x09Meisai.FindByJimushoIDNaibuIDJigyoYoshikiKbnMeisaiID(MyUserContext.JimushoID, NewNaibuID, zei, countY0582)

          ' Each matching slot is copied into slot 0 and then emptied; if several match, each move
          ' overwrites slot 0, so the last one in slot order remains.
          If Not kojoMisai.IsJigyoNendoDateFromNull AndAlso firstJigyoNendoFrom <= CutTime(kojoMisai.JigyoNendoDateFrom) AndAlso CutTime(kojoMisai.JigyoNendoDateFrom) <= firstJigyoNendoTo Then
            '移動
            Me.MoveC06x09MeisaiRow(kojoMisai, toki)
            koushinFlag = True
          End If
        Next

        If koushinFlag = False Then
          '今年度不均等繰越控除レジ更新 0503-5861
          For countY0582 = 1 To 9
            kojoMisai = transdata.HtsC06x09MeisaiData.M_HtsC06x09Meisai.FindByJimushoIDNaibuIDJigyoYoshikiKbnMeisaiID(MyUserContext.JimushoID, NewNaibuID, zei, countY0582)

            ' Fallback: a slot in the second window that ended before HANTEI_KIJUNBI2 moves into
            ' slot 0 instead, with the same last-one-wins overwrite.
            If Not kojoMisai.IsJigyoNendoDateFromNull AndAlso secondJigyoNendoFrom <= CutTime(kojoMisai.JigyoNendoDateFrom) AndAlso CutTime(kojoMisai.JigyoNendoDateFrom) <= secondJigyoNendoTo AndAlso
               CutTime(kojoMisai.JigyoNendoDateTo) < HANTEI_KIJUNBI2 Then
              '移動
              Me.MoveC06x09MeisaiRow(kojoMisai, toki)
            End If
          Next
        End If


        '空いたところに詰める
        For countY0582 = 2 To 9
          ' Finds the first slot n whose predecessor has both dates null while n has both dates,
          ' then shifts slots n to 9 up by one. Example: with slot 3 empty and 4 to 9 filled, 4
          ' moves to 3 and so on until 9 moves to 8, and slot 9 ends empty because each move
          ' clears its source.
          toki = transdata.HtsC06x09MeisaiData.M_HtsC06x09Meisai.FindByJimushoIDNaibuIDJigyoYoshikiKbnMeisaiID(MyUserContext.JimushoID, NewNaibuID, zei, countY0582 - 1)
          kojoMisai = transdata.HtsC06x09MeisaiData.M_HtsC06x09Meisai.FindByJimushoIDNaibuIDJigyoYoshikiKbnMeisaiID(MyUserContext.JimushoID, NewNaibuID, zei, countY0582)

          If toki.IsJigyoNendoDateFromNull AndAlso toki.IsJigyoNendoDateToNull AndAlso _
             Not kojoMisai.IsJigyoNendoDateFromNull AndAlso Not kojoMisai.IsJigyoNendoDateToNull Then

            For countY0518 As Integer = countY0582 To 9
              toki = transdata.HtsC06x09MeisaiData.M_HtsC06x09Meisai.FindByJimushoIDNaibuIDJigyoYoshikiKbnMeisaiID(MyUserContext.JimushoID, NewNaibuID, zei, countY0518 - 1)
              kojoMisai = transdata.HtsC06x09MeisaiData.M_HtsC06x09Meisai.FindByJimushoIDNaibuIDJigyoYoshikiKbnMeisaiID(MyUserContext.JimushoID, NewNaibuID, zei, countY0518)
              MoveC06x09MeisaiRow(kojoMisai, toki)
            Next
            ' Only the first such gap is closed; any later gap further down stays where it is.
            Exit For
          End If
        Next


        'update 10-9
        toki = transdata.HtsC06x09MeisaiData.M_HtsC06x09Meisai.FindByJimushoIDNaibuIDJigyoYoshikiKbnMeisaiID(MyUserContext.JimushoID, NewNaibuID, zei, 9)
        ' Slot 9 is given the new business year. The flags and the amount below are overwritten as
        ' well, and its other amounts were already nulled in the first pass, so it ends up
        ' describing only the new year.
        toki.JigyoNendoDateFrom = JigyoNendoFrom
        toki.JigyoNendoDateTo = JigyoNendoTo

        ' FirstOrDefault gives Nothing when no M_HtsC06x09 row has a positive current-year
        ' carryforward, and both flags are then off. The same row feeds both
        ' zei codes. These amounts must be read before ClearHtsC06x09 nulls them.
        Dim jimuQuery As Global.Jalnorex.Pap05.Hts.Data2025.HtsC06x09Data.M_HtsC06x09Row = (From c In transdata.HtsC06x09Data.M_HtsC06x09 _
                        Where _
                        c.ToukibunYokukiKurikoshiGaku > 0 _
                        Or _
                        c.ToukibunSaigaiYokukiKurikoshiGaku > 0).FirstOrDefault

        If Not jimuQuery Is Nothing AndAlso (0 < jimuQuery.ToukibunYokukiKurikoshiGaku _
           OrElse 0 < jimuQuery.ToukibunSaigaiYokukiKurikoshiGaku) Then
          ' TokiKbn "1" sets KessonKingakuTou and "2" sets SaigaiSonshitsuKin; any other value
          ' leaves both off.
          Select Case jimuQuery.TokiKbn
            Case "1"
              toki.KessonKingakuTou = True
              toki.SaigaiSonshitsuKin = False
            Case "2"
              toki.KessonKingakuTou = False
              toki.SaigaiSonshitsuKin = True
            Case Else
              toki.KessonKingakuTou = False
              toki.SaigaiSonshitsuKin = False
          End Select
        Else
          toki.KessonKingakuTou = False
          toki.SaigaiSonshitsuKin = False
        End If
        ' A missing summary row leaves slot 9 without an unused amount instead of zero.
        If jimuQuery Is Nothing Then
          toki.SetKojoMisaiKessonGakuNull()
        Else
          ' The unused amount is the sum of both carryforwards, for example 300 ordinary plus 200
          ' disaster gives 500.
          toki.NKojoMisaiKessonGaku = jimuQuery.ToukibunYokukiKurikoshiGaku + jimuQuery.ToukibunSaigaiYokukiKurikoshiGaku
        End If

      Next


    End Sub


    Private Sub MoveC06x09MeisaiRow(ByVal row As Global.Jalnorex.Pap05.Hts.Data2025.HtsC06x09MeisaiData.M_HtsC06x09MeisaiRow, ByVal rowdest As Global.Jalnorex.Pap05.Hts.Data2025.HtsC06x09MeisaiData.M_HtsC06x09MeisaiRow)

      ' The copy must come before the clear; reversed, the destination would receive the already
      ' emptied values.
      Me.CopyC06x09MeisaiRow(row, rowdest)
      Me.ClearC06x09MeisaiRow(row)

    End Sub
    ''' <summary>
    ''' Empties a slot by nulling both dates and the three amounts and turning off the four flags;
    ''' the compaction step relies on null dates marking a free slot.
    ''' </summary>
    Private Sub ClearC06x09MeisaiRow(ByVal row As Global.Jalnorex.Pap05.Hts.Data2025.HtsC06x09MeisaiData.M_HtsC06x09MeisaiRow)

      row.SetJigyoNendoDateFromNull()
      row.SetJigyoNendoDateToNull()
      row.KessonKingakuTou = False
      row.SaigaiSonshitsuKin = False
      row.SetKojoMisaiKessonGakuNull()
      row.SetToukiKojoGakuNull()
      row.ToukiKojoGakuKbn = False

      row.SetYokukiKurikoshiGakuNull()
      row.YokukiKurikoshiGakuKbn = False

    End Sub
    ''' <summary>
    ''' Copies through the N-prefixed accessors the same nine columns that ClearC06x09MeisaiRow
    ''' resets, so a move transfers everything a clear removes.
    ''' </summary>
    Private Sub CopyC06x09MeisaiRow(ByVal srcrow As Global.Jalnorex.Pap05.Hts.Data2025.HtsC06x09MeisaiData.M_HtsC06x09MeisaiRow, ByVal destrow As Global.Jalnorex.Pap05.Hts.Data2025.HtsC06x09MeisaiData.M_HtsC06x09MeisaiRow)
      destrow.NJigyoNendoDateFrom = srcrow.NJigyoNendoDateFrom
      destrow.NJigyoNendoDateTo = srcrow.NJigyoNendoDateTo
      destrow.NKessonKingakuTou = srcrow.NKessonKingakuTou
      destrow.NSaigaiSonshitsuKin = srcrow.NSaigaiSonshitsuKin
      destrow.NKojoMisaiKessonGaku = srcrow.NKojoMisaiKessonGaku

      destrow.NToukiKojoGaku = srcrow.NToukiKojoGaku
      destrow.NToukiKojoGakuKbn = srcrow.NToukiKojoGakuKbn
      destrow.NYokukiKurikoshiGaku = srcrow.NYokukiKurikoshiGaku
      destrow.NYokukiKurikoshiGakuKbn = srcrow.NYokukiKurikoshiGakuKbn


    End Sub

    ''C0627・9;地方税への欠損金の控除前所得金額調整措置用明細情報
    Private Sub ClearHtsC06x09(ByVal transdata As HtsTransferHojinLogicResultData)


      If transdata.HtsC06x09Data.M_HtsC06x09.Count = 0 Then Return

      Dim r As HtsC06x09Data.M_HtsC06x09Row
      ' Resets every summary row, including both current-year carryforward amounts that
      ' ClearHtsC06x09Meisai reads to seed slot 9.
      For Each r In transdata.HtsC06x09Data.M_HtsC06x09
        'クリア
        r.KojoMaeShotokuKingakuKbn = False
        r.SetToukibunKojoMisaiKessonGakuNull()
        r.ToukibunSaigaiKojoMisaiKessonGakuKbn = False
        r.SetToukibunSaigaiYokukiKurikoshiGakuNull()
        r.ToukibunAoiroKojoMisaiKessonGakuKbn = False

        r.SetToukibunYokukiKurikoshiGakuNull()

        r.SetTokiKessonGakuNull()
        r.SetSaigaiSonshitsuGakuNull()
        r.SetHokenKingakuNull()

      Next

    End Sub
    ''C0625・27;所得金額又は欠損金額の計算明細書（中小企業者の準備金方式による貸倒引当金の繰入額の損金算入に関する特例用）
    Private Sub ClearHtsC06x11(ByVal transdata As HtsTransferHojinLogicResultData)

      If transdata.HtsC06x11Data.M_HtsC06x11.Count = 0 Then Return

      Dim r As HtsC06x11Data.M_HtsC06x11Row
      ' Every row has five amounts nulled and its KurikoshiKessonGakuKbn flag switched off.
      For Each r In transdata.HtsC06x11Data.M_HtsC06x11
        'クリア
        r.SetSaimuMenjoGakuNull()
        r.SetShizaiTeikyoGakuNull()
        r.SetShizaiTeikyoOtherGakuNull()
        r.SetKurikoshiKessonGakuNull()
        r.KurikoshiKessonGakuKbn = False
        r.SetShihonTotalNull()

      Next

    End Sub
    ''X06y04x03;法人税の中間申告書第１面
    Private Sub ClearHtsY06x04x03(ByVal transdata As HtsTransferHojinLogicResultData)

      If transdata.HtsY06x04x03Data.M_HtsY06x04x03.Count = 0 Then Return
      ' Only the first row is adjusted; any further rows are left unchanged.
      Dim r As HtsY06x04x03Data.M_HtsY06x04x03Row = transdata.HtsY06x04x03Data.M_HtsY06x04x03(0)

      '「６」セット
      With r

        ' String.Empty.Equals is false for Nothing as well as for non-empty text, so a Nothing
        ' field counts as filled. ShuTsuki becomes 6 when any of the five fields is filled and
        ' keeps its old value when all are empty.
        If String.Empty.Equals(.ShuName) AndAlso _
           String.Empty.Equals(.ShuAddress) AndAlso _
           String.Empty.Equals(.ShuAddressChome) AndAlso _
           String.Empty.Equals(.ShuAddressBan) AndAlso _
           String.Empty.Equals(.ShuAddressGo) Then
        Else
          .ShuTsuki = 6
        End If
        ' Each of the 23 office entries whose name is not empty, including a Nothing name, gets
        ' month count 6; entries with an empty name keep their count.
        If Not String.Empty.Equals(.JimushoName1) Then .Tsuki1 = 6
        If Not String.Empty.Equals(.JimushoName2) Then .Tsuki2 = 6
        If Not String.Empty.Equals(.JimushoName3) Then .Tsuki3 = 6
        If Not String.Empty.Equals(.JimushoName4) Then .Tsuki4 = 6
        If Not String.Empty.Equals(.JimushoName5) Then .Tsuki5 = 6
        If Not String.Empty.Equals(.JimushoName6) Then .Tsuki6 = 6
        If Not String.Empty.Equals(.JimushoName7) Then .Tsuki7 = 6
        If Not String.Empty.Equals(.JimushoName8) Then .Tsuki8 = 6
        If Not String.Empty.Equals(.JimushoName9) Then .Tsuki9 = 6
        If Not String.Empty.Equals(.JimushoName10) Then .Tsuki10 = 6
        If Not String.Empty.Equals(.JimushoName11) Then .Tsuki11 = 6
        If Not String.Empty.Equals(.JimushoName12) Then .Tsuki12 = 6
        If Not String.Empty.Equals(.JimushoName13) Then .Tsuki13 = 6
        If Not String.Empty.Equals(.JimushoName14) Then .Tsuki14 = 6
        If Not String.Empty.Equals(.JimushoName15) Then .Tsuki15 = 6
        If Not String.Empty.Equals(.JimushoName16) Then .Tsuki16 = 6
        If Not String.Empty.Equals(.JimushoName17) Then .Tsuki17 = 6
        If Not String.Empty.Equals(.JimushoName18) Then .Tsuki18 = 6
        If Not String.Empty.Equals(.JimushoName19) Then .Tsuki19 = 6
        If Not String.Empty.Equals(.JimushoName20) Then .Tsuki20 = 6
        If Not String.Empty.Equals(.JimushoName21) Then .Tsuki21 = 6
        If Not String.Empty.Equals(.JimushoName22) Then .Tsuki22 = 6
        If Not String.Empty.Equals(.JimushoName23) Then .Tsuki23 = 6


        ' The Secchi, Haishi and Old fields are nulled so they do not carry into the new period's
        ' return.
        .SetSecchiDateNull()
        .SetSecchiNameNull()
        .SetSecchiAddressNull()
        .SetHaishiDateNull()
        .SetHaishiNameNull()
        .SetHaishiAddressNull()
        .SetOldDateNull()
        .SetOldTsukiNull()
        .SetOldNameNull()
        .SetOldAddressNull()

        '★特例割における州内で事業を行う期間が１年未満　年額表示
        .SpecialShuOverNengakuKbn = False
        '★特例割における州内で事業を行う期間が１年未満　均等割額　増額
        .SpecialShuOverCalcUpKbn = False
        '★特例割における州内で事業を行う期間が１年未満　均等割額　減額
        .SpecialShuOverCalcDownKbn = False

        ''★特例割における州内で事業を行う期間が１年未満　年額表示
        .SpecialShuUnderNengakuKbn = False
        ''★特例割における州内で事業を行う期間が１年未満　均等割額　増額
        .SpecialShuUnderCalcUpKbn = False
        ''★特例割における州内で事業を行う期間が１年未満　均等割額　減額
        .SpecialShuUnderCalcDownKbn = False

        '★特例割における事務所等で事業を行う期間が１年未満　年額表示
        .SpecialJuOverNengakuKbn = False
        '★特例割における事務所等で事業を行う期間が１年未満　均等割額　増額
        .SpecialJuOverCalcUpKbn = False
        '★特例割における事務所等で事業を行う期間が１年未満　均等割額　減額
        .SpecialJuOverCalcDownKbn = False

        '★特例割における事務所等で事業を行う期間が１年未満　年額表示
        .SpecialJuUnderNengakuKbn = False
        '★特例割における事務所等で事業を行う期間が１年未満　均等割額　増額
        .SpecialJuUnderCalcUpKbn = False
        '★特例割における事務所等で事業を行う期間が１年未満　均等割額　減額
        .SpecialJuUnderCalcDownKbn = False

        '★標準割における　他道府県内で事業を行う期間が１年未満　年額表示
        .OtherDofukenNengakuKbn = False
        '★標準割における　他道府県内で事業を行う期間が１年未満　均等割額　増額
        .OtherDofukenCalcKbn = False

        '★標準割における　その他で事業を行う期間が１年未満　年額表示
        .OtherSpecialOverNengakuKbn = False
        '★標準割における　その他で事業を行う期間が１年未満　均等割額　増額
        .OtherSpecialOverCalcUpKbn = False
        '★標準割における　その他で事業を行う期間が１年未満　均等割額　減額
        .OtherSpecialOverCalcDownKbn = False

        '★標準割における　その他で事業を行う期間が１年未満　年額表示
        .OtherSpecialUnderNengakuKbn = False
        '★標準割における　その他で事業を行う期間が１年未満　均等割額　増額
        .OtherSpecialUnderCalcUpKbn = False
        '★標準割における　その他で事業を行う期間が１年未満　均等割額　減額
        .OtherSpecialUnderCalcDownKbn = False

        '州内お約束
        If .SpecialShuOverTsukiUp <> 0 Then .SpecialShuOverTsukiUp = 6

        ' Each nonzero month count is normalised to 6, while a zero count stays zero.
        If .SpecialShuOverTsukiDown <> 0 Then .SpecialShuOverTsukiDown = 6

        '州内補３お約束
        If .SpecialShuUnderTsukiUp <> 0 Then .SpecialShuUnderTsukiUp = 6

        If .SpecialShuUnderTsukiDown <> 0 Then .SpecialShuUnderTsukiDown = 6

        '州外お約束
        If .SpecialJuOverTsukiUp <> 0 Then .SpecialJuOverTsukiUp = 6

        If .SpecialJuOverTsukiDown <> 0 Then .SpecialJuOverTsukiDown = 6

        '州外補３お約束
        If .SpecialJuUnderTsukiUp <> 0 Then .SpecialJuUnderTsukiUp = 6

        If .SpecialJuUnderTsukiDown <> 0 Then .SpecialJuUnderTsukiDown = 6

        '標準その他
        If .OtherDofukenTsuki <> 0 Then .OtherDofukenTsuki = 6

        If .OtherSpecialOverTsukiUp <> 0 Then .OtherSpecialOverTsukiUp = 6

        If .OtherSpecialOverTsukiDown <> 0 Then .OtherSpecialOverTsukiDown = 6

        If .OtherSpecialUnderTsukiUp <> 0 Then .OtherSpecialUnderTsukiUp = 6

        If .OtherSpecialUnderTsukiDown <> 0 Then .OtherSpecialUnderTsukiDown = 6

      End With

    End Sub

  End Class

End Namespace
