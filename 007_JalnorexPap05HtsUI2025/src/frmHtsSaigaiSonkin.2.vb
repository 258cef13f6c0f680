' Drives one page of a tree-navigated form whose sheet shtSaigaiSonkinMeisai repeats blocks of
' ColumnCount columns over rows 0 to 13. Leaving the page runs PageCheck and then PageSave, which
' reads the controls with GetData and recalculates with CalcControl. Entering the page
' recalculates all data, shows it with SetData and unlocks F9. MyLoad gives every block the first
' block's column widths and a shared era editor on row 3. The key and cell handlers then steer
' Enter/Tab through each block and check the split date on row 3, and Leave recalculates totals
' with CalcBeppyo after an amount row changed.
Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors
Imports Jalnorex.Pap05.Hts.Data2025.HtsConst

Partial Public Class frmHtsSaigaiSonkin
    Inherits frmHtsTreePageBase

#Region "プロパティ"

    ''' <summary>
    ''' 親ウィンドウで作成した入力領域を保持したデータにアクセスするプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Private ReadOnly Property ShinkokushoInputData As HtsShinkokushoInputData
        Get
            ' CType throws InvalidCastException when HtsData holds another type, rather than
            ' returning Nothing.
            Return CType(HtsData, HtsShinkokushoInputData)
        End Get
    End Property

#End Region

#Region "メソッドの実装"

    ''' <summary>
    ''' A True result from PageCheck is returned at once and nothing is saved. Otherwise the data is
    ''' saved, date errors are cleared and F9 is locked, and the function ends returning the default
    ''' False.
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            If PageCheck() Then
                Return True
            End If

            PageSave()

            '既存行の期間エラーを消す
            DateClearErrorBySheet(True, shtSaigaiSonkinMeisai.ActivePosition)

            '機能ボタンをロック(JCPG)
            SetF9KeyDisable()

        Catch ex As Exception
            ' After an exception is shown, the function also ends returning the default False.
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try
    End Function

    ''' <summary>
    ''' Totals are recalculated before SetData, so the controls show the computed values before F9
    ''' is unlocked and the cursor is placed.
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        Try
            '未入力の計算を実施
            HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)

            '1ページ目に表示されるデータを表示する
            SetData(True)

            '機能ボタンをアンロック(JCPG)
            SetF9KeyEnable()

            '1行目のＧー３にカーソルを置く
            txtTokiKuriireGaku.Select()

        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Gives the same result as MyBase.PageCheck(); a True result makes PageBeforeSelect return
    ''' before saving.
    ''' </summary>
    Protected Overrides Function PageCheck() As Boolean

        ' 基本的なページチェックを実行する
        If MyBase.PageCheck() Then
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' GetData must fill the data object before CalcControl recalculates from it. No Return is
    ''' written, so the result is always the default False.
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean

        'データ取得処理
        GetData(True)

        '再計算
        CalcControl()

    End Function

    ''' <summary>
    ''' キー入力イベント
    '''  確定ボタンでShift＋Tab/Shift＋Enter・・・シート最終ブロックへ移動
    ''' </summary>
    ''' <param name="keyData">押されたキー情報</param>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        'フォーカスが確定ボタンのときShift＋Tab/Shift＋Enterでシート最終ブロックへ移動
        If ActiveControl.Name = btnAffirmation.Name Then

            If keyData = (Keys.Tab Or Keys.Shift) OrElse keyData = (Keys.Enter Or Keys.Shift) Then
                ' Lands on row 13 of the last block's first column, e.g. (16, 13) with MaxColumns
                ' 24 and ColumnCount 8. This is the reverse of the forward exit in the KeyDown
                ' handler.
                shtSaigaiSonkinMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.Position(shtSaigaiSonkinMeisai.MaxColumns - ColumnCount, 13)
                shtSaigaiSonkinMeisai.Focus()
            Else
                Return MyBase.ProcessDialogKey(keyData)
            End If

            ' True marks the key as consumed, so WinForms does not also move focus backward.
            Return True
        End If

        Return MyBase.ProcessDialogKey(keyData)

    End Function

#Region "イベントメソッド"

    Private Sub MyLoad(sender As Object, e As EventArgs) _
        Handles MyBase.Load
        Try
            '再計算時に下段に移動しないよう設定
            shtSaigaiSonkinMeisai.Controller.IsFocusMoveOnEnter = False
            shtSaigaiSonkinMeisai.Controller.IsCellMoveOnTab = True
            shtSaigaiSonkinMeisai.Controller.IsMoveOnTab = False

            '2行目入力時カーソルがシート先頭に移動するよう設定
            shtSaigaiSonkinMeisai.Controller.InitCell()

            'ガイドタイトル設定
            guiShurui.GuideTitle = HtsGuideObserver.GetKomokuGuideTitle(UserContext, ShinkokushoInputData.CmmKomokuGuideData, HtsGuideObserver.KomokuGuideShurui.ShuruiB16)
            ' オブザーバーをセット
            guiShuruiObserver = New HtsGuideObserver(Me, guiShurui)

            '再描画を停止
            'EnableRedraw = Falseによるテーブルロストを防ぐ。
            shtSaigaiSonkinMeisai.Redraw = False

            'No.列と開始期間の幅を考慮したエラーメッセージ配置位置指定するクラスにセット
            Dim editor As SuperiorComboEditor = SheetEraComboBoxEditor(shtSaigaiSonkinMeisai.Columns(0).Width + shtSaigaiSonkinMeisai.Columns(1).Width)

            '１ブロック（８列）ずつ
            For col As Integer = 0 To shtSaigaiSonkinMeisai.MaxColumns - 1 Step ColumnCount
                '１ブロック分のセル（１列目から８列目）
                For n As Integer = 0 To 7
                    ' Block 0 is the template: for col = 8, columns 8 to 15 get the widths of
                    ' columns 0 to 7, and for col = 0 each width is copied onto itself.
                    shtSaigaiSonkinMeisai.Columns(col + n).Width = shtSaigaiSonkinMeisai.Columns(n).Width
                Next n

                'JCI126で指定されたデータタイプ設定
                shtSaigaiSonkinMeisai(col, 3).Editor = editor
            Next

            '再描画を開始
            shtSaigaiSonkinMeisai.Redraw = True

            ' Shift+Enter while this button has focus is routed to the sheet by ProcessDialogKey.
            btnAffirmation.MoveShiftEnter = False

        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' シートのセルの値が通知された際に発生する
    ''' </summary>
    Private Sub shtSaigaiSonkinMeisai_CellNotify(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtSaigaiSonkinMeisai.CellNotify
        Try
            Dim position As GrapeCity.Win.ElTabelle.Position
            ' The active cell is used as the notifying cell in both branches.
            position = shtSaigaiSonkinMeisai.ActivePosition
            Select Case e.Name
                Case GrapeCity.Win.ElTabelle.CellNotifyEvents.BeginEdit
                    '小口番号の入力制限データタイプを全セル設定後先頭セル以外で発生する場合があり小口番号セル以外の処理からスルーさせる
                    If position.Row = 3 AndAlso position.Column Mod ColumnCount = 0 Then
                        '列幅を考慮したエラーメッセージ配置位置指定する為
                        shtSaigaiSonkinMeisai(position.Column, position.Row).Text = shtSaigaiSonkinMeisai.ActiveCell.Text
                    End If
                Case GrapeCity.Win.ElTabelle.CellNotifyEvents.TextChanged
                    ' Only row 3 holds the split date. A change at offset 2, 4 or 6 within a block
                    ' checks the parts at the lower offsets of the same block.
                    If position.Row = 3 Then
                        '年月日間にカーソルが移った場合、前の入力可能項目に入力されている値の有効性を判断する
                        Select Case position.Column Mod ColumnCount
                            Case 2
                                ' E.g. with ColumnCount 8, a change at column 10 checks column 8,
                                ' and a change at column 14 passes columns 8, 10 and 12 to the day
                                ' check.
                                SheetYearTextChanged(shtSaigaiSonkinMeisai, position.Column - 2)     'JCITET-1582
                            Case 4
                                SheetMonthTextChanged(shtSaigaiSonkinMeisai, position.Column - 4, position.Column - 2)  'JCITET-1582
                            Case 6
                                SheetDayTextChanged(shtSaigaiSonkinMeisai, position.Column - 6, position.Column - 4, position.Column - 2)  'JCITET-1582
                        End Select
                    End If
            End Select
        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every entry into the sheet, before the per-cell handling in EnteredCell.
    ''' </summary>
    Private Sub shtSaigaiSonkinMeisai_Enter(sender As Object, e As EventArgs) Handles shtSaigaiSonkinMeisai.Enter
        Try
            '機能ボタンの設定
            EstablishFunctionButton()

        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub shtSaigaiSonkinMeisai_EnteredCell(ByVal sender As Object, ByVal e As EventArgs) Handles shtSaigaiSonkinMeisai.EnteredCell
        Try
            ' isPrevControlFocusKbn is set outside this file. It is cleared here, so only the
            ' first cell entry after it is set cancels the buttons, and later entries establish
            ' them.
            If isPrevControlFocusKbn Then
                '機能ボタン/ガイドの解除(連続フォーカス)
                CancellationFunctionButton()
                isPrevControlFocusKbn = False
            Else
                '機能ボタンのアンロック(同一コントロール)
                EstablishFunctionButton()
            End If

        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    '''  セル編集状態遷移する直前に発生するイベント　セル位置に応じたガイドボタンのコントロール　
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtSaigaiSonkinMeisai_EnterEdit(sender As Object, e As EnterEditEventArgs) Handles shtSaigaiSonkinMeisai.EnterEdit
        Try

            ' The guide is set only for row 0 at a block's first column and only while
            ' isDispGuiKbn is False, but SetScroll follows the row for every cell.
            If shtSaigaiSonkinMeisai.ActivePosition.Row = 0 Then
                If shtSaigaiSonkinMeisai.ActivePosition.Column Mod ColumnCount = 0 AndAlso Not isDispGuiKbn Then
                    'プロジェクト情報シートのアクティブセルが開始期間
                    '機能ボタン/ガイドの設定
                    EstablishFunctionButtonGuide()
                End If
            End If
            SetScroll(shtSaigaiSonkinMeisai.ActivePosition.Row)

        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' シートのキーが押された時に発生する
    ''' </summary>
    Private Sub shtSaigaiSonkinMeisai_KeyDown(sender As Object, e As KeyEventArgs) Handles shtSaigaiSonkinMeisai.KeyDown

        Dim column As Integer = shtSaigaiSonkinMeisai.ActivePosition.Column
        Dim row As Integer = shtSaigaiSonkinMeisai.ActivePosition.Row

        ' Ctrl+Enter and Ctrl+Tab fall through to the sheet's default handling. Every other
        ' Enter/Tab path except the row 0 block-start exit sets Handled, so the sheet does not
        ' move the cursor a second time.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab Then
            If e.Control Then
                Exit Sub
            End If

            ' Forward from row 13 of the last block leaves the sheet. From row 13 of any other
            ' block it jumps to row 0 of the next block, e.g. (0, 13) to (8, 0) with ColumnCount
            ' 8.
            If row = 13 AndAlso column = shtSaigaiSonkinMeisai.MaxColumns - ColumnCount AndAlso Not e.Shift Then
                'tabの場合のみ次のコントロールに移動 そのほかはシート内移動のため処理に回す
                Me.SelectNextControl(shtSaigaiSonkinMeisai, True, True, True, True)
            ElseIf row = 13 AndAlso Not e.Shift Then
                shtSaigaiSonkinMeisai.ActivePosition = New Position(column + ColumnCount, 0)
            ElseIf row = 0 AndAlso column Mod ColumnCount = 0 Then
                ' Handled stays False here, so the sheet moves the cursor itself.
                Exit Sub
            ElseIf row = 0 AndAlso column Mod ColumnCount = 1 AndAlso e.Shift Then
                shtSaigaiSonkinMeisai.ActivePosition = New Position(column - 1, 0)
            ElseIf row = 1 AndAlso e.Shift Then
                ' Backward from row 1 goes to row 0 one column to the right, e.g. (8, 1) to (9,
                ' 0). A further Shift from there reaches (8, 0).
                shtSaigaiSonkinMeisai.ActivePosition = New Position(column + 1, 0)
            ElseIf row = 3 AndAlso column Mod ColumnCount <> 6 AndAlso Not e.Shift Then
                ' On row 3 the cursor moves across columns: forward up to offset 6 and backward
                ' down to offset 0. At those ends the general row moves below apply.
                shtSaigaiSonkinMeisai.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.NextColumnWrap)
            ElseIf row = 3 AndAlso column Mod ColumnCount <> 0 AndAlso e.Shift Then
                shtSaigaiSonkinMeisai.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.PreviousColumnWrap)
            ElseIf row = 4 AndAlso e.Shift Then
                ' Backward from row 4 returns to row 3 six columns to the right, e.g. (8, 4) to
                ' (14, 3).
                shtSaigaiSonkinMeisai.ActivePosition = New Position(column + 6, row - 1)
            ElseIf e.Shift Then
                shtSaigaiSonkinMeisai.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.PreviousRowWrap)
            Else
                shtSaigaiSonkinMeisai.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.NextRowWrap)
            End If
            e.Handled = True

        ElseIf (row = 4 AndAlso e.KeyCode = Keys.Up) Then
            ' Up from row 4 and Down from row 2 both land on row 3 in the same column.
            shtSaigaiSonkinMeisai.ActivePosition = New Position(column, 3)
            e.Handled = True
        ElseIf (row = 2 AndAlso e.KeyCode = Keys.Down) Then
            shtSaigaiSonkinMeisai.ActivePosition = New Position(column, 3)
            e.Handled = True
        ElseIf (row = 3 AndAlso column Mod ColumnCount = 0 AndAlso e.KeyCode = Keys.Delete) Then
            'シートの入力制限に起因するDELボタンによる行クリアの対応
            shtSaigaiSonkinMeisai.ActiveCell.Value = Nothing

        End If
    End Sub

    ''' <summary>
    ''' シートのキー押下時に発生する
    ''' </summary>
    Private Sub shtSaigaiSonkinMeisai_KeyPress(sender As Object, e As KeyPressEventArgs) Handles shtSaigaiSonkinMeisai.KeyPress
        Try
            Dim position As GrapeCity.Win.ElTabelle.Position
            position = shtSaigaiSonkinMeisai.ActivePosition
            '開始期間を列幅を考慮したエラーメッセージ配置位置指定するクラスにセット
            If position.Row = 3 AndAlso position.Column Mod ColumnCount = 0 Then
                ' SheetEraKeyPress decides whether the key is swallowed, and only for row 3 at a
                ' block's first column. Every other cell keeps the default key handling.
                e.Handled = SheetEraKeyPress(shtSaigaiSonkinMeisai, e)
            End If

        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub shtSaigaiSonkinMeisai_Leave(sender As Object, e As EventArgs) Handles shtSaigaiSonkinMeisai.Leave
        Try
            ' Releases the guide for the same row 0 block-start cell on which EnterEdit sets it.
            If shtSaigaiSonkinMeisai.ActivePosition.Row = 0 Then
                If shtSaigaiSonkinMeisai.ActivePosition.Column Mod ColumnCount = 0 Then
                    'プロジェクト情報シートのアクティブセルが開始期間
                    '機能ボタン/ガイドの解除
                    CancellationFunctionButtonGuide()
                End If
            End If

            '指定されたセルの期間を検査する
            Dim position As GrapeCity.Win.ElTabelle.Position = shtSaigaiSonkinMeisai.ActivePosition
            ' A result above -1 sends focus back to the sheet and skips the button release and the
            ' total recalculation below. Only -1 or lower lets the exit proceed.
            Dim iCheck As Integer = ValidDateBySheet(False, position)
            If -1 < iCheck Then
                'シートにフォーカスを戻す
                shtSaigaiSonkinMeisai.Focus()
                Exit Sub
            End If

            '機能ボタン/ガイドを解除する
            CancellationFunctionButton()
            '	合計額計算前
            If position.Row = 4 OrElse position.Row = 5 OrElse position.Row = 7 OrElse position.Row = 8 OrElse
               position.Row = 9 OrElse position.Row = 10 OrElse position.Row = 13 Then
                ' Totals are recalculated only when the sheet was modified, and never while Redraw
                ' is False.
                If shtSaigaiSonkinMeisai.Modified AndAlso shtSaigaiSonkinMeisai.Redraw Then
                    '費用額合算の計算
                    CalcBeppyo()

                End If
            End If

        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try
    End Sub
#End Region

End Class
