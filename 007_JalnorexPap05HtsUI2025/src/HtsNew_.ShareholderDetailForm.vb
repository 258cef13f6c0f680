' Drives the shareholder-detail input page of the corporate tax return: a two-row-per-entry grid,
' total and ratio fields, and function-key handling. Page events recalculate the return and load
' the screen on selection, then write screen values back and recalculate on save. Edits to numeric
' fields and to calculation columns of the grid each trigger CalcBeppyoHtsB02, guarded by the
' controls' Modified flags so that unchanged fields do not recalculate. grayOutflg, set once at
' load, and isFunctionShoriKbn, set during F6 row insertion, are shared flags that later handlers
' read to change focus and button behaviour.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.ElTabelle

''' <summary>
''' 法人税申告書の株主等の明細入力ページ
''' </summary>
''' <remarks></remarks>
Partial Public Class frmHtsB02
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Typed view of the page data; DirectCast throws if HtsData holds another type and yields
    ''' Nothing when HtsData is Nothing, which the callers test for.
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            Return DirectCast(Me.HtsData, HtsShinkokushoInputData)
        End Get
    End Property

    ''' <summary>
    ''' すべてのページが作成された後に実行される初期化処理です。
    ''' イベント制御の依存が高いため、画面初期化はこのタイミングでのみ行われます。
    '''
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        ' The full recalculation and screen load run only when at least one B02 row exists, but
        ' the function-key buttons and F9 are set up in every case.
        Try
            If Me.ShinkokushoInputData IsNot Nothing AndAlso _
                Me.ShinkokushoInputData.HtsB02Data IsNot Nothing AndAlso _
                0 < Me.ShinkokushoInputData.HtsB02Data.M_HtsB02.Count Then

                'オールインワンの計算処理呼び出し

                HtsCommon.CalcHtsAllNoLimitCheck(Me.UserContext, Me.ShinkokushoInputData)
                Me.SetData(True)

            End If
            EstablishFunctionKabunushiButton()
            SetF9KeyEnable()

        Catch ex As Exception
            ' Errors are shown to the user and swallowed so that page selection still finishes.
            UIUtil.ShowErrorMessage(ex.Message, ex)
            Return
        End Try
    End Sub

    ''' <summary>
    ''' 他の Page が選択される直前に発生するイベントに従って行われる処理です。
    ''' </summary>
    ''' <returns> 他のページに移動する場合、True を返します。 </returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' When PageCheck returns True the method returns True at once and does not call PageSave.
        ' Otherwise it saves, disables F9 and falls through to the Function's default return value
        ' of False.
        Try
            CancellationFunctionKabunushiButton()
            If Me.PageCheck() Then
                Return True
            Else
                Me.PageSave()
                SetF9KeyDisable()
            End If

        Catch ex As Exception
            ' On an error the method returns True, so the failure does not keep the user on this
            ' page.
            UIUtil.ShowErrorMessage(ex.Message, ex)
            Return True
        End Try
    End Function

    ''' <summary>
    ''' 表示されている値を共通データに保存し、別表作成処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean
        ' Exit Try leaves quietly when there is no page data, so neither GetData nor the
        ' calculation runs.
        Try
            If Me.ShinkokushoInputData Is Nothing Then
                Exit Try
            End If
            '表示されている値を共通データにセット
            GetData(True)
            '別表作成処理の呼び出し
            CalcControlHtsB02()

        Catch ex As Exception
            ' The function has no Return statement, so callers get the default False on every
            ' path.
            UIUtil.ShowErrorMessage(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' フォームロードイベント
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">EventArgsオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub frmHtsB02_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Enter and Tab no longer move the grid cursor on their own; shtKabushikimMeisai_KeyDown
        ' handles both keys.
        Me.shtKabushikimMeisai.Controller.IsFocusMoveOnEnter = False
        Me.shtKabushikimMeisai.Controller.IsMoveOnTab = False

        ' The grid cells are initialised before any later code reads them.
        Me.shtKabushikimMeisai.Controller.InitCell()

        ' 資本金額が1億円以下及び、特定同族会社の時
        If ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Shihonkin <= 100000000 _
           AndAlso "0".Equals(ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HiChushoHojinKbn) _
           OrElse ("2".Equals(ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).SeisanHojinKbn)) Then

            ' グレーアウト
            UIUtil.SetEnable(Me.lblTokuteiDozokuKaishaHantei)
            ' AndAlso binds tighter than OrElse, so this branch runs when (capital <= 100,000,000
            ' and HiChushoHojinKbn is "0") or SeisanHojinKbn is "2". For example, capital
            ' 300,000,000 with SeisanHojinKbn "2" still enters it. Both tables are read at index
            ' 0, so each needs at least one row.
            UIUtil.SetEnable(Me.lblJoi1JuniKabusikisu1)
            UIUtil.SetEnable(Me.lblJoi1JuniKabusikisu2)
            UIUtil.SetEnable(Me.lblNumber11)
            UIUtil.SetEnable(Me.txtJoi1JuniKabusikisu1)
            UIUtil.SetEnable(Me.txtJoi1JuniKabusikisu2)
            UIUtil.SetEnable(Me.lblTokuteiDozokuKabushikiHanteiRate1)
            UIUtil.SetEnable(Me.lblTokuteiDozokuKabushikiHanteiRate2)
            UIUtil.SetEnable(Me.linTokuteiDozokuHanteiRate)
            UIUtil.SetEnable(Me.lblTokuteiDozokuKabushikiHanteiRate3)
            UIUtil.SetEnable(Me.lblNumber12)
            UIUtil.SetEnable(Me.txtTokuteiDozokuKabushikiHanteiRate)
            UIUtil.SetEnable(Me.lblTani4)
            UIUtil.SetEnable(Me.lblJoi1JuniGiketsusu)
            UIUtil.SetEnable(Me.lblNumbe13)
            ' This field gets the result-text style before SetEnable is applied to it.
            UIUtil.SetResultTextState(Me.txtJoi1JuniGiketsusu)
            UIUtil.SetEnable(Me.txtJoi1JuniGiketsusu)
            UIUtil.SetEnable(Me.lblTokuteiDozokuGiketsukenHanteiRate1)
            UIUtil.SetEnable(Me.lblTokuteiDozokuGiketsukenHanteiRate2)
            UIUtil.SetEnable(Me.linTokuteiDozokuGiketsukenHanteiRate)
            UIUtil.SetEnable(Me.lblTokuteiDozokuGiketsukenHanteiRate3)
            UIUtil.SetEnable(Me.lblNumber14)
            UIUtil.SetEnable(Me.txtTokuteiDozokuGiketsukenHanteiRate)
            UIUtil.SetEnable(Me.lblTani5)
            UIUtil.SetEnable(Me.lbl21ShainGokeiNinzu1)
            UIUtil.SetEnable(Me.lbl21ShainGokeiNinzu2)
            UIUtil.SetEnable(Me.lblNumber15)
            UIUtil.SetEnable(Me.txt21ShainGokeiNinzu)
            UIUtil.SetEnable(Me.lblTokuteiDozokuShainHanteiRate1)
            UIUtil.SetEnable(Me.lblTokuteiDozokuShainHanteiRate2)
            UIUtil.SetEnable(Me.linTokuteiDozokuShainHanteiRate)
            UIUtil.SetEnable(Me.lblTokuteiDozokuShainHanteiRate3)
            UIUtil.SetEnable(Me.lblNumber16)
            UIUtil.SetEnable(Me.txtTokuteiDozokuShainHanteiRate)
            UIUtil.SetEnable(Me.lblTokuteiDozokuKaishaHanteiRate1)
            UIUtil.SetEnable(Me.lblTokuteiDozokuKaishaHanteiRate2)
            UIUtil.SetEnable(Me.lblNumber17)
            UIUtil.SetEnable(Me.txtTokuteiDozokuKaishaHanteiRate)

            ' グレーアウトフラグ
            grayOutflg = True

        End If

        ' ガイド設定
        Me.guiTsudukigara.GuideTitle = HtsGuideObserver.GetKomokuGuideTitle(Me.UserContext, Me.ShinkokushoInputData.CmmKomokuGuideData, HtsGuideObserver.KomokuGuideShurui.Tsuzukigara)
        ' The observer is created here and reused by the guide-close and LeaveCell handlers; both
        ' dereference it, so it must exist before the grid receives focus.
        Me.guiTsudukigaraObserver = New HtsGuideObserver(Me, Me.guiTsudukigara)
    End Sub

    ''' <summary>
    ''' 上位9欄の計の議決権数 Enter時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">EventArgsオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub txtJoi1JuniGiketsusu_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtJoi1JuniGiketsusu.Enter, txtJoi3JuniGiketsusu.Enter
        Try
            ' Both total fields share this handler, and the Select tests ActiveControl rather than
            ' sender.
            Select Case Me.ActiveControl.Name
                Case txtJoi3JuniGiketsusu.Name
                    Me.EstablishFunctionUwagakiButton()
                Case txtJoi1JuniGiketsusu.Name
                    ' グレーアウトの項目以外の時
                    If grayOutflg = False Then
                        Me.EstablishFunctionUwagakiButton()
                    End If
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex)
            Return
        End Try
    End Sub

    ''' <summary>
    ''' 上位9欄の計の議決権数 Leave時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">EventArgsオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub txtJoi1JuniGiketsusu_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtJoi1JuniGiketsusu.Leave, txtJoi3JuniGiketsusu.Leave
        Try
            ' Runs for both fields whether or not the overwrite button was offered on Enter.
            Me.CancellationFunctionUwagakiButton(sender)

        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex)
            Return
        End Try
    End Sub

    ''' <summary>
    ''' 上位9欄の計の議決権数 上書きチェック変更時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtJoi1JuniGiketsusu_OverWriteCheckedChanged() Handles txtJoi1JuniGiketsusu.OverWriteCheckedChanged, txtJoi3JuniGiketsusu.OverWriteCheckedChanged
        Try
            ' Skipped while IsSettingData is True, so loading values into the controls does not
            ' trigger a recalculation.
            If Me.IsSettingData Then Exit Try

            Select Case Me.ActiveControl.Name
                Case txtJoi3JuniGiketsusu.Name
                    ' Recalculation runs only when overwrite is switched off, so the calculated
                    ' value replaces the typed one. Switching overwrite on keeps the user's value
                    ' and does not recalculate.
                    If txtJoi3JuniGiketsusu.IsOverWrite = False Then
                        ' 別表作成処理の呼び出し
                        CalcBeppyoHtsB02()
                    End If
                Case txtJoi1JuniGiketsusu.Name
                    If txtJoi1JuniGiketsusu.IsOverWrite = False Then
                        ' 別表作成処理の呼び出し
                        CalcBeppyoHtsB02()
                    End If
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex)
            Return
        End Try
    End Sub

    ''' <summary>
    ''' 期末現在の株式等の種類の名称
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベント発生情報</param>
    ''' <remarks></remarks>
    Private Sub cboKimatsuKabushikiTani_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboKimatsuKabushikiTani.Validated
        ' グレーアウトの項目以外の時
        If grayOutflg = False Then
            ' The first unit field is filled only while grayOutflg is False. The second unit field
            ' follows the combo every time.
            txtJoi1JuniKabusikisu2.Text = cboKimatsuKabushikiTani.Text
        End If
        txtJoi3JuniKabusikisu2.Text = cboKimatsuKabushikiTani.Text
    End Sub

    ''' <summary>
    ''' 別表作成処理呼出のValidated処理を共通化したもの
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベント発生情報</param>
    ''' <remarks></remarks>
    Private Sub Calc_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKimatsuKabushikiSu.Validated, txtKimatuShainSosu.Validated, txtJoi1JuniGiketsusu.Validated, txtKimatuGiketsuSosu1.Validated, txtKimatuGiketsuSosu2.Validated, txtShain3ninIkaGokeiNinzu.Validated, txt21ShainGokeiNinzu.Validated, txtKimatsuKabushikiSuUchi.Validated, txtJoi3JuniGiketsusu.Validated ' 別表作成処理の呼び出し
        ' Every control listed in Handles must be a JalnorexNumericEditor, or the cast throws.
        Dim targetControl = DirectCast(sender, JalnorexNumericEditor)
        ' Recalculation happens only when the editor was changed. Clearing Modified afterwards
        ' stops a later Validated without edits from recalculating again.
        If targetControl.Modified Then
            Me.CalcBeppyoHtsB02()
            targetControl.Modified = False
        End If
    End Sub

    ''' <summary>
    ''' ガイドを閉じる
    ''' </summary>
    ''' <param name="SelectData">選択された行</param>
    ''' <param name="IsOKClose">OKでの終了（キャンセル以外）か</param>
    ''' <remarks></remarks>
    Private Sub guiTsudukigara_GuideClose(ByVal SelectData As JalnorexGuide.GuideRowData, ByVal IsOKClose As Boolean) Handles guiTsudukigara.GuideClose
        Try
            ' The active cell is saved before EndEdit, so the later writes and focus moves use the
            ' row the guide was opened from.
            Dim AP As Position = Me.shtKabushikimMeisai.ActivePosition
            'F2で入るので、一度セル内容が確定されるようにする処理追加
            shtKabushikimMeisai.KeyAction(KeyAction.EndEdit)
            Dim retInfo As HtsGuideObserver.GuideResult = Me.guiTsudukigaraObserver.GetGuideCloseInfo(SelectData, IsOKClose)
            'データが選択されている場合、名称の内容書き
            If retInfo.NameSelected = True Then
                ' Column 6 receives the selected name, and column 5 is cleared further down
                ' whichever focus case applies.
                Me.shtKabushikimMeisai(6, AP.Row).Text = SelectData.Name
            End If

            Select Case retInfo.FocusInfo
                Case HtsGuideObserver.FocusMethod.PrevControl
                    ' Each focus case stays on the same row: previous control goes to column 4,
                    ' the name to column 6, and the next control to column 7.
                    Me.shtKabushikimMeisai.ActivePosition = New Position(4, AP.Row)
                Case HtsGuideObserver.FocusMethod.NameControl
                    ' While F6 row insertion is in progress, isFunctionShoriKbn is True and the
                    ' focus stays where the insertion placed it.
                    If isFunctionShoriKbn = False Then
                        Me.shtKabushikimMeisai.ActivePosition = New Position(6, AP.Row)
                    End If
                Case HtsGuideObserver.FocusMethod.NextControl
                    ' When the selected name is empty, focus goes to column 6 instead of 7 so the
                    ' name can still be typed.
                    If SelectData.Name <> "" Then
                        Me.shtKabushikimMeisai.ActivePosition = New Position(7, AP.Row)
                    ElseIf SelectData.Name = "" Then
                        Me.shtKabushikimMeisai.ActivePosition = New Position(6, AP.Row)
                    End If
                ' A mouse click leaves the active cell where the click put it.
                Case HtsGuideObserver.FocusMethod.MouseClick

            End Select

            ' Column 5 is emptied after every guide close, including cancels and mouse clicks.
            Me.shtKabushikimMeisai(5, AP.Row).Value = Nothing

        Catch ex As Exception
            ' Unlike most handlers here, errors are wrapped in Pap05Exception and rethrown rather
            ' than shown.
            Throw New Pap05Exception("guiTsudukigara入力ガイドを閉じる時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' シート エンター時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">EventArgsオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub shtKabushikimMeisai_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtKabushikimMeisai.Enter
        Try
            ' The guide button is offered only when focus enters on column 5. The general function
            ' buttons are set up in every case.
            If Me.shtKabushikimMeisai.ActivePosition.Column = 5 Then
                Me.EstablishFunctionButtonGuide(sender)
            End If

            Me.EstablishFunctionButton(sender)

        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex)
            Return
        End Try
    End Sub

    ''' <summary>
    ''' シートのEnteredCell時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">EventArgsオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub shtKabushikimMeisai_EnteredCell(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtKabushikimMeisai.EnteredCell
        Try
            ' Moving between cells switches the guide button on for column 5 and off for any other
            ' column.
            If Me.shtKabushikimMeisai.ActivePosition.Column = 5 Then
                Me.EstablishFunctionButtonGuide(sender)
            Else
                Me.CancellationFunctionButtonGuide(sender)
            End If
            Me.EstablishFunctionButton(sender)

        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex)
            Return
        End Try
    End Sub

    ''' <summary>
    ''' シートリーブ時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">EventArgsオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub shtKabushikimMeisai_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtKabushikimMeisai.Leave
        Try
            ' Both button sets are withdrawn before the recalculation check, so they are gone even
            ' if that check fails.
            Me.CancellationFunctionButton(sender)
            Me.CancellationFunctionButtonGuide(sender)

            Dim AP As Position = Me.shtKabushikimMeisai.ActivePosition
            ' 計算対象項目
            If AP.Column = 1 OrElse AP.Column = 2 OrElse AP.Column = 7 OrElse AP.Column = 8 OrElse AP.Column = 9 OrElse AP.Column = 10 Then
                If Me.shtKabushikimMeisai.Modified Then
                    ' 別表作成処理の呼び出し
                    Me.CalcBeppyoHtsB02()
                    Me.shtKabushikimMeisai.Modified = False
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex)
            Return
        End Try
    End Sub

    ''' <summary>
    ''' シートLeaveCell時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント発生情報</param>
    ''' <remarks></remarks>
    Private Sub shtKabushikimMeisai_LeaveCell(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtKabushikimMeisai.LeaveCell
        Try
            Dim AP As Position = Me.shtKabushikimMeisai.ActivePosition
            ' 計算対象項目
            If AP.Column = 1 OrElse AP.Column = 2 OrElse AP.Column = 7 OrElse AP.Column = 8 OrElse AP.Column = 9 OrElse AP.Column = 10 Then
                ' Same Modified-flag rule as on Leave. Exit Sub ends the handler after a
                ' recalculation; column 5 is not a calculation column, so its notification below
                ' is unaffected.
                If Me.shtKabushikimMeisai.Modified Then
                    ' 別表作成処理の呼び出し
                    Me.CalcBeppyoHtsB02()
                    Me.shtKabushikimMeisai.Modified = False
                    Exit Sub
                End If
            End If
            ' 続柄(5列目)を離れる時にガイドへ通知する処理
            If AP.Column = 5 Then
                ' The guide is told how the cursor left column 5 only while the grid has focus.
                ' Move kinds other than mouse click, previous cell and next cell send no
                ' notification.
                If Me.shtKabushikimMeisai.Focused Then
                    If e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.MouseClick Then
                        Me.guiTsudukigaraObserver.Notify(HtsGuideObserver.NotifyShurui.MoveStatusMouseClick)
                    ElseIf e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.PrevCell Then
                        Me.guiTsudukigaraObserver.Notify(HtsGuideObserver.NotifyShurui.PrevCell)
                    ElseIf e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.NextCell Then
                        Me.guiTsudukigaraObserver.Notify(HtsGuideObserver.NotifyShurui.NextCell)
                    End If
                End If
            End If
        Catch ex As Exception
            ' Wrapped and rethrown, as in the guide-close handler.
            Throw New Pap05Exception("株式明細LeaveCell時の処理でエラーが発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 株式明細 KeyDownイベント デフォルトの動作では、エンター及びタブキーの動作は右隣に移動となる為 KeyDownイベントで制御する
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">KeyEventArgsオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub shtKabushikimMeisai_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtKabushikimMeisai.KeyDown
        Dim AP As Position
        With Me.shtKabushikimMeisai
            AP = .ActivePosition '現在のセル位置を取得

            ' Ctrl+Enter and Ctrl+Tab leave the handler before e.Handled is set, so the grid's
            ' default handling still runs.
            If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab Then
                If e.Control Then Exit Sub 'Ctrlキーが同時に押されている場合、処理をキャンセル
                ' The last editable cell is column MaxColumns - 2 on the last row. With MaxRows 20
                ' and MaxColumns 12, Enter on row 19, column 10 moves focus out of the grid. This
                ' test runs before the column-10 rules.
                If AP.Row = .MaxRows - 1 AndAlso AP.Column = .MaxColumns - 2 AndAlso e.Shift = False Then 'シートの最終行にいる場合
                    'カーソルをシート外に移動
                    Me.SelectNextControl(Me.shtKabushikimMeisai, True, True, True, True)

                ElseIf AP.Column = 10 AndAlso 0 = AP.Row Mod 2 AndAlso e.Shift = False Then
                    ' Each entry spans an even row and the odd row below it. Column 10 on an even
                    ' row moves down to column 10 of the odd row, for example row 4 to row 5.
                    .ActivePosition = New Position(10, AP.Row + 1)
                ElseIf AP.Column = 10 AndAlso 1 = AP.Row Mod 2 Then
                    If e.Shift = False Then
                        ' From column 10 of an odd row, forward goes to column 1 of the next entry
                        ' (row 5 to row 6). Shift goes back to column 10 of the even row above.
                        .ActivePosition = New Position(1, AP.Row + 1)
                    ElseIf e.Shift = True Then
                        .ActivePosition = New Position(10, AP.Row - 1)
                    End If
                Else

                    ' Shift on the first cell (row 0, column 1) moves focus to the previous
                    ' control.
                    If .ActivePosition.Row = 0 AndAlso .ActivePosition.Column = 1 AndAlso e.Shift = True Then
                        Me.SelectNextControl(Me.shtKabushikimMeisai, False, True, True, True)
                    Else
                        If AP.Column = 1 AndAlso e.Shift = True Then

                            ' Shift from column 1 on any other row goes to column 10 of the row
                            ' above, which is the second row of the previous entry, for example
                            ' row 6 to row 5.
                            .ActivePosition = New Position(10, AP.Row - 1)

                        ElseIf AP.Column = 5 Then
                            ' Column 5 leaves without setting e.Handled, so the key keeps its
                            ' default grid behaviour in the relationship column.
                            Exit Sub
                        Else
                            If e.Shift = True Then
                                .KeyAction(GrapeCity.Win.ElTabelle.KeyAction.PrevCharacter) '左方向キー相当
                            Else
                                .KeyAction(GrapeCity.Win.ElTabelle.KeyAction.NextCharacter) '右方向キー相当
                            End If
                        End If
                    End If
                End If

                ' Marks the key as handled so the grid's own Enter and Tab movement does not run
                ' as well.
                e.Handled = True

            End If

        End With
    End Sub

    ''' <summary>
    ''' 使用キー設定
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' Shift+Tab from the confirmation button sets the grid to column 10 of its last row, for
        ' example row 19 when MaxRows is 20, and returns True to consume the key. Any other key
        ' goes to the base class.
        If Me.ActiveControl.Name = (MyBase.btnAffirmation.Name) Then
            If keyData = (Keys.Shift Or Keys.Tab) Then
                Dim maxr As Integer
                With Me.shtKabushikimMeisai
                    maxr = .MaxRows
                    .ActivePosition = New Position(10, maxr - 1)
                End With
                Me.shtKabushikimMeisai.Focus()
                Return True
            End If
        End If


        Return MyBase.ProcessDialogKey(keyData)
    End Function

    ''' <summary>
    ''' F5 オーバーライト切り替え
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsB02_F5KeyDown() Handles Me.F5KeyDown
        Try
            ' F5 works only while its function button is enabled, and only on the two total
            ' fields. Any other control ignores it.
            If UclBaseFunction.F5Enabled = False Then Exit Sub
            Select Case Me.ActiveControl.Name
                Case txtJoi1JuniGiketsusu.Name
                    ' Each press flips the field's overwrite state, so pressing F5 twice restores
                    ' the original state.
                    Me.txtJoi1JuniGiketsusu.IsOverWrite = Not Me.txtJoi1JuniGiketsusu.IsOverWrite
                Case txtJoi3JuniGiketsusu.Name
                    Me.txtJoi3JuniGiketsusu.IsOverWrite = Not Me.txtJoi3JuniGiketsusu.IsOverWrite
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex)
            Return
        End Try

    End Sub

    ''' <summary>
    ''' F6押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtKabushikimMeisai_F6KeyDown() Handles Me.F6KeyDown
        Try
            ' isFunctionShoriKbn is set for the whole insertion so the guide-close handler does
            ' not move focus to column 6. The Finally block clears it on every exit path.
            If UclBaseFunction.F6Enabled = False Then Exit Sub
            isFunctionShoriKbn = True

            Dim newRow As Integer
            Try
                ' A new entry is added as a pair of rows, and the cursor goes to its first input
                ' column.
                newRow = HtsCommon.AddFlexibleRow(Me, Me.shtKabushikimMeisai, 2)
                Me.shtKabushikimMeisai.ActivePosition = New Position(1, newRow)

                Dim sel As Position = Me.shtKabushikimMeisai.ActivePosition
                Dim r As Integer = sel.Row
                '追加した場所がシート最終行付近の場合⇒No連番Newを降り直し
                If r = Me.shtKabushikimMeisai.MaxRows - 2 Then
                    ' When the new pair starts at MaxRows - 2, its number is written as r / 2 + 1.
                    ' For example, MaxRows 20 gives r 18 and the text "10". Because r is even
                    ' here, the division has no remainder.
                    Me.shtKabushikimMeisai(0, r).Text = (r / 2 + 1).ToString()
                End If

            Catch ex As Pap05Exception
                ' Only Pap05Exception is wrapped here. Other exception types pass through
                ' unchanged after the Finally block has run.
                Throw New Pap05Exception("F6押下時の処理でエラーが発生しました。", ex)
            End Try
        Finally
            isFunctionShoriKbn = False
        End Try
    End Sub

End Class
