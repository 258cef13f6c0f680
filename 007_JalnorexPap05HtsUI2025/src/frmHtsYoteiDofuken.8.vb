' Validates and saves the prefecture entry page before the user leaves it. PageBeforeSelect runs
' PageCheck, then PageSave, and then disables F7 and F9; PageCloseAfter turns F7 back on only when
' the close was cancelled. PageCheck returns True when the page is valid and False after showing
' an error. PageSave writes data only when the edit table has rows and a prefecture is chosen, and
' only then recalculates.
Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsYoteiDofuken
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    ''' <summary>
    ''' このページに移動する場合は、あらかじめページ内でセーブする
    ''' </summary>
    ''' <returns>true:エラーのため移動せず</returns>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ''検証なし
            If PageCheck() = False Then Return True
            ' Saving happens only after the check has passed, so invalid input is never written.
            PageSave()

            ' F7 stays disabled until PageCloseAfter receives a cancel.
            SetF7KeyDisable()
            SetF9KeyDisable()
            ''エラーなし
            Return False
        Catch ex As Exception
            ' After an exception the function returns True, so the caller stays on the page.
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。")
            Return True
        End Try
    End Function

    Public Overrides Sub PageCloseAfter(ByVal isCancel As Boolean)

        ''キャンセルの場合はF7ボタン使用可能とする
        If isCancel = True Then
            SetF7KeyEnable()
            MyBase.PageCloseAfter(isCancel)
        End If

    End Sub

    Protected Overrides Function PageCheck() As Boolean
        ' The base check returns True on an error, this page False: an error keeps the page.
        If MyBase.PageCheck() Then Return False

        ''妥当性確認
        'コントロールの妥当性チェックを実行する前に必要な処理があればここで行う。
        Dim message As New Framework.Data.MessageInfoData
        Dim mw As New Framework.UI.ServiceGateway.FwkMessageInfoLogicGW

        '編集用テーブルの件数を取得
        If Me.TblHtsYoteiDofukenData.Count = 0 Then
            ' An empty edit table skips every control check, and PageSave writes nothing in that
            ' case either.
            Return True
        End If

        ''19.5.13 REDMINE #53484 
        ''必須チェックを行う
        If cboToDoFuKen.SelectedIndex = -1 Then
            message = mw.GetMessageInfo(UserContext, "Hts_Err_TodofukenErr", "", "", "", "", "", "")
            UIUtil.ShowErrorMessage(message.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return False
        End If

        ' Both dates blank counts as "no period" and passes. Only one blank, for example From set
        ' and To empty, is an error.
        If Me.txtJigyoDateFr.DBValue Is System.DBNull.Value Or Me.txtJigyoDateTo.DBValue Is System.DBNull.Value Then

            '差異工程期間が片方のみ入力
            If Not (Me.txtJigyoDateFr.DBValue Is System.DBNull.Value And Me.txtJigyoDateTo.DBValue Is System.DBNull.Value) Then
                message = mw.GetMessageInfo(UserContext, "Hts_Err_Date", "", "", "", "", "", "")
                Call Me.txtJigyoDateTo.SetError()
                Call Me.txtJigyoDateFr.SetError()
                UIUtil.ShowErrorMessage(message.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
                Me.txtJigyoDateFr.Focus()
                Return False
            End If

        Else

            '差異工程期間大小関係チェック
            '期間(自)が期間(至)より大きい場合
            If Me.txtJigyoDateTo.Value < Me.txtJigyoDateFr.Value Then
                Call Me.txtJigyoDateTo.SetError()
                Call Me.txtJigyoDateFr.SetError()
                message = mw.GetMessageInfo(UserContext, "Hts_Err_Date", "", "", "", "", "", "")
                UIUtil.ShowErrorMessage(message.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
                Me.txtJigyoDateFr.Focus()
                Return False
            End If
        End If


        ' Clears marks left on both date fields by an earlier failed check.
        Call Me.txtJigyoDateTo.ClearError()
        Call Me.txtJigyoDateFr.ClearError()

        Return True

    End Function


    ''' <summary>
    ''' The function has no Return, so it yields the Boolean default, False.
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean

        If 0 < TblHtsYoteiDofukenData.Count Then
            ' Same condition as the required check in PageCheck.
            If cboToDoFuKen.SelectedIndex <> -1 Then '19.5.14 REDMINE #53484
                Call UpdateData()
                Call CalcClass(False)
            End If
        End If
    End Function

End Class
