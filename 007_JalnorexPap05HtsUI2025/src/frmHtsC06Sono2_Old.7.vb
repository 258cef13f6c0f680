Imports Jalnorex.Pap05.Hts.UI2025.HtsCommon
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data

Partial Public Class frmHtsC06Sono2_Old
    Inherits frmHtsTreePageBase


#Region "内部処理"
    '-------------------------------------------------------------------------------
    ''' <summary>
    ''' データセット
    ''' </summary>
    '-------------------------------------------------------------------------------
    Private Function SetDataB06Sono2(ByVal honsyaTodofuken As String) As Boolean

        ' Restores the record of the prefecture being edited into the screen. Returns True only
        ' when that record's prefecture code equals honsyaTodofuken, so the caller can tell the
        ' head-office record from the others.
        Dim dr As HtsC06Sono2Data.M_HtsC06Sono2Row = ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(Me.nowToDoFuKen.editRow)

        'データソースをコントロールにコピー
        Dim i As Integer = 0

        ' There is no Exit For, so if several items carry the stored value the last one wins; if
        ' none matches, SelectedIndex stays as it was.
        For i = 0 To cboChohyoSakuseiAutoHandanKbn.Items.Count - 1
            ' Each item's Value is converted with ToString and compared with the stored
            ' ChohyoSakuseiAutoHandanKbn, so the display text plays no part. For example, an item
            ' whose Value is 1 matches a stored "1".
            If cboChohyoSakuseiAutoHandanKbn.Items(i).Value.ToString = dr.ChohyoSakuseiAutoHandanKbn Then
                ' Only the current selection moves to the matched position, and the item list
                ' itself is left as it is. For example, a match at i = 2 selects the third item.
                cboChohyoSakuseiAutoHandanKbn.SelectedIndex = i
            End If
        Next

        ' Any value other than True shows "作成しない".
        If Not (dr.ChohyoSakuseiKbn = True) Then
            txtChohyoSakuseiKbn.Text = "作成しない"
        Else
            ' Only a stored True shows 作成する. This text box is the only control that
            ' ChohyoSakuseiKbn drives in this method.
            txtChohyoSakuseiKbn.Text = "作成する"
        End If

        ' Every value below comes from the single row dr chosen by nowToDoFuKen.editRow, so the
        ' screen reflects one prefecture's record. These header fields are copied first, and
        ' nothing later in the method reads them back.
        SetNValue(txtHeadSeiri, dr.NSeiriNumber)
        SetNValue(txtHeadJimusho, dr.NJimushoNumber)
        SetNValue(txtHeadHojinNumber, dr.NHojinNumber)
        SetNValue(txtHeadShinkokuKbn, dr.NShinokuKbn)
        ' The column NTeishutsuKenzeiName goes into txtHeadZeiJimusho. The column and control
        ' names differ, so use this line to match them when tracing the field.
        SetNValue(txtHeadZeiJimusho, dr.NTeishutsuKenzeiName)
        'ツリービュー選択都道府県コードセット
        Me.selectedTodoufukenCode = dr.TodofukenCode

        'Ｅｌｔａｘ提出先ガイドビュー作成
        Dim eltaxTeishutsusaki As New GuideResultData
        ' Built from selectedTodoufukenCode, so it must run after that field is set from the
        ' record above.
        eltaxTeishutsusaki.GuideView = HtsGuideObserver.CreateEltaxTeishutsusakiGuideData(ShinkokushoInputData.DssELtaxNozeishaZeimokuInfo, ShinkokushoInputData.DssELtaxZeimuJimushoData, Me.ZeimokuKbn, selectedTodoufukenCode)

        ' Index 0 needs at least one adviser-info row, and the guide view needs at least one
        ' table; an empty collection throws here.
        If Trim(ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).RiyoshaID) <> "" Then
            ' Only with a non-blank user ID and exactly one candidate office are the saved codes
            ' dropped; zero or several candidate rows keep the codes stored in the record.
            If eltaxTeishutsusaki.GuideView.Tables(0).Rows.Count = 1 Then
                '選択したＥｌｔａｘ提出先の地方公共団体コードと税務署コードを空とする
                selectedTeishutsusaki.chihoKokyoCode = String.Empty
                ' Both codes are cleared together, so the name lookup below receives two empty
                ' codes. The text shown is then whatever GetEltaxTeishutsusakiName gives for that
                ' input.
                selectedTeishutsusaki.zeimuJimushoCode = String.Empty
            Else
                '選択したＥｌｔａｘ提出先の地方公共団体コードと税務署コードを設定
                selectedTeishutsusaki.chihoKokyoCode = NullReplace.NStr(dr.NEltaxChihoKokyoCode)
                ' Both codes come from the same row in the same branch, so the pair never mixes a
                ' cleared code with a saved one.
                selectedTeishutsusaki.zeimuJimushoCode = NullReplace.NStr(dr.NEltaxZeimuJimushoCode)
            End If
        Else
            '選択したＥｌｔａｘ提出先の地方公共団体コードと税務署コードを設定
            selectedTeishutsusaki.chihoKokyoCode = NullReplace.NStr(dr.NEltaxChihoKokyoCode)
            ' This path is taken when the first adviser row's RiyoshaID trims to blank. The guide
            ' view was still built above, but its row count is not consulted here.
            selectedTeishutsusaki.zeimuJimushoCode = NullReplace.NStr(dr.NEltaxZeimuJimushoCode)
        End If

        ' Looks the name up from the codes chosen just above, so it must follow that branch.
        Dim eltaxTeishutsusakiName As String = HtsGuideObserver.GetEltaxTeishutsusakiName(ShinkokushoInputData.DssELtaxZeimuJimushoData, Me.ZeimokuKbn, selectedTeishutsusaki.chihoKokyoCode, selectedTeishutsusaki.zeimuJimushoCode)

        'Ｅｌｔａｘ提出先For表示用
        txtEltaxTeishutsusaki.Text = eltaxTeishutsusakiName

        ' Each field's state is applied from its saved flag before the matching Settxt call, so
        ' that call runs against the restored state; keep every pair in this order.
        SetResultTextStateChk(txtHeadAddress1, dr.ShitenAddressKbn)
        ' Each Settxt method takes no arguments, so it can only work from the form's current
        ' controls and fields. That is why the state set on the line before must already be in
        ' place.
        Me.SettxtHeadAddress1()
        SetResultTextStateChk(txtHeadAddress2, dr.HontenAddressKbn)
        Me.SettxtHeadAddress2()
        SetResultTextStateChk(txtHeadTel, dr.TelKbn)
        Me.SettxtHeadTel()
        SetResultTextStateChk(txtHeadHojinFuri, dr.HojinFuriganaKbn)
        Me.SettxtHeadHojinFuri()
        SetResultTextStateChk(txtHeadHojin, dr.HojinNameKbn)
        Me.SettxtHeadHojin()
        SetResultTextStateChk(txtHeadDaiFuri, dr.DaihyoshaFuriganaKbn)
        Me.SettxtHeadDaiFuri()
        SetResultTextStateChk(txtHeadDaiName, dr.DaihyoshaNameKbn)
        Me.SettxtHeadDaiName()
        ' txtKeiriSekininshaFurigana lacks the Head prefix of its neighbours, but it follows the
        ' same pairing with its own flag column and Settxt method.
        SetResultTextStateChk(txtKeiriSekininshaFurigana, dr.KeiriSekininshaFuriganaKbn)
        Me.SettxtKeiriSekininshaFurigana()
        SetResultTextStateChk(txtHeadKeiriName, dr.KeiriSekininshaNameKbn)
        Me.SettxtHeadKeiriName()
        SetResultTextStateChk(txtHeadShumoku, dr.JigyoShumokuKbn)
        ' The contact block ends here. None of these ten fields is given a value through SetNValue
        ' in this method.
        Me.SettxtHeadShumoku()
        ' From here the tax amounts are copied with SetNValue. Unless a flag assignment or state
        ' test follows, this method sets no state for the field and calls no Settxt method for it.
        SetNValue(txtKazeiHojinZei, dr.NKazeiHojinZei)
        SetNValue(txtBunkatsuKazeiGaku, dr.NBunkatsuKazeiGaku)
        ' The state test just below reads this field after this write, so it sees the state as it
        ' stands once SetNValue has run.
        SetNValue(txtHojinZeiwariRitsu, dr.NHojinZeiwariRitsu)
        ' A rate already in Override state keeps its current override flag; only otherwise is the
        ' saved flag applied.
        If Not (UIUtil.GetResultTextState(txtHojinZeiwariRitsu) = UIUtil.TextState.Override) Then
            ' The Kbn column is assigned straight to IsOverWrite, so the stored flag is the whole
            ' of the restored override setting for this rate.
            Me.txtHojinZeiwariRitsu.IsOverWrite = dr.HojinZeiwariRitsuKbn
        End If
        SetNValue(txtHojinZeiwariGaku, dr.NHojinZeiwariGaku)
        SetNValue(txtTokuteiKifuKojoGaku, dr.NTokuteiKifuKojoGaku)
        SetNValue(txtForeignShotokuKojoGaku, dr.NForeignShotokuKojoGaku)

        ' The value is written before the flag is set. Swapping the two would let SetNValue run
        ' while the previous override flag is still in effect.
        SetNValue(txtForeignHojinKojoGaku, dr.NForeignHojinKojoGaku)
        ' Unlike the rate above, this flag is always taken from the record and replaces any
        ' current override.
        Me.txtForeignHojinKojoGaku.IsOverWrite = dr.ForeignHojinKojoGakuKbn

        SetNValue(txtKasoKeiriHojinZeiwariKojoGaku, dr.NKasoKeiriHojinZeiwariKojoGaku)
        SetNValue(txtSashihikiHojinZeiwariGaku, dr.NSashihikiHojinZeiwariGaku)
        SetNValue(txtKakuteiToukiHojinZeiwariChukanGaku, dr.NKakuteiToukiHojinZeiwariChukanGaku)
        SetNValue(txtKakuteiToukiHojinZeiwariGaku, dr.NKakuteiToukiHojinZeiwariGaku)
        SetNValue(txtSozeiHojinZeiwariKojoGaku, dr.NSozeiHojinZeiwariKojoGaku)
        SetNValue(txtNofuHojinZeiwariGaku, dr.NNofuHojinZeiwariGaku)
        SetNValue(txtKintowariJimushoTsuki, dr.NKintowariJimushoTsuki)
        SetNValue(txtKintowariNenGaku, dr.NKintowariNenGaku)
        ' This flag is taken from the record with no state test, right after the value, in the
        ' same way as the foreign corporation deduction above.
        Me.txtKintowariNenGaku.IsOverWrite = dr.KintowariNenGakuKbn
        ' A field already in Completion or Override state only gets its saved amount back, keeping
        ' its current state; otherwise its state comes from the saved flag and its Settxt method
        ' refreshes it. The other stateful amounts below follow the same rule, each field on its
        ' own.
        If (UIUtil.GetResultTextState(txtKintowariNenKintowariGaku) = UIUtil.TextState.Completion OrElse UIUtil.GetResultTextState(txtKintowariNenKintowariGaku) = UIUtil.TextState.Override) Then
            ' This branch does not read the saved flag KintowariNenKintowariGakuKbn.
            SetNValue(txtKintowariNenKintowariGaku, dr.NKintowariNenKintowariGaku)
        Else
            SetResultTextStateChk(txtKintowariNenKintowariGaku, dr.KintowariNenKintowariGakuKbn)
            ' In this path dr.NKintowariNenKintowariGaku is not passed to the field. The field is
            ' left to SettxtKintowariNenKintowariGaku once its state has been set from the flag.
            Me.SettxtKintowariNenKintowariGaku()
        End If

        SetNValue(txtKintowariKakuteiKintowariChukanGaku, dr.NKintowariKakuteiKintowariChukanGaku)
        SetNValue(txtKintowariKakuteiKintowariGaku, dr.NKintowariKakuteiKintowariGaku)
        SetNValue(txtKintowariNofuKintowariGaku, dr.NKintowariNofuKintowariGaku)

        ' For example, a field whose state reads Override is given NNofuDofukenminZei and keeps
        ' Override. A field in any other state is given NofuDofukenminZeiKbn and then
        ' SettxtNofuDofukenminZei.
        If (UIUtil.GetResultTextState(txtNofuDofukenminZei) = UIUtil.TextState.Completion OrElse UIUtil.GetResultTextState(txtNofuDofukenminZei) = UIUtil.TextState.Override) Then
            SetNValue(txtNofuDofukenminZei, dr.NNofuDofukenminZei)
        Else
            SetResultTextStateChk(txtNofuDofukenminZei, dr.NofuDofukenminZeiKbn)
            ' As in the earlier Else branch, NNofuDofukenminZei is not written on this path.
            Me.SettxtNofuDofukenminZei()
        End If

        SetNValue(txtMikomiNofuZei, dr.NMikomiNofuZei)
        SetNValue(txtSashihikiDofukenminZei, dr.NSashihikiDofukenminZei)
        SetNValue(txtTokyoSpecialKazeiGaku, dr.NTokyoSpecialKazeiGaku)
        ' The rate value is written even when the field is not a tab stop. Only its override flag
        ' is gated by TabStop below.
        SetNValue(txtTokyoSpecialKazeiRitsu, dr.NTokyoSpecialKazeiRitsu)

        ' A field taken out of the tab order keeps its current override flag; only a tab-stoppable
        ' rate field gets the saved one.
        If txtTokyoSpecialKazeiRitsu.TabStop = True Then
            ' TabStop is read as it stands when this method runs, so anything that changes it must
            ' run first for the saved flag to be applied.
            Me.txtTokyoSpecialKazeiRitsu.IsOverWrite = dr.TokyoSpecialKazeiRitsuKbn
        End If

        SetNValue(txtTokyoSpecialKazeiZei, dr.NTokyoSpecialKazeiZei)
        SetNValue(txtTokyoshichosonKazeiGaku, dr.NTokyoshichosonKazeiGaku)
        SetNValue(txtTokyoshichosonlKazeiRitsu, dr.NTokyoshichosonlKazeiRitsu)

        ' Same tab-stop condition as the Tokyo special rate above.
        If txtTokyoshichosonlKazeiRitsu.TabStop = True Then
            ' This check is separate from the special rate's TabStop check, so one rate can take
            ' its saved flag while the other keeps its current one.
            Me.txtTokyoshichosonlKazeiRitsu.IsOverWrite = dr.TokyoshichosonlKazeiRitsuKbn
        End If

        SetNValue(txtTokyoshichosonlKazeiZei, dr.NTokyoshichosonlKazeiZei)
        SetNValue(txtD1ShotokuwariSogakuKazeiGaku, dr.ND1ShotokuwariSogakuKazeiGaku)
        SetNValue(txtD1Shotokuwari400UnderKazeiGaku, dr.ND1Shotokuwari400UnderKazeiGaku)
        SetNValue(txtD1Shotokuwari400UnderZeiRitsu, dr.ND1Shotokuwari400UnderZeiRitsu)
        ' The D1 and D3 rate flags are always taken from the record, with no check of the field's
        ' current state.
        Me.txtD1Shotokuwari400UnderZeiRitsu.IsOverWrite = dr.D1Shotokuwari400UnderZeiRitsuKbn

        SetNValue(txtD1Shotokuwari400UnderZeiGaku, dr.ND1Shotokuwari400UnderZeiGaku)
        ' Each D1 income bracket has the same shape: taxable amount, rate, rate flag, then tax
        ' amount. The rate is the only one of the four that carries a flag.
        SetNValue(txtD1Shotokuwari800UnderKazeiGaku, dr.ND1Shotokuwari800UnderKazeiGaku)
        SetNValue(txtD1Shotokuwari800UnderZeiRitsu, dr.ND1Shotokuwari800UnderZeiRitsu)
        Me.txtD1Shotokuwari800UnderZeiRitsu.IsOverWrite = dr.D1Shotokuwari800UnderZeiRitsuKbn
        SetNValue(txtD1Shotokuwari800UnderZeiGaku, dr.ND1Shotokuwari800UnderZeiGaku)
        SetNValue(txtD1Shotokuwari800OverKazeiGaku, dr.ND1Shotokuwari800OverKazeiGaku)

        SetNValue(txtD1Shotokuwari800OverZeiRitsu, dr.ND1Shotokuwari800OverZeiRitsu)
        Me.txtD1Shotokuwari800OverZeiRitsu.IsOverWrite = dr.D1Shotokuwari800OverZeiRitsuKbn

        SetNValue(txtD1Shotokuwari800OverZeiGaku, dr.ND1Shotokuwari800OverZeiGaku)
        SetNValue(txtD1ShotokuwariKazeiTotalGaku, dr.ND1ShotokuwariKazeiTotalGaku)
        SetNValue(txtD1ShotokuwariZeiTotal, dr.ND1ShotokuwariZeiTotal)
        SetNValue(txtD1ShotokuwariKeigenKazeiGaku, dr.ND1ShotokuwariKeigenKazeiGaku)

        SetNValue(txtD1ShotokuwariKeigenZeiRitsu, dr.ND1ShotokuwariKeigenZeiRitsu)
        Me.txtD1ShotokuwariKeigenZeiRitsu.IsOverWrite = dr.D1ShotokuwariKeigenZeiRitsuKbn

        SetNValue(txtD1ShotokuwariKeigenZeiGaku, dr.ND1ShotokuwariKeigenZeiGaku)
        ' The Fukakachi and Shihon groups add a Sogaku amount before the taxable amount. Otherwise
        ' they repeat the bracket shape, with the flag only on the rate.
        SetNValue(txtD1FukakachiSogaku, dr.ND1FukakachiSogaku)
        SetNValue(txtD1FukakachiKazeiGaku, dr.ND1FukakachiKazeiGaku)

        SetNValue(txtD1FukakachiZeiRitsu, dr.ND1FukakachiZeiRitsu)
        Me.txtD1FukakachiZeiRitsu.IsOverWrite = dr.D1FukakachiZeiRitsuKbn

        SetNValue(txtD1FukakachiZeiGaku, dr.ND1FukakachiZeiGaku)
        SetNValue(txtD1ShihonSogaku, dr.ND1ShihonSogaku)
        SetNValue(txtD1ShihonKazeiGaku, dr.ND1ShihonKazeiGaku)

        SetNValue(txtD1ShihonZeiRitsu, dr.ND1ShihonZeiRitsu)
        Me.txtD1ShihonZeiRitsu.IsOverWrite = dr.D1ShihonZeiRitsuKbn

        SetNValue(txtD1ShihonZeiGaku, dr.ND1ShihonZeiGaku)
        ' The D3 groups use the same five steps in order: Sogaku, taxable amount, rate, rate flag,
        ' tax amount. This includes Shunyu, which has no D1 counterpart in this method.
        SetNValue(txtD3ShotokuwariSogaku, dr.ND3ShotokuwariSogaku)
        SetNValue(txtD3ShotokuwariKazeiGaku, dr.ND3ShotokuwariKazeiGaku)

        SetNValue(txtD3ShotokuwariZeiRitsu, dr.ND3ShotokuwariZeiRitsu)
        Me.txtD3ShotokuwariZeiRitsu.IsOverWrite = dr.D3ShotokuwariZeiRitsuKbn

        SetNValue(txtD3ShotokuwariZeiGaku, dr.ND3ShotokuwariZeiGaku)
        SetNValue(txtD3FukakachiSogaku, dr.ND3FukakachiSogaku)
        SetNValue(txtD3FukakachiKazeiGaku, dr.ND3FukakachiKazeiGaku)

        SetNValue(txtD3FukakachiZeiRitsu, dr.ND3FukakachiZeiRitsu)
        Me.txtD3FukakachiZeiRitsu.IsOverWrite = dr.D3FukakachiZeiRitsuKbn

        SetNValue(txtD3FukakachiZeiGaku, dr.ND3FukakachiZeiGaku)
        SetNValue(txtD3ShihonSogaku, dr.ND3ShihonSogaku)
        SetNValue(txtD3ShihonKazeiGaku, dr.ND3ShihonKazeiGaku)

        SetNValue(txtD3ShihonZeiRitsu, dr.ND3ShihonZeiRitsu)
        Me.txtD3ShihonZeiRitsu.IsOverWrite = dr.D3ShihonZeiRitsuKbn

        SetNValue(txtD3ShihonZeiGaku, dr.ND3ShihonZeiGaku)
        SetNValue(txtD3ShunyuSogaku, dr.ND3ShunyuSogaku)
        SetNValue(txtD3ShunyuKazeiGaku, dr.ND3ShunyuKazeiGaku)

        SetNValue(txtD3ShunyuZeiRitsu, dr.ND3ShunyuZeiRitsu)
        Me.txtD3ShunyuZeiRitsu.IsOverWrite = dr.D3ShunyuZeiRitsuKbn

        SetNValue(txtD3ShunyuZeiGaku, dr.ND3ShunyuZeiGaku)
        ' These totals and deductions are plain copies. No Settxt method is called for them in
        ' this method.
        SetNValue(txtJigyoZeiTotal, dr.NJigyoZeiTotal)
        SetNValue(txtJigyoTokuteiKifuKojoGaku, dr.NJigyoTokuteiKifuKojoGaku)
        SetNValue(txtKasoKeiriJigyoZeiKojoGaku, dr.NKasoKeiriJigyoZeiKojoGaku)
        SetNValue(txtSashihikiJigyoZeiGaku, dr.NSashihikiJigyoZeiGaku)

        ' As with the earlier state-checked amounts, the test runs before this method writes
        ' anything to the field. It therefore reflects the state the field already had when this
        ' method reached it.
        If (UIUtil.GetResultTextState(txtKakuteiToukiJigyoZeiChukanGaku) = UIUtil.TextState.Completion OrElse UIUtil.GetResultTextState(txtKakuteiToukiJigyoZeiChukanGaku) = UIUtil.TextState.Override) Then
            SetNValue(txtKakuteiToukiJigyoZeiChukanGaku, dr.NKakuteiToukiJigyoZeiChukanGaku)
        Else
            SetResultTextStateChk(txtKakuteiToukiJigyoZeiChukanGaku, dr.KakuteiToukiJigyoZeiGakuKbn)
            Me.SettxtKakuteiToukiJigyoZeiChukanGaku()
        End If

        If (UIUtil.GetResultTextState(txtKakuteiToukiJigyoZeiGaku) = UIUtil.TextState.Completion OrElse UIUtil.GetResultTextState(txtKakuteiToukiJigyoZeiGaku) = UIUtil.TextState.Override) Then
            SetNValue(txtKakuteiToukiJigyoZeiGaku, dr.NKakuteiToukiJigyoZeiGaku)
        Else
            SetResultTextStateChk(txtKakuteiToukiJigyoZeiGaku, dr.KakuteiToukiJigyoZeiGakuKbn)
            Me.SettxtKakuteiToukiJigyoZeiGaku()
        End If

        ' The interim amounts for each D1 and D3 part are copied with no state test, unlike the
        ' payable amounts further down, which each go through one.
        SetNValue(txtD1ChukanShotokuwariGaku, dr.ND1ChukanShotokuwariGaku)
        SetNValue(txtD1ChukanFukakachiGaku, dr.ND1ChukanFukakachiGaku)
        SetNValue(txtD1ChukanShihonGaku, dr.ND1ChukanShihonGaku)
        SetNValue(txtD3ChukanShotokuwariGaku, dr.ND3ChukanShotokuwariGaku)
        SetNValue(txtD3ChukanFukakachiGaku, dr.ND3ChukanFukakachiGaku)
        SetNValue(txtD3ChukanShihonGaku, dr.ND3ChukanShihonGaku)
        SetNValue(txtD3ChukanShunyuGaku, dr.ND3ChukanShunyuGaku)
        SetNValue(txtSozeiJigyoZeiKojoGaku, dr.NSozeiJigyoZeiKojoGaku)
        SetNValue(txtNofuJigyoZeiGaku, dr.NNofuJigyoZeiGaku)

        ' Each of the seven payable-amount blocks names its own Kbn column and Settxt method. A
        ' further part would need its own block here with its matching pair.
        If (UIUtil.GetResultTextState(txtD1NofuJigyoZeiShotokuwariGaku) = UIUtil.TextState.Completion OrElse UIUtil.GetResultTextState(txtD1NofuJigyoZeiShotokuwariGaku) = UIUtil.TextState.Override) Then
            SetNValue(txtD1NofuJigyoZeiShotokuwariGaku, dr.ND1NofuJigyoZeiShotokuwariGaku)
        Else
            SetResultTextStateChk(txtD1NofuJigyoZeiShotokuwariGaku, dr.D1NofuJigyoZeiShotokuwariGakuKbn)
            Me.SettxtD1NofuJigyoZeiShotokuwariGaku()
        End If

        If (UIUtil.GetResultTextState(txtD1NofuJigyoZeiFukakachiGaku) = UIUtil.TextState.Completion OrElse UIUtil.GetResultTextState(txtD1NofuJigyoZeiFukakachiGaku) = UIUtil.TextState.Override) Then
            SetNValue(txtD1NofuJigyoZeiFukakachiGaku, dr.ND1NofuJigyoZeiFukakachiGaku)
        Else
            SetResultTextStateChk(txtD1NofuJigyoZeiFukakachiGaku, dr.D1NofuJigyoZeiFukakachiGakuKbn)
            Me.SettxtD1NofuJigyoZeiFukakachiGaku()
        End If

        If (UIUtil.GetResultTextState(txtD1NofuJigyoZeiShihonGaku) = UIUtil.TextState.Completion OrElse UIUtil.GetResultTextState(txtD1NofuJigyoZeiShihonGaku) = UIUtil.TextState.Override) Then
            SetNValue(txtD1NofuJigyoZeiShihonGaku, dr.ND1NofuJigyoZeiShihonGaku)
        Else
            SetResultTextStateChk(txtD1NofuJigyoZeiShihonGaku, dr.D1NofuJigyoZeiShihonGakuKbn)
            Me.SettxtD1NofuJigyoZeiShihonGaku()
        End If

        If (UIUtil.GetResultTextState(txtD3NofuJigyoZeiShotokuwariGaku) = UIUtil.TextState.Completion OrElse UIUtil.GetResultTextState(txtD3NofuJigyoZeiShotokuwariGaku) = UIUtil.TextState.Override) Then
            SetNValue(txtD3NofuJigyoZeiShotokuwariGaku, dr.ND3NofuJigyoZeiShotokuwariGaku)
        Else
            SetResultTextStateChk(txtD3NofuJigyoZeiShotokuwariGaku, dr.D3NofuJigyoZeiShotokuwariGakuKbn)
            Me.SettxtD3NofuJigyoZeiShotokuwariGaku()
        End If

        If (UIUtil.GetResultTextState(txtD3NofuJigyoZeiFukakachiGaku) = UIUtil.TextState.Completion OrElse UIUtil.GetResultTextState(txtD3NofuJigyoZeiFukakachiGaku) = UIUtil.TextState.Override) Then
            SetNValue(txtD3NofuJigyoZeiFukakachiGaku, dr.ND3NofuJigyoZeiFukakachiGaku)
        Else
            SetResultTextStateChk(txtD3NofuJigyoZeiFukakachiGaku, dr.D3NofuJigyoZeiFukakachiGakuKbn)
            Me.SettxtD3NofuJigyoZeiFukakachiGaku()
        End If

        If (UIUtil.GetResultTextState(txtD3NofuJigyoZeiShihonGaku) = UIUtil.TextState.Completion OrElse UIUtil.GetResultTextState(txtD3NofuJigyoZeiShihonGaku) = UIUtil.TextState.Override) Then
            SetNValue(txtD3NofuJigyoZeiShihonGaku, dr.ND3NofuJigyoZeiShihonGaku)
        Else
            SetResultTextStateChk(txtD3NofuJigyoZeiShihonGaku, dr.D3NofuJigyoZeiShihonGakuKbn)
            Me.SettxtD3NofuJigyoZeiShihonGaku()
        End If

        If (UIUtil.GetResultTextState(txtD3NofuJigyoZeiShunyuGaku) = UIUtil.TextState.Completion OrElse UIUtil.GetResultTextState(txtD3NofuJigyoZeiShunyuGaku) = UIUtil.TextState.Override) Then
            SetNValue(txtD3NofuJigyoZeiShunyuGaku, dr.ND3NofuJigyoZeiShunyuGaku)
        Else
            SetResultTextStateChk(txtD3NofuJigyoZeiShunyuGaku, dr.D3NofuJigyoZeiShunyuGakuKbn)
            Me.SettxtD3NofuJigyoZeiShunyuGaku()
        End If

        SetNValue(txtNofuJigyoZeiMikomiGaku, dr.NNofuJigyoZeiMikomiGaku)
        SetNValue(txtSashihikiJigyoZei, dr.NSashihikiJigyoZei)

        SetNValue(txtShotokuwariKazei, dr.NShotokuwariKazei)

        ' The rate value is written first, and its flag is then replaced from the record.
        SetNValue(txtShotokuwariZeiritsu, dr.NShotokuwariZeiritsu)

        ' The income-based rate flag is always replaced from the record, whatever the field's
        ' current state.
        Me.txtShotokuwariZeiritsu.IsOverWrite = dr.ShotokuwariZeiritsuKbn

        SetNValue(txtShotokuwariZeigaku, dr.NShotokuwariZeigaku)
        SetNValue(txtShunyuwariKazei, dr.NShunyuwariKazei)

        ' As with the income-based rate, the value comes before the flag.
        SetNValue(txtShunyuwariZeiritsu, dr.NShunyuwariZeiritsu)

        ' Same unconditional replacement as the income-based rate above.
        Me.txtShunyuwariZeiritsu.IsOverWrite = dr.ShunyuwariZeiritsuKbn

        SetNValue(txtShunyuwariZeigaku, dr.NShunyuwariZeigaku)

        ' Here txtTotalChihohoujin reads NTotalChihohojin and txtToukiChihohoujin reads
        ' NTokiChihohojin. Control and column spellings differ in this block, so pair them by
        ' these lines rather than by name.
        SetNValue(txtTotalChihohoujin, dr.NTotalChihohojin)
        SetNValue(txtKasoukeiriKojogaku, dr.NKasokeiriKojogaku)
        SetNValue(txtSashihikiTokubetsuZeiGaku, dr.NSashihikiTokubetsuZeiGaku)
        SetNValue(txtTokiChihohojinUp, dr.NTokiChihohojinUp)
        SetNValue(txtToukiChihohoujin, dr.NTokiChihohojin)
        SetNValue(txtSozeiJoyakuKoujogaku, dr.NSozeiJoyakuKojogaku)
        SetNValue(txtNofusubekiTokubetsuzeigaku, dr.NNofusubekiTokubetsuzeigaku)
        SetNValue(txtMikomiNofuGaku, dr.NMikomiNofuGaku)
        SetNValue(txtSashihiki, dr.NSashihiki)
        SetNValue(txtChoshuYuyoZeiGaku, dr.NChoshuYuyoZeiGaku)

        ' The amount is written before the state test. In the Completion or Override branch it is
        ' written again with the same value. In the Else branch, this value is what the field
        ' holds when SetResultTextStateChk runs.
        SetNValue(txtKanpuchukanNofuGaku, dr.NKanpuchukanNofuGaku)
        ' This is the only state test in the method that runs after a SetNValue on the same field,
        ' so the state it sees is the one left by that write.
        If (UIUtil.GetResultTextState(txtKanpuchukanNofuGaku) = UIUtil.TextState.Completion OrElse UIUtil.GetResultTextState(txtKanpuchukanNofuGaku) = UIUtil.TextState.Override) Then
            SetNValue(txtKanpuchukanNofuGaku, dr.NKanpuchukanNofuGaku)
        Else
            SetResultTextStateChk(txtKanpuchukanNofuGaku, dr.KanpuchukanNofuGakuKbn)
            Me.SettxtKanpuchukanNofuGaku()
        End If

        ' Refund-account and preparer fields use the same state-then-Settxt pairing as the contact
        ' fields above.
        SetResultTextStateChk(txtKampuKinyuBankName, dr.KampuKinyuBankNameKbn)
        ' The four Kampu fields are restored in this order, each with its state set before its
        ' Settxt call.
        Me.SettxtKampuKinyuBankName()
        SetResultTextStateChk(txtKampuKinyuShitenName, dr.KampuKinyuShitenNameKbn)
        Me.SettxtKampuKinyuShitenName()
        SetResultTextStateChk(txtKampuKinyuYokinName, dr.KampuKinyuYokinNameKbn)
        Me.SettxtKampuKinyuYokinName()
        SetResultTextStateChk(txtKampuKinyuKozaNumber, dr.KampuKinyuKozaNumberKbn)
        Me.SettxtKampuKinyuKozaNumber()
        ' The office and adviser fields come after every amount, so their Settxt methods run with
        ' all amounts already restored.
        SetResultTextStateChk(txtJimushoName, dr.HtsJimushoNameKbn)
        Me.SettxtJimushoName()
        SetResultTextStateChk(txtZeirishiName, dr.KanyoZeirishiNameKbn)
        Me.SettxtZeirishiName()
        SetResultTextStateChk(txtZeirishiTel, dr.KanyoZeirishiTelKbn)
        Me.SettxtZeirishiTel()


        ' Only a code equal to honsyaTodofuken returns True; every other record falls through to
        ' False.
        If (NullReplace.NStr(dr.NTodofukenCode) = honsyaTodofuken) Then
            '本社用作成情報復元のときはすべての年度に反映されるため
            Return True
        End If


        ' False carries no error meaning. Failures such as an empty adviser collection or an empty
        ' guide view propagate as exceptions instead of producing a return value.
        Return False
    End Function

#End Region

End Class
