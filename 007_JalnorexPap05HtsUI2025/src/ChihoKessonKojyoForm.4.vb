' Handles the deduction-limit selection and the business-year settings on this form. It
' recalculates through a calculation gateway and adjusts controls from the basic-info record. A
' recalculation pulls screen values into ShinkokushoInputData and converts them to a DataSet for
' the gateway. It then merges the returned DataSet back and refreshes the screen. The first row of
' M_HtsBasicInfo decides which controls are shown or made read-only, and the IsSettingData flag
' stops recalculation while data is being loaded.
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.MultiRow
Imports GrapeCity.Win.Input

Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsC06x09
    Inherits frmHtsTreePageBase

#Region "変数"

    ''' <summary>
    ''' Holds a combo index; SetCboJigyoYoshikiKbn stores the final selected index in editRow of the
    ''' nowJigyoYoshikiKbn field.
    ''' </summary>
    Private Structure strJigyoYoshikiKbn
        Dim editRow As Integer
    End Structure

#End Region

#Region "Event"

    ''' <summary>
    ''' 所得控除限度額選択
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント</param>
    ''' <remarks></remarks>
    Private Sub cboShotokuKojoGendoGaku_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles cboShotokuKojoGendoGaku.SelectedIndexChanged

        Try

            ' Selection changes raised while the form is filling its controls are ignored, so
            ' loading data does not start a recalculation.
            If Me.IsSettingData Then
                Exit Sub
            End If

            Me.CalcBeppyoC06x09()

        Catch ex As Exception
            ' Any failure during recalculation is shown in an error dialog instead of leaving the
            ' event handler as an exception.
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "計算処理"

    ''' <summary>
    ''' HTS別表計算処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcControlHtsC06x09()

        ' Unlike CalcBeppyoC06x09, this calls CalcControl without GetData or SetData. It works on
        ' whatever ShinkokushoInputData already holds and leaves the screen controls untouched.
        Dim HtsC06x09CalcLogicGW As HtsC06x09CalcLogicGW = New HtsC06x09CalcLogicGW
        Dim CalcedDs As DataSet = New DataSet
        CalcedDs = HtsC06x09CalcLogicGW.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        HtsCommon.SetCalcData(CalcedDs, ShinkokushoInputData)
        CalcedDs.Dispose()
        CalcedDs = Nothing
        HtsC06x09CalcLogicGW = Nothing
    End Sub

    ''' <summary>
    ''' HTS別表計算処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcBeppyoC06x09()

        Try

            Dim HtsC06x09CalcLogicGW As HtsC06x09CalcLogicGW = New HtsC06x09CalcLogicGW
            Dim CalcedDs As DataSet = New DataSet

            ' GetData must run first so the gateway calculates from the values currently on
            ' screen. SetData runs after the merge so the calculated results appear in the
            ' controls.
            Me.GetData()
            CalcedDs = HtsC06x09CalcLogicGW.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
            HtsCommon.SetCalcData(CalcedDs, ShinkokushoInputData)
            Me.SetData()

            CalcedDs.Dispose()
            CalcedDs = Nothing
            HtsC06x09CalcLogicGW = Nothing

        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "事業年度の設定"

    ''' <summary>
    ''' 事業年度の設定処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetCboJigyoYoshikiKbn()

        ' Index 0 is the default. Index 1 is forced only when JigyoYoshikiKbn is not "0" and
        ' DenkiKyokyuGyoKbn is set, and in that case the combo is hidden so the user cannot change
        ' it.
        cboJigyoYoshikiKbn.SelectedIndex = 0

        With ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0)
            If .JigyoYoshikiKbn.Equals("0") Then
                Me.lblJigyoYoshikiKbn.Visible = False
                Me.cboJigyoYoshikiKbn.Visible = False
            Else
                If .DenkiKyokyuGyoKbn Then
                    Me.lblJigyoYoshikiKbn.Visible = False
                    Me.cboJigyoYoshikiKbn.Visible = False
                    cboJigyoYoshikiKbn.SelectedIndex = 1
                End If
            End If
        End With

        ' This runs after every branch, so it records the forced choice. For example, it stores 1
        ' when DenkiKyokyuGyoKbn set the index.
        nowJigyoYoshikiKbn.editRow = Me.cboJigyoYoshikiKbn.SelectedIndex

    End Sub

    ''' <summary>
    ''' 事業年度区分と電気供給業区分によるコントロールの制御を行う
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 　2014.02.26 Ⅱ.7.再行革対応
    ''' </history>
    Private Sub SetControlsStateByJigyoYoshikiKbnAndDenkiKyokyuGyoKbn()

        With ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0)
            ' The three amount boxes become read-only in two cases: when JigyoYoshikiKbn is "1"
            ' without DenkiKyokyuGyoKbn, or when HojinKojinRendoKbn is false whatever the other
            ' flags are. Otherwise their state and format stay as they were.
            If (.JigyoYoshikiKbn.Equals("1") AndAlso Not .DenkiKyokyuGyoKbn) OrElse Not ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0).HojinKojinRendoKbn Then

                UIUtil.SetEnable(txtTokiKessonGaku, True, UIUtil.TextState.ReadOnly)
                ' The pattern groups digits by thousands with no decimal places, so 1234567 shows
                ' as 1,234,567. Format and DisplayFormat use the same pattern, so edit and display
                ' look alike.
                txtTokiKessonGaku.Format = New NumberFormat("##,###,###,###", "", "", "-", "", "", "")
                txtTokiKessonGaku.DisplayFormat = New NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")

                UIUtil.SetEnable(txtSaigaiSonshitsuGaku, True, UIUtil.TextState.ReadOnly)
                txtSaigaiSonshitsuGaku.Format = New NumberFormat("##,###,###,###", "", "", "-", "", "", "")
                txtSaigaiSonshitsuGaku.DisplayFormat = New NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")

                UIUtil.SetEnable(txtHokenKingaku, True, UIUtil.TextState.ReadOnly)
                txtHokenKingaku.Format = New NumberFormat("##,###,###,###", "", "", "-", "", "", "")
                txtHokenKingaku.DisplayFormat = New NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")

            End If
        End With

    End Sub

#End Region

End Class
