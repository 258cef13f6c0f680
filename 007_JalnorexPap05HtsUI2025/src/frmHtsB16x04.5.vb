' Moves lease depreciation data between the input dataset and the screen, and controls keyboard
' focus between the confirm button, the sheet shtGenkaShokyaku and the remarks box txtBiko.
' SetData fills the screen from one header row (M_HtsB16x04) and a list of detail rows
' (M_HtsB16x04Meisai), and sets IsSettingData for the duration. GetData goes the other way. It
' checks that same flag first, so values written to controls during loading are never read back
' into the dataset. Each detail row occupies its own block of MeisaiColumnCount columns in the
' sheet, and the sheet row index identifies the form item.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.Input
Imports Common2.Data
Partial Public Class frmHtsB16x04
    Inherits frmHtsTreePageBase

#Region "方法"

#Region "イベント"

    'ADD 2020/10/12 Start ------------------------------
    ''' <summary>
    ''' 振分先変更後フォーカス設定処理(オーバーライド)
    ''' </summary>
    ''' <param name="keyData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        '実行ボタンの場合
        If Me.ActiveControl.Name = Me.btnAffirmation.Name AndAlso keyData = Keys.Tab Then
            'シート(減価償却明細)を選択状態に変更する
            Me.shtGenkaShokyaku.ActivePosition = New Position(0, 1)
            ' ActivePosition is set before Focus so that the sheet receives focus at column 0, row
            ' 1 rather than at whatever cell was last active.
            Me.shtGenkaShokyaku.Focus()

            ' Returning True consumes the Tab key, so the base class does not also move focus to
            ' the next control in tab order.
            Return True
        End If

        'ADD 2020/10/19 Start --------------------------------------------------------
        '備考欄の場合
        If Me.ActiveControl.Name = Me.txtBiko.Name Then
            '{SHIFT + TAB}キー、{SHIFT + ENTER}キー押下時
            If keyData = (Keys.Shift Or Keys.Tab) OrElse keyData = (Keys.Shift Or Keys.Enter) Then

                '該当の場所まで移動
                Dim lastRow As Integer = Me.shtGenkaShokyaku.MaxRows - 1
                ' Position takes the column first and the row second, so a sheet with 45 rows and
                ' 6 columns yields Position(5, 44), the bottom-right cell.
                Dim lastCol As Integer = Me.shtGenkaShokyaku.MaxColumns - 1
                ' Shift+Tab and Shift+Enter from the remarks box jump backwards into the last cell
                ' of the sheet, reversing the forward move from the button above.
                Me.shtGenkaShokyaku.ActivePosition = New Position(lastCol, lastRow)
                Me.shtGenkaShokyaku.Focus()

                ' The key is consumed so that the default backward tab order does not pull focus
                ' away from the sheet again.
                Return True
            End If
        End If
        'ADD 2020/10/19 End ----------------------------------------------------------

        Return MyBase.ProcessDialogKey(keyData)
    End Function
    'ADD 2020/10/12 End --------------------------------

    ''' <summary>
    ''' 備考欄から抜ける時のフォーカス移動処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtBiko_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtBiko.KeyExit

        ' Any exception while moving focus is reported to the user in a message box rather than
        ' propagated out of the event handler.
        Try
            ' Only a Shift+Tab exit is redirected; every other exit key leaves txtBiko's default
            ' focus movement unchanged.
            If e.Key = ExitKeys.ShiftTab Then
                Dim lastRow As Integer = Me.shtGenkaShokyaku.MaxRows - 1
                Dim lastCol As Integer = Me.shtGenkaShokyaku.MaxColumns - 1
                Me.shtGenkaShokyaku.ActivePosition = New Position(lastCol, lastRow)
                Me.shtGenkaShokyaku.Focus()
            End If
        Catch ex As Exception
            ' The raw message and the exception are both passed to HtsCommon.GetErrorMessage,
            ' which builds the text that is actually displayed.
            Dim errorMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errorMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region
#Region "内部処理"

#Region "画面表示用"

    ''' <summary>
    ''' 画面表示値セット
    ''' </summary>
    ''' <param name="isPageSelect">ページからの選択処理であるフラグ</param>
    ''' <remarks></remarks>
    Private Sub SetData(ByVal isPageSelect As Boolean)
        ' While this flag is True, GetData returns immediately, so change events raised by the
        ' controls being filled do not write half-loaded values back into the dataset.
        IsSettingData = True

        ' The header totals and remarks are written first, then the per-detail columns; both calls
        ' run under the same IsSettingData guard.
        Me.SetDataB16x04()
        Me.SetDataB16x04Meisai(isPageSelect)

        ' The flag is cleared only after both header and detail data are on screen, which
        ' re-enables GetData.
        IsSettingData = False
    End Sub

    ''' <summary>
    ''' B16x04のデータを画面に表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataB16x04()

        ' With no header row, the total column and txtBiko keep whatever they already showed.
        If ShinkokushoInputData.HtsB16x04Data.M_HtsB16x04.Count > 0 Then

            ' Only the first header row is read; any further rows in the table are ignored.
            Dim b16x04 As HtsB16x04Data.M_HtsB16x04Row = ShinkokushoInputData.HtsB16x04Data.M_HtsB16x04(0)

            '特別控除人税目          
            '原価償却資産の額
            '旧リース資産の明細
            '（1）別表八（六の二）の（二十三）の計
            Me.SetTotalSheetDBValue(0, 9, b16x04.KyuKokugaiLeaseShutokuGakuSoto)
            '（2）別表八（六の二）の（二十四）の計
            Me.SetTotalSheetDBValue(0, 10, b16x04.KyuKokugaiLeaseShutokuGaku)
            '（3）別表八（六の二）の（二十五）の計
            Me.SetTotalSheetDBValue(0, 11, b16x04.KyuKokugaiLeaseAsshukuTsumitateGaku)
            '（4）差引取得価額 (1)＋(2)－(3)
            Me.SetTotalSheetDBValue(0, 12, b16x04.KyuKokugaiLeaseSashihikiShutokuGaku)
            '（5）別表八（六の二）の（二十六）の計
            Me.SetTotalSheetDBValue(0, 13, b16x04.KyuKokugaiLeaseMitumoriZanzonGaku)
            '（6）別表八（六の二）の（二十八）の計
            Me.SetTotalSheetDBValue(0, 14, b16x04.KyuKokugaiLeaseCalcBaseGaku)

            '旧リース資産の額
            '（7）別表八（六の二）付表二の（十七）の計
            Me.SetTotalSheetDBValue(0, 17, b16x04.KyuLeaseShutokuGakuSoto)
            '（8）別表八（六の二）付表二の（十八）の計
            Me.SetTotalSheetDBValue(0, 18, b16x04.KyuLeaseShutokuGaku)
            '（9）別表八（六の二）付表二の（十九）の計
            Me.SetTotalSheetDBValue(0, 19, b16x04.KyuLeaseJigyoNendoSonkinGaku)
            '(10) 差引取得価額 (7)＋(8)－(9)
            Me.SetTotalSheetDBValue(0, 20, b16x04.KyuLeaseSashihikiShutokuGaku)
            '(11) 別表八（六の二）付表二の（二十）の計
            Me.SetTotalSheetDBValue(0, 21, b16x04.KyuLeaseZankaHoshoGaku)
            '(12) (10)と(11) のうち少ない金額
            Me.SetTotalSheetDBValue(0, 22, b16x04.KyuLeaseCalcBaseGaku)

            'リース資産の額
            '(13) 別表八（六の二）付表（一）の（十八）の計
            Me.SetTotalSheetDBValue(0, 23, b16x04.LeaseShutokuGakuSoto)
            '(14) 別表八（六の二）付表（一）の（十九）の計
            Me.SetTotalSheetDBValue(0, 24, b16x04.LeaseShutokuGaku)
            '(15) 別表八（六の二）付表（一）の（二十）の計
            Me.SetTotalSheetDBValue(0, 25, b16x04.LeaseZankaHoshoGaku)
            '(16) (14)と(15) のうち少ない金額
            Me.SetTotalSheetDBValue(0, 26, b16x04.LeaseCalcBaseGaku)

            '(17) (12)+(16)
            '頭金等の額
            '(18) 別表八（六の二）付表（二）の（二十二）のうち期末前払額の計
            Me.SetTotalSheetDBValue(0, 27, b16x04.ChoboKimatsuChobo)
            '(19) 別表八（六の二）付表（二）の（二十二）のうち積立金の計
            Me.SetTotalSheetDBValue(0, 28, b16x04.ChoboKimatsuTsumitate)
            '(20) 別表八（六の二）付表（二）の（二十四）の計
            Me.SetTotalSheetDBValue(0, 29, b16x04.ChoboTsumitateTorikuzushi)
            '(21) 別表八（六の二）付表（二）の（二十五）の計
            Me.SetTotalSheetDBValue(0, 30, b16x04.ChoboSashihikiChoboSoto)
            '(22) (18)+(19)ー(20)+(21)の(17)に対する残額
            Me.SetTotalSheetDBValue(0, 31, b16x04.ChoboSashihikiChobo)

            ''(23) 罫線のまま
            ''(24) 罫線のまま

            '償却額
            '(25) 別表八（六の二）の（二十九）の計
            Me.SetTotalSheetDBValue(0, 35, b16x04.TokiNormalShokyakuLimit)

            '(26) 別表八（六の二）の（十五）の計
            Me.SetTotalSheetDBValue(0, 36, b16x04.TokiShokyakuGaku)
            '(27) 別表八（六の二）の（三十一）の計
            Me.SetTotalSheetDBValue(0, 37, b16x04.SashihikiShokyakuGakuFusoku)
            '(28) 差引償却額の不足額
            Me.SetTotalSheetDBValue(0, 38, b16x04.SashihikiShokyakuGakuChoka)

            '(29) 前期繰越額
            '  (29)の内書
            Me.SetTotalSheetDBValue(0, 39, b16x04.ChokaZenkiKurikoshiGakuSoto)
            '  (30) (28)のうち別表八（六の二）の（二十七）並びに（二十八）に係る額
            Me.SetTotalSheetDBValue(0, 40, b16x04.ChokaZenkiKurikoshiGaku)
            '(31) 当期償却額(25)と(29)のうち少ない金額
            Me.SetTotalSheetDBValue(0, 41, b16x04.ChokaTokiNinyoFusokuGaku)
            '(32) (28)のうち(31)で償却しなかった金額
            Me.SetTotalSheetDBValue(0, 42, b16x04.ChokaTokiNinyoTsumitateGaku)
            '(33) (29)と(32)の計
            Me.SetTotalSheetDBValue(0, 43, b16x04.ChokaYokukiKurikoshiGaku)

            ''(34) 罫線のまま
            ''(35) 罫線のまま

            HtsCommon.SetNValue(Me.txtBiko, b16x04.NTekiyo)
        End If

    End Sub

    ''' <summary>
    ''' B16x04Meisaiのデータを画面に表示
    ''' </summary>
    ''' <param name="isPageSelect">ページからの選択処理であるフラグ</param>
    ''' <remarks></remarks>
    Private Sub SetDataB16x04Meisai(ByVal isPageSelect As Boolean)

        Dim sheetRedraw As Boolean = Me.shtGenkaShokyaku.Redraw
        If sheetRedraw = True Then
            ' Redraw is switched off only if it was on, so a caller that had already suspended
            ' drawing keeps control of it.
            Me.shtGenkaShokyaku.Redraw = False
        End If
        ' Any cell edit in progress is cancelled before values are replaced, so a pending editor
        ' value is not committed over the loaded data.
        Me.shtGenkaShokyaku.KeyAction(KeyAction.Cancel)

        ' A page selection rebuilds the sheet layout and the result cells before filling; other
        ' calls write over the existing layout.
        If isPageSelect Then
            Me.InitshtGenkaShokyaku()
            Me.InitResultCell()
        End If

        ' With no detail rows, the sheet stays as initialized, or as it already was.
        If ShinkokushoInputData.HtsB16x04MeisaiData.M_HtsB16x04Meisai.Count > 0 Then

            Dim colIdx As Integer = 0

            ' Detail row i maps to the column block starting at i * MeisaiColumnCount, so the
            ' order of rows in the table decides their left-to-right order on screen.
            For i As Integer = 0 To ShinkokushoInputData.HtsB16x04MeisaiData.M_HtsB16x04Meisai.Count - 1
                Dim b16x04meisai As HtsB16x04MeisaiData.M_HtsB16x04MeisaiRow = ShinkokushoInputData.HtsB16x04MeisaiData.M_HtsB16x04Meisai(i)
                ' For example, if MeisaiColumnCount were 2, the third row (i = 2) would start at
                ' column 4 and use columns 4 and 5.
                colIdx = i * MeisaiColumnCount

                'シート初期不動変動計算の設定
                SetKingakuFormat(Me.shtGenkaShokyaku, New Position(colIdx, 31), Not b16x04meisai.InputMethodKbn)
                ' Amount format for rows 31, 35, 37, 38 and 43 is chosen from the negated
                ' InputMethodKbn, so these cells switch between formats according to the row's
                ' input method before any value is written.
                SetKingakuFormat(Me.shtGenkaShokyaku, New Position(colIdx, 35), Not b16x04meisai.InputMethodKbn)
                SetKingakuFormat(Me.shtGenkaShokyaku, New Position(colIdx, 37), Not b16x04meisai.InputMethodKbn)
                SetKingakuFormat(Me.shtGenkaShokyaku, New Position(colIdx, 38), Not b16x04meisai.InputMethodKbn)
                SetKingakuFormat(Me.shtGenkaShokyaku, New Position(colIdx, 43), Not b16x04meisai.InputMethodKbn)

                'DBAUND計算に使用されていない項目
                Me.SetSheetDBValue(colIdx, 1, b16x04meisai.NInputMethodKbn)
                ' Items in rows 1–3 and 6–8 go in the first column of the block, while rows 4 and
                ' 5 below go in the block's second column.
                Me.SetSheetDBValue(colIdx, 2, b16x04meisai.NSanshutsuGakuRoundKbn)
                Me.SetSheetDBValue(colIdx, 3, b16x04meisai.NLeaseKbn)
                ' Asset type and structure are written one column to the right of colIdx, inside
                ' the same detail block.
                Me.SetSheetDBValue(colIdx + 1, 4, b16x04meisai.NShisanShurui)
                Me.SetSheetDBValue(colIdx + 1, 5, b16x04meisai.NShisanKouzou)
                Me.SetSheetDBValue(colIdx, 6, b16x04meisai.NShisanSaimoku)
                Me.SetSheetDBValue(colIdx, 7, b16x04meisai.NKeiyakuDate)
                ' Row 8 completes the descriptive items; the amount items start at row 9.
                Me.SetSheetDBValue(colIdx, 8, b16x04meisai.NTaishakuJyogyoDate)

                '(1) 別表八（六の二）付表二の(二十三)
                Me.SetSheetDBValue(colIdx, 9, b16x04meisai.NKyuKokugaiLeaseShutokuGakuSoto)
                '(2) 別表八（六の二）付表二の(二十四)
                Me.SetSheetDBValue(colIdx, 10, b16x04meisai.NKyuKokugaiLeaseShutokuGaku)
                '(3) 別表八（六の二）付表二の(二十五)
                Me.SetSheetDBValue(colIdx, 11, b16x04meisai.NKyuKokugaiLeaseAsshukuTsumitateGaku)
                '(1)～(3)がすべて未入力または0なら(4)を表示しない
                If Not b16x04meisai.IsInputMethodKbnNull AndAlso _
                   b16x04meisai.InputMethodKbn.Equals(True) AndAlso _
                   (b16x04meisai.IsKyuKokugaiLeaseShutokuGakuSotoNull OrElse _
                    b16x04meisai.KyuKokugaiLeaseShutokuGakuSoto.Equals(Decimal.Zero)) AndAlso _
                   (b16x04meisai.IsKyuKokugaiLeaseShutokuGakuNull OrElse _
                    b16x04meisai.KyuKokugaiLeaseShutokuGaku.Equals(Decimal.Zero)) AndAlso _
                   (b16x04meisai.IsKyuKokugaiLeaseAsshukuTsumitateGakuNull OrElse _
                    b16x04meisai.KyuKokugaiLeaseAsshukuTsumitateGaku.Equals(Decimal.Zero)) Then

                    ' Row 12 is blanked when InputMethodKbn is True and each of items (1)–(3) is
                    ' null or zero. For example, (1)=0, (2)=null, (3)=0 shows an empty cell
                    ' instead of a stored 0. Otherwise the stored value is shown.
                    Me.shtGenkaShokyaku(colIdx, 12).Text = ""
                Else
                    '(4) (1)＋(2)－(3)
                    Me.SetSheetDBValue(colIdx, 12, b16x04meisai.NKyuKokugaiLeaseSashihikiShutokuGaku)
                End If
                '(5) 別表八（六の二）付表二の(二十六)
                Me.SetSheetDBValue(colIdx, 13, b16x04meisai.NKyuKokugaiLeaseMitumoriZanzonGaku)
                '(6) 別表八（六の二）付表二の(二十八)
                Me.SetSheetDBValue(colIdx, 14, b16x04meisai.NKyuKokugaiLeaseCalcBaseGaku)

                '事業年度
                Me.SetSheetDBValue(colIdx, 15, b16x04meisai.NKyuLeaseJigyoNendoFrom)
                ' Rows 15 and 16 hold the fiscal-year range and get no total in SetDataB16x04,
                ' which writes no rows 15 or 16 in column 0.
                Me.SetSheetDBValue(colIdx, 16, b16x04meisai.NKyuLeaseJigyoNendoTo)

                '　旧リース資産の額
                '(7) 別表八（六の二）付表二の（十七）
                Me.SetSheetDBValue(colIdx, 17, b16x04meisai.NKyuLeaseShutokuGakuSoto)
                '(8) 別表八（六の二）付表二の（十八）
                Me.SetSheetDBValue(colIdx, 18, b16x04meisai.NKyuLeaseShutokuGaku)
                '(9) 別表八（六の二）付表二の（十九）
                Me.SetSheetDBValue(colIdx, 19, b16x04meisai.NKyuLeaseJigyoNendoSonkinGaku)
                '(7)～(9)がすべて未入力または0なら(10)を表示しない
                If Not b16x04meisai.IsInputMethodKbnNull AndAlso _
                   b16x04meisai.InputMethodKbn.Equals(True) AndAlso _
                   (b16x04meisai.IsKyuLeaseShutokuGakuSotoNull OrElse _
                    b16x04meisai.KyuLeaseShutokuGakuSoto.Equals(Decimal.Zero)) AndAlso _
                   (b16x04meisai.IsKyuLeaseShutokuGakuNull OrElse _
                    b16x04meisai.KyuLeaseShutokuGaku.Equals(Decimal.Zero)) AndAlso _
                   (b16x04meisai.IsKyuLeaseJigyoNendoSonkinGakuNull OrElse _
                    b16x04meisai.KyuLeaseJigyoNendoSonkinGaku.Equals(Decimal.Zero)) Then

                    ' Row 20 follows the same rule as row 12, using items (7)–(9). When the input
                    ' method flag is True and all three are null or zero, the cell is left empty.
                    Me.shtGenkaShokyaku(colIdx, 20).Text = ""
                Else
                    '(10) (7)＋(8)－(9)
                    Me.SetSheetDBValue(colIdx, 20, b16x04meisai.NKyuLeaseSashihikiShutokuGaku)
                End If
                '(11) 別表八（六の二）付表二の（二十）
                Me.SetSheetDBValue(colIdx, 21, b16x04meisai.NKyuLeaseZankaHoshoGaku)
                '(12) (10)と(11) のうち少ない金額
                Me.SetSheetDBValue(colIdx, 22, b16x04meisai.NKyuLeaseCalcBaseGaku)

                'リース資産の額
                '(13) 別表八（六の二）付表（一）の(十八)
                Me.SetSheetDBValue(colIdx, 23, b16x04meisai.NLeaseShutokuGakuSoto)
                '(14) 別表八（六の二）付表（一）の(十九)
                Me.SetSheetDBValue(colIdx, 24, b16x04meisai.NLeaseShutokuGaku)
                '(15) 別表八（六の二）付表（一）の(二十)
                Me.SetSheetDBValue(colIdx, 25, b16x04meisai.NLeaseZankaHoshoGaku)
                '(16) (14)と(15) のうち少ない金額
                Me.SetSheetDBValue(colIdx, 26, b16x04meisai.NLeaseCalcBaseGaku)

                '頭金等の額
                '(18) 別表八（六の二）付表（二）の(二十二)のうち期末前払額
                Me.SetSheetDBValue(colIdx, 27, b16x04meisai.NChoboKimatsuChobo)
                '(19) 別表八（六の二）付表（二）の(二十二)のうち積立金
                Me.SetSheetDBValue(colIdx, 28, b16x04meisai.NChoboKimatsuTsumitate)
                '(20) 別表八（六の二）付表（二）の(二十四)
                Me.SetSheetDBValue(colIdx, 29, b16x04meisai.NChoboTsumitateTorikuzushi)
                '(21) 別表八（六の二）付表（二）の(二十五)
                Me.SetSheetDBValue(colIdx, 30, b16x04meisai.NChoboSashihikiChoboSoto)
                '(22) (18)+(19)ー(20)+(21)の(17)に対する残額
                Me.SetSheetDBValue(colIdx, 31, b16x04meisai.NChoboSashihikiChobo)
                '(23) リース期間のうち旧定額法により償却限度額を計算する期間
                Me.SetSheetDBValue(colIdx, 32, b16x04meisai.NLeasePeriod1)
                '(24) リース期間のうち定額法により償却限度額を計算する期間
                Me.SetSheetDBValue(colIdx, 33, b16x04meisai.NLeasePeriod2)
                '(25) 特別償却後のリース期間（(23)、(24)を加算して年数を計算【調整額不採用】
                Me.SetSheetDBValue(colIdx, 34, b16x04meisai.NTokiLeasePeriod)

                '償却額
                '(26) 別表八（六の二）の(二十九)
                Me.SetSheetDBValue(colIdx, 35, b16x04meisai.NTokiNormalShokyakuLimit)

                '(27) 別表八（六の二）の(十五)
                Me.SetSheetDBValue(colIdx, 36, b16x04meisai.NTokiShokyakuGaku)
                '(28) 別表八（六の二）の(三十一)
                Me.SetSheetDBValue(colIdx, 37, b16x04meisai.NSashihikiShokyakuGakuFusoku)
                '(29) 差引償却額の不足額
                Me.SetSheetDBValue(colIdx, 38, b16x04meisai.NSashihikiShokyakuGakuChoka)

                '(30) 前期繰越額
                Me.SetSheetDBValue(colIdx, 39, b16x04meisai.NChokaZenkiKurikoshiGakuSoto)
                'DBAUND計算に使用されていない項目
                '(30)のうち非適格合併に係る旧定額法の償却額　（内書）
                Me.SetSheetDBValue(colIdx, 40, b16x04meisai.NChokaZenkiKurikoshiGaku)
                '(31) 当期償却額(28)と(29)のうち少ない金額
                Me.SetSheetDBValue(colIdx, 41, b16x04meisai.NChokaTokiNinyoFusokuGaku)
                '(32) (28)のうち(29)で償却しなかった金額
                Me.SetSheetDBValue(colIdx, 42, b16x04meisai.NChokaTokiNinyoTsumitateGaku)
                '(33) (29)と(29)の計
                Me.SetSheetDBValue(colIdx, 43, b16x04meisai.NChokaYokukiKurikoshiGaku)

                '備考
                Me.SetSheetDBValue(colIdx, 44, b16x04meisai.NTekiyo)

                ' Per-detail cell settings are applied only after every value in the block is
                ' written, using the same nullable input-method value that was placed in row 1.
                ChangeMeisaiSetting(colIdx, b16x04meisai.NInputMethodKbn)
                'ADD 2021/03/02 特別控除の償却額の初期表示変更に伴う修正
                Me.SetOverWriteCell(colIdx, 35, b16x04meisai.TokiNormalShokyakuLimitKbn)
                ' --- ここまで ---------------------------------------------
            Next

        End If

        ' Redraw is turned back on only when it was on at entry and switched off above; if it
        ' started off, it stays off.
        If sheetRedraw <> Me.shtGenkaShokyaku.Redraw Then
            Me.shtGenkaShokyaku.Redraw = True
        End If
        ' A second cancel after filling discards any edit state that the programmatic writes may
        ' have started.
        Me.shtGenkaShokyaku.KeyAction(KeyAction.Cancel)

    End Sub
#End Region

#Region "DB保存用"

    ''' <summary>
    ''' This is the reverse of SetData: it copies screen values into the dataset, header first and
    ''' then details.
    ''' </summary>
    Private Sub GetData(ByVal isPageSelect As Boolean)
        If IsSettingData Then
            ' While SetData is filling the controls, nothing is read back, so partially loaded
            ' screens never overwrite stored data.
            Return
        End If

        ' The header row is handled first; GetDataB16x04Meisai then processes the detail columns
        ' with the same page-selection flag.
        Me.GetDataB16x04()
        Me.GetDataB16x04Meisai(isPageSelect)

    End Sub

    Private Sub GetDataB16x04()

        Dim b16x04 As HtsB16x04Data.M_HtsB16x04Row
        ' When no header row exists yet, a new one is built and tagged with the office and client
        ' IDs from UserContext.
        If 0 = ShinkokushoInputData.HtsB16x04Data.M_HtsB16x04.Count Then
            ' Each amount column on the new row is explicitly set to null, so the totals start
            ' empty rather than at zero until they are calculated.
            b16x04 = ShinkokushoInputData.HtsB16x04Data.M_HtsB16x04.NewM_HtsB16x04Row()
            b16x04.JimushoID = UserContext.JimushoID
            b16x04.NaibuID = UserContext.Komonsaki.NaibuID
            '特別控除人税目          
            '原価償却資産の額
            '旧リース資産の明細
            '（1）別表八（六の二）の（二十三）の計
            b16x04.SetKyuKokugaiLeaseShutokuGakuSotoNull()                '#9 (1)別表八（六の二）の(二十三)頭3文字一致
            '（2）別表八（六の二）の（二十四）の計
            b16x04.SetKyuKokugaiLeaseShutokuGakuNull()                '#10
            '（3）別表八（六の二）の（二十五）の計
            b16x04.SetKyuKokugaiLeaseAsshukuTsumitateGakuNull()        '#11
            '（4）差引取得価額 (1)＋(2)－(3)
            b16x04.SetKyuKokugaiLeaseSashihikiShutokuGakuNull()        '#12
            '（5）別表八（六の二）の（二十六）の計
            b16x04.SetKyuKokugaiLeaseMitumoriZanzonGakuNull()        '#13
            '（6）別表八（六の二）の（二十八）の計
            b16x04.SetKyuKokugaiLeaseCalcBaseGakuNull()                '#14

            '旧リース資産の額
            '（7）別表八（六の二）付表二の（十七）の計
            b16x04.SetKyuLeaseShutokuGakuSotoNull()                     '#17
            '（8）別表八（六の二）付表二の（十八）の計
            b16x04.SetKyuLeaseShutokuGakuNull()                         '#18
            '（9）別表八（六の二）付表二の（十九）の計
            b16x04.SetKyuLeaseJigyoNendoSonkinGakuNull()                '#19
            '(10) 差引取得価額 (7)＋(8)－(9)
            b16x04.SetKyuLeaseSashihikiShutokuGakuNull()                '#20
            '(11) 別表八（六の二）付表二の（二十）の計
            b16x04.SetKyuLeaseZankaHoshoGakuNull()                      '#21
            '(12) (10)と(11) のうち少ない金額
            b16x04.SetKyuLeaseCalcBaseGakuNull()                        '#22

            'リース資産の額
            '(13) 別表八（六の二）付表（一）の（十八）の計
            b16x04.SetLeaseShutokuGakuSotoNull()                        '#23
            '(14) 別表八（六の二）付表（一）の（十九）の計
            b16x04.SetLeaseShutokuGakuNull()                            '#24
            '(15) 別表八（六の二）付表（一）の（二十）の計
            b16x04.SetLeaseZankaHoshoGakuNull()                         '#25
            '(16) (14)と(15) のうち少ない金額
            b16x04.SetLeaseCalcBaseGakuNull()                           '#26

            '(17) (12)+(16)
            '頭金等の額
            '(18) 別表八（六の二）付表（二）の（二十二）のうち期末前払額の計
            b16x04.SetChoboKimatsuChoboNull()                           '#27
            '(19) 別表八（六の二）付表（二）の（二十二）のうち積立金の計
            b16x04.SetChoboKimatsuTsumitateNull()                       '#28
            '(20) 別表八（六の二）付表（二）の（二十四）の計
            b16x04.SetChoboTsumitateTorikuzushiNull()                   '#29
            '(21) 別表八（六の二）付表（二）の（二十五）の計
            b16x04.SetChoboSashihikiChoboSotoNull()                     '#30
            '(22) (18)+(19)ー(20)+(21)の(17)に対する残額
            b16x04.SetChoboSashihikiChoboNull()                         '#31

            ''(23) 罫線のまま
            ''(24) 罫線のまま

            '償却額
            '(25) 別表八（六の二）の（二十九）の計
            b16x04.SetTokiNormalShokyakuLimitNull()                     '#35

            '(26) 別表八（六の二）の（十五）の計
            b16x04.SetTokiShokyakuGakuNull()                            '#36
            '(27) 別表八（六の二）の（三十一）の計
            b16x04.SetSashihikiShokyakuGakuFusokuNull()                 '#37
            '(28) 差引償却額の不足額
            b16x04.SetSashihikiShokyakuGakuChokaNull()                  '#38

            '(29) 前期繰越額
            '  (29)の内書
            b16x04.SetChokaZenkiKurikoshiGakuSotoNull()                 '#39
            '  (30) (28)のうち別表八（六の二）の（二十七）並びに（二十八）に係る額
            b16x04.SetChokaZenkiKurikoshiGakuNull()                     '#40
            '(31) 当期償却額(25)と(29)のうち少ない金額
            b16x04.SetChokaTokiNinyoFusokuGakuNull()                    '#41
            '(32) (28)のうち(31)で償却しなかった金額
            b16x04.SetChokaTokiNinyoTsumitateGakuNull()                 '#42
            '(33) (29)と(32)の計
            b16x04.SetChokaYokukiKurikoshiGakuNull()                    '#43

            ''(34) 罫線のまま
            ''(35) 罫線のまま
        Else
            ' An existing header row is updated in place, so its amount columns keep their stored
            ' values.
            b16x04 = ShinkokushoInputData.HtsB16x04Data.M_HtsB16x04.Item(0)
        End If

        ' Only the remarks text is taken from the screen here; the total amounts in column 0 are
        ' not read back from the sheet.
        b16x04.NTekiyo = HtsCommon.GetNValue(Me.txtBiko) '#44


        ' Count is still zero for a newly built row, because NewM_HtsB16x04Row does not add it to
        ' the table. The row is added only after its fields are set, and an existing row is never
        ' added twice.
        If ShinkokushoInputData.HtsB16x04Data.M_HtsB16x04.Count = 0 Then
            ShinkokushoInputData.HtsB16x04Data.M_HtsB16x04.AddM_HtsB16x04Row(b16x04)
        End If
    End Sub

#End Region

#End Region

#End Region

End Class
