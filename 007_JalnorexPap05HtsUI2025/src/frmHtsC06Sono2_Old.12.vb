' Recalculates the form's figures whenever one of its input boxes is edited and then left, using
' one Validated handler per box. Every handler follows the same steps: it reads the box's
' GrapeCity EditBase Modified flag and returns at once if the box was not edited. Otherwise it
' calls CalcBeppyoHtsC06Sono2 and then clears that same flag. The flag is therefore the only
' per-box state, and it is cleared only after the recalculation has returned normally. Any
' exception is caught and shown to the user through UIUtil.ShowErrorMessage, using the text built
' by GetErrorMessage, so an error never leaves the handler.
Imports Jalnorex.Pap05.Hts.UI2025
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway

Namespace Global.Jalnorex.Pap05.Hts.UI2025


    Partial Public Class frmHtsC06Sono2_Old
        Inherits frmHtsTreePageBase

#Region "コントロールイベント"

        ''' --------------------------------------
        ''' <summary>
        ''' 400万円以下の所得に対する税率（D1の表のみ）
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        ''' ---------------------------------------
        Private Sub txtD1Shotokuwari400UnderZeiRitsu_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtD1Shotokuwari400UnderZeiRitsu.Validated

            ' The Try covers the cast, the recalculation and the flag reset together, so a failure
            ' in any of them ends up in the one Catch below.
            Try

                ' Modified gates the work: tabbing into and out of the box without typing leaves
                ' it False, so no recalculation runs on mere focus changes.
                If Not DirectCast(txtD1Shotokuwari400UnderZeiRitsu, GrapeCity.Win.Input.EditBase).Modified Then Exit Sub

                ' The flag is cleared only after this call returns. If the recalculation throws,
                ' Modified stays True, and the next time focus leaves this box the recalculation
                ' is tried again.
                Call Me.CalcBeppyoHtsC06Sono2()

                ' 変更
                DirectCast(txtD1Shotokuwari400UnderZeiRitsu, GrapeCity.Win.Input.EditBase).Modified = False

            Catch ex As Exception

                ' The message is taken before the call so that GetErrorMessage receives both the
                ' raw text and the exception, and its result is what the user sees.
                Dim errMsg As String = ex.Message
                ' The exception is not rethrown. Validated cannot cancel the focus move in Windows
                ' Forms anyway, so the user sees the message and focus still goes to the next
                ' control.
                Call Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(GetErrorMessage(errMsg, ex))

            End Try

        End Sub

        ''' --------------------------------------
        ''' <summary>
        ''' 800万円以下の所得に対する税率（D1の表のみ）
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        ''' ---------------------------------------
        Private Sub txtD1Shotokuwari800UnderZeiRitsu_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtD1Shotokuwari800UnderZeiRitsu.Validated

            ' Same structure as the other handlers. Only the control named in the Handles clause
            ' and in the two casts differs, and those names must stay in step.
            Try

                ' Each box keeps its own Modified flag. Editing this box and a neighbour, then
                ' leaving each in turn, produces two separate recalculations, one per Validated
                ' event.
                If Not DirectCast(txtD1Shotokuwari800UnderZeiRitsu, GrapeCity.Win.Input.EditBase).Modified Then Exit Sub

                ' CalcBeppyoHtsC06Sono2 takes no arguments, so the new value reaches it only
                ' through the form's own controls and state, not through this handler.
                Call Me.CalcBeppyoHtsC06Sono2()

                ' 変更
                DirectCast(txtD1Shotokuwari800UnderZeiRitsu, GrapeCity.Win.Input.EditBase).Modified = False

            Catch ex As Exception

                ' The same error path runs whether the failure came from the cast, the
                ' recalculation or the reset of the flag.
                Dim errMsg As String = ex.Message
                Call Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(GetErrorMessage(errMsg, ex))

            End Try

        End Sub


        ''' --------------------------------------
        ''' <summary>
        ''' 800万円超の所得に対する税率（D1の表のみ）
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        ''' ---------------------------------------
        Private Sub txtD1Shotokuwari800OverZeiRitsu_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtD1Shotokuwari800OverZeiRitsu.Validated

            ' Runs on the Windows Forms Validated event, which is raised only after Validating has
            ' let focus leave this box.
            Try

                ' DirectCast reaches the Modified property through the EditBase type. If the
                ' control did not derive from EditBase, the cast would throw InvalidCastException
                ' into the Catch below.
                If Not DirectCast(txtD1Shotokuwari800OverZeiRitsu, GrapeCity.Win.Input.EditBase).Modified Then Exit Sub

                ' Example: the user types a new value and tabs away. Modified is True, so the
                ' recalculation runs once and the flag is then reset. Tabbing through again
                ' without typing exits at the check above.
                Call Me.CalcBeppyoHtsC06Sono2()

                ' 変更
                DirectCast(txtD1Shotokuwari800OverZeiRitsu, GrapeCity.Win.Input.EditBase).Modified = False

            Catch ex As Exception

                ' Catching here keeps an exception from an event handler out of the message loop,
                ' so the form stays open after the message.
                Dim errMsg As String = ex.Message
                Call Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(GetErrorMessage(errMsg, ex))

            End Try

        End Sub

        ''' --------------------------------------
        ''' <summary>
        ''' 所得割の軽減税率（D1の表のみ）
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        ''' ---------------------------------------
        Private Sub txtD1ShotokuwariKeigenZeiRitsu_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtD1ShotokuwariKeigenZeiRitsu.Validated

            ' This handler has the same shape as the others, so any change to the
            ' edit-then-recalculate rule has to be repeated in every handler of this class.
            Try

                ' An unchanged box costs nothing, because the handler returns before any
                ' calculation.
                If Not DirectCast(txtD1ShotokuwariKeigenZeiRitsu, GrapeCity.Win.Input.EditBase).Modified Then Exit Sub

                ' The reset below is reached only when this call succeeds. A failed recalculation
                ' therefore leaves the box marked as edited.
                Call Me.CalcBeppyoHtsC06Sono2()

                ' 変更
                DirectCast(txtD1ShotokuwariKeigenZeiRitsu, GrapeCity.Win.Input.EditBase).Modified = False

            Catch ex As Exception

                ' The error text shown is GetErrorMessage's result, not ex.Message directly.
                Dim errMsg As String = ex.Message
                Call Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(GetErrorMessage(errMsg, ex))

            End Try

        End Sub

        ''' --------------------------------------
        ''' <summary>
        ''' 付加価値割の額に対する税率（D1の表のみ）
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        ''' ---------------------------------------
        Private Sub txtD1FukakachiZeiRitsu_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtD1FukakachiZeiRitsu.Validated

            ' The sender parameter is not used. The handler reads its own control by field name,
            ' so the Handles clause alone decides which box triggers it.
            Try

                ' Exiting here also skips the flag reset, which is harmless because the flag is
                ' already False on this path.
                If Not DirectCast(txtD1FukakachiZeiRitsu, GrapeCity.Win.Input.EditBase).Modified Then Exit Sub

                ' Whatever CalcBeppyoHtsC06Sono2 writes back to the form happens before this box's
                ' flag is cleared.
                Call Me.CalcBeppyoHtsC06Sono2()

                ' 変更
                DirectCast(txtD1FukakachiZeiRitsu, GrapeCity.Win.Input.EditBase).Modified = False

            Catch ex As Exception

                ' The message is shown and the handler ends normally, so other handlers are not
                ' affected by this failure.
                Dim errMsg As String = ex.Message
                Call Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(GetErrorMessage(errMsg, ex))

            End Try

        End Sub

        ''' --------------------------------------
        ''' <summary>
        ''' 資本割の額に対する税率（D1の表のみ）
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        ''' ---------------------------------------
        Private Sub txtD1ShihonZeiRitsu_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtD1ShihonZeiRitsu.Validated

            ' If this handler is copied for a new box, the Handles clause and both DirectCast
            ' targets must all name the new control. Otherwise the new box would read or clear
            ' another box's Modified flag.
            Try

                ' The check and the later reset both go through the same cast, so they always act
                ' on the same flag.
                If Not DirectCast(txtD1ShihonZeiRitsu, GrapeCity.Win.Input.EditBase).Modified Then Exit Sub

                ' This is the only work the handler does besides managing the flag. All
                ' computation lives in the shared recalculation.
                Call Me.CalcBeppyoHtsC06Sono2()

                ' 変更
                DirectCast(txtD1ShihonZeiRitsu, GrapeCity.Win.Input.EditBase).Modified = False

            Catch ex As Exception

                ' The Catch only reports the error. It leaves Modified as it was, so the edit
                ' still counts as pending.
                Dim errMsg As String = ex.Message
                Call Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(GetErrorMessage(errMsg, ex))

            End Try

        End Sub

        ''' --------------------------------------
        ''' <summary>
        ''' 所得割の額に対する税率（D3の表のみ）
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        ''' ---------------------------------------
        Private Sub txtD3ShotokuwariZeiRitsu_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtD3ShotokuwariZeiRitsu.Validated

            ' Same edit check, recalculation and reset sequence as the D1 handlers above.
            Try

                ' Guarding on Modified means a recalculation runs only for a real user edit of
                ' this box.
                If Not DirectCast(txtD3ShotokuwariZeiRitsu, GrapeCity.Win.Input.EditBase).Modified Then Exit Sub

                ' A single shared recalculation serves every box here, so an edit to this value
                ' refreshes the same results as an edit to any other box.
                Call Me.CalcBeppyoHtsC06Sono2()

                ' 変更
                DirectCast(txtD3ShotokuwariZeiRitsu, GrapeCity.Win.Input.EditBase).Modified = False

            Catch ex As Exception

                ' Errors are reported per edit. Each failing Validated event shows its own
                ' message.
                Dim errMsg As String = ex.Message
                Call Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(GetErrorMessage(errMsg, ex))

            End Try

        End Sub

        ''' --------------------------------------
        ''' <summary>
        ''' 付加価値割の額に対する税率（D3の表のみ）
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        ''' ---------------------------------------
        Private Sub txtD3FukakachiZeiRitsu_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtD3FukakachiZeiRitsu.Validated

            ' Validated on this box is the only trigger here. Changes that never move focus out of
            ' the box do not reach this handler.
            Try

                ' When the user tabs through without editing, the handler exits before the Try
                ' does any work.
                If Not DirectCast(txtD3FukakachiZeiRitsu, GrapeCity.Win.Input.EditBase).Modified Then Exit Sub

                ' Clearing Modified only after this returns ensures that a repeated Validated with
                ' no further typing does not recalculate twice.
                Call Me.CalcBeppyoHtsC06Sono2()

                ' 変更
                DirectCast(txtD3FukakachiZeiRitsu, GrapeCity.Win.Input.EditBase).Modified = False

            Catch ex As Exception

                ' GetErrorMessage receives the exception as well as its message, so it can build
                ' the displayed text from both.
                Dim errMsg As String = ex.Message
                Call Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(GetErrorMessage(errMsg, ex))

            End Try

        End Sub

        ''' --------------------------------------
        ''' <summary>
        ''' 資本割の額に対する税率（D3の表のみ）
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        ''' ---------------------------------------
        Private Sub txtD3ShihonZeiRitsu_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtD3ShihonZeiRitsu.Validated

            ' Identical pattern. The control name appears three times and all three must match.
            Try

                ' A False flag means no edit since it was last cleared, either here or by code
                ' outside this handler.
                If Not DirectCast(txtD3ShihonZeiRitsu, GrapeCity.Win.Input.EditBase).Modified Then Exit Sub

                ' Example: the value is changed and focus leaves, so the recalculation runs. If it
                ' throws, the flag stays True, and leaving the box again retries the recalculation
                ' even without new typing.
                Call Me.CalcBeppyoHtsC06Sono2()

                ' 変更
                DirectCast(txtD3ShihonZeiRitsu, GrapeCity.Win.Input.EditBase).Modified = False

            Catch ex As Exception

                ' The exception stops here. Nothing above this handler sees it.
                Dim errMsg As String = ex.Message
                Call Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(GetErrorMessage(errMsg, ex))

            End Try

        End Sub

        ''' --------------------------------------
        ''' <summary>
        ''' 収入割の額に対する税率（D3の表のみ）
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        ''' ---------------------------------------
        Private Sub txtD3ShunyuZeiRitsu_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtD3ShunyuZeiRitsu.Validated

            ' Wired to one control only through its Handles clause. The sender argument is
            ' ignored.
            Try

                ' This check keeps the shared recalculation from running each time focus merely
                ' passes through the box.
                If Not DirectCast(txtD3ShunyuZeiRitsu, GrapeCity.Win.Input.EditBase).Modified Then Exit Sub

                ' The recalculation must finish before the reset, so a half-finished recalculation
                ' never leaves the box marked as processed.
                Call Me.CalcBeppyoHtsC06Sono2()

                ' 変更
                DirectCast(txtD3ShunyuZeiRitsu, GrapeCity.Win.Input.EditBase).Modified = False

            Catch ex As Exception

                ' The raw message is read first and then passed on together with the exception.
                Dim errMsg As String = ex.Message
                Call Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(GetErrorMessage(errMsg, ex))

            End Try

        End Sub

        ''' --------------------------------------
        ''' <summary>
        ''' 仮装経理に基づく事業税額の控除額
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        ''' ---------------------------------------
        Private Sub txtKasoKeiriJigyoZeiKojoGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKasoKeiriJigyoZeiKojoGaku.Validated

            ' Uses the same edit-gated recalculation as the rate boxes, so amounts and rates go
            ' through one common path.
            Try

                ' An untouched box returns here without calculation or message.
                If Not DirectCast(txtKasoKeiriJigyoZeiKojoGaku, GrapeCity.Win.Input.EditBase).Modified Then Exit Sub

                ' On success the flag is cleared right after this call, and leaving the box again
                ' does nothing until the next edit.
                Call Me.CalcBeppyoHtsC06Sono2()

                ' 変更
                DirectCast(txtKasoKeiriJigyoZeiKojoGaku, GrapeCity.Win.Input.EditBase).Modified = False

            Catch ex As Exception

                ' A failure is shown to the user and otherwise swallowed, so focus handling
                ' continues normally.
                Dim errMsg As String = ex.Message
                Call Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(GetErrorMessage(errMsg, ex))

            End Try

        End Sub


        ''' --------------------------------------
        ''' <summary>
        ''' 確定当期事業税の中間納付額
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        ''' ---------------------------------------
        Private Sub txtKakuteiToukiJigyoZeiChukanGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKakuteiToukiJigyoZeiChukanGaku.Validated

            ' Same three steps: check the flag, recalculate, clear the flag.
            Try

                ' DirectCast does no conversion. The control must already be an EditBase for
                ' Modified to be read.
                If Not DirectCast(txtKakuteiToukiJigyoZeiChukanGaku, GrapeCity.Win.Input.EditBase).Modified Then Exit Sub

                ' An edit here refreshes the shared results through the same call that every other
                ' box uses.
                Call Me.CalcBeppyoHtsC06Sono2()

                ' 変更
                DirectCast(txtKakuteiToukiJigyoZeiChukanGaku, GrapeCity.Win.Input.EditBase).Modified = False

            Catch ex As Exception

                ' Reporting stays local to this handler. The recalculation's own state after a
                ' partial failure is whatever it left behind.
                Dim errMsg As String = ex.Message
                Call Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(GetErrorMessage(errMsg, ex))

            End Try

        End Sub

        ''' --------------------------------------
        ''' <summary>
        ''' 確定当期事業税額
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        ''' ---------------------------------------
        Private Sub txtKakuteiToukiJigyoZeiGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKakuteiToukiJigyoZeiGaku.Validated

            ' Handles only this box's Validated event, which follows a successful Validating when
            ' focus leaves.
            Try

                ' Returning early also means no error message can come from this handler when
                ' nothing was typed.
                If Not DirectCast(txtKakuteiToukiJigyoZeiGaku, GrapeCity.Win.Input.EditBase).Modified Then Exit Sub

                ' If this throws, the reset that follows is skipped and the box stays marked as
                ' modified for the next attempt.
                Call Me.CalcBeppyoHtsC06Sono2()

                ' 変更
                DirectCast(txtKakuteiToukiJigyoZeiGaku, GrapeCity.Win.Input.EditBase).Modified = False

            Catch ex As Exception

                ' GetErrorMessage decides what text is shown, and ShowErrorMessage displays it.
                Dim errMsg As String = ex.Message
                Call Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(GetErrorMessage(errMsg, ex))

            End Try

        End Sub


#Region "D1"

        ''' --------------------------------------
        ''' <summary>
        ''' 所得割額（D1の表のみ）
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        ''' ---------------------------------------
        Private Sub txtD1ChukanShotokuwariGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtD1ChukanShotokuwariGaku.Validated

            ' Same edit-gated recalculation as the handlers above, attached to its own control.
            Try

                ' Only user changes since the last reset pass this check.
                If Not DirectCast(txtD1ChukanShotokuwariGaku, GrapeCity.Win.Input.EditBase).Modified Then Exit Sub

                ' One call recomputes everything that depends on this value. There is no separate
                ' per-field calculation in this class.
                Call Me.CalcBeppyoHtsC06Sono2()

                ' 変更
                DirectCast(txtD1ChukanShotokuwariGaku, GrapeCity.Win.Input.EditBase).Modified = False

            Catch ex As Exception

                ' The caught exception is reported, not rethrown, so the Validated sequence ends
                ' quietly.
                Dim errMsg As String = ex.Message
                Call Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(GetErrorMessage(errMsg, ex))

            End Try

        End Sub

        ''' --------------------------------------
        ''' <summary>
        ''' 付加価値割額（D1の表のみ）
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        ''' ---------------------------------------
        Private Sub txtD1ChukanFukakachiGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtD1ChukanFukakachiGaku.Validated

            ' Follows the shared pattern. Keep the Handles clause and both casts on the same
            ' control.
            Try

                ' Leaving the box unchanged skips both the recalculation and the reset.
                If Not DirectCast(txtD1ChukanFukakachiGaku, GrapeCity.Win.Input.EditBase).Modified Then Exit Sub

                ' Example: editing this amount and tabbing out runs the recalculation once and
                ' then clears Modified. Tabbing back in and out again leaves the flag False and
                ' exits at the check.
                Call Me.CalcBeppyoHtsC06Sono2()

                ' 変更
                DirectCast(txtD1ChukanFukakachiGaku, GrapeCity.Win.Input.EditBase).Modified = False

            Catch ex As Exception

                ' The message text comes from GetErrorMessage rather than straight from the
                ' exception.
                Dim errMsg As String = ex.Message
                Call Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(GetErrorMessage(errMsg, ex))

            End Try

        End Sub

        ''' --------------------------------------
        ''' <summary>
        ''' 資本割額（D1の表のみ）
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        ''' ---------------------------------------
        Private Sub txtD1ChukanShihonGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtD1ChukanShihonGaku.Validated

            ' Same steps: flag check, shared recalculation, then the flag reset.
            Try

                ' The cast and the property read both happen inside the Try, so a cast failure is
                ' reported like any other error.
                If Not DirectCast(txtD1ChukanShihonGaku, GrapeCity.Win.Input.EditBase).Modified Then Exit Sub

                ' The reset depends on this call succeeding. A failure leaves the edit pending for
                ' the next Validated.
                Call Me.CalcBeppyoHtsC06Sono2()

                ' 変更
                DirectCast(txtD1ChukanShihonGaku, GrapeCity.Win.Input.EditBase).Modified = False

            Catch ex As Exception

                ' Nothing is rethrown from here, so the failure does not reach any caller.
                Dim errMsg As String = ex.Message
                Call Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(GetErrorMessage(errMsg, ex))

            End Try

        End Sub

#End Region

#Region "D3"

        ''' --------------------------------------
        ''' <summary>
        ''' 所得割額（D3の表のみ）
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        ''' ---------------------------------------
        Private Sub txtD3ChukanShotokuwariGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtD3ChukanShotokuwariGaku.Validated

            ' Same gated recalculation as the D1 amount handlers.
            Try

                ' A False flag ends the handler with no side effects.
                If Not DirectCast(txtD3ChukanShotokuwariGaku, GrapeCity.Win.Input.EditBase).Modified Then Exit Sub

                ' The shared recalculation reads the new value from the form itself, since nothing
                ' is passed to it.
                Call Me.CalcBeppyoHtsC06Sono2()

                ' 変更
                DirectCast(txtD3ChukanShotokuwariGaku, GrapeCity.Win.Input.EditBase).Modified = False

            Catch ex As Exception

                ' The error is shown and the handler returns, leaving Modified True because the
                ' reset was skipped.
                Dim errMsg As String = ex.Message
                Call Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(GetErrorMessage(errMsg, ex))

            End Try

        End Sub

        ''' --------------------------------------
        ''' <summary>
        ''' 付加価値割額（D3の表のみ）
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        ''' ---------------------------------------
        Private Sub txtD3ChukanFukakachiGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtD3ChukanFukakachiGaku.Validated

            ' Handler bound only to its own box through Handles. The sender is unused.
            Try

                ' Only a real edit gets past this check, which keeps focus-only passes cheap.
                If Not DirectCast(txtD3ChukanFukakachiGaku, GrapeCity.Win.Input.EditBase).Modified Then Exit Sub

                ' Clearing the flag only after this returns keeps failed recalculations retryable.
                Call Me.CalcBeppyoHtsC06Sono2()

                ' 変更
                DirectCast(txtD3ChukanFukakachiGaku, GrapeCity.Win.Input.EditBase).Modified = False

            Catch ex As Exception

                ' GetErrorMessage is given the message and the exception together.
                Dim errMsg As String = ex.Message
                Call Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(GetErrorMessage(errMsg, ex))

            End Try

        End Sub

        ''' --------------------------------------
        ''' <summary>
        ''' 資本割額（D3の表のみ）
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        ''' ---------------------------------------
        Private Sub txtD3ChukanShihonGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtD3ChukanShihonGaku.Validated

            ' Same pattern as the neighbouring handlers.
            Try

                ' If the box was not edited, the handler exits and neither the recalculation nor
                ' the message path runs.
                If Not DirectCast(txtD3ChukanShihonGaku, GrapeCity.Win.Input.EditBase).Modified Then Exit Sub

                ' Every edit of this box leads to exactly one recalculation, unless it fails, in
                ' which case the next Validated retries it.
                Call Me.CalcBeppyoHtsC06Sono2()

                ' 変更
                DirectCast(txtD3ChukanShihonGaku, GrapeCity.Win.Input.EditBase).Modified = False

            Catch ex As Exception

                ' A failure here is shown to the user and not passed on.
                Dim errMsg As String = ex.Message
                Call Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(GetErrorMessage(errMsg, ex))

            End Try

        End Sub

        ''' --------------------------------------
        ''' <summary>
        ''' 収入割額（D3の表のみ）
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        ''' ---------------------------------------
        Private Sub txtD3ChukanShunyuGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtD3ChukanShunyuGaku.Validated

            ' Same three steps as the other handlers, attached to this box.
            Try

                ' The Modified flag here belongs to this box only and does not reflect edits to
                ' other boxes.
                If Not DirectCast(txtD3ChukanShunyuGaku, GrapeCity.Win.Input.EditBase).Modified Then Exit Sub

                ' A successful return is what allows the reset that follows to mark this edit as
                ' handled.
                Call Me.CalcBeppyoHtsC06Sono2()

                ' 変更
                DirectCast(txtD3ChukanShunyuGaku, GrapeCity.Win.Input.EditBase).Modified = False

            Catch ex As Exception

                ' The displayed text is built by GetErrorMessage from the message and the
                ' exception.
                Dim errMsg As String = ex.Message
                Call Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(GetErrorMessage(errMsg, ex))

            End Try

        End Sub

#End Region

        ''' <summary>
        ''' This handler does the same edit check and recalculation as the documented handlers,
        ''' although its parameters are declared without ByVal, which is the default anyway.
        ''' </summary>
        Private Sub txtSozeiJigyoZeiKojoGaku_Validated(sender As Object, e As EventArgs) Handles txtSozeiJigyoZeiKojoGaku.Validated

            ' Everything that can fail, including the cast, sits inside this Try.
            Try

                ' Tabbing through this box without typing exits here.
                If Not DirectCast(txtSozeiJigyoZeiKojoGaku, GrapeCity.Win.Input.EditBase).Modified Then Exit Sub

                ' Example: an edit followed by tabbing out runs this call. If it throws, the Catch
                ' shows the error and Modified stays True, so the next exit from the box
                ' recalculates again.
                Call Me.CalcBeppyoHtsC06Sono2()

                ' 変更
                DirectCast(txtSozeiJigyoZeiKojoGaku, GrapeCity.Win.Input.EditBase).Modified = False

            Catch ex As Exception

                ' The message is read before GetErrorMessage combines it with the exception.
                Dim errMsg As String = ex.Message
                Call Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(GetErrorMessage(errMsg, ex))

            End Try
        End Sub

#Region "事業税"

        ''' --------------------------------------
        ''' <summary>
        ''' 所得割額（D1の表のみ）
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        ''' ---------------------------------------
        Private Sub txtD1NofuJigyoZeiShotokuwariGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtD1NofuJigyoZeiShotokuwariGaku.Validated

            ' Same edit-gated recalculation, here for a box in the payment group.
            Try

                ' Only a box the user has changed passes this check.
                If Not DirectCast(txtD1NofuJigyoZeiShotokuwariGaku, GrapeCity.Win.Input.EditBase).Modified Then Exit Sub

                ' The recalculation must return normally before the flag is cleared. Otherwise the
                ' edit remains pending.
                Call Me.CalcBeppyoHtsC06Sono2()

                ' 変更
                DirectCast(txtD1NofuJigyoZeiShotokuwariGaku, GrapeCity.Win.Input.EditBase).Modified = False

            Catch ex As Exception

                ' Errors end here and are only reported.
                Dim errMsg As String = ex.Message
                Call Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(GetErrorMessage(errMsg, ex))

            End Try

        End Sub

        ''' --------------------------------------
        ''' <summary>
        ''' 付加価値割額（D1の表のみ）
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        ''' ---------------------------------------
        Private Sub txtD1NofuJigyoZeiFukakachiGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtD1NofuJigyoZeiFukakachiGaku.Validated

            ' Bound to its own control through Handles. The structure matches the other handlers.
            Try

                ' The flag check keeps the recalculation from running on every focus change.
                If Not DirectCast(txtD1NofuJigyoZeiFukakachiGaku, GrapeCity.Win.Input.EditBase).Modified Then Exit Sub

                ' This box triggers the same shared recalculation as every other box in this
                ' class.
                Call Me.CalcBeppyoHtsC06Sono2()

                ' 変更
                DirectCast(txtD1NofuJigyoZeiFukakachiGaku, GrapeCity.Win.Input.EditBase).Modified = False

            Catch ex As Exception

                ' ShowErrorMessage displays whatever GetErrorMessage returns for this exception.
                Dim errMsg As String = ex.Message
                Call Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(GetErrorMessage(errMsg, ex))

            End Try

        End Sub

        ''' --------------------------------------
        ''' <summary>
        ''' 資本割額（D1の表のみ）
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        ''' ---------------------------------------
        Private Sub txtD1NofuJigyoZeiShihonGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtD1NofuJigyoZeiShihonGaku.Validated

            ' Same three steps. Any change to this rule has to be made in every copy of the
            ' handler.
            Try

                ' An unchanged box leaves the handler here with no work done.
                If Not DirectCast(txtD1NofuJigyoZeiShihonGaku, GrapeCity.Win.Input.EditBase).Modified Then Exit Sub

                ' The reset that follows runs only if this call succeeds.
                Call Me.CalcBeppyoHtsC06Sono2()

                ' 変更
                DirectCast(txtD1NofuJigyoZeiShihonGaku, GrapeCity.Win.Input.EditBase).Modified = False

            Catch ex As Exception

                ' The exception is swallowed after being shown, so focus proceeds as usual.
                Dim errMsg As String = ex.Message
                Call Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(GetErrorMessage(errMsg, ex))

            End Try

        End Sub

#End Region

#Region "D3"

        ''' --------------------------------------
        ''' <summary>
        ''' 所得割額（D3の表のみ）
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        ''' ---------------------------------------
        Private Sub txtD3NofuJigyoZeiShotokuwariGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtD3NofuJigyoZeiShotokuwariGaku.Validated

            ' Same edit-gated recalculation for this box.
            Try

                ' A False flag means no edit since the last successful reset.
                If Not DirectCast(txtD3NofuJigyoZeiShotokuwariGaku, GrapeCity.Win.Input.EditBase).Modified Then Exit Sub

                ' The new value reaches the calculation only through the form's controls, since
                ' the call takes no arguments.
                Call Me.CalcBeppyoHtsC06Sono2()

                ' 変更
                DirectCast(txtD3NofuJigyoZeiShotokuwariGaku, GrapeCity.Win.Input.EditBase).Modified = False

            Catch ex As Exception

                ' Reporting the error leaves Modified True, so the recalculation is retried on the
                ' next exit from this box.
                Dim errMsg As String = ex.Message
                Call Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(GetErrorMessage(errMsg, ex))

            End Try

        End Sub

        ''' --------------------------------------
        ''' <summary>
        ''' 付加価値割額（D3の表のみ）
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        ''' ---------------------------------------
        Private Sub txtD3NofuJigyoZeiFukakachiGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtD3NofuJigyoZeiFukakachiGaku.Validated

            ' Same pattern. Keep all three references to the control aligned.
            Try

                ' Tabbing through without editing returns here.
                If Not DirectCast(txtD3NofuJigyoZeiFukakachiGaku, GrapeCity.Win.Input.EditBase).Modified Then Exit Sub

                ' One successful recalculation per edit. The reset afterwards prevents a second
                ' run until the user types again.
                Call Me.CalcBeppyoHtsC06Sono2()

                ' 変更
                DirectCast(txtD3NofuJigyoZeiFukakachiGaku, GrapeCity.Win.Input.EditBase).Modified = False

            Catch ex As Exception

                ' The message and the exception go together to GetErrorMessage.
                Dim errMsg As String = ex.Message
                Call Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(GetErrorMessage(errMsg, ex))

            End Try

        End Sub

        ''' --------------------------------------
        ''' <summary>
        ''' 資本割額（D3の表のみ）
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        ''' ---------------------------------------
        Private Sub txtD3NofuJigyoZeiShihonGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtD3NofuJigyoZeiShihonGaku.Validated

            ' Handles this box only. The sender is not consulted.
            Try

                ' The check reads Modified through the EditBase cast, the same cast used for the
                ' reset.
                If Not DirectCast(txtD3NofuJigyoZeiShihonGaku, GrapeCity.Win.Input.EditBase).Modified Then Exit Sub

                ' Example: change the value, tab out, and the recalculation runs. Tab out again
                ' with no change, and the handler exits at the check because the flag was cleared.
                Call Me.CalcBeppyoHtsC06Sono2()

                ' 変更
                DirectCast(txtD3NofuJigyoZeiShihonGaku, GrapeCity.Win.Input.EditBase).Modified = False

            Catch ex As Exception

                ' A failure is displayed and swallowed here.
                Dim errMsg As String = ex.Message
                Call Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(GetErrorMessage(errMsg, ex))

            End Try

        End Sub

        ''' --------------------------------------
        ''' <summary>
        ''' 収入割額（D3の表のみ）
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        ''' ---------------------------------------
        Private Sub txtD3NofuJigyoZeiShunyuGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtD3NofuJigyoZeiShunyuGaku.Validated

            ' Same edit check and recalculation as the other handlers in this group.
            Try

                ' Unedited boxes skip the recalculation entirely.
                If Not DirectCast(txtD3NofuJigyoZeiShunyuGaku, GrapeCity.Win.Input.EditBase).Modified Then Exit Sub

                ' If this call fails, the flag reset is skipped, keeping the edit pending.
                Call Me.CalcBeppyoHtsC06Sono2()

                ' 変更
                DirectCast(txtD3NofuJigyoZeiShunyuGaku, GrapeCity.Win.Input.EditBase).Modified = False

            Catch ex As Exception

                ' The shown text is GetErrorMessage's result for this exception.
                Dim errMsg As String = ex.Message
                Call Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(GetErrorMessage(errMsg, ex))

            End Try

        End Sub

        ''' --------------------------------------
        ''' <summary>
        ''' 事業税納付見込額
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        ''' ---------------------------------------
        Private Sub txtNofuJigyoZeiMikomiGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNofuJigyoZeiMikomiGaku.Validated

            ' Even this amount box goes through the shared recalculation when edited, the same as
            ' the rate and amount inputs.
            Try

                ' The handler does nothing unless the user changed this box.
                If Not DirectCast(txtNofuJigyoZeiMikomiGaku, GrapeCity.Win.Input.EditBase).Modified Then Exit Sub

                ' The recalculation runs before the flag reset, so a failure leaves the box marked
                ' for a retry.
                Call Me.CalcBeppyoHtsC06Sono2()

                ' 変更
                DirectCast(txtNofuJigyoZeiMikomiGaku, GrapeCity.Win.Input.EditBase).Modified = False

            Catch ex As Exception

                ' The error is reported and the handler ends without rethrowing.
                Dim errMsg As String = ex.Message
                Call Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(GetErrorMessage(errMsg, ex))

            End Try

        End Sub

#End Region

#End Region


        ''' <summary>
        ''' Declared without ByVal like the handler at the sales-tax deduction box, but it follows
        ''' the same edit-gated recalculation steps.
        ''' </summary>
        Private Sub txtShotokuwariZeiritsu_Validated(sender As Object, e As EventArgs) Handles txtShotokuwariZeiritsu.Validated
            ' The Try covers the cast, the call and the reset.
            Try

                ' Returns when this box has not been edited since its flag was last cleared.
                If Not DirectCast(txtShotokuwariZeiritsu, GrapeCity.Win.Input.EditBase).Modified Then Exit Sub

                ' A successful return lets the flag reset mark this edit as processed.
                Call Me.CalcBeppyoHtsC06Sono2()

                ' 変更
                DirectCast(txtShotokuwariZeiritsu, GrapeCity.Win.Input.EditBase).Modified = False

            Catch ex As Exception

                ' The message is paired with the exception for GetErrorMessage.
                Dim errMsg As String = ex.Message
                Call Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(GetErrorMessage(errMsg, ex))

            End Try
        End Sub

        ''' <summary>
        ''' Same structure as the handler above, bound to its own control.
        ''' </summary>
        Private Sub txtShunyuwariZeiritsu_Validated(sender As Object, e As EventArgs) Handles txtShunyuwariZeiritsu.Validated
            ' Any failure inside ends up in the Catch below.
            Try

                ' A pass through the box without typing exits here.
                If Not DirectCast(txtShunyuwariZeiritsu, GrapeCity.Win.Input.EditBase).Modified Then Exit Sub

                ' The shared recalculation reads this box's new value from the form. If it throws,
                ' Modified stays True for the next Validated.
                Call Me.CalcBeppyoHtsC06Sono2()

                ' 変更
                DirectCast(txtShunyuwariZeiritsu, GrapeCity.Win.Input.EditBase).Modified = False

            Catch ex As Exception

                ' Errors are reported, not propagated.
                Dim errMsg As String = ex.Message
                Call Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(GetErrorMessage(errMsg, ex))

            End Try
        End Sub

        ''' <summary>
        ''' Same edit-gated recalculation. Keep the Handles clause and both casts naming this
        ''' control.
        ''' </summary>
        Private Sub txtKasoukeiriKojogaku_Validated(sender As Object, e As EventArgs) Handles txtKasoukeiriKojogaku.Validated
            ' Everything after the early exit is protected by this Try.
            Try

                ' The Modified flag of this box alone decides whether anything runs.
                If Not DirectCast(txtKasoukeiriKojogaku, GrapeCity.Win.Input.EditBase).Modified Then Exit Sub

                ' Example: after an edit and tab-out, this runs once and the flag is cleared. A
                ' later tab-out without typing returns at the check.
                Call Me.CalcBeppyoHtsC06Sono2()

                ' 変更
                DirectCast(txtKasoukeiriKojogaku, GrapeCity.Win.Input.EditBase).Modified = False

            Catch ex As Exception

                ' GetErrorMessage builds the shown text from the message and the exception.
                Dim errMsg As String = ex.Message
                Call Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(GetErrorMessage(errMsg, ex))

            End Try
        End Sub

        ''' <summary>
        ''' Another box wired into the same shared recalculation.
        ''' </summary>
        Private Sub txtTokiChihohojinUp_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTokiChihohojinUp.Validated

            ' The cast, the call and the reset all sit inside this Try.
            Try

                ' Unedited means no recalculation and no message.
                If Not DirectCast(txtTokiChihohojinUp, GrapeCity.Win.Input.EditBase).Modified Then Exit Sub

                ' The flag is cleared only if this returns normally.
                Call Me.CalcBeppyoHtsC06Sono2()

                ' 変更
                DirectCast(txtTokiChihohojinUp, GrapeCity.Win.Input.EditBase).Modified = False

            Catch ex As Exception

                ' The exception is shown and swallowed, so the focus change completes.
                Dim errMsg As String = ex.Message
                Call Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(GetErrorMessage(errMsg, ex))

            End Try

        End Sub

        ''' <summary>
        ''' Last handler in this class, with the same check, recalculation and reset as every
        ''' handler above.
        ''' </summary>
        Private Sub txtToukiChihohoujin_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToukiChihohoujin.Validated

            ' Cast failures and calculation failures both land in the Catch.
            Try

                ' Returns at once when this box was left unchanged.
                If Not DirectCast(txtToukiChihohoujin, GrapeCity.Win.Input.EditBase).Modified Then Exit Sub

                ' Failing here leaves Modified True, so leaving the box again retries the
                ' recalculation.
                Call Me.CalcBeppyoHtsC06Sono2()

                ' 変更
                DirectCast(txtToukiChihohoujin, GrapeCity.Win.Input.EditBase).Modified = False

            Catch ex As Exception

                ' The message is read first and passed with the exception to GetErrorMessage.
                Dim errMsg As String = ex.Message
                ' ShowErrorMessage displays the built text, and the handler then returns normally.
                Call Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(GetErrorMessage(errMsg, ex))

            End Try

        End Sub

    End Class
End Namespace
