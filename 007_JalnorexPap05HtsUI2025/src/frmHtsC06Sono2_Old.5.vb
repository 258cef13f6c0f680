' Runs the user side of a tree page that edits one prefecture's local tax schedule at a time. On
' load it sets up the furigana IME hooks, the era label, the corporate number box and two guide
' controls. A large group of editors shares Enter, Leave and OverWriteCheckedChanged handlers:
' Enter turns F5 on only when the focused box's result state allows overwriting, Leave turns it
' off again, F5 flips IsOverWrite, and a change of overwrite state on an Edited box recalculates
' through CalcBeppyoHtsC06Sono2. Validated handlers recalculate whenever their box's Modified flag
' is set and then clear it. Changing prefecture saves the current one with GetData, then loads the
' new one with SetData; F6 and F8 open the rate display and capital screens.
Imports Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway
Imports Jalnorex.Pap05.Gsk.Data
Imports System.Data
Imports Jalnorex.Pap05.Common.Data
Imports Jalnorex.Pap05.Hts.DB2025
Imports Jalnorex.Pap05.Gsk.Data.DBAccess2025
Imports Jalnorex.Pap05.Gsk.Data.Dataset2025
Partial Public Class frmHtsC06Sono2_Old
    Inherits frmHtsTreePageBase

#Region "メソッド"

    ''' <summary>
    ''' フォームロード
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub frmHtsC06Sono2_Old_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' All setup steps share one Try, so an exception in an early step such as EnabledFunction
        ' skips every later step, including the guide and observer setup, and only an error
        ' message box is shown.
        Try
            'フォーム項目の初期設定を行う
            EnabledFunction()

            'ふりがな項目を設定
            'formの「meImeMode = Hiragana」だと、フォーカスを取得するとIMEは「ひらがな」に強制変換されてしまう為、使用出来なくなった
            'フォームの「meImeMode = Disabled」としコードよりIMEをOFFにする様にする。
            HojinFurigana.SetCausesImeEvent(Me.txtHeadHojin, True)
            ' Each furigana helper is attached to the name box it belongs to, with True passed
            ' just as for the corporate name box above; the form itself keeps ImeMode Disabled, so
            ' IME handling for these boxes comes only from these calls.
            DaihyoFurigana.SetCausesImeEvent(Me.txtHeadDaiName, True)  '代表者ふりがな
            ' The accounting officer's name box gets the same hook; txtKeiriSekininshaFurigana, in
            ' the shared handler lists below, is a separate box from the one hooked here.
            KeiriSekininshaFurigana.SetCausesImeEvent(Me.txtHeadKeiriName, True)   '経理責任者ふりがな

            '法人税計算
            lblHeadHojinZei.Text = String.Format("法人税の{0}　　{1}", Environment.NewLine, GetDefaultEra(UserContext))

            'コントロール制御
            SetEnable()
            '2024
            SetNValue(txtHojinNumber, ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).HojinNumber)
            ' The corporate number above is read from row 0 of M_CmmKomonsakiInfo, so that table
            ' needs at least one row, or the index fails and the rest of the load is skipped by
            ' the catch.
            lblHojinNumber.Enabled = True
            ' The box is marked ExternalData, the same state the Enter and F5 handlers treat as
            ' not switchable to overwrite; txtHojinNumber is not in their Handles lists in any
            ' case.
            UIUtil.SetEnable(txtHojinNumber, True, UIUtil.TextState.ExternalData)
            ''--2024でテキストボックスを四種類になるため
            SetControlState()

            '事務所名ガイドの設定
            ZeimuJimushoGuide.ParentForm = ParentForm
            ' Both switches are turned off for the tax office guide; the title comes from
            ' KomosakiBankGuideTitle, and the guide's target is the tax office text box.
            ZeimuJimushoGuide.IsViewConnect = False
            ZeimuJimushoGuide.IsAddGuide = False
            ZeimuJimushoGuide.GuideTitle = KomosakiBankGuideTitle
            ZeimuJimushoGuide.TargetControl = txtHeadZeiJimusho

            'eLTAX提出先情報取込み依頼書ガイドの設定
            With guiEltaxTeishutsusaki
                ' The title comes from a shared getter on HtsGuideObserver, the same class that is
                ' built with this guide just below and shows the guide's content in the title bar.
                .GuideTitle = HtsGuideObserver.GetEltaxTeishutsusakiGuidTitle()
                .TargetControl = txtEltaxTeishutsusakiGuide
            End With

            'タイトルバーのガイドの内容を表示するリスナを設定
            guiTeishutsusakiObserver = New HtsGuideObserver(Me, guiEltaxTeishutsusaki)

        Catch ex As Exception
            'エラーログ出力
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Decides on focus whether F5 (overwrite toggle) is offered. The two definite-amount business
    ''' tax boxes are matched by name and state-checked whatever their type; any other control is
    ''' state-checked only if it is a JalnorexResultNumericEditor. An ExternalData or Initialized
    ''' state ends the handler before F5 is enabled. Because Leave of the previous box runs first
    ''' and disables F5, an early exit leaves the key off; for example, entering
    ''' txtKakuteiToukiJigyoZeiGaku in Initialized state leaves F5 disabled, while entering it in
    ''' Edited state enables it.
    ''' </summary>
    Private Sub txtHeadShumoku_Enter(sender As Object, e As EventArgs) _
                        Handles txtHeadShumoku.Enter,
                                txtHeadHojinFuri.Enter,
                                txtHeadDaiFuri.Enter,
                                txtHeadDaiName.Enter,
                                txtHeadKeiriName.Enter,
                                txtHojinZeiwariRitsu.Enter,
                                txtKintowariNenGaku.Enter,
                                txtTokyoSpecialKazeiRitsu.Enter,
                                txtTokyoshichosonlKazeiRitsu.Enter,
                                txtHeadAddress1.Enter,
                                txtHeadAddress2.Enter,
                                txtHeadHojin.Enter,
                                txtKintowariNenKintowariGaku.Enter,
                                txtNofuDofukenminZei.Enter,
                                txtHeadTel.Enter,
                                txtKeiriSekininshaFurigana.Enter,
                                txtKimatsuShihonto.Enter,
                                txtD1NofuJigyoZeiShotokuwariGaku.Enter,
                                txtD3NofuJigyoZeiShotokuwariGaku.Enter,
                                txtD3NofuJigyoZeiShunyuGaku.Enter,
                                txtKampuKinyuBankName.Enter,
                                txtKampuKinyuShitenName.Enter,
                                txtKampuKinyuYokinName.Enter,
                                txtKampuKinyuKozaNumber.Enter,
                                txtKanpuchukanNofuGaku.Enter,
                                txtJimushoName.Enter,
                                txtZeirishiName.Enter,
                                txtZeirishiTel.Enter,
                                txtKakuteiToukiJigyoZeiChukanGaku.Enter,
                                txtForeignHojinKojoGaku.Enter,
                                txtKakuteiToukiJigyoZeiGaku.Enter,
                                txtD1Shotokuwari400UnderZeiRitsu.Enter,
                                txtD1Shotokuwari800OverZeiRitsu.Enter,
                                txtD1Shotokuwari800UnderZeiRitsu.Enter,
                                txtD1ShotokuwariKeigenZeiRitsu.Enter,
                                txtD3ShotokuwariZeiRitsu.Enter,
                                txtD3ShunyuZeiRitsu.Enter,
                                txtShunyuwariZeiritsu.Enter,
                                txtShotokuwariZeiritsu.Enter,
                                txtD1FukakachiZeiRitsu.Enter,
                                txtD1ShihonZeiRitsu.Enter,
                                txtD3ShihonZeiRitsu.Enter,
                                txtD3FukakachiZeiRitsu.Enter,
                                txtD3NofuJigyoZeiFukakachiGaku.Enter,
                                txtD3NofuJigyoZeiShihonGaku.Enter,
                                txtD1NofuJigyoZeiShihonGaku.Enter,
                                txtD1NofuJigyoZeiFukakachiGaku.Enter

        ' Errors are shown with the same message box as every other handler here, and F5 then
        ' keeps whatever state Leave gave it.
        Try
            ' The name of ActiveControl is compared instead of using sender; if ActiveControl is
            ' Nothing, the NullReferenceException is caught below and reported.
            Dim activeCtl As String = Me.ActiveControl.Name

            ' Each named box reads its state twice, once per compared value; both reads must
            ' return neither ExternalData nor Initialized for F5 to be enabled.
            If activeCtl = txtKakuteiToukiJigyoZeiChukanGaku.Name Then
                '上書状態を更新する項目
                If UIUtil.GetResultTextState(txtKakuteiToukiJigyoZeiChukanGaku) = UIUtil.TextState.ExternalData _
                    OrElse UIUtil.GetResultTextState(txtKakuteiToukiJigyoZeiChukanGaku) = UIUtil.TextState.Initialized Then
                    ' Leaving here keeps F5 disabled, so pressing F5 on this box does nothing.
                    Exit Sub
                End If
            ElseIf activeCtl = txtKakuteiToukiJigyoZeiGaku.Name Then
                '上書状態を更新する項目
                If UIUtil.GetResultTextState(txtKakuteiToukiJigyoZeiGaku) = UIUtil.TextState.ExternalData _
                    OrElse UIUtil.GetResultTextState(txtKakuteiToukiJigyoZeiGaku) = UIUtil.TextState.Initialized Then
                    ' Same rule as the interim amount box: locked states keep F5 off for the
                    ' definite amount.
                    Exit Sub
                End If
            Else

                ' Only a JalnorexResultNumericEditor is state-checked here. Any other control in
                ' the Handles list falls through and gets F5 whatever its state.
                Dim resultTextBox As JalnorexResultNumericEditor = TryCast(Me.ActiveControl, JalnorexResultNumericEditor)
                ' A control that is not a numeric editor, such as a text or phone box in the list,
                ' skips this whole block and reaches the F5 enabling below.
                If resultTextBox IsNot Nothing Then
                    ' The array is matched with LINQ Contains, an exact, case-sensitive name
                    ' match; only these two Tokyo rate boxes get the TabStop test.
                    If New String() {"txtTokyoSpecialKazeiRitsu", "txtTokyoshichosonlKazeiRitsu"}.Contains(resultTextBox.Name) Then
                        ' For these two boxes, TabStop False ends the handler before the state is
                        ' read; for example, txtTokyoSpecialKazeiRitsu with TabStop False and
                        ' state Edited still gets no F5.
                        If resultTextBox.TabStop = False Then
                            Exit Sub
                        End If
                    End If
                    ' Only ExternalData and Initialized block F5; every other state, for example
                    ' Edited, falls through to the enabling below.
                    Select Case UIUtil.GetResultTextState(resultTextBox)
                        ' Framework.UI.UIUtil.TextState here is the same enum written as
                        ' UIUtil.TextState elsewhere in this handler.
                        Case Framework.UI.UIUtil.TextState.ExternalData, Framework.UI.UIUtil.TextState.Initialized
                            Exit Sub
                        ' Any other state is left alone here so that control reaches the shared F5
                        ' enabling after the If block.
                        Case Else
                            '何もしない
                    End Select
                End If
            End If

            '上書状態を更新する項目
            ''F5キー表示 上書き or 挿入
            UclBaseFunction.F5KeyText = "上書切替"
            ' F5Enabled is the flag the F5 handler tests first, so setting it here is what makes
            ' the key act on this box until Leave clears it.
            UclBaseFunction.F5Enabled = True 'F5Key使用可
        Catch ex As Exception
            'エラーログ出力
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Shared Leave handler for the same list of boxes; it clears the F5 label and disables the
    ''' key, so F5 only works while focus stays on the box whose Enter allowed it.
    ''' </summary>
    Private Sub txtZeirisiShomei_Leave(sender As Object, e As EventArgs) _
                        Handles txtHeadShumoku.Leave,
                                txtHeadHojinFuri.Leave,
                                txtHeadDaiFuri.Leave,
                                txtHeadDaiName.Leave,
                                txtHeadKeiriName.Leave,
                                txtHojinZeiwariRitsu.Leave,
                                txtKintowariNenGaku.Leave,
                                txtTokyoSpecialKazeiRitsu.Leave,
                                txtTokyoshichosonlKazeiRitsu.Leave,
                                txtHeadAddress1.Leave,
                                txtHeadAddress2.Leave,
                                txtHeadHojin.Leave,
                                txtKintowariNenKintowariGaku.Leave,
                                txtNofuDofukenminZei.Leave,
                                txtHeadTel.Leave,
                                txtKeiriSekininshaFurigana.Leave,
                                txtKimatsuShihonto.Leave,
                                txtD1NofuJigyoZeiShotokuwariGaku.Leave,
                                txtD3NofuJigyoZeiShotokuwariGaku.Leave,
                                txtD3NofuJigyoZeiShunyuGaku.Leave,
                                txtKampuKinyuBankName.Leave,
                                txtKampuKinyuShitenName.Leave,
                                txtKampuKinyuYokinName.Leave,
                                txtKampuKinyuKozaNumber.Leave,
                                txtKanpuchukanNofuGaku.Leave,
                                txtJimushoName.Leave,
                                txtZeirishiName.Leave,
                                txtZeirishiTel.Leave,
                                txtKakuteiToukiJigyoZeiChukanGaku.Leave,
                                txtForeignHojinKojoGaku.Leave,
                                txtKakuteiToukiJigyoZeiGaku.Leave,
                                txtD1Shotokuwari400UnderZeiRitsu.Leave,
                                txtD1Shotokuwari800OverZeiRitsu.Leave,
                                txtD1Shotokuwari800UnderZeiRitsu.Leave,
                                txtD1ShotokuwariKeigenZeiRitsu.Leave,
                                txtD3ShotokuwariZeiRitsu.Leave,
                                txtD3ShunyuZeiRitsu.Leave,
                                txtShunyuwariZeiritsu.Leave,
                                txtShotokuwariZeiritsu.Leave,
                                txtD1FukakachiZeiRitsu.Leave,
                                txtD1ShihonZeiRitsu.Leave,
                                txtD3ShihonZeiRitsu.Leave,
                                txtD3FukakachiZeiRitsu.Leave,
                                txtD3NofuJigyoZeiFukakachiGaku.Leave,
                                txtD3NofuJigyoZeiShihonGaku.Leave,
                                txtD1NofuJigyoZeiShihonGaku.Leave,
                                txtD1NofuJigyoZeiFukakachiGaku.Leave

        ' No state check is needed on leave: clearing happens for every box in the list, whatever
        ' its type or state.
        Try
            'ファンクションキーの初期化-------------------START--------------------
            UclBaseFunction.F5KeyText = ""
            ' WinForms raises Leave on the old box before Enter on the new one, so this reset
            ' always comes before the next Enter may enable F5 again.
            UclBaseFunction.F5Enabled = False 'F5Key使用不可
            'ファンクションキーの初期化-------------------END--------------------

        Catch ex As Exception
            'エラーログ出力
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 項目上書き状態の変更イベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtHeadShumoku_OverWriteCheckedChanged() Handles txtHeadShumoku.OverWriteCheckedChanged,
                                                                 txtHeadHojinFuri.OverWriteCheckedChanged,
                                                                 txtHeadDaiFuri.OverWriteCheckedChanged,
                                                                 txtHeadDaiName.OverWriteCheckedChanged,
                                                                 txtHeadKeiriName.OverWriteCheckedChanged,
                                                                 txtHojinZeiwariRitsu.OverWriteCheckedChanged,
                                                                 txtKintowariNenGaku.OverWriteCheckedChanged,
                                                                 txtTokyoSpecialKazeiRitsu.OverWriteCheckedChanged,
                                                                 txtTokyoshichosonlKazeiRitsu.OverWriteCheckedChanged,
                                                                 txtHeadAddress1.OverWriteCheckedChanged,
                                                                 txtHeadAddress2.OverWriteCheckedChanged,
                                                                 txtHeadHojin.OverWriteCheckedChanged,
                                                                 txtKintowariNenKintowariGaku.OverWriteCheckedChanged,
                                                                 txtNofuDofukenminZei.OverWriteCheckedChanged,
                                                                 txtHeadTel.OverWriteCheckedChanged,
                                                                 txtKeiriSekininshaFurigana.OverWriteCheckedChanged,
                                                                 txtKimatsuShihonto.OverWriteCheckedChanged,
                                                                 txtD1NofuJigyoZeiShotokuwariGaku.OverWriteCheckedChanged,
                                                                 txtD3NofuJigyoZeiShotokuwariGaku.OverWriteCheckedChanged,
                                                                 txtD3NofuJigyoZeiShunyuGaku.OverWriteCheckedChanged,
                                                                 txtKampuKinyuBankName.OverWriteCheckedChanged,
                                                                 txtKampuKinyuShitenName.OverWriteCheckedChanged,
                                                                 txtKampuKinyuYokinName.OverWriteCheckedChanged,
                                                                 txtKampuKinyuKozaNumber.OverWriteCheckedChanged,
                                                                 txtKanpuchukanNofuGaku.OverWriteCheckedChanged,
                                                                 txtJimushoName.OverWriteCheckedChanged,
                                                                 txtZeirishiName.OverWriteCheckedChanged,
                                                                 txtZeirishiTel.OverWriteCheckedChanged,
                                                                 txtKakuteiToukiJigyoZeiChukanGaku.OverWriteCheckedChanged,
                                                                 txtForeignHojinKojoGaku.OverWriteCheckedChanged,
                                                                 txtKakuteiToukiJigyoZeiGaku.OverWriteCheckedChanged,
                                                                 txtD1Shotokuwari400UnderZeiRitsu.OverWriteCheckedChanged,
                                                                 txtD1Shotokuwari800OverZeiRitsu.OverWriteCheckedChanged,
                                                                 txtD1Shotokuwari800UnderZeiRitsu.OverWriteCheckedChanged,
                                                                 txtD1ShotokuwariKeigenZeiRitsu.OverWriteCheckedChanged,
                                                                 txtD3ShotokuwariZeiRitsu.OverWriteCheckedChanged,
                                                                 txtD3ShunyuZeiRitsu.OverWriteCheckedChanged,
                                                                 txtShunyuwariZeiritsu.OverWriteCheckedChanged,
                                                                 txtShotokuwariZeiritsu.OverWriteCheckedChanged,
                                                                 txtD1FukakachiZeiRitsu.OverWriteCheckedChanged,
                                                                 txtD1ShihonZeiRitsu.OverWriteCheckedChanged,
                                                                 txtD3ShihonZeiRitsu.OverWriteCheckedChanged,
                                                                 txtD3FukakachiZeiRitsu.OverWriteCheckedChanged,
                                                                 txtD3NofuJigyoZeiFukakachiGaku.OverWriteCheckedChanged,
                                                                 txtD3NofuJigyoZeiShihonGaku.OverWriteCheckedChanged,
                                                                 txtD1NofuJigyoZeiShihonGaku.OverWriteCheckedChanged,
                                                                 txtD1NofuJigyoZeiFukakachiGaku.OverWriteCheckedChanged

        ' The event has no arguments, so the handler uses ActiveControl to find the box whose
        ' overwrite state changed; it runs for any box in the list, including those toggled by F5.
        Try
            '読込中なら処理を抜ける
            If IsSettingData Then
                ' Skipped while IsSettingData is True, so changes made while data is loaded into
                ' the page do not start a recalculation.
                Exit Sub
            End If

            ' A JalnorexTelEditor can be toggled by F5 but is not in this list, so toggling it
            ' never recalculates.
            If TypeOf Me.ActiveControl Is JalnorexResultTextEditor _
                OrElse TypeOf Me.ActiveControl Is JalnorexResultNumericEditor _
                OrElse TypeOf Me.ActiveControl Is JalnorexResultMultiLineTextBox Then

                '上書状態を更新する項目
                If UIUtil.GetResultTextState(Me.ActiveControl) = UIUtil.TextState.Edited Then
                    '別表を再計算する。
                    CalcBeppyoHtsC06Sono2()
                End If
            End If

        Catch ex As Exception
            'エラーログ出力
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F5キー押下イベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsC06Sono2_OldxOld_F5KeyDown() Handles Me.F5KeyDown

        ' Flips the overwrite state of the focused box. The two definite-amount boxes are checked
        ' again by name against ExternalData and Initialized before toggling; others are toggled
        ' by type. For example, pressing F5 on txtKakuteiToukiJigyoZeiGaku in Edited state changes
        ' IsOverWrite from False to True, and pressing again changes it back.
        Try
            '使用不可の際は処理を行わない
            If Not UclBaseFunction.F5Enabled Then
                ' This is the flag that Enter sets and Leave clears, so F5 on a box that failed
                ' the Enter check, or on any box outside the list, returns here.
                Exit Sub
            End If


            ' As in Enter, a Nothing ActiveControl throws here and ends in the error message
            ' rather than a toggle.
            Dim activeCtl As String = Me.ActiveControl.Name

            If activeCtl = txtKakuteiToukiJigyoZeiChukanGaku.Name Then
                '上書状態を更新する項目
                If Not UIUtil.GetResultTextState(txtKakuteiToukiJigyoZeiChukanGaku).Equals(UIUtil.TextState.ExternalData) AndAlso
                    Not UIUtil.GetResultTextState(txtKakuteiToukiJigyoZeiChukanGaku).Equals(UIUtil.TextState.Initialized) Then
                    ' The state is read again at key press, so a box that reached ExternalData or
                    ' Initialized after Enter is not toggled even though F5 is still enabled.
                    txtKakuteiToukiJigyoZeiChukanGaku.IsOverWrite = Not txtKakuteiToukiJigyoZeiChukanGaku.IsOverWrite
                End If
            ElseIf activeCtl = txtKakuteiToukiJigyoZeiGaku.Name Then
                '上書状態を更新する項目
                If Not UIUtil.GetResultTextState(txtKakuteiToukiJigyoZeiGaku).Equals(UIUtil.TextState.ExternalData) AndAlso
                    Not UIUtil.GetResultTextState(txtKakuteiToukiJigyoZeiGaku).Equals(UIUtil.TextState.Initialized) Then
                    ' The same re-check and flip for the definite amount; each press inverts the
                    ' current value, so two presses give back the starting state.
                    txtKakuteiToukiJigyoZeiGaku.IsOverWrite = Not txtKakuteiToukiJigyoZeiGaku.IsOverWrite
                End If
            Else
                ' Types are tested in order numeric, text, then phone editor; a
                ' JalnorexResultMultiLineTextBox or any other type matches none of them and is not
                ' toggled by F5.
                If TypeOf Me.ActiveControl Is JalnorexResultNumericEditor Then
                    ' For these types no state check is made here; the Enter handler's check,
                    ' which for text and phone editors does not read the state, is the only gate.
                    DirectCast(Me.ActiveControl, JalnorexResultNumericEditor).IsOverWrite = Not DirectCast(Me.ActiveControl, JalnorexResultNumericEditor).IsOverWrite
                ElseIf TypeOf Me.ActiveControl Is JalnorexResultTextEditor Then
                    DirectCast(Me.ActiveControl, JalnorexResultTextEditor).IsOverWrite = Not DirectCast(Me.ActiveControl, JalnorexResultTextEditor).IsOverWrite
                ElseIf TypeOf Me.ActiveControl Is JalnorexTelEditor Then
                    DirectCast(Me.ActiveControl, JalnorexTelEditor).IsOverWrite = Not DirectCast(Me.ActiveControl, JalnorexTelEditor).IsOverWrite
                End If
            End If
        Catch ex As Exception
            'エラーログ出力
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F6キー押下イベント
    ''' </summary>
    ''' <remarks>
    ''' 地方税法の改正に伴い、F6キーをマージ
    ''' </remarks>
    Private Sub MyF6KeyDown() Handles Me.F6KeyDown
        ' Gathers the selected prefecture and the shared input data into a holder and asks the
        ' parent input form to open the right local tax rate view. With no prefecture selected,
        ' the holder carries only the input data and the plain rate view is chosen.
        Try
            Dim viewName As String = String.Empty
            ' The code comes from the selectedTodoufukenCode field; an empty or Nothing value
            ' skips the code and name below and cannot equal "13", so the plain rate view opens.
            Dim todoufukenCode As String = Me.selectedTodoufukenCode
            Dim todoufukenName As String = String.Empty
            Dim dataHolder = New HtsChihozeiZeiritsuHyojiDataHolder()
            ' The code goes into the holder only when it is set, so the opened view gets
            ' Nothing-or-empty defaults for code and name otherwise.
            If Not String.IsNullOrEmpty(Me.selectedTodoufukenCode) Then
                '都道府県が選択されている場合、選択中の都道府県で画面表示する
                todoufukenName = Me.cboToDoFuKen.Text '****地方税率表示のタイトルに表示する名前を作成
                ' The name for the rate view title is the combo box's current text, taken at key
                ' press, paired with the code from the field.
                dataHolder.TodofukenCode = todoufukenCode
                ' Holder code and name are set together, so the opened view always gets a matching
                ' pair or neither.
                dataHolder.TodofukenName = todoufukenName
            End If
            '3b.「地方税率表示」ボタン押下時の画面判定お知らせ文書修正------Start
            dataHolder.ShinkokushoInputData = ShinkokushoInputData
            '3b.「地方税率表示」ボタン押下時の画面判定お知らせ文書修正------End

            If "13".Equals(todoufukenCode) Then
                '自治体コードが13（東京都）の場合、地方税率表示（東京都）を開く
                '3b.「地方税率表示」ボタン押下時の画面判定お知らせ文書修正------Start
                If ShinkokushoInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.AsEnumerable().Any(AddressOf IsTokyo23Ward) Then
                    ' The Tokyo view is chosen only when the code is "13" and at least one office
                    ' row passes IsTokyo23Ward; for example, code "13" with no matching office
                    ' rows still opens the plain rate view.
                    viewName = GetType(frmHtsC06RitsuHyojiTokyo).Name
                Else
                    ' Code "13" without a qualifying office falls back to the same plain view used
                    ' for every other prefecture.
                    viewName = GetType(frmHtsC06RitsuHyoji).Name
                End If
            Else
                '自治体コードが13（東京都）ではない場合、地方税率表示を開く
                viewName = GetType(frmHtsC06RitsuHyoji).Name

            End If
            '3b.「地方税率表示」ボタン押下時の画面判定お知らせ文書修正------End
            If Not DirectCast(Me.ParentForm, frmHtsShinkokushoInput).OpenChihozeiZeiritsuHyoji(viewName, dataHolder) Then
                ' When the parent form reports that the view did not open, the handler ends
                ' quietly with no message.
                Exit Sub
            End If

        Catch ex As Exception
            'エラーログ出力
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' F8キー押下イベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsC06Sono2_Old_F8KeyDown() Handles Me.F8KeyDown
        ' Opens the capital screen modally, handing over the shared input data in a holder; only a
        ' DialogResult.OK result reloads this page.
        Dim holder As HtsShinkokushoInputDataHolder = New HtsShinkokushoInputDataHolder

        ' The holder and the dialog are built before the Try, so a failure while constructing them
        ' is not caught by this handler.
        Dim frm As frmHtsChihoShihonkinto = New frmHtsChihoShihonkinto

        Try
            'パラメータ設定
            holder.ShinkokushoInputData = ShinkokushoInputData
            '地方資本金画面起動
            If FormController.Instance.ShowDialog(frm, TreeBase, holder) = DialogResult.OK Then
                ' SetData refreshes the controls after OK; after Cancel the page keeps the values
                ' shown before the dialog opened.
                SetData()
            End If
        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 都道府県コンボボックスの選択インデックス変更イベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub cboToDoFuKen_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboToDoFuKen.SelectedIndexChanged
        ' Switches the page to another prefecture: the current one's edits are saved, the new
        ' index is recorded, its data is loaded, and the child rate, capital and taxpayer windows
        ' opened from this page are closed.
        Try
            ' editRow below 0 means no prefecture has been loaded yet, so there is nothing to
            ' save, and isPageAfterSelect also skips the save. Switching from index 0 to 2 runs
            ' GetData while editRow is still 0, then sets it to 2 and loads row 2; updating
            ' editRow before GetData would write the old edits into the new prefecture. On the
            ' first fill, editRow -1 skips GetData, and editRow becomes the new index before
            ' SetData.
            If Not nowToDoFuKen.editRow < 0 AndAlso Not isPageAfterSelect Then
                'データ設定処理
                GetData()
            End If

            'インデックス変更
            nowToDoFuKen.editRow = cboToDoFuKen.SelectedIndex
            'データ設定処理
            SetData()

            '地方税率表示・資本金・納税者を閉じる
            DirectCast(Me.ParentForm, frmHtsShinkokushoInput).CloseChildZeiritsuHyoji(False)

        Catch ex As Exception
            'エラーログ出力
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Recalculates the schedule after the year-end capital box is validated, but only if its
    ''' Modified flag is set, so tabbing through without typing does no work. Modified is cleared
    ''' only after the calculation returns, so if CalcBeppyoHtsC06Sono2 throws, the flag stays set
    ''' and the next Validated retries.
    ''' </summary>
    Private Sub txtKimatsuShihonto_Validated(sender As Object, e As System.EventArgs) Handles txtKimatsuShihonto.Validated
        ' Any exception from the recalculation is shown in the shared error box and leaves
        ' Modified True.
        Try

            '再計算
            '計算表の再計算と保存を行う
            If txtKimatsuShihonto.Modified Then
                ' This box is also in the overwrite handler list, so it can also be recalculated
                ' through an F5 toggle while in Edited state.
                CalcBeppyoHtsC06Sono2()
                txtKimatsuShihonto.Modified = False
            End If

        Catch ex As Exception
            'エラーログ出力
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 法人税額の計算可否変化連携
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub txtHojinZeiwariRitsu_Validated(sender As Object, e As EventArgs) Handles txtHojinZeiwariRitsu.Validated
        ' Whatever its summary says, this handler only recalculates the schedule when the
        ' corporate tax rate box reports a change, then clears the flag.
        Try
            '変更があった場合のみ処理
            If txtHojinZeiwariRitsu.Modified Then
                ' The rate box is in the shared F5 lists as well, so a changed value recalculates
                ' here and an overwrite toggle in Edited state recalculates again.
                CalcBeppyoHtsC06Sono2()
                txtHojinZeiwariRitsu.Modified = False
            End If
        Catch ex As Exception
            'エラーログ出力
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Foreign corporation deduction: the same Modified-driven recalculation; this box is also
    ''' covered by the F5 overwrite handlers.
    ''' </summary>
    Private Sub txtForeignHojinKojoGaku_Validated(sender As Object, e As System.EventArgs) Handles txtForeignHojinKojoGaku.Validated
        Try
            '変更があった場合のみ処理
            If txtForeignHojinKojoGaku.Modified Then
                ' Recalculation comes first and the flag is cleared after, keeping the
                ' retry-on-failure order used by every Validated handler here.
                CalcBeppyoHtsC06Sono2()
                txtForeignHojinKojoGaku.Modified = False
            End If
        Catch ex As Exception
            'エラーログ出力
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' This deduction box is not in the shared Enter, Leave or overwrite lists, so this Validated
    ''' handler is its only way to start a recalculation.
    ''' </summary>
    Private Sub txtKasoKeiriHojinZeiwariKojoGaku_Validated(sender As Object, e As System.EventArgs) Handles txtKasoKeiriHojinZeiwariKojoGaku.Validated
        Try

            '再計算
            '計算表の再計算と保存を行う
            If txtKasoKeiriHojinZeiwariKojoGaku.Modified Then
                ' A value entered and validated without an edit, for example pasting the same
                ' number, recalculates only if the control set Modified.
                CalcBeppyoHtsC06Sono2()
                txtKasoKeiriHojinZeiwariKojoGaku.Modified = False
            End If

        Catch ex As Exception
            'エラーログ出力
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Interim corporate tax amount: like the previous box, it is recalculated only on validation
    ''' after a change, since it has no F5 overwrite path.
    ''' </summary>
    Private Sub txtKakuteiToukiHojinZeiwariChukanGaku_Validated(sender As Object, e As System.EventArgs) Handles txtKakuteiToukiHojinZeiwariChukanGaku.Validated
        Try

            '再計算
            '計算表の再計算と保存を行う
            If txtKakuteiToukiHojinZeiwariChukanGaku.Modified Then
                ' The flag is reset right after the recalculation so a second Validated without
                ' new input does nothing.
                CalcBeppyoHtsC06Sono2()
                txtKakuteiToukiHojinZeiwariChukanGaku.Modified = False
            End If

        Catch ex As Exception
            'エラーログ出力
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Definite corporate tax amount: same Modified check and reset; no overwrite toggle applies to
    ''' it here.
    ''' </summary>
    Private Sub txtKakuteiToukiHojinZeiwariGaku_Validated(sender As Object, e As System.EventArgs) Handles txtKakuteiToukiHojinZeiwariGaku.Validated
        Try

            '再計算
            '計算表の再計算と保存を行う
            If txtKakuteiToukiHojinZeiwariGaku.Modified Then
                ' The recalculation runs with whatever value the box holds after validation.
                CalcBeppyoHtsC06Sono2()
                txtKakuteiToukiHojinZeiwariGaku.Modified = False
            End If

        Catch ex As Exception
            'エラーログ出力
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Tax treaty deduction box: recalculated only on a changed value, the same way as the other
    ''' deductions.
    ''' </summary>
    Private Sub txtSozeiHojinZeiwariKojoGaku_Validated(sender As Object, e As System.EventArgs) Handles txtSozeiHojinZeiwariKojoGaku.Validated
        Try

            '再計算
            '計算表の再計算と保存を行う
            If txtSozeiHojinZeiwariKojoGaku.Modified Then
                ' Clearing Modified after the recalculation keeps focus moving through this box
                ' from repeating the calculation.
                CalcBeppyoHtsC06Sono2()
                txtSozeiHojinZeiwariKojoGaku.Modified = False
            End If

        Catch ex As Exception
            'エラーログ出力
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Per capita office months box: a change here starts the same schedule recalculation as the
    ''' amount boxes.
    ''' </summary>
    Private Sub txtKintowariJimushoTsuki_Validated(sender As Object, e As System.EventArgs) Handles txtKintowariJimushoTsuki.Validated
        Try

            '再計算
            '計算表の再計算と保存を行う
            If txtKintowariJimushoTsuki.Modified Then
                ' The month count is used by the recalculation as the box holds it after
                ' validation; unchanged input skips the call.
                CalcBeppyoHtsC06Sono2()
                txtKintowariJimushoTsuki.Modified = False
            End If

        Catch ex As Exception
            'エラーログ出力
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 均等割額の変更イベント（都道府県民税額）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKintowariNenGaku_Validated(sender As Object, e As System.EventArgs) Handles txtKintowariNenGaku.Validated
        Try

            '再計算
            '計算表の再計算と保存を行う
            If txtKintowariNenGaku.Modified Then
                ' Only a changed value recalculates, so switching overwrite state alone is handled
                ' by the overwrite handler, not here.
                CalcBeppyoHtsC06Sono2()
                txtKintowariNenGaku.Modified = False
            End If

        Catch ex As Exception
            'エラーログ出力
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 均等割額の変更イベント（市町村民税）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKintowariNenKintowariGaku_Validated(sender As Object, e As System.EventArgs) Handles txtKintowariNenKintowariGaku.Validated
        ' Per capita municipal amount: same dual path as the prefectural amount, through
        ' validation and through the overwrite toggle.
        Try

            '再計算
            '計算表の再計算と保存を行う
            If txtKintowariNenKintowariGaku.Modified Then
                ' The flag reset after the call is what keeps repeated validation from
                ' recalculating twice.
                CalcBeppyoHtsC06Sono2()
                txtKintowariNenKintowariGaku.Modified = False
            End If

        Catch ex As Exception
            'エラーログ出力
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Interim per capita amount: not in the shared F5 lists, so only validation after a change
    ''' recalculates it.
    ''' </summary>
    Private Sub txtKintowariKakuteiKintowariChukanGaku_Validated(sender As Object, e As System.EventArgs) Handles txtKintowariKakuteiKintowariChukanGaku.Validated
        Try

            '再計算
            '計算表の再計算と保存を行う
            If txtKintowariKakuteiKintowariChukanGaku.Modified Then
                ' As elsewhere, an exception leaves Modified True so the next validation tries
                ' again.
                CalcBeppyoHtsC06Sono2()
                txtKintowariKakuteiKintowariChukanGaku.Modified = False
            End If

        Catch ex As Exception
            'エラーログ出力
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Definite per capita amount: recalculated only through this handler, after a changed value.
    ''' </summary>
    Private Sub txtKintowariKakuteiKintowariGaku_Validated(sender As Object, e As System.EventArgs) Handles txtKintowariKakuteiKintowariGaku.Validated
        Try

            '再計算
            '計算表の再計算と保存を行う
            If txtKintowariKakuteiKintowariGaku.Modified Then
                ' The recalculation and reset follow the same order as every other Validated
                ' handler on this page.
                CalcBeppyoHtsC06Sono2()
                txtKintowariKakuteiKintowariGaku.Modified = False
            End If

        Catch ex As Exception
            'エラーログ出力
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Payable per capita amount: a change here recalculates the schedule; this box has no
    ''' overwrite toggle.
    ''' </summary>
    Private Sub txtKintowariNofuKintowariGaku_Validated(sender As Object, e As System.EventArgs) Handles txtKintowariNofuKintowariGaku.Validated
        Try

            '再計算
            '計算表の再計算と保存を行う
            If txtKintowariNofuKintowariGaku.Modified Then
                ' Skipped when unchanged, so moving through the box does not recalculate.
                CalcBeppyoHtsC06Sono2()
                txtKintowariNofuKintowariGaku.Modified = False
            End If

        Catch ex As Exception
            'エラーログ出力
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 納付を命ずべき都道府県民税提出額
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtNofuDofukenminZei_Validated(sender As Object, e As System.EventArgs) Handles txtNofuDofukenminZei.Validated
        ' Payable prefectural tax amount: this box is in the shared F5 lists too, so both
        ' validated edits and overwrite toggles in Edited state recalculate.
        Try

            '再計算
            '計算表の再計算と保存を行う
            If txtNofuDofukenminZei.Modified Then
                ' Only a change recorded in Modified recalculates; the flag is cleared afterwards.
                CalcBeppyoHtsC06Sono2()
                txtNofuDofukenminZei.Modified = False
            End If

        Catch ex As Exception
            'エラーログ出力
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Estimated payment box: not in the shared lists, so this handler is its only recalculation
    ''' path.
    ''' </summary>
    Private Sub txtMikomiNofuZei_Validated(sender As Object, e As System.EventArgs) Handles txtMikomiNofuZei.Validated
        Try

            '再計算
            '計算表の再計算と保存を行う
            If txtMikomiNofuZei.Modified Then
                ' The same Modified test, recalculation and reset as the other amounts.
                CalcBeppyoHtsC06Sono2()
                txtMikomiNofuZei.Modified = False
            End If

        Catch ex As Exception
            'エラーログ出力
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 地方法人特別税率異動イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtZeigaku25_Validated(sender As Object, e As System.EventArgs) Handles txtTokyoSpecialKazeiRitsu.Validated
        ' Despite its name, this handler serves txtTokyoSpecialKazeiRitsu, the Tokyo special rate
        ' box; it recalculates only when the rate was changed.
        Try
            '再計算
            '計算表の再計算と保存を行う
            If txtTokyoSpecialKazeiRitsu.Modified Then
                ' The Enter handler may keep F5 off for this box when TabStop is False, but a
                ' validated change still recalculates here.
                CalcBeppyoHtsC06Sono2()
                txtTokyoSpecialKazeiRitsu.Modified = False
            End If

        Catch ex As Exception
            'エラーログ出力
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' The Tokyo municipal rate box follows the same pattern as the special rate box, including the
    ''' TabStop rule in the Enter handler.
    ''' </summary>
    Private Sub txtTokyoshichosonlKazeiRitsu_Validated(sender As Object, e As System.EventArgs) Handles txtTokyoshichosonlKazeiRitsu.Validated
        Try
            '再計算
            '計算表の再計算と保存を行う
            If txtTokyoshichosonlKazeiRitsu.Modified Then
                ' A changed rate recalculates the schedule, then the flag is cleared so the next
                ' validation without input does nothing.
                CalcBeppyoHtsC06Sono2()
                txtTokyoshichosonlKazeiRitsu.Modified = False
            End If

        Catch ex As Exception
            'エラーログ出力
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

End Class
