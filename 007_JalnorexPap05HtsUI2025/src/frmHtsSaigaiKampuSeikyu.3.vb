' Loads one page of a disaster-loss refund request from the in-memory input data into the form's
' controls. SetData reads the current page row and row 0 of several shared tables: client info,
' B010 common, basic info and refund common. It copies their values into text boxes, combo boxes
' and a check box. Header fields go through SetResultTextData, which picks each field's source by
' its override flag. The flags IsSettingData and overWriteCheckedChangedFlag bracket the load, and
' isOverWriteFirstSet is set after the first SetData so later loads keep overridden values already
' on screen.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports GrapeCity.Win.MultiRow


Partial Public Class frmHtsSaigaiKampuSeikyu
    Inherits frmHtsTreePageBase


#Region " Field "


    '上書きフラグが1回目のセットかどうか
    'overwriteCheckBox変更前の値

#End Region


#Region "セットデータ"

    ''' <summary>
    ''' Fills every control on the page from the data sets. Each shared table is read at index 0, so
    ''' all of them must already hold a row before this runs, or the indexer fails.
    ''' </summary>
    Private Sub SetData()
        ' IsSettingData stays True until the last step so that SetResultTextData also updates each
        ' field's display state. It is reset only when the method runs to the end.
        Me.IsSettingData = True
        overWriteCheckedChangedFlag = False

        ' The current page row supplies the per-page amounts and dates, while the shared rows
        ' supply the header, bank and notice fields.
        Dim currentRow As HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyuRow = GetCurrentPageDataRow()
        Dim shinkokushoInputRow As HtsSaigaiKampuSeikyuCommonData.M_HtsSaigaiKampuSeikyuCommonRow = Me.ShinkokushoInputData.HtsSaigaiKampuSeikyuCommonData.M_HtsSaigaiKampuSeikyuCommon(0)
        Dim cmmKomonsakiInfoDa As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0)
        Dim HtsB010CommonDa As HtsB010CommonData.M_HtsB010CommonRow = ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0)
        Dim basicDa As HtsBasicInfoData.M_HtsBasicInfoRow = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0)
        '整理番号
        txtSeiriNumber.DBValue = cmmKomonsakiInfoDa.NSeiriCode
        ''基本情報
        SetResultTextData(txtZeimushoName, HtsB010CommonDa.ZeimushoNameKbn)
        ' Each Kbn argument is that field's override flag. False reloads the client master value
        ' and marks the field Input. True uses the stored override, but only on the first load,
        ' and marks the field Unchanged.
        SetResultTextData(txtHojinFurigana, HtsB010CommonDa.HojinFuriganaKbn)
        SetResultTextData(txtHojinName, HtsB010CommonDa.HojinNameKbn)
        SetResultTextData(txtNozeichiZip, HtsB010CommonDa.NozeichiZipCodeKbn)
        SetResultTextData(txtNozeichiAddress1, HtsB010CommonDa.NozeichiAddressKbn)
        ' Both address boxes share NozeichiAddressKbn. When it is False, each of these two calls
        ' writes both boxes, so the pair is always refreshed together.
        SetResultTextData(txtNozeichiAddress2, HtsB010CommonDa.NozeichiAddressKbn)
        SetResultTextData(txtTel, HtsB010CommonDa.TelKbn)

        ' The corporate number always comes from the client row and has no override flag here.
        txtHojinNumber.DBValue = cmmKomonsakiInfoDa.NHojinNumber

        SetResultTextData(txtDaihyoshaFurigana, HtsB010CommonDa.DaihyoshaFuriganaKbn)
        SetResultTextData(txtDaihyoshaName, HtsB010CommonDa.DaihyoshaKbn)
        SetResultTextData(txtDaihyoshaZip, HtsB010CommonDa.DaihyoshaZipCodeKbn)
        SetResultTextData(txtDaihyoshaAddress1, HtsB010CommonDa.DaihyoshaAddress1Kbn)
        SetResultTextData(txtDaihyoshaAddress2, HtsB010CommonDa.DaihyoshaAddress2Kbn)

        SetResultTextData(txtJigyoShumokuName, HtsB010CommonDa.JigyoShumokuNameKbn)

        '１、災害損失年度のセット
        txtSaigaiKessonNendoFrom.DBValue = currentRow.NSaigaiKessonNendoFrom

        txtSaigaiKessonNendoTo.DBValue = currentRow.NSaigaiKessonNendoTo

        ' A ShinkokuKbn of "2" shows 中間, and any other value shows 確定.
        If basicDa.ShinkokuKbn = "2" Then
            txtShinkokushoKbn.DBValue = "中間"
        Else
            txtShinkokushoKbn.DBValue = "確定"
        End If

        txtKampuJigyoNendoFrom.DBValue = currentRow.NKampuJigyoNendoFrom

        txtKampuJigyoNendoTo.DBValue = currentRow.NKampuJigyoNendoTo

        txtSaigaiDate.DBValue = currentRow.NSaigaiDate

        txtSaigaiShosai.DBValue = currentRow.NSaigaiShosai

        '２、災害等があったことによる損失の額
        txtSaigaiKessonKingaku.DBValue = currentRow.NSaigaiKessonKingaku

        txtKurimodoshiSaigaiKessonKingaku.DBValue = currentRow.NKurimodoshiSaigaiKessonKingaku

        ' The stored flag tells the control whether the carry-back loss amount holds an overridden
        ' value.
        txtKurimodoshiSaigaiKessonKingaku.IsOverWrite = currentRow.KurimodoshiSaigaiKessonKingakuKbn

        '３、課税所得額の計算
        txtShotokuKingaku.DBValue = currentRow.NShotokuKingaku

        txtKiKurimodoshiKingaku.DBValue = currentRow.NKiKurimodoshiKingaku

        txtSashihikiShotokuKingaku.DBValue = currentRow.NSashihikiShotokuKingaku

        '４、納付すべき税額の計算
        txtKakuteiHojinZeigaku.DBValue = currentRow.NKakuteiHojinZeigaku

        txtKasoKeiriKojoZeigaku.DBValue = currentRow.NKasoKeiriKojoZeigaku

        txtKojoZeigaku.DBValue = currentRow.NKojoZeigaku

        txtShitoHitokuZeigaku.DBValue = currentRow.NShitoHitokuZeigaku

        txtTochiJotoZeigaku.DBValue = currentRow.NTochiJotoZeigaku

        txtLeaseTorimodoshiZeigaku.DBValue = currentRow.NLeaseTorimodoshiZeigaku

        txtHojinZeigaku.DBValue = currentRow.NHojinZeigaku

        txtKiKampuZeigaku.DBValue = currentRow.NKiKampuZeigaku

        txtSashihikiHojinZeigaku.DBValue = currentRow.NSashihikiHojinZeigaku

        txtKampuKingaku.DBValue = currentRow.NKampuKingaku

        txtLimitDate.DBValue = currentRow.NLimitDate

        txtShinkokushoDate.DBValue = currentRow.NShinkokushoDate

        '５、納付計算書
        '金融機関等の預金口座への振込による方法
        txtKampuKinyuBankName.DBValue = shinkokushoInputRow.NKampuKinyuBankName
        ' Bank and branch kinds are stored as codes and matched to the combo items through
        ' FindObject, whereas the deposit type below is written straight into the combo's text.
        cboKampuKinyuBankKbn.SelectedIndex = cboKampuKinyuBankKbn.FindObject(shinkokushoInputRow.NKampuKinyuBankKbn)
        txtKampuKinyuShitenName.DBValue = shinkokushoInputRow.NKampuKinyuShitenName
        cboKampuKinyuShitenKbn.SelectedIndex = cboKampuKinyuShitenKbn.FindObject(shinkokushoInputRow.NKampuKinyuShitenKbn)
        cboKampuKinyuYokinShurui.Text = shinkokushoInputRow.KampuKinyuYokinShurui
        txtKampuKinyuKozaNumber.DBValue = shinkokushoInputRow.NKampuKinyuKozaNumber
        txtKampuKinyuYuchoSign.DBValue = shinkokushoInputRow.NKampuKinyuYuchoSign
        txtKampuKinyuYuchoNumber.DBValue = shinkokushoInputRow.NKampuKinyuYuchoNumber
        txtKampuKinyuYubinName.DBValue = shinkokushoInputRow.NKampuKinyuYubinName

        ''任意記載事項
        SetResultTextData(txtJimushoName, HtsB010CommonDa.HtsJimushoNameKbn)
        SetResultTextData(txtZeirishiName, HtsB010CommonDa.ZeirishiNameKbn)

        'e-tax(RWE取込み)メール通知区分
        chkEtaxKampukinTuchiKbn.Checked = shinkokushoInputRow.EtaxKampukinTuchiKbn

        'First初回用
        If isOverWriteFirstSet = False Then
            ' Marks the first load as done. From now on SetResultTextData stops copying overridden
            ' values from the B010 row, so a later SetData leaves those fields as they are on
            ' screen.
            isOverWriteFirstSet = True
        End If

        Me.IsSettingData = False
        ' Restored only after every control has been filled, so the flag is False for the whole
        ' load.
        overWriteCheckedChangedFlag = True
    End Sub


    ''' <summary>
    ''' 上書き項目を設定するメソッド
    ''' </summary>
    Private Sub SetResultTextData(ByVal resultControl As Control, ByVal isOverWrite As Boolean)

        Dim currentRow As HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyuRow = GetCurrentPageDataRow()

        ' The client row feeds fields that are not overridden, and the B010 row feeds stored
        ' override values.
        Dim cmmKomonsakiInfoDa As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0)
        Dim HtsB010CommonDa As HtsB010CommonData.M_HtsB010CommonRow = ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0)
        ' isInput is the inverse of isOverWrite and decides only the display state set at the end.
        Dim isInput As Boolean = False

        If isOverWrite = False Then
            isInput = True
        End If


        If isOverWrite = False Then
            ' The target is matched by control Name. A control not listed here keeps its value but
            ' still gets its state set below.
            Select Case resultControl.Name
                Case Me.txtZeimushoName.Name
                    Me.txtZeimushoName.DBValue = cmmKomonsakiInfoDa.NTeishutsusakiZeimushoName
                Case Me.txtHojinFurigana.Name
                    Me.txtHojinFurigana.DBValue = cmmKomonsakiInfoDa.NKomonsakiNameFurigana
                Case Me.txtHojinName.Name
                    Me.txtHojinName.DBValue = cmmKomonsakiInfoDa.NKomonsakiName
                Case Me.txtNozeichiZip.Name
                    ' A null zip clears the box, and so does one without a hyphen. For example,
                    ' "1000001" clears it, while "100-0001" is passed to SetNValue.
                    If cmmKomonsakiInfoDa.IsZipCodeNull = True Then
                        txtNozeichiZip.Clear()
                    Else
                        If cmmKomonsakiInfoDa.ZipCode.IndexOf("-"c) = -1 Then
                            txtNozeichiZip.Clear()
                        Else
                            HtsCommon.SetNValue(txtNozeichiZip, cmmKomonsakiInfoDa.ZipCode)

                        End If
                    End If
                ' Either address box triggers a reload of both, keeping the two lines from
                ' different sources out of step.
                Case Me.txtNozeichiAddress1.Name, Me.txtNozeichiAddress2.Name
                    Me.txtNozeichiAddress1.DBValue = cmmKomonsakiInfoDa.NAddress1
                    Me.txtNozeichiAddress2.DBValue = cmmKomonsakiInfoDa.NAddress2
                Case Me.txtTel.Name
                    Me.txtTel.DBValue = cmmKomonsakiInfoDa.NTel1
                Case Me.txtDaihyoshaFurigana.Name
                    Me.txtDaihyoshaFurigana.DBValue = cmmKomonsakiInfoDa.NDaihyoshaNameFurigana
                Case Me.txtDaihyoshaName.Name
                    Me.txtDaihyoshaName.DBValue = cmmKomonsakiInfoDa.NDaihyoshaName
                Case Me.txtDaihyoshaZip.Name
                    If cmmKomonsakiInfoDa.IsDaihyoshaZipCodeNull = True Then
                        txtDaihyoshaZip.Clear()
                    Else
                        If cmmKomonsakiInfoDa.DaihyoshaZipCode.IndexOf("-"c) = -1 Then
                            txtDaihyoshaZip.Clear()
                        Else
                            HtsCommon.SetNValue(txtDaihyoshaZip, cmmKomonsakiInfoDa.DaihyoshaZipCode)

                        End If
                    End If
                Case Me.txtDaihyoshaAddress1.Name
                    Me.txtDaihyoshaAddress1.DBValue = cmmKomonsakiInfoDa.NDaihyoshaAddress1
                Case Me.txtDaihyoshaAddress2.Name
                    Me.txtDaihyoshaAddress2.DBValue = cmmKomonsakiInfoDa.NDaihyoshaAddress2
                Case Me.txtJigyoShumokuName.Name
                    Me.txtJigyoShumokuName.DBValue = cmmKomonsakiInfoDa.NJigyoShumoku
                Case Me.txtJimushoName.Name
                    ' Office and tax accountant names come from FwkKomonsakiUtil using the user
                    ' context rather than from the client row.
                    Me.txtJimushoName.DBValue = FwkKomonsakiUtil.GetKomonsakiJimushoName(Me.UserContext)
                Case Me.txtZeirishiName.Name
                    Me.txtZeirishiName.DBValue = FwkKomonsakiUtil.GetKomonsakiZeirishiName(Me.UserContext)
            End Select

        Else
            'First初回用
            If isOverWriteFirstSet = False Then
                ' Stored overrides are copied only before the first load has finished. On later
                ' calls with the flag True, nothing is written and the control keeps its current
                ' text.
                Select Case resultControl.Name
                    'B010共通データ
                    Case Me.txtZeimushoName.Name
                        Me.txtZeimushoName.DBValue = HtsB010CommonDa.NZeimushoName
                    Case Me.txtHojinFurigana.Name
                        Me.txtHojinFurigana.DBValue = HtsB010CommonDa.NHojinFurigana
                    Case Me.txtHojinName.Name
                        Me.txtHojinName.DBValue = HtsB010CommonDa.NHojinName
                    Case Me.txtNozeichiZip.Name
                        ' The stored override zip goes straight to SetNValue without the null and
                        ' hyphen checks used for the client master value.
                        HtsCommon.SetNValue(txtNozeichiZip, HtsB010CommonDa.NozeichiZipCode)
                    Case Me.txtNozeichiAddress1.Name
                        Me.txtNozeichiAddress1.DBValue = HtsB010CommonDa.NNozeichiAddress1
                    Case Me.txtNozeichiAddress2.Name
                        Me.txtNozeichiAddress2.DBValue = HtsB010CommonDa.NNozeichiAddress2
                    Case Me.txtTel.Name
                        Me.txtTel.DBValue = HtsB010CommonDa.NTel
                    Case Me.txtDaihyoshaFurigana.Name
                        Me.txtDaihyoshaFurigana.DBValue = HtsB010CommonDa.NDaihyoshaFurigana
                    Case Me.txtDaihyoshaName.Name
                        Me.txtDaihyoshaName.DBValue = HtsB010CommonDa.NDaihyosha
                    Case Me.txtDaihyoshaZip.Name
                        HtsCommon.SetNValue(txtDaihyoshaZip, HtsB010CommonDa.DaihyoshaZipCode)
                    Case Me.txtDaihyoshaAddress1.Name
                        Me.txtDaihyoshaAddress1.DBValue = HtsB010CommonDa.NDaihyoshaAddress1
                    Case Me.txtDaihyoshaAddress2.Name
                        Me.txtDaihyoshaAddress2.DBValue = HtsB010CommonDa.NDaihyoshaAddress2
                    Case Me.txtJigyoShumokuName.Name
                        Me.txtJigyoShumokuName.DBValue = HtsB010CommonDa.NJigyoShumokuName
                    Case Me.txtJimushoName.Name
                        Me.txtJimushoName.DBValue = HtsB010CommonDa.NHtsJimushoName
                    Case Me.txtZeirishiName.Name
                        Me.txtZeirishiName.DBValue = HtsB010CommonDa.NZeirishiName
                End Select
            End If

        End If


        ' The display state changes only during SetData's load. When called while IsSettingData is
        ' False, values are still written but the state is left alone.
        If Me.IsSettingData = True Then
            If isInput = True Then
                UIUtil.SetResultTextState(resultControl, UIUtil.TextState.Input)
            Else
                UIUtil.SetResultTextState(resultControl, UIUtil.TextState.Unchanged)
            End If
        End If


    End Sub


#End Region

End Class
