' Drives the corporate tax return entry screen's events and data display. Edits to numeric fields,
' clearing an override, or ticking the local-tax check box each call CalcBeppyo. F5 flips the
' override state of the focused result control, and choosing a bank fills the refund account
' fields. SetCommonEventHandles wires the shared handlers, and InitForm sets labels, enablement
' and visibility from the basic info rows. SetData fills the controls with IsSettingData raised so
' that the handlers skip recalculation during the load. The recalc button runs GetData, then the
' full calculation, then SetData.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.Input

''' <summary>
''' 法人税の申告書の作成画面(B01)
''' </summary>
Partial Public Class frmHtsB01
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Reads the toggled editor from ActiveControl, so it relies on focus being on that editor, as
    ''' it is when F5 flips the override; any exception goes to the error dialog.
    ''' </summary>
    Private Sub resultNumeric_OverWriteCheckedChanged()
        Try
            ' SetData raises IsSettingData while it fills controls, so changes made by code return
            ' here without recalculating.
            If IsSettingData Then
                Exit Sub
            End If
            Dim criteriaControl As JalnorexResultNumericEditor = ActiveControl
            ' Only clearing the override recalculates, so the computed value comes back; turning
            ' the override on keeps the typed value as it is.
            If Not (criteriaControl.IsOverWrite) Then
                '別表の再計算
                CalcBeppyo()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' Text, combo and phone result controls share this handler; the focused control is handed to
    ''' SetUwagakiRendoValue instead of triggering a recalculation.
    ''' </summary>
    Private Sub resultNotNumeric_OverWriteCheckedChanged()
        Try
            If IsSettingData Then
                Exit Sub
            End If
            SetUwagakiRendoValue(ActiveControl)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    Private Sub numeric_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If IsSettingData Then
                Exit Sub
            End If
            Dim ctl As JalnorexNumericEditor = sender
            ' Recalculates only after an edit; resetting Modified stops a later Validated with no
            ' new edit from recalculating again.
            If ctl.Modified Then
                CalcBeppyo()
                ctl.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    '-------------------------------------------------------------------
    ' 処　理：F5キーが押された時の処理
    '-------------------------------------------------------------------
    Private Sub MyF5KeyDown() Handles Me.F5KeyDown
        Try
            If Not (UclBaseFunction.F5Enabled) Then Exit Sub

            ' Select Case True takes the first TypeOf branch that matches; any other focused
            ' control is left alone.
            Select Case True
                Case TypeOf ActiveControl Is JalnorexResultComboEditor
                    Dim ctlCombo As JalnorexResultComboEditor = ActiveControl
                    ' Closes the open list before flipping the override, so the dropdown does not
                    ' stay open over a locked or unlocked value.
                    ctlCombo.DroppedDown = False
                    ctlCombo.IsOverWrite = Not (ctlCombo.IsOverWrite)
                Case TypeOf ActiveControl Is JalnorexResultMaskedEdit
                    Dim ctlMaskedEdit As JalnorexResultMaskedEdit = ActiveControl
                    ctlMaskedEdit.IsOverWrite = Not (ctlMaskedEdit.IsOverWrite)
                Case TypeOf ActiveControl Is JalnorexResultNumericEditor
                    Dim ctlNumericEditor As JalnorexResultNumericEditor = ActiveControl
                    ctlNumericEditor.IsOverWrite = Not (ctlNumericEditor.IsOverWrite)
                Case TypeOf ActiveControl Is JalnorexResultTextEditor
                    Dim ctlTextEditor As JalnorexResultTextEditor = ActiveControl
                    ctlTextEditor.IsOverWrite = Not (ctlTextEditor.IsOverWrite)
                Case TypeOf ActiveControl Is JalnorexTelEditor
                    Dim ctlTel As JalnorexTelEditor = ActiveControl
                    ctlTel.IsOverWrite = Not (ctlTel.IsOverWrite)
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub cboKampuKinyuBankName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboKampuKinyuBankName.SelectedIndexChanged
        Try
            ' Value is the BankID stored as the last ComboItem argument in
            ' SetKampuKinyuBankNameComboItems. The row is then looked up by office ID, client
            ' internal ID and that BankID.
            Dim bankID As Integer = CInt(cboKampuKinyuBankName.SelectedItem.Value)
            Dim bank = ShinkokushoInputData.CmmKomonsakiBankData.M_CmmKomonsakiBank.FindByJimushoIDNaibuIDBankID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, bankID)
            txtKampuKinyuShitenName.DBValue = bank.ShitenName
            ' Drops a trailing 預金: "普通預金" has length 4, so Substring(0, 2) gives "普通". Any other
            ' value is shown unchanged.
            If bank.YokinShubetsu.EndsWith("預金") Then
                cboKampuKinyuYokinName.Text = bank.YokinShubetsu.Substring(0, bank.YokinShubetsu.Length - 2)
            Else
                cboKampuKinyuYokinName.Text = bank.YokinShubetsu
            End If
            txtKampuKinyuKozaNumber.DBValue = bank.KozaCode
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' IME readings may arrive in several events, so each piece is appended to the temp field of
    ''' whichever furigana component raised it.
    ''' </summary>
    Private Sub Furigana_ResultString(sender As Object, e As ResultStringEventArgs)
        Try
            If sender Is FuriganaHojinName Then
                m_FuriganaHojinNameTemp &= e.ReadString
            ElseIf sender Is FuriganaDaihyosha Then
                m_FuriganaDaihyoshaTemp &= e.ReadString
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub chkChihoHojinzeiKisaiFuyoKbn_CheckedChanged(sender As Object, e As EventArgs) Handles chkChihoHojinzeiKisaiFuyoKbn.CheckedChanged
        Try
            If IsSettingData Then
                Exit Sub
            End If
            CalcBeppyo()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub btnReCalc_Click(sender As Object, e As EventArgs) Handles btnReCalc.Click
        ' Created before the Try so that Finally disposes it on every path, including the early
        ' Exit Sub and errors.
        Dim dlg As New JalnorexProgressDialog
        Try
            ' ダイアログを表示
            dlg.Title = "処理中"
            dlg.Message = "ただ今、処理をおこなっています。　　　　しばらくお待ちください. . ."
            dlg.UseWaitMessage = True
            dlg.Show()

            If ShinkokushoInputData Is Nothing Then
                Exit Sub
            End If

            ' Order matters: GetData saves the screen edits into ShinkokushoInputData before the
            ' calculation, and SetData shows the results. Calculating first would drop unsaved
            ' edits.
            GetData()
            '再計算
            HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)
            SetData()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            dlg.Dispose()
        End Try
    End Sub

    Private Sub InitForm()
        ' For fiscal years starting before 2016/01/01 the corporate number field is disabled and
        ' left unfilled; otherwise it is filled from the client info and enabled.
        If UserContext.Komonsaki.FromJigyoNendo < DateValue("2016/01/01") Then
            lblHojinNumber.Enabled = False
            UIUtil.SetEnable(txtHojinNumber, False, UIUtil.TextState.All)
        Else
            HtsCommon.SetNValue(Me.txtHojinNumber, ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NHojinNumber)
            lblHojinNumber.Enabled = True
            UIUtil.SetEnable(txtHojinNumber, True, UIUtil.TextState.All)
        End If
        '金融機関関連
        SetKampuKinyuBankNameComboItems()

        ' A new ToolTip is created on each call and is used only for txtHojinKbn.
        Dim toolTips As New ToolTip
        With ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0)
            ' Codes "0" and "4" map to ordinary. Code "1" is split by the two Koeki flags: either
            ' flag set gives ordinary, neither gives public-interest. Codes "2" and "3" map to
            ' public-interest. Any other code leaves txtHojinKbn and its tooltip untouched.
            If "0".Equals(.HojinKbn) OrElse
               "4".Equals(.HojinKbn) OrElse
               ("1".Equals(.HojinKbn) AndAlso (.KoekiHojinKoekiShadanKbn OrElse .KoekiHojinIppanShadanKbn)) Then
                txtHojinKbn.Text = "普通法人等"
                toolTips.SetToolTip(Me.txtHojinKbn, "普通法人(特定の医療法人を除く。)、" & vbLf &
                                                      "一般社団法人等、みなし公益法人等" & vbLf &
                                                            "又は人格のない社団等")
            ElseIf "2".Equals(.HojinKbn) OrElse
                    "3".Equals(.HojinKbn) OrElse
                    ("1".Equals(.HojinKbn) AndAlso Not .KoekiHojinKoekiShadanKbn AndAlso Not .KoekiHojinIppanShadanKbn) Then
                txtHojinKbn.Text = "公益法人等"
                toolTips.SetToolTip(Me.txtHojinKbn, "公益法人等(一般社団法人等を除く。)、" & vbLf &
                                                     "協同組合等又は特定の医療法人")
            End If
        End With

        ' Both conditions are needed. With capital 50,000,000 and flag "1" the label shows, but
        ' with capital 200,000,000 it is not set here whatever the flag.
        If ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Shihonkin <= 100000000 AndAlso
           "1".Equals(ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HiChushoHojinKbn) Then
            txtHiChushoHojinKbn.DBValue = "非中小法人"
        End If

        ' For ShinkokuKbn "0" or "2", the amended-return transfer controls in both the corporate
        ' and local tax panels are disabled, and m_IsEnableShuseiShinkoku is set False. This
        ' method never sets it back to True.
        If "0".Equals(ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn) OrElse "2".Equals(ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn) Then
            SetControlEnable(pnlHojinZei, {"ShuseiNofuZeiTenki"}, False)
            SetControlEnable(LocalCorporateTaxPanel, {"ChihoShuseiNofuZeiTenki"}, False)
            m_IsEnableShuseiShinkoku = False
        End If

        ' The "local corporate tax entry not required" check box and its label appear only when
        ' ShinkokuKbn is "2".
        If "2".Equals(ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn) Then
            chkChihoHojinzeiKisaiFuyoKbn.Visible = True
            lblChihoHojinzeiKisaiFuyoKbn.Visible = True
        Else
            chkChihoHojinzeiKisaiFuyoKbn.Visible = False
            lblChihoHojinzeiKisaiFuyoKbn.Visible = False
        End If

        UIUtil.SetEnable(Me.lblZeiKojoChokaGaku, False, UIUtil.TextState.None)
        UIUtil.SetEnable(Me.lblZeiKojoChokaGakuNo, False, UIUtil.TextState.None)

        UIUtil.SetEnable(Me.lblChihoZeiKojoChokaGaku, False, UIUtil.TextState.None)
        UIUtil.SetEnable(Me.lblChihoZeiKojoChokaGakuNo, False, UIUtil.TextState.None)
    End Sub
    Private Sub SetKampuKinyuBankNameComboItems()
        ' Cleared first so that a repeated call does not list each bank twice.
        cboKampuKinyuBankName.Items.Clear()
        For Each BankRow As CmmKomonsakiBankData.M_CmmKomonsakiBankRow In ShinkokushoInputData.CmmKomonsakiBankData.M_CmmKomonsakiBank
            cboKampuKinyuBankName.Items.Add(New ComboItem(0, Nothing, BankRow.BankName, Nothing, BankRow.BankID))
        Next BankRow
    End Sub
    Private Sub SetCommonEventHandles()
        ' Plain numeric editors only need Validated; they have no override, so they get no Enter,
        ' Leave or override handlers.
        Dim N_NumericList() As JalnorexNumericEditor = {txtUriageKingaku, txtKazeiTochiRiekiGaku, txtHojinZeiTotalSoto, txtForeignShotokuKojoGaku, txtKasoKeiriKojoZei, txtKampuSeikyuZei, txtChihoForeignShotokuKojoGaku, txtChihoKasoKeiriKojoZei}
        For Each ctlNum As JalnorexNumericEditor In N_NumericList
            AddHandler ctlNum.Validated, New EventHandler(AddressOf numeric_Validated)
        Next
        Dim R_ComboEditorList() As JalnorexResultComboEditor = {cboHojinzeiShinkokusho, cboChihoHojinzeiShinkokusho, cboZeirishiho30Jo, cboZeirishiho33Jo2}
        For Each ctlCombo As JalnorexResultComboEditor In R_ComboEditorList
            AddHandler ctlCombo.Enter, New EventHandler(AddressOf resultCtrl_Enter)
            AddHandler ctlCombo.Leave, New EventHandler(AddressOf resultCtrl_Leave)
            ' Combo, phone and text result controls share the non-numeric override handler, which
            ' does not recalculate.
            AddHandler ctlCombo.OverWriteCheckedChanged, AddressOf resultNotNumeric_OverWriteCheckedChanged
        Next
        AddHandler txtTel.Enter, New EventHandler(AddressOf resultCtrl_Enter)
        AddHandler txtTel.Leave, New EventHandler(AddressOf resultCtrl_Leave)
        AddHandler txtTel.OverWriteCheckedChanged, AddressOf resultNotNumeric_OverWriteCheckedChanged

        Dim R_TextEditorList() As JalnorexResultTextEditor = {txtZeimushoName, txtNozeichiAddress1, txtNozeichiAddress2, txtHojinFurigana, txtHojinName, txtDaihyoshaFurigana, txtDaihyosha, txtDaihyoshaAddress1, txtDaihyoshaAddress2, txtJigyoShumokuName, txtJimushoName, txtZeirishiName}
        For Each ctlText As JalnorexResultTextEditor In R_TextEditorList
            AddHandler ctlText.Enter, New EventHandler(AddressOf resultCtrl_Enter)
            AddHandler ctlText.Leave, New EventHandler(AddressOf resultCtrl_Leave)
            AddHandler ctlText.OverWriteCheckedChanged, AddressOf resultNotNumeric_OverWriteCheckedChanged
        Next

        Dim HojinResultNumericEditorList() As JalnorexResultNumericEditor = {txtHojinZeiSpecialKojo, txtForeignZei, txtShotokuZeiKampuGaku, txtYokukiKurikoshiKesson, txtKampuSeikyuZeiSoto}
        SetResultNumericEditor(HojinResultNumericEditorList)

        Dim chihoHojinResultNumericEditorList() As JalnorexResultNumericEditor = {txtChihoKijunHojinZei, txtChihoForeignZei, txtChihoChukanHojinZei, txtChihoKampuZeiSoto}
        SetResultNumericEditor(chihoHojinResultNumericEditorList)

        ' Both furigana components feed one handler, which tells them apart by sender;
        ' SetCausesImeEvent ties each to its name text box.
        AddHandler Me.FuriganaHojinName.ResultString, AddressOf Furigana_ResultString
        AddHandler Me.FuriganaDaihyosha.ResultString, AddressOf Furigana_ResultString
        Me.FuriganaHojinName.SetCausesImeEvent(txtHojinName, True)
        Me.FuriganaDaihyosha.SetCausesImeEvent(txtDaihyosha, True)
    End Sub
    ''' <summary>
    ''' Result numeric editors get Enter, Leave, the numeric override handler and Validated, so an
    ''' edit to them recalculates just as it does for plain numeric editors.
    ''' </summary>
    Private Sub SetResultNumericEditor(resultNumericList() As JalnorexResultNumericEditor)
        For Each ctlResultNumText As JalnorexResultNumericEditor In resultNumericList
            AddHandler ctlResultNumText.Enter, New EventHandler(AddressOf resultCtrl_Enter)
            AddHandler ctlResultNumText.Leave, New EventHandler(AddressOf resultCtrl_Leave)
            AddHandler ctlResultNumText.OverWriteCheckedChanged, AddressOf resultNumeric_OverWriteCheckedChanged
            AddHandler ctlResultNumText.Validated, AddressOf numeric_Validated
        Next
    End Sub
    ''' <summary>
    ''' Searches only the direct children of searchCtrl (its Controls collection) for an exact name
    ''' match, so controls nested in inner containers are not found.
    ''' </summary>
    Private Sub SetControlEnable(searchCtrl As Control, targetList() As String, isEnable As Boolean)
        For Each target As String In targetList
            Dim findTarget = Function(ByVal ctl As Control) ctl.Name.Equals(target)
            Dim results As List(Of Control) = (From ctl As Control In searchCtrl.Controls Where findTarget(ctl)).ToList
            For Each ctl As Control In results.ToArray
                ' When disabling, override use is switched off as well. Enabling does not turn
                ' UseOverWrite back on.
                If TypeOf ctl Is JalnorexResultNumericEditor AndAlso Not isEnable Then
                    CType(ctl, JalnorexResultNumericEditor).UseOverWrite = False
                End If

                UIUtil.SetEnable(ctl, isEnable, UIUtil.TextState.None)
            Next
        Next
    End Sub


    ''' <summary>
    ''' The flag stays raised for all of the fill steps below, so handlers fired by these
    ''' assignments do not recalculate part-way through.
    ''' </summary>
    Private Sub SetData()
        IsSettingData = True
        HtsCommon.SetNValue(txtFromJigyoNendo, UserContext.Komonsaki.FromJigyoNendo)
        HtsCommon.SetNValue(txtToJigyoNendo, UserContext.Komonsaki.ToJigyoNendo)
        SetDataKomonsakiInfo()
        SetDataBasicInfo()
        SetDataB010Common()
        SetBeppyoData()
        SetDataB02()
        IsSettingData = False
    End Sub
    Private Sub SetDataKomonsakiInfo()
        With ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0)
            HtsCommon.SetNValue(Me.txtShihonkin, .NShihonkin)
            ' False shows 白色 and True shows 青色.
            If .AoiroShinkokuKbn = False Then
                Me.txtAoiroShinkokuKbn.DBValue = "白色"
            Else
                Me.txtAoiroShinkokuKbn.DBValue = "青色"
            End If
            HtsCommon.SetNValue(Me.txtSeiriCode, .NSeiriCode)

        End With
    End Sub
    ''' <summary>
    ''' Shows the interim calculation period's start and end dates from the basic info row.
    ''' </summary>
    Private Sub SetDataBasicInfo()
        With ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0)
            HtsCommon.SetNValue(Me.txtChukanCalcDateFrom, .NChukanCalcDateFrom)
            HtsCommon.SetNValue(Me.txtChukanCalcDateTo, .NChukanCalcDateTo)
        End With
    End Sub
End Class
