' Handles the events of a form page built around one detail sheet and a set of input boxes.
' Function keys page the guide or the sheet, toggle overwrite mode in the focused input box, and
' add, insert, delete, copy or sort sheet rows; row edits then renumber the rows through
' SetNumberMeisai, and delete and copy also recalculate. The flag isFunctionShoriKbn is held True
' for the length of each row operation and is reset in Finally. While a sort runs, IsSortMeisai is
' held True so that the sheet's Click, Leave and EnteredCell handlers skip their guide display and
' data collection. The fields MeisaiTop, MeisaiEnd and MeisaiTopRow track the visible row window
' as the sheet scrolls or loses rows.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library

''' <summary>
''' 法人税等の金額の計算に関する明細書(様式２_明細：利益積立金額に係る計算明細の付表)
''' </summary>
Partial Public Class frmHtsB05x01
    Inherits frmHtsTreePageBase

#Region "Eventhandling(Form)"

    ''' <summary>
    ''' ロード時
    ''' </summary>
    Private Sub frmHtsB05x01_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The grid and its sheet must both be tab stops so that keyboard navigation reaches
            ' the sheet from the surrounding input boxes.
            dgdRiekiTsumitateKeisanMeisaisho.TabStop = True

            With shtRiekiTsumitateKeisanMeisaisho
                ' A thin border marks the active cell while the sheet is unfocused; the Enter and
                ' Leave handlers switch it between thick and thin.
                .ActiveBorder = New GrapeCity.Win.ElTabelle.BorderLine(Color.Black, GrapeCity.Win.ElTabelle.BorderLineStyle.Thin)
                .EditType = GrapeCity.Win.ElTabelle.EditType.LinesCells
                .TabStop = True
                With .Controller
                    ' Enter stays inside the sheet instead of moving focus out, while Tab moves
                    ' between cells; the sheet's KeyDown handler decides when either key leaves
                    ' the sheet.
                    .IsFocusMoveOnEnter = False
                    .IsCellMoveOnTab = True
                    .IsMoveOnTab = False
                    .InitCell()
                End With
            End With

            ' The guide title must be set before the observer is built, because the observer is
            ' created around the already configured guide control.
            guiKubun.GuideTitle = HtsGuideObserver.GetKomokuGuideTitle(UserContext, ShinkokushoInputData.CmmKomokuGuideData, HtsGuideObserver.KomokuGuideShurui.KbnB05x01)
            guiKubunObserver = New HtsGuideObserver(Me, guiKubun)

            '未納法人税の処理
            If Not ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0).RiekiTsumitateMinouZeiKbn Then
                txtMinoHojinzei1.ReadOnly = False
                txtMinoHojinzei1.TabStop = True
                ' Display and edit formats get the same grouping pattern, so a value reads the
                ' same while being typed and after focus leaves.
                txtMinoHojinzei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
                txtMinoHojinzei1.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
                txtMinoHojinzei1.BackColor = SystemColors.Window

                txtMinoTodofuken1.ReadOnly = False
                txtMinoTodofuken1.TabStop = True
                txtMinoTodofuken1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
                txtMinoTodofuken1.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
                txtMinoTodofuken1.BackColor = SystemColors.Window

                txtMinoShityoson1.ReadOnly = False
                txtMinoShityoson1.TabStop = True
                txtMinoShityoson1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
                txtMinoShityoson1.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
                txtMinoShityoson1.BackColor = SystemColors.Window
            End If

        Catch ex As Exception
            ' Any failure during load is reported in a message box rather than thrown, so the form
            ' still opens with whatever setup ran before the error.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF2キーイベント
    ''' </summary>
    Private Sub frmHtsB05x01_SF2KeyDown() Handles Me.SF2KeyDown
        Try
            ' The key is ignored unless the function controller currently enables it; paging
            ' passes True here and False for SF3.
            If Not FunctionControler.SF2Enabled Then Return
            guiKubun.PageScroll(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF3キーイベント
    ''' </summary>
    Private Sub frmHtsB05x01_SF3KeyDown() Handles Me.SF3KeyDown
        Try
            If Not FunctionControler.SF3Enabled Then Return
            guiKubun.PageScroll(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F5キーイベント(上書き／挿入)
    ''' </summary>
    Private Sub frmHtsB05x01_F5KeyDown() Handles Me.F5KeyDown
        Try
            ' Only the box that has focus is affected; if focus is elsewhere, every check below
            ' fails and the key does nothing.
            If Not UclBaseFunction.F5Enabled Then
                Return
            End If

            With txtMinoHojinzei2
                If .Focused = True Then
                    ' Each press flips the box between overwrite and insert, so two presses return
                    ' it to its first mode.
                    .IsOverWrite = Not .IsOverWrite
                End If
            End With

            With txtMinoHojinChukan
                If .Focused = True Then
                    .IsOverWrite = Not .IsOverWrite
                End If
            End With

            With txtMinoHojinKakutei
                If .Focused = True Then
                    .IsOverWrite = Not .IsOverWrite
                End If
            End With

            With txtMinoTodofuken2
                If .Focused = True Then
                    .IsOverWrite = Not .IsOverWrite
                End If
            End With

            With txtMinoTodofukenChukan
                If .Focused = True Then
                    .IsOverWrite = Not .IsOverWrite
                End If
            End With

            With txtMinoTodofukenKakutei
                If .Focused = True Then
                    .IsOverWrite = Not .IsOverWrite
                End If
            End With

            With txtMinoShityoson2
                If .Focused = True Then
                    .IsOverWrite = Not .IsOverWrite
                End If
            End With

            With txtMinoShityosonChukan
                If .Focused = True Then
                    .IsOverWrite = Not .IsOverWrite
                End If
            End With

            With txtMinoShityosonKakutei
                If .Focused = True Then
                    .IsOverWrite = Not .IsOverWrite
                End If
            End With

            With txtShihonShusshikin4
                If .Focused = True Then
                    .IsOverWrite = Not .IsOverWrite
                End If
            End With

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F6キーイベント(行追加)
    ''' </summary>
    Private Sub frmHtsB05x01_F6KeyDown() Handles Me.F6KeyDown
        Try
            If Not UclBaseFunction.F6Enabled Then
                Return
            End If
            ' The flag is raised before the row helper runs and cleared in Finally, so it is False
            ' again even when the helper throws.
            isFunctionShoriKbn = True

            With shtRiekiTsumitateKeisanMeisaisho
                Dim addRowCount As Integer = HtsCommon.AddFlexibleRow(Me, shtRiekiTsumitateKeisanMeisaisho, 1)
                ' The returned value is used as the row index, and the cursor lands on column 0 of
                ' it; unlike delete and copy, no recalculation follows an added row.
                shtRiekiTsumitateKeisanMeisaisho.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, addRowCount)

                ' Rows are renumbered after every structural change so their displayed numbers
                ' stay sequential.
                SetNumberMeisai()
            End With

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            isFunctionShoriKbn = False
        End Try
    End Sub

    ''' <summary>
    ''' F7キーイベント(行挿入)
    ''' </summary>
    Private Sub frmHtsB05x01_F7KeyDown() Handles Me.F7KeyDown
        Try
            If Not UclBaseFunction.F7Enabled Then
                Return
            End If
            isFunctionShoriKbn = True

            With shtRiekiTsumitateKeisanMeisaisho
                ' The insert uses the same positioning as the add key: column 0 of the row index
                ' the helper returns.
                Dim addRowCount As Integer = HtsCommon.InsertFlexibleRow(Me, shtRiekiTsumitateKeisanMeisaisho, 1)
                shtRiekiTsumitateKeisanMeisaisho.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, addRowCount)

                SetNumberMeisai()
            End With

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            isFunctionShoriKbn = False
        End Try
    End Sub

    ''' <summary>
    ''' F8キーイベント(行削除)
    ''' </summary>
    Private Sub frmHtsB05x01_F8KeyDown() Handles Me.F8KeyDown
        Try
            If Not UclBaseFunction.F8Enabled Then
                Return
            End If
            isFunctionShoriKbn = True

            ' The helper receives MeisaiMaxNumber along with the sheet, and its return value
            ' serves both as a row index and as a test against that maximum.
            Dim deleteRowCount As Integer = HtsCommon.DeleteFlexibleRow(Me, shtRiekiTsumitateKeisanMeisaisho, 1, MeisaiMaxNumber)
            ' A return above MeisaiMaxNumber shifts the tracked visible window back by one row;
            ' for example MeisaiTop 5 and MeisaiEnd 14 become 4 and 13.
            If (deleteRowCount > MeisaiMaxNumber) Then
                MeisaiTop = MeisaiTop - 1
                MeisaiEnd = MeisaiEnd - 1
            End If

            With shtRiekiTsumitateKeisanMeisaisho
                ' A negative return leaves the active cell where it is, so no position is built
                ' from an invalid row index.
                If deleteRowCount >= 0 Then
                    .ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, deleteRowCount)
                End If

                SetNumberMeisai()
            End With

            ' Deleting a row can remove amounts, so totals are recalculated after renumbering.
            CalcBeppyoHtsB05x01()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            isFunctionShoriKbn = False
        End Try
    End Sub
#End Region

#Region "Eventhandling(Sheet)"

    ''' <summary>
    ''' 前頁スクロール処理
    ''' </summary>
    Private Sub frmHtsB05x01_SF6KeyDown() Handles Me.SF6KeyDown
        Try
            If Not UclBaseFunction.SF6Enabled Then
                Return
            End If
            ' True pages back and False pages forward, matching the region summaries for SF6 and
            ' SF7.
            shtRiekiTsumitateKeisanMeisaisho.Controller.PageScroll(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 次頁スクロール処理
    ''' </summary>
    Private Sub frmHtsB05x01_SF7KeyDown() Handles Me.SF7KeyDown
        Try
            If Not UclBaseFunction.SF7Enabled Then
                Return
            End If
            shtRiekiTsumitateKeisanMeisaisho.Controller.PageScroll(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' コピーキーイベント
    ''' </summary>
    Private Sub frmHtsB05x01_SF8KeyDown() Handles Me.SF8KeyDown
        Try
            If Not UclBaseFunction.SF8Enabled Then
                Return
            End If
            isFunctionShoriKbn = True

            Dim rowIndex As Integer = HtsCommon.CopyFlexibleRow(Me, shtRiekiTsumitateKeisanMeisaisho, 1)
            ' A negative return from the copy helper is clamped to row 0 so the active position is
            ' always a valid row.
            If rowIndex < 0 Then
                rowIndex = 0
            End If
            shtRiekiTsumitateKeisanMeisaisho.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, rowIndex)

            SetNumberMeisai()

            ' A copied row adds amounts to the sheet, so totals are recalculated as they are after
            ' a delete.
            CalcBeppyoHtsB05x01()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            isFunctionShoriKbn = False
        End Try
    End Sub

    ''' <summary>
    ''' 並替キーイベント
    ''' </summary>
    Private Sub frmHtsB05x01_SF9KeyDown() Handles Me.SF9KeyDown
        Try
            If Not UclBaseFunction.SF9Enabled Then
                Return
            End If
            isFunctionShoriKbn = True

            ' VB array bounds are inclusive, so this holds two sort keys: Sort2Gyoume ascending
            ' first, then SortKingaku descending to break ties.
            Dim sortItems(1) As GrapeCity.Win.ElTabelle.SortItem
            sortItems(0) = New GrapeCity.Win.ElTabelle.SortItem(Sort2Gyoume, True, GrapeCity.Win.ElTabelle.SortOrder.Ascending)
            sortItems(1) = New GrapeCity.Win.ElTabelle.SortItem(SortKingaku, True, GrapeCity.Win.ElTabelle.SortOrder.Descending)

            With shtRiekiTsumitateKeisanMeisaisho
                ' IsSortMeisai is raised before focus moves to btnAffirmation, so the Leave event
                ' this triggers skips GetDataB05x01Meisai and the function-key disabling.
                IsSortMeisai = True
                SuspendLayout()
                ' Redraw and layout are suspended during the sort so the rows are not repainted as
                ' they move.
                .Redraw = False
                btnAffirmation.Focus()
                .Sort(sortItems)
                .Focus()
                .Redraw = True
                ResumeLayout()
                IsSortMeisai = False

                SetNumberMeisai()

                ' After sorting, the cursor goes to column 1 of row 0 instead of column 0, so the
                ' guide is not reopened by this move.
                .ActivePosition = New GrapeCity.Win.ElTabelle.Position(1, 0)
            End With
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            isFunctionShoriKbn = False
        End Try
    End Sub

    ''' <summary>
    ''' クリック
    ''' </summary>
    Private Sub shtRiekiTsumitateKeisanMeisaisho_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtRiekiTsumitateKeisanMeisaisho.Click
        Try
            ' Column 0 is the only column that opens the guide; clicks raised during a sort are
            ' ignored.
            If Not IsSortMeisai AndAlso shtRiekiTsumitateKeisanMeisaisho.ActivePosition.Column = 0 Then
                ShowGuidKubun()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' キー押下
    ''' </summary>
    Private Sub shtRiekiTsumitateKeisanMeisaisho_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtRiekiTsumitateKeisanMeisaisho.KeyDown
        Try
            With shtRiekiTsumitateKeisanMeisaisho
                If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
                    ' Ctrl+Enter and Ctrl+Tab are left to default handling.
                    If e.Control Then
                        Return
                    End If

                    ' Forward movement from the last row at column MaxColumns - 3 leaves the sheet
                    ' for txtKurikoshiSoneki1; with MaxColumns of 7, that exit column is 4.
                    If .ActivePosition.Row = .MaxRows - 1 AndAlso
                        .ActivePosition.Column = .MaxColumns - 3 AndAlso
                        Not e.Shift Then

                        Me.SelectNextControl(shtRiekiTsumitateKeisanMeisaisho, True, True, True, True)
                        txtKurikoshiSoneki1.Focus()
                        e.Handled = True
                        Return
                    End If

                    ' Backward movement from the first cell leaves the sheet for
                    ' txtRiekiJyunbikin3, mirroring the forward exit above.
                    If .ActivePosition.Row = 0 AndAlso
                        .ActivePosition.Column = 0 AndAlso
                        e.Shift Then

                        Me.SelectNextControl(shtRiekiTsumitateKeisanMeisaisho, False, True, True, True)
                        txtRiekiJyunbikin3.Focus()
                        e.Handled = True
                        Return
                    End If

                    If .ActivePosition.Column = 0 AndAlso
                       .ActivePosition.Row = 0 AndAlso
                       e.Shift Then
                        If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
                            guiKubunObserver.Notify(HtsGuideObserver.NotifyShurui.ShiftEnterOrTabKeyDown)
                            e.Handled = True
                            Return
                        End If
                    End If

                    ' In column 0 the key is not marked handled, so the sheet and guide process it
                    ' themselves.
                    If .ActivePosition.Column = 0 Then
                        Return
                    End If

                    ' In every other column Enter behaves like Tab: Shift moves to the previous
                    ' cell and no Shift moves to the next, and the key is consumed.
                    If e.Shift Then
                        .KeyAction(GrapeCity.Win.ElTabelle.KeyAction.PrevCell)
                    Else
                        .KeyAction(GrapeCity.Win.ElTabelle.KeyAction.NextCell)
                    End If

                    e.Handled = True
                End If
            End With
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' フォーカス遷移前処理
    ''' </summary>
    Private Sub shtRiekiTsumitateKeisanMeisaisho_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtRiekiTsumitateKeisanMeisaisho.Enter
        Try
            ' Entering the sheet at column 0 shows the guide immediately, as clicking that column
            ' does.
            If shtRiekiTsumitateKeisanMeisaisho.ActivePosition.Column = 0 Then
                ShowGuidKubun()
            End If
            ' Detail-row function keys are enabled only while the sheet has focus; Leave disables
            ' them again.
            EnabledFunctionMeisai()

            shtRiekiTsumitateKeisanMeisaisho.ActiveBorder = New GrapeCity.Win.ElTabelle.BorderLine(Color.Black, GrapeCity.Win.ElTabelle.BorderLineStyle.Thick)

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' フォーカス遷移時
    ''' </summary>
    Private Sub shtRiekiTsumitateKeisanMeisaisho_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtRiekiTsumitateKeisanMeisaisho.Leave
        Try
            With shtRiekiTsumitateKeisanMeisaisho
                .ActiveBorder = New GrapeCity.Win.ElTabelle.BorderLine(Color.Black, GrapeCity.Win.ElTabelle.BorderLineStyle.Thin)

                If Not IsSortMeisai Then
                    ' When focus leaves, sheet values are collected through GetDataB05x01Meisai;
                    ' this is skipped during a sort because the sort moves focus away only for a
                    ' moment.
                    GetDataB05x01Meisai(True)
                    DisabledFunctionMeisai()
                    If .ActivePosition.Column = 0 Then
                        ' Guide keys are disabled only when the sheet is left from column 0, the
                        ' one column where they were enabled.
                        DisabledFunctionGuide()
                    End If
                End If
            End With
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' セル移動時
    ''' </summary>
    Private Sub shtRiekiTsumitateKeisanMeisaisho_EnteredCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtRiekiTsumitateKeisanMeisaisho.EnteredCell
        Try
            ' The guide and function keys are refreshed on each cell move, except during a sort.
            If Not IsSortMeisai Then
                If shtRiekiTsumitateKeisanMeisaisho.ActivePosition.Column = 0 Then
                    ShowGuidKubun()
                End If
                EnabledFunctionMeisai()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' セルの移動を許可する直前
    ''' </summary>
    Private Sub shtRiekiTsumitateKeisanMeisaisho_LeaveCell(sender As Object, e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtRiekiTsumitateKeisanMeisaisho.LeaveCell
        Try
            Dim pos As GrapeCity.Win.ElTabelle.Position
            With shtRiekiTsumitateKeisanMeisaisho
                pos = .ActivePosition
                ' Each MoveStatus value checked here is forwarded to the guide observer as the
                ' notification kind paired with it, and only while the sheet holds focus.
                If pos.Column = 0 AndAlso e.MoveStatus = 99 AndAlso shtRiekiTsumitateKeisanMeisaisho.Focused Then
                    guiKubunObserver.Notify(HtsGuideObserver.NotifyShurui.MoveStatusMouseClick)
                ElseIf pos.Column = 0 AndAlso e.MoveStatus = 2 AndAlso shtRiekiTsumitateKeisanMeisaisho.Focused Then
                    guiKubunObserver.Notify(HtsGuideObserver.NotifyShurui.PrevCell)
                ElseIf pos.Column = 0 AndAlso e.MoveStatus = 3 AndAlso shtRiekiTsumitateKeisanMeisaisho.Focused Then
                    guiKubunObserver.Notify(HtsGuideObserver.NotifyShurui.NextCell)
                End If

                If pos.Column = 0 Then
                    DisabledFunctionGuide()
                    ' Changes made in column 0 have their modified flag cleared, so they never
                    ' trigger the recalculation below.
                    .Modified = False
                End If

                ' The position is read again because the notifications and DisabledFunctionGuide
                ' above run before this point.
                pos = .ActivePosition
                ' Totals are recalculated only when the cell left is in an amount column and was
                ' edited; the flag is then cleared so the same edit does not recalculate twice.
                If IsCalcCallNeed(pos.Column, pos.Row) AndAlso .Modified Then
                    CalcBeppyoHtsB05x01()
                    .Modified = False
                End If
            End With
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' スクロール時
    ''' </summary>
    Private Sub shtRiekiTsumitateKeisanMeisaisho_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtRiekiTsumitateKeisanMeisaisho.Scroll
        With shtRiekiTsumitateKeisanMeisaisho
            ' Both window bounds move by how far the top visible row moved; for example,
            ' MeisaiTopRow 0 and a new top row of 3 take MeisaiTop from 1 to 4 and MeisaiEnd from
            ' 10 to 13.
            MeisaiTop = MeisaiTop + (.TopLeft.Row - MeisaiTopRow)
            MeisaiEnd = MeisaiEnd + (.TopLeft.Row - MeisaiTopRow)
            ' The new top row is stored so the next scroll measures its shift from here; scrolling
            ' back yields a negative shift.
            MeisaiTopRow = .TopLeft.Row
        End With
    End Sub

    ''' <summary>
    ''' 再集計が必要な項目か判定します。
    ''' </summary>
    ''' <param name="col">列Index</param>
    ''' <param name="row">行Index</param>
    Private Function IsCalcCallNeed(ByVal col As Integer, ByVal row As Integer) As Boolean
        ' Only columns 3, 4 and 5 trigger recalculation; the row argument is accepted but not
        ' used.
        If col = 3 OrElse col = 4 OrElse col = 5 Then
            Return True
        Else
            Return False
        End If
    End Function

#End Region

    ''' <summary>
    ''' Tab or a typed character in txtRiekiJyunbikin3 moves into the first sheet cell, refreshes
    ''' the sheet, shows the guide for column 0, and scrolls the panel back to its top-left corner.
    ''' </summary>
    Private Sub txtRiekiJyunbikin3_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtRiekiJyunbikin3.KeyExit
        Try
            With shtRiekiTsumitateKeisanMeisaisho
                If e.Key = GrapeCity.Win.Input.ExitKeys.Tab Or e.Key = GrapeCity.Win.Input.ExitKeys.CharInput Then
                    .ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
                    .Refresh()
                    ShowGuidKubun()
                    pnlHtsHojinTsumitate1.AutoScrollPosition = New Point(0, 0)
                End If
            End With
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
End Class
