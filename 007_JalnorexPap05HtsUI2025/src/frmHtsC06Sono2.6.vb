' Drives one tree page of a return-entry screen: it checks the prefecture choice, sets up controls
' and lookup guides on load, and turns F5–F8 keys and field events into dialogs, overwrite toggles
' and recalculations. Entered values live in ShinkokushoInputData, shared with the parent form and
' the dialogs it opens. Before a dialog opens, GetData writes the page back into that data, and
' SetData reloads the page after OK, so the dialog sees and returns current values. Field edits
' and overwrite changes funnel into CalcBeppyoHtsC06Sono2, which the IsSettingData flag holds back
' while a reload is in progress. Every handler catches its own exceptions and shows the message
' instead of letting them escape.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.UI2025.HtsCommon

Partial Public Class frmHtsC06Sono2

    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' 入力チェック
    ''' </summary>
    Protected Overrides Function PageCheck() As Boolean

        ' The base checks run first; True means an error was found, and that result is returned at
        ' once so the base's message is the one shown.
        Dim errFlg As Boolean = MyBase.PageCheck()
        If errFlg Then
            Return True
        End If

        '都道府県
        If cboToDoFuKen.Items.Count > 0 AndAlso Trim(cboToDoFuKen.Text) = "" Then
            ' A blank prefecture counts as an error only when the combo has items; with an empty
            ' list the check passes. Trim makes a text of only spaces count as blank.
            ShowGetErrorMessage(UserContext, "Hts_Err_TodofukenErr")
            Return True
        End If

        ' False signals that no error was found and the page may proceed.
        Return False
    End Function 'PageCheck

    ''' <summary>
    ''' ページを閉じる直前の処理を行います（キャンセルした場合）
    ''' </summary>
    ''' <param name="isCancel"></param>
    Public Overrides Sub PageCloseAfter(ByVal isCancel As Boolean)
        ' The extra work runs only on cancel: functions are re-enabled and the base handler is
        ' called. On a normal close neither happens, so the base's close handling is skipped in
        ' that case.
        If isCancel Then
            '機能再設定
            EnabledFunction()

            MyBase.PageCloseAfter(isCancel)
        End If
    End Sub

    ''' <summary>
    ''' キーコマンドに対する処理を定義します。
    ''' </summary>
    ''' <param name="keyData">キーコマンド</param>.
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        ' While the e-filing destination guide's target has focus, key handling is decided here.
        ' For every key in this case the method returns False without calling the base, so the
        ' base's dialog-key handling, such as Tab navigation, is skipped and the key goes on to
        ' the control.
        If Not Me.guiEltaxTeishutsusaki Is Nothing AndAlso
            Not Me.guiEltaxTeishutsusaki.TargetControl Is Nothing AndAlso
            Me.guiEltaxTeishutsusaki.TargetControl Is Me.ActiveControl Then
            ' Keys values carry modifiers as flags, so plain Enter or Tab matches only when no
            ' modifier is held. Shift plus the key code matches the second branch. Other
            ' combinations, for example Ctrl+Enter, send no notification.
            If (keyData = Keys.Enter OrElse keyData = Keys.Tab) Then
                'エルタックス提出先データが保持されているかをチェックする
                Me.guiTeishutsusakiObserver.Notify(HtsGuideObserver.NotifyShurui.EnterOrTabKeyDown)
            ElseIf (keyData = CType(Keys.Shift + Keys.Enter, Keys) OrElse
                    keyData = CType(Keys.Shift + Keys.Tab, Keys)) Then
                Me.guiTeishutsusakiObserver.Notify(HtsGuideObserver.NotifyShurui.ShiftEnterOrTabKeyDown)
            End If
            Return False
        End If

        Return MyBase.ProcessDialogKey(keyData)
    End Function

    ''' <summary>
    ''' page_loadイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub frmHtsC06Sono2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The setup order matters: functions and IME furigana links come first, then enabling,
        ' then values and visibility, then the guides. A failure at any step skips every later
        ' step, and its message is shown.
        Try
            '機能再設定
            EnabledFunction()
            '法人名フリガナ
            HojinFurigana.SetCausesImeEvent(txtHeadHojin, True)
            '代表者フリガナ
            DaihyoFurigana.SetCausesImeEvent(txtHeadDaiName, True)
            '経理責任者フリガナ
            KeiriSekininshaFurigana.SetCausesImeEvent(txtHeadKeiriName, True)

            '法人税の　見出し
            lblHeadHojinZei.Text = String.Format("法人税の{0}　　{1}", Environment.NewLine, GetDefaultEra(UserContext))
            '未入力も含めた項目使用可不可設定
            SetEnable()

            ' -- 2023/06/23 法人マイナンバー追加 start --
            SetNValue(txtHojinNumber, ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).HojinNumber)
            ' The corporate number comes from the first row of the advisor info table, so at least
            ' one row is needed. The label is enabled, but the text box is put in the ReadOnly
            ' state, so the number is shown but cannot be edited.
            lblHojinNumber.Enabled = True
            UIUtil.SetEnable(txtHojinNumber, True, UIUtil.TextState.ReadOnly)
            ' -- 2023/06/23 法人マイナンバー追加 end --

            '表示項目設定
            SetControlState()

            '納付先（税務所）ガイド設定
            ZeimuJimushoGuide.ParentForm = Me.ParentForm
            ' The tax-office guide opens on txtHeadZeiJimusho with connection view and adding
            ' turned off. Its title reuses KomosakiBankGuideTitle.
            ZeimuJimushoGuide.IsViewConnect = False
            ZeimuJimushoGuide.IsAddGuide = False
            ZeimuJimushoGuide.GuideTitle = KomosakiBankGuideTitle
            ZeimuJimushoGuide.TargetControl = Me.txtHeadZeiJimusho


            ' The e-filing destination guide is given its title and target before the observer is
            ' built, so the observer is created with a guide that is already set up.
            ' ProcessDialogKey compares against the target set here.
            With Me.guiEltaxTeishutsusaki
                .GuideTitle = HtsGuideObserver.GetEltaxTeishutsusakiGuidTitle()
                .TargetControl = Me.txtEltaxTeishutsusakiGuide
            End With
            ' This observer receives the Enter/Tab notifications that ProcessDialogKey sends for
            ' the destination guide.
            Me.guiTeishutsusakiObserver = New HtsGuideObserver(Me, Me.guiEltaxTeishutsusaki)

        Catch ex As Exception
            ' The error is reported and not rethrown, so the form still opens, possibly only
            ' partly set up.
            Dim message As String = ex.Message
            ShowErrorMessage(GetErrorMessage(message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' 項目に入る
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub txtHeadShumoku_Enter(sender As Object, e As EventArgs) Handles txtHeadHojinFuri.Enter, txtHeadDaiFuri.Enter,
        txtHeadDaiName.Enter, txtHojinZeiwariRitsu.Enter, txtKintowariNenGaku.Enter, txtTokyoSpecialKazeiRitsu.Enter,
        txtTokyoshichosonlKazeiRitsu.Enter, txtKintowariNenKintowariGaku.Enter, txtNofuDofukenminZei.Enter, txtHeadTel.Enter,
        txtD1NofuJigyoZeiShotokuwariGaku.Enter, txtD3NofuJigyoZeiShotokuwariGaku.Enter, txtD3NofuJigyoZeiShunyuGaku.Enter,
        txtKampuKinyuBankName.Enter, txtKampuKinyuShitenName.Enter, txtKampuKinyuYokinName.Enter,
        txtKampuKinyuKozaNumber.Enter, txtKanpuchukanNofuGaku.Enter, txtJimushoName.Enter, txtZeirishiName.Enter,
        txtZeirishiTel.Enter, txtKakuteiToukiJigyoZeiChukanGaku.Enter, txtForeignHojinKojoGaku.Enter,
        txtKakuteiToukiJigyoZeiGaku.Enter, txtD1Shotokuwari400UnderZeiRitsu.Enter, txtD1Shotokuwari800OverZeiRitsu.Enter,
        txtD1Shotokuwari800UnderZeiRitsu.Enter, txtD1ShotokuwariKeigenZeiRitsu.Enter, txtD3ShotokuwariZeiRitsu.Enter,
        txtD3ShunyuZeiRitsu.Enter, txtShunyuwariZeiritsu.Enter, txtShotokuwariZeiritsu.Enter, txtD1FukakachiZeiRitsu.Enter,
        txtD1ShihonZeiRitsu.Enter, txtD3ShihonZeiRitsu.Enter, txtD3FukakachiZeiRitsu.Enter,
        txtD3NofuJigyoZeiFukakachiGaku.Enter, txtD3NofuJigyoZeiShihonGaku.Enter, txtD1NofuJigyoZeiShihonGaku.Enter,
        txtD1NofuJigyoZeiFukakachiGaku.Enter, cboYokuChukan.Enter, txtHeadAddress2.Enter, txtHeadAddress1.Enter,
        txtHeadHojin.Enter, txtKimatsuShihonto.Enter, txtKeiriSekininshaFurigana.Enter, txtHeadKeiriName.Enter,
        txtHeadShumoku.Enter

        Try
            ' Decides whether F5 is offered as the overwrite toggle for the control gaining focus.
            ' Each early Exit Sub leaves F5 as the Leave handler left it: disabled with empty
            ' text.
            Select Case Me.ActiveControl.Name
                Case txtHeadAddress2.Name : If (Me.cboToDoFuKen.SelectedIndex = 0) Then Exit Sub
                Case txtHeadTel.Name : If txtHeadTel.ReadOnlyAll Then Exit Sub
                Case Me.txtKakuteiToukiJigyoZeiChukanGaku.Name
                    ' These two amount fields get no toggle while ReadOnly or Invisible; any other
                    ' state falls through and enables F5.
                    If GetResultTextState(Me.txtKakuteiToukiJigyoZeiChukanGaku) = UIUtil.TextState.ReadOnly OrElse
                    GetResultTextState(Me.txtKakuteiToukiJigyoZeiChukanGaku) = UIUtil.TextState.Invisible Then Exit Sub
                Case Me.txtKakuteiToukiJigyoZeiGaku.Name
                    If GetResultTextState(Me.txtKakuteiToukiJigyoZeiGaku) = UIUtil.TextState.ReadOnly OrElse
                    GetResultTextState(Me.txtKakuteiToukiJigyoZeiGaku) = UIUtil.TextState.Invisible Then Exit Sub
                ' Numeric editors are judged by their own state, and the two special-rate fields
                ' are also skipped when TabStop is off. A control that is not a numeric editor,
                ' such as a name text box, gets through TryCast as Nothing and ends up with F5
                ' enabled.
                Case Else
                    Dim num As JalnorexResultNumericEditor = TryCast(Me.ActiveControl, JalnorexResultNumericEditor)
                    If Not num Is Nothing Then
                        If ((New String() {"txtTokyoSpecialKazeiRitsu", "txtTokyoshichosonlKazeiRitsu"}).Contains(num.Name) _
                        AndAlso num.TabStop = False) Then Exit Sub
                        Dim state As TextState = GetResultTextState(num)
                        If state = TextState.ReadOnly OrElse state = TextState.Invisible Then Exit Sub
                    End If
            End Select
            'F5キー
            UclBaseFunction.F5KeyText = "上書切替"
            ' Reached only when no case above exited. For example, entering txtHeadHojin shows the
            ' label and enables F5, while entering txtHeadTel with ReadOnlyAll set does not.
            UclBaseFunction.F5Enabled = True
        Catch ex As Exception
            Dim message As String = ex.Message
            ShowErrorMessage(GetErrorMessage(message, ex))
        End Try
    End Sub
    ''' <summary>
    ''' 項目を離れる
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub txtZeirisiShomei_Leave(sender As Object, e As EventArgs) Handles txtHeadHojinFuri.Leave, txtHeadDaiFuri.Leave,
        txtHeadDaiName.Leave, txtHojinZeiwariRitsu.Leave, txtKintowariNenGaku.Leave, txtTokyoSpecialKazeiRitsu.Leave,
        txtTokyoshichosonlKazeiRitsu.Leave, txtKintowariNenKintowariGaku.Leave, txtNofuDofukenminZei.Leave, txtHeadTel.Leave,
        txtD1NofuJigyoZeiShotokuwariGaku.Leave, txtD3NofuJigyoZeiShotokuwariGaku.Leave, txtD3NofuJigyoZeiShunyuGaku.Leave,
        txtKampuKinyuBankName.Leave, txtKampuKinyuShitenName.Leave, txtKampuKinyuYokinName.Leave,
        txtKampuKinyuKozaNumber.Leave, txtKanpuchukanNofuGaku.Leave, txtJimushoName.Leave, txtZeirishiName.Leave,
        txtZeirishiTel.Leave, txtKakuteiToukiJigyoZeiChukanGaku.Leave, txtForeignHojinKojoGaku.Leave,
        txtKakuteiToukiJigyoZeiGaku.Leave, txtD1Shotokuwari400UnderZeiRitsu.Leave, txtD1Shotokuwari800OverZeiRitsu.Leave,
        txtD1Shotokuwari800UnderZeiRitsu.Leave, txtD1ShotokuwariKeigenZeiRitsu.Leave, txtD3ShotokuwariZeiRitsu.Leave,
        txtD3ShunyuZeiRitsu.Leave, txtShunyuwariZeiritsu.Leave, txtShotokuwariZeiritsu.Leave, txtD1FukakachiZeiRitsu.Leave,
        txtD1ShihonZeiRitsu.Leave, txtD3ShihonZeiRitsu.Leave, txtD3FukakachiZeiRitsu.Leave,
        txtD3NofuJigyoZeiFukakachiGaku.Leave, txtD3NofuJigyoZeiShihonGaku.Leave, txtD1NofuJigyoZeiShihonGaku.Leave,
        txtD1NofuJigyoZeiFukakachiGaku.Leave, cboYokuChukan.Leave, txtHeadAddress2.Leave, txtHeadAddress1.Leave,
        txtHeadHojin.Leave, txtKimatsuShihonto.Leave, txtKeiriSekininshaFurigana.Leave, txtHeadKeiriName.Leave,
        txtHeadShumoku.Leave
        ' Clearing F5 on every Leave means the next Enter always decides afresh, so the toggle
        ' never carries over to a control that should not have it.
        Try
            'F5キー
            UclBaseFunction.F5KeyText = ""
            UclBaseFunction.F5Enabled = False
        Catch ex As Exception
            Dim message As String = ex.Message
            ShowErrorMessage(GetErrorMessage(message, ex))
        End Try

    End Sub

    ''' <summary>
    ''' 項目上書き切り替え判定
    ''' </summary>
    Private Sub txtHeadShumoku_OverWriteCheckedChanged() Handles txtHeadHojinFuri.OverWriteCheckedChanged,
        txtHeadDaiFuri.OverWriteCheckedChanged, txtHeadDaiName.OverWriteCheckedChanged,
        txtHojinZeiwariRitsu.OverWriteCheckedChanged, txtKintowariNenGaku.OverWriteCheckedChanged,
        txtTokyoSpecialKazeiRitsu.OverWriteCheckedChanged, txtTokyoshichosonlKazeiRitsu.OverWriteCheckedChanged,
        txtKintowariNenKintowariGaku.OverWriteCheckedChanged, txtNofuDofukenminZei.OverWriteCheckedChanged,
        txtHeadTel.OverWriteCheckedChanged, txtD1NofuJigyoZeiShotokuwariGaku.OverWriteCheckedChanged,
        txtD3NofuJigyoZeiShotokuwariGaku.OverWriteCheckedChanged, txtD3NofuJigyoZeiShunyuGaku.OverWriteCheckedChanged,
        txtKampuKinyuBankName.OverWriteCheckedChanged, txtKampuKinyuShitenName.OverWriteCheckedChanged,
        txtKampuKinyuYokinName.OverWriteCheckedChanged, txtKampuKinyuKozaNumber.OverWriteCheckedChanged,
        txtKanpuchukanNofuGaku.OverWriteCheckedChanged, txtJimushoName.OverWriteCheckedChanged,
        txtZeirishiName.OverWriteCheckedChanged, txtZeirishiTel.OverWriteCheckedChanged,
        txtKakuteiToukiJigyoZeiChukanGaku.OverWriteCheckedChanged, txtForeignHojinKojoGaku.OverWriteCheckedChanged,
        txtKakuteiToukiJigyoZeiGaku.OverWriteCheckedChanged, txtD1Shotokuwari400UnderZeiRitsu.OverWriteCheckedChanged,
        txtD1Shotokuwari800OverZeiRitsu.OverWriteCheckedChanged, txtD1Shotokuwari800UnderZeiRitsu.OverWriteCheckedChanged,
        txtD1ShotokuwariKeigenZeiRitsu.OverWriteCheckedChanged, txtD3ShotokuwariZeiRitsu.OverWriteCheckedChanged,
        txtD3ShunyuZeiRitsu.OverWriteCheckedChanged, txtShunyuwariZeiritsu.OverWriteCheckedChanged,
        txtShotokuwariZeiritsu.OverWriteCheckedChanged, txtD1FukakachiZeiRitsu.OverWriteCheckedChanged,
        txtD1ShihonZeiRitsu.OverWriteCheckedChanged, txtD3ShihonZeiRitsu.OverWriteCheckedChanged,
        txtD3FukakachiZeiRitsu.OverWriteCheckedChanged, txtD3NofuJigyoZeiFukakachiGaku.OverWriteCheckedChanged,
        txtD3NofuJigyoZeiShihonGaku.OverWriteCheckedChanged, txtD1NofuJigyoZeiShihonGaku.OverWriteCheckedChanged,
        txtD1NofuJigyoZeiFukakachiGaku.OverWriteCheckedChanged, cboYokuChukan.OverWriteCheckedChanged,
        txtHeadAddress2.OverWriteCheckedChanged, txtHeadAddress1.OverWriteCheckedChanged,
        txtHeadHojin.OverWriteCheckedChanged, txtKimatsuShihonto.OverWriteCheckedChanged,
        txtKeiriSekininshaFurigana.OverWriteCheckedChanged, txtHeadKeiriName.OverWriteCheckedChanged,
        txtHeadShumoku.OverWriteCheckedChanged
        Try
            ' SetData sets IsSettingData while it fills controls, so overwrite changes raised by
            ' loading do not start a recalculation.
            If Me.IsSettingData Then
                Return
            End If
            If (TypeOf Me.ActiveControl Is JalnorexResultTextEditor OrElse
                     TypeOf Me.ActiveControl Is JalnorexResultNumericEditor OrElse
                     TypeOf Me.ActiveControl Is JalnorexResultMultiLineTextBox) Then
                ' For text, numeric and multi-line editors, recalculation runs only when the
                ' control's state is OnlyTextBox.
                If UIUtil.GetResultTextState(Me.ActiveControl) = UIUtil.TextState.OnlyTextBox Then
                    CalcBeppyoHtsC06Sono2()
                End If
            ElseIf Me.ActiveControl Is cboYokuChukan AndAlso cboYokuChukan.IsOverWrite = False Then '法人税額の特別控除がチェックされた時
                ' The combo recalculates only when its overwrite flag has just turned off, so
                ' switching overwrite on alone does not recompute.
                CalcBeppyoHtsC06Sono2()
            End If
        Catch ex As Exception
            Dim message As String = ex.Message
            ShowErrorMessage(GetErrorMessage(message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' F5キー押下時の処理
    ''' </summary>
    Private Sub frmHtsC06Sono2xOld_F5KeyDown() Handles Me.F5KeyDown
        Try
            ' The Enter handler enables F5 only for controls it approves, so this guard keeps the
            ' key from toggling overwrite on a read-only or hidden field.
            If Not UclBaseFunction.F5Enabled Then
                Return
            End If
            Select Case Me.ActiveControl.Name
                Case txtKakuteiToukiJigyoZeiChukanGaku.Name
                    ' The empty ReadOnly and Invisible branches mean F5 does nothing on these
                    ' amount fields in those states. Only other states flip the overwrite flag.
                    If GetResultTextState(Me.txtKakuteiToukiJigyoZeiChukanGaku) = UIUtil.TextState.ReadOnly Then
                    ElseIf GetResultTextState(Me.txtKakuteiToukiJigyoZeiChukanGaku) = UIUtil.TextState.Invisible Then
                    Else
                        txtKakuteiToukiJigyoZeiChukanGaku.IsOverWrite = Not txtKakuteiToukiJigyoZeiChukanGaku.IsOverWrite
                    End If
                Case Me.txtKakuteiToukiJigyoZeiGaku.Name
                    If GetResultTextState(Me.txtKakuteiToukiJigyoZeiGaku) = UIUtil.TextState.ReadOnly Then
                    ElseIf GetResultTextState(Me.txtKakuteiToukiJigyoZeiGaku) = UIUtil.TextState.Invisible Then
                    Else
                        txtKakuteiToukiJigyoZeiGaku.IsOverWrite = Not txtKakuteiToukiJigyoZeiGaku.IsOverWrite
                    End If
                Case Else
                    ' The five editor types each expose IsOverWrite, so each is cast and flipped
                    ' separately. The phone editor is handled here as well. Other controls ignore
                    ' F5.
                    If TypeOf Me.ActiveControl Is JalnorexResultNumericEditor Then
                        With CType(Me.ActiveControl, JalnorexResultNumericEditor)
                            .IsOverWrite = Not .IsOverWrite
                        End With
                    ElseIf TypeOf Me.ActiveControl Is JalnorexResultTextEditor Then
                        With CType(Me.ActiveControl, JalnorexResultTextEditor)
                            .IsOverWrite = Not .IsOverWrite
                        End With
                    ElseIf TypeOf Me.ActiveControl Is JalnorexTelEditor Then
                        With CType(Me.ActiveControl, JalnorexTelEditor)
                            .IsOverWrite = Not .IsOverWrite
                        End With
                    ElseIf TypeOf Me.ActiveControl Is JalnorexResultMultiLineTextBox Then
                        With CType(Me.ActiveControl, JalnorexResultMultiLineTextBox)
                            .IsOverWrite = Not .IsOverWrite
                        End With
                    ElseIf TypeOf Me.ActiveControl Is JalnorexResultComboEditor Then
                        With CType(Me.ActiveControl, JalnorexResultComboEditor)
                            .IsOverWrite = Not .IsOverWrite
                        End With
                    End If
            End Select
        Catch ex As Exception
            Dim message As String = ex.Message
            ShowErrorMessage(GetErrorMessage(message, ex))
        End Try

    End Sub

    ''' <summary>
    ''' 税率表示画面を開く
    ''' </summary>
    Private Sub MyF6KeyDown() Handles Me.F6KeyDown

        Try
            '都道府県が東京都の場合
            '法人税率・法人税額特別控除率等及び地方法人税
            Dim targetForm As String = String.Empty
            ' The selected prefecture code, and the combo text as its name, go into the holder
            ' only when a code is set. With no selection the holder keeps its defaults and only
            ' carries the input data.
            Dim todofukenCode As String = Me.selectedTodoufukenCode
            Dim todofukenName As String = String.Empty
            Dim hyojiData As New HtsChihozeiZeiritsuHyojiDataHolder()
            If Not String.IsNullOrEmpty(Me.selectedTodoufukenCode) Then
                todofukenName = Me.cboToDoFuKen.Text
                hyojiData.TodofukenCode = todofukenCode
                hyojiData.TodofukenName = todofukenName
            End If
            hyojiData.ShinkokushoInputData = Me.ShinkokushoInputData
            ' The separate rate form is chosen only when the code is "13" and at least one row of
            ' the office-info table passes IsShichosonCode131. With code "13" and no such row, or
            ' with any other code, the general rate form opens.
            If "13".Equals(todofukenCode) Then
                If (Me.ShinkokushoInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.AsEnumerable().Any(
                    AddressOf IsShichosonCode131)) Then
                    targetForm = GetType(frmHtsC06RitsuHyojiTokyo).Name
                Else
                    targetForm = GetType(frmHtsC06RitsuHyoji).Name
                End If
            Else
                targetForm = GetType(frmHtsC06RitsuHyoji).Name
            End If
            ' The parent is cast to the input form that owns the rate-display windows. A different
            ' parent throws InvalidCastException, which the Catch below reports.
            If Not CType(Me.ParentForm, frmHtsShinkokushoInput).OpenChihozeiZeiritsuHyoji(targetForm, hyojiData) Then
                Return
            End If
        Catch ex As Exception
            Dim message As String = ex.Message
            ShowErrorMessage(GetErrorMessage(message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' F7キー押下時の処理
    ''' </summary>
    Private Sub frmHtsC06Sono2_F7KeyDown() Handles Me.F7KeyDown
        ' Pending edits are validated and written back before the dialog opens, so it sees current
        ' values. These two calls sit outside the Try, so their exceptions are not caught here.
        Validate()
        GetData()
        Try
            ' The address output setting is read before the dialog opens so a change made inside
            ' it can be detected afterwards.
            Dim addressOutputKbn As String = Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).AddressOutputKbn
            Using frmHtsShozaichiKirikae As New frmHtsShozaichiKirikae
                '地方基本情報データを保持する
                frmHtsShozaichiKirikae.HtsChihoBasicInfoData = Me.ShinkokushoInputData.HtsChihoBasicInfoData
                ' The page is refreshed only on OK and only when the setting actually changed. If
                ' the user confirms without changing it, nothing is redrawn.
                If (FormController.Instance.ShowDialog(frmHtsShozaichiKirikae, TreeBase, Nothing) = DialogResult.OK) AndAlso
                    Not addressOutputKbn = Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).AddressOutputKbn Then
                    ' Focus moves to the first furigana field before SetVisible and SetData
                    ' rebuild the layout and reload values.
                    Me.txtHeadHojinFuri.Focus()
                    Me.SetVisible()
                    Me.SetData()
                End If
            End Using
        Catch ex As Exception
            Dim message As String = ex.Message
            ShowErrorMessage(GetErrorMessage(message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' F8キー押下時の処理
    ''' </summary>
    Private Sub frmHtsC06Sono2_F8KeyDown() Handles Me.F8KeyDown
        ' The dialog receives the input data through this holder and not through properties. The
        ' dialog is created outside Try, so the Finally block can dispose it whether the dialog
        ' succeeds or throws.
        Dim hDataHolder As New HtsShinkokushoInputDataHolder()

        Dim frmHtsChihoShihonkinto As New frmHtsChihoShihonkinto

        Try
            hDataHolder.ShinkokushoInputData = Me.ShinkokushoInputData
            ' Only OK reloads the page; cancelling leaves the displayed values as they were.
            If FormController.Instance.ShowDialog(frmHtsChihoShihonkinto, TreeBase, hDataHolder) = DialogResult.OK Then
                Me.SetData()
            End If
        Catch ex As Exception
            Dim message As String = ex.Message
            ShowErrorMessage(GetErrorMessage(message, ex))
        Finally
            frmHtsChihoShihonkinto.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' 住所地等異動届ボタンイベント
    ''' </summary>
    Private Sub btnShozichiTeisei_Click()
        Try
            ' The current page is written back first so the address-change dialog works with
            ' up-to-date advisor and local basic data.
            GetData()
            Using frmShozichiHenko As New frmHtsShozichiHenko

                'パラメータセット
                frmShozichiHenko.CmmKomonsakiInfoData = Me.ShinkokushoInputData.CmmKomonsakiInfoData

                '地方基本情報データを渡す
                frmShozichiHenko.HtsChihoBasicInfoData = Me.ShinkokushoInputData.HtsChihoBasicInfoData

                '画面遷移
                Dim dr As DialogResult = FormController.Instance.ShowDialog(frmShozichiHenko, Me.TreeBase, Nothing)

                ' After OK the page is reloaded from the data the dialog edited; any other result
                ' leaves it unchanged.
                If (dr = DialogResult.OK) Then
                    Me.SetData()
                End If
            End Using
        Catch ex As Exception
            Dim message As String = ex.Message
            ShowErrorMessage(GetErrorMessage(message, ex))
        End Try
    End Sub

    Private Sub cboToDoFuKen_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboToDoFuKen.SelectedIndexChanged
        Try
            'ページ遷移前処理でコンボボックスの選択行インデックスを変更した場合は、保存処理を行わない
            If nowToDoFuKen.editRow >= 0 AndAlso isPageAfterSelect = False Then
                GetData()
            End If
            ' Worked case: editRow is 2 and the user picks index 5. GetData saves row 2, editRow
            ' becomes 5, and SetData shows row 5's values.
            nowToDoFuKen.editRow = cboToDoFuKen.SelectedIndex
            SetData()

            '子画面の税率表示画面を閉じる
            DirectCast(Me.ParentForm, frmHtsShinkokushoInput).CloseChildZeiritsuHyoji(False)
        Catch ex As Exception
            Dim message As String = ex.Message
            ShowErrorMessage(GetErrorMessage(message, ex))

        End Try
    End Sub

    ''' <summary>
    ''' Validated handlers recalculate only when the text was actually modified, so tabbing through
    ''' a field without typing does not recompute.
    ''' </summary>
    Private Sub txtKimatsuShihonto_Validated(sender As Object, e As EventArgs) Handles txtKimatsuShihonto.Validated
        Try
            If Me.txtKimatsuShihonto.Modified Then
                Me.CalcBeppyoHtsC06Sono2()
                ' Modified is cleared after recalculation so a later validation without a new edit
                ' does not run the calculation again.
                Me.txtKimatsuShihonto.Modified = False
            End If
        Catch ex As Exception
            Dim message As String = ex.Message
            ShowErrorMessage(GetErrorMessage(message, ex))
        End Try
    End Sub
    ''' <summary>
    ''' This rate field can also trigger a recalculation through the overwrite handler; here a typed
    ''' change is what triggers it.
    ''' </summary>
    Private Sub txtHojinZeiwariRitsu_Validated(sender As Object, e As EventArgs) Handles txtHojinZeiwariRitsu.Validated
        Try
            If Me.txtHojinZeiwariRitsu.Modified Then
                Me.CalcBeppyoHtsC06Sono2()
                Me.txtHojinZeiwariRitsu.Modified = False
            End If
        Catch ex As Exception
            Dim message As String = ex.Message
            ShowErrorMessage(GetErrorMessage(message, ex))
        End Try
    End Sub

    Private Sub txtForeignHojinKojoGaku_Validated(sender As Object, e As EventArgs) Handles txtForeignHojinKojoGaku.Validated
        Try
            If Me.txtForeignHojinKojoGaku.Modified Then
                Me.CalcBeppyoHtsC06Sono2()
                Me.txtForeignHojinKojoGaku.Modified = False
            End If
        Catch ex As Exception
            Dim message As String = ex.Message
            ShowErrorMessage(GetErrorMessage(message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' This field and the ones below through txtKintowariJimushoTsuki are not in the Enter, Leave
    ''' or overwrite handler lists, so this Validated handler is their only path to recalculation
    ''' and F5 does not toggle them.
    ''' </summary>
    Private Sub txtKasoKeiriHojinZeiwariKojoGaku_Validated(sender As Object, e As EventArgs) Handles txtKasoKeiriHojinZeiwariKojoGaku.Validated
        Try
            If Me.txtKasoKeiriHojinZeiwariKojoGaku.Modified Then
                Me.CalcBeppyoHtsC06Sono2()
                Me.txtKasoKeiriHojinZeiwariKojoGaku.Modified = False
            End If
        Catch ex As Exception
            Dim message As String = ex.Message
            ShowErrorMessage(GetErrorMessage(message, ex))
        End Try
    End Sub

    Private Sub txtKakuteiToukiHojinZeiwariChukanGaku_Validated(sender As Object, e As EventArgs) Handles txtKakuteiToukiHojinZeiwariChukanGaku.Validated
        Try
            If Me.txtKakuteiToukiHojinZeiwariChukanGaku.Modified Then
                Me.CalcBeppyoHtsC06Sono2()
                Me.txtKakuteiToukiHojinZeiwariChukanGaku.Modified = False
            End If
        Catch ex As Exception
            Dim message As String = ex.Message
            ShowErrorMessage(GetErrorMessage(message, ex))
        End Try
    End Sub

    Private Sub txtKakuteiToukiHojinZeiwariGaku_Validated(sender As Object, e As EventArgs) Handles txtKakuteiToukiHojinZeiwariGaku.Validated
        Try
            If Me.txtKakuteiToukiHojinZeiwariGaku.Modified Then
                Me.CalcBeppyoHtsC06Sono2()
                Me.txtKakuteiToukiHojinZeiwariGaku.Modified = False
            End If
        Catch ex As Exception
            Dim message As String = ex.Message
            ShowErrorMessage(GetErrorMessage(message, ex))
        End Try
    End Sub

    Private Sub txtSozeiHojinZeiwariKojoGaku_Validated(sender As Object, e As EventArgs) Handles txtSozeiHojinZeiwariKojoGaku.Validated
        Try
            If Me.txtSozeiHojinZeiwariKojoGaku.Modified Then
                Me.CalcBeppyoHtsC06Sono2()
                Me.txtSozeiHojinZeiwariKojoGaku.Modified = False
            End If
        Catch ex As Exception
            Dim message As String = ex.Message
            ShowErrorMessage(GetErrorMessage(message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' The months field feeds the same calculation; only a modified value triggers it.
    ''' </summary>
    Private Sub txtKintowariJimushoTsuki_Validated(sender As Object, e As EventArgs) Handles txtKintowariJimushoTsuki.Validated
        Try
            If Me.txtKintowariJimushoTsuki.Modified Then
                Me.CalcBeppyoHtsC06Sono2()
                Me.txtKintowariJimushoTsuki.Modified = False
            End If
        Catch ex As Exception
            Dim message As String = ex.Message
            ShowErrorMessage(GetErrorMessage(message, ex))
        End Try
    End Sub
    ''' <summary>
    ''' This annual amount is also in the overwrite handler list, so it can recompute when typed
    ''' into here or when its overwrite state changes.
    ''' </summary>
    Private Sub txtKintowariNenGaku_Validated(sender As Object, e As EventArgs) Handles txtKintowariNenGaku.Validated
        Try
            If Me.txtKintowariNenGaku.Modified Then
                Me.CalcBeppyoHtsC06Sono2()
                Me.txtKintowariNenGaku.Modified = False
            End If
        Catch ex As Exception
            Dim message As String = ex.Message
            ShowErrorMessage(GetErrorMessage(message, ex))
        End Try
    End Sub
    ''' <summary>
    ''' The last field with this check-modified, recalculate, reset pattern; a new recalculating
    ''' field needs its own handler like these.
    ''' </summary>
    Private Sub txtKintowariNenKintowariGaku_Validated(sender As Object, e As EventArgs) Handles txtKintowariNenKintowariGaku.Validated
        Try
            If Me.txtKintowariNenKintowariGaku.Modified Then
                Me.CalcBeppyoHtsC06Sono2()
                Me.txtKintowariNenKintowariGaku.Modified = False
            End If
        Catch ex As Exception
            Dim message As String = ex.Message
            ShowErrorMessage(GetErrorMessage(message, ex))
        End Try
    End Sub
End Class
