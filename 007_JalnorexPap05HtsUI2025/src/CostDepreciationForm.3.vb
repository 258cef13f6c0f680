' Keyboard handling for the shtGenkaShokyaku sheet, which shows several consecutive records side
' by side in column blocks of MeisaiColumnCount columns. The value of the horizontal scroll bar
' hsbGenkaShokyaku is the index of the first record shown. The KeyDown handler replaces the grid's
' default Tab, Enter, arrow and Delete behaviour with row-by-row routing. That routing skips rows
' whose cell state is not manual, scrolls to neighbouring records through MoveScrollEvent, and
' hands focus to other controls at either end of the data. KeyPress and the F5 handler act on the
' active cell only, and all three handlers show exceptions as error messages instead of letting
' them escape.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors

Partial Public Class frmHtsB16x02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

#Region "Sheetイベント処理"

    ''' <summary>
    ''' シート上のキー押下時
    ''' </summary>
    Private Sub shtGenkaShokyaku_KeyDown(sender As Object, e As KeyEventArgs) Handles shtGenkaShokyaku.KeyDown

        Try
            ' The top-left scroll position is saved before any change, so the arrow-key branches
            ' can restore the vertical offset after MoveScrollEvent shifts the view.
            Dim backupPosition As Position = shtGenkaShokyaku.TopLeft
            Dim activePos As Position = shtGenkaShokyaku.ActivePosition

            ' dataIndex is the record shown in the leftmost block; dataIndex + Column \
            ' MeisaiColumnCount below turns a sheet column into a record index, e.g. with
            ' dataIndex 4 a column in the second block maps to record 5.
            dataIndex = hsbGenkaShokyaku.Value

            ' Any branch that leaves through Exit Sub before e.Handled is set lets the grid apply
            ' its own default handling of the key; Ctrl with Tab or Enter does this.
            If e.KeyCode = Keys.Tab OrElse e.KeyCode = Keys.Return Then
                '単一タブ/エンターキーによるセルの移動処理
                If e.Control Then
                    '何もしない
                    Exit Sub
                Else
                    ' Forward movement: each row number names a fixed sheet row, and the routing
                    ' keeps the cursor on the input cells of the layout within each record block.
                    If (Not (e.Shift)) Then
                        Select Case activePos.Row
                            Case 1
                                ' An open drop-down is closed first, so NextCell moves the cursor
                                ' instead of acting inside the list.
                                If isComboBoxOpenKbn Then
                                    shtGenkaShokyaku.KeyAction(KeyAction.ToggleDropDown)
                                End If
                                shtGenkaShokyaku.KeyAction(KeyAction.NextCell)
                            Case 3
                                ' Column Mod MeisaiColumnCount is the position inside a record
                                ' block; at position 0 the grid's default Tab performs the move.
                                If activePos.Column Mod MeisaiColumnCount = 0 Then
                                    '何もしない
                                    Exit Sub
                                ElseIf activePos.Column Mod MeisaiColumnCount = 1 Then
                                    ' From position 1 of row 3 the cursor wraps to the block's
                                    ' first column on row 4 when that row can be activated;
                                    ' otherwise it moves on as usual.
                                    If shtGenkaShokyaku(activePos.Column, 4).CanActivate Then
                                        shtGenkaShokyaku.ActivePosition = New Position(activePos.Column - 1, 4)
                                    Else
                                        shtGenkaShokyaku.KeyAction(KeyAction.NextCell)
                                    End If
                                End If
                            Case 4
                                If activePos.Column Mod MeisaiColumnCount = 0 Then
                                    '何もしない
                                    Exit Sub
                                ElseIf activePos.Column Mod MeisaiColumnCount = 1 Then
                                    shtGenkaShokyaku.KeyAction(KeyAction.NextCell)
                                End If
                            Case 5
                                ' Row 5 leads straight down to row 6 in the same column.
                                shtGenkaShokyaku.ActivePosition = New Position(activePos.Column, 6)
                            Case 6
                                ' Row 6 runs across the block; after position 5 the cursor drops
                                ' to the block's first column on row 7 (Column - 5), e.g. column
                                ' 12 goes to column 7.
                                Select Case activePos.Column Mod MeisaiColumnCount
                                    Case 0, 1, 3
                                        shtGenkaShokyaku.KeyAction(KeyAction.NextRow)
                                    Case 5
                                        shtGenkaShokyaku.ActivePosition = New Position(activePos.Column - 5, 7)
                                    Case 2, 4
                                        '何もしない
                                End Select
                            Case 7
                                ' Row 7 leaves through NextCell at position 5 and through NextRow
                                ' at positions 0, 1 and 3; at positions 2 and 4 the key is
                                ' consumed without a move.
                                Select Case activePos.Column Mod MeisaiColumnCount
                                    Case 0, 1, 3
                                        shtGenkaShokyaku.KeyAction(KeyAction.NextRow)
                                    Case 5
                                        shtGenkaShokyaku.KeyAction(KeyAction.NextCell)
                                    Case 2, 4
                                        '何もしない
                                End Select
                            Case 46
                                ' Row 48 of this record is visited only when its cell state is
                                ' Syudo; otherwise the cursor skips to row 50.
                                If GetCellState(dataIndex + activePos.Column \ MeisaiColumnCount, 48) = CellState.Syudo Then
                                    shtGenkaShokyaku.ActivePosition = New Position(activePos.Column, 48)
                                Else
                                    shtGenkaShokyaku.ActivePosition = New Position(activePos.Column, 50)
                                End If
                            Case 48
                                ' On row 48, positions 0 and 2 step down a row and position 4
                                ' jumps to row 50 of the same column.
                                Select Case activePos.Column Mod MeisaiColumnCount
                                    Case 0, 2
                                        shtGenkaShokyaku.KeyAction(KeyAction.NextRow)
                                    Case 4
                                        shtGenkaShokyaku.ActivePosition = New Position(activePos.Column, 50)
                                    Case 1, 3
                                        '何もしない
                                End Select
                            ' Row 70 ends a record block: the view scrolls back to the top row and
                            ' the cursor moves to row 1 of the next block, whose first columns are
                            ' 0, 7 and 14.
                            Case 70
                                Select Case activePos.Column
                                    Case 0
                                        shtGenkaShokyaku.TopLeft = New Position(shtGenkaShokyaku.TopLeft.Column, 0)
                                        shtGenkaShokyaku.ActivePosition = New Position(7, 1)
                                    Case 7
                                        shtGenkaShokyaku.TopLeft = New Position(shtGenkaShokyaku.TopLeft.Column, 0)
                                        shtGenkaShokyaku.ActivePosition = New Position(14, 1)
                                    Case 14
                                        ' From the third block the data scroll one record to the
                                        ' right, so the next record appears in the same block;
                                        ' after the last record, focus leaves the sheet for the
                                        ' next control in tab order.
                                        If hsbGenkaShokyaku.Value < hsbGenkaShokyaku.Maximum Then
                                            shtGenkaShokyaku.TopLeft = New Position(shtGenkaShokyaku.TopLeft.Column, 0)
                                            shtGenkaShokyaku.ActivePosition = New Position(14, 1)
                                            MoveScrollEvent(ScrollEventType.ThumbPosition, hsbGenkaShokyaku.Value + 1)
                                        Else
                                            Me.SelectNextControl(shtGenkaShokyaku, True, True, True, True)
                                        End If
                                    Case 1, 2, 3, 4, 5, 6, 8, 9, 10, 11, 12, 13
                                        '何もしない
                                End Select
                            Case Else
                                shtGenkaShokyaku.KeyAction(KeyAction.NextCell)
                        End Select
                    Else
                        'Shift+タブ/エンターキーによるセルの移動処理
                        Select Case activePos.Row
                            ' Backward movement mirrors the forward routes, and row 1 of a block
                            ' returns to row 70 of the block before it.
                            Case 1
                                Select Case activePos.Column
                                    Case 0
                                        ' At the first block the data scroll one record left and
                                        ' the cursor lands on row 70 of column 0, which then shows
                                        ' the preceding record; at the first record, focus goes to
                                        ' the previous control.
                                        If hsbGenkaShokyaku.Minimum < hsbGenkaShokyaku.Value Then
                                            shtGenkaShokyaku.ActivePosition = New Position(0, 70)
                                            MoveScrollEvent(ScrollEventType.ThumbPosition, hsbGenkaShokyaku.Value - 1)
                                        Else
                                            Me.SelectNextControl(shtGenkaShokyaku, False, True, True, True)
                                        End If
                                    Case 7
                                        shtGenkaShokyaku.ActivePosition = New Position(0, 70)
                                    Case 14
                                        shtGenkaShokyaku.ActivePosition = New Position(7, 70)
                                    Case 1, 2, 3, 4, 5, 6, 8, 9, 10, 11, 12, 13
                                        '何もしない
                                End Select
                            Case 2
                                ' The view is scrolled to the top before stepping back, so the
                                ' target cell on an earlier row is visible.
                                shtGenkaShokyaku.TopLeft = New Position(shtGenkaShokyaku.TopLeft.Column, 0)
                                shtGenkaShokyaku.KeyAction(KeyAction.PreviousCell)
                            Case 3, 4
                                If activePos.Column Mod MeisaiColumnCount = 0 Then
                                    '何もしない
                                    Exit Sub
                                ElseIf activePos.Column Mod MeisaiColumnCount = 1 Then
                                    shtGenkaShokyaku.KeyAction(KeyAction.PreviousColumn)
                                End If
                            Case 5
                                ' Shift from row 5 goes to the next column on row 4.
                                shtGenkaShokyaku.ActivePosition = New Position(activePos.Column + 1, 4)
                            Case 6
                                Select Case activePos.Column Mod MeisaiColumnCount
                                    Case 0
                                        shtGenkaShokyaku.KeyAction(KeyAction.PreviousCell)
                                    Case 1, 3, 5
                                        shtGenkaShokyaku.KeyAction(KeyAction.PreviousColumn)
                                    Case 2, 4
                                        '何もしない
                                End Select
                            Case 7
                                Select Case activePos.Column Mod MeisaiColumnCount
                                    Case 0
                                        ' Position 0 of row 7 goes back to position 5 of row 6,
                                        ' reversing the forward jump made from row 6.
                                        shtGenkaShokyaku.ActivePosition = New Position(activePos.Column + 5, 6)
                                    Case 1, 3, 5
                                        shtGenkaShokyaku.KeyAction(KeyAction.PreviousColumn)
                                    Case 2, 4
                                        '何もしない
                                End Select
                            Case 8
                                ' Row 8 goes back to Column + 5 on row 7.
                                shtGenkaShokyaku.ActivePosition = New Position(activePos.Column + 5, 7)
                            Case 9
                                ' GetInputMethodKbn for this column picks the route: Meisai takes
                                ' the normal previous cell, and any other value jumps to Column +
                                ' 1 on row 3.
                                If GetInputMethodKbn(activePos.Column) = InputMethodKbn.Meisai Then
                                    shtGenkaShokyaku.KeyAction(KeyAction.PreviousCell)
                                Else
                                    shtGenkaShokyaku.ActivePosition = New Position(activePos.Column + 1, 3)
                                End If
                            Case 48
                                Select Case activePos.Column Mod MeisaiColumnCount
                                    Case 0
                                        shtGenkaShokyaku.ActivePosition = New Position(activePos.Column, 46)
                                    Case 2, 4
                                        shtGenkaShokyaku.KeyAction(KeyAction.PreviousColumn)
                                End Select
                            Case 49, 50
                                ' Going back from rows 49 and 50 reverses the skip of row 48: a
                                ' Syudo row 48 is entered at Column + 4, otherwise the cursor
                                ' returns to row 46.
                                If GetCellState(dataIndex + activePos.Column \ MeisaiColumnCount, 48) = CellState.Syudo Then
                                    shtGenkaShokyaku.ActivePosition = New Position(activePos.Column + 4, 48)
                                Else
                                    shtGenkaShokyaku.ActivePosition = New Position(activePos.Column, 46)
                                End If
                            Case Else
                                shtGenkaShokyaku.KeyAction(KeyAction.PreviousCell)
                        End Select
                    End If
                End If

                ' This is reached by every Tab and Enter branch that did not exit early, including
                ' the positions marked as doing nothing, so those keys do not move the cursor.
                e.Handled = True

            ElseIf e.KeyCode = Keys.Up Then
                '上キーによるセル移動設定
                Select Case activePos.Row
                    Case 1
                        ' While a drop-down is open the Up key is left to the list; otherwise row
                        ' 1 only scrolls the view to the top and keeps the cursor where it is.
                        If Not isComboBoxOpenKbn Then
                            shtGenkaShokyaku.TopLeft = New Position(shtGenkaShokyaku.TopLeft.Column, 0)
                        Else
                            '何もしない
                            Exit Sub
                        End If
                    Case 2
                        If Not isComboBoxOpenKbn Then
                            shtGenkaShokyaku.TopLeft = New Position(shtGenkaShokyaku.TopLeft.Column, 0)
                            shtGenkaShokyaku.KeyAction(KeyAction.PreviousCell)
                        Else
                            '何もしない
                            Exit Sub
                        End If
                    Case 8
                        shtGenkaShokyaku.ActivePosition = New Position(activePos.Column, 7)
                    Case 48
                        ' Redraw is suspended so that the intermediate move to the block's first
                        ' row-48 column does not show before the final move to row 46 of the
                        ' original column.
                        SheetRedrawChange(False)
                        Select Case activePos.Column Mod MeisaiColumnCount
                            Case 2
                                shtGenkaShokyaku.ActivePosition = New Position(activePos.Column - 2, 48)
                            Case 4
                                shtGenkaShokyaku.ActivePosition = New Position(activePos.Column - 4, 48)
                        End Select
                        shtGenkaShokyaku.ActivePosition = New Position(activePos.Column, 46)
                        SheetRedrawChange(True)
                    Case 49, 50
                        ' Up from rows 49 and 50 enters row 48 only when it is Syudo, otherwise
                        ' row 46.
                        If GetCellState(dataIndex + activePos.Column \ MeisaiColumnCount, 48) = CellState.Syudo Then
                            shtGenkaShokyaku.ActivePosition = New Position(activePos.Column, 48)
                        Else
                            shtGenkaShokyaku.ActivePosition = New Position(activePos.Column, 46)
                        End If
                    Case Else
                        '何もしない
                        Exit Sub
                End Select

                e.Handled = True

            ElseIf e.KeyCode = Keys.Down Then
                '下キーによるセル移動設定
                Select Case activePos.Row
                    Case 5
                        shtGenkaShokyaku.ActivePosition = New Position(activePos.Column, 6)
                    Case 46
                        ' Down applies the same Syudo checks as Tab: row 48 is entered only when
                        ' it is manual, and from row 50, row 51 is entered only when manual and
                        ' row 53 otherwise.
                        If GetCellState(dataIndex + activePos.Column \ MeisaiColumnCount, 48) = CellState.Syudo Then
                            shtGenkaShokyaku.ActivePosition = New Position(activePos.Column, 48)
                        Else
                            shtGenkaShokyaku.ActivePosition = New Position(activePos.Column, 50)
                        End If
                    Case 48
                        ' Row 48 always continues to row 50.
                        shtGenkaShokyaku.ActivePosition = New Position(activePos.Column, 50)
                    Case 50
                        If GetCellState(dataIndex + activePos.Column \ MeisaiColumnCount, 51) = CellState.Syudo Then
                            shtGenkaShokyaku.ActivePosition = New Position(activePos.Column, 51)
                        Else
                            shtGenkaShokyaku.ActivePosition = New Position(activePos.Column, 53)
                        End If
                    Case Else
                        '何もしない
                        Exit Sub
                End Select

                e.Handled = True

            ElseIf e.KeyCode = Keys.Left Then
                '左キーによるセル移動設定
                Select Case activePos.Row
                    ' These early exits leave Left to the grid while the cursor can still move
                    ' inside the current block; only the leftmost input position of a row searches
                    ' earlier records.
                    Case 3, 4
                        If activePos.Column Mod MeisaiColumnCount = 1 Then
                            Exit Sub
                        End If
                    Case 6, 7
                        Select Case activePos.Column Mod MeisaiColumnCount
                            Case 1, 3, 5
                                Exit Sub
                        End Select
                    Case 48
                        Select Case activePos.Column Mod MeisaiColumnCount
                            Case 2, 4
                                Exit Sub
                        End Select
                End Select

                ' Search backwards from the record before the current one for the nearest record
                ' whose cell on this row is Syudo or RendoUwagaki; if none is found, Handled stays
                ' False and the grid moves the cursor as usual.
                For i = dataIndex + activePos.Column \ MeisaiColumnCount - 1 To 0 Step -1

                    Select Case GetCellState(i, activePos.Row)
                        Case CellState.Syudo, CellState.RendoUwagaki
                            ' A target that is already on screen needs no scroll, so the key is
                            ' left to the grid.
                            If dataIndex <= i AndAlso i <= dataIndex + 2 Then
                                Exit Sub
                            End If

                            SheetRedrawChange(False)

                            ' Scrolling to i makes the target record the first block, e.g. with
                            ' dataIndex 5 and target record 2, record 2 becomes the leftmost
                            ' block.
                            MoveScrollEvent(ScrollEventType.ThumbPosition, i)

                            ' MoveScrollEvent may change the vertical offset; restoring the saved
                            ' top-left keeps the edited row in view.
                            If backupPosition.Row <> shtGenkaShokyaku.TopLeft.Row Then
                                shtGenkaShokyaku.TopLeft = backupPosition
                            End If

                            ' The cursor goes to the last input position of that row in the first
                            ' block: column 1 for rows 3 and 4, 5 for rows 6 and 7, 4 for row 48,
                            ' and 0 for other rows.
                            Select Case activePos.Row
                                Case 3, 4
                                    shtGenkaShokyaku.ActivePosition = New Position(1, activePos.Row)
                                Case 6, 7
                                    shtGenkaShokyaku.ActivePosition = New Position(5, activePos.Row)
                                Case 48
                                    shtGenkaShokyaku.ActivePosition = New Position(4, activePos.Row)
                                Case Else
                                    shtGenkaShokyaku.ActivePosition = New Position(0, activePos.Row)
                            End Select

                            SheetRedrawChange(True)

                            e.Handled = True
                            Exit Sub
                        Case Else
                            Continue For

                    End Select
                Next

            ElseIf e.KeyCode = Keys.Right Then
                '右キーによるセル移動設定
                Select Case activePos.Row
                    ' These exits mirror the Left case, so only the rightmost input position of a
                    ' row searches later records.
                    Case 3, 4
                        If activePos.Column Mod MeisaiColumnCount = 0 Then
                            Exit Sub
                        End If
                    Case 6, 7
                        Select Case activePos.Column Mod MeisaiColumnCount
                            Case 0, 1, 3
                                Exit Sub
                        End Select
                    Case 48
                        Select Case activePos.Column Mod MeisaiColumnCount
                            Case 0, 2
                                Exit Sub
                        End Select
                End Select

                ' Search forward from the record after the current one up to the last entry of
                ' M_HtsB16x02Meisai, with the same Syudo and RendoUwagaki test.
                For i = dataIndex + activePos.Column \ MeisaiColumnCount + 1 To B16x02MeisaiData.M_HtsB16x02Meisai.Count - 1
                    Select Case GetCellState(i, activePos.Row)
                        Case CellState.Syudo, CellState.RendoUwagaki
                            If dataIndex <= i AndAlso i <= dataIndex + 2 Then
                                Exit Sub
                            End If

                            SheetRedrawChange(False)

                            ' Scrolling to i - 2 places the target in the third block, e.g. target
                            ' 9 makes record 7 the first shown, so records 7, 8 and 9 are visible.
                            MoveScrollEvent(ScrollEventType.ThumbPosition, i - 2)

                            If backupPosition.Row <> shtGenkaShokyaku.TopLeft.Row Then
                                shtGenkaShokyaku.TopLeft = backupPosition
                            End If

                            ' Column 14 is used for every row, so the cursor lands on the first
                            ' column of the third block.
                            shtGenkaShokyaku.ActivePosition = New Position(14, activePos.Row)

                            SheetRedrawChange(True)

                            e.Handled = True
                            Exit Sub
                        Case Else
                            Continue For
                    End Select
                Next

            ElseIf e.KeyCode = Keys.Delete Then
                '内訳行
                Select Case activePos.Row
                    Case 6, 7
                        Select Case activePos.Column Mod MeisaiColumnCount
                            ' Delete at position 0 of rows 6 and 7 toggles the drop-down, clears
                            ' the value and consumes the key.
                            Case 0
                                shtGenkaShokyaku.KeyAction(KeyAction.ToggleDropDown)
                                shtGenkaShokyaku.ActiveCell.Value = Nothing
                                e.Handled = True
                        End Select
                    Case Else
                        ' In other cells, Delete is swallowed when the active cell's number editor
                        ' is read-only, so the grid does not clear the cell.
                        If TypeOf shtGenkaShokyaku.ActiveCell.Editor Is GrapeCity.Win.ElTabelle.Editors.NumberEditor Then
                            With DirectCast(shtGenkaShokyaku.ActiveCell.Editor, GrapeCity.Win.ElTabelle.Editors.NumberEditor)
                                If .ReadOnly Then
                                    e.Handled = True
                                    Exit Sub
                                End If
                            End With
                        End If
                End Select
            End If

        Catch exp As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(exp.Message, exp), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "キーイベント処理"

    ''' <summary>
    ''' シート上のキー押下時(プレス)
    ''' </summary>
    Private Sub shtGenkaShokyaku_KeyPress(sender As Object, e As KeyPressEventArgs) Handles shtGenkaShokyaku.KeyPress

        Try
            Dim activePosition As Position = shtGenkaShokyaku.ActivePosition

            ' Characters typed at position 0 of rows 6 and 7, the same cells Delete clears, go
            ' through HtsCommon.SheetEraKeyPress, whose result decides whether the grid still
            ' receives the character.
            If activePosition.Row = 6 OrElse activePosition.Row = 7 Then
                Select Case activePosition.Column Mod MeisaiColumnCount
                    Case 0
                        e.Handled = HtsCommon.SheetEraKeyPress(shtGenkaShokyaku, e)
                End Select
            End If

        Catch exp As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(exp.Message, exp), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


#End Region

#Region "F5Key押下時"
    ''' <summary>
    ''' F5Key押下時
    ''' </summary>
    Private Sub frmHtsB16x02_F5KeyDown() Handles Me.F5KeyDown
        Try
            ' Nothing happens while the function controller has F5 disabled.
            If Not FunctionControler.F5Enabled Then
                Exit Sub
            End If

            Dim activePos As Position = shtGenkaShokyaku.ActivePosition

            ' F5 flips the write-only flag of the active cell: a write-only cell loses the flag
            ' and any other cell gains it.
            Dim isWriteOnly As Boolean = shtGenkaShokyaku.Controller.IsCellWriteOnly(New Position(activePos.Column, activePos.Row))

            shtGenkaShokyaku.Controller.SetCellWriteOnly(New Position(activePos.Column, activePos.Row), Not isWriteOnly)
            ' The flag change is recorded as a modification of the sheet.
            shtGenkaShokyaku.Modified = True

        Catch exp As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(exp.Message, exp), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

End Class
