' Keeps this page's numeric editors in step with the first row of M_HtsB06x02x02 and recalculates
' the sheet through HtsB06x02x02CalcLogicGW. Editing or validating one of the two overridable
' editors leads to CalcBeppyo. CalcBeppyo runs GetData to copy the inputs into the row, sends a
' dataset built from ShinkokushoInputData to the gateway, and merges the result back. SetData then
' writes every field to the screen. IsSettingData is shared state: it is raised while SetData runs
' so that the override-change handler returns early. F5 flips override mode on the focused editor.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsB06x02x02
    Inherits frmHtsTreePageBase

#Region " イベント "

    ''' <summary>
    ''' F5キー押下処理
    ''' </summary>
    Private Sub frmHtsB06x02x02_F5KeyDown() Handles Me.F5KeyDown
        Try
            ' When the base function bar has F5 disabled, the key does nothing, not even the
            ' override toggle.
            If UclBaseFunction.F5Enabled = False Then
                Exit Sub
            End If

            ' The cast expects focus on a JalnorexResultNumericEditor. Any other focused control
            ' makes DirectCast throw, and the Catch below reports that as an error message.
            With DirectCast(ActiveControl, JalnorexResultNumericEditor)
                ' Only the editor's override flag is inverted here, and no recalculation is called
                ' directly from this handler.
                .IsOverWrite = Not .IsOverWrite
            End With

        Catch ex As Exception
            Dim exMessage As String = ex.Message
            ' Every handler reports failures the same way: the message and the exception go to
            ' GetErrorMessage and are shown in an OK dialog. The exception is not rethrown, so the
            ' event simply ends.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(exMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 外国法人税額控除/上書き チェックボックス値変更後イベント
    ''' </summary>
    Private Sub txtKojoForeignHojinZei_OverWriteCheckedChanged() _
            Handles txtNofuKojoForeignHojinZei.OverWriteCheckedChanged,
                    txtMinashiKojoForeignHojinZei.OverWriteCheckedChanged
        Try
            ' SetData assigns IsOverWrite on both editors while this flag is True. If those
            ' assignments raise this event, the guard stops a nested CalcBeppyo from starting
            ' while results are still being written.
            If Me.IsSettingData = True _
                Then Exit Sub

            ' A change counts only when a result editor has focus. A toggle that arrives while
            ' focus is on another kind of control is ignored.
            Dim e As JalnorexResultNumericEditor = TryCast(Me.ActiveControl, JalnorexResultNumericEditor)
            If e Is Nothing _
                OrElse e.IsOverWrite = True Then Exit Sub

            ' Recalculation runs only when override has just been turned off, so the computed
            ' value replaces the manual one. Turning override on keeps the current value until it
            ' is edited and validated.
            CalcBeppyo()

        Catch ex As Exception
            Dim exMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(exMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Validatedイベント
    ''' </summary>
    Private Sub txtKojoForeignHojinZei_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtNofuKojoForeignHojinZei.Validated,
                txtMinashiKojoForeignHojinZei.Validated
        Try
            ' Sender is always one of the two handled editors, so this cast matches the Handles
            ' list.
            Dim txt As JalnorexResultNumericEditor = DirectCast(sender, JalnorexResultNumericEditor)
            ' Leaving a field that was not edited skips the calculation.
            If txt.Modified = True Then
                'すべての計算処理を実行する
                CalcBeppyo()
                ' Cleared only after a successful calculation. If CalcBeppyo throws, Modified
                ' stays True and the next Validated tries again.
                txt.Modified = False
            End If
        Catch ex As Exception
            Dim exMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(exMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region " 内部処理 "

    ''' <summary>
    ''' 画面コントロール値の設定
    ''' </summary>
    Private Sub SetData()
        IsSettingData = True

        ' Row 0 must exist. The page reads and writes this single row only, and an empty table
        ' makes the index throw.
        Dim Row As Data2025.HtsB06x02x02Data.M_HtsB06x02x02Row = Me.ShinkokushoInputData.HtsB06x02x02Data.M_HtsB06x02x02(0)

        ' The override flag is set before the value for each overridable editor, and both come
        ' from the same row.
        txtNofuKojoForeignHojinZei.IsOverWrite = Row.NofuKojoForeignHojinZeiKbn
        Call HtsCommon.SetNValue(txtNofuKojoForeignHojinZei, Row.NNofuKojoForeignHojinZei)
        Call HtsCommon.SetNValue(txtNofuRishiKojoForeignHojinZei, Row.NNofuRishiKojoForeignHojinZei)
        txtMinashiKojoForeignHojinZei.IsOverWrite = Row.MinashiKojoForeignHojinZeiKbn
        Call HtsCommon.SetNValue(txtMinashiKojoForeignHojinZei, Row.NMinashiKojoForeignHojinZei)
        Call HtsCommon.SetNValue(txtMinashiRishiKojoForeignHojinZei, Row.NMinashiRishiKojoForeignHojinZei)
        ' Fields that GetData never reads, such as the totals and reductions, are still written
        ' here, so calculated results appear on screen.
        Call HtsCommon.SetNValue(txtTokiNofu1, Row.NTokiNofu1)
        Call HtsCommon.SetNValue(txtSpecialKojoForeignHojinZei, Row.NSpecialKojoForeignHojinZei)
        Call HtsCommon.SetNValue(txtNofuKojoForeignHojinZeiTotal, Row.NNofuKojoForeignHojinZeiTotal)
        Call HtsCommon.SetNValue(txtMinashiKojoForeignHojinZeiTotal, Row.NMinashiKojoForeignHojinZeiTotal)
        Call HtsCommon.SetNValue(txtTokiNofu2, Row.NTokiNofu2)
        Call HtsCommon.SetNValue(txtTokiGengakuNofuGengaku, Row.NTokiGengakuNofuGengaku)
        Call HtsCommon.SetNValue(txtTokiGengakuMinashiGengaku, Row.NTokiGengakuMinashiGengaku)
        Call HtsCommon.SetNValue(txtTokiGengakuSpecialGengaku, Row.NTokiGengakuSpecialGengaku)
        Call HtsCommon.SetNValue(txtTokiGengakuTotal, Row.NTokiGengakuTotal)
        Call HtsCommon.SetNValue(txtZenkiGengaku1KiNendoFrom, Row.NZenkiGengaku1KiNendoFrom)
        Call HtsCommon.SetNValue(txtZenkiGengaku1KiNendoTo, Row.NZenkiGengaku1KiNendoTo)
        Call HtsCommon.SetNValue(txtZenkiGengaku1Ki, Row.NZenkiGengaku1Ki)
        Call HtsCommon.SetNValue(txtZenkiGengaku2KiNendoFrom, Row.NZenkiGengaku2KiNendoFrom)
        Call HtsCommon.SetNValue(txtZenkiGengaku2KiNendoTo, Row.NZenkiGengaku2KiNendoTo)
        Call HtsCommon.SetNValue(txtZenkiGengaku2Ki, Row.NZenkiGengaku2Ki)
        Call HtsCommon.SetNValue(txtZenkiGengaku3KiNendoFrom, Row.NZenkiGengaku3KiNendoFrom)
        Call HtsCommon.SetNValue(txtZenkiGengaku3KiNendoTo, Row.NZenkiGengaku3KiNendoTo)
        Call HtsCommon.SetNValue(txtZenkiGengaku3Ki, Row.NZenkiGengaku3Ki)
        Call HtsCommon.SetNValue(txtZenkiGengaku4KiNendoFrom, Row.NZenkiGengaku4KiNendoFrom)
        Call HtsCommon.SetNValue(txtZenkiGengaku4KiNendoTo, Row.NZenkiGengaku4KiNendoTo)
        Call HtsCommon.SetNValue(txtZenkiGengaku4Ki, Row.NZenkiGengaku4Ki)
        Call HtsCommon.SetNValue(txtZenkiGengakuTotal, Row.NZenkiGengakuTotal)
        Call HtsCommon.SetNValue(txtTokiZenkiGengakuTotal, Row.NTokiZenkiGengakuTotal)
        Call HtsCommon.SetNValue(txtGengakuForeignHojinZeigakuCalc, Row.NGengakuForeignHojinZeigakuCalc)
        Call HtsCommon.SetNValue(txtTokiKojoForeignHojinZeigakuCalc, Row.NTokiKojoForeignHojinZeigakuCalc)
        IsSettingData = False
    End Sub

    ''' <summary>
    ''' 画面コントロール値の取得
    ''' </summary>
    Private Sub GetData()
        ' Only the editable inputs and the two override flags are copied into the row. Totals and
        ' other derived fields are taken from the calculation, not from the screen.
        Dim Row As Data2025.HtsB06x02x02Data.M_HtsB06x02x02Row = Me.ShinkokushoInputData.HtsB06x02x02Data.M_HtsB06x02x02(0)

        ' The override flag is stored alongside its value, so the row carries both the number and
        ' whether it was entered manually.
        Row.NofuKojoForeignHojinZeiKbn = txtNofuKojoForeignHojinZei.IsOverWrite
        Row.NNofuKojoForeignHojinZei = HtsCommon.GetNValue(txtNofuKojoForeignHojinZei)
        Row.NNofuRishiKojoForeignHojinZei = HtsCommon.GetNValue(txtNofuRishiKojoForeignHojinZei)
        Row.MinashiKojoForeignHojinZeiKbn = txtMinashiKojoForeignHojinZei.IsOverWrite
        Row.NMinashiKojoForeignHojinZei = HtsCommon.GetNValue(txtMinashiKojoForeignHojinZei)
        Row.NMinashiRishiKojoForeignHojinZei = HtsCommon.GetNValue(txtMinashiRishiKojoForeignHojinZei)
        Row.NSpecialKojoForeignHojinZei = HtsCommon.GetNValue(txtSpecialKojoForeignHojinZei)
        Row.NTokiGengakuSpecialGengaku = HtsCommon.GetNValue(txtTokiGengakuSpecialGengaku)
        Row.NZenkiGengaku1KiNendoFrom = HtsCommon.GetNValue(txtZenkiGengaku1KiNendoFrom)
        Row.NZenkiGengaku1KiNendoTo = HtsCommon.GetNValue(txtZenkiGengaku1KiNendoTo)
        Row.NZenkiGengaku1Ki = HtsCommon.GetNValue(txtZenkiGengaku1Ki)
        Row.NZenkiGengaku2KiNendoFrom = HtsCommon.GetNValue(txtZenkiGengaku2KiNendoFrom)
        Row.NZenkiGengaku2KiNendoTo = HtsCommon.GetNValue(txtZenkiGengaku2KiNendoTo)
        Row.NZenkiGengaku2Ki = HtsCommon.GetNValue(txtZenkiGengaku2Ki)
        Row.NZenkiGengaku3KiNendoFrom = HtsCommon.GetNValue(txtZenkiGengaku3KiNendoFrom)
        Row.NZenkiGengaku3KiNendoTo = HtsCommon.GetNValue(txtZenkiGengaku3KiNendoTo)
        Row.NZenkiGengaku3Ki = HtsCommon.GetNValue(txtZenkiGengaku3Ki)
        Row.NZenkiGengaku4KiNendoFrom = HtsCommon.GetNValue(txtZenkiGengaku4KiNendoFrom)
        Row.NZenkiGengaku4KiNendoTo = HtsCommon.GetNValue(txtZenkiGengaku4KiNendoTo)
        Row.NZenkiGengaku4Ki = HtsCommon.GetNValue(txtZenkiGengaku4Ki)
    End Sub

    ''' <summary>
    ''' 別表計算
    ''' </summary>
    Private Sub CalcBeppyo()
        ' Must run first so the gateway sees the current screen values rather than the row as it
        ' was last loaded.
        GetData()

        Dim ResultDs As DataSet = New HtsB06x02x02CalcLogicGW().CalcBeppyo(UserContext,
                                                                HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        ' The result is merged into ShinkokushoInputData before SetData, because SetData reads
        ' only from that row.
        HtsCommon.SetCalcData(ResultDs, ShinkokushoInputData)
        SetData()

        ' The result dataset is released once its contents are merged, since nothing else holds
        ' it.
        ResultDs.Dispose()
        ResultDs = Nothing
    End Sub

#End Region

End Class
