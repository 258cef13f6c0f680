' This partial form drives one detail-entry page: a code/name/amount sheet plus a set of numeric
' summary fields. When the page is selected, all data is recalculated and copied into the controls
' while IsSettingData is True, so change handlers stay quiet. Edits to the sheet's amount columns
' (2, 3, 5), three numeric editors, the fixed-amount editor and the option buttons call
' CalcBeppyoHtsB15 only when something changed, and each handler then clears the Modified flag.
' Column 0 of the sheet opens a code guide through guiKamokuObserver, and closing the guide writes
' a name into column 1. Keyboard navigation treats column 3 or column 5 as the last editable
' column, depending on whether FromJigyoNendo falls on or before 2014/03/31.
Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports Jalnorex.Pap05.Framework.Library
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors
Imports GrapeCity.Win.Input
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsB15
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Casts the base form's HtsData to the concrete input type. DirectCast throws if HtsData holds
    ''' some other type and returns Nothing when HtsData is Nothing. Most members here use the
    ''' result without a Nothing check, so the exception handlers catch the failure.
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            Return DirectCast(Me.HtsData, HtsShinkokushoInputData)
        End Get
    End Property


    ''' <summary>
    ''' これから表示されようとしているページの入力チェック
    ''' </summary>
    ''' <returns>True:不正な値あり　False:不正な値なし</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean

        ' Returns True to keep the page when the base check finds invalid input. Otherwise the
        ' page is saved and F9 is disabled, and the function falls through to the default False.
        ' An exception is shown as a message and also yields False.
        Try

            ' The check runs before PageSave, so invalid values are never written back into the
            ' data.
            If MyBase.PageCheck = True Then
                Return True
            End If

            ' The return value is ignored here; PageSave has no Return statement and always yields
            ' False.
            PageSave()

            ' F9 stays disabled while another page is active; PageAfterSelect turns it back on at
            ' its end.
            SetF9KeyDisable()

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try


    End Function

    ''' <summary>
    ''' ページが選択された場合、入力データを初期表示します。
    ''' </summary>
    ''' <remarks>ページ遷移後にコールされます。</remarks>
    Protected Overrides Sub PageAfterSelect()

        Try

            ' Function keys and the guide keys start disabled; sheet Enter and EnteredCell switch
            ' on the set that matches the current column.
            DisabledFunction()
            DisabledFunctionGuide()

            ' Position takes (column, row), so this selects the first row's column 2 and scrolls
            ' the sheet back to its top-left corner.
            Me.shtKosaihiMeisai.ActivePosition = New Position(2, 0)
            Me.shtKosaihiMeisai.TopLeft = New Position(0, 0)

            'Ｂ　申請書データ
            If ShinkokushoInputData Is Nothing = False Then

                'データ再計算
                HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)
                'コントロール設定
                SetData(True)
            End If

            '事業所台帳（基本）がある場合のみ
            If (ShinkokushoInputData Is Nothing = False) AndAlso (0 < ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo.Count) Then
                ' Control enabling depends on the first basic-info row, so it is skipped when that
                ' table is empty.
                Call SetEnableB15()
            End If

            ' F9 is re-enabled only when nothing above threw, because an exception jumps straight
            ' to the handler.
            SetF9KeyEnable()

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    ''' <summary>
    ''' ページの内容を保存します。
    ''' </summary>
    ''' <returns>True:終了する　False:終了しない</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean

        ' Copies control values back into the data and then recalculates. Both PageBeforeSelect
        ' and other callers rely on this order, so the calculation sees the values just entered.
        GetData(True)

        CalcControlHtsB15()

    End Function

    Private Sub frmHtsB15_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' For fiscal years starting on or before 2014/03/31, column 5 is disabled in every
            ' row. The same date test elsewhere makes column 3 the last editable column.
            If UserContext.Komonsaki.FromJigyoNendo <= DateValue("2014/03/31") Then
                For Rec As Integer = 0 To Me.shtKosaihiMeisai.Rows.Count - 1
                    HtsCommon.SetEnable(Me.shtKosaihiMeisai, New Position(5, Rec), False)
                Next
            End If

            ' Enter does not move focus out of the sheet, and Tab moves from cell to cell.
            ' shtKosaihiMeisai_KeyDown handles leaving the sheet at its first and last cells.
            shtKosaihiMeisai.Controller.IsFocusMoveOnEnter = False
            shtKosaihiMeisai.Controller.IsCellMoveOnTab = True
            shtKosaihiMeisai.Controller.IsMoveOnTab = False

            shtKosaihiMeisai.Controller.InitCell()

            ' Reads ShinkokushoInputData without a Nothing check, so a missing data object
            ' surfaces as a caught exception during load.
            Me.guiKamoku.GuideTitle = HtsGuideObserver.GetKomokuGuideTitle(UserContext, ShinkokushoInputData.CmmKomokuGuideData, HtsGuideObserver.KomokuGuideShurui.KamokuB15)

            ' The observer is created only here. The guide, Enter, EnteredCell and LeaveCell
            ' handlers all use guiKamokuObserver and assume Load has already run.
            Me.guiKamokuObserver = New HtsGuideObserver(Me, guiKamoku)

            Me.btnAffirmation.MoveShiftEnter = False

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try


    End Sub

    Private Sub optTeigakuKojoLimitFixGaku_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTeigakuKojoLimitFixGaku1.CheckedChanged, optTeigakuKojoLimitFixGaku2.CheckedChanged
        ' SetData raises IsSettingData while it sets the option buttons, so that loading data does
        ' not trigger a recalculation.
        If Me.IsSettingData = True Then
            Return
        End If

        ' Switching the selection fires CheckedChanged on both buttons, one turning off and one
        ' turning on. Only the button that became checked recalculates, so each switch runs the
        ' calculation once.
        If DirectCast(sender, System.Windows.Forms.RadioButton).Checked = True Then
            CalcBeppyoHtsB15()
        End If
    End Sub

    ''' <summary>
    ''' 定額控除限度額（定額）（２）のValidatedイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTeigakuKojoLimitFixGaku2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTeigakuKojoLimitFixGaku2.Validated
        Try
            If Me.IsSettingData = True Then
                Exit Sub
            End If

            ' Tabbing through the editor without typing does not recalculate. Clearing Modified
            ' stops a second recalculation on the next validation.
            If txtTeigakuKojoLimitFixGaku2.Modified = True Then
                CalcBeppyoHtsB15()
                txtTeigakuKojoLimitFixGaku2.Modified = False
            End If

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub
    ''' <summary>
    ''' One handler serves three editors; the sender is cast back to the editor so its own Modified
    ''' flag is tested and cleared.
    ''' </summary>
    Private Sub NumericEditor_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKojoTaishoGaiShishutsuGaku.Validated, txtKojoTaishoGaiKojoGaku.Validated, txtKojoTaishoGaiSettaiInshokuGaku.Validated
        Try
            Dim txt As JalnorexNumericEditor = DirectCast(sender, JalnorexNumericEditor)
            If txt.Modified = True Then
                CalcBeppyoHtsB15()
                txt.Modified = False
            End If
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub guiKamoku_GuideClose(ByVal SelectData As JalnorexGuide.GuideRowData, ByVal IsOKClose As Boolean) Handles guiKamoku.GuideClose
        Try
            ' Ends any in-progress cell edit before the active position is read and the name cell
            ' is written.
            Me.shtKosaihiMeisai.KeyAction(KeyAction.StopEdit)

            Dim ActivePos As Position = Me.shtKosaihiMeisai.ActivePosition

            ' The observer decides from the selected row and the way the guide closed whether a
            ' name was chosen and where focus goes next. Whatever it decides, the code in column 0
            ' of the row is cleared afterwards.
            Dim ResultData As HtsGuideObserver.GuideResult = guiKamokuObserver.GetGuideCloseInfo(SelectData, IsOKClose)
            If ResultData.NameSelected Then
                Me.shtKosaihiMeisai(1, ActivePos.Row).Text = SelectData.Name
            End If

            Select Case ResultData.FocusInfo
                Case HtsGuideObserver.FocusMethod.PrevControl
                    '前の行の最終項目にフォーカスをセット
                    If UserContext.Komonsaki.FromJigyoNendo <= DateValue("2014/03/31") Then
                        ' Goes to the last editable cell of the previous row: column 3 for the
                        ' early fiscal years and column 5 otherwise, matching the column disabled
                        ' at load.
                        Me.shtKosaihiMeisai.ActivePosition = New Position(3, ActivePos.Row - 1)
                    Else
                        Me.shtKosaihiMeisai.ActivePosition = New Position(5, ActivePos.Row - 1)
                    End If

                Case HtsGuideObserver.FocusMethod.NameControl
                    'コードの場合は名称にフォーカスセット
                    Me.shtKosaihiMeisai.ActivePosition = New Position(1, ActivePos.Row)

                Case HtsGuideObserver.FocusMethod.NextControl
                    ' When the guide supplied a name, focus skips ahead to the amount in column 2.
                    ' With an empty name it stays on column 1 so the name can be typed.
                    If SelectData.Name <> "" Then
                        Me.shtKosaihiMeisai.ActivePosition = New Position(2, ActivePos.Row)
                    ElseIf SelectData.Name = "" Then
                        Me.shtKosaihiMeisai.ActivePosition = New Position(1, ActivePos.Row)
                    End If
                ' A mouse click has already placed the cursor, so the focus is left where it is.
                Case HtsGuideObserver.FocusMethod.MouseClick
                    'マウス処理の場合はフォーカスセット不要
            End Select

            'コード列をクリアする
            Me.shtKosaihiMeisai(0, ActivePos.Row).Value = Nothing

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' 支出額でShift+Tab・Shift+Enterが押された場合、明細の最終行に移動します
    ''' </summary>
    ''' <param name="keyData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Compares by control name. For example, Shift+Tab in txtKojoTaishoGaiShishutsuGaku jumps
        ' to the sheet's last row at column 5, or at column 3 for fiscal years starting on or
        ' before 2014/03/31. Returning True consumes the key so the base class does not move focus
        ' again.
        If Me.ActiveControl.Name = Me.txtKojoTaishoGaiShishutsuGaku.Name Then
            If keyData = (Keys.Shift Or Keys.Tab) OrElse keyData = (Keys.Shift Or Keys.Enter) Then
                Dim newPos As Position
                If UserContext.Komonsaki.FromJigyoNendo <= DateValue("2014/03/31") Then
                    newPos = New Position(3, Me.shtKosaihiMeisai.MaxRows - 1)
                Else
                    newPos = New Position(5, Me.shtKosaihiMeisai.MaxRows - 1)
                End If
                Me.shtKosaihiMeisai.ActivePosition = newPos
                Me.shtKosaihiMeisai.Focus()
                Return True
            End If
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    Private Sub txtTeigakuKojoLimitFixGaku2_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtTeigakuKojoLimitFixGaku2.KeyExit
        Try
            ' Tab or Enter leaving this editor puts the sheet's active cell on the first row's
            ' column 2, the first amount cell.
            If e.Key = ExitKeys.Tab OrElse e.Key = ExitKeys.Enter Then
                Me.shtKosaihiMeisai.ActivePosition = New Position(2, 0)
            End If
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub
    Private Sub txtKojoTaishoGaiShishutsuGaku_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtKojoTaishoGaiShishutsuGaku.KeyExit
        Try
            ' Shift+Tab or Shift+Enter sets the active cell to column 5 of the last row, with no
            ' fiscal-year test here.
            If e.Key = ExitKeys.ShiftTab OrElse e.Key = ExitKeys.ShiftEnter Then
                Me.shtKosaihiMeisai.ActivePosition = New Position(5, Me.shtKosaihiMeisai.MaxRows - 1)
            End If
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub
    Private Sub shtKosaihiMeisai_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtKosaihiMeisai.Enter
        Try
            ' Entering the sheet on the code column shows the guide with guide-key functions
            ' enabled; any other column enables the ordinary function keys instead.
            If Me.shtKosaihiMeisai.ActivePosition.Column = 0 Then

                EnabledFunctionGuide()

                ' The guide's row set is rebuilt from CmmKomokuGuideData each time the code column
                ' is entered.
                Dim ResultData As New Jalnorex.Pap05.Framework.Data.GuideResultData
                ResultData.GuideView = HtsGuideObserver.CreateKomokuGuideDataSet(ShinkokushoInputData.CmmKomokuGuideData, HtsGuideObserver.KomokuGuideShurui.KamokuB15)
                ' The guide is bound to this sheet and the current cell so that the observer can
                ' act on that cell when the guide closes.
                Me.guiKamoku.TargetWorkSheet = Me.shtKosaihiMeisai
                Me.guiKamoku.TargetWorkSheetPosition = Me.shtKosaihiMeisai.ActivePosition
                Me.guiKamokuObserver.ShowGuide(ResultData)
            Else

                EnabledFunction()
            End If
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub shtKosaihiMeisai_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtKosaihiMeisai.Leave
        Try

            ' The position is captured before the function keys are switched off.
            Dim ActivePos As Position = Me.shtKosaihiMeisai.ActivePosition

            DisabledFunction()

            If Me.shtKosaihiMeisai.ActivePosition.Column = 0 Then
                DisabledFunctionGuide()
            End If

            ' Recalculates when focus leaves the sheet from an amount column with unsaved changes.
            ' LeaveCell applies the same rule for moves between cells inside the sheet.
            If ActivePos.Column = 2 OrElse ActivePos.Column = 3 OrElse ActivePos.Column = 5 Then
                If Me.shtKosaihiMeisai.Modified = True Then
                    CalcBeppyoHtsB15()
                    Me.shtKosaihiMeisai.Modified = False
                End If
            End If

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub shtKosaihiMeisai_EnteredCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtKosaihiMeisai.EnteredCell
        Try
            ' Same logic as shtKosaihiMeisai_Enter, applied to cell moves inside the sheet rather
            ' than focus arriving from another control.
            If Me.shtKosaihiMeisai.ActivePosition.Column = 0 Then

                EnabledFunctionGuide()

                Dim ResultData As New Jalnorex.Pap05.Framework.Data.GuideResultData
                ResultData.GuideView = HtsGuideObserver.CreateKomokuGuideDataSet(ShinkokushoInputData.CmmKomokuGuideData, HtsGuideObserver.KomokuGuideShurui.KamokuB15)
                Me.guiKamoku.TargetWorkSheet = Me.shtKosaihiMeisai
                Me.guiKamoku.TargetWorkSheetPosition = Me.shtKosaihiMeisai.ActivePosition
                Me.guiKamokuObserver.ShowGuide(ResultData)
            Else
                EnabledFunction()
            End If

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub


    ''' <summary>
    ''' 明細のセルから移動するとき
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <remarks></remarks>
    Private Sub shtKosaihiMeisai_LeaveCell(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtKosaihiMeisai.LeaveCell
        Try
            ' ActivePos is treated as the cell being left; the column decides between guide
            ' handling and recalculation.
            Dim ActivePos As Position = Me.shtKosaihiMeisai.ActivePosition


            DisabledFunction()

            If ActivePos.Column = 0 Then

                DisabledFunctionGuide()

                ' The observer learns how the code cell was left: mouse, previous cell or next
                ' cell. This is reported only while the sheet itself has focus.
                If e.MoveStatus = MoveStatus.ClickMove AndAlso Me.shtKosaihiMeisai.Focused = True Then
                    'マウスでの移動
                    guiKamokuObserver.Notify(HtsGuideObserver.NotifyShurui.MoveStatusMouseClick)
                ElseIf e.MoveStatus = MoveStatus.PreviousMove AndAlso Me.shtKosaihiMeisai.Focused = True Then
                    '前セルへ移動
                    guiKamokuObserver.Notify(HtsGuideObserver.NotifyShurui.PrevCell)
                ElseIf e.MoveStatus = MoveStatus.NextMove AndAlso Me.shtKosaihiMeisai.Focused = True Then
                    '後セルへ移動
                    guiKamokuObserver.Notify(HtsGuideObserver.NotifyShurui.NextCell)
                End If

            ElseIf ActivePos.Column = 2 OrElse ActivePos.Column = 3 OrElse ActivePos.Column = 5 Then
                ' Modified covers the whole sheet, so any edited amount column triggers one
                ' recalculation and then resets the flag.
                If Me.shtKosaihiMeisai.Modified = True Then
                    CalcBeppyoHtsB15()
                    Me.shtKosaihiMeisai.Modified = False
                End If
            End If

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub shtKosaihiMeisai_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtKosaihiMeisai.KeyDown
        Try
            Dim sht As JalnorexSheetEx = Me.shtKosaihiMeisai
            ' The parent form is needed to move focus to the neighboring control outside the
            ' sheet.
            Dim frm As frmHtsTreeInputBase = DirectCast(Me.ParentForm, frmHtsTreeInputBase)
            'Enter入力時の項目の移動先を切り替える
            If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
                ' Ctrl+Enter and Ctrl+Tab are left to default handling.
                If e.Control = True Then
                    Return
                End If
                ' With a fiscal year starting on or before 2014/03/31, column 5 is disabled, so
                ' column 3 is the last cell to tab out from.
                Dim 最終項目列 As Integer = 0
                If UserContext.Komonsaki.FromJigyoNendo <= DateValue("2014/03/31") Then
                    最終項目列 = 3
                Else
                    最終項目列 = 5
                End If
                '最終行の最終項目では次のコントロールへ移動
                If sht.ActivePosition.Row = sht.MaxRows - 1 AndAlso
                   sht.ActivePosition.Column = 最終項目列 AndAlso e.Shift = False Then

                    ' Example: early fiscal year, active cell (3, MaxRows-1), plain Enter. Focus
                    ' moves forward to the next tab-stop control after the sheet, and the key is
                    ' marked handled.
                    frm.SelectNextControl(sht, True, True, True, True)
                    e.Handled = True
                    Return
                End If
                '先頭行の金額列でShiftが押されている場合は前のコントロールへ移動
                If sht.ActivePosition.Row = 0 AndAlso
                   sht.ActivePosition.Column = 2 AndAlso e.Shift = True Then
                    ' Shift on the first row's column 2, the first amount cell, moves focus back
                    ' to the control before the sheet.
                    frm.SelectNextControl(sht, False, True, True, True)
                    e.Handled = True
                    Return
                End If
                ' The code column leaves Enter and Tab unhandled so that the guide and editor keep
                ' their own behavior.
                If sht.ActivePosition.Column = 0 Then
                    Return
                End If
                ' All other cells move to the previous or next cell explicitly, because Enter was
                ' configured not to move focus at load.
                If e.Shift = True Then
                    sht.KeyAction(KeyAction.PrevCell)
                Else
                    sht.KeyAction(KeyAction.NextCell)
                End If
                e.Handled = True
            ElseIf TypeOf sht.ActiveCell.Editor Is MaskEditor AndAlso e.KeyCode = Keys.Up Then
                'MaskのときKey.Upならカーソル移動処理を発生させる
                sht.KeyAction(KeyAction.CursorMoveUp)
                e.Handled = True
            ElseIf TypeOf sht.ActiveCell.Editor Is MaskEditor AndAlso e.KeyCode = Keys.Down Then
                'MaskのときKey.Downならカーソル移動処理を発生させる
                sht.KeyAction(KeyAction.CursorMoveDown)
                e.Handled = True
            End If
        Catch ex As System.Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub


    Private Sub frmHtsB15_SF2KeyDown() Handles Me.SF2KeyDown
        Try
            ' Scrolls the guide list one page forward, only while the SF2 function is enabled.
            If Me.FunctionControler.SF2Enabled = False Then
                Exit Sub
            End If
            Me.guiKamoku.PageScroll(True)
        Catch ex As System.Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub
    Private Sub frmHtsB15_SF3KeyDown() Handles Me.SF3KeyDown
        Try
            ' Scrolls the guide list one page back, only while the SF3 function is enabled.
            If Me.FunctionControler.SF3Enabled = False Then
                Exit Sub
            End If
            Me.guiKamoku.PageScroll(False)
        Catch ex As System.Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub SetData(ByVal isPageSelect As Boolean)

        ' Raising IsSettingData suppresses the change handlers that would otherwise recalculate
        ' while the controls are being filled.
        Me.IsSettingData = True

        '基本データ
        SetDataBasicInfo()

        'Ｂ１５データ
        SetDataB15()
        ' isPageSelect is passed on only to the detail-sheet setter.
        SetDataB15Meisai(isPageSelect)

        Me.IsSettingData = False
    End Sub

    ''' <summary>
    ''' 基本データコントロール設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataBasicInfo()
        '事業所台帳（基本）
        If 0 < ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo.Count Then

            ' Shows the month figure from the first basic-info row; the field is left unchanged
            ' when there is no row.
            HtsCommon.SetNValue(Me.txtTeigakuKojoLimitTsuki, ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).NJigyoNendoTsukiRoundUp)
        End If

    End Sub

    ''' <summary>
    ''' Ｂ１５データコントロール設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataB15()

        ' Only the first B15 row is displayed; when the table is empty, the numeric fields keep
        ' their current values.
        If 0 < ShinkokushoInputData.HtsB15Data.M_HtsB15.Count Then

            HtsCommon.SetNValue(Me.txtShishutsuKosaiGaku, ShinkokushoInputData.HtsB15Data.M_HtsB15(0).NShishutsuKosaiGaku)
            HtsCommon.SetNValue(Me.txtShishutsuSettaiSonkinSannyuGaku, ShinkokushoInputData.HtsB15Data.M_HtsB15(0).NShishutsuSettaiSonkinSannyuGaku)
            HtsCommon.SetNValue(Me.txtTeigakuKojoLimitGaku, ShinkokushoInputData.HtsB15Data.M_HtsB15(0).NTeigakuKojoLimitGaku)
            ' A True flag selects the second option button, and False selects the first. Both
            ' buttons are set explicitly so their states always stay opposite.
            If ShinkokushoInputData.HtsB15Data.M_HtsB15(0).TeigakuKojoLimitFixGaku = True Then
                Me.optTeigakuKojoLimitFixGaku1.Checked = False
                Me.optTeigakuKojoLimitFixGaku2.Checked = True
            Else
                Me.optTeigakuKojoLimitFixGaku1.Checked = True
                Me.optTeigakuKojoLimitFixGaku2.Checked = False
            End If
            HtsCommon.SetNValue(Me.txtTeigakuKojoLimitFixGaku2, ShinkokushoInputData.HtsB15Data.M_HtsB15(0).NTeigakuKojoLimitFixGakuInput)
            HtsCommon.SetNValue(Me.txtSonkinSannyuLimitGaku, ShinkokushoInputData.HtsB15Data.M_HtsB15(0).NSonkinSannyuLimitGaku)
            HtsCommon.SetNValue(Me.txtSonkinFusannyuGaku, ShinkokushoInputData.HtsB15Data.M_HtsB15(0).NSonkinFusannyuGaku)
            HtsCommon.SetNValue(Me.txtKojoTaishoGaiShishutsuGaku, ShinkokushoInputData.HtsB15Data.M_HtsB15(0).NKojoTaishoGaiShishutsuGaku)
            HtsCommon.SetNValue(Me.txtKojoTaishoGaiKojoGaku, ShinkokushoInputData.HtsB15Data.M_HtsB15(0).NKojoTaishoGaiKojoGaku)
            HtsCommon.SetNValue(Me.txtKojoTaishoGaiSashihikiGaku, ShinkokushoInputData.HtsB15Data.M_HtsB15(0).NKojoTaishoGaiSashihikiGaku)
            HtsCommon.SetNValue(Me.txtKojoTaishoGaiSettaiInshokuGaku, ShinkokushoInputData.HtsB15Data.M_HtsB15(0).NKojoTaishoGaiSettaiInshokuGaku)


            ' The total fields are filled from stored values rather than summed here; they change
            ' only after a recalculation and a later SetData.
            HtsCommon.SetNValue(Me.txtShishutsuTotal, ShinkokushoInputData.HtsB15Data.M_HtsB15(0).NShishutsuTotal)
            HtsCommon.SetNValue(Me.txtKojoTotal, ShinkokushoInputData.HtsB15Data.M_HtsB15(0).NKojoTotal)
            HtsCommon.SetNValue(Me.txtSashihikiTotal, ShinkokushoInputData.HtsB15Data.M_HtsB15(0).NSashihikiTotal)
            HtsCommon.SetNValue(Me.txtSettaiInshokuGakuTotal, ShinkokushoInputData.HtsB15Data.M_HtsB15(0).NSettaiInshokuGakuTotal)


        Else
            ' With no B15 row, the first option is selected and the numeric fields are left
            ' untouched.
            Me.optTeigakuKojoLimitFixGaku1.Checked = True
        End If
    End Sub


End Class
