' Recalculates this page's figures whenever the user leaves one of its editable amount or rate
' text boxes after changing it. Each Validated handler follows the same path: it checks the box's
' Modified flag, calls CalcBeppyoHtsC06Sono2 to recompute, and then clears the flag so a later
' focus change without new typing does not recompute again. The flag is the only per-box state
' these handlers touch. Clearing it only after the calculation returns keeps an edit pending if
' the calculation throws. Any exception is turned into text by HtsCommon.GetErrorMessage and shown
' with UIUtil.ShowErrorMessage instead of escaping the event.
Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsC06Sono2
    Inherits frmHtsTreePageBase

#Region "イベント"

    ''' <summary>
    ''' Validated runs after focus leaves the box and its Validating step was not cancelled, so the
    ''' calculation sees committed text. Example: typing 1000 and pressing Tab makes Modified True,
    ''' so the figures are recomputed once and the flag is cleared. Tabbing through again without
    ''' typing finds Modified False and skips the call.
    ''' </summary>
    Private Sub txtKintowariKakuteiKintowariChukanGaku_Validated(sender As Object, e As System.EventArgs) Handles txtKintowariKakuteiKintowariChukanGaku.Validated
        ' The Try keeps a calculation failure inside this event, so the user gets a message box
        ' instead of an exception leaving the handler for the application's unhandled-exception
        ' path.
        Try
            If txtKintowariKakuteiKintowariChukanGaku.Modified Then
                CalcBeppyoHtsC06Sono2()
                ' The flag is cleared only after CalcBeppyoHtsC06Sono2 returns. If the call
                ' throws, control jumps to the Catch with Modified still True, so leaving the box
                ' again retries the calculation instead of dropping the edit.
                txtKintowariKakuteiKintowariChukanGaku.Modified = False
            End If
        Catch ex As Exception
            ' エラーメッセージを表示
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    ''' <summary>
    ''' Every handler calls the same parameterless CalcBeppyoHtsC06Sono2. The routine therefore gets
    ''' no argument naming the box that changed, and an edit here leads to the same call as an edit
    ''' in any other box.
    ''' </summary>
    Private Sub txtKintowariKakuteiKintowariGaku_Validated(sender As Object, e As System.EventArgs) Handles txtKintowariKakuteiKintowariGaku.Validated
        Try
            ' The guard looks only at the Modified flag, not at the value. An edit that ends with
            ' the original text still counts as a change and triggers the calculation.
            If txtKintowariKakuteiKintowariGaku.Modified Then
                CalcBeppyoHtsC06Sono2()
                txtKintowariKakuteiKintowariGaku.Modified = False
            End If
        Catch ex As Exception
            ' エラーメッセージを表示
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    ''' <summary>
    ''' sender and e are unused; the box is reached through its own field. That is why each handler
    ''' names its control three times: in Handles, in the Modified test and in the reset.
    ''' </summary>
    Private Sub txtKintowariNofuKintowariGaku_Validated(sender As Object, e As System.EventArgs) Handles txtKintowariNofuKintowariGaku.Validated
        Try
            If txtKintowariNofuKintowariGaku.Modified Then
                CalcBeppyoHtsC06Sono2()
                ' If this reset named a different box than the test above, the edited box would
                ' keep its flag and recompute on every later exit, while the other box would lose
                ' a pending edit.
                txtKintowariNofuKintowariGaku.Modified = False
            End If
        Catch ex As Exception
            ' エラーメッセージを表示
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' The calculation runs synchronously on the UI thread inside the event, so the form does not
    ''' respond to input until CalcBeppyoHtsC06Sono2 returns.
    ''' </summary>
    Private Sub txtNofuDofukenminZei_Validated(sender As Object, e As System.EventArgs) Handles txtNofuDofukenminZei.Validated
        Try
            If txtNofuDofukenminZei.Modified Then
                ' Moving focus across several edited boxes runs this call once per box, in the
                ' order the boxes are left, rather than once for the whole batch.
                CalcBeppyoHtsC06Sono2()
                txtNofuDofukenminZei.Modified = False
            End If
        Catch ex As Exception
            ' エラーメッセージを表示
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    ''' <summary>
    ''' After the error message is dismissed, the handler returns normally. The typed text stays in
    ''' the box and its flag stays True, so the failure is shown again the next time focus leaves
    ''' this box.
    ''' </summary>
    Private Sub txtMikomiNofuZei_Validated(sender As Object, e As System.EventArgs) Handles txtMikomiNofuZei.Validated
        Try
            If txtMikomiNofuZei.Modified Then
                CalcBeppyoHtsC06Sono2()
                txtMikomiNofuZei.Modified = False
            End If
        Catch ex As Exception
            ' エラーメッセージを表示
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    ''' <summary>
    ''' The method name does not match the box it serves. The Handles clause binds it to
    ''' txtTokyoSpecialKazeiRitsu.Validated, and that clause, not the method name, decides which box
    ''' fires it.
    ''' </summary>
    Private Sub txtZeigaku25_Validated(sender As Object, e As EventArgs) Handles txtTokyoSpecialKazeiRitsu.Validated
        Try
            If txtTokyoSpecialKazeiRitsu.Modified Then
                CalcBeppyoHtsC06Sono2()
                ' Rate boxes follow the same test, recompute and reset steps as the amount boxes,
                ' with no separate handling for rates.
                txtTokyoSpecialKazeiRitsu.Modified = False
            End If
        Catch ex As Exception
            ' エラーメッセージを表示
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' A Handles clause requires a WithEvents field, and the event is wired whenever that field is
    ''' assigned. No AddHandler call is needed, and a box reassigned through its field is rewired
    ''' automatically.
    ''' </summary>
    Private Sub txtTokyoshichosonlKazeiRitsu_Validated(sender As Object, e As EventArgs) Handles txtTokyoshichosonlKazeiRitsu.Validated
        Try
            If txtTokyoshichosonlKazeiRitsu.Modified Then
                CalcBeppyoHtsC06Sono2()
                txtTokyoshichosonlKazeiRitsu.Modified = False
            End If
        Catch ex As Exception
            ' エラーメッセージを表示
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' The D1 Shotokuwari rate handlers for 400Under, 800Under and 800Over differ only in the
    ''' control they watch. A change in any of them reruns the same calculation routine.
    ''' </summary>
    Private Sub txtD1Shotokuwari400UnderZeiRitsu_Validated(sender As Object, e As EventArgs) Handles txtD1Shotokuwari400UnderZeiRitsu.Validated
        Try
            If txtD1Shotokuwari400UnderZeiRitsu.Modified Then
                CalcBeppyoHtsC06Sono2()
                txtD1Shotokuwari400UnderZeiRitsu.Modified = False
            End If
        Catch ex As Exception
            ' エラーメッセージを表示
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' Validated fires once per focus loss. Pasting text and then editing it again before leaving
    ''' still yields one calculation, based on the final text.
    ''' </summary>
    Private Sub txtD1Shotokuwari800UnderZeiRitsu_Validated(sender As Object, e As EventArgs) Handles txtD1Shotokuwari800UnderZeiRitsu.Validated
        Try
            If txtD1Shotokuwari800UnderZeiRitsu.Modified Then
                CalcBeppyoHtsC06Sono2()
                txtD1Shotokuwari800UnderZeiRitsu.Modified = False
            End If
        Catch ex As Exception
            ' エラーメッセージを表示
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' Both the exception's Message and the exception object go to HtsCommon.GetErrorMessage, which
    ''' builds the text shown. The OK button and error icon are fixed here.
    ''' </summary>
    Private Sub txtD1Shotokuwari800OverZeiRitsu_Validated(sender As Object, e As EventArgs) Handles txtD1Shotokuwari800OverZeiRitsu.Validated
        Try
            If txtD1Shotokuwari800OverZeiRitsu.Modified Then
                CalcBeppyoHtsC06Sono2()
                txtD1Shotokuwari800OverZeiRitsu.Modified = False
            End If
        Catch ex As Exception
            ' エラーメッセージを表示
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' To add another input box to the calculation, copy this handler and replace the control name
    ''' in all three places. These handlers do not recalculate for a box that has no such handler.
    ''' </summary>
    Private Sub txtD1ShotokuwariKeigenZeiRitsu_Validated(sender As Object, e As EventArgs) Handles txtD1ShotokuwariKeigenZeiRitsu.Validated
        Try
            If txtD1ShotokuwariKeigenZeiRitsu.Modified Then
                CalcBeppyoHtsC06Sono2()
                txtD1ShotokuwariKeigenZeiRitsu.Modified = False
            End If
        Catch ex As Exception
            ' エラーメッセージを表示
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' If focus moves to a control whose CausesValidation is False, Validating and Validated are
    ''' skipped. The calculation then does not run until this box is validated later.
    ''' </summary>
    Private Sub txtD1FukakachiZeiRitsu_Validated(sender As Object, e As EventArgs) Handles txtD1FukakachiZeiRitsu.Validated
        Try
            If txtD1FukakachiZeiRitsu.Modified Then
                CalcBeppyoHtsC06Sono2()
                txtD1FukakachiZeiRitsu.Modified = False
            End If
        Catch ex As Exception
            ' エラーメッセージを表示
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    Private Sub txtD1ShihonZeiRitsu_Validated(sender As Object, e As EventArgs) Handles txtD1ShihonZeiRitsu.Validated
        Try
            If txtD1ShihonZeiRitsu.Modified Then
                CalcBeppyoHtsC06Sono2()
                txtD1ShihonZeiRitsu.Modified = False
            End If
        Catch ex As Exception
            ' エラーメッセージを表示
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' Among the handlers here, the D3 rate boxes number four (ShotokuwariZeiRitsu,
    ''' FukakachiZeiRitsu, ShihonZeiRitsu and ShunyuZeiRitsu), while the D1 rates have no Shunyu
    ''' box.
    ''' </summary>
    Private Sub txtD3ShotokuwariZeiRitsu_Validated(sender As Object, e As EventArgs) Handles txtD3ShotokuwariZeiRitsu.Validated
        Try
            If txtD3ShotokuwariZeiRitsu.Modified Then
                CalcBeppyoHtsC06Sono2()
                txtD3ShotokuwariZeiRitsu.Modified = False
            End If
        Catch ex As Exception
            ' エラーメッセージを表示
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    Private Sub txtD3FukakachiZeiRitsu_Validated(sender As Object, e As EventArgs) Handles txtD3FukakachiZeiRitsu.Validated
        Try
            If txtD3FukakachiZeiRitsu.Modified Then
                CalcBeppyoHtsC06Sono2()
                txtD3FukakachiZeiRitsu.Modified = False
            End If
        Catch ex As Exception
            ' エラーメッセージを表示
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    Private Sub txtD3ShihonZeiRitsu_Validated(sender As Object, e As EventArgs) Handles txtD3ShihonZeiRitsu.Validated
        Try
            If txtD3ShihonZeiRitsu.Modified Then
                CalcBeppyoHtsC06Sono2()
                txtD3ShihonZeiRitsu.Modified = False
            End If
        Catch ex As Exception
            ' エラーメッセージを表示
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    Private Sub txtD3ShunyuZeiRitsu_Validated(sender As Object, e As EventArgs) Handles txtD3ShunyuZeiRitsu.Validated
        Try
            If txtD3ShunyuZeiRitsu.Modified Then
                CalcBeppyoHtsC06Sono2()
                txtD3ShunyuZeiRitsu.Modified = False
            End If
        Catch ex As Exception
            ' エラーメッセージを表示
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' Bound by Handles to ProvisionalBusinessTaxDeductionAmountText, whose name differs from the
    ''' method's. A search for the box name finds this handler only through the Handles clause and
    ''' the two flag lines.
    ''' </summary>
    Private Sub txtKasoKeiriJigyoZeiKojoGaku_Validated(sender As Object, e As EventArgs) Handles ProvisionalBusinessTaxDeductionAmountText.Validated
        Try
            If ProvisionalBusinessTaxDeductionAmountText.Modified Then
                CalcBeppyoHtsC06Sono2()
                ProvisionalBusinessTaxDeductionAmountText.Modified = False
            End If
        Catch ex As Exception
            ' エラーメッセージを表示
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' An edit to either txtKakuteiToukiJigyoZeiChukanGaku or txtKakuteiToukiJigyoZeiGaku
    ''' recomputes through the same routine as the rate boxes, so amounts and rates share one
    ''' calculation path.
    ''' </summary>
    Private Sub txtKakuteiToukiJigyoZeiChukanGaku_Validated(sender As Object, e As EventArgs) Handles txtKakuteiToukiJigyoZeiChukanGaku.Validated
        Try
            If txtKakuteiToukiJigyoZeiChukanGaku.Modified Then
                CalcBeppyoHtsC06Sono2()
                txtKakuteiToukiJigyoZeiChukanGaku.Modified = False
            End If
        Catch ex As Exception
            ' エラーメッセージを表示
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    Private Sub txtKakuteiToukiJigyoZeiGaku_Validated(sender As Object, e As EventArgs) Handles txtKakuteiToukiJigyoZeiGaku.Validated
        Try
            If txtKakuteiToukiJigyoZeiGaku.Modified Then
                CalcBeppyoHtsC06Sono2()
                txtKakuteiToukiJigyoZeiGaku.Modified = False
            End If
        Catch ex As Exception
            ' エラーメッセージを表示
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' The Chukan amount boxes, three for D1 and four for D3, mirror the rate boxes group for
    ''' group, and each recomputes on exit.
    ''' </summary>
    Private Sub txtD1ChukanShotokuwariGaku_Validated(sender As Object, e As EventArgs) Handles txtD1ChukanShotokuwariGaku.Validated
        Try
            If txtD1ChukanShotokuwariGaku.Modified Then
                CalcBeppyoHtsC06Sono2()
                txtD1ChukanShotokuwariGaku.Modified = False
            End If
        Catch ex As Exception
            ' エラーメッセージを表示
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    Private Sub txtD1ChukanFukakachiGaku_Validated(sender As Object, e As EventArgs) Handles txtD1ChukanFukakachiGaku.Validated
        Try
            If txtD1ChukanFukakachiGaku.Modified Then
                CalcBeppyoHtsC06Sono2()
                txtD1ChukanFukakachiGaku.Modified = False
            End If
        Catch ex As Exception
            ' エラーメッセージを表示
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    Private Sub txtD1ChukanShihonGaku_Validated(sender As Object, e As EventArgs) Handles txtD1ChukanShihonGaku.Validated
        Try
            If txtD1ChukanShihonGaku.Modified Then
                CalcBeppyoHtsC06Sono2()
                txtD1ChukanShihonGaku.Modified = False
            End If
        Catch ex As Exception
            ' エラーメッセージを表示
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    Private Sub txtD3ChukanShotokuwariGaku_Validated(sender As Object, e As EventArgs) Handles txtD3ChukanShotokuwariGaku.Validated
        Try
            If txtD3ChukanShotokuwariGaku.Modified Then
                CalcBeppyoHtsC06Sono2()
                txtD3ChukanShotokuwariGaku.Modified = False
            End If
        Catch ex As Exception
            ' エラーメッセージを表示
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    Private Sub txtD3ChukanFukakachiGaku_Validated(sender As Object, e As EventArgs) Handles txtD3ChukanFukakachiGaku.Validated
        Try
            If txtD3ChukanFukakachiGaku.Modified Then
                CalcBeppyoHtsC06Sono2()
                txtD3ChukanFukakachiGaku.Modified = False
            End If
        Catch ex As Exception
            ' エラーメッセージを表示
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    Private Sub txtD3ChukanShihonGaku_Validated(sender As Object, e As EventArgs) Handles txtD3ChukanShihonGaku.Validated
        Try
            If txtD3ChukanShihonGaku.Modified Then
                CalcBeppyoHtsC06Sono2()
                txtD3ChukanShihonGaku.Modified = False
            End If
        Catch ex As Exception
            ' エラーメッセージを表示
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    Private Sub txtD3ChukanShunyuGaku_Validated(sender As Object, e As EventArgs) Handles txtD3ChukanShunyuGaku.Validated
        Try
            If txtD3ChukanShunyuGaku.Modified Then
                CalcBeppyoHtsC06Sono2()
                txtD3ChukanShunyuGaku.Modified = False
            End If
        Catch ex As Exception
            ' エラーメッセージを表示
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' Bound to TaxBusinessTaxDeductionInput rather than a box named after the method. The Modified
    ''' test and the reset both use that control, so the three references agree.
    ''' </summary>
    Private Sub txtSozeiJigyoZeiKojoGaku_Validated(sender As Object, e As EventArgs) Handles TaxBusinessTaxDeductionInput.Validated
        Try
            If TaxBusinessTaxDeductionInput.Modified Then
                CalcBeppyoHtsC06Sono2()
                TaxBusinessTaxDeductionInput.Modified = False
            End If
        Catch ex As Exception
            ' エラーメッセージを表示
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' The NofuJigyoZei amount boxes number three for D1 and three for D3. Unlike the D3 Chukan and
    ''' rate groups, there is no Shunyu box among them.
    ''' </summary>
    Private Sub txtD1NofuJigyoZeiShotokuwariGaku_Validated(sender As Object, e As EventArgs) Handles txtD1NofuJigyoZeiShotokuwariGaku.Validated
        Try
            If txtD1NofuJigyoZeiShotokuwariGaku.Modified Then
                CalcBeppyoHtsC06Sono2()
                txtD1NofuJigyoZeiShotokuwariGaku.Modified = False
            End If
        Catch ex As Exception
            ' エラーメッセージを表示
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    Private Sub txtD1NofuJigyoZeiFukakachiGaku_Validated(sender As Object, e As EventArgs) Handles txtD1NofuJigyoZeiFukakachiGaku.Validated
        Try
            If txtD1NofuJigyoZeiFukakachiGaku.Modified Then
                CalcBeppyoHtsC06Sono2()
                txtD1NofuJigyoZeiFukakachiGaku.Modified = False
            End If
        Catch ex As Exception
            ' エラーメッセージを表示
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    Private Sub txtD1NofuJigyoZeiShihonGaku_Validated(sender As Object, e As EventArgs) Handles txtD1NofuJigyoZeiShihonGaku.Validated
        Try
            If txtD1NofuJigyoZeiShihonGaku.Modified Then
                CalcBeppyoHtsC06Sono2()
                txtD1NofuJigyoZeiShihonGaku.Modified = False
            End If
        Catch ex As Exception
            ' エラーメッセージを表示
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    Private Sub txtD3NofuJigyoZeiShotokuwariGaku_Validated(sender As Object, e As EventArgs) Handles txtD3NofuJigyoZeiShotokuwariGaku.Validated
        Try
            If txtD3NofuJigyoZeiShotokuwariGaku.Modified Then
                CalcBeppyoHtsC06Sono2()
                txtD3NofuJigyoZeiShotokuwariGaku.Modified = False
            End If
        Catch ex As Exception
            ' エラーメッセージを表示
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    Private Sub txtD3NofuJigyoZeiFukakachiGaku_Validated(sender As Object, e As EventArgs) Handles txtD3NofuJigyoZeiFukakachiGaku.Validated
        Try
            If txtD3NofuJigyoZeiFukakachiGaku.Modified Then
                CalcBeppyoHtsC06Sono2()
                txtD3NofuJigyoZeiFukakachiGaku.Modified = False
            End If
        Catch ex As Exception
            ' エラーメッセージを表示
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' As in every handler here, an exception thrown by the calculation leaves this box's Modified
    ''' flag set. Boxes already recomputed keep their cleared flags.
    ''' </summary>
    Private Sub txtD3NofuJigyoZeiShihonGaku_Validated(sender As Object, e As EventArgs) Handles txtD3NofuJigyoZeiShihonGaku.Validated
        Try
            If txtD3NofuJigyoZeiShihonGaku.Modified Then
                CalcBeppyoHtsC06Sono2()
                txtD3NofuJigyoZeiShihonGaku.Modified = False
            End If
        Catch ex As Exception
            ' エラーメッセージを表示
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

End Class
