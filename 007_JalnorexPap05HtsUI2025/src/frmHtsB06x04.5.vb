' Manages the detail sheet shtMeisai as blocks of eight columns: columns 0–7 form the first block,
' and each block from column 8 onward holds one detail entry. InitializeSheet rebuilds the grid
' from the entry count in ShinkokushoInputData. The F6, F7 and F8 handlers add, insert and delete
' entry blocks, then re-run ReSetResultCell, SetColumnNumber and the date-area setup. The flag
' m_IsFunctionShoriKbn is set while those handlers run, so the guide-close handlers skip moving
' the cursor to a name cell. The Shift-key handlers page through three guides or scroll the sheet
' sideways.
#Region "Imports"

Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.ElTabelle

#End Region

Partial Public Class frmHtsB06x04
    Inherits frmHtsTreePageBase

#Region "Member"
#End Region

#Region "frmHtsB06x04 members"

#End Region

    ''' <summary>
    ''' 1表の全ての列データをフレッシュ
    ''' </summary>
    Private Sub InitializeSheet()

        ' Number of stored detail entries; it decides whether the sheet must grow past the default
        ' 48 columns.
        Dim cnt As Integer = ShinkokushoInputData.HtsB06x04MeisaiData.M_HtsB06x04Meisai.Count

        '最初に全列クリア
        shtMeisai.Redraw = False
        ' Clears formulas from row 1 to the last row across the whole current width, keeping row
        ' 0, before the width is cut back to 48, so columns about to be dropped are emptied too.
        shtMeisai.Clear(New Range(0, 1, shtMeisai.MaxColumns - 1, shtMeisai.MaxRows - 1), DataTransferMode.Formulas)
        ' 48 columns is the default layout of six eight-column blocks, the first block included.
        shtMeisai.MaxColumns = 48

        '入力済み列数に応じて列を追加する
        If cnt > DefaultMeisaiCount Then
            ' The extra block allows for the first block. Example: cnt = 7 gives (7 + 1) * 8 = 64
            ' columns, which is the first block plus seven entry blocks.
            shtMeisai.MaxColumns = (cnt + 1) * 8
            '1表から空列をコピー
            For i As Integer = 48 To shtMeisai.MaxColumns - 1 Step MeisaiColumnCount
                ' Each block past column 48 gets only the formats of columns 8–15, the first entry
                ' block, so the new columns start empty but styled.
                shtMeisai.Copy(New Range(8, 0, 15, shtMeisai.MaxRows - 1), New Position(i, 0), DataTransferMode.Formats)
                '列幅を設定する
                For j As Integer = 0 To 7
                    ' Widths come from the matching column of the first block, so every block
                    ' lines up with columns 0–7.
                    shtMeisai.Columns(i + j).Width = shtMeisai.Columns(j).Width
                Next

            Next

            ' Block numbering is redone only here, after the sheet was widened.
            SetColumnNumber()
        End If

        '入力不可のみに初期設定
        shtMeisai.Controller.InitCell()

        '収入金額
        For i = 0 To shtMeisai.MaxColumns - 1 Step MeisaiColumnCount
            ' Resets the text state of rows 12, 18 and 23 in each block's first column, including
            ' the first block at column 0.
            UIUtil.SetResultTextStateEX(shtMeisai, New Position(i, 12), UIUtil.TextState.Normal)
            UIUtil.SetResultTextStateEX(shtMeisai, New Position(i, 18), UIUtil.TextState.Normal)
            UIUtil.SetResultTextStateEX(shtMeisai, New Position(i, 23), UIUtil.TextState.Normal)

            ' The exchange-rate state is applied only once it has been set; it goes to the second
            ' column of each block in rows 24 to 36.
            If m_YenExchangeRateKbnCellState <> frmHtsB06x04.CellState.Unset Then
                '円への為替レート用区分
                SetCellState((i + 1), 24, m_YenExchangeRateKbnCellState, False, False)
                SetCellState((i + 1), 26, m_YenExchangeRateKbnCellState, False, False)
                SetCellState((i + 1), 29, m_YenExchangeRateKbnCellState, False, False)
                SetCellState((i + 1), 31, m_YenExchangeRateKbnCellState, False, False)
                SetCellState((i + 1), 34, m_YenExchangeRateKbnCellState, False, False)
                SetCellState((i + 1), 36, m_YenExchangeRateKbnCellState, False, False)
            End If
            ' Sets up the date area for every block, after InitCell has made its cells
            ' input-disabled.
            SetDateInit(i)
        Next i
        ' Redraw stays off through the whole rebuild and is turned back on only when every block
        ' is done.
        shtMeisai.Redraw = True
    End Sub

#Region "ファンクションキーイベント"

    ''' <summary>
    ''' F5キーダウン時の処理
    ''' </summary>
    Private Sub frmHtsB06x04_F5KeyDown() Handles Me.F5KeyDown
        Try

            ' Does nothing when the F5 function is disabled.
            If UclBaseFunction.F5Enabled = False Then Return

            ' F5ボタン処理
            Select Case True
                ' Select Case True runs the first branch whose type test matches the active
                ' control, and ignores any other control.
                Case TypeOf Me.ActiveControl Is JalnorexResultNumericEditor                       '数値入力セル
                    Dim StatusControl As JalnorexResultNumericEditor
                    StatusControl = DirectCast(Me.ActiveControl, JalnorexResultNumericEditor)
                    ' Flips the numeric editor between overwrite and insert mode.
                    StatusControl.IsOverWrite = Not StatusControl.IsOverWrite
                Case TypeOf Me.ActiveControl Is JalnorexSheetEx                                   'シートコントロール

                    Dim activeSheet As JalnorexSheetEx
                    Dim CActPos As Position
                    Dim IsReadOnlyCell As Boolean
                    activeSheet = DirectCast(Me.ActiveControl, JalnorexSheetEx)
                    CActPos = activeSheet.ActivePosition
                    IsReadOnlyCell = activeSheet.Controller.IsCellWriteOnly(New Position(CActPos.Column, CActPos.Row))

                    activeSheet.Controller.SetCellWriteOnly(New Position(CActPos.Column, CActPos.Row), Not IsReadOnlyCell)

            End Select

        Catch ex As Exception
            ' Any failure is reported in a message box and not passed on.
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub
    ''' <summary>
    ''' F6キーダウン時の処理
    ''' </summary>
    Private Sub frmHtsB06x04_F6KeyDown() Handles Me.F6KeyDown
        Try
            If UclBaseFunction.F6Enabled = False Then Exit Sub

            ' Ends in-cell editing before the check, so the value being edited is included in it.
            shtMeisai.KeyAction(KeyAction.LeaveControl)
            '入力値チェック
            If ValidDateBySheet(False, shtMeisai.ActivePosition) > -1 Then
                shtMeisai.Controller.ShowTip(shtMeisai.ActivePosition)
                Exit Sub
            End If
            'Ｆ６ボタン処理(列追加)
            m_IsFunctionShoriKbn = True

            Dim i As Integer
            Dim j As Integer
            ' Scans each entry block from column 8. If any block is still blank, the cursor goes
            ' there instead of a new block being added.
            For i = 8 To shtMeisai.MaxColumns - 1 Step MeisaiColumnCount
                If IsBlankMeisai(i) Then
                    shtMeisai.ActivePosition = New Position(i, 1)
                    ' Exit Try skips the rest of the method, but Finally still clears
                    ' m_IsFunctionShoriKbn.
                    Exit Try
                End If
            Next

            ' Moves focus off the sheet to btnAffirmation before the sheet is changed.
            btnAffirmation.Focus()

            '非表示
            shtMeisai.Redraw = False

            ' オジナルデータを保存する
            If shtMeisai.Controller.IsResultCell(shtMeisai.ActivePosition) = True AndAlso shtMeisai.Controller.IsCellWriteOnly(shtMeisai.ActivePosition) = True AndAlso shtMeisai.Modified = True Then
                ' Data is pulled into storage only when the active cell is a modified, writable
                ' result cell.
                GetData(False)
            End If

            '列追加
            shtMeisai.MaxColumns += 8
            'データコピー
            shtMeisai.Copy(New Range(8, 0, 15, shtMeisai.MaxRows - 1), New Position(shtMeisai.MaxColumns - 8, 0), DataTransferMode.Formats)

            '列幅を設定
            For j = 0 To 7
                ' Example: with 56 columns, j = 0 sets column 48 from column 0, and j = 7 sets
                ' column 55 from column 7.
                shtMeisai.Columns(shtMeisai.MaxColumns - (8 - j)).Width = shtMeisai.Columns(j).Width
            Next

            '入力不可のみに初期設定
            shtMeisai.Controller.InitCell()
            ' 再計算
            ReSetResultCell(True, shtMeisai.MaxColumns - 8)
            ' Renumbers the blocks, then sets up the date area of the new block, which starts at
            ' MaxColumns - 8.
            SetColumnNumber()
            SetDateInit(shtMeisai.MaxColumns - 8)

            shtMeisai.KeyAction(KeyAction.LeaveControl)
            shtMeisai.Select()
            '表示
            shtMeisai.Redraw = True
            ' Moves the cursor to row 1 of the appended block after redraw has been turned back
            ' on.
            shtMeisai.ActivePosition = New Position(shtMeisai.MaxColumns - 8, 1)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' Cleared on every exit path, so the guide-close handlers move focus normally again.
            m_IsFunctionShoriKbn = False
        End Try
    End Sub
    ''' <summary>
    ''' F7キーダウン時の処理
    ''' </summary>
    Private Sub frmHtsB06x04_F7KeyDown() Handles Me.F7KeyDown
        Try
            If UclBaseFunction.F7Enabled = False Then Exit Sub
            '入力値チェック
            shtMeisai.KeyAction(KeyAction.LeaveControl)
            ' Uses the same check as F6; on failure nothing is inserted.
            If ValidDateBySheet(False, shtMeisai.ActivePosition) > -1 Then
                shtMeisai.Controller.ShowTip(shtMeisai.ActivePosition)
                Exit Sub
            End If

            'Ｆ７ボタン処理(1列挿入)
            m_IsFunctionShoriKbn = True
            ' Redraw is turned off only after the check passes, so the early exit leaves the
            ' display unchanged.
            shtMeisai.Redraw = False

            ' データが未取得の場合はデータ取得(読込み後に列挿入が多い為)
            If (shtMeisai.MaxColumns - 8) / 8 <> ShinkokushoInputData.HtsB06x04MeisaiData.M_HtsB06x04Meisai.Count _
                        OrElse shtMeisai.Controller.IsResultCell(shtMeisai.ActivePosition) = True AndAlso shtMeisai.Controller.IsCellWriteOnly(shtMeisai.ActivePosition) = True AndAlso shtMeisai.Modified = True Then
                ' Runs when the block count differs from the stored count, or when the active cell
                ' is a modified writable result cell. AndAlso binds tighter than OrElse, so those
                ' three cell conditions form one group. Example: 48 columns give (48 - 8) / 8 = 5
                ' blocks; if 3 entries are stored, the values differ.
                GetData(False)
            End If

            ' nCol is the first column of the inserted block; it drives the recalculation, the
            ' date-area setup and the cursor.
            Dim nCol As Integer = InsertColumn(Me, shtMeisai, 8, 0, 2, 4, 6, New Integer() {4, 6, 7})

            '再計算
            ReSetResultCell(True, nCol)
            SetColumnNumber()
            'エラーチェック関連の領域初期化
            SetDateInit(nCol)

            shtMeisai.Redraw = True
            ' The cursor lands on row 1 of the inserted block.
            shtMeisai.ActivePosition = New Position(nCol, 1)

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            m_IsFunctionShoriKbn = False
        End Try
    End Sub
    ''' <summary>
    ''' F8キーダウン時の処理
    ''' </summary>
    Private Sub frmHtsB06x04_F8KeyDown() Handles Me.F8KeyDown
        Try
            If UclBaseFunction.F8Enabled = False Then Exit Sub

            'Ｆ８ボタン処理(列削除)
            m_IsFunctionShoriKbn = True
            ' Unlike F6 and F7, no value check runs before a deletion.
            shtMeisai.Redraw = False

            ' データが未取得の場合はデータ取得(読込み後に列削除が多い為)
            If (shtMeisai.MaxColumns - 8) / 8 <> ShinkokushoInputData.HtsB06x04MeisaiData.M_HtsB06x04Meisai.Count Then
                ' Brings the data in sync only when the block count and the stored entry count
                ' differ.
                GetData(False)
            End If

            ' Captured before the deletion; the recalculation and error clearing use this original
            ' column and cell.
            Dim ActPos As Position = shtMeisai.ActivePosition
            Dim nCol As Integer = DeleteColumn(Me, shtMeisai, 8, 48)
            ' A result of -1 means nothing was deleted, so the recalculation, totals and cursor
            ' move are skipped.
            If nCol > -1 Then
                '再計算
                ReSetResultCell(False, ActPos.Column)
                SetColumnNumber()

                ' Clears error markers for the captured position, then CalcBeppyo recomputes the
                ' totals.
                DateClearErrorBySheet(False, ActPos)

                ' 集計処理
                CalcBeppyo()

                shtMeisai.ActivePosition = New Position(nCol, 1)
            End If
            ' Redraw is turned back on whether or not a column was deleted.
            shtMeisai.Redraw = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            m_IsFunctionShoriKbn = False
        End Try

    End Sub
    ''' <summary>
    ''' SHIFT+F2キーダウン時の処理
    ''' </summary>
    Private Sub frmHtsB06x04_SF2KeyDown() Handles Me.SF2KeyDown
        Try
            If UclBaseFunction.SF2Enabled = False Then Exit Sub

            ' Only rows 2, 3 and 9 have a guide; SF2 pages it forward, and any other row does
            ' nothing.
            Select Case shtMeisai.ActivePosition.Row
                Case 2
                    'ページスクロール
                    guiShotokuShurui.PageScroll(True)
                Case 3
                    'ページスクロール
                    guiZeishumoku.PageScroll(True)
                Case 9
                    'ページスクロール
                    guiTsukaTani.PageScroll(True)
            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
    ''' <summary>
    ''' SHIFT+F3キーダウン時の処理
    ''' </summary>
    Private Sub frmHtsB06x04_SF3KeyDown() Handles Me.SF3KeyDown
        Try
            If UclBaseFunction.SF3Enabled = False Then Exit Sub

            ' Uses the same row-to-guide mapping as SF2, but pages backward.
            Select Case shtMeisai.ActivePosition.Row
                Case 2
                    'ページスクロール
                    guiShotokuShurui.PageScroll(False)
                Case 3
                    'ページスクロール
                    guiZeishumoku.PageScroll(False)
                Case 9
                    'ページスクロール
                    guiTsukaTani.PageScroll(False)
            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
    ''' <summary>
    ''' SHIFT+F6キーダウン時の処理
    ''' </summary>
    Private Sub frmHtsB06x04_SF6KeyDown() Handles Me.SF6KeyDown
        Try
            If UclBaseFunction.SF6Enabled = False Then Exit Sub

            ' Scrolls the sheet sideways through PageScrollColumn; SF7 passes False and 8 where
            ' this passes True and 2.
            PageScrollColumn(shtMeisai, True, 2, -1)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
    ''' <summary>
    ''' SHIFT+F7キーダウン時の処理
    ''' </summary>
    Private Sub frmHtsB06x04_SF7KeyDown() Handles Me.SF7KeyDown
        Try
            If UclBaseFunction.SF7Enabled = False Then Exit Sub

            PageScrollColumn(shtMeisai, False, 8, -1)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

    ''' <summary>
    ''' The guide serves row 2. The chosen name goes one column right of the active cell, in the
    ''' same row.
    ''' </summary>
    Private Sub guiShotokuShurui_GuideClose(ByVal selectData As JalnorexGuide.GuideRowData, ByVal isOKClose As Boolean) Handles guiShotokuShurui.GuideClose
        Try

            ' Ends in-cell editing before the cell values are read or written.
            shtMeisai.KeyAction(KeyAction.LeaveControl)

            ' Stored before any focus move, so the name write and the final clear use the column
            ' the guide was opened from.
            Dim curCell As Position = shtMeisai.ActivePosition

            ' ガイドクローズ情報の取得
            Dim retInfo As HtsGuideObserver.GuideResult = m_guiShotokuShuruiObserver.GetGuideCloseInfo(selectData, isOKClose)

            If retInfo.NameSelected = True Then
                ' 名称設定
                shtMeisai.Item((curCell.Column + 1), 2).Text = selectData.Name
            End If

            ' フォーカス設定
            Select Case retInfo.FocusInfo
                ' PrevControl goes back to row 1 in the same column.
                Case HtsGuideObserver.FocusMethod.PrevControl
                    shtMeisai.ActivePosition = New Position(curCell.Column, 1)
                Case HtsGuideObserver.FocusMethod.NameControl
                    ' While an F6, F7 or F8 handler is running, focus is left where it is.
                    If m_IsFunctionShoriKbn = False Then
                        shtMeisai.ActivePosition = New Position(curCell.Column + 1, 2)
                    End If
                Case HtsGuideObserver.FocusMethod.NextControl
                    ' With no name chosen, the cursor stays on the name cell; otherwise it moves
                    ' on to row 3.
                    If String.IsNullOrEmpty(selectData.Name) Then
                        shtMeisai.ActivePosition = New Position(curCell.Column + 1, 2)
                    Else
                        shtMeisai.ActivePosition = New Position(curCell.Column, 3)
                    End If
                Case HtsGuideObserver.FocusMethod.MouseClick
            End Select
            ' Clears the value of the guide's row at the stored column, whatever focus path was
            ' taken.
            shtMeisai(curCell.Column, 2).Value = Nothing

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as the row 2 handler, but for row 3.
    ''' </summary>
    Private Sub guiZeishumoku_GuideClose(ByVal selectData As JalnorexGuide.GuideRowData, ByVal isOKClose As Boolean) Handles guiZeishumoku.GuideClose
        Try

            shtMeisai.KeyAction(KeyAction.LeaveControl)

            Dim curCell As Position = shtMeisai.ActivePosition

            ' ガイドクローズ情報の取得
            Dim retInfo As HtsGuideObserver.GuideResult = m_guiZeishumokuObserver.GetGuideCloseInfo(selectData, isOKClose)

            If retInfo.NameSelected = True Then
                ' 名称設定
                shtMeisai.Item((curCell.Column + 1), 3).Text = selectData.Name
            End If

            ' フォーカス設定
            Select Case retInfo.FocusInfo
                Case HtsGuideObserver.FocusMethod.PrevControl
                    ' PrevControl goes to the name cell of row 2, one column right.
                    shtMeisai.ActivePosition = New Position(curCell.Column + 1, 2)
                Case HtsGuideObserver.FocusMethod.NameControl
                    If m_IsFunctionShoriKbn = False Then
                        shtMeisai.ActivePosition = New Position(curCell.Column + 1, 3)
                    End If
                Case HtsGuideObserver.FocusMethod.NextControl
                    If String.IsNullOrEmpty(selectData.Name) Then
                        shtMeisai.ActivePosition = New Position(curCell.Column + 1, 3)
                    Else
                        shtMeisai.ActivePosition = New Position(curCell.Column, 4)
                    End If
                Case HtsGuideObserver.FocusMethod.MouseClick
            End Select
            ' Clears row 3 at the stored column after focus handling.
            shtMeisai(curCell.Column, 3).Value = Nothing

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow again, for row 9.
    ''' </summary>
    Private Sub guiTsukaTani_GuideClose(ByVal selectData As JalnorexGuide.GuideRowData, ByVal isOKClose As Boolean) Handles guiTsukaTani.GuideClose
        Try

            shtMeisai.KeyAction(KeyAction.LeaveControl)

            Dim curCell As Position = shtMeisai.ActivePosition

            ' ガイドクローズ情報の取得
            Dim retInfo As HtsGuideObserver.GuideResult = m_guiTsukaTaniObserver.GetGuideCloseInfo(selectData, isOKClose)

            If retInfo.NameSelected = True Then
                ' 名称設定
                shtMeisai.Item((curCell.Column + 1), 9).Text = selectData.Name
            End If

            ' フォーカス設定
            Select Case retInfo.FocusInfo
                Case HtsGuideObserver.FocusMethod.PrevControl
                    ' PrevControl goes to row 8, one column right of the stored column.
                    shtMeisai.ActivePosition = New Position(curCell.Column + 1, 8)
                Case HtsGuideObserver.FocusMethod.NameControl
                    If m_IsFunctionShoriKbn = False Then
                        shtMeisai.ActivePosition = New Position(curCell.Column + 1, 9)
                    End If
                Case HtsGuideObserver.FocusMethod.NextControl
                    If String.IsNullOrEmpty(selectData.Name) Then
                        shtMeisai.ActivePosition = New Position(curCell.Column + 1, 9)
                    Else
                        ' Once a name is chosen, the cursor moves on to row 10 in the stored
                        ' column.
                        shtMeisai.ActivePosition = New Position(curCell.Column, 10)
                    End If
                Case HtsGuideObserver.FocusMethod.MouseClick
            End Select
            ' Clears row 9 at the stored column whatever the focus result.
            shtMeisai(curCell.Column, 9).Value = Nothing

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

End Class
