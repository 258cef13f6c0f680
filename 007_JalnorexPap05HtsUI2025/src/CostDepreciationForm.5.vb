' Event handlers for a sheet and a horizontal scroll bar together let the user page through
' columns of detail data, where the scroll bar value becomes dataIndex and SetData redraws the
' sheet for it. The Scroll handler runs before ValueChanged: it checks dates, stores the old value
' in errorScrollValue on failure, reads the sheet back with GetData and clamps the new value.
' ValueChanged then reloads the sheet and moves the cursor to an editable cell. Cell leave,
' validating, guide-close and overwrite-check handlers write edits back and recalculate through
' CalcBeppyoHtsB16x02 or GetData. IsSettingData and isScrollShoriKbn are flags these handlers
' share to suppress work while a reload or scroll is in progress.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmHtsB16x02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase
    ''' <summary>
    ''' 原価償却スクロールバー変更時処理
    ''' </summary>
    Private Sub hsbGenkaShokyakua_ValueChanged(sender As Object, e As EventArgs) Handles hsbGenkaShokyaku.ValueChanged
        ' The whole handler is skipped while SetData is running, so the Value changes made during
        ' a reload never start a second reload.
        Try
            'データセット中でない時
            If Not Me.IsSettingData Then
                'シート左上セル位置
                Dim shtFirst As Position = Me.shtGenkaShokyaku.TopLeft
                'シート右下セル位置
                Dim shtLast As Position = Me.shtGenkaShokyaku.BottomRight
                'アクティブセル位置
                Dim actPos As Position = Me.shtGenkaShokyaku.ActivePosition
                ' convPos starts as the current cell and changes only if a read-only cell is left
                ' for an editable one below it; the cursor is moved there after the reload.
                Dim convPos As Position = actPos
                ' 開発日付チェックエラーで戻される場合
                If Me.errorScrollValue <> -1 Then
                    Me.shtGenkaShokyaku.Controller.ShowTip(Me.shtGenkaShokyaku.ActivePosition)
                    Me.hsbGenkaShokyaku.Enabled = False
                    Me.hsbGenkaShokyaku.Value = errorScrollValue
                    Me.hsbGenkaShokyaku.Enabled = True
                    Me.errorScrollValue = -1
                    Return
                End If
                '画面項目設定にデータがある時は、処理を行う
                '    "スクロールバー操作時区分に" True 設定
                Me.isScrollShoriKbn = True
                ' Redraw stays off until the reload and cursor moves are done. Every exit from
                ' here must turn it back on, which the catch block also does.
                Me.SheetRedrawChange(False)
                '第何期目のデータか取得する
                Me.shtGenkaShokyaku.KeyAction(KeyAction.StopEdit)
                ' Ending the edit and validating before dataIndex is read makes the value being
                ' typed go through the normal write-back before the sheet is refilled with another
                ' period's data.
                Me.Validate()

                ' GetCellState takes dataIndex plus the column group number from integer division.
                ' For example, with dataIndex 2 and the cursor in the second group (column \
                ' MeisaiColumnCount = 1), it reads the state for index 3.
                dataIndex = Me.hsbGenkaShokyaku.Value
                '常に入力できる項目でない、セルがある時
                If Not CheckUsuallyField(actPos.Row) Then
                    ' セルステータスを取得
                    Dim edCellState = Me.GetCellState(dataIndex + actPos.Column \ MeisaiColumnCount, actPos.Row)

                    '　編集不可セル（　セル背景色灰色　'「罫線＿入力項目_無色」）
                    If edCellState = CellState.RendoOnly OrElse edCellState = CellState.GrayOut Then
                        ' The search scans the rows below the cursor for the first cell in state
                        ' Syudo or RendoUwagaki. If no such row exists, convPos stays at the
                        ' original cell.
                        For row As Int32 = actPos.Row + 1 To Me.shtGenkaShokyaku.MaxRows - 1
                            edCellState = Me.GetCellState(dataIndex + actPos.Column \ MeisaiColumnCount, row)
                            'セルが主入力項目、連動入力項目（ユーザー入力可）背景色白
                            If edCellState = CellState.Syudo OrElse edCellState = CellState.RendoUwagaki Then
                                convPos = New Position(actPos.Column, row)
                                Exit For
                            End If
                        Next
                    End If
                    ' Parking the cursor on row 1 makes actPos.Row differ from convPos.Row (unless
                    ' the original row was 1), so the final step moves the cursor to convPos after
                    ' SetData.
                    Me.shtGenkaShokyaku.ActivePosition = New Position(actPos.Column, 1)
                    actPos = Me.shtGenkaShokyaku.ActivePosition
                End If
                'データを再設定する
                SetData(False)
                ' The earlier scroll position is restored only when the target row was inside the
                ' rows visible before the reload. Otherwise the sheet is left where SetData put
                ' it.
                If shtFirst.Row <= convPos.Row AndAlso convPos.Row <= shtLast.Row Then
                    Me.shtGenkaShokyaku.TopLeft = shtFirst
                End If
                ' This is true only when the cursor was parked on row 1 above. When
                ' CheckUsuallyField holds, actPos and convPos are the same and the cursor is not
                ' moved.
                If actPos.Row <> convPos.Row Then
                    Me.shtGenkaShokyaku.ActivePosition = convPos
                End If
                Me.SheetRedrawChange(True)
            End If
        Catch ex As Exception
            Me.SheetRedrawChange(True)
            Dim message As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            'スクロールバー操作時区分 に　False 設定
            Me.isScrollShoriKbn = False
        End Try
    End Sub

    ''' <summary>
    ''' 原価償却 セルリーブ後処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub shtGenkaShokyaku_LeaveCell(sender As Object, e As LeaveCellEventArgs) Handles shtGenkaShokyaku.LeaveCell
        Try
            ' cellPos is the cell being left. The branches below compare its column with
            ' MeisaiColumnCount to find the first column of each group.
            Dim cellPos As Position = Me.shtGenkaShokyaku.ActivePosition
            'ファンクションコントロールの無効化
            DisabledFunction()

            '種類 7列目の場合
            If Me.shtGenkaShokyaku.ActivePosition.Column Mod MeisaiColumnCount = 0 AndAlso Me.shtGenkaShokyaku.ActivePosition.Row = 3 Then
                'ガイド関連の無効制御
                DisabledFunctionGuide()
                ' MoveStatus values 99, 2 and 3 are forwarded as the MoveStatusMouseClick,
                ' PrevCell and NextCell notifications. Other values, or a sheet without focus,
                ' send nothing.
                If e.MoveStatus = 99 AndAlso Me.shtGenkaShokyaku.Focused Then
                    Me.guiShuruiObserver.Notify(HtsGuideObserver.NotifyShurui.MoveStatusMouseClick)
                ElseIf e.MoveStatus = 2 AndAlso Me.shtGenkaShokyaku.Focused Then
                    Me.guiShuruiObserver.Notify(HtsGuideObserver.NotifyShurui.PrevCell)
                ElseIf e.MoveStatus = 3 AndAlso Me.shtGenkaShokyaku.Focused Then
                    Me.guiShuruiObserver.Notify(HtsGuideObserver.NotifyShurui.NextCell)
                End If
            ElseIf cellPos.Column Mod MeisaiColumnCount = 0 AndAlso cellPos.Row = 4 Then
                'ガイド関連の無効制御
                DisabledFunctionGuide()
                'タイプ
                If e.MoveStatus = 99 AndAlso Me.shtGenkaShokyaku.Focused Then
                    ' This is the same mapping as for row 3, but it goes to the observer for the
                    ' row 4 guide, whose close is handled by guiKouzou_GuideClose.
                    Me.guiKouzouObserver.Notify(HtsGuideObserver.NotifyShurui.MoveStatusMouseClick)
                ElseIf e.MoveStatus = 2 AndAlso Me.shtGenkaShokyaku.Focused Then
                    Me.guiKouzouObserver.Notify(HtsGuideObserver.NotifyShurui.PrevCell)
                ElseIf e.MoveStatus = 3 AndAlso Me.shtGenkaShokyaku.Focused Then
                    Me.guiKouzouObserver.Notify(HtsGuideObserver.NotifyShurui.NextCell)
                End If
            Else
                If cellPos.Row = 8 OrElse cellPos.Row = 23 OrElse cellPos.Row = 26 OrElse cellPos.Row = 27 OrElse
                    cellPos.Row = 29 OrElse cellPos.Row = 32 OrElse cellPos.Row = 33 OrElse cellPos.Row = 42 OrElse
                    cellPos.Row = 31 OrElse cellPos.Row = 36 OrElse cellPos.Row = 37 OrElse cellPos.Row = 39 OrElse
                    cellPos.Row = 44 OrElse cellPos.Row = 45 OrElse cellPos.Row = 46 OrElse cellPos.Row = 55 OrElse
                    cellPos.Row = 56 OrElse cellPos.Row = 68 Then
                    ' For the listed rows, function keys are turned off further only when the
                    ' controller reports the cell as a result cell.
                    If Me.shtGenkaShokyaku.Controller.IsResultCell(Me.shtGenkaShokyaku.ActivePosition) Then
                        Me.DisabledFunctionResult()
                    End If
                End If

                If cellPos.Row = 6 OrElse cellPos.Row = 7 Then
                    ' A non-negative return is read as a column index. The move is turned back to
                    ' that column on the same row, and Exit Try skips the Modified recalculation
                    ' below, so the bad date is not yet written back.
                    Dim errPos As Int32 = Me.ValidDateBySheet(True, e.NewPosition)
                    If errPos > -1 Then
                        e.NewPosition = New Position(errPos, cellPos.Row)
                        Exit Try
                    ElseIf cellPos.Row = e.NewPosition.Row AndAlso Me.GetMeisaiStartIndex(cellPos.Column) = Me.GetMeisaiStartIndex(e.NewPosition.Column) Then
                        Exit Try
                    Else
                        '使用開始月が空白の時
                        Dim meisaiStartIndex = Me.GetMeisaiStartIndex(cellPos.Column)
                        ' When row 7 is DBNull, the row 6 date is copied into row 7 at offsets 0,
                        ' 1, 3 and 5 from the group's start column. The same step is repeated in
                        ' the Validating handler.
                        Dim meisaiStatText = Me.GetDateValue(cellPos.Column, 7)
                        If meisaiStatText Is System.DBNull.Value Then
                            Dim prevVal = Me.GetDateValue(cellPos.Column, 6)
                            HtsCommon.SetNDateValue(Me.shtGenkaShokyaku, prevVal, 7, meisaiStartIndex, meisaiStartIndex + 1, meisaiStartIndex + 3, meisaiStartIndex + 5)
                        End If
                    End If
                End If
            End If
            'セルに変更があった場合計算が必要かどうかを見る。
            If Me.shtGenkaShokyaku.Modified Then
                ' Any edit first writes back, either by a full recalculation or only by GetData.
                ' Modified is then cleared so the same edit is not processed again by Validating
                ' or the next LeaveCell.
                If IsCalcCallNeed(cellPos.Column, cellPos.Row) Then
                    Me.CalcBeppyoHtsB16x02(True, True)
                Else
                    '計算が必要なくてもGetDataは必要
                    Me.GetData(False)
                End If
                'セルの変更フラグを戻す
                Me.shtGenkaShokyaku.Modified = False
            End If
        Catch ex As Exception
            Dim message As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 原価償却　セルエディット前処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub shtGenkaShokyaku_EnterEdit(sender As Object, e As EnterEditEventArgs) Handles shtGenkaShokyaku.EnterEdit
        Try
            '発生日のみの時
            If Me.shtGenkaShokyaku.ActivePosition.Column Mod MeisaiColumnCount = 0 Then
                ' Opening an edit on row 47 of a group's first column runs the guide instead, then
                ' moves the cursor to row 50 if CallTekiyogakuJokoGuide returned True and to row
                ' 48 otherwise.
                If Me.shtGenkaShokyaku.ActivePosition.Row = 47 Then
                    Dim moveTo As Int32
                    Dim hasJoko As Boolean = Me.CallTekiyogakuJokoGuide()
                    If hasJoko Then
                        moveTo = 50
                    Else
                        moveTo = 48
                    End If
                    Me.shtGenkaShokyaku.ActivePosition = New Position(Me.shtGenkaShokyaku.ActivePosition.Column, moveTo)
                End If
            End If
        Catch ex As Exception
            Dim message As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' 発生日被償却額万単位などをセットする。
    ''' </summary>
    Private Sub shtGenkaShokyaku_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles shtGenkaShokyaku.Validating
        Try
            '初期表示時にバリデートがはしると初期表示時にカタカタエラーが発生してしまう。(PH仕掛品もん)
            If Not Me.ActiveControl Is Me.shtGenkaShokyaku Then Return
            Dim actPos As Position = Me.shtGenkaShokyaku.ActivePosition
            ' This block matches the date-row step of LeaveCell, so a row 7 date is filled in even
            ' when focus leaves the sheet without a cell move.
            If actPos.Row = 6 OrElse actPos.Row = 7 Then  '日付
                '使用開始月が空白の時
                Dim meisaiStartIndex = Me.GetMeisaiStartIndex(actPos.Column)
                Dim meisaiStatText = Me.GetDateValue(actPos.Column, 7)
                If meisaiStatText Is DBNull.Value Then
                    Dim prevVal = Me.GetDateValue(actPos.Column, 6)
                    HtsCommon.SetNDateValue(Me.shtGenkaShokyaku, prevVal, 7, meisaiStartIndex, meisaiStartIndex + 1, meisaiStartIndex + 3, meisaiStartIndex + 5)
                End If
            End If
            'セルに変更があった場合計算が必要かどうかを見る。
            If Me.shtGenkaShokyaku.Modified Then
                If IsCalcCallNeed(actPos.Column, actPos.Row) Then
                    ' The second argument is False here, while LeaveCell and
                    ' OverWriteCheckedChanged pass True. The rest of the write-back flow is the
                    ' same as in LeaveCell.
                    Me.CalcBeppyoHtsB16x02(True, False)
                Else
                    '計算が必要なくてもGetDataは必要
                    Me.GetData(False)
                End If
                'セルの変更フラグを戻す
                Me.shtGenkaShokyaku.Modified = False
            End If
        Catch ex As Exception
            Dim message As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 種類　ガイド画面を閉じたときのイベントプロシージャ
    ''' </summary>
    ''' <param name="SelectData">選択された行のデータ</param>
    ''' <param name="IsOKClose">OKで閉じた場合、True</param>
    ''' <remarks></remarks>
    Private Sub guiShurui_GuideClose(SelectData As JalnorexGuide.GuideRowData, IsOKClose As Boolean) Handles guiShurui.GuideClose
        Try
            'マウスクリックで選択されたセルで編集モードにさせてしまう事の回避
            Me.shtGenkaShokyaku.KeyAction(KeyAction.StopEdit)
            Dim actPos As Position = Me.shtGenkaShokyaku.ActivePosition
            ' The observer turns the guide result into two decisions: whether a name was chosen,
            ' and where focus goes next.
            Dim rtnVal As HtsGuideObserver.GuideResult = Me.guiShuruiObserver.GetGuideCloseInfo(SelectData, IsOKClose)
            '選択情報
            If rtnVal.NameSelected Then
                ' The chosen name is written to the cell to the right of the guide column on row
                ' 3. Setting Modified makes the next LeaveCell or Validating recalculate.
                Me.shtGenkaShokyaku(actPos.Column + 1, 3).Text = SelectData.Name
                Me.shtGenkaShokyaku.Modified = True
            End If
            '閉じた後のフォーカス制御
            Select Case rtnVal.FocusInfo
                '区分選択の1つ前のコントロール
                Case HtsGuideObserver.FocusMethod.PrevControl
                    ' The previous control depends on the input method of the column: row 2 for
                    ' InputMethodKbn.Meisai, row 1 otherwise.
                    If Me.GetInputMethodKbn(Me.shtGenkaShokyaku.ActivePosition.Column) = InputMethodKbn.Meisai Then
                        Me.shtGenkaShokyaku.ActivePosition = New Position(actPos.Column, 2)
                    Else
                        Me.shtGenkaShokyaku.ActivePosition = New Position(actPos.Column, 1)
                    End If
                    '区分選択のコントロール
                Case HtsGuideObserver.FocusMethod.NameControl
                    '機能処理区分が未定義の時、　またはスクロール処理以外の時
                    If Not (Me.isFunctionShoriKbn AndAlso Me.isScrollShoriKbn) Then
                        ' Focus returns to the name cell unless both isFunctionShoriKbn and
                        ' isScrollShoriKbn are set. isScrollShoriKbn is True only while the scroll
                        ' bar ValueChanged handler runs.
                        Me.shtGenkaShokyaku.ActivePosition = New Position(actPos.Column + 1, 3)
                    End If
                    '区分選択の1つ次のコントロール
                Case HtsGuideObserver.FocusMethod.NextControl
                    ' VB string comparison treats Nothing as "", so a Nothing name takes the
                    ' ElseIf branch and focus goes back to the name cell.
                    If SelectData.Name <> "" Then
                        '選択された値が""でない場合、 明細の先頭にカーソルを移動。
                        If Me.GetInputMethodKbn(Me.shtGenkaShokyaku.ActivePosition.Column) = InputMethodKbn.Meisai Then
                            ' After a name is chosen, focus jumps to row 4 for Meisai columns and
                            ' to row 9 otherwise.
                            Me.shtGenkaShokyaku.ActivePosition = New Position(actPos.Column, 4)
                        Else
                            Me.shtGenkaShokyaku.ActivePosition = New Position(actPos.Column, 9)
                        End If
                    ElseIf SelectData.Name = "" Then
                        Me.shtGenkaShokyaku.ActivePosition = New Position(actPos.Column + 1, 3)
                    End If
                    'マウスクリック後（選択中に「プルダウンボタン」クリック、またはシート上クリック）
                Case HtsGuideObserver.FocusMethod.MouseClick
                Case Else
            End Select
            ' The guide column cell on row 3 is cleared after every close, whatever the focus
            ' result, as long as no exception happened first.
            Me.shtGenkaShokyaku(actPos.Column, 3).Value = Nothing
        Catch ex As Exception
            Dim message As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 構造　ガイド画面を閉じたときのイベントプロシージャ
    ''' </summary>
    ''' <param name="SelectData">選択された行のデータ</param>
    ''' <param name="IsOKClose">OKで閉じた場合、True</param>
    ''' <remarks></remarks>
    Private Sub guiKouzou_GuideClose(SelectData As JalnorexGuide.GuideRowData, IsOKClose As Boolean) Handles KouzouGuide.GuideClose
        Try
            'マウスクリックで選択されたセルで編集モードにさせてしまう事の回避
            Me.shtGenkaShokyaku.KeyAction(KeyAction.StopEdit)
            Dim actPos As Position = Me.shtGenkaShokyaku.ActivePosition
            ' The flow matches guiShurui_GuideClose, shifted one row down: the name goes to row 4,
            ' the previous control is row 3's name cell, and the next control is row 5.
            Dim rtnVal As HtsGuideObserver.GuideResult = Me.guiKouzouObserver.GetGuideCloseInfo(SelectData, IsOKClose)
            '選択情報
            If rtnVal.NameSelected Then
                Me.shtGenkaShokyaku(actPos.Column + 1, 4).Text = SelectData.Name
                Me.shtGenkaShokyaku.Modified = True
            End If
            '閉じた後のフォーカス制御
            Select Case rtnVal.FocusInfo
                '区分選択の1つ前のコントロール
                Case HtsGuideObserver.FocusMethod.PrevControl
                    Me.shtGenkaShokyaku.ActivePosition = New Position(actPos.Column + 1, 3)
                    '区分選択のコントロール
                Case HtsGuideObserver.FocusMethod.NameControl
                    '機能処理区分が未定義の時、　またはスクロール処理以外の時
                    If Not (Me.isFunctionShoriKbn AndAlso Me.isScrollShoriKbn) Then
                        Me.shtGenkaShokyaku.ActivePosition = New Position(actPos.Column + 1, 4)
                    End If
                    '区分選択の1つ次のコントロール
                Case HtsGuideObserver.FocusMethod.NextControl
                    If SelectData.Name <> "" Then
                        '選択された値が""でない場合、 明細の先頭にカーソルを移動。
                        Me.shtGenkaShokyaku.ActivePosition = New Position(actPos.Column, 5)
                    ElseIf SelectData.Name = "" Then
                        Me.shtGenkaShokyaku.ActivePosition = New Position(actPos.Column + 1, 4)
                    End If
                    'マウスクリック後（選択中に「プルダウンボタン」クリック、またはシート上クリック）
                Case HtsGuideObserver.FocusMethod.MouseClick
                Case Else
            End Select
            ' The row 4 guide column cell is cleared after every close that ends without an
            ' exception.
            Me.shtGenkaShokyaku(actPos.Column, 4).Value = Nothing
        Catch ex As Exception
            Dim message As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 原価償却 上書モードのチェック変更時処理
    ''' </summary>
    ''' <param name="CellPosition">イベント発生位置</param>
    ''' <remarks></remarks>
    Private Sub shtGenkaShokyaku_OverWriteCheckedChanged(ByVal CellPosition As GrapeCity.Win.ElTabelle.Position) Handles shtGenkaShokyaku.OverWriteCheckedChanged
        Try
            '表示中の場合は何もしない
            If Me.IsSettingData Then Exit Try
            ' Toggling overwrite mode recalculates at once, except for cells the controller
            ' reports as write-only. Toggles raised while SetData is loading are ignored.
            If Not Me.shtGenkaShokyaku.Controller.IsCellWriteOnly(CellPosition) Then
                Me.CalcBeppyoHtsB16x02(True, True)
            End If
        Catch ex As Exception
            Dim message As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 原価償却　スクロールバー変更時処理（キーでの操作も含めて）
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub hsbGenkaShokyaku_Scroll(sender As Object, e As System.Windows.Forms.ScrollEventArgs) Handles hsbGenkaShokyaku.Scroll
        Try
            ' EndScroll events and a disabled sheet are ignored, so each scroll step is checked
            ' and clamped only once.
            If Not Me.shtGenkaShokyaku.Enabled OrElse e.Type = System.Windows.Forms.ScrollEventType.EndScroll Then
                Exit Sub
            End If
            ' 開発日付チェックエラーで戻される場合
            If (Me.errorScrollValue = -1 AndAlso -1 < Me.ValidDateBySheet(False, Me.shtGenkaShokyaku.ActivePosition)) Then
                If e.NewValue <> Me.hsbGenkaShokyaku.Value Then
                    Me.errorScrollValue = Me.hsbGenkaShokyaku.Value
                End If
                Exit Sub
            End If
            ' 値を取得する
            Me.GetData(False)
            Select Case e.Type
                Case System.Windows.Forms.ScrollEventType.LargeDecrement   ' 3期分減少時にもドラッグに制約をかけないよう、ExSheetの指定は Value/Min/Maxに変更している。
                    ' Large steps move three periods and are clamped to the range. For example,
                    ' with Value 1 and Minimum 0, 1 - 3 = -2 falls below the minimum, so NewValue
                    ' becomes 0.
                    If Me.hsbGenkaShokyaku.Value - 3 < Me.hsbGenkaShokyaku.Minimum Then
                        e.NewValue = Me.hsbGenkaShokyaku.Minimum
                    Else
                        e.NewValue = Me.hsbGenkaShokyaku.Value - 3
                    End If
                Case System.Windows.Forms.ScrollEventType.LargeIncrement   ' 3期分増加時にもドラッグに制約をかけないよう、ExSheetの指定は Value/Min/Maxに変更している。
                    ' For example, with Maximum 10 and Value 9, 9 + 3 = 12 exceeds the maximum, so
                    ' NewValue is set to 10 instead.
                    If Me.hsbGenkaShokyaku.Maximum < Me.hsbGenkaShokyaku.Value + 3 Then
                        e.NewValue = Me.hsbGenkaShokyaku.Maximum
                    Else
                        e.NewValue = Me.hsbGenkaShokyaku.Value + 3
                    End If
                Case System.Windows.Forms.ScrollEventType.ThumbPosition
                    ' A thumb drag is clamped to Minimum when moving down and to Maximum when
                    ' moving up. Value is then set directly, which raises ValueChanged.
                    If e.NewValue < Me.hsbGenkaShokyaku.Value Then
                        If e.NewValue < Me.hsbGenkaShokyaku.Minimum Then
                            e.NewValue = Me.hsbGenkaShokyaku.Minimum
                        End If
                    ElseIf Me.hsbGenkaShokyaku.Value < e.NewValue AndAlso Me.hsbGenkaShokyaku.Maximum < e.NewValue Then
                        e.NewValue = Me.hsbGenkaShokyaku.Maximum
                    End If
                    Me.hsbGenkaShokyaku.Value = e.NewValue
                Case Else
            End Select

        Catch ex As Exception
            Dim message As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' データを画面に設定する
    ''' </summary>
    ''' <param name="isPageSelect">ページ選択時の場合、True</param>
    ''' <remarks></remarks>
    Private Sub SetData(isPageSelect As Boolean)
        ' IsSettingData stays True for the whole reload and is reset in Finally even if a step
        ' throws. Meanwhile, the scroll bar ValueChanged and overwrite-check handlers ignore the
        ' events the reload raises. The header data is set before the detail rows.
        Me.IsSettingData = True
        Try
            Me.SetDataB16x02()
            Me.SetDataB16x02Meisai(isPageSelect)
        Finally
            Me.IsSettingData = False
        End Try
    End Sub

End Class
