' Fills the controls of the C06 tax form page from the data row of the prefecture currently being
' edited, and reports whether that row belongs to the head-office prefecture. SetDataB06 picks the
' row at nowToDoFuKen.editRow in M_HtsC06, copies values into boxes with HtsCommon.SetNValue, and
' applies the row's override flags. Flags are applied either by setting IsOverWrite directly or by
' SetResultTextStateChk followed by the box's own Settxt routine. The form-level fields
' selectedTodoufukenCode and selectedTeishutsusaki are written here and drive the eLTAX
' submission-target lookup through HtsGuideObserver. The caller receives True when the row's
' prefecture code equals the one passed in.
Imports Jalnorex.Pap05.Framework.Control
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025


Partial Public Class frmHtsC06_Old
    Inherits frmHtsTreePageBase

#Region "画面項目へのデータセット"

    ''' <summary>
    ''' 画面項目へのデータセットを行います。
    ''' </summary>
    ''' <param name="honsyaTodofuken"></param>
    ''' <remarks></remarks>
    ''' <history>
    '''   2013/01/01  新規作成
    '''   2014/08/28  SC2014年（26年）改正対応
    '''   2023/05/09  #4662 :（テスト項目)修正・確認対応[No.18]
    '''   2024/04/19  #5436 :【PL】インボイス その他別表
    ''' </history>
    Private Function SetDataB06(ByVal honsyaTodofuken As String) As Boolean

        ' Starts as False by VB default and becomes True only when the prefecture codes match at
        ' the end of the method.
        Dim honsya As Boolean

        ' Receives the HojinKbn of the first basic-info row; it later decides whether the interim
        ' added-value and capital amounts are shown or cleared.
        Dim keiriType As String = Nothing

        ' editRow must be a valid index into M_HtsC06; every value and flag set below comes from
        ' this single row.
        Dim B06Row As HtsC06Data.M_HtsC06Row = Me.ShinkokushoInputData.HtsC06Data.M_HtsC06(Me.nowToDoFuKen.editRow)

        ' There is no Exit For, so when several items match, the last one is selected; when none
        ' match, SelectedIndex keeps its previous value.
        For i As Integer = 0 To cboChohyoSakuseiAutoHandanKbn.Items.Count - 1
            ' Each item's Value is compared as a string with the row's ChohyoSakuseiAutoHandanKbn.
            If cboChohyoSakuseiAutoHandanKbn.Items(i).Value.ToString() = B06Row.ChohyoSakuseiAutoHandanKbn Then
                cboChohyoSakuseiAutoHandanKbn.SelectedIndex = i
            End If
        Next

        ' The boolean flag becomes display text: False shows "do not create" and True shows
        ' "create".
        If Not B06Row.ChohyoSakuseiKbn Then
            txtChohyoSakuseiKbn.Text = "作成しない"
        Else
            txtChohyoSakuseiKbn.Text = "作成する"
        End If

        'Setデータ
        HtsCommon.SetNValue(txtHeadSeiri, B06Row.NSeiriNumber)   '税理士登録番号はテキストボックスの仕様が数値なため、数値型で値を取得

        'Setデータ
        HtsCommon.SetNValue(txtHeadJimusho, B06Row.NJimushoNumber)   '事務所番号はテキストボックスの仕様が数値なため、数値型で値を取得

        'Setデータ
        HtsCommon.SetNValue(txtHeadHojinNumber, B06Row.NHojinNumber)   '法人番号はテキストボックスの仕様が数値なため、数値型で値を取得

        ' SetNValue takes the row's N-prefixed column values; the comments on the lines above
        ' explain the numeric-box reason.
        HtsCommon.SetNValue(txtHeadShinkokuKbn, B06Row.NShinokuKbn)   '申告区分

        '提出先
        HtsCommon.SetNValue(txtHeadZeiJimusho, B06Row.NTeishutsuKenzeiName)           '税務署
        ' This is stored in a form field before the guide is built, so the guide below and later
        ' lookups use this row's prefecture.
        selectedTodoufukenCode = B06Row.TodofukenCode
        ' The guide table lists eLTAX submission targets built from the taxpayer tax-item data,
        ' the tax office data, the tax kind and the selected prefecture.
        Dim g As GuideResultData = New GuideResultData()
        g.GuideView = HtsGuideObserver.CreateEltaxTeishutsusakiGuideData(Me.ShinkokushoInputData.DssELtaxNozeishaZeimokuInfo, Me.ShinkokushoInputData.DssELtaxZeimuJimushoData, Me.ZeimokuKbn, selectedTodoufukenCode)
        ' The first advisor row is read without a count check. When its user ID is non-blank after
        ' Trim and the guide has exactly one candidate, the stored codes are cleared. For example,
        ' a non-blank ID with two candidates falls through to the row's saved codes.
        If Trim(Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).RiyoshaID) <> "" AndAlso g.GuideView.Tables(0).Rows.Count = 1 Then
            selectedTeishutsusaki.chihoKokyoCode = String.Empty
            selectedTeishutsusaki.zeimuJimushoCode = String.Empty
        Else
            ' NullReplace.NStr turns the nullable code columns into strings before they are kept
            ' in selectedTeishutsusaki.
            selectedTeishutsusaki.chihoKokyoCode = NullReplace.NStr(B06Row.NEltaxChihoKokyoCode)
            selectedTeishutsusaki.zeimuJimushoCode = NullReplace.NStr(B06Row.NEltaxZeimuJimushoCode)
        End If
        ' The displayed name is resolved from whichever codes the branch above left in
        ' selectedTeishutsusaki, so it always matches the stored selection.
        Dim eltaxTeishutsusakiName As String = HtsGuideObserver.GetEltaxTeishutsusakiName(Me.ShinkokushoInputData.DssELtaxZeimuJimushoData, Me.ZeimokuKbn, selectedTeishutsusaki.chihoKokyoCode, selectedTeishutsusaki.zeimuJimushoCode)
        Me.txtEltaxTeishutsusaki.Text = eltaxTeishutsusakiName

        ' Each pair applies the row's auto-reflect flag with SetResultTextStateChk and then calls
        ' the box's matching Settxt routine; keep that order when adding fields.
        SetResultTextStateChk(txtHeadAddress1, B06Row.ShitenAddressKbn)  '所在地(支店) 住所（届出書・添付書類作成機能で登録）自動反映区分
        SettxtHeadAddress1()
        SetResultTextStateChk(txtHeadAddress2, B06Row.HontenAddressKbn)
        SettxtHeadAddress2()     '所在地(本店) 住所（定款等の記載事項）自動反映区分
        SetResultTextStateChk(txtHeadHojinFuri, B06Row.HojinFuriganaKbn)
        SettxtHeadHojinFuri()     '法人名カナ 法人名フリガナ（定款等の記載事項）自動反映区分
        SetResultTextStateChk(txtHeadHojin, B06Row.HojinNameKbn)
        SettxtHeadHojin()      '法人名 法人名（定款等の記載事項）自動反映区分
        SetResultTextStateChk(txtHeadDaiFuri, B06Row.DaihyoshaFuriganaKbn)
        SettxtHeadDaiFuri()    '代表者カナ 代表者フリガナ（定款等の記載事項）自動反映区分
        SetResultTextStateChk(txtHeadDaiName, B06Row.DaihyoshaNameKbn)
        SettxtHeadDaiName()     '代表者名 代表者氏名（自署押印要の項目）（届出書・添付書類作成機能で登録）自動反映区分
        SetResultTextStateChk(txtHeadShumoku, B06Row.JigyoShumokuKbn)
        SettxtHeadShumoku()      '事業種目 主たる事業（定款等の記載事項）自動反映区分
        SetResultTextStateChk(txtKeiriSekininshaFurigana, B06Row.KeiriSekininshaFuriganaKbn)
        SettxtKeiriSekininshaFurigana()
        SetResultTextStateChk(txtHeadKeiriName, B06Row.KeiriSekininshaNameKbn)
        SettxtHeadKeiriName()   '経理責任者の所属(氏名) 経理責任者の所属/担当者氏名（法人税）自動反映区分
        SetResultTextStateChk(txtHeadTel, B06Row.TelKbn) '電話 TEL（法人税）自動反映区分
        SettxtHeadTel()
        '電話番号の拡張
        SetResultTextStateChk(txtZeirishiTel, B06Row.KanyoZeirishiTelKbn)
        SettxtZeirishiTel()
        '増差税額

        'Setデータ        
        HtsCommon.SetNValue(txtKazeiKin33, B06Row.NShotokuwariSogakuKazeiGaku)

        'Setデータ        
        HtsCommon.SetNValue(txtKazeiKin34, B06Row.NShotokuwari400UnderKazeiGaku)
        ' Taxable amount, rate and tax amount rows 34 to 42 follow one pattern: the values come
        ' from the row, and the rate box's IsOverWrite comes from the matching Kbn flag.
        HtsCommon.SetNValue(txtZeiritsu34, B06Row.NShotokuwari400UnderZeiRitsu)
        ' IsOverWrite marks the rate as a user-overridden value instead of a computed one; the
        ' same assignment recurs for the rates at 35, 36, 38, 40 and 42.
        txtZeiritsu34.IsOverWrite = B06Row.Shotokuwari400UnderZeiRitsuKbn
        HtsCommon.SetNValue(txtZeigaku34, B06Row.NShotokuwari400UnderZeiGaku)

        'Setデータ
        HtsCommon.SetNValue(txtKazeiKin35, B06Row.NShotokuwari800UnderKazeiGaku)
        HtsCommon.SetNValue(txtZeiritsu35, B06Row.NShotokuwari800UnderZeiRitsu)
        txtZeiritsu35.IsOverWrite = B06Row.Shotokuwari800UnderZeiRitsuKbn
        HtsCommon.SetNValue(txtZeigaku35, B06Row.NShotokuwari800UnderZeiGaku)

        HtsCommon.SetNValue(txtKazeiKin36, B06Row.NShotokuwari800OverKazeiGaku)
        HtsCommon.SetNValue(txtZeiritsu36, B06Row.NShotokuwari800OverZeiRitsu)
        txtZeiritsu36.IsOverWrite = B06Row.Shotokuwari800OverZeiRitsuKbn
        HtsCommon.SetNValue(txtZeigaku36, B06Row.NShotokuwari800OverZeiGaku)

        HtsCommon.SetNValue(txtKazeiKin37, B06Row.NShotokuwariKazeiTotalGaku)
        HtsCommon.SetNValue(txtZeigaku37, B06Row.NShotokuwariZeiTotal)

        HtsCommon.SetNValue(txtKazeiKin38, B06Row.NShotokuwariKeigenKazeiGaku)
        HtsCommon.SetNValue(txtZeiritsu38, B06Row.NShotokuwariKeigenZeiRitsu)
        txtZeiritsu38.IsOverWrite = B06Row.ShotokuwariKeigenZeiRitsuKbn
        HtsCommon.SetNValue(txtZeigaku38, B06Row.NShotokuwariKeigenZeiGaku)

        HtsCommon.SetNValue(txtKazeiKin39, B06Row.NFukakachiSogaku)

        HtsCommon.SetNValue(txtKazeiKin40, B06Row.NFukakachiKazeiGaku)
        HtsCommon.SetNValue(txtZeiritsu40, B06Row.NFukakachiZeiRitsu)
        txtZeiritsu40.IsOverWrite = B06Row.FukakachiZeiRitsuKbn
        HtsCommon.SetNValue(txtZeigaku40, B06Row.NFukakachiZeiGaku)

        HtsCommon.SetNValue(txtKazeiKin41, B06Row.NShihonSogaku)         '資本割

        HtsCommon.SetNValue(txtKazeiKin42, B06Row.NShihonKazeiGaku)
        HtsCommon.SetNValue(txtZeiritsu42, B06Row.NShihonZeiRitsu)
        txtZeiritsu42.IsOverWrite = B06Row.ShihonZeiRitsuKbn
        HtsCommon.SetNValue(txtZeigaku42, B06Row.NShihonZeiGaku)

        HtsCommon.SetNValue(txtKazeiKin44, B06Row.NShunyuKazeiGaku)          '収入割

        ' No IsOverWrite is assigned for this rate, so whatever overwrite state the box already
        ' holds is kept.
        HtsCommon.SetNValue(txtZeiritsu44, B06Row.NShunyuZeiRitsu)
        HtsCommon.SetNValue(txtZeigaku44, B06Row.NShunyuZeiGaku)

        HtsCommon.SetNValue(txtZeigaku46, B06Row.NKasoKeiriJigyoZeiKojoGaku) '仮装経理に基づく過大申告による更正に伴う控除税額

        HtsCommon.SetNValue(txtZeigaku48, B06Row.NSozeiJigyoZeiKojoGaku) '所得税額の控除額の計算

        HtsCommon.SetNValue(txtZeigaku49, B06Row.NNofuJigyoZeiGaku) '差引所得税額

        HtsCommon.SetNValue(txtZeigaku53, B06Row.NNofuJigyoZeiShunyuGaku)  '収入割額

        '所得の金額に関する明細書
        HtsCommon.SetNValue(txtTokuteiKifuKojoGaku, B06Row.NTokuteiKifuKojoGaku)    '特定寄附金控除額（別表十四（四）「12の3」）
        HtsCommon.SetNValue(txtForeignShotokuKojoGaku, B06Row.NForeignShotokuKojoGaku)  '外国所得税額控除額
        HtsCommon.SetNValue(txtKingaku09, B06Row.NForeignHojinKojoGaku)          '38の2
        ' The foreign corporation deduction box takes its overwrite state straight from
        ' ForeignHojinKojoGakuKbn.
        txtKingaku09.IsOverWrite = B06Row.ForeignHojinKojoGakuKbn
        'Setデータ     
        HtsCommon.SetNValue(txtKingaku10, B06Row.NKasoKeiriHojinZeiwariKojoGaku)
        HtsCommon.SetNValue(txtKingaku13b, B06Row.NKakuteiToukiHojinZeiwariGaku)   '38の5

        HtsCommon.SetNValue(txtKingaku13a, B06Row.NKakuteiToukiHojinZeiwariChukanGaku)   '39の2　沖縄

        'Setデータ
        HtsCommon.SetNValue(txtKingaku14, B06Row.NSozeiHojinZeiwariKojoGaku)          '39の3
        'Setデータ
        HtsCommon.SetNValue(txtTsukiSu17, B06Row.NKintowariJimushoTsuki)          '40
        'Setデータ
        HtsCommon.SetNValue(txtKingaku18, B06Row.NKintowariNenGaku)          '41
        ' The annual per-capita amount box takes its overwrite state from KintowariNenGakuKbn.
        txtKingaku18.IsOverWrite = B06Row.KintowariNenGakuKbn
        ' This value is written again in the state block further down, depending on the box's
        ' result state at that point.
        HtsCommon.SetNValue(txtKingaku18a, B06Row.NKintowariNenKintowariGaku)          '41
        HtsCommon.SetNValue(txtKingaku19b, B06Row.NKintowariKakuteiKintowariGaku)          '42　沖縄
        HtsCommon.SetNValue(txtKingaku19a, B06Row.NKintowariKakuteiKintowariChukanGaku)          '42　沖縄
        'Setデータ
        HtsCommon.SetNValue(txtKingaku21, B06Row.NNofuDofukenminZei)          '40

        'Setデータ
        HtsCommon.SetNValue(txtKingaku22, B06Row.NMikomiNofuZei)          '41

        'Setデータ
        HtsCommon.SetNValue(txtZeigaku25, B06Row.NTokyoSpecialKazeiRitsu)          '43
        ' The overwrite flag is applied only when the box is a tab stop; a box that is not
        ' tab-reachable keeps its current overwrite state.
        If txtZeigaku25.TabStop Then
            txtZeigaku25.IsOverWrite = B06Row.TokyoSpecialKazeiRitsuKbn
        End If

        'Setデータ
        HtsCommon.SetNValue(txtZeigaku27, B06Row.NTokyoshichosonlKazeiRitsu)          '44 
        ' This uses the same tab-stop guard as txtZeigaku25, for the municipal special rate.
        If txtZeigaku27.TabStop Then
            txtZeigaku27.IsOverWrite = B06Row.TokyoshichosonlKazeiRitsuKbn
        End If
        HtsCommon.SetNValue(txtKanpuchukanNofuGaku, B06Row.NKanpuchukanNofuGaku)      '40

        'データセット時、任意データがある場合IsOverWrite有りの状態となるため、ResultTextStateを取得できず、レイアウトが戻らない(回避策の為の処理)
        '該当のテキストボックスがIsOverWrite有りならば
        If TextState.Overwrite.Equals(GetResultTextState(txtKingaku18a)) OrElse TextState.AllInput.Equals(GetResultTextState(txtKingaku18a)) Then
            HtsCommon.SetNValue(txtKingaku18a, B06Row.NKintowariNenKintowariGaku)          '41
        Else
            SetResultTextStateChk(txtKingaku18a, B06Row.KintowariNenKintowariGakuKbn)     '納付月
            SettxtKingaku18a()
        End If

        'データセット時、任意データがある場合IsOverWrite有りの状態となるため、ResultTextStateを取得できず、レイアウトが戻らない(回避策の為の処理)
        If TextState.Overwrite.Equals(GetResultTextState(txtKingaku21)) OrElse TextState.AllInput.Equals(GetResultTextState(txtKingaku21)) Then
            HtsCommon.SetNValue(txtKingaku21, B06Row.NNofuDofukenminZei)          '40
        Else
            SetResultTextStateChk(txtKingaku21, B06Row.NofuDofukenminZeiKbn)     '納付月
            SettxtKingaku21()
        End If

        'データセット時、任意データがある場合IsOverWrite有りの状態となるため、ResultTextStateを取得できず、レイアウトが戻らない(回避策の為の処理)
        If TextState.Overwrite.Equals(GetResultTextState(txtKanpuchukanNofuGaku)) OrElse TextState.AllInput.Equals(GetResultTextState(txtKanpuchukanNofuGaku)) Then
            HtsCommon.SetNValue(txtKanpuchukanNofuGaku, B06Row.NKanpuchukanNofuGaku)          '40
        Else
            SetResultTextStateChk(txtKanpuchukanNofuGaku, B06Row.KanpuchukanNofuGakuKbn)     '納付月
            SettxtKanpuchukanNofuGaku()
        End If

        'データセット時、任意データがある場合IsOverWrite有りの状態となるため、ResultTextStateを取得できず、レイアウトが戻らない(回避策の為の処理)
        '該当のテキストボックスがIsOverWrite有りならば
        If TextState.Overwrite.Equals(GetResultTextState(txtZeigaku47b)) OrElse TextState.AllInput.Equals(GetResultTextState(txtZeigaku47b)) Then
            HtsCommon.SetNValue(txtZeigaku47b, B06Row.NKakuteiToukiJigyoZeiChukanGaku)          '41
        Else
            'IsOverWrite無しの場合
            SetResultTextStateChk(txtZeigaku47b, B06Row.KakuteiToukiJigyoZeiGakuKbn)     '納付月
            SettxtZeigaku47b()
        End If

        'データセット時、任意データがある場合IsOverWrite有りの状態となるため、ResultTextStateを取得できず、レイアウトが戻らない(回避策の為の処理)
        '該当のテキストボックスがIsOverWrite有りならば
        If TextState.Overwrite.Equals(GetResultTextState(txtZeigaku47a)) OrElse TextState.AllInput.Equals(GetResultTextState(txtZeigaku47a)) Then
            HtsCommon.SetNValue(txtZeigaku47a, B06Row.NKakuteiToukiJigyoZeiGaku)
        Else
            SetResultTextStateChk(txtZeigaku47a, B06Row.KakuteiToukiJigyoZeiGakuKbn)           '納付月
            SettxtZeigaku47a()
        End If

        'データセット時、任意データがある場合IsOverWrite有りの状態となるため、ResultTextStateを取得できず、レイアウトが戻らない(回避策の為の処理)
        '該当のテキストボックスがIsOverWrite有りならば
        If TextState.Overwrite.Equals(GetResultTextState(txtZeigaku50)) OrElse TextState.AllInput.Equals(GetResultTextState(txtZeigaku50)) Then
            HtsCommon.SetNValue(txtZeigaku50, B06Row.NNofuJigyoZeiShotokuwariGaku)          '41
        Else
            'IsOverWrite無しの場合
            SetResultTextStateChk(txtZeigaku50, B06Row.NofuJigyoZeiShotokuwariGakuKbn)     '納付月
            SettxtZeigaku50()
        End If

        'データセット時、任意データがある場合IsOverWrite有りの状態となるため、ResultTextStateを取得できず、レイアウトが戻らない(回避策の為の処理)
        '該当のテキストボックスがIsOverWrite有りならば
        If TextState.Overwrite.Equals(GetResultTextState(txtZeigaku51)) OrElse TextState.AllInput.Equals(GetResultTextState(txtZeigaku51)) Then
            HtsCommon.SetNValue(txtZeigaku51, B06Row.NNofuJigyoZeiFukakachiGaku)          '41
        Else
            'IsOverWrite無しの場合
            SetResultTextStateChk(txtZeigaku51, B06Row.NofuJigyoZeiFukakachiGakuKbn)     '納付月
            SettxtZeigaku51()
        End If

        '呼び出し元が"txtZeigaku52"のイベントを無理やり実行する
        'データセット時、任意データがある場合IsOverWrite有りの状態となるため、ResultTextStateを取得できず、レイアウトが戻らない(回避策の為の処理)
        '該当のテキストボックスがIsOverWrite有りならば
        If TextState.Overwrite.Equals(GetResultTextState(txtZeigaku52)) OrElse TextState.AllInput.Equals(GetResultTextState(txtZeigaku52)) Then
            HtsCommon.SetNValue(txtZeigaku52, B06Row.NNofuJigyoZeiShihonGaku)          '41
        Else
            'IsOverWrite無しの場合
            SetResultTextStateChk(txtZeigaku52, B06Row.NofuJigyoZeiShihonGakuKbn)     '納付月
            SettxtZeigaku52()
        End If

        ' The values from here on are set without any state handling; they are plain SetNValue
        ' writes.
        HtsCommon.SetNValue(txtZeigaku54, B06Row.NNofuJigyoZeiMikomiGaku)          '41


        HtsCommon.SetNValue(txtChoshuYuyoZeiGaku, B06Row.NChoshuYuyoZeiGaku)          '41

        HtsCommon.SetNValue(txtZeigaku45, B06Row.NJigyoZeiTotal)

        HtsCommon.SetNValue(txtJigyoTokuteiKifuKojoGaku, B06Row.NJigyoTokuteiKifuKojoGaku)          '別表四 40
        HtsCommon.SetNValue(txtSashihikiJigyoZeiGaku, B06Row.NSashihikiJigyoZeiGaku)          '別表四 40
        HtsCommon.SetNValue(txtChukanShotokuwariGaku, B06Row.NChukanShotokuwariGaku)          '別表四 41
        '個人・法人の区分
        keiriType = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn
        ' Only a HojinKbn of "0" loads the two interim amounts; any other value, including
        ' Nothing, clears both boxes.
        If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo IsNot Nothing AndAlso "0".Equals(keiriType) Then
            HtsCommon.SetNValue(txtChukanFukakachiGaku, B06Row.NChukanFukakachiGaku)          '別表五（一） 45
            HtsCommon.SetNValue(txtChukanShihonGaku, B06Row.NChukanShihonGaku)          '別表五（一） 45
        Else
            ' DBNull.Value leaves the boxes empty rather than showing zero.
            txtChukanFukakachiGaku.Value = DBNull.Value          '別表五（一） 46
            txtChukanShihonGaku.Value = DBNull.Value          '別表五（一） 46
        End If
        HtsCommon.SetNValue(txtChukanShunyuGaku, B06Row.NChukanShunyuGaku)          '別表十 41
        HtsCommon.SetNValue(txtZeigaku55, B06Row.NSashihikiJigyoZei)          '39の名称

        HtsCommon.SetNValue(txtShotokuwariKazei, B06Row.NShotokuwariKazei)          '別表十 課税標準
        HtsCommon.SetNValue(txtShotokuwariZeiritsu, B06Row.NShotokuwariZeiritsu)     '別表十 税額

        ' The income-based rate on the schedule 10 section takes its overwrite state from
        ' ShotokuwariZeiritsuKbn.
        txtShotokuwariZeiritsu.IsOverWrite = B06Row.ShotokuwariZeiritsuKbn          '別表十 所得割 税率

        HtsCommon.SetNValue(txtShotokuwariZeigaku, B06Row.NShotokuwariZeigaku)            '別表十 所得割 納付税額 52
        HtsCommon.SetNValue(txtShunyuwariKazei, B06Row.NShunyuwariKazei)                  '別表十 収入割 課税標準 41
        HtsCommon.SetNValue(txtShunyuwariZeiritsu, B06Row.NShunyuwariZeiritsu)            '別表十 収入割 課税率
        HtsCommon.SetNValue(txtShunyuwariZeigaku, B06Row.NShunyuwariZeigaku)              '別表十 収入割 納付税額

        'データセット
        HtsCommon.SetNValue(txtTotalChihohoujin, B06Row.NTotalChihohojin)          '18
        HtsCommon.SetNValue(txtKasoukeiriKojogaku, B06Row.NKasokeiriKojogaku)

        HtsCommon.SetNValue(txtSashihikiTokubetsuZeiGaku, B06Row.NSashihikiTokubetsuZeiGaku)
        HtsCommon.SetNValue(txtTokiChihohojinUp, B06Row.NTokiChihohojinUp)
        HtsCommon.SetNValue(txtToukiChihohoujin, B06Row.NTokiChihohojin)

        HtsCommon.SetNValue(txtSozeiJoyakuKoujogaku, B06Row.NSozeiJoyakuKojogaku)
        HtsCommon.SetNValue(txtNofusubekiTokubetsuzeigaku, B06Row.NNofusubekiTokubetsuzeigaku)

        HtsCommon.SetNValue(txtMikomiNofuGaku, B06Row.NMikomiNofuGaku)

        'データセット
        HtsCommon.SetNValue(txtSashihiki, B06Row.NSashihiki)
        '法人税額
        'データセット
        HtsCommon.SetNValue(txtKingaku06, B06Row.NKazeiHojinZei)

        HtsCommon.SetNValue(txtKingaku07, B06Row.NBunkatsuKazeiGaku)

        'データセット
        HtsCommon.SetNValue(txtKingaku08, B06Row.NHojinZeiwariGaku)
        ' The corporate tax rate is set before its overwrite flag so the value is in place when
        ' the flag decides how it is treated.
        HtsCommon.SetNValue(txtHonjinZei08, B06Row.NHojinZeiwariRitsu)

        'データセット時、任意データがある場合IsOverWrite有りの状態となるため、ResultTextStateを取得できず、レイアウトが戻らない(回避策の為の処理)
        '該当のテキストボックスがIsOverWrite有りならば
        If Not TextState.Overwrite.Equals(GetResultTextState(txtHonjinZei08)) Then
            'IsOverWrite無しの場合
            txtHonjinZei08.IsOverWrite = B06Row.HojinZeiwariRitsuKbn          '41
        End If

        HtsCommon.SetNValue(txtKingaku12, B06Row.NSashihikiHojinZeiwariGaku)          '法人税額(39の3)

        HtsCommon.SetNValue(txtKingaku16, B06Row.NNofuHojinZeiwariGaku)          '別表一（一） 45
        HtsCommon.SetNValue(txtKingaku20, B06Row.NKintowariNofuKintowariGaku)          '別表一（一） 49
        ' This write runs after the state block for txtKingaku21, so this value is the one left in
        ' the box.
        HtsCommon.SetNValue(txtKingaku21, B06Row.NNofuDofukenminZei)          '41
        HtsCommon.SetNValue(txtKingaku23, B06Row.NSashihikiDofukenminZei)          '43
        HtsCommon.SetNValue(txtKingaku24, B06Row.NTokyoSpecialKazeiGaku)          '43
        HtsCommon.SetNValue(txtKingaku25, B06Row.NTokyoSpecialKazeiZei)          '36
        HtsCommon.SetNValue(txtKingaku26, B06Row.NTokyoshichosonKazeiGaku)          '44
        HtsCommon.SetNValue(txtKingaku27, B06Row.NTokyoshichosonlKazeiZei)          '36
        ' This is the last write to the refund of interim payment box, after its state block, so
        ' this value is the one displayed.
        HtsCommon.SetNValue(txtKanpuchukanNofuGaku, B06Row.NKanpuchukanNofuGaku)      '別表一（一） 56

        '2014/04/02 追加修正
        SetResultTextStateChk(txtKampuKinyuBankName, B06Row.KampuKinyuBankNameKbn)
        SettxtKampuKinyuBankName()
        SetResultTextStateChk(txtKampuKinyuShitenName, B06Row.KampuKinyuShitenNameKbn)
        SettxtKampuKinyuShitenName()
        SetResultTextStateChk(txtKampuKinyuYokinName, B06Row.KampuKinyuYokinNameKbn)
        SettxtKampuKinyuYokinName()
        SetResultTextStateChk(txtKampuKinyuKozaNumber, B06Row.KampuKinyuKozaNumberKbn)
        SettxtKampuKinyuKozaNumber()

        '捺印
        SetResultTextStateChk(txtJimushoName, B06Row.HtsJimushoNameKbn)
        SettxtJimushoName()
        SetResultTextStateChk(txtZeirishiName, B06Row.KanyoZeirishiNameKbn)
        SettxtZeirishiName()


        ' NStr makes a null prefecture code comparable. For example, a row code "01" with
        ' honsyaTodofuken "01" returns True, and any mismatch leaves the result False.
        If NullReplace.NStr(B06Row.NTodofukenCode) = honsyaTodofuken Then
            honsya = True
        End If

        ' This clears only the local reference; the row stays in M_HtsC06.
        B06Row = Nothing
        Return honsya
    End Function
#End Region

End Class
