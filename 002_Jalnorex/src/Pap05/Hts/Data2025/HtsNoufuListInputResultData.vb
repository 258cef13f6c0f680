Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Common2.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Holds every data set the tax-payment list input screen uses, each created empty when this
    ''' object is built. A set can be reached three ways: through its property, through FindDataset
    ''' by name, and through Dispose. Adding a set means adding it to all three. Otherwise
    ''' FindDataset returns Nothing for it, or Dispose leaves it open.
    ''' </summary>
    <ClassVersionAttribute("11.4.3")> _
    Public Class HtsNoufuListInputResultData
        Inherits ResultData

        '============================================================================================
        '*  取得データ
        '============================================================================================
        Private m_CmmKomonsakiInfoData As New CmmKomonsakiInfoData
        ''' <summary>
        ''' Each m_ field is created with New when the object is constructed. So every property
        ''' returns an empty set, not Nothing, until a setter replaces it.
        ''' </summary>
        Private m_HtsBasicInfoData As New HtsBasicInfoData
        Private m_HtsInyoKamokuData As New HtsInyoKamokuData
        Private m_HtsBeppyoRelationData As New HtsBeppyoRelationData
        Private m_HtsBeppyoAutoTenkiData As New HtsBeppyoAutoTenkiData
        Private m_HtsJigyoshoInfoData As New HtsJigyoshoInfoData
        Private m_HtsKomokuGuideData As New HtsKomokuGuideData

        ''' <summary>
        ''' Field names of this group follow their types, apart from the trailing x noted below.
        ''' FindDataset keys follow the type name, never the field or property name.
        ''' </summary>
        Private m_HtsB010CommonData As New HtsB010CommonData
        ''' <summary>
        ''' The field has an extra x that the type HtsB02Data lacks. FindDataset answers to
        ''' HtsB02Data, not HtsB02xData.
        ''' </summary>
        Private m_HtsB02xData As New HtsB02Data
        Private m_HtsB02MeisaiData As New HtsB02MeisaiData
        Private m_HtsB03x01xData As New HtsB03x01Data
        Private m_HtsB04xData As New HtsB04Data
        Private m_HtsB04KasanMeisaiData As New HtsB04KasanMeisaiData
        Private m_HtsB04GenzanMeisaiData As New HtsB04GenzanMeisaiData
        Private m_HtsB05x01xData As New HtsB05x01Data
        Private m_HtsB05x01MeisaiData As New HtsB05x01MeisaiData
        ''' <summary>
        ''' The field name matches its type, but the property that exposes it is HtsB05x01fxData.
        ''' The FindDataset key is HtsB05x01fData.
        ''' </summary>
        Private m_HtsB05x01fData As New HtsB05x01fData
        Private m_HtsB05x01fMeisaiData As New HtsB05x01fMeisaiData
        Private m_HtsB05x02xData As New HtsB05x02Data
        Private m_HtsB06x01xData As New HtsB06x01Data
        Private m_HtsB06x01KobetsuMeisaiData As New HtsB06x01KobetsuMeisaiData
        Private m_HtsB06x01KambenMeisaiData As New HtsB06x01KambenMeisaiData
        Private m_HtsB06x01OtherMeisaiData As New HtsB06x01OtherMeisaiData
        Private m_HtsB06x02Data As New HtsB06x02Data
        Private m_HtsB06x02KasanMeisaiData As New HtsB06x02KasanMeisaiData
        Private m_HtsB06x02GenzanMeisaiData As New HtsB06x02GenzanMeisaiData
        Private m_HtsB06x02x02Data As New HtsB06x02x02Data
        Private m_HtsB06x03Data As New HtsB06x03Data
        Private m_HtsB06x03MeisaiData As New HtsB06x03MeisaiData
        Private m_HtsB06x03fx01Data As New HtsB06x03fx01Data
        Private m_HtsB06x03fx01MeisaiData As New HtsB06x03fx01MeisaiData
        Private m_HtsB06x04Data As New HtsB06x04Data
        Private m_HtsB06x04MeisaiData As New HtsB06x04MeisaiData
        Private m_HtsB07x01xData As New HtsB07x01Data
        Private m_HtsB07x01MeisaiData As New HtsB07x01MeisaiData
        Private m_HtsB08x01Data As New HtsB08x01Data
        Private m_HtsB08x01RenketsuMeisaiData As New HtsB08x01RenketsuMeisaiData
        Private m_HtsB08x01KankeiMeisaiData As New HtsB08x01KankeiMeisaiData
        Private m_HtsB08x01OtherMeisaiData As New HtsB08x01OtherMeisaiData
        Private m_HtsB08x01HishihaiMeisaiData As New HtsB08x01HishihaiMeisaiData
        Private m_HtsB11x01xData As New HtsB11x01Data
        Private m_HtsB11x01MeisaiData As New HtsB11x01MeisaiData
        Private m_HtsB11x01x02xData As New HtsB11x01x02Data
        Private m_HtsB11x01x02MeisaiData As New HtsB11x01x02MeisaiData
        Private m_HtsB11x02xData As New HtsB11x02Data
        Private m_HtsB14x02xData As New HtsB14x02Data
        Private m_HtsB14x02MeisaiData As New HtsB14x02MeisaiData
        Private m_HtsB15xData As New HtsB15Data
        Private m_HtsB15MeisaiData As New HtsB15MeisaiData
        Private m_HtsB16x01xData As New HtsB16x01Data
        Private m_HtsB16x01MeisaiData As New HtsB16x01MeisaiData
        Private m_HtsB16x02xData As New HtsB16x02Data
        Private m_HtsB16x02MeisaiData As New HtsB16x02MeisaiData
        Private m_HtsB16x04xData As New HtsB16x04Data
        Private m_HtsB16x04MeisaiData As New HtsB16x04MeisaiData
        Private m_HtsB16x06xData As New HtsB16x06Data
        Private m_HtsB16x06KintoMeisaiData As New HtsB16x06KintoMeisaiData
        Private m_HtsB16x06IchijiMeisaiData As New HtsB16x06IchijiMeisaiData
        Private m_HtsB16x07xData As New HtsB16x07Data
        Private m_HtsB16x07MeisaiData As New HtsB16x07MeisaiData
        Private m_HtsB16x08xData As New HtsB16x08Data
        Private m_HtsB16x10xData As New HtsB16x10Data
        Private m_HtsB16x10MeisaiData As New HtsB16x10MeisaiData
        Private m_HtsKampuSeikyushoData As New HtsKampuSeikyushoData
        Private m_HtsTekiyogakuMeisaiKyotsuData As New HtsTekiyogakuMeisaiKyotsuData
        Private m_HtsTekiyogakuMeisaiMeisaiData As New HtsTekiyogakuMeisaiMeisaiData

        '//担当事業所用
        Private m_HtsChihoBasicInfoData As New HtsChihoBasicInfoData

        ''' <summary>
        ''' The field is named with an x, but the type and the FindDataset key are HtsC06Data.
        ''' </summary>
        Private m_HtsC06xData As New HtsC06Data
        Private m_HtsC06x04x03xData As New HtsC06x04x03Data
        Private m_HtsC06x05xData As New HtsC06x05Data
        Private m_HtsC06x05x02xData As New HtsC06x05x02Data
        Private m_HtsC06x05x02x02xData As New HtsC06x05x02x02Data
        Private m_HtsC06x05x02x03xData As New HtsC06x05x02x03Data
        Private m_HtsC06x05x02x04xData As New HtsC06x05x02x04Data
        Private m_HtsC06x05x02x04ZenkiMeisaiData As New HtsC06x05x02x04ZenkiMeisaiData
        Private m_HtsC06x05x02x04ToukiMeisaiData As New HtsC06x05x02x04ToukiMeisaiData
        Private m_HtsC06x05x03xData As New HtsC06x05x03Data
        Private m_HtsC06x05x03MeisaiData As New HtsC06x05x03MeisaiData
        Private m_HtsC06x05x03x02xData As New HtsC06x05x03x02Data
        Private m_HtsC06x05x03x02HihakenMeisaiData As New HtsC06x05x03x02HihakenMeisaiData
        Private m_HtsC06x05x03x02HakenMeisaiData As New HtsC06x05x03x02HakenMeisaiData
        Private m_HtsC06x05x04xData As New HtsC06x05x04Data
        Private m_HtsC06x05x04ShiharaiMeisaiData As New HtsC06x05x04ShiharaiMeisaiData
        Private m_HtsC06x05x04UketoriMeisaiData As New HtsC06x05x04UketoriMeisaiData
        Private m_HtsC06x05x05xData As New HtsC06x05x05Data
        Private m_HtsC06x05x05UketoriMeisaiData As New HtsC06x05x05UketoriMeisaiData
        Private m_HtsC06x05x05ShiharaiMeisaiData As New HtsC06x05x05ShiharaiMeisaiData
        Private m_HtsC06x09xData As New HtsC06x09Data
        Private m_HtsC06x09MeisaiData As New HtsC06x09MeisaiData
        Private m_HtsC06x14Data As New HtsC06x14Data
        Private m_HtsC07x02Data As New HtsC07x02Data
        Private m_HtsC07x02MeisaiData As New HtsC07x02MeisaiData
        Private m_HtsC07x02Sono1MeisaiData As New HtsC07x02Sono1MeisaiData
        Private m_HtsC07x02Sono2MeisaiData As New HtsC07x02Sono2MeisaiData
        Private m_HtsC07x02x01Data As New HtsC07x02x01Data
        Private m_HtsC07x02x01MeisaiData As New HtsC07x02x01MeisaiData
        Private m_HtsC07x02x02Data As New HtsC07x02x02Data
        Private m_HtsC07x02x02MeisaiData As New HtsC07x02x02MeisaiData
        ''' <summary>
        ''' The field and property HtsC10xData drop the x of nothing: the type is HtsC10Data, and so
        ''' is the key. The two sets below keep their x because their type names contain it.
        ''' </summary>
        Private m_HtsC10xData As New HtsC10Data
        Private m_HtsC10xSeizoData As New HtsC10xSeizoData
        Private m_HtsC10xHiSeizoData As New HtsC10xHiSeizoData
        Private m_HtsC20MeisaiData As New HtsC20MeisaiData
        Private m_HtsC20JigyoshoMeisaiData As New HtsC20JigyoshoMeisaiData
        Private m_HtsC22x02xData As New HtsC22x02Data
        Private m_HtsC22x02MeisaiData As New HtsC22x02MeisaiData
        Private m_HtsYoteiDofukenData As New HtsYoteiDofukenData

        Private m_HtsC20x03xData As New HtsC20x03Data
        ''' <summary>
        ''' The field and property carry an x that the type HtsC20x03MeisaiData lacks. FindDataset
        ''' answers to HtsC20x03MeisaiData.
        ''' </summary>
        Private m_HtsC20x03xMeisaiData As New HtsC20x03MeisaiData
        Private m_HtsC20x04MeisaiData As New HtsC20x04MeisaiData
        Private m_HtsC20x04x02Data As New HtsC20x04x02Data
        Private m_HtsC20x04x02MeisaiData As New HtsC20x04x02MeisaiData
        Private m_HtsY06x04x03Data As New HtsY06x04x03Data

        Private m_HtsNoufuListData As New HtsNoufuListData
        Private m_HtsNoufuListMeisaiData As New HtsNoufuListMeisaiData

        Private m_HtsJigyoListData As New HtsJigyoListData
        Private m_HtsJigyoListMeisaiData As New HtsJigyoListMeisaiData

        Private m_HtsShityoListData As New HtsShityoListData
        Private m_HtsShityoListMeisaiData As New HtsShityoListMeisaiData

        ''' <summary>
        ''' Each rate set is a separate instance under its own key, equal to its type name.
        ''' Replacing one does not touch the others.
        ''' </summary>
        Private m_CmmZeiritsuShiHojinData As New CmmZeiritsuShiHojinData
        Private m_CmmZeiritsuShiKintoData As New CmmZeiritsuShiKintoData
        Private m_CmmZeiritsuKenHojinData As New CmmZeiritsuKenHojinData
        Private m_CmmZeiritsuKenKintoData As New CmmZeiritsuKenKintoData
        Private m_CmmZeiritsuTokubetsukuKintoData As New CmmZeiritsuTokubetsukuKintoData
        Private m_CmmZeiritsuGaikeiGaiData As New CmmZeiritsuGaikeiGaiData
        Private m_CmmZeiritsuGaikeiData As New CmmZeiritsuGaikeiData
        Private m_CmmKintoGuideInfoData As New CmmKintoGuideInfoData
        Private m_HtsFukinitsuTaishoInfoData As New HtsFukinitsuTaishoInfoData

        '====================================================================
        ' PROPERTY
        '====================================================================
        Public Property CmmKomonsakiInfoData() As CmmKomonsakiInfoData
            Get
                ' Return the value of the parameter
                Return m_CmmKomonsakiInfoData
            End Get
            Set(ByVal Value As CmmKomonsakiInfoData)
                ' Set the value of the instance parameter
                m_CmmKomonsakiInfoData = value
            End Set
        End Property

        ''' <summary>
        ''' Each setter replaces the held instance outright. The old instance is not disposed here,
        ''' and Dispose later reaches only the new one, so whoever swaps a set owns the one it
        ''' removed. Assigning Nothing makes FindDataset return Nothing for that key. It also makes
        ''' Dispose stop with a NullReferenceException at this set, and every set after it stays
        ''' undisposed.
        ''' </summary>
        Public Property HtsBasicInfoData() As HtsBasicInfoData
            Get
                ' Return the value of the parameter
                Return m_HtsBasicInfoData
            End Get
            Set(ByVal Value As HtsBasicInfoData)
                ' Set the value of the instance parameter
                m_HtsBasicInfoData = value
            End Set
        End Property

        Public Property HtsInyoKamokuData() As HtsInyoKamokuData
            Get
                ' Return the value of the parameter
                Return m_HtsInyoKamokuData
            End Get
            Set(ByVal Value As HtsInyoKamokuData)
                ' Set the value of the instance parameter
                m_HtsInyoKamokuData = value
            End Set
        End Property

        Public Property HtsBeppyoRelationData() As HtsBeppyoRelationData
            Get
                ' Return the value of the parameter
                Return m_HtsBeppyoRelationData
            End Get
            Set(ByVal Value As HtsBeppyoRelationData)
                ' Set the value of the instance parameter
                m_HtsBeppyoRelationData = value
            End Set
        End Property

        Public Property HtsBeppyoAutoTenkiData() As HtsBeppyoAutoTenkiData
            Get
                ' Return the value of the parameter
                Return m_HtsBeppyoAutoTenkiData
            End Get
            Set(ByVal Value As HtsBeppyoAutoTenkiData)
                ' Set the value of the instance parameter
                m_HtsBeppyoAutoTenkiData = value
            End Set
        End Property

        Public Property HtsJigyoshoInfoData() As HtsJigyoshoInfoData
            Get
                ' Return the value of the parameter
                Return m_HtsJigyoshoInfoData
            End Get
            Set(ByVal Value As HtsJigyoshoInfoData)
                ' Set the value of the instance parameter
                m_HtsJigyoshoInfoData = value
            End Set
        End Property

        Public Property HtsKomokuGuideData() As HtsKomokuGuideData
            Get
                ' Return the value of the parameter
                Return m_HtsKomokuGuideData
            End Get
            Set(ByVal Value As HtsKomokuGuideData)
                ' Set the value of the instance parameter
                m_HtsKomokuGuideData = value
            End Set
        End Property

        Public Property HtsB010CommonData() As HtsB010CommonData
            Get
                ' Return the value of the parameter
                Return m_HtsB010CommonData
            End Get
            Set(ByVal Value As HtsB010CommonData)
                ' Set the value of the instance parameter
                m_HtsB010CommonData = value
            End Set
        End Property

        ''' <summary>
        ''' This is an auto-property with an initializer. Its hidden backing field is created at
        ''' construction like the m_ fields. FindDataset and Dispose read it through this property,
        ''' so they see whatever was last assigned here.
        ''' </summary>
        Public Property HtsB01Data() As New HtsB01Data

        ''' <summary>
        ''' The property name has an x that its type does not. Code that looks this set up by name
        ''' must use HtsB02Data.
        ''' </summary>
        Public Property HtsB02xData() As HtsB02Data
            Get
                ' Return the value of the parameter
                Return m_HtsB02xData
            End Get
            Set(ByVal Value As HtsB02Data)
                ' Set the value of the instance parameter
                m_HtsB02xData = value
            End Set
        End Property

        Public Property HtsB02MeisaiData() As HtsB02MeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsB02MeisaiData
            End Get
            Set(ByVal Value As HtsB02MeisaiData)
                ' Set the value of the instance parameter
                m_HtsB02MeisaiData = value
            End Set
        End Property

        ''' <summary>
        ''' The FindDataset key for this property is HtsB03x01Data, without the trailing x.
        ''' </summary>
        Public Property HtsB03x01xData() As HtsB03x01Data
            Get
                ' Return the value of the parameter
                Return m_HtsB03x01xData
            End Get
            Set(ByVal Value As HtsB03x01Data)
                ' Set the value of the instance parameter
                m_HtsB03x01xData = value
            End Set
        End Property

        ''' <summary>
        ''' The FindDataset key for this property is HtsB04Data.
        ''' </summary>
        Public Property HtsB04xData() As HtsB04Data
            Get
                ' Return the value of the parameter
                Return m_HtsB04xData
            End Get
            Set(ByVal Value As HtsB04Data)
                ' Set the value of the instance parameter
                m_HtsB04xData = value
            End Set
        End Property

        Public Property HtsB04KasanMeisaiData() As HtsB04KasanMeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsB04KasanMeisaiData
            End Get
            Set(ByVal Value As HtsB04KasanMeisaiData)
                ' Set the value of the instance parameter
                m_HtsB04KasanMeisaiData = value
            End Set
        End Property

        Public Property HtsB04GenzanMeisaiData() As HtsB04GenzanMeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsB04GenzanMeisaiData
            End Get
            Set(ByVal Value As HtsB04GenzanMeisaiData)
                ' Set the value of the instance parameter
                m_HtsB04GenzanMeisaiData = value
            End Set
        End Property

        ''' <summary>
        ''' The FindDataset key for this property is HtsB05x01Data.
        ''' </summary>
        Public Property HtsB05x01xData() As HtsB05x01Data
            Get
                ' Return the value of the parameter
                Return m_HtsB05x01xData
            End Get
            Set(ByVal Value As HtsB05x01Data)
                ' Set the value of the instance parameter
                m_HtsB05x01xData = value
            End Set
        End Property

        Public Property HtsB05x01MeisaiData() As HtsB05x01MeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsB05x01MeisaiData
            End Get
            Set(ByVal Value As HtsB05x01MeisaiData)
                ' Set the value of the instance parameter
                m_HtsB05x01MeisaiData = value
            End Set
        End Property

        ''' <summary>
        ''' The property name HtsB05x01fxData differs from both its field m_HtsB05x01fData and its
        ''' type. FindDataset answers only to HtsB05x01fData.
        ''' </summary>
        Public Property HtsB05x01fxData() As HtsB05x01fData
            Get
                ' Return the value of the parameter
                Return m_HtsB05x01fData
            End Get
            Set(ByVal Value As HtsB05x01fData)
                ' Set the value of the instance parameter
                m_HtsB05x01fData = value
            End Set
        End Property

        Public Property HtsB05x01fMeisaiData() As HtsB05x01fMeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsB05x01fMeisaiData
            End Get
            Set(ByVal Value As HtsB05x01fMeisaiData)
                ' Set the value of the instance parameter
                m_HtsB05x01fMeisaiData = value
            End Set
        End Property

        ''' <summary>
        ''' The FindDataset key for this property is HtsB05x02Data.
        ''' </summary>
        Public Property HtsB05x02xData() As HtsB05x02Data
            Get
                ' Return the value of the parameter
                Return m_HtsB05x02xData
            End Get
            Set(ByVal Value As HtsB05x02Data)
                ' Set the value of the instance parameter
                m_HtsB05x02xData = value
            End Set
        End Property

        ''' <summary>
        ''' The FindDataset key for this property is HtsB06x01Data.
        ''' </summary>
        Public Property HtsB06x01xData() As HtsB06x01Data
            Get
                ' Return the value of the parameter
                Return m_HtsB06x01xData
            End Get
            Set(ByVal Value As HtsB06x01Data)
                ' Set the value of the instance parameter
                m_HtsB06x01xData = value
            End Set
        End Property

        Public Property HtsB06x01KobetsuMeisaiData() As HtsB06x01KobetsuMeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsB06x01KobetsuMeisaiData
            End Get
            Set(ByVal Value As HtsB06x01KobetsuMeisaiData)
                ' Set the value of the instance parameter
                m_HtsB06x01KobetsuMeisaiData = value
            End Set
        End Property

        Public Property HtsB06x01KambenMeisaiData() As HtsB06x01KambenMeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsB06x01KambenMeisaiData
            End Get
            Set(ByVal Value As HtsB06x01KambenMeisaiData)
                ' Set the value of the instance parameter
                m_HtsB06x01KambenMeisaiData = value
            End Set
        End Property

        Public Property HtsB06x01OtherMeisaiData() As HtsB06x01OtherMeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsB06x01OtherMeisaiData
            End Get
            Set(ByVal Value As HtsB06x01OtherMeisaiData)
                ' Set the value of the instance parameter
                m_HtsB06x01OtherMeisaiData = value
            End Set
        End Property

        Public Property HtsB06x02Data() As HtsB06x02Data
            Get
                ' Return the value of the parameter
                Return m_HtsB06x02Data
            End Get
            Set(ByVal Value As HtsB06x02Data)
                ' Set the value of the instance parameter
                m_HtsB06x02Data = value
            End Set
        End Property

        Public Property HtsB06x02KasanMeisaiData() As HtsB06x02KasanMeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsB06x02KasanMeisaiData
            End Get
            Set(ByVal Value As HtsB06x02KasanMeisaiData)
                ' Set the value of the instance parameter
                m_HtsB06x02KasanMeisaiData = value
            End Set
        End Property

        Public Property HtsB06x02GenzanMeisaiData() As HtsB06x02GenzanMeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsB06x02GenzanMeisaiData
            End Get
            Set(ByVal Value As HtsB06x02GenzanMeisaiData)
                ' Set the value of the instance parameter
                m_HtsB06x02GenzanMeisaiData = value
            End Set
        End Property

        Public Property HtsB06x02x02Data() As HtsB06x02x02Data
            Get
                ' Return the value of the parameter
                Return m_HtsB06x02x02Data
            End Get
            Set(ByVal Value As HtsB06x02x02Data)
                ' Set the value of the instance parameter
                m_HtsB06x02x02Data = value
            End Set
        End Property

        Public Property HtsB06x03Data() As HtsB06x03Data
            Get
                ' Return the value of the parameter
                Return m_HtsB06x03Data
            End Get
            Set(ByVal Value As HtsB06x03Data)
                ' Set the value of the instance parameter
                m_HtsB06x03Data = value
            End Set
        End Property

        Public Property HtsB06x03MeisaiData() As HtsB06x03MeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsB06x03MeisaiData
            End Get
            Set(ByVal Value As HtsB06x03MeisaiData)
                ' Set the value of the instance parameter
                m_HtsB06x03MeisaiData = value
            End Set
        End Property

        Public Property HtsB06x03fx01Data() As HtsB06x03fx01Data
            Get
                ' Return the value of the parameter
                Return m_HtsB06x03fx01Data
            End Get
            Set(ByVal Value As HtsB06x03fx01Data)
                ' Set the value of the instance parameter
                m_HtsB06x03fx01Data = value
            End Set
        End Property

        Public Property HtsB06x03fx01MeisaiData() As HtsB06x03fx01MeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsB06x03fx01MeisaiData
            End Get
            Set(ByVal Value As HtsB06x03fx01MeisaiData)
                ' Set the value of the instance parameter
                m_HtsB06x03fx01MeisaiData = value
            End Set
        End Property

        Public Property HtsB06x04Data() As HtsB06x04Data
            Get
                ' Return the value of the parameter
                Return m_HtsB06x04Data
            End Get
            Set(ByVal Value As HtsB06x04Data)
                ' Set the value of the instance parameter
                m_HtsB06x04Data = value
            End Set
        End Property

        Public Property HtsB06x04MeisaiData() As HtsB06x04MeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsB06x04MeisaiData
            End Get
            Set(ByVal Value As HtsB06x04MeisaiData)
                ' Set the value of the instance parameter
                m_HtsB06x04MeisaiData = value
            End Set
        End Property

        ''' <summary>
        ''' From here the B06 sets are auto-properties with no m_ field. FindDataset and Dispose
        ''' reach them by property name.
        ''' </summary>
        Public Property HtsB06x07Data() As New HtsB06x07Data

        ''' <summary>
        ''' The property has an x, but its type and FindDataset key are HtsB06x09Data.
        ''' </summary>
        Public Property HtsB06x09xData() As New HtsB06x09Data

        Public Property HtsB06x10Data() As New HtsB06x10Data

        Public Property HtsB06x11Data() As New HtsB06x11Data
        Public Property HtsB06x11xUriageMeisaiData() As New HtsB06x11xUriageMeisaiData
        Public Property HtsB06x11xShikenMeisaiData() As New HtsB06x11xShikenMeisaiData

        Public Property HtsB06x12Data() As New HtsB06x12Data
        Public Property HtsB06x12Meisai2Data() As New HtsB06x12Meisai2Data
        Public Property HtsB06x15Data() As New HtsB06x15Data
        Public Property HtsB06x15MeisaiData() As New HtsB06x15MeisaiData
        Public Property HtsB06x23Data() As New HtsB06x23Data
        Public Property HtsB06x23MeisaiData() As New HtsB06x23MeisaiData
        Public Property HtsB06x24Data() As New HtsB06x24Data
        Public Property HtsB06x24f1Data() As New HtsB06x24f1Data
        Public Property HtsB06x24f1MeisaiData() As New HtsB06x24f1MeisaiData
        Public Property HtsTokubetsuKojoMeisaiData() As New HtsTokubetsuKojoMeisaiData
        Public Property HtsChokaKoseigakuMeisaiData() As New HtsChokaKoseigakuMeisaiData

        ''' <summary>
        ''' The FindDataset key for this property is HtsB07x01Data.
        ''' </summary>
        Public Property HtsB07x01xData() As HtsB07x01Data
            Get
                ' Return the value of the parameter
                Return m_HtsB07x01xData
            End Get
            Set(ByVal Value As HtsB07x01Data)
                ' Set the value of the instance parameter
                m_HtsB07x01xData = value
            End Set
        End Property

        Public Property HtsB07x01MeisaiData() As HtsB07x01MeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsB07x01MeisaiData
            End Get
            Set(ByVal Value As HtsB07x01MeisaiData)
                ' Set the value of the instance parameter
                m_HtsB07x01MeisaiData = value
            End Set
        End Property

        ''' <summary>
        ''' These four auto-properties are returned and disposed through the property itself, the
        ''' same way as the B06 auto-properties above.
        ''' </summary>
        Public Property HtsB07x03Data() As New HtsB07x03Data
        Public Property HtsB07x03MeisaiData() As New HtsB07x03MeisaiData
        Public Property HtsB07x04Data() As New HtsB07x04Data
        Public Property HtsB07x04MeisaiData() As New HtsB07x04MeisaiData

        Public Property HtsB08x01Data() As HtsB08x01Data
            Get
                ' Return the value of the parameter
                Return m_HtsB08x01Data
            End Get
            Set(ByVal Value As HtsB08x01Data)
                ' Set the value of the instance parameter
                m_HtsB08x01Data = value
            End Set
        End Property

        Public Property HtsB08x01RenketsuMeisaiData() As HtsB08x01RenketsuMeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsB08x01RenketsuMeisaiData
            End Get
            Set(ByVal Value As HtsB08x01RenketsuMeisaiData)
                ' Set the value of the instance parameter
                m_HtsB08x01RenketsuMeisaiData = value
            End Set
        End Property

        Public Property HtsB08x01KankeiMeisaiData() As HtsB08x01KankeiMeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsB08x01KankeiMeisaiData
            End Get
            Set(ByVal Value As HtsB08x01KankeiMeisaiData)
                ' Set the value of the instance parameter
                m_HtsB08x01KankeiMeisaiData = value
            End Set
        End Property

        Public Property HtsB08x01OtherMeisaiData() As HtsB08x01OtherMeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsB08x01OtherMeisaiData
            End Get
            Set(ByVal Value As HtsB08x01OtherMeisaiData)
                ' Set the value of the instance parameter
                m_HtsB08x01OtherMeisaiData = value
            End Set
        End Property

        Public Property HtsB08x01HishihaiMeisaiData() As HtsB08x01HishihaiMeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsB08x01HishihaiMeisaiData
            End Get
            Set(ByVal Value As HtsB08x01HishihaiMeisaiData)
                ' Set the value of the instance parameter
                m_HtsB08x01HishihaiMeisaiData = value
            End Set
        End Property

        ''' <summary>
        ''' The property has an x, but its type and FindDataset key are HtsB10x08Data. The detail
        ''' set on the next property keeps its name unchanged.
        ''' </summary>
        Public Property HtsB10x08xData() As New HtsB10x08Data

        Public Property HtsB10x08MeisaiData() As New HtsB10x08MeisaiData

        ''' <summary>
        ''' The FindDataset key for this property is HtsB11x01Data.
        ''' </summary>
        Public Property HtsB11x01xData() As HtsB11x01Data
            Get
                ' Return the value of the parameter
                Return m_HtsB11x01xData
            End Get
            Set(ByVal Value As HtsB11x01Data)
                ' Set the value of the instance parameter
                m_HtsB11x01xData = value
            End Set
        End Property

        Public Property HtsB11x01MeisaiData() As HtsB11x01MeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsB11x01MeisaiData
            End Get
            Set(ByVal Value As HtsB11x01MeisaiData)
                ' Set the value of the instance parameter
                m_HtsB11x01MeisaiData = value
            End Set
        End Property

        ''' <summary>
        ''' The FindDataset key for this property is HtsB11x01x02Data.
        ''' </summary>
        Public Property HtsB11x01x02xData() As HtsB11x01x02Data
            Get
                ' Return the value of the parameter
                Return m_HtsB11x01x02xData
            End Get
            Set(ByVal Value As HtsB11x01x02Data)
                ' Set the value of the instance parameter
                m_HtsB11x01x02xData = value
            End Set
        End Property

        Public Property HtsB11x01x02MeisaiData() As HtsB11x01x02MeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsB11x01x02MeisaiData
            End Get
            Set(ByVal Value As HtsB11x01x02MeisaiData)
                ' Set the value of the instance parameter
                m_HtsB11x01x02MeisaiData = value
            End Set
        End Property

        ''' <summary>
        ''' The FindDataset key for this property is HtsB11x02Data.
        ''' </summary>
        Public Property HtsB11x02xData() As HtsB11x02Data
            Get
                ' Return the value of the parameter
                Return m_HtsB11x02xData
            End Get
            Set(ByVal Value As HtsB11x02Data)
                ' Set the value of the instance parameter
                m_HtsB11x02xData = value
            End Set
        End Property

        ''' <summary>
        ''' The FindDataset key for this property is HtsB14x02Data.
        ''' </summary>
        Public Property HtsB14x02xData() As HtsB14x02Data
            Get
                ' Return the value of the parameter
                Return m_HtsB14x02xData
            End Get
            Set(ByVal Value As HtsB14x02Data)
                ' Set the value of the instance parameter
                m_HtsB14x02xData = value
            End Set
        End Property

        Public Property HtsB14x02MeisaiData() As HtsB14x02MeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsB14x02MeisaiData
            End Get
            Set(ByVal Value As HtsB14x02MeisaiData)
                ' Set the value of the instance parameter
                m_HtsB14x02MeisaiData = value
            End Set
        End Property

        Public Property HtsB14x06Data() As New HtsB14x06Data
        Public Property HtsB14x06MeisaiData() As New HtsB14x06MeisaiData
        Public Property HtsB14x09Data() As New HtsB14x09Data

        ''' <summary>
        ''' The FindDataset key for this property is HtsB15Data.
        ''' </summary>
        Public Property HtsB15xData() As HtsB15Data
            Get
                ' Return the value of the parameter
                Return m_HtsB15xData
            End Get
            Set(ByVal Value As HtsB15Data)
                ' Set the value of the instance parameter
                m_HtsB15xData = value
            End Set
        End Property

        Public Property HtsB15MeisaiData() As HtsB15MeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsB15MeisaiData
            End Get
            Set(ByVal Value As HtsB15MeisaiData)
                ' Set the value of the instance parameter
                m_HtsB15MeisaiData = value
            End Set
        End Property

        ''' <summary>
        ''' The FindDataset key for this property is HtsB16x01Data. The other HtsB16 header
        ''' properties below also drop their trailing x in the key: 02, 04, 06, 07, 08 and 10.
        ''' </summary>
        Public Property HtsB16x01xData() As HtsB16x01Data
            Get
                ' Return the value of the parameter
                Return m_HtsB16x01xData
            End Get
            Set(ByVal Value As HtsB16x01Data)
                ' Set the value of the instance parameter
                m_HtsB16x01xData = value
            End Set
        End Property

        Public Property HtsB16x01MeisaiData() As HtsB16x01MeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsB16x01MeisaiData
            End Get
            Set(ByVal Value As HtsB16x01MeisaiData)
                ' Set the value of the instance parameter
                m_HtsB16x01MeisaiData = value
            End Set
        End Property

        Public Property HtsB16x02xData() As HtsB16x02Data
            Get
                ' Return the value of the parameter
                Return m_HtsB16x02xData
            End Get
            Set(ByVal Value As HtsB16x02Data)
                ' Set the value of the instance parameter
                m_HtsB16x02xData = value
            End Set
        End Property

        Public Property HtsB16x02MeisaiData() As HtsB16x02MeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsB16x02MeisaiData
            End Get
            Set(ByVal Value As HtsB16x02MeisaiData)
                ' Set the value of the instance parameter
                m_HtsB16x02MeisaiData = value
            End Set
        End Property

        Public Property HtsB16x04xData() As HtsB16x04Data
            Get
                ' Return the value of the parameter
                Return m_HtsB16x04xData
            End Get
            Set(ByVal Value As HtsB16x04Data)
                ' Set the value of the instance parameter
                m_HtsB16x04xData = value
            End Set
        End Property

        Public Property HtsB16x04MeisaiData() As HtsB16x04MeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsB16x04MeisaiData
            End Get
            Set(ByVal Value As HtsB16x04MeisaiData)
                ' Set the value of the instance parameter
                m_HtsB16x04MeisaiData = value
            End Set
        End Property

        Public Property HtsB16x06xData() As HtsB16x06Data
            Get
                ' Return the value of the parameter
                Return m_HtsB16x06xData
            End Get
            Set(ByVal Value As HtsB16x06Data)
                ' Set the value of the instance parameter
                m_HtsB16x06xData = value
            End Set
        End Property

        Public Property HtsB16x06KintoMeisaiData() As HtsB16x06KintoMeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsB16x06KintoMeisaiData
            End Get
            Set(ByVal Value As HtsB16x06KintoMeisaiData)
                ' Set the value of the instance parameter
                m_HtsB16x06KintoMeisaiData = value
            End Set
        End Property

        Public Property HtsB16x06IchijiMeisaiData() As HtsB16x06IchijiMeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsB16x06IchijiMeisaiData
            End Get
            Set(ByVal Value As HtsB16x06IchijiMeisaiData)
                ' Set the value of the instance parameter
                m_HtsB16x06IchijiMeisaiData = value
            End Set
        End Property

        Public Property HtsB16x07xData() As HtsB16x07Data
            Get
                ' Return the value of the parameter
                Return m_HtsB16x07xData
            End Get
            Set(ByVal Value As HtsB16x07Data)
                ' Set the value of the instance parameter
                m_HtsB16x07xData = value
            End Set
        End Property

        Public Property HtsB16x07MeisaiData() As HtsB16x07MeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsB16x07MeisaiData
            End Get
            Set(ByVal Value As HtsB16x07MeisaiData)
                ' Set the value of the instance parameter
                m_HtsB16x07MeisaiData = value
            End Set
        End Property

        Public Property HtsB16x08xData() As HtsB16x08Data
            Get
                ' Return the value of the parameter
                Return m_HtsB16x08xData
            End Get
            Set(ByVal Value As HtsB16x08Data)
                ' Set the value of the instance parameter
                m_HtsB16x08xData = value
            End Set
        End Property

        Public Property HtsB16x10xData() As HtsB16x10Data
            Get
                ' Return the value of the parameter
                Return m_HtsB16x10xData
            End Get
            Set(ByVal Value As HtsB16x10Data)
                ' Set the value of the instance parameter
                m_HtsB16x10xData = value
            End Set
        End Property

        Public Property HtsB16x10MeisaiData() As HtsB16x10MeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsB16x10MeisaiData
            End Get
            Set(ByVal Value As HtsB16x10MeisaiData)
                ' Set the value of the instance parameter
                m_HtsB16x10MeisaiData = value
            End Set
        End Property

        Public Property HtsKampuSeikyushoData() As HtsKampuSeikyushoData
            Get
                ' Return the value of the parameter
                Return m_HtsKampuSeikyushoData
            End Get
            Set(ByVal Value As HtsKampuSeikyushoData)
                ' Set the value of the instance parameter
                m_HtsKampuSeikyushoData = value
            End Set
        End Property

        Public Property HtsTekiyogakuMeisaiKyotsuData() As HtsTekiyogakuMeisaiKyotsuData
            Get
                ' Return the value of the parameter
                Return m_HtsTekiyogakuMeisaiKyotsuData
            End Get
            Set(ByVal Value As HtsTekiyogakuMeisaiKyotsuData)
                ' Set the value of the instance parameter
                m_HtsTekiyogakuMeisaiKyotsuData = value
            End Set
        End Property

        Public Property HtsTekiyogakuMeisaiMeisaiData() As HtsTekiyogakuMeisaiMeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsTekiyogakuMeisaiMeisaiData
            End Get
            Set(ByVal Value As HtsTekiyogakuMeisaiMeisaiData)
                ' Set the value of the instance parameter
                m_HtsTekiyogakuMeisaiMeisaiData = value
            End Set
        End Property

        ''' <summary>
        ''' These auto-properties take part in FindDataset and Dispose under their own names, which
        ''' equal their type names.
        ''' </summary>
        Public Property HtsSaigaiKampuSeikyuCommonData() As New HtsSaigaiKampuSeikyuCommonData
        Public Property HtsSaigaiKampuSeikyuData() As New HtsSaigaiKampuSeikyuData
        Public Property HtsSaigaiKessonData() As New HtsSaigaiKessonData
        Public Property HtsSaigaiSonkinData() As New HtsSaigaiSonkinData
        Public Property HtsSaigaiSonkinMeisaiData() As New HtsSaigaiSonkinMeisaiData
        Public Property HtsSaigaiSonshitsuData() As New HtsSaigaiSonshitsuData
        Public Property HtsSaigaiSonshitsuMeisaiData() As New HtsSaigaiSonshitsuMeisaiData
        Public Property HtsSaigaiEkikinData() As New HtsSaigaiEkikinData
        Public Property HtsSaigaiEkikinMeisaiData() As New HtsSaigaiEkikinMeisaiData

        '//担当事業所用

        Public Property HtsChihoBasicInfoData() As HtsChihoBasicInfoData
            Get
                ' Return the value of the parameter
                Return m_HtsChihoBasicInfoData
            End Get
            Set(ByVal Value As HtsChihoBasicInfoData)
                ' Set the value of the instance parameter
                m_HtsChihoBasicInfoData = value
            End Set
        End Property

        ''' <summary>
        ''' The FindDataset key for this property is HtsC06Data.
        ''' </summary>
        Public Property HtsC06xData() As HtsC06Data
            Get
                ' Return the value of the parameter
                Return m_HtsC06xData

            End Get
            Set(ByVal Value As HtsC06Data)
                ' Set the value of the instance parameter
                m_HtsC06xData = value
            End Set
        End Property
        ''' <summary>
        ''' These are auto-properties with no m_ field. Their FindDataset keys equal their property
        ''' names.
        ''' </summary>
        Public Property HtsC06Sono2Data() As New HtsC06Sono2Data
        Public Property HtsC06x02x05Data() As New HtsC06x02x05Data
        Public Property HtsC06x02x05MeisaiData() As New HtsC06x02x05MeisaiData
        ''' <summary>
        ''' The FindDataset key for this property is HtsC06x04x03Data.
        ''' </summary>
        Public Property HtsC06x04x03xData() As HtsC06x04x03Data
            Get
                ' Return the value of the parameter
                Return m_HtsC06x04x03xData
            End Get
            Set(ByVal Value As HtsC06x04x03Data)
                ' Set the value of the instance parameter
                m_HtsC06x04x03xData = value
            End Set
        End Property

        ''' <summary>
        ''' The FindDataset key for this property is HtsC06x05Data. The HtsC06x05 header properties
        ''' below likewise drop the trailing x in their keys.
        ''' </summary>
        Public Property HtsC06x05xData() As HtsC06x05Data
            Get
                ' Return the value of the parameter
                Return m_HtsC06x05xData
            End Get
            Set(ByVal Value As HtsC06x05Data)
                ' Set the value of the instance parameter
                m_HtsC06x05xData = value
            End Set
        End Property

        Public Property HtsC06x05x02xData() As HtsC06x05x02Data
            Get
                ' Return the value of the parameter
                Return m_HtsC06x05x02xData

            End Get
            Set(ByVal Value As HtsC06x05x02Data)
                ' Set the value of the instance parameter
                m_HtsC06x05x02xData = value
            End Set
        End Property

        Public Property HtsC06x05x02x02xData() As HtsC06x05x02x02Data
            Get
                ' Return the value of the parameter
                Return m_HtsC06x05x02x02xData
            End Get
            Set(ByVal Value As HtsC06x05x02x02Data)
                ' Set the value of the instance parameter
                m_HtsC06x05x02x02xData = value
            End Set
        End Property

        Public Property HtsC06x05x02x03xData() As HtsC06x05x02x03Data
            Get
                ' Return the value of the parameter
                Return m_HtsC06x05x02x03xData
            End Get
            Set(ByVal Value As HtsC06x05x02x03Data)
                ' Set the value of the instance parameter
                m_HtsC06x05x02x03xData = value
            End Set
        End Property

        Public Property HtsC06x05x02x04xData() As HtsC06x05x02x04Data
            Get
                ' Return the value of the parameter
                Return m_HtsC06x05x02x04xData
            End Get
            Set(ByVal Value As HtsC06x05x02x04Data)
                ' Set the value of the instance parameter
                m_HtsC06x05x02x04xData = value
            End Set
        End Property

        Public Property HtsC06x05x02x04ZenkiMeisaiData() As HtsC06x05x02x04ZenkiMeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsC06x05x02x04ZenkiMeisaiData
            End Get
            Set(ByVal Value As HtsC06x05x02x04ZenkiMeisaiData)
                ' Set the value of the instance parameter
                m_HtsC06x05x02x04ZenkiMeisaiData = value
            End Set
        End Property

        Public Property HtsC06x05x02x04ToukiMeisaiData() As HtsC06x05x02x04ToukiMeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsC06x05x02x04ToukiMeisaiData
            End Get
            Set(ByVal Value As HtsC06x05x02x04ToukiMeisaiData)
                ' Set the value of the instance parameter
                m_HtsC06x05x02x04ToukiMeisaiData = value
            End Set
        End Property

        Public Property HtsC06x05x03xData() As HtsC06x05x03Data
            Get
                ' Return the value of the parameter
                Return m_HtsC06x05x03xData
            End Get
            Set(ByVal Value As HtsC06x05x03Data)
                ' Set the value of the instance parameter
                m_HtsC06x05x03xData = value
            End Set
        End Property

        Public Property HtsC06x05x03MeisaiData() As HtsC06x05x03MeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsC06x05x03MeisaiData
            End Get
            Set(ByVal Value As HtsC06x05x03MeisaiData)
                ' Set the value of the instance parameter
                m_HtsC06x05x03MeisaiData = value
            End Set
        End Property

        Public Property HtsC06x05x03x02xData() As HtsC06x05x03x02Data
            Get
                ' Return the value of the parameter
                Return m_HtsC06x05x03x02xData
            End Get
            Set(ByVal Value As HtsC06x05x03x02Data)
                ' Set the value of the instance parameter
                m_HtsC06x05x03x02xData = value
            End Set
        End Property

        Public Property HtsC06x05x03x02HihakenMeisaiData() As HtsC06x05x03x02HihakenMeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsC06x05x03x02HihakenMeisaiData
            End Get
            Set(ByVal Value As HtsC06x05x03x02HihakenMeisaiData)
                ' Set the value of the instance parameter
                m_HtsC06x05x03x02HihakenMeisaiData = value
            End Set
        End Property

        Public Property HtsC06x05x03x02HakenMeisaiData() As HtsC06x05x03x02HakenMeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsC06x05x03x02HakenMeisaiData
            End Get
            Set(ByVal Value As HtsC06x05x03x02HakenMeisaiData)
                ' Set the value of the instance parameter
                m_HtsC06x05x03x02HakenMeisaiData = value
            End Set
        End Property

        Public Property HtsC06x05x04xData() As HtsC06x05x04Data
            Get
                ' Return the value of the parameter
                Return m_HtsC06x05x04xData
            End Get
            Set(ByVal Value As HtsC06x05x04Data)
                ' Set the value of the instance parameter
                m_HtsC06x05x04xData = value
            End Set
        End Property

        Public Property HtsC06x05x04ShiharaiMeisaiData() As HtsC06x05x04ShiharaiMeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsC06x05x04ShiharaiMeisaiData
            End Get
            Set(ByVal Value As HtsC06x05x04ShiharaiMeisaiData)
                ' Set the value of the instance parameter
                m_HtsC06x05x04ShiharaiMeisaiData = value
            End Set
        End Property

        Public Property HtsC06x05x04UketoriMeisaiData() As HtsC06x05x04UketoriMeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsC06x05x04UketoriMeisaiData
            End Get
            Set(ByVal Value As HtsC06x05x04UketoriMeisaiData)
                ' Set the value of the instance parameter
                m_HtsC06x05x04UketoriMeisaiData = value
            End Set
        End Property

        Public Property HtsC06x05x05xData() As HtsC06x05x05Data
            Get
                ' Return the value of the parameter
                Return m_HtsC06x05x05xData
            End Get
            Set(ByVal Value As HtsC06x05x05Data)
                ' Set the value of the instance parameter
                m_HtsC06x05x05xData = value
            End Set
        End Property

        Public Property HtsC06x05x05UketoriMeisaiData() As HtsC06x05x05UketoriMeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsC06x05x05UketoriMeisaiData
            End Get
            Set(ByVal Value As HtsC06x05x05UketoriMeisaiData)
                ' Set the value of the instance parameter
                m_HtsC06x05x05UketoriMeisaiData = value
            End Set
        End Property

        Public Property HtsC06x05x05ShiharaiMeisaiData() As HtsC06x05x05ShiharaiMeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsC06x05x05ShiharaiMeisaiData
            End Get
            Set(ByVal Value As HtsC06x05x05ShiharaiMeisaiData)
                ' Set the value of the instance parameter
                m_HtsC06x05x05ShiharaiMeisaiData = value
            End Set
        End Property

        ''' <summary>
        ''' These are auto-properties. FindDataset and Dispose read them through the property, so a
        ''' value assigned here is what gets returned and disposed.
        ''' </summary>
        Public Property HtsC06x05x06x03Data() As New HtsC06x05x06x03Data
        Public Property HtsC06x06Data() As New HtsC06x06Data
        Public Property HtsC06x06ShunyuMeisaiData() As New HtsC06x06ShunyuMeisaiData
        Public Property HtsC06x06KojoMeisaiData() As New HtsC06x06KojoMeisaiData

        ''' <summary>
        ''' The FindDataset key for this property is HtsC06x09Data.
        ''' </summary>
        Public Property HtsC06x09xData() As HtsC06x09Data
            Get
                ' Return the value of the parameter
                Return m_HtsC06x09xData
            End Get
            Set(ByVal Value As HtsC06x09Data)
                ' Set the value of the instance parameter
                m_HtsC06x09xData = value
            End Set
        End Property

        Public Property HtsC06x09MeisaiData() As HtsC06x09MeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsC06x09MeisaiData
            End Get
            Set(ByVal Value As HtsC06x09MeisaiData)
                ' Set the value of the instance parameter
                m_HtsC06x09MeisaiData = value
            End Set
        End Property

        Public Property HtsC06x11Data() As New HtsC06x11Data
        Public Property HtsC06x11MeisaiData() As New HtsC06x11MeisaiData

        Public Property HtsC06x14Data() As HtsC06x14Data
            Get
                ' Return the value of the parameter
                Return m_HtsC06x14Data
            End Get
            Set(ByVal Value As HtsC06x14Data)
                ' Set the value of the instance parameter
                m_HtsC06x14Data = value
            End Set
        End Property


        Public Property HtsC07x02Data() As HtsC07x02Data
            Get
                ' Return the value of the parameter
                Return m_HtsC07x02Data
            End Get
            Set(ByVal Value As HtsC07x02Data)
                ' Set the value of the instance parameter
                m_HtsC07x02Data = value
            End Set
        End Property

        Public Property HtsC07x02MeisaiData() As HtsC07x02MeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsC07x02MeisaiData
            End Get
            Set(ByVal Value As HtsC07x02MeisaiData)
                ' Set the value of the instance parameter
                m_HtsC07x02MeisaiData = value
            End Set
        End Property

        Public Property HtsC07x02Sono1MeisaiData() As HtsC07x02Sono1MeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsC07x02Sono1MeisaiData
            End Get
            Set(ByVal Value As HtsC07x02Sono1MeisaiData)
                ' Set the value of the instance parameter
                m_HtsC07x02Sono1MeisaiData = value
            End Set
        End Property

        Public Property HtsC07x02Sono2MeisaiData() As HtsC07x02Sono2MeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsC07x02Sono2MeisaiData
            End Get
            Set(ByVal Value As HtsC07x02Sono2MeisaiData)
                ' Set the value of the instance parameter
                m_HtsC07x02Sono2MeisaiData = value
            End Set
        End Property

        Public Property HtsC07x02x01Data() As HtsC07x02x01Data
            Get
                ' Return the value of the parameter
                Return m_HtsC07x02x01Data
            End Get
            Set(ByVal Value As HtsC07x02x01Data)
                ' Set the value of the instance parameter
                m_HtsC07x02x01Data = value
            End Set
        End Property

        Public Property HtsC07x02x01MeisaiData() As HtsC07x02x01MeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsC07x02x01MeisaiData
            End Get
            Set(ByVal Value As HtsC07x02x01MeisaiData)
                ' Set the value of the instance parameter
                m_HtsC07x02x01MeisaiData = value
            End Set
        End Property

        Public Property HtsC07x02x02Data() As HtsC07x02x02Data
            Get
                ' Return the value of the parameter
                Return m_HtsC07x02x02Data
            End Get
            Set(ByVal Value As HtsC07x02x02Data)
                ' Set the value of the instance parameter
                m_HtsC07x02x02Data = value
            End Set
        End Property

        Public Property HtsC07x02x02MeisaiData() As HtsC07x02x02MeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsC07x02x02MeisaiData
            End Get
            Set(ByVal Value As HtsC07x02x02MeisaiData)
                ' Set the value of the instance parameter
                m_HtsC07x02x02MeisaiData = value
            End Set
        End Property


        ''' <summary>
        ''' The FindDataset key for this property is HtsC10Data.
        ''' </summary>
        Public Property HtsC10xData() As HtsC10Data
            Get
                ' Return the value of the parameter
                Return m_HtsC10xData
            End Get
            Set(ByVal Value As HtsC10Data)
                ' Set the value of the instance parameter
                m_HtsC10xData = value
            End Set
        End Property

        Public Property HtsC10xSeizoData() As HtsC10xSeizoData
            Get
                ' Return the value of the parameter
                Return m_HtsC10xSeizoData
            End Get
            Set(ByVal Value As HtsC10xSeizoData)
                ' Set the value of the instance parameter
                m_HtsC10xSeizoData = value
            End Set
        End Property

        Public Property HtsC10xHiSeizoData() As HtsC10xHiSeizoData
            Get
                ' Return the value of the parameter
                Return m_HtsC10xHiSeizoData
            End Get
            Set(ByVal Value As HtsC10xHiSeizoData)
                ' Set the value of the instance parameter
                m_HtsC10xHiSeizoData = value
            End Set
        End Property

        Public Property HtsC20MeisaiData() As HtsC20MeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsC20MeisaiData
            End Get
            Set(ByVal Value As HtsC20MeisaiData)
                ' Set the value of the instance parameter
                m_HtsC20MeisaiData = value
            End Set
        End Property

        Public Property HtsC20JigyoshoMeisaiData() As HtsC20JigyoshoMeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsC20JigyoshoMeisaiData
            End Get
            Set(ByVal Value As HtsC20JigyoshoMeisaiData)
                ' Set the value of the instance parameter
                m_HtsC20JigyoshoMeisaiData = value
            End Set
        End Property

        ''' <summary>
        ''' The FindDataset key for this property is HtsC22x02Data.
        ''' </summary>
        Public Property HtsC22x02xData() As HtsC22x02Data
            Get
                ' Return the value of the parameter
                Return m_HtsC22x02xData
            End Get
            Set(ByVal Value As HtsC22x02Data)
                ' Set the value of the instance parameter
                m_HtsC22x02xData = value
            End Set
        End Property

        Public Property HtsC22x02MeisaiData() As HtsC22x02MeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsC22x02MeisaiData
            End Get
            Set(ByVal Value As HtsC22x02MeisaiData)
                ' Set the value of the instance parameter
                m_HtsC22x02MeisaiData = value
            End Set
        End Property


        ''' <summary>
        ''' This is an auto-property. It is returned and disposed through this property name.
        ''' </summary>
        Public Property HtsIryoHojinKeisanshoData() As New HtsIryoHojinKeisanshoData

        Public Property HtsYoteiDofukenData() As HtsYoteiDofukenData
            Get
                ' Return the value of the parameter
                Return m_HtsYoteiDofukenData
            End Get
            Set(ByVal Value As HtsYoteiDofukenData)
                ' Set the value of the instance parameter
                m_HtsYoteiDofukenData = value
            End Set
        End Property

        Public Property HtsYoteiDofukenSono2Data() As New HtsYoteiDofukenSono2Data
        Public Property HtsYoteiDofukenSono2JiyoData() As New HtsYoteiDofukenSono2JiyoData

        ''' <summary>
        ''' The FindDataset key for this property is HtsC20x03Data.
        ''' </summary>
        Public Property HtsC20x03xData() As HtsC20x03Data
            Get
                ' Return the value of the parameter
                Return m_HtsC20x03xData
            End Get
            Set(ByVal Value As HtsC20x03Data)
                ' Set the value of the instance parameter
                m_HtsC20x03xData = value
            End Set
        End Property

        ''' <summary>
        ''' The FindDataset key for this property is HtsC20x03MeisaiData, and the type has no x
        ''' either.
        ''' </summary>
        Public Property HtsC20x03xMeisaiData() As HtsC20x03MeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsC20x03xMeisaiData
            End Get
            Set(ByVal Value As HtsC20x03MeisaiData)
                ' Set the value of the instance parameter
                m_HtsC20x03xMeisaiData = value
            End Set
        End Property

        Public Property HtsC20x04MeisaiData() As HtsC20x04MeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsC20x04MeisaiData
            End Get
            Set(ByVal Value As HtsC20x04MeisaiData)
                ' Set the value of the instance parameter
                m_HtsC20x04MeisaiData = value
            End Set
        End Property


        Public Property HtsC20x04x02Data() As HtsC20x04x02Data
            Get
                ' Return the value of the parameter
                Return m_HtsC20x04x02Data
            End Get
            Set(ByVal Value As HtsC20x04x02Data)
                ' Set the value of the instance parameter
                m_HtsC20x04x02Data = value
            End Set
        End Property

        Public Property HtsC20x04x02MeisaiData() As HtsC20x04x02MeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsC20x04x02MeisaiData
            End Get
            Set(ByVal Value As HtsC20x04x02MeisaiData)
                ' Set the value of the instance parameter
                m_HtsC20x04x02MeisaiData = value
            End Set
        End Property


        Public Property HtsY06x04x03Data() As HtsY06x04x03Data
            Get
                ' Return the value of the parameter
                Return m_HtsY06x04x03Data
            End Get
            Set(ByVal Value As HtsY06x04x03Data)
                ' Set the value of the instance parameter
                m_HtsY06x04x03Data = value
            End Set
        End Property

        Public Property HtsNoufuListData() As HtsNoufuListData
            Get
                ' Return the value of the parameter
                Return m_HtsNoufuListData
            End Get
            Set(ByVal Value As HtsNoufuListData)
                ' Set the value of the instance parameter
                m_HtsNoufuListData = value
            End Set
        End Property

        Public Property HtsNoufuListMeisaiData() As HtsNoufuListMeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsNoufuListMeisaiData
            End Get
            Set(ByVal Value As HtsNoufuListMeisaiData)
                ' Set the value of the instance parameter
                m_HtsNoufuListMeisaiData = value
            End Set
        End Property

        Public Property HtsJigyoListData() As HtsJigyoListData
            Get
                ' Return the value of the parameter
                Return m_HtsJigyoListData
            End Get
            Set(ByVal Value As HtsJigyoListData)
                ' Set the value of the instance parameter
                m_HtsJigyoListData = value
            End Set
        End Property

        Public Property HtsJigyoListMeisaiData() As HtsJigyoListMeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsJigyoListMeisaiData
            End Get
            Set(ByVal Value As HtsJigyoListMeisaiData)
                ' Set the value of the instance parameter
                m_HtsJigyoListMeisaiData = value
            End Set
        End Property

        Public Property HtsShityoListData() As HtsShityoListData
            Get
                ' Return the value of the parameter
                Return m_HtsShityoListData
            End Get
            Set(ByVal Value As HtsShityoListData)
                ' Set the value of the instance parameter
                m_HtsShityoListData = value
            End Set
        End Property

        Public Property HtsShityoListMeisaiData() As HtsShityoListMeisaiData
            Get
                ' Return the value of the parameter
                Return m_HtsShityoListMeisaiData
            End Get
            Set(ByVal Value As HtsShityoListMeisaiData)
                ' Set the value of the instance parameter
                m_HtsShityoListMeisaiData = value
            End Set
        End Property

        Public Property CmmZeiritsuShiHojinData() As CmmZeiritsuShiHojinData
            Get
                ' Return the value of the parameter
                Return m_CmmZeiritsuShiHojinData
            End Get
            Set(ByVal Value As CmmZeiritsuShiHojinData)
                ' Set the value of the instance parameter
                m_CmmZeiritsuShiHojinData = value
            End Set
        End Property

        Public Property CmmZeiritsuShiKintoData() As CmmZeiritsuShiKintoData
            Get
                ' Return the value of the parameter
                Return m_CmmZeiritsuShiKintoData
            End Get
            Set(ByVal Value As CmmZeiritsuShiKintoData)
                ' Set the value of the instance parameter
                m_CmmZeiritsuShiKintoData = value
            End Set
        End Property

        Public Property CmmZeiritsuKenHojinData() As CmmZeiritsuKenHojinData
            Get
                ' Return the value of the parameter
                Return m_CmmZeiritsuKenHojinData
            End Get
            Set(ByVal Value As CmmZeiritsuKenHojinData)
                ' Set the value of the instance parameter
                m_CmmZeiritsuKenHojinData = value
            End Set
        End Property

        Public Property CmmZeiritsuKenKintoData() As CmmZeiritsuKenKintoData
            Get
                ' Return the value of the parameter
                Return m_CmmZeiritsuKenKintoData
            End Get
            Set(ByVal Value As CmmZeiritsuKenKintoData)
                ' Set the value of the instance parameter
                m_CmmZeiritsuKenKintoData = value
            End Set
        End Property

        Public Property CmmZeiritsuTokubetsukuKintoData() As CmmZeiritsuTokubetsukuKintoData
            Get
                ' Return the value of the parameter
                Return m_CmmZeiritsuTokubetsukuKintoData
            End Get
            Set(ByVal Value As CmmZeiritsuTokubetsukuKintoData)
                ' Set the value of the instance parameter
                m_CmmZeiritsuTokubetsukuKintoData = value
            End Set
        End Property

        Public Property CmmZeiritsuGaikeiGaiData() As CmmZeiritsuGaikeiGaiData
            Get
                ' Return the value of the parameter
                Return m_CmmZeiritsuGaikeiGaiData
            End Get
            Set(ByVal Value As CmmZeiritsuGaikeiGaiData)
                ' Set the value of the instance parameter
                m_CmmZeiritsuGaikeiGaiData = value
            End Set
        End Property

        Public Property CmmZeiritsuGaikeiData() As CmmZeiritsuGaikeiData
            Get
                ' Return the value of the parameter
                Return m_CmmZeiritsuGaikeiData
            End Get
            Set(ByVal Value As CmmZeiritsuGaikeiData)
                ' Set the value of the instance parameter
                m_CmmZeiritsuGaikeiData = value
            End Set
        End Property

        Public Property CmmKintoGuideInfoData() As CmmKintoGuideInfoData
            Get
                ' Return the value of the parameter
                Return m_CmmKintoGuideInfoData
            End Get
            Set(ByVal Value As CmmKintoGuideInfoData)
                ' Set the value of the instance parameter
                m_CmmKintoGuideInfoData = value
            End Set
        End Property

        ''' <summary>
        ''' HTS不均一課税対象対象事業所情報
        ''' </summary>
        Public Property HtsFukinitsuTaishoInfoData() As HtsFukinitsuTaishoInfoData
            Get
                Return m_HtsFukinitsuTaishoInfoData
            End Get
            Set(ByVal Value As HtsFukinitsuTaishoInfoData)
                ' Set the value of the instance parameter
                m_HtsFukinitsuTaishoInfoData = value
            End Set
        End Property

        '====================================================================
        ' METHOD
        '====================================================================

        'V6.3.2 共通rev00.00 分離 start
        ''' <summary>
        ''' 初期処理を行います。
        ''' </summary>
        ''' <param name="jimushoId">事務所ID</param>
        ''' <param name="naibuId">内部ID</param>
        ''' <remarks>
        ''' </remarks>
        Public Sub initialize(ByVal jimushoId As String, ByVal naibuId As Integer)


        End Sub
        'V6.3.2 共通rev00.00 分離 end

        '====================================================================
        ' FUNCTION
        '====================================================================
        ''' <summary>
        ''' データセットを取得します。
        ''' </summary>
        ''' <param name="TypeDataSetId">データセットID</param>
        ''' <returns>データセット</returns>
        ''' <remarks>
        ''' </remarks>
        Public Function FindDataset(ByVal TypeDataSetId As String) As DataSet


            ' The string is matched against the type name of each set, not the property name. For
            ' example, HtsB02Data returns the set exposed as HtsB02xData. The first matching Case
            ' wins, so a repeated label would never be reached. The object returned is the
            ' instance held here, not a copy, so rows changed through it also show up through the
            ' property.
            Select Case TypeDataSetId

                Case "CmmKomonsakiInfoData"
                    Return m_CmmKomonsakiInfoData

                Case "HtsBasicInfoData"
                    Return m_HtsBasicInfoData

                Case "HtsInyoKamokuData"
                    Return m_HtsInyoKamokuData

                Case "HtsBeppyoRelationData"
                    Return m_HtsBeppyoRelationData

                Case "HtsBeppyoAutoTenkiData"
                    Return m_HtsBeppyoAutoTenkiData

                Case "HtsJigyoshoInfoData"
                    Return m_HtsJigyoshoInfoData

                Case "HtsKomokuGuideData"
                    Return m_HtsKomokuGuideData

                Case "HtsB010CommonData"
                    Return m_HtsB010CommonData

                Case "HtsB01Data"
                    ' HtsB01Data has no m_ field. The auto-property is read instead, and it
                    ' returns the same instance as its backing field.
                    Return HtsB01Data

                ' This key drops the x of the property name HtsB02xData.
                Case "HtsB02Data"
                    Return m_HtsB02xData

                Case "HtsB02MeisaiData"
                    Return m_HtsB02MeisaiData

                Case "HtsB03x01Data"
                    Return m_HtsB03x01xData

                Case "HtsB04Data"
                    Return m_HtsB04xData

                Case "HtsB04KasanMeisaiData"
                    Return m_HtsB04KasanMeisaiData

                Case "HtsB04GenzanMeisaiData"
                    Return m_HtsB04GenzanMeisaiData

                Case "HtsB05x01Data"
                    Return m_HtsB05x01xData

                Case "HtsB05x01MeisaiData"
                    Return m_HtsB05x01MeisaiData

                ' This key matches the field m_HtsB05x01fData. The property exposing it is named
                ' HtsB05x01fxData.
                Case "HtsB05x01fData"
                    Return m_HtsB05x01fData

                Case "HtsB05x01fMeisaiData"
                    Return m_HtsB05x01fMeisaiData

                Case "HtsB05x02Data"
                    Return m_HtsB05x02xData

                Case "HtsB06x01Data"
                    Return m_HtsB06x01xData

                Case "HtsB06x01KobetsuMeisaiData"
                    Return m_HtsB06x01KobetsuMeisaiData

                Case "HtsB06x01KambenMeisaiData"
                    Return m_HtsB06x01KambenMeisaiData

                Case "HtsB06x01OtherMeisaiData"
                    Return m_HtsB06x01OtherMeisaiData

                Case "HtsB06x02Data"
                    Return m_HtsB06x02Data

                Case "HtsB06x02KasanMeisaiData"
                    Return m_HtsB06x02KasanMeisaiData

                Case "HtsB06x02GenzanMeisaiData"
                    Return m_HtsB06x02GenzanMeisaiData

                Case "HtsB06x02x02Data"
                    Return m_HtsB06x02x02Data

                Case "HtsB06x03Data"
                    Return m_HtsB06x03Data

                Case "HtsB06x03MeisaiData"
                    Return m_HtsB06x03MeisaiData

                Case "HtsB06x03fx01Data"
                    Return m_HtsB06x03fx01Data

                Case "HtsB06x03fx01MeisaiData"
                    Return m_HtsB06x03fx01MeisaiData

                Case "HtsB06x04Data"
                    Return m_HtsB06x04Data

                Case "HtsB06x04MeisaiData"
                    Return m_HtsB06x04MeisaiData

                ' The cases from here to HtsChokaKoseigakuMeisaiData return auto-properties, so a
                ' set assigned through the property is the one returned.
                Case "HtsB06x07Data"
                    Return HtsB06x07Data
                ' This key drops the x of the property name HtsB06x09xData.
                Case "HtsB06x09Data"
                    Return HtsB06x09xData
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
                    Return HtsChokaKoseigakuMeisaiData

                Case "HtsB07x01Data"
                    Return m_HtsB07x01xData

                Case "HtsB07x01MeisaiData"
                    Return m_HtsB07x01MeisaiData

                Case "HtsB07x03Data"
                    Return HtsB07x03Data
                Case "HtsB07x03MeisaiData"
                    Return HtsB07x03MeisaiData
                Case "HtsB07x04Data"
                    Return HtsB07x04Data
                Case "HtsB07x04MeisaiData"
                    Return HtsB07x04MeisaiData

                Case "HtsB08x01Data"
                    Return m_HtsB08x01Data

                Case "HtsB08x01RenketsuMeisaiData"
                    Return m_HtsB08x01RenketsuMeisaiData

                Case "HtsB08x01KankeiMeisaiData"
                    Return m_HtsB08x01KankeiMeisaiData

                Case "HtsB08x01OtherMeisaiData"
                    Return m_HtsB08x01OtherMeisaiData

                Case "HtsB08x01HishihaiMeisaiData"
                    Return m_HtsB08x01HishihaiMeisaiData

                ' This key drops the x of the property name HtsB10x08xData.
                Case "HtsB10x08Data"
                    Return HtsB10x08xData
                Case "HtsB10x08MeisaiData"
                    Return HtsB10x08MeisaiData

                Case "HtsB11x01Data"
                    Return m_HtsB11x01xData

                Case "HtsB11x01MeisaiData"
                    Return m_HtsB11x01MeisaiData

                Case "HtsB11x01x02Data"
                    Return m_HtsB11x01x02xData

                Case "HtsB11x01x02MeisaiData"
                    Return m_HtsB11x01x02MeisaiData

                Case "HtsB11x02Data"
                    Return m_HtsB11x02xData

                Case "HtsB14x02Data"
                    Return m_HtsB14x02xData

                Case "HtsB14x02MeisaiData"
                    Return m_HtsB14x02MeisaiData

                Case "HtsB14x06Data"
                    Return HtsB14x06Data
                Case "HtsB14x06MeisaiData"
                    Return HtsB14x06MeisaiData
                Case "HtsB14x09Data"
                    Return HtsB14x09Data

                Case "HtsB15Data"
                    Return m_HtsB15xData

                Case "HtsB15MeisaiData"
                    Return m_HtsB15MeisaiData

                Case "HtsB16x01Data"
                    Return m_HtsB16x01xData

                Case "HtsB16x01MeisaiData"
                    Return m_HtsB16x01MeisaiData

                Case "HtsB16x02Data"
                    Return m_HtsB16x02xData

                Case "HtsB16x02MeisaiData"
                    Return m_HtsB16x02MeisaiData

                Case "HtsB16x04Data"
                    Return m_HtsB16x04xData

                Case "HtsB16x04MeisaiData"
                    Return m_HtsB16x04MeisaiData

                Case "HtsB16x06Data"
                    Return m_HtsB16x06xData

                Case "HtsB16x06KintoMeisaiData"
                    Return m_HtsB16x06KintoMeisaiData

                Case "HtsB16x06IchijiMeisaiData"
                    Return m_HtsB16x06IchijiMeisaiData

                Case "HtsB16x07Data"
                    Return m_HtsB16x07xData

                Case "HtsB16x07MeisaiData"
                    Return m_HtsB16x07MeisaiData

                Case "HtsB16x08Data"
                    Return m_HtsB16x08xData

                Case "HtsB16x10Data"
                    Return m_HtsB16x10xData

                Case "HtsB16x10MeisaiData"
                    Return m_HtsB16x10MeisaiData

                Case "HtsKampuSeikyushoData"
                    Return m_HtsKampuSeikyushoData

                Case "HtsTekiyogakuMeisaiKyotsuData"
                    Return m_HtsTekiyogakuMeisaiKyotsuData

                Case "HtsTekiyogakuMeisaiMeisaiData"
                    Return m_HtsTekiyogakuMeisaiMeisaiData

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
                    Return m_HtsChihoBasicInfoData

                ' This key drops the x of the property name HtsC06xData.
                Case "HtsC06Data"
                    Return m_HtsC06xData

                Case "HtsC06Sono2Data"
                    Return HtsC06Sono2Data

                Case "HtsC06x02x05Data"
                    Return HtsC06x02x05Data
                Case "HtsC06x02x05MeisaiData"
                    Return HtsC06x02x05MeisaiData

                Case "HtsC06x04x03Data"
                    Return m_HtsC06x04x03xData

                Case "HtsC06x05Data"
                    Return m_HtsC06x05xData

                Case "HtsC06x05x02Data"
                    Return m_HtsC06x05x02xData

                Case "HtsC06x05x02x02Data"
                    Return m_HtsC06x05x02x02xData

                Case "HtsC06x05x02x03Data"
                    Return m_HtsC06x05x02x03xData

                Case "HtsC06x05x02x04Data"
                    Return m_HtsC06x05x02x04xData

                Case "HtsC06x05x02x04ZenkiMeisaiData"
                    Return m_HtsC06x05x02x04ZenkiMeisaiData

                Case "HtsC06x05x02x04ToukiMeisaiData"
                    Return m_HtsC06x05x02x04ToukiMeisaiData

                Case "HtsC06x05x03Data"
                    Return m_HtsC06x05x03xData

                Case "HtsC06x05x03MeisaiData"
                    Return m_HtsC06x05x03MeisaiData

                Case "HtsC06x05x03x02Data"
                    Return m_HtsC06x05x03x02xData

                Case "HtsC06x05x03x02HihakenMeisaiData"
                    Return m_HtsC06x05x03x02HihakenMeisaiData

                Case "HtsC06x05x03x02HakenMeisaiData"
                    Return m_HtsC06x05x03x02HakenMeisaiData
                ' This key drops the x of the property name HtsC06x05x04xData.
                Case "HtsC06x05x04Data"
                    Return m_HtsC06x05x04xData

                Case "HtsC06x05x04ShiharaiMeisaiData"
                    Return m_HtsC06x05x04ShiharaiMeisaiData

                Case "HtsC06x05x04UketoriMeisaiData"
                    Return m_HtsC06x05x04UketoriMeisaiData

                Case "HtsC06x05x05Data"
                    Return m_HtsC06x05x05xData

                Case "HtsC06x05x05UketoriMeisaiData"
                    Return m_HtsC06x05x05UketoriMeisaiData

                Case "HtsC06x05x05ShiharaiMeisaiData"
                    Return m_HtsC06x05x05ShiharaiMeisaiData

                Case "HtsC06x05x06x03Data"
                    Return HtsC06x05x06x03Data
                Case "HtsC06x06Data"
                    Return HtsC06x06Data
                Case "HtsC06x06ShunyuMeisaiData"
                    Return HtsC06x06ShunyuMeisaiData
                Case "HtsC06x06KojoMeisaiData"
                    Return HtsC06x06KojoMeisaiData

                Case "HtsC06x09Data"
                    Return m_HtsC06x09xData

                Case "HtsC06x09MeisaiData"
                    Return m_HtsC06x09MeisaiData

                Case "HtsC06x11Data"
                    Return HtsC06x11Data
                Case "HtsC06x11MeisaiData"
                    Return HtsC06x11MeisaiData

                Case "HtsC06x14Data"
                    Return m_HtsC06x14Data

                Case "HtsC07x02Data"
                    Return m_HtsC07x02Data

                Case "HtsC07x02MeisaiData"
                    Return m_HtsC07x02MeisaiData

                Case "HtsC07x02Sono1MeisaiData"
                    Return m_HtsC07x02Sono1MeisaiData

                Case "HtsC07x02Sono2MeisaiData"
                    Return m_HtsC07x02Sono2MeisaiData

                Case "HtsC07x02x01Data"
                    Return m_HtsC07x02x01Data

                Case "HtsC07x02x01MeisaiData"
                    Return m_HtsC07x02x01MeisaiData

                Case "HtsC07x02x02Data"
                    Return m_HtsC07x02x02Data

                Case "HtsC07x02x02MeisaiData"
                    Return m_HtsC07x02x02MeisaiData

                ' This key drops the x of the property name HtsC10xData.
                Case "HtsC10Data"
                    Return m_HtsC10xData

                ' The x stays here because the type itself is named HtsC10xSeizoData.
                Case "HtsC10xSeizoData"
                    Return m_HtsC10xSeizoData

                Case "HtsC10xHiSeizoData"
                    Return m_HtsC10xHiSeizoData

                Case "HtsC20MeisaiData"
                    Return m_HtsC20MeisaiData

                Case "HtsC20JigyoshoMeisaiData"
                    Return m_HtsC20JigyoshoMeisaiData

                Case "HtsC22x02Data"
                    Return m_HtsC22x02xData

                Case "HtsC22x02MeisaiData"
                    Return m_HtsC22x02MeisaiData

                Case "HtsYoteiDofukenData"
                    Return m_HtsYoteiDofukenData
                Case "HtsYoteiDofukenSono2Data"
                    Return HtsYoteiDofukenSono2Data
                Case "HtsYoteiDofukenSono2JiyoData"
                    Return HtsYoteiDofukenSono2JiyoData

                Case "HtsC20x03Data"
                    Return m_HtsC20x03xData

                ' The key is the type name HtsC20x03MeisaiData. The field and property are
                ' HtsC20x03xMeisaiData.
                Case "HtsC20x03MeisaiData"
                    Return m_HtsC20x03xMeisaiData

                Case "HtsC20x04MeisaiData"
                    Return m_HtsC20x04MeisaiData

                Case "HtsC20x04x02Data"
                    Return m_HtsC20x04x02Data

                Case "HtsC20x04x02MeisaiData"
                    Return m_HtsC20x04x02MeisaiData

                Case "HtsIryoHojinKeisanshoData"
                    Return HtsIryoHojinKeisanshoData

                Case "HtsY06x04x03Data"
                    Return m_HtsY06x04x03Data

                Case "HtsNoufuListData"
                    Return m_HtsNoufuListData


                Case "HtsNoufuListMeisaiData"
                    Return m_HtsNoufuListMeisaiData


                Case "HtsJigyoListData"
                    Return m_HtsJigyoListData


                Case "HtsJigyoListMeisaiData"
                    Return m_HtsJigyoListMeisaiData


                Case "HtsShityoListData"
                    Return m_HtsShityoListData


                Case "HtsShityoListMeisaiData"
                    Return m_HtsShityoListMeisaiData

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

                Case "HtsFukinitsuTaishoInfoData"
                    Return m_HtsFukinitsuTaishoInfoData

                ' Any name not listed falls through to Nothing. That includes a property name that
                ' differs from its type name, such as HtsB02xData. Callers must check the result
                ' before using it.
                Case Else
                    Return Nothing

            End Select
        End Function

        ''' <summary>
        ''' Shadows hides any inherited Dispose by name instead of overriding it. So this body runs
        ''' only when called through a reference typed as this class. A call made through a
        ''' ResultData reference, or through an interface the base implements, does not reach it.
        ''' Sets are disposed one by one with no Try, so if one call throws, every set after it
        ''' stays undisposed. The fields are not cleared afterwards, so FindDataset and the
        ''' properties still hand out the disposed sets, and nothing should be read from this object
        ''' after this call.
        ''' </summary>
        Public Shadows Sub Dispose()
            ' The order follows the declarations. A set added to the class needs its own line
            ' here, or it is never disposed by this method.
            m_CmmKomonsakiInfoData.Dispose()
            m_HtsBasicInfoData.Dispose()
            m_HtsInyoKamokuData.Dispose()
            m_HtsBeppyoRelationData.Dispose()
            m_HtsBeppyoAutoTenkiData.Dispose()
            m_HtsJigyoshoInfoData.Dispose()
            m_HtsKomokuGuideData.Dispose()
            m_HtsB010CommonData.Dispose()
            ' Me. and the bare name both reach the auto-property, so the mixed spelling in this
            ' list makes no difference.
            Me.HtsB01Data.Dispose()
            m_HtsB02xData.Dispose()
            m_HtsB02MeisaiData.Dispose()
            m_HtsB03x01xData.Dispose()
            m_HtsB04xData.Dispose()
            m_HtsB04KasanMeisaiData.Dispose()
            m_HtsB04GenzanMeisaiData.Dispose()
            m_HtsB05x01xData.Dispose()
            m_HtsB05x01MeisaiData.Dispose()
            m_HtsB05x01fData.Dispose()
            m_HtsB05x01fMeisaiData.Dispose()
            m_HtsB05x02xData.Dispose()
            m_HtsB06x01xData.Dispose()
            m_HtsB06x01KobetsuMeisaiData.Dispose()
            m_HtsB06x01KambenMeisaiData.Dispose()
            m_HtsB06x01OtherMeisaiData.Dispose()
            m_HtsB06x02Data.Dispose()
            m_HtsB06x02KasanMeisaiData.Dispose()
            m_HtsB06x02GenzanMeisaiData.Dispose()
            m_HtsB06x02x02Data.Dispose()
            m_HtsB06x03Data.Dispose()
            m_HtsB06x03MeisaiData.Dispose()
            m_HtsB06x03fx01Data.Dispose()
            m_HtsB06x03fx01MeisaiData.Dispose()
            m_HtsB06x04Data.Dispose()
            m_HtsB06x04MeisaiData.Dispose()
            Me.HtsB06x07Data.Dispose()
            ' This is the same auto-property call as the Me. lines around it.
            HtsB06x09xData.Dispose()
            Me.HtsB06x10Data.Dispose()
            Me.HtsB06x11Data.Dispose()
            Me.HtsB06x11xUriageMeisaiData.Dispose()
            Me.HtsB06x11xShikenMeisaiData.Dispose()
            Me.HtsB06x12Data.Dispose()
            Me.HtsB06x12Meisai2Data.Dispose()
            Me.HtsB06x15Data.Dispose()
            Me.HtsB06x15MeisaiData.Dispose()
            Me.HtsB06x23Data.Dispose()
            Me.HtsB06x23MeisaiData.Dispose()
            Me.HtsB06x24Data.Dispose()
            Me.HtsB06x24f1Data.Dispose()
            Me.HtsB06x24f1MeisaiData.Dispose()
            Me.HtsTokubetsuKojoMeisaiData.Dispose()
            Me.HtsChokaKoseigakuMeisaiData.Dispose()
            m_HtsB07x01xData.Dispose()
            m_HtsB07x01MeisaiData.Dispose()
            Me.HtsB07x03Data.Dispose()
            Me.HtsB07x03MeisaiData.Dispose()
            Me.HtsB07x04Data.Dispose()
            Me.HtsB07x04MeisaiData.Dispose()
            m_HtsB08x01Data.Dispose()
            m_HtsB08x01RenketsuMeisaiData.Dispose()
            m_HtsB08x01KankeiMeisaiData.Dispose()
            m_HtsB08x01OtherMeisaiData.Dispose()
            m_HtsB08x01HishihaiMeisaiData.Dispose()
            HtsB10x08xData.Dispose()
            Me.HtsB10x08MeisaiData.Dispose()
            m_HtsB11x01xData.Dispose()
            m_HtsB11x01MeisaiData.Dispose()
            m_HtsB11x01x02xData.Dispose()
            m_HtsB11x01x02MeisaiData.Dispose()
            m_HtsB11x02xData.Dispose()
            m_HtsB14x02xData.Dispose()
            m_HtsB14x02MeisaiData.Dispose()
            Me.HtsB14x06Data.Dispose()
            Me.HtsB14x06MeisaiData.Dispose()
            Me.HtsB14x09Data.Dispose()
            m_HtsB15xData.Dispose()
            m_HtsB15MeisaiData.Dispose()
            m_HtsB16x01xData.Dispose()
            m_HtsB16x01MeisaiData.Dispose()
            m_HtsB16x02xData.Dispose()
            m_HtsB16x02MeisaiData.Dispose()
            m_HtsB16x04xData.Dispose()
            m_HtsB16x04MeisaiData.Dispose()
            m_HtsB16x06xData.Dispose()
            m_HtsB16x06KintoMeisaiData.Dispose()
            m_HtsB16x06IchijiMeisaiData.Dispose()
            m_HtsB16x07xData.Dispose()
            m_HtsB16x07MeisaiData.Dispose()
            m_HtsB16x08xData.Dispose()
            m_HtsB16x10xData.Dispose()
            m_HtsB16x10MeisaiData.Dispose()
            m_HtsKampuSeikyushoData.Dispose()
            m_HtsTekiyogakuMeisaiKyotsuData.Dispose()
            m_HtsTekiyogakuMeisaiMeisaiData.Dispose()
            ' These auto-properties are disposed through the property, so the instance last
            ' assigned there is the one disposed.
            Me.HtsSaigaiKampuSeikyuCommonData.Dispose()
            Me.HtsSaigaiKampuSeikyuData.Dispose()
            Me.HtsSaigaiKessonData.Dispose()
            Me.HtsSaigaiSonkinData.Dispose()
            Me.HtsSaigaiSonkinMeisaiData.Dispose()
            Me.HtsSaigaiSonshitsuData.Dispose()
            Me.HtsSaigaiSonshitsuMeisaiData.Dispose()
            Me.HtsSaigaiEkikinData.Dispose()
            Me.HtsSaigaiEkikinMeisaiData.Dispose()
            m_HtsChihoBasicInfoData.Dispose()
            m_HtsC06xData.Dispose()
            Me.HtsC06Sono2Data.Dispose()
            Me.HtsC06x02x05Data.Dispose()
            Me.HtsC06x02x05MeisaiData.Dispose()
            m_HtsC06x04x03xData.Dispose()
            m_HtsC06x05xData.Dispose()
            m_HtsC06x05x02xData.Dispose()
            m_HtsC06x05x02x02xData.Dispose()
            m_HtsC06x05x02x03xData.Dispose()
            m_HtsC06x05x02x04xData.Dispose()
            m_HtsC06x05x02x04ZenkiMeisaiData.Dispose()
            m_HtsC06x05x02x04ToukiMeisaiData.Dispose()
            m_HtsC06x05x03xData.Dispose()
            m_HtsC06x05x03MeisaiData.Dispose()
            m_HtsC06x05x03x02xData.Dispose()
            m_HtsC06x05x03x02HihakenMeisaiData.Dispose()
            m_HtsC06x05x03x02HakenMeisaiData.Dispose()
            m_HtsC06x05x04xData.Dispose()
            m_HtsC06x05x04ShiharaiMeisaiData.Dispose()
            m_HtsC06x05x04UketoriMeisaiData.Dispose()
            m_HtsC06x05x05xData.Dispose()
            m_HtsC06x05x05UketoriMeisaiData.Dispose()
            m_HtsC06x05x05ShiharaiMeisaiData.Dispose()
            Me.HtsC06x05x06x03Data.Dispose()
            Me.HtsC06x06Data.Dispose()
            Me.HtsC06x06ShunyuMeisaiData.Dispose()
            Me.HtsC06x06KojoMeisaiData.Dispose()
            m_HtsC06x09xData.Dispose()
            m_HtsC06x09MeisaiData.Dispose()
            Me.HtsC06x11Data.Dispose()
            Me.HtsC06x11MeisaiData.Dispose()
            m_HtsC06x14Data.Dispose()
            m_HtsC07x02Data.Dispose()
            m_HtsC07x02MeisaiData.Dispose()
            m_HtsC07x02Sono1MeisaiData.Dispose()
            m_HtsC07x02Sono2MeisaiData.Dispose()
            m_HtsC07x02x01Data.Dispose()
            m_HtsC07x02x01MeisaiData.Dispose()
            m_HtsC07x02x02Data.Dispose()
            m_HtsC07x02x02MeisaiData.Dispose()
            m_HtsC10xData.Dispose()
            m_HtsC10xSeizoData.Dispose()
            m_HtsC10xHiSeizoData.Dispose()
            m_HtsC20MeisaiData.Dispose()
            m_HtsC20JigyoshoMeisaiData.Dispose()
            m_HtsC22x02xData.Dispose()
            m_HtsC22x02MeisaiData.Dispose()
            ' This is an auto-property, disposed through whatever instance the property holds at
            ' this point.
            Me.HtsIryoHojinKeisanshoData.Dispose()
            m_HtsYoteiDofukenData.Dispose()
            Me.HtsYoteiDofukenSono2Data.Dispose()
            Me.HtsYoteiDofukenSono2JiyoData.Dispose()
            m_HtsC20x03xData.Dispose()
            m_HtsC20x03xMeisaiData.Dispose()
            m_HtsC20x04MeisaiData.Dispose()
            m_HtsC20x04x02Data.Dispose()
            m_HtsC20x04x02MeisaiData.Dispose()
            m_HtsY06x04x03Data.Dispose()
            m_HtsNoufuListData.Dispose()
            m_HtsNoufuListMeisaiData.Dispose()
            m_HtsJigyoListData.Dispose()
            m_HtsJigyoListMeisaiData.Dispose()
            m_HtsShityoListData.Dispose()
            m_HtsShityoListMeisaiData.Dispose()
            m_CmmZeiritsuShiHojinData.Dispose()
            m_CmmZeiritsuShiKintoData.Dispose()
            m_CmmZeiritsuKenHojinData.Dispose()
            m_CmmZeiritsuKenKintoData.Dispose()
            m_CmmZeiritsuTokubetsukuKintoData.Dispose()
            m_CmmZeiritsuGaikeiGaiData.Dispose()
            m_CmmZeiritsuGaikeiData.Dispose()
            m_CmmKintoGuideInfoData.Dispose()
            m_HtsFukinitsuTaishoInfoData.Dispose()

        End Sub


    End Class

End Namespace
