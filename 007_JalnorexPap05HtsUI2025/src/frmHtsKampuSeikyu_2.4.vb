' Drives one page of a tree-page form that edits the Kampu Seikyu part of an
' HtsShinkokushoInputData held by the base class. On entry, PageAfterSelect fills the controls and
' sets the zip-search buttons. On leaving, PageBeforeSelect runs PageCheck, and PageSave copies
' the controls back only when that check finds no error. Result editors carry an override switch
' that F5 or the switch itself toggles; turning it off re-applies result data through
' SetResultTextData. Edited numeric fields trigger CalcBeppyoKampuSeikyu, and address fields can
' be filled from the zip through buttons or F6/F7, while the overWriteCheckedChangedFlag field
' gates every override handler.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library.Attribute

Partial Public Class frmHtsKampuSeikyu_2
	Inherits frmHtsTreePageBase

#Region "プロパティ"

    ''' <summary>
    ''' Casts the base page's HtsData to the input type. CType throws if the object is of another
    ''' type and gives Nothing if HtsData is Nothing, so the properties below fail on Nothing and
    ''' callers test ShinkokushoInputData first.
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            Return CType(MyBase.HtsData, HtsShinkokushoInputData)
        End Get
    End Property

    '共通項目
    Private ReadOnly Property KomonsakiInfoData() As CmmKomonsakiInfoData
        Get
            Return ShinkokushoInputData.CmmKomonsakiInfoData
        End Get
    End Property

    '共通項目
    Private ReadOnly Property BasicInfoData() As HtsBasicInfoData
        Get
            Return ShinkokushoInputData.HtsBasicInfoData
        End Get
    End Property

    '申告ヘッダー
    Private Property B010CommonData() As HtsB010CommonData
        Get
            ' Reads and writes go straight through to the object held by ShinkokushoInputData; the
            ' setter replaces it there rather than in a field of this form.
            Return ShinkokushoInputData.HtsB010CommonData
        End Get
        Set(ByVal value As HtsB010CommonData)
            ShinkokushoInputData.HtsB010CommonData = value
        End Set
    End Property

    '還付請求書
    Private Property KampuSeikyushoData() As HtsKampuSeikyushoData
        Get
            ' Like B010CommonData, this reads and writes the object stored on the current input
            ' data.
            Return ShinkokushoInputData.HtsKampuSeikyushoData
        End Get
        Set(ByVal value As HtsKampuSeikyushoData)
            ShinkokushoInputData.HtsKampuSeikyushoData = value
        End Set
    End Property

    '郵便番号データ
    Private ReadOnly Property ZipCodeData() As CmmZipCodeData
        Get
            Return ShinkokushoInputData.CmmZipCodeData
        End Get
    End Property

#End Region 'プロパティ

#Region "オーバーライドメソッド"

    ''' <summary>
    ''' 画面の入力内容を退避します。
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean
        ' The screen is read back only when input data exists, with GetData running before
        ' CalcControlKampuSeikyu. Exceptions are shown in a message box instead of being thrown to
        ' the caller.
        Try
            'データがある場合は画面の入力内容を取得する
            If ShinkokushoInputData Is Nothing = False Then
                GetData()

                'HTS-183 還付請求書の金額情報を画面から取得して設定する。
                CalcControlKampuSeikyu()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    ''' <summary>
    ''' 画面のバリデートを行います。
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageCheck() As Boolean
        ' True from this method means an error was found. An error from the base check is returned
        ' at once, without running the date checks below.
        If MyBase.PageCheck = True Then
            Return True
        End If

        ' Both error marks are cleared first, so a range that has become valid loses the marks
        ' left by an earlier failed check.
        Me.txtKampuJigyoNendoFrom.ClearError()
        Me.txtKampuJigyoNendoTo.ClearError()

        '●From・Toのどちらか一方のみ入力されている場合
        If Me.txtKampuJigyoNendoFrom.DBValue Is DBNull.Value Xor Me.txtKampuJigyoNendoTo.DBValue Is DBNull.Value Then
            '●Fromが未入力の場合
            If Me.txtKampuJigyoNendoFrom.DBValue Is DBNull.Value Then
                ' Reached when exactly one of From and To is empty (the Xor above) and it is From:
                ' only From is marked and focused.
                Me.txtKampuJigyoNendoFrom.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Hts_Err_Date")
                Me.txtKampuJigyoNendoFrom.Select()
                Return True
            End If
            ' Otherwise To is the empty one; for example From filled and To blank marks only To,
            ' shows the same date message and returns True.
            Me.txtKampuJigyoNendoTo.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Hts_Err_Date")
            Me.txtKampuJigyoNendoTo.Select()
            Return True
        End If

        '●From・To両方入力されている場合
        If txtKampuJigyoNendoFrom.DBValue Is DBNull.Value = False _
        AndAlso txtKampuJigyoNendoTo.DBValue Is DBNull.Value = False _
        AndAlso txtKampuJigyoNendoTo.Value < txtKampuJigyoNendoFrom.Value Then
            ' Both filled with To earlier than From marks both fields but focuses From; equal
            ' values pass. When no case matches, the function ends without Return and so yields
            ' the Boolean default False, meaning no error.
            Me.txtKampuJigyoNendoFrom.SetError()
            Me.txtKampuJigyoNendoTo.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Hts_Err_Date")
            Me.txtKampuJigyoNendoFrom.Select()
            Return True
        End If
    End Function

    ''' <summary>
    ''' ページ遷移する前に処理を行います。
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' PageCheck runs before PageSave, so input that fails the date checks is never copied into
        ' the data. On an error this returns True, the same value PageCheck uses, and skips the
        ' save. F9 is disabled here and enabled again by PageAfterSelect.
        Try
            'HTS-236
            If PageCheck() Then
                Return True
            Else
                Me.PageSave()
                Me.SetF9KeyDisable()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    ''' <summary>
    ''' 選択したページになったときに処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()
        ' isOverWriteFirstSet is reset on every entry to the page, before any data is set.
        Try
            '初回処理フラグの設定
            Me.isOverWriteFirstSet = False

            'データ設定
            If Me.ShinkokushoInputData Is Nothing = False Then

                'HTS-76 制限チェックを許可モードに設定
                HtsCommon.CalcHtsAllNoLimitCheck(Me.UserContext, Me.ShinkokushoInputData)

                ' CalcHtsAllNoLimitCheck runs on the whole input data before SetData fills the
                ' controls from it.
                Me.SetData()

                ' The two zip-search button states are assigned after SetEnabled, so these values
                ' are the ones that remain for those buttons. Both read row 0 of M_HtsB010Common,
                ' which must have at least one row.
                Me.SetEnabled()
                '[HTS-95]国税「納税地」が「郵便番号から検索可」の場合は納税地の住所検索ボタンを押下可
                Me.btnNozeichiAddressFromZip.Enabled = Me.B010CommonData.M_HtsB010Common(0).NozeichiZipCodeKbn
                '[HTS-95]国税「法人の場合の代表者の住所」が「郵便番号から検索可」の場合は代表者の住所検索ボタンを押下可
                Me.btnDaihyoshaAddressFromZip.Enabled = Me.B010CommonData.M_HtsB010Common(0).DaihyoshaZipCodeKbn
            End If

            ' Runs even when there is no input data, undoing the SetF9KeyDisable done when the
            ' page was left.
            Me.SetF9KeyEnable()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


#End Region 'オーバーライドメソッド

#Region "イベント"

    ''' <summary>
    ''' フォームのLoadイベントを定義します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MyLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With no basic-info rows the handler exits and the panels and labels keep their designer
        ' settings.
        Try
            '初期表示時に申告書データがなかったらなにもしない
            If BasicInfoData.M_HtsBasicInfo.Count = 0 Then Exit Sub
            ' A FromJigyoNendo on or before the fixed cutoff shows the old panels; any later value
            ' hides them and replaces two label texts. The comparison is inclusive, so a start
            ' exactly on the cutoff still takes the old layout.
            If UserContext.Komonsaki.FromJigyoNendo <= DateValue("2022/03/31") Then
                pnlZeihoOld.Visible = True
                pnlChushakuOld.Visible = True
            Else
                pnlZeihoOld.Visible = False
                pnlChushakuOld.Visible = False
                lblLeaseTorimodoshiZeigaku.Text = "税額控除超過額相当額等の加算額"
                lblRenketsuSeiriNumber.Text = "※通算グループ整理番号"
            End If
        Catch ex As Exception
            'ロード時の処理でエラーが発生しました。
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' JalnorexResultEditor (5種類)の総称を定義します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtResultEditor_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles txtZeimushoName.Enter, txtHojinName.Enter, txtJigyoShumokuName.Enter, txtDaihyoshaAddress2.Enter, txtDaihyoshaAddress1.Enter, _
    txtDaihyoshaZip.Enter, txtDaihyoshaName.Enter, txtDaihyoshaFurigana.Enter, txtNozeichiAddress2.Enter, txtNozeichiAddress1.Enter, txtNozeichiZip.Enter, txtHojinFurigana.Enter, _
    txtZeirishiName.Enter, txtTel.Enter, txtJimushoName.Enter
        ' Entering any listed result editor offers F5 as the override toggle handled by
        ' MyF5KeyDown; FunctionControl is called after F5 is set up.
        Try
            UclBaseFunction.F5Enabled = True                                                  'F5キー有効化
            UclBaseFunction.F5KeyText = "上書切替"
            FunctionControl()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' JalnorexResultEditor (5種類)の総称を定義します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtResultEditor_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles txtZeimushoName.Leave, txtHojinName.Leave, txtJigyoShumokuName.Leave, txtDaihyoshaAddress2.Leave, txtDaihyoshaAddress1.Leave, txtDaihyoshaZip.Leave, _
    txtDaihyoshaName.Leave, txtDaihyoshaFurigana.Leave, txtNozeichiAddress2.Leave, txtNozeichiAddress1.Leave, txtNozeichiZip.Leave, txtHojinFurigana.Leave, txtZeirishiName.Leave, _
    txtTel.Leave, txtJimushoName.Leave
        Try
            'テキストボックスからフォーカスが外れると、上書切替を行えなくする。
            UclBaseFunction.F5Enabled = False                                                 'F5キー無効化
            ' F6 and F7 are turned off here as well even though Enter sets only F5, so no function
            ' key stays enabled for a field once focus leaves it.
            UclBaseFunction.F5KeyText = ""
            UclBaseFunction.F6Enabled = False
            UclBaseFunction.F6KeyText = String.Empty
            UclBaseFunction.F7Enabled = False
            UclBaseFunction.F7KeyText = String.Empty

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' JalnorexResultEditor (5種類)の総称を定義します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtResultEditor_OverWriteCheckedChanged() Handles _
        txtZeimushoName.OverWriteCheckedChanged, txtHojinName.OverWriteCheckedChanged, txtJigyoShumokuName.OverWriteCheckedChanged, _
        txtDaihyoshaAddress2.OverWriteCheckedChanged, txtDaihyoshaAddress1.OverWriteCheckedChanged, txtDaihyoshaName.OverWriteCheckedChanged, _
        txtDaihyoshaFurigana.OverWriteCheckedChanged, txtNozeichiAddress2.OverWriteCheckedChanged, txtNozeichiAddress1.OverWriteCheckedChanged, txtHojinFurigana.OverWriteCheckedChanged, _
        txtZeirishiName.OverWriteCheckedChanged, txtJimushoName.OverWriteCheckedChanged
        ' Handles override changes for the text editors; the zip fields and the phone field have
        ' their own handlers below. While overWriteCheckedChangedFlag is False the change is
        ' ignored entirely, address pairing included.
        Try
            '上書き許可フラグがFalseであればイベントを抜ける
            If Me.overWriteCheckedChangedFlag = False Then Exit Sub

            Dim target As JalnorexResultTextEditor
            ' No sender is passed, so the control whose switch changed is taken to be
            ' ActiveControl; a focused control of another type makes CType throw, which the Catch
            ' below reports.
            target = CType(Me.ActiveControl, JalnorexResultTextEditor)
            ' The two Nozeichi address lines share one override state: a change to either is
            ' copied to the other.
            If Me.ActiveControl.Name.Equals(Me.txtNozeichiAddress1.Name) = True Then
                Me.txtNozeichiAddress2.IsOverWrite = Me.txtNozeichiAddress1.IsOverWrite
            ElseIf Me.ActiveControl.Name.Equals(Me.txtNozeichiAddress2.Name) = True Then
                Me.txtNozeichiAddress1.IsOverWrite = Me.txtNozeichiAddress2.IsOverWrite
            End If


            ' Turning the override off re-applies the result data to the field through
            ' SetResultTextData; turning it on leaves the typed text as it is. SetEnabled and
            ' FunctionControl run in both cases.
            If target.IsOverWrite = False Then SetResultTextData(CType(target, JalnorexControlBase), False) 'NOTE 0017
            SetEnabled()

            FunctionControl()

        Catch ex As Exception
            '上書切替時にエラーが発生しました。
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' 郵便番号のMaskedEditを対象として定義します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ResultMaskedEdit_OverWriteCheckedChanged() Handles txtNozeichiZip.OverWriteCheckedChanged, txtDaihyoshaZip.OverWriteCheckedChanged
        Dim target As JalnorexResultMaskedEdit
        Try
            '上書き許可フラグがFalseであればイベントを抜ける
            If Me.overWriteCheckedChangedFlag = False Then Exit Sub

            ' As in the text-editor handler, the changed control is taken from ActiveControl.
            target = CType(Me.ActiveControl, JalnorexResultMaskedEdit)
            '[HTS-112] 上書切替時にコントロールの使用可能設定を行う
            Select Case target.Name
                ' Each zip field's search button follows its override state: on enables the
                ' button, off disables it.
                Case Me.txtNozeichiZip.Name
                    Me.btnNozeichiAddressFromZip.Enabled = target.IsOverWrite
                Case Me.txtDaihyoshaZip.Name
                    Me.btnDaihyoshaAddressFromZip.Enabled = target.IsOverWrite
            End Select

            ' Unlike the text-editor handler, result data is not re-applied while IsSettingData is
            ' True, so switches flipped during data setting do not trigger it.
            If Me.IsSettingData = False AndAlso target.IsOverWrite = False Then SetResultTextData(CType(target, JalnorexControlBase), False)  'NOTE 0013
            SetEnabled()

            FunctionControl()

        Catch ex As Exception
            '上書切替時にエラーが発生しました。
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' JalnorexTelTextBoxの上書スイッチ変更時のデータ設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub JalnorexTelEditor_OverWriteCheckedChanged() Handles txtTel.OverWriteCheckedChanged
        ' The phone field uses the same flag and IsSettingData guards as the zip handler but calls
        ' neither SetEnabled nor FunctionControl, and its error message is fixed text rather than
        ' one built from the exception.
        Try
            '上書き許可フラグがFalseであればイベントを抜ける
            If Me.overWriteCheckedChangedFlag = False Then Exit Sub

            '初回設定時は上書きから外れる処理を呼ばない
            If (Me.IsSettingData = False) Then
                If Me.txtTel.IsOverWrite = False Then
                    SetResultTextData(Me.txtTel, False)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("電話番号の上書切替時にエラーが発生しました。", ex, MessageBoxButtons.OK)

        End Try
    End Sub

    ''' <summary>
    ''' 計算項目コントロールトリガー
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcNumericEditor_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKiKampuZeigaku.Validated, _
txtLeaseTorimodoshiZeigaku.Validated, txtTochiJotoZeigaku.Validated, txtKakuteiHojinZeigaku.Validated, txtKojoZeigaku.Validated, _
txtShitoHitokuZeigaku.Validated, txtKiKurimodoshiKingaku.Validated, txtShotokuKingaku.Validated, txtKurimodoshiKessonKingaku.Validated, _
txtKasoKeiriKojoZeigaku.Validated
        Try
            ' Only a real edit triggers the recalculation, and clearing Modified afterwards stops
            ' a later validation of the unchanged field from running CalcBeppyoKampuSeikyu again.
            ' If the calculation throws, Modified stays True, so the next validation tries again.
            Dim target As JalnorexNumericEditor = CType(sender, JalnorexNumericEditor)

            If target.Modified = True Then
                '算出処理実行
                CalcBeppyoKampuSeikyu()

                'テキストが編集された設定を解除
                target.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    '納税地郵便番号から住所検索処理　納税地郵便番号から住所を取得
    Private Sub btnNozeichiAddressFromZip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNozeichiAddressFromZip.Click
        Try
            ' Uses the Nozeichi zip to fill both Nozeichi address lines; F6 with focus on any of
            ' those three fields does the same.
            Me.SetSerchAddressFromZipCode(Me.txtNozeichiZip, Me.txtNozeichiAddress1, Me.txtNozeichiAddress2)
        Catch ex As Exception
            '納税地郵便番号から住所検索処理　住所検索処理時にエラーが発生しました。
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    '代表者郵便番号から住所検索処理　代表者郵便番号から住所を取得
    Private Sub btnDaihyoshaAddressFromZip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDaihyoshaAddressFromZip.Click
        Try
            ' Same lookup for the Daihyosha zip and its two address lines.
            Me.SetSerchAddressFromZipCode(Me.txtDaihyoshaZip, Me.txtDaihyoshaAddress1, Me.txtDaihyoshaAddress2)
        Catch ex As Exception
            '代表者郵便番号から住所検索処理　住所検索処理時にエラーが発生しました。
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    '還付を受けようとする金融機関等の登録情報を引用する
    Private Sub btnInyo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnInyo.Click
        ' Copies the bank details stored on row 0 of M_HtsB010Common into the Kampu fields,
        ' replacing whatever was typed. Text fields go through HtsCommon.SetNValue, the two code
        ' combos are selected with FindObject matching the stored value on the Value member, and
        ' the deposit type is set as plain text.
        Try
            '銀行名
            HtsCommon.SetNValue(Me.txtKampuKinyuBankName, Me.B010CommonData.M_HtsB010Common(0).NKampuKinyuBankName)
            '銀行コード
            Me.cboKampuKinyuBankKbn.SelectedIndex = cboKampuKinyuBankKbn.FindObject(Me.B010CommonData.M_HtsB010Common(0).NKampuKinyuBankKbn, -1, GrapeCity.Win.Input.TargetMember.Value)
            '支店名
            HtsCommon.SetNValue(Me.txtKampuKinyuShitenName, Me.B010CommonData.M_HtsB010Common(0).NKampuKinyuShitenName)
            '支店コード
            Me.cboKampuKinyuShitenKbn.SelectedIndex = cboKampuKinyuShitenKbn.FindObject(Me.B010CommonData.M_HtsB010Common(0).NKampuKinyuShitenKbn, -1, GrapeCity.Win.Input.TargetMember.Value)
            '預金区分
            Me.cboKampuKinyuYokinName.Text = Me.B010CommonData.M_HtsB010Common(0).KampuKinyuYokinName
            '口座番号
            HtsCommon.SetNValue(Me.txtKampuKinyuKozaNumber, Me.B010CommonData.M_HtsB010Common(0).NKampuKinyuKozaNumber)
            '郵便貯金通帳の記号
            HtsCommon.SetNValue(Me.txtKampuKinyuYuchoSign, Me.B010CommonData.M_HtsB010Common(0).NKampuKinyuYubinChokinNumberF)
            '郵便貯金通帳の番号
            HtsCommon.SetNValue(Me.txtKampuKinyuYuchoNumber, Me.B010CommonData.M_HtsB010Common(0).NKampuKinyuYubinChokinNumberR)
            '郵便局名
            HtsCommon.SetNValue(Me.txtKampuKinyuYubinName, Me.B010CommonData.M_HtsB010Common(0).NKampuKinyuYubinName)

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    '''「F5上書切替」押下時のデータ設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MyF5KeyDown() Handles Me.F5KeyDown
        Try
            ' The focused control decides which override flips; focus on any control not listed
            ' does nothing.
            Select Case Me.ActiveControl.Name
                Case Me.txtZeimushoName.Name
                    Me.txtZeimushoName.IsOverWrite = Not Me.txtZeimushoName.IsOverWrite
                Case Me.txtHojinFurigana.Name
                    Me.txtHojinFurigana.IsOverWrite = Not Me.txtHojinFurigana.IsOverWrite
                Case Me.txtHojinName.Name
                    Me.txtHojinName.IsOverWrite = Not Me.txtHojinName.IsOverWrite
                Case Me.txtNozeichiZip.Name
                    Me.txtNozeichiZip.IsOverWrite = Not Me.txtNozeichiZip.IsOverWrite
                ' Focus on either Nozeichi address line flips the overrides of both lines, keeping
                ' the pair together.
                Case Me.txtNozeichiAddress1.Name, Me.txtNozeichiAddress2.Name
                    Me.txtNozeichiAddress1.IsOverWrite = Not Me.txtNozeichiAddress1.IsOverWrite
                    Me.txtNozeichiAddress2.IsOverWrite = Not Me.txtNozeichiAddress2.IsOverWrite
                Case Me.txtTel.Name
                    Me.txtTel.IsOverWrite = Not Me.txtTel.IsOverWrite
                Case Me.txtDaihyoshaFurigana.Name
                    Me.txtDaihyoshaFurigana.IsOverWrite = Not Me.txtDaihyoshaFurigana.IsOverWrite
                Case Me.txtDaihyoshaName.Name
                    Me.txtDaihyoshaName.IsOverWrite = Not Me.txtDaihyoshaName.IsOverWrite
                Case Me.txtDaihyoshaZip.Name
                    Me.txtDaihyoshaZip.IsOverWrite = Not Me.txtDaihyoshaZip.IsOverWrite
                Case Me.txtDaihyoshaAddress1.Name
                    Me.txtDaihyoshaAddress1.IsOverWrite = Not Me.txtDaihyoshaAddress1.IsOverWrite
                Case Me.txtDaihyoshaAddress2.Name
                    Me.txtDaihyoshaAddress2.IsOverWrite = Not Me.txtDaihyoshaAddress2.IsOverWrite
                Case Me.txtJigyoShumokuName.Name
                    Me.txtJigyoShumokuName.IsOverWrite = Not Me.txtJigyoShumokuName.IsOverWrite
                Case Me.txtJimushoName.Name
                    Me.txtJimushoName.IsOverWrite = Not Me.txtJimushoName.IsOverWrite
                Case Me.txtZeirishiName.Name
                    Me.txtZeirishiName.IsOverWrite = Not Me.txtZeirishiName.IsOverWrite
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F5押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK)
        End Try
    End Sub

    ''' <summary>
    ''' F6（住所検索）が押下されたときの処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MyF6KeyDown() Handles Me.F6KeyDown
        Try
            ' F6 and the two zip-search buttons call SetSerchAddressFromZipCode, while F7 and
            ' btnAddressSearch1/2 call SetZipCodeAddress; focus on the zip field or either address
            ' line picks the Nozeichi or Daihyosha group.
            Select Case Me.ActiveControl.Name
                Case Me.txtNozeichiZip.Name, Me.txtNozeichiAddress1.Name, Me.txtNozeichiAddress2.Name
                    Me.SetSerchAddressFromZipCode(Me.txtNozeichiZip, Me.txtNozeichiAddress1, Me.txtNozeichiAddress2)
                Case Me.txtDaihyoshaZip.Name, Me.txtDaihyoshaAddress1.Name, Me.txtDaihyoshaAddress2.Name
                    Me.SetSerchAddressFromZipCode(Me.txtDaihyoshaZip, Me.txtDaihyoshaAddress1, Me.txtDaihyoshaAddress2)
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F6押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK)
        End Try
    End Sub
    ''' <summary>
    ''' F7（郵便番号で住所検索）が押下されたときの処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MyF7KeyDown() Handles Me.F7KeyDown
        Try
            ' Same grouping by focused control as F6, but calls SetZipCodeAddress.
            Select Case Me.ActiveControl.Name
                Case Me.txtNozeichiZip.Name, Me.txtNozeichiAddress1.Name, Me.txtNozeichiAddress2.Name
                    Me.SetZipCodeAddress(Me.txtNozeichiZip, Me.txtNozeichiAddress1, Me.txtNozeichiAddress2)
                Case Me.txtDaihyoshaZip.Name, Me.txtDaihyoshaAddress1.Name, Me.txtDaihyoshaAddress2.Name
                    Me.SetZipCodeAddress(Me.txtDaihyoshaZip, Me.txtDaihyoshaAddress1, Me.txtDaihyoshaAddress2)
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F7押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK)
        End Try
    End Sub

    ''' <summary>
    ''' 住所検索が押下されたときの処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnAddressSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddressSearch2.Click, btnAddressSearch1.Click
        Try
            Dim target As JalnorexButton
            ' Both buttons share this handler, so sender is cast and its name picks the group:
            ' btnAddressSearch1 serves the Nozeichi fields and btnAddressSearch2 the Daihyosha
            ' fields.
            target = CType(sender, JalnorexButton)
            Select Case target.Name
                Case Me.btnAddressSearch1.Name 'NOTE 0003
                    Me.SetZipCodeAddress(Me.txtNozeichiZip, Me.txtNozeichiAddress1, Me.txtNozeichiAddress2)
                Case Me.btnAddressSearch2.Name
                    Me.SetZipCodeAddress(Me.txtDaihyoshaZip, Me.txtDaihyoshaAddress1, Me.txtDaihyoshaAddress2)
            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage("住所検索ボタン押下時にエラーが発生しました。", ex, MessageBoxButtons.OK)

        End Try
    End Sub

#End Region 'イベント

End Class
