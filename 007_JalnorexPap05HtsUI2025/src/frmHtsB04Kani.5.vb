' Handles keyboard, cell and guide-close events for the two detail sheets shtGensan and shtKasan,
' and the form-level function keys that add, insert, delete or scroll their rows. Each sheet has
' its own guide (guiKomoku10 for shtGensan, guiKomoku9 for shtKasan) and matching observer, which
' decide what a guide close writes back and where focus lands. F6, F7 and F8 set
' isFunctionShoriKbn for the length of the row operation, and the guide-close handlers read it so
' they don't move focus in that window. Row colouring uses one rule in every place: rows for which
' IsTenkiRow returns True are lavender across, and other rows are light yellow in column 0,
' lavender in column 3 and cleared elsewhere. Calls to IsTenkiRow pass True when they test
' shtGensan rows and False when they test shtKasan rows.
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmHtsB04Kani
    Inherits frmHtsTreePageBase

#Region "メンバー変数宣言"


#End Region

#Region "シート(原材料明細表示)"

    ''' <summary>
    ''' キーダウンイベント
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">
    ''' System.Windows.Forms.KeyEventArgs クラスのインスタンス
    ''' イベントデータを格納しています。
    ''' </param>
    Private Sub shtGensan_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
    Handles shtGensan.KeyDown
        ' Each check below ends with Return or falls through to the next one, so their order sets
        ' which rule wins for a given key.
        Try
            ' The first cell, reached with Shift+Enter or Shift+Tab, is the only case that tells
            ' the guide observer about the key before the shared key handling runs.
            If shtGensan.ActivePosition.Column = 0 Then
                If shtGensan.ActivePosition.Row = 0 Then
                    If e.Shift Then
                        '原材料名にてシフト＋エンターキュー、シフト＋タブキーの場合
                        If e.KeyCode = Keys.Enter _
                        OrElse e.KeyCode = Keys.Tab Then
                            ' The observer is notified first, so the guide can react to the
                            ' backward move before the sheet's own key handling runs.
                            guiKomoku10Observer.Notify(HtsGuideObserver.NotifyShurui.ShiftEnterOrTabKeyDown)
                            HtsCommon.SheetKeyDown(Me, shtGensan, e)
                            Return
                        End If
                    End If
                End If
            End If

            ' This check also catches Shift+Enter or Shift+Tab on rows below 0, because only row 0
            ' was taken by the block above.
            If shtGensan.ActivePosition.Column = 0 Then
                If e.KeyCode = Keys.Enter _
                OrElse e.KeyCode = Keys.Tab Then
                    '科目名称列の場合、Enter,Tabキーの移動先を制御する
                    If Not IsTenkiRow(shtGensan.ActivePosition.Row, True) Then
                        ' For rows where IsTenkiRow is False, the key leaves the handler before
                        ' HtsCommon.SheetKeyDown and the later bottom-right check, so the sheet's
                        ' default movement applies; rows where it is True fall through.
                        Return
                    End If
                End If
            End If

            '右端最下段でEnter,Tabキーを押下時に、次の項目に移動する。
            If shtGensan.ActivePosition.Row = shtGensan.MaxRows - 1 Then
                ' Column 6 is treated as the rightmost input column. Only unshifted Enter or Tab
                ' there on the last row leaves the sheet.
                If shtGensan.ActivePosition.Column = 6 Then
                    If Not e.Shift Then
                        If e.KeyCode = Keys.Enter _
                        OrElse e.KeyCode = Keys.Tab Then
                            ' The arguments mean forward, tab-stop controls only, nested controls
                            ' included, and wrap around. Focus goes to the control after the sheet
                            ' in tab order.
                            Me.SelectNextControl(shtGensan, True, True, True, True)
                            Return
                        End If
                    End If
                End If
            End If

            'コピー、切り取り、貼り付け、元に戻すのキー制御
            HtsCommon.SheetKeyDown(Me, shtGensan, e)
        Catch ex As Exception
            ' Any exception in the key handling is shown as an error dialog instead of escaping
            ' the event.
            Framework.UI.UIUtil.ShowErrorMessage( _
                  HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 通知イベント
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">
    ''' GrapeCity.Win.ElTabelle.CellNotifyEventArgs クラスのインスタンス
    ''' イベントデータを格納しています。
    ''' </param>
    Private Sub shtGensan_CellNotify(ByVal sender As Object, ByVal e As  _
           GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtGensan.CellNotify
        ' Unlike the other handlers, this one has no Try/Catch, so an exception from IsTenkiRow or
        ' GetNValue reaches the caller.
        Select Case e.Name
            Case GrapeCity.Win.ElTabelle.CellNotifyEvents.DropOpen
                '科目名にてドロップダウンを開こうとした場合
                If IsTenkiRow(e.Position.Row, True) Then
                    ' Cancelling the DropOpen event keeps the drop-down from opening on rows where
                    ' IsTenkiRow is True.
                    DirectCast(e.CellEvent, GrapeCity.Win.ElTabelle.Editors.DropOpenEventArgs).Cancel = True
                End If
            Case GrapeCity.Win.ElTabelle.CellNotifyEvents.EnterCell
                '科目名にて入力モードに遷移しようとした場合
                If IsTenkiRow(e.Position.Row, True) Then
                    ' On those rows, entering the cell loads the editor with the value from
                    ' HtsCommon.GetNValue for that position, not with whatever the editor would
                    ' show by default.
                    shtGensan.ActiveCell.Value = HtsCommon.GetNValue(shtGensan, e.Position)
                End If
            Case GrapeCity.Win.ElTabelle.CellNotifyEvents.CloseEditor
                ' On ordinary rows, the value held in the active editor when it closes is copied
                ' into the cell itself, so the sheet's stored value matches what was typed.
                If Not IsTenkiRow(e.Position.Row, True) Then
                    'エディターを閉じる時に、エディター解放前の値をキーセットに反映
                    shtGensan.Item(e.Position.Column, e.Position.Row).Value = shtGensan.ActiveCell.Value
                End If
        End Select
    End Sub

    ''' <summary>
    ''' 値編集イベント
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">
    ''' GrapeCity.Win.ElTabelle.ValueChangedEventArgs クラスのインスタンス
    ''' イベントデータを格納しています。
    ''' </param>
    Private Sub shtGensan_ValueChanged(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.ValueChangedEventArgs) _
    Handles shtGensan.ValueChanged
        ' Recolouring runs only when the changed range ends at column 7, and only the range's top
        ' row is recoloured. For example, a change at column 7 of row 4 repaints every column of
        ' row 4 and no other row.
        If e.Range.RightColumn = 7 Then
            '値変更されたセルの開始行が天災の区分の場合
            If IsTenkiRow(e.Range.TopRow, True) Then
                ' When IsTenkiRow is True, the whole row gets the same lavender (220, 210, 255)
                ' whatever each column held before.
                For col As Integer = 0 To shtGensan.Columns.Count - 1
                    'グレー色に変更
                    shtGensan.Controller.SetCellBackColor( _
                    New Position(col, e.Range.TopRow), Color.FromArgb(220, 210, 255))
                Next
            Else
                ' For other rows, each column is reset to its ordinary colour, which also undoes
                ' an earlier all-lavender state if the row's classification has changed.
                For col As Integer = 0 To shtGensan.Columns.Count - 1
                    Select Case col
                        Case 0
                            '科目名称は背景色黄色
                            shtGensan.Controller.SetCellBackColor( _
                            New Position(col, e.Range.TopRow), Color.FromArgb(255, 255, 192))
                        Case 3
                            '15以降の開始年月
                            shtGensan.Controller.SetCellBackColor( _
                            New Position(col, e.Range.TopRow), Color.FromArgb(220, 210, 255))
                        ' Passing Nothing clears the cell's own back colour instead of setting a
                        ' specific one.
                        Case Else
                            shtGensan.Controller.SetCellBackColor( _
                            New Position(col, e.Range.TopRow), Nothing)

                    End Select
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' 原材料名ガイドクローズイベント
    ''' </summary>
    ''' <param name="SelectData">選択行の情報</param>
    ''' <param name="IsOKClose">選択状態</param>
    Private Sub guiKomoku10_GuideClose(ByVal SelectData As Framework.UI.JalnorexGuide.GuideRowData, _
    ByVal IsOKClose As Boolean) Handles guiKomoku10.GuideClose
        Try
            ' Redraw is switched off while several cells and the active position change, and
            ' switched back on near the end of the Try block.
            shtGensan.Redraw = False
            '編集モードを解除します
            shtGensan.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.CommitEditing)

            'キーセットのフォーカス当初位置を退避
            Dim activePosition As Position = shtGensan.ActivePosition

            'オブザーバーに問い合わせ
            Dim guideInfo As HtsGuideObserver.GuideResult = guiKomoku10Observer.GetGuideCloseInfo( _
                 SelectData, IsOKClose)

            ' The position is saved before the observer call and before any focus change, so every
            ' write below targets the row that was active when the guide closed.
            If guideInfo.NameSelected Then
                shtGensan.Item(1, activePosition.Row).Text = SelectData.Name
            End If
            Select Case guideInfo.FocusInfo
                Case HtsGuideObserver.FocusMethod.PrevControl
                    ' On the first row there is no previous row, so focus leaves the sheet.
                    ' GetNextControl with False returns the control before dgdGensan in tab order.
                    If activePosition.Row = 0 Then
                        GetNextControl(dgdGensan, False).Focus()
                    Else
                        ' Otherwise focus goes to the second-to-last column of the row above. With
                        ' 8 columns, row 3 sends focus to column 6 of row 2.
                        shtGensan.ActivePosition = New Position(shtGensan.MaxColumns - 2,  _
                                                  activePosition.Row - 1)
                    End If
                Case HtsGuideObserver.FocusMethod.NameControl
                    '補正クリアの場合はフォーカスを移動しない
                    If isFunctionShoriKbn = False Then
                        ' isFunctionShoriKbn is True only while F6, F7 or F8 is running, so a
                        ' guide close raised during those row operations leaves focus where it is.
                        shtGensan.ActivePosition = New Position(1, activePosition.Row)
                    End If
                Case HtsGuideObserver.FocusMethod.NextControl
                    ' A chosen name sends focus on to column 4. In VB a Nothing name compares
                    ' equal to "", so a Nothing name goes back to column 1 just like an empty one.
                    If SelectData.Name <> "" Then
                        shtGensan.ActivePosition = New Position(4, activePosition.Row)
                    ElseIf SelectData.Name = "" Then
                        shtGensan.ActivePosition = New Position(1, activePosition.Row)
                    End If
                Case HtsGuideObserver.FocusMethod.MouseClick
                    'マウスクリックの場合、フォーカスを移動しない

            End Select

            ' Column 0 of the saved row is cleared on every path through the Select, whatever
            ' focus method the observer returned.
            shtGensan.Item(0, activePosition.Row).Value = Nothing

            shtGensan.Redraw = True
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage( _
                    HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


#End Region

#Region "シート(原材料加算額明細)"

    ''' <summary>
    ''' 補助科目名ガイドクローズイベント
    ''' </summary>
    ''' <param name="SelectData">選択行の情報</param>
    ''' <param name="IsOKClose">選択状態</param>
    Private Sub guiKomoku9_GuideClose(ByVal SelectData As Framework.UI.JalnorexGuide.GuideRowData, _
    ByVal IsOKClose As Boolean) Handles guiKomoku9.GuideClose
        ' Same sequence as guiKomoku10_GuideClose, but applied to shtKasan, its observer
        ' guiKomoku9Observer and dgdKasan.
        Try
            shtKasan.Redraw = False
            '編集モードを解除します
            shtKasan.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.CommitEditing)

            'キーセットのフォーカス当初位置を退避
            Dim activePosition As Position = shtKasan.ActivePosition

            'オブザーバーに問い合わせ
            Dim guideInfo As HtsGuideObserver.GuideResult = guiKomoku9Observer.GetGuideCloseInfo( _
                 SelectData, IsOKClose)

            ' The chosen name goes into column 1 of the row that was active when the guide closed.
            If guideInfo.NameSelected Then
                shtKasan.Item(1, activePosition.Row).Text = SelectData.Name
            End If
            Select Case guideInfo.FocusInfo
                Case HtsGuideObserver.FocusMethod.PrevControl
                    ' From row 0, focus goes to the control before dgdKasan in tab order. From any
                    ' other row it goes to column MaxColumns - 2 of the row above.
                    If activePosition.Row = 0 Then
                        GetNextControl(dgdKasan, False).Focus()
                    Else
                        shtKasan.ActivePosition = New Position(shtKasan.MaxColumns - 2,  _
                                                  activePosition.Row - 1)
                    End If
                Case HtsGuideObserver.FocusMethod.NameControl
                    '補正クリアの場合はフォーカスを移動しない
                    If isFunctionShoriKbn = False Then
                        shtKasan.ActivePosition = New Position(1, activePosition.Row)
                    End If
                Case HtsGuideObserver.FocusMethod.NextControl
                    If SelectData.Name <> "" Then
                        shtKasan.ActivePosition = New Position(4, activePosition.Row)
                    ElseIf SelectData.Name = "" Then
                        shtKasan.ActivePosition = New Position(1, activePosition.Row)
                    End If
                Case HtsGuideObserver.FocusMethod.MouseClick
                    'マウスクリックの場合、フォーカスを移動しない

            End Select

            ' As in the other sheet, column 0 of the saved row is emptied after focus handling,
            ' whatever the focus result was.
            shtKasan.Item(0, activePosition.Row).Value = Nothing

            shtKasan.Redraw = True
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage( _
                    HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


#End Region

#Region "コントロール"

    ''' <summary>
    ''' F5キー押下時処理
    ''' </summary>
    Private Sub frmHtsB04_F5KeyDown() Handles Me.F5KeyDown
        ' F5 does nothing while the function controller has it disabled.
        Try
            If Not FunctionControler.F5Enabled Then
                Return
            End If


            '入力補助の挙動のためにOn/Offをトグルする
            Dim SwitchingValue As Boolean = True

            ' Select Case on True runs the first Case whose Focused property is True. Only that
            ' text box has its IsOverWrite flag flipped, and nothing changes when none of the
            ' listed boxes has focus.
            Select Case SwitchingValue
                Case txtKojoShotokuZei3.Focused
                    txtKojoShotokuZei3.IsOverWrite = Not txtKojoShotokuZei3.IsOverWrite
                Case txtGaikokuHojinZei3.Focused
                    txtGaikokuHojinZei3.IsOverWrite = Not txtGaikokuHojinZei3.IsOverWrite
                Case txtSashihikiKei3.Focused
                    txtSashihikiKei3.IsOverWrite = Not txtSashihikiKei3.IsOverWrite
                Case txtSashihikiKei32.Focused
                    txtSashihikiKei32.IsOverWrite = Not txtSashihikiKei32.IsOverWrite
                Case txtShotokuKessonGaku31.Focused
                    txtShotokuKessonGaku31.IsOverWrite = Not txtShotokuKessonGaku31.IsOverWrite
                Case txtShotokuKessonGaku32.Focused
                    txtShotokuKessonGaku32.IsOverWrite = Not txtShotokuKessonGaku32.IsOverWrite
                Case txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.Focused
                    txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.IsOverWrite = Not txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.IsOverWrite
            End Select
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage( _
                  HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    ''' <summary>
    ''' F6キー押下時処理
    ''' </summary>
    Private Sub frmHtsB04Kani_F6KeyDown() Handles Me.F6KeyDown
        Try
            Dim _targetSheet As String

            ' The outer Try/Finally resets isFunctionShoriKbn even after the early Return or a
            ' caught exception, so the flag never stays set after F6 ends.
            Try
                If Not FunctionControler.F6Enabled Then
                    Return
                End If
                ' The flag is raised before the row is added, so guide-close handlers fired during
                ' the operation skip their NameControl focus move.
                isFunctionShoriKbn = True

                'フォーカスのあるシートに対して処理を実行する
                _targetSheet = Me.ActiveControl.Name
                ' The action depends on the name of the form's active control. If neither sheet is
                ' active, no row is added.
                Select Case _targetSheet
                    Case shtKasan.Name
                        ' HtsCommon.AddFlexibleRow returns the index of the new row, which is then
                        ' used for colouring and focus.
                        Dim newRow As Integer = HtsCommon.AddFlexibleRow(Me, shtKasan, 1)

                        ' This tests row 0, not the new row. When row 0 passes, the new row gets
                        ' the ordinary-row colours: yellow column 0, lavender column 3, others
                        ' cleared.
                        If IsTenkiRow(0, False) Then
                            For column As Integer = 0 To shtKasan.Columns.Count - 1
                                Select Case column
                                    Case 0
                                        '科目名称は背景色黄色
                                        shtKasan.Controller.SetCellBackColor( _
                                        New Position(column, newRow), Color.FromArgb(255, 255, 192))
                                    Case 3
                                        '15以降の開始年月
                                        shtKasan.Controller.SetCellBackColor( _
                                        New Position(column, newRow), Color.FromArgb(220, 210, 255))
                                    Case Else
                                        shtKasan.Controller.SetCellBackColor( _
                                        New Position(column, newRow), Nothing)
                                End Select
                            Next
                        End If
                        ' Focus goes to the first column of the newly added row.
                        shtKasan.ActivePosition = New Position(0, newRow)
                    Case shtGensan.Name
                        Dim newRow As Integer = HtsCommon.AddFlexibleRow(Me, shtGensan, 1)

                        If IsTenkiRow(0, True) Then
                            For column As Integer = 0 To shtKasan.Columns.Count - 1
                                Select Case column
                                    Case 0
                                        '科目名称は背景色黄色
                                        shtGensan.Controller.SetCellBackColor( _
                                        New Position(column, newRow), Color.FromArgb(255, 255, 192))
                                    Case 3
                                        '15以降の開始年月
                                        shtGensan.Controller.SetCellBackColor( _
                                        New Position(column, newRow), Color.FromArgb(220, 210, 255))
                                    Case Else
                                        shtGensan.Controller.SetCellBackColor( _
                                        New Position(column, newRow), Nothing)
                                End Select
                            Next
                        End If
                        shtGensan.ActivePosition = New Position(0, newRow)
                End Select

            Catch ex As Exception
                Framework.UI.UIUtil.ShowErrorMessage( _
                     HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            End Try
        Finally
            ' The flag is cleared in Finally, covering normal exit, the disabled-key Return and
            ' handled errors alike.
            isFunctionShoriKbn = False
        End Try
    End Sub

    ''' <summary>
    ''' F7キー押下時処理
    ''' </summary>
    Private Sub frmHtsB04Kani_F7KeyDown() Handles Me.F7KeyDown
        Try
            Dim _targetSheet As String

            Try
                If Not FunctionControler.F7Enabled Then
                    Return
                End If
                isFunctionShoriKbn = True

                'フォーカスのあるシートに対して処理を実行する
                _targetSheet = Me.ActiveControl.Name
                Select Case _targetSheet
                    Case shtKasan.Name
                        ' HtsCommon.InsertFlexibleRow returns the inserted row's index. Here the
                        ' recolouring targets the sheet's last row, not the inserted one.
                        Dim newRow As Integer = HtsCommon.InsertFlexibleRow(Me, shtKasan, 1)

                        ' The last row is recoloured with the ordinary-row scheme only when row 0
                        ' passes IsTenkiRow and the last row does not.
                        If IsTenkiRow(0, False) Then
                            If Not IsTenkiRow(shtKasan.MaxRows - 1, False) Then

                                For column As Integer = 0 To shtKasan.Columns.Count - 1
                                    Select Case column
                                        Case 0
                                            '科目名称は背景色黄色
                                            shtKasan.Controller.SetCellBackColor( _
                                            New Position(column, shtKasan.MaxRows - 1), Color.FromArgb(255, 255, 192))
                                        Case 3
                                            '15以降の開始年月
                                            shtKasan.Controller.SetCellBackColor( _
                                            New Position(column, shtKasan.MaxRows - 1), Color.FromArgb(220, 210, 255))
                                        Case Else
                                            shtKasan.Controller.SetCellBackColor( _
                                            New Position(column, shtKasan.MaxRows - 1), Nothing)
                                    End Select
                                Next
                            End If
                        End If

                        ' Focus passes through column 1 before landing on column 0 of the inserted
                        ' row, so column 0 is entered from another cell.
                        shtKasan.ActivePosition = New Position(1, newRow)
                        shtKasan.ActivePosition = New Position(0, newRow)
                    Case shtGensan.Name
                        Dim newRow As Integer = HtsCommon.InsertFlexibleRow(Me, shtGensan, 1)

                        If IsTenkiRow(0, True) Then
                            If Not IsTenkiRow(shtGensan.MaxRows - 1, True) Then

                                For column As Integer = 0 To shtKasan.Columns.Count - 1
                                    Select Case column
                                        Case 0
                                            '科目名称は背景色黄色
                                            shtGensan.Controller.SetCellBackColor( _
                                            New Position(column, shtGensan.MaxRows - 1), Color.FromArgb(255, 255, 192))
                                        Case 3
                                            '15以降の開始年月
                                            shtGensan.Controller.SetCellBackColor( _
                                            New Position(column, shtGensan.MaxRows - 1), Color.FromArgb(220, 210, 255))
                                        Case Else
                                            shtGensan.Controller.SetCellBackColor( _
                                            New Position(column, shtGensan.MaxRows - 1), Nothing)
                                    End Select
                                Next
                            End If
                        End If

                        ' Same two-step activation as for shtKasan, ending on column 0 of the
                        ' inserted row.
                        shtGensan.ActivePosition = New Position(1, newRow)
                        shtGensan.ActivePosition = New Position(0, newRow)

                End Select

            Catch ex As Exception
                Framework.UI.UIUtil.ShowErrorMessage( _
                     HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            End Try
        Finally
            isFunctionShoriKbn = False
        End Try
    End Sub

    ''' <summary>
    ''' F8キー押下時処理
    ''' </summary>
    Private Sub frmHtsB04Kani_F8KeyDown() Handles Me.F8KeyDown
        Try
            Dim _targetSheet As String
            Dim _result As Integer

            Try
                If Not FunctionControler.F8Enabled Then
                    Return
                End If
                isFunctionShoriKbn = True

                'フォーカスのあるシートに対して処理を実行する
                _targetSheet = Me.ActiveControl.Name
                Select Case _targetSheet
                    Case shtKasan.Name
                        ' HtsCommon.DeleteFlexibleRow returns -1 to signal that nothing should
                        ' follow, and any other value is the row to activate.
                        _result = HtsCommon.DeleteFlexibleRow(Me, shtKasan, 1, 10)
                        ' On -1 the handler returns before activating a row and before
                        ' CalcBeppyoHtsB04x01, while Finally still clears the flag.
                        If _result = -1 Then
                            Return
                        End If

                        shtKasan.ActivePosition = New Position(0, _result)
                    Case shtGensan.Name
                        _result = HtsCommon.DeleteFlexibleRow(Me, shtGensan, 1, 10)
                        If _result = -1 Then
                            Return
                        End If

                        shtGensan.ActivePosition = New Position(0, _result)
                End Select

                ' The recalculation runs whenever no -1 was returned, including when neither sheet
                ' had focus.
                CalcBeppyoHtsB04x01()


            Catch ex As Exception
                Framework.UI.UIUtil.ShowErrorMessage( _
                     HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            End Try
        Finally
            ' As with F6 and F7, the flag is cleared in Finally so later guide closes can move
            ' focus again.
            isFunctionShoriKbn = False
        End Try
    End Sub

    ''' <summary>
    ''' Shift+F2キー押下時処理
    ''' </summary>
    Private Sub frmHtsB04Kani_SF2KeyDown() Handles Me.SF2KeyDown
        Try
            If Not FunctionControler.SF2Enabled Then
                Return
            End If

            'フォーカスのあるシートに対して処理を実行する
            Dim _targetSheet As String = Me.ActiveControl.Name
            ' Shift+F2 and Shift+F3 page-scroll the guide of whichever sheet has focus, not the
            ' sheet itself.
            Select Case _targetSheet
                Case shtKasan.Name
                    ' True here and False under Shift+F3 are the only difference between the two
                    ' handlers.
                    guiKomoku9.PageScroll(True)
                Case shtGensan.Name
                    guiKomoku10.PageScroll(True)
            End Select

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage( _
                  HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Shift+F3キー押下時処理
    ''' </summary>
    Private Sub frmHtsB04Kani_SF3KeyDown() Handles Me.SF3KeyDown
        Try
            If Not FunctionControler.SF3Enabled Then
                Return
            End If

            'フォーカスのあるシートに対して処理を実行する
            Dim _targetSheet As String = Me.ActiveControl.Name
            Select Case _targetSheet
                Case shtKasan.Name
                    guiKomoku9.PageScroll(False)
                Case shtGensan.Name
                    guiKomoku10.PageScroll(False)
            End Select

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage( _
                  HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Shift+F6キー押下時処理
    ''' </summary>
    Private Sub frmHtsB04Kani_SF6KeyDown() Handles Me.SF6KeyDown
        Try
            If Not FunctionControler.SF6Enabled Then
                Return
            End If

            'フォーカスのあるシートに対して処理を実行する
            Dim _targetSheet As String = Me.ActiveControl.Name
            Select Case _targetSheet
                Case shtKasan.Name
                    ' Shift+F6 page-scrolls the focused sheet itself through its Controller,
                    ' unlike Shift+F2 and Shift+F3, which scroll the guides.
                    shtKasan.Controller.PageScroll(True)
                Case shtGensan.Name
                    shtGensan.Controller.PageScroll(True)
            End Select

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage( _
                  HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

End Class
