' Handles the function keys, buttons and edit events for a tax form page, and decides when the
' page's totals are recomputed through CalcBeppyoHtsC06. F5 switches overwrite mode on the focused
' editor. F6, F7, F8 and the address button open child forms and dialogs that work on the shared
' ShinkokushoInputData. The page uses GetData to copy screen values into that data before a dialog
' reads them, and SetData to redraw the screen after a dialog returns OK. Recalculation is skipped
' while IsSettingData is set, and it runs only when a control's Modified flag shows a real user
' edit; the flag is then cleared.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ExtendedEdit
Imports Jalnorex.Pap05.Framework.UI.Utils
Imports Jalnorex.Pap05.Framework.UI.JalnorexEnum
Imports Jalnorex.Pap05.Hts.Data2025.Dto
Imports Jalnorex.Pap05.Hts.Data2025.Dto.Reports
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.Input

Partial Public Class frmHtsC06
    Inherits frmHtsTreePageBase

#Region "F5ボタン押下処理"
    ''' <summary>
    '''F5ボタン押下時処理（TextEditor部専用）
    ''' </summary>

    Private Sub frmHtsC06xOld_F5KeyDown() Handles Me.F5KeyDown

        ' When the base function bar has F5 turned off, the key does nothing at all, and no
        ' editor's overwrite mode changes.
        If Not UclBaseFunction.F5Enabled Then
            Exit Sub
        End If

        ' The branches compare names as strings, so each one fires only when focus is on exactly
        ' that control. The first matching branch wins, so a control named twice is handled only
        ' by its earlier branch.
        Dim activeCtl As String = Me.ActiveControl.Name

        ' These plain header and contact fields flip IsOverWrite every time, without checking
        ' whether the field is editable.
        If activeCtl = txtHeadShumoku.Name Then
            txtHeadShumoku.IsOverWrite = Not txtHeadShumoku.IsOverWrite
        ElseIf activeCtl = txtHeadAddress1.Name Then
            txtHeadAddress1.IsOverWrite = Not txtHeadAddress1.IsOverWrite
        ElseIf activeCtl = txtHeadAddress2.Name Then
            txtHeadAddress2.IsOverWrite = Not txtHeadAddress2.IsOverWrite
        ElseIf activeCtl = txtHeadHojinFuri.Name Then
            txtHeadHojinFuri.IsOverWrite = Not txtHeadHojinFuri.IsOverWrite
        ElseIf activeCtl = txtHeadHojin.Name Then
            txtHeadHojin.IsOverWrite = Not txtHeadHojin.IsOverWrite
        ElseIf activeCtl = txtHeadDaiFuri.Name Then
            txtHeadDaiFuri.IsOverWrite = Not txtHeadDaiFuri.IsOverWrite
        ElseIf activeCtl = txtKeiriSekininshaFurigana.Name Then
            txtKeiriSekininshaFurigana.IsOverWrite = Not txtKeiriSekininshaFurigana.IsOverWrite
        ElseIf activeCtl = txtHeadKeiriName.Name Then
            txtHeadKeiriName.IsOverWrite = Not txtHeadKeiriName.IsOverWrite
        ElseIf activeCtl = txtHeadDaiName.Name Then
            txtHeadDaiName.IsOverWrite = Not txtHeadDaiName.IsOverWrite
        ElseIf activeCtl = txtKimatsuShihonto.Name Then
            txtKimatsuShihonto.IsOverWrite = Not txtKimatsuShihonto.IsOverWrite
        ElseIf activeCtl = txtKingaku18a.Name Then
            txtKingaku18a.IsOverWrite = Not txtKingaku18a.IsOverWrite
        ElseIf activeCtl = txtZeirishiName.Name Then
            txtZeirishiName.IsOverWrite = Not txtZeirishiName.IsOverWrite
        ElseIf activeCtl = txtKampuKinyuBankName.Name Then
            txtKampuKinyuBankName.IsOverWrite = Not txtKampuKinyuBankName.IsOverWrite
        ElseIf activeCtl = txtKampuKinyuShitenName.Name Then
            txtKampuKinyuShitenName.IsOverWrite = Not txtKampuKinyuShitenName.IsOverWrite
        ElseIf activeCtl = txtKampuKinyuYokinName.Name Then
            txtKampuKinyuYokinName.IsOverWrite = Not txtKampuKinyuYokinName.IsOverWrite
        ElseIf activeCtl = txtKampuKinyuKozaNumber.Name Then
            txtKampuKinyuKozaNumber.IsOverWrite = Not txtKampuKinyuKozaNumber.IsOverWrite
        ElseIf activeCtl = txtJimushoName.Name Then
            txtJimushoName.IsOverWrite = Not txtJimushoName.IsOverWrite
        ElseIf activeCtl = txtZeirishiName.Name Then
            txtZeirishiName.IsOverWrite = Not txtZeirishiName.IsOverWrite
        ElseIf activeCtl = txtHeadTel.Name Then
            txtHeadTel.IsOverWrite = Not txtHeadTel.IsOverWrite
        ElseIf activeCtl = txtZeirishiTel.Name Then
            txtZeirishiTel.IsOverWrite = Not txtZeirishiTel.IsOverWrite
        ElseIf activeCtl = txtZeigaku47a.Name Then
            ' For computed amount fields, F5 is ignored when the field's result state is Disabled
            ' or ReadOnly. This keeps a locked computed value from being switched into manual
            ' overwrite.
            If UIUtil.GetResultTextState(txtZeigaku47a) = UIUtil.TextState.Disabled OrElse UIUtil.GetResultTextState(txtZeigaku47a) = UIUtil.TextState.ReadOnly Then
                Exit Sub
            End If
            txtZeigaku47a.IsOverWrite = Not txtZeigaku47a.IsOverWrite
        ElseIf activeCtl = txtZeigaku47b.Name Then
            If UIUtil.GetResultTextState(txtZeigaku47b) = UIUtil.TextState.Disabled OrElse UIUtil.GetResultTextState(txtZeigaku47b) = UIUtil.TextState.ReadOnly Then
                Exit Sub
            End If
            txtZeigaku47b.IsOverWrite = Not txtZeigaku47b.IsOverWrite
        ElseIf activeCtl = txtZeigaku50.Name Then
            If UIUtil.GetResultTextState(txtZeigaku50) = UIUtil.TextState.Disabled OrElse UIUtil.GetResultTextState(txtZeigaku50) = UIUtil.TextState.ReadOnly Then
                Exit Sub
            End If
            txtZeigaku50.IsOverWrite = Not txtZeigaku50.IsOverWrite
        ElseIf activeCtl = txtZeigaku51.Name Then
            If UIUtil.GetResultTextState(txtZeigaku51) = UIUtil.TextState.Disabled OrElse UIUtil.GetResultTextState(txtZeigaku51) = UIUtil.TextState.ReadOnly Then
                Exit Sub
            End If
            txtZeigaku51.IsOverWrite = Not txtZeigaku51.IsOverWrite
        ElseIf activeCtl = txtZeigaku52.Name Then
            If UIUtil.GetResultTextState(txtZeigaku52) = UIUtil.TextState.Disabled OrElse UIUtil.GetResultTextState(txtZeigaku52) = UIUtil.TextState.ReadOnly Then
                Exit Sub
            End If
            txtZeigaku52.IsOverWrite = Not txtZeigaku52.IsOverWrite
        ElseIf activeCtl = txtKingaku21.Name Then
            If UIUtil.GetResultTextState(txtKingaku21) = UIUtil.TextState.Disabled OrElse UIUtil.GetResultTextState(txtKingaku21) = UIUtil.TextState.ReadOnly Then
                Exit Sub
            End If
            txtKingaku21.IsOverWrite = Not txtKingaku21.IsOverWrite
        ElseIf activeCtl = txtKanpuchukanNofuGaku.Name Then
            If UIUtil.GetResultTextState(txtKanpuchukanNofuGaku) = UIUtil.TextState.Disabled OrElse UIUtil.GetResultTextState(txtKanpuchukanNofuGaku) = UIUtil.TextState.ReadOnly Then
                Exit Sub
            End If
            txtKanpuchukanNofuGaku.IsOverWrite = Not txtKanpuchukanNofuGaku.IsOverWrite
        ElseIf activeCtl = txtKingaku09.Name Then
            ' txtKingaku09 and cboYokuChukan flip overwrite mode without the Disabled/ReadOnly
            ' check that the amount fields above use.
            txtKingaku09.IsOverWrite = Not txtKingaku09.IsOverWrite
        ElseIf activeCtl = cboYokuChukan.Name Then
            cboYokuChukan.IsOverWrite = Not cboYokuChukan.IsOverWrite
        Else
            ' Any other focused control is handled only if it is a JalnorexResultNumericEditor.
            ' For any other control type, F5 is a no-op.
            Dim txt As JalnorexResultNumericEditor = TryCast(Me.ActiveControl, JalnorexResultNumericEditor)
            If txt Is Nothing Then
                Return
            End If
            ' The state is read once and then tested with the same Disabled/ReadOnly rule as the
            ' named amount fields.
            Dim textState = UIUtil.GetResultTextState(txt)
            If (textState = UIUtil.TextState.Disabled OrElse textState = UIUtil.TextState.ReadOnly) Then
                Exit Sub
            End If
            txt.IsOverWrite = Not txt.IsOverWrite
        End If
    End Sub
#End Region

#Region "F6ボタン押下処理"

    ''' <summary>
    ''' F6ボタン押下処理
    ''' </summary>
    Private Sub MyF6KeyDown() Handles Me.F6KeyDown
        Try
            ' Holds the type name of the rate display form to open, chosen from the selected
            ' prefecture below.
            Dim ChousekiName As String = String.Empty

            'ページIDの設定処理
            Dim selectTodofukenCode As String = Me.selectedTodoufukenCode
            ' The prefecture code and name go into the holder only when a prefecture is selected.
            ' Otherwise the holder carries just the input data, with its code and name left unset.
            Dim selectTodofukenName As String = String.Empty
            Dim chihozeiZeiritsuHyojiOBJ = New HtsChihozeiZeiritsuHyojiDataHolder
            If Not String.IsNullOrEmpty(Me.selectedTodoufukenCode) Then
                selectTodofukenName = cboToDoFuKen.Text
                chihozeiZeiritsuHyojiOBJ.TodofukenCode = selectTodofukenCode
                chihozeiZeiritsuHyojiOBJ.TodofukenName = selectTodofukenName
            End If
            ' The whole input data set is handed to the child form, so the child reads the same
            ' object the page edits.
            chihozeiZeiritsuHyojiOBJ.ShinkokushoInputData = Me.ShinkokushoInputData
            'C06 選択された都道府県コードを判別し、’東京都”の場合表示を変える
            If ("13").Equals(selectTodofukenCode) Then
                ' For code "13", the Tokyo-specific form is chosen only when at least one
                ' office-info row passes IsShichosonCodeStartsWith131. For example, code "13" with
                ' no matching rows opens frmHtsC06RitsuHyoji instead.
                If Me.ShinkokushoInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.AsEnumerable().Any(AddressOf IsShichosonCodeStartsWith131) Then
                    ChousekiName = GetType(frmHtsC06RitsuHyojiTokyo).Name
                Else
                    ChousekiName = GetType(frmHtsC06RitsuHyoji).Name
                End If

            Else
                ' Every other code, including an empty one, opens the general rate display form.
                ChousekiName = GetType(frmHtsC06RitsuHyoji).Name
            End If


            ' The parent form opens the window by type name. Nothing follows this call, so a False
            ' result and a True result end the handler the same way.
            If Not CType(Me.ParentForm, frmHtsShinkokushoInput).OpenChihozeiZeiritsuHyoji(ChousekiName, chihozeiZeiritsuHyojiOBJ) Then
                Exit Sub
            End If

        Catch ex As Exception
            ' Any failure while building or opening the window is shown as an error message, so
            ' the key press never throws out of the handler.
            Dim msg As String = ex.Message
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "F7ボタン押下処理"
    ''' <summary>
    ''' F7ボタン押下処理
    ''' </summary>
    Private Sub frmHtsC06_F7KeyDown() Handles Me.F7KeyDown
        ' Validate runs the focused control's Validated handler first, which may recalculate.
        ' GetData then copies the screen into the data, so the dialog sees current values.
        Validate()
        '表示データの再設定
        GetData()

        Try
            ' The address output category is taken from the first basic-info row before the dialog
            ' opens, so it can be compared afterwards. An empty row set throws here, and the Catch
            ' below reports it.
            Dim checkAddressOutputKbn As String = ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).AddressOutputKbn
            Using locationDialog As New frmHtsShozaichiKirikae()

                ' The dialog gets the basic-info data, and the comparison below reads the same
                ' property path. A change is detected only when the dialog writes its choice into
                ' that data.
                locationDialog.HtsChihoBasicInfoData = Me.ShinkokushoInputData.HtsChihoBasicInfoData

                ' The Using block disposes the dialog whether it returns OK, is cancelled, or
                ' throws.
                If FormController.Instance.ShowDialog(locationDialog, TreeBase, Nothing) = DialogResult.OK Then
                    ' The page is refocused, re-laid-out with SetVisible and reloaded only when
                    ' the dialog returns OK and the category actually changed. An OK that leaves
                    ' the value the same redraws nothing.
                    If checkAddressOutputKbn <> ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).AddressOutputKbn Then
                        Me.txtHeadHojinFuri.Focus()
                        SetVisible()
                        SetData()
                    End If
                End If

            End Using
        Catch ex As Exception
            Dim msg As String = ex.Message
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "F8ボタン押下処理"
    ''' <summary>
    ''' F8ボタン押下処理
    ''' </summary>
    Private Sub frmHtsC06_F8KeyDown() Handles Me.F8KeyDown
        ' The holder wraps the input data so it can be passed as the dialog's parameter through
        ' FormController.
        Dim shinkokusho = New HtsShinkokushoInputDataHolder
        Dim form As New frmHtsChihoShihonkinto()
        Try
            shinkokusho.ShinkokushoInputData = Me.ShinkokushoInputData
            ' On OK, SetData redraws the page from the data the capital dialog worked on. On
            ' cancel, the screen is left as it is.
            If FormController.Instance.ShowDialog(form, TreeBase, shinkokusho) = DialogResult.OK Then
                SetData()
            End If
        Catch ex As Exception
            Dim msg As String = ex.Message
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' The Finally block disposes the dialog on every path, including when ShowDialog
            ' throws.
            form.Dispose()
        End Try
    End Sub
#End Region

#Region "住所訂正ボタン押下処理"
    ''' <summary>
    ''' 住所訂正ボタン押下処理
    ''' </summary>
    Private Sub btnShozichiTeisei_Click()
        Try
            ' GetData runs first so on-screen edits are in ShinkokushoInputData before the dialog
            ' reads the client and basic-info data. SetData redraws the page after an OK.
            GetData()
            Using shozichiHenko As New frmHtsShozichiHenko
                shozichiHenko.CmmKomonsakiInfoData = Me.ShinkokushoInputData.CmmKomonsakiInfoData
                shozichiHenko.HtsChihoBasicInfoData = Me.ShinkokushoInputData.HtsChihoBasicInfoData
                If FormController.Instance.ShowDialog(shozichiHenko, TreeBase, Nothing) = DialogResult.OK Then
                    SetData()
                End If
            End Using
        Catch ex As Exception
            Dim msg As String = ex.Message
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region


#Region "OverWriteCheckedChangedイベント処理"

    ''' <summary>
    '''     OverWriteCheckedChangedイベント処理
    ''' </summary>
    Private Sub txtHeadShumoku_OverWriteCheckedChanged() Handles txtHeadDaiName.OverWriteCheckedChanged,
    txtHeadDaiFuri.OverWriteCheckedChanged,
    txtHeadHojinFuri.OverWriteCheckedChanged,
    txtHeadShumoku.OverWriteCheckedChanged,
    txtHeadKeiriName.OverWriteCheckedChanged,
    txtZeiritsu42.OverWriteCheckedChanged,
    txtZeiritsu40.OverWriteCheckedChanged,
    txtZeiritsu38.OverWriteCheckedChanged,
    txtZeiritsu36.OverWriteCheckedChanged,
    txtZeiritsu35.OverWriteCheckedChanged,
    txtZeiritsu34.OverWriteCheckedChanged,
    txtKingaku09.OverWriteCheckedChanged,
    txtZeigaku27.OverWriteCheckedChanged,
    txtZeigaku25.OverWriteCheckedChanged,
    txtKingaku18.OverWriteCheckedChanged,
    txtHonjinZei08.OverWriteCheckedChanged,
    txtZeirishiName.OverWriteCheckedChanged,
    txtHeadHojin.OverWriteCheckedChanged,
    txtKingaku18a.OverWriteCheckedChanged,
    txtKampuKinyuShitenName.OverWriteCheckedChanged,
    txtKampuKinyuBankName.OverWriteCheckedChanged,
    txtKampuKinyuYokinName.OverWriteCheckedChanged,
    txtKampuKinyuKozaNumber.OverWriteCheckedChanged,
    txtShotokuwariZeiritsu.OverWriteCheckedChanged,
    txtZeigaku50.OverWriteCheckedChanged,
    txtZeigaku51.OverWriteCheckedChanged,
    txtZeigaku52.OverWriteCheckedChanged,
    txtZeigaku47b.OverWriteCheckedChanged,
    txtZeigaku47a.OverWriteCheckedChanged,
    txtKingaku21.OverWriteCheckedChanged,
    txtKanpuchukanNofuGaku.OverWriteCheckedChanged,
    txtHeadTel.OverWriteCheckedChanged,
    txtZeirishiTel.OverWriteCheckedChanged,
    txtKeiriSekininshaFurigana.OverWriteCheckedChanged,
    txtKimatsuShihonto.OverWriteCheckedChanged,
    txtJimushoName.OverWriteCheckedChanged,
    txtHeadAddress2.OverWriteCheckedChanged,
    txtHeadAddress1.OverWriteCheckedChanged,
    cboYokuChukan.OverWriteCheckedChanged

        ' IsSettingData is set while SetData fills controls programmatically. Returning here keeps
        ' a load from triggering recalculation through overwrite-mode changes.
        If Me.IsSettingData Then
            Return
        End If


        ' One handler serves every listed control and ignores which one raised the event; it
        ' checks the focused control instead. For text, numeric and multiline result editors, it
        ' recalculates only when that editor's state is Normal.
        If TypeOf Me.ActiveControl Is JalnorexResultTextEditor OrElse _
            TypeOf Me.ActiveControl Is JalnorexResultNumericEditor OrElse _
            TypeOf Me.ActiveControl Is JalnorexResultMultiLineTextBox Then
            If UIUtil.GetResultTextState(Me.ActiveControl) = (UIUtil.TextState.Normal) Then
                '別表計算を行う
                Call CalcBeppyoHtsC06()
            End If
        Else
            ' For the combo, recalculation runs only when overwrite mode has just been switched
            ' off, so the computed value is restored. Switching overwrite on does not recalculate.
            ' Any other focused control causes no recalculation.
            If Me.ActiveControl Is cboYokuChukan Then
                If Me.cboYokuChukan.IsOverWrite = False Then
                    '別表計算を行う
                    Call CalcBeppyoHtsC06()
                End If
            End If
        End If
    End Sub
#End Region

#Region "SelectedIndexChanged処理"
    ''' <summary>
    ''' 都道府県一覧SelectedIndexChanged処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub cboToDoFuKen_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboToDoFuKen.SelectedIndexChanged
        ' When a prefecture row is already being edited (editRow is 0 or more) and this is not the
        ' first selection after the page opens, GetData saves the screen into the old row before
        ' the index moves. The starting negative editRow skips the save.
        If nowToDoFuKen.editRow >= 0 AndAlso Not isPageAfterSelect Then
            Call GetData()
        End If
        ' editRow must point at the new index before SetData runs, so the page loads the new
        ' prefecture. For example, moving from index 2 to 5 saves row 2, sets editRow to 5, then
        ' shows row 5.
        nowToDoFuKen.editRow = cboToDoFuKen.SelectedIndex
        Call SetData()
        ' Closes any open rate display child window, since it was built for the previous
        ' prefecture; the argument passed is False.
        CType(Me.ParentForm, frmHtsShinkokushoInput).CloseChildZeiritsuHyoji(False)
    End Sub

    ''' <summary>
    ''' 帳票作成範囲自動判定区分SelectedIndexChanged処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub cboChohyoSakuseiAutoHandanKbn_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboChohyoSakuseiAutoHandanKbn.SelectedIndexChanged
        Try
            ' Selection changes made during a programmatic load are ignored.
            If Me.IsSettingData Then
                Return
            End If
            ' Recalculation runs only for a user change. Modified is then reset, so a later event
            ' with no new edit does not recalculate again.
            If cboChohyoSakuseiAutoHandanKbn.Modified Then
                Call CalcBeppyoHtsC06()
                cboChohyoSakuseiAutoHandanKbn.Modified = False
            End If
        Catch ex As Exception
            Dim msg As String = ex.Message
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 翌事業年度の課税期間が１年に満たない中間事業年度について翌事業年度開始日の１年前の日前１年内事業年度が6ヵ月以下であるかどうか?区分選択時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub cboYokuChukan_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboYokuChukan.SelectedIndexChanged
        Try
            ' Same load guard as the other combo: SetData's own selection changes must not
            ' recalculate.
            If Me.IsSettingData Then
                Return
            End If
            ' Recalculates once per user edit of the short-intermediate-period choice, then clears
            ' the flag for the next change.
            If cboYokuChukan.Modified Then
                Call CalcBeppyoHtsC06()
                cboYokuChukan.Modified = False
            End If
        Catch ex As Exception
            Dim msg As String = ex.Message
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region
#Region "Validatedイベント処理"
    ''' <summary>
    '''     txtKimatsuShihonto_Validatedイベント処理
    ''' </summary>
    Private Sub txtKimatsuShihonto_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKimatsuShihonto.Validated
        Try
            ' Each Validated handler recalculates only when the field was edited, then clears
            ' Modified. Leaving a field without changing it does not recalculate. Unlike the combo
            ' handlers, there is no IsSettingData check.
            If Me.txtKimatsuShihonto.Modified Then
                Call CalcBeppyoHtsC06()
                Me.txtKimatsuShihonto.Modified = False
            End If
        Catch ex As Exception
            ' Only this Validated handler catches recalculation errors and shows a message.
            ' Exceptions from CalcBeppyoHtsC06 in the handlers below are not caught locally.
            Dim msg As String = ex.Message
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    '''     txtMikomiNofuGaku_Validatedイベント処理
    ''' </summary>
    Private Sub txtMikomiNofuGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMikomiNofuGaku.Validated
        ' The expected payment amount follows the same edit-then-recalculate pattern.
        If Me.txtMikomiNofuGaku.Modified Then
            '別表計算を行う
            Call CalcBeppyoHtsC06()
            Me.txtMikomiNofuGaku.Modified = False
        End If
    End Sub

    ''' <summary>
    '''     txtSozeiJoyakuKoujogaku_Validatedイベント処理
    ''' </summary>
    Private Sub txtSozeiJoyakuKoujogaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSozeiJoyakuKoujogaku.Validated
        ' A treaty deduction edit triggers the same recalculation and flag reset.
        If Me.txtSozeiJoyakuKoujogaku.Modified Then
            '別表計算を行う
            Call CalcBeppyoHtsC06()
            Me.txtSozeiJoyakuKoujogaku.Modified = False
        End If
    End Sub

    ''' <summary>
    '''     txtKasoukeiriKojogaku_Validatedイベント処理
    ''' </summary>
    Private Sub txtKasoukeiriKojogaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKasoukeiriKojogaku.Validated
        ' A deduction edit here recalculates and then clears its flag.
        If Me.txtKasoukeiriKojogaku.Modified Then
            '別表計算を行う
            Call CalcBeppyoHtsC06()
            Me.txtKasoukeiriKojogaku.Modified = False
        End If
    End Sub

    ''' <summary>
    ''' The handler name says Zeigaku54, but its Handles clause wires it to TaxAmountInput54, so
    ''' only that control drives it.
    ''' </summary>
    Private Sub txtZeigaku54_Validated(sender As Object, e As EventArgs) Handles TaxAmountInput54.Validated
        If Me.TaxAmountInput54.Modified Then
            Call CalcBeppyoHtsC06()
            Me.TaxAmountInput54.Modified = False
        End If
    End Sub

    ''' <summary>
    ''' txtTokiChihohojinUp and txtToukiChihohoujin have separate handlers with the same
    ''' recalculate-then-reset logic.
    ''' </summary>
    Private Sub txtTokiChihohojinUp_Validated(sender As Object, e As EventArgs) Handles txtTokiChihohojinUp.Validated
        If Me.txtTokiChihohojinUp.Modified Then
            Call CalcBeppyoHtsC06()
            Me.txtTokiChihohojinUp.Modified = False
        End If
    End Sub

    Private Sub txtToukiChihohoujin_Validated(sender As Object, e As EventArgs) Handles txtToukiChihohoujin.Validated
        If Me.txtToukiChihohoujin.Modified Then
            Call CalcBeppyoHtsC06()
            Me.txtToukiChihohoujin.Modified = False
        End If
    End Sub

    ''' <summary>
    ''' The rate fields 34 through 44 each recalculate on their own edit, so a changed rate
    ''' refreshes the dependent tax amounts.
    ''' </summary>
    Private Sub txtZeiritsu34_Validated(sender As Object, e As EventArgs) Handles txtZeiritsu34.Validated
        If Me.txtZeiritsu34.Modified Then
            Call CalcBeppyoHtsC06()
            Me.txtZeiritsu34.Modified = False
        End If

    End Sub

    Private Sub txtZeiritsu35_Validated(sender As Object, e As EventArgs) Handles txtZeiritsu35.Validated
        If Me.txtZeiritsu35.Modified Then
            Call CalcBeppyoHtsC06()
            Me.txtZeiritsu35.Modified = False
        End If

    End Sub

    Private Sub txtZeiritsu36_Validated(sender As Object, e As EventArgs) Handles txtZeiritsu36.Validated
        If Me.txtZeiritsu36.Modified Then
            Call CalcBeppyoHtsC06()
            Me.txtZeiritsu36.Modified = False
        End If

    End Sub

    Private Sub txtZeiritsu38_Validated(sender As Object, e As EventArgs) Handles txtZeiritsu38.Validated
        If Me.txtZeiritsu38.Modified Then
            Call CalcBeppyoHtsC06()
            Me.txtZeiritsu38.Modified = False
        End If
    End Sub

    Private Sub txtZeiritsu40_Validated(sender As Object, e As EventArgs) Handles txtZeiritsu40.Validated
        If Me.txtZeiritsu40.Modified Then
            Call CalcBeppyoHtsC06()
            Me.txtZeiritsu40.Modified = False
        End If
    End Sub

    ''' <summary>
    ''' txtKingaku09 is also in the overwrite handler's list. Either a mode switch or a value edit
    ''' can trigger recalculation.
    ''' </summary>
    Private Sub txtKingaku09_Validated(sender As Object, e As EventArgs) Handles txtKingaku09.Validated
        If Me.txtKingaku09.Modified Then
            Call CalcBeppyoHtsC06()
            Me.txtKingaku09.Modified = False
        End If
    End Sub

    Private Sub txtZeiritsu42_Validated(sender As Object, e As EventArgs) Handles txtZeiritsu42.Validated
        If Me.txtZeiritsu42.Modified Then
            Call CalcBeppyoHtsC06()
            Me.txtZeiritsu42.Modified = False
        End If
    End Sub

    ''' <summary>
    ''' Amount edits recalculate the whole page, not just the figures derived from this field.
    ''' </summary>
    Private Sub txtKingaku10_Validated(sender As Object, e As EventArgs) Handles txtKingaku10.Validated
        If Me.txtKingaku10.Modified Then
            Call CalcBeppyoHtsC06()
            Me.txtKingaku10.Modified = False
        End If
    End Sub

    Private Sub txtKingaku21_Validated(sender As Object, e As EventArgs) Handles txtKingaku21.Validated
        If Me.txtKingaku21.Modified Then
            '別表計算を行う
            Call CalcBeppyoHtsC06()
            Me.txtKingaku21.Modified = False
        End If
    End Sub

    Private Sub txtZeiritsu44_Validated(sender As Object, e As EventArgs) Handles txtZeiritsu44.Validated
        If Me.txtZeiritsu44.Modified Then
            '別表計算を行う
            Call CalcBeppyoHtsC06()
            Me.txtZeiritsu44.Modified = False
        End If
    End Sub

    Private Sub txtKingaku13a_Validated(sender As Object, e As EventArgs) Handles txtKingaku13a.Validated
        If Me.txtKingaku13a.Modified Then
            '別表計算を行う
            Call CalcBeppyoHtsC06()
            Me.txtKingaku13a.Modified = False
        End If
    End Sub

    Private Sub txtKingaku13b_Validated(sender As Object, e As EventArgs) Handles txtKingaku13b.Validated
        If Me.txtKingaku13b.Modified Then
            '別表計算を行う
            Call CalcBeppyoHtsC06()
            Me.txtKingaku13b.Modified = False
        End If
    End Sub

    ''' <summary>
    ''' Wired to TaxAmount46Editor, despite its Zeigaku46 name. Same pattern.
    ''' </summary>
    Private Sub txtZeigaku46_Validated(sender As Object, e As EventArgs) Handles TaxAmount46Editor.Validated
        If Me.TaxAmount46Editor.Modified Then
            '別表計算を行う
            Call CalcBeppyoHtsC06()
            Me.TaxAmount46Editor.Modified = False
        End If
    End Sub

    Private Sub txtKingaku14_Validated(sender As Object, e As EventArgs) Handles txtKingaku14.Validated
        If Me.txtKingaku14.Modified Then
            '別表計算を行う
            Call CalcBeppyoHtsC06()
            Me.txtKingaku14.Modified = False
        End If
    End Sub

    ''' <summary>
    ''' Both 47a and 47b accept F5 overwrite only when editable, and a typed value in either
    ''' recalculates here.
    ''' </summary>
    Private Sub txtZeigaku47a_Validated(sender As Object, e As EventArgs) Handles txtZeigaku47a.Validated
        If Me.txtZeigaku47a.Modified Then
            '別表計算を行う
            Call CalcBeppyoHtsC06()
            Me.txtZeigaku47a.Modified = False
        End If
    End Sub

    Private Sub txtZeigaku47b_Validated(sender As Object, e As EventArgs) Handles txtZeigaku47b.Validated
        If Me.txtZeigaku47b.Modified Then
            '別表計算を行う
            Call CalcBeppyoHtsC06()
            Me.txtZeigaku47b.Modified = False
        End If
    End Sub

    ''' <summary>
    ''' Wired to TaxAmount48Editor, despite its Zeigaku48 name.
    ''' </summary>
    Private Sub txtZeigaku48_Validated(sender As Object, e As EventArgs) Handles TaxAmount48Editor.Validated
        If Me.TaxAmount48Editor.Modified Then
            '別表計算を行う
            Call CalcBeppyoHtsC06()
            Me.TaxAmount48Editor.Modified = False
        End If
    End Sub

    ''' <summary>
    ''' A month-count edit also recalculates, so amounts that depend on the number of months are
    ''' refreshed.
    ''' </summary>
    Private Sub txtTsukiSu17_Validated(sender As Object, e As EventArgs) Handles txtTsukiSu17.Validated
        If Me.txtTsukiSu17.Modified Then
            '別表計算を行う
            Call CalcBeppyoHtsC06()
            Me.txtTsukiSu17.Modified = False
        End If
    End Sub

    ''' <summary>
    ''' 50, 51 and 52 follow the same pattern and also honour the F5 editable-state check.
    ''' </summary>
    Private Sub txtZeigaku50_Validated(sender As Object, e As EventArgs) Handles txtZeigaku50.Validated
        If Me.txtZeigaku50.Modified Then
            '別表計算を行う
            Call CalcBeppyoHtsC06()
            Me.txtZeigaku50.Modified = False
        End If
    End Sub

    Private Sub txtZeigaku51_Validated(sender As Object, e As EventArgs) Handles txtZeigaku51.Validated
        If Me.txtZeigaku51.Modified Then
            '別表計算を行う
            Call CalcBeppyoHtsC06()
            Me.txtZeigaku51.Modified = False
        End If

    End Sub

    ''' <summary>
    ''' txtKingaku18 is also in the overwrite handler's list.
    ''' </summary>
    Private Sub txtKingaku18_Validated(sender As Object, e As EventArgs) Handles txtKingaku18.Validated
        If Me.txtKingaku18.Modified Then
            '別表計算を行う
            Call CalcBeppyoHtsC06()
            Me.txtKingaku18.Modified = False
        End If
    End Sub

    Private Sub txtZeigaku52_Validated(sender As Object, e As EventArgs) Handles txtZeigaku52.Validated
        If Me.txtZeigaku52.Modified Then
            '別表計算を行う
            Call CalcBeppyoHtsC06()
            Me.txtZeigaku52.Modified = False
        End If
    End Sub


    ''' <summary>
    ''' Wired to TaxAmount53Editor, despite its Zeigaku53 name. This is the last Validated handler,
    ''' and it uses the same recalculate-then-reset logic.
    ''' </summary>
    Private Sub txtZeigaku53_Validated(sender As Object, e As EventArgs) Handles TaxAmount53Editor.Validated
        If Me.TaxAmount53Editor.Modified Then
            '別表計算を行う
            Call CalcBeppyoHtsC06()
            Me.TaxAmount53Editor.Modified = False
        End If
    End Sub
#End Region
End Class
