' Handles the events of a form page that edits numeric amounts and recalculates them through
' CalcBeppyoHtsC06x05 when an input editor is validated after an edit, when a result editor
' switches into overwrite, or when an option button is checked. F5 toggles overwrite on the
' focused result editor, and function keys are enabled on entering an editor and disabled on
' leaving it. When the page is selected, PageAfterSelect recalculates all data and sets result
' states, enabled states and formats from the relation and basic-info data. It then loads values
' through SetData, and PageBeforeSelect saves them. IsSettingData and isPageAfterSelect are shared
' with the handlers so that changes made while loading start no recalculation.
' nowJigyoYoshikiKbn.editRow tracks which data row the combo box currently shows.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.MultiRow
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsC06x05
    Inherits frmHtsTreePageBase

#Region "全体の制御"

    ''' <summary>
    ''' Select Case True runs only the first Case whose condition is True, so one key press flips
    ''' IsOverWrite on at most one editor. Nothing happens when F5 is disabled or focus is on a
    ''' control not listed.
    ''' </summary>
    Private Sub frmHtsC06x05_F5KeyDown() Handles Me.F5KeyDown
        If Not UclBaseFunction.F5Enabled Then Return
        Select Case True
            Case txt01ShotokuKobetsuShotoku.Focused
                txt01ShotokuKobetsuShotoku.IsOverWrite = Not txt01ShotokuKobetsuShotoku.IsOverWrite
            Case txt25KurikoshiSonkinSaigaiSonkinTokiKojo.Focused
                txt25KurikoshiSonkinSaigaiSonkinTokiKojo.IsOverWrite = Not txt25KurikoshiSonkinSaigaiSonkinTokiKojo.IsOverWrite
            Case txt17GaikokuJigyoKizokuShotoku.Focused
                txt17GaikokuJigyoKizokuShotoku.IsOverWrite = Not txt17GaikokuJigyoKizokuShotoku.IsOverWrite
            Case txt26SaimuMenjoKessonTokiKojo.Focused
                txt26SaimuMenjoKessonTokiKojo.IsOverWrite = Not txt26SaimuMenjoKessonTokiKojo.IsOverWrite
            Case txt07Shokei.Focused
                txt07Shokei.IsOverWrite = Not txt07Shokei.IsOverWrite
            Case txt15Shokei.Focused
                txt15Shokei.IsOverWrite = Not txt15Shokei.IsOverWrite
            Case txt16KariKei.Focused
                txt16KariKei.IsOverWrite = Not txt16KariKei.IsOverWrite
            Case txt18SaiKariKei.Focused
                txt18SaiKariKei.IsOverWrite = Not txt18SaiKariKei.IsOverWrite
            Case txt20KobutsuShotoku.Focused
                txt20KobutsuShotoku.IsOverWrite = Not txt20KobutsuShotoku.IsOverWrite
            Case txt21ShakaiHokenIryoShotoku.Focused
                txt21ShakaiHokenIryoShotoku.IsOverWrite = Not txt21ShakaiHokenIryoShotoku.IsOverWrite
            Case txt23Shokei.Focused
                txt23Shokei.IsOverWrite = Not txt23Shokei.IsOverWrite
            Case txt24ShotokuKingakuSashihikiKei.Focused
                txt24ShotokuKingakuSashihikiKei.IsOverWrite = Not txt24ShotokuKingakuSashihikiKei.IsOverWrite
            Case txt27ShotokuKingakuSashihikiKei.Focused
                txt27ShotokuKingakuSashihikiKei.IsOverWrite = Not txt27ShotokuKingakuSashihikiKei.IsOverWrite
            Case txtShotokuTotal.Focused
                txtShotokuTotal.IsOverWrite = Not txtShotokuTotal.IsOverWrite
        End Select
    End Sub

    ''' <summary>
    ''' These four editors enable the function keys on every entry, whatever their state, unlike the
    ''' result editors below, which check their state first.
    ''' </summary>
    Private Sub txt25KurikoshiSonkinSaigaiSonkinTokiKojo_Enter(sender As Object, e As System.EventArgs) Handles txt25KurikoshiSonkinSaigaiSonkinTokiKojo.Enter, txt17GaikokuJigyoKizokuShotoku.Enter, txt26SaimuMenjoKessonTokiKojo.Enter, txt21ShakaiHokenIryoShotoku.Enter
        EnabledFunction()
    End Sub

    ''' <summary>
    ''' Pairs with the Enter handler above so the function keys are turned off again once focus
    ''' leaves these editors.
    ''' </summary>
    Private Sub txt25KurikoshiSonkinSaigaiSonkinTokiKojo_Leave(sender As Object, e As System.EventArgs) Handles txt25KurikoshiSonkinSaigaiSonkinTokiKojo.Leave, txt17GaikokuJigyoKizokuShotoku.Leave, txt26SaimuMenjoKessonTokiKojo.Leave, txt21ShakaiHokenIryoShotoku.Leave
        DisabledFunction()
    End Sub

#End Region

#Region "行ありの行制御"

    Private Sub ResultEditorByJigyoYoshikiKbnAndDenkiKyokyuGyoKbn_Enter(sender As System.Object, e As System.EventArgs) Handles txt01ShotokuKobetsuShotoku.Enter, txt07Shokei.Enter, txt16KariKei.Enter, txt15Shokei.Enter, txt18SaiKariKei.Enter, txt20KobutsuShotoku.Enter, txt24ShotokuKingakuSashihikiKei.Enter, txt27ShotokuKingakuSashihikiKei.Enter, txt23Shokei.Enter, txtShotokuTotal.Enter
        ' DirectCast throws if any control in the Handles list is not a
        ' JalnorexResultNumericEditor.
        Dim txt As JalnorexResultNumericEditor = DirectCast(sender, JalnorexResultNumericEditor)
        '計算結果項目の場合
        If UIUtil.GetResultTextState(txt) = UIUtil.TextState.Overwriting OrElse _
            UIUtil.GetResultTextState(txt) = UIUtil.TextState.Manual Then
            ' An editor in any other state leaves the function keys as they were on entry.
            EnabledFunction()
        End If
    End Sub

    Private Sub ResultEditorByJigyoYoshikiKbnAndDenkiKyokyuGyoKbn_Leave(sender As System.Object, e As System.EventArgs) Handles txt01ShotokuKobetsuShotoku.Leave, txt07Shokei.Leave, txt16KariKei.Leave, txt15Shokei.Leave, txt18SaiKariKei.Leave, txt20KobutsuShotoku.Leave, txt24ShotokuKingakuSashihikiKei.Leave, txt27ShotokuKingakuSashihikiKei.Leave, txt23Shokei.Leave, txtShotokuTotal.Leave
        ' Runs on every exit, even when Enter did not enable anything, so leaving any of these
        ' editors turns the function keys off.
        DisabledFunction()
    End Sub

    Private Sub txt21ShakaiHokenIryoShotoku_OverWriteCheckedChanged() Handles txt21ShakaiHokenIryoShotoku.OverWriteCheckedChanged
        Try
            ' IsSettingData is True while SetData writes values, so state changes made by loading
            ' are ignored here.
            If IsSettingData Then Return

            ' Only a switch into Overwriting recalculates; switching back out of it does not start
            ' a recalculation in this handler.
            If UIUtil.GetResultTextState(Me.txt21ShakaiHokenIryoShotoku) = UIUtil.TextState.Overwriting Then
                Me.CalcBeppyoHtsC06x05()
            End If

        Catch ex As Exception
            ' A failure in the recalculation is shown in a message box instead of propagating out
            ' of the event.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub txt25KurikoshiSonkinSaigaiSonkinTokiKojo_OverWriteCheckedChanged() Handles txt25KurikoshiSonkinSaigaiSonkinTokiKojo.OverWriteCheckedChanged
        Try
            ' Same rule as the txt21 handler: ignored while loading, and recalculation only when
            ' the new state is Overwriting.
            If IsSettingData Then Return

            If UIUtil.GetResultTextState(Me.txt25KurikoshiSonkinSaigaiSonkinTokiKojo) = UIUtil.TextState.Overwriting Then
                Me.CalcBeppyoHtsC06x05()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    Private Sub txt26SaimuMenjoKessonTokiKojo_OverWriteCheckedChanged() Handles txt26SaimuMenjoKessonTokiKojo.OverWriteCheckedChanged
        Try
            ' Same rule as the txt21 handler: ignored while loading, and recalculation only when
            ' the new state is Overwriting.
            If IsSettingData Then Return

            If UIUtil.GetResultTextState(Me.txt26SaimuMenjoKessonTokiKojo) = UIUtil.TextState.Overwriting Then
                Me.CalcBeppyoHtsC06x05()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub txt17GaikokuJigyoKizokuShotoku_OverWriteCheckedChanged() Handles txt17GaikokuJigyoKizokuShotoku.OverWriteCheckedChanged
        Try
            ' Same rule as the txt21 handler: ignored while loading, and recalculation only when
            ' the new state is Overwriting.
            If IsSettingData Then Return

            If UIUtil.GetResultTextState(Me.txt17GaikokuJigyoKizokuShotoku) = UIUtil.TextState.Overwriting Then
                Me.CalcBeppyoHtsC06x05()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Shared by ten result editors and given no sender, so it reads the state of Me.ActiveControl,
    ''' the control with focus. F5 only toggles the focused editor, so the two match for toggles
    ''' made with the key.
    ''' </summary>
    Private Sub ResultEditorByJigyoYoshikiKbnAndDenkiKyokyuGyoKbn_O_OverWriteCheckedChanged() Handles txt01ShotokuKobetsuShotoku.OverWriteCheckedChanged, txt07Shokei.OverWriteCheckedChanged, txt16KariKei.OverWriteCheckedChanged, _
        txt15Shokei.OverWriteCheckedChanged, txt18SaiKariKei.OverWriteCheckedChanged, _
        txt20KobutsuShotoku.OverWriteCheckedChanged, txt27ShotokuKingakuSashihikiKei.OverWriteCheckedChanged, _
        txt24ShotokuKingakuSashihikiKei.OverWriteCheckedChanged, txt23Shokei.OverWriteCheckedChanged, _
        txtShotokuTotal.OverWriteCheckedChanged
        Try
            ' Also idle while PageAfterSelect runs, because that method sets the result states of
            ' these editors itself.
            If IsSettingData OrElse Me.isPageAfterSelect Then Return

            If UIUtil.GetResultTextState(Me.ActiveControl) = UIUtil.TextState.Overwriting Then
                Me.CalcBeppyoHtsC06x05()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "行なしの行制御"

    Private Sub cboJigyoYoshikiKbn_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboJigyoYoshikiKbn.SelectedIndexChanged
        ' Marks a combo switch as in progress for the length of this handler; it is reset at the
        ' end.
        iscboSelectedIndexChanged = True

        ' GetData runs while editRow still holds the previous index, and is skipped while editRow
        ' is -1 and during PageAfterSelect. Example: moving from index 0 to 1 calls GetData with
        ' editRow 0, then editRow becomes 1 before SetData(False).
        If Me.nowJigyoYoshikiKbn.editRow >= 0 AndAlso Me.isPageAfterSelect = False Then
            Me.GetData()
        End If

        Me.nowJigyoYoshikiKbn.editRow = Me.cboJigyoYoshikiKbn.SelectedIndex

        ' SetData raises IsSettingData, so values written for the new row do not trigger the
        ' overwrite handlers' recalculation.
        Me.SetData(False)
        iscboSelectedIndexChanged = False
    End Sub

#End Region

#Region "連動データ制御"
    ''' <summary>
    ''' Handles both plain input editors and the result editors, so any validated change on the page
    ''' leads to the same full recalculation.
    ''' </summary>
    Private Sub txtInput_Validated(sender As System.Object, e As System.EventArgs) Handles txt25KurikoshiSonkinSaigaiSonkinTokiKojo.Validated, txt12TokuteiMokutekiToshihojinSonkinSannyu.Validated, txt33KosanzeiKobutsuKakaku.Validated, txt32SeisanhinShunyu.Validated, txt31KobutsuSanteiShotoku.Validated, txt29KimatsuSoJyugyoinsu.Validated, txt28GaikokuJigyoKimatsuJugyoinsu.Validated, txt22NojiKumiaiHojinShotoku.Validated, txt19RingyoShotoku.Validated, txt13TokuteiShintakuRiekiSonkinSannyu.Validated, txt08KaigaiSonshitsuJunbikinReinyu.Validated, txt10GaikokuJigyoGaikokuHojinZei.Validated, txt04GaikokuhojinZei.Validated, txt09GaikokuJigyoGaikokuHojinzei.Validated, txt02SonkinKobetsuKizokusonKingaku.Validated, txt03KaigaiToshiSonshitsuKuriire.Validated, txt01ShotokuKobetsuShotoku.Validated, txt17GaikokuJigyoKizokuShotoku.Validated, txtSaitoshiJumbiKinSonkinsannyu.Validated, txtKukoSeibiJumbiKinSonkinsannyu.Validated, txtChubuKukoSeibiJumbiKinSonkinsannyu.Validated, txt26SaimuMenjoKessonTokiKojo.Validated, txt03KasanBumpaiChoseiForeignGaku.Validated, txtTokubetsuJigyoEkikinsannyu.Validated, txtTokubetsuJigyoSonkinsannyu.Validated, txt07Shokei.Validated, txt16KariKei.Validated, txt15Shokei.Validated, txt18SaiKariKei.Validated, txt20KobutsuShotoku.Validated, txt27ShotokuKingakuSashihikiKei.Validated, txt24ShotokuKingakuSashihikiKei.Validated, txt23Shokei.Validated, txtShotokuTotal.Validated, txt21ShakaiHokenIryoShotoku.Validated

        Dim txt As JalnorexNumericEditor

        ' Every control listed in Handles, the result editors included, must be a
        ' JalnorexNumericEditor, or DirectCast throws.
        txt = DirectCast(sender, JalnorexNumericEditor)

        ' Modified is cleared after recalculating so that a later Validated with no new edit does
        ' nothing. Example: typing 100 and tabbing out recalculates once, and tabbing through the
        ' editor again does not.
        If txt.Modified = True Then
            CalcBeppyoHtsC06x05()
            txt.Modified = False
        End If

    End Sub


    ''' <summary>
    ''' These five editors are the ones PageAfterSelect enables or disables by the linkage flag.
    ''' They pass themselves to CalcBeppyoRendoKbnHtsC06x05 instead of the plain recalculation.
    ''' </summary>
    Private Sub txtInputRendoKbn_Validated(sender As System.Object, e As System.EventArgs) Handles txt06ItenShisanJodoRieki.Validated, txt14HitekikakugoItenshisanJodoSonshitsu.Validated, txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu.Validated, txtShinKoshoTankoSpecialKojo.Validated, txtPatentJotoSpecialKojoSogaku.Validated

        Dim txt As JalnorexNumericEditor
        txt = DirectCast(sender, JalnorexNumericEditor)

        If txt.Modified = True Then

            CalcBeppyoRendoKbnHtsC06x05(txt)
            ' Cleared for the same reason as in txtInput_Validated: one recalculation per edit.
            txt.Modified = False
        End If

    End Sub

#End Region


    Private ReadOnly Property ShinkokushoInputData As HtsShinkokushoInputData
        Get
            ' DirectCast gives Nothing when HtsData is Nothing and throws InvalidCastException
            ' when it holds another type. PageAfterSelect checks for Nothing before using the
            ' result.
            Return DirectCast(HtsData, HtsShinkokushoInputData)
        End Get
    End Property

    Private Sub frmHtsC06x05_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' -1 means no row has been shown yet, so a SelectedIndexChanged raised before then skips
        ' GetData.
        Me.nowJigyoYoshikiKbn.editRow = -1
        Me.SetCboJigyoYoshikiKbn()

    End Sub

    Private Sub optIryoHojinShotokuKeisanSakuseiKbn_CheckedChanged(sender As Object, e As EventArgs) Handles optIryoHojinShotokuKeisanSakuseiKbn0.CheckedChanged, optIryoHojinShotokuKeisanSakuseiKbn1.CheckedChanged
        Try
            Dim optIryoHojinShotokuKeisanKbn As JalnorexRadioButton = DirectCast(sender, JalnorexRadioButton)

            If IsSettingData = False Then
                ' Only an event from a button that is now checked recalculates, so the unchecking
                ' side of a switch adds no second run. Loading through SetData is skipped via
                ' IsSettingData.
                If optIryoHojinShotokuKeisanKbn.Checked = True Then
                    Me.CalcBeppyoHtsC06x05()
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#Region "PageBase"

    Protected Overrides Sub PageAfterSelect()
        ' ret is never changed, so X Xor ret equals Not X below: a stored flag of True is passed
        ' as False, and False as True.
        Dim ret As Boolean = True
        Try
            ' Set first so the shared result-editor overwrite handler and the combo handler's
            ' GetData stay idle while states and data are reset here.
            Me.isPageAfterSelect = True

            ' The state and data work runs only when the input data, this page's data and the
            ' relation data all exist. SetF9KeyEnable and the focus move still run otherwise.
            If Not Me.ShinkokushoInputData Is Nothing AndAlso Not Me.ShinkokushoInputData.HtsC06x05Data Is Nothing AndAlso Not Me.ShinkokushoInputData.HtsBeppyoRelationData Is Nothing Then
                ' The whole input data is recalculated before any flag or value is read from it
                ' for this page.
                HtsCommon.CalcHtsAllNoLimitCheck(Me.UserContext, Me.ShinkokushoInputData)

                ' Only the first relation row is read, and its HojinKojinRendoKbn decides enabling
                ' and formats for the rest of this block.
                If 0 < Me.ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation.Count Then
                    Dim BeppyoRelation As HtsBeppyoRelationData.M_HtsBeppyoRelationRow = Me.ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0)

                    ' With linkage on, txt01 takes its state from the stored row flag and the
                    ' dependent editors get Enable. With it off, those editors get Disable.
                    If BeppyoRelation.HojinKojinRendoKbn Then
                        ' txt01, txt02 and txt09 are touched only when JigyoYoshikiKbn is "1" and
                        ' DenkiKyokyuGyoKbn is True; otherwise they keep their current states.
                        If Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn.Equals("1") AndAlso _
                                Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).DenkiKyokyuGyoKbn = True Then

                            ' This indexes the row chosen by nowJigyoYoshikiKbn.editRow. With no row
                            ' to read, True is passed instead, as for the three editors below.
                            If 0 < Me.ShinkokushoInputData.HtsC06x05Data.M_HtsC06x05.Count AndAlso 0 <= nowJigyoYoshikiKbn.editRow Then
                                HtsCommon.SetResultStateKbn(Me.txt01ShotokuKobetsuShotoku, Me.ShinkokushoInputData.HtsC06x05Data.M_HtsC06x05(nowJigyoYoshikiKbn.editRow).ShotokuGakuKbn Xor ret, False, False)
                            Else
                                HtsCommon.SetResultStateKbn(Me.txt01ShotokuKobetsuShotoku, True, False, False)
                            End If

                            UIUtil.SetEnable(Me.txt02SonkinKobetsuKizokusonKingaku, True, UIUtil.TextState.Enable)

                            UIUtil.SetEnable(Me.txt09GaikokuJigyoGaikokuHojinzei, True, UIUtil.TextState.Enable)
                        End If

                        UIUtil.SetEnable(Me.txt06ItenShisanJodoRieki, True, UIUtil.TextState.Enable)
                        UIUtil.SetEnable(Me.txt14HitekikakugoItenshisanJodoSonshitsu, True, UIUtil.TextState.Enable)
                        UIUtil.SetEnable(Me.txtShinKoshoTankoSpecialKojo, True, UIUtil.TextState.Enable)
                        UIUtil.SetEnable(Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu, True, UIUtil.TextState.Enable)
                        UIUtil.SetEnable(Me.txtPatentJotoSpecialKojoSogaku, True, UIUtil.TextState.Enable)

                    Else 'Not BeppyoRelation.HojinKojinRendoKbn

                        If Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn.Equals("1") AndAlso _
                                Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).DenkiKyokyuGyoKbn = True Then

                            ' Without linkage, txt01 gets False, True, False whatever the row flag
                            ' holds.
                            HtsCommon.SetResultStateKbn(Me.txt01ShotokuKobetsuShotoku, False, True, False)

                            UIUtil.SetEnable(Me.txt02SonkinKobetsuKizokusonKingaku, True, UIUtil.TextState.Disable)

                            UIUtil.SetEnable(Me.txt09GaikokuJigyoGaikokuHojinzei, True, UIUtil.TextState.Disable)
                        End If

                        UIUtil.SetEnable(Me.txt06ItenShisanJodoRieki, True, UIUtil.TextState.Disable)
                        UIUtil.SetEnable(Me.txt14HitekikakugoItenshisanJodoSonshitsu, True, UIUtil.TextState.Disable)
                        UIUtil.SetEnable(Me.txtShinKoshoTankoSpecialKojo, True, UIUtil.TextState.Disable)
                        UIUtil.SetEnable(Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu, True, UIUtil.TextState.Disable)
                        UIUtil.SetEnable(Me.txtPatentJotoSpecialKojoSogaku, True, UIUtil.TextState.Disable)
                    End If

                    If Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn.Equals("1") AndAlso _
                            Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).DenkiKyokyuGyoKbn = True Then

                        ' txt02's Format and DisplayFormat both follow the linkage flag, as do
                        ' those of the five linked editors after this block.
                        Me.txt02SonkinKobetsuKizokusonKingaku.Format = _
                                ConvertKingakuFormat(Me.txt02SonkinKobetsuKizokusonKingaku.Format, BeppyoRelation.HojinKojinRendoKbn)

                        Me.txt02SonkinKobetsuKizokusonKingaku.DisplayFormat = _
                                ConvertKingakuFormat(Me.txt02SonkinKobetsuKizokusonKingaku.DisplayFormat, BeppyoRelation.HojinKojinRendoKbn)

                        ' txt09's edit Format is converted with False whatever the linkage flag,
                        ' while its DisplayFormat below uses the flag.
                        Me.txt09GaikokuJigyoGaikokuHojinzei.Format = _
                                ConvertKingakuFormat(Me.txt09GaikokuJigyoGaikokuHojinzei.Format, False)

                        Me.txt09GaikokuJigyoGaikokuHojinzei.DisplayFormat = _
                                ConvertKingakuFormat(Me.txt09GaikokuJigyoGaikokuHojinzei.DisplayFormat, BeppyoRelation.HojinKojinRendoKbn)
                    End If

                    ' The five linked editors get their formats converted even outside the
                    ' JigyoYoshikiKbn and DenkiKyokyuGyoKbn condition.
                    Me.txt06ItenShisanJodoRieki.Format = _
                            ConvertKingakuFormat(Me.txt06ItenShisanJodoRieki.Format, BeppyoRelation.HojinKojinRendoKbn)

                    Me.txt06ItenShisanJodoRieki.DisplayFormat = _
                            ConvertKingakuFormat(Me.txt06ItenShisanJodoRieki.DisplayFormat, BeppyoRelation.HojinKojinRendoKbn)

                    Me.txt14HitekikakugoItenshisanJodoSonshitsu.Format = _
                            ConvertKingakuFormat(Me.txt14HitekikakugoItenshisanJodoSonshitsu.Format, BeppyoRelation.HojinKojinRendoKbn)

                    Me.txt14HitekikakugoItenshisanJodoSonshitsu.DisplayFormat = _
                            ConvertKingakuFormat(Me.txt14HitekikakugoItenshisanJodoSonshitsu.DisplayFormat, BeppyoRelation.HojinKojinRendoKbn)

                    Me.txtShinKoshoTankoSpecialKojo.Format = _
                            ConvertKingakuFormat(Me.txtShinKoshoTankoSpecialKojo.Format, BeppyoRelation.HojinKojinRendoKbn)

                    Me.txtShinKoshoTankoSpecialKojo.DisplayFormat = _
                            ConvertKingakuFormat(Me.txtShinKoshoTankoSpecialKojo.DisplayFormat, BeppyoRelation.HojinKojinRendoKbn)

                    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu.Format = _
                            ConvertKingakuFormat(Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu.Format, BeppyoRelation.HojinKojinRendoKbn)

                    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu.DisplayFormat = _
                            ConvertKingakuFormat(Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu.DisplayFormat, BeppyoRelation.HojinKojinRendoKbn)

                    Me.txtPatentJotoSpecialKojoSogaku.Format = _
                            ConvertKingakuFormat(Me.txtPatentJotoSpecialKojoSogaku.Format, BeppyoRelation.HojinKojinRendoKbn)

                    Me.txtPatentJotoSpecialKojoSogaku.DisplayFormat = _
                            ConvertKingakuFormat(Me.txtPatentJotoSpecialKojoSogaku.DisplayFormat, BeppyoRelation.HojinKojinRendoKbn)
                End If

                ' Each of the three editors takes the negated flag of the row at editRow. Example:
                ' SaigaiKessonToukiKojoGakuKbn True is passed as False. With no rows, each is set
                ' with True.
                If 0 < Me.ShinkokushoInputData.HtsC06x05Data.M_HtsC06x05.Count Then
                    HtsCommon.SetResultStateKbn(Me.txt25KurikoshiSonkinSaigaiSonkinTokiKojo, Me.ShinkokushoInputData.HtsC06x05Data.M_HtsC06x05(nowJigyoYoshikiKbn.editRow).SaigaiKessonToukiKojoGakuKbn Xor ret, False, False)
                    HtsCommon.SetResultStateKbn(Me.txt17GaikokuJigyoKizokuShotoku, Me.ShinkokushoInputData.HtsC06x05Data.M_HtsC06x05(nowJigyoYoshikiKbn.editRow).ForeignKizokuShotokuKbn Xor ret, False, False)
                    HtsCommon.SetResultStateKbn(Me.txt26SaimuMenjoKessonTokiKojo, Me.ShinkokushoInputData.HtsC06x05Data.M_HtsC06x05(nowJigyoYoshikiKbn.editRow).SaimuKessonToukiKojoGakuKbn Xor ret, False, False)
                Else
                    HtsCommon.SetResultStateKbn(Me.txt25KurikoshiSonkinSaigaiSonkinTokiKojo, True, False, False)
                    HtsCommon.SetResultStateKbn(Me.txt17GaikokuJigyoKizokuShotoku, True, False, False)
                    HtsCommon.SetResultStateKbn(Me.txt26SaimuMenjoKessonTokiKojo, True, False, False)
                End If

                ' Control states are set before SetData(True) writes values, and SetData raises
                ' IsSettingData so writing does not trigger the overwrite handlers.
                Me.SetControlsStateByJigyoYoshikiKbnAndDenkiKyokyuGyoKbn()
                Me.SetData(True)

            End If

            ' Runs whether or not the data checks above passed.
            Me.SetF9KeyEnable()

            'フォーカス設定
            txt01ShotokuKobetsuShotoku.Select()
            Me.isPageAfterSelect = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            ' Cleared again here so an exception thrown above cannot leave the flag set and keep
            ' the shared handlers and GetData idle.
            Me.isPageAfterSelect = False
        End Try
    End Sub

    Protected Overrides Function PageBeforeSelect() As Boolean

        Try
            ' When the base PageCheck returns True, this returns True at once, without saving or
            ' disabling F9.
            If MyBase.PageCheck() = True Then
                Return True
            End If
            ' Otherwise the page is saved and F9 disabled, and the function ends with no Return,
            ' so it yields False. It also yields False after an error is shown.
            Me.PageSave()

            Me.SetF9KeyDisable()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Function
#End Region

    Private Sub SetData(isPageSelect As Boolean)
        ' IsSettingData stays True while SetDataC06x05x writes values so every handler that tests
        ' it ignores those changes. isPageSelect is True from PageAfterSelect and False from the
        ' combo handler.
        IsSettingData = True
        Try
            SetDataC06x05x(isPageSelect)
        Finally
            ' Reset in Finally so an exception while loading cannot leave the handlers permanently
            ' ignoring edits.
            IsSettingData = False
        End Try
    End Sub

End Class
