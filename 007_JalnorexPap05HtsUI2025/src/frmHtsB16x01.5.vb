' Custom keyboard navigation and overwrite handling for the shtGenkaShokyaku sheet, as part of the
' partial form class frmHtsB16x01. The sheet lays data items side by side in column blocks
' MeisaiColumnCount wide, so a cell belongs to item dataIndex + Column \ MeisaiColumnCount at
' offset Column Mod MeisaiColumnCount inside its block, and the code treats dataIndex to dataIndex
' + 2 as the visible items. The KeyDown handler rewrites Tab, Enter, arrow and Delete moves by row
' and offset, calling MoveScrollEvent to change the visible items before it sets the active cell.
' GetCellState decides which items count as targets for a row. The overwrite handler either
' recalculates through CalcBeppyoHtsB16x01 or marks the sheet modified.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports GrapeCity.Win
Imports GrapeCity.Win.ElTabelle


Partial Public Class frmHtsB16x01
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Any branch that returns before e.Handled is set leaves the key to the sheet's own handling,
    ''' so these early returns keep the default move for chosen rows and offsets. Exceptions are
    ''' shown through UIUtil.ShowErrorMessage rather than thrown on.
    ''' </summary>
    Private Sub shtGenkaShokyaku_KeyDown(sender As Object, e As KeyEventArgs) Handles shtGenkaShokyaku.KeyDown
        Dim cellPosition As Position
        Dim topLeftPosition As Position
        Try
            ' The top-left cell is saved before any scrolling so that the Left and Right searches
            ' can put the vertical scroll back after MoveScrollEvent changes the visible items.
            topLeftPosition = Me.shtGenkaShokyaku.TopLeft
            ' Every row and column decision below uses this position from before the key, even
            ' after ActivePosition has been changed.
            cellPosition = Me.shtGenkaShokyaku.ActivePosition

            ' Tab and Enter share one route. After the Select the key is marked handled, so only
            ' branches that return early let the sheet make its own move.
            If e.KeyCode = Keys.Tab OrElse e.KeyCode = Keys.Enter Then
                ' TABキーの場合

                If e.Control = True Then
                    ' With Ctrl held, Tab or Enter is passed on unhandled.
                    Return
                End If

                If e.Shift = False Then
                    'Shiftが押されていない場合（シフトタブでない場合)
                    Select Case cellPosition.Row
                        ' While a combo box is open, the selection is cleared first, and the move
                        ' to the next row still follows.
                        Case 1
                            If isComboBoxOpenKbn = True Then
                                Me.shtGenkaShokyaku.KeyAction(ElTabelle.KeyAction.SelectNone)
                            End If
                            Me.shtGenkaShokyaku.KeyAction(ElTabelle.KeyAction.NextRow)

                        Case 3
                            '単位種類
                            Me.shtGenkaShokyaku.ActivePosition = New Position(cellPosition.Column, 4)

                        Case 4
                            '入力種類区分、前月残、当月発生、累計、当期末残
                            Select Case cellPosition.Column Mod MeisaiColumnCount
                                ' Offset 0 returns unhandled, so the sheet's default move applies
                                ' to the first column of each block.
                                Case 0
                                    Return
                                Case 1
                                    ' 繰り越し区分で終わる場合
                                    If Me.shtGenkaShokyaku(cellPosition.Column, 5).CanActivate = True Then
                                        ' 異動数量に移動する場合
                                        Dim leftColumn As Integer = cellPosition.Column - 1
                                        ' This runs only when row 5 of the current column can be
                                        ' activated. For example, from offset 1 of a block that
                                        ' starts at column c, focus goes to column c in row 5.
                                        Me.shtGenkaShokyaku.ActivePosition = New Position(leftColumn, 5)
                                    Else
                                        ' 異動数量が入力を受け付けない場合
                                        Me.shtGenkaShokyaku.KeyAction(ElTabelle.KeyAction.NextRow)
                                    End If
                            End Select

                        Case 5
                            '単位、異動数量、異動金額、価額
                            If cellPosition.Column Mod MeisaiColumnCount = 0 Then
                                Return
                            End If
                            ' Other offsets in row 5 fall through and are still marked handled, so
                            ' Tab or Enter leaves the cell where it is.
                            If cellPosition.Column Mod MeisaiColumnCount = 1 Then
                                '繰り越し区分で終わる場合
                                Me.shtGenkaShokyaku.KeyAction(ElTabelle.KeyAction.NextRow)
                            End If

                        Case 6
                            ' 品種
                            Me.shtGenkaShokyaku.ActivePosition = New Position(cellPosition.Column, 7)


                        Case 7
                            ' 単価
                            Select Case cellPosition.Column Mod MeisaiColumnCount

                                Case 0, 1, 3
                                    Me.shtGenkaShokyaku.KeyAction(ElTabelle.KeyAction.NextCell)

                                Case 5
                                    ' Offset 5 of row 7 jumps to offset 0 of row 8 in the same
                                    ' block: column c + 5 goes to column c. Row 8 at offset 5 then
                                    ' moves down a row, so within a block the order runs across
                                    ' row 7 and then row 8.
                                    Me.shtGenkaShokyaku.ActivePosition = New Position(cellPosition.Column - 5, 8)
                            End Select

                        Case 8
                            ' 前月残、当月発生、累計
                            Select Case cellPosition.Column Mod MeisaiColumnCount
                                Case 0, 1, 3
                                    Me.shtGenkaShokyaku.KeyAction(ElTabelle.KeyAction.NextCell)
                                Case 5
                                    ' 金額の場合
                                    Me.shtGenkaShokyaku.KeyAction(ElTabelle.KeyAction.NextRow)
                            End Select

                        ' Row 43 is visited only when GetCellState reports Syudo there for the
                        ' item that owns this column, otherwise row 45 is used. For example,
                        ' dataIndex 2 and a column in the second block gives item 2 + 1 = 3.
                        Case 41
                            ' 伝票日付、部門、工種、コード、補、備考、資財、数量
                            If Me.GetCellState(dataIndex + cellPosition.Column \ MeisaiColumnCount, 43) = frmHtsB16x01.CellState.Syudo Then
                                '資財が入力されている場合、数量へ
                                Me.shtGenkaShokyaku.ActivePosition = New Position(cellPosition.Column, 43)
                            Else
                                Me.shtGenkaShokyaku.ActivePosition = New Position(cellPosition.Column, 45)
                            End If


                        ' At offsets 1 and 3 the key is marked handled without a move, so Tab is
                        ' swallowed there.
                        Case 43
                            ' 資財、数量
                            Select Case cellPosition.Column Mod MeisaiColumnCount

                                Case 0, 2
                                    ' 規格、異動の場合
                                    Me.shtGenkaShokyaku.KeyAction(ElTabelle.KeyAction.NextCell)
                                Case 4
                                    Me.shtGenkaShokyaku.ActivePosition = New Position(cellPosition.Column, 45)
                                Case 1, 3
                            End Select

                        ' Row 65 ends the tab order. From a block start, focus returns to row 1 of
                        ' the next block, with the sheet scrolled back to its top row.
                        Case 65
                            ' 単位種類
                            Select Case cellPosition.Column
                                ' Column 0 goes to column 7, and column 7 goes to column 14.
                                ' Columns 1 to 6 and 8 to 13 are handled with no move.
                                Case 0
                                    ' 単価一覧が不可でEnterボタンが無い場合、条件指定から始める
                                    Me.shtGenkaShokyaku.TopLeft = New Position(Me.shtGenkaShokyaku.TopLeft.Column, 0)
                                    Me.shtGenkaShokyaku.ActivePosition = New Position(7, 1)

                                Case 7
                                    Me.shtGenkaShokyaku.TopLeft = New Position(Me.shtGenkaShokyaku.TopLeft.Column, 0)
                                    Me.shtGenkaShokyaku.ActivePosition = New Position(14, 1)

                                Case 14
                                    ' From column 14, if the horizontal scroll bar is below its
                                    ' maximum, focus stays at column 14 row 1 and the view scrolls
                                    ' forward one item. At the maximum, focus leaves the sheet
                                    ' forward through SelectNextControl.
                                    If Me.hsbGenkaShokyaku.Value < Me.hsbGenkaShokyaku.Maximum Then
                                        Me.shtGenkaShokyaku.TopLeft = New Position(Me.shtGenkaShokyaku.TopLeft.Column, 0)
                                        Me.shtGenkaShokyaku.ActivePosition = New Position(14, 1)
                                        MoveScrollEvent(ScrollEventType.ThumbPosition, Me.hsbGenkaShokyaku.Value + 1)
                                    Else
                                        Me.SelectNextControl(Me.shtGenkaShokyaku, True, True, True, True)
                                    End If

                                Case 1 To 6, 8 To 13
                            End Select

                        ' Rows not listed use the sheet's next-row action.
                        Case Else
                            Me.shtGenkaShokyaku.KeyAction(ElTabelle.KeyAction.NextRow)

                    End Select

                Else
                    'Shiftが押されている場合(ShiftTabの時)
                    Select Case cellPosition.Row

                        ' Shift+Tab from row 1 runs the row 65 logic backwards: column 14 goes to
                        ' column 7 of row 65, and column 7 goes to column 0.
                        Case 1
                            '単位種類
                            Select Case cellPosition.Column
                                Case 0
                                    ' 単価一覧が不可でEnterボタンが無い場合、前の項目にカーソルを戻す
                                    If Me.hsbGenkaShokyaku.Minimum < Me.hsbGenkaShokyaku.Value Then
                                        Me.shtGenkaShokyaku.ActivePosition = New Position(0, 65)
                                        MoveScrollEvent(ScrollEventType.ThumbPosition, Me.hsbGenkaShokyaku.Value - 1)
                                    Else
                                        Me.SelectNextControl(Me.shtGenkaShokyaku, False, True, True, True)
                                    End If

                                Case 7
                                    Me.shtGenkaShokyaku.ActivePosition = New Position(0, 65)
                                Case 14
                                    Me.shtGenkaShokyaku.ActivePosition = New Position(7, 65)
                                Case 1 To 6, 8 To 13
                            End Select

                        Case 2
                            '品名・規格
                            Me.shtGenkaShokyaku.TopLeft = New Position(Me.shtGenkaShokyaku.TopLeft.Column, 0)
                            Me.shtGenkaShokyaku.KeyAction(ElTabelle.KeyAction.PreviousRow)

                        Case 4, 5
                            '入力種類区分、前月残、当月発生、累計、当期末残
                            Select Case cellPosition.Column Mod MeisaiColumnCount

                                ' As with forward Tab, offset 0 returns unhandled and offset 1
                                ' steps one cell back. Other offsets are swallowed.
                                Case 0
                                    Return
                                Case 1
                                    ' 異動数量の場合、入力種類区分へ戻る
                                    Me.shtGenkaShokyaku.KeyAction(ElTabelle.KeyAction.PreviousCell)
                                Case Else
                            End Select

                        Case 6
                            ' 品種
                            Me.shtGenkaShokyaku.ActivePosition = New Position(cellPosition.Column + 1, 5)

                        Case 7
                            ' 単価
                            Select Case cellPosition.Column Mod MeisaiColumnCount
                                Case 0
                                    ' Offset 0 steps up a row. Offsets 2 and 4 are swallowed with
                                    ' no move.
                                    Me.shtGenkaShokyaku.KeyAction(ElTabelle.KeyAction.PreviousRow)
                                Case 1, 3, 5
                                    ' 単位または前月残または当月発生または累計 の場合、戻ると数量へ
                                    Me.shtGenkaShokyaku.KeyAction(ElTabelle.KeyAction.PreviousCell)
                                Case 2, 4
                                Case Else
                            End Select

                        Case 8
                            ' 単価
                            Select Case cellPosition.Column Mod MeisaiColumnCount
                                Case 0
                                    ' Offset 0 of row 8 goes to offset 5 of row 7 in the same
                                    ' block, which reverses the forward jump from row 7 offset 5.
                                    Me.shtGenkaShokyaku.ActivePosition = New Position(cellPosition.Column + 5, 7)
                                Case 1, 3, 5
                                    ' 単位または前月残または当月発生または累計 の場合、戻ると単価へ
                                    Me.shtGenkaShokyaku.KeyAction(ElTabelle.KeyAction.PreviousCell)
                                Case 2, 4
                                Case Else
                            End Select

                        Case 9
                            ' 単価
                            Me.shtGenkaShokyaku.ActivePosition = New Position(cellPosition.Column + 5, 8)

                        Case 10


                            ' GetInputMethodKbn is called with the sheet column. Meisai moves up a
                            ' row, and any other value goes to row 4 one column to the right.
                            If Me.GetInputMethodKbn(cellPosition.Column) = frmHtsB16x01.InputMethodKbn.Meisai Then
                                ' 明細の場合
                                Me.shtGenkaShokyaku.KeyAction(ElTabelle.KeyAction.PreviousRow)
                            Else
                                ' 包括の場合
                                Me.shtGenkaShokyaku.ActivePosition = New Position(cellPosition.Column + 1, 4)
                            End If


                        Case 43
                            ' 伝票数量、部門
                            Select Case cellPosition.Column Mod MeisaiColumnCount

                                Case 0
                                    ' 部門の場合
                                    Me.shtGenkaShokyaku.ActivePosition = New Position(cellPosition.Column, 41)
                                Case 2, 4
                                    'コード名、単位の場合
                                    Me.shtGenkaShokyaku.KeyAction(ElTabelle.KeyAction.PreviousCell)
                                Case 1, 3
                            End Select

                        Case 44, 45
                            ' 伝票日付、部門、工種、コード、補、備考、資財、数量
                            If Me.GetCellState(dataIndex + cellPosition.Column \ MeisaiColumnCount, 43) = frmHtsB16x01.CellState.Syudo Then
                                '資財が入力されている場合、数量へ
                                Me.shtGenkaShokyaku.ActivePosition = New Position(cellPosition.Column + 4, 43)
                            Else
                                Me.shtGenkaShokyaku.ActivePosition = New Position(cellPosition.Column, 41)
                            End If

                        Case Else
                            Me.shtGenkaShokyaku.KeyAction(ElTabelle.KeyAction.PreviousRow)

                    End Select

                End If

                ' Marking the key handled stops the sheet from also applying its default move
                ' after the custom one.
                e.Handled = True
                Return


            ElseIf e.KeyCode = Keys.Up Then
                ' 方向キー上の場合

                Select Case cellPosition.Row

                    ' When a combo box is open, Up is left unhandled in rows 1 and 2.
                    Case 1
                        '単位種類

                        If isComboBoxOpenKbn = True Then
                            Return
                        End If

                        ' Row 1 only scrolls the sheet to its top row and marks the key handled,
                        ' so the active cell stays where it is.
                        Me.shtGenkaShokyaku.TopLeft = New Position(Me.shtGenkaShokyaku.TopLeft.Column, 0)

                    Case 2
                        '品名・規格

                        If isComboBoxOpenKbn = True Then
                            Return
                        End If

                        Me.shtGenkaShokyaku.TopLeft = New Position(Me.shtGenkaShokyaku.TopLeft.Column, 0)
                        Me.shtGenkaShokyaku.KeyAction(ElTabelle.KeyAction.PreviousRow)

                    Case 9
                        ' 当月発生
                        Me.shtGenkaShokyaku.ActivePosition = New Position(cellPosition.Column, 8)

                    ' Up from row 43 first moves back to the block's start column: offset 2
                    ' subtracts 2 and offset 4 subtracts 4. It then reads the adjusted column to
                    ' move to row 41, so column c + 4 ends at column c, row 41. Other offsets keep
                    ' their own column.
                    Case 43
                        ' 伝票数量、指示数量
                        Me.SheetRedrawChange(False)
                        Select Case cellPosition.Column Mod MeisaiColumnCount

                            Case 2
                                Me.shtGenkaShokyaku.ActivePosition = New Position(cellPosition.Column - 2, 43)
                            Case 4
                                Me.shtGenkaShokyaku.ActivePosition = New Position(cellPosition.Column - 4, 43)
                        End Select

                        ' 工種
                        Me.shtGenkaShokyaku.ActivePosition = New Position(Me.shtGenkaShokyaku.ActivePosition.Column, 41)
                        Me.SheetRedrawChange(True)

                    ' Up from rows 44 and 45 goes to row 43 only when row 43 of the item is Syudo,
                    ' otherwise to row 41.
                    Case 44, 45
                        If Me.GetCellState(dataIndex + cellPosition.Column \ MeisaiColumnCount, 43) = frmHtsB16x01.CellState.Syudo Then
                            ' 資財が入力されている場合、資財へ
                            Me.shtGenkaShokyaku.ActivePosition = New Position(cellPosition.Column, 43)
                        Else
                            Me.shtGenkaShokyaku.ActivePosition = New Position(cellPosition.Column, 41)
                        End If

                    ' All other rows let the sheet handle Up.
                    Case Else
                        Return

                End Select

                e.Handled = True
                Return

            ElseIf e.KeyCode = Keys.Down Then
                ' 方向キー下の場合

                Select Case cellPosition.Row
                    Case 6
                        ' 品種
                        Me.shtGenkaShokyaku.ActivePosition = New Position(cellPosition.Column, 7)

                    Case 41
                        ' 伝票日付、部門、工種、コード、補、備考、資財、数量
                        If Me.GetCellState(dataIndex + cellPosition.Column \ MeisaiColumnCount, 43) = frmHtsB16x01.CellState.Syudo Then
                            Me.shtGenkaShokyaku.ActivePosition = New Position(cellPosition.Column, 43)
                        Else
                            Me.shtGenkaShokyaku.ActivePosition = New Position(cellPosition.Column, 45)
                        End If

                    Case 43
                        ' 資財、数量
                        Me.shtGenkaShokyaku.ActivePosition = New Position(cellPosition.Column, 45)

                    ' Down from row 45 goes to row 46 when row 46 of the item is Syudo, and
                    ' otherwise skips to row 48.
                    Case 45
                        ' 資財、数量
                        If Me.GetCellState(dataIndex + cellPosition.Column \ MeisaiColumnCount, 46) = frmHtsB16x01.CellState.Syudo Then
                            ' 資財の場合
                            Me.shtGenkaShokyaku.ActivePosition = New Position(cellPosition.Column, 46)
                        Else
                            Me.shtGenkaShokyaku.ActivePosition = New Position(cellPosition.Column, 48)
                        End If

                    ' Other rows keep the sheet's default Down.
                    Case Else
                        Return

                End Select

                e.Handled = True
                Return

            ElseIf e.KeyCode = Keys.Left Then
                ' 方向キー左

                Select Case cellPosition.Row
                    ' The listed cells return unhandled so the sheet moves left inside the block.
                    ' Any other cell searches earlier data items for a target in the same row.
                    Case 4, 5
                        ' 入力種類区分、前月残、当月発生、累計、当期末残
                        If cellPosition.Column Mod MeisaiColumnCount = 1 Then
                            Return
                        End If

                    Case 7, 8
                        '品種・単価・前月残・当月発生・繰り越し区分
                        Select Case cellPosition.Column Mod MeisaiColumnCount
                            Case 1, 3, 5
                                Return
                            Case Else
                        End Select

                    Case 43
                        'コード
                        Select Case cellPosition.Column Mod MeisaiColumnCount
                            Case 2, 4
                                Return
                        End Select

                End Select

                Dim index As Integer

                ' The search starts at the item left of the current block's item. With dataIndex 0
                ' in the first block the start is -1, the loop never runs, and the key stays
                ' unhandled.
                index = dataIndex + cellPosition.Column \ MeisaiColumnCount - 1

                For i As Integer = index To 0 Step -1

                    Dim state As frmHtsB16x01.CellState = Me.GetCellState(i, cellPosition.Row)

                    ' Only the Syudo and RendoUwagaki states count as targets. Items in any other
                    ' state are skipped.
                    If state = frmHtsB16x01.CellState.Syudo OrElse state = frmHtsB16x01.CellState.RendoUwagaki Then

                        ' A target already inside dataIndex to dataIndex + 2 returns unhandled, so
                        ' the sheet makes its own move to it.
                        If dataIndex <= i AndAlso i <= dataIndex + 2 Then
                            '現在表示位置の場合
                            Return
                        End If

                        Me.SheetRedrawChange(False)
                        ' Scrolling to i asks for the found item to sit in the first block, so the
                        ' columns set below are columns of that block. The saved vertical scroll
                        ' is restored if the scroll changed it.
                        MoveScrollEvent(ScrollEventType.ThumbPosition, i)

                        If Me.shtGenkaShokyaku.TopLeft.Row <> topLeftPosition.Row Then
                            Me.shtGenkaShokyaku.TopLeft = topLeftPosition
                        End If

                        ' The landing column is the largest offset that the Left guard above
                        ' leaves to the sheet: 1 for rows 4 and 5, 5 for rows 7 and 8, 4 for row
                        ' 43, and 0 elsewhere.
                        Select Case cellPosition.Row
                            Case 4, 5
                                Me.shtGenkaShokyaku.ActivePosition = New Position(1, cellPosition.Row)

                            Case 7, 8
                                Me.shtGenkaShokyaku.ActivePosition = New Position(5, cellPosition.Row)

                            Case 43
                                Me.shtGenkaShokyaku.ActivePosition = New Position(4, cellPosition.Row)

                            Case Else
                                Me.shtGenkaShokyaku.ActivePosition = New Position(0, cellPosition.Row)

                        End Select

                        Me.SheetRedrawChange(True)

                        e.Handled = True
                        Return

                    End If

                Next

                ' If no target is found, the key stays unhandled.
                Return

            ElseIf e.KeyCode = Keys.Right Then
                ' 方向キー右

                Select Case cellPosition.Row
                    Case 4, 5
                        ' 入力種類区分、前月残、当月発生、累計、当期末残
                        If cellPosition.Column Mod MeisaiColumnCount = 0 Then
                            Return
                        End If

                    Case 7, 8
                        '品種・単価
                        Select Case cellPosition.Column Mod MeisaiColumnCount
                            Case 0, 1, 3
                                Return
                            Case 2
                            Case Else
                        End Select

                    Case 43
                        'コード
                        Select Case cellPosition.Column Mod MeisaiColumnCount
                            Case 0, 2
                                Return
                            Case Else
                        End Select

                End Select

                ' 右方向のデータ検索開始インデックス
                Dim index As Integer = dataIndex + cellPosition.Column \ MeisaiColumnCount + 1

                ' The search runs from the item after the current block's item to the last entry
                ' of B16x01MeisaiData.M_HtsB16x01Meisai. It is empty when the current item is
                ' already last.
                For i As Integer = index To Me.B16x01MeisaiData.M_HtsB16x01Meisai.Count - 1

                    Dim state As frmHtsB16x01.CellState = Me.GetCellState(i, cellPosition.Row)

                    If state = frmHtsB16x01.CellState.Syudo OrElse state = frmHtsB16x01.CellState.RendoUwagaki Then

                        If dataIndex <= i AndAlso i <= dataIndex + 2 Then
                            ' 現在表示位置の場合
                            Return
                        End If

                        Me.SheetRedrawChange(False)
                        ' A target here is beyond dataIndex + 2, so i - 2 is never below
                        ' dataIndex. Scrolling there asks for the target to sit in the last of the
                        ' three visible items, and focus goes to column 14.
                        MoveScrollEvent(ScrollEventType.ThumbPosition, i - 2)

                        If Me.shtGenkaShokyaku.TopLeft.Row <> topLeftPosition.Row Then
                            Me.shtGenkaShokyaku.TopLeft = topLeftPosition
                        End If

                        Me.shtGenkaShokyaku.ActivePosition = New Position(14, cellPosition.Row)
                        Me.SheetRedrawChange(True)

                        e.Handled = True
                        Return

                    End If
                Next

                Return

            ElseIf e.KeyCode = Keys.Delete Then
                '削除キーを押下された場合
                Select Case cellPosition.Row
                    Case 7, 8
                        Select Case cellPosition.Column Mod MeisaiColumnCount
                            ' In rows 7 and 8 at offset 0, Delete clears the selection, sets the
                            ' cell value to Nothing and marks the key handled.
                            Case 0
                                Me.shtGenkaShokyaku.KeyAction(ElTabelle.KeyAction.SelectNone)
                                Me.shtGenkaShokyaku.ActiveCell.Value = Nothing
                                e.Handled = True
                        End Select
                    Case Else
                        ' 数値エディタの場合は値をクリア
                        If TypeOf Me.shtGenkaShokyaku.ActiveCell.Editor Is ElTabelle.Editors.NumberEditor Then
                            Dim numEditor As ElTabelle.Editors.NumberEditor
                            numEditor = DirectCast(Me.shtGenkaShokyaku.ActiveCell.Editor, ElTabelle.Editors.NumberEditor)
                            ' 読み取り専用の場合
                            If numEditor.ReadOnly = True Then
                                e.Handled = True
                                Return
                            End If
                        End If
                End Select
            End If


        Catch ex As Exception
            Dim errorMessage As String = ex.Message
            ' The message is built by HtsCommon.GetErrorMessage from the exception and shown with
            ' OK and a hand icon.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errorMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Nothing is done while IsSettingData is True. Otherwise the write-only state of the toggled
    ''' cell decides between recalculating at once and only setting Modified.
    ''' </summary>
    Private Sub shtGenkaShokyaku_OverWriteCheckedChanged(ByVal CellPosition As ElTabelle.Position) Handles shtGenkaShokyaku.OverWriteCheckedChanged

        Try
            ' 再計算状態がデータ設定中でない場合
            If Me.IsSettingData = True Then
                Return
            End If

            '上書きモードにチェックを入れたときの処理

            If Me.shtGenkaShokyaku.Controller.IsCellWriteOnly(CellPosition) = False Then
                ' For a cell that is not write-only, CalcBeppyoHtsB16x01 is called with True
                ' straight away.
                Me.CalcBeppyoHtsB16x01(True)
                Return
            Else
                'Modifiedフラグを立てさえすれば、上書きモードにチェックを入れて該当セルに値を入れた時に値が消えないし、処理も走る。
                Me.shtGenkaShokyaku.Modified = True
            End If


        Catch ex As Exception
            Dim errorMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errorMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

End Class
