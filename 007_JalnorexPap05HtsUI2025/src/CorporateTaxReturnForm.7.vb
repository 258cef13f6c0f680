' Fills the controls of this return form from the first row of three typed tables in
' ShinkokushoInputData: common header data, the main schedule amounts and the family-company data.
' Each method reads its row once and copies its fields into text boxes, check boxes and combo
' boxes. Most values go through HtsCommon.SetNValue. Several fields also receive an overwrite flag
' (IsOverWrite), which is always assigned before that control is filled or passed to
' SetUwagakiRendoValue. SetDataB010Common calls SetTekiyogakuTeishutsuKbn, which reads the same
' common row again, so both depend on that table holding at least one row.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsB01
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' 共通データのセット
    ''' </summary>
    ''' <history>
    ''' <para type="変更">2023/12/19 審査対応(No9)</para>
    ''' <para type="変更">[No.120]2025/12/04 地方税_別表１１(４) 改正対応</para>
    ''' </history>
    Private Sub SetDataB010Common()

        ' Only row 0 is used, so the table must hold at least one row; indexing row 0 of an empty
        ' typed table throws before any control is touched.
        Dim M_HtsB010CommonRow As HtsB010CommonData.M_HtsB010CommonRow =
            ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0)

        ' Plain values like this carry no overwrite flag and are copied straight from the row's
        ' field into the control.
        HtsCommon.SetNValue(txtRangaiOver, M_HtsB010CommonRow.NRangaiOver)

        '税務署名
        txtZeimushoName.IsOverWrite = M_HtsB010CommonRow.ZeimushoNameKbn
        ' For each overwritable text field, the row's flag is assigned to IsOverWrite first, and
        ' only then is SetUwagakiRendoValue called for the same control, so the call runs with the
        ' flag already in place.
        SetUwagakiRendoValue(txtZeimushoName)

        '納税地１
        txtNozeichiAddress1.IsOverWrite = M_HtsB010CommonRow.NozeichiAddressKbn
        ' Both tax-payment address lines take their flag from the same NozeichiAddressKbn field,
        ' so they always share one overwrite state.
        SetUwagakiRendoValue(txtNozeichiAddress1)

        '納税地２
        txtNozeichiAddress2.IsOverWrite = M_HtsB010CommonRow.NozeichiAddressKbn
        SetUwagakiRendoValue(txtNozeichiAddress2)

        '電話番号
        txtTel.IsOverWrite = M_HtsB010CommonRow.TelKbn
        SetUwagakiRendoValue(txtTel)

        '法人名（フリガナ）
        txtHojinFurigana.IsOverWrite = M_HtsB010CommonRow.HojinFuriganaKbn
        SetUwagakiRendoValue(txtHojinFurigana)

        '法人名
        txtHojinName.IsOverWrite = M_HtsB010CommonRow.HojinNameKbn
        SetUwagakiRendoValue(txtHojinName)

        '代表者（フリガナ）
        txtDaihyoshaFurigana.IsOverWrite = M_HtsB010CommonRow.DaihyoshaFuriganaKbn
        SetUwagakiRendoValue(txtDaihyoshaFurigana)

        '代表者
        txtDaihyosha.IsOverWrite = M_HtsB010CommonRow.DaihyoshaKbn
        SetUwagakiRendoValue(txtDaihyosha)

        '代表者住所１
        txtDaihyoshaAddress1.IsOverWrite = M_HtsB010CommonRow.DaihyoshaAddress1Kbn
        SetUwagakiRendoValue(txtDaihyoshaAddress1)

        '代表者住所２
        txtDaihyoshaAddress2.IsOverWrite = M_HtsB010CommonRow.DaihyoshaAddress2Kbn
        SetUwagakiRendoValue(txtDaihyoshaAddress2)

        ' These five tax-office processing fields carry no overwrite flag and are filled directly
        ' from their stored values.
        HtsCommon.SetNValue(txtZeiShoriShokan, M_HtsB010CommonRow.NZeiShoriShokan)
        HtsCommon.SetNValue(txtZeiShoriGyoshumoku, M_HtsB010CommonRow.NZeiShoriGyoshumoku)
        HtsCommon.SetNValue(txtZeiShoriGaikyosho, M_HtsB010CommonRow.NZeiShoriGaikyosho)
        HtsCommon.SetNValue(txtZeiShoriYohi, M_HtsB010CommonRow.NZeiShoriYohi)
        HtsCommon.SetNValue(txtZeiShoriBeppyo, M_HtsB010CommonRow.NZeiShoriBeppyo)

        '事業種目名
        txtJigyoShumokuName.IsOverWrite = M_HtsB010CommonRow.JigyoShumokuNameKbn
        SetUwagakiRendoValue(txtJigyoShumokuName)

        HtsCommon.SetNValue(txtOldNozeichi, M_HtsB010CommonRow.NOldNozeichi)

        ' Attachment check boxes are bound one-to-one to Boolean fields of the row, so the stored
        ' flag becomes the checked state unchanged.
        chkTempuTaishakuKbn.Checked = M_HtsB010CommonRow.TempuTaishakuKbn
        chkTempuSonekiCalcKbn.Checked = M_HtsB010CommonRow.TempuSonekiCalcKbn
        chkTempuSonekiShobunKbn.Checked = M_HtsB010CommonRow.TempuSonekiShobunKbn
        chkTempuJigyoGaikyoKbn.Checked = M_HtsB010CommonRow.TempuJigyoGaikyoKbn
        chkTempuKamouKbn.Checked = M_HtsB010CommonRow.TempuKamouKbn
        chkTempuKeiyakushoKbn.Checked = M_HtsB010CommonRow.TempuKeiyakushoKbn
        chkTempuItenShisanKbn.Checked = M_HtsB010CommonRow.TempuItenShisanKbn

        '売上金額
        HtsCommon.SetNValue(txtUriageKingaku, M_HtsB010CommonRow.NUriageKingaku)

        '法人税申告書
        cboHojinzeiShinkokusho.IsOverWrite = M_HtsB010CommonRow.HojinzeiShinkokushoKbn
        ' Combo boxes follow the same order as the text fields: the flag is set first, then
        ' SetUwagakiRendoValue is called.
        SetUwagakiRendoValue(cboHojinzeiShinkokusho)
        cboChihoHojinzeiShinkokusho.IsOverWrite = M_HtsB010CommonRow.ChihoHojinzeiShinkokushoKbn
        SetUwagakiRendoValue(cboChihoHojinzeiShinkokusho)

        '８ 適用額明細書の添付
        SetTekiyogakuTeishutsuKbn()

        '３０条
        cboZeirishiho30Jo.IsOverWrite = M_HtsB010CommonRow.Zeirishiho30JoKbn
        SetUwagakiRendoValue(cboZeirishiho30Jo)

        '３３条の２
        cboZeirishiho33Jo2.IsOverWrite = M_HtsB010CommonRow.Zeirishiho33Jo2Kbn
        SetUwagakiRendoValue(cboZeirishiho33Jo2)

        chkChihoHojinzeiKisaiFuyoKbn.Checked = M_HtsB010CommonRow.ChihoHojinzeiKisaiFuyoKbn

        HtsCommon.SetNValue(txtZanyoZaisamBumpaiDate, M_HtsB010CommonRow.NZanyoZaisamBumpaiDate)

        '決算の確定を株主総会で承認日付
        HtsCommon.SetNValue(txtKessanKakuteiDate, M_HtsB010CommonRow.NKessanKakuteiDate)

        '還付振込銀行名
        cboKampuKinyuBankName.DBValue = M_HtsB010CommonRow.NKampuKinyuBankName

        '還付振込銀行名区分
        cboKampuKinyuBankKbn.SelectedIndex = cboKampuKinyuBankKbn.FindObject(M_HtsB010CommonRow.KampuKinyuBankKbn)

        '還付振込支店名
        HtsCommon.SetNValue(txtKampuKinyuShitenName, M_HtsB010CommonRow.NKampuKinyuShitenName)

        '還付振込支店区分
        cboKampuKinyuShitenKbn.SelectedIndex = cboKampuKinyuShitenKbn.FindObject(M_HtsB010CommonRow.KampuKinyuShitenKbn)

        '還付振込預金
        cboKampuKinyuYokinName.Text = M_HtsB010CommonRow.KampuKinyuYokinName

        '還付振込郵便局名
        HtsCommon.SetNValue(txtKampuKinyuYubinName, M_HtsB010CommonRow.NKampuKinyuYubinName)

        '還付振込口座番号
        HtsCommon.SetNValue(txtKampuKinyuKozaNumber, Trim(M_HtsB010CommonRow.KampuKinyuKozaNumber))

        ' The postal savings number is kept as two parts, F and R, and each is trimmed and shown
        ' in its own text box.
        HtsCommon.SetNValue(txtKampuKinyuYubinChokinNumberF, Trim(M_HtsB010CommonRow.KampuKinyuYubinChokinNumberF))
        HtsCommon.SetNValue(txtKampuKinyuYubinChokinNumberR, Trim(M_HtsB010CommonRow.KampuKinyuYubinChokinNumberR))

        'e-Taxによる還付金にかかるお知らせの送付を希望する
        chkEtaxKampukinTuchiKbn.Checked = M_HtsB010CommonRow.EtaxKampukinTuchiKbn

        '還付金振込み明細出力
        chkKampuKinyuOutputKbn.Checked = M_HtsB010CommonRow.KampuKinyuOutputKbn

        ' The stored text is cut into five pieces with start/length pairs 1/13, 14/10, 24/4, 28/4
        ' and 32/6, which cover positions 1 to 37 with no gap or overlap. Changing one length
        ' means shifting every later start.
        txtRangaiUnderUp_1.DBValue = MidB(M_HtsB010CommonRow.RangaiUnderUp, 1, 13)
        txtRangaiUnderUp_2.DBValue = MidB(M_HtsB010CommonRow.RangaiUnderUp, 14, 10)
        txtRangaiUnderUp_3.DBValue = MidB(M_HtsB010CommonRow.RangaiUnderUp, 24, 4)
        txtRangaiUnderUp_4.DBValue = MidB(M_HtsB010CommonRow.RangaiUnderUp, 28, 4)
        txtRangaiUnderUp_5.DBValue = MidB(M_HtsB010CommonRow.RangaiUnderUp, 32, 6)

        ' The lower margin text uses exactly the same five-way split as the upper one, so the two
        ' layouts must be changed together.
        txtRangaiUnderDown_1.DBValue = MidB(M_HtsB010CommonRow.RangaiUnderDown, 1, 13)
        txtRangaiUnderDown_2.DBValue = MidB(M_HtsB010CommonRow.RangaiUnderDown, 14, 10)
        txtRangaiUnderDown_3.DBValue = MidB(M_HtsB010CommonRow.RangaiUnderDown, 24, 4)
        txtRangaiUnderDown_4.DBValue = MidB(M_HtsB010CommonRow.RangaiUnderDown, 28, 4)
        txtRangaiUnderDown_5.DBValue = MidB(M_HtsB010CommonRow.RangaiUnderDown, 32, 6)

        '事務所等の名称
        txtJimushoName.IsOverWrite = M_HtsB010CommonRow.HtsJimushoNameKbn
        ' The office name reads its flag from HtsJimushoNameKbn, which does not match the
        ' control's name.
        SetUwagakiRendoValue(txtJimushoName)

        '税理士氏名
        txtZeirishiName.IsOverWrite = M_HtsB010CommonRow.ZeirishiNameKbn
        SetUwagakiRendoValue(txtZeirishiName)

    End Sub
    ''' <summary>
    ''' ８ 適用額明細書の添付のセット
    ''' </summary>
    ''' <history>
    ''' <para type="変更">123:[PG] 2019/04/04 画面項目の表示制御（措置法第61条の4第4項）</para>
    ''' </history>
    Friend Sub SetTekiyogakuTeishutsuKbn()

        ' Reads row 0 of the common table directly rather than taking a row from its caller, so it
        ' can also be called on its own. False shows 無 (none) and True shows 有 (present).
        If ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0).TekiyogakuTeishutsuKbn = False Then
            txtTekiyogakuTeishutsuKbn.DBValue = "無"
        Else
            txtTekiyogakuTeishutsuKbn.DBValue = "有"
        End If

    End Sub

    ''' <summary>
    ''' 別表１データのセット
    ''' </summary>
    ''' <history>
    ''' <para type="変更">123:[PG] 2019/04/04 画面項目の表示制御（措置法第61条の4第4項）</para>
    ''' <para type="変更">IR30BPL-13 所得金額（欠損金）控除別表添付に伴う対応</para>
    ''' <para type="変更">[No.120]2025/12/04 地方税_別表１１(４) 改正対応</para>
    ''' <para type="変更">[No.122]2025/12/18 過誤納金（減少）の計上及び法人事業税の外形標準課税制度の創設により変更対応</para>
    ''' </history>
    Private Sub SetBeppyoData()

        ' Only row 0 of the schedule table is read, so it must exist before this runs.
        Dim M_HtsB01Row As HtsB01Data.M_HtsB01Row = ShinkokushoInputData.HtsB01Data.M_HtsB01(0)

        '所得金額
        HtsCommon.SetNValue(txtShotokuGaku, M_HtsB01Row.NShotokuGaku)
        '法人税額
        HtsCommon.SetNValue(txtHojinZei, M_HtsB01Row.NHojinZei)

        ' In this method, overwritable amounts get their flag and then go straight to SetNValue;
        ' SetUwagakiRendoValue is not called here.
        txtHojinZeiSpecialKojo.IsOverWrite = M_HtsB01Row.HojinZeiSpecialKojoKbn
        HtsCommon.SetNValue(txtHojinZeiSpecialKojo, M_HtsB01Row.NHojinZeiSpecialKojo)

        HtsCommon.SetNValue(txtKazeiTochiRiekiGaku, M_HtsB01Row.NKazeiTochiRiekiGaku)

        HtsCommon.SetNValue(txtKazeiTochiRiekiZei, M_HtsB01Row.NKazeiTochiRiekiZei)
        '課税留保金額に対する法人税額
        HtsCommon.SetNValue(txtKazeiRyuhoGaku, M_HtsB01Row.NKazeiRyuhoGaku)
        ' Each pair fills an amount field and the tax computed on it from separate stored fields;
        ' nothing is recalculated here.
        HtsCommon.SetNValue(txtKazeiRyuhoZei, M_HtsB01Row.NKazeiRyuhoZei)

        HtsCommon.SetNValue(txtHojinZeiTotalSoto, M_HtsB01Row.NHojinZeiTotalSoto)

        HtsCommon.SetNValue(txtHojinZeiTotal, M_HtsB01Row.NHojinZeiTotal)

        HtsCommon.SetNValue(txtForeignShotokuKojoGaku, M_HtsB01Row.NForeignShotokuKojoGaku)

        HtsCommon.SetNValue(txtKasoKeiriKojoZei, M_HtsB01Row.NKasoKeiriKojoZei)

        HtsCommon.SetNValue(txtKojoZei, M_HtsB01Row.NKojoZei)

        HtsCommon.SetNValue(txtSashihikiShotokuZei, M_HtsB01Row.NSashihikiShotokuZei)

        HtsCommon.SetNValue(txtChukanHojinZei, M_HtsB01Row.NChukanHojinZei)

        HtsCommon.SetNValue(txtKakuteiHojinZei, M_HtsB01Row.NKakuteiHojinZei)

        HtsCommon.SetNValue(txtShotokuZei, M_HtsB01Row.NShotokuZei)

        txtForeignZei.IsOverWrite = M_HtsB01Row.ForeignZeiKbn
        HtsCommon.SetNValue(txtForeignZei, M_HtsB01Row.NForeignZei)

        HtsCommon.SetNValue(txtShotokuZeiTotal, M_HtsB01Row.NShotokuZeiTotal)

        HtsCommon.SetNValue(txtShotokuKojoGaku, M_HtsB01Row.NShotokuKojoGaku)

        HtsCommon.SetNValue(txtShotokuNonKojoGaku, M_HtsB01Row.NShotokuNonKojoGaku)

        txtShotokuZeiKampuGaku.IsOverWrite = M_HtsB01Row.ShotokuZeiKampuGakuKbn
        HtsCommon.SetNValue(txtShotokuZeiKampuGaku, M_HtsB01Row.NShotokuZeiKampuGaku)

        HtsCommon.SetNValue(txtChukanNofuGaku, M_HtsB01Row.NChukanNofuGaku)

        txtKampuSeikyuZeiSoto.IsOverWrite = M_HtsB01Row.KampuSeikyuZeiSotoKbn
        HtsCommon.SetNValue(txtKampuSeikyuZeiSoto, M_HtsB01Row.NKampuSeikyuZeiSoto)

        HtsCommon.SetNValue(txtKampuSeikyuZei, M_HtsB01Row.NKampuSeikyuZei)

        HtsCommon.SetNValue(txtKampuTotalSoto, M_HtsB01Row.NKampuTotalSoto)

        HtsCommon.SetNValue(txtKampuTotal, M_HtsB01Row.NKampuTotal)

        txtYokukiKurikoshiKesson.IsOverWrite = M_HtsB01Row.YokukiKurikoshiKessonKbn
        HtsCommon.SetNValue(txtYokukiKurikoshiKesson, M_HtsB01Row.NYokukiKurikoshiKesson)
        ' Revised-return transfer amounts are loaded only when m_IsEnableShuseiShinkoku is True.
        ' Otherwise those controls keep whatever they already held.
        If m_IsEnableShuseiShinkoku Then
            HtsCommon.SetNValue(txtShuseiNofuZeiTenkiSoto, M_HtsB01Row.NShuseiNofuZeiTenkiSoto)
            HtsCommon.SetNValue(txtShuseiNofuZeiTenki, M_HtsB01Row.NShuseiNofuZeiTenki)
        End If
        ' The loss deducted this period is filled here, next to the carried-forward loss.
        HtsCommon.SetNValue(txtKessonTokiKojoGaku, M_HtsB01Row.NKessonTokiKojoGaku)
        HtsCommon.SetNValue(txtYokukiKurikoshiKesson, M_HtsB01Row.NYokukiKurikoshiKesson)

        ' The local tax section follows the same pattern: flag first, then the value.
        txtChihoKijunHojinZei.IsOverWrite = M_HtsB01Row.ChihoKijunHojinZeiKbn
        HtsCommon.SetNValue(txtChihoKijunHojinZei, M_HtsB01Row.NChihoKijunHojinZei)

        HtsCommon.SetNValue(txtChihoKijunRyuhoHojinZei, M_HtsB01Row.NChihoKijunRyuhoHojinZei)

        HtsCommon.SetNValue(txtChihoKazeiHojinZei, M_HtsB01Row.NChihoKazeiHojinZei)

        HtsCommon.SetNValue(txtChihoChihoHojinZei, M_HtsB01Row.NChihoChihoHojinZei)

        HtsCommon.SetNValue(txtChihoRyuhoHojinZei, M_HtsB01Row.NChihoRyuhoHojinZei)

        HtsCommon.SetNValue(txtChihoShotokuHojinZei, M_HtsB01Row.NChihoShotokuHojinZei)

        HtsCommon.SetNValue(txtChihoForeignShotokuKojoGaku, M_HtsB01Row.NChihoForeignShotokuKojoGaku)

        txtChihoForeignZei.IsOverWrite = M_HtsB01Row.ChihoForeignZeiKbn
        HtsCommon.SetNValue(txtChihoForeignZei, M_HtsB01Row.NChihoForeignZei)

        HtsCommon.SetNValue(txtChihoKasoKeiriKojoZei, M_HtsB01Row.NChihoKasoKeiriKojoZei)

        HtsCommon.SetNValue(txtChihoSashihikiHojinZei, M_HtsB01Row.NChihoSashihikiHojinZei)

        txtChihoChukanHojinZei.IsOverWrite = M_HtsB01Row.ChihoChukanHojinZeiKbn
        HtsCommon.SetNValue(txtChihoChukanHojinZei, M_HtsB01Row.NChihoChukanHojinZei)

        HtsCommon.SetNValue(txtChihoKakuteiHojinZei, M_HtsB01Row.NChihoKakuteiHojinZei)

        HtsCommon.SetNValue(txtChihoForeignZeiKampuZei, M_HtsB01Row.NChihoForeignZeiKampuZei)

        HtsCommon.SetNValue(txtChihoChukanNofuGaku, M_HtsB01Row.NChihoChukanNofuGaku)

        txtChihoKampuZeiSoto.IsOverWrite = M_HtsB01Row.ChihoKampuZeiSotoKbn
        HtsCommon.SetNValue(txtChihoKampuZeiSoto, M_HtsB01Row.NChihoKampuZeiSoto)

        HtsCommon.SetNValue(txtChihoKampuZei, M_HtsB01Row.NChihoKampuZei)
        ' The local revised-return transfer amount is loaded under the same
        ' m_IsEnableShuseiShinkoku condition as the national ones above.
        If m_IsEnableShuseiShinkoku Then
            HtsCommon.SetNValue(txtChihoShuseiNofuZeiTenki, M_HtsB01Row.NChihoShuseiNofuZeiTenki)
        End If
        HtsCommon.SetNValue(txtJoyoRiekiHaito, M_HtsB01Row.NJoyoRiekiHaito)

    End Sub

    ''' <summary>
    ''' 別表２Aデータのセット
    ''' </summary>
    ''' <history>
    ''' <para type="変更">[No.117] 2023/12/19 別表２(１) 明細書改正対応</para>
    ''' <para type="変更">[No.120]2025/12/04 地方税_別表１１(４) 改正対応</para>
    ''' </history>
    Private Sub SetDataB02()

        ' Only row 0 of the family-company table is read.
        Dim M_HtsB02Row As HtsB02Data.M_HtsB02Row = ShinkokushoInputData.HtsB02Data.M_HtsB02(0)

        ' OrElse checks IsHanteiResultNull before HanteiResult is read, because reading a null
        ' column through a typed row throws. The FutsuHojinIppanShadanKbn flag on the basic-info
        ' row also clears the field, so it takes precedence over any stored result.
        If M_HtsB02Row.IsHanteiResultNull OrElse ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).FutsuHojinIppanShadanKbn Then
            txtDohiKbn.Clear()
        ElseIf "0".Equals(M_HtsB02Row.HanteiResult) Then
            txtDohiKbn.DBValue = "特定同族会社"
        ElseIf "1".Equals(M_HtsB02Row.HanteiResult) Then
            txtDohiKbn.DBValue = "同族会社"
        ElseIf "2".Equals(M_HtsB02Row.HanteiResult) Then
            txtDohiKbn.DBValue = "非同族会社"
        End If

    End Sub

End Class
