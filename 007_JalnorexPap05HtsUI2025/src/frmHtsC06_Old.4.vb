' Handles function keys, overwrite toggles, prefecture switching and field validation for a tax
' form page, and sends each user edit back into a full recalculation through CalcBeppyoHtsC06. F5
' flips the overwrite flag of the focused field. F6 opens a prefectural tax-rate reference window
' chosen from the selected prefecture code. F8 opens a capital-amount dialog and reloads the page
' with SetData when the dialog returns OK. Recalculation is gated: the overwrite and combo
' handlers skip while IsSettingData is True, the overwrite handler also needs the focused field in
' Output state, and the combo and Validated handlers need the control's Modified flag, which they
' clear after calculating. The prefecture combo saves the screen with GetData before it changes
' nowToDoFuKen.editRow and reloads with SetData, so those steps must keep that order around the
' index change.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsC06_Old
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' F5対応
    ''' </summary>
    Private Sub frmHtsC06_Old_F5KeyDown() Handles Me.F5KeyDown

        ' When UclBaseFunction.F5Enabled is False, F5 does nothing at all. No overwrite flag
        ' changes and no branch below is evaluated.
        If Not UclBaseFunction.F5Enabled Then
            Exit Sub
        End If

        ' txt and resultState are used only in the final Else branch, for controls that no branch
        ' matches by name.
        Dim txt As JalnorexResultNumericEditor
        Dim resultState As UIUtil.TextState
        ' Dispatch is by control name, so a focused control reaches a branch only if its Name
        ' equals one of the fields listed. The first matching branch wins.
        Dim controlName As String = Me.ActiveControl.Name

        ' Fields in this first group toggle IsOverWrite unconditionally, whatever their current
        ' result state.
        If controlName = txtHeadShumoku.Name Then
            '項目
            txtHeadShumoku.IsOverWrite = Not txtHeadShumoku.IsOverWrite
        ElseIf controlName = txtHeadAddress1.Name Then
            '所在地1
            txtHeadAddress1.IsOverWrite = Not txtHeadAddress1.IsOverWrite
        ElseIf controlName = txtHeadAddress2.Name Then
            '所在地2
            txtHeadAddress2.IsOverWrite = Not txtHeadAddress2.IsOverWrite
        ElseIf controlName = txtHeadHojinFuri.Name Then
            '法人フリ
            txtHeadHojinFuri.IsOverWrite = Not txtHeadHojinFuri.IsOverWrite
        ElseIf controlName = txtHeadHojin.Name Then
            '法人名
            txtHeadHojin.IsOverWrite = Not txtHeadHojin.IsOverWrite
        ElseIf controlName = txtHeadDaiFuri.Name Then
            '代表者フリ:
            txtHeadDaiFuri.IsOverWrite = Not txtHeadDaiFuri.IsOverWrite
        ElseIf controlName = txtKeiriSekininshaFurigana.Name Then
            '経理責任者フリ
            txtKeiriSekininshaFurigana.IsOverWrite = Not txtKeiriSekininshaFurigana.IsOverWrite
        ElseIf controlName = txtHeadKeiriName.Name Then
            '経理責任者
            txtHeadKeiriName.IsOverWrite = Not txtHeadKeiriName.IsOverWrite
        ElseIf controlName = txtHeadDaiName.Name Then
            '代表者名
            txtHeadDaiName.IsOverWrite = Not txtHeadDaiName.IsOverWrite
        ElseIf controlName = txtKimatsuShihonto.Name Then
            '28)期末資本等の金額又は連結個別資本金等の額
            txtKimatsuShihonto.IsOverWrite = Not txtKimatsuShihonto.IsOverWrite
        ElseIf controlName = txtKingaku18a.Name Then
            '(18)の金額の計算上控除する前(10)から(11)までの合計額甲のうち事業税の課税標準額とならない金額又は個別益金額  17
            txtKingaku18a.IsOverWrite = Not txtKingaku18a.IsOverWrite
        ElseIf controlName = txtZeirishiName.Name Then
            '税理
            txtZeirishiName.IsOverWrite = Not txtZeirishiName.IsOverWrite
        ElseIf controlName = txtKampuKinyuBankName.Name Then
            '銀行
            txtKampuKinyuBankName.IsOverWrite = Not txtKampuKinyuBankName.IsOverWrite
        ElseIf controlName = txtKampuKinyuShitenName.Name Then
            '支店
            txtKampuKinyuShitenName.IsOverWrite = Not txtKampuKinyuShitenName.IsOverWrite
        ElseIf controlName = txtKampuKinyuYokinName.Name Then
            '預金の種別
            txtKampuKinyuYokinName.IsOverWrite = Not txtKampuKinyuYokinName.IsOverWrite
        ElseIf controlName = txtKampuKinyuKozaNumber.Name Then
            '口座番号
            txtKampuKinyuKozaNumber.IsOverWrite = Not txtKampuKinyuKozaNumber.IsOverWrite
        ElseIf controlName = txtJimushoName.Name Then
            '事務所名
            txtJimushoName.IsOverWrite = Not txtJimushoName.IsOverWrite
        ElseIf controlName = txtZeirishiName.Name Then
            '氏名（事務所名）
            txtZeirishiName.IsOverWrite = Not txtZeirishiName.IsOverWrite
        ElseIf controlName = txtHeadTel.Name Then
            '電話
            txtHeadTel.IsOverWrite = Not txtHeadTel.IsOverWrite
        ElseIf controlName = txtZeirishiTel.Name Then
            '電話番号
            txtZeirishiTel.IsOverWrite = Not txtZeirishiTel.IsOverWrite
        ElseIf controlName = txtZeigaku47a.Name Then
            '(47a)翌期繰越欠損金額への充当額
            If UIUtil.TextState.None.Equals(UIUtil.GetResultTextState(txtZeigaku47a)) OrElse UIUtil.TextState.ResultIncluded.Equals(UIUtil.GetResultTextState(txtZeigaku47a)) Then
                '結果が入っているか連動先だったら何もしない
                Exit Sub
            End If
            ' This line is reached only when GetResultTextState is neither None nor
            ' ResultIncluded. For example, a field in Output state flips True to False on one F5
            ' press and back to True on the next, while a field in None or ResultIncluded keeps
            ' its flag however often F5 is pressed.
            txtZeigaku47a.IsOverWrite = Not txtZeigaku47a.IsOverWrite
        ElseIf controlName = txtZeigaku47b.Name Then
            '(47b)翌期繰越欠損金額への充当額
            If UIUtil.TextState.None.Equals(UIUtil.GetResultTextState(txtZeigaku47b)) OrElse UIUtil.TextState.ResultIncluded.Equals(UIUtil.GetResultTextState(txtZeigaku47b)) Then
                '結果が入っているか連動先だったら何もしない
                Exit Sub
            End If
            txtZeigaku47b.IsOverWrite = Not txtZeigaku47b.IsOverWrite
        ElseIf controlName = txtZeigaku50.Name Then
            '(50)の金額のうち翌期繰越欠損金額への充当額
            If UIUtil.TextState.None.Equals(UIUtil.GetResultTextState(txtZeigaku50)) OrElse UIUtil.TextState.ResultIncluded.Equals(UIUtil.GetResultTextState(txtZeigaku50)) Then
                '結果が入っているか連動先だったら何もしない
                Exit Sub
            End If
            txtZeigaku50.IsOverWrite = Not txtZeigaku50.IsOverWrite
        ElseIf controlName = txtZeigaku51.Name Then
            ' This is the same state gate as the fields above. The state is read with
            ' GetResultTextState twice, once for each comparison.
            If UIUtil.TextState.None.Equals(UIUtil.GetResultTextState(txtZeigaku51)) OrElse UIUtil.TextState.ResultIncluded.Equals(UIUtil.GetResultTextState(txtZeigaku51)) Then
                '結果が入っているか連動先だったら何もしない
                Exit Sub
            End If
            txtZeigaku51.IsOverWrite = Not txtZeigaku51.IsOverWrite
        ElseIf controlName = txtZeigaku52.Name Then
            If UIUtil.TextState.None.Equals(UIUtil.GetResultTextState(txtZeigaku52)) OrElse UIUtil.TextState.ResultIncluded.Equals(UIUtil.GetResultTextState(txtZeigaku52)) Then
                '結果が入っているか連動先だったら何もしない
                Exit Sub
            End If
            txtZeigaku52.IsOverWrite = Not txtZeigaku52.IsOverWrite
        ElseIf controlName = txtKingaku21.Name Then
            '事業税の課税標準額となる所得金額2  22
            If UIUtil.TextState.None.Equals(UIUtil.GetResultTextState(txtKingaku21)) OrElse UIUtil.TextState.ResultIncluded.Equals(UIUtil.GetResultTextState(txtKingaku21)) Then
                '結果が入っているか連動先だったら何もしない
                Exit Sub
            End If
            ' txtKingaku21 is gated on result state here, but its Validated handler recalculates
            ' on any changed value whatever the state.
            txtKingaku21.IsOverWrite = Not txtKingaku21.IsOverWrite
        ElseIf controlName = txtKanpuchukanNofuGaku.Name Then
            If UIUtil.TextState.None.Equals(UIUtil.GetResultTextState(txtKanpuchukanNofuGaku)) OrElse UIUtil.TextState.ResultIncluded.Equals(UIUtil.GetResultTextState(txtKanpuchukanNofuGaku)) Then
                '結果が入っているか連動先だったら何もしない
                Exit Sub
            End If
            txtKanpuchukanNofuGaku.IsOverWrite = Not txtKanpuchukanNofuGaku.IsOverWrite
        ElseIf controlName = txtKingaku09.Name Then
            ' txtKingaku09 is toggled without the state check, unlike the other numeric result
            ' fields above. It is still listed in the overwrite handler below.
            txtKingaku09.IsOverWrite = Not txtKingaku09.IsOverWrite
        Else
            ' Any other focused control is toggled only if it is a JalnorexResultNumericEditor.
            ' Text editors and other controls not named above are left as they are.
            txt = TryCast(Me.ActiveControl, JalnorexResultNumericEditor)
            If txt IsNot Nothing Then
                ' The state is read once and reused for both comparisons.
                resultState = UIUtil.GetResultTextState(txt)
                If UIUtil.TextState.None.Equals(resultState) OrElse UIUtil.TextState.ResultIncluded.Equals(resultState) Then
                    '結果が入っているか連動先だったら何もしない
                    Exit Sub
                End If
                ' Fields with no branch of their own reach this toggle only through this fallback,
                ' and only if they are JalnorexResultNumericEditor instances. This includes the
                ' fields in the overwrite handler list that are absent above.
                txt.IsOverWrite = Not txt.IsOverWrite
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens a reference window for prefectural tax rates through the parent form, passing the
    ''' selected prefecture and the input data. Which window type opens depends on the prefecture
    ''' code and on the office rows in the input data.
    ''' </summary>
    Private Sub MyF6KeyDown() Handles Me.F6KeyDown
        Try

            '参照画面を表示
            Dim chihozeiRef As String = String.Empty

            ' selectedTodoufukenCode is copied once, so the holder and the form choice below both
            ' see the same code.
            Dim tempToDo As String = selectedTodoufukenCode
            Dim tempToDoName As String = String.Empty
            Dim displayData = New HtsChihozeiZeiritsuHyojiDataHolder

            If Not String.IsNullOrEmpty(selectedTodoufukenCode) Then
                tempToDoName = cboToDoFuKen.Text

                displayData.TodofukenCode = tempToDo
                displayData.TodofukenName = tempToDoName
            End If
            ' The input data is attached whether or not a prefecture is selected, so the reference
            ' window always receives it.
            displayData.ShinkokushoInputData = Me.ShinkokushoInputData

            'C-6別表9(1の2)
            If "13".Equals(tempToDo) Then
                '「1の2に係る事業所・都道府県の条例に規定する税率表」の「事業所」が存在する都道府県の場合を除く
                If (Me.ShinkokushoInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.AsEnumerable().Any(AddressOf IsTokyoWardRow)) Then
                    ' Example: with code "13" selected and at least one M_HtsJigyoshoInfo row that
                    ' passes IsTokyoWardRow, the Tokyo-specific form name is chosen. With an empty
                    ' code, tempToDo is empty, the outer test fails and the general form name is
                    ' used.
                    chihozeiRef = GetType(frmHtsC06RitsuHyojiTokyo).Name
                Else
                    ' The code matches but no office row passes IsTokyoWardRow, so the general
                    ' rate form is used, as for every other code.
                    chihozeiRef = GetType(frmHtsC06RitsuHyoji).Name
                End If
            Else
                chihozeiRef = GetType(frmHtsC06RitsuHyoji).Name
            End If
            ' Only the type's Name string is passed, and the parent form decides from it which
            ' window to open. CType fails if ParentForm is another type, and a null ParentForm
            ' fails on the call. Either exception reaches the Catch below.
            If Not CType(Me.ParentForm, frmHtsShinkokushoInput).OpenChihozeiZeiritsuHyoji(chihozeiRef, displayData) Then
                Exit Sub
            End If

        Catch ex As Exception
            ' Any exception, including one from the cast above, is shown as a message and not
            ' rethrown.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' H-5-3期末資本金等の額の計算に関する明細書画面 コールバック用メソッド
    ''' </summary>
    Private Sub frmHtsC06_Old_F8KeyDown() Handles Me.F8KeyDown

        ' The holder carries this page's ShinkokushoInputData into the capital-amount dialog.
        ' After OK, the page is refilled by SetData.
        Dim chihoShihon As New HtsShinkokushoInputDataHolder()
        ' The dialog is created before the Try, so only the assignment and the dialog call are
        ' covered by the error handler.
        Dim dlg = New frmHtsChihoShihonkinto()

        Try
            chihoShihon.ShinkokushoInputData = Me.ShinkokushoInputData

            '期末資本金等画面へ
            If FormController.Instance.ShowDialog(dlg, TreeBase, chihoShihon) = Windows.Forms.DialogResult.OK Then
                ' Only an OK result reloads the page. Any other dialog result leaves the screen
                ' contents as they were.
                SetData()
            End If
        Catch ex As Exception
            ' Errors from the dialog or from SetData are shown to the user and not rethrown.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves every listed field. It takes no sender, so it decides by
    ''' Me.ActiveControl, not by which field raised the event.
    ''' </summary>
    Private Sub txtHeadShumoku_OverWriteCheckedChanged() _
        Handles txtHeadShumoku.OverWriteCheckedChanged _
        , txtHeadAddress1.OverWriteCheckedChanged _
        , txtHeadAddress2.OverWriteCheckedChanged _
        , txtHeadHojinFuri.OverWriteCheckedChanged _
        , txtHeadHojin.OverWriteCheckedChanged _
        , txtHeadDaiFuri.OverWriteCheckedChanged _
        , txtKeiriSekininshaFurigana.OverWriteCheckedChanged _
        , txtHeadKeiriName.OverWriteCheckedChanged _
        , txtHeadDaiName.OverWriteCheckedChanged _
        , txtKimatsuShihonto.OverWriteCheckedChanged _
        , txtKingaku18a.OverWriteCheckedChanged _
        , txtZeirishiName.OverWriteCheckedChanged _
        , txtKampuKinyuBankName.OverWriteCheckedChanged _
        , txtKampuKinyuShitenName.OverWriteCheckedChanged _
        , txtKampuKinyuYokinName.OverWriteCheckedChanged _
        , txtKampuKinyuKozaNumber.OverWriteCheckedChanged _
        , txtJimushoName.OverWriteCheckedChanged _
        , txtHeadTel.OverWriteCheckedChanged _
        , txtZeirishiTel.OverWriteCheckedChanged _
        , txtShotokuwariZeiritsu.OverWriteCheckedChanged _
        , txtZeigaku50.OverWriteCheckedChanged _
        , txtZeigaku51.OverWriteCheckedChanged _
        , txtZeigaku52.OverWriteCheckedChanged _
        , txtZeigaku47a.OverWriteCheckedChanged _
        , txtZeigaku47b.OverWriteCheckedChanged _
        , txtKingaku21.OverWriteCheckedChanged _
        , txtKanpuchukanNofuGaku.OverWriteCheckedChanged _
        , txtKingaku09.OverWriteCheckedChanged _
        , txtZeiritsu34.OverWriteCheckedChanged _
        , txtZeiritsu35.OverWriteCheckedChanged _
        , txtZeiritsu36.OverWriteCheckedChanged _
        , txtZeiritsu38.OverWriteCheckedChanged _
        , txtZeiritsu40.OverWriteCheckedChanged _
        , txtZeiritsu42.OverWriteCheckedChanged _
        , txtKingaku18.OverWriteCheckedChanged _
        , txtZeigaku27.OverWriteCheckedChanged _
        , txtZeigaku25.OverWriteCheckedChanged _
        , txtHonjinZei08.OverWriteCheckedChanged

        ' While IsSettingData is True, no recalculation starts from here, whatever the control's
        ' state.
        If Me.IsSettingData Then
            Exit Sub
        End If

        ' When focus is on any other control type, such as a combo box, the handler returns
        ' without recalculating.
        If TypeOf Me.ActiveControl Is JalnorexResultTextEditor OrElse _
           TypeOf Me.ActiveControl Is JalnorexResultNumericEditor OrElse _
           TypeOf Me.ActiveControl Is JalnorexResultMultiLineTextBox Then
            ' Recalculation runs only when the focused field's state is Output. None,
            ' ResultIncluded or any other state exits without calculating.
            If UIUtil.GetResultTextState(Me.ActiveControl) <> UIUtil.TextState.Output Then
                Exit Sub
            End If
            ' The whole page is recalculated, not just the field whose overwrite flag changed.
            Me.CalcBeppyoHtsC06()

        End If
    End Sub

    ''' <summary>
    ''' 都道府県 IndexChange時
    ''' </summary>
    Private Sub cboToDoFuKen_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboToDoFuKen.SelectedIndexChanged
        ' GetData stores the screen into the row at the current editRow, so it must run before
        ' editRow is overwritten below. Otherwise the old prefecture's values would be saved
        ' against the new one. A negative editRow, as left after a cleared selection assigns
        ' SelectedIndex -1, skips the save, and isPageAfterSelect also suppresses it.
        If nowToDoFuKen.editRow >= 0 AndAlso Not isPageAfterSelect Then
            '現時点のデータを保持
            GetData()
        End If

        '都道府県画面の対象都道府県を変更する
        nowToDoFuKen.editRow = cboToDoFuKen.SelectedIndex
        '卦当する都道府県情報の画面内容に変更
        SetData()

        '地方税率表かは開かれていたらそちらも変更する
        Dim chihozeiRef As frmHtsShinkokushoInput = CType(Me.ParentForm, frmHtsShinkokushoInput)
        ' The parent must be a frmHtsShinkokushoInput. This handler has no Try, so a failed cast
        ' or call propagates to the caller of the event.
        chihozeiRef.CloseChildZeiritsuHyoji(False)
    End Sub
    ''' <summary>
    ''' Recalculates when the user changes the selection. Unlike the Validated handlers below, it
    ''' also ignores changes while IsSettingData is True.
    ''' </summary>
    Private Sub cboChohyoSakuseiAutoHandanKbn_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboChohyoSakuseiAutoHandanKbn.SelectedIndexChanged
        Try
            If Me.IsSettingData Then
                Exit Sub
            End If

            ' Only a change flagged in Modified proceeds. An index change without that flag
            ' returns here.
            If Not Me.cboChohyoSakuseiAutoHandanKbn.Modified Then
                Exit Sub
            End If

            '次の計算処理へ
            Me.CalcBeppyoHtsC06()
            ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
            Me.cboChohyoSakuseiAutoHandanKbn.Modified = False

        Catch ex As Exception
            ' An exception from the calculation is shown and the Modified reset above is skipped,
            ' so the flag stays True.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' Recalculates after the field passes validation with a changed value. If CalcBeppyoHtsC06
    ''' throws, the Catch shows the error and Modified is never reset, so the next Validated event
    ''' runs the calculation again.
    ''' </summary>
    Private Sub txtKimatsuShihonto_Validated(sender As System.Object, e As System.EventArgs) Handles txtKimatsuShihonto.Validated
        Try
            If Not Me.txtKimatsuShihonto.Modified Then
                Exit Sub
            End If

            '次の計算処理へ
            Me.CalcBeppyoHtsC06()
            ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
            Me.txtKimatsuShihonto.Modified = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' This handler follows the same edit-then-recalculate pattern but has no Try. An exception
    ''' from CalcBeppyoHtsC06 leaves the method with Modified still True.
    ''' </summary>
    Private Sub txtMikomiNofuGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMikomiNofuGaku.Validated
        If Not Me.txtMikomiNofuGaku.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtMikomiNofuGaku.Modified = False
    End Sub

    ''' <summary>
    ''' Validated follows a successful Validating when focus leaves the control, so recalculation
    ''' happens on leaving the field, not on each keystroke.
    ''' </summary>
    Private Sub txtSozeiJoyakuKoujogaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSozeiJoyakuKoujogaku.Validated
        If Not Me.txtSozeiJoyakuKoujogaku.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtSozeiJoyakuKoujogaku.Modified = False
    End Sub

    ''' <summary>
    ''' There is no IsSettingData check here. The Modified flag alone decides whether the page is
    ''' recalculated.
    ''' </summary>
    Private Sub txtKasoukeiriKojogaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKasoukeiriKojogaku.Validated
        If Not Me.txtKasoukeiriKojogaku.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtKasoukeiriKojogaku.Modified = False
    End Sub

    ''' <summary>
    ''' A field whose value has not changed since its last reset exits at once, so tabbing through
    ''' unchanged fields starts no recalculation.
    ''' </summary>
    Private Sub txtZeigaku54_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZeigaku54.Validated
        If Not Me.txtZeigaku54.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtZeigaku54.Modified = False
    End Sub

    ''' <summary>
    ''' txtTokiChihohojinUp and txtToukiChihohoujin have separate handlers, and each resets only its
    ''' own Modified flag.
    ''' </summary>
    Private Sub txtTokiChihohojinUp_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTokiChihohojinUp.Validated
        If Not Me.txtTokiChihohojinUp.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtTokiChihohojinUp.Modified = False
    End Sub

    Private Sub txtToukiChihohoujin_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToukiChihohoujin.Validated
        If Not Me.txtToukiChihohoujin.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtToukiChihohoujin.Modified = False
    End Sub

    ''' <summary>
    ''' txtZeiritsu34 through txtZeiritsu42 are also in the overwrite handler list. They can trigger
    ''' a recalculation both by an overwrite change in Output state and by a validated edit.
    ''' </summary>
    Private Sub txtZeiritsu34_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZeiritsu34.Validated
        If Not Me.txtZeiritsu34.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtZeiritsu34.Modified = False
    End Sub

    ''' <summary>
    ''' The same Modified gate and reset as txtZeiritsu34, applied to its own control.
    ''' </summary>
    Private Sub txtZeiritsu35_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZeiritsu35.Validated
        If Not Me.txtZeiritsu35.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtZeiritsu35.Modified = False
    End Sub

    Private Sub txtZeiritsu36_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZeiritsu36.Validated
        If Not Me.txtZeiritsu36.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtZeiritsu36.Modified = False
    End Sub

    Private Sub txtZeiritsu38_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZeiritsu38.Validated
        If Not Me.txtZeiritsu38.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtZeiritsu38.Modified = False
    End Sub

    Private Sub txtZeiritsu40_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZeiritsu40.Validated
        If Not Me.txtZeiritsu40.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtZeiritsu40.Modified = False
    End Sub

    ''' <summary>
    ''' txtKingaku09's overwrite flag can also be flipped by F5 without a state check, and both
    ''' paths end in CalcBeppyoHtsC06.
    ''' </summary>
    Private Sub txtKingaku09_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKingaku09.Validated
        If Not Me.txtKingaku09.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtKingaku09.Modified = False
    End Sub

    Private Sub txtZeiritsu42_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZeiritsu42.Validated
        If Not Me.txtZeiritsu42.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtZeiritsu42.Modified = False
    End Sub

    ''' <summary>
    ''' txtKingaku10 has no F5 branch and is not in the overwrite list, so in this file only a
    ''' validated edit recalculates from it.
    ''' </summary>
    Private Sub txtKingaku10_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKingaku10.Validated

        If Not Me.txtKingaku10.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtKingaku10.Modified = False

    End Sub

    ''' <summary>
    ''' This handler recalculates on a changed value even when the result state would block the F5
    ''' toggle.
    ''' </summary>
    Private Sub txtKingaku21_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKingaku21.Validated

        If Not Me.txtKingaku21.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtKingaku21.Modified = False

    End Sub

    ''' <summary>
    ''' txtZeiritsu44 is not in the overwrite handler list, unlike txtZeiritsu34 to txtZeiritsu42,
    ''' so here a validated edit is its only recalculation path.
    ''' </summary>
    Private Sub txtZeiritsu44_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZeiritsu44.Validated
        If Not Me.txtZeiritsu44.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtZeiritsu44.Modified = False
    End Sub

    ''' <summary>
    ''' 13a and 13b are handled separately, and each resets only its own flag. Editing both and
    ''' leaving each runs CalcBeppyoHtsC06 twice.
    ''' </summary>
    Private Sub txtKingaku13a_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKingaku13a.Validated
        If Not Me.txtKingaku13a.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtKingaku13a.Modified = False
    End Sub

    Private Sub txtKingaku13b_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKingaku13b.Validated
        If Not Me.txtKingaku13b.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtKingaku13b.Modified = False
    End Sub

    ''' <summary>
    ''' txtZeigaku46 has no F5 branch and no overwrite handler entry, so recalculation from it comes
    ''' only from here.
    ''' </summary>
    Private Sub txtZeigaku46_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZeigaku46.Validated
        If Not Me.txtZeigaku46.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtZeigaku46.Modified = False
    End Sub

    Private Sub txtKingaku14_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKingaku14.Validated
        If Not Me.txtKingaku14.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtKingaku14.Modified = False
    End Sub

    ''' <summary>
    ''' 47a, 47b, 50, 51 and 52 are gated by result state in F5 and listed in the overwrite handler.
    ''' Their Validated handlers apply no state check.
    ''' </summary>
    Private Sub txtZeigaku47a_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZeigaku47a.Validated
        If Not Me.txtZeigaku47a.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtZeigaku47a.Modified = False
    End Sub

    Private Sub txtZeigaku47b_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZeigaku47b.Validated
        If Not Me.txtZeigaku47b.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtZeigaku47b.Modified = False
    End Sub

    Private Sub txtZeigaku48_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZeigaku48.Validated
        If Not Me.txtZeigaku48.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtZeigaku48.Modified = False
    End Sub

    ''' <summary>
    ''' The same Modified gate and reset, with no Try, so an exception goes to the caller of the
    ''' Validated event.
    ''' </summary>
    Private Sub txtTsukiSu17_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTsukiSu17.Validated
        If Not Me.txtTsukiSu17.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtTsukiSu17.Modified = False
    End Sub

    Private Sub txtZeigaku50_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZeigaku50.Validated
        If Not Me.txtZeigaku50.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtZeigaku50.Modified = False
    End Sub

    Private Sub txtZeigaku51_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZeigaku51.Validated
        If Not Me.txtZeigaku51.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtZeigaku51.Modified = False
    End Sub

    ''' <summary>
    ''' txtKingaku18 is in the overwrite list but has no named F5 branch, so an F5 toggle for it can
    ''' come only from the fallback branch.
    ''' </summary>
    Private Sub txtKingaku18_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKingaku18.Validated
        If Not Me.txtKingaku18.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtKingaku18.Modified = False
    End Sub

    Private Sub txtZeigaku52_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZeigaku52.Validated
        If Not Me.txtZeigaku52.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtZeigaku52.Modified = False
    End Sub

    Private Sub txtZeigaku53_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZeigaku53.Validated
        If Not Me.txtZeigaku53.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtZeigaku53.Modified = False
    End Sub

    ''' <summary>
    ''' 19a and 19b are handled separately, each clearing only its own Modified flag after its own
    ''' recalculation.
    ''' </summary>
    Private Sub txtKingaku19a_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKingaku19a.Validated
        If Not Me.txtKingaku19a.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtKingaku19a.Modified = False
    End Sub

    Private Sub txtKingaku19b_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKingaku19b.Validated
        If Not Me.txtKingaku19b.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtKingaku19b.Modified = False
    End Sub

    Private Sub txtKingaku20_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKingaku20.Validated
        If Not Me.txtKingaku20.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtKingaku20.Modified = False
    End Sub

    Private Sub txtKingaku22_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKingaku22.Validated
        If Not Me.txtKingaku22.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtKingaku22.Modified = False
    End Sub

    ''' <summary>
    ''' txtZeigaku25, txtZeigaku27 and txtHonjinZei08 are in the overwrite list and reach F5 only
    ''' through the fallback branch.
    ''' </summary>
    Private Sub txtZeigaku25_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZeigaku25.Validated
        If Not Me.txtZeigaku25.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtZeigaku25.Modified = False
    End Sub

    Private Sub txtZeigaku27_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZeigaku27.Validated
        If Not Me.txtZeigaku27.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtZeigaku27.Modified = False
    End Sub

    ''' <summary>
    ''' txtKingaku18a toggles unconditionally in F5 and is in the overwrite list. This handler adds
    ''' recalculation on a validated edit.
    ''' </summary>
    Private Sub txtKingaku18a_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKingaku18a.Validated
        If Not Me.txtKingaku18a.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtKingaku18a.Modified = False
    End Sub

    Private Sub txtHonjinZei08_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHonjinZei08.Validated
        If Not Me.txtHonjinZei08.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtHonjinZei08.Modified = False
    End Sub

    ''' <summary>
    ''' The four Chukan fields and txtShunyuwariZeiritsu declare their parameters without ByVal but
    ''' behave the same: they recalculate once per validated edit and then clear Modified.
    ''' </summary>
    Private Sub txtChukanShotokuwariGaku_Validated(sender As System.Object, e As System.EventArgs) Handles txtChukanShotokuwariGaku.Validated
        If Not Me.txtChukanShotokuwariGaku.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtChukanShotokuwariGaku.Modified = False
    End Sub

    Private Sub txtChukanFukakachiGaku_Validated(sender As System.Object, e As System.EventArgs) Handles txtChukanFukakachiGaku.Validated
        If Not Me.txtChukanFukakachiGaku.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtChukanFukakachiGaku.Modified = False
    End Sub

    Private Sub txtChukanShihonGaku_Validated(sender As System.Object, e As System.EventArgs) Handles txtChukanShihonGaku.Validated
        If Not Me.txtChukanShihonGaku.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtChukanShihonGaku.Modified = False
    End Sub

    Private Sub txtChukanShunyuGaku_Validated(sender As System.Object, e As System.EventArgs) Handles txtChukanShunyuGaku.Validated
        If Not Me.txtChukanShunyuGaku.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtChukanShunyuGaku.Modified = False
    End Sub

    ''' <summary>
    ''' txtShunyuwariZeiritsu is not in the overwrite list, whereas txtShotokuwariZeiritsu is, so
    ''' only a validated edit recalculates from this field.
    ''' </summary>
    Private Sub txtShunyuwariZeiritsu_Validated(sender As System.Object, e As System.EventArgs) Handles txtShunyuwariZeiritsu.Validated
        If Not Me.txtShunyuwariZeiritsu.Modified Then
            Exit Sub
        End If

        '次の計算処理へ
        Me.CalcBeppyoHtsC06()
        ''フォーカスがある場合、MODIFILEDがTRUEになり、再度処理が起動されるため解除するため
        Me.txtShunyuwariZeiritsu.Modified = False
    End Sub

End Class
