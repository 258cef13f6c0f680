' Implements one page of a tree-paged tax payment list form: it fills the controls from the data
' sets, reads edits back, recalculates and redraws. Every recalculation runs GetData, then
' HtsNoufuListCalculation, then SetData. Edits reach that cycle through the Validated,
' OverWriteCheckedChanged and CheckedChanged handlers. SetData raises IsSettingData while it
' writes to the controls, and the handlers check that flag so its own writes do not start another
' recalculation. The Load handler sets which fields can be entered from HojinKbn, ShinkokuKbn and
' the fiscal-year start. F5 toggles overwrite on result editors, F8 copies consumption-tax figures
' from another subsystem into the breakdown rows, and F9 previews the report.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data

Partial Public Class frmHtsNoufuList
    Inherits frmHtsNoufuListTreePageBase

#Region "宣言部"

    'データセットへの代入中かを保持するブール型変数

    'チェックエディッタの外枠の色

    '固定ガイドに設定したフォント
    Private _koteiGuideFont As Font

#End Region

#Region "初期処理"

    ''' <summary>
    ''' 初期処理を行います
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="resData">前画面データ</param>
    Public Overrides Sub Initialize(ByVal userContext As UserContextData, ByVal resData As ResultData)
        Try
            ' All page setup is left to the base class. A failure here is shown in a message box
            ' and not rethrown, so the caller carries on opening the screen.
            MyBase.Initialize(userContext, resData)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "エラーチェック処理"

    Protected Overrides Function PageSave() As Boolean

        'エラーチェック

        Try
            ' Saving here only reads the current control values back into the bound data sets
            ' through GetData; nothing is written outside the form's data.
            GetData()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Function

#End Region

#Region "タブ切り替え時の処理"

    ''' <summary>
    ''' Runs before the user leaves this page. When PageCheck reports an error it returns True at
    ''' once and skips the save, the recalculation and the button change.
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean

        Try
            'エラーチェック
            If PageCheck() = True Then
                'エラーがある場合は処理を終了する
                Return True
            End If

            '仮登録処理
            Call Me.PageSave()

            ' Recalculation runs after PageSave so it works on the values just read from the
            ' controls rather than stale data.
            HtsNoufuListCalculation()

            ''入力支援ボタンを使用不可にする
            SetEnabledShohizeiInyoFunction(False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Function

    ''' <summary>
    ''' Runs each time this page becomes the selected one. It sets up the function keys and the
    ''' guide label first, then recalculates and fills the controls.
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()

        Try
            Me.InitFunctionButton()

            '-------------------------------------------------------------
            '消費税入力支援ボタンを表示・非表示にする
            '-------------------------------------------------------------
            Me.SetEnabledShohizeiInyoFunction(CType(Me.ParentForm, frmHtsNoufuListInput).IsEnabledShohizeiInyo)
            '-------------------------------------------------------------
            '固定ガイドの設定
            '-------------------------------------------------------------
            Dim _HtsFixGuideLogicGW As New Hts.UI.ServiceGateway2025.HtsFixGuideLogicGW
            ' Guide data is looked up through the gateway using this form's Name, and the same
            ' Name picks the text out of the returned data.
            Dim UclHtsFixGuideData As HtsFixGuideData = _HtsFixGuideLogicGW.GetGuideData(Me.UserContext, Me.Name)
            Me.lblKoteiGuide.Text = UclHtsFixGuideData.GetGuideinfo(Me.Name)
            ' A new Font is built on each page entry. The label is switched to it before the
            ' previous one is disposed, so the label never points at a disposed font. On the first
            ' entry the previous font is Nothing and nothing is disposed.
            Dim prevKoteiGuideFont As Font = _koteiGuideFont
            _koteiGuideFont = New Font(HtsCommon.GetKoteiGuideFontFamily(), HtsCommon.GetKoteiGuideFontSize())
            Me.lblKoteiGuide.Font = _koteiGuideFont
            If prevKoteiGuideFont IsNot Nothing Then prevKoteiGuideFont.Dispose()

            ' The calculation comes before SetData so that the displayed values reflect the latest
            ' calculated state.
            HtsNoufuListCalculation()
            SetData()

            Dim HojinKbn As String = HtsNoufuListInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn
            Dim flgKoekiHojinKoekiShadan As Boolean = HtsNoufuListInputData.HtsBasicInfoData.M_HtsBasicInfo(0).KoekiHojinKoekiShadanKbn
            Dim flgKoekiHojinIppanShadan As Boolean = HtsNoufuListInputData.HtsBasicInfoData.M_HtsBasicInfo(0).KoekiHojinIppanShadanKbn
            Dim ShinkokuKbn As String = HtsNoufuListInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn

            '-------------------------------------------------------------
            'Panel内のスクロールバーを初期化する
            '-------------------------------------------------------------
            Me.pnlNofuZeigakuItiran2.AutoScrollPosition = New Point(0, 644)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

#End Region

#Region "ファンクションキー表示処理"

    ''' <summary>
    ''' Runs once when the form loads. It first decides whether the headquarters corporate-tax field
    ''' is enterable, recording that in Honpu. It then sets the local corporate tax fields from the
    ''' fiscal-year start.
    ''' </summary>
    Private Sub frmHtsNoufuList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '画面表示時に親フォームの制御を行う
        Try
            Dim HojinKbn As String = HtsNoufuListInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn
            Dim ShinkokuKbn As String = HtsNoufuListInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn
            Dim flgKoekiHojinKoekiShadan As Boolean = HtsNoufuListInputData.HtsBasicInfoData.M_HtsBasicInfo(0).KoekiHojinKoekiShadanKbn
            Dim flgKoekiHojinIppanShadan As Boolean = HtsNoufuListInputData.HtsBasicInfoData.M_HtsBasicInfo(0).KoekiHojinIppanShadanKbn
            Dim Honpu As Boolean = False

            ' Matches HojinKbn "0" or "4" unconditionally, or "1" only when either of the two
            ' flags is set. For example, HojinKbn "1" with both flags False skips the block, and
            ' Honpu stays False.
            If HojinKbn.Equals("0") OrElse HojinKbn.Equals("4") OrElse (HojinKbn.Equals("1") AndAlso (flgKoekiHojinKoekiShadan OrElse flgKoekiHojinIppanShadan)) Then
                '法人の種類が4、公益法人以外なら

                If ShinkokuKbn.Equals("1") Then
                    '申告区分が連結なら本部の法人税を入力する

                    '法人税欄を入力可にする
                    UIUtil.SetEnable(Me.txtHojinzei6, True, UIUtil.TextState.Normal)
                    ' TabStop is set explicitly so that keyboard Tab navigation reaches the field,
                    ' not just mouse entry.
                    Me.txtHojinzei6.TabStop = True    'タブ到達を可にする

                    ' Honpu is read later in the Else branch to decide whether txtChihoHojinZei6
                    ' gets its result text state reset.
                    Honpu = True

                End If

            End If
            ' The comparison is inclusive: a fiscal year starting exactly on the literal date
            ' still takes this branch and disables the local corporate tax fields.
            If UserContext.Komonsaki.FromJigyoNendo <= #9/30/2014# Then
                '事業年度開始日が2014/09/30以前

                '地方法人税の対象項目をアンダーバーモードにする
                txtChihoHojinZei2.UseOverWrite = False
                ' With UseOverWrite False, txtResultNumericEditor_Enter no longer enables the
                ' function keys for these editors, and the F5 handler leaves their IsOverWrite
                ' unchanged.
                txtChihoHojinZei3.UseOverWrite = False
                txtChihoHojinZei5.UseOverWrite = False
                txtChihoHojinZei6.UseOverWrite = False
                txtChihoHojinZeiKojo2.UseOverWrite = False
                txtChihoHojinZeiKojo3.UseOverWrite = False
                txtChihoHojinZeiKojo5_1.UseOverWrite = False
                txtChihoHojinZeiKojo5_2.UseOverWrite = False

                '地方法人税の対象項目を利用不可にする
                UIUtil.SetEnable(lblChihoHojinZei, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(txtChihoHojinZei1, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(txtChihoHojinZei2, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(txtChihoHojinZei3, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(txtChihoHojinZei4, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(txtChihoHojinZei5, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(txtChihoHojinZei6, False, UIUtil.TextState.Normal)

                ' The deduction labels and editors are disabled together with the tax fields
                ' above, so none of the local corporate tax rows can be entered in this branch.
                UIUtil.SetEnable(lblChihoHojinZeiKojo1, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(lblChihoHojinZeiKojo2, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(txtChihoHojinZeiKojo1, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(txtChihoHojinZeiKojo2, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(txtChihoHojinZeiKojo3, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(txtChihoHojinZeiKojo5_1, False, UIUtil.TextState.Normal)
                UIUtil.SetEnable(txtChihoHojinZeiKojo5_2, False, UIUtil.TextState.Normal)

            Else
                ' Runs only when the earlier block made txtHojinzei6 enterable, so the matching
                ' local tax field shows the normal text state.
                If Honpu Then
                    '法人税欄に入力していたら

                    '本部分の地方法人税はアンダーバーモードにならない
                    UIUtil.SetResultTextState(txtChihoHojinZei6, UIUtil.TextState.Normal) 'アンダーラインにする
                End If

                ' Any ShinkokuKbn other than "1", including an empty value, takes this branch.
                If Not ShinkokuKbn.Equals("1") Then
                    '単体申告なら

                    '単体分の地方法人税控除対象中間申告納付額がアンダーバーモードにならない
                    UIUtil.SetResultTextState(txtChihoHojinZeiKojo3, UIUtil.TextState.Normal) 'アンダーラインにする
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


#End Region

#Region "処理実行（再計算なし）"
    ''' <summary>
    ''' Shared Enter handler for the result editors. The function keys are enabled only for editors
    ''' that allow overwrite; the Leave handler below disables them again for every editor in this
    ''' list.
    ''' </summary>
    Private Sub txtResultNumericEditor_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtShohizei6.Enter, _
                txtChihoHojinZei6.Enter, _
                txtChihoHojinZei5.Enter, _
                txtChihoHojinZei3.Enter, _
                txtChihoHojinZeiKojo3.Enter, _
                txtChihoHojinZei2.Enter, _
                txtChihoHojinZeiKojo5_1.Enter, _
                txtChihoHojinZeiKojo5_2.Enter, _
                txtChihoHojinZeiKojo2.Enter, _
                txtTihoShohizei6.Enter

        Try
            ' A direct cast is used, so this handler must only be wired to
            ' JalnorexResultNumericEditor controls.
            If CType(sender, JalnorexResultNumericEditor).UseOverWrite = True Then
                Call EnabledFunction()                          'Fキーを使用可能にする
            End If

        Catch ex As Exception
            '処理が失敗した時の対応処理
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub

    Private Sub txtResultNumericEditor_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtShohizei6.Leave, _
                txtChihoHojinZei6.Leave, _
                txtChihoHojinZei5.Leave, _
                txtChihoHojinZei3.Leave, _
                txtChihoHojinZeiKojo3.Leave, _
                txtChihoHojinZei2.Leave, _
                txtChihoHojinZeiKojo5_1.Leave, _
                txtChihoHojinZeiKojo5_2.Leave, _
                txtChihoHojinZeiKojo2.Leave, _
                txtTihoShohizei6.Leave

        Try
            ' Disabling is unconditional on Leave, so the function keys never stay enabled after
            ' focus moves off a result editor.
            Call DisabledFunction()                     'Fキーを使用不可にする

        Catch ex As Exception
            '処理が失敗した時の対応処理
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub

    ''' <summary>
    ''' The event carries no sender, so the handler inspects ActiveControl instead of the editor
    ''' that raised it.
    ''' </summary>
    Private Sub txtResultNumericEditor_OverWriteCheckedChanged() _
        Handles txtShohizei6.OverWriteCheckedChanged, _
                txtChihoHojinZei6.OverWriteCheckedChanged, _
                txtChihoHojinZei5.OverWriteCheckedChanged, _
                txtChihoHojinZei3.OverWriteCheckedChanged, _
                txtChihoHojinZeiKojo3.OverWriteCheckedChanged, _
                txtChihoHojinZei2.OverWriteCheckedChanged, _
                txtChihoHojinZeiKojo5_1.OverWriteCheckedChanged, _
                txtChihoHojinZeiKojo5_2.OverWriteCheckedChanged, _
                txtChihoHojinZeiKojo2.OverWriteCheckedChanged, _
                txtTihoShohizei6.OverWriteCheckedChanged

        '使用中入力位置を使用不可にしたときの処理
        Try

            '処理中なら抜ける
            If Me.IsSettingData Then Return

            ' Recalculation runs only when the active control is in the UnderLine state; other
            ' state changes leave the data untouched.
            If UIUtil.GetResultTextState(Me.ActiveControl) = UIUtil.TextState.UnderLine Then
                Call GetData()
                Call HtsNoufuListCalculation()
                Call SetData()
            End If

        Catch ex As Exception
            '処理が失敗した時の対応処理
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub
#End Region

#Region "共通項目の処理実行（再計算あり）"

    ''' <summary>
    ''' Shared Validated handler for the plain numeric editors. The Modified check means that
    ''' tabbing through a field without changing it does not trigger a recalculation.
    ''' </summary>
    Private Sub CalcNumericEditor_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtHojinzei6.Validated, _
                txtNofuKaisu2.Validated, _
                txtNofuKaisu4.Validated, _
                txtNofuKaisu12.Validated, _
                txtShohizei2.Validated, _
                txtShohizei3.Validated, _
                txtTihoShohizei2.Validated, _
                txtTihoShohizei3.Validated, _
                txtSpaceKingaku2.Validated, _
                txtSpaceKingaku3.Validated, _
                txtSpaceKingaku4.Validated, _
                txtSpaceKingaku6.Validated, _
                txtHojinzei4.Validated, _
                txtNofuKaisu2Optional.Validated, _
                txtChihoHojinZei4.Validated, _
                txtTihoShohizei4.Validated, _
                txtShohizei4.Validated

        Try
            Dim edt As JalnorexNumericEditor = DirectCast(sender, JalnorexNumericEditor)
            If edt.Modified Then
                Call GetData()
                Call HtsNoufuListCalculation()
                Call SetData()
                ' The flag is cleared only after the whole cycle succeeds. If GetData, the
                ' calculation or SetData throws, Modified stays True and the next validation
                ' retries the recalculation.
                edt.Modified = False

            End If

        Catch ex As Exception
            '処理が失敗した時の対応処理
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub

    Private Sub CalcResultNumericEditor_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtShohizei6.Validated, _
                txtChihoHojinZei6.Validated, _
                txtChihoHojinZei5.Validated, _
                txtChihoHojinZei3.Validated, _
                txtChihoHojinZeiKojo3.Validated, _
                txtChihoHojinZei2.Validated, _
                txtChihoHojinZeiKojo5_1.Validated, _
                txtChihoHojinZeiKojo5_2.Validated, _
                txtChihoHojinZeiKojo2.Validated, _
                txtTihoShohizei6.Validated

        Try
            ' The same cycle as for the plain editors, but the cast targets the result editor
            ' type. These are the same ten controls that the Enter, Leave and
            ' OverWriteCheckedChanged handlers serve.
            Dim edt As JalnorexResultNumericEditor = DirectCast(sender, JalnorexResultNumericEditor)
            If edt.Modified Then
                Call GetData()
                Call HtsNoufuListCalculation()
                Call SetData()
                edt.Modified = False
            End If

        Catch ex As Exception
            '処理が失敗した時の対応処理
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub

    Private Sub JalnorexCheckEditor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles chkNofuKaisu2OptionalKbn.CheckedChanged

        Try
            ' SetData changes the check box while it redraws, and that also raises CheckedChanged;
            ' this guard stops that from starting a second recalculation.
            If Me.IsSettingData Then Return
            Call GetData()
            Call HtsNoufuListCalculation()
            Call SetData()

        Catch ex As Exception
            '処理が失敗した時の対応処理
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "チェック時の追加枠線"
    Private Sub chkEditor_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) _
        Handles chkNofuKaisu2OptionalKbn.Paint

        Try
            ' The extra outline is drawn on top of the normal rendering and only while this check
            ' box holds focus, as a focus marker.
            If Me.ActiveControl Is sender Then
                ' This draws a 9 by 9 outline 2 pixels in from the left, roughly centred
                ' vertically. For example, a control height of 20 gives a top of 10 - 5 = 5.
                Dim chkBounds As Rectangle = DirectCast(sender, Control).ClientRectangle
                e.Graphics.DrawRectangle(pen, chkBounds.Left + 2, CInt(chkBounds.Height / 2) - 5, 9, 9)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "アクティブコントロール設定"

    Private Sub txtHojinzei1_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtHojinzei1.KeyExit

        Try
            ' Enter and Down jump to txtHojinzei4, and Up jumps to btnAffirmation. Any other exit
            ' key gets no explicit focus move here.
            Select Case e.Key

                Case GrapeCity.Win.Input.ExitKeys.Enter, GrapeCity.Win.Input.ExitKeys.Down
                    Me.txtHojinzei4.Focus()                 'フォーカス移動

                Case GrapeCity.Win.Input.ExitKeys.Up

                    '1つ前のボタンがあればフォーカスを移動する
                    Me.btnAffirmation.Focus()

            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub
#End Region

#Region "ファンクションキーの動作定義"

    Private Sub frmHtsNoufuList_F5KeyDown() Handles Me.F5KeyDown
        'Fkey F5押下時の処理
        Try
            ' The toggle is honoured only while F5 is enabled, which the Enter handler arranges
            ' for result editors that allow overwrite.
            If UclBaseFunction.F5Enabled = True Then

                'アンダーライン<->アンダーバー
                If TypeOf Me.ActiveControl Is JalnorexResultNumericEditor Then
                    '結果表示用数値入力エディタ
                    With DirectCast(Me.ActiveControl, JalnorexResultNumericEditor)
                        If .UseOverWrite Then
                            ' IsOverWrite is flipped only when UseOverWrite is True, so editors
                            ' switched off in the Load handler ignore F5.
                            .IsOverWrite = Not .IsOverWrite
                        End If
                    End With
                End If

            End If

        Catch ex As Exception
            '処理が失敗した時の対応処理
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' The order of steps matters. Validate commits any pending edit first, so the Validated
    ''' handlers recalculate. The user then confirms, and only then is the screen read into the data
    ''' before the import begins.
    ''' </summary>
    Private Sub MyF8KeyDown() Handles Me.F8KeyDown
        'Fkey F8押下時の処理
        Try
            '外部の入力チェック
            If Me.Validate = False Then
                Return
            End If

            '運用上、共通のインフォメーションメッセージが存在しない場合は独自で定義すること
            If ShowYesNoInformationMessage(Me.UserContext, "Hts_Inf_ShzInyo") <> System.Windows.Forms.DialogResult.Yes Then
                Return
            End If

            ' GetData runs before the import so that values the user has typed are already in the
            ' data sets when rows 12 and 13 are overwritten.
            Call GetData()

            '外部の他サブシステム呼出し時に管轄＝照会先であれば照会先の情報を整理する
            Dim shzUserContextData As UserContextData = FwkKomonsakiUtil.GetSubSystemUserContextbyJigyoNendoisMatch(Me.UserContext, "Shz")

            '管轄と照会先の事業年度の不整合がある場合、相手先の消費税連携情報は引き継がない
            If shzUserContextData Is Nothing Then

                ' A Nothing context means the fiscal years did not match; the message is shown and
                ' nothing is imported or recalculated.
                Call HtsCommon.ShowGetInfomationMessage(Me.UserContext, "Zai_Err_DifferenceJigyoNendo")
                Return
            End If


            '当事業年度の消費税データを取得する
            Dim args(1) As Object
            ' The arguments are passed by position to GetShohizeigaku: the subsystem context
            ' first, then this screen's UserContext.
            args(0) = shzUserContextData
            args(1) = UserContext
            ' The business logic is loaded by assembly file and class name at run time, with no
            ' constructor arguments, and its method is then called by name.
            Dim objShz As Object = InstanceUtil.CreateInstance("Shz.BusinessLogic2005.dll", "ShzShohizeigakuInyoBusinessLogic", New Object() {})
            Dim dt As System.Data.DataSet = Nothing
            dt = CType(InstanceUtil.ExcuteInstanceMethod(objShz, "GetShohizeigaku", args), System.Data.DataSet)
            args = Nothing

            ' Figures are copied only when the table exists and holds exactly one row. With zero
            ' or several rows, the recalculation, redraw and completion message below still run.
            If dt IsNot Nothing AndAlso dt.Tables("C_ShzShohizeigaku") IsNot Nothing AndAlso dt.Tables("C_ShzShohizeigaku").Rows.Count = 1 Then

                Dim shzRow As DataRow = dt.Tables("C_ShzShohizeigaku").Rows(0)
                Dim targetJimushoID As String = Me.UserContext.JimushoID
                Dim targetNaibuID As Integer = Me.UserContext.Komonsaki.NaibuID

                '-------------------------------------------------------------
                '前段作成用納付一覧表（別表）にデータをセットする
                '-------------------------------------------------------------
                '前段作成用納付一覧表（別表）へデータをセットする
                With NoufuListMeisaiData.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(targetJimushoID, targetNaibuID, "12")
                    ' Meisai row "12" takes the consumption-tax interim payment and the net amount
                    ' due.
                    .NYoteichukanNofu = NullReplace.NDec(shzRow("ChukanNofuZeigaku"))
                    ' Net due is NofuZeigaku minus KojoFusokuKanpuZeigaku minus
                    ' ChukanNofuKanpuZeigaku. For example, 500,000 − 20,000 − 100,000 gives
                    ' 380,000.
                    .ShinkokuNofuDown = NullReplace.NDec(shzRow("NofuZeigaku")) - NullReplace.NDec(shzRow("KojoFusokuKanpuZeigaku")) - NullReplace.NDec(shzRow("ChukanNofuKanpuZeigaku"))
                End With
                ' Meisai row "13" repeats the same pattern using the Joto Warigaku columns: the
                ' interim amount, then payment minus refund minus interim refund.
                With NoufuListMeisaiData.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(targetJimushoID, targetNaibuID, "13")
                    .NYoteichukanNofu = NullReplace.NDec(shzRow("ChukanNofuJotoWarigaku"))
                    .ShinkokuNofuDown = NullReplace.NDec(shzRow("NofuJotoWarigaku")) - NullReplace.NDec(shzRow("KanpuJotoWarigaku")) - NullReplace.NDec(shzRow("ChukanNofuKanpuJotoWarigaku"))
                End With

                '納付一覧表（別表）コピー先データの更新処理
                NoufuListMeisaiData.M_HtsNoufuListMeisai.AcceptChanges()

            End If
            ' The local reference to the imported data set is cleared once its figures have been
            ' copied, since nothing below reads it again.
            dt = Nothing

            '計算処理を行う
            Call HtsNoufuListCalculation()

            '再描画処理
            Call SetData()

            ' This completion message is shown after every run that gets past the fiscal-year
            ' check, whether or not any figures were copied.
            UIUtil.ShowMessage(Me.UserContext, "Hts_Inf_InyoEnd", "", "", "", "", "", "")


        Catch ex As Exception
            '処理が失敗した時の対応処理
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' PageSave runs first so that the report reflects what is on screen. Twelve data sets are then
    ''' merged into one DataSet for the report engine.
    ''' </summary>
    Private Sub frmHtsNoufuList_F9KeyDown() Handles Me.F9KeyDown
        'Fkey F9押下時の処理
        Try
            '仮登録処理
            Call Me.PageSave()

            '帳表出力処理
            Dim Controller As ReportController = New ReportController(Me.ParentForm)

            Dim list As OutputInfoCollection = New OutputInfoCollection()
            Dim dsReport As DataSet = New DataSet()

            dsReport.Merge(HtsNoufuListInputData.HtsJigyoListData)
            dsReport.Merge(HtsNoufuListInputData.HtsJigyoListMeisaiData)
            dsReport.Merge(HtsNoufuListInputData.HtsNoufuListData)
            dsReport.Merge(HtsNoufuListInputData.HtsNoufuListMeisaiData)
            dsReport.Merge(HtsNoufuListInputData.HtsShityoListData)
            dsReport.Merge(HtsNoufuListInputData.HtsShityoListMeisaiData)
            dsReport.Merge(HtsNoufuListInputData.CmmKomonsakiInfoData)
            dsReport.Merge(HtsNoufuListInputData.HtsBasicInfoData)
            dsReport.Merge(HtsNoufuListInputData.HtsB010CommonData)
            dsReport.Merge(HtsNoufuListInputData.HtsB04xData)
            dsReport.Merge(HtsNoufuListInputData.HtsC06xData)
            dsReport.Merge(HtsNoufuListInputData.HtsB05x01xData)

            ' A single output entry is queued under the report name "HtsNoufuListEdit", carrying
            ' the merged data set.
            list.Add(UserContext, "HtsNoufuListEdit", 1, ReportSyurui.Seisaku, dsReport, Nothing)

            'レポートコントローラを利用し帳票出力を開始する
            Controller.ReportStart(UserContext, OutputSyurui.Pdf, PrintSyurui.Preview, False, list, False, False)

        Catch ex As Exception
            '処理が失敗した時の対応処理
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "データセット操作"


    ''' <summary>
    ''' Writes the data to the controls in two parts: the payment list first, then its breakdown.
    ''' The whole write sits inside the IsSettingData window.
    ''' </summary>
    Private Sub SetData()
        '-------------------------------------------------------------
        'データ取得・展開処理
        '-------------------------------------------------------------
        Me.IsSettingData = True

        '前段作成用納付一覧表へデータをセットする
        Me.SetHtsNoufuList()

        '前段作成用納付一覧表（別表）へデータをセットする
        Me.SetHtsNoufuListMeisai()

        ' The flag is lowered only after both parts are written, so change handlers fired during
        ' either part skip their recalculation.
        Me.IsSettingData = False
    End Sub

#End Region

End Class
