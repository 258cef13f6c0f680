' Partial form code for an input page: it hooks the page's controls to recalculation, to capture
' of readings from conversion input, and to two pick-list guides, and it fills the page from
' ShinkokushoInputData. Amount editors call CalcBeppyoHtsC06Sono2 on Validated only when their
' Modified flag is set, then clear the flag. The three name boxes share the tmpFurigana field:
' Enter clears it, the ResultString handlers append to it, and Leave copies it into the matching
' reading box. SetData raises IsSettingData while it fills controls, so the combo handler skips
' recalculation during the fill.
Option Strict On
Option Explicit On

Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.JalnorexGuide
Imports Jalnorex.Pap05.Framework.UI.Utility
Imports Jalnorex.Pap05.Framework.Utility
Imports Jalnorex.Pap05.Hts.Data2025
Imports GrapeCity.Win.Input

Partial Public Class frmHtsC06Sono2_Old
    Inherits frmHtsTreePageBase

#Region "All Controls Event"

    '' --------------------------------------------------------------------------------
    '' <summary>
    '' txtSozeiJoyakuKoujogaku Validated !
    '' </summary>
    '' <param name="sender"></param>
    '' <param name="e"></param>
    '' <remarks>
    '' </remarks>
    '' --------------------------------------------------------------------------------
    Private Sub txtSozeiJoyakuKoujogaku_Validated(sender As Object, e As System.EventArgs) _
                                           Handles txtSozeiJoyakuKoujogaku.Validated
        Try
            ' Modified is True only after the user has edited the value, so tabbing through the
            ' field without a change does not recalculate the page.
            If Me.txtSozeiJoyakuKoujogaku.Modified Then
                Call Me.CalcBeppyoHtsC06Sono2()
                ' The flag is cleared only after the recalculation succeeds. If
                ' CalcBeppyoHtsC06Sono2 throws, Modified stays True and the next Validated tries
                ' the calculation again.
                Me.txtSozeiJoyakuKoujogaku.Modified = False
            End If
        Catch ex As Exception
            ' The error is reported to the user and the handler returns, so an exception is never
            ' passed back to the control that raised the event. Every handler in this region uses
            ' the same pattern.
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try
    End Sub

    '' --------------------------------------------------------------------------------
    '' <summary>
    '' txtMikomiNofuGaku Validated !
    '' </summary>
    '' <param name="sender"></param>
    '' <param name="e"></param>
    '' <remarks>
    '' </remarks>
    '' --------------------------------------------------------------------------------
    Private Sub txtMikomiNofuGaku_Validated(sender As Object, e As System.EventArgs) _
                                         Handles txtMikomiNofuGaku.Validated
        Try
            ' Works like the other single-editor Validated handlers: it recalculates only when
            ' there was an edit and clears the flag once the recalculation succeeds.
            If Me.txtMikomiNofuGaku.Modified Then
                Call Me.CalcBeppyoHtsC06Sono2()
                Me.txtMikomiNofuGaku.Modified = False
            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try
    End Sub

    '' --------------------------------------------------------------------------------
    '' <summary>
    '' txtKanpuchukanNofuGaku Validated !
    '' </summary>
    '' <param name="sender"></param>
    '' <param name="e"></param>
    '' <remarks>
    '' </remarks>
    '' --------------------------------------------------------------------------------
    Private Sub txtKanpuchukanNofuGaku_Validated(sender As Object, e As System.EventArgs) _
                                           Handles txtKanpuchukanNofuGaku.Validated
        Try
            ' Same rule as above for this editor. An unchanged value leaves the calculated fields
            ' as they are.
            If Me.txtKanpuchukanNofuGaku.Modified Then
                Call Me.CalcBeppyoHtsC06Sono2()
                Me.txtKanpuchukanNofuGaku.Modified = False
            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try
    End Sub

    '' --------------------------------------------------------------------------------
    '' <summary>
    '' JalnorexNumericEditor Validated !
    '' </summary>
    '' <param name="sender"></param>
    '' <param name="e"></param>
    '' <remarks>
    '' </remarks>
    '' --------------------------------------------------------------------------------
    Private Sub NumericEditor_Validated(sender As Object, e As System.EventArgs) _
                                                Handles _
                                                txtForeignShotokuKojoGaku.Validated,
                                                txtTokuteiKifuKojoGaku.Validated,
                                                txtJigyoTokuteiKifuKojoGaku.Validated
        Try
            ' This handler is shared by three editors, so sender must be a JalnorexNumericEditor
            ' or the cast throws into the Catch below.
            Dim txtTarget As JalnorexNumericEditor = CType(sender, JalnorexNumericEditor)
            ' Modified is read from the editor that raised the event, so one handler serves all
            ' three editors and each keeps its own dirty flag.
            If txtTarget.Modified Then
                Call CalcBeppyoHtsC06Sono2()
                ' Only the sending editor's flag is reset. The flags of the other two editors are
                ' left unchanged.
                txtTarget.Modified = False
            End If
            txtTarget = Nothing
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try
    End Sub

    '' --------------------------------------------------------------------------------
    '' <summary>
    '' JalnorexTextEditor Enter !
    '' </summary>
    '' <param name="sender"></param>
    '' <param name="e"></param>
    '' <remarks>
    '' </remarks>
    '' --------------------------------------------------------------------------------
    Private Sub txtString_Enter(sender As Object, e As System.EventArgs) _
                                           Handles txtHeadDaiName.Enter,
                                                   txtHeadKeiriName.Enter,
                                                   txtHeadHojin.Enter
        Try
            ' tmpFurigana is one field shared by all three name boxes. Clearing it on Enter means
            ' readings captured while typing in one box cannot leak into the reading box of
            ' another.
            tmpFurigana = ""
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try
    End Sub

    '' --------------------------------------------------------------------------------
    '' <summary>
    '' HojinFurigana ResultString処理
    '' </summary>
    '' <param name="sender"></param>
    '' <param name="e"></param>
    '' <remarks>
    '' </remarks>
    '' --------------------------------------------------------------------------------
    Private Sub HojinFurigana_ResultString(sender As Object, e As GrapeCity.Win.Input.ResultStringEventArgs) _
                                           Handles HojinFurigana.ResultString
        Try
            ' ResultString can fire several times while one name is typed, once per committed
            ' conversion. Appending builds the full reading; for example, two commits that report
            ' "AB" and "CD" leave tmpFurigana as "ABCD".
            tmpFurigana &= e.ReadString
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try
    End Sub
    '' --------------------------------------------------------------------------------
    '' <summary>
    '' DaihyoFurigana ResultString処理
    '' </summary>
    '' <param name="sender"></param>
    '' <param name="e"></param>
    '' <remarks>
    '' </remarks>
    '' --------------------------------------------------------------------------------
    Private Sub DaihyoFurigana_ResultString(sender As Object, e As GrapeCity.Win.Input.ResultStringEventArgs) _
                                           Handles DaihyoFurigana.ResultString
        Try
            ' Appends to the same shared buffer as the other two ResultString handlers. The buffer
            ' is cleared by txtString_Enter.
            tmpFurigana &= e.ReadString
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try
    End Sub
    '' --------------------------------------------------------------------------------
    '' <summary>
    '' KeiriSekininshaFurigana ResultString
    '' </summary>
    '' <param name="sender"></param>
    '' <param name="e"></param>
    '' <remarks>
    '' </remarks>
    '' --------------------------------------------------------------------------------
    Private Sub KeiriSekininshaFurigana_ResultString(sender As Object, e As GrapeCity.Win.Input.ResultStringEventArgs) _
                                           Handles KeiriSekininshaFurigana.ResultString
        Try
            ' Appends to the shared buffer in the same way. Which reading box receives it is
            ' decided only by which name box raises Leave.
            tmpFurigana &= e.ReadString
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try
    End Sub
    '' --------------------------------------------------------------------------------
    '' <summary>
    '' Leave (txtHeadHojin)
    '' </summary>
    '' <param name="sender"></param>
    '' <param name="e"></param>
    '' <remarks>
    '' </remarks>
    '' --------------------------------------------------------------------------------
    Private Sub txtHeadHojin_Leave(sender As Object, e As System.EventArgs) _
                       Handles txtHeadHojin.Leave

        Try
            '読みが変換後で、読みが未入力のとき、保持していた読みを設定する
            If GetResultTextState(txtHeadHojinFuri) = UIUtil.TextState.Modify Then
                ' The captured reading is written only when the reading box is empty, so a reading
                ' the user typed by hand is never overwritten.
                If txtHeadHojinFuri.Text = "" Then
                    ' The reading box is filled only when its result state is Modify. In any other
                    ' state the captured text is dropped and is cleared on the next Enter.
                    txtHeadHojinFuri.Text = tmpFurigana
                End If
            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try
    End Sub

    '' --------------------------------------------------------------------------------
    '' <summary>
    '' Leave (txtHeadDaiName)
    '' </summary>
    '' <param name="sender"></param>
    '' <param name="e"></param>
    '' <remarks>
    '' </remarks>
    '' --------------------------------------------------------------------------------
    Private Sub txtHeadDaiName_Leave(sender As Object, e As System.EventArgs) _
                       Handles txtHeadDaiName.Leave

        Try
            '読みが変換後で、読みが未入力のとき、保持していた読みを設定する
            If GetResultTextState(txtHeadDaiFuri) = UIUtil.TextState.Modify Then
                ' Same rule for the representative's reading box: fill it only when its state is
                ' Modify and it is still empty.
                If txtHeadDaiFuri.Text = "" Then
                    txtHeadDaiFuri.Text = tmpFurigana
                End If
            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try
    End Sub

    '' --------------------------------------------------------------------------------
    '' <summary>
    '' Leave (txtHeadKeiriName)
    '' </summary>
    '' <param name="sender"></param>
    '' <param name="e"></param>
    '' <remarks>
    '' </remarks>
    '' --------------------------------------------------------------------------------
    Private Sub txtHeadKeiriName_Leave(sender As Object, e As System.EventArgs) _
                       Handles txtHeadKeiriName.Leave

        Try
            '読みが変換後で、読みが未入力のとき、保持していた読みを設定する
            If GetResultTextState(txtKeiriSekininshaFurigana) = UIUtil.TextState.Modify Then
                ' Same rule for txtKeiriSekininshaFurigana, which is paired with txtHeadKeiriName.
                If txtKeiriSekininshaFurigana.Text = "" Then
                    txtKeiriSekininshaFurigana.Text = tmpFurigana
                End If
            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try
    End Sub

    '' --------------------------------------------------------------------------------
    '' <summary>
    '' 税務署(txtHeadZeiJimusho)
    '' </summary>
    '' <param name="sender"></param>
    '' <param name="e"></param>
    '' <remarks>
    '' </remarks>
    '' --------------------------------------------------------------------------------
    Private Sub txtHeadZeiJimusho_KeyExit(sender As Object, e As EventArgs) _
                              Handles txtHeadZeiJimusho.Enter

        Try
            ' The guide opens on Enter, despite the method name, and only when the prefecture
            ' combo has text. With no prefecture chosen, the box behaves as plain input.
            If Not cboToDoFuKen.Text.Equals("") Then
                '税務署ガイド表示
                Call ZeimuJimushoGuide.DisplayGuide(guideResult)
            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try
    End Sub

    '' --------------------------------------------------------------------------------
    '' <summary>
    '' Leave (税務署)
    '' </summary>
    '' <param name="sender"></param>
    '' <param name="e"></param>
    '' <remarks>
    '' </remarks>
    '' --------------------------------------------------------------------------------
    Private Sub txtHeadZeiJimusho_Leave(sender As Object, e As System.EventArgs) _
                      Handles txtHeadZeiJimusho.Leave
        Try
            ' The guide is removed whenever focus leaves the box, whether or not the user picked
            ' an entry.
            Call ZeimuJimushoGuide.DeleteGuide()
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try
    End Sub

    '' --------------------------------------------------------------------------------
    '' <summary>
    '' ZeimuJimushoGuide GuideClose !
    '' </summary>
    '' <param name="selectData"></param>
    '' <param name="isOKClose"></param>
    '' <remarks>
    '' </remarks>
    '' --------------------------------------------------------------------------------
    Private Sub NofuBankNameGuide_GuideClose(selectData As JalnorexGuide.GuideRowData, isOKClose As Boolean) _
                                   Handles ZeimuJimushoGuide.GuideClose
        Try
            ' isOKClose separates a confirmed pick from a cancel. Only a confirmed pick changes
            ' the box text.
            If isOKClose Then
                txtHeadZeiJimusho.Text = selectData.Name
                ' After a pick, focus moves forward in tab order, wrapping at the end and
                ' including nested containers. This triggers Leave, which removes the guide.
                SelectNextControl(txtHeadZeiJimusho, True, True, True, True)
            Else
                ' On cancel, focus goes back to the office box so the user can keep typing or
                ' choose again.
                txtHeadZeiJimusho.Focus()
            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try
    End Sub

    '' --------------------------------------------------------------------------------
    '' <summary>
    '' txtHeadTel OverWriteCheckedChanged
    '' </summary>
    '' <remarks>
    '' </remarks>
    '' --------------------------------------------------------------------------------
    Private Sub txtHeadTel_OverWriteCheckedChanged() _
                Handles txtHeadTel.OverWriteCheckedChanged
        Try
            ' A selected prefecture, meaning an index of 0 or more, is required to rebuild the
            ' number through SettxtHeadTel. With no selection, the value is set to DBNull so no
            ' stale number stays.
            If Me.cboToDoFuKen.SelectedIndex >= 0 Then
                Call Me.SettxtHeadTel()
            Else
                Me.txtHeadTel.DBValue = DBNull.Value
            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try
    End Sub

    '' --------------------------------------------------------------------------------
    '' <summary>
    '' txtZeirishiTel OverWriteCheckedChanged
    '' </summary>
    '' <remarks>
    '' </remarks>
    '' --------------------------------------------------------------------------------
    Private Sub txtZeirishiTel_OverWriteCheckedChanged() _
            Handles txtZeirishiTel.OverWriteCheckedChanged
        Try
            ' Mirrors the txtHeadTel handler for the second phone editor: rebuild when a
            ' prefecture is selected, otherwise clear to DBNull.
            If Me.cboToDoFuKen.SelectedIndex >= 0 Then
                Call Me.SettxtZeirishiTel()
            Else
                Me.txtZeirishiTel.DBValue = DBNull.Value
            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try
    End Sub

    '' --------------------------------------------------------------------------------
    '' <summary>
    '' cboChohyoSakuseiAutoHandanKbn SelectedIndexChanged !
    '' </summary>
    '' <param name="sender"></param>
    '' <param name="e"></param>
    '' <remarks>
    '' </remarks>
    '' --------------------------------------------------------------------------------
    Private Sub cboChohyoSakuseiAutoHandanKbn_SelectedIndexChanged(sender As Object, e As EventArgs) _
                                                    Handles cboChohyoSakuseiAutoHandanKbn.SelectedIndexChanged
        Try
            ' SetData sets IsSettingData to True while it fills controls. Because of this guard,
            ' changes made by the program to the combo do not start a recalculation in the middle
            ' of the fill.
            If IsSettingData = False Then
                ' Even outside SetData, the page is recalculated only when the selection change is
                ' marked as a user edit.
                If cboChohyoSakuseiAutoHandanKbn.Modified Then
                    Call CalcBeppyoHtsC06Sono2()
                    cboChohyoSakuseiAutoHandanKbn.Modified = False
                End If
            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try
    End Sub

    '' --------------------------------------------------------------------------------
    '' <summary>
    '' txtEltaxTeishutsusakiGuide Enter
    '' </summary>
    '' <param name="sender"></param>
    '' <param name="e"></param>
    '' <remarks>
    '' </remarks>
    '' --------------------------------------------------------------------------------
    Private Sub txtEltaxTeishutsusakiGuide_Enter(sender As Object, e As EventArgs) _
                                                Handles txtEltaxTeishutsusakiGuide.Enter
        Try

            ' The guide's data is prepared each time the box gains focus, so it reflects the
            ' current state of the page rather than a copy taken earlier.
            Call SetEltaxTeishutsusakiGuideData()
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try
    End Sub

    '' --------------------------------------------------------------------------------
    '' <summary>
    '' EltaxTeishutsusakiGuide GuideClose !
    '' </summary>
    '' <param name="selectData"></param>
    '' <param name="isOKClose"></param>
    '' <remarks>
    '' </remarks>
    '' --------------------------------------------------------------------------------
    Private Sub EltaxTeishutsusakiGuide_GuideClose(selectData As GuideRowData, isOKClose As Boolean) _
                                   Handles guiEltaxTeishutsusaki.GuideClose

        Try
            ' The observer turns the raw close result into two decisions used below: whether a
            ' name was picked (NameSelected) and where focus should go (FocusInfo).
            Dim guideResult As HtsGuideObserver.GuideResult = guiTeishutsusakiObserver.GetGuideCloseInfo(selectData, isOKClose)

            ' Both the guide's target text and the guide input box are cleared on every close,
            ' including a cancel. The chosen value is kept only in txtEltaxTeishutsusaki and
            ' selectedTeishutsusaki.
            guiEltaxTeishutsusaki.TargetControl.Text = Nothing
            txtEltaxTeishutsusakiGuide.Text = String.Empty

            If guideResult.NameSelected Then
                ' The guide row carries a name and two codes. Code becomes chihoKokyoCode and
                ' NarrowCode becomes zeimuJimushoCode, so both codes are replaced together with
                ' the displayed name.
                txtEltaxTeishutsusaki.Text = selectData.Name
                selectedTeishutsusaki.chihoKokyoCode = selectData.Code
                selectedTeishutsusaki.zeimuJimushoCode = selectData.NarrowCode
            End If

            ' FocusInfo decides the direction of travel: PrevControl moves backward in tab order,
            ' while NameControl and NextControl both move forward.
            Select Case guideResult.FocusInfo
                Case HtsGuideObserver.FocusMethod.PrevControl
                    SelectNextControl(txtEltaxTeishutsusakiGuide, False, True, True, True)
                Case HtsGuideObserver.FocusMethod.NameControl, HtsGuideObserver.FocusMethod.NextControl
                    SelectNextControl(txtEltaxTeishutsusakiGuide, True, True, True, True)
                Case Else
                    ' Any other focus value leaves focus where it is and exits without moving it.
                    Return
            End Select
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try

    End Sub

#End Region

#Region "AllControlsSetData"
    '' --------------------------------------------------------------------------------
    '' <summary>
    '' コンボボックスに都道府県を展開する
    '' </summary>
    '' <remarks></remarks>
    '' -------------------------------------------------------------------------------
    Private Sub SetcboToDoFuKen()
        ' Both Clear and Items.Clear run so that no earlier text or list entries remain before the
        ' list is rebuilt.
        cboToDoFuKen.Clear()
        cboToDoFuKen.Items.Clear()
        ' With zero rows the combo stays empty, and every handler here that checks SelectedIndex
        ' >= 0 takes its no-prefecture branch.
        If ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2.Count > 0 Then
            With ShinkokushoInputData.HtsC06Sono2Data
                For i As Integer = 0 To .M_HtsC06Sono2.Count - 1
                    ' Items are added in row order, so combo index i always matches row i of
                    ' M_HtsC06Sono2. Code that uses the selected index as a row number depends on
                    ' this.
                    cboToDoFuKen.Items.Add(.M_HtsC06Sono2(i).TodofukenName)
                Next
            End With
        End If
        ' The list starts with no selection, and editRow gets the same value, -1, so the stored
        ' edit row agrees with the combo.
        cboToDoFuKen.SelectedIndex = -1
        Me.nowToDoFuKen.editRow = cboToDoFuKen.SelectedIndex
    End Sub


    '' --------------------------------------------------------------------------------
    '' <summary>
    '' 項目名称の色設定
    '' </summary>
    '' <remarks></remarks>
    '' -------------------------------------------------------------------------------
    Private Sub SetEnable()

        ' Labels handled here are shown as not-input items through UIUtil rather than by changing
        ' the Enabled property directly.
        Call UIUtil.SetEnable(lblKingaku04, False, UIUtil.TextState.CanNotInput)

        'EnableがFalseにだとLabelの表示が使われないため設定している
        lblKojoChokaKasanGakuNo.ForeColor = Color.Gray
        ' The gray ForeColor set just before is kept so this label still looks inactive while it
        ' is shown in the CanNotInput state.
        Call UIUtil.SetEnable(lblKojoChokaKasanGaku, False, UIUtil.TextState.CanNotInput)

        'Enable False
        Call UIUtil.SetEnable(lbllaw72_2_1_2a, False, UIUtil.TextState.CanNotInput)
        ' Each label in this group gets the same CanNotInput state. Adding a label here is enough
        ' to make it look inactive.
        Call UIUtil.SetEnable(lbllaw72_2_1_2b, False, UIUtil.TextState.CanNotInput)
        Call UIUtil.SetEnable(lbllaw72_2_1_2c, False, UIUtil.TextState.CanNotInput)
        Call UIUtil.SetEnable(lblD2Shunyuwari, False, UIUtil.TextState.CanNotInput)
        Call UIUtil.SetEnable(lblKingaku37, False, UIUtil.TextState.CanNotInput)
        Call UIUtil.SetEnable(lblKingaku38, False, UIUtil.TextState.CanNotInput)
        Call UIUtil.SetEnable(lblD1ChukanShunyuGaku, False, UIUtil.TextState.CanNotInput)
        Call UIUtil.SetEnable(lblD1NofuJigyoZeiShunyuGaku, False, UIUtil.TextState.CanNotInput)
        Call UIUtil.SetEnable(lblKingaku65a, False, UIUtil.TextState.CanNotInput)
        Call UIUtil.SetEnable(lblKingaku65b, False, UIUtil.TextState.CanNotInput)

    End Sub

    '' --------------------------------------------------------------------------------
    '' <summary>
    '' 項目名称の色設定 （Enable及び背景色をセットする）
    '' </summary>
    '' <remarks></remarks>
    '' -------------------------------------------------------------------------------
    Private Sub SetControlState()

        ' Both codes are read from the first M_HtsBasicInfo row, so that row must exist before
        ' this method runs.
        Dim shinkokuKbnHonpou As String
        Dim hojinKbn As String
        Dim backDarkColor As Color

        shinkokuKbnHonpou = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn
        hojinKbn = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn

        ' 色設定
        backDarkColor = Color.FromArgb(CType((CType(220, Byte)), Integer),
                                       CType((CType(210, Byte)), Integer),
                                       CType((CType(255, Byte)), Integer))

        '法人区分による設定
        If (ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo IsNot Nothing AndAlso "0".Equals(hojinKbn)) OrElse "4".Equals(hojinKbn) Then
            ' The editable branch is taken only when hojinKbn is "0" or "4". For example, hojinKbn
            ' "4" gives a white, writable editor that is in the tab order; hojinKbn "1" gives a
            ' tinted, read-only editor that Tab skips.
            txtKakuteiToukiHojinZeiwariChukanGaku.DisabledBackColor = Color.White
            txtKakuteiToukiHojinZeiwariChukanGaku.BackColor = Color.White
            txtKakuteiToukiHojinZeiwariChukanGaku.ReadOnly = False
            txtKakuteiToukiHojinZeiwariChukanGaku.TabStop = True
        Else
            txtKakuteiToukiHojinZeiwariChukanGaku.DisabledBackColor = backDarkColor
            txtKakuteiToukiHojinZeiwariChukanGaku.BackColor = backDarkColor
            txtKakuteiToukiHojinZeiwariChukanGaku.ReadOnly = True
            txtKakuteiToukiHojinZeiwariChukanGaku.TabStop = False
        End If

        '申告区分「確定」
        If "1".Equals(shinkokuKbnHonpou) Then
            ' This editor depends only on shinkokuKbnHonpou: "1" makes it white and writable, and
            ' any other value makes it tinted and read-only.
            txtKakuteiToukiHojinZeiwariGaku.DisabledBackColor = Color.White
            txtKakuteiToukiHojinZeiwariGaku.BackColor = Color.White
            txtKakuteiToukiHojinZeiwariGaku.ReadOnly = False
            txtKakuteiToukiHojinZeiwariGaku.TabStop = True
        Else
            txtKakuteiToukiHojinZeiwariGaku.DisabledBackColor = backDarkColor
            txtKakuteiToukiHojinZeiwariGaku.BackColor = backDarkColor
            txtKakuteiToukiHojinZeiwariGaku.ReadOnly = True
            txtKakuteiToukiHojinZeiwariGaku.TabStop = False
        End If

        '法人区分による設定
        If (ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo IsNot Nothing AndAlso "0".Equals(hojinKbn)) OrElse "4".Equals(hojinKbn) Then
            ' Uses the same hojinKbn test as the first editor. The two chukan editors are always
            ' editable or read-only together.
            txtKintowariKakuteiKintowariChukanGaku.DisabledBackColor = Color.White
            txtKintowariKakuteiKintowariChukanGaku.BackColor = Color.White
            txtKintowariKakuteiKintowariChukanGaku.ReadOnly = False
            txtKintowariKakuteiKintowariChukanGaku.TabStop = True
        Else
            txtKintowariKakuteiKintowariChukanGaku.DisabledBackColor = backDarkColor
            txtKintowariKakuteiKintowariChukanGaku.BackColor = backDarkColor
            txtKintowariKakuteiKintowariChukanGaku.ReadOnly = True
            txtKintowariKakuteiKintowariChukanGaku.TabStop = False
        End If


        '申告区分「確定」
        If "1".Equals(shinkokuKbnHonpou) Then
            ' Follows the same "1" test as txtKakuteiToukiHojinZeiwariGaku, so both non-chukan
            ' editors switch together.
            txtKintowariKakuteiKintowariGaku.DisabledBackColor = Color.White
            txtKintowariKakuteiKintowariGaku.BackColor = Color.White
            txtKintowariKakuteiKintowariGaku.ReadOnly = False
            txtKintowariKakuteiKintowariGaku.TabStop = True
        Else
            txtKintowariKakuteiKintowariGaku.DisabledBackColor = backDarkColor
            txtKintowariKakuteiKintowariGaku.BackColor = backDarkColor
            txtKintowariKakuteiKintowariGaku.ReadOnly = True
            txtKintowariKakuteiKintowariGaku.TabStop = False
        End If



        '法人区分と申告区分「確定」による設定
        If (ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo IsNot Nothing AndAlso "0".Equals(hojinKbn)) OrElse "4".Equals(hojinKbn) Then
            ' When hojinKbn matches but shinkokuKbnHonpou is not "1", neither branch here runs,
            ' and the editor keeps whatever state and TabStop it already had.
            If "1".Equals(shinkokuKbnHonpou) Then
                ' In this case the editor is shown as CanNotInput, yet TabStop is still set to
                ' True, so the user can tab to the value but cannot change it.
                UIUtil.SetResultTextState(txtKakuteiToukiJigyoZeiChukanGaku, UIUtil.TextState.CanNotInput)
                txtKakuteiToukiJigyoZeiChukanGaku.TabStop = True
            End If
        Else
            UIUtil.SetResultTextState(txtKakuteiToukiJigyoZeiChukanGaku, UIUtil.TextState.NotUse)
            txtKakuteiToukiJigyoZeiChukanGaku.TabStop = False
        End If

        '法人区分と申告区分による設定
        If (ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo IsNot Nothing AndAlso "0".Equals(hojinKbn)) OrElse "4".Equals(hojinKbn) Then
            ' Only shinkoku codes "0" and "2" hide this editor when hojinKbn matches. With "1" the
            ' editor keeps its previous state. For example, hojinKbn "0" with shinkoku "2" gives
            ' NotUse.
            If "0".Equals(shinkokuKbnHonpou) OrElse "2".Equals(shinkokuKbnHonpou) Then
                UIUtil.SetResultTextState(txtKakuteiToukiJigyoZeiGaku, UIUtil.TextState.NotUse)
                txtKakuteiToukiJigyoZeiGaku.TabStop = False
            End If
        Else
            ' When hojinKbn is neither "0" nor "4", the result is the reverse of the chukan editor
            ' above: this one becomes CanNotInput and stays in the tab order.
            UIUtil.SetResultTextState(txtKakuteiToukiJigyoZeiGaku, UIUtil.TextState.CanNotInput)
            txtKakuteiToukiJigyoZeiGaku.TabStop = True
        End If

        'Enable By申告区分
        '申告区分が「確定」の場合
        If "1".Equals(shinkokuKbnHonpou) Then
            ' Uses the same "1" test as the other non-chukan editors. Codes "0" and "2" both fall
            ' into the tinted, read-only branch.
            txtToukiChihohoujin.DisabledBackColor = Color.White
            txtToukiChihohoujin.BackColor = Color.White
            txtToukiChihohoujin.ReadOnly = False
            txtToukiChihohoujin.TabStop = True
        Else
            txtToukiChihohoujin.DisabledBackColor = backDarkColor
            txtToukiChihohoujin.BackColor = backDarkColor
            txtToukiChihohoujin.ReadOnly = True
            txtToukiChihohoujin.TabStop = False
        End If

    End Sub

    '' --------------------------------------------------------------------------------
    '' <summary>
    '' データをセットする
    '' </summary>
    '' <remarks></remarks>
    '' --------------------------------------------------------------------------------
    Private Sub SetData()
        ' The flag stays True for the whole fill, so SelectedIndexChanged handlers that check it
        ' do not recalculate while values are loading.
        Me.IsSettingData = True
        ' Without a selected prefecture, nothing is loaded and only the flag is set and then
        ' cleared.
        If Me.cboToDoFuKen.SelectedIndex >= 0 Then
            ' The returned GUID is needed by SetDataB06Sono2, so this call must run first.
            Dim jigyoshoGuid As String = GetJigyoshoInfoInfo() '事業所情報を取得、設定
            SetDataTodofukenZeiJimusho() '都道府県と税務署をセット

            ' Text states are set before the enable settings that depend on them, and both are set
            ' before any values are loaded.
            SetResultNumericEditorTextStateC06Sono2() 'JalnorexNumericEditor制御設定
            SetResultNumericEditorEnableC06Sono2() 'JalnorexNumericEditor制御結果による設定
            Dim isSkipC06 As Boolean
            ' The Boolean returned here and the print flag from SetDataBasicInfo are both passed
            ' to SetDataChihoBasicInfo, which fixes the order of these three calls.
            isSkipC06 = SetDataB06Sono2(jigyoshoGuid) 'B06_その２データをセット
            Dim printFlg As String
            printFlg = SetDataBasicInfo()             '基本情報をセット
            SetDataChihoBasicInfo(isSkipC06, printFlg)     '地方項目をセット
            SetDataKomonsakiInfo()                     '顧問先情報
            SetDataB010Common() '0-1基本情報をセット
            SetDataB05x01()  'B05_その2

            ' Enable settings are applied last, after all values are in place, so they are based
            ' on the loaded data.
            SetEnableB06Sono2() '各項目のEnableを設定

        End If

        ' The flag is cleared only at the end, so later user changes to the combo recalculate the
        ' page again.
        Me.IsSettingData = False

    End Sub

#End Region

End Class
