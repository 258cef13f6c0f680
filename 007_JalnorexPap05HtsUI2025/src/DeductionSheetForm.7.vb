' Handles cell, key and guide-close events for the two grids shtKasan and shtGensan, and the
' form's function keys. Each row is first sorted by IsTenkiRow: its second argument is True on
' every shtGensan path and False on every shtKasan path. Tenki rows block the combo drop-down and
' the default Enter/Tab handling in the code column, and get a single background colour. Edits in
' shtGensan columns 4 to 6 trigger CalcBeppyoHtsB04x01, and F8 also runs it after a row deletion.
' F6, F7 and F8 hold isFunctionShoriKbn True while they run, and the guide-close handlers read
' that flag before moving the cursor to the name column.
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library

''' <summary>
''' 別表四（一）
''' </summary>
Partial Public Class frmHtsB04
    Inherits frmHtsTreePageBase



    ''' <summary>
    ''' Runs when the cursor leaves a shtGensan cell. Function-key availability is re-evaluated on
    ''' every leave, whichever column it happens in.
    ''' </summary>
    Private Sub shtGensan_LeaveCell(sender As System.Object, e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtGensan.LeaveCell
        Try
            ' ActivePosition is read before any other step, so the branches below act on the cell
            ' being left.
            Dim activePos As Position = Me.shtGensan.ActivePosition

            'Function制御の再チェック
            Me.DisabledFunction()

            ' In the code column the guide-related keys are re-evaluated as well. Then the raw
            ' MoveStatus value is forwarded to the guide observer: 99 as a mouse click, 2 as
            ' previous cell, 3 as next cell. This happens only while the grid still has focus, so
            ' a leave caused by focus moving elsewhere sends nothing.
            If activePos.Column = 0 Then
                '科目コードである
                'ガイド関連のFunction制御の再チェック
                Me.DisabledFunctionGuide()

                ' Tenki rows get no guide notification at all, so the guide is not driven from
                ' these rows.
                If IsTenkiRow(activePos.Row, True) Then
                    Exit Sub
                End If
                ' The numeric casts are compared directly against MoveStatus values. Any other
                ' status, or a grid without focus, falls through and sends no notification.
                If e.MoveStatus = CType(99, MoveStatus) AndAlso Me.shtGensan.Focused Then
                    'Notify for Mouse Click
                    guiKomoku10Observer.Notify(HtsGuideObserver.NotifyShurui.MoveStatusMouseClick)

                ElseIf e.MoveStatus = CType(2, MoveStatus) AndAlso Me.shtGensan.Focused Then
                    '前のセルへ
                    guiKomoku10Observer.Notify(HtsGuideObserver.NotifyShurui.PrevCell)
                ElseIf e.MoveStatus = CType(3, MoveStatus) AndAlso Me.shtGensan.Focused Then
                    '次のセルへ
                    guiKomoku10Observer.Notify(HtsGuideObserver.NotifyShurui.NextCell)
                End If

            ElseIf activePos.Column = 4 Then
                ' Columns 4, 5 and 6 share one rule: recalculate only if the grid reports an edit.
                ' Clearing Modified afterwards stops the next cell leave from recalculating again
                ' when nothing new was typed.
                If Me.shtGensan.Modified Then
                    '再計算
                    Me.CalcBeppyoHtsB04x01()
                    '計算したことをリセット
                    Me.shtGensan.Modified = False
                End If
            ElseIf activePos.Column = 5 Then
                If Me.shtGensan.Modified Then
                    '再計算
                    Me.CalcBeppyoHtsB04x01()
                    '計算したことをリセット
                    Me.shtGensan.Modified = False
                End If
            ElseIf activePos.Column = 6 Then
                '計算したことをリセット
                If Me.shtGensan.Modified Then
                    ' Column 6 follows the same recalculate-then-clear order as columns 4 and 5.
                    ' Any other column leaves the Modified flag set, so it is picked up the next
                    ' time the cursor leaves column 4, 5 or 6.
                    Me.CalcBeppyoHtsB04x01()
                    Me.shtGensan.Modified = False
                End If

            End If

        Catch ex As Exception
            ' Errors are not rethrown. The message is built by HtsCommon.GetErrorMessage from the
            ' exception and shown in an OK dialog, so the event returns normally.
            Dim msg As String = ex.Message
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Decides, for each key pressed in shtGensan, whether to run the shared HtsCommon.SheetKeyDown
    ''' handling, skip it, or leave the grid.
    ''' </summary>
    Private Sub shtGensan_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles shtGensan.KeyDown
        Try
            ' Shift+Enter or Shift+Tab in the first row's code column is checked before the Tenki
            ' test below. So this case always reaches the guide and the default handling, even
            ' when row 0 is not a Tenki row.
            If Me.shtGensan.ActivePosition.Column = 0 Then
                '科目コードである
                If Me.shtGensan.ActivePosition.Row = 0 AndAlso e.Shift Then
                    If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
                        'Enter or Tab + Shift
                        guiKomoku10Observer.Notify(HtsGuideObserver.NotifyShurui.ShiftEnterOrTabKeyDown)
                        ' The default handling still runs after the notification, so the backward
                        ' move itself is done by SheetKeyDown.
                        HtsCommon.SheetKeyDown(Me, Me.shtGensan, e)
                        Exit Sub
                    End If
                End If
            End If

            ' Enter or Tab in the code column of a row that is not a Tenki row exits here.
            ' SheetKeyDown is never called, so the cursor does not move on by default.
            If Me.shtGensan.ActivePosition.Column = 0 Then
                '科目コードである
                If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
                    If Not Me.IsTenkiRow(Me.shtGensan.ActivePosition.Row, True) Then
                        '転記行以外は既定の動作を行わない
                        Exit Sub
                    End If
                End If
            End If

            '最終行の『備考』から『科目』への移動を抑止
            If Me.shtGensan.ActivePosition.Row = Me.shtGensan.MaxRows - 1 Then
                ' In the last row, a forward Enter or Tab from column 6 moves focus to the next
                ' control instead of wrapping to the code column. Shift is excluded so that moving
                ' backwards stays inside the grid.
                If Me.shtGensan.ActivePosition.Column = 6 AndAlso Not e.Shift Then
                    If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
                        'グリッドから移動してよい
                        Me.SelectNextControl(Me.shtGensan, True, True, True, True)
                        Exit Sub
                    End If
                End If
            End If

            '既定の動作
            HtsCommon.SheetKeyDown(Me, Me.shtGensan, e)
        Catch ex As Exception
            Dim msg As String = ex.Message
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' Reacts to editor notifications from shtGensan by their numeric CellNotifyEvents value. Any
    ''' value not listed here is ignored.
    ''' </summary>
    Private Sub shtGensan_CellNotify(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtGensan.CellNotify
        Select Case e.Name
            ' For value 4 the event argument is cast to DropOpenEventArgs and cancelled. On Tenki
            ' rows this stops the combo list from opening.
            Case CType(4, CellNotifyEvents)
                If Me.IsTenkiRow(e.Position.Row, True) Then
                    'コンボボックスを展開しようとした
                    DirectCast(e.CellEvent, GrapeCity.Win.ElTabelle.Editors.DropOpenEventArgs).Cancel = True
                End If

            ' For value 0 on a Tenki row, the active cell is reset to whatever HtsCommon.GetNValue
            ' returns for the notified position.
            Case CType(0, CellNotifyEvents)
                If Me.IsTenkiRow(e.Position.Row, True) Then
                    Me.shtGensan.ActiveCell.Value = HtsCommon.GetNValue(Me.shtGensan, e.Position)
                End If

            ' For value 9 on an ordinary row, the active cell's value is copied into the cell the
            ' notification names. Tenki rows are skipped.
            Case CType(9, CellNotifyEvents)
                If Not Me.IsTenkiRow(e.Position.Row, True) Then
                    Me.shtGensan(e.Position.Column, e.Position.Row).Value = Me.shtGensan.ActiveCell.Value
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Recolours a shtGensan row when a change ends in column 7. Only the top row of the changed
    ''' range is repainted, so a multi-row change repaints a single row.
    ''' </summary>
    Private Sub shtGensan_ValueChanged(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.ValueChangedEventArgs) Handles shtGensan.ValueChanged
        If e.Range.RightColumn = 7 Then
            ' The Tenki test runs after the change, so the colour follows the row's new state.
            ' Every column gets the same fill, the one column 3 uses on ordinary rows.
            If Me.IsTenkiRow(e.Range.TopRow, True) Then
                '転記行は行全体の背景色を設定する
                For c As Integer = 0 To Me.shtGensan.Columns.Count - 1
                    Me.shtGensan.Controller.SetCellBackColor(New Position(c, e.Range.TopRow), Color.FromArgb(220, 210, 255))
                Next c
            Else
                '元の行ごとの背景色に戻す
                For c As Integer = 0 To Me.shtGensan.Columns.Count - 1
                    ' An ordinary row gets back its per-column colours: one fill for column 0,
                    ' another for column 3, and Color.Empty for the rest so they fall back to the
                    ' grid's default.
                    Select Case c
                        Case 0
                            Me.shtGensan.Controller.SetCellBackColor(New Position(c, e.Range.TopRow), Color.FromArgb(255, 255, 192))
                        Case 3
                            Me.shtGensan.Controller.SetCellBackColor(New Position(c, e.Range.TopRow), Color.FromArgb(220, 210, 255))
                        Case Else
                            Me.shtGensan.Controller.SetCellBackColor(New Position(c, e.Range.TopRow), Color.Empty)
                    End Select
                Next c
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles the close of the shtKasan item guide. It mirrors guiKomoku10_GuideClose but works on
    ''' shtKasan, dgdKasan and guiKomoku9Observer.
    ''' </summary>
    Private Sub guiKomoku9_GuideClose(ByVal SelectData As Framework.UI.JalnorexGuide.GuideRowData, ByVal IsOKClose As Boolean) Handles KasanItemGuide.GuideClose
        Try
            ' Redraw is turned off before the key action and the cursor moves, and back on at the
            ' end, so the intermediate states are not painted. KeyAction is invoked with the raw
            ' value 16.
            Me.shtKasan.Redraw = False
            Me.shtKasan.KeyAction(CType(16, KeyAction))

            ' The row is captured after the key action. Every later write and move uses this row,
            ' even after ActivePosition has been changed.
            Dim currentPosition As Position = Me.shtKasan.ActivePosition
            'ガイドウィンドウを閉じたときの処理を行う
            Dim gi As HtsGuideObserver.GuideResult = guiKomoku9Observer.GetGuideCloseInfo(SelectData, IsOKClose)
            If gi.NameSelected Then
                '名称が選択されていたら対象セルに入力する
                Me.shtKasan.Item(1, currentPosition.Row).Text = SelectData.Name   '科目
            End If

            ' The observer's FocusInfo decides where the cursor goes. The MouseClick case leaves
            ' it where the click put it.
            Select Case gi.FocusInfo
                Case HtsGuideObserver.FocusMethod.PrevControl
                    ' From the first row, moving back leaves the grid: focus goes to the control
                    ' before dgdKasan in tab order. From any other row the cursor goes to the
                    ' second-to-last column of the row above; with 8 columns that is column 6.
                    If currentPosition.Row = 0 Then
                        Me.GetNextControl(Me.dgdKasan, False).Focus()
                    Else
                        Me.shtKasan.ActivePosition = New Position(Me.shtKasan.MaxColumns - 2, currentPosition.Row - 1)  '前の行
                    End If
                Case HtsGuideObserver.FocusMethod.NameControl
                    ' While an F6, F7 or F8 row operation is running, isFunctionShoriKbn is True
                    ' and the cursor is not pulled to the name column.
                    If Not isFunctionShoriKbn Then
                        Me.shtKasan.ActivePosition = New Position(1, currentPosition.Row)     '科目
                    End If
                Case HtsGuideObserver.FocusMethod.NextControl
                    ' A non-empty selected name sends the cursor to column 4. An empty one keeps
                    ' it in the name column (1) so the name can be typed.
                    If SelectData.Name <> "" Then
                        Me.shtKasan.ActivePosition = New Position(4, currentPosition.Row)
                    ElseIf SelectData.Name = "" Then
                        Me.shtKasan.ActivePosition = New Position(1, currentPosition.Row)     '科目
                    End If

                Case HtsGuideObserver.FocusMethod.MouseClick

            End Select
            ' The code column of the captured row is cleared on every close, whether or not a name
            ' was taken.
            Me.shtKasan(0, currentPosition.Row).Value = Nothing

            Me.shtKasan.Redraw = True
        Catch ex As Exception
            Dim msg As String = ex.Message
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Handles the close of the shtGensan item guide, using guiKomoku10Observer for the close
    ''' decision and dgdGensan as the tab-order anchor when leaving the grid from row 0.
    ''' </summary>
    Private Sub guiKomoku10_GuideClose(ByVal SelectData As Framework.UI.JalnorexGuide.GuideRowData, ByVal IsOKClose As Boolean) Handles GensanItemGuide.GuideClose
        Try
            Me.shtGensan.Redraw = False
            Me.shtGensan.KeyAction(CType(16, KeyAction))

            ' The row is captured after KeyAction(16) runs, and the name write and the final
            ' code-column clear both use it.
            Dim currentPosition As Position = Me.shtGensan.ActivePosition
            'ガイドウィンドウを閉じたときの処理を行う
            Dim gi As HtsGuideObserver.GuideResult = guiKomoku10Observer.GetGuideCloseInfo(SelectData, IsOKClose)
            If gi.NameSelected Then
                '名称が選択されていたら対象セルに入力する
                Me.shtGensan.Item(1, currentPosition.Row).Text = SelectData.Name   '科目
            End If

            Select Case gi.FocusInfo
                Case HtsGuideObserver.FocusMethod.PrevControl
                    ' As in the shtKasan handler, row 0 steps out of the grid. Any other row moves
                    ' to column MaxColumns - 2 of the previous row.
                    If currentPosition.Row = 0 Then
                        Me.GetNextControl(Me.dgdGensan, False).Focus()
                    Else
                        Me.shtGensan.ActivePosition = New Position(Me.shtGensan.MaxColumns - 2, currentPosition.Row - 1)  '前の行
                    End If
                Case HtsGuideObserver.FocusMethod.NameControl
                    If Not isFunctionShoriKbn Then
                        Me.shtGensan.ActivePosition = New Position(1, currentPosition.Row)     '科目
                    End If
                Case HtsGuideObserver.FocusMethod.NextControl
                    ' The two branches cover every Name value, so NextControl always moves the
                    ' cursor: to column 4 when a name exists, otherwise to column 1.
                    If SelectData.Name <> "" Then
                        Me.shtGensan.ActivePosition = New Position(4, currentPosition.Row)
                    ElseIf SelectData.Name = "" Then
                        Me.shtGensan.ActivePosition = New Position(1, currentPosition.Row)     '科目
                    End If

                Case HtsGuideObserver.FocusMethod.MouseClick

            End Select
            ' Clearing column 0 here runs after the cursor has moved away from it.
            Me.shtGensan(0, currentPosition.Row).Value = Nothing

            Me.shtGensan.Redraw = True
        Catch ex As Exception
            Dim msg As String = ex.Message
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Toggles overwrite mode on the focused numeric editor when F5 is available.
    ''' </summary>
    Private Sub frmHtsB04_F5KeyDown() Handles Me.F5KeyDown

        Dim flg As Boolean
        Try
            'Function制御の再チェック
            If Not FunctionControler.F5Enabled Then Exit Sub

            ' Because flg is True, each comparison below is true exactly when that editor has
            ' focus. The six named editors are tested in order, and the first focused one is
            ' toggled before the method returns.
            flg = True
            If flg = Me.txtKojoShotokuZei3.Focused Then
                Me.txtKojoShotokuZei3.IsOverWrite = Not Me.txtKojoShotokuZei3.IsOverWrite
                Exit Sub
            End If
            If flg = Me.txtGaikokuHojinZei3.Focused Then
                Me.txtGaikokuHojinZei3.IsOverWrite = Not Me.txtGaikokuHojinZei3.IsOverWrite
                Exit Sub
            End If
            If flg = Me.txtSashihikiKei31.Focused Then
                Me.txtSashihikiKei31.IsOverWrite = Not Me.txtSashihikiKei31.IsOverWrite
                Exit Sub
            End If
            If flg = Me.txtSashihikiKei32.Focused Then
                Me.txtSashihikiKei32.IsOverWrite = Not Me.txtSashihikiKei32.IsOverWrite
                Exit Sub
            End If
            If flg = Me.txtShotokuKessonGaku31.Focused Then
                Me.txtShotokuKessonGaku31.IsOverWrite = Not Me.txtShotokuKessonGaku31.IsOverWrite
                Exit Sub
            End If
            If flg = Me.txtShotokuKessonGaku32.Focused Then
                Me.txtShotokuKessonGaku32.IsOverWrite = Not Me.txtShotokuKessonGaku32.IsOverWrite
                Exit Sub
            End If

            ' Any other active control is cast to JalnorexResultNumericEditor. A control of
            ' another type throws, and the error is shown by the catch below.
            Dim ctrl As JalnorexResultNumericEditor = CType(Me.ActiveControl, JalnorexResultNumericEditor)

            ctrl.IsOverWrite = Not ctrl.IsOverWrite

        Catch ex As Exception
            Dim msg As String = ex.Message
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F6 adds a row to whichever grid has focus and places the cursor in its code column. Any
    ''' other active control does nothing.
    ''' </summary>
    Private Sub frmHtsB04_F6KeyDown() Handles Me.F6KeyDown
        Dim row As Integer

        Try

            'Function制御の再チェック
            If Not FunctionControler.F6Enabled Then Exit Sub

            '行挿入･行削除時に処理区分が変更されること防ぐため
            Me.isFunctionShoriKbn = True

            Select Case Me.ActiveControl.Name
                Case Me.shtKasan.Name
                    ' AddFlexibleRow returns the index of the added row, which is then coloured
                    ' and selected.
                    row = HtsCommon.AddFlexibleRow(Me, Me.shtKasan, 1)

                    ' The colouring depends on IsTenkiRow for row 0, not for the new row. When the
                    ' test passes, the new row gets the ordinary per-column colours: column 0,
                    ' column 3, and default for the rest.
                    If IsTenkiRow(0, False) Then
                        'デフォルトの行であれば背景色設定
                        For i As Integer = 0 To Me.shtKasan.Columns.Count - 1
                            Select Case i
                                Case 0
                                    Me.shtKasan.Controller.SetCellBackColor(New Position(i, row), Color.FromArgb(255, 255, 192))
                                Case 3
                                    Me.shtKasan.Controller.SetCellBackColor(New Position(i, row), Color.FromArgb(220, 210, 255))
                                Case Else
                                    Me.shtKasan.Controller.SetCellBackColor(New Position(i, row), Color.Empty)
                            End Select
                        Next i
                    End If

                    Me.shtKasan.ActivePosition = New Position(0, row)
                Case Me.shtGensan.Name

                    row = HtsCommon.AddFlexibleRow(Me, Me.shtGensan, 1)

                    If IsTenkiRow(0, True) Then
                        'デフォルトの行であれば背景色設定
                        For i As Integer = 0 To Me.shtKasan.Columns.Count - 1
                            Select Case i
                                Case 0
                                    Me.shtGensan.Controller.SetCellBackColor(New Position(i, row), Color.FromArgb(255, 255, 192))
                                Case 3
                                    Me.shtGensan.Controller.SetCellBackColor(New Position(i, row), Color.FromArgb(220, 210, 255))
                                Case Else
                                    Me.shtGensan.Controller.SetCellBackColor(New Position(i, row), Color.Empty)
                            End Select
                        Next i
                    End If

                    Me.shtGensan.ActivePosition = New Position(0, row)

            End Select

        Catch ex As Exception
            Dim msg As String = ex.Message
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            ' The Finally clears isFunctionShoriKbn on every exit: normal end, early Exit Sub, or
            ' exception. Without it, later guide closes would never move the cursor to the name
            ' column.
            Me.isFunctionShoriKbn = False
        End Try
    End Sub

    ''' <summary>
    ''' F7 inserts a row into the focused grid through HtsCommon.InsertFlexibleRow and selects the
    ''' returned row.
    ''' </summary>
    Private Sub frmHtsB04_F7KeyDown() Handles Me.F7KeyDown
        Dim row As Integer

        Try

            'Function制御の再チェック
            If Not FunctionControler.F7Enabled Then Exit Sub

            '行挿入･行削除時に処理区分が変更されること防ぐため
            Me.isFunctionShoriKbn = True

            Select Case Me.ActiveControl.Name
                Case Me.shtKasan.Name

                    row = HtsCommon.InsertFlexibleRow(Me, Me.shtKasan, 1)

                    ' After an insert, the last row (MaxRows - 1) is repainted with the ordinary
                    ' colours. This happens only when row 0 passes the Tenki test and the last row
                    ' does not.
                    If IsTenkiRow(0, False) Then
                        If Not IsTenkiRow(Me.shtKasan.MaxRows - 1, False) Then
                            ' デフォルトの行であれば背景色設定
                            For i As Integer = 0 To Me.shtKasan.Columns.Count - 1
                                Select Case i
                                    Case 0
                                        Me.shtKasan.Controller.SetCellBackColor(New Position(i, Me.shtKasan.MaxRows - 1), Color.FromArgb(255, 255, 192))
                                    Case 3
                                        Me.shtKasan.Controller.SetCellBackColor(New Position(i, Me.shtKasan.MaxRows - 1), Color.FromArgb(220, 210, 255))
                                    Case Else
                                        Me.shtKasan.Controller.SetCellBackColor(New Position(i, Me.shtKasan.MaxRows - 1), Color.Empty)
                                End Select
                            Next i
                        End If
                    End If

                    ' The cursor is set to column 1 and then to column 0 of the returned row, so
                    ' it ends in the code column.
                    Me.shtKasan.ActivePosition = New Position(1, row)
                    Me.shtKasan.ActivePosition = New Position(0, row)
                Case Me.shtGensan.Name

                    row = HtsCommon.InsertFlexibleRow(Me, Me.shtGensan, 1)

                    If IsTenkiRow(0, True) Then
                        If Not IsTenkiRow(Me.shtGensan.MaxRows - 1, True) Then
                            ' デフォルトの行であれば背景色設定
                            For i As Integer = 0 To Me.shtKasan.Columns.Count - 1
                                Select Case i
                                    Case 0
                                        Me.shtGensan.Controller.SetCellBackColor(New Position(i, Me.shtGensan.MaxRows - 1), Color.FromArgb(255, 255, 192))
                                    Case 3
                                        Me.shtGensan.Controller.SetCellBackColor(New Position(i, Me.shtGensan.MaxRows - 1), Color.FromArgb(220, 210, 255))
                                    Case Else
                                        Me.shtGensan.Controller.SetCellBackColor(New Position(i, Me.shtGensan.MaxRows - 1), Color.Empty)
                                End Select
                            Next i
                        End If
                    End If

                    Me.shtGensan.ActivePosition = New Position(1, row)
                    Me.shtGensan.ActivePosition = New Position(0, row)
            End Select

        Catch ex As Exception
            Dim msg As String = ex.Message
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            Me.isFunctionShoriKbn = False
        End Try
    End Sub

    ''' <summary>
    ''' F8 deletes a row in the focused grid and then recalculates once with CalcBeppyoHtsB04x01.
    ''' </summary>
    Private Sub frmHtsB04_F8KeyDown() Handles Me.F8KeyDown
        Dim row As Integer

        Try

            'Function制御の再チェック
            If Not FunctionControler.F8Enabled Then Exit Sub

            '行挿入･行削除時に処理区分が変更されること防ぐため
            Me.isFunctionShoriKbn = True

            Select Case Me.ActiveControl.Name
                Case Me.shtKasan.Name

                    ' A return of -1 means no row was deleted. The method exits before the cursor
                    ' move and the recalculation, and the Finally still clears the flag.
                    row = HtsCommon.DeleteFlexibleRow(Me, Me.shtKasan, 1, 10)
                    If row = -1 Then
                        '何もしない
                        Exit Sub
                    End If
                    Me.shtKasan.ActivePosition = New Position(0, row)
                Case Me.shtGensan.Name

                    row = HtsCommon.DeleteFlexibleRow(Me, Me.shtGensan, 1, 10)
                    If row = -1 Then
                        '何もしない
                        Exit Sub
                    End If
                    Me.shtGensan.ActivePosition = New Position(0, row)
            End Select

            ' The recalculation runs for either grid. It also runs when the active control is
            ' neither grid, because the Select Case then simply matches nothing.
            Me.CalcBeppyoHtsB04x01()

        Catch ex As Exception
            Dim msg As String = ex.Message
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            Me.isFunctionShoriKbn = False
        End Try
    End Sub


    ''' <summary>
    ''' Shift+F2 pages the item guide that belongs to the focused grid. Controls other than the two
    ''' grids are ignored.
    ''' </summary>
    Private Sub frmHtsB04_SF2KeyDown() Handles Me.SF2KeyDown
        Try
            'Function制御の再チェック
            If Not FunctionControler.SF2Enabled Then Exit Sub

            Select Case Me.ActiveControl.Name

                Case Me.shtKasan.Name
                    KasanItemGuide.PageScroll(True) 'ページを繰る

                Case Me.shtGensan.Name
                    GensanItemGuide.PageScroll(True) 'ページを繰る

            End Select

        Catch ex As Exception
            Dim msg As String = ex.Message
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

End Class
