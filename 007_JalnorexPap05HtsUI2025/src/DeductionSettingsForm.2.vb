' Runs one page of the input screens: entering the page loads the data and sets up the function
' keys, and leaving it checks the date ranges, writes the screen back and recalculates. Each
' numeric, date or checkbox edit calls CalcBeppyo once the control validates. Seven editors have
' an overwrite mode that F5 toggles, and F5 is enabled only while one of them has focus.
' IsSettingData blocks recalculation while values are being loaded. isHojinKojinRendoKbn is read
' on page entry and decides whether txtKimatsuShihonkinGaku triggers a recalculation.
' PageBeforeSelect always runs PageCheck before PageSave.
Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.Input
Partial Public Class frmHtsC06x05x06x03
    Inherits frmHtsTreePageBase

#Region "プライベート変数"
    ''' <summary>
    '''  [互換性のため・申告書入力ベースフォームのみ]申告書入力データへのアクセスを行うプロパティ
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData() As Jalnorex.Pap05.Hts.Data2025.HtsShinkokushoInputData
        Get
            ' Returns the base class's HtsData unchanged, so this property and HtsData give the
            ' same value.
            Return HtsData
        End Get
    End Property
#End Region


#Region "インスタンス変数"
    ''' <summary>
    ''' GetData runs before CalcControl, so CalcControl only starts after the on-screen values have
    ''' been written back.
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean
        Try

            GetData()

            CalcControl()
        Catch ex As Exception
            ' An exception from either step ends in this message box and does not propagate to the
            ' caller.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    ''' <summary>
    ''' True means an input error, not success, and PageBeforeSelect relies on that. When every
    ''' check passes, the function reaches its end and returns the Boolean default False.
    ''' </summary>
    Protected Overrides Function PageCheck() As Boolean

        ' A failed Validate stops here, before earlier error marks are cleared or any date pair is
        ' checked.
        If Not Me.Validate() Then
            Return True
        End If
        MyBase.ClearErrorField(Me)

        ' The three date pairs are checked in order and the first failure returns at once. For
        ' example, if this pair passes but the previous-year pair fails, the third pair is never
        ' checked.
        If DateErrorCheck(Me.txtHikakuJigyoNendoFrom, Me.txtHikakuJigyoNendoTo) Then
            Return True
        End If

        If DateErrorCheck(Me.txtZenJigyoNendoJigyoNendoFrom, Me.txtZenJigyoNendoJigyoNendoTo) Then
            Return True
        End If

        If DateErrorCheck(Me.txtTokuteiKikanJigyoNendoFrom, Me.txtTokuteiKikanJigyoNendoTo) Then
            Return True
        End If
    End Function


    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ' The check comes before the save, so input that PageCheck rejects never reaches
            ' PageSave.
            If PageCheck() Then
                '入力エラー
                Return True
            End If
            'チェックOKならデータ反映
            PageSave()

            ' F8 stays disabled and without a caption while the page is away. PageAfterSelect and
            ' a cancelled PageCloseAfter restore it.
            UclBaseFunction.F8Enabled = False
            UclBaseFunction.F8KeyText = String.Empty
            '上書きチェックボックス
            Me.SetF9KeyDisable()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function
    Protected Overrides Sub PageAfterSelect()
        Try
            ' The flag stays True for the whole load sequence below and is cleared at the end of
            ' the normal path.
            Me.isPageAfterSelect = True

            '連結判定
            Call HtsCommon.CalcHtsAllNoLimitCheck(Me.UserContext, ShinkokushoInputData)

            'ヘッダーの表示
            isHojinKojinRendoKbn = ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0).HojinKojinRendoKbn
            ' The value comes from the first relation entry (index 0) and is stored in the field
            ' before SetIsHojinKojinRendoKbn runs. NumericEditor_Validated reads the same field
            ' later.
            Me.SetIsHojinKojinRendoKbn()

            SetData()

            '法人税別表5（注：引用しない場合、手入力不可）

            UclBaseFunction.F8Enabled = True
            ' vbCrLf splits the F8 caption over two lines, and it matches the caption set in
            ' PageCloseAfter.
            UclBaseFunction.F8KeyText = "法人税" + vbCrLf + "別表引用"
            '上書きチェックボックス
            Me.SetF9KeyEnable()

            'LBL側のスキップコントロールを修正
            UIUtil.SetEnable(lblHikazeiGasKyokyugyoGaku1, False)
            ' Two labels are disabled through UIUtil.SetEnable, and the others have Enabled set
            ' directly.
            UIUtil.SetEnable(lblHikazeiGasKyokyugyoGaku2, False)
            lblHikazeiGasKyokyugyoGaku3.Enabled = False
            lblHikazeiGasKyokyugyoGaku4.Enabled = False
            lblHikazeiGasKyokyugyoGakuNo.Enabled = False

            UIUtil.SetEnable(lblHikazeiGasKyokyugyoJyugyoshasu1, False)
            UIUtil.SetEnable(lblHikazeiGasKyokyugyoJyugyoshasu2, False)
            lblHikazeiGasKyokyugyoJyugyoshasuNo.Enabled = False

            ' Focus goes to txtKimatsuJughoinSu after the data and keys are set up.
            txtKimatsuJughoinSu.Focus()

            Me.isPageAfterSelect = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Only a cancelled close calls the base method and restores F8. A close without cancel does
    ''' nothing here.
    ''' </summary>
    Public Overrides Sub PageCloseAfter(ByVal isCancel As Boolean)
        If (isCancel = True) Then
            MyBase.PageCloseAfter(isCancel)
            UclBaseFunction.F8Enabled = True
            UclBaseFunction.F8KeyText = "法人税" + vbCrLf + "別表引用"

        End If
    End Sub
#End Region

    ''' <summary>
    ''' F5 is enabled only while focus is in one of the seven overwrite editors. The matching Leave
    ''' handler turns it off, and the F5 handler checks this flag.
    ''' </summary>
    Private Sub UwagakiControl_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKeizokuKoyoshaKyuyoShikyuZokaRate.Enter, txtKoyoshaKyuyoShikyuZokaRate.Enter, txtHikakuKoyoshaKyuyoGaku.Enter,
        txtKeizokuKoyoshaHikakuKyuyoGaku.Enter, txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Enter, txtHikazeiKojogaku.Enter, txtFukakachiKojogaku.Enter
        Try
            UclBaseFunction.F5Enabled = True
            UclBaseFunction.F5KeyText = "上書切替"

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub UwagakiControl_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKeizokuKoyoshaKyuyoShikyuZokaRate.Leave, txtKoyoshaKyuyoShikyuZokaRate.Leave, txtHikakuKoyoshaKyuyoGaku.Leave,
        txtKeizokuKoyoshaHikakuKyuyoGaku.Leave, txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Leave, txtHikazeiKojogaku.Leave, txtFukakachiKojogaku.Leave
        Try
            ' The F5 caption is cleared together with the flag, so the key shows nothing once
            ' focus leaves these editors.
            UclBaseFunction.F5Enabled = False
            UclBaseFunction.F5KeyText = String.Empty

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub txtKeizokuKoyoshaKyuyoShikyuZokaRate_OverWriteCheckedChanged() Handles txtKeizokuKoyoshaKyuyoShikyuZokaRate.OverWriteCheckedChanged
        Try
            ' Nothing happens while values are being loaded or when overwrite has just been turned
            ' on. A recalculation runs only when the field leaves overwrite mode.
            If IsSettingData OrElse txtKeizokuKoyoshaKyuyoShikyuZokaRate.IsOverWrite Then
                Return
            End If

            'UwagakiControlが上書きチェックONの場合ここに来ない
            CalcBeppyo()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub txtKoyoshaKyuyoShikyuZokaRate_OverWriteCheckedChanged() Handles txtKoyoshaKyuyoShikyuZokaRate.OverWriteCheckedChanged
        Try
            ' Same rule as the handler above, for txtKoyoshaKyuyoShikyuZokaRate.
            If IsSettingData OrElse txtKoyoshaKyuyoShikyuZokaRate.IsOverWrite Then
                Return
            End If

            'UwagakiControlが上書きチェックONの場合ここに来ない
            CalcBeppyo()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub txtHikakuKoyoshaKyuyoGaku_OverWriteCheckedChanged() Handles txtHikakuKoyoshaKyuyoGaku.OverWriteCheckedChanged
        Try
            ' Same rule: recalculation runs only when overwrite is off and no data is loading.
            If IsSettingData OrElse txtHikakuKoyoshaKyuyoGaku.IsOverWrite Then
                Return
            End If
            CalcBeppyo()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub txtKeizokuKoyoshaHikakuKyuyoGaku_OverWriteCheckedChanged() Handles txtKeizokuKoyoshaHikakuKyuyoGaku.OverWriteCheckedChanged
        Try
            ' Same rule, for txtKeizokuKoyoshaHikakuKyuyoGaku.
            If IsSettingData OrElse txtKeizokuKoyoshaHikakuKyuyoGaku.IsOverWrite Then
                Return
            End If
            CalcBeppyo()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku_OverWriteCheckedChanged() Handles txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.OverWriteCheckedChanged
        Try
            ' Same rule, for txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.
            If IsSettingData OrElse txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.IsOverWrite Then
                Return
            End If
            CalcBeppyo()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub txtHikazeiKojogaku_OverWriteCheckedChanged() Handles txtHikazeiKojogaku.OverWriteCheckedChanged
        Try
            ' Same rule, for txtHikazeiKojogaku.
            If IsSettingData OrElse txtHikazeiKojogaku.IsOverWrite Then
                Return
            End If
            CalcBeppyo()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub txtFukakachiKojogaku_OverWriteCheckedChanged() Handles txtFukakachiKojogaku.OverWriteCheckedChanged
        Try
            ' Same rule, for txtFukakachiKojogaku.
            If IsSettingData OrElse txtFukakachiKojogaku.IsOverWrite Then
                Return
            End If
            CalcBeppyo()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' バリデート用(UwagakiControlのみ)
    ''' </summary>
    Private Sub UwagakiControl_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKeizokuKoyoshaKyuyoShikyuZokaRate.Validated, txtKoyoshaKyuyoShikyuZokaRate.Validated, txtHikakuKoyoshaKyuyoGaku.Validated,
        txtKeizokuKoyoshaHikakuKyuyoGaku.Validated, txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Validated, txtHikazeiKojogaku.Validated, txtFukakachiKojogaku.Validated
        Try
            ' The sender is cast to JalnorexResultNumericEditor. All seven overwrite editors must
            ' be of that type. Any other type throws here and the error is only shown in a
            ' message.
            Dim targetCntl As JalnorexNumericEditor = CType(sender, JalnorexResultNumericEditor)

            ' Modified marks an edit since the last calculation. Clearing it after CalcBeppyo
            ' means validating again with no new edit does not recalculate.
            If targetCntl.Modified = True Then
                '計算
                CalcBeppyo()

                targetCntl.Modified = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' バリデート用
    ''' </summary>
    Private Sub NumericEditor_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHikazeiShotokukazeiJyugyoshasu.Validated, txtHikazeiJyugyoshasu.Validated,
        txtHikazeiShotokukazeiJigyogaku.Validated, txtHikazeiShunyukazeiJyugyoshasu.Validated, txtHikazeiShunyukazeiJigyogaku.Validated, txtKimatsuShihonkinGaku.Validated,
        txtKoyoAnteiJoseiKingaku.Validated, txtKokunaiKoyoshaKyuyoGaku.Validated, txtKyuyoShiharaiKinGaku.Validated, txtHikakuJigyoTsukisuBunbo.Validated, txtHikakuKoyoAnteiJoseiKingaku.Validated,
        txtHikakuKoyoAnteiJoseiKingakuSoto.Validated, txtHikakuKyuyoShiharaiKinGakuSoto.Validated, txtHikakuKyuyoShiharaiKinGaku.Validated, txtHikakuKokunaiKyuyoShikyuGakuSoto.Validated,
        txtHikakuKokunaiKyuyoShikyuGaku.Validated, txtTokuteiKoyoAnteiJoseiGaku.Validated, txtZenJigyoNendoKoyoAnteiJoseiGaku.Validated, txtTekiyoKoyoAnteiJoseiGaku.Validated,
        txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.Validated, txtTekiyoKoyoshaKyuyoShikyuGaku.Validated, txtTokuteiKikanJigyoNendoTsukisuBunbo.Validated, txtTokuteiKyuyoTashaShiharaiGaku.Validated,
        txtTokuteiKoyoshaKyuyoShikyuGaku.Validated, txtZenJigyoNendoKyuyoTashaShiharaiGaku.Validated, txtTekiyoKyuyoTashaShiharaiGaku.Validated, txtKimatsuJughoinSu.Validated

        Try
            ' When isHojinKojinRendoKbn is True, this editor never triggers a calculation, and its
            ' Modified flag is left as it is.
            If sender Is txtKimatsuShihonkinGaku AndAlso isHojinKojinRendoKbn Then
                Return
            End If

            ' Every editor this handler handles must be a JalnorexNumericEditor, or the cast
            ' throws and only the message box reports it.
            Dim targetCntl As JalnorexNumericEditor = CType(sender, JalnorexNumericEditor)

            If targetCntl.Modified = True Then
                '計算
                CalcBeppyo()

                ' Same reset as in UwagakiControl_Validated: one calculation for each edit.
                targetCntl.Modified = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' There is no Modified check here, so each validation of any of the six date editors
    ''' recalculates, even when the date did not change.
    ''' </summary>
    Private Sub DateTimeEditor_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtZenJigyoNendoJigyoNendoFrom.Validated, txtHikakuJigyoNendoFrom.Validated,
            txtHikakuJigyoNendoTo.Validated, txtZenJigyoNendoJigyoNendoTo.Validated, txtTokuteiKikanJigyoNendoFrom.Validated, txtTokuteiKikanJigyoNendoTo.Validated
        Try
            CalcBeppyo()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub chkMultiStakeHolderKbn_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkMultiStakeHolderKbn.CheckedChanged
        Try
            ' Checkbox changes made while data is being loaded do not trigger a recalculation.
            If Me.IsSettingData Then
                Return
            End If

            Call CalcBeppyo()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub DeductionSettingsForm_F5KeyDown() Handles Me.F5KeyDown
        Try

            ' F5 can be pressed with focus anywhere, so the flag set by UwagakiControl_Enter
            ' limits toggling to the seven overwrite editors.
            If UclBaseFunction.F5Enabled = False Then
                Return
            End If

            ' The active control is matched by Name. Any other control falls through the Select
            ' Case and nothing changes. Each toggle flips IsOverWrite, and the
            ' OverWriteCheckedChanged handlers above recalculate only when it ends up off.
            Select Case ActiveControl.Name
                Case txtKeizokuKoyoshaKyuyoShikyuZokaRate.Name
                    txtKeizokuKoyoshaKyuyoShikyuZokaRate.IsOverWrite = Not (txtKeizokuKoyoshaKyuyoShikyuZokaRate.IsOverWrite)
                Case txtKoyoshaKyuyoShikyuZokaRate.Name
                    txtKoyoshaKyuyoShikyuZokaRate.IsOverWrite = Not (txtKoyoshaKyuyoShikyuZokaRate.IsOverWrite)
                Case txtHikakuKoyoshaKyuyoGaku.Name
                    txtHikakuKoyoshaKyuyoGaku.IsOverWrite = Not (txtHikakuKoyoshaKyuyoGaku.IsOverWrite)
                Case txtKeizokuKoyoshaHikakuKyuyoGaku.Name
                    txtKeizokuKoyoshaHikakuKyuyoGaku.IsOverWrite = Not (txtKeizokuKoyoshaHikakuKyuyoGaku.IsOverWrite)
                Case txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Name
                    txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.IsOverWrite = Not (txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.IsOverWrite)
                Case txtHikazeiKojogaku.Name
                    txtHikazeiKojogaku.IsOverWrite = Not (txtHikazeiKojogaku.IsOverWrite)
                Case txtFukakachiKojogaku.Name
                    txtFukakachiKojogaku.IsOverWrite = Not (txtFukakachiKojogaku.IsOverWrite)
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
