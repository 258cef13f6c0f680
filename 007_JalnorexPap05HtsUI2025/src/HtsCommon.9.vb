' Helper routines shared by the screens: they set the colour, lock and activation state of sheet
' cells, test whether a form control accepts input, and drive Enter/Tab navigation in single- and
' multi-row sheets. They also add, insert, delete, copy and page-scroll columns in blocks of span
' columns. The column routines take the block that holds the active cell, so the active column
' rounded down to a multiple of span. AddColumn, the InsertColumn overloads and DeleteColumn place
' their edits between SheetEditStrat and SheetEditEnd. Most of them end with Controller.InitCell
' once the column count has changed.
Option Explicit On
Option Strict Off

Imports Jalnorex.Pap05.Hts.UI2025
Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports system.Windows.Forms
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ErrorHandling
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors
Imports GrapeCity.Win.Input
Imports Infragistics.Win.Misc

Namespace Global.Jalnorex.Pap05.Hts.UI2025
''' <summary>
''' 人事ライブラリー画面共通クラス
''' </summary>
''' <remarks></remarks>
Partial Public Class HtsCommon
#Region "Input/Enable"
    ''' <summary>
    ''' 画面Input/Enable
    ''' </summary>
    ''' <param name="shtEx"></param>
    ''' <param name="pos">位置</param>
    ''' <param name="isEnable"></param>
    ''' <param name="txtstate"></param>
    ''' <remarks></remarks>
    Friend Shared Sub SetEnable(ByVal shtEx As JalnorexSheetEx, ByVal pos As Position,
                                ByVal isEnable As Boolean, Optional ByVal txtstate As TextState = TextState.Normal)
        ' The state chosen here sets back and fore colours, Lock and CanActivate together. Every
        ' enabled branch that changes Lock switches Protect off first and back on afterwards, so
        ' the sheet ends up protected whatever its state was on entry.
        If isEnable Then
            ''有効
            Select Case txtstate
                ' Disable colours the cell and stops it from being activated, but it leaves Lock
                ' unchanged.
                Case TextState.Disable
                    ''使用不能
                    shtEx.Controller.SetCellBackColor(pos, Color.FromArgb(220, 210, 255))
                    shtEx.Controller.SetCellForeColor(pos, SystemColors.WindowText)
                    shtEx(pos.Column, pos.Row).CanActivate = False
                ' OverWriteBox locks the cell yet still lets it be activated, so it can take focus
                ' without being edited.
                Case TextState.OverWriteBox
                    ''上書き
                    shtEx.Controller.SetCellBackColor(pos, shtEx.OverWriteBackColor)
                    shtEx.Controller.SetCellForeColor(pos, shtEx.UseOverWriteForeColor)
                    shtEx.Protect = False
                    shtEx(pos.Column, pos.Row).Lock = True
                    shtEx.Protect = True
                    shtEx(pos.Column, pos.Row).CanActivate = True
                ' MustInput uses the same colouring as OverWriteBox but leaves the cell unlocked.
                Case TextState.MustInput
                    ''常時入力
                    shtEx.Controller.SetCellBackColor(pos, shtEx.UseOverWriteBackColor)
                    shtEx.Controller.SetCellForeColor(pos, shtEx.UseOverWriteForeColor)
                    shtEx.Protect = False
                    shtEx(pos.Column, pos.Row).Lock = False
                    shtEx.Protect = True
                    shtEx(pos.Column, pos.Row).CanActivate = True
                Case TextState.Normal
                    ''通常
                    If TypeOf shtEx(pos.Column, pos.Row).Editor Is NumberEditor Then
                        ' A number cell whose Format.Digit and DisplayFormat.Digit match both of
                        ' these exact patterns gets a distinct fixed back colour. Any other cell
                        ' in Normal state gets the plain window colours, and both kinds are
                        ' unlocked and activatable.
                        If CType(shtEx(pos.Column, pos.Row).Editor, NumberEditor).Format.Digit = "######" AndAlso CType(shtEx(pos.Column, pos.Row).Editor, NumberEditor).DisplayFormat.Digit = "##" Then
                            shtEx.Controller.SetCellBackColor(pos, Color.FromArgb(255, 255, 192))
                            shtEx.Controller.SetCellForeColor(pos, SystemColors.WindowText)
                            shtEx.Protect = False
                            shtEx(pos.Column, pos.Row).Lock = False
                            shtEx.Protect = True
                            shtEx(pos.Column, pos.Row).CanActivate = True
                        Else
                            shtEx.Controller.SetCellBackColor(pos, SystemColors.Window)
                            shtEx.Controller.SetCellForeColor(pos, SystemColors.WindowText)
                            shtEx.Protect = False
                            shtEx(pos.Column, pos.Row).Lock = False
                            shtEx.Protect = True
                            shtEx(pos.Column, pos.Row).CanActivate = True
                        End If
                    Else
                        shtEx.Controller.SetCellBackColor(pos, SystemColors.Window)
                        shtEx.Controller.SetCellForeColor(pos, SystemColors.WindowText)
                        shtEx.Protect = False
                        shtEx(pos.Column, pos.Row).Lock = False
                        shtEx.Protect = True
                        shtEx(pos.Column, pos.Row).CanActivate = True
                    End If
            End Select
        Else
            ''無効
            shtEx(pos.Column, pos.Row).BackColor = shtEx.GrayAreaColor
            ' When isEnable is False, only BackColor and CanActivate are changed; the lock flag
            ' and fore colour stay as they were.
            shtEx(pos.Column, pos.Row).CanActivate = False
        End If
    End Sub
    ''' <summary>
    ''' 探すテキストボックスの選択
    ''' </summary>
    ''' <param name="obj"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Shared Function IsEnable(ByVal obj As Control) As Boolean
        ' Flag is never assigned, so it keeps the Boolean default False. Every path that reaches
        ' the final Return therefore yields False.
        Dim Flag As Boolean
        ' Select Case True runs the first case whose TypeOf test matches. For the six editor types
        ' the result is True only when the control is not ReadOnly and TabStop is True.
        Select Case True
            Case TypeOf obj Is JalnorexResultTextEditor
                Dim txt As JalnorexResultTextEditor = CType(obj, JalnorexResultTextEditor)
                If txt.ReadOnly OrElse txt.TabStop = False Then
                    Return False
                End If
                Return True
            Case TypeOf obj Is JalnorexResultNumericEditor
                Dim txt As JalnorexResultNumericEditor = CType(obj, JalnorexResultNumericEditor)
                If txt.ReadOnly OrElse txt.TabStop = False Then
                    Return False
                End If
                Return True
            Case TypeOf obj Is JalnorexResultMultiLineTextBox
                Dim txt As JalnorexResultMultiLineTextBox = CType(obj, JalnorexResultMultiLineTextBox)
                If txt.ReadOnly OrElse txt.TabStop = False Then
                    Return False
                End If
                Return True
            Case TypeOf obj Is JalnorexTextEditor
                Dim txt As JalnorexTextEditor = CType(obj, JalnorexTextEditor)
                If txt.ReadOnly OrElse txt.TabStop = False Then
                    Return False
                End If
                Return True
            Case TypeOf obj Is JalnorexNumericEditor
                Dim txt As JalnorexNumericEditor = CType(obj, JalnorexNumericEditor)
                If txt.ReadOnly OrElse txt.TabStop = False Then
                    Return False
                End If
                Return True
            Case TypeOf obj Is JalnorexMultiLineTextBox
                Dim txt As JalnorexMultiLineTextBox = CType(obj, JalnorexMultiLineTextBox)
                If txt.ReadOnly OrElse txt.TabStop = False Then
                    Return False
                End If
                Return True
            ' Labels and lines are never reported as enabled. Instead they are repainted black as
            ' a side effect; a line is repainted only when its Name starts with "lin".
            Case TypeOf obj Is JalnorexLabel
                Dim lbl As JalnorexLabel = CType(obj, JalnorexLabel)
                lbl.ForeColor = Color.Black
            Case TypeOf obj Is JalnorexLine
                Dim lin As JalnorexLine = CType(obj, JalnorexLine)
                If lin.Name.StartsWith("lin") Then
                    lin.LineColor = Color.Black
                End If
        End Select
        ' Reached for labels, lines and any unmatched control type, so each of these returns
        ' False.
        Return Flag
    End Function
#End Region

#Region "入力支援"
    ''' <summary>
    ''' Key handler for a single-sheet grid. Enter and Tab walk the cells with wrap, and they move
    ''' focus to the next or previous control on the page at the sheet's ends. Up/Down in a
    ''' MaskEditor cell move between cells, and Delete is swallowed on read-only number cells.
    ''' </summary>
    Friend Shared Sub SheetKeyDown(ByVal page As TreePageBase2, ByVal shtEx As JalnorexSheetEx, ByVal e As KeyEventArgs)
        If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
            ' With Ctrl held, e.Handled stays False, so the sheet's own handling of the key
            ' applies.
            If e.Control Then
                ''スルー
                Exit Sub
            End If

            ' At the last row and last column, plain Enter/Tab leaves the sheet. SelectNextControl
            ' is called forward, with tab stops only, nested and wrapping. With Shift held at that
            ' cell, the key falls through to PreviousCellWithWrap.
            If shtEx.ActivePosition.Row = shtEx.MaxRows - 1 Then
                If shtEx.ActivePosition.Column = shtEx.MaxColumns - 1 Then
                    If e.Shift = False Then
                        page.SelectNextControl(shtEx, True, True, True, True)
                        e.Handled = True
                        Exit Sub
                    End If
                End If
            End If

            ' At cell (0,0), Shift+Enter/Tab moves to the previous control. On a one-cell sheet,
            ' both this test and the one above match the same cell, so Shift alone decides the
            ' direction.
            If shtEx.ActivePosition.Row = 0 Then
                If shtEx.ActivePosition.Column = 0 Then
                    If e.Shift Then
                        page.SelectNextControl(shtEx, False, True, True, True)
                        e.Handled = True
                        Exit Sub
                    End If
                End If
            End If

            ' Any other cell moves one cell back or forward with wrapping. Setting e.Handled stops
            ' the key from also reaching the sheet.
            If e.Shift Then
                shtEx.KeyAction(KeyAction.PreviousCellWithWrap)
            Else
                shtEx.KeyAction(KeyAction.NextCellWithWrap)
            End If

            e.Handled = True
        ElseIf TypeOf shtEx.ActiveCell.Editor Is MaskEditor AndAlso e.KeyCode = Keys.Up Then
            ' In a MaskEditor cell, Up and Down are turned into cell moves here, so the sheet's
            ' default handling of those keys does not apply.
            shtEx.KeyAction(KeyAction.Up)
            e.Handled = True
        ElseIf TypeOf shtEx.ActiveCell.Editor Is MaskEditor AndAlso e.KeyCode = Keys.Down Then
            shtEx.KeyAction(KeyAction.Down)
            e.Handled = True
        ElseIf e.KeyCode = Keys.Delete Then
            ' Delete is swallowed only for a NumberEditor cell that is ReadOnly; in every other
            ' cell Delete passes through unhandled.
            If TypeOf shtEx.ActiveCell.Editor Is NumberEditor Then
                Dim txtcell As NumberEditor = CType(shtEx.ActiveCell.Editor, NumberEditor)
                If txtcell.ReadOnly Then
                    e.Handled = True
                    Exit Sub
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' マルチシート　入力支援
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Friend Shared Sub MRowSheetKeyDown(ByVal page As TreePageBase2, ByVal dgdEx As JalnorexMultiRowSheetEx, ByVal e As KeyEventArgs)
        ' Same navigation as SheetKeyDown, but the position has three parts: MRow, Column and Row.
        ' Up/Down are not translated here.
        If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
            If e.Control Then
                ''スルー
                Exit Sub
            End If

            ' The sheet's last cell needs the last MRow, last column and last row. The row limit
            ' is read from MRow 0, so each MRow is taken to have the same row count.
            If dgdEx.ActivePosition.MRow = dgdEx.MaxMRows - 1 Then
                If dgdEx.ActivePosition.Column = dgdEx.MaxColumns - 1 Then
                    If dgdEx.ActivePosition.Row = dgdEx.GetMRow(0).MaxRows - 1 Then
                        If e.Shift = False Then
                            page.SelectNextControl(dgdEx, True, True, True, True)
                            e.Handled = True
                            Exit Sub
                        End If
                    End If
                End If
            End If
            ' The first cell is MRow 0, column 0, row 0; only Shift+Enter/Tab leaves the grid
            ' backwards from there.
            If dgdEx.ActivePosition.MRow = 0 Then
                If dgdEx.ActivePosition.Column = 0 Then
                    If dgdEx.ActivePosition.Row = 0 Then
                        If e.Shift Then
                            page.SelectNextControl(dgdEx, False, True, True, True)
                            e.Handled = True
                            Exit Sub
                        End If
                    End If
                End If
            End If

            If e.Shift Then
                dgdEx.KeyAction(MKeyAction.PreviousCellWithWrap)
            Else
                dgdEx.KeyAction(MKeyAction.NextCellWithWrap)
            End If

            e.Handled = True
        ElseIf e.KeyCode = Keys.Delete Then
            If TypeOf dgdEx.ActiveCell.Editor Is NumberEditor Then
                Dim txtcell As NumberEditor = CType(dgdEx.ActiveCell.Editor, NumberEditor)
                If txtcell.ReadOnly Then
                    e.Handled = True
                    Exit Sub
                End If
            End If
        End If
    End Sub
#End Region

#Region "列追加削除"
    ''' <summary>
    ''' 列追加（該当列の後）
    ''' </summary>
    ''' <param name="page"></param>
    ''' <param name="shtEx"></param>
    ''' <param name="span"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Shared Function AddColumn(ByVal page As frmHtsTreePageBase _
                                   , ByVal shtEx As JalnorexSheetEx, ByVal span As Integer) As Integer
        ' The edit session is opened before the Try, so the Finally always calls SheetEditEnd,
        ' including on the early return below.
        SheetEditStrat(page, shtEx)
        Try
            ' BlankColumn returns -1 when no reusable block exists; otherwise that block is handed
            ' back and the sheet is not widened.
            Dim colpos As Integer = BlankColumn(shtEx, span)

            If colpos > -1 Then
                Return colpos
            End If

            ' The new block is appended at the right edge and takes its format from columns 0 to
            ' span-1 across all rows. For example, with MaxColumns 6 and span 2, the count becomes
            ' 8 and colpos is 6. Columns 6-7 then receive the formats and widths of columns 0-1.
            shtEx.MaxColumns += span
            Dim rng As New Range(0, 0, span - 1, shtEx.MaxRows - 1)
            colpos = shtEx.MaxColumns - span
            Dim pos As Position = New Position(colpos, 0)
            shtEx.Copy(rng, pos, DataTransferMode.FormatOnly)

            ' Widths are copied separately because the FormatOnly copy above does not set them
            ' here.
            For i As Integer = 0 To span - 1
                shtEx.Columns(colpos + i).Width = shtEx.Columns(i).Width
            Next

            shtEx.Controller.InitCell()
            Return colpos
        Catch ex As Exception
            Throw ex
        Finally
            SheetEditEnd(shtEx)
        End Try
    End Function
    ''' <summary>
    ''' 列挿入（保守）
    ''' </summary>
    ''' <param name="page"></param>
    ''' <param name="shtEx"></param>
    ''' <param name="span">挿入する行数</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Shared Function InsertColumn(ByVal page As frmHtsTreePageBase _
                                      , ByVal shtEx As JalnorexSheetEx, ByVal span As Integer) As Integer

        Dim currentCol As Integer = shtEx.ActivePosition.Column '選択列
        Dim pos As Position = shtEx.ActivePosition
        ' col is the first column of the active block. For example, with active column 5 and span
        ' 2, col is 4. span must be at least 1, because zero makes Mod throw.
        Dim col As Integer = currentCol - (pos.Column Mod span) '空白行を見つけるために計算する
        Dim colSave As Integer = shtEx.MaxColumns - span         '保存列インデックスを取得

        SheetEditStrat(page, shtEx)
        Try
            ' The sheet is widened by one block if the last block holds data or if the active
            ' block is the last one. Example: MaxColumns 8 and span 2 with active column 7 give
            ' col 6, equal to colSave. The count then becomes 10, and columns 8-9 take the format
            ' of 6-7 and the widths of 0-1.
            If IsBlankColumn(shtEx, shtEx.MaxColumns - span, span) = False OrElse col = colSave Then
                '空白列がない場合
                shtEx.MaxColumns += span
                colSave += span
                Dim rngS As New Range(col, 0, col + (span - 1), shtEx.MaxRows - 1)

                shtEx.Copy(rngS, New Position(shtEx.MaxColumns - span, 0), DataTransferMode.FormatOnly)
                For i As Integer = 0 To span - 1
                    shtEx.Columns(shtEx.MaxColumns - (span - i)).Width = shtEx.Columns(i).Width
                Next

                shtEx.Controller.InitCell()
            End If

            ' Every block from col up to the second-last is shifted right by span, data first and
            ' then formats. The last block, which is blank or newly added, is overwritten. With
            ' MaxColumns 8, span 2 and col 2, columns 2-5 land on 4-7, and the returned col 2
            ' marks the inserted block.
            Dim rngM As New Range(col, 0, shtEx.MaxColumns - (span + 1), shtEx.MaxRows - 1)
            shtEx.Move(rngM, New Position(col + span, 0), DataTransferMode.DataOnly)
            shtEx.Copy(rngM, New Position(col + span, 0), DataTransferMode.FormatOnly)
        Catch ex As Exception
            Throw ex
        Finally
            SheetEditEnd(shtEx)
        End Try
        Return col
    End Function

    ''' <summary>
    ''' 列挿入（保守）
    ''' </summary>
    ''' <param name="page"></param>
    ''' <param name="shtEx"></param>
    ''' <param name="span">挿入する行数</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Shared Function InsertColumn(ByVal page As frmHtsTreePageBase _
                                      , ByVal shtEx As JalnorexSheetEx, ByVal span As Integer _
                                      , ByVal colEra As Integer, ByVal colYear As Integer _
                                      , ByVal colMonth As Integer, ByVal colDay As Integer _
                                      , ByVal checkRow() As Integer) As Integer
        ' Redraw is read before SheetEditStrat so that the Finally can tell whether drawing was
        ' already off when the method was entered.
        Dim enableRedraw As Boolean = shtEx.Redraw
        Dim currentCol As Integer = shtEx.ActivePosition.Column '選択列
        Dim pos As Position = shtEx.ActivePosition
        Dim col As Integer = currentCol - (pos.Column Mod span) '空白行を見つけるために計算する
        Dim colSave As Integer = shtEx.MaxColumns - span         '保存行インデックスを取得

        SheetEditStrat(page, shtEx)
        Try
            ' The blank test for the last block also gets the era, year, month and day columns and
            ' the rows listed in checkRow. Apart from that test, the steps match the InsertColumn
            ' overload above.
            If IsBlankColumn(shtEx, shtEx.MaxColumns - span, span, colEra, colYear, colMonth, colDay, checkRow) = False _
                OrElse col = colSave Then
                '空白がない場合
                shtEx.MaxColumns += span
                colSave += span
                Dim rngS As New Range(col, 0, col + (span - 1), shtEx.MaxRows - 1)

                shtEx.Copy(rngS, New Position(shtEx.MaxColumns - span, 0), DataTransferMode.FormatOnly)
                For i As Integer = 0 To span - 1
                    shtEx.Columns(shtEx.MaxColumns - (span - i)).Width = shtEx.Columns(i).Width
                Next

                shtEx.Controller.InitCell()
            End If

            Dim rngM As New Range(col, 0, shtEx.MaxColumns - (span + 1), shtEx.MaxRows - 1)
            shtEx.Move(rngM, New Position(col + span, 0), DataTransferMode.DataOnly)
            shtEx.Copy(rngM, New Position(col + span, 0), DataTransferMode.FormatOnly)
        Catch ex As Exception
            Throw ex
        Finally
            ' When drawing was off on entry, SheetEditEnd is left out and the sheet only receives
            ' focus. When drawing was on, the session is closed here as usual.
            If enableRedraw = False Then
                shtEx.Select()
            Else
                SheetEditEnd(shtEx)
            End If
        End Try
        Return col
    End Function
    ''' <summary>
    ''' 該当列削除（保守）
    ''' </summary>
    ''' <param name="page"></param>
    ''' <param name="shtEx"></param>
    ''' <param name="span"></param>
    ''' <param name="defultcolumns"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Shared Function DeleteColumn(ByVal page As frmHtsTreePageBase _
                                 , ByVal shtEx As JalnorexSheetEx, ByVal span As Integer, ByVal defultcolumns As Integer) As Integer

        ' The confirmation is shown before any edit starts; Cancel returns -1 and leaves the sheet
        ' untouched.
        Dim res As DialogResult = ShowInfomationMessage("列を削除します。", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, False)
        If res = DialogResult.Cancel Then
            Return -1
        End If

        Dim enableRedraw As Boolean = shtEx.Redraw
        Dim currentCol As Integer = shtEx.ActivePosition.Column '選択列
        Dim pos As Position = shtEx.ActivePosition
        ' col is the first column of the active block, as in InsertColumn, so span must be
        ' positive.
        Dim col As Integer = currentCol - (pos.Column Mod span) '空白行を見つけるために計算する

        SheetEditStrat(page, shtEx)

        Try
            ' At the default column count the sheet is never narrowed. The later blocks are copied
            ' left with data and format, and the last block is cleared. The column count stays the
            ' same, and Exit Try still runs the Finally.
            If shtEx.MaxColumns = defultcolumns Then '初期状態
                If col < shtEx.MaxColumns - span Then
                    Dim rng As Range = New Range(col + span, 0, shtEx.MaxColumns - 1, shtEx.MaxRows - 1)
                    shtEx.Copy(rng, New Position(col, 0), DataTransferMode.All)
                End If
                '最後の1列をクリア(デフォルト列数)　(データが９行で見づらい)
                Call ClearColumn(shtEx, shtEx.MaxColumns - span, span)

                Exit Try
            End If

            ' Example: MaxColumns 8, span 2 and active column 2 copy columns 4-7 onto 2-5, and the
            ' duplicate 6-7 is then dropped by shrinking. With active column 7 instead, col
            ' becomes 4, so the returned block is the one before the deleted one.
            If col < shtEx.MaxColumns - span Then
                Dim rng As Range = New Range(col + span, 0, shtEx.MaxColumns - 1, shtEx.MaxRows - 1)
                shtEx.Copy(rng, New Position(col, 0), DataTransferMode.All)
            Else
                col -= span
            End If

            ' Shrinking by span removes the rightmost block, which after the copy above holds
            ' either a duplicate or the deleted block itself.
            shtEx.MaxColumns -= span

            shtEx.Controller.InitCell()
        Catch ex As Exception
            Throw ex
        Finally
            If enableRedraw = False Then
                shtEx.Select()
            Else
                SheetEditEnd(shtEx)
            End If
        End Try
        Return col
    End Function
    ''' <summary>
    ''' 前列コピー
    ''' </summary>
    ''' <param name="shtEx"></param>
    ''' <param name="span"></param>
    ''' <returns>コピー後の列番号</returns>
    ''' <remarks></remarks>
    Friend Shared Function CopyColumn(ByVal shtEx As JalnorexSheetEx, ByVal span As Integer, Optional ByVal lastcol As Integer = -1) As Integer
        Dim col As Integer = shtEx.ActivePosition.Column
        ' There has to be a full block to the left of the active column; if col is less than span,
        ' -1 is returned and nothing changes.
        If col < span Then Return -1

        If lastcol = -1 Then lastcol = shtEx.MaxColumns - 1

        ' Redraw is switched off for the copy and is set back to True in the Finally, whatever its
        ' value was before.
        shtEx.Redraw = False
        shtEx.KeyAction(KeyAction.ClearSelect)
        Try
            Dim lastrow As Integer = shtEx.MaxRows - 1
            ' Data only is copied from the span columns just left of the active column, over every
            ' row. For example, active column 4 with span 2 copies columns 2-3 onto 4-5. The
            ' returned col is the active column, not rounded down to a block start.
            Dim rng As New Range(col - span, 0, col - 1, lastrow)
            shtEx.Copy(rng, New Position(col, 0), DataTransferMode.DataOnly)
        Catch ex As Exception
            Throw ex
        Finally
            shtEx.KeyAction(KeyAction.ClearSelect)
            ' The selection is cleared both before and after the copy, so no selection is left
            ' behind by the Copy call.
            shtEx.Redraw = True
        End Try

        Return col
    End Function
    ''' <summary>
    ''' The view scrolls by about one visible page of columns, and only TopLeft.Column changes; the
    ''' top row stays put. span only affects the backward overlap, and the lastcol argument is not
    ''' read.
    ''' </summary>
    Friend Shared Sub PageScrollColumn(ByVal shtEx As JalnorexSheetEx, ByVal isForward As Boolean, Optional ByVal span As Integer = 2, Optional ByVal lastcol As Integer = -1)
        If isForward Then
            Dim currentcol As Integer = shtEx.TopLeft.Column
            Dim currentrow As Integer = shtEx.TopLeft.Row
            ' The variable row holds the rightmost visible column, and sp is the visible width
            ' minus one.
            Dim row As Integer = shtEx.BottomRight.Column
            Dim sp As Integer = row - currentcol
            Dim lastcol2 As Integer = shtEx.MaxColumns - 1
            If row >= lastcol2 Then Exit Sub

            ' Moving forward, the rightmost visible column becomes the leftmost. Example: TopLeft
            ' 0, BottomRight 4 and MaxColumns 12 give sp 4 and lastcol2 11; since 4+4 is less than
            ' 11, TopLeft moves to column 4.
            If row + sp < lastcol2 Then
                shtEx.TopLeft = New Position(row, currentrow)
            Else
                ' Near the end the view is clamped so the last column sits at the right edge. From
                ' TopLeft 4 and BottomRight 8, 8+4 is not less than 11, so TopLeft becomes 11-4,
                ' which is 7.
                shtEx.TopLeft = New Position(lastcol2 - sp, currentrow)
            End If
        Else
            Dim currentcol As Integer = shtEx.TopLeft.Column
            Dim currentrow As Integer = shtEx.TopLeft.Row
            Dim col As Integer = shtEx.BottomRight.Column
            Dim sp As Integer = col - currentcol
            ' Moving backward, the new left edge is currentcol minus sp plus span minus 1. From
            ' TopLeft 7 and BottomRight 11 with span 2, that gives 7-(4-1), which is 4. When a
            ' full page back would pass the first column, the view snaps to column 0.
            If sp < currentcol Then
                shtEx.TopLeft = New Position((currentcol - (sp - (span - 1))), currentrow)
            Else
                shtEx.TopLeft = New Position(0, currentrow)
            End If
        End If
    End Sub
#End Region

End Class
End Namespace
