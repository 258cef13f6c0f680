Imports Jalnorex.Pap05.Common2.Data

Namespace Pap05.Hts.Data2025
''' <summary> 
''' HtsShinkokushoInputData クラス　申告書設計用データ
''' </summary>
''' <remarks></remarks>
<Jalnorex.Pap05.Framework.Library.Attribute.ClassVersion("11.4.3")> _
Public Class HtsShinkokushoInputData
    Inherits HtsResultData
    Implements IDisposable
#Region "メンバー変数"
    '共通マスタテーブル
    Private mCmmKomokuGuideData As New CmmKomokuGuideData
    ''' <summary>
    ''' Every table in this class is created by its field initializer while the holder is being
    ''' built. A getter can return Nothing only after a caller has assigned Nothing through the
    ''' setter.
    ''' </summary>
    Private mCmmKomonsakiBankData As New CmmKomonsakiBankData
    ''' <summary>
    ''' As with each common master table in this block, FindDataset returns this field under a key
    ''' equal to its type name, and Dispose releases it by name. Dispose walks the eleven common
    ''' master tables in exactly the order they are declared here.
    ''' </summary>
    Private mCmmKomonsakiInfoData As New CmmKomonsakiInfoData
    ''' <summary>
    ''' This class declares no second field of this table type. Every reader of
    ''' CmmKomonsakiKabunushiDozokuData, whether it goes through the property or through
    ''' FindDataset, works on this one instance until a setter call replaces it.
    ''' </summary>
    Private mCmmKomonsakiKabunushiDozokuData As New CmmKomonsakiKabunushiDozokuData
    Private mCmmKomonsakiKeiriTantoshaData As New CmmKomonsakiKeiriTantoshaData
    ''' <summary>
    ''' Here the property name and the FindDataset key are the same string, "CmmTodofukenCodeData",
    ''' so passing the property name to FindDataset finds the table.
    ''' </summary>
    Private mCmmTodofukenCodeData As New CmmTodofukenCodeData
    Private mCmmZaimuInyoKomonsakiData As New CmmZaimuInyoKomonsakiData
    ''' <summary>
    ''' This class never adds, reads or clears rows of this table. Rows come only from code that
    ''' works on the instance that the property or FindDataset returns.
    ''' </summary>
    Private mCmmZipCodeData As New CmmZipCodeData
    Private mCmmKomonsakiShoriKbnData As New CmmKomonsakiShoriKbnData
    Private mCmmJimushoInfoData As New CmmJimushoInfoData
    ''' <summary>
    ''' This is the last of the common master group. The CmmZeiritsu tables near the end of this
    ''' region carry an m_ prefix instead of m, yet FindDataset and Dispose also read those fields
    ''' directly rather than through their properties.
    ''' </summary>
    Private mCmmTekiyogakuJokoGuideData As New CmmTekiyogakuJokoGuideData
 
    'dssEltaxテーブル
    Private mDssELtaxChihoKokyoData As New DssELtaxChihoKokyoData
    ''' <summary>
    ''' The three dss tables follow the common master group in the same relative order here, in
    ''' FindDataset and in Dispose, so the three lists can be checked against each other by
    ''' position.
    ''' </summary>
    Private mDssELtaxZeimuJimushoData As New DssELtaxZeimuJimushoData
    ''' <summary>
    ''' Its property drops the "Data" suffix, but Dispose names this field directly. The table
    ''' released is therefore whichever instance the DssELtaxNozeishaZeimokuInfo setter last stored
    ''' here.
    ''' </summary>
    Private mDssELtaxNozeishaZeimokuInfoData As New DssELtaxNozeishaZeimokuInfoData
   
    '2009v2追加分
    Private mHtsBasicInfoData As New HtsBasicInfoData
    ''' <summary>
    ''' The group from HtsBasicInfoData to HtsB010CommonData holds nine tables. FindDataset and
    ''' Dispose list all nine in this same order, each by its m field, before they turn to
    ''' HtsB01Data.
    ''' </summary>
    Private mHtsInyoKamokuData As New HtsInyoKamokuData
    Private mHtsBeppyoRelationData As New HtsBeppyoRelationData
    Private mHtsBeppyoAutoTenkiData As New HtsBeppyoAutoTenkiData
    Private mHtsJigyoshoInfoData As New HtsJigyoshoInfoData
    ''' <summary>
    ''' HtsTreePageOrderData and HtsTreePageGroupData are two separate tables with separate keys.
    ''' Nothing in this class links their rows, so keeping them consistent is left to the code that
    ''' fills them.
    ''' </summary>
    Private mHtsTreePageOrderData As New HtsTreePageOrderData
    Private mHtsTreePageGroupData As New HtsTreePageGroupData
    ''' <summary>
    ''' FindDataset and Dispose read this field by its m name, while outside code reaches it as
    ''' HtsKomokuGuide. A table stored through that property is what both methods then return and
    ''' release.
    ''' </summary>
    Private mHtsKomokuGuideData As New HtsKomokuGuideData
    ''' <summary>
    ''' The next table in lookup and release order, HtsB01Data, is not declared in this block. It is
    ''' a "_" field declared beside its property in the region below.
    ''' </summary>
    Private mHtsB010CommonData As New HtsB010CommonData

    'B
    Private mHtsB02Data As New HtsB02Data
    ''' <summary>
    ''' Detail tables such as this one sit beside the table with the same stem, here mHtsB02Data.
    ''' The two are held independently, so replacing one through its setter leaves the other
    ''' instance as it was.
    ''' </summary>
    Private mHtsB02MeisaiData As New HtsB02MeisaiData
    ''' <summary>
    ''' The B group mixes two field styles: m fields declared in this block and "_" fields declared
    ''' beside their properties further down. FindDataset reads the m fields directly and the "_"
    ''' fields through their getters. Because those getters only return the field, both styles hand
    ''' back the stored instance.
    ''' </summary>
    Private mHtsB03x01Data As New HtsB03x01Data
    Private mHtsB04Data As New HtsB04Data
    ''' <summary>
    ''' B04 has two detail tables, Kasan and Genzan, each with its own key, property and Dispose
    ''' line. FindDataset("HtsB04MeisaiData") matches no Case and returns Nothing.
    ''' </summary>
    Private mHtsB04KasanMeisaiData As New HtsB04KasanMeisaiData
    Private mHtsB04GenzanMeisaiData As New HtsB04GenzanMeisaiData
    Private mHtsB05x01Data As New HtsB05x01Data
    Private mHtsB05x01MeisaiData As New HtsB05x01MeisaiData
    ''' <summary>
    ''' The f tables of B05x01 are separate from B05x01 and its detail table. Their keys differ only
    ''' by the letter f, so dropping the f from "HtsB05x01fData" gives "HtsB05x01Data", which still
    ''' matches a Case and returns the other table instead of Nothing.
    ''' </summary>
    Private mHtsB05x01fData As New HtsB05x01fData
    Private mHtsB05x01fMeisaiData As New HtsB05x01fMeisaiData
    Private mHtsB05x02Data As New HtsB05x02Data
    Private mHtsB06x01Data As New HtsB06x01Data
    ''' <summary>
    ''' B06x01 has three detail tables, Kobetsu, Kamben and Other, kept as three fields under three
    ''' keys. A caller that needs all of them has to look up each one by its own name.
    ''' </summary>
    Private mHtsB06x01KobetsuMeisaiData As New HtsB06x01KobetsuMeisaiData
    Private mHtsB06x01KambenMeisaiData As New HtsB06x01KambenMeisaiData
    Private mHtsB06x01OtherMeisaiData As New HtsB06x01OtherMeisaiData
    Private mHtsB06x02Data As New HtsB06x02Data
    Private mHtsB06x02KasanMeisaiData As New HtsB06x02KasanMeisaiData
    Private mHtsB06x02GenzanMeisaiData As New HtsB06x02GenzanMeisaiData
    ''' <summary>
    ''' B06x02x02 has a single table and no detail table in this class. B06x02, just above, has both
    ''' Kasan and Genzan detail tables.
    ''' </summary>
    Private mHtsB06x02x02Data As New HtsB06x02x02Data
    Private mHtsB06x03Data As New HtsB06x03Data
    Private mHtsB06x03MeisaiData As New HtsB06x03MeisaiData
    ''' <summary>
    ''' The fx01 pair is keyed "HtsB06x03fx01Data" and "HtsB06x03fx01MeisaiData". A key with "fx01"
    ''' left out still matches, but it selects the plain B06x03 tables.
    ''' </summary>
    Private mHtsB06x03fx01Data As New HtsB06x03fx01Data
    Private mHtsB06x03fx01MeisaiData As New HtsB06x03fx01MeisaiData
    ''' <summary>
    ''' After B06x04 and its detail table, FindDataset and Dispose continue with the "_" tables from
    ''' HtsB06x07Data to HtsChokaKoseigakuMeisaiData. They then return to the m field
    ''' mHtsB07x01Data.
    ''' </summary>
    Private mHtsB06x04Data As New HtsB06x04Data
    Private mHtsB06x04MeisaiData As New HtsB06x04MeisaiData
    Private mHtsB07x01Data As New HtsB07x01Data
    Private mHtsB07x01MeisaiData As New HtsB07x01MeisaiData
    Private mHtsB08x01Data As New HtsB08x01Data
    ''' <summary>
    ''' This field is declared before Kankei, and FindDataset lists it first too. Dispose releases
    ''' Kankei first, so only the Dispose list departs from this order.
    ''' </summary>
    Private mHtsB08x01RenketsuMeisaiData As New HtsB08x01RenketsuMeisaiData
    Private mHtsB08x01KankeiMeisaiData As New HtsB08x01KankeiMeisaiData
    Private mHtsB08x01OtherMeisaiData As New HtsB08x01OtherMeisaiData
    Private mHtsB08x01HishihaiMeisaiData As New HtsB08x01HishihaiMeisaiData
    ''' <summary>
    ''' In lookup and release order, the B11 tables come after the "_" tables HtsB10x08Data and
    ''' HtsB10x08MeisaiData, even though those two are declared in the property region.
    ''' </summary>
    Private mHtsB11x01Data As New HtsB11x01Data
    Private mHtsB11x01MeisaiData As New HtsB11x01MeisaiData
    Private mHtsB11x01x02Data As New HtsB11x01x02Data
    ''' <summary>
    ''' B11x01x02 has its own detail table, separate from the one for B11x01. The keys
    ''' "HtsB11x01MeisaiData" and "HtsB11x01x02MeisaiData" select different instances.
    ''' </summary>
    Private mHtsB11x01x02MeisaiData As New HtsB11x01x02MeisaiData
    ''' <summary>
    ''' B11x02 has only this one table. There is no "HtsB11x02MeisaiData" key, so that lookup
    ''' returns Nothing.
    ''' </summary>
    Private mHtsB11x02Data As New HtsB11x02Data
    ''' <summary>
    ''' The later B14 tables are "_" fields declared beside their properties: HtsB14x06Data, its
    ''' detail table, and HtsB14x09Data. FindDataset and Dispose place them right after this pair.
    ''' </summary>
    Private mHtsB14x02Data As New HtsB14x02Data
    Private mHtsB14x02MeisaiData As New HtsB14x02MeisaiData
    Private mHtsB15Data As New HtsB15Data
    Private mHtsB15MeisaiData As New HtsB15MeisaiData
    Private mHtsB16x01Data As New HtsB16x01Data
    Private mHtsB16x01MeisaiData As New HtsB16x01MeisaiData
    Private mHtsB16x02Data As New HtsB16x02Data
    Private mHtsB16x02MeisaiData As New HtsB16x02MeisaiData
    Private mHTSB16x04Data As New HtsB16x04Data
    Private mHTSB16x04MeisaiData As New HtsB16x04MeisaiData
    Private mHtsB16x06Data As New HtsB16x06Data
    ''' <summary>
    ''' B16x06 splits its details into two tables, Kinto and Ichiji, each under its own key. No
    ''' single B16x06 detail table exists here.
    ''' </summary>
    Private mHtsB16x06KintoMeisaiData As New HtsB16x06KintoMeisaiData
    Private mHtsB16x06IchijiMeisaiData As New HtsB16x06IchijiMeisaiData
    Private mHtsB16x07Data As New HtsB16x07Data
    Private mHtsB16x07MeisaiData As New HtsB16x07MeisaiData
    ''' <summary>
    ''' B16x08 has no detail table in this class. FindDataset("HtsB16x08MeisaiData") reaches the end
    ''' of the Select and returns Nothing.
    ''' </summary>
    Private mHtsB16x08Data As New HtsB16x08Data
    Private mHtsB16x10Data As New HtsB16x10Data
    Private mHtsB16x10MeisaiData As New HtsB16x10MeisaiData
    ''' <summary>
    ''' This is the last m field of the B group. The nine HtsSaigai tables that FindDataset and
    ''' Dispose list right after it are "_" fields declared in the property region and reached
    ''' through their properties.
    ''' </summary>
    Private mHtsKampuSeikyushoData As New HtsKampuSeikyushoData

   
    'C
    Private mHtsChihoBasicInfoData As New HtsChihoBasicInfoData
    ''' <summary>
    ''' In the C group, HtsC06Sono2Data and the HtsC06x02x05 pair are "_" fields declared beside
    ''' their properties. FindDataset and Dispose still place them between this table and
    ''' HtsC06x04x03Data.
    ''' </summary>
    Private mHtsC06Data As New HtsC06Data
    Private mHtsC06x04x03Data As New HtsC06x04x03Data
    Private mHtsC06x05Data As New HtsC06x05Data
    Private mHtsC06x05x02Data As New HtsC06x05x02Data
    ''' <summary>
    ''' The C06x05x02 family has four tables with their own keys (x02, x02x02, x02x03 and x02x04),
    ''' plus two detail tables under x02x04. Each key maps to exactly one field.
    ''' </summary>
    Private mHtsC06x05x02x02Data As New HtsC06x05x02x02Data
    Private mHtsC06x05x02x03Data As New HtsC06x05x02x03Data
    Private mHtsC06x05x02x04Data As New HtsC06x05x02x04Data
    ''' <summary>
    ''' Zenki and Touki are two separate detail tables of C06x05x02x04, so a caller that needs both
    ''' makes two lookups.
    ''' </summary>
    Private mHtsC06x05x02x04ZenkiMeisaiData As New HtsC06x05x02x04ZenkiMeisaiData
    Private mHtsC06x05x02x04ToukiMeisaiData As New HtsC06x05x02x04ToukiMeisaiData
    Private mHtsC06x05x03Data As New HtsC06x05x03Data
    Private mHtsC06x05x03MeisaiData As New HtsC06x05x03MeisaiData
    Private mHtsC06x05x03x02Data As New HtsC06x05x03x02Data
    ''' <summary>
    ''' Hihaken and Haken are separate detail tables of C06x05x03x02. Hihaken comes first in the
    ''' declaration, in FindDataset and in Dispose.
    ''' </summary>
    Private mHtsC06x05x03x02HihakenMeisaiData As New HtsC06x05x03x02HihakenMeisaiData
    Private mHtsC06x05x03x02HakenMeisaiData As New HtsC06x05x03x02HakenMeisaiData
    Private mHtsC06x05x04Data As New HtsC06x05x04Data
    ''' <summary>
    ''' The detail order flips between blocks: C06x05x04 declares Shiharai then Uketori, while
    ''' C06x05x05 declares Uketori then Shiharai. FindDataset and Dispose follow each block's own
    ''' order, and no step in this class relies on either order.
    ''' </summary>
    Private mHtsC06x05x04ShiharaiMeisaiData As New HtsC06x05x04ShiharaiMeisaiData
    Private mHtsC06x05x04UketoriMeisaiData As New HtsC06x05x04UketoriMeisaiData
    Private mHtsC06x05x05Data As New HtsC06x05x05Data
    Private mHtsC06x05x05UketoriMeisaiData As New HtsC06x05x05UketoriMeisaiData
    Private mHtsC06x05x05ShiharaiMeisaiData As New HtsC06x05x05ShiharaiMeisaiData
    ''' <summary>
    ''' In FindDataset and Dispose, the "_" tables HtsC06x05x06x03Data and the three HtsC06x06
    ''' tables come before this one. HtsC06x11Data and its detail table come after it.
    ''' </summary>
    Private mHtsC06x09Data As New HtsC06x09Data
    Private mHtsC06x09MeisaiData As New HtsC06x09MeisaiData
    Private mHtsC06x14Data As New HtsC06x14Data
    Private mHtsC07x02Data As New HtsC07x02Data
    ''' <summary>
    ''' C07x02 has three detail tables: a plain one, Sono1 and Sono2, each under its own key.
    ''' </summary>
    Private mHtsC07x02MeisaiData As New HtsC07x02MeisaiData
    Private mHtsC07x02Sono1MeisaiData As New HtsC07x02Sono1MeisaiData
    Private mHtsC07x02Sono2MeisaiData As New HtsC07x02Sono2MeisaiData
    ''' <summary>
    ''' C07x02x01 and C07x02x02 each pair a table with a detail table. Both pairs are held apart
    ''' from the C07x02 tables above.
    ''' </summary>
    Private mHtsC07x02x01Data As New HtsC07x02x01Data
    Private mHtsC07x02x01MeisaiData As New HtsC07x02x01MeisaiData
    Private mHtsC07x02x02Data As New HtsC07x02x02Data
    Private mHtsC07x02x02MeisaiData As New HtsC07x02x02MeisaiData
    Private mHtsC10Data As New HtsC10Data
    ''' <summary>
    ''' Seizo and HiSeizo are two more C10 tables with separate keys. FindDataset and Dispose list
    ''' C10 first, then Seizo, then HiSeizo.
    ''' </summary>
    Private mHtsC10xSeizoData As New HtsC10xSeizoData
    Private mHtsC10xHiSeizoData As New HtsC10xHiSeizoData


    ''' <summary>
    ''' No HtsC20Data table exists in this class. C20 rows are held only in this detail table and in
    ''' the Jigyosho detail table below, so FindDataset("HtsC20Data") returns Nothing.
    ''' </summary>
    Private mHtsC20MeisaiData As New HtsC20MeisaiData
    Private mHtsC20JigyoshoMeisaiData As New HtsC20JigyoshoMeisaiData
    Private mHtsC22x02Data As New HtsC22x02Data
    Private mHtsC22x02MeisaiData As New HtsC22x02MeisaiData
    ''' <summary>
    ''' The two HtsYoteiDofukenSono2 tables are "_" fields declared beside their properties.
    ''' FindDataset and Dispose place them straight after this table.
    ''' </summary>
    Private mHtsYoteiDofukenData As New HtsYoteiDofukenData

    Private mHtsC20x03Data As New HtsC20x03Data
    Private mHtsC20x03MeisaiData As New HtsC20x03MeisaiData
    ''' <summary>
    ''' C20x04 has a detail table only, with no HtsC20x04Data field. C20x04x02 below has both a
    ''' table and a detail table.
    ''' </summary>
    Private mHtsC20x04MeisaiData As New HtsC20x04MeisaiData
    Private mHtsC20x04x02Data As New HtsC20x04x02Data
    Private mHtsC20x04x02MeisaiData As New HtsC20x04x02MeisaiData

    ''' <summary>
    ''' This is the only table whose name starts with HtsY. In FindDataset and Dispose it sits
    ''' between HtsIryoHojinKeisanshoData and HtsNoufuListData.
    ''' </summary>
    Private mHtsY06x04x03Data As New HtsY06x04x03Data
    '納付 
    Private mHtsNoufuListData As New HtsNoufuListData
    ''' <summary>
    ''' This is the detail table of the Noufu list. Dispose releases the list and this table one
    ''' after the other, directly by field.
    ''' </summary>
    Private mHtsNoufuListMeisaiData As New HtsNoufuListMeisaiData

    '付表
    Private mHtsJigyoListData As New HtsJigyoListData
    ''' <summary>
    ''' The Jigyo list and Shityo list tables each come as a list table plus a detail table. Each
    ''' detail key is the list key with Meisai inserted before Data.
    ''' </summary>
    Private mHtsJigyoListMeisaiData As New HtsJigyoListMeisaiData
    Private mHtsShityoListData As New HtsShityoListData
    Private mHtsShityoListMeisaiData As New HtsShityoListMeisaiData
    ''' <summary>
    ''' These four Hts zeiritsu tables are held separately from the CmmZeiritsu tables below. The
    ''' two sets have distinct keys, one set starting with Hts and the other with Cmm.
    ''' </summary>
    Private mHtsZeiritsuShiChosonData As New HtsZeiritsuShiChosonData
    Private mHtsZeiritsuTodofukenData As New HtsZeiritsuTodofukenData
    Private mHtsZeiritsuJigyoData As New HtsZeiritsuJigyoData
    ''' <summary>
    ''' JigyoGH is a separate table from HtsZeiritsuJigyoData, and the two keys differ only by "GH".
    ''' </summary>
    Private mHtsZeiritsuJigyoGHData As New HtsZeiritsuJigyoGHData

    ''' <summary>
    ''' The detail key repeats Meisai: "HtsTekiyogakuMeisaiMeisaiData". Writing Meisai once, as
    ''' "HtsTekiyogakuMeisaiData", matches no Case and yields Nothing.
    ''' </summary>
    Private mHtsTekiyogakuMeisaiKyotsuData As New HtsTekiyogakuMeisaiKyotsuData
    Private mHtsTekiyogakuMeisaiMeisaiData As New HtsTekiyogakuMeisaiMeisaiData

    ''' <summary>
    ''' The m_ prefix is only a naming difference. Unlike the "_" fields, every m_ field is read
    ''' directly by FindDataset and Dispose, so these fields behave exactly like the m fields.
    ''' </summary>
    Private m_CmmZeiritsuShiHojinData As New CmmZeiritsuShiHojinData
    Private m_CmmZeiritsuShiKintoData As New CmmZeiritsuShiKintoData
    Private m_CmmZeiritsuKenHojinData As New CmmZeiritsuKenHojinData
    Private m_CmmZeiritsuKenKintoData As New CmmZeiritsuKenKintoData
    Private m_CmmZeiritsuTokubetsukuKintoData As New CmmZeiritsuTokubetsukuKintoData
    Private m_CmmZeiritsuGaikeiGaiData As New CmmZeiritsuGaikeiGaiData
    Private m_CmmZeiritsuGaikeiData As New CmmZeiritsuGaikeiData
    Private m_CmmKintoGuideInfoData As New CmmKintoGuideInfoData

    ''' <summary>
    ''' This is the last field of the class and the last entry in both FindDataset and Dispose.
    ''' Adding a new table after it keeps all three lists in the same order, which makes comparing
    ''' them straightforward.
    ''' </summary>
    Private m_HtsFukinitsuTaishoInfoData As New HtsFukinitsuTaishoInfoData
#End Region
#Region "プロパティ"
    ''' <summary>共通マスタテーブル</summary>
    ''' <value>CmmKomokuGuideData</value>
    Public Property CmmKomokuGuideData() As CmmKomokuGuideData
        Get
            ' The held instance itself is returned, not a copy. Rows changed through it change the
            ' holder's data, and FindDataset sees the same change.
            Return mCmmKomokuGuideData
        End Get
        Set(ByVal value As CmmKomokuGuideData)
            ' Assigning a new table does not dispose the one it replaces, so whoever owned the old
            ' instance must release it. From now on, FindDataset and Dispose both use the new
            ' instance. Do not assign Nothing, because Dispose calls this field without a null
            ' check and would throw.
            mCmmKomokuGuideData = value
        End Set
    End Property

    ''' <summary>共通マスタテーブル</summary>
    ''' <value>CmmKomonsakiBankData</value>
    Public Property CmmKomonsakiBankData() As CmmKomonsakiBankData
        Get
            ' The getter adds no check, so it returns Nothing only if a caller has stored Nothing
            ' through the setter. Otherwise it yields the instance the holder was built with, or
            ' the last one assigned.
            Return mCmmKomonsakiBankData
        End Get
        Set(ByVal value As CmmKomonsakiBankData)
            ' After this line the previous instance can no longer be reached from the holder.
            ' FindDataset("CmmKomonsakiBankData") and Dispose both act on value from here on.
            mCmmKomonsakiBankData = value
        End Set
    End Property

    ''' <summary>共通マスタテーブル</summary>
    ''' <value>CmmKomonsakiInfoData</value>
    Public Property CmmKomonsakiInfoData() As CmmKomonsakiInfoData
        Get
            Return mCmmKomonsakiInfoData
        End Get
        Set(ByVal value As CmmKomonsakiInfoData)
            mCmmKomonsakiInfoData = value
        End Set
    End Property

    ''' <summary>共通マスタテーブル</summary>
    ''' <value>CmmKomonsakiKabunushiDozokuData</value>
    Public Property CmmKomonsakiKabunushiDozokuData() As CmmKomonsakiKabunushiDozokuData
        Get
            Return mCmmKomonsakiKabunushiDozokuData
        End Get
        Set(ByVal value As CmmKomonsakiKabunushiDozokuData)
            mCmmKomonsakiKabunushiDozokuData = value
        End Set
    End Property

    ''' <summary>共通マスタテーブル</summary>
    ''' <value>CmmKomonsakiKeiriTantoshaData</value>
    Public Property CmmKomonsakiKeiriTantoshaData() As CmmKomonsakiKeiriTantoshaData
        Get
            Return mCmmKomonsakiKeiriTantoshaData
        End Get
        Set(ByVal value As CmmKomonsakiKeiriTantoshaData)
            mCmmKomonsakiKeiriTantoshaData = value
        End Set
    End Property

    ''' <summary>共通マスタテーブル</summary>
    ''' <value>CmmTodofukenCodeData</value>
    Public Property CmmTodofukenCodeData() As CmmTodofukenCodeData
        Get
            Return mCmmTodofukenCodeData
        End Get
        Set(ByVal value As CmmTodofukenCodeData)
            mCmmTodofukenCodeData = value
        End Set
    End Property

    ''' <summary>共通マスタテーブル</summary>
    ''' <value>CmmZaimuInyoKomonsakiData</value>
    Public Property CmmZaimuInyoKomonsakiData() As CmmZaimuInyoKomonsakiData
        Get
            Return mCmmZaimuInyoKomonsakiData
        End Get
        Set(ByVal value As CmmZaimuInyoKomonsakiData)
            mCmmZaimuInyoKomonsakiData = value
        End Set
    End Property

    ''' <summary>共通マスタテーブル</summary>
    ''' <value>CmmZipCodeData</value>
    Public Property CmmZipCodeData() As CmmZipCodeData
        Get
            Return mCmmZipCodeData
        End Get
        Set(ByVal value As CmmZipCodeData)
            mCmmZipCodeData = value
        End Set
    End Property

    ''' <summary>共通マスタテーブル</summary>
    ''' <value>CmmKomonsakiShoriKbnData</value>
    Public Property CmmKomonsakiShoriKbnData() As CmmKomonsakiShoriKbnData
        Get
            Return mCmmKomonsakiShoriKbnData
        End Get
        Set(ByVal value As CmmKomonsakiShoriKbnData)
            mCmmKomonsakiShoriKbnData = value
        End Set
    End Property

    ''' <summary>共通マスタテーブル</summary>
    ''' <value>CmmJimushoInfoData</value>
    Public Property CmmJimushoInfoData() As CmmJimushoInfoData
        Get
            Return mCmmJimushoInfoData
        End Get
        Set(ByVal value As CmmJimushoInfoData)
            mCmmJimushoInfoData = value
        End Set
    End Property

    ''' <summary>共通マスタテーブル</summary>
    ''' <value>CmmTekiyogakuJokoGuideData</value>
    Public Property CmmTekiyogakuJokoGuideData() As CmmTekiyogakuJokoGuideData
        Get
            Return mCmmTekiyogakuJokoGuideData
        End Get
        Set(ByVal value As CmmTekiyogakuJokoGuideData)
            mCmmTekiyogakuJokoGuideData = value
        End Set
    End Property

    ''' <summary>dssEltaxテーブル</summary>
    ''' <value>DssELtaxChihoKokyoData</value>
    Public Property DssELtaxChihoKokyoData() As DssELtaxChihoKokyoData
        Get
            ' Rows added by one caller through this getter are visible to the next caller of this
            ' property or of FindDataset("DssELtaxChihoKokyoData"), because both hand out this one
            ' field.
            Return mDssELtaxChihoKokyoData
        End Get
        Set(ByVal value As DssELtaxChihoKokyoData)
            mDssELtaxChihoKokyoData = value
        End Set
    End Property

    ''' <summary>dssEltaxテーブル</summary>
    ''' <value>DssELtaxZeimuJimushoData</value>
    Public Property DssELtaxZeimuJimushoData() As DssELtaxZeimuJimushoData
        Get
            Return mDssELtaxZeimuJimushoData
        End Get
        Set(ByVal value As DssELtaxZeimuJimushoData)
            mDssELtaxZeimuJimushoData = value
        End Set
    End Property

    ''' <summary>dssEltaxテーブル</summary>
    ''' <value>DssELtaxNozeishaZeimokuInfoData</value>
    Public Property DssELtaxNozeishaZeimokuInfo() As DssELtaxNozeishaZeimokuInfoData
        Get
            ' This property name has no "Data" suffix. FindDataset is keyed by the type name
            ' "DssELtaxNozeishaZeimokuInfoData", not by this property name.
            Return mDssELtaxNozeishaZeimokuInfoData
        End Get
        Set(ByVal value As DssELtaxNozeishaZeimokuInfoData)
            ' Storing here also changes what FindDataset("DssELtaxNozeishaZeimokuInfoData")
            ' returns, because that Case reads this same field.
            mDssELtaxNozeishaZeimokuInfoData = value
        End Set
    End Property

   
    '2009v2追加分

    Public Property HtsBasicInfoData() As HtsBasicInfoData
        Get
            ' The 2009v2 properties carry no documentation tags. They behave exactly like the
            ' documented ones above, each returning and storing one field.
            Return mHtsBasicInfoData
        End Get
        Set(ByVal value As HtsBasicInfoData)
            mHtsBasicInfoData = value
        End Set
    End Property
    Public Property HtsInyoKamokuData() As HtsInyoKamokuData
        Get
            Return mHtsInyoKamokuData
        End Get
        Set(ByVal value As HtsInyoKamokuData)
            mHtsInyoKamokuData = value
        End Set
    End Property
    Public Property HtsBeppyoRelationData() As HtsBeppyoRelationData
        Get
            Return mHtsBeppyoRelationData
        End Get
        Set(ByVal value As HtsBeppyoRelationData)
            mHtsBeppyoRelationData = value
        End Set
    End Property
    Public Property HtsBeppyoAutoTenkiData() As HtsBeppyoAutoTenkiData
        Get
            Return mHtsBeppyoAutoTenkiData
        End Get
        Set(ByVal value As HtsBeppyoAutoTenkiData)
            mHtsBeppyoAutoTenkiData = value
        End Set
    End Property

    Public Property HtsJigyoshoInfoData() As HtsJigyoshoInfoData
        Get
            Return mHtsJigyoshoInfoData
        End Get
        Set(ByVal value As HtsJigyoshoInfoData)
            mHtsJigyoshoInfoData = value
        End Set
    End Property

    Public Property HtsTreePageOrderData() As HtsTreePageOrderData
        Get
            Return mHtsTreePageOrderData
        End Get
        Set(ByVal value As HtsTreePageOrderData)
            mHtsTreePageOrderData = value
        End Set
    End Property
    Public Property HtsTreePageGroupData() As HtsTreePageGroupData
        Get
            Return mHtsTreePageGroupData
        End Get
        Set(ByVal value As HtsTreePageGroupData)
            mHtsTreePageGroupData = value
        End Set
    End Property
    ''' <summary>
    ''' This property is named HtsKomokuGuide. FindDataset uses the key "HtsKomokuGuideData", so
    ''' FindDataset("HtsKomokuGuide") returns Nothing.
    ''' </summary>
    Public Property HtsKomokuGuide() As HtsKomokuGuideData
        Get
            Return mHtsKomokuGuideData
        End Get
        Set(ByVal value As HtsKomokuGuideData)
            mHtsKomokuGuideData = value
        End Set
    End Property
    Public Property HtsB010CommonData() As HtsB010CommonData
        Get
            Return mHtsB010CommonData
        End Get
        Set(ByVal value As HtsB010CommonData)
            mHtsB010CommonData = value
        End Set
    End Property

    ''' <summary>
    ''' A field declared here, between properties, is still initialized during construction, before
    ''' any property can be read. Its position in the file does not delay it.
    ''' </summary>
    Private _HtsB01Data As New HtsB01Data

    ''' <summary>
    ''' HtsB01Data is the only table between HtsB010CommonData and HtsB02Data that FindDataset and
    ''' Dispose reach through its property. The getter adds no logic, so that route yields the same
    ''' object as the field.
    ''' </summary>
    Public Property HtsB01Data() As HtsB01Data
        Get
            Return _HtsB01Data
        End Get
        Set(ByVal value As HtsB01Data)
            ' FindDataset and Dispose call this property, so a value stored here is what they
            ' return and release, just as for the tables they read by field.
            _HtsB01Data = value
        End Set
    End Property

    Public Property HtsB02Data() As HtsB02Data
        Get
            Return mHtsB02Data
        End Get
        Set(ByVal value As HtsB02Data)
            mHtsB02Data = value
        End Set
    End Property
    Public Property HtsB02MeisaiData() As HtsB02MeisaiData
        Get
            Return mHtsB02MeisaiData
        End Get
        Set(ByVal value As HtsB02MeisaiData)
            mHtsB02MeisaiData = value
        End Set
    End Property
    Public Property HtsB03x01Data() As HtsB03x01Data
        Get
            Return mHtsB03x01Data
        End Get
        Set(ByVal value As HtsB03x01Data)
            mHtsB03x01Data = value
        End Set
    End Property
    Public Property HtsB04Data() As HtsB04Data
        Get
            Return mHtsB04Data
        End Get
        Set(ByVal value As HtsB04Data)
            mHtsB04Data = value
        End Set
    End Property
    Public Property HtsB04KasanMeisaiData() As HtsB04KasanMeisaiData
        Get
            Return mHtsB04KasanMeisaiData
        End Get
        Set(ByVal value As HtsB04KasanMeisaiData)
            mHtsB04KasanMeisaiData = value
        End Set
    End Property
    Public Property HtsB04GenzanMeisaiData() As HtsB04GenzanMeisaiData
        Get
            Return mHtsB04GenzanMeisaiData
        End Get
        Set(ByVal value As HtsB04GenzanMeisaiData)
            mHtsB04GenzanMeisaiData = value
        End Set
    End Property
    Public Property HtsB05x01Data() As HtsB05x01Data
        Get
            Return mHtsB05x01Data
        End Get
        Set(ByVal value As HtsB05x01Data)
            mHtsB05x01Data = value
        End Set
    End Property
    Public Property HtsB05x01MeisaiData() As HtsB05x01MeisaiData
        Get
            Return mHtsB05x01MeisaiData
        End Get
        Set(ByVal value As HtsB05x01MeisaiData)
            mHtsB05x01MeisaiData = value
        End Set
    End Property
    Public Property HtsB05x01fData() As HtsB05x01fData
        Get
            Return mHtsB05x01fData
        End Get
        Set(ByVal value As HtsB05x01fData)
            mHtsB05x01fData = value
        End Set
    End Property
    Public Property HtsB05x01fMeisaiData() As HtsB05x01fMeisaiData
        Get
            Return mHtsB05x01fMeisaiData
        End Get
        Set(ByVal value As HtsB05x01fMeisaiData)
            mHtsB05x01fMeisaiData = value

        End Set
    End Property
    Public Property HtsB05x02Data() As HtsB05x02Data
        Get
            Return mHtsB05x02Data
        End Get
        Set(ByVal value As HtsB05x02Data)
            mHtsB05x02Data = value
        End Set
    End Property
    Public Property HtsB06x01Data() As HtsB06x01Data
        Get
            Return mHtsB06x01Data
        End Get
        Set(ByVal value As HtsB06x01Data)
            mHtsB06x01Data = value
        End Set
    End Property
    Public Property HtsB06x01KobetsuMeisaiData() As HtsB06x01KobetsuMeisaiData
        Get
            Return mHtsB06x01KobetsuMeisaiData
        End Get
        Set(ByVal value As HtsB06x01KobetsuMeisaiData)
            mHtsB06x01KobetsuMeisaiData = value
        End Set
    End Property
    Public Property HtsB06x01KambenMeisaiData() As HtsB06x01KambenMeisaiData
        Get
            Return mHtsB06x01KambenMeisaiData
        End Get
        Set(ByVal value As HtsB06x01KambenMeisaiData)
            mHtsB06x01KambenMeisaiData = value
        End Set
    End Property
    Public Property HtsB06x01OtherMeisaiData() As HtsB06x01OtherMeisaiData
        Get
            Return mHtsB06x01OtherMeisaiData
        End Get
        Set(ByVal value As HtsB06x01OtherMeisaiData)
            mHtsB06x01OtherMeisaiData = value
        End Set
    End Property
    Public Property HtsB06x02Data() As HtsB06x02Data
        Get
            Return mHtsB06x02Data
        End Get
        Set(ByVal value As HtsB06x02Data)
            mHtsB06x02Data = value
        End Set
    End Property
    Public Property HtsB06x02KasanMeisaiData() As HtsB06x02KasanMeisaiData
        Get
            Return mHtsB06x02KasanMeisaiData
        End Get
        Set(ByVal value As HtsB06x02KasanMeisaiData)
            mHtsB06x02KasanMeisaiData = value
        End Set
    End Property
    Public Property HtsB06x02GenzanMeisaiData() As HtsB06x02GenzanMeisaiData
        Get
            Return mHtsB06x02GenzanMeisaiData
        End Get
        Set(ByVal value As HtsB06x02GenzanMeisaiData)
            mHtsB06x02GenzanMeisaiData = value
        End Set
    End Property
    Public Property HtsB06x02x02Data() As HtsB06x02x02Data
        Get
            Return mHtsB06x02x02Data
        End Get
        Set(ByVal value As HtsB06x02x02Data)
            mHtsB06x02x02Data = value
        End Set
    End Property
    Public Property HtsB06x03Data() As HtsB06x03Data
        Get
            Return mHtsB06x03Data
        End Get
        Set(ByVal value As HtsB06x03Data)
            mHtsB06x03Data = value
        End Set
    End Property
    Public Property HtsB06x03MeisaiData() As HtsB06x03MeisaiData
        Get
            Return mHtsB06x03MeisaiData
        End Get
        Set(ByVal value As HtsB06x03MeisaiData)
            mHtsB06x03MeisaiData = value
        End Set
    End Property
    Public Property HtsB06x03fx01Data() As HtsB06x03fx01Data
        Get
            Return mHtsB06x03fx01Data
        End Get
        Set(ByVal value As HtsB06x03fx01Data)
            mHtsB06x03fx01Data = value
        End Set
    End Property
    Public Property HtsB06x03fx01MeisaiData() As HtsB06x03fx01MeisaiData
        Get
            Return mHtsB06x03fx01MeisaiData
        End Get
        Set(ByVal value As HtsB06x03fx01MeisaiData)
            mHtsB06x03fx01MeisaiData = value
        End Set
    End Property

    Public Property HtsB06x04Data() As HtsB06x04Data
        Get
            Return mHtsB06x04Data
        End Get
        Set(ByVal value As HtsB06x04Data)
            mHtsB06x04Data = value
        End Set
    End Property

    Public Property HtsB06x04MeisaiData() As HtsB06x04MeisaiData
        Get
            Return mHtsB06x04MeisaiData
        End Get
        Set(ByVal value As HtsB06x04MeisaiData)
            mHtsB06x04MeisaiData = value
        End Set
    End Property


    ''' <summary>
    ''' Like the other "_" fields, this one is created when the holder is built. FindDataset and
    ''' Dispose reach it through its property rather than directly.
    ''' </summary>
    Private _HtsB06x07Data As New HtsB06x07Data

    ''' <summary>
    ''' From HtsB06x07Data through HtsChokaKoseigakuMeisaiData, each table is a "_" field that
    ''' FindDataset and Dispose reach only through its getter. Giving one of these getters any logic
    ''' beyond returning the field would change what both methods see.
    ''' </summary>
    Public Property HtsB06x07Data() As HtsB06x07Data
        Get
            Return _HtsB06x07Data
        End Get
        Set(ByVal value As HtsB06x07Data)
            _HtsB06x07Data = value
        End Set
    End Property

    ''' <summary>
    ''' This field is declared just above the property it backs. As with every "_" field, no member
    ''' of this class other than its property reads or writes it.
    ''' </summary>
    Private _HtsB06x09Data As New HtsB06x09Data

    Public Property HtsB06x09Data() As HtsB06x09Data
        Get
            Return _HtsB06x09Data
        End Get
        Set(ByVal value As HtsB06x09Data)
            _HtsB06x09Data = value
        End Set
    End Property

    Private _HtsB06x10Data As New HtsB06x10Data

    Public Property HtsB06x10Data() As HtsB06x10Data
        Get
            Return _HtsB06x10Data
        End Get
        Set(ByVal value As HtsB06x10Data)
            _HtsB06x10Data = value
        End Set
    End Property
    Private _HtsB06x11Data As New HtsB06x11Data

    Public Property HtsB06x11Data() As HtsB06x11Data
        Get
            Return _HtsB06x11Data
        End Get
        Set(ByVal value As HtsB06x11Data)
            _HtsB06x11Data = value
        End Set
    End Property

    ''' <summary>
    ''' Uriage and Shiken are two detail tables of B06x11 with separate keys. B06x11 has no plain
    ''' detail table in this class.
    ''' </summary>
    Private _HtsB06x11xUriageMeisaiData As New HtsB06x11xUriageMeisaiData

    Public Property HtsB06x11xUriageMeisaiData() As HtsB06x11xUriageMeisaiData
        Get
            Return _HtsB06x11xUriageMeisaiData
        End Get
        Set(ByVal value As HtsB06x11xUriageMeisaiData)
            _HtsB06x11xUriageMeisaiData = value
        End Set
    End Property

    Private _HtsB06x11xShikenMeisaiData As New HtsB06x11xShikenMeisaiData

    Public Property HtsB06x11xShikenMeisaiData() As HtsB06x11xShikenMeisaiData
        Get
            Return _HtsB06x11xShikenMeisaiData
        End Get
        Set(ByVal value As HtsB06x11xShikenMeisaiData)
            _HtsB06x11xShikenMeisaiData = value
        End Set
    End Property

    Private _HtsB06x12Data As New HtsB06x12Data

    Public Property HtsB06x12Data() As HtsB06x12Data
        Get
            Return _HtsB06x12Data
        End Get
        Set(ByVal value As HtsB06x12Data)
            _HtsB06x12Data = value
        End Set
    End Property

    ''' <summary>
    ''' B06x12 has only this Meisai2 detail table here. FindDataset("HtsB06x12MeisaiData") matches
    ''' no Case and returns Nothing, so the 2 must be part of the key.
    ''' </summary>
    Private _HtsB06x12Meisai2Data As New HtsB06x12Meisai2Data

    Public Property HtsB06x12Meisai2Data() As HtsB06x12Meisai2Data
        Get
            Return _HtsB06x12Meisai2Data
        End Get
        Set(ByVal value As HtsB06x12Meisai2Data)
            _HtsB06x12Meisai2Data = value
        End Set
    End Property

    Private _HtsB06x15Data As New HtsB06x15Data

    Public Property HtsB06x15Data() As HtsB06x15Data
        Get
            Return _HtsB06x15Data
        End Get
        Set(ByVal value As HtsB06x15Data)
            _HtsB06x15Data = value
        End Set
    End Property

    Private _HtsB06x15MeisaiData As New HtsB06x15MeisaiData

    Public Property HtsB06x15MeisaiData() As HtsB06x15MeisaiData
        Get
            Return _HtsB06x15MeisaiData
        End Get
        Set(ByVal value As HtsB06x15MeisaiData)
            _HtsB06x15MeisaiData = value
        End Set
    End Property

    Private _HtsB06x23Data As New HtsB06x23Data

    Public Property HtsB06x23Data() As HtsB06x23Data
        Get
            Return _HtsB06x23Data
        End Get
        Set(ByVal value As HtsB06x23Data)
            _HtsB06x23Data = value
        End Set
    End Property

    Private _HtsB06x23MeisaiData As New HtsB06x23MeisaiData

    Public Property HtsB06x23MeisaiData() As HtsB06x23MeisaiData
        Get
            Return _HtsB06x23MeisaiData
        End Get
        Set(ByVal value As HtsB06x23MeisaiData)
            _HtsB06x23MeisaiData = value
        End Set
    End Property

    Private _HtsB06x24Data As New HtsB06x24Data

    Public Property HtsB06x24Data() As HtsB06x24Data
        Get
            Return _HtsB06x24Data
        End Get
        Set(ByVal value As HtsB06x24Data)
            _HtsB06x24Data = value
        End Set
    End Property

    ''' <summary>
    ''' The f1 tables of B06x24 are separate from HtsB06x24Data, so "HtsB06x24f1Data" and
    ''' "HtsB06x24Data" select different instances.
    ''' </summary>
    Private _HtsB06x24f1Data As New HtsB06x24f1Data

    Public Property HtsB06x24f1Data() As HtsB06x24f1Data
        Get
            Return _HtsB06x24f1Data
        End Get
        Set(ByVal value As HtsB06x24f1Data)
            _HtsB06x24f1Data = value
        End Set
    End Property

    Private _HtsB06x24f1MeisaiData As New HtsB06x24f1MeisaiData

    Public Property HtsB06x24f1MeisaiData() As HtsB06x24f1MeisaiData
        Get
            Return _HtsB06x24f1MeisaiData
        End Get
        Set(ByVal value As HtsB06x24f1MeisaiData)
            _HtsB06x24f1MeisaiData = value
        End Set
    End Property

    ''' <summary>
    ''' This table and HtsChokaKoseigakuMeisaiData have no B number in their names. FindDataset and
    ''' Dispose still place them at the end of the B06 run, just before HtsB07x01Data.
    ''' </summary>
    Private _HtsTokubetsuKojoMeisaiData As New HtsTokubetsuKojoMeisaiData

    Public Property HtsTokubetsuKojoMeisaiData() As HtsTokubetsuKojoMeisaiData
        Get
            Return _HtsTokubetsuKojoMeisaiData
        End Get
        Set(ByVal value As HtsTokubetsuKojoMeisaiData)
            _HtsTokubetsuKojoMeisaiData = value
        End Set
    End Property

    Private _HtsChokaKoseigakuMeisaiData As New HtsChokaKoseigakuMeisaiData

    Public Property HtsChokaKoseigakuMeisaiData() As HtsChokaKoseigakuMeisaiData
        Get
            Return _HtsChokaKoseigakuMeisaiData
        End Get
        Set(ByVal value As HtsChokaKoseigakuMeisaiData)
            _HtsChokaKoseigakuMeisaiData = value
        End Set
    End Property


    ''' <summary>
    ''' This is an m field again after the "_" run, and FindDataset and Dispose read mHtsB07x01Data
    ''' directly.
    ''' </summary>
    Public Property HtsB07x01Data() As HtsB07x01Data
        Get
            Return mHtsB07x01Data
        End Get
        Set(ByVal value As HtsB07x01Data)
            mHtsB07x01Data = value
        End Set
    End Property

    Public Property HtsB07x01MeisaiData() As HtsB07x01MeisaiData
        Get
            Return mHtsB07x01MeisaiData
        End Get
        Set(ByVal value As HtsB07x01MeisaiData)
            mHtsB07x01MeisaiData = value
        End Set
    End Property

    ''' <summary>
    ''' B07x03 and B07x04 each pair a table with a detail table, and all four are "_" fields.
    ''' FindDataset and Dispose list them right after the B07x01 pair.
    ''' </summary>
    Private _HtsB07x03Data As New HtsB07x03Data

    Public Property HtsB07x03Data() As HtsB07x03Data
        Get
            Return _HtsB07x03Data
        End Get
        Set(ByVal value As HtsB07x03Data)
            _HtsB07x03Data = value
        End Set
    End Property

    Private _HtsB07x03MeisaiData As New HtsB07x03MeisaiData

    Public Property HtsB07x03MeisaiData() As HtsB07x03MeisaiData
        Get
            Return _HtsB07x03MeisaiData
        End Get
        Set(ByVal value As HtsB07x03MeisaiData)
            _HtsB07x03MeisaiData = value
        End Set
    End Property

    Private _HtsB07x04Data As New HtsB07x04Data

    Public Property HtsB07x04Data() As HtsB07x04Data
        Get
            Return _HtsB07x04Data
        End Get
        Set(ByVal value As HtsB07x04Data)
            _HtsB07x04Data = value
        End Set
    End Property

    Private _HtsB07x04MeisaiData As New HtsB07x04MeisaiData

    Public Property HtsB07x04MeisaiData() As HtsB07x04MeisaiData
        Get
            Return _HtsB07x04MeisaiData
        End Get
        Set(ByVal value As HtsB07x04MeisaiData)
            _HtsB07x04MeisaiData = value
        End Set
    End Property


    Public Property HtsB08x01Data() As HtsB08x01Data
        Get
            Return mHtsB08x01Data
        End Get
        Set(ByVal value As HtsB08x01Data)
            mHtsB08x01Data = value
        End Set
    End Property
    Public Property HtsB08x01RenketsuMeisaiData() As HtsB08x01RenketsuMeisaiData
        Get
            Return mHtsB08x01RenketsuMeisaiData
        End Get
        Set(ByVal value As HtsB08x01RenketsuMeisaiData)
            mHtsB08x01RenketsuMeisaiData = value
        End Set
    End Property
    Public Property HtsB08x01KankeiMeisaiData() As HtsB08x01KankeiMeisaiData
        Get
            Return mHtsB08x01KankeiMeisaiData
        End Get
        Set(ByVal value As HtsB08x01KankeiMeisaiData)
            mHtsB08x01KankeiMeisaiData = value
        End Set
    End Property
    Public Property HtsB08x01OtherMeisaiData() As HtsB08x01OtherMeisaiData
        Get
            Return mHtsB08x01OtherMeisaiData
        End Get
        Set(ByVal value As HtsB08x01OtherMeisaiData)
            mHtsB08x01OtherMeisaiData = value
        End Set
    End Property
    Public Property HtsB08x01HishihaiMeisaiData() As HtsB08x01HishihaiMeisaiData
        Get
            Return mHtsB08x01HishihaiMeisaiData
        End Get
        Set(ByVal value As HtsB08x01HishihaiMeisaiData)
            mHtsB08x01HishihaiMeisaiData = value
        End Set
    End Property


    ''' <summary>
    ''' B10x08 is the only B10 entry here, and it exists only as "_" fields. No field name in this
    ''' class starts with mHtsB10.
    ''' </summary>
    Private _HtsB10x08Data As New HtsB10x08Data

    Public Property HtsB10x08Data() As HtsB10x08Data
        Get
            Return _HtsB10x08Data
        End Get
        Set(ByVal value As HtsB10x08Data)
            _HtsB10x08Data = value
        End Set
    End Property

    Private _HtsB10x08MeisaiData As New HtsB10x08MeisaiData

    Public Property HtsB10x08MeisaiData() As HtsB10x08MeisaiData
        Get
            Return _HtsB10x08MeisaiData
        End Get
        Set(ByVal value As HtsB10x08MeisaiData)
            _HtsB10x08MeisaiData = value
        End Set
    End Property


    Public Property HtsB11x01Data() As HtsB11x01Data
        Get
            Return mHtsB11x01Data
        End Get
        Set(ByVal value As HtsB11x01Data)
            mHtsB11x01Data = value
        End Set
    End Property

    Public Property HtsB11x01MeisaiData() As HtsB11x01MeisaiData
        Get
            Return mHtsB11x01MeisaiData
        End Get
        Set(ByVal value As HtsB11x01MeisaiData)
            mHtsB11x01MeisaiData = value
        End Set
    End Property
    Public Property HtsB11x01x02Data() As HtsB11x01x02Data
        Get
            Return mHtsB11x01x02Data
        End Get
        Set(ByVal value As HtsB11x01x02Data)
            mHtsB11x01x02Data = value
        End Set
    End Property
    Public Property HtsB11x01x02MeisaiData() As HtsB11x01x02MeisaiData
        Get
            Return mHtsB11x01x02MeisaiData
        End Get
        Set(ByVal value As HtsB11x01x02MeisaiData)
            mHtsB11x01x02MeisaiData = value
        End Set
    End Property
    Public Property HtsB11x02Data() As HtsB11x02Data
        Get
            Return mHtsB11x02Data
        End Get
        Set(ByVal value As HtsB11x02Data)
            mHtsB11x02Data = value
        End Set
    End Property
    Public Property HtsB14x02Data() As HtsB14x02Data
        Get
            Return mHtsB14x02Data
        End Get
        Set(ByVal value As HtsB14x02Data)
            mHtsB14x02Data = value
        End Set
    End Property
    Public Property HtsB14x02MeisaiData() As HtsB14x02MeisaiData
        Get
            Return mHtsB14x02MeisaiData
        End Get
        Set(ByVal value As HtsB14x02MeisaiData)
            mHtsB14x02MeisaiData = value
        End Set
    End Property

    Private _HtsB14x06Data As New HtsB14x06Data

    Public Property HtsB14x06Data() As HtsB14x06Data
        Get
            Return _HtsB14x06Data
        End Get
        Set(ByVal value As HtsB14x06Data)
            _HtsB14x06Data = value
        End Set
    End Property

    Private _HtsB14x06MeisaiData As New HtsB14x06MeisaiData

    Public Property HtsB14x06MeisaiData() As HtsB14x06MeisaiData
        Get
            Return _HtsB14x06MeisaiData
        End Get
        Set(ByVal value As HtsB14x06MeisaiData)
            _HtsB14x06MeisaiData = value
        End Set
    End Property

    ''' <summary>
    ''' B14x09 has no detail table in this class, so FindDataset("HtsB14x09MeisaiData") returns
    ''' Nothing.
    ''' </summary>
    Private _HtsB14x09Data As New HtsB14x09Data

    Public Property HtsB14x09Data() As HtsB14x09Data
        Get
            Return _HtsB14x09Data
        End Get
        Set(ByVal value As HtsB14x09Data)
            _HtsB14x09Data = value
        End Set
    End Property

    Public Property HtsB15Data() As HtsB15Data
        Get
            Return mHtsB15Data
        End Get
        Set(ByVal value As HtsB15Data)
            mHtsB15Data = value
        End Set
    End Property
    Public Property HtsB15MeisaiData() As HtsB15MeisaiData
        Get
            Return mHtsB15MeisaiData
        End Get
        Set(ByVal value As HtsB15MeisaiData)
            mHtsB15MeisaiData = value
        End Set
    End Property
    Public Property HtsB16x01Data() As HtsB16x01Data
        Get
            Return mHtsB16x01Data
        End Get
        Set(ByVal value As HtsB16x01Data)
            mHtsB16x01Data = value
        End Set
    End Property
    Public Property HtsB16x01MeisaiData() As HtsB16x01MeisaiData
        Get
            Return mHtsB16x01MeisaiData
        End Get
        Set(ByVal value As HtsB16x01MeisaiData)
            mHtsB16x01MeisaiData = value
        End Set
    End Property
    Public Property HtsB16x02Data() As HtsB16x02Data
        Get
            Return mHtsB16x02Data
        End Get
        Set(ByVal value As HtsB16x02Data)
            mHtsB16x02Data = value
        End Set
    End Property
    Public Property HtsB16x02MeisaiData() As HtsB16x02MeisaiData
        Get
            Return mHtsB16x02MeisaiData
        End Get
        Set(ByVal value As HtsB16x02MeisaiData)
            mHtsB16x02MeisaiData = value
        End Set
    End Property
    Public Property HtsB16x04Data() As HtsB16x04Data
        Get
            ' Visual Basic identifiers are not case-sensitive, so mHTSB16x04Data is the field
            ' declared above. The getter, FindDataset and Dispose all read that one field.
            Return mHTSB16x04Data
        End Get
        Set(ByVal value As HtsB16x04Data)
            mHTSB16x04Data = value
        End Set
    End Property
    Public Property HtsB16x04MeisaiData() As HtsB16x04MeisaiData
        Get
            Return mHTSB16x04MeisaiData
        End Get
        Set(ByVal value As HtsB16x04MeisaiData)
            mHTSB16x04MeisaiData = value
        End Set
    End Property


    Public Property HtsB16x06Data() As HtsB16x06Data
        Get
            Return mHtsB16x06Data
        End Get
        Set(ByVal value As HtsB16x06Data)
            mHtsB16x06Data = value
        End Set
    End Property
    Public Property HtsB16x06KintoMeisaiData() As HtsB16x06KintoMeisaiData
        Get
            Return mHtsB16x06KintoMeisaiData
        End Get
        Set(ByVal value As HtsB16x06KintoMeisaiData)
            mHtsB16x06KintoMeisaiData = value
        End Set
    End Property
    Public Property HtsB16x06IchijiMeisaiData() As HtsB16x06IchijiMeisaiData
        Get
            Return mHtsB16x06IchijiMeisaiData
        End Get
        Set(ByVal value As HtsB16x06IchijiMeisaiData)
            mHtsB16x06IchijiMeisaiData = value
        End Set
    End Property
    Public Property HtsB16x07Data() As HtsB16x07Data
        Get
            Return mHtsB16x07Data
        End Get
        Set(ByVal value As HtsB16x07Data)
            mHtsB16x07Data = value
        End Set
    End Property
    Public Property HtsB16x07MeisaiData() As HtsB16x07MeisaiData
        Get
            Return mHtsB16x07MeisaiData
        End Get
        Set(ByVal value As HtsB16x07MeisaiData)
            mHtsB16x07MeisaiData = value
        End Set
    End Property
    Public Property HtsB16x08Data() As HtsB16x08Data
        Get
            Return mHtsB16x08Data
        End Get
        Set(ByVal value As HtsB16x08Data)
            mHtsB16x08Data = value
        End Set
    End Property
    Public Property HtsB16x10Data() As HtsB16x10Data
        Get
            Return mHtsB16x10Data
        End Get
        Set(ByVal value As HtsB16x10Data)
            mHtsB16x10Data = value
        End Set
    End Property
    Public Property HtsB16x10MeisaiData() As HtsB16x10MeisaiData
        Get
            Return mHtsB16x10MeisaiData
        End Get
        Set(ByVal value As HtsB16x10MeisaiData)
            mHtsB16x10MeisaiData = value
        End Set
    End Property
    ''' <summary>
    ''' This is the last m table of the B group in this region. The HtsSaigai properties that follow
    ''' are backed by "_" fields.
    ''' </summary>
    Public Property HtsKampuSeikyushoData() As HtsKampuSeikyushoData
        Get
            Return mHtsKampuSeikyushoData
        End Get
        Set(ByVal value As HtsKampuSeikyushoData)
            mHtsKampuSeikyushoData = value
        End Set
    End Property

    ''' <summary>
    ''' This is the first of the nine HtsSaigai tables. Each one is a "_" field with a property, a
    ''' FindDataset Case that reads the property, and a Dispose line that goes through the property,
    ''' all in this declared order.
    ''' </summary>
    Private _HtsSaigaiKampuSeikyuCommonData As New HtsSaigaiKampuSeikyuCommonData

    Public Property HtsSaigaiKampuSeikyuCommonData() As HtsSaigaiKampuSeikyuCommonData
        Get
            Return _HtsSaigaiKampuSeikyuCommonData
        End Get
        Set(ByVal value As HtsSaigaiKampuSeikyuCommonData)
            _HtsSaigaiKampuSeikyuCommonData = value
        End Set
    End Property


    Private _HtsSaigaiKampuSeikyuData As New HtsSaigaiKampuSeikyuData

    Public Property HtsSaigaiKampuSeikyuData() As HtsSaigaiKampuSeikyuData
        Get
            Return _HtsSaigaiKampuSeikyuData
        End Get
        Set(ByVal value As HtsSaigaiKampuSeikyuData)
            _HtsSaigaiKampuSeikyuData = value
        End Set
    End Property

    Private _HtsSaigaiKessonData As New HtsSaigaiKessonData

    Public Property HtsSaigaiKessonData() As HtsSaigaiKessonData
        Get
            Return _HtsSaigaiKessonData
        End Get
        Set(ByVal value As HtsSaigaiKessonData)
            _HtsSaigaiKessonData = value
        End Set
    End Property

    ''' <summary>
    ''' Sonkin, Sonshitsu and Ekikin each pair a table with a detail table. The detail keys add
    ''' Meisai before Data, as in "HtsSaigaiSonkinMeisaiData".
    ''' </summary>
    Private _HtsSaigaiSonkinData As New HtsSaigaiSonkinData

    Public Property HtsSaigaiSonkinData() As HtsSaigaiSonkinData
        Get
            Return _HtsSaigaiSonkinData
        End Get
        Set(ByVal value As HtsSaigaiSonkinData)
            _HtsSaigaiSonkinData = value
        End Set
    End Property

    Private _HtsSaigaiSonkinMeisaiData As New HtsSaigaiSonkinMeisaiData

    Public Property HtsSaigaiSonkinMeisaiData() As HtsSaigaiSonkinMeisaiData
        Get
            Return _HtsSaigaiSonkinMeisaiData
        End Get
        Set(ByVal value As HtsSaigaiSonkinMeisaiData)
            _HtsSaigaiSonkinMeisaiData = value
        End Set
    End Property

    Private _HtsSaigaiSonshitsuData As New HtsSaigaiSonshitsuData

    Public Property HtsSaigaiSonshitsuData() As HtsSaigaiSonshitsuData
        Get
            Return _HtsSaigaiSonshitsuData
        End Get
        Set(ByVal value As HtsSaigaiSonshitsuData)
            _HtsSaigaiSonshitsuData = value
        End Set
    End Property

    Private _HtsSaigaiSonshitsuMeisaiData As New HtsSaigaiSonshitsuMeisaiData

    Public Property HtsSaigaiSonshitsuMeisaiData() As HtsSaigaiSonshitsuMeisaiData
        Get
            Return _HtsSaigaiSonshitsuMeisaiData
        End Get
        Set(ByVal value As HtsSaigaiSonshitsuMeisaiData)
            _HtsSaigaiSonshitsuMeisaiData = value
        End Set
    End Property

    Private _HtsSaigaiEkikinData As New HtsSaigaiEkikinData

    Public Property HtsSaigaiEkikinData() As HtsSaigaiEkikinData
        Get
            Return _HtsSaigaiEkikinData
        End Get
        Set(ByVal value As HtsSaigaiEkikinData)
            _HtsSaigaiEkikinData = value
        End Set
    End Property

    Private _HtsSaigaiEkikinMeisaiData As New HtsSaigaiEkikinMeisaiData

    Public Property HtsSaigaiEkikinMeisaiData() As HtsSaigaiEkikinMeisaiData
        Get
            Return _HtsSaigaiEkikinMeisaiData
        End Get
        Set(ByVal value As HtsSaigaiEkikinMeisaiData)
            _HtsSaigaiEkikinMeisaiData = value
        End Set
    End Property

   
    ''' <summary>
    ''' This is the first property of the C group. FindDataset and Dispose read its field directly,
    ''' like the other m fields.
    ''' </summary>
    Public Property HtsChihoBasicInfoData() As HtsChihoBasicInfoData
        Get
            Return mHtsChihoBasicInfoData
        End Get
        Set(ByVal value As HtsChihoBasicInfoData)
            mHtsChihoBasicInfoData = value
        End Set
    End Property
    Public Property HtsC06Data() As HtsC06Data
        Get
            Return mHtsC06Data
        End Get
        Set(ByVal value As HtsC06Data)
            mHtsC06Data = value
        End Set
    End Property

    ''' <summary>
    ''' Sono2 of C06 is a separate table from HtsC06Data. The key "HtsC06Sono2Data" has to include
    ''' Sono2, because without it the lookup returns the plain C06 table.
    ''' </summary>
    Private _HtsC06Sono2Data As New HtsC06Sono2Data

    Public Property HtsC06Sono2Data() As HtsC06Sono2Data
        Get
            Return _HtsC06Sono2Data
        End Get
        Set(ByVal value As HtsC06Sono2Data)
            _HtsC06Sono2Data = value
        End Set
    End Property

    Private _HtsC06x02x05Data As New HtsC06x02x05Data

    Public Property HtsC06x02x05Data() As HtsC06x02x05Data
        Get
            Return _HtsC06x02x05Data
        End Get
        Set(ByVal value As HtsC06x02x05Data)
            _HtsC06x02x05Data = value
        End Set
    End Property

    Private _HtsC06x02x05MeisaiData As New HtsC06x02x05MeisaiData

    Public Property HtsC06x02x05MeisaiData() As HtsC06x02x05MeisaiData
        Get
            Return _HtsC06x02x05MeisaiData
        End Get
        Set(ByVal value As HtsC06x02x05MeisaiData)
            _HtsC06x02x05MeisaiData = value
        End Set
    End Property

    Public Property HtsC06x04x03Data() As HtsC06x04x03Data
        Get
            Return mHtsC06x04x03Data
        End Get
        Set(ByVal value As HtsC06x04x03Data)
            mHtsC06x04x03Data = value
        End Set
    End Property
    Public Property HtsC06x05Data() As HtsC06x05Data
        Get
            Return mHtsC06x05Data
        End Get
        Set(ByVal value As HtsC06x05Data)
            mHtsC06x05Data = value
        End Set
    End Property
    Public Property HtsC06x05x02Data() As HtsC06x05x02Data
        Get
            Return mHtsC06x05x02Data
        End Get
        Set(ByVal value As HtsC06x05x02Data)
            mHtsC06x05x02Data = value
        End Set
    End Property
    Public Property HtsC06x05x02x02Data() As HtsC06x05x02x02Data
        Get
            Return mHtsC06x05x02x02Data
        End Get
        Set(ByVal value As HtsC06x05x02x02Data)
            mHtsC06x05x02x02Data = value
        End Set
    End Property
    Public Property HtsC06x05x02x03Data() As HtsC06x05x02x03Data
        Get
            Return mHtsC06x05x02x03Data
        End Get
        Set(ByVal value As HtsC06x05x02x03Data)
            mHtsC06x05x02x03Data = value
        End Set
    End Property
    Public Property HtsC06x05x02x04Data() As HtsC06x05x02x04Data
        Get
            Return mHtsC06x05x02x04Data
        End Get
        Set(ByVal value As HtsC06x05x02x04Data)
            mHtsC06x05x02x04Data = value
        End Set
    End Property
    Public Property HtsC06x05x02x04ZenkiMeisaiData() As HtsC06x05x02x04ZenkiMeisaiData
        Get
            Return mHtsC06x05x02x04ZenkiMeisaiData
        End Get
        Set(ByVal value As HtsC06x05x02x04ZenkiMeisaiData)
            mHtsC06x05x02x04ZenkiMeisaiData = value
        End Set
    End Property
    Public Property HtsC06x05x02x04ToukiMeisaiData() As HtsC06x05x02x04ToukiMeisaiData
        Get
            Return mHtsC06x05x02x04ToukiMeisaiData
        End Get
        Set(ByVal value As HtsC06x05x02x04ToukiMeisaiData)
            mHtsC06x05x02x04ToukiMeisaiData = value
        End Set
    End Property
    Public Property HtsC06x05x03Data() As HtsC06x05x03Data
        Get
            Return mHtsC06x05x03Data
        End Get
        Set(ByVal value As HtsC06x05x03Data)
            mHtsC06x05x03Data = value
        End Set
    End Property
    Public Property HtsC06x05x03MeisaiData() As HtsC06x05x03MeisaiData
        Get
            Return mHtsC06x05x03MeisaiData
        End Get
        Set(ByVal value As HtsC06x05x03MeisaiData)
            mHtsC06x05x03MeisaiData = value
        End Set
    End Property
    Public Property HtsC06x05x03x02Data() As HtsC06x05x03x02Data
        Get
            Return mHtsC06x05x03x02Data
        End Get
        Set(ByVal value As HtsC06x05x03x02Data)
            mHtsC06x05x03x02Data = value
        End Set
    End Property
    Public Property HtsC06x05x03x02HihakenMeisaiData() As HtsC06x05x03x02HihakenMeisaiData
        Get
            Return mHtsC06x05x03x02HihakenMeisaiData
        End Get
        Set(ByVal value As HtsC06x05x03x02HihakenMeisaiData)
            mHtsC06x05x03x02HihakenMeisaiData = value
        End Set
    End Property
    Public Property HtsC06x05x03x02HakenMeisaiData() As HtsC06x05x03x02HakenMeisaiData
        Get
            Return mHtsC06x05x03x02HakenMeisaiData
        End Get
        Set(ByVal value As HtsC06x05x03x02HakenMeisaiData)
            mHtsC06x05x03x02HakenMeisaiData = value

        End Set
    End Property
    Public Property HtsC06x05x04Data() As HtsC06x05x04Data
        Get
            Return mHtsC06x05x04Data
        End Get
        Set(ByVal value As HtsC06x05x04Data)
            mHtsC06x05x04Data = value
        End Set
    End Property
    Public Property HtsC06x05x04ShiharaiMeisaiData() As HtsC06x05x04ShiharaiMeisaiData
        Get
            Return mHtsC06x05x04ShiharaiMeisaiData
        End Get
        Set(ByVal value As HtsC06x05x04ShiharaiMeisaiData)
            mHtsC06x05x04ShiharaiMeisaiData = value

        End Set
    End Property
    Public Property HtsC06x05x04UketoriMeisaiData() As HtsC06x05x04UketoriMeisaiData
        Get
            Return mHtsC06x05x04UketoriMeisaiData
        End Get
        Set(ByVal value As HtsC06x05x04UketoriMeisaiData)
            mHtsC06x05x04UketoriMeisaiData = value
        End Set
    End Property
    Public Property HtsC06x05x05Data() As HtsC06x05x05Data
        Get
            Return mHtsC06x05x05Data
        End Get
        Set(ByVal value As HtsC06x05x05Data)
            mHtsC06x05x05Data = value
        End Set
    End Property
    Public Property HtsC06x05x05UketoriMeisaiData() As HtsC06x05x05UketoriMeisaiData
        Get
            Return mHtsC06x05x05UketoriMeisaiData
        End Get
        Set(ByVal value As HtsC06x05x05UketoriMeisaiData)
            mHtsC06x05x05UketoriMeisaiData = value
        End Set
    End Property
    Public Property HtsC06x05x05ShiharaiMeisaiData() As HtsC06x05x05ShiharaiMeisaiData
        Get
            Return mHtsC06x05x05ShiharaiMeisaiData
        End Get
        Set(ByVal value As HtsC06x05x05ShiharaiMeisaiData)
            mHtsC06x05x05ShiharaiMeisaiData = value
        End Set
    End Property

    ''' <summary>
    ''' This is a single table with no detail table here. It sits after the C06x05x05 detail tables
    ''' in FindDataset and Dispose.
    ''' </summary>
    Private _HtsC06x05x06x03Data As New HtsC06x05x06x03Data

    Public Property HtsC06x05x06x03Data() As HtsC06x05x06x03Data
        Get
            Return _HtsC06x05x06x03Data
        End Get
        Set(ByVal value As HtsC06x05x06x03Data)
            _HtsC06x05x06x03Data = value
        End Set
    End Property
    ''' <summary>
    ''' C06x06 has two detail tables, Shunyu and Kojo. Each is a "_" field that FindDataset and
    ''' Dispose reach through its property.
    ''' </summary>
    Private _HtsC06x06Data As New HtsC06x06Data

    Public Property HtsC06x06Data() As HtsC06x06Data
        Get
            Return _HtsC06x06Data
        End Get
        Set(ByVal value As HtsC06x06Data)
            _HtsC06x06Data = value
        End Set
    End Property

    Private _HtsC06x06ShunyuMeisaiData As New HtsC06x06ShunyuMeisaiData

    Public Property HtsC06x06ShunyuMeisaiData() As HtsC06x06ShunyuMeisaiData
        Get
            Return _HtsC06x06ShunyuMeisaiData
        End Get
        Set(ByVal value As HtsC06x06ShunyuMeisaiData)
            _HtsC06x06ShunyuMeisaiData = value
        End Set
    End Property

    Private _HtsC06x06KojoMeisaiData As New HtsC06x06KojoMeisaiData

    Public Property HtsC06x06KojoMeisaiData() As HtsC06x06KojoMeisaiData
        Get
            Return _HtsC06x06KojoMeisaiData
        End Get
        Set(ByVal value As HtsC06x06KojoMeisaiData)
            _HtsC06x06KojoMeisaiData = value
        End Set
    End Property


    Public Property HtsC06x09Data() As HtsC06x09Data
        Get
            Return mHtsC06x09Data
        End Get
        Set(ByVal value As HtsC06x09Data)
            mHtsC06x09Data = value
        End Set
    End Property
    Public Property HtsC06x09MeisaiData() As HtsC06x09MeisaiData
        Get
            Return mHtsC06x09MeisaiData
        End Get
        Set(ByVal value As HtsC06x09MeisaiData)
            mHtsC06x09MeisaiData = value
        End Set
    End Property

    ''' <summary>
    ''' C06x11 and its detail table are "_" fields. FindDataset and Dispose place them between the
    ''' C06x09 pair and HtsC06x14Data.
    ''' </summary>
    Private _HtsC06x11Data As New HtsC06x11Data

    Public Property HtsC06x11Data() As HtsC06x11Data
        Get
            Return _HtsC06x11Data
        End Get
        Set(ByVal value As HtsC06x11Data)
            _HtsC06x11Data = value
        End Set
    End Property

    Private _HtsC06x11MeisaiData As New HtsC06x11MeisaiData

    Public Property HtsC06x11MeisaiData() As HtsC06x11MeisaiData
        Get
            Return _HtsC06x11MeisaiData
        End Get
        Set(ByVal value As HtsC06x11MeisaiData)
            _HtsC06x11MeisaiData = value
        End Set
    End Property


    Public Property HtsC06x14Data() As HtsC06x14Data
        Get
            Return mHtsC06x14Data
        End Get
        Set(ByVal value As HtsC06x14Data)
            mHtsC06x14Data = value
        End Set
    End Property
    Public Property HtsC07x02Data() As HtsC07x02Data
        Get
            Return mHtsC07x02Data
        End Get
        Set(ByVal value As HtsC07x02Data)
            mHtsC07x02Data = value
        End Set
    End Property
    Public Property HtsC07x02MeisaiData() As HtsC07x02MeisaiData
        Get
            Return mHtsC07x02MeisaiData
        End Get
        Set(ByVal value As HtsC07x02MeisaiData)
            mHtsC07x02MeisaiData = value
        End Set
    End Property
    Public Property HtsC07x02Sono1MeisaiData() As HtsC07x02Sono1MeisaiData
        Get
            Return mHtsC07x02Sono1MeisaiData
        End Get
        Set(ByVal value As HtsC07x02Sono1MeisaiData)
            mHtsC07x02Sono1MeisaiData = value
        End Set
    End Property
    Public Property HtsC07x02Sono2MeisaiData() As HtsC07x02Sono2MeisaiData
        Get
            Return mHtsC07x02Sono2MeisaiData
        End Get
        Set(ByVal value As HtsC07x02Sono2MeisaiData)
            mHtsC07x02Sono2MeisaiData = value
        End Set
    End Property
    Public Property HtsC07x02x01Data() As HtsC07x02x01Data
        Get
            Return mHtsC07x02x01Data
        End Get
        Set(ByVal value As HtsC07x02x01Data)
            mHtsC07x02x01Data = value
        End Set
    End Property
    Public Property HtsC07x02x01MeisaiData() As HtsC07x02x01MeisaiData
        Get
            Return mHtsC07x02x01MeisaiData
        End Get
        Set(ByVal value As HtsC07x02x01MeisaiData)
            mHtsC07x02x01MeisaiData = value
        End Set
    End Property
    Public Property HtsC07x02x02Data() As HtsC07x02x02Data
        Get
            Return mHtsC07x02x02Data
        End Get
        Set(ByVal value As HtsC07x02x02Data)
            mHtsC07x02x02Data = value
        End Set
    End Property
    Public Property HtsC07x02x02MeisaiData() As HtsC07x02x02MeisaiData
        Get
            Return mHtsC07x02x02MeisaiData
        End Get
        Set(ByVal value As HtsC07x02x02MeisaiData)
            mHtsC07x02x02MeisaiData = value
        End Set
    End Property
    Public Property HtsC10Data() As HtsC10Data
        Get
            Return mHtsC10Data
        End Get
        Set(ByVal value As HtsC10Data)
            mHtsC10Data = value
        End Set
    End Property
    Public Property HtsC10xSeizoData() As HtsC10xSeizoData
        Get
            Return mHtsC10xSeizoData
        End Get
        Set(ByVal value As HtsC10xSeizoData)
            mHtsC10xSeizoData = value
        End Set
    End Property
    Public Property HtsC10xHiSeizoData() As HtsC10xHiSeizoData
        Get
            Return mHtsC10xHiSeizoData
        End Get
        Set(ByVal value As HtsC10xHiSeizoData)
            mHtsC10xHiSeizoData = value
        End Set
    End Property
   
    Public Property HtsC20MeisaiData() As HtsC20MeisaiData
        Get
            Return mHtsC20MeisaiData
        End Get
        Set(ByVal value As HtsC20MeisaiData)
            mHtsC20MeisaiData = value

        End Set
    End Property

    Public Property HtsC20JigyoshoMeisaiData() As HtsC20JigyoshoMeisaiData
        Get
            Return mHtsC20JigyoshoMeisaiData
        End Get
        Set(ByVal value As HtsC20JigyoshoMeisaiData)
            mHtsC20JigyoshoMeisaiData = value

        End Set
    End Property

    Public Property HtsC22x02Data() As HtsC22x02Data
        Get
            Return mHtsC22x02Data
        End Get
        Set(ByVal value As HtsC22x02Data)
            mHtsC22x02Data = value

        End Set
    End Property

    Public Property HtsC22x02MeisaiData() As HtsC22x02MeisaiData
        Get
            Return mHtsC22x02MeisaiData
        End Get
        Set(ByVal value As HtsC22x02MeisaiData)
            mHtsC22x02MeisaiData = value
        End Set
    End Property

    Public Property HtsYoteiDofukenData() As HtsYoteiDofukenData
        Get
            Return mHtsYoteiDofukenData
        End Get
        Set(ByVal value As HtsYoteiDofukenData)
            mHtsYoteiDofukenData = value
        End Set
    End Property

    Private _HtsYoteiDofukenSono2Data As New HtsYoteiDofukenSono2Data

    Public Property HtsYoteiDofukenSono2Data() As HtsYoteiDofukenSono2Data
        Get
            Return _HtsYoteiDofukenSono2Data
        End Get
        Set(ByVal value As HtsYoteiDofukenSono2Data)
            _HtsYoteiDofukenSono2Data = value
        End Set
    End Property

    Private _HtsYoteiDofukenSono2JiyoData As New HtsYoteiDofukenSono2JiyoData

    Public Property HtsYoteiDofukenSono2JiyoData() As HtsYoteiDofukenSono2JiyoData
        Get
            Return _HtsYoteiDofukenSono2JiyoData
        End Get
        Set(ByVal value As HtsYoteiDofukenSono2JiyoData)
            _HtsYoteiDofukenSono2JiyoData = value
        End Set
    End Property
   
    Public Property HtsC20x03Data() As HtsC20x03Data
        Get
            Return mHtsC20x03Data
        End Get
        Set(ByVal value As HtsC20x03Data)
            mHtsC20x03Data = value
        End Set
    End Property
    Public Property HtsC20x03MeisaiData() As HtsC20x03MeisaiData
        Get
            Return mHtsC20x03MeisaiData
        End Get
        Set(ByVal value As HtsC20x03MeisaiData)
            mHtsC20x03MeisaiData = value
        End Set
    End Property
    Public Property HtsC20x04MeisaiData() As HtsC20x04MeisaiData
        Get
            Return mHtsC20x04MeisaiData
        End Get
        Set(ByVal value As HtsC20x04MeisaiData)
            mHtsC20x04MeisaiData = value
        End Set
    End Property
    Public Property HtsC20x04x02Data() As HtsC20x04x02Data
        Get
            Return mHtsC20x04x02Data
        End Get
        Set(ByVal value As HtsC20x04x02Data)
            mHtsC20x04x02Data = value
        End Set
    End Property
    Public Property HtsC20x04x02MeisaiData() As HtsC20x04x02MeisaiData
        Get
            Return mHtsC20x04x02MeisaiData
        End Get
        Set(ByVal value As HtsC20x04x02MeisaiData)
            mHtsC20x04x02MeisaiData = value
        End Set
    End Property

    ''' <summary>
    ''' This "_" table sits just after the C20x04x02 pair in FindDataset and Dispose, which reach it
    ''' through its property.
    ''' </summary>
    Private _HtsIryoHojinKeisanshoData As New HtsIryoHojinKeisanshoData

    Public Property HtsIryoHojinKeisanshoData() As HtsIryoHojinKeisanshoData
        Get
            Return _HtsIryoHojinKeisanshoData
        End Get
        Set(ByVal value As HtsIryoHojinKeisanshoData)
            _HtsIryoHojinKeisanshoData = value
        End Set
    End Property

    Public Property HtsY06x04x03Data() As HtsY06x04x03Data
        Get
            Return mHtsY06x04x03Data
        End Get
        Set(ByVal value As HtsY06x04x03Data)
            mHtsY06x04x03Data = value
        End Set
    End Property
   
    ' 納付
    Public Property HtsNoufuListData() As HtsNoufuListData
        Get
            ' FindDataset and Dispose read the Noufu list and its detail table directly through
            ' their m fields.
            Return mHtsNoufuListData
        End Get
        Set(ByVal value As HtsNoufuListData)
            mHtsNoufuListData = value
        End Set
    End Property
    Public Property HtsNoufuListMeisaiData() As HtsNoufuListMeisaiData
        Get
            Return mHtsNoufuListMeisaiData
        End Get
        Set(ByVal value As HtsNoufuListMeisaiData)
            mHtsNoufuListMeisaiData = value
        End Set
    End Property

    '付表
    Public Property HtsJigyoListData() As HtsJigyoListData
        Get
            Return mHtsJigyoListData
        End Get
        Set(ByVal value As HtsJigyoListData)
            mHtsJigyoListData = value
        End Set
    End Property
    Public Property HtsJigyoListMeisaiData() As HtsJigyoListMeisaiData
        Get
            Return mHtsJigyoListMeisaiData
        End Get
        Set(ByVal value As HtsJigyoListMeisaiData)
            mHtsJigyoListMeisaiData = value
        End Set
    End Property
   
    Public Property HtsShityoListData() As HtsShityoListData
        Get
            Return mHtsShityoListData
        End Get
        Set(ByVal value As HtsShityoListData)
            mHtsShityoListData = value
        End Set
    End Property
    Public Property HtsShityoListMeisaiData() As HtsShityoListMeisaiData
        Get
            Return mHtsShityoListMeisaiData
        End Get
        Set(ByVal value As HtsShityoListMeisaiData)
            mHtsShityoListMeisaiData = value
        End Set
    End Property
    Public Property HtsZeiritsuShiChosonData() As HtsZeiritsuShiChosonData
        Get
            Return mHtsZeiritsuShiChosonData
        End Get
        Set(ByVal value As HtsZeiritsuShiChosonData)
            mHtsZeiritsuShiChosonData = value
        End Set
    End Property

    Public Property HtsZeiritsuTodofukenData() As HtsZeiritsuTodofukenData
        Get
            Return mHtsZeiritsuTodofukenData
        End Get
        Set(ByVal value As HtsZeiritsuTodofukenData)
            mHtsZeiritsuTodofukenData = value
        End Set
    End Property
    Public Property HtsZeiritsuJigyoData() As HtsZeiritsuJigyoData
        Get
            Return mHtsZeiritsuJigyoData
        End Get
        Set(ByVal value As HtsZeiritsuJigyoData)
            mHtsZeiritsuJigyoData = value
        End Set
    End Property

    Public Property HtsZeiritsuJigyoGHData() As HtsZeiritsuJigyoGHData
        Get
            Return mHtsZeiritsuJigyoGHData
        End Get
        Set(ByVal value As HtsZeiritsuJigyoGHData)
            mHtsZeiritsuJigyoGHData = value
        End Set
    End Property

    Public Property HtsTekiyogakuMeisaiKyotsuData() As HtsTekiyogakuMeisaiKyotsuData
        Get
            Return mHtsTekiyogakuMeisaiKyotsuData
        End Get
        Set(ByVal value As HtsTekiyogakuMeisaiKyotsuData)
            mHtsTekiyogakuMeisaiKyotsuData = value
        End Set
    End Property

    Public Property HtsTekiyogakuMeisaiMeisaiData() As HtsTekiyogakuMeisaiMeisaiData
        Get
            Return mHtsTekiyogakuMeisaiMeisaiData
        End Get
        Set(ByVal value As HtsTekiyogakuMeisaiMeisaiData)
            mHtsTekiyogakuMeisaiMeisaiData = value
        End Set
    End Property

    ''' <summary>
    ''' This is the first of the m_ properties. The getter returns m_CmmZeiritsuShiHojinData
    ''' unchanged, and FindDataset and Dispose read that field without going through this property.
    ''' </summary>
    Public Property CmmZeiritsuShiHojinData() As CmmZeiritsuShiHojinData
        Get
            Return m_CmmZeiritsuShiHojinData
        End Get
        Set(ByVal value As CmmZeiritsuShiHojinData)
            m_CmmZeiritsuShiHojinData = value
        End Set
    End Property

    Public Property CmmZeiritsuShiKintoData() As CmmZeiritsuShiKintoData
        Get
            Return m_CmmZeiritsuShiKintoData
        End Get
        Set(ByVal value As CmmZeiritsuShiKintoData)
            m_CmmZeiritsuShiKintoData = value
        End Set
    End Property

    Public Property CmmZeiritsuKenHojinData() As CmmZeiritsuKenHojinData
        Get
            Return m_CmmZeiritsuKenHojinData
        End Get
        Set(ByVal value As CmmZeiritsuKenHojinData)
            m_CmmZeiritsuKenHojinData = value
        End Set
    End Property

    Public Property CmmZeiritsuKenKintoData() As CmmZeiritsuKenKintoData
        Get
            Return m_CmmZeiritsuKenKintoData
        End Get
        Set(ByVal value As CmmZeiritsuKenKintoData)
            m_CmmZeiritsuKenKintoData = value
        End Set
    End Property

    Public Property CmmZeiritsuTokubetsukuKintoData() As CmmZeiritsuTokubetsukuKintoData
        Get
            Return m_CmmZeiritsuTokubetsukuKintoData
        End Get
        Set(ByVal value As CmmZeiritsuTokubetsukuKintoData)
            m_CmmZeiritsuTokubetsukuKintoData = value
        End Set
    End Property

    Public Property CmmZeiritsuGaikeiGaiData() As CmmZeiritsuGaikeiGaiData
        Get
            Return m_CmmZeiritsuGaikeiGaiData
        End Get
        Set(ByVal value As CmmZeiritsuGaikeiGaiData)
            m_CmmZeiritsuGaikeiGaiData = value
        End Set
    End Property

    Public Property CmmZeiritsuGaikeiData() As CmmZeiritsuGaikeiData
        Get
            Return m_CmmZeiritsuGaikeiData
        End Get
        Set(ByVal value As CmmZeiritsuGaikeiData)
            m_CmmZeiritsuGaikeiData = value
        End Set
    End Property

    Public Property CmmKintoGuideInfoData() As CmmKintoGuideInfoData
        Get
            Return m_CmmKintoGuideInfoData
        End Get
        Set(ByVal value As CmmKintoGuideInfoData)
            m_CmmKintoGuideInfoData = value
        End Set
    End Property

    ''' <summary>
    ''' This is the final property. Its field is the last one FindDataset matches and the last one
    ''' Dispose releases.
    ''' </summary>
    Public Property HtsFukinitsuTaishoInfoData() As HtsFukinitsuTaishoInfoData
        Get
            Return m_HtsFukinitsuTaishoInfoData
        End Get
        Set(ByVal value As HtsFukinitsuTaishoInfoData)
            m_HtsFukinitsuTaishoInfoData = value
        End Set
    End Property

#End Region

#Region "DataSet検索"
    ''' <summary>
    ''' Looks up a table by its type name and returns the live instance held in this class, typed as
    ''' DataSet. A table added to this class needs a Case here as well as a field, a property and a
    ''' line in Dispose. Without the Case, the lookup for it returns Nothing. Each Case string must
    ''' be unique, because only the first matching Case is ever taken.
    ''' </summary>
    Public Function FindDataset(ByVal TypeDataSetId As String) As System.Data.DataSet
        ' The keys are type names, and they usually match the property names. The exceptions are
        ' DssELtaxNozeishaZeimokuInfo and HtsKomokuGuide, whose keys end in "Data".
        Select Case TypeDataSetId
            Case "CmmKomokuGuideData"
                ' Each Return hands back the stored instance typed as DataSet. A caller that needs
                ' the table's own members converts the result back, for example with
                ' DirectCast(result, CmmKomokuGuideData), after checking that it is not Nothing.
                Return mCmmKomokuGuideData
            Case "CmmKomonsakiBankData"
                Return mCmmKomonsakiBankData
            Case "CmmKomonsakiInfoData"
                Return mCmmKomonsakiInfoData
            Case "CmmKomonsakiKabunushiDozokuData"
                Return mCmmKomonsakiKabunushiDozokuData
            Case "CmmKomonsakiKeiriTantoshaData"
                Return mCmmKomonsakiKeiriTantoshaData
            Case "CmmTodofukenCodeData"
                Return mCmmTodofukenCodeData
            Case "CmmZaimuInyoKomonsakiData"
                Return mCmmZaimuInyoKomonsakiData
            Case "CmmZipCodeData"
                Return mCmmZipCodeData
            Case "CmmKomonsakiShoriKbnData"
                Return mCmmKomonsakiShoriKbnData
            Case "CmmJimushoInfoData"
                Return mCmmJimushoInfoData
            Case "CmmTekiyogakuJokoGuideData"
                Return mCmmTekiyogakuJokoGuideData
            Case "DssELtaxChihoKokyoData"
                Return mDssELtaxChihoKokyoData
            Case "DssELtaxZeimuJimushoData"
                Return mDssELtaxZeimuJimushoData
            ' The key keeps the "Data" suffix even though the property is
            ' DssELtaxNozeishaZeimokuInfo.
            Case "DssELtaxNozeishaZeimokuInfoData"
                Return mDssELtaxNozeishaZeimokuInfoData
            Case "HtsBasicInfoData"
                ' For example, FindDataset("HtsBasicInfoData") returns mHtsBasicInfoData, the same
                ' object as the HtsBasicInfoData property, so rows added through one are seen
                ' through the other.
                Return mHtsBasicInfoData
            Case "HtsInyoKamokuData"
                Return mHtsInyoKamokuData
            Case "HtsBeppyoRelationData"
                Return mHtsBeppyoRelationData
            Case "HtsBeppyoAutoTenkiData"
                Return mHtsBeppyoAutoTenkiData
            Case "HtsJigyoshoInfoData"
                Return mHtsJigyoshoInfoData
            Case "HtsTreePageOrderData"
                Return mHtsTreePageOrderData
            Case "HtsTreePageGroupData"
                Return mHtsTreePageGroupData
            ' The key keeps the "Data" suffix even though the property is HtsKomokuGuide.
            Case "HtsKomokuGuideData"
                Return mHtsKomokuGuideData
            Case "HtsB010CommonData"
                Return mHtsB010CommonData
            Case "HtsB01Data"
                ' This Case reads the property instead of the field. The getter returns
                ' _HtsB01Data unchanged, so the result is the same instance.
                Return HtsB01Data
            Case "HtsB02Data"
                ' Direct field reads resume here after the property read for HtsB01Data.
                Return mHtsB02Data
            Case "HtsB02MeisaiData"
                Return mHtsB02MeisaiData
            Case "HtsB03x01Data"
                Return mHtsB03x01Data
            Case "HtsB04Data"
                Return mHtsB04Data
            Case "HtsB04KasanMeisaiData"
                Return mHtsB04KasanMeisaiData
            Case "HtsB04GenzanMeisaiData"
                Return mHtsB04GenzanMeisaiData
            Case "HtsB05x01Data"
                Return mHtsB05x01Data
            Case "HtsB05x01MeisaiData"
                Return mHtsB05x01MeisaiData
            Case "HtsB05x01fData"
                Return mHtsB05x01fData
            Case "HtsB05x01fMeisaiData"
                Return mHtsB05x01fMeisaiData
            Case "HtsB05x02Data"
                Return mHtsB05x02Data
            Case "HtsB06x01Data"
                Return mHtsB06x01Data
            Case "HtsB06x01KobetsuMeisaiData"
                Return mHtsB06x01KobetsuMeisaiData
            Case "HtsB06x01KambenMeisaiData"
                Return mHtsB06x01KambenMeisaiData
            Case "HtsB06x01OtherMeisaiData"
                Return mHtsB06x01OtherMeisaiData
            Case "HtsB06x02Data"
                Return mHtsB06x02Data
            Case "HtsB06x02KasanMeisaiData"
                Return mHtsB06x02KasanMeisaiData
            Case "HtsB06x02GenzanMeisaiData"
                Return mHtsB06x02GenzanMeisaiData
            Case "HtsB06x02x02Data"
                Return mHtsB06x02x02Data
            Case "HtsB06x03Data"
                Return mHtsB06x03Data
            Case "HtsB06x03MeisaiData"
                Return mHtsB06x03MeisaiData
            Case "HtsB06x03fx01Data"
                Return mHtsB06x03fx01Data
            Case "HtsB06x03fx01MeisaiData"
                Return mHtsB06x03fx01MeisaiData
            Case "HtsB06x04Data"
                Return mHtsB06x04Data
            Case "HtsB06x04MeisaiData"
                ' This is the last Case of the B06x04 pair. From the next Case on, the B06 tables
                ' are "_" fields read through their getters.
                Return mHtsB06x04MeisaiData
            Case "HtsB06x07Data"
                ' Cases that read a property, like this one, return the backing field that the
                ' property holds. A table replaced through its setter is therefore found here at
                ' once.
                Return HtsB06x07Data
            Case "HtsB06x09Data"
                ' For example, FindDataset("HtsB06x9Data") matches no Case, because keys are
                ' compared as whole strings and this one lacks the zero in "x09". Only the exact
                ' "HtsB06x09Data" reaches this Return.
                Return HtsB06x09Data
            Case "HtsB06x10Data"
                Return HtsB06x10Data
            Case "HtsB06x11Data"
                Return HtsB06x11Data
            Case "HtsB06x11xUriageMeisaiData"
                Return HtsB06x11xUriageMeisaiData
            Case "HtsB06x11xShikenMeisaiData"
                Return HtsB06x11xShikenMeisaiData
            Case "HtsB06x12Data"
                Return HtsB06x12Data
            Case "HtsB06x12Meisai2Data"
                Return HtsB06x12Meisai2Data
            Case "HtsB06x15Data"
                Return HtsB06x15Data
            Case "HtsB06x15MeisaiData"
                Return HtsB06x15MeisaiData
            Case "HtsB06x23Data"
                Return HtsB06x23Data
            Case "HtsB06x23MeisaiData"
                Return HtsB06x23MeisaiData
            Case "HtsB06x24Data"
                Return HtsB06x24Data
            Case "HtsB06x24f1Data"
                Return HtsB06x24f1Data
            Case "HtsB06x24f1MeisaiData"
                Return HtsB06x24f1MeisaiData
            Case "HtsTokubetsuKojoMeisaiData"
                Return HtsTokubetsuKojoMeisaiData
            Case "HtsChokaKoseigakuMeisaiData"
                ' This ends the "_" run that began with HtsB06x07Data.
                Return HtsChokaKoseigakuMeisaiData
            Case "HtsB07x01Data"
                ' From here on, the Cases alternate between m fields read directly and "_" fields
                ' read through properties, following how each table was declared.
                Return mHtsB07x01Data
            Case "HtsB07x01MeisaiData"
                Return mHtsB07x01MeisaiData
            Case "HtsB07x03Data"
                Return HtsB07x03Data
            Case "HtsB07x03MeisaiData"
                Return HtsB07x03MeisaiData
            Case "HtsB07x04Data"
                Return HtsB07x04Data
            Case "HtsB07x04MeisaiData"
                Return HtsB07x04MeisaiData
            Case "HtsB08x01Data"
                Return mHtsB08x01Data
            Case "HtsB08x01RenketsuMeisaiData"
                Return mHtsB08x01RenketsuMeisaiData
            Case "HtsB08x01KankeiMeisaiData"
                Return mHtsB08x01KankeiMeisaiData
            Case "HtsB08x01OtherMeisaiData"
                Return mHtsB08x01OtherMeisaiData
            Case "HtsB08x01HishihaiMeisaiData"
                Return mHtsB08x01HishihaiMeisaiData
            Case "HtsB10x08Data"
                Return HtsB10x08Data
            Case "HtsB10x08MeisaiData"
                Return HtsB10x08MeisaiData
            Case "HtsB11x01Data"
                Return mHtsB11x01Data
            Case "HtsB11x01MeisaiData"
                Return mHtsB11x01MeisaiData
            Case "HtsB11x01x02Data"
                Return mHtsB11x01x02Data
            Case "HtsB11x01x02MeisaiData"
                Return mHtsB11x01x02MeisaiData
            Case "HtsB11x02Data"
                Return mHtsB11x02Data
            Case "HtsB14x02Data"
                Return mHtsB14x02Data
            Case "HtsB14x02MeisaiData"
                Return mHtsB14x02MeisaiData
            Case "HtsB14x06Data"
                Return HtsB14x06Data
            Case "HtsB14x06MeisaiData"
                Return HtsB14x06MeisaiData
            Case "HtsB14x09Data"
                ' This is the last of the B14 Cases. Among the B14 tables, only B14x02 and B14x06
                ' have detail keys.
                Return HtsB14x09Data
            Case "HtsB15Data"
                Return mHtsB15Data
            Case "HtsB15MeisaiData"
                Return mHtsB15MeisaiData
            Case "HtsB16x01Data"
                Return mHtsB16x01Data
            Case "HtsB16x01MeisaiData"
                Return mHtsB16x01MeisaiData
            Case "HtsB16x02Data"
                Return mHtsB16x02Data
            Case "HtsB16x02MeisaiData"
                Return mHtsB16x02MeisaiData
            ' The key is spelled "Hts", while the field is mHTSB16x04Data. The key is a case-exact
            ' string, but the field reference is an identifier, and Visual Basic ignores case in
            ' identifiers.
            Case "HtsB16x04Data"
                Return mHTSB16x04Data
            Case "HtsB16x04MeisaiData"
                Return mHTSB16x04MeisaiData
            Case "HtsB16x06Data"
                Return mHtsB16x06Data
            Case "HtsB16x06KintoMeisaiData"
                Return mHtsB16x06KintoMeisaiData
            Case "HtsB16x06IchijiMeisaiData"
                Return mHtsB16x06IchijiMeisaiData
            Case "HtsB16x07Data"
                Return mHtsB16x07Data
            Case "HtsB16x07MeisaiData"
                Return mHtsB16x07MeisaiData
            Case "HtsB16x08Data"
                Return mHtsB16x08Data
            Case "HtsB16x10Data"
                Return mHtsB16x10Data
            Case "HtsB16x10MeisaiData"
                Return mHtsB16x10MeisaiData
            Case "HtsKampuSeikyushoData"
                Return mHtsKampuSeikyushoData
            Case "HtsSaigaiKampuSeikyuCommonData"
                ' All the HtsSaigai Cases read properties. Each getter returns its "_" field, so
                ' the result is the same instance that Dispose later releases.
                Return HtsSaigaiKampuSeikyuCommonData
            Case "HtsSaigaiKampuSeikyuData"
                Return HtsSaigaiKampuSeikyuData
            Case "HtsSaigaiKessonData"
                Return HtsSaigaiKessonData
            Case "HtsSaigaiSonkinData"
                Return HtsSaigaiSonkinData
            Case "HtsSaigaiSonkinMeisaiData"
                Return HtsSaigaiSonkinMeisaiData
            Case "HtsSaigaiSonshitsuData"
                Return HtsSaigaiSonshitsuData
            Case "HtsSaigaiSonshitsuMeisaiData"
                Return HtsSaigaiSonshitsuMeisaiData
            Case "HtsSaigaiEkikinData"
                Return HtsSaigaiEkikinData
            Case "HtsSaigaiEkikinMeisaiData"
                ' This is the last of the HtsSaigai Cases, and with it every HtsSaigai field
                ' declared in this class has a Case.
                Return HtsSaigaiEkikinMeisaiData

            ' The local tax tables start here. The order of the Case clauses has no effect on
            ' which table a key returns.
            Case "HtsChihoBasicInfoData"
                ' For example, FindDataset("HtsChihoBasicInfoData") returns
                ' mHtsChihoBasicInfoData. The key "HtsChihoBasicInfo", without the suffix, matches
                ' no Case and returns Nothing.
                Return mHtsChihoBasicInfoData
            Case "HtsC06Data"
                Return mHtsC06Data
            Case "HtsC06Sono2Data"
                ' This Case reads a property for a "_" field, and the HtsC06x02x05 pair below is
                ' read the same way.
                Return HtsC06Sono2Data
            Case "HtsC06x02x05Data"
                Return HtsC06x02x05Data
            Case "HtsC06x02x05MeisaiData"
                Return HtsC06x02x05MeisaiData
            Case "HtsC06x04x03Data"
                Return mHtsC06x04x03Data
            Case "HtsC06x05Data"
                Return mHtsC06x05Data
            Case "HtsC06x05x02Data"
                Return mHtsC06x05x02Data
            Case "HtsC06x05x02x02Data"
                Return mHtsC06x05x02x02Data
            Case "HtsC06x05x02x03Data"
                Return mHtsC06x05x02x03Data
            Case "HtsC06x05x02x04Data"
                Return mHtsC06x05x02x04Data
            Case "HtsC06x05x02x04ZenkiMeisaiData"
                Return mHtsC06x05x02x04ZenkiMeisaiData
            Case "HtsC06x05x02x04ToukiMeisaiData"
                Return mHtsC06x05x02x04ToukiMeisaiData
            Case "HtsC06x05x03Data"
                Return mHtsC06x05x03Data
            Case "HtsC06x05x03MeisaiData"
                Return mHtsC06x05x03MeisaiData
            Case "HtsC06x05x03x02Data"
                Return mHtsC06x05x03x02Data
            Case "HtsC06x05x03x02HihakenMeisaiData"
                Return mHtsC06x05x03x02HihakenMeisaiData
            Case "HtsC06x05x03x02HakenMeisaiData"
                Return mHtsC06x05x03x02HakenMeisaiData
            Case "HtsC06x05x04Data"
                Return mHtsC06x05x04Data
            Case "HtsC06x05x04ShiharaiMeisaiData"
                Return mHtsC06x05x04ShiharaiMeisaiData
            Case "HtsC06x05x04UketoriMeisaiData"
                Return mHtsC06x05x04UketoriMeisaiData
            Case "HtsC06x05x05Data"
                Return mHtsC06x05x05Data
            Case "HtsC06x05x05UketoriMeisaiData"
                Return mHtsC06x05x05UketoriMeisaiData
            Case "HtsC06x05x05ShiharaiMeisaiData"
                Return mHtsC06x05x05ShiharaiMeisaiData
            Case "HtsC06x05x06x03Data"
                Return HtsC06x05x06x03Data
            Case "HtsC06x06Data"
                Return HtsC06x06Data
            Case "HtsC06x06ShunyuMeisaiData"
                Return HtsC06x06ShunyuMeisaiData
            Case "HtsC06x06KojoMeisaiData"
                Return HtsC06x06KojoMeisaiData
            Case "HtsC06x09Data"
                Return mHtsC06x09Data
            Case "HtsC06x09MeisaiData"
                Return mHtsC06x09MeisaiData
            Case "HtsC06x11Data"
                Return HtsC06x11Data
            Case "HtsC06x11MeisaiData"
                Return HtsC06x11MeisaiData
            Case "HtsC06x14Data"
                Return mHtsC06x14Data
            Case "HtsC07x02Data"
                Return mHtsC07x02Data
            Case "HtsC07x02MeisaiData"
                Return mHtsC07x02MeisaiData
            Case "HtsC07x02Sono1MeisaiData"
                Return mHtsC07x02Sono1MeisaiData
            Case "HtsC07x02Sono2MeisaiData"
                Return mHtsC07x02Sono2MeisaiData
            Case "HtsC07x02x01Data"
                Return mHtsC07x02x01Data
            Case "HtsC07x02x01MeisaiData"
                Return mHtsC07x02x01MeisaiData
            Case "HtsC07x02x02Data"
                Return mHtsC07x02x02Data
            Case "HtsC07x02x02MeisaiData"
                Return mHtsC07x02x02MeisaiData
            Case "HtsC10Data"
                Return mHtsC10Data
            Case "HtsC10xSeizoData"
                Return mHtsC10xSeizoData
            Case "HtsC10xHiSeizoData"
                Return mHtsC10xHiSeizoData
            Case "HtsC20MeisaiData"
                Return mHtsC20MeisaiData
            Case "HtsC20JigyoshoMeisaiData"
                Return mHtsC20JigyoshoMeisaiData
            Case "HtsC22x02Data"
                Return mHtsC22x02Data
            Case "HtsC22x02MeisaiData"
                Return mHtsC22x02MeisaiData
            Case "HtsYoteiDofukenData"
                Return mHtsYoteiDofukenData
            Case "HtsYoteiDofukenSono2Data"
                Return HtsYoteiDofukenSono2Data
            Case "HtsYoteiDofukenSono2JiyoData"
                Return HtsYoteiDofukenSono2JiyoData
            Case "HtsC20x03Data"
                Return mHtsC20x03Data
            Case "HtsC20x03MeisaiData"
                Return mHtsC20x03MeisaiData
            Case "HtsC20x04MeisaiData"
                Return mHtsC20x04MeisaiData
            Case "HtsC20x04x02Data"
                Return mHtsC20x04x02Data
            Case "HtsC20x04x02MeisaiData"
                Return mHtsC20x04x02MeisaiData
            Case "HtsIryoHojinKeisanshoData"
                Return HtsIryoHojinKeisanshoData
            Case "HtsY06x04x03Data"
                Return mHtsY06x04x03Data
            Case "HtsNoufuListData"
                Return mHtsNoufuListData
            Case "HtsNoufuListMeisaiData"
                Return mHtsNoufuListMeisaiData
            Case "HtsJigyoListData"
                Return mHtsJigyoListData
            Case "HtsJigyoListMeisaiData"
                Return mHtsJigyoListMeisaiData
            Case "HtsShityoListData"
                Return mHtsShityoListData
            Case "HtsShityoListMeisaiData"
                Return mHtsShityoListMeisaiData
            Case "HtsZeiritsuShiChosonData"
                Return mHtsZeiritsuShiChosonData
            Case "HtsZeiritsuTodofukenData"
                Return mHtsZeiritsuTodofukenData
            Case "HtsZeiritsuJigyoData"
                Return mHtsZeiritsuJigyoData
            Case "HtsZeiritsuJigyoGHData"
                Return mHtsZeiritsuJigyoGHData
            Case "HtsTekiyogakuMeisaiKyotsuData"
                Return mHtsTekiyogakuMeisaiKyotsuData
            Case "HtsTekiyogakuMeisaiMeisaiData"
                Return mHtsTekiyogakuMeisaiMeisaiData
            Case "CmmZeiritsuShiHojinData"
                ' The m_ fields are returned directly, with no getter involved, just like the m
                ' fields.
                Return m_CmmZeiritsuShiHojinData
            Case "CmmZeiritsuShiKintoData"
                Return m_CmmZeiritsuShiKintoData
            Case "CmmZeiritsuKenHojinData"
                Return m_CmmZeiritsuKenHojinData
            Case "CmmZeiritsuKenKintoData"
                Return m_CmmZeiritsuKenKintoData
            Case "CmmZeiritsuTokubetsukuKintoData"
                Return m_CmmZeiritsuTokubetsukuKintoData
            Case "CmmZeiritsuGaikeiGaiData"
                Return m_CmmZeiritsuGaikeiGaiData
            Case "CmmZeiritsuGaikeiData"
                Return m_CmmZeiritsuGaikeiData
            Case "CmmKintoGuideInfoData"
                Return m_CmmKintoGuideInfoData
            Case "HtsFukinitsuTaishoInfoData"
                ' This is the last Case. A key that matches none of the Cases above, whatever its
                ' spelling, falls past it to the Nothing below.
                Return m_HtsFukinitsuTaishoInfoData
        End Select
        ' Names that match no Case land here, including Nothing, an empty string and a misspelled
        ' key. Callers must check for Nothing before using the result.
        Return Nothing
    End Function
#End Region
#Region " Dispose "
    ''' <summary>デストラクタ</summary>
    ''' <remarks>あんま効果ないので慎重に。。。</remarks>
    Public Sub Dispose() Implements System.IDisposable.Dispose
        ' Releases every table, one line per field, for whichever instance each field holds at the
        ' moment this runs. There is no null check, so a field set to Nothing throws here, and the
        ' tables listed after it are left undisposed. There is also no flag recording that this
        ' has already run, so a second call reaches every table again. The fields keep their
        ' references afterward, so properties and FindDataset still return the disposed instances.
        ' A table added to this class must also get a line here, or it is never released by this
        ' method.
        mCmmKomokuGuideData.Dispose()
        ' The common master tables are released first, in the order they are declared, and the dss
        ' tables follow.
        mCmmKomonsakiBankData.Dispose()
        mCmmKomonsakiInfoData.Dispose()
        mCmmKomonsakiKabunushiDozokuData.Dispose()
        mCmmKomonsakiKeiriTantoshaData.Dispose()
        mCmmTodofukenCodeData.Dispose()
        mCmmZaimuInyoKomonsakiData.Dispose()
        mCmmZipCodeData.Dispose()
        mCmmKomonsakiShoriKbnData.Dispose()
        mCmmJimushoInfoData.Dispose()
        mCmmTekiyogakuJokoGuideData.Dispose()
        ' The three dss tables are released next, in the order they are declared.
        mDssELtaxChihoKokyoData.Dispose()
        mDssELtaxZeimuJimushoData.Dispose()
        mDssELtaxNozeishaZeimokuInfoData.Dispose()
        ' This starts the nine 2009v2 tables, which are released in the order they are declared.
        mHtsBasicInfoData.Dispose()
        mHtsInyoKamokuData.Dispose()
        mHtsBeppyoRelationData.Dispose()
        mHtsBeppyoAutoTenkiData.Dispose()
        mHtsJigyoshoInfoData.Dispose()
        mHtsTreePageOrderData.Dispose()
        mHtsTreePageGroupData.Dispose()
        ' This is the table exposed as HtsKomokuGuide, so a replacement stored through that
        ' property is what gets released here.
        mHtsKomokuGuideData.Dispose()
        mHtsB010CommonData.Dispose()
        ' This line disposes through the property, which returns the _HtsB01Data field. The
        ' instance is the same one the field holds.
        HtsB01Data.Dispose()
        ' The B tables are released in the order FindDataset lists them, except that the B08x01
        ' Kankei and Renketsu lines are swapped. Direct field calls and property calls are mixed,
        ' as in the lookup.
        mHtsB02Data.Dispose()
        mHtsB02MeisaiData.Dispose()
        mHtsB03x01Data.Dispose()
        mHtsB04Data.Dispose()
        mHtsB04KasanMeisaiData.Dispose()
        mHtsB04GenzanMeisaiData.Dispose()
        mHtsB05x01Data.Dispose()
        mHtsB05x01MeisaiData.Dispose()
        mHtsB05x01fData.Dispose()
        mHtsB05x01fMeisaiData.Dispose()
        mHtsB05x02Data.Dispose()
        mHtsB06x01Data.Dispose()
        mHtsB06x01KobetsuMeisaiData.Dispose()
        mHtsB06x01KambenMeisaiData.Dispose()
        mHtsB06x01OtherMeisaiData.Dispose()
        mHtsB06x02Data.Dispose()
        mHtsB06x02KasanMeisaiData.Dispose()
        mHtsB06x02GenzanMeisaiData.Dispose()
        mHtsB06x02x02Data.Dispose()
        mHtsB06x03Data.Dispose()
        mHtsB06x03MeisaiData.Dispose()
        mHtsB06x03fx01Data.Dispose()
        mHtsB06x03fx01MeisaiData.Dispose()
        mHtsB06x04Data.Dispose()
        mHtsB06x04MeisaiData.Dispose()
        ' The "_" fields from here on are reached through their properties. Each getter returns
        ' its field unchanged, so the instance disposed is the current one.
        HtsB06x07Data.Dispose()
        ' For example, if a caller had stored Nothing through HtsB06x09Data, this line throws
        ' NullReferenceException. HtsB06x07Data has already been released by then, and nothing
        ' from HtsB06x10Data onward is reached.
        HtsB06x09Data.Dispose()
        HtsB06x10Data.Dispose()
        HtsB06x11Data.Dispose()
        HtsB06x11xUriageMeisaiData.Dispose()
        HtsB06x11xShikenMeisaiData.Dispose()
        HtsB06x12Data.Dispose()
        HtsB06x12Meisai2Data.Dispose()
        HtsB06x15Data.Dispose()
        HtsB06x15MeisaiData.Dispose()
        HtsB06x23Data.Dispose()
        HtsB06x23MeisaiData.Dispose()
        HtsB06x24Data.Dispose()
        HtsB06x24f1Data.Dispose()
        HtsB06x24f1MeisaiData.Dispose()
        HtsTokubetsuKojoMeisaiData.Dispose()
        ' This ends the "_" run that began with HtsB06x07Data.
        HtsChokaKoseigakuMeisaiData.Dispose()
        ' The B07x01 pair is released by direct field calls again.
        mHtsB07x01Data.Dispose()
        mHtsB07x01MeisaiData.Dispose()
        HtsB07x03Data.Dispose()
        HtsB07x03MeisaiData.Dispose()
        HtsB07x04Data.Dispose()
        HtsB07x04MeisaiData.Dispose()
        mHtsB08x01Data.Dispose()
        ' Kankei is released before Renketsu, which is a different order from their declaration.
        ' Nothing in this class depends on the order in which tables are released.
        mHtsB08x01KankeiMeisaiData.Dispose()
        mHtsB08x01RenketsuMeisaiData.Dispose()
        mHtsB08x01OtherMeisaiData.Dispose()
        mHtsB08x01HishihaiMeisaiData.Dispose()
        ' The B10x08 pair is released through its properties.
        HtsB10x08Data.Dispose()
        HtsB10x08MeisaiData.Dispose()
        mHtsB11x01Data.Dispose()
        mHtsB11x01MeisaiData.Dispose()
        mHtsB11x01x02Data.Dispose()
        mHtsB11x01x02MeisaiData.Dispose()
        mHtsB11x02Data.Dispose()
        mHtsB14x02Data.Dispose()
        mHtsB14x02MeisaiData.Dispose()
        ' HtsB14x06Data and its detail table, then HtsB14x09Data, are released through their
        ' properties.
        HtsB14x06Data.Dispose()
        HtsB14x06MeisaiData.Dispose()
        HtsB14x09Data.Dispose()
        mHtsB15Data.Dispose()
        mHtsB15MeisaiData.Dispose()
        mHtsB16x01Data.Dispose()
        mHtsB16x01MeisaiData.Dispose()
        mHtsB16x02Data.Dispose()
        mHtsB16x02MeisaiData.Dispose()
        mHTSB16x04Data.Dispose()
        mHTSB16x04MeisaiData.Dispose()
        mHtsB16x06Data.Dispose()
        mHtsB16x06KintoMeisaiData.Dispose()
        mHtsB16x06IchijiMeisaiData.Dispose()
        mHtsB16x07Data.Dispose()
        mHtsB16x07MeisaiData.Dispose()
        mHtsB16x08Data.Dispose()
        mHtsB16x10Data.Dispose()
        mHtsB16x10MeisaiData.Dispose()
        mHtsKampuSeikyushoData.Dispose()
        ' These tables are reached through their properties, like the other "_" fields. A
        ' replacement assigned through a setter is what gets disposed here.
        HtsSaigaiKampuSeikyuCommonData.Dispose()
        HtsSaigaiKampuSeikyuData.Dispose()
        HtsSaigaiKessonData.Dispose()
        HtsSaigaiSonkinData.Dispose()
        HtsSaigaiSonkinMeisaiData.Dispose()
        HtsSaigaiSonshitsuData.Dispose()
        HtsSaigaiSonshitsuMeisaiData.Dispose()
        HtsSaigaiEkikinData.Dispose()
        HtsSaigaiEkikinMeisaiData.Dispose()
        ' The C group begins here, and its order matches the C Cases in FindDataset line for line.
        mHtsChihoBasicInfoData.Dispose()
        mHtsC06Data.Dispose()
        HtsC06Sono2Data.Dispose()
        HtsC06x02x05Data.Dispose()
        HtsC06x02x05MeisaiData.Dispose()
        mHtsC06x04x03Data.Dispose()
        mHtsC06x05Data.Dispose()
        mHtsC06x05x02Data.Dispose()
        mHtsC06x05x02x02Data.Dispose()
        mHtsC06x05x02x03Data.Dispose()
        mHtsC06x05x02x04Data.Dispose()
        mHtsC06x05x02x04ZenkiMeisaiData.Dispose()
        mHtsC06x05x02x04ToukiMeisaiData.Dispose()
        mHtsC06x05x03Data.Dispose()
        mHtsC06x05x03MeisaiData.Dispose()
        mHtsC06x05x03x02Data.Dispose()
        mHtsC06x05x03x02HihakenMeisaiData.Dispose()
        mHtsC06x05x03x02HakenMeisaiData.Dispose()
        mHtsC06x05x04Data.Dispose()
        mHtsC06x05x04ShiharaiMeisaiData.Dispose()
        mHtsC06x05x04UketoriMeisaiData.Dispose()
        mHtsC06x05x05Data.Dispose()
        mHtsC06x05x05UketoriMeisaiData.Dispose()
        mHtsC06x05x05ShiharaiMeisaiData.Dispose()
        ' HtsC06x05x06x03Data and the three HtsC06x06 tables are released through their
        ' properties.
        HtsC06x05x06x03Data.Dispose()
        HtsC06x06Data.Dispose()
        HtsC06x06ShunyuMeisaiData.Dispose()
        HtsC06x06KojoMeisaiData.Dispose()
        mHtsC06x09Data.Dispose()
        mHtsC06x09MeisaiData.Dispose()
        HtsC06x11Data.Dispose()
        HtsC06x11MeisaiData.Dispose()
        mHtsC06x14Data.Dispose()
        mHtsC07x02Data.Dispose()
        mHtsC07x02MeisaiData.Dispose()
        mHtsC07x02Sono1MeisaiData.Dispose()
        mHtsC07x02Sono2MeisaiData.Dispose()
        mHtsC07x02x01Data.Dispose()
        mHtsC07x02x01MeisaiData.Dispose()
        mHtsC07x02x02Data.Dispose()
        mHtsC07x02x02MeisaiData.Dispose()
        mHtsC10Data.Dispose()
        mHtsC10xSeizoData.Dispose()
        mHtsC10xHiSeizoData.Dispose()
        ' The C20 and C22 tables are released by field, in the same order as their declaration
        ' block.
        mHtsC20MeisaiData.Dispose()
        mHtsC20JigyoshoMeisaiData.Dispose()
        mHtsC22x02Data.Dispose()
        mHtsC22x02MeisaiData.Dispose()
        mHtsYoteiDofukenData.Dispose()
        ' The YoteiDofuken Sono2 pair is released through its properties.
        HtsYoteiDofukenSono2Data.Dispose()
        HtsYoteiDofukenSono2JiyoData.Dispose()
        mHtsC20x03Data.Dispose()
        mHtsC20x03MeisaiData.Dispose()
        mHtsC20x04MeisaiData.Dispose()
        mHtsC20x04x02Data.Dispose()
        mHtsC20x04x02MeisaiData.Dispose()
        HtsIryoHojinKeisanshoData.Dispose()
        mHtsY06x04x03Data.Dispose()
        ' The Noufu, Jigyo list, Shityo list, Hts zeiritsu and tekiyogaku tables are released by
        ' field, in the order they are declared.
        mHtsNoufuListData.Dispose()
        mHtsNoufuListMeisaiData.Dispose()
        mHtsJigyoListData.Dispose()
        mHtsJigyoListMeisaiData.Dispose()
        mHtsShityoListData.Dispose()
        mHtsShityoListMeisaiData.Dispose()
        mHtsZeiritsuShiChosonData.Dispose()
        mHtsZeiritsuTodofukenData.Dispose()
        mHtsZeiritsuJigyoData.Dispose()
        mHtsZeiritsuJigyoGHData.Dispose()
        mHtsTekiyogakuMeisaiKyotsuData.Dispose()
        mHtsTekiyogakuMeisaiMeisaiData.Dispose()
        ' The m_ fields are released directly by field, with no property involved.
        m_CmmZeiritsuShiHojinData.Dispose()
        m_CmmZeiritsuShiKintoData.Dispose()
        m_CmmZeiritsuKenHojinData.Dispose()
        m_CmmZeiritsuKenKintoData.Dispose()
        m_CmmZeiritsuTokubetsukuKintoData.Dispose()
        m_CmmZeiritsuGaikeiGaiData.Dispose()
        m_CmmZeiritsuGaikeiData.Dispose()
        m_CmmKintoGuideInfoData.Dispose()
        ' This is the last table in the class. A new field also needs a line here, or it is left
        ' out of this release.
        m_HtsFukinitsuTaishoInfoData.Dispose()

    End Sub
#End Region
End Class
End Namespace
