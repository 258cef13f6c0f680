' Handles the page switch, keyboard navigation and input-guide handling for the
' shtSaigaiSonshitsuMeisai grid and the txtHigaiKaifukuGakuTokubetsuKanjoJodan editor. Edits in
' six grid columns, or in the editor, set a Modified flag. Leaving the cell, the grid or the
' editor then calls CalcBeppyo and clears the flag, so each edit triggers one recalculation. Cell
' moves are reported to guiShuruiObserver, which is created in Load. GuideClose reads the
' observer's result to write the chosen name and pick the next cell. F6/F7/F8 set
' isFunctionShoriKbn while they add, insert or delete rows, and GuideClose reads that flag.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library
Imports System.Data
Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsSaigaiSonshitsu
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

#Region "フィールド"

    ' 入力ガイドオブザーバー

    ' 機能処理フラグ

#End Region

#Region "画面固有メソッドのオーバーライド"

    ''' <summary>
    ''' 画面切替処理（PageBeforSelect）
    ''' </summary>
    ''' <returns>False:画面切替　True:画面遷移中止</returns>
    Protected Overrides Function PageBeforeSelect() As Boolean

        ' Returning True keeps the current page; returning False lets the switch go ahead.
        Try
            Dim Canceled As Boolean
            Canceled = MyBase.PageCheck()

            ' When the base check cancels, the method returns before PageSave, so nothing on this
            ' page is saved.
            If Canceled = True Then
                Return True
            End If

            '前ページ処理
            Me.PageSave()

            ' F9ボタンを使用不可にする
            SetF9KeyDisable()
            ' F9 and SF9 are turned off only after the save, so the next page starts with neither
            ' key active.
            UclBaseFunction.SF9KeyText = String.Empty
            UclBaseFunction.SF9Enabled = False
        Catch ex As Exception
            ' An exception is only shown to the user, and execution still reaches Return False, so
            ' the page switch continues after a failed save.
            Dim Message As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

        ' Reached both on success and after a caught exception.
        Return False

    End Function

    ''' <summary>
    ''' Reads the screen into the data with GetData(True), then runs CalcControl. The function has
    ''' no Return statement, so it yields the Boolean default False; PageBeforeSelect ignores that
    ''' value.
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean
        ' GetData runs before CalcControl, so CalcControl runs after the screen values have been
        ' read.
        Me.GetData(True)
        Me.CalcControl()
    End Function
#End Region

#Region "イベントハンドラのオーバーライド"

    ''' <summary>ダイアログキー処理をする関数</summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' Only btnAffirmation gets special key handling; every other control gets the base
        ' behaviour unchanged.
        If Not (Me.ActiveControl Is btnAffirmation) Then
            Return MyBase.ProcessDialogKey(keyData)
        End If

        ' 全データ削除などの処理
        If Not (keyData = System.Windows.Forms.Keys.Tab) Then
            ' Keys.Back (8) Or Keys.LButton (1) equals the Tab key value 9, and adding
            ' Keys.MButton (4) gives 13, the Enter value. Together with Shift, the two tests match
            ' Shift+Tab and Shift+Enter. Any other non-Tab key goes to the base handler.
            If Not (keyData = (Keys.Shift _
                        Or Keys.Back _
                        Or Keys.LButton) Or keyData = (Keys.Shift _
                        Or Keys.MButton _
                        Or Keys.Back _
                        Or Keys.LButton)) Then
                ' MyBase.ProcessDialogKeyを呼び出さなければ、Enterキーは下のコントロールに渡されない
                Return MyBase.ProcessDialogKey(keyData)
            End If

            ' Shift+Tab or Shift+Enter on the button moves back to the numeric editor. Returning
            ' True stops the base class from moving focus a second time.
            txtHigaiKaifukuGakuTokubetsuKanjoJodan.Focus()
            Return True
        End If

        ' A plain Tab on the button wraps forward to the grid's first cell, column 0 and row 0.
        shtSaigaiSonshitsuMeisai.ActivePosition = _
            New GrapeCity.Win.ElTabelle.Position(0, 0)
        shtSaigaiSonshitsuMeisai.Focus()
        Return True

    End Function

    ''' <summary>
    ''' Sets up the grid's key behaviour, row heights and the guide title, then creates the observer
    ''' that the LeaveCell and GuideClose handlers rely on.
    ''' </summary>
    Private Sub frmHtsSaigaiSonshitsu_Load( _
        ByVal sender As Object, _
        ByVal e As System.EventArgs) _
        Handles MyBase.Load

        Try
            ' Enter does not move focus out of the grid, and Tab moves between cells. Leaving the
            ' grid at its edges is handled in KeyDown.
            Me.shtSaigaiSonshitsuMeisai.Controller.IsFocusMoveOnEnter = False
            Me.shtSaigaiSonshitsuMeisai.Controller.IsCellMoveOnTab = True
            Me.shtSaigaiSonshitsuMeisai.Controller.IsMoveOnTab = False

            Me.shtSaigaiSonshitsuMeisai.Controller.InitCell()

            ' All rows are given row 0's height, so the grid must have at least one row when the
            ' form loads.
            Me.shtSaigaiSonshitsuMeisai.Rows.SetAllRowsHeight( _
                Me.shtSaigaiSonshitsuMeisai.Rows(0).Height)

            ' 説明欄のタイトル設定
            Me.guiShurui.GuideTitle = HtsGuideObserver.GetKomokuGuideTitle( _
                UserContext _
                , Me.ShinkokushoInputData.CmmKomokuGuideData _
                , HtsGuideObserver.KomokuGuideShurui.ShuruiB16 _
                )

            ' 種類用説明欄オブザーバーの準備
            Me.guiShuruiObserver = New HtsGuideObserver(Me, Me.guiShurui)

            ' 初期変更フラグ設定
            Me.shtSaigaiSonshitsuMeisai.Modified = False

        Catch ex As Exception
            Dim Message As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 至急対応No.8　行を挿入してもフォーカス位置が正しくない不具合対応
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtSaigaiSonshitsuMeisai_Enter( _
    ByVal sender As Object,
    ByVal e As System.EventArgs) _
    Handles shtSaigaiSonshitsuMeisai.Enter

        ' The guide's function-key state is set only when focus enters on the ShisanShuruiGaido
        ' column. The general function buttons are set on every entry.
        Try
            If Me.shtSaigaiSonshitsuMeisai.ActivePosition.Column = SheetColumnIndex.ShisanShuruiGaido Then
                Me.EstablishFunctionButtonGuide(sender)
            End If
            Me.EstablishFunctionButton(sender)

        Catch ex As Exception
            Dim Message As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    Private Sub shtSaigaiSonshitsuMeisai_EnteredCell( _
        ByVal sender As Object, _
        ByVal e As System.EventArgs) _
        Handles shtSaigaiSonshitsuMeisai.EnteredCell

        ' Repeats the Enter logic for each cell move inside the grid, so the function keys follow
        ' the active column.
        Try
            If Me.shtSaigaiSonshitsuMeisai.ActivePosition.Column = SheetColumnIndex.ShisanShuruiGaido Then
                Me.EstablishFunctionButtonGuide(sender)
            End If
            Me.EstablishFunctionButton(sender)
        Catch ex As Exception
            ' Unlike the other handlers, this one passes ex.Message and ex straight to
            ' ShowErrorMessage without going through HtsCommon.GetErrorMessage.
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    Private Sub shtSaigaiSonshitsuMeisai_Leave( _
        ByVal sender As Object, _
        ByVal e As System.EventArgs) _
        Handles shtSaigaiSonshitsuMeisai.Leave

        ' Undoes what Enter set up, then recalculates if the user edited one of the six columns
        ' that feed CalcBeppyo.
        Try

            If Me.shtSaigaiSonshitsuMeisai.ActivePosition.Column = SheetColumnIndex.ShisanShuruiGaido Then
                Me.CancellationFunctionButtonGuide(sender)
            End If
            Me.CancellationFunctionButton(sender)

            ' ActivePosition still points at the cell being left, so the column test checks the
            ' column the user just edited.
            Dim WriteIndex As GrapeCity.Win.ElTabelle.Position = Me.shtSaigaiSonshitsuMeisai.ActivePosition


            If WriteIndex.Column = SheetColumnIndex.ShisanShuruiKbn _
            OrElse WriteIndex.Column = SheetColumnIndex.SaigaiMaeChoboGaku _
            OrElse WriteIndex.Column = SheetColumnIndex.ShisanMesshitsuGaku _
            OrElse WriteIndex.Column = SheetColumnIndex.HigaiKaifukuHiyouGaku _
            OrElse WriteIndex.Column = SheetColumnIndex.HigaiBoshiGaku _
            OrElse WriteIndex.Column = SheetColumnIndex.HokenKinOrSongaiBaishoKinGaku _
            Then
                ' Recalculates only when the grid is marked Modified, then clears the flag. A
                ' second Leave with no new edit therefore does not recompute.
                If Me.shtSaigaiSonshitsuMeisai.Modified Then
                    Me.CalcBeppyo()
                    Me.shtSaigaiSonshitsuMeisai.Modified = False
                End If
            End If

        Catch ex As Exception
            Dim Message As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    Private Sub shtSaigaiSonshitsuMeisai_LeaveCell( _
        ByVal sender As Object, _
        ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) _
        Handles shtSaigaiSonshitsuMeisai.LeaveCell

        Try

            ' Runs the same recalculation test as Leave, once per cell, and then tells the
            ' observer how the cell was left.
            If Me.shtSaigaiSonshitsuMeisai.ActivePosition.Column = SheetColumnIndex.ShisanShuruiGaido Then
                Me.CancellationFunctionButtonGuide(sender)
            End If

            Dim WriteIndex As GrapeCity.Win.ElTabelle.Position = Me.shtSaigaiSonshitsuMeisai.ActivePosition


            If WriteIndex.Column = SheetColumnIndex.ShisanShuruiKbn _
            OrElse WriteIndex.Column = SheetColumnIndex.SaigaiMaeChoboGaku _
            OrElse WriteIndex.Column = SheetColumnIndex.ShisanMesshitsuGaku _
            OrElse WriteIndex.Column = SheetColumnIndex.HigaiKaifukuHiyouGaku _
            OrElse WriteIndex.Column = SheetColumnIndex.HigaiBoshiGaku _
            OrElse WriteIndex.Column = SheetColumnIndex.HokenKinOrSongaiBaishoKinGaku _
            Then
                If Me.shtSaigaiSonshitsuMeisai.Modified Then
                    Me.CalcBeppyo()
                    Me.shtSaigaiSonshitsuMeisai.Modified = False
                End If
            End If

            ' マウス左クリックの処理
            If e.MoveStatus = 99 _
            AndAlso Me.shtSaigaiSonshitsuMeisai.Focused Then
                ' Each movement case is honoured only while the grid has focus, and returns after
                ' one notification. Any other MoveStatus value sends nothing to the observer.
                guiShuruiObserver.Notify( _
                    HtsGuideObserver.NotifyShurui.MoveStatusMouseClick)
                Return
            End If

            ' シフトキー＋Tabキーの処理
            If e.MoveStatus = 2 _
            AndAlso Me.shtSaigaiSonshitsuMeisai.Focused Then
                guiShuruiObserver.Notify( _
                    HtsGuideObserver.NotifyShurui.PrevCell)
                Return
            End If

            ' Tabキー、Enterキーの処理
            If e.MoveStatus = 3 _
            AndAlso Me.shtSaigaiSonshitsuMeisai.Focused Then
                guiShuruiObserver.Notify( _
                    HtsGuideObserver.NotifyShurui.NextCell)
                Return
            End If

        Catch ex As Exception
            Dim Message As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' The sender is cast to JalnorexNumericEditor, so this handler can only be attached to that
    ''' editor type. CalcBeppyo runs only when the value changed, and Modified is then cleared so
    ''' that focusing in and out again does not recompute.
    ''' </summary>
    Private Sub NumericEditor_Validated( _
        ByVal sender As Object, _
        ByVal e As System.EventArgs) _
        Handles _
        txtHigaiKaifukuGakuTokubetsuKanjoJodan.Validated

        Try
            Dim CurrentTextBox As JalnorexNumericEditor = _
                CType(sender, JalnorexNumericEditor)

            If CurrentTextBox.Modified Then
                Me.CalcBeppyo()
                CurrentTextBox.Modified = False
            End If
        Catch ex As Exception
            Dim Message As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Handles Enter and Tab in the grid itself: it leaves the grid at the first and last cells,
    ''' skips the guide column, and otherwise moves one cell.
    ''' </summary>
    Private Sub shtSaigaiSonshitsuMeisai_KeyDown( _
        ByVal sender As Object, _
        ByVal e As System.Windows.Forms.KeyEventArgs) _
        Handles shtSaigaiSonshitsuMeisai.KeyDown

        Try

            With Me.shtSaigaiSonshitsuMeisai


                If e.KeyCode = Keys.Enter _
                OrElse e.KeyCode = Keys.Tab Then

                    ' Ctrl+Enter and Ctrl+Tab are left to the grid's default handling.
                    If e.Control Then
                        Return
                    End If

                    ' Forward movement from the last cell leaves the grid. For example, with 4
                    ' rows the test matches row 3 in the last column. Focus() after
                    ' SelectNextControl sets the final target to the editor whatever control
                    ' SelectNextControl picked.
                    If Me.shtSaigaiSonshitsuMeisai.ActivePosition.Row = Me.shtSaigaiSonshitsuMeisai.MaxRows - 1 _
                    AndAlso Me.shtSaigaiSonshitsuMeisai.ActivePosition.Column = Me.shtSaigaiSonshitsuMeisai.MaxColumns - 1 _
                    AndAlso Not e.Shift Then
                        Me.SelectNextControl(Me.shtSaigaiSonshitsuMeisai, _
                                                True, True, True, True)
                        Me.txtHigaiKaifukuGakuTokubetsuKanjoJodan.Focus()

                        e.Handled = True
                        Return
                    End If

                    ' Shift with Enter or Tab on the first cell leaves the grid backwards to
                    ' btnAffirmation. This is the mirror of the button's Tab handling in
                    ' ProcessDialogKey.
                    If Me.shtSaigaiSonshitsuMeisai.ActivePosition.Row = 0 _
                    AndAlso Me.shtSaigaiSonshitsuMeisai.ActivePosition.Column = 0 _
                    AndAlso e.Shift Then
                        Me.SelectNextControl(Me.shtSaigaiSonshitsuMeisai, _
                                                False, True, True, True)
                        Me.btnAffirmation.Focus()

                        e.Handled = True
                        Return
                    End If

                    If Me.shtSaigaiSonshitsuMeisai.ActivePosition.Column = 0 _
                    AndAlso Me.shtSaigaiSonshitsuMeisai.ActivePosition.Row = 0 _
                    AndAlso e.Shift Then
                        If e.KeyCode = System.Windows.Forms.Keys.Enter _
                        OrElse e.KeyCode = System.Windows.Forms.Keys.Tab Then
                            guiShuruiObserver.Notify( _
                            HtsGuideObserver.NotifyShurui.ShiftEnterOrTabKeyDown)
                            e.Handled = True
                            Return
                        End If
                    End If

                    ' On the guide column the key is left unhandled, so e.Handled stays False and
                    ' the grid processes it itself.
                    If Me.shtSaigaiSonshitsuMeisai.ActivePosition.Column = SheetColumnIndex.ShisanShuruiGaido Then
                        'Function_Enterのあと入力ガイドから行を移すとタイミングによりnoをクリアしないため
                        'ここで処理する
                        Return
                    End If

                    ' Everywhere else the move is done explicitly. Setting Handled to True stops
                    ' the grid from moving the cell a second time.
                    If e.Shift Then
                        Me.shtSaigaiSonshitsuMeisai.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.PreviousCell)
                    Else
                        Me.shtSaigaiSonshitsuMeisai.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.NextCell)
                    End If

                    e.Handled = True

                End If

            End With

        Catch ex As Exception
            Dim Message As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub


#End Region

    ''' <summary>
    ''' Shift+Tab or Shift+Enter from the editor goes back into the grid. Tab or Enter goes forward
    ''' to btnAffirmation, which closes the loop used by ProcessDialogKey and KeyDown.
    ''' </summary>
    Private Sub txtHigaiKaifukuGakuTokubetsuKanjoJodan_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtHigaiKaifukuGakuTokubetsuKanjoJodan.KeyExit

        Try

            ' Holds the index of the grid's last row for the backward jump.
            Dim rowCnt As Integer
            With Me.shtSaigaiSonshitsuMeisai
                If e.Key = GrapeCity.Win.Input.ExitKeys.ShiftTab _
                    Or e.Key = GrapeCity.Win.Input.ExitKeys.ShiftEnter Then
                    ' 一覧の前項目に移動する
                    btnAffirmation.Focus()
                    'シートの行数を取得
                    rowCnt = .Rows.Count - 1
                    ' The Position takes the column first, so this is column index 8 of the last
                    ' row. For example, 4 rows gives rowCnt 3 and Position(8, 3).
                    .ActivePosition = New GrapeCity.Win.ElTabelle.Position(8, rowCnt)
                    .Focus()

                ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.Tab _
                    OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                    btnAffirmation.Focus()
                End If
            End With


        Catch ex As Exception
            Dim Message As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#Region "入力ガイドの変化を検知してオブザーバーに通知するメソッド"

    ''' <summary>
    ''' Adds a guide entry under ShuruiB16, keyed by the text in column 0 of the active row.
    ''' </summary>
    Private Sub guiShurui_AddGuide(ByVal AddText As String, ByVal SelectData As JalnorexGuide.GuideRowData) Handles guiShurui.AddGuide

        Try
            Dim Key1 As String
            With shtSaigaiSonshitsuMeisai
                Key1 = .Item(0, .ActivePosition.Row).Text
            End With

            HtsCommon.AddKomokuGuide(UserContext, _
                                     guiShurui, _
                                     ShinkokushoInputData.CmmKomokuGuideData, _
                                     HtsCommon.KomokuGuideNumber.ShuruiB16, _
                                     Key1)
        Catch ex As Exception
            Dim Message As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Applies the guide's result to the active row: it writes the selected name and moves the
    ''' cursor as the observer decides.
    ''' </summary>
    Private Sub guiShurui_GuideClose( _
        ByVal SelectData As Jalnorex.Pap05.Framework.UI.JalnorexGuide.GuideRowData, _
        ByVal IsOKClose As Boolean) _
        Handles guiShurui.GuideClose

        Try
            With Me.shtSaigaiSonshitsuMeisai

                ' Redraw is turned off and any cell edit is cancelled before the cell is changed,
                ' so the written text is not overwritten by an open editor.
                .Redraw = False
                .KeyAction(GrapeCity.Win.ElTabelle.KeyAction.CancelMode)

                ' The row is captured before any ActivePosition change below, so the write and the
                ' final clear both target the row the guide was opened for.
                Dim WriteIndex As GrapeCity.Win.ElTabelle.Position = .ActivePosition

                ' 入力ガイドオブザーバーからの返り値を受け取る
                Dim ReturnValues As HtsGuideObserver.GuideResult = Me.guiShuruiObserver.GetGuideCloseInfo(SelectData, IsOKClose)

                ' The name goes into the ShisanShurui column only when the observer reports a
                ' selection. Cancelling the guide leaves the existing text unchanged.
                If ReturnValues.NameSelected Then
                    Me.shtSaigaiSonshitsuMeisai.Item(SheetColumnIndex.ShisanShurui, WriteIndex.Row).Text = SelectData.Name
                End If

                Select Case ReturnValues.FocusInfo
                    Case HtsGuideObserver.FocusMethod.PrevControl
                        Me.shtSaigaiSonshitsuMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, WriteIndex.Row)

                    Case HtsGuideObserver.FocusMethod.NameControl
                        ' Skipped while F6, F7 or F8 is running, so the row operation's own cursor
                        ' placement is not overridden.
                        If isFunctionShoriKbn = False Then
                            Me.shtSaigaiSonshitsuMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.Position(SheetColumnIndex.ShisanShurui, WriteIndex.Row)
                        End If

                    Case HtsGuideObserver.FocusMethod.NextControl
                        ' A non-empty name moves on to SaigaiMaeChoboGaku, while an empty name
                        ' keeps the cursor on ShisanShurui so a type can still be entered.
                        If SelectData.Name <> "" Then
                            Me.shtSaigaiSonshitsuMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.Position(SheetColumnIndex.SaigaiMaeChoboGaku, WriteIndex.Row)
                        ElseIf SelectData.Name = "" Then
                            Me.shtSaigaiSonshitsuMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.Position(SheetColumnIndex.ShisanShurui, WriteIndex.Row)
                        End If
                    ' After a mouse click the cursor stays where the user clicked.
                    Case HtsGuideObserver.FocusMethod.MouseClick

                End Select

                ' Column 1 of the row is cleared on every close, whichever focus case applied.
                Me.shtSaigaiSonshitsuMeisai.Item(1, WriteIndex.Row).Value = Nothing
                .Redraw = True
            End With
        Catch ex As Exception
            Dim Message As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Adds a row through HtsCommon.AddFlexibleRow and puts the cursor in column 0 of the row it
    ''' returns.
    ''' </summary>
    Private Sub frmHtsSaigaiSonshitsu_F6KeyDown() Handles Me.F6KeyDown

        Try

            ' A disabled F6 does nothing, even when the key event is raised.
            If Not Me.UclBaseFunction.F6Enabled Then
                Return
            End If

            ' The flag is set for the whole operation and reset in Finally, even when an exception
            ' occurs, so GuideClose's NameControl case is blocked only during this call.
            isFunctionShoriKbn = True
            Dim CursorRow As Integer = HtsCommon.AddFlexibleRow(Me, Me.shtSaigaiSonshitsuMeisai, 1)
            Me.shtSaigaiSonshitsuMeisai.ActivePosition = _
                New GrapeCity.Win.ElTabelle.Position(0, CursorRow)


        Catch ex As Exception
            Dim Message As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            isFunctionShoriKbn = False
        End Try

    End Sub

    ''' <summary>
    ''' Inserts a row through HtsCommon.InsertFlexibleRow, then leaves edit mode before moving the
    ''' cursor to column 0 of the returned row.
    ''' </summary>
    Private Sub frmHtsSaigaiSonshitsu_F7KeyDown() Handles Me.F7KeyDown

        Try

            If Not Me.UclBaseFunction.F7Enabled Then
                Return
            End If

            isFunctionShoriKbn = True
            Dim CursorRow As Integer = HtsCommon.InsertFlexibleRow(Me, Me.shtSaigaiSonshitsuMeisai, 1)
            ' Edit mode is cancelled before ActivePosition changes, so an open cell editor does
            ' not stay on the old cell.
            Me.shtSaigaiSonshitsuMeisai.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.CancelMode)
            Me.shtSaigaiSonshitsuMeisai.ActivePosition = _
                New GrapeCity.Win.ElTabelle.Position(0, CursorRow)

        Catch ex As Exception
            Dim Message As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            isFunctionShoriKbn = False
        End Try

    End Sub

    ''' <summary>
    ''' Deletes a row through HtsCommon.DeleteFlexibleRow. The totals are recalculated only when a
    ''' row index comes back.
    ''' </summary>
    Private Sub frmHtsSaigaiSonshitsu_F8KeyDown() Handles Me.F8KeyDown

        Try

            If Not Me.UclBaseFunction.F8Enabled Then
                Return
            End If

            isFunctionShoriKbn = True
            Dim RowIndex As Integer = _
                HtsCommon.DeleteFlexibleRow(Me, Me.shtSaigaiSonshitsuMeisai, 1, 4)
            ' A negative result skips both the cursor move and CalcBeppyo. A zero or positive
            ' result places the cursor in column 0 of that row and recalculates the totals.
            If RowIndex >= 0 Then
                Me.shtSaigaiSonshitsuMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, RowIndex)
                Me.CalcBeppyo()
            End If

        Catch ex As Exception
            Dim Message As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            isFunctionShoriKbn = False
        End Try

    End Sub

#End Region

#Region "ファンクションキーのオーバーライド"

    ''' <summary>
    ''' Scrolls the guide list forward, but only while the cursor is on the guide column.
    ''' </summary>
    Private Sub MySF2KeyDown() Handles Me.SF2KeyDown

        Try
            If Not Me.FunctionControler.SF2Enabled Then
                Return
            End If

            If Me.shtSaigaiSonshitsuMeisai.ActivePosition.Column = SheetColumnIndex.ShisanShuruiGaido Then
                Me.guiShurui.PageScroll(True)
            End If

        Catch ex As Exception
            ' Unlike most handlers here, the error is wrapped in Pap05Exception and rethrown
            ' rather than shown.
            Throw New Pap05Exception("入力ガイドの案内前進でエラーが発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' Scrolls the guide list backward under the same column condition, and rethrows errors the
    ''' same way.
    ''' </summary>
    Private Sub MySF3KeyDown() Handles Me.SF3KeyDown

        Try
            If Not Me.FunctionControler.SF3Enabled Then
                Return
            End If

            If Me.shtSaigaiSonshitsuMeisai.ActivePosition.Column = SheetColumnIndex.ShisanShuruiGaido Then
                Me.guiShurui.PageScroll(False)
            End If

        Catch ex As Exception
            Throw New Pap05Exception("入力ガイドの案内後退でエラーが発生しました。", ex)
        End Try

    End Sub
#End Region

    ''' <summary>
    ''' Pages the grid forward. Unlike SF2 and SF3, there is no enabled-state check.
    ''' </summary>
    Private Sub frmHtsSaigaiSonshitsu_SF6KeyDown() Handles Me.SF6KeyDown

        Try
            Me.shtSaigaiSonshitsuMeisai.Controller.PageScroll(True)

        Catch ex As Exception
            Dim Message As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Pages the grid backward, also without an enabled-state check.
    ''' </summary>
    Private Sub frmHtsSaigaiSonshitsu_SF7KeyDown() Handles Me.SF7KeyDown

        Try
            Me.shtSaigaiSonshitsuMeisai.Controller.PageScroll(False)

        Catch ex As Exception
            Dim Message As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the grid: it clears all values, sizes the rows to the record count with
    ''' DefaultRowsCount as the minimum, and copies row 0's cell setup to every other row.
    ''' </summary>
    Private Sub InitializeSheet()
        ' Drawing is suspended for the whole rebuild and resumed at the end.
        Me.shtSaigaiSonshitsuMeisai.Redraw = False

        'First clear the sheet.
        Me.shtSaigaiSonshitsuMeisai.Clear( _
            New GrapeCity.Win.ElTabelle.Range( _
                0, _
                0, _
                Me.shtSaigaiSonshitsuMeisai.MaxColumns - 1, _
                Me.shtSaigaiSonshitsuMeisai.MaxRows - 1), _
            GrapeCity.Win.ElTabelle.DataTransferMode.Value _
        )

        '入力項目は最低4行
        If Not Me.ShinkokushoInputData.HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisai.Count > DefaultRowsCount Then
            ' A record count equal to or below DefaultRowsCount gives exactly DefaultRowsCount
            ' rows. A larger count gives one row per record in M_HtsSaigaiSonshitsuMeisai.
            Me.shtSaigaiSonshitsuMeisai.MaxRows = DefaultRowsCount
        Else
            Me.shtSaigaiSonshitsuMeisai.MaxRows = _
                Me.ShinkokushoInputData.HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisai.Count
        End If

        ' Row 0 is the template and is pasted into rows 1 to MaxRows - 1. Because the clear ran
        ' first, only the cell setup is copied, not old values. When MaxRows is 1 the loop does
        ' not run.
        For RowCount As Integer = 1 To Me.shtSaigaiSonshitsuMeisai.MaxRows - 1
            Me.shtSaigaiSonshitsuMeisai.Copy( _
                New GrapeCity.Win.ElTabelle.Range( _
                    0, _
                    0, _
                    Me.shtSaigaiSonshitsuMeisai.MaxColumns - 1, _
                    0), _
                New GrapeCity.Win.ElTabelle.Position( _
                    0, _
                    RowCount _
                ), _
                GrapeCity.Win.ElTabelle.DataTransferMode.CopyPaste _
              )
        Next

        ' InitCell runs after the final row count is set, so it covers every row the loop created.
        Me.shtSaigaiSonshitsuMeisai.Controller.InitCell()

        Me.shtSaigaiSonshitsuMeisai.Redraw = True
    End Sub
End Class
