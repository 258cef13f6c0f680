' Shows a lookup dialog listing business-type entries from the item-guide master in a sheet of
' three number/name column pairs, and writes the chosen number back to a control on the owning
' input form. Load takes the owner, the display and opener editors and the owner's function-key
' bar from the data holder. It then fills the sheet through SetData and jumps to the entry that
' matches the current text. While the dialog is open, typing in the opener moves the sheet cursor
' through SearchGyoshuNumberPosion, and OK, double-click or the opener's Tab/Enter commit through
' PostGiudeSelectData, which sets IsOKClose. Closing reads that flag to decide whether to move the
' owner's focus, notifies the owner, then drops the control references and disposes the master
' data.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.Data2025

''' <summary>
''' フォーム：事業種目一覧
''' </summary>
<ClassVersion("10.0.0")>
Public Class frmHtsTekiyogakuGyoshuGuide
    Inherits FormBase

#Region "定数"

    ''' <summary>
    ''' 明細部のカラムインデックス
    ''' </summary>
    Public Enum MeisaiColumnIndex
        ''' <summary>業種番号１</summary>
        GyoshuNumber1 = 0
        ''' <summary>業種名１</summary>
        GyoshuName1
        ''' <summary>業種番号２</summary>
        GyoshuNumber2
        ''' <summary>業種名２</summary>
        GyoshuName2
        ''' <summary>業種番号３</summary>
        GyoshuNumber3
        ''' <summary>業種名３</summary>
        GyoshuName3
    End Enum

#End Region

#Region "変数"

    ''' <summary>事業種目データ</summary>
    Private m_HtsKomokuGuide As HtsKomokuGuideData
    ''' <summary>ＯＫボタン押下済フラグ</summary>
    Private m_IsOKClose As Boolean = False
    ''' <summary>セルリーブイベントを通過</summary>
    Private isLeaveCellEvent As Boolean = False

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' en:事業種目データ
    ''' ja:事業種目データ
    ''' </summary>
    ''' <returns>事業種目データ</returns>
    Public ReadOnly Property HtsKomokuGuide() As HtsKomokuGuideData
        Get
            ' Returns the master set loaded in Load, or on first use by GetJigyoshumoku; the
            ' Closing handler disposes it.
            Return Me.m_HtsKomokuGuide
        End Get
    End Property

    ''' <summary>
    ''' en:ＯＫボタン押下済フラグ
    ''' ja:ＯＫボタン押下済フラグ
    ''' </summary>
    ''' <returns>ＯＫボタン押下済フラグ</returns>
    Public Property IsOKClose() As Boolean
        Get
            ' PostGiudeSelectData sets this True once a number has been written to the display
            ' control; Closing reads it to skip its own focus move, and its Finally block resets
            ' it to False.
            Return Me.m_IsOKClose
        End Get
        Set(ByVal value As Boolean)
            Me.m_IsOKClose = value
        End Set
    End Property

#End Region

#Region "オーバーライド処理"

    ''' <summary>
    ''' en:on_processdialogbox The protected ProcessDialogKey method occurs when a key is pressed while the control has focus.
    ''' ja:on_processdialogbox ダイアログキー押下時の処理です。
    ''' </summary>
    ''' <param name="keyData">キー</param>
    ''' <returns>true</returns>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Wraps keyboard focus into the sheet. Shift+Tab or Shift+Enter on OK lands on the sheet's
        ' last cell (third name column, last row), and Tab on Cancel lands on its first cell.
        ' Every other key goes to the base class.
        Try
            If Me.ActiveControl Is Me.btnOK Then
                If keyData = (Keys.Tab Or Keys.Shift) OrElse
                   keyData = (Keys.Return Or Keys.Shift) Then
                    Me.shtTekiyogakuGyoshuGuide.Focus()
                    Me.shtTekiyogakuGyoshuGuide.ActivePosition = New GrapeCity.Win.ElTabelle.Position(MeisaiColumnIndex.GyoshuName3,
                                                                                                      Me.shtTekiyogakuGyoshuGuide.MaxRows - 1)
                Else
                    Return MyBase.ProcessDialogKey(keyData)
                End If
            ElseIf Me.ActiveControl Is Me.btnCancel Then
                If keyData = Keys.Tab Then
                    Me.shtTekiyogakuGyoshuGuide.Focus()
                    Me.shtTekiyogakuGyoshuGuide.ActivePosition = New GrapeCity.Win.ElTabelle.Position(MeisaiColumnIndex.GyoshuNumber1, 0)
                Else
                    Return MyBase.ProcessDialogKey(keyData)
                End If
            Else
                Return MyBase.ProcessDialogKey(keyData)
            End If
            ' The key was used to move into the sheet, so it is reported as handled and the base
            ' class does not move focus again.
            Return True
        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
        ' Reached only after an error has been shown; Nothing converts to False for the Boolean
        ' result, so the key counts as not handled.
        Return Nothing
    End Function
#End Region

    ''' <summary>
    ''' Receives the selected number in PostGiudeSelectData, and supplies the fallback search text
    ''' in Load when the opener is empty.
    ''' </summary>
    Private WithEvents displayControl As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Input on the owner form whose text drives the search; its TextChanged, KeyExit and Leave
    ''' events are handled here, and Closing clears it.
    ''' </summary>
    Private WithEvents openerControl As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Owner's function-key bar, found by the control name uclBaseFunction in Load; its SF2 and SF3
    ''' events page the sheet.
    ''' </summary>
    Private WithEvents parentFunction As Framework.UI.JalnorexFunctionControl

#Region "イベント定義"

    ''' <summary>
    ''' en:frmload The Load method occurs when the form load.
    ''' ja:frmload イベントは、画面表示時に発生します。
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">Para to includes event-specific handler information.</param>
    Private Sub frmHtsTekiyogakuGyoshuGuide_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Centring reads Owner before the holder's ParentForm is assigned below, so the caller
        ' must already have set Owner.
        Try
            '親画面の中央に表示
            Me.Location = New Drawing.Point(Me.Owner.Location.X + ((Me.Owner.Width - Me.Width) \ 2),
                                            Me.Owner.Location.Y + ((Me.Owner.Height - Me.Height) \ 2))

            ' Loads the master set for the current user; SetData reads it to fill the sheet, and
            ' later searches scan the filled sheet.
            Dim businessLogic As New HtsTekiyogakuGyoshuGuideBusinessLogicGW
            Me.m_HtsKomokuGuide = businessLogic.GetData(UserContext)
            ''画面を開く前の処理ホルダの取得
            Dim parentHolder As HtsTekiyogakuGyoshuGuideHolder = DirectCast(Me.DataHolder, HtsTekiyogakuGyoshuGuideHolder)

            ' The holder supplies the caller's form and both editors; the search at the end of
            ' Load reads openerControl, so this block must run first.
            If parentHolder IsNot Nothing Then
                Me.Owner = parentHolder.ParentForm
                Me.displayControl = parentHolder.DisplayControl
                Me.openerControl = parentHolder.OpenerControl
                Me.parentFunction = DirectCast(UIUtil.FindControl(parentHolder.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)
            End If

            '---------------------------------------------------------------------
            'シートタブイベント設定
            '---------------------------------------------------------------------
            Me.shtTekiyogakuGyoshuGuide.Controller.IsMoveOnTab = False
            ' Tab and Enter are turned off in the sheet's own controller so that the KeyDown
            ' handler alone decides cell movement.
            Me.shtTekiyogakuGyoshuGuide.Controller.IsFocusMoveOnEnter = False
            Me.shtTekiyogakuGyoshuGuide.Controller.InitCell()

            ' シートにデータを設定
            SetData()

            ' Prefers the opener's text and falls back to the display control's text. The text is
            ' compared exactly as given, without the two-digit formatting that
            ' SearchGyoshuNumberPosion applies when called with no argument.
            Dim pos As GrapeCity.Win.ElTabelle.Position = Me.SearchGyoshuNumberPosion(If(Not String.IsNullOrEmpty(Me.openerControl.Text), Me.openerControl.Text, Me.displayControl.Text))
            ' (-1, -1) means no match; the cursor then stays where SetData left it.
            If pos.Column <> -1 AndAlso pos.Row <> -1 Then
                Me.shtTekiyogakuGyoshuGuide.ActivePosition = pos
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' en:FileClosing The Closing method occurs when a form is closed.
    ''' ja:FileClosing 画面クローズ時の処理です。
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">Para to includes event-specific handler information.</param>
    Private Sub frmHtsTekiyogakuGyoshuGuide_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

        ' Clearing the opener raises its TextChanged; for empty text the search returns (-1, -1),
        ' so the sheet cursor does not move.
        Try

            ' クローズする場合、エラー記憶されているコントロールの値を消す
            Me.openerControl.Text = String.Empty

            ' 呼出もと画面でデータが設定された場合、クローズする場合、項目を入力順を遷移させる必要がある
            If Me.IsOKClose = False Then
                ' openerControlでEnterKeyが押され、処理が終了される時のカーソル移動
                ' それ以外の移動は業種一覧のKeyDown()にて直接行われる
                If Me.Owner.ActiveControl Is Me.openerControl Then
                    ' Reached only on a close without a committed value while the owner's focus is
                    ' still in the opener; the owner then advances to its next control. The OK and
                    ' double-click paths move focus themselves before closing.
                    CType(Me.Owner, frmHtsTekiyogakumeisaiInput).SetFocusGuideNoNextControl()
                End If
            End If

            ' 呼出もと画面に子画面のクローズを通知
            CType(Me.Owner, FormBase).ChildFormClosed(Me.Name)

        Catch ex As Exception
            ' Errors are shown, and the Finally block below still releases the references unless
            ' the close was cancelled.
            ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            ' References are released only when the close goes ahead. Setting the WithEvents
            ' fields to Nothing also detaches their handlers, and the disposed master set means a
            ' reopened form must load it again.
            If Not e.Cancel Then
                Me.displayControl = Nothing
                Me.openerControl = Nothing
                Me.parentFunction = Nothing
                If Me.m_HtsKomokuGuide IsNot Nothing Then Me.m_HtsKomokuGuide.Dispose()
                Me.IsOKClose = False
            End If
        End Try

    End Sub

    ''' <summary>
    ''' en:shtTekiyogakuGyoshuGuide The Enter method occurs when the input focus enters the control.
    ''' ja:shtTekiyogakuGyoshuGuide シートにフォーカスが入った時の処理です。
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">Para to includes event-specific handler information.</param>
    Private Sub shtTekiyogakuGyoshuGuide_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtTekiyogakuGyoshuGuide.Enter
        ' Focus entering the sheet starts in navigation mode with no editor open; CellClick
        ' switches to string editing.
        Try
            ' シートの入力モードを”セル入力”に設定する。
            shtTekiyogakuGyoshuGuide.EditType = GrapeCity.Win.ElTabelle.EditType.None
        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' en:shtTekiyogakuGyoshuGuide The DoubleClick method occurs when the control is double-clicked.
    ''' ja:shtTekiyogakuGyoshuGuide シートのダブルクリック時の処理です。
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">Para to includes event-specific handler information.</param>
    Private Sub shtTekiyogakuGyoshuGuide_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtTekiyogakuGyoshuGuide.DoubleClick

        ' Same sequence as OK: commit the active cell's number, let the owner advance focus, then
        ' close. Because PostGiudeSelectData sets IsOKClose, Closing skips its own focus move; the
        ' returned flag is not used.
        Try
            Dim postGiudeSelectDataYn As Boolean = False

            ' 選択された項目の内容を呼出画面発生元項目GuideNumberに設定
            postGiudeSelectDataYn = PostGiudeSelectData(True)

            ' 呼出もと画面でデータが設定された場合、クローズする場合、項目を入力順を遷移させる必要がある
            CType(Me.Owner, frmHtsTekiyogakumeisaiInput).SetFocusGuideNoNextControl()

            ' 画面クロース
            Me.Close()

        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' en:shtTekiyogakuGyoshuGuide The LeaveCell method occurs when focus is moved from a cell.
    ''' ja:shtTekiyogakuGyoshuGuide セルからフォーカスが移った時の処理です。
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">Para to includes event-specific handler information.</param>
    Private Sub shtTekiyogakuGyoshuGuide_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) _
        Handles shtTekiyogakuGyoshuGuide.LeaveCell
        ' Marks that the active cell has changed, so CellClick does not open an editor for the
        ' click that selected a new cell.
        Try
            '別のセルにフォーカスが移ったため、入力モードを設定
            isLeaveCellEvent = True
            shtTekiyogakuGyoshuGuide.EditType = GrapeCity.Win.ElTabelle.EditType.None
        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' en:shtTekiyogakuGyoshuGuide The KeyDown method occurs when a key is pressed while the control has focus.
    ''' ja:shtTekiyogakuGyoshuGuide シートでキーが押された時の処理です。
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">Para to includes event-specific handler information.</param>
    Private Sub shtTekiyogakuGyoshuGuide_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtTekiyogakuGyoshuGuide.KeyDown

        ' Replaces the sheet's Tab/Enter movement, turned off in Load, with a pair-by-pair order.
        ' Within a row of a pair, the number comes before the name, then the next row's number. At
        ' the bottom of a pair the cursor jumps to the top of the next pair, and past the last
        ' cell focus leaves the sheet.
        Dim before As GrapeCity.Win.ElTabelle.Position
        Try
            ' 移動前のカーソル位置
            before = Me.shtTekiyogakuGyoshuGuide.ActivePosition

            If e.KeyCode = Keys.Tab OrElse e.KeyCode = Keys.Return Then
                ' Ctrl combinations return early, are not marked handled and keep the sheet's
                ' default behaviour.
                If e.Control Then
                    Return
                End If
                If Not e.Shift Then

                    ' Tab／Enter押下時：まず、前項目に変更がなかったかチェック

                    Select Case before.Column
                        ' Number column: the sheet's Next action moves one cell right, onto the
                        ' matching name.
                        Case MeisaiColumnIndex.GyoshuNumber1
                            '業種番号１→業種名１
                            Me.shtTekiyogakuGyoshuGuide.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.Next)
                        ' Name column: the row below in the same pair's number column, except on
                        ' the last row, where the position is left unchanged for the check below.
                        Case MeisaiColumnIndex.GyoshuName1
                            '業種名１→次の行の業種番号１
                            If (before.Row <> Me.shtTekiyogakuGyoshuGuide.MaxRows - 1) Then
                                Me.shtTekiyogakuGyoshuGuide.ActivePosition = New GrapeCity.Win.ElTabelle.Position(MeisaiColumnIndex.GyoshuNumber1,
                                                                                                                  before.Row + 1)
                            End If
                        Case MeisaiColumnIndex.GyoshuNumber2
                            '業種番号２→業種名２
                            Me.shtTekiyogakuGyoshuGuide.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.Next)
                        Case MeisaiColumnIndex.GyoshuName2
                            '業種名２→次の行の業種番号２
                            If Not (before.Row = Me.shtTekiyogakuGyoshuGuide.MaxRows - 1) Then
                                Me.shtTekiyogakuGyoshuGuide.ActivePosition = New GrapeCity.Win.ElTabelle.Position(MeisaiColumnIndex.GyoshuNumber2,
                                                                                                                  before.Row + 1)
                            End If
                        Case MeisaiColumnIndex.GyoshuNumber3
                            '業種番号３→業種名３
                            Me.shtTekiyogakuGyoshuGuide.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.Next)
                        Case MeisaiColumnIndex.GyoshuName3
                            '業種名３→次の行の業種番号３
                            If (before.Row <> Me.shtTekiyogakuGyoshuGuide.MaxRows - 1) Then
                                Me.shtTekiyogakuGyoshuGuide.ActivePosition = New GrapeCity.Win.ElTabelle.Position(MeisaiColumnIndex.GyoshuNumber3,
                                                                                                                  before.Row + 1)
                            End If
                    End Select

                    ' 前項目に変更がない場合は当項目へ遷移
                    ' ※前項目に変更があった場合は必ず遷移している
                    If before.Equals(Me.shtTekiyogakuGyoshuGuide.ActivePosition) Then
                        ' An unchanged position means the last row of a name column was reached.
                        ' From the third name, focus moves forward out of the sheet; otherwise the
                        ' cursor goes to row 0 of the next column, e.g. (GyoshuName1, 25) goes to
                        ' (GyoshuNumber2, 0) with 26 rows.
                        If before.Column = MeisaiColumnIndex.GyoshuName3 Then
                            ' 最終行の処理ならば次へ（順方向）
                            Me.SelectNextControl(Me.shtTekiyogakuGyoshuGuide, True, True, True, True)
                        Else
                            Me.shtTekiyogakuGyoshuGuide.ActivePosition = New GrapeCity.Win.ElTabelle.Position(before.Column + 1, 0)
                        End If
                    End If
                Else

                    ' Shift＋Tab／Shift＋Enter押下時：まず、前項目に変更がなかったかチェック

                    Select Case (before.Column)
                        ' Shift on a number column: the previous row's name in the same pair,
                        ' unless already on row 0.
                        Case MeisaiColumnIndex.GyoshuNumber1
                            '業種番号１→業種名１（サブセル方向）
                            If before.Row <> 0 Then
                                Me.shtTekiyogakuGyoshuGuide.ActivePosition = New GrapeCity.Win.ElTabelle.Position(MeisaiColumnIndex.GyoshuName1, before.Row - 1)
                            End If
                        ' Shift on a name column: the sheet's Priv action moves one cell left,
                        ' onto the number.
                        Case MeisaiColumnIndex.GyoshuName1
                            '業種名１→業種番号１
                            Me.shtTekiyogakuGyoshuGuide.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.Priv)
                        Case MeisaiColumnIndex.GyoshuNumber2
                            '業種番号２→業種名２（サブセル方向）
                            If before.Row <> 0 Then
                                Me.shtTekiyogakuGyoshuGuide.ActivePosition = New GrapeCity.Win.ElTabelle.Position(MeisaiColumnIndex.GyoshuName2, before.Row - 1)
                            End If
                        Case MeisaiColumnIndex.GyoshuName2
                            '業種名２→業種番号２
                            Me.shtTekiyogakuGyoshuGuide.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.Priv)
                        Case MeisaiColumnIndex.GyoshuNumber3
                            '業種番号３→業種名３（サブセル方向）
                            If (before.Row <> 0) Then
                                Me.shtTekiyogakuGyoshuGuide.ActivePosition = New GrapeCity.Win.ElTabelle.Position(MeisaiColumnIndex.GyoshuName3, before.Row - 1)
                            End If
                        Case MeisaiColumnIndex.GyoshuName3
                            '業種名３→業種番号３
                            Me.shtTekiyogakuGyoshuGuide.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.Priv)
                    End Select

                    ' 前項目に変更がない場合は当項目へ遷移
                    ' ※前項目に変更があった場合は必ず遷移している
                    If (before.Equals(Me.shtTekiyogakuGyoshuGuide.ActivePosition)) Then
                        ' An unchanged position means row 0 of a number column. From the first
                        ' number, focus moves backward out of the sheet; otherwise the cursor goes
                        ' to the previous column's last row, e.g. (GyoshuNumber2, 0) goes to
                        ' (GyoshuName1, 25).
                        If before.Column = MeisaiColumnIndex.GyoshuNumber1 Then
                            ' 最終行の処理ならば前へ（逆方向）
                            Me.SelectNextControl(Me.shtTekiyogakuGyoshuGuide, False, True, True, True)
                        Else
                            Me.shtTekiyogakuGyoshuGuide.ActivePosition = New GrapeCity.Win.ElTabelle.Position(before.Column - 1,
                                                                                                              Me.shtTekiyogakuGyoshuGuide.MaxRows - 1)
                        End If
                    End If
                End If

                ' キーイベントをキャンセル
                e.Handled = True
            End If

        Catch ex As Exception
            ' Errors are only shown, so the key event is then not marked handled.
            ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' en:shtTekiyogakuGyoshuGuide The CellClick method occurs when cell is clicked.
    ''' ja:shtTekiyogakuGyoshuGuide セルのクリック時の処理です。
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">Para to includes event-specific handler information.</param>
    Private Sub shtTekiyogakuGyoshuGuide_CellClick(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.ClickEventArgs) Handles shtTekiyogakuGyoshuGuide.CellClick
        ' When LeaveCell has run since the last click, the click only selects the new cell. A
        ' click on the cell that is already active, while in navigation mode, opens the string
        ' editor.
        Try
            ' シートの入力モードを”セル入力”に設定する。
            If (isLeaveCellEvent = False AndAlso shtTekiyogakuGyoshuGuide.EditType = GrapeCity.Win.ElTabelle.EditType.None) Then
                shtTekiyogakuGyoshuGuide.EditType = GrapeCity.Win.ElTabelle.EditType.StringEdit
            End If
            ' Cleared on every click so that the next click on the same cell can open the editor.
            isLeaveCellEvent = False
        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' en:btnOK The click method occurs when the control is clicked.
    ''' ja:btnOK クリック処理
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">Para to includes event-specific handler information.</param>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Writes the number of the active cell (a name cell maps to its number) to the owner and
        ' moves the owner's focus on before closing. IsOKClose stops Closing from moving focus a
        ' second time.
        Try
            Dim postGiudeSelectDataYn As Boolean = False

            ' 選択された項目の内容を呼出画面発生元項目GuideNumberに設定
            postGiudeSelectDataYn = PostGiudeSelectData(True)

            ' 呼出もと画面でデータが設定された場合、クローズする場合、項目を入力順を遷移させる必要がある
            CType(Me.Owner, frmHtsTekiyogakumeisaiInput).SetFocusGuideNoNextControl()

            ' 画面クロース
            Me.Close()

        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' en:btnCancel The click method occurs when the control is clicked.
    ''' ja:btnCancel クリック処理
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">Para to includes event-specific handler information.</param>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closes without writing a value; IsOKClose stays False, so Closing may advance the
        ' owner's focus if the opener is still active.
        Try
            ' 閉じる場合

            ' 画面クロース
            Me.Close()

        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Commits from the opener's typed text rather than the sheet cursor.
    ''' PostGiudeSelectData(False) searches that number and clears both the opener and the display
    ''' control when it is absent. Only Tab or Enter with a found number asks the owner to move to
    ''' its next control.
    ''' </summary>
    Private Sub openerControl_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles openerControl.KeyExit
        Try
            ' 呼出もと画面側でKeyExitを知らせる
            ' 呼出もと画面でデータが設定された場合、クローズする場合、項目を入力順を遷移させる必要がある

            Dim postGiudeSelectDataYn As Boolean = PostGiudeSelectData(False)

            If e.Key = GrapeCity.Win.Input.ExitKeys.Tab OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                If postGiudeSelectDataYn Then
                    ' 呼出もと画面でデータが設定された場合、クローズする場合、項目を入力順を遷移させる必要がある
                    CType(Me.Owner, frmHtsTekiyogakumeisaiInput).SetFocusGuideNoNextControl()
                End If
            End If
        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the sheet cursor on the entry matching what is typed in the opener; typing 7 searches
    ''' "07". Empty or unmatched text leaves the cursor where it is.
    ''' </summary>
    Private Sub openerControl_TextChanged(sender As Object, e As EventArgs) Handles openerControl.TextChanged
        Try
            Dim searchGyoshuPosion As GrapeCity.Win.ElTabelle.Position = Me.SearchGyoshuNumberPosion()
            If searchGyoshuPosion.Column <> -1 AndAlso searchGyoshuPosion.Row <> -1 Then
                Me.shtTekiyogakuGyoshuGuide.ActivePosition = searchGyoshuPosion
            End If

        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Leaving the opener on the owner form closes this guide through CloseMe.
    ''' </summary>
    Private Sub openerControl_Leave(sender As Object, e As EventArgs) Handles openerControl.Leave
        Try
            ' 画面のクロース処理
            Me.CloseMe()
        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub parentFunction_SF2KeyDown() Handles parentFunction.SF2KeyDown
        Try
            ' Pages down only when the owner's function bar was found and has SF2 enabled.
            If Me.parentFunction Is Nothing OrElse Not Me.parentFunction.SF2Enabled Then
                Exit Sub
            End If

            ' PageDown 処理
            shtTekiyogakuGyoshuGuide.Controller.PageScroll(True)

        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' en:parentFunction_SF3KeyDown The KeyDown method occurs when a key is pressed while the control has focus.
    ''' ja:parentFunction_SF3KeyDown PageUpの処理
    ''' </summary>
    Private Sub parentFunction_SF3KeyDown() Handles parentFunction.SF3KeyDown
        Try
            ' Pages up only when the owner's function bar was found and has SF3 enabled.
            If Me.parentFunction Is Nothing OrElse Not Me.parentFunction.SF3Enabled Then
                Exit Sub
            End If
            ' PageUp 処理
            shtTekiyogakuGyoshuGuide.Controller.PageScroll(False)
        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "【private】内部処理"

    ''' <summary>
    ''' en:SetData The setting data of sheet.
    ''' ja:SetData シートにデータを設定
    ''' </summary>
    Private Sub SetData()

        ' Rows 1 to 25 each get a values copy of row 0, columns 0 to 5, and row 0's height, so
        ' every row starts as a copy of the template row.
        Dim copySourceRange As New GrapeCity.Win.ElTabelle.Range(0, 0, 5, 0)
        ' Write cursor: the number column, its matching name column and the row; it walks down one
        ' pair and then moves to the next pair.
        Dim paste_source_column As Integer = MeisaiColumnIndex.GyoshuNumber1
        Dim paste_dest_column As Integer = MeisaiColumnIndex.GyoshuName1
        Dim paste_source_row As Integer = 0
        Dim masterRows As HtsKomokuGuideData.M_HtsKomokuGuideRow()

        ' 行数を変更
        Me.shtTekiyogakuGyoshuGuide.MaxRows = 26

        ' 行単位で処理を行う
        For row As Integer = 1 To Me.shtTekiyogakuGyoshuGuide.MaxRows - 1
            '改行時に下部行に項目行をコピーする
            Me.shtTekiyogakuGyoshuGuide.Copy(Me.shtTekiyogakuGyoshuGuide, copySourceRange, New GrapeCity.Win.ElTabelle.Position(0, row), GrapeCity.Win.ElTabelle.DataTransferMode.Values)
            Me.shtTekiyogakuGyoshuGuide.Rows(row).Height = Me.shtTekiyogakuGyoshuGuide.Rows(0).Height
        Next row

        'セル設定初期化
        Me.shtTekiyogakuGyoshuGuide.Controller.InitCell()

        ' マスターから取得データを取得
        masterRows = DirectCast(Me.HtsKomokuGuide.M_HtsKomokuGuide.Select("KomokuGuideNumber = 1", "GuideNumber"), HtsKomokuGuideData.M_HtsKomokuGuideRow())

        '-------------------------------
        'シートに値を代入する
        '-------------------------------
        If (masterRows IsNot Nothing) Then
            ' The master rows are those with KomokuGuideNumber 1, in ascending GuideNumber order,
            ' and they fill the sheet column-major. Entries 0 to 25 go down the first pair, 26 to
            ' 51 the second and 52 to 77 the third; entry 30, for example, lands on row 4 of the
            ' second pair.
            For ii As Integer = 0 To masterRows.Length - 1
                ' 業種番号を書く
                Me.shtTekiyogakuGyoshuGuide.SetDBValue(New GrapeCity.Win.ElTabelle.Position(paste_source_column, paste_source_row),
                                                       masterRows(ii).GuideNumber, False, False, "オーバーフローが発生しました。")
                '業種名を書く
                Me.shtTekiyogakuGyoshuGuide.SetDBValue(New GrapeCity.Win.ElTabelle.Position(paste_dest_column, paste_source_row),
                                                       masterRows(ii).GuideItem, False, False, "オーバーフローが発生しました。")

                ' 行が最終まで来た場合
                If (paste_source_row = Me.shtTekiyogakuGyoshuGuide.MaxRows - 1) Then
                    ' 最終行まで来た場合、列をスライドして最初の行より開始する
                    paste_source_row = 0
                    ' After the last row of a pair the row wraps to 0 and the column pair
                    ' advances, first to second and second to third.
                    Select Case paste_source_column
                        Case MeisaiColumnIndex.GyoshuNumber1
                            paste_source_column = MeisaiColumnIndex.GyoshuNumber2
                            paste_dest_column = MeisaiColumnIndex.GyoshuName2
                        Case MeisaiColumnIndex.GyoshuNumber2
                            paste_source_column = MeisaiColumnIndex.GyoshuNumber3
                            paste_dest_column = MeisaiColumnIndex.GyoshuName3
                    End Select
                Else
                    ' Otherwise the next entry goes one row lower in the same pair.
                    paste_source_row += 1
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' en:SearchGyoshuTextPosion The search input textbox for location display sheet indicating where the data be found
    ''' ja:SearchGyoshuTextPosionシートデータ入力エリアのテキスト（業種番号）と一致する業種番号の位置を調べて返す
    ''' </summary>
    ''' <returns>Position</returns>
    Private Function SearchGyoshuNumberPosion(Optional ByVal searchGyoshuNumber As String = "") As GrapeCity.Win.ElTabelle.Position
        ' カーソル位置
        Dim paste_source_column As Integer = MeisaiColumnIndex.GyoshuNumber1
        ' Scans only the number columns, top to bottom within a pair and pair by pair, and returns
        ' the first cell whose text equals the search string exactly.
        Dim paste_source_row As Integer = 0

        ' セルを行列２重ループで順番にスキャン
        If searchGyoshuNumber.Equals(String.Empty) Then
            ' With no argument the opener's text is used; empty text returns the not-found
            ' position (-1, -1).
            If Me.openerControl.Text.Equals(String.Empty) AndAlso Not IsNumeric(Me.openerControl.Text) Then
                Return New GrapeCity.Win.ElTabelle.Position(-1, -1)
            End If

            ' Converts the text to an integer and formats it with two digits, so "5" is searched
            ' as "05".
            searchGyoshuNumber = Format(CType(Me.openerControl.Text, Integer), "00")
        End If

        ' The loop ends after the third number column. A completed For leaves the row counter at
        ' MaxRows (26), and no branch below changes the third column, so the While test fails.
        ' After the first two columns the row resets to 0 and the scan continues.
        Do
            For paste_source_row = 0 To Me.shtTekiyogakuGyoshuGuide.MaxRows - 1
                If (Me.shtTekiyogakuGyoshuGuide.Item(paste_source_column, paste_source_row).Text.Equals(searchGyoshuNumber)) Then
                    ' テキスト一致した場合終了
                    Return New GrapeCity.Win.ElTabelle.Position(paste_source_column, paste_source_row)
                End If
            Next

            ' 次の列へシフト
            Select Case (paste_source_column)
                Case MeisaiColumnIndex.GyoshuNumber1
                    ' 列を２つ進めて行を初期化
                    paste_source_column = MeisaiColumnIndex.GyoshuNumber2
                    paste_source_row = 0
                Case MeisaiColumnIndex.GyoshuNumber2
                    ' 列を２つ進めて行を初期化
                    paste_source_column = MeisaiColumnIndex.GyoshuNumber3
                    paste_source_row = 0
            End Select

        Loop While (paste_source_column <> MeisaiColumnIndex.GyoshuNumber3 OrElse paste_source_row <> Me.shtTekiyogakuGyoshuGuide.MaxRows)
        ' ループの条件として、最後列（かつ最後行）になるまで、のみセット
        Return New GrapeCity.Win.ElTabelle.Position(-1, -1)

    End Function

    ''' <summary>
    ''' en:選択された明細行の業種番号をopenerControlに書き込む
    ''' ja:選択された明細行の業種番号をopenerControlに書き込む
    ''' </summary>
    Private Function PostGiudeSelectData(ByVal postKbn As Boolean) As Boolean
        ' Returns True after writing a found number to the display control, also clearing the
        ' opener when committing from the sheet. Returns False after clearing both controls.
        Dim selectedPosition As GrapeCity.Win.ElTabelle.Position
        ' True takes the sheet's active cell; a name cell maps to the number on its left, e.g.
        ' (GyoshuName3, 4) becomes (GyoshuNumber3, 4).
        If postKbn Then
            'データの設定も含まれている場合
            'リターンキーが押下されている場合
            selectedPosition = Me.shtTekiyogakuGyoshuGuide.ActivePosition
            Select Case selectedPosition.Column
                Case MeisaiColumnIndex.GyoshuName1,
                    MeisaiColumnIndex.GyoshuName2,
                    MeisaiColumnIndex.GyoshuName3
                    selectedPosition = New GrapeCity.Win.ElTabelle.Position(selectedPosition.Column - 1, selectedPosition.Row)
            End Select
            ' privateの場で番号のhit検索がすでにされているのでリターン　それ以外（ダブルクリックなど）　でもメイン処理のための検索を行う
        Else
            ' False looks up the opener's typed text instead of using the cursor.
            selectedPosition = Me.SearchGyoshuNumberPosion()
        End If
        If (selectedPosition.Column <> -1 AndAlso selectedPosition.Row <> -1) Then
            ' Rangeから値を作成する
            If postKbn Then
                ' Committing from the sheet clears the opener so only the display control holds
                ' the value; the keyboard path leaves the opener text in place.
                Me.openerControl.DBValue = DBNull.Value
            End If
            ' Writes the cell's DB value rather than its display text.
            Me.displayControl.DBValue = Me.shtTekiyogakuGyoshuGuide.GetDBValue(selectedPosition)
            ' OK処理された場合、画面破棄を呼び出した画面で行わないため
            Me.IsOKClose = True
            ' IsOKClose is set just before this so Closing leaves the owner's focus alone.
            Return True
        Else
            ' 両方クリアにしている
            Me.openerControl.DBValue = DBNull.Value
            ' Both editors end up empty when the typed number is not in the list.
            Me.displayControl.DBValue = DBNull.Value
            Return False
        End If
    End Function

    ''' <summary>
    ''' en:GetJigyoshumoku The Get作業項目内容 method occurs when a Get作業項目内容 from Another form.
    ''' ja:GetJigyoshumoku 別画面からの作業項目内容を取得
    ''' </summary>
    ''' <param name="usercontext">ユーザーコンテキスト</param>
    ''' <param name="gyoshuNumber">gyoshuNumber master項目取得キー値</param>
    ''' <returns>作業項目内容</returns>
    Public Function GetJigyoshumoku(ByVal usercontext As UserContextData, ByVal gyoshuNumber As Integer) As String
        ' Looks up a name without showing the form. The master set is loaded on first use and
        ' reused afterwards, and the filter keeps to KomokuGuideNumber 1 as SetData does. Returns
        ' the first matching GuideItem, or an empty string when no row has that GuideNumber.
        Dim selectedString As String
        ' マスターから取得データを取得
        Dim businesslogic As New HtsTekiyogakuGyoshuGuideBusinessLogicGW
        If (Me.m_HtsKomokuGuide Is Nothing) Then Me.m_HtsKomokuGuide = businesslogic.GetData(usercontext)
        ' The integer goes into the filter as a plain literal, so 12 gives "KomokuGuideNumber = 1
        ' AND GuideNumber = 12".
        selectedString = String.Format("KomokuGuideNumber = 1 AND GuideNumber = {0}", gyoshuNumber)
        Dim tryTekiyogakuRows As HtsKomokuGuideData.M_HtsKomokuGuideRow() =
                DirectCast(Me.HtsKomokuGuide.M_HtsKomokuGuide.Select(selectedString), HtsKomokuGuideData.M_HtsKomokuGuideRow())
        If (tryTekiyogakuRows.Length = 0) Then
            Return String.Empty
        Else
            Return tryTekiyogakuRows(0).GuideItem
        End If
    End Function

#End Region

End Class
