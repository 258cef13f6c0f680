' Drives one page of a tree-paged form. On page entry it recalculates the return data, sets a flag
' and fills the controls; on page exit it checks the page, maps controls back into the data and
' recomputes through CalcControlHtsB05. In between, edits in two numeric editors and five sheets
' trigger recalculation only while the control's Modified flag is set, and each handler then
' clears that flag so one edit causes one recalculation. Keyboard handlers build a custom
' Tab/Enter order: txtChihoHojinZei, then one of four Dofuken sheets chosen by two flags, then
' shtChukanNofuGakuShichoson, then btnAffirmation, with Shift reversing it. Most handlers catch
' exceptions and show them in a message box instead of letting them propagate.
Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.Input

Partial Public Class frmHtsChukanNofuGakuIkkatsuInput
    Inherits frmHtsTreePageBase

    '外形標準課税法人かどうか保持
    '相手先科目がHTSC32(その2)かどうか

    Private ReadOnly Property ShinkokushoInputData As Data2025.HtsShinkokushoInputData
        Get
            ' Exposes the base page's HtsData as the 2025 input-data type so the handlers can
            ' reach HtsC06Data, HtsC06Sono2Data and HtsC20MeisaiData; PageAfterSelect guards
            ' against it being Nothing before using it.
            Return Me.HtsData
        End Get
    End Property

    ''' <summary>
    ''' ページ選択前処理
    ''' </summary>
    ''' <returns>選択をキャンセルする</returns>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ' A True result from PageCheck cancels leaving the page, and PageSave is then skipped
            ' so values that failed the check are not mapped into the data.
            If Me.PageCheck() Then
                Return True
            End If

            ''画面保存
            Me.PageSave()
        Catch ex As Exception
            ' An exception is only reported; control falls through to Return False, so the page
            ' change still goes ahead even if the save did not finish.
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
        ' False lets the selection proceed, both after a successful save and after a reported
        ' exception.
        Return False
    End Function

    ''' <summary>
    ''' ページ選択後処理
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        Try
            ' The steps run in a fixed order: the whole return is recalculated first, then the
            ' flag is set, and SetData runs last so the controls show freshly computed values;
            ' with no data loaded none of them run and the controls keep their current contents.
            If Not Me.ShinkokushoInputData Is Nothing Then

                ''申告書情報を計算する
                CalcHtsAllNoLimitCheck(UserContext, Me.ShinkokushoInputData)

                ''外形標準課税法人かどうかを設定
                SetIsGaikeiStandardKazeiHojin()

                ''計算済みのデータを画面にセットする
                SetData()

            End If
        Catch ex As Exception
            ' Because all three steps share one Try, a failure in the calculation also skips
            ' SetData, leaving the previous screen values in place.
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 画面にセットされているデータを申告書情報にMapする
    ''' </summary>
    ''' <returns>False:成功</returns>
    Protected Overrides Function PageSave() As Boolean
        ''画面にセットされているデータを申告書情報にMapする
        GetData()

        ''控除超過額と申告書に記載する法人税額(5の金額)はコントロールで制御する
        CalcControlHtsB05()

        ' Nothing converts to False for a Boolean return, which the summary defines as success, so
        ' this method always reports success and failures surface only as exceptions; GetData runs
        ' before CalcControlHtsB05 so the recomputation works on the values just taken from the
        ' screen.
        Return Nothing
    End Function

    ''' <summary>
    ''' 処理キーのオーバーライド
    ''' </summary>
    ''' <returns></returns>
    Protected Overrides Function ProcessDialogKey(keyData As System.Windows.Forms.Keys) As Boolean

        ' Only the confirm button gets special handling; for every other control dialog keys go
        ' straight to the base class.
        If Me.ActiveControl Is Me.btnAffirmation Then

            ' Shift+Tab and Shift+Enter are reverse moves off the button; the Load handler turns
            ' off the button's own Shift+Enter movement so this branch alone decides where focus
            ' lands.
            If keyData = (System.Windows.Forms.Keys.Shift Or
                          System.Windows.Forms.Keys.Tab) OrElse
                keyData = (System.Windows.Forms.Keys.Shift Or
                           System.Windows.Forms.Keys.Enter) Then
                ' Focus goes to the bottom-right cell of shtChukanNofuGakuShichoson, the sheet
                ' that precedes the button in this page's order; e.g. a sheet of 10 rows and 4
                ' columns gets row 9, column 3.
                SetActivePosition(Me.shtChukanNofuGakuShichoson, Me.shtChukanNofuGakuShichoson.MaxRows - 1, Me.shtChukanNofuGakuShichoson.MaxColumns - 1)
            Else
                Return MyBase.ProcessDialogKey(keyData)
            End If
        Else
            Return MyBase.ProcessDialogKey(keyData)
        End If

        ' True marks the key as consumed so the base class does not move focus a second time.
        Return True
    End Function


    ''' <summary>
    ''' Runs once when the form loads.
    ''' </summary>
    Private Sub frmHtsChukanNofuGakuIkkatsuDofukenInput_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Disabling MoveShiftEnter hands reverse navigation from btnAffirmation over to
        ' ProcessDialogKey.
        Try
            ''Shift+Enterの移動を止める
            Me.btnAffirmation.MoveShiftEnter = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' 検証完了イベントハンドラー 
    ''' </summary>
    Private Sub txtHojinZei_Validated(sender As Object, e As EventArgs) Handles txtHojinZei.Validated, txtChihoHojinZei.Validated
        ' Both controls in the Handles clause are JalnorexNumericEditor, which this DirectCast
        ' relies on; the cast sits outside the Try.
        Dim textBox As JalnorexNumericEditor = DirectCast(sender, JalnorexNumericEditor)

        ' The recalculation runs only after a real change; resetting Modified afterwards stops a
        ' later validation with no new edit from repeating CalcControlHtsB05, and txtHojinZei and
        ' txtChihoHojinZei share this same path.
        Try
            '変更有の場合
            If textBox.Modified Then

                ''控除超過額と申告書に記載する法人税額(5の金額)はコントロールで制御する
                CalcControlHtsB05()

                ''変更フラグ初期化
                textBox.Modified = False
            End If
        Catch ex As Exception
            ' A fixed message names input validation as the stage that failed, with the exception
            ' passed along for detail.
            UIUtil.ShowErrorMessage(GetErrorMessage("入力項目の検証時にエラーが発生しました。", ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' キー押下終了時の処理
    ''' </summary>
    Private Sub txtChihoHojinZei_KeyExit(sender As Object, e As KeyExitEventArgs) Handles txtChihoHojinZei.KeyExit
        ' Only Enter and Right Arrow leaving txtChihoHojinZei move focus into a sheet; other exit
        ' keys keep the editor's default behaviour.
        If e.Key = ExitKeys.Enter OrElse e.Key = ExitKeys.Right Then
            ' Two flags choose among four sheets: isSelectetHtsC06Sono2 picks the Sono2 pair and
            ' isGaikeiStandardKazeiHojin the KazeiHojin variant, so both True gives
            ' shtChukanNofuGakuDofukenKazeiHojinSono2 and both False gives
            ' shtChukanNofuGakuDofuken.
            If isSelectetHtsC06Sono2 Then
                If isGaikeiStandardKazeiHojin Then
                    ' Redraw is switched off while the active position changes so the sheet
                    ' repaints once after the move rather than during it.
                    Me.shtChukanNofuGakuDofukenKazeiHojinSono2.Redraw = False
                    ' Every branch uses the same fixed Position(1, 0), so moving the first input
                    ' cell of one sheet means changing its branch here too.
                    Me.shtChukanNofuGakuDofukenKazeiHojinSono2.ActivePosition = New Position(1, 0)
                    Me.shtChukanNofuGakuDofukenKazeiHojinSono2.Redraw = True
                Else
                    Me.shtChukanNofuGakuDofukenSono2.Redraw = False
                    Me.shtChukanNofuGakuDofukenSono2.ActivePosition = New Position(1, 0)
                    Me.shtChukanNofuGakuDofukenSono2.Redraw = True
                End If
            Else
                If isGaikeiStandardKazeiHojin Then
                    Me.shtChukanNofuGakuDofukenKazeiHojin.Redraw = False
                    Me.shtChukanNofuGakuDofukenKazeiHojin.ActivePosition = New Position(1, 0)
                    Me.shtChukanNofuGakuDofukenKazeiHojin.Redraw = True
                Else
                    Me.shtChukanNofuGakuDofuken.Redraw = False
                    Me.shtChukanNofuGakuDofuken.ActivePosition = New Position(1, 0)
                    Me.shtChukanNofuGakuDofuken.Redraw = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' シートフォーカス受取イベントハンドラー
    ''' </summary>
    Private Sub GaikeiStandardKazeiHojinSheet_Enter(sender As Object, e As EventArgs) _
        Handles shtChukanNofuGakuShichoson.Enter, shtChukanNofuGakuDofuken.Enter, shtChukanNofuGakuDofukenKazeiHojin.Enter,
                shtChukanNofuGakuDofukenSono2.Enter, shtChukanNofuGakuDofukenKazeiHojinSono2.Enter
        ' Entering any of the five sheets calls EnabledFunction, and the Leave handler below calls
        ' DisabledFunction for the same five, so the two calls bracket each stay of focus inside a
        ' sheet.
        Try
            Me.EnabledFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' シートフォーカス喪失イベントハンドラー
    ''' </summary>
    Private Sub GaikeiStandardKazeiHojinSheet_Leave(sender As Object, e As EventArgs) Handles shtChukanNofuGakuShichoson.Leave, shtChukanNofuGakuDofuken.Leave, shtChukanNofuGakuDofukenKazeiHojin.Leave, shtChukanNofuGakuDofukenSono2.Leave, shtChukanNofuGakuDofukenKazeiHojinSono2.Leave
        Try
            ' Pairs with the Enter handler above; moving directly from one sheet to another runs
            ' this and then EnabledFunction for the new sheet.
            Me.DisabledFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' シートのフォーカスの移動が完了した時の処理
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub shtChukanNofuGakuDofukenKazeiHojin_LeaveCell(sender As Object, e As LeaveCellEventArgs) Handles shtChukanNofuGakuDofukenKazeiHojin.LeaveCell
        ' LeaveCell catches edits as the user moves between cells, and the Validating handler
        ' repeats the check when focus leaves the sheet; only rows backed by an entry in
        ' HtsC06Data.M_HtsC06 recalculate, e.g. with 3 entries rows 0 to 2 do and row 3 does not,
        ' yet Modified is cleared either way.
        Try

            '変更有の場合
            If Me.shtChukanNofuGakuDofukenKazeiHojin.Modified Then
                '選択行が有効な行の場合
                If Me.shtChukanNofuGakuDofukenKazeiHojin.ActivePosition.Row < Me.ShinkokushoInputData.HtsC06Data.M_HtsC06.Count Then
                    ''税目金額(計算)合計計算
                    CalcZeimokuKingakuTotal()
                End If

                ' 変更フラグ初期化
                Me.shtChukanNofuGakuDofukenKazeiHojin.Modified = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' キーボードでフォーカス移動を行う場合の処理
    ''' </summary>
    Private Sub shtChukanNofuGakuDofukenKazeiHojin_KeyDown(sender As Object, e As KeyEventArgs) Handles shtChukanNofuGakuDofukenKazeiHojin.KeyDown
        ' Only Tab and Enter are taken over here; arrows and other keys keep the sheet's defaults,
        ' unlike the other three Dofuken sheets, which also take over Left and Right.
        Try
            ' The position is read before any KeyAction so each decision uses the cell in which
            ' the key was pressed.
            Dim pos As Position = Me.shtChukanNofuGakuDofukenKazeiHojin.ActivePosition
            Select Case e.KeyCode
                Case Keys.Tab, Keys.Enter

                    '後ろタブの場合
                    If e.Shift = False Then

                        ' Column 7 of the last row is the final stop; a forward move from there
                        ' jumps to row 0, column 1 of shtChukanNofuGakuShichoson, and any other
                        ' cell advances with TabRight.
                        If pos.Row = Me.shtChukanNofuGakuDofukenKazeiHojin.MaxRows - 1 AndAlso pos.Column = 7 Then
                            ' 右下の場合
                            SetActivePosition(shtChukanNofuGakuShichoson, 0, 1)
                        Else
                            ' 後ろに移動
                            Me.shtChukanNofuGakuDofukenKazeiHojin.KeyAction(KeyAction.TabRight)
                        End If

                    Else
                        ' Row 0, column 1 is the first stop; a reverse move from there goes to the
                        ' previous control in tab order, wrapping, instead of to a fixed control
                        ' as the other Dofuken sheets do.
                        If pos.Row = 0 AndAlso pos.Column = 1 Then
                            Me.SelectNextControl(Me.shtChukanNofuGakuDofukenKazeiHojin, False, True, True, True)
                        Else
                            ' 前に移動
                            Me.shtChukanNofuGakuDofukenKazeiHojin.KeyAction(KeyAction.TabLeft)
                        End If
                    End If
                    ' 既定の動作を抑止
                    e.Handled = True
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' シートの検証イベント
    ''' </summary>
    Private Sub shtChukanNofuGakuDofukenKazeiHojin_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles shtChukanNofuGakuDofukenKazeiHojin.Validating
        ' Covers focus leaving the sheet as a whole, with the same row test against
        ' HtsC06Data.M_HtsC06 as LeaveCell; because that handler may already have cleared
        ' Modified, one edit is totalled once, and e.Cancel is never set, so validation never
        ' holds focus in the sheet.
        Try

            '変更有の場合
            If Me.shtChukanNofuGakuDofukenKazeiHojin.Modified Then
                '選択行が有効な行の場合
                If Me.shtChukanNofuGakuDofukenKazeiHojin.ActivePosition.Row < Me.ShinkokushoInputData.HtsC06Data.M_HtsC06.Count Then
                    ''税目金額(計算)合計計算
                    CalcZeimokuKingakuTotal()
                End If

                ' 変更フラグ初期化
                Me.shtChukanNofuGakuDofukenKazeiHojin.Modified = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' シートのフォーカスの移動が完了した時の処理
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub shtChukanNofuGakuDofuken_LeaveCell(sender As Object, e As LeaveCellEventArgs) Handles shtChukanNofuGakuDofuken.LeaveCell
        ' Same rule as the KazeiHojin sheet: a modified cell in a row backed by
        ' HtsC06Data.M_HtsC06 recalculates the total, rows past the end of that list do not, and
        ' Modified is always cleared.
        Try

            '変更有の場合
            If Me.shtChukanNofuGakuDofuken.Modified Then
                '選択行が有効な行の場合
                If Me.shtChukanNofuGakuDofuken.ActivePosition.Row < Me.ShinkokushoInputData.HtsC06Data.M_HtsC06.Count Then
                    ''税目金額(計算)合計計算
                    CalcZeimokuKingakuTotal()
                End If

                ' 変更フラグ初期化
                Me.shtChukanNofuGakuDofuken.Modified = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' キーボードでフォーカス移動を行う場合の処理
    ''' </summary>
    Private Sub shtChukanNofuGakuDofuken_KeyDown(sender As Object, e As KeyEventArgs) Handles shtChukanNofuGakuDofuken.KeyDown
        Try
            With Me.shtChukanNofuGakuDofuken
                ' The position is captured before any KeyAction moves the cell, so the column and
                ' row tests below refer to the cell the key was pressed in.
                Dim pos As Position = .ActivePosition
                Select Case e.KeyCode

                    ' Left and Right go through KeyAction instead of the sheet's default key
                    ' processing; Handled is set first so the default does not also run.
                    Case Keys.Left
                        ' 既定の動作を抑止
                        e.Handled = True
                        .KeyAction(KeyAction.Left)

                    Case Keys.Right
                        ' 既定の動作を抑止
                        e.Handled = True
                        .KeyAction(KeyAction.Right)

                    ' Enter and Tab walk the input columns 1 to 5 with row wrap: Tab at row 2,
                    ' column 5 lands on row 3, column 1, and Shift+Tab at row 2, column 1 lands on
                    ' row 1, column 5.
                    Case Keys.Enter, Keys.Tab
                        ' 既定の動作を抑止
                        e.Handled = True

                        Select Case pos.Column

                            Case 1
                                '後ろタブでの1列目のとき
                                If e.Shift = False Then
                                    ' 後ろに移動
                                    .KeyAction(KeyAction.Right)

                                Else
                                    ' Reversing out of the first row's first input column returns
                                    ' focus to txtChihoHojinZei, whose KeyExit handler is the way
                                    ' into this sheet.
                                    If pos.Row = 0 Then
                                        txtChihoHojinZei.Focus()
                                    Else
                                        SetActivePosition(shtChukanNofuGakuDofuken, pos.Row - 1, 5)
                                    End If


                                End If

                            Case 5
                                '後ろタブでの2列目のとき
                                If e.Shift = False Then
                                    ' Forward from column 5 of the last row leaves for
                                    ' shtChukanNofuGakuShichoson at row 0, column 1, the same exit
                                    ' the other Dofuken sheets use.
                                    If pos.Row = .MaxRows - 1 Then
                                        ' 右下の場合
                                        SetActivePosition(shtChukanNofuGakuShichoson, 0, 1)
                                    Else
                                        SetActivePosition(shtChukanNofuGakuDofuken, pos.Row + 1, 1)
                                    End If
                                Else
                                    ' 前に移動
                                    .KeyAction(KeyAction.Left)
                                End If

                            ' Any column other than 1 and 5 just steps one cell right, or left
                            ' with Shift.
                            Case Else
                                '後ろタブでのその他列のとき
                                If e.Shift = False Then
                                    ' 後ろに移動
                                    .KeyAction(KeyAction.Right)
                                Else
                                    ' 前に移動
                                    .KeyAction(KeyAction.Left)
                                End If

                        End Select

                End Select
            End With
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' シートの検証イベント
    ''' </summary>
    Private Sub shtChukanNofuGakuDofuken_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles shtChukanNofuGakuDofuken.Validating
        ' Repeats the LeaveCell test when focus leaves the sheet, against HtsC06Data.M_HtsC06;
        ' e.Cancel is left untouched, so leaving is never blocked.
        Try

            '変更有の場合
            If Me.shtChukanNofuGakuDofuken.Modified Then
                '選択行が有効な行の場合
                If Me.shtChukanNofuGakuDofuken.ActivePosition.Row < Me.ShinkokushoInputData.HtsC06Data.M_HtsC06.Count Then
                    ''税目金額(計算)合計計算
                    CalcZeimokuKingakuTotal()
                End If

                ' 変更フラグ初期化
                Me.shtChukanNofuGakuDofuken.Modified = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' シートのフォーカスの移動が完了した時の処理
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub shtChukanNofuGakuDofukenKazeiHojinSono2_LeaveCell(sender As Object, e As LeaveCellEventArgs) Handles shtChukanNofuGakuDofukenKazeiHojinSono2.LeaveCell
        ' Rows here are checked against HtsC06Sono2Data.M_HtsC06Sono2 rather than HtsC06Data,
        ' since this sheet shows the Sono2 list; e.g. with 2 entries only rows 0 and 1
        ' recalculate.
        Try

            '変更有の場合
            If Me.shtChukanNofuGakuDofukenKazeiHojinSono2.Modified Then
                '選択行が有効な行の場合
                If Me.shtChukanNofuGakuDofukenKazeiHojinSono2.ActivePosition.Row < Me.ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2.Count Then
                    ''税目金額(計算)合計計算
                    CalcZeimokuKingakuTotal()
                End If

                ' 変更フラグ初期化
                Me.shtChukanNofuGakuDofukenKazeiHojinSono2.Modified = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' シートのフォーカスの移動が完了した時の処理
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub shtChukanNofuGakuDofukenSono2_LeaveCell(sender As Object, e As LeaveCellEventArgs) Handles shtChukanNofuGakuDofukenSono2.LeaveCell
        ' Same Sono2 row test as the KazeiHojinSono2 sheet, against HtsC06Sono2Data.M_HtsC06Sono2,
        ' with Modified cleared whether or not the total ran.
        Try

            '変更有の場合
            If Me.shtChukanNofuGakuDofukenSono2.Modified Then
                '選択行が有効な行の場合
                If Me.shtChukanNofuGakuDofukenSono2.ActivePosition.Row < Me.ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2.Count Then
                    ''税目金額(計算)合計計算
                    CalcZeimokuKingakuTotal()
                End If

                ' 変更フラグ初期化
                Me.shtChukanNofuGakuDofukenSono2.Modified = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' キーボードでフォーカス移動を行う場合の処理
    ''' </summary>
    Private Sub shtChukanNofuGakuDofukenKazeiHojinSono2_KeyDown(sender As Object, e As KeyEventArgs) Handles shtChukanNofuGakuDofukenKazeiHojinSono2.KeyDown
        Try
            With Me.shtChukanNofuGakuDofukenKazeiHojinSono2
                ' Captured before any KeyAction so the tests below see the cell the key was
                ' pressed in.
                Dim pos As Position = .ActivePosition
                Select Case e.KeyCode

                    Case Keys.Left
                        ' 既定の動作を抑止
                        e.Handled = True
                        .KeyAction(KeyAction.Left)

                    Case Keys.Right
                        ' 既定の動作を抑止
                        e.Handled = True
                        .KeyAction(KeyAction.Right)

                    ' The same row-wrapping walk as shtChukanNofuGakuDofuken but over columns 1 to
                    ' 10: Tab at row 0, column 10 lands on row 1, column 1, and Shift+Tab at row
                    ' 1, column 1 lands on row 0, column 10.
                    Case Keys.Enter, Keys.Tab
                        ' 既定の動作を抑止
                        e.Handled = True

                        Select Case pos.Column

                            Case 1
                                '後ろタブでの1列目のとき
                                If e.Shift = False Then
                                    ' 後ろに移動
                                    .KeyAction(KeyAction.Right)
                                Else
                                    ' Reversing from row 0, column 1 leaves the sheet for
                                    ' txtChihoHojinZei.
                                    If pos.Row = 0 Then
                                        txtChihoHojinZei.Focus()
                                    Else
                                        SetActivePosition(shtChukanNofuGakuDofukenKazeiHojinSono2, pos.Row - 1, 10)
                                    End If


                                End If

                            Case 10
                                '後ろタブでの2列目のとき
                                If e.Shift = False Then
                                    ' Forward from column 10 of the last row exits to
                                    ' shtChukanNofuGakuShichoson at row 0, column 1.
                                    If pos.Row = .MaxRows - 1 Then
                                        ' 右下の場合
                                        SetActivePosition(shtChukanNofuGakuShichoson, 0, 1)
                                    Else
                                        SetActivePosition(shtChukanNofuGakuDofukenKazeiHojinSono2, pos.Row + 1, 1)
                                    End If
                                Else
                                    ' 前に移動
                                    .KeyAction(KeyAction.Left)
                                End If

                            Case Else
                                '後ろタブでのその他列のとき
                                If e.Shift = False Then
                                    ' 後ろに移動
                                    .KeyAction(KeyAction.Right)
                                Else
                                    ' 前に移動
                                    .KeyAction(KeyAction.Left)
                                End If

                        End Select

                End Select
            End With
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' キーボードでフォーカス移動を行う場合の処理
    ''' </summary>
    Private Sub shtChukanNofuGakuDofukenSono2_KeyDown(sender As Object, e As KeyEventArgs) Handles shtChukanNofuGakuDofukenSono2.KeyDown
        Try
            With Me.shtChukanNofuGakuDofukenSono2
                ' Captured before any KeyAction so the tests below see the cell the key was
                ' pressed in.
                Dim pos As Position = .ActivePosition
                Select Case e.KeyCode

                    Case Keys.Left
                        ' 既定の動作を抑止
                        e.Handled = True
                        .KeyAction(KeyAction.Left)

                    Case Keys.Right
                        ' 既定の動作を抑止
                        e.Handled = True
                        .KeyAction(KeyAction.Right)

                    ' The same row-wrapping walk over columns 1 to 6: Tab at row 1, column 6 lands
                    ' on row 2, column 1, and Shift+Tab at row 2, column 1 lands on row 1, column
                    ' 6.
                    Case Keys.Enter, Keys.Tab
                        ' 既定の動作を抑止
                        e.Handled = True

                        Select Case pos.Column

                            Case 1
                                '後ろタブでの1列目のとき
                                If e.Shift = False Then
                                    ' 後ろに移動
                                    .KeyAction(KeyAction.Right)

                                Else
                                    ' Reversing from row 0, column 1 leaves the sheet for
                                    ' txtChihoHojinZei.
                                    If pos.Row = 0 Then
                                        txtChihoHojinZei.Focus()
                                    Else
                                        SetActivePosition(shtChukanNofuGakuDofukenSono2, pos.Row - 1, 6)
                                    End If


                                End If

                            Case 6
                                '後ろタブでの2列目のとき
                                If e.Shift = False Then
                                    ' Forward from column 6 of the last row exits to
                                    ' shtChukanNofuGakuShichoson at row 0, column 1.
                                    If pos.Row = .MaxRows - 1 Then
                                        ' 右下の場合
                                        SetActivePosition(shtChukanNofuGakuShichoson, 0, 1)
                                    Else
                                        SetActivePosition(shtChukanNofuGakuDofukenSono2, pos.Row + 1, 1)
                                    End If
                                Else
                                    ' 前に移動
                                    .KeyAction(KeyAction.Left)
                                End If

                            Case Else
                                '後ろタブでのその他列のとき
                                If e.Shift = False Then
                                    ' 後ろに移動
                                    .KeyAction(KeyAction.Right)
                                Else
                                    ' 前に移動
                                    .KeyAction(KeyAction.Left)
                                End If

                        End Select

                End Select
            End With
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' シートの検証イベント
    ''' </summary>
    Private Sub shtChukanNofuGakuDofukenKazeiHojinSono2_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles shtChukanNofuGakuDofukenKazeiHojinSono2.Validating
        ' Repeats the Sono2 row test when focus leaves the sheet; e.Cancel is never set, so this
        ' only recalculates and never keeps focus in the sheet.
        Try

            '変更有の場合
            If Me.shtChukanNofuGakuDofukenKazeiHojinSono2.Modified Then
                '選択行が有効な行の場合
                If Me.shtChukanNofuGakuDofukenKazeiHojinSono2.ActivePosition.Row < Me.ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2.Count Then
                    ''税目金額(計算)合計計算
                    CalcZeimokuKingakuTotal()
                End If

                ' 変更フラグ初期化
                Me.shtChukanNofuGakuDofukenKazeiHojinSono2.Modified = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' シートの検証イベント
    ''' </summary>
    Private Sub shtChukanNofuGakuDofukenSono2_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles shtChukanNofuGakuDofukenSono2.Validating
        ' Focus-leaving counterpart of the Sono2 LeaveCell handler, with the same row test and
        ' flag reset.
        Try

            '変更有の場合
            If Me.shtChukanNofuGakuDofukenSono2.Modified Then
                '選択行が有効な行の場合
                If Me.shtChukanNofuGakuDofukenSono2.ActivePosition.Row < Me.ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2.Count Then
                    ''税目金額(計算)合計計算
                    CalcZeimokuKingakuTotal()
                End If

                ' 変更フラグ初期化
                Me.shtChukanNofuGakuDofukenSono2.Modified = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' シートのフォーカスの移動が完了した時の処理
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub shtChukanNofuGakuShichoson_LeaveCell(sender As Object, e As LeaveCellEventArgs) Handles shtChukanNofuGakuShichoson.LeaveCell
        ' Rows are checked against HtsC20MeisaiData.M_HtsC20Meisai, the list behind this sheet;
        ' e.g. with 4 entries rows 0 to 3 recalculate and later rows only have Modified cleared.
        Try

            '変更有の場合
            If Me.shtChukanNofuGakuShichoson.Modified Then
                '選択行が有効な行の場合
                If Me.shtChukanNofuGakuShichoson.ActivePosition.Row < Me.ShinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai.Count Then
                    ''税目金額(計算)合計計算
                    CalcZeimokuKingakuTotal()
                End If

                ' 変更フラグ初期化
                Me.shtChukanNofuGakuShichoson.Modified = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

End Class
