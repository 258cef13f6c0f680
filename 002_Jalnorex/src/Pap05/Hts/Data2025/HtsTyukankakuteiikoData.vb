Option Explicit On
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Common2.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Holds one instance of every dataset a return uses. Each property starts with its own new
    ''' instance, so a freshly built object never returns Nothing from a property or from
    ''' FindDataset. Adding a dataset takes three matching edits: the property, a Case in
    ''' FindDataset keyed by the type name, and a call in Dispose. Without the Case, a lookup by
    ''' that name returns Nothing. Without the Dispose call, this class never disposes that dataset.
    ''' </summary>
    <Attribute.ClassVersion("11.4.3")> Public Class HtsTyukankakuteiikoData
        Inherits HtsResultData
        Implements IDisposable

        '   プロパティの設定

        Private mCmmBankData As CmmBankData = New CmmBankData()
        ''' <summary>
        ''' All explicit-field properties follow this pattern. The setter only swaps the reference
        ''' and never disposes the instance it replaces, so whoever assigns a new dataset takes over
        ''' disposing the old one. Dispose reaches only the instance held when it runs.
        ''' </summary>
        Public Property CmmBankData() As CmmBankData
            Get
                ' Returns the held instance itself, not a copy. Rows changed through this
                ' reference are the same rows FindDataset("CmmBankData") returns.
                Return mCmmBankData
            End Get
            Set(ByVal value As CmmBankData)
                ' Keep this non-Nothing. Dispose calls mCmmBankData.Dispose() without a check, and
                ' FindDataset would return Nothing for "CmmBankData".
                mCmmBankData = value
            End Set
        End Property

        ''' <summary>
        ''' The field initializers in this class run during construction in declaration order, so
        ''' this instance is built right after CmmBankData and before every dataset declared below
        ''' it. If any dataset constructor throws, the new object is never returned, and the
        ''' instances already built are not reachable through it for Dispose.
        ''' </summary>
        Private mCmmCommonVersionCheckListData As CmmCommonVersionCheckListData = New CmmCommonVersionCheckListData()
        Public Property CmmCommonVersionCheckListData() As CmmCommonVersionCheckListData
            Get
                ' No instance is created lazily here. The getter returns whatever the field holds,
                ' so it and FindDataset("CmmCommonVersionCheckListData") read the same field and
                ' give the same result.
                Return mCmmCommonVersionCheckListData
            End Get
            Set(ByVal value As CmmCommonVersionCheckListData)
                mCmmCommonVersionCheckListData = value
            End Set
        End Property

        ''' <summary>
        ''' For the Cmm datasets from CmmBankData through CmmZipCodeData, the declaration order, the
        ''' Case order in FindDataset and the call order in Dispose are the same. Comparing the
        ''' three lists side by side shows at once if an entry is left out of one of them.
        ''' </summary>
        Private mCmmHomukyokuData As CmmHomukyokuData = New CmmHomukyokuData()
        Public Property CmmHomukyokuData() As CmmHomukyokuData
            Get
                Return mCmmHomukyokuData
            End Get
            Set(ByVal value As CmmHomukyokuData)
                mCmmHomukyokuData = value
            End Set
        End Property

        ''' <summary>
        ''' There is no validation or change notification in this setter. Code that keeps the old
        ''' reference after an assignment goes on working with a dataset that this class no longer
        ''' looks up or disposes.
        ''' </summary>
        Private mCmmJimushoInfoData As CmmJimushoInfoData = New CmmJimushoInfoData()
        Public Property CmmJimushoInfoData() As CmmJimushoInfoData
            Get
                Return mCmmJimushoInfoData
            End Get
            Set(ByVal value As CmmJimushoInfoData)
                mCmmJimushoInfoData = value
            End Set
        End Property

        ''' <summary>
        ''' This dataset and HtsKomokuGuideData, further down, are each built with their own New and
        ''' have their own keys. Only the prefix separates "CmmKomokuGuideData" from
        ''' "HtsKomokuGuideData", so a lookup with the wrong prefix returns the other dataset rather
        ''' than Nothing.
        ''' </summary>
        Private mCmmKomokuGuideData As CmmKomokuGuideData = New CmmKomokuGuideData()
        Public Property CmmKomokuGuideData() As CmmKomokuGuideData
            Get
                Return mCmmKomokuGuideData
            End Get
            Set(ByVal value As CmmKomokuGuideData)
                mCmmKomokuGuideData = value
            End Set
        End Property

        ''' <summary>
        ''' CmmKomonsakiBankData and CmmBankData are two datasets built separately and keyed
        ''' separately. Assigning one leaves the other, its Case and its Dispose call unchanged.
        ''' </summary>
        Private mCmmKomonsakiBankData As CmmKomonsakiBankData = New CmmKomonsakiBankData()
        Public Property CmmKomonsakiBankData() As CmmKomonsakiBankData
            Get
                Return mCmmKomonsakiBankData
            End Get
            Set(ByVal value As CmmKomonsakiBankData)
                mCmmKomonsakiBankData = value
            End Set
        End Property

        ''' <summary>
        ''' From CmmKomonsakiBankData through CmmKomonsakiZeiShinkokuInfoData, each CmmKomonsaki
        ''' dataset has its own field, Case and Dispose line. None of them is reached through
        ''' another, so each must be assigned and looked up by its own name.
        ''' </summary>
        Private mCmmKomonsakiBumonInfoData As CmmKomonsakiBumonInfoData = New CmmKomonsakiBumonInfoData()
        Public Property CmmKomonsakiBumonInfoData() As CmmKomonsakiBumonInfoData
            Get
                Return mCmmKomonsakiBumonInfoData
            End Get
            Set(ByVal value As CmmKomonsakiBumonInfoData)
                mCmmKomonsakiBumonInfoData = value
            End Set
        End Property

        Private mCmmKomonsakiEigyoSeisekiData As CmmKomonsakiEigyoSeisekiData = New CmmKomonsakiEigyoSeisekiData()
        Public Property CmmKomonsakiEigyoSeisekiData() As CmmKomonsakiEigyoSeisekiData
            Get
                Return mCmmKomonsakiEigyoSeisekiData
            End Get
            Set(ByVal value As CmmKomonsakiEigyoSeisekiData)
                mCmmKomonsakiEigyoSeisekiData = value
            End Set
        End Property

        Private mCmmKomonsakiHenkoInfoData As CmmKomonsakiHenkoInfoData = New CmmKomonsakiHenkoInfoData()
        Public Property CmmKomonsakiHenkoInfoData() As CmmKomonsakiHenkoInfoData
            Get
                Return mCmmKomonsakiHenkoInfoData
            End Get
            Set(ByVal value As CmmKomonsakiHenkoInfoData)
                mCmmKomonsakiHenkoInfoData = value
            End Set
        End Property

        ''' <summary>
        ''' CmmKomonsakiInfoData, CmmKomonsakiJigyoshoInfoData and the later HtsJigyoshoInfoData are
        ''' three independent fields. A lookup has to give the full type name. Passing
        ''' "KomonsakiInfoData" alone matches no Case and returns Nothing.
        ''' </summary>
        Private mCmmKomonsakiInfoData As CmmKomonsakiInfoData = New CmmKomonsakiInfoData()
        Public Property CmmKomonsakiInfoData() As CmmKomonsakiInfoData
            Get
                Return mCmmKomonsakiInfoData
            End Get
            Set(ByVal value As CmmKomonsakiInfoData)
                mCmmKomonsakiInfoData = value
            End Set
        End Property

        Private mCmmKomonsakiJigyoshoInfoData As CmmKomonsakiJigyoshoInfoData = New CmmKomonsakiJigyoshoInfoData()
        Public Property CmmKomonsakiJigyoshoInfoData() As CmmKomonsakiJigyoshoInfoData
            Get
                Return mCmmKomonsakiJigyoshoInfoData
            End Get
            Set(ByVal value As CmmKomonsakiJigyoshoInfoData)
                mCmmKomonsakiJigyoshoInfoData = value
            End Set
        End Property

        Private mCmmKomonsakiKabunushiDozokuData As CmmKomonsakiKabunushiDozokuData = New CmmKomonsakiKabunushiDozokuData()
        Public Property CmmKomonsakiKabunushiDozokuData() As CmmKomonsakiKabunushiDozokuData
            Get
                Return mCmmKomonsakiKabunushiDozokuData
            End Get
            Set(ByVal value As CmmKomonsakiKabunushiDozokuData)
                mCmmKomonsakiKabunushiDozokuData = value
            End Set
        End Property

        Private mCmmKomonsakiKeiriTantoshaData As CmmKomonsakiKeiriTantoshaData = New CmmKomonsakiKeiriTantoshaData()
        Public Property CmmKomonsakiKeiriTantoshaData() As CmmKomonsakiKeiriTantoshaData
            Get
                Return mCmmKomonsakiKeiriTantoshaData
            End Get
            Set(ByVal value As CmmKomonsakiKeiriTantoshaData)
                mCmmKomonsakiKeiriTantoshaData = value
            End Set
        End Property

        Private mCmmKomonsakiNozeishaKazokuData As CmmKomonsakiNozeishaKazokuData = New CmmKomonsakiNozeishaKazokuData()
        Public Property CmmKomonsakiNozeishaKazokuData() As CmmKomonsakiNozeishaKazokuData
            Get
                Return mCmmKomonsakiNozeishaKazokuData
            End Get
            Set(ByVal value As CmmKomonsakiNozeishaKazokuData)
                mCmmKomonsakiNozeishaKazokuData = value
            End Set
        End Property

        Private mCmmKomonsakiShohizeiTodokeInfoData As CmmKomonsakiShohizeiTodokeInfoData = New CmmKomonsakiShohizeiTodokeInfoData()
        Public Property CmmKomonsakiShohizeiTodokeInfoData() As CmmKomonsakiShohizeiTodokeInfoData
            Get
                Return mCmmKomonsakiShohizeiTodokeInfoData
            End Get
            Set(ByVal value As CmmKomonsakiShohizeiTodokeInfoData)
                mCmmKomonsakiShohizeiTodokeInfoData = value
            End Set
        End Property

        ''' <summary>
        ''' The key is "CmmKomonsakiShoriKbnData", with "Kbn" written exactly as in the type name.
        ''' No other spelling reaches this field.
        ''' </summary>
        Private mCmmKomonsakiShoriKbnData As CmmKomonsakiShoriKbnData = New CmmKomonsakiShoriKbnData()
        Public Property CmmKomonsakiShoriKbnData() As CmmKomonsakiShoriKbnData
            Get
                Return mCmmKomonsakiShoriKbnData
            End Get
            Set(ByVal value As CmmKomonsakiShoriKbnData)
                mCmmKomonsakiShoriKbnData = value
            End Set
        End Property

        Private mCmmKomonsakiSoshikizuInfoData As CmmKomonsakiSoshikizuInfoData = New CmmKomonsakiSoshikizuInfoData()
        Public Property CmmKomonsakiSoshikizuInfoData() As CmmKomonsakiSoshikizuInfoData
            Get
                Return mCmmKomonsakiSoshikizuInfoData
            End Get
            Set(ByVal value As CmmKomonsakiSoshikizuInfoData)
                mCmmKomonsakiSoshikizuInfoData = value
            End Set
        End Property

        Private mCmmKomonsakiYakuinInfoData As CmmKomonsakiYakuinInfoData = New CmmKomonsakiYakuinInfoData()
        Public Property CmmKomonsakiYakuinInfoData() As CmmKomonsakiYakuinInfoData
            Get
                Return mCmmKomonsakiYakuinInfoData
            End Get
            Set(ByVal value As CmmKomonsakiYakuinInfoData)
                mCmmKomonsakiYakuinInfoData = value
            End Set
        End Property

        Private mCmmKomonsakiZeimuDairiData As CmmKomonsakiZeimuDairiData = New CmmKomonsakiZeimuDairiData()
        Public Property CmmKomonsakiZeimuDairiData() As CmmKomonsakiZeimuDairiData
            Get
                Return mCmmKomonsakiZeimuDairiData
            End Get
            Set(ByVal value As CmmKomonsakiZeimuDairiData)
                mCmmKomonsakiZeimuDairiData = value
            End Set
        End Property

        ''' <summary>
        ''' The key has a capital S in "ZeiShinkoku". Under VB's default Binary string comparison,
        ''' "CmmKomonsakiZeishinkokuInfoData" matches no Case and FindDataset returns Nothing.
        ''' </summary>
        Private mCmmKomonsakiZeiShinkokuInfoData As CmmKomonsakiZeiShinkokuInfoData = New CmmKomonsakiZeiShinkokuInfoData()
        Public Property CmmKomonsakiZeiShinkokuInfoData() As CmmKomonsakiZeiShinkokuInfoData
            Get
                Return mCmmKomonsakiZeiShinkokuInfoData
            End Get
            Set(ByVal value As CmmKomonsakiZeiShinkokuInfoData)
                mCmmKomonsakiZeiShinkokuInfoData = value
            End Set
        End Property

        Private mCmmKoshoninYakubaData As CmmKoshoninYakubaData = New CmmKoshoninYakubaData()
        Public Property CmmKoshoninYakubaData() As CmmKoshoninYakubaData
            Get
                Return mCmmKoshoninYakubaData
            End Get
            Set(ByVal value As CmmKoshoninYakubaData)
                mCmmKoshoninYakubaData = value
            End Set
        End Property

        ''' <summary>
        ''' The key spells "Mylink" with a lowercase l. Under a Binary comparison, "CmmMyLinkData"
        ''' would miss. CmmMylinkDefaultInfoData below is a separate instance with its own key.
        ''' </summary>
        Private mCmmMylinkData As CmmMylinkData = New CmmMylinkData()
        Public Property CmmMylinkData() As CmmMylinkData
            Get
                Return mCmmMylinkData
            End Get
            Set(ByVal value As CmmMylinkData)
                mCmmMylinkData = value
            End Set
        End Property

        Private mCmmMylinkDefaultInfoData As CmmMylinkDefaultInfoData = New CmmMylinkDefaultInfoData()
        Public Property CmmMylinkDefaultInfoData() As CmmMylinkDefaultInfoData
            Get
                Return mCmmMylinkDefaultInfoData
            End Get
            Set(ByVal value As CmmMylinkDefaultInfoData)
                mCmmMylinkDefaultInfoData = value
            End Set
        End Property

        Private mCmmShakaihokenJimushoData As CmmShakaihokenJimushoData = New CmmShakaihokenJimushoData()
        Public Property CmmShakaihokenJimushoData() As CmmShakaihokenJimushoData
            Get
                Return mCmmShakaihokenJimushoData
            End Get
            Set(ByVal value As CmmShakaihokenJimushoData)
                mCmmShakaihokenJimushoData = value
            End Set
        End Property

        ''' <summary>
        ''' CmmShikuchosonCodeData and CmmShikuchosonYakubaData share the "CmmShikuchoson" prefix
        ''' but are matched as whole strings. A caller must pass the full name, because Select Case
        ''' does no prefix or partial matching.
        ''' </summary>
        Private mCmmShikuchosonCodeData As CmmShikuchosonCodeData = New CmmShikuchosonCodeData()
        Public Property CmmShikuchosonCodeData() As CmmShikuchosonCodeData
            Get
                Return mCmmShikuchosonCodeData
            End Get
            Set(ByVal value As CmmShikuchosonCodeData)
                mCmmShikuchosonCodeData = value
            End Set
        End Property

        Private mCmmShikuchosonYakubaData As CmmShikuchosonYakubaData = New CmmShikuchosonYakubaData()
        Public Property CmmShikuchosonYakubaData() As CmmShikuchosonYakubaData
            Get
                Return mCmmShikuchosonYakubaData
            End Get
            Set(ByVal value As CmmShikuchosonYakubaData)
                mCmmShikuchosonYakubaData = value
            End Set
        End Property

        Private mCmmShokuinInfoData As CmmShokuinInfoData = New CmmShokuinInfoData()
        Public Property CmmShokuinInfoData() As CmmShokuinInfoData
            Get
                Return mCmmShokuinInfoData
            End Get
            Set(ByVal value As CmmShokuinInfoData)
                mCmmShokuinInfoData = value
            End Set
        End Property

        ''' <summary>
        ''' CmmTodofukenCodeData and CmmTodofukenZeiJimushoData are keyed and disposed on their own.
        ''' Replacing one through its setter does not touch the other.
        ''' </summary>
        Private mCmmTodofukenCodeData As CmmTodofukenCodeData = New CmmTodofukenCodeData()
        Public Property CmmTodofukenCodeData() As CmmTodofukenCodeData
            Get
                Return mCmmTodofukenCodeData
            End Get
            Set(ByVal value As CmmTodofukenCodeData)
                mCmmTodofukenCodeData = value
            End Set
        End Property

        Private mCmmTodofukenZeiJimushoData As CmmTodofukenZeiJimushoData = New CmmTodofukenZeiJimushoData()
        Public Property CmmTodofukenZeiJimushoData() As CmmTodofukenZeiJimushoData
            Get
                Return mCmmTodofukenZeiJimushoData
            End Get
            Set(ByVal value As CmmTodofukenZeiJimushoData)
                mCmmTodofukenZeiJimushoData = value
            End Set
        End Property

        Private mCmmZaimuInyoKomonsakiData As CmmZaimuInyoKomonsakiData = New CmmZaimuInyoKomonsakiData()
        Public Property CmmZaimuInyoKomonsakiData() As CmmZaimuInyoKomonsakiData
            Get
                Return mCmmZaimuInyoKomonsakiData
            End Get
            Set(ByVal value As CmmZaimuInyoKomonsakiData)
                mCmmZaimuInyoKomonsakiData = value
            End Set
        End Property

        Private mCmmZeimushoData As CmmZeimushoData = New CmmZeimushoData()
        Public Property CmmZeimushoData() As CmmZeimushoData
            Get
                Return mCmmZeimushoData
            End Get
            Set(ByVal value As CmmZeimushoData)
                mCmmZeimushoData = value
            End Set
        End Property

        Private mCmmZeirishiInfoData As CmmZeirishiInfoData = New CmmZeirishiInfoData()
        Public Property CmmZeirishiInfoData() As CmmZeirishiInfoData
            Get
                Return mCmmZeirishiInfoData
            End Get
            Set(ByVal value As CmmZeirishiInfoData)
                mCmmZeirishiInfoData = value
            End Set
        End Property

        ''' <summary>
        ''' CmmZipCodeData ends the Cmm block in all three lists, the declarations, the FindDataset
        ''' Cases and the Dispose calls. The Hts datasets start after it in each list. The
        ''' m_-prefixed Cmm datasets near the end of the class are not part of this block.
        ''' </summary>
        Private mCmmZipCodeData As CmmZipCodeData = New CmmZipCodeData()
        Public Property CmmZipCodeData() As CmmZipCodeData
            Get
                Return mCmmZipCodeData
            End Get
            Set(ByVal value As CmmZipCodeData)
                mCmmZipCodeData = value
            End Set
        End Property

        ''' <summary>
        ''' HtsBasicInfoData and HtsChihoBasicInfoData, declared much further down, are separate
        ''' instances with separate keys. A lookup for one never returns the other.
        ''' </summary>
        Private mHtsBasicInfoData As HtsBasicInfoData = New HtsBasicInfoData()
        Public Property HtsBasicInfoData() As HtsBasicInfoData
            Get
                Return mHtsBasicInfoData
            End Get
            Set(ByVal value As HtsBasicInfoData)
                mHtsBasicInfoData = value
            End Set
        End Property

        ''' <summary>
        ''' HtsInyoKamokuData shares no field with CmmZaimuInyoKomonsakiData. Each is initialized,
        ''' looked up and disposed through its own field.
        ''' </summary>
        Private mHtsInyoKamokuData As HtsInyoKamokuData = New HtsInyoKamokuData()
        Public Property HtsInyoKamokuData() As HtsInyoKamokuData
            Get
                Return mHtsInyoKamokuData
            End Get
            Set(ByVal value As HtsInyoKamokuData)
                mHtsInyoKamokuData = value
            End Set
        End Property

        ''' <summary>
        ''' HtsBeppyoRelationData and HtsBeppyoAutoTenkiData are declared, looked up and disposed in
        ''' the same relative order: Relation, then AutoTenki.
        ''' </summary>
        Private mHtsBeppyoRelationData As HtsBeppyoRelationData = New HtsBeppyoRelationData()
        Public Property HtsBeppyoRelationData() As HtsBeppyoRelationData
            Get
                Return mHtsBeppyoRelationData
            End Get
            Set(ByVal value As HtsBeppyoRelationData)
                mHtsBeppyoRelationData = value
            End Set
        End Property

        Private mHtsBeppyoAutoTenkiData As HtsBeppyoAutoTenkiData = New HtsBeppyoAutoTenkiData()
        Public Property HtsBeppyoAutoTenkiData() As HtsBeppyoAutoTenkiData
            Get
                Return mHtsBeppyoAutoTenkiData
            End Get
            Set(ByVal value As HtsBeppyoAutoTenkiData)
                mHtsBeppyoAutoTenkiData = value
            End Set
        End Property

        Private mHtsJigyoshoInfoData As HtsJigyoshoInfoData = New HtsJigyoshoInfoData()
        Public Property HtsJigyoshoInfoData() As HtsJigyoshoInfoData
            Get
                Return mHtsJigyoshoInfoData
            End Get
            Set(ByVal value As HtsJigyoshoInfoData)
                mHtsJigyoshoInfoData = value
            End Set
        End Property

        Private mHtsKomokuGuideData As HtsKomokuGuideData = New HtsKomokuGuideData()
        Public Property HtsKomokuGuideData() As HtsKomokuGuideData
            Get
                Return mHtsKomokuGuideData
            End Get
            Set(ByVal value As HtsKomokuGuideData)
                mHtsKomokuGuideData = value
            End Set
        End Property

        ''' <summary>
        ''' The key "HtsB010CommonData" has a zero after B01. It differs from "HtsB01Data" by one
        ''' character, so a slip in that character returns a different dataset or Nothing, depending
        ''' on which way it goes.
        ''' </summary>
        Private mHtsB010CommonData As HtsB010CommonData = New HtsB010CommonData()
        Public Property HtsB010CommonData() As HtsB010CommonData
            Get
                Return mHtsB010CommonData
            End Get
            Set(ByVal value As HtsB010CommonData)
                mHtsB010CommonData = value
            End Set
        End Property

        ''' <summary>
        ''' This is an auto-implemented property. FindDataset and Dispose go through the property
        ''' rather than a field, which reaches the same instance as the explicit-field style. The
        ''' setter likewise replaces the instance without disposing the old one.
        ''' </summary>
        Public Property HtsB01Data As HtsB01Data = New HtsB01Data()

        ''' <summary>
        ''' The detail dataset is declared before its HtsB02Data header here. FindDataset and
        ''' Dispose both list the header first. Each statement names its own field, so none of these
        ''' orders depends on another.
        ''' </summary>
        Private mHtsB02MeisaiData As HtsB02MeisaiData = New HtsB02MeisaiData()
        Public Property HtsB02MeisaiData() As HtsB02MeisaiData
            Get
                Return mHtsB02MeisaiData
            End Get
            Set(ByVal value As HtsB02MeisaiData)
                mHtsB02MeisaiData = value
            End Set
        End Property

        Private mHtsB02Data As HtsB02Data = New HtsB02Data()
        Public Property HtsB02Data() As HtsB02Data
            Get
                Return mHtsB02Data
            End Get
            Set(ByVal value As HtsB02Data)
                mHtsB02Data = value
            End Set
        End Property

        ''' <summary>
        ''' HtsB03x01Data stands alone, with no detail dataset declared beside it. Its Case and
        ''' Dispose call are single entries between the B02 and B04 groups.
        ''' </summary>
        Private mHtsB03x01Data As HtsB03x01Data = New HtsB03x01Data()
        Public Property HtsB03x01Data() As HtsB03x01Data
            Get
                Return mHtsB03x01Data
            End Get
            Set(ByVal value As HtsB03x01Data)
                mHtsB03x01Data = value
            End Set
        End Property

        ''' <summary>
        ''' The two B04 detail datasets are declared before HtsB04Data. In FindDataset and Dispose
        ''' the order is header, Genzan, Kasan. Moving these declarations changes only the order in
        ''' which the initializers run.
        ''' </summary>
        Private mHtsB04GenzanMeisaiData As HtsB04GenzanMeisaiData = New HtsB04GenzanMeisaiData()
        Public Property HtsB04GenzanMeisaiData() As HtsB04GenzanMeisaiData
            Get
                Return mHtsB04GenzanMeisaiData
            End Get
            Set(ByVal value As HtsB04GenzanMeisaiData)
                mHtsB04GenzanMeisaiData = value
            End Set
        End Property

        Private mHtsB04KasanMeisaiData As HtsB04KasanMeisaiData = New HtsB04KasanMeisaiData()
        Public Property HtsB04KasanMeisaiData() As HtsB04KasanMeisaiData
            Get
                Return mHtsB04KasanMeisaiData
            End Get
            Set(ByVal value As HtsB04KasanMeisaiData)
                mHtsB04KasanMeisaiData = value
            End Set
        End Property

        Private mHtsB04Data As HtsB04Data = New HtsB04Data()
        Public Property HtsB04Data() As HtsB04Data
            Get
                Return mHtsB04Data
            End Get
            Set(ByVal value As HtsB04Data)
                mHtsB04Data = value
            End Set
        End Property

        ''' <summary>
        ''' The HtsB05x01 detail is declared ahead of its header. The Case and Dispose lists put
        ''' HtsB05x01Data first, then HtsB05x01MeisaiData, then the B05x01f pair.
        ''' </summary>
        Private mHtsB05x01MeisaiData As HtsB05x01MeisaiData = New HtsB05x01MeisaiData()
        Public Property HtsB05x01MeisaiData() As HtsB05x01MeisaiData
            Get
                Return mHtsB05x01MeisaiData
            End Get
            Set(ByVal value As HtsB05x01MeisaiData)
                mHtsB05x01MeisaiData = value
            End Set
        End Property

        Private mHtsB05x01Data As HtsB05x01Data = New HtsB05x01Data()
        Public Property HtsB05x01Data() As HtsB05x01Data
            Get
                Return mHtsB05x01Data
            End Get
            Set(ByVal value As HtsB05x01Data)
                mHtsB05x01Data = value
            End Set
        End Property

        ''' <summary>
        ''' This detail is declared among the B05 datasets, but its header HtsB05x01fData is
        ''' declared near the end of the class. In Dispose the two calls still run one after the
        ''' other, header first, right after the B05x01 pair.
        ''' </summary>
        Private mHtsB05x01fMeisaiData As HtsB05x01fMeisaiData = New HtsB05x01fMeisaiData()
        Public Property HtsB05x01fMeisaiData() As HtsB05x01fMeisaiData
            Get
                Return mHtsB05x01fMeisaiData
            End Get
            Set(ByVal value As HtsB05x01fMeisaiData)
                mHtsB05x01fMeisaiData = value
            End Set
        End Property

        ''' <summary>
        ''' HtsB05x02Data has no detail dataset beside it. Its Dispose call closes the B05 group
        ''' before the B06x01 group starts.
        ''' </summary>
        Private mHtsB05x02Data As HtsB05x02Data = New HtsB05x02Data()
        Public Property HtsB05x02Data() As HtsB05x02Data
            Get
                Return mHtsB05x02Data
            End Get
            Set(ByVal value As HtsB05x02Data)
                mHtsB05x02Data = value
            End Set
        End Property

        ''' <summary>
        ''' The three HtsB06x01 detail datasets, Kamben, Kobetsu and Other, are declared before
        ''' their header at HtsB06x01Data. FindDataset and Dispose take them in the order header,
        ''' Kamben, Kobetsu, Other.
        ''' </summary>
        Private mHtsB06x01KambenMeisaiData As HtsB06x01KambenMeisaiData = New HtsB06x01KambenMeisaiData()
        Public Property HtsB06x01KambenMeisaiData() As HtsB06x01KambenMeisaiData
            Get
                Return mHtsB06x01KambenMeisaiData
            End Get
            Set(ByVal value As HtsB06x01KambenMeisaiData)
                mHtsB06x01KambenMeisaiData = value
            End Set
        End Property

        Private mHtsB06x01KobetsuMeisaiData As HtsB06x01KobetsuMeisaiData = New HtsB06x01KobetsuMeisaiData()
        Public Property HtsB06x01KobetsuMeisaiData() As HtsB06x01KobetsuMeisaiData
            Get
                Return mHtsB06x01KobetsuMeisaiData
            End Get
            Set(ByVal value As HtsB06x01KobetsuMeisaiData)
                mHtsB06x01KobetsuMeisaiData = value
            End Set
        End Property

        Private mHtsB06x01OtherMeisaiData As HtsB06x01OtherMeisaiData = New HtsB06x01OtherMeisaiData()
        Public Property HtsB06x01OtherMeisaiData() As HtsB06x01OtherMeisaiData
            Get
                Return mHtsB06x01OtherMeisaiData
            End Get
            Set(ByVal value As HtsB06x01OtherMeisaiData)
                mHtsB06x01OtherMeisaiData = value
            End Set
        End Property

        Private mHtsB06x01Data As HtsB06x01Data = New HtsB06x01Data()
        Public Property HtsB06x01Data() As HtsB06x01Data
            Get
                Return mHtsB06x01Data
            End Get
            Set(ByVal value As HtsB06x01Data)
                mHtsB06x01Data = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike the B04 and B06x01 groups, the B06x02 header is declared before its Kasan and
        ''' Genzan details. All three are separate fields, each with its own key.
        ''' </summary>
        Private mHtsB06x02Data As HtsB06x02Data = New HtsB06x02Data()
        Public Property HtsB06x02Data() As HtsB06x02Data
            Get
                Return mHtsB06x02Data
            End Get
            Set(ByVal value As HtsB06x02Data)
                mHtsB06x02Data = value
            End Set
        End Property

        Private mHtsB06x02KasanMeisaiData As HtsB06x02KasanMeisaiData = New HtsB06x02KasanMeisaiData()
        Public Property HtsB06x02KasanMeisaiData() As HtsB06x02KasanMeisaiData
            Get
                Return mHtsB06x02KasanMeisaiData
            End Get
            Set(ByVal value As HtsB06x02KasanMeisaiData)
                mHtsB06x02KasanMeisaiData = value
            End Set
        End Property

        Private mHtsB06x02GenzanMeisaiData As HtsB06x02GenzanMeisaiData = New HtsB06x02GenzanMeisaiData()
        Public Property HtsB06x02GenzanMeisaiData() As HtsB06x02GenzanMeisaiData
            Get
                Return mHtsB06x02GenzanMeisaiData
            End Get
            Set(ByVal value As HtsB06x02GenzanMeisaiData)
                mHtsB06x02GenzanMeisaiData = value
            End Set
        End Property

        ''' <summary>
        ''' HtsB06x02x02Data is keyed by its full name. "HtsB06x02Data" returns the header above,
        ''' not this dataset, so the extra "x02" segment has to be present in a lookup.
        ''' </summary>
        Private mHtsB06x02x02Data As HtsB06x02x02Data = New HtsB06x02x02Data()
        Public Property HtsB06x02x02Data() As HtsB06x02x02Data
            Get
                Return mHtsB06x02x02Data
            End Get
            Set(ByVal value As HtsB06x02x02Data)
                mHtsB06x02x02Data = value
            End Set
        End Property

        ''' <summary>
        ''' The B06x03 group has four datasets, header, Meisai, fx01 and fx01Meisai. They are
        ''' declared, looked up and disposed in the same order.
        ''' </summary>
        Private mHtsB06x03Data As HtsB06x03Data = New HtsB06x03Data()
        Public Property HtsB06x03Data() As HtsB06x03Data
            Get
                Return mHtsB06x03Data
            End Get
            Set(ByVal value As HtsB06x03Data)
                mHtsB06x03Data = value
            End Set
        End Property

        Private mHtsB06x03MeisaiData As HtsB06x03MeisaiData = New HtsB06x03MeisaiData()
        Public Property HtsB06x03MeisaiData() As HtsB06x03MeisaiData
            Get
                Return mHtsB06x03MeisaiData
            End Get
            Set(ByVal value As HtsB06x03MeisaiData)
                mHtsB06x03MeisaiData = value
            End Set
        End Property

        ''' <summary>
        ''' The key contains "fx01" with a lowercase f. Under a Binary comparison,
        ''' "HtsB06x03Fx01Data" matches no Case.
        ''' </summary>
        Private mHtsB06x03fx01Data As HtsB06x03fx01Data = New HtsB06x03fx01Data()
        Public Property HtsB06x03fx01Data() As HtsB06x03fx01Data
            Get
                Return mHtsB06x03fx01Data
            End Get
            Set(ByVal value As HtsB06x03fx01Data)
                mHtsB06x03fx01Data = value
            End Set
        End Property

        Private mHtsB06x03fx01MeisaiData As HtsB06x03fx01MeisaiData = New HtsB06x03fx01MeisaiData()
        Public Property HtsB06x03fx01MeisaiData() As HtsB06x03fx01MeisaiData
            Get
                Return mHtsB06x03fx01MeisaiData
            End Get
            Set(ByVal value As HtsB06x03fx01MeisaiData)
                mHtsB06x03fx01MeisaiData = value
            End Set
        End Property

        ''' <summary>
        ''' HtsB06x04Data and its detail are the last explicit-field B06 datasets. From
        ''' HtsB06x07Data on, the B06 datasets are auto-properties, reached in FindDataset and
        ''' Dispose through their property names.
        ''' </summary>
        Private mHtsB06x04Data As HtsB06x04Data = New HtsB06x04Data()
        Public Property HtsB06x04Data() As HtsB06x04Data
            Get
                Return mHtsB06x04Data
            End Get
            Set(ByVal value As HtsB06x04Data)
                mHtsB06x04Data = value
            End Set
        End Property

        Private mHtsB06x04MeisaiData As HtsB06x04MeisaiData = New HtsB06x04MeisaiData()
        Public Property HtsB06x04MeisaiData() As HtsB06x04MeisaiData
            Get
                Return mHtsB06x04MeisaiData
            End Get
            Set(ByVal value As HtsB06x04MeisaiData)
                mHtsB06x04MeisaiData = value
            End Set
        End Property

        ''' <summary>
        ''' The same ownership rule holds for these auto-properties. Assigning a new dataset does
        ''' not dispose the previous one, and assigning Nothing makes the matching call in Dispose
        ''' throw.
        ''' </summary>
        Public Property HtsB06x07Data As HtsB06x07Data = New HtsB06x07Data()
        Public Property HtsB06x09Data As HtsB06x09Data = New HtsB06x09Data()

        ''' <summary>
        ''' HtsB06x10Data has no detail dataset. Its Dispose call sits alone between HtsB06x09Data
        ''' and the B06x11 group.
        ''' </summary>
        Public Property HtsB06x10Data As HtsB06x10Data = New HtsB06x10Data()

        Public Property HtsB06x11Data As HtsB06x11Data = New HtsB06x11Data()
        ''' <summary>
        ''' These two detail datasets are separate from HtsB06x11Data. Each has its own FindDataset
        ''' key and its own Dispose call, so replacing the header does not replace or dispose its
        ''' details.
        ''' </summary>
        Public Property HtsB06x11xUriageMeisaiData As HtsB06x11xUriageMeisaiData = New HtsB06x11xUriageMeisaiData()
        Public Property HtsB06x11xShikenMeisaiData As HtsB06x11xShikenMeisaiData = New HtsB06x11xShikenMeisaiData()
        ''' <summary>
        ''' The detail key is "HtsB06x12Meisai2Data", with the digit 2. "HtsB06x12MeisaiData"
        ''' matches no Case and returns Nothing.
        ''' </summary>
        Public Property HtsB06x12Data As HtsB06x12Data = New HtsB06x12Data()
        Public Property HtsB06x12Meisai2Data As HtsB06x12Meisai2Data = New HtsB06x12Meisai2Data()
        ''' <summary>
        ''' HtsB06x15Data and HtsB06x15MeisaiData are auto-properties. Each needs its own Case and
        ''' its own Dispose line, like the explicit-field pairs.
        ''' </summary>
        Public Property HtsB06x15Data As HtsB06x15Data = New HtsB06x15Data()
        Public Property HtsB06x15MeisaiData As HtsB06x15MeisaiData = New HtsB06x15MeisaiData()

        ''' <summary>
        ''' The B06x23 header and detail are disposed one after the other, header first, the same as
        ''' their declaration order.
        ''' </summary>
        Public Property HtsB06x23Data As HtsB06x23Data = New HtsB06x23Data()
        Public Property HtsB06x23MeisaiData As HtsB06x23MeisaiData = New HtsB06x23MeisaiData()

        ''' <summary>
        ''' The B06x24 group is three datasets: header, f1, and f1Meisai. The f1 key has a lowercase
        ''' f, so "HtsB06x24F1Data" misses under a Binary comparison.
        ''' </summary>
        Public Property HtsB06x24Data As HtsB06x24Data = New HtsB06x24Data()
        Public Property HtsB06x24f1Data As HtsB06x24f1Data = New HtsB06x24f1Data()
        Public Property HtsB06x24f1MeisaiData As HtsB06x24f1MeisaiData = New HtsB06x24f1MeisaiData()

        ''' <summary>
        ''' The type is written "htsTokubetsuKojoMeisaiData" with a lowercase h. VB identifiers
        ''' ignore case, so this is the same type. The FindDataset key string is
        ''' "HtsTokubetsuKojoMeisaiData", with a capital H.
        ''' </summary>
        Public Property HtsTokubetsuKojoMeisaiData As htsTokubetsuKojoMeisaiData = New htsTokubetsuKojoMeisaiData()

        ''' <summary>
        ''' HtsChokaKoseigakuMeisaiData has no header dataset in this class. It is looked up and
        ''' disposed on its own, right after HtsTokubetsuKojoMeisaiData in both lists.
        ''' </summary>
        Public Property HtsChokaKoseigakuMeisaiData As HtsChokaKoseigakuMeisaiData = New HtsChokaKoseigakuMeisaiData()

        ''' <summary>
        ''' Here the explicit-field style resumes. The B07x01 detail is declared before its header,
        ''' while FindDataset and Dispose list the header first.
        ''' </summary>
        Private mHtsB07x01MeisaiData As HtsB07x01MeisaiData = New HtsB07x01MeisaiData()
        Public Property HtsB07x01MeisaiData() As HtsB07x01MeisaiData
            Get
                Return mHtsB07x01MeisaiData
            End Get
            Set(ByVal value As HtsB07x01MeisaiData)
                mHtsB07x01MeisaiData = value
            End Set
        End Property

        Private mHtsB07x01Data As HtsB07x01Data = New HtsB07x01Data()
        Public Property HtsB07x01Data() As HtsB07x01Data
            Get
                Return mHtsB07x01Data
            End Get
            Set(ByVal value As HtsB07x01Data)
                mHtsB07x01Data = value
            End Set
        End Property

        ''' <summary>
        ''' The B07x03 and B07x04 pairs are auto-properties. Their Cases return the property values,
        ''' and Dispose calls them through the properties, so assigning a new instance changes what
        ''' both see.
        ''' </summary>
        Public Property HtsB07x03Data As HtsB07x03Data = New HtsB07x03Data()
        Public Property HtsB07x03MeisaiData As HtsB07x03MeisaiData = New HtsB07x03MeisaiData()
        Public Property HtsB07x04Data As HtsB07x04Data = New HtsB07x04Data()
        Public Property HtsB07x04MeisaiData As HtsB07x04MeisaiData = New HtsB07x04MeisaiData()

        ''' <summary>
        ''' HtsB08x01Data heads four detail datasets: Renketsu, Kankei, Other and Hishihai.
        ''' Declarations, Cases and Dispose calls all keep that order.
        ''' </summary>
        Private mHtsB08x01Data As HtsB08x01Data = New HtsB08x01Data()
        Public Property HtsB08x01Data() As HtsB08x01Data
            Get
                Return mHtsB08x01Data
            End Get
            Set(ByVal value As HtsB08x01Data)
                mHtsB08x01Data = value
            End Set
        End Property

        Private mHtsB08x01RenketsuMeisaiData As HtsB08x01RenketsuMeisaiData = New HtsB08x01RenketsuMeisaiData()
        Public Property HtsB08x01RenketsuMeisaiData() As HtsB08x01RenketsuMeisaiData
            Get
                Return mHtsB08x01RenketsuMeisaiData
            End Get
            Set(ByVal value As HtsB08x01RenketsuMeisaiData)
                mHtsB08x01RenketsuMeisaiData = value
            End Set
        End Property

        Private mHtsB08x01KankeiMeisaiData As HtsB08x01KankeiMeisaiData = New HtsB08x01KankeiMeisaiData()
        Public Property HtsB08x01KankeiMeisaiData() As HtsB08x01KankeiMeisaiData
            Get
                Return mHtsB08x01KankeiMeisaiData
            End Get
            Set(ByVal value As HtsB08x01KankeiMeisaiData)
                mHtsB08x01KankeiMeisaiData = value
            End Set
        End Property

        Private mHtsB08x01OtherMeisaiData As HtsB08x01OtherMeisaiData = New HtsB08x01OtherMeisaiData()
        Public Property HtsB08x01OtherMeisaiData() As HtsB08x01OtherMeisaiData
            Get
                Return mHtsB08x01OtherMeisaiData
            End Get
            Set(ByVal value As HtsB08x01OtherMeisaiData)
                mHtsB08x01OtherMeisaiData = value
            End Set
        End Property

        Private mHtsB08x01HishihaiMeisaiData As HtsB08x01HishihaiMeisaiData = New HtsB08x01HishihaiMeisaiData()
        Public Property HtsB08x01HishihaiMeisaiData() As HtsB08x01HishihaiMeisaiData
            Get
                Return mHtsB08x01HishihaiMeisaiData
            End Get
            Set(ByVal value As HtsB08x01HishihaiMeisaiData)
                mHtsB08x01HishihaiMeisaiData = value
            End Set
        End Property

        ''' <summary>
        ''' The property name ends in "xData", but FindDataset looks this dataset up as
        ''' "HtsB10x08Data", its type name. The key string is not checked against the property, so a
        ''' rename on either side needs the other kept in step by hand.
        ''' </summary>
        Public Property HtsB10x08xData As HtsB10x08Data = New HtsB10x08Data()
        ''' <summary>
        ''' For this detail, the property name and the FindDataset key are both
        ''' "HtsB10x08MeisaiData". Only its header has a property name different from its key.
        ''' </summary>
        Public Property HtsB10x08MeisaiData As HtsB10x08MeisaiData = New HtsB10x08MeisaiData()

        ''' <summary>
        ''' The B11 group is HtsB11x01Data, its detail, HtsB11x01x02Data with its detail, and
        ''' HtsB11x02Data. Each key spells out every "x" segment, so "HtsB11x01x02Data" and
        ''' "HtsB11x02Data" reach different fields.
        ''' </summary>
        Private mHtsB11x01Data As HtsB11x01Data = New HtsB11x01Data()
        Public Property HtsB11x01Data() As HtsB11x01Data
            Get
                Return mHtsB11x01Data
            End Get
            Set(ByVal value As HtsB11x01Data)
                mHtsB11x01Data = value
            End Set
        End Property

        Private mHtsB11x01MeisaiData As HtsB11x01MeisaiData = New HtsB11x01MeisaiData()
        Public Property HtsB11x01MeisaiData() As HtsB11x01MeisaiData
            Get
                Return mHtsB11x01MeisaiData
            End Get
            Set(ByVal value As HtsB11x01MeisaiData)
                mHtsB11x01MeisaiData = value
            End Set
        End Property

        Private mHtsB11x01x02Data As HtsB11x01x02Data = New HtsB11x01x02Data()
        Public Property HtsB11x01x02Data() As HtsB11x01x02Data
            Get
                Return mHtsB11x01x02Data
            End Get
            Set(ByVal value As HtsB11x01x02Data)
                mHtsB11x01x02Data = value
            End Set
        End Property

        Private mHtsB11x01x02MeisaiData As HtsB11x01x02MeisaiData = New HtsB11x01x02MeisaiData()
        Public Property HtsB11x01x02MeisaiData() As HtsB11x01x02MeisaiData
            Get
                Return mHtsB11x01x02MeisaiData
            End Get
            Set(ByVal value As HtsB11x01x02MeisaiData)
                mHtsB11x01x02MeisaiData = value
            End Set
        End Property

        Private mHtsB11x02Data As HtsB11x02Data = New HtsB11x02Data()
        Public Property HtsB11x02Data() As HtsB11x02Data
            Get
                Return mHtsB11x02Data
            End Get
            Set(ByVal value As HtsB11x02Data)
                mHtsB11x02Data = value
            End Set
        End Property

        ''' <summary>
        ''' HtsB14x02Data and its detail use explicit fields. The B14x06 pair and HtsB14x09Data
        ''' after them are auto-properties.
        ''' </summary>
        Private mHtsB14x02Data As HtsB14x02Data = New HtsB14x02Data()
        Public Property HtsB14x02Data() As HtsB14x02Data
            Get
                Return mHtsB14x02Data
            End Get
            Set(ByVal value As HtsB14x02Data)
                mHtsB14x02Data = value
            End Set
        End Property

        Private mHtsB14x02MeisaiData As HtsB14x02MeisaiData = New HtsB14x02MeisaiData()
        Public Property HtsB14x02MeisaiData() As HtsB14x02MeisaiData
            Get
                Return mHtsB14x02MeisaiData
            End Get
            Set(ByVal value As HtsB14x02MeisaiData)
                mHtsB14x02MeisaiData = value
            End Set
        End Property

        Public Property HtsB14x06Data As HtsB14x06Data = New HtsB14x06Data()
        Public Property HtsB14x06MeisaiData As HtsB14x06MeisaiData = New HtsB14x06MeisaiData()

        ''' <summary>
        ''' HtsB14x09Data has no detail dataset. In Dispose its call comes straight after the B14x06
        ''' pair and before HtsB15Data.
        ''' </summary>
        Public Property HtsB14x09Data As HtsB14x09Data = New HtsB14x09Data()

        Private mHtsB15Data As HtsB15Data = New HtsB15Data()
        Public Property HtsB15Data() As HtsB15Data
            Get
                Return mHtsB15Data
            End Get
            Set(ByVal value As HtsB15Data)
                mHtsB15Data = value
            End Set
        End Property

        Private mHtsB15MeisaiData As HtsB15MeisaiData = New HtsB15MeisaiData()
        Public Property HtsB15MeisaiData() As HtsB15MeisaiData
            Get
                Return mHtsB15MeisaiData
            End Get
            Set(ByVal value As HtsB15MeisaiData)
                mHtsB15MeisaiData = value
            End Set
        End Property

        ''' <summary>
        ''' Each B16 header from HtsB16x01Data to HtsB16x10Data is declared just before its detail
        ''' datasets. HtsB16x08Data alone has no detail.
        ''' </summary>
        Private mHtsB16x01Data As HtsB16x01Data = New HtsB16x01Data()
        Public Property HtsB16x01Data() As HtsB16x01Data
            Get
                Return mHtsB16x01Data
            End Get
            Set(ByVal value As HtsB16x01Data)
                mHtsB16x01Data = value
            End Set
        End Property

        Private mHtsB16x01MeisaiData As HtsB16x01MeisaiData = New HtsB16x01MeisaiData()
        Public Property HtsB16x01MeisaiData() As HtsB16x01MeisaiData
            Get
                Return mHtsB16x01MeisaiData
            End Get
            Set(ByVal value As HtsB16x01MeisaiData)
                mHtsB16x01MeisaiData = value
            End Set
        End Property

        Private mHtsB16x02Data As HtsB16x02Data = New HtsB16x02Data()
        Public Property HtsB16x02Data() As HtsB16x02Data
            Get
                Return mHtsB16x02Data
            End Get
            Set(ByVal value As HtsB16x02Data)
                mHtsB16x02Data = value
            End Set
        End Property

        Private mHtsB16x02MeisaiData As HtsB16x02MeisaiData = New HtsB16x02MeisaiData()
        Public Property HtsB16x02MeisaiData() As HtsB16x02MeisaiData
            Get
                Return mHtsB16x02MeisaiData
            End Get
            Set(ByVal value As HtsB16x02MeisaiData)
                mHtsB16x02MeisaiData = value
            End Set
        End Property

        Private mHtsB16x04Data As HtsB16x04Data = New HtsB16x04Data()
        Public Property HtsB16x04Data() As HtsB16x04Data
            Get
                Return mHtsB16x04Data
            End Get
            Set(ByVal value As HtsB16x04Data)
                mHtsB16x04Data = value
            End Set
        End Property

        Private mHtsB16x04MeisaiData As HtsB16x04MeisaiData = New HtsB16x04MeisaiData()
        Public Property HtsB16x04MeisaiData() As HtsB16x04MeisaiData
            Get
                Return mHtsB16x04MeisaiData
            End Get
            Set(ByVal value As HtsB16x04MeisaiData)
                mHtsB16x04MeisaiData = value
            End Set
        End Property

        Private mHtsB16x06Data As HtsB16x06Data = New HtsB16x06Data()
        Public Property HtsB16x06Data() As HtsB16x06Data
            Get
                Return mHtsB16x06Data
            End Get
            Set(ByVal value As HtsB16x06Data)
                mHtsB16x06Data = value
            End Set
        End Property

        ''' <summary>
        ''' The Kinto detail is declared before the Ichiji detail. FindDataset checks Ichiji first,
        ''' and Dispose runs header, Ichiji, then Kinto. Neither order changes which instance a key
        ''' returns.
        ''' </summary>
        Private mHtsB16x06KintoMeisaiData As HtsB16x06KintoMeisaiData = New HtsB16x06KintoMeisaiData()
        Public Property HtsB16x06KintoMeisaiData() As HtsB16x06KintoMeisaiData
            Get
                Return mHtsB16x06KintoMeisaiData
            End Get
            Set(ByVal value As HtsB16x06KintoMeisaiData)
                mHtsB16x06KintoMeisaiData = value
            End Set
        End Property

        Private mHtsB16x06IchijiMeisaiData As HtsB16x06IchijiMeisaiData = New HtsB16x06IchijiMeisaiData()
        Public Property HtsB16x06IchijiMeisaiData() As HtsB16x06IchijiMeisaiData
            Get
                Return mHtsB16x06IchijiMeisaiData
            End Get
            Set(ByVal value As HtsB16x06IchijiMeisaiData)
                mHtsB16x06IchijiMeisaiData = value
            End Set
        End Property

        Private mHtsB16x07Data As HtsB16x07Data = New HtsB16x07Data()
        Public Property HtsB16x07Data() As HtsB16x07Data
            Get
                Return mHtsB16x07Data
            End Get
            Set(ByVal value As HtsB16x07Data)
                mHtsB16x07Data = value
            End Set
        End Property

        Private mHtsB16x07MeisaiData As HtsB16x07MeisaiData = New HtsB16x07MeisaiData()
        Public Property HtsB16x07MeisaiData() As HtsB16x07MeisaiData
            Get
                Return mHtsB16x07MeisaiData
            End Get
            Set(ByVal value As HtsB16x07MeisaiData)
                mHtsB16x07MeisaiData = value
            End Set
        End Property

        ''' <summary>
        ''' HtsB16x08Data is the only B16 dataset with no detail declared beside it. Its key and
        ''' Dispose call are single entries between B16x07 and B16x10.
        ''' </summary>
        Private mHtsB16x08Data As HtsB16x08Data = New HtsB16x08Data()
        Public Property HtsB16x08Data() As HtsB16x08Data
            Get
                Return mHtsB16x08Data
            End Get
            Set(ByVal value As HtsB16x08Data)
                mHtsB16x08Data = value
            End Set
        End Property

        Private mHtsB16x10Data As HtsB16x10Data = New HtsB16x10Data()
        Public Property HtsB16x10Data() As HtsB16x10Data
            Get
                Return mHtsB16x10Data
            End Get
            Set(ByVal value As HtsB16x10Data)
                mHtsB16x10Data = value
            End Set
        End Property

        Private mHtsB16x10MeisaiData As HtsB16x10MeisaiData = New HtsB16x10MeisaiData()
        Public Property HtsB16x10MeisaiData() As HtsB16x10MeisaiData
            Get
                Return mHtsB16x10MeisaiData
            End Get
            Set(ByVal value As HtsB16x10MeisaiData)
                mHtsB16x10MeisaiData = value
            End Set
        End Property

        ''' <summary>
        ''' HtsKampuSeikyushoData is a separate field from the Saigai datasets that follow.
        ''' FindDataset("HtsKampuSeikyushoData") never returns HtsSaigaiKampuSeikyuData or
        ''' HtsSaigaiKampuSeikyuCommonData.
        ''' </summary>
        Private mHtsKampuSeikyushoData As HtsKampuSeikyushoData = New HtsKampuSeikyushoData()
        Public Property HtsKampuSeikyushoData() As HtsKampuSeikyushoData
            Get
                Return mHtsKampuSeikyushoData
            End Get
            Set(ByVal value As HtsKampuSeikyushoData)
                mHtsKampuSeikyushoData = value
            End Set
        End Property

        ''' <summary>
        ''' Each Saigai dataset is held, looked up and disposed on its own. Replacing the common
        ''' dataset leaves the others untouched.
        ''' </summary>
        Public Property HtsSaigaiKampuSeikyuCommonData As HtsSaigaiKampuSeikyuCommonData = New HtsSaigaiKampuSeikyuCommonData()
        Public Property HtsSaigaiKampuSeikyuData As HtsSaigaiKampuSeikyuData = New HtsSaigaiKampuSeikyuData()
        Public Property HtsSaigaiKessonData As HtsSaigaiKessonData = New HtsSaigaiKessonData()
        Public Property HtsSaigaiSonkinData As HtsSaigaiSonkinData = New HtsSaigaiSonkinData()
        ''' <summary>
        ''' The Sonkin header and detail are separate auto-properties. Replacing HtsSaigaiSonkinData
        ''' leaves HtsSaigaiSonkinMeisaiData pointing at its own instance.
        ''' </summary>
        Public Property HtsSaigaiSonkinMeisaiData As HtsSaigaiSonkinMeisaiData = New HtsSaigaiSonkinMeisaiData()
        Public Property HtsSaigaiSonshitsuData As HtsSaigaiSonshitsuData = New HtsSaigaiSonshitsuData()
        ''' <summary>
        ''' The Sonshitsu and Ekikin pairs follow the same header-then-detail order in the
        ''' declarations, the Cases and the Dispose calls.
        ''' </summary>
        Public Property HtsSaigaiSonshitsuMeisaiData As HtsSaigaiSonshitsuMeisaiData = New HtsSaigaiSonshitsuMeisaiData()
        Public Property HtsSaigaiEkikinData As HtsSaigaiEkikinData = New HtsSaigaiEkikinData()
        Public Property HtsSaigaiEkikinMeisaiData As HtsSaigaiEkikinMeisaiData = New HtsSaigaiEkikinMeisaiData()

        ''' <summary>
        ''' The Tekiyogaku pair is declared after the Saigai datasets. In Dispose it comes right
        ''' after them, but in FindDataset its Cases sit near the end, before the m_ fields.
        ''' </summary>
        Private mHtsTekiyogakuMeisaiKyotsuData As HtsTekiyogakuMeisaiKyotsuData = New HtsTekiyogakuMeisaiKyotsuData()
        Public Property HtsTekiyogakuMeisaiKyotsuData() As HtsTekiyogakuMeisaiKyotsuData
            Get
                Return mHtsTekiyogakuMeisaiKyotsuData
            End Get
            Set(ByVal value As HtsTekiyogakuMeisaiKyotsuData)
                mHtsTekiyogakuMeisaiKyotsuData = value
            End Set
        End Property

        ''' <summary>
        ''' The key "HtsTekiyogakuMeisaiMeisaiData" repeats "Meisai". "HtsTekiyogakuMeisaiData"
        ''' matches no Case and returns Nothing.
        ''' </summary>
        Private mHtsTekiyogakuMeisaiMeisaiData As HtsTekiyogakuMeisaiMeisaiData = New HtsTekiyogakuMeisaiMeisaiData()
        Public Property HtsTekiyogakuMeisaiMeisaiData() As HtsTekiyogakuMeisaiMeisaiData
            Get
                Return mHtsTekiyogakuMeisaiMeisaiData
            End Get
            Set(ByVal value As HtsTekiyogakuMeisaiMeisaiData)
                mHtsTekiyogakuMeisaiMeisaiData = value
            End Set
        End Property

        ''' <summary>
        ''' HtsChihoBasicInfoData comes first in the C-prefixed stretch of FindDataset and of
        ''' Dispose, ahead of HtsC06Data.
        ''' </summary>
        Private mHtsChihoBasicInfoData As HtsChihoBasicInfoData = New HtsChihoBasicInfoData()
        Public Property HtsChihoBasicInfoData() As HtsChihoBasicInfoData
            Get
                Return mHtsChihoBasicInfoData
            End Get
            Set(ByVal value As HtsChihoBasicInfoData)
                mHtsChihoBasicInfoData = value
            End Set
        End Property

        ''' <summary>
        ''' HtsC06Data uses an explicit field, while the HtsC06Sono2Data declared next is an
        ''' auto-property. Both are returned and disposed in adjacent statements.
        ''' </summary>
        Private mHtsC06Data As HtsC06Data = New HtsC06Data()
        Public Property HtsC06Data() As HtsC06Data
            Get
                Return mHtsC06Data
            End Get
            Set(ByVal value As HtsC06Data)
                mHtsC06Data = value
            End Set
        End Property

        ''' <summary>
        ''' Sono2 is a dataset separate from HtsC06Data, with its own key and its own Dispose call.
        ''' </summary>
        Public Property HtsC06Sono2Data As HtsC06Sono2Data = New HtsC06Sono2Data()

        ''' <summary>
        ''' The C06x02x05 header and detail are auto-properties. The header's Dispose call comes
        ''' first, then the detail's.
        ''' </summary>
        Public Property HtsC06x02x05Data As HtsC06x02x05Data = New HtsC06x02x05Data()

        Public Property HtsC06x02x05MeisaiData As HtsC06x02x05MeisaiData = New HtsC06x02x05MeisaiData()

        ''' <summary>
        ''' The key "HtsC06x04x03Data" differs from "HtsY06x04x03Data", declared later, only in the
        ''' letter after "Hts". The two are unrelated fields, so that letter alone decides which
        ''' dataset is returned.
        ''' </summary>
        Private mHtsC06x04x03Data As HtsC06x04x03Data = New HtsC06x04x03Data()
        Public Property HtsC06x04x03Data() As HtsC06x04x03Data
            Get
                Return mHtsC06x04x03Data
            End Get
            Set(ByVal value As HtsC06x04x03Data)
                mHtsC06x04x03Data = value
            End Set
        End Property

        ''' <summary>
        ''' HtsC06x05Data heads the deepest group in the class, with nested x02, x03, x04, x05 and
        ''' x06x03 datasets. Every level has its own field and full-length key, so a shortened key
        ''' finds nothing.
        ''' </summary>
        Private mHtsC06x05Data As HtsC06x05Data = New HtsC06x05Data()
        Public Property HtsC06x05Data() As HtsC06x05Data
            Get
                Return mHtsC06x05Data
            End Get
            Set(ByVal value As HtsC06x05Data)
                mHtsC06x05Data = value
            End Set
        End Property

        Private mHtsC06x05x02Data As HtsC06x05x02Data = New HtsC06x05x02Data()
        Public Property HtsC06x05x02Data() As HtsC06x05x02Data
            Get
                Return mHtsC06x05x02Data
            End Get
            Set(ByVal value As HtsC06x05x02Data)
                mHtsC06x05x02Data = value
            End Set
        End Property

        Private mHtsC06x05x02x02Data As HtsC06x05x02x02Data = New HtsC06x05x02x02Data()
        Public Property HtsC06x05x02x02Data() As HtsC06x05x02x02Data
            Get
                Return mHtsC06x05x02x02Data
            End Get
            Set(ByVal value As HtsC06x05x02x02Data)
                mHtsC06x05x02x02Data = value
            End Set
        End Property

        Private mHtsC06x05x02x03Data As HtsC06x05x02x03Data = New HtsC06x05x02x03Data()
        Public Property HtsC06x05x02x03Data() As HtsC06x05x02x03Data
            Get
                Return mHtsC06x05x02x03Data
            End Get
            Set(ByVal value As HtsC06x05x02x03Data)
                mHtsC06x05x02x03Data = value
            End Set
        End Property

        ''' <summary>
        ''' ToukiMeisai is declared before HtsC06x05x02x04Data, and ZenkiMeisai after it.
        ''' FindDataset and Dispose both use the order header, Touki, Zenki.
        ''' </summary>
        Private mHtsC06x05x02x04ToukiMeisaiData As HtsC06x05x02x04ToukiMeisaiData = New HtsC06x05x02x04ToukiMeisaiData()
        Public Property HtsC06x05x02x04ToukiMeisaiData() As HtsC06x05x02x04ToukiMeisaiData
            Get
                Return mHtsC06x05x02x04ToukiMeisaiData
            End Get
            Set(ByVal value As HtsC06x05x02x04ToukiMeisaiData)
                mHtsC06x05x02x04ToukiMeisaiData = value
            End Set
        End Property

        Private mHtsC06x05x02x04Data As HtsC06x05x02x04Data = New HtsC06x05x02x04Data()
        Public Property HtsC06x05x02x04Data() As HtsC06x05x02x04Data
            Get
                Return mHtsC06x05x02x04Data
            End Get
            Set(ByVal value As HtsC06x05x02x04Data)
                mHtsC06x05x02x04Data = value
            End Set
        End Property

        Private mHtsC06x05x02x04ZenkiMeisaiData As HtsC06x05x02x04ZenkiMeisaiData = New HtsC06x05x02x04ZenkiMeisaiData()
        Public Property HtsC06x05x02x04ZenkiMeisaiData() As HtsC06x05x02x04ZenkiMeisaiData
            Get
                Return mHtsC06x05x02x04ZenkiMeisaiData
            End Get
            Set(ByVal value As HtsC06x05x02x04ZenkiMeisaiData)
                mHtsC06x05x02x04ZenkiMeisaiData = value
            End Set
        End Property

        Private mHtsC06x05x03Data As HtsC06x05x03Data = New HtsC06x05x03Data()
        Public Property HtsC06x05x03Data() As HtsC06x05x03Data
            Get
                Return mHtsC06x05x03Data
            End Get
            Set(ByVal value As HtsC06x05x03Data)
                mHtsC06x05x03Data = value
            End Set
        End Property

        Private mHtsC06x05x03MeisaiData As HtsC06x05x03MeisaiData = New HtsC06x05x03MeisaiData()
        Public Property HtsC06x05x03MeisaiData() As HtsC06x05x03MeisaiData
            Get
                Return mHtsC06x05x03MeisaiData
            End Get
            Set(ByVal value As HtsC06x05x03MeisaiData)
                mHtsC06x05x03MeisaiData = value
            End Set
        End Property

        ''' <summary>
        ''' The Haken and Hihaken details are declared before their header at HtsC06x05x03x02Data.
        ''' FindDataset lists HtsC06x05x03x02Data before HtsC06x05x03MeisaiData, while Dispose takes
        ''' HtsC06x05x03MeisaiData first.
        ''' </summary>
        Private mHtsC06x05x03x02HakenMeisaiData As HtsC06x05x03x02HakenMeisaiData = New HtsC06x05x03x02HakenMeisaiData()
        Public Property HtsC06x05x03x02HakenMeisaiData() As HtsC06x05x03x02HakenMeisaiData
            Get
                Return mHtsC06x05x03x02HakenMeisaiData
            End Get
            Set(ByVal value As HtsC06x05x03x02HakenMeisaiData)
                mHtsC06x05x03x02HakenMeisaiData = value
            End Set
        End Property

        Private mHtsC06x05x03x02HihakenMeisaiData As HtsC06x05x03x02HihakenMeisaiData = New HtsC06x05x03x02HihakenMeisaiData()
        Public Property HtsC06x05x03x02HihakenMeisaiData() As HtsC06x05x03x02HihakenMeisaiData
            Get
                Return mHtsC06x05x03x02HihakenMeisaiData
            End Get
            Set(ByVal value As HtsC06x05x03x02HihakenMeisaiData)
                mHtsC06x05x03x02HihakenMeisaiData = value
            End Set
        End Property

        Private mHtsC06x05x03x02Data As HtsC06x05x03x02Data = New HtsC06x05x03x02Data()
        Public Property HtsC06x05x03x02Data() As HtsC06x05x03x02Data
            Get
                Return mHtsC06x05x03x02Data
            End Get
            Set(ByVal value As HtsC06x05x03x02Data)
                mHtsC06x05x03x02Data = value
            End Set
        End Property

        ''' <summary>
        ''' The C06x05x04 and C06x05x05 groups each have Shiharai and Uketori details. Their keys
        ''' differ only in the "x04" or "x05" digit, so that digit alone picks the group.
        ''' </summary>
        Private mHtsC06x05x04Data As HtsC06x05x04Data = New HtsC06x05x04Data()
        Public Property HtsC06x05x04Data() As HtsC06x05x04Data
            Get
                Return mHtsC06x05x04Data
            End Get
            Set(ByVal value As HtsC06x05x04Data)
                mHtsC06x05x04Data = value
            End Set
        End Property

        Private mHtsC06x05x04ShiharaiMeisaiData As HtsC06x05x04ShiharaiMeisaiData = New HtsC06x05x04ShiharaiMeisaiData()
        Public Property HtsC06x05x04ShiharaiMeisaiData() As HtsC06x05x04ShiharaiMeisaiData
            Get
                Return mHtsC06x05x04ShiharaiMeisaiData
            End Get
            Set(ByVal value As HtsC06x05x04ShiharaiMeisaiData)
                mHtsC06x05x04ShiharaiMeisaiData = value
            End Set
        End Property

        Private mHtsC06x05x04UketoriMeisaiData As HtsC06x05x04UketoriMeisaiData = New HtsC06x05x04UketoriMeisaiData()
        Public Property HtsC06x05x04UketoriMeisaiData() As HtsC06x05x04UketoriMeisaiData
            Get
                Return mHtsC06x05x04UketoriMeisaiData
            End Get
            Set(ByVal value As HtsC06x05x04UketoriMeisaiData)
                mHtsC06x05x04UketoriMeisaiData = value
            End Set
        End Property

        Private mHtsC06x05x05Data As HtsC06x05x05Data = New HtsC06x05x05Data()
        Public Property HtsC06x05x05Data() As HtsC06x05x05Data
            Get
                Return mHtsC06x05x05Data
            End Get
            Set(ByVal value As HtsC06x05x05Data)
                mHtsC06x05x05Data = value
            End Set
        End Property

        Private mHtsC06x05x05ShiharaiMeisaiData As HtsC06x05x05ShiharaiMeisaiData = New HtsC06x05x05ShiharaiMeisaiData()
        Public Property HtsC06x05x05ShiharaiMeisaiData() As HtsC06x05x05ShiharaiMeisaiData
            Get
                Return mHtsC06x05x05ShiharaiMeisaiData
            End Get
            Set(ByVal value As HtsC06x05x05ShiharaiMeisaiData)
                mHtsC06x05x05ShiharaiMeisaiData = value
            End Set
        End Property

        Private mHtsC06x05x05UketoriMeisaiData As HtsC06x05x05UketoriMeisaiData = New HtsC06x05x05UketoriMeisaiData()
        Public Property HtsC06x05x05UketoriMeisaiData() As HtsC06x05x05UketoriMeisaiData
            Get
                Return mHtsC06x05x05UketoriMeisaiData
            End Get
            Set(ByVal value As HtsC06x05x05UketoriMeisaiData)
                mHtsC06x05x05UketoriMeisaiData = value
            End Set
        End Property

        ''' <summary>
        ''' HtsC06x05x06x03Data has no detail dataset held in this class. It is looked up and
        ''' disposed alone.
        ''' </summary>
        Public Property HtsC06x05x06x03Data As HtsC06x05x06x03Data = New HtsC06x05x06x03Data()

        ''' <summary>
        ''' The C06x06 group is header, Shunyu detail and Kojo detail, all auto-properties.
        ''' Declarations, Cases and Dispose calls keep the same order.
        ''' </summary>
        Public Property HtsC06x06Data As HtsC06x06Data = New HtsC06x06Data()
        Public Property HtsC06x06ShunyuMeisaiData As HtsC06x06ShunyuMeisaiData = New HtsC06x06ShunyuMeisaiData()
        Public Property HtsC06x06KojoMeisaiData As HtsC06x06KojoMeisaiData = New HtsC06x06KojoMeisaiData()


        ''' <summary>
        ''' The C06x09 detail is declared before its header. Both FindDataset and Dispose take the
        ''' header first.
        ''' </summary>
        Private mHtsC06x09MeisaiData As HtsC06x09MeisaiData = New HtsC06x09MeisaiData()
        Public Property HtsC06x09MeisaiData() As HtsC06x09MeisaiData
            Get
                Return mHtsC06x09MeisaiData
            End Get
            Set(ByVal value As HtsC06x09MeisaiData)
                mHtsC06x09MeisaiData = value
            End Set
        End Property

        Private mHtsC06x09Data As HtsC06x09Data = New HtsC06x09Data()
        Public Property HtsC06x09Data() As HtsC06x09Data
            Get
                Return mHtsC06x09Data
            End Get
            Set(ByVal value As HtsC06x09Data)
                mHtsC06x09Data = value
            End Set
        End Property

        ''' <summary>
        ''' The C06x11 pair is made of auto-properties, between the explicit-field C06x09 and C06x14
        ''' datasets.
        ''' </summary>
        Public Property HtsC06x11Data As HtsC06x11Data = New HtsC06x11Data()
        Public Property HtsC06x11MeisaiData As HtsC06x11MeisaiData = New HtsC06x11MeisaiData()

        Private mHtsC06x14Data As HtsC06x14Data = New HtsC06x14Data()
        Public Property HtsC06x14Data() As HtsC06x14Data
            Get
                Return mHtsC06x14Data
            End Get
            Set(ByVal value As HtsC06x14Data)
                mHtsC06x14Data = value
            End Set
        End Property


        ''' <summary>
        ''' HtsC10Data is declared here, but HtsC10xHiSeizoData and HtsC10xSeizoData are declared
        ''' near the end. All three Dispose calls still run together, header, Seizo, then HiSeizo.
        ''' </summary>
        Private mHtsC10Data As HtsC10Data = New HtsC10Data()
        Public Property HtsC10Data() As HtsC10Data
            Get
                Return mHtsC10Data
            End Get
            Set(ByVal value As HtsC10Data)
                mHtsC10Data = value
            End Set
        End Property

        ''' <summary>
        ''' These two C20 details are declared JigyoshoMeisai first. FindDataset and Dispose both
        ''' take HtsC20MeisaiData first.
        ''' </summary>
        Private mHtsC20JigyoshoMeisaiData As HtsC20JigyoshoMeisaiData = New HtsC20JigyoshoMeisaiData()
        Public Property HtsC20JigyoshoMeisaiData() As HtsC20JigyoshoMeisaiData
            Get
                Return mHtsC20JigyoshoMeisaiData
            End Get
            Set(ByVal value As HtsC20JigyoshoMeisaiData)
                mHtsC20JigyoshoMeisaiData = value
            End Set
        End Property

        Private mHtsC20MeisaiData As HtsC20MeisaiData = New HtsC20MeisaiData()
        Public Property HtsC20MeisaiData() As HtsC20MeisaiData
            Get
                Return mHtsC20MeisaiData
            End Get
            Set(ByVal value As HtsC20MeisaiData)
                mHtsC20MeisaiData = value
            End Set
        End Property

        ''' <summary>
        ''' The C20x03 pair is declared here, but its Cases come after the HtsYoteiDofuken Cases in
        ''' FindDataset. Its Dispose calls come after the HtsYoteiDofuken calls as well.
        ''' </summary>
        Private mHtsC20x03Data As HtsC20x03Data = New HtsC20x03Data()
        Public Property HtsC20x03Data() As HtsC20x03Data
            Get
                Return mHtsC20x03Data
            End Get
            Set(ByVal value As HtsC20x03Data)
                mHtsC20x03Data = value
            End Set
        End Property

        Private mHtsC20x03MeisaiData As HtsC20x03MeisaiData = New HtsC20x03MeisaiData()
        Public Property HtsC20x03MeisaiData() As HtsC20x03MeisaiData
            Get
                Return mHtsC20x03MeisaiData
            End Get
            Set(ByVal value As HtsC20x03MeisaiData)
                mHtsC20x03MeisaiData = value
            End Set
        End Property

        ''' <summary>
        ''' HtsC22x02Data is declared here, and its detail HtsC22x02MeisaiData much later. Their
        ''' Dispose calls are adjacent, header first.
        ''' </summary>
        Private mHtsC22x02Data As HtsC22x02Data = New HtsC22x02Data()
        Public Property HtsC22x02Data() As HtsC22x02Data
            Get
                Return mHtsC22x02Data
            End Get
            Set(ByVal value As HtsC22x02Data)
                mHtsC22x02Data = value
            End Set
        End Property

        ''' <summary>
        ''' The HtsYoteiDofuken header uses an explicit field, while its Sono2 and Sono2Jiyo
        ''' datasets are auto-properties. All three are disposed in consecutive statements.
        ''' </summary>
        Private mHtsYoteiDofukenData As HtsYoteiDofukenData = New HtsYoteiDofukenData()
        Public Property HtsYoteiDofukenData() As HtsYoteiDofukenData
            Get
                Return mHtsYoteiDofukenData
            End Get
            Set(ByVal value As HtsYoteiDofukenData)
                mHtsYoteiDofukenData = value
            End Set
        End Property

        Public Property HtsYoteiDofukenSono2Data As HtsYoteiDofukenSono2Data = New HtsYoteiDofukenSono2Data()

        Public Property HtsYoteiDofukenSono2JiyoData As HtsYoteiDofukenSono2JiyoData = New HtsYoteiDofukenSono2JiyoData()

        Private mHtsY06x04x03Data As HtsY06x04x03Data = New HtsY06x04x03Data()
        Public Property HtsY06x04x03Data() As HtsY06x04x03Data
            Get
                Return mHtsY06x04x03Data
            End Get
            Set(ByVal value As HtsY06x04x03Data)
                mHtsY06x04x03Data = value
            End Set
        End Property

        ''' <summary>
        ''' The HtsZeiritsu datasets here are separate from the CmmZeiritsu datasets held in m_
        ''' fields near the end. Keys with the two prefixes never return each other's instances.
        ''' </summary>
        Private mHtsZeiritsuTodofukenData As HtsZeiritsuTodofukenData = New HtsZeiritsuTodofukenData()
        Public Property HtsZeiritsuTodofukenData() As HtsZeiritsuTodofukenData
            Get
                Return mHtsZeiritsuTodofukenData
            End Get
            Set(ByVal value As HtsZeiritsuTodofukenData)
                mHtsZeiritsuTodofukenData = value
            End Set
        End Property

        ''' <summary>
        ''' The key writes "ShiChoson" with a capital C. Under a Binary comparison,
        ''' "HtsZeiritsuShichosonData" matches no Case, and neither does the Cmm-style spelling
        ''' "Shikuchoson".
        ''' </summary>
        Private mHtsZeiritsuShiChosonData As HtsZeiritsuShiChosonData = New HtsZeiritsuShiChosonData()
        Public Property HtsZeiritsuShiChosonData() As HtsZeiritsuShiChosonData
            Get
                Return mHtsZeiritsuShiChosonData
            End Get
            Set(ByVal value As HtsZeiritsuShiChosonData)
                mHtsZeiritsuShiChosonData = value
            End Set
        End Property

        ''' <summary>
        ''' The list pairs are declared Jigyo, Noufu, Shityo. FindDataset and Dispose both take them
        ''' in the order Noufu, Jigyo, Shityo. Each pair is a header and detail reached by their own
        ''' keys.
        ''' </summary>
        Private mHtsJigyoListData As HtsJigyoListData = New HtsJigyoListData()
        Public Property HtsJigyoListData() As HtsJigyoListData
            Get
                Return mHtsJigyoListData
            End Get
            Set(ByVal value As HtsJigyoListData)
                mHtsJigyoListData = value
            End Set
        End Property

        Private mHtsJigyoListMeisaiData As HtsJigyoListMeisaiData = New HtsJigyoListMeisaiData()
        Public Property HtsJigyoListMeisaiData() As HtsJigyoListMeisaiData
            Get
                Return mHtsJigyoListMeisaiData
            End Get
            Set(ByVal value As HtsJigyoListMeisaiData)
                mHtsJigyoListMeisaiData = value
            End Set
        End Property

        Private mHtsNoufuListData As HtsNoufuListData = New HtsNoufuListData()
        Public Property HtsNoufuListData() As HtsNoufuListData
            Get
                Return mHtsNoufuListData
            End Get
            Set(ByVal value As HtsNoufuListData)
                mHtsNoufuListData = value
            End Set
        End Property

        Private mHtsNoufuListMeisaiData As HtsNoufuListMeisaiData = New HtsNoufuListMeisaiData()
        Public Property HtsNoufuListMeisaiData() As HtsNoufuListMeisaiData
            Get
                Return mHtsNoufuListMeisaiData
            End Get
            Set(ByVal value As HtsNoufuListMeisaiData)
                mHtsNoufuListMeisaiData = value
            End Set
        End Property

        Private mHtsShityoListData As HtsShityoListData = New HtsShityoListData()
        Public Property HtsShityoListData() As HtsShityoListData
            Get
                Return mHtsShityoListData
            End Get
            Set(ByVal value As HtsShityoListData)
                mHtsShityoListData = value
            End Set
        End Property

        Private mHtsShityoListMeisaiData As HtsShityoListMeisaiData = New HtsShityoListMeisaiData()
        Public Property HtsShityoListMeisaiData() As HtsShityoListMeisaiData
            Get
                Return mHtsShityoListMeisaiData
            End Get
            Set(ByVal value As HtsShityoListMeisaiData)
                mHtsShityoListMeisaiData = value
            End Set
        End Property

        ''' <summary>
        ''' HtsZeiritsuJigyoData and HtsZeiritsuJigyoGHData are disposed before
        ''' HtsZeiritsuShiChosonData and HtsZeiritsuTodofukenData, the reverse of how this part of
        ''' the class is declared.
        ''' </summary>
        Private mHtsZeiritsuJigyoData As HtsZeiritsuJigyoData = New HtsZeiritsuJigyoData()
        Public Property HtsZeiritsuJigyoData() As HtsZeiritsuJigyoData
            Get
                Return mHtsZeiritsuJigyoData
            End Get
            Set(ByVal value As HtsZeiritsuJigyoData)
                mHtsZeiritsuJigyoData = value
            End Set
        End Property

        ''' <summary>
        ''' The key ends in uppercase "GHData". Under a Binary comparison, "HtsZeiritsuJigyoGhData"
        ''' falls through to Return Nothing.
        ''' </summary>
        Private mHtsZeiritsuJigyoGHData As HtsZeiritsuJigyoGHData = New HtsZeiritsuJigyoGHData()
        Public Property HtsZeiritsuJigyoGHData() As HtsZeiritsuJigyoGHData
            Get
                Return mHtsZeiritsuJigyoGHData
            End Get
            Set(ByVal value As HtsZeiritsuJigyoGHData)
                mHtsZeiritsuJigyoGHData = value
            End Set
        End Property

        ''' <summary>
        ''' This header belongs with HtsB05x01fMeisaiData, far above. Its Case and Dispose call sit
        ''' with the B05 group, so an edit here must also be made in those two places.
        ''' </summary>
        Private mHtsB05x01fData As HtsB05x01fData = New HtsB05x01fData()
        Public Property HtsB05x01fData() As HtsB05x01fData
            Get
                Return mHtsB05x01fData
            End Get
            Set(ByVal value As HtsB05x01fData)
                mHtsB05x01fData = value
            End Set
        End Property

        ''' <summary>
        ''' The HiSeizo dataset is declared before Seizo. FindDataset and Dispose both take Seizo
        ''' first.
        ''' </summary>
        Private mHtsC10xHiSeizoData As HtsC10xHiSeizoData = New HtsC10xHiSeizoData()
        Public Property HtsC10xHiSeizoData() As HtsC10xHiSeizoData
            Get
                Return mHtsC10xHiSeizoData
            End Get
            Set(ByVal value As HtsC10xHiSeizoData)
                mHtsC10xHiSeizoData = value
            End Set
        End Property

        Private mHtsC10xSeizoData As HtsC10xSeizoData = New HtsC10xSeizoData()
        Public Property HtsC10xSeizoData() As HtsC10xSeizoData
            Get
                Return mHtsC10xSeizoData
            End Get
            Set(ByVal value As HtsC10xSeizoData)
                mHtsC10xSeizoData = value
            End Set
        End Property

        ''' <summary>
        ''' This detail's header, HtsC22x02Data, is declared far above. The two are matched only
        ''' through their keys and their adjacent Dispose calls.
        ''' </summary>
        Private mHtsC22x02MeisaiData As HtsC22x02MeisaiData = New HtsC22x02MeisaiData()
        Public Property HtsC22x02MeisaiData() As HtsC22x02MeisaiData
            Get
                Return mHtsC22x02MeisaiData
            End Get
            Set(ByVal value As HtsC22x02MeisaiData)
                mHtsC22x02MeisaiData = value
            End Set
        End Property

        ''' <summary>
        ''' The C07x02 family has eight datasets: header, Meisai, Sono1Meisai, Sono2Meisai, then the
        ''' x01 and x02 header-detail pairs. Declarations, Cases and Dispose calls all list them in
        ''' this order.
        ''' </summary>
        Private mHtsC07x02Data As HtsC07x02Data = New HtsC07x02Data()
        Public Property HtsC07x02Data() As HtsC07x02Data
            Get
                Return mHtsC07x02Data
            End Get
            Set(ByVal value As HtsC07x02Data)
                mHtsC07x02Data = value
            End Set
        End Property

        Private mHtsC07x02MeisaiData As HtsC07x02MeisaiData = New HtsC07x02MeisaiData()
        Public Property HtsC07x02MeisaiData() As HtsC07x02MeisaiData
            Get
                Return mHtsC07x02MeisaiData
            End Get
            Set(ByVal value As HtsC07x02MeisaiData)
                mHtsC07x02MeisaiData = value
            End Set
        End Property

        ''' <summary>
        ''' "HtsC07x02Sono1MeisaiData" and "HtsC07x02Sono2MeisaiData" differ by one digit and reach
        ''' different fields. Neither is related to HtsC06Sono2Data.
        ''' </summary>
        Private mHtsC07x02Sono1MeisaiData As HtsC07x02Sono1MeisaiData = New HtsC07x02Sono1MeisaiData()
        Public Property HtsC07x02Sono1MeisaiData() As HtsC07x02Sono1MeisaiData
            Get
                Return mHtsC07x02Sono1MeisaiData
            End Get
            Set(ByVal value As HtsC07x02Sono1MeisaiData)
                mHtsC07x02Sono1MeisaiData = value
            End Set
        End Property

        Private mHtsC07x02Sono2MeisaiData As HtsC07x02Sono2MeisaiData = New HtsC07x02Sono2MeisaiData()
        Public Property HtsC07x02Sono2MeisaiData() As HtsC07x02Sono2MeisaiData
            Get
                Return mHtsC07x02Sono2MeisaiData
            End Get
            Set(ByVal value As HtsC07x02Sono2MeisaiData)
                mHtsC07x02Sono2MeisaiData = value
            End Set
        End Property

        Private mHtsC07x02x01Data As HtsC07x02x01Data = New HtsC07x02x01Data()
        Public Property HtsC07x02x01Data() As HtsC07x02x01Data
            Get
                Return mHtsC07x02x01Data
            End Get
            Set(ByVal value As HtsC07x02x01Data)
                mHtsC07x02x01Data = value
            End Set
        End Property

        Private mHtsC07x02x01MeisaiData As HtsC07x02x01MeisaiData = New HtsC07x02x01MeisaiData()
        Public Property HtsC07x02x01MeisaiData() As HtsC07x02x01MeisaiData
            Get
                Return mHtsC07x02x01MeisaiData
            End Get
            Set(ByVal value As HtsC07x02x01MeisaiData)
                mHtsC07x02x01MeisaiData = value
            End Set
        End Property

        Private mHtsC07x02x02Data As HtsC07x02x02Data = New HtsC07x02x02Data()
        Public Property HtsC07x02x02Data() As HtsC07x02x02Data
            Get
                Return mHtsC07x02x02Data
            End Get
            Set(ByVal value As HtsC07x02x02Data)
                mHtsC07x02x02Data = value
            End Set
        End Property

        Private mHtsC07x02x02MeisaiData As HtsC07x02x02MeisaiData = New HtsC07x02x02MeisaiData()
        Public Property HtsC07x02x02MeisaiData() As HtsC07x02x02MeisaiData
            Get
                Return mHtsC07x02x02MeisaiData
            End Get
            Set(ByVal value As HtsC07x02x02MeisaiData)
                mHtsC07x02x02MeisaiData = value
            End Set
        End Property

        ''' <summary>
        ''' The C20x04 datasets are a detail followed by the x02 header and its detail. Their Cases
        ''' and Dispose calls follow the C20x03 pair.
        ''' </summary>
        Private mHtsC20x04MeisaiData As HtsC20x04MeisaiData = New HtsC20x04MeisaiData()
        Public Property HtsC20x04MeisaiData() As HtsC20x04MeisaiData
            Get
                Return mHtsC20x04MeisaiData
            End Get
            Set(ByVal value As HtsC20x04MeisaiData)
                mHtsC20x04MeisaiData = value
            End Set
        End Property

        Private mHtsC20x04x02Data As HtsC20x04x02Data = New HtsC20x04x02Data()
        Public Property HtsC20x04x02Data() As HtsC20x04x02Data
            Get
                Return mHtsC20x04x02Data
            End Get
            Set(ByVal value As HtsC20x04x02Data)
                mHtsC20x04x02Data = value
            End Set
        End Property

        Private mHtsC20x04x02MeisaiData As HtsC20x04x02MeisaiData = New HtsC20x04x02MeisaiData()
        Public Property HtsC20x04x02MeisaiData() As HtsC20x04x02MeisaiData
            Get
                Return mHtsC20x04x02MeisaiData
            End Get
            Set(ByVal value As HtsC20x04x02MeisaiData)
                mHtsC20x04x02MeisaiData = value
            End Set
        End Property

        '---------------------------2014バージョンアップによるプロパティー追加------------------
        Public Property HtsIryoHojinKeisanshoData As HtsIryoHojinKeisanshoData = New HtsIryoHojinKeisanshoData()
        '---------------------------------------------------------------------------------------


        '2015追加のCommonデータ
        Private m_CmmZeiritsuShiHojinData As CmmZeiritsuShiHojinData = New CmmZeiritsuShiHojinData()
        ''' <summary>
        ''' These m_-prefixed fields follow the same rules as the m-prefixed ones. FindDataset and
        ''' Dispose read the fields directly, which are the same instances the properties return.
        ''' </summary>
        Public Property CmmZeiritsuShiHojinData() As CmmZeiritsuShiHojinData
            Get
                Return m_CmmZeiritsuShiHojinData
            End Get
            Set(ByVal value As CmmZeiritsuShiHojinData)
                m_CmmZeiritsuShiHojinData = value
            End Set
        End Property

        ''' <summary>
        ''' Each m_ Cmm dataset from here to m_CmmKintoGuideInfoData is declared, looked up and
        ''' disposed in the same order. Comparing those three lists shows an entry missing from any
        ''' of them.
        ''' </summary>
        Private m_CmmZeiritsuShiKintoData As CmmZeiritsuShiKintoData = New CmmZeiritsuShiKintoData()
        Public Property CmmZeiritsuShiKintoData() As CmmZeiritsuShiKintoData
            Get
                Return m_CmmZeiritsuShiKintoData
            End Get
            Set(ByVal value As CmmZeiritsuShiKintoData)
                m_CmmZeiritsuShiKintoData = value
            End Set
        End Property

        Private m_CmmZeiritsuKenHojinData As CmmZeiritsuKenHojinData = New CmmZeiritsuKenHojinData()
        Public Property CmmZeiritsuKenHojinData() As CmmZeiritsuKenHojinData
            Get
                Return m_CmmZeiritsuKenHojinData
            End Get
            Set(ByVal value As CmmZeiritsuKenHojinData)
                m_CmmZeiritsuKenHojinData = value
            End Set
        End Property

        Private m_CmmZeiritsuKenKintoData As CmmZeiritsuKenKintoData = New CmmZeiritsuKenKintoData()
        Public Property CmmZeiritsuKenKintoData() As CmmZeiritsuKenKintoData
            Get
                Return m_CmmZeiritsuKenKintoData
            End Get
            Set(ByVal value As CmmZeiritsuKenKintoData)
                m_CmmZeiritsuKenKintoData = value
            End Set
        End Property

        ''' <summary>
        ''' The key is "CmmZeiritsuTokubetsukuKintoData", with "Tokubetsuku" in full. Any shorter
        ''' spelling matches no Case.
        ''' </summary>
        Private m_CmmZeiritsuTokubetsukuKintoData As CmmZeiritsuTokubetsukuKintoData = New CmmZeiritsuTokubetsukuKintoData()
        Public Property CmmZeiritsuTokubetsukuKintoData() As CmmZeiritsuTokubetsukuKintoData
            Get
                Return m_CmmZeiritsuTokubetsukuKintoData
            End Get
            Set(ByVal value As CmmZeiritsuTokubetsukuKintoData)
                m_CmmZeiritsuTokubetsukuKintoData = value
            End Set
        End Property

        ''' <summary>
        ''' CmmZeiritsuGaikeiGaiData and CmmZeiritsuGaikeiData share a prefix but are matched as
        ''' whole strings. "CmmZeiritsuGaikeiData" returns only the second, and
        ''' "CmmZeiritsuGaikeiGaiData" only the first.
        ''' </summary>
        Private m_CmmZeiritsuGaikeiGaiData As CmmZeiritsuGaikeiGaiData = New CmmZeiritsuGaikeiGaiData()
        Public Property CmmZeiritsuGaikeiGaiData() As CmmZeiritsuGaikeiGaiData
            Get
                Return m_CmmZeiritsuGaikeiGaiData
            End Get
            Set(ByVal value As CmmZeiritsuGaikeiGaiData)
                m_CmmZeiritsuGaikeiGaiData = value
            End Set
        End Property

        Private m_CmmZeiritsuGaikeiData As CmmZeiritsuGaikeiData = New CmmZeiritsuGaikeiData()
        Public Property CmmZeiritsuGaikeiData() As CmmZeiritsuGaikeiData
            Get
                Return m_CmmZeiritsuGaikeiData
            End Get
            Set(ByVal value As CmmZeiritsuGaikeiData)
                m_CmmZeiritsuGaikeiData = value
            End Set
        End Property

        ''' <summary>
        ''' CmmKintoGuideInfoData is separate from CmmKomokuGuideData and HtsKomokuGuideData. Its
        ''' Dispose call is the second-to-last statement in Dispose.
        ''' </summary>
        Private m_CmmKintoGuideInfoData As CmmKintoGuideInfoData = New CmmKintoGuideInfoData()
        Public Property CmmKintoGuideInfoData() As CmmKintoGuideInfoData
            Get
                Return m_CmmKintoGuideInfoData
            End Get
            Set(ByVal value As CmmKintoGuideInfoData)
                m_CmmKintoGuideInfoData = value
            End Set
        End Property

        '2015追加のHtsデータ
        Private m_HtsFukinitsuTaishoInfoData As HtsFukinitsuTaishoInfoData = New HtsFukinitsuTaishoInfoData()
        ''' <summary>
        ''' The same rules apply as for the fields above. This field is looked up by
        ''' "HtsFukinitsuTaishoInfoData" and disposed last in Dispose.
        ''' </summary>
        Public Property HtsFukinitsuTaishoInfoData() As HtsFukinitsuTaishoInfoData
            Get
                Return m_HtsFukinitsuTaishoInfoData
            End Get
            Set(ByVal value As HtsFukinitsuTaishoInfoData)
                m_HtsFukinitsuTaishoInfoData = value
            End Set
        End Property
        '_________________

        Public Function FindDataset(ByVal TypeDataSetId As String) As DataSet
            ' Maps a dataset type name to the instance held at the time of the call. Keys are the
            ' type names, which match the property names for every entry except HtsB10x08xData. A
            ' name with no Case, an empty string, or Nothing returns Nothing, so callers must test
            ' the result. A later assignment through a property is not seen through a reference
            ' this method has already returned. The order of the Cases does not affect the result.
            Select Case TypeDataSetId
                ' Each Case compares the whole argument under the Option Compare setting in
                ' effect, and only the first match runs. Under the default Binary setting,
                ' "cmmbankdata" or " CmmBankData" with a leading space matches nothing and falls
                ' through to Return Nothing, since no trimming or case folding is done.
                Case "CmmBankData"
                    Return mCmmBankData
                Case "CmmCommonVersionCheckListData"
                    Return mCmmCommonVersionCheckListData
                Case "CmmHomukyokuData"
                    Return mCmmHomukyokuData
                Case "CmmJimushoInfoData"
                    Return mCmmJimushoInfoData
                Case "CmmKomokuGuideData"
                    Return mCmmKomokuGuideData
                Case "CmmKomonsakiBankData"
                    Return mCmmKomonsakiBankData
                Case "CmmKomonsakiBumonInfoData"
                    Return mCmmKomonsakiBumonInfoData
                Case "CmmKomonsakiEigyoSeisekiData"
                    Return mCmmKomonsakiEigyoSeisekiData
                Case "CmmKomonsakiHenkoInfoData"
                    Return mCmmKomonsakiHenkoInfoData
                Case "CmmKomonsakiInfoData"
                    Return mCmmKomonsakiInfoData
                Case "CmmKomonsakiJigyoshoInfoData"
                    Return mCmmKomonsakiJigyoshoInfoData
                Case "CmmKomonsakiKabunushiDozokuData"
                    Return mCmmKomonsakiKabunushiDozokuData
                Case "CmmKomonsakiKeiriTantoshaData"
                    Return mCmmKomonsakiKeiriTantoshaData
                Case "CmmKomonsakiNozeishaKazokuData"
                    Return mCmmKomonsakiNozeishaKazokuData
                Case "CmmKomonsakiShohizeiTodokeInfoData"
                    Return mCmmKomonsakiShohizeiTodokeInfoData
                Case "CmmKomonsakiShoriKbnData"
                    Return mCmmKomonsakiShoriKbnData
                Case "CmmKomonsakiSoshikizuInfoData"
                    Return mCmmKomonsakiSoshikizuInfoData
                Case "CmmKomonsakiYakuinInfoData"
                    Return mCmmKomonsakiYakuinInfoData
                Case "CmmKomonsakiZeimuDairiData"
                    Return mCmmKomonsakiZeimuDairiData
                Case "CmmKomonsakiZeiShinkokuInfoData"
                    Return mCmmKomonsakiZeiShinkokuInfoData
                Case "CmmKoshoninYakubaData"
                    Return mCmmKoshoninYakubaData
                Case "CmmMylinkData"
                    Return mCmmMylinkData
                Case "CmmMylinkDefaultInfoData"
                    Return mCmmMylinkDefaultInfoData
                Case "CmmShakaihokenJimushoData"
                    Return mCmmShakaihokenJimushoData
                Case "CmmShikuchosonCodeData"
                    Return mCmmShikuchosonCodeData
                Case "CmmShikuchosonYakubaData"
                    Return mCmmShikuchosonYakubaData
                Case "CmmShokuinInfoData"
                    Return mCmmShokuinInfoData
                Case "CmmTodofukenCodeData"
                    Return mCmmTodofukenCodeData
                Case "CmmTodofukenZeiJimushoData"
                    Return mCmmTodofukenZeiJimushoData
                Case "CmmZaimuInyoKomonsakiData"
                    Return mCmmZaimuInyoKomonsakiData
                Case "CmmZeimushoData"
                    Return mCmmZeimushoData
                Case "CmmZeirishiInfoData"
                    Return mCmmZeirishiInfoData
                Case "CmmZipCodeData"
                    Return mCmmZipCodeData
                ' Here the Hts keys begin. Explicit-field datasets are returned from their m
                ' fields, while auto-property datasets are returned through their properties.
                ' Either way the caller gets the instance held at the moment of the call.
                Case "HtsBasicInfoData"
                    Return mHtsBasicInfoData
                Case "HtsInyoKamokuData"
                    Return mHtsInyoKamokuData
                Case "HtsBeppyoRelationData"
                    Return mHtsBeppyoRelationData
                Case "HtsBeppyoAutoTenkiData"
                    Return mHtsBeppyoAutoTenkiData
                Case "HtsJigyoshoInfoData"
                    Return mHtsJigyoshoInfoData
                Case "HtsKomokuGuideData"
                    Return mHtsKomokuGuideData
                Case "HtsB010CommonData"
                    Return mHtsB010CommonData
                ' Reads the auto-property, which returns the same instance Dispose later disposes.
                Case "HtsB01Data"
                    Return HtsB01Data
                ' The B02 header Case comes before its detail, the reverse of declaration order.
                ' Select Case stops at the single exact match, so the order of these lines cannot
                ' change which dataset is returned.
                Case "HtsB02Data"
                    Return mHtsB02Data
                Case "HtsB02MeisaiData"
                    Return mHtsB02MeisaiData
                Case "HtsB03x01Data"
                    Return mHtsB03x01Data
                Case "HtsB04Data"
                    Return mHtsB04Data
                Case "HtsB04GenzanMeisaiData"
                    Return mHtsB04GenzanMeisaiData
                Case "HtsB04KasanMeisaiData"
                    Return mHtsB04KasanMeisaiData
                Case "HtsB05x01Data"
                    Return mHtsB05x01Data
                Case "HtsB05x01MeisaiData"
                    Return mHtsB05x01MeisaiData
                ' This entry sits beside the other B05x01 keys, although its field is declared
                ' near the end of the class. Only the key string matters here, not the position.
                Case "HtsB05x01fData"
                    Return mHtsB05x01fData
                Case "HtsB05x01fMeisaiData"
                    Return mHtsB05x01fMeisaiData
                Case "HtsB05x02Data"
                    Return mHtsB05x02Data
                ' The four B06x01 keys share the "HtsB06x01" prefix, so only the suffix tells them
                ' apart. "HtsB06x01Data" returns the header and never one of the details.
                Case "HtsB06x01Data"
                    Return mHtsB06x01Data
                Case "HtsB06x01KambenMeisaiData"
                    Return mHtsB06x01KambenMeisaiData
                Case "HtsB06x01KobetsuMeisaiData"
                    Return mHtsB06x01KobetsuMeisaiData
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
                    Return mHtsB06x04MeisaiData
                ' From here to HtsChokaKoseigakuMeisaiData every Case reads an auto-property. Its
                ' compiler-made backing field is private, so these Cases and the matching Dispose
                ' lines must keep using the property names.
                Case "HtsB06x07Data"
                    Return HtsB06x07Data
                Case "HtsB06x09Data"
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
                ' The key starts with a capital H, matching the property name. The type itself is
                ' written with a lowercase h.
                Case "HtsTokubetsuKojoMeisaiData"
                    Return HtsTokubetsuKojoMeisaiData
                Case "HtsChokaKoseigakuMeisaiData"
                    Return HtsChokaKoseigakuMeisaiData
                ' Back to explicit fields. The B07x01 Cases return mHtsB07x01Data and
                ' mHtsB07x01MeisaiData directly, while the B07x03 and B07x04 Cases after them read
                ' auto-properties.
                Case "HtsB07x01Data"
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
                ' The key is the type name "HtsB10x08Data", but the value comes from the property
                ' HtsB10x08xData. Passing "HtsB10x08xData" reaches no Case and returns Nothing.
                Case "HtsB10x08Data"
                    Return HtsB10x08xData
                ' The detail key matches its property name. Only the header Case above uses a key
                ' different from its property.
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
                ' The B14x06 pair and HtsB14x09Data are read through their auto-properties, placed
                ' between the explicit-field B14x02 and B15 Cases.
                Case "HtsB14x06Data"
                    Return HtsB14x06Data
                Case "HtsB14x06MeisaiData"
                    Return HtsB14x06MeisaiData
                Case "HtsB14x09Data"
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
                Case "HtsB16x04Data"
                    Return mHtsB16x04Data
                Case "HtsB16x04MeisaiData"
                    Return mHtsB16x04MeisaiData
                Case "HtsB16x06Data"
                    Return mHtsB16x06Data
                ' Ichiji is checked before Kinto here, the reverse of their declaration order.
                ' Both keys are whole strings and cannot overlap.
                Case "HtsB16x06IchijiMeisaiData"
                    Return mHtsB16x06IchijiMeisaiData
                Case "HtsB16x06KintoMeisaiData"
                    Return mHtsB16x06KintoMeisaiData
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
                ' The nine Saigai Cases read auto-properties in declaration order. Each returns
                ' only its own dataset, so a caller that needs both the common data and a detail
                ' must call FindDataset twice.
                Case "HtsSaigaiKampuSeikyuCommonData"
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
                    Return HtsSaigaiEkikinMeisaiData
                Case "HtsChihoBasicInfoData"
                    Return mHtsChihoBasicInfoData
                Case "HtsC06Data"
                    Return mHtsC06Data
                Case "HtsC06Sono2Data"
                    Return HtsC06Sono2Data
                Case "HtsC06x02x05Data"
                    Return HtsC06x02x05Data
                Case "HtsC06x02x05MeisaiData"
                    Return HtsC06x02x05MeisaiData
                Case "HtsC06x04x03Data"
                    Return mHtsC06x04x03Data
                Case "HtsC06x05Data"
                    Return mHtsC06x05Data
                ' The C06x05x02 subtree keys run from "HtsC06x05x02Data" to
                ' "HtsC06x05x02x04ZenkiMeisaiData". Every segment has to be present in the
                ' argument, since Select Case does no partial matching.
                Case "HtsC06x05x02Data"
                    Return mHtsC06x05x02Data
                Case "HtsC06x05x02x02Data"
                    Return mHtsC06x05x02x02Data
                Case "HtsC06x05x02x03Data"
                    Return mHtsC06x05x02x03Data
                Case "HtsC06x05x02x04Data"
                    Return mHtsC06x05x02x04Data
                Case "HtsC06x05x02x04ToukiMeisaiData"
                    Return mHtsC06x05x02x04ToukiMeisaiData
                Case "HtsC06x05x02x04ZenkiMeisaiData"
                    Return mHtsC06x05x02x04ZenkiMeisaiData
                Case "HtsC06x05x03Data"
                    Return mHtsC06x05x03Data
                ' Here HtsC06x05x03x02Data is checked before HtsC06x05x03MeisaiData, unlike the
                ' Dispose order. Cases with different strings cannot match the same argument, so
                ' the result is unaffected.
                Case "HtsC06x05x03x02Data"
                    Return mHtsC06x05x03x02Data
                Case "HtsC06x05x03MeisaiData"
                    Return mHtsC06x05x03MeisaiData
                Case "HtsC06x05x03x02HakenMeisaiData"
                    Return mHtsC06x05x03x02HakenMeisaiData
                Case "HtsC06x05x03x02HihakenMeisaiData"
                    Return mHtsC06x05x03x02HihakenMeisaiData
                Case "HtsC06x05x04Data"
                    Return mHtsC06x05x04Data
                Case "HtsC06x05x04ShiharaiMeisaiData"
                    Return mHtsC06x05x04ShiharaiMeisaiData
                Case "HtsC06x05x04UketoriMeisaiData"
                    Return mHtsC06x05x04UketoriMeisaiData
                Case "HtsC06x05x05Data"
                    Return mHtsC06x05x05Data
                Case "HtsC06x05x05ShiharaiMeisaiData"
                    Return mHtsC06x05x05ShiharaiMeisaiData
                Case "HtsC06x05x05UketoriMeisaiData"
                    Return mHtsC06x05x05UketoriMeisaiData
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
                ' HtsC10Data and its Seizo and HiSeizo datasets are checked together, although two
                ' of their fields are declared near the end of the class.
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
                ' The HtsYoteiDofuken header comes from its m field, while the Sono2 and Sono2Jiyo
                ' Cases read auto-properties. All three keys start with "HtsYoteiDofuken", so the
                ' full suffix has to be given.
                Case "HtsYoteiDofukenData"
                    Return mHtsYoteiDofukenData
                Case "HtsYoteiDofukenSono2Data"
                    Return HtsYoteiDofukenSono2Data
                Case "HtsYoteiDofukenSono2JiyoData"
                    Return HtsYoteiDofukenSono2JiyoData
                ' The C20x03 and C20x04 Cases come after the Yotei Cases, not next to the C20
                ' details above. Their position does not change any lookup result.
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
                ' HtsIryoHojinKeisanshoData is read through its auto-property. It is the only
                ' dataset declared in that part of the class.
                Case "HtsIryoHojinKeisanshoData"
                    Return HtsIryoHojinKeisanshoData
                Case "HtsY06x04x03Data"
                    Return mHtsY06x04x03Data
                Case "HtsZeiritsuTodofukenData"
                    Return mHtsZeiritsuTodofukenData
                Case "HtsZeiritsuShiChosonData"
                    Return mHtsZeiritsuShiChosonData
                Case "HtsZeiritsuJigyoData"
                    Return mHtsZeiritsuJigyoData
                Case "HtsZeiritsuJigyoGHData"
                    Return mHtsZeiritsuJigyoGHData
                ' The list pairs are checked in the order Noufu, Jigyo, Shityo. Each header key
                ' differs from its detail key only by "Meisai" before "Data".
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
                Case "HtsTekiyogakuMeisaiKyotsuData"
                    Return mHtsTekiyogakuMeisaiKyotsuData
                Case "HtsTekiyogakuMeisaiMeisaiData"
                    Return mHtsTekiyogakuMeisaiMeisaiData
                ' The m_ Cases read the m_ fields directly. Those are the fields the matching
                ' properties wrap, so a value assigned through a property is what these Cases
                ' return.
                Case "CmmZeiritsuShiHojinData"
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
                ' This is the last Case. A new dataset's key has to be added somewhere in this
                ' Select Case, and any position works, because no two keys are the same string.
                Case "HtsFukinitsuTaishoInfoData"
                    Return m_HtsFukinitsuTaishoInfoData
            End Select
            ' Reached for any name without a Case, including a dataset that has a property but was
            ' never given a Case here.
            Return Nothing
        End Function

        ''' <summary>
        ''' Disposes every dataset this object holds, one call at a time with no guard. Every
        ''' property must be non-Nothing here, and an exception from one call leaves the datasets
        ''' after it undisposed. The fields are not cleared, so the properties and FindDataset keep
        ''' returning the disposed instances afterwards. A dataset replaced earlier through a setter
        ''' is not reached here.
        ''' </summary>
        Public Overloads Sub Dispose() Implements System.IDisposable.Dispose
            ' Disposes whichever instance the field holds now. If it was reassigned, the original
            ' instance is disposed only by whoever replaced it.
            mCmmBankData.Dispose()

            ' For the Cmm block, the order of these calls matches the declarations one to one. A
            ' new Cmm dataset's call can go in the same position as its field declaration.
            mCmmCommonVersionCheckListData.Dispose()

            mCmmHomukyokuData.Dispose()

            mCmmJimushoInfoData.Dispose()

            mCmmKomokuGuideData.Dispose()

            mCmmKomonsakiBankData.Dispose()

            mCmmKomonsakiBumonInfoData.Dispose()

            mCmmKomonsakiEigyoSeisekiData.Dispose()

            mCmmKomonsakiHenkoInfoData.Dispose()

            mCmmKomonsakiInfoData.Dispose()

            mCmmKomonsakiJigyoshoInfoData.Dispose()

            mCmmKomonsakiKabunushiDozokuData.Dispose()

            mCmmKomonsakiKeiriTantoshaData.Dispose()

            mCmmKomonsakiNozeishaKazokuData.Dispose()

            mCmmKomonsakiShohizeiTodokeInfoData.Dispose()

            mCmmKomonsakiShoriKbnData.Dispose()

            mCmmKomonsakiSoshikizuInfoData.Dispose()

            mCmmKomonsakiYakuinInfoData.Dispose()

            mCmmKomonsakiZeimuDairiData.Dispose()

            mCmmKomonsakiZeiShinkokuInfoData.Dispose()

            mCmmKoshoninYakubaData.Dispose()

            mCmmMylinkData.Dispose()

            mCmmMylinkDefaultInfoData.Dispose()

            mCmmShakaihokenJimushoData.Dispose()

            mCmmShikuchosonCodeData.Dispose()

            mCmmShikuchosonYakubaData.Dispose()

            mCmmShokuinInfoData.Dispose()

            mCmmTodofukenCodeData.Dispose()

            mCmmTodofukenZeiJimushoData.Dispose()

            mCmmZaimuInyoKomonsakiData.Dispose()

            mCmmZeimushoData.Dispose()

            mCmmZeirishiInfoData.Dispose()

            mCmmZipCodeData.Dispose()

            ' Here the Hts block begins, in the same order as the Hts Cases in FindDataset up to
            ' HtsB010CommonData.
            mHtsBasicInfoData.Dispose()

            mHtsInyoKamokuData.Dispose()

            mHtsBeppyoRelationData.Dispose()

            mHtsBeppyoAutoTenkiData.Dispose()

            mHtsJigyoshoInfoData.Dispose()

            mHtsKomokuGuideData.Dispose()

            mHtsB010CommonData.Dispose()

            ' Goes through the auto-property, so this disposes the instance currently assigned to
            ' HtsB01Data.
            HtsB01Data.Dispose()

            ' Header before detail, as in FindDataset. Each statement disposes only the dataset
            ' named in it.
            mHtsB02Data.Dispose()

            mHtsB02MeisaiData.Dispose()

            mHtsB03x01Data.Dispose()

            mHtsB04Data.Dispose()

            mHtsB04GenzanMeisaiData.Dispose()

            mHtsB04KasanMeisaiData.Dispose()

            ' The B05x01 pair is followed by the B05x01f pair. The field mHtsB05x01fData is
            ' declared near the end of the class but is disposed here, next to its detail.
            mHtsB05x01Data.Dispose()

            mHtsB05x01MeisaiData.Dispose()

            mHtsB05x01fData.Dispose()

            mHtsB05x01fMeisaiData.Dispose()

            mHtsB05x02Data.Dispose()

            ' The B06x01 header is disposed first, then Kamben, Kobetsu and Other. If the header's
            ' call throws, none of its three details is disposed.
            mHtsB06x01Data.Dispose()

            mHtsB06x01KambenMeisaiData.Dispose()

            mHtsB06x01KobetsuMeisaiData.Dispose()

            mHtsB06x01OtherMeisaiData.Dispose()

            mHtsB06x02Data.Dispose()

            mHtsB06x02KasanMeisaiData.Dispose()

            mHtsB06x02GenzanMeisaiData.Dispose()

            mHtsB06x02x02Data.Dispose()

            ' The four B06x03 datasets are disposed in declaration order, then the B06x04 pair,
            ' and after that the auto-property B06 datasets.
            mHtsB06x03Data.Dispose()

            mHtsB06x03MeisaiData.Dispose()

            mHtsB06x03fx01Data.Dispose()

            mHtsB06x03fx01MeisaiData.Dispose()

            mHtsB06x04Data.Dispose()

            mHtsB06x04MeisaiData.Dispose()

            ' The auto-property datasets are disposed through their properties. A property set to
            ' Nothing throws at its own line.
            HtsB06x07Data.Dispose()
            HtsB06x09Data.Dispose()

            HtsB06x10Data.Dispose()

            ' The B06x11 header and its two details are disposed in consecutive statements, even
            ' though the details are separate instances with their own keys.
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

            ' Reached through the property written with a capital H, HtsTokubetsuKojoMeisaiData.
            ' Its type name's lowercase h does not affect this call.
            HtsTokubetsuKojoMeisaiData.Dispose()

            HtsChokaKoseigakuMeisaiData.Dispose()

            ' The B07x01 pair is disposed through its fields, the B07x03 and B07x04 pairs after it
            ' through their auto-properties.
            mHtsB07x01Data.Dispose()

            mHtsB07x01MeisaiData.Dispose()

            HtsB07x03Data.Dispose()
            HtsB07x03MeisaiData.Dispose()

            HtsB07x04Data.Dispose()
            HtsB07x04MeisaiData.Dispose()


            ' The B08x01 header comes before its four details, Renketsu, Kankei, Other and
            ' Hishihai, in declaration order.
            mHtsB08x01Data.Dispose()

            mHtsB08x01RenketsuMeisaiData.Dispose()

            mHtsB08x01KankeiMeisaiData.Dispose()

            mHtsB08x01OtherMeisaiData.Dispose()

            mHtsB08x01HishihaiMeisaiData.Dispose()

            ' Disposed through the property name HtsB10x08xData, the same instance FindDataset
            ' returns for "HtsB10x08Data".
            HtsB10x08xData.Dispose()
            HtsB10x08MeisaiData.Dispose()

            ' The B11 datasets are disposed in declaration order, ending with HtsB11x02Data before
            ' the B14 group.
            mHtsB11x01Data.Dispose()

            mHtsB11x01MeisaiData.Dispose()

            mHtsB11x01x02Data.Dispose()

            mHtsB11x01x02MeisaiData.Dispose()

            mHtsB11x02Data.Dispose()

            mHtsB14x02Data.Dispose()

            mHtsB14x02MeisaiData.Dispose()

            ' The auto-property B14 datasets are disposed between the explicit-field B14x02 pair
            ' and HtsB15Data.
            HtsB14x06Data.Dispose()
            HtsB14x06MeisaiData.Dispose()
            HtsB14x09Data.Dispose()
            mHtsB15Data.Dispose()

            mHtsB15MeisaiData.Dispose()

            mHtsB16x01Data.Dispose()

            mHtsB16x01MeisaiData.Dispose()

            mHtsB16x02Data.Dispose()

            mHtsB16x02MeisaiData.Dispose()

            mHtsB16x04Data.Dispose()

            mHtsB16x04MeisaiData.Dispose()

            ' The B16x06 header and both of its detail datasets are disposed together. Each is a
            ' separate instance, so each needs its own call.
            mHtsB16x06Data.Dispose()
            mHtsB16x06IchijiMeisaiData.Dispose()
            mHtsB16x06KintoMeisaiData.Dispose()

            ' B16x07, B16x08 and B16x10 follow in declaration order, ending the B16 group before
            ' HtsKampuSeikyushoData.
            mHtsB16x07Data.Dispose()

            mHtsB16x07MeisaiData.Dispose()

            mHtsB16x08Data.Dispose()

            mHtsB16x10Data.Dispose()

            mHtsB16x10MeisaiData.Dispose()

            mHtsKampuSeikyushoData.Dispose()

            ' The nine Saigai datasets are disposed in declaration order through their
            ' auto-properties. The common dataset goes first, but it is disposed the same way as
            ' the others.
            HtsSaigaiKampuSeikyuCommonData.Dispose()
            HtsSaigaiKampuSeikyuData.Dispose()
            HtsSaigaiKessonData.Dispose()
            HtsSaigaiSonkinData.Dispose()
            HtsSaigaiSonkinMeisaiData.Dispose()
            HtsSaigaiSonshitsuData.Dispose()
            HtsSaigaiSonshitsuMeisaiData.Dispose()
            HtsSaigaiEkikinData.Dispose()
            HtsSaigaiEkikinMeisaiData.Dispose()

            ' The Tekiyogaku pair is disposed right after the Saigai datasets. In FindDataset its
            ' Cases sit much later.
            mHtsTekiyogakuMeisaiKyotsuData.Dispose()

            mHtsTekiyogakuMeisaiMeisaiData.Dispose()

            mHtsChihoBasicInfoData.Dispose()

            ' HtsC06Data goes through its m field, while HtsC06Sono2Data on the next call goes
            ' through its auto-property.
            mHtsC06Data.Dispose()

            HtsC06Sono2Data.Dispose()

            HtsC06x02x05Data.Dispose()
            HtsC06x02x05MeisaiData.Dispose()

            mHtsC06x04x03Data.Dispose()

            ' Here the C06x05 subtree begins, disposed level by level: x02 and its children, then
            ' x03, x04, x05, and finally HtsC06x05x06x03Data.
            mHtsC06x05Data.Dispose()

            mHtsC06x05x02Data.Dispose()

            mHtsC06x05x02x02Data.Dispose()

            mHtsC06x05x02x03Data.Dispose()

            mHtsC06x05x02x04Data.Dispose()

            ' Touki is disposed before Zenki, matching FindDataset. Both come after their header
            ' mHtsC06x05x02x04Data.
            mHtsC06x05x02x04ToukiMeisaiData.Dispose()

            mHtsC06x05x02x04ZenkiMeisaiData.Dispose()

            mHtsC06x05x03Data.Dispose()

            mHtsC06x05x03MeisaiData.Dispose()

            ' The x03x02 header and its Haken and Hihaken details are disposed after the x03
            ' Meisai call, which differs from the order of their Cases in FindDataset.
            mHtsC06x05x03x02Data.Dispose()
            mHtsC06x05x03x02HakenMeisaiData.Dispose()
            mHtsC06x05x03x02HihakenMeisaiData.Dispose()

            mHtsC06x05x04Data.Dispose()

            mHtsC06x05x04ShiharaiMeisaiData.Dispose()

            mHtsC06x05x04UketoriMeisaiData.Dispose()

            ' The C06x05x05 group is disposed in the same shape as C06x05x04: header, Shiharai,
            ' then Uketori.
            mHtsC06x05x05Data.Dispose()

            mHtsC06x05x05ShiharaiMeisaiData.Dispose()

            mHtsC06x05x05UketoriMeisaiData.Dispose()

            HtsC06x05x06x03Data.Dispose()

            ' The C06x06 header and its Shunyu and Kojo details are disposed through their
            ' auto-properties in declaration order.
            HtsC06x06Data.Dispose()
            HtsC06x06ShunyuMeisaiData.Dispose()
            HtsC06x06KojoMeisaiData.Dispose()

            mHtsC06x09Data.Dispose()

            mHtsC06x09MeisaiData.Dispose()

            HtsC06x11Data.Dispose()
            HtsC06x11MeisaiData.Dispose()

            mHtsC06x14Data.Dispose()


            ' The C07x02 family is disposed here, after C06x14 and before C10, although its fields
            ' are declared near the end of the class.
            mHtsC07x02Data.Dispose()

            mHtsC07x02MeisaiData.Dispose()

            mHtsC07x02Sono1MeisaiData.Dispose()

            mHtsC07x02Sono2MeisaiData.Dispose()

            mHtsC07x02x01Data.Dispose()

            mHtsC07x02x01MeisaiData.Dispose()

            mHtsC07x02x02Data.Dispose()

            mHtsC07x02x02MeisaiData.Dispose()

            ' HtsC10Data goes first, then Seizo, then HiSeizo. The last two fields are declared
            ' near the end of the class.
            mHtsC10Data.Dispose()

            mHtsC10xSeizoData.Dispose()

            mHtsC10xHiSeizoData.Dispose()

            ' The C20 details come before the C22x02 pair, and C20x03 and C20x04 are disposed
            ' later, after the Yotei datasets.
            mHtsC20MeisaiData.Dispose()

            mHtsC20JigyoshoMeisaiData.Dispose()

            ' The C22x02 header and detail are disposed one after the other, even though their
            ' fields are declared far apart.
            mHtsC22x02Data.Dispose()

            mHtsC22x02MeisaiData.Dispose()

            ' The Yotei header is disposed through its m field, and the Sono2 and Sono2Jiyo
            ' datasets through their auto-properties on the next two lines.
            mHtsYoteiDofukenData.Dispose()
            HtsYoteiDofukenSono2Data.Dispose()
            HtsYoteiDofukenSono2JiyoData.Dispose()

            ' The C20x03 pair and then the three C20x04 datasets are disposed here, the same place
            ' their Cases take in FindDataset.
            mHtsC20x03Data.Dispose()

            mHtsC20x03MeisaiData.Dispose()

            mHtsC20x04MeisaiData.Dispose()

            mHtsC20x04x02Data.Dispose()

            mHtsC20x04x02MeisaiData.Dispose()

            ' The only dataset in that part of the class is disposed through its auto-property,
            ' between the C20x04 datasets and HtsY06x04x03Data.
            HtsIryoHojinKeisanshoData.Dispose()

            mHtsY06x04x03Data.Dispose()

            mHtsZeiritsuJigyoData.Dispose()
            mHtsZeiritsuJigyoGHData.Dispose()

            mHtsZeiritsuShiChosonData.Dispose()

            mHtsZeiritsuTodofukenData.Dispose()

            ' The list pairs are disposed Noufu, Jigyo, Shityo, matching the FindDataset order,
            ' not the declaration order.
            mHtsNoufuListData.Dispose()

            mHtsNoufuListMeisaiData.Dispose()

            mHtsJigyoListData.Dispose()

            mHtsJigyoListMeisaiData.Dispose()

            mHtsShityoListData.Dispose()

            mHtsShityoListMeisaiData.Dispose()


            ' These datasets are disposed through their m_ fields, the same instances their
            ' properties and FindDataset return.
            m_CmmZeiritsuShiHojinData.Dispose()
            m_CmmZeiritsuShiKintoData.Dispose()
            m_CmmZeiritsuKenHojinData.Dispose()
            m_CmmZeiritsuKenKintoData.Dispose()
            m_CmmZeiritsuTokubetsukuKintoData.Dispose()
            m_CmmZeiritsuGaikeiGaiData.Dispose()
            m_CmmZeiritsuGaikeiData.Dispose()
            m_CmmKintoGuideInfoData.Dispose()
            ' This is the last call. When it returns, every field still holds its reference, now
            ' to a disposed dataset. Reading a property or calling FindDataset after this point
            ' returns those same instances.
            m_HtsFukinitsuTaishoInfoData.Dispose()

        End Sub

    End Class

End Namespace
