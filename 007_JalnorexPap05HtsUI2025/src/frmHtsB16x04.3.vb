' Drives one tab of a tree-page form built around the shtGenkaShokyaku grid, whose entries sit
' side by side in column blocks stepped by MeisaiColumnCount, with shtGenkaShokyakuGokei scrolled
' in step beside it. When the tab is selected, the data is recalculated and loaded into the sheet,
' and the cursor is placed. Before the tab is left, PageCheck checks the date pair in rows 15 and
' 16 of each block. On save, the sheet is read back and recalculated. KeyDown takes over Enter/Tab
' navigation inside and across blocks, F5 toggles a cell's write-only state, and F6 inserts a
' five-column block and records it in sheetMeisaiStateList.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports GrapeCity.Win.ElTabelle.Editors

Partial Public Class frmHtsB16x04
    Inherits frmHtsTreePageBase

#Region " Field "

#End Region

#Region "タブ選択時処理"

    Protected Overrides Sub PageAfterSelect()
        Try
            ' Function, guide and result functions are all switched off on entry; SetF9KeyEnable
            ' at the end of the Try turns F9 back on.
            Me.DisabledFunction()

            Me.DisabledFunctionGuide()

            Me.DisabledFunctionResult()

            ' Recalculation and SetData run only when there is at least one B16x04 row; with no
            ' rows the sheet keeps whatever it already shows.
            If Me.ShinkokushoInputData IsNot Nothing _
                    AndAlso Me.ShinkokushoInputData.HtsB16x04Data IsNot Nothing _
                    AndAlso 0 < Me.ShinkokushoInputData.HtsB16x04Data.M_HtsB16x04.Count Then

                HtsCommon.CalcHtsAllNoLimitCheck(UserContext, Me.ShinkokushoInputData)

                Call SetData(True)
            End If

            ' When detail rows exist, CheckData chooses the start cell: a failing check puts the
            ' cursor at column 1, row 4, and a pass puts it at column 0, row 1. With no detail
            ' rows it goes to column 0, row 1 as well.
            If 0 < Me.ShinkokushoInputData.HtsB16x04MeisaiData.M_HtsB16x04Meisai.Count Then

                If Not CheckData(Me.ShinkokushoInputData) Then

                    Me.shtGenkaShokyaku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(1, 4)
                Else
                    Me.shtGenkaShokyaku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 1)
                End If
            Else
                Me.shtGenkaShokyaku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 1)
            End If

            ' The view is scrolled back to the top-left corner whichever cell the cursor was put
            ' on.
            Me.shtGenkaShokyaku.TopLeft = New GrapeCity.Win.ElTabelle.Position(0, 0)

            Me.SetF9KeyEnable()
        Catch ex As Exception
            ' Each handler in this class catches every exception and shows it in a hand-icon OK
            ' dialog instead of letting it propagate.
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "タブモード移行判断"

    ''' <summary>
    ''' Returns True when a problem was found and focus was moved to the offending cell, and False
    ''' when every block passed. If an exception is caught, the function ends without a Return and
    ''' so yields Boolean's default False.
    ''' </summary>
    Protected Overrides Function PageCheck() As Boolean
        Try
            ' The index visits the first column of each block. Rows 15 and 16 are tested in order:
            ' 16 empty while 15 is set, 15 empty while 16 is set, 16 earlier than a fixed cutoff
            ' date, and 16 earlier than 15. The first failing test shows HtsErrDate, focuses that
            ' cell and stops the loop. For example, if row 15 is set and row 16 holds an earlier
            ' date, the fourth test fires and row 16 gets focus.
            For i As Integer = 0 To Me.shtGenkaShokyaku.MaxColumns - 1 Step MeisaiColumnCount

                If Me.GetSheetDBValue(i, 16) Is DBNull.Value AndAlso _
                    Me.GetSheetDBValue(i, 15) IsNot DBNull.Value Then

                    ShowMessage(UserContext, HtsErrDate, "", "", "", "", "", "")
                    Me.shtGenkaShokyaku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(i, 16)
                    Me.shtGenkaShokyaku.Focus()

                    Return True

                ElseIf Me.GetSheetDBValue(i, 15) Is DBNull.Value AndAlso _
                        Me.GetSheetDBValue(i, 16) IsNot DBNull.Value Then

                    ShowMessage(UserContext, HtsErrDate, "", "", "", "", "", "")
                    Me.shtGenkaShokyaku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(i, 15)
                    Me.shtGenkaShokyaku.Focus()

                    Return True

                ElseIf Me.GetSheetDBValue(i, 16) IsNot DBNull.Value AndAlso _
                       Date.Compare(CType(Me.GetSheetDBValue(i, 16), Date), DateValue("2008/04/01")) < 0 Then

                    ShowMessage(UserContext, HtsErrDate, "", "", "", "", "", "")
                    Me.shtGenkaShokyaku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(i, 16)
                    Me.shtGenkaShokyaku.Focus()

                    Return True

                ElseIf Me.GetSheetDBValue(i, 15) IsNot DBNull.Value AndAlso _
                        Me.GetSheetDBValue(i, 16) IsNot DBNull.Value AndAlso _
                        Date.Compare(CType(Me.GetSheetDBValue(i, 16), Date), CType(Me.GetSheetDBValue(i, 15), Date)) < 0 Then

                    ShowMessage(UserContext, HtsErrDate, "", "", "", "", "", "")
                    Me.shtGenkaShokyaku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(i, 16)
                    Me.shtGenkaShokyaku.Focus()

                    Return True
                End If

            Next

            ' Once every block's dates pass, the form's own Validate still has to succeed, or the
            ' move is blocked as well.
            If Not Me.Validate Then
                Return True
            End If

            Return False

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try

    End Function

#End Region

#Region "保存処理"
    ''' <summary>
    ''' Reads the sheet back through GetData(True), recalculates with CalcControlHtsB16x04, and
    ''' always returns False.
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean

        GetData(True)
        CalcControlHtsB16x04()

        Return False
    End Function
#End Region

#Region "フォームイベント"

    Private Sub frmHtsB16x04_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' Typing in the remarks box starts in Hiragana input mode.
            txtBiko.ImeMode = System.Windows.Forms.ImeMode.Hiragana

            ' Enter does not move focus and Tab moves between cells without leaving the sheet, so
            ' shtGenkaShokyaku_KeyDown is the code that decides where these keys go.
            Me.shtGenkaShokyaku.Controller.IsFocusMoveOnEnter = False
            Me.shtGenkaShokyaku.Controller.IsCellMoveOnTab = True
            Me.shtGenkaShokyaku.Controller.IsMoveOnTab = False

            Me.shtGenkaShokyaku.Controller.InitCell()

            ' F2 is taken out of the total sheet's shortcuts so that sheet does not react to it.
            Me.shtGenkaShokyakuGokei.ShortCuts.Remove(System.Windows.Forms.Keys.F2)

            ' Both guide titles come from the shared item-guide data, one for each guide kind,
            ' before observers are attached to the two guide controls.
            Me.guiShurui.GuideTitle = HtsGuideObserver.GetKomokuGuideTitle(UserContext, Me.ShinkokushoInputData.CmmKomokuGuideData, HtsGuideObserver.KomokuGuideShurui.ShuruiB16)
            Me.guiKouzou.GuideTitle = HtsGuideObserver.GetKomokuGuideTitle(UserContext, Me.ShinkokushoInputData.CmmKomokuGuideData, HtsGuideObserver.KomokuGuideShurui.KozoB16)

            'ガイドの設定を行う
            guiShuruiObserver = New HtsGuideObserver(Me, guiShurui)
            guiKouzouObserver = New HtsGuideObserver(Me, guiKouzou)

            Me.InitResultCell()

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try

    End Sub

    Private Sub frmHtsB16x04_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        Try
            ' Both grids may still be Nothing while the form is being built, so resizing waits for
            ' them. Each keeps its width and takes the scroll panel height minus 7 pixels.
            If Not IsNothing(Me.dgdGenkaShokyaku) AndAlso Not IsNothing(Me.dgdGenkaShokyakuGokei) Then
                Me.dgdGenkaShokyaku.Size = New System.Drawing.Size(Me.dgdGenkaShokyaku.Size.Width, Me.pnlScroll.Size.Height - 7)
                Me.dgdGenkaShokyakuGokei.Size = New System.Drawing.Size(Me.dgdGenkaShokyakuGokei.Size.Width, Me.pnlScroll.Size.Height - 7)
            End If
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' shtGenkaShokyaku_Scroll
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <history>2011/09/12 履歴入力対応</history>
    Private Sub shtGenkaShokyaku_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtGenkaShokyaku.Scroll
        Try
            ' The total sheet follows the main sheet's top row and stays at column 0, so its rows
            ' line up with the main sheet's.
            Me.shtGenkaShokyakuGokei.TopLeft = New GrapeCity.Win.ElTabelle.Position(0, Me.shtGenkaShokyaku.TopLeft.Row)

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' shtGenkaShokyakuGokei_Scroll
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <history>2011/09/12 履歴入力対応</history>
    Private Sub shtGenkaShokyakuGokei_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtGenkaShokyakuGokei.Scroll
        Try
            ' The reverse sync copies only the row, so the main sheet keeps its current horizontal
            ' scroll position.
            Me.shtGenkaShokyaku.TopLeft = New GrapeCity.Win.ElTabelle.Position(Me.shtGenkaShokyaku.TopLeft.Column, Me.shtGenkaShokyakuGokei.TopLeft.Row)

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' shtGenkaShokyaku_CellNotify
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtGenkaShokyaku_CellNotify(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtGenkaShokyaku.CellNotify
        Try
            If e.Name = GrapeCity.Win.ElTabelle.CellNotifyEvents.ValueChanged Then
                ' Only edits in rows 1 to 3 of the active cell start a recalculation; changes in
                ' any other row are ignored here.
                If Me.shtGenkaShokyaku.ActivePosition.Row = 1 _
                    OrElse Me.shtGenkaShokyaku.ActivePosition.Row = 2 _
                    OrElse Me.shtGenkaShokyaku.ActivePosition.Row = 3 Then

                    ' The active cell's current value is written into the notified cell first, so
                    ' the reads and the calculation below see the new value.
                    Me.shtGenkaShokyaku(e.Position.Column, e.Position.Row).Value = Me.shtGenkaShokyaku.ActiveCell.Value

                    ' If row 3 of the active column holds a value and row 1 is empty, row 1 is set
                    ' to 0 so the calculation gets a number instead of DBNull.
                    If Me.GetSheetDBValue(Me.shtGenkaShokyaku.ActivePosition.Column, 1) Is DBNull.Value AndAlso Not Me.GetSheetDBValue(Me.shtGenkaShokyaku.ActivePosition.Column, 3) Is DBNull.Value Then
                        Me.SetSheetDBValue(Me.shtGenkaShokyaku.ActivePosition.Column, 1, 0)
                    End If

                    CalcBeppyoHtsB16x04()

                End If
            End If

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub shtGenkaShokyaku_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtGenkaShokyaku.KeyDown
        Try
            Const SHEET_EDIT_STATE = 1

            Dim _frm As frmHtsTreePageBase = Me
            Dim shtSheet As JalnorexSheetEx = Me.shtGenkaShokyaku
            Dim bolSheetEdittingState As Boolean = False
            Dim intActiveStatePosition As Integer = SHEET_EDIT_STATE

            ' Enter and Tab share one set of navigation rules. Shift reverses the direction, and
            ' with Ctrl held the key is left to the default handling.
            If e.KeyCode = System.Windows.Forms.Keys.Enter Or e.KeyCode = System.Windows.Forms.Keys.Tab Then
                If e.Control Then
                    Exit Sub
                End If
                ' Pressed forward on the last row, in the final column or the column five from the
                ' end, the key moves focus out of the sheet to the next control.
                If shtSheet.ActivePosition.Row = shtSheet.MaxRows - 1 _
                    AndAlso (shtSheet.ActivePosition.Column = shtSheet.MaxColumns - 1 _
                              OrElse shtSheet.ActivePosition.Column = shtSheet.MaxColumns - 5) Then
                    If Not e.Shift Then
                        _frm.SelectNextControl(shtSheet, True, True, True, True)
                        GoTo lblholdEnd
                    End If
                End If
                ' Pressed with Shift on row 1 in column 0 or 1, the key moves focus back to the
                ' previous control.
                If shtSheet.ActivePosition.Row = 1 _
                    AndAlso (shtSheet.ActivePosition.Column = 0 _
                              OrElse shtSheet.ActivePosition.Column = 1) Then
                    If e.Shift Then
                        _frm.SelectNextControl(shtSheet, False, True, True, True)
                        GoTo lblholdEnd
                    End If
                End If
                ' Moving forward from row 3 goes straight down to row 4 in the same column.
                If shtSheet.ActivePosition.Row = 3 Then
                    If Not e.Shift Then
                        shtSheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(shtSheet.ActivePosition.Column, 4)
                        GoTo lblholdEnd
                    End If
                End If
                ' Shift on row 6 goes back to row 5 one column to the right, the opposite of the
                ' row 4 and 5 rule below.
                If shtSheet.ActivePosition.Row = 6 Then
                    If e.Shift Then
                        shtSheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(shtSheet.ActivePosition.Column + 1, shtSheet.ActivePosition.Row - 1)
                        GoTo lblholdEnd
                    End If
                End If
                ' In rows 4 and 5, a block's first column (remainder 0) is not handled here at
                ' all, so the sheet's default key handling applies.
                If shtSheet.ActivePosition.Row = 4 OrElse shtSheet.ActivePosition.Row = 5 Then
                    If shtSheet.ActivePosition.Column Mod MeisaiColumnCount = 0 Then
                        Exit Sub
                    End If
                End If
                If shtSheet.ActivePosition.Row = 4 OrElse shtSheet.ActivePosition.Row = 5 Then
                    ' Moving forward from a block's second column in rows 4 and 5 goes one column
                    ' left. It lands one row down, or five rows down when the block's input method
                    ' is Total. For example, row 4 of such a column leads to row 5, or to row 9
                    ' when the method is Total.
                    If shtSheet.ActivePosition.Column Mod MeisaiColumnCount = 1 AndAlso Not e.Shift Then
                        If Me.GetInputMethodKbn(shtSheet.ActivePosition.Column) = frmHtsB16x04.InputMethodKbn.Total Then
                            shtSheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(shtSheet.ActivePosition.Column - 1, shtSheet.ActivePosition.Row + 5)
                            GoTo lblholdEnd
                        End If
                        shtSheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(shtSheet.ActivePosition.Column - 1, shtSheet.ActivePosition.Row + 1)
                        GoTo lblholdEnd
                    End If

                End If
                If shtSheet.ActivePosition.Row = 4 OrElse shtSheet.ActivePosition.Row = 5 Then
                    ' Shift in a block's second column in rows 4 and 5 just steps one column left
                    ' on the same row.
                    If shtSheet.ActivePosition.Column Mod MeisaiColumnCount = 1 AndAlso e.Shift Then
                        shtSheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(shtSheet.ActivePosition.Column - 1, shtSheet.ActivePosition.Row)
                        GoTo lblholdEnd
                    End If
                End If
                If shtSheet.ActivePosition.Row = 9 Then
                    ' With input method Total, Shift on row 9 jumps back to row 4 one column
                    ' right, undoing the forward jump from row 4 to row 9.
                    If Me.GetInputMethodKbn(shtSheet.ActivePosition.Column) = frmHtsB16x04.InputMethodKbn.Total AndAlso e.Shift Then
                        shtSheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(shtSheet.ActivePosition.Column + 1, 4)
                        GoTo lblholdEnd
                    End If
                End If
                ' Moving forward off the last row goes to row 1 five columns right, in the next
                ' block. Shift on row 1 goes five columns left to the last row. Any other cell
                ' steps left or right by one.
                If shtSheet.ActivePosition.Row = shtSheet.MaxRows - 1 AndAlso Not e.Shift Then
                    shtSheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(shtSheet.ActivePosition.Column + 5, 1)
                ElseIf shtSheet.ActivePosition.Row = 1 AndAlso e.Shift Then
                    shtSheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(shtSheet.ActivePosition.Column - 5, shtSheet.MaxRows - 1)
                ElseIf e.Shift Then
                    shtSheet.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.MoveLeft)
                Else
                    shtSheet.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.MoveRight)
                End If
lblholdEnd:
                ' Every path that reaches the label marks the key as handled, so the sheet does
                ' not also apply its own Enter or Tab move.
                e.Handled = True
                Exit Sub
            ElseIf e.KeyCode = System.Windows.Forms.Keys.Delete Then
                ' Delete is swallowed on a read-only number cell so the stored value is not
                ' cleared.
                If TypeOf (shtSheet.ActiveCell.Editor) Is NumberEditor Then
                    Dim numeditor As NumberEditor = shtSheet.ActiveCell.Editor
                    If numeditor.ReadOnly = True Then
                        e.Handled = True
                        Exit Sub
                    End If
                End If
            ElseIf TypeOf (shtSheet.ActiveCell.Editor) Is MaskEditor AndAlso e.KeyCode = System.Windows.Forms.Keys.Up Then
                shtSheet.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.MoveLeft)
                e.Handled = True
                Exit Sub
            ElseIf TypeOf (shtSheet.ActiveCell.Editor) Is MaskEditor AndAlso e.KeyCode = System.Windows.Forms.Keys.Down Then
                shtSheet.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.MoveRight)
                e.Handled = True
            End If
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' フォームファンクションF5
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub frmHtsB16x04_F5KeyDown() Handles Me.F5KeyDown

        Try
            ' Does nothing unless the function controller currently has F5 enabled.
            If Not FunctionControler.F5Enabled Then
                Exit Sub
            End If

            ' Flips the write-only flag of the active cell, so each F5 press alternates that
            ' cell's state.
            Dim location As GrapeCity.Win.ElTabelle.Position = Me.shtGenkaShokyaku.ActivePosition

            Dim flg As Boolean = Me.shtGenkaShokyaku.Controller.IsCellWriteOnly(
                            New GrapeCity.Win.ElTabelle.Position(location.Column, location.Row))

            Me.shtGenkaShokyaku.Controller.SetCellWriteOnly(
                            New GrapeCity.Win.ElTabelle.Position(location.Column, location.Row), Not flg)
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try

    End Sub

    Private Sub frmHtsB16x04_F6KeyDown() Handles Me.F6KeyDown

        Try

            If Not FunctionControler.F6Enabled Then
                Exit Sub
            End If

            ' The column count is saved first so that, after AddColumn, the code can tell whether
            ' the sheet really grew.
            Dim orgColumn As Integer = Me.shtGenkaShokyaku.MaxColumns
            Dim ColumnNum As Integer
            ' Both flags stay set while the insert runs. isFunctionShoriKbn is cleared in Finally
            ' even when the insert fails.
            Me.isFunctionShoriKbn = True
            Me.IsInsertColumn = True
            'DB→シート
            Call GetData(False)

            ' AddColumn is asked for a five-column block and returns its start column. Any value
            ' of -1 or less skips the renumbering and list update below.
            ColumnNum = HtsCommon.AddColumn(Me, Me.shtGenkaShokyaku, 5)

            If -1 < ColumnNum Then

                ' Redraw stays off while columns are renumbered, reset and repositioned, and is
                ' turned back on once the block is in place.
                Me.shtGenkaShokyaku.Redraw = False
                ' 列面積番号振り直し()
                Call Me.ReWriteColNumber(ColumnNum)

                '列追加されたセル位置
                Me.shtGenkaShokyaku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(ColumnNum, 1)
                ' After the cursor goes to row 1 of the new block, the view is scrolled to row 0
                ' and keeps its current horizontal position.
                Me.shtGenkaShokyaku.TopLeft = New GrapeCity.Win.ElTabelle.Position(Me.shtGenkaShokyaku.TopLeft.Column, 0)

                '結果出力セルおよび列に空白が設定される列をリセットする
                Call Me.ReSetResultInsertRow(Me.shtGenkaShokyaku.MaxColumns - 1)

                '明細画面に選択行が無い場合追加
                Call Me.ChangeMeisaiSetting(ColumnNum, DBNull.Value)

                '明細画面に選択行を追加する
                If orgColumn < Me.shtGenkaShokyaku.MaxColumns Then
                    ' sheetMeisaiStateList gets an Add entry only when the column count actually
                    ' rose, so the list grows only by a block that really appeared.
                    Me.sheetMeisaiStateList.Add(frmHtsB16x04.MeisaiState.Add)
                End If

                Me.shtGenkaShokyaku.Redraw = True

            End If

            ' IsInsertColumn is cleared once the insert path has finished.
            Me.IsInsertColumn = False

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        Finally

            Me.isFunctionShoriKbn = False
        End Try

    End Sub

#End Region

End Class
