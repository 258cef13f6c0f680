' Rebuilds the form's calculated figures whenever an input field changes, and fills in account
' names from the account guide into the detail grid. Each edit handler runs only when its
' control's Modified flag is set, then clears the flag. A recalculation first copies the controls
' into ShinkokushoInputData with GetData, sends that data as a DataSet to the calculation gateway,
' merges the returned values back, and then redisplays them with SetData. Closing the guide writes
' the chosen name into column 1 of the active grid row, moves focus according to the guide's
' result, and clears column 0 of that row.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Common.UI
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI.WebBrowserLibrary
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Common.Runtime.Xml

#Region " 概要 "
'*********************************************************************************
' 機能：B11_別票フォーム
'*********************************************************************************
#End Region

Partial Public Class frmHtsB11x01x02
    Inherits frmHtsTreePageBase

#Region "  Private 変数  "

#End Region

#Region "  コントロール  "

#End Region

#Region "Event処理"

#Region " guiKamoku_GuideClose() - 科目ガイドを閉じる時の処理 "
    ' メソッド概要 : 科目ガイドを閉じる時の処理
    Private Sub guiKamoku_GuideClose(ByVal SelectData As JalnorexGuide.GuideRowData, ByVal IsOKClose As Boolean) Handles guiKamoku.GuideClose
        Try
            'ガイドデータの内容をシートに設定する
            dgdIkkatsuHyokaKinsenSaikenMeisai.KeyAction(MKeyAction.LeaveCell)
            Dim nowPosition As MPosition = dgdIkkatsuHyokaKinsenSaikenMeisai.ActivePosition
            Dim result As HtsGuideObserver.GuideResult = guiKamokuObserver.GetGuideCloseInfo(SelectData, IsOKClose)
            ' The name goes into column 1 of the row only when the guide reports a name as
            ' selected; otherwise the row keeps its existing name.
            If result.NameSelected Then
                dgdIkkatsuHyokaKinsenSaikenMeisai(0, 1, nowPosition.Row).Text = SelectData.Name
            End If

            'ガイドOK時にフォーカス制御を行う
            Select Case result.FocusInfo
                Case HtsGuideObserver.FocusMethod.PrevControl
                    ' On the first grid row there is no earlier row, so focus moves to the
                    ' previous control in tab order outside the grid.
                    If nowPosition.Row = 0 Then
                        GetNextControl(dgdIkkatsuHyokaKinsenSaikenMeisai, False).Focus()
                    Else
                        '前の行末にフォーカスを設定する
                        dgdIkkatsuHyokaKinsenSaikenMeisai.ActivePosition = New MPosition(0, dgdIkkatsuHyokaKinsenSaikenMeisai.MaxColumns - 2, nowPosition.Row - 1)
                        SetMeisaiScroll()
                    End If
                Case HtsGuideObserver.FocusMethod.NameControl
                    dgdIkkatsuHyokaKinsenSaikenMeisai.ActivePosition = New MPosition(0, 1, nowPosition.Row)
                Case HtsGuideObserver.FocusMethod.NextControl
                    ' A non-empty name moves focus past the name to column 2. An empty name keeps
                    ' focus on the name column so it can be typed.
                    If SelectData.Name <> "" Then
                        dgdIkkatsuHyokaKinsenSaikenMeisai.ActivePosition = New MPosition(0, 2, nowPosition.Row)
                    ElseIf SelectData.Name = "" Then
                        dgdIkkatsuHyokaKinsenSaikenMeisai.ActivePosition = New MPosition(0, 1, nowPosition.Row)
                    End If
                ' A close by mouse click leaves the active position where it is.
                Case HtsGuideObserver.FocusMethod.MouseClick
            End Select
            ' Column 0 of the row is cleared on every close that reaches this point, whichever
            ' focus case ran.
            dgdIkkatsuHyokaKinsenSaikenMeisai(0, 0, nowPosition.Row).Value = Nothing
        Catch ex As Exception
            ' Errors are shown to the user and not rethrown, so a failure here does not leave the
            ' event handler.
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub
#End Region

#Region " frmHtsB11x01x02_F5KeyDown() - 上書き（挿入）モード時のF5キー処理 "
    ' メソッド概要 : 上書き（挿入）モード時のF5キー処理
    Private Sub frmHtsB11x01x02_F5KeyDown() Handles Me.F5KeyDown
        ' F5 is ignored while the function key is disabled.
        If (UclBaseFunction.F5Enabled = False) Then
            Exit Sub
        End If
        Dim focused As Boolean = True
        ' Overwrite and insert modes are toggled only while the limit-amount editor has focus; F5
        ' does nothing for other controls.
        If focused = txtKuriireLimitGaku.Focused Then
            txtKuriireLimitGaku.IsOverWrite = Not txtKuriireLimitGaku.IsOverWrite
        End If

    End Sub
#End Region

#Region " cboShoriKbn_SelectedIndexChanged() - 処理区分 "
    ' メソッド概要 : 別票２再計算
    Private Sub cboShoriKbn_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboShoriKbn.SelectedIndexChanged
        ' Recalculation runs only for a user change. Clearing the flag afterwards keeps a later
        ' event without a new edit from recalculating again. Every handler below follows the same
        ' pattern.
        If cboShoriKbn.Modified = True Then
            CalcBeppyoHtsB11x01x02()
            cboShoriKbn.Modified = False
        End If
    End Sub
    Private Sub txtToukiKuriireGaku_Validated(sender As System.Object, e As System.EventArgs) Handles txtToukiKuriireGaku.Validated
        If txtToukiKuriireGaku.Modified = True Then
            CalcBeppyoHtsB11x01x02()
            txtToukiKuriireGaku.Modified = False
        End If
    End Sub

    Private Sub txtHoteiKuriireRitsu_Validated(sender As System.Object, e As System.EventArgs) Handles txtHoteiKuriireRitsu.Validated
        If txtHoteiKuriireRitsu.Modified = True Then
            CalcBeppyoHtsB11x01x02()
            txtHoteiKuriireRitsu.Modified = False
        End If
    End Sub

    Private Sub txtKuriireLimitGaku_Validated(sender As System.Object, e As System.EventArgs) Handles txtKuriireLimitGaku.Validated
        If txtKuriireLimitGaku.Modified = True Then
            CalcBeppyoHtsB11x01x02()
            txtKuriireLimitGaku.Modified = False
        End If
    End Sub

    Private Sub txtBefore3YearsKimatsuIkkatsuChoboTotal_Validated(sender As System.Object, e As System.EventArgs) Handles txtBefore3YearsKimatsuIkkatsuChoboTotal.Validated
        If txtBefore3YearsKimatsuIkkatsuChoboTotal.Modified = True Then
            CalcBeppyoHtsB11x01x02()
            txtBefore3YearsKimatsuIkkatsuChoboTotal.Modified = False
        End If
    End Sub

    ''' <summary>
    ''' One handler serves both editors and uses sender to find which one changed.
    ''' </summary>
    Private Sub txtBefore3YearsJigyoNendo_Validated(sender As System.Object, e As System.EventArgs) Handles txtBefore3YearsJigyoNendo.Validated,
                                                                                                             txtBefore3YearsKashidaoreSonshitsuTsuki.Validated
        Dim txt As New JalnorexNumericEditor
        ' Both handled editors are JalnorexNumericEditor; a sender of another type would fail this
        ' conversion.
        txt = sender
        If txt.Modified = True Then
            CalcBeppyoHtsB11x01x02()
            txt.Modified = False
        End If
    End Sub

    Private Sub txtBefore3YearsKashidaoreSonshitsuI_Validated(sender As System.Object, e As System.EventArgs) Handles txtBefore3YearsKashidaoreSonshitsuI.Validated
        If txtBefore3YearsKashidaoreSonshitsuI.Modified = True Then
            CalcBeppyoHtsB11x01x02()
            txtBefore3YearsKashidaoreSonshitsuI.Modified = False
        End If
    End Sub

    Private Sub txtBefore3YearsKashidaoreSonshitsuRo_Validated(sender As System.Object, e As System.EventArgs) Handles txtBefore3YearsKashidaoreSonshitsuRo.Validated
        If txtBefore3YearsKashidaoreSonshitsuRo.Modified = True Then
            CalcBeppyoHtsB11x01x02()
            txtBefore3YearsKashidaoreSonshitsuRo.Modified = False
        End If
    End Sub

    Private Sub txtBefore3YearsKashidaoreSonshitsuNi_Validated(sender As System.Object, e As System.EventArgs) Handles txtBefore3YearsKashidaoreSonshitsuNi.Validated
        If txtBefore3YearsKashidaoreSonshitsuNi.Modified = True Then
            CalcBeppyoHtsB11x01x02()
            txtBefore3YearsKashidaoreSonshitsuNi.Modified = False
        End If
    End Sub

    Private Sub txtKimatsuIkkatsuTotalTo120331_Validated(sender As System.Object, e As System.EventArgs) Handles txtKimatsuIkkatsuTotalTo120331.Validated
        If txtKimatsuIkkatsuTotalTo120331.Modified = True Then
            CalcBeppyoHtsB11x01x02()
            txtKimatsuIkkatsuTotalTo120331.Modified = False
        End If
    End Sub

    Private Sub txtSaikenKojoTotalTo120331_Validated(sender As System.Object, e As System.EventArgs) Handles txtSaikenKojoTotalTo120331.Validated
        If txtSaikenKojoTotalTo120331.Modified = True Then
            CalcBeppyoHtsB11x01x02()
            txtSaikenKojoTotalTo120331.Modified = False
        End If
    End Sub

#End Region

#Region " CalcBeppyoHtsB11x01x02() - 別票２再計算 "
    ' メソッド概要 : 別票２再計算
    Private Sub CalcBeppyoHtsB11x01x02()
        Dim gw As New HtsB11x01x02CalcLogicGW

        ' GetData(False) must run before the conversion, or the gateway would compute from stale
        ' values instead of what is on screen.
        Me.GetData(False)
        Dim DS As New DataSet
        ' The gateway receives the whole input data set. Its result replaces DS, so the DataSet
        ' created on the previous line is never used.
        DS = gw.CalcBeppyo(MyBase.UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        ' Computed values are merged back into ShinkokushoInputData before SetData, so the
        ' controls show the new results.
        HtsCommon.SetCalcData(DS, ShinkokushoInputData)
        Me.SetData(False)

        ' The result set is disposed once its values have been copied into ShinkokushoInputData.
        DS.Dispose()
        DS = Nothing
        gw = Nothing
    End Sub
#End Region

#Region " CalcControlHtsB11x01x02() - 別票２自動計算コントロール制御 "
    ' メソッド概要 : 別票２自動計算コントロール制御
    Private Sub CalcControlHtsB11x01x02()

        Dim gw As New HtsB11x01x02CalcLogicGW
        Dim DS As New DataSet

        ' Unlike CalcBeppyoHtsB11x01x02, this method neither reads the controls nor redisplays. It
        ' works only on the current contents of ShinkokushoInputData and leaves the screen
        ' unchanged.
        DS = gw.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        HtsCommon.SetCalcData(DS, ShinkokushoInputData)

        DS.Dispose()
        DS = Nothing
        gw = Nothing

    End Sub
#End Region
#End Region

End Class
