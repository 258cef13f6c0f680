' Backs the refund-claim page of a tree-paged form: page hooks, field validation, overwrite
' toggles, function keys and address lookups. The properties read sections of the shared HtsData
' object, so every handler reads and writes the same data. When the page is selected,
' PageAfterSelect runs the all-item check, fills the controls and sets which ones are enabled.
' When the user leaves the page, PageBeforeSelect runs PageCheck and saves only if the check
' passes. The result editors share Enter, Leave and overwrite handlers that switch the F5–F7 keys
' and restore the initial values.
Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsKampuSeikyu
    Inherits frmHtsTreePageBase

#Region "Fields"

#End Region

#Region "Properties"
    ''' <summary>HTSデータクラス</summary>
    Private ReadOnly Property ShinkokushoInputData() As Jalnorex.Pap05.Hts.Data2025.HtsShinkokushoInputData
        Get
            ' Each accessor here reads through HtsData on every call and keeps no copy, so it
            ' always reflects the object HtsData holds at that moment.
            Return HtsData
        End Get
    End Property
    ''' <summary>申告書固有情報データクラス</summary>
    Private ReadOnly Property KomonsakiInfoData() As Jalnorex.Pap05.Hts.Data2025.CmmKomonsakiInfoData
        Get
            Return ShinkokushoInputData.CmmKomonsakiInfoData
        End Get
    End Property
    ''' <summary>HTS基本情報データクラス</summary>
    Private ReadOnly Property BasicInfoData() As Jalnorex.Pap05.Hts.Data2025.HtsBasicInfoData
        Get
            Return ShinkokushoInputData.HtsBasicInfoData
        End Get
    End Property
    ''' <summary>HTS基本情報(B010_共通)データクラス</summary>
    Private Property B010CommonData() As Jalnorex.Pap05.Hts.Data2025.HtsB010CommonData
        Get
            Return ShinkokushoInputData.HtsB010CommonData
        End Get
        Set(value As Jalnorex.Pap05.Hts.Data2025.HtsB010CommonData)
            ' Replaces the whole B010 common section on the shared input object, so other pages
            ' reading HtsData see the new instance.
            ShinkokushoInputData.HtsB010CommonData = value
        End Set
    End Property
    ''' <summary>HTS寄附額の明細2(C040_寄附額の明細2)データクラス</summary>
    Private Property KampuSeikyushoData() As Jalnorex.Pap05.Hts.Data2025.HtsKampuSeikyushoData
        Get
            Return ShinkokushoInputData.HtsKampuSeikyushoData
        End Get
        Set(value As Jalnorex.Pap05.Hts.Data2025.HtsKampuSeikyushoData)
            ' Swaps the refund-claim section on the shared input object itself, not a local copy.
            ShinkokushoInputData.HtsKampuSeikyushoData = value
        End Set
    End Property
    ''' <summary>共通情報郵便番号データクラス</summary>
    Private ReadOnly Property ZipCodeData() As Jalnorex.Pap05.Hts.Data2025.CmmZipCodeData
        Get
            Return ShinkokushoInputData.CmmZipCodeData
        End Get
    End Property

#End Region

#Region "Private Methods"
    ''' <summary>
    ''' 画面の入力情報をクラスへ格納　※呼び元にてエラー処理を行う
    ''' </summary>
    ''' <returns>True:該当ページを閉じる　False:閉じない</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean
        ' Exceptions are caught and shown here rather than passed to the caller, so
        ' PageBeforeSelect continues as if the save finished.
        Try
            ' With no input data loaded there is nothing to write the controls into, so the save
            ' is skipped.
            If ShinkokushoInputData Is Nothing Then
                Return False
            End If
            ' Controls are read into the data classes first, and CalcControlKampuSeikyu runs on
            ' the freshly stored values after that.
            GetData()
            CalcControlKampuSeikyu()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Function
    ''' <summary>
    ''' 画面のチェック処理
    ''' </summary>
    ''' <returns>エラーの場合は、Trueを返す。</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageCheck() As Boolean
        ' The base check runs first; if it already reports an error, this page's own date checks
        ' are skipped.
        If MyBase.PageCheck() Then
            Return True
        End If

        'エラー状態をクリア
        txtKampuJigyoNendoFrom.ClearError()
        ' Both period fields are cleared before checking so a marker from an earlier failed check
        ' does not remain once the input is fixed.
        txtKampuJigyoNendoTo.ClearError()

        '寄付期間（Fromのみ入力）エラー
        If txtKampuJigyoNendoFrom.DBValue Is DBNull.Value Xor txtKampuJigyoNendoTo.DBValue Is DBNull.Value Then
            ' The empty side is the one flagged and focused, so the user lands on the field that
            ' still needs input.
            If txtKampuJigyoNendoFrom.DBValue Is DBNull.Value Then
                txtKampuJigyoNendoFrom.SetError()
                UIUtil.ShowMessage(UserContext, "Hts_Err_Date")
                txtKampuJigyoNendoFrom.Select()

            Else
                txtKampuJigyoNendoTo.SetError()
                UIUtil.ShowMessage(UserContext, "Hts_Err_Date")
                txtKampuJigyoNendoTo.Select()

            End If
            ' True means an error here, which PageBeforeSelect reads as the signal to stop the
            ' page change.
            Return True
        End If
        '寄付期間（Fromが「名称」Toの「名称」より後の場合エラー）
        If Not txtKampuJigyoNendoFrom.DBValue Is DBNull.Value AndAlso Not txtKampuJigyoNendoTo.DBValue Is DBNull.Value _
           AndAlso txtKampuJigyoNendoTo.Value < txtKampuJigyoNendoFrom.Value Then
            txtKampuJigyoNendoFrom.SetError()
            txtKampuJigyoNendoTo.SetError()
            UIUtil.ShowMessage(UserContext, "Hts_Err_Date")
            txtKampuJigyoNendoFrom.Select()
            Return True
        End If

        ' False means no error, so the caller may save and move on.
        Return False
    End Function
    ''' <summary>
    ''' ページ選択前に、該当ページがある場合の処理
    ''' </summary>
    ''' <returns>True:該当ページに遷移しない</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' If an exception is caught here, the function ends with Boolean's default False, so
        ' navigation is not blocked.
        Try
            ' Saving happens only after a clean check, so invalid period values are never written
            ' to the data class.
            If PageCheck() = True Then
                '「エラーアリ:ページ遷移停止
                Return True
            End If
            ' PageSave's return value is ignored; once the check passes, the function ends with
            ' the default False and the page change goes ahead.
            PageSave()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Function
    ''' <summary>
    ''' 該当ページ選択後の処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()
        ' Runs on every selection of this page, so the display is rebuilt from the data each time
        ' the user returns to it.
        Try
            '上書き確認フラグの初期化
            isOverWriteFirstSet = False
            ' Without input data, the flag above is still reset but the controls are left
            ' untouched.
            If ShinkokushoInputData Is Nothing Then
                Return
            End If
            '基本制御
            HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)
            'データのセット
            SetData()
            '活性・非活性
            SetEnabled()
        Catch ex As Exception
            ' The order matters: the all-item check updates the data before SetData copies it to
            ' the controls, and SetEnabled then works on the filled controls.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' ロード時の処理
    ''' </summary>
    ''' <param name="sender">任意のオブジェクト</param>
    ''' <param name="e">イベントの引数</param>
    ''' <remarks></remarks>
    Private Sub frmHtsKampuSeikyu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Index 0 of the B010 common and office-info lists is read below, so this handler assumes
        ' each has a row whenever basic info exists.
        Try
            '基本情報未入力の場合はスキップ
            If BasicInfoData.M_HtsBasicInfo.Count = 0 Then
                Return
            End If

            '郵便番号から住所反映が「する」の場合
            If B010CommonData.M_HtsB010Common(0).NozeichiZipCodeKbn Then
                btnNozeichiAddressFromZip.Enabled = True
            End If

            If B010CommonData.M_HtsB010Common(0).DaihyoshaZipCodeKbn Then
                btnDaihyoshaAddressFromZip.Enabled = True
            End If

            '事務所が「税理士法人」以外の場合
            If Not ShinkokushoInputData.CmmJimushoInfoData.M_CmmJimushoInfo(0).ZeirishiHoujinKbn Then
                txtJimushoName.UseOverWrite = False
                UIUtil.SetEnable(txtJimushoName, False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' リザルトエディタ Enterイベント
    ''' </summary>
    ''' <param name="sender">任意のオブジェクト</param>
    ''' <param name="e">イベントの引数</param>
    ''' <remarks></remarks>
    Private Sub txtResultEditor_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZeimushoName.Enter _
            , txtHojinName.Enter, txtJigyoShumokuName.Enter, txtDaihyoshaAddress2.Enter, txtDaihyoshaAddress1.Enter _
            , txtDaihyoshaZip.Enter, txtDaihyoshaName.Enter, txtDaihyoshaFurigana.Enter, txtNozeichiAddress2.Enter _
            , txtNozeichiAddress1.Enter, txtNozeichiZip.Enter, txtHojinFurigana.Enter, txtZeirishiName.Enter _
            , txtTel.Enter, txtJimushoName.Enter
        ' Shared by all result editors on this page; it turns on the F5 overwrite toggle while one
        ' of them has focus.
        Try
            '事務所名が「税理士法人」以外の場合
            If sender Is txtJimushoName Then
                If Not ShinkokushoInputData.CmmJimushoInfoData.M_CmmJimushoInfo(0).ZeirishiHoujinKbn Then
                    Return
                End If
            End If

            'F5 上書き切替ボタンの処理Enabled設定
            UclBaseFunction.F5Enabled = True
            'F5 上書き切替ボタンの処理テキスト
            UclBaseFunction.F5KeyText = "上書切替"

            ' FunctionControl runs after F5 is set up, so it decides the remaining key states with
            ' the focused editor in place.
            FunctionControl()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' リザルトエディタ Leaveイベント
    ''' </summary>
    ''' <param name="sender">任意のオブジェクト</param>
    ''' <param name="e">イベントの引数</param>
    ''' <remarks></remarks>
    Private Sub txtResultEditor_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZeimushoName.Leave _
            , txtHojinName.Leave, txtJigyoShumokuName.Leave, txtDaihyoshaAddress2.Leave, txtDaihyoshaAddress1.Leave _
            , txtDaihyoshaZip.Leave, txtDaihyoshaName.Leave, txtDaihyoshaFurigana.Leave, txtNozeichiAddress2.Leave _
            , txtNozeichiAddress1.Leave, txtNozeichiZip.Leave, txtHojinFurigana.Leave, txtZeirishiName.Leave _
            , txtTel.Leave, txtJimushoName.Leave
        ' Clears F5, F6 and F7 on every Leave, whichever editor it is, so no key stays active
        ' after focus leaves the result editors.
        Try
            'F5 上書き切替	ボタンの処理Enabled
            UclBaseFunction.F5Enabled = False
            'F5 上書き切替	ボタンの処理テキスト
            UclBaseFunction.F5KeyText = ""
            'F6	郵便番号から住所	ボタンの処理Enabled
            UclBaseFunction.F6Enabled = False
            'F6	郵便番号から住所	ボタンの処理テキスト
            UclBaseFunction.F6KeyText = String.Empty
            'F7	住所を郵便番号検索	ボタンの処理Enabled
            UclBaseFunction.F7Enabled = False
            'F7	住所を郵便番号検索	ボタンの処理テキスト
            UclBaseFunction.F7KeyText = String.Empty
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' 上書きチェック時に発生
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtResultEditor_OverWriteCheckedChanged() Handles txtJigyoShumokuName.OverWriteCheckedChanged _
        , txtHojinName.OverWriteCheckedChanged, txtZeimushoName.OverWriteCheckedChanged _
        , txtNozeichiAddress1.OverWriteCheckedChanged, txtNozeichiAddress2.OverWriteCheckedChanged _
        , txtDaihyoshaAddress1.OverWriteCheckedChanged, txtDaihyoshaAddress2.OverWriteCheckedChanged, txtDaihyoshaName.OverWriteCheckedChanged _
        , txtDaihyoshaFurigana.OverWriteCheckedChanged, txtZeirishiName.OverWriteCheckedChanged, txtHojinFurigana.OverWriteCheckedChanged _
        , txtJimushoName.OverWriteCheckedChanged

        ' These handlers receive no sender, so the editor whose overwrite state changed is taken
        ' to be the focused one.
        Try
            '上書きデータでない場合
            If Me.overWriteCheckedChangedFlag = False Then
                Return
            End If

            ' The cast assumes the focused control is a result text editor. Any other focused
            ' control type would raise an exception, which the Catch below shows.
            Dim ctrl As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor = Me.ActiveControl

            '納税地の切り替え処理
            If Me.ActiveControl.Name.Equals(txtNozeichiAddress1.Name) Then
                txtNozeichiAddress2.IsOverWrite = txtNozeichiAddress1.IsOverWrite
            ElseIf Me.ActiveControl.Name.Equals(txtNozeichiAddress2.Name) Then
                txtNozeichiAddress1.IsOverWrite = txtNozeichiAddress2.IsOverWrite
            End If

            '初期データ値をセット
            If ctrl.IsOverWrite = False Then
                SetResultTextData(ctrl, False)
            End If

            '活性制御
            SetEnabled()
            'ファンクション制御
            FunctionControl()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub
    ''' <summary>
    ''' リザルトマスクエディタ上書きチェック時に発生
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ResultMaskedEdit_OverWriteCheckedChanged() Handles _
            txtNozeichiZip.OverWriteCheckedChanged, txtDaihyoshaZip.OverWriteCheckedChanged
        ' Handles only the two zip editors; the lookup button for each zip field is enabled
        ' exactly while that field is in overwrite mode.
        Try
            If Me.overWriteCheckedChangedFlag = False Then
                Return
            End If

            Dim ctrl As Jalnorex.Pap05.Framework.UI.JalnorexResultMaskedEdit = Me.ActiveControl

            '郵便番号→住所反映ボタンの処理
            Select Case ctrl.Name
                Case txtNozeichiZip.Name
                    btnNozeichiAddressFromZip.Enabled = ctrl.IsOverWrite

                Case txtDaihyoshaZip.Name
                    btnDaihyoshaAddressFromZip.Enabled = ctrl.IsOverWrite

            End Select

            '初期データ値をセット
            If Not IsSettingData AndAlso ctrl.IsOverWrite = False Then
                SetResultTextData(ctrl, False)
            End If

            '活性制御
            SetEnabled()
            'ファンクション制御
            FunctionControl()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub
    ''' <summary>
    ''' 電話番号　上書きチェック時に発生
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub JalnorexTelEditor_OverWriteCheckedChanged() Handles txtTel.OverWriteCheckedChanged
        ' The phone field only restores its initial value on switching overwrite off; unlike the
        ' other editors it does not rerun SetEnabled or FunctionControl.
        Try
            If Me.overWriteCheckedChangedFlag = False Then
                Return
            End If

            '初期データ値をセット
            If Not IsSettingData AndAlso txtTel.IsOverWrite = False Then
                SetResultTextData(txtTel, False)
            End If
        Catch ex As System.Exception
            ' Uses a fixed message for this handler instead of the HtsCommon message built by the
            ' other handlers.
            UIUtil.ShowErrorMessage("電話番号の上書切替時にエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 控除額入力時の再計算イベント
    ''' </summary>
    ''' <param name="sender">任意のオブジェクト</param>
    ''' <param name="e">イベントの引数</param>
    ''' <remarks></remarks>
    Private Sub CalcNumericEditor_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtKakuteiHojinZeigaku.Validated _
              , txtKiKampuZeigaku.Validated _
              , txtTochiJotoZeigaku.Validated _
              , txtLeaseTorimodoshiZeigaku.Validated _
              , txtShitoHitokuZeigaku.Validated _
              , txtKojoZeigaku.Validated _
              , txtShotokuKingaku.Validated _
              , txtKurimodoshiKessonKingaku.Validated _
              , txtKiKurimodoshiKingaku.Validated _
              , txtKasoKeiriKojoZeigaku.Validated

        ' Shared by every amount field that feeds the refund calculation; the sender is cast to
        ' the numeric editor that finished validating.
        Try
            Dim numEdit As JalnorexNumericEditor = sender
            ' Modified gates the recalculation, so tabbing through a field without editing it does
            ' not recompute.
            If numEdit.Modified Then
                '「払うべき額」再計算
                CalcBeppyoKampuSeikyu()
                ' Clearing Modified after the recalculation means the next Validated without a new
                ' edit is skipped.
                numEdit.Modified = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 納税地の郵便番号から住所反映ボタン押下時
    ''' </summary>
    ''' <param name="sender">任意のオブジェクト</param>
    ''' <param name="e">イベントの引数</param>
    ''' <remarks></remarks>
    Private Sub btnNozeichiAddressFromZip_Click(sender As Object, e As EventArgs) Handles btnNozeichiAddressFromZip.Click
        Try
            ' Same tax-payment-place group as F6 uses, so the button and the key fill the same two
            ' address lines.
            SetSerchAddressFromZipCode(txtNozeichiZip, txtNozeichiAddress1, txtNozeichiAddress2)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 代表者事項の郵便番号からの住所反映ボタン押下時
    ''' </summary>
    ''' <param name="sender">任意のオブジェクト</param>
    ''' <param name="e">イベントの引数</param>
    ''' <remarks></remarks>
    Private Sub btnDaihyoshaAddressFromZip_Click(sender As Object, e As EventArgs) Handles btnDaihyoshaAddressFromZip.Click
        Try
            SetSerchAddressFromZipCode(txtDaihyoshaZip, txtDaihyoshaAddress1, txtDaihyoshaAddress2)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 振込先入力ボタン押下時
    ''' </summary>
    ''' <param name="sender">任意のオブジェクト</param>
    ''' <param name="e">イベントの引数</param>
    ''' <remarks></remarks>
    Private Sub btnInyo_Click(sender As Object, e As EventArgs) Handles btnInyo.Click
        ' Copies the refund bank details from row 0 of the B010 common data into this page's
        ' transfer controls, replacing whatever is shown.
        Try
            HtsCommon.SetNValue(txtKampuKinyuBankName, B010CommonData.M_HtsB010Common(0).NKampuKinyuBankName)

            ' The combos are set by searching for the stored value and using the index found as
            ' SelectedIndex.
            cboKampuKinyuBankKbn.SelectedIndex = _
                cboKampuKinyuBankKbn.FindObject(B010CommonData.M_HtsB010Common(0).NKampuKinyuBankKbn, -1, _
                                                 GrapeCity.Win.Input.TargetMember.Value)

            HtsCommon.SetNValue(txtKampuKinyuShitenName, B010CommonData.M_HtsB010Common(0).NKampuKinyuShitenName)

            cboKampuKinyuShitenKbn.SelectedIndex = _
                cboKampuKinyuShitenKbn.FindObject(B010CommonData.M_HtsB010Common(0).NKampuKinyuShitenKbn, -1, _
                                                 GrapeCity.Win.Input.TargetMember.Value)

            HtsCommon.SetNValue(txtKampuKinyuYokinName, B010CommonData.M_HtsB010Common(0).NKampuKinyuYokinName)

            HtsCommon.SetNValue(txtKampuKinyuKozaNumber, B010CommonData.M_HtsB010Common(0).NKampuKinyuKozaNumber)

            HtsCommon.SetNValue(txtKampuKinyuYuchoSign, B010CommonData.M_HtsB010Common(0).NKampuKinyuYubinChokinNumberF)

            HtsCommon.SetNValue(txtKampuKinyuYuchoNumber, B010CommonData.M_HtsB010Common(0).NKampuKinyuYubinChokinNumberR)

            HtsCommon.SetNValue(txtKampuKinyuYubinName, B010CommonData.M_HtsB010Common(0).NKampuKinyuYubinName)

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' F5押下イベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsKampuSeikyu_F5KeyDown() Handles Me.F5KeyDown
        ' F5 flips the overwrite state of the focused result editor; a focused control not listed
        ' here is left unchanged.
        Try
            'アクティブコントロールの設定
            Select Case Me.ActiveControl.Name
                Case txtZeimushoName.Name
                    txtZeimushoName.IsOverWrite = (Not txtZeimushoName.IsOverWrite)
                Case txtHojinFurigana.Name
                    txtHojinFurigana.IsOverWrite = (Not txtHojinFurigana.IsOverWrite)
                Case txtHojinName.Name
                    txtHojinName.IsOverWrite = (Not txtHojinName.IsOverWrite)
                Case txtNozeichiZip.Name
                    txtNozeichiZip.IsOverWrite = (Not txtNozeichiZip.IsOverWrite)
                ' Either address line of the tax-payment place flips both lines together, matching
                ' the syncing in the text-editor handler.
                Case txtNozeichiAddress1.Name, txtNozeichiAddress2.Name
                    txtNozeichiAddress1.IsOverWrite = (Not txtNozeichiAddress1.IsOverWrite)
                    txtNozeichiAddress2.IsOverWrite = (Not txtNozeichiAddress2.IsOverWrite)
                Case txtTel.Name
                    txtTel.IsOverWrite = (Not txtTel.IsOverWrite)
                Case txtDaihyoshaFurigana.Name
                    txtDaihyoshaFurigana.IsOverWrite = (Not txtDaihyoshaFurigana.IsOverWrite)
                Case txtDaihyoshaName.Name
                    txtDaihyoshaName.IsOverWrite = (Not txtDaihyoshaName.IsOverWrite)
                Case txtDaihyoshaZip.Name
                    txtDaihyoshaZip.IsOverWrite = (Not txtDaihyoshaZip.IsOverWrite)
                ' Unlike the tax-payment place, the two representative address lines are toggled
                ' separately.
                Case txtDaihyoshaAddress1.Name
                    txtDaihyoshaAddress1.IsOverWrite = (Not txtDaihyoshaAddress1.IsOverWrite)
                Case txtDaihyoshaAddress2.Name
                    txtDaihyoshaAddress2.IsOverWrite = (Not txtDaihyoshaAddress2.IsOverWrite)
                Case txtJigyoShumokuName.Name
                    txtJigyoShumokuName.IsOverWrite = (Not txtJigyoShumokuName.IsOverWrite)
                Case txtJimushoName.Name
                    txtJimushoName.IsOverWrite = (Not txtJimushoName.IsOverWrite)
                Case txtZeirishiName.Name
                    txtZeirishiName.IsOverWrite = (Not txtZeirishiName.IsOverWrite)
            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F5押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    '''<summary>F6キーが押された場合に呼ばれる。</summary>
    Private Sub frmHtsKampuSeikyu_F6KeyDown() Handles Me.F6KeyDown
        ' F6 works on the group that owns the focus: the zip or either address line selects that
        ' group's zip-to-address fill.
        Try
            Select Case Me.ActiveControl.Name
                Case txtNozeichiZip.Name, txtNozeichiAddress1.Name, txtNozeichiAddress2.Name
                    SetSerchAddressFromZipCode(txtNozeichiZip, txtNozeichiAddress1, txtNozeichiAddress2)
                Case txtDaihyoshaZip.Name, txtDaihyoshaAddress1.Name, txtDaihyoshaAddress2.Name
                    SetSerchAddressFromZipCode(txtDaihyoshaZip, txtDaihyoshaAddress1, txtDaihyoshaAddress2)
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F6押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    '''<summary>F7キーが押された場合に呼ばれる。</summary>
    Private Sub frmHtsKampuSeikyu_F7KeyDown() Handles Me.F7KeyDown
        ' F7 takes the same grouping as F6 but calls SetZipCodeAddress for the group's zip and two
        ' address lines.
        Try
            Select Case Me.ActiveControl.Name
                Case txtNozeichiZip.Name, txtNozeichiAddress1.Name, txtNozeichiAddress2.Name
                    SetZipCodeAddress(txtNozeichiZip, txtNozeichiAddress1, txtNozeichiAddress2)
                Case txtDaihyoshaZip.Name, txtDaihyoshaAddress1.Name, txtDaihyoshaAddress2.Name
                    SetZipCodeAddress(txtDaihyoshaZip, txtDaihyoshaAddress1, txtDaihyoshaAddress2)
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F7押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    '''<summary>住所検索ボタンクリック時に呼ばれる。</summary>
    Private Sub btnAddressSearch_Click(sender As Object, e As EventArgs) Handles _
        btnAddressSearch1.Click, btnAddressSearch2.Click

        ' Button 1 belongs to the tax-payment place and button 2 to the representative, each
        ' running the same call as F7 for its group.
        Try
            Dim Sender1 As Jalnorex.Pap05.Framework.UI.JalnorexButton = sender

            Select Case Sender1.Name
                Case btnAddressSearch1.Name
                    SetZipCodeAddress(txtNozeichiZip, txtNozeichiAddress1, txtNozeichiAddress2)
                Case btnAddressSearch2.Name
                    SetZipCodeAddress(txtDaihyoshaZip, txtDaihyoshaAddress1, txtDaihyoshaAddress2)
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("住所検索ボタン押下時にエラーが発生しました。", ex)
        End Try

    End Sub
#End Region

End Class
