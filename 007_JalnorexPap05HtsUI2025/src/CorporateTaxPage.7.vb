' Fills the 簿７ page's text controls from the single stored record in
' ShinkokushoInputData.HtsB05x02Data.M_HtsB05x02. SetDataB05x02 does nothing unless that list has
' at least one entry. When it has one, it calls setRendouMode first and then reads element 0 only.
' Each stored field is handed, with its target control, to HtsCommon.SetNValue. Totals arrive as
' stored fields, and no arithmetic is done here. The blocks run 法人, 道府県民税, 市町村民税, 事業税, the other
' taxes and the 所得税額等 detail statement, and a few 法人 controls are written at the very end.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.CustomControl
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute

Partial Public Class frmHtsB05x02
    Inherits frmHtsTreePageBase

#Region "表示処理"
    ''' <summary>
    ''' 共通データをコントロールに反映
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataB05x02()
        ' An empty list skips the whole body, setRendouMode included, so every control keeps
        ' whatever it showed before. A list holding three records still shows element 0 alone, and
        ' the later records are never read by this method.
        If 0 < ShinkokushoInputData.HtsB05x02Data.M_HtsB05x02.Count Then
            '簿７再表示時に必要な値がm_HtsB05x02に設定された『後』でなければ処理は通せない
            '連動モードの設定
            setRendouMode()
            '１行データのため before の条件はなし
            With ShinkokushoInputData.HtsB05x02Data.M_HtsB05x02(0)
                '事業年度
                '法人
                HtsCommon.SetNValue(txtHojinHojinNendo1_1, .NHojin1JigyoNendoFrom)
                ' Date boxes come in pairs per tax. The _1 suffix takes the From field and the _2
                ' suffix takes the To field, and the leading digit picks period 1 or 2. For
                ' example, txtHojinNendo2_2 receives NHojin2JigyoNendoTo. The first box is named
                ' txtHojinHojinNendo1_1 as it stands.
                HtsCommon.SetNValue(txtHojinNendo1_2, .NHojin1JigyoNendoTo)
                HtsCommon.SetNValue(txtHojinNendo2_1, .NHojin2JigyoNendoFrom)
                HtsCommon.SetNValue(txtHojinNendo2_2, .NHojin2JigyoNendoTo)
                '道府県民税
                HtsCommon.SetNValue(txtDofukenNendo1_1, .NDofuken1JigyoNendoFrom)
                HtsCommon.SetNValue(txtDofukenNendo1_2, .NDofuken1JigyoNendoTo)
                HtsCommon.SetNValue(txtDofukenNendo2_1, .NDofuken2JigyoNendoFrom)
                HtsCommon.SetNValue(txtDofukenNendo2_2, .NDofuken2JigyoNendoTo)
                '市町村民税
                HtsCommon.SetNValue(txtShityosonNendo1_1, .NShichoson1JigyoNendoFrom)
                HtsCommon.SetNValue(txtShityosonNendo1_2, .NShichoson1JigyoNendoTo)
                HtsCommon.SetNValue(txtShityosonNendo2_1, .NShichoson2JigyoNendoFrom)
                HtsCommon.SetNValue(txtShityosonNendo2_2, .NShichoson2JigyoNendoTo)
                '事業税等
                HtsCommon.SetNValue(txtJigyozeiNendo1_1, .NJigyo1JigyoNendoFrom)
                HtsCommon.SetNValue(txtJigyozeiNendo1_2, .NJigyo1JigyoNendoTo)
                HtsCommon.SetNValue(txtJigyozeiNendo2_1, .NJigyo2JigyoNendoFrom)
                HtsCommon.SetNValue(txtJigyozeiNendo2_2, .NJigyo2JigyoNendoTo)
                '法人 1-1
                HtsCommon.SetNValue(txtHojinNendo1_1Kin1, .NHojin1KishuMinouZeiKampu)
                ' Column numbers follow the field stems across the sheet: 1 is KishuMinou, 3 is
                ' JutoTorikuzushi, 4 is Karibarai, 5 is Sonkin and 6 is KimatsuMinou. In the 法人
                ' period rows, a _1KinN control takes the Kampu field and a _2KinN control takes
                ' the plain one. For example, txtHojinNendo1_1Kin4 gets
                ' NHojin1KaribaraiKeiriNofuKampu, while txtHojinNendo1_2Kin4 gets
                ' NHojin1KaribaraiKeiriNofu.
                HtsCommon.SetNValue(txtHojinNendo1_1Kin3, .NHojin1JutoTorikuzushiNofuKampu)
                HtsCommon.SetNValue(txtHojinNendo1_1Kin4, .NHojin1KaribaraiKeiriNofuKampu)
                HtsCommon.SetNValue(txtHojinNendo1_1Kin5, .NHojin1SonkinKeiriNofuKampu)
                HtsCommon.SetNValue(txtHojinNendo1_1Kin6, .NHojin1KimatsuMinouZeiKampu)
                '法人 1-2
                HtsCommon.SetNValue(txtHojinNendo1_2Kin1, .NHojin1KishuMinouZei)
                HtsCommon.SetNValue(txtHojinNendo1_2Kin3, .NHojin1JutoTorikuzushiNofu)
                HtsCommon.SetNValue(txtHojinNendo1_2Kin4, .NHojin1KaribaraiKeiriNofu)
                HtsCommon.SetNValue(txtHojinNendo1_2Kin5, .NHojin1SonkinKeiriNofu)
                HtsCommon.SetNValue(txtHojinNendo1_2Kin6, .NHojin1KimatsuMinouZei)
                '法人 2-1
                HtsCommon.SetNValue(txtHojinNendo2_1Kin1, .NHojin2KishuMinouZeiKampu)
                ' Kin2 is never written for the 法人 period rows in this method. Column 2 of 法人
                ' reaches the screen only through txtHojinKakutei2, txtHojinKei2 and
                ' txtHojinTyukan2.
                HtsCommon.SetNValue(txtHojinNendo2_1Kin3, .NHojin2JutoTorikuzushiNofuKampu)
                HtsCommon.SetNValue(txtHojinNendo2_1Kin4, .NHojin2KaribaraiKeiriNofuKampu)
                HtsCommon.SetNValue(txtHojinNendo2_1Kin5, .NHojin2SonkinKeiriNofuKampu)
                HtsCommon.SetNValue(txtHojinNendo2_1Kin6, .NHojin2KimatsuMinouZeiKampu)
                '法人 2-2
                HtsCommon.SetNValue(txtHojinNendo2_2Kin1, .NHojin2KishuMinouZei)
                HtsCommon.SetNValue(txtHojinNendo2_2Kin3, .NHojin2JutoTorikuzushiNofu)
                HtsCommon.SetNValue(txtHojinNendo2_2Kin4, .NHojin2KaribaraiKeiriNofu)
                HtsCommon.SetNValue(txtHojinNendo2_2Kin5, .NHojin2SonkinKeiriNofu)
                HtsCommon.SetNValue(txtHojinNendo2_2Kin6, .NHojin2KimatsuMinouZei)
                '法人 中間
                HtsCommon.SetNValue(txtHojinTyukan3, .NHojinChukanJutoTorikuzushiNofu)
                ' This 中間 block covers columns 3 to 6. Its column 2, txtHojinTyukan2, is set near
                ' the end of the With block, so moving that later line must keep it inside the
                ' With.
                HtsCommon.SetNValue(txtHojinTyukan4, .NHojinChukanKaribaraiKeiriNofu)
                HtsCommon.SetNValue(txtHojinTyukan5, .NHojinChukanSonkinKeiriNofu)
                HtsCommon.SetNValue(txtHojinTyukan6, .NHojinChukanKimatsuMinouZei)
                '法人 確定
                HtsCommon.SetNValue(txtHojinKakutei2, .NHojinKakuteiToukiHasseiZei)
                '法人 計
                HtsCommon.SetNValue(txtHojinKei1, .NHojinTotalKishuMinouZei)
                ' The 計 boxes show stored Total fields. Nothing here sums the rows above, so
                ' changing a row field alone leaves these boxes as they were. For example,
                ' txtHojinKei5 simply shows NHojinTotalSonkinKeiriNofu.
                HtsCommon.SetNValue(txtHojinKei2, .NHojinTotalToukiHasseiZei)
                HtsCommon.SetNValue(txtHojinKei3, .NHojinTotalJutoTorikuzushiNofu)
                HtsCommon.SetNValue(txtHojinKei4, .NHojinTotalKaribaraiKeiriNofu)
                HtsCommon.SetNValue(txtHojinKei5, .NHojinTotalSonkinKeiriNofu)
                HtsCommon.SetNValue(txtHojinKei6, .NHojinTotalKimatsuMinouZei)
                '道府県 前年度 1-1
                HtsCommon.SetNValue(txtDofukenNendo1_1Kin1, .NDofuken1KishuMinouZeiKampu)
                ' 道府県民税 keeps the 法人 layout. The _1 rows take the Kampu fields, the _2 rows take
                ' the plain fields, and Kin2 is skipped in both rows.
                HtsCommon.SetNValue(txtDofukenNendo1_1Kin3, .NDofuken1JutoTorikuzushiNofuKampu)
                HtsCommon.SetNValue(txtDofukenNendo1_1Kin4, .NDofuken1KaribaraiKeiriNofuKampu)
                HtsCommon.SetNValue(txtDofukenNendo1_1Kin5, .NDofuken1SonkinKeiriNofuKampu)
                HtsCommon.SetNValue(txtDofukenNendo1_1Kin6, .NDofuken1KimatsuMinouZeiKampu)
                '道府県 前年度 1-2
                HtsCommon.SetNValue(txtDofukenNendo1_2Kin1, .NDofuken1KishuMinouZei)
                HtsCommon.SetNValue(txtDofukenNendo1_2Kin3, .NDofuken1JutoTorikuzushiNofu)
                HtsCommon.SetNValue(txtDofukenNendo1_2Kin4, .NDofuken1KaribaraiKeiriNofu)
                HtsCommon.SetNValue(txtDofukenNendo1_2Kin5, .NDofuken1SonkinKeiriNofu)
                HtsCommon.SetNValue(txtDofukenNendo1_2Kin6, .NDofuken1KimatsuMinouZei)
                '道府県 当該期 2-1
                HtsCommon.SetNValue(txtDofukenNendo2_1Kin1, .NDofuken2KishuMinouZeiKampu)
                ' Period 2 follows the same Kampu and plain split, with fields from NDofuken2
                ' rather than NDofuken1.
                HtsCommon.SetNValue(txtDofukenNendo2_1Kin3, .NDofuken2JutoTorikuzushiNofuKampu)
                HtsCommon.SetNValue(txtDofukenNendo2_1Kin4, .NDofuken2KaribaraiKeiriNofuKampu)
                HtsCommon.SetNValue(txtDofukenNendo2_1Kin5, .NDofuken2SonkinKeiriNofuKampu)
                HtsCommon.SetNValue(txtDofukenNendo2_1Kin6, .NDofuken2KimatsuMinouZeiKampu)
                '道府県 当該期 2-2
                HtsCommon.SetNValue(txtDofukenNendo2_2Kin1, .NDofuken2KishuMinouZei)
                HtsCommon.SetNValue(txtDofukenNendo2_2Kin3, .NDofuken2JutoTorikuzushiNofu)
                HtsCommon.SetNValue(txtDofukenNendo2_2Kin4, .NDofuken2KaribaraiKeiriNofu)
                HtsCommon.SetNValue(txtDofukenNendo2_2Kin5, .NDofuken2SonkinKeiriNofu)
                HtsCommon.SetNValue(txtDofukenNendo2_2Kin6, .NDofuken2KimatsuMinouZei)
                '道府県 差引 1-2
                HtsCommon.SetNValue(txtDofukenChukanToukiHasseiZei, .NDofukenChukanToukiHasseiZei)
                '道府県 差引 3-6
                HtsCommon.SetNValue(txtDofukenTyukan3, .NDofukenChukanJutoTorikuzushiNofu)
                ' Unlike 法人, the 道府県 中間 column 2 has its own control,
                ' txtDofukenChukanToukiHasseiZei, which is written just before columns 3 to 6.
                HtsCommon.SetNValue(txtDofukenTyukan4, .NDofukenChukanKaribaraiKeiriNofu)
                HtsCommon.SetNValue(txtDofukenTyukan5, .NDofukenChukanSonkinKeiriNofu)
                HtsCommon.SetNValue(txtDofukenTyukan6, .NDofukenChukanKimatsuMinouZei)
                '道府県 確定 1-1
                HtsCommon.SetNValue(txtDofukenKakuteiToukiHasseiKampuZei, .NDofukenKakuteiToukiHasseiKampuZei)
                ' 確定 is split into a Kampu pair, for 当期発生 and 期末未納, and a Noufu pair below it.
                ' Each of the four amounts goes to its own control. On the Noufu side, the 期末未納
                ' box is named txtDofukenKakutei2_ as it stands.
                HtsCommon.SetNValue(txtDofukenKakutei1_6, .NDofukenKakuteiKimatsuMinouKampuZei)
                '道府県 確定 
                HtsCommon.SetNValue(txtDofukenKakuteiToukiHasseiNoufuZei, .NDofukenKakuteiToukiHasseiNoufuZei)
                HtsCommon.SetNValue(txtDofukenKakutei2_, .NDofukenKakuteiKimatsuMinouNoufuZei)
                '道府県 計
                HtsCommon.SetNValue(txtDofukenKei1, .NDofukenTotalKishuMinouZei)
                ' These are stored totals as well; they are not recomputed from the period, 中間 or
                ' 確定 rows.
                HtsCommon.SetNValue(txtDofukenKei2, .NDofukenTotalToukiHasseiZei)
                HtsCommon.SetNValue(txtDofukenKei3, .NDofukenTotalJutoTorikuzushiNofu)
                HtsCommon.SetNValue(txtDofukenKei4, .NDofukenTotalKaribaraiKeiriNofu)
                HtsCommon.SetNValue(txtDofukenKei5, .NDofukenTotalSonkinKeiriNofu)
                HtsCommon.SetNValue(txtDofukenKei6, .NDofukenTotalKimatsuMinouZei)
                '市町村 前年度 1-1
                HtsCommon.SetNValue(txtShityosonNendo1_1Kin1, .NShichoson1KishuMinouZeiKampu)
                ' 市町村民税 repeats the 道府県 pattern with NShichoson fields. The control names use the
                ' Shityoson spelling while the fields use Shichoson, so search for both when
                ' tracing a value.
                HtsCommon.SetNValue(txtShityosonNendo1_1Kin3, .NShichoson1JutoTorikuzushiNofuKampu)
                HtsCommon.SetNValue(txtShityosonNendo1_1Kin4, .NShichoson1KaribaraiKeiriNofuKampu)
                HtsCommon.SetNValue(txtShityosonNendo1_1Kin5, .NShichoson1SonkinKeiriNofuKampu)
                HtsCommon.SetNValue(txtShityosonNendo1_1Kin6, .NShichoson1KimatsuMinouZeiKampu)
                '市町村 前年度 1-2
                HtsCommon.SetNValue(txtShityosonNendo1_2Kin1, .NShichoson1KishuMinouZei)
                HtsCommon.SetNValue(txtShityosonNendo1_2Kin3, .NShichoson1JutoTorikuzushiNofu)
                HtsCommon.SetNValue(txtShityosonNendo1_2Kin4, .NShichoson1KaribaraiKeiriNofu)
                HtsCommon.SetNValue(txtShityosonNendo1_2Kin5, .NShichoson1SonkinKeiriNofu)
                HtsCommon.SetNValue(txtShityosonNendo1_2Kin6, .NShichoson1KimatsuMinouZei)
                '市町村 当該期 2-1
                HtsCommon.SetNValue(txtShityosonNendo2_1Kin1, .NShichoson2KishuMinouZeiKampu)
                ' Period 2 uses NShichoson2 fields, with the Kampu split on _1 and the plain
                ' fields on _2.
                HtsCommon.SetNValue(txtShityosonNendo2_1Kin3, .NShichoson2JutoTorikuzushiNofuKampu)
                HtsCommon.SetNValue(txtShityosonNendo2_1Kin4, .NShichoson2KaribaraiKeiriNofuKampu)
                HtsCommon.SetNValue(txtShityosonNendo2_1Kin5, .NShichoson2SonkinKeiriNofuKampu)
                HtsCommon.SetNValue(txtShityosonNendo2_1Kin6, .NShichoson2KimatsuMinouZeiKampu)
                '市町村 当該期 2-2
                HtsCommon.SetNValue(txtShityosonNendo2_2Kin1, .NShichoson2KishuMinouZei)
                HtsCommon.SetNValue(txtShityosonNendo2_2Kin3, .NShichoson2JutoTorikuzushiNofu)
                HtsCommon.SetNValue(txtShityosonNendo2_2Kin4, .NShichoson2KaribaraiKeiriNofu)
                HtsCommon.SetNValue(txtShityosonNendo2_2Kin5, .NShichoson2SonkinKeiriNofu)
                HtsCommon.SetNValue(txtShityosonNendo2_2Kin6, .NShichoson2KimatsuMinouZei)
                '市町村 差引 1-2
                HtsCommon.SetNValue(txtShichosonChukanToukiHasseiZei, .NShichosonChukanToukiHasseiZei)
                '市町村 差引 3-6
                HtsCommon.SetNValue(txtShityosonTyukan3, .NShichosonChukanJutoTorikuzushiNofu)
                ' Column 2 of 中間 was set just above through txtShichosonChukanToukiHasseiZei, and
                ' these calls cover columns 3 to 6.
                HtsCommon.SetNValue(txtShityosonTyukan4, .NShichosonChukanKaribaraiKeiriNofu)
                HtsCommon.SetNValue(txtShityosonTyukan5, .NShichosonChukanSonkinKeiriNofu)
                HtsCommon.SetNValue(txtShityosonTyukan6, .NShichosonChukanKimatsuMinouZei)
                '市町村 確定 1-2
                HtsCommon.SetNValue(txtShichosonKakuteiToukiHasseiKampuZei, .NShichosonKakuteiToukiHasseiKampuZei)
                ' 確定 again pairs Kampu and Noufu amounts. The Noufu 期末未納 control here is
                ' txtShityosonKakutei2_6, whereas the 道府県 counterpart is txtDofukenKakutei2_.
                HtsCommon.SetNValue(txtShityosonKakutei1_6, .NShichosonKakuteiKimatsuMinouKampuZei)
                '市町村 確定
                HtsCommon.SetNValue(txtShichosonKakuteiToukiHasseiNoufuZei, .NShichosonKakuteiToukiHasseiNoufuZei)
                HtsCommon.SetNValue(txtShityosonKakutei2_6, .NShichosonKakuteiKimatsuMinouNoufuZei)
                '市町村 計
                HtsCommon.SetNValue(txtShityosonKei1, .NShichosonTotalKishuMinouZei)
                ' The displayed totals come from the NShichosonTotal fields as stored.
                HtsCommon.SetNValue(txtShityosonKei2, .NShichosonTotalToukiHasseiZei)
                HtsCommon.SetNValue(txtShityosonKei3, .NShichosonTotalJutoTorikuzushiNofu)
                HtsCommon.SetNValue(txtShityosonKei4, .NShichosonTotalKaribaraiKeiriNofu)
                HtsCommon.SetNValue(txtShityosonKei5, .NShichosonTotalSonkinKeiriNofu)
                HtsCommon.SetNValue(txtShityosonKei6, .NShichosonTotalKimatsuMinouZei)
                '事業税 前年度 1-1
                HtsCommon.SetNValue(txtJigyozeiNendo1Kin1, .NJigyo1KishuMinouZei)
                ' 事業税 has no Kampu split. Each period is a single row with all six columns, Kin2
                ' included. Period 1 fills txtJigyozeiNendo1KinN, and this block writes no 確定 row.
                HtsCommon.SetNValue(txtJigyozeiNendo1Kin2, .NJigyo1ToukiHasseiZei)
                HtsCommon.SetNValue(txtJigyozeiNendo1Kin3, .NJigyo1JutoTorikuzushiNofu)
                HtsCommon.SetNValue(txtJigyozeiNendo1Kin4, .NJigyo1KaribaraiKeiriNofu)
                HtsCommon.SetNValue(txtJigyozeiNendo1Kin5, .NJigyo1SonkinKeiriNofu)
                HtsCommon.SetNValue(txtJigyozeiNendo1Kin6, .NJigyo1KimatsuMinouZei)
                '事業税 前年度 1-2
                HtsCommon.SetNValue(txtJigyozeiNendo2Kin1, .NJigyo2KishuMinouZei)
                ' Period 2 writes txtJigyozeiNendo2KinN from the NJigyo2 fields. For example,
                ' txtJigyozeiNendo2Kin2 gets NJigyo2ToukiHasseiZei.
                HtsCommon.SetNValue(txtJigyozeiNendo2Kin2, .NJigyo2ToukiHasseiZei)
                HtsCommon.SetNValue(txtJigyozeiNendo2Kin3, .NJigyo2JutoTorikuzushiNofu)
                HtsCommon.SetNValue(txtJigyozeiNendo2Kin4, .NJigyo2KaribaraiKeiriNofu)
                HtsCommon.SetNValue(txtJigyozeiNendo2Kin5, .NJigyo2SonkinKeiriNofu)
                HtsCommon.SetNValue(txtJigyozeiNendo2Kin6, .NJigyo2KimatsuMinouZei)
                '事業税 中間納付
                HtsCommon.SetNValue(txtJigyoChukanToukiHasseiZei, .NJigyoChukanToukiHasseiZei)
                ' 中間 writes column 2 through txtJigyoChukanToukiHasseiZei, just above, and then
                ' columns 3 to 6 into the txtJigyozeiToukiTyukanN controls.
                HtsCommon.SetNValue(txtJigyozeiToukiTyukan3, .NJigyoChukanJutoTorikuzushiNofu)
                HtsCommon.SetNValue(txtJigyozeiToukiTyukan4, .NJigyoChukanKaribaraiKeiriNofu)
                HtsCommon.SetNValue(txtJigyozeiToukiTyukan5, .NJigyoChukanSonkinKeiriNofu)
                HtsCommon.SetNValue(txtJigyozeiToukiTyukan6, .NJigyoChukanKimatsuMinouZei)
                '事業税 計
                HtsCommon.SetNValue(txtJigyozeiKei1, .NJigyoTotalKishuMinouZei)
                ' The 事業税 totals are the stored NJigyoTotal fields, with all six columns present.
                HtsCommon.SetNValue(txtJigyozeiKei2, .NJigyoTotalToukiHasseiZei)
                HtsCommon.SetNValue(txtJigyozeiKei3, .NJigyoTotalJutoTorikuzushiNofu)
                HtsCommon.SetNValue(txtJigyozeiKei4, .NJigyoTotalKaribaraiKeiriNofu)
                HtsCommon.SetNValue(txtJigyozeiKei5, .NJigyoTotalSonkinKeiriNofu)
                HtsCommon.SetNValue(txtJigyozeiKei6, .NJigyoTotalKimatsuMinouZei)
                'その他 算入利子税 1
                HtsCommon.SetNValue(txtRishizei1, .NOtherSannyuRishiKishuGaku)
                ' The other-tax rows use plain 1 to 6 numbering with Gaku fields: Kishu, Touki,
                ' Juto, Karibarai, Sonkin and Kimatsu. For example, txtRishizei4 gets
                ' NOtherSannyuRishiKaribaraiGaku, and txtRishizei6 gets
                ' NOtherSannyuRishiKimatsuGaku.
                HtsCommon.SetNValue(txtRishizei2, .NOtherSannyuRishiToukiGaku)
                HtsCommon.SetNValue(txtRishizei3, .NOtherSannyuRishiJutoGaku)
                HtsCommon.SetNValue(txtRishizei4, .NOtherSannyuRishiKaribaraiGaku)
                HtsCommon.SetNValue(txtRishizei5, .NOtherSannyuRishiSonkinGaku)
                HtsCommon.SetNValue(txtRishizei6, .NOtherSannyuRishiKimatsuGaku)
                'その他 算入延滞金 1
                HtsCommon.SetNValue(txtEntaiKin1_1, .NOtherSannyuEntaiKishuGaku)
                ' The 延滞金 row on the Sannyu side fills txtEntaiKin1_1 to txtEntaiKin1_6. The
                ' Fusannyu 延滞金 row below uses txtEntaiKin2_N, so the digit before the underscore
                ' picks the side.
                HtsCommon.SetNValue(txtEntaiKin1_2, .NOtherSannyuEntaiToukiGaku)
                HtsCommon.SetNValue(txtEntaiKin1_3, .NOtherSannyuEntaiJutoGaku)
                HtsCommon.SetNValue(txtEntaiKin1_4, .NOtherSannyuEntaiKaribaraiGaku)
                HtsCommon.SetNValue(txtEntaiKin1_5, .NOtherSannyuEntaiSonkinGaku)
                HtsCommon.SetNValue(txtEntaiKin1_6, .NOtherSannyuEntaiKimatsuGaku)
                '(2)その他 算入公表の地方税
                HtsCommon.SetNValue(txtSpaceName1, .NOtherSannyuZeimoku1Name)
                ' The free-named rows pass the stored name through the same SetNValue helper as
                ' the amounts, and then six amounts into txtSpace1Kin1 to txtSpace1Kin6.
                HtsCommon.SetNValue(txtSpace1Kin1, .NOtherSannyuZeimoku1KishuGaku)
                HtsCommon.SetNValue(txtSpace1Kin2, .NOtherSannyuZeimoku1ToukiGaku)
                HtsCommon.SetNValue(txtSpace1Kin3, .NOtherSannyuZeimoku1JutoGaku)
                HtsCommon.SetNValue(txtSpace1Kin4, .NOtherSannyuZeimoku1KaribaraiGaku)
                HtsCommon.SetNValue(txtSpace1Kin5, .NOtherSannyuZeimoku1SonkinGaku)
                HtsCommon.SetNValue(txtSpace1Kin6, .NOtherSannyuZeimoku1KimatsuGaku)
                ' The second Sannyu named row fills txtSpaceName2 and txtSpace2KinN from the
                ' Zeimoku2 fields.
                HtsCommon.SetNValue(txtSpaceName2, .NOtherSannyuZeimoku2Name)
                HtsCommon.SetNValue(txtSpace2Kin1, .NOtherSannyuZeimoku2KishuGaku)
                HtsCommon.SetNValue(txtSpace2Kin2, .NOtherSannyuZeimoku2ToukiGaku)
                HtsCommon.SetNValue(txtSpace2Kin3, .NOtherSannyuZeimoku2JutoGaku)
                HtsCommon.SetNValue(txtSpace2Kin4, .NOtherSannyuZeimoku2KaribaraiGaku)
                HtsCommon.SetNValue(txtSpace2Kin5, .NOtherSannyuZeimoku2SonkinGaku)
                HtsCommon.SetNValue(txtSpace2Kin6, .NOtherSannyuZeimoku2KimatsuGaku)
                '非算入 その他 加算金
                HtsCommon.SetNValue(txtKasan1, .NOtherFusannyuKasanKishuGaku)
                ' From here the fields carry the Fusannyu prefix instead of Sannyu. 加算金 uses the
                ' same six-column order, for example txtKasan3 gets NOtherFusannyuKasanJutoGaku.
                HtsCommon.SetNValue(txtKasan2, .NOtherFusannyuKasanToukiGaku)
                HtsCommon.SetNValue(txtKasan3, .NOtherFusannyuKasanJutoGaku)
                HtsCommon.SetNValue(txtKasan4, .NOtherFusannyuKasanKaribaraiGaku)
                HtsCommon.SetNValue(txtKasan5, .NOtherFusannyuKasanSonkinGaku)
                HtsCommon.SetNValue(txtKasan6, .NOtherFusannyuKasanKimatsuGaku)
                '非算入 延滞金 1-1
                HtsCommon.SetNValue(txtEntaizei1, .NOtherFusannyuEntaiZeiKishuGaku)
                ' Two separate stored sets feed two rows here: the EntaiZei fields go to
                ' txtEntaizeiN, and the EntaiKin fields go to txtEntaiKin2_N below.
                HtsCommon.SetNValue(txtEntaizei2, .NOtherFusannyuEntaiZeiToukiGaku)
                HtsCommon.SetNValue(txtEntaizei3, .NOtherFusannyuEntaiZeiJutoGaku)
                HtsCommon.SetNValue(txtEntaizei4, .NOtherFusannyuEntaiZeiKaribaraiGaku)
                HtsCommon.SetNValue(txtEntaizei5, .NOtherFusannyuEntaiZeiSonkinGaku)
                HtsCommon.SetNValue(txtEntaizei6, .NOtherFusannyuEntaiZeiKimatsuGaku)
                '非算入 延滞金 2-2
                HtsCommon.SetNValue(txtEntaiKin2_1, .NOtherFusannyuEntaiKinKishuGaku)
                HtsCommon.SetNValue(txtEntaiKin2_2, .NOtherFusannyuEntaiKinToukiGaku)
                HtsCommon.SetNValue(txtEntaiKin2_3, .NOtherFusannyuEntaiKinJutoGaku)
                HtsCommon.SetNValue(txtEntaiKin2_4, .NOtherFusannyuEntaiKinKaribaraiGaku)
                HtsCommon.SetNValue(txtEntaiKin2_5, .NOtherFusannyuEntaiKinSonkinGaku)
                HtsCommon.SetNValue(txtEntaiKin2_6, .NOtherFusannyuEntaiKinKimatsuGaku)
                '非算入 過怠税 1-1
                HtsCommon.SetNValue(txtKataizei1, .NOtherFusannyuKataiZeiKishuGaku)
                ' The 過怠税 row maps txtKataizei1 to 6 onto the KataiZei Kishu through Kimatsu
                ' amounts in the usual order.
                HtsCommon.SetNValue(txtKataizei2, .NOtherFusannyuKataiZeiToukiGaku)
                HtsCommon.SetNValue(txtKataizei3, .NOtherFusannyuKataiZeiJutoGaku)
                HtsCommon.SetNValue(txtKataizei4, .NOtherFusannyuKataiZeiKaribaraiGaku)
                HtsCommon.SetNValue(txtKataizei5, .NOtherFusannyuKataiZeiSonkinGaku)
                HtsCommon.SetNValue(txtKataizei6, .NOtherFusannyuKataiZeiKimatsuGaku)
                '非算入公表の地方税
                HtsCommon.SetNValue(txtSpaceName3, .NOtherFusannyuZeimoku1Name)
                ' The Fusannyu named rows use txtSpaceName3 and txtSpaceName4. Their amount fields
                ' carry an extra Zei in the stem, as in Zeimoku1ZeiKishuGaku, unlike the Sannyu
                ' named rows, so keep the exact names when editing.
                HtsCommon.SetNValue(txtSpace3Kin1, .NOtherFusannyuZeimoku1ZeiKishuGaku)
                HtsCommon.SetNValue(txtSpace3Kin2, .NOtherFusannyuZeimoku1ZeiToukiGaku)
                HtsCommon.SetNValue(txtSpace3Kin3, .NOtherFusannyuZeimoku1ZeiJutoGaku)
                HtsCommon.SetNValue(txtSpace3Kin4, .NOtherFusannyuZeimoku1ZeiKaribaraiGaku)
                HtsCommon.SetNValue(txtSpace3Kin5, .NOtherFusannyuZeimoku1ZeiSonkinGaku)
                HtsCommon.SetNValue(txtSpace3Kin6, .NOtherFusannyuZeimoku1ZeiKimatsuGaku)
                ' The second Fusannyu named row fills txtSpaceName4 and txtSpace4KinN from the
                ' Zeimoku2 fields.
                HtsCommon.SetNValue(txtSpaceName4, .NOtherFusannyuZeimoku2Name)
                HtsCommon.SetNValue(txtSpace4Kin1, .NOtherFusannyuZeimoku2ZeiKishuGaku)
                HtsCommon.SetNValue(txtSpace4Kin2, .NOtherFusannyuZeimoku2ZeiToukiGaku)
                HtsCommon.SetNValue(txtSpace4Kin3, .NOtherFusannyuZeimoku2ZeiJutoGaku)
                HtsCommon.SetNValue(txtSpace4Kin4, .NOtherFusannyuZeimoku2ZeiKaribaraiGaku)
                HtsCommon.SetNValue(txtSpace4Kin5, .NOtherFusannyuZeimoku2ZeiSonkinGaku)
                HtsCommon.SetNValue(txtSpace4Kin6, .NOtherFusannyuZeimoku2ZeiKimatsuGaku)
                '課税標準額に対する法人税の額から所得税額等が控除される場合の控除額の計算に関する明細書
                'No.2 損益計算書上の租税公課等仮勘定に計上した居住者等に係る所得税及び外国所得税の額
                HtsCommon.SetNValue(txtZenkiSihonShutsushi, .NKishuNozeiJutoKin)
                '(1)に計上した仮勘定の取崩経理をした場合の取崩し内容　
                HtsCommon.SetNValue(txtSpaceName6, .NTorikuzushiOtherKamoku)
                ' Kuriire and Torikuzushi fields are interleaved here. The control names do not
                ' echo the field names: txtSannyuNozeiJyutokin gets NKuriireNozeiJutoKin, and
                ' txtSpace6Kin gets NTorikuzushiOtherKin. This code is where each control is tied
                ' to its field.
                HtsCommon.SetNValue(txtSannyuNozeiJyutokin, .NKuriireNozeiJutoKin)
                HtsCommon.SetNValue(txtSpace6Kin, .NTorikuzushiOtherKin)
                HtsCommon.SetNValue(txtSpaceName5, .NKuriireKamokuName)
                HtsCommon.SetNValue(txtSpace5Kin, .NKuriireKamokuKin)
                ' txtKaribaraiZeikinKeshiin shows NTorikuzushiOtherKaribarai.
                HtsCommon.SetNValue(txtKaribaraiZeikinKeshiin, .NTorikuzushiOtherKaribarai)
                ' txtKei1 is the Kuriire total and txtKei2 is the Torikuzushi total. Both come
                ' from stored fields rather than from adding the boxes above.
                HtsCommon.SetNValue(txtKei1, .NKuriireTotal)
                HtsCommon.SetNValue(txtKei2, .NTorikuzushiTotal)
                '(2)に計上した仮勘定の取崩経理をしない場合に益金の額に算入される金額 内書き計４行目
                HtsCommon.SetNValue(txtHojinzeigakutou, .NTorikuzushiHojinZei)
                ' The Torikuzushi breakdown continues with 事業税, then the period-end 納税充当金 in
                ' txtKimatsuNozeiJyutokin.
                HtsCommon.SetNValue(txtJigyozei, .NTorikuzushiJigyoZei)
                HtsCommon.SetNValue(txtKimatsuNozeiJyutokin, .NKimatsuNozeiJutoKin)
                ' The 損金 amounts are kept as a pair: txtSonekiSannyu gets the Sannyu field and
                ' txtSonekiFusannyu gets the Fusannyu field.
                HtsCommon.SetNValue(txtSonekiSannyu, .NTorikuzushiOtherSonkinSannyu)
                HtsCommon.SetNValue(txtSonekiFusannyu, .NTorikuzushiOtherSonkinFusannyu)
                '法人 中間 2
                HtsCommon.SetNValue(txtHojinTyukan2, .NHojinChukanToukiHasseiZei)
                '法人 確定
                HtsCommon.SetNValue(txtHojinKakuteiToukiHasseiZeiKampu, .NHojinKakuteiToukiHasseiZeiKampu)
                ' In this method, these calls are the only writes to the 法人 確定 Kampu controls and
                ' to txtHojinKakutei6. Before this point, the 法人 確定 row has only txtHojinKakutei2
                ' set.
                HtsCommon.SetNValue(txtHojinKakuteiKimatsuMinouZeiKampu, .NHojinKakuteiKimatsuMinouZeiKampu)
                HtsCommon.SetNValue(txtHojinKakutei6, .NHojinKakuteiKimatsuMinouZei)
            End With
        End If
    End Sub
#End Region

End Class
