' Runs a data-entry page bound to the first row of the HtsB01 table. Controls are filled from that
' row by name, edits are written back to it, and the whole return data is sent to a calculation
' gateway whose results are merged back and redisplayed. Leaving an edited editor, or toggling a
' result editor's overwrite state, runs RefreshControls, which chains SaveData, CalcBeppyo,
' SetCalcData and ShowData. ShowData raises IsSettingData while it fills controls, so SaveData and
' the overwrite handler ignore the events that filling raises. When ShinkokuKbn is "0" or "2", the
' correction panels are disabled, are not wired for recalculation and are skipped by ShowData.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.MultiRow

Partial Public Class frmHtsB01Jiyo
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    ''' <summary>
    ''' DirectCast throws if HtsData holds anything other than a HtsShinkokushoInputData, so every
    ''' member below depends on that type.
    ''' </summary>
    Private ReadOnly Property ResultData As HtsShinkokushoInputData
        Get
            Return DirectCast(HtsData, HtsShinkokushoInputData)
        End Get
    End Property

    ''' <summary>
    ''' The page only ever reads index 0 of this table, so it needs at least one basic info row.
    ''' </summary>
    Private ReadOnly Property HtsBasicInfoTable As HtsBasicInfoData.M_HtsBasicInfoDataTable
        Get
            Return ResultData.HtsBasicInfoData.M_HtsBasicInfo
        End Get
    End Property

    ''' <summary>
    ''' Every show and save step targets row 0 of this table, which must exist before the page loads
    ''' or shows data.
    ''' </summary>
    Private ReadOnly Property BeppyoTable As HtsB01Data.M_HtsB01DataTable
        Get
            Return ResultData.HtsB01Data.M_HtsB01
        End Get
    End Property

    Private Sub MyLoad(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Locking the correction area here also sets the flag that later gates the handler wiring
        ' and ShowData.
        If "0".Equals(HtsBasicInfoTable(0).ShinkokuKbn) OrElse "2".Equals(HtsBasicInfoTable(0).ShinkokuKbn) Then
            Me.canUseShuseiShinkokuArea = False
            UIUtil.SetEnable(Me.lblSub3Title, False)
            SetControlsDisabled(Me.pnlSub3.Controls)
            SetControlsDisabled(Me.pnlSub3x2.Controls)
        Else
            Me.canUseShuseiShinkokuArea = True
        End If

        '宛名連動同士の設定
        With Me.txtChushoUnderRate
            ' Each linked result editor gets the same four handlers. Enter and Leave show or hide
            ' the F5 overwrite key, and an overwrite toggle or a validated edit triggers a
            ' recalculation.
            AddHandler .Enter, AddressOf UwagakiRendoNumericEnter
            AddHandler .Leave, AddressOf UwagakiRendoNumericLeave
            AddHandler .OverWriteCheckedChanged, AddressOf UwagakiRendoNumericOverWriteCheckedChanged
            AddHandler .Validated, AddressOf UwagakiRendoNumericValidated
        End With

        With Me.txtTokureiOverBillionRate
            AddHandler .Enter, AddressOf UwagakiRendoNumericEnter
            AddHandler .Leave, AddressOf UwagakiRendoNumericLeave
            AddHandler .OverWriteCheckedChanged, AddressOf UwagakiRendoNumericOverWriteCheckedChanged
            AddHandler .Validated, AddressOf UwagakiRendoNumericValidated
        End With

        With Me.txtOtherShotokuRate
            AddHandler .Enter, AddressOf UwagakiRendoNumericEnter
            AddHandler .Leave, AddressOf UwagakiRendoNumericLeave
            AddHandler .OverWriteCheckedChanged, AddressOf UwagakiRendoNumericOverWriteCheckedChanged
            AddHandler .Validated, AddressOf UwagakiRendoNumericValidated
        End With

        With Me.txtChihoShotokuHojinRateJiyo
            AddHandler .Enter, AddressOf UwagakiRendoNumericEnter
            AddHandler .Leave, AddressOf UwagakiRendoNumericLeave
            AddHandler .OverWriteCheckedChanged, AddressOf UwagakiRendoNumericOverWriteCheckedChanged
            AddHandler .Validated, AddressOf UwagakiRendoNumericValidated
        End With

        With Me.txtChihoRyuhoHojinRateJiyo
            AddHandler .Enter, AddressOf UwagakiRendoNumericEnter
            AddHandler .Leave, AddressOf UwagakiRendoNumericLeave
            AddHandler .OverWriteCheckedChanged, AddressOf UwagakiRendoNumericOverWriteCheckedChanged
            AddHandler .Validated, AddressOf UwagakiRendoNumericValidated
        End With

        If Me.canUseShuseiShinkokuArea Then
            ' These handlers are attached only when the correction area is usable, so locked
            ' editors never start a recalculation.
            AddHandler Me.txtShuseiHojinZei.Validated, AddressOf NumericValidated
            AddHandler Me.txtShuseiKampuGakuSoto.Validated, AddressOf NumericValidated
            AddHandler Me.txtShuseiKampuGaku.Validated, AddressOf NumericValidated
            AddHandler Me.txtChihoShuseiKakuteiHojinZeiJiyo.Validated, AddressOf NumericValidated
            AddHandler Me.txtChihoShuseiChukanKampuJiyo.Validated, AddressOf NumericValidated
            AddHandler Me.txtChihoShuseiKampuJiyo.Validated, AddressOf NumericValidated

            With Me.txtShuseiNofuZei
                AddHandler .Enter, AddressOf UwagakiRendoNumericEnter
                AddHandler .Leave, AddressOf UwagakiRendoNumericLeave
                AddHandler .OverWriteCheckedChanged, AddressOf UwagakiRendoNumericOverWriteCheckedChanged
                AddHandler .Validated, AddressOf UwagakiRendoNumericValidated
            End With

            With Me.txtChihoShuseiNofuZeiJiyo
                AddHandler .Enter, AddressOf UwagakiRendoNumericEnter
                AddHandler .Leave, AddressOf UwagakiRendoNumericLeave
                AddHandler .OverWriteCheckedChanged, AddressOf UwagakiRendoNumericOverWriteCheckedChanged
                AddHandler .Validated, AddressOf UwagakiRendoNumericValidated
            End With
        End If

        ' The land transfer tax editors are wired in every case because their panel is never
        ' locked.
        AddHandler Me.txtTochiJotoZei32.Validated, AddressOf NumericValidated
        AddHandler Me.txtTochiJotoZei322.Validated, AddressOf NumericValidated
        AddHandler Me.txtTochiJotoZei33.Validated, AddressOf NumericValidated

    End Sub

    Private Sub MyF5KeyDown() Handles Me.F5KeyDown
        ' F5 is only enabled while a linked editor has focus, so this check ignores the key in
        ' every other state.
        If Not Me.FunctionControler.F5Enabled Then
            Return
        End If
        ' A Nothing result means focus is on a control outside the seven linked editors, and
        ' nothing is toggled.
        Dim c As JalnorexResultNumericEditor = GetFocusedResultNumericControl()
        If c IsNot Nothing Then
            c.IsOverWrite = Not c.IsOverWrite
        End If
    End Sub
    Private Sub UwagakiRendoNumericEnter(sender As Object, e As EventArgs)
        Try
            ' Entering a linked editor labels F5 and enables it; Leave clears both, so F5 only
            ' works while one of these editors is focused.
            SetEnabledUwagekiRendoFunctionButton(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub
    Private Sub UwagakiRendoNumericLeave(sender As Object, e As EventArgs)
        Try
            SetEnabledUwagekiRendoFunctionButton(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub
    ''' <summary>
    ''' The handler takes no parameters, so it finds the affected editor through focus rather than a
    ''' sender.
    ''' </summary>
    Private Sub UwagakiRendoNumericOverWriteCheckedChanged()
        Try
            ' ShowControlsData assigns IsOverWrite while filling controls, and this check keeps
            ' those assignments from starting a recalculation loop.
            If IsSettingData Then
                Exit Sub
            End If
            Dim c = Me.GetFocusedResultNumericControl()
            If c IsNot Nothing AndAlso UIUtil.GetResultTextState(c) = UIUtil.TextState.Normal Then   '入力中の場合再計算しない
                RefreshControls()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub
    Private Sub UwagakiRendoNumericValidated(sender As Object, e As EventArgs)
        Try
            ' This flag is raised by PageBeforeSelect, so a validation during the page check and
            ' save does not start a second recalculation.
            If Me.m_isPageBeforeSelect Then
                '入力チェック中は処理を抜ける
                Exit Sub
            End If
            Dim c = DirectCast(sender, JalnorexResultNumericEditor)
            ' Clearing Modified after the refresh means a later Validated with no new edit does
            ' not recalculate again.
            If c.Modified Then
                RefreshControls()
                c.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as UwagakiRendoNumericValidated, but for plain numeric editors that have no
    ''' overwrite state.
    ''' </summary>
    Private Sub NumericValidated(sender As Object, e As EventArgs)
        Try
            If Me.m_isPageBeforeSelect Then
                '入力チェック中は処理を抜ける
                Exit Sub
            End If
            Dim c = DirectCast(sender, JalnorexNumericEditor)
            If c.Modified Then
                RefreshControls()
                c.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub btnReCalc_Click(sender As Object, e As EventArgs) Handles btnReCalc.Click
        Dim pDialog As New JalnorexProgressDialog
        Try
            pDialog.Title = "処理中"
            pDialog.Message = "ただ今、処理をおこなっています。　　　　しばらくお待ちください. . ."
            pDialog.UseWaitMessage = True
            pDialog.Show()
            ' Edits are saved into the row first so the full calculation sees them. If ResultData
            ' is Nothing, only the dialog is shown and disposed.
            If Me.ResultData IsNot Nothing Then
                SaveData()
                HtsCommon.CalcHtsAllNoLimitCheck(Me.UserContext, ResultData)
                ShowData()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        Finally
            ' Disposing in Finally closes the progress dialog even when saving or calculating
            ' throws.
            pDialog.Dispose()
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''   ページ選択直後処理</summary>
    ''' -----------------------------------------------------------------------------
    Protected Overrides Sub PageAfterSelect()
        Try
            ' The whole return is recalculated before display so the controls show computed values
            ' when the page opens, then F9 is enabled.
            HtsCommon.CalcHtsAllNoLimitCheck(Me.UserContext, ResultData)
            ShowData()
            Me.SetF9KeyEnable()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''   ページ選択直前処理</summary>
    ''' -----------------------------------------------------------------------------
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' The return value means "has error": True on a check failure or an exception, False after
        ' a successful save.
        Try
            '入力チェック中フラグON
            Me.m_isPageBeforeSelect = True

            ' PageSave runs only when the check passes, and F9 is turned off only in that case.
            Dim hasCheckError As Boolean = MyBase.PageCheck()
            If Not hasCheckError Then
                PageSave()
                '入力チェックエラーがなければ、F9ボタンをOFF
                SetF9KeyDisable()
            End If
            Return hasCheckError
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
            Return True
        Finally
            ' The flag is reset in Finally so the Validated handlers resume even after an
            ' exception.
            Me.m_isPageBeforeSelect = False
        End Try
    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''   ページ終了処理</summary>
    ''' -----------------------------------------------------------------------------
    Protected Overrides Function PageSave() As Boolean
        ' Unlike RefreshControls, this uses the gateway's CalcControl and does not redisplay. It
        ' always returns False.
        SaveData()
        Dim hts_calc As HtsB01CalcLogicGW = New HtsB01CalcLogicGW()
        Dim res As DataSet = hts_calc.CalcControl(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ResultData))
        HtsCommon.SetCalcData(res, Me.ResultData)
        Return False
    End Function

    Private Sub SetControlsDisabled(targetContainer As Control.ControlCollection)
        ' OfType walks only the direct children of the collection, so controls inside nested
        ' containers are left as they are.
        For Each c In targetContainer.OfType(Of JalnorexNumericEditor)
            UIUtil.SetEnable(c, False)
        Next
        For Each c In targetContainer.OfType(Of JalnorexResultNumericEditor)
            ' Turning off UseOverWrite keeps the overwrite state of a locked result editor from
            ' being switched.
            c.UseOverWrite = False
            UIUtil.SetEnable(c, False)
        Next
        For Each c In targetContainer.OfType(Of JalnorexLabel)
            UIUtil.SetEnable(c, False)
        Next
        For Each c In targetContainer.OfType(Of JalnorexTransparentLabel)
            c.ForeColor = Color.Gray
        Next
    End Sub

    ''' <summary>
    ''' Ｆ５キーの使用可否と表示・非表示を設定する
    ''' </summary>
    ''' <param name="isEnabled">使用可能の場合はTrue, 使用できない場合はFalse</param>
    Private Sub SetEnabledUwagekiRendoFunctionButton(isEnabled As Boolean)
        ' Without a function bar nothing is changed. An empty key text leaves F5 unlabeled while
        ' it is disabled.
        If Me.UclBaseFunction IsNot Nothing Then
            If isEnabled Then
                Me.UclBaseFunction.F5KeyText = "上書切替"
            Else
                Me.UclBaseFunction.F5KeyText = String.Empty
            End If
            Me.UclBaseFunction.F5Enabled = isEnabled
        End If
    End Sub

    ''' <summary>
    ''' The editors are tested in a fixed order and the first focused one wins. Nothing is returned
    ''' when none of the seven has focus.
    ''' </summary>
    Private Function GetFocusedResultNumericControl() As JalnorexResultNumericEditor
        Dim focusedControl As JalnorexResultNumericEditor = Nothing
        If Me.txtChushoUnderRate.Focused Then
            focusedControl = Me.txtChushoUnderRate
        ElseIf Me.txtTokureiOverBillionRate.Focused Then
            focusedControl = Me.txtTokureiOverBillionRate
        ElseIf Me.txtOtherShotokuRate.Focused Then
            focusedControl = Me.txtOtherShotokuRate
        ElseIf Me.txtChihoShotokuHojinRateJiyo.Focused Then
            focusedControl = Me.txtChihoShotokuHojinRateJiyo
        ElseIf Me.txtChihoRyuhoHojinRateJiyo.Focused Then
            focusedControl = Me.txtChihoRyuhoHojinRateJiyo
        ElseIf Me.txtShuseiNofuZei.Focused Then
            focusedControl = Me.txtShuseiNofuZei
        ElseIf Me.txtChihoShuseiNofuZeiJiyo.Focused Then
            focusedControl = Me.txtChihoShuseiNofuZeiJiyo
        End If
        Return focusedControl
    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''   画面にデータを表示する</summary>
    ''' -----------------------------------------------------------------------------
    Private Sub ShowData()
        Try
            ' While this flag is True, SaveData exits and the overwrite handler ignores changes,
            ' so filling controls does not write back or recalculate.
            Me.IsSettingData = True

            Dim htsBasicInfoRow = Me.HtsBasicInfoTable(0)
            Dim beppyoRow = Me.BeppyoTable(0)

            '事業年度自月を設定
            HtsCommon.SetNValue(Me.txtChushoUnderGakuJigyoNendoTsukiRoundUp, htsBasicInfoRow.NJigyoNendoTsukiRoundUp)
            ' Both month round-up editors take their value from the basic info row, so they are
            ' excluded from the pnlSub1 pass that reads the B01 row.
            HtsCommon.SetNValue(Me.txtTokureiOverBillionJigyoNendoTsukiRoundUp, htsBasicInfoRow.NJigyoNendoTsukiRoundUp)

            '書式③ - 事業年度(上段)
            Me.ShowControlsData(Me.pnlSub1.Controls, beppyoRow, New String() {Me.txtChushoUnderGakuJigyoNendoTsukiRoundUp.Name, Me.txtTokureiOverBillionJigyoNendoTsukiRoundUp.Name})
            '書式③ - 事業年度(下段)
            Me.ShowControlsData(Me.pnlSub2.Controls, beppyoRow)
            '書式③ - 修正申告後
            If Me.canUseShuseiShinkokuArea Then
                ' The correction panels are filled only when that area is usable; otherwise they
                ' keep their disabled contents.
                Me.ShowControlsData(Me.pnlSub3.Controls, beppyoRow)
                Me.ShowControlsData(Me.pnlSub3x2.Controls, beppyoRow)
            End If
            '地方法人税
            Me.ShowControlsData(Me.pnlSub4.Controls, beppyoRow)
            '土地譲渡対価額に対する注事業年度分土地譲渡税額の計算
            Me.ShowControlsData(Me.pnlSub5.Controls, beppyoRow)

        Finally
            ' The flag is cleared in Finally so a failed column lookup does not leave the page
            ' stuck in setting mode.
            Me.IsSettingData = False
        End Try
    End Sub

    Private Sub ShowControlsData(targetContainer As Control.ControlCollection, dataSourceRow As DataRow, Optional ignoreControlNames As String() = Nothing)
        For Each c In targetContainer.OfType(Of JalnorexNumericEditor)
            If ignoreControlNames Is Nothing OrElse Not ignoreControlNames.Contains(c.Name) Then
                ' The column name is the control name with every "txt" removed; for example,
                ' txtShuseiHojinZei reads column ShuseiHojinZei. The DataRow indexer throws if
                ' that column does not exist.
                HtsCommon.SetNValue(c, dataSourceRow(c.Name.Replace("txt", String.Empty)))
            End If
        Next
        Dim dataColumnName As String = String.Empty
        For Each c In targetContainer.OfType(Of JalnorexResultNumericEditor)
            If ignoreControlNames Is Nothing OrElse Not ignoreControlNames.Contains(c.Name) Then
                dataColumnName = c.Name.Replace("txt", String.Empty)
                HtsCommon.SetNValue(c, dataSourceRow(dataColumnName))
                ' Each result editor also needs a companion flag column; txtShuseiNofuZei reads
                ' ShuseiNofuZei for its value and ShuseiNofuZeiKbn for its overwrite state.
                c.IsOverWrite = NullReplace.NBool(dataSourceRow(String.Format("{0}Kbn", dataColumnName)))
            End If
        Next
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''   画面のデータを保存する</summary>
    ''' -----------------------------------------------------------------------------
    Private Sub SaveData()
        ' Skipping the save while ShowData is filling controls stops half-filled controls from
        ' overwriting row values.
        If Me.IsSettingData Then
            Exit Sub
        End If

        Dim beppyoRow = Me.BeppyoTable(0)

        '書式③ - 事業年度(上段)
        Me.SaveControlsData(beppyoRow, Me.pnlSub1.Controls, New String() {Me.txtChushoUnderGakuJigyoNendoTsukiRoundUp.Name, Me.txtTokureiOverBillionJigyoNendoTsukiRoundUp.Name})
        '書式③ - 事業年度(下段)
        Me.SaveControlsData(beppyoRow, Me.pnlSub2.Controls)
        '書式③ - 修正申告後
        Me.SaveControlsData(beppyoRow, Me.pnlSub3.Controls)
        ' Unlike ShowData, both correction panels are written back whatever the value of
        ' canUseShuseiShinkokuArea.
        Me.SaveControlsData(beppyoRow, Me.pnlSub3x2.Controls)
        '地方法人税
        Me.SaveControlsData(beppyoRow, Me.pnlSub4.Controls)
        '土地譲渡対価額に対する注事業年度分土地譲渡税額の計算
        Me.SaveControlsData(beppyoRow, Me.pnlSub5.Controls)

    End Sub

    Private Sub SaveControlsData(targetRow As DataRow, sourceContainer As Control.ControlCollection, Optional ignoreControlNames As String() = Nothing)
        Try
            ' BeginEdit and EndEdit group all column writes into one row edit, and EndEdit runs in
            ' Finally even when a write throws.
            targetRow.BeginEdit()
            For Each c In sourceContainer.OfType(Of JalnorexNumericEditor)
                ' Read-only editors are skipped, so their columns keep whatever value the
                ' calculation last set.
                If Not c.ReadOnly AndAlso (ignoreControlNames Is Nothing OrElse Not ignoreControlNames.Contains(c.Name)) Then
                    targetRow(c.Name.Replace("txt", String.Empty)) = c.DBValue
                End If
            Next
            Dim dataColumnName As String = String.Empty
            For Each c In sourceContainer.OfType(Of JalnorexResultNumericEditor)
                If ignoreControlNames Is Nothing OrElse Not ignoreControlNames.Contains(c.Name) Then
                    dataColumnName = c.Name.Replace("txt", String.Empty)
                    If Not c.ReadOnly Then
                        targetRow(dataColumnName) = c.DBValue
                    End If
                    ' The overwrite flag is stored even for a read-only result editor, so its Kbn
                    ' column always follows the control.
                    targetRow(String.Format("{0}Kbn", dataColumnName)) = c.IsOverWrite
                End If
            Next
        Finally
            targetRow.EndEdit()
        End Try
    End Sub

    Private Sub RefreshControls()
        ' Edits are saved first so the beppyo calculation works on current input, and the result
        ' is merged into ResultData and redisplayed.
        SaveData()
        Dim hts_calc As HtsB01CalcLogicGW = New HtsB01CalcLogicGW()
        Dim res As DataSet = hts_calc.CalcBeppyo(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ResultData))
        HtsCommon.SetCalcData(res, Me.ResultData)
        ShowData()
    End Sub

End Class
