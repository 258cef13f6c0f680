' Handles the events of an input form that is split across partial class files. Some fields hold
' values the user can either type or have filled from the first M_CmmKomonsakiInfo row of
' HtsNofushoOutputData. While focus is in one of these fields, F5 is enabled and flips that
' field's IsOverWrite flag. When the flag changes and is off, the stored value is written back
' into the field. Amount fields call NofushoCalc when their edited value is validated, and the tax
' office name fills in the office number through SetInyoZeimushoNumber.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025.CmmKomonsakiInfoData


Partial Public Class frmHtsNofushoChihoHojinZeiInput
    Inherits frmHtsTreePageBase2

#Region "イベントハンドラ"

    ''' <summary>
    ''' 期間変更時の処理
    ''' </summary>
    Private Sub ChihoNofushoNoki_Leave(sender As Object, e As EventArgs) Handles txtChihoNofushoToNoki.Leave, txtChihoNofushoFromNoki.Leave
        ' Leaving either period field clears the error marks on both fields, so an error flagged
        ' on the pair goes away once the user moves off either one.
        Try
            Me.txtChihoNofushoFromNoki.ClearError()
            Me.txtChihoNofushoToNoki.ClearError()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 計算項目がValidatedされた時の処理
    ''' </summary>
    Private Sub CalcControl_Validated(sender As Object, e As EventArgs) Handles txtChihoNofushoHonzeiKingaku.Validated, txtChihoNofushoRishigaku.Validated, txtChihoNofushoEntaigaku.Validated, txtChihoNofushoJukazeiKingaku.Validated, txtChihoNofushoKasanzeiZeigaku.Validated
        Try
            ' The cast holds because this handler is attached only to the GrapeCity edit controls
            ' listed in its Handles clause.
            Dim ctlBase As GrapeCity.Win.Input.EditBase = CType(sender, GrapeCity.Win.Input.EditBase)
            ' The calculation runs only when the user changed the value. Resetting Modified
            ' afterwards stops a later Validated without a new edit from recalculating again.
            If ctlBase.Modified Then
                NofushoCalc(False)
                ctlBase.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#Region "項目Enter/Leave"

    Private Sub ResultControl_Enter(sender As Object, e As EventArgs) Handles txtChihoNofushoHonzeiKingaku.Enter, txtChihoNofushoName.Enter, txtChihoNofushoFurigana.Enter, txtChihoNofushoTel.Enter _
    , txtChihoNofushoAddress1.Enter, txtChihoNofushoAddress2.Enter, txtChihoNofushoZeimushoName.Enter, txtChihoNofushoZeimushoNumber.Enter, txtChihoNofushoSeiriNumber.Enter
        Try
            ' F5 is enabled only while focus is in one of these nine fields. The Leave handler
            ' turns it off again, and the guard in F5KeyDown then ignores the key elsewhere.
            UclBaseFunction.F5Enabled = True
            UclBaseFunction.F5KeyText = "上書切替"
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub ResultControl_Leave(sender As Object, e As EventArgs) Handles txtChihoNofushoHonzeiKingaku.Leave, txtChihoNofushoName.Leave, txtChihoNofushoFurigana.Leave, txtChihoNofushoTel.Leave _
    , txtChihoNofushoAddress1.Leave, txtChihoNofushoAddress2.Leave, txtChihoNofushoZeimushoName.Leave, txtChihoNofushoZeimushoNumber.Leave, txtChihoNofushoSeiriNumber.Leave
        Try
            UclBaseFunction.F5Enabled = False
            UclBaseFunction.F5KeyText = String.Empty
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' 項目の上書き切替をした際の処理
    ''' </summary>
    Private Sub ResultControl_OverWriteCheckedChanged() Handles txtChihoNofushoHonzeiKingaku.OverWriteCheckedChanged, txtChihoNofushoName.OverWriteCheckedChanged, txtChihoNofushoFurigana.OverWriteCheckedChanged, txtChihoNofushoTel.OverWriteCheckedChanged _
        , txtChihoNofushoAddress1.OverWriteCheckedChanged, txtChihoNofushoAddress2.OverWriteCheckedChanged, txtChihoNofushoZeimushoName.OverWriteCheckedChanged, txtChihoNofushoZeimushoNumber.OverWriteCheckedChanged, txtChihoNofushoSeiriNumber.OverWriteCheckedChanged
        Try
            ' Nothing is restored when there is no output data or while isSettingData is True.
            ' This keeps flag changes made during loading from overwriting the loaded values.
            If IsNothing(Me.HtsNofushoOutputData) Then Exit Sub
            If isSettingData Then Exit Sub
            ' The default values come from row 0. If that table has no rows, the index throws and
            ' the catch shows the error message.
            Dim dtlInfoRow As M_CmmKomonsakiInfoRow = Me.HtsNofushoOutputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0)
            ' The handler has no sender, so it finds the field through ActiveControl. This is the
            ' same control that F5KeyDown toggles.
            Select Case Me.ActiveControl.Name
                Case txtChihoNofushoZeimushoName.Name
                    ' When overwrite is turned off, the field goes back to the stored name and the
                    ' office number is derived again from it. When overwrite is turned on, the
                    ' typed value stays as it is.
                    If Not txtChihoNofushoZeimushoName.IsOverWrite Then
                        Call HtsCommon.SetNValue(txtChihoNofushoZeimushoName, dtlInfoRow.NTeishutsusakiZeimushoName)
                        Call SetInyoZeimushoNumber()
                    End If
                Case txtChihoNofushoZeimushoNumber.Name
                    ' With overwrite off, the number is not read from the row. It is derived again
                    ' by SetInyoZeimushoNumber.
                    If Not txtChihoNofushoZeimushoNumber.IsOverWrite Then Call SetInyoZeimushoNumber()
                Case txtChihoNofushoSeiriNumber.Name
                    If Not txtChihoNofushoSeiriNumber.IsOverWrite Then Call HtsCommon.SetNValue(txtChihoNofushoSeiriNumber, dtlInfoRow.NSeiriCode)
                Case txtChihoNofushoTel.Name
                    If Not txtChihoNofushoTel.IsOverWrite Then Call HtsCommon.SetNValue(txtChihoNofushoTel, dtlInfoRow.NTel1)
                Case txtChihoNofushoAddress1.Name
                    ' The two address lines share one overwrite state. Copying the flag keeps them
                    ' equal, and both lines are restored together.
                    Me.txtChihoNofushoAddress2.IsOverWrite = Me.txtChihoNofushoAddress1.IsOverWrite
                    If Not txtChihoNofushoAddress1.IsOverWrite Then
                        Call HtsCommon.SetNValue(txtChihoNofushoAddress1, dtlInfoRow.NAddress1)
                        Call HtsCommon.SetNValue(txtChihoNofushoAddress2, dtlInfoRow.NAddress2)
                    End If
                Case txtChihoNofushoAddress2.Name
                    Me.txtChihoNofushoAddress1.IsOverWrite = Me.txtChihoNofushoAddress2.IsOverWrite
                    If Not txtChihoNofushoAddress2.IsOverWrite Then
                        Call HtsCommon.SetNValue(txtChihoNofushoAddress1, dtlInfoRow.NAddress1)
                        Call HtsCommon.SetNValue(txtChihoNofushoAddress2, dtlInfoRow.NAddress2)
                    End If
                Case txtChihoNofushoName.Name
                    If Not txtChihoNofushoName.IsOverWrite Then Call HtsCommon.SetNValue(txtChihoNofushoName, dtlInfoRow.NKomonsakiName)
                Case txtChihoNofushoFurigana.Name
                    If Not txtChihoNofushoFurigana.IsOverWrite Then Call HtsCommon.SetNValue(txtChihoNofushoFurigana, dtlInfoRow.NKomonsakiNameFurigana)
                Case txtChihoNofushoHonzeiKingaku.Name
                    ' The amount is not restored from the row. It is recomputed by NofushoCalc.
                    If Not txtChihoNofushoHonzeiKingaku.IsOverWrite Then Call NofushoCalc(False)
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub txtChihoNofushoZeimushoName_Validated(sender As Object, e As EventArgs) Handles txtChihoNofushoZeimushoName.Validated
        Try
            ' The office number is derived again only after the user edits the name. Clearing
            ' Modified keeps a later validation without an edit from resetting a number the user
            ' changed.
            If Me.txtChihoNofushoZeimushoName.Modified Then
                Call SetInyoZeimushoNumber()
                Me.txtChihoNofushoZeimushoName.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#End Region

#Region "共通関数"
    ''' <summary>
    ''' F5上書き切替処理
    ''' </summary>
    Private Sub frmHtsNofushoChihoHojinZeiInput_F5KeyDown() Handles Me.F5KeyDown
        Try
            ' F5 does nothing unless focus entered one of the toggleable fields, since only
            ' ResultControl_Enter enables it.
            If Not UclBaseFunction.F5Enabled Then Exit Sub
            Select Case Me.ActiveControl.Name
                Case txtChihoNofushoZeimushoName.Name
                    Me.txtChihoNofushoZeimushoName.IsOverWrite = Not Me.txtChihoNofushoZeimushoName.IsOverWrite
                Case txtChihoNofushoZeimushoNumber.Name
                    Me.txtChihoNofushoZeimushoNumber.IsOverWrite = Not Me.txtChihoNofushoZeimushoNumber.IsOverWrite
                Case txtChihoNofushoSeiriNumber.Name
                    Me.txtChihoNofushoSeiriNumber.IsOverWrite = Not Me.txtChihoNofushoSeiriNumber.IsOverWrite
                Case txtChihoNofushoTel.Name
                    Me.txtChihoNofushoTel.IsOverWrite = Not Me.txtChihoNofushoTel.IsOverWrite
                ' Both address flags are flipped whichever line has focus. For example, if both
                ' are False, both become True, so the pair stays in step.
                Case txtChihoNofushoAddress1.Name, txtChihoNofushoAddress2.Name
                    Me.txtChihoNofushoAddress1.IsOverWrite = Not Me.txtChihoNofushoAddress1.IsOverWrite
                    Me.txtChihoNofushoAddress2.IsOverWrite = Not Me.txtChihoNofushoAddress2.IsOverWrite
                Case txtChihoNofushoName.Name
                    Me.txtChihoNofushoName.IsOverWrite = Not Me.txtChihoNofushoName.IsOverWrite
                Case txtChihoNofushoFurigana.Name
                    Me.txtChihoNofushoFurigana.IsOverWrite = Not Me.txtChihoNofushoFurigana.IsOverWrite
                Case txtChihoNofushoHonzeiKingaku.Name
                    Me.txtChihoNofushoHonzeiKingaku.IsOverWrite = Not Me.txtChihoNofushoHonzeiKingaku.IsOverWrite

            End Select
        Catch ex As Exception
            ' This handler reports failures with its own message for function-key processing
            ' instead of the general screen-error message.
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region
End Class
