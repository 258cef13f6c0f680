' Copies what the form's controls show back into the typed tables of ShinkokushoInputData.
' GetDataHtsC20Meisai fills one detail row for the municipality held in nowShikutyouson. It
' creates that row when EditRow is negative and reuses the indexed row otherwise. GetDataBasicInfo
' and GetDataCmmKomonsakiInfo use the same get-or-create pattern on the first row of their tables,
' while GetDataChihoBasicInfo only updates a first row that already exists. Many columns pair a
' value with a Kbn flag taken from the control's text state or its IsOverWrite, and several text
' boxes feed both the detail row and the client info row.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.Data2025.HtsCommonData
Imports Jalnorex.Pap05.Hts.Data2025.HtsNozeichiKyusaiData
Imports Jalnorex.Pap05.Hts.Data2025.ShichosonData
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Partial Public Class frmHtsC20
    Inherits frmHtsTreePageBase

#Region "データセット取得"
    ''' <summary>
    ''' 使用しているテーブルをNEWで取得してデータセットへ
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataHtsC20Meisai()
        ' The row being filled is either a detached new row from M_HtsC20Meisai or a row already
        ' in that table, chosen by the sign of nowShikutyouson.EditRow.
        Dim dr As HtsC20MeisaiData.M_HtsC20MeisaiRow

        ' A negative EditRow marks an entry not yet stored. Zero or more is used directly as the
        ' row index, so it must be below the table's row count or the Item lookup fails.
        If nowShikutyouson.EditRow < 0 Then
            '新規行の場合はデータセットから空行取得
            dr = Me.ShinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai.NewM_HtsC20MeisaiRow
            ' Only a new row gets its key columns here, the office and client IDs from UserContext
            ' and the code from SetShikuchosonCode. An existing row keeps the keys it already has.
            dr.JimushoID = UserContext.JimushoID
            dr.NaibuID = UserContext.Komonsaki.NaibuID
            dr.ShikuchosonCode = SetShikuchosonCode()
        Else
            '既存行の場合はデータセットの該当行取得
            dr = Me.ShinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai.Item(nowShikutyouson.EditRow)
        End If

        '取得した行にデータセットの中身を入れていく
        With dr

            ' ヘッダー情報
            .HtsJimushoNameKbn = txtJimushoName.IsOverWrite

            ' The header name flag just above comes straight from IsOverWrite, so it is written on
            ' every call, unlike the text-state flags below.
            .NHtsJimushoName = HtsCommon.GetNValue(Me.txtJimushoName)

            ' 関与税理士名
            If UIUtil.GetResultTextState(txtKanyoZeirishi) = UIUtil.TextState.Disabled Then
                ' 上書きチェックNULL値を設定
                .NKanyoZeirishiNameKbn = 0
            ElseIf UIUtil.GetResultTextState(txtKanyoZeirishi) = UIUtil.TextState.ReadOnly Then
                ' 上書きチェック1値を設定
                .NKanyoZeirishiNameKbn = 1
            End If
            ' データ設定
            .NKanyoZeirishiName = HtsCommon.GetNValue(txtKanyoZeirishi)
            ' 市町村名
            .NShichosonName = Me.nowShikutyouson.Name

            ' 提出先名
            .NTeishutsusakiName = Me.cboTeishutsusakiName.Text
            ' An empty code sets the column null instead of storing an empty string. The local
            ' public body code and the tax office code below are handled independently, so one can
            ' be null while the other holds a value.
            If Me.selectedTeishutsusaki.chihoKokyoCode = "" Then
                .SetEltaxChihoKokyoCodeNull()
            Else

                .NEltaxChihoKokyoCode = Me.selectedTeishutsusaki.chihoKokyoCode
            End If
            If Me.selectedTeishutsusaki.zeimuJimushoCode = "" Then
                .SetEltaxZeimuJimushoCodeNull()
            Else
                .NEltaxZeimuJimushoCode = Me.selectedTeishutsusaki.zeimuJimushoCode
            End If

            ' 整理番号
            .NSeiriNumber = HtsCommon.GetNValue(txtSeiriNo)
            ' 事務所コード
            .NJimushoCode = HtsCommon.GetNValue(txtJimusho)
            ' 法人番号
            .NHojinNumber = HtsCommon.GetNValue(txtHojinNo)
            ' 申告区分
            .NShinkokuKbn = HtsCommon.GetNValue(txtShinkokuKbn)
            ' 主たる事務所の所在地
            .NShitenAddress = HtsCommon.GetNValue(txtShozaiti1)

            ' The same flag rule holds for every text box checked this way: Disabled writes 0,
            ' ReadOnly writes 1, and any other state writes nothing. A new row then keeps the
            ' column default, and an existing row keeps the flag it had.
            If UIUtil.GetResultTextState(txtShozaiti1) = UIUtil.TextState.Disabled Then
                ' 上書きチェックNULL値を設定
                .NShitenAddressKbn = 0
            ElseIf UIUtil.GetResultTextState(txtShozaiti1) = UIUtil.TextState.ReadOnly Then
                ' 上書きチェック1値を設定
                .NShitenAddressKbn = 1
            End If
            ' 本店又は主たる事務所の所在地
            .NHontenAddress = HtsCommon.GetNValue(txtShozaiti2)
            ' The head office address follows the same flag rule, separately from the branch
            ' address above, so the two flags can differ.
            If UIUtil.GetResultTextState(txtShozaiti2) = UIUtil.TextState.Disabled Then
                ' 上書きチェックNULL値を設定
                .NHontenAddressKbn = 0
            ElseIf UIUtil.GetResultTextState(txtShozaiti2) = UIUtil.TextState.ReadOnly Then
                ' 上書きチェック1値を設定
                .NHontenAddressKbn = 1
            End If


            ' 事業種目
            ' データ設定
            .NJigyoShumoku = HtsCommon.GetNValue(txtJugyoShumoku)
            If UIUtil.GetResultTextState(txtJugyoShumoku) = UIUtil.TextState.Disabled Then
                ' 上書きチェックNULL値を設定
                .NJigyoShumokuKbn = 0
            ElseIf UIUtil.GetResultTextState(txtJugyoShumoku) = UIUtil.TextState.ReadOnly Then
                ' 上書きチェック1値を設定
                .NJigyoShumokuKbn = 1
            End If

            ' 申告法人名等
            ' 法人名ふりがな
            .NHojinFurigana = HtsCommon.GetNValue(txtHojinFurigana)
            If UIUtil.GetResultTextState(txtHojinFurigana) = UIUtil.TextState.Disabled Then
                ' 上書きチェックNULL値を設定
                .NHojinFuriganaKbn = 0
            ElseIf UIUtil.GetResultTextState(txtHojinFurigana) = UIUtil.TextState.ReadOnly Then
                ' 上書きチェック1値を設定
                .NHojinFuriganaKbn = 1
            End If
            ' 法人名
            .NHojinName = HtsCommon.GetNValue(txtHojinName)
            ' The value is written before the flag check, so the text is stored whatever the
            ' control's state is; only the flag depends on the state.
            If UIUtil.GetResultTextState(txtHojinName) = UIUtil.TextState.Disabled Then
                ' 上書きチェックNULL値を設定
                .NHojinNameKbn = 0
            ElseIf UIUtil.GetResultTextState(txtHojinName) = UIUtil.TextState.ReadOnly Then
                ' 上書きチェック1値を設定
                .NHojinNameKbn = 1
            End If
            ' 代表者名ふりがな
            .NDaihyoshaFurigana = HtsCommon.GetNValue(txtDaihyoFrigana)
            If UIUtil.GetResultTextState(txtDaihyoFrigana) = UIUtil.TextState.Disabled Then
                ' 上書きチェックNULL値を設定
                .NDaihyoshaFuriganaKbn = 0
            ElseIf UIUtil.GetResultTextState(txtDaihyoFrigana) = UIUtil.TextState.ReadOnly Then
                ' 上書きチェック1値を設定
                .NDaihyoshaFuriganaKbn = 1
            End If

            ' 経理責任者 
            ' ふりがな
            .NKeiriSekininshaFurigana = HtsCommon.GetNValue(txtKeiriSekininshaFurigana)
            If UIUtil.GetResultTextState(txtKeiriSekininshaFurigana) = UIUtil.TextState.Disabled Then
                ' 上書きチェックNULL値を設定
                .NKeiriSekininshaFuriganaKbn = 0
            ElseIf UIUtil.GetResultTextState(txtKeiriSekininshaFurigana) = UIUtil.TextState.ReadOnly Then
                ' 上書きチェック1値を設定
                .NKeiriSekininshaFuriganaKbn = 1
            End If
            ' 氏名
            .NKeiriSekininshaName = HtsCommon.GetNValue(txtKeiriSekininshaName)
            If UIUtil.GetResultTextState(txtKeiriSekininshaName) = UIUtil.TextState.Disabled Then
                ' 上書きチェックNULL値を設定
                .NKeiriSekininshaNameKbn = 0
            ElseIf UIUtil.GetResultTextState(txtKeiriSekininshaName) = UIUtil.TextState.ReadOnly Then
                ' 上書きチェック1値を設定
                .NKeiriSekininshaNameKbn = 1
            End If
            ' 課税標準となる法人税額
            .NKazeiStandardHojinZeiritsu = HtsCommon.GetNValue(CorpTaxStandardAmount1Editor)
            ' This flag comes from the editor's IsOverWrite rather than its text state, so it is
            ' always written, true or false.
            .NKazeiStandardHojinZeiritsuKbn = Me.CorpTaxStandardAmount1Editor.IsOverWrite

            ' 代表者名
            .NDaihyoshaName = HtsCommon.GetNValue(txtDaihyoName)
            If UIUtil.GetResultTextState(txtDaihyoName) = UIUtil.TextState.Disabled Then
                ' 上書きチェックNULL値を設定
                .NDaihyoshaNameKbn = 0
            ElseIf UIUtil.GetResultTextState(txtDaihyoName) = UIUtil.TextState.ReadOnly Then
                ' 上書きチェック1値を設定
                .NDaihyoshaNameKbn = 1
            End If
            ' 課税標準となる法人税額（複数）
            .NKazeiStandardHojinZeiritsuMulti = HtsCommon.GetNValue(CorpTaxStandardAmount2Editor)
            ' The multi-rate standard amount uses the same IsOverWrite flag as the single amount.
            .NKazeiStandardHojinZeiritsuMultiKbn = Me.CorpTaxStandardAmount2Editor.IsOverWrite
            ' The accompanying amount from txtKazeiHyojunHojinzeigaku2_3 uses the text-state rule
            ' instead.
            .NKazeiStandardHojinZeiwariGakuMulti = HtsCommon.GetNValue(txtKazeiHyojunHojinzeigaku2_3)
            If UIUtil.GetResultTextState(txtKazeiHyojunHojinzeigaku2_3) = UIUtil.TextState.Disabled Then
                ' 上書きチェックNULL値を設定
                .NKazeiStandardHojinZeiwariGakuMultiKbn = 0
            ElseIf UIUtil.GetResultTextState(txtKazeiHyojunHojinzeigaku2_3) = UIUtil.TextState.ReadOnly Then
                ' 上書きチェック1値を設定
                .NKazeiStandardHojinZeiwariGakuMultiKbn = 1
            End If

            ' 特定寄附金税額控除
            .NShichosonTokuteiKifuKojoGaku = HtsCommon.GetNValue(txtShichosonTokuteiKifuKojoGaku)

            ' The foreign income deduction is stored as a value only, with no flag column.
            .NForeignShotokuKojoGaku = HtsCommon.GetNValue(txtForeignShotokuKojoGaku)
            ' 外国法人税の額に係る控除額
            .NForeignHojinKojoGaku = HtsCommon.GetNValue(txtGaikokuHojinzeiKojo)
            ' The foreign corporate tax deduction flag comes from IsOverWrite of the same box.
            .NForeignHojinKojoGakuKbn = Me.txtGaikokuHojinzeiKojo.IsOverWrite

            ' 仮装経理に基づく法人税額に係る控除額
            .NKasoKeiriHojinZeiwariKojoGaku = HtsCommon.GetNValue(txtKasoKeiriHojinzeiKojo)
            ' 確定による控除額
            .NKakuteiToukiHojinZeiwariGakuUchi = HtsCommon.GetNValue(txtNofuToukiHojinzeiWarigaku1)
            ' 分割の場合
            If Not Me.txtNofuToukiHojinzeiWarigaku2.ReadOnly Then
                ' The divided amount is written only while its box is editable. When the box is
                ' read-only, an existing row keeps its previous amount and a new row keeps the
                ' column default.
                .NKakuteiToukiHojinZeiwariGaku = HtsCommon.GetNValue(txtNofuToukiHojinzeiWarigaku2)
            End If

            ' The treaty deduction amount is copied as is, with no flag and no state check.
            .NSozeiJoyakuHojinKojoGaku = HtsCommon.GetNValue(txtSozeiHojinzeiWrigakuKojo)

            ' 所在市町村における従業者数
            .NKintoJimushoShoyuTsuki = HtsCommon.GetNValue(txtSanteiKikanGetsusu1)
            ' The per-capita fields come from three boxes: the first and second have no text-state
            ' check, and the second's flag comes from IsOverWrite.
            .NKintoGaku = HtsCommon.GetNValue(txtSanteiKikanGetsusu2)
            .NKintoGakuKbn = Me.txtSanteiKikanGetsusu2.IsOverWrite
            ' データ設定
            .NKintoTsukiwariGaku = HtsCommon.GetNValue(txtSanteiKikanGetsusu3)
            ' The monthly per-capita amount uses the text-state flag rule.
            If UIUtil.GetResultTextState(txtSanteiKikanGetsusu3) = UIUtil.TextState.Disabled Then
                ' 上書きチェックNULL値を設定
                .NKintoTsukiwariGakuKbn = 0
            ElseIf UIUtil.GetResultTextState(txtSanteiKikanGetsusu3) = UIUtil.TextState.ReadOnly Then
                ' 上書きチェック1値を設定
                .NKintoTsukiwariGakuKbn = 1
            End If

            ' 確定による控除額
            .NKintoKakuteiToukiHojinZeiwariGakuUchi = HtsCommon.GetNValue(txtNofuToukiKintoWarigaku1)
            ' 分割の場合
            If Not Me.txtNofuToukiKintoWarigaku2.ReadOnly Then
                ' This is the same guard as the divided corporate tax amount: a read-only box
                ' leaves the stored per-capita divided amount untouched.
                .NKintoKakuteiToukiHojinZeiwariGaku = HtsCommon.GetNValue(txtNofuToukiKintoWarigaku2)
            End If

            ' The payable municipal tax is always written, and its flag follows the text-state
            ' rule.
            .NNofuShichosonZei = HtsCommon.GetNValue(txtNofuShityosonminzei)
            If UIUtil.GetResultTextState(txtNofuShityosonminzei) = UIUtil.TextState.Disabled Then
                ' 上書きチェックNULL値を設定
                .NNofuShichosonZeiKbn = 0
            ElseIf UIUtil.GetResultTextState(txtNofuShityosonminzei) = UIUtil.TextState.ReadOnly Then
                ' 上書きチェック1値を設定
                .NNofuShichosonZeiKbn = 1
            End If

            '見込納付額
            .NNofuShichosonMikomiZei = HtsCommon.GetNValue(txtMikomiNofugaku)

            ' 事業所の名称等（所在地）
            If UIUtil.GetResultTextState(txtMeisho1) = UIUtil.TextState.Disabled Then
                ' 上書きチェックNULL値を設定
                .NJigyoshoName1Kbn = 0
            ElseIf UIUtil.GetResultTextState(txtMeisho1) = UIUtil.TextState.ReadOnly Then
                ' 上書きチェック1値を設定
                .NJigyoshoName1Kbn = 1
                ' データ設定
                .NJigyoshoName1 = HtsCommon.GetNValue(txtMeisho1)
            End If
            ' As with the office name above, the address text is written only in the ReadOnly
            ' branch. A Disabled control sets just the flag to 0, and an editable one changes
            ' neither the flag nor the stored text.
            If UIUtil.GetResultTextState(txtJimuJigyoShozaiti1) = UIUtil.TextState.Disabled Then
                ' 上書きチェックNULL値を設定
                .NJigyoshoAddress1Kbn = 0
            ElseIf UIUtil.GetResultTextState(txtJimuJigyoShozaiti1) = UIUtil.TextState.ReadOnly Then
                ' 上書きチェック1値を設定
                .NJigyoshoAddress1Kbn = 1
                ' データ設定
                .NJigyoshoAddress1 = HtsCommon.GetNValue(txtJimuJigyoShozaiti1)
            End If
            ' The second office name and address repeat this pattern with their own columns.
            If UIUtil.GetResultTextState(txtMeisho2) = UIUtil.TextState.Disabled Then
                ' 上書きチェックNULL値を設定
                .NJigyoshoName2Kbn = 0
            ElseIf UIUtil.GetResultTextState(txtMeisho2) = UIUtil.TextState.ReadOnly Then
                ' 上書きチェック1値を設定
                .NJigyoshoName2Kbn = 1
                ' データ設定
                .NJigyoshoName2 = HtsCommon.GetNValue(txtMeisho2)
            End If
            ' The value is copied only inside the ReadOnly branch, so the second address text is
            ' stored only when that control is read-only.
            If UIUtil.GetResultTextState(txtJimuJigyoShozaiti2) = UIUtil.TextState.Disabled Then
                ' 上書きチェックNULL値を設定
                .NJigyoshoAddress2Kbn = 0
            ElseIf UIUtil.GetResultTextState(txtJimuJigyoShozaiti2) = UIUtil.TextState.ReadOnly Then
                ' 上書きチェック1値を設定
                .NJigyoshoAddress2Kbn = 1
                ' データ設定
                .NJigyoshoAddress2 = HtsCommon.GetNValue(txtJimuJigyoShozaiti2)
            End If
            ' 翌期中間申告の要否
            .NYokukiChukanShinkokuYouhi = (cboYokukiTyukanShinkokuYohi.SelectedItem IsNot Nothing AndAlso "1".Equals(CType(cboYokukiTyukanShinkokuYohi.SelectedItem, GrapeCity.Win.Input.ListItemBase).Value))
            ' The value set just above is True only when an item is selected and its Value equals
            ' "1". No selection gives False. The flag is the combo's IsOverWrite.
            .NYokukiChukanShinkokuYouhiKbn = Me.cboYokukiTyukanShinkokuYohi.IsOverWrite

            ' 還付金の振込先口座 金融機関等の名称
            If UIUtil.GetResultTextState(txtGinko) = UIUtil.TextState.Disabled Then
                ' 上書きチェックNULL値を設定
                .NKampuKinyuBankNameKbn = 0
            ElseIf UIUtil.GetResultTextState(txtGinko) = UIUtil.TextState.ReadOnly Then
                ' 上書きチェック1値を設定
                .NKampuKinyuBankNameKbn = 1
                ' データ設定
                .NKampuKinyuBankName = HtsCommon.GetNValue(txtGinko)
            End If
            ' 支店名
            If UIUtil.GetResultTextState(txtShiten) = UIUtil.TextState.Disabled Then
                ' 上書きチェックNULL値を設定
                .NKampuKinyuShitenNameKbn = 0
            ElseIf UIUtil.GetResultTextState(txtShiten) = UIUtil.TextState.ReadOnly Then
                ' 上書きチェック1値を設定
                .NKampuKinyuShitenNameKbn = 1
                ' データ設定
                .NKampuKinyuShitenName = HtsCommon.GetNValue(txtShiten)
            End If
            ' 預金の種類
            If UIUtil.GetResultTextState(txtKouzaShurui) = UIUtil.TextState.Disabled Then
                ' 上書きチェックNULL値を設定
                .NKampuKinyuYokinNameKbn = 0
            ElseIf UIUtil.GetResultTextState(txtKouzaShurui) = UIUtil.TextState.ReadOnly Then
                ' 上書きチェック1値を設定
                .NKampuKinyuYokinNameKbn = 1
                ' データ設定
                .NKampuKinyuYokinName = HtsCommon.GetNValue(txtKouzaShurui)
            End If
            ' 口座番号
            If UIUtil.GetResultTextState(txtKouzaBango) = UIUtil.TextState.Disabled Then
                ' 上書きチェックNULL値を設定
                .NKampuKinyuKozaNumberKbn = 0
            ElseIf UIUtil.GetResultTextState(txtKouzaBango) = UIUtil.TextState.ReadOnly Then
                ' 上書きチェック1値を設定
                .NKampuKinyuKozaNumberKbn = 1
                ' データ設定
                .NKampuKinyuKozaNumber = HtsCommon.GetNValue(txtKouzaBango)
            End If


            ' 還付請求税額
            .NKampuSeikyuZei = HtsCommon.GetNValue(txtKanpuSeikyuZeigaku)
            ' Unlike the other text-state flags, this Else covers both ReadOnly and editable
            ' states, so the flag is always written: 0 when Disabled, 1 otherwise.
            If UIUtil.GetResultTextState(txtKanpuSeikyuZeigaku) = UIUtil.TextState.Disabled Then
                ' 上書きチェックNULL値を設定
                .NKampuSeikyuZeiKbn = 0
            Else
                ' This is 1 for both read-only and editable boxes.
                .NKampuSeikyuZeiKbn = 1

            End If

            ' 納税地電話番号
            If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo AndAlso 0 < ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count AndAlso ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Item(0).AddressOutputKbn = "0" Then

            Else
                ' The phone columns are skipped, keeping their stored values, only when all three
                ' conditions on the If hold: the client's fiscal year starts on or after the fixed
                ' cutoff date, the local basic info table has a row, and that row's
                ' AddressOutputKbn is "0". If that table is empty, the number is always written.
                .NozeichiTelKbn = txtTelNo1.IsOverWrite
                ' The number is kept as three separate columns taken from Tel1, Tel2 and Tel3 of
                ' the phone control.
                .NNozeichiTelShigai = txtTelNo1.Tel1
                .NNozeichiTelShinai = txtTelNo1.Tel2
                .NNozeichiTelBango = txtTelNo1.Tel3
            End If
            ' 関与税理士電話番号
            .KanyoZeirishiTelKbn = Me.txtTelNo2.IsOverWrite
            ' The tax accountant's number is stored as one DBValue with an IsOverWrite flag. It is
            ' written on every call, with no date or output-mode condition.
            .NKanyoZeirishiTel = txtTelNo2.DBValue


        End With

        ' 新規行の場合はデータセットへ追加
        If nowShikutyouson.EditRow < 0 Then
            ' All columns are set before the detached new row is added. Existing rows already
            ' belong to the table and must not be added again, which is why EditRow is tested a
            ' second time.
            Me.ShinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai.AddM_HtsC20MeisaiRow(dr)
        End If
    End Sub

    ''' <summary>
    ''' Makes sure M_HtsBasicInfo has a first row keyed by office and client ID. No other column is
    ''' filled yet.
    ''' </summary>
    Private Sub GetDataBasicInfo()
        Dim dr As HtsBasicInfoData.M_HtsBasicInfoRow
        ' Count is read twice, and nothing between the two checks changes the table. So both
        ' checks agree, and a row is added exactly when the table was empty.
        If 0 = Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo.Count Then
            dr = Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo.NewM_HtsBasicInfoRow
            dr.JimushoID = UserContext.JimushoID
            dr.NaibuID = UserContext.Komonsaki.NaibuID
        Else
            dr = Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo.Item(0)
        End If
        ' The With block is empty, so an existing row is left unchanged and only the keys of a new
        ' row are set.
        With dr
            '現状データなし
        End With

        ' 新規行の場合はデータセットへ追加
        If 0 = Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo.Count Then
            Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo.AddM_HtsBasicInfoRow(dr)
        End If
    End Sub

    ''' <summary>
    ''' Writes the client's identity fields into the first client info row, creating and keying it
    ''' if the table is empty. It reads the same text boxes as the detail row, so both tables get
    ''' the same text.
    ''' </summary>
    Private Sub GetDataCmmKomonsakiInfo()
        Dim dr As Data2025.CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
        If 0 = Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo.Count Then
            dr = Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
            dr.JimushoID = UserContext.JimushoID
            dr.NaibuID = UserContext.Komonsaki.NaibuID

        Else
            dr = Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo.Item(0)
        End If
        ' Each of these six columns is written as a bare value with no flag, whatever the
        ' control's state.
        With dr
            .NKanyoZeirishi = HtsCommon.GetNValue(txtKanyoZeirishi)
            .NJigyoShumoku = HtsCommon.GetNValue(txtJugyoShumoku)
            .NKomonsakiNameFurigana = HtsCommon.GetNValue(txtHojinFurigana)
            .NKomonsakiName = HtsCommon.GetNValue(txtHojinName)
            .NDaihyoshaNameFurigana = HtsCommon.GetNValue(txtDaihyoFrigana)
            .NDaihyoshaName = HtsCommon.GetNValue(txtDaihyoName)
        End With

        ' 新規行の場合はデータセットへ追加
        If 0 = Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo.Count Then
            ' The detached row is added only after its columns are filled. It uses the same double
            ' Count check as the basic info method.
            Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(dr)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the two methods above, this one never creates a row. If M_HtsChihoBasicInfo is empty,
    ''' the capital value on screen is not stored anywhere.
    ''' </summary>
    Private Sub GetDataChihoBasicInfo()
        If 0 < Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count Then
            With Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0)
                .NKimatsuShihonto = HtsCommon.GetNValue(txtKimatsuShihonto)
                ' The flag comes from IsOverWrite and is written together with the value whenever
                ' the first row exists.
                .KimatsuShihontoKbn = txtKimatsuShihonto.IsOverWrite

            End With
        End If
    End Sub


#End Region

End Class
