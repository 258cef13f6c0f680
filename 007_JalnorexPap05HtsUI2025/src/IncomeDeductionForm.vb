' Moves the HTS B03x01 input data between this page's controls and the shared declaration data,
' and reruns calculations around those moves. When the page is selected, all calculations are
' rerun, the controls are filled from the data, and then focus, enabled states and the F9 key are
' set. When the page is left, PageCheck decides whether the page is saved; a save reads the
' controls back before calculating. Four amount boxes call EnabledFunction on entry and
' DisabledFunction on exit, and three of them call CalcBeppyoHtsB03x01 when switched into
' overwrite mode.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsB03x01f
    Inherits frmHtsTreePageBase

#Region "プロパティ"

    ''' <summary>申告書入力データ</summary>
    Private ReadOnly Property ShinkokushoInputData As HtsShinkokushoInputData
        Get
            ' Exposes the base HtsData under the type this page works with; the save and select
            ' paths read the data through it.
            Return Me.HtsData
        End Get
    End Property

#End Region

#Region "オーバーライドメソッド"

    ''' <summary>
    ''' ページの内容を保存します。
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean
        Dim res As Boolean
        Try

            ' With no data loaded, both reading the controls and the calculation are skipped.
            ' GetData runs first so the calculation sees the values just entered.
            If Me.ShinkokushoInputData IsNot Nothing Then
                'データを取得する
                GetData()
                '計算を行う
                CalcControlHtsB03x01()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex)
        End Try

        Return res
    End Function

    ''' <summary>
    ''' ページをアクティブになった時の処理。
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()

        Try
            '計算を行う
            HtsCommon.CalcHtsAllNoLimitCheck(Me.UserContext, Me.ShinkokushoInputData)
            If Me.ShinkokushoInputData IsNot Nothing AndAlso Me.ShinkokushoInputData.HtsB03x01Data IsNot Nothing Then
                SetData(True)
            End If
            Me.txtTsumitateKichuZoka.Select()

            Call SetEnabled()
            Call SetF9KeyEnable()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex)
        End Try

    End Sub

    Protected Overrides Function PageBeforeSelect() As Boolean
        Dim res As Boolean
        Try
            ' When PageCheck returns True, the method returns True at once, so neither the save
            ' nor the F9 disable runs.
            If PageCheck() Then
                res = True
                Return res
            End If

            PageSave()

            Call SetF9KeyDisable()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex)
        End Try

        Return res

    End Function

#End Region

#Region "コントロールイベント"

    ''' <summary>
    ''' Shared by four amount boxes, so EnabledFunction and DisabledFunction bracket the time focus
    ''' stays in any one of them.
    ''' </summary>
    Private Sub txtToukiBasicHojinZei_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShotokuForeignEkikinFusannyuGaku.Enter, _
            txtShotokuShipSonkinSannyuGaku.Enter, _
            txtShotokuShipEkikinSannyuGaku.Enter, _
            txtShotokuBeefKojoGaku.Enter
        Try
            EnabledFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex)
        End Try
    End Sub

    Private Sub txtToukiBasicHojinZei_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShotokuForeignEkikinFusannyuGaku.Leave, _
            txtShotokuShipSonkinSannyuGaku.Leave, _
            txtShotokuShipEkikinSannyuGaku.Leave, _
            txtShotokuBeefKojoGaku.Leave
        Try
            DisabledFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex)
        End Try
    End Sub

    Private Sub txtShotokuForeignEkikinFusannyuGakui_OverWriteCheckedChanged() Handles txtShotokuForeignEkikinFusannyuGaku.OverWriteCheckedChanged
        Try
            ' Changes raised while IsSettingData is True are ignored, so no recalculation runs
            ' then.
            If Me.IsSettingData Then
                Exit Sub
            End If

            ' Only a switch into overwrite mode recalculates; switching back out calls nothing.
            If UIUtil.GetResultTextState(Me.txtShotokuForeignEkikinFusannyuGaku) = UIUtil.TextState.Overwrite Then
                CalcBeppyoHtsB03x01()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex)
        End Try
    End Sub

    Private Sub txtShotokuShipSonkinSannyuGaku_OverWriteCheckedChanged() Handles txtShotokuShipSonkinSannyuGaku.OverWriteCheckedChanged
        Try
            If Me.IsSettingData Then
                Exit Sub
            End If

            If UIUtil.GetResultTextState(Me.txtShotokuShipSonkinSannyuGaku) = UIUtil.TextState.Overwrite Then
                CalcBeppyoHtsB03x01()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex)
        End Try
    End Sub

    Private Sub txtShotokuShipEkikinSannyuGaku_OverWriteCheckedChanged() Handles txtShotokuShipEkikinSannyuGaku.OverWriteCheckedChanged
        Try
            If Me.IsSettingData Then
                Exit Sub
            End If

            If UIUtil.GetResultTextState(Me.txtShotokuShipEkikinSannyuGaku) = UIUtil.TextState.Overwrite Then
                CalcBeppyoHtsB03x01()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex)
        End Try
    End Sub

#End Region

End Class
