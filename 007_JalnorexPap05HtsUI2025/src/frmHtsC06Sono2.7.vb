' Handles input events for this form page, covering recalculation, furigana (reading) capture,
' lookup guides and phone fields, plus two setup helpers. Edits to the amount editors and two
' combos trigger a recalculation through CalcBeppyoHtsC06Sono2. Each trigger checks the editor's
' Modified flag first and clears it afterwards, so it runs once per real change. Readings arrive
' through ResultString events into the shared tmpFurigana buffer. The buffer is reset when a name
' field is entered and copied into the matching reading field when that field is left. The
' tax-office and Eltax guides depend on the prefecture combo, which SetcboToDoFuKen fills and
' leaves unselected.
Option Explicit On

Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports GrapeCity.Win.Input
Imports Jalnorex.Pap05.Framework.ServiceGateway
Imports Jalnorex.Pap05.Framework.Library.Attribute

Partial Public Class frmHtsC06Sono2
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Tracks the prefecture row being edited; SetcboToDoFuKen sets editRow to the combo's
    ''' SelectedIndex, which is -1 right after the combo is refilled.
    ''' </summary>
    Private nowToDoFuKen As toDoFuKenType

    ''' <summary>
    ''' One reading buffer shared by the corporate, representative and accounting-officer name
    ''' fields. The three ResultString handlers all append to it without checking which source
    ''' raised the event. Resetting it on Enter is what keeps one field's reading out of another's.
    ''' </summary>
    Private tmpFurigana As String

    ''' <summary>
    ''' The observer turns an Eltax guide close into a result: whether a name was picked and where
    ''' focus should go. selectedTeishutsusaki keeps the codes of the last selection accepted there.
    ''' </summary>
    Private guiTeishutsusakiObserver As HtsGuideObserver
    Private selectedTeishutsusaki As teishutsusakiType

    ''' <summary>
    ''' These editors and guides are declared WithEvents so the Handles clauses in this class can
    ''' bind to them.
    ''' </summary>
    Friend WithEvents txtHeadZeiJimusho As JalnorexTextEditor
    Friend WithEvents txtEltaxTeishutsusaki As JalnorexTextEditor
    Friend WithEvents txtEltaxTeishutsusakiGuide As JalnorexTextEditor
    Friend WithEvents cboToDoFuKen As JalnorexComboEditor
    Friend WithEvents ZeimuJimushoGuide As JalnorexGuide
    Friend WithEvents guiEltaxTeishutsusaki As JalnorexGuide

    ''' <summary>
    ''' Recalculates only when the user actually changed the value. Modified is cleared after a
    ''' successful calculation, so leaving the field again without editing does nothing. If
    ''' CalcBeppyoHtsC06Sono2 throws, the flag stays True and the next Validated retries.
    ''' </summary>
    Private Sub txtD3NofuJigyoZeiShunyuGaku_Validated(sender As Object, e As EventArgs) Handles txtD3NofuJigyoZeiShunyuGaku.Validated
        Try
            If txtD3NofuJigyoZeiShunyuGaku.Modified Then
                Call Me.CalcBeppyoHtsC06Sono2()

                txtD3NofuJigyoZeiShunyuGaku.Modified = False
            End If
        Catch ex As Exception
            ' Errors are shown as a message box instead of escaping the event handler. The message
            ' text and the exception are both passed to HtsCommon.GetErrorMessage to build the
            ' displayed text.
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Same recalculate-then-clear-Modified pattern as the handler above. This one calls
    ''' CalcBeppyoHtsC06Sono2 without Call Me, which behaves identically.
    ''' </summary>
    Private Sub txtNofuJigyoZeiMikomiGaku_Validated(sender As Object, e As EventArgs) Handles txtNofuJigyoZeiMikomiGaku.Validated
        Try
            If txtNofuJigyoZeiMikomiGaku.Modified Then
                CalcBeppyoHtsC06Sono2()

                txtNofuJigyoZeiMikomiGaku.Modified = False
            End If
        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub txtShotokuwariZeiritsu_Validated(sender As Object, e As EventArgs) Handles txtShotokuwariZeiritsu.Validated
        Try
            If txtShotokuwariZeiritsu.Modified Then
                Call Me.CalcBeppyoHtsC06Sono2()

                txtShotokuwariZeiritsu.Modified = False
            End If
        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub txtShunyuwariZeiritsu_Validated(sender As Object, e As EventArgs) Handles txtShunyuwariZeiritsu.Validated
        Try
            If txtShunyuwariZeiritsu.Modified Then
                Call Me.CalcBeppyoHtsC06Sono2()

                txtShunyuwariZeiritsu.Modified = False
            End If
        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub txtKasoukeiriKojogaku_Validated(sender As Object, e As EventArgs) Handles txtKasoukeiriKojogaku.Validated
        Try
            If txtKasoukeiriKojogaku.Modified Then
                Call Me.CalcBeppyoHtsC06Sono2()

                txtKasoukeiriKojogaku.Modified = False
            End If
        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub txtTokiChihohojinUp_Validated(sender As Object, e As EventArgs) Handles txtTokiChihohojinUp.Validated
        Try
            If txtTokiChihohojinUp.Modified Then
                Call Me.CalcBeppyoHtsC06Sono2()

                txtTokiChihohojinUp.Modified = False
            End If
        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the other amount editors; any change to this amount feeds the shared
    ''' recalculation.
    ''' </summary>
    Private Sub txtToukiChihohoujin_Validated(sender As Object, e As EventArgs) Handles txtToukiChihohoujin.Validated
        Try

            If txtToukiChihohoujin.Modified Then
                Call Me.CalcBeppyoHtsC06Sono2()

                txtToukiChihohoujin.Modified = False
            End If
        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub txtSozeiJoyakuKoujogaku_Validated(sender As Object, e As EventArgs) Handles txtSozeiJoyakuKoujogaku.Validated
        Try
            If txtSozeiJoyakuKoujogaku.Modified Then
                Call Me.CalcBeppyoHtsC06Sono2()

                txtSozeiJoyakuKoujogaku.Modified = False
            End If
        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub txtMikomiNofuGaku_Validated(sender As Object, e As EventArgs) Handles txtMikomiNofuGaku.Validated
        Try
            If txtMikomiNofuGaku.Modified Then
                Call Me.CalcBeppyoHtsC06Sono2()

                txtMikomiNofuGaku.Modified = False
            End If
        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub txtKanpuchukanNofuGaku_Validated(sender As Object, e As EventArgs) Handles txtKanpuchukanNofuGaku.Validated
        Try
            If txtKanpuchukanNofuGaku.Modified Then
                Call Me.CalcBeppyoHtsC06Sono2()

                txtKanpuchukanNofuGaku.Modified = False
            End If
        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Shared by three editors. DirectCast throws if this is wired to a control that is not a
    ''' JalnorexNumericEditor. The exception is caught below and shown as an error message.
    ''' </summary>
    Private Sub NumericEditor_Validated(sender As Object, e As EventArgs) Handles txtJigyoTokuteiKifuKojoGaku.Validated, txtForeignShotokuKojoGaku.Validated, txtTokuteiKifuKojoGaku.Validated
        Try
            Dim thisControl As JalnorexNumericEditor
            thisControl = DirectCast(sender, JalnorexNumericEditor)
            ' Modified is read and reset on the control that raised the event, so the three
            ' editors keep independent flags.
            If thisControl.Modified Then
                Call Me.CalcBeppyoHtsC06Sono2()

                thisControl.Modified = False
            End If
            ' Only clears the local reference; the editor itself is untouched.
            thisControl = Nothing
        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    Private Sub txtString_Enter(sender As Object, e As EventArgs) Handles txtHeadDaiName.Enter, txtHeadHojin.Enter, txtHeadKeiriName.Enter
        Try
            ' Starting a new name entry discards any reading collected for the previous field.
            ' Only results received after this point reach the reading field on Leave.
            tmpFurigana = ""
        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub HojinFurigana_ResultString(sender As Object, e As ResultStringEventArgs) Handles HojinFurigana.ResultString
        Try
            ' Readings are appended, so input completed in several pieces builds up one string.
            ' For example, results "ab" and then "cd" leave "abcd".
            tmpFurigana = tmpFurigana + e.ReadString
        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub DaihyoFurigana_ResultString(sender As Object, e As ResultStringEventArgs) Handles DaihyoFurigana.ResultString
        Try
            tmpFurigana = tmpFurigana + e.ReadString
        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub KeiriSekininshaFurigana_ResultString(sender As Object, e As ResultStringEventArgs) Handles KeiriSekininshaFurigana.ResultString
        Try
            tmpFurigana = tmpFurigana + e.ReadString
        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub txtHeadHojin_Leave(sender As Object, e As EventArgs) Handles txtHeadHojin.Leave
        Try
            ' The collected reading is copied only when the reading field's state is Inactive and
            ' the field is empty. A reading already present, typed or loaded, is never overwritten
            ' here.
            If UIUtil.GetResultTextState(txtHeadHojinFuri) = UIUtil.TextState.Inactive AndAlso txtHeadHojinFuri.Text = "" Then
                txtHeadHojinFuri.Text = tmpFurigana
            End If
        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub txtHeadDaiName_Leave(sender As Object, e As EventArgs) Handles txtHeadDaiName.Leave
        Try
            ' Same rule as for the corporate name, applied to the representative's reading field.
            If UIUtil.GetResultTextState(txtHeadDaiFuri) = UIUtil.TextState.Inactive AndAlso txtHeadDaiFuri.Text = "" Then
                txtHeadDaiFuri.Text = tmpFurigana
            End If
        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub txtHeadKeiriName_Leave(sender As Object, e As EventArgs) Handles txtHeadKeiriName.Leave
        Try
            ' Same rule again, applied to the accounting officer's reading field.
            If UIUtil.GetResultTextState(txtKeiriSekininshaFurigana) = UIUtil.TextState.Inactive AndAlso txtKeiriSekininshaFurigana.Text = "" Then
                txtKeiriSekininshaFurigana.Text = tmpFurigana
            End If
        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Despite the name, this runs on Enter. The tax-office guide opens only when the prefecture
    ''' combo shows text, since the guide's choices depend on a prefecture.
    ''' </summary>
    Private Sub txtHeadZeiJimusho_KeyExit(sender As Object, e As EventArgs) Handles txtHeadZeiJimusho.Enter
        Try
            If Not cboToDoFuKen.Text.Equals("") Then
                Me.ZeimuJimushoGuide.DisplayGuide(guideResult)
            End If
        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub txtHeadZeiJimusho_Leave(sender As Object, e As EventArgs) Handles txtHeadZeiJimusho.Leave
        Try
            ' Called on every Leave, whether or not the guide was displayed on Enter.
            Me.ZeimuJimushoGuide.DeleteGuide()
        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Handles the tax-office guide's close, despite the bank-related name. On OK the chosen name
    ''' is written and focus moves forward as if Tab were pressed. On cancel focus returns to the
    ''' tax-office box and its text is left unchanged.
    ''' </summary>
    Private Sub NofuBankNameGuide_GuideClose(selectData As JalnorexGuide.GuideRowData, isOKClose As Boolean) Handles ZeimuJimushoGuide.GuideClose
        Try
            If isOKClose Then
                Me.txtHeadZeiJimusho.Text = selectData.Name

                Me.SelectNextControl(Me.txtHeadZeiJimusho, True, True, True, True)
            Else
                txtHeadZeiJimusho.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub txtHeadTel_OverWriteCheckedChanged() Handles txtHeadTel.OverWriteCheckedChanged
        Try
            ' A phone number is filled in only when a prefecture row is selected. With
            ' SelectedIndex -1, the state SetcboToDoFuKen leaves, toggling overwrite clears the
            ' value to DBNull instead.
            If Me.cboToDoFuKen.SelectedIndex >= 0 Then
                SettxtHeadTel()
            Else
                txtHeadTel.DBValue = System.DBNull.Value
            End If
        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub txtZeirishiTel_OverWriteCheckedChanged() Handles txtZeirishiTel.OverWriteCheckedChanged
        Try
            ' Same rule as the head-office phone, applied to the tax accountant's phone number.
            If Me.cboToDoFuKen.SelectedIndex >= 0 Then
                Call SettxtZeirishiTel()
            Else
                txtZeirishiTel.DBValue = System.DBNull.Value
            End If
        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub cboChohyoSakuseiAutoHandanKbn_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboChohyoSakuseiAutoHandanKbn.SelectedIndexChanged
        Try
            ' IsSettingData blocks recalculation while values are being set in code, so loading
            ' data does not trigger it. The Modified check then limits it to real user changes.
            If Not IsSettingData Then
                If Me.cboChohyoSakuseiAutoHandanKbn.Modified Then
                    Call Me.CalcBeppyoHtsC06Sono2()

                    Me.cboChohyoSakuseiAutoHandanKbn.Modified = False
                End If
            End If
        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub cboYokuChukan_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboYokuChukan.SelectedIndexChanged
        Try
            ' Same guards as the combo above; changing this selection recalculates the form.
            If Not IsSettingData Then
                If Me.cboYokuChukan.Modified Then
                    Call Me.CalcBeppyoHtsC06Sono2()

                    Me.cboYokuChukan.Modified = False
                End If
            End If
        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub txtEltaxTeishutsusakiGuide_Enter(sender As Object, e As EventArgs) Handles txtEltaxTeishutsusakiGuide.Enter
        Try
            ' Guide data is reloaded every time the box is entered, so the list matches the
            ' current state rather than a list cached earlier.
            SetEltaxTeishutsusakiGuideData()
        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub EltaxTeishutsusakiGuide_GuideClose(selectData As JalnorexGuide.GuideRowData, isOKClose As Boolean) Handles guiEltaxTeishutsusaki.GuideClose
        Try
            ' The observer decides from the selected row and the OK flag whether a name was picked
            ' and how focus should move. The branches below only act on that result.
            Dim focusInfo As HtsGuideObserver.GuideResult = guiTeishutsusakiObserver.GetGuideCloseInfo(selectData, isOKClose)
            ' The guide's target text and the guide box are cleared first, so no typed search text
            ' is left behind whatever the outcome.
            guiEltaxTeishutsusaki.TargetControl.Text = Nothing
            txtEltaxTeishutsusakiGuide.Text = String.Empty

            ' On a selection, the row's Code becomes chihoKokyoCode and its NarrowCode becomes
            ' zeimuJimushoCode. Without a selection, the name box and the stored codes keep their
            ' previous values.
            If focusInfo.NameSelected Then
                txtEltaxTeishutsusaki.Text = selectData.Name
                selectedTeishutsusaki.chihoKokyoCode = selectData.Code
                selectedTeishutsusaki.zeimuJimushoCode = selectData.NarrowCode
            End If

            ' PrevControl moves focus backward from the guide box, while NextControl and
            ' NameControl both move it forward. Any other value leaves focus where it is.
            Select Case focusInfo.FocusInfo
                Case HtsGuideObserver.FocusMethod.PrevControl
                    Me.SelectNextControl(txtEltaxTeishutsusakiGuide, False, True, True, True)
                Case HtsGuideObserver.FocusMethod.NextControl, HtsGuideObserver.FocusMethod.NameControl
                    Me.SelectNextControl(txtEltaxTeishutsusakiGuide, True, True, True, True)
            End Select

        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the prefecture list from the M_HtsC06Sono2 rows in order, so combo index i matches
    ''' row i. With no rows, the combo is left empty.
    ''' </summary>
    Private Sub SetcboToDoFuKen()
        cboToDoFuKen.Clear()
        cboToDoFuKen.Items.Clear()

        If ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2.Count > 0 Then
            Dim i As Integer
            With ShinkokushoInputData.HtsC06Sono2Data
                For i = 0 To .M_HtsC06Sono2.Count - 1
                    cboToDoFuKen.Items.Add(.M_HtsC06Sono2(i).TodofukenName)
                Next
            End With
        End If
        ' Always ends with nothing selected and editRow at -1. Until the user picks a prefecture,
        ' the tax-office guide stays closed and the phone handlers clear their values.
        cboToDoFuKen.SelectedIndex = -1
        Me.nowToDoFuKen.editRow = cboToDoFuKen.SelectedIndex

    End Sub

    ''' <summary>
    ''' Greys out a fixed set of labels every time it is called; nothing here enables them again.
    ''' </summary>
    Private Sub SetEnable()
        UIUtil.SetEnable(lblKingaku04, False)

        ' This label is a JalnorexTransparentLabel, and it is greyed by setting ForeColor
        ' directly rather than through UIUtil.SetEnable.
        Me.lblKojoChokaKasanGakuNo.ForeColor = Color.Gray
        UIUtil.SetEnable(lblKojoChokaKasanGaku, False)
        UIUtil.SetEnable(lbllaw72_2_1_2a, False)
        UIUtil.SetEnable(lbllaw72_2_1_2b, False)
        UIUtil.SetEnable(lbllaw72_2_1_2c, False)
        UIUtil.SetEnable(lblD2Shunyuwari, False)
        UIUtil.SetEnable(lblKingaku37, False)
        UIUtil.SetEnable(lblKingaku38, False)
        UIUtil.SetEnable(lblD1ChukanShunyuGaku, False)
        UIUtil.SetEnable(lblD1NofuJigyoZeiShunyuGaku, False)
        UIUtil.SetEnable(lblKingaku65a, False)
        UIUtil.SetEnable(lblKingaku65b, False)

    End Sub

End Class
