Option Strict On

Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.UI2025.Common
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsY06x04x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

#Region "関数 - Data設定"

    ''' <summary>
    ''' Dataの設定処理
    ''' </summary>
    Private Sub SetDataY06x04x03()
        ' 取得データがない場合正常終了
        If ShinkokushoYoteiInputResultData.HtsY06x04x03Data.M_HtsY06x04x03.Count <= 0 Then
            ' With no saved record the method returns before touching any control, so the
            ' fields keep whatever they already hold and are not cleared.
            Return
        End If

        'HtsY06x04x03の設定
        With ShinkokushoYoteiInputResultData.HtsY06x04x03Data.M_HtsY06x04x03(0)
            ' The With expression is evaluated once, so every field below comes from the first
            ' record only, and any further records in M_HtsY06x04x03 are never shown. The two
            ' Kbn values are set through this form's own helpers rather than
            ' HtsCommon.SetNValue, ahead of the text fields.
            SetDataY06x04x03ShuKbn(.NShuKbn)
            SetDataY06x04x03JuKbn(.NJuKbn)
            HtsCommon.SetNValue(txtBiko, .Biko) '備 考
            HtsCommon.SetNValue(txtHaishiAddress, .NHaishiAddress) '廃止 住所
            HtsCommon.SetNValue(txtHaishiDate, .NHaishiDate) '廃止 年月日
            HtsCommon.SetNValue(txtHaishiName, .NHaishiName) '廃止 名称
            ' There are 23 office slots. Control names pad the index to two digits and data
            ' properties do not, so txtJimushoKasho05 takes NJimushoKasho5. Adding or removing
            ' a slot means touching all four slot groups.
            HtsCommon.SetNValue(txtJimushoKasho01, .NJimushoKasho1) '担当 事業所名称1
            HtsCommon.SetNValue(txtJimushoKasho02, .NJimushoKasho2) '担当 事業所名称2
            HtsCommon.SetNValue(txtJimushoKasho03, .NJimushoKasho3) '担当 事業所名称3
            HtsCommon.SetNValue(txtJimushoKasho04, .NJimushoKasho4) '担当 事業所名称4
            HtsCommon.SetNValue(txtJimushoKasho05, .NJimushoKasho5) '担当 事業所名称5
            HtsCommon.SetNValue(txtJimushoKasho06, .NJimushoKasho6) '担当 事業所名称6
            HtsCommon.SetNValue(txtJimushoKasho07, .NJimushoKasho7) '担当 事業所名称7
            HtsCommon.SetNValue(txtJimushoKasho08, .NJimushoKasho8) '担当 事業所名称8
            HtsCommon.SetNValue(txtJimushoKasho09, .NJimushoKasho9) '担当 事業所名称9
            HtsCommon.SetNValue(txtJimushoKasho10, .NJimushoKasho10) '担当 事業所名称10
            HtsCommon.SetNValue(txtJimushoKasho11, .NJimushoKasho11) '担当 事業所名称11
            HtsCommon.SetNValue(txtJimushoKasho12, .NJimushoKasho12) '担当 事業所名称12
            HtsCommon.SetNValue(txtJimushoKasho13, .NJimushoKasho13) '担当 事業所名称13
            HtsCommon.SetNValue(txtJimushoKasho14, .NJimushoKasho14) '担当 事業所名称14
            HtsCommon.SetNValue(txtJimushoKasho15, .NJimushoKasho15) '担当 事業所名称15
            HtsCommon.SetNValue(txtJimushoKasho16, .NJimushoKasho16) '担当 事業所名称16
            HtsCommon.SetNValue(txtJimushoKasho17, .NJimushoKasho17) '担当 事業所名称17
            HtsCommon.SetNValue(txtJimushoKasho18, .NJimushoKasho18) '担当 事業所名称18
            HtsCommon.SetNValue(txtJimushoKasho19, .NJimushoKasho19) '担当 事業所名称19
            HtsCommon.SetNValue(txtJimushoKasho20, .NJimushoKasho20) '担当 事業所名称20
            HtsCommon.SetNValue(txtJimushoKasho21, .NJimushoKasho21) '担当 事業所名称21
            HtsCommon.SetNValue(txtJimushoKasho22, .NJimushoKasho22) '担当 事業所名称22
            HtsCommon.SetNValue(txtJimushoKasho23, .NJimushoKasho23) '担当 事業所名称23
            ' Slot n here lines up with slot n of the JimushoKasho, JugyoshaTotal and Tsuki
            ' groups; together they make up one office row.
            HtsCommon.SetNValue(txtJimushoName01, .NJimushoName1) '担当 事業所名称1
            HtsCommon.SetNValue(txtJimushoName02, .NJimushoName2) '担当 事業所名称2
            HtsCommon.SetNValue(txtJimushoName03, .NJimushoName3) '担当 事業所名称3
            HtsCommon.SetNValue(txtJimushoName04, .NJimushoName4) '担当 事業所名称4
            HtsCommon.SetNValue(txtJimushoName05, .NJimushoName5) '担当 事業所名称5
            HtsCommon.SetNValue(txtJimushoName06, .NJimushoName6) '担当 事業所名称6
            HtsCommon.SetNValue(txtJimushoName07, .NJimushoName7) '担当 事業所名称7
            HtsCommon.SetNValue(txtJimushoName08, .NJimushoName8) '担当 事業所名称8
            HtsCommon.SetNValue(txtJimushoName09, .NJimushoName9) '担当 事業所名称9
            HtsCommon.SetNValue(txtJimushoName10, .NJimushoName10) '担当 事業所名称10
            HtsCommon.SetNValue(txtJimushoName11, .NJimushoName11) '担当 事業所名称11
            HtsCommon.SetNValue(txtJimushoName12, .NJimushoName12) '担当 事業所名称12
            HtsCommon.SetNValue(txtJimushoName13, .NJimushoName13) '担当 事業所名称13
            HtsCommon.SetNValue(txtJimushoName14, .NJimushoName14) '担当 事業所名称14
            HtsCommon.SetNValue(txtJimushoName15, .NJimushoName15) '担当 事業所名称15
            HtsCommon.SetNValue(txtJimushoName16, .NJimushoName16) '担当 事業所名称16
            HtsCommon.SetNValue(txtJimushoName17, .NJimushoName17) '担当 事業所名称17
            HtsCommon.SetNValue(txtJimushoName18, .NJimushoName18) '担当 事業所名称18
            HtsCommon.SetNValue(txtJimushoName19, .NJimushoName19) '担当 事業所名称19
            HtsCommon.SetNValue(txtJimushoName20, .NJimushoName20) '担当 事業所名称20
            HtsCommon.SetNValue(txtJimushoName21, .NJimushoName21) '担当 事業所名称21
            HtsCommon.SetNValue(txtJimushoName22, .NJimushoName22) '担当 事業所名称22
            HtsCommon.SetNValue(txtJimushoName23, .NJimushoName23) '担当 事業所名称23
            HtsCommon.SetNValue(txtJuAddress, .NJuAddress) '住所
            HtsCommon.SetNValue(txtJuAddressSub, .NJuAddressSub) '住所 (続き)
            ' The total is loaded as saved. This method does not add up the 23 staff counts,
            ' so a stored total that disagrees with them is shown unchanged.
            HtsCommon.SetNValue(txtJugyoshaSumTotal, .NJugyoshaSumTotal) '受 従事者数
            ' Same padding rule as the office names: txtJugyoshaTotal12 takes
            ' NJugyoshaTotal12.
            HtsCommon.SetNValue(txtJugyoshaTotal01, .NJugyoshaTotal1) '従事者数1
            HtsCommon.SetNValue(txtJugyoshaTotal02, .NJugyoshaTotal2) '従事者数2
            HtsCommon.SetNValue(txtJugyoshaTotal03, .NJugyoshaTotal3) '従事者数3
            HtsCommon.SetNValue(txtJugyoshaTotal04, .NJugyoshaTotal4) '従事者数4
            HtsCommon.SetNValue(txtJugyoshaTotal05, .NJugyoshaTotal5) '従事者数5
            HtsCommon.SetNValue(txtJugyoshaTotal06, .NJugyoshaTotal6) '従事者数6
            HtsCommon.SetNValue(txtJugyoshaTotal07, .NJugyoshaTotal7) '従事者数7
            HtsCommon.SetNValue(txtJugyoshaTotal08, .NJugyoshaTotal8) '従事者数8
            HtsCommon.SetNValue(txtJugyoshaTotal09, .NJugyoshaTotal9) '従事者数9
            HtsCommon.SetNValue(txtJugyoshaTotal10, .NJugyoshaTotal10) '従事者数10
            HtsCommon.SetNValue(txtJugyoshaTotal11, .NJugyoshaTotal11) '従事者数11
            HtsCommon.SetNValue(txtJugyoshaTotal12, .NJugyoshaTotal12) '従事者数12
            HtsCommon.SetNValue(txtJugyoshaTotal13, .NJugyoshaTotal13) '従事者数13
            HtsCommon.SetNValue(txtJugyoshaTotal14, .NJugyoshaTotal14) '従事者数14
            HtsCommon.SetNValue(txtJugyoshaTotal15, .NJugyoshaTotal15) '従事者数15
            HtsCommon.SetNValue(txtJugyoshaTotal16, .NJugyoshaTotal16) '従事者数16
            HtsCommon.SetNValue(txtJugyoshaTotal17, .NJugyoshaTotal17) '従事者数17
            HtsCommon.SetNValue(txtJugyoshaTotal18, .NJugyoshaTotal18) '従事者数18
            HtsCommon.SetNValue(txtJugyoshaTotal19, .NJugyoshaTotal19) '従事者数19
            HtsCommon.SetNValue(txtJugyoshaTotal20, .NJugyoshaTotal20) '従事者数20
            HtsCommon.SetNValue(txtJugyoshaTotal21, .NJugyoshaTotal21) '従事者数21
            HtsCommon.SetNValue(txtJugyoshaTotal22, .NJugyoshaTotal22) '従事者数22
            HtsCommon.SetNValue(txtJugyoshaTotal23, .NJugyoshaTotal23) '従事者数23
            HtsCommon.SetNValue(txtJuJimushoKasho, .NJuJimushoKasho) '受 事業所名称
            HtsCommon.SetNValue(txtJuName, .NJuName) '受 名称
            ' This amount goes through the form's SetNValueCutNumeric instead of
            ' HtsCommon.SetNValue, so changes to the shared setter do not reach this field,
            ' and the reverse.
            SetNValueCutNumeric(txtKintowariGaku, .NKintowariGaku) '金銭割額
            HtsCommon.SetNValue(txtOldAddress, .NOldAddress) '旧 住所
            HtsCommon.SetNValue(txtOldDate, .NOldDate) '旧 年月日
            HtsCommon.SetNValue(txtOldName, .NOldName) '旧 名称
            HtsCommon.SetNValue(txtOldTsuki, .NOldTsuki) '旧 月数
            HtsCommon.SetNValue(txtOtherDofukenCalc, .NOtherDofukenCalc) '所得税・住民税 差引分 都道府県計算
            ' The Kbn flag goes to IsOverWrite straight after its amount and marks that amount
            ' as entered by hand. Only the Calc and Nengaku amounts carry such a flag; the
            ' Tsuki and Ku fields never do, so a new hand-editable amount needs its own
            ' IsOverWrite line here.
            txtOtherDofukenCalc.IsOverWrite = .OtherDofukenCalcKbn
            HtsCommon.SetNValue(txtOtherDofukenNengaku, .NOtherDofukenNengaku) '所得税・住民税 差引分 都道府県年額
            txtOtherDofukenNengaku.IsOverWrite = .OtherDofukenNengakuKbn
            HtsCommon.SetNValue(txtOtherDofukenTsuki, .NOtherDofukenTsuki) '所得税・住民税 差引分 都道府県月数
            ' Each Other amount is split into an Up and a Down field, and each half has its
            ' own flag, so the two can differ in whether the user entered them by hand.
            HtsCommon.SetNValue(txtOtherSpecialOverCalcDown, .NOtherSpecialOverCalcDown) '所得税・住民税 差引分 特別超過計算down
            txtOtherSpecialOverCalcDown.IsOverWrite = .OtherSpecialOverCalcDownKbn
            HtsCommon.SetNValue(txtOtherSpecialOverCalcUp, .NOtherSpecialOverCalcUp) '所得税・住民税 差引分 特別超過計算up
            txtOtherSpecialOverCalcUp.IsOverWrite = .OtherSpecialOverCalcUpKbn
            ' The Ku fields are loaded without an IsOverWrite flag.
            HtsCommon.SetNValue(txtOtherSpecialOverKuDown, .NOtherSpecialOverKuDown) '所得税・住民税 差引分 区分down
            HtsCommon.SetNValue(txtOtherSpecialOverKuUp, .NOtherSpecialOverKuUp) '所得税・住民税 差引分 区分up
            HtsCommon.SetNValue(txtOtherSpecialOverNengaku, .NOtherSpecialOverNengaku) '所得税・住民税 差引分 特別超過年額
            txtOtherSpecialOverNengaku.IsOverWrite = .OtherSpecialOverNengakuKbn
            HtsCommon.SetNValue(txtOtherSpecialOverTsukiDown, .NOtherSpecialOverTsukiDown) '所得税・住民税 差引分 特別超過月数down
            HtsCommon.SetNValue(txtOtherSpecialOverTsukiUp, .NOtherSpecialOverTsukiUp) '所得税・住民税 差引分 特別超過月数up
            HtsCommon.SetNValue(txtOtherSpecialUnderCalcDown, .NOtherSpecialUnderCalcDown) '所得税・住民税 差引分 特別未満計算down
            txtOtherSpecialUnderCalcDown.IsOverWrite = .OtherSpecialUnderCalcDownKbn
            HtsCommon.SetNValue(txtOtherSpecialUnderCalcUp, .NOtherSpecialUnderCalcUp) '所得税・住民税 差引分 特別未満計算up
            txtOtherSpecialUnderCalcUp.IsOverWrite = .OtherSpecialUnderCalcUpKbn
            HtsCommon.SetNValue(txtOtherSpecialUnderKuDown, .NOtherSpecialUnderKuDown) '所得税・住民税 差引分 区分down
            HtsCommon.SetNValue(txtOtherSpecialUnderKuUp, .NOtherSpecialUnderKuUp) '所得税・住民税 差引分 区分up
            HtsCommon.SetNValue(txtOtherSpecialUnderNengaku, .NOtherSpecialUnderNengaku) '所得税・住民税 差引分 特別未満年額
            txtOtherSpecialUnderNengaku.IsOverWrite = .OtherSpecialUnderNengakuKbn
            HtsCommon.SetNValue(txtOtherSpecialUnderTsukiDown, .NOtherSpecialUnderTsukiDown) '所得税・住民税 差引分 特別未満月数down
            HtsCommon.SetNValue(txtOtherSpecialUnderTsukiUp, .NOtherSpecialUnderTsukiUp) '所得税・住民税 差引分 特別未満月数up
            HtsCommon.SetNValue(txtSecchiAddress, .NSecchiAddress) '設置 住所
            HtsCommon.SetNValue(txtSecchiDate, .NSecchiDate) '設置 年月日
            HtsCommon.SetNValue(txtSecchiName, .NSecchiName) '設置 名称
            HtsCommon.SetNValue(txtShuAddress, .NShuAddress) '主 住所
            ' The main address is kept in four parts (base, Chome, Ban, Go), and each part is
            ' loaded into its own control.
            HtsCommon.SetNValue(txtShuAddressBan, .NShuAddressBan) '主 住所番地
            HtsCommon.SetNValue(txtShuAddressChome, .NShuAddressChome) '主 住所丁目
            HtsCommon.SetNValue(txtShuAddressGo, .NShuAddressGo) '主 住所号数
            ' Like the other totals, this is loaded as stored and not recomputed here.
            HtsCommon.SetNValue(txtShuJugyoshaTotal, .NShuJugyoshaTotal) '主従事者計
            HtsCommon.SetNValue(txtShuName, .NShuName) '主 名称
            HtsCommon.SetNValue(txtShuTsuki, .NShuTsuki) '主 月数
            ' The Ju group repeats the Other group's layout: Calc, Nengaku, Tsuki and Ku, each
            ' split into Up and Down where it has two parts. Only Calc and Nengaku take a
            ' flag.
            HtsCommon.SetNValue(txtSpecialJuOverCalcDown, .NSpecialJuOverCalcDown) '受注 特別超過計算down
            txtSpecialJuOverCalcDown.IsOverWrite = .SpecialJuOverCalcDownKbn
            HtsCommon.SetNValue(txtSpecialJuOverCalcUp, .NSpecialJuOverCalcUp) '受注 特別超過計算up
            txtSpecialJuOverCalcUp.IsOverWrite = .SpecialJuOverCalcUpKbn
            HtsCommon.SetNValue(txtSpecialJuOverKuDown, .NSpecialJuOverKuDown) '受注 区分down
            HtsCommon.SetNValue(txtSpecialJuOverKuUp, .NSpecialJuOverKuUp) '受注 区分up
            HtsCommon.SetNValue(txtSpecialJuOverNengaku, .NSpecialJuOverNengaku) '受注 特別超過年額
            txtSpecialJuOverNengaku.IsOverWrite = .SpecialJuOverNengakuKbn
            HtsCommon.SetNValue(txtSpecialJuOverTsukiDown, .NSpecialJuOverTsukiDown) '受注 特別超過月数down
            HtsCommon.SetNValue(txtSpecialJuOverTsukiUp, .NSpecialJuOverTsukiUp) '受注 特別超過月数up
            HtsCommon.SetNValue(txtSpecialJuUnderCalcDown, .NSpecialJuUnderCalcDown) '受注 特別不足計算down
            txtSpecialJuUnderCalcDown.IsOverWrite = .SpecialJuUnderCalcDownKbn
            HtsCommon.SetNValue(txtSpecialJuUnderCalcUp, .NSpecialJuUnderCalcUp) '受注 特別不足計算up
            txtSpecialJuUnderCalcUp.IsOverWrite = .SpecialJuUnderCalcUpKbn
            HtsCommon.SetNValue(txtSpecialJuUnderKuDown, .NSpecialJuUnderKuDown) '受注 区分down
            HtsCommon.SetNValue(txtSpecialJuUnderKuUp, .NSpecialJuUnderKuUp) '受注 区分up
            HtsCommon.SetNValue(txtSpecialJuUnderNengaku, .NSpecialJuUnderNengaku) '受注 特別不足年額
            txtSpecialJuUnderNengaku.IsOverWrite = .SpecialJuUnderNengakuKbn
            HtsCommon.SetNValue(txtSpecialJuUnderTsukiDown, .NSpecialJuUnderTsukiDown) '受注 特別不足月数down
            HtsCommon.SetNValue(txtSpecialJuUnderTsukiUp, .NSpecialJuUnderTsukiUp) '受注 特別不足月数up
            ' The Shu group has no Ku fields to load, unlike the Other and Ju groups. It only
            ' has Calc, Nengaku and Tsuki.
            HtsCommon.SetNValue(txtSpecialShuOverCalcDown, .NSpecialShuOverCalcDown) '主 特別超過計算down
            txtSpecialShuOverCalcDown.IsOverWrite = .SpecialShuOverCalcDownKbn
            HtsCommon.SetNValue(txtSpecialShuOverCalcUp, .NSpecialShuOverCalcUp) '主 特別超過計算up
            txtSpecialShuOverCalcUp.IsOverWrite = .SpecialShuOverCalcUpKbn
            HtsCommon.SetNValue(txtSpecialShuOverNengaku, .NSpecialShuOverNengaku) '主 特別超過年額
            txtSpecialShuOverNengaku.IsOverWrite = .SpecialShuOverNengakuKbn
            HtsCommon.SetNValue(txtSpecialShuOverTsukiDown, .NSpecialShuOverTsukiDown) '主 特別超過月数down
            HtsCommon.SetNValue(txtSpecialShuOverTsukiUp, .NSpecialShuOverTsukiUp) '主 特別超過月数up
            HtsCommon.SetNValue(txtSpecialShuUnderCalcDown, .NSpecialShuUnderCalcDown) '主 特別不足計算down
            txtSpecialShuUnderCalcDown.IsOverWrite = .SpecialShuUnderCalcDownKbn
            HtsCommon.SetNValue(txtSpecialShuUnderCalcUp, .NSpecialShuUnderCalcUp) '主 特別不足計算up
            txtSpecialShuUnderCalcUp.IsOverWrite = .SpecialShuUnderCalcUpKbn
            HtsCommon.SetNValue(txtSpecialShuUnderNengaku, .NSpecialShuUnderNengaku) '主 特別不足年額
            txtSpecialShuUnderNengaku.IsOverWrite = .SpecialShuUnderNengakuKbn
            HtsCommon.SetNValue(txtSpecialShuUnderTsukiDown, .NSpecialShuUnderTsukiDown) '主 特別不足月数down
            HtsCommon.SetNValue(txtSpecialShuUnderTsukiUp, .NSpecialShuUnderTsukiUp) '主 特別不足月数up
            ' Month slots follow the same 23-slot numbering and padding: txtTsuki07 takes
            ' NTsuki7 for office slot 7.
            HtsCommon.SetNValue(txtTsuki01, .NTsuki1) '月1
            HtsCommon.SetNValue(txtTsuki02, .NTsuki2) '月2
            HtsCommon.SetNValue(txtTsuki03, .NTsuki3) '月3
            HtsCommon.SetNValue(txtTsuki04, .NTsuki4) '月4
            HtsCommon.SetNValue(txtTsuki05, .NTsuki5) '月5
            HtsCommon.SetNValue(txtTsuki06, .NTsuki6) '月6
            HtsCommon.SetNValue(txtTsuki07, .NTsuki7) '月7
            HtsCommon.SetNValue(txtTsuki08, .NTsuki8) '月8
            HtsCommon.SetNValue(txtTsuki09, .NTsuki9) '月9
            HtsCommon.SetNValue(txtTsuki10, .NTsuki10) '月10
            HtsCommon.SetNValue(txtTsuki11, .NTsuki11) '月11
            HtsCommon.SetNValue(txtTsuki12, .NTsuki12) '月12
            HtsCommon.SetNValue(txtTsuki13, .NTsuki13) '月13
            HtsCommon.SetNValue(txtTsuki14, .NTsuki14) '月14
            HtsCommon.SetNValue(txtTsuki15, .NTsuki15) '月15
            HtsCommon.SetNValue(txtTsuki16, .NTsuki16) '月16
            HtsCommon.SetNValue(txtTsuki17, .NTsuki17) '月17
            HtsCommon.SetNValue(txtTsuki18, .NTsuki18) '月18
            HtsCommon.SetNValue(txtTsuki19, .NTsuki19) '月19
            HtsCommon.SetNValue(txtTsuki20, .NTsuki20) '月20
            HtsCommon.SetNValue(txtTsuki21, .NTsuki21) '月21
            HtsCommon.SetNValue(txtTsuki22, .NTsuki22) '月22
            HtsCommon.SetNValue(txtTsuki23, .NTsuki23) '月23
        End With

    End Sub

#End Region

End Class
