Imports System.Text.RegularExpressions
Imports System.Windows.Forms
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway

Namespace Pap05.Framework.UI

    ''' <summary>
    ''' Helpers of the screens: message boxes (by text, or by message ID read from the database), finding a
    ''' control by name, and the grey-out of controls.
    ''' </summary>
    Partial Public Class UIUtil

#Region " Message boxes by text "

        Public Shared Function ShowErrorMessage(ByVal message As String, Optional ByVal buttons As MessageBoxButtons = MessageBoxButtons.OK, Optional ByVal icon As MessageBoxIcon = MessageBoxIcon.Error, Optional ByVal showSupport As Boolean = False) As DialogResult
            Return Show(message, Nothing, buttons, icon)
        End Function

        ''' <summary>Shows message and writes ex to the log.</summary>
        Public Shared Function ShowErrorMessage(ByVal message As String, ByVal ex As Exception, Optional ByVal buttons As MessageBoxButtons = MessageBoxButtons.OK, Optional ByVal icon As MessageBoxIcon = MessageBoxIcon.Error, Optional ByVal showSupport As Boolean = False) As DialogResult
            Return Show(message, ex, buttons, icon)
        End Function

        Public Shared Function ShowWarningMessage(ByVal message As String, Optional ByVal buttons As MessageBoxButtons = MessageBoxButtons.OK, Optional ByVal icon As MessageBoxIcon = MessageBoxIcon.Warning, Optional ByVal showSupport As Boolean = False) As DialogResult
            Return Show(message, Nothing, buttons, icon)
        End Function

        Public Shared Function ShowWarningMessage(ByVal message As String, ByVal ex As Exception, Optional ByVal buttons As MessageBoxButtons = MessageBoxButtons.OK, Optional ByVal icon As MessageBoxIcon = MessageBoxIcon.Warning, Optional ByVal showSupport As Boolean = False) As DialogResult
            Return Show(message, ex, buttons, icon)
        End Function

        Public Shared Function ShowInfomationMessage(ByVal message As String, Optional ByVal buttons As MessageBoxButtons = MessageBoxButtons.OK, Optional ByVal icon As MessageBoxIcon = MessageBoxIcon.Information, Optional ByVal showSupport As Boolean = False) As DialogResult
            Return Show(message, Nothing, buttons, icon)
        End Function

        Public Shared Function ShowConfirmMessage(ByVal message As String, Optional ByVal buttons As MessageBoxButtons = MessageBoxButtons.YesNo, Optional ByVal icon As MessageBoxIcon = MessageBoxIcon.Question, Optional ByVal showSupport As Boolean = False) As DialogResult
            Return Show(message, Nothing, buttons, icon)
        End Function

        ' showSupport asks for the suite's support-desk link, which this program does not have.
        Private Shared Function Show(ByVal message As String, ByVal ex As Exception, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult
            If ex IsNot Nothing Then Logger.Instance.WriteLine(LogLevel.Error, "{0}{1}{2}", message, Environment.NewLine, ex)
            Return MessageBox.Show(Form.ActiveForm, message, Application.ProductName, buttons, icon)
        End Function

#End Region

#Region " Message boxes by message ID "

        ''' <summary>
        ''' Shows the message messageID of the message master, its placeholders param1..3 replaced by text1..3; its level
        ''' (confirmation, information, warning, error) gives the buttons and the icon.
        ''' </summary>
        Public Shared Function ShowMessage(ByVal userContext As UserContextData, ByVal messageID As String, Optional ByVal param1 As String = "", Optional ByVal text1 As String = "", Optional ByVal param2 As String = "", Optional ByVal text2 As String = "", Optional ByVal param3 As String = "", Optional ByVal text3 As String = "") As DialogResult
            Return ShowInfo(messageID, New FwkMessageInfoLogicGW().GetMessageInfo(userContext, messageID, param1, text1, param2, text2, param3, text3))
        End Function

        Public Shared Function ShowMessage(ByVal userContext As UserContextData, ByVal messageID As String, ByVal parameters As MessageParameter()) As DialogResult
            Return ShowInfo(messageID, New FwkMessageInfoLogicGW().GetMessageInfoEX(userContext, messageID, parameters))
        End Function

        ''' <summary>
        ''' ShowMessage whose answer is given as MessageDialogResult2. A message may name its own choices in its text, each as
        ''' [Name:label] with Name a member of MessageDialogResult2 (Button1..Button3 answer 11..13, Printing its print button):
        ''' then those buttons are shown, and closing the window without a choice answers None (0).
        ''' </summary>
        Public Shared Function ShowMessage2(ByVal userContext As UserContextData, ByVal messageID As String, Optional ByVal param1 As String = "", Optional ByVal text1 As String = "", Optional ByVal param2 As String = "", Optional ByVal text2 As String = "", Optional ByVal param3 As String = "", Optional ByVal text3 As String = "") As MessageDialogResult2
            Dim info As MessageInfoData = Found(messageID, New FwkMessageInfoLogicGW().GetMessageInfo(userContext, messageID, param1, text1, param2, text2, param3, text3))
            Dim choices As New List(Of KeyValuePair(Of String, MessageDialogResult2))
            info.MessageContents = ChoicePattern.Replace(If(info.MessageContents, ""), Function(m As Match)
                                                                                   If Not [Enum].IsDefined(GetType(MessageDialogResult2), m.Groups(1).Value) Then Return m.Value
                                                                                   choices.Add(New KeyValuePair(Of String, MessageDialogResult2)(m.Groups(2).Value, CType([Enum].Parse(GetType(MessageDialogResult2), m.Groups(1).Value), MessageDialogResult2)))
                                                                                   Return String.Empty
                                                                               End Function)
            If choices.Count > 0 Then Return BigMessageForm.ShowChoices(info, choices)
            Select Case ShowInfo(messageID, info)
                Case DialogResult.Yes : Return MessageDialogResult2.Yes
                Case DialogResult.No : Return MessageDialogResult2.No
                Case DialogResult.OK : Return MessageDialogResult2.OK
                Case Else : Return MessageDialogResult2.Cancel
            End Select
        End Function

        Private Shared ReadOnly ChoicePattern As New Regex("\[(\w+):([^\[\]]+)\]")

        ''' <summary>A message too long for a message box, shown in a scrolling window.</summary>
        Public Shared Function ShowBigMessage(ByVal userContext As UserContextData, ByVal messageID As String, Optional ByVal param1 As String = "", Optional ByVal text1 As String = "", Optional ByVal param2 As String = "", Optional ByVal text2 As String = "", Optional ByVal param3 As String = "", Optional ByVal text3 As String = "") As MessageInfoResultData
            Return BigMessageForm.ShowMessage(Found(messageID, New FwkMessageInfoLogicGW().GetMessageInfo(userContext, messageID, param1, text1, param2, text2, param3, text3)), False)
        End Function

        ''' <summary>ShowBigMessage with its placeholders given as MessageParameters; withCheckBox offers "do not show again".</summary>
        Public Shared Function ShowBigMessage(ByVal userContext As UserContextData, ByVal messageID As String, ByVal parameters As MessageParameter(), ByVal withCheckBox As Boolean) As MessageInfoResultData
            Return BigMessageForm.ShowMessage(Found(messageID, New FwkMessageInfoLogicGW().GetMessageInfoEX(userContext, messageID, parameters)), withCheckBox)
        End Function

        Private Shared Function ShowInfo(ByVal messageID As String, ByVal info As MessageInfoData) As DialogResult
            info = Found(messageID, info)
            Dim buttons As MessageBoxButtons
            Dim icon As MessageBoxIcon
            GetStyle(info.MessageLevel, buttons, icon)
            Return Show(info.MessageContents, Nothing, buttons, icon)
        End Function

        ''' <summary>A message ID missing from the message master is shown as an error that names it.</summary>
        Private Shared Function Found(ByVal messageID As String, ByVal info As MessageInfoData) As MessageInfoData
            If info IsNot Nothing Then Return info
            Return New MessageInfoData With {.MessageLevel = MessageLevel.Error, .MessageContents = String.Format("メッセージ {0} がメッセージマスタにありません。", messageID)}
        End Function

        Friend Shared Sub GetStyle(ByVal level As MessageLevel, ByRef buttons As MessageBoxButtons, ByRef icon As MessageBoxIcon)
            Select Case level
                Case MessageLevel.Confirm, MessageLevel.Question
                    buttons = MessageBoxButtons.YesNo
                    icon = MessageBoxIcon.Question
                Case MessageLevel.Warning
                    buttons = MessageBoxButtons.OK
                    icon = MessageBoxIcon.Warning
                Case MessageLevel.Error, MessageLevel.Fatal
                    buttons = MessageBoxButtons.OK
                    icon = MessageBoxIcon.Error
                Case Else
                    buttons = MessageBoxButtons.OK
                    icon = MessageBoxIcon.Information
            End Select
        End Sub

#End Region

#Region " Controls "

        ''' <summary>The control named name inside parent (at any depth), or Nothing.</summary>
        Public Shared Function FindControl(ByVal parent As Control, ByVal name As String) As Control
            If parent Is Nothing Then Return Nothing
            Dim found As Control() = parent.Controls.Find(name, True)
            Return If(found.Length > 0, found(0), Nothing)
        End Function

        ''' <summary>Enables or greys out a control (greys out when only the control is given).</summary>
        Public Shared Sub SetEnable(ByVal control As Control, Optional ByVal enabled As Boolean = False)
            control.Enabled = enabled
        End Sub

#End Region

    End Class

End Namespace
