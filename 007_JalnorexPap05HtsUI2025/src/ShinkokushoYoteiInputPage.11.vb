' Handles the override toggles on the interim return's input fields. When the user switches a
' field into or out of manual overwrite while it has focus, the handler reloads the field from one
' of three sources: the client master row (TblCmmKomonsakiInfo), the accounting-staff row
' (TblCmmKomonsakiKeiriTantosha), or the M_HtsC20x03 row found by office ID, internal ID and the
' code at cboShikuTyoson's selected index. Most handlers then record the control's IsOverWrite in
' a matching Kbn property for later use by the page. Amount-related toggles call CalcClass(True)
' instead, recomputing only when overwrite is turned off. The KeyExit handlers route arrow-key
' exits between the municipality combo, the submission destination combo and the reference number
' field, and every handler swallows exceptions behind the same generic error dialog.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.UI.Utility
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI2025.HtsCommon

''' <summary>
''' 予定申告書入力
''' </summary>
Partial Public Class frmHtsY20x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

#Region "メンバー変数"

#End Region

#Region "フォームイベント"

    ''' <summary>
    ''' Reloads the capital amount from the client row whenever the toggle flips with focus, in
    ''' either direction, and stores the resulting overwrite state in ZenkiShisanOverKbn.
    ''' </summary>
    Private Sub txtShihonShutsushiKingaku1_OverWriteCheckedChanged() Handles txtShihonShutsushiKingaku1.OverWriteCheckedChanged
        Try
            ' Only a toggle made while this field has focus reloads it, and only once the
            ' municipality list has items. Row 0 is read without a row count check, so an empty
            ' client table throws into the Catch.
            If cboShikuTyoson.Items.Count > 0 AndAlso txtShihonShutsushiKingaku1.Focused Then
                If TblCmmKomonsakiInfo(0).IsShihonkinNull Then
                    txtShihonShutsushiKingaku1.Value = Nothing
                Else
                    ' CutDecimal receives the capital together with 99999999999 and -99999999999
                    ' as its limits; a null capital leaves the field empty instead.
                    txtShihonShutsushiKingaku1.Value = DecimalUtil.CutDecimal(TblCmmKomonsakiInfo(0).Shihonkin, 99999999999D, -99999999999D)
                End If
            End If

            ' Runs even when the reload above was skipped, so the flag follows every toggle,
            ' including ones raised without focus.
            ZenkiShisanOverKbn = txtShihonShutsushiKingaku1.IsOverWrite
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 法人（人格のない社団等）フリガナのオーバーライト変更時のイベント
    ''' </summary>
    Private Sub txtHojinFurigana_OverWriteCheckedChanged() Handles txtHojinFurigana.OverWriteCheckedChanged
        Try
            ' Same pattern as the capital handler: reload from client row 0 on any focused toggle,
            ' with a null column giving an empty string.
            If cboShikuTyoson.Items.Count > 0 AndAlso txtHojinFurigana.Focused Then
                If TblCmmKomonsakiInfo(0).IsKomonsakiNameFuriganaNull Then
                    txtHojinFurigana.Text = ""
                Else
                    txtHojinFurigana.Text = TblCmmKomonsakiInfo(0).KomonsakiNameFurigana
                End If
            End If

            ' The Kbn property is assigned after the reload, so it holds the state the user just
            ' chose; an exception in the reload skips this assignment.
            HojinFuriganaKbn = txtHojinFurigana.IsOverWrite
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 法人（人格のない社団等）名のオーバーライト変更時のイベント
    ''' </summary>
    Private Sub txtHojinName_OverWriteCheckedChanged() Handles txtHojinName.OverWriteCheckedChanged
        Try
            If cboShikuTyoson.Items.Count > 0 AndAlso txtHojinName.Focused Then
                If TblCmmKomonsakiInfo(0).IsKomonsakiNameNull Then
                    txtHojinName.Text = ""
                Else
                    txtHojinName.Text = TblCmmKomonsakiInfo(0).KomonsakiName
                End If
            End If

            HojinNameKbn = txtHojinName.IsOverWrite
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 代表者のフリガナのオーバーライト変更時のイベント
    ''' </summary>
    Private Sub txtDaihyoFrigana_OverWriteCheckedChanged() Handles txtDaihyoFrigana.OverWriteCheckedChanged
        Try
            If cboShikuTyoson.Items.Count > 0 AndAlso txtDaihyoFrigana.Focused Then
                If TblCmmKomonsakiInfo(0).IsDaihyoshaNameFuriganaNull Then
                    txtDaihyoFrigana.Text = ""
                Else
                    txtDaihyoFrigana.Text = TblCmmKomonsakiInfo(0).DaihyoshaNameFurigana
                End If
            End If

            DaihyoshaFuriganaKbn = txtDaihyoFrigana.IsOverWrite
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 経理責任者のフリガナのオーバーライト変更時のイベント
    ''' </summary>
    Private Sub txtKeiriSekininshaFurigana_OverWriteCheckedChanged() Handles txtKeiriSekininshaFurigana.OverWriteCheckedChanged
        Try
            ' Unlike the name fields above, this one reloads only when overwrite is switched off,
            ' and it does not require the municipality list to have items.
            If txtKeiriSekininshaFurigana.Focused AndAlso Not txtKeiriSekininshaFurigana.IsOverWrite Then
                ' The accounting-staff table may be empty; in that case the field is cleared
                ' rather than reading row 0.
                If TblCmmKomonsakiKeiriTantosha.Rows.Count > 0 Then
                    SetNValue(txtKeiriSekininshaFurigana, TblCmmKomonsakiKeiriTantosha(0).NKeiriTantoshaNameFurigana)
                Else
                    txtKeiriSekininshaFurigana.Text = String.Empty
                End If
            End If

            KeiriSekininshaFuriganaKbn = txtKeiriSekininshaFurigana.IsOverWrite
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 経理責任者のオーバーライト変更時のイベント
    ''' </summary>
    Private Sub txtKeiriSekininshaName_OverWriteCheckedChanged() Handles txtKeiriSekininshaName.OverWriteCheckedChanged
        Try
            ' Needs a loaded municipality list, focus and overwrite off together; switching
            ' overwrite on keeps whatever was typed.
            If cboShikuTyoson.Items.Count > 0 AndAlso txtKeiriSekininshaName.Focused AndAlso Not txtKeiriSekininshaName.IsOverWrite Then
                If TblCmmKomonsakiKeiriTantosha.Rows.Count > 0 Then
                    SetNValue(txtKeiriSekininshaName, TblCmmKomonsakiKeiriTantosha(0).NKeiriTantoshaName)
                Else
                    txtKeiriSekininshaName.Text = String.Empty
                End If
            End If

            KeiriSekininshaNameKbn = txtKeiriSekininshaName.IsOverWrite
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 代表者のオーバーライト変更時のイベント
    ''' </summary>
    Private Sub txtDaihyoName_OverWriteCheckedChanged() Handles txtDaihyoName.OverWriteCheckedChanged
        Try
            If cboShikuTyoson.Items.Count > 0 AndAlso txtDaihyoName.Focused Then
                If TblCmmKomonsakiInfo(0).IsDaihyoshaNameNull Then
                    txtDaihyoName.Text = ""
                Else
                    txtDaihyoName.Text = TblCmmKomonsakiInfo(0).DaihyoshaName
                End If
            End If

            DaihyoshaNameKbn = txtDaihyoName.IsOverWrite
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 納付額のオーバーライト変更時のイベント
    ''' </summary>
    Private Sub txtYoteiShinkokuZeigaku_OverWriteCheckedChanged() Handles txtYoteiShinkokuZeigaku.OverWriteCheckedChanged
        Try
            ' Recalculation follows only the switch back to automatic; turning overwrite on keeps
            ' the typed amount. A selected municipality is required, not just a populated list.
            If txtYoteiShinkokuZeigaku.Focused AndAlso cboShikuTyoson.SelectedIndex <> -1 AndAlso Not txtYoteiShinkokuZeigaku.IsOverWrite Then
                CalcClass(True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 事務所・事業所１行目のオーバーライト変更時のイベント
    ''' </summary>
    Private Sub txtJimushoMeisho1_OverWriteCheckedChanged() Handles txtJimushoMeisho1.OverWriteCheckedChanged
        Try
            ' With a municipality selected, the field is reloaded from that municipality's row
            ' whichever way the toggle went; with none selected, it is cleared only when overwrite
            ' was switched off.
            If txtJimushoMeisho1.Focused Then
                If cboShikuTyoson.SelectedIndex <> -1 Then
                    ' arrListCode is indexed by the combo's SelectedIndex, so its order has to
                    ' match cboShikuTyoson's items. If no row has this key, the Find returns
                    ' Nothing and the null check below throws into the Catch.
                    Dim RowHtsC20x03 As HtsC20x03Data.M_HtsC20x03Row = HtsShinkokushoYoteiInputData.HtsC20x03Data.M_HtsC20x03.FindByJimushoIDNaibuIDShikuchosonCode(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, CStr(arrListCode(cboShikuTyoson.SelectedIndex)))

                    If Not RowHtsC20x03.IsJimushoJigyoushoName1JigyosyoRendoNull Then
                        txtJimushoMeisho1.Text = RowHtsC20x03.JimushoJigyoushoName1JigyosyoRendo
                    Else
                        txtJimushoMeisho1.Text = ""
                    End If
                ElseIf Not txtJimushoMeisho1.IsOverWrite Then
                    txtJimushoMeisho1.Text = ""
                End If
            End If

            JimushoJigyoushoName1Kbn = txtJimushoMeisho1.IsOverWrite
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 事務所・事業所１行目のオーバーライト変更時のイベント
    ''' </summary>
    Private Sub txtJimushoShozaichi1_OverWriteCheckedChanged() Handles txtJimushoShozaichi1.OverWriteCheckedChanged
        Try
            ' Same rules as txtJimushoMeisho1, reading the first address line column instead of
            ' the name.
            If txtJimushoShozaichi1.Focused Then
                If cboShikuTyoson.SelectedIndex <> -1 Then
                    Dim RowHtsC20x03 As HtsC20x03Data.M_HtsC20x03Row = HtsShinkokushoYoteiInputData.HtsC20x03Data.M_HtsC20x03.FindByJimushoIDNaibuIDShikuchosonCode(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, CStr(arrListCode(cboShikuTyoson.SelectedIndex)))

                    If Not RowHtsC20x03.IsJimushoJigyoushoAddress1JigyosyoRendoNull Then
                        txtJimushoShozaichi1.Text = RowHtsC20x03.JimushoJigyoushoAddress1JigyosyoRendo
                    Else
                        txtJimushoShozaichi1.Text = ""
                    End If
                ElseIf Not txtJimushoShozaichi1.IsOverWrite Then
                    txtJimushoShozaichi1.Text = ""
                End If
            End If

            JimushoJigyoushoAddress1Kbn = txtJimushoShozaichi1.IsOverWrite
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 事務所・事業所２行目のオーバーライト変更時のイベント
    ''' </summary>
    Private Sub txtJimushoMeisho2_OverWriteCheckedChanged() Handles txtJimushoMeisho2.OverWriteCheckedChanged
        Try
            ' Same rules as txtJimushoMeisho1, for the second name line.
            If txtJimushoMeisho2.Focused Then
                If cboShikuTyoson.SelectedIndex <> -1 Then
                    Dim RowHtsC20x03 As HtsC20x03Data.M_HtsC20x03Row = HtsShinkokushoYoteiInputData.HtsC20x03Data.M_HtsC20x03.FindByJimushoIDNaibuIDShikuchosonCode(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, CStr(arrListCode(cboShikuTyoson.SelectedIndex)))

                    If Not RowHtsC20x03.IsJimushoJigyoushoName2JigyosyoRendoNull Then
                        txtJimushoMeisho2.Text = RowHtsC20x03.JimushoJigyoushoName2JigyosyoRendo
                    Else
                        txtJimushoMeisho2.Text = ""
                    End If
                ElseIf Not txtJimushoMeisho2.IsOverWrite Then
                    txtJimushoMeisho2.Text = ""
                End If
            End If

            JimushoJigyoushoName2Kbn = txtJimushoMeisho2.IsOverWrite
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 事務所・事業所２行目のオーバーライト変更時のイベント
    ''' </summary>
    Private Sub txtJimushoShozaichi2_OverWriteCheckedChanged() Handles txtJimushoShozaichi2.OverWriteCheckedChanged
        Try
            ' Same rules as txtJimushoMeisho1, for the second address line.
            If txtJimushoShozaichi2.Focused Then
                If cboShikuTyoson.SelectedIndex <> -1 Then
                    Dim RowHtsC20x03 As HtsC20x03Data.M_HtsC20x03Row = HtsShinkokushoYoteiInputData.HtsC20x03Data.M_HtsC20x03.FindByJimushoIDNaibuIDShikuchosonCode(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, CStr(arrListCode(cboShikuTyoson.SelectedIndex)))

                    If Not RowHtsC20x03.IsJimushoJigyoushoAddress2JigyosyoRendoNull Then
                        txtJimushoShozaichi2.Text = RowHtsC20x03.JimushoJigyoushoAddress2JigyosyoRendo
                    Else
                        txtJimushoShozaichi2.Text = ""
                    End If
                ElseIf Not txtJimushoShozaichi2.IsOverWrite Then
                    txtJimushoShozaichi2.Text = ""
                End If
            End If

            JimushoJigyoushoAddress2Kbn = txtJimushoShozaichi2.IsOverWrite
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 納税地の電話番号オーバーライト時のイベントハンドラ
    ''' </summary>
    Private Sub txtTelNo_OverWriteCheckedChanged() Handles txtTelNo.OverWriteCheckedChanged
        Try
            ' Focus is tested by comparing ActiveControl's name with this control's name rather
            ' than through Focused; with no active control the whole reload is skipped. This
            ' handler stores no Kbn flag.
            If Not IsNothing(Me.ActiveControl) AndAlso Me.ActiveControl.Name.Equals(txtTelNo.Name) Then
                If cboShikuTyoson.SelectedIndex <> -1 Then
                    Dim RowHtsC20x03 As HtsC20x03Data.M_HtsC20x03Row = HtsShinkokushoYoteiInputData.HtsC20x03Data.M_HtsC20x03.FindByJimushoIDNaibuIDShikuchosonCode(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, CStr(arrListCode(cboShikuTyoson.SelectedIndex)))

                    ' Turning overwrite on changes nothing, so the typed number stays.
                    If Not txtTelNo.IsOverWrite Then
                        With HtsShinkokushoYoteiInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo
                            ' Builds a DataTable.Select expression in which JimushoID and the
                            ' municipality code are quoted as strings and NaibuID is inserted as a
                            ' bare number; for example, office A01, NaibuID 7 and code 001 give
                            ' JimushoID = 'A01' AND NaibuID = 7 AND ShichosonCode = '001'.
                            Dim filter As String = "JimushoID = '" & UserContext.JimushoID & "' AND NaibuID = " & UserContext.Komonsaki.NaibuID.ToString() & " AND ShichosonCode = '" & RowHtsC20x03.ShikuchosonCode & "'"
                            ' Each candidate's address is rebuilt as prefecture plus municipality,
                            ' both with trailing spaces trimmed, plus the address, then cut to 48
                            ' by MidB2 from position 1; for example, "P  ", "M " and "Addr"
                            ' compare as "PMAddr". The first match wins, and with no match the
                            ' field keeps its value.
                            For Each row As DataRow In .Select(filter)
                                '条件一致した自社の納税地に設定されている支店アドレスと
                                '画面上の納税地アドレスが一致している場合値をセットする
                                If RowHtsC20x03.ShitenAddressJigyosyoRendo = Strings.MidB2(NStr(row.Item("Todoufuken")).TrimEnd + NStr(row.Item("Shichoson")).TrimEnd + NStr(row.Item("Address")), 1, 48).Value Then
                                    SetNValue(txtTelNo, row.Item("Tel"))
                                    ' The control's Tel1, Tel2 and Tel3 parts are written into the
                                    ' row's three phone columns, keeping the municipality row in
                                    ' step with the screen.
                                    RowHtsC20x03.NozeichiTelShigaiRendo = txtTelNo.Tel1
                                    RowHtsC20x03.NozeichiTelShinaiRendo = txtTelNo.Tel2
                                    RowHtsC20x03.NozeichiTelBangoRendo = txtTelNo.Tel3
                                    Exit For
                                End If
                            Next
                        End With
                    End If
                Else
                    ' With no municipality selected there is no row to reload from, so the number
                    ' is cleared, but only when overwrite was switched off.
                    If Not txtTelNo.IsOverWrite Then
                        txtTelNo.DBValue = ""
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 関与税理士の電話番号オーバーライト時のイベントハンドラ
    ''' </summary>
    Private Sub txtKanyoZeirishiTel_OverWriteCheckedChanged() Handles txtKanyoZeirishiTel.OverWriteCheckedChanged
        Try
            If Not IsNothing(Me.ActiveControl) AndAlso Me.ActiveControl.Name.Equals(txtKanyoZeirishiTel.Name) Then
                If cboShikuTyoson.SelectedIndex <> -1 Then
                    Dim RowHtsC20x03 As HtsC20x03Data.M_HtsC20x03Row = HtsShinkokushoYoteiInputData.HtsC20x03Data.M_HtsC20x03.FindByJimushoIDNaibuIDShikuchosonCode(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, CStr(arrListCode(cboShikuTyoson.SelectedIndex)))

                    If Not txtKanyoZeirishiTel.IsOverWrite Then
                        With HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo
                            ' Reloads from client row 0 and writes the same value into the
                            ' municipality row, so screen and row agree.
                            SetNValue(txtKanyoZeirishiTel, .Item(0).NKanyoZeirishiTel)
                            RowHtsC20x03.NKanyoZeirishiTel = .Item(0).NKanyoZeirishiTel
                        End With
                    End If
                Else
                    If Not txtKanyoZeirishiTel.IsOverWrite Then
                        txtKanyoZeirishiTel.DBValue = ""
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 法人税区分のオーバーライト変更時のイベント
    ''' </summary>
    Private Sub txtZennenMeisaiNoufuHojinzeiKbn_OverWriteCheckedChanged() Handles txtZennenMeisaiNoufuHojinzeiKbn.OverWriteCheckedChanged
        Try
            ' Same trigger as the payment amount toggle: focused, municipality selected and
            ' overwrite switched off before recalculating.
            If txtZennenMeisaiNoufuHojinzeiKbn.Focused AndAlso cboShikuTyoson.SelectedIndex <> -1 AndAlso Not txtZennenMeisaiNoufuHojinzeiKbn.IsOverWrite Then
                CalcClass(True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' One shared handler for the eight ShiteiKintoWarigaku fields and txtKintoWarigakuCalc.
    ''' </summary>
    Private Sub txt_OverWriteCheckedChanged() Handles txtShiteiKintoWarigaku1.OverWriteCheckedChanged, txtShiteiKintoWarigaku2.OverWriteCheckedChanged, _
                                                      txtShiteiKintoWarigaku3.OverWriteCheckedChanged, txtShiteiKintoWarigaku4.OverWriteCheckedChanged, _
                                                      txtShiteiKintoWarigaku5.OverWriteCheckedChanged, txtShiteiKintoWarigaku6.OverWriteCheckedChanged, _
                                                      txtShiteiKintoWarigaku7.OverWriteCheckedChanged, txtShiteiKintoWarigaku8.OverWriteCheckedChanged, _
                                                      txtKintoWarigakuCalc.OverWriteCheckedChanged
        ' Checked before the Try, so toggles raised while IsSettingData is set never reach
        ' CalcClass.
        If IsSettingData Then Exit Sub

        Try
            ' Checks the state of Me.ActiveControl, not the control that raised the event. A
            ' recalculation runs only when the focused field is not in manual entry and a municipality
            ' is selected.
            If cboShikuTyoson.SelectedIndex <> -1 AndAlso UIUtil.GetResultTextState(Me.ActiveControl) <> Global.Jalnorex.Pap05.Framework.UI.UIUtil.TextState.OverWrite Then
                CalcClass(True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 提出先名称でKeyExit時のイベント
    ''' </summary>
    Private Sub cboTeishutsusakiName_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles cboTeishutsusakiName.KeyExit
        Try
            ' Up and Left go back to the municipality combo; Down and Right move forward. Other
            ' keys fall through with no action.
            Select Case e.Key
                Case GrapeCity.Win.Input.ExitKeys.Up, _
                    GrapeCity.Win.Input.ExitKeys.Left
                    cboShikuTyoson.Focus()
                Case GrapeCity.Win.Input.ExitKeys.Down, _
                    GrapeCity.Win.Input.ExitKeys.Right
                    ' Moves to the next tab-stop control after the destination combo, searching
                    ' nested containers and wrapping past the last control.
                    SelectNextControl(cboTeishutsusakiName, True, True, True, True)
                    Exit Sub
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 整理番号でKeyExit時のイベント
    ''' </summary>
    Private Sub txtSeiriNo_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtSeiriNo.KeyExit
        Try
            ' Up and Left jump to the eLTAX destination guide field.
            Select Case e.Key
                Case GrapeCity.Win.Input.ExitKeys.Up _
                   , GrapeCity.Win.Input.ExitKeys.Left
                    txtEltaxTeishutsusakiGuide.Focus()
                    Exit Sub
                ' Down is matched but does nothing, the same as any unlisted key.
                Case GrapeCity.Win.Input.ExitKeys.Down
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 市区町村でKeyExit時のイベント
    ''' </summary>
    Private Sub cboShikuTyoson_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles cboShikuTyoson.KeyExit
        Try
            Select Case e.Key
                ' Down and Right move to the destination name combo.
                Case GrapeCity.Win.Input.ExitKeys.Down _
                    , GrapeCity.Win.Input.ExitKeys.Right
                    cboTeishutsusakiName.Focus()
                    ' SelectAll after Focus leaves the existing destination name highlighted, so
                    ' typing replaces it.
                    cboTeishutsusakiName.SelectAll()
                    Exit Sub
                ' Left is listed without an action, and Up is not handled here.
                Case GrapeCity.Win.Input.ExitKeys.Left
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

End Class
