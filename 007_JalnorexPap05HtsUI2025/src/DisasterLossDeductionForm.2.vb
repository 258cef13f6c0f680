' Recalculates the loss-deduction schedule when the user changes an amount on this page, and
' steers the cursor through the shtSonkinSannyu sheet, whose Enter/Tab navigation treats rows in
' pairs. The Validated handlers of the numeric editors, and the sheet's Leave, LeaveCell and
' OverWriteCheckedChanged handlers, all lead to CalcBeppyoHtsB07x01. Most of them return early
' while IsSettingData is True, so values written by code do not trigger a recalculation. The
' Modified flag of the editor or sheet is the shared state: it is read before recalculating and
' cleared afterwards. Enter and EnteredCell call EnabledFunction for columns 9 and 10, and for
' column 8 under a year and option condition. Leave and LeaveCell call DisabledFunction when the
' cursor leaves columns 8 to 10.
Option Strict Off
Option Explicit On
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmHtsB07x01
    Inherits frmHtsTreePageBase

#Region "コントロール定義部"

#End Region

#Region "イベント処理"

#Region "別表-損金算入額の損金算入に関する明細書　関連"

    '保険積立金－１　取崩－期末現在高
    Private Sub txtHokenKoteiGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHokenKoteiGaku.Validated

        ' Recalculates only when the user really changed this editor. Modified is read,
        ' CalcBeppyoHtsB07x01 runs, and then Modified is cleared, so a later Validated without new
        ' input does not recalculate again. If the recalculation throws, the Catch shows the error
        ' and the flag stays set, so the next Validated tries again.
        Try
            'コントロール値更新中は処理をしない
            If Me.IsSettingData = True Then
                ' Exit Try jumps past the rest of the Try block. While IsSettingData is True,
                ' because code is filling the controls, nothing is recalculated and Modified is
                ' left untouched.
                Exit Try
            End If

            'イベント内で値を操作させる場合は必ず行うチェック
            '値が変更されたか調べる
            If Me.txtHokenKoteiGaku.Modified = True Then
                '変更された場合

                '保険積立金－１　取崩－期末現在高
                Call Me.CalcBeppyoHtsB07x01()

                '再計算するので、 変更フラグを下ろす
                Me.txtHokenKoteiGaku.Modified = False
            End If

        Catch ex As Exception
            '画面項目に値を設定した時に例外が発生した場合
            Call ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    '保険積立金－１　取崩－取崩し時
    Private Sub txtHokenTanaoroshiGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHokenTanaoroshiGaku.Validated

        ' Same pattern as the handler above: one recalculation per user change, then Modified is
        ' cleared.
        Try
            'コントロール値更新中は処理をしない
            If Me.IsSettingData = True Then
                ' Skipped while values are being set by code.
                Exit Try
            End If

            'イベント内で値を操作させる場合は必ず行うチェック
            '値が変更されたか調べる
            If Me.txtHokenTanaoroshiGaku.Modified = True Then
                '変更された場合

                '保険積立金－１　取崩－取崩し時
                Call Me.CalcBeppyoHtsB07x01()

                '再計算するので、 変更フラグを下ろす
                Me.txtHokenTanaoroshiGaku.Modified = False
            End If

        Catch ex As Exception
            '画面項目に値を設定した時に例外が発生した場合
            Call ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    '保険積立金－２　取崩－期末現在高
    Private Sub txtKaifukuKoteiGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKaifukuKoteiGaku.Validated

        ' This editor is also listed in txtNumericEditor_Validated, so two handlers run on one
        ' Validated event. Whichever runs first recalculates and clears Modified, and the other
        ' then sees False and does nothing. The schedule is therefore recalculated once per
        ' change.
        Try
            'コントロール値更新中は処理をしない
            If Me.IsSettingData = True Then
                ' Skipped while controls are being filled by code.
                Exit Try
            End If

            'イベント内で値を操作させる場合は必ず行うチェック
            '値が変更されたか調べる
            If Me.txtKaifukuKoteiGaku.Modified = True Then
                '変更された場合

                '保険積立金－２　取崩－期末現在高
                Call Me.CalcBeppyoHtsB07x01()

                '再計算するので、 変更フラグを下ろす
                Me.txtKaifukuKoteiGaku.Modified = False
            End If

        Catch ex As Exception
            '画面項目に値を設定した時に例外が発生した場合
            Call ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    '保険積立金－２　取崩－取崩し時
    Private Sub txtKaifukuTanaoroshiGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKaifukuTanaoroshiGaku.Validated

        ' Also handled by txtNumericEditor_Validated. The Modified flag cleared by the first
        ' handler turns the second into a no-op for the same change.
        Try
            'コントロール値更新中は処理をしない
            If Me.IsSettingData = True Then
                ' Skipped while values are being set by code.
                Exit Try
            End If

            'イベント内で値を操作させる場合は必ず行うチェック
            '値が変更されたか調べる
            If Me.txtKaifukuTanaoroshiGaku.Modified = True Then
                '変更された場合

                '保険積立金－２　取崩－取崩し時
                Call Me.CalcBeppyoHtsB07x01()

                '再計算するので、 変更フラグを下ろす
                Me.txtKaifukuTanaoroshiGaku.Modified = False
            End If

        Catch ex As Exception
            '画面項目に値を設定した時に例外が発生した場合
            Call ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    '特定災害防止準備金－１　取崩－期末現在高
    Private Sub txtHasseiKakudaiBoshiKoteiGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHasseiKakudaiBoshiKoteiGaku.Validated

        ' Shares its Validated event with txtNumericEditor_Validated. Only the first of the two
        ' handlers finds Modified True and recalculates.
        Try
            'コントロール値更新中は処理をしない
            If Me.IsSettingData = True Then
                ' Skipped while values are being set by code.
                Exit Try
            End If

            'イベント内で値を操作させる場合は必ず行うチェック
            '値が変更されたか調べる
            If Me.txtHasseiKakudaiBoshiKoteiGaku.Modified = True Then
                '変更された場合

                '特定災害防止準備金－１　取崩－期末現在高
                Call Me.CalcBeppyoHtsB07x01()

                '再計算するので、 変更フラグを下ろす
                Me.txtHasseiKakudaiBoshiKoteiGaku.Modified = False
            End If

        Catch ex As Exception
            '画面項目に値を設定した時に例外が発生した場合
            Call ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    '特定災害防止準備金－１　取崩－取崩し時
    Private Sub txtHasseiKakudaiBoshiTanaoroshiGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHasseiKakudaiBoshiTanaoroshiGaku.Validated

        ' Also listed in txtNumericEditor_Validated. The cleared Modified flag keeps the
        ' recalculation to one run per edit.
        Try
            'コントロール値更新中は処理をしない
            If Me.IsSettingData = True Then
                ' Skipped while values are being set by code.
                Exit Try
            End If

            'イベント内で値を操作させる場合は必ず行うチェック
            '値が変更されたか調べる
            If Me.txtHasseiKakudaiBoshiTanaoroshiGaku.Modified = True Then
                '変更された場合

                '特定災害防止準備金－１　取崩－取崩し時
                Call Me.CalcBeppyoHtsB07x01()

                '再計算するので、 変更フラグを下ろす
                Me.txtHasseiKakudaiBoshiTanaoroshiGaku.Modified = False
            End If

        Catch ex As Exception
            '画面項目に値を設定した時に例外が発生した場合
            Call ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    '特定災害防止準備金－２　取崩－期末現在高
    Private Sub txtMesshitsuKoteiGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMesshitsuKoteiGaku.Validated

        ' Also handled by txtNumericEditor_Validated. Whichever handler sees Modified True first
        ' does the only recalculation.
        Try
            'コントロール値更新中は処理をしない
            If Me.IsSettingData = True Then
                ' Skipped while values are being set by code.
                Exit Try
            End If

            'イベント内で値を操作させる場合は必ず行うチェック
            '値が変更されたか調べる
            If Me.txtMesshitsuKoteiGaku.Modified = True Then
                '変更された場合

                '特定災害防止準備金－２　取崩－期末現在高
                Call Me.CalcBeppyoHtsB07x01()

                '再計算するので、 変更フラグを下ろす
                Me.txtMesshitsuKoteiGaku.Modified = False
            End If

        Catch ex As Exception
            '画面項目に値を設定した時に例外が発生した場合
            Call ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    '特定災害防止準備金－２　取崩－取崩し時
    Private Sub txtMesshitsuTanaoroshiGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMesshitsuTanaoroshiGaku.Validated

        ' Also handled by txtNumericEditor_Validated. Clearing Modified here or there prevents a
        ' second recalculation.
        Try
            'コントロール値更新中は処理をしない
            If Me.IsSettingData = True Then
                ' Skipped while values are being set by code.
                Exit Try
            End If

            'イベント内で値を操作させる場合は必ず行うチェック
            '値が変更されたか調べる
            If Me.txtMesshitsuTanaoroshiGaku.Modified = True Then
                '変更された場合

                '特定災害防止準備金－２　取崩－取崩し時
                Call Me.CalcBeppyoHtsB07x01()

                '再計算するので、 変更フラグを下ろす
                Me.txtMesshitsuTanaoroshiGaku.Modified = False
            End If

        Catch ex As Exception
            '画面項目に値を設定した時に例外が発生した場合
            Call ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    '都市再開発等促進準備金－１　取崩－期末現在高
    Private Sub txtTokiAoiroKurimodoshiGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTokiAoiroKurimodoshiGaku.Validated

        ' Only this handler is attached to this editor, so it alone triggers the recalculation for
        ' it.
        Try
            'コントロール値更新中は処理をしない
            If Me.IsSettingData = True Then
                ' Skipped while values are being set by code.
                Exit Try
            End If

            'イベント内で値を操作させる場合は必ず行うチェック
            '値が変更されたか調べる
            If Me.txtTokiAoiroKurimodoshiGaku.Modified = True Then
                '変更された場合

                '都市再開発等促進準備金－１　取崩－期末現在高
                Call Me.CalcBeppyoHtsB07x01()

                '再計算するので、 変更フラグを下ろす
                Me.txtTokiAoiroKurimodoshiGaku.Modified = False
            End If

        Catch ex As Exception
            '画面項目に値を設定した時に例外が発生した場合
            Call ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    '都市再開発等促進準備金－１　取崩－損金算入限度超の超える金額
    Private Sub txtTokiAoiroKojoMisumiKessonGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTokiAoiroKojoMisumiKessonGaku.Validated

        ' This editor is also the focus target when Enter/Tab or Down leaves the sheet from its
        ' last entry cells (see shtSonkinSannyu_KeyDown). Only this handler recalculates for it.
        Try
            'コントロール値更新中は処理をしない
            If Me.IsSettingData = True Then
                ' Skipped while values are being set by code.
                Exit Try
            End If

            'イベント内で値を操作させる場合は必ず行うチェック
            '値が変更されたか調べる
            If Me.txtTokiAoiroKojoMisumiKessonGaku.Modified = True Then
                '変更された場合

                '都市再開発等促進準備金－１　取崩－損金算入限度超の超える金額
                Call Me.CalcBeppyoHtsB07x01()

                '再計算するので、 変更フラグを下ろす
                Me.txtTokiAoiroKojoMisumiKessonGaku.Modified = False
            End If

        Catch ex As Exception
            '画面項目に値を設定した時に例外が発生した場合
            Call ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    '都市再開発等促進準備金－２　取崩－期末現在高
    Private Sub txtTokiSaigaiKurimodoshiGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTokiSaigaiKurimodoshiGaku.Validated

        ' Also listed in txtNumericEditor_Validated. The first handler to run clears Modified, so
        ' the second skips the recalculation.
        Try
            'コントロール値更新中は処理をしない
            If Me.IsSettingData = True Then
                ' Skipped while values are being set by code.
                Exit Try
            End If

            'イベント内で値を操作させる場合は必ず行うチェック
            '値が変更されたか調べる
            If Me.txtTokiSaigaiKurimodoshiGaku.Modified = True Then
                '変更された場合

                '都市再開発等促進準備金－２　取崩－期末現在高
                Call Me.CalcBeppyoHtsB07x01()

                '再計算するので、 変更フラグを下ろす
                Me.txtTokiSaigaiKurimodoshiGaku.Modified = False
            End If

        Catch ex As Exception
            '画面項目に値を設定した時に例外が発生した場合
            Call ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    '都市再開発等促進準備金－２　取崩－損金算入限度超の超える金額
    Private Sub txtTokiSaigaiKojoMisumiKessonGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTokiSaigaiKojoMisumiKessonGaku.Validated

        ' Only this handler recalculates for this editor. Modified is cleared afterwards, so an
        ' unchanged revisit does nothing.
        Try
            'コントロール値更新中は処理をしない
            If Me.IsSettingData = True Then
                ' Skipped while values are being set by code.
                Exit Try
            End If

            'イベント内で値を操作させる場合は必ず行うチェック
            '値が変更されたか調べる
            If Me.txtTokiSaigaiKojoMisumiKessonGaku.Modified = True Then
                '変更された場合

                '都市再開発等促進準備金－２　取崩－損金算入限度超の超える金額
                Call Me.CalcBeppyoHtsB07x01()

                '再計算するので、 変更フラグを下ろす
                Me.txtTokiSaigaiKojoMisumiKessonGaku.Modified = False
            End If

        Catch ex As Exception
            '画面項目に値を設定した時に例外が発生した場合
            Call ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    '訴訟損失－１　取崩－期末現在高             'UPDATE 2014/11/14
    '訴訟損失－１　取崩－取崩し時               'ADD 2014/11/14
    '訴訟損失－２　取崩－期末現在高             'UPDATE 2014/11/14
    '訴訟損失－２　取崩－取崩し時               'ADD 2014/11/14
    Private Sub txtNumericEditor_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChukanSaigaiSonshitsuKurimodoshiTotal.Validated, _
                                                                                                        txtHasseiKakudaiBoshiKoteiGaku.Validated, _
                                                                                                        txtHasseiKakudaiBoshiTanaoroshiGaku.Validated, _
                                                                                                        txtKaifukuKoteiGaku.Validated, _
                                                                                                        txtKaifukuTanaoroshiGaku.Validated, _
                                                                                                        txtKampuSaigaiSonshitsuKoteiGaku.Validated, _
                                                                                                        txtKampuSaigaiSonshitsuTanaoroshiGaku.Validated, _
                                                                                                        txtMesshitsuKoteiGaku.Validated, _
                                                                                                        txtMesshitsuTanaoroshiGaku.Validated, _
                                                                                                        txtTokiSaigaiKurimodoshiGaku.Validated       'UPDATE 2012/02/15

        ' Shared handler for several amount editors. A sender that is not a JalnorexNumericEditor
        ' makes DirectCast throw, and the Catch below reports it.
        Try
            'コントロール値更新中は処理をしない
            If Me.IsSettingData = True Then
                ' Leaving here while IsSettingData is True also means the cast below is not
                ' reached.
                Exit Try
            End If

            'イベント内で値を操作させる場合は必ず行うチェック
            Dim ctlSender As JalnorexNumericEditor = DirectCast(sender, JalnorexNumericEditor)

            '値が変更されたか調べる
            If ctlSender.Modified = True Then
                '変更された場合

                '再計算
                Call Me.CalcBeppyoHtsB07x01()

                '再計算するので、 変更フラグを下ろす
                ctlSender.Modified = False
            End If

        Catch ex As Exception
            '画面項目に値を設定した時に例外が発生した場合
            Call ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    '損金算入の内容
    Private Sub shtSonkinSannyu_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtSonkinSannyu.Enter

        ' Runs when focus enters the sheet from outside. shtSonkinSannyu_EnteredCell repeats the
        ' same logic for moves between cells, so columns 8 to 10 get the same enabling however the
        ' cursor arrives.
        Try

            ' The column 8 rule applies only when the client's FromJigyoNendo is not earlier than
            ' the date literal here. For earlier fiscal years, column 8 never calls
            ' EnabledFunction.
            If DateValue("2012/04/01") <= Me.UserContext.Komonsaki.FromJigyoNendo Then
                '東日本大震災　岩手、宮城、福島のカーソル移動

                'カーソル位置を確認
                With shtSonkinSannyu.ActivePosition
                    ' In column 8, EnabledFunction runs only when optKessonkinSonkinSannyuKbn2 is
                    ' checked. Exit Try then skips the column 9/10 test below, which could not
                    ' match anyway.
                    If .Column = 8 Then
                        If Me.optKessonkinSonkinSannyuKbn2.Checked Then
                            Call EnabledFunction()
                            Exit Try
                        End If
                    End If
                End With
            End If

            'カーソル位置を確認
            With shtSonkinSannyu.ActivePosition
                ' Columns 9 and 10 call EnabledFunction whatever the fiscal year or option state.
                If (.Column = 9) OrElse (.Column = 10) Then
                    Call EnabledFunction()
                End If
            End With

        Catch ex As Exception
            '画面項目に値を設定した時に例外が発生した場合
            Call ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    '損金算入の内容
    Private Sub shtSonkinSannyu_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtSonkinSannyu.Leave

        ' Runs when focus leaves the sheet as a whole. The active cell is still the last one used,
        ' so its date check and recalculation are done here, as LeaveCell does for moves inside
        ' the sheet.
        Try
            'Leaveの場合、どこかのセルにカーソルがあるのでその処理を行う
            Dim iCol As Integer

            ' A non-negative result from ValidDateBySheet is treated as a date cell to stay on.
            ' The first argument is False here and True in LeaveCell.
            iCol = Me.ValidDateBySheet(False, Me.shtSonkinSannyu.ActivePosition)
            ' Focus is pulled back into the sheet, and in that case the DisabledFunction and
            ' recalculation branch below is skipped.
            If 0 <= iCol Then
                '日付型のセルの場合は自身にフォーカスを移す

                '自身にフォーカスを設定する
                Me.shtSonkinSannyu.Focus()

            ElseIf (Me.shtSonkinSannyu.ActivePosition.Column = 8) OrElse _
                   (Me.shtSonkinSannyu.ActivePosition.Column = 9) OrElse _
                   (Me.shtSonkinSannyu.ActivePosition.Column = 10) Then

                '東日本大震災　岩手、宮城、福島追加により以下の処理を追加
                '※値がない場合は合計行の計算を行う
                Dim objSheet As Framework.UI.JalnorexSheetEx = Me.shtSonkinSannyu

                'Leave時にEnterのキーの時に無効にした処理を一旦無効にする
                Call Me.DisabledFunction()

                '再計算
                If objSheet.Modified = True Then
                    ' Only the sheet-level Modified flag is tested. Leaving columns 8 to 10
                    ' without an edit still calls DisabledFunction but does not recalculate.
                    Call Me.CalcBeppyoHtsB07x01()
                    ' Cleared so the next Leave or LeaveCell does not recalculate the same edit
                    ' again.
                    objSheet.Modified = False
                End If
            End If

        Catch ex As Exception
            '画面項目に値を設定した時に例外が発生した場合
            Call ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

#End Region

#Region "EnterNext参照先"
    '損金算入の内容
    Private Sub shtSonkinSannyu_EnteredCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtSonkinSannyu.EnteredCell
        ' Same logic as shtSonkinSannyu_Enter, fired on every cell entry inside the sheet.
        Try
            ' Column 8 is enabled only for fiscal years from the date literal on, and only when
            ' optKessonkinSonkinSannyuKbn2 is checked.
            If DateValue("2012/04/01") <= Me.UserContext.Komonsaki.FromJigyoNendo Then
                '東日本大震災　岩手、宮城、福島のカーソル移動

                'カーソル位置を確認
                With shtSonkinSannyu.ActivePosition
                    If .Column = 8 Then
                        If Me.optKessonkinSonkinSannyuKbn2.Checked Then
                            Call EnabledFunction()
                            ' Skips the column 9/10 test, which cannot match column 8.
                            Exit Try
                        End If
                    End If
                End With
            End If

            'カーソル位置を確認
            With shtSonkinSannyu.ActivePosition
                ' Columns 9 and 10 are always enabled on entry.
                If (.Column = 9) OrElse (.Column = 10) Then
                    Call EnabledFunction()
                End If
            End With

        Catch ex As Exception
            '画面項目に値を設定した時に例外が発生した場合
            Call ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try

    End Sub
    '損金算入の内容
    Private Sub shtSonkinSannyu_LeaveCell(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtSonkinSannyu.LeaveCell

        ' Checked before the Try block, so cell moves made by code while it fills the sheet skip
        ' both the date check and the recalculation.
        If Me.IsSettingData = True Then
            Exit Sub
        End If

        Try

            Dim RetAs As Integer

            ' Checks against the destination e.NewPosition. A non-negative result is a column to
            ' send the cursor back to.
            RetAs = ValidDateBySheet(True, e.NewPosition)
            ' Replacing e.NewPosition with Position(RetAs, current row) cancels the move. The
            ' cursor stays in the current row at column RetAs, because Position takes the column
            ' first and then the row.
            If 0 <= RetAs Then
                '日付型のセルの場合

                '入力チェックNGの場合は元の列をセットする
                e.NewPosition = New Position(RetAs, Me.shtSonkinSannyu.ActivePosition.Row)

            Else
                ' ActivePosition is still the cell being left, so columns 8 to 10 refer to the
                ' cell the user is leaving, not the destination.
                With Me.shtSonkinSannyu
                    '東日本大震災　岩手、宮城、福島追加により以下の条件を追加
                    If (.ActivePosition.Column = 8) OrElse _
                       (.ActivePosition.Column = 9) OrElse _
                       (.ActivePosition.Column = 10) Then

                        'Leave時にEnterのキーの時に無効にした処理を一旦無効にする
                        Call Me.DisabledFunction()

                        '再計算
                        If .Modified = True Then
                            ' Recalculates only if the sheet was edited, then clears Modified so
                            ' Leave does not repeat the work.
                            Call Me.CalcBeppyoHtsB07x01()
                            .Modified = False
                        End If
                    End If
                End With
            End If

        Catch ex As Exception
            '画面項目に値を設定した時に例外が発生した場合
            Call ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try

    End Sub
#End Region

    '損金算入の内容
    Private Sub shtSonkinSannyu_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtSonkinSannyu.KeyDown

        ' idx_row and idx_col hold the cell in which the key was pressed, and objSheet is only a
        ' shorter name for shtSonkinSannyu.
        Dim idx_row As Integer
        Dim idx_col As Integer
        Dim Idx_c As Integer
        Dim objSheet As JalnorexSheetEx

        Try

            objSheet = Me.shtSonkinSannyu
            idx_row = objSheet.ActivePosition.Row
            idx_col = objSheet.ActivePosition.Column
            ' Idx_c is 0 on even rows and 1 on odd rows. For example, row 0 gives 0, row 3 gives 1
            ' and row 4 gives 0. The rules below treat an even row and the odd row after it as one
            ' pair.
            Idx_c = idx_row Mod 2
            ' Select Case True takes the first Case whose condition is True, so the order matters.
            ' For example, column 5 on an even row is caught by the second Case before Case Else.
            Select Case True
                Case e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab

                    If Not e.Shift = True Then '後に進む

                        Select Case True
                            ' Columns 0 to 4 move one cell right on either row.
                            Case idx_col < 5 '0｜1項目の最後迄

                                Call objSheet.KeyAction(KeyAction.Right)
                                e.Handled = True

                            ' On an even row, column 5 wraps to column 0 of the odd row below: row
                            ' 2, column 5 goes to row 3, column 0.
                            Case idx_col = 5 AndAlso Idx_c = 0    '前に進む時は無視

                                objSheet.ActivePosition = New Position(0, idx_row + 1)
                                e.Handled = True

                            ' Column 9 on row 0 jumps to column 0 of row 2. On any other row it
                            ' moves right to column 10.
                            Case idx_col = 9 '左上から左下へ
                                If idx_row = 0 Then
                                    objSheet.ActivePosition = New Position(0, idx_row + 2)
                                    e.Handled = True
                                Else
                                    Call objSheet.KeyAction(KeyAction.Right)
                                    e.Handled = True
                                End If

                            ' Column 10 on row MaxRows - 2 ends the entry area and moves focus to
                            ' txtTokiAoiroKojoMisumiKessonGaku. On any other row it goes two rows
                            ' down to column 0. With MaxRows = 10, row 8 leaves the sheet and row
                            ' 4 goes to row 6, column 0.
                            Case idx_col = 10
                                If idx_row = (objSheet.MaxRows - 2) Then '右下を超えたら入力欄の終わりなので末尾に移動
                                    txtTokiAoiroKojoMisumiKessonGaku.Focus()
                                    e.Handled = True
                                Else
                                    objSheet.ActivePosition = New Position(0, idx_row + 2)
                                    e.Handled = True
                                End If

                            ' Reached for columns 6, 7 and 8, and for column 5 on an odd row. On
                            ' an even row, the sheet's SelectNextSheet action is used.
                            Case Else
                                If Idx_c = 0 Then
                                    'SHIFTやtabを押せない項目の場合はSHIFT＋tabコマンドを実行する
                                    Call objSheet.KeyAction(KeyAction.SelectNextSheet)
                                    e.Handled = True
                                Else

                                    ' On an odd row, columns 5, 7 and 8 move up to the even row
                                    ' and one step further right. Row 3, column 5 goes to row 2,
                                    ' column 7, column 7 goes to column 8, and column 8 goes to
                                    ' column 9. Column 6 matches no Case and leaves e.Handled
                                    ' False.
                                    Select Case True
                                        Case idx_col = 5
                                            objSheet.ActivePosition = New Position(7, idx_row - 1)
                                            e.Handled = True
                                        Case idx_col = 7
                                            objSheet.ActivePosition = New Position(8, idx_row - 1)
                                            e.Handled = True
                                        Case idx_col = 8
                                            objSheet.ActivePosition = New Position(9, idx_row - 1)
                                            e.Handled = True
                                    End Select
                                End If

                        End Select

                    Else '前に戻る

                        Select Case True
                            ' Columns 1 to 5 move left on either row. Column 0 is excluded so it
                            ' reaches the row-specific rules below.
                            Case 0 < idx_col AndAlso idx_col <= 5

                                Call objSheet.KeyAction(KeyAction.Left)
                                e.Handled = True

                            Case Idx_c = 0

                                Select Case idx_col
                                    '左上から上のコントロールに移動
                                    Case 0
                                        ' Row 0, column 0 is the first cell, so going back moves
                                        ' focus to the previous control on the form. Other even
                                        ' rows go to the last cell of the row above.
                                        If idx_row = 0 Then
                                            'テーブルの最初へ移動
                                            Call Me.SelectNextControl(Me.shtSonkinSannyu, False, True, True, True)
                                        Else
                                            Call objSheet.KeyAction(KeyAction.SelectLastCellInPreviousRow)
                                            e.Handled = True
                                        End If
                                    ' Going back from columns 7, 8 and 9 on an even row reverses
                                    ' the forward steps. Row 2, column 7 goes to row 3, column 5,
                                    ' column 8 goes to row 3, column 7, and column 9 goes to row
                                    ' 3, column 8.
                                    Case 7
                                        objSheet.ActivePosition = New Position(5, idx_row + 1)
                                        e.Handled = True

                                    Case 8
                                        objSheet.ActivePosition = New Position(7, idx_row + 1)
                                        e.Handled = True

                                    Case 9
                                        objSheet.ActivePosition = New Position(8, idx_row + 1)
                                        e.Handled = True

                                    ' Column 10 goes back to the last cell of the previous row.
                                    Case 10
                                        Call objSheet.KeyAction(KeyAction.SelectLastCellInPreviousRow)
                                        e.Handled = True

                                End Select

                            Case Else

                                ' Odd row: column 0 goes up to column 5 of the even row above (row
                                ' 3, column 0 goes to row 2, column 5). Other columns use
                                ' PreviousCell.
                                If idx_col = 0 Then '左上の列項目の末尾
                                    objSheet.ActivePosition = New Position(5, idx_row - 1)
                                Else
                                    Call objSheet.KeyAction(KeyAction.PreviousCell)
                                End If
                                e.Handled = True

                        End Select

                    End If

                Case Else

                    With objSheet

                        ' Down on the last row leaves the sheet only from column 8. Other columns
                        ' keep the sheet's own Down handling.
                        If e.KeyCode = Keys.Down Then
                            '最下段のコントロールはすぐ下のコントロールに移動
                            If idx_row = .MaxRows - 1 Then

                                If .ActivePosition.Column = 8 Then
                                    txtTokiAoiroKojoMisumiKessonGaku.Focus()
                                    e.Handled = True
                                End If
                            End If

                        ElseIf e.KeyCode = Keys.Delete Then

                            ' Delete clears the value only in column 0. The key is not marked
                            ' handled.
                            If idx_col = 0 Then
                                .ActiveCell.Value = Nothing
                            End If
                        End If

                    End With

            End Select

        Catch ex As Exception
            '画面項目に値を設定した時に例外が発生した場合
            Call ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

#End Region

#Region "スプレッド　関連"

    '損金算入の内容
    Private Sub shtSonkinSannyu_OverWriteCheckedChanged(ByVal cellPosition As GrapeCity.Win.ElTabelle.Position) Handles shtSonkinSannyu.OverWriteCheckedChanged
        ' Receives the position of the cell whose overwrite check changed. The sheet's Modified
        ' flag is not consulted, so every such change that gets past the checks recalculates.
        Try
            'コントロール値更新中は処理をしない
            If Me.IsSettingData = True Then
                Exit Try
            End If

            ' Cells that the sheet controller reports as write-only are skipped without
            ' recalculating.
            If Me.shtSonkinSannyu.Controller.IsCellWriteOnly(cellPosition) Then
                Exit Try
            End If

            '再計算
            Call Me.CalcBeppyoHtsB07x01()

        Catch ex As Exception
            '画面項目に値を設定した時に例外が発生した場合
            Call ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

#End Region

End Class
