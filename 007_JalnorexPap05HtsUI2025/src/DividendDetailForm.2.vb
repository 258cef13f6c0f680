' Runs the frmHtsB08x01 page: saving and showing the page, recalculation after edits, the F5
' overwrite toggle, and keyboard and focus movement across four detail sheets and three total
' sheets. Page changes go through PageBeforeSelect, which checks input and calls PageSave
' (GetData, then CalcControlHtsB08x01). PageAfterSelect recomputes linked values and then calls
' SetData. Numeric fields and sheets track edits with their Modified flag; CalcBeppyoHtsB08x01
' runs only when that flag is set, and the flag is cleared afterwards. Key handlers move focus
' between the sheets and nearby fields, and date cells are validated before focus may leave a
' sheet.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmHtsB08x01
    Inherits frmHtsTreePageBase

    ' 初期化済みがどうか

#Region "プロパティ"

    ''' <summary>
    ''' 申告書用データクラスを取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property ShinkokushoInputData As HtsShinkokushoInputData
        Get
            ' CType passes Nothing through as Nothing, and throws InvalidCastException when
            ' HtsData holds some other type; callers such as PageAfterSelect test the result for
            ' Nothing before using it.
            Return CType(HtsData, HtsShinkokushoInputData)
        End Get
    End Property

#End Region

#Region "共通ボタン制御処理"

    ''' <summary>
    ''' ページ保存前の処理
    ''' </summary>
    ''' <returns>True:エラー有り、False:エラー無し</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        'ページ保存
        Try

            '入力チェック:エラー有りの場合は処理を終了
            If MyBase.PageCheck() = True Then
                ' True tells the base class to stop the page change. The order is check, then
                ' save, then disable F9, so invalid input is never written to the data object.
                Return True
            End If

            'ページの登録処理
            PageSave()

            ' F9 is disabled only after a save succeeds; on a failed check or an exception the key
            ' state is left as it was.
            SetF9KeyDisable()

            ' Reached only after a passed check and a completed save; False lets the page change
            ' go ahead.
            Return False

        Catch ex As Exception
            ' The message is shown here and True is returned, so any exception in the check or the
            ' save also blocks the page change.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
            Return True
        End Try

    End Function

    ''' <summary>
    ''' ページ表示後の処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()
        ' Errors are only shown to the user; there is no return value, so the page stays displayed
        ' even if recalculation or SetData fails.
        Try

            ' All three conditions must hold: the data object is present, the page's data is
            ' present, and M_HtsB08x01 has at least one element. Otherwise no recalculation, no
            ' SetData and no F9 label happen, and the controls keep whatever they last showed.
            If Not ShinkokushoInputData Is Nothing _
                AndAlso Not ShinkokushoInputData.HtsB08x01Data Is Nothing _
                AndAlso 0 < ShinkokushoInputData.HtsB08x01Data.M_HtsB08x01.Count Then

                '連動するデータを計算し、插入する
                HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)

                ' SetData comes after CalcHtsAllNoLimitCheck, so the controls show values already
                ' recomputed from linked data rather than the stored ones.
                SetData()

                ' The F9 label and its enabled state are set only when data exists, so on an empty
                ' page F9 keeps its previous label.
                UclBaseFunction.SF9KeyText = "別六(一)" & vbCrLf & "引　　用"
                UclBaseFunction.SF9Enabled = True
            End If

            ' Runs on every display, whether or not the data check above passed.
            SetF9KeyEnable()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' ページ保存処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean
        ' Control values are read into the data object first, so CalcControlHtsB08x01 works on
        ' what the user has just entered.
        GetData(True)

        CalcControlHtsB08x01()

        ' Return Nothing becomes False for a Boolean result. PageBeforeSelect ignores this value
        ' anyway.
        Return Nothing
    End Function

#End Region

#Region "コントロールイベント"

    ''' <summary>
    ''' 読込時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmHtsB08x01_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setup order matters: era combo editors are attached before InitializeSheet runs on each
        ' sheet. dgdOtherMeisai gets no era editor, which matches its absence from the KeyPress
        ' and CellNotify handlers.
        Try
            ' 元号日付を設定
            SetEraComboEditor(Me.dgdRenketsuMeisai, 2, New Integer() {0, 1})
            ' dgdKankeiMeisai gets the same editor arguments as dgdRenketsuMeisai.
            ' dgdHishihaiMeisai passes a one-element array instead of two.
            SetEraComboEditor(Me.dgdKankeiMeisai, 2, New Integer() {0, 1})
            SetEraComboEditor(Me.dgdHishihaiMeisai, 2, New Integer() {0})

            ' All four detail sheets are initialised, including dgdOtherMeisai, which had no era
            ' editor.
            InitializeSheet(Me.dgdRenketsuMeisai)
            InitializeSheet(Me.dgdKankeiMeisai)
            InitializeSheet(Me.dgdOtherMeisai)
            InitializeSheet(Me.dgdHishihaiMeisai)
            ' 合計行
            Me.dgdKankeiMeisaiTotal.Controller.InitCell()
            ' Only three total sheets exist; dgdRenketsuMeisai has none, and it is also left out
            ' of the scroll syncing below.
            Me.dgdOtherMeisaiTotal.Controller.InitCell()
            Me.dgdHishihaiMeisaiTotal.Controller.InitCell()

            ' Set last, so it becomes True only if every setup step above finished without
            ' throwing.
            isLoaded = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

#End Region

#Region "各項目イベント"

    ' ========================================
    ' 事業年度中の実際所得配当の額の控除額の計算の基となる金額
    ' 連結法人株式等配当額(6)
    ' 関係法人株式等配当額(5)
    ' その他の法人株式等配当額(4)
    ' 計
    ' 非支配目的株式等に係る配当等の額(D)
    ' 事業年度中の実際所得配当の額の控除額の計算の基となる金額
    ' 連結法人株式等配当額(6)
    ' 関係法人株式等配当額(5)
    ' その他の法人株式等配当額(4)
    ' 計
    ' ========================================

    ''' <summary>
    ''' 連結法人株式等配当額(6)変更時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTonenRenketsuHaitoGaku_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKogaishaHaitoGaku.Validated
        ' This handler is wired to txtKogaishaHaitoGaku despite its own name. It recalculates only
        ' when the value was edited since the last check.
        Try
            ' Validated can fire without a change, for example when focus just passes through the
            ' field; the Modified test skips the recalculation in that case.
            If Me.txtKogaishaHaitoGaku.Modified Then
                CalcBeppyoHtsB08x01()
                ' Cleared after the calculation, so the next Validated without a new edit does
                ' nothing.
                Me.txtKogaishaHaitoGaku.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' 当期中の日に現に有する株式等に係る適格合併等\(ロ)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTonenHaitoEkiFusannyuGaku_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEkikinFusannyuGaku.Validated
        ' Same edit-then-recalculate pattern as above, but the sender is cast to
        ' JalnorexResultNumericEditor, the type of txtEkikinFusannyuGaku.
        Try
            With DirectCast(sender, JalnorexResultNumericEditor)
                If .Modified Then
                    '計算
                    CalcBeppyoHtsB08x01()
                    ' Cleared only after CalcBeppyoHtsB08x01 returns. If the calculation throws,
                    ' Modified stays True and the next Validated tries again.
                    .Modified = False
                End If
            End With
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ' 時期支払利子額
    ' 帳簿価額超過額
    ' 負債利子帳簿価額超過額

    ''' <summary>
    ''' 時期支払利子額
    ''' 帳簿価額超過額
    ''' 負債利子帳簿価額超過額
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CalcNumericEditor_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTokiShiharaiRishiGaku.Validated, txtChokaSonkinSannyuGaku.Validated, txtFusaiSonkinSannyuGaku.Validated
        ' One handler serves three numeric editors. DirectCast to JalnorexNumericEditor throws if
        ' any of them is of another type, and the Catch below then shows the error.
        Try
            With DirectCast(sender, JalnorexNumericEditor)
                If .Modified Then
                    '計算
                    CalcBeppyoHtsB08x01()
                    ' Reset per sender, so an edit in one of the three fields does not clear the
                    ' flag of another.
                    .Modified = False
                End If
            End With
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' 事業年度中の実際所得配当の額の控除額(1)
    ''' 事業年度中の実際所得配当の額の控除額の計算の基となる金額(当期中の日に現に有する株式等に係る適格合併等\(ロ))
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtEkikinFusannyuGaku_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEkikinFusannyuGaku.Enter
        ' Works together with the Leave handler and frmHtsB08x01_F5KeyDown: F5 is offered only
        ' while this field has focus.
        Try
            With DirectCast(sender, JalnorexResultNumericEditor)

                '上書き切替ボタン(F5キー)表示
                UclBaseFunction.F5KeyText = "上書切替"
                ' Enabling F5 here lets frmHtsB08x01_F5KeyDown find this field as the
                ' ActiveControl and toggle its overwrite mode.
                UclBaseFunction.F5Enabled = True
            End With
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' 事業年度中の実際所得配当の額の控除額(1)
    ''' 事業年度中の実際所得配当の額の控除額の計算の基となる金額(当期中の日に現に有する株式等に係る適格合併等\(ロ))
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtEkikinFusannyuGaku_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEkikinFusannyuGaku.Leave
        ' Undoes the Enter handler, so F5 is not offered on other controls of this page.
        Try
            '上書き切替ボタン(F5キー)非表示
            UclBaseFunction.F5KeyText = String.Empty
            ' F5 is disabled for the whole form, not just for this field.
            UclBaseFunction.F5Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' 上書き切り替え(F5キー)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsB08x01_F5KeyDown() Handles Me.F5KeyDown
        ' If ActiveControl is Nothing, reading .Name throws, and the Catch shows the error.
        Try

            ' Matches by control name. When any control other than txtEkikinFusannyuGaku is
            ' active, F5 does nothing.
            Select Case Me.ActiveControl.Name
                ' Each press flips IsOverWrite: True becomes False and back.
                Case Me.txtEkikinFusannyuGaku.Name
                    '事業年度中の実際所得配当の額の控除額の計算の基となる金額(当期中の日に現に有する株式等に係る適格合併等\(ロ))
                    Me.txtEkikinFusannyuGaku.IsOverWrite = Not Me.txtEkikinFusannyuGaku.IsOverWrite

            End Select


        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' 入力モード切り替え時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtTonenHaitoEkiFusannyuGaku_OverWriteCheckedChanged() Handles txtEkikinFusannyuGaku.OverWriteCheckedChanged
        ' Reacts only when the field switches from overwrite mode back to normal mode; switching
        ' into overwrite mode leaves the current value untouched.
        Try

            '初期表示中は処理しない
            If IsSettingData Then
                ' IsSettingData is True while data is being written into the controls. Returning
                ' here keeps a mode change caused by loading from starting a recalculation.
                Return
            End If

            '入力モード切り替え時
            If Not Me.txtEkikinFusannyuGaku.IsOverWrite Then
                '上書きから挿入になった場合(非上書き)
                Call CalcBeppyoHtsB08x01()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' 事業年度中の実際所得配当の額の控除額(単体)
    ''' 事業年度中の実際所得配当の額の控除額(連結法人株式)
    ''' 事業年度中の実際所得配当の額の控除額
    ''' 事業年度中の実際所得配当の額の控除額(適格合併等\)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtEkikinFusannyuGaku_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtEkikinFusannyuGaku.KeyExit
        ' Right or Down in txtEkikinFusannyuGaku jumps into the first cell of dgdRenketsuMeisai.
        ' Left and Up get no special handling here.
        Try

            ' ExitKeys values that are not listed fall through with no action.
            Select Case e.Key
                Case GrapeCity.Win.Input.ExitKeys.Right, GrapeCity.Win.Input.ExitKeys.Down
                    'キー入力より、右と下キーが押された場合

                    '連結法人株式等配当額(6)の合計
                    dgdRenketsuMeisai.ActivePosition = New MPosition(0, 0, 0)

                    ' ActivePosition is set before Focus, so the sheet opens on that cell.
                    ' MPosition takes (MRow, Column, Row), as seen in the LeaveCell handler.
                    Me.dgdRenketsuMeisai.Focus()

            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' 金額：連結法人株式等配当額(6)の合計
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtRenketsuHaitoTotal_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtRenketsuHaitoTotal.KeyExit
        ' Links the total field to the sheets on either side of it. Forward keys go to the first
        ' cell of dgdKankeiMeisai; backward keys go to the last cell of dgdRenketsuMeisai.
        Try

            ' Right/Down and Left/Up are the only key pairs handled; any other exit key does
            ' nothing here.
            Select Case e.Key
                Case GrapeCity.Win.Input.ExitKeys.Right, GrapeCity.Win.Input.ExitKeys.Down
                    ' キー入力より、右と下キーが押された場合

                    '事業年度中の実際所得配当の額の控除額の計算の基となる金額
                    '関係法人株式等配当額(5)
                    dgdKankeiMeisai.ActivePosition = New MPosition(0, 0, 0)

                    ' Focus is given only after ActivePosition is set, so the sheet opens on the
                    ' chosen cell.
                    Me.dgdKankeiMeisai.Focus()

                ' Backward exit lands on the last block of dgdRenketsuMeisai at column 9. That is
                ' the same column the KeyDown handler uses as tabCol for that sheet, so it matches
                ' the cell from which Tab would leave the sheet.
                Case GrapeCity.Win.Input.ExitKeys.Left, GrapeCity.Win.Input.ExitKeys.Up
                    ' キー入力より、左と上キーが押された場合

                    '事業年度中の実際所得配当の額の控除額の計算の基となる金額
                    '連結法人株式等配当額(6)
                    dgdRenketsuMeisai.ActivePosition = New MPosition(Me.dgdRenketsuMeisai.MaxMRows - 1, 9, 0)

                    ' The same set-position-then-focus order as the forward branch.
                    Me.dgdRenketsuMeisai.Focus()
            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' 事業年度中の実際所得配当の額の控除額の計算の基となる金額
    ''' 時期支払利子額
    ''' 資本金等の額
    ''' 連結開始直前事業年度の負債の帳簿価額
    ''' 資本金等の額
    ''' 資本金等の額(cf)
    ''' 連結開始直前事業年度末の簿価純資産
    ''' 資本金等の額(ch)
    ''' 資本金等の額(ci)
    ''' 連結開始直前事業年度末の簿価純資産(cj)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtRishiKojoGakuCalcKbn_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtRishiKojoGakuCalcKbn.KeyExit, txtTokiShiharaiRishiGaku.KeyExit
        ' Shared by txtRishiKojoGakuCalcKbn and txtTokiShiharaiRishiGaku, so Left or Up from
        ' either one returns to the same cell.
        Try

            ' Only backward keys are handled; forward movement is left to the editors' default
            ' behaviour.
            Select Case e.Key
                Case GrapeCity.Win.Input.ExitKeys.Left, GrapeCity.Win.Input.ExitKeys.Up
                    'キーが左と上キーの場合

                    '(A)の計算方法(2)
                    Me.dgdHishihaiMeisai.ActivePosition = New MPosition(Me.dgdHishihaiMeisai.MaxMRows - 1, 11, 0)

                    ' The target is the last MRow at column 11, which is dgdHishihaiMeisai's
                    ' tabCol in the KeyDown handler, i.e. its final cell in Tab order.
                    Me.dgdHishihaiMeisai.Focus()
            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' グリッドにフォーカス時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdMeisai_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgdRenketsuMeisai.Enter, dgdKankeiMeisai.Enter, dgdOtherMeisai.Enter, dgdHishihaiMeisai.Enter
        ' EnabledFunction runs both when a sheet gains focus and when a new cell becomes active.
        ' LeaveCell and Leave undo it with DisabledFunction.
        Try
            EnabledFunction()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' セルアクティブ時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdMeisai_EnteredCell(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgdRenketsuMeisai.EnteredCell, dgdKankeiMeisai.EnteredCell, dgdOtherMeisai.EnteredCell, dgdHishihaiMeisai.EnteredCell
        Try
            ' Re-enabled for each cell, since LeaveCell may have called DisabledFunction just
            ' before.
            EnabledFunction()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' セル非アクティブ時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdMeisai_LeaveCell(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.MLeaveCellEventArgs) Handles dgdRenketsuMeisai.LeaveCell, dgdKankeiMeisai.LeaveCell, dgdOtherMeisai.LeaveCell, dgdHishihaiMeisai.LeaveCell
        ' Three outcomes, checked in order: an invalid date redirects the move, a move within date
        ' columns 2 to 7 of the same row is ignored, and any other move disables function keys and
        ' recalculates if needed.
        Try
            ' pos is the cell being left; e.NewPosition is where the move is going.
            With DirectCast(sender, JalnorexMultiRowSheetEx)
                Dim pos As MPosition = .ActivePosition
                ' Date validation applies only to sheets for which IsNeedValidDate returns True.
                If IsNeedValidDate(DirectCast(sender, JalnorexMultiRowSheetEx)) Then
                    ' A result of 0 or more is a column to go back to; a negative result means the
                    ' date passed.
                    Dim col As Integer = ValidDateBySheet(DirectCast(sender, JalnorexMultiRowSheetEx), True, e.NewPosition)
                    ' The move is redirected to the returned column in the same MRow and Row.
                    ' Exiting here skips DisabledFunction and the recalculation, so nothing is
                    ' computed from an invalid date.
                    If 0 <= col Then
                        ' Only the column is replaced; the user stays in the block and row they
                        ' were leaving.
                        e.NewPosition = New MPosition(pos.MRow, col, pos.Row)
                        Exit Sub
                    End If

                    ' Leaving column 2, 3, 5 or 7 for a column from 2 to 7 in the same Row and
                    ' MRow counts as staying in the same item. For example, 3 to 5 exits here,
                    ' while 7 to 9, or 3 to 5 in another row, goes on to DisabledFunction.
                    If pos.Column = 2 _
                      OrElse pos.Column = 3 _
                      OrElse pos.Column = 5 _
                      OrElse pos.Column = 7 Then
                        '   行が同じ場合
                        If pos.Row = e.NewPosition.Row Then
                            '   項目行
                            If pos.MRow = e.NewPosition.MRow AndAlso (2 <= e.NewPosition.Column AndAlso e.NewPosition.Column <= 7) Then
                                ' Function keys stay enabled and no recalculation runs while the
                                ' user moves between these columns.
                                Exit Sub

                            End If
                        End If
                    End If
                End If

                '項目移動時に他の項目へのポップアップが表示されないように非活性
                DisabledFunction()
                ' Recalculation needs two things: the column just left matters to the calculation
                ' according to IsNeedCalcCall, and the sheet has been edited. Modified is cleared
                ' afterwards.
                If IsNeedCalcCall(DirectCast(sender, JalnorexMultiRowSheetEx), pos.Column) AndAlso .Modified Then
                    ' Sheet-level Modified is cleared only after the calculation, so a calculation
                    ' that throws is retried on the next cell leave.
                    CalcBeppyoHtsB08x01()
                    .Modified = False
                End If

            End With

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' グリッドから離れたときの処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdMeisai_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgdRenketsuMeisai.Leave, dgdKankeiMeisai.Leave, dgdOtherMeisai.Leave, dgdHishihaiMeisai.Leave
        ' Runs when focus leaves the whole sheet. Unlike LeaveCell there is no target cell, so an
        ' invalid date is handled by pulling focus back.
        Try
            With DirectCast(sender, JalnorexMultiRowSheetEx)
                ' Validation is passed False and the current position, not a target position as in
                ' LeaveCell.
                Dim pos As MPosition = .ActivePosition
                '年月日のフォーマットチェック
                If IsNeedValidDate(DirectCast(sender, JalnorexMultiRowSheetEx)) AndAlso ValidDateBySheet(DirectCast(sender, JalnorexMultiRowSheetEx), False, pos) >= 0 Then
                    ' Focus returns to the sheet. Exiting skips DisabledFunction and the
                    ' calculation until the date is valid.
                    .Focus()
                    ' Recalculation therefore waits until the user corrects the date and leaves
                    ' again.
                    Exit Sub
                End If

                '項目移動時に他の項目へのポップアップが表示されないように非活性
                DisabledFunction()

                ' Same rule as in LeaveCell, so an edit in a calculated column is never left
                ' uncalculated when focus leaves the sheet.
                If IsNeedCalcCall(DirectCast(sender, JalnorexMultiRowSheetEx), pos.Column) AndAlso .Modified Then
                    CalcBeppyoHtsB08x01()
                    .Modified = False
                End If
            End With

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' キー押下時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdMeisai_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgdRenketsuMeisai.KeyDown, dgdKankeiMeisai.KeyDown, dgdOtherMeisai.KeyDown, dgdHishihaiMeisai.KeyDown
        ' Enter and Tab are treated the same: both move cell by cell in a fixed order, and at a
        ' sheet's edge they move focus to the next or previous control.
        Try

            With DirectCast(sender, JalnorexMultiRowSheetEx)
                ' Read before any KeyAction, so all the tests below use the cell the key was
                ' pressed in.
                Dim pos As MPosition = .ActivePosition

                Select Case e.KeyCode
                    Case Keys.Enter, Keys.Tab
                        'ENTER、TABキーの場合

                        Dim enterCol As Integer
                        ' enterCol is the column used when backing into a previous sheet. tabCol
                        ' is the last column of this sheet in forward order.
                        Dim tabCol As Integer
                        ' Each sheet's enterCol equals the tabCol of the sheet before it: Kankei 9
                        ' matches Renketsu 9, Other 11 matches Kankei 11, and Hishihai 4 matches
                        ' Other 4. Shift+Tab from a sheet's first cell therefore lands on the
                        ' previous sheet's last cell.
                        Select Case True
                            Case CBool(sender Is Me.dgdRenketsuMeisai)
                                '連結法人株式等配当額(6)
                                enterCol = 0
                                ' dgdRenketsuMeisai has enterCol 0, so backing into a preceding
                                ' sheet from here lands on that sheet's column 0.
                                tabCol = 9
                            Case CBool(sender Is Me.dgdKankeiMeisai)
                                '事業年度中の実際所得配当の額の控除額の計算の基となる金額
                                '関係法人株式等配当額(5)
                                enterCol = 9
                                tabCol = 11
                            Case CBool(sender Is Me.dgdOtherMeisai)
                                '関係法人株式等配当額(5)
                                '時期支払利子額
                                enterCol = 11
                                tabCol = 4
                            Case CBool(sender Is Me.dgdHishihaiMeisai)
                                '時期支払利子額
                                '負債利子帳簿価額超過額
                                enterCol = 4
                                tabCol = 11
                        End Select
                        ' Backward movement: at column 0 of the first block, leave the sheet; at
                        ' column 0 of a later block, go to the previous row; anywhere else, go to
                        ' the previous cell.
                        If e.Shift Then
                            'SHIFT押下の場合
                            If pos.Column = 0 Then
                                If pos.MRow = 0 Then
                                    ' Arguments are: not forward, tab-stop controls only, include
                                    ' nested controls, wrap around. The target depends on the
                                    ' form's tab order.
                                    Me.SelectNextControl(DirectCast(sender, JalnorexMultiRowSheetEx), False, True, True, True)
                                    ' The position is set only if the newly active control is a
                                    ' multi-row sheet; numeric fields just get focus.
                                    If TypeOf Me.ActiveControl Is JalnorexMultiRowSheetEx Then
                                        With DirectCast(Me.ActiveControl, JalnorexMultiRowSheetEx)
                                            ' enterCol is the one chosen for the sender, not for
                                            ' the destination, which is why the values above are
                                            ' chained between neighbouring sheets.
                                            .ActivePosition = New MPosition(.MaxMRows - 1, enterCol, 0)

                                        End With
                                    End If
                                Else
                                    .KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.PreviousRow)
                                End If
                                'FocusをExitsEvent内で設定するとロジックが複雑になると考えられたため、ENTERで移動した場合はセル移動せずにフォーカス移動を行う。
                            Else
                                ' Spreadsheet-compatible stepping back to the previous cell in the
                                ' current block.
                                .KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.PreviousCellBySpreadSheetCompatibility)

                            End If
                        ElseIf pos.Column = tabCol Then
                            ' Forward movement at tabCol: on the last block, leave the sheet;
                            ' otherwise go to the next row. Example: in dgdKankeiMeisai, tabCol is
                            ' 11, so Tab at column 11 of the last MRow moves focus on.
                            If pos.MRow = .MaxMRows - 1 Then
                                ' Searches forward through tab-stop controls, including nested
                                ' ones, wrapping around.
                                Me.SelectNextControl(DirectCast(sender, JalnorexMultiRowSheetEx), True, True, True, True)
                                If TypeOf Me.ActiveControl Is JalnorexMultiRowSheetEx Then
                                    With DirectCast(Me.ActiveControl, JalnorexMultiRowSheetEx)
                                        ' A sheet reached going forward always opens at its first
                                        ' cell, (0, 0, 0).
                                        .ActivePosition = New MPosition(0, 0, 0)

                                    End With

                                End If
                                'FocusをExitsEvent内で設定するとロジックが複雑になると考えられたため、ENTERで移動した場合はセル移動せずにフォーカス移動を行う。
                            Else
                                ' tabCol on an earlier block moves to the next row instead of
                                ' leaving the sheet.
                                DirectCast(sender, JalnorexMultiRowSheetEx).KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.NextRow)

                            End If
                        Else
                            ' Any column other than tabCol steps forward by one cell.
                            .KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.NextCellBySpreadSheetCompatibility)
                        End If
                        ' Marks the key as handled so the sheet does not also apply its own Enter
                        ' or Tab movement.
                        e.Handled = True

                    ' Delete is given special treatment only on the era column; other columns keep
                    ' the sheet's default Delete behaviour.
                    Case Keys.Delete
                        '削除キーの場合

                        If pos.Column = GetPositionGengo(DirectCast(sender, JalnorexMultiRowSheetEx)) Then
                            '元号の場合はセルを空にする
                            .KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.CellContentsClear)
                            ' After clearing the contents, Value is also set to Nothing, so the
                            ' cell holds no value rather than only an empty display.
                            .ActiveCell.Value = Nothing
                        End If

                End Select

            End With

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' キー入力時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdMeisai_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgdRenketsuMeisai.KeyPress, dgdKankeiMeisai.KeyPress, dgdHishihaiMeisai.KeyPress
        ' Only three sheets are wired here; dgdOtherMeisai has no era editor and no key handling
        ' for it.
        Try
            With DirectCast(sender, JalnorexMultiRowSheetEx)
                '和暦のケース
                If .ActivePosition.Column = GetPositionGengo(DirectCast(sender, JalnorexMultiRowSheetEx)) Then
                    '元号キー入力処理
                    e.Handled = HtsCommon.SheetEraKeyPress(DirectCast(sender, JalnorexMultiRowSheetEx), e)

                End If
            End With
        Catch ex As Exception
            ' The same message path as the other handlers; typed keys are not otherwise checked.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' セルの状態が変更された場合（例 年月日 ==> 平成２５年５月８日）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdMeisai_CellNotify(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.MCellNotifyEventArgs) Handles dgdRenketsuMeisai.CellNotify, dgdKankeiMeisai.CellNotify, dgdHishihaiMeisai.CellNotify
        ' Column indices for era, year, month and day are looked up for the sending sheet each
        ' time, so one handler serves all three date sheets.
        Try
            With DirectCast(sender, JalnorexMultiRowSheetEx)
                Dim colGengo As Integer = GetPositionGengo(DirectCast(sender, JalnorexMultiRowSheetEx))
                Dim colYear As Integer = GetPositionYear(DirectCast(sender, JalnorexMultiRowSheetEx))
                Dim colMonth As Integer = GetPositionMonth(DirectCast(sender, JalnorexMultiRowSheetEx))
                Dim colDay As Integer = GetPositionDay(DirectCast(sender, JalnorexMultiRowSheetEx))
                ' Two notifications are handled: a checked change on the era column, and text
                ' changes on the year, month or day columns. All others are ignored.
                If e.Name = CellNotifyEvents.CellContentsCheckOnChanged Then
                    ' 元号の場合
                    If e.Position.Column = colGengo Then
                        ' Copies the active cell's text into the notified cell at e.Position. This
                        ' relies on the notified cell being the active one, which holds when the
                        ' user picks an era in place.
                        .Item(e.Position.MRow, e.Position.Column, e.Position.Row).Text = .ActiveCell.Text
                        ' Exiting here skips the TextChanged branch for this notification.
                        Exit Sub

                    End If
                ElseIf e.Name = CellNotifyEvents.TextChanged Then
                    ' The indices looked up above pick the helper to call. Each helper is given
                    ' the earlier date columns it depends on: the year needs the era, the month
                    ' needs era and year, and the day needs all three.
                    Select Case e.Position.Column
                        Case colYear
                            '   年
                            '   月日のセル参照を設定する処理 
                            Call HtsCommon.SheetYearTextChanged(DirectCast(sender, JalnorexMultiRowSheetEx), colGengo)

                        Case colMonth
                            '   月
                            '   日のセル参照を設定する処理
                            Call HtsCommon.SheetMonthTextChanged(DirectCast(sender, JalnorexMultiRowSheetEx), colGengo, colYear)
                        Case colDay
                            '   日
                            '   曜日を計算する
                            Call HtsCommon.SheetDayTextChanged(DirectCast(sender, JalnorexMultiRowSheetEx), colGengo, colYear, colMonth)
                    End Select
                End If
            End With
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' スクロール時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdMeisai_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdKankeiMeisai.Scroll, dgdHishihaiMeisai.Scroll, dgdOtherMeisai.Scroll
        ' Keeps a detail sheet and its total sheet scrolled together horizontally.
        ' dgdRenketsuMeisai is not wired, because it has no total sheet.
        Try
            Dim sheetTotal As JalnorexMultiRowSheetEx
            With DirectCast(sender, JalnorexMultiRowSheetEx)
                ' The handler is attached only to these three sheets, so sheetTotal is always
                ' assigned.
                Select Case True
                    Case CBool(sender Is Me.dgdKankeiMeisai)
                        sheetTotal = Me.dgdKankeiMeisaiTotal
                    Case CBool(sender Is Me.dgdHishihaiMeisai)
                        sheetTotal = Me.dgdHishihaiMeisaiTotal
                    Case CBool(sender Is Me.dgdOtherMeisai)
                        sheetTotal = Me.dgdOtherMeisaiTotal
                End Select
                With sheetTotal
                    Dim curTopLeft As MPosition = .TopLeft

                    ' Only the left column is copied from the scrolled sheet; the total's own MRow
                    ' and Row stay, so its vertical position never changes.
                    sheetTotal.TopLeft = New MPosition(curTopLeft.MRow, DirectCast(sender, JalnorexMultiRowSheetEx).TopLeft.Column, curTopLeft.Row)

                End With
            End With
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' 合計欄のスクロール時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdTotal_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdKankeiMeisaiTotal.Scroll, dgdHishihaiMeisaiTotal.Scroll, dgdOtherMeisaiTotal.Scroll
        ' The mirror of dgdMeisai_Scroll: scrolling a total sheet moves its detail sheet to the
        ' same left column.
        Try
            Dim sheet As JalnorexMultiRowSheetEx
            With DirectCast(sender, JalnorexMultiRowSheetEx)

                ' Only the three total sheets are wired, so one of the three cases always matches
                ' and sheet is set.
                Select Case True
                    Case CBool(sender Is Me.dgdKankeiMeisaiTotal)
                        sheet = Me.dgdKankeiMeisai
                    Case CBool(sender Is Me.dgdHishihaiMeisaiTotal)
                        sheet = Me.dgdHishihaiMeisai
                    Case CBool(sender Is Me.dgdOtherMeisaiTotal)
                        sheet = Me.dgdOtherMeisai
                End Select
                With sheet
                    Dim curTopLeft As MPosition = .TopLeft

                    ' The detail sheet keeps its own MRow and Row, so scrolling the total never
                    ' moves the user vertically through the detail rows.
                    sheet.TopLeft = New MPosition(curTopLeft.MRow, DirectCast(sender, JalnorexMultiRowSheetEx).TopLeft.Column, curTopLeft.Row)

                End With
            End With
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

#End Region

End Class
