' Handles keyboard movement, editing and column-block upkeep for the shtMeisai grid, where each
' period is a block of columns starting at column 8 and numbered in row 0. KeyDown routes Enter,
' Tab and arrow keys across rows and blocks. LeaveCell blocks moves that fail ValidDateBySheet,
' and LeaveCell, OverWriteCheckedChanged and F8 call CalcBeppyo to recalculate after edits.
' CellNotify keeps m_IsComboBoxOpenKbn in step with the dropdown, and KeyDown reads it for Down in
' row 1. F6, F7 and F8 call GetData(False), add, insert or delete a block, call ReSetResultCell
' and renumber the headers; while they run, isFunctionShoriKbn makes OverWriteCheckedChanged skip
' recalculation until their Finally clears it.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmHtsB06x23
    Inherits frmHtsTreePageBase

#Region "private member"

#End Region

#Region "イベント"
#Region "シートのイベント"

    ''' <summary>
    ''' 【シート】KeyDownイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtMeisai_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtMeisai.KeyDown
        'ｱｸﾃｨﾌﾞｾﾙのポジションの取得
        Const COLUMN_TSUIKI_INDEX As Integer = 8
        ' The position within a block is taken as columnIndex Mod COLUMN_TSUIKI_INDEX (8); for
        ' example, column 21 gives offset 5. Unlike the other handlers, this method has no Try, so
        ' an exception here reaches the caller.
        Dim columnIndex As Integer = Me.shtMeisai.ActivePosition.Column
        Dim rowIndex As Integer = Me.shtMeisai.ActivePosition.Row

        'Enter、Tabキーの場合
        If e.KeyCode = Windows.Forms.Keys.Return Or e.KeyCode = Windows.Forms.Keys.Tab Then
            'ｺﾝﾄﾛｰﾙキー押している場合、処理を行わない
            If e.Control Then Return
            '終点セルのときは他コントロールにフォーカス移動
            If rowIndex = 11 AndAlso columnIndex = Me.shtMeisai.MaxColumns - ColumnCount AndAlso e.Shift = False Then
                ' Shift is excluded. Going forward from row 11 of the last block (column
                ' MaxColumns - ColumnCount) leaves the grid for the next control in tab order.
                Me.SelectNextControl(Me.shtMeisai, True, True, True, True)
                '4年目に前進の場合、次の期の1年目
            ElseIf rowIndex = 11 AndAlso e.Shift = False Then
                ' Going forward from row 11 of any other block moves ColumnCount columns right and
                ' back up to row 1, which is the matching cell of the next block.
                Me.shtMeisai.ActivePosition = New Position(columnIndex + ColumnCount, 1)
            ElseIf rowIndex = 1 AndAlso columnIndex = 8 AndAlso e.Shift = True Then
                ' Going backward from row 1 at column 8, the first block, leaves the grid for the
                ' previous control.
                Me.SelectNextControl(Me.shtMeisai, False, True, True, True)
                '1年目に前進の場合
            ElseIf rowIndex = 1 AndAlso e.Shift = False Then
                ' Going forward from row 1 drops to row 2 one column to the right; for example,
                ' column 8 row 1 goes to column 9 row 2.
                Me.shtMeisai.ActivePosition = New Position(columnIndex + 1, 2)
                '1年目に後進の場合、前の期の4年目
            ElseIf rowIndex = 1 AndAlso e.Shift = True Then
                ' Going backward from row 1 goes to row 11 ColumnCount columns to the left, which
                ' is the previous block.
                Me.shtMeisai.ActivePosition = New Position(columnIndex - ColumnCount, 11)
                '2行目、1年目の前進の場合
            ElseIf rowIndex = 2 AndAlso 1 = (columnIndex Mod COLUMN_TSUIKI_INDEX) AndAlso e.Shift = False Then
                ' In row 2, offset 1 skips four columns forward; for example, column 9 goes to
                ' column 13.
                Me.shtMeisai.ActivePosition = New Position(columnIndex + 4, rowIndex)
                '2行目、1年目の後進の場合
            ElseIf rowIndex = 2 AndAlso 5 = (columnIndex Mod COLUMN_TSUIKI_INDEX) AndAlso e.Shift = True Then
                ' This is the reverse of the row 2 skip; for example, column 13 goes back to
                ' column 9.
                Me.shtMeisai.ActivePosition = New Position(columnIndex - 4, rowIndex)
                '3行目、日付年月日の前進の場合
            ElseIf rowIndex = 3 AndAlso e.Shift = False Then
                ' Going forward from row 3 goes straight down to row 4 in the same column.
                Me.shtMeisai.ActivePosition = New Position(columnIndex, 4)
                '3行目、日付年月日の後進の場合
            ElseIf rowIndex = 3 AndAlso e.Shift = True Then
                ' Going backward from row 3 returns to row 2 five columns to the right; for
                ' example, column 8 goes to column 13.
                Me.shtMeisai.ActivePosition = New Position(columnIndex + 5, 2)
                '4行目2月
            ElseIf rowIndex = 4 AndAlso columnIndex Mod COLUMN_TSUIKI_INDEX = 0 Then
                'ここでは何もしない。
                Exit Sub
                '4行目2月、4行目2月の後進
            ElseIf rowIndex = 4 AndAlso 1 = (columnIndex Mod COLUMN_TSUIKI_INDEX) AndAlso e.Shift = True Then
                ' The row 4 offset 0 branch above exits without setting e.Handled, so the grid
                ' applies its own Enter/Tab there. Going backward from offset 1 of row 4 steps one
                ' column left; for example, column 17 goes to column 16.
                Me.shtMeisai.ActivePosition = New Position(columnIndex - 1, 4)
                '5行目、日付月の後進の場合
            ElseIf rowIndex = 5 AndAlso e.Shift = True Then
                ' Going backward from row 5 goes up to row 4 one column to the right.
                Me.shtMeisai.ActivePosition = New Position(columnIndex + 1, 4)
                '数入力、7行目(数)と8行目(明細)
            ElseIf (rowIndex = 7 OrElse rowIndex = 8) AndAlso (6 <> (columnIndex Mod COLUMN_TSUIKI_INDEX)) AndAlso e.Shift = False Then
                '移動先が7～14
                Me.shtMeisai.KeyAction(KeyAction.Right)
                '7になる場合は8に移動
            ElseIf rowIndex = 7 AndAlso 6 = (columnIndex Mod COLUMN_TSUIKI_INDEX) AndAlso e.Shift = False Then '3入力の7から見て、前進の場合
                ' In rows 7 and 8, offsets other than 6 go forward with the grid's Right action.
                ' At offset 6 of row 7, the move wraps to the block start of row 8; for example,
                ' column 14 goes to column 8. Row 8 at offset 6 matches neither branch and falls
                ' through to Tab.
                Me.shtMeisai.ActivePosition = New Position(columnIndex - 6, 8)
            ElseIf (rowIndex = 7 OrElse rowIndex = 8) AndAlso (0 <> (columnIndex Mod COLUMN_TSUIKI_INDEX)) AndAlso e.Shift = True Then
                ' Going backward in rows 7 and 8 uses Left, except at offset 0, which falls to the
                ' next branch.
                Me.shtMeisai.KeyAction(KeyAction.Left)
            ElseIf (rowIndex = 9 OrElse rowIndex = 8 AndAlso 0 = (columnIndex Mod COLUMN_TSUIKI_INDEX)) AndAlso e.Shift Then 'TAB押下時の特別処理
                ' AndAlso binds tighter than OrElse, so this branch means row 9 at any column, or
                ' row 8 at offset 0, with Shift. The target is six columns right and one row up;
                ' for example, row 8 column 16 goes to row 7 column 22.
                Me.shtMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.Position(columnIndex + 6, rowIndex - 1)
            ElseIf e.Shift Then
                Me.shtMeisai.KeyAction(KeyAction.ShiftTab)
            Else
                Me.shtMeisai.KeyAction(KeyAction.Tab)
            End If
            ' Every Enter/Tab branch reaching here consumes the key, so the grid does not move a
            ' second time. The Control return and the row 4 exit are the only paths that leave the
            ' key to the grid.
            e.Handled = True '制御文字を破棄
            '9行目の場合は8行目に移動
        ElseIf rowIndex = 9 AndAlso e.KeyCode = Windows.Forms.Keys.Up Then
            ' Up from row 9 and Down from row 6 are pinned to rows 8 and 7 of the same column and
            ' consumed.
            Me.shtMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.Position(columnIndex, 8)
            e.Handled = True '制御文字を破棄
            '6行目の場合は7行目に移動
        ElseIf rowIndex = 6 AndAlso e.KeyCode = Windows.Forms.Keys.Down Then
            Me.shtMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.Position(columnIndex, 7)
            e.Handled = True '制御文字を破棄
            '1行目がコンボボックスの場合かつ、下矢印の場合、シート下方移動を行わない。
        ElseIf rowIndex = 1 AndAlso e.KeyCode = Windows.Forms.Keys.Down Then
            'ｺﾝﾎﾞﾎﾞｯｸｽが開いている場合、またはaltを押している場合、処理を行わない
            If m_IsComboBoxOpenKbn = True OrElse e.Alt = True Then Return
            '2行目に移動
            Me.shtMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.Position(columnIndex + 1, 2)
            ' Like Enter from row 1, Down moves one column right into row 2. It is left to the
            ' grid while CellNotify's m_IsComboBoxOpenKbn says the dropdown is open, or while Alt
            ' is held.
            e.Handled = True '制御文字を破棄
            '7or8行目(数)、deleteは消す
        ElseIf ((rowIndex = 7 OrElse rowIndex = 8) AndAlso 0 = (columnIndex Mod COLUMN_TSUIKI_INDEX) AndAlso e.KeyCode = Windows.Forms.Keys.Delete) Then
            ' Delete on a block-start cell of rows 7 or 8 clears its value, and e.Handled is left
            ' unset.
            Me.shtMeisai.ActiveCell.Value = Nothing
        End If
    End Sub

    ''' <summary>
    ''' 【シート】LeaveCellイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtMeisai_LeaveCell(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtMeisai.LeaveCell

        ' Exceptions are shown through ShowErrorMessage instead of propagating; every handler
        ' below follows the same pattern.
        Try

            'ガイダンスのコントロール
            Dim currentPosition As GrapeCity.Win.ElTabelle.Position = Me.shtMeisai.ActivePosition
            ' ActivePosition is still the cell being left, as opposed to e.NewPosition. Leaving a
            ' row 4 block-start cell (where SF2/SF3 page the guide) cancels the guide buttons, and
            ' leaving row 11 cancels the F5 button.
            If currentPosition.Row = 4 AndAlso currentPosition.Column Mod ColumnCount = 0 Then
                CancellationFunctionButtonGuide()
            ElseIf currentPosition.Row = 11 Then
                CancellationFunctionF5Button()
            End If

            '終点の年、月の日付の妥当性のチェックと、関連チェックを行う。
            Dim column As Integer = ValidDateBySheet(True, e.NewPosition)
            ' A non-negative result is the column that failed the date check, and the move is
            ' redirected to that column on the row being left. A negative result lets the move
            ' proceed.
            If 0 <= column Then
                e.NewPosition = New Position(column, currentPosition.Row)
            End If

            ' Rows 2, 9 and 10, and row 11 when it is write-only (toggled by F5), trigger
            ' recalculation. Other rows instead notify guiShuruiObserver of how the cell was left,
            ' but only while the sheet has focus.
            If currentPosition.Row = 2 OrElse currentPosition.Row = 9 _
            OrElse currentPosition.Row = 10 _
            OrElse (currentPosition.Row = 11 AndAlso Me.shtMeisai.Controller.IsCellWriteOnly(currentPosition)) Then '３入力のみ
                '再集計を行う
                If Me.shtMeisai.Modified AndAlso Me.shtMeisai.Redraw Then
                    ' F6 holds Redraw False while it builds a block, so no recalculation happens
                    ' then. Modified is reset afterward either way, so only a fresh edit causes
                    ' the next recalculation.
                    CalcBeppyo()
                End If
                Me.shtMeisai.Modified = False
            ElseIf e.MoveStatus = MoveStatus.MouseClick AndAlso Me.shtMeisai.Focused Then
                'ガイダンスメッセージの出力
                guiShuruiObserver.Notify(HtsGuideObserver.NotifyShurui.MoveStatusMouseClick)
            ElseIf e.MoveStatus = MoveStatus.PrevCell AndAlso Me.shtMeisai.Focused Then
                'ガイダンスメッセージの出力
                guiShuruiObserver.Notify(HtsGuideObserver.NotifyShurui.PrevCell)
            ElseIf e.MoveStatus = MoveStatus.NextCell AndAlso Me.shtMeisai.Focused Then
                'ガイダンスメッセージの出力
                guiShuruiObserver.Notify(HtsGuideObserver.NotifyShurui.NextCell)
            End If

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 【シート】KeyPressイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtMeisai_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles shtMeisai.KeyPress
        Try

            ' Only block-start cells of rows 7 and 8 go through SheetEraKeyPress, whose result
            ' becomes e.Handled. Other keys and cells are untouched.
            Dim currentPosition As GrapeCity.Win.ElTabelle.Position = Me.shtMeisai.ActivePosition

            '7or8行目(数or明細)を消したい場合は全角空白でいい
            If currentPosition.Row = 7 OrElse currentPosition.Row = 8 Then
                'HtsCommonのKeyPressイベントに処理を書いてしまうと、すべてのKeyPressに適用されてしまう。
                'そのため、処理を行いたい部分のコントロールに対して処理を行う。
                If currentPosition.Column Mod ColumnCount = 0 Then e.Handled = HtsCommon.SheetEraKeyPress(Me.shtMeisai, e)
            End If

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 【シート】CellNotifyイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtMeisai_CellNotify(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtMeisai.CellNotify
        Try
            Dim currentPosition As GrapeCity.Win.ElTabelle.Position = Me.shtMeisai.ActivePosition

            ' DropDown and CloseUp maintain the combo-open flag that KeyDown checks before moving
            ' down from row 1.
            Select Case e.Name
                Case CellNotifyEvents.DropDown
                    ' コンボボックスが開いている場合、trueを設定する。
                    m_IsComboBoxOpenKbn = True

                Case CellNotifyEvents.CloseUp
                    ' コンボボックスが閉じている場合falseを設定する。
                    m_IsComboBoxOpenKbn = False

                Case CellNotifyEvents.Query
                    If currentPosition.Row = 1 OrElse
                        ((currentPosition.Row = 7 OrElse currentPosition.Row = 8) AndAlso currentPosition.Column Mod ColumnCount = 0) Then
                        ' On Query, for row 1 and for the block-start cells of rows 7 and 8, the
                        ' active cell's text is written back into the same cell through Item.
                        Me.shtMeisai.Item(currentPosition.Column, currentPosition.Row).Text = Me.shtMeisai.ActiveCell.Text
                    End If

                Case CellNotifyEvents.Change
                    '7or8行目の日付の変更
                    If currentPosition.Row = 7 OrElse currentPosition.Row = 8 Then
                        ' The offset within the block selects year (2), month (4) or day (6). Each
                        ' call also receives the columns of the earlier parts: a day cell in
                        ' column c passes c-6, c-4 and c-2.
                        Select Case currentPosition.Column Mod ColumnCount
                            Case 2
                                HtsCommon.SheetYearTextChanged(Me.shtMeisai, currentPosition.Column - 2)
                            Case 4
                                HtsCommon.SheetMonthTextChanged(Me.shtMeisai, currentPosition.Column - 4, currentPosition.Column - 2)
                            Case 6
                                HtsCommon.SheetDayTextChanged(Me.shtMeisai, currentPosition.Column - 6, currentPosition.Column - 4, currentPosition.Column - 2)
                            Case Else
                        End Select
                    End If
            End Select

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub shtMeisai_OverWriteCheckedChanged(ByVal cellPosition As Position) Handles shtMeisai.OverWriteCheckedChanged
        ' Recalculation is skipped while data is being loaded, and while F6, F7 or F8 has
        ' isFunctionShoriKbn set.
        If IsSettingData Then Return

        'ファンクション処理中
        If isFunctionShoriKbn Then Return

        ' Only cells that are not write-only recalculate here. For write-only cells in row 11,
        ' LeaveCell recalculates instead.
        Try

            '３入力以外の場合のみ行う
            If Not Me.shtMeisai.Controller.IsCellWriteOnly(cellPosition) Then
                '再集計
                CalcBeppyo()
            End If

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region


#Region "各ファンクションキー"

    ''' <summary>
    ''' 【シート】F5キーダウンイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MyF5KeyDown() Handles Me.F5KeyDown
        Try

            '交互書モードチェック
            If UclBaseFunction.F5Enabled = False Then Exit Sub
            ' On a numeric editor, F5 flips IsOverWrite. On a sheet, it flips the write-only state
            ' of shtMeisai's active cell, which LeaveCell and OverWriteCheckedChanged consult.
            If TypeOf Me.ActiveControl Is JalnorexResultNumericEditor Then
                DirectCast(Me.ActiveControl, JalnorexResultNumericEditor).IsOverWrite = Not DirectCast(Me.ActiveControl, JalnorexResultNumericEditor).IsOverWrite
            ElseIf TypeOf Me.ActiveControl Is JalnorexSheetEx Then

                Dim currentPosition As GrapeCity.Win.ElTabelle.Position = Me.shtMeisai.ActivePosition
                Dim isThreeNumericPotison As Boolean
                isThreeNumericPotison = Me.shtMeisai.Controller.IsCellWriteOnly(New Position(currentPosition.Column, currentPosition.Row))
                Me.shtMeisai.Controller.SetCellWriteOnly(New Position(currentPosition.Column, currentPosition.Row), Not isThreeNumericPotison)

            End If

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 【シート】F6キーイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtMeisai_F6KeyDown() Handles Me.F6KeyDown
        Try
            '交互書モードチェック
            If UclBaseFunction.F6Enabled = False Then Exit Sub

            'チェック処理
            If 0 <= ValidDateBySheet(False, Me.shtMeisai.ActivePosition) Then Exit Sub

            ' A non-negative ValidDateBySheet result above aborts before this flag is set. From
            ' here on, Finally always clears it.
            isFunctionShoriKbn = True

            '再計算のイベントを行わないようにする。下記の把握があるため。
            '入力チェック時に再計算処理を行っている。列追加等を行った後に入力チェック
            '・再計算処理を行う　⇒　再計算時に範囲外を指定できないため。
            '・最後に再計算処理を行えばいい　⇒　入力時に数を求めているため。異常に早く数が求まってしまう。
            Me.shtMeisai.KeyAction(KeyAction.EndEdit)

            Dim column As Integer
            ' Scans each block's start column. The first blank block is reused and focused at row
            ' 1 instead of adding a new one; Exit Sub still runs Finally.
            For column = 8 To Me.shtMeisai.MaxColumns - 1 Step ColumnCount
                If IsBlankColumnTsuika(column) Then
                    Me.shtMeisai.ActivePosition = New Position(column, 1)
                    Exit Sub
                End If
            Next

            '最後の列に追加
            btnAffirmation.Focus()
            '再計算は行わないようにする。
            Me.shtMeisai.Redraw = False


            '２行目が編集中の場合は入力ﾓｰﾄﾞを終了
            Me.shtMeisai.KeyAction(KeyAction.EndEdit)

            '入力データを保持
            GetData(False)

            '最終期の最終列数を変更（仮想セルの最大を設定）
            Me.shtMeisai.MaxColumns = Me.shtMeisai.MaxColumns + ColumnCount
            '１列コピー（次に２列目をコピー・・・と繰り返し）
            Me.shtMeisai.Copy(New Range(8, 0, 15, Me.shtMeisai.MaxRows - 1), New Position(Me.shtMeisai.MaxColumns - ColumnCount, 0), DataTransferMode.InsRowCol)

            '列幅調整
            For i As Integer = 0 To 7
                ' The Copy above takes columns 8 to 15 (eight columns) of every row into the new
                ' last block after MaxColumns grew by ColumnCount. This loop gives the last eight
                ' columns the widths of columns 0 to 7; for example, i = 0 sets column MaxColumns
                ' - 8.
                Me.shtMeisai.Columns(Me.shtMeisai.MaxColumns - (8 - i)).Width = Me.shtMeisai.Columns(i).Width
            Next

            Dim inner As Integer = 1
            '1年目のヘッダーに設定
            For column = 8 To Me.shtMeisai.MaxColumns - 1 Step ColumnCount
                ' Block starts at 8, 8 + ColumnCount and so on get headers 1, 2, 3 and upward. F7
                ' and F8 repeat this loop because inserting or deleting shifts the later blocks.
                Me.shtMeisai.Item(column, 0).Text = inner.ToString
                inner = inner + 1
            Next


            'イニシャルセル
            Me.shtMeisai.Controller.InitCell()

            ' Redraw stays False from before GetData until after this call, so LeaveCell skips
            ' CalcBeppyo while the new block is initialised from its first column.
            ReSetResultCell(True, Me.shtMeisai.MaxColumns - ColumnCount)

            '２行目の入力モードを終了する
            Me.shtMeisai.KeyAction(KeyAction.EndEdit)

            'フォーカス設定
            Me.shtMeisai.Select()

            '再計算を行う
            Me.shtMeisai.Redraw = True

            '入力項目にセルフォーカス移動
            Me.shtMeisai.ActivePosition = New Position(Me.shtMeisai.MaxColumns - ColumnCount, 1)

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            isFunctionShoriKbn = False
        End Try
    End Sub

    ''' <summary>
    ''' 【シート】F7キーイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtMeisai_F7KeyDown() Handles Me.F7KeyDown
        Try
            '交互書モードチェック
            If UclBaseFunction.F7Enabled = False Then Exit Sub

            'チェック処理
            If 0 <= ValidDateBySheet(False, Me.shtMeisai.ActivePosition) Then Exit Sub

            '＃＃＃処理の開始
            isFunctionShoriKbn = True

            '入力データを保持
            GetData(False)

            '列挿入
            Dim minColumn As Integer = HtsCommon.InsertColumn(Me, Me.shtMeisai, ColumnCount)
            ' InsertColumn returns the first column of the inserted block, which is reset here
            ' just as F6 resets its new block.
            ReSetResultCell(True, minColumn)

            '挿入した列へ
            Me.shtMeisai.ActivePosition = New Position(minColumn, 1)

            'ヘッダーの期の番号表示
            Dim inner As Integer = 1
            For column As Integer = 8 To Me.shtMeisai.MaxColumns - 1 Step ColumnCount
                Me.shtMeisai.Item(column, 0).Text = inner.ToString
                inner = inner + 1
            Next

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            isFunctionShoriKbn = False
        End Try
    End Sub

    ''' <summary>
    ''' 【シート】F8キーイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtMeisai_F8KeyDown() Handles Me.F8KeyDown
        Try

            ' Unlike F6 and F7, deletion runs no ValidDateBySheet check first.
            If UclBaseFunction.F8Enabled = False Then Exit Sub

            '＃＃＃処理の開始
            isFunctionShoriKbn = True

            '入力データを保持
            GetData(False)

            ' The position is captured before DeleteColumn changes the layout, and later passed to
            ' DateClearErrorBySheet.
            Dim pos As GrapeCity.Win.ElTabelle.Position = Me.shtMeisai.ActivePosition
            '列削除
            Dim insertItem As Integer = HtsCommon.DeleteColumn(Me, Me.shtMeisai, ColumnCount, 48)

            ' A negative result means nothing was deleted, so no reset, renumbering, error
            ' clearing or recalculation follows.
            If -1 < insertItem Then

                ' ReSetResultCell gets False here, where add and insert pass True.
                ReSetResultCell(False, insertItem)

                Me.shtMeisai.ActivePosition = New Position(insertItem, 1)

                'ヘッダーの期の番号表示
                Dim inner As Integer = 1
                For column As Integer = 8 To Me.shtMeisai.MaxColumns - 1 Step ColumnCount
                    Me.shtMeisai.Item(column, 0).Text = inner.ToString
                    inner = inner + 1
                Next

                DateClearErrorBySheet(False, pos)

                ' Recalculation is explicit because isFunctionShoriKbn suppresses the
                ' OverWriteCheckedChanged path during this handler.
                CalcBeppyo()
            End If

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            isFunctionShoriKbn = False
        End Try
    End Sub
#End Region

#Region "ガイダンスボタン"

    ''' <summary>
    ''' 【ガイダンスボタン】ページング（前頁）ボタンイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MySF2KeyDown() Handles Me.SF2KeyDown
        Try

            If FunctionControler.SF2Enabled = False Then Exit Sub

            ' Guide paging works only on row 4 block-start cells, the same cells whose leaving
            ' cancels the guide buttons in LeaveCell.
            If Me.shtMeisai.ActivePosition.Row = 4 Then
                If Me.shtMeisai.ActivePosition.Column Mod ColumnCount = 0 Then
                    guiShurui.PageScroll(True)
                End If
            End If

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 【ガイダンスボタン】ページング（次頁）ボタンイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MySF3KeyDown() Handles Me.SF3KeyDown
        Try

            If FunctionControler.SF3Enabled = False Then Exit Sub

            If Me.shtMeisai.ActivePosition.Row = 4 Then
                If Me.shtMeisai.ActivePosition.Column Mod ColumnCount = 0 Then
                    guiShurui.PageScroll(False)
                End If
            End If

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "コントロール"

    ''' <summary>
    ''' 【スプレッドシート】SF6押下(列移動)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtMeisai_SF6KeyDown() Handles Me.SF6KeyDown
        Try

            If UclBaseFunction.SF6Enabled = False Then Exit Sub

            ' SF6 passes True and 2, where SF7 passes False and ColumnCount. Both leave the
            ' scrolling itself to HtsCommon.PageScrollColumn.
            HtsCommon.PageScrollColumn(Me.shtMeisai, True, 2, -1)

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 【スプレッドシート】SF7押下(列移動)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtMeisai_SF7KeyDown() Handles Me.SF7KeyDown
        Try

            If UclBaseFunction.SF7Enabled = False Then Exit Sub

            HtsCommon.PageScrollColumn(Me.shtMeisai, False, ColumnCount, -1)

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region
#End Region

End Class
