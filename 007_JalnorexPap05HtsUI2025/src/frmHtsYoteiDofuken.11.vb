' These are the event handlers for the prefecture tax input form. When a field's override check is
' cleared, the handler either refills that field from client data or recalculates through
' CalcClass(True). The client data comes from TblCmmKomonsakiInfo, TblCmmKomonsakiKeiriTantosha,
' the TblHtsYoteiDofukenData row picked by cboToDoFuKen, or FwkKomonsakiUtil. Numeric and date
' Validated events also feed CalcClass, so amounts are recomputed when a value changes. Furigana
' reading is shared through TmpFurigana in a fixed order: Enter on a name field clears it,
' ResultString events append to it, and Leave copies it into the matching kana field only when
' that field is still empty.
Imports System.Windows.Forms
Imports GrapeCity.Win.Input
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library

Partial Public Class frmHtsYoteiDofuken
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    ''' <summary>
    ''' 法人名の手動反映チェックが変更された場合の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtHeadHojin_OverWriteCheckedChanged() Handles txtHeadHojin.OverWriteCheckedChanged
        ' There are two independent blocks. The first refills only while the user is in the field
        ' and TblHtsYoteiDofukenData has rows. The second refills whenever no prefecture is
        ' selected, with or without focus. Both can run on one event and write the same name
        ' twice.
        Try
            '顧問先代表が選択された場合
            If 0 < TblHtsYoteiDofukenData.Count AndAlso txtHeadHojin.Focused AndAlso _
              txtHeadHojin.IsOverWrite = False Then

                ' 法人（個人）名
                If TblCmmKomonsakiInfo(0).IsKomonsakiNameNull Then
                    ' A null name column becomes empty text, so reading KomonsakiName on a null
                    ' value is never attempted.
                    txtHeadHojin.Text = ""
                Else
                    txtHeadHojin.Text = TblCmmKomonsakiInfo(0).KomonsakiName
                End If
            End If
            ' When no prefecture is chosen, clearing the check puts the client name back even
            ' without the focus and data-count conditions of the block above.
            If cboToDoFuKen.SelectedIndex = -1 AndAlso _
                txtHeadHojin.IsOverWrite = False Then

                ' 法人（個人）名
                If TblCmmKomonsakiInfo(0).IsKomonsakiNameNull Then
                    txtHeadHojin.Text = ""
                Else
                    txtHeadHojin.Text = TblCmmKomonsakiInfo(0).KomonsakiName
                End If
            End If
            ' The flag is stored after any refill and whether or not either block ran, so
            ' HojinNameKbn always ends equal to the check's final state on a normal exit.
            HojinNameKbn = txtHeadHojin.IsOverWrite

        Catch ex As Exception
            ' If TblCmmKomonsakiInfo has no rows, reading row (0) throws and control lands here.
            ' The text keeps its previous value and HojinNameKbn is not updated for this event.
            Framework.UI.UIUtil.ShowErrorMessage _
                   ("画面の処理でエラーが発生しました。")
        End Try
    End Sub

    ''' <summary>
    ''' 代表者氏名（ふりがな）の手動反映チェックが変更された場合の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtHeadDaiFuri_OverWriteCheckedChanged() Handles txtHeadDaiFuri.OverWriteCheckedChanged
        ' This uses the same two-block rule as the company name, with the representative kana
        ' taken from DaihyoshaNameFurigana of the first client row. The final check state goes
        ' into DaihyoshaFuriganaKbn.
        Try
            '顧問先代表が選択された場合
            If 0 < TblHtsYoteiDofukenData.Count AndAlso txtHeadDaiFuri.Focused AndAlso _
             txtHeadDaiFuri.IsOverWrite = False Then

                If TblCmmKomonsakiInfo(0).IsDaihyoshaNameFuriganaNull Then
                    txtHeadDaiFuri.Text = ""
                Else
                    txtHeadDaiFuri.Text = TblCmmKomonsakiInfo(0).DaihyoshaNameFurigana
                End If
            End If
            If cboToDoFuKen.SelectedIndex = -1 AndAlso _
              txtHeadDaiFuri.IsOverWrite = False Then

                ' The null check comes first because the typed column cannot be read when it is
                ' null. A null value yields an empty field.
                If TblCmmKomonsakiInfo(0).IsDaihyoshaNameFuriganaNull Then
                    txtHeadDaiFuri.Text = ""
                Else
                    txtHeadDaiFuri.Text = TblCmmKomonsakiInfo(0).DaihyoshaNameFurigana
                End If
            End If
            DaihyoshaFuriganaKbn = txtHeadDaiFuri.IsOverWrite
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage _
                   ("画面の処理でエラーが発生しました。")
        End Try
    End Sub

    ''' <summary>
    ''' 担当者氏名（ふりがな）の手動反映チェックが変更された場合の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtKeiriSekininshaFurigana_OverWriteCheckedChanged() Handles txtKeiriSekininshaFurigana.OverWriteCheckedChanged
        ' This handler needs only focus and a cleared check. It has no prefecture or
        ' TblHtsYoteiDofukenData condition and no second block for the unselected case.
        Try
            '顧問先代表が選択された場合
            If txtKeiriSekininshaFurigana.Focused AndAlso _
             txtKeiriSekininshaFurigana.IsOverWrite = False Then

                ' The row-count guard makes an empty TblCmmKomonsakiKeiriTantosha clear the field
                ' instead of throwing on row (0).
                If 0 < TblCmmKomonsakiKeiriTantosha.Rows.Count Then
                    SetNValue(txtKeiriSekininshaFurigana, TblCmmKomonsakiKeiriTantosha(0).NKeiriTantoshaNameFurigana)
                Else
                    txtKeiriSekininshaFurigana.Text = String.Empty
                End If
            End If
            ' The check state is recorded after the refill, so KeiriSekininshaFuriganaKbn mirrors
            ' it even when no refill happened.
            KeiriSekininshaFuriganaKbn = txtKeiriSekininshaFurigana.IsOverWrite
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage _
                   ("画面の処理でエラーが発生しました。")
        End Try
    End Sub

    ''' <summary>
    ''' 税理士情報_担当税理士氏名の手動反映チェックが変更された場合の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtHeadKeiriName_OverWriteCheckedChanged() Handles txtHeadKeiriName.OverWriteCheckedChanged
        ' This follows the same two-block pattern as the company name, but the source is the first
        ' TblCmmKomonsakiKeiriTantosha row. An empty table clears the field rather than raising an
        ' error.
        Try
            '顧問先代表が選択された場合
            If 0 < TblHtsYoteiDofukenData.Count AndAlso txtHeadKeiriName.Focused AndAlso _
              txtHeadKeiriName.IsOverWrite = False Then

                If 0 < TblCmmKomonsakiKeiriTantosha.Rows.Count Then
                    SetNValue(txtHeadKeiriName, TblCmmKomonsakiKeiriTantosha(0).NKeiriTantoshaName)
                Else
                    txtHeadKeiriName.Text = String.Empty
                End If
            End If

            ' The unselected-prefecture refill ignores focus, so this block applies even when the
            ' event is raised while the cursor is elsewhere.
            If cboToDoFuKen.SelectedIndex = -1 AndAlso _
              txtHeadKeiriName.IsOverWrite = False Then

                If 0 < TblCmmKomonsakiKeiriTantosha.Rows.Count Then
                    SetNValue(txtHeadKeiriName, TblCmmKomonsakiKeiriTantosha(0).NKeiriTantoshaName)
                Else
                    txtHeadKeiriName.Text = String.Empty
                End If
            End If
            ' KeiriSekininshaNameKbn receives the final state of this check, not the state of the
            ' kana field's check, which is stored separately above.
            KeiriSekininshaNameKbn = txtHeadKeiriName.IsOverWrite

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage _
                   ("画面の処理でエラーが発生しました。")
        End Try
    End Sub

    ''' <summary>
    ''' 税理士情報_代表者名の手動反映チェックが変更された場合の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtHeadDaiName_OverWriteCheckedChanged() Handles txtHeadDaiName.OverWriteCheckedChanged
        ' This handler reads DaihyoshaName from the first client row under the same rules as the
        ' company name. An empty TblCmmKomonsakiInfo leads to the catch, and DaihyoshaNameKbn is
        ' left unchanged.
        Try
            '顧問先代表が選択された場合
            If 0 < TblHtsYoteiDofukenData.Count AndAlso txtHeadDaiName.Focused AndAlso _
              txtHeadDaiName.IsOverWrite = False Then

                If TblCmmKomonsakiInfo(0).IsDaihyoshaNameNull Then
                    txtHeadDaiName.Text = ""
                Else
                    txtHeadDaiName.Text = TblCmmKomonsakiInfo(0).DaihyoshaName
                End If

            End If
            If cboToDoFuKen.SelectedIndex = -1 AndAlso _
                txtHeadDaiName.IsOverWrite = False Then

                If TblCmmKomonsakiInfo(0).IsDaihyoshaNameNull Then
                    txtHeadDaiName.Text = ""
                Else
                    txtHeadDaiName.Text = TblCmmKomonsakiInfo(0).DaihyoshaName
                End If

            End If
            ' This is reached only if no exception occurred, so DaihyoshaNameKbn is updated on
            ' every normal exit.
            DaihyoshaNameKbn = txtHeadDaiName.IsOverWrite

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage _
                    ("画面の処理でエラーが発生しました。")
        End Try
    End Sub

    ''' <summary>
    ''' 地方税事務所名の手動反映チェックが変更された場合の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtJimushoName_OverWriteCheckedChanged() Handles txtJimushoName.OverWriteCheckedChanged
        ' The refill requires focus, a selected prefecture and a cleared check. Nothing is cleared
        ' when no prefecture is selected, and no Kbn flag records this check.
        Try
            ' フォーカスがある かつ
            ' 道府県が選択されている かつ
            ' 入力モードが「手入力」ではない場合
            If txtJimushoName.Focused AndAlso _
               0 <= cboToDoFuKen.SelectedIndex AndAlso _
               txtJimushoName.IsOverWrite = False Then

                ' The office name comes from FwkKomonsakiUtil using UserContext, not from the
                ' selected TblHtsYoteiDofukenData row. The same text results for any selected
                ' prefecture.
                txtJimushoName.Text = FwkKomonsakiUtil.GetKomonsakiJimushoName(UserContext)

            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage _
                    ("画面の処理でエラーが発生しました。")
        End Try
    End Sub


    ''' <summary>
    ''' 税理士名の手動反映チェックが変更された場合の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtZeirishiName_OverWriteCheckedChanged() Handles txtZeirishiName.OverWriteCheckedChanged
        Try
            ' フォーカスがある かつ
            ' 道府県が選択されている かつ
            ' 入力モードが「手入力」ではない場合
            If txtZeirishiName.Focused AndAlso _
               0 <= cboToDoFuKen.SelectedIndex AndAlso _
               txtZeirishiName.IsOverWrite = False Then

                ' This uses the same conditions as the office name, with the tax accountant name
                ' also resolved from UserContext through FwkKomonsakiUtil.
                txtZeirishiName.Text = FwkKomonsakiUtil.GetKomonsakiZeirishiName(UserContext)

            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage _
                    ("画面の処理でエラーが発生しました。")
        End Try
    End Sub

    ''' <summary>
    ''' 税理士_電話番号の手動反映チェックボックスが変更されたときの処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtHeadTel_OverWriteCheckedChanged() Handles txtHeadTel.OverWriteCheckedChanged
        ' Focus is tested by comparing ActiveControl's Name with the field's Name. If no control
        ' is active, the whole handler does nothing.
        Try
            '税理士_電話番号にフォーカスがある場合
            If Not IsNothing(ActiveControl) AndAlso _
               ActiveControl.Name.Equals(txtHeadTel.Name) Then

                '道府県が選択されている場合
                If cboToDoFuKen.SelectedIndex <> -1 Then

                    '入力モードが「手入力」ではない場合
                    If txtHeadTel.IsOverWrite = False Then

                        ' SelectedIndex is used directly as a row index into
                        ' TblHtsYoteiDofukenData, so the combo items must line up one-to-one with
                        ' the table rows. An index past the last row throws and ends in the catch.
                        ' The field is cleared only when all three phone parts are null. For
                        ' example, if only NozeichiTelBango has a value, the Else branch runs and
                        ' all three parts are assigned.
                        If TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).IsNozeichiTelShigaiNull AndAlso _
                           TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).IsNozeichiTelShinaiNull AndAlso _
                           TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).IsNozeichiTelBangoNull Then

                            ' Assigning an empty DBValue empties the whole phone control in one
                            ' step instead of setting each part.
                            txtHeadTel.DBValue = ""

                        Else

                            ' Each part takes its Rendo property from the same row, so the three
                            ' parts always come from one prefecture.
                            txtHeadTel.Tel1 = TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).NozeichiTelShigaiRendo
                            txtHeadTel.Tel2 = TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).NozeichiTelShinaiRendo
                            txtHeadTel.Tel3 = TblHtsYoteiDofukenData(cboToDoFuKen.SelectedIndex).NozeichiTelBangoRendo

                        End If
                    End If

                ElseIf txtHeadTel.IsOverWrite = False Then
                    '道府県選択がクリアされていた場合、手入力モードでなければテキストをクリアする
                    txtHeadTel.DBValue = ""
                End If
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage _
                   ("画面の処理でエラーが発生しました。")
        End Try
    End Sub

    ''' <summary>
    ''' 管轄税理士_電話番号の手動反映チェックボックスが変更されたときの処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtKanyoZeirishiTel_OverWriteCheckedChanged() Handles txtKanyoZeirishiTel.OverWriteCheckedChanged
        ' Selecting a prefecture only gates this refill. The phone number itself comes from the
        ' first TblCmmKomonsakiInfo row, so it is the same for every prefecture. When the
        ' selection is cleared and the check is off, the field is emptied.
        Try
            '管轄税理士_電話番号にフォーカスがある場合
            If Not IsNothing(ActiveControl) AndAlso _
               ActiveControl.Name.Equals(txtKanyoZeirishiTel.Name) Then

                '道府県が選択されている場合
                If cboToDoFuKen.SelectedIndex <> -1 Then

                    '入力モードが「手入力」ではない場合
                    If txtKanyoZeirishiTel.IsOverWrite = False Then
                        ' 顧問先情報の管轄税理士電話番号の値を反映する。
                        SetNValue(txtKanyoZeirishiTel, TblCmmKomonsakiInfo(0).NKanyoZeirishiTel)
                    End If

                ElseIf txtKanyoZeirishiTel.IsOverWrite = False Then
                    '道府県選択がクリアされていた場合、手入力モードでなければテキストをクリアする
                    txtKanyoZeirishiTel.DBValue = ""
                End If
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage _
                   ("画面の処理でエラーが発生しました。")
        End Try
    End Sub

    ''' <summary>
    ''' （１）前期実績年　18（個別税額控除額）の
    ''' 手動反映チェックが変更された場合の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtKingaku18_OverWriteCheckedChanged() Handles txtKingaku18.OverWriteCheckedChanged
        Try
            ' Only clearing the check, while the field has focus and a prefecture is selected,
            ' triggers a recalculation. Turning the check back on does nothing here.
            If txtKingaku18.Focused AndAlso _
               -1 <> cboToDoFuKen.SelectedIndex AndAlso _
                txtKingaku18.IsOverWrite = False Then

                ' 計算処理を行う
                CalcClass(True)
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage _
                    ("画面の処理でエラーが発生しました。")
        End Try
    End Sub
    ''' <summary>
    ''' （２）前々期実績年　18（前期実績年にて控除しきれなかった前々期以前の税額控除額）の
    ''' 手動反映チェックが変更された場合の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtKingaku19_OverWriteCheckedChanged() Handles txtKingaku19.OverWriteCheckedChanged
        Try
            ' This uses the same rule as the txtKingaku18 handler. Any of these override fields
            ' recalculates the whole form through CalcClass(True), not just its own amount.
            If txtKingaku19.Focused AndAlso _
               -1 <> cboToDoFuKen.SelectedIndex AndAlso _
                txtKingaku19.IsOverWrite = False Then

                ' 計算処理を行う
                CalcClass(True)
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage _
                    ("画面の処理でエラーが発生しました。")
        End Try
    End Sub
    ''' <summary>
    ''' （４）前期中間納付額(都道府県民税利子割額)
    ''' 手動反映チェックが変更された場合の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtKingaku02_OverWriteCheckedChanged() Handles txtKingaku02.OverWriteCheckedChanged
        Try
            ' This uses the same focus, selection and cleared-check conditions before
            ' recalculating.
            If txtKingaku02.Focused AndAlso _
               -1 <> cboToDoFuKen.SelectedIndex AndAlso _
                txtKingaku02.IsOverWrite = False Then

                ' 計算処理を行う
                CalcClass(True)
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage _
                    ("画面の処理でエラーが発生しました。")
        End Try
    End Sub
    ''' <summary>
    ''' （５）前期確定納付額(都道府県民税利子割額)
    ''' 手動反映チェックが変更された場合の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtKingaku20_OverWriteCheckedChanged() Handles txtKingaku20.OverWriteCheckedChanged
        Try
            If txtKingaku20.Focused AndAlso _
               -1 <> cboToDoFuKen.SelectedIndex AndAlso _
                txtKingaku20.IsOverWrite = False Then

                ' 計算処理を行う
                CalcClass(True)
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage _
                    ("画面の処理でエラーが発生しました。")
        End Try
    End Sub
    ''' <summary>
    ''' （６）納付すべき額(都道府県民税利子割額)
    ''' 手動反映チェックが変更された場合の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtKingaku21_OverWriteCheckedChanged() Handles txtKingaku21.OverWriteCheckedChanged
        Try
            If txtKingaku21.Focused AndAlso _
               -1 <> cboToDoFuKen.SelectedIndex AndAlso _
                txtKingaku21.IsOverWrite = False Then

                ' 計算処理を行う
                CalcClass(True)
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage _
                    ("画面の処理でエラーが発生しました。")
        End Try
    End Sub
    ''' <summary>
    ''' （１４）地方法人税特別税額控除の手動反映チェックが変更された場合の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtChihoHouzinTokubetsu_OverWriteCheckedChanged() Handles txtChihoHouzinTokubetsu.OverWriteCheckedChanged
        Try
            ' This uses the same rule. Without a selected prefecture, clearing the check leaves
            ' the amount as it is until a later recalculation.
            If txtChihoHouzinTokubetsu.Focused AndAlso _
               -1 <> cboToDoFuKen.SelectedIndex AndAlso _
                txtChihoHouzinTokubetsu.IsOverWrite = False Then

                ' 計算処理を行う
                CalcClass(True)
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage _
                    ("画面の処理でエラーが発生しました。")
        End Try
    End Sub
    ''' <summary>
    ''' 39.都道府県に納付すべき地方法人税額
    ''' 手動反映チェックが変更された場合の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtZennenMeisaiNoufuHojinzeiKbn_OverWriteCheckedChanged() Handles txtZennenMeisaiNoufuHojinzeiKbn.OverWriteCheckedChanged
        Try
            If txtZennenMeisaiNoufuHojinzeiKbn.Focused AndAlso _
               -1 <> cboToDoFuKen.SelectedIndex AndAlso _
                txtZennenMeisaiNoufuHojinzeiKbn.IsOverWrite = False Then

                ' 計算処理を行う
                CalcClass(True)
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage _
                    ("画面の処理でエラーが発生しました。")
        End Try
    End Sub
    ''' <summary>
    ''' 43.改正前法による欠損金額の繰戻しに係る還付所得税額
    ''' の手動反映チェックが変更された場合の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtKintoMotoKingaku_OverWriteCheckedChanged() Handles txtKintoMotoKingaku.OverWriteCheckedChanged
        Try
            ' This field is also in TextLeave's Validated list, so editing it recalculates through
            ' that path as well as through this check.
            If txtKintoMotoKingaku.Focused AndAlso _
               -1 <> cboToDoFuKen.SelectedIndex AndAlso _
                txtKintoMotoKingaku.IsOverWrite = False Then

                ' 計算処理を行う
                CalcClass(True)
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage _
                    ("画面の処理でエラーが発生しました。")
        End Try
    End Sub
    ''' <summary>
    ''' 「1.前期事業税額」の月数が入力されたときに、各月数へ反映する処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtZenJigyoZeiMonth_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txtZenJigyoZeiMonth.Validated
        Try
            ' Only month counts from 0 to 12 inclusive are copied. For example, "6" sets all five
            ' month fields to 6, while "13" leaves them unchanged. Both NDec calls run because And
            ' does not short-circuit.
            If NullReplace.NDec(txtZenJigyoZeiMonth.Text) < 13 And NullReplace.NDec(txtZenJigyoZeiMonth.Text) >= 0 Then

                '1.前期事業税額を2018.2018年2月以前適用　改正税率に該当する12月割した額に設定する
                txtJigyoZeiShotokuMonth.Value = txtZenJigyoZeiMonth.Value 'A 
                txtJigyoZeiFukakachiMonth.Value = txtZenJigyoZeiMonth.Value 'C
                txtJigyoZeiShihonMonth.Value = txtZenJigyoZeiMonth.Value 'E
                ' txtZenJigyoZeiMonth also raises TextLeave on the same Validated event, so the
                ' form may be recalculated from these copied months.
                txt02Bunbo.Value = txtZenJigyoZeiMonth.Value 'F 
                txtJigyoZeiShunyuMonth.Value = txtZenJigyoZeiMonth.Value 'G 


            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage _
                   ("画面の処理でエラーが発生しました。")
        End Try
    End Sub

    ''' <summary>
    ''' プロンプトのTextLeave
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TextLeave(ByVal sender As Object, ByVal e As System.EventArgs) _
               Handles txtKingaku23.Validated, txtKingaku03.Validated, _
                       txtKingaku41.Validated, txtKingaku42.Validated, txtKingaku43.Validated, txtKingaku44.Validated, _
                       txtKingaku15.Validated, txtTsukiSu.Validated, txtKazeiGaku25.Validated, txtKazeiGaku31.Validated, _
                       txtKazeiGaku32.Validated, txtKazeiGaku33.Validated, txtKazeiGaku34.Validated, txtKazeiGaku35.Validated, _
                       txtKazeiGaku36.Validated, txtKintoMotoKingaku.Validated, txtKingaku08a.Validated, txtKingaku08b.Validated, _
                       txtKingaku09.Validated, txtKingaku10.Validated, txtKingaku11.Validated, txtKingaku38.Validated, _
                       txtKingaku39.Validated, txtZeiRitsu32.Validated, txtZeiRitsu34.Validated, txtZeiRitsu36.Validated, _
                       txtZenJigyoZeiMonth.Validated, txtHeadZenKimatsuShihonKingaku2.Validated, txtHeadZenKimatsuShihonGassan.Validated, _
                       txtZennenMeisaiNoufuHojinzeiKbn.Validated, txtKingaku13.Validated, _
                       txtShotokuwariKazei.Validated, txtShunyuwariKazei.Validated, txtShotokuwariZeiritsu.Validated, txtShunyuwariZeiritsu.Validated, txtKasokeiriKojogaku.Validated, _
                       txtSozeiKojogaku.Validated, txtShotokuKingakuZeigaku.Validated, txtKingaku02.Validated, txtKingaku18.Validated, _
                       txtKingaku19.Validated, txtKingaku20.Validated, txtKingaku21.Validated, txtChihoHouzinTokubetsu.Validated, txtShotokuKingakuKazeihyoujun.Validated _
               , txtZennenJigyoTokuteiKifuKojoGaku.Validated, txtZennenMeisaiTodofukenKifuKojoGaku.Validated _
               , txtZennenMeisaiForeignShotokuKojoGaku.Validated _
               , txtHeadZenkiShisanTotal.Validated _
               , txtHeadTsumitateKingaku.Validated _
               , txtHeadShihonKingaku1.Validated _
               , txtHeadShihonKingaku2.Validated

        ' Both early exits sit before Modified is reset. With no data or no prefecture, a pending
        ' edit stays marked and is recalculated on a later Validated, once a selection exists.
        If TblHtsYoteiDofukenData.Count = 0 Then Exit Sub

        If cboToDoFuKen.SelectedIndex = -1 Then Exit Sub

        Dim Numeric As Framework.UI.JalnorexNumericEditor

        Try
            ' Every control in the Handles list must be a JalnorexNumericEditor or derive from it.
            ' Otherwise DirectCast throws, the error message is shown and Modified is not reset.
            Numeric = DirectCast(sender, Framework.UI.JalnorexNumericEditor)

            ' Testing Modified avoids a full recalculation when the user merely tabs through a
            ' numeric field without changing it.
            If Numeric.Modified Then CalcClass(True)

            ' The reset follows CalcClass. If CalcClass throws, the flag stays set and the next
            ' Validated on this field recalculates again.
            Numeric.Modified = False

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage _
                    ("画面の処理でエラーが発生しました。")
        End Try
    End Sub

    ''' <summary>
    ''' 日付LeaveEvent 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DateLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJigyoDateTo.Validated, txtJigyoDateFr.Validated

        Try
            ' Unlike TextLeave, date fields recalculate on every Validated, with no check on data
            ' rows, prefecture selection or whether the date changed.
            CalcClass(True)
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage _
                    ("画面の処理でエラーが発生しました。")
        End Try

    End Sub

    ''' <summary>
    ''' 地方税事務所一覧ガイドの表示処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetTxtHeadZeiJimushoList()
        ' The tax office guide opens only after a prefecture has been chosen. Without one, the
        ' call is silently ignored.
        Try
            ' 地方税区分が選択されている時
            If cboToDoFuKen.SelectedIndex <> -1 Then
                ShowZeimuJimushoGuide()
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage _
                   ("画面の処理でエラーが発生しました。")
        End Try
    End Sub

    'フリガナイベント敷書き換え
    Private Sub txtString_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        txtHeadDaiName.Enter, _
        txtHeadKeiriName.Enter, _
        txtHeadHojin.Enter

        ' The buffer is shared by all three name fields, so it must be emptied on Enter. Otherwise
        ' readings typed in a previous field would carry over.
        TmpFurigana = ""

    End Sub

    Private Sub HojinFurigana_ResultString(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.ResultStringEventArgs) Handles HojinFurigana.ResultString
        ' Each converted chunk is appended, so typing in two conversions yields both readings
        ' joined in order.
        TmpFurigana &= e.ReadString()

    End Sub

    Private Sub txtHeadHojin_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHeadHojin.Leave
        '法人　ふりがなが0文字の場合
        If Framework.UI.UIUtil.GetResultTextState(txtHeadHojinFuri) = Framework.UI.UIUtil.TextState.[Nothing] AndAlso _
           txtHeadHojinFuri.Text = "" Then
            ' The reading is copied only when the kana field is still empty and in the Nothing
            ' state, so kana the user typed or received from the client data is never overwritten.
            ' Leaving without typing copies an empty string, which changes nothing.
            txtHeadHojinFuri.Text = TmpFurigana
        End If

    End Sub

    Private Sub DaihyoFurigana_ResultString(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.ResultStringEventArgs) Handles DaihyoFurigana.ResultString
        ' This appends to the same TmpFurigana buffer as the company name reading. Which kana
        ' field receives the buffer is decided by the Leave handler that runs.
        TmpFurigana &= e.ReadString()

    End Sub

    Private Sub txtHeadDaiName_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHeadDaiName.Leave
        '代表フリガナが0文字の場合
        If Framework.UI.UIUtil.GetResultTextState(txtHeadDaiFuri) = Framework.UI.UIUtil.TextState.[Nothing] AndAlso _
           txtHeadDaiFuri.Text = "" Then
            ' This uses the same empty-field rule, filling the representative kana from the
            ' readings gathered since txtHeadDaiName was entered.
            txtHeadDaiFuri.Text = TmpFurigana
        End If
    End Sub

    Private Sub KeiriSekininshaFurigana_ResultString(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.ResultStringEventArgs) Handles KeiriSekininshaFurigana.ResultString
        ' This collects readings for the accounting contact name into the shared buffer, which was
        ' cleared when txtHeadKeiriName was entered.
        TmpFurigana &= e.ReadString()

    End Sub

    Private Sub txtHeadKeiriName_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHeadKeiriName.Leave
        '税務　担当競理士フリガナが0文字の場合
        If Framework.UI.UIUtil.GetResultTextState(txtKeiriSekininshaFurigana) = Framework.UI.UIUtil.TextState.[Nothing] AndAlso _
           txtKeiriSekininshaFurigana.Text = "" Then
            ' The contact name's reading goes into txtKeiriSekininshaFurigana only if that field
            ' has no text and the Nothing state.
            txtKeiriSekininshaFurigana.Text = TmpFurigana
        End If
    End Sub

End Class
