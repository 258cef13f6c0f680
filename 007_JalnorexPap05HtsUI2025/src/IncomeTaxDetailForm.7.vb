' Event handlers for three grid sheets on this form: shtKobetsuHo1, shtKanbenHo1 and shtSonota1.
' Entering a cell enables the sheet function keys, and leaving a cell or the sheet disables them
' again. When a sheet is marked Modified and loses a cell in certain columns, CalcBeppyo
' recalculates, and Modified is then cleared so one edit recalculates once. The KeyDown handlers
' replace the grid's Enter/Tab movement with a walk over two-row records that can hand focus to
' the neighbouring control, preparing the next sheet's position first. shtSonota1 also checks its
' dates before it lets the cursor or focus move, and routes typing in its date columns to
' HtsCommon helpers.
Imports Jalnorex.Pap05.Hts.UI2025
Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.ElTabelle

Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Public Class frmHtsB06x01_2
    Inherits frmHtsTreePageBase

#Region "イベント"

#Region "EnteredCell"

    ''' <summary>
    ''' 個別シート/EnteredCell
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub shtKobetsuHo1_EnteredCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtKobetsuHo1.EnteredCell

        ' Each handler wraps its body in the same Try/Catch, so an exception inside a grid event
        ' becomes an error dialog instead of escaping into the control's event dispatch.
        Try

            ' Entering any cell turns on the sheet function keys; the LeaveCell and Leave handlers
            ' below turn them off again.
            SetSheetFunctionEnabled(True)

            ' Only column 7 of this sheet also enables the SetUwagakiRendo functions, so they are
            ' available just while that column is active.
            If shtKobetsuHo1.ActivePosition.Column = 7 Then
                SetUwagakiRendoFunctionEnabled(True)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>その他シート/EnteredCell</summary>
    Private Sub shtSonota1_EnteredCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtSonota1.EnteredCell

        Try

            ' Unlike shtKobetsuHo1, this sheet never enables the SetUwagakiRendo functions; its
            ' Leave and LeaveCell handlers only disable the sheet functions.
            SetSheetFunctionEnabled(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "Leave"

    ''' <summary>
    ''' 看板シート/Sheet/Leave
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub shtKanbenHo1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtKanbenHo1.Leave

        Try

            ' The cast assumes the handler is attached only to JalnorexSheetEx controls; any other
            ' sender throws InvalidCastException, which the Catch reports.
            Dim sheet As JalnorexSheetEx = CType(sender, JalnorexSheetEx)

            SetSheetFunctionEnabled(False)
            SetUwagakiRendoFunctionEnabled(False)

            '看板一覧の顧客以外の顧客情報を設定
            GetDataKambenMeisai(False)

            ' ActivePosition still holds the cell that was current when focus left, so the column
            ' test refers to the last edited cell.
            Dim pos As Position = sheet.ActivePosition


            ' Columns 2–7 and 9 trigger recalculation on Leave; columns 0, 1 and 8 do not. The
            ' LeaveCell handler for this sheet also includes column 0.
            If pos.Column = 2 _
            OrElse pos.Column = 3 _
            OrElse pos.Column = 4 _
            OrElse pos.Column = 5 _
            OrElse pos.Column = 6 _
            OrElse pos.Column = 7 _
            OrElse pos.Column = 9 Then

                If sheet.Modified Then
                    '何かしら編集が行われていればグリッド列計算
                    CalcBeppyo()
                    ' Clearing Modified keeps the LeaveCell and Leave handlers from both
                    ' recalculating for one edit. For example, after editing column 3 and moving
                    ' to another cell, LeaveCell recalculates and clears the flag, so a later
                    ' Leave from column 3 sees Modified False and skips CalcBeppyo.
                    sheet.Modified = False
                End If

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 個別シート/Leave
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    Private Sub shtKobetsuHo1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtKobetsuHo1.Leave

        Try

            Dim sheet As JalnorexSheetEx = CType(sender, JalnorexSheetEx)

            SetSheetFunctionEnabled(False)
            SetUwagakiRendoFunctionEnabled(False)

            '看板一覧の顧客以外の顧客情報を設定
            GetDataKobetsuMeisai(False)

            Dim pos As Position = sheet.ActivePosition

            ' Leave checks columns 2–6 here, while this sheet's LeaveCell also checks columns 0
            ' and 7.
            If pos.Column = 2 _
            OrElse pos.Column = 3 _
            OrElse pos.Column = 4 _
            OrElse pos.Column = 5 _
            OrElse pos.Column = 6 Then
                If sheet.Modified Then
                    '何かしら編集が行われていればグリッド列計算
                    CalcBeppyo()
                    sheet.Modified = False
                End If

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>その他のページ/Sheet/Leave</summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    Private Sub shtSonota1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtSonota1.Leave

        Try

            Dim sheet As JalnorexSheetEx = CType(sender, JalnorexSheetEx)
            ' The position is read before validation so the same cell is used both for the date
            ' check and for the later column test.
            Dim pos As Position = sheet.ActivePosition

            '<-20230207追加_対応NO.1
            '未入力の場合在宅サービスの日数エラーメッセージ表示後、日付以外でエンター押すとフォーカスが外れるため
            'フォーカスを適正なセルに再設定している
            Dim col = ValidDateBySheet(sheet, False, pos)
            ' A result of 0 or more is a column to return to. Focus is put back on the sheet and
            ' the method returns before the function keys are disabled, GetDataOtherMeisai runs or
            ' the sheet is recalculated, so none of these run while the date check fails.
            If -1 < col Then
                sheet.Focus()
                Return
            End If
            '->

            SetSheetFunctionEnabled(False)

            '看板一覧の顧客以外の顧客情報を設定
            GetDataOtherMeisai(False)

            ' On this sheet only columns 9 and 10 trigger recalculation, both here and in
            ' LeaveCell.
            If pos.Column = 9 OrElse pos.Column = 10 Then
                If sheet.Modified Then
                    '何かしら編集が行われていればグリッド列計算
                    CalcBeppyo()
                    sheet.Modified = False
                End If
            End If


        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "LeaveCell"

    ''' <summary>
    ''' 看板明細シート/Sheet/LeaveCell
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub shtKanbenHo1_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtKanbenHo1.LeaveCell

        Try

            Dim sheet As JalnorexSheetEx = CType(sender, JalnorexSheetEx)
            Dim pos As Position = sheet.ActivePosition
            SetSheetFunctionEnabled(False)
            SetUwagakiRendoFunctionEnabled(False)

            ' LeaveCell tests the cell being left, not e.NewPosition, so the recalculation depends
            ' on where the edit was made.
            If pos.Column = 0 _
            OrElse pos.Column = 2 _
            OrElse pos.Column = 3 _
            OrElse pos.Column = 4 _
            OrElse pos.Column = 5 _
            OrElse pos.Column = 6 _
            OrElse pos.Column = 7 _
            OrElse pos.Column = 9 Then
                If sheet.Modified Then
                    '何かしら編集が行われていればグリッド列計算
                    CalcBeppyo()
                    sheet.Modified = False
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 個別シート/Sheet/LeaveCell
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub shtKobetsuHo1_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtKobetsuHo1.LeaveCell

        Try

            Dim sheet As JalnorexSheetEx = CType(sender, JalnorexSheetEx)
            Dim pos As Position = sheet.ActivePosition

            SetSheetFunctionEnabled(False)
            SetUwagakiRendoFunctionEnabled(False)

            ' Column 0 is included because the CellNotify handler sets Modified when a selection
            ' changes in that column.
            If pos.Column = 0 _
            OrElse pos.Column = 2 _
            OrElse pos.Column = 3 _
            OrElse pos.Column = 4 _
            OrElse pos.Column = 5 _
            OrElse pos.Column = 6 _
            OrElse pos.Column = 7 Then
                If sheet.Modified Then
                    '何かしら編集が行われていればグリッド列計算
                    CalcBeppyo()
                    sheet.Modified = False
                End If

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' その他シート/Sheet/LeaveCell
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub shtSonota1_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtSonota1.LeaveCell

        Try

            Dim sheet As JalnorexSheetEx = CType(sender, JalnorexSheetEx)
            Dim pos As Position = sheet.ActivePosition

            ' Validation here uses e.NewPosition, the target cell, and passes True where the Leave
            ' handler passes False. On failure, NewPosition is rewritten to the returned column in
            ' the current row, so the cursor stays on that row, and Exit Sub skips the
            ' recalculation.
            Dim col = ValidDateBySheet(sheet, True, e.NewPosition)
            If -1 < col Then
                e.NewPosition = New Position(col, pos.Row)
                Exit Sub
            End If

            ' Only the sheet functions are disabled, because this sheet never enables the
            ' SetUwagakiRendo ones.
            SetSheetFunctionEnabled(False)

            If pos.Column = 9 OrElse pos.Column = 10 Then
                If sheet.Modified Then
                    '何かしら編集が行われていればグリッド列計算
                    CalcBeppyo()
                    sheet.Modified = False
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "KeyDown"

    ''' <summary>
    ''' 個別シート/Sheet/KeyDown
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub shtKobetsuHo1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtKobetsuHo1.KeyDown

        Try

            Dim sheet As JalnorexSheetEx = CType(sender, JalnorexSheetEx)

            Dim sheetKanben As JalnorexSheetEx = Me.shtKanbenHo1

            ' Each record spans two rows, and wrapping happens only on even rows. With MaxRows 10
            ' and MaxColumns 8: Enter at column 7, row 4 goes to (0, 6); Shift+Enter at column 0,
            ' row 4 goes to (7, 2); Enter at column 7, row 8 leaves the sheet. Odd rows and inner
            ' columns use the grid's own Enter action.
            If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then

                ' The last-record test must come before the even-row wrap. Otherwise Enter at row
                ' MaxRows-2 would target row MaxRows, which is past the sheet.
                If sheet.ActivePosition.Row = sheet.MaxRows - 2 AndAlso sheet.ActivePosition.Column = sheet.MaxColumns - 1 AndAlso e.Shift = False Then

                    ' shtKanbenHo1 is reset to its first cell before focus moves forward, so entry
                    ' there starts at the top-left.
                    sheetKanben.ActivePosition = New Position(0, 0)
                    Me.SelectNextControl(sheet, True, True, True, True)

                ElseIf sheet.ActivePosition.Row = 0 AndAlso sheet.ActivePosition.Column = 0 AndAlso e.Shift = True Then

                    ' Backward exit from this sheet moves focus without setting a position on the
                    ' previous control.
                    Me.SelectNextControl(sheet, False, True, True, True)

                ElseIf sheet.ActivePosition.Row Mod 2 = 0 AndAlso sheet.ActivePosition.Column = 0 AndAlso e.Shift = True Then

                    sheet.ActivePosition = New Position(sheet.MaxColumns - 1, sheet.ActivePosition.Row - 2)

                ElseIf sheet.ActivePosition.Row Mod 2 = 0 AndAlso sheet.ActivePosition.Column = sheet.MaxColumns - 1 AndAlso e.Shift = False Then

                    sheet.ActivePosition = New Position(0, sheet.ActivePosition.Row + 2)
                ElseIf e.Shift Then

                    sheet.KeyAction(KeyAction.ShiftEnterAction)

                Else

                    sheet.KeyAction(KeyAction.EnterAction)

                End If

                ' Marking the key handled stops the grid from also applying its own Enter/Tab
                ' movement after the position set above.
                e.Handled = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 看板明細シート/Sheet/KeyDown
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub shtKanbenHo1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtKanbenHo1.KeyDown

        Try

            Dim sheet As JalnorexSheetEx = CType(sender, JalnorexSheetEx)
            Dim sheetSonota As JalnorexSheetEx = Me.shtSonota1
            Dim sheetKobetsu As JalnorexSheetEx = Me.shtKobetsuHo1

            If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then

                ' The same two-row walk as shtKobetsuHo1, except that leaving forward first resets
                ' shtSonota1 to (0, 0).
                If sheet.ActivePosition.Row = sheet.MaxRows - 2 AndAlso sheet.ActivePosition.Column = sheet.MaxColumns - 1 AndAlso e.Shift = False Then

                    sheetSonota.ActivePosition = New Position(0, 0)
                    Me.SelectNextControl(sheet, True, True, True, True)

                ElseIf sheet.ActivePosition.Row = 0 AndAlso sheet.ActivePosition.Column = 0 AndAlso e.Shift = True Then

                    ' Leaving backward puts shtKobetsuHo1 at its last column and row MaxRows-1
                    ' before focus returns to it.
                    sheetKobetsu.ActivePosition = New Position(sheetKobetsu.MaxColumns - 1, sheetKobetsu.MaxRows - 1)
                    Me.SelectNextControl(sheet, False, True, True, True)

                ElseIf sheet.ActivePosition.Row Mod 2 = 0 AndAlso sheet.ActivePosition.Column = 0 AndAlso e.Shift = True Then

                    sheet.ActivePosition = New Position(sheet.MaxColumns - 1, sheet.ActivePosition.Row - 2)

                ElseIf sheet.ActivePosition.Row Mod 2 = 0 AndAlso sheet.ActivePosition.Column = sheet.MaxColumns - 1 AndAlso e.Shift = False Then

                    sheet.ActivePosition = New Position(0, sheet.ActivePosition.Row + 2)

                ElseIf e.Shift Then

                    sheet.KeyAction(KeyAction.ShiftEnterAction)

                Else

                    sheet.KeyAction(KeyAction.EnterAction)

                End If

                e.Handled = True

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>その他明細シート/Sheet/KeyDown</summary>
    Private Sub shtSonota1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtSonota1.KeyDown

        Try
            Dim sheet As JalnorexSheetEx = CType(sender, JalnorexSheetEx)
            Dim sheetKanban As JalnorexSheetEx = Me.shtKanbenHo1

            If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then

                If sheet.ActivePosition.Row = sheet.MaxRows - 2 AndAlso sheet.ActivePosition.Column = sheet.MaxColumns - 1 AndAlso e.Shift = False Then

                    ' Leaving forward from the last record of this sheet moves focus without
                    ' positioning another sheet.
                    Me.SelectNextControl(sheet, True, True, True, True)

                ElseIf sheet.ActivePosition.Row = 0 AndAlso sheet.ActivePosition.Column = 0 AndAlso e.Shift = True Then

                    ' Leaving backward puts shtKanbenHo1 at its last column and row MaxRows-1.
                    sheetKanban.ActivePosition = New Position(sheetKanban.MaxColumns - 1, sheetKanban.MaxRows - 1)
                    Me.SelectNextControl(sheet, False, True, True, True)

                ElseIf sheet.ActivePosition.Row Mod 2 = 0 AndAlso sheet.ActivePosition.Column = 0 AndAlso e.Shift = True Then

                    sheet.ActivePosition = New Position(sheet.MaxColumns - 1, sheet.ActivePosition.Row - 2)

                ElseIf sheet.ActivePosition.Row Mod 2 = 0 AndAlso sheet.ActivePosition.Column = sheet.MaxColumns - 1 AndAlso e.Shift = False Then

                    sheet.ActivePosition = New Position(0, sheet.ActivePosition.Row + 2)

                ElseIf e.Shift Then

                    sheet.KeyAction(KeyAction.ShiftEnterAction)

                Else

                    sheet.KeyAction(KeyAction.EnterAction)

                End If

                e.Handled = True
                ' Returning here keeps Enter and Tab from reaching the Delete handling below.
                Exit Sub
            End If

            ' Delete in column 2 runs the grid's delete-line action and then clears the active
            ' cell's value.
            If sheet.ActivePosition.Column = 2 AndAlso e.KeyCode = Keys.Delete Then
                sheet.KeyAction(KeyAction.DeleteLineAction)
                sheet.ActiveCell.Value = Nothing
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "CellNotify"

    ''' <summary>
    ''' 個別シート/Sheet/CellNotify
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub shtKobetsuHo11_CellNotify(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtKobetsuHo1.CellNotify

        Try
            Dim sheet As JalnorexSheetEx = CType(sender, JalnorexSheetEx)

            ' When the selection changes in column 0, the active cell's value is written to the
            ' notified cell at once and Modified is set. The LeaveCell handler then recalculates,
            ' because it lists column 0.
            If e.Name = CellNotifyEvents.SelectionChanged AndAlso _
                e.Position.Column = 0 Then

                sheet(e.Position.Column, e.Position.Row).Value = sheet.ActiveCell.Value
                sheet.Modified = True

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 看板明細シート/Sheet/CellNotify
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub shtKanbenHo1_CellNotify(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtKanbenHo1.CellNotify

        Try

            Dim sheet As JalnorexSheetEx = CType(sender, JalnorexSheetEx)

            ' Columns 0 and 6 get the same immediate copy, and both columns are in this sheet's
            ' LeaveCell recalculation list.
            If e.Name = CellNotifyEvents.SelectionChanged AndAlso _
                (e.Position.Column = 6 OrElse _
                e.Position.Column = 0) _
                Then

                sheet(e.Position.Column, e.Position.Row).Value = sheet.ActiveCell.Value
                sheet.Modified = True

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>その他シート/Sheet/CellNotify</summary>
    Private Sub shtSonota1_CellNotify(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtSonota1.CellNotify

        Try

            Dim sheet As JalnorexSheetEx = CType(sender, JalnorexSheetEx)

            Select Case e.Name

                Case CellNotifyEvents.SelectionChanged
                    If e.Position.Column = 2 Then
                        ' In column 2 the Text is copied instead of Value, and Modified is not
                        ' set. This sheet recalculates only for columns 9 and 10, so the copy
                        ' alone never triggers CalcBeppyo.
                        sheet(e.Position.Column, e.Position.Row).Text = sheet.ActiveCell.Text
                    End If

                Case CellNotifyEvents.TextChanged

                    ' The offsets point the helpers at fixed columns. A change in column 3 passes
                    ' column 2, a change in column 5 passes 2 and 3, and a change in column 7
                    ' passes 2, 3 and 5. So the helpers always see the column-2 value handled by
                    ' SheetEraKeyPress together with the year and month columns.
                    Select Case e.Position.Column

                        Case 3
                            HtsCommon.SheetYearTextChanged(sheet, e.Position.Column - 1)

                        Case 5
                            HtsCommon.SheetMonthTextChanged(sheet, e.Position.Column - 3, e.Position.Column - 2)

                        Case 7
                            HtsCommon.SheetDayTextChanged(sheet, e.Position.Column - 5, e.Position.Column - 4, e.Position.Column - 2)

                    End Select

            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "KeyPress"

    ''' <summary>その他シート/Sheet/KeyPress</summary>
    Private Sub shtSonota1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles shtSonota1.KeyPress

        Try
            Dim sheet As JalnorexSheetEx = CType(sender, JalnorexSheetEx)

            ' Only column 2 filters keystrokes. SheetEraKeyPress's result becomes e.Handled, so a
            ' True return suppresses the typed character.
            If sheet.ActivePosition.Column = 2 Then
                e.Handled = HtsCommon.SheetEraKeyPress(sheet, e)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region

#End Region

End Class
End Namespace
