' This code drives keyboard navigation on a column-oriented sheet in which each detail item takes
' MeisaiColumnCount adjacent columns and rows 10 to 13 have an irregular layout. Enter, Tab, Up
' and Down jump past those irregular rows and wrap between blocks; leaving the first or last block
' passes focus to the neighbouring control. F5 to F8 toggle a cell's write-only state and append,
' insert or delete whole blocks, keeping the list KubunNumberSub at one entry per block. Focus and
' cell events switch the function keys on and off. They call CalcBeppyoHtsB16x06 only after an
' edit, while IsSettingData suppresses recalculation during SetData. The page-select overrides
' save before the page is left and reload and position the sheet after it is shown.
Option Explicit On
Option Strict On

Imports Jalnorex.Pap05.Hts.UI2025
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors
Imports Jalnorex.Pap05.Framework.UI


Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Public Class frmHtsB16x06_2
    Inherits frmHtsTreePageBase

#Region "キー押下イベント"
    ''' <summary>
    ''' キー押下イベント共通処理
    ''' </summary>
    ''' <param name="sender">呼出元</param>
    ''' <param name="e">イベント</param>
    ''' <param name="shtEx">対象シート</param>
    ''' <remarks></remarks>
    Private Sub Sheet_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs, ByVal shtEx As JalnorexSheetEx)
        Dim Refresh As Boolean = False
        Dim Index As Integer = 1
        ' Only the Delete branch reads txtEditor, to find out whether the active number cell is
        ' read-only.
        Dim txtEditor As NumberEditor
        Try

            ' Enter and Tab behave the same, and Shift reverses the direction. Both directions set
            ' e.Handled so that the sheet's own cursor move does not also run.
            Select Case e.KeyCode
                Case Keys.Enter, Keys.Tab
                    If e.Shift Then
                        With shtEx
                            Select Case .ActivePosition.Row
                                ' At row 1 of column 0, which is the very first cell, focus leaves
                                ' the sheet backwards. At row 1 in any other column it jumps to
                                ' the second-to-last row of the previous block; with
                                ' MeisaiColumnCount 4, column 8 becomes column 4.
                                Case 1
                                    If .ActivePosition.Column = 0 Then
                                        MyBase.SelectNextControl(shtEx, False, True, True, True)
                                    Else
                                        shtEx.ActivePosition = New Position(.ActivePosition.Column - MeisaiColumnCount, .MaxRows - 2)
                                    End If
                                ' Going backwards from row 12, block offset 0 returns to row 10
                                ' and skips row 11, offsets 2 and 3 move up, and offset 1 stays
                                ' put. The key is still consumed at offset 1.
                                Case 12
                                    Select Case .ActivePosition.Column Mod MeisaiColumnCount
                                        Case 0
                                            shtEx.ActivePosition = New Position(.ActivePosition.Column, 10)
                                        Case 1
                                        Case 2, 3
                                            shtEx.KeyAction(KeyAction.Up)
                                        Case Else
                                    End Select
                                Case 13
                                    ' Row 13 goes back to row 12, three columns to the right. For
                                    ' example, column 4 row 13 becomes column 7 row 12, which is
                                    ' the cell that forward movement from row 12 leaves to reach
                                    ' row 13.
                                    shtEx.ActivePosition = New Position(.ActivePosition.Column + 3, 12)
                                Case 2, 4, 5, 6, 7, 8, 9, 10, 11
                                    shtEx.KeyAction(KeyAction.PrevCol)
                                Case Else
                                    shtEx.KeyAction(KeyAction.PrevCol)
                            End Select
                        End With
                        e.Handled = True
                        Exit Sub
                    Else
                        With shtEx
                            Select Case .ActivePosition.Row
                                ' Forward movement wraps only from row 36. Focus leaves the sheet
                                ' only when the column equals the start column of the last block.
                                ' Otherwise the cursor goes to row 1 of the next block, at the
                                ' same offset.
                                Case 36
                                    If .ActivePosition.Column = shtEx.MaxColumns - MeisaiColumnCount Then
                                        'Shift+Tab以外の場合は
                                        MyBase.SelectNextControl(shtEx, True, True, True, True)
                                    Else
                                        shtEx.ActivePosition = New Position(.ActivePosition.Column + MeisaiColumnCount, 1)
                                    End If
                                ' Row 10 skips straight to row 12, which mirrors the backward jump
                                ' from row 12 to row 10.
                                Case 10
                                    shtEx.ActivePosition = New Position(.ActivePosition.Column, 12)
                                Case 12
                                    ' Offsets 0 and 2 move down, offset 3 jumps to row 13, and
                                    ' offset 1 leaves the cursor in place while still consuming
                                    ' the key.
                                    Select Case .ActivePosition.Column Mod MeisaiColumnCount
                                        Case 0, 2
                                            shtEx.KeyAction(KeyAction.Down)
                                        Case 3
                                            shtEx.ActivePosition = New Position(.ActivePosition.Column, 13)
                                        Case 1
                                        Case Else
                                    End Select
                                Case Else
                                    shtEx.KeyAction(KeyAction.NextCol)
                            End Select
                        End With
                        e.Handled = True
                        Exit Sub
                    End If
                ' A read-only NumberEditor swallows Delete so that its value is kept. In any other
                ' cell e.Handled stays False and the sheet applies its default Delete.
                Case Keys.Delete
                    If TypeOf shtEx.ActiveCell.Editor Is NumberEditor Then
                        txtEditor = DirectCast(shtEx.ActiveCell.Editor, NumberEditor)
                        If txtEditor.ReadOnly = True Then
                            e.Handled = True
                            Exit Sub
                        End If
                    End If
                ' Up is handled only on rows 12 and 13. On every other row the method exits before
                ' e.Handled is set, so the sheet's default Up applies.
                Case Keys.Up
                    Select Case shtEx.ActivePosition.Row
                        Case 12
                            ' Redraw is turned off so that the intermediate hop to the block's
                            ' first column is not painted. Offsets 2 and 3 first move back to the
                            ' block start; for example, column 7 becomes column 4 at row 12 and
                            ' then column 4 at row 10. Offset 1 goes to row 10 in its own column.
                            shtKintoShokyaku.Redraw = False
                            Select Case shtEx.ActivePosition.Column Mod MeisaiColumnCount
                                Case 2
                                    shtEx.ActivePosition = New Position(shtEx.ActivePosition.Column - 2, 12)
                                Case 3
                                    shtEx.ActivePosition = New Position(shtEx.ActivePosition.Column - 3, 12)
                            End Select
                            shtEx.ActivePosition = New Position(shtEx.ActivePosition.Column, 10)
                            shtKintoShokyaku.Redraw = True
                        Case 13
                            shtEx.ActivePosition = New Position(shtEx.ActivePosition.Column, 12)
                        Case Else
                            Exit Sub
                    End Select
                    e.Handled = True
                Case Keys.Down
                    ' Down is overridden only from row 10 to row 12 and from row 12 to row 13. Row
                    ' 11 and all other rows keep the sheet's default Down.
                    Select Case shtEx.ActivePosition.Row
                        Case 10
                            shtEx.ActivePosition = New Position(shtEx.ActivePosition.Column, 12)
                        Case 12
                            shtEx.ActivePosition = New Position(shtEx.ActivePosition.Column, 13)
                        Case 11
                            Exit Sub
                        Case Else
                            Exit Sub
                    End Select
                    e.Handled = True
            End Select
        Catch ex As Exception
            ' The exception is shown to the user and not rethrown, so the key event ends normally.
            ' Every handler below follows the same pattern.
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' F5 flips the write-only flag of the active cell, reading the current state from the sheet
    ''' controller and writing back its negation.
    ''' </summary>
    Private Sub frmHtsB16x06_F5KeyDown() Handles Me.F5KeyDown
        Try
            If FunctionControler.F5Enabled = False Then Exit Sub
            Dim pos As Position = shtKintoShokyaku.ActivePosition
            ' The variable name is bracketed because WriteOnly is a Visual Basic keyword.
            Dim [writeonly] As Boolean = shtKintoShokyaku.Controller.IsCellWriteOnly(New Position(pos.Column, pos.Row))
            shtKintoShokyaku.Controller.SetCellWriteOnly(New Position(pos.Column, pos.Row), Not [writeonly])
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub frmHtsB16x06_F6KeyDown() Handles Me.F6KeyDown
        Try
            If FunctionControler.F6Enabled = False Then Exit Sub
            ' IsInsertColumn stays True while GetData(False) collects the current values and the
            ' column is added, and it is cleared afterwards.
            IsInsertColumn = True   '2019.09.04 現在の計算結果をデータにセットする時に一度もらう
            GetData(False)
            Dim iColumn As Integer = AddColumn(Me, shtKintoShokyaku, 5)
            ' A negative return means no column was added, so the sheet, the results and
            ' KubunNumberSub are left unchanged.
            If -1 < iColumn Then
                shtKintoShokyaku.Redraw = False
                ReWriteColNumber(iColumn)
                shtKintoShokyaku.ActivePosition = New Position(iColumn, 1)
                ' For an append, the results are reset from MaxColumns onward, whereas insert
                ' passes the new column index. KubunNumberSub.Add then adds an empty entry for the
                ' new last block.
                ReSetResultInsertRow(shtKintoShokyaku.MaxColumns)
                ChangeMeisaiSetting(iColumn, DBNull.Value)
                shtKintoShokyaku.Redraw = True
                KubunNumberSub.Add(DBNull.Value)
            End If

            IsInsertColumn = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub frmHtsB16x06_F7KeyDown() Handles Me.F7KeyDown
        Try
            If FunctionControler.F7Enabled = False Then Exit Sub
            IsInsertColumn = True   '2019.09.04 現在の計算結果をデータにセットする時に一度もらう
            GetData(False)
            ' The new block goes in at the active column. Its index in KubunNumberSub is column \
            ' MeisaiColumnCount; with MeisaiColumnCount 4, column 8 maps to entry 2.
            Dim iColumn As Integer = InsertColumn(Me, shtKintoShokyaku, MeisaiColumnCount)
            If -1 < iColumn Then
                shtKintoShokyaku.Redraw = False
                ReWriteColNumber(iColumn)
                shtKintoShokyaku.ActivePosition = New Position(iColumn, 1)
                ReSetResultInsertRow(iColumn)
                ChangeMeisaiSetting(iColumn, DBNull.Value)
                KubunNumberSub.Insert(shtKintoShokyaku.ActivePosition.Column \ MeisaiColumnCount, DBNull.Value)
                shtKintoShokyaku.Redraw = True
            End If

            IsInsertColumn = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub frmHtsB16x06_F8KeyDown() Handles Me.F8KeyDown
        Try
            If FunctionControler.F8Enabled = False Then Exit Sub
            GetData(False)
            ' The column is captured before DeleteColumn runs, because the active position moves
            ' afterwards and the result reset and the list removal need the deleted block's
            ' column.
            Dim column As Integer = shtKintoShokyaku.ActivePosition.Column
            Dim index As Integer = DeleteColumn(Me, shtKintoShokyaku, MeisaiColumnCount, 15)
            If -1 < index Then
                shtKintoShokyaku.Redraw = False
                ReWriteColNumber(index)
                shtKintoShokyaku.ActivePosition = New Position(index, 1)
                ReSetResultDeleteRow(column)
                KubunNumberSub.RemoveAt(column \ MeisaiColumnCount)
                ' After the removal, KubunNumberSub is padded with empty entries so that it never
                ' holds fewer than DefaultColumns items.
                If KubunNumberSub.Count < DefaultColumns Then
                    While KubunNumberSub.Count < DefaultColumns
                        KubunNumberSub.Add(DBNull.Value)
                    End While
                End If
            End If
            '2019.09.09 追加 データセットがredrawのタイミングででうまくいかないのでここで計算する。
            CalcBeppyoHtsB16x06()

            If shtKintoShokyaku.Redraw = False Then shtKintoShokyaku.Redraw = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    Private Sub frmHtsB16x06_SF6KeyDown() Handles Me.SF6KeyDown
        Try
            If FunctionControler.SF6Enabled = False Then Exit Sub
            ' SF6 and SF7 differ only in the Boolean passed to HtsCommon.PageScrollColumn, so they
            ' scroll the sheet's columns in opposite directions.
            HtsCommon.PageScrollColumn(shtKintoShokyaku, True, 1, -1)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    Private Sub frmHtsB16x06_SF7KeyDown() Handles Me.SF7KeyDown
        Try
            If FunctionControler.SF7Enabled = False Then Exit Sub
            HtsCommon.PageScrollColumn(shtKintoShokyaku, False, 1, -1)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "FocusControl"

    Private Sub shtKintoShokyaku_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtKintoShokyaku.Enter
        Try
            EnabledFunction()
            ' The result-specific function keys are enabled only when focus enters on row 10.
            If shtKintoShokyaku.ActivePosition.Row = 10 Then
                EnabledFunctionResult()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub shtKintoShokyaku_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtKintoShokyaku.Leave
        ' The position is taken before the function keys are disabled and is used for the
        ' recalculation decision.
        Dim pos As Position = shtKintoShokyaku.ActivePosition
        Try
            DisabledFunction()
            If shtKintoShokyaku.ActivePosition.Row = 10 Then
                DisabledFunctionResult()
            End If
            ' The sheet is recalculated only if the cell left needs it and was edited. Clearing
            ' Modified stops a later Leave or LeaveCell from repeating the calculation for the
            ' same edit.
            If IsCalcCallNeed(pos.Column, pos.Row) AndAlso shtKintoShokyaku.Modified Then
                CalcBeppyoHtsB16x06()
                shtKintoShokyaku.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub shtKintoShokyaku_EnteredCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtKintoShokyaku.EnteredCell
        IsLeavingCell = False
        ' Modified is reset on every cell entry, so when the cell is left it reflects edits made
        ' in this cell only.
        shtKintoShokyaku.Modified = False
        Try
            EnabledFunction()
            ' Unlike the Enter handler, the result keys here also require the row-10 cell to be a
            ' result cell.
            If shtKintoShokyaku.ActivePosition.Row = 10 AndAlso
                shtKintoShokyaku.Controller.IsResultCell(shtKintoShokyaku.ActivePosition) Then
                EnabledFunctionResult()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '選択移動時
    Private Sub shtKintoShokyaku_LeaveCell(ByVal sender As Object, ByVal e As LeaveCellEventArgs) Handles shtKintoShokyaku.LeaveCell
        ' IsLeavingCell stays True from LeaveCell until the next EnteredCell resets it.
        IsLeavingCell = True
        Dim pos As Position
        Try
            pos = shtKintoShokyaku.ActivePosition
            DisabledFunction()
            If shtKintoShokyaku.ActivePosition.Row = 10 Then
                DisabledFunctionResult()
            End If
            pos = shtKintoShokyaku.ActivePosition
            If IsCalcCallNeed(pos.Column, pos.Row) AndAlso shtKintoShokyaku.Modified Then
                CalcBeppyoHtsB16x06()
                shtKintoShokyaku.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub shtKintoShokyaku_OverWriteCheckedChanged(CellPosition As Position) Handles shtKintoShokyaku.OverWriteCheckedChanged
        Try
            ' IsSettingData is True while SetData fills the sheet, so programmatic changes do not
            ' trigger a calculation. Otherwise the sheet is recalculated only when the cell is not
            ' write-only after the change.
            If IsSettingData Then Exit Sub
            If Not shtKintoShokyaku.Controller.IsCellWriteOnly(CellPosition) Then
                CalcBeppyoHtsB16x06()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


#End Region

    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        ' Tab from the confirm button wraps into the sheet at column 0, row 1, which is the first
        ' cell that backward movement in the sheet leaves from.
        If Me.ActiveControl.Name = btnAffirmation.Name AndAlso keyData = Keys.Tab Then
            ' 確定ボタンでタブキーを押したときの動作の制御
            shtKintoShokyaku.ActivePosition = New Position(0, 1)
            shtKintoShokyaku.Focus()

            Return True
            ' Trueを返すと基底クラスの処理が呼ばれないためTabキーの処理を無効にできる
        ElseIf Me.ActiveControl.Name = btnAffirmation.Name AndAlso keyData = (Keys.Shift Or Keys.Tab) Then

            ' Shift+Tab from the confirm button enters the last block at row MaxRows - 2, matching
            ' where backward movement inside the sheet lands. The key comparison is exact, so
            ' other modifier combinations reach the base class.
            shtKintoShokyaku.ActivePosition = New Position(shtKintoShokyaku.MaxColumns - MeisaiColumnCount, shtKintoShokyaku.MaxRows - 2)
            shtKintoShokyaku.Focus()

            Return True
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function

#Region "行設定"
    Private Sub shtKintoShokyaku_EnterEdit(sender As Object, e As EnterEditEventArgs) Handles shtKintoShokyaku.EnterEdit
        Try
            SetScroll(shtKintoShokyaku.ActivePosition.Row)

            ' When an edit begins in the first column of a block on row 11,
            ' CallTekiyogakuJokoGuide is called instead of keeping the cursor there. A True result
            ' moves the cursor to row 13 and False moves it to row 12.
            If shtKintoShokyaku.ActivePosition.Column Mod MeisaiColumnCount = 0 Then
                If shtKintoShokyaku.ActivePosition.Row = 11 Then
                    Dim openF As Boolean = CallTekiyogakuJokoGuide()
                    Dim move_Row As Integer
                    If openF Then
                        move_Row = 13
                    Else
                        move_Row = 12
                    End If
                    shtKintoShokyaku.ActivePosition =
                    New Position(shtKintoShokyaku.ActivePosition.Column, move_Row)
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' シートの計を押した場合、入力可能なセルにフォーカスになる
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub shtKintoShokyakuGokei_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtKintoShokyakuGokei.Enter
        Try
            ' Focus sent to the totals sheet is passed straight on to the editable sheet.
            shtKintoShokyaku.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "ファイル入出力"
    Protected Overrides Function PageBeforeSelect() As Boolean

        Try
            ' When PageCheck returns True the method returns True at once, without saving.
            ' Otherwise it saves and disables F9, then returns False, which is also the result
            ' after an exception.
            If PageCheck() = True Then
                Return True
            End If

            Call PageSave()

            SetF9KeyDisable()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Function

    Protected Overrides Sub PageAfterSelect()

        Try

            ' The full recalculation and the sheet reload run only when summary rows exist.
            If ShinkokushoInputData IsNot Nothing AndAlso
                ShinkokushoInputData.HtsB16x06Data IsNot Nothing AndAlso
                0 < ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06.Count Then
                CalcHtsAllNoLimitCheck(Me.UserContext, Me.ShinkokushoInputData)
                Me.SetData(True)
            End If

            If ShinkokushoInputData IsNot Nothing AndAlso
                ((ShinkokushoInputData.HtsB16x06KintoMeisaiData IsNot Nothing AndAlso
                0 < ShinkokushoInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.Count) OrElse
                (ShinkokushoInputData.HtsB16x06IchijiMeisaiData IsNot Nothing AndAlso
                0 < ShinkokushoInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.Count)) Then

                ' If either detail list has rows and CheckData fails, the cursor starts on row 3;
                ' in every other case it starts on row 1.
                If CheckData(Me.ShinkokushoInputData) = False Then  '2020.03.03
                    shtKintoShokyaku.ActivePosition = New Position(0, 3)
                Else
                    shtKintoShokyaku.ActivePosition = New Position(0, 1)
                End If

            Else
                shtKintoShokyaku.ActivePosition = New Position(0, 1)
            End If

            shtKintoShokyaku.TopLeft = New Position(0, 0) '初期位置
            ' F9 is re-enabled here, which pairs with SetF9KeyDisable in PageBeforeSelect.
            SetF9KeyEnable()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    Protected Overrides Function PageSave() As Boolean
        ' The sheet values are collected with GetData(True) before CalcControlHtsB16x06 runs. No
        ' return value is assigned, so the function returns False.
        Me.GetData(True)
        CalcControlHtsB16x06()
    End Function

    Private Sub SetData(ByVal isPageSelect As Boolean)
        '***********************************************************
        '   画面表示中に、別のネットプロファイルが読み込まれた場合、入力データの
        '   保持されているインスタンスの再生成が発生するため、シートで持っていた情報（セルの
        '   情報）は再設定が必要になる。そのため、再取得を行うように対応しました。
        '***********************************************************
        IsSettingData = True

        SetDataB16x06() '更新はここ
        SetDataB16x06Meisai(isPageSelect)  '表示はここ

        IsSettingData = False
    End Sub
#End Region
End Class
End Namespace
