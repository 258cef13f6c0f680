' Routes every user edit on this form page into one recalculation, CalcBeppyoHtsB04x01, and
' manages focus, function keys and item guides for the editors and the two grids shtKasan and
' shtGensan. Plain and result numeric editors recalculate on Validated when their Modified flag is
' set, then clear it. Result editors also switch the Uwagaki functions on and off with focus, and
' recalculate when overwrite is switched off. Nothing in the result editors recalculates while
' IsSettingData is True. In the grids, column 0 of rows where IsTenkiRow is False opens an item
' guide, and edits in columns 4 to 6 trigger the recalculation. ProcessDialogKey links the
' editors' Tab/Enter order into and out of the grids. All Handles-bound methods except
' shtKasan_CellNotify and shtKasan_ValueChanged catch exceptions and show them in an error box.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmHtsB04
    Inherits frmHtsTreePageBase

#Region "Variables"
    '式データ監視用オブジェクト
    Private guiKomoku9Observer As HtsGuideObserver
    ''' <summary>
    ''' Together with guiKomoku9Observer above, this field drives the item guides.
    ''' guiKomoku9Observer serves shtKasan and this field serves shtGensan, and each sheet's
    ''' handlers call only their own observer.
    ''' </summary>
    Private guiKomoku10Observer As HtsGuideObserver

#End Region

#Region "Component Designer"

#End Region

#Region "イベント制御関数"
#Region "First Column Events"
    ''' <summary>
    ''' Recalculates only after a real edit. Modified is tested first and cleared only after
    ''' CalcBeppyoHtsB04x01 returns. If the calculation throws, the flag stays True and the next
    ''' Validated tries again. Leaving the box unchanged does nothing.
    ''' </summary>
    Private Sub txtKeiyakuHaito2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKeiyakuHaito2.Validated
        Try
            'テキストボックスに変更があったかどうか()
            If txtKeiyakuHaito2.Modified = True Then

                Call CalcBeppyoHtsB04x01()

                '変更フラグをリセットする
                txtKeiyakuHaito2.Modified = False

            End If

        Catch ex As Exception
            ' ex.Message doubles as the dialog title and is passed with the exception to
            ' getErrorMessage to build the body. The error is shown and swallowed, so the event
            ' returns normally.
            Dim errorTitle As String = ex.Message
            Dim errorMessage As String = getErrorMessage(errorTitle, ex)
            UIUtil.ShowErrorMessage(errorMessage, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Same recalc-then-clear pattern as txtKeiyakuHaito2, for its own Modified flag.
    ''' </summary>
    Private Sub txtShiharaiHaito2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShiharaiHaito2.Validated
        Try
            'テキストボックスに変更があったかどうか()
            If txtShiharaiHaito2.Modified = True Then

                Call CalcBeppyoHtsB04x01()

                '変更フラグをリセットする
                txtShiharaiHaito2.Modified = False

            End If

        Catch ex As Exception
            Dim errorTitle As String = ex.Message
            Dim errorMessage As String = getErrorMessage(errorTitle, ex)
            UIUtil.ShowErrorMessage(errorMessage, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtItenShisanJoto3_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItenShisanJoto3.Validated
        Try
            'テキストボックスに変更があったかどうか()
            If txtItenShisanJoto3.Modified = True Then

                Call CalcBeppyoHtsB04x01()

                '変更フラグをリセットする
                txtItenShisanJoto3.Modified = False

            End If

        Catch ex As Exception
            Dim errorTitle As String = ex.Message
            Dim errorMessage As String = getErrorMessage(errorTitle, ex)
            UIUtil.ShowErrorMessage(errorMessage, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ProcessDialogKey moves focus from this box straight into shtKasan on Tab/Enter. That focus
    ''' change still validates the box, so a pending edit here is recalculated before the sheet
    ''' takes over.
    ''' </summary>
    Private Sub txtYakuinKyuyoFusannyugaku3_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtYakuinKyuyoFusannyugaku3.Validated
        Try
            'テキストボックスに変更があったかどうか()
            If txtYakuinKyuyoFusannyugaku3.Modified = True Then

                Call CalcBeppyoHtsB04x01()

                '変更フラグをリセットする
                txtYakuinKyuyoFusannyugaku3.Modified = False

            End If

        Catch ex As Exception
            Dim errorTitle As String = ex.Message
            Dim errorMessage As String = getErrorMessage(errorTitle, ex)
            UIUtil.ShowErrorMessage(errorMessage, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtZanyoZaisan2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZanyoZaisan2.Validated
        Try
            'テキストボックスに変更があったかどうか()
            If txtZanyoZaisan2.Modified = True Then

                Call CalcBeppyoHtsB04x01()

                '変更フラグをリセットする
                txtZanyoZaisan2.Modified = False

            End If

        Catch ex As Exception
            Dim errorTitle As String = ex.Message
            Dim errorMessage As String = getErrorMessage(errorTitle, ex)
            UIUtil.ShowErrorMessage(errorMessage, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' One handler shared by nine numeric editors. sender identifies which editor fired, so that
    ''' editor's own Modified flag is read and cleared. To put another editor into this
    ''' recalculation, add its Validated event to the Handles list.
    ''' </summary>
    Private Sub NumericEditor_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles _
        txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho.Validated, _
        txtKanrenshaShiharaiRishiSonkinFusannyu3.Validated, _
        txtChokaRishiSonkinSannyu3.Validated, _
        txtKansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho.Validated, _
        txtForeignShotokuZeiShagaiKingaku.Validated, _
        txtSpecialKanjokuriireSonkinSannyugakuShagaiKingaku.Validated, _
        txtOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku.Validated, _
        txtSpecialKanjokuriireSonkinSannyugakuRyuho.Validated, _
        txtPatentJotoSpecialKojoShagaiKingaku.Validated
        Try
            ' Every listed control is cast to JalnorexNumericEditor. A sender of another type
            ' raises InvalidCastException, which the Catch below reports.
            Dim num As JalnorexNumericEditor = CType(sender, JalnorexNumericEditor)

            'テキストボックスに変更があったかどうか()
            If num.Modified = True Then

                Call CalcBeppyoHtsB04x01()

                '変更フラグをリセットする
                num.Modified = False

            End If

        Catch ex As Exception
            Dim errorTitle As String = ex.Message
            Dim errorMessage As String = getErrorMessage(errorTitle, ex)
            UIUtil.ShowErrorMessage(errorMessage, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "Result Column Events"

    ''' <summary>
    ''' Enter and Leave form a pair. EnabledUwagakiFunction runs when one of these seven result
    ''' editors gains focus, and DisabledUwagakiFunction runs when it loses focus.
    ''' </summary>
    Private Sub JalnorexResultNumericEditor_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles _
        txtSashihikiKei31.Enter, _
        txtSashihikiKei32.Enter, _
        txtShotokuKessonGaku31.Enter, _
        txtShotokuKessonGaku32.Enter, _
        txtKojoShotokuZei3.Enter, _
        txtGaikokuHojinZei3.Enter, _
        txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.Enter


        Try
            'イベント制御
            'アクティブコントロールの変更（フォーカス移動）の場合
            Call Me.EnabledUwagakiFunction()

        Catch ex As Exception
            Dim errorTitle As String = ex.Message
            Dim errorMessage As String = getErrorMessage(errorTitle, ex)
            UIUtil.ShowErrorMessage(errorMessage, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Counterpart of the Enter handler above. Each editor listed there must also appear here, or
    ''' the functions stay enabled after focus leaves it.
    ''' </summary>
    Private Sub JalnorexResultNumericEditor_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles _
        txtSashihikiKei31.Leave, _
        txtSashihikiKei32.Leave, _
        txtShotokuKessonGaku31.Leave, _
        txtShotokuKessonGaku32.Leave, _
        txtKojoShotokuZei3.Leave, _
        txtGaikokuHojinZei3.Leave, _
        txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.Leave

        Try
            'イベント制御
            Call Me.DisabledUwagakiFunction()

        Catch ex As Exception
            Dim errorTitle As String = ex.Message
            Dim errorMessage As String = getErrorMessage(errorTitle, ex)
            UIUtil.ShowErrorMessage(errorMessage, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Runs when a result editor's overwrite check changes, and does nothing while IsSettingData is
    ''' True. Only switching overwrite off (IsOverWrite = False) triggers CalcBeppyoHtsB04x01.
    ''' Switching it on leaves the current value as it is.
    ''' </summary>
    Private Sub JalnorexResultNumericEditor_OverWriteCheckedChanged() Handles _
        txtSashihikiKei31.OverWriteCheckedChanged, _
        txtSashihikiKei32.OverWriteCheckedChanged, _
        txtShotokuKessonGaku31.OverWriteCheckedChanged, _
        txtShotokuKessonGaku32.OverWriteCheckedChanged, _
        txtKojoShotokuZei3.OverWriteCheckedChanged, _
        txtGaikokuHojinZei3.OverWriteCheckedChanged, _
        txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.OverWriteCheckedChanged

        Try

            If Me.IsSettingData = True Then
                Exit Sub
            End If

            Dim txtbox As JalnorexResultNumericEditor

            ' Select Case True takes the first case whose Focused is True, checking the six named
            ' editors in the order listed.
            ' txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku has no case of its own, so
            ' it falls to Case Else like any other active control. Every branch applies the same
            ' test.
            Select Case True
                Case Me.txtKojoShotokuZei3.Focused
                    If Me.txtKojoShotokuZei3.IsOverWrite = False Then
                        Call CalcBeppyoHtsB04x01()
                        Exit Sub
                    End If

                Case Me.txtGaikokuHojinZei3.Focused
                    If Me.txtGaikokuHojinZei3.IsOverWrite = False Then
                        Call CalcBeppyoHtsB04x01()
                        Exit Sub
                    End If

                Case Me.txtSashihikiKei31.Focused
                    If Me.txtSashihikiKei31.IsOverWrite = False Then
                        Call CalcBeppyoHtsB04x01()
                        Exit Sub
                    End If

                Case Me.txtSashihikiKei32.Focused
                    If Me.txtSashihikiKei32.IsOverWrite = False Then
                        Call CalcBeppyoHtsB04x01()
                        Exit Sub
                    End If

                Case Me.txtShotokuKessonGaku31.Focused
                    If Me.txtShotokuKessonGaku31.IsOverWrite = False Then
                        Call CalcBeppyoHtsB04x01()
                        Exit Sub
                    End If

                Case Me.txtShotokuKessonGaku32.Focused
                    If Me.txtShotokuKessonGaku32.IsOverWrite = False Then
                        Call CalcBeppyoHtsB04x01()
                        Exit Sub
                    End If

                Case Else
                    ' This handler has no sender parameter, so Case Else reads the form's
                    ' ActiveControl. If ActiveControl is not a JalnorexResultNumericEditor, the
                    ' cast throws and the Catch shows the error.
                    txtbox = CType(Me.ActiveControl, JalnorexResultNumericEditor)

                    If txtbox.IsOverWrite = False Then
                        Call CalcBeppyoHtsB04x01()
                        Exit Sub
                    End If

            End Select

        Catch ex As Exception
            Dim errorTitle As String = ex.Message
            Dim errorMessage As String = getErrorMessage(errorTitle, ex)
            UIUtil.ShowErrorMessage(errorMessage, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Same Modified test as the other Validated handlers, but skipped entirely while IsSettingData
    ''' is True. In that case Modified is left set, so a later Validated can still recalculate.
    ''' </summary>
    Private Sub JalnorexResultNumericEditor_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        txtSashihikiKei31.Validated, _
        txtSashihikiKei32.Validated, _
        txtShotokuKessonGaku31.Validated, _
        txtShotokuKessonGaku32.Validated, _
        txtKojoShotokuZei3.Validated, _
        txtGaikokuHojinZei3.Validated, _
        txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.Validated
        Try

            If Me.IsSettingData = True Then
                Exit Sub
            End If

            'テキストボックスに変更があったかどうか()
            If CType(sender, JalnorexResultNumericEditor).Modified = True Then

                Call CalcBeppyoHtsB04x01()

                '変更フラグをリセットする
                CType(sender, JalnorexResultNumericEditor).Modified = False

            End If

        Catch ex As Exception
            Dim errorTitle As String = ex.Message
            Dim errorMessage As String = getErrorMessage(errorTitle, ex)
            UIUtil.ShowErrorMessage(errorMessage, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region


    ''' <summary>
    ''' キー制御処理
    ''' </summary>
    ''' <param name="keyData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean

        '合計が縦に3件なので、それぞれEnterとShift+Enterでシートに移動
        If Me.ActiveControl.Name = Me.txtYakuinKyuyoFusannyugaku3.Name Then
            ' keyData includes modifier bits, so Keys.Tab matches only plain Tab and Shift+Tab
            ' falls through to the base handling. Returning True marks the key as handled, so the
            ' base class does not move focus again after the sheet has been focused.
            If keyData = Keys.Tab OrElse keyData = Keys.Enter Then
                ' Position takes (column, row), so (0, 0) is the top-left cell of shtKasan.
                Me.shtKasan.ActivePosition = New Position(0, 0)
                Me.shtKasan.Focus()
                Return True
            End If
        End If

        ' Shift+Tab or Shift+Enter here re-enters shtKasan backwards at its last row, one column
        ' in from the right. For example, with 10 rows and 8 columns this is Position(6, 9). With
        ' eight columns, that is the same cell from which shtKasan_KeyDown sends plain Enter/Tab
        ' forward out of the sheet.
        If Me.ActiveControl.Name = Me.txtGensanNinyoGaku2.Name Then
            If keyData = (Keys.Shift Or Keys.Tab) OrElse keyData = (Keys.Shift Or Keys.Enter) Then
                Dim col As Integer = 0
                Dim row As Integer = 0
                row = Me.shtKasan.MaxRows - 1
                col = Me.shtKasan.MaxColumns - 2
                Me.shtKasan.ActivePosition = New Position(col, row)
                Me.shtKasan.Focus()
                Return True
            End If
        End If

        ' Tab or Enter from this box jumps to the top-left cell of shtGensan.
        If Me.ActiveControl.Name = Me.txtGensanKurimodoshiKanpuKin3.Name Then
            If keyData = Keys.Tab OrElse keyData = Keys.Enter Then
                Me.shtGensan.ActivePosition = New Position(0, 0)
                Me.shtGensan.Focus()
                Return True
            End If
        End If

        ' Every other key, and these same keys on other controls, get the base dialog-key
        ' processing.
        Return MyBase.ProcessDialogKey(keyData)

    End Function

#End Region

#Region "Controls Events"

#Region "シート（加算項目）"

    ''' <summary>
    ''' Runs when shtKasan as a whole gains focus, and shtKasan_EnteredCell repeats the same body on
    ''' each cell move. Function keys are always enabled. The guide is offered only in column 0 of a
    ''' row where IsTenkiRow returns False. shtKasan's handlers always pass False as the second
    ''' argument; shtGensan's always pass True.
    ''' </summary>
    Private Sub shtKasan_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtKasan.Enter
        Try
            'イベント制御
            'アクティブセルがF12項目で、行の指定がない場合は処理をスルー
            'アクティブセルが決算処理項目で、行の指定がない場合は処理をスルー

            'コントロールにフォーカスの移動があった場合
            Call Me.EnabledFunction()

            If Not Me.IsTenkiRow(Me.shtKasan.ActivePosition.Row, False) Then

                '各セルへのフォーカス設定時の処理
                If Me.shtKasan.ActivePosition.Column = 0 Then

                    '科目コード列へのフォーカス設定時

                    '情報ガイドのアクティブファンクションを制御
                    Call Me.EnabledFunctionGuide()

                    'ガイドに渡すデータを作成
                    Dim inputData As New GuideResultData
                    ' The guide view is built from ShinkokushoInputData.CmmKomokuGuideData with
                    ' kind KbnAddB04. The shtGensan handlers use KbnDiffB04 instead.
                    inputData.GuideView = HtsGuideObserver.CreateKomokuGuideDataSet( _
                                                                    Me.ShinkokushoInputData.CmmKomokuGuideData, _
                                                                    HtsGuideObserver.KomokuGuideShurui.KbnAddB04)


                    ' KasanItemGuide is given this sheet and its current active cell before
                    ' ShowGuide is called, so the guide opens with the cell that requested it as
                    ' its target.
                    Me.KasanItemGuide.TargetWorkSheet = Me.shtKasan
                    Me.KasanItemGuide.TargetWorkSheetPosition = Me.shtKasan.ActivePosition
                    '情報ガイドのコントロール制御(情報ガイドの表示）
                    Me.guiKomoku9Observer.ShowGuide(inputData)

                End If

            End If

        Catch ex As Exception
            Dim errorTitle As String = ex.Message
            Dim errorMessage As String = getErrorMessage(errorTitle, ex)
            UIUtil.ShowErrorMessage(errorMessage, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' When focus leaves the sheet, function keys are disabled. If the active cell is in column 0,
    ''' the guide functions are disabled too.
    ''' </summary>
    Private Sub shtKasan_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtKasan.Leave
        Try
            'イベント制御
            Call Me.DisabledFunction()

            '科目コード列へのフォーカス設定時

            If Me.shtKasan.ActivePosition.Column = 0 Then
                '情報ガイドのアクティブファンクションを制御
                Call Me.DisabledFunctionGuide()

            End If

            'セルの値が変更された時の処理追加
            With Me.shtKasan.ActivePosition
                ' Only edits in columns 4, 5 and 6 feed the recalculation. Modified is reset
                ' afterwards, so shtKasan_LeaveCell, which makes the same check, does not
                ' recalculate the same edit a second time.
                If .Column = 4 OrElse .Column = 5 OrElse .Column = 6 Then
                    If Me.shtKasan.Modified Then
                        Call Me.CalcBeppyoHtsB04x01()
                        '変更フラグをリセットする
                        Me.shtKasan.Modified = False
                    End If
                End If
            End With
            'JalnorexSheetEx用のイベントが発生しない為、個別にイベントを作成し処理を行っている

        Catch ex As Exception
            Dim errorTitle As String = ex.Message
            Dim errorMessage As String = getErrorMessage(errorTitle, ex)
            UIUtil.ShowErrorMessage(errorMessage, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Same body as shtKasan_Enter, but raised on every move to a new cell. The guide is offered
    ''' again each time the cursor reaches column 0 of an eligible row.
    ''' </summary>
    Private Sub shtKasan_EnteredCell(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtKasan.EnteredCell
        Try
            'イベント制御
            'アクティブセルがF12項目で、行の指定がない場合は処理をスルー
            'アクティブセルが決算処理項目で、行の指定がない場合は処理をスルー
            '【 加算２の項目追加対応 START 】 IT024 2022-07-28
            'コントロールにフォーカスの移動があった場合
            Call Me.EnabledFunction()

            If Not Me.IsTenkiRow(Me.shtKasan.ActivePosition.Row, False) Then

                '各セルへのフォーカス設定時の処理
                If Me.shtKasan.ActivePosition.Column = 0 Then

                    '科目コード列へのフォーカス設定時

                    '情報ガイドのアクティブファンクションを制御
                    Call Me.EnabledFunctionGuide()

                    'ガイドに渡すデータを作成
                    Dim inputData As New GuideResultData
                    inputData.GuideView = HtsGuideObserver.CreateKomokuGuideDataSet( _
                                                                    Me.ShinkokushoInputData.CmmKomokuGuideData, _
                                                                    HtsGuideObserver.KomokuGuideShurui.KbnAddB04)


                    Me.KasanItemGuide.TargetWorkSheet = Me.shtKasan
                    Me.KasanItemGuide.TargetWorkSheetPosition = Me.shtKasan.ActivePosition
                    '情報ガイドのコントロール制御(情報ガイドの表示）
                    Me.guiKomoku9Observer.ShowGuide(inputData)

                End If

            End If
            '【 加算２の項目追加対応 END 】 IT024 2022-07-28
        Catch ex As Exception
            Dim errorTitle As String = ex.Message
            Dim errorMessage As String = getErrorMessage(errorTitle, ex)
            UIUtil.ShowErrorMessage(errorMessage, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ActivePosition is read once into activePos before DisabledFunction runs. Every later branch
    ''' uses that copy, so the decisions below depend on the cell as it was when this handler
    ''' started.
    ''' </summary>
    Private Sub shtKasan_LeaveCell(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtKasan.LeaveCell
        Try
            'イベント制御
            ' 【総勘定元帳ボタンのマウスオーバー制御を修正】 2023-01-20 IH 011-1
            Dim activePos As Position = Me.shtKasan.ActivePosition
            ' 【総勘定元帳ボタンのマウスオーバー制御を修正】 2023-01-20 IH 011-1
            Call Me.DisabledFunction()

            '科目コード列へのフォーカス設定時
            If activePos.Column = 0 Then
                ' In column 0 the guide functions are disabled first. The observer is then
                ' notified only on rows where IsTenkiRow is False, only while the sheet still has
                ' focus, and only for MouseClick, MoveToPrevious or MoveToNext; any other
                ' MoveStatus sends nothing.
                Call Me.DisabledFunctionGuide()

                'ここで決算処理(科目コード列)を行う
                If Not Me.IsTenkiRow(activePos.Row, False) Then


                    '【 加算２の項目追加対応 START 】 IT024 2022-07-28
                    '情報ガイドのコントロール制御(情報ガイドの表示）
                    If (e.MoveStatus = MoveStatus.MouseClick) AndAlso Me.shtKasan.Focused Then
                        '入力セルをマウスでクリックしてアクティブセルが移動された場合
                        Me.guiKomoku9Observer.Notify(HtsGuideObserver.NotifyShurui.MoveStatusMouseClick)
                    ElseIf (e.MoveStatus = MoveStatus.MoveToPrevious) AndAlso Me.shtKasan.Focused Then
                        '入力セルの前のセルへSHIFT+TABキーでアクティブセルが移動された場合
                        Me.guiKomoku9Observer.Notify(HtsGuideObserver.NotifyShurui.PrevCell)


                    ElseIf (e.MoveStatus = MoveStatus.MoveToNext) AndAlso Me.shtKasan.Focused Then
                        '入力セルの次のセルへTABキーでアクティブセルが移動された場合
                        Me.guiKomoku9Observer.Notify(HtsGuideObserver.NotifyShurui.NextCell)

                    End If
                    '【 加算２の項目追加対応 END 】 IT024 2022-07-28
                End If


            ElseIf activePos.Column = 4 Then

                ' Columns 4, 5 and 6 get the same test in three branches: recalculate if Modified
                ' is set, then clear it. Modified belongs to the whole sheet, so any pending edit
                ' in shtKasan is picked up when leaving one of these columns.
                If Me.shtKasan.Modified Then
                    Call Me.CalcBeppyoHtsB04x01()
                    '変更フラグをリセットする
                    Me.shtKasan.Modified = False
                End If

            ElseIf activePos.Column = 5 Then

                If Me.shtKasan.Modified Then
                    Call Me.CalcBeppyoHtsB04x01()
                    '変更フラグをリセットする
                    Me.shtKasan.Modified = False
                End If

            ElseIf activePos.Column = 6 Then

                If Me.shtKasan.Modified Then
                    Call Me.CalcBeppyoHtsB04x01()
                    '変更フラグをリセットする
                    Me.shtKasan.Modified = False
                End If

            End If

        Catch ex As Exception
            Dim errorTitle As String = ex.Message
            Dim errorMessage As String = getErrorMessage(errorTitle, ex)
            UIUtil.ShowErrorMessage(errorMessage, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' At cell (0, 0), Shift+Enter or Shift+Tab first notifies the guide observer, then passes the
    ''' key to SheetKeyDown. The early return skips every check below.
    ''' </summary>
    Private Sub shtKasan_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtKasan.KeyDown
        Try
            If Me.shtKasan.ActivePosition.Column = 0 Then
                If Me.shtKasan.ActivePosition.Row = 0 Then
                    If e.Shift Then
                        If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
                            Me.guiKomoku9Observer.Notify(HtsGuideObserver.NotifyShurui.ShiftEnterOrTabKeyDown)
                            'シートに対する入力制御
                            Call SheetKeyDown(Me, shtKasan, e)
                            Exit Sub

                        End If
                    End If
                End If
            End If

            '科目コード列にて、行の指定がない場合、処理をスルー
            If Me.shtKasan.ActivePosition.Column = 0 Then
                ' Enter/Tab in column 0 on a row where IsTenkiRow is False returns without calling
                ' SheetKeyDown. The key is not marked handled, so it is left to the sheet. Rows
                ' where IsTenkiRow is True go on to the checks below.
                If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
                    If Not Me.IsTenkiRow(Me.shtKasan.ActivePosition.Row, False) Then
                        Exit Sub
                    End If
                End If
            End If

            'フォーカスが加算グリッド’計’列にある場合に次へ移動
            If Me.shtKasan.ActivePosition.Row = Me.shtKasan.MaxRows - 1 Then
                '計の行に達していたら、次の行ループする時に計算された事にする
                If Me.shtKasan.ActivePosition.Column = 6 AndAlso Not e.Shift Then
                    ' On the last row, plain Enter or Tab in column 6 leaves the grid.
                    ' SelectNextControl moves forward among tab stops, including nested controls,
                    ' and wraps at the end. Shift combinations are excluded, so backward movement
                    ' still goes through SheetKeyDown.
                    If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
                        Me.SelectNextControl(Me.shtKasan, True, True, True, True)
                        Exit Sub
                    End If
                End If

            End If

            'シートに対する入力制御
            Call SheetKeyDown(Me, shtKasan, e)

        Catch ex As Exception
            Dim errorTitle As String = ex.Message
            Dim errorMessage As String = getErrorMessage(errorTitle, ex)
            UIUtil.ShowErrorMessage(errorMessage, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' This handler has no Try, so an exception raised here is not caught by this form code. On
    ''' rows where IsTenkiRow is True, DropOpen is cancelled, so no drop-down opens there.
    ''' </summary>
    Private Sub shtKasan_CellNotify(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtKasan.CellNotify
        Select Case e.Name

            Case GrapeCity.Win.ElTabelle.CellNotifyEvents.DropOpen
                If Me.IsTenkiRow(e.Position.Row, False) Then
                    'ガイドを表示させない
                    CType(e.CellEvent, GrapeCity.Win.ElTabelle.Editors.DropOpenEventArgs).Cancel = True
                End If

            Case GrapeCity.Win.ElTabelle.CellNotifyEvents.Enter
                If Me.IsTenkiRow(e.Position.Row, False) Then
                    ' Entering a cell on such a row replaces the active editor's value with
                    ' HtsCommon.GetNValue for that position.
                    Me.shtKasan.ActiveCell.Value = HtsCommon.GetNValue(Me.shtKasan, e.Position)
                End If

            Case GrapeCity.Win.ElTabelle.CellNotifyEvents.Validating
                'セルに入力された値の検証
                If Not Me.IsTenkiRow(e.Position.Row, False) Then
                    ' On other rows, validation writes the active cell's editor value into the
                    ' sheet cell at e.Position.
                    Me.shtKasan(e.Position.Column, e.Position.Row).Value = Me.shtKasan.ActiveCell.Value
                End If

        End Select
    End Sub

    Private Sub shtKasan_ValueChanged(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.ValueChangedEventArgs) Handles shtKasan.ValueChanged
        ' Acts only when the changed range ends at column 7, and repaints only e.Range.TopRow. For
        ' example, a change over rows 2 to 4 ending in column 7 repaints row 2 alone. A change
        ' ending in column 6 repaints nothing.
        If e.Range.RightColumn = 7 Then
            '計列のデータであれば

            If Me.IsTenkiRow(e.Range.TopRow, False) = True Then
                '転記行のデータであれば、背景色を変更

                For i As Integer = 0 To Me.shtKasan.Columns.Count - 1
                    ' Rows where IsTenkiRow is True get color (220, 210, 255) in every column.
                    Me.shtKasan.Controller.SetCellBackColor( _
                        New GrapeCity.Win.ElTabelle.Position(i, e.Range.TopRow), _
                        Color.FromArgb(220, 210, 255))
                Next

            Else
                '転記行で無い場合、背景色を変更

                For i As Integer = 0 To Me.shtKasan.Columns.Count - 1

                    ' Other rows get (255, 255, 192) in column 0 and (220, 210, 255) in column 3.
                    ' Every other column is set to Color.Empty, which replaces any color left from
                    ' an earlier IsTenkiRow painting of the row.
                    Select Case i
                        Case 0
                            Me.shtKasan.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(0, e.Range.TopRow), Color.FromArgb(255, 255, 192))
                        Case 3
                            Me.shtKasan.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(i, e.Range.TopRow), Color.FromArgb(220, 210, 255))
                        Case Else
                            Me.shtKasan.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(i, e.Range.TopRow), Color.Empty)
                    End Select
                Next
            End If
        End If

    End Sub

#End Region


#Region "シート（減算項目）"

    ''' <summary>
    ''' Mirror of shtKasan_Enter for shtGensan: IsTenkiRow is called with True, and the guide view
    ''' uses KbnDiffB04. The target is set on GensanItemGuide before guiKomoku10Observer shows the
    ''' guide.
    ''' </summary>
    Private Sub shtGensan_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtGensan.Enter
        Try
            'イベント制御
            'アクティブセルがF12項目で、行の指定がない場合は処理をスルー
            'アクティブセルが決算処理項目で、行の指定がない場合は処理をスルー

            'コントロールにフォーカスの移動があった場合
            Call Me.EnabledFunction()

            If Not Me.IsTenkiRow(Me.shtGensan.ActivePosition.Row, True) Then

                '各セルへのフォーカス設定時の処理
                If Me.shtGensan.ActivePosition.Column = 0 Then

                    '科目コード列へのフォーカス設定時

                    '情報ガイドのアクティブファンクションを制御
                    Call Me.EnabledFunctionGuide()

                    'ガイドに渡すデータを作成
                    Dim inputData As New GuideResultData
                    inputData.GuideView = HtsGuideObserver.CreateKomokuGuideDataSet( _
                                                                    Me.ShinkokushoInputData.CmmKomokuGuideData, _
                                                                    HtsGuideObserver.KomokuGuideShurui.KbnDiffB04)


                    Me.GensanItemGuide.TargetWorkSheet = Me.shtGensan
                    Me.GensanItemGuide.TargetWorkSheetPosition = Me.shtGensan.ActivePosition
                    '情報ガイドのコントロール制御(情報ガイドの表示）
                    Me.guiKomoku10Observer.ShowGuide(inputData)

                End If

            End If

        Catch ex As Exception
            Dim errorTitle As String = ex.Message
            Dim errorMessage As String = getErrorMessage(errorTitle, ex)
            UIUtil.ShowErrorMessage(errorMessage, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of shtKasan_Leave. Columns 4 to 6 decide whether the pending edit is recalculated and
    ''' Modified cleared.
    ''' </summary>
    Private Sub shtGensan_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtGensan.Leave
        Try
            'イベント制御
            Call Me.DisabledFunction()

            '科目コード列へのフォーカス設定時

            If Me.shtGensan.ActivePosition.Column = 0 Then
                '情報ガイドのアクティブファンクションを制御
                Call Me.DisabledFunctionGuide()

            End If

            'セルの値が変更された時の処理追加
            With Me.shtGensan.ActivePosition
                If .Column = 4 OrElse .Column = 5 OrElse .Column = 6 Then
                    If Me.shtGensan.Modified Then
                        Call Me.CalcBeppyoHtsB04x01()
                        '変更フラグをリセットする
                        Me.shtGensan.Modified = False
                    End If
                End If
            End With
            'JalnorexSheetEx用のイベントが発生しない為、個別にイベントを作成し処理を行っている

        Catch ex As Exception
            Dim errorTitle As String = ex.Message
            Dim errorMessage As String = getErrorMessage(errorTitle, ex)
            UIUtil.ShowErrorMessage(errorMessage, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Same body as shtGensan_Enter, but run on each cell move inside the sheet rather than only
    ''' when the sheet first gains focus.
    ''' </summary>
    Private Sub shtGensan_EnteredCell(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtGensan.EnteredCell
        Try
            'イベント制御
            'アクティブセルがF12項目で、行の指定がない場合は処理をスルー
            'アクティブセルが決算処理項目で、行の指定がない場合は処理をスルー

            'コントロールにフォーカスの移動があった場合
            Call Me.EnabledFunction()

            If Not Me.IsTenkiRow(Me.shtGensan.ActivePosition.Row, True) Then

                '各セルへのフォーカス設定時の処理
                If Me.shtGensan.ActivePosition.Column = 0 Then

                    '科目コード列へのフォーカス設定時

                    '情報ガイドのアクティブファンクションを制御
                    Call Me.EnabledFunctionGuide()

                    'ガイドに渡すデータを作成
                    Dim inputData As New GuideResultData
                    inputData.GuideView = HtsGuideObserver.CreateKomokuGuideDataSet( _
                                                                    Me.ShinkokushoInputData.CmmKomokuGuideData, _
                                                                    HtsGuideObserver.KomokuGuideShurui.KbnDiffB04)


                    Me.GensanItemGuide.TargetWorkSheet = Me.shtGensan
                    Me.GensanItemGuide.TargetWorkSheetPosition = Me.shtGensan.ActivePosition
                    '情報ガイドのコントロール制御(情報ガイドの表示）
                    Me.guiKomoku10Observer.ShowGuide(inputData)

                End If

            End If

        Catch ex As Exception
            Dim errorTitle As String = ex.Message
            Dim errorMessage As String = getErrorMessage(errorTitle, ex)
            UIUtil.ShowErrorMessage(errorMessage, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region


#End Region

End Class
