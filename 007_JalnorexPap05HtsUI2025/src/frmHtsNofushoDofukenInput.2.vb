' Runs an input page inside a tree-page form. Initialize takes four datasets from
' HtsNofushoOutputData into the page's table fields, sets up the function-key bar and fills the
' process guide label. PageAfterSelect resets the bar, then refills the controls and reruns
' HtsNofushoCalc whenever output data is present. While one of the listed fields has focus, F5 is
' offered to flip that field's overwrite flag, and for some fields F5 also reloads the text from
' the first row of the client info table. F9 calls UpdateBaseData and passes the four table fields
' to the output form, shown as a modal dialog. A change to the principal amount triggers
' recalculation only when the editor reports it as modified.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsNofushoDofukenInput
    Inherits frmHtsTreePageBase2

#Region "入力データ"

#End Region

#Region "初期処理"

    ''' <summary>
    ''' Base initialization runs before the four table fields are taken from HtsNofushoOutputData;
    ''' these fields are what the F9 handler later packs into the report holder. Any exception,
    ''' including one from the guide lookup or font creation, is caught and shown as a fixed
    ''' message, and Initialize then returns normally without rethrowing.
    ''' </summary>
    Public Overrides Sub Initialize(ByVal userContext As UserContextData, ByVal resData As ResultData)
        Try
            MyBase.Initialize(userContext, resData)
            TblCmmKomonsakiInfo = HtsNofushoOutputData.CmmKomonsakiInfoData
            TblHtsB010Common = HtsNofushoOutputData.HtsB010CommonData
            TblHtsBasicInfo = HtsNofushoOutputData.HtsBasicInfoData
            TbHtsJigyoshoInfo = HtsNofushoOutputData.HtsJigyoshoInfoData
            '        ファンクションボタン初期化
            Call InitFunctionButton()
            'FND-QB--STR
            '工程ガイドデータ取得
            Dim logic2 As New HtsFixGuideLogicGW()
            ' The guide data is fetched using this form's Name, and the label text is picked out
            ' of it with the same Name, so both lookups depend on the form keeping that name.
            Dim GuideData As HtsFixGuideData = logic2.GetGuideData(userContext, Me.Name)
            lblKoteiGuide.Text = GuideData.GetGuideinfo(Me.Name)
            'フォント変更
            lblKoteiGuide.Font = New Font(HtsCommon.GetKoteiGuideFontFamily(), HtsCommon.GetKoteiGuideFontSize())
            'FND-QB--END


        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' ボタンの表示を設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitFunctionButton()
        'ボタンの初期化
        Dim uclBaseFunction As JalnorexFunctionControl = CType(UIUtil.FindControl(ParentForm, "uclBaseFunction"), JalnorexFunctionControl)
        ' The function bar is found by name on the parent form, not through a member field. If it
        ' is not found, the cast yields Nothing and the first property assignment throws; both
        ' callers, Initialize and PageAfterSelect, catch that. Only F1, F2, F3, F9, F12, Shift+F1
        ' and Shift+F12 end up enabled with labels. Every other key set here is disabled with
        ' blank text, and F10 and F11 are not touched at all.
        uclBaseFunction.F1Enabled = True
        uclBaseFunction.F1KeyText = "ヘルプ"
        uclBaseFunction.F2Enabled = True
        uclBaseFunction.F2KeyText = "前へ"
        uclBaseFunction.F3Enabled = True
        uclBaseFunction.F3KeyText = "次へ"
        ' F5 starts out disabled. The Enter and Leave handlers below switch it on and off as the
        ' listed fields gain and lose focus, and the F5KeyDown handler acts on whichever field is
        ' focused.
        uclBaseFunction.F4Enabled = False
        uclBaseFunction.F4KeyText = ""
        uclBaseFunction.F5Enabled = False
        uclBaseFunction.F5KeyText = ""
        uclBaseFunction.F6Enabled = False
        uclBaseFunction.F6KeyText = ""
        uclBaseFunction.F7Enabled = False
        uclBaseFunction.F7KeyText = ""
        uclBaseFunction.F8Enabled = False
        uclBaseFunction.F8KeyText = ""
        uclBaseFunction.F9Enabled = True
        uclBaseFunction.F9KeyText = "出力指示"
        uclBaseFunction.F12Enabled = True
        uclBaseFunction.F12KeyText = "終了"
        uclBaseFunction.SF1Enabled = True
        uclBaseFunction.SF1KeyText = "項目ﾍﾙﾌﾟ"
        uclBaseFunction.SF2Enabled = False
        uclBaseFunction.SF2KeyText = ""
        uclBaseFunction.SF3Enabled = False
        uclBaseFunction.SF3KeyText = ""
        uclBaseFunction.SF4Enabled = False
        uclBaseFunction.SF4KeyText = ""
        uclBaseFunction.SF5Enabled = False
        uclBaseFunction.SF5KeyText = ""
        uclBaseFunction.SF6Enabled = False
        uclBaseFunction.SF6KeyText = ""
        uclBaseFunction.SF7Enabled = False
        uclBaseFunction.SF7KeyText = ""
        uclBaseFunction.SF8Enabled = False
        uclBaseFunction.SF8KeyText = ""
        uclBaseFunction.SF9Enabled = False
        uclBaseFunction.SF9KeyText = ""
        uclBaseFunction.SF10Enabled = False
        uclBaseFunction.SF10KeyText = ""
        uclBaseFunction.SF11Enabled = False
        uclBaseFunction.SF11KeyText = ""
        uclBaseFunction.SF12Enabled = True
        uclBaseFunction.SF12KeyText = "全終了"
    End Sub

    ''' <summary>
    ''' 上書きボタンの表示を設定
    ''' </summary>
    ''' <param name="isEnable">可能フラグ</param>
    ''' <remarks></remarks>
    Private Sub SetEnabledF5Key(ByVal isEnable As Boolean)
        ' This path goes through the UclBaseFunction member rather than searching the parent form
        ' as the handlers do. True enables F5 with the overwrite-toggle label; false disables it
        ' and clears its text.
        If isEnable Then
            '受配者用
            Me.UclBaseFunction.F5Enabled = True
            Me.UclBaseFunction.F5KeyText = "上書切替"
        Else
            Me.UclBaseFunction.F5Enabled = False
            Me.UclBaseFunction.F5KeyText = String.Empty
        End If
    End Sub

#End Region

#Region "イベント"

    ''' <summary>
    ''' F5キーイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtNofuNendo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNofushoZeimushoName.Enter, _
                                                                                                   txtNufushoSeiriNumber.Enter, _
                                                                                                   txtAddress2.Enter, _
                                                                                                   txtShimei.Enter, _
                                                                                                   txtFurigana.Enter, _
                                                                                                   txtAddress1.Enter, _
                                                                                                   txtTel.Enter
        Try
            ' Entering any of these seven text fields enables F5 with the overwrite-toggle label.
            ' A press is then handled by F5KeyDown for the focused field. If the bar cannot be
            ' found, the failure is shown as a generic screen error.
            Dim uclBaseFunction As JalnorexFunctionControl = CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)

            uclBaseFunction.F5Enabled = True
            uclBaseFunction.F5KeyText = "上書切替"

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F5キーイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtNofuNendo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNofushoZeimushoName.Leave, _
                                                                                                    txtNufushoSeiriNumber.Leave, _
                                                                                                    txtAddress2.Leave, _
                                                                                                    txtShimei.Leave, _
                                                                                                    txtFurigana.Leave, _
                                                                                                    txtAddress1.Leave, _
                                                                                                    txtTel.Leave
        Try
            Dim uclBaseFunction As JalnorexFunctionControl = CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)

            ' Leaving one of the fields disables F5 and blanks its label again, which returns the
            ' key to the state set by InitFunctionButton.
            uclBaseFunction.F5Enabled = False
            uclBaseFunction.F5KeyText = ""

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' F5キーイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub JalnorexResultNumericEditor_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNofushoHonzeiKingaku.Enter
        Try
            Dim uclBaseFunction As JalnorexFunctionControl = CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)

            ' The numeric amount editor gets the same F5 offer as the text fields. Its Enter event
            ' is wired separately because it is a different control type from the text boxes.
            uclBaseFunction.F5Enabled = True
            uclBaseFunction.F5KeyText = "上書切替"

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F5キーイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub JalnorexResultNumericEditor_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNofushoHonzeiKingaku.Leave
        Try
            Dim uclBaseFunction As JalnorexFunctionControl = CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)
            ' Mirrors the text-field Leave handler for the amount editor: F5 is disabled and its
            ' text cleared.
            uclBaseFunction.F5Enabled = False
            uclBaseFunction.F5KeyText = ""
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    ''' <summary>
    ''' F9キー.KeyDownイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsNofushoDofukenInput_F9KeyDown() Handles Me.F9KeyDown
        Try

            ' UpdateBaseData is called first. After that, the holder is built from the four table
            ' fields assigned in Initialize, and those same four fields are what the output form
            ' receives.
            UpdateBaseData()
            Dim holder As New HtsReportDataHolder
            holder.HtsB010CommonData = TblHtsB010Common
            holder.HtsBasicInfoData = TblHtsBasicInfo
            holder.HtsJigyoshoInfoData = TbHtsJigyoshoInfo
            holder.CmmKomonsakiInfoData = TblCmmKomonsakiInfo
            ' The output form is shown modally with TreeBase and the holder. An exception from the
            ' update or from showing the dialog is reported with a fixed message instead of
            ' propagating.
            FormController.Instance.ShowDialog(New frmHtsNofushoDofukenOutput(), TreeBase, holder)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 納付書データの計算
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtNofushoHonzeiKingaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNofushoHonzeiKingaku.Validated
        '値の更新がされた場合にのみ計算実行
        If txtNofushoHonzeiKingaku.Modified Then
            ' Recalculation runs only when the editor reports Modified. Clearing the flag
            ' afterwards means that a later Validated with no new edit does not recalculate the
            ' same value a second time.
            HtsNofushoCalc()
            '変更フラグをクリア（再度終了⇒編集⇒終了と繰り返し押した場合の対応）
            txtNofushoHonzeiKingaku.Modified = False
        End If
    End Sub

#End Region

#Region "補完処理"

    ''' <summary>
    ''' F5キー.KeyDownイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsNofushoDofukenInput_F5KeyDown() Handles Me.F5KeyDown
        Try
            ' The branches are tested in order, and only the first focused control is acted on.
            ' Each press flips that field's IsOverWrite flag. For the office name, the reference
            ' number, the name and the furigana fields, the text is also reloaded from row 0 of
            ' the client info table on every press, whichever way the flag is flipped. Row 0 must
            ' exist; an empty table throws, and the catch turns that into the generic message.
            Dim tblB010Common As HtsB010CommonData.M_HtsB010CommonDataTable = HtsNofushoOutputData.HtsB010CommonData.M_HtsB010Common
            Dim tblCmmKomonsakiInfo As CmmKomonsakiInfoData.M_CmmKomonsakiInfoDataTable = HtsNofushoOutputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo
            Dim tblHtsBasicInfoData As HtsBasicInfoData.M_HtsBasicInfoDataTable = HtsNofushoOutputData.HtsBasicInfoData.M_HtsBasicInfo
            Dim uclBaseFunction As JalnorexFunctionControl = CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)

            If (txtNofushoZeimushoName.Focused) Then
                'フォーカスが相手先項目の場合           
                txtNofushoZeimushoName.IsOverWrite = Not (txtNofushoZeimushoName.IsOverWrite)
                ' Example: if TeishutsusakiZeimushoName in row 0 is DBNull, the field becomes an
                ' empty string, even when it held typed text before the press.
                If IsDBNull(tblCmmKomonsakiInfo(0).TeishutsusakiZeimushoName) Then
                    txtNofushoZeimushoName.Text = ""
                Else
                    txtNofushoZeimushoName.Text = tblCmmKomonsakiInfo(0).TeishutsusakiZeimushoName 'テーブルの相手先項目の相手先名称をセット 
                End If

            ElseIf (txtNofushoZeimushoNumber.Focused) Then
                'フォーカスが相手先項目の場合           
                txtNofushoZeimushoNumber.IsOverWrite = Not (txtNofushoZeimushoNumber.IsOverWrite)

            ElseIf (txtNufushoSeiriNumber.Focused) Then
                'フォーカスが相手先項目の場合           
                txtNufushoSeiriNumber.IsOverWrite = Not (txtNufushoSeiriNumber.IsOverWrite)
                ' SeiriCode is reloaded into the reference-number field with the same
                ' DBNull-to-empty rule as the office name.
                If IsDBNull(tblCmmKomonsakiInfo(0).SeiriCode) Then
                    txtNufushoSeiriNumber.Text = ""
                Else
                    txtNufushoSeiriNumber.Text = tblCmmKomonsakiInfo(0).SeiriCode 'テーブルの相手先項目の相手先名称をセット 
                End If

            ElseIf (txtAddress1.Focused) Then
                'フォーカスが相手先項目の場合           
                txtAddress1.IsOverWrite = Not (txtAddress1.IsOverWrite)

            ElseIf (txtAddress2.Focused) Then
                'フォーカスが相手先項目の場合           
                txtAddress2.IsOverWrite = Not (txtAddress2.IsOverWrite)

            ElseIf (txtShimei.Focused) Then
                'フォーカスが相手先項目の場合           
                txtShimei.IsOverWrite = Not (txtShimei.IsOverWrite)
                ' KomonsakiName is reloaded into the name field on each press, replacing whatever
                ' the user typed.
                If IsDBNull(tblCmmKomonsakiInfo(0).KomonsakiName) Then
                    txtShimei.Text = ""
                Else
                    txtShimei.Text = tblCmmKomonsakiInfo(0).KomonsakiName 'テーブルの相手先項目の相手先名称をセット 
                End If

            ElseIf (txtFurigana.Focused) Then
                'フォーカスが相手先項目の場合           
                txtFurigana.IsOverWrite = Not (txtFurigana.IsOverWrite)
                ' KomonsakiNameFurigana is reloaded the same way. The remaining branches only flip
                ' the flag and never touch the text.
                If IsDBNull(tblCmmKomonsakiInfo(0).KomonsakiNameFurigana) Then
                    txtFurigana.Text = ""
                Else
                    txtFurigana.Text = tblCmmKomonsakiInfo(0).KomonsakiNameFurigana 'テーブルの相手先項目の相手先名称をセット 
                End If

            ElseIf (txtNofushoHonzeiKingaku.Focused) Then
                'フォーカスが相手先項目の場合           
                txtNofushoHonzeiKingaku.IsOverWrite = Not (txtNofushoHonzeiKingaku.IsOverWrite)
            ElseIf (Me.ActiveControl.Name.Equals(txtTel.Name) = True) Then
                ' The phone field is matched by comparing the active control's name instead of
                ' checking Focused, and pressing F5 here only toggles its flag.
                txtTel.IsOverWrite = Not (txtTel.IsOverWrite)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    'NOFQB--STR
    ''' <summary>
    ''' 画面遷移後処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()
        ' The function bar is reset first, which also disables any F5 left on from a focused
        ' field. SetData and HtsNofushoCalc run only when both the output data and its B010
        ' dataset exist, and AndAlso keeps the second check from reading through Nothing. When
        ' either is missing, the controls keep whatever they held.
        Try
            '        ファンクションボタン初期化
            Call InitFunctionButton()
            'データが存在している場合
            If ((Not HtsNofushoOutputData Is Nothing) AndAlso (Not HtsNofushoOutputData.HtsB010CommonData Is Nothing)) Then
                '画面データ出力
                SetData()
                '値を再表示時計算
                HtsNofushoCalc()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    'NOFQB--END

#End Region

#Region "入力チェック関連"

    ''' <summary>
    ''' Copies the amount columns of row 0 of the B010 table into the numeric editors. Only
    ''' tblB010Common is read; the other two tables are fetched but not used. Row 0 must exist, and
    ''' this method has no Try of its own, so an empty table throws to the caller.
    ''' </summary>
    Private Sub SetDataToSheetkosin()
        Dim tblB010Common As HtsB010CommonData.M_HtsB010CommonDataTable = HtsNofushoOutputData.HtsB010CommonData.M_HtsB010Common
        Dim tblCmmKomonsakiInfo As CmmKomonsakiInfoData.M_CmmKomonsakiInfoDataTable = HtsNofushoOutputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo

        Dim tblHtsBasicInfoData As HtsBasicInfoData.M_HtsBasicInfoDataTable = HtsNofushoOutputData.HtsBasicInfoData.M_HtsBasicInfo


        If Not tblB010Common(0).IsNofushoGokeigakuNull Then
            ' A non-null value is passed through DecimalUtil.CutDecimal with symmetric bounds:
            ' eleven nines (99999999999) for the total and the principal, and thirteen nines for
            ' the four amounts below.
            txtNofushoGokeigaku.Value = DecimalUtil.CutDecimal(tblB010Common(0).NofushoGokeigaku, 99999999999D, -99999999999D)
        Else
            ' A null total or principal is shown as 0. The four amounts below are set to Nothing
            ' instead when null, so they are left without a number rather than showing zero.
            txtNofushoGokeigaku.Value = 0
        End If

        '本税
        If Not tblB010Common(0).IsNofushoHonzeiKingakuNull Then
            ' The principal is the same field whose Validated handler recalculates on user edits.
            ' Setting it here is not such an edit, so recalculation after loading is left to
            ' PageAfterSelect.
            txtNofushoHonzeiKingaku.Value = DecimalUtil.CutDecimal(tblB010Common(0).NofushoHonzeiKingaku, 99999999999D, -99999999999D)
        Else
            txtNofushoHonzeiKingaku.Value = 0
        End If

        If Not tblB010Common(0).IsNofushoJukazeiKingakuNull Then
            ' The surcharge-type amounts from here down all use the thirteen-digit bounds and the
            ' Nothing-on-null rule.
            txtNofushoJukazeiKingaku.Value = DecimalUtil.CutDecimal(tblB010Common(0).NofushoJukazeiKingaku, 9999999999999D, -9999999999999D)
        Else
            txtNofushoJukazeiKingaku.Value = Nothing
        End If
        If Not tblB010Common(0).IsNofushoKasanzeiZeigakuNull Then
            txtNofushoKasanzeiZeigaku.Value = DecimalUtil.CutDecimal(tblB010Common(0).NofushoKasanzeiZeigaku, 9999999999999D, -9999999999999D)
        Else
            txtNofushoKasanzeiZeigaku.Value = Nothing
        End If
        If Not tblB010Common(0).IsNofushoRishigakuNull Then
            txtNofushoRishigaku.Value = DecimalUtil.CutDecimal(tblB010Common(0).NofushoRishigaku, 9999999999999D, -9999999999999D)
        Else
            txtNofushoRishigaku.Value = Nothing
        End If
        If Not tblB010Common(0).IsNofushoEntaigakuNull Then
            txtNofushoEntaigaku.Value = DecimalUtil.CutDecimal(tblB010Common(0).NofushoEntaigaku, 9999999999999D, -9999999999999D)
        Else
            txtNofushoEntaigaku.Value = Nothing
        End If
        If Not tblB010Common(0).IsNofushoEntaigakuNull Then
            txtNofushoEntaigaku.Value = DecimalUtil.CutDecimal(tblB010Common(0).NofushoEntaigaku, 9999999999999D, -9999999999999D)
        Else
            txtNofushoEntaigaku.Value = Nothing
        End If

    End Sub


#End Region

End Class
