' Runs the page for frmHtsB06x15: function keys and guide events on the detail sheet shtMeisai,
' recalculation after edits, and the page's select, check and save steps. When the page is
' entered, PageAfterSelect recalculates the loaded input data and fills the controls through
' SetData, which copies the first M_HtsB06x15 row into the editors and then fills the detail
' sheet. Edits to the carry-forward and tax editors, the four fiscal-year date editors and rows 7
' to 10 of the sheet each lead to CalcBeppyo. When the page is left, PageBeforeSelect runs
' PageCheck and goes on to PageSave, date-error clearing and disabling F9 only if the check
' passes. Guide cells sit in row 2 at columns that are multiples of ColumnCount, and the chosen
' name is written one column to their right.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmHtsB06x15
    Inherits frmHtsTreePageBase

#Region "変数宣言"

    '入力ガイド用オブザーバー

    '明細部　入力モード
    '　　　　true:0/1で明細と連動　false:0/1/2/3で明細と連動ではない

#End Region

#Region "Myイベント定義"

    ''' <summary>
    ''' F2要求への応答
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MySF2KeyDown() Handles Me.SF2KeyDown
        ' Failures are wrapped in a Pap05Exception and rethrown rather than shown here; the SF3,
        ' GuideClose and LeaveCell handlers do the same.
        Try
            ' Nothing happens unless SF2 is enabled. The guide pages only when the active cell is
            ' a guide cell: row 2 at a column divisible by ColumnCount. For example, with a
            ' ColumnCount of 4, columns 0, 4 and 8 qualify.
            If Not FunctionControler.SF2Enabled Then Exit Sub

            '入力ガイド開いている時のF2押下時の挙動
            With Me.shtMeisai
                If .ActivePosition.Row = 2 Then
                    If .ActivePosition.Column Mod ColumnCount = 0 Then
                        ' True pages the guide forward; MySF3KeyDown passes False for the same
                        ' cells.
                        Me.guiShurui.PageScroll(True)
                    End If
                End If
            End With
        Catch ex As Exception
            '   エラー時メッセージログを出力しシステムエラーメッセージを表示する
            Throw New Pap05Exception("入力ガイドの案内前進でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F3要求への応答
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MySF3KeyDown() Handles Me.SF3KeyDown
        ' Same guard and cell test as MySF2KeyDown, but it pages the guide backward.
        Try
            If Not FunctionControler.SF3Enabled Then Exit Sub

            '入力ガイド開いている時のF3押下時の挙動
            With Me.shtMeisai
                If .ActivePosition.Row = 2 Then
                    If .ActivePosition.Column Mod ColumnCount = 0 Then
                        Me.guiShurui.PageScroll(False)
                    End If
                End If
            End With
        Catch ex As Exception
            '   エラー時メッセージログを出力しシステムエラーメッセージを表示する
            Throw New Pap05Exception("入力ガイドの案内後退でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 入力ガイドを閉じる前に発生するイベント
    ''' </summary>
    ''' <param name="SelectData">選択されている行データ</param>
    ''' <param name="IsOKClose">OK終了の場合はTrue/キャンセル終了の場合はFalse</param>
    ''' <remarks>OK終了でもキャンセル終了でも発生する</remarks>
    Private Sub guiShurui_GuideClose(ByVal SelectData As JalnorexGuide.GuideRowData, ByVal IsOKClose As Boolean) Handles guiShurui.GuideClose
        Try
            ' The active cell is captured first, and every position set below is derived from its
            ' column.
            Dim actPos As Position = Me.shtMeisai.ActivePosition
            Me.shtMeisai.KeyAction(KeyAction.EnterCell)

            With Me.shtMeisai
                ' The observer turns the selected row and the OK/cancel flag into two results:
                ' whether a name was chosen and where focus should go next.
                Dim resultInfo As HtsGuideObserver.GuideResult = Me.guiShuruiObserver.GetGuideCloseInfo(SelectData, IsOKClose)
                '名称表示
                If resultInfo.NameSelected Then
                    ' The name goes in the cell just right of the guide cell, in the same row 2.
                    .Item(actPos.Column + 1, 2).Text = SelectData.Name
                End If
                '位置復元
                Select Case resultInfo.FocusInfo
                    ' PrevControl moves focus up to row 1 of the guide column.
                    Case HtsGuideObserver.FocusMethod.PrevControl
                        .ActivePosition = New Position(actPos.Column, 1)
                    Case HtsGuideObserver.FocusMethod.NameControl
                        ' While isFunctionShoriKbn is True, focus is left where it is.
                        If Not isFunctionShoriKbn Then
                            .ActivePosition = New Position(actPos.Column + 1, 2)
                        End If
                    Case HtsGuideObserver.FocusMethod.NextControl
                        ' When a name was chosen, focus moves down to row 3. An empty name sends
                        ' focus to the name cell instead; a Nothing name takes this path too,
                        ' because Nothing compares equal to "" in VB.
                        If SelectData.Name <> "" Then
                            .ActivePosition = New Position(actPos.Column, 3)
                        ElseIf SelectData.Name = "" Then
                            .ActivePosition = New Position(actPos.Column + 1, 2)
                        End If
                    Case HtsGuideObserver.FocusMethod.MouseClick
                        '処理なし
                End Select
                ' The guide cell's own value is cleared after every close, OK or cancel, so only
                ' the name cell keeps the result.
                .Item(actPos.Column, 2).Value = Nothing
            End With

        Catch ex As Exception
            '   エラー時メッセージログを出力しシステムエラーメッセージを表示する
            Throw New Pap05Exception("guiTsudukigara入力ガイドを閉じる時の処理でエラーが発生しました。", ex)
        End Try
    End Sub


    ''' <summary>
    ''' セルLeave時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtMeisai_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtMeisai.LeaveCell
        Dim moveCol As Integer
        Try
            ' afterPOS is the active position as read when LeaveCell fires; the destination of the
            ' move is e.NewPosition.
            Dim afterPOS As GrapeCity.Win.ElTabelle.Position = Me.shtMeisai.ActivePosition
            ' With a guide cell active, the guide's function-button state is cancelled; in row 10,
            ' EstablishFunctionButtonUwagaki is called with False instead.
            If afterPOS.Row = 2 AndAlso afterPOS.Column Mod ColumnCount = 0 Then
                CancellationFunctionButtonGuide(sender)
            ElseIf Me.shtMeisai.ActivePosition.Row = 10 Then
                EstablishFunctionButtonUwagaki(False)
            End If
            '日付関連処理
            moveCol = Me.ValidDateBySheet(True, e.NewPosition)
            If moveCol > -1 Then
                ' A non-negative result redirects the move into afterPOS's row. For example, a
                ' result of 3 with afterPOS in row 5 makes the new position column 3, row 5.
                e.NewPosition = New GrapeCity.Win.ElTabelle.Position(moveCol, afterPOS.Row)
            End If
            If afterPOS.Row = 7 OrElse afterPOS.Row = 8 OrElse afterPOS.Row = 9 OrElse afterPOS.Row = 10 Then
                ' For rows 7 to 10, CalcBeppyo runs only when the sheet was modified and redraw is
                ' on. Modified is reset either way, so a later leave without new edits does not
                ' recalculate.
                If Me.shtMeisai.Modified AndAlso Me.shtMeisai.Redraw Then
                    CalcBeppyo()
                End If
                Me.shtMeisai.Modified = False

            Else
                '入力ガイド表示イベント
                If e.MoveStatus = MoveStatus.Mouse AndAlso Me.shtMeisai.Focused Then
                    ' In other rows the guide observer is told how the cell was left: mouse,
                    ' Shift+Tab and Tab map to click, previous-cell and next-cell notices. This
                    ' happens only while the sheet has focus; other move kinds send nothing.
                    Me.guiShuruiObserver.Notify(HtsGuideObserver.NotifyShurui.MoveStatusMouseClick)
                ElseIf e.MoveStatus = MoveStatus.ShiftTab AndAlso Me.shtMeisai.Focused Then
                    Me.guiShuruiObserver.Notify(HtsGuideObserver.NotifyShurui.PrevCell)
                ElseIf e.MoveStatus = MoveStatus.Tab AndAlso Me.shtMeisai.Focused Then
                    Me.guiShuruiObserver.Notify(HtsGuideObserver.NotifyShurui.NextCell)
                End If

            End If
        Catch ex As Exception
            '   エラー時メッセージログを出力しシステムエラーメッセージを表示する
            Throw New Pap05Exception("株式明細LeaveCell時の処理でエラーが発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' ページ選択前処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ' A failing check returns True at once, skipping the save, the date-error clearing and
            ' the F9 change.
            If PageCheck() Then
                Return True
            End If

            ' The save runs only after the check has passed.
            PageSave()

            ''明細日付クリア
            DateClearErrorBySheet(True, shtMeisai.ActivePosition)

            ' F9 is disabled on leaving the page and enabled again in PageAfterSelect.
            SetF9KeyDisable()
        Catch ex As Exception
            ' Errors are shown to the user instead of rethrown. The function then ends with the
            ' default False, as it does on the normal path.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    ''' <summary>
    ''' ページ選択後処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()
        Try
            'データがない場合は処理終了
            If ShinkokushoInputData IsNot Nothing AndAlso ShinkokushoInputData.HtsB06x15Data IsNot Nothing AndAlso 0 < ShinkokushoInputData.HtsB06x15Data.M_HtsB06x15.Count Then
                ' Recalculation and SetData run only when input data exists with at least one
                ' M_HtsB06x15 row. The whole input is recalculated before SetData, so the values
                ' copied into the controls are the recalculated ones.
                HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)
                SetData(True)
            End If

            '初期選択をデータセット後にする
            shtMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.Position(8, 1)

            ' After the selection is placed at column 8, row 1 (once data is set), the sheet is
            ' scrolled back to its top-left cell.
            shtMeisai.TopLeft = New Position(0, 0)

            ' F9 stays enabled while the page is shown; PageBeforeSelect disables it again.
            SetF9KeyEnable()

        Catch ex As Exception
            '   エラー時メッセージログを出力しシステムエラーメッセージを表示する
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ページのチェックを行う
    ''' </summary>
    ''' <returns>チェックエラー有りの場合はTrue/エラーなしの場合はFalse</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageCheck() As Boolean
        '基本チェックでエラーの場合
        If MyBase.PageCheck() Then
            ' A base-check error returns True before any error marks are cleared or dates checked.
            Return True
        End If

        Dim messageData As New MessageInfoData
        Dim messageGw As New FwkMessageInfoLogicGW
        ' One date-error message is fetched and reused for every failure below.
        messageData = messageGw.GetMessageInfo(UserContext, "Hts_Err_Date", "", "", "", "", "", "")

        ' Error marks from a previous check are cleared on all four date editors first, so only a
        ' current failure stays marked.
        Me.txtYokukiChoka1JigyoNendoFrom.ClearError()
        Me.txtYokukiChoka1JigyoNendoTo.ClearError()
        Me.txtYokukiChoka2JigyoNendoFrom.ClearError()
        Me.txtYokukiChoka2JigyoNendoTo.ClearError()

        Dim pageChecks As Boolean
        Dim checkResult As Boolean = False

        '特別控除超過額の中の事業年度[一般]
        If Me.txtYokukiChoka1JigyoNendoFrom.DBValue Is DBNull.Value Or Me.txtYokukiChoka1JigyoNendoTo.DBValue Is DBNull.Value Then
            ' Both editors empty passes; exactly one empty is an error. Or and And evaluate both
            ' sides, which is harmless here.
            If Me.txtYokukiChoka1JigyoNendoFrom.DBValue Is DBNull.Value And Me.txtYokukiChoka1JigyoNendoTo.DBValue Is DBNull.Value Then
                checkResult = False
            Else
                ' On failure, both editors of the pair are marked, focus goes to From, and True is
                ' returned. Later checks, including the second pair, are then skipped.
                UIUtil.ShowErrorMessage(messageData.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
                Me.txtYokukiChoka1JigyoNendoFrom.SetError()
                Me.txtYokukiChoka1JigyoNendoTo.SetError()
                Me.txtYokukiChoka1JigyoNendoFrom.Focus()
                Return True
            End If
        Else
            ' With both filled, From later than To is an error; equal values pass.
            If Me.txtYokukiChoka1JigyoNendoFrom.Value > Me.txtYokukiChoka1JigyoNendoTo.Value Then
                UIUtil.ShowErrorMessage(messageData.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
                Me.txtYokukiChoka1JigyoNendoFrom.SetError()
                Me.txtYokukiChoka1JigyoNendoTo.SetError()
                Me.txtYokukiChoka1JigyoNendoFrom.Focus()
                Return True
            Else
                checkResult = False
            End If
        End If

        '特別控除超過額の上以後の分
        If Me.txtYokukiChoka2JigyoNendoFrom.DBValue Is DBNull.Value Or Me.txtYokukiChoka2JigyoNendoTo.DBValue Is DBNull.Value Then
            ' The second pair follows the same rules as the first: both empty passes, one empty
            ' fails, and From after To fails.
            If Me.txtYokukiChoka2JigyoNendoFrom.DBValue Is DBNull.Value And Me.txtYokukiChoka2JigyoNendoTo.DBValue Is DBNull.Value Then
                checkResult = False
            Else
                UIUtil.ShowErrorMessage(messageData.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
                Me.txtYokukiChoka2JigyoNendoFrom.SetError()
                Me.txtYokukiChoka2JigyoNendoTo.SetError()
                Me.txtYokukiChoka2JigyoNendoFrom.Focus()
                Return True
            End If
        Else
            If Me.txtYokukiChoka2JigyoNendoFrom.Value > Me.txtYokukiChoka2JigyoNendoTo.Value Then
                UIUtil.ShowErrorMessage(messageData.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
                Me.txtYokukiChoka2JigyoNendoFrom.SetError()
                Me.txtYokukiChoka2JigyoNendoTo.SetError()
                Me.txtYokukiChoka2JigyoNendoFrom.Focus()
                Return True
            Else
                checkResult = False
            End If
        End If

        ' Reached only when both pairs pass; pageChecks is never assigned, so the result is False.
        Return pageChecks
    End Function

    ''' <summary>
    ''' ページの保存を行う
    ''' </summary>
    ''' <returns>保存処理実行結果</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean

        ' データの取得
        Me.GetData(True)

        ' CalcControl runs after GetData(True) has been called.
        Me.CalcControl()
        ' Nothing converts to False for a Boolean return; PageBeforeSelect does not use this
        ' value.
        Return Nothing
    End Function

    ''調整後前期繰越欄１～３ValidatedイベントでcalcBeppyoを実行する
    Private Sub txtYokukiChoka1ZenkiKurikoshi_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtYokukiChoka1ZenkiKurikoshi.Validated
        ' CalcBeppyo runs only when the value changed. Modified is cleared afterwards, so a later
        ' validation with no new edit skips the calculation.
        If Me.txtYokukiChoka1ZenkiKurikoshi.Modified Then
            CalcBeppyo()
        End If
        Me.txtYokukiChoka1ZenkiKurikoshi.Modified = False
    End Sub
    Private Sub txtYokukiChoka2ZenkiKurikoshi_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtYokukiChoka2ZenkiKurikoshi.Validated
        ' Same change-gated recalculation for the second carry-forward editor.
        If Me.txtYokukiChoka2ZenkiKurikoshi.Modified Then
            CalcBeppyo()
        End If
        Me.txtYokukiChoka2ZenkiKurikoshi.Modified = False
    End Sub
    '当期分の法人税額及びDateTimeEditorのValidatedイベントでcalcBeppyoを実行する
    Private Sub txtShutokuToukiShotokuHojinZei_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtShutokuToukiShotokuHojinZei.Validated
        ' Same change-gated recalculation for the current-period corporate tax editor.
        If Me.txtShutokuToukiShotokuHojinZei.Modified Then
            CalcBeppyo()
        End If
        Me.txtShutokuToukiShotokuHojinZei.Modified = False
    End Sub

    ''' <summary>
    ''' The four date editors recalculate on every validation, changed or not, and show errors
    ''' instead of rethrowing them.
    ''' </summary>
    Private Sub DateTimeEditor_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtYokukiChoka1JigyoNendoFrom.Validated, txtYokukiChoka1JigyoNendoTo.Validated, txtYokukiChoka2JigyoNendoFrom.Validated, txtYokukiChoka2JigyoNendoTo.Validated
        Try
            ' CalcBeppyo runs without a Modified check, unlike the amount editors above.
            CalcBeppyo()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "Myメソッド定義"

    ''' <summary>
    ''' データのセット
    ''' </summary>
    ''' <param name="isPageSelect">ページ選択の場合はTrue/ページ選択ではい場合はFalse</param>
    ''' <remarks></remarks>
    Private Sub SetData(ByVal isPageSelect As Boolean)
        ' IsSettingData is set to True before the two fill steps and back to False after them. The
        ' header editors are filled before the sheet, and isPageSelect is passed only to the sheet
        ' fill.
        Me.IsSettingData = True
        SetDataBeppyo()
        SetDataMeisai(isPageSelect)
        Me.IsSettingData = False
    End Sub

    ''' <summary>
    ''' 別表の画面表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataBeppyo()
        'データありの場合
        If 0 < ShinkokushoInputData.HtsB06x15Data.M_HtsB06x15.Count Then
            ' Only row 0 of M_HtsB06x15 is read. The count check above protects this index,
            ' because SetData can be reached without the guard in PageAfterSelect.
            Dim htsB06x15DataRow As HtsB06x15Data.M_HtsB06x15Row
            ' 特定の同族会社の場合及び中小企業者等の場合の計算の特例
            htsB06x15DataRow = ShinkokushoInputData.HtsB06x15Data.M_HtsB06x15(0)
            ' HtsCommon.SetNValue copies each row value into its editor.
            HtsCommon.SetNValue(txtHojinZeiSpacialKojoGaku, htsB06x15DataRow.NHojinZeiSpacialKojoGaku)

            '2.当期の調整額の当期における取崩し等額に係る控除税額等の計算明細
            '(1)中小企業者の所得等の特別控除額の計算
            HtsCommon.SetNValue(txtShutokuGakuTotal, htsB06x15DataRow.NShutokuGakuTotal)
            HtsCommon.SetNValue(txtShutokuKojoLimit, htsB06x15DataRow.NShutokuKojoLimit)
            HtsCommon.SetNValue(txtShutokuToukiShotokuHojinZei, htsB06x15DataRow.NShutokuToukiShotokuHojinZei)
            ' The editor's overwrite state follows the stored ShutokuToukiShotokuHojinZeiKbn flag
            ' instead of being left as it was.
            txtShutokuToukiShotokuHojinZei.IsOverWrite = htsB06x15DataRow.ShutokuToukiShotokuHojinZeiKbn
            HtsCommon.SetNValue(txtTokiZeiKojoKanoGaku, htsB06x15DataRow.NTokiZeiKojoKanoGaku)
            HtsCommon.SetNValue(txtTokiZeiChokaKoseiGaku, htsB06x15DataRow.NTokiZeiChokaKoseiGaku)

            '(2)特別控除額（租税特別措置法第42条の6）
            HtsCommon.SetNValue(txtShutokuToukiSpecialKojoGaku, htsB06x15DataRow.NShutokuToukiSpecialKojoGaku)

            '(3)当期分の法人税から控除する金額
            HtsCommon.SetNValue(txtShutokuToukiZeiKijunGaku, htsB06x15DataRow.NShutokuToukiZeiKijunGaku)

            ' 入力したデータを処理した場合
            '(1)特別控除限度超過額計算表（欠損金の繰戻しにより生ずる所得の金額がない事業年度についてその適用をする場合）
            HtsCommon.SetNValue(txtYokukiChoka1JigyoNendoFrom, htsB06x15DataRow.NYokukiChoka1JigyoNendoFrom)
            ' Each From/To value loaded here is one of the pairs that PageCheck later validates.
            HtsCommon.SetNValue(txtYokukiChoka1JigyoNendoTo, htsB06x15DataRow.NYokukiChoka1JigyoNendoTo)
            HtsCommon.SetNValue(txtYokukiChoka1ToukiKojo, htsB06x15DataRow.NYokukiChoka1ToukiKojo)
            HtsCommon.SetNValue(txtYokukiChoka1ZenkiKurikoshi, htsB06x15DataRow.NYokukiChoka1ZenkiKurikoshi)
            HtsCommon.SetNValue(txtYokukiChoka1ZenkiKurikoshiGedan, htsB06x15DataRow.NYokukiChoka1ZenkiKurikoshiGedan)

            '(2)特別控除超過額の上以後の分（欠損金の繰戻しによる還付請求をしない事業年度に適用がある場合）
            HtsCommon.SetNValue(txtYokukiChoka2JigyoNendoFrom, htsB06x15DataRow.NYokukiChoka2JigyoNendoFrom)
            HtsCommon.SetNValue(txtYokukiChoka2JigyoNendoTo, htsB06x15DataRow.NYokukiChoka2JigyoNendoTo)
            HtsCommon.SetNValue(txtYokukiChoka2ZenkiKurikoshi, htsB06x15DataRow.NYokukiChoka2ZenkiKurikoshi)
            HtsCommon.SetNValue(txtYokukiChoka2ToukiKojo, htsB06x15DataRow.NYokukiChoka2ToukiKojo)
            HtsCommon.SetNValue(txtYokukiChoka2YokukiKurikoshi, htsB06x15DataRow.NYokukiChoka2YokukiKurikoshi)
            HtsCommon.SetNValue(txtYokukiChoka1ZenkiKurikoshi, htsB06x15DataRow.NYokukiChoka1ZenkiKurikoshi)
            HtsCommon.SetNValue(txtYokukiChoka2JigyoNendoFrom, htsB06x15DataRow.NYokukiChoka2JigyoNendoFrom)
            HtsCommon.SetNValue(txtYokukiChoka2JigyoNendoTo, htsB06x15DataRow.NYokukiChoka2JigyoNendoTo)
            HtsCommon.SetNValue(txtYokukiChoka2ZenkiKurikoshi, htsB06x15DataRow.NYokukiChoka2ZenkiKurikoshi)
            HtsCommon.SetNValue(txtYokukiChoka2ToukiKojo, htsB06x15DataRow.NYokukiChoka2ToukiKojo)
            HtsCommon.SetNValue(txtYokukiChoka2YokukiKurikoshi, htsB06x15DataRow.NYokukiChoka2YokukiKurikoshi)
            HtsCommon.SetNValue(txtYokukiChoka2YokukiKurikoshiSoto, htsB06x15DataRow.NYokukiChoka2YokukiKurikoshiSoto)

            '(3)計
            HtsCommon.SetNValue(txtYokukiChokaSubTotalToukiKojo, htsB06x15DataRow.NYokukiChokaSubTotalToukiKojo)
            HtsCommon.SetNValue(txtYokukiChokaSubTotalYokukiKurikoshi, htsB06x15DataRow.NYokukiChokaSubTotalYokukiKurikoshi)
            HtsCommon.SetNValue(txtYokukiChokaSubTotalZenkiKurikoshi, htsB06x15DataRow.NYokukiChokaSubTotalZenkiKurikoshi)

            HtsCommon.SetNValue(txtYokukiChokaTotalYokukiKurikoshi, htsB06x15DataRow.NYokukiChokaTotalYokukiKurikoshi)

            ' 当期特別控除額
            '(1)当期分の特別控除額
            '(2)特別控除超過額に係る前期繰越額のうち当期適用額
            HtsCommon.SetNValue(txtYokukiChokaToukiShutokuToukiKojo, htsB06x15DataRow.NYokukiChokaToukiShutokuToukiKojo)
            HtsCommon.SetNValue(txtYokukiChokaToukiShutokuYokukiKurikoshi, htsB06x15DataRow.NYokukiChokaToukiShutokuYokukiKurikoshi)
            HtsCommon.SetNValue(txtYokukiChokaToukiShutokuYokukiKurikoshiSoto, htsB06x15DataRow.NYokukiChokaToukiShutokuYokukiKurikoshiSoto)
            ' 繰越控除額
            HtsCommon.SetNValue(txtYokukiChokaToukiShutokuZenkiKurikoshi, htsB06x15DataRow.NYokukiChokaToukiShutokuZenkiKurikoshi)

            ' 前期還付について
            ' 第１回目の申告の場合は 当期分の所得に対する法人税額を入力する事で同額が文字色青にて表示される
            ' １年前に提出した申告書があった場合はそこから取得する
            SetNValue(txtZenkiKijunZanGaku, htsB06x15DataRow.NZenkiKijunZanGaku, htsB06x15DataRow.ZenkiKijunZanGakuKbn)

            ' その余の金額
            HtsCommon.SetNValue(txtZenkiLimitChokaGaku, htsB06x15DataRow.NZenkiLimitChokaGaku)
            HtsCommon.SetNValue(txtZenkiKojoKanoGaku, htsB06x15DataRow.NZenkiKojoKanoGaku)

            ' 当期分の租税特別措置法第42条の6の規定による特別控除額の加算額
            ' _HtsB06x15.NZenkiZeiChokaKoseiGakuについては1年前に提出した申告書があった場合はそこから取得する
            HtsCommon.SetNValue(txtZenkiZeiChokaKoseiGaku, htsB06x15DataRow.NZenkiZeiChokaKoseiGaku)

            ' (4) 当期分の法人税額から控除される特別控除額不足額（（ｲ）と（ﾛ）の合計額）
            '  (ｲ)後対象事業年度分額
            HtsCommon.SetNValue(txtZenkiLimitChokaToukiKojoGaku, htsB06x15DataRow.NZenkiLimitChokaToukiKojoGaku)

            ' このページのメモ欄
            HtsCommon.SetNValue(txtMachineGaiyo, htsB06x15DataRow.NMachineGaiyo)
            ' The local row reference is released once every field has been copied.
            htsB06x15DataRow = Nothing
        End If
    End Sub
#End Region

End Class
