' Runs one page of a tree-page form: it loads and saves the page's data, recalculates it, and
' handles the function keys and the overwrite toggles of its result editors. When the page is
' shown, PageAfterSelect runs the all-item check, fills the controls with SetData, sets which
' controls are enabled, and then sets up the zip-lookup buttons, F6/F7 and F9. When the user
' leaves the page, PageBeforeSelect runs PageCheck, then PageSave (GetData, then the page
' calculation), and turns those keys off again. Overwrite-toggle handlers respect the shared
' overWriteCheckedChangedFlag and IsSettingData flags so that they do nothing while data is being
' loaded. Amount editors recalculate the page only when they were actually edited.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsSaigaiKampuSeikyu
    Inherits frmHtsTreePageBase

#Region " コンポーネント インスタンス "

#End Region

#Region "プロパティ"

    ''' <summary>ページ番号</summary>
    Protected Property CurrentPageNo() As Integer
        Get
            ' Backing field for the page number; the setter below also updates the page-number box
            ' and the title combo.
            Return m_CurrentPageNo
        End Get
        Set(ByVal value As Integer)
            ' The combo index is zero-based, so page 1 selects index 0 and page 2 selects index 1.
            ' cboFrmTitle_SelectedIndexChanged reads this index: 0 means previous page, anything
            ' else means next page.
            m_CurrentPageNo = value
            txtPageNumber.DBValue = value.ToString()
            cboFrmTitle.SelectedIndex = value - 1
        End Set
    End Property

    ''' <summary>申告書入力データ</summary>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            ' CType throws InvalidCastException if HtsData holds another data type, so every
            ' member that uses this property depends on the form being bound to a
            ' HtsShinkokushoInputData.
            Return CType(HtsData, HtsShinkokushoInputData)
        End Get
    End Property

#End Region

#Region "基本処理"

    ''' <summary>
    ''' ページチェック
    ''' </summary>
    ''' <returns>エラーステータス(True:連携中のため処理を終了する場合、False:それ以外)</returns>
    Protected Overrides Function PageSave() As Boolean
        ' GetData runs before the page calculation, so the calculation uses the values just read
        ' from the screen. The function never assigns a return value, so it returns Boolean's
        ' default False even after an error. PageBeforeSelect ignores the result anyway.
        Try
            GetData()

            ' 当該ページ算する
            CalcControlSaigaiKampuSeikyu()

        Catch ex As Exception
            ' The exception is shown to the user and not rethrown, so callers carry on as if the
            ' save succeeded.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    ''' <summary>
    ''' ページ内チェック処理
    ''' </summary>
    ''' <returns>ステータス(True:エラー)</returns>
    Protected Overrides Function PageCheck() As Boolean
        ' This page adds no checks of its own; True from the base check means an error and is
        ' passed straight through.
        If MyBase.PageCheck() Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' ページ前処理
    ''' </summary>
    ''' <returns>ステータス(True:エラー有(移動しない))</returns>
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' A True return from PageCheck keeps the user on this page. An error raised after the
        ' check is only shown as a message; the function then returns the default False, so the
        ' page change still goes ahead.
        Try
            If PageCheck() Then
                Return True
            End If
            ' The result of PageSave is discarded. After it, the page-move keys F6/F7 are disabled
            ' and their labels cleared, because they only apply while this page is active.
            PageSave()
            UclBaseFunction.F6Enabled = False
            UclBaseFunction.F6KeyText = ""
            UclBaseFunction.F7Enabled = False
            UclBaseFunction.F7KeyText = ""

            SetF9KeyDisable()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    ''' <summary>
    ''' ページ後処理
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        Try

            ' Cleared each time the page is shown, before SetData refills the controls.
            isOverWriteFirstSet = False

            ' 全項目チェック(Fromを表示していない場合に呼ぶ)
            HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)

            ' Order matters: the controls are filled by SetData before SetEnabled decides which of
            ' them are active.
            MoveZenkibunPage()
            SetData()
            SetEnabled()

            ' 郵便番号連携ボタンの設定
            btnNozeichiAddressFromZip.Enabled = ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0).NozeichiZipCodeKbn
            btnDaihyoshaAddressFromZip.Enabled = ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0).DaihyoshaZipCodeKbn

            ' Runs after the data is loaded, so the F6/F7 page keys are set for the page that is
            ' now shown.
            SetF6F7PageFunction()

            ' F9キー使用可能
            SetF9KeyEnable()

            ' フォーカス設定
            txtZeimushoName.Select()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ページクローズ後処理
    ''' </summary>
    ''' <param name="isCancel"></param>
    ''' <remarks></remarks>
    Public Overrides Sub PageCloseAfter(ByVal isCancel As Boolean)
        ' Only a cancelled close does anything here: the base handling runs, then the F6/F7 page
        ' keys are set up again. A normal close calls nothing, not even the base.
        If isCancel = True Then
            MyBase.PageCloseAfter(isCancel)
            SetF6F7PageFunction()
        End If
    End Sub


#End Region

#Region "イベント処理"

    ''' <summary>
    ''' 初期処理
    ''' </summary>
    Private Sub MyLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting CurrentPageNo to 1 selects title index 0 and writes "1" to the page-number box.
        Try
            ' 初期表示のページ番号をセット
            CurrentPageNo = 1

            ' The fiscal-year start decides the layout. For example, a start of 2021/04/01 (on or
            ' before 2022/03/31) shows pnlZeihoOld, while a start of 2022/04/01 keeps the panel as
            ' designed and relabels the two labels instead.
            If UserContext.Komonsaki.FromJigyoNendo <= DateValue("2022/03/31") Then
                pnlZeihoOld.Visible = True
            Else
                lblRenketsuSeiriNumber.Text = "※通算グループ整理番号"
                lblLeaseTorimodoshiZeigaku.Text = "税額控除超過額相当額等の加算額"
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 結果項目Enter処理
    ''' </summary>
    Private Sub txtResultEditor_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            txtZeimushoName.Enter _
        , txtZeirishiName.Enter _
        , txtJimushoName.Enter _
        , txtHojinFurigana.Enter _
        , txtHojinName.Enter _
        , txtNozeichiZip.Enter _
        , txtNozeichiAddress1.Enter _
        , txtNozeichiAddress2.Enter _
        , txtTel.Enter _
        , txtDaihyoshaFurigana.Enter _
        , txtDaihyoshaName.Enter _
        , txtDaihyoshaZip.Enter _
        , txtDaihyoshaAddress1.Enter _
        , txtDaihyoshaAddress2.Enter _
        , txtJigyoShumokuName.Enter _
        , txtKurimodoshiSaigaiKessonKingaku.Enter

        ' Each of these sixteen result editors makes F5 an overwrite toggle while it has focus;
        ' MyF5KeyDown does the toggling. FunctionControl then applies the rest of the key setup.
        Try
            'ファンクションキーの設定を変更
            UclBaseFunction.F5Enabled = True
            UclBaseFunction.F5KeyText = "上書切替"
            FunctionControl()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 結果項目Leave処理
    ''' </summary>
    Private Sub txtResultEditor_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            txtZeimushoName.Leave _
        , txtZeirishiName.Leave _
        , txtJimushoName.Leave _
        , txtHojinFurigana.Leave _
        , txtHojinName.Leave _
        , txtNozeichiZip.Leave _
        , txtNozeichiAddress1.Leave _
        , txtNozeichiAddress2.Leave _
        , txtTel.Leave _
        , txtDaihyoshaFurigana.Leave _
        , txtDaihyoshaName.Leave _
        , txtDaihyoshaZip.Leave _
        , txtDaihyoshaAddress1.Leave _
        , txtDaihyoshaAddress2.Leave _
        , txtJigyoShumokuName.Leave _
        , txtKurimodoshiSaigaiKessonKingaku.Leave

        ' Same sixteen editors as the Enter handler. Leaving one clears F5 and also SF6/SF7, which
        ' MySF6KeyDown and MySF7KeyDown use for the zip and address editors.
        Try
            'ファンクションキーの設定を変更
            UclBaseFunction.F5Enabled = False
            UclBaseFunction.F5KeyText = String.Empty
            UclBaseFunction.SF6Enabled = False
            UclBaseFunction.SF6KeyText = String.Empty
            UclBaseFunction.SF7Enabled = False
            UclBaseFunction.SF7KeyText = String.Empty
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 上書き切り替えイベント
    ''' </summary>
    Private Sub txtResultEditor_OverWriteCheckedChanged() Handles _
            txtZeimushoName.OverWriteCheckedChanged _
            , txtZeirishiName.OverWriteCheckedChanged _
            , txtJimushoName.OverWriteCheckedChanged _
            , txtHojinFurigana.OverWriteCheckedChanged _
            , txtHojinName.OverWriteCheckedChanged _
            , txtNozeichiAddress1.OverWriteCheckedChanged _
            , txtNozeichiAddress2.OverWriteCheckedChanged _
            , txtDaihyoshaFurigana.OverWriteCheckedChanged _
            , txtDaihyoshaName.OverWriteCheckedChanged _
            , txtDaihyoshaAddress1.OverWriteCheckedChanged _
            , txtDaihyoshaAddress2.OverWriteCheckedChanged _
            , txtJigyoShumokuName.OverWriteCheckedChanged

        Try
            ' The toggle is ignored while overWriteCheckedChangedFlag is False.
            If overWriteCheckedChangedFlag = False Then Exit Sub

            ' The handler takes no sender, so it treats the focused control as the editor that was
            ' toggled. If the focus is on another kind of control, CType throws and the catch
            ' shows the error.
            Dim resultTextEditor As Framework.UI.JalnorexResultTextEditor = CType(ActiveControl, Framework.UI.JalnorexResultTextEditor)
            ' 郵便番号のアドレス1/2の上書き切替が連動する場合
            If ActiveControl.Name.Equals(txtNozeichiAddress1.Name) Then
                ' Keeps the two tax-address lines in the same overwrite state, whichever of them
                ' was toggled.
                txtNozeichiAddress2.IsOverWrite = txtNozeichiAddress1.IsOverWrite
            ElseIf ActiveControl.Name.Equals(txtNozeichiAddress2.Name) Then
                txtNozeichiAddress1.IsOverWrite = txtNozeichiAddress2.IsOverWrite
            End If

            ' 上書き解除の場合、結果データを再設定する
            If resultTextEditor.IsOverWrite = False Then
                ' Turning overwrite off puts the result data back into the editor, so the manual
                ' entry is replaced.
                SetResultTextData(resultTextEditor, False)
            End If

            '活性制御
            SetEnabled()

            'ファンクションキーの設定を変更
            FunctionControl()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 上書き切り替えイベント
    ''' </summary>
    Private Sub txtResultNumericEditor_OverWriteCheckedChanged() Handles _
        txtKurimodoshiSaigaiKessonKingaku.OverWriteCheckedChanged

        Try
            ' Unlike the text editors, this amount editor ignores overWriteCheckedChangedFlag and
            ' only checks IsSettingData, so it never recalculates during data loading.
            If IsSettingData = True Then Exit Sub

            ' Turning overwrite on keeps the typed amount and does nothing here; only turning it
            ' off recalculates the page through CalcBeppyoSaigaiKampuSeikyu.
            If txtKurimodoshiSaigaiKessonKingaku.IsOverWrite = True Then Exit Sub

            CalcBeppyoSaigaiKampuSeikyu()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 上書き切り替えイベント
    ''' </summary>
    Private Sub ResultMaskedEdit_OverWriteCheckedChanged() Handles _
            txtNozeichiZip.OverWriteCheckedChanged _
            , txtDaihyoshaZip.OverWriteCheckedChanged

        Try
            ' As with the text editors, the toggled zip editor is taken to be the focused control.
            If overWriteCheckedChangedFlag = False Then Exit Sub

            Dim resultMaskedEdit As Framework.UI.JalnorexResultMaskedEdit = CType(ActiveControl, Framework.UI.JalnorexResultMaskedEdit)

            '上書き状態に応じて住所連携ボタンのEnableを設定
            Select Case resultMaskedEdit.Name
                Case txtNozeichiZip.Name
                    ' Zip-to-address lookup buttons are usable only while their zip editor is in
                    ' overwrite mode. For example, turning overwrite off on txtNozeichiZip
                    ' disables btnNozeichiAddressFromZip.
                    btnNozeichiAddressFromZip.Enabled = resultMaskedEdit.IsOverWrite
                Case txtDaihyoshaZip.Name
                    btnDaihyoshaAddressFromZip.Enabled = resultMaskedEdit.IsOverWrite
            End Select

            ' 上書き解除の場合、結果データを再設定する
            If IsSettingData = False AndAlso resultMaskedEdit.IsOverWrite = False Then
                SetResultTextData(resultMaskedEdit, False)
            End If

            '活性制御
            SetEnabled()

            'ファンクションキーの設定を変更
            FunctionControl()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 上書き切替時（電話番号のみ）
    ''' </summary>
    Private Sub JalnorexTelEditor_OverWriteCheckedChanged() Handles txtTel.OverWriteCheckedChanged
        Try
            ' The phone editor only restores its result data when overwrite is turned off. It does
            ' not update enabled states or function keys as the other overwrite handlers do.
            If overWriteCheckedChangedFlag = False Then Exit Sub

            If IsSettingData = False AndAlso txtTel.IsOverWrite = False Then
                SetResultTextData(txtTel, False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("電話番号の上書切替時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 金額項目からの移動時
    ''' </summary>
    Private Sub CalcNumericEditor_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            txtShotokuKingaku.Validated _
        , txtKiKurimodoshiKingaku.Validated _
        , txtShitoHitokuZeigaku.Validated _
        , txtKojoZeigaku.Validated _
        , txtKasoKeiriKojoZeigaku.Validated _
        , txtKakuteiHojinZeigaku.Validated _
        , txtLeaseTorimodoshiZeigaku.Validated _
        , txtTochiJotoZeigaku.Validated _
        , txtKiKampuZeigaku.Validated _
        , txtKurimodoshiSaigaiKessonKingaku.Validated

        Try
            ' DirectCast requires each wired control to be a JalnorexNumericEditor.
            Dim target As Framework.UI.JalnorexNumericEditor = DirectCast(sender, Framework.UI.JalnorexNumericEditor)
            ' 当該ページ内の計算処理を行う
            If target.Modified Then
                Call CalcBeppyoSaigaiKampuSeikyu()
                target.Modified = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 直接入力から住所を検索
    ''' </summary>
    Private Sub btnNozeichiAddressFromZip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNozeichiAddressFromZip.Click
        Try
            ' Does the same lookup as SF6 on the tax-address editors.
            SetSerchAddressFromZipCode(txtNozeichiZip, txtNozeichiAddress1, txtNozeichiAddress2)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 直接入力から住所を検索
    ''' </summary>
    Private Sub btnDaihyoshaAddressFromZip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDaihyoshaAddressFromZip.Click
        Try
            ' Does the same lookup as SF6 on the representative's address editors.
            SetSerchAddressFromZipCode(txtDaihyoshaZip, txtDaihyoshaAddress1, txtDaihyoshaAddress2)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 納税者等から預金情報　引用処理
    ''' </summary>
    Private Sub btnInyo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInyo.Click
        Try
            ' Uses the first common row; with no rows the indexer throws and the catch reports it.
            Dim drComm As HtsB010CommonData.M_HtsB010CommonRow
            drComm = ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0)

            ' Copies the stored bank details onto the refund-account controls, replacing whatever
            ' was entered there. The two bank-type combos are positioned with FindObject, while
            ' the deposit type is set by its Text. No recalculation follows the copy.
            txtKampuKinyuBankName.DBValue = drComm.NKampuKinyuBankName
            cboKampuKinyuBankKbn.SelectedIndex = cboKampuKinyuBankKbn.FindObject(drComm.NKampuKinyuBankKbn)
            txtKampuKinyuShitenName.DBValue = drComm.NKampuKinyuShitenName
            cboKampuKinyuShitenKbn.SelectedIndex = cboKampuKinyuShitenKbn.FindObject(drComm.NKampuKinyuShitenKbn)
            cboKampuKinyuYokinShurui.Text = drComm.KampuKinyuYokinName
            txtKampuKinyuKozaNumber.DBValue = drComm.NKampuKinyuKozaNumber
            txtKampuKinyuYuchoSign.DBValue = drComm.NKampuKinyuYubinChokinNumberF
            txtKampuKinyuYuchoNumber.DBValue = drComm.NKampuKinyuYubinChokinNumberR
            txtKampuKinyuYubinName.DBValue = drComm.NKampuKinyuYubinName
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#Region "Myファンクションキー制御"

    ''' <summary>
    ''' F5キー押下時処理
    ''' </summary>
    Private Sub MyF5KeyDown() Handles Me.F5KeyDown
        Try

            ' Only the focused editor is toggled; on any other control F5 does nothing. Both
            ' tax-address lines flip together, while the two representative address lines flip on
            ' their own.
            Select Case ActiveControl.Name

                Case txtZeimushoName.Name
                    txtZeimushoName.IsOverWrite = Not txtZeimushoName.IsOverWrite                 '税務署名

                Case txtHojinFurigana.Name
                    txtHojinFurigana.IsOverWrite = Not txtHojinFurigana.IsOverWrite               '内国法人（フリガナ）

                Case txtHojinName.Name
                    txtHojinName.IsOverWrite = Not txtHojinName.IsOverWrite                       '内国法人（名称）

                Case txtNozeichiZip.Name
                    txtNozeichiZip.IsOverWrite = Not txtNozeichiZip.IsOverWrite                   '納税地郵便番号

                Case txtNozeichiAddress1.Name, txtNozeichiAddress2.Name
                    txtNozeichiAddress1.IsOverWrite = Not txtNozeichiAddress1.IsOverWrite         '納税地（住所）
                    txtNozeichiAddress2.IsOverWrite = Not txtNozeichiAddress2.IsOverWrite         '同上

                Case txtTel.Name
                    txtTel.IsOverWrite = Not txtTel.IsOverWrite                                   '納税地（電話番号）

                Case txtDaihyoshaFurigana.Name
                    txtDaihyoshaFurigana.IsOverWrite = Not txtDaihyoshaFurigana.IsOverWrite       '代表者（フリガナ）

                Case txtDaihyoshaName.Name
                    txtDaihyoshaName.IsOverWrite = Not txtDaihyoshaName.IsOverWrite               '代表者（氏名）

                Case txtDaihyoshaZip.Name
                    txtDaihyoshaZip.IsOverWrite = Not txtDaihyoshaZip.IsOverWrite                 '代表者郵便番号


                Case txtDaihyoshaAddress1.Name
                    txtDaihyoshaAddress1.IsOverWrite = Not txtDaihyoshaAddress1.IsOverWrite       '代表者（住所１）

                Case txtDaihyoshaAddress2.Name
                    txtDaihyoshaAddress2.IsOverWrite = Not txtDaihyoshaAddress2.IsOverWrite       '代表者（住所２）

                Case txtJigyoShumokuName.Name
                    txtJigyoShumokuName.IsOverWrite = Not txtJigyoShumokuName.IsOverWrite         '事業種目

                Case txtKurimodoshiSaigaiKessonKingaku.Name
                    txtKurimodoshiSaigaiKessonKingaku.IsOverWrite = Not txtKurimodoshiSaigaiKessonKingaku.IsOverWrite 'フリー項目
                Case txtJimushoName.Name
                    txtJimushoName.IsOverWrite = Not txtJimushoName.IsOverWrite

                Case txtZeirishiName.Name
                    txtZeirishiName.IsOverWrite = Not txtZeirishiName.IsOverWrite
            End Select

        Catch ex As Exception
            ' 例外が発生した時の処理
            UIUtil.ShowErrorMessage("F5押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F6キー押下時処理
    ''' </summary>
    Private Sub MyF6KeyDownPage() Handles Me.F6KeyDown
        ' F6 always moves to the previous page, whatever control has focus.
        Try
            ' ページの移動
            MovePreviousPage()
        Catch ex As Exception
            ' 例外が発生した時の処理
            UIUtil.ShowErrorMessage("F6押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F7キー押下時処理
    ''' </summary>
    Private Sub MyF7KeyDownPage() Handles Me.F7KeyDown
        ' F7 always moves to the next page, whatever control has focus.
        Try

            ' ページの移動
            MoveNextPage()
        Catch ex As Exception
            ' 例外が発生した時の処理
            UIUtil.ShowErrorMessage("F7押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF6キー押下時処理
    ''' </summary>
    Private Sub MySF6KeyDown() Handles Me.SF6KeyDown
        Try
            ' The lookup runs for the zip/address group that holds the focused editor. Focus on
            ' any other control does nothing.
            Select Case ActiveControl.Name
                Case txtNozeichiZip.Name, txtNozeichiAddress1.Name, txtNozeichiAddress2.Name    '納税地（〒）,納税地（住所1,納税地（住所2）,
                    SetSerchAddressFromZipCode(txtNozeichiZip, txtNozeichiAddress1, txtNozeichiAddress2)

                Case txtDaihyoshaZip.Name, txtDaihyoshaAddress1.Name, txtDaihyoshaAddress2.Name     '代表者（〒）,代表者（住所1,代表者（住所2）
                    SetSerchAddressFromZipCode(txtDaihyoshaZip, txtDaihyoshaAddress1, txtDaihyoshaAddress2)
            End Select

        Catch ex As Exception
            ' 例外が発生した時の処理
            UIUtil.ShowErrorMessage("SF6押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF7キー押下時処理
    ''' </summary>
    Private Sub MySF7KeyDown() Handles Me.SF7KeyDown
        Try
            ' Same grouping as SF6, but calls SetZipCodeAddress rather than
            ' SetSerchAddressFromZipCode.
            Select Case ActiveControl.Name
                Case txtNozeichiZip.Name, txtNozeichiAddress1.Name, txtNozeichiAddress2.Name        '納税地（〒）,納税地（住所1,納税地（住所2）,
                    SetZipCodeAddress(txtNozeichiZip, txtNozeichiAddress1, txtNozeichiAddress2)
                Case txtDaihyoshaZip.Name, txtDaihyoshaAddress1.Name, txtDaihyoshaAddress2.Name     '代表者（〒）,代表者（住所1,代表者（住所2）
                    SetZipCodeAddress(txtDaihyoshaZip, txtDaihyoshaAddress1, txtDaihyoshaAddress2)
            End Select
        Catch ex As Exception
            ' 例外が発生した時の処理
            UIUtil.ShowErrorMessage("SF7押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' 住所検索ボタン押下処理
    ''' </summary>
    Private Sub btnAddressSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddressSearch1.Click, btnAddressSearch2.Click

        Dim btnAddressSearch As Framework.UI.JalnorexButton

        Try
            ' Buttons are told apart by name: btnAddressSearch1 serves the tax-address group and
            ' btnAddressSearch2 the representative's group.
            btnAddressSearch = CType(sender, Framework.UI.JalnorexButton)

            Select Case btnAddressSearch.Name
                Case btnAddressSearch1.Name
                    SetZipCodeAddress(txtNozeichiZip, txtNozeichiAddress1, txtNozeichiAddress2)
                Case btnAddressSearch2.Name
                    SetZipCodeAddress(txtDaihyoshaZip, txtDaihyoshaAddress1, txtDaihyoshaAddress2)
            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage("住所検索ボタン押下時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 選択ページ変更イベント
    ''' </summary>
    Private Sub cboFrmTitle_SelectedIndexChanged _
            (ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFrmTitle.SelectedIndexChanged
        Try
            ' Index 0 moves to the previous page and any other index to the next. For example,
            ' choosing index 1 calls MoveNextPage.
            If cboFrmTitle.SelectedIndex = 0 Then
                MovePreviousPage()
            Else
                MoveNextPage()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

End Class
