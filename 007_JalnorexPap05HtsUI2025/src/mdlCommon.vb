' Looks up a message by ID through the message-info gateway and shows it with the UIUtil dialog
' that matches its level, returning that dialog's DialogResult. For every level, the caller's
' buttons, icon and support flag are passed straight through. A failed lookup falls back to a
' fixed error dialog.
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data

Module mdlCommon

#Region " ShowMessage関数 "

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' メッセージを表示します
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキストデータ</param>
    ''' <param name="MessageID">メッセージID</param>
    ''' <param name="MessageBoxButton">表示ボタン</param>
    ''' <param name="MessageBoxIcon">表示アイコン</param>
    ''' <param name="ShowSupport">サポート情報表示</param>
    ''' <returns>ダイアログリターン値</returns>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Public Function ShowMessageBox(ByVal UserContext As UserContextData, ByVal MessageID As String, _
                                   Optional ByVal MessageBoxButton As MessageBoxButtons = MessageBoxButtons.OK, _
                                   Optional ByVal MessageBoxIcon As MessageBoxIcon = MessageBoxIcon.None, _
                                   Optional ByVal ShowSupport As Boolean = False) As DialogResult

        ' This New instance is overwritten by the lookup result, so only the returned object
        ' matters.
        Dim msgInfoData As New MessageInfoData
        Dim messageLogic As New FwkMessageInfoLogicGW
        ' Only the message ID is supplied; the six remaining arguments are passed as empty
        ' strings.
        msgInfoData = messageLogic.GetMessageInfo(UserContext, MessageID, "", "", "", "", "", "")

        If (Not IsNothing(msgInfoData)) Then

            ' Question maps to the confirmation dialog, and Information and Warning map to their
            ' own dialogs. Both Fatal and any unlisted level use the error dialog.
            Select Case msgInfoData.MessageLevel
                Case MessageLevel.Question
                    Return UIUtil.ShowConfirmMessage(msgInfoData.MessageContents, MessageBoxButton, MessageBoxIcon, ShowSupport)
                Case MessageLevel.Information
                    Return UIUtil.ShowInfomationMessage(msgInfoData.MessageContents, MessageBoxButton, MessageBoxIcon, ShowSupport)
                Case MessageLevel.Warning
                    Return UIUtil.ShowWarningMessage(msgInfoData.MessageContents, MessageBoxButton, MessageBoxIcon, ShowSupport)
                Case MessageLevel.Fatal
                    Return UIUtil.ShowErrorMessage(msgInfoData.MessageContents, MessageBoxButton, MessageBoxIcon, ShowSupport)
                ' Any level not listed above still shows its text, using the error dialog.
                Case Else
                    Return UIUtil.ShowErrorMessage(msgInfoData.MessageContents, MessageBoxButton, MessageBoxIcon, ShowSupport)
            End Select
        Else
            ' A Nothing result takes this path, which ignores the caller's arguments and always
            ' uses OK, the error icon and no support information.
            Return UIUtil.ShowErrorMessage("メッセージ情報を取得する時にエラー", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End If
    End Function

#End Region

End Module
