' Handles one page of a tree-navigated form: when the page is selected it recalculates every
' figure, loads them into the controls and focuses txtKimatsujugyoinSu, and before another page is
' selected it validates two date ranges, then saves and recalculates. Edits in the numeric,
' result, date and check editors call CalcBeppyo so derived fields stay current. Modified flags
' and IsSettingData stop repeated or load-time recalculation. EnabledFunction and DisabledFunction
' run on Enter and Leave of the result editors, and F5 toggles their override mode only while F5
' is enabled.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Framework.Data
Imports System.ComponentModel

Partial Public Class frmHtsB06x07
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Returns the base page's HtsData typed as HtsShinkokushoInputData so it can be passed to the
    ''' no-limit recalculation.
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            Return HtsData
        End Get
    End Property

    ''' <summary>
    ''' GetData copies the control values into the data before CalcControl runs, so the calculation
    ''' works on the latest input; an exception is shown in a message box instead of propagating.
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean
        Try
            GetData()
            CalcControl()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Function

    ''' <summary>
    ''' Uses a True-means-error convention: a failure in the base checks or in either date range
    ''' returns True at once, and passing every check falls through to the default False.
    ''' </summary>
    Protected Overrides Function PageCheck() As Boolean

        If MyBase.PageCheck() Then
            Return True
        End If

        ' Error marks from an earlier check are cleared first, so only failures found by this call
        ' stay marked.
        MyBase.ClearErrorField(Me)

        ' 日付大小チェック
        With Me
            ' 28	前事業年度の期間
            If DateErrorCheck(txtZenJigyoNendoJigyoNendoFrom, txtZenJigyoNendoJigyoNendoTo) Then
                Return True
            End If

            ' 100	特定期間の期間
            If DateErrorCheck(txtTokuteiKikanJigyoNendoFrom, txtTokuteiKikanJigyoNendoTo) Then
                Return True
            End If
        End With

    End Function

    ''' <summary>
    ''' Runs before another page is selected: if PageCheck fails it returns True without saving;
    ''' otherwise the page is saved and F9 is disabled.
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean

        Try
            If PageCheck() Then
                Return True
            End If

            PageSave()
            SetF9KeyDisable()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
            Exit Function
        End Try

    End Function

    Protected Overrides Sub PageAfterSelect()

        ' The whole data set is recalculated without the calculation-limit check before SetData,
        ' so the controls show current derived values.
        Try
            '　計算制限チェックなし
            HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)

            SetData()
            ' IsSettingData stays True while F9 is enabled and focus moves to txtKimatsujugyoinSu,
            ' so the overwrite and check-box handlers skip CalcBeppyo during this step; it is
            ' reset afterwards.
            IsSettingData = True

            SetF9KeyEnable()
            txtKimatsujugyoinSu.Select()
            IsSettingData = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    '2024.6.20 課題管理表No.MSL-027 ADD STR
#Region "共通イベント"
    ''' <summary>
    ''' NumericEditor Validated
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">EventArgs</param>
    ''' <remarks></remarks>
    Private Sub NumericEditor_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        txtTokuteiKyuyoTashaShiharaiGaku.Validated, txtTekiyoKyuyoTashaShiharaiGaku.Validated, txtTokuteiKoyoshaKyuyoShikyuGaku.Validated, _
        txtZenJigyoNendoKyuyoTashaShiharaiGaku.Validated, txtTokuteiKikanJigyoNendoTsukisu.Validated, txtTokubetsuShokyakuJumbikinTsumitateGaku.Validated, _
        txtSonEkiGenkaShokyakuhi.Validated, txtKokunaiSetsubiToshiGaku.Validated, txtZenJigyonendoKijunShotokuKingakuKei.Validated, _
        txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.Validated, txtTekiyoKoyoshaKyuyoShikyuGaku.Validated, txtTokuteiKoyoAnteiJoseiGaku.Validated, _
        txtZenJigyoNendoKoyoAnteiJoseiGaku.Validated, txtTekiyoKoyoAnteiJoseiGaku.Validated, txtKimatsujugyoinSu.Validated
        ' Only a value the user actually changed triggers CalcBeppyo; clearing Modified afterwards
        ' means a later Validated with no new edit, such as tabbing through the field again, does
        ' not recalculate.
        Try
            Dim Control As JalnorexNumericEditor = CType(sender, JalnorexNumericEditor)
            If Control.Modified Then
                CalcBeppyo()
                Control.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' ResultNumericEditor Validated
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">EventArgs</param>
    ''' <remarks></remarks>
    Private Sub ResultNumericEditor_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Validated, txtKijunShotokuKingakuBunbo.Validated, txtKijunShotokuKingakuBunshi.Validated, _
        txtKijunShotokuKingaku.Validated, txtKeizokuKoyoZokaRate.Validated '計算(上・下書)
        ' Applies the same Modified-guarded recalculation as the plain numeric editors, here for
        ' result editors.
        Try
            Dim Control As JalnorexResultNumericEditor = CType(sender, JalnorexResultNumericEditor)
            If Control.Modified Then
                CalcBeppyo()
                Control.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' DateTimeEditor Validated
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">EventArgs</param>
    ''' <remarks></remarks>
    Private Sub DateTimeEditor_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZenJigyoNendoJigyoNendoFrom.Validated, txtZenJigyoNendoJigyoNendoTo.Validated, txtTokuteiKikanJigyoNendoFrom.Validated, txtTokuteiKikanJigyoNendoTo.Validated
        ' Date editors have no Modified check, so leaving any of the four date fields always
        ' triggers CalcBeppyo.
        Try
            CalcBeppyo()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' ResultNumericEditor Enter
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">EventArgs</param>
    ''' <remarks></remarks>
    Private Sub ResultNumericEditor_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Enter, txtKijunShotokuKingakuBunbo.Enter, txtKijunShotokuKingakuBunshi.Enter, txtKijunShotokuKingaku.Enter, txtKeizokuKoyoZokaRate.Enter
        ' Entering a result editor calls EnabledFunction, and the matching Leave handler calls
        ' DisabledFunction, so the two calls bracket the time focus stays in a result editor.
        Try
            EnabledFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' ResultNumericEditor Leave
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">EventArgs</param>
    ''' <remarks></remarks>
    Private Sub ResultNumericEditor_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Leave, txtKijunShotokuKingakuBunbo.Leave, txtKijunShotokuKingakuBunshi.Leave, txtKijunShotokuKingaku.Leave, txtKeizokuKoyoZokaRate.Leave
        Try
            DisabledFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' txtZenJigyoNendoKeizokuKoyoshaKyuyoShikyuGaku OverWriteCheckedChanged
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtZenJigyoNendoKeizokuKoyoshaKyuyoShikyuGaku_OverWriteCheckedChanged() Handles txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.OverWriteCheckedChanged, txtKijunShotokuKingakuBunbo.OverWriteCheckedChanged, txtKijunShotokuKingakuBunshi.OverWriteCheckedChanged, txtKijunShotokuKingaku.OverWriteCheckedChanged, txtKeizokuKoyoZokaRate.OverWriteCheckedChanged
        Try
            ' Overwrite changes made while data is being set are ignored, so loading the page
            ' starts no calculation.
            If IsSettingData Then
                Return
            End If

            ' 通常入力モードへ変更の際、計算
            If TypeOf Me.ActiveControl Is JalnorexResultNumericEditor AndAlso UIUtil.GetResultTextState(Me.ActiveControl) = UIUtil.TextState.EDITING Then
                ' Recalculates only when the focused control is a result editor whose state reads
                ' EDITING; a toggle in any other state does nothing.
                CalcBeppyo()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' F5キー押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MyF5KeyDown()

        Try
            ' When F5 is disabled the key press is ignored entirely.
            If Not UclBaseFunction.F5Enabled Then Exit Sub

            ' 上書きモード変更
            If TypeOf Me.ActiveControl Is JalnorexResultNumericEditor Then
                ' Flips IsOverWrite on the focused result editor; if any other control has focus,
                ' nothing changes.
                CType(Me.ActiveControl, JalnorexResultNumericEditor).IsOverWrite = Not CType(Me.ActiveControl, JalnorexResultNumericEditor).IsOverWrite
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    ''' <summary>
    ''' CheckEditor Validated
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">EventArgs</param>
    ''' <remarks></remarks>
    Private Sub CalcCheckEditor_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSetsuritsuJigyonendoKbn.CheckedChanged
        ' Wired to CheckedChanged rather than Validated, so toggling the box recalculates
        ' immediately unless IsSettingData shows the change came from loading.
        Try
            If IsSettingData Then
                Exit Sub
            End If
            CalcBeppyo()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub
#End Region
    '2024.6.20 課題管理表No.MSL-027 ADD END

End Class
