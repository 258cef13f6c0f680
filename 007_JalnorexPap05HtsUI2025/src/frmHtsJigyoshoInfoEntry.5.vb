' Runs the office entry screen, where a detail panel (name, address, prefecture and municipality
' boxes) edits the active row of the shtJigyoshoInfo grid. The confirm button, Enter on that
' button and F10 each run CheckTsukiJugyoshasu and ShowMessage, then copy the detail into the grid
' with setModifiedDataToGrid. Closing checks every named row, resolves municipality codes, handles
' the GyoseikuErrorFlg, compacts and renumbers the rows, saves through the gateway and releases
' the exclusion lock. The flags isClosing, isF10KeyDown, isF10KeyStop and isViewMessage let the
' combo Leave handlers know which path moved the focus, so they prompt, abort or click confirm as
' needed.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Exceptions
Imports Jalnorex.Pap05.Gsk.Data
Imports Jalnorex.Pap05.Gsk.UI
Imports Jalnorex.Pap05.Common.Data
Imports Jalnorex.Pap05.Common.UI

Partial Public Class frmHtsJigyoshoInfoEntry

    Inherits HtsBase
#Region "データテーブル"

#End Region

#Region "プライベート変数定義"

    '排他エラーが発生したか(True：発生した False：発生していない)
    '事業所情報を保持
#End Region

#Region "コントロール"
#End Region

    ''' <summary>
    ''' Each check that fails sets e.Cancel and exits, so the form stays open and the Finally block
    ''' keeps the lock. Checks run in this order: the detail panel, then each grid row, then code
    ''' resolution and saving.
    ''' </summary>
    Private Sub frmHtsJigyoshoInfoEntry_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        '排他エラーの場合、Closeイベントの処理を行わない
        If IsExclusionError = True Then Exit Sub
        ' Set once the offices are saved: an error before that cancels the close so the edits are kept.
        Dim isSaved As Boolean = False
        Try
            ' The Leave handlers test isClosing and, while it is set, do not click the confirm
            ' button themselves when the focus move below reaches it.
            isClosing = True
            ' Moving focus raises Leave on the combo being edited, so any pending prefecture or
            ' municipality change prompt runs before the checks below.
            Me.btnAffirmation.Focus()
            '終了メッセージの表示、データ更新

            Dim lsmsgid2 As Framework.Data.MessageInfoData = New Framework.Data.MessageInfoData
            Dim lsGW2 As Framework.UI.ServiceGateway.FwkMessageInfoLogicGW = New Framework.UI.ServiceGateway.FwkMessageInfoLogicGW
            ' The close path passes True while the button and F10 paths pass False. A True result
            ' means the close must not go on.
            If CheckTsukiJugyoshasu(True) = True Then
                e.Cancel = True
                Exit Sub
            End If
            ' Only a non-empty name box is checked and copied into the grid. With an empty name
            ' the grid keeps its rows unchanged.
            If Not txtJigyoshoName.Text.Equals("") Then
                If Not txtJigyoshoName.Text Is Nothing Then
                    If ShowMessage() = False Then
                        e.Cancel = True
                        Exit Sub
                    Else
                        If Not txtJigyoshoName.Text.Equals("") Then
                            If Not txtJigyoshoName.Text Is Nothing Then
                                setModifiedDataToGrid()
                            End If
                        End If

                    End If
                End If
            End If


            ' Table rows are matched to grid rows by index: the name is read from grid row index
            ' and the other fields from table row index. A row whose grid name is empty is skipped
            ' entirely. The first failing row and field stops the loop, so only one error is shown
            ' per close attempt.
            If TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Rows.Count > 0 Then
                For index As Integer = 0 To TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Rows.Count - 1
                    If Not NullReplace.NStr(shtJigyoshoInfo(index, JigyoshoInfoCol.Name, 0).Text).Equals("") Then
                        If index = 0 Then
                            ' Rule: the first named row must have Shurui "0". For example, row 0
                            ' with Shurui "1" shows Hts_Err_TopHonshaErr and moves the grid to row
                            ' 0.
                            If Not NullReplace.NStr(TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Rows(0).Item("Shurui")).Equals("0") Then
                                lsmsgid2 = lsGW2.GetMessageInfo(Me.UserContext, "Hts_Err_TopHonshaErr", "", "", "", "", "", "")
                                ' The cancel and the focus move depend on an OK result from this
                                ' OK-only dialog.
                                If UIUtil.ShowErrorMessage(lsmsgid2.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Error) = DialogResult.OK Then
                                    shtJigyoshoInfo.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
                                    txtJigyoshoName.Focus()
                                    e.Cancel = True
                                    Exit Sub
                                End If
                            End If
                        Else
                            ' Rule: every later named row needs a Shurui that is neither "0" nor
                            ' blank after trimming. For example, row 2 with Shurui "0" or " "
                            ' shows Hts_Err_NextHonshaErr and puts the error mark on the Shurui
                            ' combo for row 2.
                            If NullReplace.NStr(TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Rows(index).Item("Shurui")) = "0" Or NullReplace.NStr(TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Rows(index).Item("Shurui")).Trim.Equals("") Then
                                lsmsgid2 = lsGW2.GetMessageInfo(Me.UserContext, "Hts_Err_NextHonshaErr", "", "", "", "", "", "")
                                If UIUtil.ShowErrorMessage(lsmsgid2.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Error) = DialogResult.OK Then
                                    shtJigyoshoInfo.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(index, 0, 0)
                                    cboShurui.Focus()
                                    cboShurui.SetError()
                                    e.Cancel = True
                                    Exit Sub
                                End If
                            End If
                        End If
                        ' Prefecture is checked before municipality. The first of the two that is
                        ' empty decides which combo gets focus and the error mark.
                        If NullReplace.NStr(TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Rows(index).Item("Todoufuken")).Equals("") Then
                            lsmsgid2 = lsGW2.GetMessageInfo(Me.UserContext, "Hts_Err_TodofukenErr", "", "", "", "", "", "")

                            If UIUtil.ShowErrorMessage(lsmsgid2.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Error) = DialogResult.OK Then
                                shtJigyoshoInfo.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(index, 0, 0)
                                cboTodoufuken.Focus()
                                cboTodoufuken.SetError()
                                e.Cancel = True
                                Exit Sub
                            End If
                        End If
                        If NullReplace.NStr(TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Rows(index).Item("Shichoson")).Equals("") Then
                            lsmsgid2 = lsGW2.GetMessageInfo(Me.UserContext, "Hts_Err_ShichosonErr", "", "", "", "", "", "")

                            If UIUtil.ShowErrorMessage(lsmsgid2.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Error) = DialogResult.OK Then
                                shtJigyoshoInfo.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(index, 0, 0)
                                cboShichoson.Focus()
                                cboShichoson.SetError()
                                e.Cancel = True
                                Exit Sub
                            End If
                        End If
                    End If
                Next
            End If

            ' This pass works on HtsJigyoshoInfoEntryResult.HtsJigyoshoInfoData, not on
            ' TblHtsJigyoshoInfo. A row whose prefecture and municipality pair is found gets its
            ' ShichosonCode filled. A row with no match keeps the code it already had. isGyoseiku
            ' becomes True if any matched entry has ShikuchosonKbn "2".
            Dim isGyoseiku As Boolean = False
            For index As Integer = 0 To HtsJigyoshoInfoEntryResult.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Count - 1
                Dim cmmRow = HtsJigyoshoInfoEntryResult.CmmShikuchosonCodeData.M_CmmShikuchosonCode.FindByTodofukenShikuchosonName( _
                                HtsJigyoshoInfoEntryResult.HtsJigyoshoInfoData.M_HtsJigyoshoInfo(index).Todoufuken, _
                                HtsJigyoshoInfoEntryResult.HtsJigyoshoInfoData.M_HtsJigyoshoInfo(index).Shichoson _
                                )
                If cmmRow IsNot Nothing Then
                    HtsJigyoshoInfoEntryResult.HtsJigyoshoInfoData.M_HtsJigyoshoInfo(index).ShichosonCode = NullReplace.NStr(cmmRow.ShikuchosonCode)
                    If cmmRow.ShikuchosonKbn.Equals("2") Then
                        isGyoseiku = True
                    End If
                End If
            Next
            Dim GW = New Hts.UI.ServiceGateway2025.HtsJigyoshoInfoEntryBusinessLogicGW()
            ' When the stored flag is set and no row now matches kind "2", the flag is cleared and
            ' the normal save below continues. When some row still matches, the check dialog
            ' decides instead.
            If HtsJigyoshoInfoEntryResult.HtsBasicInfoData.M_HtsBasicInfo(0).GyoseikuErrorFlg Then
                If Not isGyoseiku Then
                    GW.UpdateGyoseikuErrorFlg(UserContext, False)
                Else
                    Using frm = New frmHtsJigyoshoCheck()
                        frm.MessageID = "Hts_Con_Gyoseiku2"
                        frm.CheckJigyosoInfo = HtsJigyoshoInfoEntryResult.HtsJigyoshoInfoData
                        Dim ret = FormController.Instance.ShowDialog(frm, Me, Nothing)
                        ' Yes keeps the form open for editing. Any other result saves the data and
                        ' lets the close go ahead.
                        If ret = DialogResult.Yes Then
                            e.Cancel = True
                            Exit Sub
                        End If
                        UpdateCurRow()
                        GW.SetData(UserContext, HtsJigyoshoInfoEntryResult)
                        isSaved = True
                    End Using
                    ' Leaving here skips the difference check and the recalculation below. Finally
                    ' still releases the lock, because e.Cancel is False.
                    Exit Sub
                End If
            End If
            ' Blank rows are removed and numbers made contiguous before SetData, so the saved data
            ' carries no empty rows.
            UpdateCurRow()
            GW.SetData(UserContext, HtsJigyoshoInfoEntryResult)
            isSaved = True
            ' CalcHtsAllCalc and the notice run only when the saved offices differ from the backup
            ' in m_BackupDataJigyoshoInfo. A close with no edits saves without recalculating.
            If HasDifferenceHtsJigyoshoInfo(m_BackupDataJigyoshoInfo, HtsJigyoshoInfoEntryResult.HtsJigyoshoInfoData) Then
                CalcHtsAllCalc()
                UIUtil.ShowMessage(Me.UserContext, "Hts_Inf_JigyoshoInfo", "", "", "", "", "", "")
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error)
            If Not isSaved Then e.Cancel = True
        Finally
            ' The lock is released only when the form really closes. A cancelled close keeps it
            ' while editing goes on. An exception caught before the save cancels the close, so
            ' the lock is kept and the edits stay on screen.
            If Not e.Cancel Then
                ExclusionRelease()
            End If
            isClosing = False
        End Try

    End Sub

    Public Function GetTodoufukenCodeByName(ByVal TodoufukenName As String) As String
        TblCmmTodofukenCode = HtsJigyoshoInfoEntryResult.CmmTodofukenCodeData
        For i As Integer = 0 To TblCmmTodofukenCode.M_CmmTodofukenCode.Count - 1
            If TodoufukenName.TrimEnd().Equals(TblCmmTodofukenCode.M_CmmTodofukenCode(i).TodofukenName.TrimEnd()) Then
                Return TblCmmTodofukenCode.M_CmmTodofukenCode(i).TodofukenCode
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Matches on the municipality name alone. If the same name is listed under two prefectures,
    ''' the first listed entry's code is returned. When nothing matches it returns Nothing, and like
    ''' the prefecture lookup it replaces TblCmmShikuchosonCode.
    ''' </summary>
    Public Function GetShichosonCodeByName(ByVal ShichosonName As String) As String
        TblCmmShikuchosonCode = HtsJigyoshoInfoEntryResult.CmmShikuchosonCodeData
        For i As Integer = 0 To TblCmmShikuchosonCode.M_CmmShikuchosonCode.Count - 1
            If ShichosonName.TrimEnd().Equals(TblCmmShikuchosonCode.M_CmmShikuchosonCode(i).ShikuchosonName.TrimEnd()) Then
                Return TblCmmShikuchosonCode.M_CmmShikuchosonCode(i).ShikuchosonCode
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Follows the confirm button path with CalcJigyoshoInfo added. isF10KeyDown stops the Leave
    ''' handlers from clicking confirm themselves. Finally clears both F10 flags, so a stop affects
    ''' only this key press.
    ''' </summary>
    Private Sub frmHttOkurijoBunsho_F10KeyDown() Handles Me.F10KeyDown

        '確定ボタンより処理を行う
        Try
            isF10KeyDown = True
            ' The focus move runs the edited combo's Leave handler first. If the user answers No
            ' to its change warning, that handler sets isF10KeyStop and this handler stops.
            Me.btnAffirmation.Focus()
            If isF10KeyStop Then
                Exit Sub
            End If
            If CheckTsukiJugyoshasu(False) = True Then
                Exit Sub
            End If

            ' Runs only on the F10 path, before the detail panel is checked.
            CalcJigyoshoInfo()
            If Not txtJigyoshoName.Text.Equals("") Then
                If Not txtJigyoshoName.Text Is Nothing Then
                    If ShowMessage() = False Then
                        'エラーを表示する場合
                        Exit Sub
                    End If
                End If

            End If
            If Not txtJigyoshoName.Text.Equals("") Then
                If Not txtJigyoshoName.Text Is Nothing Then
                    'グリッドに事業所情報を反映する
                    setModifiedDataToGrid()
                    'DBロード時のバグ対応処置
                    CoulmNameAdd()

                    ' Shows the 1-based position of the active grid row. For example, MRow 0
                    ' displays "1".
                    txtNumber.Text = (shtJigyoshoInfo.ActivePosition.MRow + 1).ToString
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            isF10KeyDown = False
            isF10KeyStop = False

        End Try

    End Sub

    ''' <summary>
    ''' Because this is declared Shadows, a call through a base-typed reference reaches the base
    ''' Close and not this one. Errors from CloseMe are shown, not thrown.
    ''' </summary>
    Public Shadows Sub Close()
        Try
            CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#Region "ボタン"
    ''' <summary>
    ''' The Leave handlers reach this same code through PerformClick. They clear isViewMessage
    ''' first, so the Leave raised during this click does not prompt again.
    ''' </summary>
    Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Try
            If CheckTsukiJugyoshasu(False) = True Then
                Exit Sub
            End If
            If Not txtJigyoshoName.Text.Equals("") Then
                If Not txtJigyoshoName.Text Is Nothing Then
                    If ShowMessage() = False Then
                        'エラーを表示する場合
                        Exit Sub
                    End If
                End If
            End If
            If Not txtJigyoshoName.Text.Equals("") Then
                If Not txtJigyoshoName.Text Is Nothing Then
                    'グリッドに事業所情報を反映する
                    setModifiedDataToGrid()
                    'DBロード時のバグ対応処置
                    CoulmNameAdd()
                    txtNumber.Text = (shtJigyoshoInfo.ActivePosition.MRow + 1).ToString
                End If

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Only Enter is handled, and it runs the same steps as a click. Other keys pass through.
    ''' </summary>
    Private Sub btnAffirmation_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnAffirmation.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                If CheckTsukiJugyoshasu(False) = True Then
                    Exit Sub
                End If
                If Not txtJigyoshoName.Text.Equals("") Then
                    If Not txtJigyoshoName.Text Is Nothing Then
                        If ShowMessage() = False Then
                            'エラーを表示する場合
                            Exit Sub
                        End If
                    End If
                End If
                If Not txtJigyoshoName.Text.Equals("") Then
                    If Not txtJigyoshoName.Text Is Nothing Then
                        'グリッドに事業所情報を反映する
                        setModifiedDataToGrid()
                        'DBロード時のバグ対応処置
                        CoulmNameAdd()
                        txtNumber.Text = (shtJigyoshoInfo.ActivePosition.MRow + 1).ToString
                    End If
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Removes every row whose JigyoshoName, Address, Juminzei, Jigyozei and Jigyoshosu are all
    ''' DBNull. Other columns are not checked, so a row holding only a prefecture is still removed.
    ''' Each outer step removes at most one row and the index drops by one, so the index always
    ''' stays within the shrinking table. Example: with three rows where rows 0 and 2 are blank,
    ''' index 2 removes row 2, index 1 removes row 0, and one row remains.
    ''' </summary>
    Private Sub UpdateCurRow()
        For index As Integer = TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Count - 1 To 0 Step -1
            For inner As Integer = index To 0 Step -1
                If IsDBNull(TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Rows(inner).Item("JigyoshoName")) And _
                IsDBNull(TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Rows(inner).Item("Address")) And _
                IsDBNull(TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Rows(inner).Item("Juminzei")) And _
                IsDBNull(TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Rows(inner).Item("Jigyozei")) And _
                IsDBNull(TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Rows(inner).Item("Jigyoshosu")) Then
                    TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Rows.RemoveAt(inner)

                    Exit For
                End If
            Next
        Next

        For index As Integer = 0 To TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Count - 1
            ' Renumbers from 1 with no gaps after removal. For example, the remaining rows get
            ' JigyoshoNumber 1, 2, 3.
            TblHtsJigyoshoInfo.M_HtsJigyoshoInfo(index).JigyoshoNumber = index + 1
        Next
    End Sub

    ''' <summary>
    ''' Looks up the message text by ID and picks the dialog type from its MessageLevel. Unknown
    ''' levels are shown as errors. If the lookup returns Nothing, a fixed error box appears and the
    ''' function returns the default DialogResult, which is None.
    ''' </summary>
    Public Function ShowMessageBox(ByVal UserContext As Framework.Data.UserContextData, ByVal MessageID As String, Optional ByVal MessageBoxButton As System.Windows.Forms.MessageBoxButtons = System.Windows.Forms.MessageBoxButtons.OK, Optional ByVal MessageBoxIcon As System.Windows.Forms.MessageBoxIcon = System.Windows.Forms.MessageBoxIcon.None, Optional ByVal ShowSupport As Boolean = False) As DialogResult
        Dim result As DialogResult
        Dim lsmsgid As Framework.Data.MessageInfoData = New Framework.Data.MessageInfoData
        Dim lsGW As Framework.UI.ServiceGateway.FwkMessageInfoLogicGW = New Framework.UI.ServiceGateway.FwkMessageInfoLogicGW
        lsmsgid = lsGW.GetMessageInfo(UserContext, MessageID, "", "", "", "", "", "")
        If Not IsNothing(lsmsgid) Then
            Select Case lsmsgid.MessageLevel
                Case Framework.Data.MessageLevel.Confirm
                    result = UIUtil.ShowConfirmMessage(lsmsgid.MessageContents, MessageBoxButton, MessageBoxIcon, ShowSupport)
                Case Framework.Data.MessageLevel.Information
                    result = UIUtil.ShowInfomationMessage(lsmsgid.MessageContents, MessageBoxButton, MessageBoxIcon, ShowSupport)
                Case Framework.Data.MessageLevel.Warning
                    result = UIUtil.ShowWarningMessage(lsmsgid.MessageContents, MessageBoxButton, MessageBoxIcon, ShowSupport)
                Case Framework.Data.MessageLevel.Error
                    result = UIUtil.ShowErrorMessage(lsmsgid.MessageContents, MessageBoxButton, MessageBoxIcon, ShowSupport)
                Case Else
                    result = UIUtil.ShowErrorMessage(lsmsgid.MessageContents, MessageBoxButton, MessageBoxIcon, ShowSupport)
            End Select
        Else
            MessageBox.Show("メッセージ情報を取得する時にエラー", "エラー", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        End If
        Return result
    End Function

#Region "コンボ・テキスト"
    ''' <summary>
    ''' Rebuilds the municipality choices for the selected prefecture. With empty prefecture text
    ''' the combo is only disabled, and its old items are left in place.
    ''' </summary>
    Private Sub cboTodoufuken_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTodoufuken.SelectedIndexChanged
        Dim shikuchosonList As ArrayList
        Dim index As Integer
        Try
            shikuchosonList = New ArrayList
            shikuchosonList.Clear()
            cboShichoson.Enabled = False
            If Not cboTodoufuken.Text.Equals("") Then
                cboShichoson.Enabled = True
                cboShichoson.Items.Clear()
                shikuchosonList = GetShikuchosonName(cboTodoufuken.Text, TblCmmShikuchosonCode.M_CmmShikuchosonCode)
                For index = 0 To shikuchosonList.Count - 1
                    ' Each list string is split by byte position: bytes 1 to 6 become the third
                    ' argument, and the rest from byte 7 becomes the second. The test reads
                    ' element 0 on every pass, so an empty first entry means no items are added at
                    ' all.
                    If Not CStr(shikuchosonList(0)).Equals("") Then
                        cboShichoson.Items.Add("", Framework.Library.Strings.MidB(CStr(shikuchosonList(index)), 7, 0), Framework.Library.Strings.MidB(CStr(shikuchosonList(index)), 1, 6))
                    End If
                Next
            End If
            ' Clears the error mark that the close checks may have put on the municipality combo.
            cboShichoson.ClearError()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Selecting all on entry lets typing replace the whole name.
    ''' </summary>
    Private Sub txtJigyoshoName_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJigyoshoName.Enter
        Try
            txtJigyoshoName.SelectAll()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub txtAddress_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAddress.Enter
        Try
            txtAddress.SelectAll()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Prompts only when isViewMessage is set, the grid is not the active control, lsUpDateRegflag
    ''' is set, and the prefecture differs from beforeTodofuken. The form names are passed as a
    ''' message parameter.
    ''' </summary>
    Private Sub cboTodoufuken_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTodoufuken.Leave
        Dim formName As String
        Dim shikuchosonList As ArrayList
        Dim index As Integer
        Try
            formName = "第六号様式、第六号の三様式"
            If isViewMessage AndAlso Me.ActiveControl IsNot shtJigyoshoInfo Then
                afterTodofuken = cboTodoufuken.Text
                If lsUpDateRegflag AndAlso beforeTodofuken <> afterTodofuken Then
                    ' No restores the previous prefecture, rebuilds its municipality list the same
                    ' way as SelectedIndexChanged, and puts back beforeShichoson. During F10 it
                    ' also sets isF10KeyStop so that key press does nothing more.
                    If UIUtil.ShowMessage2(UserContext, "Hts_Wrn_TodofukenShichosonNameChange", "1", "都道府県", "2", formName, "", "") = Framework.Data.MessageDialogResult2.No Then
                        cboTodoufuken.Text = beforeTodofuken
                        afterTodofuken = beforeTodofuken
                        If isF10KeyDown Then
                            isF10KeyStop = True
                        End If
                        shikuchosonList = New ArrayList
                        shikuchosonList.Clear()
                        If Not cboTodoufuken.Text.Equals("") Then
                            cboShichoson.Enabled = True
                            cboShichoson.Items.Clear()
                            shikuchosonList = GetShikuchosonName(cboTodoufuken.Text, TblCmmShikuchosonCode.M_CmmShikuchosonCode)
                            For index = 0 To shikuchosonList.Count - 1
                                If Not CStr(shikuchosonList(0)).Equals("") Then
                                    cboShichoson.Items.Add("", Framework.Library.Strings.MidB(CStr(shikuchosonList(index)), 7, 0), Framework.Library.Strings.MidB(CStr(shikuchosonList(index)), 1, 6))
                                End If
                            Next
                        End If
                        cboShichoson.ClearError()
                        cboShichoson.Text = beforeShichoson
                    ElseIf Me.ActiveControl Is btnAffirmation AndAlso Not isF10KeyDown AndAlso Not isClosing Then
                        isViewMessage = False
                        btnAffirmation.PerformClick()
                        If Not String.Empty.Equals(NullReplace.NStr(txtJigyoshoName.DBValue)) Then
                            ' After the click, a non-empty DBValue in the name box paints the
                            ' municipality combo with the colour (255, 48, 48).
                            cboShichoson.BackColor = Color.FromArgb(255, 48, 48)
                        End If
                        isViewMessage = True
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Warns only when the municipality is non-empty and differs from beforeShichoson while the
    ''' prefecture is unchanged. A prefecture change is handled by the prefecture Leave handler, and
    ''' this warning is skipped.
    ''' </summary>
    Private Sub cboShichoson_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboShichoson.Leave
        Try
            If isViewMessage AndAlso Me.ActiveControl IsNot shtJigyoshoInfo Then
                Dim formName As String = "第二十号様式、第二十号の三様式"
                afterShichoson = cboShichoson.Text
                If afterShichoson <> "" AndAlso lsUpDateRegflag AndAlso beforeTodofuken = afterTodofuken AndAlso beforeShichoson <> afterShichoson Then
                    ' No restores beforeShichoson and, during F10, stops the key press through
                    ' isF10KeyStop. Otherwise focus on confirm outside F10 and closing runs the
                    ' click at once and resets the name box colour to the window colour.
                    If UIUtil.ShowMessage2(UserContext, "Hts_Wrn_TodofukenShichosonNameChange", "1", "市町村", "2", formName, "", "") = Framework.Data.MessageDialogResult2.No Then
                        cboShichoson.Text = beforeShichoson
                        If isF10KeyDown Then
                            isF10KeyStop = True
                        End If
                    ElseIf Me.ActiveControl Is btnAffirmation AndAlso Not isF10KeyDown AndAlso Not isClosing Then
                        isViewMessage = False
                        btnAffirmation.PerformClick()
                        txtJigyoshoName.BackColor = SystemColors.Window
                        isViewMessage = True
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

End Class
