' Runs the screen that edits the 明細 sheet, the year-by-year tax inputs and the overwrite-capable
' result fields, and recalculates the 別表 through CalcBeppyo whenever a tracked value changes. On
' load, the sheet's key behaviour is set and one frame is built per C07x02Sono2MeisaiData row.
' DefineForm then builds the editor arrays and wires the Validated, overwrite, focus and radio
' handlers. Every change handler returns early while IsSettingData is set, so filling controls
' from data never triggers a recalculation. F5 toggles overwrite on the active column-5 cell or
' result editor. Page navigation runs in a set order: PageBeforeSelect checks, saves and disables
' keys, and PageAfterSelect recalculates, reloads and re-enables them.
Option Strict On
Option Explicit On

Imports Jalnorex.Pap05.Hts.Data2025.HtsB06x03MeisaiData
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsC07x02
    Inherits frmHtsTreePageBase

    ''' <summary>測　定　調　整　計　算　書テーブル</summary>
    Private ReadOnly Property B06x03MeisaiData As M_HtsB06x03MeisaiDataTable
        Get
            ' The table is looked up through ShinkokushoInputData on every read rather than
            ' cached, so it always reflects the data object currently assigned to the form.
            Return Me.ShinkokushoInputData.HtsB06x03MeisaiData.M_HtsB06x03Meisai
        End Get

    End Property

#Region "イベント処理"

#Region "コントロールのイベント"

    ''' <summary>ロード時処理定義</summary>
    Private Sub MyLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sheet navigation flags are set before InitCell. Tab and Enter inside column 5 are later
        ' overridden by shtMeisai_KeyDown.
        Try
            Me.shtMeisai.Controller.IsFocusMoveOnEnter = False
            shtMeisai.Controller.IsCellMoveOnTab = True
            shtMeisai.Controller.IsMoveOnTab = False
            ' セル初期化
            shtMeisai.Controller.InitCell()


            'シート行の高さを一括設定            
            shtMeisai.Rows.SetAllRowsHeight(shtMeisai.Rows(0).Height)

            ' The sheet is cleared before frames are created, so reloading never leaves stale
            ' rows. Handlers are attached only afterwards in DefineForm; values themselves are
            ' displayed later by ShowData in PageAfterSelect.
            ClearMeisaiSheet()

            '行数分シートに枠を作成します。
            SetMeisaiSheetMaxRowCount(Me.C07x02Sono2MeisaiData.Rows.Count)

            '画面項目定義
            DefineForm()

        Catch ex As Exception
            ' Load errors are shown to the user and not rethrown, so the form still opens with
            ' whatever setup completed.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try


    End Sub

#End Region

#Region "自身のFormのイベント"

    ''' <summary>クローズ時処理定義</summary>
    Private Sub MyDisposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' The editor arrays and the row list are released on disposal. The list is cleared before
        ' its reference is dropped.
        Try

            ''NumericEditorの配列のクリア
            Me.m_numericEditors = Nothing
            Me.m_resultNumericEditors = Nothing
            Me.m_MeisaiTokyoRowList.Clear()
            Me.m_MeisaiTokyoRowList = Nothing
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region


#Region "共通ボタンのイベント"

#Region "F5KeyDownイベント"

    ''' <summary>
    ''' "上書"キー押下イベント . 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MyF5KeyDown() Handles Me.F5KeyDown
        ' F5Enabled is switched on only by SetUwagekiFunctionEnabled(True), that is, while a
        ' result editor has focus or the sheet was entered at column 5. Everywhere else the key
        ' does nothing.
        Try

            '上書キーが押せない場合は、処理終了
            If Not Me.UclBaseFunction.F5Enabled Then
                Return
            End If

            'アクティブコントロールがシートの場合
            If TypeOf Me.ActiveControl Is JalnorexSheetEx Then
                Dim targetSheet As JalnorexSheetEx = DirectCast(Me.ActiveControl, JalnorexSheetEx)


                'セルの上書制御用プロパティの制御
                Dim activePos As GrapeCity.Win.ElTabelle.Position = targetSheet.ActivePosition
                ' Reading the current write-only state and writing back its negation makes F5 a
                ' toggle. Two presses restore the cell's original state.
                Dim [writeOnly] As Boolean = targetSheet.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(activePos.Column, activePos.Row))
                targetSheet.Controller.SetCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(activePos.Column, activePos.Row), Not [writeOnly])

            ElseIf TypeOf Me.ActiveControl Is JalnorexResultNumericEditor Then
                ' Toggling IsOverWrite on the focused result editor is picked up by
                ' ResultNumericEditorOverWriteCheckedChanged, which DefineForm wires, and that
                ' handler recalculates when overwrite is switched off.
                Dim targetEditor As JalnorexResultNumericEditor = TryCast(Me.ActiveControl, JalnorexResultNumericEditor)
                If Not targetEditor Is Nothing Then
                    targetEditor.IsOverWrite = Not targetEditor.IsOverWrite
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "F8KeyDownイベント"

    ''' <summary>
    ''' "別表二の税率入力"キー押下イベント . 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MyF8KeyDown() Handles Me.F8KeyDown

        ' The screen is saved into the shared ShinkokushoInputData first, so the rate dialog works
        ' on current values. The save has already happened even if the dialog is later cancelled.
        Me.SaveData() '一旦保存してから表二へ
        Using l_frmBet2 As New frmHtsBetsu2ZeiritsuInput
            l_frmBet2.ShinkokushoInputData = Me.ShinkokushoInputData
            ' ShowData reloads the screen only on OK, so rates changed in the dialog appear here.
            ' On any other result the controls keep their current values.
            If FormController.Instance.ShowDialog(l_frmBet2, Me.TreeBase, Nothing) = System.Windows.Forms.DialogResult.OK Then
                Me.ShowData()
            End If

        End Using

    End Sub

#End Region

#Region "イベント"

    ''' <summary>
    ''' 上書ボックスをフォーカス時（エディタ）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ResultNumericEditorEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' Enables the overwrite key only while a result editor holds focus.
            ' ResultNumericEditorLeave switches it off again.
            Me.SetUwagekiFunctionEnabled(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 上書ボックスのフォーカスが外れた時（エディタ）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ResultNumericEditorLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' Disabling F5 on leave makes the MyF5KeyDown guard ignore the key once focus is
            ' elsewhere.
            Me.SetUwagekiFunctionEnabled(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 上書状態が変わった時（エディタ）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ResultNumericEditorOverWriteCheckedChanged()
        Try
            ' This event passes no sender, so the editor is taken from ActiveControl. The
            ' DirectCast expects focus to be on the result editor whose state changed.
            If IsSettingData Then Return
            Dim targetEditor As JalnorexResultNumericEditor = DirectCast(Me.ActiveControl, JalnorexResultNumericEditor)
            ' Leaving overwrite mode triggers a recalculation. Modified is then reset so the
            ' editor's following Validated event does not call CalcBeppyo a second time.
            If (Not targetEditor.IsOverWrite) Then
                Me.CalcBeppyo()
                targetEditor.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 値が変わった時（エディタ）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ResultNumericEditorValidated(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If IsSettingData Then Return

            ' Validated fires after focus leaves with a valid value. Recalculation happens only if
            ' the user changed the value, and the reset flag keeps a later focus change without
            ' edits from recalculating again.
            Dim targetEditor As JalnorexResultNumericEditor = DirectCast(sender, JalnorexResultNumericEditor)
            If targetEditor.Modified Then
                Me.CalcBeppyo()
                targetEditor.Modified = False ' Modified状態は戻す
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 値が変わった時（エディタ）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub NumericEditorValidated(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If IsSettingData Then Return

            ' Only the twelve per-year 控除未済外国税 editors registered in DefineForm raise this
            ' handler. They are not part of m_numericEditors.
            Dim targetEditor As JalnorexNumericEditor = DirectCast(sender, JalnorexNumericEditor)
            If targetEditor.Modified Then
                Me.CalcBeppyo()
                targetEditor.Modified = False ' Modified状態は戻す
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 値が変わった時（ラジオ）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RadioButtonCheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            If IsSettingData Then Return

            ' Only the two Nashi options are wired in DefineForm. Any change to either option pair
            ' that unchecks or checks a Nashi button arrives here and recalculates the whole
            ' table.
            Me.CalcBeppyo()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#Region "イベント処理"

#Region "コントロールのイベント"

    ''' <summary>Exitイベント</summary>
    Private Sub txtYokukiKurikoshigakuTokiGedan_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtYokukiKurikoshigakuTokiGedan.KeyExit
        Try
            ' Down or Tab from this field enters column 5 of the first listed sheet row. For
            ' example, with a list of {3, 4, 7} the cell becomes (5, 3). With an empty list, focus
            ' skips past the sheet to the next control in tab order.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Down OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then
                If 0 < Me.m_MeisaiTokyoRowList.Count Then
                    Me.shtMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.Position(5, Me.m_MeisaiTokyoRowList(0))
                Else
                    Me.SelectNextControl(Me.shtMeisai, True, True, True, True)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "シートのイベント"

    ''' <summary> シートフォーカス取得時の処理 </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtMeisai_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtMeisai.Enter

        Try
            ' Column 5 is the only sheet column these handlers recalculate on, so the overwrite
            ' key is offered only when the sheet is entered there.
            If Me.shtMeisai.ActivePosition.Column = 5 Then
                Me.SetUwagekiFunctionEnabled(True)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary> セルのフォーカスが外れる際の処理 </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtMeisai_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtMeisai.LeaveCell
        Try
            ' Recalculation happens only when the edited cell is in column 5. Modified is cleared
            ' in every case, so an edit in another column does not trigger a recalculation on a
            ' later column-5 leave.
            If Me.shtMeisai.Modified Then
                If Me.shtMeisai.ActivePosition.Column = 5 Then
                    CalcBeppyo()
                End If
                Me.shtMeisai.Modified = False   ' Modified状態は戻す
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary> シートのフォーカスが外れる際の処理 </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtMeisai_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtMeisai.Leave
        Try
            ' 上書状態を戻す
            Me.SetUwagekiFunctionEnabled(False)

            ' Repeats the LeaveCell check so a pending column-5 edit is recalculated when focus
            ' leaves the sheet. If LeaveCell already cleared Modified, nothing runs twice.
            If Me.shtMeisai.Modified Then
                If Me.shtMeisai.ActivePosition.Column = 5 Then
                    CalcBeppyo()
                End If
                Me.shtMeisai.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' キー押下時処理定義
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtMeisai_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtMeisai.KeyDown
        Try
            Dim position As GrapeCity.Win.ElTabelle.Position = Me.shtMeisai.ActivePosition   ' カレントセル
            ' Ctrl+Tab and Ctrl+Enter are left to default handling. Every other Tab or Enter is
            ' marked handled at the end, including in columns other than 5, where no move is made
            ' here.
            If e.KeyCode = Keys.Tab OrElse e.KeyCode = Keys.Enter Then
                If e.Control Then
                    Return
                End If
                If Not e.Shift Then
                    Select Case position.Column
                        Case 5
                            ' Moves down only when the very next row index is listed. For example,
                            ' with {3, 4, 7} and the cursor on row 4, row 5 is not listed, so
                            ' focus leaves the sheet forward even though row 7 exists.
                            If Me.m_MeisaiTokyoRowList.Contains(position.Row + 1) Then
                                Me.shtMeisai.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.CellDown)
                            Else
                                Me.SelectNextControl(Me.shtMeisai, True, True, True, True)
                            End If
                    End Select
                Else
                    Select Case position.Column
                        Case 5
                            ' Shift+Tab and Shift+Enter mirror the forward case. With {3, 4, 7}
                            ' and the cursor on row 3, row 2 is not listed, so focus goes to the
                            ' previous control before the sheet.
                            If m_MeisaiTokyoRowList.Contains(position.Row - 1) Then
                                Me.shtMeisai.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.CellUp)
                            Else
                                Me.SelectNextControl(Me.shtMeisai, False, True, True, True)
                            End If
                    End Select
                End If
                e.Handled = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>セル上書状態が変わった時</summary>
    Private Sub shtMeisai_OverWriteCheckedChanged(ByVal CellPosition As GrapeCity.Win.ElTabelle.Position) Handles shtMeisai.OverWriteCheckedChanged
        Try
            ' Recalculates only when the cell has just left write-only (overwrite) state, so
            ' switching overwrite on keeps the typed value untouched.
            If IsSettingData Then Return
            If Not Me.shtMeisai.Controller.IsCellWriteOnly(CellPosition) Then
                Me.CalcBeppyo()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>Exitイベント</summary>
    Private Sub txtSpecialTodofukenHojinzeiWarigaku_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtSpecialTodofukenHojinzeiWarigaku.KeyExit
        Try
            ' Up or the Shift exit key from this field re-enters the sheet at column 5 of the last
            ' listed row, for example row 7 for {3, 4, 7}. An empty list sends focus backward past
            ' the sheet.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Up OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Shift Then
                If 0 < Me.m_MeisaiTokyoRowList.Count Then
                    Me.shtMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.Position(5, Me.m_MeisaiTokyoRowList(Me.m_MeisaiTokyoRowList.Count - 1))
                Else
                    Me.SelectNextControl(Me.shtMeisai, False, True, True, True)
                End If

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try


    End Sub

#End Region

#End Region

#End Region

#End Region

#End Region

#Region " オーバーライド関数 "

    ''' <summary>
    ''' 次へ移る際に呼ばれます。
    ''' </summary>
    ''' <remarks>
    ''' 申告書への反映をここに記述します
    ''' </remarks>
    Protected Overrides Sub PageAfterSelect()
        ' The whole return is recalculated before ShowData, so the page displays figures
        ' consistent with changes made on other pages.
        Try

            '次へ移らない様にして下さい。呼びを要素チェックで必須にしている項目について次へ移ると入力できてしまう為。
            HtsCommon.CalcHtsAllNoLimitCheck(Me.UserContext, Me.ShinkokushoInputData)

            Call ShowData()

            ' Focus is placed on whichever 政令 option is currently checked, so keyboard input
            ' starts on the selected radio.
            If Me.optSeireiDofukenTekiyoUmuAri.Checked Then
                Me.optSeireiDofukenTekiyoUmuAri.Select()
            Else
                Me.optSeireiDofukenTekiyoUmuNashi.Select()
            End If

            'ボタン設定
            SetPageFunctionEnabled(True)

            'F9キーの使用制御
            Me.SetF9KeyEnable()

            '地方向け帳票対応 2024 Start
            If Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).ChihoForeignZeiChohyoKbn = True Then
                ' Reads row 0 of M_HtsChihoBasicInfo, so that table must hold at least one row.
                ' The report class is replaced only when the flag is True and is not reset here
                ' when it is False.
                Me.ReportClassName(0) = "HtsC07x02Sono2Edit"
            End If
            '地方向け帳票対応 2024 End

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 前へ戻る時＆ページ移動時に呼ばれます。
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ' PageCheck returns True when an error is found. Only a clean page is saved and has F8
            ' and F9 disabled; the result is returned to the navigation logic unchanged.
            Dim l_retValue As Boolean = Me.PageCheck

            If Not l_retValue Then
                Me.PageSave()
                'ボタン制御
                SetPageFunctionEnabled(False)
                'F9キーの使用制御
                Me.SetF9KeyDisable()
            End If
            Return l_retValue

        Catch ex As Exception
            ' After a caught exception the function ends without a Return, so it yields the
            ' Boolean default False.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Function

    ''' <summary>
    ''' PageBeforeSelect、PageClose等に呼ばれます。
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean
        'データセット
        SaveData()
        '本表への値セット
        CalcControl()

    End Function

    ''' <summary>
    ''' PageBeforeSelect、PageClose等に呼ばれます。
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageCheck() As Boolean

        ' A failed Validate of the focused control counts as an error, so True is returned and the
        ' other checks are skipped.
        If Not Me.Validate Then
            Return True
        End If

        ' 会計期間の期間チェック
        If HtsCommon.DateCheck(UserContext, _
                               New JalnorexDateTimeEditor3() {txtJigyoNendoFrom1, txtJigyoNendoFrom2, txtJigyoNendoFrom3, txtJigyoNendoFrom4, txtJigyoNendoFrom5, txtJigyoNendoFrom6}, _
                               New JalnorexDateTimeEditor3() {txtJigyoNendoTo1, txtJigyoNendoTo2, txtJigyoNendoTo3, txtJigyoNendoTo4, txtJigyoNendoTo5, txtJigyoNendoTo6}) Then
            ' The six 事業年度 From/To editor pairs are checked position by position. A True result
            ' marks a period error and stops navigation before the base checks run.
            Return True
        End If

        Return MyBase.PageCheck()

    End Function

    ''' <summary>
    ''' ControlCloseAfterより必ずコールされます。
    ''' </summary>
    ''' <param name="isCancel">キャンセル（False:OK終了、True:キャンセルによる終了が行われたか</param>
    ''' <remarks></remarks>
    Public Overrides Sub PageCloseAfter(ByVal isCancel As Boolean)
        ' Only a cancelled close restores the base page state and re-enables F8. On OK the
        ' disabled state set by PageBeforeSelect stays.
        If isCancel Then
            MyBase.PageCloseAfter(isCancel)
            SetPageFunctionEnabled(True)
        End If
    End Sub

#End Region

#Region " プライベート関数 "

    ''' <summary>
    ''' ボタンのEnabledを設定する際に使用してください。
    ''' </summary>
    ''' <param name="isEnabled"></param>
    ''' <remarks></remarks>
    Private Sub SetPageFunctionEnabled(ByVal isEnabled As Boolean)

        ' F8--------------------------------------------------------------------------
        '     別表二 税率入力　(F8) Enabled
        Me.UclBaseFunction.F8Enabled = isEnabled
        ' The key caption is blanked whenever the key is disabled, so a disabled F8 shows no
        ' label.
        If isEnabled Then
            Me.UclBaseFunction.F8KeyText = "別 表 二" & ControlChars.NewLine & "税率入力"
        Else
            Me.UclBaseFunction.F8KeyText = String.Empty
        End If

    End Sub

    ''' <summary>
    ''' 上書ボタンのEnabledを設定する際に使用してください。
    ''' </summary>
    ''' <param name="isEnabled"></param>
    ''' <remarks></remarks>
    Private Sub SetUwagekiFunctionEnabled(ByVal isEnabled As Boolean)
        ' F5 and its 上書切替 caption are always switched together. This flag is what MyF5KeyDown
        ' checks before toggling.
        Me.UclBaseFunction.F5Enabled = isEnabled
        Me.UclBaseFunction.F5KeyText = If(isEnabled, "上書切替", String.Empty)
    End Sub

    ''' <summary>画面項目定義</summary>
    Private Sub DefineForm()

        ' NumericEditorの配列作成
        Me.m_numericEditors = New JalnorexNumericEditor() _
            {txtKojoTaishoTokiKojoForeignZei _
            , txtKojoTaishoGendoChokaForeignZei _
            , txtKojoTaishoKei _
            , txtTokiKokuzeiKojoGendogaku _
            , txtTokiChokaForeignZeiJodan, txtTokiChokaForeignZeiGedan _
            , txtTokiDofukenKojoGendogaku, txtTokiShichosonKojoGendogaku _
            , txtTokiKojoYoyugakuJodan, txtTokiKojoYoyugakuGedan _
            , txtTokiKeiJodan, txtTokiKeiGedan _
            , txtTokibunKojoForeignZeiJodan, txtTokibunKojoForeignZeiGedan, txtToshoShinkokuZeiJodan, txtToshoShinkokuZeiGedan _
            , txtKojoMisaiForeignZeiJodan, txtKojoMisaiForeignZeiGedan _
            , txtTokiKojoForeignZeiJodan, txtTokiKojoForeignZeiGedan _
            , txtKojoMisaiForeignZeiKeiJodan, txtTokiKojogakuKeiJodan, txtYokukiKurikoshigakuKeiJodan _
            , txtKojoMisaiForeignZeiKeiGedan, txtTokiKojogakuKeiGedan, txtYokukiKurikoshigakuKeiGedan _
            , txtYokukiKurikoshigakuYokukiKeiJodan, txtYokukiKurikoshigakuYokukiKeiGedan _
            , txtSpecialgaiShokeiTodofukenKojoSubekiForeignZei, txtSpecialgaiShokeiTodofukenHojinzeiWarigaku, txtSpecialgaiShokeiTodofukenKojoForeignZei _
            , txtSpecialgaiShokeiShichosonKojoSubekiForeignZei, txtSpecialgaiShokeiShichosonHojinzeiWarigaku, txtSpecialgaiShokeiShichosonKojoForeignZei _
            , txtSpecialTodofukenJugyoshaSu, txtSpecialTodofukenKojoSubekiForeignZei, txtSpecialTodofukenKojoForeignZei _
            , txtSpecialShichosonJugyoshaSu, txtSpecialShichosonKojoSubekiForeignZei, txtSpecialShichosonKojoForeignZei _
            , txtTotalTodofukenJugyoshaSu, txtTotalTodofukenKojoSubekiForeignZei, txtTotalTodofukenHojinzeiWarigaku, txtTotalTodofukenKojoForeignZei _
            , txtTotalShichosonJugyoshaSu, txtTotalShichosonKojoSubekiForeignZei, txtTotalShichosonHojinzeiWarigaku, txtTotalShichosonKojoForeignZei _
            , txtKojoMisaiKurikoshigakuTodofuken, txtKojoMisaiKurikoshigakuShichoson}

        ' JalnorexResultNumericEditor の配列作成
        Me.m_resultNumericEditors = New JalnorexResultNumericEditor() _
            {txtTokiHojinzeiWarigakuJodan, txtTokiHojinzeiWarigakuGedan _
            , txtYokukiKurikoshigakuTokiJodan, txtYokukiKurikoshigakuTokiGedan _
            , txtSpecialTodofukenHojinzeiWarigaku _
            , txtSpecialShichosonHojinzeiWarigaku _
            }

        ' 税の確定申告額の JalnorexRadioButtonGroupEx のCheckedChangedイベント追加
        AddHandler optSeireiDofukenTekiyoUmuNashi.CheckedChanged, AddressOf RadioButtonCheckedChanged
        ' CheckedChanged is wired only on the two Nashi options, one per option pair.
        AddHandler optSeireiShichosonTekiyoUmuNashi.CheckedChanged, AddressOf RadioButtonCheckedChanged


        ' 個々のイベント追加--------------------------------------------------------------------------------------------------------------------------


        Dim cellEditor As JalnorexNumericEditor
        ' The six pairs of per-year 道府県/市町村 editors get only a Validated handler. They do not take
        ' part in the overwrite key.
        For Each cellEditor In New JalnorexNumericEditor() _
            {txtDofukenKojoMisaiGaikokuzei1, txtShichosonKojoMisaiGaikokuzei1 _
             , txtDofukenKojoMisaiGaikokuzei2, txtShichosonKojoMisaiGaikokuzei2 _
             , txtDofukenKojoMisaiGaikokuzei3, txtShichosonKojoMisaiGaikokuzei3 _
             , txtDofukenKojoMisaiGaikokuzei4, txtShichosonKojoMisaiGaikokuzei4 _
             , txtDofukenKojoMisaiGaikokuzei5, txtShichosonKojoMisaiGaikokuzei5 _
             , txtDofukenKojoMisaiGaikokuzei6, txtShichosonKojoMisaiGaikokuzei6 _
        }
            AddHandler cellEditor.Validated, AddressOf NumericEditorValidated
        Next


        Dim resultCellEditor As JalnorexResultNumericEditor
        ' Each of the six result editors gets four handlers. Validated and OverWriteCheckedChanged
        ' drive recalculation, while Enter and Leave switch the F5 overwrite key on and off.
        For Each resultCellEditor In Me.m_resultNumericEditors
            AddHandler resultCellEditor.Validated, AddressOf ResultNumericEditorValidated
            AddHandler resultCellEditor.OverWriteCheckedChanged, AddressOf ResultNumericEditorOverWriteCheckedChanged
            AddHandler resultCellEditor.Enter, AddressOf ResultNumericEditorEnter
            AddHandler resultCellEditor.Leave, AddressOf ResultNumericEditorLeave
        Next

        '控除対象額計の使用状況に応じたデフォルト表示設定
        UIUtil.SetEnable(Me.lblHouKojoKingaku1, False, UIUtil.TextState.Normal)
        ' All five 控除金額 labels start disabled with Normal text state as the default display.
        UIUtil.SetEnable(Me.lblHouKojoKingaku2, False, UIUtil.TextState.Normal)
        UIUtil.SetEnable(Me.lblHouKojoKingakuNo, False, UIUtil.TextState.Normal)
        UIUtil.SetEnable(Me.lblHouKojoKingakuJodan, False, UIUtil.TextState.Normal)
        UIUtil.SetEnable(Me.lblHouKojoKingakuGedan, False, UIUtil.TextState.Normal)

    End Sub

#End Region

End Class
