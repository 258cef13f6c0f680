' Copies the values entered on the B05x02 page into the first row of the HtsB05x02 table held by
' ShinkokushoInputData. GetDataB05x02 reuses the table's first row when one exists. Otherwise it
' builds a new row stamped with the office and client IDs from UserContext. Every period, amount
' and name column passes through HtsCommon.GetNValue. For controls that support overwriting, the
' control's IsOverWrite state goes into a matching Kbn column beside the value. A new row is added
' to the table only after all its columns are set. The method also reads the first row of
' HtsBeppyoRelation, so that table must already hold a row.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Common.UI

Partial Public Class frmHtsB05x02
    Inherits frmHtsTreePageBase

#Region "メソッド"

    ''' <summary>
    ''' The method takes no arguments and returns nothing, and its only effect is on
    ''' ShinkokushoInputData. Only index 0 of M_HtsB05x02 is read or written. A second call finds
    ''' Count = 1 and updates that same row rather than adding another.
    ''' </summary>
    Private Sub GetDataB05x02()

        ' Both branches below assign this variable before the With block uses it. It is either the
        ' table's existing first row or a detached new row.
        Dim row As HtsB05x02Data.M_HtsB05x02Row

        ' An empty table means nothing has been stored for this page yet. In that case a new row
        ' is built instead of indexing row 0, which does not exist.
        If ShinkokushoInputData.HtsB05x02Data.M_HtsB05x02.Count = 0 Then
            ' NewM_HtsB05x02Row gives a row with the table's schema but does not attach it. It
            ' stays detached until AddM_HtsB05x02Row at the end of the method.
            row = ShinkokushoInputData.HtsB05x02Data.M_HtsB05x02.NewM_HtsB05x02Row
            ' The key columns are set only on a new row. An existing row keeps the IDs it already
            ' has.
            row.JimushoID = UserContext.JimushoID
            row.NaibuID = UserContext.Komonsaki.NaibuID
            'ユーザオーバーライド区分
            row.TorikuzushiOtherSonkinSannyuKbn = False
            ' Both flags start False, but the With block later reassigns them from txtSonekiSannyu
            ' and txtSonekiFusannyu IsOverWrite. The stored values therefore follow those
            ' controls.
            row.TorikuzushiOtherSonkinFusannyuKbn = False
        Else
            ' For an existing row, any column not assigned below keeps its current value, for
            ' example NKuriireNozeiJutoKin when that assignment is skipped.
            row = ShinkokushoInputData.HtsB05x02Data.M_HtsB05x02(0)
        End If

        With row
            ' Each tax (Hojin, Dofuken, Shichoson, Jigyo) has a year 1 and a year 2. Each year has
            ' a From value taken from its _1 control and a To value taken from its _2 control.
            .NHojin1JigyoNendoFrom = HtsCommon.GetNValue(txtHojinHojinNendo1_1)
            .NHojin1JigyoNendoTo = HtsCommon.GetNValue(txtHojinNendo1_2)
            .NHojin2JigyoNendoFrom = HtsCommon.GetNValue(txtHojinNendo2_1)
            .NHojin2JigyoNendoTo = HtsCommon.GetNValue(txtHojinNendo2_2)
            .NDofuken1JigyoNendoFrom = HtsCommon.GetNValue(txtDofukenNendo1_1)
            .NDofuken1JigyoNendoTo = HtsCommon.GetNValue(txtDofukenNendo1_2)
            .NDofuken2JigyoNendoFrom = HtsCommon.GetNValue(txtDofukenNendo2_1)
            .NDofuken2JigyoNendoTo = HtsCommon.GetNValue(txtDofukenNendo2_2)
            .NShichoson1JigyoNendoFrom = HtsCommon.GetNValue(txtShityosonNendo1_1)
            .NShichoson1JigyoNendoTo = HtsCommon.GetNValue(txtShityosonNendo1_2)
            .NShichoson2JigyoNendoFrom = HtsCommon.GetNValue(txtShityosonNendo2_1)
            .NShichoson2JigyoNendoTo = HtsCommon.GetNValue(txtShityosonNendo2_2)
            .NJigyo1JigyoNendoFrom = HtsCommon.GetNValue(txtJigyozeiNendo1_1)
            .NJigyo1JigyoNendoTo = HtsCommon.GetNValue(txtJigyozeiNendo1_2)
            .NJigyo2JigyoNendoFrom = HtsCommon.GetNValue(txtJigyozeiNendo2_1)
            .NJigyo2JigyoNendoTo = HtsCommon.GetNValue(txtJigyozeiNendo2_2)
            ' The Hojin, Dofuken and Shichoson year rows share one pattern: _1 controls feed the
            ' Kampu columns and _2 controls feed the matching non-Kampu columns. The suffixes map
            ' as Kin1 to KishuMinouZei, Kin3 to JutoTorikuzushiNofu, Kin4 to KaribaraiKeiriNofu,
            ' Kin5 to SonkinKeiriNofu and Kin6 to KimatsuMinouZei. For example,
            ' txtHojinNendo1_1Kin3 fills NHojin1JutoTorikuzushiNofuKampu. No Kin2 control is read
            ' in these rows.
            .NHojin1KishuMinouZeiKampu = HtsCommon.GetNValue(txtHojinNendo1_1Kin1)
            .NHojin1JutoTorikuzushiNofuKampu = HtsCommon.GetNValue(txtHojinNendo1_1Kin3)
            .NHojin1KaribaraiKeiriNofuKampu = HtsCommon.GetNValue(txtHojinNendo1_1Kin4)
            .NHojin1SonkinKeiriNofuKampu = HtsCommon.GetNValue(txtHojinNendo1_1Kin5)
            .NHojin1KimatsuMinouZeiKampu = HtsCommon.GetNValue(txtHojinNendo1_1Kin6)
            ' On the non-Kampu side of Hojin year 1, only Kin1, Kin3, Kin4 and Kin5 are read. No
            ' KimatsuMinouZei column is set here, unlike the Kampu side above.
            .NHojin1KishuMinouZei = HtsCommon.GetNValue(txtHojinNendo1_2Kin1)
            .NHojin1JutoTorikuzushiNofu = HtsCommon.GetNValue(txtHojinNendo1_2Kin3)
            .NHojin1KaribaraiKeiriNofu = HtsCommon.GetNValue(txtHojinNendo1_2Kin4)
            .NHojin1SonkinKeiriNofu = HtsCommon.GetNValue(txtHojinNendo1_2Kin5)
            .NHojin2KishuMinouZeiKampu = HtsCommon.GetNValue(txtHojinNendo2_1Kin1)
            .NHojin2JutoTorikuzushiNofuKampu = HtsCommon.GetNValue(txtHojinNendo2_1Kin3)
            .NHojin2KaribaraiKeiriNofuKampu = HtsCommon.GetNValue(txtHojinNendo2_1Kin4)
            .NHojin2SonkinKeiriNofuKampu = HtsCommon.GetNValue(txtHojinNendo2_1Kin5)
            .NHojin2KimatsuMinouZeiKampu = HtsCommon.GetNValue(txtHojinNendo2_1Kin6)
            .NHojin2KishuMinouZei = HtsCommon.GetNValue(txtHojinNendo2_2Kin1)
            .NHojin2JutoTorikuzushiNofu = HtsCommon.GetNValue(txtHojinNendo2_2Kin3)
            .NHojin2KaribaraiKeiriNofu = HtsCommon.GetNValue(txtHojinNendo2_2Kin4)
            .NHojin2SonkinKeiriNofu = HtsCommon.GetNValue(txtHojinNendo2_2Kin5)
            ' The Chukan lines read Tyukan3 to Tyukan5, with the same meaning as Kin3 to Kin5. The
            ' Hojin Tyukan2 value is stored further down together with the override columns.
            .NHojinChukanJutoTorikuzushiNofu = HtsCommon.GetNValue(txtHojinTyukan3)
            .NHojinChukanKaribaraiKeiriNofu = HtsCommon.GetNValue(txtHojinTyukan4)
            .NHojinChukanSonkinKeiriNofu = HtsCommon.GetNValue(txtHojinTyukan5)
            .NDofuken1KishuMinouZeiKampu = HtsCommon.GetNValue(txtDofukenNendo1_1Kin1)
            .NDofuken1JutoTorikuzushiNofuKampu = HtsCommon.GetNValue(txtDofukenNendo1_1Kin3)
            .NDofuken1KaribaraiKeiriNofuKampu = HtsCommon.GetNValue(txtDofukenNendo1_1Kin4)
            .NDofuken1SonkinKeiriNofuKampu = HtsCommon.GetNValue(txtDofukenNendo1_1Kin5)
            .NDofuken1KimatsuMinouZeiKampu = HtsCommon.GetNValue(txtDofukenNendo1_1Kin6)
            .NDofuken1KishuMinouZei = HtsCommon.GetNValue(txtDofukenNendo1_2Kin1)
            .NDofuken1JutoTorikuzushiNofu = HtsCommon.GetNValue(txtDofukenNendo1_2Kin3)
            .NDofuken1KaribaraiKeiriNofu = HtsCommon.GetNValue(txtDofukenNendo1_2Kin4)
            .NDofuken1SonkinKeiriNofu = HtsCommon.GetNValue(txtDofukenNendo1_2Kin5)
            .NDofuken2KishuMinouZeiKampu = HtsCommon.GetNValue(txtDofukenNendo2_1Kin1)
            .NDofuken2JutoTorikuzushiNofuKampu = HtsCommon.GetNValue(txtDofukenNendo2_1Kin3)
            .NDofuken2KaribaraiKeiriNofuKampu = HtsCommon.GetNValue(txtDofukenNendo2_1Kin4)
            .NDofuken2SonkinKeiriNofuKampu = HtsCommon.GetNValue(txtDofukenNendo2_1Kin5)
            .NDofuken2KimatsuMinouZeiKampu = HtsCommon.GetNValue(txtDofukenNendo2_1Kin6)
            .NDofuken2KishuMinouZei = HtsCommon.GetNValue(txtDofukenNendo2_2Kin1)
            .NDofuken2JutoTorikuzushiNofu = HtsCommon.GetNValue(txtDofukenNendo2_2Kin3)
            .NDofuken2KaribaraiKeiriNofu = HtsCommon.GetNValue(txtDofukenNendo2_2Kin4)
            .NDofuken2SonkinKeiriNofu = HtsCommon.GetNValue(txtDofukenNendo2_2Kin5)
            ' Dofuken year 2 is the only year row whose _2 side also reads Kin6, into
            ' NDofuken2KimatsuMinouZei.
            .NDofuken2KimatsuMinouZei = HtsCommon.GetNValue(txtDofukenNendo2_2Kin6)
            ' The Dofuken Chukan row takes its ToukiHasseiZei from a separately named control.
            ' Hojin handles the equivalent value in the override block instead.
            .NDofukenChukanToukiHasseiZei = HtsCommon.GetNValue(txtDofukenChukanToukiHasseiZei)
            .NDofukenChukanJutoTorikuzushiNofu = HtsCommon.GetNValue(txtDofukenTyukan3)
            .NDofukenChukanKaribaraiKeiriNofu = HtsCommon.GetNValue(txtDofukenTyukan4)
            .NDofukenChukanSonkinKeiriNofu = HtsCommon.GetNValue(txtDofukenTyukan5)
            ' Each Kakutei line uses two separately named controls, one for the Kampu amount and
            ' one for the Noufu amount.
            .NDofukenKakuteiToukiHasseiKampuZei = HtsCommon.GetNValue(txtDofukenKakuteiToukiHasseiKampuZei)
            .NDofukenKakuteiToukiHasseiNoufuZei = HtsCommon.GetNValue(txtDofukenKakuteiToukiHasseiNoufuZei)
            .NShichoson1KishuMinouZeiKampu = HtsCommon.GetNValue(txtShityosonNendo1_1Kin1)
            .NShichoson1JutoTorikuzushiNofuKampu = HtsCommon.GetNValue(txtShityosonNendo1_1Kin3)
            .NShichoson1KaribaraiKeiriNofuKampu = HtsCommon.GetNValue(txtShityosonNendo1_1Kin4)
            .NShichoson1SonkinKeiriNofuKampu = HtsCommon.GetNValue(txtShityosonNendo1_1Kin5)
            .NShichoson1KimatsuMinouZeiKampu = HtsCommon.GetNValue(txtShityosonNendo1_1Kin6)
            .NShichoson1KishuMinouZei = HtsCommon.GetNValue(txtShityosonNendo1_2Kin1)
            .NShichoson1JutoTorikuzushiNofu = HtsCommon.GetNValue(txtShityosonNendo1_2Kin3)
            .NShichoson1KaribaraiKeiriNofu = HtsCommon.GetNValue(txtShityosonNendo1_2Kin4)
            .NShichoson1SonkinKeiriNofu = HtsCommon.GetNValue(txtShityosonNendo1_2Kin5)
            .NShichoson2KishuMinouZeiKampu = HtsCommon.GetNValue(txtShityosonNendo2_1Kin1)
            .NShichoson2JutoTorikuzushiNofuKampu = HtsCommon.GetNValue(txtShityosonNendo2_1Kin3)
            .NShichoson2KaribaraiKeiriNofuKampu = HtsCommon.GetNValue(txtShityosonNendo2_1Kin4)
            .NShichoson2SonkinKeiriNofuKampu = HtsCommon.GetNValue(txtShityosonNendo2_1Kin5)
            .NShichoson2KimatsuMinouZeiKampu = HtsCommon.GetNValue(txtShityosonNendo2_1Kin6)
            .NShichoson2KishuMinouZei = HtsCommon.GetNValue(txtShityosonNendo2_2Kin1)
            .NShichoson2JutoTorikuzushiNofu = HtsCommon.GetNValue(txtShityosonNendo2_2Kin3)
            .NShichoson2KaribaraiKeiriNofu = HtsCommon.GetNValue(txtShityosonNendo2_2Kin4)
            .NShichoson2SonkinKeiriNofu = HtsCommon.GetNValue(txtShityosonNendo2_2Kin5)
            .NShichosonChukanToukiHasseiZei = HtsCommon.GetNValue(txtShichosonChukanToukiHasseiZei)
            .NShichosonChukanJutoTorikuzushiNofu = HtsCommon.GetNValue(txtShityosonTyukan3)
            .NShichosonChukanKaribaraiKeiriNofu = HtsCommon.GetNValue(txtShityosonTyukan4)
            .NShichosonChukanSonkinKeiriNofu = HtsCommon.GetNValue(txtShityosonTyukan5)
            .NShichosonKakuteiToukiHasseiKampuZei = HtsCommon.GetNValue(txtShichosonKakuteiToukiHasseiKampuZei)
            .NShichosonKakuteiToukiHasseiNoufuZei = HtsCommon.GetNValue(txtShichosonKakuteiToukiHasseiNoufuZei)
            'B05x02で追加
            .NShichosonKakuteiKimatsuMinouNoufuZei = HtsCommon.GetNValue(txtShityosonKakutei2_6)
            ' The Jigyo year rows have no _1/_2 split. Each year reads Kin1 to Kin5 directly, and
            ' Kin2 is used here, mapping to ToukiHasseiZei.
            .NJigyo1KishuMinouZei = HtsCommon.GetNValue(txtJigyozeiNendo1Kin1)
            .NJigyo1ToukiHasseiZei = HtsCommon.GetNValue(txtJigyozeiNendo1Kin2)
            .NJigyo1JutoTorikuzushiNofu = HtsCommon.GetNValue(txtJigyozeiNendo1Kin3)
            .NJigyo1KaribaraiKeiriNofu = HtsCommon.GetNValue(txtJigyozeiNendo1Kin4)
            .NJigyo1SonkinKeiriNofu = HtsCommon.GetNValue(txtJigyozeiNendo1Kin5)
            .NJigyo2KishuMinouZei = HtsCommon.GetNValue(txtJigyozeiNendo2Kin1)
            .NJigyo2ToukiHasseiZei = HtsCommon.GetNValue(txtJigyozeiNendo2Kin2)
            .NJigyo2JutoTorikuzushiNofu = HtsCommon.GetNValue(txtJigyozeiNendo2Kin3)
            .NJigyo2KaribaraiKeiriNofu = HtsCommon.GetNValue(txtJigyozeiNendo2Kin4)
            .NJigyo2SonkinKeiriNofu = HtsCommon.GetNValue(txtJigyozeiNendo2Kin5)
            ' The Jigyo Chukan amounts come from controls named txtJigyozeiToukiTyukan3 to 5.
            ' ToukiHasseiZei comes from its own control.
            .NJigyoChukanToukiHasseiZei = HtsCommon.GetNValue(txtJigyoChukanToukiHasseiZei)
            .NJigyoChukanJutoTorikuzushiNofu = HtsCommon.GetNValue(txtJigyozeiToukiTyukan3)
            .NJigyoChukanKaribaraiKeiriNofu = HtsCommon.GetNValue(txtJigyozeiToukiTyukan4)
            .NJigyoChukanSonkinKeiriNofu = HtsCommon.GetNValue(txtJigyozeiToukiTyukan5)
            ' Each Other Sannyu item has five amounts, with suffixes 1 to 5 mapping in order to
            ' KishuGaku, ToukiGaku, JutoGaku, KaribaraiGaku and SonkinGaku. For example,
            ' txtRishizei4 fills NOtherSannyuRishiKaribaraiGaku.
            .NOtherSannyuRishiKishuGaku = HtsCommon.GetNValue(txtRishizei1)
            .NOtherSannyuRishiToukiGaku = HtsCommon.GetNValue(txtRishizei2)
            .NOtherSannyuRishiJutoGaku = HtsCommon.GetNValue(txtRishizei3)
            .NOtherSannyuRishiKaribaraiGaku = HtsCommon.GetNValue(txtRishizei4)
            .NOtherSannyuRishiSonkinGaku = HtsCommon.GetNValue(txtRishizei5)
            .NOtherSannyuEntaiKishuGaku = HtsCommon.GetNValue(txtEntaiKin1_1)
            .NOtherSannyuEntaiToukiGaku = HtsCommon.GetNValue(txtEntaiKin1_2)
            .NOtherSannyuEntaiJutoGaku = HtsCommon.GetNValue(txtEntaiKin1_3)
            .NOtherSannyuEntaiKaribaraiGaku = HtsCommon.GetNValue(txtEntaiKin1_4)
            .NOtherSannyuEntaiSonkinGaku = HtsCommon.GetNValue(txtEntaiKin1_5)
            ' The free-item name columns are read with the same GetNValue helper as the amounts.
            ' txtSpaceName1 and 2 belong to the Sannyu items, and 3 and 4 to the Fusannyu items.
            .NOtherSannyuZeimoku1Name = HtsCommon.GetNValue(txtSpaceName1)
            .NOtherSannyuZeimoku1KishuGaku = HtsCommon.GetNValue(txtSpace1Kin1)
            .NOtherSannyuZeimoku1ToukiGaku = HtsCommon.GetNValue(txtSpace1Kin2)
            .NOtherSannyuZeimoku1JutoGaku = HtsCommon.GetNValue(txtSpace1Kin3)
            .NOtherSannyuZeimoku1KaribaraiGaku = HtsCommon.GetNValue(txtSpace1Kin4)
            .NOtherSannyuZeimoku1SonkinGaku = HtsCommon.GetNValue(txtSpace1Kin5)
            .NOtherSannyuZeimoku2Name = HtsCommon.GetNValue(txtSpaceName2)
            .NOtherSannyuZeimoku2KishuGaku = HtsCommon.GetNValue(txtSpace2Kin1)
            .NOtherSannyuZeimoku2ToukiGaku = HtsCommon.GetNValue(txtSpace2Kin2)
            .NOtherSannyuZeimoku2JutoGaku = HtsCommon.GetNValue(txtSpace2Kin3)
            .NOtherSannyuZeimoku2KaribaraiGaku = HtsCommon.GetNValue(txtSpace2Kin4)
            .NOtherSannyuZeimoku2SonkinGaku = HtsCommon.GetNValue(txtSpace2Kin5)
            ' The Fusannyu items use the same 1-to-5 suffix mapping as the Sannyu items.
            .NOtherFusannyuKasanKishuGaku = HtsCommon.GetNValue(txtKasan1)
            .NOtherFusannyuKasanToukiGaku = HtsCommon.GetNValue(txtKasan2)
            .NOtherFusannyuKasanJutoGaku = HtsCommon.GetNValue(txtKasan3)
            .NOtherFusannyuKasanKaribaraiGaku = HtsCommon.GetNValue(txtKasan4)
            .NOtherFusannyuKasanSonkinGaku = HtsCommon.GetNValue(txtKasan5)
            .NOtherFusannyuEntaiZeiKishuGaku = HtsCommon.GetNValue(txtEntaizei1)
            .NOtherFusannyuEntaiZeiToukiGaku = HtsCommon.GetNValue(txtEntaizei2)
            .NOtherFusannyuEntaiZeiJutoGaku = HtsCommon.GetNValue(txtEntaizei3)
            .NOtherFusannyuEntaiZeiKaribaraiGaku = HtsCommon.GetNValue(txtEntaizei4)
            .NOtherFusannyuEntaiZeiSonkinGaku = HtsCommon.GetNValue(txtEntaizei5)
            .NOtherFusannyuEntaiKinKishuGaku = HtsCommon.GetNValue(txtEntaiKin2_1)
            .NOtherFusannyuEntaiKinToukiGaku = HtsCommon.GetNValue(txtEntaiKin2_2)
            .NOtherFusannyuEntaiKinJutoGaku = HtsCommon.GetNValue(txtEntaiKin2_3)
            .NOtherFusannyuEntaiKinKaribaraiGaku = HtsCommon.GetNValue(txtEntaiKin2_4)
            .NOtherFusannyuEntaiKinSonkinGaku = HtsCommon.GetNValue(txtEntaiKin2_5)
            .NOtherFusannyuKataiZeiKishuGaku = HtsCommon.GetNValue(txtKataizei1)
            .NOtherFusannyuKataiZeiToukiGaku = HtsCommon.GetNValue(txtKataizei2)
            .NOtherFusannyuKataiZeiJutoGaku = HtsCommon.GetNValue(txtKataizei3)
            .NOtherFusannyuKataiZeiKaribaraiGaku = HtsCommon.GetNValue(txtKataizei4)
            .NOtherFusannyuKataiZeiSonkinGaku = HtsCommon.GetNValue(txtKataizei5)
            ' The Fusannyu free-item columns carry an extra Zei in their names (such as
            ' Zeimoku1ZeiKishuGaku), which the Sannyu free items do not.
            .NOtherFusannyuZeimoku1Name = HtsCommon.GetNValue(txtSpaceName3)
            .NOtherFusannyuZeimoku1ZeiKishuGaku = HtsCommon.GetNValue(txtSpace3Kin1)
            .NOtherFusannyuZeimoku1ZeiToukiGaku = HtsCommon.GetNValue(txtSpace3Kin2)
            .NOtherFusannyuZeimoku1ZeiJutoGaku = HtsCommon.GetNValue(txtSpace3Kin3)
            .NOtherFusannyuZeimoku1ZeiKaribaraiGaku = HtsCommon.GetNValue(txtSpace3Kin4)
            .NOtherFusannyuZeimoku1ZeiSonkinGaku = HtsCommon.GetNValue(txtSpace3Kin5)
            .NOtherFusannyuZeimoku2Name = HtsCommon.GetNValue(txtSpaceName4)
            .NOtherFusannyuZeimoku2ZeiKishuGaku = HtsCommon.GetNValue(txtSpace4Kin1)
            .NOtherFusannyuZeimoku2ZeiToukiGaku = HtsCommon.GetNValue(txtSpace4Kin2)
            .NOtherFusannyuZeimoku2ZeiJutoGaku = HtsCommon.GetNValue(txtSpace4Kin3)
            .NOtherFusannyuZeimoku2ZeiKaribaraiGaku = HtsCommon.GetNValue(txtSpace4Kin4)
            .NOtherFusannyuZeimoku2ZeiSonkinGaku = HtsCommon.GetNValue(txtSpace4Kin5)
            ' Two name-and-amount pairs follow. txtSpaceName5 with txtSpace5Kin belongs to
            ' Kuriire, and txtSpaceName6 with txtSpace6Kin belongs to Torikuzushi.
            .NKishuNozeiJutoKin = HtsCommon.GetNValue(txtZenkiSihonShutsushi)
            .NTorikuzushiOtherKamoku = HtsCommon.GetNValue(txtSpaceName6)
            ' 2022/03/16 繰入額に納税充当金繰入が算入ありの場合は表示されない
            Dim boolShotokuCalcNozeiJutoKbn As Boolean = ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0).ShotokuCalcNozeiJutoKbn
            ' M_HtsBeppyoRelation(0) is read without a Count check, so that table needs a row
            ' before this runs. When the flag is True, NKuriireNozeiJutoKin is left untouched,
            ' whatever txtSannyuNozeiJyutokin holds. A new row then keeps its default value, and
            ' an existing row keeps its earlier value.
            If boolShotokuCalcNozeiJutoKbn = False Then
                .NKuriireNozeiJutoKin = HtsCommon.GetNValue(txtSannyuNozeiJyutokin)
            End If
            .NTorikuzushiOtherKin = HtsCommon.GetNValue(txtSpace6Kin)
            .NKuriireKamokuName = HtsCommon.GetNValue(txtSpaceName5)
            .NKuriireKamokuKin = HtsCommon.GetNValue(txtSpace5Kin)
            .NTorikuzushiOtherKaribarai = HtsCommon.GetNValue(txtKaribaraiZeikinKeshiin)
            'オーバーライド分の追加
            .NHojinChukanToukiHasseiZei = HtsCommon.GetNValue(txtHojinTyukan2)
            .NHojinKakuteiToukiHasseiZeiKampu = HtsCommon.GetNValue(txtHojinKakuteiToukiHasseiZeiKampu)
            .NHojinKakuteiToukiHasseiZei = HtsCommon.GetNValue(txtHojinKakutei2)
            .NTorikuzushiHojinZei = HtsCommon.GetNValue(txtHojinzeigakutou)
            .NTorikuzushiJigyoZei = HtsCommon.GetNValue(txtJigyozei)
            .NTorikuzushiOtherSonkinSannyu = HtsCommon.GetNValue(txtSonekiSannyu)
            .NTorikuzushiOtherSonkinFusannyu = HtsCommon.GetNValue(txtSonekiFusannyu)
            .NHojinKakuteiKimatsuMinouZeiKampu = HtsCommon.GetNValue(txtHojinKakuteiKimatsuMinouZeiKampu)
            .NHojinKakuteiKimatsuMinouZei = HtsCommon.GetNValue(txtHojinKakutei6)
            ' Each Kbn line pairs with a value line above that reads the same control. For
            ' example, HojinChukanToukiHasseiZeiKbn pairs with NHojinChukanToukiHasseiZei, both
            ' from txtHojinTyukan2. Adding another override control needs both lines to keep the
            ' pair in step.
            .HojinChukanToukiHasseiZeiKbn = txtHojinTyukan2.IsOverWrite
            .HojinKakuteiToukiHasseiZeiKampuKbn = txtHojinKakuteiToukiHasseiZeiKampu.IsOverWrite
            .HojinKakuteiToukiHasseiZeiKbn = txtHojinKakutei2.IsOverWrite
            .TorikuzushiHojinZeiKbn = txtHojinzeigakutou.IsOverWrite
            .TorikuzushiJigyoZeiKbn = txtJigyozei.IsOverWrite
            ' These two assignments replace the False values given to a new row at the start of
            ' the method.
            .TorikuzushiOtherSonkinFusannyuKbn = txtSonekiFusannyu.IsOverWrite
            .TorikuzushiOtherSonkinSannyuKbn = txtSonekiSannyu.IsOverWrite
            .HojinKakuteiKimatsuMinouZeiKampuKbn = txtHojinKakuteiKimatsuMinouZeiKampu.IsOverWrite
            .HojinKakuteiKimatsuMinouZeiKbn = txtHojinKakutei6.IsOverWrite
        End With

        ' Count is checked again instead of being kept in a variable. Nothing in between adds
        ' rows, so this is true exactly when the row was created above. An existing row already
        ' belongs to the table and must not be added a second time.
        If 0 = ShinkokushoInputData.HtsB05x02Data.M_HtsB05x02.Count Then
            ShinkokushoInputData.HtsB05x02Data.M_HtsB05x02.AddM_HtsB05x02Row(row)
        End If

        ' This clears only the local reference. The row itself stays in the table.
        row = Nothing

    End Sub

#End Region

End Class
