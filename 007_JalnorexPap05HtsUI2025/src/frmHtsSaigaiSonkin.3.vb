' Handles the key, cell-leave and guide events of a disaster-loss form whose statement sheet holds
' repeated month column blocks starting at column 8. F6, F7 and F8 add, insert and delete blocks,
' SF6 and SF7 scroll between blocks, and SF2 and SF3 page the category guide shown on row 0 of a
' block's first column. Each key handler returns at once while its function button is disabled, so
' the Establish and Cancellation routines decide which keys work. Edits to amount rows or to
' txtTokiKuriireGaku end in CalcBeppyo. isFunctionShoriKbn is raised during column operations, and
' isDispGuiKbn is raised while the guide is open, from ShowGuidShurui until the GuideClose
' handler.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025

Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Framework.Library.UIExtension
Imports Jalnorex.Pap05.Framework.Data.DataSetExtensions

Partial Public Class frmHtsSaigaiSonkin
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

#Region "フィールド"

#End Region

#Region "メニュー別シート"
    ''' <summary>別表入力 PositionChangedイベント</summary>
    Private Sub shtSaigaiSonkinMeisai_LeaveCell(sender As Object, e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtSaigaiSonkinMeisai.LeaveCell
        Try
            ' During LeaveCell the active position is still the cell being left; the destination
            ' is only in e.NewPosition.
            Dim leaveCellPos As GrapeCity.Win.ElTabelle.Position = shtSaigaiSonkinMeisai.ActivePosition

            ' Row 0 at a column that is a multiple of ColumnCount is a block's category cell, so
            ' leaving it switches off the SF2 and SF3 guide keys.
            If leaveCellPos.Row = 0 AndAlso leaveCellPos.Column Mod ColumnCount = 0 Then
                CancellationFunctionButtonGuide()
            End If

            '送り先の月の存在チェック
            Dim ErrCol As Integer = ValidDateBySheet(True, e.NewPosition)

            ' ValidDateBySheet returns -1 when the month check passes, otherwise the failing
            ' column. The move is then redirected to that column on the row being left, so the
            ' user cannot move on past a bad month.
            If -1 < ErrCol Then
                e.NewPosition = New Position(ErrCol, leaveCellPos.Row)
            End If

            '=============================================
            '行位置 一旦固定
            '=============================================
            '月列の事業区分に変更があった場合は、別表合計金額に金額を再表示する
            If leaveCellPos.Row = 4 OrElse leaveCellPos.Row = 5 OrElse _
               leaveCellPos.Row = 7 OrElse leaveCellPos.Row = 8 OrElse _
                leaveCellPos.Row = 9 OrElse leaveCellPos.Row = 10 OrElse _
                 leaveCellPos.Row = 13 Then
                ' Redraw is False while F6 rebuilds the sheet, so the total is not recalculated
                ' during that batch work; Modified limits recalculation to real edits.
                If shtSaigaiSonkinMeisai.Modified AndAlso shtSaigaiSonkinMeisai.Redraw Then
                    CalcBeppyo()
                End If
                ' Cleared after each visit to an amount row so that a later leave without a new
                ' edit does not recalculate again.
                shtSaigaiSonkinMeisai.Modified = False

            ElseIf e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.MouseClick AndAlso shtSaigaiSonkinMeisai.Focused Then
                'マウスクリックでアクティブセルが移動
                guiShuruiObserver.Notify(HtsGuideObserver.NotifyShurui.MoveStatusMouseClick)
            ElseIf e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.Prev AndAlso shtSaigaiSonkinMeisai.Focused Then
                'セルが遷移する時にフォーカスがシートに移動していれば自動改行（自動改行が左であり、前のセルへ移動する場合のみ）
                guiShuruiObserver.Notify(HtsGuideObserver.NotifyShurui.PrevCell)
            ElseIf e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.Next AndAlso shtSaigaiSonkinMeisai.Focused Then
                'セルが遷移する時にフォーカスがシートに移動していれば自動改行（自動改行が右であり、次のセルへ移動する場合のみ）
                guiShuruiObserver.Notify(HtsGuideObserver.NotifyShurui.NextCell)
            End If

        Catch ex As Exception
            Dim strMsg As String = ex.Message
            ' Every handler in this form reports exceptions through the same modal error box
            ' instead of letting them escape the event.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(strMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>別表入力  F6キー押下処理</summary>
    Private Sub shtSaigaiSonkinMeisai_F6KeyDown() Handles Me.F6KeyDown
        Try
            ' The flag is cleared by CancellationFunctionButton, which makes F6 a no-op while the
            ' function bar is off.
            If Not UclBaseFunction.F6Enabled Then Return

            Dim intErrCol As Integer
            intErrCol = ValidDateBySheet(False, shtSaigaiSonkinMeisai.ActivePosition)
            ' Any non-negative result is an error column, and no column is appended until the
            ' month error is resolved.
            If 0 <= intErrCol Then
                Exit Sub
            End If
            '機能処理（挿入）中フラグON
            isFunctionShoriKbn = True

            '開始位置までスクロールする際の手戻りを防止する為、まず確定ボタンにフォーカスを持っていく
            btnAffirmation.Focus()

            'フォーカスの位置によりスクロール位置が変わるので、画面再描画停止
            shtSaigaiSonkinMeisai.Redraw = False

            'フォーカスの位置を月列始終へ移動
            shtSaigaiSonkinMeisai.KeyAction(KeyAction.RangeScrollLastColumn)

            '以降の処理で使用する制御変数の宣言
            Dim intTargetColNo As Integer  '処理対象カラムのカラム番号

            '別表：月列分ループ
            For intTargetColNo = 8 To shtSaigaiSonkinMeisai.MaxColumns - 1 Step ColumnCount
                '空白列の場合
                If IsBlankColumnTsuika(intTargetColNo) Then
                    '再描画を再開
                    shtSaigaiSonkinMeisai.Select()
                    ' Redraw goes back on before the caret is placed, so the scroll position set
                    ' next is the one the user sees.
                    shtSaigaiSonkinMeisai.Redraw = True
                    '追加位置を表の最左上に設定し 、追加位置の列のない場所が画面に表示されるようにする
                    shtSaigaiSonkinMeisai.ActivePosition = New Position(intTargetColNo + 1, 0)
                    ' TopLeft puts the reused block at the left edge, and the caret sits one
                    ' column in, next to the category cell. For example, a blank block found at
                    ' column 16 gives TopLeft (16,0) and an active cell of (17,0).
                    shtSaigaiSonkinMeisai.TopLeft = New Position(intTargetColNo, 0)
                    '処理終了
                    Exit Sub
                End If
            Next

            'ここまで来てしまったら、表の最右端に列追加する
            shtSaigaiSonkinMeisai.MaxColumns += ColumnCount
            '追加した月列に対し、保険区分に初期値を設定する
            shtSaigaiSonkinMeisai.Copy(New Range(8, 0, 15, shtSaigaiSonkinMeisai.MaxRows - 1), New Position(shtSaigaiSonkinMeisai.MaxColumns - ColumnCount, 0), DataTransferMode.All)
            '追加した月列の幅を、ひとつ前の月列の幅と同じにする
            For i As Integer = 0 To 7
                ' Widths are taken from the block just before the new one.
                shtSaigaiSonkinMeisai.Columns(shtSaigaiSonkinMeisai.MaxColumns - 8 + i).Width = shtSaigaiSonkinMeisai.Columns(shtSaigaiSonkinMeisai.MaxColumns - 16 + i).Width
            Next
            'セルの初期化
            shtSaigaiSonkinMeisai.Controller.InitCell()

            'フォーカスの位置を別表の最左上へ移動
            shtSaigaiSonkinMeisai.KeyAction(KeyAction.RangeScrollLastColumn)

            ' This point is reached only when the loop found no blank block. The sheet has grown
            ' by ColumnCount columns. The copy above cloned the 8-column span 8–15, the first
            ' block, as the template. The width loop copied widths from the previous 8 columns;
            ' for example, with MaxColumns at 32, columns 24–31 take the widths of 16–23.
            shtSaigaiSonkinMeisai.Select()
            '再描画を再開
            shtSaigaiSonkinMeisai.Redraw = True
            ' Same placement as the reuse case, applied to the new block at MaxColumns -
            ' ColumnCount.
            shtSaigaiSonkinMeisai.ActivePosition = New Position(shtSaigaiSonkinMeisai.MaxColumns - ColumnCount + 1, 0)
            shtSaigaiSonkinMeisai.TopLeft = New Position(shtSaigaiSonkinMeisai.MaxColumns - ColumnCount, 0)

        Catch ex As Exception
            Dim strMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(strMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            '機能処理（挿入）中フラグOFF
            isFunctionShoriKbn = False
        End Try

    End Sub

    ''' <summary>別表入力  F7キー押下処理</summary>
    Private Sub shtSaigaiSonkinMeisai_F7KeyDown() Handles Me.F7KeyDown
        Try
            ' F7 inserts a blank block instead of appending one. Like F6, it requires the month
            ' check on the active cell to pass first.
            If Not UclBaseFunction.F7Enabled Then Return

            Dim intErrCol As Integer
            intErrCol = ValidDateBySheet(False, shtSaigaiSonkinMeisai.ActivePosition)
            If 0 <= intErrCol Then
                Exit Sub
            End If

            ' Raised for the whole insert and lowered in Finally even on error, so the guide-close
            ' handler does not move focus while columns shift.
            isFunctionShoriKbn = True

            Dim intBlankColNo As Integer   '空白列のカラム番号
            '列挿入
            intBlankColNo = HtsCommon.InsertColumn(Me, shtSaigaiSonkinMeisai, 8)

            '挿入した列の初期位置に移動
            shtSaigaiSonkinMeisai.ActivePosition = New Position(intBlankColNo + 1, 0)
            ' InsertColumn, starting its search at column 8, returns the first column of the
            ' inserted block; the caret goes one column to its right.
            shtSaigaiSonkinMeisai.TopLeft = New Position(intBlankColNo, 0)

        Catch ex As Exception
            Dim strMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(strMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            isFunctionShoriKbn = False
        End Try
    End Sub

    ''' <summary>別表入力  F8キー押下処理</summary>
    Private Sub shtSaigaiSonkinMeisai_F8KeyDown() Handles Me.F8KeyDown
        Try
            ' F8 does not run the month check before deleting, unlike F6 and F7.
            If Not UclBaseFunction.F8Enabled Then Return

            isFunctionShoriKbn = True
            ' Captured before DeleteColumn because the deletion can shift which cell is active.
            Dim DelPos As Position = shtSaigaiSonkinMeisai.ActivePosition
            Dim intBlankColNo As Integer       '空白列のカラム番号
            '列削除を行う
            intBlankColNo = HtsCommon.DeleteColumn(Me, shtSaigaiSonkinMeisai, 8, 40)
            ' A negative result means DeleteColumn removed nothing, so no scrolling, error
            ' clearing or recalculation follows.
            If 0 <= intBlankColNo Then
                '先頭から空白列までスクロールさせる
                shtSaigaiSonkinMeisai.ActivePosition = New Position(intBlankColNo + 1, 0)
                shtSaigaiSonkinMeisai.TopLeft = New Position(intBlankColNo, 0)

                '削除に伴い 保険区分とアクティブセルの値が変わる場合もあるので切り替える
                DateClearErrorBySheet(False, DelPos)

                '月列の入力欄に基づいて別表合計金額を設定
                CalcBeppyo()

            End If

        Catch ex As Exception
            Dim strMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(strMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            isFunctionShoriKbn = False
        End Try
    End Sub

    ''' <summary>別表入力 SF2 Functionボタン押下時の処理(案内前進）</summary>
    Private Sub MySF2KeyDown() Handles Me.SF2KeyDown
        Try
            ' SF2 acts only on a category cell, where it pages the open guide forward.
            If Not FunctionControler.SF2Enabled Then Return
            '最左上の行の場合は次の項目へ
            If shtSaigaiSonkinMeisai.ActivePosition.Row = 0 Then
                '列が保険区分の場合は「ページスクロール(次)」する
                If shtSaigaiSonkinMeisai.ActivePosition.Column Mod ColumnCount = 0 Then
                    guiShurui.PageScroll(True)
                End If
            End If
        Catch ex As Exception
            Dim strMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(strMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>別表入力 SF3 Functionボタン押下時の処理(案内後退）</summary>
    Private Sub MySF3KeyDown() Handles Me.SF3KeyDown
        Try
            ' The mirror of SF2: on a category cell it pages the guide backward.
            If Not FunctionControler.SF3Enabled Then Return
            '最左上の行の場合は前ページの最終ページへ
            If shtSaigaiSonkinMeisai.ActivePosition.Row = 0 Then
                '列が保険区分の場合は「ページスクロール(前)」する
                If shtSaigaiSonkinMeisai.ActivePosition.Column Mod ColumnCount = 0 Then
                    guiShurui.PageScroll(False)
                End If
            End If
        Catch ex As Exception
            Dim strMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(strMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary> 別表入力 SF6Key 明細前進（月単位）</summary>
    Private Sub shtSaigaiSonkinMeisai_SF6KeyDown() Handles Me.SF6KeyDown
        Try
            ' SF6 and SF7 leave the active cell where it is and only scroll the month blocks,
            ' forward here and backward in SF7.
            If Not UclBaseFunction.SF6Enabled Then Return

            '別表月列ページ前進（1行目：フォーカス移動なし）
            HtsCommon.PageScrollColumn(shtSaigaiSonkinMeisai, True, 2, -1)

        Catch ex As Exception
            Dim strMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(strMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary> 別表入力 SF7Key 明細後退（１ページ・月単位）</summary>
    Private Sub shtSaigaiSonkinMeisai_SF7KeyDown() Handles Me.SF7KeyDown
        Try
            If Not UclBaseFunction.SF7Enabled Then Return

            '別表月列ページ後退（1行目：フォーカス移動なし）
            HtsCommon.PageScrollColumn(shtSaigaiSonkinMeisai, False, 8, -1)

        Catch ex As Exception
            Dim strMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(strMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

    ''' <summary>保険区分 GuideClose イベント</summary>
    Private Sub guiShurui_GuideClose(SelectData As JalnorexGuide.GuideRowData, IsOKClose As Boolean) Handles guiShurui.GuideClose
        Try
            ' Saved before KeyAction because that action can move the active cell; every later
            ' step refers to the cell the guide was opened on.
            Dim focusedPosition As GrapeCity.Win.ElTabelle.Position = shtSaigaiSonkinMeisai.ActivePosition
            'シート非選択状態を解除
            shtSaigaiSonkinMeisai.KeyAction(KeyAction.RangeScrollLastColumn)
            '案内から戻された時の処理を行う
            Dim guideClose As HtsGuideObserver.GuideResult

            With shtSaigaiSonkinMeisai
                ' 閉じられたがOKだった場合、
                guideClose = guiShuruiObserver.GetGuideCloseInfo(SelectData, IsOKClose)

                ' A chosen entry's name goes into the cell right of the category cell, on row 0.
                If guideClose.NameSelected Then
                    .Item(focusedPosition.Column + 1, 0).Text = SelectData.Name '次の列（保険区分）への入力
                End If

                Select Case guideClose.FocusInfo
                    Case HtsGuideObserver.FocusMethod.PrevControl
                        ' On the first block's category cell (column 8, row 0), going back leaves
                        ' the sheet for the previous control. The flag records that focus was
                        ' already set here. Otherwise the caret goes to row 13 of the previous
                        ' block; for example, from column 8 + ColumnCount it goes to column 8.
                        If focusedPosition.Row = 0 AndAlso focusedPosition.Column = 8 Then
                            Me.SelectNextControl(shtSaigaiSonkinMeisai, False, True, True, True)
                            '対象コントロールへのフォーカス設定をここで行ったことを示すフラグをON
                            isPrevControlFocusKbn = True
                        Else
                            '向きを戻す
                            .ActivePosition = New Position(focusedPosition.Column - ColumnCount, 13)
                        End If
                    Case HtsGuideObserver.FocusMethod.NameControl
                        '案内後退機能で案内表示した場合、フォーカス移動は行わない
                        If Not isFunctionShoriKbn Then
                            ' Skipped while F6, F7 or F8 is running, so a guide closed during a
                            ' column operation does not pull the caret.
                            .ActivePosition = New Position(focusedPosition.Column + 1, 0)
                        End If
                    Case HtsGuideObserver.FocusMethod.NextControl
                        ' A non-empty name moves down to row 1 of the same block; an empty one
                        ' moves right to the name cell on row 0.
                        If SelectData.Name <> "" Then
                            '計上月
                            .ActivePosition = New Position(focusedPosition.Column, 1)

                        ElseIf SelectData.Name = "" Then
                            '空白の場合は次の列へ
                            .ActivePosition = New Position(focusedPosition.Column + 1, 0)
                        End If
                    ' A mouse click, like any other result, leaves the active cell unchanged.
                    Case HtsGuideObserver.FocusMethod.MouseClick
                    Case Else
                        ' 移動しない。
                End Select

                '編集モード解除（案内取消時のイベントにてテキストボックスを削除した以外の場合）
                .Item(focusedPosition.Column, 0).Value = Nothing
            End With

            '案内表示中フラグOFF
            isDispGuiKbn = False

        Catch ex As Exception
            Dim strMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(strMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>別表 合計月額 LostFocusイベント</summary>
    Private Sub txtTokiKuriireGaku_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtTokiKuriireGaku.KeyExit
        Try
            ' Only Tab or Enter jump into the sheet, and they land on the first block's category
            ' cell at (8,0); other exit keys use normal focus order.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Tab OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then

                shtSaigaiSonkinMeisai.ActivePosition = New Position(8, 0)
            End If


        Catch ex As Exception
            Dim strMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(strMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub


    ''' <summary> 値が変わってフォーカスを失った時の処理 </summary>
    ''' <remarks>対象コントロール：テキストボックス</remarks>
    Private Sub NumericEditor_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTokiKuriireGaku.Validated
        Try
            Dim control As GrapeCity.Win.Input.EditBase = DirectCast(sender, GrapeCity.Win.Input.EditBase)

            ' The total is recalculated only when the box was edited, and Modified is then reset
            ' so the next validation does not repeat it.
            If control.Modified Then
                CalcBeppyo()
            End If
            control.Modified = False

        Catch ex As Exception
            Dim strMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(strMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#Region "ファンクションファンクション制御について"

    ''' <summary>ファンクションボタン有効化処理</summary>
    ''' <remarks>ファンクションボタンを使用する画面は、関数を以下セットでコピーすること</remarks>
    Private Sub EstablishFunctionButton()
        ' Enables column add, insert and delete and block scrolling together; the key handlers
        ' above check these same flags before acting.
        With UclBaseFunction
            '表示名称再設定
            .F6KeyText = "列追加"
            .F7KeyText = "列挿入"
            .F8KeyText = "列削除"
            .SF6KeyText = "明細前進"
            .SF7KeyText = "明細後退"

            '各ファンクションボタンの制御
            .F6Enabled = True
            .F7Enabled = True
            .F8Enabled = True
            .SF6Enabled = True
            .SF7Enabled = True
        End With

    End Sub

    ''' <summary>ファンクションボタン無効化処理</summary>
    ''' <remarks>ファンクションボタンを使用する画面は、関数を以下セットでコピーすること</remarks>
    Private Sub CancellationFunctionButton()

        ' Blanking the labels and disabling the keys together keeps F6–F8 and SF6–SF7 hidden and
        ' inert.
        With UclBaseFunction
            '表示名称再設定
            .F6KeyText = ""
            .F7KeyText = ""
            .F8KeyText = ""
            .SF6KeyText = ""
            .SF7KeyText = ""
            '各ファンクションボタンの制御
            .F6Enabled = False
            .F7Enabled = False
            .F8Enabled = False
            .SF6Enabled = False
            .SF7Enabled = False
        End With

    End Sub

    ''' <summary>保険区分ファンクションボタン有効化処理</summary>
    ''' <remarks>ファンクションボタンを使用する画面は、関数を以下セットでコピーすること</remarks>
    Private Sub EstablishFunctionButtonGuide()
        ' Turns on guide paging, then opens the guide at the current cell.
        With UclBaseFunction
            '表示名称再設定
            .SF2KeyText = "案内前進"
            .SF3KeyText = "案内後退"

            '各ファンクションボタンの制御
            .SF2Enabled = True
            .SF3Enabled = True
        End With

        ' IME input is turned off on the category cell before the guide opens.
        shtSaigaiSonkinMeisai.ActiveCell.ImeMode = System.Windows.Forms.ImeMode.Disable

        ' 案内再表示
        ShowGuidShurui()

    End Sub

    ''' <summary>保険区分ファンクションボタン無効化処理</summary>
    ''' <remarks>ファンクションボタンを使用する画面は、関数を以下セットでコピーすること</remarks>
    Private Sub CancellationFunctionButtonGuide()

        ' Disables only SF2 and SF3; the column function keys keep their state.
        With UclBaseFunction
            '表示名称再設定
            .SF2KeyText = ""
            .SF3KeyText = ""

            '各ファンクションボタンの制御
            .SF2Enabled = False
            .SF3Enabled = False
        End With

    End Sub

#End Region

    ''' <summary>区分案内表示</summary>
    Private Sub ShowGuidShurui()

        ' The guide rows come from the shared item guide data, filtered to kind ShuruiB16.
        Dim keyGuideDataResult As New Framework.Data.GuideResultData

        ' 共通項目名称案内
        keyGuideDataResult.GuideView = HtsGuideObserver.CreateKomokuGuideDataSet(ShinkokushoInputData.CmmKomokuGuideData, HtsGuideObserver.KomokuGuideShurui.ShuruiB16)

        Me.guiShurui.TargetWorkSheet = shtSaigaiSonkinMeisai
        ' The guide is tied to the sheet and the current cell; the GuideClose handler reads the
        ' cell again from the sheet's active position.
        Me.guiShurui.TargetWorkSheetPosition = shtSaigaiSonkinMeisai.ActivePosition

        ' The scroll is reset before the guide is shown.
        Me.SetScroll(0)

        '案内表示
        guiShuruiObserver.ShowGuide(keyGuideDataResult)

        '案内表示中フラグON
        isDispGuiKbn = True

    End Sub

    ''' <summary>データ設定メソッド</summary>
    ''' <param >isPageSelect:ページ選択によるボタン押下処理かどうか</param>
    Private Sub SetData(ByVal isPageSelect As Boolean)

        'データ設定中にする(課税年月日.valueが月日に分かれる前に値が入る問題を防ぐ为)
        Me.IsSettingData = True

        '別表の表示
        SetDataBeppyo()

        ' 明細の表示
        SetDataMeisai(isPageSelect)

        'データ設定中ではなくす
        Me.IsSettingData = False

    End Sub

    ''' <summary>被害 地震火災 別表へのデータ設定</summary>
    Private Sub SetDataBeppyo()

        '標準地震火災情報
        Dim drSaigai As HtsSaigaiSonkinData.M_HtsSaigaiSonkinRow = Me.ShinkokushoInputData.HtsSaigaiSonkinData.M_HtsSaigaiSonkin(0)

        '被災年月日
        txtSaigaiDate.DBValue = drSaigai.NSaigaiDate
        '見積額　計
        txtMitsumoriTotal.DBValue = drSaigai.NMitsumoriTotal
        '保険金・共済金等のう　計
        txtHokenKinTotal.DBValue = drSaigai.NHokenKinTotal
        '納入済額の限度額
        txtNounyuLimitGaku.DBValue = drSaigai.NNounyuLimitGaku
        '差引損失の額
        txtTokiKuriireGaku.DBValue = drSaigai.NTokiKuriireGaku
        '算出限度額
        txtKuriireLimitGaku.DBValue = drSaigai.NKuriireLimitGaku
        '控除限度超の額
        txtKuriireLimitOverGaku.DBValue = drSaigai.NKuriireLimitOverGaku
        '翌期へ繰り越す額
        txtKimatsuSaigaiSonshitsuZandaka.DBValue = drSaigai.NKimatsuSaigaiSonshitsuZandaka

    End Sub



End Class
