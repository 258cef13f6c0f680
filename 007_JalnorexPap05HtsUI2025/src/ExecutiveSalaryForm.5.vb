' Code-behind for a tree-page form that recalculates a schedule through a calculation gateway
' whenever an amount field is edited. Each amount text box's Validated handler calls
' CalcBeppyoHtsC06x05x03 only when the box was modified. That method runs GetData, sends
' ShinkokushoInputData to the gateway, merges the returned DataSet back and runs SetData. Changing
' the combo box runs GetData while nowJigyoYoshikiKbn.editRow still holds the old index, then
' moves editRow to the new index and runs SetData.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsC06x05x03
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Holds the combo index currently being edited; the selection handler tests editRow &gt;= 0
    ''' before calling GetData.
    ''' </summary>
    Private Structure strJigyoYoshikiKbn
        Public editRow As Integer
    End Structure

    ''' <summary>
    ''' Recalculates only when the user changed the text, then clears Modified so leaving the box
    ''' again without edits does not call the gateway again; the handlers below follow the same
    ''' pattern.
    ''' </summary>
    Private Sub txtKoseiKikinDaikoGaku_Validated(sender As Object, e As System.EventArgs) Handles txtKoseiKikinDaikoGaku.Validated
        If txtKoseiKikinDaikoGaku.Modified = True Then
            CalcBeppyoHtsC06x05x03()
            txtKoseiKikinDaikoGaku.Modified = False
        End If
    End Sub

    Private Sub txtTekikakuTaishokuNennkinGaku_Validated(sender As Object, e As System.EventArgs) Handles txtTekikakuTaishokuNennkinGaku.Validated
        If txtTekikakuTaishokuNennkinGaku.Modified = True Then
            CalcBeppyoHtsC06x05x03()
            txtTekikakuTaishokuNennkinGaku.Modified = False
        End If
    End Sub

    Private Sub txtKoseiKikinHaraiGaku_Validated(sender As Object, e As System.EventArgs) Handles txtKoseiKikinHaraiGaku.Validated
        If txtKoseiKikinHaraiGaku.Modified = True Then
            CalcBeppyoHtsC06x05x03()
            txtKoseiKikinHaraiGaku.Modified = False
        End If
    End Sub

    Private Sub txtKakuteiKyufuKigyoNenkinHaraiGaku_Validated(sender As Object, e As System.EventArgs) Handles txtKakuteiKyufuKigyoNenkinHaraiGaku.Validated
        If txtKakuteiKyufuKigyoNenkinHaraiGaku.Modified = True Then
            CalcBeppyoHtsC06x05x03()
            txtKakuteiKyufuKigyoNenkinHaraiGaku.Modified = False
        End If
    End Sub

    Private Sub txtTekikakuNenkinHaraiGaku_Validated(sender As Object, e As System.EventArgs) Handles txtTekikakuNenkinHaraiGaku.Validated
        If txtTekikakuNenkinHaraiGaku.Modified = True Then
            CalcBeppyoHtsC06x05x03()
            txtTekikakuNenkinHaraiGaku.Modified = False
        End If
    End Sub

    Private Sub txtTokuteiTaishokuKyosaiHaraiGaku_Validated(sender As Object, e As System.EventArgs) Handles txtTokuteiTaishokuKyosaiHaraiGaku.Validated
        If txtTokuteiTaishokuKyosaiHaraiGaku.Modified = True Then
            CalcBeppyoHtsC06x05x03()
            txtTokuteiTaishokuKyosaiHaraiGaku.Modified = False
        End If
    End Sub

    Private Sub txtTekikakuNenkinRyuhoIkanGaku_Validated(sender As Object, e As System.EventArgs) Handles txtTekikakuNenkinRyuhoIkanGaku.Validated
        If txtTekikakuNenkinRyuhoIkanGaku.Modified = True Then
            CalcBeppyoHtsC06x05x03()
            txtTekikakuNenkinRyuhoIkanGaku.Modified = False
        End If
    End Sub

    Private Sub txtKigyoNenkinKobetsuHaraiGaku_Validated(sender As Object, e As System.EventArgs) Handles txtKigyoNenkinKobetsuHaraiGaku.Validated
        If txtKigyoNenkinKobetsuHaraiGaku.Modified = True Then
            CalcBeppyoHtsC06x05x03()
            txtKigyoNenkinKobetsuHaraiGaku.Modified = False
        End If
    End Sub

    Private Sub txtKigyoNenkinKakoSaimuHaraiGaku_Validated(sender As Object, e As System.EventArgs) Handles txtKigyoNenkinKakoSaimuHaraiGaku.Validated
        If txtKigyoNenkinKakoSaimuHaraiGaku.Modified = True Then
            CalcBeppyoHtsC06x05x03()
            txtKigyoNenkinKakoSaimuHaraiGaku.Modified = False
        End If
    End Sub

    Private Sub cboJigyoYoshikiKbn_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboJigyoYoshikiKbn.SelectedIndexChanged
        ' Stays True for the whole swap so other code can tell a selection change is in progress.
        isCboSelectedIndexChanged = True
        ' GetData runs before editRow is updated, so it works against the previous index; it is
        ' skipped when editRow is negative or isPageAfterSelect is True.
        If nowJigyoYoshikiKbn.editRow >= 0 AndAlso isPageAfterSelect = False Then
            GetData(False)
        End If
        ' Example: moving from index 0 to 2 runs GetData with editRow 0, sets editRow to 2, then
        ' calls SetData.
        nowJigyoYoshikiKbn.editRow = cboJigyoYoshikiKbn.SelectedIndex
        SetData(False)
        isCboSelectedIndexChanged = False

    End Sub

#Region " 計算ロジック "
    ''' <summary>
    ''' Order matters: GetData runs before ShinkokushoInputData is converted for the gateway, and
    ''' SetData runs only after SetCalcData has merged the results back.
    ''' </summary>
    Private Sub CalcBeppyoHtsC06x05x03()
        Dim svc As New HtsC06x05x03CalcLogicGW
        GetData(False)
        Dim hojoInfoDataSet = New DataSet
        hojoInfoDataSet = svc.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        HtsCommon.SetCalcData(hojoInfoDataSet, ShinkokushoInputData)
        SetData(False)
        ' The gateway's DataSet is disposed only after SetCalcData and SetData have finished with
        ' its results.
        hojoInfoDataSet.Dispose()
        hojoInfoDataSet = Nothing

        svc = Nothing
    End Sub
    ''' <summary>
    ''' Unlike CalcBeppyoHtsC06x05x03, this calls neither GetData nor SetData, so the caller must
    ''' synchronise the controls with ShinkokushoInputData before and after.
    ''' </summary>
    Private Sub CalcControlHtsC06x05x03()
        Dim svc As New HtsC06x05x03CalcLogicGW
        Dim hojoInfoDataSet = New DataSet
        hojoInfoDataSet = svc.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        HtsCommon.SetCalcData(hojoInfoDataSet, ShinkokushoInputData)
        hojoInfoDataSet.Dispose()
        hojoInfoDataSet = Nothing

        svc = Nothing
    End Sub

#End Region

End Class
