' Copies what the user entered on this tax form page into the data rows that hold the return, and
' performs no tax arithmetic except for shortening the office name. GetDataB06Sono2 writes mostly
' into the HtsC06Sono2 row selected by nowToDoFuKen.editRow. It reads each text control through
' GetNValue and, for many fields, stores the control's IsOverWrite state in a matching Kbn column.
' A few values go instead to the first rows of the local basic info table and the B010 common
' table. Which interim and final amounts are written depends on the ShinkokuKbn and HojinKbn of
' the first basic info row.
Imports Infragistics.Win.UltraWinTree
Imports GrapeCity.Win.MultiRow
Imports Jalnorex.Pap05.Framework.UI

Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsC06Sono2
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Transfers the page's controls into the data set and returns nothing. nowToDoFuKen.editRow
    ''' must index an existing HtsC06Sono2 row. The first basic info row is read before any check,
    ''' so at least one such row must exist. Fields skipped by a condition keep whatever value the
    ''' row already held, so running the method again does not clear them.
    ''' </summary>
    Private Sub GetDataB06Sono2()

        ' Unqualified member names below write into this one row, except inside the two nested
        ' With blocks, which switch to the first row of another table.
        With ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2(nowToDoFuKen.editRow)

            ' ShinkokuKbn equal to "1" enables the final amounts further down: the corporation-tax
            ' portion, the per-capita portion and the business-tax totals.
            Dim chohyoHandankbn As String = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn
            ' HojinKbn "0" or "4" selects the interim amounts and the business-tax blocks below.
            ' Only the "0" case also tests that the basic info table is not Nothing.
            Dim hojinKbn As String = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn

            '　帳票作成自動判定区分
            .NChohyoSakuseiAutoHandanKbn = cboChohyoSakuseiAutoHandanKbn.SelectedItem.Value
            '　整理番号
            .NSeiriNumber = GetNValue(txtHeadSeiri)
            '　事務所番号
            .NJimushoNumber = GetNValue(txtHeadJimusho)
            '　法人番号
            .NHojinNumber = GetNValue(txtHeadHojinNumber)
            '　申告区分
            .NShinokuKbn = GetNValue(txtHeadShinkokuKbn)
            '　提出先
            '1バイト目の文字コードで30文字を指定するコード
            Dim sjisStr As String = txtHeadZeiJimusho.Text
            'Shift_JISに変換した時に、1バイトだった時は文字数にしか反応しない

            ' The limit of 30 is counted in Shift_JIS bytes, not characters. A full-width
            ' character takes two bytes, so 15 kanji already fill it. For example, 16 kanji make
            ' 32 bytes, which is over 30, so the name keeps the whole characters that fit in 30
            ' bytes.
            If 30 < System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(sjisStr) Then
                ' This path stores the cut string directly rather than passing it through
                ' GetNValue, unlike the branch for 30 bytes or fewer.
                .NTeishutsuKenzeiName = Jalnorex.Pap05.Framework.Library.Strings.MidB(sjisStr, 1, 30)
            Else
                ' Taken when the name is 30 bytes or less, including exactly 30. For example, 15
                ' kanji make 30 bytes, which is not greater than 30, so they land here.
                .NTeishutsuKenzeiName = GetNValue(txtHeadZeiJimusho)
            End If

            '8.地方公共団体コード
            If selectedTeishutsusaki.chihoKokyoCode = "" Then
                ' An empty code marks the column as null rather than storing an empty string, so
                ' later readers can tell "not chosen" from a value.
                .SetEltaxChihoKokyoCodeNull()
            Else
                ' Any non-empty code from the selected submission destination is stored unchanged.
                .NEltaxChihoKokyoCode = selectedTeishutsusaki.chihoKokyoCode
            End If

            '9.税務署長コード

            If selectedTeishutsusaki.zeimuJimushoCode = "" Then
                ' Same empty-to-null rule as the local government code above, applied to the tax
                ' office code.
                .SetEltaxZeimuJimushoCodeNull()
            Else
                .NEltaxZeimuJimushoCode = selectedTeishutsusaki.zeimuJimushoCode
            End If

            '　支店・出張所の所在地
            .NShitenAddress = GetNValue(txtHeadAddress1)
            '　支店・出張所の所在地区分
            .NShitenAddressKbn = txtHeadAddress1.IsOverWrite
            '　本店・主たる事務所の所在地
            .NHontenAddress = GetNValue(txtHeadAddress2)
            '　本店・主たる事務所の所在地区分
            .NHontenAddressKbn = txtHeadAddress2.IsOverWrite

            '　電話番号
            '　市内局番
            '　市外局番
            '　番号
            If ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count > 0 AndAlso ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).AddressOutputKbn = "1" Then
                ' The three phone parts and their flag are written only when the address output
                ' kind in the first local basic info row is "1". For any other value, or with no
                ' such row, the row keeps its earlier phone data.
                .NTelShigai = txtHeadTel.Tel1
                ' The parts map in order: Tel1 to Shigai (set just above), Tel2 to Shinai, Tel3 to
                ' Bango. Swapping controls here would scramble the stored number.
                .NTelShinai = txtHeadTel.Tel2
                .NTelBango = txtHeadTel.Tel3
                '　電話番号区分
                .NTelKbn = txtHeadTel.IsOverWrite
            End If

            '　法人のフリガナ
            .NHojinFurigana = GetNValue(txtHeadHojinFuri)
            ' From here on, an overwritable field is stored as a pair: the value, then the
            ' control's IsOverWrite state in the column with the same name plus Kbn.
            .NHojinFuriganaKbn = txtHeadHojinFuri.IsOverWrite
            '　法人名称
            .NHojinName = GetNValue(txtHeadHojin)
            .NHojinNameKbn = txtHeadHojin.IsOverWrite
            '　代表者の氏名
            .NDaihyoshaName = GetNValue(txtHeadDaiName)
            .NDaihyoshaNameKbn = txtHeadDaiName.IsOverWrite
            '　代表者のフリガナ
            .NDaihyoshaFurigana = GetNValue(txtHeadDaiFuri)
            .NDaihyoshaFuriganaKbn = txtHeadDaiFuri.IsOverWrite
            '　経理責任者の氏名
            .NKeiriSekininshaName = GetNValue(txtHeadKeiriName)
            .NKeiriSekininshaNameKbn = txtHeadKeiriName.IsOverWrite
            '　経理責任者のフリガナ
            .NKeiriSekininshaFurigana = GetNValue(txtKeiriSekininshaFurigana)
            ' This flag goes to KeiriSekininshaFuriganaKbn, which lacks the N prefix that the
            ' neighbouring flag columns use, so a search by the N pattern will not find it.
            .KeiriSekininshaFuriganaKbn = txtKeiriSekininshaFurigana.IsOverWrite
            '　主な事業目的
            .NJigyoShumoku = GetNValue(txtHeadShumoku)
            .NJigyoShumokuKbn = txtHeadShumoku.IsOverWrite
            '　期末資本金
            If ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count > 0 Then
                ' Capital at period end is stored in the first local basic info row, not in the
                ' HtsC06Sono2 row. With no local row, both the value and its flag are skipped.
                With ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0)
                    .NKimatsuShihonto = GetNValue(txtKimatsuShihonto)
                    ' Like the accountant furigana flag, this column has no N prefix.
                    .KimatsuShihontoKbn = txtKimatsuShihonto.IsOverWrite
                End With
            End If

            '　課税所得金額
            .NKazeiHojinZei = GetNValue(txtKazeiHojinZei)
            '　分割課税所得金額
            .NBunkatsuKazeiGaku = GetNValue(txtBunkatsuKazeiGaku)
            '　法人税割税額（額）
            .NHojinZeiwariRitsu = GetNValue(txtHojinZeiwariRitsu)
            ' The rate and its flag are stored together. The neighbouring base and amount fields
            ' in this block carry no flag.
            .NHojinZeiwariRitsuKbn = txtHojinZeiwariRitsu.IsOverWrite
            '　法人税割税額（額）
            .NHojinZeiwariGaku = GetNValue(txtHojinZeiwariGaku)
            '　特定寄附金額
            .NTokuteiKifuKojoGaku = GetNValue(txtTokuteiKifuKojoGaku)
            '　外国関係法人に係る控除額
            .NForeignShotokuKojoGaku = GetNValue(txtForeignShotokuKojoGaku)
            '　(控除所）法人税額 税率
            .NForeignHojinKojoGaku = GetNValue(txtForeignHojinKojoGaku)
            .NForeignHojinKojoGakuKbn = txtForeignHojinKojoGaku.IsOverWrite
            '　（控除所）法人税額
            .NKasoKeiriHojinZeiwariKojoGaku = GetNValue(txtKasoKeiriHojinZeiwariKojoGaku)
            '　（差引）法人税額
            .NSashihikiHojinZeiwariGaku = GetNValue(txtSashihikiHojinZeiwariGaku)

            '　確定（法人税割額（基準法人税額割額）
            If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo IsNot Nothing AndAlso "0".Equals(hojinKbn) Then
                ' With HojinKbn "0" (and the basic info table present) or "4", the interim
                ' corporation-tax portion is written. For any other value, such as "1", the column
                ' keeps its previous content.
                .NKakuteiToukiHojinZeiwariChukanGaku = GetNValue(txtKakuteiToukiHojinZeiwariChukanGaku)
            ElseIf "4".Equals(hojinKbn) Then
                ' This branch writes exactly what the "0" branch writes. The only difference
                ' between them is the Nothing check on the basic info table.
                .NKakuteiToukiHojinZeiwariChukanGaku = GetNValue(txtKakuteiToukiHojinZeiwariChukanGaku)
            End If

            '　確定（法人税割額（基準法人税額割額）
            If "1".Equals(chohyoHandankbn) Then
                ' Written only when ShinkokuKbn is "1". Otherwise the stored final amount is left
                ' as it was.
                .NKakuteiToukiHojinZeiwariGaku = GetNValue(txtKakuteiToukiHojinZeiwariGaku)
            End If

            '　（差引）法人税額－帳票９・５－⑳
            .NSozeiHojinZeiwariKojoGaku = GetNValue(txtSozeiHojinZeiwariKojoGaku)
            ' The payable corporation-tax portion is written whatever the HojinKbn or ShinkokuKbn.
            .NNofuHojinZeiwariGaku = GetNValue(txtNofuHojinZeiwariGaku)
            '         * 均等割　事務所等の数
            .NKintowariJimushoTsuki = GetNValue(txtKintowariJimushoTsuki)
            '　均等割額（年額）
            .NKintowariNenGaku = GetNValue(txtKintowariNenGaku)
            .NKintowariNenGakuKbn = txtKintowariNenGaku.IsOverWrite

            '　均等割額（年額・均等割額）
            .NKintowariNenKintowariGaku = GetNValue(txtKintowariNenKintowariGaku)
            .NKintowariNenKintowariGakuKbn = txtKintowariNenKintowariGaku.IsOverWrite

            '　確定（均等割額（年・月）
            If (ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo IsNot Nothing) AndAlso "0".Equals(hojinKbn) Then
                ' Same HojinKbn gating as the interim corporation-tax portion: "0" with the table
                ' present, or "4". Any other value leaves the column untouched.
                .NKintowariKakuteiKintowariChukanGaku = GetNValue(txtKintowariKakuteiKintowariChukanGaku)
            ElseIf "4".Equals(hojinKbn) Then
                .NKintowariKakuteiKintowariChukanGaku = GetNValue(txtKintowariKakuteiKintowariChukanGaku)
            End If

            '　差引（確定・均等割額）＋２－３
            If "1".Equals(chohyoHandankbn) Then
                ' Same ShinkokuKbn "1" gating as the final corporation-tax portion above.
                .NKintowariKakuteiKintowariGaku = GetNValue(txtKintowariKakuteiKintowariGaku)
            End If

            '　差引（納付・均等割額）
            .NKintowariNofuKintowariGaku = GetNValue(txtKintowariNofuKintowariGaku)

            '　納付（道府県民税額）
            .NNofuDofukenminZei = GetNValue(txtNofuDofukenminZei)
            ' The payable prefectural tax carries a flag, while the planned and net amounts that
            ' follow do not.
            .NNofuDofukenminZeiKbn = txtNofuDofukenminZei.IsOverWrite

            '　未納付（道府県民税額）
            .NMikomiNofuZei = GetNValue(txtMikomiNofuZei)

            '　（差引）道府県民税額
            .NSashihikiDofukenminZei = GetNValue(txtSashihikiDofukenminZei)

            '　東京都特別区切額控除後の法人都民税額（課税標準額）
            .NTokyoSpecialKazeiGaku = GetNValue(txtTokyoSpecialKazeiGaku)

            '　東京都特別区切額控除後の法人都民税額（税率）
            .NTokyoSpecialKazeiRitsu = GetNValue(txtTokyoSpecialKazeiRitsu)
            ' The special-ward rate keeps its flag. The base and tax amounts around it are stored
            ' plainly.
            .NTokyoSpecialKazeiRitsuKbn = txtTokyoSpecialKazeiRitsu.IsOverWrite

            '　東京都特別区切額控除後の法人都民税額
            .NTokyoSpecialKazeiZei = GetNValue(txtTokyoSpecialKazeiZei)

            '　市町村民が納める法人税割額（課税標準額）
            .NTokyoshichosonKazeiGaku = GetNValue(txtTokyoshichosonKazeiGaku)

            '　市町村民が納める法人税割額（税率）
            .NTokyoshichosonlKazeiRitsu = GetNValue(txtTokyoshichosonlKazeiRitsu)
            ' The field names keep the spelling "Tokyoshichosonl" on both the control and the
            ' column. The two must match for the value to travel.
            .NTokyoshichosonlKazeiRitsuKbn = txtTokyoshichosonlKazeiRitsu.IsOverWrite

            '　市町村民が納める法人税割額（課税標準額）
            .NTokyoshichosonlKazeiZei = GetNValue(txtTokyoshichosonlKazeiZei)

            '　所得割額　課税標準額 Ｄ①所得割
            .ND1ShotokuwariSogakuKazeiGaku = GetNValue(txtD1ShotokuwariSogakuKazeiGaku)
            '　所得割額　軽減対象の内訳（課税標準額）
            .ND1Shotokuwari400UnderKazeiGaku = GetNValue(txtD1Shotokuwari400UnderKazeiGaku)
            '　所得割額　軽減対象の内訳（税率）
            .ND1Shotokuwari400UnderZeiRitsu = GetNValue(txtD1Shotokuwari400UnderZeiRitsu)
            ' In each D1 breakdown below (under 400, under 800, over 800, totals, Fukakachi,
            ' Shihon), only the rate column gets an IsOverWrite flag. Base and tax amounts have
            ' none.
            .ND1Shotokuwari400UnderZeiRitsuKbn = txtD1Shotokuwari400UnderZeiRitsu.IsOverWrite
            '　所得割額　軽減対象の内訳（税額）
            .ND1Shotokuwari400UnderZeiGaku = GetNValue(txtD1Shotokuwari400UnderZeiGaku)
            '　所得割額　第17条の66第4項の規定に適用される部分の内訳（課税標準額）
            .ND1Shotokuwari800UnderKazeiGaku = GetNValue(txtD1Shotokuwari800UnderKazeiGaku)
            '　所得割額　第17条の66第4項の規定に適用される部分の内訳（税率）
            .ND1Shotokuwari800UnderZeiRitsu = GetNValue(txtD1Shotokuwari800UnderZeiRitsu)
            .ND1Shotokuwari800UnderZeiRitsuKbn = txtD1Shotokuwari800UnderZeiRitsu.IsOverWrite
            '　所得割額　第17条の66第4項の規定に適用される部分の内訳（税額）
            .ND1Shotokuwari800UnderZeiGaku = GetNValue(txtD1Shotokuwari800UnderZeiGaku)
            '　所得割額　その他（課税標準額）
            .ND1Shotokuwari800OverKazeiGaku = GetNValue(txtD1Shotokuwari800OverKazeiGaku)
            '　所得割額　その他（税率）
            .ND1Shotokuwari800OverZeiRitsu = GetNValue(txtD1Shotokuwari800OverZeiRitsu)
            .ND1Shotokuwari800OverZeiRitsuKbn = txtD1Shotokuwari800OverZeiRitsu.IsOverWrite
            '　所得割額　その他（税額）
            .ND1Shotokuwari800OverZeiGaku = GetNValue(txtD1Shotokuwari800OverZeiGaku)
            '　所得割  課税標準額合計－D①所得割  
            .ND1ShotokuwariKazeiTotalGaku = GetNValue(txtD1ShotokuwariKazeiTotalGaku)
            '　所得割  税額合計－D①所得割
            .ND1ShotokuwariZeiTotal = GetNValue(txtD1ShotokuwariZeiTotal)
            '　所得割  課税標準額（差引）－D①所得割
            .ND1ShotokuwariKeigenKazeiGaku = GetNValue(txtD1ShotokuwariKeigenKazeiGaku)
            '　所得割  税率（差引）－D①所得割
            .ND1ShotokuwariKeigenZeiRitsu = GetNValue(txtD1ShotokuwariKeigenZeiRitsu)
            .ND1ShotokuwariKeigenZeiRitsuKbn = txtD1ShotokuwariKeigenZeiRitsu.IsOverWrite
            '　所得割  税額（差引）－D①所得割
            .ND1ShotokuwariKeigenZeiGaku = GetNValue(txtD1ShotokuwariKeigenZeiGaku)
            '　所得割　超過税率の内訳　課税標準額（差引）－D①所得割 
            .ND1FukakachiSogaku = GetNValue(txtD1FukakachiSogaku)
            '　所得割  超過税率の内訳 軽減対象－Ｄ①所得割 
            .ND1FukakachiKazeiGaku = GetNValue(txtD1FukakachiKazeiGaku)
            '　所得割  超過税率の内訳 軽減対象 税率－D①所得割
            .ND1FukakachiZeiRitsu = GetNValue(txtD1FukakachiZeiRitsu)
            .ND1FukakachiZeiRitsuKbn = txtD1FukakachiZeiRitsu.IsOverWrite
            '　所得割  超過税率の内訳 軽減対象 税額－D①所得割 

            .ND1FukakachiZeiGaku = GetNValue(txtD1FukakachiZeiGaku)
            '　所得割  超過税率の内訳　その他－Ｄ①所得割 
            .ND1ShihonSogaku = GetNValue(txtD1ShihonSogaku)
            '  　所得割  超過税率の内訳 その他 課税標準額－Ｄ①所得割 
            .ND1ShihonKazeiGaku = GetNValue(txtD1ShihonKazeiGaku)
            '　所得割  超過税率の内訳  その他 課税標準額 税率 －Ｄ①所得割 
            .ND1ShihonZeiRitsu = GetNValue(txtD1ShihonZeiRitsu)
            .ND1ShihonZeiRitsuKbn = txtD1ShihonZeiRitsu.IsOverWrite
            '　所得割  超過税率の内訳  その他 課税標準額 税額－Ｄ①所得割
            .ND1ShihonZeiGaku = GetNValue(txtD1ShihonZeiGaku)

            '　所得割額　課税標準額－Ｄ③所得割 
            .ND3ShotokuwariSogaku = GetNValue(txtD3ShotokuwariSogaku)
            '　所得割額　課税標準額－Ｄ③所得割 
            .ND3ShotokuwariKazeiGaku = GetNValue(txtD3ShotokuwariKazeiGaku)
            '　所得割額　課税標準額－Ｄ①所得割 
            .ND3ShotokuwariZeiRitsu = GetNValue(txtD3ShotokuwariZeiRitsu)
            ' The D3 block repeats the D1 layout: total base, base, rate plus flag, tax amount,
            ' first for Shotokuwari and then for Fukakachi and Shihon.
            .ND3ShotokuwariZeiRitsuKbn = txtD3ShotokuwariZeiRitsu.IsOverWrite
            '　所得割  超過税率の内訳 超過税率対象 税額 －Ｄ③所得割 
            .ND3ShotokuwariZeiGaku = GetNValue(txtD3ShotokuwariZeiGaku)
            '　超過税率対象 　課税標準額－Ｄ③所得割 
            .ND3FukakachiSogaku = GetNValue(txtD3FukakachiSogaku)
            '　超過税率対象 　課税標準額　軽減対象－Ｄ③所得割 
            .ND3FukakachiKazeiGaku = GetNValue(txtD3FukakachiKazeiGaku)
            '　超過税率対象 　軽減対象　税率－Ｄ③所得割 
            .ND3FukakachiZeiRitsu = GetNValue(txtD3FukakachiZeiRitsu)
            .ND3FukakachiZeiRitsuKbn = txtD3FukakachiZeiRitsu.IsOverWrite
            '　超過税率対象 　軽減対象　税額－Ｄ③所得割 
            .ND3FukakachiZeiGaku = GetNValue(txtD3FukakachiZeiGaku)
            '　超過税率対象 　課税標準額－Ｄ③所得割 
            .ND3ShihonSogaku = GetNValue(txtD3ShihonSogaku)
            '　超過税率対象 　課税標準額－Ｄ③所得割 
            .ND3ShihonKazeiGaku = GetNValue(txtD3ShihonKazeiGaku)
            '　超過税率対象 　課税標準額　軽減対象　税率－Ｄ③所得割 
            .ND3ShihonZeiRitsu = GetNValue(txtD3ShihonZeiRitsu)
            .ND3ShihonZeiRitsuKbn = txtD3ShihonZeiRitsu.IsOverWrite
            '　超過税率対象 　課税標準額　軽減対象　税額－Ｄ③所得割 
            .ND3ShihonZeiGaku = GetNValue(txtD3ShihonZeiGaku)
            '　収入割額　課税標準額－Ｄ④収入割 
            .ND3ShunyuSogaku = GetNValue(txtD3ShunyuSogaku)
            '　収入割額　課税標準額－Ｄ④収入割 
            .ND3ShunyuKazeiGaku = GetNValue(txtD3ShunyuKazeiGaku)
            '　収入割額　税率－Ｄ④収入割
            .ND3ShunyuZeiRitsu = GetNValue(txtD3ShunyuZeiRitsu)
            ' The revenue-based breakdown is stored in D3-prefixed columns as well, with its rate
            ' again the only flagged field.
            .ND3ShunyuZeiRitsuKbn = txtD3ShunyuZeiRitsu.IsOverWrite
            '　収入割額　税額－Ｄ④収入割 
            .ND3ShunyuZeiGaku = GetNValue(txtD3ShunyuZeiGaku)
            '  事業税額　（計）－Ｄ⑤－③－５
            .NJigyoZeiTotal = GetNValue(txtJigyoZeiTotal)
            '  事業税額　特定寄附金額－Ｄ⑤－③－５
            .NJigyoTokuteiKifuKojoGaku = GetNValue(txtJigyoTokuteiKifuKojoGaku)
            '  事業税額　（控除後）計－Ｄ⑤－③－５
            .NKasoKeiriJigyoZeiKojoGaku = GetNValue(ProvisionalBusinessTaxDeductionAmountText)
            '   事業税額　（差引）計－Ｄ⑥－③－５
            .NSashihikiJigyoZeiGaku = GetNValue(DeductibleBusinessTaxAmountInput)

            '   事業税額　（差引）確定 (中間)(計)－Ｄ⑥－３－６
            If (ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo IsNot Nothing AndAlso "0".Equals(hojinKbn)) OrElse "4".Equals(hojinKbn) Then
                '   事業税額　（差引）確定 (中間)(計)－Ｄ
                If "1".Equals(chohyoHandankbn) Then
                    ' Reached for HojinKbn "0" (table present) or "4". The OrElse binds outside
                    ' the parentheses, so "4" enters even when the table check would fail. With
                    ' ShinkokuKbn "1" only the amount is written, and no flag.
                    .NKakuteiToukiJigyoZeiChukanGaku = GetNValue(txtKakuteiToukiJigyoZeiChukanGaku)
                Else
                    .NKakuteiToukiJigyoZeiChukanGaku = GetNValue(txtKakuteiToukiJigyoZeiChukanGaku)
                    ' This flag from the interim control is written into
                    ' NKakuteiToukiJigyoZeiGakuKbn, the same column the final amount's flag uses
                    ' below. With ShinkokuKbn not "1", this value is the one that stays.
                    .NKakuteiToukiJigyoZeiGakuKbn = txtKakuteiToukiJigyoZeiChukanGaku.IsOverWrite
                End If

            End If

            ' The condition repeats the one above and decides how the final business tax is
            ' stored.
            If (ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo IsNot Nothing AndAlso "0".Equals(hojinKbn)) OrElse "4".Equals(hojinKbn) Then
                '   事業税額　（差引）確定 (記載を省略した道府県がある場合の計)－Ｄ⑧－３－７
                If "1".Equals(chohyoHandankbn) Then
                    .NKakuteiToukiJigyoZeiGaku = GetNValue(txtKakuteiToukiJigyoZeiGaku)
                    ' With ShinkokuKbn "1", this overwrites the shared flag column with the final
                    ' control's state.
                    .NKakuteiToukiJigyoZeiGakuKbn = txtKakuteiToukiJigyoZeiGaku.IsOverWrite
                End If
            Else
                ' For any HojinKbn other than "0" or "4", the final amount is written without a
                ' flag and regardless of ShinkokuKbn. With "0" or "4" and ShinkokuKbn not "1", the
                ' final amount is not written at all.
                .NKakuteiToukiJigyoZeiGaku = GetNValue(txtKakuteiToukiJigyoZeiGaku)
            End If


            '標準でも追加で入力
            .ND1ChukanShotokuwariGaku = GetNValue(txtD1ChukanShotokuwariGaku)
            ' The interim amounts for every D1 and D3 breakdown are written unconditionally,
            ' unlike the gated totals above.
            .ND1ChukanFukakachiGaku = GetNValue(txtD1ChukanFukakachiGaku)
            .ND1ChukanShihonGaku = GetNValue(txtD1ChukanShihonGaku)
            .ND3ChukanShotokuwariGaku = GetNValue(txtD3ChukanShotokuwariGaku)
            .ND3ChukanFukakachiGaku = GetNValue(txtD3ChukanFukakachiGaku)
            .ND3ChukanShihonGaku = GetNValue(txtD3ChukanShihonGaku)
            .ND3ChukanShunyuGaku = GetNValue(txtD3ChukanShunyuGaku)


            '  　（差引）事業税額
            .NSozeiJigyoZeiKojoGaku = GetNValue(TaxBusinessTaxDeductionInput)
            '　事業税額　（納付・基準法人税額（額）
            .NNofuJigyoZeiGaku = GetNValue(txtNofuJigyoZeiGaku)
            ' Each per-breakdown payment amount below is stored with its own IsOverWrite flag, one
            ' pair per line.
            .ND1NofuJigyoZeiShotokuwariGaku = GetNValue(txtD1NofuJigyoZeiShotokuwariGaku)
            .ND1NofuJigyoZeiShotokuwariGakuKbn = txtD1NofuJigyoZeiShotokuwariGaku.IsOverWrite
            '　所得割　超過税率の内訳　（納付額）－Ｄ①所得割 
            .ND1NofuJigyoZeiFukakachiGaku = GetNValue(txtD1NofuJigyoZeiFukakachiGaku)
            .ND1NofuJigyoZeiFukakachiGakuKbn = txtD1NofuJigyoZeiFukakachiGaku.IsOverWrite
            '　所得割　その他（納付額）－Ｄ①所得割 
            .ND1NofuJigyoZeiShihonGaku = GetNValue(txtD1NofuJigyoZeiShihonGaku)
            .ND1NofuJigyoZeiShihonGakuKbn = txtD1NofuJigyoZeiShihonGaku.IsOverWrite
            '　所得割　控除後納付額－Ｄ③所得割
            .ND3NofuJigyoZeiShotokuwariGaku = GetNValue(txtD3NofuJigyoZeiShotokuwariGaku)
            .ND3NofuJigyoZeiShotokuwariGakuKbn = txtD3NofuJigyoZeiShotokuwariGaku.IsOverWrite
            '　超過税率対象　納付額－Ｄ③所得割
            .ND3NofuJigyoZeiFukakachiGaku = GetNValue(txtD3NofuJigyoZeiFukakachiGaku)
            .ND3NofuJigyoZeiFukakachiGakuKbn = txtD3NofuJigyoZeiFukakachiGaku.IsOverWrite
            '　超過税率対象　その他－Ｄ③所得割
            .ND3NofuJigyoZeiShihonGaku = GetNValue(txtD3NofuJigyoZeiShihonGaku)
            .ND3NofuJigyoZeiShihonGakuKbn = txtD3NofuJigyoZeiShihonGaku.IsOverWrite
            '　　収入割　納付額　－Ｄ④収入割
            .ND3NofuJigyoZeiShunyuGaku = GetNValue(txtD3NofuJigyoZeiShunyuGaku)
            ' The revenue-based payment is the last flagged breakdown. The planned and net totals
            ' that follow are stored without flags.
            .ND3NofuJigyoZeiShunyuGakuKbn = txtD3NofuJigyoZeiShunyuGaku.IsOverWrite
            '　事業税額　（納付）予定分 計－Ｄ⑨－３－８
            .NNofuJigyoZeiMikomiGaku = GetNValue(txtNofuJigyoZeiMikomiGaku)

            '　事業税額　（差引）税額（Ｄ○－１４－３－（８＋１２＋１６＋２０））
            .NSashihikiJigyoZei = GetNValue(txtSashihikiJigyoZei)

            '　所得割　課税標準額
            .NShotokuwariKazei = GetNValue(txtShotokuwariKazei)
            '　所得割　税率
            .NShotokuwariZeiritsu = GetNValue(txtShotokuwariZeiritsu)
            ' The standard income-based rate keeps its flag. The base and tax amounts are stored
            ' without one.
            .NShotokuwariZeiritsuKbn = txtShotokuwariZeiritsu.IsOverWrite
            '　所得割　税額
            .NShotokuwariZeigaku = GetNValue(txtShotokuwariZeigaku)
            '　収入割額　課税標準額
            .NShunyuwariKazei = GetNValue(txtShunyuwariKazei)
            '　収入割額　税率
            .NShunyuwariZeiritsu = GetNValue(txtShunyuwariZeiritsu)
            ' The revenue-based rate follows the same pattern: only the rate is flagged.
            .NShunyuwariZeiritsuKbn = txtShunyuwariZeiritsu.IsOverWrite
            '　収入割額　税額
            .NShunyuwariZeigaku = GetNValue(txtShunyuwariZeigaku)
            '　（差引）地方法人特別税額(Ｄ１－２－５ - D12+D16+d20)
            .NTotalChihohojin = GetNValue(txtTotalChihohoujin)
            '　課税標準になる所得割の額
            .NKasokeiriKojogaku = GetNValue(txtKasoukeiriKojogaku)
            '　課税標準になる収入割の額
            .NSashihikiTokubetsuZeiGaku = GetNValue(txtSashihikiTokubetsuZeiGaku)
            '　（差引）中間申告分の地方法人特別税
            .NTokiChihohojinUp = GetNValue(txtTokiChihohojinUp)
            '       * ⑭（課税標準になる所得割額）×4.4％
            .NTokiChihohojin = GetNValue(txtToukiChihohoujin)
            '       * ①所得割額：課税標準額（公表）×1/2
            .NSozeiJoyakuKojogaku = GetNValue(txtSozeiJoyakuKoujogaku)
            '       * ②収入割額：課税標準額（公表）×1/2
            .NNofusubekiTokubetsuzeigaku = GetNValue(txtNofusubekiTokubetsuzeigaku)
            '　納付　②-②
            .NMikomiNofuGaku = GetNValue(txtMikomiNofuGaku)
            '　（差引）「地方法人特別税」法人税割額
            .NSashihiki = GetNValue(txtSashihiki)

            '　納付　予定分（差引）通期分　④－２２－④
            .NChoshuYuyoZeiGaku = GetNValue(txtChoshuYuyoZeiGaku)
            ' Only the refund/interim payment amount in this group has a flag. The postponed
            ' amount just above does not.
            .NKanpuchukanNofuGaku = GetNValue(txtKanpuchukanNofuGaku)
            .NKanpuchukanNofuGakuKbn = txtKanpuchukanNofuGaku.IsOverWrite

            '　税額の納付につき頂託を受ける金融機関等　名称
            .NKampuKinyuBankName = GetNValue(txtKampuKinyuBankName)
            ' Each of the four bank details (name, branch, deposit type, account number) is stored
            ' as a value plus IsOverWrite flag.
            .NKampuKinyuBankNameKbn = txtKampuKinyuBankName.IsOverWrite
            '　税額の納付につき頂託を受ける金融機関等　支店等の名称
            .NKampuKinyuShitenName = GetNValue(txtKampuKinyuShitenName)
            .NKampuKinyuShitenNameKbn = txtKampuKinyuShitenName.IsOverWrite
            '　税額の納付につき頂託を受ける金融機関等　預金の種類
            .NKampuKinyuYokinName = GetNValue(txtKampuKinyuYokinName)
            .NKampuKinyuYokinNameKbn = txtKampuKinyuYokinName.IsOverWrite
            '　税額の納付につき頂託を受ける金融機関等　口座番号
            .NKampuKinyuKozaNumber = GetNValue(txtKampuKinyuKozaNumber)
            .NKampuKinyuKozaNumberKbn = txtKampuKinyuKozaNumber.IsOverWrite
            '　予備　特殊事情に係る事項
            .NYokukiChukanShinkokuYouhi = "1".Equals(cboYokuChukan.SelectedItem.Value)
            ' The line above stores True only when the selected item's value equals the string
            ' "1". Any other value, for example "0", stores False.
            .NYokukiChukanShinkokuYouhiKbn = cboYokuChukan.IsOverWrite

            ' The settlement date and the following date go to the first B010 common row. If that
            ' table is empty, both are skipped and nothing else is affected.
            If 0 < ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common.Count Then
                ' Inside this block, the second date is taken from DBValue instead of going
                ' through GetNValue, so it is stored in the form the control itself reports.
                With ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0)

                    '　決算の確定年月日
                    .NKessanKakuteiDate = GetNValue(txtKakuteiDate)
                    '　帳簿書類の備考の保存場所
                    .NZanyoZaisamBumpaiDate = txtZanyoZaisamBumpaiDate.DBValue

                End With
            End If

            '　管轄税務署名
            .NHtsJimushoName = GetNValue(txtJimushoName)
            ' The tax office name for this form is kept with its flag, separately from the
            ' submission destination name set earlier.
            .NHtsJimushoNameKbn = txtJimushoName.IsOverWrite
            '　関与税理士の事務所の名称
            .NKanyoZeirishiName = GetNValue(txtZeirishiName)
            .NKanyoZeirishiNameKbn = txtZeirishiName.IsOverWrite
            '　関与税理士の電話番号
            .NKanyoZeirishiTel = txtZeirishiTel.DBValue
            ' The telephone above also comes from DBValue rather than GetNValue, and its flag is
            ' stored last, completing the pairs for the tax accountant.
            .NKanyoZeirishiTelKbn = txtZeirishiTel.IsOverWrite
        End With

    End Sub


End Class
