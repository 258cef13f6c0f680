' Reacts to cell notifications on the shtGenkaShokyaku sheet. Drop-down and close-up events toggle
' isComboBoxOpenKbn, and entering rows 1 to 3 writes back the active value and recalculates. Edits
' in rows 7 and 8 are sent to the shared year, month and day handlers. Toggling the row 44 check
' box switches the states, formats and borders of dependent cells in rows 42 to 64 and
' recalculates, and any exception is shown as an error message rather than propagated.
Option Strict On

Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Data.Tables
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmHtsB16x01
    Inherits frmHtsTreePageBase

#Region "プロパティ"

#End Region

#Region "コントロールのイベント"

    ''' <summary>
    ''' セル　通知イベント
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの引数</param>
    Private Sub shtGenkaShokyaku_CellNotify(sender As Object, e As CellNotifyEventArgs) Handles shtGenkaShokyaku.CellNotify
        Try
            If e.Name = CellNotifyEvents.EditControlDropDown Then
                ' DropDown
                isComboBoxOpenKbn = True

            ElseIf e.Name = CellNotifyEvents.EditControlCloseUp Then
                ' CloseUp
                isComboBoxOpenKbn = False

            ElseIf e.Name = CellNotifyEvents.ActiveCellChanged Then
                ' ActiveCellChanged
                If shtGenkaShokyaku.ActivePosition.Row = 1 OrElse _
                   shtGenkaShokyaku.ActivePosition.Row = 2 OrElse _
                   shtGenkaShokyaku.ActivePosition.Row = 3 Then

                    ' The active cell's current value is written into the cell at the same
                    ' position before CalcBeppyoHtsB16x01(True) runs; this happens on every entry
                    ' into rows 1 to 3, not only after an edit.
                    shtGenkaShokyaku(shtGenkaShokyaku.ActivePosition.Column, shtGenkaShokyaku.ActivePosition.Row).Value = shtGenkaShokyaku.ActiveCell.Value
                    CalcBeppyoHtsB16x01(True)
                Else
                    ' Only rows 7 and 8 are handled here: the active cell's text is copied into
                    ' the cell at the event position, which may differ from the active position.
                    If e.Position.Row = 7 OrElse e.Position.Row = 8 Then
                        shtGenkaShokyaku(e.Position.Column, e.Position.Row).Text = shtGenkaShokyaku.ActiveCell.Text
                    End If
                End If

            ElseIf e.Name = CellNotifyEvents.AfterCellEdit Then
                ' AfterCellEdit
                If e.Position.Row = 7 OrElse e.Position.Row = 8 Then
                    ' The remainder locates the edited cell inside its block of MeisaiColumnCount
                    ' columns, with the block start at remainder 0, year at 1, month at 3 and day
                    ' at 5. Each case subtracts offsets to reach those cells: for example, a day
                    ' cell passes column-5 as the start, column-4 as the year and column-2 as the
                    ' month. Other remainders are ignored.
                    Select Case e.Position.Column Mod MeisaiColumnCount
                        Case 1
                            ' 年月日の年のセル
                            SheetYearTextChanged(shtGenkaShokyaku, e.Position.Column - 1)

                        Case 3
                            ' 年月日の月のセル
                            SheetMonthTextChanged(shtGenkaShokyaku, e.Position.Column - 3, e.Position.Column - 2)

                        Case 5
                            ' 年月日の日のセル
                            SheetDayTextChanged(shtGenkaShokyaku, e.Position.Column - 5, e.Position.Column - 4, e.Position.Column - 2)
                    End Select
                End If

            ElseIf e.Name = CellNotifyEvents.ValueChanged Then
                If e.Position.Row = 44 Then

                    ' When checked, every dependent cell becomes GrayOut; in row 43 only offsets
                    ' 0, 1, 2, 4 and 6 from the check box column change.
                    If CBool(shtGenkaShokyaku.ActiveCell.Value) Then
                        ' チェックボックス有り
                        ' 修正セル
                        SetCellState(e.Position.Column, 42, CellState.GrayOut)
                        SetCellState(e.Position.Column + 1, 42, CellState.GrayOut)
                        ' 連動
                        SetCellState(e.Position.Column, 43, CellState.GrayOut)
                        SetCellState(e.Position.Column + 1, 43, CellState.GrayOut)
                        SetCellState(e.Position.Column + 2, 43, CellState.GrayOut)
                        SetCellState(e.Position.Column + 4, 43, CellState.GrayOut)
                        SetCellState(e.Position.Column + 6, 43, CellState.GrayOut)
                        SetCellState(e.Position.Column, 46, CellState.GrayOut)
                        SetCellState(e.Position.Column, 47, CellState.GrayOut)
                        ' Row 47 is zeroed before SetKingakuFormat is called with True, so the
                        ' grayed amount cell holds no stale figure.
                        shtGenkaShokyaku(e.Position.Column, 47).Value = 0
                        SetKingakuFormat(shtGenkaShokyaku, New Position(e.Position.Column, 47), True)
                        ' 初期値
                        SetCellState(e.Position.Column, 59, CellState.GrayOut)
                        SetCellState(e.Position.Column, 60, CellState.GrayOut)
                        SetCellState(e.Position.Column, 61, CellState.GrayOut)
                        SetCellState(e.Position.Column, 62, CellState.GrayOut)
                        SetCellState(e.Position.Column, 63, CellState.GrayOut)
                        SetCellState(e.Position.Column, 64, CellState.GrayOut)
                        ' The bottom border of row 43 across seven columns becomes a double line,
                        ' and the unchecked branch restores a dotted light gray line over the same
                        ' range.
                        shtGenkaShokyaku.SetBorder(New Range(e.Position.Column, 43, e.Position.Column + 6, 43, RangeStyle.Sheet), New BorderLine(Drawing.Color.Empty, BorderLineStyle.Double), Borders.Bottom)


                    Else
                        ' 修正セル
                        SetCellState(e.Position.Column, 42, CellState.Syudo)
                        ' Unlike the checked branch, the second row 42 cell gets no state change,
                        ' only the sheet's DisabledBackColor.
                        shtGenkaShokyaku.Controller.SetCellBackColor(New Position(e.Position.Column + 1, 42), shtGenkaShokyaku.DisabledBackColor)
                        ' 連動
                        SetCellState(e.Position.Column, 43, CellState.Syudo)
                        SetCellState(e.Position.Column + 1, 43, CellState.Syudo)
                        SetCellState(e.Position.Column + 2, 43, CellState.Syudo)
                        SetCellState(e.Position.Column + 4, 43, CellState.Syudo)
                        SetCellState(e.Position.Column + 6, 43, CellState.Syudo)
                        SetCellState(e.Position.Column, 46, CellState.Syudo)
                        SetCellState(e.Position.Column, 47, CellState.Syudo)
                        SetKingakuFormat(shtGenkaShokyaku, New Position(e.Position.Column, 47), False)
                        ' 初期値
                        SetCellState(e.Position.Column, 59, CellState.RendoOnly)
                        SetCellState(e.Position.Column, 60, CellState.Syudo)
                        SetCellState(e.Position.Column, 61, CellState.RendoOnly)
                        SetCellState(e.Position.Column, 62, CellState.RendoOnly)
                        SetCellState(e.Position.Column, 63, CellState.RendoUwagaki)
                        SetCellState(e.Position.Column, 64, CellState.Syudo)
                        shtGenkaShokyaku.SetBorder(New Range(e.Position.Column, 43, e.Position.Column + 6, 43, RangeStyle.Sheet), New BorderLine(Drawing.Color.LightGray, BorderLineStyle.Dotted), Borders.Bottom)

                    End If
                    CalcBeppyoHtsB16x01(True)

                End If
            End If
        Catch ex As Exception
            Dim msg As String = ex.Message
            ' The exception is not rethrown, so a failure here leaves the sheet in whatever state
            ' the earlier steps reached.
            UIUtil.ShowErrorMessage(GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

End Class
