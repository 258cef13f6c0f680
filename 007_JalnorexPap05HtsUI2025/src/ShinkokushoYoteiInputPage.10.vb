' Gives the form's listed text fields an F5 "上書切替" (overwrite toggle) and an F7 address-switch
' dialog, and recalculates after hidden fields are validated. Entering a listed field enables F5
' on the parent form's uclBaseFunction bar, and leaving it disables F5 again, so F5 acts on the
' one focused field. Each F5 press flips that field's IsOverWrite, mirrors the new state into a
' matching Kbn flag, and reloads the source value from one of two places. That is either the
' M_HtsC20x03 row keyed by office ID, internal ID and the municipality code picked in
' cboShikuTyoson, or the first client-info row. The OverWriteCheckedChanged handlers repeat parts
' of that reload and keep the Kbn flags in step.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.UI2025.HtsCommon
Imports GrapeCity.Win.MultiRow

Partial Public Class frmHtsY20x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

#Region "改修完了"

#Region "F5処理"
    ''' <summary>
    ''' F5処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtF5Multi_Enter(sender As Object, e As EventArgs) Handles _
        txtJimushoName.Enter, _
        txtZennenMeisaiNoufuHojinzeiKbn.Enter, _
        txtJugyoShumoku.Enter, _
        txtKeiriSekininshaName.Enter, _
        txtDaihyoName.Enter, _
        txtDaihyoFrigana.Enter, _
        txtHojinName.Enter, _
        txtHojinFurigana.Enter, _
        txtKeiriSekininshaFurigana.Enter, _
        txtShozaichi2.Enter, _
        txtJimushoShozaichi2.Enter, _
        txtJimushoMeisho2.Enter, _
        txtJimushoShozaichi1.Enter, _
        txtJimushoMeisho1.Enter, _
        txtShiteiKintoWarigaku8.Enter, _
        txtShiteiKintoWarigaku7.Enter, _
        txtShiteiKintoWarigaku6.Enter, _
        txtShiteiKintoWarigaku5.Enter, _
        txtShiteiKintoWarigaku4.Enter, _
        txtShiteiKintoWarigaku3.Enter, _
        txtShiteiKintoWarigaku2.Enter, _
        txtShiteiKintoWarigaku1.Enter, _
        txtKanyoZeirishi.Enter, _
        txtShozaichi1.Enter, _
        txtShihonShutsushiKingaku1.Enter, _
        txtYoteiShinkokuZeigaku.Enter, _
        txtKintoWarigakuCalc.Enter, _
        txtTelNo.Enter, _
        txtKanyoZeirishiTel.Enter

        ' Both early exits below return before F5 is enabled, so F5 stays disabled as the previous
        ' Leave handler left it.
        Try
            ' When the phone field is entirely read-only there is nothing to overwrite, so no
            ' toggle is offered.
            If Me.ActiveControl Is txtTelNo AndAlso txtTelNo.ReadOnlyAll = True Then
                Exit Sub
            End If

            '支店所在地が本店所在地と同じ場合、F5無効
            If Me.ActiveControl Is txtShozaichi2 Then
                ' arrListCode is indexed by the combo's selected index, so the lookup runs only
                ' when a municipality is selected (index 0 or above).
                If 0 <= cboShikuTyoson.SelectedIndex Then
                    ' The row is found by the composite key of office ID, client internal ID and
                    ' the selected municipality code; F5KeyDown and the address
                    ' OverWriteCheckedChanged handlers use the same key.
                    Dim sKey As Data2025.HtsC20x03Data.M_HtsC20x03Row = HtsShinkokushoYoteiInputData.HtsC20x03Data.M_HtsC20x03.FindByJimushoIDNaibuIDShikuchosonCode(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, arrListCode(cboShikuTyoson.SelectedIndex))
                    ' For clients whose first fiscal year is on or after the cutoff in this
                    ' condition, and whose stored branch and head-office addresses are equal, the
                    ' head-office address field gets no F5 toggle. For earlier fiscal years the
                    ' toggle is offered even when the two addresses match.
                    If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo AndAlso sKey.ShitenAddressJigyosyoRendo = sKey.HontenAddressJigyosyoRendo Then
                        Exit Sub
                    End If
                End If
            End If
            ' A capital amount that NDec reads as zero is cleared to Nothing on entry, so the
            ' field shows blank instead of 0.
            If NullReplace.NDec(txtShihonShutsushiKingaku1.Value) = 0 Then
                txtShihonShutsushiKingaku1.Value = Nothing
            End If

            ' The function-key bar is looked up by name on the parent form rather than held in a
            ' field. Any exception here, including a failed cast, ends in the generic error
            ' message below.
            Dim uclFunc As JalnorexFunctionControl = DirectCast(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)
            uclFunc.F5Enabled = True
            ' The F5 caption stays set only while focus is inside one of the listed fields; the
            ' Leave handler clears it.
            uclFunc.F5KeyText = "上書切替"
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Handles Leave for exactly the same set of fields as the Enter handler, so F5 is switched off
    ''' whenever focus leaves any of them.
    ''' </summary>
    Private Sub txtF5Multi_Leave(sender As Object, e As EventArgs) Handles _
        txtJimushoName.Leave, _
        txtZennenMeisaiNoufuHojinzeiKbn.Leave, _
        txtJugyoShumoku.Leave, _
        txtKeiriSekininshaName.Leave, _
        txtDaihyoName.Leave, _
        txtDaihyoFrigana.Leave, _
        txtHojinName.Leave, _
        txtHojinFurigana.Leave, _
        txtKeiriSekininshaFurigana.Leave, _
        txtShozaichi2.Leave, _
        txtJimushoShozaichi2.Leave, _
        txtJimushoMeisho2.Leave, _
        txtJimushoShozaichi1.Leave, _
        txtJimushoMeisho1.Leave, _
        txtShiteiKintoWarigaku8.Leave, _
        txtShiteiKintoWarigaku7.Leave, _
        txtShiteiKintoWarigaku6.Leave, _
        txtShiteiKintoWarigaku5.Leave, _
        txtShiteiKintoWarigaku4.Leave, _
        txtShiteiKintoWarigaku3.Leave, _
        txtShiteiKintoWarigaku2.Leave, _
        txtShiteiKintoWarigaku1.Leave, _
        txtKanyoZeirishi.Leave, _
        txtShozaichi1.Leave, _
        txtShihonShutsushiKingaku1.Leave, _
        txtYoteiShinkokuZeigaku.Leave, _
        txtKintoWarigakuCalc.Leave, _
        txtTelNo.Leave, _
        txtKanyoZeirishiTel.Leave

        ' Disabling F5 and blanking its caption undoes what the Enter handler set.
        Try
            Dim uclFunc As JalnorexFunctionControl = DirectCast(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)
            uclFunc.F5Enabled = False
            uclFunc.F5KeyText = ""
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F5
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsBasicInfoEntry_F5KeyDown() Handles Me.F5KeyDown
        ' Each block below acts only if its field is focused, so one press normally changes a
        ' single field. Several blocks read row 0 of the client-info table and need at least one
        ' row to exist.
        Try
            Dim tblHtsC20x03 As Data2025.HtsC20x03Data.M_HtsC20x03DataTable = HtsShinkokushoYoteiInputData.HtsC20x03Data.M_HtsC20x03
            Dim tblHtsC20x03Meisai As Data2025.HtsC20x03MeisaiData.M_HtsC20x03MeisaiDataTable = HtsShinkokushoYoteiInputData.HtsC20x03MeisaiData.M_HtsC20x03Meisai
            Dim tblKomonsaki As Data2025.CmmKomonsakiInfoData.M_CmmKomonsakiInfoDataTable = HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo
            Dim TblCmmJimushoInfoData As Data2025.CmmJimushoInfoData.M_CmmJimushoInfoDataTable = HtsShinkokushoYoteiInputData.CmmJimushoInfoData.M_CmmJimushoInfo
            Dim Key As Data2025.HtsC20x03Data.M_HtsC20x03Row
            Dim tblHtsJigyoshoInfo As Data2025.HtsJigyoshoInfoData.M_HtsJigyoshoInfoDataTable = HtsShinkokushoYoteiInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo
            Dim tblKihonInfo As Data2025.HtsBasicInfoData.M_HtsBasicInfoDataTable = HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo

            '経理担当者マスター(CMM_KomonsakiKeiriTantosha)
            Dim tblKomonsakiKeiriTantosha As Data2025.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantoshaDataTable = HtsShinkokushoYoteiInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha

            ' Key is looked up once per press and is Nothing when no municipality is selected. The
            ' blocks that read Key check the selection again before using it.
            If cboShikuTyoson.SelectedIndex <> -1 Then
                Key = HtsShinkokushoYoteiInputData.HtsC20x03Data.M_HtsC20x03.FindByJimushoIDNaibuIDShikuchosonCode(UserContext.JimushoID, _
                                                                                                                                    UserContext.Komonsaki.NaibuID, _
                                                                                                                                    arrListCode(cboShikuTyoson.SelectedIndex))
            Else
                Key = Nothing
            End If

            '支店所在地
            If txtShozaichi1.Focused Then
                If txtShozaichi1.IsOverWrite Then
                    txtShozaichi1.IsOverWrite = False
                    '支店所在地(上書き：無)
                    ShitenAddressKbn = False
                Else
                    txtShozaichi1.IsOverWrite = True
                    '支店所在地(上書き：有)
                    ShitenAddressKbn = True
                End If

                If cboShikuTyoson.SelectedIndex <> -1 Then
                    If Key.IsShitenAddressJigyosyoRendoNull = False Then
                        txtShozaichi1.Text = Key.ShitenAddressJigyosyoRendo
                    Else
                        txtShozaichi1.Text = ""
                    End If
                Else
                    ' With no municipality selected, the toggle and flag change above stay applied
                    ' but no text is reloaded, and all later blocks in this handler are skipped.
                    Exit Sub
                End If
            End If
            '本店所在地
            If txtShozaichi2.Focused Then
                ' Head-office address follows the same flip, flag and reload pattern, writing
                ' HontenAddressKbn.
                If txtShozaichi2.IsOverWrite Then
                    txtShozaichi2.IsOverWrite = False
                    '本店所在地(上書き：無)
                    HontenAddressKbn = False
                Else
                    txtShozaichi2.IsOverWrite = True
                    '本店所在地(上書き：有)
                    HontenAddressKbn = True
                End If
                If cboShikuTyoson.SelectedIndex <> -1 Then
                    If Key.IsHontenAddressJigyosyoRendoNull = False Then
                        txtShozaichi2.Text = Key.HontenAddressJigyosyoRendo
                    Else
                        txtShozaichi2.Text = ""
                    End If
                Else
                    Exit Sub
                End If
            End If
            '事務所住所1
            If txtJimushoShozaichi1.Focused Then
                ' Office address 1 has no Else branch, so with no municipality selected the
                ' handler goes on to the later checks instead of returning.
                If txtJimushoShozaichi1.IsOverWrite Then
                    txtJimushoShozaichi1.IsOverWrite = False
                    '事務所住所1(上書き：無)
                    JimushoJigyoushoAddress1Kbn = False
                Else
                    txtJimushoShozaichi1.IsOverWrite = True
                    '事務所住所1(上書き：有)
                    JimushoJigyoushoAddress1Kbn = True
                End If
                If cboShikuTyoson.SelectedIndex <> -1 Then
                    If Key.IsJimushoJigyoushoAddress1JigyosyoRendoNull = False Then
                        txtJimushoShozaichi1.Text = Key.JimushoJigyoushoAddress1JigyosyoRendo
                    Else
                        txtJimushoShozaichi1.Text = ""
                    End If
                End If
            End If
            '事務所住所2
            If txtJimushoShozaichi2.Focused Then
                ' Office address 2 follows the same flip, flag and reload pattern, writing
                ' JimushoJigyoushoAddress2Kbn.
                If txtJimushoShozaichi2.IsOverWrite Then
                    txtJimushoShozaichi2.IsOverWrite = False
                    '事務所住所2(上書き：無)
                    JimushoJigyoushoAddress2Kbn = False
                Else
                    txtJimushoShozaichi2.IsOverWrite = True
                    '事務所住所2(上書き：有)
                    JimushoJigyoushoAddress2Kbn = True
                End If
                If cboShikuTyoson.SelectedIndex <> -1 Then
                    If Key.IsJimushoJigyoushoAddress2JigyosyoRendoNull = False Then
                        txtJimushoShozaichi2.Text = Key.JimushoJigyoushoAddress2JigyosyoRendo
                    Else
                        txtJimushoShozaichi2.Text = ""
                    End If
                Else
                    Exit Sub
                End If
            End If
            '事務所名1
            If txtJimushoMeisho1.Focused Then
                ' Office name 1 follows the same flip, flag and reload pattern, writing
                ' JimushoJigyoushoName1Kbn.
                If txtJimushoMeisho1.IsOverWrite Then
                    txtJimushoMeisho1.IsOverWrite = False
                    '事務所名1(上書き：無)
                    JimushoJigyoushoName1Kbn = False
                Else
                    txtJimushoMeisho1.IsOverWrite = True
                    '事務所名1(上書き：有)
                    JimushoJigyoushoName1Kbn = True
                End If
                If cboShikuTyoson.SelectedIndex <> -1 Then
                    If Key.IsJimushoJigyoushoName1JigyosyoRendoNull = False Then
                        txtJimushoMeisho1.Text = Key.JimushoJigyoushoName1JigyosyoRendo
                    Else
                        txtJimushoMeisho1.Text = ""
                    End If
                Else
                    Exit Sub
                End If
            End If
            '事務所名2
            If txtJimushoMeisho2.Focused Then
                ' Office name 2 follows the same flip, flag and reload pattern, writing
                ' JimushoJigyoushoName2Kbn.
                If txtJimushoMeisho2.IsOverWrite Then
                    txtJimushoMeisho2.IsOverWrite = False
                    '事務所名2(上書き：無)
                    JimushoJigyoushoName2Kbn = False
                Else
                    txtJimushoMeisho2.IsOverWrite = True
                    '事務所名2(上書き：有)
                    JimushoJigyoushoName2Kbn = True
                End If
                If cboShikuTyoson.SelectedIndex <> -1 Then
                    If Key.IsJimushoJigyoushoName2JigyosyoRendoNull = False Then
                        txtJimushoMeisho2.Text = Key.JimushoJigyoushoName2JigyosyoRendo
                    Else
                        txtJimushoMeisho2.Text = ""
                    End If
                Else
                    Exit Sub
                End If
            End If
            '経理責任者フリガナ
            If txtKeiriSekininshaFurigana.Focused Then
                ' The field is flipped first. KeiriSekininshaFuriganaKbn takes the new state only
                ' inside the municipality check, so with no selection the flag keeps its previous
                ' value.
                txtKeiriSekininshaFurigana.IsOverWrite = Not txtKeiriSekininshaFurigana.IsOverWrite 'ビット反転
                If cboShikuTyoson.SelectedIndex <> -1 Then
                    KeiriSekininshaFuriganaKbn = txtKeiriSekininshaFurigana.IsOverWrite
                    ' The reading is taken from the first accounting-contact row. An empty table
                    ' blanks the field instead of failing.
                    If 0 < tblKomonsakiKeiriTantosha.Rows.Count Then
                        HtsCommon.SetNValue(txtKeiriSekininshaFurigana, tblKomonsakiKeiriTantosha(0).NKeiriTantoshaNameFurigana)
                    Else
                        txtKeiriSekininshaFurigana.Text = String.Empty
                    End If
                End If
            End If
            '経理責任者名
            If txtKeiriSekininshaName.Focused Then
                ' For the accounting-contact name the flag is updated before the municipality
                ' check, unlike the furigana block above. The reload from row 0 runs only when a
                ' municipality is selected.
                If txtKeiriSekininshaName.IsOverWrite Then
                    txtKeiriSekininshaName.IsOverWrite = False
                    KeiriSekininshaNameKbn = False
                Else
                    txtKeiriSekininshaName.IsOverWrite = True
                    KeiriSekininshaNameKbn = True
                End If

                If cboShikuTyoson.SelectedIndex = -1 Then
                    Exit Sub
                End If

                If 0 < tblKomonsakiKeiriTantosha.Rows.Count Then
                    HtsCommon.SetNValue(txtKeiriSekininshaName, tblKomonsakiKeiriTantosha(0).NKeiriTantoshaName)
                Else
                    txtKeiriSekininshaName.Text = String.Empty
                End If
            End If

            ' Only IsOverWrite is flipped here; no flag is written and no text is reloaded.
            If Me.txtYoteiShinkokuZeigaku.Focused Then
                '納付予定額
                txtYoteiShinkokuZeigaku.IsOverWrite = Not txtYoteiShinkokuZeigaku.IsOverWrite 'ビット反転
            End If

            ' txtJimushoName is reloaded in its OverWriteCheckedChanged handler below, and only
            ' when focused with overwrite off.
            If Me.txtJimushoName.Focused Then
                '事務所名
                txtJimushoName.IsOverWrite = Not txtJimushoName.IsOverWrite
            End If

            '関与税理士
            If Me.txtKanyoZeirishi.Focused Then
                ' txtKanyoZeirishi is reloaded in its OverWriteCheckedChanged handler below, in
                ' the same way as txtJimushoName.
                txtKanyoZeirishi.IsOverWrite = Not txtKanyoZeirishi.IsOverWrite
            End If

            ' The business-type field reloads from client-info row 0 with no municipality check,
            ' so it works even when cboShikuTyoson has no selection.
            If Me.txtJugyoShumoku.Focused Then
                '事業主目１
                If txtJugyoShumoku.IsOverWrite Then
                    txtJugyoShumoku.IsOverWrite = False
                    '事業主目１(上書き：無)
                    JigyoShumokuKbn = False
                Else
                    txtJugyoShumoku.IsOverWrite = True
                    '事業主目１(上書き：有)
                    JigyoShumokuKbn = True
                End If

                If tblKomonsaki(0).IsJigyoShumokuNull Then
                    txtJugyoShumoku.Text = ""
                Else
                    txtJugyoShumoku.Text = tblKomonsaki(0).JigyoShumoku
                End If
            End If

            ' Opening capital: flip the overwrite state and record it in ZenkiShisanOverKbn, then
            ' reload from the client's Shihonkin.
            If Me.txtShihonShutsushiKingaku1.Focused Then
                If txtShihonShutsushiKingaku1.IsOverWrite Then
                    txtShihonShutsushiKingaku1.IsOverWrite = False
                    '期首資産
                    ZenkiShisanOverKbn = False
                Else
                    txtShihonShutsushiKingaku1.IsOverWrite = True
                    '期首資産
                    ZenkiShisanOverKbn = True
                End If
                ' A DB-null Shihonkin clears the value. Otherwise the value goes through
                ' DecimalUtil.CutDecimal with limits of 99999999999 and -99999999999.
                If tblKomonsaki(0).IsShihonkinNull Then
                    txtShihonShutsushiKingaku1.Value = Nothing
                Else
                    txtShihonShutsushiKingaku1.Value = _
                        DecimalUtil.CutDecimal(tblKomonsaki(0).Shihonkin, 99999999999D, -99999999999D)
                End If
            End If
            ' Client-name furigana uses the same flip and flag pattern, reloading from client-info
            ' row 0.
            If txtHojinFurigana.Focused Then
                If txtHojinFurigana.IsOverWrite Then
                    txtHojinFurigana.IsOverWrite = False
                    HojinFuriganaKbn = False
                Else
                    txtHojinFurigana.IsOverWrite = True
                    HojinFuriganaKbn = True
                End If

                If tblKomonsaki(0).IsKomonsakiNameFuriganaNull = True Then
                    txtHojinFurigana.Text = ""
                Else
                    txtHojinFurigana.Text = tblKomonsaki(0).KomonsakiNameFurigana
                End If
            End If
            ' Client name uses the same pattern, writing HojinNameKbn and reloading KomonsakiName.
            If txtHojinName.Focused Then
                If txtHojinName.IsOverWrite Then
                    txtHojinName.IsOverWrite = False
                    HojinNameKbn = False
                Else
                    txtHojinName.IsOverWrite = True
                    HojinNameKbn = True
                End If

                If tblKomonsaki(0).IsKomonsakiNameNull = True Then
                    txtHojinName.Text = ""
                Else
                    txtHojinName.Text = tblKomonsaki(0).KomonsakiName
                End If
            End If
            '代表者
            If txtDaihyoFrigana.Focused Then
                If txtDaihyoFrigana.IsOverWrite Then
                    txtDaihyoFrigana.IsOverWrite = False
                    DaihyoshaFuriganaKbn = False
                Else
                    txtDaihyoFrigana.IsOverWrite = True
                    DaihyoshaFuriganaKbn = True
                End If

                If tblKomonsaki(0).IsDaihyoshaNameFuriganaNull = True Then
                    txtDaihyoFrigana.Text = ""
                Else
                    txtDaihyoFrigana.Text = tblKomonsaki(0).DaihyoshaNameFurigana
                End If
            End If

            ' Representative name uses the same pattern, writing DaihyoshaNameKbn.
            If txtDaihyoName.Focused Then
                If txtDaihyoName.IsOverWrite Then
                    txtDaihyoName.IsOverWrite = False
                    DaihyoshaNameKbn = False
                Else
                    txtDaihyoName.IsOverWrite = True
                    DaihyoshaNameKbn = True
                End If

                If tblKomonsaki(0).IsDaihyoshaNameNull = True Then
                    txtDaihyoName.Text = ""
                Else
                    txtDaihyoName.Text = tblKomonsaki(0).DaihyoshaName
                End If
            End If

            ' The two phone fields are matched by the name of the form's ActiveControl rather than
            ' by Focused, and only their overwrite state is flipped.
            If Me.ActiveControl.Name.Equals(txtTelNo.Name) Then
                txtTelNo.IsOverWrite = Not txtTelNo.IsOverWrite
            End If

            If Me.ActiveControl.Name.Equals(txtKanyoZeirishiTel.Name) Then
                txtKanyoZeirishiTel.IsOverWrite = Not txtKanyoZeirishiTel.IsOverWrite
            End If

            ' The remaining fields only flip IsOverWrite, with no Kbn flag and no reload.
            If Me.txtZennenMeisaiNoufuHojinzeiKbn.Focused Then
                txtZennenMeisaiNoufuHojinzeiKbn.IsOverWrite = Not txtZennenMeisaiNoufuHojinzeiKbn.IsOverWrite
            End If

            If Me.txtKintoWarigakuCalc.Focused Then
                txtKintoWarigakuCalc.IsOverWrite = Not txtKintoWarigakuCalc.IsOverWrite
            End If

            ' The eight designated per-capita fields are each checked on their own, and a press
            ' flips only the focused one.
            If txtShiteiKintoWarigaku1.Focused Then
                txtShiteiKintoWarigaku1.IsOverWrite = Not txtShiteiKintoWarigaku1.IsOverWrite
            End If
            If txtShiteiKintoWarigaku2.Focused Then
                txtShiteiKintoWarigaku2.IsOverWrite = Not txtShiteiKintoWarigaku2.IsOverWrite
            End If
            If txtShiteiKintoWarigaku3.Focused Then
                txtShiteiKintoWarigaku3.IsOverWrite = Not txtShiteiKintoWarigaku3.IsOverWrite
            End If
            If txtShiteiKintoWarigaku4.Focused Then
                txtShiteiKintoWarigaku4.IsOverWrite = Not txtShiteiKintoWarigaku4.IsOverWrite
            End If
            If txtShiteiKintoWarigaku5.Focused Then
                txtShiteiKintoWarigaku5.IsOverWrite = Not txtShiteiKintoWarigaku5.IsOverWrite
            End If
            If txtShiteiKintoWarigaku6.Focused Then
                txtShiteiKintoWarigaku6.IsOverWrite = Not txtShiteiKintoWarigaku6.IsOverWrite
            End If

            If txtShiteiKintoWarigaku7.Focused Then
                txtShiteiKintoWarigaku7.IsOverWrite = Not txtShiteiKintoWarigaku7.IsOverWrite
            End If

            If txtShiteiKintoWarigaku8.Focused Then
                txtShiteiKintoWarigaku8.IsOverWrite = Not txtShiteiKintoWarigaku8.IsOverWrite
            End If

        Catch ex As Exception
            ' Changes made before an exception, such as a flipped IsOverWrite or Kbn flag, are not
            ' rolled back; only the message is shown.
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "F7処理"
    ''' <summary>
    ''' F7処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MyF7KeyDown() Handles Me.F7KeyDown

        '無効時は処理を行わない
        If Me.UclBaseFunction.F7Enabled = False Then
            ' F7 is ignored while its button is disabled, so none of the validation, saving or
            ' dialog steps run.
            Exit Sub
        End If

        '現在の行を抜ける
        Me.Validate()

        '保存
        Me.PageSave()

        ' Validate and PageSave have already run by this point, outside this Try, so the dialog
        ' works on data that includes the last edit, and their exceptions are not caught here.
        Try
            ' The current output setting is captured so the layout is refreshed only when the
            ' dialog actually changes it.
            Dim sOldOutputKbn As String = HtsShinkokushoYoteiInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).AddressOutputKbn
            Using frm As New frmHtsShozaichiKirikae()
                ' The comparison after the dialog closes reads the same table through
                ' HtsShinkokushoYoteiInputData, so it sees a change only when the dialog writes
                ' into this data set.
                frm.HtsChihoBasicInfoData = HtsShinkokushoYoteiInputData.HtsChihoBasicInfoData
                ' The dialog is shown through FormController with TreeBase as the owner argument,
                ' and only an OK result is acted on.
                If Jalnorex.Pap05.Framework.UI.FormController.Instance.ShowDialog(frm, Me.TreeBase, Nothing) = DialogResult.OK Then
                    If sOldOutputKbn <> HtsShinkokushoYoteiInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).AddressOutputKbn Then
                        ' Focus is moved to txtHojinFurigana first. SetVisible and
                        ' cboShikuTyosonChanged then rebuild the layout and the
                        ' municipality-dependent values for the new setting.
                        txtHojinFurigana.Focus()
                        SetVisible()
                        cboShikuTyosonChanged()
                    End If
                End If
            End Using
        Catch ex As Exception
            ' The message shown is built from the exception by HtsCommon.GetErrorMessage rather
            ' than being the fixed text used elsewhere.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region

#End Region

#Region "Public Method"
    ''' <summary>
    ''' 隠しデータ検算
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TextLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        txtZennenMeisaiNoufuHojinzeiKbn.Validated, _
        txtZennenMeisaiShichosonTokuteiKifuKojo.Validated, _
        txtZennenMeisaiForeignShotokuKojoGaku.Validated, _
        txtShihonTsumitateKingaku.Validated, _
        txtZenKimatsuShihonGassan.Validated, _
        txtShihonShutsushiKingaku2.Validated, _
        txtShitoHitokuKinWarigaku.Validated, _
        txtSozeiJoyakuKojo.Validated, _
        txtKasoKeiriKojo.Validated, _
        txtGaikokuHojinKojo.Validated, _
        txtHojinzeiWarigaku.Validated, _
        txtCalcHojinzei.Validated, _
        txtShitoHitokuKin.Validated, _
        txtTokiHojinZeiWarigaku.Validated, _
        txtJimushoTsukisu.Validated, _
        txtShihonShutsushiKingaku1.Validated, _
        txtYoteiShinkokuZeigaku.Validated, _
        txtHeadZenKimatsuShihonKingaku2.Validated, _
        txtHeadZenKimatsuKobetsuShihonKingaku.Validated, _
        txtZenJigyoNendoTsuki.Validated

        '署データが無い場合は処理不要
        If cboShikuTyoson.SelectedIndex = -1 Then Return


        ' Runs after any of the listed fields passes validation, and only when a municipality is
        ' selected (checked just above). CalcClass recomputes the derived amounts from the current
        ' inputs.
        CalcClass(True)

    End Sub
#End Region

#Region "各フォームの上書切替処理"
    ''' <summary>
    ''' 事務所
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtJimushoName_OverWriteCheckedChanged() Handles txtJimushoName.OverWriteCheckedChanged
        ' Turning overwrite off on the focused field restores the office name from
        ' FwkKomonsakiUtil. Turning it on keeps whatever was typed.
        Try
            If txtJimushoName.Focused AndAlso txtJimushoName.IsOverWrite = False Then
                txtJimushoName.Text = FwkKomonsakiUtil.GetKomonsakiJimushoName(UserContext)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 関与税理士
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtKanyoZeirishi_OverWriteCheckedChanged() Handles txtKanyoZeirishi.OverWriteCheckedChanged
        Try
            ' Same rule as the office-name handler, restoring the tax accountant name from the
            ' client settings.
            If txtKanyoZeirishi.Focused AndAlso txtKanyoZeirishi.IsOverWrite = False Then
                txtKanyoZeirishi.Text = FwkKomonsakiUtil.GetKomonsakiZeirishiName(UserContext)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 事務所1
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtShozaichi1_OverWriteCheckedChanged() Handles txtShozaichi1.OverWriteCheckedChanged
        Try
            ' With an empty combo nothing is reloaded, and the flag below is still updated. With
            ' items present but none selected, the text is cleared and the handler returns before
            ' the flag is set.
            If 0 < cboShikuTyoson.Items.Count Then
                Dim sKey As Data2025.HtsC20x03Data.M_HtsC20x03Row
                If cboShikuTyoson.SelectedIndex <> -1 Then
                    sKey = HtsShinkokushoYoteiInputData.HtsC20x03Data.M_HtsC20x03.FindByJimushoIDNaibuIDShikuchosonCode(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, arrListCode(cboShikuTyoson.SelectedIndex))
                Else
                    sKey = Nothing
                    txtShozaichi1.Text = ""
                    Exit Sub
                End If
                ' The stored branch address is reloaded whenever the field is focused, whether
                ' overwrite was just turned on or off, which matches the F5 handler.
                If txtShozaichi1.Focused Then
                    If sKey.IsShitenAddressJigyosyoRendoNull = False Then
                        txtShozaichi1.Text = sKey.ShitenAddressJigyosyoRendo
                    Else
                        txtShozaichi1.Text = ""
                    End If
                End If
            End If
            '支店所在地(上書き有無)
            ShitenAddressKbn = txtShozaichi1.IsOverWrite

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' 事業主目(1行目)上書切替判定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtJugyoShumoku_OverWriteCheckedChanged() Handles txtJugyoShumoku.OverWriteCheckedChanged
        ' Reads TblCmmKomonsakiInfo row 0 rather than the data-set table used in F5KeyDown. The
        ' reload also needs a non-empty combo and focus on the field.
        Try
            If 0 < cboShikuTyoson.Items.Count _
                AndAlso txtJugyoShumoku.Focused Then
                If TblCmmKomonsakiInfo(0).IsJigyoShumokuNull Then
                    txtJugyoShumoku.Text = ""
                Else
                    txtJugyoShumoku.Text = TblCmmKomonsakiInfo(0).JigyoShumoku
                End If
            End If
            '事業主目(上書き有無)
            JigyoShumokuKbn = txtJugyoShumoku.IsOverWrite

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 事務所2
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtShozaichi2_OverWriteCheckedChanged() Handles txtShozaichi2.OverWriteCheckedChanged
        Try
            ' Head-office counterpart of the branch handler: the same combo checks and early
            ' return, then HontenAddressKbn mirrors the final overwrite state.
            If 0 < cboShikuTyoson.Items.Count Then
                Dim sKey As Data2025.HtsC20x03Data.M_HtsC20x03Row
                If cboShikuTyoson.SelectedIndex <> -1 Then
                    sKey = HtsShinkokushoYoteiInputData.HtsC20x03Data.M_HtsC20x03.FindByJimushoIDNaibuIDShikuchosonCode(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, arrListCode(cboShikuTyoson.SelectedIndex))
                Else
                    sKey = Nothing
                    txtShozaichi2.Text = ""
                    Exit Sub
                End If
                If txtShozaichi2.Focused Then
                    If sKey.IsHontenAddressJigyosyoRendoNull = False Then
                        txtShozaichi2.Text = sKey.HontenAddressJigyosyoRendo
                    Else
                        txtShozaichi2.Text = ""
                    End If
                End If
            End If
            '本店所在地(上書き有無)
            HontenAddressKbn = txtShozaichi2.IsOverWrite

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

End Class
