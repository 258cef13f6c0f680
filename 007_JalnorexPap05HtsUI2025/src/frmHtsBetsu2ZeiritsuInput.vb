' Provides a dialog for editing one tax-rate value, with its override flag, in the first row of
' each of two schedule tables (C07x02x02 and C20x04x02). On load, the caller's
' ShinkokushoInputData is loaded into the private working set shinkokushoData, which SetData shows
' in two text boxes. Turning off override mode on either box recalculates that schedule through
' its logic gateway and redisplays the result. On close, isGetData decides the outcome: after OK,
' control values are read back, a full calculation runs, and the result goes into
' ShinkokushoInputData with DialogResult.OK; otherwise the result is Cancel and the property is
' not written here.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Framework.Library.Attribute

<ClassVersionAttribute("11.4.1")> _
Public Class frmHtsBetsu2ZeiritsuInput

    'データセット
    Dim shinkokushoData As HtsShinkokushoInputData

    ''' <summary>
    ''' データセットプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShinkokushoInputData() As HtsShinkokushoInputData

    ''' <summary>
    ''' データ表示中のフラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private isSettingData As Boolean
    ''' <summary>
    ''' Only btnOk_Click sets this to True. Any other close, including the window's close box,
    ''' leaves it False, so FormClosing reports Cancel.
    ''' </summary>
    Private isGetData As Boolean

    ''' <summary>
    ''' 起動処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmHtsBetsu2ZeiritsuInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            ''-------------------------
            '' コントロール設定
            ''------------------------
            shinkokushoData = New HtsShinkokushoInputData
            ' Load reads ShinkokushoInputData here, so the caller must assign it before showing
            ' the form.
            HtsCommon.SetCalcData(HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData), shinkokushoData)

            ' 表示処理
            SetData()

            ' フラグ
            isGetData = False

        Catch ex As Exception
            ' The error is only reported and the form still opens, possibly with controls not
            ' populated.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' フォームクローズ処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmHtsBetsu2ZeiritsuInput_FormClosing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.FormClosing

        Try

            ' Commit path, reached only after the OK button.
            If isGetData Then
                ' Reads the final control values into the working set, so edits made after the
                ' last recalculation are included in the full calculation.
                GetData()

                Dim returnData As New DataSet
                Dim allCalcGW As New HtsAllCalcLogicGW
                ' The calculation input is the working set, but the result below is written into
                ' the caller's ShinkokushoInputData rather than back into shinkokushoData.
                returnData = allCalcGW.CalcControl(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(shinkokushoData))

                '明細データ
                HtsCommon.SetCalcData(returnData, Me.ShinkokushoInputData)
                ' The calculation result is no longer needed after SetCalcData has used it, so it
                ' is released here.
                returnData.Dispose()
                returnData = Nothing

                Me.DialogResult = DialogResult.OK
            Else
                Me.DialogResult = DialogResult.Cancel
            End If

        Catch ex As Exception
            ' e.Cancel is never set, so the form closes even when the commit fails, and
            ' DialogResult may not have been assigned.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 第七号の二様式別表二東京都特別区税率変更後処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtC07TokyoSpecialZeiritsu_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtC07TokyoSpecialZeiritsu.KeyDown

        Try
            ' F5 is the only key handled. It flips the box between manual override and calculated
            ' mode.
            If e.KeyCode = Keys.F5 Then
                txtC07TokyoSpecialZeiritsu.IsOverWrite = Not txtC07TokyoSpecialZeiritsu.IsOverWrite
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
   
    ''' <summary>
    ''' 第七号の二様式別表二東京都特別区上書処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtC07TokyoSpecialZeiritsu_OverWriteCheckedChanged() Handles txtC07TokyoSpecialZeiritsu.OverWriteCheckedChanged
        Try
            ' Recalculation runs only when override is switched off. The manual value is then sent
            ' through the calculation and the box shows the computed rate. If this event fires
            ' while SetData assigns IsOverWrite, the GetData call inside CalcBeppyo returns early
            ' because isSettingData is set.
            If Not txtC07TokyoSpecialZeiritsu.IsOverWrite Then
                CalcBeppyo(True, False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 第二十号の四様式別表二東京都特別区税率変更後処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtC20TokyoSpecialZeiritsu_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtC20TokyoSpecialZeiritsu.KeyDown

        Try
            If e.KeyCode = Keys.F5 Then
                txtC20TokyoSpecialZeiritsu.IsOverWrite = Not txtC20TokyoSpecialZeiritsu.IsOverWrite
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 第二十号の四様式別表二東京都特別区上書処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtC20TokyoSpecialZeiritsu_OverWriteCheckedChanged() Handles txtC20TokyoSpecialZeiritsu.OverWriteCheckedChanged
        Try
            ' Same as the C07 box, but only the C20x04x02 calculation runs (isTodofuken False,
            ' isShichoson True).
            If Not txtC20TokyoSpecialZeiritsu.IsOverWrite Then
                CalcBeppyo(False, True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' OKボタンクリック処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Try

            ' Must be set before Close, because FormClosing reads it during Close.
            isGetData = True
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' キャンセルボタンクリック処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Try

            ' Explicitly discards edits, even if an earlier OK attempt set the flag.
            isGetData = False
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 表示処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData()

        ' Marks the window in which controls are being filled, so GetData does not read
        ' half-updated controls.
        isSettingData = True

        ' Only row 0 is read and written, so each table must contain at least one row.
        With shinkokushoData.HtsC07x02x02Data.M_HtsC07x02x02(0)

            '1 東京都特別区の項番5税率
            HtsCommon.SetNValue(txtC07TokyoSpecialZeiritsu, .NTokyoSpecialZeiritsu)
            ' The stored flag restores the override state: True means the rate was entered by
            ' hand.
            txtC07TokyoSpecialZeiritsu.IsOverWrite = .TokyoSpecialZeiritsuKbn

        End With

        With shinkokushoData.HtsC20x04x02Data.M_HtsC20x04x02(0)

            '1 東京都特別区の項番5税率
            HtsCommon.SetNValue(txtC20TokyoSpecialZeiritsu, .NTokyoSpecialZeiritsu)
            txtC20TokyoSpecialZeiritsu.IsOverWrite = .TokyoSpecialZeiritsuKbn

        End With

        isSettingData = False

    End Sub

    ''' <summary>
    ''' 値取得処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData()

        ' Leaves the working set unchanged while SetData is filling controls.
        If isSettingData Then
            Exit Sub
        End If

        With shinkokushoData.HtsC07x02x02Data.M_HtsC07x02x02(0)

            '1 東京都特別区の項番5税率
            .NTokyoSpecialZeiritsu = HtsCommon.GetNValue(txtC07TokyoSpecialZeiritsu)
            ' Saves the override state with the value, so it survives the round trip through
            ' calculation and redisplay.
            .TokyoSpecialZeiritsuKbn = txtC07TokyoSpecialZeiritsu.IsOverWrite

        End With

        With shinkokushoData.HtsC20x04x02Data.M_HtsC20x04x02(0)

            '1 東京都特別区の項番5税率
            .NTokyoSpecialZeiritsu = HtsCommon.GetNValue(txtC20TokyoSpecialZeiritsu)
            .TokyoSpecialZeiritsuKbn = txtC20TokyoSpecialZeiritsu.IsOverWrite

        End With

    End Sub

    ''' <summary>
    ''' 計算表再計算
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcBeppyo(ByVal isTodofuken As Boolean, ByVal isShichoson As Boolean)

        Dim c07x02x02LogicGW As New HtsC07x02x02CalcLogicGW
        Dim c20x04x02LogicGW As New HtsC20x04x02CalcLogicGW
        ' Copies the current control values, including the override just turned off, into the
        ' working set before it is sent to the gateway.
        GetData()

        ' For example, clearing override on the C07 box calls CalcBeppyo(True, False): only the
        ' C07x02x02 gateway runs, and its result is merged into shinkokushoData.
        If isTodofuken Then
            HtsCommon.SetCalcData(c07x02x02LogicGW.CalcBeppyo(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(shinkokushoData)), shinkokushoData)
        End If
        If isShichoson Then
            HtsCommon.SetCalcData(c20x04x02LogicGW.CalcBeppyo(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(shinkokushoData)), shinkokushoData)
        End If

        ' Redisplays both boxes from the recalculated working set, so the box whose override was
        ' cleared shows the computed rate.
        SetData()

    End Sub

End Class
