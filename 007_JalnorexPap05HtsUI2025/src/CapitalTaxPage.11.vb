' GetDataB06 copies the values shown on the screen's controls back into the in-memory filing data
' held by ShinkokushoInputData. It first writes the M_HtsC06 row at index nowToDoFuKen.editRow. It
' then writes the first row of the B010 common table and the first row of the local basic-info
' table, each only when that table has rows. Most values pass through HtsCommon.GetNValue, and
' many fields are paired with a Kbn column that takes the control's IsOverWrite state. A few
' fields are written only for certain HojinKbn and ShinkokuKbn values read from the first
' basic-info row. The caller must set nowToDoFuKen.editRow and selectedTeishutsusaki and load the
' input data before calling.
Imports System.Linq
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025.HtsC06Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports System.Text
Imports GrapeCity.Win.Input
Imports Jalnorex.Pap05.Hts.Data2025.HtsB010CommonData
Imports Jalnorex.Pap05.Hts.Data2025.HtsChihoBasicInfoData
Partial Public Class frmHtsC06
    Inherits frmHtsTreePageBase


#Region " 画面データの取得を取得します。"


    ''' <summary>
    '''  画面データの取得を取得します。
    ''' </summary>
    Private Sub GetDataB06()
        ' The row is looked up by the index held in nowToDoFuKen.editRow, so the screen edits
        ' whichever prefecture row that index points at. Every assignment below changes that table
        ' row directly, not a copy.
        Dim mHtsC06Row As M_HtsC06Row = ShinkokushoInputData.HtsC06Data.M_HtsC06(nowToDoFuKen.editRow)

        ' The combo must have a selection. CType of a Nothing SelectedItem yields Nothing, and
        ' reading Value from it then throws.
        mHtsC06Row.NChohyoSakuseiAutoHandanKbn = CType(cboChohyoSakuseiAutoHandanKbn.SelectedItem, ListItemBase).Value
        mHtsC06Row.NSeiriNumber = HtsCommon.GetNValue(txtHeadSeiri)
        mHtsC06Row.NJimushoNumber = HtsCommon.GetNValue(txtHeadJimusho)
        mHtsC06Row.NHojinNumber = HtsCommon.GetNValue(txtHeadHojinNumber)
        mHtsC06Row.NShinokuKbn = HtsCommon.GetNValue(txtHeadShinkokuKbn)
        Dim strZeimushoName As String = txtHeadZeiJimusho.Text
        ' The filing office name is capped at 30 Shift_JIS bytes. Full-width characters take 2
        ' bytes each, so a 20-character name of 40 bytes keeps its first 15 characters.
        ' The raw Text is cut when it is over the limit. Otherwise the value goes through
        ' GetNValue like the other fields.
        If 30 < Encoding.GetEncoding("Shift_JIS").GetByteCount(strZeimushoName) Then
            mHtsC06Row.NTeishutsuKenzeiName = Jalnorex.Pap05.Framework.Library.Strings.MidB(strZeimushoName, 1, 30)
        Else
            mHtsC06Row.NTeishutsuKenzeiName = HtsCommon.GetNValue(txtHeadZeiJimusho)
        End If
        ' VB's = treats Nothing and "" as equal, so a missing code and an empty code both set the
        ' column to null rather than storing an empty string.
        If selectedTeishutsusaki.chihoKokyoCode = "" Then
            mHtsC06Row.SetEltaxChihoKokyoCodeNull()
        Else
            mHtsC06Row.NEltaxChihoKokyoCode = selectedTeishutsusaki.chihoKokyoCode
        End If

        ' The office code follows the same rule as the public-body code above: empty or Nothing
        ' clears the column to null.
        If selectedTeishutsusaki.zeimuJimushoCode = "" Then
            mHtsC06Row.SetEltaxZeimuJimushoCodeNull()
        Else
            mHtsC06Row.NEltaxZeimuJimushoCode = selectedTeishutsusaki.zeimuJimushoCode
        End If
        ' From here on, most fields are written as a pair: the value through GetNValue, then a Kbn
        ' column holding the same control's IsOverWrite flag.
        mHtsC06Row.NShitenAddress = HtsCommon.GetNValue(txtHeadAddress1)
        mHtsC06Row.NShitenAddressKbn = txtHeadAddress1.IsOverWrite
        mHtsC06Row.NHontenAddress = HtsCommon.GetNValue(txtHeadAddress2)
        mHtsC06Row.NHontenAddressKbn = txtHeadAddress2.IsOverWrite
        mHtsC06Row.NHojinFurigana = HtsCommon.GetNValue(txtHeadHojinFuri)
        mHtsC06Row.NHojinFuriganaKbn = txtHeadHojinFuri.IsOverWrite
        mHtsC06Row.NHojinName = HtsCommon.GetNValue(txtHeadHojin)
        mHtsC06Row.NHojinNameKbn = txtHeadHojin.IsOverWrite
        mHtsC06Row.NDaihyoshaName = HtsCommon.GetNValue(txtHeadDaiName)
        mHtsC06Row.NDaihyoshaNameKbn = txtHeadDaiName.IsOverWrite
        mHtsC06Row.NDaihyoshaFurigana = HtsCommon.GetNValue(txtHeadDaiFuri)
        mHtsC06Row.NDaihyoshaFuriganaKbn = txtHeadDaiFuri.IsOverWrite
        mHtsC06Row.NJigyoShumoku = HtsCommon.GetNValue(txtHeadShumoku)
        mHtsC06Row.NJigyoShumokuKbn = txtHeadShumoku.IsOverWrite
        mHtsC06Row.NKeiriSekininshaName = HtsCommon.GetNValue(txtHeadKeiriName)
        mHtsC06Row.NKeiriSekininshaNameKbn = txtHeadKeiriName.IsOverWrite
        mHtsC06Row.NKeiriSekininshaFurigana = HtsCommon.GetNValue(txtKeiriSekininshaFurigana)
        mHtsC06Row.KeiriSekininshaFuriganaKbn = txtKeiriSekininshaFurigana.IsOverWrite
        ' NNofuDofukenminZei and NKanpuchukanNofuGaku are assigned again further down from the
        ' same two controls. The later writes come from the same sources, so the stored result is
        ' the same.
        mHtsC06Row.NNofuDofukenminZeiKbn = txtKingaku21.IsOverWrite
        mHtsC06Row.NKanpuchukanNofuGakuKbn = txtKanpuchukanNofuGaku.IsOverWrite
        mHtsC06Row.NNofuDofukenminZei = HtsCommon.GetNValue(txtKingaku21)
        mHtsC06Row.NKanpuchukanNofuGaku = HtsCommon.GetNValue(txtKanpuchukanNofuGaku)
        ' Each income-based tier stores its taxable base from txtKazeiKinNN, its rate from
        ' txtZeiritsuNN with the rate's IsOverWrite flag, and its tax from TaxAmountNNEditor. The
        ' control numbers match across the group: the tier fed by txtKazeiKin34 takes its tax from
        ' TaxAmount34Editor.
        mHtsC06Row.NShotokuwariSogakuKazeiGaku = HtsCommon.GetNValue(txtKazeiKin33)
        mHtsC06Row.NShotokuwari400UnderKazeiGaku = HtsCommon.GetNValue(txtKazeiKin34)
        mHtsC06Row.NShotokuwari400UnderZeiRitsu = HtsCommon.GetNValue(txtZeiritsu34)
        mHtsC06Row.NShotokuwari400UnderZeiRitsuKbn = txtZeiritsu34.IsOverWrite
        mHtsC06Row.NShotokuwari400UnderZeiGaku = HtsCommon.GetNValue(TaxAmount34Editor)

        mHtsC06Row.NShotokuwari800UnderKazeiGaku = HtsCommon.GetNValue(txtKazeiKin35)
        mHtsC06Row.NShotokuwari800UnderZeiRitsu = HtsCommon.GetNValue(txtZeiritsu35)
        mHtsC06Row.NShotokuwari800UnderZeiRitsuKbn = txtZeiritsu35.IsOverWrite
        mHtsC06Row.NShotokuwari800UnderZeiGaku = HtsCommon.GetNValue(TaxAmount35Editor)

        mHtsC06Row.NShotokuwari800OverKazeiGaku = HtsCommon.GetNValue(txtKazeiKin36)
        mHtsC06Row.NShotokuwari800OverZeiRitsu = HtsCommon.GetNValue(txtZeiritsu36)
        mHtsC06Row.NShotokuwari800OverZeiRitsuKbn = txtZeiritsu36.IsOverWrite
        mHtsC06Row.NShotokuwari800OverZeiGaku = HtsCommon.GetNValue(TaxAmount36Editor)

        ' The income-based totals and the reduced-rate tier follow the same base, rate, flag and
        ' tax layout, with controls 37 and 38.
        mHtsC06Row.NShotokuwariKazeiTotalGaku = HtsCommon.GetNValue(txtKazeiKin37)
        mHtsC06Row.NShotokuwariZeiTotal = HtsCommon.GetNValue(TaxAmount37Editor)
        mHtsC06Row.NShotokuwariKeigenKazeiGaku = HtsCommon.GetNValue(txtKazeiKin38)
        mHtsC06Row.NShotokuwariKeigenZeiRitsu = HtsCommon.GetNValue(txtZeiritsu38)
        mHtsC06Row.NShotokuwariKeigenZeiRitsuKbn = txtZeiritsu38.IsOverWrite
        mHtsC06Row.NShotokuwariKeigenZeiGaku = HtsCommon.GetNValue(TaxAmount38Editor)

        ' The added-value and capital blocks each store a gross amount first (39, 41), then the
        ' taxable amount, rate, rate flag and tax (40, 42).
        mHtsC06Row.NFukakachiSogaku = HtsCommon.GetNValue(txtKazeiKin39)
        mHtsC06Row.NFukakachiKazeiGaku = HtsCommon.GetNValue(txtKazeiKin40)
        mHtsC06Row.NFukakachiZeiRitsu = HtsCommon.GetNValue(txtZeiritsu40)
        mHtsC06Row.NFukakachiZeiRitsuKbn = txtZeiritsu40.IsOverWrite
        mHtsC06Row.NFukakachiZeiGaku = HtsCommon.GetNValue(TaxAmount40Editor)

        mHtsC06Row.NShihonSogaku = HtsCommon.GetNValue(txtKazeiKin41)
        mHtsC06Row.NShihonKazeiGaku = HtsCommon.GetNValue(txtKazeiKin42)
        mHtsC06Row.NShihonZeiRitsu = HtsCommon.GetNValue(txtZeiritsu42)
        mHtsC06Row.NShihonZeiRitsuKbn = txtZeiritsu42.IsOverWrite
        mHtsC06Row.NShihonZeiGaku = HtsCommon.GetNValue(TaxAmount42Editor)

        ' The revenue-based block stores base, rate and tax only; unlike the other tiers, no rate
        ' Kbn flag is written for it.
        mHtsC06Row.NShunyuKazeiGaku = HtsCommon.GetNValue(txtKazeiKin44)
        mHtsC06Row.NShunyuZeiRitsu = HtsCommon.GetNValue(txtZeiritsu44)
        mHtsC06Row.NShunyuZeiGaku = HtsCommon.GetNValue(TaxAmount44Editor)

        mHtsC06Row.NJigyoTokuteiKifuKojoGaku = HtsCommon.GetNValue(txtJigyoTokuteiKifuKojoGaku)

        ' These deduction, payable and estimated amounts come from the TaxAmount editors 45 to 54.
        ' TaxAmountInput54 is read the same way through GetNValue.
        mHtsC06Row.NKasoKeiriJigyoZeiKojoGaku = HtsCommon.GetNValue(TaxAmount46Editor)
        mHtsC06Row.NSozeiJigyoZeiKojoGaku = HtsCommon.GetNValue(TaxAmount48Editor)
        mHtsC06Row.NNofuJigyoZeiGaku = HtsCommon.GetNValue(TaxAmount49Editor)
        mHtsC06Row.NNofuJigyoZeiShunyuGaku = HtsCommon.GetNValue(TaxAmount53Editor)
        mHtsC06Row.NNofuJigyoZeiMikomiGaku = HtsCommon.GetNValue(TaxAmountInput54)
        mHtsC06Row.NChoshuYuyoZeiGaku = HtsCommon.GetNValue(txtChoshuYuyoZeiGaku)

        mHtsC06Row.NJigyoZeiTotal = HtsCommon.GetNValue(TaxAmount45Editor)
        mHtsC06Row.NChukanShotokuwariGaku = HtsCommon.GetNValue(txtChukanShotokuwariGaku)
        mHtsC06Row.NChukanFukakachiGaku = HtsCommon.GetNValue(txtChukanFukakachiGaku)
        mHtsC06Row.NChukanShihonGaku = HtsCommon.GetNValue(txtChukanShihonGaku)
        mHtsC06Row.NChukanShunyuGaku = HtsCommon.GetNValue(txtChukanShunyuGaku)
        ' This group copies the special-tax and prefectural-tax amounts one-to-one from their
        ' controls. None of them has a Kbn flag, except the corporate-tax-share rate taken from
        ' txtHonjinZei08.
        mHtsC06Row.NSashihikiJigyoZei = HtsCommon.GetNValue(txtZeigaku55)
        mHtsC06Row.NShotokuwariKazei = HtsCommon.GetNValue(txtShotokuwariKazei)
        mHtsC06Row.NShotokuwariZeiritsu = HtsCommon.GetNValue(txtShotokuwariZeiritsu)
        mHtsC06Row.NShotokuwariZeiritsuKbn = txtShotokuwariZeiritsu.IsOverWrite
        mHtsC06Row.NShotokuwariZeigaku = HtsCommon.GetNValue(txtShotokuwariZeigaku)
        mHtsC06Row.NShunyuwariKazei = HtsCommon.GetNValue(txtShunyuwariKazei)
        mHtsC06Row.NShunyuwariZeiritsu = HtsCommon.GetNValue(txtShunyuwariZeiritsu)
        mHtsC06Row.NShunyuwariZeigaku = HtsCommon.GetNValue(txtShunyuwariZeigaku)
        mHtsC06Row.NTotalChihohojin = HtsCommon.GetNValue(txtTotalChihohoujin)
        mHtsC06Row.NKasokeiriKojogaku = HtsCommon.GetNValue(txtKasoukeiriKojogaku)
        mHtsC06Row.NTokiChihohojinUp = HtsCommon.GetNValue(txtTokiChihohojinUp)
        mHtsC06Row.NTokiChihohojin = HtsCommon.GetNValue(txtToukiChihohoujin)
        mHtsC06Row.NSozeiJoyakuKojogaku = HtsCommon.GetNValue(txtSozeiJoyakuKoujogaku)
        mHtsC06Row.NNofusubekiTokubetsuzeigaku = HtsCommon.GetNValue(txtNofusubekiTokubetsuzeigaku)
        mHtsC06Row.NMikomiNofuGaku = HtsCommon.GetNValue(txtMikomiNofuGaku)
        mHtsC06Row.NSashihiki = HtsCommon.GetNValue(txtSashihiki)
        mHtsC06Row.NKazeiHojinZei = HtsCommon.GetNValue(txtKingaku06)
        mHtsC06Row.NBunkatsuKazeiGaku = HtsCommon.GetNValue(txtKingaku07)
        mHtsC06Row.NHojinZeiwariGaku = HtsCommon.GetNValue(txtKingaku08)
        mHtsC06Row.NHojinZeiwariRitsu = HtsCommon.GetNValue(txtHonjinZei08)
        mHtsC06Row.NHojinZeiwariRitsuKbn = txtHonjinZei08.IsOverWrite
        mHtsC06Row.NSashihikiHojinZeiwariGaku = HtsCommon.GetNValue(txtKingaku12)
        mHtsC06Row.NNofuHojinZeiwariGaku = HtsCommon.GetNValue(txtKingaku16)
        mHtsC06Row.NKintowariNofuKintowariGaku = HtsCommon.GetNValue(txtKingaku20)
        mHtsC06Row.NNofuDofukenminZei = HtsCommon.GetNValue(txtKingaku21)
        mHtsC06Row.NSashihikiDofukenminZei = HtsCommon.GetNValue(txtKingaku23)
        mHtsC06Row.NTokyoSpecialKazeiGaku = HtsCommon.GetNValue(txtKingaku24)
        mHtsC06Row.NTokyoSpecialKazeiZei = HtsCommon.GetNValue(txtKingaku25)
        mHtsC06Row.NTokyoshichosonKazeiGaku = HtsCommon.GetNValue(txtKingaku26)
        mHtsC06Row.NTokyoshichosonlKazeiZei = HtsCommon.GetNValue(txtKingaku27)
        mHtsC06Row.NKanpuchukanNofuGaku = HtsCommon.GetNValue(txtKanpuchukanNofuGaku)
        mHtsC06Row.NTokuteiKifuKojoGaku = HtsCommon.GetNValue(txtTokuteiKifuKojoGaku)
        mHtsC06Row.NForeignShotokuKojoGaku = HtsCommon.GetNValue(txtForeignShotokuKojoGaku)

        ' The foreign tax credit, annual per-capita amount and per-capita annual amount each store
        ' the control's IsOverWrite flag next to the value. The month count from txtTsukiSu17 is
        ' stored without a flag.
        mHtsC06Row.NForeignHojinKojoGaku = HtsCommon.GetNValue(txtKingaku09)
        mHtsC06Row.NForeignHojinKojoGakuKbn = txtKingaku09.IsOverWrite
        mHtsC06Row.NKasoKeiriHojinZeiwariKojoGaku = HtsCommon.GetNValue(txtKingaku10)
        mHtsC06Row.NSozeiHojinZeiwariKojoGaku = HtsCommon.GetNValue(txtKingaku14)
        mHtsC06Row.NKintowariJimushoTsuki = HtsCommon.GetNValue(txtTsukiSu17)
        mHtsC06Row.NKintowariNenGaku = HtsCommon.GetNValue(txtKingaku18)
        mHtsC06Row.NKintowariNenGakuKbn = txtKingaku18.IsOverWrite
        mHtsC06Row.NMikomiNofuZei = HtsCommon.GetNValue(txtKingaku22)

        ' The two special-tax rates are read from the txtZeigaku25 and txtZeigaku27 controls, and
        ' each keeps its IsOverWrite flag.
        mHtsC06Row.NTokyoSpecialKazeiRitsu = HtsCommon.GetNValue(txtZeigaku25)
        mHtsC06Row.NTokyoSpecialKazeiRitsuKbn = txtZeigaku25.IsOverWrite
        mHtsC06Row.NTokyoshichosonlKazeiRitsu = HtsCommon.GetNValue(txtZeigaku27)
        mHtsC06Row.NTokyoshichosonlKazeiRitsuKbn = txtZeigaku27.IsOverWrite
        mHtsC06Row.NKintowariNenKintowariGaku = HtsCommon.GetNValue(txtKingaku18a)
        mHtsC06Row.NKintowariNenKintowariGakuKbn = txtKingaku18a.IsOverWrite
        ' The refund bank, branch, deposit type and account number are each stored with the
        ' control's IsOverWrite flag.
        mHtsC06Row.NKampuKinyuBankName = HtsCommon.GetNValue(txtKampuKinyuBankName)
        mHtsC06Row.NKampuKinyuBankNameKbn = txtKampuKinyuBankName.IsOverWrite
        mHtsC06Row.NKampuKinyuShitenName = HtsCommon.GetNValue(txtKampuKinyuShitenName)
        mHtsC06Row.NKampuKinyuShitenNameKbn = txtKampuKinyuShitenName.IsOverWrite
        mHtsC06Row.NKampuKinyuYokinName = HtsCommon.GetNValue(txtKampuKinyuYokinName)
        mHtsC06Row.NKampuKinyuYokinNameKbn = txtKampuKinyuYokinName.IsOverWrite
        mHtsC06Row.NKampuKinyuKozaNumber = HtsCommon.GetNValue(txtKampuKinyuKozaNumber)
        mHtsC06Row.NKampuKinyuKozaNumberKbn = txtKampuKinyuKozaNumber.IsOverWrite
        ' The combo's Value becomes a Boolean by string comparison. "1" gives True, and any other
        ' value gives False, including "0" or a Nothing Value.
        mHtsC06Row.NYokukiChukanShinkokuYouhi = "1".Equals(CType(cboYokuChukan.SelectedItem, ListItemBase).Value)
        mHtsC06Row.NYokukiChukanShinkokuYouhiKbn = cboYokuChukan.IsOverWrite
        mHtsC06Row.NKanyoZeirishiName = HtsCommon.GetNValue(txtZeirishiName)
        mHtsC06Row.NKanyoZeirishiNameKbn = txtZeirishiName.IsOverWrite
        mHtsC06Row.NHtsJimushoName = HtsCommon.GetNValue(txtJimushoName)
        mHtsC06Row.NHtsJimushoNameKbn = txtJimushoName.IsOverWrite

        ' The telephone fields are written only when the first local basic-info row has
        ' AddressOutputKbn = "1". Otherwise they keep whatever the row already held. Index (0)
        ' assumes that table has at least one row.
        If ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).AddressOutputKbn = "1" Then

            ' The telephone control holds the number as three parts, and each part goes to its own
            ' column.
            mHtsC06Row.NTelShigai = txtHeadTel.Tel1
            mHtsC06Row.NTelShinai = txtHeadTel.Tel2
            mHtsC06Row.NTelBango = txtHeadTel.Tel3
            mHtsC06Row.NTelKbn = txtHeadTel.IsOverWrite
        End If

        ' The tax accountant's phone is taken from DBValue rather than through GetNValue, so the
        ' stored value is whatever DBValue returns for the control.
        mHtsC06Row.NKanyoZeirishiTel = txtZeirishiTel.DBValue
        mHtsC06Row.NKanyoZeirishiTelKbn = txtZeirishiTel.IsOverWrite

        Dim H_syounin As String
        Dim H_hojinKbn As String

        ' ShinkokuKbn and HojinKbn from the first general basic-info row decide which of the
        ' conditional fields below are written. For example, ShinkokuKbn "1" with HojinKbn "0"
        ' takes the ShinkokuKbn-"1" paths and the HojinKbn-"0"/"4" paths.
        H_syounin = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn
        H_hojinKbn = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn

        mHtsC06Row.NNofuJigyoZeiShotokuwariGaku = HtsCommon.GetNValue(txtZeigaku50)
        mHtsC06Row.NNofuJigyoZeiShotokuwariGakuKbn = txtZeigaku50.IsOverWrite
        mHtsC06Row.NNofuJigyoZeiFukakachiGaku = HtsCommon.GetNValue(txtZeigaku51)
        mHtsC06Row.NNofuJigyoZeiFukakachiGakuKbn = txtZeigaku51.IsOverWrite
        mHtsC06Row.NNofuJigyoZeiShihonGaku = HtsCommon.GetNValue(txtZeigaku52)
        mHtsC06Row.NNofuJigyoZeiShihonGakuKbn = txtZeigaku52.IsOverWrite


        ' The condition is true when HojinKbn is "0" or "4". For any other value, such as "1", the
        ' interim amount is not written and the row keeps its earlier value.
        If (ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo IsNot Nothing AndAlso ("0").Equals(H_hojinKbn)) OrElse ("4").Equals(H_hojinKbn) Then
            mHtsC06Row.NKakuteiToukiHojinZeiwariChukanGaku = HtsCommon.GetNValue(txtKingaku13a)
        End If

        ' The confirmed corporate-tax-share amount is written only when ShinkokuKbn is "1". The
        ' per-capita pair below follows the same split: interim by HojinKbn, confirmed by
        ' ShinkokuKbn.
        If ("1").Equals(H_syounin) Then
            mHtsC06Row.NKakuteiToukiHojinZeiwariGaku = HtsCommon.GetNValue(txtKingaku13b)
        End If

        If (ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo IsNot Nothing AndAlso ("0").Equals(H_hojinKbn)) OrElse ("4").Equals(H_hojinKbn) Then
            mHtsC06Row.NKintowariKakuteiKintowariChukanGaku = HtsCommon.GetNValue(txtKingaku19a)
        End If

        If ("1").Equals(H_syounin) Then
            mHtsC06Row.NKintowariKakuteiKintowariGaku = HtsCommon.GetNValue(txtKingaku19b)
        End If

        ' Both branches store the interim business-tax amount from txtZeigaku47b. Only when
        ' ShinkokuKbn is not "1" does the shared Kbn column take txtZeigaku47b's flag.
        If (ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo IsNot Nothing AndAlso ("0").Equals(H_hojinKbn)) OrElse ("4").Equals(H_hojinKbn) Then
            If ("1").Equals(H_syounin) Then
                mHtsC06Row.NKakuteiToukiJigyoZeiChukanGaku = HtsCommon.GetNValue(txtZeigaku47b)
            Else
                mHtsC06Row.NKakuteiToukiJigyoZeiChukanGaku = HtsCommon.GetNValue(txtZeigaku47b)
                mHtsC06Row.NKakuteiToukiJigyoZeiGakuKbn = txtZeigaku47b.IsOverWrite
            End If
        End If

        ' Traced with the block above, HojinKbn "0"/"4" and ShinkokuKbn "1" take the amount and
        ' Kbn from txtZeigaku47a. HojinKbn "0"/"4" with another ShinkokuKbn leaves the Kbn as set
        ' from txtZeigaku47b and does not write this amount. Any other HojinKbn writes the amount
        ' from txtZeigaku47a and leaves the Kbn unchanged.
        If (ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo IsNot Nothing AndAlso ("0").Equals(H_hojinKbn)) OrElse ("4").Equals(H_hojinKbn) Then
            If ("1").Equals(H_syounin) Then
                mHtsC06Row.NKakuteiToukiJigyoZeiGaku = HtsCommon.GetNValue(txtZeigaku47a)
                mHtsC06Row.NKakuteiToukiJigyoZeiGakuKbn = txtZeigaku47a.IsOverWrite
            End If
        Else
            mHtsC06Row.NKakuteiToukiJigyoZeiGaku = HtsCommon.GetNValue(txtZeigaku47a)
        End If

        ' The edits already live in the table row, so clearing the local variable only drops this
        ' method's reference to it.
        mHtsC06Row = Nothing

        'B010共通情報画面のデータを更新します。
        If 0 < ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common.Count Then

            ' Only the first common row is updated, and an empty table skips the block.
            Dim mHtsB010CommonRow As M_HtsB010CommonRow = ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0)

            mHtsB010CommonRow.NKessanKakuteiDate = HtsCommon.GetNValue(txtKakuteiDate)
            ' The residual-asset distribution date is stored from DBValue, while the settlement
            ' date goes through GetNValue.
            mHtsB010CommonRow.NZanyoZaisamBumpaiDate = txtZanyoZaisamBumpaiDate.DBValue
            mHtsB010CommonRow = Nothing

        End If


        ' This block checks Count before taking row (0). The telephone block above indexes the
        ' same table without that check.
        If 0 < ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count Then
            Dim mHtsChihoBasicInfoRow As M_HtsChihoBasicInfoRow = ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0)
            ' The period-end capital amount is stored with its IsOverWrite flag in
            ' KimatsuShihontoKbn, a column name without the N prefix used by the value column.
            mHtsChihoBasicInfoRow.NKimatsuShihonto = HtsCommon.GetNValue(txtKimatsuShihonto)
            mHtsChihoBasicInfoRow.KimatsuShihontoKbn = txtKimatsuShihonto.IsOverWrite

            mHtsChihoBasicInfoRow = Nothing
        End If

    End Sub

#End Region

End Class
