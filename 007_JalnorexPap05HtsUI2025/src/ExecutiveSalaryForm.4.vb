' These event handlers drive the officer and employee pay grid dgdYakuinShiyoninKyuyo and the
' amount boxes around it inside the scrolling panel pnlBase. Enter and Tab move cell by cell
' through the grid and leave it at either end, and ProcessDialogKey and KeyExit bring focus back
' into the grid from neighbouring controls. F6, F7, F8 and SF8 add, insert, delete and copy
' multi-rows through HtsCommon helpers. Each of these edits runs with Redraw turned off and clears
' scrollControlKbn while it briefly focuses btnAffirmation. Changes to the grid or to an amount
' box trigger CalcBeppyoHtsC06x05x03, guarded by the control's Modified flag. Entering certain
' boxes scrolls pnlBase to a fixed vertical offset.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Common
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmHtsC06x05x03
    Inherits frmHtsTreePageBase

#Region "イベント"

    ''' <summary>
    ''' テーブル：キー入力
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdYakuinShiyoninKyuyo_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgdYakuinShiyoninKyuyo.KeyDown

        ' Any exception raised while moving the cell or scrolling is reported in a message box
        ' rather than propagated out of the key event.
        Try
            Dim [myBase] As frmHtsTreePageBase = Me
            Dim dgdEx As JalnorexMultiRowSheetEx = dgdYakuinShiyoninKyuyo
            ' The flag is never changed, so SetMeisaiScroll runs after every key press on the
            ' grid, not only after Enter or Tab.
            Dim ismeisaiflg As Boolean = True

            If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab Then
                ' Ctrl+Enter and Ctrl+Tab return before the scroll update, leaving the key to the
                ' grid's default handling.
                If e.Control = True Then
                    Exit Sub
                End If

                ' Forward movement from the last column of the last multi-row hands focus to the
                ' next control in tab order instead of wrapping inside the grid.
                If dgdEx.ActivePosition.MRow = dgdEx.MaxMRows - 1 AndAlso dgdEx.ActivePosition.Column = dgdEx.MaxColumns - 1 AndAlso Not e.Shift Then
                    [myBase].SelectNextControl(dgdEx, True, True, True, True)
                ElseIf dgdEx.ActivePosition.MRow = 0 AndAlso dgdEx.ActivePosition.Column = 0 AndAlso e.Shift Then
                    [myBase].SelectNextControl(dgdEx, False, True, True, True)
                ElseIf e.Shift Then
                    ' Backward movement from column 0 wraps to column 4 of the previous multi-row,
                    ' still on row 1. For example, Shift+Tab at (MRow 3, Column 0) moves to (2, 4,
                    ' 1).
                    If dgdEx.ActivePosition.Column = 0 Then
                        dgdEx.ActivePosition = New MPosition(dgdEx.ActivePosition.MRow - 1, 4, 1)
                    Else
                        dgdEx.ActivePosition = New MPosition(dgdEx.ActivePosition.MRow, (dgdEx.ActivePosition.Column - 1), 1)
                    End If
                Else
                    ' Forward movement from the last column wraps to column 0 of the next
                    ' multi-row. For example, with MaxColumns 5, Tab at (3, 4) moves to (4, 0, 1).
                    If dgdEx.ActivePosition.Column = (dgdEx.MaxColumns - 1) Then
                        dgdEx.ActivePosition = New MPosition(dgdEx.ActivePosition.MRow + 1, 0, 1)
                    Else
                        dgdEx.ActivePosition = New MPosition(dgdEx.ActivePosition.MRow, (dgdEx.ActivePosition.Column + 1), 1)
                    End If
                End If

                ' Marking the key handled stops the grid from also applying its own Enter/Tab
                ' movement on top of the position just set.
                e.Handled = True
            End If

            ' Runs for every key, so the panel scroll follows the active multi-row even after
            ' arrow-key movement.
            SetMeisaiScroll(ismeisaiflg)

        Catch ex As Exception

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' フォーカスセット
    ''' </summary>
    ''' <param name="keyData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean

        Dim nRows As Integer
        Dim nCols As Integer

        '「事業所の事業年度・報酬月額・賞与支給額」⇒ヘッダ２行目の「役員・使用人」
        If Me.ActiveControl.Name = Me.cboJigyoYoshikiKbn.Name AndAlso keyData = Keys.Tab Then
            ' Tab from cboJigyoYoshikiKbn lands on row 0 of the first cell. Returning True stops
            ' the base class from moving focus a second time.
            dgdYakuinShiyoninKyuyo.ActivePosition = New MPosition(0, 0, 0)
            dgdYakuinShiyoninKyuyo.Focus()
            Return True
        End If

        '「被保険者の計算対象から除くこととされた者の賃金額又は総報酬額」⇒明細行部の最終行の最終列
        If Me.ActiveControl.Name = Me.txtKyuyoKagenzanGaku.Name AndAlso keyData = Keys.Shift + Keys.Tab Then
            ' Shift+Tab from txtKyuyoKagenzanGaku enters the grid at row 0 of the last column of
            ' the last multi-row, the reverse of the grid's forward exit.
            nRows = dgdYakuinShiyoninKyuyo.MaxMRows - 1
            nCols = dgdYakuinShiyoninKyuyo.MaxColumns - 1
            dgdYakuinShiyoninKyuyo.ActivePosition = New MPosition(nRows, nCols, 0)
            dgdYakuinShiyoninKyuyo.Focus()
            Return True
        End If

        ' Every other key and control combination keeps the base form's dialog-key handling.
        Return MyBase.ProcessDialogKey(keyData)

    End Function

    ''' <summary>
    ''' Down or Right arrow leaving txtKyuyoKagenzanGaku takes the same landing cell as Shift+Tab in
    ''' ProcessDialogKey.
    ''' </summary>
    Private Sub txtKyuyoKagenzanGaku_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtKyuyoKagenzanGaku.KeyExit

        If e.Key = GrapeCity.Win.Input.ExitKeys.Down Or e.Key = GrapeCity.Win.Input.ExitKeys.Right Then

            Dim nRows As Integer = dgdYakuinShiyoninKyuyo.MaxMRows - 1
            Dim nCols As Integer = dgdYakuinShiyoninKyuyo.MaxColumns - 1

            dgdYakuinShiyoninKyuyo.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(nRows, nCols, 0)
            dgdYakuinShiyoninKyuyo.Focus()

        End If

    End Sub

    ''' <summary>
    ''' ボタンフォーカス時に書く明細のスクロール処理
    ''' </summary>
    ''' <paramname="ismeisaiflg">書く処理判定＝明細処理true</param>
    ''' <remarks>他の場所からフォーカスされた場合、現在の明細に合ったスクロールに更新する</remarks>
    Private Sub SetMeisaiScroll(ByVal ismeisaiflg As Boolean)

        ' Stays 0 unless a branch below assigns it, so a multi-row index of 99999 or more also
        ' scrolls to the top.
        Dim scrollval As Integer

        If ismeisaiflg = True Then
            With dgdYakuinShiyoninKyuyo
                ' Multi-rows 0 to 8 keep the panel at the top, and from 9 upward the panel is
                ' fixed at offset 140. For example, MRow 12 gives Point(0, 140).
                If .ActivePosition.MRow < 9 Then
                    scrollval = 0
                ElseIf .ActivePosition.MRow < 99999 Then
                    scrollval = 140
                End If
            End With

            With pnlBase
                ' AutoScrollPosition takes a positive offset here, and WinForms turns it into the
                ' panel's scroll position.
                Dim ScrollPos As New Point(0, scrollval)
                .AutoScrollPosition = ScrollPos
            End With

        End If

    End Sub

    ''' <summary>
    ''' 「課税対象となった際の被保険者賃金(報酬）額」お知らせ処理
    ''' </summary>
    ''' <param name="isKyosaiGakuflg"></param>
    Private Sub SetKyosaiGakuScroll(ByVal isKyosaiGakuflg As Boolean)

        Dim scrollval As Integer

        If isKyosaiGakuflg = True Then
            ' Focus() returns True only when the box accepts focus, and only then is the offset
            ' 139 * 4 + 59 = 615 used.
            If txtTaishokuKyosaiGaku.Focus() = True Then

                scrollval = 139 * 4 + 59

            End If
        End If

        ' Runs even when the flag is False or Focus fails, in which case the panel goes back to
        ' offset 0.
        With pnlBase
            Dim ScrollPos As New Point(0, scrollval)
            .AutoScrollPosition = ScrollPos
        End With

    End Sub

    ''' <summary>
    ''' 「適格退職年金契約・厚生年金確定給付企業年金・確定拠出年金の移換額」のお知らせ処理
    ''' </summary>
    ''' <param name="isNennkinGakuflg"></param>
    Private Sub SetTaishokuNennkinGakuScroll(ByVal isNennkinGakuflg As Boolean)

        Dim scrollval As Integer

        If isNennkinGakuflg = True Then
            If txtTekikakuTaishokuNennkinGaku.Focus() = True Then

                ' 139 * 6 + 161 = 995.
                scrollval = 139 * 6 + 161

            End If
        End If

        With pnlBase
            Dim ScrollPos As New Point(0, scrollval)
            .AutoScrollPosition = ScrollPos
        End With

    End Sub

    ''' <summary>
    ''' 「事業所の掛け金（保険料）以下の額」のお知らせ処理
    ''' </summary>
    ''' <param name="isKikinHaraiGakuflg"></param>
    Private Sub SetKikinHaraiGakuScroll(ByVal isKikinHaraiGakuflg As Boolean)

        Dim scrollval As Integer

        If isKikinHaraiGakuflg = True Then
            If txtKoseiKikinHaraiGaku.Focus() = True Then

                ' Same offset as SetKyosaiGakuScroll: 139 * 4 + 59 = 615.
                scrollval = 139 * 4 + 59

            End If
        End If

        With pnlBase
            Dim ScrollPos As New Point(0, scrollval)
            .AutoScrollPosition = ScrollPos
        End With

    End Sub

    ''' <summary>
    ''' ボタンフォーカス時に書くスクロール最下部に移動する
    ''' </summary>
    ''' <param name="isbtnAffirmationflg">書く処理判定</param>
    ''' <remarks>他の場所からフォーカスされた場合、現在の明細に合ったスクロールに更新する</remarks>
    Private Sub SetbtnAffirmationGakuScroll(ByVal isbtnAffirmationflg As Boolean)

        Dim scrollval As Integer

        If isbtnAffirmationflg = True Then
            ' Whenever the flag is False or the button refuses focus, scrollval stays 0 and the
            ' panel is moved to the top rather than to 995.
            If btnAffirmation.Focus = True Then

                scrollval = 139 * 6 + 161

            End If
        End If

        With pnlBase
            Dim ScrollPos As New Point(0, scrollval)
            .AutoScrollPosition = ScrollPos
        End With

    End Sub

    ''' <summary>
    ''' Each of these three Enter handlers passes True, so entering the box always scrolls the panel
    ''' to that box's fixed offset.
    ''' </summary>
    Private Sub txtTaishokuKyosaiGaku_Enter(sender As Object, e As EventArgs) Handles txtTaishokuKyosaiGaku.Enter

        SetKyosaiGakuScroll(True)

    End Sub

    Private Sub txtTekikakuTaishokuNennkinGaku_Enter(sender As Object, e As EventArgs) Handles txtTekikakuTaishokuNennkinGaku.Enter

        SetTaishokuNennkinGakuScroll(True)

    End Sub

    Private Sub txtKoseiKikinHaraiGaku_Enter(sender As Object, e As EventArgs) Handles txtKoseiKikinHaraiGaku.Enter

        SetKikinHaraiGakuScroll(True)

    End Sub

    ''' <summary>
    ''' 確認ボタンフォーカス
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>一覧の最下部に移動する</remarks>
    Private Sub btnAffirmation_Enter(sender As Object, e As EventArgs) Handles btnAffirmation.Enter

        ' scrollControlKbn is False only while the F6, F7, F8 and SF8 handlers briefly focus this
        ' button, so those focus moves scroll the panel to the top instead of the bottom.
        SetbtnAffirmationGakuScroll(scrollControlKbn)

    End Sub

    ''' <summary>
    ''' AREA:フォーカスイン時の制御
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdYakuinShiyoninKyuyo_Enter(sender As Object, e As EventArgs) Handles dgdYakuinShiyoninKyuyo.Enter

        ' Enabling the function keys on entry pairs with DisabledFunction in the Leave handler.
        Try

            'ファンクションの制御
            Me.EnabledFunction()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 金額の計算処理（テーブル）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdYakuinShiyoninKyuyo_Leave(sender As Object, e As EventArgs) Handles dgdYakuinShiyoninKyuyo.Leave

        ' Function keys are disabled first, so they stay off even if the recalculation below
        ' fails.
        Try

            'ファンクションの制御
            Me.DisabledFunction()

            With dgdYakuinShiyoninKyuyo

                ' Recalculation happens only for row 1 of column 3 after an edit. While an F-key
                ' handler has Redraw off, this is skipped and that handler recalculates itself.
                If .ActivePosition.Column = 3 Then
                    If .ActivePosition.Row = 1 AndAlso .Redraw = True AndAlso .Modified = True Then
                        CalcBeppyoHtsC06x05x03()
                        ' Clearing Modified keeps the following LeaveCell or Leave from
                        ' calculating the same edit twice.
                        .Modified = False
                    End If
                End If

            End With
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Enabling the function keys on every cell entry pairs with the disable in LeaveCell, so they
    ''' stay enabled while moving inside the grid.
    ''' </summary>
    Private Sub dgdYakuinShiyoninKyuyo_EnteredCell(sender As Object, e As EventArgs) Handles dgdYakuinShiyoninKyuyo.EnteredCell
        Try

            'ファンクションの制御
            Me.EnabledFunction()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub dgdYakuinShiyoninKyuyo_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MLeaveCellEventArgs) Handles dgdYakuinShiyoninKyuyo.LeaveCell

        ' Uses the same column 3, row 1, Redraw and Modified test as the Leave handler, so an edit
        ' is recalculated whether the user changes cell or leaves the grid.
        Try

            'ファンクションの制御
            Me.DisabledFunction()

            With dgdYakuinShiyoninKyuyo

                If .ActivePosition.Column = 3 Then
                    If .ActivePosition.Row = 1 AndAlso .Redraw = True AndAlso .Modified = True Then
                        CalcBeppyoHtsC06x05x03()
                        .Modified = False
                    End If
                End If

            End With
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' F6キー押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsC06x05x03_F6KeyDown() Handles Me.F6KeyDown

        Try

            ' The F-key event can fire even when the key is greyed out, so each handler checks its
            ' own enabled flag first.
            If Not FunctionControler.F6Enabled Then
                Exit Sub
            End If


            ' Turning Redraw off hides the intermediate row changes. It also blocks the Leave
            ' recalculation fired by the focus move below.
            dgdYakuinShiyoninKyuyo.Redraw = False

            ' Focusing btnAffirmation takes focus off the grid, which runs its Leave handler. With
            ' the flag False, the button's Enter handler scrolls the panel to the top.
            scrollControlKbn = False
            '↑ファンクション制御のため、明示的にフォーカスを外す
            btnAffirmation.Focus()

            scrollControlKbn = True

            ' The helper returns the new multi-row index, or -1 when no row was added, in which
            ' case the active position is left unchanged.
            Dim rowIndex As Integer = HtsCommon.AddFlexibleMRow(dgdYakuinShiyoninKyuyo)
            If rowIndex > -1 Then
                dgdYakuinShiyoninKyuyo.ActivePosition = New MPosition(rowIndex, 0, 0)
            End If

            ' Returning focus to the grid fires its Enter handler, which re-enables the function
            ' keys.
            dgdYakuinShiyoninKyuyo.Select()

        Catch ex As Pap05Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            dgdYakuinShiyoninKyuyo.Redraw = True
        End Try

    End Sub

    ''' <summary>
    ''' F7キー押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsC06x05x03_F7KeyDown() Handles Me.F7KeyDown

        Try
            If Not FunctionControler.F7Enabled Then
                Exit Sub
            End If

            ' Same Redraw, focus and flag sequence as F6, with insertion instead of appending.
            dgdYakuinShiyoninKyuyo.Redraw = False

            scrollControlKbn = False
            '↑ファンクション制御のため、明示的にフォーカスを外す
            btnAffirmation.Focus()

            scrollControlKbn = True

            Dim rowIndex As Integer = HtsCommon.InsertFlexibleMRow(dgdYakuinShiyoninKyuyo)
            If rowIndex > -1 Then
                dgdYakuinShiyoninKyuyo.ActivePosition = New MPosition(rowIndex, 0, 0)
            End If

            dgdYakuinShiyoninKyuyo.Select()

            '決定者1行目挿入でデフォルト設定を行う
            If dgdYakuinShiyoninKyuyo.ActivePosition.MRow = 0 Then
                ' A multi-row inserted at index 0 gets the unit labels 人 and 円 in cells (0,2,0)
                ' and (0,3,0), and cells (1,2,0) and (1,3,0) are cleared.
                dgdYakuinShiyoninKyuyo(0, 2, 0).Text = "人"
                dgdYakuinShiyoninKyuyo(0, 3, 0).Text = "円"
                dgdYakuinShiyoninKyuyo(1, 2, 0).Value = Nothing    '支給人員クリア(人)
                dgdYakuinShiyoninKyuyo(1, 3, 0).Value = Nothing    '報酬総額クリア(円)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            dgdYakuinShiyoninKyuyo.Redraw = True
        End Try

    End Sub

    ''' <summary>
    ''' F8キー押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsC06x05x03_F8KeyDown() Handles Me.F8KeyDown

        Try
            If Not FunctionControler.F8Enabled Then
                Exit Sub
            End If

            'メッセージボックスを表示（OK、キャンセル）
            Dim msgResult As System.Windows.Forms.DialogResult = UIUtil.ShowInfomationMessage("行を削除します。", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, False)

            ' Cancelling the confirmation leaves the grid and the Redraw state untouched.
            If msgResult = DialogResult.Cancel Then
                Exit Sub
            End If

            dgdYakuinShiyoninKyuyo.Redraw = False

            scrollControlKbn = False
            '↑ファンクション制御のため、明示的にフォーカスを外す
            btnAffirmation.Focus()

            scrollControlKbn = True

            ' dgdMaxRows is passed to the delete helper together with the grid; the helper returns
            ' the multi-row to activate, or -1.
            Dim rowIndex As Integer = HtsCommon.DeleteFlexibleMRow(dgdYakuinShiyoninKyuyo, dgdMaxRows)
            If rowIndex > -1 Then
                dgdYakuinShiyoninKyuyo.ActivePosition = New MPosition(rowIndex, 0, 0)
            End If

            dgdYakuinShiyoninKyuyo.Select()

            ' Recalculated directly because the Leave and LeaveCell recalculation is blocked while
            ' Redraw is False.
            CalcBeppyoHtsC06x05x03()

            '決定者行目削除でデフォルト設定を行う
            If dgdYakuinShiyoninKyuyo.ActivePosition.MRow = 0 Then
                ' After a deletion at multi-row 0 only the unit labels are restored; unlike F7, no
                ' values are cleared.
                dgdYakuinShiyoninKyuyo(0, 2, 0).Text = "人"
                dgdYakuinShiyoninKyuyo(0, 3, 0).Text = "円"
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            dgdYakuinShiyoninKyuyo.Redraw = True
        End Try

    End Sub

    ''' <summary>
    ''' SF6キー押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsC06x05x03_SF6KeyDown() Handles Me.SF6KeyDown

        Try

            If Not FunctionControler.SF6Enabled Then
                Exit Sub
            End If

            ' SF6 passes True and SF7 passes False to the grid controller's PageScroll; neither
            ' changes the rows or recalculates.
            Me.dgdYakuinShiyoninKyuyo.Controller.PageScroll(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' SF7キー押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsC06x05x03_SF7KeyDown() Handles Me.SF7KeyDown

        Try

            If Not FunctionControler.SF7Enabled Then
                Exit Sub
            End If

            Me.dgdYakuinShiyoninKyuyo.Controller.PageScroll(False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' SF8キー押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsC06x05x03_SF8KeyDown() Handles Me.SF8KeyDown

        Try
            If Not FunctionControler.SF8Enabled Then
                Exit Sub
            End If

            ' Redraw is switched off before branching, so the Finally block restores it on both
            ' paths.
            dgdYakuinShiyoninKyuyo.Redraw = False

            '決定者明細は入力規則に違反している為、行複写の挙動を変更する
            With dgdYakuinShiyoninKyuyo.ActivePosition

                ' At multi-row 1, CopyMRowC06x05x03 is used instead of the generic copy helper,
                ' and multi-row 2 is made active afterward. This branch skips the focus move
                ' through btnAffirmation.
                If .MRow = 1 Then
                    'カレント行目が0行目の時は複写ではなく、0行目をコピーしてカレント行目にムーブする
                    CopyMRowC06x05x03(dgdYakuinShiyoninKyuyo)
                    dgdYakuinShiyoninKyuyo.ActivePosition = New MPosition(2, 0, 0)
                Else
                    scrollControlKbn = False
                    '↑ファンクション制御のため、明示的にフォーカスを外す
                    btnAffirmation.Focus()

                    scrollControlKbn = True

                    ' The generic copy returns the new multi-row index, or -1, in the same way as
                    ' the add and insert helpers.
                    Dim rowIndex As Integer = HtsCommon.CopyFlexibleMRow(dgdYakuinShiyoninKyuyo)
                    If rowIndex > -1 Then
                        dgdYakuinShiyoninKyuyo.ActivePosition = New MPosition(rowIndex, 0, 0)
                    End If
                    dgdYakuinShiyoninKyuyo.Select()
                End If

                ' Recalculated on both paths, since Redraw is off and the cell-leave recalculation
                ' cannot run.
                CalcBeppyoHtsC06x05x03()

            End With

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            dgdYakuinShiyoninKyuyo.Redraw = True
        End Try

    End Sub

    ''' <summary>
    ''' 行複写（行複写を行わず1行挿入してカーソル移動する）
    ''' </summary>
    ''' <param name="dgdEx">マルチロー</param>
    ''' <returns>新しいカレント行目</returns>
    ''' <remarks></remarks>
    Friend Shared Function CopyMRowC06x05x03(ByVal dgdEx As JalnorexMultiRowSheetEx) As Integer
        ' Called at multi-row 0, the method returns -1 and changes nothing.
        Dim beforeMRows As Integer = dgdEx.ActivePosition.MRow
        If beforeMRows = 0 Then Return -1
        ' Moves the active position down one multi-row before copying; a second move follows the
        ' copy.
        dgdEx.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.MRowDown)

        '数量
        Dim wMaxColumns As Integer = dgdEx.MaxColumns - 1
        Dim wMaxMRows As Integer = dgdEx.GetMRow(0).MaxRows - 1

        '被保険者整理番号
        dgdEx(1, 0, 0).Value = dgdEx(0, 0, 0).Value
        '氏名
        dgdEx(1, 1, 0).Value = dgdEx(0, 1, 0).Value
        '同上印
        dgdEx(1, 2, 1).Value = dgdEx(0, 2, 1).Value
        '適用を受ける特例法
        dgdEx(1, 3, 1).Value = dgdEx(0, 3, 1).Value
        '標準保険料報酬月額（報酬支払基礎日数17日以上）
        dgdEx(1, 4, 0).Value = dgdEx(0, 4, 0).Value

        dgdEx.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.MRowDown)
        ' Returns the original multi-row. For example, called at multi-row 1 it moves down twice
        ' and returns 1, which the SF8 caller ignores before setting multi-row 2.
        Return beforeMRows
    End Function


    ''' <summary>
    ''' 計算処理
    ''' </summary>
    ''' <param name="sender">イベント発行元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>

    Private Sub txtKyuyoKagenzanGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKyuyoKagenzanGaku.Validated

        ' Validated fires on every focus change out of the box, so Modified limits recalculation
        ' to real edits. Clearing it afterward stops a later exit without changes from
        ' recalculating again.
        If txtKyuyoKagenzanGaku.Modified = True Then
            '被保険者の計算対象から除くこととされた者の賃金額又は総報酬額 の値が変わっている場合計算
            CalcBeppyoHtsC06x05x03() '計算処理
            txtKyuyoKagenzanGaku.Modified = False '計算終了後フラグ初期化
        End If

    End Sub

    ''' <summary>
    ''' Each Validated handler below follows the same pattern: recalculate only when its own box's
    ''' Modified flag is set, then clear that flag.
    ''' </summary>
    Private Sub txtTaishokuKyosaiGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTaishokuKyosaiGaku.Validated

        If txtTaishokuKyosaiGaku.Modified = True Then
            '左額⑧に対する0.1に該当する額。 の値が変わっている場合計算
            CalcBeppyoHtsC06x05x03() '計算処理
            txtTaishokuKyosaiGaku.Modified = False '計算終了後フラグ初期化
        End If

    End Sub

    Private Sub txtKakuteiKyufuKigyoNenkinGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKakuteiKyufuKigyoNenkinGaku.Validated

        If txtKakuteiKyufuKigyoNenkinGaku.Modified = True Then
            'Ｇ額。 の値が変わっている場合計算
            CalcBeppyoHtsC06x05x03() '計算処理
            txtKakuteiKyufuKigyoNenkinGaku.Modified = False '計算終了後フラグ初期化
        End If

    End Sub

    Private Sub txtKigyoNenkinGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKigyoNenkinGaku.Validated

        If txtKigyoNenkinGaku.Modified = True Then
            '適格退職年金資産額。 の値が変わっている場合計算
            CalcBeppyoHtsC06x05x03() '計算処理
            txtKigyoNenkinGaku.Modified = False '計算終了後フラグ初期化
        End If

    End Sub

    Private Sub txtKojinNenkinGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKojinNenkinGaku.Validated

        If txtKojinNenkinGaku.Modified = True Then
            'HG額。 の値が変わっている場合計算
            CalcBeppyoHtsC06x05x03() '計算処理
            txtKojinNenkinGaku.Modified = False '計算終了後フラグ初期化
        End If

    End Sub

    Private Sub txtKinroKyufuShintakuGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKinroKyufuShintakuGaku.Validated

        If txtKinroKyufuShintakuGaku.Modified = True Then
            '信託契約額（その一） の値が変わっている場合計算
            CalcBeppyoHtsC06x05x03() '計算処理
            txtKinroKyufuShintakuGaku.Modified = False '計算終了後フラグ初期化
        End If

    End Sub

    Private Sub txtKinroKikinShintakuGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKinroKikinShintakuGaku.Validated

        If txtKinroKikinShintakuGaku.Modified = True Then
            '信託契約額（その二） の値が変わっている場合計算
            CalcBeppyoHtsC06x05x03() '計算処理
            txtKinroKikinShintakuGaku.Modified = False '計算終了後フラグ初期化
        End If

    End Sub

    ''' <summary>
    ''' An edit to txtKoseiKikinSogaku also runs CalcBeppyoHtsC06x05x03 before its flag is cleared.
    ''' </summary>
    Private Sub txtKoseiKikinSogaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKoseiKikinSogaku.Validated

        If txtKoseiKikinSogaku.Modified = True Then
            '厚生年金確定給付企業年金  の値が変わっている場合計算
            CalcBeppyoHtsC06x05x03() '計算処理
            txtKoseiKikinSogaku.Modified = False '計算終了後フラグ初期化
        End If

    End Sub

#End Region

End Class
