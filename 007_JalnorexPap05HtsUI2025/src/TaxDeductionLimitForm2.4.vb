' Runs one page of a tree-navigated input form built around the shtTokuteiKikin sheet. The sheet
' holds detail blocks side by side, with start columns Meisai1 to Meisai5. In each block, row 2
' holds a period date: the era combo, year, month and day sit at column offsets 0, 2, 4 and 6.
' Leaving the page runs PageBeforeSelect, which validates, copies the screen into the shared input
' data and recalculates. Arriving runs PageAfterSelect, which recalculates the whole return and
' repaints through SetData. In between, edits to the numeric boxes or sheet rows trigger
' CalcBeppyoHtsB10x08 or GetData, and each of those paths clears the Modified flag it tested.
' KeyDown replaces the sheet's own Tab, Enter and arrow movement, so the cursor walks each block
' in a fixed order and chains from block to block.
Imports Jalnorex.Pap05.Hts.UI2025
Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.ElTabelle.Editors
Imports GrapeCity.Win.Input

Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Public Class frmHtsB10x08
    Inherits frmHtsTreePageBase

#Region " 定数 "

#End Region

#Region " 変数 "

#End Region

#Region "フィールド"


#Region "プロパティ"

#End Region

#End Region

#Region " 初期処理 "

#End Region

#Region "パラメータ設定"

#End Region

#Region " ページコントロール "

    ''' <summary>
    ''' Typed view of the page's HtsData. DirectCast yields Nothing when HtsData is Nothing and
    ''' throws if it holds another type, which is why PageAfterSelect checks for Nothing before
    ''' using it.
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData As Jalnorex.Pap05.Hts.Data2025.HtsShinkokushoInputData
        Get
            Return DirectCast(Me.HtsData, Jalnorex.Pap05.Hts.Data2025.HtsShinkokushoInputData)
        End Get
    End Property

    ''' <summary>
    ''' 他方選択時の前処理
    ''' </summary>
    ''' <returns>True: 中断, False: 続行</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try

            ' PageCheck returns True when validation fails. Returning True here keeps this page
            ' selected and skips the save, so rejected input is never copied into the data or
            ' recalculated.
            Dim flg = PageCheck()
            If flg Then
                Return True
            End If
            ' Screen values are copied into the data and recalculated before leaving. When every
            ' step succeeds, the function ends without a Return and so yields False, which lets
            ' the page switch go ahead.
            PageSave()

            '期間が不正なシートをワーニング表示
            DateClearErrorBySheet(True, Me.shtTokuteiKikin.ActivePosition)

            ' F9 stays disabled while another page is current; PageAfterSelect turns it back on
            ' when this page is shown again.
            Call SetF9KeyDisable()

        Catch ex As Exception

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
            ' Any exception while leaving shows the message and cancels the page switch.
            Return True

        End Try

    End Function

    ''' <summary>
    ''' 他方選択時の後処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()

        Try

            If ShinkokushoInputData IsNot Nothing Then

                ' The whole-return recalculation runs before SetData, so the controls show totals
                ' that already reflect input made on other pages.
                Call HtsCommon.CalcHtsAllNoLimitCheck(Me.UserContext, ShinkokushoInputData)

                Call SetData()
            End If

            ' Focus always starts in this box when the page is entered, whatever control had it
            ' before.
            Me.ActiveControl = Me.txtShahoShinryoGaku

            Call SetF9KeyEnable()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    ''' <summary>
    ''' 入力チェック
    ''' </summary>
    ''' <returns>True: エラー有り, False: エラー無し</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageCheck() As Boolean
        Try

            '入力チェック
            If Not Me.Validate() Then
                ' ContainerControl.Validate fires validation on the active control, which is where
                ' the Validating and Validated handlers below recalculate pending edits. It
                ' returns False when that validation was cancelled.
                Return True
            End If

            Return False
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
            ' An exception counts as a failed check, so PageBeforeSelect stops the switch.
            Return True
        End Try
    End Function

    ''' <summary>
    ''' データ更新
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean
        '画面情報の取得
        Call GetData()
        'B10x08シートの計算処理
        Call Me.CalcControlHtsB10x08()
    End Function

#End Region

#Region " ボタン制御処理(確定F11) "

#End Region

#Region " ボタン制御処理(行削除) "

#End Region

#Region " ボタン制御処理(行追加) "

#End Region

#Region " キー制御処理(Escapeキー) "

#End Region

#Region " キー制御処理(F11キー) "

#End Region

#Region " キー制御処理(F12キー) "

#End Region

#Region " キー制御処理(F10キー) "

#End Region

#Region " キー制御処理(F9キー) "

#End Region

#Region " 出力処理 "

#End Region

#Region " コントロールイベント処理 "

    ''' <summary>
    ''' コントロールイベント処理-すべてのコントロールをグルーピングし、ダイアログキーを処理します。
    ''' </summary>
    ''' <param name="keyData"> 処理する <see cref="T:System.Windows.Forms.Keys" /> 値の 1 つ。 </param>
    ''' <returns>キーを処理した場合は true。それ以外の場合は false。</returns>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        ' Only Shift+Tab and Shift+Enter on the confirm button are intercepted. Every other key,
        ' and every other control, goes through the base handling.
        If ActiveControl Is Me.btnAffirmation Then
            If keyData = (Keys.Shift Or Keys.Tab) OrElse keyData = (Keys.Shift Or Keys.Enter) Then
                ' Backward movement from the button lands on row 5 of the block starting at
                ' Meisai5. That is the cell from which forward Tab or Enter leaves the sheet. This
                ' branch returns the default False without calling the base handler.
                Me.shtTokuteiKikin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(MeisaiColumnStartIndex.Meisai5, 5)
                Me.shtTokuteiKikin.Focus()
            Else
                Return MyBase.ProcessDialogKey(keyData)
            End If
        Else
            Return MyBase.ProcessDialogKey(keyData)
        End If
    End Function

#End Region

#Region "フォームイベント処理"

    ''' <summary>
    ''' Form-Load.画面表示イベント
    ''' </summary>
    ''' <param name="sender">呼び出し元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub frmHtsB10x08_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            '初期列方向 -> Enterキー移動
            Me.shtTokuteiKikin.Controller.IsFocusMoveOnEnter = False

            'タブキーの移動不可にする。
            Me.shtTokuteiKikin.Controller.IsCellMoveOnTab = True
            Me.shtTokuteiKikin.Controller.IsMoveOnTab = False

            Call Me.shtTokuteiKikin.Controller.InitCell()

            ' Repainting is suspended while every block's cells are restyled, then turned back on
            ' after the loop.
            Me.shtTokuteiKikin.Redraw = False

            '年号コンボ作成
            Dim cbEditor As SuperiorComboEditor = HtsCommon.SheetEraComboBoxEditor(Me.shtTokuteiKikin.Columns(0).Width + Me.shtTokuteiKikin.Columns(1).Width)
            ' i steps through the start column of each block, MeisaiColumnCount apart. The era
            ' combo goes on row 2 at the block start. The cell one column to the right on row 3
            ' gets a gothic font that keeps the size, style and unit of its current font. One
            ' editor instance, sized to the width of the first two columns, is shared by every
            ' block.
            For i As Integer = 0 To Me.shtTokuteiKikin.MaxColumns - 1 Step MeisaiColumnCount
                Me.shtTokuteiKikin(i, 2).Editor = cbEditor
                Dim mincho As Font = Me.shtTokuteiKikin(i + 1, 3).Font
                Me.shtTokuteiKikin(i + 1, 3).Font = New Font("ＭＳ ゴシック", mincho.Size, mincho.Style, mincho.Unit, mincho.GdiCharSet)
            Next

            Me.shtTokuteiKikin.Redraw = True

            ' Shift+Enter on this button is then handled by ProcessDialogKey above, which moves
            ' focus back into the last block of the sheet.
            Me.btnAffirmation.MoveShiftEnter = False

#If debug Then

#Else
            ' In builds without the debug symbol, these labels are shown disabled; debug builds
            ' leave them as designed.
            UIUtil.SetEnable(Me.lblTokuteigyosekiTitle, False)
            UIUtil.SetEnable(Me.lblTokuteiGyosekiRendoYakuinSimei1, False)
            UIUtil.SetEnable(Me.lblTokuteiGyosekiRendoYakuinSimei2, False)
            UIUtil.SetEnable(Me.lblTokuteiGyosekiRendoYakuinSimei3, False)
            UIUtil.SetEnable(Me.lblKei, False)
            UIUtil.SetEnable(Me.lblTokuteiGyosekiRendoKetteibi1, False)
            UIUtil.SetEnable(Me.lblTokuteiGyosekiRendoKetteibi2, False)
            UIUtil.SetEnable(Me.lblTokuteiGyosekiRendoKetteibi3, False)
            UIUtil.SetEnable(Me.lblTokuteiGyosekiRendoKetteibi4, False)
            UIUtil.SetEnable(Me.lblTokuteiGyosekiRendoKyuyogaku1, False)
            UIUtil.SetEnable(Me.lblTokuteiGyosekiRendoKyuyogaku2, False)
            UIUtil.SetEnable(Me.lblTokuteiGyosekiRendoKyuyogakuEn3, False)
            UIUtil.SetEnable(Me.lblTokuteiGyosekiRendoKyuyogakuEn4, False)
            UIUtil.SetEnable(Me.lblTokuteiGyosekiRendoKyuyogakuEn5, False)
            UIUtil.SetEnable(Me.lblTokuteiGyosekiRendoKyuyogakuEn6, False)
            UIUtil.SetEnable(Me.lblTokuteiGyosekiRendoKyuyogakuEn7, False)
            UIUtil.SetEnable(Me.lblSonkinsannyugaku1, False)
            UIUtil.SetEnable(Me.lblSonkinsannyugaku2, False)
            UIUtil.SetEnable(Me.lblSonkinsannyugaku3, False)
#End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' 農業所得_売上価額
    ''' </summary>
    ''' <param name="sender">呼び出し元</param>
    ''' <param name="e">キーイベント引数</param>
    ''' <remarks></remarks>
    Private Sub txtNogyoKojoShuekiGaku_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtNogyoKojoShuekiGaku.KeyExit

        Try

            ' Backspace or Right on exit from this box jumps to the sheet's first cell, column 0
            ' of row 0.
            If e.Key = ExitKeys.Back OrElse e.Key = ExitKeys.Right Then
                Me.shtTokuteiKikin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    ''' <summary>
    ''' NumericValidated
    ''' </summary>
    ''' <param name="sender">呼び出し元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub CalcNumericEditor_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
         Handles _
           txtNogyoJotoGenkaGaku.Validated, txtNogyoJotoKeihiGaku.Validated, txtNogyoKojoShuekiGaku.Validated _
         , txtShahoSonkinShahoKeihiGaku.Validated, txtShahoSonkinKeihiGaku.Validated _
         , txtShahoShinryoShahoGaku.Validated, txtShahoShinryoGaku.Validated

        Try

            ' Every control in the Handles list must be a JalnorexNumericEditor, or the cast
            ' throws and the error message is shown.
            Dim obj = DirectCast(sender, JalnorexNumericEditor)
            ' Recalculating only when the box was edited means focus merely passing through causes
            ' no recalculation. Clearing the flag afterwards makes a later Validated with no new
            ' edit do nothing.
            If obj.Modified Then

                Call CalcBeppyoHtsB10x08()

                obj.Modified = False

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

#End Region

#Region "シートイベント処理"

    ''' <summary>
    ''' シートのフォーカスが外れた時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtTokuteiKikin_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtTokuteiKikin.Leave
        Try

            'FormLeaveでチェックしなおす
            If 0 <= Me.ValidDateBySheet(False, Me.shtTokuteiKikin.ActivePosition) Then
                ' A non-negative result from ValidDateBySheet marks an invalid date in the active
                ' block, so focus is pulled back into the sheet instead of leaving it.
                Me.shtTokuteiKikin.Focus()
                Return
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' シートのアクティブセルが変わった時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtTokuteiKikin_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtTokuteiKikin.LeaveCell
        Try

            ' This is the cell being left; e.NewPosition is where the cursor is heading, and it
            ' can be changed here.
            Dim inputSheetActivePosition As GrapeCity.Win.ElTabelle.Position = Me.shtTokuteiKikin.ActivePosition

            ' Date validation runs only when leaving row 2, where the date cells are. Moves
            ' between the same block's date cells skip recalculation, so era, year, month and day
            ' are calculated only once the cursor leaves that block's date.
            If inputSheetActivePosition.Row = 2 Then

                Dim ret As Integer = Me.ValidDateBySheet(True, e.NewPosition)

                ' A non-negative return is used as a column index: the move is redirected to that
                ' column of the date row, and no recalculation happens.
                If 0 <= ret Then
                    'エラー有り
                    e.NewPosition = New GrapeCity.Win.ElTabelle.Position(ret, inputSheetActivePosition.Row)
                    Return
                ElseIf inputSheetActivePosition.Row = e.NewPosition.Row AndAlso
                    Me.GetMeisaiStartIndex(inputSheetActivePosition.Column) = Me.GetMeisaiStartIndex(e.NewPosition.Column) Then
                    '各項目の同一シートでセルを移動した場合は計算を行わない
                    Return
                End If

            End If

            '対象のセルの行で変更があったのか？
            If Me.shtTokuteiKikin.Modified Then

                ''計算対象の行なら計算実行
                If IsSheetCalcCallNeed(inputSheetActivePosition.Row) Then

                    ' Rows flagged by IsSheetCalcCallNeed trigger a recalculation; any other
                    ' modified row only copies the sheet into the data through GetData.
                    Call Me.CalcBeppyoHtsB10x08()

                Else

                    Call Me.GetData()

                End If

                ' Clearing Modified keeps the Validating handler and later cell moves from
                ' repeating the same work for this edit.
                Me.shtTokuteiKikin.Modified = False

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' シートのセルが常になんらかの変更が起こった時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtTokuteiKikin_CellNotify(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtTokuteiKikin.CellNotify
        Try

            ' EnterEditMode and LeaveEditMode set and clear isComboBoxOpenKbn for any cell, not
            ' only the era combo. KeyDown reads that flag so that Down on row 2 is left to an open
            ' editor.
            If e.Name = GrapeCity.Win.ElTabelle.CellNotifyEvents.TextInput Then
                '全セル編集中
                If e.Position.Row = 2 Then
                    '漢字コードで入力された文字をそのままセルに反映させる
                    Me.shtTokuteiKikin(e.Position.Column, e.Position.Row).Text = Me.shtTokuteiKikin.ActiveCell.Text
                End If
            ElseIf e.Name = GrapeCity.Win.ElTabelle.CellNotifyEvents.TextChanged Then
                '全セル編集中

                If e.Position.Row = 2 Then

                    '入力に合わせて自動で前のコントロールにカーソルを飛ばすようにする
                    Select Case e.Position.Column Mod MeisaiColumnCount
                        ' Offsets 2, 4 and 6 in a block are year, month and day, and each helper
                        ' receives the columns of the date parts before it. For a block starting
                        ' at column s, a change in the day cell s+6 passes s, s+2 and s+4.
                        Case 2
                            HtsCommon.SheetYearTextChanged(Me.shtTokuteiKikin, e.Position.Column - 2)
                        Case 4
                            HtsCommon.SheetMonthTextChanged(Me.shtTokuteiKikin, e.Position.Column - 4, e.Position.Column - 2)
                        Case 6
                            HtsCommon.SheetDayTextChanged(Me.shtTokuteiKikin, e.Position.Column - 6, e.Position.Column - 4, e.Position.Column - 2)
                    End Select

                End If

            ElseIf e.Name = GrapeCity.Win.ElTabelle.CellNotifyEvents.EnterEditMode Then
                'Comboのドロップダウンが開いた

                'Comboのドロップダウンが開いたか判断するフラグを立てておく

                Me.isComboBoxOpenKbn = True

            ElseIf e.Name = GrapeCity.Win.ElTabelle.CellNotifyEvents.LeaveEditMode Then
                'ドロップダウンが閉じた

                'Comboのドロップダウンが開いたか判断するフラグを落としておく

                Me.isComboBoxOpenKbn = False

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' キーイベントの前段
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtTokuteiKikin_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtTokuteiKikin.KeyDown
        Try

            ' Every decision below uses the active cell at key-down time, before the sheet has
            ' moved anything.
            Dim activeP As GrapeCity.Win.ElTabelle.Position = Me.shtTokuteiKikin.ActivePosition

            ' Tab and Enter behave alike. With Ctrl held, the key passes straight to the sheet's
            ' ActionMap; otherwise the Shift flag picks forward or backward order.
            If e.KeyCode = Keys.Tab OrElse e.KeyCode = Keys.Enter Then
                'TabキーもしくはEnterキーの場合

                If e.Control = True Then
                    '前処理をしない（ActionMapの設定が使われる）
                    Exit Sub
                ElseIf e.Shift = False Then
                    '前処理をしない（ActionMapの設定が使われる）

                    Select Case activeP.Row

                        ' Forward from row 1 drops to row 2 in the same column.
                        Case 1
                            '期間()

                            Me.shtTokuteiKikin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(activeP.Column, 2)

                        Case 2
                            '期間()

                            Select Case activeP.Column Mod MeisaiColumnCount

                                ' Within the date, era, year and month use EnterCell to go on to
                                ' the next date part, while the day jumps to row 3 at block start
                                ' plus one.
                                Case 0, 2, 4
                                    '年号,年,月

                                    Call Me.shtTokuteiKikin.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.EnterCell)

                                Case 6
                                    '日

                                    Me.shtTokuteiKikin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(Me.GetMeisaiStartIndex(activeP.Column) + 1, 3)

                                ' Other offsets in the date row leave the cursor in place, yet the
                                ' key is still marked handled below, so nothing moves.
                                Case Else
                                    'エラー時の移動を行わない処理
                            End Select

                        ' On row 5, only a block's start column chains onward: to row 0 of the
                        ' next block, or from the Meisai5 block out of the sheet to the next
                        ' control in tab order. Other columns on row 5 stay put.
                        Case 5
                            '期間()

                            Select Case activeP.Column

                                Case MeisaiColumnStartIndex.Meisai1
                                    '到達(1段増)

                                    Me.shtTokuteiKikin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(MeisaiColumnStartIndex.Meisai2, 0)

                                Case MeisaiColumnStartIndex.Meisai2
                                    '到達(2段増)

                                    Me.shtTokuteiKikin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(MeisaiColumnStartIndex.Meisai3, 0)

                                Case MeisaiColumnStartIndex.Meisai3
                                    '到達(3段増)

                                    Me.shtTokuteiKikin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(MeisaiColumnStartIndex.Meisai4, 0)

                                Case MeisaiColumnStartIndex.Meisai4
                                    '到達(4段増)

                                    Me.shtTokuteiKikin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(MeisaiColumnStartIndex.Meisai5, 0)

                                Case MeisaiColumnStartIndex.Meisai5
                                    '到達(5段増)

                                    Me.SelectNextControl(Me.shtTokuteiKikin, True, True, True, True)

                                Case Else
                                    'エラー時の移動を行わない処理
                            End Select

                        ' Rows other than 1, 2 and 5 fall back to the sheet's MoveNext action.
                        Case Else

                            '前処理をしない（ActionMapの設定が使われる）
                            Call Me.shtTokuteiKikin.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.MoveNext)

                    End Select

                Else

                    ' Backward order mirrors the forward chain. Row 0 at a block start returns to
                    ' row 5 of the previous block, and from the Meisai1 block focus goes to the
                    ' previous control on the form.
                    Select Case activeP.Row

                        Case 0
                            '期間()

                            Select Case activeP.Column

                                Case MeisaiColumnStartIndex.Meisai1
                                    '到達(1段戻る)

                                    Me.SelectNextControl(Me.shtTokuteiKikin, False, True, True, True)

                                Case MeisaiColumnStartIndex.Meisai2
                                    '到達(2段戻る)

                                    Me.shtTokuteiKikin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(MeisaiColumnStartIndex.Meisai1, 5)

                                Case MeisaiColumnStartIndex.Meisai3
                                    '到達(3段戻る)

                                    Me.shtTokuteiKikin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(MeisaiColumnStartIndex.Meisai2, 5)

                                Case MeisaiColumnStartIndex.Meisai4
                                    '到達(4段戻る)

                                    Me.shtTokuteiKikin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(MeisaiColumnStartIndex.Meisai3, 5)

                                Case MeisaiColumnStartIndex.Meisai5
                                    '到達(5段戻る)

                                    Me.shtTokuteiKikin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(MeisaiColumnStartIndex.Meisai4, 5)

                                Case Else
                                    'エラー時の移動を行わない処理
                            End Select

                        ' In the date row, the era cell uses MoveLast, while year, month and day
                        ' step back with MovePrev.
                        Case 2
                            '期間()

                            Select Case activeP.Column Mod MeisaiColumnCount

                                Case 0
                                    '年号

                                    Call Me.shtTokuteiKikin.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.MoveLast)

                                Case 2, 4, 6
                                    '年,月,日

                                    Call Me.shtTokuteiKikin.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.MovePrev)

                                Case Else
                                    'エラー時の移動を行わない処理

                            End Select

                        ' Row 3 goes back to the day cell on row 2, at block start plus six. For a
                        ' block starting at column s, that is column s+6.
                        Case 3

                            '期間()

                            Me.shtTokuteiKikin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(Me.GetMeisaiStartIndex(activeP.Column) + 6, 2)

                        ' Row 4 goes to the column one to the right on row 3. This uses the active
                        ' column itself, not the block start.
                        Case 4
                            '期間()

                            Me.shtTokuteiKikin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(activeP.Column + 1, 3)

                        Case Else

                            ' Any other row uses the sheet's MoveLast action when moving backward.
                            Call Me.shtTokuteiKikin.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.MoveLast)

                    End Select

                End If

                ' Marking the key handled stops the sheet from adding its own movement on top of
                ' the one chosen above, including the cases where nothing moved.
                e.Handled = True

            ElseIf e.KeyCode = Keys.Up Then
                '上へ移動矢印キー押下

                Select Case activeP.Row

                    ' Up is overridden only below the date: row 3 goes up to its block's era cell,
                    ' and row 4 goes to block start plus one on row 3. Other rows return unhandled
                    ' and keep normal arrow movement.
                    Case 3
                        '期間()

                        Me.shtTokuteiKikin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(Me.GetMeisaiStartIndex(activeP.Column), 2)

                    Case 4
                        '期間()

                        Me.shtTokuteiKikin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(Me.GetMeisaiStartIndex(activeP.Column) + 1, 3)

                    Case Else
                        Return
                End Select

                e.Handled = True

            ElseIf e.KeyCode = Keys.Down Then
                '下へ移動矢印キー押下

                Select Case activeP.Row

                    ' Down from row 1 goes to the era cell of the same block rather than straight
                    ' down.
                    Case 1
                        '期間()

                        Me.shtTokuteiKikin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(Me.GetMeisaiStartIndex(activeP.Column), 2)

                    Case 2

                        ' While a cell is in edit mode, such as an open era drop-down, Down is
                        ' left to the editor instead of jumping to row 3.
                        If Me.isComboBoxOpenKbn Then
                            Return
                        End If

                        Me.shtTokuteiKikin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(Me.GetMeisaiStartIndex(activeP.Column) + 1, 3)

                    Case Else
                        Return
                End Select

                e.Handled = True

            ElseIf e.KeyCode = Keys.Delete Then
                '入力内容削除キー押下

                Select Case activeP.Row

                    Case 2
                        '期間()
                        Select Case activeP.Column Mod MeisaiColumnCount

                            ' Delete on an era cell toggles insert mode and then clears the value.
                            ' In the year, month and day cells, Delete is not handled here and
                            ' keeps the sheet's default behaviour.
                            Case 0
                                '年号

                                Call Me.shtTokuteiKikin.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.ToggleInsertMode)
                                Me.shtTokuteiKikin.ActiveCell.Value = Nothing

                                e.Handled = True

                        End Select

                End Select

            End If


        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' キーイベント後段（使用しない）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtTokuteiKikin_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles shtTokuteiKikin.KeyPress
        Try

            Dim activeP As GrapeCity.Win.ElTabelle.Position = Me.shtTokuteiKikin.ActivePosition

            ' Keystrokes in an era cell are passed to SheetEraKeyPress, whose result decides
            ' whether the sheet still processes them.
            If activeP.Row = 2 AndAlso
                activeP.Column Mod MeisaiColumnCount = 0 Then
                '期間()

                '年号
                e.Handled = HtsCommon.SheetEraKeyPress(Me.shtTokuteiKikin, e)

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' シートがバリデートされるタイミングで発生するイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtTokuteiKikin_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles shtTokuteiKikin.Validating
        Try

            '対象のセルの行で変更があったのか？
            If Me.shtTokuteiKikin.Modified Then

                ' This repeats LeaveCell's handling of a modified row for when the sheet as a
                ' whole is validated, for example by Validate in PageCheck. e.Cancel is never set,
                ' so this handler never blocks validation.
                If Me.IsSheetCalcCallNeed(Me.shtTokuteiKikin.ActivePosition.Row) Then

                    '計算対象の行なら計算実行
                    Call Me.CalcBeppyoHtsB10x08()
                Else
                    Call Me.GetData()

                End If

                ' Cleared here as in LeaveCell, so the same edit is not processed twice.
                Me.shtTokuteiKikin.Modified = False

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' シートがアクティブになった時のイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtTokuteiKikin_EnteredCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtTokuteiKikin.EnteredCell
        Try

            ' Keeps the sheet visible inside the scrolling main panel whenever a cell is entered.
            Me.pnlMain.ScrollControlIntoView(Me.shtTokuteiKikin)

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

#End Region
#Region " サブルーチン "

    ''' <summary>
    ''' データのセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData()

        ' Header values are filled first, then each detail block. PageAfterSelect calls this only
        ' after the full recalculation.
        Call Me.SetDataB10x08()

        Call Me.SetDataB10x08Meisai()

    End Sub

#End Region

End Class
End Namespace
