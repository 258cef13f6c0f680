' Code-behind for one input page that turns radio-button choices into code strings and runs two
' kinds of recalculation through a service gateway. The full path sends the input data out and
' merges the result back. The schedule path also pulls the screen values in first and pushes the
' recalculated values back onto the controls. Twenty result editors share Enter and Leave
' handlers, so F5 acts as an overwrite toggle only while one of them has focus. Each recalculation
' ends by having the parent form back up this page's data.
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsC06x04x03
    Inherits frmHtsTreePageBase

#Region "施設種類・重度者区分ラジオボタン取得"
    ''' <summary>
    ''' 選択された種類区分の値を返します。
    ''' </summary>
    Private Function GetDataC06x04x03ShuKbn() As Object
        ' The first checked button wins. If neither button is checked, the code falls through to
        ' "0", so callers cannot tell "nothing selected" apart from the first option.
        If optShuKbn1.Checked Then
            Return "0"
        End If
        If optShuKbn2.Checked Then
            Return "1"
        End If

        '未選択の場合は「通常」を返す
        Return "0"
    End Function

    ''' <summary>
    ''' 選択された重度者区分の値を返します。
    ''' </summary>
    Private Function GetDataC06x04x03JuKbn() As Object
        ' There are three levels, and they map in order to "0", "1" and "2". For example, if only
        ' LevelRadioButton3 is checked, both earlier tests fail and the result is "2". If no
        ' button is checked, the result is "0".
        If LevelRadioButton1.Checked Then
            Return "0"
        End If
        If LevelRadioButton2.Checked Then
            Return "1"
        End If
        If LevelRadioButton3.Checked Then
            Return "2"
        End If

        '未選択の場合は「一般」を返す
        Return "0"
    End Function
#End Region

#Region "控除系再計算"
    ''' <summary>
    ''' 計算処理(全項目計算)
    ''' </summary>
    Private Sub CalcControlHtsC06x04x03()

        ' A new gateway is created on each call. The DataSet made on the next line is replaced by
        ' whatever CalcControl returns.
        Dim calcC06x04x03 As New UI.ServiceGateway2025.HtsC06x04x03CalcLogicGW
        Dim returnData As New DataSet

        ' Unlike the schedule path, this path reads neither the controls nor writes them. It works
        ' only on ShinkokushoInputData as it stands.
        returnData = calcC06x04x03.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        'データセットに手入力された項目を反映
        HtsCommon.SetCalcData(returnData, ShinkokushoInputData)

        '税率チェックの更新等をする
        UpdateZeiritsuChangeCheckData()

        ' Disposal must come after SetCalcData has finished reading the returned set.
        returnData.Dispose()
        returnData = Nothing
    End Sub

#End Region

#Region "計算処理"
    ''' <summary>
    ''' 計算処理(別表再計算)
    ''' </summary>
    Private Sub CalcBeppyoHtsC06x04x03()

        ' The order matters. GetData runs before the conversion so the request carries what is on
        ' screen. SetData runs after the merge so the recalculated amounts appear. If either step
        ' is dropped, the screen and the internal data drift apart.
        Dim calcC06x04x03 As New UI.ServiceGateway2025.HtsC06x04x03CalcLogicGW
        Dim returnData As New DataSet

        'コントロール上のデータを、内部データへ
        GetData()

        ' CalcBeppyo receives the freshly gathered input, converted to a DataSet.
        returnData = calcC06x04x03.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        'データセットに手入力された項目を反映
        HtsCommon.SetCalcData(returnData, ShinkokushoInputData)

        'コントロール上にデータを反映
        SetData()

        '税率チェックの更新等をする
        UpdateZeiritsuChangeCheckData()

        ' The result set is released only after both the merge and SetData have used the data.
        returnData.Dispose()
        returnData = Nothing
    End Sub

#End Region

#Region "金額項目の編集"
    ''' <summary>
    ''' 上書変更モードにてテキスト変更時自動的に控除額を計算(Partial)
    ''' </summary>
    ''' <remarks>上書変更モードにてテキスト変更時自動的に控除額を計算</remarks>
    Private Sub txtfrmHtsC06x04x03_OverWriteCheckedChanged() _
        Handles txtOtherSpecialUnderCalcDown.OverWriteCheckedChanged, _
                txtOtherSpecialUnderCalcUp.OverWriteCheckedChanged, _
                txtOtherSpecialOverCalcDown.OverWriteCheckedChanged, _
                txtOtherSpecialOverCalcUp.OverWriteCheckedChanged, _
                txtOtherDofukenCalc.OverWriteCheckedChanged, _
                txtSpecialJuUnderCalcDown.OverWriteCheckedChanged, _
                txtSpecialJuUnderCalcUp.OverWriteCheckedChanged, _
                txtSpecialJuOverCalcDown.OverWriteCheckedChanged, _
                txtSpecialJuOverCalcUp.OverWriteCheckedChanged, _
                txtSpecialShuUnderCalcDown.OverWriteCheckedChanged, _
                txtSpecialShuUnderCalcUp.OverWriteCheckedChanged, _
                txtSpecialShuOverCalcDown.OverWriteCheckedChanged, _
                txtSpecialShuOverCalcUp.OverWriteCheckedChanged, _
                txtSpecialJuUnderNengaku.OverWriteCheckedChanged, _
                txtOtherSpecialUnderNengaku.OverWriteCheckedChanged, _
                txtSpecialJuOverNengaku.OverWriteCheckedChanged, _
                txtOtherDofukenNengaku.OverWriteCheckedChanged, _
                txtSpecialShuUnderNengaku.OverWriteCheckedChanged, _
                txtOtherSpecialOverNengaku.OverWriteCheckedChanged, _
                txtSpecialShuOverNengaku.OverWriteCheckedChanged
        ' A flag change raised while data is being loaded must not start a recalculation that
        ' would itself rewrite the controls.
        If IsSettingData Then
            ' データセット中は処理しない
            Return
        End If

        ' The check uses ActiveControl, not the editor that raised the event, because the handler
        ' has no sender parameter. A recalculation runs only when the focused control's text state
        ' is Result. Any other state does nothing.
        If Framework.UI.UIUtil.GetResultTextState(ActiveControl) = Framework.UI.UIUtil.TextState.Result Then
            ' 計算結果文字列
            ' ※計算文字列への変更に伴い再計算を行う
            CalcBeppyoHtsC06x04x03()
        End If
    End Sub
#End Region

#Region "上書き切替処理"
    ''' <summary>
    ''' F5キー押下時のイベントオーバライド
    ''' </summary>
    Private Sub frmHtsC06x04x03_F5KeyDown() Handles Me.F5KeyDown
        ' F5Enabled is true only between the Enter and Leave of the listed editors, so elsewhere
        ' the key is ignored.
        If Not UclBaseFunction.F5Enabled Then
            Exit Sub
        End If

        Dim numericEditor As Framework.UI.JalnorexResultNumericEditor
        ' For any other focused control, TryCast yields Nothing and the key press changes nothing.
        numericEditor = TryCast(Me.ActiveControl, Framework.UI.JalnorexResultNumericEditor)
        If Not numericEditor Is Nothing Then
            numericEditor.IsOverWrite = Not numericEditor.IsOverWrite
            Exit Sub
        End If
    End Sub

    Private Sub ResultNumericEditor_Enter(sender As Object, e As System.EventArgs) _
        Handles txtOtherSpecialUnderCalcDown.Enter, _
                txtOtherSpecialUnderCalcUp.Enter, _
                txtOtherSpecialOverCalcDown.Enter, _
                txtOtherSpecialOverCalcUp.Enter, _
                txtOtherDofukenCalc.Enter, _
                txtSpecialJuUnderCalcDown.Enter, _
                txtSpecialJuUnderCalcUp.Enter, _
                txtSpecialJuOverCalcDown.Enter, _
                txtSpecialJuOverCalcUp.Enter, _
                txtSpecialShuUnderCalcDown.Enter, _
                txtSpecialShuUnderCalcUp.Enter, _
                txtSpecialShuOverCalcDown.Enter, _
                txtSpecialShuOverCalcUp.Enter, _
                txtSpecialJuUnderNengaku.Enter, _
                txtOtherSpecialUnderNengaku.Enter, _
                txtSpecialJuOverNengaku.Enter, _
                txtOtherDofukenNengaku.Enter, _
                txtSpecialShuUnderNengaku.Enter, _
                txtOtherSpecialOverNengaku.Enter, _
                txtSpecialShuOverNengaku.Enter
        ' Entering any of the twenty editors labels F5 and enables it. The Leave handler below
        ' clears both, so the key works only while one of them has focus.
        UclBaseFunction.F5KeyText = "上書切替"
        UclBaseFunction.F5Enabled = True
    End Sub

    Private Sub ResultNumericEditor_Leave(sender As Object, e As System.EventArgs) _
        Handles txtOtherSpecialUnderCalcDown.Leave, _
                txtOtherSpecialUnderCalcUp.Leave, _
                txtOtherSpecialOverCalcDown.Leave, _
                txtOtherSpecialOverCalcUp.Leave, _
                txtOtherDofukenCalc.Leave, _
                txtSpecialJuUnderCalcDown.Leave, _
                txtSpecialJuUnderCalcUp.Leave, _
                txtSpecialJuOverCalcDown.Leave, _
                txtSpecialJuOverCalcUp.Leave, _
                txtSpecialShuUnderCalcDown.Leave, _
                txtSpecialShuUnderCalcUp.Leave, _
                txtSpecialShuOverCalcDown.Leave, _
                txtSpecialShuOverCalcUp.Leave, _
                txtSpecialJuUnderNengaku.Leave, _
                txtOtherSpecialUnderNengaku.Leave, _
                txtSpecialJuOverNengaku.Leave, _
                txtOtherDofukenNengaku.Leave, _
                txtSpecialShuUnderNengaku.Leave, _
                txtOtherSpecialOverNengaku.Leave, _
                txtSpecialShuOverNengaku.Leave
        ' Blanking the label and disabling F5 keeps the toggle from reaching controls outside the
        ' list.
        UclBaseFunction.F5KeyText = ""
        UclBaseFunction.F5Enabled = False
    End Sub
#End Region

#Region "税率別のチェック有り無し"
    ''' <summary>
    ''' 税率別のチェック有り無し
    ''' </summary>
    ''' <remarks>税率別のチェック有り無し</remarks>
    Private Sub UpdateZeiritsuChangeCheckData()

        ' This page must be hosted by a frmHtsShinkokushoInput. Any other parent makes DirectCast
        ' throw, and with no parent the following call fails on Nothing.
        Dim hcs As frmHtsShinkokushoInput = DirectCast(Me.ParentForm, frmHtsShinkokushoInput)
        hcs.BackupC06x04x03Data()

    End Sub
#End Region

End Class
