' Fills the refund claim page from the loaded data sets. SetData drives the fill: claim amounts,
' dates and bank details are copied from the claim record and the user context, while each name,
' address and phone field goes through SetResultTextData with its own flag from the B010 common
' row. The flag chooses between client master values and values stored in the common row.
' IsSettingData and overWriteCheckedChangedFlag bracket the fill, and isOverWriteFirstSet ensures
' the stored common values are loaded only on the first pass. SetResultTextData also colours each
' field by its source, but only while SetData is running.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.CommonUtil
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.ServiceGateway2025
Imports GrapeCity.Win.Input
Imports Jalnorex.Pap05.Hts.UI2025.HtsCommon
Imports Jalnorex.Pap05.Framework.UI.HelperClass.InfoCollector

Partial Public Class frmHtsKampuSeikyu
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' 法人版・個人募金用画面毎の独自情報を画面にセットする(自動項目 以外)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData()
        '開始
        IsSettingData = True
        ' Cleared at the start and set back to True only after every field is filled, so any code
        ' that reads overWriteCheckedChangedFlag sees False for the whole fill.
        overWriteCheckedChangedFlag = False
        '一般データセット
        SetNValue(txtSeiriNumber, KomonsakiInfoData.M_CmmKomonsakiInfo(0).NSeiriCode)
        ' Each result text field passes its own Kbn flag from row 0 of the B010 common data. False
        ' takes the value from the client master and True keeps the stored common value, so that
        ' row must exist before SetData runs.
        SetResultTextData(txtZeimushoName, B010CommonData.M_HtsB010Common(0).ZeimushoNameKbn)
        SetResultTextData(txtHojinFurigana, B010CommonData.M_HtsB010Common(0).HojinFuriganaKbn)
        SetResultTextData(txtHojinName, B010CommonData.M_HtsB010Common(0).HojinNameKbn)
        SetResultTextData(txtNozeichiZip, B010CommonData.M_HtsB010Common(0).NozeichiZipCodeKbn)
        SetResultTextData(txtNozeichiAddress1, B010CommonData.M_HtsB010Common(0).NozeichiAddressKbn)
        ' Both address lines share NozeichiAddressKbn. With the flag False, the previous call has
        ' already filled both lines from the master, so this call repeats the same writes. With
        ' True, each call loads only its own line.
        SetResultTextData(txtNozeichiAddress2, B010CommonData.M_HtsB010Common(0).NozeichiAddressKbn)
        SetResultTextData(txtTel, B010CommonData.M_HtsB010Common(0).TelKbn)
        SetResultTextData(txtDaihyoshaFurigana, B010CommonData.M_HtsB010Common(0).DaihyoshaFuriganaKbn)
        SetResultTextData(txtDaihyoshaName, B010CommonData.M_HtsB010Common(0).DaihyoshaKbn)
        SetResultTextData(txtDaihyoshaZip, B010CommonData.M_HtsB010Common(0).DaihyoshaZipCodeKbn)
        SetResultTextData(txtDaihyoshaAddress1, B010CommonData.M_HtsB010Common(0).DaihyoshaAddress1Kbn)
        SetResultTextData(txtDaihyoshaAddress2, B010CommonData.M_HtsB010Common(0).DaihyoshaAddress2Kbn)
        SetResultTextData(txtJigyoShumokuName, B010CommonData.M_HtsB010Common(0).JigyoShumokuNameKbn)
        '納税額控除明細情報
        SetNValue(txtKessonJigyoNendoFrom, UserContext.Komonsaki.FromJigyoNendo)
        SetNValue(txtKessonJigyoNendoTo, UserContext.Komonsaki.ToJigyoNendo)
        ' These numeric and date fields are copied straight from the first claim row with no
        ' source flag, so SetResultTextData never colours them.
        SetNValue(txtKampuJigyoNendoFrom, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuJigyoNendoFrom)
        SetNValue(txtKampuJigyoNendoTo, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuJigyoNendoTo)
        SetNValue(txtKessonKingaku, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKessonKingaku)
        SetNValue(txtKurimodoshiKessonKingaku, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKurimodoshiKessonKingaku)
        SetNValue(txtShotokuKingaku, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NShotokuKingaku)
        SetNValue(txtKiKurimodoshiKingaku, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKiKurimodoshiKingaku)
        SetNValue(txtSashihikiShotokuKingaku, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NSashihikiShotokuKingaku)
        SetNValue(txtKakuteiHojinZeigaku, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKakuteiHojinZeigaku)
        SetNValue(txtKasoKeiriKojoZeigaku, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKasoKeiriKojoZeigaku)
        SetNValue(txtKojoZeigaku, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKojoZeigaku)
        SetNValue(txtShitoHitokuZeigaku, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NShitoHitokuZeigaku)
        SetNValue(txtTochiJotoZeigaku, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NTochiJotoZeigaku)
        SetNValue(txtLeaseTorimodoshiZeigaku, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NLeaseTorimodoshiZeigaku)
        SetNValue(txtHojinZeigaku, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NHojinZeigaku)
        SetNValue(txtKiKampuZeigaku, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKiKampuZeigaku)
        SetNValue(txtSashihikiHojinZeigaku, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NSashihikiHojinZeigaku)
        '寄附金額等
        SetNValue(txtKampuKingaku, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuKingaku)
        SetNValue(txtLimitDate, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NLimitDate)
        SetNValue(txtShinkokushoDate, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NShinkokushoDate)
        '控除(交付)人の預貯金情報等
        SetNValue(txtKampuKinyuBankName, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuKinyuBankName)
        ' The bank kind combo is selected by matching the stored code against each item's value
        ' member, and the index that FindObject returns is assigned to SelectedIndex as it is.
        cboKampuKinyuBankKbn.SelectedIndex = cboKampuKinyuBankKbn.FindObject(KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuKinyuBankKbn, -1, TargetMember.ValueMember)
        SetNValue(txtKampuKinyuShitenName, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuKinyuShitenName)
        cboKampuKinyuShitenKbn.SelectedIndex = cboKampuKinyuShitenKbn.FindObject(KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuKinyuShitenKbn, -1, TargetMember.ValueMember)
        SetNValue(txtKampuKinyuYokinName, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuKinyuYokinShurui)
        SetNValue(txtKampuKinyuKozaNumber, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuKinyuKozaNumber)
        SetNValue(txtKampuKinyuYuchoSign, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuKinyuYuchoSign)
        SetNValue(txtKampuKinyuYuchoNumber, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuKinyuYuchoNumber)
        SetNValue(txtKampuKinyuYubinName, KampuSeikyushoData.M_HtsKampuSeikyusho(0).NKampuKinyuYubinName)
        '提出先税理士.法人フラグが立っている場合のみ表示
        If ShinkokushoInputData.CmmJimushoInfoData.M_CmmJimushoInfo(0).ZeirishiHoujinKbn = True Then
            SetResultTextData(txtJimushoName, B010CommonData.M_HtsB010Common(0).HtsJimushoNameKbn)
        End If
        SetResultTextData(txtZeirishiName, B010CommonData.M_HtsB010Common(0).ZeirishiNameKbn)
        ' Marks the first fill as done, so later SetData calls skip loading stored common values
        ' for fields whose flag is True and leave the current contents of those controls.
        If isOverWriteFirstSet = False Then
            isOverWriteFirstSet = True
        End If
        ' Reset only after every SetResultTextData call, so the colouring step in
        ' SetResultTextData covers this whole fill and none of the calls made later.
        IsSettingData = False
        overWriteCheckedChangedFlag = True
    End Sub

    ''' <summary>
    ''' Fills one result text control chosen by its Name and, during SetData, sets its colour.
    ''' Selection compares names only, so a control not listed here falls through both Select Case
    ''' blocks with its value unchanged.
    ''' </summary>
    Private Sub SetResultTextData(resultControl As Control, isOverWrite As Boolean)
        If isOverWrite = False Then
            '個別設定時、NValueを設定
            Select Case resultControl.Name
                Case txtZeimushoName.Name
                    SetNValue(txtZeimushoName, KomonsakiInfoData.M_CmmKomonsakiInfo(0).NTeishutsusakiZeimushoName)
                Case txtHojinFurigana.Name
                    SetNValue(txtHojinFurigana, KomonsakiInfoData.M_CmmKomonsakiInfo(0).NKomonsakiNameFurigana)
                Case txtHojinName.Name
                    SetNValue(txtHojinName, KomonsakiInfoData.M_CmmKomonsakiInfo(0).NKomonsakiName)
                Case txtNozeichiZip.Name
                    ' A zip code is copied only when it contains a hyphen. For example, "123-4567"
                    ' is set, while a null value or "1234567" (IndexOf returns -1) clears the
                    ' field instead.
                    If KomonsakiInfoData.M_CmmKomonsakiInfo(0).IsZipCodeNull OrElse KomonsakiInfoData.M_CmmKomonsakiInfo(0).ZipCode.IndexOf("-"c) = -1 Then
                        txtNozeichiZip.Clear()
                    Else
                        SetNValue(txtNozeichiZip, KomonsakiInfoData.M_CmmKomonsakiInfo(0).ZipCode)
                    End If
                ' Either address control brings in both master address lines together, matching
                ' the shared flag used in SetData.
                Case txtNozeichiAddress1.Name, txtNozeichiAddress2.Name
                    SetNValue(txtNozeichiAddress1, KomonsakiInfoData.M_CmmKomonsakiInfo(0).NAddress1)
                    SetNValue(txtNozeichiAddress2, KomonsakiInfoData.M_CmmKomonsakiInfo(0).NAddress2)
                Case txtTel.Name
                    SetNValue(txtTel, KomonsakiInfoData.M_CmmKomonsakiInfo(0).NTel1)
                Case txtDaihyoshaFurigana.Name
                    SetNValue(txtDaihyoshaFurigana, KomonsakiInfoData.M_CmmKomonsakiInfo(0).NDaihyoshaNameFurigana)
                Case txtDaihyoshaName.Name
                    SetNValue(txtDaihyoshaName, KomonsakiInfoData.M_CmmKomonsakiInfo(0).NDaihyoshaName)
                Case txtDaihyoshaZip.Name
                    If KomonsakiInfoData.M_CmmKomonsakiInfo(0).IsDaihyoshaZipCodeNull OrElse KomonsakiInfoData.M_CmmKomonsakiInfo(0).DaihyoshaZipCode.IndexOf("-"c) = -1 Then
                        txtDaihyoshaZip.Clear()
                    Else
                        SetNValue(txtDaihyoshaZip, KomonsakiInfoData.M_CmmKomonsakiInfo(0).DaihyoshaZipCode)
                    End If
                Case txtDaihyoshaAddress1.Name
                    SetNValue(txtDaihyoshaAddress1, KomonsakiInfoData.M_CmmKomonsakiInfo(0).NDaihyoshaAddress1)
                Case txtDaihyoshaAddress2.Name
                    SetNValue(txtDaihyoshaAddress2, KomonsakiInfoData.M_CmmKomonsakiInfo(0).NDaihyoshaAddress2)
                Case txtJigyoShumokuName.Name
                    SetNValue(txtJigyoShumokuName, KomonsakiInfoData.M_CmmKomonsakiInfo(0).NJigyoShumoku)
                ' The office name comes from the office info record, not from the client master
                ' like the other fields.
                Case txtJimushoName.Name
                    SetNValue(txtJimushoName, ShinkokushoInputData.CmmJimushoInfoData.M_CmmJimushoInfo(0).JimushoName)
                Case txtZeirishiName.Name
                    SetNValue(txtZeirishiName, KomonsakiInfoData.M_CmmKomonsakiInfo(0).NKanyoZeirishi)
            End Select
        Else
            '一括設定時、値を設定
            If isOverWriteFirstSet = False Then
                Select Case resultControl.Name
                    Case txtZeimushoName.Name
                        SetNValue(txtZeimushoName, B010CommonData.M_HtsB010Common(0).NZeimushoName)
                    Case txtHojinFurigana.Name
                        SetNValue(txtHojinFurigana, B010CommonData.M_HtsB010Common(0).NHojinFurigana)
                    Case txtHojinName.Name
                        SetNValue(txtHojinName, B010CommonData.M_HtsB010Common(0).NHojinName)
                    Case txtNozeichiZip.Name
                        ' The zip code is written to Text directly and the phone number to
                        ' DBValue, rather than through SetNValue as the other fields are.
                        txtNozeichiZip.Text = B010CommonData.M_HtsB010Common(0).NozeichiZipCode
                    Case txtNozeichiAddress1.Name
                        SetNValue(txtNozeichiAddress1, B010CommonData.M_HtsB010Common(0).NNozeichiAddress1)
                    Case txtNozeichiAddress2.Name
                        SetNValue(txtNozeichiAddress2, B010CommonData.M_HtsB010Common(0).NNozeichiAddress2)
                    Case txtTel.Name
                        txtTel.DBValue = B010CommonData.M_HtsB010Common(0).Tel
                    Case txtDaihyoshaFurigana.Name
                        SetNValue(txtDaihyoshaFurigana, B010CommonData.M_HtsB010Common(0).NDaihyoshaFurigana)
                    Case txtDaihyoshaName.Name
                        SetNValue(txtDaihyoshaName, B010CommonData.M_HtsB010Common(0).NDaihyosha)
                    Case txtDaihyoshaZip.Name
                        txtDaihyoshaZip.Text = B010CommonData.M_HtsB010Common(0).DaihyoshaZipCode
                    Case txtDaihyoshaAddress1.Name
                        SetNValue(txtDaihyoshaAddress1, B010CommonData.M_HtsB010Common(0).NDaihyoshaAddress1)
                    Case txtDaihyoshaAddress2.Name
                        SetNValue(txtDaihyoshaAddress2, B010CommonData.M_HtsB010Common(0).NDaihyoshaAddress2)
                    Case txtJigyoShumokuName.Name
                        SetNValue(txtJigyoShumokuName, B010CommonData.M_HtsB010Common(0).NJigyoShumokuName)
                    Case txtJimushoName.Name
                        SetNValue(txtJimushoName, B010CommonData.M_HtsB010Common(0).HtsJimushoName)
                    Case txtZeirishiName.Name
                        SetNValue(txtZeirishiName, B010CommonData.M_HtsB010Common(0).NZeirishiName)
                End Select

            End If
        End If
        ' Colouring happens only while SetData is running: blue marks a field taken from the
        ' client master and black one that keeps the stored value. Calls made outside SetData
        ' change the value but keep the existing colour.
        If IsSettingData = True Then
            If isOverWrite = False Then
                UIUtil.SetResultTextState(resultControl, UIUtil.TextState.Blue)
            Else
                UIUtil.SetResultTextState(resultControl, UIUtil.TextState.Black)
            End If
        End If
    End Sub

End Class
