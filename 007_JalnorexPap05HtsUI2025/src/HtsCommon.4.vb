' Helpers for HtsCommon that manage input groups in two kinds of grid: blocks of span rows or span
' columns on a JalnorexSheetEx, and records on a JalnorexMultiRowSheetEx. The blank checks
' (IsBlankRow, IsBlankColumn and the multi-row GetBlankMRow and IsBlankMRow) decide which group
' may be reused, or may be pushed off or dropped. The Add, Insert, Delete and Copy functions build
' on those checks and return the row the caller should work with next. Several of them return -1
' when the user cancels or no room is found. Fixed variants keep the sheet's size and shift
' content inside it, while flexible variants may change MaxRows by span and copy the first group's
' format and row heights onto new rows. SheetEditStrat turns drawing off and SheetEditEnd turns it
' back on, so each call to the first must be followed by the second.
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Common2.UI
Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors
Imports GrapeCity.Win.MultiRow
Imports Jalnorex.Pap05.Common.UI
Imports Gsk.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.Input

Partial Public Class HtsCommon

    ''' <summary>
    ''' Checks columns 0, span, 2*span and so on, and returns the first one that starts a blank
    ''' group of span columns, or -1. For example, with span 3 it tests the groups 0–2, 3–5 and so
    ''' on.
    ''' </summary>
    Private Shared Function BlankColumn(shtEx As Framework.UI.JalnorexSheetEx, span As Integer) As Integer
        For _col = 0 To shtEx.MaxColumns - 1 Step span
            If IsBlankColumn(shtEx, _col, span) Then
                Return _col
            End If
        Next
        Return -1
    End Function

    Private Shared Function IsBlankColumn(shtEx As Framework.UI.JalnorexSheetEx, col As Integer, span As Integer) As Boolean
        For _row = 0 To shtEx.MaxRows - 1
            For _col = 0 To span - 1
                ' Label and radio-group cells are skipped, so their contents never count as input
                ' in a column.
                If TypeOf shtEx(col + _col, _row).Editor Is LabelEditor = False AndAlso
                   TypeOf shtEx(col + _col, _row).Editor Is RadioGroupEditor = False Then
                    ' A number cell counts as input only when it is non-zero, so an explicit 0 is
                    ' treated as blank. Other cells need both a value and non-empty text.
                    If TypeOf shtEx(col + _col, _row).Editor Is NumberEditor = False Then
                        If shtEx(col + _col, _row).Value IsNot Nothing AndAlso
                           shtEx(col + _col, _row).Text <> "" Then
                            Return False
                        End If
                    Else
                        If shtEx(col + _col, _row).Value IsNot Nothing AndAlso
                           CType(shtEx(col + _col, _row).Value, Decimal) <> 0 Then
                            Return False
                        End If
                    End If
                End If
            Next
        Next
        Return True
    End Function

    Private Shared Function IsBlankColumn(shtEx As Framework.UI.JalnorexSheetEx,
                                          col As Integer, span As Integer, colEra As Integer, colYear As Integer, colMonth As Integer, colDay As Integer, checkRow As Integer()) As Boolean
        For _row = 0 To shtEx.MaxRows - 1
            ' Rows listed in checkRow are judged only by the era/year/month/day date those four
            ' column offsets produce, and any result other than DBNull.Value counts as input. When
            ' checkRow is Nothing, every row takes this date check, and the per-cell check below
            ' never runs.
            If checkRow Is Nothing OrElse Array.IndexOf(checkRow, _row) > -1 Then
                If GetNDateValue(shtEx, _row, col + colEra, col + colYear, col + colMonth, col + colDay) Is System.DBNull.Value = False Then
                    Return False
                End If
            Else
                For _col = 0 To span - 1
                    If TypeOf shtEx(col + _col, _row).Editor Is LabelEditor = False AndAlso
                  TypeOf shtEx(col + _col, _row).Editor Is RadioGroupEditor = False Then
                        If TypeOf shtEx(col + _col, _row).Editor Is NumberEditor = False Then
                            If shtEx(col + _col, _row).Value IsNot Nothing AndAlso
                           shtEx(col + _col, _row).Text <> "" Then
                                Return False
                            End If
                        Else
                            If shtEx(col + _col, _row).Value IsNot Nothing AndAlso
                           CType(shtEx(col + _col, _row).Value, Decimal) <> 0 Then
                                Return False
                            End If
                        End If
                    End If
                Next
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Sets every cell in the span columns to Nothing on all rows, including label and radio cells
    ''' that IsBlankColumn ignores.
    ''' </summary>
    Private Shared Sub ClearColumn(shtEx As Framework.UI.JalnorexSheetEx, col As Integer, span As Integer)
        For _row = 0 To shtEx.MaxRows - 1
            For _col = 0 To span - 1
                shtEx(col + _col, _row).Value = Nothing
            Next
        Next
    End Sub


    ''' <summary>
    ''' Moves focus to the page's affirm button so no edit cursor remains in the sheet, then stops
    ''' redrawing. SheetEditEnd must follow to give focus back and redraw.
    ''' </summary>
    Private Shared Sub SheetEditStrat(ByVal page As frmHtsTreePageBase, ByVal shtEx As Framework.UI.JalnorexSheetEx)
        'Enterを通常入力モード
        shtEx.KeyAction(KeyAction.EditMoveFocus)
        'フォーカス処理　カーソル消し
        page.AffermButton.Focus()
        shtEx.Redraw = False
    End Sub

    Private Shared Sub SheetEditEnd(ByVal shtEx As Framework.UI.JalnorexSheetEx)
        shtEx.Select()
        shtEx.Redraw = True
    End Sub

    Friend Shared Function AddFixedRow(shtEx As Framework.UI.JalnorexSheetEx, span As Integer, Optional lastrow As Integer = -1) As Integer
        ' With the default, lastrow is the first row of the final group. For example, MaxRows 10
        ' and span 2 give lastrow 8.
        If lastrow = -1 Then lastrow = shtEx.MaxRows - span
        ' 項目の追加
        shtEx.KeyAction(KeyAction.EditMoveFocus)
        shtEx.Redraw = False

        Dim row As Integer = -1
        ' 空白行を取得する
        For _row As Integer = 0 To lastrow Step span
            If IsBlankRow(shtEx, _row, span) Then
                row = _row
                Exit For
            End If
        Next

        shtEx.Redraw = True
        shtEx.KeyAction(KeyAction.EditMoveFocus)
        Return row
    End Function

    Friend Shared Function InsertFixedRow(shtEx As Framework.UI.JalnorexSheetEx, span As Integer, Optional lastrow As Integer = -1) As Integer
        If lastrow = -1 Then lastrow = shtEx.MaxRows - span

        Dim row As Integer = shtEx.ActivePosition.Row
        ' Inserting pushes rows down into the last group, so this refuses when that group holds
        ' input, and returns -1.
        If row = lastrow - 1 OrElse Not IsBlankRow(shtEx, lastrow, span) Then
            Return -1
        End If
        ' 項目の調整

        shtEx.KeyAction(KeyAction.EditMoveFocus)
        shtEx.Redraw = False

        Dim activRow As Integer = shtEx.ActivePosition.Row
        ' Rows activRow to lastrow-1 move down by span; the last group is blank, so nothing is
        ' overwritten. For example, with span 2, lastrow 8 and active row 2, rows 2–7 move to 4–9.
        shtEx.Move(New Range(0, activRow, shtEx.MaxColumns - 1, lastrow - 1), New Position(0, activRow + span), DataTransferMode.Move)

        shtEx.Redraw = True
        shtEx.KeyAction(KeyAction.EditMoveFocus)
        Return activRow
    End Function

    Friend Shared Function DeleteFixedRow(shtEx As Framework.UI.JalnorexSheetEx, span As Integer, Optional lastrow As Integer = -1) As Integer
        ' Cancelling the confirmation returns -1 before anything on the sheet is touched.
        If UIUtil.ShowInfomationMessage("行を削除します。", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, False) = DialogResult.Cancel Then Return -1

        If lastrow = -1 Then lastrow = shtEx.MaxRows - span
        ' 項目の移動
        shtEx.KeyAction(KeyAction.EditMoveFocus)
        shtEx.Redraw = False

        Dim row As Integer = shtEx.ActivePosition.Row

        ' Rows below the deleted group move up onto it. For example, with span 2, lastrow 8 and
        ' row 2, rows 4–9 move to 2–7.
        shtEx.Move(New Range(0, row + span, shtEx.MaxColumns - 1, lastrow + span - 1), New Position(0, row), DataTransferMode.Move)

        shtEx.Redraw = True
        shtEx.KeyAction(KeyAction.EditMoveFocus)

        Return row
    End Function


    Friend Shared Function AddFlexibleRow(page As frmHtsTreePageBase,
                                          shtEx As Framework.UI.JalnorexSheetEx, span As Integer) As Integer
        SheetEditStrat(page, shtEx)
        ' 行の追加
        ' 項目の追加
        Dim blankRow As Integer = GetBlankRow(shtEx, span)
        Dim row As Integer
        ' A blank group that already exists is reused before the sheet is made bigger.
        If -1 < blankRow Then
            row = blankRow
        Else
            ' For example, with span 2 and MaxRows 10, MaxRows becomes 12 and the new group is
            ' rows 10–11. Those rows take the format and heights of rows 0–1. InitCell then sets
            ' up the sheet's controller again for the added cells.
            shtEx.MaxRows += span
            Dim copyRange As New Range(0, 0, shtEx.MaxColumns - 1, span - 1)
            row = shtEx.MaxRows - span
            shtEx.Copy(copyRange, New Position(0, row), DataTransferMode.Format)
            For _row = 0 To span - 1
                shtEx.Rows(row + _row).Height = shtEx.Rows(_row).Height
            Next
            shtEx.Controller.InitCell()
        End If

        SheetEditEnd(shtEx)

        Return row
    End Function

    Friend Shared Function InsertFlexibleRow(page As frmHtsTreePageBase,
                                             shtEx As Framework.UI.JalnorexSheetEx, span As Integer) As Integer
        ' カーソル行に入力行を挿入する
        Dim insertRow As Integer = shtEx.ActivePosition.Row
        ' Rounds the active row down to the first row of its group. For example, with span 3 and
        ' active row 7, actRow is 7 - 1 = 6.
        Dim actRow As Integer = insertRow - (shtEx.ActivePosition.Row Mod span)
        Dim maxrow As Integer = shtEx.MaxRows - span
        SheetEditStrat(page, shtEx)
        ' 行の調整
        Try
            ' The sheet grows by one group when the last group holds input or when the cursor is
            ' on the last group, so the shift below never pushes input off the end.
            If IsBlankRow(shtEx, shtEx.MaxRows - span, span) = False OrElse actRow = maxrow Then
                ' 無限行の設定
                shtEx.MaxRows += span
                maxrow += span
                ' 初期行の書式コピー
                Dim copyRange As New Range(0, 0, shtEx.MaxColumns - 1, span - 1)
                shtEx.Copy(copyRange, New Position(0, shtEx.MaxRows - span), DataTransferMode.Format)
                For i = 0 To span - 1
                    shtEx.Rows(shtEx.MaxRows - (span - i)).Height = shtEx.Rows(i).Height
                Next
                ' 制御項目に再設定
                shtEx.Controller.InitCell()
            End If

            ' コピー処理
            Dim fromRange = New Range(0, actRow, shtEx.MaxColumns - 1, shtEx.MaxRows - (span + 1))
            ' Rows from actRow to the second-to-last group move down by span. For example, with
            ' span 2, MaxRows 10 and actRow 4, rows 4–7 go to 6–9.
            shtEx.Copy(fromRange, New Position(0, actRow + span), DataTransferMode.Move)
        Catch ex As Exception
            Throw ex
        Finally
            ' Drawing and focus are restored even when the move throws.
            SheetEditEnd(shtEx)
        End Try
        ' Runs only when no exception was thrown. It empties the group at actRow so it becomes the
        ' new input group.
        ClearRow(shtEx, actRow, span)

        Return actRow
    End Function

    Friend Shared Function DeleteFlexibleRow(page As frmHtsTreePageBase,
                                             shtEx As Framework.UI.JalnorexSheetEx, span As Integer,
                                             defultrows As Integer) As Integer
        If UIUtil.ShowInfomationMessage("行を削除します。", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, False) = DialogResult.Cancel Then Return -1

        SheetEditStrat(page, shtEx)
        Dim insertRow As Integer = shtEx.ActivePosition.Row
        Dim actRow As Integer = insertRow - (shtEx.ActivePosition.Row Mod span)
        ' At the minimum size, defultrows, the sheet keeps its size. The groups below are shifted
        ' up and the last group is cleared.
        If shtEx.MaxRows = defultrows Then
            ' 行の調整
            If actRow < shtEx.MaxRows - span Then
                Dim fromRange = New Range(0, actRow + span, shtEx.MaxColumns - 1, shtEx.MaxRows - 1)
                shtEx.Copy(fromRange, New Position(0, actRow), DataTransferMode.Move)
            End If
            ClearRow(shtEx, shtEx.MaxRows - span, span)
        Else
            ' 行の調整
            If actRow < shtEx.MaxRows - span Then
                Dim fromRange = New Range(0, actRow + span, shtEx.MaxColumns - 1, shtEx.MaxRows - 1)
                shtEx.Copy(fromRange, New Position(0, actRow), DataTransferMode.Move)
            End If
            ' 無限行の設定
            shtEx.MaxRows -= span
            ' 制御項目に再設定
            shtEx.Controller.InitCell()
            ' When the removed group was the last one, the returned row moves back by one. For
            ' example, with span 2, MaxRows 12, defultrows 10 and active row 11, actRow is 10.
            ' MaxRows then drops to 10, and since 9 < 10, the function returns 9.
            If shtEx.MaxRows - 1 < actRow Then
                actRow -= 1
            End If
        End If


        SheetEditEnd(shtEx)
        Return actRow

    End Function

    ''' <summary>
    ''' 行コピー
    ''' </summary>
    ''' <param name="page"></param>
    ''' <param name="shtEx"></param>
    ''' <param name="span"></param>
    ''' <returns></returns>
    Friend Shared Function CopyFlexibleRow(page As frmHtsTreePageBase,
                                           shtEx As Framework.UI.JalnorexSheetEx, span As Integer) As Integer
        Dim row As Integer
        row = shtEx.ActivePosition.Row
        ' The first row has no group above it to copy from.
        If row = 0 Then
            Return -1
        End If
        ' This is the first row of the last group before any growth. Copying onto that group means
        ' a new blank group is added below.
        Dim defultrows = shtEx.MaxRows - span
        SheetEditStrat(page, shtEx)

        ' 項目のコピー
        Dim col As Integer = shtEx.MaxColumns - 1
        ' The group above the cursor is copied down onto the cursor's group. This assumes row is
        ' the first row of a group, and the column range ends at MaxColumns-1.
        shtEx.Copy(New Range(0, row - span, col, row - 1), New Position(0, row), DataTransferMode.All)

        ' The copy filled the last group, so the sheet grows by span. The new group takes the
        ' format and heights of the first group.
        If row = defultrows Then
            ' 無限行の設定
            shtEx.MaxRows += span
            ' 制御項目に再設定
            shtEx.Controller.InitCell()
            Dim copyRange = New Range(0, 0, shtEx.MaxColumns - 1, span - 1)
            Dim pos = New Position(0, shtEx.MaxRows - span)
            shtEx.Copy(copyRange, pos, DataTransferMode.Format)
            For i = 0 To span - 1
                shtEx.Rows(pos.Row + i).Height = shtEx.Rows(i).Height
            Next
        End If
        SheetEditEnd(shtEx)
        ' Returns the row after the copied group, not the copied row itself.
        Return row + span
    End Function


    ''' <summary>
    ''' Rows row to row+span-1 are checked. Cells that are labels, cannot be activated or are locked are
    ''' skipped. For other non-number cells, any non-Nothing Value counts as input, even empty text,
    ''' unlike IsBlankColumn.
    ''' </summary>
    Private Shared Function IsBlankRow(shtEx As Framework.UI.JalnorexSheetEx, row As Integer, span As Integer) As Boolean
        ' 項目の設定
        For _row = row To row + span - 1
            For _col = 0 To shtEx.MaxColumns - 1
                If TypeOf shtEx(_col, _row).Editor Is LabelEditor = False AndAlso
                   shtEx(_col, _row).CanActivate AndAlso
                   shtEx(_col, _row).Lock = False Then
                    ' A number cell counts as input only when non-zero, so a 0 in an otherwise
                    ' empty group still counts as blank.
                    If TypeOf shtEx(_col, _row).Editor Is NumberEditor = False Then
                        If shtEx(_col, _row).Value IsNot Nothing Then
                            Return False
                        End If
                    Else
                        If shtEx(_col, _row).Value IsNot Nothing AndAlso
                           CType(shtEx(_col, _row).Value, Decimal) <> 0 Then
                            Return False
                        End If
                    End If
                End If

            Next
        Next

        Return True
    End Function

    ''' <summary>
    ''' Unlike AddFixedRow, this searches every group down to MaxRows, with no lastrow limit.
    ''' </summary>
    Private Shared Function GetBlankRow(shtEx As Framework.UI.JalnorexSheetEx, span As Integer) As Integer
        ' 項目の検索
        For _row = 0 To shtEx.MaxRows - 1 Step span
            If IsBlankRow(shtEx, _row, span) Then
                Return _row
            End If
        Next

        Return -1
    End Function

    ''' <summary>
    ''' Clears every column in the group, including label and locked cells that IsBlankRow skips.
    ''' </summary>
    Private Shared Sub ClearRow(shtEx As Framework.UI.JalnorexSheetEx, row As Integer, span As Integer)
        ' 項目の項目の削除
        For _col = 0 To shtEx.MaxColumns - 1
            For _row = 0 To span - 1
                shtEx(_col, row + _row).Value = Nothing
            Next
        Next
    End Sub

    ''' <summary>
    ''' Returns the blank record GetBlankMRow reports, or -1 if it reports none. The record count is
    ''' never changed.
    ''' </summary>
    Friend Shared Function AddFixedMRow(dgdEx As Framework.UI.JalnorexMultiRowSheetEx) As Integer
        Dim row As Integer
        Dim addrow As Integer = GetBlankMRow(dgdEx)
        If addrow = -1 Then
            row = -1
        Else
            row = addrow
        End If
        Return row
    End Function

    Friend Shared Function InsertFixedRow(dgdEx As Framework.UI.JalnorexMultiRowSheetEx) As Integer
        dgdEx.Redraw = False
        dgdEx.KeyAction(MKeyAction.EditMoveFocus)
        ' 現在の行数を取得する
        Dim activePos As MPosition = dgdEx.ActivePosition
        Dim row As Integer = activePos.MRow

        Dim maxrow As Integer = dgdEx.MaxMRows - 1
        Dim maxcol As Integer = dgdEx.MaxColumns - 1
        Dim maxExrow As Integer = dgdEx.GetMRow(0).MaxRows - 1

        ' Refuses with -1 when the cursor is on the last record or the last record holds input,
        ' because the shift would push that record off. Drawing and key mode are restored before
        ' returning.
        If row = maxrow OrElse IsBlankMRow(dgdEx, maxrow) = False Then
            dgdEx.KeyAction(MKeyAction.EditMoveFocus)
            dgdEx.Redraw = True
            Return -1
        End If

        Dim fromRange = New MRange(row, 0, 0, maxrow - 1, maxcol, maxExrow)
        ' Records from row to maxrow-1 move down by one, across every column and every inner row
        ' of each record. For example, with MaxMRows 5 and row 1, records 1–3 go to 2–4, and
        ' record 1 is then cleared.
        dgdEx.Copy(fromRange, New MPosition(row + 1, 0, 0))

        Dim addRange = New MRange(row, 0, 0, row, maxcol, maxExrow)
        dgdEx.Clear(addRange)

        dgdEx.KeyAction(MKeyAction.EditMoveFocus)
        dgdEx.Redraw = True

        Return row
    End Function

    Friend Shared Function DeleteFixedRow(dgdEx As Framework.UI.JalnorexMultiRowSheetEx) As Integer
        If UIUtil.ShowInfomationMessage("行を削除します。", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, False) = DialogResult.Cancel Then Return -1

        dgdEx.Redraw = False
        dgdEx.KeyAction(MKeyAction.EditMoveFocus)
        ' 現在の行数を取得する
        Dim activePos As MPosition = dgdEx.ActivePosition
        Dim row As Integer = activePos.MRow

        Dim maxrow As Integer = dgdEx.MaxMRows - 1
        Dim maxcol As Integer = dgdEx.MaxColumns - 1
        Dim maxExrow As Integer = dgdEx.GetMRow(0).MaxRows - 1

        ' Records below the active one move up by one. The last record is then cleared, so the
        ' record count stays the same.
        If row < maxrow Then
            Dim fromRange = New MRange(row + 1, 0, 0, maxrow, maxcol, maxExrow)
            dgdEx.Copy(fromRange, New MPosition(row, 0, 0))
        End If

        Dim addRange = New MRange(maxrow, 0, 0, maxrow, maxcol, maxExrow)
        dgdEx.Clear(addRange)

        dgdEx.KeyAction(MKeyAction.EditMoveFocus)
        dgdEx.Redraw = True

        Return row
    End Function

    Friend Shared Function AddFlexibleMRow(dgdEx As Framework.UI.JalnorexMultiRowSheetEx) As Integer
        Dim row As Integer
        dgdEx.KeyAction(MKeyAction.EditMoveFocus)
        ' A blank record is reused when one exists. Otherwise one record is appended, and InitCell
        ' sets up the controller for it.
        Dim addrow As Integer = GetBlankMRow(dgdEx)
        If addrow = -1 Then
            dgdEx.MaxMRows += 1
            dgdEx.Controller.InitCell()
            row = dgdEx.MaxMRows - 1
        Else
            row = addrow
        End If
        dgdEx.KeyAction(MKeyAction.EditMoveFocus)
        Return row
    End Function


End Class
