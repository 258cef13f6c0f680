' Drives a spreadsheet-style detail sheet, shtMeisai, in which each entry fills a block of
' ColumnCount columns. The first data block starts at column 8, and row 0 of each block holds its
' sequence number. Cell enter and leave events switch a shared function-key bar on and off: row 2
' of a block gets the guide keys and row 10 gets the F5 overwrite toggle. The key handler replaces
' the sheet's own Enter/Tab movement with a fixed route through rows 1 to 10. F6, F7 and F8 add,
' insert and delete blocks while isFunctionShoriKbn is held true, so the overwrite-check event
' does not recalculate in the middle of a change.
Imports Jalnorex.Pap05.Framework.Const
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.UI2025.HtsData2025Proxy
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors
Imports GrapeCity.Win.Input

Partial Public Class frmHtsB06x15
    Inherits frmHtsTreePageBase

#Region "変数"

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' 申告書入力データ
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData As HtsShinkokushoInputData
        Get
            ' DirectCast throws InvalidCastException when HtsData holds another type, so every
            ' member that reads this property relies on the page being bound to
            ' HtsShinkokushoInputData.
            Return DirectCast(HtsData, HtsShinkokushoInputData)
        End Get
    End Property

#End Region

#Region "イベントプロシージャー"

    ''' <summary>
    ''' Formロードを捕捉します。
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub MyLoad(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ' Any exception during setup is shown in an error box instead of escaping the Load event.
        Try
            'シート入力モード設定
            shtMeisai.Controller.IsFocusMoveOnEnter = False
            ' Tab moves between cells but not out of the sheet; leaving the sheet and the Enter
            ' route are decided in shtMeisai_KeyDown.
            shtMeisai.Controller.IsCellMoveOnTab = True
            shtMeisai.Controller.IsMoveOnTab = False
            shtMeisai.Controller.InitCell()

            ' Reads the input data through ShinkokushoInputData, so HtsData must already be set
            ' when the form loads.
            Me.guiShurui.GuideTitle = HtsGuideObserver.GetKomokuGuideTitle(
            UserContext, Me.ShinkokushoInputData.CmmKomokuGuideData,
            HtsGuideObserver.KomokuGuideShurui.ShuruiB16)


            ' The observer is created only here, so ShowGuidShurui can display the guide only
            ' after Load has run.
            guiShuruiObserver = New HtsGuideObserver(Me, guiShurui)


            Try
                ' Redraw is turned off so the width and editor changes repaint once; the inner
                ' Finally turns it back on even if a step fails.
                shtMeisai.Redraw = False

                ' A single era-combo editor, as wide as columns 0 and 1 together, is shared by the
                ' date cells of every block.
                Dim sbcNengatsuHi As SuperiorComboEditor = HtsCommon.
                    SheetEraComboBoxEditor(shtMeisai.Columns(0).Width + shtMeisai.Columns(1).Width)

                ' Steps through the block starts 0, ColumnCount, 2×ColumnCount and so on, copying
                ' the widths of columns 0 to 7 to the same offsets in each block. Example with
                ' ColumnCount 8: column 19 (block 16, offset 3) takes column 3's width.
                For i As Integer = 0 To shtMeisai.MaxColumns - 1 Step ColumnCount
                    For inx As Integer = 0 To 7
                        shtMeisai.Columns(i + inx).Width = shtMeisai.Columns(inx).Width
                    Next inx

                    ' The indexer is (column, row), so the first column of each block on rows 5
                    ' and 6 gets the era combo. These are the cells that Delete clears in
                    ' shtMeisai_KeyDown.
                    shtMeisai(i, 5).Editor = sbcNengatsuHi
                    shtMeisai(i, 6).Editor = sbcNengatsuHi

                Next

            Finally
                shtMeisai.Redraw = True
            End Try
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F6、F7、F8ファンクションキーを押下可能にする処理を実装します。
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <remarks></remarks>
    Private Sub EstablishFunctionButton(ByVal sender As Object)

        Try
            ' The function-key bar is looked up on the parent form by name on every call.
            Dim uclBaseFunction As JalnorexFunctionControl = UIUtil.FindControl(Me.ParentForm, "uclBaseFunction")
            Dim ctl As Control

            ' If the sender is not a Control, the method returns before any key is enabled.
            If TypeOf sender Is Control Then

                ctl = DirectCast(sender, Control)

            Else
                Return

            End If

            ' Enables the five keys whose handlers are shtMeisai_F6KeyDown, F7, F8, SF6 and SF7.
            ' Each handler checks its own Enabled flag first, so these settings decide whether a
            ' key press does anything.
            uclBaseFunction.F6Enabled = True
            uclBaseFunction.F7Enabled = True
            uclBaseFunction.F8Enabled = True
            uclBaseFunction.SF6Enabled = True
            uclBaseFunction.SF7Enabled = True

            uclBaseFunction.F6KeyText = "列追加"
            uclBaseFunction.F7KeyText = "列挿入"
            uclBaseFunction.F8KeyText = "列削除"
            uclBaseFunction.SF6KeyText = "明細前進"
            uclBaseFunction.SF7KeyText = "明細後退"


        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' F6、F7、F8ファンクションキーを押下不可にする処理を実装します。
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <remarks></remarks>
    Private Sub CancellationFunctionButton(ByVal sender As Object)

        ' Reverses EstablishFunctionButton by clearing the labels and disabling the same five
        ' keys. If the sender is not a Control, the bar is left unchanged.
        Dim uclBaseFunction As JalnorexFunctionControl = UIUtil.FindControl(Me.ParentForm, "uclBaseFunction")
        Dim ctl As Control

        If TypeOf sender Is Control Then

            ctl = DirectCast(sender, Control)

            With uclBaseFunction
                .F6KeyText = String.Empty
                .F7KeyText = String.Empty
                .F8KeyText = String.Empty
                .SF6KeyText = String.Empty
                .SF7KeyText = String.Empty
                .F6Enabled = False
                .F7Enabled = False
                .F8Enabled = False
                .SF6Enabled = False
                .SF7Enabled = False
            End With

        End If

    End Sub

    ''' <summary>
    ''' 案内（SF2, SF3）を実行可能にする関数を追加します。
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <remarks></remarks>
    Private Sub EstablishFunctionButtonGuide(ByVal sender As Object)

        Try
            Dim uclBaseFunction As JalnorexFunctionControl = UIUtil.FindControl(Me.ParentForm, "uclBaseFunction")
            Dim ctl As Control

            ' If the sender is not a Control, the method returns before the guide keys or the
            ' guide are shown.
            If TypeOf sender Is Control Then
                ctl = DirectCast(sender, Control)
            Else
                Return
            End If

            With uclBaseFunction
                .SF2Enabled = True
                .SF3Enabled = True
                .SF2KeyText = "案内前進"
                .SF3KeyText = "案内後退"
                ' The IME is turned off on the guide cell, and the guide list opens as soon as the
                ' cell is entered.
                shtMeisai.ActiveCell.ImeMode = ImeMode.Disable
                ShowGuidShurui()
            End With

        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 案内（SF2, SF3）を実行不可にする関数を追加します。
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <remarks></remarks>
    Private Sub CancellationFunctionButtonGuide(ByVal sender As Object)

        ' Mirrors EstablishFunctionButtonGuide by disabling and blanking only SF2 and SF3.
        Dim uclBaseFunction As JalnorexFunctionControl = UIUtil.FindControl(Me.ParentForm, "uclBaseFunction")
        Dim ctl As Control

        If TypeOf sender Is Control Then

            ctl = DirectCast(sender, Control)

            With uclBaseFunction
                .SF2KeyText = String.Empty
                .SF3KeyText = String.Empty
                .SF2Enabled = False
                .SF3Enabled = False
            End With
        End If

    End Sub

    ''' <summary>
    ''' 上書ボタンの実行可能、実行不可を設定します。
    ''' </summary>
    ''' <param name="isEnabled">使用状態</param>
    ''' <remarks></remarks>
    Private Sub EstablishFunctionButtonUwagaki(ByVal isEnabled As Boolean)

        ' The F5 label and its enabled state always change together. The method is called with
        ' True when row 10 is entered and with False when it is left.
        If isEnabled Then
            UclBaseFunction.F5KeyText = "上書切替"
            UclBaseFunction.F5Enabled = True
        Else
            UclBaseFunction.F5KeyText = String.Empty
            UclBaseFunction.F5Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' セルに入力モードが設定されたとき、設定モードを解除します。
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub shtMeisai_EnteredCell(ByVal sender As Object, ByVal e As EventArgs) _
    Handles shtMeisai.EnteredCell

        Try
            ' Row 2 at offset 0 of a block is the guide cell, and row 10 gets the overwrite key.
            ' Example with ColumnCount 8: entering (16,2) enables the guide, while entering (17,2)
            ' enables neither.
            If shtMeisai.ActivePosition.Row = 2 AndAlso
               shtMeisai.ActivePosition.Column Mod ColumnCount = 0 Then               '行位置、列位置 0,8,16....
                EstablishFunctionButtonGuide(sender)
            ElseIf shtMeisai.ActivePosition.Row = 10 Then                   '行位置
                EstablishFunctionButtonUwagaki(True)
            End If

            ' The block-editing keys are enabled for every cell, whichever branch above ran.
            EstablishFunctionButton(sender)

        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub

    ''' <summary>
    ''' セルが選択されたとき、ファンクションキーを押下可能にする関数を追加します。
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub shtMeisai_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles shtMeisai.Enter

        Try
            ' Repeats the EnteredCell logic, so focus arriving from another control enables the
            ' same keys as moving between cells.
            If shtMeisai.ActivePosition.Row = 2 AndAlso
               0 = shtMeisai.ActivePosition.Column Mod ColumnCount Then               '行位置、列位置 0,8,16....
                EstablishFunctionButtonGuide(sender)
            ElseIf shtMeisai.ActivePosition.Row = 10 Then                   '行位置
                EstablishFunctionButtonUwagaki(True)
            End If

            EstablishFunctionButton(sender)

        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try


    End Sub

    ''' <summary>
    ''' 行移動後の処理を行います。
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub shtMeisai_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles shtMeisai.Leave

        Try

            ' Undoes whichever row-specific keys were enabled for the cell being left.
            If shtMeisai.ActivePosition.Row = 2 AndAlso
               0 = shtMeisai.ActivePosition.Column Mod ColumnCount Then               '行位置
                '案内の使用制限を行うため
                CancellationFunctionButtonGuide(sender)
            ElseIf shtMeisai.ActivePosition.Row = 10 Then                   '行位置
                EstablishFunctionButtonUwagaki(False)
            End If

            'アクティブセル位置
            Dim ap As Position = shtMeisai.ActivePosition
            ' A return of -1 means the active position passed. Any other value puts focus back on
            ' the sheet and returns early, leaving F6 to SF7 enabled and skipping recalculation.
            Dim ret As Integer = ValidDateBySheet(False, ap)
            If -1 < ret Then
                shtMeisai.Focus()
                Return
            End If

            CancellationFunctionButton(sender)

            ' Only rows 7 to 10 trigger CalcBeppyo, and only when the sheet is modified and redraw
            ' is on. A Leave while redraw is off does not recalculate.
            Select Case ap.Row
                Case 7, 8, 9, 10
                    If shtMeisai.Modified AndAlso shtMeisai.Redraw Then
                        ' 別表１・５の計算を行う
                        CalcBeppyo()
                    End If
            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub

    ''' <summary>
    ''' キーダウンを捕捉します。
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub shtMeisai_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles shtMeisai.KeyDown

        ' Row 10 is the last row of each block's input route; startRow below carries the same
        ' value.
        Const HEAD_ROW As Integer = 10
        Dim ap As Position = shtMeisai.ActivePosition
        Dim moveColumn As Integer = ap.Column
        Dim moveRow As Integer = ap.Row
        Dim startRow As Integer = HEAD_ROW

        ' Enter and Tab follow the same route. Control with either key returns without setting
        ' Handled, which leaves the key to the sheet's default handling. Every other branch except
        ' the row 2 guide cell falls through to e.Handled = True, which stops the sheet's own
        ' move.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab Then
            If e.Control Then
                'Control＋Enterキー又はControl＋Tabキーの場合は何もしない
                Return
            End If

            ' Branches are tested in order and the first match wins. Row 10 leaves the sheet
            ' forward from the last block and otherwise jumps to row 1 of the next block. Shift on
            ' row 1 leaves backward from column 8 and otherwise goes to row 10 of the previous
            ' block. Example with ColumnCount 8 and MaxColumns 32: Enter at (24,10) selects the
            ' next control, Enter at (16,10) goes to (24,1), and Shift+Enter at (16,1) goes to
            ' (8,10).
            If moveRow = startRow AndAlso moveColumn = shtMeisai.MaxColumns - ColumnCount AndAlso e.Shift = False Then
                'アクティブセルが最後の明細の最終行の場合、次のコントロールにフォーカスを移動する
                Me.SelectNextControl(shtMeisai, True, True, True, True)
            ElseIf moveRow = startRow AndAlso e.Shift = False Then
                'アクティブセルが最終行の場合、次の明細の1行目に移動する
                shtMeisai.ActivePosition = New Position(moveColumn + ColumnCount, 1)
            ElseIf moveRow = 1 AndAlso moveColumn = 8 AndAlso e.Shift = True Then
                'シフトキー押下で、先頭の明細の1行目の場合、前のコントロールにフォーカスを移動する
                Me.SelectNextControl(shtMeisai, False, True, True, True)
            ElseIf moveRow = 1 AndAlso e.Shift = True Then
                'シフトキー＋Enterキーで、アクティブセルが、1行目、かつ2列目以上の場合、直前の帳簿の最下行にセルポインタを移動する
                shtMeisai.ActivePosition = New Position(moveColumn - ColumnCount, HEAD_ROW)
            ElseIf moveRow = 1 AndAlso e.Shift = False Then
                'Enterキーで、アクティブセルがシートの1行目の場合、2行目へセルポインタを移動する。
                shtMeisai.ActivePosition = New Position(moveColumn, 2)
            ElseIf moveRow = 2 AndAlso moveColumn Mod ColumnCount = 0 Then
                '列位置が0,8,16,24,32・・・ の列に存在する場合は何もしない
                Return
            ElseIf moveRow = 2 AndAlso 1 = moveColumn Mod ColumnCount AndAlso e.Shift = True Then
                'シフト＋Enterキーで、シートの左隣りのセルに移動する。
                shtMeisai.ActivePosition = New Position(moveColumn - 1, 2)
            ElseIf moveRow = 3 AndAlso e.Shift = True Then
                'シフト＋Enterキーで、アクティブセルが3行目の場合、2行目の右隣りのセルに移動する。
                shtMeisai.ActivePosition = New Position(moveColumn + 1, 2)
            ElseIf (moveRow = 5 OrElse moveRow = 6) AndAlso 6 <> moveColumn Mod ColumnCount AndAlso e.Shift = False Then
                'Enterキーで、アクティブセルがシートの事業年度の 行で、アクティブセルが入力順序7列目以外の場合
                'そのまま入力確定する
                shtMeisai.KeyAction(KeyAction.RightCell)
            ElseIf moveRow = 5 AndAlso 6 = moveColumn Mod ColumnCount AndAlso e.Shift = False Then
                'Enterキーで、アクティブセルがシートの事業年度の 行で、アクティブセルが入力順序7列目の場合、
                '次の行の先頭のセルへ移動する
                shtMeisai.ActivePosition = New Position(moveColumn - 6, 6)
            ElseIf (moveRow = 5 OrElse moveRow = 6) AndAlso 0 <> moveColumn Mod ColumnCount AndAlso e.Shift = True Then
                'シフトキー＋Enterキーで、アクティブセルがシートの事業年度の行で、入力順序1列目以外の場合、一つ左
                'のセルに移動する
                shtMeisai.KeyAction(KeyAction.LeftCell)
            ElseIf (moveRow = 7 OrElse moveRow = 6 AndAlso 0 = moveColumn Mod ColumnCount) AndAlso e.Shift Then
                'シフトキー＋enterの時に１列目なら、１行前 事業年度行の７列目に戻る
                shtMeisai.ActivePosition = New Position(moveColumn + 6, moveRow - 1)
            ElseIf e.Shift Then
                ' Rows 5 and 6 are walked as seven cells, offsets 0 to 6. Enter moves right, row 5
                ' offset 6 wraps to row 6 offset 0, and row 6 offset 6 drops to the Else DownCell
                ' and lands on row 7. In the branch above, AndAlso binds tighter than OrElse:
                ' Shift on any row 7 cell, or on row 6 offset 0, moves six columns right and one
                ' row up. Only Shift cases not caught earlier reach this UpCell.
                shtMeisai.KeyAction(KeyAction.UpCell)
            Else
                'Enterキーの場合、次行にセルポインタを移動する
                shtMeisai.KeyAction(KeyAction.DownCell)
            End If

            '「HTSの帳簿の共通設定」通用
            e.Handled = True

        ElseIf moveRow = 7 AndAlso e.KeyCode = Keys.Up Then
            'アクティブセルが7行目の場合"上"キー押下で6行目へ移動する
            shtMeisai.ActivePosition = New Position(moveColumn, 6)
            ' Handled is set inside each arrow branch, because the shared e.Handled above covers
            ' only Enter and Tab.
            e.Handled = True

        ElseIf moveRow = 3 AndAlso e.KeyCode = Keys.Down Then
            'アクティブセルが3行目の場合"下"キー押下で5行目へ移動する
            shtMeisai.ActivePosition = New Position(moveColumn, 5)
            ' Down from row 3 skips row 4 and goes straight to row 5, the first date row.
            e.Handled = True
        ElseIf moveRow = 5 OrElse moveRow = 6 Then
            'Deleteキーで、アクティブセルが事業年度の行の入力順序1列目の場合、アクティブセルの内容を消す
            If 0 = moveColumn Mod ColumnCount AndAlso e.KeyCode = Keys.Delete Then
                ' Delete clears only the era-combo cell at offset 0 of rows 5 and 6. Handled is
                ' not set, so the sheet still processes the key.
                shtMeisai.ActiveCell.Value = Nothing
            End If
        End If

    End Sub

    ''' <summary>
    ''' テキストボックスタイプセルを抜けた時
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks>セルコントロールから抜けた時にアクティブセルをシートの最後にする</remarks>
    Private Sub txtShutokuToukiShotokuHojinZei_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtShutokuToukiShotokuHojinZei.KeyExit

        ' Tab or Enter out of the text box sets the active cell to row 10 of the last block, the
        ' cell from which KeyDown leaves the sheet forward. Other exit keys leave the position
        ' unchanged.
        If e.Key = ExitKeys.Tab OrElse e.Key = ExitKeys.Enter Then
            shtMeisai.ActivePosition = New Position(shtMeisai.MaxColumns - ColumnCount, 10)
        End If

    End Sub

    ''' <summary>
    ''' Tabキーが処理をシート内で留めず、その下にあるコントロールに移動します。
    ''' </summary>
    ''' <param name="keyData">処理された Keys 値の 1 つ。</param>
    ''' <returns>キーが処理された場合は true。それ以外の場合は false。</returns>
    ''' <remarks>Tabキーをシート内で静止</remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean


        ' Tab from the confirm button is consumed. Focus goes to row 1 of the first data block at
        ' column 8, the cell from which Shift+Enter leaves the sheet backward. All other keys go
        ' to the base implementation.
        If ActiveControl.Name = btnAffirmation.Name AndAlso keyData = Keys.Tab Then
            shtMeisai.ActivePosition = New Position(8, 1)

            shtMeisai.Focus()
            Return True
        End If

        Return MyBase.ProcessDialogKey(keyData)
    End Function

#End Region

#Region "ファンクションキー押下"

    ''' <summary>
    ''' F6キー処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtMeisai_F6KeyDown() Handles Me.F6KeyDown
        Try

            ' A press while F6 is disabled does nothing. Finally still clears isFunctionShoriKbn,
            ' which is harmless because it was never set.
            If Not UclBaseFunction.F6Enabled Then
                Exit Try
            End If

            ' A validation failure at the active cell stops the command before the flag is raised
            ' or the sheet changes.
            If -1 < ValidDateBySheet(False, shtMeisai.ActivePosition) Then

                Exit Try
            End If

            ' While this flag is true, shtMeisai_OverWriteCheckedChanged skips CalcBeppyo. Finally
            ' clears it on every exit, including each Exit Try.
            isFunctionShoriKbn = True

            shtMeisai.KeyAction(KeyAction.CancelCurrentMode)

            ' An existing blank block is reused rather than adding one: the cursor moves to its
            ' offset 3 on row 1. Example with ColumnCount 8: a blank block at 16 puts the cursor
            ' at (19,1).
            For inx As Integer = 8 To shtMeisai.MaxColumns - 1 Step ColumnCount

                If IsBlankColumnTsuika(inx) Then

                    shtMeisai.ActivePosition = New Position(inx + 3, 1)

                    Exit Try
                End If
            Next

            ' Focus moves to the confirm button, then redraw is turned off and editing is
            ' cancelled again, so no cell is in edit mode while columns are added.
            btnAffirmation.Focus()

            shtMeisai.Redraw = False
            shtMeisai.KeyAction(KeyAction.CancelCurrentMode)

            GetData(False)

            ' Grows the sheet by one block and copies columns 8 to 15 on all rows, with values and
            ' formulas, into it. Example with ColumnCount 8: MaxColumns 32 becomes 40, and the
            ' copy lands at column 32.
            shtMeisai.MaxColumns += ColumnCount

            shtMeisai.Copy(New Range(8, 0, 15, shtMeisai.MaxRows - 1),
                                         New Position(shtMeisai.MaxColumns - ColumnCount, 0),
                                         DataTransferMode.ValuesAndFormulas)

            For inx As Integer = 0 To 7
                ' With MaxColumns 40, this index runs over columns 32 to 39, which take the widths
                ' of columns 0 to 7.
                shtMeisai.Columns(shtMeisai.MaxColumns - (8 - inx)).Width = shtMeisai.Columns(inx).Width
            Next inx

            Dim intNumberUpMeisai As Integer = 1
            '記載順序番号
            For indexColumn As Integer = 8 To shtMeisai.MaxColumns - 1 Step ColumnCount
                ' Renumbers row 0 across all blocks, so column 8 shows 1, column 16 shows 2 and so
                ' on. After the structural change the numbers stay contiguous.
                shtMeisai(indexColumn, 0).Text = intNumberUpMeisai.ToString()
                intNumberUpMeisai += 1
            Next indexColumn

            shtMeisai.Controller.InitCell()
            ' The result cells are reset for the new block's start column before the cursor is
            ' placed there.
            ReSetResultCell(True, shtMeisai.MaxColumns - ColumnCount)

            shtMeisai.KeyAction(KeyAction.CancelCurrentMode)

            shtMeisai.Select()

            ' Scrolls so that the leftmost column shown is 40 columns before the end of the sheet.
            shtMeisai.TopLeft = New Position(shtMeisai.MaxColumns - 40, 0)

            shtMeisai.Redraw = True

            ' The cursor goes to offset 3 on row 1 of the new block, the same cell chosen when a
            ' blank block is reused.
            shtMeisai.ActivePosition = New Position(shtMeisai.MaxColumns - ColumnCount + 3, 1)

        Catch ex As Pap05Exception
            ' Only Pap05Exception is wrapped with the F6 message; other exceptions propagate
            ' unchanged.
            Throw New Pap05Exception("F6押下時の処理でエラーが発生しました。", ex)

        Finally
            isFunctionShoriKbn = False
        End Try
    End Sub

    ''' <summary>
    ''' F7キー処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtMeisai_F7KeyDown() Handles Me.F7KeyDown

        Try

            If Not UclBaseFunction.F7Enabled Then
                Exit Try
            End If

            If -1 < ValidDateBySheet(False, shtMeisai.ActivePosition) Then
                Exit Try
            End If

            isFunctionShoriKbn = True

            GetData(False)

            ' InsertColumn returns the start column of the inserted block, which is used to reset
            ' its result cells and place the cursor at its offset 3.
            Dim column As Integer = HtsCommon.InsertColumn(Me, shtMeisai, ColumnCount)

            ReSetResultCell(True, column)

            shtMeisai.ActivePosition = New Position(column + 3, 1)
            Dim intNumberUpMeisai As Integer = 1
            '記載順序番号
            For indexColumn As Integer = 8 To shtMeisai.MaxColumns - 1 Step ColumnCount
                shtMeisai(indexColumn, 0).Text = intNumberUpMeisai.ToString()
                intNumberUpMeisai += 1
            Next indexColumn

        Catch ex As Pap05Exception
            Throw New Pap05Exception("F7押下時の処理でエラーが発生しました。", ex)

        Finally
            isFunctionShoriKbn = False
        End Try
    End Sub

    ''' <summary>
    ''' SF6キー処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtMeisai_SF6KeyDown() Handles Me.SF6KeyDown
        Try
            If Not UclBaseFunction.SF6Enabled Then
                Return
            End If

            Dim topColumn As Integer = shtMeisai.TopLeft.Column
            Dim topRow As Integer = shtMeisai.TopLeft.Row
            Dim bottomRight As Integer = shtMeisai.BottomRight.Column
            ' offsetColumn is the visible width minus one. Example: TopLeft 8, BottomRight 39 and
            ' MaxColumns 80 give offset 31. Because 39+31 is less than 79, the new TopLeft is
            ' 40−ColumnCount, so the last visible block stays in view. Near the end, TopLeft
            ' becomes maxColumn−offset so the last column sits at the right edge.
            Dim offsetColumn As Integer = bottomRight - topColumn
            Dim maxColumn As Integer = shtMeisai.MaxColumns - 1

            ' Nothing scrolls once the last column is already visible.
            If bottomRight < maxColumn Then
                Dim moveScroll As Position

                If bottomRight + offsetColumn < maxColumn Then
                    ' 現在、スクロール表示されているスクロールずらしても最大行を超えない場合
                    moveScroll = New Position(bottomRight + 1 - ColumnCount, topRow)
                Else
                    ' 最終列が右端に表示されるようにする
                    moveScroll = New Position(maxColumn - offsetColumn, topRow)
                End If

                shtMeisai.TopLeft = moveScroll
            End If

        Catch ex As Pap05Exception
            Throw New Pap05Exception("SF6押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF7キー処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtMeisai_SF7KeyDown() Handles Me.SF7KeyDown

        Try
            If Not UclBaseFunction.SF7Enabled Then
                Exit Try
            End If

            ' The backward scroll is done entirely by HtsCommon.PageScrollColumn; this handler
            ' only checks SF7Enabled.
            HtsCommon.PageScrollColumn(shtMeisai, False, ColumnCount, -1)

        Catch ex As Pap05Exception
            Throw New Pap05Exception("SF7押下時の処理でエラーが発生しました。", ex)

        End Try

    End Sub

    ''' <summary>
    ''' F8キー処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtMeisai_F8KeyDown() Handles Me.F8KeyDown

        Try

            If Not UclBaseFunction.F8Enabled Then
                Exit Try
            End If
            isFunctionShoriKbn = True
            GetData(False)

            ' The active position is saved before deletion, so DateClearErrorBySheet clears errors
            ' at the cell the cursor was on before the block went away.
            Dim hotAp As Position = shtMeisai.ActivePosition

            Dim ret As Integer = HtsCommon.DeleteColumn(Me, shtMeisai, ColumnCount, 48)
            ' A return of -1 from DeleteColumn skips renumbering, the error clear and
            ' recalculation. Otherwise ret is a block start column, and the cursor goes to its
            ' offset 3 on row 1.
            If -1 < ret Then

                ReSetResultCell(False, ret)

                shtMeisai.ActivePosition = New Position(ret + 3, 1)

                Dim intNumberUpMeisai As Integer = 1
                '記載順序番号
                For indexColumn As Integer = 8 To shtMeisai.MaxColumns - 1 Step ColumnCount
                    shtMeisai(indexColumn, 0).Text = intNumberUpMeisai.ToString()
                    intNumberUpMeisai += 1
                Next indexColumn

                DateClearErrorBySheet(False, hotAp)

                ' 別表１・５の計算を行う
                CalcBeppyo()

            End If

        Catch ex As Pap05Exception
            Throw New Pap05Exception("F8押下時の処理でエラーが発生しました。", ex)

        Finally
            isFunctionShoriKbn = False
        End Try
    End Sub
#End Region

#Region "業務ロジック"
    ''' <summary>
    ''' シートが上書きするチェックされたときの処理
    ''' </summary>
    ''' <param name="cellPosition">対象セルのポジション</param>
    ''' <remarks></remarks>
    Private Sub shtMeisai_OverWriteCheckedChanged(ByVal cellPosition As Position) _
                    Handles shtMeisai.OverWriteCheckedChanged

        ' データ設定中ならば、イベントを抜ける
        If Me.IsSettingData Then
            ' Events raised while data is being loaded into the form are ignored, so loading
            ' values does not trigger recalculation.
            Exit Sub
        End If

        ' ファンクションキー処理中ならば、イベントを抜ける
        If isFunctionShoriKbn Then
            ' Ignored during F6, F7 and F8 processing, which set and clear isFunctionShoriKbn
            ' themselves.
            Exit Sub
        End If

        Try

            ' 別表１・５の計算を行う
            If Not shtMeisai.Controller.IsCellWriteOnly(cellPosition) Then
                ' Recalculates only when the controller does not report the changed cell as
                ' write-only.
                CalcBeppyo()
            End If

        Catch ex As Exception
            ' Errors are shown to the user rather than rethrown, unlike the function-key handlers,
            ' which wrap and rethrow Pap05Exception.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub

    ''' <summary>
    ''' 種類案内の表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowGuidShurui()

        Dim activePosition As Position = shtMeisai.ActivePosition
        Dim guideResult As New GuideResultData

        ' The guide is built from the same B16 category used for its title in MyLoad.
        guideResult.GuideView =
            HtsGuideObserver.CreateKomokuGuideDataSet(
            ShinkokushoInputData.CmmKomokuGuideData,
            HtsGuideObserver.KomokuGuideShurui.ShuruiB16)
        ' The guide is told which sheet and cell it belongs to before the observer shows it.
        Me.guiShurui.TargetWorkSheet = shtMeisai
        Me.guiShurui.TargetWorkSheetPosition = shtMeisai.ActivePosition
        ' Depends on guiShuruiObserver, which is assigned only in MyLoad.
        guiShuruiObserver.ShowGuide(guideResult)

    End Sub

#End Region

#Region "コントロールのアクセス"

#End Region

End Class
