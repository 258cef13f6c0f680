' Runs one page of a multi-page return input form, working on the HtsShinkokushoInputData held in
' HtsData. Load fixes the layout: it chooses which amount boxes are editable or shown as labels
' from the return category (ShinkokuKbn) and corporation category (HojinKbn) of the first
' basic-info row, and it sets up the submission-office guides. PageAfterSelect recalculates the
' whole return, fills in missing eltax codes and loads the controls. PageBeforeSelect validates,
' recalculates and writes the controls back through PageSave. The Enter and Leave handlers switch
' the F5 overwrite key on or off for the focused control.
Option Explicit On

Imports System.Windows.Forms

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.UIUtil

Imports Jalnorex.Pap05.Hts.Data2025

''' <summary>ＨＴＳシステム提出先情報入力画面C06クラスです</summary>
Partial Public Class frmHtsC06
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' ＨＴＳシステム提出先情報入力画面入力Dataクラス(HtsShinkokushoInputData)のプロパティ
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            ' DirectCast throws InvalidCastException when HtsData is another type, and gives
            ' Nothing when HtsData is Nothing, which PageAfterSelect and PageSave test for.
            Return DirectCast(HtsData, HtsShinkokushoInputData)
        End Get
    End Property

#Region "イベントハンドラ"

    ''' <summary>ロード時処理</summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub frmHtsC06_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' 都道府県一覧取得
        SetcboToDoFuKen()
        '機能制御
        EnabledFunction()
        'コントロールlock
        SetEnable()

        ' Turns on IME event raising for the corporation, representative and accounting-officer
        ' name boxes through their furigana helpers.
        HojinFurigana.SetCausesImeEvent(txtHeadHojin, True)
        DaihyoFurigana.SetCausesImeEvent(txtHeadDaiName, True)
        KeiriSekininshaFurigana.SetCausesImeEvent(txtHeadKeiriName, True)

        ' The label has two lines: the fixed text, a line break, then the default era taken from
        ' the user context.
        lblHeadHojinZei.Text = String.Format("法人税の{0}　　{1}", System.Environment.NewLine, HtsCommon.GetDefaultEra(UserContext))

        ' 修正申告？
        If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo IsNot Nothing AndAlso
                (ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo.Item(0).ShinkokuKbn) = "1" Then

            ' Only ShinkokuKbn "1" sets the amended-return flag; nothing here sets it back to
            ' False.
            syuseiSinkoku = True
        End If

        '申告区分、法人区分取得
        Dim shinkokuKbn As String = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn
        ' Both categories come from row 0 of M_HtsBasicInfo and drive every editable or label
        ' choice below; for example, hojinKbn "4" with shinkokuKbn "1" makes 13a, 19a, 13b, 19b,
        ' 20 and 47b editable and disables the interim boxes.
        Dim hojinKbn As String = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn
        '3.〈4〉 中間申告分の法人税額の控除可能額
        If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo IsNot Nothing AndAlso
            hojinKbn = "0" Then
        Else
            ' Because the Then branch is empty, the four interim-return controls keep their
            ' designer state only for hojinKbn "0"; any other category, including "4", disables
            ' them.
            UIUtil.SetEnable(txtChukanFukakachiGaku, False, UIUtil.TextState.EditState)
            UIUtil.SetEnable(txtChukanShihonGaku, False, UIUtil.TextState.EditState)
            UIUtil.SetEnable(lblChukanFukakachiGaku, False, UIUtil.TextState.EditState)
            UIUtil.SetEnable(lblChukanShihonGaku, False, UIUtil.TextState.EditState)
        End If


        '6.法人番号

        '[修正20170206]６．法人番号項目の表示
        If (UserContext.Komonsaki.FromJigyoNendo < DateValue("2016/01/01")) Then
            ' For fiscal years that start before the cutoff in the condition, the corporate-number
            ' box is disabled and no value is loaded. For later years it is filled from the first
            ' CmmKomonsakiInfo row and enabled in label state.
            lblHojinNumber.Enabled = False
            UIUtil.SetEnable(txtHojinNumber, False, UIUtil.TextState.LabelState)
        Else
            HtsCommon.SetNValue(txtHojinNumber, ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo.Item(0).HojinNumber)
            lblHojinNumber.Enabled = True
            UIUtil.SetEnable(txtHojinNumber, True, UIUtil.TextState.LabelState)
        End If

        '13a.法人税　国税充当金等
        If (ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo IsNot Nothing AndAlso hojinKbn = "0") OrElse hojinKbn = "4" Then
            ' 13a and 19a use the same test: they are editable and reachable by Tab for hojinKbn
            ' "0" or "4", and otherwise are read-only labels that Tab skips.
            SetResultTextState(txtKingaku13a, UIUtil.TextState.EditState)
            txtKingaku13a.TabStop = True
        Else
            SetResultTextState(txtKingaku13a, UIUtil.TextState.LabelState)
            txtKingaku13a.TabStop = False
        End If
        '13b.地方法人税　国税充当金等
        If shinkokuKbn = "1" Then
            ' 13b, 19b and 20 depend only on shinkokuKbn: they are editable when it is "1" and
            ' labels otherwise.
            SetResultTextState(txtKingaku13b, UIUtil.TextState.EditState)
            txtKingaku13b.TabStop = True
        Else
            SetResultTextState(txtKingaku13b, UIUtil.TextState.LabelState)
            txtKingaku13b.TabStop = False
        End If

        '19a.法人税　控除税額
        If (ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo IsNot Nothing AndAlso hojinKbn = "0") OrElse hojinKbn = "4" Then
            SetResultTextState(txtKingaku19a, UIUtil.TextState.EditState)
            txtKingaku19a.TabStop = True
        Else
            SetResultTextState(txtKingaku19a, UIUtil.TextState.LabelState)
            txtKingaku19a.TabStop = False
        End If

        '19b.地方法人税　控除税額
        If shinkokuKbn = "1" Then
            SetResultTextState(txtKingaku19b, UIUtil.TextState.EditState)
            txtKingaku19b.TabStop = True
        Else
            SetResultTextState(txtKingaku19b, UIUtil.TextState.LabelState)
            txtKingaku19b.TabStop = False
        End If

        '20.当期差引所得に対する法人税額
        If (shinkokuKbn = "1") Then
            SetResultTextState(txtToukiChihohoujin, UIUtil.TextState.EditState)
            txtToukiChihohoujin.TabStop = True
        Else
            SetResultTextState(txtToukiChihohoujin, UIUtil.TextState.LabelState)
            txtToukiChihohoujin.TabStop = False
        End If

        '47.⑴-aと⑴-bの合計額 と 47.⑴-bの小計額
        '47.⑴-ａ（法人税計）
        If (ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo IsNot Nothing AndAlso hojinKbn = "0") OrElse hojinKbn = "4" Then
            ' For hojinKbn "0" or "4", 47b becomes editable only when shinkokuKbn is "1"; any
            ' other return category sets nothing here, so 47b keeps its previous state.
            If shinkokuKbn = "1" Then
                SetResultTextState(txtZeigaku47b, UIUtil.TextState.EditState)
                txtZeigaku47b.TabStop = True
            End If
        Else
            ' Categories other than "0" and "4" always make 47b a label, whatever the shinkokuKbn.
            SetResultTextState(txtZeigaku47b, UIUtil.TextState.LabelState)
            txtZeigaku47b.TabStop = False
        End If
        '47.⑴-ｂ（地方法人税計）
        If (ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo IsNot Nothing AndAlso hojinKbn = "0") OrElse hojinKbn = "4" Then
            ' This mirrors the 47b logic: for hojinKbn "0" or "4", shinkokuKbn "0" or "2" turns
            ' 47a into a label, while "1" or any other value leaves it untouched.
            If shinkokuKbn = "0" OrElse shinkokuKbn = "2" Then
                SetResultTextState(txtZeigaku47a, UIUtil.TextState.LabelState)
                txtZeigaku47a.TabStop = False
            End If
        Else
            ' Unlike 47b, categories other than "0" and "4" make 47a editable and a tab stop.
            SetResultTextState(txtZeigaku47a, UIUtil.TextState.EditState)
            txtZeigaku47a.TabStop = True
        End If

        ' 税務署ガイドの設定
        ZeimuJimushoGuide.ParentForm = ParentForm
        ' The tax-office guide is set neither to connect nor to add entries, and it targets
        ' txtHeadZeiJimusho.
        ZeimuJimushoGuide.IsViewConnect = False
        ZeimuJimushoGuide.IsAddGuide = False
        ZeimuJimushoGuide.GuideTitle = KomosakiBankGuideTitle
        ZeimuJimushoGuide.TargetControl = Me.txtHeadZeiJimusho

        '提出先ガイドの設定
        With guiEltaxTeishutsusaki
            ' The submission-office guide takes its title from HtsGuideObserver and targets
            ' txtEltaxTeishutsusakiGuide; the observer created next receives this form and this
            ' guide.
            .GuideTitle = HtsGuideObserver.GetEltaxTeishutsusakiGuidTitle()
            .TargetControl = txtEltaxTeishutsusakiGuide
        End With

        '提出先ガイドのオブザーバー設定
        guiTeishutsusakiObserver = New HtsGuideObserver(Me, guiEltaxTeishutsusaki)

    End Sub
    ''' <summary>
    ''' 【イベント】C06申告書ページが変更された直後の処理
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        Try
            ' isPageAfterSelect is True while the controls are refreshed below, and it is set back
            ' to False at the end of the Try block.
            isPageAfterSelect = True

            '税率表示クローズ
            CType(ParentForm, frmHtsShinkokushoInput).CloseChildZeiritsuHyoji(False)

            ' With no input data or no C06 table, all recalculation and loading is skipped, but
            ' SetVisible, focus and F9 still run.
            If Not ShinkokushoInputData Is Nothing AndAlso
               ShinkokushoInputData.HtsC06Data IsNot Nothing Then

                '計算実行（都道府県コード取得のため）
                HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)

                '税率UMUチェックのため
                UpdateZeiritsuChangeCheckData()

                '機能制御
                EnabledFunction()

                '都道府県コンボ初期表示
                If ShinkokushoInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Count <> 0 AndAlso
                    Me.cboToDoFuKen.Items.Count <> 0 Then
                    ' The first prefecture entry is selected only when office rows exist and the
                    ' combo holds items.
                    Me.cboToDoFuKen.SelectedIndex = 0
                End If

                '提出先がなかったら
                '※旧ＳＱＬからの移行データのため（コードを設定する）
                If 0 < ShinkokushoInputData.HtsC06Data.M_HtsC06.Count Then
                    With ShinkokushoInputData.HtsC06Data
                        For rowNo As Integer = 0 To .M_HtsC06.Count - 1
                            ' A row missing either eltax code gets both codes derived from its
                            ' prefecture code. They come from guide data built from the eltax
                            ' taxpayer and tax-office tables and ZeimokuKbn.
                            If .M_HtsC06(rowNo).IsEltaxChihoKokyoCodeNull OrElse
                                .M_HtsC06(rowNo).IsEltaxZeimuJimushoCodeNull Then
                                Dim resultOne As New GuideResultData
                                resultOne.GuideView = HtsGuideObserver.CreateEltaxTeishutsusakiGuideData(
                                     ShinkokushoInputData.DssELtaxNozeishaZeimokuInfo,
                                     ShinkokushoInputData.DssELtaxZeimuJimushoData,
                                     ZeimokuKbn,
                                     .M_HtsC06(rowNo).TodofukenCode)
                                ' Codes are filled only when the first guide table has exactly two
                                ' rows, and they are taken from row index 1; with one row, or
                                ' three or more, the row keeps its null codes.
                                If resultOne.GuideView.Tables(0).Rows.Count = 2 Then
                                    ' Code goes to the local-public-body code and NarrowCode goes
                                    ' to the tax-office code.
                                    .M_HtsC06(rowNo).NEltaxChihoKokyoCode = resultOne.GuideView.Tables(0).Rows(1)("Code") '地方共同代表
                                    .M_HtsC06(rowNo).NEltaxZeimuJimushoCode = resultOne.GuideView.Tables(0).Rows(1)("NarrowCode") '税務署
                                End If
                            End If
                        Next
                    End With
                End If

                ' データを設定する
                SetData()
            End If

            '計算するとMarginが変わるため再度設定する
            SetVisible()
            ' Focus always lands on txtHeadSeiri once the page is shown. F9 stays enabled while
            ' the page is active, and PageBeforeSelect disables it when the page is left.
            Me.txtHeadSeiri.Select()
            SetF9KeyEnable()
            isPageAfterSelect = False

        Catch ex As Exception
            ' Any failure during the refresh is shown in a message box and swallowed, so the page
            ' still opens.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 【イベント】C06申告書ページが変更された直前の処理
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean

        ' Returns True to report a check error. When the check passes, the function ends without a
        ' Return and so yields False, which also happens after an exception is caught.
        Try
            'チェック処理
            If PageCheck() Then
                ' When the check fails, nothing is recalculated or saved and the tax-rate display
                ' is not closed.
                Return True
            End If
            '計算処理
            CalcControlHtsC06()
            '機能制御
            DisabledFunction()
            'データセット
            PageSave()
            'f9key
            SetF9KeyDisable()

            '税率表示クローズ
            CType(ParentForm, frmHtsShinkokushoInput).CloseChildZeiritsuHyoji(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Function
    ''' <summary>サーバーに保存します。</summary>
    Protected Overrides Function PageSave() As Boolean
        ' Reads the controls through GetData and then recalculates, and does nothing when there is
        ' no input data. PageBeforeSelect calls CalcControlHtsC06 and then this method, so leaving
        ' the page calculates twice.
        If Not ShinkokushoInputData Is Nothing Then
            'データを取得
            GetData()
            '計算
            CalcControlHtsC06()
        End If
    End Function
    '''<summary>
    '''ページチェック処理
    '''</summary>
    '''<returns>チェックエラー</returns>
    Protected Overloads Overrides Function PageCheck() As Boolean

        ' The base checks run first, and a failure there stops before the prefecture check; True
        ' means an error throughout.
        If MyBase.PageCheck() Then
            Return True
        End If

        '都道府県集計欄
        '一件もない場合はチェックしない
        If Me.cboToDoFuKen.Items.Count > 0 Then
            '■未入力？
            If Trim(Me.cboToDoFuKen.Text) = "" Then
                ' An empty combo list skips this check; a non-empty list whose text is blank after
                ' trimming shows the Hts_Err_TodofukenErr message and fails.
                HtsCommon.ShowGetErrorMessage(Me.UserContext, "Hts_Err_TodofukenErr")
                Return True
            End If
        End If

        Return False
    End Function
    ''' <summary>
    ''' 親フォームから結果通知を受け取る処理
    ''' </summary>
    ''' <param name="isCancel">閉じるタイミングでキャンセルされたか</param>
    Public Overrides Sub PageCloseAfter(ByVal isCancel As Boolean)
        ' Only a cancelled close restores the function keys and passes on to the base; a completed
        ' close does neither.
        If isCancel Then
            EnabledFunction()
            MyBase.PageCloseAfter(isCancel)
        End If
    End Sub

    ''' <summary>
    ''' コントロールEnter処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub txtHeadShumoku_Enter(sender As Object, e As System.EventArgs) Handles cboYokuChukan.Enter,
                txtHeadAddress1.Enter, txtHeadAddress2.Enter, txtHeadTel.Enter, txtJimushoName.Enter,
                txtShotokuwariZeiritsu.Enter, txtKimatsuShihonto.Enter, txtKeiriSekininshaFurigana.Enter,
                txtHeadHojin.Enter, txtZeirishiName.Enter, txtZeirishiTel.Enter,
                txtHeadKeiriName.Enter, txtHeadDaiName.Enter, txtHeadDaiFuri.Enter, txtHeadHojinFuri.Enter, txtHeadShumoku.Enter,
                txtKingaku09.Enter, txtZeiritsu34.Enter, txtZeiritsu35.Enter, txtZeiritsu36.Enter,
                txtZeiritsu38.Enter, txtZeiritsu40.Enter, txtZeiritsu42.Enter,
                txtKampuKinyuYokinName.Enter, txtKampuKinyuShitenName.Enter, txtKampuKinyuKozaNumber.Enter,
                txtKampuKinyuBankName.Enter, txtHonjinZei08.Enter, txtKingaku18.Enter, txtKingaku18a.Enter,
                txtZeigaku47a.Enter, txtZeigaku47b.Enter, txtZeigaku50.Enter, txtZeigaku51.Enter, txtZeigaku52.Enter,
                txtZeigaku27.Enter, txtZeigaku25.Enter, txtKingaku21.Enter, txtKanpuchukanNofuGaku.Enter

        ' The branch is chosen from the form's ActiveControl name rather than the sender, so it
        ' relies on focus having already moved to the control that raised Enter.
        Dim activeCtrlName As String = ActiveControl.Name

        '住所2
        If activeCtrlName = txtHeadAddress2.Name Then
            If cboToDoFuKen.SelectedIndex = 0 Then Exit Sub

        ElseIf activeCtrlName = txtHeadTel.Name Then
            ' A fully read-only phone box leaves F5 unchanged.
            If txtHeadTel.ReadOnlyAll = True Then Exit Sub
        ElseIf activeCtrlName = txtKingaku21.Name Then
            ' For these result boxes F5 is enabled only in a text state other than LabelState and
            ' EditState, because both of those states exit early.
            If UIUtil.GetResultTextState(txtKingaku21) = UIUtil.TextState.LabelState Then
                Exit Sub
            ElseIf UIUtil.TextState.EditState.Equals(UIUtil.GetResultTextState(txtKingaku21)) Then
                Exit Sub
            End If
        ElseIf activeCtrlName = txtKanpuchukanNofuGaku.Name Then
            If UIUtil.GetResultTextState(txtKanpuchukanNofuGaku) = UIUtil.TextState.LabelState Then
                Exit Sub
            ElseIf UIUtil.TextState.EditState.Equals(UIUtil.GetResultTextState(txtKanpuchukanNofuGaku)) Then
                Exit Sub
            End If
        ElseIf activeCtrlName = txtZeigaku47a.Name Then
            If UIUtil.GetResultTextState(txtZeigaku47a) = UIUtil.TextState.LabelState Then
                Exit Sub
            ElseIf UIUtil.TextState.EditState.Equals(UIUtil.GetResultTextState(txtZeigaku47a)) Then
                Exit Sub
            End If
        ElseIf activeCtrlName = txtZeigaku47b.Name Then
            If UIUtil.GetResultTextState(txtZeigaku47b) = UIUtil.TextState.LabelState Then
                Exit Sub
            ElseIf UIUtil.TextState.EditState.Equals(UIUtil.GetResultTextState(txtZeigaku47b)) Then
                Exit Sub
            End If
        ElseIf activeCtrlName = txtZeigaku50.Name Then
            If UIUtil.GetResultTextState(txtZeigaku50) = UIUtil.TextState.LabelState Then
                Exit Sub
            ElseIf UIUtil.TextState.EditState.Equals(UIUtil.GetResultTextState(txtZeigaku50)) Then
                Exit Sub
            End If
        ElseIf activeCtrlName = txtZeigaku51.Name Then
            If UIUtil.GetResultTextState(txtZeigaku51) = UIUtil.TextState.LabelState Then
                Exit Sub
            ElseIf UIUtil.TextState.EditState.Equals(UIUtil.GetResultTextState(txtZeigaku51)) Then
                Exit Sub
            End If
        ElseIf activeCtrlName = txtZeigaku52.Name Then
            If UIUtil.GetResultTextState(txtZeigaku52) = UIUtil.TextState.LabelState Then
                Exit Sub
            ElseIf UIUtil.TextState.EditState.Equals(UIUtil.GetResultTextState(txtZeigaku52)) Then
                Exit Sub
            End If
        Else
            ' Any other control that is a JalnorexResultNumericEditor follows the same state rule;
            ' plain text boxes and the combo reach the F5 setup with no condition.
            Dim ctrl = TryCast(Me.ActiveControl, JalnorexResultNumericEditor)
            If ctrl IsNot Nothing Then
                ' txtZeigaku25 and txtZeigaku27 are also excluded whenever they are not tab stops.
                If {"txtZeigaku25", "txtZeigaku27"}.Contains(ctrl.Name) AndAlso ctrl.TabStop = False Then Exit Sub
                Select Case UIUtil.GetResultTextState(ctrl)
                    Case UIUtil.TextState.LabelState
                        Exit Sub
                    Case UIUtil.TextState.EditState
                        Exit Sub
                End Select
            End If
        End If

        '活性コントロールで処理を分ける
        UclBaseFunction.F5KeyText = "上書切替"
        ' F5 is relabelled as the overwrite toggle and stays enabled until the Leave handler
        ' clears it.
        UclBaseFunction.F5Enabled = True

    End Sub

    ''' <summary>
    ''' コントロールLeave処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub txtZeirisiShomei_Leave(sender As Object, e As System.EventArgs) Handles cboYokuChukan.Leave,
                txtHeadAddress1.Leave, txtHeadAddress2.Leave, txtHeadTel.Leave, txtJimushoName.Leave,
                txtShotokuwariZeiritsu.Leave, txtKimatsuShihonto.Leave, txtKeiriSekininshaFurigana.Leave,
                txtHeadHojin.Leave, txtZeirishiName.Leave, txtZeirishiTel.Leave,
                txtHeadKeiriName.Leave, txtHeadDaiName.Leave, txtHeadDaiFuri.Leave, txtHeadHojinFuri.Leave, txtHeadShumoku.Leave,
                txtKingaku09.Leave, txtZeiritsu34.Leave, txtZeiritsu35.Leave, txtZeiritsu36.Leave,
                txtZeiritsu38.Leave, txtZeiritsu40.Leave, txtZeiritsu42.Leave,
                txtKampuKinyuYokinName.Leave, txtKampuKinyuShitenName.Leave, txtKampuKinyuKozaNumber.Leave,
                txtKampuKinyuBankName.Leave, txtHonjinZei08.Leave, txtKingaku18.Leave, txtKingaku18a.Leave,
                txtZeigaku47a.Leave, txtZeigaku47b.Leave, txtZeigaku50.Leave, txtZeigaku51.Leave, txtZeigaku52.Leave,
                txtZeigaku27.Leave, txtZeigaku25.Leave, txtKingaku21.Leave, txtKanpuchukanNofuGaku.Leave
        '上書き制御をクリア
        UclBaseFunction.F5KeyText = ""
        ' Every control in the Enter list clears and disables F5 on Leave, including those whose
        ' Enter handler exited early.
        UclBaseFunction.F5Enabled = False
    End Sub
#End Region

End Class
