Imports System.Drawing
Imports System.Windows.Forms
Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Framework.UI

    ''' <summary>The window of UIUtil.ShowBigMessage: the text in a scrolling box, its buttons, and an optional "do not show again" box.</summary>
    Friend Class BigMessageForm
        Inherits Form

        Private ReadOnly txtMessage As New TextBox()
        Private ReadOnly chkNoMore As New CheckBox()
        Private ReadOnly pnlButtons As New FlowLayoutPanel()

        Private Sub New(ByVal info As MessageInfoData, ByVal withCheckBox As Boolean)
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
            txtMessage.Text = If(info.MessageContents, "").Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf)
            txtMessage.SetBounds(12, 12, 536, 280)
            chkNoMore.Text = "次回から表示しない"
            chkNoMore.AutoSize = True
            chkNoMore.Location = New Point(12, 304)
            chkNoMore.Visible = withCheckBox
            pnlButtons.FlowDirection = FlowDirection.RightToLeft
            pnlButtons.SetBounds(240, 316, 308, 36)
            Dim buttons As MessageBoxButtons
            Dim icon As MessageBoxIcon
            UIUtil.GetStyle(info.MessageLevel, buttons, icon)
            ' Right to left: the default button (Yes or OK) is placed last, left of No.
            If buttons = MessageBoxButtons.YesNo Then
                AddButton("いいえ", DialogResult.No)
                Me.AcceptButton = AddButton("はい", DialogResult.Yes)
            Else
                Me.AcceptButton = AddButton("OK", DialogResult.OK)
            End If
            Me.Controls.AddRange(New Control() {txtMessage, chkNoMore, pnlButtons})
        End Sub

        Private Function AddButton(ByVal text As String, ByVal result As DialogResult) As Button
            Dim btn As New Button With {.Text = text, .DialogResult = result, .Width = 90}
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

    End Class

End Namespace
