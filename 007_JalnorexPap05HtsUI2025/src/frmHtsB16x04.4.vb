' Drives the shtGenkaShokyaku sheet, in which each detail entry takes a block of MeisaiColumnCount
' columns whose first column holds two code cells: row 4 uses the guiShurui guide and row 5 uses
' the guiKouzou guide. F7 and F8 insert or delete a block through HtsCommon. They keep
' sheetMeisaiStateList, which holds one state per block indexed by column \ MeisaiColumnCount, in
' step with the sheet. Enter and EnteredCell turn function keys on and open the matching guide;
' Leave and LeaveCell turn them off, pass move notices to the guide observers and recalculate
' after edits. When a guide closes, its handler writes the chosen name beside the code cell, moves
' the cursor as the observer's focus result says and empties the code cell. isFunctionShoriKbn is
' raised during F7 and F8 so that those close handlers leave focus alone.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data

Partial Public Class frmHtsB16x04
    Inherits frmHtsTreePageBase

#Region " Private変数 "

#End Region

#Region "現在の進行状況"
#End Region

#Region "ファンクション処理"

    ''' <summary>
    ''' F7　項目追加
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub frmHtsB16x04_F7KeyDown() Handles Me.F7KeyDown
        Try
            ' Each key handler returns at once when its key is disabled in FunctionControler,
            ' before any flag or sheet state is touched.
            If Not FunctionControler.F7Enabled Then
                Exit Sub
            End If

            ' MaxColumns is read before the insertion so the code below can tell whether the sheet
            ' grew or kept its column count, which decides how sheetMeisaiStateList is updated.
            Dim maxColumnCount As Integer = shtGenkaShokyaku.MaxColumns
            Dim insertColumnNum As Integer
            ' isFunctionShoriKbn stays True until Finally, so a guide close raised during the
            ' insertion skips its NameControl cursor move.
            isFunctionShoriKbn = True
            IsInsertColumn = True
            ' GetData runs while the columns are still at their old positions, before the sheet is
            ' altered.
            GetData(False)

            ' A result of -1 means nothing was inserted; then every sheet and state update is
            ' skipped and only the flags are reset.
            insertColumnNum = HtsCommon.InsertColumn(Me, shtGenkaShokyaku, 5)

            If -1 < insertColumnNum Then
                ' Redraw stays off while numbering, scroll position, result rows and detail
                ' settings are rewritten, so the sheet repaints once when it is turned back on.
                shtGenkaShokyaku.Redraw = False
                ReWriteColNumber(insertColumnNum)

                ' The cursor goes to row 1 of the returned column, and TopLeft keeps the current
                ' leftmost visible column but scrolls back to row 0.
                shtGenkaShokyaku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(insertColumnNum, 1)
                shtGenkaShokyaku.TopLeft = New GrapeCity.Win.ElTabelle.Position(shtGenkaShokyaku.TopLeft.Column, 0)

                ReSetResultInsertRow(insertColumnNum)

                ChangeMeisaiSetting(insertColumnNum, DBNull.Value)

                ' When the sheet grew, an Add entry is inserted at the block index, and the list
                ' grows by one like the sheet. For example, column 6 with MeisaiColumnCount 3
                ' gives index 2.
                If maxColumnCount < shtGenkaShokyaku.MaxColumns Then
                    Me.sheetMeisaiStateList.Insert(insertColumnNum \ MeisaiColumnCount, MeisaiState.Add)
                Else
                    ' When the column count is unchanged, entries from the block index onward
                    ' shift one place right and the last one drops off. With [A,B,C,D] and index
                    ' 1, the loop sets item 3 to C and item 2 to B, and the next step sets item 1
                    ' to Add, giving [A,Add,B,C].
                    For i As Integer = Me.sheetMeisaiStateList.Count - 1 To (insertColumnNum \ MeisaiColumnCount) + 1 Step -1
                        Me.sheetMeisaiStateList(i) = Me.sheetMeisaiStateList(i - 1)
                    Next i

                    Me.sheetMeisaiStateList(insertColumnNum \ MeisaiColumnCount) = MeisaiState.Add
                End If
                shtGenkaShokyaku.Redraw = True
            End If
            IsInsertColumn = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' This is cleared on every exit path, including errors.
            isFunctionShoriKbn = False
        End Try
    End Sub

    ''' <summary>
    ''' F8　項目削除
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub frmHtsB16x04_F8KeyDown() Handles Me.F8KeyDown
        Try
            If Not FunctionControler.F8Enabled Then
                Exit Sub
            End If

            Dim maxColumnCount As Integer = shtGenkaShokyaku.MaxColumns
            isFunctionShoriKbn = True
            ' The active column is taken before the deletion, because the result rows to reset and
            ' the state entry to mark belong to the block that was active when F8 was pressed.
            Dim oldActiveColumn As Integer = shtGenkaShokyaku.ActivePosition.Column
            Dim deleteColumnNum As Integer

            GetData(False)

            ' A result of -1 means nothing was deleted; otherwise the result is where renumbering
            ' and the cursor start.
            deleteColumnNum = HtsCommon.DeleteColumn(Me, shtGenkaShokyaku, 5, 15)

            If -1 < deleteColumnNum Then
                shtGenkaShokyaku.Redraw = False
                ReWriteColNumber(deleteColumnNum)

                shtGenkaShokyaku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(deleteColumnNum, 1)
                shtGenkaShokyaku.TopLeft = New GrapeCity.Win.ElTabelle.Position(shtGenkaShokyaku.TopLeft.Column, 0)

                ReSetResultDeleteRow(oldActiveColumn)

                ' The entry is marked Delete rather than removed, so the list length does not
                ' change here. For example, active column 7 with MeisaiColumnCount 3 marks index
                ' 2.
                Me.sheetMeisaiStateList(oldActiveColumn \ MeisaiColumnCount) = MeisaiState.Delete
            End If
            ' Recalculation runs whether or not a column was deleted.
            CalcBeppyoHtsB16x04()

            ' Redraw is off only when a deletion happened, so this restores it after the
            ' recalculation and the sheet repaints once.
            If shtGenkaShokyaku.Redraw = False Then
                shtGenkaShokyaku.Redraw = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            isFunctionShoriKbn = False
        End Try
    End Sub

    ''' <summary>
    ''' 前頁処理を行う関数
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsB16x04_SF2KeyDown() Handles Me.SF2KeyDown

        Try
            ' ファンクションキーの有効性を確認
            If FunctionControler.SF2Enabled = False Then Exit Sub

            ' Only the active row is tested: row 4 pages the type guide, row 5 pages the structure
            ' guide, and any other row does nothing. True asks for the previous page.
            If shtGenkaShokyaku.ActivePosition.Row = 4 Then
                '手数料種類ガイドの場合の前ページ処理

                Me.guiShurui.PageScroll(True)

            ElseIf shtGenkaShokyaku.ActivePosition.Row = 5 Then
                '構造区分ガイドの場合の前ページ処理

                Me.guiKouzou.PageScroll(True)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Ｆ３　次頁
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub frmHtsB16x04_SF3KeyDown() Handles Me.SF3KeyDown
        Try
            If Not FunctionControler.SF3Enabled Then
                Exit Sub
            End If


            ' This uses the same row test as the previous-page key, with False asking each guide
            ' for the next page.
            If shtGenkaShokyaku.ActivePosition.Row = 4 Then
                '手数料種類ガイドの場合の次ページ処理

                Me.guiShurui.PageScroll(False)

            ElseIf shtGenkaShokyaku.ActivePosition.Row = 5 Then
                '構造区分ガイドの場合の次ページ処理

                Me.guiKouzou.PageScroll(False)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Ｆ６　前項目
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub frmHtsB16x04_SF6KeyDown() Handles Me.SF6KeyDown
        Try
            If Not FunctionControler.SF6Enabled Then
                Exit Sub
            End If
            ' This scrolls the column view back (True) with the same 5 and -1 arguments that the
            ' next-item key passes with False.
            HtsCommon.PageScrollColumn(shtGenkaShokyaku, True, 5, -1)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' Ｆ７　次項目
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub frmHtsB16x04_SF7KeyDown() Handles Me.SF7KeyDown
        Try
            If Not FunctionControler.SF7Enabled Then
                Exit Sub
            End If
            HtsCommon.PageScrollColumn(shtGenkaShokyaku, False, 5, -1)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "画面イベント処理"
    ''' <summary>
    ''' シートにフォーカスが移った際に行が１となるセルをアクティブにする
    ''' </summary>
    ''' <param name="sender">シート</param>
    ''' <param name="e">このイベントに関係する引数</param>
    ''' <remarks></remarks>
    Private Sub shtGenkaShokyaku_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
                    Handles shtGenkaShokyaku.Enter

        Try

            ' EnabledFunction runs first and again at the end, so the final function-key state is
            ' set after any guide or result enabling done in between.
            EnabledFunction()

            '区分ガイドを表示する処理
            If shtGenkaShokyaku.ActivePosition.Column Mod MeisaiColumnCount = 0 AndAlso shtGenkaShokyaku.ActivePosition.Row = 4 Then
                '-----------------------------------------------------------------------
                ' ガイドをアクティブにする
                '-----------------------------------------------------------------------
                Me.EnabledFunctionGuide()

                '-----------------------------------------------------------------------
                ' 手数料種類ガイドに渡す親情報を作成
                '-----------------------------------------------------------------------
                Dim guideResultData As New GuideResultData()

                ' Only a block's first column (column Mod MeisaiColumnCount = 0) at row 4 counts
                ' as the type code cell. Its guide list is built from CmmKomokuGuideData for the
                ' ShuruiB16 kind.
                guideResultData.GuideView = HtsGuideObserver.CreateKomokuGuideDataSet( _
                                   ShinkokushoInputData.CmmKomokuGuideData, _
                                   HtsGuideObserver.KomokuGuideShurui.ShuruiB16)
                ' The target sheet and the current active position tell the guide which cell its
                ' selection belongs to.
                guiShurui.TargetWorkSheet = DirectCast(shtGenkaShokyaku, GrapeCity.Win.ElTabelle.Sheet)
                guiShurui.TargetWorkSheetPosition = shtGenkaShokyaku.ActivePosition

                Me.guiShuruiObserver.ShowGuide(guideResultData)

            '区分ガイドを表示する処理
            ElseIf shtGenkaShokyaku.ActivePosition.Column Mod MeisaiColumnCount = 0 AndAlso shtGenkaShokyaku.ActivePosition.Row = 5 Then
                '-----------------------------------------------------------------------
                ' ガイドをアクティブにする
                '-----------------------------------------------------------------------
                Me.EnabledFunctionGuide()

                '-----------------------------------------------------------------------
                ' 構造区分ガイドに渡す親情報を作成
                '-----------------------------------------------------------------------
                Dim guideResultData As New GuideResultData()

                ' The structure code cell in row 5 of the same column gets the KozoB16 guide list,
                ' set up the same way.
                guideResultData.GuideView = HtsGuideObserver.CreateKomokuGuideDataSet( _
                                   ShinkokushoInputData.CmmKomokuGuideData, _
                                   HtsGuideObserver.KomokuGuideShurui.KozoB16)
                guiKouzou.TargetWorkSheet = DirectCast(shtGenkaShokyaku, GrapeCity.Win.ElTabelle.Sheet)
                guiKouzou.TargetWorkSheetPosition = shtGenkaShokyaku.ActivePosition

                Me.guiKouzouObserver.ShowGuide(guideResultData)

            ElseIf _
                shtGenkaShokyaku.ActivePosition.Row = 35 AndAlso shtGenkaShokyaku.Controller.IsResultCell( _
                    shtGenkaShokyaku.ActivePosition) = True Then
                ' Row 35 cells that the controller reports as result cells turn on the result
                ' functions in addition to the normal ones.
                EnabledFunction()
                EnabledFunctionResult()
            End If

            EnabledFunction()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' シートからフォーカスが離れた際にファンクションキーを無効にする
    ''' </summary>
    ''' <param name="sender">シート</param>
    ''' <param name="e">このイベントに関係する引数</param>
    ''' <remarks></remarks>
    Private Sub shtGenkaShokyaku_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
                    Handles shtGenkaShokyaku.Leave
        Try
            ' Function keys go off first for every cell; the guide and result switches then depend
            ' on the cell that was active.
            DisabledFunction()
            ' A block's first column at row 4 or row 5 is a guide cell, so only its guide
            ' functions are disabled and the handler returns early.
            If shtGenkaShokyaku.ActivePosition.Column Mod MeisaiColumnCount = 0 Then
                If shtGenkaShokyaku.ActivePosition.Row = 4 Then

                    Me.DisabledFunctionGuide()
                    Exit Sub
                End If
            End If
            If shtGenkaShokyaku.ActivePosition.Column Mod MeisaiColumnCount = 0 Then

                If shtGenkaShokyaku.ActivePosition.Row = 5 Then

                    Me.DisabledFunctionGuide()
                    Exit Sub
                End If
            End If
            If _
                shtGenkaShokyaku.ActivePosition.Row = 35 AndAlso shtGenkaShokyaku.Controller.IsResultCell( _
                    shtGenkaShokyaku.ActivePosition) Then
                ' This turns off the result functions that were enabled on entering a row 35
                ' result cell.
                DisabledFunctionResult()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 入力セル（合併されたセルのTopLeft)にフォーカスが移った際に１の時のみファンクションキーを有効にする。
    ''' </summary>
    ''' <param name="sender">シート</param>
    ''' <param name="e">このイベントに関係する引数</param>
    ''' <remarks></remarks>
    Private Sub shtGenkaShokyaku_EnteredCell(ByVal sender As Object, ByVal e As System.EventArgs) _
                    Handles shtGenkaShokyaku.EnteredCell
        ' Modified is cleared on entering each cell, so the Modified check in LeaveCell is true
        ' only after an edit in this cell. The line sits outside Try, so it runs even if the guide
        ' setup fails.
        shtGenkaShokyaku.Modified = False

        Try


            '区分ガイドを表示する処理
            If shtGenkaShokyaku.ActivePosition.Column Mod MeisaiColumnCount = 0 AndAlso shtGenkaShokyaku.ActivePosition.Row = 4 Then

                '-----------------------------------------------------------------------
                ' ガイドをアクティブにする
                '-----------------------------------------------------------------------
                Me.EnabledFunctionGuide()

                '-----------------------------------------------------------------------
                ' 手数料種類ガイドに渡す親情報を作成
                '-----------------------------------------------------------------------
                Dim guideResultData As New GuideResultData()

                ' This repeats the setup from sheet Enter so that moving between cells inside the
                ' sheet also opens the type guide at a row 4 code cell.
                guideResultData.GuideView = HtsGuideObserver.CreateKomokuGuideDataSet( _
                                   ShinkokushoInputData.CmmKomokuGuideData, _
                                   HtsGuideObserver.KomokuGuideShurui.ShuruiB16)

                guiShurui.TargetWorkSheet = DirectCast(shtGenkaShokyaku, GrapeCity.Win.ElTabelle.Sheet)

                guiShurui.TargetWorkSheetPosition = shtGenkaShokyaku.ActivePosition

                Me.guiShuruiObserver.ShowGuide(guideResultData)

            '区分ガイドを表示する処理
            ElseIf shtGenkaShokyaku.ActivePosition.Column Mod MeisaiColumnCount = 0 AndAlso shtGenkaShokyaku.ActivePosition.Row = 5 Then

                '-----------------------------------------------------------------------
                ' ガイドをアクティブにする
                '-----------------------------------------------------------------------
                Me.EnabledFunctionGuide()

                '-----------------------------------------------------------------------
                ' 構造区分ガイドに渡す親情報を作成
                '-----------------------------------------------------------------------
                Dim guideResultData As New GuideResultData()

                ' The row 5 code cell gets the structure guide in the same way.
                guideResultData.GuideView = HtsGuideObserver.CreateKomokuGuideDataSet( _
                                   ShinkokushoInputData.CmmKomokuGuideData, _
                                   HtsGuideObserver.KomokuGuideShurui.KozoB16)

                guiKouzou.TargetWorkSheet = DirectCast(shtGenkaShokyaku, GrapeCity.Win.ElTabelle.Sheet)
                guiKouzou.TargetWorkSheetPosition = shtGenkaShokyaku.ActivePosition

                Me.guiKouzouObserver.ShowGuide(guideResultData)

            ElseIf _
                shtGenkaShokyaku.ActivePosition.Row = 35 AndAlso shtGenkaShokyaku.Controller.IsResultCell( _
                    shtGenkaShokyaku.ActivePosition) = True Then
                EnabledFunction()
                EnabledFunctionResult()
            End If

            EnabledFunction()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub


    ''' <summary>
    ''' セルからフォーカスが離れた際の処理
    ''' <list type="nubmer">
    ''' <item>ファンクションキーを無効にする</item>
    ''' <item>行7,8場合は、行8の値は行7と異なる場合は、行8に行7の値を設定する</item>
    ''' <item>再計算呼出が必要な場合再計算をする</item>
    ''' </list>
    ''' </summary>
    ''' <param name="sender">シート</param>
    ''' <param name="e">入力セルルックアップイベント パラメータ</param>
    ''' <remarks></remarks>
    Private Sub shtGenkaShokyaku_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtGenkaShokyaku.LeaveCell
        Try

            Dim tmpPosition As GrapeCity.Win.ElTabelle.Position = Me.shtGenkaShokyaku.ActivePosition


            ' Every test below uses ActivePosition, which this handler treats as the cell being
            ' left.
            DisabledFunction()

            '---------------------------------------------------------------------------
            ' 行1() 行5項目予備があるのでかつ設定している場合、
            ' ガイドを表示するためのイベント通知を行う
            '---------------------------------------------------------------------------
            If shtGenkaShokyaku.ActivePosition.Column Mod MeisaiColumnCount = 0 AndAlso shtGenkaShokyaku.ActivePosition.Row = 4 Then

                ' The type guide observer is notified only for the three move statuses below and
                ' only while the sheet has focus. Any other move, or leaving after focus has gone
                ' elsewhere, sends nothing.
                Me.DisabledFunctionGuide()

                ' ドロップダウン時の通知
                If e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.MoveStatusMouseClick AndAlso shtGenkaShokyaku.Focused Then
                    Me.guiShuruiObserver.Notify(HtsGuideObserver.NotifyShurui.MoveStatusMouseClick)

                    ' ShiftTab押下時の通知
                ElseIf e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.MoveStatusPrevCell AndAlso shtGenkaShokyaku.Focused Then
                    Me.guiShuruiObserver.Notify(HtsGuideObserver.NotifyShurui.PrevCell)

                    ' Tab押下時の通知
                ElseIf e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.MoveStatusNextCell AndAlso shtGenkaShokyaku.Focused Then
                    Me.guiShuruiObserver.Notify(HtsGuideObserver.NotifyShurui.NextCell)
                End If

            '---------------------------------------------------------------------------
            ' 行2() 行5項目予備があるのでかつ設定している場合、
            ' ガイドを表示するためのイベント通知を行う
            '---------------------------------------------------------------------------
            ElseIf shtGenkaShokyaku.ActivePosition.Column Mod MeisaiColumnCount = 0 AndAlso shtGenkaShokyaku.ActivePosition.Row = 5 Then

                ' The structure guide observer gets the same notices for its row 5 code cell,
                ' still using NotifyShurui values.
                Me.DisabledFunctionGuide()

                ' ドロップダウン時の通知
                If e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.MoveStatusMouseClick AndAlso shtGenkaShokyaku.Focused Then
                    Me.guiKouzouObserver.Notify(HtsGuideObserver.NotifyShurui.MoveStatusMouseClick)

                    ' ShiftTab押下時の通知
                ElseIf e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.MoveStatusPrevCell AndAlso shtGenkaShokyaku.Focused Then
                    Me.guiKouzouObserver.Notify(HtsGuideObserver.NotifyShurui.PrevCell)

                    ' Tab押下時の通知
                ElseIf e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.MoveStatusNextCell AndAlso shtGenkaShokyaku.Focused Then
                    Me.guiKouzouObserver.Notify(HtsGuideObserver.NotifyShurui.NextCell)
                End If

            ElseIf _
                shtGenkaShokyaku.ActivePosition.Row = 35 AndAlso shtGenkaShokyaku.Controller.IsResultCell( _
                    shtGenkaShokyaku.ActivePosition) Then
                DisabledFunctionResult()

            ElseIf shtGenkaShokyaku.ActivePosition.Row = 7 OrElse shtGenkaShokyaku.ActivePosition.Row = 8 Then
                ' Leaving row 7 or row 8 fills an empty row 8 with row 7's value from the same
                ' column. With 100 in row 7 and DBNull in row 8, row 8 becomes 100; if row 8
                ' already holds 80, it is kept.
                Dim column As Integer = shtGenkaShokyaku.ActivePosition.Column

                If GetSheetDBValue(column, 8) Is DBNull.Value Then
                    SetSheetDBValue(column, 8, GetSheetDBValue(column, 7))
                End If
            End If

            ' Recalculation needs both IsCalcCallNeed for this cell and an edit since EnteredCell
            ' cleared Modified, so tabbing through cells without typing does not recalculate.
            If Me.IsCalcCallNeed(shtGenkaShokyaku.ActivePosition.Column, shtGenkaShokyaku.ActivePosition.Row) _
                    AndAlso shtGenkaShokyaku.Modified Then
                '---------------------------------------------------------------------------
                ' 再計算
                '---------------------------------------------------------------------------
                CalcBeppyoHtsB16x04()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " ガイド閉じ処理 "

    ''' <summary>
    ''' ガイド画面を閉じた時の処理。
    ''' </summary>
    ''' <param name="SelectData">選択したデータ</param>
    ''' <param name="IsOKClose">OKボタンを押して履歴なら、Trueが設定されてる</param>
    ''' <remarks></remarks>
    Private Sub guiShurui_GuideClose(ByVal SelectData As Framework.UI.JalnorexGuide.GuideRowData, _
                                     ByVal IsOKClose As Boolean) Handles guiShurui.GuideClose
        Try


            ' Read before the NextCell key action: every target cell below is the guide's column (its
            ' code cell) or the name cell right of it, whatever cell the key action moves to.
            Dim ps As GrapeCity.Win.ElTabelle.Position = shtGenkaShokyaku.ActivePosition

            '現在シートがフォーカスを持っていればフォーカスを渡さない(Enteredセルが動かないため)
            '手動でキーアクション処理を行い疑似的にフォーカス移動を行う
            shtGenkaShokyaku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.NextCell)

            'ガイドクローズ情報を取得する
            Dim GuideResult As HtsGuideObserver.GuideResult = Me.guiShuruiObserver.GetGuideCloseInfo(SelectData, IsOKClose)

            '選択された時だけ、名称を設定する
            '交換ガイドによる入力購読に設定します(live001)
            If GuideResult.NameSelected Then
                ' The chosen name goes into the name cell to the right of the row 4 code cell; the
                ' code cell itself is emptied at the end of the handler.
                shtGenkaShokyaku(ps.Column + 1, 4).Text = SelectData.Name
            End If

            '選択されたセルをアクティブにする
            Select Case GuideResult.FocusInfo
                ' PrevControl returns the cursor to the code column. It goes to row 3 when the
                ' column that NextCell reached has input method Meisai, and to row 1 otherwise.
                Case HtsGuideObserver.FocusMethod.PrevControl
                    If Me.GetInputMethodKbn(shtGenkaShokyaku.ActivePosition.Column) = InputMethodKbn.Meisai Then
                        shtGenkaShokyaku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(ps.Column, 3)
                    Else
                        shtGenkaShokyaku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(ps.Column, 1)
                    End If

                ' While F7 or F8 runs, NameControl leaves the cursor where NextCell put it;
                ' otherwise the cursor goes to the name cell.
                Case HtsGuideObserver.FocusMethod.NameControl
                    'ファンクション処理中以外何もしない
                    '各ファンクション処理の最後にガイド処理が発生するため
                    'ここではフォーカスを移動させない
                    If isFunctionShoriKbn Then
                        Exit Select
                    End If
                    shtGenkaShokyaku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(ps.Column + 1, 4)

                ' When a name was selected, NextControl moves down the code column: to row 5, the
                ' structure code cell, for Meisai input, or to row 9 otherwise. An empty name
                ' sends the cursor to the name cell instead.
                Case HtsGuideObserver.FocusMethod.NextControl
                    If SelectData.Name <> "" Then

                        If Me.GetInputMethodKbn(shtGenkaShokyaku.ActivePosition.Column) = InputMethodKbn.Meisai Then
                            shtGenkaShokyaku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(ps.Column, 5)
                        Else
                            shtGenkaShokyaku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(ps.Column, 9)
                        End If
                    ElseIf SelectData.Name = "" Then
                        shtGenkaShokyaku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(ps.Column + 1, 4)

                    End If
                ' MouseClick leaves the cursor where NextCell moved it. After every case, the row
                ' 4 code cell is set to Nothing, so only the name cell keeps the selection.
                Case HtsGuideObserver.FocusMethod.MouseClick
                    'フォーカス制御をしない
            End Select

            '交換ガイドがMouseClickを通知してきたときと一緒にセルの内容が消えるため
            shtGenkaShokyaku(ps.Column, 4).Value = Nothing

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ガイド画面を閉じた時の処理。
    ''' </summary>
    ''' <param name="SelectData">選択したデータ</param>
    ''' <param name="IsOKClose">OKボタンを押して履歴なら、Trueが設定されてる</param>
    ''' <remarks></remarks>
    Private Sub guiKouzou_GuideClose(ByVal SelectData As Framework.UI.JalnorexGuide.GuideRowData, _
                                     ByVal IsOKClose As Boolean) Handles guiKouzou.GuideClose
        Try

            ' This follows the same steps as the type guide close, but the code cell is row 5 and
            ' the cursor targets differ.
            Dim ps As GrapeCity.Win.ElTabelle.Position = shtGenkaShokyaku.ActivePosition

            '現在シートがフォーカスを持っていればフォーカスを渡さない(Enteredセルが動かないため)
            '手動でキーアクション処理を行い疑似的にフォーカス移動を行う
            shtGenkaShokyaku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.NextCell)


            'ガイドクローズ情報を取得する
            Dim GuideResult As HtsGuideObserver.GuideResult = Me.guiKouzouObserver.GetGuideCloseInfo(SelectData, IsOKClose)

            '選択された時だけ、名称を設定する
            '交換ガイドによる入力購読に設定します(live001)
            If GuideResult.NameSelected Then
                ' The selected name goes into the row 5 name cell beside the structure code.
                shtGenkaShokyaku(ps.Column + 1, 5).Text = SelectData.Name
            End If

            '選択されたセルをアクティブにする
            Select Case GuideResult.FocusInfo
                ' PrevControl steps back to the row 4 name cell of the same block.
                Case HtsGuideObserver.FocusMethod.PrevControl
                    shtGenkaShokyaku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(ps.Column + 1, 4)

                Case HtsGuideObserver.FocusMethod.NameControl
                    'ファンクション処理中以外何もしない
                    '各ファンクション処理の最後にガイド処理が発生するため
                    'ここではフォーカスを移動させない
                    If isFunctionShoriKbn Then
                        Exit Select
                    End If
                    shtGenkaShokyaku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(ps.Column + 1, 5)

                ' A selected name moves the cursor on to row 6 of the code column, and an empty
                ' name sends it to the row 5 name cell.
                Case HtsGuideObserver.FocusMethod.NextControl
                    If SelectData.Name <> "" Then
                        shtGenkaShokyaku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(ps.Column, 6)
                    ElseIf SelectData.Name = "" Then
                        shtGenkaShokyaku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(ps.Column + 1, 5)

                    End If
                ' The cursor does not move here, and afterwards the row 5 code cell is emptied in
                ' every case.
                Case HtsGuideObserver.FocusMethod.MouseClick
                    'フォーカス制御をしない
            End Select

            '交換ガイドがMouseClickを通知してきたときと一緒にセルの内容が消えるため
            shtGenkaShokyaku(ps.Column, 5).Value = Nothing

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' This recalculates when a cell's overwrite check changes, but not while data is being set
    ''' into the form and not for write-only cells.
    ''' </summary>
    Private Sub shtGenkaShokyaku_OverWriteCheckedChanged(ByVal CellPosition As GrapeCity.Win.ElTabelle.Position) _
                    Handles shtGenkaShokyaku.OverWriteCheckedChanged
        Try

            'データ設定中の場合処理を行わない
            If Me.IsSettingData Then Exit Sub

            '書込専用セルの場合処理を行わない
            If Me.shtGenkaShokyaku.Controller.IsCellWriteOnly(CellPosition) Then
                Exit Sub
            End If

            'B16x04に別票計算を組み込む(live001)
            CalcBeppyoHtsB16x04()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
End Class
