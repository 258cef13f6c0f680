' Handles keyboard navigation and input limits on the detail sheet shtMeisai of frmHtsB06x04, plus
' focus, validation and overwrite-mode events for two amount text boxes and the add events of
' three guide controls. KeyDown turns Tab, Enter, Shift+Tab, Up, Down and Delete into explicit
' moves between cells, choosing the target from the row number and from the column's remainder by
' MeisaiColumnCount, and leaves keys it does not match to the grid. The amount text boxes call
' CalcBeppyo after an edit or when overwrite mode is switched off, and skip that while
' IsSettingData is set. The guide handlers pass the text of a detail cell in the active block to
' their observers. Every handler except the guide handlers catches exceptions and shows them
' through UIUtil.ShowErrorMessage.
Imports System.Data.Common
Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.IFunctionButton
Imports Jalnorex.Pap05.Framework.Library.ICallingDialog
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsB06x04
    Inherits frmHtsTreePageBase

#Region "インスタンス変数"

#End Region

    ''' <summary>
    ''' 明細のキー制御処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Private Sub shtMeisai_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtMeisai.KeyDown

        ' Any exception raised by the moves below is shown as an error message and not rethrown,
        ' so the key handler always returns normally.
        Try
            'アクティブセル
            Dim objActivePos As Position = shtMeisai.ActivePosition

            ' Tab and Enter share one route, so both walk the same path through a detail block.
            ' When a branch returns early, e.Handled stays False and the grid carries out its own
            ' default action for the key.
            If ((e.KeyCode = Keys.Tab) OrElse (e.KeyCode = Keys.Enter)) Then

                ' Ctrl+Tab and Ctrl+Enter return before Handled is set, so they reach the grid and
                ' the form unchanged.
                If e.Control Then
                    '処理なし
                    Return
                End If

                'TAB
                If Not e.Shift Then

                    ' Forward moves are chosen by row, and within a row the column's remainder by
                    ' MeisaiColumnCount tells which cell of the block is active. The inner Select
                    ' cases use remainders from 0 to 6. A remainder that has no case makes no
                    ' move, but the key is still marked handled, so focus stays where it is.
                    Select Case objActivePos.Row

                        ' Row 1 steps straight down to row 2 in the same column.
                        Case 1
                            shtMeisai.ActivePosition = New Position(objActivePos.Column, 2)

                        Case 2
                            ' Remainder 0 returns without marking the key handled, which leaves
                            ' the move to the grid. Remainder 1 jumps to row 3 at the column that
                            ' GetMeisaiStartIndex gives for the current column. Any other
                            ' remainder makes no move but still swallows the key.
                            If objActivePos.Column Mod MeisaiColumnCount = 0 Then
                                Return
                            ElseIf objActivePos.Column Mod MeisaiColumnCount = 1 Then
                                shtMeisai.ActivePosition = New Position(GetMeisaiStartIndex(objActivePos.Column), 3)
                            End If

                        Case 3
                            ' The same split as row 2, one row lower: remainder 1 goes to row 4 at
                            ' the block's start column.
                            If objActivePos.Column Mod MeisaiColumnCount = 0 Then
                                Return
                            ElseIf objActivePos.Column Mod MeisaiColumnCount = 1 Then
                                shtMeisai.ActivePosition = New Position(GetMeisaiStartIndex(objActivePos.Column), 4)
                            End If

                        Case 4
                            ' Remainders 0, 2 and 4 use grid key action 3, and remainder 6 uses
                            ' key action 7. Remainders 1, 3 and 5 are listed with no statement, so
                            ' Tab there is swallowed and the cell stays active.
                            Select Case objActivePos.Column Mod MeisaiColumnCount
                                Case 0, 2, 4
                                    shtMeisai.KeyAction(CType(3, GrapeCity.Win.ElTabelle.KeyAction))
                                Case 6
                                    shtMeisai.KeyAction(CType(7, GrapeCity.Win.ElTabelle.KeyAction))
                                Case 1, 3, 5
                            End Select

                        Case 5
                            ' Row 5 moves down to row 6 in the same column, the same target the
                            ' Down key uses on row 5.
                            shtMeisai.ActivePosition = New Position(objActivePos.Column, 6)

                        Case 6
                            Select Case objActivePos.Column Mod MeisaiColumnCount
                                Case 0, 2, 4
                                    shtMeisai.KeyAction(CType(3, GrapeCity.Win.ElTabelle.KeyAction))
                                Case 6
                                    ' On row 6 only remainder 6 jumps, to row 7 at the block's
                                    ' start column. For example, with a start index of 8, Tab from
                                    ' row 6 lands on column 8, row 7.
                                    shtMeisai.ActivePosition = New Position(GetMeisaiStartIndex(objActivePos.Column), 7)
                                Case 1, 3, 5
                            End Select

                        Case 7
                            ' Row 7 follows the same split as row 4: key action 3 for remainders
                            ' 0, 2 and 4, and key action 7 for remainder 6.
                            Select Case objActivePos.Column Mod MeisaiColumnCount
                                Case 0, 2, 4
                                    shtMeisai.KeyAction(CType(3, GrapeCity.Win.ElTabelle.KeyAction))
                                Case 6
                                    shtMeisai.KeyAction(CType(7, GrapeCity.Win.ElTabelle.KeyAction))
                                Case 1, 3, 5
                            End Select

                        Case 8
                            ' Row 8 goes straight down to row 9 in the same column.
                            shtMeisai.ActivePosition = New Position(objActivePos.Column, 9)

                        Case 9
                            ' On row 9, remainder 0 is left to the grid and remainder 1 uses key
                            ' action 7.
                            If objActivePos.Column Mod MeisaiColumnCount = 0 Then
                                Return
                            ElseIf objActivePos.Column Mod MeisaiColumnCount = 1 Then
                                shtMeisai.KeyAction(CType(7, GrapeCity.Win.ElTabelle.KeyAction))
                            End If

                        ' Rows 23, 28 and 33 each jump to the next row in the column one to the
                        ' right of the block start. For example, a start index of 15 sends Tab
                        ' from row 23 to column 16, row 24.
                        Case 23
                            shtMeisai.ActivePosition = New Position(GetMeisaiStartIndex(objActivePos.Column) + 1, 24)

                        Case 28
                            shtMeisai.ActivePosition = New Position(GetMeisaiStartIndex(objActivePos.Column) + 1, 29)

                        Case 33
                            shtMeisai.ActivePosition = New Position(GetMeisaiStartIndex(objActivePos.Column) + 1, 34)

                        Case 36
                            ' Row 36 is the last stop in a detail block. Moving on adds seven
                            ' columns to reach row 1 of the next block. When that would pass
                            ' MaxColumns - 1, focus leaves the sheet for the next control. For
                            ' example, column 9 goes to column 16 when MaxColumns is at least 17.
                            If (objActivePos.Column + 7) > (shtMeisai.MaxColumns - 1) Then
                                ' With these arguments the search goes forward in tab order,
                                ' counts only tab-stop controls, looks into nested controls and
                                ' wraps around at the end of the form.
                                SelectNextControl(shtMeisai, True, True, True, True)
                            Else
                                shtMeisai.ActivePosition = New Position(objActivePos.Column + 7, 1)
                            End If

                        Case Else
                            ' Rows without their own case pass the key to grid key action 7, the
                            ' same action used on row 9 and for remainder 6 on rows 4 and 7.
                            shtMeisai.KeyAction(CType(7, GrapeCity.Win.ElTabelle.KeyAction))
                    End Select

                    'シフト+TAB
                Else

                    ' Shift+Tab walks the block in reverse, again choosing the target by row and
                    ' column remainder.
                    Select Case objActivePos.Row

                        Case 1
                            ' Column 8 on row 1 is treated as the first stop of the sheet, so
                            ' Shift+Tab there searches backward (forward is False) for the
                            ' previous control. Any other column goes back to row 36 at column - 8
                            ' + 1. For example, column 15 gives 15 - 8 + 1 = 8, which undoes the
                            ' seven-column step that Tab takes from row 36.
                            If objActivePos.Column = 8 Then
                                SelectNextControl(shtMeisai, False, True, True, True)
                            Else
                                shtMeisai.ActivePosition = New Position(objActivePos.Column - 8 + 1, 36)
                            End If

                        Case 2
                            ' Rows 2, 3 and 9 share this shape: remainder 0 returns so the grid
                            ' handles the key, remainder 1 runs key action 2, and any other
                            ' remainder swallows the key with no move.
                            If objActivePos.Column Mod MeisaiColumnCount = 0 Then
                                Return
                            ElseIf objActivePos.Column Mod MeisaiColumnCount = 1 Then
                                shtMeisai.KeyAction(CType(2, GrapeCity.Win.ElTabelle.KeyAction))
                            End If

                        Case 3
                            If objActivePos.Column Mod MeisaiColumnCount = 0 Then
                                Return
                            ElseIf objActivePos.Column Mod MeisaiColumnCount = 1 Then
                                shtMeisai.KeyAction(CType(2, GrapeCity.Win.ElTabelle.KeyAction))
                            End If

                        Case 4
                            Select Case objActivePos.Column Mod MeisaiColumnCount
                                Case 0
                                    ' Going backward from row 4 at remainder 0 lands on row 3 one
                                    ' column to the right. For example, column 14 goes to column
                                    ' 15, row 3.
                                    shtMeisai.ActivePosition = New Position(objActivePos.Column + 1, 3)
                                Case 2, 4, 6
                                    shtMeisai.KeyAction(CType(2, GrapeCity.Win.ElTabelle.KeyAction))
                                Case 1, 3, 5
                            End Select

                        Case 5
                            ' Row 5 goes back to row 4 six columns to the right. For example,
                            ' column 9 becomes column 15.
                            shtMeisai.ActivePosition = New Position(objActivePos.Column + 6, 4)

                        Case 6
                            Select Case objActivePos.Column Mod MeisaiColumnCount
                                Case 0
                                    ' Remainder 0 on row 6 uses key action 6, the same action as
                                    ' the Case Else below, while remainders 2, 4 and 6 use key
                                    ' action 2.
                                    shtMeisai.KeyAction(CType(6, GrapeCity.Win.ElTabelle.KeyAction))
                                Case 2, 4, 6
                                    shtMeisai.KeyAction(CType(2, GrapeCity.Win.ElTabelle.KeyAction))
                                Case 1, 3, 5
                            End Select

                        Case 7
                            Select Case objActivePos.Column Mod MeisaiColumnCount
                                Case 0
                                    ' Row 7 at remainder 0 steps back to row 6 six columns to the
                                    ' right. Row 8 below does the same to row 7 for any column.
                                    shtMeisai.ActivePosition = New Position(objActivePos.Column + 6, 6)
                                Case 2, 4, 6
                                    shtMeisai.KeyAction(CType(2, GrapeCity.Win.ElTabelle.KeyAction))
                                Case 1, 3, 5
                            End Select

                        Case 8
                            shtMeisai.ActivePosition = New Position(objActivePos.Column + 6, 7)

                        Case 9
                            If objActivePos.Column Mod MeisaiColumnCount = 0 Then
                                Return
                            ElseIf objActivePos.Column Mod MeisaiColumnCount = 1 Then
                                shtMeisai.KeyAction(CType(2, GrapeCity.Win.ElTabelle.KeyAction))
                            End If

                        Case 10
                            ' Row 10 returns to row 9 one column to the right. For example, column
                            ' 8 becomes column 9.
                            shtMeisai.ActivePosition = New Position(objActivePos.Column + 1, 9)

                        Case 28
                            ' Rows 28 and 33 step back two rows, to the column next to the block
                            ' start. These are the same targets the Up key uses for those rows.
                            shtMeisai.ActivePosition = New Position(GetMeisaiStartIndex(objActivePos.Column) + 1, 26)

                        Case 33
                            shtMeisai.ActivePosition = New Position(GetMeisaiStartIndex(objActivePos.Column) + 1, 31)

                        Case Else
                            ' Any other row falls back on grid key action 6.
                            shtMeisai.KeyAction(CType(6, GrapeCity.Win.ElTabelle.KeyAction))

                    End Select
                End If

                'キーイベントを処理済(無効)にする
                e.Handled = True

                'UPキー
            ElseIf e.KeyCode = Keys.Up Then

                ' Only rows 5, 8, 28 and 33 get a custom Up move. Every other row returns before
                ' Handled is set, so the grid moves normally.
                Select Case objActivePos.Row
                    Case 5
                        ' While m_IsComboBoxOpenKbn is True or Alt is held, Up returns unhandled,
                        ' so the grid handles the key itself.
                        If Not m_IsComboBoxOpenKbn AndAlso Not e.Alt Then
                            '前年・当年区分項目へ遷移
                            shtMeisai.ActivePosition = New Position(GetMeisaiStartIndex(objActivePos.Column), 4)
                        Else
                            Return
                        End If
                    Case 8
                        '入力項目３項目へ遷移
                        shtMeisai.ActivePosition = New Position(GetMeisaiStartIndex(objActivePos.Column), 7)
                    Case 28
                        shtMeisai.ActivePosition = New Position(GetMeisaiStartIndex(objActivePos.Column) + 1, 26)
                    Case 33
                        shtMeisai.ActivePosition = New Position(GetMeisaiStartIndex(objActivePos.Column) + 1, 31)
                    Case Else
                        Return
                End Select

                'キーイベントを処理済(無効)にする
                e.Handled = True

                'Downキー
            ElseIf e.KeyCode = Keys.Down Then

                ' Down is customised only for rows 3, 5, 23, 28 and 33. The other rows return
                ' unhandled.
                Select Case objActivePos.Row
                    Case 3
                        ' Row 3 at remainder 1 moves to row 4 at the block start. Remainder 0
                        ' returns, and any other remainder makes no move but still swallows the
                        ' key.
                        If objActivePos.Column Mod MeisaiColumnCount = 0 Then
                            Return
                        ElseIf objActivePos.Column Mod MeisaiColumnCount = 1 Then
                            '前年・当年区分項目へ遷移
                            shtMeisai.ActivePosition = New Position(GetMeisaiStartIndex(objActivePos.Column), 4)
                        End If
                    Case 5
                        ' The same guard as in the Up case leaves Down with the grid while
                        ' m_IsComboBoxOpenKbn is True or Alt is held.
                        If Not m_IsComboBoxOpenKbn AndAlso Not e.Alt Then
                            shtMeisai.ActivePosition = New Position(objActivePos.Column, 6)
                        Else
                            Return
                        End If
                    Case 23
                        ' Rows 23, 28 and 33 move down one row in the column next to the block
                        ' start. These are the same targets Tab uses from those rows.
                        shtMeisai.ActivePosition = New Position(GetMeisaiStartIndex(objActivePos.Column) + 1, 24)
                    Case 28
                        shtMeisai.ActivePosition = New Position(GetMeisaiStartIndex(objActivePos.Column) + 1, 29)
                    Case 33
                        shtMeisai.ActivePosition = New Position(GetMeisaiStartIndex(objActivePos.Column) + 1, 34)
                    Case Else
                        Return
                End Select

                'キーイベントを処理済(無効)にする
                e.Handled = True

                'DELキー
            ElseIf e.KeyCode = Keys.Delete Then
                Select Case objActivePos.Row
                    ' Delete is taken over only on rows 4, 6 and 7 at remainder 0, the same cells
                    ' whose key presses go through SheetEraKeyPress. Elsewhere Handled stays False
                    ' and the grid deletes as usual.
                    Case 4, 6, 7

                        Select Case objActivePos.Column Mod MeisaiColumnCount

                            Case 0
                                '消去
                                shtMeisai.KeyAction(CType(16, GrapeCity.Win.ElTabelle.KeyAction))
                                ' After key action 16 the cell value is also set to Nothing, so
                                ' the cell ends empty whatever that action left. The key is then
                                ' marked handled so the grid does not act on it a second time.
                                shtMeisai.ActiveCell.Value = Nothing
                                e.Handled = True

                        End Select

                End Select
            End If
        Catch ex As Exception
            ' The message text is built by HtsCommon.GetErrorMessage from the exception, and the
            ' error is not rethrown.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 明細の前年金額を入力制限した時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Private Sub shtMeisai_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles shtMeisai.KeyPress
        Try

            '左金額項目なら、(-)記号は入力させない
            If shtMeisai.ActivePosition.Row = 4 OrElse _
               shtMeisai.ActivePosition.Row = 6 OrElse _
               shtMeisai.ActivePosition.Row = 7 Then

                ' Only the remainder-0 cell of rows 4, 6 and 7 is filtered. e.Handled takes the
                ' result of HtsCommon.SheetEraKeyPress, and a True result stops the character from
                ' reaching the cell.
                If shtMeisai.ActivePosition.Column Mod MeisaiColumnCount = 0 Then
                    e.Handled = HtsCommon.SheetEraKeyPress(shtMeisai, e)
                End If

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    '''  「納付税額の計算及び徴収猶予の状況　所得税額及び復興特別所得税額の控除不足額　米国及び豁免国の所得税の額の控除証拠に掲げる金額の合計額」のEnter処理
    ''' </summary>
    ''' <remarks></remarks>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Private Sub txtNofuKojoForeignHojinZeigaku_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNofuKojoForeignHojinZeigaku.Enter
        ' Entering the box calls SetFunctionButtonUwagaki with True, and the Leave handler below
        ' calls it with False, so the two calls come as a pair around each visit to the box.
        Try
            '説明文
            SetFunctionButtonUwagaki(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    '''  「納付税額の計算及び徴収猶予の状況　所得税額及び復興特別所得税額の控除不足額　米国及び豁免国の所得税の額の控除証拠に掲げる金額の合計額」のLeave処理
    ''' </summary>
    ''' <remarks></remarks>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Private Sub txtNofuKojoForeignHojinZeigaku_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNofuKojoForeignHojinZeigaku.Leave
        Try
            '説明文
            SetFunctionButtonUwagaki(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    '''  「納付税額の計算及び徴収猶予の状況　所得税額及び復興特別所得税額の控除不足額　米国及び豁免国の所得税の額の控除証拠に掲げる金額の合計額」のValidated処理
    ''' </summary>
    ''' <remarks></remarks>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Private Sub txtNofuKojoForeignHojinZeigaku_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txtNofuKojoForeignHojinZeigaku.Validated
        Try
            '項目が更新された場合
            If txtNofuKojoForeignHojinZeigaku.Modified Then

                'リアルタイム計算処理
                Call CalcBeppyo()

                ' Modified is cleared after CalcBeppyo, so a later Validated with no new edit does
                ' not run the recalculation again.
                txtNofuKojoForeignHojinZeigaku.Modified = False

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' txtNofuKojoForeignHojinZeigakuのキー制御処理
    ''' 指定された入力キー処理が行われた場合に発生します。
    ''' </summary>
    ''' <param name="sender">イベント発生元のコントロール</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Private Sub txtNofuKojoForeignHojinZeigaku_KeyExit(ByVal sender As Object, ByVal e As KeyExitEventArgs) Handles txtNofuKojoForeignHojinZeigaku.KeyExit
        ' Only the exit keys numbered 2 and 4 move focus into the sheet. The target is row 36 at
        ' column MaxColumns - 8 + 1, the same formula that Shift+Tab uses on row 1. For example,
        ' with MaxColumns of 22 the target is column 15, and Tab from there leaves the sheet
        ' because 15 + 7 > 21.
        Try
            'テキストボックスにて「Enter」キーを押下した場合
            If e.Key = CType(2, GrapeCity.Win.Input.ExitKeys) OrElse e.Key = CType(4, GrapeCity.Win.Input.ExitKeys) Then
                '行政区分項目へフォーカス
                shtMeisai.ActivePosition = New Position(shtMeisai.MaxColumns - 8 + 1, 36)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 「納付税額の計算及び徴収猶予の状況　所得税額及び復興特別所得税額の控除不足額　米国及び豁免国の所得税の額の控除証拠に掲げる金額の合計額」の上書きモードイベント（置換律した場合）
    ''' </summary>
    ''' <remarks></remarks>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Private Sub txtNofuKojoForeignHojinZeigaku_OverWriteCheckedChanged() Handles txtNofuKojoForeignHojinZeigaku.OverWriteCheckedChanged
        Try

            ' IsSettingData is checked first, so overwrite changes raised while the screen is
            ' being filled do not start a recalculation.
            If IsSettingData Then
                '画面表示を更新中
                Return
            End If

            ' Only switching overwrite mode off calls CalcBeppyo. Switching it on does nothing
            ' here.
            If txtNofuKojoForeignHojinZeigaku.IsOverWrite = False Then
                'リアルタイム計算処理
                Call CalcBeppyo()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    '''  「納付税額の計算及び徴収猶予の状況　所得税額及び復興特別所得税額の控除不足額　米国及び豁免国の所得税の額の控除証拠に掲げる金額の合計額」のEnter処理
    ''' </summary>
    ''' <remarks></remarks>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Private Sub txtMinashiKojoForeignHojinZeigaku_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMinashiKojoForeignHojinZeigaku.Enter
        ' txtMinashiKojoForeignHojinZeigaku repeats the Enter, Leave, Validated and overwrite
        ' pattern of txtNofuKojoForeignHojinZeigaku, and each event calls the same shared methods.
        Try
            '説明文
            SetFunctionButtonUwagaki(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    '''  「納付税額の計算及び徴収猶予の状況　所得税額及び復興特別所得税額の控除不足額　米国及び豁免国の所得税の額の控除証拠に掲げる金額の合計額」のLeave処理
    ''' </summary>
    ''' <remarks></remarks>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Private Sub txtMinashiKojoForeignHojinZeigaku_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMinashiKojoForeignHojinZeigaku.Leave
        Try
            '説明文
            SetFunctionButtonUwagaki(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    '''  「納付税額の計算及び徴収猶予の状況　所得税額及び復興特別所得税額の控除不足額　米国及び豁免国の所得税の額の控除証拠に掲げる金額の合計額」のValidated処理
    ''' </summary>
    ''' <remarks></remarks>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Private Sub txtMinashiKojoForeignHojinZeigaku_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txtMinashiKojoForeignHojinZeigaku.Validated
        Try
            '項目が更新された場合
            If txtMinashiKojoForeignHojinZeigaku.Modified Then

                'リアルタイム計算処理
                Call CalcBeppyo()

                ' Clearing Modified here keeps the next Validated from recalculating unless the
                ' user edits the box again.
                txtMinashiKojoForeignHojinZeigaku.Modified = False

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 「納付税額の計算及び徴収猶予の状況　所得税額及び復興特別所得税額の控除不足額　米国及び豁免国の所得税の額の控除証拠に掲げる金額の合計額」の上書きモードイベント（置換律した場合）
    ''' </summary>
    ''' <remarks></remarks>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Private Sub txtMinashiKojoForeignHojinZeigaku_OverWriteCheckedChanged() Handles txtMinashiKojoForeignHojinZeigaku.OverWriteCheckedChanged
        Try

            ' Overwrite changes made while the screen is being filled are ignored, as in the other
            ' amount box.
            If IsSettingData Then
                '画面表示を更新中
                Return
            End If

            ' Recalculation runs only when overwrite mode turns off.
            If txtMinashiKojoForeignHojinZeigaku.IsOverWrite = False Then
                'リアルタイム計算処理
                Call CalcBeppyo()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 種類（科目情報ガイド画面）で追加した値をコンボボックスに蓄積する処理
    ''' </summary>
    ''' <param name="AddText">追加値</param>
    ''' <param name="SelectData">選択データ</param>
    ''' <remarks></remarks>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Private Sub guiShotokuShurui_AddGuide(ByVal AddText As String, ByVal SelectData As JalnorexGuide.GuideRowData) Handles guiShotokuShurui.AddGuide
        ' The observer receives the shared guide data, the kind 所得の種類項目, and the text of row 2 in
        ' the column one to the right of the active block's start. The guide handlers have no Try
        ' block, so an exception from the observer or the cell lookup reaches the code that raised
        ' the event.
        m_guiShotokuShuruiObserver.AddDataKomokuGuide(ShinkokushoInputData.CmmKomokuGuideData, _
                                                      HtsGuideObserver.KomokuGuideShurui.所得の種類項目, _
                                                      shtMeisai(GetMeisaiStartIndex(shtMeisai.ActivePosition.Column) + 1, 2).Text)

    End Sub

    ''' <summary>
    ''' 税目（科目情報ガイド画面）で追加した値をコンボボックスに蓄積する処理
    ''' </summary>
    ''' <param name="AddText">追加値</param>
    ''' <param name="SelectData">選択データ</param>
    ''' <remarks></remarks>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Private Sub guiZeishumoku_AddGuide(ByVal AddText As String, ByVal SelectData As JalnorexGuide.GuideRowData) Handles guiZeishumoku.AddGuide
        ' The same call for the 税目項目 kind reads row 3 of that column instead.
        m_guiZeishumokuObserver.AddDataKomokuGuide(ShinkokushoInputData.CmmKomokuGuideData, _
                                                   HtsGuideObserver.KomokuGuideShurui.税目項目, _
                                                   shtMeisai(GetMeisaiStartIndex(shtMeisai.ActivePosition.Column) + 1, 3).Text)
    End Sub

    ''' <summary>
    ''' 通貨単位（科目情報ガイド画面）で追加した値をコンボボックスに蓄積する処理
    ''' </summary>
    ''' <param name="AddText">追加値</param>
    ''' <param name="SelectData">選択データ</param>
    ''' <remarks></remarks>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Private Sub guiTsukaTani_AddGuide(ByVal AddText As String, ByVal SelectData As JalnorexGuide.GuideRowData) Handles guiTsukaTani.AddGuide
        ' For 通貨単位項目 the text comes from row 9 of the same column, the row whose remainder-1 cell
        ' Tab leaves through key action 7.
        m_guiTsukaTaniObserver.AddDataKomokuGuide(ShinkokushoInputData.CmmKomokuGuideData, _
                                                  HtsGuideObserver.KomokuGuideShurui.通貨単位項目, _
                                                  shtMeisai(GetMeisaiStartIndex(shtMeisai.ActivePosition.Column) + 1, 9).Text)
    End Sub

End Class
