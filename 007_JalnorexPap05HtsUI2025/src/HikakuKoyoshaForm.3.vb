' Validates the page's date ranges before the user leaves the tab, recalculates and reloads the
' data when the tab is selected, and reruns the schedule calculation (CalcBeppyo) whenever an
' amount or date editor is changed. The handlers share two pieces of state. IsSettingData is
' raised only while PageAfterSelect runs SetData, so the OverWriteCheckedChanged handler does not
' recalculate during loading. UclBaseFunction.F5Enabled is switched on by the Enter handler and
' off by the Leave handler of the overwrite-capable result fields, and MyF5KeyDown acts only while
' it is on.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Common.Constants
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.Data2025.HtsEntities
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsServiceGateway

Partial Public Class frmHtsB06x24f1
    Inherits frmHtsTreePageBase

#Region "<項目チェック>"
    ''' <summary>
    ''' 項目チェック
    ''' </summary>
    ''' <returns>True:エラーあり、False:エラーなし</returns>
    Protected Overrides Function PageCheck() As Boolean

        '基底クラスの共通チェック
        If MyBase.PageCheck Then
            ' When the shared checks fail, the form-specific checks are skipped and
            ' ClearErrorField is not called, so errors marked by the base class stay visible.
            Return True
        End If

        'エラー項目クリア
        MyBase.ClearErrorField(Me)

        '相関チェック
        If DateErrorCheck(txtHikakuKoyoshaJigyoNendoFrom, txtHikakuKoyoshaJigyoNendoTo) Then
            ' DateErrorCheck takes a From/To editor pair and returns True on error. The pairs are
            ' checked in a fixed order and the first failing pair ends the check, so at most one
            ' range error is reported per call.
            Return True
        End If
        ' Same From/To check as above. It runs only if every earlier pair passed.
        If DateErrorCheck(txtZenJigyoNendoJigyoNendoFrom, txtZenJigyoNendoJigyoNendoTo) Then
            Return True
        End If

        ' Same From/To check, reached only when the previous pairs passed.
        If DateErrorCheck(txtTokuteiKikanJigyoNendoFrom, txtTokuteiKikanJigyoNendoTo) Then
            Return True
        End If

        ' Checks the numbered pairs 1 and 2 of the HikakuKyoiku ranges, in that order.
        If DateErrorCheck(txtHikakuKyoikuJigyoNendoFrom1, txtHikakuKyoikuJigyoNendoTo1) Then
            Return True
        End If
        If DateErrorCheck(txtHikakuKyoikuJigyoNendoFrom2, txtHikakuKyoikuJigyoNendoTo2) Then
            Return True
        End If

        ' Checks the ten numbered JigyoNendo pairs from 1 to 10 in sequence. A failure in pair n
        ' leaves pairs n+1 to 10 unchecked until it is corrected.
        If DateErrorCheck(txtJigyoNendoFrom1, txtJigyoNendoTo1) Then
            Return True
        End If
        If DateErrorCheck(txtJigyoNendoFrom2, txtJigyoNendoTo2) Then
            Return True
        End If
        If DateErrorCheck(txtJigyoNendoFrom3, txtJigyoNendoTo3) Then
            Return True
        End If

        If DateErrorCheck(txtJigyoNendoFrom4, txtJigyoNendoTo4) Then
            Return True
        End If

        If DateErrorCheck(txtJigyoNendoFrom5, txtJigyoNendoTo5) Then
            Return True
        End If

        If DateErrorCheck(txtJigyoNendoFrom6, txtJigyoNendoTo6) Then
            Return True
        End If

        If DateErrorCheck(txtJigyoNendoFrom7, txtJigyoNendoTo7) Then
            Return True
        End If

        If DateErrorCheck(txtJigyoNendoFrom8, txtJigyoNendoTo8) Then
            Return True
        End If

        If DateErrorCheck(txtJigyoNendoFrom9, txtJigyoNendoTo9) Then
            Return True
        End If

        If DateErrorCheck(txtJigyoNendoFrom10, txtJigyoNendoTo10) Then
            Return True
        End If

        ' Reached only when the base check and all fifteen range pairs pass.
        Return False

    End Function
#End Region

#Region "<ページ離脱前処理>"
    ''' <summary>
    ''' ページを離れる前の処理
    ''' </summary>
    ''' <returns>True:エラーあり、False:エラーなし</returns>
    Protected Overrides Function PageBeforeSelect() As Boolean

        ' The return value follows the same True-means-error convention as PageCheck. On success
        ' the Try block ends without a Return, and a VB Boolean function then returns its default
        ' value, False.
        Try
            '項目チェック
            If PageCheck() Then
                '項目チェックエラー
                Return True
            End If

            'セッションへ保存 
            PageSave()
            ' Saving happens only after PageCheck passes, so data that fails validation is never
            ' written to the session. F9 is disabled here and enabled again at the end of
            ' PageAfterSelect.
            SetF9KeyDisable()
        Catch ex As Exception
            ' An unexpected exception is shown to the user and reported as an error (True), the
            ' same as a validation failure.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return True
        End Try

    End Function
#End Region

#Region "<ページ選択時処理>"
    ''' <summary>
    ''' ページを選択後の処理
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        ' The order matters. The full calculation runs first so that SetData displays recalculated
        ' values. IsSettingData brackets SetData so that overwrite-state changes made while
        ' loading do not trigger CalcBeppyo. F9 is enabled only after loading finishes.
        Try
            '計算処理
            HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)

            'ボタン初期化処理
            SetEnabled()

            'データセットフラグを立てる
            IsSettingData = True

            'データセット
            SetData()

            'データセットフラグを寝かせる
            IsSettingData = False

            'F9キー有効処理
            SetF9KeyEnable()

            'コントロール
            txtKoyoshaKokunaiKyuyoShiharaiGaku.Focus()

        Catch ex As Exception
            ' Errors are only displayed; the sub has no result, so the page stays selected with
            ' whatever was loaded before the failure.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region

#Region "<上書き表示制御処理>"
    ''' <summary>
    ''' Enter Event
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント</param>
    Private Sub UwagakiControl_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKojoKanoGaku1.Enter,
        txtKojoKanoGaku2.Enter, txtKojoKanoGaku3.Enter,
        txtKojoKanoGaku4.Enter, txtKojoKanoGaku5.Enter, txtKojoKanoGaku6.Enter, txtKojoKanoGaku7.Enter, txtKojoKanoGaku8.Enter,
        txtKojoKanoGaku9.Enter, txtKojoKanoGaku10.Enter,
        txtHikakuKoyoshaCalcChoseiKyuyoGaku.Enter, txtHikakuKoyoshaCalcKyuyoGaku.Enter, txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Enter

        ' Entering one of the thirteen overwrite-capable fields arms F5 and gives it its label;
        ' MyF5KeyDown checks F5Enabled before it does anything.
        Try
            UclBaseFunction.F5Enabled = True
            UclBaseFunction.F5KeyText = "上書切替"
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' Leave Event
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント</param>
    Private Sub UwagakiControl_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKojoKanoGaku1.Leave,
        txtKojoKanoGaku2.Leave, txtKojoKanoGaku3.Leave, txtKojoKanoGaku4.Leave,
        txtKojoKanoGaku5.Leave, txtKojoKanoGaku6.Leave, txtKojoKanoGaku7.Leave, txtKojoKanoGaku8.Leave, txtKojoKanoGaku9.Leave, txtKojoKanoGaku10.Leave,
        txtHikakuKoyoshaCalcChoseiKyuyoGaku.Leave, txtHikakuKoyoshaCalcKyuyoGaku.Leave, txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Leave

        Try
            ' Leaving the field disarms F5 and clears its label, so pressing F5 on any other
            ' control has no effect.
            UclBaseFunction.F5Enabled = False
            UclBaseFunction.F5KeyText = String.Empty
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' OverWriteCheckedChanged Event
    ''' </summary>
    Private Sub UwagakiControl_OverWriteCheckedChanged() Handles txtKojoKanoGaku1.OverWriteCheckedChanged,
            txtKojoKanoGaku2.OverWriteCheckedChanged,
            txtKojoKanoGaku3.OverWriteCheckedChanged, txtKojoKanoGaku4.OverWriteCheckedChanged, txtKojoKanoGaku5.OverWriteCheckedChanged,
            txtKojoKanoGaku6.OverWriteCheckedChanged, txtKojoKanoGaku7.OverWriteCheckedChanged, txtKojoKanoGaku8.OverWriteCheckedChanged,
            txtKojoKanoGaku9.OverWriteCheckedChanged, txtKojoKanoGaku10.OverWriteCheckedChanged,
        txtHikakuKoyoshaCalcChoseiKyuyoGaku.OverWriteCheckedChanged, txtHikakuKoyoshaCalcKyuyoGaku.OverWriteCheckedChanged, txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.OverWriteCheckedChanged
        ' There is no sender parameter, so the field is identified through Me.ActiveControl.
        Try
            'データセット中の変更でなければ、上書き時に別表を計算する
            If IsSettingData Then Exit Sub
            ' Only a change into the OverWrite state recalculates here; switching a field back out
            ' of overwrite does not run CalcBeppyo from this handler.
            If UIUtil.GetResultTextState(Me.ActiveControl) = UIUtil.TextState.OverWrite Then
                CalcBeppyo()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 項目チェック検証後処理イベント
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント</param>
    Private Sub UwagakiControl_Validated(sender As Object, e As EventArgs) Handles txtKojoKanoGaku1.Validated,
        txtKojoKanoGaku2.Validated,
        txtKojoKanoGaku3.Validated, txtKojoKanoGaku4.Validated, txtKojoKanoGaku5.Validated,
        txtKojoKanoGaku6.Validated, txtKojoKanoGaku7.Validated, txtKojoKanoGaku8.Validated, txtKojoKanoGaku9.Validated, txtKojoKanoGaku10.Validated,
        txtHikakuKoyoshaCalcChoseiKyuyoGaku.Validated, txtHikakuKoyoshaCalcKyuyoGaku.Validated, txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Validated

        ' Validated fires on every focus change through validation, so the Modified flag keeps
        ' CalcBeppyo from running when the value was not edited.
        Try

            ' The cast holds because this handler is wired only to the thirteen result editors
            ' listed in its Handles clause.
            Dim EditorControl = CType(sender, JalnorexResultNumericEditor)

            ' Modified is reset only after CalcBeppyo returns. If the calculation throws, the flag
            ' stays True and the next validation of the same field retries it.
            If EditorControl.Modified Then
                CalcBeppyo()
                ' Clearing the flag means that tabbing through the field again without typing does
                ' not recalculate.
                EditorControl.Modified = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "<NumericEditor検証後処理>"
    ''' <summary>
    ''' NumericEditor検証後処理
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント</param>
    Private Sub NumericEditor_Validated(sender As Object, e As EventArgs) Handles txtKoyoshaKokunaiKyuyoShiharaiGaku.Validated, txtKoyoshaShiharaiGaku.Validated, txtTokuteiKoyoAnteiJoseiGaku.Validated, txtZenJigyoNendoKoyoAnteiJoseiGaku.Validated, txtTekiyoKoyoAnteiJoseiGaku.Validated, txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.Validated, txtTekiyoKoyoshaKyuyoShikyuGaku.Validated, txtTokuteiKoyoshaKyuyoShikyuGaku.Validated, txtZenJigyoNendoKyuyoTashaShiharaiGaku.Validated, txtTekiyoKyuyoTashaShiharaiGaku.Validated, txtHikakuKoyoshaShiharaiGaku.Validated, txtHikakuKoyoshaKoyoJoseiGaku.Validated,
        txtKoyoshaKoyoAnteiJoseikinGaku.Validated, txtTokuteiKyuyoTashaShiharaiGaku.Validated, txtTokuteiKikanJigyoNendoTsukisu.Validated, txtHikakuKoyoshaZenJigyoTsukiBunbo.Validated,
        txtHikakuKoyoshaKoyoJoseiGakuSoto.Validated, txtHikakuKoyoshaKokunaiKyuyoShiharaiGaku.Validated, txtHikakuKoyoshaShiharaiGakuSoto.Validated, txtHikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto.Validated,
        txtHikakuKyoikuJigyoTsukisuBunbo2.Validated, txtHikakuKyoikuJigyoTsukisuBunbo1.Validated, txtHikakuKyoikuKyoikuKunrenhi1.Validated, txtHikakuKyoikuKyoikuKunrenhi2.Validated,
         txtZenkiKurikoshiGaku3.Validated, txtZenkiKurikoshiGaku9.Validated, txtZenkiKurikoshiGaku4.Validated, txtZenkiKurikoshiGaku10.Validated, txtZenkiKurikoshiGaku1.Validated,
        txtZenkiKurikoshiGaku2.Validated, txtZenkiKurikoshiGaku5.Validated, txtZenkiKurikoshiGaku6.Validated, txtZenkiKurikoshiGaku7.Validated, txtZenkiKurikoshiGaku8.Validated

        ' Handles the plain amount and month-count editors the same way as the result editors
        ' above: it recalculates only when the value was edited, then clears Modified.
        Try
            ' The cast assumes every control in the Handles clause is a JalnorexNumericEditor. The
            ' result editors use the separate handler above.
            Dim EditorControl = CType(sender, JalnorexNumericEditor)
            If EditorControl.Modified Then
                ' If CalcBeppyo throws, the reset on the next line is skipped, so the edit is
                ' recalculated again on the next validation.
                CalcBeppyo()
                EditorControl.Modified = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "<JalnorexDateTimeEditor3検証後処理>"
    ''' <summary>
    ''' JalnorexDateTimeEditor3検証後処理
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント</param>
    Private Sub DateTimeEditor_Validated(sender As Object, e As EventArgs) Handles txtTokuteiKikanJigyoNendoTo.Validated, txtZenJigyoNendoJigyoNendoTo.Validated,
        txtHikakuKoyoshaJigyoNendoTo.Validated, txtHikakuKoyoshaJigyoNendoFrom.Validated, txtTokuteiKikanJigyoNendoFrom.Validated, txtZenJigyoNendoJigyoNendoFrom.Validated,
        txtJigyoNendoFrom1.Validated, txtJigyoNendoFrom2.Validated, txtJigyoNendoFrom3.Validated, txtJigyoNendoFrom4.Validated, txtJigyoNendoFrom5.Validated, txtJigyoNendoFrom6.Validated, txtJigyoNendoFrom7.Validated, txtJigyoNendoFrom8.Validated, txtJigyoNendoFrom9.Validated, txtJigyoNendoFrom10.Validated,
        txtJigyoNendoTo1.Validated, txtJigyoNendoTo2.Validated, txtJigyoNendoTo3.Validated, txtJigyoNendoTo4.Validated, txtJigyoNendoTo5.Validated, txtJigyoNendoTo6.Validated, txtJigyoNendoTo7.Validated, txtJigyoNendoTo8.Validated, txtJigyoNendoTo9.Validated, txtJigyoNendoTo10.Validated,
        txtHikakuKyoikuJigyoNendoFrom1.Validated, txtHikakuKyoikuJigyoNendoFrom2.Validated, txtHikakuKyoikuJigyoNendoTo1.Validated, txtHikakuKyoikuJigyoNendoTo2.Validated

        ' Unlike the numeric handlers, the date editors have no Modified check, so every
        ' validation of any of the thirty date fields runs CalcBeppyo, even when the date did not
        ' change.
        Try
            CalcBeppyo()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "F5キー"
    ''' <summary>
    ''' F5キー処理
    ''' </summary>
    Private Sub MyF5KeyDown()

        ' MyF5KeyDown is private, and nothing in this document calls it; it relies on the
        ' F5Enabled state kept by the Enter and Leave handlers above.
        Try

            ' F5 is armed only while focus is on one of the thirteen overwrite-capable fields, so
            ' this guard blocks toggling on any other control.
            If Not UclBaseFunction.F5Enabled Then
                Exit Sub
            End If

            ' The branch is chosen by comparing control names. A focused control whose name
            ' matches none of the cases falls through with no action.
            Select Case Me.ActiveControl.Name
                ' The three single fields are toggled through their own references; the numbered
                ' fields share one branch below.
                Case txtHikakuKoyoshaCalcKyuyoGaku.Name
                    ' 比較基準の情報（③比較対象事業所（特定機関等）： ⑧左の情報に基づき各月ごとの所定労働日数をもとに算定した１人１日当たりの平均額）
                    txtHikakuKoyoshaCalcKyuyoGaku.IsOverWrite = Not txtHikakuKoyoshaCalcKyuyoGaku.IsOverWrite
                Case txtHikakuKoyoshaCalcChoseiKyuyoGaku.Name
                    ' 比較基準の情報（③比較対象事業所（特定機関等）： ⑩左の情報に基づき各月ごとの所定労働日数をもとに算定した１人１日当たりの平均額（筆頭行のみ））
                    txtHikakuKoyoshaCalcChoseiKyuyoGaku.IsOverWrite = Not txtHikakuKoyoshaCalcChoseiKyuyoGaku.IsOverWrite
                Case txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Name
                    ' ※の項目（④の事業年度後の事業年度に生じる人件費： ⑬のうち継続している雇用者へ支給された賃金の総額）
                    txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.IsOverWrite = Not txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.IsOverWrite
                ' All ten KojoKanoGaku fields share this branch, so the active control is cast to
                ' JalnorexResultNumericEditor and its IsOverWrite is inverted. For example,
                ' pressing F5 twice on field 3 returns it to its original state.
                Case txtKojoKanoGaku1.Name, txtKojoKanoGaku2.Name, txtKojoKanoGaku3.Name, txtKojoKanoGaku4.Name, txtKojoKanoGaku5.Name _
            , txtKojoKanoGaku6.Name, txtKojoKanoGaku7.Name, txtKojoKanoGaku8.Name, txtKojoKanoGaku9.Name, txtKojoKanoGaku10.Name
                    ' 左の項目の（１）に掲げる額から（２）～（４）に掲げる額を控除した額：
                    CType(Me.ActiveControl, JalnorexResultNumericEditor).IsOverWrite = Not CType(Me.ActiveControl, JalnorexResultNumericEditor).IsOverWrite
            End Select
        Catch ex As Exception
            ' An exception while toggling is only displayed, and the overwrite state stays as it
            ' was before the failing statement.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

End Class
