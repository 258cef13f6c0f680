' Copies the values entered on this form back into the dataset. One row of M_HtsC06Sono2, chosen
' by nowToDoFuKen.editRow, receives the header, the tax amounts, the refund bank details and the
' preparer details. Row 0 of M_HtsChihoBasicInfo and row 0 of M_HtsB010Common each get a few
' shared values, but only when those tables have rows. Most values pass through
' HtsCommon.GetNValue, and many are paired with a Kbn column that takes the same control's
' IsOverWrite flag. Whether the interim and final amounts are stored depends on the HojinKbn and
' ShinkokuKbn strings in the first basic-info row.
Imports System.Text
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library

Partial Public Class frmHtsC06Sono2_Old
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Writes the whole screen in one pass and returns nothing. Code that needs the dataset to
    ''' match the screen must call this first. The method reads the controls and
    ''' selectedTeishutsusaki as they stand, so they must already hold the current screen state.
    ''' </summary>
    Private Sub GetDataB06Sono2()

        ' Every member assignment inside this block targets the row at nowToDoFuKen.editRow, so
        ' that row must already exist. The nested With blocks further down switch the target to
        ' another table only for their own few lines.
        With ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2.Item(Me.nowToDoFuKen.editRow)

            ' Both kinds are read once from basic-info row 0, which must exist, and are compared
            ' as strings. "0" or "4" for hojinKbn, and "1" for shinkokuKbn, decide which
            ' conditional amounts below are written.
            Dim shinkokuKbn As String = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn
            Dim hojinKbn As String = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn


            .NChohyoSakuseiAutoHandanKbn = Me.cboChohyoSakuseiAutoHandanKbn.SelectedItem.Value

            .NSeiriNumber = HtsCommon.GetNValue(Me.txtHeadSeiri)
            .NJimushoNumber = HtsCommon.GetNValue(Me.txtHeadJimusho)
            .NHojinNumber = HtsCommon.GetNValue(Me.txtHeadHojinNumber)
            .NShinokuKbn = HtsCommon.GetNValue(Me.txtHeadShinkokuKbn)
            Dim zeiJimushoText As String = Me.txtHeadZeiJimusho.Text
            ' Shift_JIS counts a full-width character as two bytes and a half-width one as one
            ' byte. For example, 16 full-width characters give 32 bytes and take the cut branch,
            ' while 15 give 30 and take the normal branch.
            Dim byteCount As Integer = Encoding.GetEncoding("Shift_JIS").GetByteCount(zeiJimushoText)

            ' The cut value keeps the whole characters that fit in 30 bytes and does not pass
            ' through GetNValue. A name within the limit is read from the control as usual.
            If byteCount > 30 Then
                .NTeishutsuKenzeiName = Jalnorex.Pap05.Framework.Library.Strings.MidB(zeiJimushoText, 1, 30)
            Else
                .NTeishutsuKenzeiName = HtsCommon.GetNValue(Me.txtHeadZeiJimusho)
            End If

            ' An empty code is stored as a database null through the row's Set…Null method rather
            ' than as an empty string.
            If selectedTeishutsusaki.chihoKokyoCode = "" Then
                .SetEltaxChihoKokyoCodeNull()
            Else
                .NEltaxChihoKokyoCode = selectedTeishutsusaki.chihoKokyoCode
            End If

            ' The tax office code follows the same rule independently, so one code can be null
            ' while the other holds a value.
            If selectedTeishutsusaki.zeimuJimushoCode = "" Then
                .SetEltaxZeimuJimushoCodeNull()
            Else
                .NEltaxZeimuJimushoCode = selectedTeishutsusaki.zeimuJimushoCode
            End If

            .NShitenAddress = HtsCommon.GetNValue(Me.txtHeadAddress1)
            ' Each Kbn column beside a value records the IsOverWrite flag of the control the value
            ' came from, so the value and its flag always come from the same control.
            .NShitenAddressKbn = Me.txtHeadAddress1.IsOverWrite
            .NHontenAddress = HtsCommon.GetNValue(Me.txtHeadAddress2)
            .NHontenAddressKbn = Me.txtHeadAddress2.IsOverWrite
            ' The phone number is kept as three separately stored parts, taken straight from the
            ' control without GetNValue, and all three share one Kbn flag.
            .NTelShigai = Me.txtHeadTel.Tel1
            .NTelShinai = Me.txtHeadTel.Tel2
            .NTelBango = Me.txtHeadTel.Tel3
            .NTelKbn = Me.txtHeadTel.IsOverWrite
            .NHojinFurigana = HtsCommon.GetNValue(Me.txtHeadHojinFuri)
            .NHojinFuriganaKbn = Me.txtHeadHojinFuri.IsOverWrite
            .NHojinName = HtsCommon.GetNValue(Me.txtHeadHojin)
            .NHojinNameKbn = Me.txtHeadHojin.IsOverWrite
            .NDaihyoshaName = HtsCommon.GetNValue(Me.txtHeadDaiName)
            .NDaihyoshaNameKbn = Me.txtHeadDaiName.IsOverWrite
            .NDaihyoshaFurigana = HtsCommon.GetNValue(Me.txtHeadDaiFuri)
            .NDaihyoshaFuriganaKbn = Me.txtHeadDaiFuri.IsOverWrite
            .NKeiriSekininshaName = HtsCommon.GetNValue(Me.txtHeadKeiriName)
            .NKeiriSekininshaNameKbn = Me.txtHeadKeiriName.IsOverWrite
            .NKeiriSekininshaFurigana = HtsCommon.GetNValue(Me.txtKeiriSekininshaFurigana)
            .KeiriSekininshaFuriganaKbn = Me.txtKeiriSekininshaFurigana.IsOverWrite
            .NJigyoShumoku = HtsCommon.GetNValue(Me.txtHeadShumoku)
            .NJigyoShumokuKbn = Me.txtHeadShumoku.IsOverWrite


            ' This value belongs to the shared local basic-info row rather than to this form's
            ' row. It is written only when that table already has a row, and no row is created
            ' when it is empty.
            If ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count > 0 Then
                With ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Item(0)
                    .NKimatsuShihonto = HtsCommon.GetNValue(Me.txtKimatsuShihonto)
                    .KimatsuShihontoKbn = Me.txtKimatsuShihonto.IsOverWrite
                End With
            End If


            .NKazeiHojinZei = HtsCommon.GetNValue(Me.txtKazeiHojinZei)
            .NBunkatsuKazeiGaku = HtsCommon.GetNValue(Me.txtBunkatsuKazeiGaku)
            .NHojinZeiwariRitsu = HtsCommon.GetNValue(Me.txtHojinZeiwariRitsu)
            .NHojinZeiwariRitsuKbn = Me.txtHojinZeiwariRitsu.IsOverWrite
            .NHojinZeiwariGaku = HtsCommon.GetNValue(Me.txtHojinZeiwariGaku)

            .NTokuteiKifuKojoGaku = HtsCommon.GetNValue(Me.txtTokuteiKifuKojoGaku)
            .NForeignShotokuKojoGaku = HtsCommon.GetNValue(Me.txtForeignShotokuKojoGaku)
            .NForeignHojinKojoGaku = HtsCommon.GetNValue(Me.txtForeignHojinKojoGaku)
            .NForeignHojinKojoGakuKbn = Me.txtForeignHojinKojoGaku.IsOverWrite

            .NKasoKeiriHojinZeiwariKojoGaku = HtsCommon.GetNValue(Me.txtKasoKeiriHojinZeiwariKojoGaku)
            .NSashihikiHojinZeiwariGaku = HtsCommon.GetNValue(Me.txtSashihikiHojinZeiwariGaku)


            ' The interim amount is stored only for hojinKbn "0" or "4". For any other value, such
            ' as "2", the column keeps whatever it held before this call.
            If (ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo IsNot Nothing AndAlso "0".Equals(hojinKbn)) OrElse "4".Equals(hojinKbn) Then
                .NKakuteiToukiHojinZeiwariChukanGaku = HtsCommon.GetNValue(txtKakuteiToukiHojinZeiwariChukanGaku)
            End If
            ' The final-period amount is stored only when shinkokuKbn is "1". This check is
            ' independent of the hojinKbn test above, so either amount, both or neither may be
            ' written.
            If "1".Equals(shinkokuKbn) Then
                .NKakuteiToukiHojinZeiwariGaku = HtsCommon.GetNValue(txtKakuteiToukiHojinZeiwariGaku)
            End If


            .NSozeiHojinZeiwariKojoGaku = HtsCommon.GetNValue(Me.txtSozeiHojinZeiwariKojoGaku)
            .NNofuHojinZeiwariGaku = HtsCommon.GetNValue(Me.txtNofuHojinZeiwariGaku)
            .NKintowariJimushoTsuki = HtsCommon.GetNValue(Me.txtKintowariJimushoTsuki)
            .NKintowariNenGaku = HtsCommon.GetNValue(Me.txtKintowariNenGaku)
            .NKintowariNenGakuKbn = Me.txtKintowariNenGaku.IsOverWrite
            .NKintowariNenKintowariGaku = HtsCommon.GetNValue(Me.txtKintowariNenKintowariGaku)
            .NKintowariNenKintowariGakuKbn = Me.txtKintowariNenKintowariGaku.IsOverWrite

            ' The per-capita interim and final amounts below use the same two independent gates as
            ' the amounts just above.
            If (ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo IsNot Nothing AndAlso "0".Equals(hojinKbn)) OrElse "4".Equals(hojinKbn) Then
                .NKintowariKakuteiKintowariChukanGaku = HtsCommon.GetNValue(txtKintowariKakuteiKintowariChukanGaku)
            End If
            If "1".Equals(shinkokuKbn) Then
                .NKintowariKakuteiKintowariGaku = HtsCommon.GetNValue(txtKintowariKakuteiKintowariGaku)
            End If


            .NKintowariNofuKintowariGaku = HtsCommon.GetNValue(Me.txtKintowariNofuKintowariGaku)
            .NNofuDofukenminZei = HtsCommon.GetNValue(Me.txtNofuDofukenminZei)
            .NNofuDofukenminZeiKbn = Me.txtNofuDofukenminZei.IsOverWrite
            .NMikomiNofuZei = HtsCommon.GetNValue(Me.txtMikomiNofuZei)
            .NSashihikiDofukenminZei = HtsCommon.GetNValue(Me.txtSashihikiDofukenminZei)
            .NTokyoSpecialKazeiGaku = HtsCommon.GetNValue(Me.txtTokyoSpecialKazeiGaku)
            .NTokyoSpecialKazeiRitsu = HtsCommon.GetNValue(Me.txtTokyoSpecialKazeiRitsu)
            .NTokyoSpecialKazeiRitsuKbn = Me.txtTokyoSpecialKazeiRitsu.IsOverWrite
            .NTokyoSpecialKazeiZei = HtsCommon.GetNValue(Me.txtTokyoSpecialKazeiZei)
            .NTokyoshichosonKazeiGaku = HtsCommon.GetNValue(Me.txtTokyoshichosonKazeiGaku)
            .NTokyoshichosonlKazeiRitsu = HtsCommon.GetNValue(Me.txtTokyoshichosonlKazeiRitsu)
            .NTokyoshichosonlKazeiRitsuKbn = Me.txtTokyoshichosonlKazeiRitsu.IsOverWrite
            .NTokyoshichosonlKazeiZei = HtsCommon.GetNValue(Me.txtTokyoshichosonlKazeiZei)
            ' The D1 and D3 groups repeat one pattern per item: a base or taxable amount, a rate
            ' whose Kbn carries the rate control's overwrite flag, and the resulting tax amount.
            ' Only the rate has a flag in each group.
            .ND1ShotokuwariSogakuKazeiGaku = HtsCommon.GetNValue(Me.txtD1ShotokuwariSogakuKazeiGaku)
            .ND1Shotokuwari400UnderKazeiGaku = HtsCommon.GetNValue(Me.txtD1Shotokuwari400UnderKazeiGaku)
            .ND1Shotokuwari400UnderZeiRitsu = HtsCommon.GetNValue(Me.txtD1Shotokuwari400UnderZeiRitsu)
            .ND1Shotokuwari400UnderZeiRitsuKbn = Me.txtD1Shotokuwari400UnderZeiRitsu.IsOverWrite
            .ND1Shotokuwari400UnderZeiGaku = HtsCommon.GetNValue(Me.txtD1Shotokuwari400UnderZeiGaku)
            .ND1Shotokuwari800UnderKazeiGaku = HtsCommon.GetNValue(Me.txtD1Shotokuwari800UnderKazeiGaku)
            .ND1Shotokuwari800UnderZeiRitsu = HtsCommon.GetNValue(Me.txtD1Shotokuwari800UnderZeiRitsu)
            .ND1Shotokuwari800UnderZeiRitsuKbn = Me.txtD1Shotokuwari800UnderZeiRitsu.IsOverWrite
            .ND1Shotokuwari800UnderZeiGaku = HtsCommon.GetNValue(Me.txtD1Shotokuwari800UnderZeiGaku)
            .ND1Shotokuwari800OverKazeiGaku = HtsCommon.GetNValue(Me.txtD1Shotokuwari800OverKazeiGaku)
            .ND1Shotokuwari800OverZeiRitsu = HtsCommon.GetNValue(Me.txtD1Shotokuwari800OverZeiRitsu)
            .ND1Shotokuwari800OverZeiRitsuKbn = Me.txtD1Shotokuwari800OverZeiRitsu.IsOverWrite
            .ND1Shotokuwari800OverZeiGaku = HtsCommon.GetNValue(Me.txtD1Shotokuwari800OverZeiGaku)
            .ND1ShotokuwariKazeiTotalGaku = HtsCommon.GetNValue(Me.txtD1ShotokuwariKazeiTotalGaku)
            .ND1ShotokuwariZeiTotal = HtsCommon.GetNValue(Me.txtD1ShotokuwariZeiTotal)
            .ND1ShotokuwariKeigenKazeiGaku = HtsCommon.GetNValue(Me.txtD1ShotokuwariKeigenKazeiGaku)
            .ND1ShotokuwariKeigenZeiRitsu = HtsCommon.GetNValue(Me.txtD1ShotokuwariKeigenZeiRitsu)
            .ND1ShotokuwariKeigenZeiRitsuKbn = Me.txtD1ShotokuwariKeigenZeiRitsu.IsOverWrite
            .ND1ShotokuwariKeigenZeiGaku = HtsCommon.GetNValue(Me.txtD1ShotokuwariKeigenZeiGaku)
            .ND1FukakachiSogaku = HtsCommon.GetNValue(Me.txtD1FukakachiSogaku)
            .ND1FukakachiKazeiGaku = HtsCommon.GetNValue(Me.txtD1FukakachiKazeiGaku)
            .ND1FukakachiZeiRitsu = HtsCommon.GetNValue(Me.txtD1FukakachiZeiRitsu)
            .ND1FukakachiZeiRitsuKbn = Me.txtD1FukakachiZeiRitsu.IsOverWrite
            .ND1FukakachiZeiGaku = HtsCommon.GetNValue(Me.txtD1FukakachiZeiGaku)
            .ND1ShihonSogaku = HtsCommon.GetNValue(Me.txtD1ShihonSogaku)
            .ND1ShihonKazeiGaku = HtsCommon.GetNValue(Me.txtD1ShihonKazeiGaku)
            .ND1ShihonZeiRitsu = HtsCommon.GetNValue(Me.txtD1ShihonZeiRitsu)
            .ND1ShihonZeiRitsuKbn = Me.txtD1ShihonZeiRitsu.IsOverWrite
            .ND1ShihonZeiGaku = HtsCommon.GetNValue(Me.txtD1ShihonZeiGaku)
            .ND3ShotokuwariSogaku = HtsCommon.GetNValue(Me.txtD3ShotokuwariSogaku)
            .ND3ShotokuwariKazeiGaku = HtsCommon.GetNValue(Me.txtD3ShotokuwariKazeiGaku)
            .ND3ShotokuwariZeiRitsu = HtsCommon.GetNValue(Me.txtD3ShotokuwariZeiRitsu)
            .ND3ShotokuwariZeiRitsuKbn = Me.txtD3ShotokuwariZeiRitsu.IsOverWrite
            .ND3ShotokuwariZeiGaku = HtsCommon.GetNValue(Me.txtD3ShotokuwariZeiGaku)
            .ND3FukakachiSogaku = HtsCommon.GetNValue(Me.txtD3FukakachiSogaku)
            .ND3FukakachiKazeiGaku = HtsCommon.GetNValue(Me.txtD3FukakachiKazeiGaku)
            .ND3FukakachiZeiRitsu = HtsCommon.GetNValue(Me.txtD3FukakachiZeiRitsu)
            .ND3FukakachiZeiRitsuKbn = Me.txtD3FukakachiZeiRitsu.IsOverWrite
            .ND3FukakachiZeiGaku = HtsCommon.GetNValue(Me.txtD3FukakachiZeiGaku)
            .ND3ShihonSogaku = HtsCommon.GetNValue(Me.txtD3ShihonSogaku)
            .ND3ShihonKazeiGaku = HtsCommon.GetNValue(Me.txtD3ShihonKazeiGaku)
            .ND3ShihonZeiRitsu = HtsCommon.GetNValue(Me.txtD3ShihonZeiRitsu)
            .ND3ShihonZeiRitsuKbn = Me.txtD3ShihonZeiRitsu.IsOverWrite
            .ND3ShihonZeiGaku = HtsCommon.GetNValue(Me.txtD3ShihonZeiGaku)
            .ND3ShunyuSogaku = HtsCommon.GetNValue(Me.txtD3ShunyuSogaku)
            .ND3ShunyuKazeiGaku = HtsCommon.GetNValue(Me.txtD3ShunyuKazeiGaku)
            .ND3ShunyuZeiRitsu = HtsCommon.GetNValue(Me.txtD3ShunyuZeiRitsu)
            .ND3ShunyuZeiRitsuKbn = Me.txtD3ShunyuZeiRitsu.IsOverWrite
            .ND3ShunyuZeiGaku = HtsCommon.GetNValue(Me.txtD3ShunyuZeiGaku)
            .NJigyoZeiTotal = HtsCommon.GetNValue(Me.txtJigyoZeiTotal)
            .NJigyoTokuteiKifuKojoGaku = HtsCommon.GetNValue(Me.txtJigyoTokuteiKifuKojoGaku)
            .NKasoKeiriJigyoZeiKojoGaku = HtsCommon.GetNValue(Me.txtKasoKeiriJigyoZeiKojoGaku)
            .NSashihikiJigyoZeiGaku = HtsCommon.GetNValue(Me.txtSashihikiJigyoZeiGaku)

            ' When hojinKbn is "0" or "4", the interim amount is always stored. When shinkokuKbn
            ' is not "1", the same Kbn column that the next block fills is instead filled from the
            ' interim control's overwrite flag.
            If (ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo IsNot Nothing AndAlso "0".Equals(hojinKbn)) OrElse "4".Equals(hojinKbn) Then
                If "1".Equals(shinkokuKbn) Then
                    .NKakuteiToukiJigyoZeiChukanGaku = HtsCommon.GetNValue(txtKakuteiToukiJigyoZeiChukanGaku)
                Else
                    .NKakuteiToukiJigyoZeiChukanGaku = HtsCommon.GetNValue(txtKakuteiToukiJigyoZeiChukanGaku)
                    .NKakuteiToukiJigyoZeiGakuKbn = Me.txtKakuteiToukiJigyoZeiChukanGaku.IsOverWrite
                End If
            End If

            ' Worked cases. With hojinKbn "0" and shinkokuKbn "1", the amount and its Kbn come
            ' from txtKakuteiToukiJigyoZeiGaku. With hojinKbn "0" and shinkokuKbn "2", the amount
            ' is left alone and the Kbn keeps the interim control's flag set just above. With
            ' hojinKbn "2", the amount is stored and the Kbn is not touched.
            If (ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo IsNot Nothing AndAlso "0".Equals(hojinKbn)) OrElse "4".Equals(hojinKbn) Then
                If "1".Equals(shinkokuKbn) Then
                    .NKakuteiToukiJigyoZeiGaku = HtsCommon.GetNValue(txtKakuteiToukiJigyoZeiGaku)
                    .NKakuteiToukiJigyoZeiGakuKbn = Me.txtKakuteiToukiJigyoZeiGaku.IsOverWrite
                End If
            Else
                .NKakuteiToukiJigyoZeiGaku = HtsCommon.GetNValue(txtKakuteiToukiJigyoZeiGaku)
            End If

            ' These per-item interim amounts are stored on every call, unlike the gated interim
            ' totals above.
            .ND1ChukanShotokuwariGaku = HtsCommon.GetNValue(Me.txtD1ChukanShotokuwariGaku)
            .ND1ChukanFukakachiGaku = HtsCommon.GetNValue(Me.txtD1ChukanFukakachiGaku)
            .ND1ChukanShihonGaku = HtsCommon.GetNValue(Me.txtD1ChukanShihonGaku)
            .ND3ChukanShotokuwariGaku = HtsCommon.GetNValue(Me.txtD3ChukanShotokuwariGaku)
            .ND3ChukanFukakachiGaku = HtsCommon.GetNValue(Me.txtD3ChukanFukakachiGaku)
            .ND3ChukanShihonGaku = HtsCommon.GetNValue(Me.txtD3ChukanShihonGaku)
            .ND3ChukanShunyuGaku = HtsCommon.GetNValue(Me.txtD3ChukanShunyuGaku)
            .NSozeiJigyoZeiKojoGaku = HtsCommon.GetNValue(Me.txtSozeiJigyoZeiKojoGaku)
            .NNofuJigyoZeiGaku = HtsCommon.GetNValue(Me.txtNofuJigyoZeiGaku)
            ' Each payable amount per item carries its own overwrite flag, so a manual change to
            ' one item is recorded separately from the others.
            .ND1NofuJigyoZeiShotokuwariGaku = HtsCommon.GetNValue(Me.txtD1NofuJigyoZeiShotokuwariGaku)
            .ND1NofuJigyoZeiShotokuwariGakuKbn = Me.txtD1NofuJigyoZeiShotokuwariGaku.IsOverWrite
            .ND1NofuJigyoZeiFukakachiGaku = HtsCommon.GetNValue(Me.txtD1NofuJigyoZeiFukakachiGaku)
            .ND1NofuJigyoZeiFukakachiGakuKbn = Me.txtD1NofuJigyoZeiFukakachiGaku.IsOverWrite
            .ND1NofuJigyoZeiShihonGaku = HtsCommon.GetNValue(Me.txtD1NofuJigyoZeiShihonGaku)
            .ND1NofuJigyoZeiShihonGakuKbn = Me.txtD1NofuJigyoZeiShihonGaku.IsOverWrite
            .ND3NofuJigyoZeiShotokuwariGaku = HtsCommon.GetNValue(Me.txtD3NofuJigyoZeiShotokuwariGaku)
            .ND3NofuJigyoZeiShotokuwariGakuKbn = Me.txtD3NofuJigyoZeiShotokuwariGaku.IsOverWrite
            .ND3NofuJigyoZeiFukakachiGaku = HtsCommon.GetNValue(Me.txtD3NofuJigyoZeiFukakachiGaku)
            .ND3NofuJigyoZeiFukakachiGakuKbn = Me.txtD3NofuJigyoZeiFukakachiGaku.IsOverWrite
            .ND3NofuJigyoZeiShihonGaku = HtsCommon.GetNValue(Me.txtD3NofuJigyoZeiShihonGaku)
            .ND3NofuJigyoZeiShihonGakuKbn = Me.txtD3NofuJigyoZeiShihonGaku.IsOverWrite
            .ND3NofuJigyoZeiShunyuGaku = HtsCommon.GetNValue(Me.txtD3NofuJigyoZeiShunyuGaku)
            .ND3NofuJigyoZeiShunyuGakuKbn = Me.txtD3NofuJigyoZeiShunyuGaku.IsOverWrite
            .NNofuJigyoZeiMikomiGaku = HtsCommon.GetNValue(Me.txtNofuJigyoZeiMikomiGaku)
            .NSashihikiJigyoZei = HtsCommon.GetNValue(Me.txtSashihikiJigyoZei)
            ' The income-based and revenue-based lines follow the same pattern of base, rate with
            ' flag, and tax amount, with the flag only on the rate.
            .NShotokuwariKazei = HtsCommon.GetNValue(Me.txtShotokuwariKazei)
            .NShotokuwariZeiritsu = HtsCommon.GetNValue(Me.txtShotokuwariZeiritsu)
            .NShotokuwariZeiritsuKbn = Me.txtShotokuwariZeiritsu.IsOverWrite
            .NShotokuwariZeigaku = HtsCommon.GetNValue(Me.txtShotokuwariZeigaku)
            .NShunyuwariKazei = HtsCommon.GetNValue(Me.txtShunyuwariKazei)
            .NShunyuwariZeiritsu = HtsCommon.GetNValue(Me.txtShunyuwariZeiritsu)
            .NShunyuwariZeiritsuKbn = Me.txtShunyuwariZeiritsu.IsOverWrite
            .NShunyuwariZeigaku = HtsCommon.GetNValue(Me.txtShunyuwariZeigaku)
            .NTotalChihohojin = HtsCommon.GetNValue(Me.txtTotalChihohoujin)
            .NKasokeiriKojogaku = HtsCommon.GetNValue(Me.txtKasoukeiriKojogaku)
            .NSashihikiTokubetsuZeiGaku = HtsCommon.GetNValue(Me.txtSashihikiTokubetsuZeiGaku)
            .NTokiChihohojinUp = HtsCommon.GetNValue(Me.txtTokiChihohojinUp)
            .NTokiChihohojin = HtsCommon.GetNValue(Me.txtToukiChihohoujin)
            .NSozeiJoyakuKojogaku = HtsCommon.GetNValue(Me.txtSozeiJoyakuKoujogaku)
            .NNofusubekiTokubetsuzeigaku = HtsCommon.GetNValue(Me.txtNofusubekiTokubetsuzeigaku)
            .NMikomiNofuGaku = HtsCommon.GetNValue(Me.txtMikomiNofuGaku)
            .NSashihiki = HtsCommon.GetNValue(Me.txtSashihiki)
            .NChoshuYuyoZeiGaku = HtsCommon.GetNValue(Me.txtChoshuYuyoZeiGaku)
            ' The refund-related fields from here down each pair a value with its control's
            ' overwrite flag.
            .NKanpuchukanNofuGaku = HtsCommon.GetNValue(Me.txtKanpuchukanNofuGaku)
            .NKanpuchukanNofuGakuKbn = Me.txtKanpuchukanNofuGaku.IsOverWrite
            .NKampuKinyuBankName = HtsCommon.GetNValue(Me.txtKampuKinyuBankName)
            .NKampuKinyuBankNameKbn = Me.txtKampuKinyuBankName.IsOverWrite
            .NKampuKinyuShitenName = HtsCommon.GetNValue(Me.txtKampuKinyuShitenName)
            .NKampuKinyuShitenNameKbn = Me.txtKampuKinyuShitenName.IsOverWrite
            .NKampuKinyuYokinName = HtsCommon.GetNValue(Me.txtKampuKinyuYokinName)
            .NKampuKinyuYokinNameKbn = Me.txtKampuKinyuYokinName.IsOverWrite
            .NKampuKinyuKozaNumber = HtsCommon.GetNValue(Me.txtKampuKinyuKozaNumber)
            .NKampuKinyuKozaNumberKbn = Me.txtKampuKinyuKozaNumber.IsOverWrite

            ' The closing date and the distribution date belong to the shared M_HtsB010Common row
            ' 0. They are skipped entirely when that table has no rows.
            If ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common.Count > 0 Then
                With ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common.Item(0)
                    .NKessanKakuteiDate = HtsCommon.GetNValue(Me.txtKakuteiDate)
                    ' This date is taken from the control's DBValue directly rather than through
                    ' GetNValue.
                    .NZanyoZaisamBumpaiDate = Me.txtZanyoZaisamBumpaiDate.DBValue
                End With
            End If

            .NHtsJimushoName = HtsCommon.GetNValue(Me.txtJimushoName)
            .NHtsJimushoNameKbn = Me.txtJimushoName.IsOverWrite
            .NKanyoZeirishiName = HtsCommon.GetNValue(Me.txtZeirishiName)
            .NKanyoZeirishiNameKbn = Me.txtZeirishiName.IsOverWrite
            ' This phone number is stored as the control's single DBValue, unlike the three-part
            ' header phone above, and it has its own Kbn flag.
            .NKanyoZeirishiTel = Me.txtZeirishiTel.DBValue
            .NKanyoZeirishiTelKbn = Me.txtZeirishiTel.IsOverWrite
        End With
    End Sub

End Class
