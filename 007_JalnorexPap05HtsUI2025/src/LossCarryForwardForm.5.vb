' Manages the detail grid of this form: it copies the grid rows into the dataset table, switches
' function-bar keys, routes Enter/Tab focus between the header text boxes and the grid, scrolls
' the surrounding panel, and triggers CalcBeppyoHtsB11x01x02 after edits. The grid's Redraw and
' Modified flags are shared between handlers. Enter and EnteredCell turn Redraw off while they
' show the subject guide and turn it back on afterwards. Leave and LeaveCell recalculate only when
' Redraw is on and Modified is set, and then clear Modified. guiKamoku and guiKamokuObserver
' receive the target cell and the navigation notifications.
Option Explicit On

Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsB11x01x02
    Inherits frmHtsTreePageBase

#Region " メンバー定数宣言 "

#End Region

#Region " コントロール宣言 "

#End Region

    ''' <summary>
    ''' データを取得する(明細)
    ''' </summary>
    ''' <param name="isPageSelect">ページ選択タブ移動モードのフラグ</param>
    Private Sub GetDataHtsB11x01x02Meisai(ByVal isPageSelect As Boolean)

        '編集モードの取消
        dgdIkkatsuHyokaKinsenSaikenMeisai.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.CancelEdit)

        'テーブルのクリア
        ShinkokushoInputData.HtsB11x01x02MeisaiData.M_HtsB11x01x02Meisai.Clear()

        ' Edit mode was cancelled and the table cleared just above, so the table is rebuilt from
        ' scratch on each call. Only rows 0 to MaxRows-2 of MRow 0 are read, which leaves out the
        ' last row. For example, if MaxRows is 21, rows 0 to 19 become 20 table rows.
        For intRowIndex As Integer = 0 To dgdIkkatsuHyokaKinsenSaikenMeisai.GetMRow(0).MaxRows - 2 Step 1

            Dim mr As HtsB11x01x02MeisaiData.M_HtsB11x01x02MeisaiRow
            ' The row comes from the table's own factory, so it carries that table's schema. It is
            ' not part of the table until it is added at the end of the loop.
            mr = ShinkokushoInputData.HtsB11x01x02MeisaiData.M_HtsB11x01x02Meisai.NewM_HtsB11x01x02MeisaiRow()
            mr.JimushoID = UserContext.JimushoID
            mr.NaibuID = UserContext.Komonsaki.NaibuID
            ' MeisaiID is the zero-based grid row index, so the order of the table rows follows
            ' the order of the grid rows.
            mr.MeisaiID = intRowIndex
            ' Columns 1 to 10 of MRow 0 map in order to the ten N fields. Column 0 is not copied
            ' into the row.
            mr.NKamokuName = HtsCommon.GetNValue(dgdIkkatsuHyokaKinsenSaikenMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 1, intRowIndex))
            mr.NKimatsuZandaka = HtsCommon.GetNValue(dgdIkkatsuHyokaKinsenSaikenMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 2, intRowIndex))
            mr.NKashidaoreHininGaku = HtsCommon.GetNValue(dgdIkkatsuHyokaKinsenSaikenMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 3, intRowIndex))
            mr.NKashidaoreMinashiGaku = HtsCommon.GetNValue(dgdIkkatsuHyokaKinsenSaikenMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 4, intRowIndex))
            mr.NKobetsuUrikakeGaku = HtsCommon.GetNValue(dgdIkkatsuHyokaKinsenSaikenMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 5, intRowIndex))
            mr.NKinsenSaikenGaku = HtsCommon.GetNValue(dgdIkkatsuHyokaKinsenSaikenMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 6, intRowIndex))
            mr.NRenketsuUrikakeGaku = HtsCommon.GetNValue(dgdIkkatsuHyokaKinsenSaikenMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 7, intRowIndex))
            mr.NKimatsuIkkatsuGaku = HtsCommon.GetNValue(dgdIkkatsuHyokaKinsenSaikenMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 8, intRowIndex))
            mr.NSaikenHininGaku = HtsCommon.GetNValue(dgdIkkatsuHyokaKinsenSaikenMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 9, intRowIndex))
            mr.NSashihikiIkkatsuGaku = HtsCommon.GetNValue(dgdIkkatsuHyokaKinsenSaikenMeisai, New GrapeCity.Win.ElTabelle.MPosition(0, 10, intRowIndex))

            ' The row is appended only after every field has been filled in.
            ShinkokushoInputData.HtsB11x01x02MeisaiData.M_HtsB11x01x02Meisai.AddM_HtsB11x01x02MeisaiRow(mr)

        Next

    End Sub

#Region "ファンクションバー制御"
    ''' <summary>
    ''' 案内前進・案内後退のファンクションを有効にする
    ''' </summary>
    Private Sub EnabledFunctionGuide()
        ' Each of the four toggles below does nothing when UclBaseFunction is Nothing, so they can
        ' be called before the function bar exists.
        If Not IsNothing(UclBaseFunction) Then
            UclBaseFunction.SF2KeyText = "案内前進"
            UclBaseFunction.SF2Enabled = True
            UclBaseFunction.SF3KeyText = "案内後退"
            UclBaseFunction.SF3Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' 上書切替のファンクションを有効にする
    ''' </summary>
    Private Sub EnabledFunctionResult()
        If Not IsNothing(UclBaseFunction) Then
            ' The key label and the enabled flag are set together. The matching Disabled routine
            ' clears the label to an empty string.
            UclBaseFunction.F5KeyText = "上書切替"
            UclBaseFunction.F5Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' 案内前進・案内後退のファンクションを無効にする
    ''' </summary>
    Private Sub DisabledFunctionGuide()
        If Not IsNothing(UclBaseFunction) Then
            UclBaseFunction.SF2KeyText = ""
            UclBaseFunction.SF2Enabled = False
            UclBaseFunction.SF3KeyText = ""
            UclBaseFunction.SF3Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' 上書切替のファンクションを無効にする
    ''' </summary>
    Private Sub DisabledFunctionResult()
        If Not IsNothing(UclBaseFunction) Then
            UclBaseFunction.F5KeyText = ""
            UclBaseFunction.F5Enabled = False
        End If
    End Sub
#End Region

#Region "基本項目制御"

#Region "基本項目F5上書切替"
    ''' <summary>
    ''' F5上書切替の上書き切り替えを行う
    ''' </summary>
    Private Sub txtKuriireLimitGaku_OverWriteCheckedChanged() Handles txtKuriireLimitGaku.OverWriteCheckedChanged
        ' Every handler in this section catches all exceptions and shows them through
        ' UIUtil.ShowErrorMessage, so an error ends only the current event and nothing is
        ' rethrown.
        Try
            ' No recalculation happens while IsSettingData is True.
            If (Me.IsSettingData) Then
                Return
            End If

            ' A change into the overwritten state and a change back both recalculate here.
            ' 別表の再計算
            Me.CalcBeppyoHtsB11x01x02()

        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "基本項目Enter、Leave"
    ''' <summary>
    ''' 上書項目にフォーカスが来た時に、ファンクションバー情報を設定する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub txtKuriireLimitGaku_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKuriireLimitGaku.Enter
        Try
            ' F5 is enabled only while this box has focus, because the Leave handler below turns
            ' it off again. This box's Enter event also runs SetScroll2nd.
            Me.EnabledFunctionResult()
        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 上書項目からフォーカスが離れる時に、ファンクションバー情報を設定する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub txtKuriireLimitGaku_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKuriireLimitGaku.Leave
        Try
            Me.DisabledFunctionResult()
        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "F6案内前進、F7案内後退"
    ''' <summary>
    ''' SF2:案内前進処理
    ''' </summary>
    Private Sub frmHtsB11x01x02_SF2KeyDown() Handles Me.SF2KeyDown

        Try
            ' The key is ignored unless SF2 is enabled on FunctionControler, which is not the
            ' UclBaseFunction object the toggles above use.
            If (Not FunctionControler.SF2Enabled) Then

                Return
            End If
            ' The guide page scrolls forward only when the grid's active column is 0. In any other
            ' column the key has no effect.
            If (Me.dgdIkkatsuHyokaKinsenSaikenMeisai.ActivePosition.Column = 0) Then
                Me.guiKamoku.PageScroll(True)
                Return
            End If

            If (Me.dgdIkkatsuHyokaKinsenSaikenMeisai.ActivePosition.Column = 0) Then
                Me.guiKamoku.PageScroll(True)
            End If

        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
    ''' <summary>
    ''' SF3:案内後退処理
    ''' </summary>
    Private Sub frmHtsB11x01x02_SF3KeyDown() Handles Me.SF3KeyDown

        Try
            If (Not FunctionControler.SF3Enabled) Then

                Return
            End If
            ' This mirrors SF2, but PageScroll(False) pages the subject guide backward.
            If (Me.dgdIkkatsuHyokaKinsenSaikenMeisai.ActivePosition.Column = 0) Then
                Me.guiKamoku.PageScroll(False)
                Return
            End If

            If (Me.dgdIkkatsuHyokaKinsenSaikenMeisai.ActivePosition.Column = 0) Then
                Me.guiKamoku.PageScroll(False)
            End If

        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region

#End Region

#Region "明細項目制御"

#Region "明細入力処理"
    ''' <summary>
    ''' 明細入力処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub dgdIkkatsuHyokaKinsenSaikenMeisai_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgdIkkatsuHyokaKinsenSaikenMeisai.KeyDown

        Try
            Dim parent As frmHtsTreePageBase = Me
            Dim s As JalnorexMultiRowSheetEx = dgdIkkatsuHyokaKinsenSaikenMeisai
            Dim flg As Boolean = True
            'Enter及びTabのキー
            If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab Then

                ' The panel scroll is adjusted before any navigation decision, even when the key
                ' is later left to the grid's default handling.
                Me.SetMeisaiScroll()
                ' With Ctrl held, the method returns before e.Handled is set, so the grid handles
                ' Ctrl+Enter or Ctrl+Tab itself.
                If e.Control Then
                    Return
                End If
                'フォーカスが最終項目にいて、かつ１行目〜１９行目(最終行-1行が入力可)かを調べる。'

                If s.ActivePosition.MRow = s.MaxMRows - 1 Then
                    ' This is the last editable cell: the last MRow, column MaxColumns-2, and row
                    ' MaxRows-2, the same last row that GetDataHtsB11x01x02Meisai reads. For
                    ' example, with MaxColumns 11 this is column 9. Forward movement from there
                    ' leaves the grid.
                    If s.ActivePosition.Column = s.MaxColumns - 2 Then
                        If s.ActivePosition.Row = s.GetMRow(0).MaxRows - 2 AndAlso Not e.Shift Then
                            ' SelectNextControl moves focus forward to the next control outside
                            ' the grid. The jump to L_Escape marks the key as handled so the grid
                            ' does not also move its cell.
                            parent.SelectNextControl(s, True, True, True, True)
                            GoTo L_Escape
                        End If
                    End If
                End If

                '先頭項目へ移る場合
                If s.ActivePosition.MRow = 0 Then
                    If s.ActivePosition.Column = 0 Then
                        If s.ActivePosition.Row = 0 AndAlso e.Shift Then
                            ' Shift+Enter or Shift+Tab on the very first cell moves focus backward
                            ' out of the grid. The observer is told to clear the subject choices.
                            parent.SelectNextControl(s, False, True, True, True)
                            ' 科目の選択肢を消す
                            guiKamokuObserver.Notify(HtsGuideObserver.NotifyShurui.ShiftEnterOrTabKeyDown)
                            e.Handled = True
                            Return
                        End If
                    End If
                End If

                '科目のEnter,shift+Enter,Tab,Shift+Tabは何もしない
                If s.ActivePosition.Column = 0 Then
                    ' In the subject column the method returns without setting e.Handled, so the
                    ' grid and the guide handle Enter and Tab there.
                    Return
                End If

                ' Shift moves one cell left. Otherwise the cell moves right, or to the first cell
                ' of the next row at the end of a row. Both paths scroll again because the row may
                ' have changed.
                If e.Shift Then
                    s.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.LeftCell)
                    SetMeisaiScroll()

                Else
                    s.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.RightCellOrFirstNextRow)
                    SetMeisaiScroll()

                End If
L_Escape:
                ' Both the exit-to-next-control path and the normal cell move end here, which
                ' stops the grid from processing the same key a second time.
                e.Handled = True

                '上カーソルキーの場合
            ElseIf e.KeyCode = Keys.Up Then
                ' Up and Down only adjust the scroll. The grid still performs the cursor movement,
                ' because Handled stays False.
                Me.SetMeisaiScroll()

                '下カーソルキーの場合
            ElseIf e.KeyCode = Keys.Down Then
                Me.SetMeisaiScroll()

            End If

        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Shift+Tab is intercepted here on txtKimatsuIkkatsuTotalTo120331 so that focus goes back into
    ''' the grid instead of to the previous control in tab order. All other keys fall through to the
    ''' base class.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        If ActiveControl.Name = txtKimatsuIkkatsuTotalTo120331.Name Then
            If keyData = (Keys.Shift Or Keys.Tab) Then
                Dim rowIndex As Integer = Me.dgdIkkatsuHyokaKinsenSaikenMeisai.MaxMRows - 1
                Dim columnIndex As Integer = Me.dgdIkkatsuHyokaKinsenSaikenMeisai.MaxColumns - 2
                ' MPosition takes (MRow, column, row), as in GetDataHtsB11x01x02Meisai. This
                ' targets the last MRow, column MaxColumns-2, and row 11.
                Me.dgdIkkatsuHyokaKinsenSaikenMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(rowIndex, columnIndex, 11)
                Me.dgdIkkatsuHyokaKinsenSaikenMeisai.Focus()
                Me.SetMeisaiScroll()

                ' Returning True consumes the key, so the base class does not also move focus.
                Return True
            End If
        End If

        Return MyBase.ProcessDialogKey(keyData)

    End Function

    ''' <summary>
    ''' 明細先頭へフォーカスを移す
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub txtBefore3YearsKashidaoreSonshitsuTsuki_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtBefore3YearsKashidaoreSonshitsuTsuki.KeyExit
        Try
            ' Only the exit keys with values 1 or 3 reposition the grid. Any other exit key leaves
            ' the grid's active cell unchanged.
            If e.Key = CType(1, GrapeCity.Win.Input.ExitKeys) Or e.Key = CType(3, GrapeCity.Win.Input.ExitKeys) Then
                ' This places the grid on its first cell, MRow 0, column 0, row 0, which is the
                ' same cell from which Shift+Enter leaves the grid backward.
                Me.dgdIkkatsuHyokaKinsenSaikenMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
            End If
        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    Private Sub txtKimatsuIkkatsuTotalTo120331_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtKimatsuIkkatsuTotalTo120331.KeyExit
        ' Only exit keys 2 or 4 act here. They take the same path as the Shift+Tab case in
        ' ProcessDialogKey: the same target cell, then focus, then scroll.
        If e.Key = CType(2, GrapeCity.Win.Input.ExitKeys) Or e.Key = CType(4, GrapeCity.Win.Input.ExitKeys) Then
            'フォーカスが明細欄末尾へ戻る '
            Dim rowIndex As Integer = Me.dgdIkkatsuHyokaKinsenSaikenMeisai.MaxMRows - 1
            Dim columnIndex As Integer = Me.dgdIkkatsuHyokaKinsenSaikenMeisai.MaxColumns - 2
            Me.dgdIkkatsuHyokaKinsenSaikenMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(rowIndex, columnIndex, 11)
            Me.dgdIkkatsuHyokaKinsenSaikenMeisai.Focus()
            Me.SetMeisaiScroll()
        End If
    End Sub
#End Region

#Region "画面位置制御"
    ''' <summary>
    ''' 明細の位置に合わせて画面をスクロールする
    ''' </summary>
    Private Sub SetMeisaiScroll()
        Dim scrollY As Integer
        ' The panel scrolls to Scroll4th only when the active row is above 6. For rows 0 to 6 the
        ' scroll position is left as it is. For example, row 7 scrolls and row 6 does not.
        If 6 < Me.dgdIkkatsuHyokaKinsenSaikenMeisai.ActivePosition.Row Then
            scrollY = Scroll4th
            Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.AutoScrollPosition = New Point(0, scrollY)
        End If
    End Sub

    ''' <summary>
    ''' 画面を先頭へスクロールする
    ''' </summary>
    Private Sub SetScrollTop(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToukiKuriireGaku.Enter, txtBefore3YearsJigyoNendo.Enter, txtBefore3YearsKashidaoreSonshitsuNi.Enter, txtBefore3YearsKashidaoreSonshitsuRo.Enter, txtBefore3YearsKimatsuIkkatsuChoboTotal.Enter, txtBefore3YearsKashidaoreSonshitsuI.Enter
        ' One handler serves the Enter event of six header boxes and moves the panel to the
        ' ScrollTop offset.
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.AutoScrollPosition = New Point(0, ScrollTop)
    End Sub

    ''' <summary>
    ''' 画面を2番目の位置へスクロールする
    ''' </summary>
    Private Sub SetScroll2nd(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHoteiKuriireRitsu.Enter, txtKuriireLimitGaku.Enter, txtBefore3YearsKashidaoreSonshitsuTsuki.Enter
        ' txtKuriireLimitGaku.Enter is handled here and also by txtKuriireLimitGaku_Enter, so
        ' entering it both scrolls the panel and enables F5.
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.AutoScrollPosition = New Point(0, Scroll2nd)
    End Sub

    ''' <summary>
    ''' 画面を末尾へスクロールする
    ''' </summary>
    Private Sub SetScrollBottom(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSaikenKojoTotalTo120331.Enter, txtKimatsuIkkatsuTotalTo120331.Enter
        ' Entering either of the two total boxes scrolls to ScrollBottom.
        ' txtKimatsuIkkatsuTotalTo120331's KeyExit then scrolls back via SetMeisaiScroll when it
        ' returns to the grid.
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.AutoScrollPosition = New Point(0, ScrollBottom)
    End Sub
#End Region

#Region "明細Enter、Leave"
    ''' <summary>
    ''' 明細にフォーカスが来た時に、科目案内を表示する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub dgdIkkatsuHyokaKinsenSaikenMeisai_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdIkkatsuHyokaKinsenSaikenMeisai.Enter
        Dim guideData As GuideResultData
        Try
            ' Redraw stays False until the guide setup below finishes. While it is False, the
            ' Leave and LeaveCell handlers skip recalculation.
            Me.dgdIkkatsuHyokaKinsenSaikenMeisai.Redraw = False
            ' The subject guide is set up only when focus lands in column 0. In any other column
            ' only the scroll and the border change.
            If Me.dgdIkkatsuHyokaKinsenSaikenMeisai.ActivePosition.Column = 0 Then
                Me.EnabledFunctionGuide()
                Me.SetMeisaiScroll()
                guideData = New GuideResultData()
                ' The guide list is rebuilt from CmmKomokuGuideData on each entry. The guide is
                ' told which sheet and which cell to write the chosen subject into.
                guideData.GuideView = HtsGuideObserver.CreateKomokuGuideDataSet(ShinkokushoInputData.CmmKomokuGuideData, HtsGuideObserver.KomokuGuideShurui.KamokuB11x01x02)
                Me.guiKamoku.TargetMRowSheet = Me.dgdIkkatsuHyokaKinsenSaikenMeisai
                Me.guiKamoku.TargetMRowSheetPosition = Me.dgdIkkatsuHyokaKinsenSaikenMeisai.ActivePosition
                guiKamokuObserver.ShowGuide(guideData)
            End If
            ' This runs in every column, so the panel scroll matches the active row even when no
            ' guide is shown.
            Me.SetMeisaiScroll()
            Me.dgdIkkatsuHyokaKinsenSaikenMeisai.Redraw = True
            With Me.dgdIkkatsuHyokaKinsenSaikenMeisai
                ' Style 13 marks the active cell while the grid has focus. The Leave handler sets
                ' style 1 when focus leaves.
                .ActiveBorder = New GrapeCity.Win.ElTabelle.BorderLine(Color.Black, CType(13, GrapeCity.Win.ElTabelle.BorderLineStyle))
            End With
        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 明細からフォーカスが離れる時に、ファンクションバー情報を設定し再計算する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub dgdIkkatsuHyokaKinsenSaikenMeisai_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdIkkatsuHyokaKinsenSaikenMeisai.Leave
        ' The column is read before the Try block and is used for the recalculation check below.
        Dim col As Integer = Me.dgdIkkatsuHyokaKinsenSaikenMeisai.ActivePosition.Column
        Try
            If Me.dgdIkkatsuHyokaKinsenSaikenMeisai.ActivePosition.Column = 0 Then
                Me.DisabledFunctionGuide()
            End If
            Me.dgdIkkatsuHyokaKinsenSaikenMeisai.ActiveBorder = New GrapeCity.Win.ElTabelle.BorderLine(Color.Black, CType(1, GrapeCity.Win.ElTabelle.BorderLineStyle))
            ' Columns 2 to 7 and column 9 trigger recalculation. Columns 0, 1, 8 and 10 do not.
            If col = 2 OrElse col = 3 OrElse col = 4 OrElse col = 5 OrElse col = 6 OrElse col = 7 OrElse col = 9 Then
                ' Recalculation runs only if the grid was edited and Redraw is on. Clearing
                ' Modified afterwards keeps a later Leave or LeaveCell from recalculating the same
                ' edit twice.
                If Me.dgdIkkatsuHyokaKinsenSaikenMeisai.Redraw AndAlso Me.dgdIkkatsuHyokaKinsenSaikenMeisai.Modified Then
                    ' 別表の再計算
                    Me.CalcBeppyoHtsB11x01x02()
                    Me.dgdIkkatsuHyokaKinsenSaikenMeisai.Modified = False
                End If
            End If
        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 明細のセルに入った時に、科目案内を表示する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub dgdIkkatsuHyokaKinsenSaikenMeisai_EnteredCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdIkkatsuHyokaKinsenSaikenMeisai.EnteredCell
        Dim guideData As GuideResultData
        Try
            ' The steps match the Enter handler, with Redraw turned off around the guide setup.
            ' This handler does not change the active border.
            Me.dgdIkkatsuHyokaKinsenSaikenMeisai.Redraw = False
            If Me.dgdIkkatsuHyokaKinsenSaikenMeisai.ActivePosition.Column = 0 Then
                Me.EnabledFunctionGuide()
                Me.SetMeisaiScroll()
                guideData = New GuideResultData()
                guideData.GuideView = HtsGuideObserver.CreateKomokuGuideDataSet(ShinkokushoInputData.CmmKomokuGuideData, HtsGuideObserver.KomokuGuideShurui.KamokuB11x01x02)
                Me.guiKamoku.TargetMRowSheet = Me.dgdIkkatsuHyokaKinsenSaikenMeisai
                Me.guiKamoku.TargetMRowSheetPosition = Me.dgdIkkatsuHyokaKinsenSaikenMeisai.ActivePosition
                ' Refresh repaints the grid before the guide is shown, even though Redraw is still
                ' False at this point.
                Me.dgdIkkatsuHyokaKinsenSaikenMeisai.Refresh()
                guiKamokuObserver.ShowGuide(guideData)
            End If
            Me.SetMeisaiScroll()
            Me.dgdIkkatsuHyokaKinsenSaikenMeisai.Redraw = True
        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 明細のセルから離れる時に、科目案内へ通知し再計算する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub dgdIkkatsuHyokaKinsenSaikenMeisai_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MLeaveCellEventArgs) Handles dgdIkkatsuHyokaKinsenSaikenMeisai.LeaveCell
        Dim col As Integer
        Try
            With Me.dgdIkkatsuHyokaKinsenSaikenMeisai
                ' The column comes from ActivePosition, not from e. Column 0 disables the guide
                ' keys, and the other columns go on to the recalculation check.
                col = .ActivePosition.Column
                If col = 0 Then
                    Me.DisabledFunctionGuide()
                    ' MoveStatus 99, 2 and 3 map to the MoveStatusMouseClick, PrevCell and
                    ' NextCell notifications. Each is sent only while the grid has focus, and any
                    ' other status sends nothing.
                    If e.MoveStatus = CType(99, GrapeCity.Win.ElTabelle.MoveStatus) AndAlso .Focused Then
                        guiKamokuObserver.Notify(HtsGuideObserver.NotifyShurui.MoveStatusMouseClick)
                    ElseIf e.MoveStatus = CType(2, GrapeCity.Win.ElTabelle.MoveStatus) AndAlso .Focused Then
                        guiKamokuObserver.Notify(HtsGuideObserver.NotifyShurui.PrevCell)
                    ElseIf e.MoveStatus = CType(3, GrapeCity.Win.ElTabelle.MoveStatus) AndAlso .Focused Then
                        guiKamokuObserver.Notify(HtsGuideObserver.NotifyShurui.NextCell)
                    End If
                End If
                ' The column set and the Redraw/Modified conditions are the same as in the Leave
                ' handler, so an edit is recalculated by whichever of the two handlers runs first.
                If col = 2 OrElse col = 3 OrElse col = 4 OrElse col = 5 OrElse col = 6 OrElse col = 7 OrElse col = 9 Then
                    If .Redraw AndAlso .Modified Then
                        ' 別表の再計算
                        Me.CalcBeppyoHtsB11x01x02()
                        ' Modified is cleared through the With block on the same grid whose flag
                        ' was checked.
                        .Modified = False
                    End If
                End If
            End With
        Catch ex As Exception
            Dim msg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#End Region

End Class
