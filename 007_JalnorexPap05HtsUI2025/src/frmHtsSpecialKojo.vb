' A dialog for picking the test research expense category of the first basic-info record in the
' shared return input data. On Load, SetData reads the small-and-medium enterprise flag from the
' first client-info record and checks the option that matches the stored category. The three
' options are enabled only when that flag is True. OK sets isGetData and closes; the Closing
' handler then writes the chosen option back as "0", "1" or "2", runs the full input data through
' the calculation gateway and stores the results. Cancel, or any other way of closing, skips both
' steps.
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Library.Common
Imports Jalnorex.Pap05.Framework.UI

<ClassVersionAttribute("11.4.1")> _
Public Class frmHtsSpecialKojo
    Inherits FormBase

#Region " Protected Members "

    ''' <summary>
    ''' SetData fills this from the first client-info record; it decides which options are enabled
    ''' and which one SetDataBasicInfo checks.
    ''' </summary>
    Protected IsChushokigyokbn As Boolean   '中小企業者等(B0054)
    ''' <summary>
    ''' Stays True only while SetData runs, so a GetData call during population returns without
    ''' writing anything back.
    ''' </summary>
    Protected IsSettingData As Boolean  '設定フラグ(BTGで設定のときTrue)
    ''' <summary>
    ''' Only btnOK_Click sets this True, and Load resets it to False, so the write-back and
    ''' recalculation in Closing run only after OK.
    ''' </summary>
    Protected isGetData As Boolean

#End Region

#Region " 法人税額の特別控除額 Properties "

    ''' <summary>
    ''' The cast runs on every access, so DataHolder must be an HtsShinkokushoInputDataHolder or
    ''' each caller fails with an InvalidCastException.
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData() As Pap05.Hts.Data2025.HtsShinkokushoInputData
        Get
            Return DirectCast(Me.DataHolder, HtsShinkokushoInputDataHolder).ShinkokushoInputData
        End Get
    End Property

#End Region

#Region " Form Events "

    Private Sub frmHtsSpecialKojo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.SetData()

            ' SetData must run first because it sets IsChushokigyokbn.
            If Me.IsChushokigyokbn = False Then
                Me.optShiAdvantage.Enabled = False
                Me.optShiB06x06.Enabled = False
                Me.optShiB06x07.Enabled = False
            Else
                Me.optShiAdvantage.Enabled = True
                Me.optShiB06x06.Enabled = True
                Me.optShiB06x07.Enabled = True
            End If
            isGetData = False

        Catch ex As Exception
            Pap05.Framework.UI.UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    Private Sub frmHtsSpecialKojo_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            If isGetData Then
                '帳票単位として期首・子会社・試験研究費を別単位にせず、
                '同一単位とみなし計算処理を行う
                Me.GetData()
                ' GetData must come first so the calculation sees the newly chosen category; the
                ' empty DataSet created here is replaced by CalcControl's result.
                Dim dsOutput As New DataSet
                Dim _htsCalcLogicGW As New Hts.UI.ServiceGateway2025.HtsAllNoLimitCheckCalcLogicGW
                ' The whole input data is converted to a DataSet and recalculated, not only the
                ' changed category.
                dsOutput = _htsCalcLogicGW.CalcControl(UserContext, Hts.UI2025.HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))
                HtsCommon.SetCalcData(dsOutput, Me.ShinkokushoInputData)
                '呼び出し解放
                dsOutput.Dispose()
                dsOutput = Nothing
            End If

        Catch ex As Exception
            Pap05.Framework.UI.UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " Button Events "

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            Me.isGetData = True
            Me.Close()

        Catch ex As Exception
            Pap05.Framework.UI.UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            Me.isGetData = False
            Me.Close()

        Catch ex As Exception
            Pap05.Framework.UI.UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " 設定処理 "

    ''' <summary>
    ''' 設定処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData()
        '設定中フラグをONにする
        Me.IsSettingData = True
        '中小企業者等（B0054）
        Me.IsChushokigyokbn = Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).ChushoKigyoKbn
        '上位表示レイアウトに表示：試験研究費
        Me.SetDataBasicInfo()
        '設定中フラグをOFFにする
        Me.IsSettingData = False
    End Sub

    ''' <summary>
    ''' 設定処理:試験研究費
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataBasicInfo()
        ' If there is no basic-info record, no option is checked from stored data.
        If (Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo.Count = 0) Then
            Return
        End If
        '中小企業者等（B0054）
        If Me.IsChushokigyokbn = True Then
            ' A stored value other than "0", "1" or "2" leaves the options as they are.
            Select Case ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ShikenKenkyuhiKbn
                Case "0"
                    Me.optShiAdvantage.Checked = True
                Case "1"
                    Me.optShiB06x06.Checked = True
                Case "2"
                    Me.optShiB06x07.Checked = True
            End Select
        Else
            ' For other companies this option is checked even though it is disabled. For example,
            ' ChushoKigyoKbn False leads to this option being checked, and OK then stores "1".
            Me.optShiB06x06.Checked = True
        End If
    End Sub

#End Region

#Region " 取得処理 "

    ''' <summary>
    ''' 取得処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData()
        '設定中は取得処理を行わない
        If Me.IsSettingData Then Return
        '基本情報の取得
        Me.GetDataBasicInfo()
    End Sub

    ''' <summary>
    ''' 取得処理:試験研究費
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataBasicInfo()
        '中小企業者等（B0054）
        If Me.optShiAdvantage.Checked Then
            ' This is the reverse of the mapping in SetDataBasicInfo: the first option is "0",
            ' optShiB06x06 is "1" and optShiB06x07 is "2".
            ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ShikenKenkyuhiKbn = "0" '試験研究費区分
        ElseIf Me.optShiB06x06.Checked Then
            ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ShikenKenkyuhiKbn = "1" '試験研究費区分
        ElseIf Me.optShiB06x07.Checked Then
            ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ShikenKenkyuhiKbn = "2" '試験研究費区分
        End If
    End Sub

#End Region

End Class
