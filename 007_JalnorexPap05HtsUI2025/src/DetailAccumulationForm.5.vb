' Wires the events of one tree page: focus moves between numeric editors and the detail sheet,
' function-key labels, panel scrolling, the category guide, and recalculation. Edits flow one way:
' a Validated event or an overwrite toggle calls CalcBeppyoHtsB05x01. That method copies control
' values into ShinkokushoInputData with GetData, sends a DataSet snapshot through the
' HtsB05x01CalcLogicGW gateway, merges the result back with HtsCommon.SetCalcData and refills the
' controls with SetData. SetData holds IsSettingData True while it fills controls, and every
' overwrite handler returns early while that flag is set, so refilling controls never starts
' another recalculation. The page overrides run the full calculation and display when the page is
' selected, and save control values and run the control-level calculation when the user leaves it.
Imports Common2.UI
Imports Common2.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

''' <summary>利益積立金額の計算書</summary>
Partial Public Class frmHtsB05x01
    Inherits Hts.UI2025.frmHtsTreePageBase

#Region "画面制御イベント"
    '''------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' 追記エディタのKeyExitイベント
    ''' </summary>
    ''' <param name="sender">発生元のオブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    '''------------------------------------------------------------------------------------------------
    Private Sub txtKurikoshiSoneki1_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtKurikoshiSoneki1.KeyExit
        ' Only Shift+Tab and Left are redirected; any other exit key keeps the editor's normal
        ' focus movement. Moving backwards from this first editor jumps into the detail sheet at
        ' its last row, so reverse navigation continues from the bottom of the sheet.
        Try
            With shtRiekiTsumitateKeisanMeisaisho
                If e.Key = GrapeCity.Win.Input.ExitKeys.ShiftTab OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Left Then
                    ' btnAffirmation takes focus first, then the active cell is set and the sheet
                    ' is focused, so the sheet gains focus with its active cell already on the
                    ' target.
                    btnAffirmation.Focus()
                    ' Rows.Count - 1 is the last row index: with 8 rows the cursor goes to
                    ' Position(5, 7), column 5 of row 7. The sheet is expected to hold at least
                    ' one row, since an empty sheet gives -1.
                    Dim lastRow As Integer = .Rows.Count - 1
                    .ActivePosition = New GrapeCity.Win.ElTabelle.Position(5, lastRow)
                    .Focus()
                End If
            End With
        Catch ex As Exception
            ' Any exception is shown in a message box and does not leave the event handler.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' 順次上書式NumericEditor Enterイベント
    ''' 
    ''' </summary>
    ''' <param name="sender">発生元のオブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    '''------------------------------------------------------------------------------------------------
    Private Sub UpdateNumericEditor_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    txtMinoShityoson2.Enter, _
    txtMinoTodofuken2.Enter, _
    txtMinoHojinzei2.Enter, _
    txtMinoHojinChukan.Enter, _
    txtMinoHojinKakutei.Enter, _
    txtMinoTodofukenChukan.Enter, _
    txtMinoTodofukenKakutei.Enter, _
    txtMinoShityosonChukan.Enter, _
    txtMinoShityosonKakutei.Enter, _
    txtShihonShusshikin4.Enter
        ' Paired with the Leave handler below, this shows and enables F5 only while focus is
        ' inside one of these ten editors. These are the same ten whose overwrite-checkbox changes
        ' trigger recalculation further down.
        Try
            ' 上書きチェックボックスを変更出来るようにする
            EnabledFunction()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' 順次上書式NumericEditor Leaveイベント
    ''' 
    ''' </summary>
    ''' <param name="sender">発生元のオブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    '''------------------------------------------------------------------------------------------------
    Private Sub UpdateNumericEditor_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    txtMinoShityoson2.Leave, _
    txtMinoTodofuken2.Leave, _
    txtMinoHojinzei2.Leave, _
    txtMinoHojinChukan.Leave, _
    txtMinoHojinKakutei.Leave, _
    txtMinoTodofukenChukan.Leave, _
    txtMinoTodofukenKakutei.Leave, _
    txtMinoShityosonChukan.Leave, _
    txtMinoShityosonKakutei.Leave, _
    txtShihonShusshikin4.Leave
        ' Clearing the F5 label and disabling the key as focus leaves means F5 is never left on
        ' for editors outside this set.
        Try
            ' 上書きチェックボックスを変更出来ないようにする
            DisabledFunction()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' 順次上書式NumericEditor データ行最終セル上書チェックボックスチェック状態変更イベント
    ''' 
    ''' </summary>
    ''' <remarks></remarks>
    '''------------------------------------------------------------------------------------------------
    Private Sub txtMinoHojinzei2_OverWriteCheckedChanged() Handles txtMinoHojinzei2.OverWriteCheckedChanged
        Try
            ' IsSettingData is True while SetData fills the controls. A checkbox change raised by
            ' that filling, including the SetData at the end of CalcBeppyoHtsB05x01, exits here,
            ' so a recalculation cannot re-enter itself. This guard must stay ahead of the state
            ' test.
            If IsSettingData Then
                Exit Sub
            End If

            ' Recalculation runs only when UIUtil reports the editor's state as Calc after the
            ' toggle. A toggle into any other state leaves every figure as it is until the next
            ' edit or recalculation.
            If UIUtil.GetResultTextState(txtMinoHojinzei2) = UIUtil.TextState.Calc Then
                '再計算
                CalcBeppyoHtsB05x01()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' 順次上書式NumericEditor データ行最終セル上書チェックボックスチェック状態変更イベント
    ''' 
    ''' </summary>
    ''' <remarks></remarks>
    '''------------------------------------------------------------------------------------------------
    Private Sub txtMinoHojinChukan_OverWriteCheckedChanged() Handles txtMinoHojinChukan.OverWriteCheckedChanged
        Try
            If IsSettingData Then
                Exit Sub
            End If

            ' Identical to the txtMinoHojinzei2 handler except for the editor tested, so a change
            ' to the recalculation rule has to be made in all ten handlers alike.
            If UIUtil.GetResultTextState(txtMinoHojinChukan) = UIUtil.TextState.Calc Then
                '再計算
                CalcBeppyoHtsB05x01()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' 順次上書式NumericEditor データ行最終セル上書チェックボックスチェック状態変更イベント
    ''' 
    ''' </summary>
    ''' <remarks></remarks>
    '''------------------------------------------------------------------------------------------------
    Private Sub txtMinoHojinKakutei_OverWriteCheckedChanged() Handles txtMinoHojinKakutei.OverWriteCheckedChanged
        Try
            If IsSettingData Then
                Exit Sub
            End If

            ' Only this editor's own state is tested, so toggling one editor never recalculates
            ' because of the state of another.
            If UIUtil.GetResultTextState(txtMinoHojinKakutei) = UIUtil.TextState.Calc Then
                '再計算
                CalcBeppyoHtsB05x01()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' 順次上書式NumericEditor データ行最終セル上書チェックボックスチェック状態変更イベント
    ''' 
    ''' </summary>
    ''' <remarks></remarks>
    '''------------------------------------------------------------------------------------------------
    Private Sub txtMinoTodofuken2_OverWriteCheckedChanged() Handles txtMinoTodofuken2.OverWriteCheckedChanged
        Try
            If IsSettingData Then
                Exit Sub
            End If

            ' A toggle that leaves this editor in any state other than Calc keeps its displayed
            ' value until a later edit, toggle or recalculation button press.
            If UIUtil.GetResultTextState(txtMinoTodofuken2) = UIUtil.TextState.Calc Then
                '再計算
                CalcBeppyoHtsB05x01()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' 順次上書式NumericEditor データ行最終セル上書チェックボックスチェック状態変更イベント
    ''' 
    ''' </summary>
    ''' <remarks></remarks>
    '''------------------------------------------------------------------------------------------------
    Private Sub txtMinoTodofukenChukan_OverWriteCheckedChanged() Handles txtMinoTodofukenChukan.OverWriteCheckedChanged
        Try
            If IsSettingData Then
                Exit Sub
            End If

            ' CalcBeppyoHtsB05x01 recalculates the whole schedule, not just this field, so any
            ' toggle reaching this point refreshes every figure on the page.
            If UIUtil.GetResultTextState(txtMinoTodofukenChukan) = UIUtil.TextState.Calc Then
                '再計算
                CalcBeppyoHtsB05x01()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' 順次上書式NumericEditor データ行最終セル上書チェックボックスチェック状態変更イベント
    ''' 
    ''' </summary>
    ''' <remarks></remarks>
    '''------------------------------------------------------------------------------------------------
    Private Sub txtMinoTodofukenKakutei_OverWriteCheckedChanged() Handles txtMinoTodofukenKakutei.OverWriteCheckedChanged
        Try
            If IsSettingData Then
                Exit Sub
            End If

            ' The early exit above stops this from firing during SetData, when checkbox changes
            ' come from loading data into the controls.
            If UIUtil.GetResultTextState(txtMinoTodofukenKakutei) = UIUtil.TextState.Calc Then
                '再計算
                CalcBeppyoHtsB05x01()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' 順次上書式NumericEditor データ行最終セル上書チェックボックスチェック状態変更イベント
    ''' 
    ''' </summary>
    ''' <remarks></remarks>
    '''------------------------------------------------------------------------------------------------
    Private Sub txtMinoShityoson2_OverWriteCheckedChanged() Handles txtMinoShityoson2.OverWriteCheckedChanged
        Try
            If IsSettingData Then
                Exit Sub
            End If

            ' Recalculation starts with GetData(False), so the value now in this editor is
            ' included in the snapshot sent to the gateway.
            If UIUtil.GetResultTextState(txtMinoShityoson2) = UIUtil.TextState.Calc Then
                '再計算
                CalcBeppyoHtsB05x01()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' 順次上書式NumericEditor データ行最終セル上書チェックボックスチェック状態変更イベント
    ''' 
    ''' </summary>
    ''' <remarks></remarks>
    '''------------------------------------------------------------------------------------------------
    Private Sub txtMinoShityosonChukan_OverWriteCheckedChanged() Handles txtMinoShityosonChukan.OverWriteCheckedChanged
        Try
            If IsSettingData Then
                Exit Sub
            End If

            ' Like the other handlers, this one takes no sender, so the editor to test is named
            ' directly here.
            If UIUtil.GetResultTextState(txtMinoShityosonChukan) = UIUtil.TextState.Calc Then
                '再計算
                CalcBeppyoHtsB05x01()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' 順次上書式NumericEditor データ行最終セル上書チェックボックスチェック状態変更イベント
    ''' 
    ''' </summary>
    ''' <remarks></remarks>
    '''------------------------------------------------------------------------------------------------
    Private Sub txtMinoShityosonKakutei_OverWriteCheckedChanged() Handles txtMinoShityosonKakutei.OverWriteCheckedChanged
        Try
            If IsSettingData Then
                Exit Sub
            End If

            ' Changing the set of editors means keeping the Enter, Leave, Validated and
            ' OverWriteCheckedChanged handler lists in step with each other.
            If UIUtil.GetResultTextState(txtMinoShityosonKakutei) = UIUtil.TextState.Calc Then
                '再計算
                CalcBeppyoHtsB05x01()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' 順次上書式NumericEditor データ行最終セル上書チェックボックスチェック状態変更イベント
    ''' 
    ''' </summary>
    ''' <remarks></remarks>
    '''------------------------------------------------------------------------------------------------
    Private Sub txtShihonShusshikin4_OverWriteCheckedChanged() Handles txtShihonShusshikin4.OverWriteCheckedChanged
        Try
            If IsSettingData Then
                Exit Sub
            End If

            ' txtShihonShusshikin4 is in the same Enter/Leave set as the tax editors above, so it
            ' follows the same F5 and recalculation rules.
            If UIUtil.GetResultTextState(txtShihonShusshikin4) = UIUtil.TextState.Calc Then
                '再計算
                CalcBeppyoHtsB05x01()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "ガイド表示イベント"
    '''------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' 区分ガイドのAddGuideイベント
    ''' </summary>
    ''' <param name="AddText">追記する文字列</param>
    ''' <param name="SelectData">選択した行のデータ</param>
    '''------------------------------------------------------------------------------------------------
    Private Sub guiKubun_AddGuide(ByVal AddText As String, ByVal SelectData As JalnorexGuide.GuideRowData) Handles guiKubun.AddGuide
        Try

            'ガイド用データ変換
            With shtRiekiTsumitateKeisanMeisaisho
                ' Column 0 of the active row holds the number used to filter the guide. Its text
                ' is passed as Bangou, and AddKomokuGuide uses it to filter the KbnB05x01 item
                ' guide for that row.
                Dim Bangou As String = .Item(0, .ActivePosition.Row).Text
                'フィルタリングされた情報でガイドを更新する
                HtsCommon.AddKomokuGuide(UserContext, guiKubun, ShinkokushoInputData.CmmKomokuGuideData, _
                                         HtsCommon.KomokuGuideNumber.KbnB05x01, Bangou)
            End With
        Catch ex As Exception
            ' The guide refresh is skipped, and the message is shown, if reading the active row or
            ' building the guide throws.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' 区分ガイドのGuideCloseイベント</summary>
    ''' <param name="SelectData">選択した行のデータ</param>
    ''' <param name="IsOKClose">OKボタンで閉じた場合、True</param>
    '''------------------------------------------------------------------------------------------------
    Private Sub guiKubun_GuideClose(ByVal SelectData As JalnorexGuide.GuideRowData, ByVal IsOKClose As Boolean) Handles guiKubun.GuideClose
        Try
            With shtRiekiTsumitateKeisanMeisaisho
                ' Redraw stays off from here until column 0 has been cleared, so stopping the
                ' edit, writing the name and moving the cell repaint the sheet once.
                .Redraw = False
                'リストビューメインの再描画を遅延
                .KeyAction(GrapeCity.Win.ElTabelle.KeyAction.StopEdit)
                ' The position is saved here because the Select Case below may move
                ' ActivePosition. Every later row lookup uses this saved row, not the current one.
                Dim preActivePosition As GrapeCity.Win.ElTabelle.Position = .ActivePosition

                ' guiKubunObserver turns the selection and the OK flag into two answers: whether a
                ' name was chosen, and where focus should go next.
                Dim GuideResult As HtsGuideObserver.GuideResult = _
                guiKubunObserver.GetGuideCloseInfo(SelectData, IsOKClose)
                '名称設定
                If GuideResult.NameSelected = True Then
                    ' The chosen guide entry's name goes into column 1 of the row that was active
                    ' when the guide closed.
                    shtRiekiTsumitateKeisanMeisaisho.Item(1, preActivePosition.Row).Text = SelectData.Name
                End If

                Select Case GuideResult.FocusInfo
                    ' Each focus case picks a target cell from the saved row; only PrevControl can
                    ' move to a different row or leave the sheet.
                    Case HtsGuideObserver.FocusMethod.PrevControl
                        ''前の項目へ
                        If preActivePosition.Row = 0 Then
                            ' On the first row there is no earlier row, so focus leaves the sheet
                            ' for the previous control in tab order before the grid.
                            Me.GetNextControl(dgdRiekiTsumitateKeisanMeisaisho, False).Focus()
                        Else
                            ' On any later row the cursor moves to the last input column of the
                            ' row above, for example from row 4 to Position(5, 3).
                            .ActivePosition = New GrapeCity.Win.ElTabelle.Position(5, preActivePosition.Row - 1)
                        End If
                    Case HtsGuideObserver.FocusMethod.NameControl
                        '名称へ
                        If Me.isFunctionShoriKbn = False Then
                            .ActivePosition = New GrapeCity.Win.ElTabelle.Position(1, preActivePosition.Row)
                        End If
                    Case HtsGuideObserver.FocusMethod.NextControl
                        '次の項目へ
                        If SelectData.Name <> "" Then
                            .ActivePosition = New GrapeCity.Win.ElTabelle.Position(3, preActivePosition.Row)
                        ElseIf SelectData.Name = "" Then
                            .ActivePosition = New GrapeCity.Win.ElTabelle.Position(1, preActivePosition.Row)
                        End If
                    ' MouseClick leaves the active cell wherever the click placed it.
                    Case HtsGuideObserver.FocusMethod.MouseClick
                        'フォーカスを移動させないタイミング
                        '何もしない
                End Select
                ' Column 0 of the saved row is cleared whichever focus branch ran, including when
                ' the guide closed without OK.
                shtRiekiTsumitateKeisanMeisaisho.Item(0, preActivePosition.Row).Value = Nothing
                .Redraw = True
                '再描画を指示
            End With

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "ScrollBar制御イベント"
    '''------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' 資本積立金板のgotFocusイベント</summary>
    ''' <param name="sender">発生元のオブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    '''------------------------------------------------------------------------------------------------
    Private Sub txtShihonTumitate_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles txtShihonJyunbikin1.Enter, txtShihonJyunbikin2.Enter, txtShihonJyunbikin3.Enter, _
    txtKbnSpace25Kin1.Enter, txtKbnSpace25Kin2.Enter, txtKbnSpace25Kin3.Enter, _
    txtKbnSpace26Kin1.Enter, txtKbnSpace26Kin2.Enter, txtKbnSpace26Kin3.Enter, _
    txtShihonShusshikin1.Enter, txtShihonShusshikin2.Enter, txtShihonShusshikin3.Enter, _
    txtKbnSpaceName25.Enter, txtKbnSpaceName26.Enter
        ' Setting AutoScrollPosition takes positive offsets. ScrollMaxValue scrolls the panel
        ' vertically so that this group of editors is in view when one of them gains focus.
        pnlHtsHojinTsumitate1.AutoScrollPosition = New Point(0, ScrollMaxValue)
    End Sub

    '''------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' 利益準備金額板のgotFocusイベント</summary>
    ''' <param name="sender">発生元のオブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    '''------------------------------------------------------------------------------------------------
    Private Sub txtRiekiJyunbikin_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    txtRiekiJyunbikin1.Enter, txtRiekiJyunbikin2.Enter, txtRiekiJyunbikin3.Enter
        ' The counterpart of the handler above: scrolls the panel back to its top edge when one of
        ' these three editors gains focus.
        pnlHtsHojinTsumitate1.AutoScrollPosition = New Point(0, 0)
    End Sub

    '''------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' パネルのスクロール範囲を設定する
    ''' </summary>
    ''' <param name="sender">発生元のオブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    '''------------------------------------------------------------------------------------------------
    Private Sub pnlHtsHojinTsumitate1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) _
    Handles pnlHtsHojinTsumitate1.Paint
        ' The margin is reset to zero on every paint, so the scrollable area extends only as far
        ' as the panel's child controls.
        pnlHtsHojinTsumitate1.AutoScrollMargin = New Size(0, 0)
    End Sub
#End Region

#Region "再計算呼び出し処理"
    '''------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' テキストボックスで編集された金額項目の再計算を行う
    ''' </summary>
    ''' <param name="sender">発生元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    '''------------------------------------------------------------------------------------------------
    Private Sub InputNumericEditor_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    txtRiekiJyunbikin1.Validated, txtRiekiJyunbikin2.Validated, txtRiekiJyunbikin3.Validated, _
    txtShihonJyunbikin1.Validated, txtShihonJyunbikin2.Validated, txtShihonJyunbikin3.Validated, _
    txtMinoShityoson2.Validated, txtMinoTodofuken2.Validated, txtMinoHojinzei2.Validated, _
    txtKurikoshiSoneki1.Validated, txtKurikoshiSoneki3.Validated, txtKurikoshiSoneki2.Validated, _
    txtKbnSpace26Kin1.Validated, txtKbnSpace26Kin2.Validated, txtKbnSpace26Kin3.Validated, _
    txtKbnSpace25Kin1.Validated, txtKbnSpace25Kin2.Validated, txtKbnSpace25Kin3.Validated, _
    txtShihonShusshikin1.Validated, txtShihonShusshikin2.Validated, txtShihonShusshikin3.Validated, _
    txtMinoHojinChukan.Validated, txtMinoHojinKakutei.Validated, _
    txtMinoTodofukenChukan.Validated, txtMinoTodofukenKakutei.Validated, _
    txtMinoShityosonChukan.Validated, txtMinoShityosonKakutei.Validated, _
    txtKurikoshiSoneki3Uchi.Validated, _
    txtShihonShusshikin4.Validated

        Try
            Dim numericEditor As JalnorexNumericEditor
            ' Every event wired to this handler comes from a JalnorexNumericEditor; any other
            ' sender would throw InvalidCastException and be reported by the catch.
            numericEditor = DirectCast(sender, JalnorexNumericEditor)

            ' Modified limits recalculation to editors whose value actually changed, so tabbing
            ' through an editor costs nothing. Clearing it afterwards stops the next Validated
            ' without a new edit from recalculating again.
            If numericEditor.Modified Then
                '--- 別表計算 ---
                CalcBeppyoHtsB05x01()
                '--- 変更フラグを元に戻す ---
                numericEditor.Modified = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' テキストボックスで編集された金額項目の再計算を行う
    ''' </summary>
    ''' <param name="sender">発生元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    '''------------------------------------------------------------------------------------------------
    Private Sub InputNumericEditor1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    txtMinoShityoson1.Validated, txtMinoTodofuken1.Validated, txtMinoHojinzei1.Validated

        Try
            Dim numericEditor As JalnorexNumericEditor
            numericEditor = DirectCast(sender, JalnorexNumericEditor)

            ' These three editors trigger recalculation only when RiekiTsumitateMinouZeiKbn on the
            ' first relation row is False. When it is True the edit is kept, but no recalculation
            ' runs and Modified stays set. The relation table must contain at least one row.
            If Not ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0).RiekiTsumitateMinouZeiKbn Then
                If numericEditor.Modified Then
                    '--- 別表計算 ---
                    CalcBeppyoHtsB05x01()
                    '--- 変更フラグを元に戻す ---
                    numericEditor.Modified = False
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' 変更が行われた場合、別表計算を実行する
    ''' </summary>
    ''' <param name="sender">発生元のオブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    '''------------------------------------------------------------------------------------------------
    Private Sub shtRiekiTsumitateKeisanMeisaisho_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtRiekiTsumitateKeisanMeisaisho.Validated
        Try
            With shtRiekiTsumitateKeisanMeisaisho
                ' The sheet's own Modified flag collects edits across all its cells, so leaving
                ' the sheet recalculates once for every cell edit made since the last validation.
                If .Modified Then
                    '--- 別表計算 ---
                    CalcBeppyoHtsB05x01()
                    '--- 変更フラグを元に戻す ---
                    .Modified = False
                End If
            End With
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' 再計算ボタンClickイベント
    ''' </summary>
    ''' <param name="sender">発生元のオブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    '''------------------------------------------------------------------------------------------------
    Private Sub btnReCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReCalc.Click
        ' The dialog is created outside Try, so the Finally block always disposes it and the
        ' dialog closes whether the recalculation succeeds or throws.
        Dim progressDialog As New JalnorexProgressDialog
        Try
            progressDialog.Title = "処理中"
            progressDialog.Message = "ただ今、処理をおこなっています。　　　　しばらくお待ちください. . ."
            progressDialog.UseWaitMessage = True
            progressDialog.Show()

            ' Full round trip: GetData(True) copies control values into the data,
            ' CalcHtsAllNoLimitCheck recalculates the whole input set, and SetData(True)
            ' redisplays it. With no input data the dialog just opens and closes.
            If Not ShinkokushoInputData Is Nothing Then
                GetData(True)
                HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)
                SetData(True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            progressDialog.Dispose()
        End Try
    End Sub

#End Region

#Region "画面NFXファイル制御処理"
    '''------------------------------------------------------------------------------------------------
    ''' <summary>新キャビネットNFXオブジェクト</summary>
    '''------------------------------------------------------------------------------------------------
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            ' DirectCast returns Nothing when HtsData is Nothing, which is what callers test for
            ' before using the data. An HtsData of any other type throws InvalidCastException.
            Return DirectCast(HtsData, HtsShinkokushoInputData)
        End Get
    End Property
#End Region

    '''------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' ページ選択開始時チェック処理
    ''' </summary>
    ''' <returns>チェック結果</returns>
    ''' <remarks></remarks>
    '''------------------------------------------------------------------------------------------------
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' False is the default result, and it is also what the caller receives when an exception
        ' is caught below.
        PageBeforeSelect = False
        Try
            '選択していたページの入力チェック
            If PageCheck() = True Then
                PageBeforeSelect = True
                Exit Function
            End If

            ' Otherwise the page is saved and F9 is disabled; PageAfterSelect turns F9 back on
            ' when this page is selected.
            PageSave()
            'FunctionKey制御
            SetF9KeyDisable()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    '''------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' ページ選択時処理
    ''' </summary>
    ''' <remarks></remarks>
    '''------------------------------------------------------------------------------------------------
    Protected Overrides Sub PageAfterSelect()
        Try
            ' The client's fiscal-year end is compared with a fixed cutoff date. On or before it,
            ' labels 1 to 3 show and 4 and 5 hide; after it, the reverse, so only one label set is
            ' visible at a time.
            If DateTime.Compare(UserContext.Komonsaki.ToJigyoNendo, DateValue("2014/09/30")) <= 0 Then
                lblMinoHojinzei1.Visible = True
                lblMinoHojinzei2.Visible = True
                lblMinoHojinzei3.Visible = True
                lblMinoHojinzei4.Visible = False
                lblMinoHojinzei5.Visible = False
            Else
                lblMinoHojinzei1.Visible = False
                lblMinoHojinzei2.Visible = False
                lblMinoHojinzei3.Visible = False
                lblMinoHojinzei4.Visible = True
                lblMinoHojinzei5.Visible = True
            End If

            ' This reads as ShinkokushoInputData present AndAlso (HtsB05x01Data present
            ' OrElse HtsB05x01MeisaiData present). A page with
            ' only detail data still gets the full calculation and display.
            If Not ShinkokushoInputData Is Nothing AndAlso (Not ShinkokushoInputData.HtsB05x01Data Is Nothing OrElse _
            ShinkokushoInputData.HtsB05x01MeisaiData IsNot Nothing) Then

                ' The full calculation runs before display, so the values shown on selection
                ' reflect all current input and not only what was last saved.
                HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)
                SetData(True)
            End If

            ' The sheet is scrolled back to its first row and column each time the page is
            ' selected.
            shtRiekiTsumitateKeisanMeisaisho.TopLeft = New GrapeCity.Win.ElTabelle.Position(0, 0)
            'データバインド後に変更する必要有

            SetEnabled()

            'FunctionKey制御
            SetF9KeyEnable()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' ページ終了時処理
    ''' </summary>
    ''' <returns>チェック結果</returns>
    ''' <remarks></remarks>
    '''------------------------------------------------------------------------------------------------
    Protected Overrides Function PageSave() As Boolean
        ' Copies control values into the data and runs the control-level calculation. Unlike
        ' CalcBeppyoHtsB05x01, it does not refill the controls afterwards.
        If Not ShinkokushoInputData Is Nothing Then
            GetData(True)
            CalcControlHtsB05x01()
        End If

        ' Return Nothing in a Boolean function yields False.
        Return Nothing
    End Function

    '''------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' 上書切替ファンクション有効
    ''' </summary>
    ''' <remarks></remarks>
    '''------------------------------------------------------------------------------------------------
    Private Sub EnabledFunction()
        '共通利用のファンクションキーを設定する
        If Not IsNothing(UclBaseFunction) Then
            ' This runs only when a function bar exists; the same Nothing check guards every
            ' function-key helper in this class.
            With UclBaseFunction
                .F5KeyText = "上書切替"
                .F5Enabled = True
            End With
        End If
    End Sub
    '''------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' 上書切替ファンクション無効
    ''' </summary>
    ''' <remarks></remarks>
    '''------------------------------------------------------------------------------------------------
    Private Sub DisabledFunction()
        '共通利用のファンクションキーを設定する
        If Not IsNothing(UclBaseFunction) Then
            With UclBaseFunction
                ' An empty label together with F5Enabled False removes the overwrite toggle from
                ' the function bar.
                .F5KeyText = ""
                .F5Enabled = False
            End With
        End If
    End Sub

#Region "(3)項目計"
    '''------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' 明細入力ファンクションキー状態制御
    ''' </summary>
    ''' <remarks></remarks>
    '''------------------------------------------------------------------------------------------------
    Private Sub EnabledFunctionMeisai()
        '共通利用のファンクションキーを設定する
        If Not IsNothing(UclBaseFunction) Then
            ' Labels and enables the seven detail-row keys, F6 to F8 and Shift+F6 to Shift+F9.
            ' DisabledFunctionMeisai clears exactly the same seven.
            With UclBaseFunction
                'F6キーコントロール
                .F6KeyText = "行追加"
                .F6Enabled = True
                'F7キーコントロール
                .F7KeyText = "行挿入"
                .F7Enabled = True
                'F8キーコントロール
                .F8KeyText = "行削除"
                .F8Enabled = True
                'Shift+F6キーコントロール
                .SF6KeyText = "明細前進"
                .SF6Enabled = True
                'Shift+F7キーコントロール
                .SF7KeyText = "明細後退"
                .SF7Enabled = True
                'Shift+F8キーコントロール
                .SF8KeyText = "行複写"
                .SF8Enabled = True
                'Shift+F9キーコントロール
                .SF9KeyText = "明細並替"
                .SF9Enabled = True
            End With
        End If
    End Sub
    '''------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' 明細行用ファンクションキー状態制御
    ''' </summary>
    ''' <remarks></remarks>
    '''------------------------------------------------------------------------------------------------
    Private Sub DisabledFunctionMeisai()
        '共通利用のファンクションキーを設定する
        If Not IsNothing(UclBaseFunction) Then
            ' Each key's label is blanked along with its enabled flag, so no disabled key still
            ' shows a caption.
            With UclBaseFunction
                'F6キーコントロール
                .F6KeyText = ""
                .F6Enabled = False
                'F7キーコントロール
                .F7KeyText = ""
                .F7Enabled = False
                'F8キーコントロール
                .F8KeyText = ""
                .F8Enabled = False
                'Shift+F6キーコントロール
                .SF6KeyText = ""
                .SF6Enabled = False
                'Shift+F7キーコントロール
                .SF7KeyText = ""
                .SF7Enabled = False
                'Shift+F8キーコントロール
                .SF8KeyText = ""
                .SF8Enabled = False
                'Shift+F9キーコントロール
                .SF9KeyText = ""
                .SF9Enabled = False
            End With
        End If
    End Sub

#End Region

#Region "ガイド制御ファンクションキー状態制御"
    '''------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' ガイド用ファンクションキー状態制御
    ''' </summary>
    ''' <remarks></remarks>
    '''------------------------------------------------------------------------------------------------
    Private Sub EnabledFunctionGuide()
        '共通利用のファンクションキーを設定する
        If Not IsNothing(UclBaseFunction) Then
            ' Enables the guide paging keys Shift+F2 and Shift+F3. DisabledFunctionGuide clears
            ' the same pair.
            With UclBaseFunction
                'Shift+F2キーコントロール
                .SF2KeyText = "案内前進"
                .SF2Enabled = True
                'Shift+F3キーコントロール
                .SF3KeyText = "案内後退"
                .SF3Enabled = True
            End With
        End If
    End Sub
    '''------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' ガイド用ファンクションキー状態制御
    ''' </summary>
    ''' <remarks></remarks>
    '''------------------------------------------------------------------------------------------------
    Private Sub DisabledFunctionGuide()
        '共通利用のファンクションキーを設定する
        If Not IsNothing(UclBaseFunction) Then
            With UclBaseFunction
                'Shift+F2キーコントロール
                .SF2KeyText = ""
                .SF2Enabled = False
                'Shift+F3キーコントロール
                .SF3KeyText = ""
                .SF3Enabled = False
            End With
        End If
    End Sub
#End Region

#Region "計算実装メソッド(申告書計算時)"
    '''------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' 全体計算
    ''' </summary>
    ''' <remarks></remarks>
    '''------------------------------------------------------------------------------------------------
    Private Sub CalcControlHtsB05x01()
        ' The gateway's CalcControl receives a DataSet snapshot of the whole input data, and
        ' SetCalcData merges the returned DataSet back into ShinkokushoInputData. Controls are not
        ' refreshed here, so a caller that needs the screen updated must call SetData.
        Dim _cls As New Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsB05x01CalcLogicGW
        Dim _ds As New DataSet
        _ds = _cls.CalcControl(UserContext, _
                               HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        HtsCommon.SetCalcData(_ds, ShinkokushoInputData)
        ' The returned DataSet and the gateway reference are released once their results have been
        ' merged into the input data.
        _ds.Dispose()
        _ds = Nothing
        _cls = Nothing
    End Sub

    '''------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' 別表計算
    ''' </summary>
    ''' <remarks></remarks>
    '''------------------------------------------------------------------------------------------------
    Private Sub CalcBeppyoHtsB05x01()
        Dim _cls As New Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsB05x01CalcLogicGW
        Dim _ds As New DataSet
        ' GetData(False) must run before the snapshot is built. Otherwise CalcBeppyo would work
        ' from values still sitting in the controls and not yet copied into the data object.
        GetData(False)
        _ds = _cls.CalcBeppyo(UserContext, _
                              HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        HtsCommon.SetCalcData(_ds, ShinkokushoInputData)
        ' SetData(False) shows the merged results. Because it raises IsSettingData,
        ' overwrite-toggle events raised while refilling the controls do not start another
        ' recalculation.
        SetData(False)

        _ds.Dispose()
        _ds = Nothing
        _cls = Nothing
    End Sub
#End Region

#Region "画面表示クラス実装メソッド"
    '''------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' 実データをコントロールへ反映(GUIダイレクトモード使用時)
    ''' </summary>
    ''' <param name="isPageSelect">ページ選択時呼び出しならTrue、
    ''' <para>それ以外(再計算、逆変換等)ならFalse</para></param>
    ''' <remarks></remarks>
    '''------------------------------------------------------------------------------------------------
    Private Sub SetData(ByVal isPageSelect As Boolean)
        '変更チェック以降は禁止
        IsSettingData = True

        'NFXの値をコントロールへセット
        SetDataB05x01(isPageSelect)
        ' The main values are filled before the detail (Meisai) values, and both happen while
        ' IsSettingData is True. Page selection and the recalculation button pass True;
        ' CalcBeppyoHtsB05x01 passes False.
        SetDataB05x01Meisai(isPageSelect)

        '変更チェック開始
        IsSettingData = False
    End Sub
#End Region
End Class
