' Drives one page of a tree-style form: a detail sheet of rows (name, address, employee count,
' rates and limit amounts) plus a few total fields, all read from and written back to
' ShinkokushoInputData. When the page is selected, the sheet is cleared, sized and filled from the
' data rows. When the page is left, screen values are saved and the control calculation runs. In
' between, edits to sheet columns 3 to 5 and to the two result-editor fields trigger CalcBeppyo,
' and IsSettingData stops recalculation while values are being loaded. Function keys add, insert
' and delete rows, toggle overwrite mode and quote tax rates, and row numbers are rebuilt after
' each row change.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.Input
Imports Jalnorex.Pap05.Framework.Library

Partial Public Class frmHtsB06x03fx01
    Inherits frmHtsTreePageBase

#Region "定数"
#End Region

#Region "コントロール"
#End Region

#Region "イベント処理"

#Region "別表11(一)（減額課税について）"

    '===================================================================================================
    '   別表11（一）についての　新規、変更、削除、挿入、レンジ列のコピー等が発生したときはParent.CalcBeppyoを実行する
    '   公式を変えるようなセルの場合　Parent.CalcBeppyo
    '   [0][3][4][5]
    '===================================================================================================
#Region "シート（shtKojoGendogakuMeisaisho）イベント"

    ''' <summary>
    ''' Enter
    ''' キーを押した時
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    Private Sub shtKojoGendogakuMeisaisho_Enter(sender As Object, _
                                                e As EventArgs) _
                                            Handles shtKojoGendogakuMeisaisho.Enter
        ' Every handler here wraps its work in the same Try block and shows the exception text
        ' through HtsCommon.GetErrorMessage, so a failure during a recalculation is reported to
        ' the user instead of escaping the event.
        Try
            'Function数の設定ボタンが利用可の設定
            Call SetFunctionButton(True)

        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Leave
    ''' キーがフォーカスを失った時
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    Private Sub shtKojoGendogakuMeisaisho_Leave(sender As Object, _
                                                e As EventArgs) _
                                            Handles shtKojoGendogakuMeisaisho.Leave

        Try
            'Function数の設定ボタンが利用不可の設定
            Call SetFunctionButton(False)

            ' The active position is read as focus leaves the sheet, so the column tested is the
            ' cell the user was last on; only columns 3, 4 and 5 trigger a recalculation.
            Dim wPos As Position = shtKojoGendogakuMeisaisho.ActivePosition

            If wPos.Column = 3 OrElse _
               wPos.Column = 4 OrElse _
               wPos.Column = 5 Then
                ' Modified is cleared straight after the recalculation, so the LeaveCell handler,
                ' which makes the same test, does not run CalcBeppyo a second time for the same
                ' edit.
                If shtKojoGendogakuMeisaisho.Modified Then
                    Me.CalcBeppyo()
                    shtKojoGendogakuMeisaisho.Modified = False
                End If
            End If

        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' LeaveCell
    ''' セルフォーカスが他のセルに移った時
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    Private Sub shtKojoGendogakuMeisaisho_LeaveCell(sender As Object, _
                                                    e As LeaveCellEventArgs) _
                                            Handles shtKojoGendogakuMeisaisho.LeaveCell
        Try
            ' Same column and Modified test as the Leave handler, but for moves between cells
            ' while focus stays in the sheet; because both handlers clear Modified, one edit leads
            ' to one recalculation.
            Dim wPos As Position = shtKojoGendogakuMeisaisho.ActivePosition

            If wPos.Column = 3 OrElse _
               wPos.Column = 4 OrElse _
               wPos.Column = 5 Then
                If shtKojoGendogakuMeisaisho.Modified Then
                    Me.CalcBeppyo()
                    shtKojoGendogakuMeisaisho.Modified = False
                End If
            End If

        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' LeaveEdit
    ''' 編集モード終了時
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    Private Sub shtKojoGendogakuMeisaisho_LeaveEdit(sender As Object, _
                                                    e As LeaveEditEventArgs) _
                                            Handles shtKojoGendogakuMeisaisho.LeaveEdit
        Try
            Dim wPos As Position = shtKojoGendogakuMeisaisho.ActivePosition

            ' Only columns 4 and 5 are treated here, and column 3 keeps a typed zero;
            ' NullReplace.NDec turns the cell value into a Decimal, so an entered 0 leaves the
            ' cell empty instead of showing 0.
            If wPos.Column = 4 OrElse _
               wPos.Column = 5 Then
                '計算式に影響のある列のみ対応する
                If NullReplace.NDec(shtKojoGendogakuMeisaisho.ActiveCell.Value) = 0 Then
                    shtKojoGendogakuMeisaisho.ActiveCell.Value = Nothing
                End If
            End If

        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "全体計Control"
    ''' <summary>
    ''' Enter
    ''' キーを押した時
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    Private Sub ResultNumericInputControl_Enter(sender As Object, _
                                                e As EventArgs) _
                                            Handles txtTotalKimatsuJugyoshaSu.Enter _
                                                    , txtHojinzeiKojoGendogaku.Enter
        ' F5 is offered as the overwrite toggle only while one of these two result fields has
        ' focus; MyF5KeyDown also checks the focused control before acting.
        Try
            '上書切替
            UclBaseFunction.F5KeyText = "上書切替"
            UclBaseFunction.F5Enabled = True
        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Leave
    ''' キーがフォーカスを失った時
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    Private Sub ResultNumericInputControl_Leave(sender As Object, _
                                                e As EventArgs) _
                                            Handles txtTotalKimatsuJugyoshaSu.Leave _
                                                    , txtHojinzeiKojoGendogaku.Leave
        ' Clearing the label and disabling F5 pairs with the Enter handler, so the key is
        ' available only while a result field is focused.
        Try
            '上書切替を非表示
            UclBaseFunction.F5KeyText = String.Empty
            UclBaseFunction.F5Enabled = False
        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Validatedイベント
    ''' Controlにフォーカスが正常に移ったときに発生する
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    Private Sub ResultNumericInputControl_Validated(sender As Object, _
                                                    e As EventArgs) _
                                                Handles txtTotalKimatsuJugyoshaSu.Validated _
                                                        , txtHojinzeiKojoGendogaku.Validated
        Try
            ' The direct cast relies on sender being one of the two JalnorexResultNumericEditor
            ' controls in the Handles list; Modified is reset after CalcBeppyo, so a later
            ' Validated without new typing does not recalculate.
            Dim wCtrl As JalnorexResultNumericEditor = CType(sender, JalnorexResultNumericEditor)
            If wCtrl.Modified Then
                CalcBeppyo()
                wCtrl.Modified = False
            End If
        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region


#End Region

#End Region

#Region "内部関数"

    ''' <summary>
    ''' キー入範囲より外に出た場合
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    Private Sub txtTotalKimatsuJugyoshaSu_KeyExit(sender As Object,
                                                 e As KeyExitEventArgs) _
                                            Handles txtTotalKimatsuJugyoshaSu.KeyExit
        Try
            ' Down or Tab from the total field jumps to column 5 of the last sheet row (MaxRows -
            ' 1). For example, with 12 rows the cursor lands at column 5, row 11. Other exit keys
            ' are left to the editor.
            If e.Key = ExitKeys.Down OrElse e.Key = ExitKeys.Tab Then
                '金額列に移動
                shtKojoGendogakuMeisaisho.ActivePosition = New Position(5, shtKojoGendogakuMeisaisho.MaxRows - 1)
            End If
        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    '''  上書切替
    ''' </summary>
    Private Sub ResultNumericInputControl_OverWriteCheckedChanged() _
                                                         Handles txtTotalKimatsuJugyoshaSu.OverWriteCheckedChanged _
                                                                 , txtHojinzeiKojoGendogaku.OverWriteCheckedChanged
        Try
            ' IsSettingData is True while SetData writes IsOverWrite from the stored flags, so
            ' loading the page never triggers a recalculation here.
            If IsSettingData Then Exit Sub

            ' The event passes no sender, so the changed control is taken to be the focused one.
            ' When focus is elsewhere, as when the SF9 handler resets the flag in code after
            ' moving focus to btnAffirmation, nothing is recalculated here.
            Dim wCtrl As JalnorexResultNumericEditor = TryCast(Me.ActiveControl, JalnorexResultNumericEditor)
            If wCtrl IsNot Nothing Then
                ' Switching overwrite off hands the field back to the calculation, so CalcBeppyo
                ' runs at once; switching it on does nothing here, and the user's entry stands.
                If Not wCtrl.IsOverWrite Then
                    'オーバーライトでない場合、計算を行う
                    CalcBeppyo()
                End If
            End If

        Catch ex As Exception
            Dim msg As String = ex.Message
            'エラーメッセージの表示
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' キー入範囲より外に出た場合
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    Private Sub SheetPreviousInputControl_KeyExit(sender As Object,
                                                  e As KeyExitEventArgs) _
                                            Handles txtHojinzeiKojoGendogaku.KeyExit
        Try
            ' Up or Shift+Tab from this field moves back to the sheet's first cell, column 0, row
            ' 0.
            If e.Key = ExitKeys.Up OrElse e.Key = ExitKeys.ShiftTab Then
                '「科」法人税控除限度額コントロールから最初シートのセルに戻る
                shtKojoGendogakuMeisaisho.ActivePosition = New Position(0, 0)
            End If
        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#Region "各画面ボタン"

    ''' <summary>
    ''' 上書切替
    ''' </summary>
    Private Sub MyF5KeyDown() _
            Handles Me.F5KeyDown
        Try
            ' TryCast yields Nothing when focus is not on a result editor, and in that case F5
            ' does nothing; otherwise the focused field's overwrite flag is flipped.
            Dim wCtrl As JalnorexResultNumericEditor = TryCast(Me.ActiveControl, JalnorexResultNumericEditor)
            If wCtrl IsNot Nothing Then
                wCtrl.IsOverWrite = Not wCtrl.IsOverWrite
            End If
        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    '''  F6:行追加 
    ''' </summary>
    Private Sub frmHtsB06x03fx01_F6KeyDown() Handles Me.F6KeyDown

        Try
            '行追加  
            Dim addedRowIndex As Integer = HtsCommon.AddFlexibleRow(Me, shtKojoGendogakuMeisaisho, 1)
            ' Koban numbers depend on row position, so they are rebuilt after every add, insert or
            ' delete; rows past DefaultRowsCount get no number.
            SetMeisaiNumber()

            ' The new row's first column is selected, so typing starts there.
            shtKojoGendogakuMeisaisho.ActivePosition = New Position(0, addedRowIndex)
        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' F7行挿入 
    ''' </summary>
    Private Sub frmHtsB06x03fx01_F7KeyDown() Handles Me.F7KeyDown
        Try
            '行を挿入する
            Dim insertedRowIndex As Integer = HtsCommon.InsertFlexibleRow(Me, shtKojoGendogakuMeisaisho, 1)
            ' EndEdit commits any cell still in edit mode before the selection moves to the
            ' inserted row.
            SetMeisaiNumber()

            '編集を確定する
            shtKojoGendogakuMeisaisho.KeyAction(KeyAction.EndEdit)

            '挿入行を選択する
            shtKojoGendogakuMeisaisho.ActivePosition = New Position(0, insertedRowIndex)
        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F8:行削除
    ''' </summary>
    Private Sub frmHtsB06x03fx01_F8KeyDown() Handles Me.F8KeyDown
        Try
            ' DefaultRowsCount is passed along with the sheet, and a negative return is treated as
            ' nothing deleted; in that case renumbering, reselection and CalcBeppyo are all
            ' skipped.
            Dim deletedRowIndex As Integer = HtsCommon.DeleteFlexibleRow(Me, shtKojoGendogakuMeisaisho, 1, DefaultRowsCount)
            If 0 <= deletedRowIndex Then
                SetMeisaiNumber()
                shtKojoGendogakuMeisaisho.ActivePosition = New Position(0, deletedRowIndex)

                ' Unlike add and insert, a delete can remove entered figures, so the totals are
                ' recalculated at once.
                CalcBeppyo()
            End If
        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' メニュー税率引用連携ボタン
    ''' </summary>
    Private Sub frmHtsB06x03fx01_SF9KeyDown() Handles Me.SF9KeyDown
        Try
            ' Rate quoting needs at least one row in M_HtsJigyoshoInfo; with none, an error
            ' message is shown and nothing else happens.
            If ShinkokushoInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Count = 0 Then
                UIUtil.ShowMessage(UserContext, "Hts_Err_ZeiritsuInyoErr", "", "", "", "", "", "")
                Exit Sub
            End If

            ' Nothing is changed unless the user answers Yes to the confirmation.
            If UIUtil.ShowMessage(UserContext, "Hts_Con_ZeiritsuInyo", "", "", "", "", "", "") _
                                 = Windows.Forms.DialogResult.Yes Then
                ' After InyoZeiritsu updates the data, focus moves off the sheet to btnAffirmation
                ' before the sheet is cleared, resized and refilled from the data by
                ' InitializeSheet and SetData.
                InyoZeiritsu()
                btnAffirmation.Focus()
                Me.InitializeSheet()
                Me.SetData()

                ' The total employee field is forced out of overwrite so CalcBeppyo computes it
                ' from the refreshed rows. Focus is on btnAffirmation at this point, so the
                ' overwrite-changed handler does not recalculate for this assignment;
                ' txtHojinzeiKojoGendogaku keeps the flag SetData loaded.
                If txtTotalKimatsuJugyoshaSu.IsOverWrite Then
                    txtTotalKimatsuJugyoshaSu.IsOverWrite = False
                End If

                CalcBeppyo()

                UIUtil.ShowMessage(UserContext, "Hts_Inf_InyoFinished", "", "", "", "", "", "")

                '一覧の上部の表示  
                shtKojoGendogakuMeisaisho.ActivePosition = New Position(0, 0)
                ' Setting TopLeft scrolls the view so that row 0 is visible as well as active,
                ' then focus returns to the sheet.
                shtKojoGendogakuMeisaisho.TopLeft = New Position(0, 0)
                shtKojoGendogakuMeisaisho.Focus()
            End If
        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF6:ページアップ
    ''' </summary>
    Private Sub frmHtsB06x03fx01_SF6KeyDown() Handles Me.SF6KeyDown
        Try
            ' True pages back; the SF7 handler passes False for the other direction.
            shtKojoGendogakuMeisaisho.Controller.PageScroll(True)
        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' SF7:ページダウン
    ''' </summary>
    Private Sub frmHtsB06x03fx01_SF7KeyDown() Handles Me.SF7KeyDown
        Try
            shtKojoGendogakuMeisaisho.Controller.PageScroll(False)
        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#End Region

#Region "メソッド"

#Region "タブが変更されたときの設定"
    ''' <summary>
    ''' タブが変更後
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()

        ' The order matters. The check runs on the data first, InitializeSheet then sizes the
        ' sheet to the detail row count, SetData writes rows by index, and only then is the view
        ' scrolled to the top.
        Try
            '全行０チェック
            Call HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)

            'シートを初期化する
            Call Me.InitializeSheet()

            'データ取得と画面に設定
            Me.SetData()

            '一覧の上部の表示  
            shtKojoGendogakuMeisaisho.TopLeft = New Position(0, 0)

            'メニュー税率引用連携ボタン
            SetF9KeyEnable()
            ' The SF9 label and enabled state are set on page entry and undone in PageBeforeSelect
            ' when the page is left.
            UclBaseFunction.SF9KeyText = "法人税割" & ControlChars.CrLf &
                                         "税率引用"
            UclBaseFunction.SF9Enabled = True

        Catch ex As Exception
            Dim msg As String = ex.Message
            'エラーメッセージの表示
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' タブが変更前
    ''' </summary>
    ''' <returns>true/false</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            'データチェック
            If PageCheck() Then
                Return True
            End If
            PageSave()

            'メニュー税率引用連携ボタン
            SetF9KeyDisable()
            UclBaseFunction.SF9KeyText = String.Empty
            UclBaseFunction.SF9Enabled = False

        Catch ex As Exception
            Dim msg As String = ex.Message
            'エラーメッセージの表示
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function
#End Region

#Region "戻る閉じ後処理"
    ''' <summary>
    ''' 画面を閉じるメソッド
    ''' </summary>
    ''' <param name="isCancel">isCancel</param>
    Public Overrides Sub PageCloseAfter(ByVal isCancel As Boolean)

        ' Only a cancelled close calls the base and restores the SF9 label and enabled state that
        ' PageBeforeSelect cleared; a non-cancelled close does nothing here.
        If isCancel Then
            Call MyBase.PageCloseAfter(isCancel)

            'メニュー税率引用連携ボタン
            UclBaseFunction.SF9KeyText = "法人税割" & ControlChars.CrLf &
                                         "税率引用"
            UclBaseFunction.SF9Enabled = True
        End If
    End Sub
#End Region

#Region "表示更新処理"
    ''' <summary>
    ''' 表示更新処理
    ''' </summary>
    ''' <returns>true:更新成功 false:更新失敗</returns>
    Protected Overrides Function PageSave() As Boolean
        '画面項目値をデータオブジェクトに設定
        GetData(True)

        'データを更新の時、計算処理を行う
        '計算控除処理
        Me.CalcControl()

    End Function
#End Region

    ''' <summary>
    ''' シートを初期化する
    ''' </summary>
    Private Sub InitializeSheet()

        ' Redraw stays off across the clear, resize, formatting copy and renumbering, so the sheet
        ' repaints once at the end; DataOnly clears values and keeps cell formatting.
        shtKojoGendogakuMeisaisho.Redraw = False

        'Clear
        shtKojoGendogakuMeisaisho.Clear(New Range(0, 0, shtKojoGendogakuMeisaisho.MaxColumns - 1, _
                                                  shtKojoGendogakuMeisaisho.MaxRows - 1), _
                                        DataTransferMode.DataOnly)

        ' Rows never drop below DefaultRowsCount. If DefaultRowsCount were 10, 13 detail rows
        ' would give MaxRows 13, and 4 detail rows would leave it at 10.
        If DefaultRowsCount < ShinkokushoInputData.HtsB06x03fx01MeisaiData.M_HtsB06x03fx01Meisai.Count Then
            shtKojoGendogakuMeisaisho.MaxRows = ShinkokushoInputData.HtsB06x03fx01MeisaiData.M_HtsB06x03fx01Meisai.Count
        Else
            shtKojoGendogakuMeisaisho.MaxRows = DefaultRowsCount
        End If

        ' Rows beyond the default block get formatting copied from the top rows, without data.
        ' With 13 rows and a default of 10, rows 10, 11 and 12 are formatted; when MaxRows equals
        ' DefaultRowsCount, the loop does not run.
        For i As Integer = DefaultRowsCount To shtKojoGendogakuMeisaisho.MaxRows - 1
            'コピー元セル範囲
            Dim sourceRange As New Range(0, 0, shtKojoGendogakuMeisaisho.MaxColumns - 1, 1)
            'コピー先セル位置
            Dim destinationPos As New Position(0, i)
            'コピーする
            shtKojoGendogakuMeisaisho.Copy(sourceRange, destinationPos, _
                                           DataTransferMode.FormattingOnly)
        Next

        '連番再設定
        SetMeisaiNumber()

        'セルの定義を初期化する
        shtKojoGendogakuMeisaisho.Controller.InitCell()

        ' Redraw is turned back on only after InitCell, so the reset cell definitions are visible
        ' on the first repaint.
        shtKojoGendogakuMeisaisho.Redraw = True

    End Sub


    ''' <summary>
    ''' 連番再設定
    ''' </summary>
    Private Sub SetMeisaiNumber()
        ' The caller's Redraw state is saved and restored, so when InitializeSheet has already
        ' turned it off, the sheet stays unpainted until that caller finishes.
        Dim SaveRedraw As Boolean
        SaveRedraw = shtKojoGendogakuMeisaisho.Redraw
        If SaveRedraw Then shtKojoGendogakuMeisaisho.Redraw = False

        For i As Integer = 0 To shtKojoGendogakuMeisaisho.MaxRows - 1
            ' Rows inside the default block show SheetStartKoban + i, so row 3 shows
            ' SheetStartKoban + 3; added rows beyond it are set to Nothing.
            If i < DefaultRowsCount Then
                shtKojoGendogakuMeisaisho(SheetColumnIndex.Koban, i).Value = SheetStartKoban + i
            Else
                shtKojoGendogakuMeisaisho(SheetColumnIndex.Koban, i).Value = Nothing
            End If
        Next

        If SaveRedraw Then shtKojoGendogakuMeisaisho.Redraw = True
    End Sub

    ''' <summary>
    ''' データ取得
    ''' </summary>
    Private Sub SetData()

        Try

            ' IsSettingData makes ResultNumericInputControl_OverWriteCheckedChanged ignore the
            ' IsOverWrite assignments below; the Finally block resets it even when loading throws.
            IsSettingData = True

            Dim HtsB06x03fx01DataRow As HtsB06x03fx01Data.M_HtsB06x03fx01Row
            ' Only the first row of M_HtsB06x03fx01 is read; the header values and both overwrite
            ' flags come from it.
            HtsB06x03fx01DataRow = Me.ShinkokushoInputData.HtsB06x03fx01Data.M_HtsB06x03fx01(0)

            '法人税額から控除されるべき金額
            HtsCommon.SetNValue(txtHojinzeiKojoGendogaku, HtsB06x03fx01DataRow.NHojinzeiKojoGendogaku)
            txtHojinzeiKojoGendogaku.IsOverWrite = HtsB06x03fx01DataRow.HojinzeiKojoGendogakuKbn

            '課税標準となる法人税額計算の基となった事業年度終了の日における従業者数
            HtsCommon.SetNValue(txtKimatsuJugyoshaSu, HtsB06x03fx01DataRow.NKimatsuJugyoshaSu)

            '課税標準となる法人税額計算の基となった事業年度終了の日における従業者数
            HtsCommon.SetNValue(txtTotalKimatsuJugyoshaSu, HtsB06x03fx01DataRow.NTotalKimatsuJugyoshaSu)
            txtTotalKimatsuJugyoshaSu.IsOverWrite = HtsB06x03fx01DataRow.TotalKimatsuJugyoshaSuKbn

            '法人税割額（計）（Ａ）
            HtsCommon.SetNValue(txtTotalDofukenZei, HtsB06x03fx01DataRow.NTotalDofukenZei)
            '法人税割額（計）
            HtsCommon.SetNValue(txtTotalShichosonZei, HtsB06x03fx01DataRow.NTotalShichosonZei)

            'Redraw
            shtKojoGendogakuMeisaisho.Redraw = False
            '編集を確定する
            shtKojoGendogakuMeisaisho.KeyAction(KeyAction.EndEdit)

            Dim HtsB06x03fx01MeisaiDataRow As HtsB06x03fx01MeisaiData.M_HtsB06x03fx01MeisaiRow
            ' i advances once per detail row, so detail row n fills sheet row n. The sheet must
            ' already have that many rows, which InitializeSheet ensures by sizing MaxRows to at
            ' least the detail count.
            Dim i As Integer = 0
            For Each HtsB06x03fx01MeisaiDataRow In Me.ShinkokushoInputData.HtsB06x03fx01MeisaiData.M_HtsB06x03fx01Meisai

                '事業者の名称
                HtsCommon.SetNValue(shtKojoGendogakuMeisaisho, New Position(SheetColumnIndex.JigyoshoName, i), HtsB06x03fx01MeisaiDataRow.NJigyoshoName)
                '事業所所在地
                HtsCommon.SetNValue(shtKojoGendogakuMeisaisho, New Position(SheetColumnIndex.Address, i), HtsB06x03fx01MeisaiDataRow.NAddress)
                '課税標準となる法人税額計算の基となった事業年度終了の日における従業者数
                HtsCommon.SetNValue(shtKojoGendogakuMeisaisho, New Position(SheetColumnIndex.KimatsuJugyoshaSu, i), HtsB06x03fx01MeisaiDataRow.NKimatsuJugyoshaSu)
                '税率（道府県）
                HtsCommon.SetNValue(shtKojoGendogakuMeisaisho, New Position(SheetColumnIndex.ZeiritsuDofukenZei, i), HtsB06x03fx01MeisaiDataRow.NZeiritsuDofukenZei)
                '税率（市町村）
                HtsCommon.SetNValue(shtKojoGendogakuMeisaisho, New Position(SheetColumnIndex.ZeiritsuShichosonZei, i), HtsB06x03fx01MeisaiDataRow.NZeiritsuShichosonZei)
                '控除限度額(都)(Ａ)
                HtsCommon.SetNValue(shtKojoGendogakuMeisaisho, New Position(SheetColumnIndex.KojoGendogakuDofukenZei, i), HtsB06x03fx01MeisaiDataRow.NKojoGendogakuDofukenZei)
                '控除限度額(市町村)
                HtsCommon.SetNValue(shtKojoGendogakuMeisaisho, New Position(SheetColumnIndex.KojoGendogakuShichosonZei, i), HtsB06x03fx01MeisaiDataRow.NKojoGendogakuShichosonZei)

                i += 1
            Next

        Finally
            ' There is no Catch here, so an error reaches the caller's handler only after the flag
            ' is cleared and drawing is turned back on.
            IsSettingData = False
            'Redraw
            shtKojoGendogakuMeisaisho.Redraw = True
        End Try
    End Sub

#End Region
End Class
