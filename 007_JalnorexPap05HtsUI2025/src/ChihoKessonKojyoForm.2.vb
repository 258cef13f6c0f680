' Drives one page of a multi-page entry form: a set of numbered detail rows, an income amount, a
' deduction-limit combo and several amount fields whose values are recalculated by
' CalcBeppyoC06x09 unless the user has switched them to override. The cboJigyoYoshikiKbn combo
' chooses which subset of detail rows is shown. Switching it first writes the on-screen rows back
' with GetData, then reloads with SetData, keyed by nowJigyoYoshikiKbn.editRow. The IsSettingData
' flag is raised for the whole of SetData so change handlers do not recalculate while values are
' loaded by code. Entering an overridable field enables F5, which toggles that field's override
' state, and leaving it disables F5; page navigation calls PageAfterSelect on arrival and
' PageBeforeSelect, which saves through PageSave, on departure.
Imports GrapeCity.Win.Input
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Gsk.Data
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway.ComLogic
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsC06x09
    Inherits frmHtsTreePageBase

    '**********************************
    '　メンバ変数定義
    '**********************************
    Private IsRendoCheck As Boolean

    ''' <summary>
    ''' editRow holds the cboJigyoYoshikiKbn index whose detail rows are on screen and is the filter
    ''' value used by SetDataC06x09xMeisai; -1, set in Load, means no rows have been shown yet, so
    ''' there is nothing to write back on the first selection change.
    ''' </summary>
    Private nowJigyoYoshikiKbn As strJigyoYoshikiKbn

    ''' <summary>
    ''' 初期表示時に処理を行ったかの情報
    ''' </summary>
    Private isPageAfterSelect As Boolean

    '**********************************
    '　コントロール定義
    '**********************************

    '**********************************
    '　初期処理
    '**********************************
    ''' <summary>
    ''' 損金算入区分選択操作
    ''' </summary>
    ''' <param name="sender">呼び出し元のオブジェクト</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub optKessonkinSonkinSannyuKbn1_CheckedChanged(sender As Object, e As EventArgs) Handles optKessonkinSonkinSannyuKbn1.CheckedChanged _
    , optKessonkinSonkinSannyuKbn2.CheckedChanged, optKessonkinSonkinSannyuKbn3.CheckedChanged
        Try
            ' DirectCast assumes every wired sender is a JalnorexRadioButton; any other type
            ' throws and ends in the Catch below.
            Dim rdo As JalnorexRadioButton = DirectCast(sender, JalnorexRadioButton)
            ' CheckedChanged fires on the button being cleared as well as on the one being set, so
            ' the rdo.Checked test makes a switch recalculate once rather than twice;
            ' IsSettingData suppresses it while SetData restores a stored choice.
            If Not IsSettingData AndAlso rdo.Checked Then
                CalcBeppyoC06x09()
            End If
        Catch ex As Exception
            ' Errors are shown in a message box and swallowed so the form stays open; every
            ' handler in this file that has a Try follows the same pattern.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 画面を表示する際の処理を行う
    ''' </summary>
    ''' <param name="sender">呼出元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub frmHtsC06x09_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' The two arrays are paired by position: item i is built from listValueData(i) and
            ' listDisplayData(i), so they must keep equal length because the loop bound comes from
            ' listValueData alone.
            Dim listValueData() = {"100", "50"}
            Dim listDisplayData() = {"0", "4"}
            For i = 0 To listValueData.Length - 1
                cboShotokuKojoGendoGaku.Items.Add(New ComboItem(0, Nothing, listValueData(i), Nothing, listDisplayData(i)))
            Next

            ' Set before the combo is filled so that any SelectedIndexChanged raised while filling
            ' it skips GetData, since no rows have been displayed yet to write back.
            nowJigyoYoshikiKbn.editRow = -1


            ''事業区分
            SetCboJigyoYoshikiKbn()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '**********************************
    '　上書き切替イベント
    '**********************************
    ''' <summary>
    ''' 上書き制御 所得控除前の所得金額制御
    ''' </summary>
    Private Sub txtKojoMaeShotokuKingaku_OverWriteCheckedChanged() Handles txtKojoMaeShotokuKingaku.OverWriteCheckedChanged
        Try
            ' Returns while data is being loaded, and also when the field has just been switched
            ' into override so the user's own value is kept; only switching override off
            ' recalculates, replacing the field with a computed value.
            If IsSettingData Then Exit Sub

            ''上書き可の場合は処理を行わない
            If txtKojoMaeShotokuKingaku.IsOverWrite Then
                Exit Sub
            End If
            CalcBeppyoC06x09()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 上書き制御 所得控除限度額制御
    ''' </summary>
    Private Sub cboShotokuKojoGendoGaku_OverWriteCheckedChanged() Handles cboShotokuKojoGendoGaku.OverWriteCheckedChanged
        Try
            ' Same rule as the income field: recalculation runs only when the combo leaves
            ' override mode.
            If IsSettingData Then Exit Sub

            ''上書き可の場合は処理を行わない
            If cboShotokuKojoGendoGaku.IsOverWrite Then
                Exit Sub
            End If
            CalcBeppyoC06x09()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 上書き制御合計金額制御
    ''' </summary>
    Private Sub txtTokiKojoGaku_OverWriteCheckedChanged() Handles _
    txtTokiKojoGaku01.OverWriteCheckedChanged, txtTokiKojoGaku02.OverWriteCheckedChanged, txtTokiKojoGaku03.OverWriteCheckedChanged _
    , txtTokiKojoGaku04.OverWriteCheckedChanged, txtTokiKojoGaku05.OverWriteCheckedChanged, txtTokiKojoGaku06.OverWriteCheckedChanged, txtTokiKojoGaku07.OverWriteCheckedChanged _
    , txtTokiKojoGaku08.OverWriteCheckedChanged, txtTokiKojoGaku09.OverWriteCheckedChanged, txtTokiKojoGaku10.OverWriteCheckedChanged
        Try
            ' These handlers take no sender, so they cannot tell which of the ten fields fired; F5
            ' toggles only the focused field, so they read the text state of Me.ActiveControl
            ' instead and recalculate only when it is Edit.
            If IsSettingData Then Exit Sub

            ''上書き可の場合は処理を行わない
            If UIUtil.GetResultTextState(Me.ActiveControl) = UIUtil.TextState.Edit Then
                CalcBeppyoC06x09()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 上書き前繰り越し金額操作
    ''' </summary>
    Private Sub txtKuriKingaku_OverWriteCheckedChanged() Handles txtKuriKingaku02.OverWriteCheckedChanged, txtKuriKingaku03.OverWriteCheckedChanged _
    , txtKuriKingaku04.OverWriteCheckedChanged, txtKuriKingaku05.OverWriteCheckedChanged, txtKuriKingaku06.OverWriteCheckedChanged, txtKuriKingaku07.OverWriteCheckedChanged _
    , txtKuriKingaku08.OverWriteCheckedChanged, txtKuriKingaku09.OverWriteCheckedChanged, txtKuriKingaku10.OverWriteCheckedChanged
        Try
            ' Wired to rows 02 through 10; like the handler above, it checks the focused control's
            ' text state rather than IsOverWrite.
            If IsSettingData Then Exit Sub

            ''上書き可の場合は処理を行わない
            If UIUtil.GetResultTextState(Me.ActiveControl) = UIUtil.TextState.Edit Then
                CalcBeppyoC06x09()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 上書き制御　災害額
    ''' </summary>
    Private Sub txtSaigaiKessonKingakuToki_OverWriteCheckedChanged() Handles txtSaigaiKessonKingakuToki.OverWriteCheckedChanged
        Try
            ' Same pattern as the income field: an override switched on keeps the typed value,
            ' switched off triggers recalculation.
            If IsSettingData Then Exit Sub

            ''上書き可の場合は処理を行わない
            If txtSaigaiKessonKingakuToki.IsOverWrite Then
                Exit Sub
            End If
            CalcBeppyoC06x09()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 上書き制御 青色欠損金額
    ''' </summary>
    Private Sub txtAoiroKessonKingakuToki_OverWriteCheckedChanged() Handles txtAoiroKessonKingakuToki.OverWriteCheckedChanged
        Try
            ' Same pattern again, for the other single amount field.
            If IsSettingData Then Exit Sub

            ''上書き可の場合は処理を行わない
            If txtAoiroKessonKingakuToki.IsOverWrite Then
                Exit Sub
            End If
            CalcBeppyoC06x09()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 事業区分コンボ
    ''' </summary>
    ''' <param name="sender">コントロール</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub cboJigyoYoshikiKbn_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboJigyoYoshikiKbn.SelectedIndexChanged
        '前画面データ復元
        If nowJigyoYoshikiKbn.editRow >= 0 AndAlso isPageAfterSelect = False Then
            ' Writes the previously shown rows back before editRow moves, so edits are not lost on
            ' a switch; skipped while editRow is still -1 and while PageAfterSelect runs, when the
            ' screen is being filled from stored data rather than edited.
            Me.GetData()
        End If

        'メニューリスト選択中項目を記録
        nowJigyoYoshikiKbn.editRow = cboJigyoYoshikiKbn.SelectedIndex

        '読込データを画面表示
        SetData()

    End Sub

    '**********************************
    '　Enter・Leaveイベント
    '**********************************
    ''' <summary>
    ''' 所得控除前の所得金額操作
    ''' </summary>
    ''' <param name="sender">呼び出し元のオブジェクト</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub txtKojoMaeShotokuKingaku_Enter(sender As Object, e As EventArgs) Handles txtKojoMaeShotokuKingaku.Enter
        Try
            ' Enter enables F5 as the override toggle for this field; the matching Leave handler
            ' further down disables it again, so F5 acts only while one of these fields has focus.
            EnabledFunction()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 所得控除限度額操作
    ''' </summary>
    ''' <param name="sender">呼び出し元のオブジェクト</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub cboShotokuKojoGendoGaku_Enter(sender As Object, e As EventArgs) Handles cboShotokuKojoGendoGaku.Enter
        Try
            EnabledFunction()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 合計金額操作
    ''' </summary>
    ''' <param name="sender">呼び出し元のオブジェクト</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub txtTokiKojoGaku_Enter(sender As Object, e As EventArgs) Handles txtTokiKojoGaku01.Enter, txtTokiKojoGaku02.Enter _
    , txtTokiKojoGaku03.Enter, txtTokiKojoGaku04.Enter, txtTokiKojoGaku05.Enter, txtTokiKojoGaku06.Enter, txtTokiKojoGaku07.Enter, txtTokiKojoGaku08.Enter _
    , txtTokiKojoGaku09.Enter, txtTokiKojoGaku10.Enter
        EnabledFunction()
    End Sub

    ''' <summary>
    ''' 上書き前繰り越し金額操作
    ''' </summary>
    ''' <param name="sender">呼び出し元のオブジェクト</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub txtKuriKingaku_Enter(sender As Object, e As EventArgs) Handles txtKuriKingaku02.Enter, txtKuriKingaku03.Enter, txtKuriKingaku04.Enter, txtKuriKingaku05.Enter _
    , txtKuriKingaku06.Enter, txtKuriKingaku07.Enter, txtKuriKingaku08.Enter, txtKuriKingaku09.Enter, txtKuriKingaku10.Enter
        Try
            EnabledFunction()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 災害操作
    ''' </summary>
    ''' <param name="sender">呼び出し元のオブジェクト</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub txtSaigaiKessonKingakuToki_Enter(sender As Object, e As EventArgs) Handles txtSaigaiKessonKingakuToki.Enter
        Try
            EnabledFunction()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 青色欠損操作
    ''' </summary>
    ''' <param name="sender">呼び出し元のオブジェクト</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub txtAoiroKessonKingakuToki_Enter(sender As Object, e As EventArgs) Handles txtAoiroKessonKingakuToki.Enter
        Try
            EnabledFunction()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>所得控除前の所得金額フォーカス移動 Leave処理</summary>
    Private Sub txtKojoMaeShotokuKingaku_Leave(sender As Object, e As EventArgs) Handles txtKojoMaeShotokuKingaku.Leave
        Try
            ' Clearing the key caption and disabling F5 on Leave keeps the toggle from acting once
            ' focus has moved elsewhere.
            DisabledFunction()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>所得控除限度額フォーカス移動 Leave処理</summary>
    Private Sub cboShotokuKojoGendoGaku_Leave(sender As Object, e As EventArgs) Handles cboShotokuKojoGendoGaku.Leave
        Try
            DisabledFunction()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>合計金額フォーカス移動 Leave処理</summary>
    Private Sub txtTokiKojoGaku_Leave(sender As Object, e As EventArgs) Handles txtTokiKojoGaku01.Leave, txtTokiKojoGaku02.Leave, txtTokiKojoGaku03.Leave, txtTokiKojoGaku04.Leave _
    , txtTokiKojoGaku05.Leave, txtTokiKojoGaku06.Leave, txtTokiKojoGaku07.Leave, txtTokiKojoGaku08.Leave, txtTokiKojoGaku09.Leave, txtTokiKojoGaku10.Leave
        DisabledFunction()
    End Sub

    ''' <summary>上書き前繰り越し金額フォーカス移動 Leave処理</summary>
    Private Sub txtKuriKingaku_Leave(sender As Object, e As EventArgs) Handles txtKuriKingaku02.Leave, txtKuriKingaku03.Leave, txtKuriKingaku04.Leave, txtKuriKingaku05.Leave _
    , txtKuriKingaku06.Leave, txtKuriKingaku07.Leave, txtKuriKingaku08.Leave, txtKuriKingaku09.Leave, txtKuriKingaku10.Leave
        Try
            DisabledFunction()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>災害フォーカス移動 Leave処理</summary>
    Private Sub txtSaigaiKessonKingakuToki_Leave(sender As Object, e As EventArgs) Handles txtSaigaiKessonKingakuToki.Leave
        Try
            DisabledFunction()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>青色フォーカス移動 Leave処理</summary>
    Private Sub txtAoiroKessonKingakuToki_Leave(sender As Object, e As EventArgs) Handles txtAoiroKessonKingakuToki.Leave
        Try
            DisabledFunction()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>フォーカス移動 F5KeyDown</summary>
    Private Sub frmHtsC06x09_F5KeyDown() Handles Me.F5KeyDown
        ' F5Enabled is set by EnabledFunction on Enter and cleared by DisabledFunction on Leave,
        ' so a press with no overridable field focused does nothing.
        If Not UclBaseFunction.F5Enabled Then
            Exit Sub
        End If

        ' Select Case True runs the first case whose Focused is true; only one control can hold
        ' focus, so at most one field is toggled per press.
        Select Case True
            Case txtKojoMaeShotokuKingaku.Focused
                txtKojoMaeShotokuKingaku.IsOverWrite = Not txtKojoMaeShotokuKingaku.IsOverWrite

            Case txtTokiKojoGaku01.Focused
                txtTokiKojoGaku01.IsOverWrite = Not txtTokiKojoGaku01.IsOverWrite

            Case txtTokiKojoGaku02.Focused
                txtTokiKojoGaku02.IsOverWrite = Not txtTokiKojoGaku02.IsOverWrite

            Case txtTokiKojoGaku03.Focused
                txtTokiKojoGaku03.IsOverWrite = Not txtTokiKojoGaku03.IsOverWrite

            Case txtTokiKojoGaku04.Focused
                txtTokiKojoGaku04.IsOverWrite = Not txtTokiKojoGaku04.IsOverWrite

            Case txtTokiKojoGaku05.Focused
                txtTokiKojoGaku05.IsOverWrite = Not txtTokiKojoGaku05.IsOverWrite

            Case txtTokiKojoGaku06.Focused
                txtTokiKojoGaku06.IsOverWrite = Not txtTokiKojoGaku06.IsOverWrite

            Case txtTokiKojoGaku07.Focused
                txtTokiKojoGaku07.IsOverWrite = Not txtTokiKojoGaku07.IsOverWrite

            Case txtTokiKojoGaku08.Focused
                txtTokiKojoGaku08.IsOverWrite = Not txtTokiKojoGaku08.IsOverWrite

            Case txtTokiKojoGaku09.Focused
                txtTokiKojoGaku09.IsOverWrite = Not txtTokiKojoGaku09.IsOverWrite

            Case txtTokiKojoGaku10.Focused
                txtTokiKojoGaku10.IsOverWrite = Not txtTokiKojoGaku10.IsOverWrite

            Case txtKuriKingaku02.Focused
                txtKuriKingaku02.IsOverWrite = Not txtKuriKingaku02.IsOverWrite

            Case txtKuriKingaku03.Focused
                txtKuriKingaku03.IsOverWrite = Not txtKuriKingaku03.IsOverWrite

            Case txtKuriKingaku04.Focused
                txtKuriKingaku04.IsOverWrite = Not txtKuriKingaku04.IsOverWrite

            Case txtKuriKingaku05.Focused
                txtKuriKingaku05.IsOverWrite = Not txtKuriKingaku05.IsOverWrite

            Case txtKuriKingaku06.Focused
                txtKuriKingaku06.IsOverWrite = Not txtKuriKingaku06.IsOverWrite

            Case txtKuriKingaku07.Focused
                txtKuriKingaku07.IsOverWrite = Not txtKuriKingaku07.IsOverWrite

            Case txtKuriKingaku08.Focused
                txtKuriKingaku08.IsOverWrite = Not txtKuriKingaku08.IsOverWrite

            Case txtKuriKingaku09.Focused
                txtKuriKingaku09.IsOverWrite = Not txtKuriKingaku09.IsOverWrite

            Case txtKuriKingaku10.Focused
                txtKuriKingaku10.IsOverWrite = Not txtKuriKingaku10.IsOverWrite

            Case txtSaigaiKessonKingakuToki.Focused
                txtSaigaiKessonKingakuToki.IsOverWrite = Not txtSaigaiKessonKingakuToki.IsOverWrite

            Case txtAoiroKessonKingakuToki.Focused
                txtAoiroKessonKingakuToki.IsOverWrite = Not txtAoiroKessonKingakuToki.IsOverWrite


            Case cboShotokuKojoGendoGaku.Focused
                ' For the combo, its spin setting is flipped together with the override flag and
                ' an open dropdown is closed before the flag changes.
                cboShotokuKojoGendoGaku.Spin.Enabled = Not cboShotokuKojoGendoGaku.Spin.Enabled
                cboShotokuKojoGendoGaku.DroppedDown = False
                cboShotokuKojoGendoGaku.IsOverWrite = Not cboShotokuKojoGendoGaku.IsOverWrite


        End Select
    End Sub

    ''' <summary>F5機能を使用可能にする</summary>
    Private Sub EnabledFunction()
        ' Caption and enabled state are set together so the visible F5 label matches whether the
        ' key does anything.
        UclBaseFunction.F5KeyText = "上書切替"
        UclBaseFunction.F5Enabled = True
    End Sub

    ''' <summary>F5機能を使用不可にする</summary>
    Private Sub DisabledFunction()
        UclBaseFunction.F5KeyText = ""
        UclBaseFunction.F5Enabled = False
    End Sub

    '**********************************
    '　Overridesイベント
    '**********************************
    ''' <summary>
    ''' ページ選択時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()
        Try
            ' Raised for the whole method and cleared in Finally, even after an error, so
            ' selection changes fired while the page is being filled skip GetData in
            ' cboJigyoYoshikiKbn_SelectedIndexChanged.
            isPageAfterSelect = True

            '読込データを画面表示
            If (Me.ShinkokushoInputData IsNot Nothing AndAlso Me.ShinkokushoInputData.HtsC06x09MeisaiData IsNot Nothing) _
                OrElse (Me.ShinkokushoInputData IsNot Nothing AndAlso Me.ShinkokushoInputData.HtsC06x09Data IsNot Nothing) Then
                ' Runs only when input data exists and holds either the detail table or the
                ' summary table; it is called before SetData, so the screen shows values after
                ' this recalculation.
                HtsCommon.CalcHtsAllNoLimitCheck(MyBase.UserContext, ShinkokushoInputData)


                SetControlsStateByJigyoYoshikiKbnAndDenkiKyokyuGyoKbn()
                SetData()
            End If

            SetF9KeyEnable()
            ' Focus goes to whichever radio button is checked; if neither of the first two is
            ' checked, the third receives focus whether or not it is checked.
            If optKessonkinSonkinSannyuKbn1.Checked Then
                optKessonkinSonkinSannyuKbn1.Select()
            ElseIf optKessonkinSonkinSannyuKbn2.Checked Then
                optKessonkinSonkinSannyuKbn2.Select()
            Else
                optKessonkinSonkinSannyuKbn3.Select()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            isPageAfterSelect = False
        End Try
    End Sub

    ''' <summary>
    ''' ページ選択前の処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ' When PageCheck returns True the method returns True at once without saving;
            ' otherwise it saves, disables F9 and falls off the end, which returns False, the
            ' default for a Boolean Function, as does the Catch path.
            If PageCheck() Then
                Return True
            End If
            PageSave()
            SetF9KeyDisable()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    ''' <summary>
    ''' ページ情報を一時保存用情報テーブルに設定する
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean
        Try

            '表示中のデータを復元する
            If ShinkokushoInputData IsNot Nothing Then
                'データを入力データに設定する
                GetData()
                ' GetData writes the screen into the input data first, so CalcControlHtsC06x09
                ' runs on the current edits; with no input data neither step runs.
                CalcControlHtsC06x09()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Function

    ''単票表示用関数**********************************************************************

    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            ' DirectCast yields Nothing when HtsData is Nothing, which callers test for, and
            ' throws InvalidCastException if HtsData holds another type.
            Return DirectCast(HtsData, HtsShinkokushoInputData)
        End Get
    End Property

    ''' <summary>
    ''' Row lookups turn a zero-based index into a two-digit suffix with format 0#, then append 1
    ''' for the start date: index 0 finds txtJigyoNendo011, index 9 finds txtJigyoNendo101.
    ''' </summary>
    Private ReadOnly Property txtJigyoNendoFrom(index As Integer) As JalnorexDateTimeEditor3
        Get
            'パネル内から検索してコントロールインスタンスを返す
            Return DirectCast(UIUtil.FindControl(Me.pnlChihoKessonKojyo, "txtJigyoNendo" & (index + 1).ToString("0#") & "1"), JalnorexDateTimeEditor3)
        End Get
    End Property

    ''' <summary>
    ''' The end date uses the same two-digit row number followed by 2, so index 2 finds
    ''' txtJigyoNendo032.
    ''' </summary>
    Private ReadOnly Property txtJigyoNendoTo(index As Integer) As JalnorexDateTimeEditor3
        Get
            'パネル内から検索してコントロールインスタンスを返す
            Return DirectCast(UIUtil.FindControl(Me.pnlChihoKessonKojyo, "txtJigyoNendo" & (index + 1).ToString("0#") & "2"), JalnorexDateTimeEditor3)
        End Get
    End Property

    ''' <summary>
    ''' Controls are searched by name inside pnlChihoKessonKojyo on every access, so renaming one or
    ''' moving it out of the panel breaks the lookup; index 4 finds txtKessonKingaku05, and a
    ''' control of another type makes DirectCast throw.
    ''' </summary>
    Private ReadOnly Property txtKessonKingaku(index As Integer) As JalnorexNumericEditor
        Get
            'パネル内から検索してコントロールインスタンスを返す
            Return DirectCast(UIUtil.FindControl(Me.pnlChihoKessonKojyo, "txtKessonKingaku" & (index + 1).ToString("0#")), JalnorexNumericEditor)
        End Get
    End Property

    ''' <summary>
    ''' Same naming rule: index 0 finds txtTokiKojoGaku01, index 9 finds txtTokiKojoGaku10.
    ''' </summary>
    Private ReadOnly Property txtTokiKojoGaku(index As Integer) As JalnorexNumericEditor
        Get
            'パネル内から検索してコントロールインスタンスを返す
            Return DirectCast(UIUtil.FindControl(Me.pnlChihoKessonKojyo, "txtTokiKojoGaku" & (index + 1).ToString("0#")), JalnorexNumericEditor)
        End Get
    End Property

    ''' <summary>
    ''' Returns the result-editor type rather than a plain numeric editor; SetDataC06x09xMeisai
    ''' tests the result for Nothing before using it.
    ''' </summary>
    Private ReadOnly Property txtKuriKingaku(index As Integer) As JalnorexResultNumericEditor
        Get
            'パネル内から検索してコントロールインスタンスを返す
            Return DirectCast(UIUtil.FindControl(Me.pnlChihoKessonKojyo, "txtKuriKingaku" & (index + 1).ToString("0#")), JalnorexResultNumericEditor)
        End Get
    End Property

    ''' <summary>
    ''' Check box for a row, found by the same two-digit suffix rule as the editors above.
    ''' </summary>
    Private ReadOnly Property chkKessonKingaku(index As Integer) As JalnorexCheckEditor
        Get
            'パネル内から検索してコントロールインスタンスを返す
            Return DirectCast(UIUtil.FindControl(Me.pnlChihoKessonKojyo, "chkKessonKingaku" & (index + 1).ToString("0#")), JalnorexCheckEditor)
        End Get
    End Property

    Private ReadOnly Property chkSaigaiKingaku(index As Integer) As JalnorexCheckEditor
        Get
            'パネル内から検索してコントロールインスタンスを返す
            Return DirectCast(UIUtil.FindControl(Me.pnlChihoKessonKojyo, "chkSaigaiKingaku" & (index + 1).ToString("0#")), JalnorexCheckEditor)
        End Get
    End Property

#Region "■データセット制御"
    ''' <summary>
    ''' 読込データを画面表示
    ''' </summary>
    Private Sub SetData()

        'データをセットする
        IsSettingData = True

        ' The loaders run in a fixed order with IsSettingData raised, so CheckedChanged and
        ' OverWriteCheckedChanged handlers return without recalculating while values are written;
        ' Finally lowers the flag even if a loader throws, otherwise later user edits would also
        ' skip recalculation.
        Try
            SetDataC06x09xMeisai()
            SetDataC06x09x()
            SetDataB07x01Meisai()
            SetDataB07x01()
        Finally
            IsSettingData = False
        End Try
    End Sub

    ''' <summary>
    ''' 入力データをコントロールに設定する
    ''' </summary>
    Private Sub SetDataC06x09xMeisai()

        ' index is the screen row, advanced once per selected data row, so the nth row in MeisaiID
        ' order fills the controls whose suffix is n+1.
        Dim index As Integer = 0

        '根拠データ
        Dim row As HtsC06x09MeisaiData.M_HtsC06x09MeisaiRow
        ' Filters the detail table by the current combo index as text and sorts by MeisaiID; with
        ' editRow 2 the filter reads JigyoYoshikiKbn = '2'. If no rows match, the controls keep
        ' whatever they showed before.
        For Each row In ShinkokushoInputData.HtsC06x09MeisaiData.M_HtsC06x09Meisai.Select("JigyoYoshikiKbn = '" & nowJigyoYoshikiKbn.editRow.ToString & "'", "MeisaiID")
            With row
                chkKessonKingaku(index).Checked = .KessonKingakuTou
                chkSaigaiKingaku(index).Checked = .SaigaiSonshitsuKin
                HtsCommon.SetNValue(txtKessonKingaku(index), .NKojoMisaiKessonGaku)

                ' IsRendoCheck becomes False when the flag is off or its nullable copy is Nothing;
                ' the ElseIf is reached only with the flag on and the nullable value present, so
                ' every row sets it one way or the other.
                If .ToukiKojoGakuKbn = False OrElse .NToukiKojoGakuKbn Is Nothing Then
                    IsRendoCheck = False
                ElseIf .ToukiKojoGakuKbn Then
                    IsRendoCheck = True
                End If

                ''上書き可の場合は処理を行わない
                If IsRendoCheck Then
                    ' Only the second argument of SetResultStateKbn differs between the branches,
                    ' False here and True below; the amount itself is written the same way in
                    ' both.
                    HtsCommon.SetResultStateKbn(txtTokiKojoGaku(index), False, False, False)
                    HtsCommon.SetNValue(txtTokiKojoGaku(index), .NToukiKojoGaku)

                Else
                    HtsCommon.SetResultStateKbn(txtTokiKojoGaku(index), True, False, False)
                    HtsCommon.SetNValue(txtTokiKojoGaku(index), .NToukiKojoGaku)
                End If

                ' If the lookup yields Nothing for a row, its carry-forward amount and override
                ' flag are skipped; otherwise the override state comes straight from
                ' YokukiKurikoshiGakuKbn.
                If txtKuriKingaku(index) IsNot Nothing Then
                    HtsCommon.SetNValue(txtKuriKingaku(index), .NYokukiKurikoshiGaku)
                    txtKuriKingaku(index).IsOverWrite = .YokukiKurikoshiGakuKbn
                End If

            End With
            ' index counts only rows that passed the filter, so rows stored under other combo
            ' indexes never shift the screen position.
            index += 1
        Next
    End Sub

#End Region

End Class
