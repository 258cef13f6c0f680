' Loads one row of the Sono2 tax data into this form's controls and reports whether that row
' belongs to the head-office prefecture. The row is the one at nowToDoFuKen.editRow. The method
' walks it in screen order: a combo selection, a create-or-not label, the header numbers, the
' eLTAX submission destination, the company and person fields, and then every tax amount. Amount
' fields are written directly with HtsCommon.SetNValue, and many rate fields also copy their Kbn
' flag into IsOverWrite. Several fields check the control's result state first: a read-only
' control gets the stored value, while an editable one goes through SetResultTextStateChk and its
' own Settxt helper. The form-level selectedTodoufukenCode and selectedTeishutsusaki are set
' partway through and then read by the guide and name lookups, so those assignments must stay
' ahead of the lookups.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.Input

Partial Public Class frmHtsC06Sono2
    Inherits frmHtsTreePageBase

#Region "ユーザ定義メソッド"

#Region "DBデータ取得"

    '--------------------------------------------------------------------------------
    '   機能　：	DBのデータをフォームに表示する
    '   引数　：	ByVal honsyaTodofuken As String
    '   戻り値：	Boolean
    '--------------------------------------------------------------------------------
    Private Function SetDataB06Sono2(ByVal honsyaTodofuken As String) As Boolean
        ' Left at the Boolean default of False unless the final comparison succeeds.
        Dim rtnValue As Boolean

        ' Every dot-prefixed name below reads from this single row. editRow must be a valid index
        ' into M_HtsC06Sono2, or the indexer fails before any control changes.
        With ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow)

            ' Counter for the linear scan over the combo items.
            Dim comboCnt As Integer
            ' Compares each item's Value, as a string, with the stored flag. The loop never exits
            ' early, so with duplicate values the last match is selected. If nothing matches,
            ' SelectedIndex keeps whatever value it already had.
            For comboCnt = 0 To cboChohyoSakuseiAutoHandanKbn.Items.Count - 1
                If cboChohyoSakuseiAutoHandanKbn.Items(comboCnt).Value.ToString() = .ChohyoSakuseiAutoHandanKbn Then
                    cboChohyoSakuseiAutoHandanKbn.SelectedIndex = comboCnt
                End If
            Next

            ' The stored Boolean is shown as fixed text: False gives 作成しない and True gives 作成する.
            If .ChohyoSakuseiKbn = False Then
                txtChohyoSakuseiKbn.Text = "作成しない"
            Else
                txtChohyoSakuseiKbn.Text = "作成する"
            End If

            ' Header identifiers are copied as stored, with no state check or flag.
            HtsCommon.SetNValue(Me.txtHeadSeiri, .NSeiriNumber)
            HtsCommon.SetNValue(Me.txtHeadJimusho, .NJimushoNumber)
            HtsCommon.SetNValue(Me.txtHeadHojinNumber, .NHojinNumber)

            '申告区分（申告内容）
            HtsCommon.SetNValue(txtHeadShinkokuKbn, .NShinokuKbn)
            '税務署名
            HtsCommon.SetNValue(txtHeadZeiJimusho, .NTeishutsuKenzeiName)
            ' 都道府県取得
            selectedTodoufukenCode = .TodofukenCode

            '提出先
            Dim recordSet As GuideResultData
            '県の情報を取得
            recordSet = New GuideResultData()
            ' The guide data is built for the prefecture just stored in selectedTodoufukenCode, so
            ' that assignment has to come first. Its first table's row count decides the branch
            ' below.
            recordSet.GuideView = HtsGuideObserver.CreateEltaxTeishutsusakiGuideData(ShinkokushoInputData.DssELtaxNozeishaZeimokuInfo, ShinkokushoInputData.DssELtaxZeimuJimushoData, ZeimokuKbn, selectedTodoufukenCode)

            ' A blank or space-only RiyoshaID fails this test because of Trim. The advisor table
            ' must hold at least one row for index 0 to be read.
            If Trim(ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).RiyoshaID) <> "" Then
                ' Exactly one guide row clears both destination codes to empty strings. Any other
                ' count keeps the row's stored codes; for example, three rows copy
                ' NEltaxChihoKokyoCode and NEltaxZeimuJimushoCode through NStr.
                If recordSet.GuideView.Tables(0).Rows.Count = 1 Then
                    selectedTeishutsusaki.chihoKokyoCode = String.Empty
                    selectedTeishutsusaki.zeimuJimushoCode = String.Empty
                Else
                    ' Stored eLTAX codes are used when the guide does not have exactly one row.
                    selectedTeishutsusaki.chihoKokyoCode = NStr(.NEltaxChihoKokyoCode)
                    selectedTeishutsusaki.zeimuJimushoCode = NStr(.NEltaxZeimuJimushoCode)
                End If
            Else
                ' With no RiyoshaID, the guide row count is ignored and the stored codes are
                ' always used.
                selectedTeishutsusaki.chihoKokyoCode = NStr(.NEltaxChihoKokyoCode)
                selectedTeishutsusaki.zeimuJimushoCode = NStr(.NEltaxZeimuJimushoCode)
            End If

            ' The displayed destination name is resolved from whichever code pair the branches
            ' above chose, so it follows that choice directly.
            Dim teishutsusakiName As String
            ' 提出先名称
            teishutsusakiName = HtsGuideObserver.GetEltaxTeishutsusakiName(ShinkokushoInputData.DssELtaxZeimuJimushoData, ZeimokuKbn, selectedTeishutsusaki.chihoKokyoCode, selectedTeishutsusaki.zeimuJimushoCode)
            ' 表示
            txtEltaxTeishutsusaki.Text = teishutsusakiName

            '所在地１
            SetResultTextStateChk(txtHeadAddress1, .ShitenAddressKbn)
            ' Each display field is loaded as a pair: SetResultTextStateChk with the control and
            ' the row's Kbn flag, then that field's Settxt helper. Later fields repeat the pair in
            ' the same order.
            SettxtHeadAddress1()

            '所在地２
            If cboToDoFuKen.SelectedIndex = 0 Then '所在地２の表示は、都道府県選択未選択なら表示しない
                ' With the prefecture combo at index 0, the second address is enabled and then
                ' immediately disabled in ReadOnly state. Its DBValue is cleared to DBNull, so no
                ' stored head-office address appears.
                UIUtil.SetEnable(txtHeadAddress2, True, UIUtil.TextState.ReadOnly)
                ' Second call of the pair: this one leaves the field disabled and read-only.
                UIUtil.SetEnable(txtHeadAddress2, False, UIUtil.TextState.ReadOnly)
                ' DBNull rather than an empty string is what this branch writes to the control.
                txtHeadAddress2.DBValue = DBNull.Value
            Else
                ' A chosen prefecture makes the field editable before its flag and helper run.
                UIUtil.SetEnable(txtHeadAddress2, True, UIUtil.TextState.Edit)
                '本店所在地
                SetResultTextStateChk(txtHeadAddress2, .HontenAddressKbn)
                ' Helper for the head-office address, called only in this branch.
                SettxtHeadAddress2()
            End If

            '電話番号
            '出力元区分＝「０：管轄税務署」にて出力した場合、管轄税務署に設定されている電話番号を表示する
            If ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).AddressOutputKbn = "0" Then
                ' When the first basic-info row's AddressOutputKbn is "0", the row's TelKbn is not
                ' consulted. If HojinNozeichiTel1Kbn is False, the number comes from the advisor
                ' record's NTel1; otherwise it comes from HojinNozeichiTel1 on the basic-info row.
                If ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).HojinNozeichiTel1Kbn = False Then
                    ' The advisor table's first row is read here as well, so it must exist.
                    HtsCommon.SetNValue(Me.txtHeadTel, ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NTel1)
                Else
                    HtsCommon.SetNValue(Me.txtHeadTel, ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).HojinNozeichiTel1)
                End If
            Else
                ' Any AddressOutputKbn other than "0", including an empty one, takes the usual
                ' flag-and-helper path.
                SetResultTextStateChk(txtHeadTel, .TelKbn)
                SettxtHeadTel()
            End If

            'フリガナ
            SetResultTextStateChk(txtHeadHojinFuri, .HojinFuriganaKbn)
            ' Reading and name fields each follow the same pair, with no state check, so they
            ' always go through their helpers.
            SettxtHeadHojinFuri()

            '法人名
            SetResultTextStateChk(txtHeadHojin, .HojinNameKbn)
            SettxtHeadHojin()

            'フリガナ
            SetResultTextStateChk(txtHeadDaiFuri, .DaihyoshaFuriganaKbn)
            SettxtHeadDaiFuri()

            '代表者
            SetResultTextStateChk(txtHeadDaiName, .DaihyoshaNameKbn)
            SettxtHeadDaiName()

            'フリガナ（経理責任者）
            SetResultTextStateChk(txtKeiriSekininshaFurigana, .KeiriSekininshaFuriganaKbn)
            ' The accountant's reading is loaded before the accountant's name, matching the order
            ' of the other reading and name pairs above.
            SettxtKeiriSekininshaFurigana()

            '経理責任者
            SetResultTextStateChk(txtHeadKeiriName, .KeiriSekininshaNameKbn)
            SettxtHeadKeiriName()

            '業種目
            SetResultTextStateChk(txtHeadShumoku, .JigyoShumokuKbn)
            SettxtHeadShumoku()

            '課税標準額等の内訳
            '法人税額

            HtsCommon.SetNValue(txtKazeiHojinZei, .NKazeiHojinZei)
            HtsCommon.SetNValue(txtBunkatsuKazeiGaku, .NBunkatsuKazeiGaku)
            HtsCommon.SetNValue(txtHojinZeiwariRitsu, .NHojinZeiwariRitsu)
            ' The rate's flag goes into IsOverWrite only when the control is not ResultReadOnly,
            ' so a result-only display keeps its current IsOverWrite setting.
            If UIUtil.GetResultTextState(txtHojinZeiwariRitsu) <> UIUtil.TextState.ResultReadOnly Then
                txtHojinZeiwariRitsu.IsOverWrite = .HojinZeiwariRitsuKbn
            End If
            HtsCommon.SetNValue(txtHojinZeiwariGaku, .NHojinZeiwariGaku)
            HtsCommon.SetNValue(txtTokuteiKifuKojoGaku, .NTokuteiKifuKojoGaku)
            HtsCommon.SetNValue(txtForeignShotokuKojoGaku, .NForeignShotokuKojoGaku)
            HtsCommon.SetNValue(txtForeignHojinKojoGaku, .NForeignHojinKojoGaku)
            ' This flag is copied unconditionally, with no state check.
            txtForeignHojinKojoGaku.IsOverWrite = .ForeignHojinKojoGakuKbn


            HtsCommon.SetNValue(txtKasoKeiriHojinZeiwariKojoGaku, .NKasoKeiriHojinZeiwariKojoGaku)
            HtsCommon.SetNValue(txtSashihikiHojinZeiwariGaku, .NSashihikiHojinZeiwariGaku)
            HtsCommon.SetNValue(txtKakuteiToukiHojinZeiwariChukanGaku, .NKakuteiToukiHojinZeiwariChukanGaku)
            HtsCommon.SetNValue(txtKakuteiToukiHojinZeiwariGaku, .NKakuteiToukiHojinZeiwariGaku)
            HtsCommon.SetNValue(txtSozeiHojinZeiwariKojoGaku, .NSozeiHojinZeiwariKojoGaku)
            HtsCommon.SetNValue(txtNofuHojinZeiwariGaku, .NNofuHojinZeiwariGaku)

            HtsCommon.SetNValue(txtKintowariJimushoTsuki, .NKintowariJimushoTsuki)
            HtsCommon.SetNValue(txtKintowariNenGaku, .NKintowariNenGaku)
            ' The annual per-capita amount always receives its flag, whatever the control state.
            txtKintowariNenGaku.IsOverWrite = .KintowariNenGakuKbn
            ' A control in ResultReadOnly or ReadOnly state gets the stored value written
            ' directly. Any other state applies the row's Kbn flag and calls the field's helper
            ' instead. For example, a ReadOnly control simply shows NKintowariNenKintowariGaku.
            If UIUtil.GetResultTextState(txtKintowariNenKintowariGaku) = UIUtil.TextState.ResultReadOnly OrElse UIUtil.GetResultTextState(txtKintowariNenKintowariGaku) = UIUtil.TextState.ReadOnly Then
                HtsCommon.SetNValue(txtKintowariNenKintowariGaku, .NKintowariNenKintowariGaku)
            Else
                SetResultTextStateChk(txtKintowariNenKintowariGaku, .KintowariNenKintowariGakuKbn)
                SettxtKintowariNenKintowariGaku()
            End If
            HtsCommon.SetNValue(txtKintowariKakuteiKintowariChukanGaku, .NKintowariKakuteiKintowariChukanGaku)
            HtsCommon.SetNValue(txtKintowariKakuteiKintowariGaku, .NKintowariKakuteiKintowariGaku)
            HtsCommon.SetNValue(txtKintowariNofuKintowariGaku, .NKintowariNofuKintowariGaku)
            '仮計算対応
            If UIUtil.GetResultTextState(txtNofuDofukenminZei) = UIUtil.TextState.ResultReadOnly OrElse UIUtil.GetResultTextState(txtNofuDofukenminZei) = UIUtil.TextState.ReadOnly Then
                HtsCommon.SetNValue(txtNofuDofukenminZei, .NNofuDofukenminZei)
            Else
                SetResultTextStateChk(txtNofuDofukenminZei, .NofuDofukenminZeiKbn)
                SettxtNofuDofukenminZei()
            End If
            ' Forecast and net amounts after the payable field are written directly.
            HtsCommon.SetNValue(txtMikomiNofuZei, .NMikomiNofuZei)
            HtsCommon.SetNValue(txtSashihikiDofukenminZei, .NSashihikiDofukenminZei)
            '東京都　特別区民税
            HtsCommon.SetNValue(txtTokyoSpecialKazeiGaku, .NTokyoSpecialKazeiGaku)
            HtsCommon.SetNValue(txtTokyoSpecialKazeiRitsu, .NTokyoSpecialKazeiRitsu)
            ' The Tokyo special-ward rate's flag is copied only when the control is a tab stop.
            ' Otherwise IsOverWrite keeps its previous value.
            If txtTokyoSpecialKazeiRitsu.TabStop = True Then
                txtTokyoSpecialKazeiRitsu.IsOverWrite = .TokyoSpecialKazeiRitsuKbn
            End If
            HtsCommon.SetNValue(txtTokyoSpecialKazeiZei, .NTokyoSpecialKazeiZei)
            '東京都　市町村民税

            HtsCommon.SetNValue(txtTokyoshichosonKazeiGaku, .NTokyoshichosonKazeiGaku)
            HtsCommon.SetNValue(txtTokyoshichosonlKazeiRitsu, .NTokyoshichosonlKazeiRitsu)
            ' The Tokyo municipal rate uses the same TabStop gate as the special-ward rate.
            If txtTokyoshichosonlKazeiRitsu.TabStop = True Then
                txtTokyoshichosonlKazeiRitsu.IsOverWrite = .TokyoshichosonlKazeiRitsuKbn
            End If
            HtsCommon.SetNValue(txtTokyoshichosonlKazeiZei, .NTokyoshichosonlKazeiZei)

            '①	所得割額(総額課税)
            '課税標準額
            HtsCommon.SetNValue(txtD1ShotokuwariSogakuKazeiGaku, .ND1ShotokuwariSogakuKazeiGaku)
            '①のうち400万円以下の金額
            HtsCommon.SetNValue(txtD1Shotokuwari400UnderKazeiGaku, .ND1Shotokuwari400UnderKazeiGaku)
            ' Each income band writes its taxable base, then its rate, then the rate's flag into
            ' IsOverWrite, and finally the band's tax amount. The same order repeats for the next
            ' two bands.
            HtsCommon.SetNValue(txtD1Shotokuwari400UnderZeiRitsu, .ND1Shotokuwari400UnderZeiRitsu)
            txtD1Shotokuwari400UnderZeiRitsu.IsOverWrite = .D1Shotokuwari400UnderZeiRitsuKbn
            HtsCommon.SetNValue(txtD1Shotokuwari400UnderZeiGaku, .ND1Shotokuwari400UnderZeiGaku)

            ' ①のうち400万円を超えて800万円以下の金額
            HtsCommon.SetNValue(txtD1Shotokuwari800UnderKazeiGaku, .ND1Shotokuwari800UnderKazeiGaku)
            HtsCommon.SetNValue(txtD1Shotokuwari800UnderZeiRitsu, .ND1Shotokuwari800UnderZeiRitsu)
            txtD1Shotokuwari800UnderZeiRitsu.IsOverWrite = .D1Shotokuwari800UnderZeiRitsuKbn
            HtsCommon.SetNValue(txtD1Shotokuwari800UnderZeiGaku, .ND1Shotokuwari800UnderZeiGaku)

            ' ①のうち800万円を超える金額
            HtsCommon.SetNValue(txtD1Shotokuwari800OverKazeiGaku, .ND1Shotokuwari800OverKazeiGaku)
            HtsCommon.SetNValue(txtD1Shotokuwari800OverZeiRitsu, .ND1Shotokuwari800OverZeiRitsu)
            txtD1Shotokuwari800OverZeiRitsu.IsOverWrite = .D1Shotokuwari800OverZeiRitsuKbn

            ' Top band's tax amount follows its rate flag, as in the lower bands.
            HtsCommon.SetNValue(txtD1Shotokuwari800OverZeiGaku, .ND1Shotokuwari800OverZeiGaku)

            ' 所得割額(総額課税)合計
            HtsCommon.SetNValue(txtD1ShotokuwariKazeiTotalGaku, .ND1ShotokuwariKazeiTotalGaku)
            ' 所得割額(総額課税)の税額の計
            HtsCommon.SetNValue(txtD1ShotokuwariZeiTotal, .ND1ShotokuwariZeiTotal)
            '②	軽減税率
            '課税標準額
            HtsCommon.SetNValue(txtD1ShotokuwariKeigenKazeiGaku, .ND1ShotokuwariKeigenKazeiGaku)
            ' The reduced-rate line follows the same base, rate, flag, amount order.
            HtsCommon.SetNValue(txtD1ShotokuwariKeigenZeiRitsu, .ND1ShotokuwariKeigenZeiRitsu)
            txtD1ShotokuwariKeigenZeiRitsu.IsOverWrite = .D1ShotokuwariKeigenZeiRitsuKbn
            HtsCommon.SetNValue(txtD1ShotokuwariKeigenZeiGaku, .ND1ShotokuwariKeigenZeiGaku)

            '③付加価値割
            HtsCommon.SetNValue(txtD1FukakachiSogaku, .ND1FukakachiSogaku)
            ' Value-added and capital lines carry a total figure before the taxable base; the rest
            ' of the order matches the income bands.
            HtsCommon.SetNValue(txtD1FukakachiKazeiGaku, .ND1FukakachiKazeiGaku)
            HtsCommon.SetNValue(txtD1FukakachiZeiRitsu, .ND1FukakachiZeiRitsu)
            txtD1FukakachiZeiRitsu.IsOverWrite = .D1FukakachiZeiRitsuKbn
            HtsCommon.SetNValue(txtD1FukakachiZeiGaku, .ND1FukakachiZeiGaku)

            '④資本割
            HtsCommon.SetNValue(txtD1ShihonSogaku, .ND1ShihonSogaku)
            HtsCommon.SetNValue(txtD1ShihonKazeiGaku, .ND1ShihonKazeiGaku)
            HtsCommon.SetNValue(txtD1ShihonZeiRitsu, .ND1ShihonZeiRitsu)
            txtD1ShihonZeiRitsu.IsOverWrite = .D1ShihonZeiRitsuKbn
            HtsCommon.SetNValue(txtD1ShihonZeiGaku, .ND1ShihonZeiGaku)
            ' ⑤所得割
            HtsCommon.SetNValue(txtD3ShotokuwariSogaku, .ND3ShotokuwariSogaku)
            ' The D3 component lines follow the same base, rate, flag, amount order as the D1
            ' lines.
            HtsCommon.SetNValue(txtD3ShotokuwariKazeiGaku, .ND3ShotokuwariKazeiGaku)
            HtsCommon.SetNValue(txtD3ShotokuwariZeiRitsu, .ND3ShotokuwariZeiRitsu)
            txtD3ShotokuwariZeiRitsu.IsOverWrite = .D3ShotokuwariZeiRitsuKbn
            HtsCommon.SetNValue(txtD3ShotokuwariZeiGaku, .ND3ShotokuwariZeiGaku)
            ' ⑥付加価値割
            HtsCommon.SetNValue(txtD3FukakachiSogaku, .ND3FukakachiSogaku)
            HtsCommon.SetNValue(txtD3FukakachiKazeiGaku, .ND3FukakachiKazeiGaku)
            HtsCommon.SetNValue(txtD3FukakachiZeiRitsu, .ND3FukakachiZeiRitsu)
            txtD3FukakachiZeiRitsu.IsOverWrite = .D3FukakachiZeiRitsuKbn

            HtsCommon.SetNValue(txtD3FukakachiZeiGaku, .ND3FukakachiZeiGaku)
            ' ⑦資本割
            HtsCommon.SetNValue(txtD3ShihonSogaku, .ND3ShihonSogaku)
            HtsCommon.SetNValue(txtD3ShihonKazeiGaku, .ND3ShihonKazeiGaku)
            HtsCommon.SetNValue(txtD3ShihonZeiRitsu, .ND3ShihonZeiRitsu)
            txtD3ShihonZeiRitsu.IsOverWrite = .D3ShihonZeiRitsuKbn

            HtsCommon.SetNValue(txtD3ShihonZeiGaku, .ND3ShihonZeiGaku)
            '⑧収入割
            HtsCommon.SetNValue(txtD3ShunyuSogaku, .ND3ShunyuSogaku)
            ' Revenue-based line, last of the D3 components.
            HtsCommon.SetNValue(txtD3ShunyuKazeiGaku, .ND3ShunyuKazeiGaku)
            HtsCommon.SetNValue(txtD3ShunyuZeiRitsu, .ND3ShunyuZeiRitsu)
            txtD3ShunyuZeiRitsu.IsOverWrite = .D3ShunyuZeiRitsuKbn

            HtsCommon.SetNValue(txtD3ShunyuZeiGaku, .ND3ShunyuZeiGaku)
            '事業税の額等の計算
            HtsCommon.SetNValue(txtJigyoZeiTotal, .NJigyoZeiTotal)
            ' 特定寄附金控除額
            HtsCommon.SetNValue(txtJigyoTokuteiKifuKojoGaku, .NJigyoTokuteiKifuKojoGaku)
            ' These controls use different naming styles from the rest, but they are filled by the
            ' same direct SetNValue call.
            HtsCommon.SetNValue(ProvisionalBusinessTaxDeductionAmountText, .NKasoKeiriJigyoZeiKojoGaku)
            ' 差引事業税額
            HtsCommon.SetNValue(DeductibleBusinessTaxAmountInput, .NSashihikiJigyoZeiGaku)
            '仮計算対応
            If UIUtil.GetResultTextState(txtKakuteiToukiJigyoZeiChukanGaku) = UIUtil.TextState.ResultReadOnly OrElse UIUtil.GetResultTextState(txtKakuteiToukiJigyoZeiChukanGaku) = UIUtil.TextState.ReadOnly Then
                '確定申告（当期確定事業税額中間納付額）
                HtsCommon.SetNValue(txtKakuteiToukiJigyoZeiChukanGaku, .NKakuteiToukiJigyoZeiChukanGaku)
            Else
                ' For the interim amount, an editable control takes KakuteiToukiJigyoZeiGakuKbn as
                ' its flag.
                SetResultTextStateChk(txtKakuteiToukiJigyoZeiChukanGaku, .KakuteiToukiJigyoZeiGakuKbn)
                SettxtKakuteiToukiJigyoZeiChukanGaku()
            End If
            '仮計算対応
            If UIUtil.GetResultTextState(txtKakuteiToukiJigyoZeiGaku) = UIUtil.TextState.ResultReadOnly OrElse UIUtil.GetResultTextState(txtKakuteiToukiJigyoZeiGaku) = UIUtil.TextState.ReadOnly Then
                ' 確定申告（当期確定事業税額差引納付額)
                HtsCommon.SetNValue(txtKakuteiToukiJigyoZeiGaku, .NKakuteiToukiJigyoZeiGaku)
            Else
                ' For the net amount, an editable control applies its flag and then calls its own
                ' helper.
                SetResultTextStateChk(txtKakuteiToukiJigyoZeiGaku, .KakuteiToukiJigyoZeiGakuKbn)
                SettxtKakuteiToukiJigyoZeiGaku()
            End If

            ' Interim amounts for every D1 and D3 component are copied directly, with no state
            ' check.
            HtsCommon.SetNValue(txtD1ChukanShotokuwariGaku, .ND1ChukanShotokuwariGaku)
            HtsCommon.SetNValue(txtD1ChukanFukakachiGaku, .ND1ChukanFukakachiGaku)
            HtsCommon.SetNValue(txtD1ChukanShihonGaku, .ND1ChukanShihonGaku)
            HtsCommon.SetNValue(txtD3ChukanShotokuwariGaku, .ND3ChukanShotokuwariGaku)
            HtsCommon.SetNValue(txtD3ChukanFukakachiGaku, .ND3ChukanFukakachiGaku)
            HtsCommon.SetNValue(txtD3ChukanShihonGaku, .ND3ChukanShihonGaku)
            HtsCommon.SetNValue(txtD3ChukanShunyuGaku, .ND3ChukanShunyuGaku)
            HtsCommon.SetNValue(TaxBusinessTaxDeductionInput, .NSozeiJigyoZeiKojoGaku)
            HtsCommon.SetNValue(txtNofuJigyoZeiGaku, .NNofuJigyoZeiGaku)

            '仮計算対応
            If UIUtil.GetResultTextState(txtD1NofuJigyoZeiShotokuwariGaku) = UIUtil.TextState.ResultReadOnly OrElse UIUtil.GetResultTextState(txtD1NofuJigyoZeiShotokuwariGaku) = UIUtil.TextState.ReadOnly Then
                ' Seven per-component payable fields follow: three for D1 and four for D3. Each
                ' checks only its own control's state, so a single load can mix directly written
                ' values with helper-loaded ones.
                HtsCommon.SetNValue(txtD1NofuJigyoZeiShotokuwariGaku, .ND1NofuJigyoZeiShotokuwariGaku)
            Else
                SetResultTextStateChk(txtD1NofuJigyoZeiShotokuwariGaku, .D1NofuJigyoZeiShotokuwariGakuKbn)
                ' Helper called only when the D1 income control is editable.
                SettxtD1NofuJigyoZeiShotokuwariGaku()
            End If
            '仮計算対応
            If UIUtil.GetResultTextState(txtD1NofuJigyoZeiFukakachiGaku) = UIUtil.TextState.ResultReadOnly OrElse UIUtil.GetResultTextState(txtD1NofuJigyoZeiFukakachiGaku) = UIUtil.TextState.ReadOnly Then
                HtsCommon.SetNValue(txtD1NofuJigyoZeiFukakachiGaku, .ND1NofuJigyoZeiFukakachiGaku)
            Else
                SetResultTextStateChk(txtD1NofuJigyoZeiFukakachiGaku, .D1NofuJigyoZeiFukakachiGakuKbn)
                SettxtD1NofuJigyoZeiFukakachiGaku()
            End If
            '仮計算対応
            If UIUtil.GetResultTextState(txtD1NofuJigyoZeiShihonGaku) = UIUtil.TextState.ResultReadOnly OrElse UIUtil.GetResultTextState(txtD1NofuJigyoZeiShihonGaku) = UIUtil.TextState.ReadOnly Then
                HtsCommon.SetNValue(txtD1NofuJigyoZeiShihonGaku, .ND1NofuJigyoZeiShihonGaku)
            Else
                SetResultTextStateChk(txtD1NofuJigyoZeiShihonGaku, .D1NofuJigyoZeiShihonGakuKbn)
                SettxtD1NofuJigyoZeiShihonGaku()
            End If
            '仮計算対応
            If UIUtil.GetResultTextState(txtD3NofuJigyoZeiShotokuwariGaku) = UIUtil.TextState.ResultReadOnly OrElse UIUtil.GetResultTextState(txtD3NofuJigyoZeiShotokuwariGaku) = UIUtil.TextState.ReadOnly Then
                HtsCommon.SetNValue(txtD3NofuJigyoZeiShotokuwariGaku, .ND3NofuJigyoZeiShotokuwariGaku)
            Else
                SetResultTextStateChk(txtD3NofuJigyoZeiShotokuwariGaku, .D3NofuJigyoZeiShotokuwariGakuKbn)
                SettxtD3NofuJigyoZeiShotokuwariGaku()
            End If
            '仮計算対応
            If UIUtil.GetResultTextState(txtD3NofuJigyoZeiFukakachiGaku) = UIUtil.TextState.ResultReadOnly OrElse UIUtil.GetResultTextState(txtD3NofuJigyoZeiFukakachiGaku) = UIUtil.TextState.ReadOnly Then
                HtsCommon.SetNValue(txtD3NofuJigyoZeiFukakachiGaku, .ND3NofuJigyoZeiFukakachiGaku)
            Else
                SetResultTextStateChk(txtD3NofuJigyoZeiFukakachiGaku, .D3NofuJigyoZeiFukakachiGakuKbn)
                SettxtD3NofuJigyoZeiFukakachiGaku()
            End If
            '仮計算対応
            If UIUtil.GetResultTextState(txtD3NofuJigyoZeiShihonGaku) = UIUtil.TextState.ResultReadOnly OrElse UIUtil.GetResultTextState(txtD3NofuJigyoZeiShihonGaku) = UIUtil.TextState.ReadOnly Then
                HtsCommon.SetNValue(txtD3NofuJigyoZeiShihonGaku, .ND3NofuJigyoZeiShihonGaku)
            Else
                SetResultTextStateChk(txtD3NofuJigyoZeiShihonGaku, .D3NofuJigyoZeiShihonGakuKbn)
                SettxtD3NofuJigyoZeiShihonGaku()
            End If
            '仮計算対応
            If UIUtil.GetResultTextState(txtD3NofuJigyoZeiShunyuGaku) = UIUtil.TextState.ResultReadOnly OrElse UIUtil.GetResultTextState(txtD3NofuJigyoZeiShunyuGaku) = UIUtil.TextState.ReadOnly Then
                HtsCommon.SetNValue(txtD3NofuJigyoZeiShunyuGaku, .ND3NofuJigyoZeiShunyuGaku)
            Else
                SetResultTextStateChk(txtD3NofuJigyoZeiShunyuGaku, .D3NofuJigyoZeiShunyuGakuKbn)
                SettxtD3NofuJigyoZeiShunyuGaku()
            End If

            ' Forecast and net business-tax figures are written directly.
            HtsCommon.SetNValue(txtNofuJigyoZeiMikomiGaku, .NNofuJigyoZeiMikomiGaku)
            '仮計算対応
            HtsCommon.SetNValue(txtSashihikiJigyoZei, .NSashihikiJigyoZei)

            ' 仮計算対応
            HtsCommon.SetNValue(txtShotokuwariKazei, .NShotokuwariKazei)
            ' 仮計算対応  税率
            HtsCommon.SetNValue(txtShotokuwariZeiritsu, .NShotokuwariZeiritsu)
            ' The rate flag is copied between writing the rate and writing its amount.
            txtShotokuwariZeiritsu.IsOverWrite = .ShotokuwariZeiritsuKbn
            '仮計算対応  所得割額
            HtsCommon.SetNValue(txtShotokuwariZeigaku, .NShotokuwariZeigaku)


            '仮計算対応
            HtsCommon.SetNValue(txtShunyuwariKazei, .NShunyuwariKazei)
            HtsCommon.SetNValue(txtShunyuwariZeiritsu, .NShunyuwariZeiritsu)
            ' Same order for the revenue-based rate.
            txtShunyuwariZeiritsu.IsOverWrite = .ShunyuwariZeiritsuKbn
            '仮計算対応
            HtsCommon.SetNValue(txtShunyuwariZeigaku, .NShunyuwariZeigaku)
            '計
            HtsCommon.SetNValue(txtTotalChihohoujin, .NTotalChihohojin)
            '仮計算対応
            HtsCommon.SetNValue(txtKasoukeiriKojogaku, .NKasokeiriKojogaku)
            '差引税額2
            HtsCommon.SetNValue(txtSashihikiTokubetsuZeiGaku, .NSashihikiTokubetsuZeiGaku)
            ' Local corporate tax lines are copied directly, in screen order.
            HtsCommon.SetNValue(txtTokiChihohojinUp, .NTokiChihohojinUp)
            HtsCommon.SetNValue(txtToukiChihohoujin, .NTokiChihohojin)
            HtsCommon.SetNValue(txtSozeiJoyakuKoujogaku, .NSozeiJoyakuKojogaku)
            ' 納付すべき地方法人税額
            HtsCommon.SetNValue(txtNofusubekiTokubetsuzeigaku, .NNofusubekiTokubetsuzeigaku)
            HtsCommon.SetNValue(txtMikomiNofuGaku, .NMikomiNofuGaku)
            ' 差引地方法人税額
            HtsCommon.SetNValue(txtSashihiki, .NSashihiki)
            ' The collection-deferral and interim-refund amounts are written unconditionally.
            HtsCommon.SetNValue(txtChoshuYuyoZeiGaku, .NChoshuYuyoZeiGaku)
            ' This value is written here first. The state check below then either writes it again
            ' or applies its flag and helper.
            HtsCommon.SetNValue(txtKanpuchukanNofuGaku, .NKanpuchukanNofuGaku)
            '仮計算対応
            If UIUtil.GetResultTextState(txtKanpuchukanNofuGaku) = UIUtil.TextState.ResultReadOnly OrElse UIUtil.GetResultTextState(txtKanpuchukanNofuGaku) = UIUtil.TextState.ReadOnly Then
                HtsCommon.SetNValue(txtKanpuchukanNofuGaku, .NKanpuchukanNofuGaku)
            Else
                ' The editable path applies the refund amount's own flag before calling the
                ' helper.
                SetResultTextStateChk(txtKanpuchukanNofuGaku, .KanpuchukanNofuGakuKbn)
                SettxtKanpuchukanNofuGaku()
            End If
            '仮計算対応
            SetResultTextStateChk(txtKampuKinyuBankName, .KampuKinyuBankNameKbn)
            ' The bank, branch, deposit-type and account fields always use the flag-and-helper
            ' pair, with no state check.
            SettxtKampuKinyuBankName()
            '仮計算対応
            SetResultTextStateChk(txtKampuKinyuShitenName, .KampuKinyuShitenNameKbn)
            SettxtKampuKinyuShitenName()
            '仮計算対応
            SetResultTextStateChk(txtKampuKinyuYokinName, .KampuKinyuYokinNameKbn)
            SettxtKampuKinyuYokinName()
            '仮計算対応
            SetResultTextStateChk(txtKampuKinyuKozaNumber, .KampuKinyuKozaNumberKbn)
            SettxtKampuKinyuKozaNumber()

            '仮計算対応
            cboYokuChukan.IsOverWrite = .YokukiChukanShinkokuYouhiKbn
            ' IsOverWrite takes the flag before the selection changes. False selects the item
            ' whose Value is exactly "0", and True selects the one whose Value is "1", as the
            ' inline notes show.
            If .YokukiChukanShinkokuYouhi = False Then
                cboYokuChukan.SelectedIndex = cboYokuChukan.FindStringExact("0", -1, TargetMember.Value) ' 0:無を表示
            Else
                cboYokuChukan.SelectedIndex = cboYokuChukan.FindStringExact("1", -1, TargetMember.Value) ' 1:有を表示
            End If
            '仮計算対応
            SetResultTextStateChk(txtJimushoName, .HtsJimushoNameKbn)
            ' The office, tax accountant name and telephone fields close the display with the same
            ' pair.
            SettxtJimushoName()
            '仮計算対応
            SetResultTextStateChk(txtZeirishiName, .KanyoZeirishiNameKbn)
            SettxtZeirishiName()
            '仮計算対応
            SetResultTextStateChk(txtZeirishiTel, .KanyoZeirishiTelKbn)
            SettxtZeirishiTel()

            ' This is the only place the result is set. NStr turns the row's code into a string,
            ' which is compared exactly with the argument and without trimming. For example, "13"
            ' against "13" gives True, while "13" against "13 " leaves False.
            If NStr(.NTodofukenCode) = honsyaTodofuken Then rtnValue = True

        End With

        ' Returns False for any mismatch; the controls stay filled either way.
        Return rtnValue

    End Function

#End Region

#End Region
End Class
