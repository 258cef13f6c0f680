' Lets the user review and edit one local corporate tax payment slip page inside a tree-based
' input form. Controls are filled from, and written back to, the first row of tables held in the
' shared HtsNofushoOutputData. Each time the page is selected, the function keys are reset and
' NofushoCalc sends that data through the calculation gateway, then SetData refills the controls.
' Leaving the page runs PageCheck on the period dates before PageSave copies the controls back. F9
' also copies the controls back, then opens the output dialog with the same data sets. For several
' fields, a Kbn flag mirrored in each box's IsOverWrite chooses between a saved slip value and one
' taken from the client's basic information.
#Region " Imports "

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Framework.Report.Engine

#End Region

Partial Public Class frmHtsNofushoChihoHojinZeiInput
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase2

#Region " Variables "

#End Region

#Region " F9キー押下時の処理 "

    ''' <summary>
    ''' F9キー押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsNofushoChihoHojinZeiInput_F9KeyDown() Handles Me.F9KeyDown
        ' GetData runs first so the shared rows hold the current control values before they are
        ' handed to the output dialog.
        Try
            'データ取得
            GetData()

            '出力指示呼出
            Dim data = New HtsReportDataHolder()
            ' The holder gets the same data set objects held by HtsNofushoOutputData, not a
            ' separate snapshot built here.
            data.HtsB010CommonData = HtsNofushoOutputData.HtsB010CommonData
            data.HtsBasicInfoData = HtsNofushoOutputData.HtsBasicInfoData

            '事業所情報の追加
            data.HtsJigyoshoInfoData = HtsNofushoOutputData.HtsJigyoshoInfoData

            '顧問先基本情報の追加
            data.CmmKomonsakiInfoData = HtsNofushoOutputData.CmmKomonsakiInfoData
            ' The output dialog receives TreeBase along with the holder.
            FormController.Instance.ShowDialog(New frmHtsNofushoDofukenOutput, TreeBase, data)
        Catch ex As Exception
            ' Any exception is caught here, whether from GetData, building the holder or the
            ' dialog. A fixed message is shown and the exception is not rethrown.
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。")
        End Try

    End Sub

#End Region

#Region " コンテキストデータの設定 "

    ''' <summary>
    ''' コンテキストデータの設定
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="resData">電卓データ</param>
    ''' <remarks></remarks>
    Public Overrides Sub Initialize(ByVal userContext As Framework.Data.UserContextData, ByVal resData As Framework.Data.ResultData)
        ' MyBase.Initialize must run first, because the guide lookup below passes userContext and
        ' relies on the base setup.
        Try
            'コンテキストデータの設定
            MyBase.Initialize(userContext, resData)

            'ガイド情報の取得
            Dim data As HtsFixGuideData = New HtsFixGuideLogicGW().GetGuideData(userContext, Me.Name)
            ' The guide text is keyed on this form's Name both when fetched and when read. The
            ' font family and size come from base-class members.
            lblKoteiGuide.Text = data.GetGuideinfo(Me.Name)
            lblKoteiGuide.Font = New System.Drawing.Font(GetKoteiGuideFontFamily, GetKoteiGuideFontSize)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。")
        End Try
    End Sub

#End Region

#Region " 他ページへ移動しようとする時の処理 "

    ''' <summary>
    ''' 他ページへ移動しようとする時の処理
    ''' </summary>
    ''' <returns>キャンセルフラグ</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' Returns a cancel flag. True keeps the user on this page when PageCheck fails. Otherwise
        ' the controls are saved into the shared rows and False lets navigation proceed.
        Try

            If Not PageCheck() Then
                Return True
            End If

            ' The return value of PageSave is not used. Only its side effect of copying controls
            ' into the rows matters here.
            Call PageSave()

            Return False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。")
        End Try
    End Function

#End Region

#Region " 該当のページに移動した時の処理 "

    ''' <summary>
    ''' 該当のページに移動した時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()
        ' Runs on every selection of the page, so the key layout is reapplied even if another page
        ' changed it.
        Try
            Call InitFunctionButton()
            ' True makes NofushoCalc skip GetData. The calculation then uses the shared data as
            ' other pages left it, rather than this page's possibly stale controls, and SetData
            ' refreshes the controls afterwards.
            NofushoCalc(True)    '#10079
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。")
        End Try
    End Sub


#End Region

#Region " ページ切り替え時のチェック処理 "

    ''' <summary>
    ''' ページ切り替え時のチェック処理
    ''' </summary>
    ''' <returns>エラー判定</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageCheck() As Boolean
        'チェック

        ' The base check returns True on an error, this page False: an error keeps the page.
        If MyBase.PageCheck() Then
            ' A failure in the base checks fails this page before the period dates are examined.
            Return False
        End If

        'マスク空白対応
        If txtChihoNofushoToNoki.DBValue Is DBNull.Value Xor txtChihoNofushoFromNoki.DBValue Is DBNull.Value Then
            '期間が未入力の場合
            If txtChihoNofushoToNoki.DBValue Is DBNull.Value Then
                ' This branch is reached only when exactly one period end is blank (Xor). For
                ' example, From filled and To blank marks and focuses To. When both are blank,
                ' neither this check nor the next one fails.
                txtChihoNofushoToNoki.SetError()
                txtChihoNofushoToNoki.Focus()
            Else
                txtChihoNofushoFromNoki.SetError()
                txtChihoNofushoFromNoki.Focus()
            End If

            '警告エラー
            UIUtil.ShowMessage(UserContext, "Hts_Err_Date")
            ' The page stays invalid without clearing marks. Error marks from an earlier pass stay
            ' until a later pass succeeds.
            Return False
        End If

        ' With both dates present, a To value earlier than From marks both boxes and puts focus on
        ' From. Equal dates pass.
        If txtChihoNofushoToNoki.DBValue IsNot DBNull.Value AndAlso txtChihoNofushoFromNoki.DBValue IsNot DBNull.Value AndAlso _
            txtChihoNofushoToNoki.Value < txtChihoNofushoFromNoki.Value Then
            txtChihoNofushoToNoki.SetError()
            txtChihoNofushoFromNoki.SetError()
            txtChihoNofushoFromNoki.Focus()
            UIUtil.ShowMessage(UserContext, "Hts_Err_Date")
            Return False
        End If
        ' Marks are cleared only after both checks pass, which removes marks left by an earlier
        ' failed check.
        txtChihoNofushoToNoki.ClearError()
        txtChihoNofushoFromNoki.ClearError()

        ' True means the page is valid, the opposite sense of the base check handled above.
        Return True

    End Function

#End Region

#Region " ページ切り替え時の保存処理 "

    ''' <summary>
    ''' ページ切り替え時の保存処理
    ''' </summary>
    ''' <returns>キャンセルフラグ</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean

        ' Only copies controls into the shared rows. With no Return statement, the function yields
        ' the Boolean default, False.
        GetData()

    End Function

#End Region

#Region " ファンクションキーボタン活性非活性制御 "

    ''' <summary>
    ''' ファンクションキーボタン活性非活性制御
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitFunctionButton()
        ' Fixed key layout. Only F1, F2, F3, F9, F12, SF1 and SF12 are enabled, and F9 is labelled
        ' for the output dialog opened by the F9 handler.
        UclBaseFunction.F1Enabled = True
        UclBaseFunction.F1KeyText = "ヘルプ"
        UclBaseFunction.F2Enabled = True
        UclBaseFunction.F2KeyText = "前へ"
        UclBaseFunction.F3Enabled = True
        UclBaseFunction.F3KeyText = "次へ"
        UclBaseFunction.F4Enabled = False
        UclBaseFunction.F4KeyText = ""
        UclBaseFunction.F5Enabled = False
        UclBaseFunction.F5KeyText = ""
        UclBaseFunction.F6Enabled = False
        UclBaseFunction.F6KeyText = ""
        UclBaseFunction.F7Enabled = False
        UclBaseFunction.F7KeyText = ""
        UclBaseFunction.F8Enabled = False
        UclBaseFunction.F8KeyText = ""
        UclBaseFunction.F9Enabled = True
        UclBaseFunction.F9KeyText = "出力指示"
        UclBaseFunction.F12Enabled = True
        UclBaseFunction.F12KeyText = "終了"

        UclBaseFunction.SF1Enabled = True
        UclBaseFunction.SF1KeyText = "項目ﾍﾙﾌﾟ"
        UclBaseFunction.SF2Enabled = False
        UclBaseFunction.SF2KeyText = ""
        UclBaseFunction.SF3Enabled = False
        UclBaseFunction.SF3KeyText = ""
        UclBaseFunction.SF4Enabled = False
        UclBaseFunction.SF4KeyText = ""
        UclBaseFunction.SF5Enabled = False
        UclBaseFunction.SF5KeyText = ""
        UclBaseFunction.SF6Enabled = False
        UclBaseFunction.SF6KeyText = ""
        UclBaseFunction.SF7Enabled = False
        UclBaseFunction.SF7KeyText = ""
        UclBaseFunction.SF8Enabled = False
        UclBaseFunction.SF8KeyText = ""
        UclBaseFunction.SF9Enabled = False
        UclBaseFunction.SF9KeyText = ""
        UclBaseFunction.SF10Enabled = False
        UclBaseFunction.SF10KeyText = ""
        UclBaseFunction.SF11Enabled = False
        UclBaseFunction.SF11KeyText = ""
        UclBaseFunction.SF12Enabled = True
        UclBaseFunction.SF12KeyText = "全終了"

    End Sub

#End Region

#Region " データの設定 "

    ''' <summary>
    ''' データの設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData()

        ' Each table is read at index 0, so every table must already contain at least one row.
        Dim b010CommonRow As HtsB010CommonData.M_HtsB010CommonRow
        Dim HtsBasicInfoDataRow As HtsBasicInfoData.M_HtsBasicInfoRow
        Dim KomonsakiInfoDataRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow

        '顧問先基本情報
        KomonsakiInfoDataRow = HtsNofushoOutputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0)
        '基本情報
        HtsBasicInfoDataRow = HtsNofushoOutputData.HtsBasicInfoData.M_HtsBasicInfo(0)
        '申告書データと利子税等計算データの行データを取得
        b010CommonRow = HtsNofushoOutputData.HtsB010CommonData.M_HtsB010Common(0)

        ' isSettingData is True for the whole fill below and is set back to False at the end of
        ' SetData.
        isSettingData = True

        SetNValue(txtChihoNofushoNofushoNumber, b010CommonRow.NChihoNofushoNofushoNumber)

        '年度
        SetNValue(txtNendo, HtsBasicInfoDataRow.NNofuNendo)

        '税目番号
        SetNValue(txtChihoNofushoZeimokuNumber, b010CommonRow.NChihoNofushoZeimokuNumber)

        '提出先税務所名称
        If Not b010CommonRow.ChihoNofushoZeimushoNameKbn Then
            ' Flag False shows the client's basic information; True shows the value saved on the
            ' slip. IsOverWrite is then set to the flag so that GetData writes the same choice
            ' back.
            SetNValue(txtChihoNofushoZeimushoName, KomonsakiInfoDataRow.NTeishutsusakiZeimushoName)
        Else
            SetNValue(txtChihoNofushoZeimushoName, b010CommonRow.NChihoNofushoZeimushoName)
        End If
        ' For the office number below, IsOverWrite is set before the value. SetInyoZeimushoNumber
        ' tests that property and reads the office name, which is already filled at this point.
        txtChihoNofushoZeimushoName.IsOverWrite = b010CommonRow.ChihoNofushoZeimushoNameKbn

        '提出先税務所番号
        txtChihoNofushoZeimushoNumber.IsOverWrite = b010CommonRow.ChihoNofushoZeimushoNumberKbn
        If Not b010CommonRow.ChihoNofushoZeimushoNumberKbn Then
            ' The office number is derived from the office name just placed in the box.
            SetInyoZeimushoNumber()
        Else
            SetNValue(txtChihoNofushoZeimushoNumber, b010CommonRow.NChihoNofushoZeimushoNumber)
        End If
        '整理番号
        If Not b010CommonRow.ChihoNofushoSeiriNumberKbn Then
            SetNValue(txtChihoNofushoSeiriNumber, KomonsakiInfoDataRow.NSeiriCode)
        Else
            SetNValue(txtChihoNofushoSeiriNumber, b010CommonRow.NChihoNofushoSeiriNumber)
        End If
        txtChihoNofushoSeiriNumber.IsOverWrite = b010CommonRow.ChihoNofushoSeiriNumberKbn

        '税目名
        SetNValue(txtChihoNofushoZeimokuName, b010CommonRow.NChihoNofushoZeimokuName)

        '電話番号
        If Not b010CommonRow.ChihoNofushoTelKbn Then
            SetNValue(txtChihoNofushoTel, KomonsakiInfoDataRow.NTel1)
        Else
            SetNValue(txtChihoNofushoTel, b010CommonRow.NChihoNofushoTel)
        End If
        txtChihoNofushoTel.IsOverWrite = b010CommonRow.ChihoNofushoTelKbn

        '申告者(納税者)_郵便番号_住所フリガナ_住所１
        If Not b010CommonRow.ChihoNofushoAddressKbn Then
            ' Both address lines follow the one address flag, and GetData saves that flag from
            ' Address1 only.
            SetNValue(txtChihoNofushoAddress1, KomonsakiInfoDataRow.NAddress1)
            SetNValue(txtChihoNofushoAddress2, KomonsakiInfoDataRow.NAddress2)
        Else
            SetNValue(txtChihoNofushoAddress1, b010CommonRow.NChihoNofushoAddress1)
            SetNValue(txtChihoNofushoAddress2, b010CommonRow.NChihoNofushoAddress2)
        End If
        txtChihoNofushoAddress1.IsOverWrite = b010CommonRow.ChihoNofushoAddressKbn
        txtChihoNofushoAddress2.IsOverWrite = b010CommonRow.ChihoNofushoAddressKbn

        '申告者(納税者)_氏名又は名称
        If Not b010CommonRow.ChihoNofushoNameKbn Then
            SetNValue(txtChihoNofushoName, KomonsakiInfoDataRow.NKomonsakiName)
        Else
            SetNValue(txtChihoNofushoName, b010CommonRow.NChihoNofushoName)
        End If
        txtChihoNofushoName.IsOverWrite = b010CommonRow.ChihoNofushoNameKbn

        '申告者(納税者)_氏名又は名称フリガナ
        If Not b010CommonRow.ChihoNofushoFuriganaKbn Then
            SetNValue(txtChihoNofushoFurigana, KomonsakiInfoDataRow.NKomonsakiNameFurigana)
        Else
            SetNValue(txtChihoNofushoFurigana, b010CommonRow.NChihoNofushoFurigana)
        End If
        txtChihoNofushoFurigana.IsOverWrite = b010CommonRow.ChihoNofushoFuriganaKbn

        '本税額
        SetNValue(txtChihoNofushoHonzeiKingaku, b010CommonRow.NChihoNofushoHonzeiKingaku)
        ' The main tax amount always comes from the slip row. Only its overwrite state is driven
        ' by the flag.
        txtChihoNofushoHonzeiKingaku.IsOverWrite = b010CommonRow.ChihoNofushoHonzeiKingakuKbn

        '重加算税額
        SetNValue(txtChihoNofushoJukazeiKingaku, b010CommonRow.NChihoNofushoJukazeiKingaku)
        ' The codes "0" to "3" select one surcharge option. Any other code leaves the options as
        ' they were, because they are not cleared first.
        Select Case b010CommonRow.ChihoNofushoKasanzeiGaitoKbn
            Case "0"
                optGaitoNashi.Checked = True
            Case "1"
                optFunofu.Checked = True
            Case "2"
                optMushinkoku.Checked = True
            Case "3"
                optKashoshinkoku.Checked = True
        End Select
        SetNValue(txtChihoNofushoKasanzeiZeigaku, b010CommonRow.NChihoNofushoKasanzeiZeigaku)

        '利子税額
        SetNValue(txtChihoNofushoRishigaku, b010CommonRow.NChihoNofushoRishigaku)

        '延滞税額
        SetNValue(txtChihoNofushoEntaigaku, b010CommonRow.NChihoNofushoEntaigaku)

        '合計税額
        SetNValue(txtChihoNofushoGokeigaku, b010CommonRow.NChihoNofushoGokeigaku)

        '課税期間(自)
        SetNValue(txtChihoNofushoFromNoki, b010CommonRow.NChihoNofushoFromNoki)

        '課税期間(至)
        SetNValue(txtChihoNofushoToNoki, b010CommonRow.NChihoNofushoToNoki)

        '納付区分
        optChukan.Checked = False
        ' All payment-type options are cleared first. A code with no matching case, such as "1",
        ' therefore leaves none of them checked.
        optKakutei.Checked = False
        optShusei.Checked = False
        optKosei.Checked = False
        optKettei.Checked = False
        optSonota.Checked = False
        Select Case HtsBasicInfoDataRow.NofuShinkokuKbn
            Case "0"
                optChukan.Checked = True
            Case "2"
                optKakutei.Checked = True
            Case "3"
                optShusei.Checked = True
            Case "4"
                optKosei.Checked = True
            Case "5"
                optKettei.Checked = True
            Case "6"
                optSonota.Checked = True
        End Select

        ' Ends the fill started above.
        isSettingData = False

    End Sub

#End Region

#Region " データの取得 "

    ''' <summary>
    ''' データの取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData()

        ' The reverse of SetData, writing into row 0 of the shared tables. The total tax amount
        ' box is filled by SetData but is not read back here.
        Dim b010CommonRow As HtsB010CommonData.M_HtsB010CommonRow
        Dim HtsBasicInfoDataRow As HtsBasicInfoData.M_HtsBasicInfoRow

        '基本情報
        HtsBasicInfoDataRow = HtsNofushoOutputData.HtsBasicInfoData.M_HtsBasicInfo(0)
        '申告書データと利子税等計算データの行データを取得
        b010CommonRow = HtsNofushoOutputData.HtsB010CommonData.M_HtsB010Common(0)

        ' GetNValue reads the box value used for the row. The telephone number below is read
        ' through DBValue directly instead.
        b010CommonRow.NChihoNofushoNofushoNumber = GetNValue(txtChihoNofushoNofushoNumber)
        '税目番号
        b010CommonRow.NChihoNofushoZeimokuNumber = GetNValue(txtChihoNofushoZeimokuNumber)

        '提出先税務所名称
        b010CommonRow.NChihoNofushoZeimushoName = GetNValue(txtChihoNofushoZeimushoName)
        b010CommonRow.ChihoNofushoZeimushoNameKbn = txtChihoNofushoZeimushoName.IsOverWrite

        '提出先税務所番号
        b010CommonRow.NChihoNofushoZeimushoNumber = GetNValue(txtChihoNofushoZeimushoNumber)
        b010CommonRow.ChihoNofushoZeimushoNumberKbn = txtChihoNofushoZeimushoNumber.IsOverWrite

        '整理番号
        b010CommonRow.NChihoNofushoSeiriNumber = GetNValue(txtChihoNofushoSeiriNumber)
        b010CommonRow.ChihoNofushoSeiriNumberKbn = txtChihoNofushoSeiriNumber.IsOverWrite

        '税目名
        b010CommonRow.NChihoNofushoZeimokuName = GetNValue(txtChihoNofushoZeimokuName)

        '電話番号
        b010CommonRow.NChihoNofushoTel = txtChihoNofushoTel.DBValue
        ' The flag is saved from IsOverWrite, so a value set by SetData keeps its origin unless
        ' the box changes that property.
        b010CommonRow.ChihoNofushoTelKbn = txtChihoNofushoTel.IsOverWrite

        '申告者(納税者)_郵便番号_住所フリガナ_住所１
        b010CommonRow.NChihoNofushoAddress1 = GetNValue(txtChihoNofushoAddress1)
        b010CommonRow.NChihoNofushoAddress2 = GetNValue(txtChihoNofushoAddress2)
        ' A single flag covers both address lines, matching how SetData applies it.
        b010CommonRow.ChihoNofushoAddressKbn = txtChihoNofushoAddress1.IsOverWrite

        '申告者(納税者)_氏名又は名称
        b010CommonRow.NChihoNofushoName = GetNValue(txtChihoNofushoName)
        b010CommonRow.ChihoNofushoNameKbn = txtChihoNofushoName.IsOverWrite

        '申告者(納税者)_氏名又は名称フリガナ
        b010CommonRow.NChihoNofushoFurigana = GetNValue(txtChihoNofushoFurigana)
        b010CommonRow.ChihoNofushoFuriganaKbn = txtChihoNofushoFurigana.IsOverWrite

        '本税額
        b010CommonRow.NChihoNofushoHonzeiKingaku = GetNValue(txtChihoNofushoHonzeiKingaku)
        b010CommonRow.ChihoNofushoHonzeiKingakuKbn = txtChihoNofushoHonzeiKingaku.IsOverWrite

        '重加算税額
        b010CommonRow.NChihoNofushoJukazeiKingaku = GetNValue(txtChihoNofushoJukazeiKingaku)
        ' Select Case True stores the code of the first checked option. If none is checked, the
        ' row keeps its previous code.
        Select Case True
            Case optGaitoNashi.Checked
                b010CommonRow.ChihoNofushoKasanzeiGaitoKbn = "0"
            Case optFunofu.Checked
                b010CommonRow.ChihoNofushoKasanzeiGaitoKbn = "1"
            Case optMushinkoku.Checked
                b010CommonRow.ChihoNofushoKasanzeiGaitoKbn = "2"
            Case optKashoshinkoku.Checked
                b010CommonRow.ChihoNofushoKasanzeiGaitoKbn = "3"
        End Select
        b010CommonRow.NChihoNofushoKasanzeiZeigaku = GetNValue(txtChihoNofushoKasanzeiZeigaku)

        '利子税額
        b010CommonRow.NChihoNofushoRishigaku = GetNValue(txtChihoNofushoRishigaku)

        '延滞税額
        b010CommonRow.NChihoNofushoEntaigaku = GetNValue(txtChihoNofushoEntaigaku)

        '課税期間(自)
        b010CommonRow.NChihoNofushoFromNoki = GetNValue(txtChihoNofushoFromNoki)

        '課税期間(至)
        b010CommonRow.NChihoNofushoToNoki = GetNValue(txtChihoNofushoToNoki)

        '納付区分
        Select Case True
            ' If no payment-type option is checked, NofuShinkokuKbn is left unchanged. For
            ' example, a stored "1" shows no option in SetData and survives this round trip.
            Case optChukan.Checked
                HtsBasicInfoDataRow.NofuShinkokuKbn = "0"
            Case optKakutei.Checked
                HtsBasicInfoDataRow.NofuShinkokuKbn = "2"
            Case optShusei.Checked
                HtsBasicInfoDataRow.NofuShinkokuKbn = "3"
            Case optKosei.Checked
                HtsBasicInfoDataRow.NofuShinkokuKbn = "4"
            Case optKettei.Checked
                HtsBasicInfoDataRow.NofuShinkokuKbn = "5"
            Case optSonota.Checked
                HtsBasicInfoDataRow.NofuShinkokuKbn = "6"
        End Select

    End Sub

#End Region

#Region " 計算ロジックの実行 "

    ''' <summary>
    ''' 計算ロジックの実行
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub NofushoCalc(Optional isPageAfterSelect As Boolean = False)

        ' The calculation gateway takes the shared data converted by ToDataSetNofushoData.
        ' SetCalcData merges the result into HtsNofushoOutputData, and SetData then redisplays it.
        If isPageAfterSelect = False Then
            ' On calls other than page selection, the current edits are copied in first so that
            ' the calculation sees them.
            GetData()
        End If

        '入力画面のデータセットをDBのデータセットの型に変換
        SetCalcData(New HtsNofushoCalcLogicGW().CalcControl(UserContext, ToDataSetNofushoData(HtsNofushoOutputData)) _
                        , HtsNofushoOutputData)

        '入力データのセット
        SetData()

    End Sub

#End Region

#Region " 税目番号、税務所番号 "

    ''' <summary>
    ''' 引用の税務所番号の設定（各種）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetInyoZeimushoNumber()

        ' The lookup runs only when the number is not user-overwritten. When called from SetData,
        ' IsOverWrite was just set to False, so the lookup always runs there. The result is placed
        ' in DBValue as returned.
        If Not txtChihoNofushoZeimushoNumber.IsOverWrite Then
            Dim zeimushoNumber As String = New FwkCmmZeimushoLogicGW().GetZeimushoNumber(Me.UserContext, txtChihoNofushoZeimushoName.Text, txtChihoNofushoZeimushoNumber.Text, txtChihoNofushoZeimushoNumber.IsOverWrite, False)
            txtChihoNofushoZeimushoNumber.DBValue = zeimushoNumber
        End If

    End Sub

#End Region

End Class
