Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.BusinessLogic2025
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.BusinessLogic2025

    Partial Public Class HtsTransferHojinLogic
        ''' <summary>控除所得金額明細書に転記削除する</summary>
        ''' <param name="transdata">トランザクションデータ</param>
        Private Sub ClearHtsChokaKoseigakuMeisai(ByVal transdata As HtsTransferHojinLogicResultData)


            ' Each array lists one carryover slot per row, with four column names: From date, To
            ' date, deductible amount for the period, and excess amount. A row counts as empty
            ' when both dates are DBNull and both amounts compare as zero through
            ' NullReplace.NDec. By the end, the used slots are packed toward index 0, and this
            ' year's amount sits in the last used slot.
            Dim chushoKeizaiTokubetsuShien As String(,) = New String(,) _
                 {{"OkinawaKikaishutokuJigyonendoFrom1", "OkinawaKikaishutokuJigyonendoTo1", _
                   "OkinawaKikaishutokuTokiKojoKanogaku1", "OkinawaKikaishutokuChokaKoseigaku1"}, _
                  {"OkinawaKikaishutokuJigyonendoFrom2", "OkinawaKikaishutokuJigyonendoTo2", _
                   "OkinawaKikaishutokuTokiKojoKanogaku2", "OkinawaKikaishutokuChokaKoseigaku2"}, _
                  {"OkinawaKikaishutokuJigyonendoFrom3", "OkinawaKikaishutokuJigyonendoTo3", _
                   "OkinawaKikaishutokuTokiKojoKanogaku3", "OkinawaKikaishutokuChokaKoseigaku3"}, _
                  {"OkinawaKikaishutokuJigyonendoFrom4", "OkinawaKikaishutokuJigyonendoTo4", _
                   "OkinawaKikaishutokuTokiKojoKanogaku4", "OkinawaKikaishutokuChokaKoseigaku4"}}

            ' Every entry is looked up by string through ChokaAfter.Item, so each name must match
            ' a column of the row exactly. A name that matches no column fails at run time when it
            ' is first used. The second row's excess column carries Toki in its name, and so does
            ' its clear call below. This two-slot table has no compaction loop. Instead, the
            ' explicit moves further down pack it, and this year's amount is placed at index 1.
            Dim chushoTokuteiKeieiKojo As String(,) = New String(,) _
                      {{"ChushoTokuteiKeieiKojoJigyonendoFrom1", "ChushoTokuteiKeieiKojoJigyonendoTo1", _
                        "ChushoTokuteiKeieiKojoTokiKojoKanogaku1", "ChushoTokuteiKeieiKojoChokaKoseigaku1"}, _
                       {"ChushoTokuteiKeieiKojoJigyonendoFrom2", "ChushoTokuteiKeieiKojoJigyonendoTo2", _
                        "ChushoTokuteiKeieiKojoTokiKojoKanogaku2", "ChushoTokuteiKeieiKojoTokiChokaKoseigaku2"}}

            ' fukko has four rows, so its last slot is index 3, which the placement step below
            ' hardcodes. Adding or removing a row here also means changing that index, along with
            ' the bounds of the single shift pass.
            Dim fukko As String(,) = New String(,) _
                      {{"FukkoSangyoKikaiShutokuJigyonendoFrom1", "FukkoSangyoKikaiShutokuJigyonendoTo1", "FukkoSangyoKikaiShutokuTokiKojoKanogaku1", "FukkoSangyoKikaiShutokuChokaKoseigaku1"}, _
                      {"FukkoSangyoKikaiShutokuJigyonendoFrom2", "FukkoSangyoKikaiShutokuJigyonendoTo2", "FukkoSangyoKikaiShutokuTokiKojoKanogaku2", "FukkoSangyoKikaiShutokuChokaKoseigaku2"}, _
                      {"FukkoSangyoKikaiShutokuJigyonendoFrom3", "FukkoSangyoKikaiShutokuJigyonendoTo3", "FukkoSangyoKikaiShutokuTokiKojoKanogaku3", "FukkoSangyoKikaiShutokuChokaKoseigaku3"}, _
                      {"FukkoSangyoKikaiShutokuJigyonendoFrom4", "FukkoSangyoKikaiShutokuJigyonendoTo4", "FukkoSangyoKikaiShutokuTokiKojoKanogaku4", "FukkoSangyoKikaiShutokuChokaKoseigaku4"}}


            ' Column 2 here is named KojoKanogaku, without Toki. With only three rows, this
            ' table's last slot is index 2, and the placement step below uses that literal index.
            Dim sangyoKyosoryoku As String(,) = New String(,) _
                      {{"SangyoKyosoryokuHandotaiJigyonendoFrom1", "SangyoKyosoryokuHandotaiJigyonendoTo1", "SangyoKyosoryokuHandotaiKojoKanogaku1", "SangyoKyosoryokuHandotaiChokaKoseigaku1"}, _
                      {"SangyoKyosoryokuHandotaiJigyonendoFrom2", "SangyoKyosoryokuHandotaiJigyonendoTo2", "SangyoKyosoryokuHandotaiKojoKanogaku2", "SangyoKyosoryokuHandotaiChokaKoseigaku2"}, _
                      {"SangyoKyosoryokuHandotaiJigyonendoFrom3", "SangyoKyosoryokuHandotaiJigyonendoTo3", "SangyoKyosoryokuHandotaiKojoKanogaku3", "SangyoKyosoryokuHandotaiChokaKoseigaku3"}}

            ' sangyoKyosoryokuTokutei repeats the four-slot layout of fukko. It goes through the
            ' same sequence: expire old rows, shift once to free slot 3, place this year's amount,
            ' then compact.
            Dim sangyoKyosoryokuTokutei As String(,) = New String(,) _
              {{"SangyoKyosoryokuTokuteiJigyonendoFrom1", "SangyoKyosoryokuTokuteiJigyonendoTo1", "SangyoKyosoryokuTokuteiKojoKanogaku1", "SangyoKyosoryokuTokuteiChokaKoseigaku1"}, _
              {"SangyoKyosoryokuTokuteiJigyonendoFrom2", "SangyoKyosoryokuTokuteiJigyonendoTo2", "SangyoKyosoryokuTokuteiKojoKanogaku2", "SangyoKyosoryokuTokuteiChokaKoseigaku2"}, _
              {"SangyoKyosoryokuTokuteiJigyonendoFrom3", "SangyoKyosoryokuTokuteiJigyonendoTo3", "SangyoKyosoryokuTokuteiKojoKanogaku3", "SangyoKyosoryokuTokuteiChokaKoseigaku3"}, _
              {"SangyoKyosoryokuTokuteiJigyonendoFrom4", "SangyoKyosoryokuTokuteiJigyonendoTo4", "SangyoKyosoryokuTokuteiKojoKanogaku4", "SangyoKyosoryokuTokuteiChokaKoseigaku4"}}

            ' Index (0) assumes each table already holds a row; an empty table throws here.
            ' Tokubetsu supplies this year's deductible amounts, and every write goes to
            ' ChokaAfter in transdata.
            Dim Tokubetsu As HtsTokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisaiRow = mBeforeTransData.HtsTokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisai(0)
            Dim ChokaBefore As HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisaiRow = mBeforeTransData.HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisai(0)
            ' ChokaAfter is read as well as written. The expiry tests and shifts act on whatever
            ' values the transdata row already holds when this method runs, not on the rows in
            ' mBeforeTransData.
            Dim ChokaAfter As HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisaiRow = transdata.HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisai(0)

            'クリア領域
            ChokaAfter.SetChushoKikaiShutokuChokaKoseigaku1Null()
            ' ChushoKikaiShutoku has no slot table below, so its two excess columns end up null
            ' and nothing later in this method fills them.
            ChokaAfter.SetChushoKikaiShutokuChokaKoseigaku2Null()
            ' With every Okinawa excess column nulled, an Okinawa slot counts as empty as soon as
            ' its two dates are DBNull and its deductible amount compares as zero. The expiry loop
            ' below relies on this to leave expired rows empty.
            ChokaAfter.SetOkinawaKikaishutokuChokaKoseigaku1Null()
            ChokaAfter.SetOkinawaKikaishutokuChokaKoseigaku2Null()
            ChokaAfter.SetOkinawaKikaishutokuChokaKoseigaku3Null()
            ChokaAfter.SetOkinawaKikaishutokuChokaKoseigaku4Null()
            ' Both ChushoTokuteiKeieiKojo excess columns are nulled here, so the explicit
            ' emptiness tests on slots 0 and 1 further down depend only on dates and deductible
            ' amounts.
            ChokaAfter.SetChushoTokuteiKeieiKojoChokaKoseigaku1Null()
            ChokaAfter.SetChushoTokuteiKeieiKojoTokiChokaKoseigaku2Null()
            ' The fukko excess columns are cleared the same way. An expired fukko row then becomes
            ' fully empty once the loop below blanks its other three columns.
            ChokaAfter.SetFukkoSangyoKikaiShutokuChokaKoseigaku1Null()
            ChokaAfter.SetFukkoSangyoKikaiShutokuChokaKoseigaku2Null()
            ChokaAfter.SetFukkoSangyoKikaiShutokuChokaKoseigaku3Null()
            ChokaAfter.SetFukkoSangyoKikaiShutokuChokaKoseigaku4Null()
            ' Only the ChushoTokuteiKeieiKojo slots have their Kbn flags reset; the flags of the
            ' other blocks keep their values.
            ChokaAfter.ChushoTokuteiKeieiKojoJigyonendoFrom1Kbn = False
            ChokaAfter.ChushoTokuteiKeieiKojoJigyonendoTo1Kbn = False
            ChokaAfter.ChushoTokuteiKeieiKojoTokiKojoKanogaku1Kbn = False
            ChokaAfter.ChushoTokuteiKeieiKojoJigyonendoFrom2Kbn = False
            ChokaAfter.ChushoTokuteiKeieiKojoJigyonendoTo2Kbn = False
            ChokaAfter.ChushoTokuteiKeieiKojoTokiKojoKanogaku2Kbn = False
            ' Only KyuyoUp slots 2 through 10 are nulled here. No later step in this method reads
            ' or writes any KyuyoUp column.
            ChokaAfter.SetKyuyoUpKojoChokaKoseigaku2Null()
            ChokaAfter.SetKyuyoUpKojoChokaKoseigaku3Null()
            ChokaAfter.SetKyuyoUpKojoChokaKoseigaku4Null()
            ChokaAfter.SetKyuyoUpKojoChokaKoseigaku5Null()
            ChokaAfter.SetKyuyoUpKojoChokaKoseigaku6Null()
            ChokaAfter.SetKyuyoUpKojoChokaKoseigaku7Null()
            ChokaAfter.SetKyuyoUpKojoChokaKoseigaku8Null()
            ChokaAfter.SetKyuyoUpKojoChokaKoseigaku9Null()
            ChokaAfter.SetKyuyoUpKojoChokaKoseigaku10Null()
            ' Three Handotai and four Tokutei excess columns are cleared, one for each row of
            ' sangyoKyosoryoku and sangyoKyosoryokuTokutei. Every slot of those tables therefore
            ' starts this method with a null excess amount.
            ChokaAfter.SetSangyoKyosoryokuHandotaiChokaKoseigaku1Null()
            ChokaAfter.SetSangyoKyosoryokuHandotaiChokaKoseigaku2Null()
            ChokaAfter.SetSangyoKyosoryokuHandotaiChokaKoseigaku3Null()
            ChokaAfter.SetSangyoKyosoryokuTokuteiChokaKoseigaku1Null()
            ChokaAfter.SetSangyoKyosoryokuTokuteiChokaKoseigaku2Null()
            ChokaAfter.SetSangyoKyosoryokuTokuteiChokaKoseigaku3Null()
            ChokaAfter.SetSangyoKyosoryokuTokuteiChokaKoseigaku4Null()

            ' Expiry cutoffs are taken from NewKomon, while the dates written into new rows come
            ' from Komon.
            With NewKomon
                ' Cutoffs are counted back from the start of the new period, and the comparisons
                ' below are strict. If the period starts on day D, a four-year block keeps a row
                ' starting exactly on D minus four years and drops one starting a day earlier.
                ' ChushoTokuteiKeieiKojo uses the one-year cutoff, sangyoKyosoryoku uses three
                ' years, and the Okinawa, fukko and sangyoKyosoryokuTokutei blocks use four years.
                Dim newTokureiKomon As Date = .FromJigyoNendo.AddYears(-1)   '過去一年
                ' AddYears keeps the month and day where it can. From a period start on 29
                ' February it lands on 28 February in a non-leap year, which moves that cutoff by
                ' one day.
                Dim from3years As Date = .FromJigyoNendo.AddYears(-3)        '遡り2年      
                ' Three of the five blocks compare against this one value, so changing it shifts
                ' expiry for all three at once.
                Dim from4years As Date = .FromJigyoNendo.AddYears(-4)        '遡り3年 

                ' A row whose From date is earlier than the cutoff loses its From date, To date
                ' and deductible amount. Column 3 is not touched because the clear block above
                ' already nulled every excess amount. A row with a DBNull From date is never
                ' expired, whatever its other columns hold.
                For i As Integer = 0 To chushoTokuteiKeieiKojo.GetLength(0) - 1
                    ' The DBNull test has to come first, because CDate throws when given DBNull. A
                    ' slot with no From date therefore skips the date comparison entirely.
                    If Not IsDBNull(ChokaAfter.Item(chushoTokuteiKeieiKojo(i, 0))) Then
                        ' A slot dated before the one-year cutoff is expired. With only two slots,
                        ' an expired slot 0 leaves a gap, and the first move step below fills it
                        ' from slot 1.
                        If CDate(ChokaAfter.Item(chushoTokuteiKeieiKojo(i, 0))) < newTokureiKomon Then
                            ' Blanking From, To and the deductible amount, with the excess already
                            ' null, makes the row match the empty test that every later step uses.
                            ChokaAfter.Item(chushoTokuteiKeieiKojo(i, 0)) = DBNull.Value
                            ChokaAfter.Item(chushoTokuteiKeieiKojo(i, 1)) = DBNull.Value
                            ChokaAfter.Item(chushoTokuteiKeieiKojo(i, 2)) = DBNull.Value
                            Continue For
                        End If
                    End If
                Next

                ' Expiry only blanks rows in place and never shifts them. Writing E for an empty
                ' slot, [A, B, C, D] with A and B too old becomes [E, E, C, D]. The shift and
                ' compaction passes below then close the gaps.
                For i As Integer = 0 To chushoKeizaiTokubetsuShien.GetLength(0) - 1
                    If Not IsDBNull(ChokaAfter.Item(chushoKeizaiTokubetsuShien(i, 0))) Then
                        If CDate(ChokaAfter.Item(chushoKeizaiTokubetsuShien(i, 0))) < from4years Then
                            ChokaAfter.Item(chushoKeizaiTokubetsuShien(i, 0)) = DBNull.Value
                            ChokaAfter.Item(chushoKeizaiTokubetsuShien(i, 1)) = DBNull.Value
                            ChokaAfter.Item(chushoKeizaiTokubetsuShien(i, 2)) = DBNull.Value
                            Continue For
                        End If
                    End If
                Next

                ' The fukko rows are expired against the same four-year cutoff as the Okinawa
                ' rows. A From date that survives in one block survives in the other.
                For i As Integer = 0 To fukko.GetLength(0) - 1
                    If Not IsDBNull(ChokaAfter.Item(fukko(i, 0))) Then
                        If CDate(ChokaAfter.Item(fukko(i, 0))) < from4years Then
                            ChokaAfter.Item(fukko(i, 0)) = DBNull.Value
                            ChokaAfter.Item(fukko(i, 1)) = DBNull.Value
                            ChokaAfter.Item(fukko(i, 2)) = DBNull.Value
                            Continue For
                        End If
                    End If
                Next

                ' sangyoKyosoryoku is the only block tested against from3years. A row survives
                ' only if its From date is not earlier than three years before the new period
                ' start.
                For i As Integer = 0 To sangyoKyosoryoku.GetLength(0) - 1
                    If Not IsDBNull(ChokaAfter.Item(sangyoKyosoryoku(i, 0))) Then
                        If CDate(ChokaAfter.Item(sangyoKyosoryoku(i, 0))) < from3years Then
                            ChokaAfter.Item(sangyoKyosoryoku(i, 0)) = DBNull.Value
                            ChokaAfter.Item(sangyoKyosoryoku(i, 1)) = DBNull.Value
                            ChokaAfter.Item(sangyoKyosoryoku(i, 2)) = DBNull.Value
                            Continue For
                        End If
                    End If
                Next

                ' The sangyoKyosoryokuTokutei rows share from4years with the Okinawa and fukko
                ' blocks, and any gaps left here are closed after this year's amount is placed.
                For i As Integer = 0 To sangyoKyosoryokuTokutei.GetLength(0) - 1
                    If Not IsDBNull(ChokaAfter.Item(sangyoKyosoryokuTokutei(i, 0))) Then
                        If CDate(ChokaAfter.Item(sangyoKyosoryokuTokutei(i, 0))) < from4years Then
                            ChokaAfter.Item(sangyoKyosoryokuTokutei(i, 0)) = DBNull.Value
                            ChokaAfter.Item(sangyoKyosoryokuTokutei(i, 1)) = DBNull.Value
                            ChokaAfter.Item(sangyoKyosoryokuTokutei(i, 2)) = DBNull.Value

                            Continue For
                        End If
                    End If
                Next

                '中小企業者移動'
                If IsDBNull(ChokaAfter.Item(chushoTokuteiKeieiKojo(0, 0))) AndAlso IsDBNull(ChokaAfter.Item(chushoTokuteiKeieiKojo(0, 1))) _
                AndAlso NullReplace.NDec(ChokaAfter.Item(chushoTokuteiKeieiKojo(0, 2))) = 0 AndAlso NullReplace.NDec(ChokaAfter.Item(chushoTokuteiKeieiKojo(0, 3))) = 0 Then

                    ' This step runs only when slot 0 is empty. If slot 1 is empty too, the empty
                    ' branch leaves both slots alone. Otherwise the row in slot 1 is pulled down
                    ' to slot 0, freeing slot 1 for this year's amount. For example, [E, B]
                    ' becomes [B, E].
                    If IsDBNull(ChokaAfter.Item(chushoTokuteiKeieiKojo(1, 0))) AndAlso IsDBNull(ChokaAfter.Item(chushoTokuteiKeieiKojo(1, 1))) _
               AndAlso NullReplace.NDec(ChokaAfter.Item(chushoTokuteiKeieiKojo(1, 2))) = 0 AndAlso NullReplace.NDec(ChokaAfter.Item(chushoTokuteiKeieiKojo(1, 3))) = 0 Then
                    Else
                        ' Each column is copied down before its source is set to DBNull. Reversing
                        ' the pair would copy DBNull and lose the value.
                        ChokaAfter.Item(chushoTokuteiKeieiKojo(0, 0)) = ChokaAfter.Item(chushoTokuteiKeieiKojo(1, 0))
                        ChokaAfter.Item(chushoTokuteiKeieiKojo(1, 0)) = DBNull.Value
                        ChokaAfter.Item(chushoTokuteiKeieiKojo(0, 1)) = ChokaAfter.Item(chushoTokuteiKeieiKojo(1, 1))
                        ChokaAfter.Item(chushoTokuteiKeieiKojo(1, 1)) = DBNull.Value
                        ChokaAfter.Item(chushoTokuteiKeieiKojo(0, 2)) = ChokaAfter.Item(chushoTokuteiKeieiKojo(1, 2))
                        ChokaAfter.Item(chushoTokuteiKeieiKojo(1, 2)) = DBNull.Value
                        ChokaAfter.Item(chushoTokuteiKeieiKojo(0, 3)) = ChokaAfter.Item(chushoTokuteiKeieiKojo(1, 3))
                        ChokaAfter.Item(chushoTokuteiKeieiKojo(1, 3)) = DBNull.Value
                    End If
                End If

                ' Slot 1 takes this year's amount. When slot 1 is empty, the amount becomes a new
                ' row. Otherwise it is added to the amount already there, under that row's dates.
                ' Column 3 of a new row stays DBNull because every excess amount was cleared at
                ' the top.
                If IsDBNull(ChokaAfter.Item(chushoTokuteiKeieiKojo(1, 0))) AndAlso IsDBNull(ChokaAfter.Item(chushoTokuteiKeieiKojo(1, 1))) _
                AndAlso NullReplace.NDec(ChokaAfter.Item(chushoTokuteiKeieiKojo(1, 2))) = 0 AndAlso NullReplace.NDec(ChokaAfter.Item(chushoTokuteiKeieiKojo(1, 3))) = 0 Then
                    ' Writing the Komon dates makes slot 1 non-empty even when this year's amount
                    ' is zero. The second move step below then still treats it as a row and can
                    ' shift it into slot 0.
                    ChokaAfter.Item(chushoTokuteiKeieiKojo(1, 2)) = Tokubetsu.ChushoTokuteiKeieiKojoKojoKanogakuToki
                    ChokaAfter.Item(chushoTokuteiKeieiKojo(1, 0)) = Komon.FromJigyoNendo
                    ChokaAfter.Item(chushoTokuteiKeieiKojo(1, 1)) = Komon.ToJigyoNendo
                Else
                    ' This branch runs only when slot 1 still holds an unexpired row after the
                    ' first move, which happens when slot 0 was also occupied. NDec reads the
                    ' stored amount before the sum. For example, 300000 already in slot 1 plus
                    ' 120000 for this year gives 420000, under the row's existing dates.
                    ChokaAfter.Item(chushoTokuteiKeieiKojo(1, 2)) = NullReplace.NDec(ChokaAfter.Item(chushoTokuteiKeieiKojo(1, 2))) + Tokubetsu.ChushoTokuteiKeieiKojoKojoKanogakuToki
                End If
                '中小企業者移動
                If IsDBNull(ChokaAfter.Item(chushoTokuteiKeieiKojo(0, 0))) AndAlso IsDBNull(ChokaAfter.Item(chushoTokuteiKeieiKojo(0, 1))) _
                             AndAlso NullReplace.NDec(ChokaAfter.Item(chushoTokuteiKeieiKojo(0, 2))) = 0 AndAlso NullReplace.NDec(ChokaAfter.Item(chushoTokuteiKeieiKojo(0, 3))) = 0 Then


                    ' This second move handles the case where both slots were empty before
                    ' placement. The row just created in slot 1 drops to slot 0, so [E, E] ends as
                    ' [N, E], where N is the new row.
                    ChokaAfter.Item(chushoTokuteiKeieiKojo(0, 0)) = ChokaAfter.Item(chushoTokuteiKeieiKojo(1, 0))
                    ChokaAfter.Item(chushoTokuteiKeieiKojo(1, 0)) = DBNull.Value
                    ChokaAfter.Item(chushoTokuteiKeieiKojo(0, 1)) = ChokaAfter.Item(chushoTokuteiKeieiKojo(1, 1))
                    ChokaAfter.Item(chushoTokuteiKeieiKojo(1, 1)) = DBNull.Value
                    ChokaAfter.Item(chushoTokuteiKeieiKojo(0, 2)) = ChokaAfter.Item(chushoTokuteiKeieiKojo(1, 2))
                    ChokaAfter.Item(chushoTokuteiKeieiKojo(1, 2)) = DBNull.Value
                    ChokaAfter.Item(chushoTokuteiKeieiKojo(0, 3)) = ChokaAfter.Item(chushoTokuteiKeieiKojo(1, 3))
                    ChokaAfter.Item(chushoTokuteiKeieiKojo(1, 3)) = DBNull.Value
                End If

                'kara前詰め沖縄
                For i As Integer = 1 To chushoKeizaiTokubetsuShien.GetLength(0) - 1
                    ' Each iteration pulls slot i down into slot i minus 1 when that slot is
                    ' empty, so the first gap travels one step per iteration to index 3. Slot 3
                    ' therefore ends up empty whenever any of the four slots was empty. For
                    ' example, [E, A, E, B] becomes [A, E, B, E].
                    If IsDBNull(ChokaAfter.Item(chushoKeizaiTokubetsuShien(i - 1, 0))) AndAlso IsDBNull(ChokaAfter.Item(chushoKeizaiTokubetsuShien(i - 1, 1))) _
                   AndAlso NullReplace.NDec(ChokaAfter.Item(chushoKeizaiTokubetsuShien(i - 1, 2))) = 0 AndAlso NullReplace.NDec(ChokaAfter.Item(chushoKeizaiTokubetsuShien(i - 1, 3))) = 0 Then

                        ' When row i is itself empty, this copies only DBNull dates and zero or
                        ' null amounts, so both rows stay empty.
                        ChokaAfter.Item(chushoKeizaiTokubetsuShien(i - 1, 0)) = ChokaAfter.Item(chushoKeizaiTokubetsuShien(i, 0))
                        ChokaAfter.Item(chushoKeizaiTokubetsuShien(i, 0)) = DBNull.Value
                        ChokaAfter.Item(chushoKeizaiTokubetsuShien(i - 1, 1)) = ChokaAfter.Item(chushoKeizaiTokubetsuShien(i, 1))
                        ChokaAfter.Item(chushoKeizaiTokubetsuShien(i, 1)) = DBNull.Value
                        ChokaAfter.Item(chushoKeizaiTokubetsuShien(i - 1, 2)) = ChokaAfter.Item(chushoKeizaiTokubetsuShien(i, 2))
                        ChokaAfter.Item(chushoKeizaiTokubetsuShien(i, 2)) = DBNull.Value
                        ChokaAfter.Item(chushoKeizaiTokubetsuShien(i - 1, 3)) = ChokaAfter.Item(chushoKeizaiTokubetsuShien(i, 3))
                        ChokaAfter.Item(chushoKeizaiTokubetsuShien(i, 3)) = DBNull.Value
                    End If
                Next

                ' Index 3 is hardcoded as the last slot and must match the row count of
                ' chushoKeizaiTokubetsuShien. An empty last slot receives a new row with this
                ' year's amount and the period dates. An occupied one only has this year's amount
                ' added to its existing amount and keeps its own dates. Setting the dates marks
                ' the row as used, so the compaction below keeps it even when the amount is zero.
                If IsDBNull(ChokaAfter.Item(chushoKeizaiTokubetsuShien(3, 0))) AndAlso IsDBNull(ChokaAfter.Item(chushoKeizaiTokubetsuShien(3, 1))) _
              AndAlso NullReplace.NDec(ChokaAfter.Item(chushoKeizaiTokubetsuShien(3, 2))) = 0 AndAlso NullReplace.NDec(ChokaAfter.Item(chushoKeizaiTokubetsuShien(3, 3))) = 0 Then
                    ' The new-row branch reads the N-prefixed property of Tokubetsu, while the add
                    ' branch below reads the unprefixed one. After expiry, [E, E, E, D] is shifted
                    ' to [E, E, D, E], and this step then gives [E, E, D, N].
                    ChokaAfter.Item(chushoKeizaiTokubetsuShien(3, 2)) = Tokubetsu.NOkinawaKikaishutokuKojoKanogakuToki
                    ChokaAfter.Item(chushoKeizaiTokubetsuShien(3, 0)) = Komon.FromJigyoNendo
                    ChokaAfter.Item(chushoKeizaiTokubetsuShien(3, 1)) = Komon.ToJigyoNendo
                Else
                    ' This branch is reached only when all four Okinawa slots still hold data
                    ' after the shift. For example, 50000 in slot 3 plus 20000 for this year gives
                    ' 70000 under that row's dates, and no slot is added.
                    ChokaAfter.Item(chushoKeizaiTokubetsuShien(3, 2)) = NullReplace.NDec(ChokaAfter.Item(chushoKeizaiTokubetsuShien(3, 2))) + Tokubetsu.OkinawaKikaishutokuKojoKanogakuToki

                End If

                '沖縄詰める
                For i As Integer = 0 To chushoKeizaiTokubetsuShien.GetLength(0) - 1
                    ' For each target slot i, j scans upward from i for the first slot holding
                    ' data and moves it into i, keeping the rows in order. For example, [A, E, B,
                    ' N] becomes [A, B, N, E].
                    For j As Integer = i To chushoKeizaiTokubetsuShien.GetLength(0) - 1

                        If IsDBNull(ChokaAfter.Item(chushoKeizaiTokubetsuShien(j, 0))) AndAlso IsDBNull(ChokaAfter.Item(chushoKeizaiTokubetsuShien(j, 1))) _
                   AndAlso NullReplace.NDec(ChokaAfter.Item(chushoKeizaiTokubetsuShien(j, 2))) = 0 AndAlso NullReplace.NDec(ChokaAfter.Item(chushoKeizaiTokubetsuShien(j, 3))) = 0 Then
                            ' An empty slot j is skipped, so the search continues with the next
                            ' higher slot.
                            Continue For
                        End If
                        ' Slot i already holds data, so nothing moves and no source row is
                        ' cleared.
                        If i = j Then Exit For

                        ' Here j is greater than i, so source and target are different slots. The
                        ' row in slot j is copied into slot i, and slot j is then emptied column
                        ' by column.
                        ChokaAfter.Item(chushoKeizaiTokubetsuShien(i, 0)) = ChokaAfter.Item(chushoKeizaiTokubetsuShien(j, 0))
                        ChokaAfter.Item(chushoKeizaiTokubetsuShien(j, 0)) = DBNull.Value
                        ChokaAfter.Item(chushoKeizaiTokubetsuShien(i, 1)) = ChokaAfter.Item(chushoKeizaiTokubetsuShien(j, 1))
                        ChokaAfter.Item(chushoKeizaiTokubetsuShien(j, 1)) = DBNull.Value
                        ChokaAfter.Item(chushoKeizaiTokubetsuShien(i, 2)) = ChokaAfter.Item(chushoKeizaiTokubetsuShien(j, 2))
                        ChokaAfter.Item(chushoKeizaiTokubetsuShien(j, 2)) = DBNull.Value
                        ChokaAfter.Item(chushoKeizaiTokubetsuShien(i, 3)) = ChokaAfter.Item(chushoKeizaiTokubetsuShien(j, 3))
                        ChokaAfter.Item(chushoKeizaiTokubetsuShien(j, 3)) = DBNull.Value

                        ' Only the inner search ends here. The outer loop goes on to fill the next
                        ' target slot from the rows that remain above it.
                        Exit For
                    Next

                    ' Slot i stays empty only when no slot from i onward holds data.
                    If IsDBNull(ChokaAfter.Item(chushoKeizaiTokubetsuShien(i, 0))) AndAlso IsDBNull(ChokaAfter.Item(chushoKeizaiTokubetsuShien(i, 1))) _
              AndAlso NullReplace.NDec(ChokaAfter.Item(chushoKeizaiTokubetsuShien(i, 2))) = 0 AndAlso NullReplace.NDec(ChokaAfter.Item(chushoKeizaiTokubetsuShien(i, 3))) = 0 Then
                        ' Once the search leaves slot i empty, every slot from i upward is empty,
                        ' so the remaining outer iterations would move nothing.
                        Exit For
                    End If
                Next


                '復興
                'kara前詰め復興
                For i As Integer = 1 To fukko.GetLength(0) - 1
                    ' The fukko block uses the same single pass as the Okinawa block, to free slot
                    ' 3 before this year's amount is placed.
                    If IsDBNull(ChokaAfter.Item(fukko(i - 1, 0))) AndAlso IsDBNull(ChokaAfter.Item(fukko(i - 1, 1))) _
                   AndAlso NullReplace.NDec(ChokaAfter.Item(fukko(i - 1, 2))) = 0 AndAlso NullReplace.NDec(ChokaAfter.Item(fukko(i - 1, 3))) = 0 Then

                        ' As in the Okinawa pass, an empty slot i minus 1 pulls slot i down, which
                        ' pushes the first gap to index 3. For example, [A, E, E, B] becomes [A,
                        ' E, B, E], because A stays put, the empty slot 2 moves into slot 1, and B
                        ' drops into slot 2.
                        ChokaAfter.Item(fukko(i - 1, 0)) = ChokaAfter.Item(fukko(i, 0))
                        ChokaAfter.Item(fukko(i, 0)) = DBNull.Value
                        ChokaAfter.Item(fukko(i - 1, 1)) = ChokaAfter.Item(fukko(i, 1))
                        ChokaAfter.Item(fukko(i, 1)) = DBNull.Value
                        ChokaAfter.Item(fukko(i - 1, 2)) = ChokaAfter.Item(fukko(i, 2))
                        ChokaAfter.Item(fukko(i, 2)) = DBNull.Value
                        ChokaAfter.Item(fukko(i - 1, 3)) = ChokaAfter.Item(fukko(i, 3))
                        ChokaAfter.Item(fukko(i, 3)) = DBNull.Value
                    End If
                Next

                '繰り越し額追加
                If IsDBNull(ChokaAfter.Item(fukko(3, 0))) AndAlso IsDBNull(ChokaAfter.Item(fukko(3, 1))) AndAlso NullReplace.NDec(ChokaAfter.Item(fukko(3, 2))) = 0 AndAlso NullReplace.NDec(ChokaAfter.Item(fukko(3, 3))) = 0 Then
                    ' This follows the Okinawa rule: an empty slot 3 gets a new dated row, while
                    ' an occupied one only has its amount increased.
                    ChokaAfter.Item(fukko(3, 2)) = Tokubetsu.NFukkoSangyoKikaiShutokuKojoKanogakuToki
                    ' The new fukko row takes its dates from Komon and its amount from the
                    ' N-prefixed Tokubetsu property. These dates keep it from being treated as
                    ' empty by the compaction below.
                    ChokaAfter.Item(fukko(3, 0)) = Komon.FromJigyoNendo
                    ChokaAfter.Item(fukko(3, 1)) = Komon.ToJigyoNendo
                Else
                    ' This add branch reads the unprefixed fukko property and runs only when all
                    ' four fukko slots still hold data. For example, 80000 plus 10000 gives 90000
                    ' in slot 3.
                    ChokaAfter.Item(fukko(3, 2)) = NullReplace.NDec(ChokaAfter.Item(fukko(3, 2))) + Tokubetsu.FukkoSangyoKikaiShutokuKojoKanogakuToki
                End If

                '繰り越し額追加
                'kara前詰め復興
                For i As Integer = 0 To fukko.GetLength(0) - 1
                    ' This is the same ordered compaction as the Okinawa block, stopping at the
                    ' first slot left empty.
                    For j As Integer = i To fukko.GetLength(0) - 1
                        ' The fukko compaction applies the same empty test. Continuing the earlier
                        ' example, [A, E, B, N] ends as [A, B, N, E], with this year's row
                        ' directly after the older ones.
                        If IsDBNull(ChokaAfter.Item(fukko(j, 0))) AndAlso IsDBNull(ChokaAfter.Item(fukko(j, 1))) _
                   AndAlso NullReplace.NDec(ChokaAfter.Item(fukko(j, 2))) = 0 AndAlso NullReplace.NDec(ChokaAfter.Item(fukko(j, 3))) = 0 Then
                            Continue For
                        End If
                        If i = j Then Exit For

                        ChokaAfter.Item(fukko(i, 0)) = ChokaAfter.Item(fukko(j, 0))
                        ChokaAfter.Item(fukko(j, 0)) = DBNull.Value
                        ChokaAfter.Item(fukko(i, 1)) = ChokaAfter.Item(fukko(j, 1))
                        ChokaAfter.Item(fukko(j, 1)) = DBNull.Value
                        ChokaAfter.Item(fukko(i, 2)) = ChokaAfter.Item(fukko(j, 2))
                        ChokaAfter.Item(fukko(j, 2)) = DBNull.Value
                        ChokaAfter.Item(fukko(i, 3)) = ChokaAfter.Item(fukko(j, 3))
                        ChokaAfter.Item(fukko(j, 3)) = DBNull.Value

                        ' Only one row moves for each target slot. The next outer iteration fills
                        ' the slot just above, from whatever is left.
                        Exit For
                    Next

                    If IsDBNull(ChokaAfter.Item(fukko(i, 0))) AndAlso IsDBNull(ChokaAfter.Item(fukko(i, 1))) _
              AndAlso NullReplace.NDec(ChokaAfter.Item(fukko(i, 2))) = 0 AndAlso NullReplace.NDec(ChokaAfter.Item(fukko(i, 3))) = 0 Then
                        ' The outer loop stops at the first slot that remains empty, because no
                        ' slot above it holds a row.
                        Exit For
                    End If
                Next

                '産業動向
                'kara前詰め産業動向
                For i As Integer = 1 To sangyoKyosoryoku.GetLength(0) - 1
                    ' sangyoKyosoryoku has only three slots, so its last slot is index 2, not 3.
                    ' This single pass frees that slot before this year's amount is placed.
                    If IsDBNull(ChokaAfter.Item(sangyoKyosoryoku(i - 1, 0))) AndAlso IsDBNull(ChokaAfter.Item(sangyoKyosoryoku(i - 1, 1))) _
                   AndAlso NullReplace.NDec(ChokaAfter.Item(sangyoKyosoryoku(i - 1, 2))) = 0 AndAlso NullReplace.NDec(ChokaAfter.Item(sangyoKyosoryoku(i - 1, 3))) = 0 Then

                        ' With three rows, i runs from 1 to 2, and the single pass pushes the
                        ' first gap to index 2. For example, [E, A, B] becomes [A, B, E]: slot 0
                        ' takes A, then slot 1 takes B, and slot 2 is emptied.
                        ChokaAfter.Item(sangyoKyosoryoku(i - 1, 0)) = ChokaAfter.Item(sangyoKyosoryoku(i, 0))
                        ChokaAfter.Item(sangyoKyosoryoku(i, 0)) = DBNull.Value
                        ChokaAfter.Item(sangyoKyosoryoku(i - 1, 1)) = ChokaAfter.Item(sangyoKyosoryoku(i, 1))
                        ChokaAfter.Item(sangyoKyosoryoku(i, 1)) = DBNull.Value
                        ChokaAfter.Item(sangyoKyosoryoku(i - 1, 2)) = ChokaAfter.Item(sangyoKyosoryoku(i, 2))
                        ChokaAfter.Item(sangyoKyosoryoku(i, 2)) = DBNull.Value
                        ChokaAfter.Item(sangyoKyosoryoku(i - 1, 3)) = ChokaAfter.Item(sangyoKyosoryoku(i, 3))
                        ChokaAfter.Item(sangyoKyosoryoku(i, 3)) = DBNull.Value
                    End If
                Next

                '産業動向終わり
                If IsDBNull(ChokaAfter.Item(sangyoKyosoryoku(2, 0))) AndAlso IsDBNull(ChokaAfter.Item(sangyoKyosoryoku(2, 1))) AndAlso NullReplace.NDec(ChokaAfter.Item(sangyoKyosoryoku(2, 2))) = 0 AndAlso NullReplace.NDec(ChokaAfter.Item(sangyoKyosoryoku(2, 3))) = 0 Then
                    ' Index 2 must stay in step with the three rows of sangyoKyosoryoku; this
                    ' year's amount fills it as a new row or is added to the row already there.
                    ChokaAfter.Item(sangyoKyosoryoku(2, 2)) = Tokubetsu.NSangyoKyosoryokuHandotaiKojoKanogakuToki
                    ' The new row is written at index 2 with the Komon period dates and the
                    ' N-prefixed Tokubetsu amount. After the pass above, [A, B, E] becomes [A, B,
                    ' N].
                    ChokaAfter.Item(sangyoKyosoryoku(2, 0)) = Komon.FromJigyoNendo
                    ChokaAfter.Item(sangyoKyosoryoku(2, 1)) = Komon.ToJigyoNendo

                Else
                    ' This branch runs only when all three slots still hold data after expiry and
                    ' the shift. The Handotai amount from Tokubetsu, read through the unprefixed
                    ' property, is then added to the existing amount in slot 2.
                    ChokaAfter.Item(sangyoKyosoryoku(2, 2)) = NullReplace.NDec(ChokaAfter.Item(sangyoKyosoryoku(2, 2))) + Tokubetsu.SangyoKyosoryokuHandotaiKojoKanogakuToki
                End If
                '繰り越し額追加
                'kara前詰め産業動向
                For i As Integer = 0 To sangyoKyosoryoku.GetLength(0) - 1
                    ' This ordered compaction packs the three sangyoKyosoryoku slots toward index
                    ' 0.
                    For j As Integer = i To sangyoKyosoryoku.GetLength(0) - 1
                        ' This compaction packs the three sangyoKyosoryoku slots toward index 0
                        ' while keeping their order. For example, [E, E, N] becomes [N, E, E].
                        If IsDBNull(ChokaAfter.Item(sangyoKyosoryoku(j, 0))) AndAlso IsDBNull(ChokaAfter.Item(sangyoKyosoryoku(j, 1))) _
                   AndAlso NullReplace.NDec(ChokaAfter.Item(sangyoKyosoryoku(j, 2))) = 0 AndAlso NullReplace.NDec(ChokaAfter.Item(sangyoKyosoryoku(j, 3))) = 0 Then
                            Continue For
                        End If
                        If i = j Then Exit For

                        ChokaAfter.Item(sangyoKyosoryoku(i, 0)) = ChokaAfter.Item(sangyoKyosoryoku(j, 0))
                        ChokaAfter.Item(sangyoKyosoryoku(j, 0)) = DBNull.Value
                        ChokaAfter.Item(sangyoKyosoryoku(i, 1)) = ChokaAfter.Item(sangyoKyosoryoku(j, 1))
                        ChokaAfter.Item(sangyoKyosoryoku(j, 1)) = DBNull.Value
                        ChokaAfter.Item(sangyoKyosoryoku(i, 2)) = ChokaAfter.Item(sangyoKyosoryoku(j, 2))
                        ChokaAfter.Item(sangyoKyosoryoku(j, 2)) = DBNull.Value
                        ChokaAfter.Item(sangyoKyosoryoku(i, 3)) = ChokaAfter.Item(sangyoKyosoryoku(j, 3))
                        ChokaAfter.Item(sangyoKyosoryoku(j, 3)) = DBNull.Value

                        ' Once a row has moved into slot i, the inner search ends and the outer
                        ' loop goes on to the next slot.
                        Exit For
                    Next

                    If IsDBNull(ChokaAfter.Item(sangyoKyosoryoku(i, 0))) AndAlso IsDBNull(ChokaAfter.Item(sangyoKyosoryoku(i, 1))) _
              AndAlso NullReplace.NDec(ChokaAfter.Item(sangyoKyosoryoku(i, 2))) = 0 AndAlso NullReplace.NDec(ChokaAfter.Item(sangyoKyosoryoku(i, 3))) = 0 Then
                        ' If slot i is still empty here, no later slot holds a row, so the
                        ' remaining outer iterations are skipped.
                        Exit For
                    End If

                Next

                'kara前詰め産業動向
                For i As Integer = 1 To sangyoKyosoryokuTokutei.GetLength(0) - 1
                    ' sangyoKyosoryokuTokutei has four slots and follows the same single pass,
                    ' freeing slot 3.
                    If IsDBNull(ChokaAfter.Item(sangyoKyosoryokuTokutei(i - 1, 0))) AndAlso IsDBNull(ChokaAfter.Item(sangyoKyosoryokuTokutei(i - 1, 1))) _
                   AndAlso NullReplace.NDec(ChokaAfter.Item(sangyoKyosoryokuTokutei(i - 1, 2))) = 0 AndAlso NullReplace.NDec(ChokaAfter.Item(sangyoKyosoryokuTokutei(i - 1, 3))) = 0 Then


                        ' The four Tokutei slots use the same single downward pass as fukko. For
                        ' example, [E, E, C, D] becomes [E, C, D, E], leaving index 3 free for
                        ' this year's amount.
                        ChokaAfter.Item(sangyoKyosoryokuTokutei(i - 1, 0)) = ChokaAfter.Item(sangyoKyosoryokuTokutei(i, 0))
                        ChokaAfter.Item(sangyoKyosoryokuTokutei(i, 0)) = DBNull.Value
                        ChokaAfter.Item(sangyoKyosoryokuTokutei(i - 1, 1)) = ChokaAfter.Item(sangyoKyosoryokuTokutei(i, 1))
                        ChokaAfter.Item(sangyoKyosoryokuTokutei(i, 1)) = DBNull.Value
                        ChokaAfter.Item(sangyoKyosoryokuTokutei(i - 1, 2)) = ChokaAfter.Item(sangyoKyosoryokuTokutei(i, 2))
                        ChokaAfter.Item(sangyoKyosoryokuTokutei(i, 2)) = DBNull.Value
                        ChokaAfter.Item(sangyoKyosoryokuTokutei(i - 1, 3)) = ChokaAfter.Item(sangyoKyosoryokuTokutei(i, 3))
                        ChokaAfter.Item(sangyoKyosoryokuTokutei(i, 3)) = DBNull.Value
                    End If
                Next

                '産業動向終わり
                If IsDBNull(ChokaAfter.Item(sangyoKyosoryokuTokutei(3, 0))) AndAlso IsDBNull(ChokaAfter.Item(sangyoKyosoryokuTokutei(3, 1))) AndAlso NullReplace.NDec(ChokaAfter.Item(sangyoKyosoryokuTokutei(3, 2))) = 0 AndAlso NullReplace.NDec(ChokaAfter.Item(sangyoKyosoryokuTokutei(3, 3))) = 0 Then
                    ' An empty slot 3 gets this year's amount and period dates; an occupied one
                    ' keeps its dates and has the amount added.
                    ChokaAfter.Item(sangyoKyosoryokuTokutei(3, 2)) = Tokubetsu.NSangyoKyosoryokuTokuteiKojoKanogakuToki
                    ' The new Tokutei row takes the Komon dates, so it stays non-empty even when
                    ' the N-prefixed amount it receives is zero.
                    ChokaAfter.Item(sangyoKyosoryokuTokutei(3, 0)) = Komon.FromJigyoNendo
                    ChokaAfter.Item(sangyoKyosoryokuTokutei(3, 1)) = Komon.ToJigyoNendo
                Else
                    ' The add branch reads the unprefixed Tokutei property and keeps the existing
                    ' row's dates. For example, 40000 already in slot 3 plus 5000 gives 45000.
                    ChokaAfter.Item(sangyoKyosoryokuTokutei(3, 2)) = NullReplace.NDec(ChokaAfter.Item(sangyoKyosoryokuTokutei(3, 2))) + Tokubetsu.SangyoKyosoryokuTokuteiKojoKanogakuToki
                End If

                '繰り越し額追加
                'kara前詰め産業動向
                For i As Integer = 0 To sangyoKyosoryokuTokutei.GetLength(0) - 1
                    ' This final compaction leaves the sangyoKyosoryokuTokutei slots packed toward
                    ' index 0 in their existing order.
                    For j As Integer = i To sangyoKyosoryokuTokutei.GetLength(0) - 1
                        ' This compaction turns the [E, C, D, N] left by the placement step into
                        ' [C, D, N, E], so the rows fill from index 0 and this year's row comes
                        ' last.
                        If IsDBNull(ChokaAfter.Item(sangyoKyosoryokuTokutei(j, 0))) AndAlso IsDBNull(ChokaAfter.Item(sangyoKyosoryokuTokutei(j, 1))) _
                   AndAlso NullReplace.NDec(ChokaAfter.Item(sangyoKyosoryokuTokutei(j, 2))) = 0 AndAlso NullReplace.NDec(ChokaAfter.Item(sangyoKyosoryokuTokutei(j, 3))) = 0 Then
                            Continue For
                        End If
                        ' When slot i already holds data, nothing moves and the outer loop goes on
                        ' to the next slot.
                        If i = j Then Exit For

                        ChokaAfter.Item(sangyoKyosoryokuTokutei(i, 0)) = ChokaAfter.Item(sangyoKyosoryokuTokutei(j, 0))
                        ChokaAfter.Item(sangyoKyosoryokuTokutei(j, 0)) = DBNull.Value
                        ChokaAfter.Item(sangyoKyosoryokuTokutei(i, 1)) = ChokaAfter.Item(sangyoKyosoryokuTokutei(j, 1))
                        ChokaAfter.Item(sangyoKyosoryokuTokutei(j, 1)) = DBNull.Value
                        ChokaAfter.Item(sangyoKyosoryokuTokutei(i, 2)) = ChokaAfter.Item(sangyoKyosoryokuTokutei(j, 2))
                        ChokaAfter.Item(sangyoKyosoryokuTokutei(j, 2)) = DBNull.Value
                        ChokaAfter.Item(sangyoKyosoryokuTokutei(i, 3)) = ChokaAfter.Item(sangyoKyosoryokuTokutei(j, 3))
                        ChokaAfter.Item(sangyoKyosoryokuTokutei(j, 3)) = DBNull.Value

                        ' A single move fills slot i. The outer loop then advances, and j scans
                        ' again from the next target slot.
                        Exit For
                    Next

                    If IsDBNull(ChokaAfter.Item(sangyoKyosoryokuTokutei(i, 0))) AndAlso IsDBNull(ChokaAfter.Item(sangyoKyosoryokuTokutei(i, 1))) _
              AndAlso NullReplace.NDec(ChokaAfter.Item(sangyoKyosoryokuTokutei(i, 2))) = 0 AndAlso NullReplace.NDec(ChokaAfter.Item(sangyoKyosoryokuTokutei(i, 3))) = 0 Then
                        ' This is the last step of the method. The Tokutei slots are left packed,
                        ' and any empty slots sit at the end of the table.
                        Exit For
                    End If

                Next

            End With

        End Sub

    End Class

End Namespace
