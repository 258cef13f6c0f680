' Drives one page of a multi-page tree input form, where the user edits scheduled per-prefecture
' records one prefecture at a time, chosen from a combo box. Page switching follows a fixed order:
' PageBeforeSelect runs PageCheck and then PageSave, and PageAfterSelect rebuilds the prefecture
' combo and selects its first entry. Selecting a combo entry first reads the edited controls back
' into the row being left through GetData and then shows the new row through SetData, with
' PreIndex tracking which row is on screen. Validated, Enter, Leave and overwrite-toggle handlers
' recalculate the form through CalcBeppyo and manage furigana auto-fill through the shared
' TmpFurigana buffer. Two guides, for the tax office and for the Eltax submission target, are
' opened on Enter and write the chosen values back when they close, and F5, F7 and a button click
' handle overwrite toggling, the address output switch and the address change dialog.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.Component
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.Input

Partial Public Class frmHtsYoteiDofukenSono2
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

#Region "フォームメソッド"

    ''' <summary>
    ''' 初期処理
    ''' </summary>
    ''' <param name="userContext">ログイン情報</param>
    ''' <param name="resData">画面情報</param>
    ''' <remarks></remarks>
    Public Overrides Sub Initialize(ByVal userContext As UserContextData, ByVal resData As ResultData)

        ' Every step sits inside one Try, so a failure partway through skips all later setup, such
        ' as the guide configuration and the corporate number. The error is shown in a message box
        ' and is not rethrown, so the form still opens.
        Try

            ' 基底クラスの処理
            MyBase.Initialize(userContext, resData)

            ' Stored for later use by PageCheck, which passes it to the error message lookup, and
            ' by the address Enter handler, which reads the client's fiscal year start from it.
            Me.UserContext = userContext

            ' フリガナ自動セットするコントロールを設定
            Me.HojinFurigana.SetCausesImeEvent(txtHeadHojin, True)
            ' Each furigana component raises ResultString while the user enters the name through
            ' the IME, and FuriganaEditor_ResultString appends that text to TmpFurigana.
            ' ResultEditor_Leave later copies the buffer into the matching furigana box.
            Me.DaihyoFurigana.SetCausesImeEvent(txtHeadDaiName, True)
            ' The accounting manager name feeds txtKeiriSekininshaFurigana. The pairing is set up
            ' here and applied in ResultEditor_Leave.
            Me.KeiriSekininshaFurigana.SetCausesImeEvent(txtHeadKeiriName, True)

            '事業所分割計算ロジック
            If Me.HtsShinkokushoYoteiInputData IsNot Nothing Then

                ' The branch-office split calculation runs only when input data is present. The
                ' corporate number step below reads the same object without this guard, so a
                ' missing object makes that step throw into the Catch.
                Me.HtsJigyoshoBunkatsuCalcLogic()

            End If

            '画面連動ガイドタイトルの設定
            Dim guideGW As New HtsFixGuideLogicGW()
            Dim gddata As HtsFixGuideData
            ' The guide text is looked up by this form's Name, so renaming the form changes which
            ' guide entry is found.
            gddata = guideGW.GetGuideData(userContext, Me.Name)

            ' The label shows the entry for this form's Name, and its font comes from shared
            ' HtsCommon settings so it matches the other pages.
            Me.lblKoteiGuide.Text = gddata.GetGuideinfo(Me.Name)
            Me.lblKoteiGuide.Font = New Font(HtsCommon.GetKoteiGuideFontFamily(), HtsCommon.GetKoteiGuideFontSize())

            ' 税務所ガイドの設定

            Me.ZeimuJimushoGuide.ParentForm = Me.ParentForm
            ' The tax office guide is configured before any Enter event can open it.
            ' txtHeadZeiJimusho_Enter calls DisplayGuide, and txtHeadZeiJimusho_Leave calls
            ' DeleteGuide.
            Me.ZeimuJimushoGuide.IsViewConnect = False
            Me.ZeimuJimushoGuide.IsAddGuide = False
            ' KomosakiBankGuideTitle supplies the title of the tax office guide.
            Me.ZeimuJimushoGuide.GuideTitle = Me.KomosakiBankGuideTitle
            Me.ZeimuJimushoGuide.TargetControl = txtHeadZeiJimusho

            ' Because TargetControl is txtEltaxTeishutsusakiGuide, ProcessDialogKey can tell when
            ' that box is active and send Enter and Tab to the observer instead of normal focus
            ' handling.
            With Me.guiEltaxTeishutsusaki
                .GuideTitle = HtsGuideObserver.GetEltaxTeishutsusakiGuidTitle()
                .TargetControl = txtEltaxTeishutsusakiGuide
            End With
            ' The observer must exist before any key or close event reaches it. ProcessDialogKey
            ' calls its Notify method, and EltaxTeishutsusakiGuide_GuideClose asks it how the
            ' guide closed.
            guiTeishutsusakiObserver = New HtsGuideObserver(Me, guiEltaxTeishutsusaki)

            ' 法人番号
            HtsCommon.SetNValue(Me.txtHojinNumber, Me.HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NHojinNumber)

        Catch ex As Exception
            ' The same report-and-continue pattern is used by every handler in this class: the
            ' message is formatted through HtsCommon and shown with OK and a hand icon.
            Dim exceptionMessage = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(exceptionMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "ページ制御オーバーライド"

    ''' <summary>
    ''' [概要]ページ切り替え前処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' A failed PageCheck returns True without saving. Only a passing check saves and disables
        ' F7/F9. An exception is shown and returns True, so the page stays.
        Try
            ' チェック
            If Not Me.PageCheck Then
                Return True
            End If

            'データを保存する。
            Me.PageSave()

            ' F7 and F9 stay disabled while another page is active. PageAfterSelect enables both
            ' again, and PageCloseAfter enables F7 again when a move is cancelled.
            Me.SetF7KeyDisable()
            Me.SetF9KeyDisable()
            Return False

        Catch ex As Exception
            ' This Catch also covers exceptions from PageSave. Returning True keeps the user on
            ' this page.
            Dim mesage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(mesage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return True
        End Try
    End Function

    ''' <summary>
    ''' [概要]ページ切り替え後処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()
        ' Reset before the combo is rebuilt, so the first selection below only displays data and
        ' does not call GetData to read the still-empty controls into a row.
        Try

            'DB値が0の場合
            Me.PreIndex = -1

            'コントロール関連計算処理
            Me.CalcControl()

            '道府県コンボボックス設定
            Me.SetcboToDoFuKen()

            'データ取得
            If 0 < Me.HtsShinkokushoYoteiInputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2.Count Then

                ' This pass fills in Eltax codes missing from stored prefecture rows. It runs
                ' before the combo is built and the first row is shown, so SetData already finds
                ' the filled-in codes.
                With Me.HtsShinkokushoYoteiInputData.HtsYoteiDofukenSono2Data
                    For i As Integer = 0 To .M_HtsYoteiDofukenSono2.Count - 1

                        '申告書(分離以外)で予定都道府県その2からEltax地方公共団体コードとEltax税務所コードが取れていない場合
                        If .M_HtsYoteiDofukenSono2(i).IsEltaxChihoKokyoCodeNull OrElse .M_HtsYoteiDofukenSono2(i).IsEltaxZeimuJimushoCodeNull Then

                            ' The guide data is built from the taxpayer-tax-item and tax office
                            ' tables, filtered by this row's prefecture code and ZeimokuKbn.
                            Dim guideResult = New GuideResultData()
                            guideResult.GuideView = HtsGuideObserver.CreateEltaxTeishutsusakiGuideData(Me.HtsShinkokushoYoteiInputData.DssELtaxNozeishaZeimokuInfo,
                                                                         Me.HtsShinkokushoYoteiInputData.DssELtaxZeimuJimushoData,
                                                                         Me.ZeimokuKbn,
                                                                         .M_HtsYoteiDofukenSono2(i).TodofukenCode)

                            '申告書(分離以外)で都道府県に該当する納税者、税目、税務所の情報を取得できる医療法人等のレコードは1件のため
                            If guideResult.GuideView.Tables(0).Rows.Count = 2 Then
                                ' Codes are taken from the second row (index 1) only when the
                                ' table has exactly two rows. With any other row count, the row
                                ' keeps its null codes and must be filled through the Eltax
                                ' submission target guide.
                                .M_HtsYoteiDofukenSono2(i).NEltaxChihoKokyoCode = guideResult.GuideView.Tables(0).Rows.Item(1).Item("Code")
                                ' NarrowCode supplies the tax office code, the same column that
                                ' EltaxTeishutsusakiGuide_GuideClose reads into
                                ' selectedTeishutsusaki.zeimuJimushoCode.
                                .M_HtsYoteiDofukenSono2(i).NEltaxZeimuJimushoCode = guideResult.GuideView.Tables(0).Rows.Item(1).Item("NarrowCode")
                            End If
                        End If
                    Next
                End With

            End If

            '先頭の道府県を選択
            If (Me.HtsShinkokushoYoteiInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Count) AndAlso
                (0 < Me.cboToDoFuKen.Items.Count) Then

                ' Setting index 0 raises cboToDoFuKen_SelectedIndexChanged. With PreIndex at -1 it
                ' skips GetData, sets PreIndex to 0 and shows the first prefecture through
                ' SetData. This runs only when both the branch-office count (an Integer coerced to
                ' Boolean, so any nonzero count is True) and the combo item count are above zero.
                Me.cboToDoFuKen.SelectedIndex = 0

            End If

            '初期フォーカス
            Me.ActiveControl = txtHeadSeiri

            '有効設定
            Me.SetEnabled()

            '可視設定
            Me.SetVisible()

            ' F7 and F9 are enabled again here, after PageBeforeSelect disabled them on the
            ' previous page switch.
            Me.SetF7KeyEnable()

            Me.SetF9KeyEnable()

        Catch ex As Exception
            Dim mesage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(mesage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' [概要]ページクローズ後処理
    ''' </summary>
    ''' <param name="isCancel">遷移キャンセル有無</param>
    ''' <remarks></remarks>
    Public Overrides Sub PageCloseAfter(ByVal isCancel As Boolean)
        ' Only a cancelled move acts: F7 is enabled again so the page works as before, and the
        ' base handling runs. A completed move does nothing here.
        If isCancel Then
            Me.SetF7KeyEnable()
            MyBase.PageCloseAfter(isCancel)
        End If
    End Sub

    ''' <summary>
    ''' [概要]ページチェック処理
    ''' </summary>
    ''' <returns>True:チェックOK,False:チェックNG</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageCheck() As Boolean

        'エラー項目クリア
        If MyBase.PageCheck Then
            ' The base check returns True on an error, this page False: an error keeps the page,
            ' without clearing error fields or running the prefecture and date checks.
            Return False
        End If

        ' Error marks left on the page's fields are cleared before the new checks run, so only
        ' errors from this pass stay marked.
        MyBase.ClearErrorField(Me)

        Dim msgDao As MessageInfoData = New MessageInfoData()

        Dim msgLogicGw As FwkMessageInfoLogicGW = New FwkMessageInfoLogicGW()

        '道府県チェック

        If 0 < Me.cboToDoFuKen.Items.Count Then

            'コンボボックスが選択されていない場合はエラー

            If Trim(cboToDoFuKen.Text) = "" Then

                ' The prefecture selection is required only when the combo has items. If there are
                ' no prefecture rows, this check is skipped and only the date check runs.
                HtsCommon.ShowGetErrorMessage(UserContext, "Hts_Err_TodofukenErr")
                Return False

            End If

        End If

        '前年度日付の整合性チェック
        If DateErrorCheck(Me.txtZennendoFrom, Me.txtZennendoTo) Then
            ' DateErrorCheck compares the previous-year from and to dates, and a True result fails
            ' the page.
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' [概要]ページ保存処理
    ''' </summary>
    ''' <returns>True:保存成功,False:保存失敗</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean

        '一覧の変更チェックを行い、ある場合は更新,登録処理を行う
        Me.GetData()

        ' Recalculates after GetData has written the shown controls back into the data. The
        ' Boolean result is never set in this method.
        Me.CalcControl()

    End Function

    ''' <summary>
    '''  コントロール間移動時
    ''' </summary>
    ''' <param name="keyData">Keys</param>
    ''' <returns></returns>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean

        ' The three conditions are combined with AndAlso, so TargetControl is read only after the
        ' guide is confirmed non-null. The Is check compares references, so the branch runs only
        ' when that exact box has focus.
        If Not Me.guiEltaxTeishutsusaki Is Nothing AndAlso
            Not Me.guiEltaxTeishutsusaki.TargetControl Is Nothing AndAlso
            Me.guiEltaxTeishutsusaki.TargetControl Is Me.ActiveControl Then

            ' An exact key value is compared, so plain Enter or plain Tab notifies the observer
            ' with EnterOrTabKeyDown. A combination that includes Ctrl or Alt matches neither
            ' branch.
            If (keyData = Keys.Enter OrElse keyData = Keys.Tab) Then
                Me.guiTeishutsusakiObserver.Notify(HtsGuideObserver.NotifyShurui.EnterOrTabKeyDown)
            ElseIf (keyData = (Keys.Enter Or Keys.Shift) OrElse keyData = (Keys.Tab Or Keys.Shift)) Then
                ' Shift+Enter and Shift+Tab send ShiftEnterOrTabKeyDown. The observer then reports
                ' FocusMethod.PrevControl, which the close handler uses to move focus back one
                ' control.
                Me.guiTeishutsusakiObserver.Notify(HtsGuideObserver.NotifyShurui.ShiftEnterOrTabKeyDown)
            End If

            ' Returns without calling the base, so no key, including unmatched ones, gets the
            ' form's normal dialog-key navigation while the Eltax guide box is active. Focus moves
            ' happen in the guide close handler instead.
            Return False
        Else
            ' For every other control, keys follow the inherited dialog-key handling.
            Return MyBase.ProcessDialogKey(keyData)
        End If

    End Function

#End Region

#Region "数値編集）エディタValidatedイベント"
    ''' <summary>
    ''' 数値編集）エディタValidatedイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub NumericEditor_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZenTsukisu.Validated,
                                                                          txtTominzeiKintowariTsukisu.Validated,
                                                                          txtTominzeiShuseiToukiHojinzei.Validated,
                                                                          txtShuseiJigyozeigaku.Validated,
                                                                          txtHeadZenKimatsuShihonGassan.Validated,
                                                                          txtHeadZenKimatsuShihonKingaku2.Validated,
                                                                          txtHeadZenkiShisanTotal.Validated

        Try
            ' Every control wired to this handler must be a JalnorexNumericEditor. Any other
            ' sender fails the conversion and is reported by the Catch below.
            Dim numericEditor As JalnorexNumericEditor = sender
            ' Modified is set back to False after the recalculation, so validating again without a
            ' new edit does not repeat CalcBeppyo.
            If numericEditor.Modified Then
                CalcBeppyo()
                numericEditor.Modified = False
            End If

            ' The previous-period month count is matched by control name, so renaming
            ' txtZenTsukisu silently stops the copying. The copies run after CalcBeppyo, whether
            ' or not the value changed.
            If numericEditor.Name = "txtZenTsukisu" Then

                ' The same value goes to all nine fields: entering 12 sets each of the D1, D3,
                ' special tax and Tokyo scheduled-return denominator month counts to 12.
                txtD1ShotokuWarigakuZenTsukisu.DBValue = HtsCommon.GetNValue(numericEditor)
                txtD1FukakachiWarigakuZenTsukisu.DBValue = HtsCommon.GetNValue(numericEditor)
                txtD1ShihonWarigakuZenTsukisu.DBValue = HtsCommon.GetNValue(numericEditor)
                txtD3ShotokuWarigakuZenTsukisu.DBValue = HtsCommon.GetNValue(numericEditor)
                txtD3FukakachiWarigakuZenTsukisu.DBValue = HtsCommon.GetNValue(numericEditor)
                txtD3ShihonWarigakuZenTsukisu.DBValue = HtsCommon.GetNValue(numericEditor)
                txtD3ShunyuWarigakuZenTsukisu.DBValue = HtsCommon.GetNValue(numericEditor)
                txtTokubetsuzeigakuZenTsukisu.DBValue = HtsCommon.GetNValue(numericEditor)
                txtTominzeiYoteiShinkokuBunbo.DBValue = HtsCommon.GetNValue(numericEditor)
            End If
        Catch ex As Exception
            Dim exceptionMessage = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(exceptionMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region

#Region "数値編集）エディタValidatedイベント【署名フィールド】"
    ''' <summary>
    ''' 数値編集）エディタValidatedイベント【署名フィールド】
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ResultNumericEditor_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtD1ShotokuWarigaku.Validated,
                                                                                                txtTominzeiKintowariCalc.Validated,
                                                                                                txtD3ShotokuWarigaku.Validated,
                                                                                                txtD3ShunyuWarigaku.Validated,
                                                                                                txtTokubetsuzeigaku.Validated,
                                                                                                txtTominzeiYoteiShinkoku.Validated,
                                                                                                txtD3ShihonWarigaku.Validated,
                                                                                                txtD3FukakachiWarigaku.Validated,
                                                                                                txtD1ShihonWarigaku.Validated,
                                                                                                txtD1FukakachiWarigaku.Validated

        Try
            ' The result-field handler uses the same conversion pattern, so only
            ' JalnorexResultNumericEditor controls may be wired to it, and any other sender ends
            ' in the Catch.
            Dim numericEditor As JalnorexResultNumericEditor = sender
            If numericEditor.Modified Then
                CalcBeppyo()
                numericEditor.Modified = False
            End If
        Catch ex As Exception
            Dim exceptionMessage = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(exceptionMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region

#Region "和暦編集）エディタValidatedイベント"
    ''' <summary>
    ''' 和暦編集）エディタValidatedイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DateTimeEditor_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZennendoFrom.Validated,
                                                                                                   txtZennendoTo.Validated

        Try
            ' The date editors recalculate on every Validated event, with no Modified check, so
            ' even leaving an unchanged date runs CalcBeppyo.
            CalcBeppyo()
        Catch ex As Exception
            Dim exceptionMessage = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(exceptionMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "Enterイベント"

    ''' <summary>
    ''' Enter enables function keys through EnabledFunction, and ResultEditor_Leave on the same
    ''' controls disables them. Leave runs even when this handler exits early.
    ''' </summary>
    Private Sub ResultEditor_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHeadAddress1.Enter,
                                                                                             txtHeadAddress2.Enter,
                                                                                             txtHeadTel.Enter,
                                                                                             txtHeadHojin.Enter,
                                                                                             txtHeadHojinFuri.Enter,
                                                                                             txtHeadDaiName.Enter,
                                                                                             txtHeadDaiFuri.Enter,
                                                                                             txtHeadKeiriName.Enter,
                                                                                             txtKeiriSekininshaFurigana.Enter,
                                                                                             txtKanyoZeirishiTel.Enter,
                                                                                             txtZeirishiName.Enter,
                                                                                             txtD1ShihonWarigaku.Enter,
                                                                                             txtD1FukakachiWarigaku.Enter,
                                                                                             txtTominzeiKintowariCalc.Enter,
                                                                                             txtD3ShotokuWarigaku.Enter,
                                                                                             txtD3ShunyuWarigaku.Enter,
                                                                                             txtD3ShihonWarigaku.Enter,
                                                                                             txtD3FukakachiWarigaku.Enter,
                                                                                             txtTokubetsuzeigaku.Enter,
                                                                                             txtTominzeiYoteiShinkoku.Enter,
                                                                                             txtD1ShotokuWarigaku.Enter,
                                                                                             txtHeadShumoku.Enter,
                                                                                             txtJimushoName.Enter


        Try
            ' A fully read-only phone field does not turn on function keys, so F5 cannot toggle
            ' its overwrite state.
            If (Me.ActiveControl Is txtHeadTel) AndAlso (txtHeadTel.ReadOnlyAll = True) Then
                Exit Sub
            End If

            If (Me.ActiveControl Is txtHeadAddress2) AndAlso (DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo) AndAlso (Me.cboToDoFuKen.SelectedIndex = 0) Then
                'フォーカスを設定しない
                Exit Sub
            End If

            ' Turns on the function keys, such as F5 overwrite, while a result editor has focus.
            ' Leave switches them off again through DisabledFunction.
            EnabledFunction()

            If sender Is txtHeadHojin OrElse
                sender Is txtHeadDaiName OrElse
                sender Is txtHeadKeiriName Then

                ' The furigana buffer is emptied each time a name field gains focus, so the text
                ' built during this visit is not mixed with earlier input.
                TmpFurigana = String.Empty

            End If

        Catch ex As Exception
            Dim exceptionMessage = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(exceptionMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


#End Region

#Region "税務所、Eltax提出先番地寺：Enterイベント"
    ''' <summary>
    ''' 税務所：Enterイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtHeadZeiJimusho_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHeadZeiJimusho.Enter

        Try
            ' The tax office guide opens only after a prefecture is chosen, because an empty combo
            ' text skips DisplayGuide. It shows whatever is currently held in the guideResult
            ' field.
            If Not Me.cboToDoFuKen.Text.Equals("") Then
                Me.ZeimuJimushoGuide.DisplayGuide(Me.guideResult)
            End If
        Catch ex As Exception
            Dim exceptionMessage = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(exceptionMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    Private Sub txtEltaxTeishutsusakiGuide_Enter(sender As Object, e As EventArgs) Handles txtEltaxTeishutsusakiGuide.Enter
        Try
            ' The Eltax guide data is refreshed on every entry to the box, so it follows the
            ' prefecture shown at that moment.
            Me.SetEltaxTeishutsusakiGuideData()
        Catch ex As Exception
            Dim exceptionMessage = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(exceptionMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


#End Region

#Region "ResultLeaveイベント"

    ''' <summary>
    ''' Each Leave first calls DisabledFunction, then fills a furigana box from TmpFurigana if the
    ''' field being left is one of the three name fields.
    ''' </summary>
    Private Sub ResultEditor_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHeadAddress1.Leave,
                                                                                              txtHeadAddress2.Leave,
                                                                                              txtHeadTel.Leave,
                                                                                              txtHeadHojin.Leave,
                                                                                              txtHeadHojinFuri.Leave,
                                                                                              txtHeadDaiName.Leave,
                                                                                              txtHeadDaiFuri.Leave,
                                                                                              txtHeadKeiriName.Leave,
                                                                                              txtKeiriSekininshaFurigana.Leave,
                                                                                              txtKanyoZeirishiTel.Leave,
                                                                                              txtZeirishiName.Leave,
                                                                                              txtD1ShihonWarigaku.Leave,
                                                                                              txtD1FukakachiWarigaku.Leave,
                                                                                              txtTominzeiKintowariCalc.Leave,
                                                                                              txtD3ShotokuWarigaku.Leave,
                                                                                              txtD3ShunyuWarigaku.Leave,
                                                                                              txtD3ShihonWarigaku.Leave,
                                                                                              txtD3FukakachiWarigaku.Leave,
                                                                                              txtJimushoName.Leave,
                                                                                              txtTokubetsuzeigaku.Leave,
                                                                                              txtTominzeiYoteiShinkoku.Leave,
                                                                                              txtD1ShotokuWarigaku.Leave,
                                                                                              txtHeadShumoku.Leave


        Try

            Me.DisabledFunction()

            If sender Is txtHeadHojin Then

                ' The furigana box is filled only while it is in Input state and still empty, so
                ' text the user typed there is never overwritten. After Enter emptied TmpFurigana,
                ' leaving without IME input writes an empty string.
                If UIUtil.GetResultTextState(txtHeadHojinFuri) = UIUtil.TextState.Input Then

                    If txtHeadHojinFuri.Text = "" Then

                        txtHeadHojinFuri.Text = Me.TmpFurigana

                    End If
                End If

            ElseIf sender Is txtHeadDaiName Then

                If UIUtil.GetResultTextState(txtHeadDaiFuri) = UIUtil.TextState.Input Then

                    If txtHeadDaiFuri.Text = "" Then

                        txtHeadDaiFuri.Text = Me.TmpFurigana

                    End If
                End If

            ElseIf sender Is txtHeadKeiriName Then

                If UIUtil.GetResultTextState(txtKeiriSekininshaFurigana) = UIUtil.TextState.Input Then

                    If txtKeiriSekininshaFurigana.Text = "" Then

                        txtKeiriSekininshaFurigana.Text = Me.TmpFurigana

                    End If
                End If
            End If

        Catch ex As Exception
            Dim exceptionMessage = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(exceptionMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "税務所：Leaveイベント"
    ''' <summary>
    ''' 税務所：Leaveイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtHeadZeiJimusho_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHeadZeiJimusho.Leave
        Try
            'フォーカスがイベントを上げたコントロール以外に設定された場合の処理
            Me.ZeimuJimushoGuide.DeleteGuide()
        Catch ex As Exception
            Dim exceptionMessage = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(exceptionMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "税務所ガイドクローズイベント"
    ''' <summary>
    ''' 税務所ガイドクローズイベント
    ''' </summary>
    ''' <param name="SelectData">選択中ガイドデータ</param>
    ''' <param name="IsOKClose">選択ボタンの押下有無</param>
    ''' <remarks></remarks>
    Private Sub ZeimuJimushoGuide_GuideClose(ByVal SelectData As JalnorexGuide.GuideRowData, ByVal IsOKClose As Boolean) Handles ZeimuJimushoGuide.GuideClose
        Try
            'ガイドで選択した値をフィールドに設定する
            If IsOKClose Then
                ' The guide's Name column becomes the field text. With the arguments True, True,
                ' True, True, SelectNextControl moves forward to the next tab stop, includes
                ' nested controls and wraps around at the end.
                txtHeadZeiJimusho.Text = SelectData.Name

                SelectNextControl(txtHeadZeiJimusho, True, True, True, True)
            Else
                ' If the guide closes without a selection, focus returns to the tax office box and
                ' the text stays as it was.
                txtHeadZeiJimusho.Focus()
            End If
        Catch ex As Exception
            Dim exceptionMessage = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(exceptionMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "Eltax提出先ガイドクローズイベント"
    ''' <summary>
    ''' [概要]Eltax提出先ガイドクローズ処理
    ''' </summary>
    ''' <param name="SelectData">選択データ</param>
    ''' <param name="IsOKClose">選択ボタンの押下有無</param>
    ''' <remarks>ガイドで選択した値を入力項目に設定する</remarks>
    Private Sub EltaxTeishutsusakiGuide_GuideClose(ByVal SelectData As JalnorexGuide.GuideRowData, ByVal IsOKClose As Boolean) Handles guiEltaxTeishutsusaki.GuideClose
        Try
            ' The observer turns the close into two results: whether a name was chosen and where
            ' focus should go. Both are read before the boxes are cleared.
            Dim result As HtsGuideObserver.GuideResult = guiTeishutsusakiObserver.GetGuideCloseInfo(SelectData, IsOKClose)

            'Eltax提出先のテキストボックスを初期化
            guiEltaxTeishutsusaki.TargetControl.Text = Nothing
            ' TargetControl is txtEltaxTeishutsusakiGuide, as set in Initialize, so this line and
            ' the one above both empty the same guide input box.
            txtEltaxTeishutsusakiGuide.Text = String.Empty

            ' Only a real selection changes the shown submission target and the chosen codes. The
            ' codes go into selectedTeishutsusaki, and Code and NarrowCode match the columns used
            ' when the stored rows were filled in PageAfterSelect.
            If result.NameSelected Then
                Me.txtEltaxTeishutsusaki.Text = SelectData.Name
                Me.selectedTeishutsusaki.chihoKokyoCode = SelectData.Code
                Me.selectedTeishutsusaki.zeimuJimushoCode = SelectData.NarrowCode
            End If

            ' Focus moves back one control for Shift closes, or forward for name or next closes.
            ' For a mouse-click close, focus stays where the user clicked.
            Select Case result.FocusInfo
                Case HtsGuideObserver.FocusMethod.PrevControl
                    SelectNextControl(txtEltaxTeishutsusakiGuide, False, True, True, True) '１つ前のコントロール
                Case HtsGuideObserver.FocusMethod.NameControl,
                     HtsGuideObserver.FocusMethod.NextControl
                    SelectNextControl(txtEltaxTeishutsusakiGuide, True, True, True, True) ' 遷移先テキストボックスの隣のコントロール
                Case HtsGuideObserver.FocusMethod.MouseClick
                    'Do nothing
            End Select

        Catch ex As Exception
            Dim exceptionMessage = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(exceptionMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "解与税理士欄：チェック時計算"

    ''' <summary>
    ''' The handler takes no parameters, which Visual Basic allows in a Handles clause. It
    ''' recalculates when an editor's overwrite check changes because of the user.
    ''' </summary>
    Private Sub ResultEditor_OverWriteCheckedChanged() Handles _
                                                                txtHeadAddress1.OverWriteCheckedChanged,
                                                                txtHeadAddress2.OverWriteCheckedChanged,
                                                                txtHeadTel.OverWriteCheckedChanged,
                                                                txtHeadHojin.OverWriteCheckedChanged,
                                                                txtHeadHojinFuri.OverWriteCheckedChanged,
                                                                txtHeadDaiName.OverWriteCheckedChanged,
                                                                txtHeadDaiFuri.OverWriteCheckedChanged,
                                                                txtHeadKeiriName.OverWriteCheckedChanged,
                                                                txtKeiriSekininshaFurigana.OverWriteCheckedChanged,
                                                                txtKanyoZeirishiTel.OverWriteCheckedChanged,
                                                                txtZeirishiName.OverWriteCheckedChanged,
                                                                txtD1ShihonWarigaku.OverWriteCheckedChanged,
                                                                txtD1FukakachiWarigaku.OverWriteCheckedChanged,
                                                                txtTominzeiKintowariCalc.OverWriteCheckedChanged,
                                                                txtD3ShotokuWarigaku.OverWriteCheckedChanged,
                                                                txtD3ShunyuWarigaku.OverWriteCheckedChanged,
                                                                txtD3ShihonWarigaku.OverWriteCheckedChanged,
                                                                txtD3FukakachiWarigaku.OverWriteCheckedChanged,
                                                                txtTokubetsuzeigaku.OverWriteCheckedChanged,
                                                                txtTominzeiYoteiShinkoku.OverWriteCheckedChanged,
                                                                txtD1ShotokuWarigaku.OverWriteCheckedChanged,
                                                                txtJimushoName.OverWriteCheckedChanged,
                                                                txtHeadShumoku.OverWriteCheckedChanged


        Try

            ' While IsSettingData is set, overwrite-state changes are ignored, so loading values
            ' into the controls does not start a recalculation.
            If IsSettingData Then Exit Sub

            If TypeOf Me.ActiveControl Is JalnorexResultNumericEditor _
                OrElse TypeOf Me.ActiveControl Is JalnorexResultTextEditor _
                OrElse TypeOf Me.ActiveControl Is JalnorexTelEditor Then

                ' The active control is used rather than the sender, and the form recalculates
                ' only when that editor's state is Output, not Input.
                If UIUtil.GetResultTextState(Me.ActiveControl) = UIUtil.TextState.Output Then

                    CalcBeppyo()

                End If

            End If

        Catch ex As Exception
            Dim exceptionMessage = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(exceptionMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "道府県コンボボックス：SelectedIndexChangedイベント"
    ''' <summary>
    ''' 道府県コンボボックス：SelectedIndexChangedイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cboToDoFuKen_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboToDoFuKen.SelectedIndexChanged
        Try

            ' A SelectedIndex of -1, such as an empty or cleared combo, neither saves nor displays
            ' anything.
            If Me.cboToDoFuKen.SelectedIndex = -1 Then
                Return
            End If

            ' PreIndex is still the row being left at this point, and -1 means nothing has been
            ' shown yet. Switching from index 0 to 2 calls GetData while PreIndex is 0, then sets
            ' PreIndex to 2 and calls SetData.
            If PreIndex <> -1 Then
                '取得
                GetData()
            End If

            ' Updated only after GetData, and before SetData shows the newly selected row.
            PreIndex = Me.cboToDoFuKen.SelectedIndex

            '表示
            SetData()
        Catch ex As Exception
            Dim exceptionMessage = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(exceptionMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "［F5］キー処理"
    ''' <summary>
    ''' ［F5］キー処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MyF5KeyDown() Handles Me.F5KeyDown

        Try

            ' The handler returns at once when F5 is disabled, so the overwrite state changes only
            ' while the function is enabled, for example while a result editor has focus.
            If Not UclBaseFunction.F5Enabled Then
                Return
            End If

            ' 処理タイプによって上書き処理を行う
            If TypeOf Me.ActiveControl Is JalnorexResultNumericEditor Then
                ' Each editor type is cast on its own, and only these three types toggle
                ' IsOverWrite. With any other control focused, F5 does nothing.
                DirectCast(Me.ActiveControl, JalnorexResultNumericEditor).IsOverWrite = Not DirectCast(Me.ActiveControl, JalnorexResultNumericEditor).IsOverWrite

            ElseIf TypeOf Me.ActiveControl Is JalnorexResultTextEditor Then

                DirectCast(Me.ActiveControl, JalnorexResultTextEditor).IsOverWrite = Not DirectCast(Me.ActiveControl, JalnorexResultTextEditor).IsOverWrite

            ElseIf TypeOf Me.ActiveControl Is JalnorexTelEditor Then

                DirectCast(Me.ActiveControl, JalnorexTelEditor).IsOverWrite = Not DirectCast(Me.ActiveControl, JalnorexTelEditor).IsOverWrite

            End If

        Catch ex As Exception
            Dim exceptionMessage = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(exceptionMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "［F7］キー処理"
    ''' <summary>
    ''' ［F7］キー処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MyF7KeyDown() Handles Me.F7KeyDown

        ' 機能制限チェック
        If Not UclBaseFunction.F7Enabled Then
            ' The F7 availability check, Validate and GetData run outside the Try, so an exception
            ' from them is not caught by this handler's Catch.
            Return
        End If

        ' Validate処理(特にGotFocus直後の変更のValidateを行うために呼ぶ)
        Me.Validate()
        ' Validate commits a pending edit first, so GetData writes current values into the data
        ' that the dialog will see.
        Me.GetData()

        Try

            ' The address output kind of the first basic-info row is recorded before the dialog
            ' opens, so a change can be detected afterwards.
            Dim result_Shozaichi_Kirikae As String = HtsShinkokushoYoteiInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).AddressOutputKbn

            ' The Using block disposes the dialog when the block ends, whatever the result.
            Using frmShozaichiKirikae = New frmHtsShozaichiKirikae

                frmShozaichiKirikae.HtsChihoBasicInfoData = Me.HtsShinkokushoYoteiInputData.HtsChihoBasicInfoData

                ' The dialog gets the same HtsChihoBasicInfoData object, and the comparison below
                ' reads that same object after the dialog closes.
                If FormController.Instance.ShowDialog(frmShozaichiKirikae, Me.TreeBase, Nothing) = DialogResult.OK Then
                    ' The page is redisplayed only when OK was pressed and the address output kind
                    ' actually changed. OK with no change leaves the page as it is.
                    If result_Shozaichi_Kirikae <> HtsShinkokushoYoteiInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).AddressOutputKbn Then
                        txtHeadHojinFuri.Focus()
                        Me.SetVisible()
                        SetData()
                    End If

                End If
            End Using

        Catch ex As Exception

            Dim mesage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(mesage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region

#Region "フリガナ編集：ResultStringイベント"
    ''' <summary>
    ''' 法人：ResultStringイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FuriganaEditor_ResultString(sender As Object, e As GrapeCity.Win.Input.ResultStringEventArgs) Handles _
                                                                                                                HojinFurigana.ResultString,
                                                                                                                DaihyoFurigana.ResultString,
                                                                                                                KeiriSekininshaFurigana.ResultString
        Try

            ' Each ResultString chunk is appended, so converting a name in two IME segments leaves
            ' both readings joined in TmpFurigana in input order.
            TmpFurigana = TmpFurigana & e.ReadString

        Catch ex As Exception
            Dim exceptionMessage = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(exceptionMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region

#Region "納税地情報訂正：クリックイベント"
    ''' <summary>
    ''' 納税地情報訂正：クリックイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnShozichiTeisei_Click()
        Try

            ' Current edits are saved into the data before the dialog opens, because the dialog
            ' receives the client info and basic info objects directly.
            GetData()
            Using frmShozaichiHenko = New frmHtsShozichiHenko2()

                frmShozaichiHenko.CmmKomonsakiInfoData = Me.HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData
                frmShozaichiHenko.HtsChihoBasicInfoData = Me.HtsShinkokushoYoteiInputData.HtsChihoBasicInfoData

                ' The page is refreshed through SetData only after OK, and a cancelled dialog
                ' changes nothing on screen.
                If FormController.Instance.ShowDialog(frmShozaichiHenko, Me.TreeBase, Nothing) = DialogResult.OK Then
                    SetData()
                End If
            End Using

        Catch ex As Exception
            Dim msgContent As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(msgContent, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "道府県コンボボックス作成"

    ''' <summary>
    ''' The combo is rebuilt from the prefecture rows on each page entry. Item i is row i, and this
    ''' matching is what lets SelectedIndex act as the row index in GetData and SetData.
    ''' </summary>
    Private Sub SetcboToDoFuKen()

        'クリア
        cboToDoFuKen.Clear()

        ' Both the text and the item list are cleared. If this raises SelectedIndexChanged with
        ' index -1, the handler returns at its first check.
        cboToDoFuKen.Items.Clear()

        'コンボボックスアイテム作成
        With Me.ShinkokushoYoteiInputData.HtsYoteiDofukenSono2Data

            ' Rows are added in stored order. With zero rows the combo stays empty, so
            ' PageAfterSelect selects nothing and PageCheck skips the prefecture check.
            For i As Integer = 0 To .M_HtsYoteiDofukenSono2.Count - 1
                If 0 < .M_HtsYoteiDofukenSono2.Count Then
                    cboToDoFuKen.Items.Add(.M_HtsYoteiDofukenSono2(i).TodofukenName)
                End If
            Next
        End With

    End Sub
#End Region

End Class
