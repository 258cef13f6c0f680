' Drives one page of the tax-return input form for per-municipality entries; the page's data and
' controls are shared with other parts of frmHtsC20. Choosing a municipality refills the recipient
' combo from the prefecture-code and local-authority tables, toggles a notice label and redisplays
' the page. The nowShikutyouson state is filled by GetDataC20Key and gates GetData; the phone
' setters use its EditRow to pick the detail row. KeyExit handlers and ProcessDialogKey fix the
' focus order between fields. Phone values are laid out by FormatTel, and the guide close handler
' stores the chosen e-filing recipient in selectedTeishutsusaki.
Imports System.Text
Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.Input
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsC20
    Inherits frmHtsTreePageBase

    ''' <summary>従業員数のコントロールを取得する</summary>
    Private ReadOnly Property txtJugyoinsu(ByVal index As Integer) As JalnorexNumericEditor
        Get
            ' The index is zero-based while control names are numbered from 1, so index 0 looks up
            ' "txtJugyoinsu1" inside pnlHtsC20_4.
            Return CType(UIUtil.FindControl(pnlHtsC20_4, "txtJugyoinsu" & CStr(index + 1)), JalnorexNumericEditor)
        End Get
    End Property

    ''' <summary>均等割額のコントロールを取得する</summary>
    Private ReadOnly Property txtKintoWarigaku(ByVal index As Integer) As JalnorexResultNumericEditor
        Get
            ' Same naming scheme as txtJugyoinsu: index 2 resolves to "txtKintoWarigaku3" in
            ' pnlHtsC20_4.
            Return CType(UIUtil.FindControl(pnlHtsC20_4, "txtKintoWarigaku" & CStr(index + 1)), JalnorexResultNumericEditor)
        End Get
    End Property

    '20140513 e-Tax対応 ADD STA

    Private Function SetTodoufukenMei() As String

    End Function

    ''' <summary>
    ''' Rebuilds the recipient combo for the selected municipality in two lookups: prefecture name
    ''' to prefecture code, then prefecture code to local-authority rows.
    ''' cboShichosonName.SelectedIndex must be a valid row index into M_HtsC20Meisai, because combo
    ''' items and detail rows are used as parallel lists.
    ''' </summary>
    Private Sub SetCobTeishutsusakiName()

        Dim todofuken As String
        Dim filter_tdfk As StringBuilder = New StringBuilder
        Dim rowsTodofuken As DataRow()
        Dim rowsTejushoSITECM As DataRow()
        Dim filter_sitecm As StringBuilder = New StringBuilder
        Dim tdcd As String

        '選択された都道府県を設定
        todofuken = Trim(ShinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai(cboShichosonName.SelectedIndex).TodofukenName)

        'すでにある項目を削除
        cboTeishutsusakiName.Items.Clear()

        'M_CmmTodofukenCodeテーブルの該当レコードを取得
        filter_tdfk.Length = 0
        filter_tdfk.Append("TodofukenName" + " = ")
        filter_tdfk.Append("'")
        filter_tdfk.Append(todofuken)
        filter_tdfk.Append("'")
        rowsTodofuken = ShinkokushoInputData.CmmTodofukenCodeData.M_CmmTodofukenCode.Select(filter_tdfk.ToString)

        tdcd = ""
        '該当行がある場合は、都道府県コードを取得
        If rowsTodofuken.Length > 0 Then
            ' When several rows share the name, only the first one's code is used.
            tdcd = rowsTodofuken(0).Item("TodofukenCode")
        End If

        'M_DssELtaxChihoKokyoテーブルの該当レコードを取得
        filter_sitecm.Length = 0
        filter_sitecm.Append("TodofukenCode" + " = ")
        filter_sitecm.Append("'")
        filter_sitecm.Append(tdcd)
        filter_sitecm.Append("'")
        ' Every local-authority row with this prefecture code becomes a candidate recipient.
        rowsTejushoSITECM = ShinkokushoInputData.DssELtaxChihoKokyoData.M_DssELtaxChihoKokyo.Select(filter_sitecm.ToString)

        '該当する項目を追加
        For i As Integer = 0 To rowsTejushoSITECM.Length - 1
            ' Null and empty names are skipped so that no blank item appears. Each remaining name
            ' gets "長" appended before it is added to the combo.
            If Not rowsTejushoSITECM(i).Item("ShikuchosonName") Is DBNull.Value Then
                If Not CStr(rowsTejushoSITECM(i).Item("ShikuchosonName")).Equals("") Then
                    cboTeishutsusakiName.Items.Add(CStr(rowsTejushoSITECM(i).Item("ShikuchosonName")) & "長")
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' 市町村名をコンボボックスから選択した時の処理
    ''' </summary>
    ''' <param name="sender">市区町村名コンボボックス</param>
    Private Sub cboShichosonName_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboShichosonName.SelectedIndexChanged
        ' The recipient list is refreshed first so that the later SetData call works against the
        ' new candidates.
        SetCobTeishutsusakiName()

        ' The notice is shown only when a row in the uneven-rate table satisfies
        ' IsFukinitsuTargetRow and no row in the corporate tax-rate table satisfies
        ' IsSameShikuchosonRow.
        If ShinkokushoInputData.HtsFukinitsuTaishoInfoData.M_HtsFukinitsuTaishoInfo.AsEnumerable().Any(AddressOf IsFukinitsuTargetRow) AndAlso Not ShinkokushoInputData.CmmZeiritsuShiHojinData.M_CmmZeiritsuShiHojin.AsEnumerable().Any(AddressOf IsSameShikuchosonRow) Then
            lblFukinitsuTaishoMsg.Visible = True
        Else
            lblFukinitsuTaishoMsg.Visible = False
        End If

        'BodyPart再表示用
        'スピードアップ対応20120118
        If nowShikutyouson.EditRow >= 0 AndAlso Not isPageAfterSelect Then
            ' GetData runs only while a detail row is being edited (EditRow >= 0, as set by
            ' GetDataC20Key) and not during the selection that follows a page change.
            GetData()
        End If

        ' SetData(True) runs on every selection change, whether or not GetData ran.
        SetData(True)

        ' The parent is cast to frmHtsShinkokushoInput, so this page only works when it is hosted
        ' by that form.
        CType(Me.ParentForm, frmHtsShinkokushoInput).CloseChildZeiritsuHyoji(True)
    End Sub

    ''' <summary>
    ''' 市町村コードを設定する
    ''' </summary>
    Private Function SetShikuchosonCode() As String
        Dim HtsC20MeisaiData As HtsC20MeisaiData

        HtsC20MeisaiData = ShinkokushoInputData.HtsC20MeisaiData
        ' Returns the code of the detail row at the combo's selected index. With no detail rows or
        ' empty combo text, no Return is reached and the function yields Nothing.
        If HtsC20MeisaiData.M_HtsC20Meisai.Count > 0 AndAlso cboShichosonName.Text <> "" Then
            Return HtsC20MeisaiData.M_HtsC20Meisai(cboShichosonName.SelectedIndex).ShikuchosonCode
        End If
    End Function

    ''' <summary>
    ''' 取得キーチェック
    ''' </summary>
    ''' <param name="shikutyouson">市区町村名</param>
    ''' <returns>取得キーが有効ならTRUE、無効ならFALSE</returns>
    Private Function GetDataC20Key(ByVal shikutyouson As String) As Boolean

        Dim HtsC20MeisaiData As HtsC20MeisaiData
        Dim rtnFlg As Boolean = False

        ' The key is reset before validation, so any early return leaves EditRow at -1. The
        ' handlers treat -1 as "no row being edited".
        nowShikutyouson.EditRow = -1
        nowShikutyouson.Name = ""
        nowShikutyouson.Code = ""
        nowShikutyouson.KenName = ""

        '市区町村コンボに選択項目がない場合はSKIP
        If cboShichosonName.SelectedIndex < 0 Or shikutyouson = "" Then
            ' A missing selection or a blank name returns False with the reset state.
            Return rtnFlg
        End If

        HtsC20MeisaiData = ShinkokushoInputData.HtsC20MeisaiData
        ' The key is filled only when detail rows exist. EditRow then copies the combo index, so
        ' the combo and M_HtsC20Meisai must stay in the same order.
        If HtsC20MeisaiData.M_HtsC20Meisai.Count > 0 Then

            nowShikutyouson.EditRow = cboShichosonName.SelectedIndex
            nowShikutyouson.Name = shikutyouson
            nowShikutyouson.Code = HtsC20MeisaiData.M_HtsC20Meisai(nowShikutyouson.EditRow).ShikuchosonCode

            '都道府県名取得
            nowShikutyouson.KenName = HtsC20MeisaiData.M_HtsC20Meisai(nowShikutyouson.EditRow).TodofukenName
            rtnFlg = True
        End If

        Return rtnFlg
    End Function

    '----ADD 2012/07/10 Redmine#32259----S
    Private Sub cboTeishutsusakiName_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTeishutsusakiName.SelectedIndexChanged
        If nowShikutyouson.EditRow >= 0 Then
            GetData()
        End If
        SetData(True)
    End Sub
    '----ADD 2012/07/10 Redmine#32259----E

    ''' <summary>データクリア</summary>
    Private Sub ClearData()
        ' Only the form's direct child controls are cleared; controls nested inside panels keep
        ' their text.
        For Each objControl As Control In Me.Controls
            objControl.Text = String.Empty
        Next
    End Sub

    ''' <summary>
    ''' 指定された市区町村が、対象市区町村かを判 断する
    ''' </summary>
    ''' <param name="nowShikutyouson">市区町村コード</param>
    ''' <returns>対象ならTrue</returns>
    Private Function IsShikutyouson(ByVal nowShikutyouson As String) As Boolean
        ' Linear scan over all detail rows comparing ShikuchosonCode. It returns False as soon as
        ' one matches and True when none do, including when the table is empty.
        For i As Integer = 0 To ShinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai.Count - 1
            If (ShinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai(i).ShikuchosonCode = nowShikutyouson) Then
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' 事業所テーブルから都道府県情報を取得する
    ''' </summary>
    ''' <param name="todofukenName">都道府県名</param>
    ''' <param name="JigyoshoInfo">事業所情報データ</param>
    ''' <returns>本社/本社扱い事業所に該当する場合は都道府県コードを返す</returns>
    Friend Function GetTodofukenInfo(ByVal todofukenName As String, _
                              ByVal JigyoshoInfo As HtsJigyoshoInfoData, _
                              ByVal todofukenCode As CmmTodofukenCodeData) As ToDoFuKenType

        ' Name is always copied. Code, HonsyaFlg, Address and Tel are set only when a
        ' business-location row matches the prefecture.
        Dim rtnTodofukenInfo As ToDoFuKenType

        rtnTodofukenInfo.Name = todofukenName

        ' A blank or whitespace-only name returns immediately with only Name set.
        If Trim(todofukenName) = "" Then
            Return rtnTodofukenInfo
        End If
        '事業所テーブルから
        With JigyoshoInfo
            ' Every row is visited without breaking out of the loop, so when several locations
            ' share the prefecture, the last matching row's flag, address and phone are the ones
            ' returned.
            If (.M_HtsJigyoshoInfo.Count > 0) Then
                For i As Integer = 0 To .M_HtsJigyoshoInfo.Count - 1
                    '----2015/01/17 e-Eltax対応 ADD Start
                    '選択した都道府県で事業所が存在する場合
                    If Trim(todofukenName) = Trim(.M_HtsJigyoshoInfo(i).Todoufuken) Then
                        '都道府県コードに変換
                        rtnTodofukenInfo.Code = GetTodofukenCode(todofukenName, todofukenCode)
                        ' The flag is reset on each match, so a later non-head-office row
                        ' overrides an earlier head-office row.
                        rtnTodofukenInfo.HonsyaFlg = False

                        ' Type code "0" marks a head office (or a location treated as one), which
                        ' sets HonsyaFlg.
                        If Trim(.M_HtsJigyoshoInfo(i).Shurui) = "0" Then
                            rtnTodofukenInfo.HonsyaFlg = True
                        End If

                        '納税地設定処理
                        '----2015/01/17 e-Eltax対応 ADD End
                        rtnTodofukenInfo.Address = .M_HtsJigyoshoInfo(i).Address
                        rtnTodofukenInfo.Tel = .M_HtsJigyoshoInfo(i).Tel
                    End If

                Next i
            End If
        End With

        Return rtnTodofukenInfo

    End Function

    ''' <summary>
    ''' 都道府県コードの取得
    ''' </summary>
    ''' <param name="todofukenName">都道府県名</param>
    ''' <returns>都道府県コード、見つからないときは999</returns>
    Private Function GetTodofukenCode(ByVal todofukenName As String, ByVal todofukenCode As CmmTodofukenCodeData) As Integer

        ' 999 is the fallback for both "no matching name" and "matching name with a non-numeric
        ' code".
        GetTodofukenCode = 999

        If todofukenCode.M_CmmTodofukenCode.Count > 0 Then
            With todofukenCode
                For i As Integer = 0 To .M_CmmTodofukenCode.Count - 1
                    If Trim(.M_CmmTodofukenCode(i).TodofukenName) = Trim(todofukenName) Then
                        ' The first row whose trimmed name matches decides the result, and later
                        ' duplicates are never checked. A numeric code such as "13" is converted
                        ' implicitly to the Integer 13.
                        If IsNumeric(.M_CmmTodofukenCode(i).TodofukenCode) Then
                            Return .M_CmmTodofukenCode(i).TodofukenCode
                        Else
                            Return 999
                        End If
                    End If
                Next
            End With
        End If

    End Function


    ''' <summary>
    ''' 都道府県
    ''' </summary>
    ''' <param name="sender">コントロール</param>
    ''' <param name="e">その他データ類</param>
    ''' <remarks></remarks>
    Private Sub cboTodofukenName_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles cboShichosonName.KeyExit
        Try
            ' Enter or Tab jumps to the confirm button; any other exit key, such as a backward
            ' one, goes to the recipient combo.
            Select Case e.Key
                Case ExitKeys.Enter, ExitKeys.Tab
                    Me.btnAffirmation.Select()
                Case Else
                    cboTeishutsusakiName.Select()
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' 市区長
    ''' </summary>
    ''' <param name="sender">コントロール</param>
    ''' <param name="e">その他データ類</param>
    ''' <remarks></remarks>
    Private Sub cboShikuTyoson_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles cboTeishutsusakiName.KeyExit
        Try
            ' Backward keys return to the municipality combo; every other exit key moves on in tab
            ' order from the recipient combo.
            Select Case e.Key
                Case ExitKeys.ShiftEnter, ExitKeys.ShiftTab
                    cboShichosonName.Select()
                Case Else
                    SelectNextControl(Me.cboTeishutsusakiName, True, True, True, True)
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '----------ADD 整理番号追加 Redmine#33835 20120218 START
    Private Sub txtSeiriNo_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtSeiriNo.KeyExit
        Try
            ' Only backward keys are handled here, and they go to the e-filing guide field;
            ' forward movement is left to the default handling.
            Select Case e.Key
                Case ExitKeys.ShiftEnter, ExitKeys.ShiftTab
                    txtEltaxTeishutsusakiGuide.Focus()

            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub txtShinkokuKbn_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtShinkokuKbn.KeyExit
        Try
            ' Forward keys skip the address field when it is hidden and go directly to the
            ' furigana field.
            If e.Key = ExitKeys.Enter OrElse e.Key = ExitKeys.Tab Then
                '20190725 印字見直し No.37 START
                If txtShozaiti1.Visible Then
                    txtShozaiti1.Select()
                Else
                    txtHojinFurigana.Select()
                End If
                '20190725 印字見直し No.37 END
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    '----------ADD 申告区分追加 Redmine#33835 20120218 END

    '----------RENAME 代理人についての所在地１対応2 Redmine#34099 20120521 START
    Private Sub txtShozaiti1_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtShozaiti1.KeyExit
        Try
            ' Backward keys from the first address field return to the filing-category field.
            Select Case e.Key
                Case ExitKeys.ShiftEnter, ExitKeys.ShiftTab
                    txtShinkokuKbn.Select()
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    '----------RENAME 代理人についての所在地１対応2 Redmine#34099 20120521 END

    '----------ADD フリガナの印字 2011/05/76---------Start
    Private Sub txtHojinFurigana_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtHojinFurigana.KeyExit
        Try
            ' Backward keys go to the phone field only while it can be edited; when it is fully
            ' read-only, they fall back to the filing-category field.
            If e.Key = ExitKeys.ShiftEnter OrElse e.Key = ExitKeys.ShiftTab Then
                If txtTelNo1.ReadOnlyAll = False Then
                    txtTelNo1.Select()
                Else
                    txtShinkokuKbn.Select()
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    '----------ADD フリガナの印字 2011/05/76---------End

    '--------- ADD 2012/06/18 eltax改修 Redmine#31052 START
    '--------- ADD 2012/07/10 eltax改修 Redmine#32259 START
    Private Sub txtEltaxTeishutsusakiGuide_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtEltaxTeishutsusakiGuide.KeyExit
        Try
            Select Case e.Key
                ' Forward keys move into the reference-number field with its contents selected, so
                ' typing replaces the old value.
                Case ExitKeys.Enter, ExitKeys.Tab
                    txtSeiriNo.Focus()
                    txtSeiriNo.SelectAll()
                    Exit Select
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '--------- ADD 2012/07/10 eltax改修 Redmine#32259 END
    '--------- ADD 2012/06/18 eltax改修 Redmine#31052 END

    '--------- ADD 2012/07/18 XBRL対応 Redmine#32928 START
    ''' <summary>
    ''' キー入力ハンドラ
    ''' </summary>
    ''' <param name="keyData">渡されるキー</param>
    ''' <returns>処理結果</returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        '市区長選択状態になった際Shift+Tabを押すと、市区町村にFocusできない不具合対応
        If Me.ActiveControl.Name = Me.cboShichosonName.Name AndAlso keyData = System.Windows.Forms.Keys.Tab Then
            ' Returning True consumes Tab, so the default tab order is bypassed and Tab from the
            ' municipality combo always lands on the recipient combo.
            Me.cboTeishutsusakiName.Select()
            Return True
        End If

        '市区町村選択、市区長ラベル操作で、市区町村ラベルにFocusできない問題対応
        If Me.ActiveControl.Name = Me.cboTeishutsusakiName.Name AndAlso keyData = System.Windows.Forms.Keys.Tab Then
            ' Tab from the recipient combo goes straight to the reference-number field.
            Me.txtSeiriNo.Select()
            Return True
        End If

        '市区町村選択、市区町村ラベルにfocus
        If Me.ActiveControl.Name = Me.cboTeishutsusakiName.Name AndAlso keyData = (System.Windows.Forms.Keys.Tab Or System.Windows.Forms.Keys.Shift) Then
            ' Shift+Tab is matched as the combined flag value Tab Or Shift, so a plain Tab never
            ' reaches this branch.
            Me.cboShichosonName.Select()
            Return True
        End If


        '選択中のコントロールがガイドの時
        If Not guiEltaxTeishutsusaki Is Nothing AndAlso _
           Not guiEltaxTeishutsusaki.TargetControl Is Nothing AndAlso _
           guiEltaxTeishutsusaki.TargetControl Is Me.ActiveControl Then

            'enterキー、Tabキー
            If keyData = Keys.Return OrElse keyData = Keys.Tab Then
                ' While the guide's target control has focus, forward and backward keys are
                ' reported to the observer instead of moving focus directly.
                guiTeishutsusakiObserver.Notify(HtsGuideObserver.NotifyShurui.EnterOrTabKeyDown)

                'shift+enterキー、shift+tabキー
            ElseIf keyData = (Keys.Return Or Keys.Shift) OrElse keyData = (Keys.Tab Or Keys.Shift) Then
                guiTeishutsusakiObserver.Notify(HtsGuideObserver.NotifyShurui.ShiftEnterOrTabKeyDown)
            End If

            ' Returning False without calling the base means default dialog-key navigation does
            ' not move focus from the guide target.
            Return False
        End If

        Return MyBase.ProcessDialogKey(keyData)
    End Function

    ''' <summary>
    ''' Truncates the recipient name on leaving the combo; for example, a 17-character name keeps
    ''' only its first 15 characters.
    ''' </summary>
    Private Sub cboTeishutsusakiName_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cboTeishutsusakiName.Validating
        Dim strName As String = cboTeishutsusakiName.Text

        If Len(strName) > 15 Then
            cboTeishutsusakiName.Text = Strings.Left(strName, 15)
        End If
    End Sub

#Region "端数処理方式に応じて金額のフォーマットを変更します。"
    ''' <summary>
    ''' 取得したフォーマットの端数処理方式に応じて、桁表示形式を変換します。
    ''' </summary>
    ''' <param name="format">取得したフォーマット</param>
    ''' <param name="isRendoOnly">連動モードで画面を表示している場合、True</param>
    ''' <returns>桁表示形式が変換されたフォーマット</returns>
    ''' <remarks></remarks>
    Private Function ConvertKingakuFormat(ByVal format As NumberFormat, ByVal isRendoOnly As Boolean) As NumberFormat
        ' If the format already contains a decimal point after the first character, it is returned
        ' unchanged.
        Dim digit As String = format.Digit
        Dim len As Integer = digit.IndexOf("."c)

        If 0 < len Then
            'コードサンプルでは、小数点が含まれていればそのまま返していたので合わせる。
            Return format
        End If

        ' Only the last digit placeholder is replaced. For example, "#,##0" becomes "#,##0" in
        ' linked-only mode and "#,###" otherwise, so that in the second case zero has no forced
        ' digit.
        If isRendoOnly Then
            digit = digit.Substring(0, digit.Length - 1) & "0"
        Else
            digit = digit.Substring(0, digit.Length - 1) & "#"
        End If

        ' The Zero and Null display strings are cleared as well, on the same format object that is
        ' returned.
        format.Digit = digit
        format.Zero = ""
        format.Null = ""
        Return format
    End Function

    ''' <summary>
    ''' 取得したフォーマットの端数処理方式に応じて、桁表示形式を変換します。
    ''' </summary>
    ''' <param name="format">取得したフォーマット</param>
    ''' <param name="isRendoOnly">連動モードで画面を表示している場合、True</param>
    ''' <returns>桁表示形式が変換されたフォーマット</returns>
    ''' <remarks></remarks>
    Private Function ConvertKingakuFormat(ByVal format As NumberDisplayFormat, ByVal isRendoOnly As Boolean) As NumberDisplayFormat
        ' Same conversion as the NumberFormat overload, applied to the NumberDisplayFormat type.
        Dim digit As String = format.Digit

        If 0 < digit.IndexOf("."c) Then
            Return format
        End If

        If isRendoOnly Then
            digit = digit.Substring(0, digit.Length - 1) & "0"
        Else
            digit = digit.Substring(0, digit.Length - 1) & "#"
        End If

        format.Digit = digit
        format.Zero = ""
        format.Null = ""
        Return format
    End Function
#End Region

#Region "納税地に関するコントローラ定義"

    ''' <summary>
    ''' 電話番号のチェックボックスの状態を変更した時の処理、先頭の電話
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtHeadTel_OverWriteCheckedChanged() Handles txtTelNo1.OverWriteCheckedChanged
        Try
            ' With no municipality selected, there is no detail row to read, so the phone value is
            ' cleared.
            If cboShichosonName.SelectedIndex < 0 Then
                txtTelNo1.DBValue = DBNull.Value
                Exit Sub
            End If

            ' The value is reloaded only when the field is in the Resulting state; in any other
            ' state the field is left as it is.
            Select Case UIUtil.GetResultTextState(txtTelNo1)
                Case UIUtil.TextState.Resulting
                    Me.SettxtTelNo1()
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage(ex.Message, ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '----------ADD 納税地の電話番号２項目追加 Redmine#33656 20120127 START
    ''' <summary>
    ''' 電話番号のチェックボックスの状態を変更した時の処理、関与税理士の電話番号
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtZeirishiTel_OverWriteCheckedChanged() Handles txtTelNo2.OverWriteCheckedChanged
        ' Same guard as the first phone field. After it, SettxtTelNo2 runs for every state.
        If cboShichosonName.SelectedIndex < 0 Then
            txtTelNo2.DBValue = DBNull.Value
            Exit Sub
        End If

        Me.SettxtTelNo2()
    End Sub

    ''' <summary>
    ''' 表示モードにより、納税地の電話番号１の値を設 定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SettxtTelNo1()
        Dim setTextString As String
        ' Requires nowShikutyouson.EditRow to point at a valid detail row.
        Dim HtsC20MeisaiDataRow As HtsC20MeisaiData.M_HtsC20MeisaiRow = ShinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai(nowShikutyouson.EditRow)

        ' The Editing state reads the manually entered phone parts, and the Resulting state reads
        ' the linked (Rendo) parts.
        If UIUtil.GetResultTextState(txtTelNo1) = UIUtil.TextState.Editing Then
            If Not HtsC20MeisaiDataRow.IsNozeichiTelShigaiNull OrElse _
              Not HtsC20MeisaiDataRow.IsNozeichiTelShinaiNull OrElse _
              Not HtsC20MeisaiDataRow.IsNozeichiTelBangoNull Then

                ' The three parts are joined with "-" so that FormatTel always receives three
                ' segments. For example, "03", "1234" and "5678" give "03-1234-5678".
                setTextString = HtsC20MeisaiDataRow.NozeichiTelShigai & "-" & _
                                HtsC20MeisaiDataRow.NozeichiTelShinai & "-" & _
                                HtsC20MeisaiDataRow.NozeichiTelBango

            End If
        ElseIf UIUtil.GetResultTextState(txtTelNo1) = UIUtil.TextState.Resulting Then
            If Not HtsC20MeisaiDataRow.IsNozeichiTelShigaiRendoNull OrElse _
              Not HtsC20MeisaiDataRow.IsNozeichiTelShinaiRendoNull OrElse _
              Not HtsC20MeisaiDataRow.IsNozeichiTelBangoRendoNull Then

                setTextString = HtsC20MeisaiDataRow.NozeichiTelShigaiRendo & "-" & _
                                HtsC20MeisaiDataRow.NozeichiTelShinaiRendo & "-" & _
                                HtsC20MeisaiDataRow.NozeichiTelBangoRendo
            End If
        End If

        ' setTextString stays Nothing when every part is null or the field is in neither state,
        ' and the field is then set to DBNull.
        If setTextString Is Nothing Then
            txtTelNo1.DBValue = DBNull.Value
        Else
            ' FormatTel pads each segment to a fixed width; for example, "03-1234-5678" is
            ' displayed as "03   -1234-5678".
            HtsCommon.SetNValue(txtTelNo1, FormatTel(setTextString))
        End If
    End Sub

    ''' <summary>
    ''' 表示モードにより、納税地の関与税理士番号の値を設定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SettxtTelNo2()
        ' In the Editing state the advisor phone comes from the detail row; otherwise it comes
        ' from the first advisor row.
        If UIUtil.GetResultTextState(txtTelNo2) = UIUtil.TextState.Editing Then
            Dim HtsC20MeisaiDataRow As HtsC20MeisaiData.M_HtsC20MeisaiRow = ShinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai(nowShikutyouson.EditRow)
            If Not HtsC20MeisaiDataRow.IsKanyoZeirishiTelNull Then
                '入力されていた場合は一旦手入力分をセットする必要がある
                HtsCommon.SetNValue(txtTelNo2, HtsC20MeisaiDataRow.KanyoZeirishiTel)
            Else
                txtTelNo2.DBValue = DBNull.Value
            End If
        Else
            ' Only row 0 of the advisor table is used, so the table must contain at least one row.
            Dim CmmKomonsakiInfoDataRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0)
            If Not CmmKomonsakiInfoDataRow.IsKanyoZeirishiTelNull Then
                ' Besides filling the field, the advisor phone is copied into the detail row so
                ' that HTML output and printing see the same value.
                HtsCommon.SetNValue(txtTelNo2, CmmKomonsakiInfoDataRow.NKanyoZeirishiTel)
                'html出力とprint.aspxの処理の時用に再設定
                ShinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai(nowShikutyouson.EditRow).KanyoZeirishiTel = CmmKomonsakiInfoDataRow.KanyoZeirishiTel
            Else
                txtTelNo2.DBValue = DBNull.Value
            End If
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Maps Nothing or "" to DBNull.Value and returns any other string unchanged, for storing into
    ''' nullable columns.
    ''' </summary>
    Private Function GetBlankString(ByVal stringData As String) As Object

        If stringData Is Nothing OrElse stringData = "" Then
            Return DBNull.Value
        End If

        Return stringData

    End Function

    '--------- ADD 2012/07/10 Redmine#32259 START
    Public Function FormatTel(ByVal tel As String) As String
        ' Lays out a hyphenated phone number as fixed-width segments of 5, 4 and 4 characters,
        ' padding with trailing spaces. The input must contain at least three "-" separated parts.
        Dim TelNf() As String
        Dim strNo As String = "-"
        Dim stDelimiter() As Char
        Dim rtrnTel As String


        '電話番号を"-"で分割
        stDelimiter = strNo.ToCharArray()
        ' Split on "-": for example, "0120-12-3456" gives "0120", "12" and "3456".
        TelNf = tel.Split(stDelimiter)

        ' The first segment is padded to 5 characters; for example, "0120" becomes "0120 ". A
        ' segment longer than 5 matches no branch and is left out of the result.
        If (TelNf(0).Length = 5) Then
            rtrnTel += TelNf(0)
        ElseIf (TelNf(0).Length = 4) Then
            rtrnTel += TelNf(0)
            rtrnTel += " "
        ElseIf (TelNf(0).Length = 3) Then
            rtrnTel += TelNf(0)
            rtrnTel += "  "
        ElseIf (TelNf(0).Length = 2) Then
            rtrnTel += TelNf(0)
            rtrnTel += "   "
        ElseIf (TelNf(0).Length = 1) Then
            rtrnTel += TelNf(0)
            rtrnTel += "    "
        ElseIf (TelNf(0).Length = 0) Then
            rtrnTel += "     "
        End If
        ' rtrnTel starts as Nothing, and VB string concatenation treats Nothing as an empty
        ' string, so the first += works.
        rtrnTel += "-"

        ' The middle segment is padded to 4 characters; for example, "12" becomes "12  ". A
        ' segment longer than 4 is left out.
        If (TelNf(1).Length = 4) Then
            rtrnTel += TelNf(1)
        ElseIf (TelNf(1).Length = 3) Then
            rtrnTel += TelNf(1)
            rtrnTel += " "
        ElseIf (TelNf(1).Length = 2) Then
            rtrnTel += TelNf(1)
            rtrnTel += "  "
        ElseIf (TelNf(1).Length = 1) Then
            rtrnTel += TelNf(1)
            rtrnTel += "   "
        ElseIf (TelNf(1).Length = 0) Then
            rtrnTel += "    "
        End If
        rtrnTel += "-"

        ' The last segment uses the same 4-character padding, and the result has no trailing
        ' hyphen, so "0120-12-3456" becomes "0120 -12  -3456".
        If (TelNf(2).Length = 4) Then
            rtrnTel += TelNf(2)
        ElseIf (TelNf(2).Length = 3) Then
            rtrnTel += TelNf(2)
            rtrnTel += " "
        ElseIf (TelNf(2).Length = 2) Then
            rtrnTel += TelNf(2)
            rtrnTel += "  "
        ElseIf (TelNf(2).Length = 1) Then
            rtrnTel += TelNf(2)
            rtrnTel += "   "
        ElseIf (TelNf(2).Length = 0) Then
            rtrnTel += "    "
        End If

        FormatTel = rtrnTel
    End Function

    '--------- ADD 2012/07/10 Redmine#32259 END

#Region "納税地ガイド関連"
    ''' <summary>
    ''' ガイドに渡す電子納税窓口情報を設定する
    ''' </summary>
    Private Sub txtEltaxTeishutsusakiGuide_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEltaxTeishutsusakiGuide.Enter
        ' Guide data is prepared each time the guide field gains focus, so the guide sees the
        ' current state.
        Try
            SetEltaxTeishutsusakiGuideData()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 電子納税窓口の案内画面にて選択された結果を反映する
    ''' </summary>
    Private Sub EltaxTeishutsusakiGuide_GuideClose(ByVal SelectData As JalnorexGuide.GuideRowData, ByVal IsOKClose As Boolean) Handles guiEltaxTeishutsusaki.GuideClose
        Try
            ' The observer turns the selection and the OK flag into two results: whether a name
            ' was chosen, and where focus should go next.
            Dim guideResult = guiTeishutsusakiObserver.GetGuideCloseInfo(SelectData, IsOKClose)

            ' The guide's target text and the guide field are both cleared on every close,
            ' including a cancelled one.
            guiEltaxTeishutsusaki.TargetControl.Text = Nothing
            txtEltaxTeishutsusakiGuide.Text = String.Empty
            If guideResult.NameSelected Then
                Me.txtEltaxTeishutsusaki.Text = SelectData.Name
                ' Code is stored as the local-authority code and NarrowCode as the tax-office
                ' code; these, together with the displayed name, are updated only when a name was
                ' chosen.
                Me.selectedTeishutsusaki.chihoKokyoCode = SelectData.Code
                Me.selectedTeishutsusaki.zeimuJimushoCode = SelectData.NarrowCode
            End If

            Select Case guideResult.FocusInfo
                Case HtsGuideObserver.FocusMethod.PrevControl
                    Me.SelectNextControl(txtEltaxTeishutsusakiGuide, False, True, True, True)
                ' Both the name and next-control outcomes move focus to the reference-number field
                ' with its text selected; the previous-control outcome moves backward in tab
                ' order.
                Case HtsGuideObserver.FocusMethod.NameControl, HtsGuideObserver.FocusMethod.NextControl
                    With Me.txtSeiriNo
                        .Focus()
                        .SelectAll()
                    End With
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

End Class
