' Controls keyboard focus and recalculation for the deduction-loss adjustment screen. On load it
' sets up the adjustment sheet's key handling and, for client years starting before 2012-04-01,
' greys out the sheet and its related labels and text boxes. Key handlers send focus between the
' two text boxes, the sheet and the confirm button, and that route depends on whether the sheet is
' enabled and which option is checked. Sheet edits set the sheet's Modified flag, which triggers
' CalcBeppyoHtsB07x03 once before the flag is cleared. Each handler catches its own exceptions and
' shows them as an error message box.
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.Input
Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsB07x03
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Both automatic Enter and Tab moves in the sheet are switched off here, so the sheet's
    ''' KeyDown handler below can decide where Enter and Tab go.
    ''' </summary>
    Private Sub frmHtsB07x03_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            'フォーカス移動制御を無効にする
            shtKojoMisaiKessonChosei.Controller.IsFocusMoveOnEnter = False
            'Tab、Shift+Tabキーでセル間を移動可能にする
            shtKojoMisaiKessonChosei.Controller.IsMoveOnTab = False
            shtKojoMisaiKessonChosei.Controller.InitCell()
            ' Shift+Enter on the confirm button is handled instead by ProcessDialogKey below,
            ' which returns focus to the sheet or to the totals box.
            btnAffirmation.MoveShiftEnter = False

            ' The comparison is strictly less-than. A year starting 2011/04/01 disables everything
            ' below, while one starting 2012/04/01 leaves the screen fully editable.
            If (UserContext.Komonsaki.FromJigyoNendo < DateValue("2012/04/01")) Then
                '表全体：グレー、入力不可
                shtKojoMisaiKessonChosei.Enabled = False

                '更正の請求による控除未済欠損金額
                UIUtil.SetEnable(lblKoseiKessonJogaiGaku1, False, UIUtil.TextState.None)
                UIUtil.SetEnable(lblKoseiKessonJogaiGaku2, False, UIUtil.TextState.None)
                UIUtil.SetEnable(lblKoseiKessonJogaiGaku3, False, UIUtil.TextState.None)
                UIUtil.SetEnable(lblKoseiKessonJogaiGakuNo, False, UIUtil.TextState.None)
                UIUtil.SetEnable(txtKoseiKessonJogaiGaku, False, UIUtil.TextState.None)
                ' Both formats are replaced only in this pre-2012 branch, so the disabled box
                ' shows a grouped integer with "-" for negatives. The same pair is applied to the
                ' second box below.
                txtKoseiKessonJogaiGaku.DisplayFormat = New NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
                txtKoseiKessonJogaiGaku.Format = New NumberFormat("##,###,###,###", "", "", "-", "", "", "")

                '再生債権による控除未済欠損金額
                UIUtil.SetEnable(lblSaiseiKessonJogaiGaku1, False, UIUtil.TextState.None)
                UIUtil.SetEnable(lblSaiseiKessonJogaiGaku2, False, UIUtil.TextState.None)
                UIUtil.SetEnable(lblSaiseiKessonJogaiGaku3, False, UIUtil.TextState.None)
                UIUtil.SetEnable(lblSaiseiKessonJogaiGakuNo, False, UIUtil.TextState.None)
                UIUtil.SetEnable(txtSaiseiKessonJogaiGaku, False, UIUtil.TextState.None)
                txtSaiseiKessonJogaiGaku.DisplayFormat = New NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
                txtSaiseiKessonJogaiGaku.Format = New NumberFormat("##,###,###,###", "", "", "-", "", "", "")

                ' 控除未済欠損金額の調整
                UIUtil.SetEnable(lblKojoMisaiKessonChosei, False, UIUtil.TextState.None)
                UIUtil.SetEnable(lblJigyoNendoDate, False, UIUtil.TextState.None)
                UIUtil.SetEnable(lblChoseimaeKojoMisaiKessonGaku, False, UIUtil.TextState.None)
                UIUtil.SetEnable(lblChoseimaeKojoMisaiKessonGakuNo, False, UIUtil.TextState.None)
                UIUtil.SetEnable(lblKessonJogaiGaku1, False, UIUtil.TextState.None)

                UIUtil.SetEnable(lblKessonJogaiGaku2, False, UIUtil.TextState.None)
                UIUtil.SetEnable(lblKessonJogaiGaku3, False, UIUtil.TextState.None)
                UIUtil.SetEnable(lblKessonJogaiGaku4, False, UIUtil.TextState.None)
                UIUtil.SetEnable(lblKessonJogaiGaku5, False, UIUtil.TextState.None)
                UIUtil.SetEnable(lblKessonJogaiGaku6, False, UIUtil.TextState.None)
                UIUtil.SetEnable(lblKessonJogaiGakuNo, False, UIUtil.TextState.None)

                UIUtil.SetEnable(lblSashihikiKojoMisaiKessonGaku1, False, UIUtil.TextState.None)
                UIUtil.SetEnable(lblSashihikiKojoMisaiKessonGaku2, False, UIUtil.TextState.None)
                UIUtil.SetEnable(lblSashihikiKojoMisaiKessonGakuNo, False, UIUtil.TextState.None)
                UIUtil.SetEnable(lblKojoMisaiKessonChoseiKei, False, UIUtil.TextState.None)
                UIUtil.SetEnable(txtChoseimaeKojoMisaiKessonGakuTotal, False, UIUtil.TextState.None)
                UIUtil.SetEnable(txtKessonJogaiGakuTotal, False, UIUtil.TextState.None)
                UIUtil.SetEnable(txtSashihikiKojoMisaiKessonGakuTotal, False, UIUtil.TextState.None)
            End If

        Catch ex As Exception
            ' The error is shown and swallowed, so a failure part way through disabling leaves the
            ' remaining controls in their designer state.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#Region "ファンクションキーの動作"
    ''' <summary>
    ''' 各項目入力でF5キー入力されたとき
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsB07x03_F5KeyDown() Handles Me.F5KeyDown
        Try
            ' F5 acts only while this box is active. Toggling IsOverWrite raises
            ' OverWriteCheckedChanged, which recalculates when the box returns to automatic mode.
            If Me.ActiveControl Is txtSaiseiShotokuSashihikiTotal Then
                txtSaiseiShotokuSashihikiTotal.IsOverWrite = Not txtSaiseiShotokuSashihikiTotal.IsOverWrite
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    Private Sub txtKoseiKurikoshiKessonGaku_KeyExit(sender As Object, e As KeyExitEventArgs) Handles txtKoseiKurikoshiKessonGaku.KeyExit
        Try
            ' [1. 更正の確定分]のとき
            If shtKojoMisaiKessonChosei.Enabled AndAlso rdo1Koseisonkin.Checked Then
                ' Down or Enter jumps into the sheet only when the sheet is enabled and option 1
                ' is checked. Other keys or states fall back to normal exit behaviour. Position(7,
                ' 0) pairs with Position(7, MaxRows - 1) in ProcessDialogKey, described there as
                ' the bottom-right cell.
                If e.Key = ExitKeys.Down OrElse e.Key = ExitKeys.Enter Then
                    ' 控除未済欠損金額の調整の黄色セルに移動する([⑧当期控除未済欠損金額])
                    shtKojoMisaiKessonChosei.ActivePosition = New Position(7, 0)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtSaiseiShotokuSashihikiTotal_Enter(sender As Object, e As EventArgs) Handles txtSaiseiShotokuSashihikiTotal.Enter
        Try
            ' The F5 caption is shown only when the box can take a tab stop. The Leave handler
            ' clears it unconditionally, so the key never stays enabled after focus moves on.
            If txtSaiseiShotokuSashihikiTotal.TabStop Then
                'F5キーテキストを "上書切替" にする
                UclBaseFunction.F5KeyText = "上書切替"
                'F5キーカラーを有効にする
                UclBaseFunction.F5Enabled = True
            End If


        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtSaiseiShotokuSashihikiTotal_Leave(sender As Object, e As EventArgs) Handles txtSaiseiShotokuSashihikiTotal.Leave
        Try
            'F5キーテキストを空にする
            UclBaseFunction.F5KeyText = String.Empty
            'F5キーカラーを無効にする
            UclBaseFunction.F5Enabled = False


        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtSaiseiShotokuSashihikiTotal_KeyExit(sender As Object, e As KeyExitEventArgs) Handles txtSaiseiShotokuSashihikiTotal.KeyExit
        Try

            ' This mirrors the first box's KeyExit, but applies when option 2 is checked, so only
            ' the box for the selected option jumps into the sheet.
            If shtKojoMisaiKessonChosei.Enabled AndAlso rdo2Minjisaisei.Checked Then
                If e.Key = ExitKeys.Down OrElse e.Key = ExitKeys.Enter Then
                    ' 控除未済欠損金額の調整の黄色セルに移動する([⑧当期控除未済欠損金額])
                    shtKojoMisaiKessonChosei.ActivePosition = New Position(7, 0)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' IsOverWriteプロパティ値が変更されたタイミング
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtSaiseiShotokuSashihikiTotal_OverWriteCheckedChanged() Handles txtSaiseiShotokuSashihikiTotal.OverWriteCheckedChanged
        Try
            ' 切替無効(自動計算)からの変更時は再計算
            If Not (IsSettingData) Then
                If Not txtSaiseiShotokuSashihikiTotal.IsOverWrite Then CalcBeppyoHtsB07x03()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub shtKojoMisaiKessonChosei_Leave(sender As Object, e As EventArgs) Handles shtKojoMisaiKessonChosei.Leave
        Try

            ' LeaveCell also recalculates and clears Modified. Editing a cell and then tabbing out
            ' of the sheet therefore recalculates once, in LeaveCell, and this check then finds
            ' nothing to do.
            If shtKojoMisaiKessonChosei.Modified Then
                CalcBeppyoHtsB07x03()

                ' The flag is cleared only after a successful calculation. If CalcBeppyoHtsB07x03
                ' throws, Modified stays True and the next leave retries.
                shtKojoMisaiKessonChosei.Modified = False
            End If


        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub shtKojoMisaiKessonChosei_LeaveCell(sender As Object, e As LeaveCellEventArgs) Handles shtKojoMisaiKessonChosei.LeaveCell
        Try

            ' Recalculating per cell keeps totals current while moving through the sheet, without
            ' waiting for focus to leave it.
            If shtKojoMisaiKessonChosei.Modified Then
                CalcBeppyoHtsB07x03()

                shtKojoMisaiKessonChosei.Modified = False
            End If


        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub shtKojoMisaiKessonChosei_KeyDown(sender As Object, e As KeyEventArgs) Handles shtKojoMisaiKessonChosei.KeyDown
        Try
            ' Enter and Tab are treated alike here and move down a column rather than across a
            ' row, because the controller's own Enter and Tab moves were turned off on load.
            If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
                If Not e.Shift Then
                    ' Forward navigation leaves the sheet from row MaxRows - 2. For example, with
                    ' MaxRows 10, Enter on row 8 goes to the next control, while Enter on row 3
                    ' moves to row 4.
                    If shtKojoMisaiKessonChosei.ActivePosition.Row = shtKojoMisaiKessonChosei.MaxRows - 2 Then
                        Me.SelectNextControl(shtKojoMisaiKessonChosei, True, True, True, True)
                    Else
                        shtKojoMisaiKessonChosei.KeyAction(KeyAction.VerticalNext)
                    End If
                Else
                    ' Backward navigation from row 0 goes to the previous control in tab order, so
                    ' Shift+Enter never wraps inside the sheet.
                    If shtKojoMisaiKessonChosei.ActivePosition.Row = 0 Then
                        Me.SelectNextControl(shtKojoMisaiKessonChosei, False, True, True, True)
                    Else
                        shtKojoMisaiKessonChosei.KeyAction(KeyAction.VerticalPrevious)
                    End If
                End If

                ' Marking the key handled stops the sheet from also applying its own processing
                ' after this custom move.
                e.Handled = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' TabキーもしくはShift + Tabキーでフォーカス移動するコントロール間を定義します
    ''' </summary>
    ''' <param name="keyData">キーを表す値</param>
    ''' <returns>キーが処理された場合はTrue、それ以外の場合はFalse</returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean

        ' [確認]の上でTabキー、Shift + Tabキーが押下された場合
        ' ※本来は[確認]にフォーカスがくる前に処理したいが、DefaultButtonを設定していた場合にフォーカスが[確認]に
        '   移動するより前に[コントロールのカスタムフォーカス移動]が処理されるため、それをキャンセルするすべがない。
        ' →そのため以下の処理で対応する。

        If Me.ActiveControl Is btnAffirmation Then
            ' Shiftが押された状態でTabキーまたはEnterキーが押下された場合
            If keyData = (Keys.Shift Or Keys.Tab) OrElse keyData = (Keys.Shift Or Keys.Enter) Then
                ' This route depends on the same enabled state set on load. With the sheet
                ' available, focus goes back to its bottom-right cell, otherwise to the total box.
                If shtKojoMisaiKessonChosei.Enabled Then
                    ' [控除未済欠損金額の調整]の右下の黄色セルにフォーカスを移動
                    shtKojoMisaiKessonChosei.ActivePosition = New Position(7, shtKojoMisaiKessonChosei.MaxRows - 1)
                    shtKojoMisaiKessonChosei.Focus()
                Else
                    ' [(5) 差し引き控除未済欠損金額の計]にフォーカスを移動
                    txtSaiseiShotokuSashihikiTotal.Focus()
                End If
                ' Returning True consumes the key, so the base class does not also run its own
                ' focus move away from the confirm button.
                Return True
            Else
                ' Plain Tab and Enter on the confirm button keep their default behaviour.
                Return MyBase.ProcessDialogKey(keyData)
            End If
        Else
            ' For every other active control, dialog keys go through the normal base-class
            ' handling.
            Return MyBase.ProcessDialogKey(keyData)
        End If

    End Function

#End Region

End Class
