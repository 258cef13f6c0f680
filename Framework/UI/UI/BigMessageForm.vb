Imports System.Drawing
Imports System.Windows.Forms
Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Framework.UI

    ''' <summary>
    ''' The window of UIUtil.ShowBigMessage: the text in a scrolling box, its buttons, and an optional "do not show again" box;
    ''' also the window of a message that names its own choices (UIUtil.ShowMessage2).
    ''' </summary>
    Friend Class BigMessageForm
        Inherits Form

        Private ReadOnly txtMessage As New TextBox()
        Private ReadOnly chkNoMore As New CheckBox()
        Private ReadOnly pnlButtons As New FlowLayoutPanel()
        ''' <summary>The choice clicked (None while none is).</summary>
        Private m_Choice As MessageDialogResult2 = MessageDialogResult2.None

        Private Sub New(ByVal info As MessageInfoData, ByVal withCheckBox As Boolean, Optional ByVal choices As List(Of KeyValuePair(Of String, MessageDialogResult2)) = Nothing)
            Me.Text = Application.ProductName
            Me.FormBorderStyle = FormBorderStyle.FixedDialog
            Me.MinimizeBox = False
            Me.MaximizeBox = False
            Me.StartPosition = FormStartPosition.CenterParent
            Me.ClientSize = New Size(560, 360)
            txtMessage.Multiline = True
            txtMessage.ReadOnly = True
            txtMessage.ScrollBars = ScrollBars.Vertical
            ' Enter goes to the default button, not into the text.
            txtMessage.TabStop = False
            ' A line break written as <br> (a list the caller joins so) is one too.
            txtMessage.Text = If(info.MessageContents, "").Replace("<br>", vbLf).Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf)
            txtMessage.SetBounds(12, 12, 536, 280)
            chkNoMore.Text = "次回から表示しない"
            chkNoMore.AutoSize = True
            chkNoMore.Location = New Point(12, 304)
            chkNoMore.Visible = withCheckBox
            pnlButtons.FlowDirection = FlowDirection.RightToLeft
            pnlButtons.SetBounds(12, 316, 536, 36)
            Dim buttons As MessageBoxButtons
            Dim icon As MessageBoxIcon
            UIUtil.GetStyle(info.MessageLevel, buttons, icon)
            ' Right to left: the default button (the first choice, Yes or OK) is placed last, left of the others.
            If choices IsNot Nothing Then
                For Each choice As KeyValuePair(Of String, MessageDialogResult2) In Enumerable.Reverse(choices)
                    Dim value As MessageDialogResult2 = choice.Value
                    Dim btn As Button = AddButton(choice.Key, DialogResult.OK)
                    AddHandler btn.Click, Sub() m_Choice = value
                    Me.AcceptButton = btn
                Next
            ElseIf buttons = MessageBoxButtons.YesNo Then
                AddButton("いいえ", DialogResult.No)
                Me.AcceptButton = AddButton("はい", DialogResult.Yes)
            Else
                Me.AcceptButton = AddButton("OK", DialogResult.OK)
            End If
            Me.Controls.AddRange(New Control() {txtMessage, chkNoMore, pnlButtons})
        End Sub

        Private Function AddButton(ByVal text As String, ByVal result As DialogResult) As Button
            Dim btn As New Button With {.Text = text, .DialogResult = result, .MinimumSize = New Size(90, 0), .AutoSize = True}
            pnlButtons.Controls.Add(btn)
            Return btn
        End Function

        Protected Overrides Sub OnShown(ByVal e As EventArgs)
            MyBase.OnShown(e)
            DirectCast(Me.AcceptButton, Button).Focus()
        End Sub

        Friend Shared Function ShowMessage(ByVal info As MessageInfoData, ByVal withCheckBox As Boolean) As MessageInfoResultData
            Using dialog As New BigMessageForm(info, withCheckBox)
                Dim result As New MessageInfoResultData()
                Dim owner As Form = Form.ActiveForm
                ' Before the first screen shows there is no window to center on.
                If owner Is Nothing OrElse Not owner.Visible Then dialog.StartPosition = FormStartPosition.CenterScreen
                result.DialogResult = dialog.ShowDialog(owner)
                result.IsCheckBox = dialog.chkNoMore.Checked
                Return result
            End Using
        End Function

        ''' <summary>Shows info with its choices (label, answer), the first the default: the answer clicked, None when closed without one.</summary>
        Friend Shared Function ShowChoices(ByVal info As MessageInfoData, ByVal choices As List(Of KeyValuePair(Of String, MessageDialogResult2))) As MessageDialogResult2
            Using dialog As New BigMessageForm(info, False, choices)
                Dim owner As Form = Form.ActiveForm
                If owner Is Nothing OrElse Not owner.Visible Then dialog.StartPosition = FormStartPosition.CenterScreen
                dialog.ShowDialog(owner)
                Return dialog.m_Choice
            End Using
        End Function

    End Class

End Namespace
