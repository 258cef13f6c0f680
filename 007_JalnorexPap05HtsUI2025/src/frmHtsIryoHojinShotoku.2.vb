' Handles the save, validation and page-change steps of a return-entry tree page, along with the
' override behaviour of two amount fields. Before the page is left, PageBeforeSelect calls
' PageCheck to validate. PageSave then reads the controls with GetData and recalculates with
' CalcControl, and F9 is disabled. When the page is entered, PageAfterSelect recalculates the
' whole return, loads the results into the controls with SetData, enables F9 and moves focus to
' the first amount box. Each handler catches exceptions and shows them in an error dialog rather
' than letting them propagate.
Option Strict Off
Imports Jalnorex.Pap05.Framework.Base
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.Util
Imports Jalnorex.Pap05.Framework.UI.Extension
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.UI2025.HtsCommon

Partial Public Class frmHtsIryoHojinShotoku
    Inherits frmHtsTreePageBase

#Region "プロパティ"

    Private ReadOnly Property ShinkokushoInputData As HtsShinkokushoInputData
        Get
            ' Narrows the base HtsData to HtsShinkokushoInputData; with Option Strict Off this
            ' conversion is checked only at run time.
            Return Me.HtsData
        End Get
    End Property

#End Region

#Region "保存処理"

    ''' <summary>
    ''' 保存処理
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean
        Try
            ' データ取得
            GetData()

            ' 計算
            CalcControl()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Function

#End Region

#Region "保存前処理"

    ''' <summary>
    ''' ページ処理が保存可能かチェックする
    ''' </summary>
    Protected Overrides Function PageCheck() As Boolean

        ' The result is inverted: True means validation failed and the page must not be saved.
        If Not Validate() Then
            Return True
        End If

        Return False
    End Function

#End Region

#Region "ページ遷移"

    ''' <summary>
    ''' ページ選択前処理
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            '必須チェック
            If PageCheck() Then
                ' Returning here skips PageSave and the F9 change, so input that fails validation
                ' is neither written back nor recalculated.
                Return True
            End If

            ' 計算・保存
            PageSave()

            ' F9キーを使用不可に設定
            SetF9KeyDisable()


        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Function

    ''' <summary>
    ''' ページ選択後処理
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        Try
            ' The flag marks that the recalculation and SetData below run as part of entering the
            ' page; it is cleared only after focus has been placed.
            isPageAfterSelect = True
            '計算
            CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)
            'データセット
            SetData()

            'F9キーを使用可能に設定
            SetF9KeyEnable()

            'ページ終了処理
            txtSonotaShotokuKingaku.[Select]()
            isPageAfterSelect = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "画面固有処理"

#Region "共通処理"

    ''' <summary>
    ''' While either overridable amount box has focus, F5 is offered as the override toggle; the
    ''' Leave handler below removes it so other controls never show it.
    ''' </summary>
    Private Sub UwagakiControl_Enter(sender As Object, e As EventArgs) Handles _
        txtShakaihokenShotokuKingaku.Enter _
        , txtKurikoshikessonTokiKojogaku.Enter
        Try
            ' F5キーを使用可能に設定
            UclBaseFunction.F5Enabled = True

            ' F5キーテキストに設定する内容
            UclBaseFunction.F5KeyText = "上書切替"

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub UwagakiControl_Leave(sender As Object, e As EventArgs) Handles _
        txtShakaihokenShotokuKingaku.Leave _
        , txtKurikoshikessonTokiKojogaku.Leave
        Try
            ' F5キーを使用不可に設定
            UclBaseFunction.F5Enabled = False

            ' F5キーテキストに設定する内容
            UclBaseFunction.F5KeyText = String.Empty

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    Private Sub txtShakaihokenShotokuKingaku_OverWriteCheckedChanged() Handles _
        txtShakaihokenShotokuKingaku.OverWriteCheckedChanged
        Try
            ' データセット中の場合は処理終了
            If IsSettingData Then Return

            ' When override is switched off, the box should again show the computed figure, so
            ' CalcBeppyo runs again; the IsSettingData guard above stops this from firing while
            ' SetData is loading values.
            If Not txtShakaihokenShotokuKingaku.IsOverWrite Then
                CalcBeppyo()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub txtKurikoshikessonTokiKojogaku_OverWriteCheckedChanged() Handles _
        txtKurikoshikessonTokiKojogaku.OverWriteCheckedChanged
        Try
            ' データセット中の場合は処理終了
            If IsSettingData Then Return

            ' Same rule as the handler above, applied to this box's override switch.
            If Not txtKurikoshikessonTokiKojogaku.IsOverWrite Then
                CalcBeppyo()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


#End Region

#End Region

End Class
