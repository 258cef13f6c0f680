Imports Jalnorex.Pap05.Hts.UI2025
Imports Jalnorex.Pap05.Framework.UI

Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Public Class frmHtsPreviewMenu
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' This is the Click entry for the HtsB06x03fx01Edit screen. Handles binds it to this one
    ''' button's Click event, so only btnHtsB06x03fx01 reaches it.
    ''' </summary>
    Private Sub btnHtsB06x03fx01_Click(sender As Object, e As EventArgs) Handles btnHtsB06x03fx01.Click

        ' The Try covers only the launch call. Anything thrown while the screen starts ends in the
        ' Catch below instead of propagating out of the Click event.
        Try
            ' Every Click handler passes the button itself as sender along with the class name of
            ' the screen to open.
            CallReportStart(sender, "HtsB06x03fx01Edit")
        Catch ex As Exception
            ' msg is taken straight from ex.Message, so the text argument and the exception
            ' argument given to GetErrorMessage always describe the same failure.
            Dim msg As String = ex.Message

            ' Any exception from the launch is caught here instead of leaving the event handler.
            ' The user sees an OK-only box with the Stop icon, worded by HtsCommon.GetErrorMessage
            ' from both the message text and the exception. Every handler on this page reports
            ' failures in this same way.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
        End Try

    End Sub

    ''' <summary>
    ''' This handler leaves e.Handled and e.SuppressKeyPress unset, so the key event goes on past it
    ''' after the launch.
    ''' </summary>
    Private Sub btnHtsB06x04_KeyDown(sender As Object, e As KeyEventArgs) Handles btnHtsB06x04.KeyDown

        ' The Try also covers the Focus call, so a failure while moving focus is reported the same
        ' way as a failed launch.
        Try
            ' Only Enter starts a launch; every other key is left to the button's normal handling.
            If e.KeyCode = Keys.Enter Then
                ' Focus is a method call here, not a property read. It asks to move input focus to
                ' the button and returns whether that worked, so the screen opens only when the
                ' button really holds focus. Every Enter handler on this page uses the same check.
                If btnHtsB06x04.Focus Then
                    ' The screen class name is a plain string that the compiler never checks. It
                    ' must match the string in this button's Click handler so that Enter and a
                    ' click open the same screen. Every button that passes a fixed name follows
                    ' this rule.
                    CallReportStart(sender, "HtsB06x04Edit")
                End If
            End If
        Catch ex As Exception
            ' Errors on the Enter path get the same wording and icon as those from the Click
            ' handler below, so the box does not show which input started the launch.
            Dim msg As String = ex.Message

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
        End Try

    End Sub

    ''' <summary>
    ''' This is the Click partner of btnHtsB06x04_KeyDown, and both pass HtsB06x04Edit. That name is
    ''' the button's Name with the leading btn dropped and Edit appended, a pattern every literal
    ''' name on this page follows except the HtsB14x02 pair.
    ''' </summary>
    Private Sub btnHtsB06x04_Click(sender As Object, e As EventArgs) Handles btnHtsB06x04.Click

        Try
            ' Because this is the only call in the Try, a thrown exception leaves nothing
            ' half-done in this handler itself.
            CallReportStart(sender, "HtsB06x04Edit")
        Catch ex As Exception
            Dim msg As String = ex.Message

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
        End Try

    End Sub

    ''' <summary>
    ''' Enter on btnHtsB07x01 opens HtsB07x01Edit, the same screen its Click handler opens.
    ''' </summary>
    Private Sub btnHtsB07x01_KeyDown(sender As Object, e As KeyEventArgs) Handles btnHtsB07x01.KeyDown

        Try
            If e.KeyCode = Keys.Enter Then
                ' Focus returns False when the button cannot take focus, for example while it is
                ' disabled or hidden, and Enter then does nothing and shows no message.
                If btnHtsB07x01.Focus Then
                    CallReportStart(sender, "HtsB07x01Edit")
                End If
            End If
        Catch ex As Exception
            Dim msg As String = ex.Message

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
        End Try

    End Sub

    ''' <summary>
    ''' This is the mouse path for HtsB07x01Edit. Keep its string in step with btnHtsB07x01_KeyDown.
    ''' </summary>
    Private Sub btnHtsB07x01_Click(sender As Object, e As EventArgs) Handles btnHtsB07x01.Click

        Try
            CallReportStart(sender, "HtsB07x01Edit")
        Catch ex As Exception
            Dim msg As String = ex.Message

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
        End Try

    End Sub

    ''' <summary>
    ''' Handles ties each KeyDown handler to one button, so sender and the button whose Focus is
    ''' checked below are the same control.
    ''' </summary>
    Private Sub btnHtsB07x03_KeyDown(sender As Object, e As KeyEventArgs) Handles btnHtsB07x03.KeyDown

        Try
            If e.KeyCode = Keys.Enter Then
                If btnHtsB07x03.Focus Then
                    CallReportStart(sender, "HtsB07x03Edit")
                End If
            End If
        Catch ex As Exception
            Dim msg As String = ex.Message

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
        End Try

    End Sub

    ''' <summary>
    ''' This is the Click launch of HtsB07x03Edit, paired with the KeyDown handler above.
    ''' </summary>
    Private Sub btnHtsB07x03_Click(sender As Object, e As EventArgs) Handles btnHtsB07x03.Click

        Try
            CallReportStart(sender, "HtsB07x03Edit")
        Catch ex As Exception
            Dim msg As String = ex.Message

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
        End Try

    End Sub

    ''' <summary>
    ''' Enter on btnHtsB07x04 opens HtsB07x04Edit.
    ''' </summary>
    Private Sub btnHtsB07x04_KeyDown(sender As Object, e As KeyEventArgs) Handles btnHtsB07x04.KeyDown

        Try
            ' KeyCode leaves out modifier flags, so Shift+Enter or Ctrl+Enter also pass this test
            ' and launch the screen.
            If e.KeyCode = Keys.Enter Then
                If btnHtsB07x04.Focus Then
                    CallReportStart(sender, "HtsB07x04Edit")
                End If
            End If
        Catch ex As Exception
            Dim msg As String = ex.Message

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
        End Try

    End Sub

    ''' <summary>
    ''' This is the Click partner for HtsB07x04Edit.
    ''' </summary>
    Private Sub btnHtsB07x04_Click(sender As Object, e As EventArgs) Handles btnHtsB07x04.Click

        Try
            CallReportStart(sender, "HtsB07x04Edit")
        Catch ex As Exception
            Dim msg As String = ex.Message

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
        End Try

    End Sub

    ''' <summary>
    ''' Enter on btnHtsB11x01 opens HtsB11x01Edit.
    ''' </summary>
    Private Sub btnHtsB11x01_KeyDown(sender As Object, e As KeyEventArgs) Handles btnHtsB11x01.KeyDown

        Try
            If e.KeyCode = Keys.Enter Then
                If btnHtsB11x01.Focus Then
                    CallReportStart(sender, "HtsB11x01Edit")
                End If
            End If
        Catch ex As Exception
            Dim msg As String = ex.Message

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
        End Try

    End Sub

    ''' <summary>
    ''' This is the Click partner for HtsB11x01Edit.
    ''' </summary>
    Private Sub btnHtsB11x01_Click(sender As Object, e As EventArgs) Handles btnHtsB11x01.Click

        Try
            CallReportStart(sender, "HtsB11x01Edit")
        Catch ex As Exception
            Dim msg As String = ex.Message

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
        End Try

    End Sub

    ''' <summary>
    ''' HtsB11x01x02Edit is a different class name from HtsB11x01Edit, and only the x02 suffix
    ''' separates them. When editing either pair, check that each button still passes its own
    ''' string.
    ''' </summary>
    Private Sub btnHtsB11x01x02_KeyDown(sender As Object, e As KeyEventArgs) Handles btnHtsB11x01x02.KeyDown

        Try
            If e.KeyCode = Keys.Enter Then
                If btnHtsB11x01x02.Focus Then
                    CallReportStart(sender, "HtsB11x01x02Edit")
                End If
            End If
        Catch ex As Exception
            Dim msg As String = ex.Message

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
        End Try

    End Sub

    ''' <summary>
    ''' This is the Click partner for HtsB11x01x02Edit.
    ''' </summary>
    Private Sub btnHtsB11x01x02_Click(sender As Object, e As EventArgs) Handles btnHtsB11x01x02.Click

        Try
            CallReportStart(sender, "HtsB11x01x02Edit")
        Catch ex As Exception
            Dim msg As String = ex.Message

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
        End Try

    End Sub

    ''' <summary>
    ''' Enter on btnHtsB11x02 opens HtsB11x02Edit.
    ''' </summary>
    Private Sub btnHtsB11x02_KeyDown(sender As Object, e As KeyEventArgs) Handles btnHtsB11x02.KeyDown

        Try
            If e.KeyCode = Keys.Enter Then
                If btnHtsB11x02.Focus Then
                    CallReportStart(sender, "HtsB11x02Edit")
                End If
            End If
        Catch ex As Exception
            Dim msg As String = ex.Message

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
        End Try

    End Sub

    ''' <summary>
    ''' This is the Click partner for HtsB11x02Edit.
    ''' </summary>
    Private Sub btnHtsB11x02_Click(sender As Object, e As EventArgs) Handles btnHtsB11x02.Click

        Try
            CallReportStart(sender, "HtsB11x02Edit")
        Catch ex As Exception
            Dim msg As String = ex.Message

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
        End Try

    End Sub

    ''' <summary>
    ''' On Enter this opens the same screen that btnHtsB14x02_Click opens on a mouse click.
    ''' </summary>
    Private Sub btnHtsB14x02_KeyDown(sender As Object, e As KeyEventArgs) Handles btnHtsB14x02.KeyDown

        Try
            If e.KeyCode = Keys.Enter Then
                If btnHtsB14x02.Focus Then
                    ' This class name ends in EditControl, unlike the Edit names the other buttons
                    ' use. The KeyDown and Click handlers for this button must pass the same
                    ' string.
                    CallReportStart(sender, "HtsB14x02EditControl")
                End If
            End If
        Catch ex As Exception
            Dim msg As String = ex.Message

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
        End Try

    End Sub

    ''' <summary>
    ''' Unlike the B14x06 and B14x09 buttons, this one passes a literal name instead of deriving it
    ''' from the control, so renaming btnHtsB14x02 leaves the target unchanged.
    ''' </summary>
    Private Sub btnHtsB14x02_Click(sender As Object, e As EventArgs) Handles btnHtsB14x02.Click

        Try
            CallReportStart(sender, "HtsB14x02EditControl")
        Catch ex As Exception
            Dim msg As String = ex.Message

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
        End Try

    End Sub

    ''' <summary>
    ''' This handler never calls CallReportStart itself. Its only launch route is the Click handler
    ''' reached through PerformClick.
    ''' </summary>
    Private Sub btnHtsB14x06_KeyDown(sender As Object, e As KeyEventArgs) Handles btnHtsB14x06.KeyDown

        Try
            If e.KeyCode = Keys.Enter Then
                If btnHtsB14x06.Focus Then
                    ' PerformClick sends Enter through btnHtsB14x06_Click. Key and mouse then
                    ' share one launch path and one error handler, and this handler never names
                    ' the screen itself.
                    btnHtsB14x06.PerformClick()
                End If
            End If
        Catch ex As Exception
            ' This Catch sees only failures of Focus or PerformClick. An exception in
            ' CallReportStart is caught first by btnHtsB14x06_Click's own Try, so one failure
            ' shows a single box, not two.
            Dim msg As String = ex.Message

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
        End Try

    End Sub

    ''' <summary>
    ''' PerformClick raises Click with the button as sender, just as a mouse click does, so the cast
    ''' below works on both the Enter and the click path.
    ''' </summary>
    Private Sub btnHtsB14x06_Click(sender As Object, e As EventArgs) Handles btnHtsB14x06.Click

        Try
            ' The screen to open comes from the button's own Name through GetEditClassName.
            ' Renaming this control in the designer therefore changes which class name is passed.
            ' CType throws InvalidCastException when sender is not a JalnorexButton, and the Catch
            ' below reports it like any other failure.
            CallReportStart(sender, GetEditClassName(CType(sender, JalnorexButton).Name))
        Catch ex As Exception
            Dim msg As String = ex.Message

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
        End Try

    End Sub

    ''' <summary>
    ''' The B14x09 button uses the same PerformClick hand-off as btnHtsB14x06_KeyDown, so the two
    ''' name-derived buttons behave the same on Enter.
    ''' </summary>
    Private Sub btnHtsB14x09_KeyDown(sender As Object, e As KeyEventArgs) Handles btnHtsB14x09.KeyDown

        Try
            If e.KeyCode = Keys.Enter Then
                If btnHtsB14x09.Focus Then
                    ' Enter is handed to the Click handler, which owns the name lookup. Changes to
                    ' how this screen opens belong there, not here.
                    btnHtsB14x09.PerformClick()
                End If
            End If
        Catch ex As Exception
            ' Launch errors are reported inside btnHtsB14x09_Click, so this box appears only when
            ' focusing or raising the click fails.
            Dim msg As String = ex.Message

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
        End Try

    End Sub

    ''' <summary>
    ''' The Click handler is the single place where this button's screen name is worked out, for
    ''' both mouse and Enter.
    ''' </summary>
    Private Sub btnHtsB14x09_Click(sender As Object, e As EventArgs) Handles btnHtsB14x09.Click

        Try
            ' This uses the same name-based lookup as btnHtsB14x06_Click, so this button's Name is
            ' also part of what decides the screen.
            CallReportStart(sender, GetEditClassName(CType(sender, JalnorexButton).Name))
        Catch ex As Exception
            Dim msg As String = ex.Message

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
        End Try

    End Sub

    ''' <summary>
    ''' HtsB15Edit has no x segment, but it still fits the pattern of btnHtsB15 with btn removed and
    ''' Edit added.
    ''' </summary>
    Private Sub btnHtsB15_KeyDown(sender As Object, e As KeyEventArgs) Handles btnHtsB15.KeyDown

        Try
            If e.KeyCode = Keys.Enter Then
                If btnHtsB15.Focus Then
                    CallReportStart(sender, "HtsB15Edit")
                End If
            End If
        Catch ex As Exception
            Dim msg As String = ex.Message

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
        End Try

    End Sub

    ''' <summary>
    ''' This is the Click partner of btnHtsB15_KeyDown, and both pass HtsB15Edit.
    ''' </summary>
    Private Sub btnHtsB15_Click(sender As Object, e As EventArgs) Handles btnHtsB15.Click

        Try
            CallReportStart(sender, "HtsB15Edit")
        Catch ex As Exception
            Dim msg As String = ex.Message

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
        End Try

    End Sub

    ''' <summary>
    ''' Each B16 button from here to the end passes a literal name. Adding another B16 screen needs
    ''' a new KeyDown and Click pair with matching strings.
    ''' </summary>
    Private Sub btnHtsB16x01_KeyDown(sender As Object, e As KeyEventArgs) Handles btnHtsB16x01.KeyDown

        Try
            If e.KeyCode = Keys.Enter Then
                If btnHtsB16x01.Focus Then
                    CallReportStart(sender, "HtsB16x01Edit")
                End If
            End If
        Catch ex As Exception
            Dim msg As String = ex.Message

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
        End Try

    End Sub

    ''' <summary>
    ''' This is the Click partner for HtsB16x01Edit.
    ''' </summary>
    Private Sub btnHtsB16x01_Click(sender As Object, e As EventArgs) Handles btnHtsB16x01.Click

        Try
            CallReportStart(sender, "HtsB16x01Edit")
        Catch ex As Exception
            Dim msg As String = ex.Message

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
        End Try

    End Sub

    ''' <summary>
    ''' Enter on btnHtsB16x02 opens HtsB16x02Edit.
    ''' </summary>
    Private Sub btnHtsB16x02_KeyDown(sender As Object, e As KeyEventArgs) Handles btnHtsB16x02.KeyDown

        Try
            If e.KeyCode = Keys.Enter Then
                If btnHtsB16x02.Focus Then
                    CallReportStart(sender, "HtsB16x02Edit")
                End If
            End If
        Catch ex As Exception
            Dim msg As String = ex.Message

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
        End Try

    End Sub

    ''' <summary>
    ''' This is the Click partner for HtsB16x02Edit.
    ''' </summary>
    Private Sub btnHtsB16x02_Click(sender As Object, e As EventArgs) Handles btnHtsB16x02.Click

        Try
            CallReportStart(sender, "HtsB16x02Edit")
        Catch ex As Exception
            Dim msg As String = ex.Message

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
        End Try

    End Sub

    ''' <summary>
    ''' Enter on btnHtsB16x04 opens HtsB16x04Edit.
    ''' </summary>
    Private Sub btnHtsB16x04_KeyDown(sender As Object, e As KeyEventArgs) Handles btnHtsB16x04.KeyDown

        Try
            If e.KeyCode = Keys.Enter Then
                If btnHtsB16x04.Focus Then
                    CallReportStart(sender, "HtsB16x04Edit")
                End If
            End If
        Catch ex As Exception
            Dim msg As String = ex.Message

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
        End Try

    End Sub

    ''' <summary>
    ''' This is the Click partner for HtsB16x04Edit.
    ''' </summary>
    Private Sub btnHtsB16x04_Click(sender As Object, e As EventArgs) Handles btnHtsB16x04.Click

        Try
            CallReportStart(sender, "HtsB16x04Edit")
        Catch ex As Exception
            Dim msg As String = ex.Message

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
        End Try

    End Sub

    ''' <summary>
    ''' HtsB16x06Edit is launched here by a literal, apart from the B14x06 button, which works out
    ''' its name at runtime from its Name.
    ''' </summary>
    Private Sub btnHtsB16x06_KeyDown(sender As Object, e As KeyEventArgs) Handles btnHtsB16x06.KeyDown

        Try
            If e.KeyCode = Keys.Enter Then
                If btnHtsB16x06.Focus Then
                    CallReportStart(sender, "HtsB16x06Edit")
                End If
            End If
        Catch ex As Exception
            Dim msg As String = ex.Message

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
        End Try

    End Sub

    ''' <summary>
    ''' This is the Click partner for HtsB16x06Edit.
    ''' </summary>
    Private Sub btnHtsB16x06_Click(sender As Object, e As EventArgs) Handles btnHtsB16x06.Click

        Try
            CallReportStart(sender, "HtsB16x06Edit")
        Catch ex As Exception
            Dim msg As String = ex.Message

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
        End Try

    End Sub

    ''' <summary>
    ''' Enter on btnHtsB16x07 opens HtsB16x07Edit.
    ''' </summary>
    Private Sub btnHtsB16x07_KeyDown(sender As Object, e As KeyEventArgs) Handles btnHtsB16x07.KeyDown

        Try
            If e.KeyCode = Keys.Enter Then
                If btnHtsB16x07.Focus Then
                    CallReportStart(sender, "HtsB16x07Edit")
                End If
            End If
        Catch ex As Exception
            Dim msg As String = ex.Message

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
        End Try

    End Sub

    ''' <summary>
    ''' This is the Click partner for HtsB16x07Edit.
    ''' </summary>
    Private Sub btnHtsB16x07_Click(sender As Object, e As EventArgs) Handles btnHtsB16x07.Click

        Try
            CallReportStart(sender, "HtsB16x07Edit")
        Catch ex As Exception
            Dim msg As String = ex.Message

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
        End Try

    End Sub

    ''' <summary>
    ''' Enter on btnHtsB16x08 opens HtsB16x08Edit.
    ''' </summary>
    Private Sub btnHtsB16x08_KeyDown(sender As Object, e As KeyEventArgs) Handles btnHtsB16x08.KeyDown

        Try
            If e.KeyCode = Keys.Enter Then
                If btnHtsB16x08.Focus Then
                    CallReportStart(sender, "HtsB16x08Edit")
                End If
            End If
        Catch ex As Exception
            Dim msg As String = ex.Message

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
        End Try

    End Sub

    ''' <summary>
    ''' This is the Click partner for HtsB16x08Edit.
    ''' </summary>
    Private Sub btnHtsB16x08_Click(sender As Object, e As EventArgs) Handles btnHtsB16x08.Click

        Try
            CallReportStart(sender, "HtsB16x08Edit")
        Catch ex As Exception
            Dim msg As String = ex.Message

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
        End Try

    End Sub

    ''' <summary>
    ''' Enter on btnHtsB16x10 opens HtsB16x10Edit.
    ''' </summary>
    Private Sub btnHtsB16x10_KeyDown(sender As Object, e As KeyEventArgs) Handles btnHtsB16x10.KeyDown

        Try
            If e.KeyCode = Keys.Enter Then
                If btnHtsB16x10.Focus Then
                    CallReportStart(sender, "HtsB16x10Edit")
                End If
            End If
        Catch ex As Exception
            Dim msg As String = ex.Message

            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
        End Try

    End Sub

    ''' <summary>
    ''' This is the Click partner for HtsB16x10Edit. Its string must stay equal to the one in
    ''' btnHtsB16x10_KeyDown.
    ''' </summary>
    Private Sub btnHtsB16x10_Click(sender As Object, e As EventArgs) Handles btnHtsB16x10.Click

        Try
            CallReportStart(sender, "HtsB16x10Edit")
        Catch ex As Exception
            Dim msg As String = ex.Message

            ' The last argument to ShowErrorMessage is False in every call on this page, so any
            ' change to it should be made in all handlers together.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
        End Try

    End Sub

End Class
End Namespace
