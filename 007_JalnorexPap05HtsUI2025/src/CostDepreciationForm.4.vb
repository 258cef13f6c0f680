' Handles the function keys and focus events of a sheet that lays detail rows side by side, one
' block of columns per detail, with a horizontal scrollbar holding the list index of the first
' visible detail. F6 jumps to the first blank detail or appends one, F7 inserts a detail at the
' cursor, F8 deletes it, and Shift+F6/F7 scroll two details at a time. F6, F7, Shift+F6 and
' Shift+F7 first end the cell edit and stop if the current cell fails ValidDateBySheet. The row
' operations raise isFunctionShoriKbn until they finish and enclose their sheet changes in
' SheetRedrawChange(False) and SheetRedrawChange(True). Enter, EnteredCell and Leave turn the
' function keys and guide lists on and off by active row and column.
Imports Jalnorex.Pap05.Common.Data
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Utility
Imports Jalnorex.Pap05.Hts.Data2025
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmHtsB16x02
    Inherits frmHtsTreePageBase

#Region "定数定義"


#End Region

#Region "変数定義"

#End Region

#Region "コントロール"

#End Region

#Region "Functionボタン"

    ''' <summary>
    ''' F6ボタン処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsB16x02_F6KeyDown() Handles Me.F6KeyDown
        Try
            'F6行挿入不可
            If FunctionControler.F6Enabled = False Then
                Return
            End If
            ' Leaving the cell ends any edit in progress, so the check below sees the value just
            ' typed and not the cell's earlier content.
            shtGenkaShokyaku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.LeaveCell)

            '現在位置のデータが入力条件を満たすかチェックする
            If 0 <= ValidDateBySheet(False, shtGenkaShokyaku.ActivePosition) Then
                ' A result of 0 or more means the check failed; the tip is shown on that cell and
                ' the handler stops, leaving the cursor on the bad entry and the data unchanged.
                shtGenkaShokyaku.Controller.ShowTip(shtGenkaShokyaku.ActivePosition)

                Return
            End If

            Me.Validate()

            ' The flag stays True for the whole row operation and is cleared only in the Finally
            ' block, so it is reset even when an exception interrupts the work.
            isFunctionShoriKbn = True

            ' Drawing is suspended until the matching SheetRedrawChange(True) below, so the scroll
            ' and cursor moves that follow are painted once rather than step by step.
            SheetRedrawChange(False)

            '空白行チェック
            Dim isBlank As Boolean = False

            ' BlankCol is the list index of the target detail, while BlankRowIndex is the
            ' scrollbar value that brings that detail into view.
            Dim BlankCol As Integer = 0
            Dim BlankRowIndex As Integer = 0

            Dim i As Integer = 0
            ' Exit For stops at the first blank detail, so the lowest blank index wins when
            ' several details are empty.
            For i = 0 To B16x02MeisaiData.M_HtsB16x02Meisai.Count - 1

                If (IsBlankMeisai(B16x02MeisaiData.M_HtsB16x02Meisai(i), True)) Then
                    ' A blank detail at least three places from the end becomes the first visible
                    ' one; with Count 10, a blank at index 2 passes (2 <= 7) and the scrollbar is
                    ' set to 2.
                    If (i <= (B16x02MeisaiData.M_HtsB16x02Meisai.Count - 1 - 2)) Then
                        BlankRowIndex = i
                    Else
                        ' Near the end the view is pinned to the last page instead; with Count 10
                        ' and a MaxDisplayCount of 3, a blank at index 8 gives scrollbar value 7,
                        ' and the cursor lands (8 - 7) * 7 = column 7.
                        BlankRowIndex = B16x02MeisaiData.M_HtsB16x02Meisai.Count - MaxDisplayCount
                    End If
                    BlankCol = i
                    isBlank = True
                    Exit For
                End If
            Next

            '空白行がない場合
            If Not isBlank Then
                '空白行追加
                CreateNewHtsB16x02MeisaiRow(B16x02MeisaiData.M_HtsB16x02Meisai.Count, MaxMeisaiID + 1)


                '空白行を探す
                BlankRowIndex = B16x02MeisaiData.M_HtsB16x02Meisai.Count - MaxDisplayCount
                ' CreateNewHtsB16x02MeisaiRow has already added the row, so Count - 1 is the index
                ' of the new blank detail.
                BlankCol = B16x02MeisaiData.M_HtsB16x02Meisai.Count - 1
                ' The scrollbar maximum is widened before MoveScrollEvent so that a target page
                ' containing the new detail can be reached.
                SetScrollBarMaximum()
            End If

            'スクロールバーの移動
            '移動先と現在値が異なる場合のみ移動
            If BlankRowIndex <> hsbGenkaShokyaku.Value Then
                ' Skipping the scroll when the value already matches avoids a redundant scroll
                ' event; the column set next is still computed from the current value.
                MoveScrollEvent(ScrollEventType.ThumbPosition, BlankRowIndex)
            End If

            '表示対象行に移動
            shtGenkaShokyaku.ActivePosition = New Position((BlankCol - hsbGenkaShokyaku.Value) * 7, 1)

            '1行目に移動（画面最左上）
            shtGenkaShokyaku.TopLeft = New Position(shtGenkaShokyaku.TopLeft.Column, 0)

            SheetRedrawChange(True)

        Catch ex As Exception
            Dim ErrorMessage = ex.Message
            ' Any failure is reported in a message box instead of being raised to the form's
            ' caller.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ErrorMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' Cleared here so later cell events run their normal handling, whether the operation
            ' finished, returned early or failed.
            isFunctionShoriKbn = False
        End Try

    End Sub

    ''' <summary>
    ''' F7ボタン処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsB16x02_F7KeyDown() Handles Me.F7KeyDown
        Try
            'F7行挿入不可
            If Not FunctionControler.F7Enabled Then
                Return
            End If

            ' The same edit-end and validation sequence as F6 ensures a detail is never inserted
            ' beside an entry that failed its check.
            shtGenkaShokyaku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.LeaveCell)

            '現在位置のデータが入力条件を満たすかチェックする
            If 0 <= ValidDateBySheet(False, shtGenkaShokyaku.ActivePosition) Then
                shtGenkaShokyaku.Controller.ShowTip(shtGenkaShokyaku.ActivePosition)
                Return
            End If

            Me.Validate()

            isFunctionShoriKbn = True

            ' The cursor position is saved before the data changes so the cursor can be returned
            ' to the same column block afterwards.
            Dim ActivePosition As Position = shtGenkaShokyaku.ActivePosition
            ' Column \ MeisaiColumnCount gives the detail offset within the visible page; with
            ' scrollbar value 3, column 9 and seven columns per detail, 3 + 9 \ 7 = 4.
            Dim Meisaiindex As Integer = hsbGenkaShokyaku.Value + CInt(ActivePosition.Column \ MeisaiColumnCount)
            Dim LastIndex As Integer = B16x02MeisaiData.M_HtsB16x02Meisai.Count - 1

            ' The trailing blank detail is deleted only when the cursor is not on it; deleting it
            ' while the cursor is there would remove the detail being inserted beside.
            If Meisaiindex <> LastIndex Then
                If IsBlankMeisai(B16x02MeisaiData.M_HtsB16x02Meisai(LastIndex), True) Then
                    'シートの末尾が空白行の場合削除する
                    DeleteDataB16x02Meisai(LastIndex)
                End If
            End If

            ' The current detail's MeisaiID is read before the insert, so the new row at
            ' Meisaiindex is created with the ID of the detail it is placed before.
            CreateNewHtsB16x02MeisaiRow(Meisaiindex, B16x02MeisaiData.M_HtsB16x02Meisai(Meisaiindex).MeisaiID)

            SheetRedrawChange(False)

            ' The scrollbar maximum is reset after the insert because the list may now be one
            ' detail longer.
            SetScrollBarMaximum()

            '計算を行う
            SetData(False)

            '表示対象行に移動
            shtGenkaShokyaku.ActivePosition = New Position(ActivePosition.Column, 1)

            '1行目に移動（画面最左上）
            shtGenkaShokyaku.TopLeft = New Position(shtGenkaShokyaku.TopLeft.Column, 0)

            SheetRedrawChange(True)


        Catch ex As Exception
            Dim ErrorMessage = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ErrorMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            isFunctionShoriKbn = False
        End Try

    End Sub

    ''' <summary>
    ''' F8ボタン押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsB16x02_F8KeyDown() Handles Me.F8KeyDown
        ' Deleting skips the ValidDateBySheet check done by F6 and F7, so a detail whose cell
        ' currently fails its check can still be removed.
        Try
            'F8行削除不可
            If Not FunctionControler.F8Enabled Then
                Return
            End If

            '削除確認メッセージを表示する
            If UIUtil.ShowInfomationMessage(DeleteMessage, MessageBoxButtons.OKCancel, MessageBoxIcon.Asterisk, False) = DialogResult.Cancel Then
                ' Cancel on the confirmation leaves the data untouched and never raises
                ' isFunctionShoriKbn.
                Return
            End If

            isFunctionShoriKbn = True

            Dim ActivePosition As Position = shtGenkaShokyaku.ActivePosition

            ' Same index calculation as F7: scrollbar value plus the column block of the cursor
            ' gives the detail to remove.
            Dim DeleteIndex As Integer = hsbGenkaShokyaku.Value + CInt(ActivePosition.Column \ MeisaiColumnCount)

            '別表データの削除
            DeleteDataB16x02Meisai(DeleteIndex)

            '削除の結果データが不足する場合
            If B16x02MeisaiData.M_HtsB16x02Meisai.Count < MaxDisplayCount Then
                ' The list is refilled with blank details up to one full page; with Count 2 after
                ' deletion and MaxDisplayCount 3, one row is created at index 2.
                For i As Integer = B16x02MeisaiData.M_HtsB16x02Meisai.Count To MaxDisplayCount - 1
                    CreateNewHtsB16x02MeisaiRow(i, MaxMeisaiID + 1)
                Next
            End If

            '別表全体の再計算を行う
            CalcBeppyoHtsB16x02(False, True)

            'シートの乱れを直すため描画モードを変更
            shtGenkaShokyaku.EditType = GrapeCity.Win.ElTabelle.EditType.ReadOnly

            ' The sheet is made read-only from the line above until edit-on-input is restored at
            ' the end, so the cell left here is not reopened for editing while the page is
            ' rebuilt.
            shtGenkaShokyaku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.LeaveCell)


            SheetRedrawChange(False)

            SetScrollBarMaximum()
            ' SetData(False) runs after the recalculation and scrollbar reset, so the page shows
            ' the recalculated values of the shortened list.
            SetData(False)


            '表示対象行に移動
            shtGenkaShokyaku.ActivePosition = New Position(ActivePosition.Column, 1)

            '1行目に移動（画面最左上）
            shtGenkaShokyaku.TopLeft = New Position(shtGenkaShokyaku.TopLeft.Column, 0)

            '現在の行データをクリアする
            DateClearErrorBySheet(False, ActivePosition)

            SheetRedrawChange(True)
            ' Edit-on-input is restored only after redraw is back on, completing the read-only
            ' period that began before the rebuild.
            shtGenkaShokyaku.EditType = GrapeCity.Win.ElTabelle.EditType.EditOnInput

        Catch ex As Exception
            Dim ErrorMessage = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ErrorMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            isFunctionShoriKbn = False
        End Try

    End Sub

#End Region

#Region "ShiftFunctionボタン"

    ''' <summary>
    ''' Shift+F2処理
    ''' </summary>
    Private Sub frmHtsB16x02_SF2KeyDown() Handles Me.SF2KeyDown
        Try
            ' Shift+F2 pages the guide list backward or forward according to the active row; rows
            ' other than 3 and 4 do nothing.
            If Not FunctionControler.SF2Enabled Then
                Return
            End If

            ' Row 3 is the row served by guiShurui and row 4 the row served by KouzouGuide,
            ' matching the lists opened in the Enter and EnteredCell handlers.
            If shtGenkaShokyaku.ActivePosition.Row = 3 Then
                guiShurui.PageScroll(True)
            ElseIf shtGenkaShokyaku.ActivePosition.Row = 4 Then
                KouzouGuide.PageScroll(True)
            End If
        Catch ex As Exception
            Dim ErrorMessage = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ErrorMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Shift+F3処理
    ''' </summary>
    Private Sub frmHtsB16x02_SF3KeyDown() Handles Me.SF3KeyDown
        Try
            If Not FunctionControler.SF3Enabled Then
                Return
            End If
            If shtGenkaShokyaku.ActivePosition.Row = 3 Then
                ' Shift+F3 pages the same guide as Shift+F2, passing False where Shift+F2 passes
                ' True.
                guiShurui.PageScroll(False)
            ElseIf shtGenkaShokyaku.ActivePosition.Row = 4 Then
                KouzouGuide.PageScroll(False)
            End If
        Catch ex As Exception
            Dim ErrorMessage = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ErrorMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Shift+F6処理
    ''' </summary>
    Private Sub frmHtsB16x02_SF6KeyDown() Handles Me.SF6KeyDown
        Try
            If Not FunctionControler.SF6Enabled Then
                Return
            End If
            '別表１～４の項目変更により、非表示となっているスクロールバーに対しCtrl＋Shift＋[ⅰ]反応を行わない。
            If Not (hsbGenkaShokyaku.Enabled) Then
                ' A disabled scrollbar means the detail area is hidden, so the key is ignored
                ' instead of scrolling an invisible sheet.
                Return
            End If
            shtGenkaShokyaku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.LeaveCell)

            '現在位置のデータが入力条件を満たすかチェックする
            If 0 <= ValidDateBySheet(False, shtGenkaShokyaku.ActivePosition) Then
                shtGenkaShokyaku.Controller.ShowTip(shtGenkaShokyaku.ActivePosition)
                Return
            End If

            Me.Validate()

            ' Scrolls forward by two details; any clamping to the scrollbar range is left to
            ' MoveScrollEvent, and validation above keeps an invalid cell from being scrolled out
            ' of view.
            MoveScrollEvent(ScrollEventType.ThumbPosition, hsbGenkaShokyaku.Value + 2)

        Catch ex As Exception
            Dim ErrorMessage = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ErrorMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Shift+F7処理
    ''' </summary>
    Private Sub frmHtsB16x02_SF7KeyDown() Handles Me.SF7KeyDown
        Try
            If Not FunctionControler.SF7Enabled Then
                Return
            End If
            '別表１～４の項目変更により、非表示となっているスクロールバーに対しCtrl＋Shift＋[ⅱ]反応を行わない。
            If Not (hsbGenkaShokyaku.Enabled) Then
                Return
            End If
            shtGenkaShokyaku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.LeaveCell)

            '現在位置のデータが入力条件を満たすかチェックする
            If 0 <= ValidDateBySheet(False, shtGenkaShokyaku.ActivePosition) Then
                shtGenkaShokyaku.Controller.ShowTip(shtGenkaShokyaku.ActivePosition)
                Return
            End If

            Me.Validate()

            ' The mirror of Shift+F6: scrolls back by two details under the same enabled-scrollbar
            ' and validation conditions.
            MoveScrollEvent(ScrollEventType.ThumbPosition, hsbGenkaShokyaku.Value - 2)

        Catch ex As Exception
            Dim ErrorMessage = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ErrorMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "Shtイベント"

    ''' <summary>
    ''' セルフォーカス取得時の処理
    ''' </summary>
    Private Sub shtGenkaShokyaku_Enter(sender As Object, e As System.EventArgs) Handles shtGenkaShokyaku.Enter
        ' On focus, the first column of a detail block on row 3 or 4 enables the guide keys and
        ' opens that row's guide list bound to the active cell, so a choice from the list is
        ' written back to that cell.
        Try
            'ファンクションキーフォーカス
            If shtGenkaShokyaku.ActivePosition.Column Mod MeisaiColumnCount = 0 AndAlso shtGenkaShokyaku.ActivePosition.Row = 3 Then
                EnabledFunctionGuide()

                '一覧検索画面を開く
                Dim resultList As New GuideResultData

                resultList.GuideView = HtsGuideObserver.CreateKomokuGuideDataSet(ShinkokushoInputData.CmmKomokuGuideData, HtsGuideObserver.KomokuGuideShurui.ShuruiB16)
                guiShurui.TargetWorkSheet = shtGenkaShokyaku
                guiShurui.TargetWorkSheetPosition = shtGenkaShokyaku.ActivePosition
                guiShuruiObserver.ShowGuide(resultList)

            ElseIf shtGenkaShokyaku.ActivePosition.Column Mod MeisaiColumnCount = 0 AndAlso shtGenkaShokyaku.ActivePosition.Row = 4 Then
                EnabledFunctionGuide()

                '一覧検索画面を開く
                Dim resultList As New GuideResultData

                resultList.GuideView = HtsGuideObserver.CreateKomokuGuideDataSet(ShinkokushoInputData.CmmKomokuGuideData, HtsGuideObserver.KomokuGuideShurui.KozoB16)
                KouzouGuide.TargetWorkSheet = shtGenkaShokyaku
                KouzouGuide.TargetWorkSheetPosition = shtGenkaShokyaku.ActivePosition
                guiKouzouObserver.ShowGuide(resultList)

            ElseIf shtGenkaShokyaku.ActivePosition.Row = 8 _
                    OrElse shtGenkaShokyaku.ActivePosition.Row = 23 _
                    OrElse shtGenkaShokyaku.ActivePosition.Row = 26 _
                    OrElse shtGenkaShokyaku.ActivePosition.Row = 27 _
                    OrElse shtGenkaShokyaku.ActivePosition.Row = 29 _
                    OrElse shtGenkaShokyaku.ActivePosition.Row = 32 _
                    OrElse shtGenkaShokyaku.ActivePosition.Row = 33 _
                    OrElse shtGenkaShokyaku.ActivePosition.Row = 42 _
                    OrElse shtGenkaShokyaku.ActivePosition.Row = 31 _
                    OrElse shtGenkaShokyaku.ActivePosition.Row = 36 _
                    OrElse shtGenkaShokyaku.ActivePosition.Row = 37 _
                    OrElse shtGenkaShokyaku.ActivePosition.Row = 39 _
                    OrElse shtGenkaShokyaku.ActivePosition.Row = 44 _
                    OrElse shtGenkaShokyaku.ActivePosition.Row = 45 _
                    OrElse shtGenkaShokyaku.ActivePosition.Row = 46 _
                    OrElse shtGenkaShokyaku.ActivePosition.Row = 55 _
                    OrElse shtGenkaShokyaku.ActivePosition.Row = 56 _
                    OrElse shtGenkaShokyaku.ActivePosition.Row = 68 _
                Then
                ' The listed rows enable the result-cell keys only where the sheet controller
                ' reports the cell as a result cell; other cells on those rows get the plain key
                ' set.
                If shtGenkaShokyaku.Controller.IsResultCell(shtGenkaShokyaku.ActivePosition) Then
                    '結果セル
                    EnabledFunction()
                    EnabledFunctionResult()
                End If

            End If

            ' EnabledFunction runs for every cell, so it is called twice for result cells.
            EnabledFunction()

        Catch ex As Exception
            Dim ErrorMessage = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ErrorMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' セルフォーカス喪失時の処理
    ''' </summary>
    Private Sub shtGenkaShokyaku_Leave(sender As Object, e As System.EventArgs) Handles shtGenkaShokyaku.Leave
        ' On leaving the sheet, a failed check (any result above -1) pulls focus back to the sheet
        ' and skips the key changes; otherwise all function keys are disabled, and for rows 3 and
        ' 4 or the result rows the matching Shift-key set is disabled too, without the
        ' IsResultCell test used on entry.
        Try
            'AutoValidateにて行う処理(入力チェックにてエラーの場合AutoValidateで処理を中断させ前項目に留まり、
            'プログラムは処理が継続されている）
            If -1 < ValidDateBySheet(False, shtGenkaShokyaku.ActivePosition) Then
                ' Returning focus to the sheet keeps the user on the invalid cell and leaves the
                ' function keys as they were.
                shtGenkaShokyaku.Focus()
                Return
            End If

            'シート項目以外の項目に移動した場合、ファンクションキーを無効
            DisabledFunction()

            'ファンクションキーフォーカス
            If shtGenkaShokyaku.ActivePosition.Column Mod MeisaiColumnCount = 0 AndAlso shtGenkaShokyaku.ActivePosition.Row = 3 Then
                'ShiftFunctionキー一括処理
                DisabledFunctionGuide()

            ElseIf shtGenkaShokyaku.ActivePosition.Column Mod MeisaiColumnCount = 0 AndAlso shtGenkaShokyaku.ActivePosition.Row = 4 Then
                'ShiftFunctionキー一括処理
                DisabledFunctionGuide()
            ElseIf shtGenkaShokyaku.ActivePosition.Row = 8 _
                  OrElse shtGenkaShokyaku.ActivePosition.Row = 23 _
                  OrElse shtGenkaShokyaku.ActivePosition.Row = 26 _
                  OrElse shtGenkaShokyaku.ActivePosition.Row = 27 _
                  OrElse shtGenkaShokyaku.ActivePosition.Row = 29 _
                  OrElse shtGenkaShokyaku.ActivePosition.Row = 32 _
                  OrElse shtGenkaShokyaku.ActivePosition.Row = 33 _
                  OrElse shtGenkaShokyaku.ActivePosition.Row = 42 _
                  OrElse shtGenkaShokyaku.ActivePosition.Row = 31 _
                  OrElse shtGenkaShokyaku.ActivePosition.Row = 36 _
                  OrElse shtGenkaShokyaku.ActivePosition.Row = 37 _
                  OrElse shtGenkaShokyaku.ActivePosition.Row = 39 _
                  OrElse shtGenkaShokyaku.ActivePosition.Row = 44 _
                  OrElse shtGenkaShokyaku.ActivePosition.Row = 45 _
                  OrElse shtGenkaShokyaku.ActivePosition.Row = 46 _
                  OrElse shtGenkaShokyaku.ActivePosition.Row = 55 _
                  OrElse shtGenkaShokyaku.ActivePosition.Row = 56 _
                  OrElse shtGenkaShokyaku.ActivePosition.Row = 68 _
              Then
                'ShiftFunctionキー一括処理
                DisabledFunctionResult()

            End If

        Catch ex As Exception
            Dim ErrorMessage = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ErrorMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' シートのセル移動後のイベント
    ''' </summary>
    Private Sub shtGenkaShokyaku_EnteredCell(sender As Object, e As System.EventArgs) Handles shtGenkaShokyaku.EnteredCell
        ' Runs after every cell move inside the sheet and repeats the Enter handler's logic, so
        ' the key set and guide list follow the cursor as well as focus changes.
        Try

            'ファンクションキーフォーカス
            If shtGenkaShokyaku.ActivePosition.Column Mod MeisaiColumnCount = 0 AndAlso shtGenkaShokyaku.ActivePosition.Row = 3 Then
                EnabledFunctionGuide()

                '一覧検索画面を開く
                Dim resultList As New GuideResultData

                ' The guide data is rebuilt from ShinkokushoInputData on each move, and guiShurui
                ' is pointed at the new active cell before the list is shown.
                resultList.GuideView = HtsGuideObserver.CreateKomokuGuideDataSet(ShinkokushoInputData.CmmKomokuGuideData, HtsGuideObserver.KomokuGuideShurui.ShuruiB16)
                guiShurui.TargetWorkSheet = shtGenkaShokyaku
                guiShurui.TargetWorkSheetPosition = shtGenkaShokyaku.ActivePosition
                guiShuruiObserver.ShowGuide(resultList)

            ElseIf shtGenkaShokyaku.ActivePosition.Column Mod MeisaiColumnCount = 0 AndAlso shtGenkaShokyaku.ActivePosition.Row = 4 Then
                EnabledFunctionGuide()

                '一覧検索画面を開く
                Dim resultList As New GuideResultData
                resultList.GuideView = HtsGuideObserver.CreateKomokuGuideDataSet(ShinkokushoInputData.CmmKomokuGuideData, HtsGuideObserver.KomokuGuideShurui.KozoB16)
                KouzouGuide.TargetWorkSheet = shtGenkaShokyaku
                KouzouGuide.TargetWorkSheetPosition = shtGenkaShokyaku.ActivePosition
                guiKouzouObserver.ShowGuide(resultList)

            ElseIf shtGenkaShokyaku.ActivePosition.Row = 8 _
                     OrElse shtGenkaShokyaku.ActivePosition.Row = 23 _
                     OrElse shtGenkaShokyaku.ActivePosition.Row = 26 _
                     OrElse shtGenkaShokyaku.ActivePosition.Row = 27 _
                     OrElse shtGenkaShokyaku.ActivePosition.Row = 29 _
                     OrElse shtGenkaShokyaku.ActivePosition.Row = 32 _
                     OrElse shtGenkaShokyaku.ActivePosition.Row = 33 _
                     OrElse shtGenkaShokyaku.ActivePosition.Row = 42 _
                     OrElse shtGenkaShokyaku.ActivePosition.Row = 31 _
                     OrElse shtGenkaShokyaku.ActivePosition.Row = 36 _
                     OrElse shtGenkaShokyaku.ActivePosition.Row = 37 _
                     OrElse shtGenkaShokyaku.ActivePosition.Row = 39 _
                     OrElse shtGenkaShokyaku.ActivePosition.Row = 44 _
                     OrElse shtGenkaShokyaku.ActivePosition.Row = 45 _
                     OrElse shtGenkaShokyaku.ActivePosition.Row = 46 _
                     OrElse shtGenkaShokyaku.ActivePosition.Row = 55 _
                     OrElse shtGenkaShokyaku.ActivePosition.Row = 56 _
                     OrElse shtGenkaShokyaku.ActivePosition.Row = 68 _
                 Then
                ' The same row list as the Enter and Leave handlers; a row added to one of the
                ' three lists has to be added to the others to keep the keys enabled and disabled
                ' consistently.
                If shtGenkaShokyaku.Controller.IsResultCell(shtGenkaShokyaku.ActivePosition) Then
                    '結果セル
                    EnabledFunction()
                    EnabledFunctionResult()
                End If

            End If

            ' Reached on every path without an exception, which leaves the basic function keys
            ' enabled after any cell move.
            EnabledFunction()

        Catch ex As Exception
            Dim ErrorMessage = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ErrorMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region


End Class
