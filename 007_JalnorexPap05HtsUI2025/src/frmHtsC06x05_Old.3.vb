' Moves one row of the M_HtsC06x05 table between this form's text boxes and option buttons in both
' directions, using nowJigyoYoshikiKbn.editRow to pick the row. SetDataC06x05x copies the row's
' amounts onto the screen, and only on page selection or combo change does it also restore each
' box's result/input state and overwrite mark from the row's Kbn flags. PageSave reads the screen
' back through GetData and GetDataC06x05x, then calls CalcControlHtsC06x05_Old. GetDataC06x05x
' writes those same Kbn flags from the box states, so a display followed by a save keeps them.
' When the table is empty it builds a new row and appends it at the end.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsC06x05_Old
    Inherits frmHtsTreePageBase

#Region "SetData"
    ''' <summary>
    ''' 画面にデータをセットする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataC06x05x(ByVal isPageSelect As Boolean)

        ' Count is never negative, so each test is really "is empty". If either the C06x05 table
        ' or the Beppyo relation table has no rows, the method returns and leaves every control as
        ' it was. For example, with one C06x05 row but an empty relation table, nothing is shown.
        If 0 >= ShinkokushoInputData.HtsC06x05Data.M_HtsC06x05.Count _
           OrElse 0 >= ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation.Count Then
            Exit Sub
        End If

        Dim keisanLogic As HtsC06x05CalcLogicGW = New HtsC06x05CalcLogicGW

        ' editRow is used as a plain row index here, and again in GetDataC06x05x when the table
        ' already has rows. It therefore has to fall within the table's row range.
        With ShinkokushoInputData.HtsC06x05Data.M_HtsC06x05(nowJigyoYoshikiKbn.editRow)

            'データがある場合はセットする

            optIryoHojinShotokuKeisanSakuseiKbn0.Checked = Not .IryoHojinShotokuKeisanSakuseiKbn
            ' The two option buttons mirror one Boolean: option 0 is checked when the flag is
            ' False and option 1 when it is True. Only option 1 is read back when saving.
            optIryoHojinShotokuKeisanSakuseiKbn1.Checked = .IryoHojinShotokuKeisanSakuseiKbn

            '01
            HtsCommon.SetNValue(txt01ShotokuKobetsuShotoku, .NShotokuGaku)
            '28
            HtsCommon.SetNValue(txt28GaikokuJigyoKimatsuJugyoinsu, .NForeignKimatsuJugyosha)
            '02
            HtsCommon.SetNValue(txt02SonkinKobetsuKizokusonKingaku, .NKasanShotokuZeigaku)
            '29
            HtsCommon.SetNValue(txt29KimatsuSoJyugyoinsu, .NForeignKimatsuSoJugyosha)
            '03
            HtsCommon.SetNValue(txt03KasanBumpaiChoseiForeignGaku, .NKasanBumpaiChoseiForeignGaku)
            '03 “海外投資等損失準備金の取崩額”
            HtsCommon.SetNValue(txt03KaigaiToshiSonshitsuKuriire, .NKasanReserveKuriireGaku)
            '30
            HtsCommon.SetNValue(txt30GaikokuJigyoShotoku, .NForeignJigyoShotokuGaku)
            '04
            HtsCommon.SetNValue(txt04GaikokuhojinZei, .NKasanForeignZeigaku)
            '31
            HtsCommon.SetNValue(txt31KobutsuSanteiShotoku, .NSaikutsuSanteiShotokuGaku)
            '06
            HtsCommon.SetNValue(txt06ItenShisanJodoRieki, .NKasanItenShisanJotoRiekiGaku)
            '12
            HtsCommon.SetNValue(txt12TokuteiMokutekiToshihojinSonkinSannyu, .NGenzanTokuteiHojinHaitoGaku)
            '14
            HtsCommon.SetNValue(txt14HitekikakugoItenshisanJodoSonshitsu, .NGenzanItenShisanJotoSonshitsuGaku)
            '32
            HtsCommon.SetNValue(txt32SeisanhinShunyu, .NSaikutsuSeisanhinShunyuGaku)

            '07
            HtsCommon.SetNValue(txt07Shokei, .NKasanSubTotal)

            '08 “海外投資等損失準備金繰入額”
            HtsCommon.SetNValue(txt08KaigaiSonshitsuJunbikinReinyu, .NGenzanReserveReinyuGaku)
            '33
            HtsCommon.SetNValue(txt33KosanzeiKobutsuKakaku, .NSaikutsuKobutsuGaku)
            '09
            HtsCommon.SetNValue(txt09GaikokuJigyoGaikokuHojinzei, .NGenzanJigyoShotokuGaiForeignZeigaku)
            '34
            HtsCommon.SetNValue(txt34KobutsuShotoku, .NSaikutsuJigyoShotokuGaku)
            '10
            HtsCommon.SetNValue(txt10GaikokuJigyoGaikokuHojinZei, .NGenzanJigyoShotokuForeignZeigaku)
            '備考
            HtsCommon.SetNValue(txtBiko, .NBiko)
            '13
            HtsCommon.SetNValue(txt13TokuteiShintakuRiekiSonkinSannyu, .NGenzanTokuteiShintakuBumpaiGaku)

            '15
            HtsCommon.SetNValue(txt15Shokei, .NGenzanSubTotal)

            '16
            HtsCommon.SetNValue(txt16KariKei, .NKariTotal)
            '17
            HtsCommon.SetNValue(txt17GaikokuJigyoKizokuShotoku, .NForeignKizokuShotoku)

            ' Box states are reset only when a page is selected or the combo changes. Any other
            ' call refreshes the amounts but leaves whatever result/input state the box has at
            ' that moment. ForeignKizokuShotokuKbn True gives Result, and GetDataC06x05x writes
            ' True again for any state other than Input.
            If isPageSelect OrElse iscboSelectedIndexChanged Then
                If .ForeignKizokuShotokuKbn Then
                    UIUtil.SetResultTextState(txt17GaikokuJigyoKizokuShotoku, UIUtil.TextState.Result)
                Else
                    UIUtil.SetResultTextState(txt17GaikokuJigyoKizokuShotoku, UIUtil.TextState.Input)
                End If
            End If

            '18
            HtsCommon.SetNValue(txt18SaiKariKei, .NReKariTotal)
            '19
            HtsCommon.SetNValue(txt19RingyoShotoku, .NHikazeiRingyoShotokuGaku)
            '20
            HtsCommon.SetNValue(txt20KobutsuShotoku, .NHikazeiSaikutsuShotokuGaku)

            '21
            HtsCommon.SetNValue(txt21ShakaiHokenIryoShotoku, .NHikazeiIryoShotokuGaku)

            ' Same rule as item 17: HikazeiIryoShotokuGakuKbn True shows the box in Result state,
            ' and False leaves it open for input.
            If isPageSelect OrElse iscboSelectedIndexChanged Then
                If .HikazeiIryoShotokuGakuKbn Then
                    UIUtil.SetResultTextState(txt21ShakaiHokenIryoShotoku, UIUtil.TextState.Result)
                Else
                    UIUtil.SetResultTextState(txt21ShakaiHokenIryoShotoku, UIUtil.TextState.Input)
                End If
            End If

            '22
            HtsCommon.SetNValue(txt22NojiKumiaiHojinShotoku, .NHikazeiNogyoShotokuGaku)
            '23
            HtsCommon.SetNValue(txt23Shokei, .NHikazeiSubTotal)
            '24
            HtsCommon.SetNValue(txt24ShotokuKingakuSashihikiKei, .NSahihikiShotokuTotal)
            '25
            HtsCommon.SetNValue(txt25KurikoshiSonkinSaigaiSonkinTokiKojo, .NSaigaiKessonToukiKojoGaku)

            ' Same rule for item 25, driven by SaigaiKessonToukiKojoGakuKbn. GetDataC06x05x
            ' derives that flag back from this state.
            If isPageSelect OrElse iscboSelectedIndexChanged Then
                If .SaigaiKessonToukiKojoGakuKbn Then
                    UIUtil.SetResultTextState(txt25KurikoshiSonkinSaigaiSonkinTokiKojo, UIUtil.TextState.Result)
                Else
                    UIUtil.SetResultTextState(txt25KurikoshiSonkinSaigaiSonkinTokiKojo, UIUtil.TextState.Input)
                End If
            End If

            '26
            HtsCommon.SetNValue(txt26SaimuMenjoKessonTokiKojo, .NSaimuKessonToukiKojoGaku)

            ' Same rule for item 26, driven by SaimuKessonToukiKojoGakuKbn. GetDataC06x05x
            ' rebuilds the flag from the state set here.
            If isPageSelect OrElse iscboSelectedIndexChanged Then
                If .SaimuKessonToukiKojoGakuKbn Then
                    UIUtil.SetResultTextState(txt26SaimuMenjoKessonTokiKojo, UIUtil.TextState.Result)
                Else
                    UIUtil.SetResultTextState(txt26SaimuMenjoKessonTokiKojo, UIUtil.TextState.Input)
                End If
            End If

            '27
            HtsCommon.SetNValue(txt27ShotokuKingakuSashihikiKei, .NReSahihikiShotokuTotal)

            ' These eight amounts carry no item number and no state handling. They are copied on
            ' every call.
            HtsCommon.SetNValue(txtShinKoshoTankoSpecialKojo, .NShinKoshoTankoSpecialKojo)
            HtsCommon.SetNValue(txtNogyoKeieiJumbiKinSonkinsannyu, .NNogyoKeieiJumbiKinSonkinsannyu)
            HtsCommon.SetNValue(txtNoyochiAsshukuGakuSonkinsannyu, .NNoyochiAsshukuGakuSonkinsannyu)
            HtsCommon.SetNValue(txtKukoSeibiJumbiKinSonkinsannyu, .NKukoSeibiJumbiKinSonkinsannyu)
            HtsCommon.SetNValue(txtChubuKukoSeibiJumbiKinSonkinsannyu, .NChubuKukoSeibiJumbiKinSonkinsannyu)
            HtsCommon.SetNValue(txtSaitoshiJumbiKinSonkinsannyu, .NSaitoshiJumbiKinSonkinsannyu)
            HtsCommon.SetNValue(txtTokubetsuJigyoEkikinsannyu, .NTokubetsuJigyoEkikinsannyu)
            HtsCommon.SetNValue(txtTokubetsuJigyoSonkinsannyu, .NTokubetsuJigyoSonkinsannyu)

            HtsCommon.SetNValue(txtShotokuTotal, .NShotokuTotal)

            ' Overwrite marks are restored only on page selection or combo change. Each Kbn flag
            ' is later written back from the matching box's IsOverWrite property at the end of
            ' GetDataC06x05x, so the pairs must stay matched.
            If isPageSelect OrElse iscboSelectedIndexChanged Then
                SetIsOverWrite(txt01ShotokuKobetsuShotoku, .ShotokuGakuKbn)
                SetIsOverWrite(txt07Shokei, .KasanSubTotalKbn)
                SetIsOverWrite(txt15Shokei, .GenzanSubTotalKbn)
                SetIsOverWrite(txt16KariKei, .KariTotalKbn)
                SetIsOverWrite(txt18SaiKariKei, .ReKariTotalKbn)
                SetIsOverWrite(txt20KobutsuShotoku, .HikazeiSaikutsuShotokuGakuKbn)
                SetIsOverWrite(txt23Shokei, .HikazeiSubTotalKbn)
                SetIsOverWrite(txt24ShotokuKingakuSashihikiKei, .SahihikiShotokuTotalKbn)
                SetIsOverWrite(txt27ShotokuKingakuSashihikiKei, .ReSahihikiShotokuTotalKbn)
                SetIsOverWrite(txtShotokuTotal, .ShotokuTotalKbn)
            End If

        End With

    End Sub
#End Region

#Region "GetData"
    ''' <summary>
    ''' GetData runs before CalcControlHtsC06x05_Old, so the calculation works on values just read
    ''' from the screen. Any exception from either call is caught and shown as an error message
    ''' instead of propagating.
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean
        Try
            ' With no input data loaded, nothing is read or calculated.
            If Not (ShinkokushoInputData Is Nothing) Then
                GetData()
                CalcControlHtsC06x05_Old()
            End If

        Catch ex As Exception
            ' The raw message and the exception are both handed to HtsCommon.GetErrorMessage. The
            ' text it builds is shown with an OK button and an error icon.
            Dim msg As String = ex.Message
            ' DBアクセスエラー
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), _
                                    MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Function
    Private Sub GetData()

        ' While IsSettingData is True the controls are being filled. Reading them back at that
        ' point would copy half-set values into the row, so the read is skipped.
        If IsSettingData Then Exit Sub

        GetDataC06x05x()
    End Sub
    Private Sub GetDataC06x05x()

        Dim data As HtsC06x05Data.M_HtsC06x05Row

        ' An empty table gets a fresh row stamped with the office and client IDs from UserContext.
        ' The row is attached only after all fields are filled. Otherwise the existing editRow row
        ' is changed in place.
        If ShinkokushoInputData.HtsC06x05Data.M_HtsC06x05.Count = 0 Then
            data = ShinkokushoInputData.HtsC06x05Data.M_HtsC06x05.NewM_HtsC06x05Row
            data.JimushoID = UserContext.JimushoID
            data.NaibuID = UserContext.Komonsaki.NaibuID
        Else
            data = ShinkokushoInputData.HtsC06x05Data.M_HtsC06x05(nowJigyoYoshikiKbn.editRow)
        End If

        With data

            ' Only option 1 is consulted: checked means True, anything else means False.
            .IryoHojinShotokuKeisanSakuseiKbn = optIryoHojinShotokuKeisanSakuseiKbn1.Checked

            .NShotokuGaku = HtsCommon.GetNValue(txt01ShotokuKobetsuShotoku)

            '02
            If Not txt02SonkinKobetsuKizokusonKingaku.ReadOnly Then
                ' A read-only box leaves the stored amount untouched, so a value computed or
                ' loaded elsewhere is not replaced by what the screen shows. Items 03, 06, 08, 09,
                ' 14 and the special deduction use the same guard.
                .NKasanShotokuZeigaku = HtsCommon.GetNValue(txt02SonkinKobetsuKizokusonKingaku)
            End If

            .NKasanBumpaiChoseiForeignGaku = HtsCommon.GetNValue(txt03KasanBumpaiChoseiForeignGaku)
            '03 “海外投資等損失準備金の取崩額”
            If Not txt03KaigaiToshiSonshitsuKuriire.ReadOnly Then
                .NKasanReserveKuriireGaku = HtsCommon.GetNValue(txt03KaigaiToshiSonshitsuKuriire)
            End If
            .NKasanForeignZeigaku = HtsCommon.GetNValue(txt04GaikokuhojinZei)
            If Not txt06ItenShisanJodoRieki.ReadOnly Then
                .NKasanItenShisanJotoRiekiGaku = HtsCommon.GetNValue(txt06ItenShisanJodoRieki)
            End If

            .NKasanSubTotal = HtsCommon.GetNValue(txt07Shokei)

            '08 “海外投資等損失準備金繰入額”
            If Not txt08KaigaiSonshitsuJunbikinReinyu.ReadOnly Then
                .NGenzanReserveReinyuGaku = HtsCommon.GetNValue(txt08KaigaiSonshitsuJunbikinReinyu)
            End If
            '09
            If Not txt09GaikokuJigyoGaikokuHojinzei.ReadOnly Then
                .NGenzanJigyoShotokuGaiForeignZeigaku = HtsCommon.GetNValue(txt09GaikokuJigyoGaikokuHojinzei)
            End If
            .NGenzanJigyoShotokuForeignZeigaku = HtsCommon.GetNValue(txt10GaikokuJigyoGaikokuHojinZei)
            .NGenzanTokuteiHojinHaitoGaku = HtsCommon.GetNValue(txt12TokuteiMokutekiToshihojinSonkinSannyu)
            .NGenzanTokuteiShintakuBumpaiGaku = HtsCommon.GetNValue(txt13TokuteiShintakuRiekiSonkinSannyu)
            '14
            If Not txt14HitekikakugoItenshisanJodoSonshitsu.ReadOnly Then
                .NGenzanItenShisanJotoSonshitsuGaku = HtsCommon.GetNValue(txt14HitekikakugoItenshisanJodoSonshitsu)
            End If

            ' Subtotals and totals are taken from the screen unless the box is Disabled. In Input
            ' or Result state the shown value replaces the stored one. In Disabled state the row
            ' keeps its earlier value.
            If UIUtil.GetResultTextState(txt15Shokei) <> UIUtil.TextState.Disabled Then

                .NGenzanSubTotal = HtsCommon.GetNValue(txt15Shokei)

            End If

            If UIUtil.GetResultTextState(txt16KariKei) <> UIUtil.TextState.Disabled Then

                .NKariTotal = HtsCommon.GetNValue(txt16KariKei)

            End If

            .NForeignKizokuShotoku = HtsCommon.GetNValue(txt17GaikokuJigyoKizokuShotoku)

            If UIUtil.GetResultTextState(txt18SaiKariKei) <> UIUtil.TextState.Disabled Then

                .NReKariTotal = HtsCommon.GetNValue(txt18SaiKariKei)

            End If

            .NHikazeiRingyoShotokuGaku = HtsCommon.GetNValue(txt19RingyoShotoku)

            If UIUtil.GetResultTextState(txt20KobutsuShotoku) <> UIUtil.TextState.Disabled Then

                .NHikazeiSaikutsuShotokuGaku = HtsCommon.GetNValue(txt20KobutsuShotoku)

            End If
            '21
            .HikazeiIryoShotokuGakuKbn = (UIUtil.GetResultTextState(txt21ShakaiHokenIryoShotoku) <> UIUtil.TextState.Input)
            ' The flag just above is True for any state other than Input, so a Disabled box counts
            ' as a result field too. The amount itself is taken whatever the state.
            .NHikazeiIryoShotokuGaku = HtsCommon.GetNValue(txt21ShakaiHokenIryoShotoku)

            .NHikazeiNogyoShotokuGaku = HtsCommon.GetNValue(txt22NojiKumiaiHojinShotoku)

            If UIUtil.GetResultTextState(txt23Shokei) <> UIUtil.TextState.Disabled Then

                .NHikazeiSubTotal = HtsCommon.GetNValue(txt23Shokei)

            End If

            If UIUtil.GetResultTextState(txt24ShotokuKingakuSashihikiKei) <> UIUtil.TextState.Disabled Then

                .NSahihikiShotokuTotal = HtsCommon.GetNValue(txt24ShotokuKingakuSashihikiKei)

            End If

            '25
            .SaigaiKessonToukiKojoGakuKbn = txt25KurikoshiSonkinSaigaiSonkinTokiKojo.IsOverWrite
            ' The IsOverWrite value assigned just above is replaced later in this method by the
            ' Input/Result test. The stored flag therefore ends up following the box's text state.
            .NSaigaiKessonToukiKojoGaku = HtsCommon.GetNValue(txt25KurikoshiSonkinSaigaiSonkinTokiKojo)
            '26
            .SaimuKessonToukiKojoGakuKbn = txt26SaimuMenjoKessonTokiKojo.IsOverWrite
            ' The flag from IsOverWrite set just above is overwritten by the state test that
            ' follows.
            .NSaimuKessonToukiKojoGaku = HtsCommon.GetNValue(txt26SaimuMenjoKessonTokiKojo)

            ' Input state means the user typed the amount, so the flag is False. Result or
            ' Disabled makes it True, which SetDataC06x05x turns back into Result state.
            If UIUtil.GetResultTextState(txt26SaimuMenjoKessonTokiKojo) = UIUtil.TextState.Input Then
                .SaimuKessonToukiKojoGakuKbn = False
            Else
                .SaimuKessonToukiKojoGakuKbn = True
            End If

            If UIUtil.GetResultTextState(txt27ShotokuKingakuSashihikiKei) <> UIUtil.TextState.Disabled Then

                .NReSahihikiShotokuTotal = HtsCommon.GetNValue(txt27ShotokuKingakuSashihikiKei)

            End If

            ' The special deduction is read only while its box is editable; otherwise the stored
            ' value stays.
            If Not txtShinKoshoTankoSpecialKojo.ReadOnly Then
                .NShinKoshoTankoSpecialKojo = HtsCommon.GetNValue(txtShinKoshoTankoSpecialKojo)

            End If

            ' These seven amounts are read with no ReadOnly or state check, so whatever the boxes
            ' show is always stored.
            .NNogyoKeieiJumbiKinSonkinsannyu = HtsCommon.GetNValue(txtNogyoKeieiJumbiKinSonkinsannyu)
            .NNoyochiAsshukuGakuSonkinsannyu = HtsCommon.GetNValue(txtNoyochiAsshukuGakuSonkinsannyu)
            .NKukoSeibiJumbiKinSonkinsannyu = HtsCommon.GetNValue(txtKukoSeibiJumbiKinSonkinsannyu)
            .NChubuKukoSeibiJumbiKinSonkinsannyu = HtsCommon.GetNValue(txtChubuKukoSeibiJumbiKinSonkinsannyu)
            .NSaitoshiJumbiKinSonkinsannyu = HtsCommon.GetNValue(txtSaitoshiJumbiKinSonkinsannyu)
            .NTokubetsuJigyoEkikinsannyu = HtsCommon.GetNValue(txtTokubetsuJigyoEkikinsannyu)
            .NTokubetsuJigyoSonkinsannyu = HtsCommon.GetNValue(txtTokubetsuJigyoSonkinsannyu)

            If UIUtil.GetResultTextState(txtShotokuTotal) <> UIUtil.TextState.Disabled Then

                .NShotokuTotal = HtsCommon.GetNValue(txtShotokuTotal)

            End If

            ' Employee counts and items 31 to 33 are read unconditionally. Items 30 and 34 are
            ' displayed by SetDataC06x05x but not read back here, so their stored values stay as
            ' they are.
            .NForeignKimatsuJugyosha = HtsCommon.GetNValue(txt28GaikokuJigyoKimatsuJugyoinsu)
            .NForeignKimatsuSoJugyosha = HtsCommon.GetNValue(txt29KimatsuSoJyugyoinsu)
            .NSaikutsuSanteiShotokuGaku = HtsCommon.GetNValue(txt31KobutsuSanteiShotoku)
            .NSaikutsuSeisanhinShunyuGaku = HtsCommon.GetNValue(txt32SeisanhinShunyu)
            .NSaikutsuKobutsuGaku = HtsCommon.GetNValue(txt33KosanzeiKobutsuKakaku)

            ' This is the final value of SaigaiKessonToukiKojoGakuKbn: False only when the box is
            ' in Input state.
            If UIUtil.GetResultTextState(txt25KurikoshiSonkinSaigaiSonkinTokiKojo) = UIUtil.TextState.Input Then
                .SaigaiKessonToukiKojoGakuKbn = False
            Else
                .SaigaiKessonToukiKojoGakuKbn = True
            End If

            ' ForeignKizokuShotokuKbn is True unless item 17 is in Input state. SetDataC06x05x
            ' maps True back to Result state.
            If UIUtil.GetResultTextState(txt17GaikokuJigyoKizokuShotoku) = UIUtil.TextState.Input Then
                .ForeignKizokuShotokuKbn = False
            Else
                .ForeignKizokuShotokuKbn = True
            End If

            ' Each box's overwrite mark goes into the same Kbn flag that SetIsOverWrite reads when
            ' the page is shown again.
            .ShotokuGakuKbn = txt01ShotokuKobetsuShotoku.IsOverWrite
            .KasanSubTotalKbn = txt07Shokei.IsOverWrite
            .GenzanSubTotalKbn = txt15Shokei.IsOverWrite
            .KariTotalKbn = txt16KariKei.IsOverWrite
            .ReKariTotalKbn = txt18SaiKariKei.IsOverWrite
            .HikazeiSaikutsuShotokuGakuKbn = txt20KobutsuShotoku.IsOverWrite
            .HikazeiSubTotalKbn = txt23Shokei.IsOverWrite
            .SahihikiShotokuTotalKbn = txt24ShotokuKingakuSashihikiKei.IsOverWrite
            .ReSahihikiShotokuTotalKbn = txt27ShotokuKingakuSashihikiKei.IsOverWrite
            .ShotokuTotalKbn = txtShotokuTotal.IsOverWrite

            ' The remarks box is read through the same GetNValue helper as the amounts.
            .NBiko = HtsCommon.GetNValue(txtBiko)

        End With

        ' The count is still zero only when a new row was built above, because that row is not yet
        ' in the table. For example, the first save on an empty table appends one row, and later
        ' saves edit the editRow row instead.
        If ShinkokushoInputData.HtsC06x05Data.M_HtsC06x05.Count = 0 Then

            ShinkokushoInputData.HtsC06x05Data.M_HtsC06x05.AddM_HtsC06x05Row(data)

        End If

    End Sub
#End Region


End Class
