' Drives a tax-return input page: it recalculates when values or overwrite modes change, switches
' between the rows picked in a combo box, and on page selection sets each editor's state and
' format from the loaded data. Several flags on the page (IsSettingData, isPageAfterSelect,
' iscboSelectedIndexChanged) stop the change handlers from recalculating while data is being
' loaded. PageAfterSelect raises isPageAfterSelect first and lowers it last, and SetData raises
' IsSettingData around the display step. As a result, overwrite events fired during display exit
' early. nowJigyoYoshikiKbn.editRow is the combo row currently shown; Load sets it to -1, and the
' combo handler and PageAfterSelect read it to choose the data row.
Option Strict On
Option Explicit On


Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsC06x05_Old
    Inherits frmHtsTreePageBase

#Region "内部変数"

#Region " キー押下処理 "

    ''' <summary>
    ''' F5キー押下時の処理
    ''' </summary>
    Private Sub frmHtsC06x05_Old_F5KeyDown()

        ' F5 does nothing unless the function bar has F5 enabled. Select Case True takes the first
        ' listed editor whose Focused() returns True, so at most one editor changes per key press.
        ' If no listed editor has focus, nothing changes.
        If UclBaseFunction.F5Enabled Then
            Select Case True
                Case Me.txt01ShotokuKobetsuShotoku.Focused()
                    ' IsOverWrite is inverted rather than set. Pressing F5 twice on the same
                    ' editor (False to True to False) returns it to its starting mode, and the
                    ' same holds for every case below.
                    Me.txt01ShotokuKobetsuShotoku.IsOverWrite = Not Me.txt01ShotokuKobetsuShotoku.IsOverWrite
                Case Me.txt25KurikoshiSonkinSaigaiSonkinTokiKojo.Focused()
                    Me.txt25KurikoshiSonkinSaigaiSonkinTokiKojo.IsOverWrite = Not Me.txt25KurikoshiSonkinSaigaiSonkinTokiKojo.IsOverWrite
                Case Me.txt17GaikokuJigyoKizokuShotoku.Focused()
                    Me.txt17GaikokuJigyoKizokuShotoku.IsOverWrite = Not Me.txt17GaikokuJigyoKizokuShotoku.IsOverWrite
                Case Me.txt26SaimuMenjoKessonTokiKojo.Focused()
                    Me.txt26SaimuMenjoKessonTokiKojo.IsOverWrite = Not Me.txt26SaimuMenjoKessonTokiKojo.IsOverWrite
                Case Me.txt07Shokei.Focused()
                    Me.txt07Shokei.IsOverWrite = Not Me.txt07Shokei.IsOverWrite
                Case Me.txt15Shokei.Focused()
                    Me.txt15Shokei.IsOverWrite = Not Me.txt15Shokei.IsOverWrite
                Case Me.txt16KariKei.Focused()
                    Me.txt16KariKei.IsOverWrite = Not Me.txt16KariKei.IsOverWrite
                Case Me.txt18SaiKariKei.Focused()
                    Me.txt18SaiKariKei.IsOverWrite = Not Me.txt18SaiKariKei.IsOverWrite
                Case Me.txt20KobutsuShotoku.Focused()
                    Me.txt20KobutsuShotoku.IsOverWrite = Not Me.txt20KobutsuShotoku.IsOverWrite
                Case Me.txt21ShakaiHokenIryoShotoku.Focused()
                    Me.txt21ShakaiHokenIryoShotoku.IsOverWrite = Not Me.txt21ShakaiHokenIryoShotoku.IsOverWrite
                Case Me.txt23Shokei.Focused()
                    Me.txt23Shokei.IsOverWrite = Not Me.txt23Shokei.IsOverWrite
                Case Me.txt24ShotokuKingakuSashihikiKei.Focused()
                    Me.txt24ShotokuKingakuSashihikiKei.IsOverWrite = Not Me.txt24ShotokuKingakuSashihikiKei.IsOverWrite
                Case Me.txt27ShotokuKingakuSashihikiKei.Focused()
                    Me.txt27ShotokuKingakuSashihikiKei.IsOverWrite = Not Me.txt27ShotokuKingakuSashihikiKei.IsOverWrite
                Case Me.txtShotokuTotal.Focused()
                    Me.txtShotokuTotal.IsOverWrite = Not Me.txtShotokuTotal.IsOverWrite
            End Select


        End If

    End Sub

#End Region

    ''' <summary>
    ''' 「25」 ～前年中所得税において... ファンクション制御
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントのデータ</param>
    ''' <remarks></remarks>
    Private Sub txt25KurikoshiSonkinSaigaiSonkinTokiKojo_Enter(sender As Object, e As System.EventArgs) Handles txt25KurikoshiSonkinSaigaiSonkinTokiKojo.Enter, txt17GaikokuJigyoKizokuShotoku.Enter, txt26SaimuMenjoKessonTokiKojo.Enter, txt21ShakaiHokenIryoShotoku.Enter
        ' These four editors enable the function keys on every Enter. The result editors further
        ' down do so only in an overwrite state.
        EnabledFunction()                   'ファンクション制御
    End Sub
    ''' <summary>
    ''' 「25」 ～前年中所得税において... ファンクション制御解除
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントのデータ</param>
    ''' <remarks></remarks>
    Private Sub txt25KurikoshiSonkinSaigaiSonkinTokiKojo_Leave(sender As Object, e As System.EventArgs) Handles txt25KurikoshiSonkinSaigaiSonkinTokiKojo.Leave, txt17GaikokuJigyoKizokuShotoku.Leave, txt26SaimuMenjoKessonTokiKojo.Leave, txt21ShakaiHokenIryoShotoku.Leave
        ' Leaving any of the four editors disables the function keys again, so they stay enabled
        ' only while one of these editors has focus.
        DisabledFunction()                   'ファンクション制御
    End Sub
    ''' <summary>
    ''' 事業用分離課税分のコード 02,04,11,13 共通
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントのデータ</param>
    ''' <remarks></remarks>
    Private Sub ResultEditorByJigyoYoshikiKbnAndDenkiKyokyuGyoKbn_Enter(sender As System.Object, e As System.EventArgs) Handles _
        txt16KariKei.Enter, _
        txt15Shokei.Enter, _
        txtShotokuTotal.Enter, _
        txt27ShotokuKingakuSashihikiKei.Enter, _
        txt24ShotokuKingakuSashihikiKei.Enter, _
        txt23Shokei.Enter, _
        txt20KobutsuShotoku.Enter, _
        txt18SaiKariKei.Enter, _
        txt07Shokei.Enter, _
        txt01ShotokuKobetsuShotoku.Enter

        ' The cast requires every editor listed in Handles to be a JalnorexResultNumericEditor;
        ' any other type raises InvalidCastException here.
        Dim dControl As JalnorexResultNumericEditor = CType(sender, JalnorexResultNumericEditor)

        ' EnabledFunction is called only for ResultOverWrite or ValueOverWrite. In any other state
        ' the Enter handler leaves the function keys unchanged.
        Select Case UIUtil.GetResultTextState(dControl)
            Case UIUtil.TextState.ResultOverWrite, UIUtil.TextState.ValueOverWrite
                ' Enter and Leave are paired for each of the ten editors, so keys enabled here are
                ' disabled by the Leave handler below.
                EnabledFunction()                   'ファンクション制御
        End Select

    End Sub
    ''' <summary>
    ''' 事業用分離課税分のコード 02,04,11,13 共通
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントのデータ</param>
    ''' <remarks></remarks>
    Private Sub ResultEditorByJigyoYoshikiKbnAndDenkiKyokyuGyoKbn_Leave(sender As System.Object, e As System.EventArgs) Handles _
        txt16KariKei.Leave, _
        txt15Shokei.Leave, _
        txtShotokuTotal.Leave, _
        txt27ShotokuKingakuSashihikiKei.Leave, _
        txt24ShotokuKingakuSashihikiKei.Leave, _
        txt23Shokei.Leave, _
        txt20KobutsuShotoku.Leave, _
        txt18SaiKariKei.Leave, _
        txt07Shokei.Leave, _
        txt01ShotokuKobetsuShotoku.Leave

        ' Leave always disables the keys, including when Enter skipped EnabledFunction because the
        ' editor was in neither overwrite state.
        DisabledFunction()                   'ファンクション制御
    End Sub

    ''' <summary>
    ''' 「21」健康保険等に対する保険料等の支払額 変更有無状態変更
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txt21ShakaiHokenIryoShotoku_OverWriteCheckedChanged() Handles txt21ShakaiHokenIryoShotoku.OverWriteCheckedChanged

        ' The Try keeps a failing recalculation inside this handler. The error is shown to the
        ' user and the event returns normally.
        Try
            '表示中は処理を抜ける
            If Me.IsSettingData = True Then Exit Sub

            ' Only ResultOverWrite starts a recalculation. For any other state, including
            ' ValueOverWrite, the figures are left as they are until another input triggers
            ' CalcBeppyoHtsC06x05_Old.
            Select Case UIUtil.GetResultTextState(Me.txt21ShakaiHokenIryoShotoku)
                Case UIUtil.TextState.ResultOverWrite
                    Me.CalcBeppyoHtsC06x05_Old()
            End Select

        Catch ex As Exception
            Dim sMessage As String = ex.Message
            ' The exception's message and the exception itself are formatted by
            ' HtsCommon.GetErrorMessage and shown with an OK button and a hand icon. The same
            ' pattern closes every handler in this file that has a Try.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(sMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 「25」 ～前年中所得税において... 変更有無状態変更
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txt25KurikoshiSonkinSaigaiSonkinTokiKojo_OverWriteCheckedChanged() Handles txt25KurikoshiSonkinSaigaiSonkinTokiKojo.OverWriteCheckedChanged

        ' This handler follows the same steps as the txt21 one, applied to txt25: exit while data
        ' is being set, then recalculate only in ResultOverWrite.
        Try
            '表示中は処理を抜ける
            If Me.IsSettingData = True Then Exit Sub

            ' The state is read from txt25 itself, so the check does not depend on which control
            ' currently has focus.
            Select Case UIUtil.GetResultTextState(Me.txt25KurikoshiSonkinSaigaiSonkinTokiKojo)
                Case UIUtil.TextState.ResultOverWrite
                    Me.CalcBeppyoHtsC06x05_Old()
            End Select

        Catch ex As Exception
            Dim sMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(sMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 「26」 細目... 変更有無状態変更
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txt26SaimuMenjoKessonTokiKojo_OverWriteCheckedChanged() Handles txt26SaimuMenjoKessonTokiKojo.OverWriteCheckedChanged

        Try
            '表示中は処理を抜ける
            If Me.IsSettingData = True Then Exit Sub

            ' Same ResultOverWrite-only rule, read from txt26 directly.
            Select Case UIUtil.GetResultTextState(Me.txt26SaimuMenjoKessonTokiKojo)
                Case UIUtil.TextState.ResultOverWrite
                    Me.CalcBeppyoHtsC06x05_Old()
            End Select

        Catch ex As Exception
            Dim sMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(sMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 「17」 細目... 変更有無状態変更
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txt17GaikokuJigyoKizokuShotoku_OverWriteCheckedChanged() Handles txt17GaikokuJigyoKizokuShotoku.OverWriteCheckedChanged

        Try
            '表示中は処理を抜ける
            If Me.IsSettingData = True Then Exit Sub

            ' Same rule for txt17. These four single-editor handlers check IsSettingData but not
            ' isPageAfterSelect.
            Select Case UIUtil.GetResultTextState(Me.txt17GaikokuJigyoKizokuShotoku)
                Case UIUtil.TextState.ResultOverWrite
                    Me.CalcBeppyoHtsC06x05_Old()
            End Select

        Catch ex As Exception
            Dim sMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(sMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 事業用分離課税分のコード 02,04,11,13 共通
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ResultEditorByJigyoYoshikiKbnAndDenkiKyokyuGyoKbn_O_OverWriteCheckedChanged() Handles _
        txt16KariKei.OverWriteCheckedChanged, _
        txt15Shokei.OverWriteCheckedChanged, _
        txtShotokuTotal.OverWriteCheckedChanged, _
        txt27ShotokuKingakuSashihikiKei.OverWriteCheckedChanged, _
        txt24ShotokuKingakuSashihikiKei.OverWriteCheckedChanged, _
        txt23Shokei.OverWriteCheckedChanged, _
        txt20KobutsuShotoku.OverWriteCheckedChanged, _
        txt18SaiKariKei.OverWriteCheckedChanged, _
        txt07Shokei.OverWriteCheckedChanged, _
        txt01ShotokuKobetsuShotoku.OverWriteCheckedChanged
        ' This shared handler also exits while isPageAfterSelect is True. Overwrite changes that
        ' occur during PageAfterSelect, including the steps before SetData raises IsSettingData,
        ' therefore do not recalculate for these ten editors.
        Try

            '画面表示中は処理を抜ける
            If Me.IsSettingData OrElse isPageAfterSelect = True Then Exit Sub

            ' The state comes from Me.ActiveControl, not from the editor that raised the event. It
            ' matches the changed editor only while that editor has focus; otherwise it reflects
            ' whichever control is focused.
            Select Case UIUtil.GetResultTextState(Me.ActiveControl)
                Case UIUtil.TextState.ResultOverWrite
                    ' As in the single-editor handlers, only ResultOverWrite recalculates; other
                    ' states leave the totals unchanged.
                    CalcBeppyoHtsC06x05_Old()
            End Select

        Catch ex As Exception
            Dim sMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(sMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "別表04(01)の事業用分離課税分のコード 02,04,11,13 共通ここから"

    ''' <summary>
    ''' 事業用分離課税分の選択
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントのデータ</param>
    ''' <remarks></remarks>
    Private Sub cboJigyoYoshikiKbn_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboJigyoYoshikiKbn.SelectedIndexChanged
        '事業用分離課税分のコード [02]、[04]、[11]、[13]選択時処理
        Me.iscboSelectedIndexChanged = True

        '選択された課目
        If Me.nowJigyoYoshikiKbn.editRow >= 0 AndAlso Me.isPageAfterSelect = False Then
            ' The row being left is saved through GetData only if a row was already shown and the
            ' change is not part of page display. With editRow at -1 after Load, the first
            ' selection skips the save.
            Me.GetData()
        End If
        ' editRow follows SelectedIndex. A combo with no selection gives -1, which makes the next
        ' change skip GetData again.
        Me.nowJigyoYoshikiKbn.editRow = cboJigyoYoshikiKbn.SelectedIndex

        '選択された行にデータがある場合、表示する
        'データがなければ初期データを表示する
        Me.SetData(False)

        ' The flag covers only the save-and-load span above. SetData(False) marks this as a row
        ' switch rather than a page selection.
        Me.iscboSelectedIndexChanged = False
    End Sub
#End Region

#Region "別表04(01)の事業用分離課税分のコードすべて"

    ''' <summary>
    ''' 各項目の入力を確定した時に「計算実行」をする
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントのデータ</param>
    ''' <remarks></remarks>
    Private Sub txtInput_Validated(sender As Object, e As EventArgs) Handles txt26SaimuMenjoKessonTokiKojo.Validated, txtNoyochiAsshukuGakuSonkinsannyu.Validated, txtNogyoKeieiJumbiKinSonkinsannyu.Validated, txtSaitoshiJumbiKinSonkinsannyu.Validated, txtKukoSeibiJumbiKinSonkinsannyu.Validated, txtChubuKukoSeibiJumbiKinSonkinsannyu.Validated, txtTokubetsuJigyoSonkinsannyu.Validated, txtTokubetsuJigyoEkikinsannyu.Validated, txt29KimatsuSoJyugyoinsu.Validated, txt28GaikokuJigyoKimatsuJugyoinsu.Validated, txt25KurikoshiSonkinSaigaiSonkinTokiKojo.Validated, txt22NojiKumiaiHojinShotoku.Validated, txt21ShakaiHokenIryoShotoku.Validated, txt20KobutsuShotoku.Validated, txt19RingyoShotoku.Validated, txt18SaiKariKei.Validated, txt17GaikokuJigyoKizokuShotoku.Validated, txt16KariKei.Validated, txt15Shokei.Validated, txt13TokuteiShintakuRiekiSonkinSannyu.Validated, txt12TokuteiMokutekiToshihojinSonkinSannyu.Validated, txt10GaikokuJigyoGaikokuHojinZei.Validated, txt09GaikokuJigyoGaikokuHojinzei.Validated, txt08KaigaiSonshitsuJunbikinReinyu.Validated, txt07Shokei.Validated, txt04GaikokuhojinZei.Validated, txt03KaigaiToshiSonshitsuKuriire.Validated, txt03KasanBumpaiChoseiForeignGaku.Validated, txt02SonkinKobetsuKizokusonKingaku.Validated, txt01ShotokuKobetsuShotoku.Validated, txtShotokuTotal.Validated, txt23Shokei.Validated, txt24ShotokuKingakuSashihikiKei.Validated, txt27ShotokuKingakuSashihikiKei.Validated, txt31KobutsuSanteiShotoku.Validated, txt32SeisanhinShunyu.Validated, txt33KosanzeiKobutsuKakaku.Validated
        ' Every control in the Handles list must be a JalnorexNumericEditor, or DirectCast throws.
        Dim nControl As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor = DirectCast(sender, Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor)
        '値が変更されていたら計算を行う
        If nControl.Modified = True Then
            ' Recalculation happens only when Modified is True, so tabbing through an unchanged
            ' field does no work. Clearing Modified afterwards stops a second Validated on the
            ' same unchanged value from recalculating. If the calculation throws, Modified stays
            ' True and the exception leaves this handler, because this handler has no Try.
            Me.CalcBeppyoHtsC06x05_Old()
            nControl.Modified = False
        End If
    End Sub

#End Region

#Region "別表02(06)のみ"
    ''' <summary>
    ''' These three editors use a separate calculation that receives the changed editor itself,
    ''' instead of the full page recalculation used by txtInput_Validated.
    ''' </summary>
    Private Sub txtInputRendoKbn_Validated(sender As Object, e As EventArgs) Handles txtShinKoshoTankoSpecialKojo.Validated, txt06ItenShisanJodoRieki.Validated, txt14HitekikakugoItenshisanJodoSonshitsu.Validated

        ' DirectCast requires each of the three handled controls to be a JalnorexNumericEditor;
        ' any other type throws here.
        Dim nControl As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor = DirectCast(sender, Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor)

        '値が変更されていたら計算を行う
        If nControl.Modified = True Then
            Me.CalcBeppyoRendoKbnHtsC06x05_Old(nControl)
            ' Modified is reset only after the linked calculation returns, following the same rule
            ' as txtInput_Validated.
            nControl.Modified = False
        End If

    End Sub
#End Region

    '/ -------------------------------------------------------------------------------------
    '/
    '/   データ・アクセッサー
    '/
    '/ ------------------------------------------------------------------------------------- 
    ''' <summary>
    ''' データホルダーを取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            ' DirectCast throws InvalidCastException if HtsData holds another type, and returns
            ' Nothing when HtsData is Nothing. PageAfterSelect checks for the Nothing case before
            ' using the result.
            Return DirectCast(HtsData, HtsShinkokushoInputData)
        End Get
    End Property

    ''' <summary>
    ''' 画面ロード
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントのデータ</param>
    ''' <remarks></remarks>
    Private Sub frmHtsC06x05_Old_Load(sender As System.Object, e As System.EventArgs)

        ' editRow is set to -1 before the combo is filled. Any SelectedIndexChanged arriving
        ' before a row has been shown therefore skips GetData.
        Me.nowJigyoYoshikiKbn.editRow = -1
        SetCboJigyoYoshikiKbn()
    End Sub
    ''' <summary>
    ''' 保健医療申告所得or社会福祉申告所得コード[00]、[01]
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントのデータ</param>
    ''' <remarks></remarks>
    Private Sub optIryoHojinShotokuKeisanSakuseiKbn_CheckedChanged(sender As Object, e As EventArgs) Handles optIryoHojinShotokuKeisanSakuseiKbn0.CheckedChanged, optIryoHojinShotokuKeisanSakuseiKbn1.CheckedChanged

        Try
            ' Both option buttons share this handler, and sender tells which one changed.
            Dim rboSelected As JalnorexRadioButton = CType(sender, JalnorexRadioButton)

            '値がチェックされていたら計算実行を行う
            If IsSettingData = False AndAlso rboSelected.Checked Then
                ' One click raises CheckedChanged on the button being unchecked as well as on the
                ' one being checked. Only the checked one passes this test, so the calculation
                ' runs once per click.
                CalcBeppyoHtsC06x05_Old()
            End If

        Catch ex As Exception
            Dim sMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(sMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 各コントロールの初期表示、データのセットを行う
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()

        ' The flag is raised before any editor state changes below, so the shared overwrite
        ' handler ignores them. It is lowered on normal exit and in the Catch.
        Try
            '押下されたページの画面項目表示データセット
            Me.isPageAfterSelect = True

            ' All three data holders must exist. If any is Nothing, recalculation, state setup and
            ' SetData are skipped, but the F9 setting and focus still run.
            If ShinkokushoInputData IsNot Nothing AndAlso
               ShinkokushoInputData.HtsC06x05Data IsNot Nothing AndAlso
               ShinkokushoInputData.HtsBeppyoRelationData IsNot Nothing Then

                '再計算
                HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)

                ' Only row 0 of the relation table is read. An empty table skips the enable and
                ' format block, but the result states for txt25, txt17 and txt26 are still set.
                If 0 < ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation.Count Then

                    Dim htsBeppyoRelationRow As HtsBeppyoRelationData.M_HtsBeppyoRelationRow = ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0)

                    ' With the link flag True, txt06, txt14 and txtShinKoshoTankoSpecialKojo get
                    ' TextState.Normal; otherwise they get TextState.Disabled. txt01, txt02 and
                    ' txt09 are handled here only when JigyoYoshikiKbn is "1" and
                    ' DenkiKyokyuGyoKbn is True.
                    If htsBeppyoRelationRow.HojinKojinRendoKbn = True Then
                        '法人税別表二（六）を入力する場合

                        '所得区分が分離課税の場合
                        If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn.Equals("1") AndAlso
                           ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).DenkiKyokyuGyoKbn = True Then
                            ' Xor True inverts the stored flag: a ShotokuGakuKbn of True is passed
                            ' as False. With no row to read, True is passed instead.
                            If 0 < ShinkokushoInputData.HtsC06x05Data.M_HtsC06x05.Count AndAlso 0 <= nowJigyoYoshikiKbn.editRow Then
                                HtsCommon.SetResultStateKbn(txt01ShotokuKobetsuShotoku, ShinkokushoInputData.HtsC06x05Data.M_HtsC06x05(nowJigyoYoshikiKbn.editRow).ShotokuGakuKbn Xor True, False, False)
                            Else
                                HtsCommon.SetResultStateKbn(txt01ShotokuKobetsuShotoku, True, False, False)
                            End If

                            ' txt02 and txt09 are enabled as Normal only under the basic-info
                            ' condition. Otherwise this method leaves them as they were in this
                            ' block.
                            UIUtil.SetEnable(txt02SonkinKobetsuKizokusonKingaku, True, UIUtil.TextState.Normal)

                            'Foreign tax
                            UIUtil.SetEnable(txt09GaikokuJigyoGaikokuHojinzei, True, UIUtil.TextState.Normal)
                        End If

                        'Gain
                        UIUtil.SetEnable(txt06ItenShisanJodoRieki, True, UIUtil.TextState.Normal)
                        'Specified loss
                        UIUtil.SetEnable(txt14HitekikakugoItenshisanJodoSonshitsu, True, UIUtil.TextState.Normal)
                        ' These three editors are enabled as Normal whenever the link flag is
                        ' True, whatever the basic-info values.
                        UIUtil.SetEnable(txtShinKoshoTankoSpecialKojo, True, UIUtil.TextState.Normal)
                    Else
                        '個人が入力する場合
                        '所得区分が分離課税の場合
                        If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn.Equals("1") AndAlso
                           ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).DenkiKyokyuGyoKbn = True Then
                            ' In the unlinked branch txt01 is set with True in the second argument
                            ' and False in the first, unlike both calls in the linked branch.
                            HtsCommon.SetResultStateKbn(txt01ShotokuKobetsuShotoku, False, True, False)

                            UIUtil.SetEnable(txt02SonkinKobetsuKizokusonKingaku, True, UIUtil.TextState.Disabled)

                            'Foreign tax
                            UIUtil.SetEnable(txt09GaikokuJigyoGaikokuHojinzei, True, UIUtil.TextState.Disabled)
                        End If

                        'Gain
                        UIUtil.SetEnable(txt06ItenShisanJodoRieki, True, UIUtil.TextState.Disabled)
                        'Specified loss
                        UIUtil.SetEnable(txt14HitekikakugoItenshisanJodoSonshitsu, True, UIUtil.TextState.Disabled)
                        ' The unlinked branch mirrors the linked one, using TextState.Disabled
                        ' where the linked branch uses Normal.
                        UIUtil.SetEnable(txtShinKoshoTankoSpecialKojo, True, UIUtil.TextState.Disabled)

                    End If

                    ' The format conversion for txt02 and txt09 uses the same basic-info condition
                    ' as the enable step above, so both steps apply to the same case.
                    If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn.Equals("1") AndAlso
                        ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).DenkiKyokyuGyoKbn = True Then

                        ' Each format is converted from the editor's current value and written
                        ' back. The result therefore starts from whatever earlier page selections
                        ' left in the editor.
                        Me.txt02SonkinKobetsuKizokusonKingaku.Format = Me.ConvertKingakuFormat(Me.txt02SonkinKobetsuKizokusonKingaku.Format, htsBeppyoRelationRow.HojinKojinRendoKbn)
                        Me.txt02SonkinKobetsuKizokusonKingaku.DisplayFormat = Me.ConvertKingakuFormat(Me.txt02SonkinKobetsuKizokusonKingaku.DisplayFormat, htsBeppyoRelationRow.HojinKojinRendoKbn)

                        'Foreign tax
                        Me.txt09GaikokuJigyoGaikokuHojinzei.Format = Me.ConvertKingakuFormat(Me.txt09GaikokuJigyoGaikokuHojinzei.Format, False)
                        Me.txt09GaikokuJigyoGaikokuHojinzei.DisplayFormat = Me.ConvertKingakuFormat(Me.txt09GaikokuJigyoGaikokuHojinzei.DisplayFormat, htsBeppyoRelationRow.HojinKojinRendoKbn)
                    End If

                    'Gain
                    Me.txt06ItenShisanJodoRieki.Format = Me.ConvertKingakuFormat(Me.txt06ItenShisanJodoRieki.Format, htsBeppyoRelationRow.HojinKojinRendoKbn)
                    ' txt06 converts both Format and DisplayFormat with the link flag, and so do
                    ' txt14 and txtShinKoshoTankoSpecialKojo below.
                    Me.txt06ItenShisanJodoRieki.DisplayFormat = Me.ConvertKingakuFormat(Me.txt06ItenShisanJodoRieki.DisplayFormat, htsBeppyoRelationRow.HojinKojinRendoKbn)

                    'Specified loss
                    Me.txt14HitekikakugoItenshisanJodoSonshitsu.Format = Me.ConvertKingakuFormat(Me.txt14HitekikakugoItenshisanJodoSonshitsu.Format, htsBeppyoRelationRow.HojinKojinRendoKbn)
                    Me.txt14HitekikakugoItenshisanJodoSonshitsu.DisplayFormat = Me.ConvertKingakuFormat(Me.txt14HitekikakugoItenshisanJodoSonshitsu.DisplayFormat, htsBeppyoRelationRow.HojinKojinRendoKbn)

                    Me.txtShinKoshoTankoSpecialKojo.Format = Me.ConvertKingakuFormat(Me.txtShinKoshoTankoSpecialKojo.Format, htsBeppyoRelationRow.HojinKojinRendoKbn)
                    Me.txtShinKoshoTankoSpecialKojo.DisplayFormat = Me.ConvertKingakuFormat(Me.txtShinKoshoTankoSpecialKojo.DisplayFormat, htsBeppyoRelationRow.HojinKojinRendoKbn)

                    htsBeppyoRelationRow = Nothing

                End If

                If 0 < ShinkokushoInputData.HtsC06x05Data.M_HtsC06x05.Count Then
                    ' The three editors read their Kbn flags from the row at editRow and invert
                    ' them with Xor True. For example, a stored SaigaiKessonToukiKojoGakuKbn of
                    ' False passes True.
                    HtsCommon.SetResultStateKbn(txt25KurikoshiSonkinSaigaiSonkinTokiKojo, ShinkokushoInputData.HtsC06x05Data.M_HtsC06x05(nowJigyoYoshikiKbn.editRow).SaigaiKessonToukiKojoGakuKbn Xor True, False, False)
                    HtsCommon.SetResultStateKbn(txt17GaikokuJigyoKizokuShotoku, ShinkokushoInputData.HtsC06x05Data.M_HtsC06x05(nowJigyoYoshikiKbn.editRow).ForeignKizokuShotokuKbn Xor True, False, False)
                    HtsCommon.SetResultStateKbn(txt26SaimuMenjoKessonTokiKojo, ShinkokushoInputData.HtsC06x05Data.M_HtsC06x05(nowJigyoYoshikiKbn.editRow).SaimuKessonToukiKojoGakuKbn Xor True, False, False)
                Else
                    ' With no C06x05 rows, all three editors get True, as txt01 does in the linked
                    ' branch when it has no row to read.
                    HtsCommon.SetResultStateKbn(txt25KurikoshiSonkinSaigaiSonkinTokiKojo, True, False, False)
                    HtsCommon.SetResultStateKbn(txt17GaikokuJigyoKizokuShotoku, True, False, False)
                    HtsCommon.SetResultStateKbn(txt26SaimuMenjoKessonTokiKojo, True, False, False)
                End If

                'コントロールの使用可不可と項目名制御メソッドの呼び出し
                Me.SetControlsStateByJigyoYoshikiKbnAndDenkiKyokyuGyoKbn()

                'データ表示
                Me.SetData(True)

            End If

            'F9キー設定
            Me.SetF9KeyEnable()

            'フォーカスをセットする
            Me.txt01ShotokuKobetsuShotoku.Select()

            ' isPageAfterSelect stays True through
            ' SetControlsStateByJigyoYoshikiKbnAndDenkiKyokyuGyoKbn, SetData, SetF9KeyEnable and
            ' selecting txt01. Overwrite changes raised during any of these steps do not
            ' recalculate.
            Me.isPageAfterSelect = False

        Catch ex As Exception
            ' The flag is also cleared on failure, so a display that throws does not leave later
            ' overwrite changes ignored.
            Me.isPageAfterSelect = False
            Dim sMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(sMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 各コントロールのデータ入力チェック
    ''' </summary>
    ''' <remarks>発生した重要度の高いエラーメッセージを返す</remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' A True result from PageCheck returns True at once, without saving or releasing F9. On
        ' the other paths the function reaches its end without a Return and yields the default
        ' False. The same happens after the error message when an exception occurs.
        Try
            If PageCheck() = True Then
                Return True
            End If

            '入力されているページのデータを保存
            PageSave()

            'F9キー解除
            SetF9KeyDisable()

        Catch ex As Exception
            Dim sMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(sMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function
    ''' <summary>
    ''' 各コントロールにデータセットする
    ''' </summary>
    ''' <param name="isPageSelect">True:初回呼出時</param>
    ''' <remarks></remarks>
    Private Sub SetData(ByVal isPageSelect As Boolean)

        ' IsSettingData is raised before the display and lowered in Finally, so it is cleared even
        ' if SetDataC06x05x throws. Handlers that check it skip recalculation while values are
        ' being loaded. isPageSelect is True from PageAfterSelect and False from the combo change.
        Me.IsSettingData = True
        Try
            'データモデルの内容を画面表示する
            Me.SetDataC06x05x(isPageSelect)
        Finally
            Me.IsSettingData = False
        End Try

    End Sub


End Class
