' Handles the focus, overwrite and validation events on the payment-slip input page. When a
' field's overwrite toggle changes, the one field that has focus is refilled from the first
' client-info row, or recalculated for the amount. The tax office number is looked up again from
' the office name through SetInyoZeimushoNumber whenever that number is not overwritten. Each
' handler returns early while IsSettingData is set, and errors are shown in a message box rather
' than passed to the caller.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsNofushoDofukenInput
    Inherits frmHtsTreePageBase2

#Region " イベント用フォーカスアウト関連 "

    ''' <summary>
    ''' OverWriteCheckedChanged
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtNofushoZeimushoName_OverWriteCheckedChanged() _
            Handles _
            txtFurigana.OverWriteCheckedChanged, txtNofushoHonzeiKingaku.OverWriteCheckedChanged,
            txtNofushoZeimushoName.OverWriteCheckedChanged, txtNufushoSeiriNumber.OverWriteCheckedChanged,
            txtShimei.OverWriteCheckedChanged, txtAddress1.OverWriteCheckedChanged, txtAddress2.OverWriteCheckedChanged,
            txtTel.OverWriteCheckedChanged

        ' With no output data loaded there is nothing to copy from, so the toggle is ignored.
        If IsNothing(HtsNofushoOutputData) = True Then
            Exit Sub
        End If
        ' IsSettingData is set while the form fills its controls from code, so overwrite changes
        ' raised then are not user toggles and must not replace the loaded values.
        If Me.IsSettingData Then
            Exit Sub
        End If

        ' Every branch reads row 0, so the table needs at least one row; an empty table throws,
        ' and the Catch below reports it.
        Dim M_CmmKomonsakiInfo As CmmKomonsakiInfoData.M_CmmKomonsakiInfoDataTable
        M_CmmKomonsakiInfo = HtsNofushoOutputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo

        Try

            ' One handler serves eight controls and has no sender, so it picks the field by which
            ' control has focus; only the first match runs.
            If txtNofushoZeimushoName.Focused Then
                ' A DBNull value clears the box instead of assigning the null to Text.
                If IsDBNull(M_CmmKomonsakiInfo(0).TeishutsusakiZeimushoName) = True Then
                    txtNofushoZeimushoName.Text = ""
                Else
                    txtNofushoZeimushoName.Text = M_CmmKomonsakiInfo(0).TeishutsusakiZeimushoName
                End If

                ' Once the office name is restored, a number that is not overwritten is looked up
                ' again so it matches the name.
                If txtNofushoZeimushoName.IsOverWrite = False Then
                    Me.SetInyoZeimushoNumber()
                End If
            ElseIf txtNufushoSeiriNumber.Focused Then
                If IsDBNull(M_CmmKomonsakiInfo(0).SeiriCode) = True Then
                    txtNufushoSeiriNumber.Text = ""
                Else
                    txtNufushoSeiriNumber.Text = M_CmmKomonsakiInfo(0).SeiriCode
                End If
            ElseIf txtAddress1.Focused Then
                ' The two address lines move together. If the focused line is back in Result
                ' state, both lines are reloaded and the other line is also set to Result;
                ' otherwise only the other line becomes editable text.
                If UIUtil.GetResultTextState(txtAddress1) = UIUtil.TextState.Result Then
                    HtsCommon.SetNValue(txtAddress1, M_CmmKomonsakiInfo(0).Address1)
                    HtsCommon.SetNValue(txtAddress2, M_CmmKomonsakiInfo(0).Address2)
                    UIUtil.SetResultTextState(txtAddress2, UIUtil.TextState.Result)
                Else
                    UIUtil.SetResultTextState(txtAddress2, UIUtil.TextState.CommonTextEdit)
                End If
            ElseIf txtAddress2.Focused Then
                If UIUtil.GetResultTextState(txtAddress2) = UIUtil.TextState.Result Then
                    HtsCommon.SetNValue(txtAddress1, M_CmmKomonsakiInfo(0).Address1)
                    HtsCommon.SetNValue(txtAddress2, M_CmmKomonsakiInfo(0).Address2)
                    UIUtil.SetResultTextState(txtAddress1, UIUtil.TextState.Result)
                Else
                    UIUtil.SetResultTextState(txtAddress1, UIUtil.TextState.CommonTextEdit)
                End If
            ElseIf txtShimei.Focused Then
                If IsDBNull(M_CmmKomonsakiInfo(0).KomonsakiName) = True Then
                    txtShimei.Text = ""
                Else
                    txtShimei.Text = M_CmmKomonsakiInfo(0).KomonsakiName
                End If
            ElseIf txtFurigana.Focused Then
                If IsDBNull(M_CmmKomonsakiInfo(0).KomonsakiNameFurigana) = True Then
                    txtFurigana.Text = ""
                Else
                    txtFurigana.Text = M_CmmKomonsakiInfo(0).KomonsakiNameFurigana
                End If
            ElseIf txtNofushoHonzeiKingaku.Focused Then
                ' The amount is not copied from client info. With overwrite off, it is
                ' recalculated by HtsNofushoCalc instead.
                If txtNofushoHonzeiKingaku.IsOverWrite = False Then
                    Me.HtsNofushoCalc()
                End If
            ElseIf Me.ActiveControl.Name.Equals(txtTel.Name) Then
                ' With overwrite on, the phone number stored in common data (NNofushoTel) is
                ' shown. With it off, client Tel1 is shown and also written back to NNofushoTel,
                ' so the stored value matches the screen.
                If txtTel.IsOverWrite Then
                    Dim M_HtsB010COmmonData As HtsB010CommonData.M_HtsB010CommonDataTable
                    M_HtsB010COmmonData = HtsNofushoOutputData.HtsB010CommonData.M_HtsB010Common
                    HtsCommon.SetNValue(
                        txtTel,
                        M_HtsB010COmmonData(0).NNofushoTel)
                Else
                    HtsCommon.SetNValue(
                        txtTel,
                        M_CmmKomonsakiInfo(0).NTel1)
                    HtsNofushoOutputData.HtsB010CommonData.M_HtsB010Common(0).NNofushoTel =
                        M_CmmKomonsakiInfo(0).NTel1
                End If
            End If

        Catch ex As Exception
            ' Any exception, such as a missing row, is swallowed after this message.
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Validated
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtNofushoZeimushoName_Validated(sender As Object, e As EventArgs) _
        Handles txtNofushoZeimushoName.Validated
        Try
            ' Modified is set only by a user edit. Clearing it afterwards stops a later Validated
            ' with no new edit from running the lookup again.
            If txtNofushoZeimushoName.Modified Then
                Me.SetInyoZeimushoNumber()

                txtNofushoZeimushoName.Modified = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("Validated 時にエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 該当無し
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optGaitouNashi_CheckedChanged(sender As Object, e As EventArgs) _
        Handles optGaitouNashi.CheckedChanged
        ' Only the selected option keeps TabStop, so the Tab key enters the group at the checked
        ' button.
        If optGaitouNashi.Checked = True Then
            optGaitouNashi.TabStop = True
            optFunofu.TabStop = False
            optMusinkoku.TabStop = False
            optKasyosinkoku.TabStop = False
        End If

    End Sub

    ''' <summary>
    ''' 不納付0／調定済
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optFunofu_CheckedChanged(sender As Object, e As EventArgs) _
        Handles optKasyosinkoku.CheckedChanged
        ' Gives the tab stop to optFunofu alone when it is the checked option.
        If optFunofu.Checked = True Then
            optGaitouNashi.TabStop = False
            optFunofu.TabStop = True
            optMusinkoku.TabStop = False
            optKasyosinkoku.TabStop = False
        End If
    End Sub

    ''' <summary>
    ''' 無申告0／調定済
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optMusinkoku_CheckedChanged(sender As Object, e As EventArgs) _
        Handles optFunofu.CheckedChanged
        ' Gives the tab stop to optMusinkoku alone when it is the checked option.
        If optMusinkoku.Checked = True Then
            optGaitouNashi.TabStop = False
            optFunofu.TabStop = False
            optMusinkoku.TabStop = True
            optKasyosinkoku.TabStop = False
        End If
    End Sub

    ''' <summary>
    ''' 過少申告0／調定済
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optKasyosinkoku_CheckedChanged(sender As Object, e As EventArgs) _
        Handles optMusinkoku.CheckedChanged
        ' Gives the tab stop to optKasyosinkoku alone when it is the checked option.
        If optKasyosinkoku.Checked = True Then
            optGaitouNashi.TabStop = False
            optFunofu.TabStop = False
            optMusinkoku.TabStop = False
            optKasyosinkoku.TabStop = True
        End If
    End Sub

    ''' <summary>
    ''' txtNofushoFromNoki_Leave
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtNofushoFromNoki_Leave(sender As Object, e As EventArgs) _
        Handles txtNofushoFromNoki.Leave, txtNofushoToNoki.Leave
        ' Leaving either end of the period clears the errors on both ends, because a range error
        ' may be flagged on either field.
        txtNofushoToNoki.ClearError() '期間終了
        txtNofushoFromNoki.ClearError() '期間開始
    End Sub

    ''' <summary>
    ''' linNofusho6_GotFocus
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub linNofusho6_GotFocus(sender As Object, e As EventArgs) _
        Handles linNofusho6.GotFocus
        ' Focus that reaches this line control is passed straight on to the confirm button, so the
        ' line never keeps focus.
        btnAffirmation.Focus()
    End Sub

    ''' <summary>
    ''' Enter
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ResultTextEditor_Enter(sender As Object, e As EventArgs) _
        Handles txtNofushoZeimushoNumber.Enter
        Try
            ' F5 is enabled only while the tax office number field has focus. The Leave handler
            ' below turns it off again, so the two must stay paired.
            Me.SetEnabledF5Key(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("Enter 時にエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Leave
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ResultTextEditor_Leave(sender As Object, e As EventArgs) _
        Handles txtNofushoZeimushoNumber.Leave
        Try
            Me.SetEnabledF5Key(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("Leave 時にエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' OverWriteCheckedChanged
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtNofushoZeimushoNumber_OverWriteCheckedChanged() _
        Handles txtNofushoZeimushoNumber.OverWriteCheckedChanged
        Try
            ' Same guard as above: toggles raised while the form loads data are ignored.
            If Me.IsSettingData Then
                Exit Sub
            End If
            If Me.txtNofushoZeimushoNumber.IsOverWrite = False Then
                Me.SetInyoZeimushoNumber()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("OverWriteCheckedChanged 時にエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    '''引用の税務署番号をセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetInyoZeimushoNumber()
        ' The overwrite check is repeated here, so callers may call this method without checking.
        ' A number the user has overwritten is never replaced.
        If Me.txtNofushoZeimushoNumber.IsOverWrite = False Then
            ' The gateway may return Nothing, and the result is stored as it is.
            Dim inyoZeimushoNumber As String 'NULLになる事もあるので
            ' The lookup takes the current office name and number. The last argument, False, is
            ' the must flag named in the trailing comment.
            inyoZeimushoNumber = _
                New FwkCmmZeimushoLogicGW().GetZeimushoNumber(
                    UserContext, Me.txtNofushoZeimushoName.Text, Me.txtNofushoZeimushoNumber.Text,
                    Me.txtNofushoZeimushoNumber.IsOverWrite, False) 'snacZeimushoNumberMustFlag:=False）
            ' The result goes to DBValue rather than Text, so a Nothing result reaches the field
            ' as it was returned.
            txtNofushoZeimushoNumber.DBValue = inyoZeimushoNumber
        End If
    End Sub
End Class
