' Runs the per-prefecture page of the yotei return input screen. Changing the prefecture combo
' saves the page shown so far and reloads it for the new entry. A set of header and amount fields
' can switch between tracing values from the shared client, office and per-prefecture data and
' keeping the user's own input. Entering any of those fields turns on F5 in the parent form's
' function bar and leaving turns it off, so the F5 handler acts on whichever of them has focus.
' The F5 handler and the OverWriteCheckedChanged handlers share the mode flags (ShitenAddressKbn,
' HontenAddressKbn and others) and both refill a field from its source when its mode changes,
' while F7 opens the address switch dialog and redraws the page only if the address output setting
' changed.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025.HtsBasicInfoData
Imports Jalnorex.Pap05.Hts.Data2025.HtsJigyoshoInfoData
Imports Jalnorex.Pap05.Hts.Data2025.HtsYoteiDofukenData
Imports Jalnorex.Pap05.Hts.Data2025.CmmKomonsakiInfoData
Imports Jalnorex.Pap05.Hts.Data2025.CmmKomonsakiKeiriTantoshaData

Partial Public Class frmHtsYoteiDofuken
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

#Region "画面項目への値の設定"
    ''' <summary>
    '''  申告処理 予定入力・道府県 申告書データの設定
    ''' </summary>
    Private Sub cboToDoFuKen_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboToDoFuKen.SelectedIndexChanged
        Try
            ' The combo reports -1 when it has no selection; nothing is saved or reloaded then, so
            ' PreIndex keeps pointing at the last real entry.
            If cboToDoFuKen.SelectedIndex = -1 Then
                Return
            End If

            ' PreIndex is -1 until the first real selection, so the first pick only loads. Later
            ' picks call PageSave while PreIndex still names the entry being left and before
            ' cboToDoFuKenChanged refills the controls; swapping these steps would leave the
            ' controls already holding the new entry's values when the save runs.
            If PreIndex <> -1 Then
                PageSave()
            End If

            ' Stored before the reload so that the next change knows which entry the on-screen
            ' values belong to.
            PreIndex = cboToDoFuKen.SelectedIndex
            cboToDoFuKenChanged()

            ' The office list is set last, after the page has been reloaded for the new selection.
            SetTxtHeadZeiJimushoList()
        Catch ex As Exception
            ' Any failure in saving or reloading is reported with a fixed message; the combo keeps
            ' its new selection.
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#Region "上書き制御"

    ''' <summary>
    ''' Shared Enter handler for every field that supports the overwrite toggle. It labels F5 as the
    ''' overwrite switch on the function bar, which is looked up by control name on the parent form;
    ''' txtF5Multi_Leave reverses this for the same list of fields.
    ''' </summary>
    Private Sub txtF5Multi_Enter(sender As Object, e As EventArgs) Handles _
    txtJimushoName.Enter _
    , txtZennenMeisaiNoufuHojinzeiKbn.Enter _
    , txtKeiriSekininshaFurigana.Enter _
    , txtHeadDaiName.Enter _
    , txtHeadDaiFuri.Enter _
    , txtHeadHojinFuri.Enter _
    , txtHeadShumoku.Enter _
    , txtHeadKeiriName.Enter _
    , txtHeadShihonKingaku1.Enter _
    , txtZeirishiName.Enter _
    , txtHeadHojin.Enter _
    , txtHeadAddress2.Enter _
    , txtHeadAddress1.Enter _
    , txtKintoMotoKingaku.Enter _
    , txtKingaku02.Enter _
    , txtKingaku18.Enter _
    , txtKingaku19.Enter _
    , txtKingaku20.Enter _
    , txtKingaku21.Enter _
    , txtChihoHouzinTokubetsu.Enter _
    , txtHeadTel.Enter _
    , txtKanyoZeirishiTel.Enter
        Try

            ' A fully read-only phone field gets no toggle, so F5 stays in the disabled state the
            ' last Leave left it in.
            If ActiveControl Is txtHeadTel AndAlso txtHeadTel.ReadOnlyAll Then
                Return
            End If

            'ADD 2024/09/11 道府県 所在地2のF5上書き修正 START
            If ActiveControl Is txtHeadAddress2 AndAlso DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo AndAlso cboToDoFuKen.SelectedIndex = 0 Then
                ' For a client whose starting fiscal year is on or after a fixed cutoff date, the
                ' head-office address field on the first prefecture entry gets no F5 toggle.
                Return
            End If
            'END

            If CDec(NullReplace.NDec(txtHeadShihonKingaku1.Value)) = 0 Then
                ' A capital amount that evaluates to zero is cleared to Nothing, so the field
                ' shows blank when editing starts.
                txtHeadShihonKingaku1.Value = Nothing
            End If

            ' The same lookup by the name uclBaseFunction is repeated in the Leave handler, so
            ' both must agree on that name.
            Dim functionControl As JalnorexFunctionControl = CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)
            functionControl.F5Enabled = True
            functionControl.F5KeyText = "上書切替"
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub txtF5Multi_Leave(sender As Object, e As EventArgs) Handles _
    txtJimushoName.Leave _
    , txtZennenMeisaiNoufuHojinzeiKbn.Leave _
    , txtKeiriSekininshaFurigana.Leave _
    , txtHeadDaiName.Leave _
    , txtHeadDaiFuri.Leave _
    , txtHeadHojinFuri.Leave _
    , txtHeadShumoku.Leave _
    , txtHeadKeiriName.Leave _
    , txtHeadShihonKingaku1.Leave _
    , txtZeirishiName.Leave _
    , txtHeadHojin.Leave _
    , txtHeadAddress2.Leave _
    , txtHeadAddress1.Leave _
    , txtKintoMotoKingaku.Leave _
    , txtKingaku02.Leave _
    , txtKingaku18.Leave _
    , txtKingaku19.Leave _
    , txtKingaku20.Leave _
    , txtKingaku21.Leave _
    , txtChihoHouzinTokubetsu.Leave _
    , txtHeadTel.Leave _
    , txtKanyoZeirishiTel.Leave
        ' Leaving any listed field disables F5 and removes its label, whichever field had enabled
        ' it.
        Try
            Dim functionControl As JalnorexFunctionControl = CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)
            functionControl.F5Enabled = False
            functionControl.F5KeyText = ""
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>上書モード：入力項目へ上書モードを切り替え値を設定する。</summary>
    Private Sub MyF5KeyDown() Handles Me.F5KeyDown

        Try
            ' The refills below draw on the per-prefecture rows for the two addresses, the first
            ' client row for names, business type and capital, and the first accounting-contact
            ' row for the accounting names.
            Dim TblHtsYoteiDofukenData As M_HtsYoteiDofukenDataTable = Me.HtsShinkokushoYoteiInputData.HtsYoteiDofukenData.M_HtsYoteiDofuken
            Dim TblHtsBasicInfoData As M_HtsBasicInfoDataTable = Me.HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo
            Dim TblCmmKomonsakiInfo As M_CmmKomonsakiInfoDataTable = Me.HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo
            Dim TblHtsJigyoshoInfo As M_HtsJigyoshoInfoDataTable = Me.HtsShinkokushoYoteiInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo
            Dim TblCmmKomonsakiKeiriTantoshaData As M_CmmKomonsakiKeiriTantoshaDataTable = Me.HtsShinkokushoYoteiInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha

            ' Two new detached rows serve as scratch holders; assigning ItemArray copies a table
            ' row's values into them without adding them to the table.
            Dim dr_js As M_HtsJigyoshoInfoRow = TblHtsJigyoshoInfo.NewM_HtsJigyoshoInfoRow
            Dim dr_js_hon As M_HtsJigyoshoInfoRow = TblHtsJigyoshoInfo.NewM_HtsJigyoshoInfoRow

            '事業所情報.都道府県→事業所番号が最も若い所在地を取得
            If cboToDoFuKen.SelectedIndex <> -1 Then

                For js_ban As Integer = 0 To TblHtsJigyoshoInfo.Count - 1
                    If Not TblHtsJigyoshoInfo(js_ban).IsTodoufukenNull AndAlso
                    TblHtsJigyoshoInfo(js_ban).Todoufuken.Equals(CType(cboToDoFuKen.SelectedItem.Content, String).Trim) Then
                        If dr_js.IsTodoufukenNull Then
                            dr_js.ItemArray = TblHtsJigyoshoInfo(js_ban).ItemArray
                        End If

                        If TblHtsJigyoshoInfo(js_ban).JigyoshoNumber < dr_js.JigyoshoNumber Then
                            dr_js.ItemArray = TblHtsJigyoshoInfo(js_ban).ItemArray
                        End If
                    End If
                Next
            End If
            '本社情報：事業所の主従（数字）-0を取得。
            For jigyosho_no As Integer = 0 To TblHtsJigyoshoInfo.Count - 1
                ' Takes the first office whose Shurui, trimmed, is "0" and stops; if none matches,
                ' dr_js_hon keeps its blank values.
                If Not TblHtsJigyoshoInfo(jigyosho_no).IsShuruiNull AndAlso TblHtsJigyoshoInfo(jigyosho_no).Shurui.Trim.Equals("0") Then
                    dr_js_hon.ItemArray = TblHtsJigyoshoInfo(jigyosho_no).ItemArray
                    Exit For
                End If
            Next

            '他画面をトレースする所在地が選択されていない場合
            If txtHeadAddress1.Focused = True Then
                '道府県が選択されていない場合
                If cboToDoFuKen.SelectedIndex = -1 Then
                    ' With no prefecture selected there is no per-prefecture row to trace, so F5
                    ' only flips the mode and leaves the text and ShitenAddressKbn unchanged.
                    txtHeadAddress1.IsOverWrite = Not txtHeadAddress1.IsOverWrite
                Else

                    If txtHeadAddress1.IsOverWrite Then
                        txtHeadAddress1.IsOverWrite = False
                        ShitenAddressKbn = False
                    Else
                        txtHeadAddress1.IsOverWrite = True
                        ShitenAddressKbn = True
                    End If

                    ' The text is refilled from the selected entry's traced branch address in both
                    ' directions of the toggle: switching to overwrite starts from the traced
                    ' value, and switching back discards manual edits. A null source empties the
                    ' field. This relies on TblHtsYoteiDofukenData rows lining up with the combo
                    ' items by position.
                    If Not TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).IsSheitenAddressJigyosyoRendoNull Then
                        txtHeadAddress1.Text = TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).SheitenAddressJigyosyoRendo
                    Else
                        txtHeadAddress1.Text = ""
                    End If
                End If
            End If

            '他画面をトレースする本店所在地が選択されていない場合
            If txtHeadAddress2.Focused = True Then
                '道府県が選択されていない場合
                If cboToDoFuKen.SelectedIndex = -1 Then
                    ' Same pattern as the branch address: with no prefecture selected, only the
                    ' mode flips.
                    txtHeadAddress2.IsOverWrite = Not txtHeadAddress2.IsOverWrite
                Else
                    If txtHeadAddress2.IsOverWrite Then
                        txtHeadAddress2.IsOverWrite = False
                        HontenAddressKbn = False
                    Else
                        txtHeadAddress2.IsOverWrite = True
                        HontenAddressKbn = True
                    End If

                    ' Refilled from the selected entry's head-office address, or emptied when that
                    ' is null, whichever way the mode went.
                    If Not TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).IsHontenAddressJigyosyoRendoNull Then
                        txtHeadAddress2.Text = TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).HontenAddressJigyosyoRendo
                    Else
                        txtHeadAddress2.Text = ""
                    End If
                End If
            End If

            '他画面をトレースする経理責任者フリガナが選択されていない場合
            If txtKeiriSekininshaFurigana.Focused = True Then
                ' Unlike its neighbours, this field flips before the prefecture check, so it
                ' toggles even with no selection; the flag then copies the new mode only when an
                ' entry is selected.
                txtKeiriSekininshaFurigana.IsOverWrite = Not txtKeiriSekininshaFurigana.IsOverWrite
                '道府県が選択されている場合
                If cboToDoFuKen.SelectedIndex <> -1 Then
                    KeiriSekininshaFuriganaKbn = txtKeiriSekininshaFurigana.IsOverWrite
                    ' Only the first accounting-contact row is used; when the table has no rows,
                    ' the field is emptied.
                    If 0 < TblCmmKomonsakiKeiriTantoshaData.Rows.Count Then
                        HtsCommon.SetNValue(txtKeiriSekininshaFurigana, TblCmmKomonsakiKeiriTantoshaData(0).NKeiriTantoshaNameFurigana)
                    Else
                        txtKeiriSekininshaFurigana.Text = String.Empty
                    End If
                End If
            End If

            '他画面をトレースする経理責任者名が選択されていない場合
            If txtHeadKeiriName.Focused = True Then
                '道府県が選択されていない場合
                If cboToDoFuKen.SelectedIndex = -1 Then
                    ' Uses the same toggle-and-flag pattern as the address fields, filled from the
                    ' contact name of the first accounting-contact row.
                    txtHeadKeiriName.IsOverWrite = Not txtHeadKeiriName.IsOverWrite
                Else
                    If txtHeadKeiriName.IsOverWrite Then
                        txtHeadKeiriName.IsOverWrite = False
                        KeiriSekininshaNameKbn = False
                    Else
                        txtHeadKeiriName.IsOverWrite = True
                        KeiriSekininshaNameKbn = True
                    End If
                    If 0 < TblCmmKomonsakiKeiriTantoshaData.Rows.Count Then
                        HtsCommon.SetNValue(txtHeadKeiriName, TblCmmKomonsakiKeiriTantoshaData(0).NKeiriTantoshaName)
                    Else
                        txtHeadKeiriName.Text = String.Empty
                    End If
                End If
            End If

            '他画面をトレースする事業種目が選択されていない場合
            If txtHeadShumoku.Focused = True Then
                '道府県が選択されていない場合
                If cboToDoFuKen.SelectedIndex = -1 Then
                    txtHeadShumoku.IsOverWrite = Not txtHeadShumoku.IsOverWrite
                Else
                    If txtHeadShumoku.IsOverWrite Then
                        txtHeadShumoku.IsOverWrite = False
                        JigyoShumokuKbn = False
                    Else
                        txtHeadShumoku.IsOverWrite = True
                        JigyoShumokuKbn = True
                    End If
                    ' Client data is read at row 0 without a count check; an empty client table
                    ' throws here, and the Catch shows the F5 error message.
                    If TblCmmKomonsakiInfo(0).IsJigyoShumokuNull Then
                        txtHeadShumoku.Text = ""
                    Else
                        txtHeadShumoku.Text = TblCmmKomonsakiInfo(0).JigyoShumoku
                    End If
                End If
            End If

            '他画面をトレースする前期資産額が選択されていない場合
            If txtHeadShihonKingaku1.Focused = True Then
                '道府県が選択されていない場合
                If cboToDoFuKen.SelectedIndex = -1 Then
                    ' Capital follows the same pattern, with ZenkiShisanOverKbn as its flag.
                    txtHeadShihonKingaku1.IsOverWrite = Not txtHeadShihonKingaku1.IsOverWrite
                Else
                    If txtHeadShihonKingaku1.IsOverWrite Then
                        txtHeadShihonKingaku1.IsOverWrite = False
                        ZenkiShisanOverKbn = False
                    Else
                        txtHeadShihonKingaku1.IsOverWrite = True
                        ZenkiShisanOverKbn = True

                    End If
                    If TblCmmKomonsakiInfo(0).IsShihonkinNull Then
                        txtHeadShihonKingaku1.Value = Nothing
                    Else
                        ' Before display, the capital passes through DecimalUtil.CutDecimal with
                        ' an 11-digit upper and lower bound.
                        txtHeadShihonKingaku1.Value = DecimalUtil.CutDecimal(TblCmmKomonsakiInfo(0).Shihonkin, 99999999999D, -99999999999D)
                    End If
                End If
            End If

            '他画面をトレースする法人名（フリガナ）が選択されていない場合
            If txtHeadHojinFuri.Focused = True Then
                '道府県が選択されていない場合
                If cboToDoFuKen.SelectedIndex = -1 Then
                    ' The name reading, name, representative reading and representative name below
                    ' all repeat this pattern, each with its own flag and its own client-row
                    ' column.
                    txtHeadHojinFuri.IsOverWrite = Not txtHeadHojinFuri.IsOverWrite
                Else

                    If txtHeadHojinFuri.IsOverWrite Then
                        txtHeadHojinFuri.IsOverWrite = False
                        HojinFuriganaKbn = False
                    Else
                        txtHeadHojinFuri.IsOverWrite = True
                        HojinFuriganaKbn = True

                    End If
                    If TblCmmKomonsakiInfo(0).IsKomonsakiNameFuriganaNull Then
                        txtHeadHojinFuri.Text = ""
                    Else
                        txtHeadHojinFuri.Text = TblCmmKomonsakiInfo(0).KomonsakiNameFurigana
                    End If
                End If
            End If

            '他画面をトレースする法人名が選択されていない場合
            If txtHeadHojin.Focused = True Then
                '道府県が選択されていない場合
                If cboToDoFuKen.SelectedIndex = -1 Then
                    txtHeadHojin.IsOverWrite = Not txtHeadHojin.IsOverWrite
                Else

                    If txtHeadHojin.IsOverWrite Then
                        txtHeadHojin.IsOverWrite = False
                        HojinNameKbn = False
                    Else
                        txtHeadHojin.IsOverWrite = True
                        HojinNameKbn = True

                    End If
                    If TblCmmKomonsakiInfo(0).IsKomonsakiNameNull Then
                        txtHeadHojin.Text = ""
                    Else
                        txtHeadHojin.Text = TblCmmKomonsakiInfo(0).KomonsakiName
                    End If
                End If
            End If

            '他画面をトレースする代表者（フリガナ）が選択されていない場合
            If txtHeadDaiFuri.Focused = True Then
                '道府県が選択されていない場合
                If cboToDoFuKen.SelectedIndex = -1 Then
                    txtHeadDaiFuri.IsOverWrite = Not txtHeadDaiFuri.IsOverWrite
                Else
                    If txtHeadDaiFuri.IsOverWrite Then
                        txtHeadDaiFuri.IsOverWrite = False
                        DaihyoshaFuriganaKbn = False
                    Else
                        txtHeadDaiFuri.IsOverWrite = True
                        DaihyoshaFuriganaKbn = True
                    End If
                    If TblCmmKomonsakiInfo(0).IsDaihyoshaNameFuriganaNull Then
                        txtHeadDaiFuri.Text = ""
                    Else
                        txtHeadDaiFuri.Text = TblCmmKomonsakiInfo(0).DaihyoshaNameFurigana
                    End If
                End If
            End If

            '他画面をトレースする代表者が選択されていない場合
            If txtHeadDaiName.Focused = True Then
                '道府県が選択されていない場合
                If cboToDoFuKen.SelectedIndex = -1 Then
                    txtHeadDaiName.IsOverWrite = Not txtHeadDaiName.IsOverWrite
                Else
                    If txtHeadDaiName.IsOverWrite Then
                        txtHeadDaiName.IsOverWrite = False
                        DaihyoshaNameKbn = False
                    Else
                        txtHeadDaiName.IsOverWrite = True
                        DaihyoshaNameKbn = True
                    End If
                    If TblCmmKomonsakiInfo(0).IsDaihyoshaNameNull Then
                        txtHeadDaiName.Text = ""
                    Else
                        txtHeadDaiName.Text = TblCmmKomonsakiInfo(0).DaihyoshaName
                    End If
                End If
            End If

            '他画面をトレースする事務所名が選択されていない場合
            If txtJimushoName.Focused = True Then
                ' The office and tax accountant names only flip their mode here; nothing is
                ' refilled and no flag is set.
                txtJimushoName.IsOverWrite = Not txtJimushoName.IsOverWrite
            End If
            '他画面をトレースする税理士名が選択されていない場合
            If txtZeirishiName.Focused = True Then
                txtZeirishiName.IsOverWrite = Not txtZeirishiName.IsOverWrite
            End If
            '他画面をトレースする電話番号が選択されていない場合
            If ActiveControl.Name.Equals(txtHeadTel.Name) Then
                txtHeadTel.IsOverWrite = Not txtHeadTel.IsOverWrite
            End If
            '他画面をトレースする電話番号が選択されていない場合
            If ActiveControl.Name.Equals(txtKanyoZeirishiTel.Name) Then
                txtKanyoZeirishiTel.IsOverWrite = Not txtKanyoZeirishiTel.IsOverWrite
            End If

            '他画面をトレースする納付税額が選択されていない場合
            If txtKingaku18.Focused = True Then
                ' The amount fields only flip their mode: no value is refilled and no flag is set,
                ' unlike the header fields above.
                If txtKingaku18.IsOverWrite Then
                    txtKingaku18.IsOverWrite = False
                Else
                    txtKingaku18.IsOverWrite = True
                End If
            End If

            '他画面をトレースする納付税額が選択されていない場合
            If txtKingaku19.Focused = True Then
                If txtKingaku19.IsOverWrite Then
                    txtKingaku19.IsOverWrite = False
                Else
                    txtKingaku19.IsOverWrite = True
                End If
            End If

            '他画面をトレースする利子税の額が選択されていない場合
            If txtKingaku02.Focused = True Then
                ' A plain inversion, with the same effect as the If/Else form used for the
                ' neighbouring amounts.
                txtKingaku02.IsOverWrite = Not txtKingaku02.IsOverWrite
            End If

            '他画面をトレースする延滞金の額が選択されていない場合
            If txtKingaku20.Focused = True Then
                If txtKingaku20.IsOverWrite Then
                    txtKingaku20.IsOverWrite = False
                Else
                    txtKingaku20.IsOverWrite = True
                End If
            End If

            '他画面をトレースする合計額 (第18~第20)の額が選択されていない場合
            If txtKingaku21.Focused = True Then
                If txtKingaku21.IsOverWrite Then
                    txtKingaku21.IsOverWrite = False
                Else
                    txtKingaku21.IsOverWrite = True
                End If
            End If

            '他画面をトレースする地方法人特別税の額が選択されていない場合
            If txtChihoHouzinTokubetsu.Focused = True Then
                If txtChihoHouzinTokubetsu.IsOverWrite Then
                    txtChihoHouzinTokubetsu.IsOverWrite = False
                Else
                    txtChihoHouzinTokubetsu.IsOverWrite = True
                End If
            End If

            '他画面をトレースする前年欄外の等による復興法人税の課税区分が選択されていない場合
            If txtZennenMeisaiNoufuHojinzeiKbn.Focused = True Then
                ' Again only the mode flips, for this field and the paid-amount field below.
                txtZennenMeisaiNoufuHojinzeiKbn.IsOverWrite = Not txtZennenMeisaiNoufuHojinzeiKbn.IsOverWrite
            End If

            '他画面をトレースする既納付の中間納付額又は確定納付額の額が選択されていない場合
            If txtKintoMotoKingaku.Focused = True Then
                txtKintoMotoKingaku.IsOverWrite = Not txtKintoMotoKingaku.IsOverWrite
            End If

        Catch ex As Exception
            ' Any failure in the lookups or refills above is reported once for the whole key
            ' press.
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "F7：所在地切替"

    ''' <summary>
    ''' F7処理
    ''' </summary>
    Private Sub MyF7KeyDown() Handles Me.F7KeyDown
        ' F7 does nothing while the function bar has it disabled.
        If Not UclBaseFunction.F7Enabled Then
            Return
        End If

        '入力値チェック
        Validate()
        '表示項目のデータへの更新
        UpdateData()
        ' Validate and UpdateData have already run at this point, so control edits reach the data
        ' set before the dialog opens and before any reload replaces the controls' contents.
        Try
            ' The current AddressOutputKbn is captured from row 0 before the dialog opens, so a
            ' change can be detected when it closes.
            Dim oldAddressOutputKbn As String = Me.HtsShinkokushoYoteiInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).AddressOutputKbn

            ' The dialog receives the page's HtsChihoBasicInfoData; Using disposes the dialog
            ' after it closes.
            Using dlg As New frmHtsShozaichiKirikae()
                '地方基本情報の取得
                dlg.HtsChihoBasicInfoData = Me.HtsShinkokushoYoteiInputData.HtsChihoBasicInfoData
                ' The page is redrawn only when the dialog returns OK and AddressOutputKbn differs
                ' from the captured value; cancelling, or confirming without a change, leaves the
                ' page as it was. Focus moves to txtHeadHojinFuri first, then SetVisible and
                ' cboToDoFuKenChanged rebuild the page for the new setting.
                If FormController.Instance.ShowDialog(dlg, Me.TreeBase, Nothing) = DialogResult.OK AndAlso oldAddressOutputKbn <> Me.HtsShinkokushoYoteiInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).AddressOutputKbn Then
                    Me.txtHeadHojinFuri.Focus()
                    SetVisible()
                    cboToDoFuKenChanged()
                End If
            End Using

        Catch ex As Exception
            ' Errors here show the message built by HtsCommon.GetErrorMessage from the exception,
            ' not the fixed text used by the other handlers in this file.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region " OverWriteCheckedChanged "

    ''' <summary>
    ''' Refills the field only when the per-prefecture table has rows, the field has focus, the mode
    ''' is traced and a prefecture is selected. Example: turning overwrite off while entry 2 is
    ''' selected shows row 2's SheitenAddressJigyosyoRendo, or an empty field when that is null.
    ''' </summary>
    Private Sub txtHeadAddress1_OverWriteCheckedChanged() Handles txtHeadAddress1.OverWriteCheckedChanged
        Try
            '行移動後、F5（上書モード切替）押下時はF5処理側でセットしている為、
            'F5処理時にはセットする必要はない（ここでセットしてしまうと作用が打ち消されてしまう）
            '但し、直接切り替えボタンを押下した場合、ここでのみで処理する必要がある 
            If 0 < TblHtsYoteiDofukenData.Count AndAlso txtHeadAddress1.Focused = True AndAlso txtHeadAddress1.IsOverWrite = False _
            AndAlso cboToDoFuKen.SelectedIndex <> -1 Then
                If Not TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).IsSheitenAddressJigyosyoRendoNull Then
                    txtHeadAddress1.Text = TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).SheitenAddressJigyosyoRendo
                Else
                    txtHeadAddress1.Text = ""
                End If
            End If
            ' With no prefecture selected, returning to traced mode empties the field, because
            ' there is no entry to trace.
            If cboToDoFuKen.SelectedIndex = -1 AndAlso txtHeadAddress1.IsOverWrite = False Then
                txtHeadAddress1.Text = ""
            End If

            ' Whichever branch ran, the flag ends equal to the field's current mode.
            ShitenAddressKbn = txtHeadAddress1.IsOverWrite
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' Mirrors the branch address handler for the head-office address, with HontenAddressKbn as its
    ''' flag.
    ''' </summary>
    Private Sub txtHeadAddress2_OverWriteCheckedChanged() Handles txtHeadAddress2.OverWriteCheckedChanged
        Try
            '行移動後、F5（上書モード切替）押下時はF5処理側でセットしている為、
            'F5処理時にはセットする必要はない（ここでセットしてしまうと作用が打ち消されてしまう）
            '但し、直接切り替えボタンを押下した場合、ここでのみで処理する必要がある 
            If 0 < TblHtsYoteiDofukenData.Count AndAlso txtHeadAddress2.Focused = True AndAlso txtHeadAddress2.IsOverWrite = False _
            AndAlso cboToDoFuKen.SelectedIndex <> -1 Then
                If Not TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).IsHontenAddressJigyosyoRendoNull Then
                    txtHeadAddress2.Text = TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).HontenAddressJigyosyoRendo
                Else
                    txtHeadAddress2.Text = ""
                End If

            End If
            ' With no prefecture selected, traced mode again means an empty field.
            If cboToDoFuKen.SelectedIndex = -1 AndAlso txtHeadAddress2.IsOverWrite = False Then
                txtHeadAddress2.Text = ""
            End If

            HontenAddressKbn = txtHeadAddress2.IsOverWrite
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' The business type comes from client row 0. Unlike the address handlers, the no-prefecture
    ''' case refills from that row instead of clearing, since this source does not depend on the
    ''' selected prefecture.
    ''' </summary>
    Private Sub txtHeadShumoku_OverWriteCheckedChanged() Handles txtHeadShumoku.OverWriteCheckedChanged
        Try
            '行移動後、F5（上書モード切替）押下時はF5処理側でセットしている為、
            'F5処理時にはセットする必要はない（ここでセットしてしまうと作用が打ち消されてしまう）
            '但し、直接切り替えボタンを押下した場合、ここでのみで処理する必要がある 
            If 0 < TblHtsYoteiDofukenData.Count AndAlso txtHeadShumoku.Focused = True AndAlso txtHeadShumoku.IsOverWrite = False Then
                If TblCmmKomonsakiInfo(0).IsJigyoShumokuNull Then
                    txtHeadShumoku.Text = ""
                Else
                    txtHeadShumoku.Text = TblCmmKomonsakiInfo(0).JigyoShumoku
                End If
            End If
            If cboToDoFuKen.SelectedIndex = -1 AndAlso txtHeadShumoku.IsOverWrite = False Then
                If TblCmmKomonsakiInfo(0).IsJigyoShumokuNull Then
                    txtHeadShumoku.Text = ""
                Else
                    txtHeadShumoku.Text = TblCmmKomonsakiInfo(0).JigyoShumoku
                End If
            End If
            JigyoShumokuKbn = txtHeadShumoku.IsOverWrite
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' The first refill checks neither the per-prefecture row count nor the selection. Both refills
    ''' apply the same CutDecimal bounds and set Nothing when the source capital is null.
    ''' </summary>
    Private Sub txtHeadShihonKingaku1_OverWriteCheckedChanged() Handles txtHeadShihonKingaku1.OverWriteCheckedChanged
        Try
            '行移動後、F5（上書モード切替）押下時はF5処理側でセットしている為、
            'F5処理時にはセットする必要はない（ここでセットしてしまうと作用が打ち消されてしまう）
            '但し、直接切り替えボタンを押下した場合、ここでのみで処理する必要がある 
            If txtHeadShihonKingaku1.Focused = True AndAlso txtHeadShihonKingaku1.IsOverWrite = False Then
                If TblCmmKomonsakiInfo(0).IsShihonkinNull Then
                    txtHeadShihonKingaku1.Value = Nothing
                Else
                    txtHeadShihonKingaku1.Value = DecimalUtil.CutDecimal(TblCmmKomonsakiInfo(0).Shihonkin, 99999999999D, -99999999999D)
                End If
            End If
            If cboToDoFuKen.SelectedIndex = -1 AndAlso txtHeadShihonKingaku1.IsOverWrite = False Then
                If TblCmmKomonsakiInfo(0).IsShihonkinNull Then
                    txtHeadShihonKingaku1.Value = Nothing
                Else
                    txtHeadShihonKingaku1.Value = DecimalUtil.CutDecimal(TblCmmKomonsakiInfo(0).Shihonkin, 99999999999D, -99999999999D)
                End If
            End If
            ZenkiShisanOverKbn = txtHeadShihonKingaku1.IsOverWrite
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Both refill blocks can run in one call when the field has focus in traced mode with no
    ''' prefecture selected; they write the same reading twice.
    ''' </summary>
    Private Sub txtHeadHojinFuri_OverWriteCheckedChanged() Handles txtHeadHojinFuri.OverWriteCheckedChanged
        Try
            '行移動後、F5（上書モード切替）押下時はF5処理側でセットしている為、
            'F5処理時にはセットする必要はない（ここでセットしてしまうと作用が打ち消されてしまう）
            '但し、直接切り替えボタンを押下した場合、ここでのみで処理する必要がある 
            If 0 < TblHtsYoteiDofukenData.Count AndAlso txtHeadHojinFuri.Focused = True AndAlso txtHeadHojinFuri.IsOverWrite = False Then
                If TblCmmKomonsakiInfo(0).IsKomonsakiNameFuriganaNull Then
                    txtHeadHojinFuri.Text = ""
                Else
                    txtHeadHojinFuri.Text = TblCmmKomonsakiInfo(0).KomonsakiNameFurigana
                End If
            End If
            If cboToDoFuKen.SelectedIndex = -1 AndAlso txtHeadHojinFuri.IsOverWrite = False Then
                If TblCmmKomonsakiInfo(0).IsKomonsakiNameFuriganaNull Then
                    txtHeadHojinFuri.Text = ""
                Else
                    txtHeadHojinFuri.Text = TblCmmKomonsakiInfo(0).KomonsakiNameFurigana
                End If
            End If
            HojinFuriganaKbn = txtHeadHojinFuri.IsOverWrite
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#End Region

End Class
