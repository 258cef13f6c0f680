' Copies what the user has entered on the form's header and body controls into typed dataset rows,
' doing no arithmetic of its own. Most of the work goes to the M_HtsC06 row at index
' nowToDoFuKen.editRow. Afterwards the first row of the B010 common table and the first row of the
' chiho basic-info table are updated, each only if its table has a row. Text and amount controls
' pass through HtsCommon.GetNValue, and each "Kbn" field takes the matching control's IsOverWrite
' flag. Near the end, two codes read from the first basic-info row decide which of the paired a/b
' controls feed the settlement fields.
Imports GrapeCity.Win.MultiRow
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.WorkBook
Imports GrapeCity.Win.Interface
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025.ShinkokushoData
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library
Imports Gsk.Data

''' <summary>
''' 申告フォーム（法人税別表６（二）付表）
''' </summary>
Partial Public Class frmHtsC06_Old
    Inherits frmHtsTreePageBase


#Region "法人税別表６（二）付表[C06]固有の処理"

#End Region

#Region "画面データ取得"

    ''' <summary>
    ''' 画面データ取得（法人税別表６[C06]）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataB06()

#Region "入力データをDataSetに格納"
        '----------------------------------------------
        '入力データをDataSetに格納
        '----------------------------------------------
        Dim strJigyoKbn As String
        ' The two code variables are filled from the first basic-info row further down, and only
        ' the branches at the end of the With block read them.
        Dim strNendoKbn As String
        ' Holds the raw tax office text so its Shift_JIS byte length can be checked before it is
        ' stored.
        Dim strWork As String
        ' ヘッダにバインドされている表示用データを取得
        With ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow)
            ' An item must be selected in the combo box. With no selection, SelectedItem is
            ' Nothing and reading Value throws.
            .NChohyoSakuseiAutoHandanKbn = CType(cboChohyoSakuseiAutoHandanKbn.SelectedItem, ListItemBase).Value
            ' Every assignment in this With block writes to the single M_HtsC06 row at
            ' nowToDoFuKen.editRow, so that index must already point at an existing row.
            .NSeiriNumber = HtsCommon.GetNValue(Me.txtHeadSeiri)
            .NJimushoNumber = HtsCommon.GetNValue(Me.txtHeadJimusho)
            .NHojinNumber = HtsCommon.GetNValue(Me.txtHeadHojinNumber)
            .NShinokuKbn = HtsCommon.GetNValue(Me.txtHeadShinkokuKbn)

            ' 税務署名文字列の１文字目から30バイトに収まる区画を取り出す
            strWork = Me.txtHeadZeiJimusho.Text
            ' Shift_JIS is used so the limit counts bytes, where a full-width character takes
            ' two. Counting characters would let full-width names exceed the field.
            ' A tax office name longer than 30 Shift_JIS bytes is cut to the whole characters
            ' that fit in 30 bytes.
            ' For example, 20 full-width characters take 40 bytes, so 15 characters are kept.
            ' The cut value is stored as-is, without going through GetNValue.
            If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(strWork) > 30 Then
                .NTeishutsuKenzeiName = Jalnorex.Pap05.Framework.Library.Strings.MidB(strWork, 1, 30)
            Else
                .NTeishutsuKenzeiName = HtsCommon.GetNValue(Me.txtHeadZeiJimusho)
            End If

            ' In Visual Basic, comparing with "" using "=" is also true for Nothing. So a missing
            ' code and an empty code both mark the column as null, instead of storing an empty
            ' string.
            If selectedTeishutsusaki.chihoKokyoCode = "" Then
                .SetEltaxChihoKokyoCodeNull()
            Else
                .NEltaxChihoKokyoCode = selectedTeishutsusaki.chihoKokyoCode
            End If

            ' The tax office code follows the same rule as the local authority code, but
            ' independently of it. One column can therefore be null while the other holds a value.
            If selectedTeishutsusaki.zeimuJimushoCode = "" Then
                .SetEltaxZeimuJimushoCodeNull()
            Else
                .NEltaxZeimuJimushoCode = selectedTeishutsusaki.zeimuJimushoCode
            End If

            .NShitenAddress = HtsCommon.GetNValue(Me.txtHeadAddress1)
            ' Each text field is paired with a Kbn field that takes the source control's
            ' IsOverWrite flag directly, without going through GetNValue.
            .NShitenAddressKbn = txtHeadAddress1.IsOverWrite

            .NHontenAddress = HtsCommon.GetNValue(Me.txtHeadAddress2)
            .NHontenAddressKbn = txtHeadAddress2.IsOverWrite

            .NHojinFurigana = HtsCommon.GetNValue(Me.txtHeadHojinFuri)
            .NHojinFuriganaKbn = txtHeadHojinFuri.IsOverWrite
            .NHojinName = HtsCommon.GetNValue(Me.txtHeadHojin)
            .NHojinNameKbn = txtHeadHojin.IsOverWrite

            .NDaihyoshaName = HtsCommon.GetNValue(Me.txtHeadDaiName)
            .NDaihyoshaNameKbn = txtHeadDaiName.IsOverWrite
            .NDaihyoshaFurigana = HtsCommon.GetNValue(Me.txtHeadDaiFuri)
            .NDaihyoshaFuriganaKbn = txtHeadDaiFuri.IsOverWrite
            .NJigyoShumoku = HtsCommon.GetNValue(Me.txtHeadShumoku)
            .NJigyoShumokuKbn = txtHeadShumoku.IsOverWrite
            .NKeiriSekininshaName = HtsCommon.GetNValue(Me.txtHeadKeiriName)
            .NKeiriSekininshaNameKbn = txtHeadKeiriName.IsOverWrite
            .NKeiriSekininshaFurigana = HtsCommon.GetNValue(Me.txtKeiriSekininshaFurigana)
            .KeiriSekininshaFuriganaKbn = txtKeiriSekininshaFurigana.IsOverWrite

            ' The flags for these two amounts are stored here. Their values are written further
            ' down from the same two controls, and then written again later from those same
            ' controls, so the later writes leave the stored values unchanged.
            .NNofuDofukenminZeiKbn = txtKingaku21.IsOverWrite
            .NKanpuchukanNofuGakuKbn = txtKanpuchukanNofuGaku.IsOverWrite

            '法人税額控除超過額の算定に関する明細書（別表６(二)付表）[C06] 【上段】 
            .NNofuDofukenminZei = HtsCommon.GetNValue(Me.txtKingaku21)
            .NKanpuchukanNofuGaku = HtsCommon.GetNValue(Me.txtKanpuchukanNofuGaku)
            ' Each bracket row stores its taxable base, rate and tax from three separate controls.
            ' The tax is whatever the control shows; it is not recomputed here from base times
            ' rate.
            .NShotokuwariSogakuKazeiGaku = HtsCommon.GetNValue(Me.txtKazeiKin33)
            .NShotokuwari400UnderKazeiGaku = HtsCommon.GetNValue(Me.txtKazeiKin34)
            ' Within these bracket rows only the rate has a Kbn field. The base and tax amounts
            ' carry no override flag.
            .NShotokuwari400UnderZeiRitsu = HtsCommon.GetNValue(Me.txtZeiritsu34)
            .NShotokuwari400UnderZeiRitsuKbn = txtZeiritsu34.IsOverWrite
            .NShotokuwari400UnderZeiGaku = HtsCommon.GetNValue(Me.txtZeigaku34)
            .NShotokuwari800UnderKazeiGaku = HtsCommon.GetNValue(Me.txtKazeiKin35)
            .NShotokuwari800UnderZeiRitsu = HtsCommon.GetNValue(Me.txtZeiritsu35)
            .NShotokuwari800UnderZeiRitsuKbn = txtZeiritsu35.IsOverWrite
            .NShotokuwari800UnderZeiGaku = HtsCommon.GetNValue(Me.txtZeigaku35)
            .NShotokuwari800OverKazeiGaku = HtsCommon.GetNValue(Me.txtKazeiKin36)
            .NShotokuwari800OverZeiRitsu = HtsCommon.GetNValue(Me.txtZeiritsu36)
            .NShotokuwari800OverZeiRitsuKbn = txtZeiritsu36.IsOverWrite
            .NShotokuwari800OverZeiGaku = HtsCommon.GetNValue(Me.txtZeigaku36)
            .NShotokuwariKazeiTotalGaku = HtsCommon.GetNValue(Me.txtKazeiKin37)
            .NShotokuwariZeiTotal = HtsCommon.GetNValue(Me.txtZeigaku37)

            '法人税額控除超過額の算定に関する明細書（別表６(二)付表）[C06] 【下段】 
            .NShotokuwariKeigenKazeiGaku = HtsCommon.GetNValue(Me.txtKazeiKin38)
            .NShotokuwariKeigenZeiRitsu = HtsCommon.GetNValue(Me.txtZeiritsu38)
            .NShotokuwariKeigenZeiRitsuKbn = txtZeiritsu38.IsOverWrite
            .NShotokuwariKeigenZeiGaku = HtsCommon.GetNValue(Me.txtZeigaku38)
            .NFukakachiSogaku = HtsCommon.GetNValue(Me.txtKazeiKin39)
            .NFukakachiKazeiGaku = HtsCommon.GetNValue(Me.txtKazeiKin40)
            .NFukakachiZeiRitsu = HtsCommon.GetNValue(Me.txtZeiritsu40)
            .NFukakachiZeiRitsuKbn = txtZeiritsu40.IsOverWrite
            .NFukakachiZeiGaku = HtsCommon.GetNValue(Me.txtZeigaku40)
            .NShihonSogaku = HtsCommon.GetNValue(Me.txtKazeiKin41)
            .NShihonKazeiGaku = HtsCommon.GetNValue(Me.txtKazeiKin42)
            .NShihonZeiRitsu = HtsCommon.GetNValue(Me.txtZeiritsu42)
            .NShihonZeiRitsuKbn = txtZeiritsu42.IsOverWrite
            .NShihonZeiGaku = HtsCommon.GetNValue(Me.txtZeigaku42)
            ' Row 44 stores base, rate and tax like the rows above it, but with no Kbn field for
            ' its rate.
            .NShunyuKazeiGaku = HtsCommon.GetNValue(Me.txtKazeiKin44)
            .NShunyuZeiRitsu = HtsCommon.GetNValue(Me.txtZeiritsu44)
            .NShunyuZeiGaku = HtsCommon.GetNValue(Me.txtZeigaku44)

            '所得安分法人税額【Ｇ列】
            .NJigyoTokuteiKifuKojoGaku = HtsCommon.GetNValue(Me.txtJigyoTokuteiKifuKojoGaku)
            ' The target fields are filled from controls whose numeric suffixes (46, 48, 49, 53,
            ' 54) do not run in sequence, so the field-to-control pairing has to be read line by
            ' line.
            .NKasoKeiriJigyoZeiKojoGaku = HtsCommon.GetNValue(Me.txtZeigaku46)
            .NSozeiJigyoZeiKojoGaku = HtsCommon.GetNValue(Me.txtZeigaku48)
            .NNofuJigyoZeiGaku = HtsCommon.GetNValue(Me.txtZeigaku49)
            .NNofuJigyoZeiShunyuGaku = HtsCommon.GetNValue(Me.txtZeigaku53)
            .NNofuJigyoZeiMikomiGaku = HtsCommon.GetNValue(Me.txtZeigaku54)
            .NChoshuYuyoZeiGaku = HtsCommon.GetNValue(Me.txtChoshuYuyoZeiGaku)

            '所得安分法人税額【Ｇ列】下部
            .NJigyoZeiTotal = HtsCommon.GetNValue(Me.txtZeigaku45)
            ' These four interim amounts come from named controls rather than numbered ones, and
            ' none of them records an override flag.
            .NChukanShotokuwariGaku = HtsCommon.GetNValue(Me.txtChukanShotokuwariGaku)
            .NChukanFukakachiGaku = HtsCommon.GetNValue(Me.txtChukanFukakachiGaku)
            .NChukanShihonGaku = HtsCommon.GetNValue(Me.txtChukanShihonGaku)
            .NChukanShunyuGaku = HtsCommon.GetNValue(Me.txtChukanShunyuGaku)

            '所得事業税 【Ｂ列】
            .NSashihikiJigyoZei = HtsCommon.GetNValue(Me.txtZeigaku55)

            ' Of the income-based and revenue-based rows, only the income-based rate records an
            ' override flag.
            .NShotokuwariKazei = HtsCommon.GetNValue(Me.txtShotokuwariKazei)
            .NShotokuwariZeiritsu = HtsCommon.GetNValue(Me.txtShotokuwariZeiritsu)
            .NShotokuwariZeiritsuKbn = txtShotokuwariZeiritsu.IsOverWrite
            .NShotokuwariZeigaku = HtsCommon.GetNValue(Me.txtShotokuwariZeigaku)
            .NShunyuwariKazei = HtsCommon.GetNValue(Me.txtShunyuwariKazei)
            .NShunyuwariZeiritsu = HtsCommon.GetNValue(Me.txtShunyuwariZeiritsu)
            .NShunyuwariZeigaku = HtsCommon.GetNValue(Me.txtShunyuwariZeigaku)

            '地方法人
            .NTotalChihohojin = HtsCommon.GetNValue(Me.txtTotalChihohoujin)
            ' These amounts are copied one-to-one with no flags. Control names such as
            ' txtKasoukeiriKojogaku and txtToukiChihohoujin are spelled differently from their
            ' target fields, so match them by the code rather than by name.
            .NKasokeiriKojogaku = HtsCommon.GetNValue(Me.txtKasoukeiriKojogaku)
            .NTokiChihohojinUp = HtsCommon.GetNValue(Me.txtTokiChihohojinUp)
            .NTokiChihohojin = HtsCommon.GetNValue(Me.txtToukiChihohoujin)
            .NSozeiJoyakuKojogaku = HtsCommon.GetNValue(Me.txtSozeiJoyakuKoujogaku)


            '特別法人事業税
            .NNofusubekiTokubetsuzeigaku = HtsCommon.GetNValue(Me.txtNofusubekiTokubetsuzeigaku)
            ' These are plain copies with no override flags.
            .NMikomiNofuGaku = HtsCommon.GetNValue(Me.txtMikomiNofuGaku)
            .NSashihiki = HtsCommon.GetNValue(Me.txtSashihiki)

            ' From here on, most fields on the lower part of the form are copied one by one.
            ' Override flags are recorded only where a control's IsOverWrite is read explicitly.
            .NKazeiHojinZei = HtsCommon.GetNValue(Me.txtKingaku06)
            .NBunkatsuKazeiGaku = HtsCommon.GetNValue(Me.txtKingaku07)
            .NHojinZeiwariGaku = HtsCommon.GetNValue(Me.txtKingaku08)
            .NHojinZeiwariRitsu = HtsCommon.GetNValue(Me.txtHonjinZei08)
            .NHojinZeiwariRitsuKbn = txtHonjinZei08.IsOverWrite
            .NSashihikiHojinZeiwariGaku = HtsCommon.GetNValue(Me.txtKingaku12)
            .NNofuHojinZeiwariGaku = HtsCommon.GetNValue(Me.txtKingaku16)
            .NKintowariNofuKintowariGaku = HtsCommon.GetNValue(Me.txtKingaku20)
            .NNofuDofukenminZei = HtsCommon.GetNValue(Me.txtKingaku21)
            .NSashihikiDofukenminZei = HtsCommon.GetNValue(Me.txtKingaku23)
            .NTokyoSpecialKazeiGaku = HtsCommon.GetNValue(Me.txtKingaku24)
            .NTokyoSpecialKazeiZei = HtsCommon.GetNValue(Me.txtKingaku25)
            .NTokyoshichosonKazeiGaku = HtsCommon.GetNValue(Me.txtKingaku26)
            .NTokyoshichosonlKazeiZei = HtsCommon.GetNValue(Me.txtKingaku27)
            .NKanpuchukanNofuGaku = HtsCommon.GetNValue(Me.txtKanpuchukanNofuGaku)
            .NTokuteiKifuKojoGaku = HtsCommon.GetNValue(Me.txtTokuteiKifuKojoGaku)
            .NForeignShotokuKojoGaku = HtsCommon.GetNValue(Me.txtForeignShotokuKojoGaku)
            .NForeignHojinKojoGaku = HtsCommon.GetNValue(Me.txtKingaku09)
            .NForeignHojinKojoGakuKbn = txtKingaku09.IsOverWrite
            .NKasoKeiriHojinZeiwariKojoGaku = HtsCommon.GetNValue(Me.txtKingaku10)
            .NSozeiHojinZeiwariKojoGaku = HtsCommon.GetNValue(Me.txtKingaku14)
            ' The office month count is stored through GetNValue just like the money amounts.
            .NKintowariJimushoTsuki = HtsCommon.GetNValue(Me.txtTsukiSu17)
            .NKintowariNenGaku = HtsCommon.GetNValue(Me.txtKingaku18)
            .NKintowariNenGakuKbn = txtKingaku18.IsOverWrite
            .NMikomiNofuZei = HtsCommon.GetNValue(Me.txtKingaku22)
            .NTokyoSpecialKazeiRitsu = HtsCommon.GetNValue(Me.txtZeigaku25)
            .NTokyoSpecialKazeiRitsuKbn = txtZeigaku25.IsOverWrite
            .NTokyoshichosonlKazeiRitsu = HtsCommon.GetNValue(Me.txtZeigaku27)
            .NTokyoshichosonlKazeiRitsuKbn = txtZeigaku27.IsOverWrite
            .NKintowariNenKintowariGaku = HtsCommon.GetNValue(Me.txtKingaku18a)
            .NKintowariNenKintowariGakuKbn = txtKingaku18a.IsOverWrite
            ' Each refund bank detail is stored with its own override flag, so each one can be
            ' overridden separately.
            .NKampuKinyuBankName = HtsCommon.GetNValue(Me.txtKampuKinyuBankName)
            .NKampuKinyuBankNameKbn = txtKampuKinyuBankName.IsOverWrite
            .NKampuKinyuShitenName = HtsCommon.GetNValue(Me.txtKampuKinyuShitenName)
            .NKampuKinyuShitenNameKbn = txtKampuKinyuShitenName.IsOverWrite
            .NKampuKinyuYokinName = HtsCommon.GetNValue(Me.txtKampuKinyuYokinName)
            .NKampuKinyuYokinNameKbn = txtKampuKinyuYokinName.IsOverWrite
            .NKampuKinyuKozaNumber = HtsCommon.GetNValue(Me.txtKampuKinyuKozaNumber)
            .NKampuKinyuKozaNumberKbn = txtKampuKinyuKozaNumber.IsOverWrite
            .NKanyoZeirishiName = HtsCommon.GetNValue(Me.txtZeirishiName)
            .NKanyoZeirishiNameKbn = txtZeirishiName.IsOverWrite

            .NHtsJimushoName = HtsCommon.GetNValue(Me.txtJimushoName)
            .NHtsJimushoNameKbn = txtJimushoName.IsOverWrite

            ' The phone number is split across the three parts of one control and read directly
            ' from Tel1 to Tel3. A single flag, NTelKbn, covers all three parts.
            .NTelShigai = Me.txtHeadTel.Tel1
            .NTelShinai = Me.txtHeadTel.Tel2
            .NTelBango = Me.txtHeadTel.Tel3
            .NTelKbn = Me.txtHeadTel.IsOverWrite

            ' The tax accountant's phone number is taken from DBValue rather than through
            ' GetNValue.
            .NKanyoZeirishiTel = txtZeirishiTel.DBValue
            .NKanyoZeirishiTelKbn = txtZeirishiTel.IsOverWrite

            '=========================================================
            ' 法人税額控除超過額の算定に関する明細書（別表６(二)付表）[C06] 
            '=========================================================
            strJigyoKbn = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn
            ' strJigyoKbn holds ShinkokuKbn and strNendoKbn holds HojinKbn from row 0 of the
            ' basic-info table. That row must exist, or the reads throw before the branches below
            ' run.
            strNendoKbn = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn

            ' Rows 50 to 52 are stored before the conditional blocks, so they are written
            ' regardless of the two codes.
            .NNofuJigyoZeiShotokuwariGaku = HtsCommon.GetNValue(Me.txtZeigaku50)
            .NNofuJigyoZeiShotokuwariGakuKbn = txtZeigaku50.IsOverWrite

            .NNofuJigyoZeiFukakachiGaku = HtsCommon.GetNValue(Me.txtZeigaku51)
            .NNofuJigyoZeiFukakachiGakuKbn = txtZeigaku51.IsOverWrite

            .NNofuJigyoZeiShihonGaku = HtsCommon.GetNValue(Me.txtZeigaku52)
            .NNofuJigyoZeiShihonGakuKbn = txtZeigaku52.IsOverWrite

            ' (８)充当額計
            ' [A02]内国法人（連結法人以外）、
            ' 又は[A02]内国法人（連結親法人）
            If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo IsNot Nothing AndAlso "0".Equals(strNendoKbn) OrElse "4".Equals(strNendoKbn) Then

                ' AndAlso binds tighter than OrElse, so this condition reads as (table is not
                ' Nothing AndAlso strNendoKbn = "0") OrElse strNendoKbn = "4". When it is false,
                ' the field keeps whatever value the row already had.
                .NKakuteiToukiHojinZeiwariChukanGaku = _
                    HtsCommon.GetNValue(Me.txtKingaku13a)

            End If

            ' This test uses only strJigyoKbn, so it runs whatever strNendoKbn holds.
            If "1".Equals(strJigyoKbn) Then
                .NKakuteiToukiHojinZeiwariGaku = _
                    HtsCommon.GetNValue(Me.txtKingaku13b)
            End If

            ' (１８)充当額計
            ' [A02]内国法人（連結法人以外）、
            ' 又は[A02]内国法人（連結親法人）
            If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo IsNot Nothing AndAlso "0".Equals(strNendoKbn) OrElse "4".Equals(strNendoKbn) Then

                ' This uses the same condition and precedence as the earlier interim block, and
                ' leaves the field untouched when the condition is false.
                .NKintowariKakuteiKintowariChukanGaku = _
                    HtsCommon.GetNValue(Me.txtKingaku19a)

            End If

            ' When strJigyoKbn is "1", the b-suffixed controls feed the confirmed amounts in
            ' addition to the a-suffixed interim ones.
            If "1".Equals(strJigyoKbn) Then

                .NKintowariKakuteiKintowariGaku = _
                    HtsCommon.GetNValue(Me.txtKingaku19b)

            End If

            ' (３５)充当額計
            ' [A02]内国法人（連結法人以外）、
            ' 又は[A02]内国法人（連結親法人）
            If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo IsNot Nothing AndAlso "0".Equals(strNendoKbn) OrElse "4".Equals(strNendoKbn) Then

                ' Both branches write the interim amount from txtZeigaku47b. Only the Else branch
                ' also writes NKakuteiToukiJigyoZeiGakuKbn, taking it from txtZeigaku47b's flag.
                If "1".Equals(strJigyoKbn) Then

                    .NKakuteiToukiJigyoZeiChukanGaku = _
                        HtsCommon.GetNValue(Me.txtZeigaku47b)

                Else

                    .NKakuteiToukiJigyoZeiChukanGaku = _
                        HtsCommon.GetNValue(Me.txtZeigaku47b)
                    ' For strJigyoKbn other than "1", this flag is the only write to
                    ' NKakuteiToukiJigyoZeiGakuKbn in this method. The next block does not
                    ' overwrite it in that case.
                    .NKakuteiToukiJigyoZeiGakuKbn = _
                        txtZeigaku47b.IsOverWrite

                End If

            End If

            ' [A02]内国法人（連結法人以外）、
            ' 又は[A02]内国法人（連結親法人）
            If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo IsNot Nothing AndAlso "0".Equals(strNendoKbn) OrElse "4".Equals(strNendoKbn) Then

                ' This is the same condition again. Within it, only strJigyoKbn = "1" writes the
                ' confirmed amount, and then it overwrites nothing written above, because the Else
                ' branch earlier did not run.
                If "1".Equals(strJigyoKbn) Then

                    .NKakuteiToukiJigyoZeiGaku = _
                        HtsCommon.GetNValue(Me.txtZeigaku47a)
                    ' Example: strNendoKbn "0" and strJigyoKbn "1" give Chukan from 47b, the
                    ' amount from 47a, and the flag from 47a. With strNendoKbn "0" and strJigyoKbn
                    ' "2", the amount is not written here and the flag comes from 47b.
                    .NKakuteiToukiJigyoZeiGakuKbn = _
                        txtZeigaku47a.IsOverWrite

                End If

            Else

                ' Example: with strNendoKbn "2", the amount comes from txtZeigaku47a whatever
                ' strJigyoKbn holds, and no flag is written.
                .NKakuteiToukiJigyoZeiGaku = _
                    HtsCommon.GetNValue(Me.txtZeigaku47a)

            End If

        End With


        ' B010_0の取得
        If ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common.Count > 0 Then

            ' Only the first row is updated. When the table is empty, the settlement date and
            ' distribution date are not stored at all.
            With ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0)

                .NKessanKakuteiDate = HtsCommon.GetNValue(Me.txtKakuteiDate)
                ' This date is taken from DBValue, while the settlement date goes through
                ' GetNValue.
                .NZanyoZaisamBumpaiDate = txtZanyoZaisamBumpaiDate.DBValue

            End With

        End If

        ' D1の取得
        If ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count > 0 Then

            ' As with B010, only the first row is touched, and an empty table skips the capital
            ' amount entirely.
            With ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0)

                '期末資本金額
                .NKimatsuShihonto = HtsCommon.GetNValue(Me.txtKimatsuShihonto)
                ' This flag is written to KimatsuShihontoKbn, next to its N-prefixed value field.
                .KimatsuShihontoKbn = txtKimatsuShihonto.IsOverWrite

            End With

        End If

#End Region

    End Sub

#End Region

End Class
