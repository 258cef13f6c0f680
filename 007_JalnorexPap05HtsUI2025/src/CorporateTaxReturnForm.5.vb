' Links this tax-return tree page to its input data, saving and recalculating around page switches
' and managing function-key state and default furigana while focus is in the name fields. Leaving
' the page runs GetData then CalcControl; arriving recalculates all data before SetData refreshes
' the controls. Every handler shows errors in a message box instead of rethrowing.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsB01
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Casts the shared HtsData to the return's input type, so callers check for Nothing before
    ''' use.
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData As HtsShinkokushoInputData
        Get
            Return CType(HtsData, HtsShinkokushoInputData)
        End Get
    End Property

#Region "Override Page Methods"

    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ' When the base check returns True the page is left without saving; otherwise the
            ' edits are saved and F9 is disabled.
            If MyBase.PageCheck() Then
                Return True
            End If

            Call PageSave()
            Call SetF9KeyDisable()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Function

    Protected Overrides Sub PageAfterSelect()
        Try
            If ShinkokushoInputData IsNot Nothing Then
                ' Recalculates everything without limit checks so SetData shows totals that
                ' include edits made on other pages.
                Call HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)
                Call SetData()
            End If

            ' F9 is re-enabled even when there is no input data.
            Call SetF9KeyEnable()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Protected Overrides Function PageSave() As Boolean
        ' Controls are read into the data first so that CalcControl works on the current input.
        GetData()

        CalcControl()
    End Function

#End Region

#Region "Event"


    Private Sub MyLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' フォーム初期化
            Call InitForm()

            ' 共通のイベントハンドルの設定
            Call SetCommonEventHandles()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub resultCtrl_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' F5 offers the overwrite toggle only while focus stays in one of these controls;
            ' Leave clears it.
            UclBaseFunction.F5KeyText = "上書切替"
            UclBaseFunction.F5Enabled = True

            If sender Is txtHojinName Then
                ' デフォルトフリガナ格納変数クリア
                m_FuriganaHojinNameTemp = String.Empty
            ElseIf sender Is txtDaihyosha Then
                ' デフォルトフリガナ格納変数クリア
                m_FuriganaDaihyoshaTemp = String.Empty
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub resultCtrl_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            UclBaseFunction.F5KeyText = String.Empty
            UclBaseFunction.F5Enabled = False

            If sender Is txtHojinName Then
                ' 上書きされていない場合で、フリガナが入力変更されていない場合にデフォルトフリガナを設定
                If txtHojinFurigana.IsOverWrite AndAlso txtHojinFurigana.DBValue Is DBNull.Value Then
                    txtHojinFurigana.DBValue = m_FuriganaHojinNameTemp
                End If
            ElseIf sender Is txtDaihyosha Then
                ' 上書きされていない場合で、フリガナが入力変更されていない場合にデフォルトフリガナを設定
                If txtDaihyoshaFurigana.IsOverWrite AndAlso txtDaihyoshaFurigana.DBValue Is DBNull.Value Then
                    txtDaihyoshaFurigana.DBValue = m_FuriganaDaihyoshaTemp
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


#End Region

End Class
