' A form page that edits a sheet made of repeated column blocks, each ColumnCount columns wide,
' and checks its dates. Rows 4 and 5 of each block hold a start and an end date, split into era,
' year, month and day cells at offsets 0, 2, 4 and 6. PageCheck checks the pair of year text boxes
' and then each block's date range. The sheet event handlers control keyboard movement, forward
' date-part edits to HtsCommon, and run CalcBeppyo when rows 6 or 7 change. The Leave and
' LeaveCell handlers skip that recalculation while the sheet's Redraw flag is off, and PageCheck
' and MyLoad turn Redraw off during their loops.
Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmHtsSaigaiEkikin
    Inherits frmHtsTreePageBase

#Region " Declaration "
#End Region

#Region "オーバーライド"
    ''' <summary>
    ''' ページの入力チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageCheck() As Boolean
        ' A True result means an error, so a failure in the base check ends the method before this
        ' page's own checks run.
        If MyBase.PageCheck() = True Then Return True
        'エラー値を戻す
        Me.DateClearErrorBySheet(True, shtSaigaiEkikinMeisai.ActivePosition)
        MyBase.ClearErrorField(Me)

        ' Collects failures from all the checks, so every bad field is marked before the one
        ' message is shown.
        Dim blnError As Boolean = False

        ' Range rule for the two year boxes. Both empty passes. If only one is empty, that box is
        ' marked and focused. If both are filled and To is below From (for example From 5, To 3),
        ' both boxes are marked and From gets focus.
        If txtShuzenLateKanryoNendoFrom.DBValue Is DBNull.Value OrElse txtShuzenLateKanryoNendoTo.DBValue Is DBNull.Value Then
            If txtShuzenLateKanryoNendoFrom.DBValue Is DBNull.Value AndAlso txtShuzenLateKanryoNendoTo.DBValue Is DBNull.Value Then
            Else
                If txtShuzenLateKanryoNendoFrom.DBValue Is DBNull.Value Then
                    txtShuzenLateKanryoNendoFrom.SetError()
                    txtShuzenLateKanryoNendoFrom.Focus()
                Else
                    txtShuzenLateKanryoNendoTo.SetError()
                    txtShuzenLateKanryoNendoTo.Focus()
                End If
                blnError = True
            End If
        Else
            If txtShuzenLateKanryoNendoTo.Value < txtShuzenLateKanryoNendoFrom.Value Then
                txtShuzenLateKanryoNendoFrom.SetError()
                txtShuzenLateKanryoNendoTo.SetError()
                txtShuzenLateKanryoNendoFrom.Focus()
                blnError = True
            End If
        End If

        'シート情報 入力規則チェック
        Dim sheetChk As Integer = CInt(shtSaigaiEkikinMeisai.MaxColumns / ColumnCount)
        ' Era column of the first block that is checked; columns 0 to 7 are not visited. The loop
        ' runs MaxColumns / ColumnCount - 1 times. For example, with MaxColumns 40 and ColumnCount
        ' 8 it checks the blocks at columns 8, 16, 24 and 32. CInt rounds the quotient when it is
        ' not a whole number.
        Dim KaijogetsuReverseCellCol As Integer = 8

        ' Turned off for the loop, which also stops the Leave and LeaveCell handlers from running
        ' CalcBeppyo while it is off.
        Me.shtSaigaiEkikinMeisai.Redraw = False

        For sheetColCount As Integer = 0 To sheetChk - 2

            ' Marks are set per block, so this block's eight date cells in rows 4 and 5 are
            ' cleared first. Without this, a range that is now valid would keep an old mark.
            Me.shtSaigaiEkikinMeisai.Controller.ClearCellError(New Position(KaijogetsuReverseCellCol, 4))
            Me.shtSaigaiEkikinMeisai.Controller.ClearCellError(New Position(KaijogetsuReverseCellCol + 2, 4))
            Me.shtSaigaiEkikinMeisai.Controller.ClearCellError(New Position(KaijogetsuReverseCellCol + 4, 4))
            Me.shtSaigaiEkikinMeisai.Controller.ClearCellError(New Position(KaijogetsuReverseCellCol + 6, 4))
            Me.shtSaigaiEkikinMeisai.Controller.ClearCellError(New Position(KaijogetsuReverseCellCol, 5))
            Me.shtSaigaiEkikinMeisai.Controller.ClearCellError(New Position(KaijogetsuReverseCellCol + 2, 5))
            Me.shtSaigaiEkikinMeisai.Controller.ClearCellError(New Position(KaijogetsuReverseCellCol + 4, 5))
            Me.shtSaigaiEkikinMeisai.Controller.ClearCellError(New Position(KaijogetsuReverseCellCol + 6, 5))

            Dim KaijogetsuReverseFromDate As Object
            Dim KaijogetsuReverseToDate As Object

            ' Reads the era, year, month and day cells of row 4 (start) and row 5 (end) as one
            ' value. The value is either DBNull or something that Convert.ToDateTime can turn into
            ' a date.
            KaijogetsuReverseFromDate = HtsCommon.GetNDateValue(Me.shtSaigaiEkikinMeisai, 4, KaijogetsuReverseCellCol, KaijogetsuReverseCellCol + 2, KaijogetsuReverseCellCol + 4, KaijogetsuReverseCellCol + 6)
            KaijogetsuReverseToDate = HtsCommon.GetNDateValue(Me.shtSaigaiEkikinMeisai, 5, KaijogetsuReverseCellCol, KaijogetsuReverseCellCol + 2, KaijogetsuReverseCellCol + 4, KaijogetsuReverseCellCol + 6)

            ' Same rule as the year boxes. Both dates empty passes. If one is missing, all four
            ' cells of the empty row are marked. If the end is earlier than the start, all eight
            ' cells are marked.
            If KaijogetsuReverseFromDate Is DBNull.Value OrElse KaijogetsuReverseToDate Is DBNull.Value Then
                If KaijogetsuReverseFromDate Is DBNull.Value AndAlso KaijogetsuReverseToDate Is DBNull.Value Then
                Else
                    If KaijogetsuReverseFromDate Is DBNull.Value Then
                        Me.shtSaigaiEkikinMeisai.Controller.SetCellError(New Position(KaijogetsuReverseCellCol, 4))
                        Me.shtSaigaiEkikinMeisai.Controller.SetCellError(New Position(KaijogetsuReverseCellCol + 2, 4))
                        Me.shtSaigaiEkikinMeisai.Controller.SetCellError(New Position(KaijogetsuReverseCellCol + 4, 4))
                        Me.shtSaigaiEkikinMeisai.Controller.SetCellError(New Position(KaijogetsuReverseCellCol + 6, 4))
                    Else
                        Me.shtSaigaiEkikinMeisai.Controller.SetCellError(New Position(KaijogetsuReverseCellCol, 5))
                        Me.shtSaigaiEkikinMeisai.Controller.SetCellError(New Position(KaijogetsuReverseCellCol + 2, 5))
                        Me.shtSaigaiEkikinMeisai.Controller.SetCellError(New Position(KaijogetsuReverseCellCol + 4, 5))
                        Me.shtSaigaiEkikinMeisai.Controller.SetCellError(New Position(KaijogetsuReverseCellCol + 6, 5))
                    End If
                    blnError = True

                End If

            ElseIf Convert.ToDateTime(KaijogetsuReverseToDate) < Convert.ToDateTime(KaijogetsuReverseFromDate) Then

                Me.shtSaigaiEkikinMeisai.Controller.SetCellError(New Position(KaijogetsuReverseCellCol, 4))
                Me.shtSaigaiEkikinMeisai.Controller.SetCellError(New Position(KaijogetsuReverseCellCol + 2, 4))
                Me.shtSaigaiEkikinMeisai.Controller.SetCellError(New Position(KaijogetsuReverseCellCol + 4, 4))
                Me.shtSaigaiEkikinMeisai.Controller.SetCellError(New Position(KaijogetsuReverseCellCol + 6, 4))

                Me.shtSaigaiEkikinMeisai.Controller.SetCellError(New Position(KaijogetsuReverseCellCol, 5))
                Me.shtSaigaiEkikinMeisai.Controller.SetCellError(New Position(KaijogetsuReverseCellCol + 2, 5))
                Me.shtSaigaiEkikinMeisai.Controller.SetCellError(New Position(KaijogetsuReverseCellCol + 4, 5))
                Me.shtSaigaiEkikinMeisai.Controller.SetCellError(New Position(KaijogetsuReverseCellCol + 6, 5))

                blnError = True

            End If

            ' Moves to the era column of the next block.
            KaijogetsuReverseCellCol += ColumnCount

        Next

        Me.shtSaigaiEkikinMeisai.Redraw = True

        ' Every failure shows the same date message. Returning True tells the caller the page is
        ' invalid.
        If blnError Then
            UIUtil.ShowMessage(UserContext, "Hts_Err_Date", "", "", "", "", "", "")
            Return True
        End If

        ' False means the page passed every check.
        Return False
    End Function
    ''' <summary>
    ''' ページの保存
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean
        ' Reads the data before CalcControl runs, so the calculation works on current values. The
        ' method never sets a return value, so it returns the default, False.
        Me.GetData(True)
        Me.CalcControl()
    End Function
    ''' <summary>
    ''' ダイアログキー処理
    ''' </summary>
    ''' <param name="keyData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' Only the confirmation button gets special handling, and only for Shift+Tab or
        ' Shift+Enter. Those keys send focus back into the sheet, and every other key goes to the
        ' base class.
        If Me.ActiveControl.Name = Me.btnAffirmation.Name Then

            '「前ページ」処理

            If keyData = (Keys.Tab Or Keys.Shift) OrElse (keyData = (Keys.Enter Or Keys.Shift)) Then
                ' MaxColumns - ColumnCount is the first column of the last block, and row 7 is the
                ' last cell that KeyDown moves through. The move therefore goes backward from the
                ' button to the sheet's last input.
                shtSaigaiEkikinMeisai.ActivePosition = New Position(shtSaigaiEkikinMeisai.MaxColumns - ColumnCount, 7)
                Me.shtSaigaiEkikinMeisai.Focus()
            Else
                Return MyBase.ProcessDialogKey(keyData)
            End If

        Else
            Return MyBase.ProcessDialogKey(keyData)
        End If

        ' Reached only after the backward move; True marks the key as handled.
        Return True
    End Function

    ''' <summary>
    ''' F5キー処理
    ''' </summary>
    ''' <remarks>ファンクションボタン</remarks>
    Private Sub MyF5KeyDown() Handles Me.F5KeyDown
        ' F5 switches between overwrite and insert mode, but only when a
        ' JalnorexResultNumericEditor has focus. With any other control it does nothing.
        Try
            '使用不能であれば終了
            If UclBaseFunction.F5Enabled = False Then Exit Sub

            '数値入力テキストボックス
            If TypeOf Me.ActiveControl Is JalnorexResultNumericEditor Then
                Dim txtBox As JalnorexResultNumericEditor = Nothing
                txtBox = CType(Me.ActiveControl, JalnorexResultNumericEditor)
                '上書/挿入を逆転
                txtBox.IsOverWrite = Not (txtBox.IsOverWrite)
            Else
                Exit Sub
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region

#Region "イベント定義"

#Region "Form"
    ''' <summary>
    ''' Form.Load
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MyLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Enter does not move focus out of the sheet, and Tab moves between cells without leaving
        ' the sheet. KeyDown then decides when focus leaves the sheet at either end.
        Try
            Me.shtSaigaiEkikinMeisai.Controller.IsFocusMoveOnEnter = False
            Me.shtSaigaiEkikinMeisai.Controller.IsCellMoveOnTab = True
            Me.shtSaigaiEkikinMeisai.Controller.IsMoveOnTab = False
            Me.shtSaigaiEkikinMeisai.Controller.InitCell()

            Me.shtSaigaiEkikinMeisai.Redraw = False

            '年月日選択設定
            Dim comboEra As GrapeCity.Win.ElTabelle.Editors.SuperiorComboEditor = HtsCommon.SheetEraComboBoxEditor(Me.shtSaigaiEkikinMeisai.Columns(0).Width + Me.shtSaigaiEkikinMeisai.Columns(1).Width)

            ' The loop steps through each block's first column, starting at 0.
            Dim sheetChk As Integer = 0

            For sheetChk = 0 To Me.shtSaigaiEkikinMeisai.MaxColumns - 1 Step ColumnCount

                For clmcnt As Integer = 0 To 7
                    ' Copies the widths of columns 0 to 7 into each block so all blocks look the
                    ' same; for block 0 this copies each width onto itself.
                    Me.shtSaigaiEkikinMeisai.Columns(sheetChk + clmcnt).Width = Me.shtSaigaiEkikinMeisai.Columns(clmcnt).Width
                Next

                ' One era combo editor is shared by the era cell of rows 4 and 5 in every block.
                ' Its width equals columns 0 and 1 together.
                Me.shtSaigaiEkikinMeisai.Item(sheetChk, 4).Editor = comboEra
                Me.shtSaigaiEkikinMeisai.Item(sheetChk, 5).Editor = comboEra

            Next

            Me.shtSaigaiEkikinMeisai.Redraw = True

            'Enterでボタン遷移
            Me.btnAffirmation.MoveShiftEnter = False


        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


#End Region

#Region "Sheet"

#Region "shtSaigaiEkikinMeisai"
    Private Sub shtSaigaiEkikinMeisai_CellNotify(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtSaigaiEkikinMeisai.CellNotify

        Try
            Dim firstPos As Position = Me.shtSaigaiEkikinMeisai.ActivePosition

            Select Case e.Name

                ' When the current cell is an era cell in row 4 or 5, its Text is written again
                ' from the active cell's Text.
                Case CellNotifyEvents.CurrentCellChanged

                    If firstPos.Row = 4 OrElse firstPos.Row = 5 Then
                        If firstPos.Column Mod ColumnCount = 0 Then
                            shtSaigaiEkikinMeisai(firstPos.Column, firstPos.Row).Text = shtSaigaiEkikinMeisai.ActiveCell.Text
                        End If
                    End If

                Case CellNotifyEvents.EditModeOff

                    If firstPos.Row = 4 OrElse firstPos.Row = 5 Then
                        ' After an edit ends in a date row, the offset in the block selects the
                        ' year, month or day helper, which is given the columns of the earlier
                        ' parts. For example, with ColumnCount 8, editing the day cell at column
                        ' 14 calls SheetDayTextChanged with 8, 10 and 12.
                        Select Case firstPos.Column Mod ColumnCount
                            Case 2 : HtsCommon.SheetYearTextChanged(Me.shtSaigaiEkikinMeisai, firstPos.Column - 2)
                            Case 4 : HtsCommon.SheetMonthTextChanged(Me.shtSaigaiEkikinMeisai, firstPos.Column - 4, firstPos.Column - 2)
                            Case 6 : HtsCommon.SheetDayTextChanged(Me.shtSaigaiEkikinMeisai, firstPos.Column - 6, firstPos.Column - 4, firstPos.Column - 2)
                        End Select
                    End If

            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    Private Sub shtSaigaiEkikinMeisai_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtSaigaiEkikinMeisai.Enter
        Try
            '制御
            EstablishFunctionButton()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' Besides updating the function buttons, scrolls pnlMain so the sheet is visible while moving
    ''' between cells.
    ''' </summary>
    Private Sub shtSaigaiEkikinMeisai_EnteredCell(sender As Object, e As EventArgs) Handles shtSaigaiEkikinMeisai.EnteredCell
        Try
            '制御
            EstablishFunctionButton()
            pnlMain.ScrollControlIntoView(shtSaigaiEkikinMeisai)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' Replaces the sheet's Enter and Tab movement. Ctrl+Enter and Ctrl+Tab are left unhandled.
    ''' Unlike the other handlers, this one has no Try block.
    ''' </summary>
    Private Sub shtSaigaiEkikinMeisai_KeyDown(sender As Object, e As KeyEventArgs) Handles shtSaigaiEkikinMeisai.KeyDown
        With Me.shtSaigaiEkikinMeisai
            Dim col As Integer = .ActivePosition.Column
            Dim row As Integer = .ActivePosition.Row

            If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab Then

                If e.Control Then
                    ' Going forward from row 7 moves to row 0 of the next block, for example from
                    ' (8,7) to (16,0); in the last block it leaves the sheet. Going backward from
                    ' row 0 does the reverse, and at column 8 it moves to the previous control.
                    Exit Sub
                ElseIf row = 7 AndAlso col = .MaxColumns - ColumnCount AndAlso Not e.Shift Then
                    '最後の開始日セル⇒次コントロールへ遷移
                    Me.SelectNextControl(Me.shtSaigaiEkikinMeisai, True, True, True, True)
                ElseIf row = 7 AndAlso Not e.Shift Then
                    '最終行 ⇒ 最上部の次の開始日セル（１列）
                    .ActivePosition = New Position(col + ColumnCount, 0)

                ElseIf row = 0 AndAlso col = 8 AndAlso e.Shift Then
                    '最初の開始日セル⇒前コントロールへ遷移
                    Me.SelectNextControl(Me.shtSaigaiEkikinMeisai, False, True, True, True)
                ElseIf row = 0 AndAlso e.Shift Then
                    '最上部 ⇒ 最終行の前の開始日セル（１列）
                    .ActivePosition = New Position(col - ColumnCount, 7)

                ElseIf (row = 4 OrElse row = 5) AndAlso 6 <> col Mod ColumnCount AndAlso Not e.Shift Then
                    ' In the date rows, Enter moves across the date parts. From the row 4 day cell
                    ' it goes to the row 5 era cell at col - 6, and Shift goes back across parts
                    ' except from an era cell.
                    .KeyAction(KeyAction.Enter)
                ElseIf row = 4 AndAlso 6 = col Mod ColumnCount AndAlso Not e.Shift Then
                    .ActivePosition = New Position(col - 6, 5)
                ElseIf (row = 4 OrElse row = 5) AndAlso 0 <> col Mod ColumnCount AndAlso e.Shift Then
                    .KeyAction(KeyAction.UndoEnter)
                ElseIf row = 6 OrElse row = 5 AndAlso 0 = col Mod ColumnCount Then
                    If e.Shift Then
                        .ActivePosition = New Position(col + 6, row - 1)

                    Else
                        .KeyAction(KeyAction.Tab)

                    End If

                Else
                    If e.Shift Then
                        .KeyAction(KeyAction.ShiftTab)
                    Else
                        .KeyAction(KeyAction.Tab)
                    End If
                End If

                ' Every Enter or Tab path except Ctrl ends here, so the sheet's default movement
                ' never runs as well.
                e.Handled = True

            ElseIf row = 6 AndAlso e.KeyCode = Keys.Up Then
                .ActivePosition = New Position(col, 5)
                e.Handled = True
            ElseIf row = 3 AndAlso e.KeyCode = Keys.Down Then
                .ActivePosition = New Position(col, 4)
                e.Handled = True

            ElseIf row = 4 OrElse row = 5 Then
                ' Delete clears an era cell's value.
                If 0 = col Mod ColumnCount AndAlso e.KeyCode = Keys.Delete Then .ActiveCell.Value = Nothing
            End If

        End With

    End Sub
    Private Sub shtSaigaiEkikinMeisai_KeyPress(sender As Object, e As KeyPressEventArgs) Handles shtSaigaiEkikinMeisai.KeyPress
        Try
            With Me.shtSaigaiEkikinMeisai
                Dim firstPos As Position = .ActivePosition
                ' Key presses in era cells go to SheetEraKeyPress, and its result decides whether
                ' the key is swallowed.
                If firstPos.Row = 4 OrElse firstPos.Row = 5 Then
                    If firstPos.Column Mod ColumnCount = 0 Then
                        '年月日月選択設定
                        e.Handled = HtsCommon.SheetEraKeyPress(Me.shtSaigaiEkikinMeisai, e)
                    End If
                End If
            End With

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    Private Sub shtSaigaiEkikinMeisai_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtSaigaiEkikinMeisai.Leave
        Try
            ' ValidDateBySheet returns -1 when the date is valid and a column index when it is
            ' not. On failure, focus is sent back to the sheet and the rest of the method is
            ' skipped.
            Dim rtnCol As Integer = -1
            Dim firstPos As Position = Me.shtSaigaiEkikinMeisai.ActivePosition


            '日付入力チェック
            rtnCol = Me.ValidDateBySheet(False, firstPos)
            If -1 < rtnCol Then
                Me.shtSaigaiEkikinMeisai.Focus()
                Exit Sub
            End If


            '制御
            CancellationFunctionButton()
            ' Recalculates after an edit in row 6 or 7 only while Redraw is on. Modified is not
            ' reset here, unlike in LeaveCell.
            If firstPos.Row = 6 OrElse firstPos.Row = 7 Then
                If Me.shtSaigaiEkikinMeisai.Modified AndAlso Me.shtSaigaiEkikinMeisai.Redraw Then
                    Me.CalcBeppyo()
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    Private Sub shtSaigaiEkikinMeisai_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtSaigaiEkikinMeisai.LeaveCell
        Try
            Dim rtnCol As Integer
            Dim firstPos As Position = Me.shtSaigaiEkikinMeisai.ActivePosition

            '日付入力チェック
            rtnCol = Me.ValidDateBySheet(True, e.NewPosition)
            If -1 < rtnCol Then
                e.NewPosition = New Position(rtnCol, firstPos.Row)
            End If

            ' firstPos is the cell being left. Resetting Modified after the recalculation stops a
            ' later leave from running CalcBeppyo again without a new edit.
            If firstPos.Row = 6 OrElse firstPos.Row = 7 Then
                If Me.shtSaigaiEkikinMeisai.Modified AndAlso Me.shtSaigaiEkikinMeisai.Redraw Then
                    Me.CalcBeppyo()
                End If
                Me.shtSaigaiEkikinMeisai.Modified = False
                Exit Sub
            End If


        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#End Region

#End Region


End Class
