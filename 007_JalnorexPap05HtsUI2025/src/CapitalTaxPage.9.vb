' Fills this page's controls from the row being edited for the current prefecture entry, and
' reports whether that row belongs to a given head-office prefecture. Plain amounts are written
' straight into controls with HtsCommon.SetNValue. Fields whose display depends on a stored flag
' get their text state from that flag through SetResultTextStateChk, and a matching Settxt routine
' then fills them. The record's prefecture code goes into selectedTodoufukenCode and, together
' with the eLTAX data sets, decides the submission destination shown in the guide. Several
' controls are written more than once, so the last write in the method decides what they hold.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsC06
    Inherits frmHtsTreePageBase

#Region "Bind"
    ''' <summary>
    ''' フォームに表示するデータのセット
    ''' </summary>
    Private Function SetDataB06(honsyaTodofuken As String) As Boolean

        ' 編集中の明細データを取得
        Dim record As Data2025.HtsC06Data.M_HtsC06Row = Me.ShinkokushoInputData.HtsC06Data.M_HtsC06(Me.nowToDoFuKen.editRow)

        ' Selects the combo item whose value, as a string, equals the record's auto-judgement
        ' code. The loop does not stop at a match, so the last matching item wins. If nothing
        ' matches, the current selection is left unchanged.
        Dim skzCmb = cboChohyoSakuseiAutoHandanKbn
        For i As Integer = 0 To skzCmb.Items.Count - 1
            If skzCmb.Items(i).Value.ToString() = record.ChohyoSakuseiAutoHandanKbn Then
                skzCmb.SelectedIndex = i
            End If
        Next

        ' ChohyoSakuseiKbn is a Boolean flag: False shows "作成しない" and True shows "作成する" in the
        ' read-only text box.
        If Not record.ChohyoSakuseiKbn Then
            txtChohyoSakuseiKbn.Text = "作成しない"
        Else
            txtChohyoSakuseiKbn.Text = "作成する"
        End If

        '入力データ
        ' 整理番号
        HtsCommon.SetNValue(txtHeadSeiri, record.NSeiriNumber)


        ' 事務所番号
        HtsCommon.SetNValue(txtHeadJimusho, record.NJimushoNumber)


        ' 法人番号
        HtsCommon.SetNValue(txtHeadHojinNumber, record.NHojinNumber)


        ' 申告区分
        HtsCommon.SetNValue(txtHeadShinkokuKbn, record.NShinokuKbn)


        ' 提出先
        HtsCommon.SetNValue(txtHeadZeiJimusho, record.NTeishutsuKenzeiName)
        ' The prefecture code is kept in a form field because the eLTAX guide below is built for
        ' this prefecture.
        selectedTodoufukenCode = record.TodofukenCode

        ' 提出先
        Dim guide As GuideResultData = New GuideResultData()
        ' Builds the destination guide data from the taxpayer tax-item info and the tax office
        ' data, filtered by ZeimokuKbn and the prefecture code just stored.
        Dim eltaxGuide As System.Data.DataSet = HtsGuideObserver.CreateEltaxTeishutsusakiGuideData(
                                                                        Me.ShinkokushoInputData.DssELtaxNozeishaZeimokuInfo,
                                                                        Me.ShinkokushoInputData.DssELtaxZeimuJimushoData,
                                                                        ZeimokuKbn, selectedTodoufukenCode)
        guide.GuideView = eltaxGuide

        ' The destination codes are cleared only when the advisor record has a non-blank user ID
        ' after Trim and the guide offers exactly one row. For example, a user ID of "  " trims to
        ' "", so the record's saved codes are used instead.
        If Not Trim(ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).RiyoshaID) = "" AndAlso
            guide.GuideView.Tables(0).Rows.Count = 1 Then

            ' With both codes empty, the name lookup below runs with empty codes rather than the
            ' record's saved destination.
            selectedTeishutsusaki.chihoKokyoCode = String.Empty
            selectedTeishutsusaki.zeimuJimushoCode = String.Empty
        Else
            ' NullReplace.NStr turns a null code from the record into a string, so the lookup
            ' below always receives string arguments.
            selectedTeishutsusaki.chihoKokyoCode = NullReplace.NStr(record.NEltaxChihoKokyoCode)
            ' eLTaxを使用している場合 eLTAX税務署コードを設定
            selectedTeishutsusaki.zeimuJimushoCode = NullReplace.NStr(record.NEltaxZeimuJimushoCode)
        End If
        '  ガイドに表示する名称を取得します。
        Dim eltaxTeishutsusakiName = HtsGuideObserver.GetEltaxTeishutsusakiName(Me.ShinkokushoInputData.DssELtaxZeimuJimushoData, ZeimokuKbn,
                                                                     selectedTeishutsusaki.chihoKokyoCode,
                                                                     selectedTeishutsusaki.zeimuJimushoCode)
        ' ガイドに名称を設定します。
        txtEltaxTeishutsusaki.Text = eltaxTeishutsusakiName

        '所在地１
        SetResultTextStateChk(txtHeadAddress1, record.ShitenAddressKbn)
        ' The address 1 routine runs after the state has been applied, so it sees the state chosen
        ' from ShitenAddressKbn.
        SettxtHeadAddress1()
        ' When the first prefecture entry is selected, address 2 ends up disabled and its value
        ' cleared to DBNull. For any other entry it is enabled for input and filled from
        ' HontenAddressKbn.
        If cboToDoFuKen.SelectedIndex = 0 Then
            ' The control is enabled and then disabled, so it is left disabled with the Normal
            ' text state.
            UIUtil.SetEnable(txtHeadAddress2, True, UIUtil.TextState.Normal)
            UIUtil.SetEnable(txtHeadAddress2, False, UIUtil.TextState.Normal)
            txtHeadAddress2.DBValue = DBNull.Value
        Else
            ' Address 2 is enabled as an input field before its flag state is applied and its
            ' value is set.
            UIUtil.SetEnable(txtHeadAddress2, True, UIUtil.TextState.Input)
            SetResultTextStateChk(txtHeadAddress2, record.HontenAddressKbn)
            SettxtHeadAddress2()
        End If
        '法人フリガナ
        SetResultTextStateChk(txtHeadHojinFuri, record.HojinFuriganaKbn)
        ' Each Settxt call follows its SetResultTextStateChk call, so every fill routine sees the
        ' state that was just derived from the record's flag.
        SettxtHeadHojinFuri()

        '法人名称
        SetResultTextStateChk(txtHeadHojin, record.HojinNameKbn)
        SettxtHeadHojin()

        '代表者フリガナ
        SetResultTextStateChk(txtHeadDaiFuri, record.DaihyoshaFuriganaKbn)
        SettxtHeadDaiFuri()

        '代表者名
        SetResultTextStateChk(txtHeadDaiName, record.DaihyoshaNameKbn)
        SettxtHeadDaiName()

        ' 業種
        SetResultTextStateChk(txtHeadShumoku, record.JigyoShumokuKbn)
        SettxtHeadShumoku()

        ' 経理責任者のフリガナ
        SetResultTextStateChk(txtKeiriSekininshaFurigana, record.KeiriSekininshaFuriganaKbn)
        SettxtKeiriSekininshaFurigana()

        ' 経理責任者
        SetResultTextStateChk(txtHeadKeiriName, record.KeiriSekininshaNameKbn)
        SettxtHeadKeiriName()

        ' When AddressOutputKbn is "0", the phone number comes from the basic info, not from the
        ' record. If HojinNozeichiTel1Kbn is False, the advisor's first phone number is used;
        ' otherwise the basic info's own taxpayer-location number is used.
        If ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).AddressOutputKbn = "0" Then
            If Not ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).HojinNozeichiTel1Kbn Then
                HtsCommon.SetNValue(txtHeadTel, ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NTel1)
            Else
                HtsCommon.SetNValue(txtHeadTel,
                                    ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).HojinNozeichiTel1)
            End If
        Else
            '電話番号
            SetResultTextStateChk(txtHeadTel, record.TelKbn)
            ' Otherwise the record's TelKbn decides the state, and the fill routine supplies the
            ' value.
            SettxtHeadTel()

        End If
        ' The involved tax accountant's phone number is always filled from the record's flag,
        ' whichever branch was taken above.
        SetResultTextStateChk(txtZeirishiTel, record.KanyoZeirishiTelKbn)
        SettxtZeirishiTel()

        HtsCommon.SetNValue(txtKazeiKin33, record.NShotokuwariSogakuKazeiGaku)

        HtsCommon.SetNValue(txtKazeiKin34, record.NShotokuwari400UnderKazeiGaku)


        HtsCommon.SetNValue(txtZeiritsu34, record.NShotokuwari400UnderZeiRitsu)
        ' IsOverWrite follows the record's rate flag, so the control reflects whether the saved
        ' rate was marked as overwritten.
        txtZeiritsu34.IsOverWrite = record.Shotokuwari400UnderZeiRitsuKbn
        HtsCommon.SetNValue(TaxAmount34Editor, record.NShotokuwari400UnderZeiGaku)

        HtsCommon.SetNValue(txtKazeiKin35, record.NShotokuwari800UnderKazeiGaku)

        HtsCommon.SetNValue(txtZeiritsu35, record.NShotokuwari800UnderZeiRitsu)
        ' The same pattern repeats for each income bracket: taxable amount, rate, overwrite flag
        ' from the matching Kbn, then tax amount.
        txtZeiritsu35.IsOverWrite = record.Shotokuwari800UnderZeiRitsuKbn
        HtsCommon.SetNValue(TaxAmount35Editor, record.NShotokuwari800UnderZeiGaku)

        HtsCommon.SetNValue(txtKazeiKin36, record.NShotokuwari800OverKazeiGaku)

        HtsCommon.SetNValue(txtZeiritsu36, record.NShotokuwari800OverZeiRitsu)
        txtZeiritsu36.IsOverWrite = record.Shotokuwari800OverZeiRitsuKbn
        HtsCommon.SetNValue(TaxAmount36Editor, record.NShotokuwari800OverZeiGaku)

        HtsCommon.SetNValue(txtKazeiKin37, record.NShotokuwariKazeiTotalGaku)

        HtsCommon.SetNValue(TaxAmount37Editor, record.NShotokuwariZeiTotal)

        HtsCommon.SetNValue(txtKazeiKin38, record.NShotokuwariKeigenKazeiGaku)

        HtsCommon.SetNValue(txtZeiritsu38, record.NShotokuwariKeigenZeiRitsu)
        ' The reduced-rate line uses its own flag, ShotokuwariKeigenZeiRitsuKbn, separate from the
        ' bracket flags above.
        txtZeiritsu38.IsOverWrite = record.ShotokuwariKeigenZeiRitsuKbn
        HtsCommon.SetNValue(TaxAmount38Editor, record.NShotokuwariKeigenZeiGaku)

        HtsCommon.SetNValue(txtKazeiKin39, record.NFukakachiSogaku)

        HtsCommon.SetNValue(txtKazeiKin40, record.NFukakachiKazeiGaku)

        HtsCommon.SetNValue(txtZeiritsu40, record.NFukakachiZeiRitsu)
        txtZeiritsu40.IsOverWrite = record.FukakachiZeiRitsuKbn
        HtsCommon.SetNValue(TaxAmount40Editor, record.NFukakachiZeiGaku)

        HtsCommon.SetNValue(txtKazeiKin41, record.NShihonSogaku)

        HtsCommon.SetNValue(txtKazeiKin42, record.NShihonKazeiGaku)

        HtsCommon.SetNValue(txtZeiritsu42, record.NShihonZeiRitsu)
        txtZeiritsu42.IsOverWrite = record.ShihonZeiRitsuKbn
        HtsCommon.SetNValue(TaxAmount42Editor, record.NShihonZeiGaku)

        HtsCommon.SetNValue(txtKazeiKin44, record.NShunyuKazeiGaku)

        ' No overwrite flag is set for the revenue-based rate in this block.
        HtsCommon.SetNValue(txtZeiritsu44, record.NShunyuZeiRitsu)

        HtsCommon.SetNValue(TaxAmount44Editor, record.NShunyuZeiGaku)

        HtsCommon.SetNValue(TaxAmount46Editor, record.NKasoKeiriJigyoZeiKojoGaku)

        HtsCommon.SetNValue(TaxAmount48Editor, record.NSozeiJigyoZeiKojoGaku)

        HtsCommon.SetNValue(TaxAmount49Editor, record.NNofuJigyoZeiGaku)

        HtsCommon.SetNValue(TaxAmount53Editor, record.NNofuJigyoZeiShunyuGaku)

        HtsCommon.SetNValue(txtTokuteiKifuKojoGaku, record.NTokuteiKifuKojoGaku)

        HtsCommon.SetNValue(txtForeignShotokuKojoGaku, record.NForeignShotokuKojoGaku)

        HtsCommon.SetNValue(txtKingaku09, record.NForeignHojinKojoGaku)
        ' This deduction amount carries its own overwrite flag, just as the rate fields do.
        txtKingaku09.IsOverWrite = record.ForeignHojinKojoGakuKbn
        HtsCommon.SetNValue(txtKingaku10, record.NKasoKeiriHojinZeiwariKojoGaku)

        HtsCommon.SetNValue(txtKingaku13b, record.NKakuteiToukiHojinZeiwariGaku)
        HtsCommon.SetNValue(txtKingaku13a, record.NKakuteiToukiHojinZeiwariChukanGaku)

        HtsCommon.SetNValue(txtKingaku14, record.NSozeiHojinZeiwariKojoGaku)

        HtsCommon.SetNValue(txtTsukiSu17, record.NKintowariJimushoTsuki)

        HtsCommon.SetNValue(txtKingaku18, record.NKintowariNenGaku)
        ' The annual per-capita amount takes its overwrite flag from KintowariNenGakuKbn.
        txtKingaku18.IsOverWrite = record.KintowariNenGakuKbn

        ' txtKingaku18a is written here and again in the state check below, so that later step
        ' decides the final value.
        HtsCommon.SetNValue(txtKingaku18a, record.NKintowariNenKintowariGaku)

        HtsCommon.SetNValue(txtKingaku19b, record.NKintowariKakuteiKintowariGaku)
        HtsCommon.SetNValue(txtKingaku19a, record.NKintowariKakuteiKintowariChukanGaku)

        HtsCommon.SetNValue(txtKingaku21, record.NNofuDofukenminZei)


        HtsCommon.SetNValue(txtKingaku22, record.NMikomiNofuZei)


        HtsCommon.SetNValue(txtZeigaku25, record.NTokyoSpecialKazeiRitsu)
        ' The overwrite flag is applied only when the control is a tab stop. A control with
        ' TabStop False keeps its current IsOverWrite value.
        If txtZeigaku25.TabStop Then
            txtZeigaku25.IsOverWrite = record.TokyoSpecialKazeiRitsuKbn
        End If

        HtsCommon.SetNValue(txtZeigaku27, record.NTokyoshichosonlKazeiRitsu)
        If txtZeigaku27.TabStop Then
            txtZeigaku27.IsOverWrite = record.TokyoshichosonlKazeiRitsuKbn
        End If

        HtsCommon.SetNValue(txtKanpuchukanNofuGaku, record.NKanpuchukanNofuGaku)

        ' Each block like this one writes the raw record value when the control's text state is
        ' Undefined or Normal. For any other state, the record's flag is applied first and then
        ' the field's fill routine runs.
        If UIUtil.GetResultTextState(txtKingaku18a) = UIUtil.TextState.Undefined OrElse UIUtil.GetResultTextState(txtKingaku18a) = UIUtil.TextState.Normal Then
            HtsCommon.SetNValue(txtKingaku18a, record.NKintowariNenKintowariGaku)
        Else
            SetResultTextStateChk(txtKingaku18a, record.KintowariNenKintowariGakuKbn)
            SettxtKingaku18a()
        End If


        ' txtKingaku21 is also written earlier in the method and again further down with the same
        ' record amount.
        If UIUtil.GetResultTextState(txtKingaku21) = UIUtil.TextState.Undefined OrElse UIUtil.GetResultTextState(txtKingaku21) = UIUtil.TextState.Normal Then
            HtsCommon.SetNValue(txtKingaku21, record.NNofuDofukenminZei)
        Else
            SetResultTextStateChk(txtKingaku21, record.NofuDofukenminZeiKbn)
            SettxtKingaku21()
        End If

        ' txtKanpuchukanNofuGaku follows the same two-way rule and is written once more near the
        ' end of the method.
        If UIUtil.GetResultTextState(txtKanpuchukanNofuGaku) = UIUtil.TextState.Undefined OrElse UIUtil.GetResultTextState(txtKanpuchukanNofuGaku) = UIUtil.TextState.Normal Then
            HtsCommon.SetNValue(txtKanpuchukanNofuGaku, record.NKanpuchukanNofuGaku)
        Else
            SetResultTextStateChk(txtKanpuchukanNofuGaku, record.KanpuchukanNofuGakuKbn)
            SettxtKanpuchukanNofuGaku()
        End If


        ' The 47b value comes from the interim amount column.
        If UIUtil.GetResultTextState(txtZeigaku47b) = UIUtil.TextState.Undefined OrElse UIUtil.GetResultTextState(txtZeigaku47b) = UIUtil.TextState.Normal Then
            HtsCommon.SetNValue(txtZeigaku47b, record.NKakuteiToukiJigyoZeiChukanGaku)
        Else
            ' Both 47a and 47b take their state from the same flag, KakuteiToukiJigyoZeiGakuKbn.
            SetResultTextStateChk(txtZeigaku47b, record.KakuteiToukiJigyoZeiGakuKbn)
            SettxtZeigaku47b()
        End If

        ' The 47a value comes from the confirmed amount column, using the same flag as 47b.
        If UIUtil.GetResultTextState(txtZeigaku47a) = UIUtil.TextState.Undefined OrElse UIUtil.GetResultTextState(txtZeigaku47a) = UIUtil.TextState.Normal Then
            HtsCommon.SetNValue(txtZeigaku47a, record.NKakuteiToukiJigyoZeiGaku)
        Else
            SetResultTextStateChk(txtZeigaku47a, record.KakuteiToukiJigyoZeiGakuKbn)
            SettxtZeigaku47a()
        End If


        ' The same state rule applies to the income-based business tax payable.
        If UIUtil.GetResultTextState(txtZeigaku50) = UIUtil.TextState.Undefined OrElse UIUtil.GetResultTextState(txtZeigaku50) = UIUtil.TextState.Normal Then
            HtsCommon.SetNValue(txtZeigaku50, record.NNofuJigyoZeiShotokuwariGaku)
        Else
            SetResultTextStateChk(txtZeigaku50, record.NofuJigyoZeiShotokuwariGakuKbn)
            SettxtZeigaku50()
        End If

        ' The same state rule applies to the value-added-based business tax payable.
        If UIUtil.GetResultTextState(txtZeigaku51) = UIUtil.TextState.Undefined OrElse UIUtil.GetResultTextState(txtZeigaku51) = UIUtil.TextState.Normal Then
            HtsCommon.SetNValue(txtZeigaku51, record.NNofuJigyoZeiFukakachiGaku)

        Else
            SetResultTextStateChk(txtZeigaku51, record.NofuJigyoZeiFukakachiGakuKbn)
            SettxtZeigaku51()
        End If


        ' The same state rule applies to the capital-based business tax payable.
        If UIUtil.GetResultTextState(txtZeigaku52) = UIUtil.TextState.Undefined OrElse UIUtil.GetResultTextState(txtZeigaku52) = UIUtil.TextState.Normal Then
            HtsCommon.SetNValue(txtZeigaku52, record.NNofuJigyoZeiShihonGaku)
        Else
            SetResultTextStateChk(txtZeigaku52, record.NofuJigyoZeiShihonGakuKbn)
            SettxtZeigaku52()
        End If

        HtsCommon.SetNValue(TaxAmountInput54, record.NNofuJigyoZeiMikomiGaku)

        HtsCommon.SetNValue(txtChoshuYuyoZeiGaku, record.NChoshuYuyoZeiGaku)

        HtsCommon.SetNValue(TaxAmount45Editor, record.NJigyoZeiTotal)

        HtsCommon.SetNValue(txtJigyoTokuteiKifuKojoGaku, record.NJigyoTokuteiKifuKojoGaku)

        HtsCommon.SetNValue(txtSashihikiJigyoZeiGaku, record.NSashihikiJigyoZeiGaku)

        HtsCommon.SetNValue(txtChukanShotokuwariGaku, record.NChukanShotokuwariGaku)
        ' HojinKbn is read from the first basic-info row and decides whether the interim
        ' value-added and capital amounts are shown.
        Dim hojinKbn2 As String = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn

        ' Only when HojinKbn is "0" are the interim value-added and capital amounts loaded. For
        ' any other value, both controls are cleared to DBNull.
        If Not (ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo Is Nothing) AndAlso "0".Equals(hojinKbn2) Then
            HtsCommon.SetNValue(txtChukanFukakachiGaku, record.NChukanFukakachiGaku)

            HtsCommon.SetNValue(txtChukanShihonGaku, record.NChukanShihonGaku)
        Else
            ' Value, not SetNValue, is used here to blank the two controls directly.
            txtChukanFukakachiGaku.Value = DBNull.Value
            txtChukanShihonGaku.Value = DBNull.Value
        End If
        HtsCommon.SetNValue(txtChukanShunyuGaku, record.NChukanShunyuGaku)

        HtsCommon.SetNValue(txtZeigaku55, record.NSashihikiJigyoZei)

        HtsCommon.SetNValue(txtShotokuwariKazei, record.NShotokuwariKazei)

        HtsCommon.SetNValue(txtShotokuwariZeiritsu, record.NShotokuwariZeiritsu)
        ' The income-based special tax rate has its own overwrite flag, ShotokuwariZeiritsuKbn.
        txtShotokuwariZeiritsu.IsOverWrite = record.ShotokuwariZeiritsuKbn
        HtsCommon.SetNValue(txtShotokuwariZeigaku, record.NShotokuwariZeigaku)
        HtsCommon.SetNValue(txtShunyuwariKazei, record.NShunyuwariKazei)
        HtsCommon.SetNValue(txtShunyuwariZeiritsu, record.NShunyuwariZeiritsu)
        HtsCommon.SetNValue(txtShunyuwariZeigaku, record.NShunyuwariZeigaku)

        HtsCommon.SetNValue(txtTotalChihohoujin, record.NTotalChihohojin)
        HtsCommon.SetNValue(txtKasoukeiriKojogaku, record.NKasokeiriKojogaku)


        HtsCommon.SetNValue(txtSashihikiTokubetsuZeiGaku, record.NSashihikiTokubetsuZeiGaku)

        HtsCommon.SetNValue(txtTokiChihohojinUp, record.NTokiChihohojinUp)

        HtsCommon.SetNValue(txtToukiChihohoujin, record.NTokiChihohojin)

        HtsCommon.SetNValue(txtSozeiJoyakuKoujogaku, record.NSozeiJoyakuKojogaku)

        HtsCommon.SetNValue(txtNofusubekiTokubetsuzeigaku, record.NNofusubekiTokubetsuzeigaku)

        HtsCommon.SetNValue(txtMikomiNofuGaku, record.NMikomiNofuGaku)
        HtsCommon.SetNValue(txtSashihiki, record.NSashihiki)


        HtsCommon.SetNValue(txtKingaku06, record.NKazeiHojinZei)

        HtsCommon.SetNValue(txtKingaku07, record.NBunkatsuKazeiGaku)

        HtsCommon.SetNValue(txtKingaku08, record.NHojinZeiwariGaku)

        HtsCommon.SetNValue(txtHonjinZei08, record.NHojinZeiwariRitsu)
        ' The rate's overwrite flag is applied only when the control's text state is not
        ' Undefined.
        If Not UIUtil.GetResultTextState(txtHonjinZei08) = UIUtil.TextState.Undefined Then
            txtHonjinZei08.IsOverWrite = record.HojinZeiwariRitsuKbn
        End If

        HtsCommon.SetNValue(txtKingaku12, record.NSashihikiHojinZeiwariGaku)

        HtsCommon.SetNValue(txtKingaku16, record.NNofuHojinZeiwariGaku)

        HtsCommon.SetNValue(txtKingaku20, record.NKintowariNofuKintowariGaku)

        ' This writes the record's amount into txtKingaku21 again after the state-based branch
        ' above, so this value is what the control holds afterwards.
        HtsCommon.SetNValue(txtKingaku21, record.NNofuDofukenminZei)

        HtsCommon.SetNValue(txtKingaku23, record.NSashihikiDofukenminZei)

        HtsCommon.SetNValue(txtKingaku24, record.NTokyoSpecialKazeiGaku)

        HtsCommon.SetNValue(txtKingaku25, record.NTokyoSpecialKazeiZei)

        HtsCommon.SetNValue(txtKingaku26, record.NTokyoshichosonKazeiGaku)

        HtsCommon.SetNValue(txtKingaku27, record.NTokyoshichosonlKazeiZei)

        ' This writes the record's refund amount again after the earlier state-based branch, so
        ' this value is what the control holds afterwards.
        HtsCommon.SetNValue(txtKanpuchukanNofuGaku, record.NKanpuchukanNofuGaku)

        ' The four refund bank fields each take their state from their own flag before their fill
        ' routine runs.
        SetResultTextStateChk(txtKampuKinyuBankName, record.KampuKinyuBankNameKbn)
        SettxtKampuKinyuBankName()

        SetResultTextStateChk(txtKampuKinyuShitenName, record.KampuKinyuShitenNameKbn)
        SettxtKampuKinyuShitenName()

        SetResultTextStateChk(txtKampuKinyuYokinName, record.KampuKinyuYokinNameKbn)
        SettxtKampuKinyuYokinName()

        SetResultTextStateChk(txtKampuKinyuKozaNumber, record.KampuKinyuKozaNumberKbn)
        SettxtKampuKinyuKozaNumber()

        ' The combo's overwrite flag is set before the selection, from
        ' YokukiChukanShinkokuYouhiKbn.
        cboYokuChukan.IsOverWrite = record.YokukiChukanShinkokuYouhiKbn
        ' A False flag selects the item matching "0" and True selects the item matching "1". The
        ' search uses the fixed member argument in the call.
        If record.YokukiChukanShinkokuYouhi = False Then
            cboYokuChukan.SelectedIndex = cboYokuChukan.FindStringExact("0", -1, CType(2, GrapeCity.Win.Input.TargetMember))
        Else
            cboYokuChukan.SelectedIndex = cboYokuChukan.FindStringExact("1", -1, CType(2, GrapeCity.Win.Input.TargetMember))
        End If

        ' The office name and the involved tax accountant name follow the same state-then-fill
        ' pattern as the header fields.
        SetResultTextStateChk(txtJimushoName, record.HtsJimushoNameKbn)
        SettxtJimushoName()

        SetResultTextStateChk(txtZeirishiName, record.KanyoZeirishiNameKbn)
        SettxtZeirishiName()
        ' The result is True only when the record's prefecture code, after null replacement,
        ' equals honsyaTodofuken. Otherwise the implicit function variable keeps its Boolean
        ' default of False.
        If NullReplace.NStr(record.NTodofukenCode) = honsyaTodofuken Then
            SetDataB06 = True
        End If
        ' Setting the local to Nothing drops only this method's reference. The row itself stays in
        ' the data table.
        record = Nothing

        ' Returns the value held in the function-name variable, which is set only by the
        ' prefecture comparison above.
        Return SetDataB06

    End Function

#End Region

End Class
