' Turns radio-button choices into code strings, runs a calculation gateway over the screen's
' return data, and lets F5 switch overwrite mode on a fixed set of numeric result editors.
' Entering any listed editor enables F5 with a caption and leaving it disables F5, so the F5
' handler only acts while one of them has focus. When an editor's overwrite state changes outside
' data loading and the focused control is in summary-edit state, the form reads the screen,
' recalculates, backs up the data in the parent form and redraws. Both calculation paths end in
' the parent form's backup call.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsY06x04x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

#Region "コントロールの設定"

    ''' <summary>
    ''' Checks the first option before the second, so the first wins if both are checked, and "0" is
    ''' also returned when neither is checked.
    ''' </summary>
    Private Function GetDataY06x04x03ShuKbn() As Object
        If optShuKbn1.Checked Then
            Return "0"
        End If
        If optShuKbn2.Checked Then
            Return "1"
        End If
        Return "0"
    End Function

    ''' <summary>
    ''' With only the third option checked the result is "2"; with none checked it falls back to
    ''' "0", the same code as the first option.
    ''' </summary>
    Private Function GetDataY06x04x03JuKbn() As Object
        If JuKbnFirstRadio.Checked Then
            Return "0"
        End If
        If JuKbnSecondRadio.Checked Then
            Return "1"
        End If
        If JuKbnThirdRadio.Checked Then
            Return "2"
        End If
        Return "0"
    End Function

    ''' <summary>
    ''' Unlike the separate-table path below, this does not call GetData or SetData, so it works on
    ''' whatever ShinkokushoYoteiInputResultData already holds and leaves the controls unchanged.
    ''' </summary>
    Private Sub CalcControlHtsY06x04x03()
        Dim clsHtsY06x04x03CalcLogicGW As New HtsY06x04x03CalcLogicGW
        Dim xmlDS As New DataSet

        xmlDS = clsHtsY06x04x03CalcLogicGW.CalcControl(
            UserContext,
            HtsCommon.ToDataSetShinkokushoData(ShinkokushoYoteiInputResultData)
            )
        ' Copies the gateway's results into the shared result data before the DataSet is disposed
        ' below.
        HtsCommon.SetCalcData(xmlDS, ShinkokushoYoteiInputResultData)

        xmlDS.Dispose()
        xmlDS = Nothing

        UpdateZeiritsuChangeCheckData()
    End Sub

    ''' <summary>
    ''' GetData runs first so the calculation sees the user's latest edits, and SetData runs after
    ''' the results and backup are stored so the screen shows the recalculated values.
    ''' </summary>
    Private Sub CalcBeppyoHtsY06x04x03()
        Dim clsHtsY06x04x03CalcLogicGW As New HtsY06x04x03CalcLogicGW
        Dim xmlDS As New DataSet
        GetData()
        xmlDS = clsHtsY06x04x03CalcLogicGW.CalcBeppyo(
            UserContext,
            HtsCommon.ToDataSetShinkokushoData(ShinkokushoYoteiInputResultData)
            )
        HtsCommon.SetCalcData(xmlDS, ShinkokushoYoteiInputResultData)
        UpdateZeiritsuChangeCheckData()
        SetData()

        xmlDS.Dispose()
        xmlDS = Nothing
    End Sub

    Private Sub ResultNumericEditor_OverWriteCheckedChanged() Handles _
     txtSpecialShuOverNengaku.OverWriteCheckedChanged,
     txtSpecialShuUnderNengaku.OverWriteCheckedChanged,
     txtSpecialJuOverNengaku.OverWriteCheckedChanged,
     txtSpecialJuUnderNengaku.OverWriteCheckedChanged,
     txtOtherDofukenNengaku.OverWriteCheckedChanged,
     txtOtherSpecialOverNengaku.OverWriteCheckedChanged,
     txtOtherSpecialUnderNengaku.OverWriteCheckedChanged,
     txtSpecialShuOverCalcUp.OverWriteCheckedChanged,
     txtSpecialShuOverCalcDown.OverWriteCheckedChanged,
     txtSpecialShuUnderCalcUp.OverWriteCheckedChanged,
     txtSpecialShuUnderCalcDown.OverWriteCheckedChanged,
     txtSpecialJuOverCalcUp.OverWriteCheckedChanged,
     txtSpecialJuOverCalcDown.OverWriteCheckedChanged,
     txtSpecialJuUnderCalcUp.OverWriteCheckedChanged,
     txtSpecialJuUnderCalcDown.OverWriteCheckedChanged,
     txtOtherDofukenCalc.OverWriteCheckedChanged,
     txtOtherSpecialOverCalcUp.OverWriteCheckedChanged,
     txtOtherSpecialOverCalcDown.OverWriteCheckedChanged,
     txtOtherSpecialUnderCalcUp.OverWriteCheckedChanged,
     txtOtherSpecialUnderCalcDown.OverWriteCheckedChanged


        ' Skips while IsSettingData is true, so changes made while the form is loading values do
        ' not start a recalculation.
        If IsSettingData Then Exit Sub

        ' Recalculates only when the focused control's text state is SummaryEdit; other states
        ' change the flag without recalculating.
        If UIUtil.GetResultTextState(ActiveControl) = UIUtil.TextState.SummaryEdit Then
            CalcBeppyoHtsY06x04x03()
        End If
    End Sub

    Private Sub ResultNumericEditor_F5KeyDown() Handles Me.F5KeyDown
        ' The Enter handler below sets this true and the Leave handler sets it false, so the key
        ' is ignored when none of the listed editors has focus.
        If UclBaseFunction.F5Enabled = False Then Exit Sub
        ' TryCast yields Nothing for any other kind of focused control, in which case nothing is
        ' toggled.
        Dim resultNumericEditor1 As JalnorexResultNumericEditor = TryCast(ActiveControl, JalnorexResultNumericEditor)
        If resultNumericEditor1 IsNot Nothing Then
            resultNumericEditor1.IsOverWrite = Not resultNumericEditor1.IsOverWrite
        End If
    End Sub

    Private Sub ResultNumericEditor_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    txtSpecialShuOverNengaku.Enter,
    txtSpecialShuUnderNengaku.Enter,
    txtSpecialJuOverNengaku.Enter,
    txtSpecialJuUnderNengaku.Enter,
    txtOtherDofukenNengaku.Enter,
    txtOtherSpecialOverNengaku.Enter,
    txtOtherSpecialUnderNengaku.Enter,
    txtSpecialShuOverCalcUp.Enter,
    txtSpecialShuOverCalcDown.Enter,
    txtSpecialShuUnderCalcUp.Enter,
    txtSpecialShuUnderCalcDown.Enter,
    txtSpecialJuOverCalcUp.Enter,
    txtSpecialJuOverCalcDown.Enter,
    txtSpecialJuUnderCalcUp.Enter,
    txtSpecialJuUnderCalcDown.Enter,
    txtOtherDofukenCalc.Enter,
    txtOtherSpecialOverCalcUp.Enter,
    txtOtherSpecialOverCalcDown.Enter,
    txtOtherSpecialUnderCalcUp.Enter,
    txtOtherSpecialUnderCalcDown.Enter
        ' Sets the F5 caption shown while a listed editor has focus.
        UclBaseFunction.F5KeyText = "上書切替"
        UclBaseFunction.F5Enabled = True
    End Sub

    Private Sub ResultNumericEditor_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    txtSpecialShuOverNengaku.Leave,
    txtSpecialShuUnderNengaku.Leave,
    txtSpecialJuOverNengaku.Leave,
    txtSpecialJuUnderNengaku.Leave,
    txtOtherDofukenNengaku.Leave,
    txtOtherSpecialOverNengaku.Leave,
    txtOtherSpecialUnderNengaku.Leave,
    txtSpecialShuOverCalcUp.Leave,
    txtSpecialShuOverCalcDown.Leave,
    txtSpecialShuUnderCalcUp.Leave,
    txtSpecialShuUnderCalcDown.Leave,
    txtSpecialJuOverCalcUp.Leave,
    txtSpecialJuOverCalcDown.Leave,
    txtSpecialJuUnderCalcUp.Leave,
    txtSpecialJuUnderCalcDown.Leave,
    txtOtherDofukenCalc.Leave,
    txtOtherSpecialOverCalcUp.Leave,
    txtOtherSpecialOverCalcDown.Leave,
    txtOtherSpecialUnderCalcUp.Leave,
    txtOtherSpecialUnderCalcDown.Leave
        ' Clears the caption and disables F5 so the key does nothing after focus moves away.
        UclBaseFunction.F5KeyText = ""
        UclBaseFunction.F5Enabled = False
    End Sub


    ''' <summary>
    ''' 税率改正時にチェックするデータの更新
    ''' </summary>
    Private Sub UpdateZeiritsuChangeCheckData()
        ' Requires ParentForm to be a frmHtsShinkokushoYoteiInput: another form type makes CType
        ' throw an InvalidCastException, and a missing parent makes the call fail on Nothing.
        CType(ParentForm, frmHtsShinkokushoYoteiInput).BackupY06x04x03Data(1)
    End Sub

#End Region

End Class
