' Runs a column-per-item input sheet (shtKintoShokyaku) alongside a totals sheet
' (shtKintoShokyakuGokei), keeping the two at the same top row whenever either one scrolls. Data
' enters the sheet in PageAfterSelect through SetData, while IsSettingData is raised, and leaves
' it in PageBeforeSelect through PageCheck, then PageSave, which runs GetData(True) and then
' CalcControlHtsB16x06. CalcBeppyoHtsB16x06 recalculates the table after value changes in rows
' 1–2, after leaving a modified cell or the sheet, after an override toggle, on Shift+F8 and after
' a column delete. F6, F7 and F8 add, insert or delete a column; each first writes the sheet back
' with GetData(False), then renumbers the columns and rebuilds the result row. Row 10 is the
' result row, and focus handlers switch its extra function-key set on and off.
Option Strict Off
Option Explicit On
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors


''' <summary>
''' 家具什器備品償却計算表
''' </summary>
''' <remarks></remarks>
Partial Public Class frmHtsB16x06
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Gives the page's HtsData as the return-input type; CType passes Nothing through and throws
    ''' InvalidCastException if HtsData holds any other type.
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            Return CType(HtsData, HtsShinkokushoInputData)
        End Get
    End Property

    Private Sub frmHtsB16x06_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try
            'フォーカス移動設定
            shtKintoShokyaku.Controller.IsFocusMoveOnEnter = False
            ' Enter is left to Sheet_KeyDown, and Tab moves between cells instead of leaving the
            ' sheet, so keyboard navigation stays inside the grid until Sheet_KeyDown decides
            ' otherwise.
            shtKintoShokyaku.Controller.IsCellMoveOnTab = True
            shtKintoShokyaku.Controller.IsMoveOnTab = False
            shtKintoShokyaku.Controller.InitCell()

            '列の合計欄の書式設定変更
            For i As Integer = 0 To shtKintoShokyaku.MaxColumns - 1

                ' Marks row 10 of every column as a result cell, which the Enter, Leave,
                ' EnteredCell and LeaveCell handlers rely on; cells that are already marked are
                ' skipped.
                If Not shtKintoShokyaku.Controller.IsResultCell(New Position(i, 10)) Then
                    shtKintoShokyaku.Controller.SetResultCell(New Position(i, 10), True)
                End If
            Next

        Catch ex As Exception
            ' Like every handler here, it catches all exceptions and only shows a message, so a
            ' failure never escapes the event but leaves any state set before the failure in
            ' place.
            Dim errMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

#Region "シートのイベント処理"
    Private Sub shtKintoShokyaku_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtKintoShokyaku.Scroll
        Try
            ' Keeps the totals sheet at the main sheet's top row; its column is pinned to 0, so
            ' only vertical scrolling is mirrored.
            shtKintoShokyakuGokei.TopLeft = New Position(0, shtKintoShokyaku.TopLeft.Row)
        Catch ex As Exception
            Dim errMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    Private Sub shtKintoShokyakuGokei_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtKintoShokyakuGokei.Scroll
        Try
            ' The reverse link: the main sheet takes the totals sheet's row but keeps its own left
            ' column.
            shtKintoShokyaku.TopLeft = New Position(shtKintoShokyaku.TopLeft.Column, shtKintoShokyakuGokei.TopLeft.Row)
        Catch ex As Exception
            Dim errMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' セルの内容変更後のイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtKintoShokyaku_CellNotify(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtKintoShokyaku.CellNotify
        Try
            If e.Name = CellNotifyEvents.ValueChanged Then

                ' Only edits in rows 1 and 2 trigger an immediate recalculation; changes to other
                ' rows wait for LeaveCell, Leave or Shift+F8.
                If shtKintoShokyaku.ActivePosition.Row = 1 Or shtKintoShokyaku.ActivePosition.Row = 2 Then
                    ' Reassigns the active cell's value to the cell at the active position, then
                    ' recalculates the whole table.
                    shtKintoShokyaku(shtKintoShokyaku.ActivePosition.Column, shtKintoShokyaku.ActivePosition.Row).Value = shtKintoShokyaku.ActiveCell.Value
                    CalcBeppyoHtsB16x06()
                End If
            End If
        Catch ex As Exception
            Dim errMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    Private Sub shtKintoShokyaku_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtKintoShokyaku.KeyDown
        Sheet_KeyDown(sender, e, shtKintoShokyaku)
    End Sub

    ''' <summary>
    ''' キー押下時イベント（共通化）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <param name="shtEx"></param>
    ''' <remarks></remarks>
    Private Sub Sheet_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs, ByVal shtEx As JalnorexSheetEx)
        Dim _this As frmHtsTreePageBase = Me
        Dim completeFlg As Boolean = False
        Dim NumericCnst As Integer = 1
        Try
            ' Enter and Tab walk the sheet column by column, down rows 1 to MaxRows-2 and then to
            ' row 1 of the next column; for example, with MaxRows = 12 the last input row is 10,
            ' so Enter at (0,10) goes to (1,1).
            Select Case e.KeyCode
                Case Keys.Return, Keys.Tab
                    If e.Shift Then
                        ' Going backward from row 1 jumps to the bottom input row of the previous
                        ' column; in column 0 it moves focus to the previous control on the form
                        ' instead.
                        If shtEx.ActivePosition.Row = 1 Then
                            If shtEx.ActivePosition.Column = 0 Then
                                _this.SelectNextControl(shtEx, False, True, True, True)
                            Else
                                shtEx.ActivePosition = New Position(shtEx.ActivePosition.Column - 1, shtEx.MaxRows - 2)
                            End If
                        Else
                            shtEx.KeyAction(KeyAction.PreviousCell)
                        End If
                    Else
                        If shtEx.ActivePosition.Row = shtEx.MaxRows - 2 Then
                            ' In the last column, going forward from the bottom input row leaves
                            ' the sheet for the next control in tab order.
                            If shtEx.ActivePosition.Column = shtEx.MaxColumns - 1 Then
                                _this.SelectNextControl(shtEx, True, True, True, True)
                            Else
                                shtEx.ActivePosition = New Position(shtEx.ActivePosition.Column + 1, 1)
                            End If
                        Else
                            shtEx.KeyAction(KeyAction.NextCell)
                        End If
                    End If
                    ' Marked handled for both directions so the grid's own Enter/Tab movement
                    ' doesn't run after the move made above.
                    e.Handled = True
                Case Keys.Delete

                    ' Delete is blocked only on read-only number cells; editable cells and other
                    ' editor types keep the default behaviour.
                    If TypeOf shtEx.ActiveCell.Editor Is NumberEditor Then
                        '読取専用の数値欄ではDELキーの既定動作を停止する
                        Dim ProcNum As NumberEditor = CType(shtEx.ActiveCell.Editor, NumberEditor)
                        If ProcNum.ReadOnly Then
                            e.Handled = True
                        End If
                    End If
                Case Keys.Up
                    ' In mask-edited cells, Up and Down move to the previous or next cell instead
                    ' of being used by the editor.
                    If TypeOf shtEx.ActiveCell.Editor Is MaskEditor Then
                        If e.KeyCode = Keys.Up Then
                            shtEx.KeyAction(KeyAction.PreviousCell)
                            e.Handled = True
                        End If
                    End If
                Case Keys.Down
                    If TypeOf shtEx.ActiveCell.Editor Is MaskEditor Then
                        If e.KeyCode = Keys.Down Then
                            shtEx.KeyAction(KeyAction.NextCell)
                            e.Handled = True
                        End If
                    End If

            End Select
        Catch ex As Exception
            Dim errMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

#End Region

#Region "追加・挿入・削除時の処理"

    ''' <summary>
    ''' F5キー押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsB16x06_F5KeyDown() Handles Me.F5KeyDown
        Try
            ' F5 flips the active cell's write-only (override) state, so pressing it twice
            ' restores the original state.
            If Not FunctionControler.F5Enabled Then Exit Sub
            Dim pos As Position = shtKintoShokyaku.ActivePosition

            Dim editFlg As Boolean = shtKintoShokyaku.Controller.IsCellWriteOnly(New Position(pos.Column, pos.Row))

            shtKintoShokyaku.Controller.SetCellWriteOnly(New Position(pos.Column, pos.Row), Not editFlg)
        Catch ex As Exception
            Dim errMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F6キー押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsB16x06_F6KeyDown() Handles Me.F6KeyDown
        Try
            If Not FunctionControler.F6Enabled Then Exit Sub

            Dim columnIndex As Integer
            ' IsInsertColumn stays True while the column is added, and GetData(False) writes
            ' current sheet values back to the data before the column layout changes.
            IsInsertColumn = True
            GetData(False)
            ' A return value of -1 means no column was added, and then nothing below is redrawn or
            ' reset.
            columnIndex = HtsCommon.AddColumn(Me, shtKintoShokyaku, 1)
            If columnIndex > -1 Then
                ' Redraw is off while columns are renumbered and the result row is rebuilt, so the
                ' sheet repaints once at the end.
                shtKintoShokyaku.Redraw = False
                ReWriteColNumber(columnIndex)
                ' 追加された列にアクティブポジションを設定
                shtKintoShokyaku.ActivePosition = New Position(columnIndex, 1)
                ' The append path passes MaxColumns to ReSetResultInsertRow, while the insert path
                ' in F7 passes the inserted column's index.
                ReSetResultInsertRow(shtKintoShokyaku.MaxColumns)
                ' The new column is set up with DBNull as its value, so it starts empty.
                ChangeMeisaiSetting(columnIndex, DBNull.Value)
                shtKintoShokyaku.Redraw = True
            End If
            IsInsertColumn = False
        Catch ex As Exception
            Dim errMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F7キー押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsB16x06_F7KeyDown() Handles Me.F7KeyDown
        Try
            If Not FunctionControler.F7Enabled Then Exit Sub

            Dim columnIndex As Integer
            IsInsertColumn = True
            GetData(False)
            ' Same sequence as F6, except the column is inserted at the position
            ' HtsCommon.InsertColumn returns rather than appended.
            columnIndex = HtsCommon.InsertColumn(Me, shtKintoShokyaku, 1)
            If columnIndex > -1 Then
                shtKintoShokyaku.Redraw = False
                ReWriteColNumber(columnIndex)
                ' 追加された列にアクティブポジションを設定
                shtKintoShokyaku.ActivePosition = New Position(columnIndex, 1)
                ' Rebuilds the result row for the inserted column index, after renumbering.
                ReSetResultInsertRow(columnIndex)
                ChangeMeisaiSetting(columnIndex, DBNull.Value)
                shtKintoShokyaku.Redraw = True
            End If
            IsInsertColumn = False
        Catch ex As Exception
            Dim errMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F8キー押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsB16x06_F8KeyDown() Handles Me.F8KeyDown
        Try
            If Not FunctionControler.F8Enabled Then Exit Sub

            Dim columnIndex As Integer
            Dim activeColumn As Integer

            GetData(False)
            ' The active column is read before DeleteColumn runs, because the deletion can change
            ' the active position; ReSetResultDeleteRow needs the column that was deleted.
            activeColumn = shtKintoShokyaku.ActivePosition.Column
            columnIndex = HtsCommon.DeleteColumn(Me, shtKintoShokyaku, 1, 3)
            If columnIndex > -1 Then
                shtKintoShokyaku.Redraw = False
                ReWriteColNumber(columnIndex)
                ' 同一列にアクティブポジションを設定
                shtKintoShokyaku.ActivePosition = New Position(columnIndex, 1)
                ReSetResultDeleteRow(activeColumn)
            End If
            ' Recalculation runs whether or not a column was removed, so the totals always match
            ' the sheet after F8.
            CalcBeppyoHtsB16x06()
            ' Redraw was turned off only when a column was deleted, so it is turned back on only
            ' in that case.
            If shtKintoShokyaku.Redraw = False Then
                shtKintoShokyaku.Redraw = True
            End If
        Catch ex As Exception
            Dim errMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Shift+F6キー押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsB16x06_SF6KeyDown() Handles Me.SF6KeyDown
        Try
            If Not FunctionControler.SF6Enabled Then Exit Sub

            '前列ページスクロール処理を実行する
            HtsCommon.PageScrollColumn(shtKintoShokyaku, True, 1, -1)
        Catch ex As Exception
            Dim errMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Shift+F7キー押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsB16x06_SF7KeyDown() Handles Me.SF7KeyDown
        Try
            If Not FunctionControler.SF7Enabled Then Exit Sub

            '次列ページスクロール処理を実行する
            HtsCommon.PageScrollColumn(shtKintoShokyaku, False, 1, -1)
        Catch ex As Exception
            Dim errMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Shift+F8キー押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsB16x06_SF8KeyDown() Handles Me.SF8KeyDown
        Try
            If Not FunctionControler.SF8Enabled Then Exit Sub

            'SF8KeyDown処理を実行する
            If shtKintoShokyaku.Modified Then
                CalcBeppyoHtsB16x06()
                shtKintoShokyaku.Modified = False
            End If
        Catch ex As Exception
            Dim errMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "フォーカスイベント処理"


    ''' <summary>
    ''' シートEnter処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtKintoShokyaku_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtKintoShokyaku.Enter
        Try

            ' Function keys are enabled for the sheet as a whole; the result-row set is added only
            ' when focus lands on row 10.
            EnabledFunction()
            If shtKintoShokyaku.ActivePosition.Row = 10 Then
                EnabledFunctionResult()
            End If

        Catch ex As Exception
            Dim errMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' シートLeave処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtKintoShokyaku_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtKintoShokyaku.Leave
        ' The position is read before any handler code runs and is used later to decide whether
        ' recalculation is needed.
        Dim position As Position = shtKintoShokyaku.ActivePosition
        Try
            DisabledFunction()
            If shtKintoShokyaku.ActivePosition.Row = 10 Then
                DisabledFunctionResult()
            End If

            ' Recalculation needs both a modified cell and a position IsCalcCallNeed accepts;
            ' clearing Modified stops LeaveCell and Leave from both recalculating the same edit.
            If IsCalcCallNeed(position.Column, position.Row) AndAlso shtKintoShokyaku.Modified Then
                CalcBeppyoHtsB16x06()
                shtKintoShokyaku.Modified = False
            End If

        Catch ex As Exception

            Dim errMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub

    Private Sub shtKintoShokyaku_EnteredCell(ByVal sender As Object, ByVal e As EventArgs) Handles shtKintoShokyaku.EnteredCell
        ' Modified is reset on every cell entry, so it later reflects only edits made in the cell
        ' being left.
        IsLeavingCell = False
        shtKintoShokyaku.Modified = False
        Try
            EnabledFunction()
            ' Unlike Enter and Leave, this also requires the cell to be a result cell before the
            ' result-row functions are enabled.
            If shtKintoShokyaku.ActivePosition.Row = 10 AndAlso shtKintoShokyaku.Controller.IsResultCell(shtKintoShokyaku.ActivePosition) Then
                EnabledFunctionResult()
            End If
        Catch ex As Exception
            Dim errMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub

    Private Sub shtKintoShokyaku_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtKintoShokyaku.LeaveCell
        IsLeavingCell = True
        Try
            Dim pos As Position = shtKintoShokyaku.ActivePosition
            DisabledFunction()

            ' Result-row functions are disabled only when leaving from row 10, matching where
            ' EnteredCell enabled them.
            If shtKintoShokyaku.ActivePosition.Row = 10 Then
                DisabledFunctionResult()
            End If

            ' Uses the active position as it stands when LeaveCell fires to decide on
            ' recalculation, with the same Modified rule as the Leave handler.
            Dim position As Position = shtKintoShokyaku.ActivePosition
            If IsCalcCallNeed(position.Column, position.Row) AndAlso shtKintoShokyaku.Modified Then
                CalcBeppyoHtsB16x06()
                shtKintoShokyaku.Modified = False
            End If
        Catch ex As Exception

            Dim errMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub
#End Region

#Region "上書きモード時の処理"

    Private Sub shtKintoShokyaku_OverWriteCheckedChanged(ByVal CellPosition As GrapeCity.Win.ElTabelle.Position) Handles shtKintoShokyaku.OverWriteCheckedChanged
        Try
            ' SetData raises IsSettingData while it loads values, so override changes caused by
            ' loading don't trigger recalculation.
            If IsSettingData = True Then Exit Sub
            '上書き処理開始
            If shtKintoShokyaku.Controller.IsCellWriteOnly(CellPosition) = False Then
                CalcBeppyoHtsB16x06()
            End If

        Catch ex As Exception
            Dim errMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "ボタン制御"

#End Region

#Region "画面操作"
#Region "ProcessDialogKey"

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' Tab from the confirmation button goes straight into the first input cell (column 0, row
        ' 1) instead of the next control.
        If Me.ActiveControl.Name = btnAffirmation.Name AndAlso keyData = Keys.Tab Then

            shtKintoShokyaku.ActivePosition = New Position(0, 1)
            shtKintoShokyaku.Focus()
            Return True

        ElseIf Me.ActiveControl.Name = btnAffirmation.Name AndAlso keyData = Keys.Shift + Keys.Tab Then
            shtKintoShokyaku.ActivePosition = New Position(shtKintoShokyaku.MaxColumns - 1, 23)
            shtKintoShokyaku.Focus()

            Return True

        Else
            ' All other keys and controls keep the base form's dialog-key handling.
            Return MyBase.ProcessDialogKey(keyData)
        End If
    End Function
#End Region

#End Region

#Region "ページの移動"

#Region "ページ離脱時アクション"
    Private Sub shtKintoShokyaku_EnterEdit(ByVal sender As Object, ByVal e As EnterEditEventArgs) Handles shtKintoShokyaku.EnterEdit
        Try
            ' Passes the edited row to SetScroll each time editing starts.
            SetScroll(shtKintoShokyaku.ActivePosition.Row)
        Catch ex As Exception
            Dim errMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' 画面の移動前処理
    ''' </summary>
    ''' <returns>画面の移動中止:True</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean

        Try

            ' A True result from PageCheck cancels the page change before anything is saved.
            If PageCheck() Then
                Return True
            End If
            ' Saving and disabling F9 happen only when the check passes; PageSave's return value
            ' isn't used here.
            PageSave()

            Call SetF9KeyDisable()

        Catch ex As Exception
            Dim errMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

        ' Reached after a successful save and also after an exception, so an error shows a message
        ' but doesn't cancel the page change.
        Return False

    End Function

#End Region

#Region "ページ表示開始時アクション"

    Protected Overrides Sub PageAfterSelect()
        Try

            ' Totals are recalculated across all the data and the sheet is filled only when this
            ' page's main table has rows; otherwise the sheet is left as it is.
            If Not ShinkokushoInputData Is Nothing AndAlso Not ShinkokushoInputData.HtsB16x06Data Is Nothing AndAlso ShinkokushoInputData.HtsB16x06Data.M_HtsB16x06.Count > 0 Then
                HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)
                SetData(True)
            End If

            ' When detail rows exist and CheckData fails, the cursor starts at row 3 of column 0
            ' rather than the usual first input row 1.
            If ShinkokushoInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.Count > 0 OrElse ShinkokushoInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.Count > 0 Then
                If Not CheckData(ShinkokushoInputData) Then
                    'データチェック
                    shtKintoShokyaku.ActivePosition = New Position(0, 3)
                Else
                    '控除額入力欄にアクティブポジションを設定
                    shtKintoShokyaku.ActivePosition = New Position(0, 1)
                End If
            Else
                '控除額入力欄にアクティブポジションを設定
                shtKintoShokyaku.ActivePosition = New Position(0, 1)
            End If
            ' Scrolls back to the top-left corner whatever position was chosen above; the totals
            ' sheet follows through the Scroll link.
            shtKintoShokyaku.TopLeft = New Position(0, 0)
            ' Enables F9 on entry, paired with SetF9KeyDisable on a successful leave in
            ' PageBeforeSelect.
            Call SetF9KeyEnable()

        Catch ex As Exception
            Dim errMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "画面項目からデータを保存"
    ''' <summary>
    ''' 画面項目からデータを保存する
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean
        ' Writes the sheet into the data with GetData(True), then runs CalcControlHtsB16x06 on the
        ' saved values; the order matters because the calculation reads the data, not the sheet.
        GetData(True)
        CalcControlHtsB16x06()
    End Function
#End Region
#End Region

#Region "画面設定処理"
    ''' <summary>
    ''' データをシートに設定する
    ''' </summary>
    ''' <param name="isPageSelect"></param>
    ''' <remarks></remarks>
    Private Sub SetData(ByVal isPageSelect As Boolean)
        'データ設定中はイベントを動作させないよう設定
        IsSettingData = True

        '控除額シート

        SetDataB16x06()
        ' The main table is loaded first, then the detail rows, with isPageSelect passed on to the
        ' detail load.
        SetDataB16x06Meisai(isPageSelect)

        ' Once the flag is lowered, handlers such as OverWriteCheckedChanged recalculate on user
        ' changes again.
        IsSettingData = False
    End Sub

#End Region
End Class
