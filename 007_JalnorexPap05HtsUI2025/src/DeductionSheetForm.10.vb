' Moves deduction-sheet data in both directions between the form's controls and the
' ShinkokushoInputData dataset. The SetData methods write the addition and subtraction detail
' tables into the grids shtKasan and shtGensan. When a table has more rows than its grid, the grid
' grows and the new rows get copied formulas and formatting. GetData goes the other way: it
' updates the single header row from the text boxes, then clears and rebuilds both detail tables
' from the grid rows. Both directions use the same column layout (1 category, 3 total, 4 retained,
' 5 outflow text, 6 outflow amount, 7 transfer flag), so a layout change on one side must be made
' on the other.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports GrapeCity.Win.ElTabelle
Imports System.Text

Partial Public Class frmHtsB04
    Inherits frmHtsTreePageBase

#Region "金額明細データセット"

    ''' <summary>
    '''　表示用データセット
    ''' </summary>
    ''' <param name="isPageSelect"></param>
    ''' <remarks></remarks>
    Private Sub SetDataB04xKasanMeisai(isPageSelect As Boolean)

        ' Painting is switched off for the whole bulk write and switched back on at the end, so
        ' the grid repaints once instead of once per cell.
        shtKasan.Redraw = False
        shtKasan.KeyAction(KeyAction.CellEditEndMoveDown)

        ' Only a page selection clears columns 0 to 7 and resizes the grid. Otherwise values are
        ' written over what is shown, and grid rows beyond the table's count keep their current
        ' contents.
        If isPageSelect Then

            'クリア
            shtKasan.Clear(New Range(0, 0, 7, shtKasan.MaxRows - 1), DataTransferMode.Formatted)

            '行を増やす
            If shtKasan.MaxRows < ShinkokushoInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.Count Then
                'コピー元の数式、書式を設定する
                shtKasan.MaxRows = ShinkokushoInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.Count
                ' New rows start at index 10. Each one gets all columns of the block covering rows
                ' 0 and 1, copied with formulas and formatting, plus row 0's height. Example: a
                ' 13-row table raises MaxRows to 13 and formats rows 10, 11 and 12.
                For i As Integer = 10 To shtKasan.MaxRows - 1
                    shtKasan.Copy(New Range(0, 0, shtKasan.MaxColumns - 1, 1), New Position(0, i), DataTransferMode.All)
                    shtKasan.Rows(i).Height = shtKasan.Rows(0).Height
                Next
                ' InitCell on the grid controller runs once, after the grid has its final size and
                ' all copies are done.
                shtKasan.Controller.InitCell()
            End If
        End If

        With ShinkokushoInputData.HtsB04KasanMeisaiData

            ' Table row i goes to grid row i with no offset. Columns 0 and 2 are not written here.
            For i As Integer = 0 To .M_HtsB04KasanMeisai.Count - 1

                Dim tmpRow As HtsB04KasanMeisaiData.M_HtsB04KasanMeisaiRow
                tmpRow = .M_HtsB04KasanMeisai(i)

                HtsCommon.SetNValue(shtKasan, New Position(1, i), tmpRow.NKasanMeisaiKbn)
                HtsCommon.SetNValue(shtKasan, New Position(3, i), tmpRow.NKasanMeisaiSogaku)
                HtsCommon.SetNValue(shtKasan, New Position(4, i), tmpRow.NKasanMeisaiRyuho)
                ' Column 5 holds free text. An empty string is replaced by a Nothing value, so the
                ' cell is truly empty rather than holding "".
                shtKasan(5, i).Text = tmpRow.KasanMeisaiShagaiKbn
                If tmpRow.KasanMeisaiShagaiKbn = "" Then
                    shtKasan(5, i).Value = Nothing
                End If
                HtsCommon.SetNValue(shtKasan, New Position(6, i), tmpRow.NKasanMeisaiShagaiKingaku)
                ' Column 7 gets the stored transfer flag. On the way back, GetDataB04xKasanMeisai
                ' ignores this cell and recomputes the flag with IsTenkiRow(i, False).
                HtsCommon.SetNValue(shtKasan, New Position(7, i), tmpRow.NKasanMeisaiTenkiKbn)

                tmpRow = Nothing
            Next

        End With

        ' Painting is restored only after every table row has been written.
        shtKasan.Redraw = True
        shtKasan.KeyAction(KeyAction.CellEditEndMoveDown)

    End Sub


    ''' <summary>
    '''　表示用データセット
    ''' </summary>
    ''' <param name="isPageSelect"></param>
    ''' <remarks></remarks>
    Private Sub SetDataB04xGenzanMeisai(isPageSelect As Boolean)

        ' Follows SetDataB04xKasanMeisai step for step, but on shtGensan and the subtraction
        ' table.
        shtGensan.Redraw = False

        shtGensan.KeyAction(KeyAction.CellEditEndMoveDown)

        If isPageSelect Then

            'クリア
            shtGensan.Clear(New Range(0, 0, 7, shtGensan.MaxRows - 1), DataTransferMode.Formatted)

            '行を増やす
            If shtGensan.MaxRows < ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.Count Then
                'コピー元の数式、書式を設定する
                shtGensan.MaxRows = ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.Count
                ' As for additions, rows from index 10 up to the new MaxRows copy the block formed
                ' by rows 0 and 1 and take row 0's height.
                For i As Integer = 10 To shtGensan.MaxRows - 1
                    shtGensan.Copy(New Range(0, 0, shtGensan.MaxColumns - 1, 1), New Position(0, i), DataTransferMode.All)
                    shtGensan.Rows(i).Height = shtGensan.Rows(0).Height
                Next
                shtGensan.Controller.InitCell()
            End If
        End If

        With ShinkokushoInputData.HtsB04GenzanMeisaiData

            For i As Integer = 0 To ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.Count - 1

                Dim tmpRow As HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisaiRow
                tmpRow = .M_HtsB04GenzanMeisai(i)

                HtsCommon.SetNValue(shtGensan, New Position(1, i), tmpRow.NGenzanMeisaiKbn)
                HtsCommon.SetNValue(shtGensan, New Position(3, i), tmpRow.NGenzanMeisaiSogaku)
                HtsCommon.SetNValue(shtGensan, New Position(4, i), tmpRow.NGenzanMeisaiRyuho)
                shtGensan(5, i).Text = tmpRow.GenzanMeisaiShagaiKbn
                ' An empty outflow text becomes a Nothing value here too, matching the addition
                ' grid.
                If tmpRow.GenzanMeisaiShagaiKbn = "" Then
                    shtGensan(5, i).Value = Nothing
                End If
                HtsCommon.SetNValue(shtGensan, New Position(6, i), tmpRow.NGenzanMeisaiShagaiKingaku)
                ' The stored flag is shown in column 7, but GetDataB04xGenzanMeisai recomputes it
                ' with IsTenkiRow(i, True) rather than reading this cell back.
                HtsCommon.SetNValue(shtGensan, New Position(7, i), tmpRow.NGenzanMeisaiTenkiKbn)

                tmpRow = Nothing
            Next

        End With

        shtGensan.Redraw = True
        shtGensan.KeyAction(KeyAction.CellEditEndMoveDown)

    End Sub

#End Region

#Region "データセット"

    ''' <summary>
    '''表示用データセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData(isPageSelect As Boolean)

        ' While IsSettingData is True the method returns at once, so no control value is copied
        ' back into the dataset.
        If IsSettingData = True Then Exit Sub

        ' The header row is read first, then additions, then subtractions. Each detail read clears
        ' its own table before refilling it, so its result depends only on its grid and
        ' isPageSelect.
        GetDataB04x()

        GetDataB04xKasanMeisai(isPageSelect)

        GetDataB04xGenzanMeisai(isPageSelect)

    End Sub

    ''' <summary>
    '''表示用データセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataB04x()
        Dim tmpRow As HtsB04Data.M_HtsB04Row

        ' The header table is treated as holding at most one row. When it is empty, a new row is
        ' built with the office and client IDs and default outflow category texts. Otherwise row 0
        ' is edited in place.
        If ShinkokushoInputData.HtsB04Data.M_HtsB04.Count = 0 Then
            tmpRow = ShinkokushoInputData.HtsB04Data.M_HtsB04.NewM_HtsB04Row()

            tmpRow.JimushoID = UserContext.JimushoID
            tmpRow.NaibuID = UserContext.Komonsaki.NaibuID
            ' These defaults are set only when the row is created, so they never overwrite values
            ' in an existing row.
            tmpRow.SonkinSannyuFutaizeiShagaiKbn = "その他"
            tmpRow.KasanJiyoTotalShagaiKbn = "外　※"
            tmpRow.KasanTotalShagaiKbn = "外　※"
            tmpRow.GenzanJiyoTotalShagaiKbn = "外　※"
            tmpRow.KariTotalShagaiKbn = "外　※"

        Else
            ' Only row 0 is updated; any later header rows are left as they are.
            tmpRow = ShinkokushoInputData.HtsB04Data.M_HtsB04(0)

        End If

        'S-7.0.0-A 4-1
        tmpRow.NTokiriekiNozeiJuto = HtsCommon.GetNValue(txtNozeiJutoKin)                 '[c]納税充当額
        ' Each amount field takes the numeric value of its text box through HtsCommon.GetNValue.
        tmpRow.NTokiriekiSogaku = HtsCommon.GetNValue(txtTokiRiekiKessonGaku1)            '[d]総額
        tmpRow.NTokiriekiShagaiHaito = HtsCommon.GetNValue(txtTokiRiekiKessonHaito)       '[g]株式等に係る譲渡所得等金額のうち配当等の額から成る部分の金額
        tmpRow.NTokiriekiShagaiOther = HtsCommon.GetNValue(txtTokiRiekiKessonOther)       '[j]それ以外の金額
        tmpRow.NShokyakuChokagakuRyuho = HtsCommon.GetNValue(txtKasanShokyakuChokagaku2)  '[m]償却超過額の当期認容額　留保所得金額
        tmpRow.NSonkinFusannyuYakuinKyuyoShagaiKingaku = HtsCommon.GetNValue(txtYakuinKyuyoFusannyugaku3)        '[y]役員給与の損金不算入額_社外流出
        tmpRow.NTokininnyoGenkashokyakugakuRyuho = HtsCommon.GetNValue(txtGensanNinyoGaku2)  '[az]特定引当金の認容額　留保所得金額
        tmpRow.NEkikinFusannyuForeignShagaiKingaku = HtsCommon.GetNValue(txtGensanForeign3)  '[bb]準備金等の損金不算入額_社外流出
        tmpRow.NEkikinFusannyuJuzoShagaiKingaku = HtsCommon.GetNValue(txtGensanJuzo3)  '[bc]準備金等の損金不算入額_社外流出
        tmpRow.NEkikinFusannyuTekikakuGenbutsuShagaiKingaku = HtsCommon.GetNValue(txtGensanTekikakuGenbutsu3)  '[bd]準備金等の損金不算入額_社外流出
        tmpRow.NHojinZeiChukanKampuRyuho = HtsCommon.GetNValue(txtGensanKagonoKanpuKin2)  '[be]前期損金経理をした法人税、地方税及び復興特別所得税の中間納付額又は充当額及び過誤納金等に係る還付金額　留保所得金額
        tmpRow.NKurimodoshiKampuShagaiKingaku = HtsCommon.GetNValue(txtGensanKurimodoshiKanpuKin3)  '[bf]繰入額等の当期認容額　留保所得金額
        tmpRow.NKanrenshaShiharaiRishiSonkinFusannyuShagaiKingaku = HtsCommon.GetNValue(txtKanrenshaShiharaiRishiSonkinFusannyu3)  '[bg]関係者に対するみなし配当の損金不算入額　社外流出
        tmpRow.NChokaRishiSonkinSannyuShagaiKingaku = HtsCommon.GetNValue(txtChokaRishiSonkinSannyu3)  '[bh]過大支払利子税等の損金算入額　社外流出
        tmpRow.NOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku = HtsCommon.GetNValue(txtOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku)  ''[bi]沖縄の認定法人の所得金額の特別控除　社外流出
        tmpRow.NKojoShotokuZeiShagaiKingaku = HtsCommon.GetNValue(txtKojoShotokuZei3)                     '[bj]所得税額の控除　社外流出
        ' The Kbn fields paired with an amount store the text box's IsOverWrite state, not a
        ' number, and come from the same box as that amount.
        tmpRow.KojoShotokuZeiShagaiKingakuKbn = txtKojoShotokuZei3.IsOverWrite                           '[bj]所得税額の控除　社外流出 上書フラグ
        tmpRow.NKojoForeignHojinZeiShagaiKingaku = HtsCommon.GetNValue(txtGaikokuHojinZei3)               '[bk]外国法人税の控除　社外流出
        tmpRow.KojoForeignHojinZeiShagaiKingakuKbn = txtGaikokuHojinZei3.IsOverWrite                     '[bk]外国法人税の控除　社外流出　上書フラグ
        tmpRow.NForeignShotokuZeiShagaiKingaku = HtsCommon.GetNValue(txtForeignShotokuZeiShagaiKingaku)  '[bl]非居住者等所得税額等　社外流出
        tmpRow.NSonkinSannyuKumiaiSonshitsugakuRyuho = HtsCommon.GetNValue(txtKumiaiSonshitsuGaku2)  '[bm]協同組合等の事業分量配当等の損金算入額　留保所得金額
        tmpRow.NTaigaisenpakuSonkinEkikinShagaiKingaku = HtsCommon.GetNValue(txtTaigaisenpaku3)  '[bn]退職年金負担・納付金の損金算入額　社外流出
        tmpRow.NEkikinsannyuKeiyakuHaitoRyuho = HtsCommon.GetNValue(txtKeiyakuHaito2)            '[bo]契約者配当の損金算入額　留保所得金額
        tmpRow.NChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku = HtsCommon.GetNValue(txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku) '[bp]所得税額の還付請求等金額　社外流出
        tmpRow.ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingakuKbn = txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.IsOverWrite      '[bp]所得税額の還付請求等金額　社外流出
        tmpRow.NTokuteiMokutekiShiharaihaitoSonkinsannyuRyuho = HtsCommon.GetNValue(txtShiharaiHaito2)      '[bq]協同組合等の事業分量配当等の損金算入額　留保所得金額
        tmpRow.NItenShisanJotoRiekiShagaiKingaku = HtsCommon.GetNValue(txtItenShisanJoto3)      '[br]非適格合併又は非適格分割型分割に伴う資産調整勘定の損金算入額　社外流出
        ' The outer-entry box (31) and inner-entry box (32) each give a flag and an amount, four
        ' fields in all.
        tmpRow.SashihikiTotalShagaiKingakuSotogakiKbn = txtSashihikiKei31.IsOverWrite                  '[bs]差引計超過額又は欠損金額　外書・内書フラグ
        tmpRow.NSashihikiTotalShagaiKingakuSotogaki = HtsCommon.GetNValue(txtSashihikiKei31)      '[bs]差引計超過額又は欠損金額　外書
        tmpRow.SashihikiTotalShagaiKingakuKbn = txtSashihikiKei32.IsOverWrite                  '[bs]差引計超過額又は欠損金額　外書・内書フラグ
        tmpRow.NSashihikiTotalShagaiKingaku = HtsCommon.GetNValue(txtSashihikiKei32)      '[bs]差引計超過額又は欠損金額　内書
        tmpRow.NKessonKinSonkinSannyugaku = HtsCommon.GetNValue(txtKessonKinSonkinSannyugaku)    '適用額明細書(四).仮受消費税等の額　計（損金算入額① 返還等をする場合の返還等対価に係る税額 13
        tmpRow.NKessonKinSonkinSannyugakuShagaiKingaku = HtsCommon.GetNValue(txtKessonKinSonkinSannyugakuShagaiKingaku) '適用額明細書(四).仮受消費税等の額　計（損金算入額① 返還等をする場合の返還等対価に係る税額 14
        tmpRow.NKessonKinSashihikiTotalSogaku = HtsCommon.GetNValue(txtKessonKinSashihikiTotalSogaku)              '適用額明細書(四)　控除対象外消費税帯額及び.欠損金額又は災害損失金額の計 18
        tmpRow.NKessonKinSashihikiTotalRyuho = HtsCommon.GetNValue(txtKessonKinSashihikiTotalRyuho)                '適用額明細書(四)　控除対象外消費税帯額 合計欄⑨別表5(一)「差引翌期首現在利益積立金額①-②+③」 
        tmpRow.NKessonKinSashihikiTotalShagaiKingakuSotogaki = HtsCommon.GetNValue(txtKessonKinSashihikiTotalShagaiKingakuSotogaki)
        tmpRow.NKessonKinSashihikiTotalShagaiKingaku = HtsCommon.GetNValue(txtKessonKinSashihikiTotalShagaiKingaku) '適用額明細書(四)　控除対象外消費税帯額 合計欄⑨ 加算（外書）
        tmpRow.NShinKoshoTankoSpecialKojoShagaiKingaku = HtsCommon.GetNValue(txtNewKoshoTankohiKojo2)            '適用額明細書(四)　控除対象外消費税帯額 合計欄⑨ 加算（外書）
        tmpRow.NNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho = HtsCommon.GetNValue(txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho)
        tmpRow.NKansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho = HtsCommon.GetNValue(txtKansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho)
        tmpRow.NSpecialKanjokuriireSonkinSannyugakuRyuho = HtsCommon.GetNValue(txtSpecialKanjokuriireSonkinSannyugakuRyuho)
        tmpRow.NSpecialKanjokuriireSonkinSannyugakuShagaiKingaku = HtsCommon.GetNValue(txtSpecialKanjokuriireSonkinSannyugakuShagaiKingaku)
        tmpRow.NPatentJotoSpecialKojoShagaiKingaku = HtsCommon.GetNValue(txtPatentJotoSpecialKojoShagaiKingaku)

        tmpRow.NSonkinSannyuZanyoZaisanRyuho = HtsCommon.GetNValue(txtZanyoZaisan2)            '残余財産の分配に係る譲渡利益額又は譲渡損失額
        '繰越欠損金の損金算入額　超過額
        tmpRow.ShotokuKingakuShagaiKingakuSotogakiKbn = txtShotokuKessonGaku31.IsOverWrite       '[bl]所得金額又は欠損金額 外書 上書フラグ
        ' The income or loss amount follows the same pattern: box 31 gives the outer entry and box
        ' 32 the inner entry, each with its IsOverWrite flag.
        tmpRow.NShotokuKingakuShagaiKingakuSotogaki = HtsCommon.GetNValue(txtShotokuKessonGaku31) 'bt] 所得金額又は欠損金額 外書
        '繰越欠損金の損金算入額　欠損金額
        tmpRow.ShotokuKingakuShagaiKingakuiKbn = txtShotokuKessonGaku32.IsOverWrite              '[bl]所得金額又は欠損金額　内書　上書フラグ
        tmpRow.NShotokuKingakuShagaiKingaku = HtsCommon.GetNValue(txtShotokuKessonGaku32)         'bu] 所得金額又は欠損金額 内書
        'E-7.0.0-A 4-1

        If ShinkokushoInputData.HtsB04Data.M_HtsB04.Count = 0 Then
            ShinkokushoInputData.HtsB04Data.M_HtsB04.AddM_HtsB04Row(tmpRow)
        End If

        tmpRow = Nothing

    End Sub

    ''' <summary>
    '''表示用データセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataB04xKasanMeisai(isPageSelect As Boolean)

        ' Emptying the table first makes each call rebuild it entirely from the grid. Table rows
        ' that are not on the grid do not survive.
        ShinkokushoInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.Clear()

        shtKasan.KeyAction(KeyAction.CellEditEndMoveDown)

        '加算項目内訳ID
        Dim targetIDKasan As Integer = 0
        Dim startRowKasan As Integer = 0

        Dim tmpRow As HtsB04KasanMeisaiData.M_HtsB04KasanMeisaiRow

        '行の数分データセットする
        For i As Integer = startRowKasan To shtKasan.MaxRows - 1

            ' Blank rows are skipped only on page selection. Otherwise every grid row becomes a
            ' table row, blank ones included.
            If isPageSelect AndAlso IsBlankRowKasan(i) Then
                Continue For
            End If

            tmpRow = ShinkokushoInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.NewM_HtsB04KasanMeisaiRow()
            tmpRow.JimushoID = UserContext.JimushoID                        '事務所ID
            tmpRow.NaibuID = UserContext.Komonsaki.NaibuID                  '内部ID
            ' IDs count saved rows, not grid rows. Example: grid rows 0 and 2 filled, row 1 blank,
            ' isPageSelect True gives IDs 0 and 1 with no gap.
            tmpRow.KasanMeisaiID = targetIDKasan                            '加算明細ID
            tmpRow.LastUpdateUserID = UserContext.User.UserID               '最終更新者ID
            ' Each saved row is stamped with the current user and the local time of this call.
            tmpRow.LastUpdateTime = Now                                     '最終更新日時

            tmpRow.NKasanMeisaiKbn = HtsCommon.GetNValue(shtKasan, New Position(1, i))  '加算項目内訳_計上区分
            tmpRow.NKasanMeisaiSogaku = HtsCommon.GetNValue(shtKasan, New Position(3, i))  '加算項目内訳_総額金額
            tmpRow.NKasanMeisaiRyuho = HtsCommon.GetNValue(shtKasan, New Position(4, i))  '加算項目内訳_留保所得金額
            '加算項目内訳_社外流出科目区分
            Dim tmpStr As String = shtKasan(5, i).Text
            ' The outflow text is limited to 6 Shift_JIS bytes, where a full-width character takes
            ' 2 bytes. Three full-width characters (6 bytes) are kept; four (8 bytes) are cut by
            ' MidB. The cut text is also written back to the cell, so the grid shows what is
            ' stored.
            If Encoding.GetEncoding("Shift_JIS").GetByteCount(tmpStr) > 6 Then
                shtKasan(5, i).Text = Jalnorex.Pap05.Framework.Library.Strings.MidB(tmpStr, 1, 6)
                tmpRow.NKasanMeisaiShagaiKbn = Jalnorex.Pap05.Framework.Library.Strings.MidB(tmpStr, 1, 6)
            Else
                tmpRow.NKasanMeisaiShagaiKbn = shtKasan(5, i).Text
            End If
            tmpRow.NKasanMeisaiShagaiKingaku = HtsCommon.GetNValue(shtKasan, New Position(6, i))  '加算項目内訳_社外流出金額
            ' The transfer flag comes from IsTenkiRow with False for the addition side, not from
            ' column 7.
            tmpRow.NKasanMeisaiTenkiKbn = IsTenkiRow(i, False)                                          '加算項目内訳_転記区分

            ShinkokushoInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.AddM_HtsB04KasanMeisaiRow(tmpRow)

            targetIDKasan += 1

        Next

        tmpRow = Nothing

    End Sub

    ''' <summary>
    ''' ブランク行かどうかを判定する
    ''' </summary>
    ''' <param name="row"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsBlankRowKasan(row As Integer) As Boolean

        ' Only column 1 is tested, so a row with amounts but no category value counts as blank and
        ' is dropped on page selection.
        If shtKasan(1, row).Value Is Nothing Then
            Return True
        End If

        Return False

    End Function

    ''' <summary>
    '''表示用データセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataB04xGenzanMeisai(isPageSelect As Boolean)

        Dim rowcnt As Integer = ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.Count - 1
        ' The subtraction table is rebuilt from the grid in the same clear-then-fill way as the
        ' addition table.
        ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.Clear()

        shtGensan.KeyAction(KeyAction.CellEditEndMoveDown)

        Dim targetID As Integer = 0
        Dim startRow As Integer = 0

        Dim tmpRow As HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisaiRow

        For i As Integer = startRow To shtGensan.MaxRows - 1

            ' On page selection, rows whose column 1 is empty are skipped. Otherwise every grid
            ' row is saved.
            If isPageSelect AndAlso IsBlankRowGensan(i) Then
                Continue For
            End If

            tmpRow = ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.NewM_HtsB04GenzanMeisaiRow()

            tmpRow.JimushoID = UserContext.JimushoID                        '事務所ID
            tmpRow.NaibuID = UserContext.Komonsaki.NaibuID                  '内部ID
            tmpRow.LastUpdateUserID = UserContext.User.UserID               '最終更新者ID
            tmpRow.LastUpdateTime = Now                                     '最終更新日時
            ' The ID is the running count of saved rows, starting at 0, so skipped rows leave no
            ' gaps.
            tmpRow.GenzanMeisaiID = targetID                                '減算明細ID

            tmpRow.NGenzanMeisaiKbn = HtsCommon.GetNValue(shtGensan, New Position(1, i)) '減算項目内訳_計上区分
            tmpRow.NGenzanMeisaiSogaku = HtsCommon.GetNValue(shtGensan, New Position(3, i))  '減算項目内訳_総額金額
            tmpRow.NGenzanMeisaiRyuho = HtsCommon.GetNValue(shtGensan, New Position(4, i))  '減算項目内訳_留保所得金額
            '減算項目内訳_社外流出科目区分
            Dim tmpStr As String = shtGensan(5, i).Text
            ' The same 6-byte Shift_JIS limit applies. The truncated text goes both into the cell
            ' and into the row.
            If Encoding.GetEncoding("Shift_JIS").GetByteCount(tmpStr) > 6 Then
                shtGensan(5, i).Text = Jalnorex.Pap05.Framework.Library.Strings.MidB(tmpStr, 1, 6)
                tmpRow.NGenzanMeisaiShagaiKbn = Jalnorex.Pap05.Framework.Library.Strings.MidB(tmpStr, 1, 6)
            Else
                tmpRow.NGenzanMeisaiShagaiKbn = shtGensan(5, i).Text
            End If
            tmpRow.NGenzanMeisaiShagaiKingaku = HtsCommon.GetNValue(shtGensan, New Position(6, i)) '減算項目内訳_社外流出金額
            ' True selects the subtraction side when IsTenkiRow computes the transfer flag for
            ' grid row i.
            tmpRow.NGenzanMeisaiTenkiKbn = IsTenkiRow(i, True) '減算項目内訳_転記区分

            ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.AddM_HtsB04GenzanMeisaiRow(tmpRow)

            targetID += 1

        Next

        tmpRow = Nothing

    End Sub

    ''' <summary>
    ''' ブランク行かどうかを判定する
    ''' </summary>
    ''' <param name="row"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsBlankRowGensan(row As Integer) As Boolean

        ' Blankness is judged on column 1 of shtGensan alone; values in other columns do not
        ' count.
        If shtGensan(1, row).Value Is Nothing Then
            Return True
        End If

        Return False

    End Function

#End Region

End Class
