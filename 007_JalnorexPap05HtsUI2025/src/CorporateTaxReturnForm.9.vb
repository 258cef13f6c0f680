' Copies the values the user entered on the corporate tax return form into the input data object,
' and sends that object to a calculation gateway. GetDataB010Common and GetBeppyoData each write
' into row 0 of one table of ShinkokushoInputData, so that row must already exist. CalcBeppyo and
' CalcControl both turn ShinkokushoInputData into a DataSet, pass it to HtsB01CalcLogicGW and copy
' the returned values back with HtsCommon.SetCalcData. Only CalcBeppyo also refreshes the data
' from the screen before the call and repaints the screen after it.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports System.Text
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsB01
    Inherits frmHtsTreePageBase

#Region "Windows フォーム デザイナによって生成されたコード "
#End Region

    ''' <summary>
    ''' Fills the common header row from the form's controls. Most fields come in pairs: the Kbn
    ''' member stores the control's IsOverWrite flag, and the N member stores the value read through
    ''' HtsCommon.GetNValue. Some fields, such as the tax office processing columns, have no Kbn
    ''' partner and store only the value.
    ''' </summary>
    Private Sub GetDataB010Common()
        With ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0)
            .NRangaiOver = HtsCommon.GetNValue(Me.txtRangaiOver)
            .ZeimushoNameKbn = Me.txtZeimushoName.IsOverWrite
            .NZeimushoName = HtsCommon.GetNValue(Me.txtZeimushoName)
            .NozeichiAddressKbn = Me.txtNozeichiAddress1.IsOverWrite
            .NNozeichiAddress1 = HtsCommon.GetNValue(Me.txtNozeichiAddress1)
            .NNozeichiAddress2 = HtsCommon.GetNValue(Me.txtNozeichiAddress2)
            .TelKbn = Me.txtTel.IsOverWrite
            ' NTel takes the control's DBValue directly, instead of going through
            ' HtsCommon.GetNValue like the neighbouring N fields.
            .NTel = Me.txtTel.DBValue
            .HojinFuriganaKbn = Me.txtHojinFurigana.IsOverWrite
            .NHojinFurigana = HtsCommon.GetNValue(Me.txtHojinFurigana)
            .HojinNameKbn = Me.txtHojinName.IsOverWrite
            .NHojinName = HtsCommon.GetNValue(Me.txtHojinName)
            .DaihyoshaFuriganaKbn = Me.txtDaihyoshaFurigana.IsOverWrite
            .NDaihyoshaFurigana = HtsCommon.GetNValue(Me.txtDaihyoshaFurigana)
            .DaihyoshaKbn = Me.txtDaihyosha.IsOverWrite
            .NDaihyosha = HtsCommon.GetNValue(Me.txtDaihyosha)
            .DaihyoshaAddress1Kbn = Me.txtDaihyoshaAddress1.IsOverWrite
            .NDaihyoshaAddress1 = HtsCommon.GetNValue(Me.txtDaihyoshaAddress1)
            .DaihyoshaAddress2Kbn = Me.txtDaihyoshaAddress2.IsOverWrite
            .NDaihyoshaAddress2 = HtsCommon.GetNValue(Me.txtDaihyoshaAddress2)
            .NZeiShoriShokan = HtsCommon.GetNValue(Me.txtZeiShoriShokan)
            .NZeiShoriGyoshumoku = HtsCommon.GetNValue(Me.txtZeiShoriGyoshumoku)
            .NZeiShoriGaikyosho = HtsCommon.GetNValue(Me.txtZeiShoriGaikyosho)
            .NZeiShoriYohi = HtsCommon.GetNValue(Me.txtZeiShoriYohi)
            .NZeiShoriBeppyo = HtsCommon.GetNValue(Me.txtZeiShoriBeppyo)
            .JigyoShumokuNameKbn = Me.txtJigyoShumokuName.IsOverWrite
            .NJigyoShumokuName = HtsCommon.GetNValue(Me.txtJigyoShumokuName)
            .NOldNozeichi = HtsCommon.GetNValue(Me.txtOldNozeichi)
            ' The attachment check boxes are stored as plain booleans from Checked, with no
            ' override flag.
            .TempuTaishakuKbn = Me.chkTempuTaishakuKbn.Checked
            .TempuSonekiCalcKbn = Me.chkTempuSonekiCalcKbn.Checked
            .TempuSonekiShobunKbn = Me.chkTempuSonekiShobunKbn.Checked
            .TempuJigyoGaikyoKbn = Me.chkTempuJigyoGaikyoKbn.Checked
            .TempuKamouKbn = Me.chkTempuKamouKbn.Checked
            .TempuKeiyakushoKbn = Me.chkTempuKeiyakushoKbn.Checked
            .TempuItenShisanKbn = Me.chkTempuItenShisanKbn.Checked
            .NUriageKingaku = HtsCommon.GetNValue(Me.txtUriageKingaku)
            .HojinzeiShinkokushoKbn = Me.cboHojinzeiShinkokusho.IsOverWrite
            .NHojinzeiShinkokusho = HtsCommon.GetNValue(Me.cboHojinzeiShinkokusho)
            .ChihoHojinzeiShinkokushoKbn = Me.cboChihoHojinzeiShinkokusho.IsOverWrite
            .NChihoHojinzeiShinkokusho = HtsCommon.GetNValue(Me.cboChihoHojinzeiShinkokusho)
            .Zeirishiho30JoKbn = Me.cboZeirishiho30Jo.IsOverWrite

            ' The combo item's Value "0" maps to False and "1" maps to True. Any other value
            ' leaves Zeirishiho30Jo as it was already held in the row.
            If _
                CType(Me.cboZeirishiho30Jo.SelectedItem, GrapeCity.Win.Input.ListItemBase).Value =
                "0" Then
                .Zeirishiho30Jo = False
            ElseIf _
                CType(Me.cboZeirishiho30Jo.SelectedItem, GrapeCity.Win.Input.ListItemBase).Value =
                "1" Then
                .Zeirishiho30Jo = True
            End If

            ' Same "0"/"1" mapping as above. Any other value keeps the previous Zeirishiho33Jo2.
            .Zeirishiho33Jo2Kbn = Me.cboZeirishiho33Jo2.IsOverWrite
            If _
                CType(Me.cboZeirishiho33Jo2.SelectedItem, GrapeCity.Win.Input.ListItemBase).Value =
                "0" Then
                .Zeirishiho33Jo2 = False
            ElseIf _
                CType(Me.cboZeirishiho33Jo2.SelectedItem, GrapeCity.Win.Input.ListItemBase).Value =
                "1" Then
                .Zeirishiho33Jo2 = True
            End If

            .ChihoHojinzeiKisaiFuyoKbn = Me.chkChihoHojinzeiKisaiFuyoKbn.Checked
            .NZanyoZaisamBumpaiDate = HtsCommon.GetNValue(txtZanyoZaisamBumpaiDate)
            .NKessanKakuteiDate = HtsCommon.GetNValue(Me.txtKessanKakuteiDate)

            ' The result of Strings.MidB on the bank name text is written to DBValue before
            ' GetNValue reads this control. The stored name is therefore the first 20 units MidB
            ' returns, not the raw Text.
            Me.cboKampuKinyuBankName.DBValue = Strings.MidB(Me.cboKampuKinyuBankName.Text, 1, 20)

            .NKampuKinyuBankName = HtsCommon.GetNValue(Me.cboKampuKinyuBankName)
            ' The bank and branch kind fields take the selected combo item's Value as is, with no
            ' GetNValue step.
            .NKampuKinyuBankKbn = CType(Me.cboKampuKinyuBankKbn.SelectedItem, GrapeCity.Win.Input.ListItemBase).Value
            .NKampuKinyuShitenName = HtsCommon.GetNValue(Me.txtKampuKinyuShitenName)
            .NKampuKinyuShitenKbn = CType(Me.cboKampuKinyuShitenKbn.SelectedItem, GrapeCity.Win.Input.ListItemBase).Value
            ' The deposit type is stored from the combo's visible Text rather than from an item
            ' value or an N value.
            .KampuKinyuYokinName = Me.cboKampuKinyuYokinName.Text
            .NKampuKinyuYubinName = HtsCommon.GetNValue(Me.txtKampuKinyuYubinName)
            .NKampuKinyuKozaNumber = HtsCommon.GetNValue(Me.txtKampuKinyuKozaNumber)
            .NKampuKinyuYubinChokinNumberF = HtsCommon.GetNValue(Me.txtKampuKinyuYubinChokinNumberF)
            .NKampuKinyuYubinChokinNumberR = HtsCommon.GetNValue(Me.txtKampuKinyuYubinChokinNumberR)
            .EtaxKampukinTuchiKbn = Me.chkEtaxKampukinTuchiKbn.Checked
            .KampuKinyuOutputKbn = Me.chkKampuKinyuOutputKbn.Checked
            'DBバリューにも現在表示されているものを設定する
            Dim sjis As Encoding = Encoding.GetEncoding("Shift_JIS")

            ' Pads each upper-row field with spaces up to a fixed Shift_JIS byte width: 13, 10, 4,
            ' 4 and 6 bytes, 37 in all. For example, "AB" in the first field counts 2 bytes and
            ' gets 11 spaces. A single full-width kanji counts 2 bytes in Shift_JIS, so it also
            ' gets 11 spaces.
            Me.txtRangaiUnderUp_1.DBValue = Me.txtRangaiUnderUp_1.Text _
                & Space(13 - sjis.GetByteCount(Me.txtRangaiUnderUp_1.Text))
            Me.txtRangaiUnderUp_2.DBValue = Me.txtRangaiUnderUp_2.Text _
                & Space(10 - sjis.GetByteCount(Me.txtRangaiUnderUp_2.Text))
            Me.txtRangaiUnderUp_3.DBValue = Me.txtRangaiUnderUp_3.Text _
                & Space(4 - sjis.GetByteCount(Me.txtRangaiUnderUp_3.Text))
            Me.txtRangaiUnderUp_4.DBValue = Me.txtRangaiUnderUp_4.Text _
                & Space(4 - sjis.GetByteCount(Me.txtRangaiUnderUp_4.Text))
            Me.txtRangaiUnderUp_5.DBValue = Me.txtRangaiUnderUp_5.Text _
                & Space(6 - sjis.GetByteCount(Me.txtRangaiUnderUp_5.Text))

            ' Joins the padded DBValue strings, so the stored string keeps its fixed field
            ' positions.
            .RangaiUnderUp = _
                CStr(Me.txtRangaiUnderUp_1.DBValue) _
                & CStr(Me.txtRangaiUnderUp_2.DBValue) _
                & CStr(Me.txtRangaiUnderUp_3.DBValue) _
                & CStr(Me.txtRangaiUnderUp_4.DBValue) _
                & CStr(Me.txtRangaiUnderUp_5.DBValue)


            ' The lower row uses the same byte widths as the upper row (13, 10, 4, 4, 6). Each
            ' part therefore starts at the same byte offset in both stored strings.
            Me.txtRangaiUnderDown_1.DBValue = Me.txtRangaiUnderDown_1.Text _
                & Space(13 - sjis.GetByteCount(Me.txtRangaiUnderDown_1.Text))
            Me.txtRangaiUnderDown_2.DBValue = Me.txtRangaiUnderDown_2.Text _
                & Space(10 - sjis.GetByteCount(Me.txtRangaiUnderDown_2.Text))
            Me.txtRangaiUnderDown_3.DBValue = Me.txtRangaiUnderDown_3.Text _
                & Space(4 - sjis.GetByteCount(Me.txtRangaiUnderDown_3.Text))
            Me.txtRangaiUnderDown_4.DBValue = Me.txtRangaiUnderDown_4.Text _
                & Space(4 - sjis.GetByteCount(Me.txtRangaiUnderDown_4.Text))
            Me.txtRangaiUnderDown_5.DBValue = Me.txtRangaiUnderDown_5.Text _
                & Space(6 - sjis.GetByteCount(Me.txtRangaiUnderDown_5.Text))

            ' Like the upper row, this joins the padded DBValue strings of the five fields.
            .RangaiUnderDown = _
                CStr(Me.txtRangaiUnderDown_1.DBValue) _
                & CStr(Me.txtRangaiUnderDown_2.DBValue) _
                & CStr(Me.txtRangaiUnderDown_3.DBValue) _
                & CStr(Me.txtRangaiUnderDown_4.DBValue) _
                & CStr(Me.txtRangaiUnderDown_5.DBValue)


            ' The office name and tax accountant name follow the same override-flag and value
            ' pairing as the header fields.
            .HtsJimushoNameKbn = Me.txtJimushoName.IsOverWrite
            .NHtsJimushoName = HtsCommon.GetNValue(Me.txtJimushoName)
            .ZeirishiNameKbn = Me.txtZeirishiName.IsOverWrite
            .NZeirishiName = HtsCommon.GetNValue(Me.txtZeirishiName)
        End With
    End Sub

    ''' <summary>
    ''' Fills the schedule amounts row, row 0 of M_HtsB01, with the same pairing as above. An
    ''' IsOverWrite flag goes into each Kbn member and the GetNValue result into each N member.
    ''' Amounts without a Kbn member, such as the taxable land gain, keep only their value.
    ''' </summary>
    Private Sub GetBeppyoData()
        With ShinkokushoInputData.HtsB01Data.M_HtsB01(0)
            .HojinZeiSpecialKojoKbn = Me.txtHojinZeiSpecialKojo.IsOverWrite
            .NHojinZeiSpecialKojo = HtsCommon.GetNValue(Me.txtHojinZeiSpecialKojo)
            .NKazeiTochiRiekiGaku = HtsCommon.GetNValue(Me.txtKazeiTochiRiekiGaku)
            .NHojinZeiTotalSoto = HtsCommon.GetNValue(Me.txtHojinZeiTotalSoto)
            .NForeignShotokuKojoGaku = HtsCommon.GetNValue(Me.txtForeignShotokuKojoGaku)
            .NKasoKeiriKojoZei = HtsCommon.GetNValue(txtKasoKeiriKojoZei)
            .ForeignZeiKbn = Me.txtForeignZei.IsOverWrite
            .NForeignZei = HtsCommon.GetNValue(Me.txtForeignZei)
            .ShotokuZeiKampuGakuKbn = Me.txtShotokuZeiKampuGaku.IsOverWrite
            .NShotokuZeiKampuGaku = HtsCommon.GetNValue(Me.txtShotokuZeiKampuGaku)
            .KampuSeikyuZeiSotoKbn = Me.txtKampuSeikyuZeiSoto.IsOverWrite
            .NKampuSeikyuZeiSoto = HtsCommon.GetNValue(Me.txtKampuSeikyuZeiSoto)
            .NKampuSeikyuZei = HtsCommon.GetNValue(Me.txtKampuSeikyuZei)
            .YokukiKurikoshiKessonKbn = Me.txtYokukiKurikoshiKesson.IsOverWrite
            .NYokukiKurikoshiKesson = HtsCommon.GetNValue(Me.txtYokukiKurikoshiKesson)
            .ChihoKijunHojinZeiKbn = Me.txtChihoKijunHojinZei.IsOverWrite
            .NChihoKijunHojinZei = HtsCommon.GetNValue(Me.txtChihoKijunHojinZei)
            .NChihoForeignShotokuKojoGaku = HtsCommon.GetNValue(Me.txtChihoForeignShotokuKojoGaku)
            .NChihoKasoKeiriKojoZei = HtsCommon.GetNValue(Me.txtChihoKasoKeiriKojoZei)
            .ChihoForeignZeiKbn = Me.txtChihoForeignZei.IsOverWrite
            .NChihoForeignZei = HtsCommon.GetNValue(Me.txtChihoForeignZei)
            .ChihoChukanHojinZeiKbn = Me.txtChihoChukanHojinZei.IsOverWrite
            .NChihoChukanHojinZei = HtsCommon.GetNValue(Me.txtChihoChukanHojinZei)
            .ChihoKampuZeiSotoKbn = Me.txtChihoKampuZeiSoto.IsOverWrite
            .NChihoKampuZeiSoto = HtsCommon.GetNValue(Me.txtChihoKampuZeiSoto)
        End With
    End Sub

    ''' <summary>
    ''' Recalculates the schedule in a fixed order. GetData first copies the screen into
    ''' ShinkokushoInputData so the gateway sees current input. The gateway's CalcBeppyo then
    ''' returns computed values, SetCalcData merges them back into the data object, and SetData
    ''' repaints the form. Skipping GetData would calculate from stale values, and skipping SetData
    ''' would leave the results off the screen.
    ''' </summary>
    Private Sub CalcBeppyo()
        '画面項目取得(HtsB010Common)
        Me.GetData()
        'Call Logic
        Dim ds As DataSet = New HtsB01CalcLogicGW().CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        'Return値を画面にセット
        HtsCommon.SetCalcData(ds, ShinkokushoInputData)
        '画面項目更新
        Me.SetData()
        ' The DataSet is released once SetCalcData has copied its values into
        ' ShinkokushoInputData.
        ds.Dispose()
        ds = Nothing

    End Sub

    ''' <summary>
    ''' Runs the gateway's CalcControl on ShinkokushoInputData as it already stands. The screen is
    ''' not read first and not repainted afterwards, so its results reach the form only through a
    ''' later SetData.
    ''' </summary>
    Private Sub CalcControl()
        'Call Logic
        Dim ds As DataSet = New HtsB01CalcLogicGW().CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        'Return値を画面にセット
        HtsCommon.SetCalcData(ds, ShinkokushoInputData)
        ' As in CalcBeppyo, the DataSet is disposed only after its values have been merged into
        ' the data object.
        ds.Dispose()
        ds = Nothing
    End Sub

End Class
