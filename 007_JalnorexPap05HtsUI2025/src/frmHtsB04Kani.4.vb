' Handles the input events of frmHtsB04Kani for the numeric editors outside the two sheets, for
' Tab-key moves between those editors and the sheets, and for the cells of shtKasan and shtGensan.
' Most paths end in CalcBeppyoHtsB04x01, and only when a Modified flag shows an edit; the flag is
' cleared after the calculation returns. IsSettingData stops recalculation from the result editors
' while data is being set. Each Enter handler is paired with a Leave handler
' (EnabledFunction/DisabledFunction and EnabledUwagakiFunction/DisabledUwagakiFunction), so the
' two must stay wired to the same controls. shtKasan drives guiKomoku9 with KbnAddB04 and
' IsTenkiRow(row, False); shtGensan drives guiKomoku10 with KbnDiffB04 and IsTenkiRow(row, True).
Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Utility
Imports Jalnorex.Pap05.Framework.Utility.EntityUtil
Imports Jalnorex.Pap05.Framework.Utility.DataTypeUtil
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsB04Kani
    Inherits frmHtsTreePageBase

#Region " 金額等の読取りイベント(*_Validatedイベント) "

    ''' <summary>
    ''' シート外・エディット項目編集後処理(101,102,116,123,124)
    ''' イベントハンドラ(*_Validatedイベント)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtItenShisanJoto3_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtItenShisanJoto3.Validated

        ' Any exception from the recalculation is shown in a message box and not rethrown, so the
        ' focus change that raised Validated still completes.
        Try
            ' Modified is tested so that tabbing through the editor without changing it does not
            ' recalculate.
            If txtItenShisanJoto3.Modified Then
                Call CalcBeppyoHtsB04x01()
                ' The flag is reset only after CalcBeppyoHtsB04x01 returns. If the calculation
                ' throws, the flag stays True and the next Validated on this editor tries again.
                txtItenShisanJoto3.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' シート外・エディット項目編集後処理(126)
    ''' イベントハンドラ(*_Validatedイベント)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtYakuinKyuyoFusannyugaku3_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtYakuinKyuyoFusannyugaku3.Validated

        Try
            ' Same pattern as txtItenShisanJoto3_Validated: recalculate once per edit, then clear
            ' the flag.
            If txtYakuinKyuyoFusannyugaku3.Modified Then
                Call CalcBeppyoHtsB04x01()
                txtYakuinKyuyoFusannyugaku3.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' シート外・エディット項目編集後処理(127)
    ''' イベントハンドラ(*_Validatedイベント)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtZanyoZaisan2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtZanyoZaisan2.Validated

        Try
            ' Same pattern again. A change here only takes effect in the totals when the editor
            ' loses focus and validates.
            If txtZanyoZaisan2.Modified Then
                Call CalcBeppyoHtsB04x01()
                txtZanyoZaisan2.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' シート外・エディット項目編集後処理(135,136,144,164,165)
    ''' イベントハンドラ(*_Validatedイベント)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub NumericEditor_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
     Handles txtSonkinSannyuKumiaiSonshitsugakuRyuho.Validated, _
             txtChokaRishiSonkinSannyu3.Validated, _
             txtKanrenshaShiharaiRishiSonkinFusannyu3.Validated, _
             txtForeignShotokuZeiShagaiKingaku.Validated

        Try
            ' All four editors wired to this handler must be JalnorexNumericEditor. Any other type
            ' fails this cast and the error is shown by the Catch below.
            Dim w_txtNumericEditor As JalnorexNumericEditor = _
                DirectCast(sender, JalnorexNumericEditor)
            ' Modified is read from the sender, so one handler serves all four editors and clears
            ' only the flag of the editor that was edited.
            If w_txtNumericEditor.Modified Then
                Call CalcBeppyoHtsB04x01()
                w_txtNumericEditor.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' シート外・エディット項目編集後処理(162,163,166,167,168,169,170)
    ''' イベントハンドラ(*_Enterイベント)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub JalnorexResultNumericEditor_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtKojoShotokuZei3.Enter, _
            txtSashihikiKei3.Enter, _
            txtSashihikiKei32.Enter, _
            txtShotokuKessonGaku31.Enter, _
            txtShotokuKessonGaku32.Enter, _
            txtGaikokuHojinZei3.Enter, _
            txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.Enter

        Try
            ' Entering any of the seven result editors calls EnabledUwagakiFunction.
            ' txtSashihikiKei31_Leave calls DisabledUwagakiFunction for the same seven controls,
            ' so a control added to one Handles list must be added to the other.
            Call EnabledUwagakiFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' シート外・エディット項目編集後処理(162,163,166,167,168,169,170)
    ''' イベントハンドラ(*_Leaveイベント)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtSashihikiKei31_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtKojoShotokuZei3.Leave, _
            txtSashihikiKei3.Leave, _
            txtSashihikiKei32.Leave, _
            txtShotokuKessonGaku31.Leave, _
            txtShotokuKessonGaku32.Leave, _
            txtGaikokuHojinZei3.Leave, _
            txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.Leave

        Try
            ' Counterpart of the Enter handler above. It runs on every leave, whether or not the
            ' value changed.
            Call DisabledUwagakiFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' シート外・エディット項目編集後処理(162,163,166,167,168,169,170)
    ''' イベントハンドラ(*_OverWriteCheckedChangedイベント)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtSashihikiKei31_OverWriteCheckedChanged() _
    Handles txtKojoShotokuZei3.OverWriteCheckedChanged, _
            txtSashihikiKei3.OverWriteCheckedChanged, _
            txtSashihikiKei32.OverWriteCheckedChanged, _
            txtShotokuKessonGaku31.OverWriteCheckedChanged, _
            txtShotokuKessonGaku32.OverWriteCheckedChanged, _
            txtGaikokuHojinZei3.OverWriteCheckedChanged, _
            txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.OverWriteCheckedChanged

        Try

            ' While IsSettingData is True, overwrite-state changes are ignored, so loading values
            ' does not start a recalculation part way through.
            If IsSettingData = True Then
                Exit Sub
            End If

            ' The event has no sender, so Select Case True uses focus to find the editor that
            ' raised it: the first editor whose Focused is True. Only one control can hold focus,
            ' so the order of the Case lines does not change the result. If none of the seven has
            ' focus, no branch runs.
            Select Case True
                Case txtKojoShotokuZei3.Focused
                    ' Recalculation runs only when IsOverWrite has become False. Switching
                    ' overwrite on starts no calculation.
                    If txtKojoShotokuZei3.IsOverWrite = False Then
                        Call CalcBeppyoHtsB04x01()
                    End If
                Case txtGaikokuHojinZei3.Focused
                    If txtGaikokuHojinZei3.IsOverWrite = False Then
                        Call CalcBeppyoHtsB04x01()
                    End If
                Case txtSashihikiKei3.Focused
                    If txtSashihikiKei3.IsOverWrite = False Then
                        Call CalcBeppyoHtsB04x01()
                    End If
                Case txtSashihikiKei32.Focused
                    If txtSashihikiKei32.IsOverWrite = False Then
                        Call CalcBeppyoHtsB04x01()
                    End If
                Case txtShotokuKessonGaku31.Focused
                    If txtShotokuKessonGaku31.IsOverWrite = False Then
                        Call CalcBeppyoHtsB04x01()
                    End If
                Case txtShotokuKessonGaku32.Focused
                    If txtShotokuKessonGaku32.IsOverWrite = False Then
                        Call CalcBeppyoHtsB04x01()
                    End If
                Case txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.Focused
                    If txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.IsOverWrite = False Then
                        Call CalcBeppyoHtsB04x01()
                    End If
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' シート外・エディット項目編集後処理(162,163,166,167,168,169,170)
    ''' イベントハンドラ(*_Validatedイベント)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtSashihikiKei31_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtKojoShotokuZei3.Validated, _
            txtSashihikiKei3.Validated, _
            txtSashihikiKei32.Validated, _
            txtShotokuKessonGaku31.Validated, _
            txtShotokuKessonGaku32.Validated, _
            txtGaikokuHojinZei3.Validated, _
            txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.Validated

        Try
            ' This guard comes before the cast, so during data setting the handler returns before
            ' it looks at the sender.
            If IsSettingData = True Then
                Exit Sub
            End If
            ' All seven editors wired here must be JalnorexResultNumericEditor for this cast to
            ' succeed.
            Dim w_NumericEditor As JalnorexResultNumericEditor = _
                DirectCast(sender, JalnorexResultNumericEditor)

            ' Like NumericEditor_Validated, the flag belongs to the sender, so only the editor
            ' that was edited is reset after the recalculation.
            If w_NumericEditor.Modified Then
                Call CalcBeppyoHtsB04x01()
                w_NumericEditor.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

#End Region

    ''' <summary>
    ''' キー処理
    ''' </summary>
    ''' <param name="keyData">押下されたキーを表す値</param>
    ''' <returns>処理した場合True</returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        'Tabキーで次の入力位置へ
        If Me.ActiveControl.Name = txtYakuinKyuyoFusannyugaku3.Name Then
            ' Plain Tab from txtYakuinKyuyoFusannyugaku3 goes to the first cell of shtKasan
            ' instead of following the form's tab order. Position takes the column first, then the
            ' row. Returning True tells WinForms the key is handled. Shift+Tab gives a different
            ' keyData and falls through to the base class.
            If keyData = Keys.Tab Then
                'キー入力時の処理を記述
                shtKasan.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
                shtKasan.Focus()
                Return True
            End If
        End If

        'Shift+Tab(Shift+Enter)キーで前の入力位置へ(セル操作以外)
        If Me.ActiveControl.Name = txtGensanNinyoGaku2.Name Then
            ' Shift+Tab or Shift+Enter from txtGensanNinyoGaku2 goes back into the last row of
            ' shtKasan. For example, with MaxRows 10 and MaxColumns 8, the target is Position(6,
            ' 9): column 6 of row 9. That is the cell from which shtKasan_KeyDown sends an
            ' unshifted Enter or Tab forward out of the sheet.
            If keyData = (Keys.Shift Or Keys.Tab) OrElse keyData = (Keys.Shift Or Keys.Enter) Then
                'キー入力時の処理を記述
                Dim newRow As Integer = shtKasan.MaxRows - 1  '最大行番号の取得
                Dim newCol As Integer = shtKasan.MaxColumns - 2 '最大列番号の取得
                shtKasan.ActivePosition = New GrapeCity.Win.ElTabelle.Position(newCol, newRow)
                shtKasan.Focus()
                Return True
            End If
        End If

        'Tabキーで次の入力位置へ(セル操作以外)
        If Me.ActiveControl.Name = txtGensanKurimodoshiKanpuKin3.Name Then
            ' Tab from txtGensanKurimodoshiKanpuKin3 enters shtGensan at column 0, row 0, the same
            ' way the first block enters shtKasan.
            If keyData = Keys.Tab Then
                'キー入力時の処理を記述
                shtGensan.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
                shtGensan.Focus()
                Return True
            End If
        End If

        '通常の処理に任せる
        Return MyBase.ProcessDialogKey(keyData)

    End Function

#Region " シート(課税事業年度分の所得金額の計算に関する明細書) "

    ''' <summary>
    ''' シート(課税事業年度分の所得金額の計算に関する明細書)-Enterイベント
    ''' イベントハンドラ(*_Enterイベント)
    ''' </summary>
    ''' <param name="sender">イベント発生元のオブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub shtKasan_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles shtKasan.Enter

        Try
            ' EnabledFunction runs on every entry. The guide steps run only when the active cell
            ' is in column 0 and IsTenkiRow(row, False) returns False.
            Call EnabledFunction()
            If IsTenkiRow(shtKasan.ActivePosition.Row, False) = False Then
                If shtKasan.ActivePosition.Column = 0 Then
                    Call EnabledFunctionGuide()
                    ' A fresh GuideResultData is built on each entry. Its view comes from
                    ' ShinkokushoInputData.CmmKomokuGuideData filtered by KbnAddB04. The target
                    ' sheet and position are set on guiKomoku9 before ShowGuide is called.
                    Dim w_GuideResultData As GuideResultData = New GuideResultData
                    w_GuideResultData.GuideView = _
                        HtsGuideObserver.CreateKomokuGuideDataSet(ShinkokushoInputData.CmmKomokuGuideData, HtsGuideObserver.KomokuGuideShurui.KbnAddB04)
                    guiKomoku9.TargetWorkSheet = shtKasan        '結果表示先のシートオブジェクトを設定
                    guiKomoku9.TargetWorkSheetPosition = shtKasan.ActivePosition '結果表示先のシートの位置を設定
                    '現在選択されているセル値を用い該当するデータをガイドから抽出し表示する
                    guiKomoku9Observer.ShowGuide(w_GuideResultData)
                End If
            End If
        Catch ex As Exception
            ' Errors from building or showing the guide are reported and swallowed, so focus still
            ' enters the sheet.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub


    ''' <summary>
    ''' シート(課税事業年度分の所得金額の計算に関する明細書)-Leaveイベント
    ''' イベントハンドラ(*_Leaveイベント)
    ''' </summary>
    ''' <param name="sender">イベント発生元のオブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub shtKasan_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles shtKasan.Leave

        Try
            ' DisabledFunction always runs. DisabledFunctionGuide runs only for column 0. Unlike
            ' the Enter handler, this does not check IsTenkiRow.
            Call DisabledFunction()
            If shtKasan.ActivePosition.Column = 0 Then
                Call DisabledFunctionGuide()
            End If

            ' Columns 4, 5 and 6 are the only ones checked for direct edits. Other columns never
            ' trigger a recalculation from this handler.
            Dim w_ActivePosition As GrapeCity.Win.ElTabelle.Position = shtKasan.ActivePosition

            '得られた所得金額又は欠損金額に直接入力の制御
            If w_ActivePosition.Column = 4 OrElse _
                w_ActivePosition.Column = 5 OrElse _
                w_ActivePosition.Column = 6 Then
                ' Modified covers the whole sheet and shtKasan_LeaveCell applies the same test to
                ' the same columns. Whichever handler runs first does the recalculation and clears
                ' the flag, so the other finds it False and does not calculate twice.
                If shtKasan.Modified Then
                    Call CalcBeppyoHtsB04x01()
                    shtKasan.Modified = False
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub


    ''' <summary>
    ''' シート(課税事業年度分の所得金額の計算に関する明細書)-EnteredCellイベント
    ''' イベントハンドラ(*_EnteredCellイベント)
    ''' </summary>
    ''' <param name="sender">イベント発生元のオブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub shtKasan_EnteredCell(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles shtKasan.EnteredCell

        Try
            ' Same steps as shtKasan_Enter, repeated on every cell entry so the guide follows the
            ' active cell while the user moves inside the sheet.
            Call EnabledFunction()
            If IsTenkiRow(shtKasan.ActivePosition.Row, False) = False Then
                If shtKasan.ActivePosition.Column = 0 Then
                    Call EnabledFunctionGuide()
                    Dim w_GuideResultData As GuideResultData = New GuideResultData
                    w_GuideResultData.GuideView = _
                        HtsGuideObserver.CreateKomokuGuideDataSet(ShinkokushoInputData.CmmKomokuGuideData, HtsGuideObserver.KomokuGuideShurui.KbnAddB04)
                    guiKomoku9.TargetWorkSheet = shtKasan        '結果表示先のシートオブジェクトを設定
                    guiKomoku9.TargetWorkSheetPosition = shtKasan.ActivePosition '結果表示先のシートの位置を設定
                    ' guiKomoku9 now points at the newly entered cell, so a choice made in the
                    ' guide is written to that position.
                    guiKomoku9Observer.ShowGuide(w_GuideResultData)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub
    ''' <summary>
    ''' シート(課税事業年度分の所得金額の計算に関する明細書)-LeaveCellイベント
    ''' イベントハンドラ(*_LeaveCellイベント)
    ''' </summary>
    ''' <param name="sender">イベント発生元のオブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub shtKasan_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) _
        Handles shtKasan.LeaveCell

        Try
            ' The position is read once before anything else runs, so every test below uses the
            ' cell being left.
            Dim w_ActivePosition As GrapeCity.Win.ElTabelle.Position = shtKasan.ActivePosition  ' 現在のシートの位置を退避
            Call DisabledFunction()
            ' Column 0 is handled by the guide. The guide is disabled and, when the row is not one
            ' where IsTenkiRow returns True, the observer is told how the cursor moved. The
            ' handler then exits, so column 0 never starts a recalculation.
            If w_ActivePosition.Column = 0 Then
                Call DisabledFunctionGuide()
                If IsTenkiRow(w_ActivePosition.Row, False) = False Then
                    'ガイド可視可の場合
                    If e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.MouseClick AndAlso shtKasan.Focused = True Then
                        ' Notify is sent only for a mouse click, a previous-cell move or a
                        ' next-cell move, and only while the sheet still has focus. Any other move
                        ' status sends nothing.
                        guiKomoku9Observer.Notify(HtsGuideObserver.NotifyShurui.MoveStatusMouseClick)
                    ElseIf e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.PrevCell AndAlso shtKasan.Focused = True Then
                        guiKomoku9Observer.Notify(HtsGuideObserver.NotifyShurui.PrevCell)
                    ElseIf e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.NextCell AndAlso shtKasan.Focused = True Then
                        guiKomoku9Observer.Notify(HtsGuideObserver.NotifyShurui.NextCell)
                    End If
                End If
                Exit Sub
            End If

            '得られた所得金額又は欠損金額に直接入力の制御
            If w_ActivePosition.Column = 4 Then
                If shtKasan.Modified Then
                    Call CalcBeppyoHtsB04x01()
                    shtKasan.Modified = False
                End If
                Exit Sub
            End If
            If w_ActivePosition.Column = 5 Then
                If shtKasan.Modified Then
                    Call CalcBeppyoHtsB04x01()
                    shtKasan.Modified = False
                End If
                Exit Sub
            End If
            ' Last of the three direct-input columns. Unlike the blocks for columns 4 and 5, no
            ' Exit Sub is needed because nothing follows.
            If w_ActivePosition.Column = 6 Then
                If shtKasan.Modified Then
                    Call CalcBeppyoHtsB04x01()
                    shtKasan.Modified = False
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' シート(課税事業年度分の所得金額の計算に関する明細書)-KeyDownイベント
    ''' イベントハンドラ(*_KeyDownイベント)
    ''' </summary>
    ''' <param name="sender">イベント発生元のオブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub shtKasan_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
        Handles shtKasan.KeyDown

        Try
            ' Shift+Enter or Shift+Tab in cell (0, 0) first notifies the guide observer, then
            ' passes the key to HtsCommon.SheetKeyDown. It exits so the checks below do not also
            ' run.
            If shtKasan.ActivePosition.Column = 0 Then
                If shtKasan.ActivePosition.Row = 0 Then
                    If e.Shift Then
                        If e.KeyCode = Keys.Enter OrElse _
                            e.KeyCode = Keys.Tab Then
                            '□17-②JIS-D0のときのEnter/TAB処理
                            guiKomoku9Observer.Notify(HtsGuideObserver.NotifyShurui.ShiftEnterOrTabKeyDown)
                            Call HtsCommon.SheetKeyDown(Me, shtKasan, e)
                            Exit Sub
                        End If
                    End If
                End If
            End If

            ' Enter or Tab in column 0 of a row where IsTenkiRow returns False ends the handler
            ' without calling SheetKeyDown. In rows where it returns True, the key continues to
            ' the checks below.
            If shtKasan.ActivePosition.Column = 0 Then
                If e.KeyCode = Keys.Enter OrElse _
                    e.KeyCode = Keys.Tab Then
                    '転記行判定
                    If IsTenkiRow(shtKasan.ActivePosition.Row, False) = False Then
                        Exit Sub
                    End If
                End If
            End If

            ' Unshifted Enter or Tab in column 6 of the last row leaves the sheet for the next
            ' tab-stop control. SelectNextControl is called with forward, tab-stop-only, nested
            ' and wrap all set to True. ProcessDialogKey's Shift+Tab from txtGensanNinyoGaku2
            ' returns to this same cell.
            If shtKasan.ActivePosition.Row = (shtKasan.MaxRows - 1) Then
                If shtKasan.ActivePosition.Column = 6 Then
                    If e.Shift = False Then
                        If e.KeyCode = Keys.Enter OrElse _
                            e.KeyCode = Keys.Tab Then
                            '項目位置は[△欠損金又は災害損失金額（６装　四の㈹又は㈹）]の最終行
                            Me.SelectNextControl(shtKasan, True, True, True, True)
                            Exit Sub
                        End If
                    End If
                End If
            End If

            '小数点・マイナス数字入力対応
            Call HtsCommon.SheetKeyDown(Me, shtKasan, e)
        Catch ex As Exception
            ' Errors from the guide notification or from SheetKeyDown are shown, and the key stays
            ' unprocessed by this handler.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub
    ''' <summary>
    ''' シート()-CellNotifyイベント
    ''' イベントハンドラ(*_CellNotifyイベント)
    ''' </summary>
    ''' <param name="sender">イベント発生元のオブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub shtKasan_CellNotify(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) _
    Handles shtKasan.CellNotify

        ' This handler has no Try block, so an exception from IsTenkiRow, the cast or the value
        ' assignment reaches the sheet's own event dispatch.
        Select Case e.Name
            Case GrapeCity.Win.ElTabelle.CellNotifyEvents.DropOpen
                '転記行判定()
                If IsTenkiRow(e.Position.Row, False) = True Then
                    ' For DropOpen, e.CellEvent is cast to DropOpenEventArgs. Setting Cancel keeps
                    ' the drop-down closed in rows where IsTenkiRow returns True.
                    Dim w_DropOpenEventArgs As GrapeCity.Win.ElTabelle.Editors.DropOpenEventArgs = DirectCast(e.CellEvent, GrapeCity.Win.ElTabelle.Editors.DropOpenEventArgs)
                    w_DropOpenEventArgs.Cancel = True
                End If

            Case GrapeCity.Win.ElTabelle.CellNotifyEvents.EraseContents
                'Deleteキー押下時の処理
                '転記行判定()
                If IsTenkiRow(e.Position.Row, False) = True Then
                    ' The value is computed for e.Position but written to ActiveCell. On these
                    ' rows, Delete leaves the HtsCommon.GetNValue result in the cell.
                    shtKasan.ActiveCell.Value = HtsCommon.GetNValue(shtKasan, e.Position)
                End If

            Case GrapeCity.Win.ElTabelle.CellNotifyEvents.PasteContents
                '転記行判定()
                If IsTenkiRow(e.Position.Row, False) = False Then
                    ' For other rows, the pasted ActiveCell value is copied into the cell at
                    ' e.Position. Rows where IsTenkiRow returns True get no write here.
                    shtKasan(e.Position.Column, e.Position.Row).Value = shtKasan.ActiveCell.Value
                End If

        End Select

    End Sub

    ''' <summary>
    ''' シート()-ValueChangedイベント
    ''' イベントハンドラ(*_ValueChangedイベント)
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントデータを格納しているイベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub shtKasan_ValueChanged(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.ValueChangedEventArgs) _
    Handles shtKasan.ValueChanged

        '得られた所得金額又は欠損金額の色を初期化
        If e.Range.RightColumn = 7 Then
            ' Colors are reset only when the changed range ends at column 7, and only for
            ' e.Range.TopRow. If a range covers several rows, only its top row is recolored.
            If IsTenkiRow(e.Range.TopRow, False) = True Then
                '変換している行の色指定
                For i As Integer = 0 To shtKasan.Columns.Count - 1
                    ' Rows where IsTenkiRow returns True get one back color, FromArgb(220, 210,
                    ' 255), in every column. For example, with 8 columns, i runs from 0 to 7.
                    shtKasan.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(i, e.Range.TopRow), Color.FromArgb(220, 210, 255))
                Next
            Else
                '列ごとの色指定
                For i As Integer = 0 To shtKasan.Columns.Count - 1
                    ' Other rows use per-column colors: column 0 gets FromArgb(255, 255, 192),
                    ' column 3 gets the same color used for the IsTenkiRow rows, and every other
                    ' column is set to Color.Empty.
                    Select Case i
                        Case 0  '０列目の色指定
                            shtKasan.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(0, e.Range.TopRow), Color.FromArgb(255, 255, 192))
                        Case 3  '３列目の色指定
                            shtKasan.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(i, e.Range.TopRow), Color.FromArgb(220, 210, 255))
                        Case Else
                            shtKasan.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(i, e.Range.TopRow), Color.Empty)
                    End Select
                Next
            End If
        End If

    End Sub

#End Region

#Region " シート(欠損金又は災害損失金等の損金算入に関する明細書) "


    ''' <summary>
    ''' シート(欠損金又は災害損失金等の損金算入に関する明細書)-Enterイベント
    ''' イベントハンドラ(*_Enterイベント)
    ''' </summary>
    ''' <param name="sender">イベント発生元のオブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub shtGensan_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles shtGensan.Enter

        Try
            ' Same flow as shtKasan_Enter, but IsTenkiRow is called with True. The guide is
            ' guiKomoku10, and its view is filtered by KbnDiffB04.
            Call EnabledFunction()
            If IsTenkiRow(shtGensan.ActivePosition.Row, True) = False Then
                If shtGensan.ActivePosition.Column = 0 Then
                    Call EnabledFunctionGuide()
                    Dim w_GuideResultData As GuideResultData = New GuideResultData
                    ' The guide data is rebuilt from CmmKomokuGuideData on every entry. Changes to
                    ' that data show up the next time the sheet is entered.
                    w_GuideResultData.GuideView = _
                        HtsGuideObserver.CreateKomokuGuideDataSet(ShinkokushoInputData.CmmKomokuGuideData, HtsGuideObserver.KomokuGuideShurui.KbnDiffB04)
                    guiKomoku10.TargetWorkSheet = shtGensan        '結果表示先のシートオブジェクトを設定
                    guiKomoku10.TargetWorkSheetPosition = shtGensan.ActivePosition '結果表示先のシートの位置を設定
                    '現在選択されているセル値を用い該当するデータをガイドから抽出し表示する
                    guiKomoku10Observer.ShowGuide(w_GuideResultData)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' シート(欠損金又は災害損失金等の損金算入に関する明細書)-Leaveイベント
    ''' イベントハンドラ(*_Leaveイベント)
    ''' </summary>
    ''' <param name="sender">イベント発生元のオブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub shtGensan_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles shtGensan.Leave

        Try
            ' Same as shtKasan_Leave: DisabledFunction always runs, and the guide is disabled only
            ' for column 0, with no IsTenkiRow check.
            Call DisabledFunction()
            If shtGensan.ActivePosition.Column = 0 Then
                Call DisabledFunctionGuide()
            End If

            Dim w_ActivePosition As GrapeCity.Win.ElTabelle.Position = shtGensan.ActivePosition

            '得られた所得金額に直接入力の制御
            If w_ActivePosition.Column = 4 OrElse _
                w_ActivePosition.Column = 5 OrElse _
                w_ActivePosition.Column = 6 Then
                ' The recalculation is shared with shtGensan_LeaveCell through the sheet's
                ' Modified flag, so only the first of the two handlers to see the flag set does
                ' the work.
                If shtGensan.Modified Then
                    Call CalcBeppyoHtsB04x01()
                    shtGensan.Modified = False
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub


    ''' <summary>
    ''' シート(欠損金又は災害損失金等の損金算入に関する明細書)-EnteredCellイベント
    ''' イベントハンドラ(*_EnteredCellイベント)
    ''' </summary>
    ''' <param name="sender">イベント発生元のオブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub shtGensan_EnteredCell(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles shtGensan.EnteredCell

        Try
            ' Repeats shtGensan_Enter on each cell move, so guiKomoku10 always targets the cell
            ' just entered.
            Call EnabledFunction()
            If IsTenkiRow(shtGensan.ActivePosition.Row, True) = False Then
                If shtGensan.ActivePosition.Column = 0 Then
                    Call EnabledFunctionGuide()
                    Dim w_GuideResultData As GuideResultData = New GuideResultData
                    w_GuideResultData.GuideView = _
                        HtsGuideObserver.CreateKomokuGuideDataSet(ShinkokushoInputData.CmmKomokuGuideData, HtsGuideObserver.KomokuGuideShurui.KbnDiffB04)
                    guiKomoku10.TargetWorkSheet = shtGensan        '結果表示先のシートオブジェクトを設定
                    guiKomoku10.TargetWorkSheetPosition = shtGensan.ActivePosition '結果表示先のシートの位置を設定
                    guiKomoku10Observer.ShowGuide(w_GuideResultData)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub
    ''' <summary>
    ''' シート()-LeaveCellイベント
    ''' イベントハンドラ(*_LeaveCellイベント)
    ''' </summary>
    ''' <param name="sender">イベント発生元のオブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub shtGensan_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) _
        Handles shtGensan.LeaveCell

        Try
            ' The position is saved before DisabledFunction runs. The column and row tests then
            ' refer to the cell being left.
            Dim w_ActivePosition As GrapeCity.Win.ElTabelle.Position = shtGensan.ActivePosition  ' 現在のシートの位置を退避
            Call DisabledFunction()
            If w_ActivePosition.Column = 0 Then
                Call DisabledFunctionGuide()
                ' For column 0, IsTenkiRow is called with True here, against False for shtKasan.
                ' The same move statuses and focus test decide whether guiKomoku10Observer is
                ' notified.
                If IsTenkiRow(w_ActivePosition.Row, True) = False Then
                    'ガイド可視可の場合
                    If e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.MouseClick AndAlso shtGensan.Focused = True Then
                        guiKomoku10Observer.Notify(HtsGuideObserver.NotifyShurui.MoveStatusMouseClick)
                    ElseIf e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.PrevCell AndAlso shtGensan.Focused = True Then
                        guiKomoku10Observer.Notify(HtsGuideObserver.NotifyShurui.PrevCell)
                    ElseIf e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.NextCell AndAlso shtGensan.Focused = True Then
                        guiKomoku10Observer.Notify(HtsGuideObserver.NotifyShurui.NextCell)
                    End If
                End If
                ' Leaving column 0 never starts a recalculation, because this exit comes before
                ' the column 4 to 6 checks.
                Exit Sub
            End If

            '得られた所得金額又は欠損金額に直接入力の制御
            If w_ActivePosition.Column = 4 Then
                ' Each of columns 4, 5 and 6 recalculates once when modified and clears the flag,
                ' so a later Leave on the sheet finds nothing left to do.
                If shtGensan.Modified Then
                    Call CalcBeppyoHtsB04x01()
                    shtGensan.Modified = False
                End If
                Exit Sub
            End If
            If w_ActivePosition.Column = 5 Then
                If shtGensan.Modified Then
                    Call CalcBeppyoHtsB04x01()
                    shtGensan.Modified = False
                End If
                Exit Sub
            End If
            If w_ActivePosition.Column = 6 Then
                If shtGensan.Modified Then
                    Call CalcBeppyoHtsB04x01()
                    shtGensan.Modified = False
                End If
            End If
        Catch ex As Exception
            ' Exceptions from the guide notification or the recalculation are shown, and the cell
            ' move is not blocked.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

#End Region

End Class
